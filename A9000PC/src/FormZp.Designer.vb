<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormZp
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
    Friend WithEvents ComboBoxMode As System.Windows.Forms.ComboBox
    Friend WithEvents LabelMode As System.Windows.Forms.Label
    Friend WithEvents CheckBoxPreAnnounceTone As System.Windows.Forms.CheckBox
    Friend WithEvents LabelPreAnnounceTone As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormZp))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.ComboBoxMode = New System.Windows.Forms.ComboBox
        Me.LabelMode = New System.Windows.Forms.Label
        Me.ButtonClose = New System.Windows.Forms.Button
        Me.CheckBoxPreAnnounceTone = New System.Windows.Forms.CheckBox
        Me.LabelPreAnnounceTone = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.Controls.Add(Me.ComboBoxMode)
        Me.Panel1.Controls.Add(Me.LabelMode)
        Me.Panel1.Location = New System.Drawing.Point(26, 34)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(301, 25)
        Me.Panel1.TabIndex = 1
        '
        'ComboBoxMode
        '
        Me.ComboBoxMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxMode.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxMode.Items.AddRange(New Object() {"PAGING PORT", "RING SIGNAL"})
        Me.ComboBoxMode.Location = New System.Drawing.Point(94, 2)
        Me.ComboBoxMode.Name = "ComboBoxMode"
        Me.ComboBoxMode.Size = New System.Drawing.Size(170, 22)
        Me.ComboBoxMode.TabIndex = 1
        '
        'LabelMode
        '
        Me.LabelMode.BackColor = System.Drawing.Color.Transparent
        Me.LabelMode.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMode.ForeColor = System.Drawing.Color.White
        Me.LabelMode.Location = New System.Drawing.Point(32, 0)
        Me.LabelMode.Name = "LabelMode"
        Me.LabelMode.Size = New System.Drawing.Size(60, 25)
        Me.LabelMode.TabIndex = 0
        Me.LabelMode.Text = "MODE"
        Me.LabelMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonClose
        '
        Me.ButtonClose.BackColor = System.Drawing.Color.Transparent
        Me.ButtonClose.BackgroundImage = CType(resources.GetObject("ButtonClose.BackgroundImage"), System.Drawing.Image)
        Me.ButtonClose.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonClose.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonClose.ForeColor = System.Drawing.Color.White
        Me.ButtonClose.Location = New System.Drawing.Point(256, 128)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(77, 20)
        Me.ButtonClose.TabIndex = 57
        Me.ButtonClose.Text = "CLOSE"
        '
        'CheckBoxPreAnnounceTone
        '
        Me.CheckBoxPreAnnounceTone.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxPreAnnounceTone.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBoxPreAnnounceTone.ForeColor = System.Drawing.Color.White
        Me.CheckBoxPreAnnounceTone.Location = New System.Drawing.Point(40, 80)
        Me.CheckBoxPreAnnounceTone.Name = "CheckBoxPreAnnounceTone"
        Me.CheckBoxPreAnnounceTone.Size = New System.Drawing.Size(16, 24)
        Me.CheckBoxPreAnnounceTone.TabIndex = 59
        '
        'LabelPreAnnounceTone
        '
        Me.LabelPreAnnounceTone.BackColor = System.Drawing.Color.Transparent
        Me.LabelPreAnnounceTone.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPreAnnounceTone.ForeColor = System.Drawing.Color.White
        Me.LabelPreAnnounceTone.Location = New System.Drawing.Point(64, 80)
        Me.LabelPreAnnounceTone.Name = "LabelPreAnnounceTone"
        Me.LabelPreAnnounceTone.Size = New System.Drawing.Size(264, 24)
        Me.LabelPreAnnounceTone.TabIndex = 60
        Me.LabelPreAnnounceTone.Text = "Pre Announce Tone"
        Me.LabelPreAnnounceTone.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FormZp
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.AutoScroll = True
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(354, 168)
        Me.Controls.Add(Me.LabelPreAnnounceTone)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.CheckBoxPreAnnounceTone)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormZp"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "ZP"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
