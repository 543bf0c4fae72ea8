Partial Class FormConfig
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormConfig))
        Me.LabelPasswordComment = New System.Windows.Forms.Label
        Me.TextBoxPassword = New System.Windows.Forms.TextBox
        Me.ButtonMainBodySound = New System.Windows.Forms.Button
        Me.ButtonSlot1 = New System.Windows.Forms.Button
        Me.ButtonSlot2 = New System.Windows.Forms.Button
        Me.ButtonSlot3 = New System.Windows.Forms.Button
        Me.ButtonSlot4 = New System.Windows.Forms.Button
        Me.ButtonSlot5 = New System.Windows.Forms.Button
        Me.ButtonSlot6 = New System.Windows.Forms.Button
        Me.ButtonSlot7 = New System.Windows.Forms.Button
        Me.ButtonSlot8 = New System.Windows.Forms.Button
        Me.ButtonMainBodyControl = New System.Windows.Forms.Button
        Me.ButtonRemote = New System.Windows.Forms.Button
        Me.LabelModelSelect = New System.Windows.Forms.Label
        Me.ComboBoxModelSelect = New System.Windows.Forms.ComboBox
        Me.LabelMode = New System.Windows.Forms.Label
        Me.ComboBoxMatrixSubMode = New System.Windows.Forms.ComboBox
        Me.ComboBoxMode = New System.Windows.Forms.ComboBox
        Me.LabelMatrixSubMode = New System.Windows.Forms.Label
        Me.LabelSlot1 = New System.Windows.Forms.Label
        Me.PictureBoxModuleSetting = New System.Windows.Forms.PictureBox
        Me.LabelLink = New System.Windows.Forms.Label
        Me.LabelModuleSetting = New System.Windows.Forms.Label
        Me.LabelModule = New System.Windows.Forms.Label
        Me.LabelName1 = New System.Windows.Forms.Label
        Me.LabelName2 = New System.Windows.Forms.Label
        Me.MMenu = New System.Windows.Forms.MainMenu
        Me.MenuItemFile = New System.Windows.Forms.MenuItem
        Me.MenuItemOpen = New System.Windows.Forms.MenuItem
        Me.MenuItemSave = New System.Windows.Forms.MenuItem
        Me.MenuItemAltSave = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.MenuItemPrint = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MenuItemExit = New System.Windows.Forms.MenuItem
        Me.MenuItemCommunication = New System.Windows.Forms.MenuItem
        Me.MenuItemDownload = New System.Windows.Forms.MenuItem
        Me.MenuItemUpload = New System.Windows.Forms.MenuItem
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItemCommSetting = New System.Windows.Forms.MenuItem
        Me.MenuItemHelp = New System.Windows.Forms.MenuItem
        Me.MenuItemVersion = New System.Windows.Forms.MenuItem
        Me.PanelModelSelect = New System.Windows.Forms.Panel
        Me.PanelMode = New System.Windows.Forms.Panel
        Me.PanelMatrixSubMode = New System.Windows.Forms.Panel
        Me.LabelSlotSetting = New System.Windows.Forms.Label
        Me.PictureBoxSlotSetting = New System.Windows.Forms.PictureBox
        Me.LabelKeyLock = New System.Windows.Forms.Label
        Me.PictureBoxKeyLock = New System.Windows.Forms.PictureBox
        Me.PictureBoxModule = New System.Windows.Forms.PictureBox
        Me.PictureBoxLink = New System.Windows.Forms.PictureBox
        Me.PictureBoxName1 = New System.Windows.Forms.PictureBox
        Me.PictureBoxName2 = New System.Windows.Forms.PictureBox
        Me.PictureBoxCh1 = New System.Windows.Forms.PictureBox
        Me.PictureBoxCh2 = New System.Windows.Forms.PictureBox
        Me.PictureBoxCh3 = New System.Windows.Forms.PictureBox
        Me.PictureBoxCh4 = New System.Windows.Forms.PictureBox
        Me.PictureBoxCh5 = New System.Windows.Forms.PictureBox
        Me.PictureBoxCh6 = New System.Windows.Forms.PictureBox
        Me.PictureBoxCh7 = New System.Windows.Forms.PictureBox
        Me.PictureBoxCh8 = New System.Windows.Forms.PictureBox
        Me.PanelSlot1 = New System.Windows.Forms.Panel
        Me.ComboBoxModule1 = New System.Windows.Forms.ComboBox
        Me.PanelSlot2 = New System.Windows.Forms.Panel
        Me.ComboBoxModule2 = New System.Windows.Forms.ComboBox
        Me.LabelSlot2 = New System.Windows.Forms.Label
        Me.PanelSlot3 = New System.Windows.Forms.Panel
        Me.ComboBoxModule3 = New System.Windows.Forms.ComboBox
        Me.LabelSlot3 = New System.Windows.Forms.Label
        Me.PanelSlot4 = New System.Windows.Forms.Panel
        Me.ComboBoxModule4 = New System.Windows.Forms.ComboBox
        Me.LabelSlot4 = New System.Windows.Forms.Label
        Me.PanelSlot5 = New System.Windows.Forms.Panel
        Me.ComboBoxModule5 = New System.Windows.Forms.ComboBox
        Me.LabelSlot5 = New System.Windows.Forms.Label
        Me.PanelSlot6 = New System.Windows.Forms.Panel
        Me.ComboBoxModule6 = New System.Windows.Forms.ComboBox
        Me.LabelSlot6 = New System.Windows.Forms.Label
        Me.PanelSlot7 = New System.Windows.Forms.Panel
        Me.ComboBoxModule7 = New System.Windows.Forms.ComboBox
        Me.LabelSlot7 = New System.Windows.Forms.Label
        Me.PanelSlot8 = New System.Windows.Forms.Panel
        Me.ComboBoxModule8 = New System.Windows.Forms.ComboBox
        Me.LabelSlot8 = New System.Windows.Forms.Label
        Me.CheckBoxKeyAll = New System.Windows.Forms.CheckBox
        Me.LabelAll = New System.Windows.Forms.Label
        Me.LabelCh1 = New System.Windows.Forms.Label
        Me.LabelCh2 = New System.Windows.Forms.Label
        Me.LabelCh3 = New System.Windows.Forms.Label
        Me.LabelCh4 = New System.Windows.Forms.Label
        Me.LabelCh5 = New System.Windows.Forms.Label
        Me.LabelCh6 = New System.Windows.Forms.Label
        Me.LabelCh7 = New System.Windows.Forms.Label
        Me.LabelCh8 = New System.Windows.Forms.Label
        Me.LabelInput = New System.Windows.Forms.Label
        Me.CheckBoxKeyIn1 = New System.Windows.Forms.CheckBox
        Me.CheckBoxKeyIn2 = New System.Windows.Forms.CheckBox
        Me.CheckBoxKeyIn3 = New System.Windows.Forms.CheckBox
        Me.CheckBoxKeyIn4 = New System.Windows.Forms.CheckBox
        Me.CheckBoxKeyIn5 = New System.Windows.Forms.CheckBox
        Me.CheckBoxKeyIn6 = New System.Windows.Forms.CheckBox
        Me.CheckBoxKeyIn7 = New System.Windows.Forms.CheckBox
        Me.CheckBoxKeyIn8 = New System.Windows.Forms.CheckBox
        Me.LabelOutput = New System.Windows.Forms.Label
        Me.LabelUtility = New System.Windows.Forms.Label
        Me.LabelPower = New System.Windows.Forms.Label
        Me.LabelPassword = New System.Windows.Forms.Label
        Me.CheckBoxKeyOut1 = New System.Windows.Forms.CheckBox
        Me.CheckBoxKeyOut2 = New System.Windows.Forms.CheckBox
        Me.CheckBoxKeyOut3 = New System.Windows.Forms.CheckBox
        Me.CheckBoxKeyOut4 = New System.Windows.Forms.CheckBox
        Me.CheckBoxKeyOut5 = New System.Windows.Forms.CheckBox
        Me.CheckBoxKeyOut6 = New System.Windows.Forms.CheckBox
        Me.CheckBoxKeyOut7 = New System.Windows.Forms.CheckBox
        Me.CheckBoxKeyOut8 = New System.Windows.Forms.CheckBox
        Me.CheckBoxKeyUtility = New System.Windows.Forms.CheckBox
        Me.CheckBoxKeyPower = New System.Windows.Forms.CheckBox
        Me.PanelModuleSetting = New System.Windows.Forms.Panel
        Me.PanelSlotSetting = New System.Windows.Forms.Panel
        Me.TextBoxOutName2 = New System.Windows.Forms.TextBox
        Me.TextBoxOutName1 = New System.Windows.Forms.TextBox
        Me.CheckBoxOutLink1 = New System.Windows.Forms.CheckBox
        Me.CheckBoxOutLink4 = New System.Windows.Forms.CheckBox
        Me.CheckBoxOutLink3 = New System.Windows.Forms.CheckBox
        Me.CheckBoxOutLink2 = New System.Windows.Forms.CheckBox
        Me.CheckBoxInLink4 = New System.Windows.Forms.CheckBox
        Me.CheckBoxInLink3 = New System.Windows.Forms.CheckBox
        Me.CheckBoxInLink2 = New System.Windows.Forms.CheckBox
        Me.CheckBoxInLink1 = New System.Windows.Forms.CheckBox
        Me.TextBoxOutName7 = New System.Windows.Forms.TextBox
        Me.TextBoxOutName8 = New System.Windows.Forms.TextBox
        Me.TextBoxOutName5 = New System.Windows.Forms.TextBox
        Me.TextBoxOutName6 = New System.Windows.Forms.TextBox
        Me.TextBoxOutName3 = New System.Windows.Forms.TextBox
        Me.TextBoxOutName4 = New System.Windows.Forms.TextBox
        Me.TextBoxInName7 = New System.Windows.Forms.TextBox
        Me.TextBoxInName8 = New System.Windows.Forms.TextBox
        Me.TextBoxInName5 = New System.Windows.Forms.TextBox
        Me.TextBoxInName6 = New System.Windows.Forms.TextBox
        Me.TextBoxInName3 = New System.Windows.Forms.TextBox
        Me.TextBoxInName4 = New System.Windows.Forms.TextBox
        Me.TextBoxInName1 = New System.Windows.Forms.TextBox
        Me.TextBoxInName2 = New System.Windows.Forms.TextBox
        Me.PanelSlot0 = New System.Windows.Forms.Panel
        Me.LabelSlot0 = New System.Windows.Forms.Label
        Me.PanelKeyLock = New System.Windows.Forms.Panel
        Me.PanelLogo = New System.Windows.Forms.Panel
        Me.PanelModeSetting = New System.Windows.Forms.Panel
        Me.ocxSerialComm = New AxSerialCommA9KLib.AxSerialCommA9K
        Me.ButtonLoadSave = New System.Windows.Forms.Button
        Me.ButtonEvent = New System.Windows.Forms.Button
        Me.LabelExplanation = New System.Windows.Forms.Label
        Me.PanelModelSelect.SuspendLayout()
        Me.PanelMode.SuspendLayout()
        Me.PanelMatrixSubMode.SuspendLayout()
        Me.PanelSlot1.SuspendLayout()
        Me.PanelSlot2.SuspendLayout()
        Me.PanelSlot3.SuspendLayout()
        Me.PanelSlot4.SuspendLayout()
        Me.PanelSlot5.SuspendLayout()
        Me.PanelSlot6.SuspendLayout()
        Me.PanelSlot7.SuspendLayout()
        Me.PanelSlot8.SuspendLayout()
        Me.PanelModuleSetting.SuspendLayout()
        Me.PanelSlotSetting.SuspendLayout()
        Me.PanelSlot0.SuspendLayout()
        Me.PanelKeyLock.SuspendLayout()
        Me.PanelModeSetting.SuspendLayout()
        CType(Me.ocxSerialComm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelPasswordComment
        '
        Me.LabelPasswordComment.BackColor = System.Drawing.Color.Transparent
        Me.LabelPasswordComment.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPasswordComment.ForeColor = System.Drawing.Color.White
        Me.LabelPasswordComment.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelPasswordComment.Location = New System.Drawing.Point(368, 134)
        Me.LabelPasswordComment.Name = "LabelPasswordComment"
        Me.LabelPasswordComment.Size = New System.Drawing.Size(112, 24)
        Me.LabelPasswordComment.TabIndex = 4
        Me.LabelPasswordComment.Text = "<1～8 4digit>"
        Me.LabelPasswordComment.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBoxPassword
        '
        Me.TextBoxPassword.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPassword.Location = New System.Drawing.Point(280, 136)
        Me.TextBoxPassword.MaxLength = 4
        Me.TextBoxPassword.Name = "TextBoxPassword"
        Me.TextBoxPassword.Size = New System.Drawing.Size(72, 20)
        Me.TextBoxPassword.TabIndex = 1
        Me.TextBoxPassword.Text = ""
        '
        'ButtonMainBodySound
        '
        Me.ButtonMainBodySound.BackColor = System.Drawing.Color.Transparent
        Me.ButtonMainBodySound.BackgroundImage = CType(resources.GetObject("ButtonMainBodySound.BackgroundImage"), System.Drawing.Image)
        Me.ButtonMainBodySound.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonMainBodySound.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMainBodySound.ForeColor = System.Drawing.Color.White
        Me.ButtonMainBodySound.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonMainBodySound.Location = New System.Drawing.Point(8, 80)
        Me.ButtonMainBodySound.Name = "ButtonMainBodySound"
        Me.ButtonMainBodySound.Size = New System.Drawing.Size(150, 20)
        Me.ButtonMainBodySound.TabIndex = 8
        Me.ButtonMainBodySound.Text = "Main Body Sound"
        Me.ButtonMainBodySound.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonSlot1
        '
        Me.ButtonSlot1.BackgroundImage = CType(resources.GetObject("ButtonSlot1.BackgroundImage"), System.Drawing.Image)
        Me.ButtonSlot1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonSlot1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSlot1.ForeColor = System.Drawing.Color.White
        Me.ButtonSlot1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonSlot1.Location = New System.Drawing.Point(8, 32)
        Me.ButtonSlot1.Name = "ButtonSlot1"
        Me.ButtonSlot1.Size = New System.Drawing.Size(64, 44)
        Me.ButtonSlot1.TabIndex = 0
        Me.ButtonSlot1.Text = "No.1       D-001"
        Me.ButtonSlot1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'ButtonSlot2
        '
        Me.ButtonSlot2.BackgroundImage = CType(resources.GetObject("ButtonSlot2.BackgroundImage"), System.Drawing.Image)
        Me.ButtonSlot2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonSlot2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSlot2.ForeColor = System.Drawing.Color.White
        Me.ButtonSlot2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonSlot2.Location = New System.Drawing.Point(72, 32)
        Me.ButtonSlot2.Name = "ButtonSlot2"
        Me.ButtonSlot2.Size = New System.Drawing.Size(64, 44)
        Me.ButtonSlot2.TabIndex = 1
        Me.ButtonSlot2.Text = "No.2       D-001"
        Me.ButtonSlot2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'ButtonSlot3
        '
        Me.ButtonSlot3.BackgroundImage = CType(resources.GetObject("ButtonSlot3.BackgroundImage"), System.Drawing.Image)
        Me.ButtonSlot3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonSlot3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSlot3.ForeColor = System.Drawing.Color.White
        Me.ButtonSlot3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonSlot3.Location = New System.Drawing.Point(136, 32)
        Me.ButtonSlot3.Name = "ButtonSlot3"
        Me.ButtonSlot3.Size = New System.Drawing.Size(64, 44)
        Me.ButtonSlot3.TabIndex = 2
        Me.ButtonSlot3.Text = "No.3                ."
        Me.ButtonSlot3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'ButtonSlot4
        '
        Me.ButtonSlot4.BackgroundImage = CType(resources.GetObject("ButtonSlot4.BackgroundImage"), System.Drawing.Image)
        Me.ButtonSlot4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonSlot4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSlot4.ForeColor = System.Drawing.Color.White
        Me.ButtonSlot4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonSlot4.Location = New System.Drawing.Point(200, 32)
        Me.ButtonSlot4.Name = "ButtonSlot4"
        Me.ButtonSlot4.Size = New System.Drawing.Size(64, 44)
        Me.ButtonSlot4.TabIndex = 3
        Me.ButtonSlot4.Text = "No.4           ."
        Me.ButtonSlot4.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'ButtonSlot5
        '
        Me.ButtonSlot5.BackgroundImage = CType(resources.GetObject("ButtonSlot5.BackgroundImage"), System.Drawing.Image)
        Me.ButtonSlot5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonSlot5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSlot5.ForeColor = System.Drawing.Color.White
        Me.ButtonSlot5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonSlot5.Location = New System.Drawing.Point(264, 32)
        Me.ButtonSlot5.Name = "ButtonSlot5"
        Me.ButtonSlot5.Size = New System.Drawing.Size(64, 44)
        Me.ButtonSlot5.TabIndex = 4
        Me.ButtonSlot5.Text = "No.5           ."
        Me.ButtonSlot5.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'ButtonSlot6
        '
        Me.ButtonSlot6.BackgroundImage = CType(resources.GetObject("ButtonSlot6.BackgroundImage"), System.Drawing.Image)
        Me.ButtonSlot6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonSlot6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSlot6.ForeColor = System.Drawing.Color.White
        Me.ButtonSlot6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonSlot6.Location = New System.Drawing.Point(328, 32)
        Me.ButtonSlot6.Name = "ButtonSlot6"
        Me.ButtonSlot6.Size = New System.Drawing.Size(64, 44)
        Me.ButtonSlot6.TabIndex = 5
        Me.ButtonSlot6.Text = "No.6"
        Me.ButtonSlot6.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'ButtonSlot7
        '
        Me.ButtonSlot7.BackgroundImage = CType(resources.GetObject("ButtonSlot7.BackgroundImage"), System.Drawing.Image)
        Me.ButtonSlot7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonSlot7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSlot7.ForeColor = System.Drawing.Color.White
        Me.ButtonSlot7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonSlot7.Location = New System.Drawing.Point(392, 32)
        Me.ButtonSlot7.Name = "ButtonSlot7"
        Me.ButtonSlot7.Size = New System.Drawing.Size(64, 44)
        Me.ButtonSlot7.TabIndex = 6
        Me.ButtonSlot7.Text = "No.7 900Module"
        Me.ButtonSlot7.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'ButtonSlot8
        '
        Me.ButtonSlot8.BackgroundImage = CType(resources.GetObject("ButtonSlot8.BackgroundImage"), System.Drawing.Image)
        Me.ButtonSlot8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonSlot8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSlot8.ForeColor = System.Drawing.Color.White
        Me.ButtonSlot8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonSlot8.Location = New System.Drawing.Point(456, 32)
        Me.ButtonSlot8.Name = "ButtonSlot8"
        Me.ButtonSlot8.Size = New System.Drawing.Size(64, 44)
        Me.ButtonSlot8.TabIndex = 7
        Me.ButtonSlot8.Text = "No.8   900Module"
        Me.ButtonSlot8.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'ButtonMainBodyControl
        '
        Me.ButtonMainBodyControl.BackgroundImage = CType(resources.GetObject("ButtonMainBodyControl.BackgroundImage"), System.Drawing.Image)
        Me.ButtonMainBodyControl.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonMainBodyControl.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMainBodyControl.ForeColor = System.Drawing.Color.White
        Me.ButtonMainBodyControl.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonMainBodyControl.Location = New System.Drawing.Point(158, 80)
        Me.ButtonMainBodyControl.Name = "ButtonMainBodyControl"
        Me.ButtonMainBodyControl.Size = New System.Drawing.Size(150, 20)
        Me.ButtonMainBodyControl.TabIndex = 9
        Me.ButtonMainBodyControl.Text = "Main Body Control"
        Me.ButtonMainBodyControl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonRemote
        '
        Me.ButtonRemote.BackgroundImage = CType(resources.GetObject("ButtonRemote.BackgroundImage"), System.Drawing.Image)
        Me.ButtonRemote.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonRemote.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonRemote.ForeColor = System.Drawing.Color.White
        Me.ButtonRemote.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonRemote.Location = New System.Drawing.Point(368, 80)
        Me.ButtonRemote.Name = "ButtonRemote"
        Me.ButtonRemote.Size = New System.Drawing.Size(150, 20)
        Me.ButtonRemote.TabIndex = 10
        Me.ButtonRemote.Text = "REMOTE"
        Me.ButtonRemote.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelModelSelect
        '
        Me.LabelModelSelect.BackColor = System.Drawing.Color.Transparent
        Me.LabelModelSelect.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelModelSelect.ForeColor = System.Drawing.Color.White
        Me.LabelModelSelect.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelModelSelect.Location = New System.Drawing.Point(24, 0)
        Me.LabelModelSelect.Name = "LabelModelSelect"
        Me.LabelModelSelect.Size = New System.Drawing.Size(120, 25)
        Me.LabelModelSelect.TabIndex = 10
        Me.LabelModelSelect.Text = "Model Select"
        Me.LabelModelSelect.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBoxModelSelect
        '
        Me.ComboBoxModelSelect.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxModelSelect.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxModelSelect.ItemHeight = 14
        Me.ComboBoxModelSelect.Location = New System.Drawing.Point(150, 1)
        Me.ComboBoxModelSelect.Name = "ComboBoxModelSelect"
        Me.ComboBoxModelSelect.Size = New System.Drawing.Size(160, 22)
        Me.ComboBoxModelSelect.TabIndex = 0
        '
        'LabelMode
        '
        Me.LabelMode.BackColor = System.Drawing.Color.Transparent
        Me.LabelMode.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMode.ForeColor = System.Drawing.Color.White
        Me.LabelMode.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelMode.Location = New System.Drawing.Point(24, 0)
        Me.LabelMode.Name = "LabelMode"
        Me.LabelMode.Size = New System.Drawing.Size(120, 25)
        Me.LabelMode.TabIndex = 9
        Me.LabelMode.Text = "Mode"
        Me.LabelMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBoxMatrixSubMode
        '
        Me.ComboBoxMatrixSubMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxMatrixSubMode.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxMatrixSubMode.ItemHeight = 14
        Me.ComboBoxMatrixSubMode.Location = New System.Drawing.Point(150, 1)
        Me.ComboBoxMatrixSubMode.Name = "ComboBoxMatrixSubMode"
        Me.ComboBoxMatrixSubMode.Size = New System.Drawing.Size(160, 22)
        Me.ComboBoxMatrixSubMode.TabIndex = 2
        '
        'ComboBoxMode
        '
        Me.ComboBoxMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxMode.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxMode.ItemHeight = 14
        Me.ComboBoxMode.Location = New System.Drawing.Point(150, 1)
        Me.ComboBoxMode.Name = "ComboBoxMode"
        Me.ComboBoxMode.Size = New System.Drawing.Size(160, 22)
        Me.ComboBoxMode.TabIndex = 1
        '
        'LabelMatrixSubMode
        '
        Me.LabelMatrixSubMode.BackColor = System.Drawing.Color.Transparent
        Me.LabelMatrixSubMode.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMatrixSubMode.ForeColor = System.Drawing.Color.White
        Me.LabelMatrixSubMode.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelMatrixSubMode.Location = New System.Drawing.Point(24, 0)
        Me.LabelMatrixSubMode.Name = "LabelMatrixSubMode"
        Me.LabelMatrixSubMode.Size = New System.Drawing.Size(120, 25)
        Me.LabelMatrixSubMode.TabIndex = 8
        Me.LabelMatrixSubMode.Text = "Matrix-sub mode"
        Me.LabelMatrixSubMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelSlot1
        '
        Me.LabelSlot1.BackColor = System.Drawing.Color.Transparent
        Me.LabelSlot1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSlot1.ForeColor = System.Drawing.Color.White
        Me.LabelSlot1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelSlot1.Location = New System.Drawing.Point(24, 0)
        Me.LabelSlot1.Name = "LabelSlot1"
        Me.LabelSlot1.Size = New System.Drawing.Size(80, 25)
        Me.LabelSlot1.TabIndex = 0
        Me.LabelSlot1.Text = "Slot No.1"
        Me.LabelSlot1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBoxModuleSetting
        '
        Me.PictureBoxModuleSetting.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PictureBoxModuleSetting.BackgroundImage = CType(resources.GetObject("PictureBoxModuleSetting.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxModuleSetting.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBoxModuleSetting.Location = New System.Drawing.Point(8, 10)
        Me.PictureBoxModuleSetting.Name = "PictureBoxModuleSetting"
        Me.PictureBoxModuleSetting.Size = New System.Drawing.Size(12, 11)
        Me.PictureBoxModuleSetting.TabIndex = 14
        Me.PictureBoxModuleSetting.TabStop = False
        '
        'LabelLink
        '
        Me.LabelLink.BackColor = System.Drawing.Color.Transparent
        Me.LabelLink.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLink.ForeColor = System.Drawing.Color.White
        Me.LabelLink.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelLink.Location = New System.Drawing.Point(280, 24)
        Me.LabelLink.Name = "LabelLink"
        Me.LabelLink.Size = New System.Drawing.Size(72, 16)
        Me.LabelLink.TabIndex = 14
        Me.LabelLink.Text = "Stereo Link"
        Me.LabelLink.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.LabelLink.Visible = False
        '
        'LabelModuleSetting
        '
        Me.LabelModuleSetting.BackColor = System.Drawing.Color.Transparent
        Me.LabelModuleSetting.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelModuleSetting.ForeColor = System.Drawing.Color.White
        Me.LabelModuleSetting.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelModuleSetting.Location = New System.Drawing.Point(24, 4)
        Me.LabelModuleSetting.Name = "LabelModuleSetting"
        Me.LabelModuleSetting.Size = New System.Drawing.Size(264, 24)
        Me.LabelModuleSetting.TabIndex = 20
        Me.LabelModuleSetting.Text = "Module Setting"
        Me.LabelModuleSetting.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelModule
        '
        Me.LabelModule.BackColor = System.Drawing.Color.Transparent
        Me.LabelModule.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelModule.ForeColor = System.Drawing.Color.White
        Me.LabelModule.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelModule.Location = New System.Drawing.Point(168, 24)
        Me.LabelModule.Name = "LabelModule"
        Me.LabelModule.Size = New System.Drawing.Size(80, 16)
        Me.LabelModule.TabIndex = 24
        Me.LabelModule.Text = "Module"
        '
        'LabelName1
        '
        Me.LabelName1.BackColor = System.Drawing.Color.Transparent
        Me.LabelName1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelName1.ForeColor = System.Drawing.Color.White
        Me.LabelName1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelName1.Location = New System.Drawing.Point(426, 24)
        Me.LabelName1.Name = "LabelName1"
        Me.LabelName1.Size = New System.Drawing.Size(150, 16)
        Me.LabelName1.TabIndex = 25
        Me.LabelName1.Text = "Name:1"
        '
        'LabelName2
        '
        Me.LabelName2.BackColor = System.Drawing.Color.Transparent
        Me.LabelName2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelName2.ForeColor = System.Drawing.Color.White
        Me.LabelName2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelName2.Location = New System.Drawing.Point(624, 24)
        Me.LabelName2.Name = "LabelName2"
        Me.LabelName2.Size = New System.Drawing.Size(150, 16)
        Me.LabelName2.TabIndex = 26
        Me.LabelName2.Text = "Name:2"
        '
        'MMenu
        '
        Me.MMenu.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemFile, Me.MenuItemCommunication, Me.MenuItemHelp})
        '
        'MenuItemFile
        '
        Me.MenuItemFile.Index = 0
        Me.MenuItemFile.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemOpen, Me.MenuItemSave, Me.MenuItemAltSave, Me.MenuItem3, Me.MenuItemPrint, Me.MenuItem2, Me.MenuItemExit})
        Me.MenuItemFile.Text = "File"
        '
        'MenuItemOpen
        '
        Me.MenuItemOpen.Index = 0
        Me.MenuItemOpen.Text = "Open..."
        '
        'MenuItemSave
        '
        Me.MenuItemSave.Index = 1
        Me.MenuItemSave.Text = "Save"
        '
        'MenuItemAltSave
        '
        Me.MenuItemAltSave.Index = 2
        Me.MenuItemAltSave.Text = "Save As..."
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 3
        Me.MenuItem3.Text = "-"
        '
        'MenuItemPrint
        '
        Me.MenuItemPrint.Index = 4
        Me.MenuItemPrint.Text = "Print"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 5
        Me.MenuItem2.Text = "-"
        '
        'MenuItemExit
        '
        Me.MenuItemExit.Index = 6
        Me.MenuItemExit.Text = "Exit"
        '
        'MenuItemCommunication
        '
        Me.MenuItemCommunication.Index = 1
        Me.MenuItemCommunication.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemDownload, Me.MenuItemUpload, Me.MenuItem1, Me.MenuItemCommSetting})
        Me.MenuItemCommunication.Text = "Communication"
        '
        'MenuItemDownload
        '
        Me.MenuItemDownload.Index = 0
        Me.MenuItemDownload.Text = "Download 9000 to PC"
        '
        'MenuItemUpload
        '
        Me.MenuItemUpload.Index = 1
        Me.MenuItemUpload.Text = "Upload    PC to 9000"
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 2
        Me.MenuItem1.Text = "-"
        '
        'MenuItemCommSetting
        '
        Me.MenuItemCommSetting.Index = 3
        Me.MenuItemCommSetting.Text = "Setting..."
        '
        'MenuItemHelp
        '
        Me.MenuItemHelp.Index = 2
        Me.MenuItemHelp.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemVersion})
        Me.MenuItemHelp.Text = "Help"
        '
        'MenuItemVersion
        '
        Me.MenuItemVersion.Index = 0
        Me.MenuItemVersion.Text = "About..."
        '
        'PanelModelSelect
        '
        Me.PanelModelSelect.BackgroundImage = CType(resources.GetObject("PanelModelSelect.BackgroundImage"), System.Drawing.Image)
        Me.PanelModelSelect.Controls.Add(Me.LabelModelSelect)
        Me.PanelModelSelect.Controls.Add(Me.ComboBoxModelSelect)
        Me.PanelModelSelect.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelModelSelect.Location = New System.Drawing.Point(8, 8)
        Me.PanelModelSelect.Name = "PanelModelSelect"
        Me.PanelModelSelect.Size = New System.Drawing.Size(316, 25)
        Me.PanelModelSelect.TabIndex = 0
        '
        'PanelMode
        '
        Me.PanelMode.BackgroundImage = CType(resources.GetObject("PanelMode.BackgroundImage"), System.Drawing.Image)
        Me.PanelMode.Controls.Add(Me.LabelMode)
        Me.PanelMode.Controls.Add(Me.ComboBoxMode)
        Me.PanelMode.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelMode.Location = New System.Drawing.Point(8, 44)
        Me.PanelMode.Name = "PanelMode"
        Me.PanelMode.Size = New System.Drawing.Size(316, 25)
        Me.PanelMode.TabIndex = 1
        '
        'PanelMatrixSubMode
        '
        Me.PanelMatrixSubMode.BackgroundImage = CType(resources.GetObject("PanelMatrixSubMode.BackgroundImage"), System.Drawing.Image)
        Me.PanelMatrixSubMode.Controls.Add(Me.LabelMatrixSubMode)
        Me.PanelMatrixSubMode.Controls.Add(Me.ComboBoxMatrixSubMode)
        Me.PanelMatrixSubMode.Enabled = False
        Me.PanelMatrixSubMode.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelMatrixSubMode.Location = New System.Drawing.Point(8, 80)
        Me.PanelMatrixSubMode.Name = "PanelMatrixSubMode"
        Me.PanelMatrixSubMode.Size = New System.Drawing.Size(316, 25)
        Me.PanelMatrixSubMode.TabIndex = 2
        '
        'LabelSlotSetting
        '
        Me.LabelSlotSetting.BackColor = System.Drawing.Color.Transparent
        Me.LabelSlotSetting.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSlotSetting.ForeColor = System.Drawing.Color.White
        Me.LabelSlotSetting.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelSlotSetting.Location = New System.Drawing.Point(24, 8)
        Me.LabelSlotSetting.Name = "LabelSlotSetting"
        Me.LabelSlotSetting.Size = New System.Drawing.Size(264, 24)
        Me.LabelSlotSetting.TabIndex = 39
        Me.LabelSlotSetting.Text = "Slot Setting"
        Me.LabelSlotSetting.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBoxSlotSetting
        '
        Me.PictureBoxSlotSetting.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PictureBoxSlotSetting.BackgroundImage = CType(resources.GetObject("PictureBoxSlotSetting.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxSlotSetting.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBoxSlotSetting.Location = New System.Drawing.Point(8, 14)
        Me.PictureBoxSlotSetting.Name = "PictureBoxSlotSetting"
        Me.PictureBoxSlotSetting.Size = New System.Drawing.Size(12, 11)
        Me.PictureBoxSlotSetting.TabIndex = 38
        Me.PictureBoxSlotSetting.TabStop = False
        '
        'LabelKeyLock
        '
        Me.LabelKeyLock.BackColor = System.Drawing.Color.Transparent
        Me.LabelKeyLock.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelKeyLock.ForeColor = System.Drawing.Color.White
        Me.LabelKeyLock.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelKeyLock.Location = New System.Drawing.Point(24, 2)
        Me.LabelKeyLock.Name = "LabelKeyLock"
        Me.LabelKeyLock.Size = New System.Drawing.Size(64, 24)
        Me.LabelKeyLock.TabIndex = 41
        Me.LabelKeyLock.Text = "Key Lock"
        Me.LabelKeyLock.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBoxKeyLock
        '
        Me.PictureBoxKeyLock.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PictureBoxKeyLock.BackgroundImage = CType(resources.GetObject("PictureBoxKeyLock.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxKeyLock.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBoxKeyLock.Location = New System.Drawing.Point(8, 8)
        Me.PictureBoxKeyLock.Name = "PictureBoxKeyLock"
        Me.PictureBoxKeyLock.Size = New System.Drawing.Size(12, 11)
        Me.PictureBoxKeyLock.TabIndex = 40
        Me.PictureBoxKeyLock.TabStop = False
        '
        'PictureBoxModule
        '
        Me.PictureBoxModule.BackgroundImage = CType(resources.GetObject("PictureBoxModule.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxModule.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBoxModule.Location = New System.Drawing.Point(154, 26)
        Me.PictureBoxModule.Name = "PictureBoxModule"
        Me.PictureBoxModule.Size = New System.Drawing.Size(10, 9)
        Me.PictureBoxModule.TabIndex = 42
        Me.PictureBoxModule.TabStop = False
        '
        'PictureBoxLink
        '
        Me.PictureBoxLink.BackgroundImage = CType(resources.GetObject("PictureBoxLink.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxLink.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBoxLink.Location = New System.Drawing.Point(358, 26)
        Me.PictureBoxLink.Name = "PictureBoxLink"
        Me.PictureBoxLink.Size = New System.Drawing.Size(10, 9)
        Me.PictureBoxLink.TabIndex = 43
        Me.PictureBoxLink.TabStop = False
        Me.PictureBoxLink.Visible = False
        '
        'PictureBoxName1
        '
        Me.PictureBoxName1.BackgroundImage = CType(resources.GetObject("PictureBoxName1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxName1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBoxName1.Location = New System.Drawing.Point(412, 26)
        Me.PictureBoxName1.Name = "PictureBoxName1"
        Me.PictureBoxName1.Size = New System.Drawing.Size(10, 9)
        Me.PictureBoxName1.TabIndex = 44
        Me.PictureBoxName1.TabStop = False
        '
        'PictureBoxName2
        '
        Me.PictureBoxName2.BackgroundImage = CType(resources.GetObject("PictureBoxName2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxName2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBoxName2.Location = New System.Drawing.Point(610, 26)
        Me.PictureBoxName2.Name = "PictureBoxName2"
        Me.PictureBoxName2.Size = New System.Drawing.Size(10, 9)
        Me.PictureBoxName2.TabIndex = 45
        Me.PictureBoxName2.TabStop = False
        '
        'PictureBoxCh1
        '
        Me.PictureBoxCh1.BackgroundImage = CType(resources.GetObject("PictureBoxCh1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxCh1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBoxCh1.Location = New System.Drawing.Point(280, 26)
        Me.PictureBoxCh1.Name = "PictureBoxCh1"
        Me.PictureBoxCh1.Size = New System.Drawing.Size(10, 9)
        Me.PictureBoxCh1.TabIndex = 46
        Me.PictureBoxCh1.TabStop = False
        '
        'PictureBoxCh2
        '
        Me.PictureBoxCh2.BackgroundImage = CType(resources.GetObject("PictureBoxCh2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxCh2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBoxCh2.Location = New System.Drawing.Point(320, 26)
        Me.PictureBoxCh2.Name = "PictureBoxCh2"
        Me.PictureBoxCh2.Size = New System.Drawing.Size(10, 9)
        Me.PictureBoxCh2.TabIndex = 47
        Me.PictureBoxCh2.TabStop = False
        '
        'PictureBoxCh3
        '
        Me.PictureBoxCh3.BackgroundImage = CType(resources.GetObject("PictureBoxCh3.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxCh3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBoxCh3.Location = New System.Drawing.Point(360, 26)
        Me.PictureBoxCh3.Name = "PictureBoxCh3"
        Me.PictureBoxCh3.Size = New System.Drawing.Size(10, 9)
        Me.PictureBoxCh3.TabIndex = 48
        Me.PictureBoxCh3.TabStop = False
        '
        'PictureBoxCh4
        '
        Me.PictureBoxCh4.BackgroundImage = CType(resources.GetObject("PictureBoxCh4.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxCh4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBoxCh4.Location = New System.Drawing.Point(400, 26)
        Me.PictureBoxCh4.Name = "PictureBoxCh4"
        Me.PictureBoxCh4.Size = New System.Drawing.Size(10, 9)
        Me.PictureBoxCh4.TabIndex = 49
        Me.PictureBoxCh4.TabStop = False
        '
        'PictureBoxCh5
        '
        Me.PictureBoxCh5.BackgroundImage = CType(resources.GetObject("PictureBoxCh5.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxCh5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBoxCh5.Location = New System.Drawing.Point(440, 26)
        Me.PictureBoxCh5.Name = "PictureBoxCh5"
        Me.PictureBoxCh5.Size = New System.Drawing.Size(10, 9)
        Me.PictureBoxCh5.TabIndex = 50
        Me.PictureBoxCh5.TabStop = False
        '
        'PictureBoxCh6
        '
        Me.PictureBoxCh6.BackgroundImage = CType(resources.GetObject("PictureBoxCh6.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxCh6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBoxCh6.Location = New System.Drawing.Point(480, 26)
        Me.PictureBoxCh6.Name = "PictureBoxCh6"
        Me.PictureBoxCh6.Size = New System.Drawing.Size(10, 9)
        Me.PictureBoxCh6.TabIndex = 51
        Me.PictureBoxCh6.TabStop = False
        '
        'PictureBoxCh7
        '
        Me.PictureBoxCh7.BackgroundImage = CType(resources.GetObject("PictureBoxCh7.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxCh7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBoxCh7.Location = New System.Drawing.Point(520, 26)
        Me.PictureBoxCh7.Name = "PictureBoxCh7"
        Me.PictureBoxCh7.Size = New System.Drawing.Size(10, 9)
        Me.PictureBoxCh7.TabIndex = 52
        Me.PictureBoxCh7.TabStop = False
        '
        'PictureBoxCh8
        '
        Me.PictureBoxCh8.BackgroundImage = CType(resources.GetObject("PictureBoxCh8.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxCh8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBoxCh8.Location = New System.Drawing.Point(560, 26)
        Me.PictureBoxCh8.Name = "PictureBoxCh8"
        Me.PictureBoxCh8.Size = New System.Drawing.Size(10, 9)
        Me.PictureBoxCh8.TabIndex = 53
        Me.PictureBoxCh8.TabStop = False
        '
        'PanelSlot1
        '
        Me.PanelSlot1.BackgroundImage = CType(resources.GetObject("PanelSlot1.BackgroundImage"), System.Drawing.Image)
        Me.PanelSlot1.Controls.Add(Me.ComboBoxModule1)
        Me.PanelSlot1.Controls.Add(Me.LabelSlot1)
        Me.PanelSlot1.Location = New System.Drawing.Point(8, 72)
        Me.PanelSlot1.Name = "PanelSlot1"
        Me.PanelSlot1.Size = New System.Drawing.Size(786, 25)
        Me.PanelSlot1.TabIndex = 0
        '
        'ComboBoxModule1
        '
        Me.ComboBoxModule1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxModule1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxModule1.ItemHeight = 14
        Me.ComboBoxModule1.Location = New System.Drawing.Point(144, 1)
        Me.ComboBoxModule1.Name = "ComboBoxModule1"
        Me.ComboBoxModule1.Size = New System.Drawing.Size(150, 22)
        Me.ComboBoxModule1.TabIndex = 0
        '
        'PanelSlot2
        '
        Me.PanelSlot2.BackgroundImage = CType(resources.GetObject("PanelSlot2.BackgroundImage"), System.Drawing.Image)
        Me.PanelSlot2.Controls.Add(Me.ComboBoxModule2)
        Me.PanelSlot2.Controls.Add(Me.LabelSlot2)
        Me.PanelSlot2.Location = New System.Drawing.Point(8, 104)
        Me.PanelSlot2.Name = "PanelSlot2"
        Me.PanelSlot2.Size = New System.Drawing.Size(786, 25)
        Me.PanelSlot2.TabIndex = 1
        '
        'ComboBoxModule2
        '
        Me.ComboBoxModule2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxModule2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxModule2.ItemHeight = 14
        Me.ComboBoxModule2.Location = New System.Drawing.Point(144, 1)
        Me.ComboBoxModule2.Name = "ComboBoxModule2"
        Me.ComboBoxModule2.Size = New System.Drawing.Size(150, 22)
        Me.ComboBoxModule2.TabIndex = 1
        '
        'LabelSlot2
        '
        Me.LabelSlot2.BackColor = System.Drawing.Color.Transparent
        Me.LabelSlot2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSlot2.ForeColor = System.Drawing.Color.White
        Me.LabelSlot2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelSlot2.Location = New System.Drawing.Point(24, 0)
        Me.LabelSlot2.Name = "LabelSlot2"
        Me.LabelSlot2.Size = New System.Drawing.Size(80, 25)
        Me.LabelSlot2.TabIndex = 1
        Me.LabelSlot2.Text = "Slot No.2"
        Me.LabelSlot2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelSlot3
        '
        Me.PanelSlot3.BackgroundImage = CType(resources.GetObject("PanelSlot3.BackgroundImage"), System.Drawing.Image)
        Me.PanelSlot3.Controls.Add(Me.ComboBoxModule3)
        Me.PanelSlot3.Controls.Add(Me.LabelSlot3)
        Me.PanelSlot3.Location = New System.Drawing.Point(8, 136)
        Me.PanelSlot3.Name = "PanelSlot3"
        Me.PanelSlot3.Size = New System.Drawing.Size(786, 25)
        Me.PanelSlot3.TabIndex = 2
        '
        'ComboBoxModule3
        '
        Me.ComboBoxModule3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxModule3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxModule3.ItemHeight = 14
        Me.ComboBoxModule3.Location = New System.Drawing.Point(144, 1)
        Me.ComboBoxModule3.Name = "ComboBoxModule3"
        Me.ComboBoxModule3.Size = New System.Drawing.Size(150, 22)
        Me.ComboBoxModule3.TabIndex = 2
        '
        'LabelSlot3
        '
        Me.LabelSlot3.BackColor = System.Drawing.Color.Transparent
        Me.LabelSlot3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSlot3.ForeColor = System.Drawing.Color.White
        Me.LabelSlot3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelSlot3.Location = New System.Drawing.Point(24, 0)
        Me.LabelSlot3.Name = "LabelSlot3"
        Me.LabelSlot3.Size = New System.Drawing.Size(80, 25)
        Me.LabelSlot3.TabIndex = 2
        Me.LabelSlot3.Text = "Slot No.3"
        Me.LabelSlot3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelSlot4
        '
        Me.PanelSlot4.BackgroundImage = CType(resources.GetObject("PanelSlot4.BackgroundImage"), System.Drawing.Image)
        Me.PanelSlot4.Controls.Add(Me.ComboBoxModule4)
        Me.PanelSlot4.Controls.Add(Me.LabelSlot4)
        Me.PanelSlot4.Location = New System.Drawing.Point(8, 168)
        Me.PanelSlot4.Name = "PanelSlot4"
        Me.PanelSlot4.Size = New System.Drawing.Size(786, 25)
        Me.PanelSlot4.TabIndex = 3
        '
        'ComboBoxModule4
        '
        Me.ComboBoxModule4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxModule4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxModule4.ItemHeight = 14
        Me.ComboBoxModule4.Location = New System.Drawing.Point(144, 1)
        Me.ComboBoxModule4.Name = "ComboBoxModule4"
        Me.ComboBoxModule4.Size = New System.Drawing.Size(150, 22)
        Me.ComboBoxModule4.TabIndex = 3
        '
        'LabelSlot4
        '
        Me.LabelSlot4.BackColor = System.Drawing.Color.Transparent
        Me.LabelSlot4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSlot4.ForeColor = System.Drawing.Color.White
        Me.LabelSlot4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelSlot4.Location = New System.Drawing.Point(24, 0)
        Me.LabelSlot4.Name = "LabelSlot4"
        Me.LabelSlot4.Size = New System.Drawing.Size(80, 25)
        Me.LabelSlot4.TabIndex = 3
        Me.LabelSlot4.Text = "Slot No.4"
        Me.LabelSlot4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelSlot5
        '
        Me.PanelSlot5.BackgroundImage = CType(resources.GetObject("PanelSlot5.BackgroundImage"), System.Drawing.Image)
        Me.PanelSlot5.Controls.Add(Me.ComboBoxModule5)
        Me.PanelSlot5.Controls.Add(Me.LabelSlot5)
        Me.PanelSlot5.Location = New System.Drawing.Point(8, 200)
        Me.PanelSlot5.Name = "PanelSlot5"
        Me.PanelSlot5.Size = New System.Drawing.Size(786, 25)
        Me.PanelSlot5.TabIndex = 4
        '
        'ComboBoxModule5
        '
        Me.ComboBoxModule5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxModule5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxModule5.ItemHeight = 14
        Me.ComboBoxModule5.Location = New System.Drawing.Point(144, 1)
        Me.ComboBoxModule5.Name = "ComboBoxModule5"
        Me.ComboBoxModule5.Size = New System.Drawing.Size(150, 22)
        Me.ComboBoxModule5.TabIndex = 4
        '
        'LabelSlot5
        '
        Me.LabelSlot5.BackColor = System.Drawing.Color.Transparent
        Me.LabelSlot5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSlot5.ForeColor = System.Drawing.Color.White
        Me.LabelSlot5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelSlot5.Location = New System.Drawing.Point(24, 0)
        Me.LabelSlot5.Name = "LabelSlot5"
        Me.LabelSlot5.Size = New System.Drawing.Size(80, 25)
        Me.LabelSlot5.TabIndex = 4
        Me.LabelSlot5.Text = "Slot No.5"
        Me.LabelSlot5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelSlot6
        '
        Me.PanelSlot6.BackgroundImage = CType(resources.GetObject("PanelSlot6.BackgroundImage"), System.Drawing.Image)
        Me.PanelSlot6.Controls.Add(Me.ComboBoxModule6)
        Me.PanelSlot6.Controls.Add(Me.LabelSlot6)
        Me.PanelSlot6.Location = New System.Drawing.Point(8, 232)
        Me.PanelSlot6.Name = "PanelSlot6"
        Me.PanelSlot6.Size = New System.Drawing.Size(786, 25)
        Me.PanelSlot6.TabIndex = 5
        '
        'ComboBoxModule6
        '
        Me.ComboBoxModule6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxModule6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxModule6.ItemHeight = 14
        Me.ComboBoxModule6.Location = New System.Drawing.Point(144, 1)
        Me.ComboBoxModule6.Name = "ComboBoxModule6"
        Me.ComboBoxModule6.Size = New System.Drawing.Size(150, 22)
        Me.ComboBoxModule6.TabIndex = 5
        '
        'LabelSlot6
        '
        Me.LabelSlot6.BackColor = System.Drawing.Color.Transparent
        Me.LabelSlot6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSlot6.ForeColor = System.Drawing.Color.White
        Me.LabelSlot6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelSlot6.Location = New System.Drawing.Point(24, 0)
        Me.LabelSlot6.Name = "LabelSlot6"
        Me.LabelSlot6.Size = New System.Drawing.Size(80, 25)
        Me.LabelSlot6.TabIndex = 5
        Me.LabelSlot6.Text = "Slot No.6"
        Me.LabelSlot6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelSlot7
        '
        Me.PanelSlot7.BackgroundImage = CType(resources.GetObject("PanelSlot7.BackgroundImage"), System.Drawing.Image)
        Me.PanelSlot7.Controls.Add(Me.ComboBoxModule7)
        Me.PanelSlot7.Controls.Add(Me.LabelSlot7)
        Me.PanelSlot7.Location = New System.Drawing.Point(8, 264)
        Me.PanelSlot7.Name = "PanelSlot7"
        Me.PanelSlot7.Size = New System.Drawing.Size(786, 25)
        Me.PanelSlot7.TabIndex = 6
        '
        'ComboBoxModule7
        '
        Me.ComboBoxModule7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxModule7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxModule7.ItemHeight = 14
        Me.ComboBoxModule7.Location = New System.Drawing.Point(144, 1)
        Me.ComboBoxModule7.Name = "ComboBoxModule7"
        Me.ComboBoxModule7.Size = New System.Drawing.Size(150, 22)
        Me.ComboBoxModule7.TabIndex = 6
        '
        'LabelSlot7
        '
        Me.LabelSlot7.BackColor = System.Drawing.Color.Transparent
        Me.LabelSlot7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSlot7.ForeColor = System.Drawing.Color.White
        Me.LabelSlot7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelSlot7.Location = New System.Drawing.Point(24, 0)
        Me.LabelSlot7.Name = "LabelSlot7"
        Me.LabelSlot7.Size = New System.Drawing.Size(80, 25)
        Me.LabelSlot7.TabIndex = 6
        Me.LabelSlot7.Text = "Slot No.7"
        Me.LabelSlot7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelSlot8
        '
        Me.PanelSlot8.BackgroundImage = CType(resources.GetObject("PanelSlot8.BackgroundImage"), System.Drawing.Image)
        Me.PanelSlot8.Controls.Add(Me.ComboBoxModule8)
        Me.PanelSlot8.Controls.Add(Me.LabelSlot8)
        Me.PanelSlot8.Location = New System.Drawing.Point(8, 296)
        Me.PanelSlot8.Name = "PanelSlot8"
        Me.PanelSlot8.Size = New System.Drawing.Size(786, 25)
        Me.PanelSlot8.TabIndex = 7
        '
        'ComboBoxModule8
        '
        Me.ComboBoxModule8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxModule8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxModule8.ItemHeight = 14
        Me.ComboBoxModule8.Location = New System.Drawing.Point(144, 1)
        Me.ComboBoxModule8.Name = "ComboBoxModule8"
        Me.ComboBoxModule8.Size = New System.Drawing.Size(150, 22)
        Me.ComboBoxModule8.TabIndex = 7
        '
        'LabelSlot8
        '
        Me.LabelSlot8.BackColor = System.Drawing.Color.Transparent
        Me.LabelSlot8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSlot8.ForeColor = System.Drawing.Color.White
        Me.LabelSlot8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelSlot8.Location = New System.Drawing.Point(24, 0)
        Me.LabelSlot8.Name = "LabelSlot8"
        Me.LabelSlot8.Size = New System.Drawing.Size(80, 25)
        Me.LabelSlot8.TabIndex = 7
        Me.LabelSlot8.Text = "Slot No.8"
        Me.LabelSlot8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBoxKeyAll
        '
        Me.CheckBoxKeyAll.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxKeyAll.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxKeyAll.Location = New System.Drawing.Point(152, 8)
        Me.CheckBoxKeyAll.Name = "CheckBoxKeyAll"
        Me.CheckBoxKeyAll.Size = New System.Drawing.Size(14, 20)
        Me.CheckBoxKeyAll.TabIndex = 0
        '
        'LabelAll
        '
        Me.LabelAll.BackColor = System.Drawing.Color.Transparent
        Me.LabelAll.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAll.ForeColor = System.Drawing.Color.White
        Me.LabelAll.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelAll.Location = New System.Drawing.Point(168, 10)
        Me.LabelAll.Name = "LabelAll"
        Me.LabelAll.Size = New System.Drawing.Size(80, 14)
        Me.LabelAll.TabIndex = 63
        Me.LabelAll.Text = "ALL"
        '
        'LabelCh1
        '
        Me.LabelCh1.BackColor = System.Drawing.Color.Transparent
        Me.LabelCh1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCh1.ForeColor = System.Drawing.Color.White
        Me.LabelCh1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelCh1.Location = New System.Drawing.Point(272, 10)
        Me.LabelCh1.Name = "LabelCh1"
        Me.LabelCh1.Size = New System.Drawing.Size(32, 14)
        Me.LabelCh1.TabIndex = 64
        Me.LabelCh1.Text = "Ch.1"
        '
        'LabelCh2
        '
        Me.LabelCh2.BackColor = System.Drawing.Color.Transparent
        Me.LabelCh2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCh2.ForeColor = System.Drawing.Color.White
        Me.LabelCh2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelCh2.Location = New System.Drawing.Point(312, 10)
        Me.LabelCh2.Name = "LabelCh2"
        Me.LabelCh2.Size = New System.Drawing.Size(32, 14)
        Me.LabelCh2.TabIndex = 65
        Me.LabelCh2.Text = "Ch.2"
        '
        'LabelCh3
        '
        Me.LabelCh3.BackColor = System.Drawing.Color.Transparent
        Me.LabelCh3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCh3.ForeColor = System.Drawing.Color.White
        Me.LabelCh3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelCh3.Location = New System.Drawing.Point(352, 10)
        Me.LabelCh3.Name = "LabelCh3"
        Me.LabelCh3.Size = New System.Drawing.Size(32, 14)
        Me.LabelCh3.TabIndex = 66
        Me.LabelCh3.Text = "Ch.3"
        '
        'LabelCh4
        '
        Me.LabelCh4.BackColor = System.Drawing.Color.Transparent
        Me.LabelCh4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCh4.ForeColor = System.Drawing.Color.White
        Me.LabelCh4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelCh4.Location = New System.Drawing.Point(392, 10)
        Me.LabelCh4.Name = "LabelCh4"
        Me.LabelCh4.Size = New System.Drawing.Size(32, 14)
        Me.LabelCh4.TabIndex = 67
        Me.LabelCh4.Text = "Ch.4"
        '
        'LabelCh5
        '
        Me.LabelCh5.BackColor = System.Drawing.Color.Transparent
        Me.LabelCh5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCh5.ForeColor = System.Drawing.Color.White
        Me.LabelCh5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelCh5.Location = New System.Drawing.Point(432, 10)
        Me.LabelCh5.Name = "LabelCh5"
        Me.LabelCh5.Size = New System.Drawing.Size(32, 14)
        Me.LabelCh5.TabIndex = 68
        Me.LabelCh5.Text = "Ch.5"
        '
        'LabelCh6
        '
        Me.LabelCh6.BackColor = System.Drawing.Color.Transparent
        Me.LabelCh6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCh6.ForeColor = System.Drawing.Color.White
        Me.LabelCh6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelCh6.Location = New System.Drawing.Point(472, 10)
        Me.LabelCh6.Name = "LabelCh6"
        Me.LabelCh6.Size = New System.Drawing.Size(32, 14)
        Me.LabelCh6.TabIndex = 69
        Me.LabelCh6.Text = "Ch.6"
        '
        'LabelCh7
        '
        Me.LabelCh7.BackColor = System.Drawing.Color.Transparent
        Me.LabelCh7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCh7.ForeColor = System.Drawing.Color.White
        Me.LabelCh7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelCh7.Location = New System.Drawing.Point(512, 10)
        Me.LabelCh7.Name = "LabelCh7"
        Me.LabelCh7.Size = New System.Drawing.Size(32, 14)
        Me.LabelCh7.TabIndex = 70
        Me.LabelCh7.Text = "Ch.7"
        '
        'LabelCh8
        '
        Me.LabelCh8.BackColor = System.Drawing.Color.Transparent
        Me.LabelCh8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCh8.ForeColor = System.Drawing.Color.White
        Me.LabelCh8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelCh8.Location = New System.Drawing.Point(552, 10)
        Me.LabelCh8.Name = "LabelCh8"
        Me.LabelCh8.Size = New System.Drawing.Size(32, 14)
        Me.LabelCh8.TabIndex = 71
        Me.LabelCh8.Text = "Ch.8"
        '
        'LabelInput
        '
        Me.LabelInput.BackColor = System.Drawing.Color.Transparent
        Me.LabelInput.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelInput.ForeColor = System.Drawing.Color.White
        Me.LabelInput.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelInput.Location = New System.Drawing.Point(184, 42)
        Me.LabelInput.Name = "LabelInput"
        Me.LabelInput.Size = New System.Drawing.Size(80, 14)
        Me.LabelInput.TabIndex = 72
        Me.LabelInput.Text = "INPUT"
        '
        'CheckBoxKeyIn1
        '
        Me.CheckBoxKeyIn1.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxKeyIn1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxKeyIn1.Location = New System.Drawing.Point(280, 40)
        Me.CheckBoxKeyIn1.Name = "CheckBoxKeyIn1"
        Me.CheckBoxKeyIn1.Size = New System.Drawing.Size(14, 20)
        Me.CheckBoxKeyIn1.TabIndex = 0
        '
        'CheckBoxKeyIn2
        '
        Me.CheckBoxKeyIn2.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxKeyIn2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxKeyIn2.Location = New System.Drawing.Point(320, 40)
        Me.CheckBoxKeyIn2.Name = "CheckBoxKeyIn2"
        Me.CheckBoxKeyIn2.Size = New System.Drawing.Size(14, 20)
        Me.CheckBoxKeyIn2.TabIndex = 1
        '
        'CheckBoxKeyIn3
        '
        Me.CheckBoxKeyIn3.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxKeyIn3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxKeyIn3.Location = New System.Drawing.Point(360, 40)
        Me.CheckBoxKeyIn3.Name = "CheckBoxKeyIn3"
        Me.CheckBoxKeyIn3.Size = New System.Drawing.Size(14, 20)
        Me.CheckBoxKeyIn3.TabIndex = 2
        '
        'CheckBoxKeyIn4
        '
        Me.CheckBoxKeyIn4.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxKeyIn4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxKeyIn4.Location = New System.Drawing.Point(400, 40)
        Me.CheckBoxKeyIn4.Name = "CheckBoxKeyIn4"
        Me.CheckBoxKeyIn4.Size = New System.Drawing.Size(14, 20)
        Me.CheckBoxKeyIn4.TabIndex = 3
        '
        'CheckBoxKeyIn5
        '
        Me.CheckBoxKeyIn5.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxKeyIn5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxKeyIn5.Location = New System.Drawing.Point(440, 40)
        Me.CheckBoxKeyIn5.Name = "CheckBoxKeyIn5"
        Me.CheckBoxKeyIn5.Size = New System.Drawing.Size(14, 20)
        Me.CheckBoxKeyIn5.TabIndex = 4
        '
        'CheckBoxKeyIn6
        '
        Me.CheckBoxKeyIn6.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxKeyIn6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxKeyIn6.Location = New System.Drawing.Point(480, 40)
        Me.CheckBoxKeyIn6.Name = "CheckBoxKeyIn6"
        Me.CheckBoxKeyIn6.Size = New System.Drawing.Size(14, 20)
        Me.CheckBoxKeyIn6.TabIndex = 5
        '
        'CheckBoxKeyIn7
        '
        Me.CheckBoxKeyIn7.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxKeyIn7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxKeyIn7.Location = New System.Drawing.Point(520, 40)
        Me.CheckBoxKeyIn7.Name = "CheckBoxKeyIn7"
        Me.CheckBoxKeyIn7.Size = New System.Drawing.Size(14, 20)
        Me.CheckBoxKeyIn7.TabIndex = 6
        '
        'CheckBoxKeyIn8
        '
        Me.CheckBoxKeyIn8.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxKeyIn8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBoxKeyIn8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxKeyIn8.Location = New System.Drawing.Point(560, 40)
        Me.CheckBoxKeyIn8.Name = "CheckBoxKeyIn8"
        Me.CheckBoxKeyIn8.Size = New System.Drawing.Size(14, 20)
        Me.CheckBoxKeyIn8.TabIndex = 7
        '
        'LabelOutput
        '
        Me.LabelOutput.BackColor = System.Drawing.Color.Transparent
        Me.LabelOutput.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelOutput.ForeColor = System.Drawing.Color.White
        Me.LabelOutput.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelOutput.Location = New System.Drawing.Point(184, 66)
        Me.LabelOutput.Name = "LabelOutput"
        Me.LabelOutput.Size = New System.Drawing.Size(80, 14)
        Me.LabelOutput.TabIndex = 81
        Me.LabelOutput.Text = "OUTPUT"
        '
        'LabelUtility
        '
        Me.LabelUtility.BackColor = System.Drawing.Color.Transparent
        Me.LabelUtility.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelUtility.ForeColor = System.Drawing.Color.White
        Me.LabelUtility.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelUtility.Location = New System.Drawing.Point(184, 90)
        Me.LabelUtility.Name = "LabelUtility"
        Me.LabelUtility.Size = New System.Drawing.Size(80, 14)
        Me.LabelUtility.TabIndex = 82
        Me.LabelUtility.Text = "UTILITY"
        '
        'LabelPower
        '
        Me.LabelPower.BackColor = System.Drawing.Color.Transparent
        Me.LabelPower.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPower.ForeColor = System.Drawing.Color.White
        Me.LabelPower.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelPower.Location = New System.Drawing.Point(184, 114)
        Me.LabelPower.Name = "LabelPower"
        Me.LabelPower.Size = New System.Drawing.Size(80, 14)
        Me.LabelPower.TabIndex = 83
        Me.LabelPower.Text = "POWER"
        '
        'LabelPassword
        '
        Me.LabelPassword.BackColor = System.Drawing.Color.Transparent
        Me.LabelPassword.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPassword.ForeColor = System.Drawing.Color.White
        Me.LabelPassword.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelPassword.Location = New System.Drawing.Point(184, 138)
        Me.LabelPassword.Name = "LabelPassword"
        Me.LabelPassword.Size = New System.Drawing.Size(80, 14)
        Me.LabelPassword.TabIndex = 84
        Me.LabelPassword.Text = "PassWord"
        '
        'CheckBoxKeyOut1
        '
        Me.CheckBoxKeyOut1.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxKeyOut1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxKeyOut1.Location = New System.Drawing.Point(280, 64)
        Me.CheckBoxKeyOut1.Name = "CheckBoxKeyOut1"
        Me.CheckBoxKeyOut1.Size = New System.Drawing.Size(14, 20)
        Me.CheckBoxKeyOut1.TabIndex = 0
        '
        'CheckBoxKeyOut2
        '
        Me.CheckBoxKeyOut2.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxKeyOut2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxKeyOut2.Location = New System.Drawing.Point(320, 64)
        Me.CheckBoxKeyOut2.Name = "CheckBoxKeyOut2"
        Me.CheckBoxKeyOut2.Size = New System.Drawing.Size(14, 20)
        Me.CheckBoxKeyOut2.TabIndex = 1
        '
        'CheckBoxKeyOut3
        '
        Me.CheckBoxKeyOut3.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxKeyOut3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxKeyOut3.Location = New System.Drawing.Point(360, 64)
        Me.CheckBoxKeyOut3.Name = "CheckBoxKeyOut3"
        Me.CheckBoxKeyOut3.Size = New System.Drawing.Size(14, 20)
        Me.CheckBoxKeyOut3.TabIndex = 2
        '
        'CheckBoxKeyOut4
        '
        Me.CheckBoxKeyOut4.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxKeyOut4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxKeyOut4.Location = New System.Drawing.Point(400, 64)
        Me.CheckBoxKeyOut4.Name = "CheckBoxKeyOut4"
        Me.CheckBoxKeyOut4.Size = New System.Drawing.Size(14, 20)
        Me.CheckBoxKeyOut4.TabIndex = 3
        '
        'CheckBoxKeyOut5
        '
        Me.CheckBoxKeyOut5.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxKeyOut5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxKeyOut5.Location = New System.Drawing.Point(440, 64)
        Me.CheckBoxKeyOut5.Name = "CheckBoxKeyOut5"
        Me.CheckBoxKeyOut5.Size = New System.Drawing.Size(14, 20)
        Me.CheckBoxKeyOut5.TabIndex = 4
        '
        'CheckBoxKeyOut6
        '
        Me.CheckBoxKeyOut6.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxKeyOut6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxKeyOut6.Location = New System.Drawing.Point(480, 64)
        Me.CheckBoxKeyOut6.Name = "CheckBoxKeyOut6"
        Me.CheckBoxKeyOut6.Size = New System.Drawing.Size(14, 20)
        Me.CheckBoxKeyOut6.TabIndex = 5
        '
        'CheckBoxKeyOut7
        '
        Me.CheckBoxKeyOut7.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxKeyOut7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxKeyOut7.Location = New System.Drawing.Point(520, 64)
        Me.CheckBoxKeyOut7.Name = "CheckBoxKeyOut7"
        Me.CheckBoxKeyOut7.Size = New System.Drawing.Size(14, 20)
        Me.CheckBoxKeyOut7.TabIndex = 6
        '
        'CheckBoxKeyOut8
        '
        Me.CheckBoxKeyOut8.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxKeyOut8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxKeyOut8.Location = New System.Drawing.Point(560, 64)
        Me.CheckBoxKeyOut8.Name = "CheckBoxKeyOut8"
        Me.CheckBoxKeyOut8.Size = New System.Drawing.Size(14, 20)
        Me.CheckBoxKeyOut8.TabIndex = 7
        '
        'CheckBoxKeyUtility
        '
        Me.CheckBoxKeyUtility.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxKeyUtility.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxKeyUtility.Location = New System.Drawing.Point(280, 88)
        Me.CheckBoxKeyUtility.Name = "CheckBoxKeyUtility"
        Me.CheckBoxKeyUtility.Size = New System.Drawing.Size(14, 20)
        Me.CheckBoxKeyUtility.TabIndex = 0
        '
        'CheckBoxKeyPower
        '
        Me.CheckBoxKeyPower.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxKeyPower.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxKeyPower.Location = New System.Drawing.Point(280, 112)
        Me.CheckBoxKeyPower.Name = "CheckBoxKeyPower"
        Me.CheckBoxKeyPower.Size = New System.Drawing.Size(14, 20)
        Me.CheckBoxKeyPower.TabIndex = 0
        '
        'PanelModuleSetting
        '
        Me.PanelModuleSetting.BackColor = System.Drawing.Color.Transparent
        Me.PanelModuleSetting.Controls.Add(Me.ButtonSlot3)
        Me.PanelModuleSetting.Controls.Add(Me.ButtonSlot4)
        Me.PanelModuleSetting.Controls.Add(Me.ButtonSlot5)
        Me.PanelModuleSetting.Controls.Add(Me.ButtonSlot6)
        Me.PanelModuleSetting.Controls.Add(Me.ButtonSlot7)
        Me.PanelModuleSetting.Controls.Add(Me.ButtonSlot8)
        Me.PanelModuleSetting.Controls.Add(Me.ButtonMainBodyControl)
        Me.PanelModuleSetting.Controls.Add(Me.ButtonRemote)
        Me.PanelModuleSetting.Controls.Add(Me.ButtonMainBodySound)
        Me.PanelModuleSetting.Controls.Add(Me.ButtonSlot1)
        Me.PanelModuleSetting.Controls.Add(Me.ButtonSlot2)
        Me.PanelModuleSetting.Controls.Add(Me.PictureBoxModuleSetting)
        Me.PanelModuleSetting.Controls.Add(Me.LabelModuleSetting)
        Me.PanelModuleSetting.Location = New System.Drawing.Point(360, 16)
        Me.PanelModuleSetting.Name = "PanelModuleSetting"
        Me.PanelModuleSetting.Size = New System.Drawing.Size(528, 112)
        Me.PanelModuleSetting.TabIndex = 3
        '
        'PanelSlotSetting
        '
        Me.PanelSlotSetting.BackColor = System.Drawing.Color.Transparent
        Me.PanelSlotSetting.Controls.Add(Me.TextBoxOutName2)
        Me.PanelSlotSetting.Controls.Add(Me.TextBoxOutName1)
        Me.PanelSlotSetting.Controls.Add(Me.CheckBoxOutLink1)
        Me.PanelSlotSetting.Controls.Add(Me.CheckBoxOutLink4)
        Me.PanelSlotSetting.Controls.Add(Me.CheckBoxOutLink3)
        Me.PanelSlotSetting.Controls.Add(Me.CheckBoxOutLink2)
        Me.PanelSlotSetting.Controls.Add(Me.CheckBoxInLink4)
        Me.PanelSlotSetting.Controls.Add(Me.CheckBoxInLink3)
        Me.PanelSlotSetting.Controls.Add(Me.CheckBoxInLink2)
        Me.PanelSlotSetting.Controls.Add(Me.CheckBoxInLink1)
        Me.PanelSlotSetting.Controls.Add(Me.TextBoxOutName7)
        Me.PanelSlotSetting.Controls.Add(Me.TextBoxOutName8)
        Me.PanelSlotSetting.Controls.Add(Me.TextBoxOutName5)
        Me.PanelSlotSetting.Controls.Add(Me.TextBoxOutName6)
        Me.PanelSlotSetting.Controls.Add(Me.TextBoxOutName3)
        Me.PanelSlotSetting.Controls.Add(Me.TextBoxOutName4)
        Me.PanelSlotSetting.Controls.Add(Me.TextBoxInName7)
        Me.PanelSlotSetting.Controls.Add(Me.TextBoxInName8)
        Me.PanelSlotSetting.Controls.Add(Me.TextBoxInName5)
        Me.PanelSlotSetting.Controls.Add(Me.TextBoxInName6)
        Me.PanelSlotSetting.Controls.Add(Me.TextBoxInName3)
        Me.PanelSlotSetting.Controls.Add(Me.TextBoxInName4)
        Me.PanelSlotSetting.Controls.Add(Me.TextBoxInName1)
        Me.PanelSlotSetting.Controls.Add(Me.TextBoxInName2)
        Me.PanelSlotSetting.Controls.Add(Me.PanelSlot0)
        Me.PanelSlotSetting.Controls.Add(Me.PanelSlot3)
        Me.PanelSlotSetting.Controls.Add(Me.LabelLink)
        Me.PanelSlotSetting.Controls.Add(Me.LabelModule)
        Me.PanelSlotSetting.Controls.Add(Me.LabelName1)
        Me.PanelSlotSetting.Controls.Add(Me.LabelName2)
        Me.PanelSlotSetting.Controls.Add(Me.PanelSlot4)
        Me.PanelSlotSetting.Controls.Add(Me.PanelSlot2)
        Me.PanelSlotSetting.Controls.Add(Me.PanelSlot5)
        Me.PanelSlotSetting.Controls.Add(Me.PanelSlot1)
        Me.PanelSlotSetting.Controls.Add(Me.PanelSlot6)
        Me.PanelSlotSetting.Controls.Add(Me.PictureBoxLink)
        Me.PanelSlotSetting.Controls.Add(Me.PictureBoxName1)
        Me.PanelSlotSetting.Controls.Add(Me.PictureBoxName2)
        Me.PanelSlotSetting.Controls.Add(Me.PictureBoxModule)
        Me.PanelSlotSetting.Controls.Add(Me.PanelSlot7)
        Me.PanelSlotSetting.Controls.Add(Me.PanelSlot8)
        Me.PanelSlotSetting.Controls.Add(Me.LabelSlotSetting)
        Me.PanelSlotSetting.Controls.Add(Me.PictureBoxSlotSetting)
        Me.PanelSlotSetting.Location = New System.Drawing.Point(32, 136)
        Me.PanelSlotSetting.Name = "PanelSlotSetting"
        Me.PanelSlotSetting.Size = New System.Drawing.Size(808, 336)
        Me.PanelSlotSetting.TabIndex = 4
        '
        'TextBoxOutName2
        '
        Me.TextBoxOutName2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxOutName2.Location = New System.Drawing.Point(608, 42)
        Me.TextBoxOutName2.MaxLength = 7
        Me.TextBoxOutName2.Name = "TextBoxOutName2"
        Me.TextBoxOutName2.Size = New System.Drawing.Size(160, 20)
        Me.TextBoxOutName2.TabIndex = 56
        Me.TextBoxOutName2.Text = ""
        Me.TextBoxOutName2.Visible = False
        '
        'TextBoxOutName1
        '
        Me.TextBoxOutName1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxOutName1.Location = New System.Drawing.Point(410, 42)
        Me.TextBoxOutName1.MaxLength = 7
        Me.TextBoxOutName1.Name = "TextBoxOutName1"
        Me.TextBoxOutName1.Size = New System.Drawing.Size(160, 20)
        Me.TextBoxOutName1.TabIndex = 55
        Me.TextBoxOutName1.Text = ""
        Me.TextBoxOutName1.Visible = False
        '
        'CheckBoxOutLink1
        '
        Me.CheckBoxOutLink1.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxOutLink1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxOutLink1.Location = New System.Drawing.Point(356, 44)
        Me.CheckBoxOutLink1.Name = "CheckBoxOutLink1"
        Me.CheckBoxOutLink1.Size = New System.Drawing.Size(14, 16)
        Me.CheckBoxOutLink1.TabIndex = 51
        Me.CheckBoxOutLink1.Visible = False
        '
        'CheckBoxOutLink4
        '
        Me.CheckBoxOutLink4.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxOutLink4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxOutLink4.Location = New System.Drawing.Point(356, 268)
        Me.CheckBoxOutLink4.Name = "CheckBoxOutLink4"
        Me.CheckBoxOutLink4.Size = New System.Drawing.Size(14, 16)
        Me.CheckBoxOutLink4.TabIndex = 54
        Me.CheckBoxOutLink4.Visible = False
        '
        'CheckBoxOutLink3
        '
        Me.CheckBoxOutLink3.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxOutLink3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxOutLink3.Location = New System.Drawing.Point(356, 236)
        Me.CheckBoxOutLink3.Name = "CheckBoxOutLink3"
        Me.CheckBoxOutLink3.Size = New System.Drawing.Size(14, 16)
        Me.CheckBoxOutLink3.TabIndex = 53
        Me.CheckBoxOutLink3.Visible = False
        '
        'CheckBoxOutLink2
        '
        Me.CheckBoxOutLink2.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxOutLink2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxOutLink2.Location = New System.Drawing.Point(356, 204)
        Me.CheckBoxOutLink2.Name = "CheckBoxOutLink2"
        Me.CheckBoxOutLink2.Size = New System.Drawing.Size(14, 16)
        Me.CheckBoxOutLink2.TabIndex = 52
        Me.CheckBoxOutLink2.Visible = False
        '
        'CheckBoxInLink4
        '
        Me.CheckBoxInLink4.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxInLink4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxInLink4.Location = New System.Drawing.Point(356, 172)
        Me.CheckBoxInLink4.Name = "CheckBoxInLink4"
        Me.CheckBoxInLink4.Size = New System.Drawing.Size(14, 16)
        Me.CheckBoxInLink4.TabIndex = 50
        Me.CheckBoxInLink4.Visible = False
        '
        'CheckBoxInLink3
        '
        Me.CheckBoxInLink3.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxInLink3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxInLink3.Location = New System.Drawing.Point(356, 140)
        Me.CheckBoxInLink3.Name = "CheckBoxInLink3"
        Me.CheckBoxInLink3.Size = New System.Drawing.Size(14, 16)
        Me.CheckBoxInLink3.TabIndex = 49
        Me.CheckBoxInLink3.Visible = False
        '
        'CheckBoxInLink2
        '
        Me.CheckBoxInLink2.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxInLink2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxInLink2.Location = New System.Drawing.Point(356, 108)
        Me.CheckBoxInLink2.Name = "CheckBoxInLink2"
        Me.CheckBoxInLink2.Size = New System.Drawing.Size(14, 16)
        Me.CheckBoxInLink2.TabIndex = 48
        Me.CheckBoxInLink2.Visible = False
        '
        'CheckBoxInLink1
        '
        Me.CheckBoxInLink1.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxInLink1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxInLink1.Location = New System.Drawing.Point(356, 76)
        Me.CheckBoxInLink1.Name = "CheckBoxInLink1"
        Me.CheckBoxInLink1.Size = New System.Drawing.Size(14, 16)
        Me.CheckBoxInLink1.TabIndex = 47
        Me.CheckBoxInLink1.Visible = False
        '
        'TextBoxOutName7
        '
        Me.TextBoxOutName7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxOutName7.Location = New System.Drawing.Point(410, 266)
        Me.TextBoxOutName7.MaxLength = 7
        Me.TextBoxOutName7.Name = "TextBoxOutName7"
        Me.TextBoxOutName7.Size = New System.Drawing.Size(160, 20)
        Me.TextBoxOutName7.TabIndex = 69
        Me.TextBoxOutName7.Text = ""
        Me.TextBoxOutName7.Visible = False
        '
        'TextBoxOutName8
        '
        Me.TextBoxOutName8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxOutName8.Location = New System.Drawing.Point(608, 266)
        Me.TextBoxOutName8.MaxLength = 7
        Me.TextBoxOutName8.Name = "TextBoxOutName8"
        Me.TextBoxOutName8.Size = New System.Drawing.Size(160, 20)
        Me.TextBoxOutName8.TabIndex = 70
        Me.TextBoxOutName8.Text = ""
        Me.TextBoxOutName8.Visible = False
        '
        'TextBoxOutName5
        '
        Me.TextBoxOutName5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxOutName5.Location = New System.Drawing.Point(410, 234)
        Me.TextBoxOutName5.MaxLength = 7
        Me.TextBoxOutName5.Name = "TextBoxOutName5"
        Me.TextBoxOutName5.Size = New System.Drawing.Size(160, 20)
        Me.TextBoxOutName5.TabIndex = 67
        Me.TextBoxOutName5.Text = ""
        Me.TextBoxOutName5.Visible = False
        '
        'TextBoxOutName6
        '
        Me.TextBoxOutName6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxOutName6.Location = New System.Drawing.Point(608, 234)
        Me.TextBoxOutName6.MaxLength = 7
        Me.TextBoxOutName6.Name = "TextBoxOutName6"
        Me.TextBoxOutName6.Size = New System.Drawing.Size(160, 20)
        Me.TextBoxOutName6.TabIndex = 68
        Me.TextBoxOutName6.Text = ""
        Me.TextBoxOutName6.Visible = False
        '
        'TextBoxOutName3
        '
        Me.TextBoxOutName3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxOutName3.Location = New System.Drawing.Point(410, 202)
        Me.TextBoxOutName3.MaxLength = 7
        Me.TextBoxOutName3.Name = "TextBoxOutName3"
        Me.TextBoxOutName3.Size = New System.Drawing.Size(160, 20)
        Me.TextBoxOutName3.TabIndex = 65
        Me.TextBoxOutName3.Text = ""
        Me.TextBoxOutName3.Visible = False
        '
        'TextBoxOutName4
        '
        Me.TextBoxOutName4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxOutName4.Location = New System.Drawing.Point(608, 202)
        Me.TextBoxOutName4.MaxLength = 7
        Me.TextBoxOutName4.Name = "TextBoxOutName4"
        Me.TextBoxOutName4.Size = New System.Drawing.Size(160, 20)
        Me.TextBoxOutName4.TabIndex = 66
        Me.TextBoxOutName4.Text = ""
        Me.TextBoxOutName4.Visible = False
        '
        'TextBoxInName7
        '
        Me.TextBoxInName7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxInName7.Location = New System.Drawing.Point(410, 170)
        Me.TextBoxInName7.MaxLength = 7
        Me.TextBoxInName7.Name = "TextBoxInName7"
        Me.TextBoxInName7.Size = New System.Drawing.Size(160, 20)
        Me.TextBoxInName7.TabIndex = 63
        Me.TextBoxInName7.Text = ""
        Me.TextBoxInName7.Visible = False
        '
        'TextBoxInName8
        '
        Me.TextBoxInName8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxInName8.Location = New System.Drawing.Point(608, 170)
        Me.TextBoxInName8.MaxLength = 7
        Me.TextBoxInName8.Name = "TextBoxInName8"
        Me.TextBoxInName8.Size = New System.Drawing.Size(160, 20)
        Me.TextBoxInName8.TabIndex = 64
        Me.TextBoxInName8.Text = ""
        Me.TextBoxInName8.Visible = False
        '
        'TextBoxInName5
        '
        Me.TextBoxInName5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxInName5.Location = New System.Drawing.Point(410, 138)
        Me.TextBoxInName5.MaxLength = 7
        Me.TextBoxInName5.Name = "TextBoxInName5"
        Me.TextBoxInName5.Size = New System.Drawing.Size(160, 20)
        Me.TextBoxInName5.TabIndex = 61
        Me.TextBoxInName5.Text = ""
        Me.TextBoxInName5.Visible = False
        '
        'TextBoxInName6
        '
        Me.TextBoxInName6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxInName6.Location = New System.Drawing.Point(608, 138)
        Me.TextBoxInName6.MaxLength = 7
        Me.TextBoxInName6.Name = "TextBoxInName6"
        Me.TextBoxInName6.Size = New System.Drawing.Size(160, 20)
        Me.TextBoxInName6.TabIndex = 62
        Me.TextBoxInName6.Text = ""
        Me.TextBoxInName6.Visible = False
        '
        'TextBoxInName3
        '
        Me.TextBoxInName3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxInName3.Location = New System.Drawing.Point(410, 106)
        Me.TextBoxInName3.MaxLength = 7
        Me.TextBoxInName3.Name = "TextBoxInName3"
        Me.TextBoxInName3.Size = New System.Drawing.Size(160, 20)
        Me.TextBoxInName3.TabIndex = 59
        Me.TextBoxInName3.Text = ""
        Me.TextBoxInName3.Visible = False
        '
        'TextBoxInName4
        '
        Me.TextBoxInName4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxInName4.Location = New System.Drawing.Point(608, 106)
        Me.TextBoxInName4.MaxLength = 7
        Me.TextBoxInName4.Name = "TextBoxInName4"
        Me.TextBoxInName4.Size = New System.Drawing.Size(160, 20)
        Me.TextBoxInName4.TabIndex = 60
        Me.TextBoxInName4.Text = ""
        Me.TextBoxInName4.Visible = False
        '
        'TextBoxInName1
        '
        Me.TextBoxInName1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxInName1.Location = New System.Drawing.Point(410, 74)
        Me.TextBoxInName1.MaxLength = 7
        Me.TextBoxInName1.Name = "TextBoxInName1"
        Me.TextBoxInName1.Size = New System.Drawing.Size(160, 20)
        Me.TextBoxInName1.TabIndex = 57
        Me.TextBoxInName1.Text = ""
        Me.TextBoxInName1.Visible = False
        '
        'TextBoxInName2
        '
        Me.TextBoxInName2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxInName2.Location = New System.Drawing.Point(608, 74)
        Me.TextBoxInName2.MaxLength = 7
        Me.TextBoxInName2.Name = "TextBoxInName2"
        Me.TextBoxInName2.Size = New System.Drawing.Size(160, 20)
        Me.TextBoxInName2.TabIndex = 58
        Me.TextBoxInName2.Text = ""
        Me.TextBoxInName2.Visible = False
        '
        'PanelSlot0
        '
        Me.PanelSlot0.BackgroundImage = CType(resources.GetObject("PanelSlot0.BackgroundImage"), System.Drawing.Image)
        Me.PanelSlot0.Controls.Add(Me.LabelSlot0)
        Me.PanelSlot0.Location = New System.Drawing.Point(8, 40)
        Me.PanelSlot0.Name = "PanelSlot0"
        Me.PanelSlot0.Size = New System.Drawing.Size(786, 25)
        Me.PanelSlot0.TabIndex = 46
        '
        'LabelSlot0
        '
        Me.LabelSlot0.BackColor = System.Drawing.Color.Transparent
        Me.LabelSlot0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSlot0.ForeColor = System.Drawing.Color.White
        Me.LabelSlot0.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelSlot0.Location = New System.Drawing.Point(24, 0)
        Me.LabelSlot0.Name = "LabelSlot0"
        Me.LabelSlot0.Size = New System.Drawing.Size(80, 25)
        Me.LabelSlot0.TabIndex = 0
        Me.LabelSlot0.Text = "Slot No.0"
        Me.LabelSlot0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelKeyLock
        '
        Me.PanelKeyLock.BackColor = System.Drawing.Color.Transparent
        Me.PanelKeyLock.Controls.Add(Me.LabelPasswordComment)
        Me.PanelKeyLock.Controls.Add(Me.TextBoxPassword)
        Me.PanelKeyLock.Controls.Add(Me.CheckBoxKeyAll)
        Me.PanelKeyLock.Controls.Add(Me.LabelAll)
        Me.PanelKeyLock.Controls.Add(Me.LabelCh1)
        Me.PanelKeyLock.Controls.Add(Me.LabelCh2)
        Me.PanelKeyLock.Controls.Add(Me.LabelCh3)
        Me.PanelKeyLock.Controls.Add(Me.LabelCh4)
        Me.PanelKeyLock.Controls.Add(Me.LabelCh5)
        Me.PanelKeyLock.Controls.Add(Me.LabelCh6)
        Me.PanelKeyLock.Controls.Add(Me.LabelCh7)
        Me.PanelKeyLock.Controls.Add(Me.LabelCh8)
        Me.PanelKeyLock.Controls.Add(Me.LabelInput)
        Me.PanelKeyLock.Controls.Add(Me.CheckBoxKeyIn1)
        Me.PanelKeyLock.Controls.Add(Me.CheckBoxKeyIn2)
        Me.PanelKeyLock.Controls.Add(Me.CheckBoxKeyIn3)
        Me.PanelKeyLock.Controls.Add(Me.CheckBoxKeyIn4)
        Me.PanelKeyLock.Controls.Add(Me.CheckBoxKeyIn5)
        Me.PanelKeyLock.Controls.Add(Me.CheckBoxKeyIn6)
        Me.PanelKeyLock.Controls.Add(Me.CheckBoxKeyIn7)
        Me.PanelKeyLock.Controls.Add(Me.CheckBoxKeyIn8)
        Me.PanelKeyLock.Controls.Add(Me.LabelOutput)
        Me.PanelKeyLock.Controls.Add(Me.LabelUtility)
        Me.PanelKeyLock.Controls.Add(Me.LabelPower)
        Me.PanelKeyLock.Controls.Add(Me.LabelPassword)
        Me.PanelKeyLock.Controls.Add(Me.CheckBoxKeyOut1)
        Me.PanelKeyLock.Controls.Add(Me.CheckBoxKeyOut2)
        Me.PanelKeyLock.Controls.Add(Me.CheckBoxKeyOut3)
        Me.PanelKeyLock.Controls.Add(Me.CheckBoxKeyOut4)
        Me.PanelKeyLock.Controls.Add(Me.CheckBoxKeyOut5)
        Me.PanelKeyLock.Controls.Add(Me.CheckBoxKeyOut6)
        Me.PanelKeyLock.Controls.Add(Me.CheckBoxKeyOut7)
        Me.PanelKeyLock.Controls.Add(Me.CheckBoxKeyOut8)
        Me.PanelKeyLock.Controls.Add(Me.CheckBoxKeyUtility)
        Me.PanelKeyLock.Controls.Add(Me.CheckBoxKeyPower)
        Me.PanelKeyLock.Controls.Add(Me.LabelKeyLock)
        Me.PanelKeyLock.Controls.Add(Me.PictureBoxKeyLock)
        Me.PanelKeyLock.Controls.Add(Me.PictureBoxCh1)
        Me.PanelKeyLock.Controls.Add(Me.PictureBoxCh2)
        Me.PanelKeyLock.Controls.Add(Me.PictureBoxCh3)
        Me.PanelKeyLock.Controls.Add(Me.PictureBoxCh4)
        Me.PanelKeyLock.Controls.Add(Me.PictureBoxCh5)
        Me.PanelKeyLock.Controls.Add(Me.PictureBoxCh6)
        Me.PanelKeyLock.Controls.Add(Me.PictureBoxCh7)
        Me.PanelKeyLock.Controls.Add(Me.PictureBoxCh8)
        Me.PanelKeyLock.Location = New System.Drawing.Point(32, 480)
        Me.PanelKeyLock.Name = "PanelKeyLock"
        Me.PanelKeyLock.Size = New System.Drawing.Size(608, 176)
        Me.PanelKeyLock.TabIndex = 5
        '
        'PanelLogo
        '
        Me.PanelLogo.BackColor = System.Drawing.Color.Transparent
        Me.PanelLogo.BackgroundImage = CType(resources.GetObject("PanelLogo.BackgroundImage"), System.Drawing.Image)
        Me.PanelLogo.Location = New System.Drawing.Point(768, 592)
        Me.PanelLogo.Name = "PanelLogo"
        Me.PanelLogo.Size = New System.Drawing.Size(128, 48)
        Me.PanelLogo.TabIndex = 6
        '
        'PanelModeSetting
        '
        Me.PanelModeSetting.BackColor = System.Drawing.Color.Transparent
        Me.PanelModeSetting.Controls.Add(Me.PanelModelSelect)
        Me.PanelModeSetting.Controls.Add(Me.PanelMode)
        Me.PanelModeSetting.Controls.Add(Me.PanelMatrixSubMode)
        Me.PanelModeSetting.Location = New System.Drawing.Point(16, 16)
        Me.PanelModeSetting.Name = "PanelModeSetting"
        Me.PanelModeSetting.Size = New System.Drawing.Size(336, 112)
        Me.PanelModeSetting.TabIndex = 8
        '
        'ocxSerialComm
        '
        Me.ocxSerialComm.Enabled = True
        Me.ocxSerialComm.Location = New System.Drawing.Point(648, 480)
        Me.ocxSerialComm.Name = "ocxSerialComm"
        Me.ocxSerialComm.OcxState = CType(resources.GetObject("ocxSerialComm.OcxState"), System.Windows.Forms.AxHost.State)
        Me.ocxSerialComm.RightToLeft = False
        Me.ocxSerialComm.Size = New System.Drawing.Size(32, 24)
        Me.ocxSerialComm.TabIndex = 9
        Me.ocxSerialComm.Visible = False
        '
        'ButtonLoadSave
        '
        Me.ButtonLoadSave.BackColor = System.Drawing.Color.Transparent
        Me.ButtonLoadSave.BackgroundImage = CType(resources.GetObject("ButtonLoadSave.BackgroundImage"), System.Drawing.Image)
        Me.ButtonLoadSave.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonLoadSave.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonLoadSave.ForeColor = System.Drawing.Color.White
        Me.ButtonLoadSave.Location = New System.Drawing.Point(792, 544)
        Me.ButtonLoadSave.Name = "ButtonLoadSave"
        Me.ButtonLoadSave.Size = New System.Drawing.Size(95, 20)
        Me.ButtonLoadSave.TabIndex = 54
        Me.ButtonLoadSave.Text = "LOAD(MIX)"
        Me.ButtonLoadSave.Visible = False
        '
        'ButtonEvent
        '
        Me.ButtonEvent.BackColor = System.Drawing.Color.Transparent
        Me.ButtonEvent.BackgroundImage = CType(resources.GetObject("ButtonEvent.BackgroundImage"), System.Drawing.Image)
        Me.ButtonEvent.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonEvent.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonEvent.ForeColor = System.Drawing.Color.White
        Me.ButtonEvent.Location = New System.Drawing.Point(792, 544)
        Me.ButtonEvent.Name = "ButtonEvent"
        Me.ButtonEvent.Size = New System.Drawing.Size(95, 20)
        Me.ButtonEvent.TabIndex = 55
        Me.ButtonEvent.Text = "EVENT(MTX)"
        Me.ButtonEvent.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ButtonEvent.Visible = False
        '
        'LabelExplanation
        '
        Me.LabelExplanation.BackColor = System.Drawing.Color.Transparent
        Me.LabelExplanation.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelExplanation.ForeColor = System.Drawing.Color.White
        Me.LabelExplanation.Location = New System.Drawing.Point(16, 8)
        Me.LabelExplanation.Name = "LabelExplanation"
        Me.LabelExplanation.Size = New System.Drawing.Size(336, 16)
        Me.LabelExplanation.TabIndex = 56
        Me.LabelExplanation.Text = "Select the Model# and the Mode before opening the file."
        Me.LabelExplanation.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'FormConfig
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(922, 667)
        Me.Controls.Add(Me.LabelExplanation)
        Me.Controls.Add(Me.ButtonEvent)
        Me.Controls.Add(Me.ButtonLoadSave)
        Me.Controls.Add(Me.ocxSerialComm)
        Me.Controls.Add(Me.PanelModeSetting)
        Me.Controls.Add(Me.PanelLogo)
        Me.Controls.Add(Me.PanelKeyLock)
        Me.Controls.Add(Me.PanelSlotSetting)
        Me.Controls.Add(Me.PanelModuleSetting)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Menu = Me.MMenu
        Me.Name = "FormConfig"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "A-9000 Setting Software"
        Me.PanelModelSelect.ResumeLayout(False)
        Me.PanelMode.ResumeLayout(False)
        Me.PanelMatrixSubMode.ResumeLayout(False)
        Me.PanelSlot1.ResumeLayout(False)
        Me.PanelSlot2.ResumeLayout(False)
        Me.PanelSlot3.ResumeLayout(False)
        Me.PanelSlot4.ResumeLayout(False)
        Me.PanelSlot5.ResumeLayout(False)
        Me.PanelSlot6.ResumeLayout(False)
        Me.PanelSlot7.ResumeLayout(False)
        Me.PanelSlot8.ResumeLayout(False)
        Me.PanelModuleSetting.ResumeLayout(False)
        Me.PanelSlotSetting.ResumeLayout(False)
        Me.PanelSlot0.ResumeLayout(False)
        Me.PanelKeyLock.ResumeLayout(False)
        Me.PanelModeSetting.ResumeLayout(False)
        CType(Me.ocxSerialComm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
