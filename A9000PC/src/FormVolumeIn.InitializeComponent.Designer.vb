Partial Class FormVolumeIn
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormVolumeIn))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.LabelTreble = New System.Windows.Forms.Label
        Me.LabelBass = New System.Windows.Forms.Label
        Me.LabelSensitivity = New System.Windows.Forms.Label
        Me.PanelVol1 = New System.Windows.Forms.Panel
        Me.LabelLoudness1 = New System.Windows.Forms.Label
        Me.CheckBoxLoudness1 = New System.Windows.Forms.CheckBox
        Me.LabelPhantom1 = New System.Windows.Forms.Label
        Me.CheckBoxPhantom1 = New System.Windows.Forms.CheckBox
        Me.PictureBoxTick1 = New System.Windows.Forms.PictureBox
        Me.LabelVol1 = New System.Windows.Forms.Label
        Me.ComboBoxTreble1 = New System.Windows.Forms.ComboBox
        Me.ComboBoxBass1 = New System.Windows.Forms.ComboBox
        Me.ComboBoxSensitivity1 = New System.Windows.Forms.ComboBox
        Me.LabelVolumeCh1 = New System.Windows.Forms.Label
        Me.PanelVol2 = New System.Windows.Forms.Panel
        Me.LabelLoudness2 = New System.Windows.Forms.Label
        Me.CheckBoxLoudness2 = New System.Windows.Forms.CheckBox
        Me.LabelPhantom2 = New System.Windows.Forms.Label
        Me.CheckBoxPhantom2 = New System.Windows.Forms.CheckBox
        Me.PictureBoxTick2 = New System.Windows.Forms.PictureBox
        Me.LabelVol2 = New System.Windows.Forms.Label
        Me.ComboBoxTreble2 = New System.Windows.Forms.ComboBox
        Me.ComboBoxBass2 = New System.Windows.Forms.ComboBox
        Me.ComboBoxSensitivity2 = New System.Windows.Forms.ComboBox
        Me.LabelVolumeCh2 = New System.Windows.Forms.Label
        Me.PanelVol3 = New System.Windows.Forms.Panel
        Me.LabelLoudness3 = New System.Windows.Forms.Label
        Me.CheckBoxLoudness3 = New System.Windows.Forms.CheckBox
        Me.LabelPhantom3 = New System.Windows.Forms.Label
        Me.CheckBoxPhantom3 = New System.Windows.Forms.CheckBox
        Me.PictureBoxTick3 = New System.Windows.Forms.PictureBox
        Me.LabelVol3 = New System.Windows.Forms.Label
        Me.ComboBoxTreble3 = New System.Windows.Forms.ComboBox
        Me.ComboBoxBass3 = New System.Windows.Forms.ComboBox
        Me.ComboBoxSensitivity3 = New System.Windows.Forms.ComboBox
        Me.LabelVolumeCh3 = New System.Windows.Forms.Label
        Me.PanelVol4 = New System.Windows.Forms.Panel
        Me.LabelLoudness4 = New System.Windows.Forms.Label
        Me.CheckBoxLoudness4 = New System.Windows.Forms.CheckBox
        Me.LabelPhantom4 = New System.Windows.Forms.Label
        Me.CheckBoxPhantom4 = New System.Windows.Forms.CheckBox
        Me.PictureBoxTick4 = New System.Windows.Forms.PictureBox
        Me.LabelVol4 = New System.Windows.Forms.Label
        Me.ComboBoxTreble4 = New System.Windows.Forms.ComboBox
        Me.ComboBoxBass4 = New System.Windows.Forms.ComboBox
        Me.ComboBoxSensitivity4 = New System.Windows.Forms.ComboBox
        Me.LabelVolumeCh4 = New System.Windows.Forms.Label
        Me.PanelVol5 = New System.Windows.Forms.Panel
        Me.LabelLoudness5 = New System.Windows.Forms.Label
        Me.CheckBoxLoudness5 = New System.Windows.Forms.CheckBox
        Me.LabelPhantom5 = New System.Windows.Forms.Label
        Me.CheckBoxPhantom5 = New System.Windows.Forms.CheckBox
        Me.PictureBoxTick5 = New System.Windows.Forms.PictureBox
        Me.LabelVol5 = New System.Windows.Forms.Label
        Me.ComboBoxTreble5 = New System.Windows.Forms.ComboBox
        Me.ComboBoxBass5 = New System.Windows.Forms.ComboBox
        Me.ComboBoxSensitivity5 = New System.Windows.Forms.ComboBox
        Me.LabelVolumeCh5 = New System.Windows.Forms.Label
        Me.PanelVol6 = New System.Windows.Forms.Panel
        Me.LabelLoudness6 = New System.Windows.Forms.Label
        Me.CheckBoxLoudness6 = New System.Windows.Forms.CheckBox
        Me.LabelPhantom6 = New System.Windows.Forms.Label
        Me.CheckBoxPhantom6 = New System.Windows.Forms.CheckBox
        Me.PictureBoxTick6 = New System.Windows.Forms.PictureBox
        Me.LabelVol6 = New System.Windows.Forms.Label
        Me.ComboBoxTreble6 = New System.Windows.Forms.ComboBox
        Me.ComboBoxBass6 = New System.Windows.Forms.ComboBox
        Me.ComboBoxSensitivity6 = New System.Windows.Forms.ComboBox
        Me.LabelVolumeCh6 = New System.Windows.Forms.Label
        Me.PanelVol7 = New System.Windows.Forms.Panel
        Me.LabelLoudness7 = New System.Windows.Forms.Label
        Me.CheckBoxLoudness7 = New System.Windows.Forms.CheckBox
        Me.LabelPhantom7 = New System.Windows.Forms.Label
        Me.CheckBoxPhantom7 = New System.Windows.Forms.CheckBox
        Me.PictureBoxTick7 = New System.Windows.Forms.PictureBox
        Me.LabelVol7 = New System.Windows.Forms.Label
        Me.ComboBoxTreble7 = New System.Windows.Forms.ComboBox
        Me.ComboBoxBass7 = New System.Windows.Forms.ComboBox
        Me.ComboBoxSensitivity7 = New System.Windows.Forms.ComboBox
        Me.LabelVolumeCh7 = New System.Windows.Forms.Label
        Me.PanelVol8 = New System.Windows.Forms.Panel
        Me.LabelLoudness8 = New System.Windows.Forms.Label
        Me.CheckBoxLoudness8 = New System.Windows.Forms.CheckBox
        Me.LabelPhantom8 = New System.Windows.Forms.Label
        Me.CheckBoxPhantom8 = New System.Windows.Forms.CheckBox
        Me.PictureBoxTick8 = New System.Windows.Forms.PictureBox
        Me.LabelVol8 = New System.Windows.Forms.Label
        Me.ComboBoxTreble8 = New System.Windows.Forms.ComboBox
        Me.ComboBoxBass8 = New System.Windows.Forms.ComboBox
        Me.ComboBoxSensitivity8 = New System.Windows.Forms.ComboBox
        Me.LabelVolumeCh8 = New System.Windows.Forms.Label
        Me.PanelPowerOn = New System.Windows.Forms.Panel
        Me.ComboBoxPowerOn = New System.Windows.Forms.ComboBox
        Me.LabelPowerOn = New System.Windows.Forms.Label
        Me.PictureBoxPowerOn = New System.Windows.Forms.PictureBox
        Me.ButtonAdjust = New System.Windows.Forms.Button
        Me.ButtonClose = New System.Windows.Forms.Button
        Me.Panel1.SuspendLayout()
        Me.PanelVol1.SuspendLayout()
        CType(Me.PictureBoxTick1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelVol2.SuspendLayout()
        CType(Me.PictureBoxTick2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelVol3.SuspendLayout()
        CType(Me.PictureBoxTick3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelVol4.SuspendLayout()
        CType(Me.PictureBoxTick4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelVol5.SuspendLayout()
        CType(Me.PictureBoxTick5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelVol6.SuspendLayout()
        CType(Me.PictureBoxTick6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelVol7.SuspendLayout()
        CType(Me.PictureBoxTick7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelVol8.SuspendLayout()
        CType(Me.PictureBoxTick8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelPowerOn.SuspendLayout()
        CType(Me.PictureBoxPowerOn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.Controls.Add(Me.LabelTreble)
        Me.Panel1.Controls.Add(Me.LabelBass)
        Me.Panel1.Controls.Add(Me.LabelSensitivity)
        Me.Panel1.Location = New System.Drawing.Point(16, 68)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(114, 97)
        Me.Panel1.TabIndex = 5
        '
        'LabelTreble
        '
        Me.LabelTreble.BackColor = System.Drawing.Color.Transparent
        Me.LabelTreble.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTreble.ForeColor = System.Drawing.Color.White
        Me.LabelTreble.Location = New System.Drawing.Point(24, 72)
        Me.LabelTreble.Name = "LabelTreble"
        Me.LabelTreble.Size = New System.Drawing.Size(82, 12)
        Me.LabelTreble.TabIndex = 2
        Me.LabelTreble.Text = "TREBLE"
        Me.LabelTreble.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelBass
        '
        Me.LabelBass.BackColor = System.Drawing.Color.Transparent
        Me.LabelBass.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBass.ForeColor = System.Drawing.Color.White
        Me.LabelBass.Location = New System.Drawing.Point(24, 42)
        Me.LabelBass.Name = "LabelBass"
        Me.LabelBass.Size = New System.Drawing.Size(82, 12)
        Me.LabelBass.TabIndex = 1
        Me.LabelBass.Text = "BASS"
        Me.LabelBass.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelSensitivity
        '
        Me.LabelSensitivity.BackColor = System.Drawing.Color.Transparent
        Me.LabelSensitivity.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSensitivity.ForeColor = System.Drawing.Color.White
        Me.LabelSensitivity.Location = New System.Drawing.Point(24, 12)
        Me.LabelSensitivity.Name = "LabelSensitivity"
        Me.LabelSensitivity.Size = New System.Drawing.Size(82, 12)
        Me.LabelSensitivity.TabIndex = 0
        Me.LabelSensitivity.Text = "SENSITIVITY"
        Me.LabelSensitivity.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelVol1
        '
        Me.PanelVol1.BackgroundImage = CType(resources.GetObject("PanelVol1.BackgroundImage"), System.Drawing.Image)
        Me.PanelVol1.Controls.Add(Me.LabelLoudness1)
        Me.PanelVol1.Controls.Add(Me.CheckBoxLoudness1)
        Me.PanelVol1.Controls.Add(Me.LabelPhantom1)
        Me.PanelVol1.Controls.Add(Me.CheckBoxPhantom1)
        Me.PanelVol1.Controls.Add(Me.PictureBoxTick1)
        Me.PanelVol1.Controls.Add(Me.LabelVol1)
        Me.PanelVol1.Controls.Add(Me.ComboBoxTreble1)
        Me.PanelVol1.Controls.Add(Me.ComboBoxBass1)
        Me.PanelVol1.Controls.Add(Me.ComboBoxSensitivity1)
        Me.PanelVol1.Controls.Add(Me.LabelVolumeCh1)
        Me.PanelVol1.Location = New System.Drawing.Point(132, 24)
        Me.PanelVol1.Name = "PanelVol1"
        Me.PanelVol1.Size = New System.Drawing.Size(90, 518)
        Me.PanelVol1.TabIndex = 0
        '
        'LabelLoudness1
        '
        Me.LabelLoudness1.BackColor = System.Drawing.Color.Transparent
        Me.LabelLoudness1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLoudness1.ForeColor = System.Drawing.Color.White
        Me.LabelLoudness1.Location = New System.Drawing.Point(24, 144)
        Me.LabelLoudness1.Name = "LabelLoudness1"
        Me.LabelLoudness1.Size = New System.Drawing.Size(64, 16)
        Me.LabelLoudness1.TabIndex = 0
        Me.LabelLoudness1.Text = "Loudness"
        Me.LabelLoudness1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBoxLoudness1
        '
        Me.CheckBoxLoudness1.Location = New System.Drawing.Point(8, 144)
        Me.CheckBoxLoudness1.Name = "CheckBoxLoudness1"
        Me.CheckBoxLoudness1.Size = New System.Drawing.Size(14, 14)
        Me.CheckBoxLoudness1.TabIndex = 0
        '
        'LabelPhantom1
        '
        Me.LabelPhantom1.BackColor = System.Drawing.Color.Transparent
        Me.LabelPhantom1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPhantom1.ForeColor = System.Drawing.Color.White
        Me.LabelPhantom1.Location = New System.Drawing.Point(25, 28)
        Me.LabelPhantom1.Name = "LabelPhantom1"
        Me.LabelPhantom1.Size = New System.Drawing.Size(58, 16)
        Me.LabelPhantom1.TabIndex = 0
        Me.LabelPhantom1.Text = "Phantom"
        Me.LabelPhantom1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBoxPhantom1
        '
        Me.CheckBoxPhantom1.Location = New System.Drawing.Point(8, 28)
        Me.CheckBoxPhantom1.Name = "CheckBoxPhantom1"
        Me.CheckBoxPhantom1.Size = New System.Drawing.Size(14, 14)
        Me.CheckBoxPhantom1.TabIndex = 0
        '
        'PictureBoxTick1
        '
        Me.PictureBoxTick1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxTick1.BackgroundImage = CType(resources.GetObject("PictureBoxTick1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxTick1.Location = New System.Drawing.Point(34, 464)
        Me.PictureBoxTick1.Name = "PictureBoxTick1"
        Me.PictureBoxTick1.Size = New System.Drawing.Size(24, 20)
        Me.PictureBoxTick1.TabIndex = 24
        Me.PictureBoxTick1.TabStop = False
        '
        'LabelVol1
        '
        Me.LabelVol1.BackColor = System.Drawing.Color.Transparent
        Me.LabelVol1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVol1.Location = New System.Drawing.Point(20, 176)
        Me.LabelVol1.Name = "LabelVol1"
        Me.LabelVol1.Size = New System.Drawing.Size(54, 16)
        Me.LabelVol1.TabIndex = 0
        Me.LabelVol1.Text = "OFF"
        Me.LabelVol1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBoxTreble1
        '
        Me.ComboBoxTreble1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTreble1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxTreble1.Items.AddRange(New Object() {"+12dB", "+11dB", "+10dB", "+9dB", "+8dB", "+7dB", "+6dB", "+5dB", "+4dB", "+3dB", "+2dB", "+1dB", "0dB", "-1dB", "-2dB", "-3dB", "-4dB", "-5dB", "-6dB", "-7dB", "-8dB", "-9dB", "-10dB", "-11dB", "-12dB"})
        Me.ComboBoxTreble1.Location = New System.Drawing.Point(9, 110)
        Me.ComboBoxTreble1.Name = "ComboBoxTreble1"
        Me.ComboBoxTreble1.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxTreble1.TabIndex = 0
        '
        'ComboBoxBass1
        '
        Me.ComboBoxBass1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxBass1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxBass1.Items.AddRange(New Object() {"+12dB", "+11dB", "+10dB", "+9dB", "+8dB", "+7dB", "+6dB", "+5dB", "+4dB", "+3dB", "+2dB", "+1dB", "0dB", "-1dB", "-2dB", "-3dB", "-4dB", "-5dB", "-6dB", "-7dB", "-8dB", "-9dB", "-10dB", "-11dB", "-12dB"})
        Me.ComboBoxBass1.Location = New System.Drawing.Point(9, 80)
        Me.ComboBoxBass1.Name = "ComboBoxBass1"
        Me.ComboBoxBass1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBoxBass1.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxBass1.TabIndex = 0
        '
        'ComboBoxSensitivity1
        '
        Me.ComboBoxSensitivity1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSensitivity1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxSensitivity1.Items.AddRange(New Object() {"-10dB", "-18dB", "-24dB", "-30dB", "-36dB", "-42dB", "-48dB", "-54dB", "-60dB"})
        Me.ComboBoxSensitivity1.Location = New System.Drawing.Point(9, 50)
        Me.ComboBoxSensitivity1.Name = "ComboBoxSensitivity1"
        Me.ComboBoxSensitivity1.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxSensitivity1.TabIndex = 0
        '
        'LabelVolumeCh1
        '
        Me.LabelVolumeCh1.BackColor = System.Drawing.Color.Transparent
        Me.LabelVolumeCh1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVolumeCh1.ForeColor = System.Drawing.Color.White
        Me.LabelVolumeCh1.Location = New System.Drawing.Point(24, 6)
        Me.LabelVolumeCh1.Name = "LabelVolumeCh1"
        Me.LabelVolumeCh1.Size = New System.Drawing.Size(50, 14)
        Me.LabelVolumeCh1.TabIndex = 0
        Me.LabelVolumeCh1.Text = "Ch.1"
        Me.LabelVolumeCh1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelVol2
        '
        Me.PanelVol2.BackgroundImage = CType(resources.GetObject("PanelVol2.BackgroundImage"), System.Drawing.Image)
        Me.PanelVol2.Controls.Add(Me.LabelLoudness2)
        Me.PanelVol2.Controls.Add(Me.CheckBoxLoudness2)
        Me.PanelVol2.Controls.Add(Me.LabelPhantom2)
        Me.PanelVol2.Controls.Add(Me.CheckBoxPhantom2)
        Me.PanelVol2.Controls.Add(Me.PictureBoxTick2)
        Me.PanelVol2.Controls.Add(Me.LabelVol2)
        Me.PanelVol2.Controls.Add(Me.ComboBoxTreble2)
        Me.PanelVol2.Controls.Add(Me.ComboBoxBass2)
        Me.PanelVol2.Controls.Add(Me.ComboBoxSensitivity2)
        Me.PanelVol2.Controls.Add(Me.LabelVolumeCh2)
        Me.PanelVol2.Location = New System.Drawing.Point(222, 24)
        Me.PanelVol2.Name = "PanelVol2"
        Me.PanelVol2.Size = New System.Drawing.Size(90, 518)
        Me.PanelVol2.TabIndex = 1
        '
        'LabelLoudness2
        '
        Me.LabelLoudness2.BackColor = System.Drawing.Color.Transparent
        Me.LabelLoudness2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLoudness2.ForeColor = System.Drawing.Color.White
        Me.LabelLoudness2.Location = New System.Drawing.Point(24, 144)
        Me.LabelLoudness2.Name = "LabelLoudness2"
        Me.LabelLoudness2.Size = New System.Drawing.Size(64, 16)
        Me.LabelLoudness2.TabIndex = 1
        Me.LabelLoudness2.Text = "Loudness"
        Me.LabelLoudness2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBoxLoudness2
        '
        Me.CheckBoxLoudness2.Location = New System.Drawing.Point(8, 144)
        Me.CheckBoxLoudness2.Name = "CheckBoxLoudness2"
        Me.CheckBoxLoudness2.Size = New System.Drawing.Size(14, 14)
        Me.CheckBoxLoudness2.TabIndex = 1
        '
        'LabelPhantom2
        '
        Me.LabelPhantom2.BackColor = System.Drawing.Color.Transparent
        Me.LabelPhantom2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPhantom2.ForeColor = System.Drawing.Color.White
        Me.LabelPhantom2.Location = New System.Drawing.Point(25, 28)
        Me.LabelPhantom2.Name = "LabelPhantom2"
        Me.LabelPhantom2.Size = New System.Drawing.Size(58, 16)
        Me.LabelPhantom2.TabIndex = 1
        Me.LabelPhantom2.Text = "Phantom"
        Me.LabelPhantom2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBoxPhantom2
        '
        Me.CheckBoxPhantom2.Location = New System.Drawing.Point(8, 28)
        Me.CheckBoxPhantom2.Name = "CheckBoxPhantom2"
        Me.CheckBoxPhantom2.Size = New System.Drawing.Size(14, 14)
        Me.CheckBoxPhantom2.TabIndex = 1
        '
        'PictureBoxTick2
        '
        Me.PictureBoxTick2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxTick2.BackgroundImage = CType(resources.GetObject("PictureBoxTick2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxTick2.Location = New System.Drawing.Point(34, 464)
        Me.PictureBoxTick2.Name = "PictureBoxTick2"
        Me.PictureBoxTick2.Size = New System.Drawing.Size(24, 20)
        Me.PictureBoxTick2.TabIndex = 24
        Me.PictureBoxTick2.TabStop = False
        '
        'LabelVol2
        '
        Me.LabelVol2.BackColor = System.Drawing.Color.Transparent
        Me.LabelVol2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVol2.Location = New System.Drawing.Point(20, 176)
        Me.LabelVol2.Name = "LabelVol2"
        Me.LabelVol2.Size = New System.Drawing.Size(54, 16)
        Me.LabelVol2.TabIndex = 1
        Me.LabelVol2.Text = "OFF"
        Me.LabelVol2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBoxTreble2
        '
        Me.ComboBoxTreble2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTreble2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxTreble2.Items.AddRange(New Object() {"+12dB", "+11dB", "+10dB", "+9dB", "+8dB", "+7dB", "+6dB", "+5dB", "+4dB", "+3dB", "+2dB", "+1dB", "0dB", "-1dB", "-2dB", "-3dB", "-4dB", "-5dB", "-6dB", "-7dB", "-8dB", "-9dB", "-10dB", "-11dB", "-12dB"})
        Me.ComboBoxTreble2.Location = New System.Drawing.Point(9, 110)
        Me.ComboBoxTreble2.Name = "ComboBoxTreble2"
        Me.ComboBoxTreble2.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxTreble2.TabIndex = 1
        '
        'ComboBoxBass2
        '
        Me.ComboBoxBass2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxBass2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxBass2.Items.AddRange(New Object() {"+12dB", "+11dB", "+10dB", "+9dB", "+8dB", "+7dB", "+6dB", "+5dB", "+4dB", "+3dB", "+2dB", "+1dB", "0dB", "-1dB", "-2dB", "-3dB", "-4dB", "-5dB", "-6dB", "-7dB", "-8dB", "-9dB", "-10dB", "-11dB", "-12dB"})
        Me.ComboBoxBass2.Location = New System.Drawing.Point(9, 80)
        Me.ComboBoxBass2.Name = "ComboBoxBass2"
        Me.ComboBoxBass2.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxBass2.TabIndex = 1
        '
        'ComboBoxSensitivity2
        '
        Me.ComboBoxSensitivity2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSensitivity2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxSensitivity2.Items.AddRange(New Object() {"-10dB", "-18dB", "-24dB", "-30dB", "-36dB", "-42dB", "-48dB", "-54dB", "-60dB"})
        Me.ComboBoxSensitivity2.Location = New System.Drawing.Point(9, 50)
        Me.ComboBoxSensitivity2.Name = "ComboBoxSensitivity2"
        Me.ComboBoxSensitivity2.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxSensitivity2.TabIndex = 1
        '
        'LabelVolumeCh2
        '
        Me.LabelVolumeCh2.BackColor = System.Drawing.Color.Transparent
        Me.LabelVolumeCh2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVolumeCh2.ForeColor = System.Drawing.Color.White
        Me.LabelVolumeCh2.Location = New System.Drawing.Point(24, 6)
        Me.LabelVolumeCh2.Name = "LabelVolumeCh2"
        Me.LabelVolumeCh2.Size = New System.Drawing.Size(50, 14)
        Me.LabelVolumeCh2.TabIndex = 1
        Me.LabelVolumeCh2.Text = "Ch.2"
        Me.LabelVolumeCh2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelVol3
        '
        Me.PanelVol3.BackgroundImage = CType(resources.GetObject("PanelVol3.BackgroundImage"), System.Drawing.Image)
        Me.PanelVol3.Controls.Add(Me.LabelLoudness3)
        Me.PanelVol3.Controls.Add(Me.CheckBoxLoudness3)
        Me.PanelVol3.Controls.Add(Me.LabelPhantom3)
        Me.PanelVol3.Controls.Add(Me.CheckBoxPhantom3)
        Me.PanelVol3.Controls.Add(Me.PictureBoxTick3)
        Me.PanelVol3.Controls.Add(Me.LabelVol3)
        Me.PanelVol3.Controls.Add(Me.ComboBoxTreble3)
        Me.PanelVol3.Controls.Add(Me.ComboBoxBass3)
        Me.PanelVol3.Controls.Add(Me.ComboBoxSensitivity3)
        Me.PanelVol3.Controls.Add(Me.LabelVolumeCh3)
        Me.PanelVol3.Location = New System.Drawing.Point(312, 24)
        Me.PanelVol3.Name = "PanelVol3"
        Me.PanelVol3.Size = New System.Drawing.Size(90, 518)
        Me.PanelVol3.TabIndex = 2
        '
        'LabelLoudness3
        '
        Me.LabelLoudness3.BackColor = System.Drawing.Color.Transparent
        Me.LabelLoudness3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLoudness3.ForeColor = System.Drawing.Color.White
        Me.LabelLoudness3.Location = New System.Drawing.Point(24, 144)
        Me.LabelLoudness3.Name = "LabelLoudness3"
        Me.LabelLoudness3.Size = New System.Drawing.Size(64, 16)
        Me.LabelLoudness3.TabIndex = 2
        Me.LabelLoudness3.Text = "Loudness"
        Me.LabelLoudness3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBoxLoudness3
        '
        Me.CheckBoxLoudness3.Location = New System.Drawing.Point(8, 144)
        Me.CheckBoxLoudness3.Name = "CheckBoxLoudness3"
        Me.CheckBoxLoudness3.Size = New System.Drawing.Size(14, 14)
        Me.CheckBoxLoudness3.TabIndex = 2
        '
        'LabelPhantom3
        '
        Me.LabelPhantom3.BackColor = System.Drawing.Color.Transparent
        Me.LabelPhantom3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPhantom3.ForeColor = System.Drawing.Color.White
        Me.LabelPhantom3.Location = New System.Drawing.Point(25, 28)
        Me.LabelPhantom3.Name = "LabelPhantom3"
        Me.LabelPhantom3.Size = New System.Drawing.Size(58, 16)
        Me.LabelPhantom3.TabIndex = 2
        Me.LabelPhantom3.Text = "Phantom"
        Me.LabelPhantom3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBoxPhantom3
        '
        Me.CheckBoxPhantom3.Location = New System.Drawing.Point(8, 28)
        Me.CheckBoxPhantom3.Name = "CheckBoxPhantom3"
        Me.CheckBoxPhantom3.Size = New System.Drawing.Size(14, 14)
        Me.CheckBoxPhantom3.TabIndex = 2
        '
        'PictureBoxTick3
        '
        Me.PictureBoxTick3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxTick3.BackgroundImage = CType(resources.GetObject("PictureBoxTick3.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxTick3.Location = New System.Drawing.Point(34, 464)
        Me.PictureBoxTick3.Name = "PictureBoxTick3"
        Me.PictureBoxTick3.Size = New System.Drawing.Size(24, 20)
        Me.PictureBoxTick3.TabIndex = 24
        Me.PictureBoxTick3.TabStop = False
        '
        'LabelVol3
        '
        Me.LabelVol3.BackColor = System.Drawing.Color.Transparent
        Me.LabelVol3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVol3.Location = New System.Drawing.Point(20, 176)
        Me.LabelVol3.Name = "LabelVol3"
        Me.LabelVol3.Size = New System.Drawing.Size(54, 16)
        Me.LabelVol3.TabIndex = 2
        Me.LabelVol3.Text = "OFF"
        Me.LabelVol3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBoxTreble3
        '
        Me.ComboBoxTreble3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTreble3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxTreble3.Items.AddRange(New Object() {"+12dB", "+11dB", "+10dB", "+9dB", "+8dB", "+7dB", "+6dB", "+5dB", "+4dB", "+3dB", "+2dB", "+1dB", "0dB", "-1dB", "-2dB", "-3dB", "-4dB", "-5dB", "-6dB", "-7dB", "-8dB", "-9dB", "-10dB", "-11dB", "-12dB"})
        Me.ComboBoxTreble3.Location = New System.Drawing.Point(9, 110)
        Me.ComboBoxTreble3.Name = "ComboBoxTreble3"
        Me.ComboBoxTreble3.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxTreble3.TabIndex = 2
        '
        'ComboBoxBass3
        '
        Me.ComboBoxBass3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxBass3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxBass3.Items.AddRange(New Object() {"+12dB", "+11dB", "+10dB", "+9dB", "+8dB", "+7dB", "+6dB", "+5dB", "+4dB", "+3dB", "+2dB", "+1dB", "0dB", "-1dB", "-2dB", "-3dB", "-4dB", "-5dB", "-6dB", "-7dB", "-8dB", "-9dB", "-10dB", "-11dB", "-12dB"})
        Me.ComboBoxBass3.Location = New System.Drawing.Point(9, 80)
        Me.ComboBoxBass3.Name = "ComboBoxBass3"
        Me.ComboBoxBass3.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxBass3.TabIndex = 2
        '
        'ComboBoxSensitivity3
        '
        Me.ComboBoxSensitivity3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSensitivity3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxSensitivity3.Items.AddRange(New Object() {"-10dB", "-18dB", "-24dB", "-30dB", "-36dB", "-42dB", "-48dB", "-54dB", "-60dB"})
        Me.ComboBoxSensitivity3.Location = New System.Drawing.Point(9, 50)
        Me.ComboBoxSensitivity3.Name = "ComboBoxSensitivity3"
        Me.ComboBoxSensitivity3.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxSensitivity3.TabIndex = 2
        '
        'LabelVolumeCh3
        '
        Me.LabelVolumeCh3.BackColor = System.Drawing.Color.Transparent
        Me.LabelVolumeCh3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVolumeCh3.ForeColor = System.Drawing.Color.White
        Me.LabelVolumeCh3.Location = New System.Drawing.Point(24, 6)
        Me.LabelVolumeCh3.Name = "LabelVolumeCh3"
        Me.LabelVolumeCh3.Size = New System.Drawing.Size(50, 14)
        Me.LabelVolumeCh3.TabIndex = 2
        Me.LabelVolumeCh3.Text = "Ch.3"
        Me.LabelVolumeCh3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelVol4
        '
        Me.PanelVol4.BackgroundImage = CType(resources.GetObject("PanelVol4.BackgroundImage"), System.Drawing.Image)
        Me.PanelVol4.Controls.Add(Me.LabelLoudness4)
        Me.PanelVol4.Controls.Add(Me.CheckBoxLoudness4)
        Me.PanelVol4.Controls.Add(Me.LabelPhantom4)
        Me.PanelVol4.Controls.Add(Me.CheckBoxPhantom4)
        Me.PanelVol4.Controls.Add(Me.PictureBoxTick4)
        Me.PanelVol4.Controls.Add(Me.LabelVol4)
        Me.PanelVol4.Controls.Add(Me.ComboBoxTreble4)
        Me.PanelVol4.Controls.Add(Me.ComboBoxBass4)
        Me.PanelVol4.Controls.Add(Me.ComboBoxSensitivity4)
        Me.PanelVol4.Controls.Add(Me.LabelVolumeCh4)
        Me.PanelVol4.Location = New System.Drawing.Point(402, 24)
        Me.PanelVol4.Name = "PanelVol4"
        Me.PanelVol4.Size = New System.Drawing.Size(90, 518)
        Me.PanelVol4.TabIndex = 3
        '
        'LabelLoudness4
        '
        Me.LabelLoudness4.BackColor = System.Drawing.Color.Transparent
        Me.LabelLoudness4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLoudness4.ForeColor = System.Drawing.Color.White
        Me.LabelLoudness4.Location = New System.Drawing.Point(24, 144)
        Me.LabelLoudness4.Name = "LabelLoudness4"
        Me.LabelLoudness4.Size = New System.Drawing.Size(64, 16)
        Me.LabelLoudness4.TabIndex = 3
        Me.LabelLoudness4.Text = "Loudness"
        Me.LabelLoudness4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBoxLoudness4
        '
        Me.CheckBoxLoudness4.Location = New System.Drawing.Point(8, 144)
        Me.CheckBoxLoudness4.Name = "CheckBoxLoudness4"
        Me.CheckBoxLoudness4.Size = New System.Drawing.Size(14, 14)
        Me.CheckBoxLoudness4.TabIndex = 3
        '
        'LabelPhantom4
        '
        Me.LabelPhantom4.BackColor = System.Drawing.Color.Transparent
        Me.LabelPhantom4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPhantom4.ForeColor = System.Drawing.Color.White
        Me.LabelPhantom4.Location = New System.Drawing.Point(25, 28)
        Me.LabelPhantom4.Name = "LabelPhantom4"
        Me.LabelPhantom4.Size = New System.Drawing.Size(58, 16)
        Me.LabelPhantom4.TabIndex = 3
        Me.LabelPhantom4.Text = "Phantom"
        Me.LabelPhantom4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBoxPhantom4
        '
        Me.CheckBoxPhantom4.Location = New System.Drawing.Point(8, 28)
        Me.CheckBoxPhantom4.Name = "CheckBoxPhantom4"
        Me.CheckBoxPhantom4.Size = New System.Drawing.Size(14, 14)
        Me.CheckBoxPhantom4.TabIndex = 3
        '
        'PictureBoxTick4
        '
        Me.PictureBoxTick4.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxTick4.BackgroundImage = CType(resources.GetObject("PictureBoxTick4.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxTick4.Location = New System.Drawing.Point(34, 464)
        Me.PictureBoxTick4.Name = "PictureBoxTick4"
        Me.PictureBoxTick4.Size = New System.Drawing.Size(24, 20)
        Me.PictureBoxTick4.TabIndex = 24
        Me.PictureBoxTick4.TabStop = False
        '
        'LabelVol4
        '
        Me.LabelVol4.BackColor = System.Drawing.Color.Transparent
        Me.LabelVol4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVol4.Location = New System.Drawing.Point(20, 176)
        Me.LabelVol4.Name = "LabelVol4"
        Me.LabelVol4.Size = New System.Drawing.Size(54, 16)
        Me.LabelVol4.TabIndex = 3
        Me.LabelVol4.Text = "OFF"
        Me.LabelVol4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBoxTreble4
        '
        Me.ComboBoxTreble4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTreble4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxTreble4.Items.AddRange(New Object() {"+12dB", "+11dB", "+10dB", "+9dB", "+8dB", "+7dB", "+6dB", "+5dB", "+4dB", "+3dB", "+2dB", "+1dB", "0dB", "-1dB", "-2dB", "-3dB", "-4dB", "-5dB", "-6dB", "-7dB", "-8dB", "-9dB", "-10dB", "-11dB", "-12dB"})
        Me.ComboBoxTreble4.Location = New System.Drawing.Point(9, 110)
        Me.ComboBoxTreble4.Name = "ComboBoxTreble4"
        Me.ComboBoxTreble4.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxTreble4.TabIndex = 3
        '
        'ComboBoxBass4
        '
        Me.ComboBoxBass4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxBass4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxBass4.Items.AddRange(New Object() {"+12dB", "+11dB", "+10dB", "+9dB", "+8dB", "+7dB", "+6dB", "+5dB", "+4dB", "+3dB", "+2dB", "+1dB", "0dB", "-1dB", "-2dB", "-3dB", "-4dB", "-5dB", "-6dB", "-7dB", "-8dB", "-9dB", "-10dB", "-11dB", "-12dB"})
        Me.ComboBoxBass4.Location = New System.Drawing.Point(9, 80)
        Me.ComboBoxBass4.Name = "ComboBoxBass4"
        Me.ComboBoxBass4.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxBass4.TabIndex = 3
        '
        'ComboBoxSensitivity4
        '
        Me.ComboBoxSensitivity4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSensitivity4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxSensitivity4.Items.AddRange(New Object() {"-10dB", "-18dB", "-24dB", "-30dB", "-36dB", "-42dB", "-48dB", "-54dB", "-60dB"})
        Me.ComboBoxSensitivity4.Location = New System.Drawing.Point(9, 50)
        Me.ComboBoxSensitivity4.Name = "ComboBoxSensitivity4"
        Me.ComboBoxSensitivity4.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxSensitivity4.TabIndex = 3
        '
        'LabelVolumeCh4
        '
        Me.LabelVolumeCh4.BackColor = System.Drawing.Color.Transparent
        Me.LabelVolumeCh4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVolumeCh4.ForeColor = System.Drawing.Color.White
        Me.LabelVolumeCh4.Location = New System.Drawing.Point(24, 6)
        Me.LabelVolumeCh4.Name = "LabelVolumeCh4"
        Me.LabelVolumeCh4.Size = New System.Drawing.Size(50, 14)
        Me.LabelVolumeCh4.TabIndex = 3
        Me.LabelVolumeCh4.Text = "Ch.4"
        Me.LabelVolumeCh4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelVol5
        '
        Me.PanelVol5.BackgroundImage = CType(resources.GetObject("PanelVol5.BackgroundImage"), System.Drawing.Image)
        Me.PanelVol5.Controls.Add(Me.LabelLoudness5)
        Me.PanelVol5.Controls.Add(Me.CheckBoxLoudness5)
        Me.PanelVol5.Controls.Add(Me.LabelPhantom5)
        Me.PanelVol5.Controls.Add(Me.CheckBoxPhantom5)
        Me.PanelVol5.Controls.Add(Me.PictureBoxTick5)
        Me.PanelVol5.Controls.Add(Me.LabelVol5)
        Me.PanelVol5.Controls.Add(Me.ComboBoxTreble5)
        Me.PanelVol5.Controls.Add(Me.ComboBoxBass5)
        Me.PanelVol5.Controls.Add(Me.ComboBoxSensitivity5)
        Me.PanelVol5.Controls.Add(Me.LabelVolumeCh5)
        Me.PanelVol5.Location = New System.Drawing.Point(492, 24)
        Me.PanelVol5.Name = "PanelVol5"
        Me.PanelVol5.Size = New System.Drawing.Size(90, 518)
        Me.PanelVol5.TabIndex = 4
        '
        'LabelLoudness5
        '
        Me.LabelLoudness5.BackColor = System.Drawing.Color.Transparent
        Me.LabelLoudness5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLoudness5.ForeColor = System.Drawing.Color.White
        Me.LabelLoudness5.Location = New System.Drawing.Point(24, 144)
        Me.LabelLoudness5.Name = "LabelLoudness5"
        Me.LabelLoudness5.Size = New System.Drawing.Size(64, 16)
        Me.LabelLoudness5.TabIndex = 4
        Me.LabelLoudness5.Text = "Loudness"
        Me.LabelLoudness5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBoxLoudness5
        '
        Me.CheckBoxLoudness5.Location = New System.Drawing.Point(8, 144)
        Me.CheckBoxLoudness5.Name = "CheckBoxLoudness5"
        Me.CheckBoxLoudness5.Size = New System.Drawing.Size(14, 14)
        Me.CheckBoxLoudness5.TabIndex = 4
        '
        'LabelPhantom5
        '
        Me.LabelPhantom5.BackColor = System.Drawing.Color.Transparent
        Me.LabelPhantom5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPhantom5.ForeColor = System.Drawing.Color.White
        Me.LabelPhantom5.Location = New System.Drawing.Point(25, 28)
        Me.LabelPhantom5.Name = "LabelPhantom5"
        Me.LabelPhantom5.Size = New System.Drawing.Size(58, 16)
        Me.LabelPhantom5.TabIndex = 4
        Me.LabelPhantom5.Text = "Phantom"
        Me.LabelPhantom5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBoxPhantom5
        '
        Me.CheckBoxPhantom5.Location = New System.Drawing.Point(8, 28)
        Me.CheckBoxPhantom5.Name = "CheckBoxPhantom5"
        Me.CheckBoxPhantom5.Size = New System.Drawing.Size(14, 14)
        Me.CheckBoxPhantom5.TabIndex = 4
        '
        'PictureBoxTick5
        '
        Me.PictureBoxTick5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxTick5.BackgroundImage = CType(resources.GetObject("PictureBoxTick5.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxTick5.Location = New System.Drawing.Point(34, 464)
        Me.PictureBoxTick5.Name = "PictureBoxTick5"
        Me.PictureBoxTick5.Size = New System.Drawing.Size(24, 20)
        Me.PictureBoxTick5.TabIndex = 24
        Me.PictureBoxTick5.TabStop = False
        '
        'LabelVol5
        '
        Me.LabelVol5.BackColor = System.Drawing.Color.Transparent
        Me.LabelVol5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVol5.Location = New System.Drawing.Point(20, 176)
        Me.LabelVol5.Name = "LabelVol5"
        Me.LabelVol5.Size = New System.Drawing.Size(54, 16)
        Me.LabelVol5.TabIndex = 4
        Me.LabelVol5.Text = "OFF"
        Me.LabelVol5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBoxTreble5
        '
        Me.ComboBoxTreble5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTreble5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxTreble5.Items.AddRange(New Object() {"+12dB", "+11dB", "+10dB", "+9dB", "+8dB", "+7dB", "+6dB", "+5dB", "+4dB", "+3dB", "+2dB", "+1dB", "0dB", "-1dB", "-2dB", "-3dB", "-4dB", "-5dB", "-6dB", "-7dB", "-8dB", "-9dB", "-10dB", "-11dB", "-12dB"})
        Me.ComboBoxTreble5.Location = New System.Drawing.Point(9, 110)
        Me.ComboBoxTreble5.Name = "ComboBoxTreble5"
        Me.ComboBoxTreble5.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxTreble5.TabIndex = 4
        '
        'ComboBoxBass5
        '
        Me.ComboBoxBass5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxBass5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxBass5.Items.AddRange(New Object() {"+12dB", "+11dB", "+10dB", "+9dB", "+8dB", "+7dB", "+6dB", "+5dB", "+4dB", "+3dB", "+2dB", "+1dB", "0dB", "-1dB", "-2dB", "-3dB", "-4dB", "-5dB", "-6dB", "-7dB", "-8dB", "-9dB", "-10dB", "-11dB", "-12dB"})
        Me.ComboBoxBass5.Location = New System.Drawing.Point(9, 80)
        Me.ComboBoxBass5.Name = "ComboBoxBass5"
        Me.ComboBoxBass5.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxBass5.TabIndex = 4
        '
        'ComboBoxSensitivity5
        '
        Me.ComboBoxSensitivity5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSensitivity5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxSensitivity5.Items.AddRange(New Object() {"-10dB", "-18dB", "-24dB", "-30dB", "-36dB", "-42dB", "-48dB", "-54dB", "-60dB"})
        Me.ComboBoxSensitivity5.Location = New System.Drawing.Point(9, 50)
        Me.ComboBoxSensitivity5.Name = "ComboBoxSensitivity5"
        Me.ComboBoxSensitivity5.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxSensitivity5.TabIndex = 4
        '
        'LabelVolumeCh5
        '
        Me.LabelVolumeCh5.BackColor = System.Drawing.Color.Transparent
        Me.LabelVolumeCh5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVolumeCh5.ForeColor = System.Drawing.Color.White
        Me.LabelVolumeCh5.Location = New System.Drawing.Point(24, 6)
        Me.LabelVolumeCh5.Name = "LabelVolumeCh5"
        Me.LabelVolumeCh5.Size = New System.Drawing.Size(50, 14)
        Me.LabelVolumeCh5.TabIndex = 4
        Me.LabelVolumeCh5.Text = "Ch.5"
        Me.LabelVolumeCh5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelVol6
        '
        Me.PanelVol6.BackgroundImage = CType(resources.GetObject("PanelVol6.BackgroundImage"), System.Drawing.Image)
        Me.PanelVol6.Controls.Add(Me.LabelLoudness6)
        Me.PanelVol6.Controls.Add(Me.CheckBoxLoudness6)
        Me.PanelVol6.Controls.Add(Me.LabelPhantom6)
        Me.PanelVol6.Controls.Add(Me.CheckBoxPhantom6)
        Me.PanelVol6.Controls.Add(Me.PictureBoxTick6)
        Me.PanelVol6.Controls.Add(Me.LabelVol6)
        Me.PanelVol6.Controls.Add(Me.ComboBoxTreble6)
        Me.PanelVol6.Controls.Add(Me.ComboBoxBass6)
        Me.PanelVol6.Controls.Add(Me.ComboBoxSensitivity6)
        Me.PanelVol6.Controls.Add(Me.LabelVolumeCh6)
        Me.PanelVol6.Location = New System.Drawing.Point(582, 24)
        Me.PanelVol6.Name = "PanelVol6"
        Me.PanelVol6.Size = New System.Drawing.Size(90, 518)
        Me.PanelVol6.TabIndex = 5
        '
        'LabelLoudness6
        '
        Me.LabelLoudness6.BackColor = System.Drawing.Color.Transparent
        Me.LabelLoudness6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLoudness6.ForeColor = System.Drawing.Color.White
        Me.LabelLoudness6.Location = New System.Drawing.Point(24, 144)
        Me.LabelLoudness6.Name = "LabelLoudness6"
        Me.LabelLoudness6.Size = New System.Drawing.Size(64, 16)
        Me.LabelLoudness6.TabIndex = 5
        Me.LabelLoudness6.Text = "Loudness"
        Me.LabelLoudness6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBoxLoudness6
        '
        Me.CheckBoxLoudness6.Location = New System.Drawing.Point(8, 144)
        Me.CheckBoxLoudness6.Name = "CheckBoxLoudness6"
        Me.CheckBoxLoudness6.Size = New System.Drawing.Size(14, 14)
        Me.CheckBoxLoudness6.TabIndex = 5
        '
        'LabelPhantom6
        '
        Me.LabelPhantom6.BackColor = System.Drawing.Color.Transparent
        Me.LabelPhantom6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPhantom6.ForeColor = System.Drawing.Color.White
        Me.LabelPhantom6.Location = New System.Drawing.Point(25, 28)
        Me.LabelPhantom6.Name = "LabelPhantom6"
        Me.LabelPhantom6.Size = New System.Drawing.Size(58, 16)
        Me.LabelPhantom6.TabIndex = 5
        Me.LabelPhantom6.Text = "Phantom"
        Me.LabelPhantom6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBoxPhantom6
        '
        Me.CheckBoxPhantom6.Location = New System.Drawing.Point(8, 28)
        Me.CheckBoxPhantom6.Name = "CheckBoxPhantom6"
        Me.CheckBoxPhantom6.Size = New System.Drawing.Size(14, 14)
        Me.CheckBoxPhantom6.TabIndex = 5
        '
        'PictureBoxTick6
        '
        Me.PictureBoxTick6.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxTick6.BackgroundImage = CType(resources.GetObject("PictureBoxTick6.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxTick6.Location = New System.Drawing.Point(34, 464)
        Me.PictureBoxTick6.Name = "PictureBoxTick6"
        Me.PictureBoxTick6.Size = New System.Drawing.Size(24, 20)
        Me.PictureBoxTick6.TabIndex = 24
        Me.PictureBoxTick6.TabStop = False
        '
        'LabelVol6
        '
        Me.LabelVol6.BackColor = System.Drawing.Color.Transparent
        Me.LabelVol6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVol6.Location = New System.Drawing.Point(20, 176)
        Me.LabelVol6.Name = "LabelVol6"
        Me.LabelVol6.Size = New System.Drawing.Size(54, 16)
        Me.LabelVol6.TabIndex = 5
        Me.LabelVol6.Text = "OFF"
        Me.LabelVol6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBoxTreble6
        '
        Me.ComboBoxTreble6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTreble6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxTreble6.Items.AddRange(New Object() {"+12dB", "+11dB", "+10dB", "+9dB", "+8dB", "+7dB", "+6dB", "+5dB", "+4dB", "+3dB", "+2dB", "+1dB", "0dB", "-1dB", "-2dB", "-3dB", "-4dB", "-5dB", "-6dB", "-7dB", "-8dB", "-9dB", "-10dB", "-11dB", "-12dB"})
        Me.ComboBoxTreble6.Location = New System.Drawing.Point(9, 110)
        Me.ComboBoxTreble6.Name = "ComboBoxTreble6"
        Me.ComboBoxTreble6.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxTreble6.TabIndex = 5
        '
        'ComboBoxBass6
        '
        Me.ComboBoxBass6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxBass6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxBass6.Items.AddRange(New Object() {"+12dB", "+11dB", "+10dB", "+9dB", "+8dB", "+7dB", "+6dB", "+5dB", "+4dB", "+3dB", "+2dB", "+1dB", "0dB", "-1dB", "-2dB", "-3dB", "-4dB", "-5dB", "-6dB", "-7dB", "-8dB", "-9dB", "-10dB", "-11dB", "-12dB"})
        Me.ComboBoxBass6.Location = New System.Drawing.Point(9, 80)
        Me.ComboBoxBass6.Name = "ComboBoxBass6"
        Me.ComboBoxBass6.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxBass6.TabIndex = 5
        '
        'ComboBoxSensitivity6
        '
        Me.ComboBoxSensitivity6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSensitivity6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxSensitivity6.Items.AddRange(New Object() {"-10dB", "-18dB", "-24dB", "-30dB", "-36dB", "-42dB", "-48dB", "-54dB", "-60dB"})
        Me.ComboBoxSensitivity6.Location = New System.Drawing.Point(9, 50)
        Me.ComboBoxSensitivity6.Name = "ComboBoxSensitivity6"
        Me.ComboBoxSensitivity6.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxSensitivity6.TabIndex = 5
        '
        'LabelVolumeCh6
        '
        Me.LabelVolumeCh6.BackColor = System.Drawing.Color.Transparent
        Me.LabelVolumeCh6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVolumeCh6.ForeColor = System.Drawing.Color.White
        Me.LabelVolumeCh6.Location = New System.Drawing.Point(24, 6)
        Me.LabelVolumeCh6.Name = "LabelVolumeCh6"
        Me.LabelVolumeCh6.Size = New System.Drawing.Size(50, 14)
        Me.LabelVolumeCh6.TabIndex = 5
        Me.LabelVolumeCh6.Text = "Ch.6"
        Me.LabelVolumeCh6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelVol7
        '
        Me.PanelVol7.BackgroundImage = CType(resources.GetObject("PanelVol7.BackgroundImage"), System.Drawing.Image)
        Me.PanelVol7.Controls.Add(Me.LabelLoudness7)
        Me.PanelVol7.Controls.Add(Me.CheckBoxLoudness7)
        Me.PanelVol7.Controls.Add(Me.LabelPhantom7)
        Me.PanelVol7.Controls.Add(Me.CheckBoxPhantom7)
        Me.PanelVol7.Controls.Add(Me.PictureBoxTick7)
        Me.PanelVol7.Controls.Add(Me.LabelVol7)
        Me.PanelVol7.Controls.Add(Me.ComboBoxTreble7)
        Me.PanelVol7.Controls.Add(Me.ComboBoxBass7)
        Me.PanelVol7.Controls.Add(Me.ComboBoxSensitivity7)
        Me.PanelVol7.Controls.Add(Me.LabelVolumeCh7)
        Me.PanelVol7.Location = New System.Drawing.Point(672, 24)
        Me.PanelVol7.Name = "PanelVol7"
        Me.PanelVol7.Size = New System.Drawing.Size(90, 518)
        Me.PanelVol7.TabIndex = 6
        '
        'LabelLoudness7
        '
        Me.LabelLoudness7.BackColor = System.Drawing.Color.Transparent
        Me.LabelLoudness7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLoudness7.ForeColor = System.Drawing.Color.White
        Me.LabelLoudness7.Location = New System.Drawing.Point(24, 144)
        Me.LabelLoudness7.Name = "LabelLoudness7"
        Me.LabelLoudness7.Size = New System.Drawing.Size(64, 16)
        Me.LabelLoudness7.TabIndex = 6
        Me.LabelLoudness7.Text = "Loudness"
        Me.LabelLoudness7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelLoudness7.Visible = False
        '
        'CheckBoxLoudness7
        '
        Me.CheckBoxLoudness7.Location = New System.Drawing.Point(8, 144)
        Me.CheckBoxLoudness7.Name = "CheckBoxLoudness7"
        Me.CheckBoxLoudness7.Size = New System.Drawing.Size(14, 14)
        Me.CheckBoxLoudness7.TabIndex = 6
        Me.CheckBoxLoudness7.Visible = False
        '
        'LabelPhantom7
        '
        Me.LabelPhantom7.BackColor = System.Drawing.Color.Transparent
        Me.LabelPhantom7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPhantom7.ForeColor = System.Drawing.Color.White
        Me.LabelPhantom7.Location = New System.Drawing.Point(25, 28)
        Me.LabelPhantom7.Name = "LabelPhantom7"
        Me.LabelPhantom7.Size = New System.Drawing.Size(58, 16)
        Me.LabelPhantom7.TabIndex = 6
        Me.LabelPhantom7.Text = "Phantom"
        Me.LabelPhantom7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelPhantom7.Visible = False
        '
        'CheckBoxPhantom7
        '
        Me.CheckBoxPhantom7.Location = New System.Drawing.Point(8, 28)
        Me.CheckBoxPhantom7.Name = "CheckBoxPhantom7"
        Me.CheckBoxPhantom7.Size = New System.Drawing.Size(14, 14)
        Me.CheckBoxPhantom7.TabIndex = 6
        Me.CheckBoxPhantom7.Visible = False
        '
        'PictureBoxTick7
        '
        Me.PictureBoxTick7.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxTick7.BackgroundImage = CType(resources.GetObject("PictureBoxTick7.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxTick7.Location = New System.Drawing.Point(34, 464)
        Me.PictureBoxTick7.Name = "PictureBoxTick7"
        Me.PictureBoxTick7.Size = New System.Drawing.Size(24, 20)
        Me.PictureBoxTick7.TabIndex = 24
        Me.PictureBoxTick7.TabStop = False
        '
        'LabelVol7
        '
        Me.LabelVol7.BackColor = System.Drawing.Color.Transparent
        Me.LabelVol7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVol7.Location = New System.Drawing.Point(20, 176)
        Me.LabelVol7.Name = "LabelVol7"
        Me.LabelVol7.Size = New System.Drawing.Size(54, 16)
        Me.LabelVol7.TabIndex = 6
        Me.LabelVol7.Text = "OFF"
        Me.LabelVol7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBoxTreble7
        '
        Me.ComboBoxTreble7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTreble7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxTreble7.Items.AddRange(New Object() {"+12dB", "+11dB", "+10dB", "+9dB", "+8dB", "+7dB", "+6dB", "+5dB", "+4dB", "+3dB", "+2dB", "+1dB", "0dB", "-1dB", "-2dB", "-3dB", "-4dB", "-5dB", "-6dB", "-7dB", "-8dB", "-9dB", "-10dB", "-11dB", "-12dB"})
        Me.ComboBoxTreble7.Location = New System.Drawing.Point(9, 110)
        Me.ComboBoxTreble7.Name = "ComboBoxTreble7"
        Me.ComboBoxTreble7.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxTreble7.TabIndex = 6
        Me.ComboBoxTreble7.Visible = False
        '
        'ComboBoxBass7
        '
        Me.ComboBoxBass7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxBass7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxBass7.Items.AddRange(New Object() {"+12dB", "+11dB", "+10dB", "+9dB", "+8dB", "+7dB", "+6dB", "+5dB", "+4dB", "+3dB", "+2dB", "+1dB", "0dB", "-1dB", "-2dB", "-3dB", "-4dB", "-5dB", "-6dB", "-7dB", "-8dB", "-9dB", "-10dB", "-11dB", "-12dB"})
        Me.ComboBoxBass7.Location = New System.Drawing.Point(9, 80)
        Me.ComboBoxBass7.Name = "ComboBoxBass7"
        Me.ComboBoxBass7.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxBass7.TabIndex = 6
        Me.ComboBoxBass7.Visible = False
        '
        'ComboBoxSensitivity7
        '
        Me.ComboBoxSensitivity7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSensitivity7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxSensitivity7.Items.AddRange(New Object() {"-10dB", "-18dB", "-24dB", "-30dB", "-36dB", "-42dB", "-48dB", "-54dB", "-60dB"})
        Me.ComboBoxSensitivity7.Location = New System.Drawing.Point(9, 50)
        Me.ComboBoxSensitivity7.Name = "ComboBoxSensitivity7"
        Me.ComboBoxSensitivity7.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxSensitivity7.TabIndex = 6
        Me.ComboBoxSensitivity7.Visible = False
        '
        'LabelVolumeCh7
        '
        Me.LabelVolumeCh7.BackColor = System.Drawing.Color.Transparent
        Me.LabelVolumeCh7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVolumeCh7.ForeColor = System.Drawing.Color.White
        Me.LabelVolumeCh7.Location = New System.Drawing.Point(24, 6)
        Me.LabelVolumeCh7.Name = "LabelVolumeCh7"
        Me.LabelVolumeCh7.Size = New System.Drawing.Size(50, 14)
        Me.LabelVolumeCh7.TabIndex = 6
        Me.LabelVolumeCh7.Text = "Ch.7"
        Me.LabelVolumeCh7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelVol8
        '
        Me.PanelVol8.BackgroundImage = CType(resources.GetObject("PanelVol8.BackgroundImage"), System.Drawing.Image)
        Me.PanelVol8.Controls.Add(Me.LabelLoudness8)
        Me.PanelVol8.Controls.Add(Me.CheckBoxLoudness8)
        Me.PanelVol8.Controls.Add(Me.LabelPhantom8)
        Me.PanelVol8.Controls.Add(Me.CheckBoxPhantom8)
        Me.PanelVol8.Controls.Add(Me.PictureBoxTick8)
        Me.PanelVol8.Controls.Add(Me.LabelVol8)
        Me.PanelVol8.Controls.Add(Me.ComboBoxTreble8)
        Me.PanelVol8.Controls.Add(Me.ComboBoxBass8)
        Me.PanelVol8.Controls.Add(Me.ComboBoxSensitivity8)
        Me.PanelVol8.Controls.Add(Me.LabelVolumeCh8)
        Me.PanelVol8.Location = New System.Drawing.Point(762, 24)
        Me.PanelVol8.Name = "PanelVol8"
        Me.PanelVol8.Size = New System.Drawing.Size(90, 518)
        Me.PanelVol8.TabIndex = 7
        '
        'LabelLoudness8
        '
        Me.LabelLoudness8.BackColor = System.Drawing.Color.Transparent
        Me.LabelLoudness8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLoudness8.ForeColor = System.Drawing.Color.White
        Me.LabelLoudness8.Location = New System.Drawing.Point(24, 144)
        Me.LabelLoudness8.Name = "LabelLoudness8"
        Me.LabelLoudness8.Size = New System.Drawing.Size(64, 16)
        Me.LabelLoudness8.TabIndex = 7
        Me.LabelLoudness8.Text = "Loudness"
        Me.LabelLoudness8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelLoudness8.Visible = False
        '
        'CheckBoxLoudness8
        '
        Me.CheckBoxLoudness8.Location = New System.Drawing.Point(9, 147)
        Me.CheckBoxLoudness8.Name = "CheckBoxLoudness8"
        Me.CheckBoxLoudness8.Size = New System.Drawing.Size(14, 14)
        Me.CheckBoxLoudness8.TabIndex = 7
        Me.CheckBoxLoudness8.Visible = False
        '
        'LabelPhantom8
        '
        Me.LabelPhantom8.BackColor = System.Drawing.Color.Transparent
        Me.LabelPhantom8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPhantom8.ForeColor = System.Drawing.Color.White
        Me.LabelPhantom8.Location = New System.Drawing.Point(26, 31)
        Me.LabelPhantom8.Name = "LabelPhantom8"
        Me.LabelPhantom8.Size = New System.Drawing.Size(58, 16)
        Me.LabelPhantom8.TabIndex = 7
        Me.LabelPhantom8.Text = "Phantom"
        Me.LabelPhantom8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelPhantom8.Visible = False
        '
        'CheckBoxPhantom8
        '
        Me.CheckBoxPhantom8.Location = New System.Drawing.Point(9, 31)
        Me.CheckBoxPhantom8.Name = "CheckBoxPhantom8"
        Me.CheckBoxPhantom8.Size = New System.Drawing.Size(14, 14)
        Me.CheckBoxPhantom8.TabIndex = 7
        Me.CheckBoxPhantom8.Visible = False
        '
        'PictureBoxTick8
        '
        Me.PictureBoxTick8.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxTick8.BackgroundImage = CType(resources.GetObject("PictureBoxTick8.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxTick8.Location = New System.Drawing.Point(35, VOL_Y_MIN)
        Me.PictureBoxTick8.Name = "PictureBoxTick8"
        Me.PictureBoxTick8.Size = New System.Drawing.Size(24, 20)
        Me.PictureBoxTick8.TabIndex = 38
        Me.PictureBoxTick8.TabStop = False
        Me.PictureBoxTick8.Visible = False
        '
        'LabelVol8
        '
        Me.LabelVol8.BackColor = System.Drawing.Color.Transparent
        Me.LabelVol8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVol8.Location = New System.Drawing.Point(20, 176)
        Me.LabelVol8.Name = "LabelVol8"
        Me.LabelVol8.Size = New System.Drawing.Size(54, 16)
        Me.LabelVol8.TabIndex = 7
        Me.LabelVol8.Text = "OFF"
        Me.LabelVol8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelVol8.Visible = False
        '
        'ComboBoxTreble8
        '
        Me.ComboBoxTreble8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTreble8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxTreble8.Items.AddRange(New Object() {"+12dB", "+11dB", "+10dB", "+9dB", "+8dB", "+7dB", "+6dB", "+5dB", "+4dB", "+3dB", "+2dB", "+1dB", "0dB", "-1dB", "-2dB", "-3dB", "-4dB", "-5dB", "-6dB", "-7dB", "-8dB", "-9dB", "-10dB", "-11dB", "-12dB"})
        Me.ComboBoxTreble8.Location = New System.Drawing.Point(10, 113)
        Me.ComboBoxTreble8.Name = "ComboBoxTreble8"
        Me.ComboBoxTreble8.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxTreble8.TabIndex = 7
        Me.ComboBoxTreble8.Visible = False
        '
        'ComboBoxBass8
        '
        Me.ComboBoxBass8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxBass8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxBass8.Items.AddRange(New Object() {"+12dB", "+11dB", "+10dB", "+9dB", "+8dB", "+7dB", "+6dB", "+5dB", "+4dB", "+3dB", "+2dB", "+1dB", "0dB", "-1dB", "-2dB", "-3dB", "-4dB", "-5dB", "-6dB", "-7dB", "-8dB", "-9dB", "-10dB", "-11dB", "-12dB"})
        Me.ComboBoxBass8.Location = New System.Drawing.Point(10, 83)
        Me.ComboBoxBass8.Name = "ComboBoxBass8"
        Me.ComboBoxBass8.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxBass8.TabIndex = 7
        Me.ComboBoxBass8.Visible = False
        '
        'ComboBoxSensitivity8
        '
        Me.ComboBoxSensitivity8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSensitivity8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxSensitivity8.Items.AddRange(New Object() {"-10dB", "-18dB", "-24dB", "-30dB", "-36dB", "-42dB", "-48dB", "-54dB", "-60dB"})
        Me.ComboBoxSensitivity8.Location = New System.Drawing.Point(10, 53)
        Me.ComboBoxSensitivity8.Name = "ComboBoxSensitivity8"
        Me.ComboBoxSensitivity8.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxSensitivity8.TabIndex = 7
        Me.ComboBoxSensitivity8.Visible = False
        '
        'LabelVolumeCh8
        '
        Me.LabelVolumeCh8.BackColor = System.Drawing.Color.Transparent
        Me.LabelVolumeCh8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVolumeCh8.ForeColor = System.Drawing.Color.White
        Me.LabelVolumeCh8.Location = New System.Drawing.Point(24, 6)
        Me.LabelVolumeCh8.Name = "LabelVolumeCh8"
        Me.LabelVolumeCh8.Size = New System.Drawing.Size(50, 14)
        Me.LabelVolumeCh8.TabIndex = 7
        Me.LabelVolumeCh8.Text = "Ch.8"
        Me.LabelVolumeCh8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelPowerOn
        '
        Me.PanelPowerOn.BackgroundImage = CType(resources.GetObject("PanelPowerOn.BackgroundImage"), System.Drawing.Image)
        Me.PanelPowerOn.Controls.Add(Me.ComboBoxPowerOn)
        Me.PanelPowerOn.Controls.Add(Me.LabelPowerOn)
        Me.PanelPowerOn.Controls.Add(Me.PictureBoxPowerOn)
        Me.PanelPowerOn.Location = New System.Drawing.Point(860, 68)
        Me.PanelPowerOn.Name = "PanelPowerOn"
        Me.PanelPowerOn.Size = New System.Drawing.Size(133, 97)
        Me.PanelPowerOn.TabIndex = 14
        '
        'ComboBoxPowerOn
        '
        Me.ComboBoxPowerOn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxPowerOn.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxPowerOn.Items.AddRange(New Object() {"LAST", "DELETE"})
        Me.ComboBoxPowerOn.Location = New System.Drawing.Point(16, 64)
        Me.ComboBoxPowerOn.Name = "ComboBoxPowerOn"
        Me.ComboBoxPowerOn.Size = New System.Drawing.Size(108, 22)
        Me.ComboBoxPowerOn.TabIndex = 2
        '
        'LabelPowerOn
        '
        Me.LabelPowerOn.BackColor = System.Drawing.Color.Transparent
        Me.LabelPowerOn.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPowerOn.ForeColor = System.Drawing.Color.White
        Me.LabelPowerOn.Location = New System.Drawing.Point(32, 40)
        Me.LabelPowerOn.Name = "LabelPowerOn"
        Me.LabelPowerOn.Size = New System.Drawing.Size(88, 16)
        Me.LabelPowerOn.TabIndex = 1
        Me.LabelPowerOn.Text = "POWER ON"
        Me.LabelPowerOn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBoxPowerOn
        '
        Me.PictureBoxPowerOn.BackgroundImage = CType(resources.GetObject("PictureBoxPowerOn.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxPowerOn.Location = New System.Drawing.Point(16, 42)
        Me.PictureBoxPowerOn.Name = "PictureBoxPowerOn"
        Me.PictureBoxPowerOn.Size = New System.Drawing.Size(10, 10)
        Me.PictureBoxPowerOn.TabIndex = 0
        Me.PictureBoxPowerOn.TabStop = False
        '
        'ButtonAdjust
        '
        Me.ButtonAdjust.BackColor = System.Drawing.Color.Transparent
        Me.ButtonAdjust.BackgroundImage = CType(resources.GetObject("ButtonAdjust.BackgroundImage"), System.Drawing.Image)
        Me.ButtonAdjust.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonAdjust.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAdjust.ForeColor = System.Drawing.Color.White
        Me.ButtonAdjust.Location = New System.Drawing.Point(880, 424)
        Me.ButtonAdjust.Name = "ButtonAdjust"
        Me.ButtonAdjust.Size = New System.Drawing.Size(95, 21)
        Me.ButtonAdjust.TabIndex = 53
        Me.ButtonAdjust.Text = "ADJUST"
        Me.ButtonAdjust.UseVisualStyleBackColor = False
        '
        'ButtonClose
        '
        Me.ButtonClose.BackColor = System.Drawing.Color.Transparent
        Me.ButtonClose.BackgroundImage = CType(resources.GetObject("ButtonClose.BackgroundImage"), System.Drawing.Image)
        Me.ButtonClose.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonClose.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonClose.ForeColor = System.Drawing.Color.White
        Me.ButtonClose.Location = New System.Drawing.Point(896, 512)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(77, 20)
        Me.ButtonClose.TabIndex = 55
        Me.ButtonClose.Text = "CLOSE"
        Me.ButtonClose.UseVisualStyleBackColor = False
        '
        'FormVolumeIn
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(1012, 596)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.ButtonAdjust)
        Me.Controls.Add(Me.PanelPowerOn)
        Me.Controls.Add(Me.PanelVol8)
        Me.Controls.Add(Me.PanelVol7)
        Me.Controls.Add(Me.PanelVol6)
        Me.Controls.Add(Me.PanelVol5)
        Me.Controls.Add(Me.PanelVol4)
        Me.Controls.Add(Me.PanelVol3)
        Me.Controls.Add(Me.PanelVol2)
        Me.Controls.Add(Me.PanelVol1)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormVolumeIn"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Volume"
        Me.Panel1.ResumeLayout(False)
        Me.PanelVol1.ResumeLayout(False)
        CType(Me.PictureBoxTick1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelVol2.ResumeLayout(False)
        CType(Me.PictureBoxTick2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelVol3.ResumeLayout(False)
        CType(Me.PictureBoxTick3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelVol4.ResumeLayout(False)
        CType(Me.PictureBoxTick4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelVol5.ResumeLayout(False)
        CType(Me.PictureBoxTick5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelVol6.ResumeLayout(False)
        CType(Me.PictureBoxTick6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelVol7.ResumeLayout(False)
        CType(Me.PictureBoxTick7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelVol8.ResumeLayout(False)
        CType(Me.PictureBoxTick8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelPowerOn.ResumeLayout(False)
        CType(Me.PictureBoxPowerOn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
