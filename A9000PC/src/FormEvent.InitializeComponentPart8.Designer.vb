Partial Public Class FormEvent
    Inherits System.Windows.Forms.Form

#Region " Windows Form デザイナーで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart8()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormEvent))
        Me.ComboBoxEventSelection222.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection222.Location = New System.Drawing.Point(720, 1)
        Me.ComboBoxEventSelection222.Name = "ComboBoxEventSelection222"
        Me.ComboBoxEventSelection222.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection222.TabIndex = 120
        Me.ComboBoxEventSelection222.Visible = False
        Me.ComboBoxEventSelection221.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection221.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection221.Location = New System.Drawing.Point(640, 1)
        Me.ComboBoxEventSelection221.Name = "ComboBoxEventSelection221"
        Me.ComboBoxEventSelection221.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection221.TabIndex = 119
        Me.ComboBoxEventSelection221.Visible = False
        Me.PictureBoxInOut228.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut228.Location = New System.Drawing.Point(610, 6)
        Me.PictureBoxInOut228.Name = "PictureBoxInOut228"
        Me.PictureBoxInOut228.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut228.TabIndex = 116
        Me.PictureBoxInOut228.TabStop = False
        Me.PictureBoxInOut228.Visible = False
        Me.PictureBoxInOut227.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut227.Location = New System.Drawing.Point(578, 6)
        Me.PictureBoxInOut227.Name = "PictureBoxInOut227"
        Me.PictureBoxInOut227.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut227.TabIndex = 115
        Me.PictureBoxInOut227.TabStop = False
        Me.PictureBoxInOut227.Visible = False
        Me.PictureBoxInOut226.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut226.Location = New System.Drawing.Point(546, 6)
        Me.PictureBoxInOut226.Name = "PictureBoxInOut226"
        Me.PictureBoxInOut226.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut226.TabIndex = 114
        Me.PictureBoxInOut226.TabStop = False
        Me.PictureBoxInOut226.Visible = False
        Me.PictureBoxInOut225.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut225.Location = New System.Drawing.Point(514, 6)
        Me.PictureBoxInOut225.Name = "PictureBoxInOut225"
        Me.PictureBoxInOut225.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut225.TabIndex = 113
        Me.PictureBoxInOut225.TabStop = False
        Me.PictureBoxInOut225.Visible = False
        Me.PictureBoxInOut224.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut224.Location = New System.Drawing.Point(482, 6)
        Me.PictureBoxInOut224.Name = "PictureBoxInOut224"
        Me.PictureBoxInOut224.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut224.TabIndex = 112
        Me.PictureBoxInOut224.TabStop = False
        Me.PictureBoxInOut224.Visible = False
        Me.PictureBoxInOut223.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut223.Location = New System.Drawing.Point(450, 6)
        Me.PictureBoxInOut223.Name = "PictureBoxInOut223"
        Me.PictureBoxInOut223.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut223.TabIndex = 111
        Me.PictureBoxInOut223.TabStop = False
        Me.PictureBoxInOut223.Visible = False
        Me.PictureBoxInOut222.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut222.Location = New System.Drawing.Point(418, 6)
        Me.PictureBoxInOut222.Name = "PictureBoxInOut222"
        Me.PictureBoxInOut222.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut222.TabIndex = 110
        Me.PictureBoxInOut222.TabStop = False
        Me.PictureBoxInOut222.Visible = False
        Me.PictureBoxInOut221.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut221.Location = New System.Drawing.Point(386, 6)
        Me.PictureBoxInOut221.Name = "PictureBoxInOut221"
        Me.PictureBoxInOut221.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut221.TabIndex = 109
        Me.PictureBoxInOut221.TabStop = False
        Me.PictureBoxInOut221.Visible = False
        Me.ComboBoxEventSelection224.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection224.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection224.Location = New System.Drawing.Point(880, 1)
        Me.ComboBoxEventSelection224.Name = "ComboBoxEventSelection224"
        Me.ComboBoxEventSelection224.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection224.TabIndex = 8
        Me.ComboBoxEventSelection224.Visible = False
        Me.ComboBoxSyncOut22.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSyncOut22.Items.AddRange(New Object() {"C-OUT1", "C-OUT2", "C-OUT3", "C-OUT4", "C-OUT5", "C-OUT6", "C-OUT7", "C-OUT8", "C-OUT9", "C-OUT10", "C-OUT11", "C-OUT12"})
        Me.ComboBoxSyncOut22.Location = New System.Drawing.Point(800, 1)
        Me.ComboBoxSyncOut22.Name = "ComboBoxSyncOut22"
        Me.ComboBoxSyncOut22.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxSyncOut22.TabIndex = 7
        Me.ComboBoxSyncOut22.Visible = False
        Me.ComboBoxBusyInput22.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxBusyInput22.Items.AddRange(New Object() {"OFF", "C-IN1", "C-IN2", "C-IN3", "C-IN4", "C-IN5", "C-IN6", "C-IN7", "C-IN8", "C-IN9", "C-IN10", "C-IN11", "C-IN12"})
        Me.ComboBoxBusyInput22.Location = New System.Drawing.Point(720, 1)
        Me.ComboBoxBusyInput22.Name = "ComboBoxBusyInput22"
        Me.ComboBoxBusyInput22.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxBusyInput22.TabIndex = 6
        Me.ComboBoxBusyInput22.Visible = False
        Me.ComboBoxSignal22.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSignal22.Items.AddRange(New Object() {"LEVEL", "PULSE"})
        Me.ComboBoxSignal22.Location = New System.Drawing.Point(640, 1)
        Me.ComboBoxSignal22.Name = "ComboBoxSignal22"
        Me.ComboBoxSignal22.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxSignal22.TabIndex = 5
        Me.ComboBoxSignal22.Visible = False
        Me.ComboBoxTrigger22.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTrigger22.Items.AddRange(New Object() {"NONE", "VOX", "C-IN1", "C-IN2", "C-IN3", "C-IN4", "C-IN5", "C-IN6", "C-IN7", "C-IN8", "C-IN9", "C-IN10", "C-IN11", "C-IN12"})
        Me.ComboBoxTrigger22.Location = New System.Drawing.Point(288, 1)
        Me.ComboBoxTrigger22.Name = "ComboBoxTrigger22"
        Me.ComboBoxTrigger22.Size = New System.Drawing.Size(80, 22)
        Me.ComboBoxTrigger22.TabIndex = 4
        Me.ComboBoxTrigger22.Visible = False
        Me.LabelPriority22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPriority22.ForeColor = System.Drawing.Color.White
        Me.LabelPriority22.Image = CType(resources.GetObject("LabelPriority22.Image"), System.Drawing.Image)
        Me.LabelPriority22.Location = New System.Drawing.Point(224, 3)
        Me.LabelPriority22.Name = "LabelPriority22"
        Me.LabelPriority22.Size = New System.Drawing.Size(59, 19)
        Me.LabelPriority22.TabIndex = 3
        Me.LabelPriority22.Text = "1"
        Me.LabelPriority22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelPriority22.Visible = False
        Me.ComboBoxInput22.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxInput22.Items.AddRange(New Object() {"IN1", "IN2", "IN3", "IN4", "IN5", "IN6", "IN7", "IN8"})
        Me.ComboBoxInput22.Location = New System.Drawing.Point(144, 1)
        Me.ComboBoxInput22.Name = "ComboBoxInput22"
        Me.ComboBoxInput22.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxInput22.TabIndex = 2
        Me.ComboBoxInput22.Visible = False
        Me.ComboBoxUse22.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxUse22.Items.AddRange(New Object() {"NONE", "ROUTE", "BGMEND", "BASE"})
        Me.ComboBoxUse22.Location = New System.Drawing.Point(64, 1)
        Me.ComboBoxUse22.Name = "ComboBoxUse22"
        Me.ComboBoxUse22.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxUse22.TabIndex = 1
        Me.LabelEventNo22.BackColor = System.Drawing.Color.Transparent
        Me.LabelEventNo22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEventNo22.ForeColor = System.Drawing.Color.White
        Me.LabelEventNo22.Location = New System.Drawing.Point(14, 0)
        Me.LabelEventNo22.Name = "LabelEventNo22"
        Me.LabelEventNo22.Size = New System.Drawing.Size(48, 25)
        Me.LabelEventNo22.TabIndex = 0
        Me.LabelEventNo22.Text = "No.22"
        Me.LabelEventNo22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Panel28.BackgroundImage = CType(resources.GetObject("Panel28.BackgroundImage"), System.Drawing.Image)
        Me.Panel28.Controls.Add(Me.ComboBoxEventSelection213)
        Me.Panel28.Controls.Add(Me.ComboBoxEventSelection212)
        Me.Panel28.Controls.Add(Me.ComboBoxEventSelection211)
        Me.Panel28.Controls.Add(Me.PictureBoxInOut218)
        Me.Panel28.Controls.Add(Me.PictureBoxInOut217)
        Me.Panel28.Controls.Add(Me.PictureBoxInOut216)
        Me.Panel28.Controls.Add(Me.PictureBoxInOut215)
        Me.Panel28.Controls.Add(Me.PictureBoxInOut214)
        Me.Panel28.Controls.Add(Me.PictureBoxInOut213)
        Me.Panel28.Controls.Add(Me.PictureBoxInOut212)
        Me.Panel28.Controls.Add(Me.PictureBoxInOut211)
        Me.Panel28.Controls.Add(Me.ComboBoxEventSelection214)
        Me.Panel28.Controls.Add(Me.ComboBoxSyncOut21)
        Me.Panel28.Controls.Add(Me.ComboBoxBusyInput21)
        Me.Panel28.Controls.Add(Me.ComboBoxSignal21)
        Me.Panel28.Controls.Add(Me.ComboBoxTrigger21)
        Me.Panel28.Controls.Add(Me.LabelPriority21)
        Me.Panel28.Controls.Add(Me.ComboBoxInput21)
        Me.Panel28.Controls.Add(Me.ComboBoxUse21)
        Me.Panel28.Controls.Add(Me.LabelEventNo21)
        Me.Panel28.Location = New System.Drawing.Point(16, 736)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(960, 25)
        Me.Panel28.TabIndex = 86
        Me.ComboBoxEventSelection213.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection213.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection213.Location = New System.Drawing.Point(800, 1)
        Me.ComboBoxEventSelection213.Name = "ComboBoxEventSelection213"
        Me.ComboBoxEventSelection213.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection213.TabIndex = 121
        Me.ComboBoxEventSelection213.Visible = False
        Me.ComboBoxEventSelection212.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection212.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection212.Location = New System.Drawing.Point(720, 1)
        Me.ComboBoxEventSelection212.Name = "ComboBoxEventSelection212"
        Me.ComboBoxEventSelection212.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection212.TabIndex = 120
        Me.ComboBoxEventSelection212.Visible = False
        Me.ComboBoxEventSelection211.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection211.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection211.Location = New System.Drawing.Point(640, 1)
        Me.ComboBoxEventSelection211.Name = "ComboBoxEventSelection211"
        Me.ComboBoxEventSelection211.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection211.TabIndex = 119
        Me.ComboBoxEventSelection211.Visible = False
        Me.PictureBoxInOut218.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut218.Location = New System.Drawing.Point(610, 6)
        Me.PictureBoxInOut218.Name = "PictureBoxInOut218"
        Me.PictureBoxInOut218.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut218.TabIndex = 116
        Me.PictureBoxInOut218.TabStop = False
        Me.PictureBoxInOut218.Visible = False
        Me.PictureBoxInOut217.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut217.Location = New System.Drawing.Point(578, 6)
        Me.PictureBoxInOut217.Name = "PictureBoxInOut217"
        Me.PictureBoxInOut217.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut217.TabIndex = 115
        Me.PictureBoxInOut217.TabStop = False
        Me.PictureBoxInOut217.Visible = False
        Me.PictureBoxInOut216.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut216.Location = New System.Drawing.Point(546, 6)
        Me.PictureBoxInOut216.Name = "PictureBoxInOut216"
        Me.PictureBoxInOut216.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut216.TabIndex = 114
        Me.PictureBoxInOut216.TabStop = False
        Me.PictureBoxInOut216.Visible = False
        Me.PictureBoxInOut215.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut215.Location = New System.Drawing.Point(514, 6)
        Me.PictureBoxInOut215.Name = "PictureBoxInOut215"
        Me.PictureBoxInOut215.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut215.TabIndex = 113
        Me.PictureBoxInOut215.TabStop = False
        Me.PictureBoxInOut215.Visible = False
        Me.PictureBoxInOut214.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut214.Location = New System.Drawing.Point(482, 6)
        Me.PictureBoxInOut214.Name = "PictureBoxInOut214"
        Me.PictureBoxInOut214.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut214.TabIndex = 112
        Me.PictureBoxInOut214.TabStop = False
        Me.PictureBoxInOut214.Visible = False
        Me.PictureBoxInOut213.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut213.Location = New System.Drawing.Point(450, 6)
        Me.PictureBoxInOut213.Name = "PictureBoxInOut213"
        Me.PictureBoxInOut213.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut213.TabIndex = 111
        Me.PictureBoxInOut213.TabStop = False
        Me.PictureBoxInOut213.Visible = False
        Me.PictureBoxInOut212.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut212.Location = New System.Drawing.Point(418, 6)
        Me.PictureBoxInOut212.Name = "PictureBoxInOut212"
        Me.PictureBoxInOut212.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut212.TabIndex = 110
        Me.PictureBoxInOut212.TabStop = False
        Me.PictureBoxInOut212.Visible = False
        Me.PictureBoxInOut211.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut211.Location = New System.Drawing.Point(386, 6)
        Me.PictureBoxInOut211.Name = "PictureBoxInOut211"
        Me.PictureBoxInOut211.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut211.TabIndex = 109
        Me.PictureBoxInOut211.TabStop = False
        Me.PictureBoxInOut211.Visible = False
        Me.ComboBoxEventSelection214.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection214.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection214.Location = New System.Drawing.Point(880, 1)
        Me.ComboBoxEventSelection214.Name = "ComboBoxEventSelection214"
        Me.ComboBoxEventSelection214.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection214.TabIndex = 8
        Me.ComboBoxEventSelection214.Visible = False
        Me.ComboBoxSyncOut21.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSyncOut21.Items.AddRange(New Object() {"C-OUT1", "C-OUT2", "C-OUT3", "C-OUT4", "C-OUT5", "C-OUT6", "C-OUT7", "C-OUT8", "C-OUT9", "C-OUT10", "C-OUT11", "C-OUT12"})
        Me.ComboBoxSyncOut21.Location = New System.Drawing.Point(800, 1)
        Me.ComboBoxSyncOut21.Name = "ComboBoxSyncOut21"
        Me.ComboBoxSyncOut21.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxSyncOut21.TabIndex = 7
        Me.ComboBoxSyncOut21.Visible = False
        Me.ComboBoxBusyInput21.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxBusyInput21.Items.AddRange(New Object() {"OFF", "C-IN1", "C-IN2", "C-IN3", "C-IN4", "C-IN5", "C-IN6", "C-IN7", "C-IN8", "C-IN9", "C-IN10", "C-IN11", "C-IN12"})
        Me.ComboBoxBusyInput21.Location = New System.Drawing.Point(720, 1)
        Me.ComboBoxBusyInput21.Name = "ComboBoxBusyInput21"
        Me.ComboBoxBusyInput21.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxBusyInput21.TabIndex = 6
        Me.ComboBoxBusyInput21.Visible = False
        Me.ComboBoxSignal21.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSignal21.Items.AddRange(New Object() {"LEVEL", "PULSE"})
        Me.ComboBoxSignal21.Location = New System.Drawing.Point(640, 1)
        Me.ComboBoxSignal21.Name = "ComboBoxSignal21"
        Me.ComboBoxSignal21.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxSignal21.TabIndex = 5
        Me.ComboBoxSignal21.Visible = False
        Me.ComboBoxTrigger21.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTrigger21.Items.AddRange(New Object() {"NONE", "VOX", "C-IN1", "C-IN2", "C-IN3", "C-IN4", "C-IN5", "C-IN6", "C-IN7", "C-IN8", "C-IN9", "C-IN10", "C-IN11", "C-IN12"})
        Me.ComboBoxTrigger21.Location = New System.Drawing.Point(288, 1)
        Me.ComboBoxTrigger21.Name = "ComboBoxTrigger21"
        Me.ComboBoxTrigger21.Size = New System.Drawing.Size(80, 22)
        Me.ComboBoxTrigger21.TabIndex = 4
        Me.ComboBoxTrigger21.Visible = False
        Me.LabelPriority21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPriority21.ForeColor = System.Drawing.Color.White
        Me.LabelPriority21.Image = CType(resources.GetObject("LabelPriority21.Image"), System.Drawing.Image)
        Me.LabelPriority21.Location = New System.Drawing.Point(224, 3)
        Me.LabelPriority21.Name = "LabelPriority21"
        Me.LabelPriority21.Size = New System.Drawing.Size(59, 19)
        Me.LabelPriority21.TabIndex = 3
        Me.LabelPriority21.Text = "1"
        Me.LabelPriority21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelPriority21.Visible = False
        Me.ComboBoxInput21.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxInput21.Items.AddRange(New Object() {"IN1", "IN2", "IN3", "IN4", "IN5", "IN6", "IN7", "IN8"})
        Me.ComboBoxInput21.Location = New System.Drawing.Point(144, 1)
        Me.ComboBoxInput21.Name = "ComboBoxInput21"
        Me.ComboBoxInput21.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxInput21.TabIndex = 2
        Me.ComboBoxInput21.Visible = False
        Me.ComboBoxUse21.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxUse21.Items.AddRange(New Object() {"NONE", "ROUTE", "BGMEND", "BASE"})
        Me.ComboBoxUse21.Location = New System.Drawing.Point(64, 1)
        Me.ComboBoxUse21.Name = "ComboBoxUse21"
        Me.ComboBoxUse21.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxUse21.TabIndex = 1
        Me.LabelEventNo21.BackColor = System.Drawing.Color.Transparent
        Me.LabelEventNo21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEventNo21.ForeColor = System.Drawing.Color.White
        Me.LabelEventNo21.Location = New System.Drawing.Point(14, 0)
        Me.LabelEventNo21.Name = "LabelEventNo21"
        Me.LabelEventNo21.Size = New System.Drawing.Size(48, 25)
        Me.LabelEventNo21.TabIndex = 0
        Me.LabelEventNo21.Text = "No.21"
        Me.LabelEventNo21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Panel29.BackgroundImage = CType(resources.GetObject("Panel29.BackgroundImage"), System.Drawing.Image)
        Me.Panel29.Controls.Add(Me.ComboBoxEventSelection203)
        Me.Panel29.Controls.Add(Me.ComboBoxEventSelection202)
        Me.Panel29.Controls.Add(Me.ComboBoxEventSelection201)
        Me.Panel29.Controls.Add(Me.PictureBoxInOut208)
        Me.Panel29.Controls.Add(Me.PictureBoxInOut207)
        Me.Panel29.Controls.Add(Me.PictureBoxInOut206)
        Me.Panel29.Controls.Add(Me.PictureBoxInOut205)
        Me.Panel29.Controls.Add(Me.PictureBoxInOut204)
        Me.Panel29.Controls.Add(Me.PictureBoxInOut203)
        Me.Panel29.Controls.Add(Me.PictureBoxInOut202)
        Me.Panel29.Controls.Add(Me.PictureBoxInOut201)
        Me.Panel29.Controls.Add(Me.ComboBoxEventSelection204)
        Me.Panel29.Controls.Add(Me.ComboBoxSyncOut20)
        Me.Panel29.Controls.Add(Me.ComboBoxBusyInput20)
        Me.Panel29.Controls.Add(Me.ComboBoxSignal20)
        Me.Panel29.Controls.Add(Me.ComboBoxTrigger20)
        Me.Panel29.Controls.Add(Me.LabelPriority20)
        Me.Panel29.Controls.Add(Me.ComboBoxInput20)
        Me.Panel29.Controls.Add(Me.ComboBoxUse20)
        Me.Panel29.Controls.Add(Me.LabelEventNo20)
        Me.Panel29.Location = New System.Drawing.Point(16, 704)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(960, 25)
        Me.Panel29.TabIndex = 85
        Me.ComboBoxEventSelection203.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection203.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection203.Location = New System.Drawing.Point(800, 1)
        Me.ComboBoxEventSelection203.Name = "ComboBoxEventSelection203"
        Me.ComboBoxEventSelection203.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection203.TabIndex = 121
        Me.ComboBoxEventSelection203.Visible = False
        Me.ComboBoxEventSelection202.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection202.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection202.Location = New System.Drawing.Point(720, 1)
        Me.ComboBoxEventSelection202.Name = "ComboBoxEventSelection202"
        Me.ComboBoxEventSelection202.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection202.TabIndex = 120
        Me.ComboBoxEventSelection202.Visible = False
        Me.ComboBoxEventSelection201.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection201.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection201.Location = New System.Drawing.Point(640, 1)
        Me.ComboBoxEventSelection201.Name = "ComboBoxEventSelection201"
        Me.ComboBoxEventSelection201.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection201.TabIndex = 119
        Me.ComboBoxEventSelection201.Visible = False
        Me.PictureBoxInOut208.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut208.Location = New System.Drawing.Point(610, 6)
        Me.PictureBoxInOut208.Name = "PictureBoxInOut208"
        Me.PictureBoxInOut208.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut208.TabIndex = 116
        Me.PictureBoxInOut208.TabStop = False
        Me.PictureBoxInOut208.Visible = False
        Me.PictureBoxInOut207.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut207.Location = New System.Drawing.Point(578, 6)
        Me.PictureBoxInOut207.Name = "PictureBoxInOut207"
        Me.PictureBoxInOut207.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut207.TabIndex = 115
        Me.PictureBoxInOut207.TabStop = False
        Me.PictureBoxInOut207.Visible = False
        Me.PictureBoxInOut206.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut206.Location = New System.Drawing.Point(546, 6)
        Me.PictureBoxInOut206.Name = "PictureBoxInOut206"
        Me.PictureBoxInOut206.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut206.TabIndex = 114
        Me.PictureBoxInOut206.TabStop = False
        Me.PictureBoxInOut206.Visible = False
        Me.PictureBoxInOut205.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut205.Location = New System.Drawing.Point(514, 6)
        Me.PictureBoxInOut205.Name = "PictureBoxInOut205"
        Me.PictureBoxInOut205.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut205.TabIndex = 113
        Me.PictureBoxInOut205.TabStop = False
        Me.PictureBoxInOut205.Visible = False
        Me.PictureBoxInOut204.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut204.Location = New System.Drawing.Point(482, 6)
        Me.PictureBoxInOut204.Name = "PictureBoxInOut204"
        Me.PictureBoxInOut204.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut204.TabIndex = 112
        Me.PictureBoxInOut204.TabStop = False
        Me.PictureBoxInOut204.Visible = False
        Me.PictureBoxInOut203.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut203.Location = New System.Drawing.Point(450, 6)
        Me.PictureBoxInOut203.Name = "PictureBoxInOut203"
        Me.PictureBoxInOut203.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut203.TabIndex = 111
        Me.PictureBoxInOut203.TabStop = False
        Me.PictureBoxInOut203.Visible = False
        Me.PictureBoxInOut202.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut202.Location = New System.Drawing.Point(418, 6)
        Me.PictureBoxInOut202.Name = "PictureBoxInOut202"
        Me.PictureBoxInOut202.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut202.TabIndex = 110
        Me.PictureBoxInOut202.TabStop = False
        Me.PictureBoxInOut202.Visible = False
        Me.PictureBoxInOut201.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut201.Location = New System.Drawing.Point(386, 6)
        Me.PictureBoxInOut201.Name = "PictureBoxInOut201"
        Me.PictureBoxInOut201.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut201.TabIndex = 109
        Me.PictureBoxInOut201.TabStop = False
        Me.PictureBoxInOut201.Visible = False
        Me.ComboBoxEventSelection204.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection204.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection204.Location = New System.Drawing.Point(880, 1)
        Me.ComboBoxEventSelection204.Name = "ComboBoxEventSelection204"
        Me.ComboBoxEventSelection204.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection204.TabIndex = 8
        Me.ComboBoxEventSelection204.Visible = False
        Me.ComboBoxSyncOut20.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSyncOut20.Items.AddRange(New Object() {"C-OUT1", "C-OUT2", "C-OUT3", "C-OUT4", "C-OUT5", "C-OUT6", "C-OUT7", "C-OUT8", "C-OUT9", "C-OUT10", "C-OUT11", "C-OUT12"})
        Me.ComboBoxSyncOut20.Location = New System.Drawing.Point(800, 1)
        Me.ComboBoxSyncOut20.Name = "ComboBoxSyncOut20"
        Me.ComboBoxSyncOut20.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxSyncOut20.TabIndex = 7
        Me.ComboBoxSyncOut20.Visible = False
        Me.ComboBoxBusyInput20.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxBusyInput20.Items.AddRange(New Object() {"OFF", "C-IN1", "C-IN2", "C-IN3", "C-IN4", "C-IN5", "C-IN6", "C-IN7", "C-IN8", "C-IN9", "C-IN10", "C-IN11", "C-IN12"})
        Me.ComboBoxBusyInput20.Location = New System.Drawing.Point(720, 1)
        Me.ComboBoxBusyInput20.Name = "ComboBoxBusyInput20"
        Me.ComboBoxBusyInput20.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxBusyInput20.TabIndex = 6
        Me.ComboBoxBusyInput20.Visible = False
        Me.ComboBoxSignal20.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSignal20.Items.AddRange(New Object() {"LEVEL", "PULSE"})
        Me.ComboBoxSignal20.Location = New System.Drawing.Point(640, 1)
        Me.ComboBoxSignal20.Name = "ComboBoxSignal20"
        Me.ComboBoxSignal20.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxSignal20.TabIndex = 5
        Me.ComboBoxSignal20.Visible = False
        Me.ComboBoxTrigger20.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTrigger20.Items.AddRange(New Object() {"NONE", "VOX", "C-IN1", "C-IN2", "C-IN3", "C-IN4", "C-IN5", "C-IN6", "C-IN7", "C-IN8", "C-IN9", "C-IN10", "C-IN11", "C-IN12"})
        Me.ComboBoxTrigger20.Location = New System.Drawing.Point(288, 1)
        Me.ComboBoxTrigger20.Name = "ComboBoxTrigger20"
        Me.ComboBoxTrigger20.Size = New System.Drawing.Size(80, 22)
        Me.ComboBoxTrigger20.TabIndex = 4
        Me.ComboBoxTrigger20.Visible = False
        Me.LabelPriority20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPriority20.ForeColor = System.Drawing.Color.White
        Me.LabelPriority20.Image = CType(resources.GetObject("LabelPriority20.Image"), System.Drawing.Image)
        Me.LabelPriority20.Location = New System.Drawing.Point(224, 3)
        Me.LabelPriority20.Name = "LabelPriority20"
        Me.LabelPriority20.Size = New System.Drawing.Size(59, 19)
        Me.LabelPriority20.TabIndex = 3
        Me.LabelPriority20.Text = "1"
        Me.LabelPriority20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelPriority20.Visible = False
        Me.ComboBoxInput20.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxInput20.Items.AddRange(New Object() {"IN1", "IN2", "IN3", "IN4", "IN5", "IN6", "IN7", "IN8"})
        Me.ComboBoxInput20.Location = New System.Drawing.Point(144, 1)
        Me.ComboBoxInput20.Name = "ComboBoxInput20"
        Me.ComboBoxInput20.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxInput20.TabIndex = 2
        Me.ComboBoxInput20.Visible = False
        Me.ComboBoxUse20.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxUse20.Items.AddRange(New Object() {"NONE", "ROUTE", "BGMEND", "BASE"})
        Me.ComboBoxUse20.Location = New System.Drawing.Point(64, 1)
        Me.ComboBoxUse20.Name = "ComboBoxUse20"
        Me.ComboBoxUse20.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxUse20.TabIndex = 1
        Me.LabelEventNo20.BackColor = System.Drawing.Color.Transparent
        Me.LabelEventNo20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEventNo20.ForeColor = System.Drawing.Color.White
        Me.LabelEventNo20.Location = New System.Drawing.Point(14, 0)
        Me.LabelEventNo20.Name = "LabelEventNo20"
        Me.LabelEventNo20.Size = New System.Drawing.Size(48, 25)
        Me.LabelEventNo20.TabIndex = 0
        Me.LabelEventNo20.Text = "No.20"
        Me.LabelEventNo20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Panel30.BackgroundImage = CType(resources.GetObject("Panel30.BackgroundImage"), System.Drawing.Image)
        Me.Panel30.Controls.Add(Me.ComboBoxEventSelection193)
        Me.Panel30.Controls.Add(Me.ComboBoxEventSelection192)
        Me.Panel30.Controls.Add(Me.ComboBoxEventSelection191)
        Me.Panel30.Controls.Add(Me.PictureBoxInOut198)
        Me.Panel30.Controls.Add(Me.PictureBoxInOut197)
        Me.Panel30.Controls.Add(Me.PictureBoxInOut196)
        Me.Panel30.Controls.Add(Me.PictureBoxInOut195)
        Me.Panel30.Controls.Add(Me.PictureBoxInOut194)
        Me.Panel30.Controls.Add(Me.PictureBoxInOut193)
        Me.Panel30.Controls.Add(Me.PictureBoxInOut192)
        Me.Panel30.Controls.Add(Me.PictureBoxInOut191)
        Me.Panel30.Controls.Add(Me.ComboBoxEventSelection194)
        Me.Panel30.Controls.Add(Me.ComboBoxSyncOut19)
        Me.Panel30.Controls.Add(Me.ComboBoxBusyInput19)
        Me.Panel30.Controls.Add(Me.ComboBoxSignal19)
        Me.Panel30.Controls.Add(Me.ComboBoxTrigger19)
        Me.Panel30.Controls.Add(Me.LabelPriority19)
        Me.Panel30.Controls.Add(Me.ComboBoxInput19)
        Me.Panel30.Controls.Add(Me.ComboBoxUse19)
        Me.Panel30.Controls.Add(Me.LabelEventNo19)
        Me.Panel30.Location = New System.Drawing.Point(16, 672)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(960, 25)
        Me.Panel30.TabIndex = 84
        Me.ComboBoxEventSelection193.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection193.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection193.Location = New System.Drawing.Point(800, 1)
        Me.ComboBoxEventSelection193.Name = "ComboBoxEventSelection193"
        Me.ComboBoxEventSelection193.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection193.TabIndex = 121
        Me.ComboBoxEventSelection193.Visible = False
        Me.ComboBoxEventSelection192.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection192.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection192.Location = New System.Drawing.Point(720, 1)
        Me.ComboBoxEventSelection192.Name = "ComboBoxEventSelection192"
        Me.ComboBoxEventSelection192.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection192.TabIndex = 120
        Me.ComboBoxEventSelection192.Visible = False
        Me.ComboBoxEventSelection191.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection191.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection191.Location = New System.Drawing.Point(640, 1)
        Me.ComboBoxEventSelection191.Name = "ComboBoxEventSelection191"
        Me.ComboBoxEventSelection191.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection191.TabIndex = 119
        Me.ComboBoxEventSelection191.Visible = False
        Me.PictureBoxInOut198.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut198.Location = New System.Drawing.Point(610, 6)
        Me.PictureBoxInOut198.Name = "PictureBoxInOut198"
        Me.PictureBoxInOut198.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut198.TabIndex = 116
        Me.PictureBoxInOut198.TabStop = False
        Me.PictureBoxInOut198.Visible = False
        Me.PictureBoxInOut197.BackColor = System.Drawing.Color.White
    End Sub

#End Region

End Class
