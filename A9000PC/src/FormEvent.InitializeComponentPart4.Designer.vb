Partial Public Class FormEvent
    Inherits System.Windows.Forms.Form

#Region " Windows ƒtƒH[ƒ€ ƒfƒUƒCƒi‚Å¶¬‚³‚ê‚½ƒR[ƒh "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormEvent))
        ComboBoxInput5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxInput5.Items.AddRange(New Object() {"IN1", "IN2", "IN3", "IN4", "IN5", "IN6", _
        "IN7", "IN8"})
        Me.ComboBoxInput5.Location = New System.Drawing.Point(144, 1)
        Me.ComboBoxInput5.Name = "ComboBoxInput5"
        Me.ComboBoxInput5.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxInput5.TabIndex = 2
        Me.ComboBoxUse5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxUse5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxUse5.Items.AddRange(New Object() {"NONE", "ROUTE", "BGMEND", "BASE"})
        Me.ComboBoxUse5.Location = New System.Drawing.Point(64, 1)
        Me.ComboBoxUse5.Name = "ComboBoxUse5"
        Me.ComboBoxUse5.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxUse5.TabIndex = 1
        Me.LabelEventNo5.BackColor = System.Drawing.Color.Transparent
        Me.LabelEventNo5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEventNo5.ForeColor = System.Drawing.Color.White
        Me.LabelEventNo5.Location = New System.Drawing.Point(14, 0)
        Me.LabelEventNo5.Name = "LabelEventNo5"
        Me.LabelEventNo5.Size = New System.Drawing.Size(48, 25)
        Me.LabelEventNo5.TabIndex = 0
        Me.LabelEventNo5.Text = "No.05"
        Me.LabelEventNo5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Panel15.BackgroundImage = CType(resources.GetObject("Panel15.BackgroundImage"), System.Drawing.Image)
        Me.Panel15.Controls.Add(Me.ComboBoxEventSelection083)
        Me.Panel15.Controls.Add(Me.ComboBoxEventSelection082)
        Me.Panel15.Controls.Add(Me.ComboBoxEventSelection081)
        Me.Panel15.Controls.Add(Me.PictureBoxInOut088)
        Me.Panel15.Controls.Add(Me.PictureBoxInOut087)
        Me.Panel15.Controls.Add(Me.PictureBoxInOut086)
        Me.Panel15.Controls.Add(Me.PictureBoxInOut085)
        Me.Panel15.Controls.Add(Me.PictureBoxInOut084)
        Me.Panel15.Controls.Add(Me.PictureBoxInOut083)
        Me.Panel15.Controls.Add(Me.PictureBoxInOut082)
        Me.Panel15.Controls.Add(Me.PictureBoxInOut081)
        Me.Panel15.Controls.Add(Me.ComboBoxEventSelection084)
        Me.Panel15.Controls.Add(Me.ComboBoxSyncOut8)
        Me.Panel15.Controls.Add(Me.ComboBoxBusyInput8)
        Me.Panel15.Controls.Add(Me.ComboBoxSignal8)
        Me.Panel15.Controls.Add(Me.ComboBoxTrigger8)
        Me.Panel15.Controls.Add(Me.LabelPriority8)
        Me.Panel15.Controls.Add(Me.ComboBoxInput8)
        Me.Panel15.Controls.Add(Me.ComboBoxUse8)
        Me.Panel15.Controls.Add(Me.LabelEventNo8)
        Me.Panel15.Location = New System.Drawing.Point(16, 320)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(960, 25)
        Me.Panel15.TabIndex = 73
        Me.ComboBoxEventSelection083.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection083.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", _
        "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection083.Location = New System.Drawing.Point(800, 1)
        Me.ComboBoxEventSelection083.Name = "ComboBoxEventSelection083"
        Me.ComboBoxEventSelection083.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection083.TabIndex = 121
        Me.ComboBoxEventSelection083.Visible = False
        Me.ComboBoxEventSelection082.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection082.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEventSelection082.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", _
        "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection082.Location = New System.Drawing.Point(720, 1)
        Me.ComboBoxEventSelection082.Name = "ComboBoxEventSelection082"
        Me.ComboBoxEventSelection082.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection082.TabIndex = 120
        Me.ComboBoxEventSelection082.Visible = False
        Me.ComboBoxEventSelection081.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection081.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEventSelection081.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", _
        "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection081.Location = New System.Drawing.Point(640, 1)
        Me.ComboBoxEventSelection081.Name = "ComboBoxEventSelection081"
        Me.ComboBoxEventSelection081.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection081.TabIndex = 119
        Me.ComboBoxEventSelection081.Visible = False
        Me.PictureBoxInOut088.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut088.Location = New System.Drawing.Point(610, 6)
        Me.PictureBoxInOut088.Name = "PictureBoxInOut088"
        Me.PictureBoxInOut088.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut088.TabIndex = 116
        Me.PictureBoxInOut088.TabStop = False
        Me.PictureBoxInOut087.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut087.Location = New System.Drawing.Point(578, 6)
        Me.PictureBoxInOut087.Name = "PictureBoxInOut087"
        Me.PictureBoxInOut087.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut087.TabIndex = 115
        Me.PictureBoxInOut087.TabStop = False
        Me.PictureBoxInOut086.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut086.Location = New System.Drawing.Point(546, 6)
        Me.PictureBoxInOut086.Name = "PictureBoxInOut086"
        Me.PictureBoxInOut086.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut086.TabIndex = 114
        Me.PictureBoxInOut086.TabStop = False
        Me.PictureBoxInOut085.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut085.Location = New System.Drawing.Point(514, 6)
        Me.PictureBoxInOut085.Name = "PictureBoxInOut085"
        Me.PictureBoxInOut085.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut085.TabIndex = 113
        Me.PictureBoxInOut085.TabStop = False
        Me.PictureBoxInOut084.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut084.Location = New System.Drawing.Point(482, 6)
        Me.PictureBoxInOut084.Name = "PictureBoxInOut084"
        Me.PictureBoxInOut084.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut084.TabIndex = 112
        Me.PictureBoxInOut084.TabStop = False
        Me.PictureBoxInOut083.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut083.Location = New System.Drawing.Point(450, 6)
        Me.PictureBoxInOut083.Name = "PictureBoxInOut083"
        Me.PictureBoxInOut083.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut083.TabIndex = 111
        Me.PictureBoxInOut083.TabStop = False
        Me.PictureBoxInOut082.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut082.Location = New System.Drawing.Point(418, 6)
        Me.PictureBoxInOut082.Name = "PictureBoxInOut082"
        Me.PictureBoxInOut082.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut082.TabIndex = 110
        Me.PictureBoxInOut082.TabStop = False
        Me.PictureBoxInOut081.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut081.Location = New System.Drawing.Point(386, 6)
        Me.PictureBoxInOut081.Name = "PictureBoxInOut081"
        Me.PictureBoxInOut081.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut081.TabIndex = 109
        Me.PictureBoxInOut081.TabStop = False
        Me.ComboBoxEventSelection084.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection084.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", _
        "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection084.Location = New System.Drawing.Point(880, 1)
        Me.ComboBoxEventSelection084.Name = "ComboBoxEventSelection084"
        Me.ComboBoxEventSelection084.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection084.TabIndex = 8
        Me.ComboBoxEventSelection084.Visible = False
        Me.ComboBoxSyncOut8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSyncOut8.Items.AddRange(New Object() {"C-OUT1", "C-OUT2", "C-OUT3", "C-OUT4", "C-OUT5", "C-OUT6", "C-OUT7", "C-OUT8", "C-OUT9", "C-OUT10", _
        "C-OUT11", "C-OUT12"})
        Me.ComboBoxSyncOut8.Location = New System.Drawing.Point(800, 1)
        Me.ComboBoxSyncOut8.Name = "ComboBoxSyncOut8"
        Me.ComboBoxSyncOut8.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxSyncOut8.TabIndex = 7
        Me.ComboBoxBusyInput8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxBusyInput8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxBusyInput8.Items.AddRange(New Object() {"OFF", "C-IN1", "C-IN2", "C-IN3", "C-IN4", "C-IN5", "C-IN6", "C-IN7", "C-IN8", "C-IN9", _
        "C-IN10", "C-IN11", "C-IN12"})
        Me.ComboBoxBusyInput8.Location = New System.Drawing.Point(720, 1)
        Me.ComboBoxBusyInput8.Name = "ComboBoxBusyInput8"
        Me.ComboBoxBusyInput8.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxBusyInput8.TabIndex = 6
        Me.ComboBoxSignal8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSignal8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxSignal8.Items.AddRange(New Object() {"LEVEL", "PULSE"})
        Me.ComboBoxSignal8.Location = New System.Drawing.Point(640, 1)
        Me.ComboBoxSignal8.Name = "ComboBoxSignal8"
        Me.ComboBoxSignal8.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxSignal8.TabIndex = 5
        Me.ComboBoxTrigger8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTrigger8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxTrigger8.Items.AddRange(New Object() {"C-IN1", "C-IN2", "C-IN3", "C-IN4", "C-IN5", "C-IN6", "C-IN7", "C-IN8", "C-IN9", "C-IN10", _
        "C-IN11", "C-IN12"})
        Me.ComboBoxTrigger8.Location = New System.Drawing.Point(288, 1)
        Me.ComboBoxTrigger8.Name = "ComboBoxTrigger8"
        Me.ComboBoxTrigger8.Size = New System.Drawing.Size(80, 22)
        Me.ComboBoxTrigger8.TabIndex = 4
        Me.LabelPriority8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPriority8.ForeColor = System.Drawing.Color.White
        Me.LabelPriority8.Image = CType(resources.GetObject("LabelPriority8.Image"), System.Drawing.Image)
        Me.LabelPriority8.Location = New System.Drawing.Point(224, 3)
        Me.LabelPriority8.Name = "LabelPriority8"
        Me.LabelPriority8.Size = New System.Drawing.Size(59, 19)
        Me.LabelPriority8.TabIndex = 3
        Me.LabelPriority8.Text = "1"
        Me.LabelPriority8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ComboBoxInput8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxInput8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxInput8.Items.AddRange(New Object() {"IN1", "IN2", "IN3", "IN4", "IN5", "IN6", _
        "IN7", "IN8"})
        Me.ComboBoxInput8.Location = New System.Drawing.Point(144, 1)
        Me.ComboBoxInput8.Name = "ComboBoxInput8"
        Me.ComboBoxInput8.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxInput8.TabIndex = 2
        Me.ComboBoxUse8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxUse8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxUse8.Items.AddRange(New Object() {"NONE", "ROUTE", "BGMEND", "BASE"})
        Me.ComboBoxUse8.Location = New System.Drawing.Point(64, 1)
        Me.ComboBoxUse8.Name = "ComboBoxUse8"
        Me.ComboBoxUse8.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxUse8.TabIndex = 1
        Me.LabelEventNo8.BackColor = System.Drawing.Color.Transparent
        Me.LabelEventNo8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEventNo8.ForeColor = System.Drawing.Color.White
        Me.LabelEventNo8.Location = New System.Drawing.Point(14, 0)
        Me.LabelEventNo8.Name = "LabelEventNo8"
        Me.LabelEventNo8.Size = New System.Drawing.Size(48, 25)
        Me.LabelEventNo8.TabIndex = 0
        Me.LabelEventNo8.Text = "No.08"
        Me.LabelEventNo8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Panel16.BackgroundImage = CType(resources.GetObject("Panel16.BackgroundImage"), System.Drawing.Image)
        Me.Panel16.Controls.Add(Me.ComboBoxEventSelection073)
        Me.Panel16.Controls.Add(Me.ComboBoxEventSelection072)
        Me.Panel16.Controls.Add(Me.ComboBoxEventSelection071)
        Me.Panel16.Controls.Add(Me.PictureBoxInOut078)
        Me.Panel16.Controls.Add(Me.PictureBoxInOut077)
        Me.Panel16.Controls.Add(Me.PictureBoxInOut076)
        Me.Panel16.Controls.Add(Me.PictureBoxInOut075)
        Me.Panel16.Controls.Add(Me.PictureBoxInOut074)
        Me.Panel16.Controls.Add(Me.PictureBoxInOut073)
        Me.Panel16.Controls.Add(Me.PictureBoxInOut072)
        Me.Panel16.Controls.Add(Me.PictureBoxInOut071)
        Me.Panel16.Controls.Add(Me.ComboBoxEventSelection074)
        Me.Panel16.Controls.Add(Me.ComboBoxSyncOut7)
        Me.Panel16.Controls.Add(Me.ComboBoxBusyInput7)
        Me.Panel16.Controls.Add(Me.ComboBoxSignal7)
        Me.Panel16.Controls.Add(Me.ComboBoxTrigger7)
        Me.Panel16.Controls.Add(Me.LabelPriority7)
        Me.Panel16.Controls.Add(Me.ComboBoxInput7)
        Me.Panel16.Controls.Add(Me.ComboBoxUse7)
        Me.Panel16.Controls.Add(Me.LabelEventNo7)
        Me.Panel16.Location = New System.Drawing.Point(16, 288)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(960, 25)
        Me.Panel16.TabIndex = 72
        Me.ComboBoxEventSelection073.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection073.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", _
        "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection073.Location = New System.Drawing.Point(800, 1)
        Me.ComboBoxEventSelection073.Name = "ComboBoxEventSelection073"
        Me.ComboBoxEventSelection073.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection073.TabIndex = 121
        Me.ComboBoxEventSelection073.Visible = False
        Me.ComboBoxEventSelection072.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection072.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEventSelection072.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", _
        "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection072.Location = New System.Drawing.Point(720, 1)
        Me.ComboBoxEventSelection072.Name = "ComboBoxEventSelection072"
        Me.ComboBoxEventSelection072.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection072.TabIndex = 120
        Me.ComboBoxEventSelection072.Visible = False
        Me.ComboBoxEventSelection071.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection071.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEventSelection071.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", _
        "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection071.Location = New System.Drawing.Point(640, 1)
        Me.ComboBoxEventSelection071.Name = "ComboBoxEventSelection071"
        Me.ComboBoxEventSelection071.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection071.TabIndex = 119
        Me.ComboBoxEventSelection071.Visible = False
        Me.PictureBoxInOut078.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut078.Location = New System.Drawing.Point(610, 6)
        Me.PictureBoxInOut078.Name = "PictureBoxInOut078"
        Me.PictureBoxInOut078.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut078.TabIndex = 116
        Me.PictureBoxInOut078.TabStop = False
        Me.PictureBoxInOut077.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut077.Location = New System.Drawing.Point(578, 6)
        Me.PictureBoxInOut077.Name = "PictureBoxInOut077"
        Me.PictureBoxInOut077.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut077.TabIndex = 115
        Me.PictureBoxInOut077.TabStop = False
        Me.PictureBoxInOut076.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut076.Location = New System.Drawing.Point(546, 6)
        Me.PictureBoxInOut076.Name = "PictureBoxInOut076"
        Me.PictureBoxInOut076.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut076.TabIndex = 114
        Me.PictureBoxInOut076.TabStop = False
        Me.PictureBoxInOut075.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut075.Location = New System.Drawing.Point(514, 6)
        Me.PictureBoxInOut075.Name = "PictureBoxInOut075"
        Me.PictureBoxInOut075.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut075.TabIndex = 113
        Me.PictureBoxInOut075.TabStop = False
        Me.PictureBoxInOut074.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut074.Location = New System.Drawing.Point(482, 6)
        Me.PictureBoxInOut074.Name = "PictureBoxInOut074"
        Me.PictureBoxInOut074.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut074.TabIndex = 112
        Me.PictureBoxInOut074.TabStop = False
        Me.PictureBoxInOut073.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut073.Location = New System.Drawing.Point(450, 6)
        Me.PictureBoxInOut073.Name = "PictureBoxInOut073"
        Me.PictureBoxInOut073.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut073.TabIndex = 111
        Me.PictureBoxInOut073.TabStop = False
        Me.PictureBoxInOut072.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut072.Location = New System.Drawing.Point(418, 6)
        Me.PictureBoxInOut072.Name = "PictureBoxInOut072"
        Me.PictureBoxInOut072.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut072.TabIndex = 110
        Me.PictureBoxInOut072.TabStop = False
        Me.PictureBoxInOut071.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut071.Location = New System.Drawing.Point(386, 6)
        Me.PictureBoxInOut071.Name = "PictureBoxInOut071"
        Me.PictureBoxInOut071.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut071.TabIndex = 109
        Me.PictureBoxInOut071.TabStop = False
        Me.ComboBoxEventSelection074.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection074.Items.AddRange(New Object() {"2", "1"})
        Me.ComboBoxEventSelection074.Location = New System.Drawing.Point(880, 1)
        Me.ComboBoxEventSelection074.Name = "ComboBoxEventSelection074"
        Me.ComboBoxEventSelection074.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection074.TabIndex = 8
        Me.ComboBoxEventSelection074.Visible = False
        Me.ComboBoxSyncOut7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSyncOut7.Items.AddRange(New Object() {"C-OUT1", "C-OUT2", "C-OUT3", "C-OUT4", "C-OUT5", "C-OUT6", "C-OUT7", "C-OUT8", "C-OUT9", "C-OUT10", _
        "C-OUT11", "C-OUT12"})
        Me.ComboBoxSyncOut7.Location = New System.Drawing.Point(800, 1)
        Me.ComboBoxSyncOut7.Name = "ComboBoxSyncOut7"
        Me.ComboBoxSyncOut7.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxSyncOut7.TabIndex = 7
        Me.ComboBoxBusyInput7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxBusyInput7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxBusyInput7.Items.AddRange(New Object() {"OFF", "C-IN1", "C-IN2", "C-IN3", "C-IN4", "C-IN5", "C-IN6", "C-IN7", "C-IN8", "C-IN9", _
        "C-IN10", "C-IN11", "C-IN12"})
        Me.ComboBoxBusyInput7.Location = New System.Drawing.Point(720, 1)
        Me.ComboBoxBusyInput7.Name = "ComboBoxBusyInput7"
        Me.ComboBoxBusyInput7.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxBusyInput7.TabIndex = 6
        Me.ComboBoxSignal7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSignal7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxSignal7.Items.AddRange(New Object() {"LEVEL", "PULSE"})
        Me.ComboBoxSignal7.Location = New System.Drawing.Point(640, 1)
        Me.ComboBoxSignal7.Name = "ComboBoxSignal7"
        Me.ComboBoxSignal7.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxSignal7.TabIndex = 5
        Me.ComboBoxTrigger7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTrigger7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxTrigger7.Items.AddRange(New Object() {"NONE", "C-IN1", "C-IN2", "C-IN3", "C-IN4", "C-IN5", "C-IN6", "C-IN7", "C-IN8", "C-IN9", _
        "C-IN10", "C-IN11", "C-IN12"})
        Me.ComboBoxTrigger7.Location = New System.Drawing.Point(288, 1)
        Me.ComboBoxTrigger7.Name = "ComboBoxTrigger7"
        Me.ComboBoxTrigger7.Size = New System.Drawing.Size(80, 22)
        Me.ComboBoxTrigger7.TabIndex = 4
        Me.LabelPriority7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPriority7.ForeColor = System.Drawing.Color.White
        Me.LabelPriority7.Image = CType(resources.GetObject("LabelPriority7.Image"), System.Drawing.Image)
        Me.LabelPriority7.Location = New System.Drawing.Point(224, 3)
        Me.LabelPriority7.Name = "LabelPriority7"
        Me.LabelPriority7.Size = New System.Drawing.Size(59, 19)
        Me.LabelPriority7.TabIndex = 3
        Me.LabelPriority7.Text = "1"
        Me.LabelPriority7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ComboBoxInput7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxInput7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxInput7.Items.AddRange(New Object() {"IN1", "IN2", "IN3", "IN4", "IN5", "IN6", _
        "IN7", "IN8"})
        Me.ComboBoxInput7.Location = New System.Drawing.Point(144, 1)
        Me.ComboBoxInput7.Name = "ComboBoxInput7"
        Me.ComboBoxInput7.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxInput7.TabIndex = 2
        Me.ComboBoxUse7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxUse7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxUse7.Items.AddRange(New Object() {"NONE", "ROUTE", "BGMEND", "BASE"})
        Me.ComboBoxUse7.Location = New System.Drawing.Point(64, 1)
        Me.ComboBoxUse7.Name = "ComboBoxUse7"
        Me.ComboBoxUse7.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxUse7.TabIndex = 1
        Me.LabelEventNo7.BackColor = System.Drawing.Color.Transparent
        Me.LabelEventNo7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEventNo7.ForeColor = System.Drawing.Color.White
        Me.LabelEventNo7.Location = New System.Drawing.Point(14, 0)
        Me.LabelEventNo7.Name = "LabelEventNo7"
        Me.LabelEventNo7.Size = New System.Drawing.Size(48, 25)
        Me.LabelEventNo7.TabIndex = 0
        Me.LabelEventNo7.Text = "No.07"
        Me.LabelEventNo7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Panel17.BackgroundImage = CType(resources.GetObject("Panel17.BackgroundImage"), System.Drawing.Image)
        Me.Panel17.Controls.Add(Me.ComboBoxEventSelection163)
        Me.Panel17.Controls.Add(Me.ComboBoxEventSelection162)
        Me.Panel17.Controls.Add(Me.ComboBoxEventSelection161)
        Me.Panel17.Controls.Add(Me.PictureBoxInOut168)
        Me.Panel17.Controls.Add(Me.PictureBoxInOut167)
        Me.Panel17.Controls.Add(Me.PictureBoxInOut166)
        Me.Panel17.Controls.Add(Me.PictureBoxInOut165)
        Me.Panel17.Controls.Add(Me.PictureBoxInOut164)
        Me.Panel17.Controls.Add(Me.PictureBoxInOut163)
        Me.Panel17.Controls.Add(Me.PictureBoxInOut162)
        Me.Panel17.Controls.Add(Me.PictureBoxInOut161)
        Me.Panel17.Controls.Add(Me.ComboBoxEventSelection164)
        Me.Panel17.Controls.Add(Me.ComboBoxSyncOut16)
        Me.Panel17.Controls.Add(Me.ComboBoxBusyInput16)
        Me.Panel17.Controls.Add(Me.ComboBoxSignal16)
        Me.Panel17.Controls.Add(Me.ComboBoxTrigger16)
        Me.Panel17.Controls.Add(Me.LabelPriority16)
        Me.Panel17.Controls.Add(Me.ComboBoxInput16)
        Me.Panel17.Controls.Add(Me.ComboBoxUse16)
        Me.Panel17.Controls.Add(Me.LabelEventNo16)
        Me.Panel17.Location = New System.Drawing.Point(16, 576)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(960, 25)
        Me.Panel17.TabIndex = 81
        Me.ComboBoxEventSelection163.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection163.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", _
        "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection163.Location = New System.Drawing.Point(800, 1)
        Me.ComboBoxEventSelection163.Name = "ComboBoxEventSelection163"
        Me.ComboBoxEventSelection163.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection163.TabIndex = 121
        Me.ComboBoxEventSelection163.Visible = False
        Me.ComboBoxEventSelection162.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection162.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEventSelection162.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", _
        "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection162.Location = New System.Drawing.Point(720, 1)
        Me.ComboBoxEventSelection162.Name = "ComboBoxEventSelection162"
        Me.ComboBoxEventSelection162.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection162.TabIndex = 120
        Me.ComboBoxEventSelection162.Visible = False
        Me.ComboBoxEventSelection161.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection161.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEventSelection161.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", _
        "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection161.Location = New System.Drawing.Point(640, 1)
        Me.ComboBoxEventSelection161.Name = "ComboBoxEventSelection161"
        Me.ComboBoxEventSelection161.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection161.TabIndex = 119
        Me.ComboBoxEventSelection161.Visible = False
        Me.PictureBoxInOut168.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut168.Location = New System.Drawing.Point(610, 6)
        Me.PictureBoxInOut168.Name = "PictureBoxInOut168"
        Me.PictureBoxInOut168.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut168.TabIndex = 116
        Me.PictureBoxInOut168.TabStop = False
        Me.PictureBoxInOut168.Visible = False
        Me.PictureBoxInOut167.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut167.Location = New System.Drawing.Point(578, 6)
        Me.PictureBoxInOut167.Name = "PictureBoxInOut167"
        Me.PictureBoxInOut167.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut167.TabIndex = 115
        Me.PictureBoxInOut167.TabStop = False
        Me.PictureBoxInOut167.Visible = False
        Me.PictureBoxInOut166.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut166.Location = New System.Drawing.Point(546, 6)
        Me.PictureBoxInOut166.Name = "PictureBoxInOut166"
        Me.PictureBoxInOut166.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut166.TabIndex = 114
        Me.PictureBoxInOut166.TabStop = False
        Me.PictureBoxInOut166.Visible = False
        Me.PictureBoxInOut165.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut165.Location = New System.Drawing.Point(514, 6)
        Me.PictureBoxInOut165.Name = "PictureBoxInOut165"
        Me.PictureBoxInOut165.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut165.TabIndex = 113
        Me.PictureBoxInOut165.TabStop = False
        Me.PictureBoxInOut165.Visible = False
        Me.PictureBoxInOut164.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut164.Location = New System.Drawing.Point(482, 6)
        Me.PictureBoxInOut164.Name = "PictureBoxInOut164"
        Me.PictureBoxInOut164.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut164.TabIndex = 112
        Me.PictureBoxInOut164.TabStop = False
        Me.PictureBoxInOut164.Visible = False
        Me.PictureBoxInOut163.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut163.Location = New System.Drawing.Point(450, 6)
        Me.PictureBoxInOut163.Name = "PictureBoxInOut163"
        Me.PictureBoxInOut163.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut163.TabIndex = 111
        Me.PictureBoxInOut163.TabStop = False
        Me.PictureBoxInOut163.Visible = False
        Me.PictureBoxInOut162.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut162.Location = New System.Drawing.Point(418, 6)
        Me.PictureBoxInOut162.Name = "PictureBoxInOut162"
        Me.PictureBoxInOut162.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut162.TabIndex = 110
        Me.PictureBoxInOut162.TabStop = False
        Me.PictureBoxInOut162.Visible = False
        Me.PictureBoxInOut161.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut161.Location = New System.Drawing.Point(386, 6)
        Me.PictureBoxInOut161.Name = "PictureBoxInOut161"
        Me.PictureBoxInOut161.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut161.TabIndex = 109
        Me.PictureBoxInOut161.TabStop = False
        Me.PictureBoxInOut161.Visible = False
        Me.ComboBoxEventSelection164.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection164.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", _
        "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection164.Location = New System.Drawing.Point(880, 1)
        Me.ComboBoxEventSelection164.Name = "ComboBoxEventSelection164"
        Me.ComboBoxEventSelection164.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection164.TabIndex = 8
        Me.ComboBoxEventSelection164.Visible = False
        Me.ComboBoxSyncOut16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSyncOut16.Items.AddRange(New Object() {"C-OUT1", "C-OUT2", "C-OUT3", "C-OUT4", "C-OUT5", "C-OUT6", "C-OUT7", "C-OUT8", "C-OUT9", "C-OUT10", _
        "C-OUT11", "C-OUT12"})
        Me.ComboBoxSyncOut16.Location = New System.Drawing.Point(800, 1)
        Me.ComboBoxSyncOut16.Name = "ComboBoxSyncOut16"
        Me.ComboBoxSyncOut16.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxSyncOut16.TabIndex = 7
        Me.ComboBoxSyncOut16.Visible = False
        Me.ComboBoxBusyInput16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxBusyInput16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxBusyInput16.Items.AddRange(New Object() {"OFF", "C-IN1", "C-IN2", "C-IN3", "C-IN4", "C-IN5", "C-IN6", "C-IN7", "C-IN8", "C-IN9", _
        "C-IN10", "C-IN11", "C-IN12"})
        Me.ComboBoxBusyInput16.Location = New System.Drawing.Point(720, 1)
        Me.ComboBoxBusyInput16.Name = "ComboBoxBusyInput16"
        Me.ComboBoxBusyInput16.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxBusyInput16.TabIndex = 6
        Me.ComboBoxBusyInput16.Visible = False
        Me.ComboBoxSignal16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSignal16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxSignal16.Items.AddRange(New Object() {"LEVEL", "PULSE"})
        Me.ComboBoxSignal16.Location = New System.Drawing.Point(640, 1)
        Me.ComboBoxSignal16.Name = "ComboBoxSignal16"
        Me.ComboBoxSignal16.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxSignal16.TabIndex = 5
        Me.ComboBoxSignal16.Visible = False
        Me.ComboBoxTrigger16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTrigger16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxTrigger16.Items.AddRange(New Object() {"NONE", "VOX", "C-IN1", "C-IN2", "C-IN3", "C-IN4", "C-IN5", "C-IN6", "C-IN7", "C-IN8", _
        "C-IN9", "C-IN10", "C-IN11", "C-IN12"})
        Me.ComboBoxTrigger16.Location = New System.Drawing.Point(288, 1)
        Me.ComboBoxTrigger16.Name = "ComboBoxTrigger16"
        Me.ComboBoxTrigger16.Size = New System.Drawing.Size(80, 22)
        Me.ComboBoxTrigger16.TabIndex = 4
        Me.ComboBoxTrigger16.Visible = False
        Me.LabelPriority16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPriority16.ForeColor = System.Drawing.Color.White
        Me.LabelPriority16.Image = CType(resources.GetObject("LabelPriority16.Image"), System.Drawing.Image)
        Me.LabelPriority16.Location = New System.Drawing.Point(224, 3)
        Me.LabelPriority16.Name = "LabelPriority16"
        Me.LabelPriority16.Size = New System.Drawing.Size(59, 19)
        Me.LabelPriority16.TabIndex = 3
        Me.LabelPriority16.Text = "1"
        Me.LabelPriority16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelPriority16.Visible = False
        Me.ComboBoxInput16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxInput16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxInput16.Items.AddRange(New Object() {"IN1", "IN2", "IN3", "IN4", "IN5", "IN6", _
        "IN7", "IN8"})
        Me.ComboBoxInput16.Location = New System.Drawing.Point(144, 1)
        Me.ComboBoxInput16.Name = "ComboBoxInput16"
        Me.ComboBoxInput16.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxInput16.TabIndex = 2
        Me.ComboBoxInput16.Visible = False
        Me.ComboBoxUse16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxUse16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxUse16.Items.AddRange(New Object() {"NONE", "ROUTE", "BGMEND", "BASE"})
        Me.ComboBoxUse16.Location = New System.Drawing.Point(64, 1)
        Me.ComboBoxUse16.Name = "ComboBoxUse16"
        Me.ComboBoxUse16.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxUse16.TabIndex = 1
        Me.LabelEventNo16.BackColor = System.Drawing.Color.Transparent
        Me.LabelEventNo16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEventNo16.ForeColor = System.Drawing.Color.White
        Me.LabelEventNo16.Location = New System.Drawing.Point(14, 0)
        Me.LabelEventNo16.Name = "LabelEventNo16"
        Me.LabelEventNo16.Size = New System.Drawing.Size(48, 25)
        Me.LabelEventNo16.TabIndex = 0
        Me.LabelEventNo16.Text = "No.16"
        Me.LabelEventNo16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Panel18.BackgroundImage = CType(resources.GetObject("Panel18.BackgroundImage"), System.Drawing.Image)
        Me.Panel18.Controls.Add(Me.ComboBoxEventSelection153)
        Me.Panel18.Controls.Add(Me.ComboBoxEventSelection152)
        Me.Panel18.Controls.Add(Me.ComboBoxEventSelection151)
        Me.Panel18.Controls.Add(Me.PictureBoxInOut158)
        Me.Panel18.Controls.Add(Me.PictureBoxInOut157)
        End Sub

#End Region

End Class
