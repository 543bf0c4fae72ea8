Partial Public Class FormEvent
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormEvent))
        PictureBoxInOut197.Location = New System.Drawing.Point(578, 6)
        PictureBoxInOut197.Name = "PictureBoxInOut197"
        PictureBoxInOut197.Size = New System.Drawing.Size(12, 12)
        PictureBoxInOut197.TabIndex = 115
        PictureBoxInOut197.TabStop = False
        PictureBoxInOut197.Visible = False
        PictureBoxInOut196.BackColor = System.Drawing.Color.White
        PictureBoxInOut196.Location = New System.Drawing.Point(546, 6)
        PictureBoxInOut196.Name = "PictureBoxInOut196"
        PictureBoxInOut196.Size = New System.Drawing.Size(12, 12)
        PictureBoxInOut196.TabIndex = 114
        PictureBoxInOut196.TabStop = False
        PictureBoxInOut196.Visible = False
        PictureBoxInOut195.BackColor = System.Drawing.Color.White
        PictureBoxInOut195.Location = New System.Drawing.Point(514, 6)
        PictureBoxInOut195.Name = "PictureBoxInOut195"
        PictureBoxInOut195.Size = New System.Drawing.Size(12, 12)
        PictureBoxInOut195.TabIndex = 113
        PictureBoxInOut195.TabStop = False
        PictureBoxInOut195.Visible = False
        PictureBoxInOut194.BackColor = System.Drawing.Color.White
        PictureBoxInOut194.Location = New System.Drawing.Point(482, 6)
        PictureBoxInOut194.Name = "PictureBoxInOut194"
        PictureBoxInOut194.Size = New System.Drawing.Size(12, 12)
        PictureBoxInOut194.TabIndex = 112
        PictureBoxInOut194.TabStop = False
        PictureBoxInOut194.Visible = False
        PictureBoxInOut193.BackColor = System.Drawing.Color.White
        PictureBoxInOut193.Location = New System.Drawing.Point(450, 6)
        PictureBoxInOut193.Name = "PictureBoxInOut193"
        PictureBoxInOut193.Size = New System.Drawing.Size(12, 12)
        PictureBoxInOut193.TabIndex = 111
        PictureBoxInOut193.TabStop = False
        PictureBoxInOut193.Visible = False
        PictureBoxInOut192.BackColor = System.Drawing.Color.White
        PictureBoxInOut192.Location = New System.Drawing.Point(418, 6)
        PictureBoxInOut192.Name = "PictureBoxInOut192"
        PictureBoxInOut192.Size = New System.Drawing.Size(12, 12)
        PictureBoxInOut192.TabIndex = 110
        PictureBoxInOut192.TabStop = False
        PictureBoxInOut192.Visible = False
        PictureBoxInOut191.BackColor = System.Drawing.Color.White
        PictureBoxInOut191.Location = New System.Drawing.Point(386, 6)
        PictureBoxInOut191.Name = "PictureBoxInOut191"
        PictureBoxInOut191.Size = New System.Drawing.Size(12, 12)
        PictureBoxInOut191.TabIndex = 109
        PictureBoxInOut191.TabStop = False
        PictureBoxInOut191.Visible = False
        ComboBoxEventSelection194.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ComboBoxEventSelection194.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        ComboBoxEventSelection194.Location = New System.Drawing.Point(880, 1)
        ComboBoxEventSelection194.Name = "ComboBoxEventSelection194"
        ComboBoxEventSelection194.Size = New System.Drawing.Size(72, 22)
        ComboBoxEventSelection194.TabIndex = 8
        ComboBoxEventSelection194.Visible = False
        ComboBoxSyncOut19.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ComboBoxSyncOut19.Items.AddRange(New Object() {"C-OUT1", "C-OUT2", "C-OUT3", "C-OUT4", "C-OUT5", "C-OUT6", "C-OUT7", "C-OUT8", "C-OUT9", "C-OUT10", "C-OUT11", "C-OUT12"})
        ComboBoxSyncOut19.Location = New System.Drawing.Point(800, 1)
        ComboBoxSyncOut19.Name = "ComboBoxSyncOut19"
        ComboBoxSyncOut19.Size = New System.Drawing.Size(72, 22)
        ComboBoxSyncOut19.TabIndex = 7
        ComboBoxSyncOut19.Visible = False
        ComboBoxBusyInput19.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ComboBoxBusyInput19.Items.AddRange(New Object() {"OFF", "C-IN1", "C-IN2", "C-IN3", "C-IN4", "C-IN5", "C-IN6", "C-IN7", "C-IN8", "C-IN9", "C-IN10", "C-IN11", "C-IN12"})
        ComboBoxBusyInput19.Location = New System.Drawing.Point(720, 1)
        ComboBoxBusyInput19.Name = "ComboBoxBusyInput19"
        ComboBoxBusyInput19.Size = New System.Drawing.Size(72, 22)
        ComboBoxBusyInput19.TabIndex = 6
        ComboBoxBusyInput19.Visible = False
        ComboBoxSignal19.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ComboBoxSignal19.Items.AddRange(New Object() {"LEVEL", "PULSE"})
        ComboBoxSignal19.Location = New System.Drawing.Point(640, 1)
        ComboBoxSignal19.Name = "ComboBoxSignal19"
        ComboBoxSignal19.Size = New System.Drawing.Size(72, 22)
        ComboBoxSignal19.TabIndex = 5
        ComboBoxSignal19.Visible = False
        ComboBoxTrigger19.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ComboBoxTrigger19.Items.AddRange(New Object() {"NONE", "VOX", "C-IN1", "C-IN2", "C-IN3", "C-IN4", "C-IN5", "C-IN6", "C-IN7", "C-IN8", "C-IN9", "C-IN10", "C-IN11", "C-IN12"})
        ComboBoxTrigger19.Location = New System.Drawing.Point(288, 1)
        ComboBoxTrigger19.Name = "ComboBoxTrigger19"
        ComboBoxTrigger19.Size = New System.Drawing.Size(80, 22)
        ComboBoxTrigger19.TabIndex = 4
        ComboBoxTrigger19.Visible = False
        LabelPriority19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelPriority19.ForeColor = System.Drawing.Color.White
        LabelPriority19.Image = CType(resources.GetObject("LabelPriority19.Image"), System.Drawing.Image)
        LabelPriority19.Location = New System.Drawing.Point(224, 3)
        LabelPriority19.Name = "LabelPriority19"
        LabelPriority19.Size = New System.Drawing.Size(59, 19)
        LabelPriority19.TabIndex = 3
        LabelPriority19.Text = "1"
        LabelPriority19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        LabelPriority19.Visible = False
        ComboBoxInput19.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ComboBoxInput19.Items.AddRange(New Object() {"IN1", "IN2", "IN3", "IN4", "IN5", "IN6", "IN7", "IN8"})
        ComboBoxInput19.Location = New System.Drawing.Point(144, 1)
        ComboBoxInput19.Name = "ComboBoxInput19"
        ComboBoxInput19.Size = New System.Drawing.Size(72, 22)
        ComboBoxInput19.TabIndex = 2
        ComboBoxInput19.Visible = False
        ComboBoxUse19.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ComboBoxUse19.Items.AddRange(New Object() {"NONE", "ROUTE", "BGMEND", "BASE"})
        ComboBoxUse19.Location = New System.Drawing.Point(64, 1)
        ComboBoxUse19.Name = "ComboBoxUse19"
        ComboBoxUse19.Size = New System.Drawing.Size(72, 22)
        ComboBoxUse19.TabIndex = 1
        LabelEventNo19.BackColor = System.Drawing.Color.Transparent
        LabelEventNo19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelEventNo19.ForeColor = System.Drawing.Color.White
        LabelEventNo19.Location = New System.Drawing.Point(14, 0)
        LabelEventNo19.Name = "LabelEventNo19"
        LabelEventNo19.Size = New System.Drawing.Size(48, 25)
        LabelEventNo19.TabIndex = 0
        LabelEventNo19.Text = "No.19"
        LabelEventNo19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Panel31.BackgroundImage = CType(resources.GetObject("Panel31.BackgroundImage"), System.Drawing.Image)
        Panel31.Controls.Add(Me.ComboBoxEventSelection183)
        Panel31.Controls.Add(Me.ComboBoxEventSelection182)
        Panel31.Controls.Add(Me.ComboBoxEventSelection181)
        Panel31.Controls.Add(Me.PictureBoxInOut188)
        Panel31.Controls.Add(Me.PictureBoxInOut187)
        Panel31.Controls.Add(Me.PictureBoxInOut186)
        Panel31.Controls.Add(Me.PictureBoxInOut185)
        Panel31.Controls.Add(Me.PictureBoxInOut184)
        Panel31.Controls.Add(Me.PictureBoxInOut183)
        Panel31.Controls.Add(Me.PictureBoxInOut182)
        Panel31.Controls.Add(Me.PictureBoxInOut181)
        Panel31.Controls.Add(Me.ComboBoxEventSelection184)
        Panel31.Controls.Add(Me.ComboBoxSyncOut18)
        Panel31.Controls.Add(Me.ComboBoxBusyInput18)
        Panel31.Controls.Add(Me.ComboBoxSignal18)
        Panel31.Controls.Add(Me.ComboBoxTrigger18)
        Panel31.Controls.Add(Me.LabelPriority18)
        Panel31.Controls.Add(Me.ComboBoxInput18)
        Panel31.Controls.Add(Me.ComboBoxUse18)
        Panel31.Controls.Add(Me.LabelEventNo18)
        Panel31.Location = New System.Drawing.Point(16, 640)
        Panel31.Name = "Panel31"
        Panel31.Size = New System.Drawing.Size(960, 25)
        Panel31.TabIndex = 83
        ComboBoxEventSelection183.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ComboBoxEventSelection183.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        ComboBoxEventSelection183.Location = New System.Drawing.Point(800, 1)
        ComboBoxEventSelection183.Name = "ComboBoxEventSelection183"
        ComboBoxEventSelection183.Size = New System.Drawing.Size(72, 22)
        ComboBoxEventSelection183.TabIndex = 121
        ComboBoxEventSelection183.Visible = False
        ComboBoxEventSelection182.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ComboBoxEventSelection182.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        ComboBoxEventSelection182.Location = New System.Drawing.Point(720, 1)
        ComboBoxEventSelection182.Name = "ComboBoxEventSelection182"
        ComboBoxEventSelection182.Size = New System.Drawing.Size(72, 22)
        ComboBoxEventSelection182.TabIndex = 120
        ComboBoxEventSelection182.Visible = False
        ComboBoxEventSelection181.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ComboBoxEventSelection181.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        ComboBoxEventSelection181.Location = New System.Drawing.Point(640, 1)
        ComboBoxEventSelection181.Name = "ComboBoxEventSelection181"
        ComboBoxEventSelection181.Size = New System.Drawing.Size(72, 22)
        ComboBoxEventSelection181.TabIndex = 119
        ComboBoxEventSelection181.Visible = False
        PictureBoxInOut188.BackColor = System.Drawing.Color.White
        PictureBoxInOut188.Location = New System.Drawing.Point(610, 6)
        PictureBoxInOut188.Name = "PictureBoxInOut188"
        PictureBoxInOut188.Size = New System.Drawing.Size(12, 12)
        PictureBoxInOut188.TabIndex = 116
        PictureBoxInOut188.TabStop = False
        PictureBoxInOut188.Visible = False
        PictureBoxInOut187.BackColor = System.Drawing.Color.White
        PictureBoxInOut187.Location = New System.Drawing.Point(578, 6)
        PictureBoxInOut187.Name = "PictureBoxInOut187"
        PictureBoxInOut187.Size = New System.Drawing.Size(12, 12)
        PictureBoxInOut187.TabIndex = 115
        PictureBoxInOut187.TabStop = False
        PictureBoxInOut187.Visible = False
        PictureBoxInOut186.BackColor = System.Drawing.Color.White
        PictureBoxInOut186.Location = New System.Drawing.Point(546, 6)
        PictureBoxInOut186.Name = "PictureBoxInOut186"
        PictureBoxInOut186.Size = New System.Drawing.Size(12, 12)
        PictureBoxInOut186.TabIndex = 114
        PictureBoxInOut186.TabStop = False
        PictureBoxInOut186.Visible = False
        PictureBoxInOut185.BackColor = System.Drawing.Color.White
        PictureBoxInOut185.Location = New System.Drawing.Point(514, 6)
        PictureBoxInOut185.Name = "PictureBoxInOut185"
        PictureBoxInOut185.Size = New System.Drawing.Size(12, 12)
        PictureBoxInOut185.TabIndex = 113
        PictureBoxInOut185.TabStop = False
        PictureBoxInOut185.Visible = False
        PictureBoxInOut184.BackColor = System.Drawing.Color.White
        PictureBoxInOut184.Location = New System.Drawing.Point(482, 6)
        PictureBoxInOut184.Name = "PictureBoxInOut184"
        PictureBoxInOut184.Size = New System.Drawing.Size(12, 12)
        PictureBoxInOut184.TabIndex = 112
        PictureBoxInOut184.TabStop = False
        PictureBoxInOut184.Visible = False
        PictureBoxInOut183.BackColor = System.Drawing.Color.White
        PictureBoxInOut183.Location = New System.Drawing.Point(450, 6)
        PictureBoxInOut183.Name = "PictureBoxInOut183"
        PictureBoxInOut183.Size = New System.Drawing.Size(12, 12)
        PictureBoxInOut183.TabIndex = 111
        PictureBoxInOut183.TabStop = False
        PictureBoxInOut183.Visible = False
        PictureBoxInOut182.BackColor = System.Drawing.Color.White
        PictureBoxInOut182.Location = New System.Drawing.Point(418, 6)
        PictureBoxInOut182.Name = "PictureBoxInOut182"
        PictureBoxInOut182.Size = New System.Drawing.Size(12, 12)
        PictureBoxInOut182.TabIndex = 110
        PictureBoxInOut182.TabStop = False
        PictureBoxInOut182.Visible = False
        PictureBoxInOut181.BackColor = System.Drawing.Color.White
        PictureBoxInOut181.Location = New System.Drawing.Point(386, 6)
        PictureBoxInOut181.Name = "PictureBoxInOut181"
        PictureBoxInOut181.Size = New System.Drawing.Size(12, 12)
        PictureBoxInOut181.TabIndex = 109
        PictureBoxInOut181.TabStop = False
        PictureBoxInOut181.Visible = False
        ComboBoxEventSelection184.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ComboBoxEventSelection184.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        ComboBoxEventSelection184.Location = New System.Drawing.Point(880, 1)
        ComboBoxEventSelection184.Name = "ComboBoxEventSelection184"
        ComboBoxEventSelection184.Size = New System.Drawing.Size(72, 22)
        ComboBoxEventSelection184.TabIndex = 8
        ComboBoxEventSelection184.Visible = False
        ComboBoxSyncOut18.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ComboBoxSyncOut18.Items.AddRange(New Object() {"C-OUT1", "C-OUT2", "C-OUT3", "C-OUT4", "C-OUT5", "C-OUT6", "C-OUT7", "C-OUT8", "C-OUT9", "C-OUT10", "C-OUT11", "C-OUT12"})
        ComboBoxSyncOut18.Location = New System.Drawing.Point(800, 1)
        ComboBoxSyncOut18.Name = "ComboBoxSyncOut18"
        ComboBoxSyncOut18.Size = New System.Drawing.Size(72, 22)
        ComboBoxSyncOut18.TabIndex = 7
        ComboBoxSyncOut18.Visible = False
        ComboBoxBusyInput18.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ComboBoxBusyInput18.Items.AddRange(New Object() {"OFF", "C-IN1", "C-IN2", "C-IN3", "C-IN4", "C-IN5", "C-IN6", "C-IN7", "C-IN8", "C-IN9", "C-IN10", "C-IN11", "C-IN12"})
        ComboBoxBusyInput18.Location = New System.Drawing.Point(720, 1)
        ComboBoxBusyInput18.Name = "ComboBoxBusyInput18"
        ComboBoxBusyInput18.Size = New System.Drawing.Size(72, 22)
        ComboBoxBusyInput18.TabIndex = 6
        ComboBoxBusyInput18.Visible = False
        ComboBoxSignal18.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ComboBoxSignal18.Items.AddRange(New Object() {"LEVEL", "PULSE"})
        ComboBoxSignal18.Location = New System.Drawing.Point(640, 1)
        ComboBoxSignal18.Name = "ComboBoxSignal18"
        ComboBoxSignal18.Size = New System.Drawing.Size(72, 22)
        ComboBoxSignal18.TabIndex = 5
        ComboBoxSignal18.Visible = False
        ComboBoxTrigger18.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ComboBoxTrigger18.Items.AddRange(New Object() {"NONE", "VOX", "C-IN1", "C-IN2", "C-IN3", "C-IN4", "C-IN5", "C-IN6", "C-IN7", "C-IN8", "C-IN9", "C-IN10", "C-IN11", "C-IN12"})
        ComboBoxTrigger18.Location = New System.Drawing.Point(288, 1)
        ComboBoxTrigger18.Name = "ComboBoxTrigger18"
        ComboBoxTrigger18.Size = New System.Drawing.Size(80, 22)
        ComboBoxTrigger18.TabIndex = 4
        ComboBoxTrigger18.Visible = False
        LabelPriority18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelPriority18.ForeColor = System.Drawing.Color.White
        LabelPriority18.Image = CType(resources.GetObject("LabelPriority18.Image"), System.Drawing.Image)
        LabelPriority18.Location = New System.Drawing.Point(224, 0)
        LabelPriority18.Name = "LabelPriority18"
        LabelPriority18.Size = New System.Drawing.Size(59, 19)
        LabelPriority18.TabIndex = 3
        LabelPriority18.Text = "1"
        LabelPriority18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        LabelPriority18.Visible = False
        ComboBoxInput18.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ComboBoxInput18.Items.AddRange(New Object() {"IN1", "IN2", "IN3", "IN4", "IN5", "IN6", "IN7", "IN8"})
        ComboBoxInput18.Location = New System.Drawing.Point(144, 1)
        ComboBoxInput18.Name = "ComboBoxInput18"
        ComboBoxInput18.Size = New System.Drawing.Size(72, 22)
        ComboBoxInput18.TabIndex = 2
        ComboBoxInput18.Visible = False
        ComboBoxUse18.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ComboBoxUse18.Items.AddRange(New Object() {"NONE", "ROUTE", "BGMEND", "BASE"})
        ComboBoxUse18.Location = New System.Drawing.Point(64, 1)
        ComboBoxUse18.Name = "ComboBoxUse18"
        ComboBoxUse18.Size = New System.Drawing.Size(72, 22)
        ComboBoxUse18.TabIndex = 1
        LabelEventNo18.BackColor = System.Drawing.Color.Transparent
        LabelEventNo18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelEventNo18.ForeColor = System.Drawing.Color.White
        LabelEventNo18.Location = New System.Drawing.Point(14, 0)
        LabelEventNo18.Name = "LabelEventNo18"
        LabelEventNo18.Size = New System.Drawing.Size(48, 25)
        LabelEventNo18.TabIndex = 0
        LabelEventNo18.Text = "No.18"
        LabelEventNo18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Panel32.BackgroundImage = CType(resources.GetObject("Panel32.BackgroundImage"), System.Drawing.Image)
        Panel32.Controls.Add(Me.ComboBoxEventSelection173)
        Panel32.Controls.Add(Me.ComboBoxEventSelection172)
        Panel32.Controls.Add(Me.ComboBoxEventSelection171)
        Panel32.Controls.Add(Me.PictureBoxInOut178)
        Panel32.Controls.Add(Me.PictureBoxInOut177)
        Panel32.Controls.Add(Me.PictureBoxInOut176)
        Panel32.Controls.Add(Me.PictureBoxInOut175)
        Panel32.Controls.Add(Me.PictureBoxInOut174)
        Panel32.Controls.Add(Me.PictureBoxInOut173)
        Panel32.Controls.Add(Me.PictureBoxInOut172)
        Panel32.Controls.Add(Me.PictureBoxInOut171)
        Panel32.Controls.Add(Me.ComboBoxEventSelection174)
        Panel32.Controls.Add(Me.ComboBoxSyncOut17)
        Panel32.Controls.Add(Me.ComboBoxBusyInput17)
        Panel32.Controls.Add(Me.ComboBoxSignal17)
        Panel32.Controls.Add(Me.ComboBoxTrigger17)
        Panel32.Controls.Add(Me.LabelPriority17)
        Panel32.Controls.Add(Me.ComboBoxInput17)
        Panel32.Controls.Add(Me.ComboBoxUse17)
        Panel32.Controls.Add(Me.LabelEventNo17)
        Panel32.Location = New System.Drawing.Point(16, 608)
        Panel32.Name = "Panel32"
        Panel32.Size = New System.Drawing.Size(960, 25)
        Panel32.TabIndex = 82
        ComboBoxEventSelection173.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ComboBoxEventSelection173.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        ComboBoxEventSelection173.Location = New System.Drawing.Point(800, 1)
        ComboBoxEventSelection173.Name = "ComboBoxEventSelection173"
        ComboBoxEventSelection173.Size = New System.Drawing.Size(72, 22)
        ComboBoxEventSelection173.TabIndex = 121
        ComboBoxEventSelection173.Visible = False
        ComboBoxEventSelection172.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ComboBoxEventSelection172.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        ComboBoxEventSelection172.Location = New System.Drawing.Point(720, 1)
        ComboBoxEventSelection172.Name = "ComboBoxEventSelection172"
        ComboBoxEventSelection172.Size = New System.Drawing.Size(72, 22)
        ComboBoxEventSelection172.TabIndex = 120
        ComboBoxEventSelection172.Visible = False
        ComboBoxEventSelection171.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ComboBoxEventSelection171.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        ComboBoxEventSelection171.Location = New System.Drawing.Point(640, 1)
        ComboBoxEventSelection171.Name = "ComboBoxEventSelection171"
        ComboBoxEventSelection171.Size = New System.Drawing.Size(72, 22)
        ComboBoxEventSelection171.TabIndex = 119
        ComboBoxEventSelection171.Visible = False
        PictureBoxInOut178.BackColor = System.Drawing.Color.White
        PictureBoxInOut178.Location = New System.Drawing.Point(610, 6)
        PictureBoxInOut178.Name = "PictureBoxInOut178"
        PictureBoxInOut178.Size = New System.Drawing.Size(12, 12)
        PictureBoxInOut178.TabIndex = 116
        PictureBoxInOut178.TabStop = False
        PictureBoxInOut178.Visible = False
        PictureBoxInOut177.BackColor = System.Drawing.Color.White
        PictureBoxInOut177.Location = New System.Drawing.Point(578, 6)
        PictureBoxInOut177.Name = "PictureBoxInOut177"
        PictureBoxInOut177.Size = New System.Drawing.Size(12, 12)
        PictureBoxInOut177.TabIndex = 115
        PictureBoxInOut177.TabStop = False
        PictureBoxInOut177.Visible = False
        PictureBoxInOut176.BackColor = System.Drawing.Color.White
        PictureBoxInOut176.Location = New System.Drawing.Point(546, 6)
        PictureBoxInOut176.Name = "PictureBoxInOut176"
        PictureBoxInOut176.Size = New System.Drawing.Size(12, 12)
        PictureBoxInOut176.TabIndex = 114
        PictureBoxInOut176.TabStop = False
        PictureBoxInOut176.Visible = False
        PictureBoxInOut175.BackColor = System.Drawing.Color.White
        PictureBoxInOut175.Location = New System.Drawing.Point(514, 6)
        PictureBoxInOut175.Name = "PictureBoxInOut175"
        PictureBoxInOut175.Size = New System.Drawing.Size(12, 12)
        PictureBoxInOut175.TabIndex = 113
        PictureBoxInOut175.TabStop = False
        PictureBoxInOut175.Visible = False
        PictureBoxInOut174.BackColor = System.Drawing.Color.White
        PictureBoxInOut174.Location = New System.Drawing.Point(482, 6)
        PictureBoxInOut174.Name = "PictureBoxInOut174"
        PictureBoxInOut174.Size = New System.Drawing.Size(12, 12)
        PictureBoxInOut174.TabIndex = 112
        PictureBoxInOut174.TabStop = False
        PictureBoxInOut174.Visible = False
        PictureBoxInOut173.BackColor = System.Drawing.Color.White
        PictureBoxInOut173.Location = New System.Drawing.Point(450, 6)
        PictureBoxInOut173.Name = "PictureBoxInOut173"
        PictureBoxInOut173.Size = New System.Drawing.Size(12, 12)
        PictureBoxInOut173.TabIndex = 111
        PictureBoxInOut173.TabStop = False
        PictureBoxInOut173.Visible = False
        PictureBoxInOut172.BackColor = System.Drawing.Color.White
        PictureBoxInOut172.Location = New System.Drawing.Point(418, 6)
        PictureBoxInOut172.Name = "PictureBoxInOut172"
        PictureBoxInOut172.Size = New System.Drawing.Size(12, 12)
        PictureBoxInOut172.TabIndex = 110
        PictureBoxInOut172.TabStop = False
        PictureBoxInOut172.Visible = False
        PictureBoxInOut171.BackColor = System.Drawing.Color.White
        PictureBoxInOut171.Location = New System.Drawing.Point(386, 6)
        PictureBoxInOut171.Name = "PictureBoxInOut171"
        PictureBoxInOut171.Size = New System.Drawing.Size(12, 12)
        PictureBoxInOut171.TabIndex = 109
        PictureBoxInOut171.TabStop = False
        PictureBoxInOut171.Visible = False
        ComboBoxEventSelection174.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ComboBoxEventSelection174.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        ComboBoxEventSelection174.Location = New System.Drawing.Point(880, 1)
        ComboBoxEventSelection174.Name = "ComboBoxEventSelection174"
        ComboBoxEventSelection174.Size = New System.Drawing.Size(72, 22)
        ComboBoxEventSelection174.TabIndex = 8
        ComboBoxEventSelection174.Visible = False
        ComboBoxSyncOut17.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ComboBoxSyncOut17.Items.AddRange(New Object() {"C-OUT1", "C-OUT2", "C-OUT3", "C-OUT4", "C-OUT5", "C-OUT6", "C-OUT7", "C-OUT8", "C-OUT9", "C-OUT10", "C-OUT11", "C-OUT12"})
        ComboBoxSyncOut17.Location = New System.Drawing.Point(800, 1)
        ComboBoxSyncOut17.Name = "ComboBoxSyncOut17"
        ComboBoxSyncOut17.Size = New System.Drawing.Size(72, 22)
        ComboBoxSyncOut17.TabIndex = 7
        ComboBoxSyncOut17.Visible = False
        ComboBoxBusyInput17.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ComboBoxBusyInput17.Items.AddRange(New Object() {"OFF", "C-IN1", "C-IN2", "C-IN3", "C-IN4", "C-IN5", "C-IN6", "C-IN7", "C-IN8", "C-IN9", "C-IN10", "C-IN11", "C-IN12"})
        ComboBoxBusyInput17.Location = New System.Drawing.Point(720, 1)
        ComboBoxBusyInput17.Name = "ComboBoxBusyInput17"
        ComboBoxBusyInput17.Size = New System.Drawing.Size(72, 22)
        ComboBoxBusyInput17.TabIndex = 6
        ComboBoxBusyInput17.Visible = False
        ComboBoxSignal17.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ComboBoxSignal17.Items.AddRange(New Object() {"LEVEL", "PULSE"})
        ComboBoxSignal17.Location = New System.Drawing.Point(640, 1)
        ComboBoxSignal17.Name = "ComboBoxSignal17"
        ComboBoxSignal17.Size = New System.Drawing.Size(72, 22)
        ComboBoxSignal17.TabIndex = 5
        ComboBoxSignal17.Visible = False
        ComboBoxTrigger17.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ComboBoxTrigger17.Items.AddRange(New Object() {"NONE", "VOX", "C-IN1", "C-IN2", "C-IN3", "C-IN4", "C-IN5", "C-IN6", "C-IN7", "C-IN8", "C-IN9", "C-IN10", "C-IN11", "C-IN12"})
        ComboBoxTrigger17.Location = New System.Drawing.Point(288, 1)
        ComboBoxTrigger17.Name = "ComboBoxTrigger17"
        ComboBoxTrigger17.Size = New System.Drawing.Size(80, 22)
        ComboBoxTrigger17.TabIndex = 4
        ComboBoxTrigger17.Visible = False
        LabelPriority17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelPriority17.ForeColor = System.Drawing.Color.White
        LabelPriority17.Image = CType(resources.GetObject("LabelPriority17.Image"), System.Drawing.Image)
        LabelPriority17.Location = New System.Drawing.Point(224, 3)
        LabelPriority17.Name = "LabelPriority17"
        LabelPriority17.Size = New System.Drawing.Size(59, 19)
        LabelPriority17.TabIndex = 3
        LabelPriority17.Text = "1"
        LabelPriority17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        LabelPriority17.Visible = False
        ComboBoxInput17.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ComboBoxInput17.Items.AddRange(New Object() {"IN1", "IN2", "IN3", "IN4", "IN5", "IN6", "IN7", "IN8"})
        ComboBoxInput17.Location = New System.Drawing.Point(144, 1)
        ComboBoxInput17.Name = "ComboBoxInput17"
        ComboBoxInput17.Size = New System.Drawing.Size(72, 22)
        ComboBoxInput17.TabIndex = 2
        ComboBoxInput17.Visible = False
        ComboBoxUse17.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ComboBoxUse17.Items.AddRange(New Object() {"NONE", "ROUTE", "BGMEND", "BASE"})
        ComboBoxUse17.Location = New System.Drawing.Point(64, 1)
        ComboBoxUse17.Name = "ComboBoxUse17"
        ComboBoxUse17.Size = New System.Drawing.Size(72, 22)
        ComboBoxUse17.TabIndex = 1
        LabelEventNo17.BackColor = System.Drawing.Color.Transparent
        LabelEventNo17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelEventNo17.ForeColor = System.Drawing.Color.White
        LabelEventNo17.Location = New System.Drawing.Point(14, 0)
        LabelEventNo17.Name = "LabelEventNo17"
        LabelEventNo17.Size = New System.Drawing.Size(48, 25)
        LabelEventNo17.TabIndex = 0
        LabelEventNo17.Text = "No.17"
        LabelEventNo17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Panel33.BackgroundImage = CType(resources.GetObject("Panel33.BackgroundImage"), System.Drawing.Image)
        Panel33.Controls.Add(Me.ComboBoxEventSelection323)
        Panel33.Controls.Add(Me.ComboBoxEventSelection322)
        Panel33.Controls.Add(Me.ComboBoxEventSelection321)
        Panel33.Controls.Add(Me.PictureBoxInOut328)
        Panel33.Controls.Add(Me.PictureBoxInOut327)
        Panel33.Controls.Add(Me.PictureBoxInOut326)
        Panel33.Controls.Add(Me.PictureBoxInOut325)
        Panel33.Controls.Add(Me.PictureBoxInOut324)
        Panel33.Controls.Add(Me.PictureBoxInOut323)
        Panel33.Controls.Add(Me.PictureBoxInOut322)
        Panel33.Controls.Add(Me.PictureBoxInOut321)
        Panel33.Controls.Add(Me.ComboBoxEventSelection324)
        Panel33.Controls.Add(Me.ComboBoxSyncOut32)
        Panel33.Controls.Add(Me.ComboBoxBusyInput32)
        Panel33.Controls.Add(Me.ComboBoxSignal32)
        Panel33.Controls.Add(Me.ComboBoxTrigger32)
        Panel33.Controls.Add(Me.LabelPriority32)
        Panel33.Controls.Add(Me.ComboBoxInput32)
        Panel33.Controls.Add(Me.ComboBoxUse32)
        Panel33.Controls.Add(Me.LabelEventNo32)
        Panel33.Location = New System.Drawing.Point(16, 1088)
        Panel33.Name = "Panel33"
        Panel33.Size = New System.Drawing.Size(960, 25)
        Panel33.TabIndex = 97
        ComboBoxEventSelection323.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ComboBoxEventSelection323.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        ComboBoxEventSelection323.Location = New System.Drawing.Point(800, 1)
        ComboBoxEventSelection323.Name = "ComboBoxEventSelection323"
        ComboBoxEventSelection323.Size = New System.Drawing.Size(72, 22)
        ComboBoxEventSelection323.TabIndex = 121
        ComboBoxEventSelection323.Visible = False
        ComboBoxEventSelection322.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ComboBoxEventSelection322.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        ComboBoxEventSelection322.Location = New System.Drawing.Point(720, 1)
        ComboBoxEventSelection322.Name = "ComboBoxEventSelection322"
        ComboBoxEventSelection322.Size = New System.Drawing.Size(72, 22)
        ComboBoxEventSelection322.TabIndex = 120
        ComboBoxEventSelection322.Visible = False
        ComboBoxEventSelection321.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ComboBoxEventSelection321.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        ComboBoxEventSelection321.Location = New System.Drawing.Point(640, 1)
        ComboBoxEventSelection321.Name = "ComboBoxEventSelection321"
        ComboBoxEventSelection321.Size = New System.Drawing.Size(72, 22)
        ComboBoxEventSelection321.TabIndex = 119
        ComboBoxEventSelection321.Visible = False
        PictureBoxInOut328.BackColor = System.Drawing.Color.White
        PictureBoxInOut328.Location = New System.Drawing.Point(610, 6)
        PictureBoxInOut328.Name = "PictureBoxInOut328"
        PictureBoxInOut328.Size = New System.Drawing.Size(12, 12)
        PictureBoxInOut328.TabIndex = 116
        PictureBoxInOut328.TabStop = False
        PictureBoxInOut328.Visible = False
        PictureBoxInOut327.BackColor = System.Drawing.Color.White
        PictureBoxInOut327.Location = New System.Drawing.Point(578, 6)
        PictureBoxInOut327.Name = "PictureBoxInOut327"
        PictureBoxInOut327.Size = New System.Drawing.Size(12, 12)
        PictureBoxInOut327.TabIndex = 115
        PictureBoxInOut327.TabStop = False
        PictureBoxInOut327.Visible = False
        PictureBoxInOut326.BackColor = System.Drawing.Color.White
        PictureBoxInOut326.Location = New System.Drawing.Point(546, 6)
        PictureBoxInOut326.Name = "PictureBoxInOut326"
        PictureBoxInOut326.Size = New System.Drawing.Size(12, 12)
        PictureBoxInOut326.TabIndex = 114
        PictureBoxInOut326.TabStop = False
        PictureBoxInOut326.Visible = False
        PictureBoxInOut325.BackColor = System.Drawing.Color.White
        PictureBoxInOut325.Location = New System.Drawing.Point(514, 6)
        PictureBoxInOut325.Name = "PictureBoxInOut325"
        PictureBoxInOut325.Size = New System.Drawing.Size(12, 12)
        PictureBoxInOut325.TabIndex = 113
        PictureBoxInOut325.TabStop = False
        PictureBoxInOut325.Visible = False
        PictureBoxInOut324.BackColor = System.Drawing.Color.White
        PictureBoxInOut324.Location = New System.Drawing.Point(482, 6)
        PictureBoxInOut324.Name = "PictureBoxInOut324"
        PictureBoxInOut324.Size = New System.Drawing.Size(12, 12)
        PictureBoxInOut324.TabIndex = 112
        PictureBoxInOut324.TabStop = False
        PictureBoxInOut324.Visible = False
        PictureBoxInOut323.BackColor = System.Drawing.Color.White
        PictureBoxInOut323.Location = New System.Drawing.Point(450, 6)
        PictureBoxInOut323.Name = "PictureBoxInOut323"
        PictureBoxInOut323.Size = New System.Drawing.Size(12, 12)
        PictureBoxInOut323.TabIndex = 111
        PictureBoxInOut323.TabStop = False
        PictureBoxInOut323.Visible = False
        PictureBoxInOut322.BackColor = System.Drawing.Color.White
        PictureBoxInOut322.Location = New System.Drawing.Point(418, 6)
        PictureBoxInOut322.Name = "PictureBoxInOut322"
        PictureBoxInOut322.Size = New System.Drawing.Size(12, 12)
        PictureBoxInOut322.TabIndex = 110
        PictureBoxInOut322.TabStop = False
        PictureBoxInOut322.Visible = False
        PictureBoxInOut321.BackColor = System.Drawing.Color.White
        PictureBoxInOut321.Location = New System.Drawing.Point(386, 6)
        PictureBoxInOut321.Name = "PictureBoxInOut321"
        PictureBoxInOut321.Size = New System.Drawing.Size(12, 12)
    End Sub
End Class
