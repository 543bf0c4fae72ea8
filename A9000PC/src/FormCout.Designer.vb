<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class FormCout
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormCout))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.LabelCOut1 = New System.Windows.Forms.Label
        Me.ComboBoxChBank1 = New System.Windows.Forms.ComboBox
        Me.ComboBoxUse1 = New System.Windows.Forms.ComboBox
        Me.LabelUse = New System.Windows.Forms.Label
        Me.PictureBoxUse = New System.Windows.Forms.PictureBox
        Me.LabelChBank = New System.Windows.Forms.Label
        Me.PictureBoxChBank = New System.Windows.Forms.PictureBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.LabelCOut2 = New System.Windows.Forms.Label
        Me.ComboBoxChBank2 = New System.Windows.Forms.ComboBox
        Me.ComboBoxUse2 = New System.Windows.Forms.ComboBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.LabelCOut3 = New System.Windows.Forms.Label
        Me.ComboBoxChBank3 = New System.Windows.Forms.ComboBox
        Me.ComboBoxUse3 = New System.Windows.Forms.ComboBox
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.LabelCOut4 = New System.Windows.Forms.Label
        Me.ComboBoxChBank4 = New System.Windows.Forms.ComboBox
        Me.ComboBoxUse4 = New System.Windows.Forms.ComboBox
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.LabelCOut5 = New System.Windows.Forms.Label
        Me.ComboBoxChBank5 = New System.Windows.Forms.ComboBox
        Me.ComboBoxUse5 = New System.Windows.Forms.ComboBox
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.LabelCOut6 = New System.Windows.Forms.Label
        Me.ComboBoxChBank6 = New System.Windows.Forms.ComboBox
        Me.ComboBoxUse6 = New System.Windows.Forms.ComboBox
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.LabelCOut7 = New System.Windows.Forms.Label
        Me.ComboBoxChBank7 = New System.Windows.Forms.ComboBox
        Me.ComboBoxUse7 = New System.Windows.Forms.ComboBox
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.LabelCOut8 = New System.Windows.Forms.Label
        Me.ComboBoxChBank8 = New System.Windows.Forms.ComboBox
        Me.ComboBoxUse8 = New System.Windows.Forms.ComboBox
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.LabelCOut9 = New System.Windows.Forms.Label
        Me.ComboBoxChBank9 = New System.Windows.Forms.ComboBox
        Me.ComboBoxUse9 = New System.Windows.Forms.ComboBox
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.LabelCOut10 = New System.Windows.Forms.Label
        Me.ComboBoxChBank10 = New System.Windows.Forms.ComboBox
        Me.ComboBoxUse10 = New System.Windows.Forms.ComboBox
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.LabelCOut11 = New System.Windows.Forms.Label
        Me.ComboBoxChBank11 = New System.Windows.Forms.ComboBox
        Me.ComboBoxUse11 = New System.Windows.Forms.ComboBox
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.LabelCOut12 = New System.Windows.Forms.Label
        Me.ComboBoxChBank12 = New System.Windows.Forms.ComboBox
        Me.ComboBoxUse12 = New System.Windows.Forms.ComboBox
        Me.ButtonCInSet = New System.Windows.Forms.Button
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.Controls.Add(Me.LabelCOut1)
        Me.Panel1.Controls.Add(Me.ComboBoxChBank1)
        Me.Panel1.Controls.Add(Me.ComboBoxUse1)
        Me.Panel1.Location = New System.Drawing.Point(20, 38)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(363, 25)
        Me.Panel1.TabIndex = 0
        '
        'LabelCOut1
        '
        Me.LabelCOut1.BackColor = System.Drawing.Color.Transparent
        Me.LabelCOut1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCOut1.ForeColor = System.Drawing.Color.White
        Me.LabelCOut1.Location = New System.Drawing.Point(12, 0)
        Me.LabelCOut1.Name = "LabelCOut1"
        Me.LabelCOut1.Size = New System.Drawing.Size(64, 25)
        Me.LabelCOut1.TabIndex = 4
        Me.LabelCOut1.Text = "C-OUT 01"
        Me.LabelCOut1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBoxChBank1
        '
        Me.ComboBoxChBank1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxChBank1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxChBank1.Location = New System.Drawing.Point(224, 1)
        Me.ComboBoxChBank1.Name = "ComboBoxChBank1"
        Me.ComboBoxChBank1.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxChBank1.TabIndex = 3
        '
        'ComboBoxUse1
        '
        Me.ComboBoxUse1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxUse1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxUse1.Location = New System.Drawing.Point(80, 1)
        Me.ComboBoxUse1.Name = "ComboBoxUse1"
        Me.ComboBoxUse1.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxUse1.TabIndex = 2
        '
        'LabelUse
        '
        Me.LabelUse.BackColor = System.Drawing.Color.Transparent
        Me.LabelUse.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelUse.ForeColor = System.Drawing.Color.White
        Me.LabelUse.Location = New System.Drawing.Point(120, 16)
        Me.LabelUse.Name = "LabelUse"
        Me.LabelUse.Size = New System.Drawing.Size(110, 16)
        Me.LabelUse.TabIndex = 45
        Me.LabelUse.Text = "USE"
        Me.LabelUse.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBoxUse
        '
        Me.PictureBoxUse.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxUse.BackgroundImage = CType(resources.GetObject("PictureBoxUse.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxUse.Location = New System.Drawing.Point(106, 20)
        Me.PictureBoxUse.Name = "PictureBoxUse"
        Me.PictureBoxUse.Size = New System.Drawing.Size(10, 9)
        Me.PictureBoxUse.TabIndex = 44
        Me.PictureBoxUse.TabStop = False
        '
        'LabelChBank
        '
        Me.LabelChBank.BackColor = System.Drawing.Color.Transparent
        Me.LabelChBank.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelChBank.ForeColor = System.Drawing.Color.White
        Me.LabelChBank.Location = New System.Drawing.Point(264, 16)
        Me.LabelChBank.Name = "LabelChBank"
        Me.LabelChBank.Size = New System.Drawing.Size(110, 16)
        Me.LabelChBank.TabIndex = 47
        Me.LabelChBank.Text = "CH/BANK"
        Me.LabelChBank.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBoxChBank
        '
        Me.PictureBoxChBank.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxChBank.BackgroundImage = CType(resources.GetObject("PictureBoxChBank.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxChBank.Location = New System.Drawing.Point(250, 20)
        Me.PictureBoxChBank.Name = "PictureBoxChBank"
        Me.PictureBoxChBank.Size = New System.Drawing.Size(10, 9)
        Me.PictureBoxChBank.TabIndex = 46
        Me.PictureBoxChBank.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.BackgroundImage = CType(resources.GetObject("Panel2.BackgroundImage"), System.Drawing.Image)
        Me.Panel2.Controls.Add(Me.LabelCOut2)
        Me.Panel2.Controls.Add(Me.ComboBoxChBank2)
        Me.Panel2.Controls.Add(Me.ComboBoxUse2)
        Me.Panel2.Location = New System.Drawing.Point(20, 68)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(363, 25)
        Me.Panel2.TabIndex = 48
        '
        'LabelCOut2
        '
        Me.LabelCOut2.BackColor = System.Drawing.Color.Transparent
        Me.LabelCOut2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCOut2.ForeColor = System.Drawing.Color.White
        Me.LabelCOut2.Location = New System.Drawing.Point(12, 0)
        Me.LabelCOut2.Name = "LabelCOut2"
        Me.LabelCOut2.Size = New System.Drawing.Size(64, 25)
        Me.LabelCOut2.TabIndex = 4
        Me.LabelCOut2.Text = "C-OUT 02"
        Me.LabelCOut2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBoxChBank2
        '
        Me.ComboBoxChBank2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxChBank2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxChBank2.Location = New System.Drawing.Point(224, 1)
        Me.ComboBoxChBank2.Name = "ComboBoxChBank2"
        Me.ComboBoxChBank2.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxChBank2.TabIndex = 3
        '
        'ComboBoxUse2
        '
        Me.ComboBoxUse2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxUse2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxUse2.Location = New System.Drawing.Point(80, 1)
        Me.ComboBoxUse2.Name = "ComboBoxUse2"
        Me.ComboBoxUse2.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxUse2.TabIndex = 2
        '
        'Panel3
        '
        Me.Panel3.BackgroundImage = CType(resources.GetObject("Panel3.BackgroundImage"), System.Drawing.Image)
        Me.Panel3.Controls.Add(Me.LabelCOut3)
        Me.Panel3.Controls.Add(Me.ComboBoxChBank3)
        Me.Panel3.Controls.Add(Me.ComboBoxUse3)
        Me.Panel3.Location = New System.Drawing.Point(20, 98)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(363, 25)
        Me.Panel3.TabIndex = 49
        '
        'LabelCOut3
        '
        Me.LabelCOut3.BackColor = System.Drawing.Color.Transparent
        Me.LabelCOut3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCOut3.ForeColor = System.Drawing.Color.White
        Me.LabelCOut3.Location = New System.Drawing.Point(12, 0)
        Me.LabelCOut3.Name = "LabelCOut3"
        Me.LabelCOut3.Size = New System.Drawing.Size(64, 25)
        Me.LabelCOut3.TabIndex = 4
        Me.LabelCOut3.Text = "C-OUT 03"
        Me.LabelCOut3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBoxChBank3
        '
        Me.ComboBoxChBank3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxChBank3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxChBank3.Location = New System.Drawing.Point(224, 1)
        Me.ComboBoxChBank3.Name = "ComboBoxChBank3"
        Me.ComboBoxChBank3.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxChBank3.TabIndex = 3
        '
        'ComboBoxUse3
        '
        Me.ComboBoxUse3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxUse3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxUse3.Location = New System.Drawing.Point(80, 1)
        Me.ComboBoxUse3.Name = "ComboBoxUse3"
        Me.ComboBoxUse3.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxUse3.TabIndex = 2
        '
        'Panel4
        '
        Me.Panel4.BackgroundImage = CType(resources.GetObject("Panel4.BackgroundImage"), System.Drawing.Image)
        Me.Panel4.Controls.Add(Me.LabelCOut4)
        Me.Panel4.Controls.Add(Me.ComboBoxChBank4)
        Me.Panel4.Controls.Add(Me.ComboBoxUse4)
        Me.Panel4.Location = New System.Drawing.Point(20, 128)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(363, 25)
        Me.Panel4.TabIndex = 50
        '
        'LabelCOut4
        '
        Me.LabelCOut4.BackColor = System.Drawing.Color.Transparent
        Me.LabelCOut4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCOut4.ForeColor = System.Drawing.Color.White
        Me.LabelCOut4.Location = New System.Drawing.Point(12, 0)
        Me.LabelCOut4.Name = "LabelCOut4"
        Me.LabelCOut4.Size = New System.Drawing.Size(64, 25)
        Me.LabelCOut4.TabIndex = 4
        Me.LabelCOut4.Text = "C-OUT 04"
        Me.LabelCOut4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBoxChBank4
        '
        Me.ComboBoxChBank4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxChBank4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxChBank4.Location = New System.Drawing.Point(224, 1)
        Me.ComboBoxChBank4.Name = "ComboBoxChBank4"
        Me.ComboBoxChBank4.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxChBank4.TabIndex = 3
        '
        'ComboBoxUse4
        '
        Me.ComboBoxUse4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxUse4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxUse4.Location = New System.Drawing.Point(80, 1)
        Me.ComboBoxUse4.Name = "ComboBoxUse4"
        Me.ComboBoxUse4.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxUse4.TabIndex = 2
        '
        'Panel5
        '
        Me.Panel5.BackgroundImage = CType(resources.GetObject("Panel5.BackgroundImage"), System.Drawing.Image)
        Me.Panel5.Controls.Add(Me.LabelCOut5)
        Me.Panel5.Controls.Add(Me.ComboBoxChBank5)
        Me.Panel5.Controls.Add(Me.ComboBoxUse5)
        Me.Panel5.Location = New System.Drawing.Point(20, 158)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(363, 25)
        Me.Panel5.TabIndex = 51
        '
        'LabelCOut5
        '
        Me.LabelCOut5.BackColor = System.Drawing.Color.Transparent
        Me.LabelCOut5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCOut5.ForeColor = System.Drawing.Color.White
        Me.LabelCOut5.Location = New System.Drawing.Point(12, 0)
        Me.LabelCOut5.Name = "LabelCOut5"
        Me.LabelCOut5.Size = New System.Drawing.Size(64, 25)
        Me.LabelCOut5.TabIndex = 4
        Me.LabelCOut5.Text = "C-OUT 05"
        Me.LabelCOut5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBoxChBank5
        '
        Me.ComboBoxChBank5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxChBank5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxChBank5.Location = New System.Drawing.Point(224, 1)
        Me.ComboBoxChBank5.Name = "ComboBoxChBank5"
        Me.ComboBoxChBank5.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxChBank5.TabIndex = 3
        '
        'ComboBoxUse5
        '
        Me.ComboBoxUse5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxUse5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxUse5.Location = New System.Drawing.Point(80, 1)
        Me.ComboBoxUse5.Name = "ComboBoxUse5"
        Me.ComboBoxUse5.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxUse5.TabIndex = 2
        '
        'Panel6
        '
        Me.Panel6.BackgroundImage = CType(resources.GetObject("Panel6.BackgroundImage"), System.Drawing.Image)
        Me.Panel6.Controls.Add(Me.LabelCOut6)
        Me.Panel6.Controls.Add(Me.ComboBoxChBank6)
        Me.Panel6.Controls.Add(Me.ComboBoxUse6)
        Me.Panel6.Location = New System.Drawing.Point(20, 188)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(363, 25)
        Me.Panel6.TabIndex = 52
        '
        'LabelCOut6
        '
        Me.LabelCOut6.BackColor = System.Drawing.Color.Transparent
        Me.LabelCOut6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCOut6.ForeColor = System.Drawing.Color.White
        Me.LabelCOut6.Location = New System.Drawing.Point(12, 0)
        Me.LabelCOut6.Name = "LabelCOut6"
        Me.LabelCOut6.Size = New System.Drawing.Size(64, 25)
        Me.LabelCOut6.TabIndex = 4
        Me.LabelCOut6.Text = "C-OUT 06"
        Me.LabelCOut6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBoxChBank6
        '
        Me.ComboBoxChBank6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxChBank6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxChBank6.Location = New System.Drawing.Point(224, 1)
        Me.ComboBoxChBank6.Name = "ComboBoxChBank6"
        Me.ComboBoxChBank6.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxChBank6.TabIndex = 3
        '
        'ComboBoxUse6
        '
        Me.ComboBoxUse6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxUse6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxUse6.Location = New System.Drawing.Point(80, 1)
        Me.ComboBoxUse6.Name = "ComboBoxUse6"
        Me.ComboBoxUse6.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxUse6.TabIndex = 2
        '
        'Panel7
        '
        Me.Panel7.BackgroundImage = CType(resources.GetObject("Panel7.BackgroundImage"), System.Drawing.Image)
        Me.Panel7.Controls.Add(Me.LabelCOut7)
        Me.Panel7.Controls.Add(Me.ComboBoxChBank7)
        Me.Panel7.Controls.Add(Me.ComboBoxUse7)
        Me.Panel7.Location = New System.Drawing.Point(20, 218)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(363, 25)
        Me.Panel7.TabIndex = 53
        '
        'LabelCOut7
        '
        Me.LabelCOut7.BackColor = System.Drawing.Color.Transparent
        Me.LabelCOut7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCOut7.ForeColor = System.Drawing.Color.White
        Me.LabelCOut7.Location = New System.Drawing.Point(12, 0)
        Me.LabelCOut7.Name = "LabelCOut7"
        Me.LabelCOut7.Size = New System.Drawing.Size(64, 25)
        Me.LabelCOut7.TabIndex = 4
        Me.LabelCOut7.Text = "C-OUT 07"
        Me.LabelCOut7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBoxChBank7
        '
        Me.ComboBoxChBank7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxChBank7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxChBank7.Location = New System.Drawing.Point(224, 1)
        Me.ComboBoxChBank7.Name = "ComboBoxChBank7"
        Me.ComboBoxChBank7.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxChBank7.TabIndex = 3
        '
        'ComboBoxUse7
        '
        Me.ComboBoxUse7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxUse7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxUse7.Location = New System.Drawing.Point(80, 1)
        Me.ComboBoxUse7.Name = "ComboBoxUse7"
        Me.ComboBoxUse7.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxUse7.TabIndex = 2
        '
        'Panel8
        '
        Me.Panel8.BackgroundImage = CType(resources.GetObject("Panel8.BackgroundImage"), System.Drawing.Image)
        Me.Panel8.Controls.Add(Me.LabelCOut8)
        Me.Panel8.Controls.Add(Me.ComboBoxChBank8)
        Me.Panel8.Controls.Add(Me.ComboBoxUse8)
        Me.Panel8.Location = New System.Drawing.Point(20, 248)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(363, 25)
        Me.Panel8.TabIndex = 54
        '
        'LabelCOut8
        '
        Me.LabelCOut8.BackColor = System.Drawing.Color.Transparent
        Me.LabelCOut8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCOut8.ForeColor = System.Drawing.Color.White
        Me.LabelCOut8.Location = New System.Drawing.Point(12, 0)
        Me.LabelCOut8.Name = "LabelCOut8"
        Me.LabelCOut8.Size = New System.Drawing.Size(64, 25)
        Me.LabelCOut8.TabIndex = 4
        Me.LabelCOut8.Text = "C-OUT 08"
        Me.LabelCOut8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBoxChBank8
        '
        Me.ComboBoxChBank8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxChBank8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxChBank8.Location = New System.Drawing.Point(224, 1)
        Me.ComboBoxChBank8.Name = "ComboBoxChBank8"
        Me.ComboBoxChBank8.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxChBank8.TabIndex = 3
        '
        'ComboBoxUse8
        '
        Me.ComboBoxUse8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxUse8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxUse8.Location = New System.Drawing.Point(80, 1)
        Me.ComboBoxUse8.Name = "ComboBoxUse8"
        Me.ComboBoxUse8.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxUse8.TabIndex = 2
        '
        'Panel9
        '
        Me.Panel9.BackgroundImage = CType(resources.GetObject("Panel9.BackgroundImage"), System.Drawing.Image)
        Me.Panel9.Controls.Add(Me.LabelCOut9)
        Me.Panel9.Controls.Add(Me.ComboBoxChBank9)
        Me.Panel9.Controls.Add(Me.ComboBoxUse9)
        Me.Panel9.Location = New System.Drawing.Point(20, 278)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(363, 25)
        Me.Panel9.TabIndex = 55
        '
        'LabelCOut9
        '
        Me.LabelCOut9.BackColor = System.Drawing.Color.Transparent
        Me.LabelCOut9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCOut9.ForeColor = System.Drawing.Color.White
        Me.LabelCOut9.Location = New System.Drawing.Point(12, 0)
        Me.LabelCOut9.Name = "LabelCOut9"
        Me.LabelCOut9.Size = New System.Drawing.Size(64, 25)
        Me.LabelCOut9.TabIndex = 4
        Me.LabelCOut9.Text = "C-OUT 09"
        Me.LabelCOut9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBoxChBank9
        '
        Me.ComboBoxChBank9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxChBank9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxChBank9.Location = New System.Drawing.Point(224, 1)
        Me.ComboBoxChBank9.Name = "ComboBoxChBank9"
        Me.ComboBoxChBank9.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxChBank9.TabIndex = 3
        '
        'ComboBoxUse9
        '
        Me.ComboBoxUse9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxUse9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxUse9.Location = New System.Drawing.Point(80, 1)
        Me.ComboBoxUse9.Name = "ComboBoxUse9"
        Me.ComboBoxUse9.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxUse9.TabIndex = 2
        '
        'Panel10
        '
        Me.Panel10.BackgroundImage = CType(resources.GetObject("Panel10.BackgroundImage"), System.Drawing.Image)
        Me.Panel10.Controls.Add(Me.LabelCOut10)
        Me.Panel10.Controls.Add(Me.ComboBoxChBank10)
        Me.Panel10.Controls.Add(Me.ComboBoxUse10)
        Me.Panel10.Location = New System.Drawing.Point(20, 308)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(363, 25)
        Me.Panel10.TabIndex = 56
        '
        'LabelCOut10
        '
        Me.LabelCOut10.BackColor = System.Drawing.Color.Transparent
        Me.LabelCOut10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCOut10.ForeColor = System.Drawing.Color.White
        Me.LabelCOut10.Location = New System.Drawing.Point(12, 0)
        Me.LabelCOut10.Name = "LabelCOut10"
        Me.LabelCOut10.Size = New System.Drawing.Size(64, 25)
        Me.LabelCOut10.TabIndex = 4
        Me.LabelCOut10.Text = "C-OUT 10"
        Me.LabelCOut10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBoxChBank10
        '
        Me.ComboBoxChBank10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxChBank10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxChBank10.Location = New System.Drawing.Point(224, 1)
        Me.ComboBoxChBank10.Name = "ComboBoxChBank10"
        Me.ComboBoxChBank10.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxChBank10.TabIndex = 3
        '
        'ComboBoxUse10
        '
        Me.ComboBoxUse10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxUse10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxUse10.Location = New System.Drawing.Point(80, 1)
        Me.ComboBoxUse10.Name = "ComboBoxUse10"
        Me.ComboBoxUse10.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxUse10.TabIndex = 2
        '
        'Panel11
        '
        Me.Panel11.BackgroundImage = CType(resources.GetObject("Panel11.BackgroundImage"), System.Drawing.Image)
        Me.Panel11.Controls.Add(Me.LabelCOut11)
        Me.Panel11.Controls.Add(Me.ComboBoxChBank11)
        Me.Panel11.Controls.Add(Me.ComboBoxUse11)
        Me.Panel11.Location = New System.Drawing.Point(20, 338)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(363, 25)
        Me.Panel11.TabIndex = 57
        '
        'LabelCOut11
        '
        Me.LabelCOut11.BackColor = System.Drawing.Color.Transparent
        Me.LabelCOut11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCOut11.ForeColor = System.Drawing.Color.White
        Me.LabelCOut11.Location = New System.Drawing.Point(12, 0)
        Me.LabelCOut11.Name = "LabelCOut11"
        Me.LabelCOut11.Size = New System.Drawing.Size(64, 25)
        Me.LabelCOut11.TabIndex = 4
        Me.LabelCOut11.Text = "C-OUT 11"
        Me.LabelCOut11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBoxChBank11
        '
        Me.ComboBoxChBank11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxChBank11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxChBank11.Location = New System.Drawing.Point(224, 1)
        Me.ComboBoxChBank11.Name = "ComboBoxChBank11"
        Me.ComboBoxChBank11.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxChBank11.TabIndex = 3
        '
        'ComboBoxUse11
        '
        Me.ComboBoxUse11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxUse11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxUse11.Location = New System.Drawing.Point(80, 1)
        Me.ComboBoxUse11.Name = "ComboBoxUse11"
        Me.ComboBoxUse11.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxUse11.TabIndex = 2
        '
        'Panel12
        '
        Me.Panel12.BackgroundImage = CType(resources.GetObject("Panel12.BackgroundImage"), System.Drawing.Image)
        Me.Panel12.Controls.Add(Me.LabelCOut12)
        Me.Panel12.Controls.Add(Me.ComboBoxChBank12)
        Me.Panel12.Controls.Add(Me.ComboBoxUse12)
        Me.Panel12.Location = New System.Drawing.Point(20, 368)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(363, 25)
        Me.Panel12.TabIndex = 58
        '
        'LabelCOut12
        '
        Me.LabelCOut12.BackColor = System.Drawing.Color.Transparent
        Me.LabelCOut12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCOut12.ForeColor = System.Drawing.Color.White
        Me.LabelCOut12.Location = New System.Drawing.Point(12, 0)
        Me.LabelCOut12.Name = "LabelCOut12"
        Me.LabelCOut12.Size = New System.Drawing.Size(64, 25)
        Me.LabelCOut12.TabIndex = 4
        Me.LabelCOut12.Text = "C-OUT 12"
        Me.LabelCOut12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBoxChBank12
        '
        Me.ComboBoxChBank12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxChBank12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxChBank12.Location = New System.Drawing.Point(224, 1)
        Me.ComboBoxChBank12.Name = "ComboBoxChBank12"
        Me.ComboBoxChBank12.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxChBank12.TabIndex = 3
        '
        'ComboBoxUse12
        '
        Me.ComboBoxUse12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxUse12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxUse12.Location = New System.Drawing.Point(80, 1)
        Me.ComboBoxUse12.Name = "ComboBoxUse12"
        Me.ComboBoxUse12.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxUse12.TabIndex = 2
        '
        'ButtonCInSet
        '
        Me.ButtonCInSet.BackColor = System.Drawing.Color.Transparent
        Me.ButtonCInSet.BackgroundImage = CType(resources.GetObject("ButtonCInSet.BackgroundImage"), System.Drawing.Image)
        Me.ButtonCInSet.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonCInSet.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCInSet.ForeColor = System.Drawing.Color.White
        Me.ButtonCInSet.Location = New System.Drawing.Point(288, 416)
        Me.ButtonCInSet.Name = "ButtonCInSet"
        Me.ButtonCInSet.Size = New System.Drawing.Size(95, 19)
        Me.ButtonCInSet.TabIndex = 59
        Me.ButtonCInSet.Text = "C-IN SET"
        '
        'FormCout
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.AutoScroll = True
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(410, 456)
        Me.Controls.Add(Me.ButtonCInSet)
        Me.Controls.Add(Me.Panel12)
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.LabelChBank)
        Me.Controls.Add(Me.PictureBoxChBank)
        Me.Controls.Add(Me.LabelUse)
        Me.Controls.Add(Me.PictureBoxUse)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormCout"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "COUT"
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ComboBoxUse1 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelCOut1 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxChBank1 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelUse As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents LabelCOut2 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxChBank2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxUse2 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents LabelCOut3 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxChBank3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxUse3 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents LabelCOut4 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxChBank4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxUse4 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents LabelCOut5 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxChBank5 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxUse5 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents LabelCOut6 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxChBank6 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxUse6 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents LabelCOut7 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxChBank7 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxUse7 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents LabelCOut8 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxChBank8 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxUse8 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents LabelCOut9 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxChBank9 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxUse9 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents LabelCOut10 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxChBank10 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxUse10 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents LabelCOut11 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxChBank11 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxUse11 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents LabelCOut12 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxChBank12 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxUse12 As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonCInSet As System.Windows.Forms.Button
    Friend WithEvents LabelChBank As System.Windows.Forms.Label
    Friend WithEvents PictureBoxUse As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxChBank As System.Windows.Forms.PictureBox
End Class
