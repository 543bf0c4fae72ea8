Partial Public Class FormEvent
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormEvent))
        Me.Panel18.Controls.Add(Me.PictureBoxInOut156)
        Me.Panel18.Controls.Add(Me.PictureBoxInOut155)
        Me.Panel18.Controls.Add(Me.PictureBoxInOut154)
        Me.Panel18.Controls.Add(Me.PictureBoxInOut153)
        Me.Panel18.Controls.Add(Me.PictureBoxInOut152)
        Me.Panel18.Controls.Add(Me.PictureBoxInOut151)
        Me.Panel18.Controls.Add(Me.ComboBoxEventSelection154)
        Me.Panel18.Controls.Add(Me.ComboBoxSyncOut15)
        Me.Panel18.Controls.Add(Me.ComboBoxBusyInput15)
        Me.Panel18.Controls.Add(Me.ComboBoxSignal15)
        Me.Panel18.Controls.Add(Me.ComboBoxTrigger15)
        Me.Panel18.Controls.Add(Me.LabelPriority15)
        Me.Panel18.Controls.Add(Me.ComboBoxInput15)
        Me.Panel18.Controls.Add(Me.ComboBoxUse15)
        Me.Panel18.Controls.Add(Me.LabelEventNo15)
        Me.Panel18.Location = New System.Drawing.Point(16, 544)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(960, 25)
        Me.Panel18.TabIndex = 80
        '
        'ComboBoxEventSelection153
        '
        Me.ComboBoxEventSelection153.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection153.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection153.Location = New System.Drawing.Point(800, 1)
        Me.ComboBoxEventSelection153.Name = "ComboBoxEventSelection153"
        Me.ComboBoxEventSelection153.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection153.TabIndex = 121
        Me.ComboBoxEventSelection153.Visible = False
        '
        'ComboBoxEventSelection152
        '
        Me.ComboBoxEventSelection152.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection152.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEventSelection152.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection152.Location = New System.Drawing.Point(720, 1)
        Me.ComboBoxEventSelection152.Name = "ComboBoxEventSelection152"
        Me.ComboBoxEventSelection152.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection152.TabIndex = 120
        Me.ComboBoxEventSelection152.Visible = False
        '
        'ComboBoxEventSelection151
        '
        Me.ComboBoxEventSelection151.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection151.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEventSelection151.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection151.Location = New System.Drawing.Point(640, 1)
        Me.ComboBoxEventSelection151.Name = "ComboBoxEventSelection151"
        Me.ComboBoxEventSelection151.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection151.TabIndex = 119
        Me.ComboBoxEventSelection151.Visible = False
        '
        'PictureBoxInOut158
        '
        Me.PictureBoxInOut158.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut158.Location = New System.Drawing.Point(610, 6)
        Me.PictureBoxInOut158.Name = "PictureBoxInOut158"
        Me.PictureBoxInOut158.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut158.TabIndex = 116
        Me.PictureBoxInOut158.TabStop = False
        Me.PictureBoxInOut158.Visible = False
        '
        'PictureBoxInOut157
        '
        Me.PictureBoxInOut157.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut157.Location = New System.Drawing.Point(578, 6)
        Me.PictureBoxInOut157.Name = "PictureBoxInOut157"
        Me.PictureBoxInOut157.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut157.TabIndex = 115
        Me.PictureBoxInOut157.TabStop = False
        Me.PictureBoxInOut157.Visible = False
        '
        'PictureBoxInOut156
        '
        Me.PictureBoxInOut156.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut156.Location = New System.Drawing.Point(546, 6)
        Me.PictureBoxInOut156.Name = "PictureBoxInOut156"
        Me.PictureBoxInOut156.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut156.TabIndex = 114
        Me.PictureBoxInOut156.TabStop = False
        Me.PictureBoxInOut156.Visible = False
        '
        'PictureBoxInOut155
        '
        Me.PictureBoxInOut155.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut155.Location = New System.Drawing.Point(514, 6)
        Me.PictureBoxInOut155.Name = "PictureBoxInOut155"
        Me.PictureBoxInOut155.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut155.TabIndex = 113
        Me.PictureBoxInOut155.TabStop = False
        Me.PictureBoxInOut155.Visible = False
        '
        'PictureBoxInOut154
        '
        Me.PictureBoxInOut154.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut154.Location = New System.Drawing.Point(482, 6)
        Me.PictureBoxInOut154.Name = "PictureBoxInOut154"
        Me.PictureBoxInOut154.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut154.TabIndex = 112
        Me.PictureBoxInOut154.TabStop = False
        Me.PictureBoxInOut154.Visible = False
        '
        'PictureBoxInOut153
        '
        Me.PictureBoxInOut153.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut153.Location = New System.Drawing.Point(450, 6)
        Me.PictureBoxInOut153.Name = "PictureBoxInOut153"
        Me.PictureBoxInOut153.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut153.TabIndex = 111
        Me.PictureBoxInOut153.TabStop = False
        Me.PictureBoxInOut153.Visible = False
        '
        'PictureBoxInOut152
        '
        Me.PictureBoxInOut152.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut152.Location = New System.Drawing.Point(418, 6)
        Me.PictureBoxInOut152.Name = "PictureBoxInOut152"
        Me.PictureBoxInOut152.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut152.TabIndex = 110
        Me.PictureBoxInOut152.TabStop = False
        Me.PictureBoxInOut152.Visible = False
        '
        'PictureBoxInOut151
        '
        Me.PictureBoxInOut151.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut151.Location = New System.Drawing.Point(386, 6)
        Me.PictureBoxInOut151.Name = "PictureBoxInOut151"
        Me.PictureBoxInOut151.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut151.TabIndex = 109
        Me.PictureBoxInOut151.TabStop = False
        Me.PictureBoxInOut151.Visible = False
        '
        'ComboBoxEventSelection154
        '
        Me.ComboBoxEventSelection154.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection154.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection154.Location = New System.Drawing.Point(880, 1)
        Me.ComboBoxEventSelection154.Name = "ComboBoxEventSelection154"
        Me.ComboBoxEventSelection154.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection154.TabIndex = 8
        Me.ComboBoxEventSelection154.Visible = False
        '
        'ComboBoxSyncOut15
        '
        Me.ComboBoxSyncOut15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSyncOut15.Items.AddRange(New Object() {"C-OUT1", "C-OUT2", "C-OUT3", "C-OUT4", "C-OUT5", "C-OUT6", "C-OUT7", "C-OUT8", "C-OUT9", "C-OUT10", "C-OUT11", "C-OUT12"})
        Me.ComboBoxSyncOut15.Location = New System.Drawing.Point(800, 1)
        Me.ComboBoxSyncOut15.Name = "ComboBoxSyncOut15"
        Me.ComboBoxSyncOut15.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxSyncOut15.TabIndex = 7
        Me.ComboBoxSyncOut15.Visible = False
        '
        'ComboBoxBusyInput15
        '
        Me.ComboBoxBusyInput15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxBusyInput15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxBusyInput15.Items.AddRange(New Object() {"OFF", "C-IN1", "C-IN2", "C-IN3", "C-IN4", "C-IN5", "C-IN6", "C-IN7", "C-IN8", "C-IN9", "C-IN10", "C-IN11", "C-IN12"})
        Me.ComboBoxBusyInput15.Location = New System.Drawing.Point(720, 1)
        Me.ComboBoxBusyInput15.Name = "ComboBoxBusyInput15"
        Me.ComboBoxBusyInput15.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxBusyInput15.TabIndex = 6
        Me.ComboBoxBusyInput15.Visible = False
        '
        'ComboBoxSignal15
        '
        Me.ComboBoxSignal15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSignal15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxSignal15.Items.AddRange(New Object() {"LEVEL", "PULSE"})
        Me.ComboBoxSignal15.Location = New System.Drawing.Point(640, 1)
        Me.ComboBoxSignal15.Name = "ComboBoxSignal15"
        Me.ComboBoxSignal15.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxSignal15.TabIndex = 5
        Me.ComboBoxSignal15.Visible = False
        '
        'ComboBoxTrigger15
        '
        Me.ComboBoxTrigger15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTrigger15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxTrigger15.Items.AddRange(New Object() {"NONE", "VOX", "C-IN1", "C-IN2", "C-IN3", "C-IN4", "C-IN5", "C-IN6", "C-IN7", "C-IN8", "C-IN9", "C-IN10", "C-IN11", "C-IN12"})
        Me.ComboBoxTrigger15.Location = New System.Drawing.Point(288, 1)
        Me.ComboBoxTrigger15.Name = "ComboBoxTrigger15"
        Me.ComboBoxTrigger15.Size = New System.Drawing.Size(80, 22)
        Me.ComboBoxTrigger15.TabIndex = 4
        Me.ComboBoxTrigger15.Visible = False
        '
        'LabelPriority15
        '
        Me.LabelPriority15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPriority15.ForeColor = System.Drawing.Color.White
        Me.LabelPriority15.Image = CType(resources.GetObject("LabelPriority15.Image"), System.Drawing.Image)
        Me.LabelPriority15.Location = New System.Drawing.Point(224, 3)
        Me.LabelPriority15.Name = "LabelPriority15"
        Me.LabelPriority15.Size = New System.Drawing.Size(59, 19)
        Me.LabelPriority15.TabIndex = 3
        Me.LabelPriority15.Text = "1"
        Me.LabelPriority15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelPriority15.Visible = False
        '
        'ComboBoxInput15
        '
        Me.ComboBoxInput15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxInput15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxInput15.Items.AddRange(New Object() {"IN1", "IN2", "IN3", "IN4", "IN5", "IN6", "IN7", "IN8"})
        Me.ComboBoxInput15.Location = New System.Drawing.Point(144, 1)
        Me.ComboBoxInput15.Name = "ComboBoxInput15"
        Me.ComboBoxInput15.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxInput15.TabIndex = 2
        Me.ComboBoxInput15.Visible = False
        '
        'ComboBoxUse15
        '
        Me.ComboBoxUse15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxUse15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxUse15.Items.AddRange(New Object() {"NONE", "ROUTE", "BGMEND", "BASE"})
        Me.ComboBoxUse15.Location = New System.Drawing.Point(64, 1)
        Me.ComboBoxUse15.Name = "ComboBoxUse15"
        Me.ComboBoxUse15.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxUse15.TabIndex = 1
        '
        'LabelEventNo15
        '
        Me.LabelEventNo15.BackColor = System.Drawing.Color.Transparent
        Me.LabelEventNo15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEventNo15.ForeColor = System.Drawing.Color.White
        Me.LabelEventNo15.Location = New System.Drawing.Point(14, 0)
        Me.LabelEventNo15.Name = "LabelEventNo15"
        Me.LabelEventNo15.Size = New System.Drawing.Size(48, 25)
        Me.LabelEventNo15.TabIndex = 0
        Me.LabelEventNo15.Text = "No.15"
        Me.LabelEventNo15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel19
        '
        Me.Panel19.BackgroundImage = CType(resources.GetObject("Panel19.BackgroundImage"), System.Drawing.Image)
        Me.Panel19.Controls.Add(Me.ComboBoxEventSelection143)
        Me.Panel19.Controls.Add(Me.ComboBoxEventSelection142)
        Me.Panel19.Controls.Add(Me.ComboBoxEventSelection141)
        Me.Panel19.Controls.Add(Me.PictureBoxInOut148)
        Me.Panel19.Controls.Add(Me.PictureBoxInOut147)
        Me.Panel19.Controls.Add(Me.PictureBoxInOut146)
        Me.Panel19.Controls.Add(Me.PictureBoxInOut145)
        Me.Panel19.Controls.Add(Me.PictureBoxInOut144)
        Me.Panel19.Controls.Add(Me.PictureBoxInOut143)
        Me.Panel19.Controls.Add(Me.PictureBoxInOut142)
        Me.Panel19.Controls.Add(Me.PictureBoxInOut141)
        Me.Panel19.Controls.Add(Me.ComboBoxEventSelection144)
        Me.Panel19.Controls.Add(Me.ComboBoxSyncOut14)
        Me.Panel19.Controls.Add(Me.ComboBoxBusyInput14)
        Me.Panel19.Controls.Add(Me.ComboBoxSignal14)
        Me.Panel19.Controls.Add(Me.ComboBoxTrigger14)
        Me.Panel19.Controls.Add(Me.LabelPriority14)
        Me.Panel19.Controls.Add(Me.ComboBoxInput14)
        Me.Panel19.Controls.Add(Me.ComboBoxUse14)
        Me.Panel19.Controls.Add(Me.LabelEventNo14)
        Me.Panel19.Location = New System.Drawing.Point(16, 512)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(960, 25)
        Me.Panel19.TabIndex = 79
        '
        'ComboBoxEventSelection143
        '
        Me.ComboBoxEventSelection143.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection143.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection143.Location = New System.Drawing.Point(800, 1)
        Me.ComboBoxEventSelection143.Name = "ComboBoxEventSelection143"
        Me.ComboBoxEventSelection143.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection143.TabIndex = 121
        Me.ComboBoxEventSelection143.Visible = False
        '
        'ComboBoxEventSelection142
        '
        Me.ComboBoxEventSelection142.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection142.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEventSelection142.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection142.Location = New System.Drawing.Point(720, 1)
        Me.ComboBoxEventSelection142.Name = "ComboBoxEventSelection142"
        Me.ComboBoxEventSelection142.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection142.TabIndex = 120
        Me.ComboBoxEventSelection142.Visible = False
        '
        'ComboBoxEventSelection141
        '
        Me.ComboBoxEventSelection141.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection141.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEventSelection141.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection141.Location = New System.Drawing.Point(640, 1)
        Me.ComboBoxEventSelection141.Name = "ComboBoxEventSelection141"
        Me.ComboBoxEventSelection141.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection141.TabIndex = 119
        Me.ComboBoxEventSelection141.Visible = False
        '
        'PictureBoxInOut148
        '
        Me.PictureBoxInOut148.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut148.Location = New System.Drawing.Point(610, 6)
        Me.PictureBoxInOut148.Name = "PictureBoxInOut148"
        Me.PictureBoxInOut148.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut148.TabIndex = 116
        Me.PictureBoxInOut148.TabStop = False
        Me.PictureBoxInOut148.Visible = False
        '
        'PictureBoxInOut147
        '
        Me.PictureBoxInOut147.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut147.Location = New System.Drawing.Point(578, 6)
        Me.PictureBoxInOut147.Name = "PictureBoxInOut147"
        Me.PictureBoxInOut147.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut147.TabIndex = 115
        Me.PictureBoxInOut147.TabStop = False
        Me.PictureBoxInOut147.Visible = False
        '
        'PictureBoxInOut146
        '
        Me.PictureBoxInOut146.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut146.Location = New System.Drawing.Point(546, 6)
        Me.PictureBoxInOut146.Name = "PictureBoxInOut146"
        Me.PictureBoxInOut146.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut146.TabIndex = 114
        Me.PictureBoxInOut146.TabStop = False
        Me.PictureBoxInOut146.Visible = False
        '
        'PictureBoxInOut145
        '
        Me.PictureBoxInOut145.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut145.Location = New System.Drawing.Point(514, 6)
        Me.PictureBoxInOut145.Name = "PictureBoxInOut145"
        Me.PictureBoxInOut145.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut145.TabIndex = 113
        Me.PictureBoxInOut145.TabStop = False
        Me.PictureBoxInOut145.Visible = False
        '
        'PictureBoxInOut144
        '
        Me.PictureBoxInOut144.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut144.Location = New System.Drawing.Point(482, 6)
        Me.PictureBoxInOut144.Name = "PictureBoxInOut144"
        Me.PictureBoxInOut144.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut144.TabIndex = 112
        Me.PictureBoxInOut144.TabStop = False
        Me.PictureBoxInOut144.Visible = False
        '
        'PictureBoxInOut143
        '
        Me.PictureBoxInOut143.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut143.Location = New System.Drawing.Point(450, 6)
        Me.PictureBoxInOut143.Name = "PictureBoxInOut143"
        Me.PictureBoxInOut143.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut143.TabIndex = 111
        Me.PictureBoxInOut143.TabStop = False
        Me.PictureBoxInOut143.Visible = False
        '
        'PictureBoxInOut142
        '
        Me.PictureBoxInOut142.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut142.Location = New System.Drawing.Point(418, 6)
        Me.PictureBoxInOut142.Name = "PictureBoxInOut142"
        Me.PictureBoxInOut142.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut142.TabIndex = 110
        Me.PictureBoxInOut142.TabStop = False
        Me.PictureBoxInOut142.Visible = False
        '
        'PictureBoxInOut141
        '
        Me.PictureBoxInOut141.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut141.Location = New System.Drawing.Point(386, 6)
        Me.PictureBoxInOut141.Name = "PictureBoxInOut141"
        Me.PictureBoxInOut141.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut141.TabIndex = 109
        Me.PictureBoxInOut141.TabStop = False
        Me.PictureBoxInOut141.Visible = False
        '
        'ComboBoxEventSelection144
        '
        Me.ComboBoxEventSelection144.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection144.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection144.Location = New System.Drawing.Point(880, 1)
        Me.ComboBoxEventSelection144.Name = "ComboBoxEventSelection144"
        Me.ComboBoxEventSelection144.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection144.TabIndex = 8
        Me.ComboBoxEventSelection144.Visible = False
        '
        'ComboBoxSyncOut14
        '
        Me.ComboBoxSyncOut14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSyncOut14.Items.AddRange(New Object() {"C-OUT1", "C-OUT2", "C-OUT3", "C-OUT4", "C-OUT5", "C-OUT6", "C-OUT7", "C-OUT8", "C-OUT9", "C-OUT10", "C-OUT11", "C-OUT12"})
        Me.ComboBoxSyncOut14.Location = New System.Drawing.Point(800, 1)
        Me.ComboBoxSyncOut14.Name = "ComboBoxSyncOut14"
        Me.ComboBoxSyncOut14.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxSyncOut14.TabIndex = 7
        Me.ComboBoxSyncOut14.Visible = False
        '
        'ComboBoxBusyInput14
        '
        Me.ComboBoxBusyInput14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxBusyInput14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxBusyInput14.Items.AddRange(New Object() {"OFF", "C-IN1", "C-IN2", "C-IN3", "C-IN4", "C-IN5", "C-IN6", "C-IN7", "C-IN8", "C-IN9", "C-IN10", "C-IN11", "C-IN12"})
        Me.ComboBoxBusyInput14.Location = New System.Drawing.Point(720, 1)
        Me.ComboBoxBusyInput14.Name = "ComboBoxBusyInput14"
        Me.ComboBoxBusyInput14.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxBusyInput14.TabIndex = 6
        Me.ComboBoxBusyInput14.Visible = False
        '
        'ComboBoxSignal14
        '
        Me.ComboBoxSignal14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSignal14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxSignal14.Items.AddRange(New Object() {"LEVEL", "PULSE"})
        Me.ComboBoxSignal14.Location = New System.Drawing.Point(640, 1)
        Me.ComboBoxSignal14.Name = "ComboBoxSignal14"
        Me.ComboBoxSignal14.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxSignal14.TabIndex = 5
        Me.ComboBoxSignal14.Visible = False
        '
        'ComboBoxTrigger14
        '
        Me.ComboBoxTrigger14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTrigger14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxTrigger14.Items.AddRange(New Object() {"NONE", "VOX", "C-IN1", "C-IN2", "C-IN3", "C-IN4", "C-IN5", "C-IN6", "C-IN7", "C-IN8", "C-IN9", "C-IN10", "C-IN11", "C-IN12"})
        Me.ComboBoxTrigger14.Location = New System.Drawing.Point(288, 1)
        Me.ComboBoxTrigger14.Name = "ComboBoxTrigger14"
        Me.ComboBoxTrigger14.Size = New System.Drawing.Size(80, 22)
        Me.ComboBoxTrigger14.TabIndex = 4
        Me.ComboBoxTrigger14.Visible = False
        '
        'LabelPriority14
        '
        Me.LabelPriority14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPriority14.ForeColor = System.Drawing.Color.White
        Me.LabelPriority14.Image = CType(resources.GetObject("LabelPriority14.Image"), System.Drawing.Image)
        Me.LabelPriority14.Location = New System.Drawing.Point(224, 3)
        Me.LabelPriority14.Name = "LabelPriority14"
        Me.LabelPriority14.Size = New System.Drawing.Size(59, 19)
        Me.LabelPriority14.TabIndex = 3
        Me.LabelPriority14.Text = "1"
        Me.LabelPriority14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelPriority14.Visible = False
        '
        'ComboBoxInput14
        '
        Me.ComboBoxInput14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxInput14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxInput14.Items.AddRange(New Object() {"IN1", "IN2", "IN3", "IN4", "IN5", "IN6", "IN7", "IN8"})
        Me.ComboBoxInput14.Location = New System.Drawing.Point(144, 1)
        Me.ComboBoxInput14.Name = "ComboBoxInput14"
        Me.ComboBoxInput14.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxInput14.TabIndex = 2
        Me.ComboBoxInput14.Visible = False
        '
        'ComboBoxUse14
        '
        Me.ComboBoxUse14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxUse14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxUse14.Items.AddRange(New Object() {"NONE", "ROUTE", "BGMEND", "BASE"})
        Me.ComboBoxUse14.Location = New System.Drawing.Point(64, 1)
        Me.ComboBoxUse14.Name = "ComboBoxUse14"
        Me.ComboBoxUse14.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxUse14.TabIndex = 1
        '
        'LabelEventNo14
        '
        Me.LabelEventNo14.BackColor = System.Drawing.Color.Transparent
        Me.LabelEventNo14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEventNo14.ForeColor = System.Drawing.Color.White
        Me.LabelEventNo14.Location = New System.Drawing.Point(14, 0)
        Me.LabelEventNo14.Name = "LabelEventNo14"
        Me.LabelEventNo14.Size = New System.Drawing.Size(48, 25)
        Me.LabelEventNo14.TabIndex = 0
        Me.LabelEventNo14.Text = "No.14"
        Me.LabelEventNo14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel20
        '
        Me.Panel20.BackgroundImage = CType(resources.GetObject("Panel20.BackgroundImage"), System.Drawing.Image)
        Me.Panel20.Controls.Add(Me.ComboBoxEventSelection133)
        Me.Panel20.Controls.Add(Me.ComboBoxEventSelection132)
        Me.Panel20.Controls.Add(Me.ComboBoxEventSelection131)
        Me.Panel20.Controls.Add(Me.PictureBoxInOut138)
        Me.Panel20.Controls.Add(Me.PictureBoxInOut137)
        Me.Panel20.Controls.Add(Me.PictureBoxInOut136)
        Me.Panel20.Controls.Add(Me.PictureBoxInOut135)
        Me.Panel20.Controls.Add(Me.PictureBoxInOut134)
        Me.Panel20.Controls.Add(Me.PictureBoxInOut133)
        Me.Panel20.Controls.Add(Me.PictureBoxInOut132)
        Me.Panel20.Controls.Add(Me.PictureBoxInOut131)
        Me.Panel20.Controls.Add(Me.ComboBoxEventSelection134)
        Me.Panel20.Controls.Add(Me.ComboBoxSyncOut13)
        Me.Panel20.Controls.Add(Me.ComboBoxBusyInput13)
        Me.Panel20.Controls.Add(Me.ComboBoxSignal13)
        Me.Panel20.Controls.Add(Me.ComboBoxTrigger13)
        Me.Panel20.Controls.Add(Me.LabelPriority13)
        Me.Panel20.Controls.Add(Me.ComboBoxInput13)
        Me.Panel20.Controls.Add(Me.ComboBoxUse13)
        Me.Panel20.Controls.Add(Me.LabelEventNo13)
        Me.Panel20.Location = New System.Drawing.Point(16, 480)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(960, 25)
        Me.Panel20.TabIndex = 78
        '
        'ComboBoxEventSelection133
        '
        Me.ComboBoxEventSelection133.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection133.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection133.Location = New System.Drawing.Point(800, 1)
        Me.ComboBoxEventSelection133.Name = "ComboBoxEventSelection133"
        Me.ComboBoxEventSelection133.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection133.TabIndex = 121
        Me.ComboBoxEventSelection133.Visible = False
        '
        'ComboBoxEventSelection132
        '
        Me.ComboBoxEventSelection132.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection132.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEventSelection132.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection132.Location = New System.Drawing.Point(720, 1)
        Me.ComboBoxEventSelection132.Name = "ComboBoxEventSelection132"
        Me.ComboBoxEventSelection132.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection132.TabIndex = 120
        Me.ComboBoxEventSelection132.Visible = False
        '
        'ComboBoxEventSelection131
        '
        Me.ComboBoxEventSelection131.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection131.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEventSelection131.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection131.Location = New System.Drawing.Point(640, 1)
        Me.ComboBoxEventSelection131.Name = "ComboBoxEventSelection131"
        Me.ComboBoxEventSelection131.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection131.TabIndex = 119
        Me.ComboBoxEventSelection131.Visible = False
        '
        'PictureBoxInOut138
        '
        Me.PictureBoxInOut138.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut138.Location = New System.Drawing.Point(610, 6)
        Me.PictureBoxInOut138.Name = "PictureBoxInOut138"
        Me.PictureBoxInOut138.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut138.TabIndex = 116
        Me.PictureBoxInOut138.TabStop = False
        Me.PictureBoxInOut138.Visible = False
        '
        'PictureBoxInOut137
        '
        Me.PictureBoxInOut137.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut137.Location = New System.Drawing.Point(578, 6)
        Me.PictureBoxInOut137.Name = "PictureBoxInOut137"
        Me.PictureBoxInOut137.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut137.TabIndex = 115
        Me.PictureBoxInOut137.TabStop = False
        Me.PictureBoxInOut137.Visible = False
        '
        'PictureBoxInOut136
        '
        Me.PictureBoxInOut136.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut136.Location = New System.Drawing.Point(546, 6)
        Me.PictureBoxInOut136.Name = "PictureBoxInOut136"
        Me.PictureBoxInOut136.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut136.TabIndex = 114
        Me.PictureBoxInOut136.TabStop = False
        Me.PictureBoxInOut136.Visible = False
        '
        'PictureBoxInOut135
        '
        Me.PictureBoxInOut135.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut135.Location = New System.Drawing.Point(514, 6)
        Me.PictureBoxInOut135.Name = "PictureBoxInOut135"
        Me.PictureBoxInOut135.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut135.TabIndex = 113
        Me.PictureBoxInOut135.TabStop = False
        Me.PictureBoxInOut135.Visible = False
        '
        'PictureBoxInOut134
        '
        Me.PictureBoxInOut134.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut134.Location = New System.Drawing.Point(482, 6)
        Me.PictureBoxInOut134.Name = "PictureBoxInOut134"
        Me.PictureBoxInOut134.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut134.TabIndex = 112
        Me.PictureBoxInOut134.TabStop = False
        Me.PictureBoxInOut134.Visible = False
        '
        'PictureBoxInOut133
        '
        Me.PictureBoxInOut133.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut133.Location = New System.Drawing.Point(450, 6)
        Me.PictureBoxInOut133.Name = "PictureBoxInOut133"
        Me.PictureBoxInOut133.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut133.TabIndex = 111
        Me.PictureBoxInOut133.TabStop = False
        Me.PictureBoxInOut133.Visible = False
        '
        'PictureBoxInOut132
        '
        Me.PictureBoxInOut132.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut132.Location = New System.Drawing.Point(418, 6)
        Me.PictureBoxInOut132.Name = "PictureBoxInOut132"
        Me.PictureBoxInOut132.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut132.TabIndex = 110
        Me.PictureBoxInOut132.TabStop = False
        Me.PictureBoxInOut132.Visible = False
        '
        'PictureBoxInOut131
        '
        Me.PictureBoxInOut131.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut131.Location = New System.Drawing.Point(386, 6)
        Me.PictureBoxInOut131.Name = "PictureBoxInOut131"
        Me.PictureBoxInOut131.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut131.TabIndex = 109
        Me.PictureBoxInOut131.TabStop = False
        Me.PictureBoxInOut131.Visible = False
        '
        'ComboBoxEventSelection134
        '
        Me.ComboBoxEventSelection134.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection134.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection134.Location = New System.Drawing.Point(880, 1)
        Me.ComboBoxEventSelection134.Name = "ComboBoxEventSelection134"
        Me.ComboBoxEventSelection134.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection134.TabIndex = 8
        Me.ComboBoxEventSelection134.Visible = False
        '
        'ComboBoxSyncOut13
        '
        Me.ComboBoxSyncOut13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSyncOut13.Items.AddRange(New Object() {"C-OUT1", "C-OUT2", "C-OUT3", "C-OUT4", "C-OUT5", "C-OUT6", "C-OUT7", "C-OUT8", "C-OUT9", "C-OUT10", "C-OUT11", "C-OUT12"})
        Me.ComboBoxSyncOut13.Location = New System.Drawing.Point(800, 1)
        Me.ComboBoxSyncOut13.Name = "ComboBoxSyncOut13"
        Me.ComboBoxSyncOut13.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxSyncOut13.TabIndex = 7
        Me.ComboBoxSyncOut13.Visible = False
        '
        'ComboBoxBusyInput13
        '
        Me.ComboBoxBusyInput13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxBusyInput13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxBusyInput13.Items.AddRange(New Object() {"OFF", "C-IN1", "C-IN2", "C-IN3", "C-IN4", "C-IN5", "C-IN6", "C-IN7", "C-IN8", "C-IN9", "C-IN10", "C-IN11", "C-IN12"})
        Me.ComboBoxBusyInput13.Location = New System.Drawing.Point(720, 1)
        Me.ComboBoxBusyInput13.Name = "ComboBoxBusyInput13"
        Me.ComboBoxBusyInput13.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxBusyInput13.TabIndex = 6
        Me.ComboBoxBusyInput13.Visible = False
        '
        'ComboBoxSignal13
        '
        Me.ComboBoxSignal13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSignal13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxSignal13.Items.AddRange(New Object() {"LEVEL", "PULSE"})
        Me.ComboBoxSignal13.Location = New System.Drawing.Point(640, 1)
        Me.ComboBoxSignal13.Name = "ComboBoxSignal13"
        Me.ComboBoxSignal13.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxSignal13.TabIndex = 5
        Me.ComboBoxSignal13.Visible = False
        '
        'ComboBoxTrigger13
        '
        Me.ComboBoxTrigger13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTrigger13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxTrigger13.Items.AddRange(New Object() {"NONE", "VOX", "C-IN1", "C-IN2", "C-IN3", "C-IN4", "C-IN5", "C-IN6", "C-IN7", "C-IN8", "C-IN9", "C-IN10", "C-IN11", "C-IN12"})
        Me.ComboBoxTrigger13.Location = New System.Drawing.Point(288, 1)
        Me.ComboBoxTrigger13.Name = "ComboBoxTrigger13"
        Me.ComboBoxTrigger13.Size = New System.Drawing.Size(80, 22)
        Me.ComboBoxTrigger13.TabIndex = 4
        Me.ComboBoxTrigger13.Visible = False
        '
        'LabelPriority13
        '
        Me.LabelPriority13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPriority13.ForeColor = System.Drawing.Color.White
        Me.LabelPriority13.Image = CType(resources.GetObject("LabelPriority13.Image"), System.Drawing.Image)
        Me.LabelPriority13.Location = New System.Drawing.Point(224, 3)
        Me.LabelPriority13.Name = "LabelPriority13"
        Me.LabelPriority13.Size = New System.Drawing.Size(59, 19)
        Me.LabelPriority13.TabIndex = 3
        Me.LabelPriority13.Text = "1"
        Me.LabelPriority13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelPriority13.Visible = False
        '
        'ComboBoxInput13
        '
        Me.ComboBoxInput13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxInput13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxInput13.Items.AddRange(New Object() {"IN1", "IN2", "IN3", "IN4", "IN5", "IN6", "IN7", "IN8"})
        Me.ComboBoxInput13.Location = New System.Drawing.Point(144, 1)
        Me.ComboBoxInput13.Name = "ComboBoxInput13"
        Me.ComboBoxInput13.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxInput13.TabIndex = 2
        Me.ComboBoxInput13.Visible = False
        '
        'ComboBoxUse13
        '
        Me.ComboBoxUse13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxUse13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxUse13.Items.AddRange(New Object() {"NONE", "ROUTE", "BGMEND", "BASE"})
        Me.ComboBoxUse13.Location = New System.Drawing.Point(64, 1)
        Me.ComboBoxUse13.Name = "ComboBoxUse13"
        Me.ComboBoxUse13.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxUse13.TabIndex = 1
        '
        'LabelEventNo13
        '
        Me.LabelEventNo13.BackColor = System.Drawing.Color.Transparent
        Me.LabelEventNo13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEventNo13.ForeColor = System.Drawing.Color.White
        Me.LabelEventNo13.Location = New System.Drawing.Point(14, 0)
        Me.LabelEventNo13.Name = "LabelEventNo13"
        Me.LabelEventNo13.Size = New System.Drawing.Size(48, 25)
        Me.LabelEventNo13.TabIndex = 0
        Me.LabelEventNo13.Text = "No.13"
        Me.LabelEventNo13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel21
        '
        Me.Panel21.BackgroundImage = CType(resources.GetObject("Panel21.BackgroundImage"), System.Drawing.Image)
        Me.Panel21.Controls.Add(Me.ComboBoxEventSelection123)
        Me.Panel21.Controls.Add(Me.ComboBoxEventSelection122)
        Me.Panel21.Controls.Add(Me.ComboBoxEventSelection121)
        Me.Panel21.Controls.Add(Me.PictureBoxInOut128)
        Me.Panel21.Controls.Add(Me.PictureBoxInOut127)
        Me.Panel21.Controls.Add(Me.PictureBoxInOut126)
        Me.Panel21.Controls.Add(Me.PictureBoxInOut125)
        Me.Panel21.Controls.Add(Me.PictureBoxInOut124)
        Me.Panel21.Controls.Add(Me.PictureBoxInOut123)
        Me.Panel21.Controls.Add(Me.PictureBoxInOut122)
        Me.Panel21.Controls.Add(Me.PictureBoxInOut121)
        Me.Panel21.Controls.Add(Me.ComboBoxEventSelection124)
        Me.Panel21.Controls.Add(Me.ComboBoxSyncOut12)
        Me.Panel21.Controls.Add(Me.ComboBoxBusyInput12)
    End Sub

End Class
