<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormWarning
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnYes1 As System.Windows.Forms.Button
    Friend WithEvents btnNo1 As System.Windows.Forms.Button
    Friend WithEvents btnNo2 As System.Windows.Forms.Button
    Friend WithEvents btnYes2 As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormWarning))
        Me.btnYes1 = New System.Windows.Forms.Button
        Me.btnNo1 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.btnNo2 = New System.Windows.Forms.Button
        Me.btnYes2 = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnYes1
        '
        Me.btnYes1.BackgroundImage = CType(resources.GetObject("btnYes1.BackgroundImage"), System.Drawing.Image)
        Me.btnYes1.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.btnYes1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnYes1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnYes1.ForeColor = System.Drawing.Color.White
        Me.btnYes1.Location = New System.Drawing.Point(80, 144)
        Me.btnYes1.Name = "btnYes1"
        Me.btnYes1.Size = New System.Drawing.Size(77, 20)
        Me.btnYes1.TabIndex = 2
        Me.btnYes1.Text = "Yes(&Y)"
        Me.btnYes1.Visible = False
        '
        'btnNo1
        '
        Me.btnNo1.BackgroundImage = CType(resources.GetObject("btnNo1.BackgroundImage"), System.Drawing.Image)
        Me.btnNo1.DialogResult = System.Windows.Forms.DialogResult.No
        Me.btnNo1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnNo1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNo1.ForeColor = System.Drawing.Color.White
        Me.btnNo1.Location = New System.Drawing.Point(216, 144)
        Me.btnNo1.Name = "btnNo1"
        Me.btnNo1.Size = New System.Drawing.Size(77, 20)
        Me.btnNo1.TabIndex = 1
        Me.btnNo1.Text = "No(&N)"
        Me.btnNo1.Visible = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Yellow
        Me.Label1.Location = New System.Drawing.Point(48, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(296, 32)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "The content has been changed. "
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1.UseMnemonic = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(16, 16)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox1.TabIndex = 6
        Me.PictureBox1.TabStop = False
        '
        'btnNo2
        '
        Me.btnNo2.BackgroundImage = CType(resources.GetObject("btnNo2.BackgroundImage"), System.Drawing.Image)
        Me.btnNo2.DialogResult = System.Windows.Forms.DialogResult.No
        Me.btnNo2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnNo2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNo2.ForeColor = System.Drawing.Color.White
        Me.btnNo2.Location = New System.Drawing.Point(240, 144)
        Me.btnNo2.Name = "btnNo2"
        Me.btnNo2.Size = New System.Drawing.Size(77, 20)
        Me.btnNo2.TabIndex = 1
        Me.btnNo2.Text = "No(&N)"
        Me.btnNo2.Visible = False
        '
        'btnYes2
        '
        Me.btnYes2.BackgroundImage = CType(resources.GetObject("btnYes2.BackgroundImage"), System.Drawing.Image)
        Me.btnYes2.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.btnYes2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnYes2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnYes2.ForeColor = System.Drawing.Color.White
        Me.btnYes2.Location = New System.Drawing.Point(64, 144)
        Me.btnYes2.Name = "btnYes2"
        Me.btnYes2.Size = New System.Drawing.Size(77, 20)
        Me.btnYes2.TabIndex = 2
        Me.btnYes2.Text = "Yes(&Y)"
        Me.btnYes2.Visible = False
        '
        'btnOK
        '
        Me.btnOK.BackgroundImage = CType(resources.GetObject("btnOK.BackgroundImage"), System.Drawing.Image)
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnOK.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOK.ForeColor = System.Drawing.Color.White
        Me.btnOK.Location = New System.Drawing.Point(152, 144)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(77, 20)
        Me.btnOK.TabIndex = 3
        Me.btnOK.Text = "OK(&O)"
        Me.btnOK.Visible = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Yellow
        Me.Label2.Location = New System.Drawing.Point(48, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(296, 32)
        Me.Label2.TabIndex = 10
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label2.UseMnemonic = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Yellow
        Me.Label3.Location = New System.Drawing.Point(48, 88)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(296, 32)
        Me.Label3.TabIndex = 11
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label3.UseMnemonic = False
        '
        'FormWarning
        '
        Me.AcceptButton = Me.btnNo1
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(376, 182)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnNo2)
        Me.Controls.Add(Me.btnYes2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnNo1)
        Me.Controls.Add(Me.btnYes1)
        Me.Controls.Add(Me.Label2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormWarning"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "A-9000 End confirmation"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
