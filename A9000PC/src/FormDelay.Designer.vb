Partial Class FormDelay
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ComboBoxDelayTime1 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelCh1 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
    Friend WithEvents ComboBoxDelayTime2 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelCh2 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxDelayTime3 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelCh3 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxDelayTime4 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelCh4 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxDelayTime5 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelCh5 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxDelayTime6 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelCh6 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxDelayTime7 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelCh7 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxDelayTime8 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelCh8 As System.Windows.Forms.Label
    Friend WithEvents LabelDelayTime As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormDelay))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.ComboBoxDelayTime1 = New System.Windows.Forms.ComboBox
        Me.LabelCh1 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.ComboBoxDelayTime2 = New System.Windows.Forms.ComboBox
        Me.LabelCh2 = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.ComboBoxDelayTime3 = New System.Windows.Forms.ComboBox
        Me.LabelCh3 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.ComboBoxDelayTime4 = New System.Windows.Forms.ComboBox
        Me.LabelCh4 = New System.Windows.Forms.Label
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.ComboBoxDelayTime5 = New System.Windows.Forms.ComboBox
        Me.LabelCh5 = New System.Windows.Forms.Label
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.ComboBoxDelayTime6 = New System.Windows.Forms.ComboBox
        Me.LabelCh6 = New System.Windows.Forms.Label
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.ComboBoxDelayTime7 = New System.Windows.Forms.ComboBox
        Me.LabelCh7 = New System.Windows.Forms.Label
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.ComboBoxDelayTime8 = New System.Windows.Forms.ComboBox
        Me.LabelCh8 = New System.Windows.Forms.Label
        Me.ButtonClose = New System.Windows.Forms.Button
        Me.LabelDelayTime = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.Controls.Add(Me.ComboBoxDelayTime1)
        Me.Panel1.Controls.Add(Me.LabelCh1)
        Me.Panel1.Location = New System.Drawing.Point(36, 26)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(251, 25)
        Me.Panel1.TabIndex = 1
        '
        'ComboBoxDelayTime1
        '
        Me.ComboBoxDelayTime1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxDelayTime1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxDelayTime1.Location = New System.Drawing.Point(110, 1)
        Me.ComboBoxDelayTime1.Name = "ComboBoxDelayTime1"
        Me.ComboBoxDelayTime1.Size = New System.Drawing.Size(104, 22)
        Me.ComboBoxDelayTime1.TabIndex = 2
        '
        'LabelCh1
        '
        Me.LabelCh1.BackColor = System.Drawing.Color.Transparent
        Me.LabelCh1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCh1.ForeColor = System.Drawing.Color.White
        Me.LabelCh1.Location = New System.Drawing.Point(42, 0)
        Me.LabelCh1.Name = "LabelCh1"
        Me.LabelCh1.Size = New System.Drawing.Size(44, 25)
        Me.LabelCh1.TabIndex = 0
        Me.LabelCh1.Text = "Ch.1"
        Me.LabelCh1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel2
        '
        Me.Panel2.BackgroundImage = CType(resources.GetObject("Panel2.BackgroundImage"), System.Drawing.Image)
        Me.Panel2.Controls.Add(Me.ComboBoxDelayTime2)
        Me.Panel2.Controls.Add(Me.LabelCh2)
        Me.Panel2.Location = New System.Drawing.Point(36, 60)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(251, 25)
        Me.Panel2.TabIndex = 2
        '
        'ComboBoxDelayTime2
        '
        Me.ComboBoxDelayTime2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxDelayTime2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxDelayTime2.Location = New System.Drawing.Point(110, 1)
        Me.ComboBoxDelayTime2.Name = "ComboBoxDelayTime2"
        Me.ComboBoxDelayTime2.Size = New System.Drawing.Size(104, 22)
        Me.ComboBoxDelayTime2.TabIndex = 2
        '
        'LabelCh2
        '
        Me.LabelCh2.BackColor = System.Drawing.Color.Transparent
        Me.LabelCh2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCh2.ForeColor = System.Drawing.Color.White
        Me.LabelCh2.Location = New System.Drawing.Point(42, 0)
        Me.LabelCh2.Name = "LabelCh2"
        Me.LabelCh2.Size = New System.Drawing.Size(44, 25)
        Me.LabelCh2.TabIndex = 0
        Me.LabelCh2.Text = "Ch.1"
        Me.LabelCh2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel3
        '
        Me.Panel3.BackgroundImage = CType(resources.GetObject("Panel3.BackgroundImage"), System.Drawing.Image)
        Me.Panel3.Controls.Add(Me.ComboBoxDelayTime3)
        Me.Panel3.Controls.Add(Me.LabelCh3)
        Me.Panel3.Location = New System.Drawing.Point(36, 94)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(251, 25)
        Me.Panel3.TabIndex = 3
        '
        'ComboBoxDelayTime3
        '
        Me.ComboBoxDelayTime3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxDelayTime3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxDelayTime3.Location = New System.Drawing.Point(110, 1)
        Me.ComboBoxDelayTime3.Name = "ComboBoxDelayTime3"
        Me.ComboBoxDelayTime3.Size = New System.Drawing.Size(104, 22)
        Me.ComboBoxDelayTime3.TabIndex = 2
        '
        'LabelCh3
        '
        Me.LabelCh3.BackColor = System.Drawing.Color.Transparent
        Me.LabelCh3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCh3.ForeColor = System.Drawing.Color.White
        Me.LabelCh3.Location = New System.Drawing.Point(42, 0)
        Me.LabelCh3.Name = "LabelCh3"
        Me.LabelCh3.Size = New System.Drawing.Size(44, 25)
        Me.LabelCh3.TabIndex = 0
        Me.LabelCh3.Text = "Ch.1"
        Me.LabelCh3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel4
        '
        Me.Panel4.BackgroundImage = CType(resources.GetObject("Panel4.BackgroundImage"), System.Drawing.Image)
        Me.Panel4.Controls.Add(Me.ComboBoxDelayTime4)
        Me.Panel4.Controls.Add(Me.LabelCh4)
        Me.Panel4.Location = New System.Drawing.Point(36, 128)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(251, 25)
        Me.Panel4.TabIndex = 4
        '
        'ComboBoxDelayTime4
        '
        Me.ComboBoxDelayTime4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxDelayTime4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxDelayTime4.Location = New System.Drawing.Point(110, 1)
        Me.ComboBoxDelayTime4.Name = "ComboBoxDelayTime4"
        Me.ComboBoxDelayTime4.Size = New System.Drawing.Size(104, 22)
        Me.ComboBoxDelayTime4.TabIndex = 2
        '
        'LabelCh4
        '
        Me.LabelCh4.BackColor = System.Drawing.Color.Transparent
        Me.LabelCh4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCh4.ForeColor = System.Drawing.Color.White
        Me.LabelCh4.Location = New System.Drawing.Point(42, 0)
        Me.LabelCh4.Name = "LabelCh4"
        Me.LabelCh4.Size = New System.Drawing.Size(44, 25)
        Me.LabelCh4.TabIndex = 0
        Me.LabelCh4.Text = "Ch.1"
        Me.LabelCh4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel5
        '
        Me.Panel5.BackgroundImage = CType(resources.GetObject("Panel5.BackgroundImage"), System.Drawing.Image)
        Me.Panel5.Controls.Add(Me.ComboBoxDelayTime5)
        Me.Panel5.Controls.Add(Me.LabelCh5)
        Me.Panel5.Location = New System.Drawing.Point(36, 162)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(251, 25)
        Me.Panel5.TabIndex = 5
        '
        'ComboBoxDelayTime5
        '
        Me.ComboBoxDelayTime5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxDelayTime5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxDelayTime5.Location = New System.Drawing.Point(110, 1)
        Me.ComboBoxDelayTime5.Name = "ComboBoxDelayTime5"
        Me.ComboBoxDelayTime5.Size = New System.Drawing.Size(104, 22)
        Me.ComboBoxDelayTime5.TabIndex = 2
        '
        'LabelCh5
        '
        Me.LabelCh5.BackColor = System.Drawing.Color.Transparent
        Me.LabelCh5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCh5.ForeColor = System.Drawing.Color.White
        Me.LabelCh5.Location = New System.Drawing.Point(42, 0)
        Me.LabelCh5.Name = "LabelCh5"
        Me.LabelCh5.Size = New System.Drawing.Size(44, 25)
        Me.LabelCh5.TabIndex = 0
        Me.LabelCh5.Text = "Ch.1"
        Me.LabelCh5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel6
        '
        Me.Panel6.BackgroundImage = CType(resources.GetObject("Panel6.BackgroundImage"), System.Drawing.Image)
        Me.Panel6.Controls.Add(Me.ComboBoxDelayTime6)
        Me.Panel6.Controls.Add(Me.LabelCh6)
        Me.Panel6.Location = New System.Drawing.Point(36, 196)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(251, 25)
        Me.Panel6.TabIndex = 6
        '
        'ComboBoxDelayTime6
        '
        Me.ComboBoxDelayTime6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxDelayTime6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxDelayTime6.Location = New System.Drawing.Point(110, 1)
        Me.ComboBoxDelayTime6.Name = "ComboBoxDelayTime6"
        Me.ComboBoxDelayTime6.Size = New System.Drawing.Size(104, 22)
        Me.ComboBoxDelayTime6.TabIndex = 2
        '
        'LabelCh6
        '
        Me.LabelCh6.BackColor = System.Drawing.Color.Transparent
        Me.LabelCh6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCh6.ForeColor = System.Drawing.Color.White
        Me.LabelCh6.Location = New System.Drawing.Point(42, 0)
        Me.LabelCh6.Name = "LabelCh6"
        Me.LabelCh6.Size = New System.Drawing.Size(44, 25)
        Me.LabelCh6.TabIndex = 0
        Me.LabelCh6.Text = "Ch.1"
        Me.LabelCh6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel7
        '
        Me.Panel7.BackgroundImage = CType(resources.GetObject("Panel7.BackgroundImage"), System.Drawing.Image)
        Me.Panel7.Controls.Add(Me.ComboBoxDelayTime7)
        Me.Panel7.Controls.Add(Me.LabelCh7)
        Me.Panel7.Location = New System.Drawing.Point(36, 230)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(251, 25)
        Me.Panel7.TabIndex = 7
        '
        'ComboBoxDelayTime7
        '
        Me.ComboBoxDelayTime7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxDelayTime7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxDelayTime7.Location = New System.Drawing.Point(110, 1)
        Me.ComboBoxDelayTime7.Name = "ComboBoxDelayTime7"
        Me.ComboBoxDelayTime7.Size = New System.Drawing.Size(104, 22)
        Me.ComboBoxDelayTime7.TabIndex = 2
        '
        'LabelCh7
        '
        Me.LabelCh7.BackColor = System.Drawing.Color.Transparent
        Me.LabelCh7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCh7.ForeColor = System.Drawing.Color.White
        Me.LabelCh7.Location = New System.Drawing.Point(42, 0)
        Me.LabelCh7.Name = "LabelCh7"
        Me.LabelCh7.Size = New System.Drawing.Size(44, 25)
        Me.LabelCh7.TabIndex = 0
        Me.LabelCh7.Text = "Ch.1"
        Me.LabelCh7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel8
        '
        Me.Panel8.BackgroundImage = CType(resources.GetObject("Panel8.BackgroundImage"), System.Drawing.Image)
        Me.Panel8.Controls.Add(Me.ComboBoxDelayTime8)
        Me.Panel8.Controls.Add(Me.LabelCh8)
        Me.Panel8.Location = New System.Drawing.Point(36, 264)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(251, 25)
        Me.Panel8.TabIndex = 8
        '
        'ComboBoxDelayTime8
        '
        Me.ComboBoxDelayTime8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxDelayTime8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxDelayTime8.Location = New System.Drawing.Point(110, 1)
        Me.ComboBoxDelayTime8.Name = "ComboBoxDelayTime8"
        Me.ComboBoxDelayTime8.Size = New System.Drawing.Size(104, 22)
        Me.ComboBoxDelayTime8.TabIndex = 2
        '
        'LabelCh8
        '
        Me.LabelCh8.BackColor = System.Drawing.Color.Transparent
        Me.LabelCh8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCh8.ForeColor = System.Drawing.Color.White
        Me.LabelCh8.Location = New System.Drawing.Point(42, 0)
        Me.LabelCh8.Name = "LabelCh8"
        Me.LabelCh8.Size = New System.Drawing.Size(44, 25)
        Me.LabelCh8.TabIndex = 0
        Me.LabelCh8.Text = "Ch.1"
        Me.LabelCh8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonClose
        '
        Me.ButtonClose.BackColor = System.Drawing.Color.Transparent
        Me.ButtonClose.BackgroundImage = CType(resources.GetObject("ButtonClose.BackgroundImage"), System.Drawing.Image)
        Me.ButtonClose.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonClose.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonClose.ForeColor = System.Drawing.Color.White
        Me.ButtonClose.Location = New System.Drawing.Point(208, 320)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(77, 20)
        Me.ButtonClose.TabIndex = 56
        Me.ButtonClose.Text = "CLOSE"
        '
        'LabelDelayTime
        '
        Me.LabelDelayTime.BackColor = System.Drawing.Color.Transparent
        Me.LabelDelayTime.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDelayTime.ForeColor = System.Drawing.Color.White
        Me.LabelDelayTime.Location = New System.Drawing.Point(160, 0)
        Me.LabelDelayTime.Name = "LabelDelayTime"
        Me.LabelDelayTime.Size = New System.Drawing.Size(90, 24)
        Me.LabelDelayTime.TabIndex = 106
        Me.LabelDelayTime.Text = "DELAY TIME"
        Me.LabelDelayTime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(148, 8)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(10, 9)
        Me.PictureBox1.TabIndex = 105
        Me.PictureBox1.TabStop = False
        '
        'FormDelay
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.AutoScroll = True
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(322, 360)
        Me.Controls.Add(Me.LabelDelayTime)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormDelay"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Delay"
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
