Partial Public Class FormFishBone
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormFishBone))
		ButtonOutComp3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		ButtonOutComp3.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		ButtonOutComp3.ForeColor = System.Drawing.Color.White
		ButtonOutComp3.Location = New System.Drawing.Point(128, 8)
		ButtonOutComp3.Name = "ButtonOutComp3"
		ButtonOutComp3.Size = New System.Drawing.Size(55, 22)
		ButtonOutComp3.TabIndex = 2
		ButtonOutComp3.Text = "COMP"
		ButtonOutComp3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		ButtonOutEq3.BackgroundImage = CType(resources.GetObject("ButtonOutEq3.BackgroundImage"), System.Drawing.Image)
		ButtonOutEq3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		ButtonOutEq3.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		ButtonOutEq3.ForeColor = System.Drawing.Color.White
		ButtonOutEq3.Location = New System.Drawing.Point(72, 8)
		ButtonOutEq3.Name = "ButtonOutEq3"
		ButtonOutEq3.Size = New System.Drawing.Size(55, 22)
		ButtonOutEq3.TabIndex = 2
		ButtonOutEq3.Text = "EQ"
		ButtonOutEq3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		LabelOutName3.BackColor = System.Drawing.Color.Transparent
		LabelOutName3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		LabelOutName3.ForeColor = System.Drawing.Color.White
		LabelOutName3.Location = New System.Drawing.Point(310, 8)
		LabelOutName3.Name = "LabelOutName3"
		LabelOutName3.Size = New System.Drawing.Size(80, 16)
		LabelOutName3.TabIndex = 8
		LabelOutName3.Text = "NAMEABC"
		LabelOutName3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		PanelOut4.BackColor = System.Drawing.Color.Transparent
		PanelOut4.Controls.Add(LabelOutCh4)
		PanelOut4.Controls.Add(PictureBox4)
		PanelOut4.Controls.Add(ButtonOutVol4)
		PanelOut4.Controls.Add(ButtonOutDelay4)
		PanelOut4.Controls.Add(ButtonOutComp4)
		PanelOut4.Controls.Add(ButtonOutEq4)
		PanelOut4.Controls.Add(LabelOutName4)
		PanelOut4.Location = New System.Drawing.Point(608, 156)
		PanelOut4.Name = "PanelOut4"
		PanelOut4.Size = New System.Drawing.Size(392, 32)
		PanelOut4.TabIndex = 33
		LabelOutCh4.BackColor = System.Drawing.Color.Transparent
		LabelOutCh4.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		LabelOutCh4.ForeColor = System.Drawing.Color.White
		LabelOutCh4.Location = New System.Drawing.Point(265, 8)
		LabelOutCh4.Name = "LabelOutCh4"
		LabelOutCh4.Size = New System.Drawing.Size(34, 16)
		LabelOutCh4.TabIndex = 24
		LabelOutCh4.Text = "Ch.4"
		LabelOutCh4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		PictureBox4.BackgroundImage = CType(resources.GetObject("PictureBox4.BackgroundImage"), System.Drawing.Image)
		PictureBox4.Location = New System.Drawing.Point(255, 14)
		PictureBox4.Name = "PictureBox4"
		PictureBox4.Size = New System.Drawing.Size(5, 7)
		PictureBox4.TabIndex = 23
		PictureBox4.TabStop = False
		ButtonOutVol4.BackgroundImage = CType(resources.GetObject("ButtonOutVol4.BackgroundImage"), System.Drawing.Image)
		ButtonOutVol4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		ButtonOutVol4.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		ButtonOutVol4.ForeColor = System.Drawing.Color.White
		ButtonOutVol4.Location = New System.Drawing.Point(16, 8)
		ButtonOutVol4.Name = "ButtonOutVol4"
		ButtonOutVol4.Size = New System.Drawing.Size(55, 22)
		ButtonOutVol4.TabIndex = 3
		ButtonOutVol4.Text = "VOL"
		ButtonOutVol4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		ButtonOutDelay4.BackgroundImage = CType(resources.GetObject("ButtonOutDelay4.BackgroundImage"), System.Drawing.Image)
		ButtonOutDelay4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		ButtonOutDelay4.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		ButtonOutDelay4.ForeColor = System.Drawing.Color.White
		ButtonOutDelay4.Location = New System.Drawing.Point(184, 8)
		ButtonOutDelay4.Name = "ButtonOutDelay4"
		ButtonOutDelay4.Size = New System.Drawing.Size(55, 22)
		ButtonOutDelay4.TabIndex = 3
		ButtonOutDelay4.Text = "DELAY"
		ButtonOutDelay4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		ButtonOutComp4.BackgroundImage = CType(resources.GetObject("ButtonOutComp4.BackgroundImage"), System.Drawing.Image)
		ButtonOutComp4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		ButtonOutComp4.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		ButtonOutComp4.ForeColor = System.Drawing.Color.White
		ButtonOutComp4.Location = New System.Drawing.Point(128, 8)
		ButtonOutComp4.Name = "ButtonOutComp4"
		ButtonOutComp4.Size = New System.Drawing.Size(55, 22)
		ButtonOutComp4.TabIndex = 3
		ButtonOutComp4.Text = "COMP"
		ButtonOutComp4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		ButtonOutEq4.BackgroundImage = CType(resources.GetObject("ButtonOutEq4.BackgroundImage"), System.Drawing.Image)
		ButtonOutEq4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		ButtonOutEq4.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		ButtonOutEq4.ForeColor = System.Drawing.Color.White
		ButtonOutEq4.Location = New System.Drawing.Point(72, 8)
		ButtonOutEq4.Name = "ButtonOutEq4"
		ButtonOutEq4.Size = New System.Drawing.Size(55, 22)
		ButtonOutEq4.TabIndex = 3
		ButtonOutEq4.Text = "EQ"
		ButtonOutEq4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		LabelOutName4.BackColor = System.Drawing.Color.Transparent
		LabelOutName4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		LabelOutName4.ForeColor = System.Drawing.Color.White
		LabelOutName4.Location = New System.Drawing.Point(310, 8)
		LabelOutName4.Name = "LabelOutName4"
		LabelOutName4.Size = New System.Drawing.Size(80, 16)
		LabelOutName4.TabIndex = 8
		LabelOutName4.Text = "NAMEABC"
		LabelOutName4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		PanelOut5.BackColor = System.Drawing.Color.Transparent
		PanelOut5.Controls.Add(LabelOutCh5)
		PanelOut5.Controls.Add(PictureBox5)
		PanelOut5.Controls.Add(ButtonOutVol5)
		PanelOut5.Controls.Add(ButtonOutDelay5)
		PanelOut5.Controls.Add(ButtonOutComp5)
		PanelOut5.Controls.Add(ButtonOutEq5)
		PanelOut5.Controls.Add(LabelOutName5)
		PanelOut5.Location = New System.Drawing.Point(608, 186)
		PanelOut5.Name = "PanelOut5"
		PanelOut5.Size = New System.Drawing.Size(392, 32)
		PanelOut5.TabIndex = 34
		LabelOutCh5.BackColor = System.Drawing.Color.Transparent
		LabelOutCh5.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		LabelOutCh5.ForeColor = System.Drawing.Color.White
		LabelOutCh5.Location = New System.Drawing.Point(265, 8)
		LabelOutCh5.Name = "LabelOutCh5"
		LabelOutCh5.Size = New System.Drawing.Size(34, 16)
		LabelOutCh5.TabIndex = 24
		LabelOutCh5.Text = "Ch.5"
		LabelOutCh5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		PictureBox5.BackgroundImage = CType(resources.GetObject("PictureBox5.BackgroundImage"), System.Drawing.Image)
		PictureBox5.Location = New System.Drawing.Point(255, 14)
		PictureBox5.Name = "PictureBox5"
		PictureBox5.Size = New System.Drawing.Size(5, 7)
		PictureBox5.TabIndex = 23
		PictureBox5.TabStop = False
		ButtonOutVol5.BackgroundImage = CType(resources.GetObject("ButtonOutVol5.BackgroundImage"), System.Drawing.Image)
		ButtonOutVol5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		ButtonOutVol5.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		ButtonOutVol5.ForeColor = System.Drawing.Color.White
		ButtonOutVol5.Location = New System.Drawing.Point(16, 8)
		ButtonOutVol5.Name = "ButtonOutVol5"
		ButtonOutVol5.Size = New System.Drawing.Size(55, 22)
		ButtonOutVol5.TabIndex = 4
		ButtonOutVol5.Text = "VOL"
		ButtonOutVol5.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		ButtonOutDelay5.BackgroundImage = CType(resources.GetObject("ButtonOutDelay5.BackgroundImage"), System.Drawing.Image)
		ButtonOutDelay5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		ButtonOutDelay5.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		ButtonOutDelay5.ForeColor = System.Drawing.Color.White
		ButtonOutDelay5.Location = New System.Drawing.Point(184, 8)
		ButtonOutDelay5.Name = "ButtonOutDelay5"
		ButtonOutDelay5.Size = New System.Drawing.Size(55, 22)
		ButtonOutDelay5.TabIndex = 4
		ButtonOutDelay5.Text = "DELAY"
		ButtonOutDelay5.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		ButtonOutComp5.BackgroundImage = CType(resources.GetObject("ButtonOutComp5.BackgroundImage"), System.Drawing.Image)
		ButtonOutComp5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		ButtonOutComp5.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		ButtonOutComp5.ForeColor = System.Drawing.Color.White
		ButtonOutComp5.Location = New System.Drawing.Point(128, 8)
		ButtonOutComp5.Name = "ButtonOutComp5"
		ButtonOutComp5.Size = New System.Drawing.Size(55, 22)
		ButtonOutComp5.TabIndex = 4
		ButtonOutComp5.Text = "COMP"
		ButtonOutComp5.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		ButtonOutEq5.BackgroundImage = CType(resources.GetObject("ButtonOutEq5.BackgroundImage"), System.Drawing.Image)
		ButtonOutEq5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		ButtonOutEq5.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		ButtonOutEq5.ForeColor = System.Drawing.Color.White
		ButtonOutEq5.Location = New System.Drawing.Point(72, 8)
		ButtonOutEq5.Name = "ButtonOutEq5"
		ButtonOutEq5.Size = New System.Drawing.Size(55, 22)
		ButtonOutEq5.TabIndex = 4
		ButtonOutEq5.Text = "EQ"
		ButtonOutEq5.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		LabelOutName5.BackColor = System.Drawing.Color.Transparent
		LabelOutName5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		LabelOutName5.ForeColor = System.Drawing.Color.White
		LabelOutName5.Location = New System.Drawing.Point(310, 8)
		LabelOutName5.Name = "LabelOutName5"
		LabelOutName5.Size = New System.Drawing.Size(80, 16)
		LabelOutName5.TabIndex = 8
		LabelOutName5.Text = "NAMEABC"
		LabelOutName5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		PanelOut6.BackColor = System.Drawing.Color.Transparent
		PanelOut6.Controls.Add(LabelOutCh6)
		PanelOut6.Controls.Add(PictureBox6)
		PanelOut6.Controls.Add(ButtonOutVol6)
		PanelOut6.Controls.Add(ButtonOutDelay6)
		PanelOut6.Controls.Add(ButtonOutComp6)
		PanelOut6.Controls.Add(ButtonOutEq6)
		PanelOut6.Controls.Add(LabelOutName6)
		PanelOut6.Location = New System.Drawing.Point(608, 216)
		PanelOut6.Name = "PanelOut6"
		PanelOut6.Size = New System.Drawing.Size(392, 32)
		PanelOut6.TabIndex = 35
		LabelOutCh6.BackColor = System.Drawing.Color.Transparent
		LabelOutCh6.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		LabelOutCh6.ForeColor = System.Drawing.Color.White
		LabelOutCh6.Location = New System.Drawing.Point(265, 8)
		LabelOutCh6.Name = "LabelOutCh6"
		LabelOutCh6.Size = New System.Drawing.Size(34, 16)
		LabelOutCh6.TabIndex = 24
		LabelOutCh6.Text = "Ch.6"
		LabelOutCh6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		PictureBox6.BackgroundImage = CType(resources.GetObject("PictureBox6.BackgroundImage"), System.Drawing.Image)
		PictureBox6.Location = New System.Drawing.Point(255, 14)
		PictureBox6.Name = "PictureBox6"
		PictureBox6.Size = New System.Drawing.Size(5, 7)
		PictureBox6.TabIndex = 23
		PictureBox6.TabStop = False
		ButtonOutVol6.BackgroundImage = CType(resources.GetObject("ButtonOutVol6.BackgroundImage"), System.Drawing.Image)
		ButtonOutVol6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		ButtonOutVol6.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		ButtonOutVol6.ForeColor = System.Drawing.Color.White
		ButtonOutVol6.Location = New System.Drawing.Point(16, 8)
		ButtonOutVol6.Name = "ButtonOutVol6"
		ButtonOutVol6.Size = New System.Drawing.Size(55, 22)
		ButtonOutVol6.TabIndex = 5
		ButtonOutVol6.Text = "VOL"
		ButtonOutVol6.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		ButtonOutDelay6.BackgroundImage = CType(resources.GetObject("ButtonOutDelay6.BackgroundImage"), System.Drawing.Image)
		ButtonOutDelay6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		ButtonOutDelay6.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		ButtonOutDelay6.ForeColor = System.Drawing.Color.White
		ButtonOutDelay6.Location = New System.Drawing.Point(184, 8)
		ButtonOutDelay6.Name = "ButtonOutDelay6"
		ButtonOutDelay6.Size = New System.Drawing.Size(55, 22)
		ButtonOutDelay6.TabIndex = 5
		ButtonOutDelay6.Text = "DELAY"
		ButtonOutDelay6.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		ButtonOutComp6.BackgroundImage = CType(resources.GetObject("ButtonOutComp6.BackgroundImage"), System.Drawing.Image)
		ButtonOutComp6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		ButtonOutComp6.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		ButtonOutComp6.ForeColor = System.Drawing.Color.White
		ButtonOutComp6.Location = New System.Drawing.Point(128, 8)
		ButtonOutComp6.Name = "ButtonOutComp6"
		ButtonOutComp6.Size = New System.Drawing.Size(55, 22)
		ButtonOutComp6.TabIndex = 5
		ButtonOutComp6.Text = "COMP"
		ButtonOutComp6.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		ButtonOutEq6.BackgroundImage = CType(resources.GetObject("ButtonOutEq6.BackgroundImage"), System.Drawing.Image)
		ButtonOutEq6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		ButtonOutEq6.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		ButtonOutEq6.ForeColor = System.Drawing.Color.White
		ButtonOutEq6.Location = New System.Drawing.Point(72, 8)
		ButtonOutEq6.Name = "ButtonOutEq6"
		ButtonOutEq6.Size = New System.Drawing.Size(55, 22)
		ButtonOutEq6.TabIndex = 5
		ButtonOutEq6.Text = "EQ"
		ButtonOutEq6.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		LabelOutName6.BackColor = System.Drawing.Color.Transparent
		LabelOutName6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		LabelOutName6.ForeColor = System.Drawing.Color.White
		LabelOutName6.Location = New System.Drawing.Point(310, 8)
		LabelOutName6.Name = "LabelOutName6"
		LabelOutName6.Size = New System.Drawing.Size(80, 16)
		LabelOutName6.TabIndex = 8
		LabelOutName6.Text = "NAMEABC"
		LabelOutName6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		PanelOut7.BackColor = System.Drawing.Color.Transparent
		PanelOut7.Controls.Add(LabelOutCh7)
		PanelOut7.Controls.Add(PictureBox7)
		PanelOut7.Controls.Add(ButtonOutVol7)
		PanelOut7.Controls.Add(ButtonOutDelay7)
		PanelOut7.Controls.Add(ButtonOutComp7)
		PanelOut7.Controls.Add(ButtonOutEq7)
		PanelOut7.Controls.Add(LabelOutName7)
		PanelOut7.Location = New System.Drawing.Point(608, 246)
		PanelOut7.Name = "PanelOut7"
		PanelOut7.Size = New System.Drawing.Size(392, 32)
		PanelOut7.TabIndex = 36
		LabelOutCh7.BackColor = System.Drawing.Color.Transparent
		LabelOutCh7.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		LabelOutCh7.ForeColor = System.Drawing.Color.White
		LabelOutCh7.Location = New System.Drawing.Point(265, 8)
		LabelOutCh7.Name = "LabelOutCh7"
		LabelOutCh7.Size = New System.Drawing.Size(34, 16)
		LabelOutCh7.TabIndex = 24
		LabelOutCh7.Text = "Ch.7"
		LabelOutCh7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		PictureBox7.BackgroundImage = CType(resources.GetObject("PictureBox7.BackgroundImage"), System.Drawing.Image)
		PictureBox7.Location = New System.Drawing.Point(255, 14)
		PictureBox7.Name = "PictureBox7"
		PictureBox7.Size = New System.Drawing.Size(5, 7)
		PictureBox7.TabIndex = 23
		PictureBox7.TabStop = False
		ButtonOutVol7.BackgroundImage = CType(resources.GetObject("ButtonOutVol7.BackgroundImage"), System.Drawing.Image)
		ButtonOutVol7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		ButtonOutVol7.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		ButtonOutVol7.ForeColor = System.Drawing.Color.White
		ButtonOutVol7.Location = New System.Drawing.Point(16, 8)
		ButtonOutVol7.Name = "ButtonOutVol7"
		ButtonOutVol7.Size = New System.Drawing.Size(55, 22)
		ButtonOutVol7.TabIndex = 6
		ButtonOutVol7.Text = "VOL"
		ButtonOutVol7.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		ButtonOutDelay7.BackgroundImage = CType(resources.GetObject("ButtonOutDelay7.BackgroundImage"), System.Drawing.Image)
		ButtonOutDelay7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		ButtonOutDelay7.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		ButtonOutDelay7.ForeColor = System.Drawing.Color.White
		ButtonOutDelay7.Location = New System.Drawing.Point(184, 8)
		ButtonOutDelay7.Name = "ButtonOutDelay7"
		ButtonOutDelay7.Size = New System.Drawing.Size(55, 22)
		ButtonOutDelay7.TabIndex = 6
		ButtonOutDelay7.Text = "DELAY"
		ButtonOutDelay7.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		ButtonOutComp7.BackgroundImage = CType(resources.GetObject("ButtonOutComp7.BackgroundImage"), System.Drawing.Image)
		ButtonOutComp7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		ButtonOutComp7.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		ButtonOutComp7.ForeColor = System.Drawing.Color.White
		ButtonOutComp7.Location = New System.Drawing.Point(128, 8)
		ButtonOutComp7.Name = "ButtonOutComp7"
		ButtonOutComp7.Size = New System.Drawing.Size(55, 22)
		ButtonOutComp7.TabIndex = 6
		ButtonOutComp7.Text = "COMP"
		ButtonOutComp7.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		ButtonOutEq7.BackgroundImage = CType(resources.GetObject("ButtonOutEq7.BackgroundImage"), System.Drawing.Image)
		ButtonOutEq7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		ButtonOutEq7.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		ButtonOutEq7.ForeColor = System.Drawing.Color.White
		ButtonOutEq7.Location = New System.Drawing.Point(72, 8)
		ButtonOutEq7.Name = "ButtonOutEq7"
		ButtonOutEq7.Size = New System.Drawing.Size(55, 22)
		ButtonOutEq7.TabIndex = 6
		ButtonOutEq7.Text = "EQ"
		ButtonOutEq7.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		LabelOutName7.BackColor = System.Drawing.Color.Transparent
		LabelOutName7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		LabelOutName7.ForeColor = System.Drawing.Color.White
		LabelOutName7.Location = New System.Drawing.Point(310, 8)
		LabelOutName7.Name = "LabelOutName7"
		LabelOutName7.Size = New System.Drawing.Size(80, 16)
		LabelOutName7.TabIndex = 8
		LabelOutName7.Text = "NAMEABC"
		LabelOutName7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		PanelOut8.BackColor = System.Drawing.Color.Transparent
		PanelOut8.Controls.Add(LabelOutCh8)
		PanelOut8.Controls.Add(PictureBox8)
		PanelOut8.Controls.Add(ButtonOutVol8)
		PanelOut8.Controls.Add(ButtonOutDelay8)
		PanelOut8.Controls.Add(ButtonOutComp8)
		PanelOut8.Controls.Add(ButtonOutEq8)
		PanelOut8.Controls.Add(LabelOutName8)
		PanelOut8.Location = New System.Drawing.Point(608, 276)
		PanelOut8.Name = "PanelOut8"
		PanelOut8.Size = New System.Drawing.Size(392, 32)
		PanelOut8.TabIndex = 37
		LabelOutCh8.BackColor = System.Drawing.Color.Transparent
		LabelOutCh8.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		LabelOutCh8.ForeColor = System.Drawing.Color.White
		LabelOutCh8.Location = New System.Drawing.Point(265, 8)
		LabelOutCh8.Name = "LabelOutCh8"
		LabelOutCh8.Size = New System.Drawing.Size(34, 16)
		LabelOutCh8.TabIndex = 24
		LabelOutCh8.Text = "Ch.8"
		LabelOutCh8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		PictureBox8.BackgroundImage = CType(resources.GetObject("PictureBox8.BackgroundImage"), System.Drawing.Image)
		PictureBox8.Location = New System.Drawing.Point(255, 14)
		PictureBox8.Name = "PictureBox8"
		PictureBox8.Size = New System.Drawing.Size(5, 7)
		PictureBox8.TabIndex = 23
		PictureBox8.TabStop = False
		ButtonOutVol8.BackgroundImage = CType(resources.GetObject("ButtonOutVol8.BackgroundImage"), System.Drawing.Image)
		ButtonOutVol8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		ButtonOutVol8.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		ButtonOutVol8.ForeColor = System.Drawing.Color.White
		ButtonOutVol8.Location = New System.Drawing.Point(16, 8)
		ButtonOutVol8.Name = "ButtonOutVol8"
		ButtonOutVol8.Size = New System.Drawing.Size(55, 22)
		ButtonOutVol8.TabIndex = 7
		ButtonOutVol8.Text = "VOL"
		ButtonOutVol8.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		ButtonOutDelay8.BackgroundImage = CType(resources.GetObject("ButtonOutDelay8.BackgroundImage"), System.Drawing.Image)
		ButtonOutDelay8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		ButtonOutDelay8.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		ButtonOutDelay8.ForeColor = System.Drawing.Color.White
		ButtonOutDelay8.Location = New System.Drawing.Point(184, 8)
		ButtonOutDelay8.Name = "ButtonOutDelay8"
		ButtonOutDelay8.Size = New System.Drawing.Size(55, 22)
		ButtonOutDelay8.TabIndex = 7
		ButtonOutDelay8.Text = "DELAY"
		ButtonOutDelay8.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		ButtonOutComp8.BackgroundImage = CType(resources.GetObject("ButtonOutComp8.BackgroundImage"), System.Drawing.Image)
		ButtonOutComp8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		ButtonOutComp8.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		ButtonOutComp8.ForeColor = System.Drawing.Color.White
		ButtonOutComp8.Location = New System.Drawing.Point(128, 8)
		ButtonOutComp8.Name = "ButtonOutComp8"
		ButtonOutComp8.Size = New System.Drawing.Size(55, 22)
		ButtonOutComp8.TabIndex = 7
		ButtonOutComp8.Text = "COMP"
		ButtonOutComp8.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		ButtonOutEq8.BackgroundImage = CType(resources.GetObject("ButtonOutEq8.BackgroundImage"), System.Drawing.Image)
		ButtonOutEq8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		ButtonOutEq8.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		ButtonOutEq8.ForeColor = System.Drawing.Color.White
		ButtonOutEq8.Location = New System.Drawing.Point(72, 8)
		ButtonOutEq8.Name = "ButtonOutEq8"
		ButtonOutEq8.Size = New System.Drawing.Size(55, 22)
		ButtonOutEq8.TabIndex = 7
		ButtonOutEq8.Text = "EQ"
		ButtonOutEq8.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		LabelOutName8.BackColor = System.Drawing.Color.Transparent
		LabelOutName8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		LabelOutName8.ForeColor = System.Drawing.Color.White
		LabelOutName8.Location = New System.Drawing.Point(310, 8)
		LabelOutName8.Name = "LabelOutName8"
		LabelOutName8.Size = New System.Drawing.Size(80, 16)
		LabelOutName8.TabIndex = 8
		LabelOutName8.Text = "NAMEABC"
		LabelOutName8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		PanelScene.BackgroundImage = CType(resources.GetObject("PanelScene.BackgroundImage"), System.Drawing.Image)
		PanelScene.Controls.Add(LabelSceneNo)
		PanelScene.Controls.Add(LabelSceneName)
		PanelScene.Controls.Add(LabelSceneTitle)
		PanelScene.Location = New System.Drawing.Point(672, 16)
		PanelScene.Name = "PanelScene"
		PanelScene.Size = New System.Drawing.Size(304, 24)
		PanelScene.TabIndex = 38
		LabelSceneNo.BackColor = System.Drawing.Color.Transparent
		LabelSceneNo.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		LabelSceneNo.ForeColor = System.Drawing.Color.White
		LabelSceneNo.Location = New System.Drawing.Point(88, 0)
		LabelSceneNo.Name = "LabelSceneNo"
		LabelSceneNo.Size = New System.Drawing.Size(21, 24)
		LabelSceneNo.TabIndex = 2
		LabelSceneNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		LabelSceneName.BackColor = System.Drawing.Color.Transparent
		LabelSceneName.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		LabelSceneName.ForeColor = System.Drawing.Color.White
		LabelSceneName.Location = New System.Drawing.Point(120, 0)
		LabelSceneName.Name = "LabelSceneName"
		LabelSceneName.Size = New System.Drawing.Size(192, 24)
		LabelSceneName.TabIndex = 1
		LabelSceneName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		LabelSceneTitle.BackColor = System.Drawing.Color.Transparent
		LabelSceneTitle.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		LabelSceneTitle.ForeColor = System.Drawing.Color.White
		LabelSceneTitle.Location = New System.Drawing.Point(8, 0)
		LabelSceneTitle.Name = "LabelSceneTitle"
		LabelSceneTitle.Size = New System.Drawing.Size(80, 24)
		LabelSceneTitle.TabIndex = 0
		LabelSceneTitle.Text = "SCENE No. :"
		LabelSceneTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		PictureBoxPriority.BackColor = System.Drawing.Color.Transparent
		PictureBoxPriority.BackgroundImage = CType(resources.GetObject("PictureBoxPriority.BackgroundImage"), System.Drawing.Image)
		PictureBoxPriority.Location = New System.Drawing.Point(192, 40)
		PictureBoxPriority.Name = "PictureBoxPriority"
		PictureBoxPriority.Size = New System.Drawing.Size(10, 9)
		PictureBoxPriority.TabIndex = 40
		PictureBoxPriority.TabStop = False
		LabelPriority.BackColor = System.Drawing.Color.Transparent
		LabelPriority.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		LabelPriority.ForeColor = System.Drawing.Color.White
		LabelPriority.Location = New System.Drawing.Point(204, 38)
		LabelPriority.Name = "LabelPriority"
		LabelPriority.Size = New System.Drawing.Size(68, 16)
		LabelPriority.TabIndex = 41
		LabelPriority.Text = "Pri."
		PictureBox10.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		PictureBox10.BackgroundImage = CType(resources.GetObject("PictureBox10.BackgroundImage"), System.Drawing.Image)
		PictureBox10.Location = New System.Drawing.Point(40, 398)
		PictureBox10.Name = "PictureBox10"
		PictureBox10.Size = New System.Drawing.Size(11, 11)
		PictureBox10.TabIndex = 42
		PictureBox10.TabStop = False
		LabelVoxNomDucker.BackColor = System.Drawing.Color.Transparent
		LabelVoxNomDucker.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		LabelVoxNomDucker.ForeColor = System.Drawing.Color.White
		LabelVoxNomDucker.Location = New System.Drawing.Point(56, 392)
		LabelVoxNomDucker.Name = "LabelVoxNomDucker"
		LabelVoxNomDucker.Size = New System.Drawing.Size(160, 24)
		LabelVoxNomDucker.TabIndex = 43
		LabelVoxNomDucker.Text = "VOX/NOM/DUCKER"
		LabelVoxNomDucker.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		PanelVox1.BackgroundImage = CType(resources.GetObject("PanelVox1.BackgroundImage"), System.Drawing.Image)
		PanelVox1.Controls.Add(LabelNom1)
		PanelVox1.Controls.Add(LabelDucker1)
		PanelVox1.Controls.Add(LabelVox1)
		PanelVox1.Controls.Add(CheckBoxDucker1)
		PanelVox1.Controls.Add(CheckBoxNom1)
		PanelVox1.Controls.Add(CheckBoxVox1)
		PanelVox1.Controls.Add(ComboBoxDuckerB1)
		PanelVox1.Controls.Add(ComboBoxDuckerA1)
		PanelVox1.Controls.Add(ComboBoxNom1)
		PanelVox1.Controls.Add(ComboBoxVoxB1)
		PanelVox1.Controls.Add(ComboBoxVoxA1)
		PanelVox1.Controls.Add(LabelVoxCh1)
		PanelVox1.Location = New System.Drawing.Point(40, 424)
		PanelVox1.Name = "PanelVox1"
		PanelVox1.Size = New System.Drawing.Size(90, 264)
		PanelVox1.TabIndex = 44
		LabelNom1.BackColor = System.Drawing.Color.Transparent
		LabelNom1.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		LabelNom1.ForeColor = System.Drawing.Color.White
		LabelNom1.Location = New System.Drawing.Point(24, 208)
		LabelNom1.Name = "LabelNom1"
		LabelNom1.Size = New System.Drawing.Size(64, 16)
		LabelNom1.TabIndex = 4
		LabelNom1.Text = "NOM"
		LabelNom1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		LabelDucker1.BackColor = System.Drawing.Color.Transparent
		LabelDucker1.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		LabelDucker1.ForeColor = System.Drawing.Color.White
		LabelDucker1.Location = New System.Drawing.Point(24, 120)
		LabelDucker1.Name = "LabelDucker1"
		LabelDucker1.Size = New System.Drawing.Size(64, 16)
		LabelDucker1.TabIndex = 3
		LabelDucker1.Text = "DUCKER"
		LabelDucker1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		LabelVox1.BackColor = System.Drawing.Color.Transparent
		LabelVox1.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		LabelVox1.ForeColor = System.Drawing.Color.White
		LabelVox1.Location = New System.Drawing.Point(24, 32)
		LabelVox1.Name = "LabelVox1"
		LabelVox1.Size = New System.Drawing.Size(64, 16)
		LabelVox1.TabIndex = 2
		LabelVox1.Text = "VOX"
		LabelVox1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		CheckBoxDucker1.BackColor = System.Drawing.Color.Transparent
		CheckBoxDucker1.Font = New System.Drawing.Font("MS UI Gothic", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		CheckBoxDucker1.ForeColor = System.Drawing.Color.White
		CheckBoxDucker1.Location = New System.Drawing.Point(8, 120)
		CheckBoxDucker1.Name = "CheckBoxDucker1"
		CheckBoxDucker1.Size = New System.Drawing.Size(16, 16)
		CheckBoxDucker1.TabIndex = 0
		CheckBoxNom1.BackColor = System.Drawing.Color.Transparent
		CheckBoxNom1.Font = New System.Drawing.Font("MS UI Gothic", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		CheckBoxNom1.ForeColor = System.Drawing.Color.White
		CheckBoxNom1.Location = New System.Drawing.Point(8, 208)
		CheckBoxNom1.Name = "CheckBoxNom1"
		CheckBoxNom1.Size = New System.Drawing.Size(16, 16)
		CheckBoxNom1.TabIndex = 0
		CheckBoxVox1.BackColor = System.Drawing.Color.Transparent
		CheckBoxVox1.Font = New System.Drawing.Font("MS UI Gothic", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		CheckBoxVox1.ForeColor = System.Drawing.Color.White
		CheckBoxVox1.Location = New System.Drawing.Point(8, 32)
		CheckBoxVox1.Name = "CheckBoxVox1"
		CheckBoxVox1.Size = New System.Drawing.Size(16, 16)
		CheckBoxVox1.TabIndex = 0
		ComboBoxDuckerB1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		ComboBoxDuckerB1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		ComboBoxDuckerB1.Location = New System.Drawing.Point(8, 176)
		ComboBoxDuckerB1.Name = "ComboBoxDuckerB1"
		ComboBoxDuckerB1.Size = New System.Drawing.Size(72, 22)
		ComboBoxDuckerB1.TabIndex = 0
		ComboBoxDuckerA1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		ComboBoxDuckerA1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		ComboBoxDuckerA1.Location = New System.Drawing.Point(8, 144)
		ComboBoxDuckerA1.Name = "ComboBoxDuckerA1"
		ComboBoxDuckerA1.Size = New System.Drawing.Size(72, 22)
		ComboBoxDuckerA1.TabIndex = 0
		ComboBoxNom1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		ComboBoxNom1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		ComboBoxNom1.Location = New System.Drawing.Point(8, 232)
		ComboBoxNom1.Name = "ComboBoxNom1"
		ComboBoxNom1.Size = New System.Drawing.Size(72, 22)
		ComboBoxNom1.TabIndex = 0
		ComboBoxVoxB1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		ComboBoxVoxB1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		ComboBoxVoxB1.Location = New System.Drawing.Point(8, 88)
		ComboBoxVoxB1.Name = "ComboBoxVoxB1"
		ComboBoxVoxB1.Size = New System.Drawing.Size(72, 22)
		ComboBoxVoxB1.TabIndex = 0
		ComboBoxVoxA1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		ComboBoxVoxA1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		ComboBoxVoxA1.Location = New System.Drawing.Point(8, 56)
		ComboBoxVoxA1.Name = "ComboBoxVoxA1"
		ComboBoxVoxA1.Size = New System.Drawing.Size(72, 22)
		ComboBoxVoxA1.TabIndex = 0
		LabelVoxCh1.BackColor = System.Drawing.Color.Transparent
		LabelVoxCh1.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		LabelVoxCh1.ForeColor = System.Drawing.Color.White
		LabelVoxCh1.Location = New System.Drawing.Point(24, 6)
		LabelVoxCh1.Name = "LabelVoxCh1"
		LabelVoxCh1.Size = New System.Drawing.Size(32, 14)
		LabelVoxCh1.TabIndex = 1
		LabelVoxCh1.Text = "Ch.1"
		LabelVoxCh1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		PanelVox2.BackgroundImage = CType(resources.GetObject("PanelVox2.BackgroundImage"), System.Drawing.Image)
		PanelVox2.Controls.Add(LabelNom2)
		PanelVox2.Controls.Add(LabelDucker2)
		PanelVox2.Controls.Add(LabelVox2)
		PanelVox2.Controls.Add(CheckBoxNom2)
		PanelVox2.Controls.Add(CheckBoxVox2)
		PanelVox2.Controls.Add(CheckBoxDucker2)
		PanelVox2.Controls.Add(ComboBoxDuckerB2)
		PanelVox2.Controls.Add(ComboBoxDuckerA2)
		PanelVox2.Controls.Add(ComboBoxNom2)
		PanelVox2.Controls.Add(ComboBoxVoxB2)
		PanelVox2.Controls.Add(ComboBoxVoxA2)
		PanelVox2.Controls.Add(LabelVoxCh2)
		PanelVox2.Location = New System.Drawing.Point(128, 424)
		PanelVox2.Name = "PanelVox2"
		PanelVox2.Size = New System.Drawing.Size(90, 264)
		PanelVox2.TabIndex = 45
		LabelNom2.BackColor = System.Drawing.Color.Transparent
		LabelNom2.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		LabelNom2.ForeColor = System.Drawing.Color.White
		LabelNom2.Location = New System.Drawing.Point(24, 208)
		LabelNom2.Name = "LabelNom2"
		LabelNom2.Size = New System.Drawing.Size(64, 16)
		LabelNom2.TabIndex = 5
		LabelNom2.Text = "NOM"
		LabelNom2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		LabelDucker2.BackColor = System.Drawing.Color.Transparent
		LabelDucker2.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		LabelDucker2.ForeColor = System.Drawing.Color.White
		LabelDucker2.Location = New System.Drawing.Point(24, 120)
		LabelDucker2.Name = "LabelDucker2"
		LabelDucker2.Size = New System.Drawing.Size(64, 16)
		LabelDucker2.TabIndex = 4
		LabelDucker2.Text = "DUCKER"
		LabelDucker2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		LabelVox2.BackColor = System.Drawing.Color.Transparent
		LabelVox2.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		LabelVox2.ForeColor = System.Drawing.Color.White
		LabelVox2.Location = New System.Drawing.Point(24, 32)
		LabelVox2.Name = "LabelVox2"
		LabelVox2.Size = New System.Drawing.Size(64, 16)
		LabelVox2.TabIndex = 3
		LabelVox2.Text = "VOX"
		LabelVox2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		CheckBoxNom2.BackColor = System.Drawing.Color.Transparent
		CheckBoxNom2.Font = New System.Drawing.Font("MS UI Gothic", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		CheckBoxNom2.ForeColor = System.Drawing.Color.White
		CheckBoxNom2.Location = New System.Drawing.Point(8, 208)
		CheckBoxNom2.Name = "CheckBoxNom2"
		CheckBoxNom2.Size = New System.Drawing.Size(16, 16)
		CheckBoxNom2.TabIndex = 1
		CheckBoxVox2.BackColor = System.Drawing.Color.Transparent
		CheckBoxVox2.Font = New System.Drawing.Font("MS UI Gothic", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		CheckBoxVox2.ForeColor = System.Drawing.Color.White
		CheckBoxVox2.Location = New System.Drawing.Point(8, 32)
		CheckBoxVox2.Name = "CheckBoxVox2"
		CheckBoxVox2.Size = New System.Drawing.Size(16, 16)
		CheckBoxVox2.TabIndex = 1
		CheckBoxDucker2.BackColor = System.Drawing.Color.Transparent
		CheckBoxDucker2.Font = New System.Drawing.Font("MS UI Gothic", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		CheckBoxDucker2.ForeColor = System.Drawing.Color.White
		CheckBoxDucker2.Location = New System.Drawing.Point(8, 120)
		CheckBoxDucker2.Name = "CheckBoxDucker2"
		CheckBoxDucker2.Size = New System.Drawing.Size(16, 16)
		CheckBoxDucker2.TabIndex = 1
		ComboBoxDuckerB2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		ComboBoxDuckerB2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		ComboBoxDuckerB2.Location = New System.Drawing.Point(8, 176)
		ComboBoxDuckerB2.Name = "ComboBoxDuckerB2"
		ComboBoxDuckerB2.Size = New System.Drawing.Size(72, 22)
		ComboBoxDuckerB2.TabIndex = 1
		ComboBoxDuckerA2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		ComboBoxDuckerA2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		ComboBoxDuckerA2.Location = New System.Drawing.Point(8, 144)
		ComboBoxDuckerA2.Name = "ComboBoxDuckerA2"
		ComboBoxDuckerA2.Size = New System.Drawing.Size(72, 22)
		ComboBoxDuckerA2.TabIndex = 1
		ComboBoxNom2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		ComboBoxNom2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		ComboBoxNom2.Location = New System.Drawing.Point(9, 232)
		ComboBoxNom2.Name = "ComboBoxNom2"
		ComboBoxNom2.Size = New System.Drawing.Size(72, 22)
		ComboBoxNom2.TabIndex = 1
		ComboBoxVoxB2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		ComboBoxVoxB2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		ComboBoxVoxB2.Location = New System.Drawing.Point(8, 88)
		ComboBoxVoxB2.Name = "ComboBoxVoxB2"
		ComboBoxVoxB2.Size = New System.Drawing.Size(72, 22)
		ComboBoxVoxB2.TabIndex = 1
		ComboBoxVoxA2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		ComboBoxVoxA2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		ComboBoxVoxA2.Location = New System.Drawing.Point(8, 56)
		ComboBoxVoxA2.Name = "ComboBoxVoxA2"
		ComboBoxVoxA2.Size = New System.Drawing.Size(72, 22)
		ComboBoxVoxA2.TabIndex = 1
		LabelVoxCh2.BackColor = System.Drawing.Color.Transparent
		LabelVoxCh2.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		LabelVoxCh2.ForeColor = System.Drawing.Color.White
		LabelVoxCh2.Location = New System.Drawing.Point(24, 6)
		LabelVoxCh2.Name = "LabelVoxCh2"
		LabelVoxCh2.Size = New System.Drawing.Size(32, 14)
		LabelVoxCh2.TabIndex = 1
		LabelVoxCh2.Text = "Ch.2"
		LabelVoxCh2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		PanelVox3.BackgroundImage = CType(resources.GetObject("PanelVox3.BackgroundImage"), System.Drawing.Image)
		PanelVox3.Controls.Add(LabelNom3)
		PanelVox3.Controls.Add(LabelDucker3)
		PanelVox3.Controls.Add(LabelVox3)
		PanelVox3.Controls.Add(CheckBoxNom3)
		PanelVox3.Controls.Add(CheckBoxVox3)
	End Sub
End Class
