Partial Public Class FormEvent
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart10()
        '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
        'Windows フォーム デザイナを使用して変更できます。  
        'コード エディタを使って変更しないでください。
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormEvent))
        '
        'PictureBoxInOut321
        '
        Me.PictureBoxInOut321.TabIndex = 109
        Me.PictureBoxInOut321.TabStop = False
        Me.PictureBoxInOut321.Visible = False
        '
        'ComboBoxEventSelection324
        '
        Me.ComboBoxEventSelection324.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection324.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection324.Location = New System.Drawing.Point(880, 1)
        Me.ComboBoxEventSelection324.Name = "ComboBoxEventSelection324"
        Me.ComboBoxEventSelection324.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection324.TabIndex = 8
        Me.ComboBoxEventSelection324.Visible = False
        '
        'ComboBoxSyncOut32
        '
        Me.ComboBoxSyncOut32.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSyncOut32.Items.AddRange(New Object() {"C-OUT1", "C-OUT2", "C-OUT3", "C-OUT4", "C-OUT5", "C-OUT6", "C-OUT7", "C-OUT8", "C-OUT9", "C-OUT10", "C-OUT11", "C-OUT12"})
        Me.ComboBoxSyncOut32.Location = New System.Drawing.Point(800, 1)
        Me.ComboBoxSyncOut32.Name = "ComboBoxSyncOut32"
        Me.ComboBoxSyncOut32.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxSyncOut32.TabIndex = 7
        Me.ComboBoxSyncOut32.Visible = False
        '
        'ComboBoxBusyInput32
        '
        Me.ComboBoxBusyInput32.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxBusyInput32.Items.AddRange(New Object() {"OFF", "C-IN1", "C-IN2", "C-IN3", "C-IN4", "C-IN5", "C-IN6", "C-IN7", "C-IN8", "C-IN9", "C-IN10", "C-IN11", "C-IN12"})
        Me.ComboBoxBusyInput32.Location = New System.Drawing.Point(720, 1)
        Me.ComboBoxBusyInput32.Name = "ComboBoxBusyInput32"
        Me.ComboBoxBusyInput32.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxBusyInput32.TabIndex = 6
        Me.ComboBoxBusyInput32.Visible = False
        '
        'ComboBoxSignal32
        '
        Me.ComboBoxSignal32.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSignal32.Items.AddRange(New Object() {"LEVEL", "PULSE"})
        Me.ComboBoxSignal32.Location = New System.Drawing.Point(640, 1)
        Me.ComboBoxSignal32.Name = "ComboBoxSignal32"
        Me.ComboBoxSignal32.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxSignal32.TabIndex = 5
        Me.ComboBoxSignal32.Visible = False
        '
        'ComboBoxTrigger32
        '
        Me.ComboBoxTrigger32.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTrigger32.Items.AddRange(New Object() {"NONE", "VOX", "C-IN1", "C-IN2", "C-IN3", "C-IN4", "C-IN5", "C-IN6", "C-IN7", "C-IN8", "C-IN9", "C-IN10", "C-IN11", "C-IN12"})
        Me.ComboBoxTrigger32.Location = New System.Drawing.Point(288, 1)
        Me.ComboBoxTrigger32.Name = "ComboBoxTrigger32"
        Me.ComboBoxTrigger32.Size = New System.Drawing.Size(80, 22)
        Me.ComboBoxTrigger32.TabIndex = 4
        Me.ComboBoxTrigger32.Visible = False
        '
        'LabelPriority32
        '
        Me.LabelPriority32.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPriority32.ForeColor = System.Drawing.Color.White
        Me.LabelPriority32.Image = CType(resources.GetObject("LabelPriority32.Image"), System.Drawing.Image)
        Me.LabelPriority32.Location = New System.Drawing.Point(224, 3)
        Me.LabelPriority32.Name = "LabelPriority32"
        Me.LabelPriority32.Size = New System.Drawing.Size(59, 19)
        Me.LabelPriority32.TabIndex = 3
        Me.LabelPriority32.Text = "1"
        Me.LabelPriority32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelPriority32.Visible = False
        '
        'ComboBoxInput32
        '
        Me.ComboBoxInput32.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxInput32.Items.AddRange(New Object() {"IN1", "IN2", "IN3", "IN4", "IN5", "IN6", "IN7", "IN8"})
        Me.ComboBoxInput32.Location = New System.Drawing.Point(144, 1)
        Me.ComboBoxInput32.Name = "ComboBoxInput32"
        Me.ComboBoxInput32.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxInput32.TabIndex = 2
        Me.ComboBoxInput32.Visible = False
        '
        'ComboBoxUse32
        '
        Me.ComboBoxUse32.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxUse32.Items.AddRange(New Object() {"NONE", "ROUTE", "BGMEND", "BASE"})
        Me.ComboBoxUse32.Location = New System.Drawing.Point(64, 1)
        Me.ComboBoxUse32.Name = "ComboBoxUse32"
        Me.ComboBoxUse32.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxUse32.TabIndex = 1
        '
        'LabelEventNo32
        '
        Me.LabelEventNo32.BackColor = System.Drawing.Color.Transparent
        Me.LabelEventNo32.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEventNo32.ForeColor = System.Drawing.Color.White
        Me.LabelEventNo32.Location = New System.Drawing.Point(14, 0)
        Me.LabelEventNo32.Name = "LabelEventNo32"
        Me.LabelEventNo32.Size = New System.Drawing.Size(48, 25)
        Me.LabelEventNo32.TabIndex = 0
        Me.LabelEventNo32.Text = "No.32"
        Me.LabelEventNo32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel34
        '
        Me.Panel34.BackgroundImage = CType(resources.GetObject("Panel34.BackgroundImage"), System.Drawing.Image)
        Me.Panel34.Controls.Add(Me.ComboBoxEventSelection313)
        Me.Panel34.Controls.Add(Me.ComboBoxEventSelection312)
        Me.Panel34.Controls.Add(Me.ComboBoxEventSelection311)
        Me.Panel34.Controls.Add(Me.PictureBoxInOut318)
        Me.Panel34.Controls.Add(Me.PictureBoxInOut317)
        Me.Panel34.Controls.Add(Me.PictureBoxInOut316)
        Me.Panel34.Controls.Add(Me.PictureBoxInOut315)
        Me.Panel34.Controls.Add(Me.PictureBoxInOut314)
        Me.Panel34.Controls.Add(Me.PictureBoxInOut313)
        Me.Panel34.Controls.Add(Me.PictureBoxInOut312)
        Me.Panel34.Controls.Add(Me.PictureBoxInOut311)
        Me.Panel34.Controls.Add(Me.ComboBoxEventSelection314)
        Me.Panel34.Controls.Add(Me.ComboBoxSyncOut31)
        Me.Panel34.Controls.Add(Me.ComboBoxBusyInput31)
        Me.Panel34.Controls.Add(Me.ComboBoxSignal31)
        Me.Panel34.Controls.Add(Me.ComboBoxTrigger31)
        Me.Panel34.Controls.Add(Me.LabelPriority31)
        Me.Panel34.Controls.Add(Me.ComboBoxInput31)
        Me.Panel34.Controls.Add(Me.ComboBoxUse31)
        Me.Panel34.Controls.Add(Me.LabelEventNo31)
        Me.Panel34.Location = New System.Drawing.Point(16, 1056)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(960, 25)
        Me.Panel34.TabIndex = 96
        '
        'ComboBoxEventSelection313
        '
        Me.ComboBoxEventSelection313.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection313.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection313.Location = New System.Drawing.Point(800, 1)
        Me.ComboBoxEventSelection313.Name = "ComboBoxEventSelection313"
        Me.ComboBoxEventSelection313.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection313.TabIndex = 121
        Me.ComboBoxEventSelection313.Visible = False
        '
        'ComboBoxEventSelection312
        '
        Me.ComboBoxEventSelection312.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection312.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection312.Location = New System.Drawing.Point(720, 1)
        Me.ComboBoxEventSelection312.Name = "ComboBoxEventSelection312"
        Me.ComboBoxEventSelection312.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection312.TabIndex = 120
        Me.ComboBoxEventSelection312.Visible = False
        '
        'ComboBoxEventSelection311
        '
        Me.ComboBoxEventSelection311.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection311.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection311.Location = New System.Drawing.Point(640, 1)
        Me.ComboBoxEventSelection311.Name = "ComboBoxEventSelection311"
        Me.ComboBoxEventSelection311.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection311.TabIndex = 119
        Me.ComboBoxEventSelection311.Visible = False
        '
        'PictureBoxInOut318
        '
        Me.PictureBoxInOut318.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut318.Location = New System.Drawing.Point(610, 6)
        Me.PictureBoxInOut318.Name = "PictureBoxInOut318"
        Me.PictureBoxInOut318.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut318.TabIndex = 116
        Me.PictureBoxInOut318.TabStop = False
        Me.PictureBoxInOut318.Visible = False
        '
        'PictureBoxInOut317
        '
        Me.PictureBoxInOut317.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut317.Location = New System.Drawing.Point(578, 6)
        Me.PictureBoxInOut317.Name = "PictureBoxInOut317"
        Me.PictureBoxInOut317.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut317.TabIndex = 115
        Me.PictureBoxInOut317.TabStop = False
        Me.PictureBoxInOut317.Visible = False
        '
        'PictureBoxInOut316
        '
        Me.PictureBoxInOut316.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut316.Location = New System.Drawing.Point(546, 6)
        Me.PictureBoxInOut316.Name = "PictureBoxInOut316"
        Me.PictureBoxInOut316.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut316.TabIndex = 114
        Me.PictureBoxInOut316.TabStop = False
        Me.PictureBoxInOut316.Visible = False
        '
        'PictureBoxInOut315
        '
        Me.PictureBoxInOut315.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut315.Location = New System.Drawing.Point(514, 6)
        Me.PictureBoxInOut315.Name = "PictureBoxInOut315"
        Me.PictureBoxInOut315.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut315.TabIndex = 113
        Me.PictureBoxInOut315.TabStop = False
        Me.PictureBoxInOut315.Visible = False
        '
        'PictureBoxInOut314
        '
        Me.PictureBoxInOut314.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut314.Location = New System.Drawing.Point(482, 6)
        Me.PictureBoxInOut314.Name = "PictureBoxInOut314"
        Me.PictureBoxInOut314.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut314.TabIndex = 112
        Me.PictureBoxInOut314.TabStop = False
        Me.PictureBoxInOut314.Visible = False
        '
        'PictureBoxInOut313
        '
        Me.PictureBoxInOut313.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut313.Location = New System.Drawing.Point(450, 6)
        Me.PictureBoxInOut313.Name = "PictureBoxInOut313"
        Me.PictureBoxInOut313.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut313.TabIndex = 111
        Me.PictureBoxInOut313.TabStop = False
        Me.PictureBoxInOut313.Visible = False
        '
        'PictureBoxInOut312
        '
        Me.PictureBoxInOut312.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut312.Location = New System.Drawing.Point(418, 6)
        Me.PictureBoxInOut312.Name = "PictureBoxInOut312"
        Me.PictureBoxInOut312.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut312.TabIndex = 110
        Me.PictureBoxInOut312.TabStop = False
        Me.PictureBoxInOut312.Visible = False
        '
        'PictureBoxInOut311
        '
        Me.PictureBoxInOut311.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut311.Location = New System.Drawing.Point(386, 6)
        Me.PictureBoxInOut311.Name = "PictureBoxInOut311"
        Me.PictureBoxInOut311.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut311.TabIndex = 109
        Me.PictureBoxInOut311.TabStop = False
        Me.PictureBoxInOut311.Visible = False
        '
        'ComboBoxEventSelection314
        '
        Me.ComboBoxEventSelection314.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection314.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection314.Location = New System.Drawing.Point(880, 1)
        Me.ComboBoxEventSelection314.Name = "ComboBoxEventSelection314"
        Me.ComboBoxEventSelection314.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection314.TabIndex = 8
        Me.ComboBoxEventSelection314.Visible = False
        '
        'ComboBoxSyncOut31
        '
        Me.ComboBoxSyncOut31.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSyncOut31.Items.AddRange(New Object() {"C-OUT1", "C-OUT2", "C-OUT3", "C-OUT4", "C-OUT5", "C-OUT6", "C-OUT7", "C-OUT8", "C-OUT9", "C-OUT10", "C-OUT11", "C-OUT12"})
        Me.ComboBoxSyncOut31.Location = New System.Drawing.Point(800, 1)
        Me.ComboBoxSyncOut31.Name = "ComboBoxSyncOut31"
        Me.ComboBoxSyncOut31.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxSyncOut31.TabIndex = 7
        Me.ComboBoxSyncOut31.Visible = False
        '
        'ComboBoxBusyInput31
        '
        Me.ComboBoxBusyInput31.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxBusyInput31.Items.AddRange(New Object() {"OFF", "C-IN1", "C-IN2", "C-IN3", "C-IN4", "C-IN5", "C-IN6", "C-IN7", "C-IN8", "C-IN9", "C-IN10", "C-IN11", "C-IN12"})
        Me.ComboBoxBusyInput31.Location = New System.Drawing.Point(720, 1)
        Me.ComboBoxBusyInput31.Name = "ComboBoxBusyInput31"
        Me.ComboBoxBusyInput31.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxBusyInput31.TabIndex = 6
        Me.ComboBoxBusyInput31.Visible = False
        '
        'ComboBoxSignal31
        '
        Me.ComboBoxSignal31.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSignal31.Items.AddRange(New Object() {"LEVEL", "PULSE"})
        Me.ComboBoxSignal31.Location = New System.Drawing.Point(640, 1)
        Me.ComboBoxSignal31.Name = "ComboBoxSignal31"
        Me.ComboBoxSignal31.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxSignal31.TabIndex = 5
        Me.ComboBoxSignal31.Visible = False
        '
        'ComboBoxTrigger31
        '
        Me.ComboBoxTrigger31.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTrigger31.Items.AddRange(New Object() {"NONE", "VOX", "C-IN1", "C-IN2", "C-IN3", "C-IN4", "C-IN5", "C-IN6", "C-IN7", "C-IN8", "C-IN9", "C-IN10", "C-IN11", "C-IN12"})
        Me.ComboBoxTrigger31.Location = New System.Drawing.Point(288, 1)
        Me.ComboBoxTrigger31.Name = "ComboBoxTrigger31"
        Me.ComboBoxTrigger31.Size = New System.Drawing.Size(80, 22)
        Me.ComboBoxTrigger31.TabIndex = 4
        Me.ComboBoxTrigger31.Visible = False
        '
        'LabelPriority31
        '
        Me.LabelPriority31.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPriority31.ForeColor = System.Drawing.Color.White
        Me.LabelPriority31.Image = CType(resources.GetObject("LabelPriority31.Image"), System.Drawing.Image)
        Me.LabelPriority31.Location = New System.Drawing.Point(224, 3)
        Me.LabelPriority31.Name = "LabelPriority31"
        Me.LabelPriority31.Size = New System.Drawing.Size(59, 19)
        Me.LabelPriority31.TabIndex = 3
        Me.LabelPriority31.Text = "1"
        Me.LabelPriority31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelPriority31.Visible = False
        '
        'ComboBoxInput31
        '
        Me.ComboBoxInput31.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxInput31.Items.AddRange(New Object() {"IN1", "IN2", "IN3", "IN4", "IN5", "IN6", "IN7", "IN8"})
        Me.ComboBoxInput31.Location = New System.Drawing.Point(144, 1)
        Me.ComboBoxInput31.Name = "ComboBoxInput31"
        Me.ComboBoxInput31.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxInput31.TabIndex = 2
        Me.ComboBoxInput31.Visible = False
        '
        'ComboBoxUse31
        '
        Me.ComboBoxUse31.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxUse31.Items.AddRange(New Object() {"NONE", "ROUTE", "BGMEND", "BASE"})
        Me.ComboBoxUse31.Location = New System.Drawing.Point(64, 1)
        Me.ComboBoxUse31.Name = "ComboBoxUse31"
        Me.ComboBoxUse31.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxUse31.TabIndex = 1
        '
        'LabelEventNo31
        '
        Me.LabelEventNo31.BackColor = System.Drawing.Color.Transparent
        Me.LabelEventNo31.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEventNo31.ForeColor = System.Drawing.Color.White
        Me.LabelEventNo31.Location = New System.Drawing.Point(14, 0)
        Me.LabelEventNo31.Name = "LabelEventNo31"
        Me.LabelEventNo31.Size = New System.Drawing.Size(48, 25)
        Me.LabelEventNo31.TabIndex = 0
        Me.LabelEventNo31.Text = "No.31"
        Me.LabelEventNo31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel35
        '
        Me.Panel35.BackgroundImage = CType(resources.GetObject("Panel35.BackgroundImage"), System.Drawing.Image)
        Me.Panel35.Controls.Add(Me.ComboBoxEventSelection303)
        Me.Panel35.Controls.Add(Me.ComboBoxEventSelection302)
        Me.Panel35.Controls.Add(Me.ComboBoxEventSelection301)
        Me.Panel35.Controls.Add(Me.PictureBoxInOut308)
        Me.Panel35.Controls.Add(Me.PictureBoxInOut307)
        Me.Panel35.Controls.Add(Me.PictureBoxInOut306)
        Me.Panel35.Controls.Add(Me.PictureBoxInOut305)
        Me.Panel35.Controls.Add(Me.PictureBoxInOut304)
        Me.Panel35.Controls.Add(Me.PictureBoxInOut303)
        Me.Panel35.Controls.Add(Me.PictureBoxInOut302)
        Me.Panel35.Controls.Add(Me.PictureBoxInOut301)
        Me.Panel35.Controls.Add(Me.ComboBoxEventSelection304)
        Me.Panel35.Controls.Add(Me.ComboBoxSyncOut30)
        Me.Panel35.Controls.Add(Me.ComboBoxBusyInput30)
        Me.Panel35.Controls.Add(Me.ComboBoxSignal30)
        Me.Panel35.Controls.Add(Me.ComboBoxTrigger30)
        Me.Panel35.Controls.Add(Me.LabelPriority30)
        Me.Panel35.Controls.Add(Me.ComboBoxInput30)
        Me.Panel35.Controls.Add(Me.ComboBoxUse30)
        Me.Panel35.Controls.Add(Me.LabelEventNo30)
        Me.Panel35.Location = New System.Drawing.Point(16, 1024)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(960, 25)
        Me.Panel35.TabIndex = 95
        '
        'ComboBoxEventSelection303
        '
        Me.ComboBoxEventSelection303.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection303.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection303.Location = New System.Drawing.Point(800, 1)
        Me.ComboBoxEventSelection303.Name = "ComboBoxEventSelection303"
        Me.ComboBoxEventSelection303.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection303.TabIndex = 121
        Me.ComboBoxEventSelection303.Visible = False
        '
        'ComboBoxEventSelection302
        '
        Me.ComboBoxEventSelection302.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection302.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection302.Location = New System.Drawing.Point(720, 1)
        Me.ComboBoxEventSelection302.Name = "ComboBoxEventSelection302"
        Me.ComboBoxEventSelection302.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection302.TabIndex = 120
        Me.ComboBoxEventSelection302.Visible = False
        '
        'ComboBoxEventSelection301
        '
        Me.ComboBoxEventSelection301.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection301.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection301.Location = New System.Drawing.Point(640, 1)
        Me.ComboBoxEventSelection301.Name = "ComboBoxEventSelection301"
        Me.ComboBoxEventSelection301.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection301.TabIndex = 119
        Me.ComboBoxEventSelection301.Visible = False
        '
        'PictureBoxInOut308
        '
        Me.PictureBoxInOut308.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut308.Location = New System.Drawing.Point(610, 6)
        Me.PictureBoxInOut308.Name = "PictureBoxInOut308"
        Me.PictureBoxInOut308.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut308.TabIndex = 116
        Me.PictureBoxInOut308.TabStop = False
        Me.PictureBoxInOut308.Visible = False
        '
        'PictureBoxInOut307
        '
        Me.PictureBoxInOut307.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut307.Location = New System.Drawing.Point(578, 6)
        Me.PictureBoxInOut307.Name = "PictureBoxInOut307"
        Me.PictureBoxInOut307.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut307.TabIndex = 115
        Me.PictureBoxInOut307.TabStop = False
        Me.PictureBoxInOut307.Visible = False
        '
        'PictureBoxInOut306
        '
        Me.PictureBoxInOut306.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut306.Location = New System.Drawing.Point(546, 6)
        Me.PictureBoxInOut306.Name = "PictureBoxInOut306"
        Me.PictureBoxInOut306.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut306.TabIndex = 114
        Me.PictureBoxInOut306.TabStop = False
        Me.PictureBoxInOut306.Visible = False
        '
        'PictureBoxInOut305
        '
        Me.PictureBoxInOut305.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut305.Location = New System.Drawing.Point(514, 6)
        Me.PictureBoxInOut305.Name = "PictureBoxInOut305"
        Me.PictureBoxInOut305.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut305.TabIndex = 113
        Me.PictureBoxInOut305.TabStop = False
        Me.PictureBoxInOut305.Visible = False
        '
        'PictureBoxInOut304
        '
        Me.PictureBoxInOut304.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut304.Location = New System.Drawing.Point(482, 6)
        Me.PictureBoxInOut304.Name = "PictureBoxInOut304"
        Me.PictureBoxInOut304.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut304.TabIndex = 112
        Me.PictureBoxInOut304.TabStop = False
        Me.PictureBoxInOut304.Visible = False
        '
        'PictureBoxInOut303
        '
        Me.PictureBoxInOut303.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut303.Location = New System.Drawing.Point(450, 6)
        Me.PictureBoxInOut303.Name = "PictureBoxInOut303"
        Me.PictureBoxInOut303.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut303.TabIndex = 111
        Me.PictureBoxInOut303.TabStop = False
        Me.PictureBoxInOut303.Visible = False
        '
        'PictureBoxInOut302
        '
        Me.PictureBoxInOut302.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut302.Location = New System.Drawing.Point(418, 6)
        Me.PictureBoxInOut302.Name = "PictureBoxInOut302"
        Me.PictureBoxInOut302.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut302.TabIndex = 110
        Me.PictureBoxInOut302.TabStop = False
        Me.PictureBoxInOut302.Visible = False
        '
        'PictureBoxInOut301
        '
        Me.PictureBoxInOut301.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut301.Location = New System.Drawing.Point(386, 6)
        Me.PictureBoxInOut301.Name = "PictureBoxInOut301"
        Me.PictureBoxInOut301.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut301.TabIndex = 109
        Me.PictureBoxInOut301.TabStop = False
        Me.PictureBoxInOut301.Visible = False
        '
        'ComboBoxEventSelection304
        '
        Me.ComboBoxEventSelection304.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection304.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection304.Location = New System.Drawing.Point(880, 1)
        Me.ComboBoxEventSelection304.Name = "ComboBoxEventSelection304"
        Me.ComboBoxEventSelection304.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection304.TabIndex = 8
        Me.ComboBoxEventSelection304.Visible = False
        '
        'ComboBoxSyncOut30
        '
        Me.ComboBoxSyncOut30.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSyncOut30.Items.AddRange(New Object() {"C-OUT1", "C-OUT2", "C-OUT3", "C-OUT4", "C-OUT5", "C-OUT6", "C-OUT7", "C-OUT8", "C-OUT9", "C-OUT10", "C-OUT11", "C-OUT12"})
        Me.ComboBoxSyncOut30.Location = New System.Drawing.Point(800, 1)
        Me.ComboBoxSyncOut30.Name = "ComboBoxSyncOut30"
        Me.ComboBoxSyncOut30.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxSyncOut30.TabIndex = 7
        Me.ComboBoxSyncOut30.Visible = False
        '
        'ComboBoxBusyInput30
        '
        Me.ComboBoxBusyInput30.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxBusyInput30.Items.AddRange(New Object() {"OFF", "C-IN1", "C-IN2", "C-IN3", "C-IN4", "C-IN5", "C-IN6", "C-IN7", "C-IN8", "C-IN9", "C-IN10", "C-IN11", "C-IN12"})
        Me.ComboBoxBusyInput30.Location = New System.Drawing.Point(720, 1)
        Me.ComboBoxBusyInput30.Name = "ComboBoxBusyInput30"
        Me.ComboBoxBusyInput30.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxBusyInput30.TabIndex = 6
        Me.ComboBoxBusyInput30.Visible = False
        '
        'ComboBoxSignal30
        '
        Me.ComboBoxSignal30.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSignal30.Items.AddRange(New Object() {"LEVEL", "PULSE"})
        Me.ComboBoxSignal30.Location = New System.Drawing.Point(640, 1)
        Me.ComboBoxSignal30.Name = "ComboBoxSignal30"
        Me.ComboBoxSignal30.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxSignal30.TabIndex = 5
        Me.ComboBoxSignal30.Visible = False
        '
        'ComboBoxTrigger30
        '
        Me.ComboBoxTrigger30.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTrigger30.Items.AddRange(New Object() {"NONE", "VOX", "C-IN1", "C-IN2", "C-IN3", "C-IN4", "C-IN5", "C-IN6", "C-IN7", "C-IN8", "C-IN9", "C-IN10", "C-IN11", "C-IN12"})
        Me.ComboBoxTrigger30.Location = New System.Drawing.Point(288, 1)
        Me.ComboBoxTrigger30.Name = "ComboBoxTrigger30"
        Me.ComboBoxTrigger30.Size = New System.Drawing.Size(80, 22)
        Me.ComboBoxTrigger30.TabIndex = 4
        Me.ComboBoxTrigger30.Visible = False
        '
        'LabelPriority30
        '
        Me.LabelPriority30.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPriority30.ForeColor = System.Drawing.Color.White
        Me.LabelPriority30.Image = CType(resources.GetObject("LabelPriority30.Image"), System.Drawing.Image)
        Me.LabelPriority30.Location = New System.Drawing.Point(224, 3)
        Me.LabelPriority30.Name = "LabelPriority30"
        Me.LabelPriority30.Size = New System.Drawing.Size(59, 19)
        Me.LabelPriority30.TabIndex = 3
        Me.LabelPriority30.Text = "1"
        Me.LabelPriority30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelPriority30.Visible = False
        '
        'ComboBoxInput30
        '
        Me.ComboBoxInput30.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxInput30.Items.AddRange(New Object() {"IN1", "IN2", "IN3", "IN4", "IN5", "IN6", "IN7", "IN8"})
        Me.ComboBoxInput30.Location = New System.Drawing.Point(144, 1)
        Me.ComboBoxInput30.Name = "ComboBoxInput30"
        Me.ComboBoxInput30.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxInput30.TabIndex = 2
        Me.ComboBoxInput30.Visible = False
        '
        'ComboBoxUse30
        '
        Me.ComboBoxUse30.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxUse30.Items.AddRange(New Object() {"NONE", "ROUTE", "BGMEND", "BASE"})
        Me.ComboBoxUse30.Location = New System.Drawing.Point(64, 1)
        Me.ComboBoxUse30.Name = "ComboBoxUse30"
        Me.ComboBoxUse30.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxUse30.TabIndex = 1
        '
        'LabelEventNo30
        '
        Me.LabelEventNo30.BackColor = System.Drawing.Color.Transparent
        Me.LabelEventNo30.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEventNo30.ForeColor = System.Drawing.Color.White
        Me.LabelEventNo30.Location = New System.Drawing.Point(14, 0)
        Me.LabelEventNo30.Name = "LabelEventNo30"
        Me.LabelEventNo30.Size = New System.Drawing.Size(48, 25)
        Me.LabelEventNo30.TabIndex = 0
        Me.LabelEventNo30.Text = "No.30"
        Me.LabelEventNo30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel36
        '
        Me.Panel36.BackgroundImage = CType(resources.GetObject("Panel36.BackgroundImage"), System.Drawing.Image)
        Me.Panel36.Controls.Add(Me.ComboBoxEventSelection293)
        Me.Panel36.Controls.Add(Me.ComboBoxEventSelection292)
        Me.Panel36.Controls.Add(Me.ComboBoxEventSelection291)
        Me.Panel36.Controls.Add(Me.PictureBoxInOut298)
        Me.Panel36.Controls.Add(Me.PictureBoxInOut297)
        Me.Panel36.Controls.Add(Me.PictureBoxInOut296)
        Me.Panel36.Controls.Add(Me.PictureBoxInOut295)
        Me.Panel36.Controls.Add(Me.PictureBoxInOut294)
        Me.Panel36.Controls.Add(Me.PictureBoxInOut293)
        Me.Panel36.Controls.Add(Me.PictureBoxInOut292)
        Me.Panel36.Controls.Add(Me.PictureBoxInOut291)
        Me.Panel36.Controls.Add(Me.ComboBoxEventSelection294)
        Me.Panel36.Controls.Add(Me.ComboBoxSyncOut29)
        Me.Panel36.Controls.Add(Me.ComboBoxBusyInput29)
        Me.Panel36.Controls.Add(Me.ComboBoxSignal29)
        Me.Panel36.Controls.Add(Me.ComboBoxTrigger29)
        Me.Panel36.Controls.Add(Me.LabelPriority29)
        Me.Panel36.Controls.Add(Me.ComboBoxInput29)
        Me.Panel36.Controls.Add(Me.ComboBoxUse29)
        Me.Panel36.Controls.Add(Me.LabelEventNo29)
        Me.Panel36.Location = New System.Drawing.Point(16, 992)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(960, 25)
        Me.Panel36.TabIndex = 94
        '
        'ComboBoxEventSelection293
        '
        Me.ComboBoxEventSelection293.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection293.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection293.Location = New System.Drawing.Point(800, 1)
        Me.ComboBoxEventSelection293.Name = "ComboBoxEventSelection293"
        Me.ComboBoxEventSelection293.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection293.TabIndex = 121
        Me.ComboBoxEventSelection293.Visible = False
        '
        'ComboBoxEventSelection292
        '
        Me.ComboBoxEventSelection292.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection292.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection292.Location = New System.Drawing.Point(720, 1)
        Me.ComboBoxEventSelection292.Name = "ComboBoxEventSelection292"
        Me.ComboBoxEventSelection292.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection292.TabIndex = 120
        Me.ComboBoxEventSelection292.Visible = False
        '
        'ComboBoxEventSelection291
        '
        Me.ComboBoxEventSelection291.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection291.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection291.Location = New System.Drawing.Point(640, 1)
        Me.ComboBoxEventSelection291.Name = "ComboBoxEventSelection291"
        Me.ComboBoxEventSelection291.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection291.TabIndex = 119
        Me.ComboBoxEventSelection291.Visible = False
        '
        'PictureBoxInOut298
        '
        Me.PictureBoxInOut298.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut298.Location = New System.Drawing.Point(610, 6)
        Me.PictureBoxInOut298.Name = "PictureBoxInOut298"
        Me.PictureBoxInOut298.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut298.TabIndex = 116
        Me.PictureBoxInOut298.TabStop = False
        Me.PictureBoxInOut298.Visible = False
        '
        'PictureBoxInOut297
        '
        Me.PictureBoxInOut297.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut297.Location = New System.Drawing.Point(578, 6)
        Me.PictureBoxInOut297.Name = "PictureBoxInOut297"
        Me.PictureBoxInOut297.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut297.TabIndex = 115
        Me.PictureBoxInOut297.TabStop = False
        Me.PictureBoxInOut297.Visible = False
        '
        'PictureBoxInOut296
        '
        Me.PictureBoxInOut296.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut296.Location = New System.Drawing.Point(546, 6)
        Me.PictureBoxInOut296.Name = "PictureBoxInOut296"
        Me.PictureBoxInOut296.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut296.TabIndex = 114
        Me.PictureBoxInOut296.TabStop = False
        Me.PictureBoxInOut296.Visible = False
        '
        'PictureBoxInOut295
        '
        Me.PictureBoxInOut295.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut295.Location = New System.Drawing.Point(514, 6)
        Me.PictureBoxInOut295.Name = "PictureBoxInOut295"
        Me.PictureBoxInOut295.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut295.TabIndex = 113
        Me.PictureBoxInOut295.TabStop = False
        Me.PictureBoxInOut295.Visible = False
        '
        'PictureBoxInOut294
        '
        Me.PictureBoxInOut294.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut294.Location = New System.Drawing.Point(482, 6)
        Me.PictureBoxInOut294.Name = "PictureBoxInOut294"
        Me.PictureBoxInOut294.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut294.TabIndex = 112
        Me.PictureBoxInOut294.TabStop = False
        Me.PictureBoxInOut294.Visible = False
        '
        'PictureBoxInOut293
        '
        Me.PictureBoxInOut293.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut293.Location = New System.Drawing.Point(450, 6)
        Me.PictureBoxInOut293.Name = "PictureBoxInOut293"
        Me.PictureBoxInOut293.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut293.TabIndex = 111
        Me.PictureBoxInOut293.TabStop = False
        Me.PictureBoxInOut293.Visible = False
        '
        'PictureBoxInOut292
        '
        Me.PictureBoxInOut292.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut292.Location = New System.Drawing.Point(418, 6)
        Me.PictureBoxInOut292.Name = "PictureBoxInOut292"
        Me.PictureBoxInOut292.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut292.TabIndex = 110
        Me.PictureBoxInOut292.TabStop = False
        Me.PictureBoxInOut292.Visible = False
        '
        'PictureBoxInOut291
        '
        Me.PictureBoxInOut291.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut291.Location = New System.Drawing.Point(386, 6)
        Me.PictureBoxInOut291.Name = "PictureBoxInOut291"
        Me.PictureBoxInOut291.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut291.TabIndex = 109
        Me.PictureBoxInOut291.TabStop = False
        Me.PictureBoxInOut291.Visible = False
        '
        'ComboBoxEventSelection294
        '
        Me.ComboBoxEventSelection294.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection294.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection294.Location = New System.Drawing.Point(880, 1)
        Me.ComboBoxEventSelection294.Name = "ComboBoxEventSelection294"
        Me.ComboBoxEventSelection294.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection294.TabIndex = 8
        Me.ComboBoxEventSelection294.Visible = False
        '
        'ComboBoxSyncOut29
        '
        Me.ComboBoxSyncOut29.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSyncOut29.Items.AddRange(New Object() {"C-OUT1", "C-OUT2", "C-OUT3", "C-OUT4", "C-OUT5", "C-OUT6", "C-OUT7", "C-OUT8", "C-OUT9", "C-OUT10", "C-OUT11", "C-OUT12"})
        Me.ComboBoxSyncOut29.Location = New System.Drawing.Point(800, 1)
        Me.ComboBoxSyncOut29.Name = "ComboBoxSyncOut29"
        Me.ComboBoxSyncOut29.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxSyncOut29.TabIndex = 7
        Me.ComboBoxSyncOut29.Visible = False
        '
        'ComboBoxBusyInput29
        '
        Me.ComboBoxBusyInput29.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxBusyInput29.Items.AddRange(New Object() {"OFF", "C-IN1", "C-IN2", "C-IN3", "C-IN4", "C-IN5", "C-IN6", "C-IN7", "C-IN8", "C-IN9", "C-IN10", "C-IN11", "C-IN12"})
        Me.ComboBoxBusyInput29.Location = New System.Drawing.Point(720, 1)
        Me.ComboBoxBusyInput29.Name = "ComboBoxBusyInput29"
        Me.ComboBoxBusyInput29.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxBusyInput29.TabIndex = 6
    End Sub

#End Region

End Class
