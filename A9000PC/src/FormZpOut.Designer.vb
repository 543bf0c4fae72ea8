<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormZpOut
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormZpOut))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.PictureBoxInZone84 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInZone83 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInZone82 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInZone81 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInZone74 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInZone73 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInZone72 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInZone71 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInZone64 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInZone63 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInZone62 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInZone61 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInZone54 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInZone53 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInZone52 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInZone51 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInZone44 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInZone43 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInZone42 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInZone41 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInZone34 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInZone33 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInZone32 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInZone31 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInZone24 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInZone23 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInZone22 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInZone21 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInZone14 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInZone13 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInZone12 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInZone11 = New System.Windows.Forms.PictureBox
        Me.LabelInputCh8 = New System.Windows.Forms.Label
        Me.LabelInputCh7 = New System.Windows.Forms.Label
        Me.LabelInputCh6 = New System.Windows.Forms.Label
        Me.LabelInputCh5 = New System.Windows.Forms.Label
        Me.LabelInputCh4 = New System.Windows.Forms.Label
        Me.LabelInputCh3 = New System.Windows.Forms.Label
        Me.LabelInputCh2 = New System.Windows.Forms.Label
        Me.LabelInputCh1 = New System.Windows.Forms.Label
        Me.LabelZone4 = New System.Windows.Forms.Label
        Me.LabelZone3 = New System.Windows.Forms.Label
        Me.LabelZone2 = New System.Windows.Forms.Label
        Me.LabelZone1 = New System.Windows.Forms.Label
        Me.LabelInput = New System.Windows.Forms.Label
        Me.LabelZone = New System.Windows.Forms.Label
        Me.ButtonClose = New System.Windows.Forms.Button
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.Controls.Add(Me.PictureBoxInZone84)
        Me.Panel1.Controls.Add(Me.PictureBoxInZone83)
        Me.Panel1.Controls.Add(Me.PictureBoxInZone82)
        Me.Panel1.Controls.Add(Me.PictureBoxInZone81)
        Me.Panel1.Controls.Add(Me.PictureBoxInZone74)
        Me.Panel1.Controls.Add(Me.PictureBoxInZone73)
        Me.Panel1.Controls.Add(Me.PictureBoxInZone72)
        Me.Panel1.Controls.Add(Me.PictureBoxInZone71)
        Me.Panel1.Controls.Add(Me.PictureBoxInZone64)
        Me.Panel1.Controls.Add(Me.PictureBoxInZone63)
        Me.Panel1.Controls.Add(Me.PictureBoxInZone62)
        Me.Panel1.Controls.Add(Me.PictureBoxInZone61)
        Me.Panel1.Controls.Add(Me.PictureBoxInZone54)
        Me.Panel1.Controls.Add(Me.PictureBoxInZone53)
        Me.Panel1.Controls.Add(Me.PictureBoxInZone52)
        Me.Panel1.Controls.Add(Me.PictureBoxInZone51)
        Me.Panel1.Controls.Add(Me.PictureBoxInZone44)
        Me.Panel1.Controls.Add(Me.PictureBoxInZone43)
        Me.Panel1.Controls.Add(Me.PictureBoxInZone42)
        Me.Panel1.Controls.Add(Me.PictureBoxInZone41)
        Me.Panel1.Controls.Add(Me.PictureBoxInZone34)
        Me.Panel1.Controls.Add(Me.PictureBoxInZone33)
        Me.Panel1.Controls.Add(Me.PictureBoxInZone32)
        Me.Panel1.Controls.Add(Me.PictureBoxInZone31)
        Me.Panel1.Controls.Add(Me.PictureBoxInZone24)
        Me.Panel1.Controls.Add(Me.PictureBoxInZone23)
        Me.Panel1.Controls.Add(Me.PictureBoxInZone22)
        Me.Panel1.Controls.Add(Me.PictureBoxInZone21)
        Me.Panel1.Controls.Add(Me.PictureBoxInZone14)
        Me.Panel1.Controls.Add(Me.PictureBoxInZone13)
        Me.Panel1.Controls.Add(Me.PictureBoxInZone12)
        Me.Panel1.Controls.Add(Me.PictureBoxInZone11)
        Me.Panel1.Controls.Add(Me.LabelInputCh8)
        Me.Panel1.Controls.Add(Me.LabelInputCh7)
        Me.Panel1.Controls.Add(Me.LabelInputCh6)
        Me.Panel1.Controls.Add(Me.LabelInputCh5)
        Me.Panel1.Controls.Add(Me.LabelInputCh4)
        Me.Panel1.Controls.Add(Me.LabelInputCh3)
        Me.Panel1.Controls.Add(Me.LabelInputCh2)
        Me.Panel1.Controls.Add(Me.LabelInputCh1)
        Me.Panel1.Controls.Add(Me.LabelZone4)
        Me.Panel1.Controls.Add(Me.LabelZone3)
        Me.Panel1.Controls.Add(Me.LabelZone2)
        Me.Panel1.Controls.Add(Me.LabelZone1)
        Me.Panel1.Controls.Add(Me.LabelInput)
        Me.Panel1.Controls.Add(Me.LabelZone)
        Me.Panel1.Location = New System.Drawing.Point(24, 16)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(416, 320)
        Me.Panel1.TabIndex = 7
        '
        'PictureBoxInZone84
        '
        Me.PictureBoxInZone84.BackColor = System.Drawing.Color.White
        Me.PictureBoxInZone84.Location = New System.Drawing.Point(336, 282)
        Me.PictureBoxInZone84.Name = "PictureBoxInZone84"
        Me.PictureBoxInZone84.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInZone84.TabIndex = 160
        Me.PictureBoxInZone84.TabStop = False
        Me.PictureBoxInZone84.Visible = False
        '
        'PictureBoxInZone83
        '
        Me.PictureBoxInZone83.BackColor = System.Drawing.Color.White
        Me.PictureBoxInZone83.Location = New System.Drawing.Point(266, 282)
        Me.PictureBoxInZone83.Name = "PictureBoxInZone83"
        Me.PictureBoxInZone83.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInZone83.TabIndex = 159
        Me.PictureBoxInZone83.TabStop = False
        Me.PictureBoxInZone83.Visible = False
        '
        'PictureBoxInZone82
        '
        Me.PictureBoxInZone82.BackColor = System.Drawing.Color.White
        Me.PictureBoxInZone82.Location = New System.Drawing.Point(196, 282)
        Me.PictureBoxInZone82.Name = "PictureBoxInZone82"
        Me.PictureBoxInZone82.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInZone82.TabIndex = 158
        Me.PictureBoxInZone82.TabStop = False
        Me.PictureBoxInZone82.Visible = False
        '
        'PictureBoxInZone81
        '
        Me.PictureBoxInZone81.BackColor = System.Drawing.Color.White
        Me.PictureBoxInZone81.Location = New System.Drawing.Point(126, 282)
        Me.PictureBoxInZone81.Name = "PictureBoxInZone81"
        Me.PictureBoxInZone81.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInZone81.TabIndex = 157
        Me.PictureBoxInZone81.TabStop = False
        Me.PictureBoxInZone81.Visible = False
        '
        'PictureBoxInZone74
        '
        Me.PictureBoxInZone74.BackColor = System.Drawing.Color.White
        Me.PictureBoxInZone74.Location = New System.Drawing.Point(336, 250)
        Me.PictureBoxInZone74.Name = "PictureBoxInZone74"
        Me.PictureBoxInZone74.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInZone74.TabIndex = 152
        Me.PictureBoxInZone74.TabStop = False
        '
        'PictureBoxInZone73
        '
        Me.PictureBoxInZone73.BackColor = System.Drawing.Color.White
        Me.PictureBoxInZone73.Location = New System.Drawing.Point(266, 250)
        Me.PictureBoxInZone73.Name = "PictureBoxInZone73"
        Me.PictureBoxInZone73.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInZone73.TabIndex = 151
        Me.PictureBoxInZone73.TabStop = False
        '
        'PictureBoxInZone72
        '
        Me.PictureBoxInZone72.BackColor = System.Drawing.Color.White
        Me.PictureBoxInZone72.Location = New System.Drawing.Point(196, 250)
        Me.PictureBoxInZone72.Name = "PictureBoxInZone72"
        Me.PictureBoxInZone72.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInZone72.TabIndex = 150
        Me.PictureBoxInZone72.TabStop = False
        '
        'PictureBoxInZone71
        '
        Me.PictureBoxInZone71.BackColor = System.Drawing.Color.White
        Me.PictureBoxInZone71.Location = New System.Drawing.Point(126, 250)
        Me.PictureBoxInZone71.Name = "PictureBoxInZone71"
        Me.PictureBoxInZone71.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInZone71.TabIndex = 149
        Me.PictureBoxInZone71.TabStop = False
        '
        'PictureBoxInZone64
        '
        Me.PictureBoxInZone64.BackColor = System.Drawing.Color.White
        Me.PictureBoxInZone64.Location = New System.Drawing.Point(336, 218)
        Me.PictureBoxInZone64.Name = "PictureBoxInZone64"
        Me.PictureBoxInZone64.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInZone64.TabIndex = 144
        Me.PictureBoxInZone64.TabStop = False
        '
        'PictureBoxInZone63
        '
        Me.PictureBoxInZone63.BackColor = System.Drawing.Color.White
        Me.PictureBoxInZone63.Location = New System.Drawing.Point(266, 218)
        Me.PictureBoxInZone63.Name = "PictureBoxInZone63"
        Me.PictureBoxInZone63.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInZone63.TabIndex = 143
        Me.PictureBoxInZone63.TabStop = False
        '
        'PictureBoxInZone62
        '
        Me.PictureBoxInZone62.BackColor = System.Drawing.Color.White
        Me.PictureBoxInZone62.Location = New System.Drawing.Point(196, 218)
        Me.PictureBoxInZone62.Name = "PictureBoxInZone62"
        Me.PictureBoxInZone62.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInZone62.TabIndex = 142
        Me.PictureBoxInZone62.TabStop = False
        '
        'PictureBoxInZone61
        '
        Me.PictureBoxInZone61.BackColor = System.Drawing.Color.White
        Me.PictureBoxInZone61.Location = New System.Drawing.Point(126, 218)
        Me.PictureBoxInZone61.Name = "PictureBoxInZone61"
        Me.PictureBoxInZone61.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInZone61.TabIndex = 141
        Me.PictureBoxInZone61.TabStop = False
        '
        'PictureBoxInZone54
        '
        Me.PictureBoxInZone54.BackColor = System.Drawing.Color.White
        Me.PictureBoxInZone54.Location = New System.Drawing.Point(336, 186)
        Me.PictureBoxInZone54.Name = "PictureBoxInZone54"
        Me.PictureBoxInZone54.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInZone54.TabIndex = 136
        Me.PictureBoxInZone54.TabStop = False
        '
        'PictureBoxInZone53
        '
        Me.PictureBoxInZone53.BackColor = System.Drawing.Color.White
        Me.PictureBoxInZone53.Location = New System.Drawing.Point(266, 186)
        Me.PictureBoxInZone53.Name = "PictureBoxInZone53"
        Me.PictureBoxInZone53.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInZone53.TabIndex = 135
        Me.PictureBoxInZone53.TabStop = False
        '
        'PictureBoxInZone52
        '
        Me.PictureBoxInZone52.BackColor = System.Drawing.Color.White
        Me.PictureBoxInZone52.Location = New System.Drawing.Point(196, 186)
        Me.PictureBoxInZone52.Name = "PictureBoxInZone52"
        Me.PictureBoxInZone52.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInZone52.TabIndex = 134
        Me.PictureBoxInZone52.TabStop = False
        '
        'PictureBoxInZone51
        '
        Me.PictureBoxInZone51.BackColor = System.Drawing.Color.White
        Me.PictureBoxInZone51.Location = New System.Drawing.Point(126, 186)
        Me.PictureBoxInZone51.Name = "PictureBoxInZone51"
        Me.PictureBoxInZone51.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInZone51.TabIndex = 133
        Me.PictureBoxInZone51.TabStop = False
        '
        'PictureBoxInZone44
        '
        Me.PictureBoxInZone44.BackColor = System.Drawing.Color.White
        Me.PictureBoxInZone44.Location = New System.Drawing.Point(336, 154)
        Me.PictureBoxInZone44.Name = "PictureBoxInZone44"
        Me.PictureBoxInZone44.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInZone44.TabIndex = 128
        Me.PictureBoxInZone44.TabStop = False
        '
        'PictureBoxInZone43
        '
        Me.PictureBoxInZone43.BackColor = System.Drawing.Color.White
        Me.PictureBoxInZone43.Location = New System.Drawing.Point(266, 154)
        Me.PictureBoxInZone43.Name = "PictureBoxInZone43"
        Me.PictureBoxInZone43.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInZone43.TabIndex = 127
        Me.PictureBoxInZone43.TabStop = False
        '
        'PictureBoxInZone42
        '
        Me.PictureBoxInZone42.BackColor = System.Drawing.Color.White
        Me.PictureBoxInZone42.Location = New System.Drawing.Point(196, 154)
        Me.PictureBoxInZone42.Name = "PictureBoxInZone42"
        Me.PictureBoxInZone42.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInZone42.TabIndex = 126
        Me.PictureBoxInZone42.TabStop = False
        '
        'PictureBoxInZone41
        '
        Me.PictureBoxInZone41.BackColor = System.Drawing.Color.White
        Me.PictureBoxInZone41.Location = New System.Drawing.Point(126, 154)
        Me.PictureBoxInZone41.Name = "PictureBoxInZone41"
        Me.PictureBoxInZone41.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInZone41.TabIndex = 125
        Me.PictureBoxInZone41.TabStop = False
        '
        'PictureBoxInZone34
        '
        Me.PictureBoxInZone34.BackColor = System.Drawing.Color.White
        Me.PictureBoxInZone34.Location = New System.Drawing.Point(336, 122)
        Me.PictureBoxInZone34.Name = "PictureBoxInZone34"
        Me.PictureBoxInZone34.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInZone34.TabIndex = 120
        Me.PictureBoxInZone34.TabStop = False
        '
        'PictureBoxInZone33
        '
        Me.PictureBoxInZone33.BackColor = System.Drawing.Color.White
        Me.PictureBoxInZone33.Location = New System.Drawing.Point(266, 122)
        Me.PictureBoxInZone33.Name = "PictureBoxInZone33"
        Me.PictureBoxInZone33.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInZone33.TabIndex = 119
        Me.PictureBoxInZone33.TabStop = False
        '
        'PictureBoxInZone32
        '
        Me.PictureBoxInZone32.BackColor = System.Drawing.Color.White
        Me.PictureBoxInZone32.Location = New System.Drawing.Point(196, 122)
        Me.PictureBoxInZone32.Name = "PictureBoxInZone32"
        Me.PictureBoxInZone32.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInZone32.TabIndex = 118
        Me.PictureBoxInZone32.TabStop = False
        '
        'PictureBoxInZone31
        '
        Me.PictureBoxInZone31.BackColor = System.Drawing.Color.White
        Me.PictureBoxInZone31.Location = New System.Drawing.Point(126, 122)
        Me.PictureBoxInZone31.Name = "PictureBoxInZone31"
        Me.PictureBoxInZone31.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInZone31.TabIndex = 117
        Me.PictureBoxInZone31.TabStop = False
        '
        'PictureBoxInZone24
        '
        Me.PictureBoxInZone24.BackColor = System.Drawing.Color.White
        Me.PictureBoxInZone24.Location = New System.Drawing.Point(336, 90)
        Me.PictureBoxInZone24.Name = "PictureBoxInZone24"
        Me.PictureBoxInZone24.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInZone24.TabIndex = 112
        Me.PictureBoxInZone24.TabStop = False
        '
        'PictureBoxInZone23
        '
        Me.PictureBoxInZone23.BackColor = System.Drawing.Color.White
        Me.PictureBoxInZone23.Location = New System.Drawing.Point(266, 90)
        Me.PictureBoxInZone23.Name = "PictureBoxInZone23"
        Me.PictureBoxInZone23.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInZone23.TabIndex = 111
        Me.PictureBoxInZone23.TabStop = False
        '
        'PictureBoxInZone22
        '
        Me.PictureBoxInZone22.BackColor = System.Drawing.Color.White
        Me.PictureBoxInZone22.Location = New System.Drawing.Point(196, 90)
        Me.PictureBoxInZone22.Name = "PictureBoxInZone22"
        Me.PictureBoxInZone22.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInZone22.TabIndex = 110
        Me.PictureBoxInZone22.TabStop = False
        '
        'PictureBoxInZone21
        '
        Me.PictureBoxInZone21.BackColor = System.Drawing.Color.White
        Me.PictureBoxInZone21.Location = New System.Drawing.Point(126, 90)
        Me.PictureBoxInZone21.Name = "PictureBoxInZone21"
        Me.PictureBoxInZone21.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInZone21.TabIndex = 109
        Me.PictureBoxInZone21.TabStop = False
        '
        'PictureBoxInZone14
        '
        Me.PictureBoxInZone14.BackColor = System.Drawing.Color.White
        Me.PictureBoxInZone14.Location = New System.Drawing.Point(336, 58)
        Me.PictureBoxInZone14.Name = "PictureBoxInZone14"
        Me.PictureBoxInZone14.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInZone14.TabIndex = 104
        Me.PictureBoxInZone14.TabStop = False
        '
        'PictureBoxInZone13
        '
        Me.PictureBoxInZone13.BackColor = System.Drawing.Color.White
        Me.PictureBoxInZone13.Location = New System.Drawing.Point(266, 58)
        Me.PictureBoxInZone13.Name = "PictureBoxInZone13"
        Me.PictureBoxInZone13.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInZone13.TabIndex = 103
        Me.PictureBoxInZone13.TabStop = False
        '
        'PictureBoxInZone12
        '
        Me.PictureBoxInZone12.BackColor = System.Drawing.Color.White
        Me.PictureBoxInZone12.Location = New System.Drawing.Point(196, 58)
        Me.PictureBoxInZone12.Name = "PictureBoxInZone12"
        Me.PictureBoxInZone12.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInZone12.TabIndex = 102
        Me.PictureBoxInZone12.TabStop = False
        '
        'PictureBoxInZone11
        '
        Me.PictureBoxInZone11.BackColor = System.Drawing.Color.White
        Me.PictureBoxInZone11.Location = New System.Drawing.Point(126, 58)
        Me.PictureBoxInZone11.Name = "PictureBoxInZone11"
        Me.PictureBoxInZone11.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInZone11.TabIndex = 101
        Me.PictureBoxInZone11.TabStop = False
        '
        'LabelInputCh8
        '
        Me.LabelInputCh8.BackColor = System.Drawing.Color.Transparent
        Me.LabelInputCh8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelInputCh8.ForeColor = System.Drawing.Color.White
        Me.LabelInputCh8.Location = New System.Drawing.Point(64, 280)
        Me.LabelInputCh8.Name = "LabelInputCh8"
        Me.LabelInputCh8.Size = New System.Drawing.Size(50, 14)
        Me.LabelInputCh8.TabIndex = 34
        Me.LabelInputCh8.Text = "Ch.1"
        Me.LabelInputCh8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelInputCh7
        '
        Me.LabelInputCh7.BackColor = System.Drawing.Color.Transparent
        Me.LabelInputCh7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelInputCh7.ForeColor = System.Drawing.Color.White
        Me.LabelInputCh7.Location = New System.Drawing.Point(64, 248)
        Me.LabelInputCh7.Name = "LabelInputCh7"
        Me.LabelInputCh7.Size = New System.Drawing.Size(50, 14)
        Me.LabelInputCh7.TabIndex = 33
        Me.LabelInputCh7.Text = "Ch.1"
        Me.LabelInputCh7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelInputCh6
        '
        Me.LabelInputCh6.BackColor = System.Drawing.Color.Transparent
        Me.LabelInputCh6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelInputCh6.ForeColor = System.Drawing.Color.White
        Me.LabelInputCh6.Location = New System.Drawing.Point(64, 216)
        Me.LabelInputCh6.Name = "LabelInputCh6"
        Me.LabelInputCh6.Size = New System.Drawing.Size(50, 14)
        Me.LabelInputCh6.TabIndex = 32
        Me.LabelInputCh6.Text = "Ch.1"
        Me.LabelInputCh6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelInputCh5
        '
        Me.LabelInputCh5.BackColor = System.Drawing.Color.Transparent
        Me.LabelInputCh5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelInputCh5.ForeColor = System.Drawing.Color.White
        Me.LabelInputCh5.Location = New System.Drawing.Point(64, 184)
        Me.LabelInputCh5.Name = "LabelInputCh5"
        Me.LabelInputCh5.Size = New System.Drawing.Size(50, 14)
        Me.LabelInputCh5.TabIndex = 31
        Me.LabelInputCh5.Text = "Ch.1"
        Me.LabelInputCh5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelInputCh4
        '
        Me.LabelInputCh4.BackColor = System.Drawing.Color.Transparent
        Me.LabelInputCh4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelInputCh4.ForeColor = System.Drawing.Color.White
        Me.LabelInputCh4.Location = New System.Drawing.Point(64, 152)
        Me.LabelInputCh4.Name = "LabelInputCh4"
        Me.LabelInputCh4.Size = New System.Drawing.Size(50, 14)
        Me.LabelInputCh4.TabIndex = 30
        Me.LabelInputCh4.Text = "Ch.1"
        Me.LabelInputCh4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelInputCh3
        '
        Me.LabelInputCh3.BackColor = System.Drawing.Color.Transparent
        Me.LabelInputCh3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelInputCh3.ForeColor = System.Drawing.Color.White
        Me.LabelInputCh3.Location = New System.Drawing.Point(64, 120)
        Me.LabelInputCh3.Name = "LabelInputCh3"
        Me.LabelInputCh3.Size = New System.Drawing.Size(50, 14)
        Me.LabelInputCh3.TabIndex = 29
        Me.LabelInputCh3.Text = "Ch.1"
        Me.LabelInputCh3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelInputCh2
        '
        Me.LabelInputCh2.BackColor = System.Drawing.Color.Transparent
        Me.LabelInputCh2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelInputCh2.ForeColor = System.Drawing.Color.White
        Me.LabelInputCh2.Location = New System.Drawing.Point(64, 88)
        Me.LabelInputCh2.Name = "LabelInputCh2"
        Me.LabelInputCh2.Size = New System.Drawing.Size(50, 14)
        Me.LabelInputCh2.TabIndex = 28
        Me.LabelInputCh2.Text = "Ch.1"
        Me.LabelInputCh2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelInputCh1
        '
        Me.LabelInputCh1.BackColor = System.Drawing.Color.Transparent
        Me.LabelInputCh1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelInputCh1.ForeColor = System.Drawing.Color.White
        Me.LabelInputCh1.Location = New System.Drawing.Point(64, 56)
        Me.LabelInputCh1.Name = "LabelInputCh1"
        Me.LabelInputCh1.Size = New System.Drawing.Size(50, 14)
        Me.LabelInputCh1.TabIndex = 27
        Me.LabelInputCh1.Text = "Ch.1"
        Me.LabelInputCh1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelZone4
        '
        Me.LabelZone4.BackColor = System.Drawing.Color.Transparent
        Me.LabelZone4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelZone4.ForeColor = System.Drawing.Color.White
        Me.LabelZone4.Location = New System.Drawing.Point(330, 28)
        Me.LabelZone4.Name = "LabelZone4"
        Me.LabelZone4.Size = New System.Drawing.Size(24, 14)
        Me.LabelZone4.TabIndex = 5
        Me.LabelZone4.Text = "4"
        Me.LabelZone4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelZone3
        '
        Me.LabelZone3.BackColor = System.Drawing.Color.Transparent
        Me.LabelZone3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelZone3.ForeColor = System.Drawing.Color.White
        Me.LabelZone3.Location = New System.Drawing.Point(260, 28)
        Me.LabelZone3.Name = "LabelZone3"
        Me.LabelZone3.Size = New System.Drawing.Size(24, 14)
        Me.LabelZone3.TabIndex = 4
        Me.LabelZone3.Text = "3"
        Me.LabelZone3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelZone2
        '
        Me.LabelZone2.BackColor = System.Drawing.Color.Transparent
        Me.LabelZone2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelZone2.ForeColor = System.Drawing.Color.White
        Me.LabelZone2.Location = New System.Drawing.Point(190, 28)
        Me.LabelZone2.Name = "LabelZone2"
        Me.LabelZone2.Size = New System.Drawing.Size(24, 14)
        Me.LabelZone2.TabIndex = 3
        Me.LabelZone2.Text = "2"
        Me.LabelZone2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelZone1
        '
        Me.LabelZone1.BackColor = System.Drawing.Color.Transparent
        Me.LabelZone1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelZone1.ForeColor = System.Drawing.Color.White
        Me.LabelZone1.Location = New System.Drawing.Point(120, 28)
        Me.LabelZone1.Name = "LabelZone1"
        Me.LabelZone1.Size = New System.Drawing.Size(24, 14)
        Me.LabelZone1.TabIndex = 2
        Me.LabelZone1.Text = "1"
        Me.LabelZone1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelInput
        '
        Me.LabelInput.BackColor = System.Drawing.Color.Transparent
        Me.LabelInput.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelInput.ForeColor = System.Drawing.Color.White
        Me.LabelInput.Location = New System.Drawing.Point(58, 32)
        Me.LabelInput.Name = "LabelInput"
        Me.LabelInput.Size = New System.Drawing.Size(50, 16)
        Me.LabelInput.TabIndex = 1
        Me.LabelInput.Text = "INPUT"
        Me.LabelInput.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelZone
        '
        Me.LabelZone.BackColor = System.Drawing.Color.Transparent
        Me.LabelZone.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelZone.ForeColor = System.Drawing.Color.White
        Me.LabelZone.Location = New System.Drawing.Point(132, 0)
        Me.LabelZone.Name = "LabelZone"
        Me.LabelZone.Size = New System.Drawing.Size(88, 24)
        Me.LabelZone.TabIndex = 0
        Me.LabelZone.Text = "ZONE"
        Me.LabelZone.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonClose
        '
        Me.ButtonClose.BackColor = System.Drawing.Color.Transparent
        Me.ButtonClose.BackgroundImage = CType(resources.GetObject("ButtonClose.BackgroundImage"), System.Drawing.Image)
        Me.ButtonClose.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonClose.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonClose.ForeColor = System.Drawing.Color.White
        Me.ButtonClose.Location = New System.Drawing.Point(352, 360)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(77, 20)
        Me.ButtonClose.TabIndex = 57
        Me.ButtonClose.Text = "CLOSE"
        '
        'FormZpOut
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.AutoScroll = True
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(466, 400)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormZpOut"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "ZP Out"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LabelInputCh8 As System.Windows.Forms.Label
    Friend WithEvents LabelInputCh7 As System.Windows.Forms.Label
    Friend WithEvents LabelInputCh6 As System.Windows.Forms.Label
    Friend WithEvents LabelInputCh5 As System.Windows.Forms.Label
    Friend WithEvents LabelInputCh4 As System.Windows.Forms.Label
    Friend WithEvents LabelInputCh3 As System.Windows.Forms.Label
    Friend WithEvents LabelInputCh2 As System.Windows.Forms.Label
    Friend WithEvents LabelInputCh1 As System.Windows.Forms.Label
    Friend WithEvents LabelInput As System.Windows.Forms.Label
    Friend WithEvents LabelZone4 As System.Windows.Forms.Label
    Friend WithEvents LabelZone3 As System.Windows.Forms.Label
    Friend WithEvents LabelZone2 As System.Windows.Forms.Label
    Friend WithEvents LabelZone1 As System.Windows.Forms.Label
    Friend WithEvents LabelZone As System.Windows.Forms.Label
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
    Friend WithEvents PictureBoxInZone84 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxInZone83 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxInZone82 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxInZone81 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxInZone74 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxInZone73 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxInZone72 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxInZone71 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxInZone64 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxInZone63 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxInZone62 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxInZone61 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxInZone54 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxInZone53 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxInZone52 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxInZone51 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxInZone44 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxInZone43 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxInZone42 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxInZone41 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxInZone34 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxInZone33 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxInZone32 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxInZone31 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxInZone24 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxInZone23 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxInZone22 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxInZone21 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxInZone14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxInZone13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxInZone12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxInZone11 As System.Windows.Forms.PictureBox
End Class
