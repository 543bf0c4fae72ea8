Partial Public Class FormEvent
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormEvent))
        '
        'ComboBoxBusyInput29
        '
        Me.ComboBoxBusyInput29.Visible = False
        '
        'ComboBoxSignal29
        '
        Me.ComboBoxSignal29.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSignal29.Items.AddRange(New Object() {"LEVEL", "PULSE"})
        Me.ComboBoxSignal29.Location = New System.Drawing.Point(640, 1)
        Me.ComboBoxSignal29.Name = "ComboBoxSignal29"
        Me.ComboBoxSignal29.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxSignal29.TabIndex = 5
        Me.ComboBoxSignal29.Visible = False
        '
        'ComboBoxTrigger29
        '
        Me.ComboBoxTrigger29.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTrigger29.Items.AddRange(New Object() {"NONE", "VOX", "C-IN1", "C-IN2", "C-IN3", "C-IN4", "C-IN5", "C-IN6", "C-IN7", "C-IN8", "C-IN9", "C-IN10", "C-IN11", "C-IN12"})
        Me.ComboBoxTrigger29.Location = New System.Drawing.Point(288, 1)
        Me.ComboBoxTrigger29.Name = "ComboBoxTrigger29"
        Me.ComboBoxTrigger29.Size = New System.Drawing.Size(80, 22)
        Me.ComboBoxTrigger29.TabIndex = 4
        Me.ComboBoxTrigger29.Visible = False
        '
        'LabelPriority29
        '
        Me.LabelPriority29.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPriority29.ForeColor = System.Drawing.Color.White
        Me.LabelPriority29.Image = CType(resources.GetObject("LabelPriority29.Image"), System.Drawing.Image)
        Me.LabelPriority29.Location = New System.Drawing.Point(224, 3)
        Me.LabelPriority29.Name = "LabelPriority29"
        Me.LabelPriority29.Size = New System.Drawing.Size(59, 19)
        Me.LabelPriority29.TabIndex = 3
        Me.LabelPriority29.Text = "1"
        Me.LabelPriority29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelPriority29.Visible = False
        '
        'ComboBoxInput29
        '
        Me.ComboBoxInput29.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxInput29.Items.AddRange(New Object() {"IN1", "IN2", "IN3", "IN4", "IN5", "IN6", "IN7", "IN8"})
        Me.ComboBoxInput29.Location = New System.Drawing.Point(144, 1)
        Me.ComboBoxInput29.Name = "ComboBoxInput29"
        Me.ComboBoxInput29.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxInput29.TabIndex = 2
        Me.ComboBoxInput29.Visible = False
        '
        'ComboBoxUse29
        '
        Me.ComboBoxUse29.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxUse29.Items.AddRange(New Object() {"NONE", "ROUTE", "BGMEND", "BASE"})
        Me.ComboBoxUse29.Location = New System.Drawing.Point(64, 1)
        Me.ComboBoxUse29.Name = "ComboBoxUse29"
        Me.ComboBoxUse29.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxUse29.TabIndex = 1
        '
        'LabelEventNo29
        '
        Me.LabelEventNo29.BackColor = System.Drawing.Color.Transparent
        Me.LabelEventNo29.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEventNo29.ForeColor = System.Drawing.Color.White
        Me.LabelEventNo29.Location = New System.Drawing.Point(14, 0)
        Me.LabelEventNo29.Name = "LabelEventNo29"
        Me.LabelEventNo29.Size = New System.Drawing.Size(48, 25)
        Me.LabelEventNo29.TabIndex = 0
        Me.LabelEventNo29.Text = "No.29"
        Me.LabelEventNo29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel37
        '
        Me.Panel37.BackgroundImage = CType(resources.GetObject("Panel37.BackgroundImage"), System.Drawing.Image)
        Me.Panel37.Controls.Add(Me.ComboBoxEventSelection283)
        Me.Panel37.Controls.Add(Me.ComboBoxEventSelection282)
        Me.Panel37.Controls.Add(Me.ComboBoxEventSelection281)
        Me.Panel37.Controls.Add(Me.PictureBoxInOut288)
        Me.Panel37.Controls.Add(Me.PictureBoxInOut287)
        Me.Panel37.Controls.Add(Me.PictureBoxInOut286)
        Me.Panel37.Controls.Add(Me.PictureBoxInOut285)
        Me.Panel37.Controls.Add(Me.PictureBoxInOut284)
        Me.Panel37.Controls.Add(Me.PictureBoxInOut283)
        Me.Panel37.Controls.Add(Me.PictureBoxInOut282)
        Me.Panel37.Controls.Add(Me.PictureBoxInOut281)
        Me.Panel37.Controls.Add(Me.ComboBoxEventSelection284)
        Me.Panel37.Controls.Add(Me.ComboBoxSyncOut28)
        Me.Panel37.Controls.Add(Me.ComboBoxBusyInput28)
        Me.Panel37.Controls.Add(Me.ComboBoxSignal28)
        Me.Panel37.Controls.Add(Me.ComboBoxTrigger28)
        Me.Panel37.Controls.Add(Me.LabelPriority28)
        Me.Panel37.Controls.Add(Me.ComboBoxInput28)
        Me.Panel37.Controls.Add(Me.ComboBoxUse28)
        Me.Panel37.Controls.Add(Me.LabelEventNo28)
        Me.Panel37.Location = New System.Drawing.Point(16, 960)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(960, 25)
        Me.Panel37.TabIndex = 93
        '
        'ComboBoxEventSelection283
        '
        Me.ComboBoxEventSelection283.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection283.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection283.Location = New System.Drawing.Point(800, 1)
        Me.ComboBoxEventSelection283.Name = "ComboBoxEventSelection283"
        Me.ComboBoxEventSelection283.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection283.TabIndex = 121
        Me.ComboBoxEventSelection283.Visible = False
        '
        'ComboBoxEventSelection282
        '
        Me.ComboBoxEventSelection282.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection282.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection282.Location = New System.Drawing.Point(720, 1)
        Me.ComboBoxEventSelection282.Name = "ComboBoxEventSelection282"
        Me.ComboBoxEventSelection282.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection282.TabIndex = 120
        Me.ComboBoxEventSelection282.Visible = False
        '
        'ComboBoxEventSelection281
        '
        Me.ComboBoxEventSelection281.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection281.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection281.Location = New System.Drawing.Point(640, 1)
        Me.ComboBoxEventSelection281.Name = "ComboBoxEventSelection281"
        Me.ComboBoxEventSelection281.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection281.TabIndex = 119
        Me.ComboBoxEventSelection281.Visible = False
        '
        'PictureBoxInOut288
        '
        Me.PictureBoxInOut288.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut288.Location = New System.Drawing.Point(610, 6)
        Me.PictureBoxInOut288.Name = "PictureBoxInOut288"
        Me.PictureBoxInOut288.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut288.TabIndex = 116
        Me.PictureBoxInOut288.TabStop = False
        Me.PictureBoxInOut288.Visible = False
        '
        'PictureBoxInOut287
        '
        Me.PictureBoxInOut287.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut287.Location = New System.Drawing.Point(578, 6)
        Me.PictureBoxInOut287.Name = "PictureBoxInOut287"
        Me.PictureBoxInOut287.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut287.TabIndex = 115
        Me.PictureBoxInOut287.TabStop = False
        Me.PictureBoxInOut287.Visible = False
        '
        'PictureBoxInOut286
        '
        Me.PictureBoxInOut286.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut286.Location = New System.Drawing.Point(546, 6)
        Me.PictureBoxInOut286.Name = "PictureBoxInOut286"
        Me.PictureBoxInOut286.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut286.TabIndex = 114
        Me.PictureBoxInOut286.TabStop = False
        Me.PictureBoxInOut286.Visible = False
        '
        'PictureBoxInOut285
        '
        Me.PictureBoxInOut285.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut285.Location = New System.Drawing.Point(514, 6)
        Me.PictureBoxInOut285.Name = "PictureBoxInOut285"
        Me.PictureBoxInOut285.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut285.TabIndex = 113
        Me.PictureBoxInOut285.TabStop = False
        Me.PictureBoxInOut285.Visible = False
        '
        'PictureBoxInOut284
        '
        Me.PictureBoxInOut284.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut284.Location = New System.Drawing.Point(482, 6)
        Me.PictureBoxInOut284.Name = "PictureBoxInOut284"
        Me.PictureBoxInOut284.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut284.TabIndex = 112
        Me.PictureBoxInOut284.TabStop = False
        Me.PictureBoxInOut284.Visible = False
        '
        'PictureBoxInOut283
        '
        Me.PictureBoxInOut283.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut283.Location = New System.Drawing.Point(450, 6)
        Me.PictureBoxInOut283.Name = "PictureBoxInOut283"
        Me.PictureBoxInOut283.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut283.TabIndex = 111
        Me.PictureBoxInOut283.TabStop = False
        Me.PictureBoxInOut283.Visible = False
        '
        'PictureBoxInOut282
        '
        Me.PictureBoxInOut282.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut282.Location = New System.Drawing.Point(418, 6)
        Me.PictureBoxInOut282.Name = "PictureBoxInOut282"
        Me.PictureBoxInOut282.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut282.TabIndex = 110
        Me.PictureBoxInOut282.TabStop = False
        Me.PictureBoxInOut282.Visible = False
        '
        'PictureBoxInOut281
        '
        Me.PictureBoxInOut281.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut281.Location = New System.Drawing.Point(386, 6)
        Me.PictureBoxInOut281.Name = "PictureBoxInOut281"
        Me.PictureBoxInOut281.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut281.TabIndex = 109
        Me.PictureBoxInOut281.TabStop = False
        Me.PictureBoxInOut281.Visible = False
        '
        'ComboBoxEventSelection284
        '
        Me.ComboBoxEventSelection284.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection284.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection284.Location = New System.Drawing.Point(880, 1)
        Me.ComboBoxEventSelection284.Name = "ComboBoxEventSelection284"
        Me.ComboBoxEventSelection284.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection284.TabIndex = 8
        Me.ComboBoxEventSelection284.Visible = False
        '
        'ComboBoxSyncOut28
        '
        Me.ComboBoxSyncOut28.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSyncOut28.Items.AddRange(New Object() {"C-OUT1", "C-OUT2", "C-OUT3", "C-OUT4", "C-OUT5", "C-OUT6", "C-OUT7", "C-OUT8", "C-OUT9", "C-OUT10", "C-OUT11", "C-OUT12"})
        Me.ComboBoxSyncOut28.Location = New System.Drawing.Point(800, 1)
        Me.ComboBoxSyncOut28.Name = "ComboBoxSyncOut28"
        Me.ComboBoxSyncOut28.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxSyncOut28.TabIndex = 7
        Me.ComboBoxSyncOut28.Visible = False
        '
        'ComboBoxBusyInput28
        '
        Me.ComboBoxBusyInput28.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxBusyInput28.Items.AddRange(New Object() {"OFF", "C-IN1", "C-IN2", "C-IN3", "C-IN4", "C-IN5", "C-IN6", "C-IN7", "C-IN8", "C-IN9", "C-IN10", "C-IN11", "C-IN12"})
        Me.ComboBoxBusyInput28.Location = New System.Drawing.Point(720, 1)
        Me.ComboBoxBusyInput28.Name = "ComboBoxBusyInput28"
        Me.ComboBoxBusyInput28.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxBusyInput28.TabIndex = 6
        Me.ComboBoxBusyInput28.Visible = False
        '
        'ComboBoxSignal28
        '
        Me.ComboBoxSignal28.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSignal28.Items.AddRange(New Object() {"LEVEL", "PULSE"})
        Me.ComboBoxSignal28.Location = New System.Drawing.Point(640, 1)
        Me.ComboBoxSignal28.Name = "ComboBoxSignal28"
        Me.ComboBoxSignal28.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxSignal28.TabIndex = 5
        Me.ComboBoxSignal28.Visible = False
        '
        'ComboBoxTrigger28
        '
        Me.ComboBoxTrigger28.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTrigger28.Items.AddRange(New Object() {"NONE", "VOX", "C-IN1", "C-IN2", "C-IN3", "C-IN4", "C-IN5", "C-IN6", "C-IN7", "C-IN8", "C-IN9", "C-IN10", "C-IN11", "C-IN12"})
        Me.ComboBoxTrigger28.Location = New System.Drawing.Point(288, 1)
        Me.ComboBoxTrigger28.Name = "ComboBoxTrigger28"
        Me.ComboBoxTrigger28.Size = New System.Drawing.Size(80, 22)
        Me.ComboBoxTrigger28.TabIndex = 4
        Me.ComboBoxTrigger28.Visible = False
        '
        'LabelPriority28
        '
        Me.LabelPriority28.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPriority28.ForeColor = System.Drawing.Color.White
        Me.LabelPriority28.Image = CType(resources.GetObject("LabelPriority28.Image"), System.Drawing.Image)
        Me.LabelPriority28.Location = New System.Drawing.Point(224, 3)
        Me.LabelPriority28.Name = "LabelPriority28"
        Me.LabelPriority28.Size = New System.Drawing.Size(59, 19)
        Me.LabelPriority28.TabIndex = 3
        Me.LabelPriority28.Text = "1"
        Me.LabelPriority28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelPriority28.Visible = False
        '
        'ComboBoxInput28
        '
        Me.ComboBoxInput28.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxInput28.Items.AddRange(New Object() {"IN1", "IN2", "IN3", "IN4", "IN5", "IN6", "IN7", "IN8"})
        Me.ComboBoxInput28.Location = New System.Drawing.Point(144, 1)
        Me.ComboBoxInput28.Name = "ComboBoxInput28"
        Me.ComboBoxInput28.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxInput28.TabIndex = 2
        Me.ComboBoxInput28.Visible = False
        '
        'ComboBoxUse28
        '
        Me.ComboBoxUse28.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxUse28.Items.AddRange(New Object() {"NONE", "ROUTE", "BGMEND", "BASE"})
        Me.ComboBoxUse28.Location = New System.Drawing.Point(64, 1)
        Me.ComboBoxUse28.Name = "ComboBoxUse28"
        Me.ComboBoxUse28.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxUse28.TabIndex = 1
        '
        'LabelEventNo28
        '
        Me.LabelEventNo28.BackColor = System.Drawing.Color.Transparent
        Me.LabelEventNo28.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEventNo28.ForeColor = System.Drawing.Color.White
        Me.LabelEventNo28.Location = New System.Drawing.Point(14, 0)
        Me.LabelEventNo28.Name = "LabelEventNo28"
        Me.LabelEventNo28.Size = New System.Drawing.Size(48, 25)
        Me.LabelEventNo28.TabIndex = 0
        Me.LabelEventNo28.Text = "No.28"
        Me.LabelEventNo28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel38
        '
        Me.Panel38.BackgroundImage = CType(resources.GetObject("Panel38.BackgroundImage"), System.Drawing.Image)
        Me.Panel38.Controls.Add(Me.ComboBoxEventSelection273)
        Me.Panel38.Controls.Add(Me.ComboBoxEventSelection272)
        Me.Panel38.Controls.Add(Me.ComboBoxEventSelection271)
        Me.Panel38.Controls.Add(Me.PictureBoxInOut278)
        Me.Panel38.Controls.Add(Me.PictureBoxInOut277)
        Me.Panel38.Controls.Add(Me.PictureBoxInOut276)
        Me.Panel38.Controls.Add(Me.PictureBoxInOut275)
        Me.Panel38.Controls.Add(Me.PictureBoxInOut274)
        Me.Panel38.Controls.Add(Me.PictureBoxInOut273)
        Me.Panel38.Controls.Add(Me.PictureBoxInOut272)
        Me.Panel38.Controls.Add(Me.PictureBoxInOut271)
        Me.Panel38.Controls.Add(Me.ComboBoxEventSelection274)
        Me.Panel38.Controls.Add(Me.ComboBoxSyncOut27)
        Me.Panel38.Controls.Add(Me.ComboBoxBusyInput27)
        Me.Panel38.Controls.Add(Me.ComboBoxSignal27)
        Me.Panel38.Controls.Add(Me.ComboBoxTrigger27)
        Me.Panel38.Controls.Add(Me.LabelPriority27)
        Me.Panel38.Controls.Add(Me.ComboBoxInput27)
        Me.Panel38.Controls.Add(Me.ComboBoxUse27)
        Me.Panel38.Controls.Add(Me.LabelEventNo27)
        Me.Panel38.Location = New System.Drawing.Point(16, 928)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(960, 25)
        Me.Panel38.TabIndex = 92
        '
        'ComboBoxEventSelection273
        '
        Me.ComboBoxEventSelection273.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection273.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection273.Location = New System.Drawing.Point(800, 1)
        Me.ComboBoxEventSelection273.Name = "ComboBoxEventSelection273"
        Me.ComboBoxEventSelection273.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection273.TabIndex = 121
        Me.ComboBoxEventSelection273.Visible = False
        '
        'ComboBoxEventSelection272
        '
        Me.ComboBoxEventSelection272.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection272.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection272.Location = New System.Drawing.Point(720, 1)
        Me.ComboBoxEventSelection272.Name = "ComboBoxEventSelection272"
        Me.ComboBoxEventSelection272.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection272.TabIndex = 120
        Me.ComboBoxEventSelection272.Visible = False
        '
        'ComboBoxEventSelection271
        '
        Me.ComboBoxEventSelection271.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection271.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection271.Location = New System.Drawing.Point(640, 1)
        Me.ComboBoxEventSelection271.Name = "ComboBoxEventSelection271"
        Me.ComboBoxEventSelection271.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection271.TabIndex = 119
        Me.ComboBoxEventSelection271.Visible = False
        '
        'PictureBoxInOut278
        '
        Me.PictureBoxInOut278.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut278.Location = New System.Drawing.Point(610, 6)
        Me.PictureBoxInOut278.Name = "PictureBoxInOut278"
        Me.PictureBoxInOut278.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut278.TabIndex = 116
        Me.PictureBoxInOut278.TabStop = False
        Me.PictureBoxInOut278.Visible = False
        '
        'PictureBoxInOut277
        '
        Me.PictureBoxInOut277.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut277.Location = New System.Drawing.Point(578, 6)
        Me.PictureBoxInOut277.Name = "PictureBoxInOut277"
        Me.PictureBoxInOut277.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut277.TabIndex = 115
        Me.PictureBoxInOut277.TabStop = False
        Me.PictureBoxInOut277.Visible = False
        '
        'PictureBoxInOut276
        '
        Me.PictureBoxInOut276.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut276.Location = New System.Drawing.Point(546, 6)
        Me.PictureBoxInOut276.Name = "PictureBoxInOut276"
        Me.PictureBoxInOut276.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut276.TabIndex = 114
        Me.PictureBoxInOut276.TabStop = False
        Me.PictureBoxInOut276.Visible = False
        '
        'PictureBoxInOut275
        '
        Me.PictureBoxInOut275.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut275.Location = New System.Drawing.Point(514, 6)
        Me.PictureBoxInOut275.Name = "PictureBoxInOut275"
        Me.PictureBoxInOut275.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut275.TabIndex = 113
        Me.PictureBoxInOut275.TabStop = False
        Me.PictureBoxInOut275.Visible = False
        '
        'PictureBoxInOut274
        '
        Me.PictureBoxInOut274.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut274.Location = New System.Drawing.Point(482, 6)
        Me.PictureBoxInOut274.Name = "PictureBoxInOut274"
        Me.PictureBoxInOut274.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut274.TabIndex = 112
        Me.PictureBoxInOut274.TabStop = False
        Me.PictureBoxInOut274.Visible = False
        '
        'PictureBoxInOut273
        '
        Me.PictureBoxInOut273.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut273.Location = New System.Drawing.Point(450, 6)
        Me.PictureBoxInOut273.Name = "PictureBoxInOut273"
        Me.PictureBoxInOut273.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut273.TabIndex = 111
        Me.PictureBoxInOut273.TabStop = False
        Me.PictureBoxInOut273.Visible = False
        '
        'PictureBoxInOut272
        '
        Me.PictureBoxInOut272.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut272.Location = New System.Drawing.Point(418, 6)
        Me.PictureBoxInOut272.Name = "PictureBoxInOut272"
        Me.PictureBoxInOut272.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut272.TabIndex = 110
        Me.PictureBoxInOut272.TabStop = False
        Me.PictureBoxInOut272.Visible = False
        '
        'PictureBoxInOut271
        '
        Me.PictureBoxInOut271.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut271.Location = New System.Drawing.Point(386, 6)
        Me.PictureBoxInOut271.Name = "PictureBoxInOut271"
        Me.PictureBoxInOut271.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut271.TabIndex = 109
        Me.PictureBoxInOut271.TabStop = False
        Me.PictureBoxInOut271.Visible = False
        '
        'ComboBoxEventSelection274
        '
        Me.ComboBoxEventSelection274.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection274.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection274.Location = New System.Drawing.Point(880, 1)
        Me.ComboBoxEventSelection274.Name = "ComboBoxEventSelection274"
        Me.ComboBoxEventSelection274.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection274.TabIndex = 8
        Me.ComboBoxEventSelection274.Visible = False
        '
        'ComboBoxSyncOut27
        '
        Me.ComboBoxSyncOut27.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSyncOut27.Items.AddRange(New Object() {"C-OUT1", "C-OUT2", "C-OUT3", "C-OUT4", "C-OUT5", "C-OUT6", "C-OUT7", "C-OUT8", "C-OUT9", "C-OUT10", "C-OUT11", "C-OUT12"})
        Me.ComboBoxSyncOut27.Location = New System.Drawing.Point(800, 1)
        Me.ComboBoxSyncOut27.Name = "ComboBoxSyncOut27"
        Me.ComboBoxSyncOut27.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxSyncOut27.TabIndex = 7
        Me.ComboBoxSyncOut27.Visible = False
        '
        'ComboBoxBusyInput27
        '
        Me.ComboBoxBusyInput27.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxBusyInput27.Items.AddRange(New Object() {"OFF", "C-IN1", "C-IN2", "C-IN3", "C-IN4", "C-IN5", "C-IN6", "C-IN7", "C-IN8", "C-IN9", "C-IN10", "C-IN11", "C-IN12"})
        Me.ComboBoxBusyInput27.Location = New System.Drawing.Point(720, 1)
        Me.ComboBoxBusyInput27.Name = "ComboBoxBusyInput27"
        Me.ComboBoxBusyInput27.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxBusyInput27.TabIndex = 6
        Me.ComboBoxBusyInput27.Visible = False
        '
        'ComboBoxSignal27
        '
        Me.ComboBoxSignal27.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSignal27.Items.AddRange(New Object() {"LEVEL", "PULSE"})
        Me.ComboBoxSignal27.Location = New System.Drawing.Point(640, 1)
        Me.ComboBoxSignal27.Name = "ComboBoxSignal27"
        Me.ComboBoxSignal27.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxSignal27.TabIndex = 5
        Me.ComboBoxSignal27.Visible = False
        '
        'ComboBoxTrigger27
        '
        Me.ComboBoxTrigger27.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTrigger27.Items.AddRange(New Object() {"NONE", "VOX", "C-IN1", "C-IN2", "C-IN3", "C-IN4", "C-IN5", "C-IN6", "C-IN7", "C-IN8", "C-IN9", "C-IN10", "C-IN11", "C-IN12"})
        Me.ComboBoxTrigger27.Location = New System.Drawing.Point(288, 1)
        Me.ComboBoxTrigger27.Name = "ComboBoxTrigger27"
        Me.ComboBoxTrigger27.Size = New System.Drawing.Size(80, 22)
        Me.ComboBoxTrigger27.TabIndex = 4
        Me.ComboBoxTrigger27.Visible = False
        '
        'LabelPriority27
        '
        Me.LabelPriority27.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPriority27.ForeColor = System.Drawing.Color.White
        Me.LabelPriority27.Image = CType(resources.GetObject("LabelPriority27.Image"), System.Drawing.Image)
        Me.LabelPriority27.Location = New System.Drawing.Point(224, 3)
        Me.LabelPriority27.Name = "LabelPriority27"
        Me.LabelPriority27.Size = New System.Drawing.Size(59, 19)
        Me.LabelPriority27.TabIndex = 3
        Me.LabelPriority27.Text = "1"
        Me.LabelPriority27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelPriority27.Visible = False
        '
        'ComboBoxInput27
        '
        Me.ComboBoxInput27.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxInput27.Items.AddRange(New Object() {"IN1", "IN2", "IN3", "IN4", "IN5", "IN6", "IN7", "IN8"})
        Me.ComboBoxInput27.Location = New System.Drawing.Point(144, 1)
        Me.ComboBoxInput27.Name = "ComboBoxInput27"
        Me.ComboBoxInput27.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxInput27.TabIndex = 2
        Me.ComboBoxInput27.Visible = False
        '
        'ComboBoxUse27
        '
        Me.ComboBoxUse27.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxUse27.Items.AddRange(New Object() {"NONE", "ROUTE", "BGMEND", "BASE"})
        Me.ComboBoxUse27.Location = New System.Drawing.Point(64, 1)
        Me.ComboBoxUse27.Name = "ComboBoxUse27"
        Me.ComboBoxUse27.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxUse27.TabIndex = 1
        '
        'LabelEventNo27
        '
        Me.LabelEventNo27.BackColor = System.Drawing.Color.Transparent
        Me.LabelEventNo27.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEventNo27.ForeColor = System.Drawing.Color.White
        Me.LabelEventNo27.Location = New System.Drawing.Point(14, 0)
        Me.LabelEventNo27.Name = "LabelEventNo27"
        Me.LabelEventNo27.Size = New System.Drawing.Size(48, 25)
        Me.LabelEventNo27.TabIndex = 0
        Me.LabelEventNo27.Text = "No.27"
        Me.LabelEventNo27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel39
        '
        Me.Panel39.BackgroundImage = CType(resources.GetObject("Panel39.BackgroundImage"), System.Drawing.Image)
        Me.Panel39.Controls.Add(Me.ComboBoxEventSelection263)
        Me.Panel39.Controls.Add(Me.ComboBoxEventSelection262)
        Me.Panel39.Controls.Add(Me.ComboBoxEventSelection261)
        Me.Panel39.Controls.Add(Me.PictureBoxInOut268)
        Me.Panel39.Controls.Add(Me.PictureBoxInOut267)
        Me.Panel39.Controls.Add(Me.PictureBoxInOut266)
        Me.Panel39.Controls.Add(Me.PictureBoxInOut265)
        Me.Panel39.Controls.Add(Me.PictureBoxInOut264)
        Me.Panel39.Controls.Add(Me.PictureBoxInOut263)
        Me.Panel39.Controls.Add(Me.PictureBoxInOut262)
        Me.Panel39.Controls.Add(Me.PictureBoxInOut261)
        Me.Panel39.Controls.Add(Me.ComboBoxEventSelection264)
        Me.Panel39.Controls.Add(Me.ComboBoxSyncOut26)
        Me.Panel39.Controls.Add(Me.ComboBoxBusyInput26)
        Me.Panel39.Controls.Add(Me.ComboBoxSignal26)
        Me.Panel39.Controls.Add(Me.ComboBoxTrigger26)
        Me.Panel39.Controls.Add(Me.LabelPriority26)
        Me.Panel39.Controls.Add(Me.ComboBoxInput26)
        Me.Panel39.Controls.Add(Me.ComboBoxUse26)
        Me.Panel39.Controls.Add(Me.LabelEventNo26)
        Me.Panel39.Location = New System.Drawing.Point(16, 896)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(960, 25)
        Me.Panel39.TabIndex = 91
        '
        'ComboBoxEventSelection263
        '
        Me.ComboBoxEventSelection263.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection263.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection263.Location = New System.Drawing.Point(800, 1)
        Me.ComboBoxEventSelection263.Name = "ComboBoxEventSelection263"
        Me.ComboBoxEventSelection263.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection263.TabIndex = 121
        Me.ComboBoxEventSelection263.Visible = False
        '
        'ComboBoxEventSelection262
        '
        Me.ComboBoxEventSelection262.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection262.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection262.Location = New System.Drawing.Point(720, 1)
        Me.ComboBoxEventSelection262.Name = "ComboBoxEventSelection262"
        Me.ComboBoxEventSelection262.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection262.TabIndex = 120
        Me.ComboBoxEventSelection262.Visible = False
        '
        'ComboBoxEventSelection261
        '
        Me.ComboBoxEventSelection261.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection261.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection261.Location = New System.Drawing.Point(640, 1)
        Me.ComboBoxEventSelection261.Name = "ComboBoxEventSelection261"
        Me.ComboBoxEventSelection261.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection261.TabIndex = 119
        Me.ComboBoxEventSelection261.Visible = False
        '
        'PictureBoxInOut268
        '
        Me.PictureBoxInOut268.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut268.Location = New System.Drawing.Point(610, 6)
        Me.PictureBoxInOut268.Name = "PictureBoxInOut268"
        Me.PictureBoxInOut268.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut268.TabIndex = 116
        Me.PictureBoxInOut268.TabStop = False
        Me.PictureBoxInOut268.Visible = False
        '
        'PictureBoxInOut267
        '
        Me.PictureBoxInOut267.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut267.Location = New System.Drawing.Point(578, 6)
        Me.PictureBoxInOut267.Name = "PictureBoxInOut267"
        Me.PictureBoxInOut267.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut267.TabIndex = 115
        Me.PictureBoxInOut267.TabStop = False
        Me.PictureBoxInOut267.Visible = False
        '
        'PictureBoxInOut266
        '
        Me.PictureBoxInOut266.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut266.Location = New System.Drawing.Point(546, 6)
        Me.PictureBoxInOut266.Name = "PictureBoxInOut266"
        Me.PictureBoxInOut266.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut266.TabIndex = 114
        Me.PictureBoxInOut266.TabStop = False
        Me.PictureBoxInOut266.Visible = False
        '
        'PictureBoxInOut265
        '
        Me.PictureBoxInOut265.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut265.Location = New System.Drawing.Point(514, 6)
        Me.PictureBoxInOut265.Name = "PictureBoxInOut265"
        Me.PictureBoxInOut265.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut265.TabIndex = 113
        Me.PictureBoxInOut265.TabStop = False
        Me.PictureBoxInOut265.Visible = False
        '
        'PictureBoxInOut264
        '
        Me.PictureBoxInOut264.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut264.Location = New System.Drawing.Point(482, 6)
        Me.PictureBoxInOut264.Name = "PictureBoxInOut264"
        Me.PictureBoxInOut264.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut264.TabIndex = 112
        Me.PictureBoxInOut264.TabStop = False
        Me.PictureBoxInOut264.Visible = False
        '
        'PictureBoxInOut263
        '
        Me.PictureBoxInOut263.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut263.Location = New System.Drawing.Point(450, 6)
        Me.PictureBoxInOut263.Name = "PictureBoxInOut263"
        Me.PictureBoxInOut263.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut263.TabIndex = 111
        Me.PictureBoxInOut263.TabStop = False
        Me.PictureBoxInOut263.Visible = False
        '
        'PictureBoxInOut262
        '
        Me.PictureBoxInOut262.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut262.Location = New System.Drawing.Point(418, 6)
        Me.PictureBoxInOut262.Name = "PictureBoxInOut262"
        Me.PictureBoxInOut262.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut262.TabIndex = 110
        Me.PictureBoxInOut262.TabStop = False
        Me.PictureBoxInOut262.Visible = False
        '
        'PictureBoxInOut261
        '
        Me.PictureBoxInOut261.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut261.Location = New System.Drawing.Point(386, 6)
        Me.PictureBoxInOut261.Name = "PictureBoxInOut261"
        Me.PictureBoxInOut261.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut261.TabIndex = 109
        Me.PictureBoxInOut261.TabStop = False
        Me.PictureBoxInOut261.Visible = False
        '
        'ComboBoxEventSelection264
        '
        Me.ComboBoxEventSelection264.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection264.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection264.Location = New System.Drawing.Point(880, 1)
        Me.ComboBoxEventSelection264.Name = "ComboBoxEventSelection264"
        Me.ComboBoxEventSelection264.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection264.TabIndex = 8
        Me.ComboBoxEventSelection264.Visible = False
        '
        'ComboBoxSyncOut26
        '
        Me.ComboBoxSyncOut26.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSyncOut26.Items.AddRange(New Object() {"C-OUT1", "C-OUT2", "C-OUT3", "C-OUT4", "C-OUT5", "C-OUT6", "C-OUT7", "C-OUT8", "C-OUT9", "C-OUT10", "C-OUT11", "C-OUT12"})
        Me.ComboBoxSyncOut26.Location = New System.Drawing.Point(800, 1)
        Me.ComboBoxSyncOut26.Name = "ComboBoxSyncOut26"
        Me.ComboBoxSyncOut26.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxSyncOut26.TabIndex = 7
        Me.ComboBoxSyncOut26.Visible = False
        '
        'ComboBoxBusyInput26
        '
        Me.ComboBoxBusyInput26.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxBusyInput26.Items.AddRange(New Object() {"OFF", "C-IN1", "C-IN2", "C-IN3", "C-IN4", "C-IN5", "C-IN6", "C-IN7", "C-IN8", "C-IN9", "C-IN10", "C-IN11", "C-IN12"})
        Me.ComboBoxBusyInput26.Location = New System.Drawing.Point(720, 1)
        Me.ComboBoxBusyInput26.Name = "ComboBoxBusyInput26"
        Me.ComboBoxBusyInput26.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxBusyInput26.TabIndex = 6
        Me.ComboBoxBusyInput26.Visible = False
        '
        'ComboBoxSignal26
        '
        Me.ComboBoxSignal26.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSignal26.Items.AddRange(New Object() {"LEVEL", "PULSE"})
        Me.ComboBoxSignal26.Location = New System.Drawing.Point(640, 1)
        Me.ComboBoxSignal26.Name = "ComboBoxSignal26"
        Me.ComboBoxSignal26.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxSignal26.TabIndex = 5
        Me.ComboBoxSignal26.Visible = False
        '
        'ComboBoxTrigger26
        '
        Me.ComboBoxTrigger26.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTrigger26.Items.AddRange(New Object() {"NONE", "VOX", "C-IN1", "C-IN2", "C-IN3", "C-IN4", "C-IN5", "C-IN6", "C-IN7", "C-IN8", "C-IN9", "C-IN10", "C-IN11", "C-IN12"})
        Me.ComboBoxTrigger26.Location = New System.Drawing.Point(288, 1)
        Me.ComboBoxTrigger26.Name = "ComboBoxTrigger26"
        Me.ComboBoxTrigger26.Size = New System.Drawing.Size(80, 22)
        Me.ComboBoxTrigger26.TabIndex = 4
        Me.ComboBoxTrigger26.Visible = False
        '
        'LabelPriority26
        '
        Me.LabelPriority26.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPriority26.ForeColor = System.Drawing.Color.White
        Me.LabelPriority26.Image = CType(resources.GetObject("LabelPriority26.Image"), System.Drawing.Image)
        Me.LabelPriority26.Location = New System.Drawing.Point(224, 3)
        Me.LabelPriority26.Name = "LabelPriority26"
        Me.LabelPriority26.Size = New System.Drawing.Size(59, 19)
        Me.LabelPriority26.TabIndex = 3
        Me.LabelPriority26.Text = "1"
        Me.LabelPriority26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelPriority26.Visible = False
        '
        'ComboBoxInput26
        '
        Me.ComboBoxInput26.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxInput26.Items.AddRange(New Object() {"IN1", "IN2", "IN3", "IN4", "IN5", "IN6", "IN7", "IN8"})
        Me.ComboBoxInput26.Location = New System.Drawing.Point(144, 1)
        Me.ComboBoxInput26.Name = "ComboBoxInput26"
        Me.ComboBoxInput26.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxInput26.TabIndex = 2
        Me.ComboBoxInput26.Visible = False
        '
        'ComboBoxUse26
        '
        Me.ComboBoxUse26.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    End Sub

End Class
