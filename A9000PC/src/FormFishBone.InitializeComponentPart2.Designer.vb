Partial Public Class FormFishBone

    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()

        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormFishBone))
        Me.ButtonOutComp2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ButtonOutEq2.BackgroundImage = CType(resources.GetObject("ButtonOutEq2.BackgroundImage"), System.Drawing.Image)
        Me.ButtonOutEq2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonOutEq2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOutEq2.ForeColor = System.Drawing.Color.White
        Me.ButtonOutEq2.Location = New System.Drawing.Point(72, 8)
        Me.ButtonOutEq2.Name = "ButtonOutEq2"
        Me.ButtonOutEq2.Size = New System.Drawing.Size(55, 22)
        Me.ButtonOutEq2.TabIndex = 1
        Me.ButtonOutEq2.Text = "EQ"
        Me.ButtonOutEq2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.LabelOutName2.BackColor = System.Drawing.Color.Transparent
        Me.LabelOutName2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelOutName2.ForeColor = System.Drawing.Color.White
        Me.LabelOutName2.Location = New System.Drawing.Point(310, 8)
        Me.LabelOutName2.Name = "LabelOutName2"
        Me.LabelOutName2.Size = New System.Drawing.Size(80, 16)
        Me.LabelOutName2.TabIndex = 8
        Me.LabelOutName2.Text = "NAMEABC"
        Me.LabelOutName2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonInComp2.BackColor = System.Drawing.Color.Transparent
        Me.ButtonInComp2.BackgroundImage = CType(resources.GetObject("ButtonInComp2.BackgroundImage"), System.Drawing.Image)
        Me.ButtonInComp2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonInComp2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonInComp2.ForeColor = System.Drawing.Color.White
        Me.ButtonInComp2.Location = New System.Drawing.Point(320, 8)
        Me.ButtonInComp2.Name = "ButtonInComp2"
        Me.ButtonInComp2.Size = New System.Drawing.Size(55, 22)
        Me.ButtonInComp2.TabIndex = 1
        Me.ButtonInComp2.Text = "COMP"
        Me.ButtonInComp2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ButtonInEq2.BackColor = System.Drawing.Color.Transparent
        Me.ButtonInEq2.BackgroundImage = CType(resources.GetObject("ButtonInEq2.BackgroundImage"), System.Drawing.Image)
        Me.ButtonInEq2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonInEq2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonInEq2.ForeColor = System.Drawing.Color.White
        Me.ButtonInEq2.Location = New System.Drawing.Point(264, 8)
        Me.ButtonInEq2.Name = "ButtonInEq2"
        Me.ButtonInEq2.Size = New System.Drawing.Size(55, 22)
        Me.ButtonInEq2.TabIndex = 1
        Me.ButtonInEq2.Text = "EQ"
        Me.ButtonInEq2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ButtonInVol2.BackColor = System.Drawing.Color.Transparent
        Me.ButtonInVol2.BackgroundImage = CType(resources.GetObject("ButtonInVol2.BackgroundImage"), System.Drawing.Image)
        Me.ButtonInVol2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonInVol2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonInVol2.ForeColor = System.Drawing.Color.White
        Me.ButtonInVol2.Location = New System.Drawing.Point(208, 8)
        Me.ButtonInVol2.Name = "ButtonInVol2"
        Me.ButtonInVol2.Size = New System.Drawing.Size(55, 22)
        Me.ButtonInVol2.TabIndex = 1
        Me.ButtonInVol2.Text = "VOL"
        Me.ButtonInVol2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ComboBoxInPriority2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxInPriority2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxInPriority2.ItemHeight = 14
        Me.ComboBoxInPriority2.Location = New System.Drawing.Point(88, 8)
        Me.ComboBoxInPriority2.Name = "ComboBoxInPriority2"
        Me.ComboBoxInPriority2.Size = New System.Drawing.Size(40, 22)
        Me.ComboBoxInPriority2.TabIndex = 1
        Me.LabelInName2.BackColor = System.Drawing.Color.Transparent
        Me.LabelInName2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelInName2.ForeColor = System.Drawing.Color.White
        Me.LabelInName2.Location = New System.Drawing.Point(8, 8)
        Me.LabelInName2.Name = "LabelInName2"
        Me.LabelInName2.Size = New System.Drawing.Size(80, 16)
        Me.LabelInName2.TabIndex = 8
        Me.LabelInName2.Text = "NAMEMMM"
        Me.LabelInName2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PanelIn2.BackColor = System.Drawing.Color.Transparent
        Me.PanelIn2.Controls.Add(Me.ButtonInTrigger2)
        Me.PanelIn2.Controls.Add(Me.ButtonInComp2)
        Me.PanelIn2.Controls.Add(Me.ButtonInEq2)
        Me.PanelIn2.Controls.Add(Me.ButtonInVol2)
        Me.PanelIn2.Controls.Add(Me.ComboBoxInPriority2)
        Me.PanelIn2.Controls.Add(Me.LabelInName2)
        Me.PanelIn2.Controls.Add(Me.ButtonInZp2)
        Me.PanelIn2.Controls.Add(Me.ButtonInAn2)
        Me.PanelIn2.Location = New System.Drawing.Point(104, 82)
        Me.PanelIn2.Name = "PanelIn2"
        Me.PanelIn2.Size = New System.Drawing.Size(392, 32)
        Me.PanelIn2.TabIndex = 25
        Me.ButtonInTrigger2.BackgroundImage = CType(resources.GetObject("ButtonInTrigger2.BackgroundImage"), System.Drawing.Image)
        Me.ButtonInTrigger2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonInTrigger2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonInTrigger2.ForeColor = System.Drawing.Color.White
        Me.ButtonInTrigger2.Location = New System.Drawing.Point(152, 8)
        Me.ButtonInTrigger2.Name = "ButtonInTrigger2"
        Me.ButtonInTrigger2.Size = New System.Drawing.Size(55, 22)
        Me.ButtonInTrigger2.TabIndex = 57
        Me.ButtonInTrigger2.Text = "TRIG"
        Me.ButtonInTrigger2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ButtonInZp2.BackgroundImage = CType(resources.GetObject("ButtonInZp2.BackgroundImage"), System.Drawing.Image)
        Me.ButtonInZp2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonInZp2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonInZp2.ForeColor = System.Drawing.Color.White
        Me.ButtonInZp2.Location = New System.Drawing.Point(264, 8)
        Me.ButtonInZp2.Name = "ButtonInZp2"
        Me.ButtonInZp2.Size = New System.Drawing.Size(112, 21)
        Me.ButtonInZp2.TabIndex = 55
        Me.ButtonInZp2.Text = "ZP Setting"
        Me.ButtonInZp2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ButtonInAn2.BackgroundImage = CType(resources.GetObject("ButtonInAn2.BackgroundImage"), System.Drawing.Image)
        Me.ButtonInAn2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonInAn2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonInAn2.ForeColor = System.Drawing.Color.White
        Me.ButtonInAn2.Location = New System.Drawing.Point(264, 8)
        Me.ButtonInAn2.Name = "ButtonInAn2"
        Me.ButtonInAn2.Size = New System.Drawing.Size(112, 21)
        Me.ButtonInAn2.TabIndex = 56
        Me.ButtonInAn2.Text = "AN Setting"
        Me.ButtonInAn2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.PanelIn3.BackColor = System.Drawing.Color.Transparent
        Me.PanelIn3.Controls.Add(Me.ButtonInTrigger3)
        Me.PanelIn3.Controls.Add(Me.ButtonInComp3)
        Me.PanelIn3.Controls.Add(Me.ButtonInEq3)
        Me.PanelIn3.Controls.Add(Me.ButtonInVol3)
        Me.PanelIn3.Controls.Add(Me.ComboBoxInPriority3)
        Me.PanelIn3.Controls.Add(Me.LabelInName3)
        Me.PanelIn3.Controls.Add(Me.ButtonInZp3)
        Me.PanelIn3.Controls.Add(Me.ButtonInAn3)
        Me.PanelIn3.Location = New System.Drawing.Point(104, 112)
        Me.PanelIn3.Name = "PanelIn3"
        Me.PanelIn3.Size = New System.Drawing.Size(392, 32)
        Me.PanelIn3.TabIndex = 26
        Me.ButtonInTrigger3.BackgroundImage = CType(resources.GetObject("ButtonInTrigger3.BackgroundImage"), System.Drawing.Image)
        Me.ButtonInTrigger3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonInTrigger3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonInTrigger3.ForeColor = System.Drawing.Color.White
        Me.ButtonInTrigger3.Location = New System.Drawing.Point(152, 8)
        Me.ButtonInTrigger3.Name = "ButtonInTrigger3"
        Me.ButtonInTrigger3.Size = New System.Drawing.Size(55, 22)
        Me.ButtonInTrigger3.TabIndex = 58
        Me.ButtonInTrigger3.Text = "TRIG"
        Me.ButtonInTrigger3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ButtonInComp3.BackgroundImage = CType(resources.GetObject("ButtonInComp3.BackgroundImage"), System.Drawing.Image)
        Me.ButtonInComp3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonInComp3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonInComp3.ForeColor = System.Drawing.Color.White
        Me.ButtonInComp3.Location = New System.Drawing.Point(320, 8)
        Me.ButtonInComp3.Name = "ButtonInComp3"
        Me.ButtonInComp3.Size = New System.Drawing.Size(55, 22)
        Me.ButtonInComp3.TabIndex = 2
        Me.ButtonInComp3.Text = "COMP"
        Me.ButtonInComp3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ButtonInEq3.BackgroundImage = CType(resources.GetObject("ButtonInEq3.BackgroundImage"), System.Drawing.Image)
        Me.ButtonInEq3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonInEq3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonInEq3.ForeColor = System.Drawing.Color.White
        Me.ButtonInEq3.Location = New System.Drawing.Point(264, 8)
        Me.ButtonInEq3.Name = "ButtonInEq3"
        Me.ButtonInEq3.Size = New System.Drawing.Size(55, 22)
        Me.ButtonInEq3.TabIndex = 2
        Me.ButtonInEq3.Text = "EQ"
        Me.ButtonInEq3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ButtonInVol3.BackgroundImage = CType(resources.GetObject("ButtonInVol3.BackgroundImage"), System.Drawing.Image)
        Me.ButtonInVol3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonInVol3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonInVol3.ForeColor = System.Drawing.Color.White
        Me.ButtonInVol3.Location = New System.Drawing.Point(208, 8)
        Me.ButtonInVol3.Name = "ButtonInVol3"
        Me.ButtonInVol3.Size = New System.Drawing.Size(55, 22)
        Me.ButtonInVol3.TabIndex = 2
        Me.ButtonInVol3.Text = "VOL"
        Me.ButtonInVol3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ComboBoxInPriority3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxInPriority3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxInPriority3.Location = New System.Drawing.Point(88, 8)
        Me.ComboBoxInPriority3.Name = "ComboBoxInPriority3"
        Me.ComboBoxInPriority3.Size = New System.Drawing.Size(40, 22)
        Me.ComboBoxInPriority3.TabIndex = 2
        Me.LabelInName3.BackColor = System.Drawing.Color.Transparent
        Me.LabelInName3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelInName3.ForeColor = System.Drawing.Color.White
        Me.LabelInName3.Location = New System.Drawing.Point(8, 8)
        Me.LabelInName3.Name = "LabelInName3"
        Me.LabelInName3.Size = New System.Drawing.Size(80, 16)
        Me.LabelInName3.TabIndex = 8
        Me.LabelInName3.Text = "NAMEMMM"
        Me.LabelInName3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonInZp3.BackgroundImage = CType(resources.GetObject("ButtonInZp3.BackgroundImage"), System.Drawing.Image)
        Me.ButtonInZp3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonInZp3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonInZp3.ForeColor = System.Drawing.Color.White
        Me.ButtonInZp3.Location = New System.Drawing.Point(264, 8)
        Me.ButtonInZp3.Name = "ButtonInZp3"
        Me.ButtonInZp3.Size = New System.Drawing.Size(112, 21)
        Me.ButtonInZp3.TabIndex = 56
        Me.ButtonInZp3.Text = "ZP Setting"
        Me.ButtonInZp3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ButtonInAn3.BackgroundImage = CType(resources.GetObject("ButtonInAn3.BackgroundImage"), System.Drawing.Image)
        Me.ButtonInAn3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonInAn3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonInAn3.ForeColor = System.Drawing.Color.White
        Me.ButtonInAn3.Location = New System.Drawing.Point(264, 8)
        Me.ButtonInAn3.Name = "ButtonInAn3"
        Me.ButtonInAn3.Size = New System.Drawing.Size(112, 21)
        Me.ButtonInAn3.TabIndex = 57
        Me.ButtonInAn3.Text = "AN Setting"
        Me.ButtonInAn3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.PanelIn4.BackColor = System.Drawing.Color.Transparent
        Me.PanelIn4.Controls.Add(Me.ButtonInTrigger4)
        Me.PanelIn4.Controls.Add(Me.ButtonInComp4)
        Me.PanelIn4.Controls.Add(Me.ButtonInEq4)
        Me.PanelIn4.Controls.Add(Me.ButtonInVol4)
        Me.PanelIn4.Controls.Add(Me.ComboBoxInPriority4)
        Me.PanelIn4.Controls.Add(Me.LabelInName4)
        Me.PanelIn4.Controls.Add(Me.ButtonInZp4)
        Me.PanelIn4.Controls.Add(Me.ButtonInAn4)
        Me.PanelIn4.Location = New System.Drawing.Point(104, 142)
        Me.PanelIn4.Name = "PanelIn4"
        Me.PanelIn4.Size = New System.Drawing.Size(392, 32)
        Me.PanelIn4.TabIndex = 27
        Me.ButtonInTrigger4.BackgroundImage = CType(resources.GetObject("ButtonInTrigger4.BackgroundImage"), System.Drawing.Image)
        Me.ButtonInTrigger4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonInTrigger4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonInTrigger4.ForeColor = System.Drawing.Color.White
        Me.ButtonInTrigger4.Location = New System.Drawing.Point(152, 8)
        Me.ButtonInTrigger4.Name = "ButtonInTrigger4"
        Me.ButtonInTrigger4.Size = New System.Drawing.Size(55, 22)
        Me.ButtonInTrigger4.TabIndex = 59
        Me.ButtonInTrigger4.Text = "TRIG"
        Me.ButtonInTrigger4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ButtonInComp4.BackgroundImage = CType(resources.GetObject("ButtonInComp4.BackgroundImage"), System.Drawing.Image)
        Me.ButtonInComp4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonInComp4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonInComp4.ForeColor = System.Drawing.Color.White
        Me.ButtonInComp4.Location = New System.Drawing.Point(320, 8)
        Me.ButtonInComp4.Name = "ButtonInComp4"
        Me.ButtonInComp4.Size = New System.Drawing.Size(55, 22)
        Me.ButtonInComp4.TabIndex = 3
        Me.ButtonInComp4.Text = "COMP"
        Me.ButtonInComp4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ButtonInEq4.BackgroundImage = CType(resources.GetObject("ButtonInEq4.BackgroundImage"), System.Drawing.Image)
        Me.ButtonInEq4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonInEq4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonInEq4.ForeColor = System.Drawing.Color.White
        Me.ButtonInEq4.Location = New System.Drawing.Point(264, 8)
        Me.ButtonInEq4.Name = "ButtonInEq4"
        Me.ButtonInEq4.Size = New System.Drawing.Size(55, 22)
        Me.ButtonInEq4.TabIndex = 3
        Me.ButtonInEq4.Text = "EQ"
        Me.ButtonInEq4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ButtonInVol4.BackgroundImage = CType(resources.GetObject("ButtonInVol4.BackgroundImage"), System.Drawing.Image)
        Me.ButtonInVol4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonInVol4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonInVol4.ForeColor = System.Drawing.Color.White
        Me.ButtonInVol4.Location = New System.Drawing.Point(208, 8)
        Me.ButtonInVol4.Name = "ButtonInVol4"
        Me.ButtonInVol4.Size = New System.Drawing.Size(55, 22)
        Me.ButtonInVol4.TabIndex = 3
        Me.ButtonInVol4.Text = "VOL"
        Me.ButtonInVol4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ComboBoxInPriority4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxInPriority4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxInPriority4.Location = New System.Drawing.Point(88, 8)
        Me.ComboBoxInPriority4.Name = "ComboBoxInPriority4"
        Me.ComboBoxInPriority4.Size = New System.Drawing.Size(40, 22)
        Me.ComboBoxInPriority4.TabIndex = 3
        Me.LabelInName4.BackColor = System.Drawing.Color.Transparent
        Me.LabelInName4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelInName4.ForeColor = System.Drawing.Color.White
        Me.LabelInName4.Location = New System.Drawing.Point(8, 8)
        Me.LabelInName4.Name = "LabelInName4"
        Me.LabelInName4.Size = New System.Drawing.Size(80, 16)
        Me.LabelInName4.TabIndex = 8
        Me.LabelInName4.Text = "NAMEMMM"
        Me.LabelInName4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonInZp4.BackgroundImage = CType(resources.GetObject("ButtonInZp4.BackgroundImage"), System.Drawing.Image)
        Me.ButtonInZp4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonInZp4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonInZp4.ForeColor = System.Drawing.Color.White
        Me.ButtonInZp4.Location = New System.Drawing.Point(264, 8)
        Me.ButtonInZp4.Name = "ButtonInZp4"
        Me.ButtonInZp4.Size = New System.Drawing.Size(112, 21)
        Me.ButtonInZp4.TabIndex = 57
        Me.ButtonInZp4.Text = "ZP Setting"
        Me.ButtonInZp4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ButtonInAn4.BackgroundImage = CType(resources.GetObject("ButtonInAn4.BackgroundImage"), System.Drawing.Image)
        Me.ButtonInAn4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonInAn4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonInAn4.ForeColor = System.Drawing.Color.White
        Me.ButtonInAn4.Location = New System.Drawing.Point(264, 8)
        Me.ButtonInAn4.Name = "ButtonInAn4"
        Me.ButtonInAn4.Size = New System.Drawing.Size(112, 21)
        Me.ButtonInAn4.TabIndex = 58
        Me.ButtonInAn4.Text = "AN Setting"
        Me.ButtonInAn4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.PanelIn5.BackColor = System.Drawing.Color.Transparent
        Me.PanelIn5.Controls.Add(Me.ButtonInTrigger5)
        Me.PanelIn5.Controls.Add(Me.ButtonInComp5)
        Me.PanelIn5.Controls.Add(Me.ButtonInEq5)
        Me.PanelIn5.Controls.Add(Me.ButtonInVol5)
        Me.PanelIn5.Controls.Add(Me.ComboBoxInPriority5)
        Me.PanelIn5.Controls.Add(Me.LabelInName5)
        Me.PanelIn5.Controls.Add(Me.ButtonInZp5)
        Me.PanelIn5.Controls.Add(Me.ButtonInAn5)
        Me.PanelIn5.Location = New System.Drawing.Point(104, 172)
        Me.PanelIn5.Name = "PanelIn5"
        Me.PanelIn5.Size = New System.Drawing.Size(392, 32)
        Me.PanelIn5.TabIndex = 28
        Me.ButtonInTrigger5.BackgroundImage = CType(resources.GetObject("ButtonInTrigger5.BackgroundImage"), System.Drawing.Image)
        Me.ButtonInTrigger5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonInTrigger5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonInTrigger5.ForeColor = System.Drawing.Color.White
        Me.ButtonInTrigger5.Location = New System.Drawing.Point(152, 8)
        Me.ButtonInTrigger5.Name = "ButtonInTrigger5"
        Me.ButtonInTrigger5.Size = New System.Drawing.Size(55, 22)
        Me.ButtonInTrigger5.TabIndex = 60
        Me.ButtonInTrigger5.Text = "TRIG"
        Me.ButtonInTrigger5.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ButtonInComp5.BackgroundImage = CType(resources.GetObject("ButtonInComp5.BackgroundImage"), System.Drawing.Image)
        Me.ButtonInComp5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonInComp5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonInComp5.ForeColor = System.Drawing.Color.White
        Me.ButtonInComp5.Location = New System.Drawing.Point(320, 8)
        Me.ButtonInComp5.Name = "ButtonInComp5"
        Me.ButtonInComp5.Size = New System.Drawing.Size(55, 22)
        Me.ButtonInComp5.TabIndex = 4
        Me.ButtonInComp5.Text = "COMP"
        Me.ButtonInComp5.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ButtonInEq5.BackgroundImage = CType(resources.GetObject("ButtonInEq5.BackgroundImage"), System.Drawing.Image)
        Me.ButtonInEq5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonInEq5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonInEq5.ForeColor = System.Drawing.Color.White
        Me.ButtonInEq5.Location = New System.Drawing.Point(264, 8)
        Me.ButtonInEq5.Name = "ButtonInEq5"
        Me.ButtonInEq5.Size = New System.Drawing.Size(55, 22)
        Me.ButtonInEq5.TabIndex = 4
        Me.ButtonInEq5.Text = "EQ"
        Me.ButtonInEq5.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ButtonInVol5.BackgroundImage = CType(resources.GetObject("ButtonInVol5.BackgroundImage"), System.Drawing.Image)
        Me.ButtonInVol5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonInVol5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonInVol5.ForeColor = System.Drawing.Color.White
        Me.ButtonInVol5.Location = New System.Drawing.Point(208, 8)
        Me.ButtonInVol5.Name = "ButtonInVol5"
        Me.ButtonInVol5.Size = New System.Drawing.Size(55, 22)
        Me.ButtonInVol5.TabIndex = 4
        Me.ButtonInVol5.Text = "VOL"
        Me.ButtonInVol5.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ComboBoxInPriority5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxInPriority5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxInPriority5.Location = New System.Drawing.Point(88, 8)
        Me.ComboBoxInPriority5.Name = "ComboBoxInPriority5"
        Me.ComboBoxInPriority5.Size = New System.Drawing.Size(40, 22)
        Me.ComboBoxInPriority5.TabIndex = 4
        Me.LabelInName5.BackColor = System.Drawing.Color.Transparent
        Me.LabelInName5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelInName5.ForeColor = System.Drawing.Color.White
        Me.LabelInName5.Location = New System.Drawing.Point(8, 8)
        Me.LabelInName5.Name = "LabelInName5"
        Me.LabelInName5.Size = New System.Drawing.Size(80, 16)
        Me.LabelInName5.TabIndex = 8
        Me.LabelInName5.Text = "NAMEMMM"
        Me.LabelInName5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonInZp5.BackgroundImage = CType(resources.GetObject("ButtonInZp5.BackgroundImage"), System.Drawing.Image)
        Me.ButtonInZp5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonInZp5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonInZp5.ForeColor = System.Drawing.Color.White
        Me.ButtonInZp5.Location = New System.Drawing.Point(264, 8)
        Me.ButtonInZp5.Name = "ButtonInZp5"
        Me.ButtonInZp5.Size = New System.Drawing.Size(112, 21)
        Me.ButtonInZp5.TabIndex = 58
        Me.ButtonInZp5.Text = "ZP Setting"
        Me.ButtonInZp5.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ButtonInAn5.BackgroundImage = CType(resources.GetObject("ButtonInAn5.BackgroundImage"), System.Drawing.Image)
        Me.ButtonInAn5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonInAn5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonInAn5.ForeColor = System.Drawing.Color.White
        Me.ButtonInAn5.Location = New System.Drawing.Point(264, 8)
        Me.ButtonInAn5.Name = "ButtonInAn5"
        Me.ButtonInAn5.Size = New System.Drawing.Size(112, 21)
        Me.ButtonInAn5.TabIndex = 59
        Me.ButtonInAn5.Text = "AN Setting"
        Me.ButtonInAn5.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.PanelIn6.BackColor = System.Drawing.Color.Transparent
        Me.PanelIn6.Controls.Add(Me.ButtonInTrigger6)
        Me.PanelIn6.Controls.Add(Me.ButtonInComp6)
        Me.PanelIn6.Controls.Add(Me.ButtonInEq6)
        Me.PanelIn6.Controls.Add(Me.ButtonInVol6)
        Me.PanelIn6.Controls.Add(Me.ComboBoxInPriority6)
        Me.PanelIn6.Controls.Add(Me.LabelInName6)
        Me.PanelIn6.Controls.Add(Me.ButtonInZp6)
        Me.PanelIn6.Controls.Add(Me.ButtonInAn6)
        Me.PanelIn6.Location = New System.Drawing.Point(104, 202)
        Me.PanelIn6.Name = "PanelIn6"
        Me.PanelIn6.Size = New System.Drawing.Size(392, 32)
        Me.PanelIn6.TabIndex = 29
        Me.ButtonInTrigger6.BackgroundImage = CType(resources.GetObject("ButtonInTrigger6.BackgroundImage"), System.Drawing.Image)
        Me.ButtonInTrigger6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonInTrigger6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonInTrigger6.ForeColor = System.Drawing.Color.White
        Me.ButtonInTrigger6.Location = New System.Drawing.Point(152, 8)
        Me.ButtonInTrigger6.Name = "ButtonInTrigger6"
        Me.ButtonInTrigger6.Size = New System.Drawing.Size(55, 22)
        Me.ButtonInTrigger6.TabIndex = 61
        Me.ButtonInTrigger6.Text = "TRIG"
        Me.ButtonInTrigger6.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ButtonInComp6.BackgroundImage = CType(resources.GetObject("ButtonInComp6.BackgroundImage"), System.Drawing.Image)
        Me.ButtonInComp6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonInComp6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonInComp6.ForeColor = System.Drawing.Color.White
        Me.ButtonInComp6.Location = New System.Drawing.Point(320, 8)
        Me.ButtonInComp6.Name = "ButtonInComp6"
        Me.ButtonInComp6.Size = New System.Drawing.Size(55, 22)
        Me.ButtonInComp6.TabIndex = 5
        Me.ButtonInComp6.Text = "COMP"
        Me.ButtonInComp6.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ButtonInEq6.BackgroundImage = CType(resources.GetObject("ButtonInEq6.BackgroundImage"), System.Drawing.Image)
        Me.ButtonInEq6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonInEq6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonInEq6.ForeColor = System.Drawing.Color.White
        Me.ButtonInEq6.Location = New System.Drawing.Point(264, 8)
        Me.ButtonInEq6.Name = "ButtonInEq6"
        Me.ButtonInEq6.Size = New System.Drawing.Size(55, 22)
        Me.ButtonInEq6.TabIndex = 5
        Me.ButtonInEq6.Text = "EQ"
        Me.ButtonInEq6.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ButtonInVol6.BackgroundImage = CType(resources.GetObject("ButtonInVol6.BackgroundImage"), System.Drawing.Image)
        Me.ButtonInVol6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonInVol6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonInVol6.ForeColor = System.Drawing.Color.White
        Me.ButtonInVol6.Location = New System.Drawing.Point(208, 8)
        Me.ButtonInVol6.Name = "ButtonInVol6"
        Me.ButtonInVol6.Size = New System.Drawing.Size(55, 22)
        Me.ButtonInVol6.TabIndex = 5
        Me.ButtonInVol6.Text = "VOL"
        Me.ButtonInVol6.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ComboBoxInPriority6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxInPriority6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxInPriority6.Location = New System.Drawing.Point(88, 8)
        Me.ComboBoxInPriority6.Name = "ComboBoxInPriority6"
        Me.ComboBoxInPriority6.Size = New System.Drawing.Size(40, 22)
        Me.ComboBoxInPriority6.TabIndex = 5
        Me.LabelInName6.BackColor = System.Drawing.Color.Transparent
        Me.LabelInName6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelInName6.ForeColor = System.Drawing.Color.White
        Me.LabelInName6.Location = New System.Drawing.Point(8, 8)
        Me.LabelInName6.Name = "LabelInName6"
        Me.LabelInName6.Size = New System.Drawing.Size(80, 16)
        Me.LabelInName6.TabIndex = 8
        Me.LabelInName6.Text = "NAMEMMM"
        Me.LabelInName6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonInZp6.BackgroundImage = CType(resources.GetObject("ButtonInZp6.BackgroundImage"), System.Drawing.Image)
        Me.ButtonInZp6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonInZp6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonInZp6.ForeColor = System.Drawing.Color.White
        Me.ButtonInZp6.Location = New System.Drawing.Point(264, 8)
        Me.ButtonInZp6.Name = "ButtonInZp6"
        Me.ButtonInZp6.Size = New System.Drawing.Size(112, 21)
        Me.ButtonInZp6.TabIndex = 59
        Me.ButtonInZp6.Text = "ZP Setting"
        Me.ButtonInZp6.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ButtonInAn6.BackgroundImage = CType(resources.GetObject("ButtonInAn6.BackgroundImage"), System.Drawing.Image)
        Me.ButtonInAn6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonInAn6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonInAn6.ForeColor = System.Drawing.Color.White
        Me.ButtonInAn6.Location = New System.Drawing.Point(264, 8)
        Me.ButtonInAn6.Name = "ButtonInAn6"
        Me.ButtonInAn6.Size = New System.Drawing.Size(112, 21)
        Me.ButtonInAn6.TabIndex = 60
        Me.ButtonInAn6.Text = "AN Setting"
        Me.ButtonInAn6.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.PanelIn8.BackColor = System.Drawing.Color.Transparent
        Me.PanelIn8.Controls.Add(Me.ButtonInTrigger8)
        Me.PanelIn8.Controls.Add(Me.ButtonInComp8)
        Me.PanelIn8.Controls.Add(Me.ButtonInEq8)
        Me.PanelIn8.Controls.Add(Me.ButtonInVol8)
        Me.PanelIn8.Controls.Add(Me.ComboBoxInPriority8)
        Me.PanelIn8.Controls.Add(Me.LabelInName8)
        Me.PanelIn8.Controls.Add(Me.ButtonInZp8)
        Me.PanelIn8.Controls.Add(Me.ButtonInAn8)
        Me.PanelIn8.Location = New System.Drawing.Point(104, 262)
        Me.PanelIn8.Name = "PanelIn8"
        Me.PanelIn8.Size = New System.Drawing.Size(392, 32)
        Me.PanelIn8.TabIndex = 30
        Me.ButtonInTrigger8.BackgroundImage = CType(resources.GetObject("ButtonInTrigger8.BackgroundImage"), System.Drawing.Image)
        Me.ButtonInTrigger8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonInTrigger8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonInTrigger8.ForeColor = System.Drawing.Color.White
        Me.ButtonInTrigger8.Location = New System.Drawing.Point(152, 8)
        Me.ButtonInTrigger8.Name = "ButtonInTrigger8"
        Me.ButtonInTrigger8.Size = New System.Drawing.Size(55, 22)
        Me.ButtonInTrigger8.TabIndex = 63
        Me.ButtonInTrigger8.Text = "TRIG"
        Me.ButtonInTrigger8.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ButtonInComp8.BackgroundImage = CType(resources.GetObject("ButtonInComp8.BackgroundImage"), System.Drawing.Image)
        Me.ButtonInComp8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonInComp8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonInComp8.ForeColor = System.Drawing.Color.White
        Me.ButtonInComp8.Location = New System.Drawing.Point(320, 8)
        Me.ButtonInComp8.Name = "ButtonInComp8"
        Me.ButtonInComp8.Size = New System.Drawing.Size(55, 22)
        Me.ButtonInComp8.TabIndex = 7
        Me.ButtonInComp8.Text = "COMP"
        Me.ButtonInComp8.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ButtonInEq8.BackgroundImage = CType(resources.GetObject("ButtonInEq8.BackgroundImage"), System.Drawing.Image)
        Me.ButtonInEq8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonInEq8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonInEq8.ForeColor = System.Drawing.Color.White
        Me.ButtonInEq8.Location = New System.Drawing.Point(264, 8)
        Me.ButtonInEq8.Name = "ButtonInEq8"
        Me.ButtonInEq8.Size = New System.Drawing.Size(55, 22)
        Me.ButtonInEq8.TabIndex = 7
        Me.ButtonInEq8.Text = "EQ"
        Me.ButtonInEq8.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ButtonInVol8.BackgroundImage = CType(resources.GetObject("ButtonInVol8.BackgroundImage"), System.Drawing.Image)
        Me.ButtonInVol8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonInVol8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonInVol8.ForeColor = System.Drawing.Color.White
        Me.ButtonInVol8.Location = New System.Drawing.Point(208, 8)
        Me.ButtonInVol8.Name = "ButtonInVol8"
        Me.ButtonInVol8.Size = New System.Drawing.Size(55, 22)
        Me.ButtonInVol8.TabIndex = 7
        Me.ButtonInVol8.Text = "VOL"
        Me.ButtonInVol8.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ComboBoxInPriority8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxInPriority8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxInPriority8.Location = New System.Drawing.Point(88, 8)
        Me.ComboBoxInPriority8.Name = "ComboBoxInPriority8"
        Me.ComboBoxInPriority8.Size = New System.Drawing.Size(40, 22)
        Me.ComboBoxInPriority8.TabIndex = 7
        Me.LabelInName8.BackColor = System.Drawing.Color.Transparent
        Me.LabelInName8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelInName8.ForeColor = System.Drawing.Color.White
        Me.LabelInName8.Location = New System.Drawing.Point(8, 8)
        Me.LabelInName8.Name = "LabelInName8"
        Me.LabelInName8.Size = New System.Drawing.Size(80, 16)
        Me.LabelInName8.TabIndex = 8
        Me.LabelInName8.Text = "NAMEMMM"
        Me.LabelInName8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonInZp8.BackgroundImage = CType(resources.GetObject("ButtonInZp8.BackgroundImage"), System.Drawing.Image)
        Me.ButtonInZp8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonInZp8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonInZp8.ForeColor = System.Drawing.Color.White
        Me.ButtonInZp8.Location = New System.Drawing.Point(264, 8)
        Me.ButtonInZp8.Name = "ButtonInZp8"
        Me.ButtonInZp8.Size = New System.Drawing.Size(112, 21)
        Me.ButtonInZp8.TabIndex = 61
        Me.ButtonInZp8.Text = "ZP Setting"
        Me.ButtonInZp8.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ButtonInAn8.BackgroundImage = CType(resources.GetObject("ButtonInAn8.BackgroundImage"), System.Drawing.Image)
        Me.ButtonInAn8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonInAn8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonInAn8.ForeColor = System.Drawing.Color.White
        Me.ButtonInAn8.Location = New System.Drawing.Point(264, 8)
        Me.ButtonInAn8.Name = "ButtonInAn8"
        Me.ButtonInAn8.Size = New System.Drawing.Size(112, 21)
        Me.ButtonInAn8.TabIndex = 62
        Me.ButtonInAn8.Text = "AN Setting"
        Me.ButtonInAn8.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.PanelIn7.BackColor = System.Drawing.Color.Transparent
        Me.PanelIn7.Controls.Add(Me.ButtonInTrigger7)
        Me.PanelIn7.Controls.Add(Me.ButtonInComp7)
        Me.PanelIn7.Controls.Add(Me.ButtonInEq7)
        Me.PanelIn7.Controls.Add(Me.ButtonInVol7)
        Me.PanelIn7.Controls.Add(Me.ComboBoxInPriority7)
        Me.PanelIn7.Controls.Add(Me.LabelInName7)
        Me.PanelIn7.Controls.Add(Me.ButtonInZp7)
        Me.PanelIn7.Controls.Add(Me.ButtonInAn7)
        Me.PanelIn7.Location = New System.Drawing.Point(104, 232)
        Me.PanelIn7.Name = "PanelIn7"
        Me.PanelIn7.Size = New System.Drawing.Size(392, 30)
        Me.PanelIn7.TabIndex = 31
        Me.ButtonInTrigger7.BackgroundImage = CType(resources.GetObject("ButtonInTrigger7.BackgroundImage"), System.Drawing.Image)
        Me.ButtonInTrigger7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonInTrigger7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonInTrigger7.ForeColor = System.Drawing.Color.White
        Me.ButtonInTrigger7.Location = New System.Drawing.Point(152, 8)
        Me.ButtonInTrigger7.Name = "ButtonInTrigger7"
        Me.ButtonInTrigger7.Size = New System.Drawing.Size(55, 22)
        Me.ButtonInTrigger7.TabIndex = 62
        Me.ButtonInTrigger7.Text = "TRIG"
        Me.ButtonInTrigger7.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ButtonInComp7.BackgroundImage = CType(resources.GetObject("ButtonInComp7.BackgroundImage"), System.Drawing.Image)
        Me.ButtonInComp7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonInComp7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonInComp7.ForeColor = System.Drawing.Color.White
        Me.ButtonInComp7.Location = New System.Drawing.Point(320, 8)
        Me.ButtonInComp7.Name = "ButtonInComp7"
        Me.ButtonInComp7.Size = New System.Drawing.Size(55, 22)
        Me.ButtonInComp7.TabIndex = 6
        Me.ButtonInComp7.Text = "COMP"
        Me.ButtonInComp7.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ButtonInEq7.BackgroundImage = CType(resources.GetObject("ButtonInEq7.BackgroundImage"), System.Drawing.Image)
        Me.ButtonInEq7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonInEq7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonInEq7.ForeColor = System.Drawing.Color.White
        Me.ButtonInEq7.Location = New System.Drawing.Point(264, 8)
        Me.ButtonInEq7.Name = "ButtonInEq7"
        Me.ButtonInEq7.Size = New System.Drawing.Size(55, 22)
        Me.ButtonInEq7.TabIndex = 6
        Me.ButtonInEq7.Text = "EQ"
        Me.ButtonInEq7.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ButtonInVol7.BackgroundImage = CType(resources.GetObject("ButtonInVol7.BackgroundImage"), System.Drawing.Image)
        Me.ButtonInVol7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonInVol7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonInVol7.ForeColor = System.Drawing.Color.White
        Me.ButtonInVol7.Location = New System.Drawing.Point(208, 8)
        Me.ButtonInVol7.Name = "ButtonInVol7"
        Me.ButtonInVol7.Size = New System.Drawing.Size(55, 22)
        Me.ButtonInVol7.TabIndex = 6
        Me.ButtonInVol7.Text = "VOL"
        Me.ButtonInVol7.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ComboBoxInPriority7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxInPriority7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxInPriority7.Location = New System.Drawing.Point(88, 8)
        Me.ComboBoxInPriority7.Name = "ComboBoxInPriority7"
        Me.ComboBoxInPriority7.Size = New System.Drawing.Size(40, 22)
        Me.ComboBoxInPriority7.TabIndex = 6
        Me.LabelInName7.BackColor = System.Drawing.Color.Transparent
        Me.LabelInName7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelInName7.ForeColor = System.Drawing.Color.White
        Me.LabelInName7.Location = New System.Drawing.Point(8, 8)
        Me.LabelInName7.Name = "LabelInName7"
        Me.LabelInName7.Size = New System.Drawing.Size(80, 16)
        Me.LabelInName7.TabIndex = 8
        Me.LabelInName7.Text = "NAMEMMM"
        Me.LabelInName7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonInZp7.BackgroundImage = CType(resources.GetObject("ButtonInZp7.BackgroundImage"), System.Drawing.Image)
        Me.ButtonInZp7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonInZp7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonInZp7.ForeColor = System.Drawing.Color.White
        Me.ButtonInZp7.Location = New System.Drawing.Point(264, 8)
        Me.ButtonInZp7.Name = "ButtonInZp7"
        Me.ButtonInZp7.Size = New System.Drawing.Size(112, 21)
        Me.ButtonInZp7.TabIndex = 60
        Me.ButtonInZp7.Text = "ZP Setting"
        Me.ButtonInZp7.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ButtonInAn7.BackgroundImage = CType(resources.GetObject("ButtonInAn7.BackgroundImage"), System.Drawing.Image)
        Me.ButtonInAn7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonInAn7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonInAn7.ForeColor = System.Drawing.Color.White
        Me.ButtonInAn7.Location = New System.Drawing.Point(264, 8)
        Me.ButtonInAn7.Name = "ButtonInAn7"
        Me.ButtonInAn7.Size = New System.Drawing.Size(112, 21)
        Me.ButtonInAn7.TabIndex = 61
        Me.ButtonInAn7.Text = "AN Setting"
        Me.ButtonInAn7.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.PanelOut3.BackColor = System.Drawing.Color.Transparent
        Me.PanelOut3.Controls.Add(Me.LabelOutCh3)
        Me.PanelOut3.Controls.Add(Me.PictureBox3)
        Me.PanelOut3.Controls.Add(Me.ButtonOutVol3)
        Me.PanelOut3.Controls.Add(Me.ButtonOutDelay3)
        Me.PanelOut3.Controls.Add(Me.ButtonOutComp3)
        Me.PanelOut3.Controls.Add(Me.ButtonOutEq3)
        Me.PanelOut3.Controls.Add(Me.LabelOutName3)
        Me.PanelOut3.Location = New System.Drawing.Point(608, 126)
        Me.PanelOut3.Name = "PanelOut3"
        Me.PanelOut3.Size = New System.Drawing.Size(392, 32)
        Me.PanelOut3.TabIndex = 32
        Me.LabelOutCh3.BackColor = System.Drawing.Color.Transparent
        Me.LabelOutCh3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelOutCh3.ForeColor = System.Drawing.Color.White
        Me.LabelOutCh3.Location = New System.Drawing.Point(265, 8)
        Me.LabelOutCh3.Name = "LabelOutCh3"
        Me.LabelOutCh3.Size = New System.Drawing.Size(34, 16)
        Me.LabelOutCh3.TabIndex = 24
        Me.LabelOutCh3.Text = "Ch.3"
        Me.LabelOutCh3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PictureBox3.BackgroundImage = CType(resources.GetObject("PictureBox3.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(255, 14)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(5, 7)
        Me.PictureBox3.TabIndex = 23
        Me.PictureBox3.TabStop = False
        Me.ButtonOutVol3.BackgroundImage = CType(resources.GetObject("ButtonOutVol3.BackgroundImage"), System.Drawing.Image)
        Me.ButtonOutVol3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonOutVol3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOutVol3.ForeColor = System.Drawing.Color.White
        Me.ButtonOutVol3.Location = New System.Drawing.Point(16, 8)
        Me.ButtonOutVol3.Name = "ButtonOutVol3"
        Me.ButtonOutVol3.Size = New System.Drawing.Size(55, 22)
        Me.ButtonOutVol3.TabIndex = 2
        Me.ButtonOutVol3.Text = "VOL"
        Me.ButtonOutVol3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ButtonOutDelay3.BackgroundImage = CType(resources.GetObject("ButtonOutDelay3.BackgroundImage"), System.Drawing.Image)
        Me.ButtonOutDelay3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonOutDelay3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOutDelay3.ForeColor = System.Drawing.Color.White
        Me.ButtonOutDelay3.Location = New System.Drawing.Point(184, 8)
        Me.ButtonOutDelay3.Name = "ButtonOutDelay3"
        Me.ButtonOutDelay3.Size = New System.Drawing.Size(55, 22)
        Me.ButtonOutDelay3.TabIndex = 2
        Me.ButtonOutDelay3.Text = "DELAY"
        Me.ButtonOutDelay3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ButtonOutComp3.BackgroundImage = CType(resources.GetObject("ButtonOutComp3.BackgroundImage"), System.Drawing.Image)

    End Sub

#End Region

End Class
