<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormTrigger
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

    Friend WithEvents LabelTrigger As System.Windows.Forms.Label
    Friend WithEvents LabelSignal As System.Windows.Forms.Label
    Friend WithEvents LabelBusyInput As System.Windows.Forms.Label
    Friend WithEvents ComboBoxTrigger1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxTrigger2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxTrigger3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxTrigger4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxTrigger5 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxTrigger6 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxTrigger7 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxTrigger8 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelCh1 As System.Windows.Forms.Label
    Friend WithEvents LabelCh2 As System.Windows.Forms.Label
    Friend WithEvents LabelCh3 As System.Windows.Forms.Label
    Friend WithEvents LabelCh4 As System.Windows.Forms.Label
    Friend WithEvents LabelCh5 As System.Windows.Forms.Label
    Friend WithEvents LabelCh6 As System.Windows.Forms.Label
    Friend WithEvents LabelCh7 As System.Windows.Forms.Label
    Friend WithEvents LabelCh8 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxSignal8 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSignal7 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSignal6 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSignal5 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSignal4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSignal3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSignal2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSignal1 As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
    Friend WithEvents ComboBoxBusyInput1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxBusyInput2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxBusyInput3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxBusyInput4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxBusyInput5 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxBusyInput6 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxBusyInput7 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxBusyInput8 As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBoxTrigger As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxSignal As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxBusyInput As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormTrigger))
        Me.LabelCh1 = New System.Windows.Forms.Label
        Me.LabelCh2 = New System.Windows.Forms.Label
        Me.LabelCh3 = New System.Windows.Forms.Label
        Me.LabelCh4 = New System.Windows.Forms.Label
        Me.LabelCh5 = New System.Windows.Forms.Label
        Me.LabelCh6 = New System.Windows.Forms.Label
        Me.LabelCh7 = New System.Windows.Forms.Label
        Me.LabelCh8 = New System.Windows.Forms.Label
        Me.LabelTrigger = New System.Windows.Forms.Label
        Me.LabelSignal = New System.Windows.Forms.Label
        Me.LabelBusyInput = New System.Windows.Forms.Label
        Me.ComboBoxTrigger1 = New System.Windows.Forms.ComboBox
        Me.ComboBoxTrigger2 = New System.Windows.Forms.ComboBox
        Me.ComboBoxTrigger3 = New System.Windows.Forms.ComboBox
        Me.ComboBoxTrigger4 = New System.Windows.Forms.ComboBox
        Me.ComboBoxTrigger5 = New System.Windows.Forms.ComboBox
        Me.ComboBoxTrigger6 = New System.Windows.Forms.ComboBox
        Me.ComboBoxTrigger7 = New System.Windows.Forms.ComboBox
        Me.ComboBoxTrigger8 = New System.Windows.Forms.ComboBox
        Me.ComboBoxSignal8 = New System.Windows.Forms.ComboBox
        Me.ComboBoxSignal7 = New System.Windows.Forms.ComboBox
        Me.ComboBoxSignal6 = New System.Windows.Forms.ComboBox
        Me.ComboBoxSignal5 = New System.Windows.Forms.ComboBox
        Me.ComboBoxSignal4 = New System.Windows.Forms.ComboBox
        Me.ComboBoxSignal3 = New System.Windows.Forms.ComboBox
        Me.ComboBoxSignal2 = New System.Windows.Forms.ComboBox
        Me.ComboBoxSignal1 = New System.Windows.Forms.ComboBox
        Me.ComboBoxBusyInput1 = New System.Windows.Forms.ComboBox
        Me.ComboBoxBusyInput2 = New System.Windows.Forms.ComboBox
        Me.ComboBoxBusyInput3 = New System.Windows.Forms.ComboBox
        Me.ComboBoxBusyInput4 = New System.Windows.Forms.ComboBox
        Me.ComboBoxBusyInput5 = New System.Windows.Forms.ComboBox
        Me.ComboBoxBusyInput6 = New System.Windows.Forms.ComboBox
        Me.ComboBoxBusyInput7 = New System.Windows.Forms.ComboBox
        Me.ComboBoxBusyInput8 = New System.Windows.Forms.ComboBox
        Me.ButtonClose = New System.Windows.Forms.Button
        Me.PictureBoxTrigger = New System.Windows.Forms.PictureBox
        Me.PictureBoxSignal = New System.Windows.Forms.PictureBox
        Me.PictureBoxBusyInput = New System.Windows.Forms.PictureBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'LabelCh1
        '
        Me.LabelCh1.BackColor = System.Drawing.Color.Transparent
        Me.LabelCh1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCh1.ForeColor = System.Drawing.Color.White
        Me.LabelCh1.Location = New System.Drawing.Point(28, 26)
        Me.LabelCh1.Name = "LabelCh1"
        Me.LabelCh1.Size = New System.Drawing.Size(56, 16)
        Me.LabelCh1.TabIndex = 0
        Me.LabelCh1.Text = "Ch,1"
        '
        'LabelCh2
        '
        Me.LabelCh2.BackColor = System.Drawing.Color.Transparent
        Me.LabelCh2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCh2.ForeColor = System.Drawing.Color.White
        Me.LabelCh2.Location = New System.Drawing.Point(28, 56)
        Me.LabelCh2.Name = "LabelCh2"
        Me.LabelCh2.Size = New System.Drawing.Size(56, 16)
        Me.LabelCh2.TabIndex = 1
        Me.LabelCh2.Text = "Ch.2"
        '
        'LabelCh3
        '
        Me.LabelCh3.BackColor = System.Drawing.Color.Transparent
        Me.LabelCh3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCh3.ForeColor = System.Drawing.Color.White
        Me.LabelCh3.Location = New System.Drawing.Point(28, 86)
        Me.LabelCh3.Name = "LabelCh3"
        Me.LabelCh3.Size = New System.Drawing.Size(56, 16)
        Me.LabelCh3.TabIndex = 2
        Me.LabelCh3.Text = "Ch.3"
        '
        'LabelCh4
        '
        Me.LabelCh4.BackColor = System.Drawing.Color.Transparent
        Me.LabelCh4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCh4.ForeColor = System.Drawing.Color.White
        Me.LabelCh4.Location = New System.Drawing.Point(28, 116)
        Me.LabelCh4.Name = "LabelCh4"
        Me.LabelCh4.Size = New System.Drawing.Size(56, 16)
        Me.LabelCh4.TabIndex = 3
        Me.LabelCh4.Text = "Ch.4"
        '
        'LabelCh5
        '
        Me.LabelCh5.BackColor = System.Drawing.Color.Transparent
        Me.LabelCh5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCh5.ForeColor = System.Drawing.Color.White
        Me.LabelCh5.Location = New System.Drawing.Point(28, 146)
        Me.LabelCh5.Name = "LabelCh5"
        Me.LabelCh5.Size = New System.Drawing.Size(56, 16)
        Me.LabelCh5.TabIndex = 4
        Me.LabelCh5.Text = "Ch.5"
        '
        'LabelCh6
        '
        Me.LabelCh6.BackColor = System.Drawing.Color.Transparent
        Me.LabelCh6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCh6.ForeColor = System.Drawing.Color.White
        Me.LabelCh6.Location = New System.Drawing.Point(28, 176)
        Me.LabelCh6.Name = "LabelCh6"
        Me.LabelCh6.Size = New System.Drawing.Size(56, 16)
        Me.LabelCh6.TabIndex = 5
        Me.LabelCh6.Text = "Ch.6"
        '
        'LabelCh7
        '
        Me.LabelCh7.BackColor = System.Drawing.Color.Transparent
        Me.LabelCh7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCh7.ForeColor = System.Drawing.Color.White
        Me.LabelCh7.Location = New System.Drawing.Point(28, 206)
        Me.LabelCh7.Name = "LabelCh7"
        Me.LabelCh7.Size = New System.Drawing.Size(56, 16)
        Me.LabelCh7.TabIndex = 6
        Me.LabelCh7.Text = "Ch.7"
        '
        'LabelCh8
        '
        Me.LabelCh8.BackColor = System.Drawing.Color.Transparent
        Me.LabelCh8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCh8.ForeColor = System.Drawing.Color.White
        Me.LabelCh8.Location = New System.Drawing.Point(28, 236)
        Me.LabelCh8.Name = "LabelCh8"
        Me.LabelCh8.Size = New System.Drawing.Size(56, 16)
        Me.LabelCh8.TabIndex = 7
        Me.LabelCh8.Text = "Ch.8"
        '
        'LabelTrigger
        '
        Me.LabelTrigger.BackColor = System.Drawing.Color.Transparent
        Me.LabelTrigger.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTrigger.ForeColor = System.Drawing.Color.White
        Me.LabelTrigger.Location = New System.Drawing.Point(128, 24)
        Me.LabelTrigger.Name = "LabelTrigger"
        Me.LabelTrigger.Size = New System.Drawing.Size(88, 16)
        Me.LabelTrigger.TabIndex = 8
        Me.LabelTrigger.Text = "TRIGGER"
        '
        'LabelSignal
        '
        Me.LabelSignal.BackColor = System.Drawing.Color.Transparent
        Me.LabelSignal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSignal.ForeColor = System.Drawing.Color.White
        Me.LabelSignal.Location = New System.Drawing.Point(240, 24)
        Me.LabelSignal.Name = "LabelSignal"
        Me.LabelSignal.Size = New System.Drawing.Size(88, 16)
        Me.LabelSignal.TabIndex = 9
        Me.LabelSignal.Text = "SIGNAL"
        '
        'LabelBusyInput
        '
        Me.LabelBusyInput.BackColor = System.Drawing.Color.Transparent
        Me.LabelBusyInput.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBusyInput.ForeColor = System.Drawing.Color.White
        Me.LabelBusyInput.Location = New System.Drawing.Point(352, 24)
        Me.LabelBusyInput.Name = "LabelBusyInput"
        Me.LabelBusyInput.Size = New System.Drawing.Size(88, 16)
        Me.LabelBusyInput.TabIndex = 10
        Me.LabelBusyInput.Text = "BUSY IN"
        '
        'ComboBoxTrigger1
        '
        Me.ComboBoxTrigger1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTrigger1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxTrigger1.Location = New System.Drawing.Point(112, 48)
        Me.ComboBoxTrigger1.Name = "ComboBoxTrigger1"
        Me.ComboBoxTrigger1.Size = New System.Drawing.Size(96, 22)
        Me.ComboBoxTrigger1.TabIndex = 11
        '
        'ComboBoxTrigger2
        '
        Me.ComboBoxTrigger2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTrigger2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxTrigger2.Location = New System.Drawing.Point(112, 78)
        Me.ComboBoxTrigger2.Name = "ComboBoxTrigger2"
        Me.ComboBoxTrigger2.Size = New System.Drawing.Size(96, 22)
        Me.ComboBoxTrigger2.TabIndex = 12
        '
        'ComboBoxTrigger3
        '
        Me.ComboBoxTrigger3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTrigger3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxTrigger3.Location = New System.Drawing.Point(112, 108)
        Me.ComboBoxTrigger3.Name = "ComboBoxTrigger3"
        Me.ComboBoxTrigger3.Size = New System.Drawing.Size(96, 22)
        Me.ComboBoxTrigger3.TabIndex = 13
        '
        'ComboBoxTrigger4
        '
        Me.ComboBoxTrigger4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTrigger4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxTrigger4.Location = New System.Drawing.Point(112, 138)
        Me.ComboBoxTrigger4.Name = "ComboBoxTrigger4"
        Me.ComboBoxTrigger4.Size = New System.Drawing.Size(96, 22)
        Me.ComboBoxTrigger4.TabIndex = 14
        '
        'ComboBoxTrigger5
        '
        Me.ComboBoxTrigger5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTrigger5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxTrigger5.Location = New System.Drawing.Point(112, 168)
        Me.ComboBoxTrigger5.Name = "ComboBoxTrigger5"
        Me.ComboBoxTrigger5.Size = New System.Drawing.Size(96, 22)
        Me.ComboBoxTrigger5.TabIndex = 15
        '
        'ComboBoxTrigger6
        '
        Me.ComboBoxTrigger6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTrigger6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxTrigger6.Location = New System.Drawing.Point(112, 198)
        Me.ComboBoxTrigger6.Name = "ComboBoxTrigger6"
        Me.ComboBoxTrigger6.Size = New System.Drawing.Size(96, 22)
        Me.ComboBoxTrigger6.TabIndex = 16
        '
        'ComboBoxTrigger7
        '
        Me.ComboBoxTrigger7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTrigger7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxTrigger7.Location = New System.Drawing.Point(112, 228)
        Me.ComboBoxTrigger7.Name = "ComboBoxTrigger7"
        Me.ComboBoxTrigger7.Size = New System.Drawing.Size(96, 22)
        Me.ComboBoxTrigger7.TabIndex = 17
        '
        'ComboBoxTrigger8
        '
        Me.ComboBoxTrigger8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTrigger8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxTrigger8.Location = New System.Drawing.Point(112, 258)
        Me.ComboBoxTrigger8.Name = "ComboBoxTrigger8"
        Me.ComboBoxTrigger8.Size = New System.Drawing.Size(96, 22)
        Me.ComboBoxTrigger8.TabIndex = 18
        '
        'ComboBoxSignal8
        '
        Me.ComboBoxSignal8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSignal8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxSignal8.Location = New System.Drawing.Point(224, 258)
        Me.ComboBoxSignal8.Name = "ComboBoxSignal8"
        Me.ComboBoxSignal8.Size = New System.Drawing.Size(96, 22)
        Me.ComboBoxSignal8.TabIndex = 26
        '
        'ComboBoxSignal7
        '
        Me.ComboBoxSignal7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSignal7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxSignal7.Location = New System.Drawing.Point(224, 228)
        Me.ComboBoxSignal7.Name = "ComboBoxSignal7"
        Me.ComboBoxSignal7.Size = New System.Drawing.Size(96, 22)
        Me.ComboBoxSignal7.TabIndex = 25
        '
        'ComboBoxSignal6
        '
        Me.ComboBoxSignal6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSignal6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxSignal6.Location = New System.Drawing.Point(224, 198)
        Me.ComboBoxSignal6.Name = "ComboBoxSignal6"
        Me.ComboBoxSignal6.Size = New System.Drawing.Size(96, 22)
        Me.ComboBoxSignal6.TabIndex = 24
        '
        'ComboBoxSignal5
        '
        Me.ComboBoxSignal5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSignal5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxSignal5.Location = New System.Drawing.Point(224, 168)
        Me.ComboBoxSignal5.Name = "ComboBoxSignal5"
        Me.ComboBoxSignal5.Size = New System.Drawing.Size(96, 22)
        Me.ComboBoxSignal5.TabIndex = 23
        '
        'ComboBoxSignal4
        '
        Me.ComboBoxSignal4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSignal4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxSignal4.Location = New System.Drawing.Point(224, 138)
        Me.ComboBoxSignal4.Name = "ComboBoxSignal4"
        Me.ComboBoxSignal4.Size = New System.Drawing.Size(96, 22)
        Me.ComboBoxSignal4.TabIndex = 22
        '
        'ComboBoxSignal3
        '
        Me.ComboBoxSignal3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSignal3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxSignal3.Location = New System.Drawing.Point(224, 108)
        Me.ComboBoxSignal3.Name = "ComboBoxSignal3"
        Me.ComboBoxSignal3.Size = New System.Drawing.Size(96, 22)
        Me.ComboBoxSignal3.TabIndex = 21
        '
        'ComboBoxSignal2
        '
        Me.ComboBoxSignal2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSignal2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxSignal2.Location = New System.Drawing.Point(224, 78)
        Me.ComboBoxSignal2.Name = "ComboBoxSignal2"
        Me.ComboBoxSignal2.Size = New System.Drawing.Size(96, 22)
        Me.ComboBoxSignal2.TabIndex = 20
        '
        'ComboBoxSignal1
        '
        Me.ComboBoxSignal1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSignal1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxSignal1.Location = New System.Drawing.Point(224, 48)
        Me.ComboBoxSignal1.Name = "ComboBoxSignal1"
        Me.ComboBoxSignal1.Size = New System.Drawing.Size(96, 22)
        Me.ComboBoxSignal1.TabIndex = 19
        '
        'ComboBoxBusyInput1
        '
        Me.ComboBoxBusyInput1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxBusyInput1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxBusyInput1.Location = New System.Drawing.Point(336, 48)
        Me.ComboBoxBusyInput1.Name = "ComboBoxBusyInput1"
        Me.ComboBoxBusyInput1.Size = New System.Drawing.Size(96, 22)
        Me.ComboBoxBusyInput1.TabIndex = 34
        '
        'ComboBoxBusyInput2
        '
        Me.ComboBoxBusyInput2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxBusyInput2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxBusyInput2.Location = New System.Drawing.Point(336, 78)
        Me.ComboBoxBusyInput2.Name = "ComboBoxBusyInput2"
        Me.ComboBoxBusyInput2.Size = New System.Drawing.Size(96, 22)
        Me.ComboBoxBusyInput2.TabIndex = 33
        '
        'ComboBoxBusyInput3
        '
        Me.ComboBoxBusyInput3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxBusyInput3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxBusyInput3.Location = New System.Drawing.Point(336, 108)
        Me.ComboBoxBusyInput3.Name = "ComboBoxBusyInput3"
        Me.ComboBoxBusyInput3.Size = New System.Drawing.Size(96, 22)
        Me.ComboBoxBusyInput3.TabIndex = 32
        '
        'ComboBoxBusyInput4
        '
        Me.ComboBoxBusyInput4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxBusyInput4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxBusyInput4.Location = New System.Drawing.Point(336, 138)
        Me.ComboBoxBusyInput4.Name = "ComboBoxBusyInput4"
        Me.ComboBoxBusyInput4.Size = New System.Drawing.Size(96, 22)
        Me.ComboBoxBusyInput4.TabIndex = 31
        '
        'ComboBoxBusyInput5
        '
        Me.ComboBoxBusyInput5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxBusyInput5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxBusyInput5.Location = New System.Drawing.Point(336, 168)
        Me.ComboBoxBusyInput5.Name = "ComboBoxBusyInput5"
        Me.ComboBoxBusyInput5.Size = New System.Drawing.Size(96, 22)
        Me.ComboBoxBusyInput5.TabIndex = 30
        '
        'ComboBoxBusyInput6
        '
        Me.ComboBoxBusyInput6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxBusyInput6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxBusyInput6.Location = New System.Drawing.Point(336, 198)
        Me.ComboBoxBusyInput6.Name = "ComboBoxBusyInput6"
        Me.ComboBoxBusyInput6.Size = New System.Drawing.Size(96, 22)
        Me.ComboBoxBusyInput6.TabIndex = 29
        '
        'ComboBoxBusyInput7
        '
        Me.ComboBoxBusyInput7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxBusyInput7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxBusyInput7.Location = New System.Drawing.Point(336, 228)
        Me.ComboBoxBusyInput7.Name = "ComboBoxBusyInput7"
        Me.ComboBoxBusyInput7.Size = New System.Drawing.Size(96, 22)
        Me.ComboBoxBusyInput7.TabIndex = 28
        '
        'ComboBoxBusyInput8
        '
        Me.ComboBoxBusyInput8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxBusyInput8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxBusyInput8.Location = New System.Drawing.Point(336, 258)
        Me.ComboBoxBusyInput8.Name = "ComboBoxBusyInput8"
        Me.ComboBoxBusyInput8.Size = New System.Drawing.Size(96, 22)
        Me.ComboBoxBusyInput8.TabIndex = 27
        '
        'ButtonClose
        '
        Me.ButtonClose.BackColor = System.Drawing.Color.Transparent
        Me.ButtonClose.BackgroundImage = CType(resources.GetObject("ButtonClose.BackgroundImage"), System.Drawing.Image)
        Me.ButtonClose.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonClose.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonClose.ForeColor = System.Drawing.Color.White
        Me.ButtonClose.Location = New System.Drawing.Point(352, 304)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(77, 20)
        Me.ButtonClose.TabIndex = 55
        Me.ButtonClose.Text = "CLOSE"
        '
        'PictureBoxTrigger
        '
        Me.PictureBoxTrigger.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxTrigger.BackgroundImage = CType(resources.GetObject("PictureBoxTrigger.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxTrigger.Location = New System.Drawing.Point(114, 26)
        Me.PictureBoxTrigger.Name = "PictureBoxTrigger"
        Me.PictureBoxTrigger.Size = New System.Drawing.Size(10, 9)
        Me.PictureBoxTrigger.TabIndex = 56
        Me.PictureBoxTrigger.TabStop = False
        '
        'PictureBoxSignal
        '
        Me.PictureBoxSignal.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxSignal.BackgroundImage = CType(resources.GetObject("PictureBoxSignal.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxSignal.Location = New System.Drawing.Point(226, 26)
        Me.PictureBoxSignal.Name = "PictureBoxSignal"
        Me.PictureBoxSignal.Size = New System.Drawing.Size(10, 9)
        Me.PictureBoxSignal.TabIndex = 57
        Me.PictureBoxSignal.TabStop = False
        '
        'PictureBoxBusyInput
        '
        Me.PictureBoxBusyInput.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxBusyInput.BackgroundImage = CType(resources.GetObject("PictureBoxBusyInput.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxBusyInput.Location = New System.Drawing.Point(338, 26)
        Me.PictureBoxBusyInput.Name = "PictureBoxBusyInput"
        Me.PictureBoxBusyInput.Size = New System.Drawing.Size(10, 9)
        Me.PictureBoxBusyInput.TabIndex = 58
        Me.PictureBoxBusyInput.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.Controls.Add(Me.LabelCh7)
        Me.Panel1.Controls.Add(Me.LabelCh8)
        Me.Panel1.Controls.Add(Me.LabelCh1)
        Me.Panel1.Controls.Add(Me.LabelCh2)
        Me.Panel1.Controls.Add(Me.LabelCh3)
        Me.Panel1.Controls.Add(Me.LabelCh4)
        Me.Panel1.Controls.Add(Me.LabelCh5)
        Me.Panel1.Controls.Add(Me.LabelCh6)
        Me.Panel1.Location = New System.Drawing.Point(24, 24)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(70, 272)
        Me.Panel1.TabIndex = 59
        '
        'FormTrigger
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.AutoScroll = True
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(464, 350)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PictureBoxBusyInput)
        Me.Controls.Add(Me.PictureBoxSignal)
        Me.Controls.Add(Me.PictureBoxTrigger)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.ComboBoxBusyInput1)
        Me.Controls.Add(Me.ComboBoxBusyInput2)
        Me.Controls.Add(Me.ComboBoxBusyInput3)
        Me.Controls.Add(Me.ComboBoxBusyInput4)
        Me.Controls.Add(Me.ComboBoxBusyInput5)
        Me.Controls.Add(Me.ComboBoxBusyInput6)
        Me.Controls.Add(Me.ComboBoxBusyInput7)
        Me.Controls.Add(Me.ComboBoxBusyInput8)
        Me.Controls.Add(Me.ComboBoxSignal8)
        Me.Controls.Add(Me.ComboBoxSignal7)
        Me.Controls.Add(Me.ComboBoxSignal6)
        Me.Controls.Add(Me.ComboBoxSignal5)
        Me.Controls.Add(Me.ComboBoxSignal4)
        Me.Controls.Add(Me.ComboBoxSignal3)
        Me.Controls.Add(Me.ComboBoxSignal2)
        Me.Controls.Add(Me.ComboBoxSignal1)
        Me.Controls.Add(Me.ComboBoxTrigger8)
        Me.Controls.Add(Me.ComboBoxTrigger7)
        Me.Controls.Add(Me.ComboBoxTrigger6)
        Me.Controls.Add(Me.ComboBoxTrigger5)
        Me.Controls.Add(Me.ComboBoxTrigger4)
        Me.Controls.Add(Me.ComboBoxTrigger3)
        Me.Controls.Add(Me.ComboBoxTrigger2)
        Me.Controls.Add(Me.ComboBoxTrigger1)
        Me.Controls.Add(Me.LabelBusyInput)
        Me.Controls.Add(Me.LabelSignal)
        Me.Controls.Add(Me.LabelTrigger)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormTrigger"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Input Trigger"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
