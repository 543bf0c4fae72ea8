Partial Class FormCin
#Region "Windows Form Designer generated code "
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Friend WithEvents Panel1 As System.Windows.Forms.Panel
	Friend WithEvents LabelCIn1 As System.Windows.Forms.Label
	Friend WithEvents ComboBoxUse1 As System.Windows.Forms.ComboBox
	Friend WithEvents ComboBoxChSel1 As System.Windows.Forms.ComboBox
	Friend WithEvents ComboBoxStep1 As System.Windows.Forms.ComboBox
	Friend WithEvents ComboBoxSyncOut1 As System.Windows.Forms.ComboBox
	Friend WithEvents Panel2 As System.Windows.Forms.Panel
	Friend WithEvents LabelUse As System.Windows.Forms.Label
	Friend WithEvents ButtonClose As System.Windows.Forms.Button
	Friend WithEvents ButtonCOutSet As System.Windows.Forms.Button
	Friend WithEvents LabelChSel As System.Windows.Forms.Label
	Friend WithEvents LabelStep As System.Windows.Forms.Label
	Friend WithEvents LabelSyncOut As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents ComboBoxUse2 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelCIn2 As System.Windows.Forms.Label
    Friend WithEvents LabelCIn4 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxUse3 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelCIn3 As System.Windows.Forms.Label
    Friend WithEvents LabelCIn6 As System.Windows.Forms.Label
    Friend WithEvents LabelCIn5 As System.Windows.Forms.Label
    Friend WithEvents LabelCIn8 As System.Windows.Forms.Label
    Friend WithEvents LabelCIn7 As System.Windows.Forms.Label
    Friend WithEvents LabelCIn10 As System.Windows.Forms.Label
    Friend WithEvents LabelCIn9 As System.Windows.Forms.Label
    Friend WithEvents LabelCIn12 As System.Windows.Forms.Label
    Friend WithEvents LabelCIn11 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxSyncOut2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxStep2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxChSel2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSyncOut4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxStep4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxChSel4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxUse4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSyncOut3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxStep3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxChSel3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSyncOut6 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxStep6 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxChSel6 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxUse6 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSyncOut5 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxStep5 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxChSel5 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxUse5 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSyncOut8 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxStep8 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxChSel8 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxUse8 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSyncOut7 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxStep7 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxChSel7 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxUse7 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSyncOut10 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxStep10 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxChSel10 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxUse10 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSyncOut9 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxStep9 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxChSel9 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxUse9 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSyncOut12 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxStep12 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxChSel12 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxUse12 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSyncOut11 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxStep11 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxChSel11 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxUse11 As System.Windows.Forms.ComboBox
	Friend WithEvents PictureBoxUse As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxChSel As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxStep As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxSyncOut As System.Windows.Forms.PictureBox

    ' Windows フォーム デザイナーで必要です。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormCin))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ComboBoxSyncOut1 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxStep1 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxChSel1 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxUse1 = New System.Windows.Forms.ComboBox()
        Me.LabelCIn1 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ComboBoxSyncOut2 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxStep2 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxChSel2 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxUse2 = New System.Windows.Forms.ComboBox()
        Me.LabelCIn2 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.ComboBoxSyncOut4 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxStep4 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxChSel4 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxUse4 = New System.Windows.Forms.ComboBox()
        Me.LabelCIn4 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.ComboBoxSyncOut3 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxStep3 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxChSel3 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxUse3 = New System.Windows.Forms.ComboBox()
        Me.LabelCIn3 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.ComboBoxSyncOut6 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxStep6 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxChSel6 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxUse6 = New System.Windows.Forms.ComboBox()
        Me.LabelCIn6 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.ComboBoxSyncOut5 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxStep5 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxChSel5 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxUse5 = New System.Windows.Forms.ComboBox()
        Me.LabelCIn5 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.ComboBoxSyncOut8 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxStep8 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxChSel8 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxUse8 = New System.Windows.Forms.ComboBox()
        Me.LabelCIn8 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.ComboBoxSyncOut7 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxStep7 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxChSel7 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxUse7 = New System.Windows.Forms.ComboBox()
        Me.LabelCIn7 = New System.Windows.Forms.Label()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.ComboBoxSyncOut10 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxStep10 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxChSel10 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxUse10 = New System.Windows.Forms.ComboBox()
        Me.LabelCIn10 = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.ComboBoxSyncOut9 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxStep9 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxChSel9 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxUse9 = New System.Windows.Forms.ComboBox()
        Me.LabelCIn9 = New System.Windows.Forms.Label()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.ComboBoxSyncOut12 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxStep12 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxChSel12 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxUse12 = New System.Windows.Forms.ComboBox()
        Me.LabelCIn12 = New System.Windows.Forms.Label()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.ComboBoxSyncOut11 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxStep11 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxChSel11 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxUse11 = New System.Windows.Forms.ComboBox()
        Me.LabelCIn11 = New System.Windows.Forms.Label()
        Me.LabelUse = New System.Windows.Forms.Label()
        Me.PictureBoxUse = New System.Windows.Forms.PictureBox()
        Me.ButtonClose = New System.Windows.Forms.Button()
        Me.ButtonCOutSet = New System.Windows.Forms.Button()
        Me.LabelChSel = New System.Windows.Forms.Label()
        Me.PictureBoxChSel = New System.Windows.Forms.PictureBox()
        Me.LabelStep = New System.Windows.Forms.Label()
        Me.PictureBoxStep = New System.Windows.Forms.PictureBox()
        Me.LabelSyncOut = New System.Windows.Forms.Label()
        Me.PictureBoxSyncOut = New System.Windows.Forms.PictureBox()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.Controls.Add(Me.ComboBoxSyncOut1)
        Me.Panel1.Controls.Add(Me.ComboBoxStep1)
        Me.Panel1.Controls.Add(Me.ComboBoxChSel1)
        Me.Panel1.Controls.Add(Me.ComboBoxUse1)
        Me.Panel1.Controls.Add(Me.LabelCIn1)
        Me.Panel1.Location = New System.Drawing.Point(16, 38)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(642, 25)
        Me.Panel1.TabIndex = 0
        '
        'ComboBoxSyncOut1
        '
        Me.ComboBoxSyncOut1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSyncOut1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxSyncOut1.Location = New System.Drawing.Point(504, 1)
        Me.ComboBoxSyncOut1.Name = "ComboBoxSyncOut1"
        Me.ComboBoxSyncOut1.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxSyncOut1.TabIndex = 4
        '
        'ComboBoxStep1
        '
        Me.ComboBoxStep1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxStep1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxStep1.Location = New System.Drawing.Point(360, 1)
        Me.ComboBoxStep1.Name = "ComboBoxStep1"
        Me.ComboBoxStep1.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxStep1.TabIndex = 3
        '
        'ComboBoxChSel1
        '
        Me.ComboBoxChSel1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxChSel1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxChSel1.Location = New System.Drawing.Point(216, 1)
        Me.ComboBoxChSel1.Name = "ComboBoxChSel1"
        Me.ComboBoxChSel1.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxChSel1.TabIndex = 2
        '
        'ComboBoxUse1
        '
        Me.ComboBoxUse1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxUse1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxUse1.Location = New System.Drawing.Point(72, 1)
        Me.ComboBoxUse1.Name = "ComboBoxUse1"
        Me.ComboBoxUse1.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxUse1.TabIndex = 1
        '
        'LabelCIn1
        '
        Me.LabelCIn1.BackColor = System.Drawing.Color.Transparent
        Me.LabelCIn1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCIn1.ForeColor = System.Drawing.Color.White
        Me.LabelCIn1.Location = New System.Drawing.Point(14, 0)
        Me.LabelCIn1.Name = "LabelCIn1"
        Me.LabelCIn1.Size = New System.Drawing.Size(56, 25)
        Me.LabelCIn1.TabIndex = 0
        Me.LabelCIn1.Text = "C-IN 01"
        Me.LabelCIn1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel2
        '
        Me.Panel2.BackgroundImage = CType(resources.GetObject("Panel2.BackgroundImage"), System.Drawing.Image)
        Me.Panel2.Controls.Add(Me.ComboBoxSyncOut2)
        Me.Panel2.Controls.Add(Me.ComboBoxStep2)
        Me.Panel2.Controls.Add(Me.ComboBoxChSel2)
        Me.Panel2.Controls.Add(Me.ComboBoxUse2)
        Me.Panel2.Controls.Add(Me.LabelCIn2)
        Me.Panel2.Location = New System.Drawing.Point(16, 68)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(642, 25)
        Me.Panel2.TabIndex = 1
        '
        'ComboBoxSyncOut2
        '
        Me.ComboBoxSyncOut2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSyncOut2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxSyncOut2.Location = New System.Drawing.Point(504, 1)
        Me.ComboBoxSyncOut2.Name = "ComboBoxSyncOut2"
        Me.ComboBoxSyncOut2.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxSyncOut2.TabIndex = 4
        '
        'ComboBoxStep2
        '
        Me.ComboBoxStep2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxStep2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxStep2.Location = New System.Drawing.Point(360, 1)
        Me.ComboBoxStep2.Name = "ComboBoxStep2"
        Me.ComboBoxStep2.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxStep2.TabIndex = 3
        '
        'ComboBoxChSel2
        '
        Me.ComboBoxChSel2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxChSel2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxChSel2.Location = New System.Drawing.Point(216, 1)
        Me.ComboBoxChSel2.Name = "ComboBoxChSel2"
        Me.ComboBoxChSel2.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxChSel2.TabIndex = 2
        '
        'ComboBoxUse2
        '
        Me.ComboBoxUse2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxUse2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxUse2.Location = New System.Drawing.Point(72, 1)
        Me.ComboBoxUse2.Name = "ComboBoxUse2"
        Me.ComboBoxUse2.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxUse2.TabIndex = 1
        '
        'LabelCIn2
        '
        Me.LabelCIn2.BackColor = System.Drawing.Color.Transparent
        Me.LabelCIn2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCIn2.ForeColor = System.Drawing.Color.White
        Me.LabelCIn2.Location = New System.Drawing.Point(14, 0)
        Me.LabelCIn2.Name = "LabelCIn2"
        Me.LabelCIn2.Size = New System.Drawing.Size(56, 25)
        Me.LabelCIn2.TabIndex = 0
        Me.LabelCIn2.Text = "C-IN 02"
        Me.LabelCIn2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel4
        '
        Me.Panel4.BackgroundImage = CType(resources.GetObject("Panel4.BackgroundImage"), System.Drawing.Image)
        Me.Panel4.Controls.Add(Me.ComboBoxSyncOut4)
        Me.Panel4.Controls.Add(Me.ComboBoxStep4)
        Me.Panel4.Controls.Add(Me.ComboBoxChSel4)
        Me.Panel4.Controls.Add(Me.ComboBoxUse4)
        Me.Panel4.Controls.Add(Me.LabelCIn4)
        Me.Panel4.Location = New System.Drawing.Point(16, 128)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(642, 25)
        Me.Panel4.TabIndex = 3
        '
        'ComboBoxSyncOut4
        '
        Me.ComboBoxSyncOut4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSyncOut4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxSyncOut4.Location = New System.Drawing.Point(504, 1)
        Me.ComboBoxSyncOut4.Name = "ComboBoxSyncOut4"
        Me.ComboBoxSyncOut4.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxSyncOut4.TabIndex = 4
        '
        'ComboBoxStep4
        '
        Me.ComboBoxStep4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxStep4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxStep4.Location = New System.Drawing.Point(360, 1)
        Me.ComboBoxStep4.Name = "ComboBoxStep4"
        Me.ComboBoxStep4.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxStep4.TabIndex = 3
        '
        'ComboBoxChSel4
        '
        Me.ComboBoxChSel4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxChSel4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxChSel4.Location = New System.Drawing.Point(216, 1)
        Me.ComboBoxChSel4.Name = "ComboBoxChSel4"
        Me.ComboBoxChSel4.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxChSel4.TabIndex = 2
        '
        'ComboBoxUse4
        '
        Me.ComboBoxUse4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxUse4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxUse4.Location = New System.Drawing.Point(72, 1)
        Me.ComboBoxUse4.Name = "ComboBoxUse4"
        Me.ComboBoxUse4.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxUse4.TabIndex = 1
        '
        'LabelCIn4
        '
        Me.LabelCIn4.BackColor = System.Drawing.Color.Transparent
        Me.LabelCIn4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCIn4.ForeColor = System.Drawing.Color.White
        Me.LabelCIn4.Location = New System.Drawing.Point(14, 0)
        Me.LabelCIn4.Name = "LabelCIn4"
        Me.LabelCIn4.Size = New System.Drawing.Size(56, 25)
        Me.LabelCIn4.TabIndex = 0
        Me.LabelCIn4.Text = "C-IN 04"
        Me.LabelCIn4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel3
        '
        Me.Panel3.BackgroundImage = CType(resources.GetObject("Panel3.BackgroundImage"), System.Drawing.Image)
        Me.Panel3.Controls.Add(Me.ComboBoxSyncOut3)
        Me.Panel3.Controls.Add(Me.ComboBoxStep3)
        Me.Panel3.Controls.Add(Me.ComboBoxChSel3)
        Me.Panel3.Controls.Add(Me.ComboBoxUse3)
        Me.Panel3.Controls.Add(Me.LabelCIn3)
        Me.Panel3.Location = New System.Drawing.Point(16, 98)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(642, 25)
        Me.Panel3.TabIndex = 2
        '
        'ComboBoxSyncOut3
        '
        Me.ComboBoxSyncOut3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSyncOut3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxSyncOut3.Location = New System.Drawing.Point(504, 1)
        Me.ComboBoxSyncOut3.Name = "ComboBoxSyncOut3"
        Me.ComboBoxSyncOut3.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxSyncOut3.TabIndex = 4
        '
        'ComboBoxStep3
        '
        Me.ComboBoxStep3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxStep3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxStep3.Location = New System.Drawing.Point(360, 1)
        Me.ComboBoxStep3.Name = "ComboBoxStep3"
        Me.ComboBoxStep3.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxStep3.TabIndex = 3
        '
        'ComboBoxChSel3
        '
        Me.ComboBoxChSel3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxChSel3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxChSel3.Location = New System.Drawing.Point(216, 1)
        Me.ComboBoxChSel3.Name = "ComboBoxChSel3"
        Me.ComboBoxChSel3.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxChSel3.TabIndex = 2
        '
        'ComboBoxUse3
        '
        Me.ComboBoxUse3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxUse3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxUse3.Location = New System.Drawing.Point(72, 1)
        Me.ComboBoxUse3.Name = "ComboBoxUse3"
        Me.ComboBoxUse3.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxUse3.TabIndex = 1
        '
        'LabelCIn3
        '
        Me.LabelCIn3.BackColor = System.Drawing.Color.Transparent
        Me.LabelCIn3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCIn3.ForeColor = System.Drawing.Color.White
        Me.LabelCIn3.Location = New System.Drawing.Point(14, 0)
        Me.LabelCIn3.Name = "LabelCIn3"
        Me.LabelCIn3.Size = New System.Drawing.Size(56, 25)
        Me.LabelCIn3.TabIndex = 0
        Me.LabelCIn3.Text = "C-IN 03"
        Me.LabelCIn3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel6
        '
        Me.Panel6.BackgroundImage = CType(resources.GetObject("Panel6.BackgroundImage"), System.Drawing.Image)
        Me.Panel6.Controls.Add(Me.ComboBoxSyncOut6)
        Me.Panel6.Controls.Add(Me.ComboBoxStep6)
        Me.Panel6.Controls.Add(Me.ComboBoxChSel6)
        Me.Panel6.Controls.Add(Me.ComboBoxUse6)
        Me.Panel6.Controls.Add(Me.LabelCIn6)
        Me.Panel6.Location = New System.Drawing.Point(16, 188)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(642, 25)
        Me.Panel6.TabIndex = 5
        '
        'ComboBoxSyncOut6
        '
        Me.ComboBoxSyncOut6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSyncOut6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxSyncOut6.Location = New System.Drawing.Point(504, 1)
        Me.ComboBoxSyncOut6.Name = "ComboBoxSyncOut6"
        Me.ComboBoxSyncOut6.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxSyncOut6.TabIndex = 4
        '
        'ComboBoxStep6
        '
        Me.ComboBoxStep6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxStep6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxStep6.Location = New System.Drawing.Point(360, 1)
        Me.ComboBoxStep6.Name = "ComboBoxStep6"
        Me.ComboBoxStep6.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxStep6.TabIndex = 3
        '
        'ComboBoxChSel6
        '
        Me.ComboBoxChSel6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxChSel6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxChSel6.Location = New System.Drawing.Point(216, 1)
        Me.ComboBoxChSel6.Name = "ComboBoxChSel6"
        Me.ComboBoxChSel6.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxChSel6.TabIndex = 2
        '
        'ComboBoxUse6
        '
        Me.ComboBoxUse6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxUse6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxUse6.Location = New System.Drawing.Point(72, 1)
        Me.ComboBoxUse6.Name = "ComboBoxUse6"
        Me.ComboBoxUse6.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxUse6.TabIndex = 1
        '
        'LabelCIn6
        '
        Me.LabelCIn6.BackColor = System.Drawing.Color.Transparent
        Me.LabelCIn6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCIn6.ForeColor = System.Drawing.Color.White
        Me.LabelCIn6.Location = New System.Drawing.Point(14, 0)
        Me.LabelCIn6.Name = "LabelCIn6"
        Me.LabelCIn6.Size = New System.Drawing.Size(56, 25)
        Me.LabelCIn6.TabIndex = 0
        Me.LabelCIn6.Text = "C-IN 06"
        Me.LabelCIn6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel5
        '
        Me.Panel5.BackgroundImage = CType(resources.GetObject("Panel5.BackgroundImage"), System.Drawing.Image)
        Me.Panel5.Controls.Add(Me.ComboBoxSyncOut5)
        Me.Panel5.Controls.Add(Me.ComboBoxStep5)
        Me.Panel5.Controls.Add(Me.ComboBoxChSel5)
        Me.Panel5.Controls.Add(Me.ComboBoxUse5)
        Me.Panel5.Controls.Add(Me.LabelCIn5)
        Me.Panel5.Location = New System.Drawing.Point(16, 158)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(642, 25)
        Me.Panel5.TabIndex = 4
        '
        'ComboBoxSyncOut5
        '
        Me.ComboBoxSyncOut5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSyncOut5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxSyncOut5.Location = New System.Drawing.Point(504, 1)
        Me.ComboBoxSyncOut5.Name = "ComboBoxSyncOut5"
        Me.ComboBoxSyncOut5.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxSyncOut5.TabIndex = 4
        '
        'ComboBoxStep5
        '
        Me.ComboBoxStep5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxStep5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxStep5.Location = New System.Drawing.Point(360, 1)
        Me.ComboBoxStep5.Name = "ComboBoxStep5"
        Me.ComboBoxStep5.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxStep5.TabIndex = 3
        '
        'ComboBoxChSel5
        '
        Me.ComboBoxChSel5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxChSel5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxChSel5.Location = New System.Drawing.Point(216, 1)
        Me.ComboBoxChSel5.Name = "ComboBoxChSel5"
        Me.ComboBoxChSel5.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxChSel5.TabIndex = 2
        '
        'ComboBoxUse5
        '
        Me.ComboBoxUse5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxUse5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxUse5.Location = New System.Drawing.Point(72, 1)
        Me.ComboBoxUse5.Name = "ComboBoxUse5"
        Me.ComboBoxUse5.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxUse5.TabIndex = 1
        '
        'LabelCIn5
        '
        Me.LabelCIn5.BackColor = System.Drawing.Color.Transparent
        Me.LabelCIn5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCIn5.ForeColor = System.Drawing.Color.White
        Me.LabelCIn5.Location = New System.Drawing.Point(14, 0)
        Me.LabelCIn5.Name = "LabelCIn5"
        Me.LabelCIn5.Size = New System.Drawing.Size(56, 25)
        Me.LabelCIn5.TabIndex = 0
        Me.LabelCIn5.Text = "C-IN 05"
        Me.LabelCIn5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel8
        '
        Me.Panel8.BackgroundImage = CType(resources.GetObject("Panel8.BackgroundImage"), System.Drawing.Image)
        Me.Panel8.Controls.Add(Me.ComboBoxSyncOut8)
        Me.Panel8.Controls.Add(Me.ComboBoxStep8)
        Me.Panel8.Controls.Add(Me.ComboBoxChSel8)
        Me.Panel8.Controls.Add(Me.ComboBoxUse8)
        Me.Panel8.Controls.Add(Me.LabelCIn8)
        Me.Panel8.Location = New System.Drawing.Point(16, 248)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(642, 25)
        Me.Panel8.TabIndex = 7
        '
        'ComboBoxSyncOut8
        '
        Me.ComboBoxSyncOut8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSyncOut8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxSyncOut8.Location = New System.Drawing.Point(504, 1)
        Me.ComboBoxSyncOut8.Name = "ComboBoxSyncOut8"
        Me.ComboBoxSyncOut8.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxSyncOut8.TabIndex = 4
        '
        'ComboBoxStep8
        '
        Me.ComboBoxStep8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxStep8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxStep8.Location = New System.Drawing.Point(360, 1)
        Me.ComboBoxStep8.Name = "ComboBoxStep8"
        Me.ComboBoxStep8.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxStep8.TabIndex = 3
        '
        'ComboBoxChSel8
        '
        Me.ComboBoxChSel8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxChSel8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxChSel8.Location = New System.Drawing.Point(216, 1)
        Me.ComboBoxChSel8.Name = "ComboBoxChSel8"
        Me.ComboBoxChSel8.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxChSel8.TabIndex = 2
        '
        'ComboBoxUse8
        '
        Me.ComboBoxUse8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxUse8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxUse8.Location = New System.Drawing.Point(72, 1)
        Me.ComboBoxUse8.Name = "ComboBoxUse8"
        Me.ComboBoxUse8.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxUse8.TabIndex = 1
        '
        'LabelCIn8
        '
        Me.LabelCIn8.BackColor = System.Drawing.Color.Transparent
        Me.LabelCIn8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCIn8.ForeColor = System.Drawing.Color.White
        Me.LabelCIn8.Location = New System.Drawing.Point(14, 0)
        Me.LabelCIn8.Name = "LabelCIn8"
        Me.LabelCIn8.Size = New System.Drawing.Size(56, 25)
        Me.LabelCIn8.TabIndex = 0
        Me.LabelCIn8.Text = "C-IN 08"
        Me.LabelCIn8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel7
        '
        Me.Panel7.BackgroundImage = CType(resources.GetObject("Panel7.BackgroundImage"), System.Drawing.Image)
        Me.Panel7.Controls.Add(Me.ComboBoxSyncOut7)
        Me.Panel7.Controls.Add(Me.ComboBoxStep7)
        Me.Panel7.Controls.Add(Me.ComboBoxChSel7)
        Me.Panel7.Controls.Add(Me.ComboBoxUse7)
        Me.Panel7.Controls.Add(Me.LabelCIn7)
        Me.Panel7.Location = New System.Drawing.Point(16, 218)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(642, 25)
        Me.Panel7.TabIndex = 6
        '
        'ComboBoxSyncOut7
        '
        Me.ComboBoxSyncOut7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSyncOut7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxSyncOut7.Location = New System.Drawing.Point(504, 1)
        Me.ComboBoxSyncOut7.Name = "ComboBoxSyncOut7"
        Me.ComboBoxSyncOut7.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxSyncOut7.TabIndex = 4
        '
        'ComboBoxStep7
        '
        Me.ComboBoxStep7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxStep7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxStep7.Location = New System.Drawing.Point(360, 1)
        Me.ComboBoxStep7.Name = "ComboBoxStep7"
        Me.ComboBoxStep7.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxStep7.TabIndex = 3
        '
        'ComboBoxChSel7
        '
        Me.ComboBoxChSel7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxChSel7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxChSel7.Location = New System.Drawing.Point(216, 1)
        Me.ComboBoxChSel7.Name = "ComboBoxChSel7"
        Me.ComboBoxChSel7.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxChSel7.TabIndex = 2
        '
        'ComboBoxUse7
        '
        Me.ComboBoxUse7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxUse7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxUse7.Location = New System.Drawing.Point(72, 1)
        Me.ComboBoxUse7.Name = "ComboBoxUse7"
        Me.ComboBoxUse7.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxUse7.TabIndex = 1
        '
        'LabelCIn7
        '
        Me.LabelCIn7.BackColor = System.Drawing.Color.Transparent
        Me.LabelCIn7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCIn7.ForeColor = System.Drawing.Color.White
        Me.LabelCIn7.Location = New System.Drawing.Point(14, 0)
        Me.LabelCIn7.Name = "LabelCIn7"
        Me.LabelCIn7.Size = New System.Drawing.Size(56, 25)
        Me.LabelCIn7.TabIndex = 0
        Me.LabelCIn7.Text = "C-IN 07"
        Me.LabelCIn7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel10
        '
        Me.Panel10.BackgroundImage = CType(resources.GetObject("Panel10.BackgroundImage"), System.Drawing.Image)
        Me.Panel10.Controls.Add(Me.ComboBoxSyncOut10)
        Me.Panel10.Controls.Add(Me.ComboBoxStep10)
        Me.Panel10.Controls.Add(Me.ComboBoxChSel10)
        Me.Panel10.Controls.Add(Me.ComboBoxUse10)
        Me.Panel10.Controls.Add(Me.LabelCIn10)
        Me.Panel10.Location = New System.Drawing.Point(16, 308)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(642, 25)
        Me.Panel10.TabIndex = 9
        '
        'ComboBoxSyncOut10
        '
        Me.ComboBoxSyncOut10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSyncOut10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxSyncOut10.Location = New System.Drawing.Point(504, 1)
        Me.ComboBoxSyncOut10.Name = "ComboBoxSyncOut10"
        Me.ComboBoxSyncOut10.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxSyncOut10.TabIndex = 4
        '
        'ComboBoxStep10
        '
        Me.ComboBoxStep10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxStep10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxStep10.Location = New System.Drawing.Point(360, 1)
        Me.ComboBoxStep10.Name = "ComboBoxStep10"
        Me.ComboBoxStep10.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxStep10.TabIndex = 3
        '
        'ComboBoxChSel10
        '
        Me.ComboBoxChSel10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxChSel10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxChSel10.Location = New System.Drawing.Point(216, 1)
        Me.ComboBoxChSel10.Name = "ComboBoxChSel10"
        Me.ComboBoxChSel10.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxChSel10.TabIndex = 2
        '
        'ComboBoxUse10
        '
        Me.ComboBoxUse10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxUse10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxUse10.Location = New System.Drawing.Point(72, 1)
        Me.ComboBoxUse10.Name = "ComboBoxUse10"
        Me.ComboBoxUse10.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxUse10.TabIndex = 1
        '
        'LabelCIn10
        '
        Me.LabelCIn10.BackColor = System.Drawing.Color.Transparent
        Me.LabelCIn10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCIn10.ForeColor = System.Drawing.Color.White
        Me.LabelCIn10.Location = New System.Drawing.Point(14, 0)
        Me.LabelCIn10.Name = "LabelCIn10"
        Me.LabelCIn10.Size = New System.Drawing.Size(56, 25)
        Me.LabelCIn10.TabIndex = 0
        Me.LabelCIn10.Text = "C-IN 10"
        Me.LabelCIn10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel9
        '
        Me.Panel9.BackgroundImage = CType(resources.GetObject("Panel9.BackgroundImage"), System.Drawing.Image)
        Me.Panel9.Controls.Add(Me.ComboBoxSyncOut9)
        Me.Panel9.Controls.Add(Me.ComboBoxStep9)
        Me.Panel9.Controls.Add(Me.ComboBoxChSel9)
        Me.Panel9.Controls.Add(Me.ComboBoxUse9)
        Me.Panel9.Controls.Add(Me.LabelCIn9)
        Me.Panel9.Location = New System.Drawing.Point(16, 278)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(642, 25)
        Me.Panel9.TabIndex = 8
        '
        'ComboBoxSyncOut9
        '
        Me.ComboBoxSyncOut9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSyncOut9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxSyncOut9.Location = New System.Drawing.Point(504, 1)
        Me.ComboBoxSyncOut9.Name = "ComboBoxSyncOut9"
        Me.ComboBoxSyncOut9.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxSyncOut9.TabIndex = 4
        '
        'ComboBoxStep9
        '
        Me.ComboBoxStep9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxStep9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxStep9.Location = New System.Drawing.Point(360, 1)
        Me.ComboBoxStep9.Name = "ComboBoxStep9"
        Me.ComboBoxStep9.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxStep9.TabIndex = 3
        '
        'ComboBoxChSel9
        '
        Me.ComboBoxChSel9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxChSel9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxChSel9.Location = New System.Drawing.Point(216, 1)
        Me.ComboBoxChSel9.Name = "ComboBoxChSel9"
        Me.ComboBoxChSel9.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxChSel9.TabIndex = 2
        '
        'ComboBoxUse9
        '
        Me.ComboBoxUse9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxUse9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxUse9.Location = New System.Drawing.Point(72, 1)
        Me.ComboBoxUse9.Name = "ComboBoxUse9"
        Me.ComboBoxUse9.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxUse9.TabIndex = 1
        '
        'LabelCIn9
        '
        Me.LabelCIn9.BackColor = System.Drawing.Color.Transparent
        Me.LabelCIn9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCIn9.ForeColor = System.Drawing.Color.White
        Me.LabelCIn9.Location = New System.Drawing.Point(14, 0)
        Me.LabelCIn9.Name = "LabelCIn9"
        Me.LabelCIn9.Size = New System.Drawing.Size(56, 25)
        Me.LabelCIn9.TabIndex = 0
        Me.LabelCIn9.Text = "C-IN 09"
        Me.LabelCIn9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel12
        '
        Me.Panel12.BackgroundImage = CType(resources.GetObject("Panel12.BackgroundImage"), System.Drawing.Image)
        Me.Panel12.Controls.Add(Me.ComboBoxSyncOut12)
        Me.Panel12.Controls.Add(Me.ComboBoxStep12)
        Me.Panel12.Controls.Add(Me.ComboBoxChSel12)
        Me.Panel12.Controls.Add(Me.ComboBoxUse12)
        Me.Panel12.Controls.Add(Me.LabelCIn12)
        Me.Panel12.Location = New System.Drawing.Point(16, 368)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(642, 25)
        Me.Panel12.TabIndex = 11
        '
        'ComboBoxSyncOut12
        '
        Me.ComboBoxSyncOut12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSyncOut12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxSyncOut12.Location = New System.Drawing.Point(504, 1)
        Me.ComboBoxSyncOut12.Name = "ComboBoxSyncOut12"
        Me.ComboBoxSyncOut12.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxSyncOut12.TabIndex = 4
        '
        'ComboBoxStep12
        '
        Me.ComboBoxStep12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxStep12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxStep12.Location = New System.Drawing.Point(360, 1)
        Me.ComboBoxStep12.Name = "ComboBoxStep12"
        Me.ComboBoxStep12.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxStep12.TabIndex = 3
        '
        'ComboBoxChSel12
        '
        Me.ComboBoxChSel12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxChSel12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxChSel12.Location = New System.Drawing.Point(216, 1)
        Me.ComboBoxChSel12.Name = "ComboBoxChSel12"
        Me.ComboBoxChSel12.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxChSel12.TabIndex = 2
        '
        'ComboBoxUse12
        '
        Me.ComboBoxUse12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxUse12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxUse12.Location = New System.Drawing.Point(72, 1)
        Me.ComboBoxUse12.Name = "ComboBoxUse12"
        Me.ComboBoxUse12.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxUse12.TabIndex = 1
        '
        'LabelCIn12
        '
        Me.LabelCIn12.BackColor = System.Drawing.Color.Transparent
        Me.LabelCIn12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCIn12.ForeColor = System.Drawing.Color.White
        Me.LabelCIn12.Location = New System.Drawing.Point(14, 0)
        Me.LabelCIn12.Name = "LabelCIn12"
        Me.LabelCIn12.Size = New System.Drawing.Size(56, 25)
        Me.LabelCIn12.TabIndex = 0
        Me.LabelCIn12.Text = "C-IN 12"
        Me.LabelCIn12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel11
        '
        Me.Panel11.BackgroundImage = CType(resources.GetObject("Panel11.BackgroundImage"), System.Drawing.Image)
        Me.Panel11.Controls.Add(Me.ComboBoxSyncOut11)
        Me.Panel11.Controls.Add(Me.ComboBoxStep11)
        Me.Panel11.Controls.Add(Me.ComboBoxChSel11)
        Me.Panel11.Controls.Add(Me.ComboBoxUse11)
        Me.Panel11.Controls.Add(Me.LabelCIn11)
        Me.Panel11.Location = New System.Drawing.Point(16, 338)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(642, 25)
        Me.Panel11.TabIndex = 10
        '
        'ComboBoxSyncOut11
        '
        Me.ComboBoxSyncOut11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSyncOut11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxSyncOut11.Location = New System.Drawing.Point(504, 1)
        Me.ComboBoxSyncOut11.Name = "ComboBoxSyncOut11"
        Me.ComboBoxSyncOut11.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxSyncOut11.TabIndex = 4
        '
        'ComboBoxStep11
        '
        Me.ComboBoxStep11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxStep11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxStep11.Location = New System.Drawing.Point(360, 1)
        Me.ComboBoxStep11.Name = "ComboBoxStep11"
        Me.ComboBoxStep11.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxStep11.TabIndex = 3
        '
        'ComboBoxChSel11
        '
        Me.ComboBoxChSel11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxChSel11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxChSel11.Location = New System.Drawing.Point(216, 1)
        Me.ComboBoxChSel11.Name = "ComboBoxChSel11"
        Me.ComboBoxChSel11.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxChSel11.TabIndex = 2
        '
        'ComboBoxUse11
        '
        Me.ComboBoxUse11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxUse11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxUse11.Location = New System.Drawing.Point(72, 1)
        Me.ComboBoxUse11.Name = "ComboBoxUse11"
        Me.ComboBoxUse11.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxUse11.TabIndex = 1
        '
        'LabelCIn11
        '
        Me.LabelCIn11.BackColor = System.Drawing.Color.Transparent
        Me.LabelCIn11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCIn11.ForeColor = System.Drawing.Color.White
        Me.LabelCIn11.Location = New System.Drawing.Point(14, 0)
        Me.LabelCIn11.Name = "LabelCIn11"
        Me.LabelCIn11.Size = New System.Drawing.Size(56, 25)
        Me.LabelCIn11.TabIndex = 0
        Me.LabelCIn11.Text = "C-IN 11"
        Me.LabelCIn11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelUse
        '
        Me.LabelUse.BackColor = System.Drawing.Color.Transparent
        Me.LabelUse.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelUse.ForeColor = System.Drawing.Color.White
        Me.LabelUse.Location = New System.Drawing.Point(106, 16)
        Me.LabelUse.Name = "LabelUse"
        Me.LabelUse.Size = New System.Drawing.Size(110, 16)
        Me.LabelUse.TabIndex = 43
        Me.LabelUse.Text = "USE"
        Me.LabelUse.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBoxUse
        '
        Me.PictureBoxUse.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxUse.BackgroundImage = CType(resources.GetObject("PictureBoxUse.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxUse.Location = New System.Drawing.Point(92, 20)
        Me.PictureBoxUse.Name = "PictureBoxUse"
        Me.PictureBoxUse.Size = New System.Drawing.Size(10, 9)
        Me.PictureBoxUse.TabIndex = 42
        Me.PictureBoxUse.TabStop = False
        '
        'ButtonClose
        '
        Me.ButtonClose.BackColor = System.Drawing.Color.Transparent
        Me.ButtonClose.BackgroundImage = CType(resources.GetObject("ButtonClose.BackgroundImage"), System.Drawing.Image)
        Me.ButtonClose.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonClose.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonClose.ForeColor = System.Drawing.Color.White
        Me.ButtonClose.Location = New System.Drawing.Point(568, 448)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(77, 20)
        Me.ButtonClose.TabIndex = 55
        Me.ButtonClose.Text = "CLOSE"
        '
        'ButtonCOutSet
        '
        Me.ButtonCOutSet.BackColor = System.Drawing.Color.Transparent
        Me.ButtonCOutSet.BackgroundImage = CType(resources.GetObject("ButtonCOutSet.BackgroundImage"), System.Drawing.Image)
        Me.ButtonCOutSet.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonCOutSet.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCOutSet.ForeColor = System.Drawing.Color.White
        Me.ButtonCOutSet.Location = New System.Drawing.Point(550, 416)
        Me.ButtonCOutSet.Name = "ButtonCOutSet"
        Me.ButtonCOutSet.Size = New System.Drawing.Size(95, 19)
        Me.ButtonCOutSet.TabIndex = 56
        Me.ButtonCOutSet.Text = "C-OUT SET"
        '
        'LabelChSel
        '
        Me.LabelChSel.BackColor = System.Drawing.Color.Transparent
        Me.LabelChSel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelChSel.ForeColor = System.Drawing.Color.White
        Me.LabelChSel.Location = New System.Drawing.Point(250, 16)
        Me.LabelChSel.Name = "LabelChSel"
        Me.LabelChSel.Size = New System.Drawing.Size(110, 16)
        Me.LabelChSel.TabIndex = 58
        Me.LabelChSel.Text = "CH SELECTION"
        Me.LabelChSel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBoxChSel
        '
        Me.PictureBoxChSel.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxChSel.BackgroundImage = CType(resources.GetObject("PictureBoxChSel.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxChSel.Location = New System.Drawing.Point(236, 20)
        Me.PictureBoxChSel.Name = "PictureBoxChSel"
        Me.PictureBoxChSel.Size = New System.Drawing.Size(10, 9)
        Me.PictureBoxChSel.TabIndex = 57
        Me.PictureBoxChSel.TabStop = False
        '
        'LabelStep
        '
        Me.LabelStep.BackColor = System.Drawing.Color.Transparent
        Me.LabelStep.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelStep.ForeColor = System.Drawing.Color.White
        Me.LabelStep.Location = New System.Drawing.Point(394, 16)
        Me.LabelStep.Name = "LabelStep"
        Me.LabelStep.Size = New System.Drawing.Size(110, 16)
        Me.LabelStep.TabIndex = 60
        Me.LabelStep.Text = "STEP"
        Me.LabelStep.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBoxStep
        '
        Me.PictureBoxStep.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxStep.BackgroundImage = CType(resources.GetObject("PictureBoxStep.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxStep.Location = New System.Drawing.Point(380, 20)
        Me.PictureBoxStep.Name = "PictureBoxStep"
        Me.PictureBoxStep.Size = New System.Drawing.Size(10, 9)
        Me.PictureBoxStep.TabIndex = 59
        Me.PictureBoxStep.TabStop = False
        '
        'LabelSyncOut
        '
        Me.LabelSyncOut.BackColor = System.Drawing.Color.Transparent
        Me.LabelSyncOut.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSyncOut.ForeColor = System.Drawing.Color.White
        Me.LabelSyncOut.Location = New System.Drawing.Point(538, 16)
        Me.LabelSyncOut.Name = "LabelSyncOut"
        Me.LabelSyncOut.Size = New System.Drawing.Size(110, 16)
        Me.LabelSyncOut.TabIndex = 62
        Me.LabelSyncOut.Text = "SYNC OUT"
        Me.LabelSyncOut.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBoxSyncOut
        '
        Me.PictureBoxSyncOut.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxSyncOut.BackgroundImage = CType(resources.GetObject("PictureBoxSyncOut.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxSyncOut.Location = New System.Drawing.Point(524, 20)
        Me.PictureBoxSyncOut.Name = "PictureBoxSyncOut"
        Me.PictureBoxSyncOut.Size = New System.Drawing.Size(10, 9)
        Me.PictureBoxSyncOut.TabIndex = 61
        Me.PictureBoxSyncOut.TabStop = False
        '
        'FormCin
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.AutoScroll = True
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(682, 496)
        Me.Controls.Add(Me.LabelSyncOut)
        Me.Controls.Add(Me.PictureBoxSyncOut)
        Me.Controls.Add(Me.LabelStep)
        Me.Controls.Add(Me.PictureBoxStep)
        Me.Controls.Add(Me.LabelChSel)
        Me.Controls.Add(Me.PictureBoxChSel)
        Me.Controls.Add(Me.ButtonCOutSet)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.LabelUse)
        Me.Controls.Add(Me.PictureBoxUse)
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
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormCin"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "C-IN"
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
