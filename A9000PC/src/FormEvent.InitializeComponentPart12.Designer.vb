Partial Public Class FormEvent
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        Dim ResourceManager As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormEvent))
        Me.ComboBoxUse26.Items.AddRange(New Object() {"NONE", "ROUTE", "BGMEND", "BASE"})
        Me.ComboBoxUse26.Location = New System.Drawing.Point(64, 1)
        Me.ComboBoxUse26.Name = "ComboBoxUse26"
        Me.ComboBoxUse26.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxUse26.TabIndex = 1
        Me.LabelEventNo26.BackColor = System.Drawing.Color.Transparent
        Me.LabelEventNo26.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEventNo26.ForeColor = System.Drawing.Color.White
        Me.LabelEventNo26.Location = New System.Drawing.Point(14, 0)
        Me.LabelEventNo26.Name = "LabelEventNo26"
        Me.LabelEventNo26.Size = New System.Drawing.Size(48, 25)
        Me.LabelEventNo26.TabIndex = 0
        Me.LabelEventNo26.Text = "No.26"
        Me.LabelEventNo26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Panel40.BackgroundImage = CType(ResourceManager.GetObject("Panel40.BackgroundImage"), System.Drawing.Image)
        Me.Panel40.Controls.Add(Me.ComboBoxEventSelection253)
        Me.Panel40.Controls.Add(Me.ComboBoxEventSelection252)
        Me.Panel40.Controls.Add(Me.ComboBoxEventSelection251)
        Me.Panel40.Controls.Add(Me.PictureBoxInOut258)
        Me.Panel40.Controls.Add(Me.PictureBoxInOut257)
        Me.Panel40.Controls.Add(Me.PictureBoxInOut256)
        Me.Panel40.Controls.Add(Me.PictureBoxInOut255)
        Me.Panel40.Controls.Add(Me.PictureBoxInOut254)
        Me.Panel40.Controls.Add(Me.PictureBoxInOut253)
        Me.Panel40.Controls.Add(Me.PictureBoxInOut252)
        Me.Panel40.Controls.Add(Me.PictureBoxInOut251)
        Me.Panel40.Controls.Add(Me.ComboBoxEventSelection254)
        Me.Panel40.Controls.Add(Me.ComboBoxSyncOut25)
        Me.Panel40.Controls.Add(Me.ComboBoxBusyInput25)
        Me.Panel40.Controls.Add(Me.ComboBoxSignal25)
        Me.Panel40.Controls.Add(Me.ComboBoxTrigger25)
        Me.Panel40.Controls.Add(Me.LabelPriority25)
        Me.Panel40.Controls.Add(Me.ComboBoxInput25)
        Me.Panel40.Controls.Add(Me.ComboBoxUse25)
        Me.Panel40.Controls.Add(Me.LabelEventNo25)
        Me.Panel40.Location = New System.Drawing.Point(16, 864)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(960, 25)
        Me.Panel40.TabIndex = 90
        Me.ComboBoxEventSelection253.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection253.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection253.Location = New System.Drawing.Point(800, 1)
        Me.ComboBoxEventSelection253.Name = "ComboBoxEventSelection253"
        Me.ComboBoxEventSelection253.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection253.TabIndex = 121
        Me.ComboBoxEventSelection253.Visible = False
        Me.ComboBoxEventSelection252.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection252.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection252.Location = New System.Drawing.Point(720, 1)
        Me.ComboBoxEventSelection252.Name = "ComboBoxEventSelection252"
        Me.ComboBoxEventSelection252.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection252.TabIndex = 120
        Me.ComboBoxEventSelection252.Visible = False
        Me.ComboBoxEventSelection251.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection251.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection251.Location = New System.Drawing.Point(640, 1)
        Me.ComboBoxEventSelection251.Name = "ComboBoxEventSelection251"
        Me.ComboBoxEventSelection251.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection251.TabIndex = 119
        Me.ComboBoxEventSelection251.Visible = False
        Me.PictureBoxInOut258.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut258.Location = New System.Drawing.Point(610, 6)
        Me.PictureBoxInOut258.Name = "PictureBoxInOut258"
        Me.PictureBoxInOut258.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut258.TabIndex = 116
        Me.PictureBoxInOut258.TabStop = False
        Me.PictureBoxInOut258.Visible = False
        Me.PictureBoxInOut257.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut257.Location = New System.Drawing.Point(578, 6)
        Me.PictureBoxInOut257.Name = "PictureBoxInOut257"
        Me.PictureBoxInOut257.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut257.TabIndex = 115
        Me.PictureBoxInOut257.TabStop = False
        Me.PictureBoxInOut257.Visible = False
        Me.PictureBoxInOut256.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut256.Location = New System.Drawing.Point(546, 6)
        Me.PictureBoxInOut256.Name = "PictureBoxInOut256"
        Me.PictureBoxInOut256.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut256.TabIndex = 114
        Me.PictureBoxInOut256.TabStop = False
        Me.PictureBoxInOut256.Visible = False
        Me.PictureBoxInOut255.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut255.Location = New System.Drawing.Point(514, 6)
        Me.PictureBoxInOut255.Name = "PictureBoxInOut255"
        Me.PictureBoxInOut255.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut255.TabIndex = 113
        Me.PictureBoxInOut255.TabStop = False
        Me.PictureBoxInOut255.Visible = False
        Me.PictureBoxInOut254.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut254.Location = New System.Drawing.Point(482, 6)
        Me.PictureBoxInOut254.Name = "PictureBoxInOut254"
        Me.PictureBoxInOut254.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut254.TabIndex = 112
        Me.PictureBoxInOut254.TabStop = False
        Me.PictureBoxInOut254.Visible = False
        Me.PictureBoxInOut253.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut253.Location = New System.Drawing.Point(450, 6)
        Me.PictureBoxInOut253.Name = "PictureBoxInOut253"
        Me.PictureBoxInOut253.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut253.TabIndex = 111
        Me.PictureBoxInOut253.TabStop = False
        Me.PictureBoxInOut253.Visible = False
        Me.PictureBoxInOut252.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut252.Location = New System.Drawing.Point(418, 6)
        Me.PictureBoxInOut252.Name = "PictureBoxInOut252"
        Me.PictureBoxInOut252.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut252.TabIndex = 110
        Me.PictureBoxInOut252.TabStop = False
        Me.PictureBoxInOut252.Visible = False
        Me.PictureBoxInOut251.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut251.Location = New System.Drawing.Point(386, 6)
        Me.PictureBoxInOut251.Name = "PictureBoxInOut251"
        Me.PictureBoxInOut251.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut251.TabIndex = 109
        Me.PictureBoxInOut251.TabStop = False
        Me.PictureBoxInOut251.Visible = False
        Me.ComboBoxEventSelection254.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection254.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection254.Location = New System.Drawing.Point(880, 1)
        Me.ComboBoxEventSelection254.Name = "ComboBoxEventSelection254"
        Me.ComboBoxEventSelection254.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection254.TabIndex = 8
        Me.ComboBoxEventSelection254.Visible = False
        Me.ComboBoxSyncOut25.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSyncOut25.Items.AddRange(New Object() {"C-OUT1", "C-OUT2", "C-OUT3", "C-OUT4", "C-OUT5", "C-OUT6", "C-OUT7", "C-OUT8", "C-OUT9", "C-OUT10", "C-OUT11", "C-OUT12"})
        Me.ComboBoxSyncOut25.Location = New System.Drawing.Point(800, 1)
        Me.ComboBoxSyncOut25.Name = "ComboBoxSyncOut25"
        Me.ComboBoxSyncOut25.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxSyncOut25.TabIndex = 7
        Me.ComboBoxSyncOut25.Visible = False
        Me.ComboBoxBusyInput25.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxBusyInput25.Items.AddRange(New Object() {"OFF", "C-IN1", "C-IN2", "C-IN3", "C-IN4", "C-IN5", "C-IN6", "C-IN7", "C-IN8", "C-IN9", "C-IN10", "C-IN11", "C-IN12"})
        Me.ComboBoxBusyInput25.Location = New System.Drawing.Point(720, 1)
        Me.ComboBoxBusyInput25.Name = "ComboBoxBusyInput25"
        Me.ComboBoxBusyInput25.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxBusyInput25.TabIndex = 6
        Me.ComboBoxBusyInput25.Visible = False
        Me.ComboBoxSignal25.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSignal25.Items.AddRange(New Object() {"LEVEL", "PULSE"})
        Me.ComboBoxSignal25.Location = New System.Drawing.Point(640, 1)
        Me.ComboBoxSignal25.Name = "ComboBoxSignal25"
        Me.ComboBoxSignal25.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxSignal25.TabIndex = 5
        Me.ComboBoxSignal25.Visible = False
        Me.ComboBoxTrigger25.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTrigger25.Items.AddRange(New Object() {"NONE", "VOX", "C-IN1", "C-IN2", "C-IN3", "C-IN4", "C-IN5", "C-IN6", "C-IN7", "C-IN8", "C-IN9", "C-IN10", "C-IN11", "C-IN12"})
        Me.ComboBoxTrigger25.Location = New System.Drawing.Point(288, 1)
        Me.ComboBoxTrigger25.Name = "ComboBoxTrigger25"
        Me.ComboBoxTrigger25.Size = New System.Drawing.Size(80, 22)
        Me.ComboBoxTrigger25.TabIndex = 4
        Me.ComboBoxTrigger25.Visible = False
        Me.LabelPriority25.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPriority25.ForeColor = System.Drawing.Color.White
        Me.LabelPriority25.Image = CType(ResourceManager.GetObject("LabelPriority25.Image"), System.Drawing.Image)
        Me.LabelPriority25.Location = New System.Drawing.Point(224, 0)
        Me.LabelPriority25.Name = "LabelPriority25"
        Me.LabelPriority25.Size = New System.Drawing.Size(59, 19)
        Me.LabelPriority25.TabIndex = 3
        Me.LabelPriority25.Text = "1"
        Me.LabelPriority25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelPriority25.Visible = False
        Me.ComboBoxInput25.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxInput25.Items.AddRange(New Object() {"IN1", "IN2", "IN3", "IN4", "IN5", "IN6", "IN7", "IN8"})
        Me.ComboBoxInput25.Location = New System.Drawing.Point(144, 1)
        Me.ComboBoxInput25.Name = "ComboBoxInput25"
        Me.ComboBoxInput25.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxInput25.TabIndex = 2
        Me.ComboBoxInput25.Visible = False
        Me.ComboBoxUse25.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxUse25.Items.AddRange(New Object() {"NONE", "ROUTE", "BGMEND", "BASE"})
        Me.ComboBoxUse25.Location = New System.Drawing.Point(64, 1)
        Me.ComboBoxUse25.Name = "ComboBoxUse25"
        Me.ComboBoxUse25.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxUse25.TabIndex = 1
        Me.LabelEventNo25.BackColor = System.Drawing.Color.Transparent
        Me.LabelEventNo25.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEventNo25.ForeColor = System.Drawing.Color.White
        Me.LabelEventNo25.Location = New System.Drawing.Point(14, 0)
        Me.LabelEventNo25.Name = "LabelEventNo25"
        Me.LabelEventNo25.Size = New System.Drawing.Size(48, 25)
        Me.LabelEventNo25.TabIndex = 0
        Me.LabelEventNo25.Text = "No.25"
        Me.LabelEventNo25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelLOutputCh.BackColor = System.Drawing.Color.Transparent
        Me.LabelLOutputCh.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLOutputCh.ForeColor = System.Drawing.Color.White
        Me.LabelLOutputCh.Location = New System.Drawing.Point(400, 1144)
        Me.LabelLOutputCh.Name = "LabelLOutputCh"
        Me.LabelLOutputCh.Size = New System.Drawing.Size(128, 18)
        Me.LabelLOutputCh.TabIndex = 98
        Me.LabelLOutputCh.Text = "OUTPUT Ch."
        Me.LabelLOutputCh.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonLClose.BackColor = System.Drawing.Color.Transparent
        Me.ButtonLClose.BackgroundImage = CType(ResourceManager.GetObject("ButtonLClose.BackgroundImage"), System.Drawing.Image)
        Me.ButtonLClose.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonLClose.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonLClose.ForeColor = System.Drawing.Color.White
        Me.ButtonLClose.Location = New System.Drawing.Point(896, 1168)
        Me.ButtonLClose.Name = "ButtonLClose"
        Me.ButtonLClose.Size = New System.Drawing.Size(77, 20)
        Me.ButtonLClose.TabIndex = 99
        Me.ButtonLClose.Text = "CLOSE"
        Me.LabelUEvent.BackColor = System.Drawing.Color.Transparent
        Me.LabelUEvent.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelUEvent.ForeColor = System.Drawing.Color.White
        Me.LabelUEvent.Location = New System.Drawing.Point(96, 72)
        Me.LabelUEvent.Name = "LabelUEvent"
        Me.LabelUEvent.Size = New System.Drawing.Size(60, 16)
        Me.LabelUEvent.TabIndex = 101
        Me.LabelUEvent.Text = "EVENT"
        Me.LabelUEvent.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PictureBoxUEvent.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxUEvent.BackgroundImage = CType(ResourceManager.GetObject("PictureBoxUEvent.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxUEvent.Location = New System.Drawing.Point(82, 76)
        Me.PictureBoxUEvent.Name = "PictureBoxUEvent"
        Me.PictureBoxUEvent.Size = New System.Drawing.Size(10, 9)
        Me.PictureBoxUEvent.TabIndex = 100
        Me.PictureBoxUEvent.TabStop = False
        Me.LabelUInput.BackColor = System.Drawing.Color.Transparent
        Me.LabelUInput.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelUInput.ForeColor = System.Drawing.Color.White
        Me.LabelUInput.Location = New System.Drawing.Point(176, 72)
        Me.LabelUInput.Name = "LabelUInput"
        Me.LabelUInput.Size = New System.Drawing.Size(60, 16)
        Me.LabelUInput.TabIndex = 103
        Me.LabelUInput.Text = "INPUT"
        Me.LabelUInput.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PictureBoxUInput.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxUInput.BackgroundImage = CType(ResourceManager.GetObject("PictureBoxUInput.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxUInput.Location = New System.Drawing.Point(162, 76)
        Me.PictureBoxUInput.Name = "PictureBoxUInput"
        Me.PictureBoxUInput.Size = New System.Drawing.Size(10, 9)
        Me.PictureBoxUInput.TabIndex = 102
        Me.PictureBoxUInput.TabStop = False
        Me.LabelUPriority.BackColor = System.Drawing.Color.Transparent
        Me.LabelUPriority.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelUPriority.ForeColor = System.Drawing.Color.White
        Me.LabelUPriority.Location = New System.Drawing.Point(248, 72)
        Me.LabelUPriority.Name = "LabelUPriority"
        Me.LabelUPriority.Size = New System.Drawing.Size(64, 16)
        Me.LabelUPriority.TabIndex = 105
        Me.LabelUPriority.Text = "PRIORITY"
        Me.LabelUPriority.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PictureBoxUPriority.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxUPriority.BackgroundImage = CType(ResourceManager.GetObject("PictureBoxUPriority.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxUPriority.Location = New System.Drawing.Point(234, 76)
        Me.PictureBoxUPriority.Name = "PictureBoxUPriority"
        Me.PictureBoxUPriority.Size = New System.Drawing.Size(10, 9)
        Me.PictureBoxUPriority.TabIndex = 104
        Me.PictureBoxUPriority.TabStop = False
        Me.LabelUTrigger.BackColor = System.Drawing.Color.Transparent
        Me.LabelUTrigger.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelUTrigger.ForeColor = System.Drawing.Color.White
        Me.LabelUTrigger.Location = New System.Drawing.Point(320, 72)
        Me.LabelUTrigger.Name = "LabelUTrigger"
        Me.LabelUTrigger.Size = New System.Drawing.Size(64, 16)
        Me.LabelUTrigger.TabIndex = 107
        Me.LabelUTrigger.Text = "TRIGGER"
        Me.LabelUTrigger.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PictureBoxUTrigger.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxUTrigger.BackgroundImage = CType(ResourceManager.GetObject("PictureBoxUTrigger.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxUTrigger.Location = New System.Drawing.Point(306, 76)
        Me.PictureBoxUTrigger.Name = "PictureBoxUTrigger"
        Me.PictureBoxUTrigger.Size = New System.Drawing.Size(10, 9)
        Me.PictureBoxUTrigger.TabIndex = 106
        Me.PictureBoxUTrigger.TabStop = False
        Me.LabelLTrigger.BackColor = System.Drawing.Color.Transparent
        Me.LabelLTrigger.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLTrigger.ForeColor = System.Drawing.Color.White
        Me.LabelLTrigger.Location = New System.Drawing.Point(328, 1120)
        Me.LabelLTrigger.Name = "LabelLTrigger"
        Me.LabelLTrigger.Size = New System.Drawing.Size(64, 16)
        Me.LabelLTrigger.TabIndex = 115
        Me.LabelLTrigger.Text = "TRIGGER"
        Me.LabelLTrigger.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PictureBoxLTrigger.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxLTrigger.BackgroundImage = CType(ResourceManager.GetObject("PictureBoxLTrigger.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxLTrigger.Location = New System.Drawing.Point(314, 1122)
        Me.PictureBoxLTrigger.Name = "PictureBoxLTrigger"
        Me.PictureBoxLTrigger.Size = New System.Drawing.Size(11, 9)
        Me.PictureBoxLTrigger.TabIndex = 114
        Me.PictureBoxLTrigger.TabStop = False
        Me.LabelLPriority.BackColor = System.Drawing.Color.Transparent
        Me.LabelLPriority.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLPriority.ForeColor = System.Drawing.Color.White
        Me.LabelLPriority.Location = New System.Drawing.Point(248, 1120)
        Me.LabelLPriority.Name = "LabelLPriority"
        Me.LabelLPriority.Size = New System.Drawing.Size(64, 16)
        Me.LabelLPriority.TabIndex = 113
        Me.LabelLPriority.Text = "PRIORITY"
        Me.LabelLPriority.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PictureBoxLPriority.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxLPriority.BackgroundImage = CType(ResourceManager.GetObject("PictureBoxLPriority.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxLPriority.Location = New System.Drawing.Point(234, 1122)
        Me.PictureBoxLPriority.Name = "PictureBoxLPriority"
        Me.PictureBoxLPriority.Size = New System.Drawing.Size(11, 9)
        Me.PictureBoxLPriority.TabIndex = 112
        Me.PictureBoxLPriority.TabStop = False
        Me.LabelLInput.BackColor = System.Drawing.Color.Transparent
        Me.LabelLInput.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLInput.ForeColor = System.Drawing.Color.White
        Me.LabelLInput.Location = New System.Drawing.Point(176, 1120)
        Me.LabelLInput.Name = "LabelLInput"
        Me.LabelLInput.Size = New System.Drawing.Size(60, 16)
        Me.LabelLInput.TabIndex = 111
        Me.LabelLInput.Text = "INPUT"
        Me.LabelLInput.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PictureBoxLInput.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxLInput.BackgroundImage = CType(ResourceManager.GetObject("PictureBoxLInput.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxLInput.Location = New System.Drawing.Point(162, 1122)
        Me.PictureBoxLInput.Name = "PictureBoxLInput"
        Me.PictureBoxLInput.Size = New System.Drawing.Size(11, 9)
        Me.PictureBoxLInput.TabIndex = 110
        Me.PictureBoxLInput.TabStop = False
        Me.LabelLEvent.BackColor = System.Drawing.Color.Transparent
        Me.LabelLEvent.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLEvent.ForeColor = System.Drawing.Color.White
        Me.LabelLEvent.Location = New System.Drawing.Point(96, 1120)
        Me.LabelLEvent.Name = "LabelLEvent"
        Me.LabelLEvent.Size = New System.Drawing.Size(60, 16)
        Me.LabelLEvent.TabIndex = 109
        Me.LabelLEvent.Text = "EVENT"
        Me.LabelLEvent.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PictureBoxLEvent.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxLEvent.BackgroundImage = CType(ResourceManager.GetObject("PictureBoxLEvent.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxLEvent.Location = New System.Drawing.Point(78, 1122)
        Me.PictureBoxLEvent.Name = "PictureBoxLEvent"
        Me.PictureBoxLEvent.Size = New System.Drawing.Size(11, 9)
        Me.PictureBoxLEvent.TabIndex = 108
        Me.PictureBoxLEvent.TabStop = False
        Me.LabelUParameter.BackColor = System.Drawing.Color.Transparent
        Me.LabelUParameter.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelUParameter.ForeColor = System.Drawing.Color.White
        Me.LabelUParameter.Location = New System.Drawing.Point(672, 72)
        Me.LabelUParameter.Name = "LabelUParameter"
        Me.LabelUParameter.Size = New System.Drawing.Size(96, 16)
        Me.LabelUParameter.TabIndex = 117
        Me.LabelUParameter.Text = "PARAMETER"
        Me.LabelUParameter.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PictureBoxUParameter.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxUParameter.BackgroundImage = CType(ResourceManager.GetObject("PictureBoxUParameter.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxUParameter.Location = New System.Drawing.Point(658, 76)
        Me.PictureBoxUParameter.Name = "PictureBoxUParameter"
        Me.PictureBoxUParameter.Size = New System.Drawing.Size(10, 9)
        Me.PictureBoxUParameter.TabIndex = 116
        Me.PictureBoxUParameter.TabStop = False
        Me.LabelLParameter.BackColor = System.Drawing.Color.Transparent
        Me.LabelLParameter.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLParameter.ForeColor = System.Drawing.Color.White
        Me.LabelLParameter.Location = New System.Drawing.Point(672, 1120)
        Me.LabelLParameter.Name = "LabelLParameter"
        Me.LabelLParameter.Size = New System.Drawing.Size(88, 16)
        Me.LabelLParameter.TabIndex = 124
        Me.LabelLParameter.Text = "PARAMETER"
        Me.LabelLParameter.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PictureBoxLParameter.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxLParameter.BackgroundImage = CType(ResourceManager.GetObject("PictureBoxLParameter.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxLParameter.Location = New System.Drawing.Point(654, 1122)
        Me.PictureBoxLParameter.Name = "PictureBoxLParameter"
        Me.PictureBoxLParameter.Size = New System.Drawing.Size(11, 9)
        Me.PictureBoxLParameter.TabIndex = 128
        Me.PictureBoxLParameter.TabStop = False
        Me.Panel41.BackColor = System.Drawing.Color.Transparent
        Me.Panel41.BackgroundImage = CType(ResourceManager.GetObject("Panel41.BackgroundImage"), System.Drawing.Image)
        Me.Panel41.Controls.Add(Me.LabelUOutCh8)
        Me.Panel41.Controls.Add(Me.LabelUOutCh7)
        Me.Panel41.Controls.Add(Me.LabelUOutCh6)
        Me.Panel41.Controls.Add(Me.LabelUOutCh5)
        Me.Panel41.Controls.Add(Me.LabelUOutCh4)
        Me.Panel41.Controls.Add(Me.LabelUOutCh3)
        Me.Panel41.Controls.Add(Me.LabelUOutCh2)
        Me.Panel41.Controls.Add(Me.LabelUOutCh1)
        Me.Panel41.Location = New System.Drawing.Point(392, 72)
        Me.Panel41.Name = "Panel41"
        Me.Panel41.Size = New System.Drawing.Size(258, 18)
        Me.Panel41.TabIndex = 132
        Me.Panel42.BackColor = System.Drawing.Color.Transparent
        Me.Panel42.BackgroundImage = CType(ResourceManager.GetObject("Panel42.BackgroundImage"), System.Drawing.Image)
        Me.Panel42.Controls.Add(Me.LabelLOutCh8)
        Me.Panel42.Controls.Add(Me.LabelLOutCh7)
        Me.Panel42.Controls.Add(Me.LabelLOutCh6)
        Me.Panel42.Controls.Add(Me.LabelLOutCh5)
        Me.Panel42.Controls.Add(Me.LabelLOutCh4)
        Me.Panel42.Controls.Add(Me.LabelLOutCh3)
        Me.Panel42.Controls.Add(Me.LabelLOutCh2)
        Me.Panel42.Controls.Add(Me.LabelLOutCh1)
        Me.Panel42.Location = New System.Drawing.Point(392, 1120)
        Me.Panel42.Name = "Panel42"
        Me.Panel42.Size = New System.Drawing.Size(258, 18)
        Me.Panel42.TabIndex = 133
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.AutoScroll = True
        Me.AutoScrollMargin = New System.Drawing.Size(0, 30)
        Me.BackgroundImage = CType(ResourceManager.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(976, 577)
        Me.Controls.Add(Me.Panel42)
        Me.Controls.Add(Me.Panel41)
        Me.Controls.Add(Me.PictureBoxLParameter)
        Me.Controls.Add(Me.LabelLParameter)
        Me.Controls.Add(Me.LabelUParameter)
        Me.Controls.Add(Me.PictureBoxUParameter)
        Me.Controls.Add(Me.LabelLTrigger)
        Me.Controls.Add(Me.PictureBoxLTrigger)
        Me.Controls.Add(Me.LabelLPriority)
        Me.Controls.Add(Me.PictureBoxLPriority)
        Me.Controls.Add(Me.LabelLInput)
        Me.Controls.Add(Me.PictureBoxLInput)
        Me.Controls.Add(Me.LabelLEvent)
        Me.Controls.Add(Me.PictureBoxLEvent)
        Me.Controls.Add(Me.LabelUTrigger)
        Me.Controls.Add(Me.PictureBoxUTrigger)
        Me.Controls.Add(Me.LabelUPriority)
        Me.Controls.Add(Me.PictureBoxUPriority)
        Me.Controls.Add(Me.LabelUInput)
        Me.Controls.Add(Me.PictureBoxUInput)
        Me.Controls.Add(Me.LabelUEvent)
        Me.Controls.Add(Me.PictureBoxUEvent)
        Me.Controls.Add(Me.ButtonLClose)
        Me.Controls.Add(Me.LabelLOutputCh)
        Me.Controls.Add(Me.Panel33)
        Me.Controls.Add(Me.Panel34)
        Me.Controls.Add(Me.Panel35)
        Me.Controls.Add(Me.Panel36)
        Me.Controls.Add(Me.Panel37)
        Me.Controls.Add(Me.Panel38)
        Me.Controls.Add(Me.Panel39)
        Me.Controls.Add(Me.Panel40)
        Me.Controls.Add(Me.Panel25)
        Me.Controls.Add(Me.Panel26)
        Me.Controls.Add(Me.Panel27)
        Me.Controls.Add(Me.Panel28)
        Me.Controls.Add(Me.Panel29)
        Me.Controls.Add(Me.Panel30)
        Me.Controls.Add(Me.Panel31)
        Me.Controls.Add(Me.Panel32)
        Me.Controls.Add(Me.Panel17)
        Me.Controls.Add(Me.Panel18)
        Me.Controls.Add(Me.Panel19)
        Me.Controls.Add(Me.Panel20)
        Me.Controls.Add(Me.Panel21)
        Me.Controls.Add(Me.Panel22)
        Me.Controls.Add(Me.Panel23)
        Me.Controls.Add(Me.Panel24)
        Me.Controls.Add(Me.Panel15)
        Me.Controls.Add(Me.Panel16)
        Me.Controls.Add(Me.Panel13)
        Me.Controls.Add(Me.Panel14)
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.Panel12)
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.LabelUOutputCh)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ButtonUClose)
        Me.Controls.Add(Me.PanelPowerOn)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(ResourceManager.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormEvent"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Event"
        Me.PanelPowerOn.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.Panel15.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        Me.Panel17.ResumeLayout(False)
        Me.Panel18.ResumeLayout(False)
        Me.Panel19.ResumeLayout(False)
        Me.Panel20.ResumeLayout(False)
        Me.Panel21.ResumeLayout(False)
        Me.Panel22.ResumeLayout(False)
        Me.Panel23.ResumeLayout(False)
        Me.Panel24.ResumeLayout(False)
        Me.Panel25.ResumeLayout(False)
        Me.Panel26.ResumeLayout(False)
        Me.Panel27.ResumeLayout(False)
        Me.Panel28.ResumeLayout(False)
        Me.Panel29.ResumeLayout(False)
        Me.Panel30.ResumeLayout(False)
        Me.Panel31.ResumeLayout(False)
        Me.Panel32.ResumeLayout(False)
        Me.Panel33.ResumeLayout(False)
        Me.Panel34.ResumeLayout(False)
        Me.Panel35.ResumeLayout(False)
        Me.Panel36.ResumeLayout(False)
        Me.Panel37.ResumeLayout(False)
        Me.Panel38.ResumeLayout(False)
        Me.Panel39.ResumeLayout(False)
        Me.Panel40.ResumeLayout(False)
        Me.Panel41.ResumeLayout(False)
        Me.Panel42.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

End Class
