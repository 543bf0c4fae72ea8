Partial Public Class FormFishBone
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormFishBone))
        '
        'LabelDucker8
        '
        Me.LabelDucker8.Size = New System.Drawing.Size(64, 16)
        Me.LabelDucker8.TabIndex = 9
        Me.LabelDucker8.Text = "DUCKER"
        Me.LabelDucker8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelVox8
        '
        Me.LabelVox8.BackColor = System.Drawing.Color.Transparent
        Me.LabelVox8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVox8.ForeColor = System.Drawing.Color.White
        Me.LabelVox8.Location = New System.Drawing.Point(24, 32)
        Me.LabelVox8.Name = "LabelVox8"
        Me.LabelVox8.Size = New System.Drawing.Size(64, 16)
        Me.LabelVox8.TabIndex = 8
        Me.LabelVox8.Text = "VOX"
        Me.LabelVox8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBoxNom8
        '
        Me.CheckBoxNom8.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxNom8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxNom8.ForeColor = System.Drawing.Color.White
        Me.CheckBoxNom8.Location = New System.Drawing.Point(8, 208)
        Me.CheckBoxNom8.Name = "CheckBoxNom8"
        Me.CheckBoxNom8.Size = New System.Drawing.Size(16, 16)
        Me.CheckBoxNom8.TabIndex = 7
        '
        'CheckBoxVox8
        '
        Me.CheckBoxVox8.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxVox8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxVox8.ForeColor = System.Drawing.Color.White
        Me.CheckBoxVox8.Location = New System.Drawing.Point(8, 32)
        Me.CheckBoxVox8.Name = "CheckBoxVox8"
        Me.CheckBoxVox8.Size = New System.Drawing.Size(16, 16)
        Me.CheckBoxVox8.TabIndex = 7
        '
        'CheckBoxDucker8
        '
        Me.CheckBoxDucker8.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxDucker8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxDucker8.ForeColor = System.Drawing.Color.White
        Me.CheckBoxDucker8.Location = New System.Drawing.Point(8, 120)
        Me.CheckBoxDucker8.Name = "CheckBoxDucker8"
        Me.CheckBoxDucker8.Size = New System.Drawing.Size(16, 16)
        Me.CheckBoxDucker8.TabIndex = 7
        '
        'ComboBoxDuckerB8
        '
        Me.ComboBoxDuckerB8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxDuckerB8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxDuckerB8.Location = New System.Drawing.Point(8, 176)
        Me.ComboBoxDuckerB8.Name = "ComboBoxDuckerB8"
        Me.ComboBoxDuckerB8.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxDuckerB8.TabIndex = 7
        '
        'ComboBoxDuckerA8
        '
        Me.ComboBoxDuckerA8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxDuckerA8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxDuckerA8.Location = New System.Drawing.Point(8, 144)
        Me.ComboBoxDuckerA8.Name = "ComboBoxDuckerA8"
        Me.ComboBoxDuckerA8.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxDuckerA8.TabIndex = 7
        '
        'ComboBoxNom8
        '
        Me.ComboBoxNom8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxNom8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxNom8.Location = New System.Drawing.Point(9, 232)
        Me.ComboBoxNom8.Name = "ComboBoxNom8"
        Me.ComboBoxNom8.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxNom8.TabIndex = 7
        '
        'ComboBoxVoxB8
        '
        Me.ComboBoxVoxB8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxVoxB8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxVoxB8.Location = New System.Drawing.Point(8, 88)
        Me.ComboBoxVoxB8.Name = "ComboBoxVoxB8"
        Me.ComboBoxVoxB8.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxVoxB8.TabIndex = 7
        '
        'ComboBoxVoxA8
        '
        Me.ComboBoxVoxA8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxVoxA8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxVoxA8.Location = New System.Drawing.Point(8, 56)
        Me.ComboBoxVoxA8.Name = "ComboBoxVoxA8"
        Me.ComboBoxVoxA8.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxVoxA8.TabIndex = 7
        '
        'LabelVoxCh8
        '
        Me.LabelVoxCh8.BackColor = System.Drawing.Color.Transparent
        Me.LabelVoxCh8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVoxCh8.ForeColor = System.Drawing.Color.White
        Me.LabelVoxCh8.Location = New System.Drawing.Point(24, 6)
        Me.LabelVoxCh8.Name = "LabelVoxCh8"
        Me.LabelVoxCh8.Size = New System.Drawing.Size(32, 16)
        Me.LabelVoxCh8.TabIndex = 1
        Me.LabelVoxCh8.Text = "Ch.8"
        Me.LabelVoxCh8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonEvent
        '
        Me.ButtonEvent.BackColor = System.Drawing.Color.Transparent
        Me.ButtonEvent.BackgroundImage = CType(resources.GetObject("ButtonEvent.BackgroundImage"), System.Drawing.Image)
        Me.ButtonEvent.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonEvent.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonEvent.ForeColor = System.Drawing.Color.White
        Me.ButtonEvent.Location = New System.Drawing.Point(896, 584)
        Me.ButtonEvent.Name = "ButtonEvent"
        Me.ButtonEvent.Size = New System.Drawing.Size(95, 20)
        Me.ButtonEvent.TabIndex = 52
        Me.ButtonEvent.Text = "EVENT(MTX)"
        Me.ButtonEvent.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ButtonLoadSave
        '
        Me.ButtonLoadSave.BackColor = System.Drawing.Color.Transparent
        Me.ButtonLoadSave.BackgroundImage = CType(resources.GetObject("ButtonLoadSave.BackgroundImage"), System.Drawing.Image)
        Me.ButtonLoadSave.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonLoadSave.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonLoadSave.ForeColor = System.Drawing.Color.White
        Me.ButtonLoadSave.Location = New System.Drawing.Point(896, 584)
        Me.ButtonLoadSave.Name = "ButtonLoadSave"
        Me.ButtonLoadSave.Size = New System.Drawing.Size(95, 20)
        Me.ButtonLoadSave.TabIndex = 53
        Me.ButtonLoadSave.Text = "LOAD(MIX)"
        '
        'ButtonClose
        '
        Me.ButtonClose.BackColor = System.Drawing.Color.Transparent
        Me.ButtonClose.BackgroundImage = CType(resources.GetObject("ButtonClose.BackgroundImage"), System.Drawing.Image)
        Me.ButtonClose.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonClose.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonClose.ForeColor = System.Drawing.Color.White
        Me.ButtonClose.Location = New System.Drawing.Point(912, 640)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(77, 20)
        Me.ButtonClose.TabIndex = 54
        Me.ButtonClose.Text = "CLOSE"
        '
        'ComboBoxPriorityLevel
        '
        Me.ComboBoxPriorityLevel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxPriorityLevel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxPriorityLevel.Location = New System.Drawing.Point(192, 304)
        Me.ComboBoxPriorityLevel.Name = "ComboBoxPriorityLevel"
        Me.ComboBoxPriorityLevel.Size = New System.Drawing.Size(56, 22)
        Me.ComboBoxPriorityLevel.TabIndex = 57
        '
        'ContextMenuEdit
        '
        Me.ContextMenuEdit.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemCopy, Me.MenuItemPut})
        '
        'MenuItemCopy
        '
        Me.MenuItemCopy.Index = 0
        Me.MenuItemCopy.Text = "コピー"
        '
        'MenuItemPut
        '
        Me.MenuItemPut.Index = 1
        Me.MenuItemPut.Text = "貼り付け"
        '
        'FormFishBone
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.AutoScroll = True
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(1016, 704)
        Me.Controls.Add(Me.ComboBoxPriorityLevel)
        Me.Controls.Add(Me.PanelPaging)
        Me.Controls.Add(Me.PanelMatrix)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.ButtonEvent)
        Me.Controls.Add(Me.PanelVox8)
        Me.Controls.Add(Me.PanelVox7)
        Me.Controls.Add(Me.PanelVox6)
        Me.Controls.Add(Me.PanelVox5)
        Me.Controls.Add(Me.PanelVox4)
        Me.Controls.Add(Me.PanelVox3)
        Me.Controls.Add(Me.PanelVox2)
        Me.Controls.Add(Me.PanelVox1)
        Me.Controls.Add(Me.LabelVoxNomDucker)
        Me.Controls.Add(Me.PictureBox10)
        Me.Controls.Add(Me.LabelPriority)
        Me.Controls.Add(Me.PictureBoxPriority)
        Me.Controls.Add(Me.PanelScene)
        Me.Controls.Add(Me.PanelOut8)
        Me.Controls.Add(Me.PanelOut7)
        Me.Controls.Add(Me.PanelOut6)
        Me.Controls.Add(Me.PanelOut5)
        Me.Controls.Add(Me.PanelOut4)
        Me.Controls.Add(Me.PanelOut3)
        Me.Controls.Add(Me.PanelIn7)
        Me.Controls.Add(Me.PanelIn8)
        Me.Controls.Add(Me.PanelIn6)
        Me.Controls.Add(Me.PanelIn5)
        Me.Controls.Add(Me.PanelIn4)
        Me.Controls.Add(Me.PanelIn3)
        Me.Controls.Add(Me.PanelIn2)
        Me.Controls.Add(Me.PanelOut2)
        Me.Controls.Add(Me.PanelOut1)
        Me.Controls.Add(Me.PanelIn1)
        Me.Controls.Add(Me.ButtonLoadSave)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormFishBone"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "I/O Configuration"
        Me.PanelPaging.ResumeLayout(False)
        Me.PanelIn1.ResumeLayout(False)
        Me.PanelOut1.ResumeLayout(False)
        Me.PanelOut2.ResumeLayout(False)
        Me.PanelIn2.ResumeLayout(False)
        Me.PanelIn3.ResumeLayout(False)
        Me.PanelIn4.ResumeLayout(False)
        Me.PanelIn5.ResumeLayout(False)
        Me.PanelIn6.ResumeLayout(False)
        Me.PanelIn8.ResumeLayout(False)
        Me.PanelIn7.ResumeLayout(False)
        Me.PanelOut3.ResumeLayout(False)
        Me.PanelOut4.ResumeLayout(False)
        Me.PanelOut5.ResumeLayout(False)
        Me.PanelOut6.ResumeLayout(False)
        Me.PanelOut7.ResumeLayout(False)
        Me.PanelOut8.ResumeLayout(False)
        Me.PanelScene.ResumeLayout(False)
        Me.PanelVox1.ResumeLayout(False)
        Me.PanelVox2.ResumeLayout(False)
        Me.PanelVox3.ResumeLayout(False)
        Me.PanelVox4.ResumeLayout(False)
        Me.PanelVox5.ResumeLayout(False)
        Me.PanelVox6.ResumeLayout(False)
        Me.PanelVox7.ResumeLayout(False)
        Me.PanelVox8.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
