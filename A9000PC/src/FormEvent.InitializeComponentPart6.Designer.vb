Partial Public Class FormEvent
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormEvent))
        Me.Panel21.Controls.Add(Me.ComboBoxSignal12)
        Me.Panel21.Controls.Add(Me.ComboBoxTrigger12)
        Me.Panel21.Controls.Add(Me.LabelPriority12)
        Me.Panel21.Controls.Add(Me.ComboBoxInput12)
        Me.Panel21.Controls.Add(Me.ComboBoxUse12)
        Me.Panel21.Controls.Add(Me.LabelEventNo12)
        Me.Panel21.Location = New System.Drawing.Point(16, 448)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(960, 25)
        Me.Panel21.TabIndex = 77
        '
        'ComboBoxEventSelection123
        '
        Me.ComboBoxEventSelection123.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection123.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection123.Location = New System.Drawing.Point(800, 1)
        Me.ComboBoxEventSelection123.Name = "ComboBoxEventSelection123"
        Me.ComboBoxEventSelection123.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection123.TabIndex = 121
        Me.ComboBoxEventSelection123.Visible = False
        '
        'ComboBoxEventSelection122
        '
        Me.ComboBoxEventSelection122.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection122.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEventSelection122.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection122.Location = New System.Drawing.Point(720, 1)
        Me.ComboBoxEventSelection122.Name = "ComboBoxEventSelection122"
        Me.ComboBoxEventSelection122.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection122.TabIndex = 120
        Me.ComboBoxEventSelection122.Visible = False
        '
        'ComboBoxEventSelection121
        '
        Me.ComboBoxEventSelection121.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection121.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEventSelection121.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection121.Location = New System.Drawing.Point(640, 1)
        Me.ComboBoxEventSelection121.Name = "ComboBoxEventSelection121"
        Me.ComboBoxEventSelection121.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection121.TabIndex = 119
        Me.ComboBoxEventSelection121.Visible = False
        '
        'PictureBoxInOut128
        '
        Me.PictureBoxInOut128.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut128.Location = New System.Drawing.Point(610, 6)
        Me.PictureBoxInOut128.Name = "PictureBoxInOut128"
        Me.PictureBoxInOut128.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut128.TabIndex = 116
        Me.PictureBoxInOut128.TabStop = False
        Me.PictureBoxInOut128.Visible = False
        '
        'PictureBoxInOut127
        '
        Me.PictureBoxInOut127.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut127.Location = New System.Drawing.Point(578, 6)
        Me.PictureBoxInOut127.Name = "PictureBoxInOut127"
        Me.PictureBoxInOut127.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut127.TabIndex = 115
        Me.PictureBoxInOut127.TabStop = False
        Me.PictureBoxInOut127.Visible = False
        '
        'PictureBoxInOut126
        '
        Me.PictureBoxInOut126.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut126.Location = New System.Drawing.Point(546, 6)
        Me.PictureBoxInOut126.Name = "PictureBoxInOut126"
        Me.PictureBoxInOut126.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut126.TabIndex = 114
        Me.PictureBoxInOut126.TabStop = False
        Me.PictureBoxInOut126.Visible = False
        '
        'PictureBoxInOut125
        '
        Me.PictureBoxInOut125.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut125.Location = New System.Drawing.Point(514, 6)
        Me.PictureBoxInOut125.Name = "PictureBoxInOut125"
        Me.PictureBoxInOut125.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut125.TabIndex = 113
        Me.PictureBoxInOut125.TabStop = False
        Me.PictureBoxInOut125.Visible = False
        '
        'PictureBoxInOut124
        '
        Me.PictureBoxInOut124.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut124.Location = New System.Drawing.Point(482, 6)
        Me.PictureBoxInOut124.Name = "PictureBoxInOut124"
        Me.PictureBoxInOut124.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut124.TabIndex = 112
        Me.PictureBoxInOut124.TabStop = False
        Me.PictureBoxInOut124.Visible = False
        '
        'PictureBoxInOut123
        '
        Me.PictureBoxInOut123.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut123.Location = New System.Drawing.Point(450, 6)
        Me.PictureBoxInOut123.Name = "PictureBoxInOut123"
        Me.PictureBoxInOut123.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut123.TabIndex = 111
        Me.PictureBoxInOut123.TabStop = False
        Me.PictureBoxInOut123.Visible = False
        '
        'PictureBoxInOut122
        '
        Me.PictureBoxInOut122.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut122.Location = New System.Drawing.Point(418, 6)
        Me.PictureBoxInOut122.Name = "PictureBoxInOut122"
        Me.PictureBoxInOut122.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut122.TabIndex = 110
        Me.PictureBoxInOut122.TabStop = False
        Me.PictureBoxInOut122.Visible = False
        '
        'PictureBoxInOut121
        '
        Me.PictureBoxInOut121.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut121.Location = New System.Drawing.Point(386, 6)
        Me.PictureBoxInOut121.Name = "PictureBoxInOut121"
        Me.PictureBoxInOut121.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut121.TabIndex = 109
        Me.PictureBoxInOut121.TabStop = False
        Me.PictureBoxInOut121.Visible = False
        '
        'ComboBoxEventSelection124
        '
        Me.ComboBoxEventSelection124.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection124.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection124.Location = New System.Drawing.Point(880, 1)
        Me.ComboBoxEventSelection124.Name = "ComboBoxEventSelection124"
        Me.ComboBoxEventSelection124.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection124.TabIndex = 8
        Me.ComboBoxEventSelection124.Visible = False
        '
        'ComboBoxSyncOut12
        '
        Me.ComboBoxSyncOut12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSyncOut12.Items.AddRange(New Object() {"C-OUT1", "C-OUT2", "C-OUT3", "C-OUT4", "C-OUT5", "C-OUT6", "C-OUT7", "C-OUT8", "C-OUT9", "C-OUT10", "C-OUT11", "C-OUT12"})
        Me.ComboBoxSyncOut12.Location = New System.Drawing.Point(800, 1)
        Me.ComboBoxSyncOut12.Name = "ComboBoxSyncOut12"
        Me.ComboBoxSyncOut12.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxSyncOut12.TabIndex = 7
        Me.ComboBoxSyncOut12.Visible = False
        '
        'ComboBoxBusyInput12
        '
        Me.ComboBoxBusyInput12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxBusyInput12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxBusyInput12.Items.AddRange(New Object() {"OFF", "C-IN1", "C-IN2", "C-IN3", "C-IN4", "C-IN5", "C-IN6", "C-IN7", "C-IN8", "C-IN9", "C-IN10", "C-IN11", "C-IN12"})
        Me.ComboBoxBusyInput12.Location = New System.Drawing.Point(720, 1)
        Me.ComboBoxBusyInput12.Name = "ComboBoxBusyInput12"
        Me.ComboBoxBusyInput12.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxBusyInput12.TabIndex = 6
        Me.ComboBoxBusyInput12.Visible = False
        '
        'ComboBoxSignal12
        '
        Me.ComboBoxSignal12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSignal12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxSignal12.Items.AddRange(New Object() {"LEVEL", "PULSE"})
        Me.ComboBoxSignal12.Location = New System.Drawing.Point(640, 1)
        Me.ComboBoxSignal12.Name = "ComboBoxSignal12"
        Me.ComboBoxSignal12.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxSignal12.TabIndex = 5
        Me.ComboBoxSignal12.Visible = False
        '
        'ComboBoxTrigger12
        '
        Me.ComboBoxTrigger12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTrigger12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxTrigger12.Items.AddRange(New Object() {"NONE", "VOX", "C-IN1", "C-IN2", "C-IN3", "C-IN4", "C-IN5", "C-IN6", "C-IN7", "C-IN8", "C-IN9", "C-IN10", "C-IN11", "C-IN12"})
        Me.ComboBoxTrigger12.Location = New System.Drawing.Point(288, 1)
        Me.ComboBoxTrigger12.Name = "ComboBoxTrigger12"
        Me.ComboBoxTrigger12.Size = New System.Drawing.Size(80, 22)
        Me.ComboBoxTrigger12.TabIndex = 4
        Me.ComboBoxTrigger12.Visible = False
        '
        'LabelPriority12
        '
        Me.LabelPriority12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPriority12.ForeColor = System.Drawing.Color.White
        Me.LabelPriority12.Image = CType(resources.GetObject("LabelPriority12.Image"), System.Drawing.Image)
        Me.LabelPriority12.Location = New System.Drawing.Point(224, 3)
        Me.LabelPriority12.Name = "LabelPriority12"
        Me.LabelPriority12.Size = New System.Drawing.Size(59, 19)
        Me.LabelPriority12.TabIndex = 3
        Me.LabelPriority12.Text = "1"
        Me.LabelPriority12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelPriority12.Visible = False
        '
        'ComboBoxInput12
        '
        Me.ComboBoxInput12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxInput12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxInput12.Items.AddRange(New Object() {"IN1", "IN2", "IN3", "IN4", "IN5", "IN6", "IN7", "IN8"})
        Me.ComboBoxInput12.Location = New System.Drawing.Point(144, 1)
        Me.ComboBoxInput12.Name = "ComboBoxInput12"
        Me.ComboBoxInput12.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxInput12.TabIndex = 2
        Me.ComboBoxInput12.Visible = False
        '
        'ComboBoxUse12
        '
        Me.ComboBoxUse12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxUse12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxUse12.Items.AddRange(New Object() {"NONE", "ROUTE", "BGMEND", "BASE"})
        Me.ComboBoxUse12.Location = New System.Drawing.Point(64, 1)
        Me.ComboBoxUse12.Name = "ComboBoxUse12"
        Me.ComboBoxUse12.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxUse12.TabIndex = 1
        '
        'LabelEventNo12
        '
        Me.LabelEventNo12.BackColor = System.Drawing.Color.Transparent
        Me.LabelEventNo12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEventNo12.ForeColor = System.Drawing.Color.White
        Me.LabelEventNo12.Location = New System.Drawing.Point(14, 0)
        Me.LabelEventNo12.Name = "LabelEventNo12"
        Me.LabelEventNo12.Size = New System.Drawing.Size(48, 25)
        Me.LabelEventNo12.TabIndex = 0
        Me.LabelEventNo12.Text = "No.12"
        Me.LabelEventNo12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel22
        '
        Me.Panel22.BackgroundImage = CType(resources.GetObject("Panel22.BackgroundImage"), System.Drawing.Image)
        Me.Panel22.Controls.Add(Me.ComboBoxEventSelection113)
        Me.Panel22.Controls.Add(Me.ComboBoxEventSelection112)
        Me.Panel22.Controls.Add(Me.ComboBoxEventSelection111)
        Me.Panel22.Controls.Add(Me.PictureBoxInOut118)
        Me.Panel22.Controls.Add(Me.PictureBoxInOut117)
        Me.Panel22.Controls.Add(Me.PictureBoxInOut116)
        Me.Panel22.Controls.Add(Me.PictureBoxInOut115)
        Me.Panel22.Controls.Add(Me.PictureBoxInOut114)
        Me.Panel22.Controls.Add(Me.PictureBoxInOut113)
        Me.Panel22.Controls.Add(Me.PictureBoxInOut112)
        Me.Panel22.Controls.Add(Me.PictureBoxInOut111)
        Me.Panel22.Controls.Add(Me.ComboBoxEventSelection114)
        Me.Panel22.Controls.Add(Me.ComboBoxSyncOut11)
        Me.Panel22.Controls.Add(Me.ComboBoxBusyInput11)
        Me.Panel22.Controls.Add(Me.ComboBoxSignal11)
        Me.Panel22.Controls.Add(Me.ComboBoxTrigger11)
        Me.Panel22.Controls.Add(Me.LabelPriority11)
        Me.Panel22.Controls.Add(Me.ComboBoxInput11)
        Me.Panel22.Controls.Add(Me.ComboBoxUse11)
        Me.Panel22.Controls.Add(Me.LabelEventNo11)
        Me.Panel22.Location = New System.Drawing.Point(16, 416)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(960, 25)
        Me.Panel22.TabIndex = 76
        '
        'ComboBoxEventSelection113
        '
        Me.ComboBoxEventSelection113.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection113.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection113.Location = New System.Drawing.Point(800, 1)
        Me.ComboBoxEventSelection113.Name = "ComboBoxEventSelection113"
        Me.ComboBoxEventSelection113.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection113.TabIndex = 121
        Me.ComboBoxEventSelection113.Visible = False
        '
        'ComboBoxEventSelection112
        '
        Me.ComboBoxEventSelection112.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection112.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEventSelection112.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection112.Location = New System.Drawing.Point(720, 1)
        Me.ComboBoxEventSelection112.Name = "ComboBoxEventSelection112"
        Me.ComboBoxEventSelection112.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection112.TabIndex = 120
        Me.ComboBoxEventSelection112.Visible = False
        '
        'ComboBoxEventSelection111
        '
        Me.ComboBoxEventSelection111.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection111.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEventSelection111.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection111.Location = New System.Drawing.Point(640, 1)
        Me.ComboBoxEventSelection111.Name = "ComboBoxEventSelection111"
        Me.ComboBoxEventSelection111.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection111.TabIndex = 119
        Me.ComboBoxEventSelection111.Visible = False
        '
        'PictureBoxInOut118
        '
        Me.PictureBoxInOut118.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut118.Location = New System.Drawing.Point(610, 6)
        Me.PictureBoxInOut118.Name = "PictureBoxInOut118"
        Me.PictureBoxInOut118.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut118.TabIndex = 116
        Me.PictureBoxInOut118.TabStop = False
        Me.PictureBoxInOut118.Visible = False
        '
        'PictureBoxInOut117
        '
        Me.PictureBoxInOut117.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut117.Location = New System.Drawing.Point(578, 6)
        Me.PictureBoxInOut117.Name = "PictureBoxInOut117"
        Me.PictureBoxInOut117.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut117.TabIndex = 115
        Me.PictureBoxInOut117.TabStop = False
        Me.PictureBoxInOut117.Visible = False
        '
        'PictureBoxInOut116
        '
        Me.PictureBoxInOut116.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut116.Location = New System.Drawing.Point(546, 6)
        Me.PictureBoxInOut116.Name = "PictureBoxInOut116"
        Me.PictureBoxInOut116.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut116.TabIndex = 114
        Me.PictureBoxInOut116.TabStop = False
        Me.PictureBoxInOut116.Visible = False
        '
        'PictureBoxInOut115
        '
        Me.PictureBoxInOut115.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut115.Location = New System.Drawing.Point(514, 6)
        Me.PictureBoxInOut115.Name = "PictureBoxInOut115"
        Me.PictureBoxInOut115.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut115.TabIndex = 113
        Me.PictureBoxInOut115.TabStop = False
        Me.PictureBoxInOut115.Visible = False
        '
        'PictureBoxInOut114
        '
        Me.PictureBoxInOut114.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut114.Location = New System.Drawing.Point(482, 6)
        Me.PictureBoxInOut114.Name = "PictureBoxInOut114"
        Me.PictureBoxInOut114.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut114.TabIndex = 112
        Me.PictureBoxInOut114.TabStop = False
        Me.PictureBoxInOut114.Visible = False
        '
        'PictureBoxInOut113
        '
        Me.PictureBoxInOut113.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut113.Location = New System.Drawing.Point(450, 6)
        Me.PictureBoxInOut113.Name = "PictureBoxInOut113"
        Me.PictureBoxInOut113.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut113.TabIndex = 111
        Me.PictureBoxInOut113.TabStop = False
        Me.PictureBoxInOut113.Visible = False
        '
        'PictureBoxInOut112
        '
        Me.PictureBoxInOut112.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut112.Location = New System.Drawing.Point(418, 6)
        Me.PictureBoxInOut112.Name = "PictureBoxInOut112"
        Me.PictureBoxInOut112.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut112.TabIndex = 110
        Me.PictureBoxInOut112.TabStop = False
        Me.PictureBoxInOut112.Visible = False
        '
        'PictureBoxInOut111
        '
        Me.PictureBoxInOut111.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut111.Location = New System.Drawing.Point(386, 6)
        Me.PictureBoxInOut111.Name = "PictureBoxInOut111"
        Me.PictureBoxInOut111.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut111.TabIndex = 109
        Me.PictureBoxInOut111.TabStop = False
        Me.PictureBoxInOut111.Visible = False
        '
        'ComboBoxEventSelection114
        '
        Me.ComboBoxEventSelection114.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection114.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection114.Location = New System.Drawing.Point(880, 1)
        Me.ComboBoxEventSelection114.Name = "ComboBoxEventSelection114"
        Me.ComboBoxEventSelection114.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection114.TabIndex = 8
        Me.ComboBoxEventSelection114.Visible = False
        '
        'ComboBoxSyncOut11
        '
        Me.ComboBoxSyncOut11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSyncOut11.Items.AddRange(New Object() {"C-OUT1", "C-OUT2", "C-OUT3", "C-OUT4", "C-OUT5", "C-OUT6", "C-OUT7", "C-OUT8", "C-OUT9", "C-OUT10", "C-OUT11", "C-OUT12"})
        Me.ComboBoxSyncOut11.Location = New System.Drawing.Point(800, 1)
        Me.ComboBoxSyncOut11.Name = "ComboBoxSyncOut11"
        Me.ComboBoxSyncOut11.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxSyncOut11.TabIndex = 7
        Me.ComboBoxSyncOut11.Visible = False
        '
        'ComboBoxBusyInput11
        '
        Me.ComboBoxBusyInput11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxBusyInput11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxBusyInput11.Items.AddRange(New Object() {"OFF", "C-IN1", "C-IN2", "C-IN3", "C-IN4", "C-IN5", "C-IN6", "C-IN7", "C-IN8", "C-IN9", "C-IN10", "C-IN11", "C-IN12"})
        Me.ComboBoxBusyInput11.Location = New System.Drawing.Point(720, 1)
        Me.ComboBoxBusyInput11.Name = "ComboBoxBusyInput11"
        Me.ComboBoxBusyInput11.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxBusyInput11.TabIndex = 6
        Me.ComboBoxBusyInput11.Visible = False
        '
        'ComboBoxSignal11
        '
        Me.ComboBoxSignal11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSignal11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxSignal11.Items.AddRange(New Object() {"LEVEL", "PULSE"})
        Me.ComboBoxSignal11.Location = New System.Drawing.Point(640, 1)
        Me.ComboBoxSignal11.Name = "ComboBoxSignal11"
        Me.ComboBoxSignal11.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxSignal11.TabIndex = 5
        Me.ComboBoxSignal11.Visible = False
        '
        'ComboBoxTrigger11
        '
        Me.ComboBoxTrigger11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTrigger11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxTrigger11.Items.AddRange(New Object() {"NONE", "VOX", "C-IN1", "C-IN2", "C-IN3", "C-IN4", "C-IN5", "C-IN6", "C-IN7", "C-IN8", "C-IN9", "C-IN10", "C-IN11", "C-IN12"})
        Me.ComboBoxTrigger11.Location = New System.Drawing.Point(288, 1)
        Me.ComboBoxTrigger11.Name = "ComboBoxTrigger11"
        Me.ComboBoxTrigger11.Size = New System.Drawing.Size(80, 22)
        Me.ComboBoxTrigger11.TabIndex = 4
        Me.ComboBoxTrigger11.Visible = False
        '
        'LabelPriority11
        '
        Me.LabelPriority11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPriority11.ForeColor = System.Drawing.Color.White
        Me.LabelPriority11.Image = CType(resources.GetObject("LabelPriority11.Image"), System.Drawing.Image)
        Me.LabelPriority11.Location = New System.Drawing.Point(224, 3)
        Me.LabelPriority11.Name = "LabelPriority11"
        Me.LabelPriority11.Size = New System.Drawing.Size(59, 19)
        Me.LabelPriority11.TabIndex = 3
        Me.LabelPriority11.Text = "1"
        Me.LabelPriority11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelPriority11.Visible = False
        '
        'ComboBoxInput11
        '
        Me.ComboBoxInput11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxInput11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxInput11.Items.AddRange(New Object() {"IN1", "IN2", "IN3", "IN4", "IN5", "IN6", "IN7", "IN8"})
        Me.ComboBoxInput11.Location = New System.Drawing.Point(144, 1)
        Me.ComboBoxInput11.Name = "ComboBoxInput11"
        Me.ComboBoxInput11.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxInput11.TabIndex = 2
        Me.ComboBoxInput11.Visible = False
        '
        'ComboBoxUse11
        '
        Me.ComboBoxUse11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxUse11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxUse11.Items.AddRange(New Object() {"NONE", "ROUTE", "BGMEND", "BASE"})
        Me.ComboBoxUse11.Location = New System.Drawing.Point(64, 1)
        Me.ComboBoxUse11.Name = "ComboBoxUse11"
        Me.ComboBoxUse11.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxUse11.TabIndex = 1
        '
        'LabelEventNo11
        '
        Me.LabelEventNo11.BackColor = System.Drawing.Color.Transparent
        Me.LabelEventNo11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEventNo11.ForeColor = System.Drawing.Color.White
        Me.LabelEventNo11.Location = New System.Drawing.Point(14, 0)
        Me.LabelEventNo11.Name = "LabelEventNo11"
        Me.LabelEventNo11.Size = New System.Drawing.Size(48, 25)
        Me.LabelEventNo11.TabIndex = 0
        Me.LabelEventNo11.Text = "No.11"
        Me.LabelEventNo11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel23
        '
        Me.Panel23.BackgroundImage = CType(resources.GetObject("Panel23.BackgroundImage"), System.Drawing.Image)
        Me.Panel23.Controls.Add(Me.ComboBoxEventSelection103)
        Me.Panel23.Controls.Add(Me.ComboBoxEventSelection102)
        Me.Panel23.Controls.Add(Me.ComboBoxEventSelection101)
        Me.Panel23.Controls.Add(Me.PictureBoxInOut108)
        Me.Panel23.Controls.Add(Me.PictureBoxInOut107)
        Me.Panel23.Controls.Add(Me.PictureBoxInOut106)
        Me.Panel23.Controls.Add(Me.PictureBoxInOut105)
        Me.Panel23.Controls.Add(Me.PictureBoxInOut104)
        Me.Panel23.Controls.Add(Me.PictureBoxInOut103)
        Me.Panel23.Controls.Add(Me.PictureBoxInOut102)
        Me.Panel23.Controls.Add(Me.PictureBoxInOut101)
        Me.Panel23.Controls.Add(Me.ComboBoxEventSelection104)
        Me.Panel23.Controls.Add(Me.ComboBoxSyncOut10)
        Me.Panel23.Controls.Add(Me.ComboBoxBusyInput10)
        Me.Panel23.Controls.Add(Me.ComboBoxSignal10)
        Me.Panel23.Controls.Add(Me.ComboBoxTrigger10)
        Me.Panel23.Controls.Add(Me.LabelPriority10)
        Me.Panel23.Controls.Add(Me.ComboBoxInput10)
        Me.Panel23.Controls.Add(Me.ComboBoxUse10)
        Me.Panel23.Controls.Add(Me.LabelEventNo10)
        Me.Panel23.Location = New System.Drawing.Point(16, 384)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(960, 25)
        Me.Panel23.TabIndex = 75
        '
        'ComboBoxEventSelection103
        '
        Me.ComboBoxEventSelection103.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection103.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection103.Location = New System.Drawing.Point(800, 1)
        Me.ComboBoxEventSelection103.Name = "ComboBoxEventSelection103"
        Me.ComboBoxEventSelection103.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection103.TabIndex = 121
        Me.ComboBoxEventSelection103.Visible = False
        '
        'ComboBoxEventSelection102
        '
        Me.ComboBoxEventSelection102.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection102.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEventSelection102.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection102.Location = New System.Drawing.Point(720, 1)
        Me.ComboBoxEventSelection102.Name = "ComboBoxEventSelection102"
        Me.ComboBoxEventSelection102.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection102.TabIndex = 120
        Me.ComboBoxEventSelection102.Visible = False
        '
        'ComboBoxEventSelection101
        '
        Me.ComboBoxEventSelection101.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection101.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEventSelection101.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection101.Location = New System.Drawing.Point(640, 1)
        Me.ComboBoxEventSelection101.Name = "ComboBoxEventSelection101"
        Me.ComboBoxEventSelection101.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection101.TabIndex = 119
        Me.ComboBoxEventSelection101.Visible = False
        '
        'PictureBoxInOut108
        '
        Me.PictureBoxInOut108.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut108.Location = New System.Drawing.Point(610, 6)
        Me.PictureBoxInOut108.Name = "PictureBoxInOut108"
        Me.PictureBoxInOut108.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut108.TabIndex = 116
        Me.PictureBoxInOut108.TabStop = False
        Me.PictureBoxInOut108.Visible = False
        '
        'PictureBoxInOut107
        '
        Me.PictureBoxInOut107.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut107.Location = New System.Drawing.Point(578, 6)
        Me.PictureBoxInOut107.Name = "PictureBoxInOut107"
        Me.PictureBoxInOut107.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut107.TabIndex = 115
        Me.PictureBoxInOut107.TabStop = False
        Me.PictureBoxInOut107.Visible = False
        '
        'PictureBoxInOut106
        '
        Me.PictureBoxInOut106.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut106.Location = New System.Drawing.Point(546, 6)
        Me.PictureBoxInOut106.Name = "PictureBoxInOut106"
        Me.PictureBoxInOut106.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut106.TabIndex = 114
        Me.PictureBoxInOut106.TabStop = False
        Me.PictureBoxInOut106.Visible = False
        '
        'PictureBoxInOut105
        '
        Me.PictureBoxInOut105.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut105.Location = New System.Drawing.Point(514, 6)
        Me.PictureBoxInOut105.Name = "PictureBoxInOut105"
        Me.PictureBoxInOut105.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut105.TabIndex = 113
        Me.PictureBoxInOut105.TabStop = False
        Me.PictureBoxInOut105.Visible = False
        '
        'PictureBoxInOut104
        '
        Me.PictureBoxInOut104.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut104.Location = New System.Drawing.Point(482, 6)
        Me.PictureBoxInOut104.Name = "PictureBoxInOut104"
        Me.PictureBoxInOut104.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut104.TabIndex = 112
        Me.PictureBoxInOut104.TabStop = False
        Me.PictureBoxInOut104.Visible = False
        '
        'PictureBoxInOut103
        '
        Me.PictureBoxInOut103.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut103.Location = New System.Drawing.Point(450, 6)
        Me.PictureBoxInOut103.Name = "PictureBoxInOut103"
        Me.PictureBoxInOut103.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut103.TabIndex = 111
        Me.PictureBoxInOut103.TabStop = False
        Me.PictureBoxInOut103.Visible = False
        '
        'PictureBoxInOut102
        '
        Me.PictureBoxInOut102.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut102.Location = New System.Drawing.Point(418, 6)
        Me.PictureBoxInOut102.Name = "PictureBoxInOut102"
        Me.PictureBoxInOut102.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut102.TabIndex = 110
        Me.PictureBoxInOut102.TabStop = False
        Me.PictureBoxInOut102.Visible = False
        '
        'PictureBoxInOut101
        '
        Me.PictureBoxInOut101.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut101.Location = New System.Drawing.Point(386, 6)
        Me.PictureBoxInOut101.Name = "PictureBoxInOut101"
        Me.PictureBoxInOut101.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut101.TabIndex = 109
        Me.PictureBoxInOut101.TabStop = False
        Me.PictureBoxInOut101.Visible = False
        '
        'ComboBoxEventSelection104
        '
        Me.ComboBoxEventSelection104.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection104.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection104.Location = New System.Drawing.Point(880, 1)
        Me.ComboBoxEventSelection104.Name = "ComboBoxEventSelection104"
        Me.ComboBoxEventSelection104.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection104.TabIndex = 8
        Me.ComboBoxEventSelection104.Visible = False
        '
        'ComboBoxSyncOut10
        '
        Me.ComboBoxSyncOut10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSyncOut10.Items.AddRange(New Object() {"C-OUT1", "C-OUT2", "C-OUT3", "C-OUT4", "C-OUT5", "C-OUT6", "C-OUT7", "C-OUT8", "C-OUT9", "C-OUT10", "C-OUT11", "C-OUT12"})
        Me.ComboBoxSyncOut10.Location = New System.Drawing.Point(800, 1)
        Me.ComboBoxSyncOut10.Name = "ComboBoxSyncOut10"
        Me.ComboBoxSyncOut10.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxSyncOut10.TabIndex = 7
        Me.ComboBoxSyncOut10.Visible = False
        '
        'ComboBoxBusyInput10
        '
        Me.ComboBoxBusyInput10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxBusyInput10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxBusyInput10.Items.AddRange(New Object() {"OFF", "C-IN1", "C-IN2", "C-IN3", "C-IN4", "C-IN5", "C-IN6", "C-IN7", "C-IN8", "C-IN9", "C-IN10", "C-IN11", "C-IN12"})
        Me.ComboBoxBusyInput10.Location = New System.Drawing.Point(720, 1)
        Me.ComboBoxBusyInput10.Name = "ComboBoxBusyInput10"
        Me.ComboBoxBusyInput10.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxBusyInput10.TabIndex = 6
        Me.ComboBoxBusyInput10.Visible = False
        '
        'ComboBoxSignal10
        '
        Me.ComboBoxSignal10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSignal10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxSignal10.Items.AddRange(New Object() {"LEVEL", "PULSE"})
        Me.ComboBoxSignal10.Location = New System.Drawing.Point(640, 1)
        Me.ComboBoxSignal10.Name = "ComboBoxSignal10"
        Me.ComboBoxSignal10.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxSignal10.TabIndex = 5
        Me.ComboBoxSignal10.Visible = False
        '
        'ComboBoxTrigger10
        '
        Me.ComboBoxTrigger10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTrigger10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxTrigger10.Items.AddRange(New Object() {"NONE", "VOX", "C-IN1", "C-IN2", "C-IN3", "C-IN4", "C-IN5", "C-IN6", "C-IN7", "C-IN8", "C-IN9", "C-IN10", "C-IN11", "C-IN12"})
        Me.ComboBoxTrigger10.Location = New System.Drawing.Point(288, 1)
        Me.ComboBoxTrigger10.Name = "ComboBoxTrigger10"
        Me.ComboBoxTrigger10.Size = New System.Drawing.Size(80, 22)
        Me.ComboBoxTrigger10.TabIndex = 4
        Me.ComboBoxTrigger10.Visible = False
        '
        'LabelPriority10
        '
        Me.LabelPriority10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPriority10.ForeColor = System.Drawing.Color.White
        Me.LabelPriority10.Image = CType(resources.GetObject("LabelPriority10.Image"), System.Drawing.Image)
        Me.LabelPriority10.Location = New System.Drawing.Point(224, 3)
        Me.LabelPriority10.Name = "LabelPriority10"
        Me.LabelPriority10.Size = New System.Drawing.Size(59, 19)
        Me.LabelPriority10.TabIndex = 3
        Me.LabelPriority10.Text = "1"
        Me.LabelPriority10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelPriority10.Visible = False
        '
        'ComboBoxInput10
        '
        Me.ComboBoxInput10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxInput10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxInput10.Items.AddRange(New Object() {"IN1", "IN2", "IN3", "IN4", "IN5", "IN6", "IN7", "IN8"})
        Me.ComboBoxInput10.Location = New System.Drawing.Point(144, 1)
        Me.ComboBoxInput10.Name = "ComboBoxInput10"
        Me.ComboBoxInput10.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxInput10.TabIndex = 2
        Me.ComboBoxInput10.Visible = False
        '
        'ComboBoxUse10
        '
        Me.ComboBoxUse10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxUse10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxUse10.Items.AddRange(New Object() {"NONE", "ROUTE", "BGMEND", "BASE"})
        Me.ComboBoxUse10.Location = New System.Drawing.Point(64, 1)
        Me.ComboBoxUse10.Name = "ComboBoxUse10"
        Me.ComboBoxUse10.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxUse10.TabIndex = 1
        '
        'LabelEventNo10
        '
        Me.LabelEventNo10.BackColor = System.Drawing.Color.Transparent
        Me.LabelEventNo10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEventNo10.ForeColor = System.Drawing.Color.White
        Me.LabelEventNo10.Location = New System.Drawing.Point(14, 0)
        Me.LabelEventNo10.Name = "LabelEventNo10"
        Me.LabelEventNo10.Size = New System.Drawing.Size(48, 25)
        Me.LabelEventNo10.TabIndex = 0
        Me.LabelEventNo10.Text = "No.10"
        Me.LabelEventNo10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel24
        '
        Me.Panel24.BackgroundImage = CType(resources.GetObject("Panel24.BackgroundImage"), System.Drawing.Image)
        Me.Panel24.Controls.Add(Me.ComboBoxEventSelection093)
        Me.Panel24.Controls.Add(Me.ComboBoxEventSelection092)
        Me.Panel24.Controls.Add(Me.ComboBoxEventSelection091)
        Me.Panel24.Controls.Add(Me.PictureBoxInOut098)
        Me.Panel24.Controls.Add(Me.PictureBoxInOut097)
        Me.Panel24.Controls.Add(Me.PictureBoxInOut096)
        Me.Panel24.Controls.Add(Me.PictureBoxInOut095)
        Me.Panel24.Controls.Add(Me.PictureBoxInOut094)
        Me.Panel24.Controls.Add(Me.PictureBoxInOut093)
        Me.Panel24.Controls.Add(Me.PictureBoxInOut092)
        Me.Panel24.Controls.Add(Me.PictureBoxInOut091)
        Me.Panel24.Controls.Add(Me.ComboBoxEventSelection094)
        Me.Panel24.Controls.Add(Me.ComboBoxSyncOut9)
        Me.Panel24.Controls.Add(Me.ComboBoxBusyInput9)
        Me.Panel24.Controls.Add(Me.ComboBoxSignal9)
        Me.Panel24.Controls.Add(Me.ComboBoxTrigger9)
        Me.Panel24.Controls.Add(Me.LabelPriority9)
        Me.Panel24.Controls.Add(Me.ComboBoxInput9)
        Me.Panel24.Controls.Add(Me.ComboBoxUse9)
        Me.Panel24.Controls.Add(Me.LabelEventNo9)
    End Sub

End Class
