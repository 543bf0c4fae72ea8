Partial Class FormFishBone
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormFishBone))
        '
        'PanelVox3
        '
        Me.PanelVox3.Controls.Add(Me.CheckBoxDucker3)
        Me.PanelVox3.Controls.Add(Me.ComboBoxDuckerB3)
        Me.PanelVox3.Controls.Add(Me.ComboBoxDuckerA3)
        Me.PanelVox3.Controls.Add(Me.ComboBoxNom3)
        Me.PanelVox3.Controls.Add(Me.ComboBoxVoxB3)
        Me.PanelVox3.Controls.Add(Me.ComboBoxVoxA3)
        Me.PanelVox3.Controls.Add(Me.LabelVoxCh3)
        Me.PanelVox3.Location = New System.Drawing.Point(216, 424)
        Me.PanelVox3.Name = "PanelVox3"
        Me.PanelVox3.Size = New System.Drawing.Size(90, 264)
        Me.PanelVox3.TabIndex = 46
        '
        'LabelNom3
        '
        Me.LabelNom3.BackColor = System.Drawing.Color.Transparent
        Me.LabelNom3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNom3.ForeColor = System.Drawing.Color.White
        Me.LabelNom3.Location = New System.Drawing.Point(24, 208)
        Me.LabelNom3.Name = "LabelNom3"
        Me.LabelNom3.Size = New System.Drawing.Size(64, 16)
        Me.LabelNom3.TabIndex = 5
        Me.LabelNom3.Text = "NOM"
        Me.LabelNom3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelDucker3
        '
        Me.LabelDucker3.BackColor = System.Drawing.Color.Transparent
        Me.LabelDucker3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDucker3.ForeColor = System.Drawing.Color.White
        Me.LabelDucker3.Location = New System.Drawing.Point(24, 120)
        Me.LabelDucker3.Name = "LabelDucker3"
        Me.LabelDucker3.Size = New System.Drawing.Size(64, 16)
        Me.LabelDucker3.TabIndex = 4
        Me.LabelDucker3.Text = "DUCKER"
        Me.LabelDucker3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelVox3
        '
        Me.LabelVox3.BackColor = System.Drawing.Color.Transparent
        Me.LabelVox3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVox3.ForeColor = System.Drawing.Color.White
        Me.LabelVox3.Location = New System.Drawing.Point(24, 32)
        Me.LabelVox3.Name = "LabelVox3"
        Me.LabelVox3.Size = New System.Drawing.Size(64, 16)
        Me.LabelVox3.TabIndex = 3
        Me.LabelVox3.Text = "VOX"
        Me.LabelVox3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBoxNom3
        '
        Me.CheckBoxNom3.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxNom3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxNom3.ForeColor = System.Drawing.Color.White
        Me.CheckBoxNom3.Location = New System.Drawing.Point(8, 208)
        Me.CheckBoxNom3.Name = "CheckBoxNom3"
        Me.CheckBoxNom3.Size = New System.Drawing.Size(16, 16)
        Me.CheckBoxNom3.TabIndex = 2
        '
        'CheckBoxVox3
        '
        Me.CheckBoxVox3.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxVox3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxVox3.ForeColor = System.Drawing.Color.White
        Me.CheckBoxVox3.Location = New System.Drawing.Point(8, 32)
        Me.CheckBoxVox3.Name = "CheckBoxVox3"
        Me.CheckBoxVox3.Size = New System.Drawing.Size(16, 16)
        Me.CheckBoxVox3.TabIndex = 2
        '
        'CheckBoxDucker3
        '
        Me.CheckBoxDucker3.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxDucker3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxDucker3.ForeColor = System.Drawing.Color.White
        Me.CheckBoxDucker3.Location = New System.Drawing.Point(8, 120)
        Me.CheckBoxDucker3.Name = "CheckBoxDucker3"
        Me.CheckBoxDucker3.Size = New System.Drawing.Size(16, 16)
        Me.CheckBoxDucker3.TabIndex = 2
        '
        'ComboBoxDuckerB3
        '
        Me.ComboBoxDuckerB3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxDuckerB3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxDuckerB3.Location = New System.Drawing.Point(8, 176)
        Me.ComboBoxDuckerB3.Name = "ComboBoxDuckerB3"
        Me.ComboBoxDuckerB3.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxDuckerB3.TabIndex = 2
        '
        'ComboBoxDuckerA3
        '
        Me.ComboBoxDuckerA3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxDuckerA3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxDuckerA3.Location = New System.Drawing.Point(8, 144)
        Me.ComboBoxDuckerA3.Name = "ComboBoxDuckerA3"
        Me.ComboBoxDuckerA3.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxDuckerA3.TabIndex = 2
        '
        'ComboBoxNom3
        '
        Me.ComboBoxNom3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxNom3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxNom3.Location = New System.Drawing.Point(9, 232)
        Me.ComboBoxNom3.Name = "ComboBoxNom3"
        Me.ComboBoxNom3.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxNom3.TabIndex = 2
        '
        'ComboBoxVoxB3
        '
        Me.ComboBoxVoxB3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxVoxB3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxVoxB3.Location = New System.Drawing.Point(8, 88)
        Me.ComboBoxVoxB3.Name = "ComboBoxVoxB3"
        Me.ComboBoxVoxB3.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxVoxB3.TabIndex = 2
        '
        'ComboBoxVoxA3
        '
        Me.ComboBoxVoxA3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxVoxA3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxVoxA3.Location = New System.Drawing.Point(8, 56)
        Me.ComboBoxVoxA3.Name = "ComboBoxVoxA3"
        Me.ComboBoxVoxA3.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxVoxA3.TabIndex = 2
        '
        'LabelVoxCh3
        '
        Me.LabelVoxCh3.BackColor = System.Drawing.Color.Transparent
        Me.LabelVoxCh3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVoxCh3.ForeColor = System.Drawing.Color.White
        Me.LabelVoxCh3.Location = New System.Drawing.Point(24, 6)
        Me.LabelVoxCh3.Name = "LabelVoxCh3"
        Me.LabelVoxCh3.Size = New System.Drawing.Size(32, 14)
        Me.LabelVoxCh3.TabIndex = 1
        Me.LabelVoxCh3.Text = "Ch.3"
        Me.LabelVoxCh3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelVox4
        '
        Me.PanelVox4.BackgroundImage = CType(resources.GetObject("PanelVox4.BackgroundImage"), System.Drawing.Image)
        Me.PanelVox4.Controls.Add(Me.LabelNom4)
        Me.PanelVox4.Controls.Add(Me.LabelDucker4)
        Me.PanelVox4.Controls.Add(Me.LabelVox4)
        Me.PanelVox4.Controls.Add(Me.CheckBoxNom4)
        Me.PanelVox4.Controls.Add(Me.CheckBoxVox4)
        Me.PanelVox4.Controls.Add(Me.CheckBoxDucker4)
        Me.PanelVox4.Controls.Add(Me.ComboBoxDuckerB4)
        Me.PanelVox4.Controls.Add(Me.ComboBoxDuckerA4)
        Me.PanelVox4.Controls.Add(Me.ComboBoxNom4)
        Me.PanelVox4.Controls.Add(Me.ComboBoxVoxB4)
        Me.PanelVox4.Controls.Add(Me.ComboBoxVoxA4)
        Me.PanelVox4.Controls.Add(Me.LabelVoxCh4)
        Me.PanelVox4.Location = New System.Drawing.Point(304, 424)
        Me.PanelVox4.Name = "PanelVox4"
        Me.PanelVox4.Size = New System.Drawing.Size(90, 264)
        Me.PanelVox4.TabIndex = 47
        '
        'LabelNom4
        '
        Me.LabelNom4.BackColor = System.Drawing.Color.Transparent
        Me.LabelNom4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNom4.ForeColor = System.Drawing.Color.White
        Me.LabelNom4.Location = New System.Drawing.Point(24, 208)
        Me.LabelNom4.Name = "LabelNom4"
        Me.LabelNom4.Size = New System.Drawing.Size(64, 16)
        Me.LabelNom4.TabIndex = 6
        Me.LabelNom4.Text = "NOM"
        Me.LabelNom4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelDucker4
        '
        Me.LabelDucker4.BackColor = System.Drawing.Color.Transparent
        Me.LabelDucker4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDucker4.ForeColor = System.Drawing.Color.White
        Me.LabelDucker4.Location = New System.Drawing.Point(24, 120)
        Me.LabelDucker4.Name = "LabelDucker4"
        Me.LabelDucker4.Size = New System.Drawing.Size(64, 16)
        Me.LabelDucker4.TabIndex = 5
        Me.LabelDucker4.Text = "DUCKER"
        Me.LabelDucker4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelVox4
        '
        Me.LabelVox4.BackColor = System.Drawing.Color.Transparent
        Me.LabelVox4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVox4.ForeColor = System.Drawing.Color.White
        Me.LabelVox4.Location = New System.Drawing.Point(24, 32)
        Me.LabelVox4.Name = "LabelVox4"
        Me.LabelVox4.Size = New System.Drawing.Size(64, 16)
        Me.LabelVox4.TabIndex = 4
        Me.LabelVox4.Text = "VOX"
        Me.LabelVox4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBoxNom4
        '
        Me.CheckBoxNom4.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxNom4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxNom4.ForeColor = System.Drawing.Color.White
        Me.CheckBoxNom4.Location = New System.Drawing.Point(8, 208)
        Me.CheckBoxNom4.Name = "CheckBoxNom4"
        Me.CheckBoxNom4.Size = New System.Drawing.Size(16, 16)
        Me.CheckBoxNom4.TabIndex = 3
        '
        'CheckBoxVox4
        '
        Me.CheckBoxVox4.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxVox4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxVox4.ForeColor = System.Drawing.Color.White
        Me.CheckBoxVox4.Location = New System.Drawing.Point(8, 32)
        Me.CheckBoxVox4.Name = "CheckBoxVox4"
        Me.CheckBoxVox4.Size = New System.Drawing.Size(16, 16)
        Me.CheckBoxVox4.TabIndex = 3
        '
        'CheckBoxDucker4
        '
        Me.CheckBoxDucker4.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxDucker4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxDucker4.ForeColor = System.Drawing.Color.White
        Me.CheckBoxDucker4.Location = New System.Drawing.Point(8, 120)
        Me.CheckBoxDucker4.Name = "CheckBoxDucker4"
        Me.CheckBoxDucker4.Size = New System.Drawing.Size(16, 16)
        Me.CheckBoxDucker4.TabIndex = 3
        '
        'ComboBoxDuckerB4
        '
        Me.ComboBoxDuckerB4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxDuckerB4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxDuckerB4.Location = New System.Drawing.Point(8, 176)
        Me.ComboBoxDuckerB4.Name = "ComboBoxDuckerB4"
        Me.ComboBoxDuckerB4.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxDuckerB4.TabIndex = 3
        '
        'ComboBoxDuckerA4
        '
        Me.ComboBoxDuckerA4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxDuckerA4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxDuckerA4.Location = New System.Drawing.Point(8, 144)
        Me.ComboBoxDuckerA4.Name = "ComboBoxDuckerA4"
        Me.ComboBoxDuckerA4.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxDuckerA4.TabIndex = 3
        '
        'ComboBoxNom4
        '
        Me.ComboBoxNom4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxNom4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxNom4.Location = New System.Drawing.Point(9, 232)
        Me.ComboBoxNom4.Name = "ComboBoxNom4"
        Me.ComboBoxNom4.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxNom4.TabIndex = 3
        '
        'ComboBoxVoxB4
        '
        Me.ComboBoxVoxB4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxVoxB4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxVoxB4.Location = New System.Drawing.Point(8, 88)
        Me.ComboBoxVoxB4.Name = "ComboBoxVoxB4"
        Me.ComboBoxVoxB4.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxVoxB4.TabIndex = 3
        '
        'ComboBoxVoxA4
        '
        Me.ComboBoxVoxA4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxVoxA4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxVoxA4.Location = New System.Drawing.Point(8, 56)
        Me.ComboBoxVoxA4.Name = "ComboBoxVoxA4"
        Me.ComboBoxVoxA4.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxVoxA4.TabIndex = 3
        '
        'LabelVoxCh4
        '
        Me.LabelVoxCh4.BackColor = System.Drawing.Color.Transparent
        Me.LabelVoxCh4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVoxCh4.ForeColor = System.Drawing.Color.White
        Me.LabelVoxCh4.Location = New System.Drawing.Point(24, 6)
        Me.LabelVoxCh4.Name = "LabelVoxCh4"
        Me.LabelVoxCh4.Size = New System.Drawing.Size(32, 14)
        Me.LabelVoxCh4.TabIndex = 1
        Me.LabelVoxCh4.Text = "Ch.4"
        Me.LabelVoxCh4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelVox5
        '
        Me.PanelVox5.BackgroundImage = CType(resources.GetObject("PanelVox5.BackgroundImage"), System.Drawing.Image)
        Me.PanelVox5.Controls.Add(Me.LabelNom5)
        Me.PanelVox5.Controls.Add(Me.LabelDucker5)
        Me.PanelVox5.Controls.Add(Me.LabelVox5)
        Me.PanelVox5.Controls.Add(Me.CheckBoxNom5)
        Me.PanelVox5.Controls.Add(Me.CheckBoxVox5)
        Me.PanelVox5.Controls.Add(Me.CheckBoxDucker5)
        Me.PanelVox5.Controls.Add(Me.ComboBoxDuckerB5)
        Me.PanelVox5.Controls.Add(Me.ComboBoxDuckerA5)
        Me.PanelVox5.Controls.Add(Me.ComboBoxNom5)
        Me.PanelVox5.Controls.Add(Me.ComboBoxVoxB5)
        Me.PanelVox5.Controls.Add(Me.ComboBoxVoxA5)
        Me.PanelVox5.Controls.Add(Me.LabelVoxCh5)
        Me.PanelVox5.Location = New System.Drawing.Point(392, 424)
        Me.PanelVox5.Name = "PanelVox5"
        Me.PanelVox5.Size = New System.Drawing.Size(90, 264)
        Me.PanelVox5.TabIndex = 48
        '
        'LabelNom5
        '
        Me.LabelNom5.BackColor = System.Drawing.Color.Transparent
        Me.LabelNom5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNom5.ForeColor = System.Drawing.Color.White
        Me.LabelNom5.Location = New System.Drawing.Point(24, 208)
        Me.LabelNom5.Name = "LabelNom5"
        Me.LabelNom5.Size = New System.Drawing.Size(64, 16)
        Me.LabelNom5.TabIndex = 7
        Me.LabelNom5.Text = "NOM"
        Me.LabelNom5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelDucker5
        '
        Me.LabelDucker5.BackColor = System.Drawing.Color.Transparent
        Me.LabelDucker5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDucker5.ForeColor = System.Drawing.Color.White
        Me.LabelDucker5.Location = New System.Drawing.Point(24, 120)
        Me.LabelDucker5.Name = "LabelDucker5"
        Me.LabelDucker5.Size = New System.Drawing.Size(64, 16)
        Me.LabelDucker5.TabIndex = 6
        Me.LabelDucker5.Text = "DUCKER"
        Me.LabelDucker5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelVox5
        '
        Me.LabelVox5.BackColor = System.Drawing.Color.Transparent
        Me.LabelVox5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVox5.ForeColor = System.Drawing.Color.White
        Me.LabelVox5.Location = New System.Drawing.Point(24, 32)
        Me.LabelVox5.Name = "LabelVox5"
        Me.LabelVox5.Size = New System.Drawing.Size(64, 16)
        Me.LabelVox5.TabIndex = 5
        Me.LabelVox5.Text = "VOX"
        Me.LabelVox5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBoxNom5
        '
        Me.CheckBoxNom5.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxNom5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxNom5.ForeColor = System.Drawing.Color.White
        Me.CheckBoxNom5.Location = New System.Drawing.Point(8, 208)
        Me.CheckBoxNom5.Name = "CheckBoxNom5"
        Me.CheckBoxNom5.Size = New System.Drawing.Size(16, 16)
        Me.CheckBoxNom5.TabIndex = 4
        '
        'CheckBoxVox5
        '
        Me.CheckBoxVox5.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxVox5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxVox5.ForeColor = System.Drawing.Color.White
        Me.CheckBoxVox5.Location = New System.Drawing.Point(8, 32)
        Me.CheckBoxVox5.Name = "CheckBoxVox5"
        Me.CheckBoxVox5.Size = New System.Drawing.Size(16, 16)
        Me.CheckBoxVox5.TabIndex = 4
        '
        'CheckBoxDucker5
        '
        Me.CheckBoxDucker5.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxDucker5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxDucker5.ForeColor = System.Drawing.Color.White
        Me.CheckBoxDucker5.Location = New System.Drawing.Point(8, 120)
        Me.CheckBoxDucker5.Name = "CheckBoxDucker5"
        Me.CheckBoxDucker5.Size = New System.Drawing.Size(16, 16)
        Me.CheckBoxDucker5.TabIndex = 4
        '
        'ComboBoxDuckerB5
        '
        Me.ComboBoxDuckerB5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxDuckerB5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxDuckerB5.Location = New System.Drawing.Point(8, 176)
        Me.ComboBoxDuckerB5.Name = "ComboBoxDuckerB5"
        Me.ComboBoxDuckerB5.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxDuckerB5.TabIndex = 4
        '
        'ComboBoxDuckerA5
        '
        Me.ComboBoxDuckerA5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxDuckerA5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxDuckerA5.Location = New System.Drawing.Point(8, 144)
        Me.ComboBoxDuckerA5.Name = "ComboBoxDuckerA5"
        Me.ComboBoxDuckerA5.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxDuckerA5.TabIndex = 4
        '
        'ComboBoxNom5
        '
        Me.ComboBoxNom5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxNom5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxNom5.Location = New System.Drawing.Point(9, 232)
        Me.ComboBoxNom5.Name = "ComboBoxNom5"
        Me.ComboBoxNom5.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxNom5.TabIndex = 4
        '
        'ComboBoxVoxB5
        '
        Me.ComboBoxVoxB5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxVoxB5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxVoxB5.Location = New System.Drawing.Point(8, 88)
        Me.ComboBoxVoxB5.Name = "ComboBoxVoxB5"
        Me.ComboBoxVoxB5.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxVoxB5.TabIndex = 4
        '
        'ComboBoxVoxA5
        '
        Me.ComboBoxVoxA5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxVoxA5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxVoxA5.Location = New System.Drawing.Point(8, 56)
        Me.ComboBoxVoxA5.Name = "ComboBoxVoxA5"
        Me.ComboBoxVoxA5.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxVoxA5.TabIndex = 4
        '
        'LabelVoxCh5
        '
        Me.LabelVoxCh5.BackColor = System.Drawing.Color.Transparent
        Me.LabelVoxCh5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVoxCh5.ForeColor = System.Drawing.Color.White
        Me.LabelVoxCh5.Location = New System.Drawing.Point(24, 6)
        Me.LabelVoxCh5.Name = "LabelVoxCh5"
        Me.LabelVoxCh5.Size = New System.Drawing.Size(32, 14)
        Me.LabelVoxCh5.TabIndex = 1
        Me.LabelVoxCh5.Text = "Ch.5"
        Me.LabelVoxCh5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelVox6
        '
        Me.PanelVox6.BackgroundImage = CType(resources.GetObject("PanelVox6.BackgroundImage"), System.Drawing.Image)
        Me.PanelVox6.Controls.Add(Me.LabelNom6)
        Me.PanelVox6.Controls.Add(Me.LabelDucker6)
        Me.PanelVox6.Controls.Add(Me.LabelVox6)
        Me.PanelVox6.Controls.Add(Me.CheckBoxNom6)
        Me.PanelVox6.Controls.Add(Me.CheckBoxVox6)
        Me.PanelVox6.Controls.Add(Me.CheckBoxDucker6)
        Me.PanelVox6.Controls.Add(Me.ComboBoxDuckerB6)
        Me.PanelVox6.Controls.Add(Me.ComboBoxDuckerA6)
        Me.PanelVox6.Controls.Add(Me.ComboBoxNom6)
        Me.PanelVox6.Controls.Add(Me.ComboBoxVoxB6)
        Me.PanelVox6.Controls.Add(Me.ComboBoxVoxA6)
        Me.PanelVox6.Controls.Add(Me.LabelVoxCh6)
        Me.PanelVox6.Location = New System.Drawing.Point(480, 424)
        Me.PanelVox6.Name = "PanelVox6"
        Me.PanelVox6.Size = New System.Drawing.Size(90, 264)
        Me.PanelVox6.TabIndex = 49
        '
        'LabelNom6
        '
        Me.LabelNom6.BackColor = System.Drawing.Color.Transparent
        Me.LabelNom6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNom6.ForeColor = System.Drawing.Color.White
        Me.LabelNom6.Location = New System.Drawing.Point(24, 208)
        Me.LabelNom6.Name = "LabelNom6"
        Me.LabelNom6.Size = New System.Drawing.Size(64, 16)
        Me.LabelNom6.TabIndex = 8
        Me.LabelNom6.Text = "NOM"
        Me.LabelNom6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelDucker6
        '
        Me.LabelDucker6.BackColor = System.Drawing.Color.Transparent
        Me.LabelDucker6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDucker6.ForeColor = System.Drawing.Color.White
        Me.LabelDucker6.Location = New System.Drawing.Point(24, 120)
        Me.LabelDucker6.Name = "LabelDucker6"
        Me.LabelDucker6.Size = New System.Drawing.Size(64, 16)
        Me.LabelDucker6.TabIndex = 7
        Me.LabelDucker6.Text = "DUCKER"
        Me.LabelDucker6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelVox6
        '
        Me.LabelVox6.BackColor = System.Drawing.Color.Transparent
        Me.LabelVox6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVox6.ForeColor = System.Drawing.Color.White
        Me.LabelVox6.Location = New System.Drawing.Point(24, 32)
        Me.LabelVox6.Name = "LabelVox6"
        Me.LabelVox6.Size = New System.Drawing.Size(64, 16)
        Me.LabelVox6.TabIndex = 6
        Me.LabelVox6.Text = "VOX"
        Me.LabelVox6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBoxNom6
        '
        Me.CheckBoxNom6.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxNom6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxNom6.ForeColor = System.Drawing.Color.White
        Me.CheckBoxNom6.Location = New System.Drawing.Point(8, 208)
        Me.CheckBoxNom6.Name = "CheckBoxNom6"
        Me.CheckBoxNom6.Size = New System.Drawing.Size(16, 16)
        Me.CheckBoxNom6.TabIndex = 5
        '
        'CheckBoxVox6
        '
        Me.CheckBoxVox6.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxVox6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxVox6.ForeColor = System.Drawing.Color.White
        Me.CheckBoxVox6.Location = New System.Drawing.Point(8, 32)
        Me.CheckBoxVox6.Name = "CheckBoxVox6"
        Me.CheckBoxVox6.Size = New System.Drawing.Size(16, 16)
        Me.CheckBoxVox6.TabIndex = 5
        '
        'CheckBoxDucker6
        '
        Me.CheckBoxDucker6.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxDucker6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxDucker6.ForeColor = System.Drawing.Color.White
        Me.CheckBoxDucker6.Location = New System.Drawing.Point(8, 120)
        Me.CheckBoxDucker6.Name = "CheckBoxDucker6"
        Me.CheckBoxDucker6.Size = New System.Drawing.Size(16, 16)
        Me.CheckBoxDucker6.TabIndex = 5
        '
        'ComboBoxDuckerB6
        '
        Me.ComboBoxDuckerB6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxDuckerB6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxDuckerB6.Location = New System.Drawing.Point(8, 176)
        Me.ComboBoxDuckerB6.Name = "ComboBoxDuckerB6"
        Me.ComboBoxDuckerB6.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxDuckerB6.TabIndex = 5
        '
        'ComboBoxDuckerA6
        '
        Me.ComboBoxDuckerA6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxDuckerA6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxDuckerA6.Location = New System.Drawing.Point(8, 144)
        Me.ComboBoxDuckerA6.Name = "ComboBoxDuckerA6"
        Me.ComboBoxDuckerA6.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxDuckerA6.TabIndex = 5
        '
        'ComboBoxNom6
        '
        Me.ComboBoxNom6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxNom6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxNom6.Location = New System.Drawing.Point(9, 232)
        Me.ComboBoxNom6.Name = "ComboBoxNom6"
        Me.ComboBoxNom6.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxNom6.TabIndex = 5
        '
        'ComboBoxVoxB6
        '
        Me.ComboBoxVoxB6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxVoxB6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxVoxB6.Location = New System.Drawing.Point(8, 88)
        Me.ComboBoxVoxB6.Name = "ComboBoxVoxB6"
        Me.ComboBoxVoxB6.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxVoxB6.TabIndex = 5
        '
        'ComboBoxVoxA6
        '
        Me.ComboBoxVoxA6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxVoxA6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxVoxA6.Location = New System.Drawing.Point(8, 56)
        Me.ComboBoxVoxA6.Name = "ComboBoxVoxA6"
        Me.ComboBoxVoxA6.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxVoxA6.TabIndex = 5
        '
        'LabelVoxCh6
        '
        Me.LabelVoxCh6.BackColor = System.Drawing.Color.Transparent
        Me.LabelVoxCh6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVoxCh6.ForeColor = System.Drawing.Color.White
        Me.LabelVoxCh6.Location = New System.Drawing.Point(24, 6)
        Me.LabelVoxCh6.Name = "LabelVoxCh6"
        Me.LabelVoxCh6.Size = New System.Drawing.Size(32, 14)
        Me.LabelVoxCh6.TabIndex = 1
        Me.LabelVoxCh6.Text = "Ch.6"
        Me.LabelVoxCh6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelVox7
        '
        Me.PanelVox7.BackgroundImage = CType(resources.GetObject("PanelVox7.BackgroundImage"), System.Drawing.Image)
        Me.PanelVox7.Controls.Add(Me.LabelNom7)
        Me.PanelVox7.Controls.Add(Me.LabelDucker7)
        Me.PanelVox7.Controls.Add(Me.LabelVox7)
        Me.PanelVox7.Controls.Add(Me.CheckBoxNom7)
        Me.PanelVox7.Controls.Add(Me.CheckBoxVox7)
        Me.PanelVox7.Controls.Add(Me.CheckBoxDucker7)
        Me.PanelVox7.Controls.Add(Me.ComboBoxDuckerB7)
        Me.PanelVox7.Controls.Add(Me.ComboBoxDuckerA7)
        Me.PanelVox7.Controls.Add(Me.ComboBoxNom7)
        Me.PanelVox7.Controls.Add(Me.ComboBoxVoxB7)
        Me.PanelVox7.Controls.Add(Me.ComboBoxVoxA7)
        Me.PanelVox7.Controls.Add(Me.LabelVoxCh7)
        Me.PanelVox7.Location = New System.Drawing.Point(568, 424)
        Me.PanelVox7.Name = "PanelVox7"
        Me.PanelVox7.Size = New System.Drawing.Size(90, 264)
        Me.PanelVox7.TabIndex = 50
        '
        'LabelNom7
        '
        Me.LabelNom7.BackColor = System.Drawing.Color.Transparent
        Me.LabelNom7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNom7.ForeColor = System.Drawing.Color.White
        Me.LabelNom7.Location = New System.Drawing.Point(24, 208)
        Me.LabelNom7.Name = "LabelNom7"
        Me.LabelNom7.Size = New System.Drawing.Size(64, 16)
        Me.LabelNom7.TabIndex = 9
        Me.LabelNom7.Text = "NOM"
        Me.LabelNom7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelDucker7
        '
        Me.LabelDucker7.BackColor = System.Drawing.Color.Transparent
        Me.LabelDucker7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDucker7.ForeColor = System.Drawing.Color.White
        Me.LabelDucker7.Location = New System.Drawing.Point(24, 120)
        Me.LabelDucker7.Name = "LabelDucker7"
        Me.LabelDucker7.Size = New System.Drawing.Size(64, 16)
        Me.LabelDucker7.TabIndex = 8
        Me.LabelDucker7.Text = "DUCKER"
        Me.LabelDucker7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelVox7
        '
        Me.LabelVox7.BackColor = System.Drawing.Color.Transparent
        Me.LabelVox7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVox7.ForeColor = System.Drawing.Color.White
        Me.LabelVox7.Location = New System.Drawing.Point(24, 32)
        Me.LabelVox7.Name = "LabelVox7"
        Me.LabelVox7.Size = New System.Drawing.Size(64, 16)
        Me.LabelVox7.TabIndex = 7
        Me.LabelVox7.Text = "VOX"
        Me.LabelVox7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBoxNom7
        '
        Me.CheckBoxNom7.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxNom7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxNom7.ForeColor = System.Drawing.Color.White
        Me.CheckBoxNom7.Location = New System.Drawing.Point(8, 208)
        Me.CheckBoxNom7.Name = "CheckBoxNom7"
        Me.CheckBoxNom7.Size = New System.Drawing.Size(16, 16)
        Me.CheckBoxNom7.TabIndex = 6
        '
        'CheckBoxVox7
        '
        Me.CheckBoxVox7.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxVox7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxVox7.ForeColor = System.Drawing.Color.White
        Me.CheckBoxVox7.Location = New System.Drawing.Point(8, 32)
        Me.CheckBoxVox7.Name = "CheckBoxVox7"
        Me.CheckBoxVox7.Size = New System.Drawing.Size(16, 16)
        Me.CheckBoxVox7.TabIndex = 6
        '
        'CheckBoxDucker7
        '
        Me.CheckBoxDucker7.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxDucker7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxDucker7.ForeColor = System.Drawing.Color.White
        Me.CheckBoxDucker7.Location = New System.Drawing.Point(8, 120)
        Me.CheckBoxDucker7.Name = "CheckBoxDucker7"
        Me.CheckBoxDucker7.Size = New System.Drawing.Size(16, 16)
        Me.CheckBoxDucker7.TabIndex = 6
        '
        'ComboBoxDuckerB7
        '
        Me.ComboBoxDuckerB7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxDuckerB7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxDuckerB7.Location = New System.Drawing.Point(8, 176)
        Me.ComboBoxDuckerB7.Name = "ComboBoxDuckerB7"
        Me.ComboBoxDuckerB7.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxDuckerB7.TabIndex = 6
        '
        'ComboBoxDuckerA7
        '
        Me.ComboBoxDuckerA7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxDuckerA7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxDuckerA7.Location = New System.Drawing.Point(8, 144)
        Me.ComboBoxDuckerA7.Name = "ComboBoxDuckerA7"
        Me.ComboBoxDuckerA7.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxDuckerA7.TabIndex = 6
        '
        'ComboBoxNom7
        '
        Me.ComboBoxNom7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxNom7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxNom7.Location = New System.Drawing.Point(9, 232)
        Me.ComboBoxNom7.Name = "ComboBoxNom7"
        Me.ComboBoxNom7.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxNom7.TabIndex = 6
        '
        'ComboBoxVoxB7
        '
        Me.ComboBoxVoxB7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxVoxB7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxVoxB7.Location = New System.Drawing.Point(8, 88)
        Me.ComboBoxVoxB7.Name = "ComboBoxVoxB7"
        Me.ComboBoxVoxB7.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxVoxB7.TabIndex = 6
        '
        'ComboBoxVoxA7
        '
        Me.ComboBoxVoxA7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxVoxA7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxVoxA7.Location = New System.Drawing.Point(8, 56)
        Me.ComboBoxVoxA7.Name = "ComboBoxVoxA7"
        Me.ComboBoxVoxA7.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxVoxA7.TabIndex = 6
        '
        'LabelVoxCh7
        '
        Me.LabelVoxCh7.BackColor = System.Drawing.Color.Transparent
        Me.LabelVoxCh7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVoxCh7.ForeColor = System.Drawing.Color.White
        Me.LabelVoxCh7.Location = New System.Drawing.Point(24, 6)
        Me.LabelVoxCh7.Name = "LabelVoxCh7"
        Me.LabelVoxCh7.Size = New System.Drawing.Size(32, 14)
        Me.LabelVoxCh7.TabIndex = 1
        Me.LabelVoxCh7.Text = "Ch.7"
        Me.LabelVoxCh7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelVox8
        '
        Me.PanelVox8.BackgroundImage = CType(resources.GetObject("PanelVox8.BackgroundImage"), System.Drawing.Image)
        Me.PanelVox8.Controls.Add(Me.LabelNom8)
        Me.PanelVox8.Controls.Add(Me.LabelDucker8)
        Me.PanelVox8.Controls.Add(Me.LabelVox8)
        Me.PanelVox8.Controls.Add(Me.CheckBoxNom8)
        Me.PanelVox8.Controls.Add(Me.CheckBoxVox8)
        Me.PanelVox8.Controls.Add(Me.CheckBoxDucker8)
        Me.PanelVox8.Controls.Add(Me.ComboBoxDuckerB8)
        Me.PanelVox8.Controls.Add(Me.ComboBoxDuckerA8)
        Me.PanelVox8.Controls.Add(Me.ComboBoxNom8)
        Me.PanelVox8.Controls.Add(Me.ComboBoxVoxB8)
        Me.PanelVox8.Controls.Add(Me.ComboBoxVoxA8)
        Me.PanelVox8.Controls.Add(Me.LabelVoxCh8)
        Me.PanelVox8.Location = New System.Drawing.Point(656, 424)
        Me.PanelVox8.Name = "PanelVox8"
        Me.PanelVox8.Size = New System.Drawing.Size(90, 264)
        Me.PanelVox8.TabIndex = 51
        '
        'LabelNom8
        '
        Me.LabelNom8.BackColor = System.Drawing.Color.Transparent
        Me.LabelNom8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNom8.ForeColor = System.Drawing.Color.White
        Me.LabelNom8.Location = New System.Drawing.Point(24, 208)
        Me.LabelNom8.Name = "LabelNom8"
        Me.LabelNom8.Size = New System.Drawing.Size(64, 16)
        Me.LabelNom8.TabIndex = 10
        Me.LabelNom8.Text = "NOM"
        Me.LabelNom8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelDucker8
        '
        Me.LabelDucker8.BackColor = System.Drawing.Color.Transparent
        Me.LabelDucker8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDucker8.ForeColor = System.Drawing.Color.White
        Me.LabelDucker8.Location = New System.Drawing.Point(24, 120)
        Me.LabelDucker8.Name = "LabelDucker8"
    End Sub
End Class
