<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormPaging
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
    Friend WithEvents LabelOutput As System.Windows.Forms.Label
    Friend WithEvents LabelPagingDisable As System.Windows.Forms.Label
    Friend WithEvents LabelTrigger As System.Windows.Forms.Label
    Friend WithEvents LabelOutputCh8 As System.Windows.Forms.Label
    Friend WithEvents LabelOutputCh7 As System.Windows.Forms.Label
    Friend WithEvents LabelOutputCh6 As System.Windows.Forms.Label
    Friend WithEvents LabelOutputCh5 As System.Windows.Forms.Label
    Friend WithEvents LabelOutputCh4 As System.Windows.Forms.Label
    Friend WithEvents LabelOutputCh1 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxOutput1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxOutput5 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxOutput6 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxOutput7 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxOutput8 As System.Windows.Forms.ComboBox
    Friend WithEvents PanelZone1 As System.Windows.Forms.Panel
    Friend WithEvents CheckBoxPagingZone18 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxPagingZone17 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxPagingZone16 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxPagingZone15 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxPagingZone14 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxPagingZone13 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxPagingZone12 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxPagingZone11 As System.Windows.Forms.CheckBox
    Friend WithEvents PanelZone2 As System.Windows.Forms.Panel
    Friend WithEvents CheckBoxPagingZone28 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxPagingZone27 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxPagingZone26 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxPagingZone25 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxPagingZone24 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxPagingZone23 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxPagingZone22 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxPagingZone21 As System.Windows.Forms.CheckBox
    Friend WithEvents PanelZone3 As System.Windows.Forms.Panel
    Friend WithEvents CheckBoxPagingZone38 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxPagingZone37 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxPagingZone36 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxPagingZone35 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxPagingZone34 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxPagingZone33 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxPagingZone32 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxPagingZone31 As System.Windows.Forms.CheckBox
    Friend WithEvents PanelZone4 As System.Windows.Forms.Panel
    Friend WithEvents CheckBoxPagingZone48 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxPagingZone47 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxPagingZone46 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxPagingZone45 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxPagingZone44 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxPagingZone43 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxPagingZone42 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxPagingZone41 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxDisable As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBoxSyncOut As System.Windows.Forms.ComboBox
    Friend WithEvents LabelOutputCh3 As System.Windows.Forms.Label
    Friend WithEvents LabelOutputCh2 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxOutput2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxOutput3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxOutput4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxZone1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxZone2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxZone3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxZone4 As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBoxTrigger As System.Windows.Forms.PictureBox
    Friend WithEvents LabelSyncOut As System.Windows.Forms.Label
    Friend WithEvents PictureBoxSyncOut As System.Windows.Forms.PictureBox
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormPaging))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.LabelOutput = New System.Windows.Forms.Label
        Me.LabelPagingDisable = New System.Windows.Forms.Label
        Me.LabelOutputCh8 = New System.Windows.Forms.Label
        Me.LabelOutputCh7 = New System.Windows.Forms.Label
        Me.LabelOutputCh6 = New System.Windows.Forms.Label
        Me.LabelOutputCh5 = New System.Windows.Forms.Label
        Me.LabelOutputCh4 = New System.Windows.Forms.Label
        Me.LabelOutputCh3 = New System.Windows.Forms.Label
        Me.LabelOutputCh2 = New System.Windows.Forms.Label
        Me.LabelOutputCh1 = New System.Windows.Forms.Label
        Me.CheckBoxDisable = New System.Windows.Forms.CheckBox
        Me.ComboBoxOutput1 = New System.Windows.Forms.ComboBox
        Me.ComboBoxOutput2 = New System.Windows.Forms.ComboBox
        Me.ComboBoxOutput3 = New System.Windows.Forms.ComboBox
        Me.ComboBoxOutput4 = New System.Windows.Forms.ComboBox
        Me.ComboBoxOutput5 = New System.Windows.Forms.ComboBox
        Me.ComboBoxOutput6 = New System.Windows.Forms.ComboBox
        Me.ComboBoxOutput7 = New System.Windows.Forms.ComboBox
        Me.ComboBoxOutput8 = New System.Windows.Forms.ComboBox
        Me.LabelTrigger = New System.Windows.Forms.Label
        Me.PictureBoxTrigger = New System.Windows.Forms.PictureBox
        Me.PanelZone1 = New System.Windows.Forms.Panel
        Me.CheckBoxPagingZone18 = New System.Windows.Forms.CheckBox
        Me.CheckBoxPagingZone17 = New System.Windows.Forms.CheckBox
        Me.CheckBoxPagingZone16 = New System.Windows.Forms.CheckBox
        Me.CheckBoxPagingZone15 = New System.Windows.Forms.CheckBox
        Me.CheckBoxPagingZone14 = New System.Windows.Forms.CheckBox
        Me.CheckBoxPagingZone13 = New System.Windows.Forms.CheckBox
        Me.CheckBoxPagingZone12 = New System.Windows.Forms.CheckBox
        Me.CheckBoxPagingZone11 = New System.Windows.Forms.CheckBox
        Me.ComboBoxZone1 = New System.Windows.Forms.ComboBox
        Me.PanelZone2 = New System.Windows.Forms.Panel
        Me.CheckBoxPagingZone28 = New System.Windows.Forms.CheckBox
        Me.CheckBoxPagingZone27 = New System.Windows.Forms.CheckBox
        Me.CheckBoxPagingZone26 = New System.Windows.Forms.CheckBox
        Me.CheckBoxPagingZone25 = New System.Windows.Forms.CheckBox
        Me.CheckBoxPagingZone24 = New System.Windows.Forms.CheckBox
        Me.CheckBoxPagingZone23 = New System.Windows.Forms.CheckBox
        Me.CheckBoxPagingZone22 = New System.Windows.Forms.CheckBox
        Me.CheckBoxPagingZone21 = New System.Windows.Forms.CheckBox
        Me.ComboBoxZone2 = New System.Windows.Forms.ComboBox
        Me.PanelZone3 = New System.Windows.Forms.Panel
        Me.CheckBoxPagingZone38 = New System.Windows.Forms.CheckBox
        Me.CheckBoxPagingZone37 = New System.Windows.Forms.CheckBox
        Me.CheckBoxPagingZone36 = New System.Windows.Forms.CheckBox
        Me.CheckBoxPagingZone35 = New System.Windows.Forms.CheckBox
        Me.CheckBoxPagingZone34 = New System.Windows.Forms.CheckBox
        Me.CheckBoxPagingZone33 = New System.Windows.Forms.CheckBox
        Me.CheckBoxPagingZone32 = New System.Windows.Forms.CheckBox
        Me.CheckBoxPagingZone31 = New System.Windows.Forms.CheckBox
        Me.ComboBoxZone3 = New System.Windows.Forms.ComboBox
        Me.PanelZone4 = New System.Windows.Forms.Panel
        Me.CheckBoxPagingZone48 = New System.Windows.Forms.CheckBox
        Me.CheckBoxPagingZone47 = New System.Windows.Forms.CheckBox
        Me.CheckBoxPagingZone46 = New System.Windows.Forms.CheckBox
        Me.CheckBoxPagingZone45 = New System.Windows.Forms.CheckBox
        Me.CheckBoxPagingZone44 = New System.Windows.Forms.CheckBox
        Me.CheckBoxPagingZone43 = New System.Windows.Forms.CheckBox
        Me.CheckBoxPagingZone42 = New System.Windows.Forms.CheckBox
        Me.CheckBoxPagingZone41 = New System.Windows.Forms.CheckBox
        Me.ComboBoxZone4 = New System.Windows.Forms.ComboBox
        Me.ButtonClose = New System.Windows.Forms.Button
        Me.ComboBoxSyncOut = New System.Windows.Forms.ComboBox
        Me.LabelSyncOut = New System.Windows.Forms.Label
        Me.PictureBoxSyncOut = New System.Windows.Forms.PictureBox
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBoxTrigger, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelZone1.SuspendLayout()
        Me.PanelZone2.SuspendLayout()
        Me.PanelZone3.SuspendLayout()
        Me.PanelZone4.SuspendLayout()
        CType(Me.PictureBoxSyncOut, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.Controls.Add(Me.LabelOutput)
        Me.Panel1.Controls.Add(Me.LabelPagingDisable)
        Me.Panel1.Controls.Add(Me.LabelOutputCh8)
        Me.Panel1.Controls.Add(Me.LabelOutputCh7)
        Me.Panel1.Controls.Add(Me.LabelOutputCh6)
        Me.Panel1.Controls.Add(Me.LabelOutputCh5)
        Me.Panel1.Controls.Add(Me.LabelOutputCh4)
        Me.Panel1.Controls.Add(Me.LabelOutputCh3)
        Me.Panel1.Controls.Add(Me.LabelOutputCh2)
        Me.Panel1.Controls.Add(Me.LabelOutputCh1)
        Me.Panel1.Controls.Add(Me.CheckBoxDisable)
        Me.Panel1.Location = New System.Drawing.Point(20, 24)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(808, 45)
        Me.Panel1.TabIndex = 0
        '
        'LabelOutput
        '
        Me.LabelOutput.BackColor = System.Drawing.Color.Transparent
        Me.LabelOutput.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelOutput.ForeColor = System.Drawing.Color.White
        Me.LabelOutput.Location = New System.Drawing.Point(88, 26)
        Me.LabelOutput.Name = "LabelOutput"
        Me.LabelOutput.Size = New System.Drawing.Size(60, 16)
        Me.LabelOutput.TabIndex = 10
        Me.LabelOutput.Text = "OUTPUT"
        Me.LabelOutput.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelPagingDisable
        '
        Me.LabelPagingDisable.BackColor = System.Drawing.Color.Transparent
        Me.LabelPagingDisable.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPagingDisable.ForeColor = System.Drawing.Color.White
        Me.LabelPagingDisable.Location = New System.Drawing.Point(48, 8)
        Me.LabelPagingDisable.Name = "LabelPagingDisable"
        Me.LabelPagingDisable.Size = New System.Drawing.Size(104, 16)
        Me.LabelPagingDisable.TabIndex = 9
        Me.LabelPagingDisable.Text = "Paging Disable"
        Me.LabelPagingDisable.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelOutputCh8
        '
        Me.LabelOutputCh8.BackColor = System.Drawing.Color.Transparent
        Me.LabelOutputCh8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelOutputCh8.ForeColor = System.Drawing.Color.White
        Me.LabelOutputCh8.Location = New System.Drawing.Point(750, 26)
        Me.LabelOutputCh8.Name = "LabelOutputCh8"
        Me.LabelOutputCh8.Size = New System.Drawing.Size(36, 16)
        Me.LabelOutputCh8.TabIndex = 8
        Me.LabelOutputCh8.Text = "Ch.1"
        Me.LabelOutputCh8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelOutputCh7
        '
        Me.LabelOutputCh7.BackColor = System.Drawing.Color.Transparent
        Me.LabelOutputCh7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelOutputCh7.ForeColor = System.Drawing.Color.White
        Me.LabelOutputCh7.Location = New System.Drawing.Point(668, 26)
        Me.LabelOutputCh7.Name = "LabelOutputCh7"
        Me.LabelOutputCh7.Size = New System.Drawing.Size(36, 16)
        Me.LabelOutputCh7.TabIndex = 7
        Me.LabelOutputCh7.Text = "Ch.1"
        Me.LabelOutputCh7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelOutputCh6
        '
        Me.LabelOutputCh6.BackColor = System.Drawing.Color.Transparent
        Me.LabelOutputCh6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelOutputCh6.ForeColor = System.Drawing.Color.White
        Me.LabelOutputCh6.Location = New System.Drawing.Point(586, 26)
        Me.LabelOutputCh6.Name = "LabelOutputCh6"
        Me.LabelOutputCh6.Size = New System.Drawing.Size(36, 16)
        Me.LabelOutputCh6.TabIndex = 6
        Me.LabelOutputCh6.Text = "Ch.1"
        Me.LabelOutputCh6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelOutputCh5
        '
        Me.LabelOutputCh5.BackColor = System.Drawing.Color.Transparent
        Me.LabelOutputCh5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelOutputCh5.ForeColor = System.Drawing.Color.White
        Me.LabelOutputCh5.Location = New System.Drawing.Point(504, 26)
        Me.LabelOutputCh5.Name = "LabelOutputCh5"
        Me.LabelOutputCh5.Size = New System.Drawing.Size(36, 16)
        Me.LabelOutputCh5.TabIndex = 5
        Me.LabelOutputCh5.Text = "Ch.1"
        Me.LabelOutputCh5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelOutputCh4
        '
        Me.LabelOutputCh4.BackColor = System.Drawing.Color.Transparent
        Me.LabelOutputCh4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelOutputCh4.ForeColor = System.Drawing.Color.White
        Me.LabelOutputCh4.Location = New System.Drawing.Point(422, 26)
        Me.LabelOutputCh4.Name = "LabelOutputCh4"
        Me.LabelOutputCh4.Size = New System.Drawing.Size(36, 16)
        Me.LabelOutputCh4.TabIndex = 4
        Me.LabelOutputCh4.Text = "Ch.1"
        Me.LabelOutputCh4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelOutputCh3
        '
        Me.LabelOutputCh3.BackColor = System.Drawing.Color.Transparent
        Me.LabelOutputCh3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelOutputCh3.ForeColor = System.Drawing.Color.White
        Me.LabelOutputCh3.Location = New System.Drawing.Point(340, 26)
        Me.LabelOutputCh3.Name = "LabelOutputCh3"
        Me.LabelOutputCh3.Size = New System.Drawing.Size(36, 16)
        Me.LabelOutputCh3.TabIndex = 3
        Me.LabelOutputCh3.Text = "Ch.1"
        Me.LabelOutputCh3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelOutputCh2
        '
        Me.LabelOutputCh2.BackColor = System.Drawing.Color.Transparent
        Me.LabelOutputCh2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelOutputCh2.ForeColor = System.Drawing.Color.White
        Me.LabelOutputCh2.Location = New System.Drawing.Point(258, 26)
        Me.LabelOutputCh2.Name = "LabelOutputCh2"
        Me.LabelOutputCh2.Size = New System.Drawing.Size(36, 16)
        Me.LabelOutputCh2.TabIndex = 2
        Me.LabelOutputCh2.Text = "Ch.1"
        Me.LabelOutputCh2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelOutputCh1
        '
        Me.LabelOutputCh1.BackColor = System.Drawing.Color.Transparent
        Me.LabelOutputCh1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelOutputCh1.ForeColor = System.Drawing.Color.White
        Me.LabelOutputCh1.Location = New System.Drawing.Point(176, 26)
        Me.LabelOutputCh1.Name = "LabelOutputCh1"
        Me.LabelOutputCh1.Size = New System.Drawing.Size(36, 16)
        Me.LabelOutputCh1.TabIndex = 1
        Me.LabelOutputCh1.Text = "Ch.1"
        Me.LabelOutputCh1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBoxDisable
        '
        Me.CheckBoxDisable.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxDisable.Location = New System.Drawing.Point(160, 8)
        Me.CheckBoxDisable.Name = "CheckBoxDisable"
        Me.CheckBoxDisable.Size = New System.Drawing.Size(16, 16)
        Me.CheckBoxDisable.TabIndex = 114
        Me.CheckBoxDisable.UseVisualStyleBackColor = False
        '
        'ComboBoxOutput1
        '
        Me.ComboBoxOutput1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxOutput1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxOutput1.Items.AddRange(New Object() {"NONE", "C-IN1", "C-IN2", "C-IN3", "C-IN4", "C-IN5", "C-IN6", "C-IN7", "C-IN8", "C-IN9", "C-IN10", "C-IN11", "C-IN12"})
        Me.ComboBoxOutput1.Location = New System.Drawing.Point(178, 76)
        Me.ComboBoxOutput1.Name = "ComboBoxOutput1"
        Me.ComboBoxOutput1.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxOutput1.TabIndex = 1
        '
        'ComboBoxOutput2
        '
        Me.ComboBoxOutput2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxOutput2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxOutput2.Items.AddRange(New Object() {"NONE", "C-IN1", "C-IN2", "C-IN3", "C-IN4", "C-IN5", "C-IN6", "C-IN7", "C-IN8", "C-IN9", "C-IN10", "C-IN11", "C-IN12"})
        Me.ComboBoxOutput2.Location = New System.Drawing.Point(260, 76)
        Me.ComboBoxOutput2.Name = "ComboBoxOutput2"
        Me.ComboBoxOutput2.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxOutput2.TabIndex = 2
        '
        'ComboBoxOutput3
        '
        Me.ComboBoxOutput3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxOutput3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxOutput3.Items.AddRange(New Object() {"NONE", "C-IN1", "C-IN2", "C-IN3", "C-IN4", "C-IN5", "C-IN6", "C-IN7", "C-IN8", "C-IN9", "C-IN10", "C-IN11", "C-IN12"})
        Me.ComboBoxOutput3.Location = New System.Drawing.Point(342, 76)
        Me.ComboBoxOutput3.Name = "ComboBoxOutput3"
        Me.ComboBoxOutput3.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxOutput3.TabIndex = 3
        '
        'ComboBoxOutput4
        '
        Me.ComboBoxOutput4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxOutput4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxOutput4.Items.AddRange(New Object() {"NONE", "C-IN1", "C-IN2", "C-IN3", "C-IN4", "C-IN5", "C-IN6", "C-IN7", "C-IN8", "C-IN9", "C-IN10", "C-IN11", "C-IN12"})
        Me.ComboBoxOutput4.Location = New System.Drawing.Point(424, 76)
        Me.ComboBoxOutput4.Name = "ComboBoxOutput4"
        Me.ComboBoxOutput4.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxOutput4.TabIndex = 4
        '
        'ComboBoxOutput5
        '
        Me.ComboBoxOutput5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxOutput5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxOutput5.Items.AddRange(New Object() {"NONE", "C-IN1", "C-IN2", "C-IN3", "C-IN4", "C-IN5", "C-IN6", "C-IN7", "C-IN8", "C-IN9", "C-IN10", "C-IN11", "C-IN12"})
        Me.ComboBoxOutput5.Location = New System.Drawing.Point(506, 76)
        Me.ComboBoxOutput5.Name = "ComboBoxOutput5"
        Me.ComboBoxOutput5.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxOutput5.TabIndex = 5
        '
        'ComboBoxOutput6
        '
        Me.ComboBoxOutput6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxOutput6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxOutput6.Items.AddRange(New Object() {"NONE", "C-IN1", "C-IN2", "C-IN3", "C-IN4", "C-IN5", "C-IN6", "C-IN7", "C-IN8", "C-IN9", "C-IN10", "C-IN11", "C-IN12"})
        Me.ComboBoxOutput6.Location = New System.Drawing.Point(588, 76)
        Me.ComboBoxOutput6.Name = "ComboBoxOutput6"
        Me.ComboBoxOutput6.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxOutput6.TabIndex = 6
        '
        'ComboBoxOutput7
        '
        Me.ComboBoxOutput7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxOutput7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxOutput7.Items.AddRange(New Object() {"NONE", "C-IN1", "C-IN2", "C-IN3", "C-IN4", "C-IN5", "C-IN6", "C-IN7", "C-IN8", "C-IN9", "C-IN10", "C-IN11", "C-IN12"})
        Me.ComboBoxOutput7.Location = New System.Drawing.Point(670, 76)
        Me.ComboBoxOutput7.Name = "ComboBoxOutput7"
        Me.ComboBoxOutput7.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxOutput7.TabIndex = 7
        '
        'ComboBoxOutput8
        '
        Me.ComboBoxOutput8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxOutput8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxOutput8.Items.AddRange(New Object() {"NONE", "C-IN1", "C-IN2", "C-IN3", "C-IN4", "C-IN5", "C-IN6", "C-IN7", "C-IN8", "C-IN9", "C-IN10", "C-IN11", "C-IN12"})
        Me.ComboBoxOutput8.Location = New System.Drawing.Point(752, 76)
        Me.ComboBoxOutput8.Name = "ComboBoxOutput8"
        Me.ComboBoxOutput8.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxOutput8.TabIndex = 8
        '
        'LabelTrigger
        '
        Me.LabelTrigger.BackColor = System.Drawing.Color.Transparent
        Me.LabelTrigger.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTrigger.ForeColor = System.Drawing.Color.White
        Me.LabelTrigger.Location = New System.Drawing.Point(72, 88)
        Me.LabelTrigger.Name = "LabelTrigger"
        Me.LabelTrigger.Size = New System.Drawing.Size(90, 16)
        Me.LabelTrigger.TabIndex = 108
        Me.LabelTrigger.Text = "Trigger"
        Me.LabelTrigger.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBoxTrigger
        '
        Me.PictureBoxTrigger.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxTrigger.BackgroundImage = CType(resources.GetObject("PictureBoxTrigger.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxTrigger.Location = New System.Drawing.Point(56, 90)
        Me.PictureBoxTrigger.Name = "PictureBoxTrigger"
        Me.PictureBoxTrigger.Size = New System.Drawing.Size(10, 9)
        Me.PictureBoxTrigger.TabIndex = 107
        Me.PictureBoxTrigger.TabStop = False
        '
        'PanelZone1
        '
        Me.PanelZone1.BackgroundImage = CType(resources.GetObject("PanelZone1.BackgroundImage"), System.Drawing.Image)
        Me.PanelZone1.Controls.Add(Me.CheckBoxPagingZone18)
        Me.PanelZone1.Controls.Add(Me.CheckBoxPagingZone17)
        Me.PanelZone1.Controls.Add(Me.CheckBoxPagingZone16)
        Me.PanelZone1.Controls.Add(Me.CheckBoxPagingZone15)
        Me.PanelZone1.Controls.Add(Me.CheckBoxPagingZone14)
        Me.PanelZone1.Controls.Add(Me.CheckBoxPagingZone13)
        Me.PanelZone1.Controls.Add(Me.CheckBoxPagingZone12)
        Me.PanelZone1.Controls.Add(Me.CheckBoxPagingZone11)
        Me.PanelZone1.Controls.Add(Me.ComboBoxZone1)
        Me.PanelZone1.Location = New System.Drawing.Point(34, 110)
        Me.PanelZone1.Name = "PanelZone1"
        Me.PanelZone1.Size = New System.Drawing.Size(786, 25)
        Me.PanelZone1.TabIndex = 109
        '
        'CheckBoxPagingZone18
        '
        Me.CheckBoxPagingZone18.Location = New System.Drawing.Point(736, 6)
        Me.CheckBoxPagingZone18.Name = "CheckBoxPagingZone18"
        Me.CheckBoxPagingZone18.Size = New System.Drawing.Size(12, 12)
        Me.CheckBoxPagingZone18.TabIndex = 8
        '
        'CheckBoxPagingZone17
        '
        Me.CheckBoxPagingZone17.Location = New System.Drawing.Point(656, 6)
        Me.CheckBoxPagingZone17.Name = "CheckBoxPagingZone17"
        Me.CheckBoxPagingZone17.Size = New System.Drawing.Size(12, 12)
        Me.CheckBoxPagingZone17.TabIndex = 7
        '
        'CheckBoxPagingZone16
        '
        Me.CheckBoxPagingZone16.Location = New System.Drawing.Point(576, 6)
        Me.CheckBoxPagingZone16.Name = "CheckBoxPagingZone16"
        Me.CheckBoxPagingZone16.Size = New System.Drawing.Size(12, 12)
        Me.CheckBoxPagingZone16.TabIndex = 6
        '
        'CheckBoxPagingZone15
        '
        Me.CheckBoxPagingZone15.Location = New System.Drawing.Point(496, 6)
        Me.CheckBoxPagingZone15.Name = "CheckBoxPagingZone15"
        Me.CheckBoxPagingZone15.Size = New System.Drawing.Size(12, 12)
        Me.CheckBoxPagingZone15.TabIndex = 5
        '
        'CheckBoxPagingZone14
        '
        Me.CheckBoxPagingZone14.Location = New System.Drawing.Point(416, 6)
        Me.CheckBoxPagingZone14.Name = "CheckBoxPagingZone14"
        Me.CheckBoxPagingZone14.Size = New System.Drawing.Size(12, 12)
        Me.CheckBoxPagingZone14.TabIndex = 4
        '
        'CheckBoxPagingZone13
        '
        Me.CheckBoxPagingZone13.Location = New System.Drawing.Point(336, 6)
        Me.CheckBoxPagingZone13.Name = "CheckBoxPagingZone13"
        Me.CheckBoxPagingZone13.Size = New System.Drawing.Size(12, 12)
        Me.CheckBoxPagingZone13.TabIndex = 3
        '
        'CheckBoxPagingZone12
        '
        Me.CheckBoxPagingZone12.Location = New System.Drawing.Point(256, 6)
        Me.CheckBoxPagingZone12.Name = "CheckBoxPagingZone12"
        Me.CheckBoxPagingZone12.Size = New System.Drawing.Size(12, 12)
        Me.CheckBoxPagingZone12.TabIndex = 2
        '
        'CheckBoxPagingZone11
        '
        Me.CheckBoxPagingZone11.Location = New System.Drawing.Point(168, 8)
        Me.CheckBoxPagingZone11.Name = "CheckBoxPagingZone11"
        Me.CheckBoxPagingZone11.Size = New System.Drawing.Size(12, 12)
        Me.CheckBoxPagingZone11.TabIndex = 1
        '
        'ComboBoxZone1
        '
        Me.ComboBoxZone1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxZone1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxZone1.Items.AddRange(New Object() {"NONE", "VOX", "C-IN1", "C-IN2", "C-IN3", "C-IN4", "C-IN5", "C-IN6", "C-IN7", "C-IN8", "C-IN9", "C-IN10", "C-IN11", "C-IN12"})
        Me.ComboBoxZone1.Location = New System.Drawing.Point(22, 1)
        Me.ComboBoxZone1.Name = "ComboBoxZone1"
        Me.ComboBoxZone1.Size = New System.Drawing.Size(92, 22)
        Me.ComboBoxZone1.TabIndex = 0
        '
        'PanelZone2
        '
        Me.PanelZone2.BackgroundImage = CType(resources.GetObject("PanelZone2.BackgroundImage"), System.Drawing.Image)
        Me.PanelZone2.Controls.Add(Me.CheckBoxPagingZone28)
        Me.PanelZone2.Controls.Add(Me.CheckBoxPagingZone27)
        Me.PanelZone2.Controls.Add(Me.CheckBoxPagingZone26)
        Me.PanelZone2.Controls.Add(Me.CheckBoxPagingZone25)
        Me.PanelZone2.Controls.Add(Me.CheckBoxPagingZone24)
        Me.PanelZone2.Controls.Add(Me.CheckBoxPagingZone23)
        Me.PanelZone2.Controls.Add(Me.CheckBoxPagingZone22)
        Me.PanelZone2.Controls.Add(Me.CheckBoxPagingZone21)
        Me.PanelZone2.Controls.Add(Me.ComboBoxZone2)
        Me.PanelZone2.Location = New System.Drawing.Point(34, 143)
        Me.PanelZone2.Name = "PanelZone2"
        Me.PanelZone2.Size = New System.Drawing.Size(786, 25)
        Me.PanelZone2.TabIndex = 110
        '
        'CheckBoxPagingZone28
        '
        Me.CheckBoxPagingZone28.Location = New System.Drawing.Point(736, 6)
        Me.CheckBoxPagingZone28.Name = "CheckBoxPagingZone28"
        Me.CheckBoxPagingZone28.Size = New System.Drawing.Size(12, 12)
        Me.CheckBoxPagingZone28.TabIndex = 8
        '
        'CheckBoxPagingZone27
        '
        Me.CheckBoxPagingZone27.Location = New System.Drawing.Point(656, 6)
        Me.CheckBoxPagingZone27.Name = "CheckBoxPagingZone27"
        Me.CheckBoxPagingZone27.Size = New System.Drawing.Size(12, 12)
        Me.CheckBoxPagingZone27.TabIndex = 7
        '
        'CheckBoxPagingZone26
        '
        Me.CheckBoxPagingZone26.Location = New System.Drawing.Point(576, 6)
        Me.CheckBoxPagingZone26.Name = "CheckBoxPagingZone26"
        Me.CheckBoxPagingZone26.Size = New System.Drawing.Size(12, 12)
        Me.CheckBoxPagingZone26.TabIndex = 6
        '
        'CheckBoxPagingZone25
        '
        Me.CheckBoxPagingZone25.Location = New System.Drawing.Point(496, 6)
        Me.CheckBoxPagingZone25.Name = "CheckBoxPagingZone25"
        Me.CheckBoxPagingZone25.Size = New System.Drawing.Size(12, 12)
        Me.CheckBoxPagingZone25.TabIndex = 5
        '
        'CheckBoxPagingZone24
        '
        Me.CheckBoxPagingZone24.Location = New System.Drawing.Point(416, 6)
        Me.CheckBoxPagingZone24.Name = "CheckBoxPagingZone24"
        Me.CheckBoxPagingZone24.Size = New System.Drawing.Size(12, 12)
        Me.CheckBoxPagingZone24.TabIndex = 4
        '
        'CheckBoxPagingZone23
        '
        Me.CheckBoxPagingZone23.Location = New System.Drawing.Point(336, 6)
        Me.CheckBoxPagingZone23.Name = "CheckBoxPagingZone23"
        Me.CheckBoxPagingZone23.Size = New System.Drawing.Size(12, 12)
        Me.CheckBoxPagingZone23.TabIndex = 3
        '
        'CheckBoxPagingZone22
        '
        Me.CheckBoxPagingZone22.Location = New System.Drawing.Point(256, 6)
        Me.CheckBoxPagingZone22.Name = "CheckBoxPagingZone22"
        Me.CheckBoxPagingZone22.Size = New System.Drawing.Size(12, 12)
        Me.CheckBoxPagingZone22.TabIndex = 2
        '
        'CheckBoxPagingZone21
        '
        Me.CheckBoxPagingZone21.Location = New System.Drawing.Point(168, 8)
        Me.CheckBoxPagingZone21.Name = "CheckBoxPagingZone21"
        Me.CheckBoxPagingZone21.Size = New System.Drawing.Size(12, 12)
        Me.CheckBoxPagingZone21.TabIndex = 1
        '
        'ComboBoxZone2
        '
        Me.ComboBoxZone2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxZone2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxZone2.Items.AddRange(New Object() {"NONE", "VOX", "C-IN1", "C-IN2", "C-IN3", "C-IN4", "C-IN5", "C-IN6", "C-IN7", "C-IN8", "C-IN9", "C-IN10", "C-IN11", "C-IN12"})
        Me.ComboBoxZone2.Location = New System.Drawing.Point(22, 1)
        Me.ComboBoxZone2.Name = "ComboBoxZone2"
        Me.ComboBoxZone2.Size = New System.Drawing.Size(92, 22)
        Me.ComboBoxZone2.TabIndex = 0
        '
        'PanelZone3
        '
        Me.PanelZone3.BackgroundImage = CType(resources.GetObject("PanelZone3.BackgroundImage"), System.Drawing.Image)
        Me.PanelZone3.Controls.Add(Me.CheckBoxPagingZone38)
        Me.PanelZone3.Controls.Add(Me.CheckBoxPagingZone37)
        Me.PanelZone3.Controls.Add(Me.CheckBoxPagingZone36)
        Me.PanelZone3.Controls.Add(Me.CheckBoxPagingZone35)
        Me.PanelZone3.Controls.Add(Me.CheckBoxPagingZone34)
        Me.PanelZone3.Controls.Add(Me.CheckBoxPagingZone33)
        Me.PanelZone3.Controls.Add(Me.CheckBoxPagingZone32)
        Me.PanelZone3.Controls.Add(Me.CheckBoxPagingZone31)
        Me.PanelZone3.Controls.Add(Me.ComboBoxZone3)
        Me.PanelZone3.Location = New System.Drawing.Point(34, 176)
        Me.PanelZone3.Name = "PanelZone3"
        Me.PanelZone3.Size = New System.Drawing.Size(786, 25)
        Me.PanelZone3.TabIndex = 111
        '
        'CheckBoxPagingZone38
        '
        Me.CheckBoxPagingZone38.Location = New System.Drawing.Point(736, 6)
        Me.CheckBoxPagingZone38.Name = "CheckBoxPagingZone38"
        Me.CheckBoxPagingZone38.Size = New System.Drawing.Size(12, 12)
        Me.CheckBoxPagingZone38.TabIndex = 8
        '
        'CheckBoxPagingZone37
        '
        Me.CheckBoxPagingZone37.Location = New System.Drawing.Point(656, 6)
        Me.CheckBoxPagingZone37.Name = "CheckBoxPagingZone37"
        Me.CheckBoxPagingZone37.Size = New System.Drawing.Size(12, 12)
        Me.CheckBoxPagingZone37.TabIndex = 7
        '
        'CheckBoxPagingZone36
        '
        Me.CheckBoxPagingZone36.Location = New System.Drawing.Point(576, 6)
        Me.CheckBoxPagingZone36.Name = "CheckBoxPagingZone36"
        Me.CheckBoxPagingZone36.Size = New System.Drawing.Size(12, 12)
        Me.CheckBoxPagingZone36.TabIndex = 6
        '
        'CheckBoxPagingZone35
        '
        Me.CheckBoxPagingZone35.Location = New System.Drawing.Point(496, 6)
        Me.CheckBoxPagingZone35.Name = "CheckBoxPagingZone35"
        Me.CheckBoxPagingZone35.Size = New System.Drawing.Size(12, 12)
        Me.CheckBoxPagingZone35.TabIndex = 5
        '
        'CheckBoxPagingZone34
        '
        Me.CheckBoxPagingZone34.Location = New System.Drawing.Point(416, 6)
        Me.CheckBoxPagingZone34.Name = "CheckBoxPagingZone34"
        Me.CheckBoxPagingZone34.Size = New System.Drawing.Size(12, 12)
        Me.CheckBoxPagingZone34.TabIndex = 4
        '
        'CheckBoxPagingZone33
        '
        Me.CheckBoxPagingZone33.Location = New System.Drawing.Point(336, 6)
        Me.CheckBoxPagingZone33.Name = "CheckBoxPagingZone33"
        Me.CheckBoxPagingZone33.Size = New System.Drawing.Size(12, 12)
        Me.CheckBoxPagingZone33.TabIndex = 3
        '
        'CheckBoxPagingZone32
        '
        Me.CheckBoxPagingZone32.Location = New System.Drawing.Point(256, 6)
        Me.CheckBoxPagingZone32.Name = "CheckBoxPagingZone32"
        Me.CheckBoxPagingZone32.Size = New System.Drawing.Size(12, 12)
        Me.CheckBoxPagingZone32.TabIndex = 2
        '
        'CheckBoxPagingZone31
        '
        Me.CheckBoxPagingZone31.Location = New System.Drawing.Point(168, 8)
        Me.CheckBoxPagingZone31.Name = "CheckBoxPagingZone31"
        Me.CheckBoxPagingZone31.Size = New System.Drawing.Size(12, 12)
        Me.CheckBoxPagingZone31.TabIndex = 1
        '
        'ComboBoxZone3
        '
        Me.ComboBoxZone3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxZone3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxZone3.Items.AddRange(New Object() {"NONE", "VOX", "C-IN1", "C-IN2", "C-IN3", "C-IN4", "C-IN5", "C-IN6", "C-IN7", "C-IN8", "C-IN9", "C-IN10", "C-IN11", "C-IN12"})
        Me.ComboBoxZone3.Location = New System.Drawing.Point(22, 1)
        Me.ComboBoxZone3.Name = "ComboBoxZone3"
        Me.ComboBoxZone3.Size = New System.Drawing.Size(92, 22)
        Me.ComboBoxZone3.TabIndex = 0
        '
        'PanelZone4
        '
        Me.PanelZone4.BackgroundImage = CType(resources.GetObject("PanelZone4.BackgroundImage"), System.Drawing.Image)
        Me.PanelZone4.Controls.Add(Me.CheckBoxPagingZone48)
        Me.PanelZone4.Controls.Add(Me.CheckBoxPagingZone47)
        Me.PanelZone4.Controls.Add(Me.CheckBoxPagingZone46)
        Me.PanelZone4.Controls.Add(Me.CheckBoxPagingZone45)
        Me.PanelZone4.Controls.Add(Me.CheckBoxPagingZone44)
        Me.PanelZone4.Controls.Add(Me.CheckBoxPagingZone43)
        Me.PanelZone4.Controls.Add(Me.CheckBoxPagingZone42)
        Me.PanelZone4.Controls.Add(Me.CheckBoxPagingZone41)
        Me.PanelZone4.Controls.Add(Me.ComboBoxZone4)
        Me.PanelZone4.Location = New System.Drawing.Point(34, 208)
        Me.PanelZone4.Name = "PanelZone4"
        Me.PanelZone4.Size = New System.Drawing.Size(786, 25)
        Me.PanelZone4.TabIndex = 112
        '
        'CheckBoxPagingZone48
        '
        Me.CheckBoxPagingZone48.Location = New System.Drawing.Point(736, 6)
        Me.CheckBoxPagingZone48.Name = "CheckBoxPagingZone48"
        Me.CheckBoxPagingZone48.Size = New System.Drawing.Size(12, 12)
        Me.CheckBoxPagingZone48.TabIndex = 8
        '
        'CheckBoxPagingZone47
        '
        Me.CheckBoxPagingZone47.Location = New System.Drawing.Point(656, 6)
        Me.CheckBoxPagingZone47.Name = "CheckBoxPagingZone47"
        Me.CheckBoxPagingZone47.Size = New System.Drawing.Size(12, 12)
        Me.CheckBoxPagingZone47.TabIndex = 7
        '
        'CheckBoxPagingZone46
        '
        Me.CheckBoxPagingZone46.Location = New System.Drawing.Point(576, 6)
        Me.CheckBoxPagingZone46.Name = "CheckBoxPagingZone46"
        Me.CheckBoxPagingZone46.Size = New System.Drawing.Size(12, 12)
        Me.CheckBoxPagingZone46.TabIndex = 6
        '
        'CheckBoxPagingZone45
        '
        Me.CheckBoxPagingZone45.Location = New System.Drawing.Point(496, 6)
        Me.CheckBoxPagingZone45.Name = "CheckBoxPagingZone45"
        Me.CheckBoxPagingZone45.Size = New System.Drawing.Size(12, 12)
        Me.CheckBoxPagingZone45.TabIndex = 5
        '
        'CheckBoxPagingZone44
        '
        Me.CheckBoxPagingZone44.Location = New System.Drawing.Point(416, 6)
        Me.CheckBoxPagingZone44.Name = "CheckBoxPagingZone44"
        Me.CheckBoxPagingZone44.Size = New System.Drawing.Size(12, 12)
        Me.CheckBoxPagingZone44.TabIndex = 4
        '
        'CheckBoxPagingZone43
        '
        Me.CheckBoxPagingZone43.Location = New System.Drawing.Point(336, 6)
        Me.CheckBoxPagingZone43.Name = "CheckBoxPagingZone43"
        Me.CheckBoxPagingZone43.Size = New System.Drawing.Size(12, 12)
        Me.CheckBoxPagingZone43.TabIndex = 3
        '
        'CheckBoxPagingZone42
        '
        Me.CheckBoxPagingZone42.Location = New System.Drawing.Point(256, 6)
        Me.CheckBoxPagingZone42.Name = "CheckBoxPagingZone42"
        Me.CheckBoxPagingZone42.Size = New System.Drawing.Size(12, 12)
        Me.CheckBoxPagingZone42.TabIndex = 2
        '
        'CheckBoxPagingZone41
        '
        Me.CheckBoxPagingZone41.Location = New System.Drawing.Point(168, 8)
        Me.CheckBoxPagingZone41.Name = "CheckBoxPagingZone41"
        Me.CheckBoxPagingZone41.Size = New System.Drawing.Size(12, 12)
        Me.CheckBoxPagingZone41.TabIndex = 1
        '
        'ComboBoxZone4
        '
        Me.ComboBoxZone4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxZone4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxZone4.Items.AddRange(New Object() {"NONE", "VOX", "C-IN1", "C-IN2", "C-IN3", "C-IN4", "C-IN5", "C-IN6", "C-IN7", "C-IN8", "C-IN9", "C-IN10", "C-IN11", "C-IN12"})
        Me.ComboBoxZone4.Location = New System.Drawing.Point(22, 1)
        Me.ComboBoxZone4.Name = "ComboBoxZone4"
        Me.ComboBoxZone4.Size = New System.Drawing.Size(92, 22)
        Me.ComboBoxZone4.TabIndex = 0
        '
        'ButtonClose
        '
        Me.ButtonClose.BackColor = System.Drawing.Color.Transparent
        Me.ButtonClose.BackgroundImage = CType(resources.GetObject("ButtonClose.BackgroundImage"), System.Drawing.Image)
        Me.ButtonClose.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonClose.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonClose.ForeColor = System.Drawing.Color.White
        Me.ButtonClose.Location = New System.Drawing.Point(744, 272)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(77, 20)
        Me.ButtonClose.TabIndex = 113
        Me.ButtonClose.Text = "CLOSE"
        Me.ButtonClose.UseVisualStyleBackColor = False
        '
        'ComboBoxSyncOut
        '
        Me.ComboBoxSyncOut.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSyncOut.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxSyncOut.Location = New System.Drawing.Point(56, 264)
        Me.ComboBoxSyncOut.Name = "ComboBoxSyncOut"
        Me.ComboBoxSyncOut.Size = New System.Drawing.Size(88, 22)
        Me.ComboBoxSyncOut.TabIndex = 115
        '
        'LabelSyncOut
        '
        Me.LabelSyncOut.BackColor = System.Drawing.Color.Transparent
        Me.LabelSyncOut.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSyncOut.ForeColor = System.Drawing.Color.White
        Me.LabelSyncOut.Location = New System.Drawing.Point(72, 244)
        Me.LabelSyncOut.Name = "LabelSyncOut"
        Me.LabelSyncOut.Size = New System.Drawing.Size(90, 16)
        Me.LabelSyncOut.TabIndex = 117
        Me.LabelSyncOut.Text = "SYNCOUT"
        Me.LabelSyncOut.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBoxSyncOut
        '
        Me.PictureBoxSyncOut.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxSyncOut.BackgroundImage = CType(resources.GetObject("PictureBoxSyncOut.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxSyncOut.Location = New System.Drawing.Point(56, 248)
        Me.PictureBoxSyncOut.Name = "PictureBoxSyncOut"
        Me.PictureBoxSyncOut.Size = New System.Drawing.Size(10, 9)
        Me.PictureBoxSyncOut.TabIndex = 116
        Me.PictureBoxSyncOut.TabStop = False
        '
        'FormPaging
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.AutoScroll = True
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(856, 310)
        Me.Controls.Add(Me.LabelSyncOut)
        Me.Controls.Add(Me.PictureBoxSyncOut)
        Me.Controls.Add(Me.ComboBoxSyncOut)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.PanelZone4)
        Me.Controls.Add(Me.PanelZone3)
        Me.Controls.Add(Me.PanelZone2)
        Me.Controls.Add(Me.PanelZone1)
        Me.Controls.Add(Me.LabelTrigger)
        Me.Controls.Add(Me.PictureBoxTrigger)
        Me.Controls.Add(Me.ComboBoxOutput8)
        Me.Controls.Add(Me.ComboBoxOutput7)
        Me.Controls.Add(Me.ComboBoxOutput6)
        Me.Controls.Add(Me.ComboBoxOutput5)
        Me.Controls.Add(Me.ComboBoxOutput4)
        Me.Controls.Add(Me.ComboBoxOutput3)
        Me.Controls.Add(Me.ComboBoxOutput2)
        Me.Controls.Add(Me.ComboBoxOutput1)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormPaging"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Paging"
        Me.Panel1.ResumeLayout(False)
        CType(Me.PictureBoxTrigger, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelZone1.ResumeLayout(False)
        Me.PanelZone2.ResumeLayout(False)
        Me.PanelZone3.ResumeLayout(False)
        Me.PanelZone4.ResumeLayout(False)
        CType(Me.PictureBoxSyncOut, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
