Partial Public Class FormCrosspoint
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormCrosspoint))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.PictureBoxInOut88 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInOut87 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInOut86 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInOut85 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInOut84 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInOut83 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInOut82 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInOut81 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInOut78 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInOut77 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInOut76 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInOut75 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInOut74 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInOut73 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInOut72 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInOut71 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInOut68 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInOut67 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInOut66 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInOut65 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInOut64 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInOut63 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInOut62 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInOut61 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInOut58 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInOut57 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInOut56 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInOut55 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInOut54 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInOut53 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInOut52 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInOut51 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInOut48 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInOut47 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInOut46 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInOut45 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInOut44 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInOut43 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInOut42 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInOut41 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInOut38 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInOut37 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInOut36 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInOut35 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInOut34 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInOut33 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInOut32 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInOut31 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInOut28 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInOut27 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInOut26 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInOut25 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInOut24 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInOut23 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInOut22 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInOut21 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInOut18 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInOut17 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInOut16 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInOut15 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInOut14 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInOut13 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInOut12 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInOut11 = New System.Windows.Forms.PictureBox
        Me.LabelInputCh8 = New System.Windows.Forms.Label
        Me.LabelInputCh7 = New System.Windows.Forms.Label
        Me.LabelInputCh6 = New System.Windows.Forms.Label
        Me.LabelInputCh5 = New System.Windows.Forms.Label
        Me.LabelInputCh4 = New System.Windows.Forms.Label
        Me.LabelInputCh3 = New System.Windows.Forms.Label
        Me.LabelInputCh2 = New System.Windows.Forms.Label
        Me.LabelInputCh1 = New System.Windows.Forms.Label
        Me.LabelOutputCh8 = New System.Windows.Forms.Label
        Me.LabelOutputCh7 = New System.Windows.Forms.Label
        Me.LabelOutputCh6 = New System.Windows.Forms.Label
        Me.LabelOutputCh5 = New System.Windows.Forms.Label
        Me.LabelOutputCh4 = New System.Windows.Forms.Label
        Me.LabelOutputCh3 = New System.Windows.Forms.Label
        Me.LabelOutputCh2 = New System.Windows.Forms.Label
        Me.LabelOutputCh1 = New System.Windows.Forms.Label
        Me.LabelInput = New System.Windows.Forms.Label
        Me.LabelOutput = New System.Windows.Forms.Label
        Me.PanelCrossPointGain = New System.Windows.Forms.Panel
        Me.PictureBoxSetTick = New System.Windows.Forms.PictureBox
        Me.LabelSetDb = New System.Windows.Forms.Label
        Me.LabelCrossPointGain = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PanelLevel8 = New System.Windows.Forms.Panel
        Me.LabelInCh8 = New System.Windows.Forms.Label
        Me.LabelInDb8 = New System.Windows.Forms.Label
        Me.PictureBoxInTick8 = New System.Windows.Forms.PictureBox
        Me.PanelLevel7 = New System.Windows.Forms.Panel
        Me.LabelInCh7 = New System.Windows.Forms.Label
        Me.LabelInDb7 = New System.Windows.Forms.Label
        Me.PictureBoxInTick7 = New System.Windows.Forms.PictureBox
        Me.PanelLevel6 = New System.Windows.Forms.Panel
        Me.LabelInCh6 = New System.Windows.Forms.Label
        Me.LabelInDb6 = New System.Windows.Forms.Label
        Me.PictureBoxInTick6 = New System.Windows.Forms.PictureBox
        Me.PanelLevel5 = New System.Windows.Forms.Panel
        Me.LabelInCh5 = New System.Windows.Forms.Label
        Me.LabelInDb5 = New System.Windows.Forms.Label
        Me.PictureBoxInTick5 = New System.Windows.Forms.PictureBox
        Me.PanelLevel4 = New System.Windows.Forms.Panel
        Me.LabelInCh4 = New System.Windows.Forms.Label
        Me.LabelInDb4 = New System.Windows.Forms.Label
        Me.PictureBoxInTick4 = New System.Windows.Forms.PictureBox
        Me.PanelLevel3 = New System.Windows.Forms.Panel
        Me.LabelInCh3 = New System.Windows.Forms.Label
        Me.LabelInDb3 = New System.Windows.Forms.Label
        Me.PictureBoxInTick3 = New System.Windows.Forms.PictureBox
        Me.PanelLevel2 = New System.Windows.Forms.Panel
        Me.LabelInCh2 = New System.Windows.Forms.Label
        Me.LabelInDb2 = New System.Windows.Forms.Label
        Me.PictureBoxInTick2 = New System.Windows.Forms.PictureBox
        Me.PanelLevel1 = New System.Windows.Forms.Panel
        Me.LabelInCh1 = New System.Windows.Forms.Label
        Me.LabelInDb1 = New System.Windows.Forms.Label
        Me.PictureBoxInTick1 = New System.Windows.Forms.PictureBox
        Me.LabelOutCh = New System.Windows.Forms.Label
        Me.ComboBoxOutCh = New System.Windows.Forms.ComboBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.ButtonClose = New System.Windows.Forms.Button
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.ButtonAdjust = New System.Windows.Forms.Button
        Me.Panel1.SuspendLayout()
        Me.PanelCrossPointGain.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.PanelLevel8.SuspendLayout()
        Me.PanelLevel7.SuspendLayout()
        Me.PanelLevel6.SuspendLayout()
        Me.PanelLevel5.SuspendLayout()
        Me.PanelLevel4.SuspendLayout()
        Me.PanelLevel3.SuspendLayout()
        Me.PanelLevel2.SuspendLayout()
        Me.PanelLevel1.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.Controls.Add(Me.PictureBoxInOut88)
        Me.Panel1.Controls.Add(Me.PictureBoxInOut87)
        Me.Panel1.Controls.Add(Me.PictureBoxInOut86)
        Me.Panel1.Controls.Add(Me.PictureBoxInOut85)
        Me.Panel1.Controls.Add(Me.PictureBoxInOut84)
        Me.Panel1.Controls.Add(Me.PictureBoxInOut83)
        Me.Panel1.Controls.Add(Me.PictureBoxInOut82)
        Me.Panel1.Controls.Add(Me.PictureBoxInOut81)
        Me.Panel1.Controls.Add(Me.PictureBoxInOut78)
        Me.Panel1.Controls.Add(Me.PictureBoxInOut77)
        Me.Panel1.Controls.Add(Me.PictureBoxInOut76)
        Me.Panel1.Controls.Add(Me.PictureBoxInOut75)
        Me.Panel1.Controls.Add(Me.PictureBoxInOut74)
        Me.Panel1.Controls.Add(Me.PictureBoxInOut73)
        Me.Panel1.Controls.Add(Me.PictureBoxInOut72)
        Me.Panel1.Controls.Add(Me.PictureBoxInOut71)
        Me.Panel1.Controls.Add(Me.PictureBoxInOut68)
        Me.Panel1.Controls.Add(Me.PictureBoxInOut67)
        Me.Panel1.Controls.Add(Me.PictureBoxInOut66)
        Me.Panel1.Controls.Add(Me.PictureBoxInOut65)
        Me.Panel1.Controls.Add(Me.PictureBoxInOut64)
        Me.Panel1.Controls.Add(Me.PictureBoxInOut63)
        Me.Panel1.Controls.Add(Me.PictureBoxInOut62)
        Me.Panel1.Controls.Add(Me.PictureBoxInOut61)
        Me.Panel1.Controls.Add(Me.PictureBoxInOut58)
        Me.Panel1.Controls.Add(Me.PictureBoxInOut57)
        Me.Panel1.Controls.Add(Me.PictureBoxInOut56)
        Me.Panel1.Controls.Add(Me.PictureBoxInOut55)
        Me.Panel1.Controls.Add(Me.PictureBoxInOut54)
        Me.Panel1.Controls.Add(Me.PictureBoxInOut53)
        Me.Panel1.Controls.Add(Me.PictureBoxInOut52)
        Me.Panel1.Controls.Add(Me.PictureBoxInOut51)
        Me.Panel1.Controls.Add(Me.PictureBoxInOut48)
        Me.Panel1.Controls.Add(Me.PictureBoxInOut47)
        Me.Panel1.Controls.Add(Me.PictureBoxInOut46)
        Me.Panel1.Controls.Add(Me.PictureBoxInOut45)
        Me.Panel1.Controls.Add(Me.PictureBoxInOut44)
        Me.Panel1.Controls.Add(Me.PictureBoxInOut43)
        Me.Panel1.Controls.Add(Me.PictureBoxInOut42)
        Me.Panel1.Controls.Add(Me.PictureBoxInOut41)
        Me.Panel1.Controls.Add(Me.PictureBoxInOut38)
        Me.Panel1.Controls.Add(Me.PictureBoxInOut37)
        Me.Panel1.Controls.Add(Me.PictureBoxInOut36)
        Me.Panel1.Controls.Add(Me.PictureBoxInOut35)
        Me.Panel1.Controls.Add(Me.PictureBoxInOut34)
        Me.Panel1.Controls.Add(Me.PictureBoxInOut33)
        Me.Panel1.Controls.Add(Me.PictureBoxInOut32)
        Me.Panel1.Controls.Add(Me.PictureBoxInOut31)
        Me.Panel1.Controls.Add(Me.PictureBoxInOut28)
        Me.Panel1.Controls.Add(Me.PictureBoxInOut27)
        Me.Panel1.Controls.Add(Me.PictureBoxInOut26)
        Me.Panel1.Controls.Add(Me.PictureBoxInOut25)
        Me.Panel1.Controls.Add(Me.PictureBoxInOut24)
        Me.Panel1.Controls.Add(Me.PictureBoxInOut23)
        Me.Panel1.Controls.Add(Me.PictureBoxInOut22)
        Me.Panel1.Controls.Add(Me.PictureBoxInOut21)
        Me.Panel1.Controls.Add(Me.PictureBoxInOut18)
        Me.Panel1.Controls.Add(Me.PictureBoxInOut17)
        Me.Panel1.Controls.Add(Me.PictureBoxInOut16)
        Me.Panel1.Controls.Add(Me.PictureBoxInOut15)
        Me.Panel1.Controls.Add(Me.PictureBoxInOut14)
        Me.Panel1.Controls.Add(Me.PictureBoxInOut13)
        Me.Panel1.Controls.Add(Me.PictureBoxInOut12)
        Me.Panel1.Controls.Add(Me.PictureBoxInOut11)
        Me.Panel1.Controls.Add(Me.LabelInputCh8)
        Me.Panel1.Controls.Add(Me.LabelInputCh7)
        Me.Panel1.Controls.Add(Me.LabelInputCh6)
        Me.Panel1.Controls.Add(Me.LabelInputCh5)
        Me.Panel1.Controls.Add(Me.LabelInputCh4)
        Me.Panel1.Controls.Add(Me.LabelInputCh3)
        Me.Panel1.Controls.Add(Me.LabelInputCh2)
        Me.Panel1.Controls.Add(Me.LabelInputCh1)
        Me.Panel1.Controls.Add(Me.LabelOutputCh8)
        Me.Panel1.Controls.Add(Me.LabelOutputCh7)
        Me.Panel1.Controls.Add(Me.LabelOutputCh6)
        Me.Panel1.Controls.Add(Me.LabelOutputCh5)
        Me.Panel1.Controls.Add(Me.LabelOutputCh4)
        Me.Panel1.Controls.Add(Me.LabelOutputCh3)
        Me.Panel1.Controls.Add(Me.LabelOutputCh2)
        Me.Panel1.Controls.Add(Me.LabelOutputCh1)
        Me.Panel1.Controls.Add(Me.LabelInput)
        Me.Panel1.Controls.Add(Me.LabelOutput)
        Me.Panel1.Location = New System.Drawing.Point(24, 16)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(680, 313)
        Me.Panel1.TabIndex = 6
        '
        'PictureBoxInOut88
        '
        Me.PictureBoxInOut88.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut88.Location = New System.Drawing.Point(616, 282)
        Me.PictureBoxInOut88.Name = "PictureBoxInOut88"
        Me.PictureBoxInOut88.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut88.TabIndex = 164
        Me.PictureBoxInOut88.TabStop = False
        Me.PictureBoxInOut88.Visible = False
        '
        'PictureBoxInOut87
        '
        Me.PictureBoxInOut87.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut87.Location = New System.Drawing.Point(546, 282)
        Me.PictureBoxInOut87.Name = "PictureBoxInOut87"
        Me.PictureBoxInOut87.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut87.TabIndex = 163
        Me.PictureBoxInOut87.TabStop = False
        Me.PictureBoxInOut87.Visible = False
        '
        'PictureBoxInOut86
        '
        Me.PictureBoxInOut86.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut86.Location = New System.Drawing.Point(476, 282)
        Me.PictureBoxInOut86.Name = "PictureBoxInOut86"
        Me.PictureBoxInOut86.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut86.TabIndex = 162
        Me.PictureBoxInOut86.TabStop = False
        Me.PictureBoxInOut86.Visible = False
        '
        'PictureBoxInOut85
        '
        Me.PictureBoxInOut85.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut85.Location = New System.Drawing.Point(406, 282)
        Me.PictureBoxInOut85.Name = "PictureBoxInOut85"
        Me.PictureBoxInOut85.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut85.TabIndex = 161
        Me.PictureBoxInOut85.TabStop = False
        Me.PictureBoxInOut85.Visible = False
        '
        'PictureBoxInOut84
        '
        Me.PictureBoxInOut84.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut84.Location = New System.Drawing.Point(336, 282)
        Me.PictureBoxInOut84.Name = "PictureBoxInOut84"
        Me.PictureBoxInOut84.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut84.TabIndex = 160
        Me.PictureBoxInOut84.TabStop = False
        Me.PictureBoxInOut84.Visible = False
        '
        'PictureBoxInOut83
        '
        Me.PictureBoxInOut83.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut83.Location = New System.Drawing.Point(266, 282)
        Me.PictureBoxInOut83.Name = "PictureBoxInOut83"
        Me.PictureBoxInOut83.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut83.TabIndex = 159
        Me.PictureBoxInOut83.TabStop = False
        Me.PictureBoxInOut83.Visible = False
        '
        'PictureBoxInOut82
        '
        Me.PictureBoxInOut82.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut82.Location = New System.Drawing.Point(196, 282)
        Me.PictureBoxInOut82.Name = "PictureBoxInOut82"
        Me.PictureBoxInOut82.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut82.TabIndex = 158
        Me.PictureBoxInOut82.TabStop = False
        Me.PictureBoxInOut82.Visible = False
        '
        'PictureBoxInOut81
        '
        Me.PictureBoxInOut81.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut81.Location = New System.Drawing.Point(126, 282)
        Me.PictureBoxInOut81.Name = "PictureBoxInOut81"
        Me.PictureBoxInOut81.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut81.TabIndex = 157
        Me.PictureBoxInOut81.TabStop = False
        Me.PictureBoxInOut81.Visible = False
        '
        'PictureBoxInOut78
        '
        Me.PictureBoxInOut78.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut78.Location = New System.Drawing.Point(616, 250)
        Me.PictureBoxInOut78.Name = "PictureBoxInOut78"
        Me.PictureBoxInOut78.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut78.TabIndex = 156
        Me.PictureBoxInOut78.TabStop = False
        '
        'PictureBoxInOut77
        '
        Me.PictureBoxInOut77.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut77.Location = New System.Drawing.Point(546, 250)
        Me.PictureBoxInOut77.Name = "PictureBoxInOut77"
        Me.PictureBoxInOut77.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut77.TabIndex = 155
        Me.PictureBoxInOut77.TabStop = False
        '
        'PictureBoxInOut76
        '
        Me.PictureBoxInOut76.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut76.Location = New System.Drawing.Point(476, 250)
        Me.PictureBoxInOut76.Name = "PictureBoxInOut76"
        Me.PictureBoxInOut76.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut76.TabIndex = 154
        Me.PictureBoxInOut76.TabStop = False
        '
        'PictureBoxInOut75
        '
        Me.PictureBoxInOut75.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut75.Location = New System.Drawing.Point(406, 250)
        Me.PictureBoxInOut75.Name = "PictureBoxInOut75"
        Me.PictureBoxInOut75.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut75.TabIndex = 153
        Me.PictureBoxInOut75.TabStop = False
        '
        'PictureBoxInOut74
        '
        Me.PictureBoxInOut74.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut74.Location = New System.Drawing.Point(336, 250)
        Me.PictureBoxInOut74.Name = "PictureBoxInOut74"
        Me.PictureBoxInOut74.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut74.TabIndex = 152
        Me.PictureBoxInOut74.TabStop = False
        '
        'PictureBoxInOut73
        '
        Me.PictureBoxInOut73.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut73.Location = New System.Drawing.Point(266, 250)
        Me.PictureBoxInOut73.Name = "PictureBoxInOut73"
        Me.PictureBoxInOut73.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut73.TabIndex = 151
        Me.PictureBoxInOut73.TabStop = False
        '
        'PictureBoxInOut72
        '
        Me.PictureBoxInOut72.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut72.Location = New System.Drawing.Point(196, 250)
        Me.PictureBoxInOut72.Name = "PictureBoxInOut72"
        Me.PictureBoxInOut72.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut72.TabIndex = 150
        Me.PictureBoxInOut72.TabStop = False
        '
        'PictureBoxInOut71
        '
        Me.PictureBoxInOut71.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut71.Location = New System.Drawing.Point(126, 250)
        Me.PictureBoxInOut71.Name = "PictureBoxInOut71"
        Me.PictureBoxInOut71.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut71.TabIndex = 149
        Me.PictureBoxInOut71.TabStop = False
        '
        'PictureBoxInOut68
        '
        Me.PictureBoxInOut68.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut68.Location = New System.Drawing.Point(616, 218)
        Me.PictureBoxInOut68.Name = "PictureBoxInOut68"
        Me.PictureBoxInOut68.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut68.TabIndex = 148
        Me.PictureBoxInOut68.TabStop = False
        '
        'PictureBoxInOut67
        '
        Me.PictureBoxInOut67.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut67.Location = New System.Drawing.Point(546, 218)
        Me.PictureBoxInOut67.Name = "PictureBoxInOut67"
        Me.PictureBoxInOut67.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut67.TabIndex = 147
        Me.PictureBoxInOut67.TabStop = False
        '
        'PictureBoxInOut66
        '
        Me.PictureBoxInOut66.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut66.Location = New System.Drawing.Point(476, 218)
        Me.PictureBoxInOut66.Name = "PictureBoxInOut66"
        Me.PictureBoxInOut66.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut66.TabIndex = 146
        Me.PictureBoxInOut66.TabStop = False
        '
        'PictureBoxInOut65
        '
        Me.PictureBoxInOut65.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut65.Location = New System.Drawing.Point(406, 218)
        Me.PictureBoxInOut65.Name = "PictureBoxInOut65"
        Me.PictureBoxInOut65.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut65.TabIndex = 145
        Me.PictureBoxInOut65.TabStop = False
        '
        'PictureBoxInOut64
        '
        Me.PictureBoxInOut64.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut64.Location = New System.Drawing.Point(336, 218)
        Me.PictureBoxInOut64.Name = "PictureBoxInOut64"
        Me.PictureBoxInOut64.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut64.TabIndex = 144
        Me.PictureBoxInOut64.TabStop = False
        '
        'PictureBoxInOut63
        '
        Me.PictureBoxInOut63.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut63.Location = New System.Drawing.Point(266, 218)
        Me.PictureBoxInOut63.Name = "PictureBoxInOut63"
        Me.PictureBoxInOut63.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut63.TabIndex = 143
        Me.PictureBoxInOut63.TabStop = False
        '
        'PictureBoxInOut62
        '
        Me.PictureBoxInOut62.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut62.Location = New System.Drawing.Point(196, 218)
        Me.PictureBoxInOut62.Name = "PictureBoxInOut62"
        Me.PictureBoxInOut62.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut62.TabIndex = 142
        Me.PictureBoxInOut62.TabStop = False
        '
        'PictureBoxInOut61
        '
        Me.PictureBoxInOut61.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut61.Location = New System.Drawing.Point(126, 218)
        Me.PictureBoxInOut61.Name = "PictureBoxInOut61"
        Me.PictureBoxInOut61.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut61.TabIndex = 141
        Me.PictureBoxInOut61.TabStop = False
        '
        'PictureBoxInOut58
        '
        Me.PictureBoxInOut58.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut58.Location = New System.Drawing.Point(616, 186)
        Me.PictureBoxInOut58.Name = "PictureBoxInOut58"
        Me.PictureBoxInOut58.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut58.TabIndex = 140
        Me.PictureBoxInOut58.TabStop = False
        '
        'PictureBoxInOut57
        '
        Me.PictureBoxInOut57.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut57.Location = New System.Drawing.Point(546, 186)
        Me.PictureBoxInOut57.Name = "PictureBoxInOut57"
        Me.PictureBoxInOut57.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut57.TabIndex = 139
        Me.PictureBoxInOut57.TabStop = False
        '
        'PictureBoxInOut56
        '
        Me.PictureBoxInOut56.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut56.Location = New System.Drawing.Point(476, 186)
        Me.PictureBoxInOut56.Name = "PictureBoxInOut56"
        Me.PictureBoxInOut56.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut56.TabIndex = 138
        Me.PictureBoxInOut56.TabStop = False
        '
        'PictureBoxInOut55
        '
        Me.PictureBoxInOut55.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut55.Location = New System.Drawing.Point(406, 186)
        Me.PictureBoxInOut55.Name = "PictureBoxInOut55"
        Me.PictureBoxInOut55.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut55.TabIndex = 137
        Me.PictureBoxInOut55.TabStop = False
        '
        'PictureBoxInOut54
        '
        Me.PictureBoxInOut54.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut54.Location = New System.Drawing.Point(336, 186)
        Me.PictureBoxInOut54.Name = "PictureBoxInOut54"
        Me.PictureBoxInOut54.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut54.TabIndex = 136
        Me.PictureBoxInOut54.TabStop = False
        '
        'PictureBoxInOut53
        '
        Me.PictureBoxInOut53.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut53.Location = New System.Drawing.Point(266, 186)
        Me.PictureBoxInOut53.Name = "PictureBoxInOut53"
        Me.PictureBoxInOut53.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut53.TabIndex = 135
        Me.PictureBoxInOut53.TabStop = False
        '
        'PictureBoxInOut52
        '
        Me.PictureBoxInOut52.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut52.Location = New System.Drawing.Point(196, 186)
        Me.PictureBoxInOut52.Name = "PictureBoxInOut52"
        Me.PictureBoxInOut52.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut52.TabIndex = 134
        Me.PictureBoxInOut52.TabStop = False
        '
        'PictureBoxInOut51
        '
        Me.PictureBoxInOut51.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut51.Location = New System.Drawing.Point(126, 186)
        Me.PictureBoxInOut51.Name = "PictureBoxInOut51"
        Me.PictureBoxInOut51.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut51.TabIndex = 133
        Me.PictureBoxInOut51.TabStop = False
        '
        'PictureBoxInOut48
        '
        Me.PictureBoxInOut48.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut48.Location = New System.Drawing.Point(616, 154)
        Me.PictureBoxInOut48.Name = "PictureBoxInOut48"
        Me.PictureBoxInOut48.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut48.TabIndex = 132
        Me.PictureBoxInOut48.TabStop = False
        '
        'PictureBoxInOut47
        '
        Me.PictureBoxInOut47.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut47.Location = New System.Drawing.Point(546, 154)
        Me.PictureBoxInOut47.Name = "PictureBoxInOut47"
        Me.PictureBoxInOut47.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut47.TabIndex = 131
        Me.PictureBoxInOut47.TabStop = False
        '
        'PictureBoxInOut46
        '
        Me.PictureBoxInOut46.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut46.Location = New System.Drawing.Point(476, 154)
        Me.PictureBoxInOut46.Name = "PictureBoxInOut46"
        Me.PictureBoxInOut46.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut46.TabIndex = 130
        Me.PictureBoxInOut46.TabStop = False
        '
        'PictureBoxInOut45
        '
        Me.PictureBoxInOut45.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut45.Location = New System.Drawing.Point(406, 154)
        Me.PictureBoxInOut45.Name = "PictureBoxInOut45"
        Me.PictureBoxInOut45.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut45.TabIndex = 129
        Me.PictureBoxInOut45.TabStop = False
        '
        'PictureBoxInOut44
        '
        Me.PictureBoxInOut44.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut44.Location = New System.Drawing.Point(336, 154)
        Me.PictureBoxInOut44.Name = "PictureBoxInOut44"
        Me.PictureBoxInOut44.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut44.TabIndex = 128
        Me.PictureBoxInOut44.TabStop = False
        '
        'PictureBoxInOut43
        '
        Me.PictureBoxInOut43.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut43.Location = New System.Drawing.Point(266, 154)
        Me.PictureBoxInOut43.Name = "PictureBoxInOut43"
        Me.PictureBoxInOut43.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut43.TabIndex = 127
        Me.PictureBoxInOut43.TabStop = False
        '
        'PictureBoxInOut42
        '
        Me.PictureBoxInOut42.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut42.Location = New System.Drawing.Point(196, 154)
        Me.PictureBoxInOut42.Name = "PictureBoxInOut42"
        Me.PictureBoxInOut42.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut42.TabIndex = 126
        Me.PictureBoxInOut42.TabStop = False
        '
        'PictureBoxInOut41
        '
        Me.PictureBoxInOut41.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut41.Location = New System.Drawing.Point(126, 154)
        Me.PictureBoxInOut41.Name = "PictureBoxInOut41"
        Me.PictureBoxInOut41.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut41.TabIndex = 125
        Me.PictureBoxInOut41.TabStop = False
        '
        'PictureBoxInOut38
        '
        Me.PictureBoxInOut38.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut38.Location = New System.Drawing.Point(616, 122)
        Me.PictureBoxInOut38.Name = "PictureBoxInOut38"
        Me.PictureBoxInOut38.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut38.TabIndex = 124
        Me.PictureBoxInOut38.TabStop = False
        '
        'PictureBoxInOut37
        '
        Me.PictureBoxInOut37.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut37.Location = New System.Drawing.Point(546, 122)
        Me.PictureBoxInOut37.Name = "PictureBoxInOut37"
        Me.PictureBoxInOut37.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut37.TabIndex = 123
        Me.PictureBoxInOut37.TabStop = False
        '
        'PictureBoxInOut36
        '
        Me.PictureBoxInOut36.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut36.Location = New System.Drawing.Point(476, 122)
        Me.PictureBoxInOut36.Name = "PictureBoxInOut36"
        Me.PictureBoxInOut36.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut36.TabIndex = 122
        Me.PictureBoxInOut36.TabStop = False
        '
        'PictureBoxInOut35
        '
        Me.PictureBoxInOut35.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut35.Location = New System.Drawing.Point(406, 122)
        Me.PictureBoxInOut35.Name = "PictureBoxInOut35"
        Me.PictureBoxInOut35.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut35.TabIndex = 121
        Me.PictureBoxInOut35.TabStop = False
        '
        'PictureBoxInOut34
        '
        Me.PictureBoxInOut34.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut34.Location = New System.Drawing.Point(336, 122)
        Me.PictureBoxInOut34.Name = "PictureBoxInOut34"
        Me.PictureBoxInOut34.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut34.TabIndex = 120
        Me.PictureBoxInOut34.TabStop = False
        '
        'PictureBoxInOut33
        '
        Me.PictureBoxInOut33.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut33.Location = New System.Drawing.Point(266, 122)
        Me.PictureBoxInOut33.Name = "PictureBoxInOut33"
        Me.PictureBoxInOut33.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut33.TabIndex = 119
        Me.PictureBoxInOut33.TabStop = False
        '
        'PictureBoxInOut32
        '
        Me.PictureBoxInOut32.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut32.Location = New System.Drawing.Point(196, 122)
        Me.PictureBoxInOut32.Name = "PictureBoxInOut32"
        Me.PictureBoxInOut32.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut32.TabIndex = 118
        Me.PictureBoxInOut32.TabStop = False
        '
        'PictureBoxInOut31
        '
        Me.PictureBoxInOut31.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut31.Location = New System.Drawing.Point(126, 122)
        Me.PictureBoxInOut31.Name = "PictureBoxInOut31"
        Me.PictureBoxInOut31.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut31.TabIndex = 117
        Me.PictureBoxInOut31.TabStop = False
        '
        'PictureBoxInOut28
        '
        Me.PictureBoxInOut28.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut28.Location = New System.Drawing.Point(616, 90)
        Me.PictureBoxInOut28.Name = "PictureBoxInOut28"
        Me.PictureBoxInOut28.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut28.TabIndex = 116
        Me.PictureBoxInOut28.TabStop = False
        '
        'PictureBoxInOut27
        '
        Me.PictureBoxInOut27.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut27.Location = New System.Drawing.Point(546, 90)
        Me.PictureBoxInOut27.Name = "PictureBoxInOut27"
        Me.PictureBoxInOut27.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut27.TabIndex = 115
        Me.PictureBoxInOut27.TabStop = False
        '
        'PictureBoxInOut26
        '
        Me.PictureBoxInOut26.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut26.Location = New System.Drawing.Point(476, 90)
        Me.PictureBoxInOut26.Name = "PictureBoxInOut26"
        Me.PictureBoxInOut26.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut26.TabIndex = 114
        Me.PictureBoxInOut26.TabStop = False
        '
        'PictureBoxInOut25
        '
        Me.PictureBoxInOut25.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut25.Location = New System.Drawing.Point(406, 90)
        Me.PictureBoxInOut25.Name = "PictureBoxInOut25"
        Me.PictureBoxInOut25.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut25.TabIndex = 113
        Me.PictureBoxInOut25.TabStop = False
        '
        'PictureBoxInOut24
        '
        Me.PictureBoxInOut24.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut24.Location = New System.Drawing.Point(336, 90)
        Me.PictureBoxInOut24.Name = "PictureBoxInOut24"
        Me.PictureBoxInOut24.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut24.TabIndex = 112
        Me.PictureBoxInOut24.TabStop = False
        '
        'PictureBoxInOut23
        '
        Me.PictureBoxInOut23.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut23.Location = New System.Drawing.Point(266, 90)
        Me.PictureBoxInOut23.Name = "PictureBoxInOut23"
        Me.PictureBoxInOut23.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut23.TabIndex = 111
        Me.PictureBoxInOut23.TabStop = False
        '
        'PictureBoxInOut22
        '
        Me.PictureBoxInOut22.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut22.Location = New System.Drawing.Point(196, 90)
        Me.PictureBoxInOut22.Name = "PictureBoxInOut22"
        Me.PictureBoxInOut22.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut22.TabIndex = 110
        Me.PictureBoxInOut22.TabStop = False
        '
        'PictureBoxInOut21
        '
        Me.PictureBoxInOut21.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut21.Location = New System.Drawing.Point(126, 90)
        Me.PictureBoxInOut21.Name = "PictureBoxInOut21"
        Me.PictureBoxInOut21.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut21.TabIndex = 109
        Me.PictureBoxInOut21.TabStop = False
        '
        'PictureBoxInOut18
        '
        Me.PictureBoxInOut18.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut18.Location = New System.Drawing.Point(616, 58)
        Me.PictureBoxInOut18.Name = "PictureBoxInOut18"
        Me.PictureBoxInOut18.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut18.TabIndex = 108
        Me.PictureBoxInOut18.TabStop = False
        '
        'PictureBoxInOut17
        '
        Me.PictureBoxInOut17.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut17.Location = New System.Drawing.Point(546, 58)
        Me.PictureBoxInOut17.Name = "PictureBoxInOut17"
        Me.PictureBoxInOut17.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut17.TabIndex = 107
        Me.PictureBoxInOut17.TabStop = False
        '
        'PictureBoxInOut16
        '
        Me.PictureBoxInOut16.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut16.Location = New System.Drawing.Point(476, 58)
        Me.PictureBoxInOut16.Name = "PictureBoxInOut16"
        Me.PictureBoxInOut16.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut16.TabIndex = 106
        Me.PictureBoxInOut16.TabStop = False
        '
        'PictureBoxInOut15
        '
        Me.PictureBoxInOut15.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut15.Location = New System.Drawing.Point(406, 58)
        Me.PictureBoxInOut15.Name = "PictureBoxInOut15"
        Me.PictureBoxInOut15.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut15.TabIndex = 105
        Me.PictureBoxInOut15.TabStop = False
        '
        'PictureBoxInOut14
        '
        Me.PictureBoxInOut14.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut14.Location = New System.Drawing.Point(336, 58)
        Me.PictureBoxInOut14.Name = "PictureBoxInOut14"
        Me.PictureBoxInOut14.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut14.TabIndex = 104
        Me.PictureBoxInOut14.TabStop = False
        '
        'PictureBoxInOut13
        '
        Me.PictureBoxInOut13.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut13.Location = New System.Drawing.Point(266, 58)
        Me.PictureBoxInOut13.Name = "PictureBoxInOut13"
        Me.PictureBoxInOut13.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut13.TabIndex = 103
        Me.PictureBoxInOut13.TabStop = False
        '
        'PictureBoxInOut12
        '
        Me.PictureBoxInOut12.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut12.Location = New System.Drawing.Point(196, 58)
        Me.PictureBoxInOut12.Name = "PictureBoxInOut12"
        Me.PictureBoxInOut12.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut12.TabIndex = 102
        Me.PictureBoxInOut12.TabStop = False
        '
        'PictureBoxInOut11
        '
        Me.PictureBoxInOut11.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut11.Location = New System.Drawing.Point(126, 58)
        Me.PictureBoxInOut11.Name = "PictureBoxInOut11"
        Me.PictureBoxInOut11.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut11.TabIndex = 101
        Me.PictureBoxInOut11.TabStop = False
        '
        'LabelInputCh8
        '
        Me.LabelInputCh8.BackColor = System.Drawing.Color.Transparent
        Me.LabelInputCh8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelInputCh8.ForeColor = System.Drawing.Color.White
        Me.LabelInputCh8.Location = New System.Drawing.Point(64, 278)
        Me.LabelInputCh8.Name = "LabelInputCh8"
        Me.LabelInputCh8.Size = New System.Drawing.Size(50, 14)
        Me.LabelInputCh8.TabIndex = 34
        Me.LabelInputCh8.Text = "Ch.1"
        Me.LabelInputCh8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelInputCh7
        '
        Me.LabelInputCh7.BackColor = System.Drawing.Color.Transparent
        Me.LabelInputCh7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelInputCh7.ForeColor = System.Drawing.Color.White
        Me.LabelInputCh7.Location = New System.Drawing.Point(64, 246)
        Me.LabelInputCh7.Name = "LabelInputCh7"
        Me.LabelInputCh7.Size = New System.Drawing.Size(50, 14)
        Me.LabelInputCh7.TabIndex = 33
        Me.LabelInputCh7.Text = "Ch.1"
        Me.LabelInputCh7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelInputCh6
        '
        Me.LabelInputCh6.BackColor = System.Drawing.Color.Transparent
        Me.LabelInputCh6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelInputCh6.ForeColor = System.Drawing.Color.White
        Me.LabelInputCh6.Location = New System.Drawing.Point(64, 214)
        Me.LabelInputCh6.Name = "LabelInputCh6"
        Me.LabelInputCh6.Size = New System.Drawing.Size(50, 14)
        Me.LabelInputCh6.TabIndex = 32
        Me.LabelInputCh6.Text = "Ch.1"
        Me.LabelInputCh6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelInputCh5
        '
        Me.LabelInputCh5.BackColor = System.Drawing.Color.Transparent
        Me.LabelInputCh5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelInputCh5.ForeColor = System.Drawing.Color.White
        Me.LabelInputCh5.Location = New System.Drawing.Point(64, 182)
        Me.LabelInputCh5.Name = "LabelInputCh5"
        Me.LabelInputCh5.Size = New System.Drawing.Size(50, 14)
        Me.LabelInputCh5.TabIndex = 31
        Me.LabelInputCh5.Text = "Ch.1"
        Me.LabelInputCh5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelInputCh4
        '
        Me.LabelInputCh4.BackColor = System.Drawing.Color.Transparent
        Me.LabelInputCh4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelInputCh4.ForeColor = System.Drawing.Color.White
        Me.LabelInputCh4.Location = New System.Drawing.Point(64, 150)
        Me.LabelInputCh4.Name = "LabelInputCh4"
        Me.LabelInputCh4.Size = New System.Drawing.Size(50, 14)
        Me.LabelInputCh4.TabIndex = 30
        Me.LabelInputCh4.Text = "Ch.1"
        Me.LabelInputCh4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelInputCh3
        '
        Me.LabelInputCh3.BackColor = System.Drawing.Color.Transparent
        Me.LabelInputCh3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelInputCh3.ForeColor = System.Drawing.Color.White
        Me.LabelInputCh3.Location = New System.Drawing.Point(64, 118)
        Me.LabelInputCh3.Name = "LabelInputCh3"
        Me.LabelInputCh3.Size = New System.Drawing.Size(50, 14)
        Me.LabelInputCh3.TabIndex = 29
        Me.LabelInputCh3.Text = "Ch.1"
        Me.LabelInputCh3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelInputCh2
        '
        Me.LabelInputCh2.BackColor = System.Drawing.Color.Transparent
        Me.LabelInputCh2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelInputCh2.ForeColor = System.Drawing.Color.White
        Me.LabelInputCh2.Location = New System.Drawing.Point(64, 86)
        Me.LabelInputCh2.Name = "LabelInputCh2"
        Me.LabelInputCh2.Size = New System.Drawing.Size(50, 14)
        Me.LabelInputCh2.TabIndex = 28
        Me.LabelInputCh2.Text = "Ch.1"
        Me.LabelInputCh2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelInputCh1
        '
        Me.LabelInputCh1.BackColor = System.Drawing.Color.Transparent
        Me.LabelInputCh1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelInputCh1.ForeColor = System.Drawing.Color.White
        Me.LabelInputCh1.Location = New System.Drawing.Point(64, 54)
        Me.LabelInputCh1.Name = "LabelInputCh1"
        Me.LabelInputCh1.Size = New System.Drawing.Size(50, 14)
        Me.LabelInputCh1.TabIndex = 27
        Me.LabelInputCh1.Text = "Ch.1"
        Me.LabelInputCh1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelOutputCh8
        '
        Me.LabelOutputCh8.BackColor = System.Drawing.Color.Transparent
        Me.LabelOutputCh8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelOutputCh8.ForeColor = System.Drawing.Color.White
        Me.LabelOutputCh8.Location = New System.Drawing.Point(610, 26)
        Me.LabelOutputCh8.Name = "LabelOutputCh8"
        Me.LabelOutputCh8.Size = New System.Drawing.Size(50, 14)
        Me.LabelOutputCh8.TabIndex = 9
        Me.LabelOutputCh8.Text = "Ch.1"
        Me.LabelOutputCh8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelOutputCh7
        '
        Me.LabelOutputCh7.BackColor = System.Drawing.Color.Transparent
        Me.LabelOutputCh7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelOutputCh7.ForeColor = System.Drawing.Color.White
        Me.LabelOutputCh7.Location = New System.Drawing.Point(540, 26)
        Me.LabelOutputCh7.Name = "LabelOutputCh7"
        Me.LabelOutputCh7.Size = New System.Drawing.Size(50, 14)
        Me.LabelOutputCh7.TabIndex = 8
        Me.LabelOutputCh7.Text = "Ch.1"
        Me.LabelOutputCh7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelOutputCh6
        '
        Me.LabelOutputCh6.BackColor = System.Drawing.Color.Transparent
        Me.LabelOutputCh6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelOutputCh6.ForeColor = System.Drawing.Color.White
        Me.LabelOutputCh6.Location = New System.Drawing.Point(470, 26)
        Me.LabelOutputCh6.Name = "LabelOutputCh6"
        Me.LabelOutputCh6.Size = New System.Drawing.Size(50, 14)
        Me.LabelOutputCh6.TabIndex = 7
        Me.LabelOutputCh6.Text = "Ch.1"
        Me.LabelOutputCh6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelOutputCh5
        '
        Me.LabelOutputCh5.BackColor = System.Drawing.Color.Transparent
        Me.LabelOutputCh5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelOutputCh5.ForeColor = System.Drawing.Color.White
        Me.LabelOutputCh5.Location = New System.Drawing.Point(400, 26)
        Me.LabelOutputCh5.Name = "LabelOutputCh5"
        Me.LabelOutputCh5.Size = New System.Drawing.Size(50, 14)
        Me.LabelOutputCh5.TabIndex = 6
        Me.LabelOutputCh5.Text = "Ch.1"
        Me.LabelOutputCh5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelOutputCh4
        '
        Me.LabelOutputCh4.BackColor = System.Drawing.Color.Transparent
        Me.LabelOutputCh4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelOutputCh4.ForeColor = System.Drawing.Color.White
        Me.LabelOutputCh4.Location = New System.Drawing.Point(330, 26)
        Me.LabelOutputCh4.Name = "LabelOutputCh4"
        Me.LabelOutputCh4.Size = New System.Drawing.Size(50, 14)
        Me.LabelOutputCh4.TabIndex = 5
        Me.LabelOutputCh4.Text = "Ch.1"
        Me.LabelOutputCh4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelOutputCh3
        '
        Me.LabelOutputCh3.BackColor = System.Drawing.Color.Transparent
        Me.LabelOutputCh3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelOutputCh3.ForeColor = System.Drawing.Color.White
        Me.LabelOutputCh3.Location = New System.Drawing.Point(260, 26)
        Me.LabelOutputCh3.Name = "LabelOutputCh3"
        Me.LabelOutputCh3.Size = New System.Drawing.Size(50, 14)
        Me.LabelOutputCh3.TabIndex = 4
        Me.LabelOutputCh3.Text = "Ch.1"
        Me.LabelOutputCh3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelOutputCh2
        '
        Me.LabelOutputCh2.BackColor = System.Drawing.Color.Transparent
        Me.LabelOutputCh2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelOutputCh2.ForeColor = System.Drawing.Color.White
        Me.LabelOutputCh2.Location = New System.Drawing.Point(190, 26)
        Me.LabelOutputCh2.Name = "LabelOutputCh2"
        Me.LabelOutputCh2.Size = New System.Drawing.Size(50, 14)
        Me.LabelOutputCh2.TabIndex = 3
        Me.LabelOutputCh2.Text = "Ch.1"
        Me.LabelOutputCh2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelOutputCh1
        '
        Me.LabelOutputCh1.BackColor = System.Drawing.Color.Transparent
        Me.LabelOutputCh1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelOutputCh1.ForeColor = System.Drawing.Color.White
        Me.LabelOutputCh1.Location = New System.Drawing.Point(120, 26)
        Me.LabelOutputCh1.Name = "LabelOutputCh1"
        Me.LabelOutputCh1.Size = New System.Drawing.Size(50, 14)
        Me.LabelOutputCh1.TabIndex = 2
        Me.LabelOutputCh1.Text = "Ch.1"
        Me.LabelOutputCh1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelInput
        '
        Me.LabelInput.BackColor = System.Drawing.Color.Transparent
        Me.LabelInput.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelInput.ForeColor = System.Drawing.Color.White
        Me.LabelInput.Location = New System.Drawing.Point(58, 32)
        Me.LabelInput.Name = "LabelInput"
        Me.LabelInput.Size = New System.Drawing.Size(50, 16)
        Me.LabelInput.TabIndex = 1
        Me.LabelInput.Text = "INPUT"
        Me.LabelInput.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelOutput
        '
        Me.LabelOutput.BackColor = System.Drawing.Color.Transparent
        Me.LabelOutput.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelOutput.ForeColor = System.Drawing.Color.White
        Me.LabelOutput.Location = New System.Drawing.Point(136, 0)
        Me.LabelOutput.Name = "LabelOutput"
        Me.LabelOutput.Size = New System.Drawing.Size(88, 24)
        Me.LabelOutput.TabIndex = 0
        Me.LabelOutput.Text = "OUTPUT"
        Me.LabelOutput.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelCrossPointGain
        '
        Me.PanelCrossPointGain.BackgroundImage = CType(resources.GetObject("PanelCrossPointGain.BackgroundImage"), System.Drawing.Image)
        Me.PanelCrossPointGain.Controls.Add(Me.PictureBoxSetTick)
        Me.PanelCrossPointGain.Controls.Add(Me.LabelSetDb)
        Me.PanelCrossPointGain.Controls.Add(Me.LabelCrossPointGain)
        Me.PanelCrossPointGain.Location = New System.Drawing.Point(10, 8)
        Me.PanelCrossPointGain.Name = "PanelCrossPointGain"
        Me.PanelCrossPointGain.Size = New System.Drawing.Size(115, 294)
        Me.PanelCrossPointGain.TabIndex = 36
        Me.PanelCrossPointGain.Visible = False
        '
        'PictureBoxSetTick
        '
        Me.PictureBoxSetTick.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxSetTick.BackgroundImage = CType(resources.GetObject("PictureBoxSetTick.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxSetTick.Location = New System.Drawing.Point(SET_LEVEL_X, 96)
        Me.PictureBoxSetTick.Name = "PictureBoxSetTick"
        Me.PictureBoxSetTick.Size = New System.Drawing.Size(24, 20)
        Me.PictureBoxSetTick.TabIndex = 38
        Me.PictureBoxSetTick.TabStop = False
        '
        'LabelSetDb
        '
        Me.LabelSetDb.BackColor = System.Drawing.Color.Transparent
        Me.LabelSetDb.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSetDb.Location = New System.Drawing.Point(32, SET_LEVEL_X)
        Me.LabelSetDb.Name = "LabelSetDb"
        Me.LabelSetDb.Size = New System.Drawing.Size(48, 16)
        Me.LabelSetDb.TabIndex = 37
        Me.LabelSetDb.Text = "0dB"
        Me.LabelSetDb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelCrossPointGain
        '
        Me.LabelCrossPointGain.BackColor = System.Drawing.Color.Transparent
        Me.LabelCrossPointGain.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCrossPointGain.ForeColor = System.Drawing.Color.White
        Me.LabelCrossPointGain.Location = New System.Drawing.Point(32, 8)
        Me.LabelCrossPointGain.Name = "LabelCrossPointGain"
        Me.LabelCrossPointGain.Size = New System.Drawing.Size(80, 24)
        Me.LabelCrossPointGain.TabIndex = 36
        Me.LabelCrossPointGain.Text = "Cross Point Gain"
        Me.LabelCrossPointGain.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel2
        '
        Me.Panel2.BackgroundImage = CType(resources.GetObject("Panel2.BackgroundImage"), System.Drawing.Image)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.PictureBox2)
        Me.Panel2.Controls.Add(Me.PanelLevel8)
        Me.Panel2.Controls.Add(Me.PanelLevel7)
        Me.Panel2.Controls.Add(Me.PanelLevel6)
        Me.Panel2.Controls.Add(Me.PanelLevel5)
        Me.Panel2.Controls.Add(Me.PanelLevel4)
        Me.Panel2.Controls.Add(Me.PanelLevel3)
        Me.Panel2.Controls.Add(Me.PanelLevel2)
        Me.Panel2.Controls.Add(Me.PanelLevel1)
        Me.Panel2.Controls.Add(Me.LabelOutCh)
        Me.Panel2.Controls.Add(Me.ComboBoxOutCh)
        Me.Panel2.Controls.Add(Me.PictureBox1)
        Me.Panel2.Location = New System.Drawing.Point(24, 336)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(676, 380)
        Me.Panel2.TabIndex = 7
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(32, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 16)
        Me.Label1.TabIndex = 68
        Me.Label1.Text = "INPUT"
        Me.Label1.Visible = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.BackgroundImage = CType(resources.GetObject("PictureBox2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(16, 8)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(10, 9)
        Me.PictureBox2.TabIndex = 67
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Visible = False
        '
        'PanelLevel8
        '
        Me.PanelLevel8.BackColor = System.Drawing.Color.Transparent
        Me.PanelLevel8.BackgroundImage = CType(resources.GetObject("PanelLevel8.BackgroundImage"), System.Drawing.Image)
        Me.PanelLevel8.Controls.Add(Me.LabelInCh8)
        Me.PanelLevel8.Controls.Add(Me.LabelInDb8)
        Me.PanelLevel8.Controls.Add(Me.PictureBoxInTick8)
        Me.PanelLevel8.Location = New System.Drawing.Point(586, 12)
        Me.PanelLevel8.Name = "PanelLevel8"
        Me.PanelLevel8.Size = New System.Drawing.Size(67, 355)
        Me.PanelLevel8.TabIndex = 66
        '
        'LabelInCh8
        '
        Me.LabelInCh8.BackColor = System.Drawing.Color.Transparent
        Me.LabelInCh8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelInCh8.ForeColor = System.Drawing.Color.White
        Me.LabelInCh8.Location = New System.Drawing.Point(0, 2)
        Me.LabelInCh8.Name = "LabelInCh8"
        Me.LabelInCh8.Size = New System.Drawing.Size(67, 14)
        Me.LabelInCh8.TabIndex = 27
        Me.LabelInCh8.Text = "Ch.1"
        Me.LabelInCh8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelInDb8
        '
        Me.LabelInDb8.BackColor = System.Drawing.Color.Transparent
        Me.LabelInDb8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelInDb8.Location = New System.Drawing.Point(8, 26)
        Me.LabelInDb8.Name = "LabelInDb8"
        Me.LabelInDb8.Size = New System.Drawing.Size(48, 16)
        Me.LabelInDb8.TabIndex = 26
        Me.LabelInDb8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBoxInTick8
        '
        Me.PictureBoxInTick8.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxInTick8.BackgroundImage = CType(resources.GetObject("PictureBoxInTick8.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxInTick8.Location = New System.Drawing.Point(IN_LEVEL_X, 80)
        Me.PictureBoxInTick8.Name = "PictureBoxInTick8"
        Me.PictureBoxInTick8.Size = New System.Drawing.Size(24, 20)
        Me.PictureBoxInTick8.TabIndex = 25
        Me.PictureBoxInTick8.TabStop = False
        Me.PictureBoxInTick8.Visible = False
        '
        'PanelLevel7
        '
        Me.PanelLevel7.BackColor = System.Drawing.Color.Transparent
        Me.PanelLevel7.BackgroundImage = CType(resources.GetObject("PanelLevel7.BackgroundImage"), System.Drawing.Image)
        Me.PanelLevel7.Controls.Add(Me.LabelInCh7)
        Me.PanelLevel7.Controls.Add(Me.LabelInDb7)
        Me.PanelLevel7.Controls.Add(Me.PictureBoxInTick7)
        Me.PanelLevel7.Location = New System.Drawing.Point(516, 12)
        Me.PanelLevel7.Name = "PanelLevel7"
        Me.PanelLevel7.Size = New System.Drawing.Size(67, 355)
        Me.PanelLevel7.TabIndex = 65
        '
        'LabelInCh7
        '
        Me.LabelInCh7.BackColor = System.Drawing.Color.Transparent
        Me.LabelInCh7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelInCh7.ForeColor = System.Drawing.Color.White
        Me.LabelInCh7.Location = New System.Drawing.Point(0, 2)
        Me.LabelInCh7.Name = "LabelInCh7"
        Me.LabelInCh7.Size = New System.Drawing.Size(67, 14)
        Me.LabelInCh7.TabIndex = 27
        Me.LabelInCh7.Text = "Ch.1"
        Me.LabelInCh7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelInDb7
        '
        Me.LabelInDb7.BackColor = System.Drawing.Color.Transparent
        Me.LabelInDb7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelInDb7.Location = New System.Drawing.Point(8, 26)
        Me.LabelInDb7.Name = "LabelInDb7"
        Me.LabelInDb7.Size = New System.Drawing.Size(48, 16)
        Me.LabelInDb7.TabIndex = 26
        Me.LabelInDb7.Text = "0dB"
        Me.LabelInDb7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBoxInTick7
        '
        Me.PictureBoxInTick7.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxInTick7.BackgroundImage = CType(resources.GetObject("PictureBoxInTick7.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxInTick7.Location = New System.Drawing.Point(IN_LEVEL_X, 80)
        Me.PictureBoxInTick7.Name = "PictureBoxInTick7"
        Me.PictureBoxInTick7.Size = New System.Drawing.Size(24, 20)
        Me.PictureBoxInTick7.TabIndex = 25
        Me.PictureBoxInTick7.TabStop = False
        '
        'PanelLevel6
        '
        Me.PanelLevel6.BackColor = System.Drawing.Color.Transparent
        Me.PanelLevel6.BackgroundImage = CType(resources.GetObject("PanelLevel6.BackgroundImage"), System.Drawing.Image)
        Me.PanelLevel6.Controls.Add(Me.LabelInCh6)
        Me.PanelLevel6.Controls.Add(Me.LabelInDb6)
        Me.PanelLevel6.Controls.Add(Me.PictureBoxInTick6)
        Me.PanelLevel6.Location = New System.Drawing.Point(446, 12)
        Me.PanelLevel6.Name = "PanelLevel6"
        Me.PanelLevel6.Size = New System.Drawing.Size(67, 355)
        Me.PanelLevel6.TabIndex = 64
        '
        'LabelInCh6
        '
        Me.LabelInCh6.BackColor = System.Drawing.Color.Transparent
        Me.LabelInCh6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelInCh6.ForeColor = System.Drawing.Color.White
        Me.LabelInCh6.Location = New System.Drawing.Point(0, 2)
        Me.LabelInCh6.Name = "LabelInCh6"
        Me.LabelInCh6.Size = New System.Drawing.Size(67, 14)
        Me.LabelInCh6.TabIndex = 27
        Me.LabelInCh6.Text = "Ch.1"
        Me.LabelInCh6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelInDb6
        '
        Me.LabelInDb6.BackColor = System.Drawing.Color.Transparent
        Me.LabelInDb6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelInDb6.Location = New System.Drawing.Point(8, 26)
        Me.LabelInDb6.Name = "LabelInDb6"
        Me.LabelInDb6.Size = New System.Drawing.Size(48, 16)
        Me.LabelInDb6.TabIndex = 26
        Me.LabelInDb6.Text = "0dB"
        Me.LabelInDb6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBoxInTick6
        '
        Me.PictureBoxInTick6.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxInTick6.BackgroundImage = CType(resources.GetObject("PictureBoxInTick6.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxInTick6.Location = New System.Drawing.Point(IN_LEVEL_X, 80)
        Me.PictureBoxInTick6.Name = "PictureBoxInTick6"
        Me.PictureBoxInTick6.Size = New System.Drawing.Size(24, 20)
        Me.PictureBoxInTick6.TabIndex = 25
        Me.PictureBoxInTick6.TabStop = False
        '
        'PanelLevel5
        '
        Me.PanelLevel5.BackColor = System.Drawing.Color.Transparent
        Me.PanelLevel5.BackgroundImage = CType(resources.GetObject("PanelLevel5.BackgroundImage"), System.Drawing.Image)
        Me.PanelLevel5.Controls.Add(Me.LabelInCh5)
        Me.PanelLevel5.Controls.Add(Me.LabelInDb5)
        Me.PanelLevel5.Controls.Add(Me.PictureBoxInTick5)
        Me.PanelLevel5.Location = New System.Drawing.Point(376, 12)
        Me.PanelLevel5.Name = "PanelLevel5"
        Me.PanelLevel5.Size = New System.Drawing.Size(67, 355)
        Me.PanelLevel5.TabIndex = 63
        '
        'LabelInCh5
        '
        Me.LabelInCh5.BackColor = System.Drawing.Color.Transparent
        Me.LabelInCh5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelInCh5.ForeColor = System.Drawing.Color.White
        Me.LabelInCh5.Location = New System.Drawing.Point(0, 2)
        Me.LabelInCh5.Name = "LabelInCh5"
        Me.LabelInCh5.Size = New System.Drawing.Size(67, 14)
        Me.LabelInCh5.TabIndex = 27
        Me.LabelInCh5.Text = "Ch.1"
        Me.LabelInCh5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelInDb5
        '
        Me.LabelInDb5.BackColor = System.Drawing.Color.Transparent
        Me.LabelInDb5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelInDb5.Location = New System.Drawing.Point(8, 26)
        Me.LabelInDb5.Name = "LabelInDb5"
        Me.LabelInDb5.Size = New System.Drawing.Size(48, 16)
        Me.LabelInDb5.TabIndex = 26
        Me.LabelInDb5.Text = "0dB"
        Me.LabelInDb5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBoxInTick5
        '
        Me.PictureBoxInTick5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxInTick5.BackgroundImage = CType(resources.GetObject("PictureBoxInTick5.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxInTick5.Location = New System.Drawing.Point(IN_LEVEL_X, 80)
        Me.PictureBoxInTick5.Name = "PictureBoxInTick5"
        Me.PictureBoxInTick5.Size = New System.Drawing.Size(24, 20)
        Me.PictureBoxInTick5.TabIndex = 25
        Me.PictureBoxInTick5.TabStop = False
        '
        'PanelLevel4
        '
        Me.PanelLevel4.BackColor = System.Drawing.Color.Transparent
        Me.PanelLevel4.BackgroundImage = CType(resources.GetObject("PanelLevel4.BackgroundImage"), System.Drawing.Image)
        Me.PanelLevel4.Controls.Add(Me.LabelInCh4)
        Me.PanelLevel4.Controls.Add(Me.LabelInDb4)
        Me.PanelLevel4.Controls.Add(Me.PictureBoxInTick4)
        Me.PanelLevel4.Location = New System.Drawing.Point(306, 12)
        Me.PanelLevel4.Name = "PanelLevel4"
        Me.PanelLevel4.Size = New System.Drawing.Size(67, 355)
        Me.PanelLevel4.TabIndex = 62
        '
        'LabelInCh4
        '
        Me.LabelInCh4.BackColor = System.Drawing.Color.Transparent
        Me.LabelInCh4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelInCh4.ForeColor = System.Drawing.Color.White
        Me.LabelInCh4.Location = New System.Drawing.Point(0, 2)
        Me.LabelInCh4.Name = "LabelInCh4"
        Me.LabelInCh4.Size = New System.Drawing.Size(67, 14)
        Me.LabelInCh4.TabIndex = 27
        Me.LabelInCh4.Text = "Ch.1"
        Me.LabelInCh4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelInDb4
        '
        Me.LabelInDb4.BackColor = System.Drawing.Color.Transparent
        Me.LabelInDb4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelInDb4.Location = New System.Drawing.Point(8, 26)
        Me.LabelInDb4.Name = "LabelInDb4"
        Me.LabelInDb4.Size = New System.Drawing.Size(48, 16)
        Me.LabelInDb4.TabIndex = 26
        Me.LabelInDb4.Text = "0dB"
        Me.LabelInDb4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBoxInTick4
        '
        Me.PictureBoxInTick4.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxInTick4.BackgroundImage = CType(resources.GetObject("PictureBoxInTick4.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxInTick4.Location = New System.Drawing.Point(IN_LEVEL_X, 80)
        Me.PictureBoxInTick4.Name = "PictureBoxInTick4"
        Me.PictureBoxInTick4.Size = New System.Drawing.Size(24, 20)
        Me.PictureBoxInTick4.TabIndex = 25
        Me.PictureBoxInTick4.TabStop = False
        '
        'PanelLevel3
        '
        Me.PanelLevel3.BackColor = System.Drawing.Color.Transparent
        Me.PanelLevel3.BackgroundImage = CType(resources.GetObject("PanelLevel3.BackgroundImage"), System.Drawing.Image)
        Me.PanelLevel3.Controls.Add(Me.LabelInCh3)
        Me.PanelLevel3.Controls.Add(Me.LabelInDb3)
        Me.PanelLevel3.Controls.Add(Me.PictureBoxInTick3)
        Me.PanelLevel3.Location = New System.Drawing.Point(236, 12)
        Me.PanelLevel3.Name = "PanelLevel3"
        Me.PanelLevel3.Size = New System.Drawing.Size(67, 355)
        Me.PanelLevel3.TabIndex = 61
        '
        'LabelInCh3
        '
        Me.LabelInCh3.BackColor = System.Drawing.Color.Transparent
        Me.LabelInCh3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelInCh3.ForeColor = System.Drawing.Color.White
        Me.LabelInCh3.Location = New System.Drawing.Point(0, 2)
        Me.LabelInCh3.Name = "LabelInCh3"
        Me.LabelInCh3.Size = New System.Drawing.Size(67, 14)
        Me.LabelInCh3.TabIndex = 27
        Me.LabelInCh3.Text = "Ch.1"
        Me.LabelInCh3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelInDb3
        '
        Me.LabelInDb3.BackColor = System.Drawing.Color.Transparent
        Me.LabelInDb3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelInDb3.Location = New System.Drawing.Point(8, 26)
        Me.LabelInDb3.Name = "LabelInDb3"
        Me.LabelInDb3.Size = New System.Drawing.Size(48, 16)
        Me.LabelInDb3.TabIndex = 26
        Me.LabelInDb3.Text = "-22dB"
        Me.LabelInDb3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBoxInTick3
        '
        Me.PictureBoxInTick3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxInTick3.BackgroundImage = CType(resources.GetObject("PictureBoxInTick3.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxInTick3.Location = New System.Drawing.Point(IN_LEVEL_X, 128)
        Me.PictureBoxInTick3.Name = "PictureBoxInTick3"
        Me.PictureBoxInTick3.Size = New System.Drawing.Size(24, 20)
        Me.PictureBoxInTick3.TabIndex = 25
        Me.PictureBoxInTick3.TabStop = False
        '
        'PanelLevel2
        '
        Me.PanelLevel2.BackColor = System.Drawing.Color.Transparent
        Me.PanelLevel2.BackgroundImage = CType(resources.GetObject("PanelLevel2.BackgroundImage"), System.Drawing.Image)
        Me.PanelLevel2.Controls.Add(Me.LabelInCh2)
        Me.PanelLevel2.Controls.Add(Me.LabelInDb2)
        Me.PanelLevel2.Controls.Add(Me.PictureBoxInTick2)
        Me.PanelLevel2.Location = New System.Drawing.Point(166, 12)
        Me.PanelLevel2.Name = "PanelLevel2"
        Me.PanelLevel2.Size = New System.Drawing.Size(67, 355)
        Me.PanelLevel2.TabIndex = 60
        '
        'LabelInCh2
        '
        Me.LabelInCh2.BackColor = System.Drawing.Color.Transparent
        Me.LabelInCh2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelInCh2.ForeColor = System.Drawing.Color.White
        Me.LabelInCh2.Location = New System.Drawing.Point(0, 2)
        Me.LabelInCh2.Name = "LabelInCh2"
        Me.LabelInCh2.Size = New System.Drawing.Size(67, 14)
        Me.LabelInCh2.TabIndex = 27
        Me.LabelInCh2.Text = "Ch.1"
        Me.LabelInCh2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelInDb2
        '
        Me.LabelInDb2.BackColor = System.Drawing.Color.Transparent
        Me.LabelInDb2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelInDb2.Location = New System.Drawing.Point(8, 26)
        Me.LabelInDb2.Name = "LabelInDb2"
        Me.LabelInDb2.Size = New System.Drawing.Size(48, 16)
        Me.LabelInDb2.TabIndex = 26
        Me.LabelInDb2.Text = "-63dB"
        Me.LabelInDb2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBoxInTick2
        '
        Me.PictureBoxInTick2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxInTick2.BackgroundImage = CType(resources.GetObject("PictureBoxInTick2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxInTick2.Location = New System.Drawing.Point(IN_LEVEL_X, 218)
        Me.PictureBoxInTick2.Name = "PictureBoxInTick2"
        Me.PictureBoxInTick2.Size = New System.Drawing.Size(24, 20)
        Me.PictureBoxInTick2.TabIndex = 25
        Me.PictureBoxInTick2.TabStop = False
        '
        'PanelLevel1
        '
        Me.PanelLevel1.BackColor = System.Drawing.Color.Transparent
        Me.PanelLevel1.BackgroundImage = CType(resources.GetObject("PanelLevel1.BackgroundImage"), System.Drawing.Image)
        Me.PanelLevel1.Controls.Add(Me.LabelInCh1)
        Me.PanelLevel1.Controls.Add(Me.LabelInDb1)
        Me.PanelLevel1.Controls.Add(Me.PictureBoxInTick1)
        Me.PanelLevel1.Location = New System.Drawing.Point(96, 12)
        Me.PanelLevel1.Name = "PanelLevel1"
        Me.PanelLevel1.Size = New System.Drawing.Size(67, 355)
        Me.PanelLevel1.TabIndex = 59
        '
        'LabelInCh1
        '
        Me.LabelInCh1.BackColor = System.Drawing.Color.Transparent
        Me.LabelInCh1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelInCh1.ForeColor = System.Drawing.Color.White
        Me.LabelInCh1.Location = New System.Drawing.Point(0, 2)
        Me.LabelInCh1.Name = "LabelInCh1"
        Me.LabelInCh1.Size = New System.Drawing.Size(67, 14)
        Me.LabelInCh1.TabIndex = 27
        Me.LabelInCh1.Text = "Ch.1"
        Me.LabelInCh1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelInDb1
        '
        Me.LabelInDb1.BackColor = System.Drawing.Color.Transparent
        Me.LabelInDb1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelInDb1.Location = New System.Drawing.Point(8, 26)
        Me.LabelInDb1.Name = "LabelInDb1"
        Me.LabelInDb1.Size = New System.Drawing.Size(48, 16)
        Me.LabelInDb1.TabIndex = 26
        Me.LabelInDb1.Text = "10dB"
        Me.LabelInDb1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBoxInTick1
        '
        Me.PictureBoxInTick1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxInTick1.BackgroundImage = CType(resources.GetObject("PictureBoxInTick1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxInTick1.Location = New System.Drawing.Point(IN_LEVEL_X, 56)
        Me.PictureBoxInTick1.Name = "PictureBoxInTick1"
        Me.PictureBoxInTick1.Size = New System.Drawing.Size(24, 20)
        Me.PictureBoxInTick1.TabIndex = 25
        Me.PictureBoxInTick1.TabStop = False
        '
        'LabelOutCh
        '
        Me.LabelOutCh.BackColor = System.Drawing.Color.Transparent
        Me.LabelOutCh.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelOutCh.ForeColor = System.Drawing.Color.White
        Me.LabelOutCh.Location = New System.Drawing.Point(32, 32)
        Me.LabelOutCh.Name = "LabelOutCh"
        Me.LabelOutCh.Size = New System.Drawing.Size(50, 16)
        Me.LabelOutCh.TabIndex = 10
        Me.LabelOutCh.Text = "OUT Ch."
        Me.LabelOutCh.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBoxOutCh
        '
        Me.ComboBoxOutCh.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxOutCh.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxOutCh.Items.AddRange(New Object() {"OUT1", "OUT2", "OUT3", "OUT4", "OUT5", "OUT6", "OUT7", "OUT8"})
        Me.ComboBoxOutCh.Location = New System.Drawing.Point(16, 56)
        Me.ComboBoxOutCh.Name = "ComboBoxOutCh"
        Me.ComboBoxOutCh.Size = New System.Drawing.Size(72, IN_LEVEL_X)
        Me.ComboBoxOutCh.TabIndex = 2
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(16, 36)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(10, 9)
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'ButtonClose
        '
        Me.ButtonClose.BackColor = System.Drawing.Color.Transparent
        Me.ButtonClose.BackgroundImage = CType(resources.GetObject("ButtonClose.BackgroundImage"), System.Drawing.Image)
        Me.ButtonClose.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonClose.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonClose.ForeColor = System.Drawing.Color.White
        Me.ButtonClose.Location = New System.Drawing.Point(744, 672)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(77, 20)
        Me.ButtonClose.TabIndex = 56
        Me.ButtonClose.Text = "CLOSE"
        '
        'Panel12
        '
        Me.Panel12.BackgroundImage = CType(resources.GetObject("Panel12.BackgroundImage"), System.Drawing.Image)
        Me.Panel12.Controls.Add(Me.PanelCrossPointGain)
        Me.Panel12.Location = New System.Drawing.Point(704, 16)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(142, 313)
        Me.Panel12.TabIndex = 57
        '
        'ButtonAdjust
        '
        Me.ButtonAdjust.BackColor = System.Drawing.Color.Transparent
        Me.ButtonAdjust.BackgroundImage = CType(resources.GetObject("ButtonAdjust.BackgroundImage"), System.Drawing.Image)
        Me.ButtonAdjust.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonAdjust.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAdjust.ForeColor = System.Drawing.Color.White
        Me.ButtonAdjust.Location = New System.Drawing.Point(728, 600)
        Me.ButtonAdjust.Name = "ButtonAdjust"
        Me.ButtonAdjust.Size = New System.Drawing.Size(95, 20)
        Me.ButtonAdjust.TabIndex = 58
        Me.ButtonAdjust.Text = "ADJUST"
        '
        'FormCrosspoint
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.AutoScroll = True
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(872, 728)
        Me.Controls.Add(Me.ButtonAdjust)
        Me.Controls.Add(Me.Panel12)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormCrosspoint"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "CrossPoint"
        Me.Panel1.ResumeLayout(False)
        Me.PanelCrossPointGain.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.PanelLevel8.ResumeLayout(False)
        Me.PanelLevel7.ResumeLayout(False)
        Me.PanelLevel6.ResumeLayout(False)
        Me.PanelLevel5.ResumeLayout(False)
        Me.PanelLevel4.ResumeLayout(False)
        Me.PanelLevel3.ResumeLayout(False)
        Me.PanelLevel2.ResumeLayout(False)
        Me.PanelLevel1.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub


#End Region
End Class
