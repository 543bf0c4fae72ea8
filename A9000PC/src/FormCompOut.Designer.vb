<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormCompOut
#Region " Windows フォーム デザイナで生成されたコード "

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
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
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormCompOut))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.ComboBoxRatio1 = New System.Windows.Forms.ComboBox
        Me.LabelName1 = New System.Windows.Forms.Label
        Me.LabelCh1 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.ComboBoxRatio2 = New System.Windows.Forms.ComboBox
        Me.LabelName2 = New System.Windows.Forms.Label
        Me.LabelCh2 = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.ComboBoxRatio3 = New System.Windows.Forms.ComboBox
        Me.LabelName3 = New System.Windows.Forms.Label
        Me.LabelCh3 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.ComboBoxRatio4 = New System.Windows.Forms.ComboBox
        Me.LabelName4 = New System.Windows.Forms.Label
        Me.LabelCh4 = New System.Windows.Forms.Label
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.ComboBoxRatio5 = New System.Windows.Forms.ComboBox
        Me.LabelName5 = New System.Windows.Forms.Label
        Me.LabelCh5 = New System.Windows.Forms.Label
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.ComboBoxRatio6 = New System.Windows.Forms.ComboBox
        Me.LabelName6 = New System.Windows.Forms.Label
        Me.LabelCh6 = New System.Windows.Forms.Label
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.ComboBoxRatio7 = New System.Windows.Forms.ComboBox
        Me.LabelName7 = New System.Windows.Forms.Label
        Me.LabelCh7 = New System.Windows.Forms.Label
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.ComboBoxRatio8 = New System.Windows.Forms.ComboBox
        Me.LabelName8 = New System.Windows.Forms.Label
        Me.LabelCh8 = New System.Windows.Forms.Label
        Me.ButtonClose = New System.Windows.Forms.Button
        Me.PictureBox250 = New System.Windows.Forms.PictureBox
        Me.LabelRatio = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.Controls.Add(Me.ComboBoxRatio1)
        Me.Panel1.Controls.Add(Me.LabelName1)
        Me.Panel1.Controls.Add(Me.LabelCh1)
        Me.Panel1.Location = New System.Drawing.Point(24, 24)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(301, 25)
        Me.Panel1.TabIndex = 0
        '
        'ComboBoxRatio1
        '
        Me.ComboBoxRatio1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxRatio1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxRatio1.Items.AddRange(New Object() {"5", "4", "3", "2", "1", "OFF"})
        Me.ComboBoxRatio1.Location = New System.Drawing.Point(160, 1)
        Me.ComboBoxRatio1.Name = "ComboBoxRatio1"
        Me.ComboBoxRatio1.Size = New System.Drawing.Size(104, 22)
        Me.ComboBoxRatio1.TabIndex = 2
        '
        'LabelName1
        '
        Me.LabelName1.BackColor = System.Drawing.Color.Transparent
        Me.LabelName1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelName1.ForeColor = System.Drawing.Color.White
        Me.LabelName1.Location = New System.Drawing.Point(78, 0)
        Me.LabelName1.Name = "LabelName1"
        Me.LabelName1.Size = New System.Drawing.Size(82, 25)
        Me.LabelName1.TabIndex = 1
        Me.LabelName1.Text = "OUT1"
        Me.LabelName1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCh1
        '
        Me.LabelCh1.BackColor = System.Drawing.Color.Transparent
        Me.LabelCh1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCh1.ForeColor = System.Drawing.Color.White
        Me.LabelCh1.Location = New System.Drawing.Point(34, 0)
        Me.LabelCh1.Name = "LabelCh1"
        Me.LabelCh1.Size = New System.Drawing.Size(36, 25)
        Me.LabelCh1.TabIndex = 0
        Me.LabelCh1.Text = "Ch.1"
        Me.LabelCh1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel2
        '
        Me.Panel2.BackgroundImage = CType(resources.GetObject("Panel2.BackgroundImage"), System.Drawing.Image)
        Me.Panel2.Controls.Add(Me.ComboBoxRatio2)
        Me.Panel2.Controls.Add(Me.LabelName2)
        Me.Panel2.Controls.Add(Me.LabelCh2)
        Me.Panel2.Location = New System.Drawing.Point(24, 59)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(301, 25)
        Me.Panel2.TabIndex = 1
        '
        'ComboBoxRatio2
        '
        Me.ComboBoxRatio2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxRatio2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxRatio2.Items.AddRange(New Object() {"5", "4", "3", "2", "1", "OFF"})
        Me.ComboBoxRatio2.Location = New System.Drawing.Point(160, 1)
        Me.ComboBoxRatio2.Name = "ComboBoxRatio2"
        Me.ComboBoxRatio2.Size = New System.Drawing.Size(104, 22)
        Me.ComboBoxRatio2.TabIndex = 2
        '
        'LabelName2
        '
        Me.LabelName2.BackColor = System.Drawing.Color.Transparent
        Me.LabelName2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelName2.ForeColor = System.Drawing.Color.White
        Me.LabelName2.Location = New System.Drawing.Point(78, 0)
        Me.LabelName2.Name = "LabelName2"
        Me.LabelName2.Size = New System.Drawing.Size(82, 25)
        Me.LabelName2.TabIndex = 1
        Me.LabelName2.Text = "OUT2"
        Me.LabelName2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCh2
        '
        Me.LabelCh2.BackColor = System.Drawing.Color.Transparent
        Me.LabelCh2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCh2.ForeColor = System.Drawing.Color.White
        Me.LabelCh2.Location = New System.Drawing.Point(34, 0)
        Me.LabelCh2.Name = "LabelCh2"
        Me.LabelCh2.Size = New System.Drawing.Size(36, 25)
        Me.LabelCh2.TabIndex = 0
        Me.LabelCh2.Text = "Ch.1"
        Me.LabelCh2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel3
        '
        Me.Panel3.BackgroundImage = CType(resources.GetObject("Panel3.BackgroundImage"), System.Drawing.Image)
        Me.Panel3.Controls.Add(Me.ComboBoxRatio3)
        Me.Panel3.Controls.Add(Me.LabelName3)
        Me.Panel3.Controls.Add(Me.LabelCh3)
        Me.Panel3.Location = New System.Drawing.Point(24, 94)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(301, 25)
        Me.Panel3.TabIndex = 2
        '
        'ComboBoxRatio3
        '
        Me.ComboBoxRatio3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxRatio3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxRatio3.Items.AddRange(New Object() {"5", "4", "3", "2", "1", "OFF"})
        Me.ComboBoxRatio3.Location = New System.Drawing.Point(160, 1)
        Me.ComboBoxRatio3.Name = "ComboBoxRatio3"
        Me.ComboBoxRatio3.Size = New System.Drawing.Size(104, 22)
        Me.ComboBoxRatio3.TabIndex = 2
        '
        'LabelName3
        '
        Me.LabelName3.BackColor = System.Drawing.Color.Transparent
        Me.LabelName3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelName3.ForeColor = System.Drawing.Color.White
        Me.LabelName3.Location = New System.Drawing.Point(78, 0)
        Me.LabelName3.Name = "LabelName3"
        Me.LabelName3.Size = New System.Drawing.Size(82, 25)
        Me.LabelName3.TabIndex = 1
        Me.LabelName3.Text = "ZONE1"
        Me.LabelName3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCh3
        '
        Me.LabelCh3.BackColor = System.Drawing.Color.Transparent
        Me.LabelCh3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCh3.ForeColor = System.Drawing.Color.White
        Me.LabelCh3.Location = New System.Drawing.Point(34, 0)
        Me.LabelCh3.Name = "LabelCh3"
        Me.LabelCh3.Size = New System.Drawing.Size(36, 25)
        Me.LabelCh3.TabIndex = 0
        Me.LabelCh3.Text = "Ch.1"
        Me.LabelCh3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel4
        '
        Me.Panel4.BackgroundImage = CType(resources.GetObject("Panel4.BackgroundImage"), System.Drawing.Image)
        Me.Panel4.Controls.Add(Me.ComboBoxRatio4)
        Me.Panel4.Controls.Add(Me.LabelName4)
        Me.Panel4.Controls.Add(Me.LabelCh4)
        Me.Panel4.Location = New System.Drawing.Point(24, 129)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(301, 25)
        Me.Panel4.TabIndex = 3
        '
        'ComboBoxRatio4
        '
        Me.ComboBoxRatio4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxRatio4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxRatio4.Items.AddRange(New Object() {"5", "4", "3", "2", "1", "OFF"})
        Me.ComboBoxRatio4.Location = New System.Drawing.Point(160, 1)
        Me.ComboBoxRatio4.Name = "ComboBoxRatio4"
        Me.ComboBoxRatio4.Size = New System.Drawing.Size(104, 22)
        Me.ComboBoxRatio4.TabIndex = 2
        '
        'LabelName4
        '
        Me.LabelName4.BackColor = System.Drawing.Color.Transparent
        Me.LabelName4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelName4.ForeColor = System.Drawing.Color.White
        Me.LabelName4.Location = New System.Drawing.Point(78, 0)
        Me.LabelName4.Name = "LabelName4"
        Me.LabelName4.Size = New System.Drawing.Size(82, 25)
        Me.LabelName4.TabIndex = 1
        Me.LabelName4.Text = "ZONE2"
        Me.LabelName4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCh4
        '
        Me.LabelCh4.BackColor = System.Drawing.Color.Transparent
        Me.LabelCh4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCh4.ForeColor = System.Drawing.Color.White
        Me.LabelCh4.Location = New System.Drawing.Point(34, 0)
        Me.LabelCh4.Name = "LabelCh4"
        Me.LabelCh4.Size = New System.Drawing.Size(36, 25)
        Me.LabelCh4.TabIndex = 0
        Me.LabelCh4.Text = "Ch.1"
        Me.LabelCh4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel5
        '
        Me.Panel5.BackgroundImage = CType(resources.GetObject("Panel5.BackgroundImage"), System.Drawing.Image)
        Me.Panel5.Controls.Add(Me.ComboBoxRatio5)
        Me.Panel5.Controls.Add(Me.LabelName5)
        Me.Panel5.Controls.Add(Me.LabelCh5)
        Me.Panel5.Location = New System.Drawing.Point(24, 164)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(301, 25)
        Me.Panel5.TabIndex = 4
        '
        'ComboBoxRatio5
        '
        Me.ComboBoxRatio5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxRatio5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxRatio5.Items.AddRange(New Object() {"5", "4", "3", "2", "1", "OFF"})
        Me.ComboBoxRatio5.Location = New System.Drawing.Point(160, 1)
        Me.ComboBoxRatio5.Name = "ComboBoxRatio5"
        Me.ComboBoxRatio5.Size = New System.Drawing.Size(104, 22)
        Me.ComboBoxRatio5.TabIndex = 2
        '
        'LabelName5
        '
        Me.LabelName5.BackColor = System.Drawing.Color.Transparent
        Me.LabelName5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelName5.ForeColor = System.Drawing.Color.White
        Me.LabelName5.Location = New System.Drawing.Point(78, 0)
        Me.LabelName5.Name = "LabelName5"
        Me.LabelName5.Size = New System.Drawing.Size(82, 25)
        Me.LabelName5.TabIndex = 1
        Me.LabelName5.Text = "ZONE3"
        Me.LabelName5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCh5
        '
        Me.LabelCh5.BackColor = System.Drawing.Color.Transparent
        Me.LabelCh5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCh5.ForeColor = System.Drawing.Color.White
        Me.LabelCh5.Location = New System.Drawing.Point(34, 0)
        Me.LabelCh5.Name = "LabelCh5"
        Me.LabelCh5.Size = New System.Drawing.Size(36, 25)
        Me.LabelCh5.TabIndex = 0
        Me.LabelCh5.Text = "Ch.1"
        Me.LabelCh5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel6
        '
        Me.Panel6.BackgroundImage = CType(resources.GetObject("Panel6.BackgroundImage"), System.Drawing.Image)
        Me.Panel6.Controls.Add(Me.ComboBoxRatio6)
        Me.Panel6.Controls.Add(Me.LabelName6)
        Me.Panel6.Controls.Add(Me.LabelCh6)
        Me.Panel6.Location = New System.Drawing.Point(24, 199)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(301, 25)
        Me.Panel6.TabIndex = 5
        '
        'ComboBoxRatio6
        '
        Me.ComboBoxRatio6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxRatio6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxRatio6.Items.AddRange(New Object() {"5", "4", "3", "2", "1", "OFF"})
        Me.ComboBoxRatio6.Location = New System.Drawing.Point(160, 1)
        Me.ComboBoxRatio6.Name = "ComboBoxRatio6"
        Me.ComboBoxRatio6.Size = New System.Drawing.Size(104, 22)
        Me.ComboBoxRatio6.TabIndex = 2
        '
        'LabelName6
        '
        Me.LabelName6.BackColor = System.Drawing.Color.Transparent
        Me.LabelName6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelName6.ForeColor = System.Drawing.Color.White
        Me.LabelName6.Location = New System.Drawing.Point(78, 0)
        Me.LabelName6.Name = "LabelName6"
        Me.LabelName6.Size = New System.Drawing.Size(82, 25)
        Me.LabelName6.TabIndex = 1
        Me.LabelName6.Text = "OUT6"
        Me.LabelName6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCh6
        '
        Me.LabelCh6.BackColor = System.Drawing.Color.Transparent
        Me.LabelCh6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCh6.ForeColor = System.Drawing.Color.White
        Me.LabelCh6.Location = New System.Drawing.Point(34, 0)
        Me.LabelCh6.Name = "LabelCh6"
        Me.LabelCh6.Size = New System.Drawing.Size(36, 25)
        Me.LabelCh6.TabIndex = 0
        Me.LabelCh6.Text = "Ch.1"
        Me.LabelCh6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel7
        '
        Me.Panel7.BackgroundImage = CType(resources.GetObject("Panel7.BackgroundImage"), System.Drawing.Image)
        Me.Panel7.Controls.Add(Me.ComboBoxRatio7)
        Me.Panel7.Controls.Add(Me.LabelName7)
        Me.Panel7.Controls.Add(Me.LabelCh7)
        Me.Panel7.Location = New System.Drawing.Point(24, 234)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(301, 25)
        Me.Panel7.TabIndex = 6
        '
        'ComboBoxRatio7
        '
        Me.ComboBoxRatio7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxRatio7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxRatio7.Items.AddRange(New Object() {"5", "4", "3", "2", "1", "OFF"})
        Me.ComboBoxRatio7.Location = New System.Drawing.Point(160, 1)
        Me.ComboBoxRatio7.Name = "ComboBoxRatio7"
        Me.ComboBoxRatio7.Size = New System.Drawing.Size(104, 22)
        Me.ComboBoxRatio7.TabIndex = 2
        '
        'LabelName7
        '
        Me.LabelName7.BackColor = System.Drawing.Color.Transparent
        Me.LabelName7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelName7.ForeColor = System.Drawing.Color.White
        Me.LabelName7.Location = New System.Drawing.Point(78, 0)
        Me.LabelName7.Name = "LabelName7"
        Me.LabelName7.Size = New System.Drawing.Size(82, 25)
        Me.LabelName7.TabIndex = 1
        Me.LabelName7.Text = "OUT7"
        Me.LabelName7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCh7
        '
        Me.LabelCh7.BackColor = System.Drawing.Color.Transparent
        Me.LabelCh7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCh7.ForeColor = System.Drawing.Color.White
        Me.LabelCh7.Location = New System.Drawing.Point(34, 0)
        Me.LabelCh7.Name = "LabelCh7"
        Me.LabelCh7.Size = New System.Drawing.Size(36, 25)
        Me.LabelCh7.TabIndex = 0
        Me.LabelCh7.Text = "Ch.1"
        Me.LabelCh7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel8
        '
        Me.Panel8.BackgroundImage = CType(resources.GetObject("Panel8.BackgroundImage"), System.Drawing.Image)
        Me.Panel8.Controls.Add(Me.ComboBoxRatio8)
        Me.Panel8.Controls.Add(Me.LabelName8)
        Me.Panel8.Controls.Add(Me.LabelCh8)
        Me.Panel8.Location = New System.Drawing.Point(24, 269)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(301, 25)
        Me.Panel8.TabIndex = 7
        '
        'ComboBoxRatio8
        '
        Me.ComboBoxRatio8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxRatio8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxRatio8.Items.AddRange(New Object() {"5", "4", "3", "2", "1", "OFF"})
        Me.ComboBoxRatio8.Location = New System.Drawing.Point(160, 1)
        Me.ComboBoxRatio8.Name = "ComboBoxRatio8"
        Me.ComboBoxRatio8.Size = New System.Drawing.Size(104, 22)
        Me.ComboBoxRatio8.TabIndex = 2
        '
        'LabelName8
        '
        Me.LabelName8.BackColor = System.Drawing.Color.Transparent
        Me.LabelName8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelName8.ForeColor = System.Drawing.Color.White
        Me.LabelName8.Location = New System.Drawing.Point(78, 0)
        Me.LabelName8.Name = "LabelName8"
        Me.LabelName8.Size = New System.Drawing.Size(82, 25)
        Me.LabelName8.TabIndex = 1
        Me.LabelName8.Text = "OUT8"
        Me.LabelName8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCh8
        '
        Me.LabelCh8.BackColor = System.Drawing.Color.Transparent
        Me.LabelCh8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCh8.ForeColor = System.Drawing.Color.White
        Me.LabelCh8.Location = New System.Drawing.Point(34, 0)
        Me.LabelCh8.Name = "LabelCh8"
        Me.LabelCh8.Size = New System.Drawing.Size(36, 25)
        Me.LabelCh8.TabIndex = 0
        Me.LabelCh8.Text = "Ch.1"
        Me.LabelCh8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonClose
        '
        Me.ButtonClose.BackColor = System.Drawing.Color.Transparent
        Me.ButtonClose.BackgroundImage = CType(resources.GetObject("ButtonClose.BackgroundImage"), System.Drawing.Image)
        Me.ButtonClose.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonClose.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonClose.ForeColor = System.Drawing.Color.White
        Me.ButtonClose.Location = New System.Drawing.Point(272, 320)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(77, 20)
        Me.ButtonClose.TabIndex = 55
        Me.ButtonClose.Text = "CLOSE"
        '
        'PictureBox250
        '
        Me.PictureBox250.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox250.BackgroundImage = CType(resources.GetObject("PictureBox250.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox250.Location = New System.Drawing.Point(188, 10)
        Me.PictureBox250.Name = "PictureBox250"
        Me.PictureBox250.Size = New System.Drawing.Size(10, 9)
        Me.PictureBox250.TabIndex = 103
        Me.PictureBox250.TabStop = False
        '
        'LabelRatio
        '
        Me.LabelRatio.BackColor = System.Drawing.Color.Transparent
        Me.LabelRatio.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRatio.ForeColor = System.Drawing.Color.White
        Me.LabelRatio.Location = New System.Drawing.Point(200, 6)
        Me.LabelRatio.Name = "LabelRatio"
        Me.LabelRatio.Size = New System.Drawing.Size(96, 16)
        Me.LabelRatio.TabIndex = 104
        Me.LabelRatio.Text = "RATIO"
        Me.LabelRatio.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FormCompOut
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.AutoScroll = True
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(368, 360)
        Me.Controls.Add(Me.LabelRatio)
        Me.Controls.Add(Me.PictureBox250)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormCompOut"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "COMP"
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
    Friend WithEvents PictureBox250 As System.Windows.Forms.PictureBox
    Friend WithEvents ComboBoxRatio1 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelName1 As System.Windows.Forms.Label
    Friend WithEvents LabelCh1 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxRatio2 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelName2 As System.Windows.Forms.Label
    Friend WithEvents LabelCh2 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxRatio3 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelName3 As System.Windows.Forms.Label
    Friend WithEvents LabelCh3 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxRatio4 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelName4 As System.Windows.Forms.Label
    Friend WithEvents LabelCh4 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxRatio5 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelName5 As System.Windows.Forms.Label
    Friend WithEvents LabelCh5 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxRatio6 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelName6 As System.Windows.Forms.Label
    Friend WithEvents LabelCh6 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxRatio7 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelName7 As System.Windows.Forms.Label
    Friend WithEvents LabelCh7 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxRatio8 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelName8 As System.Windows.Forms.Label
    Friend WithEvents LabelCh8 As System.Windows.Forms.Label
    Friend WithEvents LabelRatio As System.Windows.Forms.Label
#End Region
End Class
