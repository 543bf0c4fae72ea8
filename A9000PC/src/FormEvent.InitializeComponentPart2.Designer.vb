Partial Class FormEvent
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormEvent))
        Me.Panel5.Location = New System.Drawing.Point(526, 88)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(22, 1032)
        Me.Panel5.TabIndex = 61
        Me.LabelLOutCh5.BackColor = System.Drawing.Color.Transparent
        Me.LabelLOutCh5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLOutCh5.ForeColor = System.Drawing.Color.White
        Me.LabelLOutCh5.Location = New System.Drawing.Point(136, 0)
        Me.LabelLOutCh5.Name = "LabelLOutCh5"
        Me.LabelLOutCh5.Size = New System.Drawing.Size(18, 18)
        Me.LabelLOutCh5.TabIndex = 2
        Me.LabelLOutCh5.Text = "5"
        Me.LabelLOutCh5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelUOutCh5.BackColor = System.Drawing.Color.Transparent
        Me.LabelUOutCh5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelUOutCh5.ForeColor = System.Drawing.Color.White
        Me.LabelUOutCh5.Location = New System.Drawing.Point(136, 0)
        Me.LabelUOutCh5.Name = "LabelUOutCh5"
        Me.LabelUOutCh5.Size = New System.Drawing.Size(18, 18)
        Me.LabelUOutCh5.TabIndex = 1
        Me.LabelUOutCh5.Text = "5"
        Me.LabelUOutCh5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel6.BackgroundImage = CType(resources.GetObject("Panel6.BackgroundImage"), System.Drawing.Image)
        Me.Panel6.Location = New System.Drawing.Point(558, 88)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(22, 1032)
        Me.Panel6.TabIndex = 62
        Me.LabelLOutCh6.BackColor = System.Drawing.Color.Transparent
        Me.LabelLOutCh6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLOutCh6.ForeColor = System.Drawing.Color.White
        Me.LabelLOutCh6.Location = New System.Drawing.Point(168, 0)
        Me.LabelLOutCh6.Name = "LabelLOutCh6"
        Me.LabelLOutCh6.Size = New System.Drawing.Size(18, 18)
        Me.LabelLOutCh6.TabIndex = 2
        Me.LabelLOutCh6.Text = "6"
        Me.LabelLOutCh6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelUOutCh6.BackColor = System.Drawing.Color.Transparent
        Me.LabelUOutCh6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelUOutCh6.ForeColor = System.Drawing.Color.White
        Me.LabelUOutCh6.Location = New System.Drawing.Point(168, 0)
        Me.LabelUOutCh6.Name = "LabelUOutCh6"
        Me.LabelUOutCh6.Size = New System.Drawing.Size(18, 18)
        Me.LabelUOutCh6.TabIndex = 1
        Me.LabelUOutCh6.Text = "6"
        Me.LabelUOutCh6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel7.BackgroundImage = CType(resources.GetObject("Panel7.BackgroundImage"), System.Drawing.Image)
        Me.Panel7.Location = New System.Drawing.Point(590, 88)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(22, 1032)
        Me.Panel7.TabIndex = 63
        Me.LabelLOutCh7.BackColor = System.Drawing.Color.Transparent
        Me.LabelLOutCh7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLOutCh7.ForeColor = System.Drawing.Color.White
        Me.LabelLOutCh7.Location = New System.Drawing.Point(200, 0)
        Me.LabelLOutCh7.Name = "LabelLOutCh7"
        Me.LabelLOutCh7.Size = New System.Drawing.Size(18, 18)
        Me.LabelLOutCh7.TabIndex = 2
        Me.LabelLOutCh7.Text = "7"
        Me.LabelLOutCh7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelUOutCh7.BackColor = System.Drawing.Color.Transparent
        Me.LabelUOutCh7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelUOutCh7.ForeColor = System.Drawing.Color.White
        Me.LabelUOutCh7.Location = New System.Drawing.Point(200, 0)
        Me.LabelUOutCh7.Name = "LabelUOutCh7"
        Me.LabelUOutCh7.Size = New System.Drawing.Size(18, 18)
        Me.LabelUOutCh7.TabIndex = 1
        Me.LabelUOutCh7.Text = "7"
        Me.LabelUOutCh7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel8.BackgroundImage = CType(resources.GetObject("Panel8.BackgroundImage"), System.Drawing.Image)
        Me.Panel8.Location = New System.Drawing.Point(622, 88)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(22, 1032)
        Me.Panel8.TabIndex = 64
        Me.LabelLOutCh8.BackColor = System.Drawing.Color.Transparent
        Me.LabelLOutCh8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLOutCh8.ForeColor = System.Drawing.Color.White
        Me.LabelLOutCh8.Location = New System.Drawing.Point(232, 0)
        Me.LabelLOutCh8.Name = "LabelLOutCh8"
        Me.LabelLOutCh8.Size = New System.Drawing.Size(18, 18)
        Me.LabelLOutCh8.TabIndex = 2
        Me.LabelLOutCh8.Text = "8"
        Me.LabelLOutCh8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelUOutCh8.BackColor = System.Drawing.Color.Transparent
        Me.LabelUOutCh8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelUOutCh8.ForeColor = System.Drawing.Color.White
        Me.LabelUOutCh8.Location = New System.Drawing.Point(232, 0)
        Me.LabelUOutCh8.Name = "LabelUOutCh8"
        Me.LabelUOutCh8.Size = New System.Drawing.Size(18, 18)
        Me.LabelUOutCh8.TabIndex = 1
        Me.LabelUOutCh8.Text = "8"
        Me.LabelUOutCh8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel9.BackgroundImage = CType(resources.GetObject("Panel9.BackgroundImage"), System.Drawing.Image)
        Me.Panel9.Controls.Add(Me.ComboBoxEventSelection014)
        Me.Panel9.Controls.Add(Me.ComboBoxEventSelection013)
        Me.Panel9.Controls.Add(Me.ComboBoxEventSelection012)
        Me.Panel9.Controls.Add(Me.PictureBoxInOut018)
        Me.Panel9.Controls.Add(Me.PictureBoxInOut017)
        Me.Panel9.Controls.Add(Me.PictureBoxInOut016)
        Me.Panel9.Controls.Add(Me.PictureBoxInOut015)
        Me.Panel9.Controls.Add(Me.PictureBoxInOut014)
        Me.Panel9.Controls.Add(Me.PictureBoxInOut013)
        Me.Panel9.Controls.Add(Me.PictureBoxInOut012)
        Me.Panel9.Controls.Add(Me.PictureBoxInOut011)
        Me.Panel9.Controls.Add(Me.ComboBoxEventSelection011)
        Me.Panel9.Controls.Add(Me.ComboBoxSyncOut1)
        Me.Panel9.Controls.Add(Me.ComboBoxBusyInput1)
        Me.Panel9.Controls.Add(Me.ComboBoxSignal1)
        Me.Panel9.Controls.Add(Me.ComboBoxTrigger1)
        Me.Panel9.Controls.Add(Me.LabelPriority1)
        Me.Panel9.Controls.Add(Me.ComboBoxInput1)
        Me.Panel9.Controls.Add(Me.ComboBoxUse1)
        Me.Panel9.Controls.Add(Me.LabelEventNo1)
        Me.Panel9.Location = New System.Drawing.Point(16, 96)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(960, 25)
        Me.Panel9.TabIndex = 65
        Me.ComboBoxEventSelection014.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection014.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection014.Location = New System.Drawing.Point(880, 1)
        Me.ComboBoxEventSelection014.Name = "ComboBoxEventSelection014"
        Me.ComboBoxEventSelection014.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection014.TabIndex = 119
        Me.ComboBoxEventSelection014.Visible = False
        Me.ComboBoxEventSelection013.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection013.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection013.Location = New System.Drawing.Point(800, 1)
        Me.ComboBoxEventSelection013.Name = "ComboBoxEventSelection013"
        Me.ComboBoxEventSelection013.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection013.TabIndex = 118
        Me.ComboBoxEventSelection013.Visible = False
        Me.ComboBoxEventSelection012.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection012.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEventSelection012.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection012.Location = New System.Drawing.Point(720, 1)
        Me.ComboBoxEventSelection012.Name = "ComboBoxEventSelection012"
        Me.ComboBoxEventSelection012.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection012.TabIndex = 117
        Me.ComboBoxEventSelection012.Visible = False
        Me.PictureBoxInOut018.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut018.Location = New System.Drawing.Point(610, 6)
        Me.PictureBoxInOut018.Name = "PictureBoxInOut018"
        Me.PictureBoxInOut018.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut018.TabIndex = 116
        Me.PictureBoxInOut018.TabStop = False
        Me.PictureBoxInOut017.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut017.Location = New System.Drawing.Point(578, 6)
        Me.PictureBoxInOut017.Name = "PictureBoxInOut017"
        Me.PictureBoxInOut017.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut017.TabIndex = 115
        Me.PictureBoxInOut017.TabStop = False
        Me.PictureBoxInOut016.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut016.Location = New System.Drawing.Point(546, 6)
        Me.PictureBoxInOut016.Name = "PictureBoxInOut016"
        Me.PictureBoxInOut016.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut016.TabIndex = 114
        Me.PictureBoxInOut016.TabStop = False
        Me.PictureBoxInOut015.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut015.Location = New System.Drawing.Point(514, 6)
        Me.PictureBoxInOut015.Name = "PictureBoxInOut015"
        Me.PictureBoxInOut015.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut015.TabIndex = 113
        Me.PictureBoxInOut015.TabStop = False
        Me.PictureBoxInOut014.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut014.Location = New System.Drawing.Point(482, 6)
        Me.PictureBoxInOut014.Name = "PictureBoxInOut014"
        Me.PictureBoxInOut014.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut014.TabIndex = 112
        Me.PictureBoxInOut014.TabStop = False
        Me.PictureBoxInOut013.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut013.Location = New System.Drawing.Point(450, 6)
        Me.PictureBoxInOut013.Name = "PictureBoxInOut013"
        Me.PictureBoxInOut013.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut013.TabIndex = 111
        Me.PictureBoxInOut013.TabStop = False
        Me.PictureBoxInOut012.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut012.Location = New System.Drawing.Point(418, 6)
        Me.PictureBoxInOut012.Name = "PictureBoxInOut012"
        Me.PictureBoxInOut012.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut012.TabIndex = 110
        Me.PictureBoxInOut012.TabStop = False
        Me.PictureBoxInOut011.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut011.Location = New System.Drawing.Point(386, 6)
        Me.PictureBoxInOut011.Name = "PictureBoxInOut011"
        Me.PictureBoxInOut011.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut011.TabIndex = 109
        Me.PictureBoxInOut011.TabStop = False
        Me.ComboBoxEventSelection011.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection011.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEventSelection011.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection011.Location = New System.Drawing.Point(640, 1)
        Me.ComboBoxEventSelection011.Name = "ComboBoxEventSelection011"
        Me.ComboBoxEventSelection011.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection011.TabIndex = 8
        Me.ComboBoxEventSelection011.Visible = False
        Me.ComboBoxSyncOut1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSyncOut1.Items.AddRange(New Object() {"C-OUT1", "C-OUT2", "C-OUT3", "C-OUT4", "C-OUT5", "C-OUT6", "C-OUT7", "C-OUT8", "C-OUT9", "C-OUT10", "C-OUT11", "C-OUT12"})
        Me.ComboBoxSyncOut1.Location = New System.Drawing.Point(800, 1)
        Me.ComboBoxSyncOut1.Name = "ComboBoxSyncOut1"
        Me.ComboBoxSyncOut1.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxSyncOut1.TabIndex = 7
        Me.ComboBoxBusyInput1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxBusyInput1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxBusyInput1.Items.AddRange(New Object() {"OFF", "C-IN1", "C-IN2", "C-IN3", "C-IN4", "C-IN5", "C-IN6", "C-IN7", "C-IN8", "C-IN9", "C-IN10", "C-IN11", "C-IN12"})
        Me.ComboBoxBusyInput1.Location = New System.Drawing.Point(720, 1)
        Me.ComboBoxBusyInput1.Name = "ComboBoxBusyInput1"
        Me.ComboBoxBusyInput1.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxBusyInput1.TabIndex = 6
        Me.ComboBoxSignal1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSignal1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxSignal1.Items.AddRange(New Object() {"LEVEL", "PULSE"})
        Me.ComboBoxSignal1.Location = New System.Drawing.Point(640, 1)
        Me.ComboBoxSignal1.Name = "ComboBoxSignal1"
        Me.ComboBoxSignal1.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxSignal1.TabIndex = 5
        Me.ComboBoxTrigger1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTrigger1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxTrigger1.Items.AddRange(New Object() {"NONE", "VOX", "C-IN1", "C-IN2", "C-IN3", "C-IN4", "C-IN5", "C-IN6", "C-IN7", "C-IN8", "C-IN9", "C-IN10", "C-IN11", "C-IN12"})
        Me.ComboBoxTrigger1.Location = New System.Drawing.Point(288, 1)
        Me.ComboBoxTrigger1.Name = "ComboBoxTrigger1"
        Me.ComboBoxTrigger1.Size = New System.Drawing.Size(80, 22)
        Me.ComboBoxTrigger1.TabIndex = 4
        Me.LabelPriority1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPriority1.ForeColor = System.Drawing.Color.White
        Me.LabelPriority1.Image = CType(resources.GetObject("LabelPriority1.Image"), System.Drawing.Image)
        Me.LabelPriority1.Location = New System.Drawing.Point(224, 3)
        Me.LabelPriority1.Name = "LabelPriority1"
        Me.LabelPriority1.Size = New System.Drawing.Size(59, 19)
        Me.LabelPriority1.TabIndex = 3
        Me.LabelPriority1.Text = "1"
        Me.LabelPriority1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ComboBoxInput1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxInput1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxInput1.Items.AddRange(New Object() {"IN1", "IN2", "IN3", "IN4", "IN5", "IN6", "IN7", "IN8"})
        Me.ComboBoxInput1.Location = New System.Drawing.Point(144, 1)
        Me.ComboBoxInput1.Name = "ComboBoxInput1"
        Me.ComboBoxInput1.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxInput1.TabIndex = 2
        Me.ComboBoxUse1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxUse1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxUse1.Items.AddRange(New Object() {"NONE", "ROUTE", "BGMEND", "BASE"})
        Me.ComboBoxUse1.Location = New System.Drawing.Point(64, 1)
        Me.ComboBoxUse1.Name = "ComboBoxUse1"
        Me.ComboBoxUse1.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxUse1.TabIndex = 1
        Me.LabelEventNo1.BackColor = System.Drawing.Color.Transparent
        Me.LabelEventNo1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEventNo1.ForeColor = System.Drawing.Color.White
        Me.LabelEventNo1.Location = New System.Drawing.Point(14, 0)
        Me.LabelEventNo1.Name = "LabelEventNo1"
        Me.LabelEventNo1.Size = New System.Drawing.Size(48, 25)
        Me.LabelEventNo1.TabIndex = 0
        Me.LabelEventNo1.Text = "No.01"
        Me.LabelEventNo1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelUOutputCh.BackColor = System.Drawing.Color.Transparent
        Me.LabelUOutputCh.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelUOutputCh.ForeColor = System.Drawing.Color.White
        Me.LabelUOutputCh.Location = New System.Drawing.Point(400, 48)
        Me.LabelUOutputCh.Name = "LabelUOutputCh"
        Me.LabelUOutputCh.Size = New System.Drawing.Size(128, 16)
        Me.LabelUOutputCh.TabIndex = 66
        Me.LabelUOutputCh.Text = "OUTPUT Ch."
        Me.LabelUOutputCh.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Panel10.BackgroundImage = CType(resources.GetObject("Panel10.BackgroundImage"), System.Drawing.Image)
        Me.Panel10.Controls.Add(Me.ComboBoxEventSelection023)
        Me.Panel10.Controls.Add(Me.ComboBoxEventSelection022)
        Me.Panel10.Controls.Add(Me.ComboBoxEventSelection021)
        Me.Panel10.Controls.Add(Me.PictureBoxInOut028)
        Me.Panel10.Controls.Add(Me.PictureBoxInOut027)
        Me.Panel10.Controls.Add(Me.PictureBoxInOut026)
        Me.Panel10.Controls.Add(Me.PictureBoxInOut025)
        Me.Panel10.Controls.Add(Me.PictureBoxInOut024)
        Me.Panel10.Controls.Add(Me.PictureBoxInOut023)
        Me.Panel10.Controls.Add(Me.PictureBoxInOut022)
        Me.Panel10.Controls.Add(Me.PictureBoxInOut021)
        Me.Panel10.Controls.Add(Me.ComboBoxEventSelection024)
        Me.Panel10.Controls.Add(Me.ComboBoxSyncOut2)
        Me.Panel10.Controls.Add(Me.ComboBoxBusyInput2)
        Me.Panel10.Controls.Add(Me.ComboBoxSignal2)
        Me.Panel10.Controls.Add(Me.ComboBoxTrigger2)
        Me.Panel10.Controls.Add(Me.LabelPriority2)
        Me.Panel10.Controls.Add(Me.ComboBoxInput2)
        Me.Panel10.Controls.Add(Me.ComboBoxUse2)
        Me.Panel10.Controls.Add(Me.LabelEventNo2)
        Me.Panel10.Location = New System.Drawing.Point(16, 128)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(960, 25)
        Me.Panel10.TabIndex = 67
        Me.ComboBoxEventSelection023.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection023.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection023.Location = New System.Drawing.Point(800, 1)
        Me.ComboBoxEventSelection023.Name = "ComboBoxEventSelection023"
        Me.ComboBoxEventSelection023.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection023.TabIndex = 121
        Me.ComboBoxEventSelection023.Visible = False
        Me.ComboBoxEventSelection022.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection022.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEventSelection022.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection022.Location = New System.Drawing.Point(720, 1)
        Me.ComboBoxEventSelection022.Name = "ComboBoxEventSelection022"
        Me.ComboBoxEventSelection022.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection022.TabIndex = 120
        Me.ComboBoxEventSelection022.Visible = False
        Me.ComboBoxEventSelection021.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection021.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEventSelection021.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection021.Location = New System.Drawing.Point(640, 1)
        Me.ComboBoxEventSelection021.Name = "ComboBoxEventSelection021"
        Me.ComboBoxEventSelection021.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection021.TabIndex = 119
        Me.ComboBoxEventSelection021.Visible = False
        Me.PictureBoxInOut028.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut028.Location = New System.Drawing.Point(610, 6)
        Me.PictureBoxInOut028.Name = "PictureBoxInOut028"
        Me.PictureBoxInOut028.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut028.TabIndex = 116
        Me.PictureBoxInOut028.TabStop = False
        Me.PictureBoxInOut027.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut027.Location = New System.Drawing.Point(578, 6)
        Me.PictureBoxInOut027.Name = "PictureBoxInOut027"
        Me.PictureBoxInOut027.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut027.TabIndex = 115
        Me.PictureBoxInOut027.TabStop = False
        Me.PictureBoxInOut026.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut026.Location = New System.Drawing.Point(546, 6)
        Me.PictureBoxInOut026.Name = "PictureBoxInOut026"
        Me.PictureBoxInOut026.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut026.TabIndex = 114
        Me.PictureBoxInOut026.TabStop = False
        Me.PictureBoxInOut025.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut025.Location = New System.Drawing.Point(514, 6)
        Me.PictureBoxInOut025.Name = "PictureBoxInOut025"
        Me.PictureBoxInOut025.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut025.TabIndex = 113
        Me.PictureBoxInOut025.TabStop = False
        Me.PictureBoxInOut024.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut024.Location = New System.Drawing.Point(482, 6)
        Me.PictureBoxInOut024.Name = "PictureBoxInOut024"
        Me.PictureBoxInOut024.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut024.TabIndex = 112
        Me.PictureBoxInOut024.TabStop = False
        Me.PictureBoxInOut023.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut023.Location = New System.Drawing.Point(450, 6)
        Me.PictureBoxInOut023.Name = "PictureBoxInOut023"
        Me.PictureBoxInOut023.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut023.TabIndex = 111
        Me.PictureBoxInOut023.TabStop = False
        Me.PictureBoxInOut022.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut022.Location = New System.Drawing.Point(418, 6)
        Me.PictureBoxInOut022.Name = "PictureBoxInOut022"
        Me.PictureBoxInOut022.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut022.TabIndex = 110
        Me.PictureBoxInOut022.TabStop = False
        Me.PictureBoxInOut021.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut021.Location = New System.Drawing.Point(386, 6)
        Me.PictureBoxInOut021.Name = "PictureBoxInOut021"
        Me.PictureBoxInOut021.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut021.TabIndex = 109
        Me.PictureBoxInOut021.TabStop = False
        Me.ComboBoxEventSelection024.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection024.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection024.Location = New System.Drawing.Point(880, 1)
        Me.ComboBoxEventSelection024.Name = "ComboBoxEventSelection024"
        Me.ComboBoxEventSelection024.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection024.TabIndex = 8
        Me.ComboBoxEventSelection024.Visible = False
        Me.ComboBoxSyncOut2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSyncOut2.Items.AddRange(New Object() {"C-OUT1", "C-OUT2", "C-OUT3", "C-OUT4", "C-OUT5", "C-OUT6", "C-OUT7", "C-OUT8", "C-OUT9", "C-OUT10", "C-OUT11", "C-OUT12"})
        Me.ComboBoxSyncOut2.Location = New System.Drawing.Point(800, 1)
        Me.ComboBoxSyncOut2.Name = "ComboBoxSyncOut2"
        Me.ComboBoxSyncOut2.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxSyncOut2.TabIndex = 7
        Me.ComboBoxBusyInput2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxBusyInput2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxBusyInput2.Items.AddRange(New Object() {"OFF", "C-IN1", "C-IN2", "C-IN3", "C-IN4", "C-IN5", "C-IN6", "C-IN7", "C-IN8", "C-IN9", "C-IN10", "C-IN11", "C-IN12"})
        Me.ComboBoxBusyInput2.Location = New System.Drawing.Point(720, 1)
        Me.ComboBoxBusyInput2.Name = "ComboBoxBusyInput2"
        Me.ComboBoxBusyInput2.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxBusyInput2.TabIndex = 6
        Me.ComboBoxSignal2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSignal2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxSignal2.Items.AddRange(New Object() {"LEVEL", "PULSE"})
        Me.ComboBoxSignal2.Location = New System.Drawing.Point(640, 1)
        Me.ComboBoxSignal2.Name = "ComboBoxSignal2"
        Me.ComboBoxSignal2.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxSignal2.TabIndex = 5
        Me.ComboBoxTrigger2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTrigger2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxTrigger2.Items.AddRange(New Object() {"NONE", "VOX", "C-IN1", "C-IN2", "C-IN3", "C-IN4", "C-IN5", "C-IN6", "C-IN7", "C-IN8", "C-IN9", "C-IN10", "C-IN11", "C-IN12"})
        Me.ComboBoxTrigger2.Location = New System.Drawing.Point(288, 1)
        Me.ComboBoxTrigger2.Name = "ComboBoxTrigger2"
        Me.ComboBoxTrigger2.Size = New System.Drawing.Size(80, 22)
        Me.ComboBoxTrigger2.TabIndex = 4
        Me.LabelPriority2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPriority2.ForeColor = System.Drawing.Color.White
        Me.LabelPriority2.Image = CType(resources.GetObject("LabelPriority2.Image"), System.Drawing.Image)
        Me.LabelPriority2.Location = New System.Drawing.Point(224, 3)
        Me.LabelPriority2.Name = "LabelPriority2"
        Me.LabelPriority2.Size = New System.Drawing.Size(59, 19)
        Me.LabelPriority2.TabIndex = 3
        Me.LabelPriority2.Text = "1"
        Me.LabelPriority2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ComboBoxInput2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxInput2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxInput2.Items.AddRange(New Object() {"IN1", "IN2", "IN3", "IN4", "IN5", "IN6", "IN7", "IN8"})
        Me.ComboBoxInput2.Location = New System.Drawing.Point(144, 1)
        Me.ComboBoxInput2.Name = "ComboBoxInput2"
        Me.ComboBoxInput2.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxInput2.TabIndex = 2
        Me.ComboBoxUse2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxUse2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxUse2.Items.AddRange(New Object() {"NONE", "ROUTE", "BGMEND", "BASE"})
        Me.ComboBoxUse2.Location = New System.Drawing.Point(64, 1)
        Me.ComboBoxUse2.Name = "ComboBoxUse2"
        Me.ComboBoxUse2.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxUse2.TabIndex = 1
        Me.LabelEventNo2.BackColor = System.Drawing.Color.Transparent
        Me.LabelEventNo2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEventNo2.ForeColor = System.Drawing.Color.White
        Me.LabelEventNo2.Location = New System.Drawing.Point(14, 0)
        Me.LabelEventNo2.Name = "LabelEventNo2"
        Me.LabelEventNo2.Size = New System.Drawing.Size(48, 25)
        Me.LabelEventNo2.TabIndex = 0
        Me.LabelEventNo2.Text = "No.02"
        Me.LabelEventNo2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Panel11.BackgroundImage = CType(resources.GetObject("Panel11.BackgroundImage"), System.Drawing.Image)
        Me.Panel11.Controls.Add(Me.ComboBoxEventSelection043)
        Me.Panel11.Controls.Add(Me.ComboBoxEventSelection042)
        Me.Panel11.Controls.Add(Me.ComboBoxEventSelection041)
        Me.Panel11.Controls.Add(Me.PictureBoxInOut048)
        Me.Panel11.Controls.Add(Me.PictureBoxInOut047)
        Me.Panel11.Controls.Add(Me.PictureBoxInOut046)
        Me.Panel11.Controls.Add(Me.PictureBoxInOut045)
        Me.Panel11.Controls.Add(Me.PictureBoxInOut044)
        Me.Panel11.Controls.Add(Me.PictureBoxInOut043)
        Me.Panel11.Controls.Add(Me.PictureBoxInOut042)
        Me.Panel11.Controls.Add(Me.PictureBoxInOut041)
        Me.Panel11.Controls.Add(Me.ComboBoxEventSelection044)
        Me.Panel11.Controls.Add(Me.ComboBoxSyncOut4)
        Me.Panel11.Controls.Add(Me.ComboBoxBusyInput4)
        Me.Panel11.Controls.Add(Me.ComboBoxSignal4)
        Me.Panel11.Controls.Add(Me.ComboBoxTrigger4)
        Me.Panel11.Controls.Add(Me.LabelPriority4)
        Me.Panel11.Controls.Add(Me.ComboBoxInput4)
        Me.Panel11.Controls.Add(Me.ComboBoxUse4)
        Me.Panel11.Controls.Add(Me.LabelEventNo4)
        Me.Panel11.Location = New System.Drawing.Point(16, 192)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(960, 25)
        Me.Panel11.TabIndex = 69
        Me.ComboBoxEventSelection043.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection043.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection043.Location = New System.Drawing.Point(800, 1)
        Me.ComboBoxEventSelection043.Name = "ComboBoxEventSelection043"
        Me.ComboBoxEventSelection043.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection043.TabIndex = 121
        Me.ComboBoxEventSelection043.Visible = False
        Me.ComboBoxEventSelection042.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection042.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEventSelection042.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection042.Location = New System.Drawing.Point(720, 1)
        Me.ComboBoxEventSelection042.Name = "ComboBoxEventSelection042"
        Me.ComboBoxEventSelection042.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection042.TabIndex = 120
        Me.ComboBoxEventSelection042.Visible = False
        Me.ComboBoxEventSelection041.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection041.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEventSelection041.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection041.Location = New System.Drawing.Point(640, 1)
        Me.ComboBoxEventSelection041.Name = "ComboBoxEventSelection041"
        Me.ComboBoxEventSelection041.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection041.TabIndex = 119
        Me.ComboBoxEventSelection041.Visible = False
        Me.PictureBoxInOut048.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut048.Location = New System.Drawing.Point(610, 6)
        Me.PictureBoxInOut048.Name = "PictureBoxInOut048"
        Me.PictureBoxInOut048.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut048.TabIndex = 116
        Me.PictureBoxInOut048.TabStop = False
        Me.PictureBoxInOut047.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut047.Location = New System.Drawing.Point(578, 6)
        Me.PictureBoxInOut047.Name = "PictureBoxInOut047"
        Me.PictureBoxInOut047.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut047.TabIndex = 115
        Me.PictureBoxInOut047.TabStop = False
        Me.PictureBoxInOut046.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut046.Location = New System.Drawing.Point(546, 6)
        Me.PictureBoxInOut046.Name = "PictureBoxInOut046"
        Me.PictureBoxInOut046.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut046.TabIndex = 114
        Me.PictureBoxInOut046.TabStop = False
        Me.PictureBoxInOut045.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut045.Location = New System.Drawing.Point(514, 6)
        Me.PictureBoxInOut045.Name = "PictureBoxInOut045"
        Me.PictureBoxInOut045.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut045.TabIndex = 113
        Me.PictureBoxInOut045.TabStop = False
        Me.PictureBoxInOut044.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut044.Location = New System.Drawing.Point(482, 6)
        Me.PictureBoxInOut044.Name = "PictureBoxInOut044"
        Me.PictureBoxInOut044.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut044.TabIndex = 112
        Me.PictureBoxInOut044.TabStop = False
        Me.PictureBoxInOut043.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut043.Location = New System.Drawing.Point(450, 6)
        Me.PictureBoxInOut043.Name = "PictureBoxInOut043"
        Me.PictureBoxInOut043.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut043.TabIndex = 111
        Me.PictureBoxInOut043.TabStop = False
        Me.PictureBoxInOut042.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut042.Location = New System.Drawing.Point(418, 6)
        Me.PictureBoxInOut042.Name = "PictureBoxInOut042"
        Me.PictureBoxInOut042.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut042.TabIndex = 110
        Me.PictureBoxInOut042.TabStop = False
        Me.PictureBoxInOut041.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut041.Location = New System.Drawing.Point(386, 6)
        Me.PictureBoxInOut041.Name = "PictureBoxInOut041"
        Me.PictureBoxInOut041.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut041.TabIndex = 109
        Me.PictureBoxInOut041.TabStop = False
        Me.ComboBoxEventSelection044.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection044.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection044.Location = New System.Drawing.Point(880, 1)
        Me.ComboBoxEventSelection044.Name = "ComboBoxEventSelection044"
        Me.ComboBoxEventSelection044.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection044.TabIndex = 8
        Me.ComboBoxEventSelection044.Visible = False
        Me.ComboBoxSyncOut4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSyncOut4.Items.AddRange(New Object() {"C-OUT1", "C-OUT2", "C-OUT3", "C-OUT4", "C-OUT5", "C-OUT6", "C-OUT7", "C-OUT8", "C-OUT9", "C-OUT10", "C-OUT11", "C-OUT12"})
        Me.ComboBoxSyncOut4.Location = New System.Drawing.Point(800, 1)
        Me.ComboBoxSyncOut4.Name = "ComboBoxSyncOut4"
        Me.ComboBoxSyncOut4.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxSyncOut4.TabIndex = 7
        Me.ComboBoxBusyInput4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxBusyInput4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxBusyInput4.Items.AddRange(New Object() {"OFF", "C-IN1", "C-IN2", "C-IN3", "C-IN4", "C-IN5", "C-IN6", "C-IN7", "C-IN8", "C-IN9", "C-IN10", "C-IN11", "C-IN12"})
        Me.ComboBoxBusyInput4.Location = New System.Drawing.Point(720, 1)
        Me.ComboBoxBusyInput4.Name = "ComboBoxBusyInput4"
        Me.ComboBoxBusyInput4.Size = New System.Drawing.Size(72, 22)
    End Sub

End Class
