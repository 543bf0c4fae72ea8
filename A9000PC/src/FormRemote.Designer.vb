Partial Class FormRemote
    Inherits System.Windows.Forms.Form

    'フォームは、コンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナでの操作を使用して変更できます。  
    'コード エディタを使って変更しないでください。
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents LabelCh1 As System.Windows.Forms.Label
    Friend WithEvents PanelCh1 As System.Windows.Forms.Panel
    Friend WithEvents LabelCh2 As System.Windows.Forms.Label
    Friend WithEvents PanelCh2 As System.Windows.Forms.Panel
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
    Friend WithEvents PanelCh1CIn As System.Windows.Forms.Panel
    Friend WithEvents PanelCh2CIn As System.Windows.Forms.Panel
    Friend WithEvents ComboBoxValidFor1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxType1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxValidFor2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxType2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxVolume1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxVolume2 As System.Windows.Forms.ComboBox
    Friend WithEvents PanelZmIn16 As System.Windows.Forms.Panel
    Friend WithEvents PanelZmIn15 As System.Windows.Forms.Panel
    Friend WithEvents PanelZmIn14 As System.Windows.Forms.Panel
    Friend WithEvents PanelZmIn13 As System.Windows.Forms.Panel
    Friend WithEvents PanelZmIn12 As System.Windows.Forms.Panel
    Friend WithEvents PanelZmIn11 As System.Windows.Forms.Panel
    Friend WithEvents PanelZmIn26 As System.Windows.Forms.Panel
    Friend WithEvents PanelZmIn25 As System.Windows.Forms.Panel
    Friend WithEvents PanelZmIn24 As System.Windows.Forms.Panel
    Friend WithEvents PanelZmIn23 As System.Windows.Forms.Panel
    Friend WithEvents PanelZmIn22 As System.Windows.Forms.Panel
    Friend WithEvents PanelZmIn21 As System.Windows.Forms.Panel
    Friend WithEvents ComboBoxZmInUse16 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxZmInUse15 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxZmInUse14 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxZmInUse13 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxZmInUse12 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxZmInChBank11 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxZmInUse11 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxZmInStep16 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxZmInChBank16 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelZmIn16 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxZmInStep15 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxZmInChBank15 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelZmIn15 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxZmInStep14 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxZmInChBank14 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelZmIn14 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxZmInStep13 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxZmInChBank13 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelZmIn13 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxZmInStep12 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxZmInChBank12 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelZmIn12 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxZmInStep11 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelZmIn11 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxZmInStep26 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxZmInChBank26 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxZmInUse26 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelZmIn26 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxZmInStep25 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxZmInChBank25 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxZmInUse25 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelZmIn25 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxZmInStep24 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxZmInChBank24 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxZmInUse24 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelZmIn24 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxZmInStep23 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxZmInChBank23 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxZmInUse23 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelZmIn23 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxZmInStep22 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxZmInChBank22 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxZmInUse22 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelZmIn22 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxZmInStep21 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxZmInChBank21 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxZmInUse21 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelZmIn21 As System.Windows.Forms.Label
    Friend WithEvents LabelType1 As System.Windows.Forms.Label
    Friend WithEvents LabelType2 As System.Windows.Forms.Label
    Friend WithEvents LabelVolume1 As System.Windows.Forms.Label
    Friend WithEvents LabelValidFor1 As System.Windows.Forms.Label
    Friend WithEvents LabelValidFor2 As System.Windows.Forms.Label
    Friend WithEvents LabelVolume2 As System.Windows.Forms.Label
    Friend WithEvents PictureBoxType1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxType2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxVolume1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxValidFor1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxVolume2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxValidFor2 As System.Windows.Forms.PictureBox
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormRemote))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.LabelCh1 = New System.Windows.Forms.Label()
        Me.PanelCh1 = New System.Windows.Forms.Panel()
        Me.PictureBoxValidFor1 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxVolume1 = New System.Windows.Forms.PictureBox()
        Me.LabelValidFor1 = New System.Windows.Forms.Label()
        Me.LabelVolume1 = New System.Windows.Forms.Label()
        Me.PanelCh1CIn = New System.Windows.Forms.Panel()
        Me.PanelZmIn16 = New System.Windows.Forms.Panel()
        Me.ComboBoxZmInStep16 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxZmInChBank16 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxZmInUse16 = New System.Windows.Forms.ComboBox()
        Me.LabelZmIn16 = New System.Windows.Forms.Label()
        Me.PanelZmIn15 = New System.Windows.Forms.Panel()
        Me.ComboBoxZmInStep15 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxZmInChBank15 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxZmInUse15 = New System.Windows.Forms.ComboBox()
        Me.LabelZmIn15 = New System.Windows.Forms.Label()
        Me.PanelZmIn14 = New System.Windows.Forms.Panel()
        Me.ComboBoxZmInStep14 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxZmInChBank14 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxZmInUse14 = New System.Windows.Forms.ComboBox()
        Me.LabelZmIn14 = New System.Windows.Forms.Label()
        Me.PanelZmIn13 = New System.Windows.Forms.Panel()
        Me.ComboBoxZmInStep13 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxZmInChBank13 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxZmInUse13 = New System.Windows.Forms.ComboBox()
        Me.LabelZmIn13 = New System.Windows.Forms.Label()
        Me.PanelZmIn12 = New System.Windows.Forms.Panel()
        Me.ComboBoxZmInStep12 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxZmInChBank12 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxZmInUse12 = New System.Windows.Forms.ComboBox()
        Me.LabelZmIn12 = New System.Windows.Forms.Label()
        Me.PanelZmIn11 = New System.Windows.Forms.Panel()
        Me.ComboBoxZmInStep11 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxZmInChBank11 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxZmInUse11 = New System.Windows.Forms.ComboBox()
        Me.LabelZmIn11 = New System.Windows.Forms.Label()
        Me.ComboBoxValidFor1 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxVolume1 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxType1 = New System.Windows.Forms.ComboBox()
        Me.LabelType1 = New System.Windows.Forms.Label()
        Me.PictureBoxType1 = New System.Windows.Forms.PictureBox()
        Me.LabelCh2 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PanelCh2 = New System.Windows.Forms.Panel()
        Me.PictureBoxValidFor2 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxVolume2 = New System.Windows.Forms.PictureBox()
        Me.LabelValidFor2 = New System.Windows.Forms.Label()
        Me.LabelVolume2 = New System.Windows.Forms.Label()
        Me.ComboBoxVolume2 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxValidFor2 = New System.Windows.Forms.ComboBox()
        Me.PanelCh2CIn = New System.Windows.Forms.Panel()
        Me.PanelZmIn26 = New System.Windows.Forms.Panel()
        Me.ComboBoxZmInStep26 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxZmInChBank26 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxZmInUse26 = New System.Windows.Forms.ComboBox()
        Me.LabelZmIn26 = New System.Windows.Forms.Label()
        Me.PanelZmIn25 = New System.Windows.Forms.Panel()
        Me.ComboBoxZmInStep25 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxZmInChBank25 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxZmInUse25 = New System.Windows.Forms.ComboBox()
        Me.LabelZmIn25 = New System.Windows.Forms.Label()
        Me.PanelZmIn24 = New System.Windows.Forms.Panel()
        Me.ComboBoxZmInStep24 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxZmInChBank24 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxZmInUse24 = New System.Windows.Forms.ComboBox()
        Me.LabelZmIn24 = New System.Windows.Forms.Label()
        Me.PanelZmIn23 = New System.Windows.Forms.Panel()
        Me.ComboBoxZmInStep23 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxZmInChBank23 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxZmInUse23 = New System.Windows.Forms.ComboBox()
        Me.LabelZmIn23 = New System.Windows.Forms.Label()
        Me.PanelZmIn22 = New System.Windows.Forms.Panel()
        Me.ComboBoxZmInStep22 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxZmInChBank22 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxZmInUse22 = New System.Windows.Forms.ComboBox()
        Me.LabelZmIn22 = New System.Windows.Forms.Label()
        Me.PanelZmIn21 = New System.Windows.Forms.Panel()
        Me.ComboBoxZmInStep21 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxZmInChBank21 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxZmInUse21 = New System.Windows.Forms.ComboBox()
        Me.LabelZmIn21 = New System.Windows.Forms.Label()
        Me.ComboBoxType2 = New System.Windows.Forms.ComboBox()
        Me.LabelType2 = New System.Windows.Forms.Label()
        Me.PictureBoxType2 = New System.Windows.Forms.PictureBox()
        Me.ButtonClose = New System.Windows.Forms.Button()
        Me.PanelCh1.SuspendLayout()
        Me.PanelCh1CIn.SuspendLayout()
        Me.PanelZmIn16.SuspendLayout()
        Me.PanelZmIn15.SuspendLayout()
        Me.PanelZmIn14.SuspendLayout()
        Me.PanelZmIn13.SuspendLayout()
        Me.PanelZmIn12.SuspendLayout()
        Me.PanelZmIn11.SuspendLayout()
        Me.PanelCh2.SuspendLayout()
        Me.PanelCh2CIn.SuspendLayout()
        Me.PanelZmIn26.SuspendLayout()
        Me.PanelZmIn25.SuspendLayout()
        Me.PanelZmIn24.SuspendLayout()
        Me.PanelZmIn23.SuspendLayout()
        Me.PanelZmIn22.SuspendLayout()
        Me.PanelZmIn21.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(28, 10)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(12, 11)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'LabelCh1
        '
        Me.LabelCh1.BackColor = System.Drawing.Color.Transparent
        Me.LabelCh1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCh1.ForeColor = System.Drawing.Color.White
        Me.LabelCh1.Location = New System.Drawing.Point(44, 8)
        Me.LabelCh1.Name = "LabelCh1"
        Me.LabelCh1.Size = New System.Drawing.Size(100, 16)
        Me.LabelCh1.TabIndex = 1
        Me.LabelCh1.Text = "REMOTE CH1"
        Me.LabelCh1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelCh1
        '
        Me.PanelCh1.BackgroundImage = CType(resources.GetObject("PanelCh1.BackgroundImage"), System.Drawing.Image)
        Me.PanelCh1.Controls.Add(Me.PictureBoxValidFor1)
        Me.PanelCh1.Controls.Add(Me.PictureBoxVolume1)
        Me.PanelCh1.Controls.Add(Me.LabelValidFor1)
        Me.PanelCh1.Controls.Add(Me.LabelVolume1)
        Me.PanelCh1.Controls.Add(Me.PanelCh1CIn)
        Me.PanelCh1.Controls.Add(Me.ComboBoxValidFor1)
        Me.PanelCh1.Controls.Add(Me.ComboBoxVolume1)
        Me.PanelCh1.Controls.Add(Me.ComboBoxType1)
        Me.PanelCh1.Controls.Add(Me.LabelType1)
        Me.PanelCh1.Controls.Add(Me.PictureBoxType1)
        Me.PanelCh1.Location = New System.Drawing.Point(24, 30)
        Me.PanelCh1.Name = "PanelCh1"
        Me.PanelCh1.Size = New System.Drawing.Size(667, 210)
        Me.PanelCh1.TabIndex = 2
        '
        'PictureBoxValidFor1
        '
        Me.PictureBoxValidFor1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxValidFor1.BackgroundImage = CType(resources.GetObject("PictureBoxValidFor1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxValidFor1.Location = New System.Drawing.Point(40, 106)
        Me.PictureBoxValidFor1.Name = "PictureBoxValidFor1"
        Me.PictureBoxValidFor1.Size = New System.Drawing.Size(10, 9)
        Me.PictureBoxValidFor1.TabIndex = 58
        Me.PictureBoxValidFor1.TabStop = False
        '
        'PictureBoxVolume1
        '
        Me.PictureBoxVolume1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxVolume1.BackgroundImage = CType(resources.GetObject("PictureBoxVolume1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxVolume1.Location = New System.Drawing.Point(40, 58)
        Me.PictureBoxVolume1.Name = "PictureBoxVolume1"
        Me.PictureBoxVolume1.Size = New System.Drawing.Size(10, 9)
        Me.PictureBoxVolume1.TabIndex = 57
        Me.PictureBoxVolume1.TabStop = False
        '
        'LabelValidFor1
        '
        Me.LabelValidFor1.BackColor = System.Drawing.Color.Transparent
        Me.LabelValidFor1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelValidFor1.ForeColor = System.Drawing.Color.White
        Me.LabelValidFor1.Location = New System.Drawing.Point(54, 102)
        Me.LabelValidFor1.Name = "LabelValidFor1"
        Me.LabelValidFor1.Size = New System.Drawing.Size(80, 16)
        Me.LabelValidFor1.TabIndex = 56
        Me.LabelValidFor1.Text = "VALID FOR"
        Me.LabelValidFor1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelVolume1
        '
        Me.LabelVolume1.BackColor = System.Drawing.Color.Transparent
        Me.LabelVolume1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVolume1.ForeColor = System.Drawing.Color.White
        Me.LabelVolume1.Location = New System.Drawing.Point(54, 54)
        Me.LabelVolume1.Name = "LabelVolume1"
        Me.LabelVolume1.Size = New System.Drawing.Size(80, 16)
        Me.LabelVolume1.TabIndex = 55
        Me.LabelVolume1.Text = "VOLUME"
        Me.LabelVolume1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelCh1CIn
        '
        Me.PanelCh1CIn.BackColor = System.Drawing.Color.Transparent
        Me.PanelCh1CIn.Controls.Add(Me.PanelZmIn16)
        Me.PanelCh1CIn.Controls.Add(Me.PanelZmIn15)
        Me.PanelCh1CIn.Controls.Add(Me.PanelZmIn14)
        Me.PanelCh1CIn.Controls.Add(Me.PanelZmIn13)
        Me.PanelCh1CIn.Controls.Add(Me.PanelZmIn12)
        Me.PanelCh1CIn.Controls.Add(Me.PanelZmIn11)
        Me.PanelCh1CIn.Location = New System.Drawing.Point(152, 16)
        Me.PanelCh1CIn.Name = "PanelCh1CIn"
        Me.PanelCh1CIn.Size = New System.Drawing.Size(512, 184)
        Me.PanelCh1CIn.TabIndex = 54
        '
        'PanelZmIn16
        '
        Me.PanelZmIn16.BackgroundImage = CType(resources.GetObject("PanelZmIn16.BackgroundImage"), System.Drawing.Image)
        Me.PanelZmIn16.Controls.Add(Me.ComboBoxZmInStep16)
        Me.PanelZmIn16.Controls.Add(Me.ComboBoxZmInChBank16)
        Me.PanelZmIn16.Controls.Add(Me.ComboBoxZmInUse16)
        Me.PanelZmIn16.Controls.Add(Me.LabelZmIn16)
        Me.PanelZmIn16.Location = New System.Drawing.Point(0, 155)
        Me.PanelZmIn16.Name = "PanelZmIn16"
        Me.PanelZmIn16.Size = New System.Drawing.Size(504, 25)
        Me.PanelZmIn16.TabIndex = 57
        '
        'ComboBoxZmInStep16
        '
        Me.ComboBoxZmInStep16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxZmInStep16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxZmInStep16.Location = New System.Drawing.Point(364, 1)
        Me.ComboBoxZmInStep16.Name = "ComboBoxZmInStep16"
        Me.ComboBoxZmInStep16.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxZmInStep16.TabIndex = 3
        '
        'ComboBoxZmInChBank16
        '
        Me.ComboBoxZmInChBank16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxZmInChBank16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxZmInChBank16.Location = New System.Drawing.Point(222, 1)
        Me.ComboBoxZmInChBank16.Name = "ComboBoxZmInChBank16"
        Me.ComboBoxZmInChBank16.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxZmInChBank16.TabIndex = 2
        '
        'ComboBoxZmInUse16
        '
        Me.ComboBoxZmInUse16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxZmInUse16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxZmInUse16.Location = New System.Drawing.Point(80, 1)
        Me.ComboBoxZmInUse16.Name = "ComboBoxZmInUse16"
        Me.ComboBoxZmInUse16.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxZmInUse16.TabIndex = 1
        '
        'LabelZmIn16
        '
        Me.LabelZmIn16.BackColor = System.Drawing.Color.Transparent
        Me.LabelZmIn16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelZmIn16.ForeColor = System.Drawing.Color.White
        Me.LabelZmIn16.Location = New System.Drawing.Point(18, 0)
        Me.LabelZmIn16.Name = "LabelZmIn16"
        Me.LabelZmIn16.Size = New System.Drawing.Size(56, 25)
        Me.LabelZmIn16.TabIndex = 0
        Me.LabelZmIn16.Text = "C-IN 06"
        Me.LabelZmIn16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelZmIn15
        '
        Me.PanelZmIn15.BackgroundImage = CType(resources.GetObject("PanelZmIn15.BackgroundImage"), System.Drawing.Image)
        Me.PanelZmIn15.Controls.Add(Me.ComboBoxZmInStep15)
        Me.PanelZmIn15.Controls.Add(Me.ComboBoxZmInChBank15)
        Me.PanelZmIn15.Controls.Add(Me.ComboBoxZmInUse15)
        Me.PanelZmIn15.Controls.Add(Me.LabelZmIn15)
        Me.PanelZmIn15.Location = New System.Drawing.Point(0, 125)
        Me.PanelZmIn15.Name = "PanelZmIn15"
        Me.PanelZmIn15.Size = New System.Drawing.Size(504, 25)
        Me.PanelZmIn15.TabIndex = 56
        '
        'ComboBoxZmInStep15
        '
        Me.ComboBoxZmInStep15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxZmInStep15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxZmInStep15.Location = New System.Drawing.Point(364, 1)
        Me.ComboBoxZmInStep15.Name = "ComboBoxZmInStep15"
        Me.ComboBoxZmInStep15.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxZmInStep15.TabIndex = 3
        '
        'ComboBoxZmInChBank15
        '
        Me.ComboBoxZmInChBank15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxZmInChBank15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxZmInChBank15.Location = New System.Drawing.Point(222, 1)
        Me.ComboBoxZmInChBank15.Name = "ComboBoxZmInChBank15"
        Me.ComboBoxZmInChBank15.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxZmInChBank15.TabIndex = 2
        '
        'ComboBoxZmInUse15
        '
        Me.ComboBoxZmInUse15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxZmInUse15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxZmInUse15.Location = New System.Drawing.Point(80, 1)
        Me.ComboBoxZmInUse15.Name = "ComboBoxZmInUse15"
        Me.ComboBoxZmInUse15.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxZmInUse15.TabIndex = 1
        '
        'LabelZmIn15
        '
        Me.LabelZmIn15.BackColor = System.Drawing.Color.Transparent
        Me.LabelZmIn15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelZmIn15.ForeColor = System.Drawing.Color.White
        Me.LabelZmIn15.Location = New System.Drawing.Point(18, 0)
        Me.LabelZmIn15.Name = "LabelZmIn15"
        Me.LabelZmIn15.Size = New System.Drawing.Size(56, 25)
        Me.LabelZmIn15.TabIndex = 0
        Me.LabelZmIn15.Text = "C-IN 05"
        Me.LabelZmIn15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelZmIn14
        '
        Me.PanelZmIn14.BackgroundImage = CType(resources.GetObject("PanelZmIn14.BackgroundImage"), System.Drawing.Image)
        Me.PanelZmIn14.Controls.Add(Me.ComboBoxZmInStep14)
        Me.PanelZmIn14.Controls.Add(Me.ComboBoxZmInChBank14)
        Me.PanelZmIn14.Controls.Add(Me.ComboBoxZmInUse14)
        Me.PanelZmIn14.Controls.Add(Me.LabelZmIn14)
        Me.PanelZmIn14.Location = New System.Drawing.Point(0, 95)
        Me.PanelZmIn14.Name = "PanelZmIn14"
        Me.PanelZmIn14.Size = New System.Drawing.Size(504, 25)
        Me.PanelZmIn14.TabIndex = 55
        '
        'ComboBoxZmInStep14
        '
        Me.ComboBoxZmInStep14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxZmInStep14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxZmInStep14.Location = New System.Drawing.Point(364, 1)
        Me.ComboBoxZmInStep14.Name = "ComboBoxZmInStep14"
        Me.ComboBoxZmInStep14.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxZmInStep14.TabIndex = 3
        '
        'ComboBoxZmInChBank14
        '
        Me.ComboBoxZmInChBank14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxZmInChBank14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxZmInChBank14.Location = New System.Drawing.Point(222, 1)
        Me.ComboBoxZmInChBank14.Name = "ComboBoxZmInChBank14"
        Me.ComboBoxZmInChBank14.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxZmInChBank14.TabIndex = 2
        '
        'ComboBoxZmInUse14
        '
        Me.ComboBoxZmInUse14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxZmInUse14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxZmInUse14.Location = New System.Drawing.Point(80, 1)
        Me.ComboBoxZmInUse14.Name = "ComboBoxZmInUse14"
        Me.ComboBoxZmInUse14.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxZmInUse14.TabIndex = 1
        '
        'LabelZmIn14
        '
        Me.LabelZmIn14.BackColor = System.Drawing.Color.Transparent
        Me.LabelZmIn14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelZmIn14.ForeColor = System.Drawing.Color.White
        Me.LabelZmIn14.Location = New System.Drawing.Point(18, 0)
        Me.LabelZmIn14.Name = "LabelZmIn14"
        Me.LabelZmIn14.Size = New System.Drawing.Size(56, 25)
        Me.LabelZmIn14.TabIndex = 0
        Me.LabelZmIn14.Text = "C-IN 04"
        Me.LabelZmIn14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelZmIn13
        '
        Me.PanelZmIn13.BackgroundImage = CType(resources.GetObject("PanelZmIn13.BackgroundImage"), System.Drawing.Image)
        Me.PanelZmIn13.Controls.Add(Me.ComboBoxZmInStep13)
        Me.PanelZmIn13.Controls.Add(Me.ComboBoxZmInChBank13)
        Me.PanelZmIn13.Controls.Add(Me.ComboBoxZmInUse13)
        Me.PanelZmIn13.Controls.Add(Me.LabelZmIn13)
        Me.PanelZmIn13.Location = New System.Drawing.Point(0, 65)
        Me.PanelZmIn13.Name = "PanelZmIn13"
        Me.PanelZmIn13.Size = New System.Drawing.Size(504, 25)
        Me.PanelZmIn13.TabIndex = 54
        '
        'ComboBoxZmInStep13
        '
        Me.ComboBoxZmInStep13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxZmInStep13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxZmInStep13.Location = New System.Drawing.Point(364, 1)
        Me.ComboBoxZmInStep13.Name = "ComboBoxZmInStep13"
        Me.ComboBoxZmInStep13.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxZmInStep13.TabIndex = 3
        '
        'ComboBoxZmInChBank13
        '
        Me.ComboBoxZmInChBank13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxZmInChBank13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxZmInChBank13.Location = New System.Drawing.Point(222, 1)
        Me.ComboBoxZmInChBank13.Name = "ComboBoxZmInChBank13"
        Me.ComboBoxZmInChBank13.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxZmInChBank13.TabIndex = 2
        '
        'ComboBoxZmInUse13
        '
        Me.ComboBoxZmInUse13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxZmInUse13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxZmInUse13.Location = New System.Drawing.Point(80, 1)
        Me.ComboBoxZmInUse13.Name = "ComboBoxZmInUse13"
        Me.ComboBoxZmInUse13.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxZmInUse13.TabIndex = 1
        '
        'LabelZmIn13
        '
        Me.LabelZmIn13.BackColor = System.Drawing.Color.Transparent
        Me.LabelZmIn13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelZmIn13.ForeColor = System.Drawing.Color.White
        Me.LabelZmIn13.Location = New System.Drawing.Point(18, 0)
        Me.LabelZmIn13.Name = "LabelZmIn13"
        Me.LabelZmIn13.Size = New System.Drawing.Size(56, 25)
        Me.LabelZmIn13.TabIndex = 0
        Me.LabelZmIn13.Text = "C-IN 03"
        Me.LabelZmIn13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelZmIn12
        '
        Me.PanelZmIn12.BackgroundImage = CType(resources.GetObject("PanelZmIn12.BackgroundImage"), System.Drawing.Image)
        Me.PanelZmIn12.Controls.Add(Me.ComboBoxZmInStep12)
        Me.PanelZmIn12.Controls.Add(Me.ComboBoxZmInChBank12)
        Me.PanelZmIn12.Controls.Add(Me.ComboBoxZmInUse12)
        Me.PanelZmIn12.Controls.Add(Me.LabelZmIn12)
        Me.PanelZmIn12.Location = New System.Drawing.Point(0, 35)
        Me.PanelZmIn12.Name = "PanelZmIn12"
        Me.PanelZmIn12.Size = New System.Drawing.Size(504, 25)
        Me.PanelZmIn12.TabIndex = 53
        '
        'ComboBoxZmInStep12
        '
        Me.ComboBoxZmInStep12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxZmInStep12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxZmInStep12.Location = New System.Drawing.Point(364, 1)
        Me.ComboBoxZmInStep12.Name = "ComboBoxZmInStep12"
        Me.ComboBoxZmInStep12.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxZmInStep12.TabIndex = 3
        '
        'ComboBoxZmInChBank12
        '
        Me.ComboBoxZmInChBank12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxZmInChBank12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxZmInChBank12.Location = New System.Drawing.Point(222, 1)
        Me.ComboBoxZmInChBank12.Name = "ComboBoxZmInChBank12"
        Me.ComboBoxZmInChBank12.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxZmInChBank12.TabIndex = 2
        '
        'ComboBoxZmInUse12
        '
        Me.ComboBoxZmInUse12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxZmInUse12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxZmInUse12.Location = New System.Drawing.Point(80, 1)
        Me.ComboBoxZmInUse12.Name = "ComboBoxZmInUse12"
        Me.ComboBoxZmInUse12.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxZmInUse12.TabIndex = 1
        '
        'LabelZmIn12
        '
        Me.LabelZmIn12.BackColor = System.Drawing.Color.Transparent
        Me.LabelZmIn12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelZmIn12.ForeColor = System.Drawing.Color.White
        Me.LabelZmIn12.Location = New System.Drawing.Point(18, 0)
        Me.LabelZmIn12.Name = "LabelZmIn12"
        Me.LabelZmIn12.Size = New System.Drawing.Size(56, 25)
        Me.LabelZmIn12.TabIndex = 0
        Me.LabelZmIn12.Text = "C-IN 02"
        Me.LabelZmIn12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelZmIn11
        '
        Me.PanelZmIn11.BackgroundImage = CType(resources.GetObject("PanelZmIn11.BackgroundImage"), System.Drawing.Image)
        Me.PanelZmIn11.Controls.Add(Me.ComboBoxZmInStep11)
        Me.PanelZmIn11.Controls.Add(Me.ComboBoxZmInChBank11)
        Me.PanelZmIn11.Controls.Add(Me.ComboBoxZmInUse11)
        Me.PanelZmIn11.Controls.Add(Me.LabelZmIn11)
        Me.PanelZmIn11.Location = New System.Drawing.Point(0, 5)
        Me.PanelZmIn11.Name = "PanelZmIn11"
        Me.PanelZmIn11.Size = New System.Drawing.Size(504, 25)
        Me.PanelZmIn11.TabIndex = 52
        '
        'ComboBoxZmInStep11
        '
        Me.ComboBoxZmInStep11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxZmInStep11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxZmInStep11.Location = New System.Drawing.Point(364, 1)
        Me.ComboBoxZmInStep11.Name = "ComboBoxZmInStep11"
        Me.ComboBoxZmInStep11.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxZmInStep11.TabIndex = 3
        '
        'ComboBoxZmInChBank11
        '
        Me.ComboBoxZmInChBank11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxZmInChBank11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxZmInChBank11.Location = New System.Drawing.Point(222, 1)
        Me.ComboBoxZmInChBank11.Name = "ComboBoxZmInChBank11"
        Me.ComboBoxZmInChBank11.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxZmInChBank11.TabIndex = 2
        '
        'ComboBoxZmInUse11
        '
        Me.ComboBoxZmInUse11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxZmInUse11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxZmInUse11.Location = New System.Drawing.Point(80, 1)
        Me.ComboBoxZmInUse11.Name = "ComboBoxZmInUse11"
        Me.ComboBoxZmInUse11.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxZmInUse11.TabIndex = 1
        '
        'LabelZmIn11
        '
        Me.LabelZmIn11.BackColor = System.Drawing.Color.Transparent
        Me.LabelZmIn11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelZmIn11.ForeColor = System.Drawing.Color.White
        Me.LabelZmIn11.Location = New System.Drawing.Point(18, 0)
        Me.LabelZmIn11.Name = "LabelZmIn11"
        Me.LabelZmIn11.Size = New System.Drawing.Size(56, 25)
        Me.LabelZmIn11.TabIndex = 0
        Me.LabelZmIn11.Text = "C-IN 01"
        Me.LabelZmIn11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBoxValidFor1
        '
        Me.ComboBoxValidFor1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxValidFor1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxValidFor1.Location = New System.Drawing.Point(40, 120)
        Me.ComboBoxValidFor1.Name = "ComboBoxValidFor1"
        Me.ComboBoxValidFor1.Size = New System.Drawing.Size(104, 22)
        Me.ComboBoxValidFor1.TabIndex = 53
        '
        'ComboBoxVolume1
        '
        Me.ComboBoxVolume1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxVolume1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxVolume1.Location = New System.Drawing.Point(40, 72)
        Me.ComboBoxVolume1.Name = "ComboBoxVolume1"
        Me.ComboBoxVolume1.Size = New System.Drawing.Size(104, 22)
        Me.ComboBoxVolume1.TabIndex = 52
        '
        'ComboBoxType1
        '
        Me.ComboBoxType1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxType1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxType1.Items.AddRange(New Object() {"NONE", "REMOTE VOLUME", "ZM-9001", "ZM-9002"})
        Me.ComboBoxType1.Location = New System.Drawing.Point(16, 22)
        Me.ComboBoxType1.Name = "ComboBoxType1"
        Me.ComboBoxType1.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxType1.TabIndex = 45
        '
        'LabelType1
        '
        Me.LabelType1.BackColor = System.Drawing.Color.Transparent
        Me.LabelType1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelType1.ForeColor = System.Drawing.Color.White
        Me.LabelType1.Location = New System.Drawing.Point(30, 4)
        Me.LabelType1.Name = "LabelType1"
        Me.LabelType1.Size = New System.Drawing.Size(80, 16)
        Me.LabelType1.TabIndex = 43
        Me.LabelType1.Text = "TYPE"
        Me.LabelType1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBoxType1
        '
        Me.PictureBoxType1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxType1.BackgroundImage = CType(resources.GetObject("PictureBoxType1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxType1.Location = New System.Drawing.Point(16, 8)
        Me.PictureBoxType1.Name = "PictureBoxType1"
        Me.PictureBoxType1.Size = New System.Drawing.Size(10, 9)
        Me.PictureBoxType1.TabIndex = 44
        Me.PictureBoxType1.TabStop = False
        '
        'LabelCh2
        '
        Me.LabelCh2.BackColor = System.Drawing.Color.Transparent
        Me.LabelCh2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCh2.ForeColor = System.Drawing.Color.White
        Me.LabelCh2.Location = New System.Drawing.Point(48, 264)
        Me.LabelCh2.Name = "LabelCh2"
        Me.LabelCh2.Size = New System.Drawing.Size(100, 16)
        Me.LabelCh2.TabIndex = 4
        Me.LabelCh2.Text = "REMOTE CH2"
        Me.LabelCh2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = CType(resources.GetObject("PictureBox2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(28, 266)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(12, 11)
        Me.PictureBox2.TabIndex = 3
        Me.PictureBox2.TabStop = False
        '
        'PanelCh2
        '
        Me.PanelCh2.BackgroundImage = CType(resources.GetObject("PanelCh2.BackgroundImage"), System.Drawing.Image)
        Me.PanelCh2.Controls.Add(Me.PictureBoxValidFor2)
        Me.PanelCh2.Controls.Add(Me.PictureBoxVolume2)
        Me.PanelCh2.Controls.Add(Me.LabelValidFor2)
        Me.PanelCh2.Controls.Add(Me.LabelVolume2)
        Me.PanelCh2.Controls.Add(Me.ComboBoxVolume2)
        Me.PanelCh2.Controls.Add(Me.ComboBoxValidFor2)
        Me.PanelCh2.Controls.Add(Me.PanelCh2CIn)
        Me.PanelCh2.Controls.Add(Me.ComboBoxType2)
        Me.PanelCh2.Controls.Add(Me.LabelType2)
        Me.PanelCh2.Controls.Add(Me.PictureBoxType2)
        Me.PanelCh2.Location = New System.Drawing.Point(24, 286)
        Me.PanelCh2.Name = "PanelCh2"
        Me.PanelCh2.Size = New System.Drawing.Size(667, 210)
        Me.PanelCh2.TabIndex = 5
        '
        'PictureBoxValidFor2
        '
        Me.PictureBoxValidFor2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxValidFor2.BackgroundImage = CType(resources.GetObject("PictureBoxValidFor2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxValidFor2.Location = New System.Drawing.Point(40, 106)
        Me.PictureBoxValidFor2.Name = "PictureBoxValidFor2"
        Me.PictureBoxValidFor2.Size = New System.Drawing.Size(10, 9)
        Me.PictureBoxValidFor2.TabIndex = 60
        Me.PictureBoxValidFor2.TabStop = False
        '
        'PictureBoxVolume2
        '
        Me.PictureBoxVolume2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxVolume2.BackgroundImage = CType(resources.GetObject("PictureBoxVolume2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxVolume2.Location = New System.Drawing.Point(40, 58)
        Me.PictureBoxVolume2.Name = "PictureBoxVolume2"
        Me.PictureBoxVolume2.Size = New System.Drawing.Size(10, 9)
        Me.PictureBoxVolume2.TabIndex = 59
        Me.PictureBoxVolume2.TabStop = False
        '
        'LabelValidFor2
        '
        Me.LabelValidFor2.BackColor = System.Drawing.Color.Transparent
        Me.LabelValidFor2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelValidFor2.ForeColor = System.Drawing.Color.White
        Me.LabelValidFor2.Location = New System.Drawing.Point(54, 102)
        Me.LabelValidFor2.Name = "LabelValidFor2"
        Me.LabelValidFor2.Size = New System.Drawing.Size(80, 16)
        Me.LabelValidFor2.TabIndex = 58
        Me.LabelValidFor2.Text = "VALID FOR"
        Me.LabelValidFor2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelVolume2
        '
        Me.LabelVolume2.BackColor = System.Drawing.Color.Transparent
        Me.LabelVolume2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVolume2.ForeColor = System.Drawing.Color.White
        Me.LabelVolume2.Location = New System.Drawing.Point(54, 54)
        Me.LabelVolume2.Name = "LabelVolume2"
        Me.LabelVolume2.Size = New System.Drawing.Size(80, 16)
        Me.LabelVolume2.TabIndex = 57
        Me.LabelVolume2.Text = "VOLUME"
        Me.LabelVolume2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBoxVolume2
        '
        Me.ComboBoxVolume2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxVolume2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxVolume2.Location = New System.Drawing.Point(40, 72)
        Me.ComboBoxVolume2.Name = "ComboBoxVolume2"
        Me.ComboBoxVolume2.Size = New System.Drawing.Size(104, 22)
        Me.ComboBoxVolume2.TabIndex = 55
        '
        'ComboBoxValidFor2
        '
        Me.ComboBoxValidFor2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxValidFor2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxValidFor2.Location = New System.Drawing.Point(40, 120)
        Me.ComboBoxValidFor2.Name = "ComboBoxValidFor2"
        Me.ComboBoxValidFor2.Size = New System.Drawing.Size(104, 22)
        Me.ComboBoxValidFor2.TabIndex = 54
        '
        'PanelCh2CIn
        '
        Me.PanelCh2CIn.BackColor = System.Drawing.Color.Transparent
        Me.PanelCh2CIn.Controls.Add(Me.PanelZmIn26)
        Me.PanelCh2CIn.Controls.Add(Me.PanelZmIn25)
        Me.PanelCh2CIn.Controls.Add(Me.PanelZmIn24)
        Me.PanelCh2CIn.Controls.Add(Me.PanelZmIn23)
        Me.PanelCh2CIn.Controls.Add(Me.PanelZmIn22)
        Me.PanelCh2CIn.Controls.Add(Me.PanelZmIn21)
        Me.PanelCh2CIn.Location = New System.Drawing.Point(152, 16)
        Me.PanelCh2CIn.Name = "PanelCh2CIn"
        Me.PanelCh2CIn.Size = New System.Drawing.Size(512, 184)
        Me.PanelCh2CIn.TabIndex = 52
        '
        'PanelZmIn26
        '
        Me.PanelZmIn26.BackgroundImage = CType(resources.GetObject("PanelZmIn26.BackgroundImage"), System.Drawing.Image)
        Me.PanelZmIn26.Controls.Add(Me.ComboBoxZmInStep26)
        Me.PanelZmIn26.Controls.Add(Me.ComboBoxZmInChBank26)
        Me.PanelZmIn26.Controls.Add(Me.ComboBoxZmInUse26)
        Me.PanelZmIn26.Controls.Add(Me.LabelZmIn26)
        Me.PanelZmIn26.Location = New System.Drawing.Point(0, 155)
        Me.PanelZmIn26.Name = "PanelZmIn26"
        Me.PanelZmIn26.Size = New System.Drawing.Size(504, 25)
        Me.PanelZmIn26.TabIndex = 57
        '
        'ComboBoxZmInStep26
        '
        Me.ComboBoxZmInStep26.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxZmInStep26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxZmInStep26.Location = New System.Drawing.Point(364, 1)
        Me.ComboBoxZmInStep26.Name = "ComboBoxZmInStep26"
        Me.ComboBoxZmInStep26.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxZmInStep26.TabIndex = 7
        '
        'ComboBoxZmInChBank26
        '
        Me.ComboBoxZmInChBank26.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxZmInChBank26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxZmInChBank26.Location = New System.Drawing.Point(222, 1)
        Me.ComboBoxZmInChBank26.Name = "ComboBoxZmInChBank26"
        Me.ComboBoxZmInChBank26.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxZmInChBank26.TabIndex = 6
        '
        'ComboBoxZmInUse26
        '
        Me.ComboBoxZmInUse26.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxZmInUse26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxZmInUse26.Location = New System.Drawing.Point(80, 1)
        Me.ComboBoxZmInUse26.Name = "ComboBoxZmInUse26"
        Me.ComboBoxZmInUse26.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxZmInUse26.TabIndex = 5
        '
        'LabelZmIn26
        '
        Me.LabelZmIn26.BackColor = System.Drawing.Color.Transparent
        Me.LabelZmIn26.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelZmIn26.ForeColor = System.Drawing.Color.White
        Me.LabelZmIn26.Location = New System.Drawing.Point(18, 0)
        Me.LabelZmIn26.Name = "LabelZmIn26"
        Me.LabelZmIn26.Size = New System.Drawing.Size(56, 25)
        Me.LabelZmIn26.TabIndex = 4
        Me.LabelZmIn26.Text = "C-IN 01"
        Me.LabelZmIn26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelZmIn25
        '
        Me.PanelZmIn25.BackgroundImage = CType(resources.GetObject("PanelZmIn25.BackgroundImage"), System.Drawing.Image)
        Me.PanelZmIn25.Controls.Add(Me.ComboBoxZmInStep25)
        Me.PanelZmIn25.Controls.Add(Me.ComboBoxZmInChBank25)
        Me.PanelZmIn25.Controls.Add(Me.ComboBoxZmInUse25)
        Me.PanelZmIn25.Controls.Add(Me.LabelZmIn25)
        Me.PanelZmIn25.Location = New System.Drawing.Point(0, 125)
        Me.PanelZmIn25.Name = "PanelZmIn25"
        Me.PanelZmIn25.Size = New System.Drawing.Size(504, 25)
        Me.PanelZmIn25.TabIndex = 56
        '
        'ComboBoxZmInStep25
        '
        Me.ComboBoxZmInStep25.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxZmInStep25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxZmInStep25.Location = New System.Drawing.Point(364, 1)
        Me.ComboBoxZmInStep25.Name = "ComboBoxZmInStep25"
        Me.ComboBoxZmInStep25.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxZmInStep25.TabIndex = 7
        '
        'ComboBoxZmInChBank25
        '
        Me.ComboBoxZmInChBank25.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxZmInChBank25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxZmInChBank25.Location = New System.Drawing.Point(222, 1)
        Me.ComboBoxZmInChBank25.Name = "ComboBoxZmInChBank25"
        Me.ComboBoxZmInChBank25.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxZmInChBank25.TabIndex = 6
        '
        'ComboBoxZmInUse25
        '
        Me.ComboBoxZmInUse25.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxZmInUse25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxZmInUse25.Location = New System.Drawing.Point(80, 1)
        Me.ComboBoxZmInUse25.Name = "ComboBoxZmInUse25"
        Me.ComboBoxZmInUse25.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxZmInUse25.TabIndex = 5
        '
        'LabelZmIn25
        '
        Me.LabelZmIn25.BackColor = System.Drawing.Color.Transparent
        Me.LabelZmIn25.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelZmIn25.ForeColor = System.Drawing.Color.White
        Me.LabelZmIn25.Location = New System.Drawing.Point(18, 0)
        Me.LabelZmIn25.Name = "LabelZmIn25"
        Me.LabelZmIn25.Size = New System.Drawing.Size(56, 25)
        Me.LabelZmIn25.TabIndex = 4
        Me.LabelZmIn25.Text = "C-IN 01"
        Me.LabelZmIn25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelZmIn24
        '
        Me.PanelZmIn24.BackgroundImage = CType(resources.GetObject("PanelZmIn24.BackgroundImage"), System.Drawing.Image)
        Me.PanelZmIn24.Controls.Add(Me.ComboBoxZmInStep24)
        Me.PanelZmIn24.Controls.Add(Me.ComboBoxZmInChBank24)
        Me.PanelZmIn24.Controls.Add(Me.ComboBoxZmInUse24)
        Me.PanelZmIn24.Controls.Add(Me.LabelZmIn24)
        Me.PanelZmIn24.Location = New System.Drawing.Point(0, 95)
        Me.PanelZmIn24.Name = "PanelZmIn24"
        Me.PanelZmIn24.Size = New System.Drawing.Size(504, 25)
        Me.PanelZmIn24.TabIndex = 55
        '
        'ComboBoxZmInStep24
        '
        Me.ComboBoxZmInStep24.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxZmInStep24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxZmInStep24.Location = New System.Drawing.Point(364, 1)
        Me.ComboBoxZmInStep24.Name = "ComboBoxZmInStep24"
        Me.ComboBoxZmInStep24.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxZmInStep24.TabIndex = 7
        '
        'ComboBoxZmInChBank24
        '
        Me.ComboBoxZmInChBank24.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxZmInChBank24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxZmInChBank24.Location = New System.Drawing.Point(222, 1)
        Me.ComboBoxZmInChBank24.Name = "ComboBoxZmInChBank24"
        Me.ComboBoxZmInChBank24.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxZmInChBank24.TabIndex = 6
        '
        'ComboBoxZmInUse24
        '
        Me.ComboBoxZmInUse24.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxZmInUse24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxZmInUse24.Location = New System.Drawing.Point(80, 1)
        Me.ComboBoxZmInUse24.Name = "ComboBoxZmInUse24"
        Me.ComboBoxZmInUse24.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxZmInUse24.TabIndex = 5
        '
        'LabelZmIn24
        '
        Me.LabelZmIn24.BackColor = System.Drawing.Color.Transparent
        Me.LabelZmIn24.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelZmIn24.ForeColor = System.Drawing.Color.White
        Me.LabelZmIn24.Location = New System.Drawing.Point(18, 0)
        Me.LabelZmIn24.Name = "LabelZmIn24"
        Me.LabelZmIn24.Size = New System.Drawing.Size(56, 25)
        Me.LabelZmIn24.TabIndex = 4
        Me.LabelZmIn24.Text = "C-IN 01"
        Me.LabelZmIn24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelZmIn23
        '
        Me.PanelZmIn23.BackgroundImage = CType(resources.GetObject("PanelZmIn23.BackgroundImage"), System.Drawing.Image)
        Me.PanelZmIn23.Controls.Add(Me.ComboBoxZmInStep23)
        Me.PanelZmIn23.Controls.Add(Me.ComboBoxZmInChBank23)
        Me.PanelZmIn23.Controls.Add(Me.ComboBoxZmInUse23)
        Me.PanelZmIn23.Controls.Add(Me.LabelZmIn23)
        Me.PanelZmIn23.Location = New System.Drawing.Point(0, 65)
        Me.PanelZmIn23.Name = "PanelZmIn23"
        Me.PanelZmIn23.Size = New System.Drawing.Size(504, 25)
        Me.PanelZmIn23.TabIndex = 54
        '
        'ComboBoxZmInStep23
        '
        Me.ComboBoxZmInStep23.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxZmInStep23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxZmInStep23.Location = New System.Drawing.Point(364, 1)
        Me.ComboBoxZmInStep23.Name = "ComboBoxZmInStep23"
        Me.ComboBoxZmInStep23.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxZmInStep23.TabIndex = 7
        '
        'ComboBoxZmInChBank23
        '
        Me.ComboBoxZmInChBank23.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxZmInChBank23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxZmInChBank23.Location = New System.Drawing.Point(222, 1)
        Me.ComboBoxZmInChBank23.Name = "ComboBoxZmInChBank23"
        Me.ComboBoxZmInChBank23.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxZmInChBank23.TabIndex = 6
        '
        'ComboBoxZmInUse23
        '
        Me.ComboBoxZmInUse23.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxZmInUse23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxZmInUse23.Location = New System.Drawing.Point(80, 1)
        Me.ComboBoxZmInUse23.Name = "ComboBoxZmInUse23"
        Me.ComboBoxZmInUse23.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxZmInUse23.TabIndex = 5
        '
        'LabelZmIn23
        '
        Me.LabelZmIn23.BackColor = System.Drawing.Color.Transparent
        Me.LabelZmIn23.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelZmIn23.ForeColor = System.Drawing.Color.White
        Me.LabelZmIn23.Location = New System.Drawing.Point(18, 0)
        Me.LabelZmIn23.Name = "LabelZmIn23"
        Me.LabelZmIn23.Size = New System.Drawing.Size(56, 25)
        Me.LabelZmIn23.TabIndex = 4
        Me.LabelZmIn23.Text = "C-IN 01"
        Me.LabelZmIn23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelZmIn22
        '
        Me.PanelZmIn22.BackgroundImage = CType(resources.GetObject("PanelZmIn22.BackgroundImage"), System.Drawing.Image)
        Me.PanelZmIn22.Controls.Add(Me.ComboBoxZmInStep22)
        Me.PanelZmIn22.Controls.Add(Me.ComboBoxZmInChBank22)
        Me.PanelZmIn22.Controls.Add(Me.ComboBoxZmInUse22)
        Me.PanelZmIn22.Controls.Add(Me.LabelZmIn22)
        Me.PanelZmIn22.Location = New System.Drawing.Point(0, 35)
        Me.PanelZmIn22.Name = "PanelZmIn22"
        Me.PanelZmIn22.Size = New System.Drawing.Size(504, 25)
        Me.PanelZmIn22.TabIndex = 53
        '
        'ComboBoxZmInStep22
        '
        Me.ComboBoxZmInStep22.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxZmInStep22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxZmInStep22.Location = New System.Drawing.Point(364, 1)
        Me.ComboBoxZmInStep22.Name = "ComboBoxZmInStep22"
        Me.ComboBoxZmInStep22.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxZmInStep22.TabIndex = 7
        '
        'ComboBoxZmInChBank22
        '
        Me.ComboBoxZmInChBank22.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxZmInChBank22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxZmInChBank22.Location = New System.Drawing.Point(222, 1)
        Me.ComboBoxZmInChBank22.Name = "ComboBoxZmInChBank22"
        Me.ComboBoxZmInChBank22.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxZmInChBank22.TabIndex = 6
        '
        'ComboBoxZmInUse22
        '
        Me.ComboBoxZmInUse22.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxZmInUse22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxZmInUse22.Location = New System.Drawing.Point(80, 1)
        Me.ComboBoxZmInUse22.Name = "ComboBoxZmInUse22"
        Me.ComboBoxZmInUse22.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxZmInUse22.TabIndex = 5
        '
        'LabelZmIn22
        '
        Me.LabelZmIn22.BackColor = System.Drawing.Color.Transparent
        Me.LabelZmIn22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelZmIn22.ForeColor = System.Drawing.Color.White
        Me.LabelZmIn22.Location = New System.Drawing.Point(18, 0)
        Me.LabelZmIn22.Name = "LabelZmIn22"
        Me.LabelZmIn22.Size = New System.Drawing.Size(56, 25)
        Me.LabelZmIn22.TabIndex = 4
        Me.LabelZmIn22.Text = "C-IN 01"
        Me.LabelZmIn22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelZmIn21
        '
        Me.PanelZmIn21.BackgroundImage = CType(resources.GetObject("PanelZmIn21.BackgroundImage"), System.Drawing.Image)
        Me.PanelZmIn21.Controls.Add(Me.ComboBoxZmInStep21)
        Me.PanelZmIn21.Controls.Add(Me.ComboBoxZmInChBank21)
        Me.PanelZmIn21.Controls.Add(Me.ComboBoxZmInUse21)
        Me.PanelZmIn21.Controls.Add(Me.LabelZmIn21)
        Me.PanelZmIn21.Location = New System.Drawing.Point(0, 5)
        Me.PanelZmIn21.Name = "PanelZmIn21"
        Me.PanelZmIn21.Size = New System.Drawing.Size(504, 25)
        Me.PanelZmIn21.TabIndex = 52
        '
        'ComboBoxZmInStep21
        '
        Me.ComboBoxZmInStep21.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxZmInStep21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxZmInStep21.Location = New System.Drawing.Point(364, 1)
        Me.ComboBoxZmInStep21.Name = "ComboBoxZmInStep21"
        Me.ComboBoxZmInStep21.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxZmInStep21.TabIndex = 7
        '
        'ComboBoxZmInChBank21
        '
        Me.ComboBoxZmInChBank21.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxZmInChBank21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxZmInChBank21.Location = New System.Drawing.Point(222, 1)
        Me.ComboBoxZmInChBank21.Name = "ComboBoxZmInChBank21"
        Me.ComboBoxZmInChBank21.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxZmInChBank21.TabIndex = 6
        '
        'ComboBoxZmInUse21
        '
        Me.ComboBoxZmInUse21.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxZmInUse21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxZmInUse21.Location = New System.Drawing.Point(80, 1)
        Me.ComboBoxZmInUse21.Name = "ComboBoxZmInUse21"
        Me.ComboBoxZmInUse21.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxZmInUse21.TabIndex = 5
        '
        'LabelZmIn21
        '
        Me.LabelZmIn21.BackColor = System.Drawing.Color.Transparent
        Me.LabelZmIn21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelZmIn21.ForeColor = System.Drawing.Color.White
        Me.LabelZmIn21.Location = New System.Drawing.Point(18, 0)
        Me.LabelZmIn21.Name = "LabelZmIn21"
        Me.LabelZmIn21.Size = New System.Drawing.Size(56, 25)
        Me.LabelZmIn21.TabIndex = 4
        Me.LabelZmIn21.Text = "C-IN 01"
        Me.LabelZmIn21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBoxType2
        '
        Me.ComboBoxType2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxType2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxType2.Items.AddRange(New Object() {"NONE", "REMOTE VOLUME", "ZM-9001", "ZM-9002"})
        Me.ComboBoxType2.Location = New System.Drawing.Point(16, 22)
        Me.ComboBoxType2.Name = "ComboBoxType2"
        Me.ComboBoxType2.Size = New System.Drawing.Size(128, 22)
        Me.ComboBoxType2.TabIndex = 45
        '
        'LabelType2
        '
        Me.LabelType2.BackColor = System.Drawing.Color.Transparent
        Me.LabelType2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelType2.ForeColor = System.Drawing.Color.White
        Me.LabelType2.Location = New System.Drawing.Point(30, 4)
        Me.LabelType2.Name = "LabelType2"
        Me.LabelType2.Size = New System.Drawing.Size(80, 16)
        Me.LabelType2.TabIndex = 43
        Me.LabelType2.Text = "TYPE"
        Me.LabelType2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBoxType2
        '
        Me.PictureBoxType2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxType2.BackgroundImage = CType(resources.GetObject("PictureBoxType2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxType2.Location = New System.Drawing.Point(16, 8)
        Me.PictureBoxType2.Name = "PictureBoxType2"
        Me.PictureBoxType2.Size = New System.Drawing.Size(10, 9)
        Me.PictureBoxType2.TabIndex = 44
        Me.PictureBoxType2.TabStop = False
        '
        'ButtonClose
        '
        Me.ButtonClose.BackColor = System.Drawing.Color.Transparent
        Me.ButtonClose.BackgroundImage = CType(resources.GetObject("ButtonClose.BackgroundImage"), System.Drawing.Image)
        Me.ButtonClose.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonClose.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonClose.ForeColor = System.Drawing.Color.White
        Me.ButtonClose.Location = New System.Drawing.Point(600, 528)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(77, 20)
        Me.ButtonClose.TabIndex = 58
        Me.ButtonClose.Text = "CLOSE"
        '
        'FormRemote
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.AutoScroll = True
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(714, 568)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.PanelCh2)
        Me.Controls.Add(Me.LabelCh2)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PanelCh1)
        Me.Controls.Add(Me.LabelCh1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormRemote"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Remote"
        Me.PanelCh1.ResumeLayout(False)
        Me.PanelCh1CIn.ResumeLayout(False)
        Me.PanelZmIn16.ResumeLayout(False)
        Me.PanelZmIn15.ResumeLayout(False)
        Me.PanelZmIn14.ResumeLayout(False)
        Me.PanelZmIn13.ResumeLayout(False)
        Me.PanelZmIn12.ResumeLayout(False)
        Me.PanelZmIn11.ResumeLayout(False)
        Me.PanelCh2.ResumeLayout(False)
        Me.PanelCh2CIn.ResumeLayout(False)
        Me.PanelZmIn26.ResumeLayout(False)
        Me.PanelZmIn25.ResumeLayout(False)
        Me.PanelZmIn24.ResumeLayout(False)
        Me.PanelZmIn23.ResumeLayout(False)
        Me.PanelZmIn22.ResumeLayout(False)
        Me.PanelZmIn21.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
