<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormComm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PanelPort As System.Windows.Forms.Panel
    Friend WithEvents PanelBaudrate As System.Windows.Forms.Panel
    Friend WithEvents LabelPort As System.Windows.Forms.Label
    Friend WithEvents ComboBoxPort As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxBaudrate As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
    Friend WithEvents LabelBaudrate As System.Windows.Forms.Label


    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormComm))
        Me.PanelPort = New System.Windows.Forms.Panel
        Me.ComboBoxPort = New System.Windows.Forms.ComboBox
        Me.LabelPort = New System.Windows.Forms.Label
        Me.PanelBaudrate = New System.Windows.Forms.Panel
        Me.ComboBoxBaudrate = New System.Windows.Forms.ComboBox
        Me.LabelBaudrate = New System.Windows.Forms.Label
        Me.ButtonClose = New System.Windows.Forms.Button
        Me.PanelPort.SuspendLayout()
        Me.PanelBaudrate.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPort
        '
        Me.PanelPort.BackgroundImage = CType(resources.GetObject("PanelPort.BackgroundImage"), System.Drawing.Image)
        Me.PanelPort.Controls.Add(Me.ComboBoxPort)
        Me.PanelPort.Controls.Add(Me.LabelPort)
        Me.PanelPort.Location = New System.Drawing.Point(24, 32)
        Me.PanelPort.Name = "PanelPort"
        Me.PanelPort.Size = New System.Drawing.Size(296, 24)
        Me.PanelPort.TabIndex = 0
        '
        'ComboBoxPort
        '
        Me.ComboBoxPort.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxPort.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxPort.Location = New System.Drawing.Point(128, 1)
        Me.ComboBoxPort.Name = "ComboBoxPort"
        Me.ComboBoxPort.Size = New System.Drawing.Size(120, 22)
        Me.ComboBoxPort.TabIndex = 1
        '
        'LabelPort
        '
        Me.LabelPort.BackColor = System.Drawing.Color.Transparent
        Me.LabelPort.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPort.ForeColor = System.Drawing.Color.White
        Me.LabelPort.Location = New System.Drawing.Point(32, 0)
        Me.LabelPort.Name = "LabelPort"
        Me.LabelPort.Size = New System.Drawing.Size(80, 25)
        Me.LabelPort.TabIndex = 0
        Me.LabelPort.Text = "COM PORT"
        Me.LabelPort.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelBaudrate
        '
        Me.PanelBaudrate.BackgroundImage = CType(resources.GetObject("PanelBaudrate.BackgroundImage"), System.Drawing.Image)
        Me.PanelBaudrate.Controls.Add(Me.ComboBoxBaudrate)
        Me.PanelBaudrate.Controls.Add(Me.LabelBaudrate)
        Me.PanelBaudrate.Location = New System.Drawing.Point(24, 80)
        Me.PanelBaudrate.Name = "PanelBaudrate"
        Me.PanelBaudrate.Size = New System.Drawing.Size(296, 24)
        Me.PanelBaudrate.TabIndex = 1
        '
        'ComboBoxBaudrate
        '
        Me.ComboBoxBaudrate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxBaudrate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxBaudrate.Location = New System.Drawing.Point(128, 1)
        Me.ComboBoxBaudrate.Name = "ComboBoxBaudrate"
        Me.ComboBoxBaudrate.Size = New System.Drawing.Size(120, 22)
        Me.ComboBoxBaudrate.TabIndex = 2
        '
        'LabelBaudrate
        '
        Me.LabelBaudrate.BackColor = System.Drawing.Color.Transparent
        Me.LabelBaudrate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBaudrate.ForeColor = System.Drawing.Color.White
        Me.LabelBaudrate.Location = New System.Drawing.Point(32, 0)
        Me.LabelBaudrate.Name = "LabelBaudrate"
        Me.LabelBaudrate.Size = New System.Drawing.Size(80, 25)
        Me.LabelBaudrate.TabIndex = 1
        Me.LabelBaudrate.Text = "BAUDRATE"
        Me.LabelBaudrate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonClose
        '
        Me.ButtonClose.BackColor = System.Drawing.Color.Transparent
        Me.ButtonClose.BackgroundImage = CType(resources.GetObject("ButtonClose.BackgroundImage"), System.Drawing.Image)
        Me.ButtonClose.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonClose.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonClose.ForeColor = System.Drawing.Color.White
        Me.ButtonClose.Location = New System.Drawing.Point(256, 136)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(77, 20)
        Me.ButtonClose.TabIndex = 58
        Me.ButtonClose.Text = "CLOSE"
        '
        'FormComm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.AutoScroll = True
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(352, 182)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.PanelBaudrate)
        Me.Controls.Add(Me.PanelPort)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormComm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Communication"
        Me.PanelPort.ResumeLayout(False)
        Me.PanelBaudrate.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
