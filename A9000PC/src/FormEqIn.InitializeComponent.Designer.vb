Option Strict Off
Option Explicit On
Partial Public Class FormEqIn
    Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormEqIn))
        Me.ButtonAdjust = New System.Windows.Forms.Button()
        Me.ButtonSave = New System.Windows.Forms.Button()
        Me.ButtonFlatSet = New System.Windows.Forms.Button()
        Me.ButtonClose = New System.Windows.Forms.Button()
        Me.PanelFilter = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LabelInfo = New System.Windows.Forms.Label()
        Me.PanelData12 = New System.Windows.Forms.Panel()
        Me.PictureBoxType12 = New System.Windows.Forms.PictureBox()
        Me.CheckBoxEnable12 = New System.Windows.Forms.CheckBox()
        Me.ComboBoxQ12 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxGain12 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxFreq12 = New System.Windows.Forms.ComboBox()
        Me.PanelData11 = New System.Windows.Forms.Panel()
        Me.PictureBoxType11 = New System.Windows.Forms.PictureBox()
        Me.CheckBoxEnable11 = New System.Windows.Forms.CheckBox()
        Me.ComboBoxQ11 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxGain11 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxFreq11 = New System.Windows.Forms.ComboBox()
        Me.PanelData10 = New System.Windows.Forms.Panel()
        Me.PictureBoxType10 = New System.Windows.Forms.PictureBox()
        Me.CheckBoxEnable10 = New System.Windows.Forms.CheckBox()
        Me.ComboBoxQ10 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxGain10 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxFreq10 = New System.Windows.Forms.ComboBox()
        Me.PanelData9 = New System.Windows.Forms.Panel()
        Me.PictureBoxType9 = New System.Windows.Forms.PictureBox()
        Me.CheckBoxEnable9 = New System.Windows.Forms.CheckBox()
        Me.ComboBoxQ9 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxGain9 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxFreq9 = New System.Windows.Forms.ComboBox()
        Me.PanelData8 = New System.Windows.Forms.Panel()
        Me.PictureBoxType8 = New System.Windows.Forms.PictureBox()
        Me.CheckBoxEnable8 = New System.Windows.Forms.CheckBox()
        Me.ComboBoxQ8 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxGain8 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxFreq8 = New System.Windows.Forms.ComboBox()
        Me.PanelData7 = New System.Windows.Forms.Panel()
        Me.PictureBoxType7 = New System.Windows.Forms.PictureBox()
        Me.CheckBoxEnable7 = New System.Windows.Forms.CheckBox()
        Me.ComboBoxQ7 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxGain7 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxFreq7 = New System.Windows.Forms.ComboBox()
        Me.PanelData6 = New System.Windows.Forms.Panel()
        Me.PictureBoxType6 = New System.Windows.Forms.PictureBox()
        Me.CheckBoxEnable6 = New System.Windows.Forms.CheckBox()
        Me.ComboBoxQ6 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxGain6 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxFreq6 = New System.Windows.Forms.ComboBox()
        Me.PanelData5 = New System.Windows.Forms.Panel()
        Me.PictureBoxType5 = New System.Windows.Forms.PictureBox()
        Me.CheckBoxEnable5 = New System.Windows.Forms.CheckBox()
        Me.ComboBoxQ5 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxGain5 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxFreq5 = New System.Windows.Forms.ComboBox()
        Me.PanelData4 = New System.Windows.Forms.Panel()
        Me.PictureBoxType4 = New System.Windows.Forms.PictureBox()
        Me.CheckBoxEnable4 = New System.Windows.Forms.CheckBox()
        Me.ComboBoxQ4 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxGain4 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxFreq4 = New System.Windows.Forms.ComboBox()
        Me.PanelData3 = New System.Windows.Forms.Panel()
        Me.PictureBoxType3 = New System.Windows.Forms.PictureBox()
        Me.CheckBoxEnable3 = New System.Windows.Forms.CheckBox()
        Me.ComboBoxQ3 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxGain3 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxFreq3 = New System.Windows.Forms.ComboBox()
        Me.PanelData2 = New System.Windows.Forms.Panel()
        Me.PictureBoxType2 = New System.Windows.Forms.PictureBox()
        Me.CheckBoxEnable2 = New System.Windows.Forms.CheckBox()
        Me.ComboBoxQ2 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxGain2 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxFreq2 = New System.Windows.Forms.ComboBox()
        Me.PanelData1 = New System.Windows.Forms.Panel()
        Me.PictureBoxType1 = New System.Windows.Forms.PictureBox()
        Me.CheckBoxEnable1 = New System.Windows.Forms.CheckBox()
        Me.ComboBoxQ1 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxGain1 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxFreq1 = New System.Windows.Forms.ComboBox()
        Me.LabelFilter = New System.Windows.Forms.Label()
        Me.PictureBoxPoint = New System.Windows.Forms.PictureBox()
        Me.PanelItem2 = New System.Windows.Forms.Panel()
        Me.LabelEnable2 = New System.Windows.Forms.Label()
        Me.LabelQ2 = New System.Windows.Forms.Label()
        Me.LabelGain2 = New System.Windows.Forms.Label()
        Me.LabelFreq2 = New System.Windows.Forms.Label()
        Me.PanelItem1 = New System.Windows.Forms.Panel()
        Me.LabelEnable1 = New System.Windows.Forms.Label()
        Me.LabelQ1 = New System.Windows.Forms.Label()
        Me.LabelGain1 = New System.Windows.Forms.Label()
        Me.LabelFreq1 = New System.Windows.Forms.Label()
        Me.PanelType2 = New System.Windows.Forms.Panel()
        Me.ComboBoxType12 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxType11 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxType10 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxType9 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxType8 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxType7 = New System.Windows.Forms.ComboBox()
        Me.LabelType2 = New System.Windows.Forms.Label()
        Me.PanelType1 = New System.Windows.Forms.Panel()
        Me.ComboBoxType5 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxType4 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxType3 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxType2 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxType1 = New System.Windows.Forms.ComboBox()
        Me.LabelType1 = New System.Windows.Forms.Label()
        Me.ComboBoxType6 = New System.Windows.Forms.ComboBox()
        Me.ContextMenuEdit = New System.Windows.Forms.ContextMenu()
        Me.MenuItemCopy = New System.Windows.Forms.MenuItem()
        Me.MenuItemPut = New System.Windows.Forms.MenuItem()
        Me.ucFilterGraph = New A9000_PC.UserControlFilterGraph()
        Me.PanelFilter.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.PanelData12.SuspendLayout()
        CType(Me.PictureBoxType12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelData11.SuspendLayout()
        CType(Me.PictureBoxType11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelData10.SuspendLayout()
        CType(Me.PictureBoxType10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelData9.SuspendLayout()
        CType(Me.PictureBoxType9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelData8.SuspendLayout()
        CType(Me.PictureBoxType8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelData7.SuspendLayout()
        CType(Me.PictureBoxType7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelData6.SuspendLayout()
        CType(Me.PictureBoxType6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelData5.SuspendLayout()
        CType(Me.PictureBoxType5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelData4.SuspendLayout()
        CType(Me.PictureBoxType4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelData3.SuspendLayout()
        CType(Me.PictureBoxType3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelData2.SuspendLayout()
        CType(Me.PictureBoxType2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelData1.SuspendLayout()
        CType(Me.PictureBoxType1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxPoint, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelItem2.SuspendLayout()
        Me.PanelItem1.SuspendLayout()
        Me.PanelType2.SuspendLayout()
        Me.PanelType1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ButtonAdjust
        '
        Me.ButtonAdjust.BackColor = System.Drawing.Color.Transparent
        Me.ButtonAdjust.BackgroundImage = CType(resources.GetObject("ButtonAdjust.BackgroundImage"), System.Drawing.Image)
        Me.ButtonAdjust.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonAdjust.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAdjust.ForeColor = System.Drawing.Color.White
        Me.ButtonAdjust.Location = New System.Drawing.Point(840, 512)
        Me.ButtonAdjust.Name = "ButtonAdjust"
        Me.ButtonAdjust.Size = New System.Drawing.Size(95, 20)
        Me.ButtonAdjust.TabIndex = 3
        Me.ButtonAdjust.Text = "Adjust"
        Me.ButtonAdjust.UseVisualStyleBackColor = False
        '
        'ButtonSave
        '
        Me.ButtonSave.BackColor = System.Drawing.Color.Transparent
        Me.ButtonSave.BackgroundImage = CType(resources.GetObject("ButtonSave.BackgroundImage"), System.Drawing.Image)
        Me.ButtonSave.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonSave.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSave.ForeColor = System.Drawing.Color.White
        Me.ButtonSave.Location = New System.Drawing.Point(840, 544)
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.Size = New System.Drawing.Size(95, 20)
        Me.ButtonSave.TabIndex = 4
        Me.ButtonSave.Text = "Save"
        Me.ButtonSave.UseVisualStyleBackColor = False
        '
        'ButtonFlatSet
        '
        Me.ButtonFlatSet.BackColor = System.Drawing.Color.Transparent
        Me.ButtonFlatSet.BackgroundImage = CType(resources.GetObject("ButtonFlatSet.BackgroundImage"), System.Drawing.Image)
        Me.ButtonFlatSet.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonFlatSet.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonFlatSet.ForeColor = System.Drawing.Color.White
        Me.ButtonFlatSet.Location = New System.Drawing.Point(840, 40)
        Me.ButtonFlatSet.Name = "ButtonFlatSet"
        Me.ButtonFlatSet.Size = New System.Drawing.Size(95, 20)
        Me.ButtonFlatSet.TabIndex = 1
        Me.ButtonFlatSet.Text = "ALL Bypass"
        Me.ButtonFlatSet.UseVisualStyleBackColor = False
        '
        'ButtonClose
        '
        Me.ButtonClose.BackColor = System.Drawing.Color.Transparent
        Me.ButtonClose.BackgroundImage = CType(resources.GetObject("ButtonClose.BackgroundImage"), System.Drawing.Image)
        Me.ButtonClose.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonClose.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonClose.ForeColor = System.Drawing.Color.White
        Me.ButtonClose.Location = New System.Drawing.Point(856, 600)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(77, 20)
        Me.ButtonClose.TabIndex = 5
        Me.ButtonClose.Text = "Close"
        Me.ButtonClose.UseVisualStyleBackColor = False
        '
        'PanelFilter
        '
        Me.PanelFilter.BackgroundImage = CType(resources.GetObject("PanelFilter.BackgroundImage"), System.Drawing.Image)
        Me.PanelFilter.Controls.Add(Me.Panel1)
        Me.PanelFilter.Controls.Add(Me.ucFilterGraph)
        Me.PanelFilter.Controls.Add(Me.PanelData12)
        Me.PanelFilter.Controls.Add(Me.PanelData11)
        Me.PanelFilter.Controls.Add(Me.PanelData10)
        Me.PanelFilter.Controls.Add(Me.PanelData9)
        Me.PanelFilter.Controls.Add(Me.PanelData8)
        Me.PanelFilter.Controls.Add(Me.PanelData7)
        Me.PanelFilter.Controls.Add(Me.PanelData6)
        Me.PanelFilter.Controls.Add(Me.PanelData5)
        Me.PanelFilter.Controls.Add(Me.PanelData4)
        Me.PanelFilter.Controls.Add(Me.PanelData3)
        Me.PanelFilter.Controls.Add(Me.PanelData2)
        Me.PanelFilter.Controls.Add(Me.PanelData1)
        Me.PanelFilter.Controls.Add(Me.LabelFilter)
        Me.PanelFilter.Controls.Add(Me.PictureBoxPoint)
        Me.PanelFilter.Controls.Add(Me.PanelItem2)
        Me.PanelFilter.Controls.Add(Me.PanelItem1)
        Me.PanelFilter.Controls.Add(Me.PanelType2)
        Me.PanelFilter.Controls.Add(Me.PanelType1)
        Me.PanelFilter.Location = New System.Drawing.Point(16, 16)
        Me.PanelFilter.Name = "PanelFilter"
        Me.PanelFilter.Size = New System.Drawing.Size(800, 616)
        Me.PanelFilter.TabIndex = 7
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.Controls.Add(Me.LabelInfo)
        Me.Panel1.Location = New System.Drawing.Point(16, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(124, 22)
        Me.Panel1.TabIndex = 34
        '
        'LabelInfo
        '
        Me.LabelInfo.BackColor = System.Drawing.Color.Transparent
        Me.LabelInfo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelInfo.ForeColor = System.Drawing.Color.White
        Me.LabelInfo.Location = New System.Drawing.Point(0, 0)
        Me.LabelInfo.Name = "LabelInfo"
        Me.LabelInfo.Size = New System.Drawing.Size(124, 22)
        Me.LabelInfo.TabIndex = 20
        Me.LabelInfo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelData12
        '
        Me.PanelData12.BackgroundImage = CType(resources.GetObject("PanelData12.BackgroundImage"), System.Drawing.Image)
        Me.PanelData12.Controls.Add(Me.PictureBoxType12)
        Me.PanelData12.Controls.Add(Me.CheckBoxEnable12)
        Me.PanelData12.Controls.Add(Me.ComboBoxQ12)
        Me.PanelData12.Controls.Add(Me.ComboBoxGain12)
        Me.PanelData12.Controls.Add(Me.ComboBoxFreq12)
        Me.PanelData12.Location = New System.Drawing.Point(664, 472)
        Me.PanelData12.Name = "PanelData12"
        Me.PanelData12.Size = New System.Drawing.Size(103, 110)
        Me.PanelData12.TabIndex = 32
        '
        'PictureBoxType12
        '
        Me.PictureBoxType12.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxType12.BackgroundImage = CType(resources.GetObject("PictureBoxType12.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxType12.Location = New System.Drawing.Point(0, 2)
        Me.PictureBoxType12.Name = "PictureBoxType12"
        Me.PictureBoxType12.Size = New System.Drawing.Size(103, 20)
        Me.PictureBoxType12.TabIndex = 36
        Me.PictureBoxType12.TabStop = False
        Me.PictureBoxType12.Visible = False
        '
        'CheckBoxEnable12
        '
        Me.CheckBoxEnable12.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxEnable12.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBoxEnable12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxEnable12.Location = New System.Drawing.Point(0, 90)
        Me.CheckBoxEnable12.Name = "CheckBoxEnable12"
        Me.CheckBoxEnable12.Size = New System.Drawing.Size(103, 20)
        Me.CheckBoxEnable12.TabIndex = 35
        Me.CheckBoxEnable12.UseVisualStyleBackColor = False
        Me.CheckBoxEnable12.Visible = False
        '
        'ComboBoxQ12
        '
        Me.ComboBoxQ12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxQ12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxQ12.Location = New System.Drawing.Point(0, 66)
        Me.ComboBoxQ12.Name = "ComboBoxQ12"
        Me.ComboBoxQ12.Size = New System.Drawing.Size(103, 22)
        Me.ComboBoxQ12.TabIndex = 34
        Me.ComboBoxQ12.Visible = False
        '
        'ComboBoxGain12
        '
        Me.ComboBoxGain12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxGain12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxGain12.Location = New System.Drawing.Point(0, 44)
        Me.ComboBoxGain12.Name = "ComboBoxGain12"
        Me.ComboBoxGain12.Size = New System.Drawing.Size(103, 22)
        Me.ComboBoxGain12.TabIndex = 32
        Me.ComboBoxGain12.Visible = False
        '
        'ComboBoxFreq12
        '
        Me.ComboBoxFreq12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxFreq12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxFreq12.Location = New System.Drawing.Point(0, 22)
        Me.ComboBoxFreq12.Name = "ComboBoxFreq12"
        Me.ComboBoxFreq12.Size = New System.Drawing.Size(103, 22)
        Me.ComboBoxFreq12.TabIndex = 33
        Me.ComboBoxFreq12.Visible = False
        '
        'PanelData11
        '
        Me.PanelData11.BackgroundImage = CType(resources.GetObject("PanelData11.BackgroundImage"), System.Drawing.Image)
        Me.PanelData11.Controls.Add(Me.PictureBoxType11)
        Me.PanelData11.Controls.Add(Me.CheckBoxEnable11)
        Me.PanelData11.Controls.Add(Me.ComboBoxQ11)
        Me.PanelData11.Controls.Add(Me.ComboBoxGain11)
        Me.PanelData11.Controls.Add(Me.ComboBoxFreq11)
        Me.PanelData11.Location = New System.Drawing.Point(560, 472)
        Me.PanelData11.Name = "PanelData11"
        Me.PanelData11.Size = New System.Drawing.Size(103, 110)
        Me.PanelData11.TabIndex = 31
        '
        'PictureBoxType11
        '
        Me.PictureBoxType11.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxType11.BackgroundImage = CType(resources.GetObject("PictureBoxType11.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxType11.Location = New System.Drawing.Point(0, 2)
        Me.PictureBoxType11.Name = "PictureBoxType11"
        Me.PictureBoxType11.Size = New System.Drawing.Size(103, 20)
        Me.PictureBoxType11.TabIndex = 36
        Me.PictureBoxType11.TabStop = False
        Me.PictureBoxType11.Visible = False
        '
        'CheckBoxEnable11
        '
        Me.CheckBoxEnable11.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxEnable11.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBoxEnable11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxEnable11.Location = New System.Drawing.Point(0, 90)
        Me.CheckBoxEnable11.Name = "CheckBoxEnable11"
        Me.CheckBoxEnable11.Size = New System.Drawing.Size(103, 20)
        Me.CheckBoxEnable11.TabIndex = 35
        Me.CheckBoxEnable11.UseVisualStyleBackColor = False
        Me.CheckBoxEnable11.Visible = False
        '
        'ComboBoxQ11
        '
        Me.ComboBoxQ11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxQ11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxQ11.Location = New System.Drawing.Point(0, 66)
        Me.ComboBoxQ11.Name = "ComboBoxQ11"
        Me.ComboBoxQ11.Size = New System.Drawing.Size(103, 22)
        Me.ComboBoxQ11.TabIndex = 34
        Me.ComboBoxQ11.Visible = False
        '
        'ComboBoxGain11
        '
        Me.ComboBoxGain11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxGain11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxGain11.Location = New System.Drawing.Point(0, 44)
        Me.ComboBoxGain11.Name = "ComboBoxGain11"
        Me.ComboBoxGain11.Size = New System.Drawing.Size(103, 22)
        Me.ComboBoxGain11.TabIndex = 32
        Me.ComboBoxGain11.Visible = False
        '
        'ComboBoxFreq11
        '
        Me.ComboBoxFreq11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxFreq11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxFreq11.Location = New System.Drawing.Point(0, 22)
        Me.ComboBoxFreq11.Name = "ComboBoxFreq11"
        Me.ComboBoxFreq11.Size = New System.Drawing.Size(103, 22)
        Me.ComboBoxFreq11.TabIndex = 33
        Me.ComboBoxFreq11.Visible = False
        '
        'PanelData10
        '
        Me.PanelData10.BackgroundImage = CType(resources.GetObject("PanelData10.BackgroundImage"), System.Drawing.Image)
        Me.PanelData10.Controls.Add(Me.PictureBoxType10)
        Me.PanelData10.Controls.Add(Me.CheckBoxEnable10)
        Me.PanelData10.Controls.Add(Me.ComboBoxQ10)
        Me.PanelData10.Controls.Add(Me.ComboBoxGain10)
        Me.PanelData10.Controls.Add(Me.ComboBoxFreq10)
        Me.PanelData10.Location = New System.Drawing.Point(456, 472)
        Me.PanelData10.Name = "PanelData10"
        Me.PanelData10.Size = New System.Drawing.Size(103, 110)
        Me.PanelData10.TabIndex = 30
        '
        'PictureBoxType10
        '
        Me.PictureBoxType10.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxType10.BackgroundImage = CType(resources.GetObject("PictureBoxType10.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxType10.Location = New System.Drawing.Point(0, 2)
        Me.PictureBoxType10.Name = "PictureBoxType10"
        Me.PictureBoxType10.Size = New System.Drawing.Size(103, 20)
        Me.PictureBoxType10.TabIndex = 31
        Me.PictureBoxType10.TabStop = False
        Me.PictureBoxType10.Visible = False
        '
        'CheckBoxEnable10
        '
        Me.CheckBoxEnable10.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxEnable10.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBoxEnable10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxEnable10.Location = New System.Drawing.Point(0, 90)
        Me.CheckBoxEnable10.Name = "CheckBoxEnable10"
        Me.CheckBoxEnable10.Size = New System.Drawing.Size(103, 20)
        Me.CheckBoxEnable10.TabIndex = 30
        Me.CheckBoxEnable10.UseVisualStyleBackColor = False
        Me.CheckBoxEnable10.Visible = False
        '
        'ComboBoxQ10
        '
        Me.ComboBoxQ10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxQ10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxQ10.Location = New System.Drawing.Point(0, 66)
        Me.ComboBoxQ10.Name = "ComboBoxQ10"
        Me.ComboBoxQ10.Size = New System.Drawing.Size(103, 22)
        Me.ComboBoxQ10.TabIndex = 29
        Me.ComboBoxQ10.Visible = False
        '
        'ComboBoxGain10
        '
        Me.ComboBoxGain10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxGain10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxGain10.Location = New System.Drawing.Point(0, 44)
        Me.ComboBoxGain10.Name = "ComboBoxGain10"
        Me.ComboBoxGain10.Size = New System.Drawing.Size(103, 22)
        Me.ComboBoxGain10.TabIndex = 27
        Me.ComboBoxGain10.Visible = False
        '
        'ComboBoxFreq10
        '
        Me.ComboBoxFreq10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxFreq10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxFreq10.Location = New System.Drawing.Point(0, 22)
        Me.ComboBoxFreq10.Name = "ComboBoxFreq10"
        Me.ComboBoxFreq10.Size = New System.Drawing.Size(103, 22)
        Me.ComboBoxFreq10.TabIndex = 28
        Me.ComboBoxFreq10.Visible = False
        '
        'PanelData9
        '
        Me.PanelData9.BackgroundImage = CType(resources.GetObject("PanelData9.BackgroundImage"), System.Drawing.Image)
        Me.PanelData9.Controls.Add(Me.PictureBoxType9)
        Me.PanelData9.Controls.Add(Me.CheckBoxEnable9)
        Me.PanelData9.Controls.Add(Me.ComboBoxQ9)
        Me.PanelData9.Controls.Add(Me.ComboBoxGain9)
        Me.PanelData9.Controls.Add(Me.ComboBoxFreq9)
        Me.PanelData9.Location = New System.Drawing.Point(352, 472)
        Me.PanelData9.Name = "PanelData9"
        Me.PanelData9.Size = New System.Drawing.Size(103, 110)
        Me.PanelData9.TabIndex = 29
        '
        'PictureBoxType9
        '
        Me.PictureBoxType9.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxType9.BackgroundImage = CType(resources.GetObject("PictureBoxType9.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxType9.Location = New System.Drawing.Point(0, 2)
        Me.PictureBoxType9.Name = "PictureBoxType9"
        Me.PictureBoxType9.Size = New System.Drawing.Size(103, 20)
        Me.PictureBoxType9.TabIndex = 30
        Me.PictureBoxType9.TabStop = False
        Me.PictureBoxType9.Visible = False
        '
        'CheckBoxEnable9
        '
        Me.CheckBoxEnable9.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxEnable9.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBoxEnable9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxEnable9.Location = New System.Drawing.Point(0, 90)
        Me.CheckBoxEnable9.Name = "CheckBoxEnable9"
        Me.CheckBoxEnable9.Size = New System.Drawing.Size(103, 20)
        Me.CheckBoxEnable9.TabIndex = 29
        Me.CheckBoxEnable9.UseVisualStyleBackColor = False
        Me.CheckBoxEnable9.Visible = False
        '
        'ComboBoxQ9
        '
        Me.ComboBoxQ9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxQ9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxQ9.Location = New System.Drawing.Point(0, 66)
        Me.ComboBoxQ9.Name = "ComboBoxQ9"
        Me.ComboBoxQ9.Size = New System.Drawing.Size(103, 22)
        Me.ComboBoxQ9.TabIndex = 28
        Me.ComboBoxQ9.Visible = False
        '
        'ComboBoxGain9
        '
        Me.ComboBoxGain9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxGain9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxGain9.Location = New System.Drawing.Point(0, 44)
        Me.ComboBoxGain9.Name = "ComboBoxGain9"
        Me.ComboBoxGain9.Size = New System.Drawing.Size(103, 22)
        Me.ComboBoxGain9.TabIndex = 26
        Me.ComboBoxGain9.Visible = False
        '
        'ComboBoxFreq9
        '
        Me.ComboBoxFreq9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxFreq9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxFreq9.Location = New System.Drawing.Point(0, 22)
        Me.ComboBoxFreq9.Name = "ComboBoxFreq9"
        Me.ComboBoxFreq9.Size = New System.Drawing.Size(103, 22)
        Me.ComboBoxFreq9.TabIndex = 27
        Me.ComboBoxFreq9.Visible = False
        '
        'PanelData8
        '
        Me.PanelData8.BackgroundImage = CType(resources.GetObject("PanelData8.BackgroundImage"), System.Drawing.Image)
        Me.PanelData8.Controls.Add(Me.PictureBoxType8)
        Me.PanelData8.Controls.Add(Me.CheckBoxEnable8)
        Me.PanelData8.Controls.Add(Me.ComboBoxQ8)
        Me.PanelData8.Controls.Add(Me.ComboBoxGain8)
        Me.PanelData8.Controls.Add(Me.ComboBoxFreq8)
        Me.PanelData8.Location = New System.Drawing.Point(248, 472)
        Me.PanelData8.Name = "PanelData8"
        Me.PanelData8.Size = New System.Drawing.Size(103, 110)
        Me.PanelData8.TabIndex = 28
        '
        'PictureBoxType8
        '
        Me.PictureBoxType8.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxType8.BackgroundImage = CType(resources.GetObject("PictureBoxType8.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxType8.Location = New System.Drawing.Point(0, 2)
        Me.PictureBoxType8.Name = "PictureBoxType8"
        Me.PictureBoxType8.Size = New System.Drawing.Size(103, 20)
        Me.PictureBoxType8.TabIndex = 29
        Me.PictureBoxType8.TabStop = False
        Me.PictureBoxType8.Visible = False
        '
        'CheckBoxEnable8
        '
        Me.CheckBoxEnable8.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxEnable8.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBoxEnable8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxEnable8.Location = New System.Drawing.Point(0, 90)
        Me.CheckBoxEnable8.Name = "CheckBoxEnable8"
        Me.CheckBoxEnable8.Size = New System.Drawing.Size(103, 20)
        Me.CheckBoxEnable8.TabIndex = 28
        Me.CheckBoxEnable8.UseVisualStyleBackColor = False
        Me.CheckBoxEnable8.Visible = False
        '
        'ComboBoxQ8
        '
        Me.ComboBoxQ8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxQ8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxQ8.Location = New System.Drawing.Point(0, 66)
        Me.ComboBoxQ8.Name = "ComboBoxQ8"
        Me.ComboBoxQ8.Size = New System.Drawing.Size(103, 22)
        Me.ComboBoxQ8.TabIndex = 27
        Me.ComboBoxQ8.Visible = False
        '
        'ComboBoxGain8
        '
        Me.ComboBoxGain8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxGain8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxGain8.Location = New System.Drawing.Point(0, 44)
        Me.ComboBoxGain8.Name = "ComboBoxGain8"
        Me.ComboBoxGain8.Size = New System.Drawing.Size(103, 22)
        Me.ComboBoxGain8.TabIndex = 25
        Me.ComboBoxGain8.Visible = False
        '
        'ComboBoxFreq8
        '
        Me.ComboBoxFreq8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxFreq8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxFreq8.Location = New System.Drawing.Point(0, 22)
        Me.ComboBoxFreq8.Name = "ComboBoxFreq8"
        Me.ComboBoxFreq8.Size = New System.Drawing.Size(103, 22)
        Me.ComboBoxFreq8.TabIndex = 26
        Me.ComboBoxFreq8.Visible = False
        '
        'PanelData7
        '
        Me.PanelData7.BackgroundImage = CType(resources.GetObject("PanelData7.BackgroundImage"), System.Drawing.Image)
        Me.PanelData7.Controls.Add(Me.PictureBoxType7)
        Me.PanelData7.Controls.Add(Me.CheckBoxEnable7)
        Me.PanelData7.Controls.Add(Me.ComboBoxQ7)
        Me.PanelData7.Controls.Add(Me.ComboBoxGain7)
        Me.PanelData7.Controls.Add(Me.ComboBoxFreq7)
        Me.PanelData7.Location = New System.Drawing.Point(144, 472)
        Me.PanelData7.Name = "PanelData7"
        Me.PanelData7.Size = New System.Drawing.Size(103, 110)
        Me.PanelData7.TabIndex = 27
        '
        'PictureBoxType7
        '
        Me.PictureBoxType7.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxType7.BackgroundImage = CType(resources.GetObject("PictureBoxType7.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxType7.Location = New System.Drawing.Point(0, 2)
        Me.PictureBoxType7.Name = "PictureBoxType7"
        Me.PictureBoxType7.Size = New System.Drawing.Size(103, 20)
        Me.PictureBoxType7.TabIndex = 28
        Me.PictureBoxType7.TabStop = False
        Me.PictureBoxType7.Visible = False
        '
        'CheckBoxEnable7
        '
        Me.CheckBoxEnable7.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxEnable7.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBoxEnable7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxEnable7.Location = New System.Drawing.Point(0, 90)
        Me.CheckBoxEnable7.Name = "CheckBoxEnable7"
        Me.CheckBoxEnable7.Size = New System.Drawing.Size(103, 20)
        Me.CheckBoxEnable7.TabIndex = 27
        Me.CheckBoxEnable7.UseVisualStyleBackColor = False
        Me.CheckBoxEnable7.Visible = False
        '
        'ComboBoxQ7
        '
        Me.ComboBoxQ7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxQ7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxQ7.ItemHeight = 14
        Me.ComboBoxQ7.Location = New System.Drawing.Point(0, 66)
        Me.ComboBoxQ7.Name = "ComboBoxQ7"
        Me.ComboBoxQ7.Size = New System.Drawing.Size(103, 22)
        Me.ComboBoxQ7.TabIndex = 26
        Me.ComboBoxQ7.Visible = False
        '
        'ComboBoxGain7
        '
        Me.ComboBoxGain7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxGain7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxGain7.ItemHeight = 14
        Me.ComboBoxGain7.Location = New System.Drawing.Point(0, 44)
        Me.ComboBoxGain7.Name = "ComboBoxGain7"
        Me.ComboBoxGain7.Size = New System.Drawing.Size(103, 22)
        Me.ComboBoxGain7.TabIndex = 24
        Me.ComboBoxGain7.Visible = False
        '
        'ComboBoxFreq7
        '
        Me.ComboBoxFreq7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxFreq7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxFreq7.ItemHeight = 14
        Me.ComboBoxFreq7.Location = New System.Drawing.Point(0, 22)
        Me.ComboBoxFreq7.Name = "ComboBoxFreq7"
        Me.ComboBoxFreq7.Size = New System.Drawing.Size(103, 22)
        Me.ComboBoxFreq7.TabIndex = 25
        Me.ComboBoxFreq7.Visible = False
        '
        'PanelData6
        '
        Me.PanelData6.BackgroundImage = CType(resources.GetObject("PanelData6.BackgroundImage"), System.Drawing.Image)
        Me.PanelData6.Controls.Add(Me.PictureBoxType6)
        Me.PanelData6.Controls.Add(Me.CheckBoxEnable6)
        Me.PanelData6.Controls.Add(Me.ComboBoxQ6)
        Me.PanelData6.Controls.Add(Me.ComboBoxGain6)
        Me.PanelData6.Controls.Add(Me.ComboBoxFreq6)
        Me.PanelData6.Location = New System.Drawing.Point(664, 328)
        Me.PanelData6.Name = "PanelData6"
        Me.PanelData6.Size = New System.Drawing.Size(103, 110)
        Me.PanelData6.TabIndex = 26
        '
        'PictureBoxType6
        '
        Me.PictureBoxType6.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxType6.BackgroundImage = CType(resources.GetObject("PictureBoxType6.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxType6.Location = New System.Drawing.Point(0, 2)
        Me.PictureBoxType6.Name = "PictureBoxType6"
        Me.PictureBoxType6.Size = New System.Drawing.Size(103, 20)
        Me.PictureBoxType6.TabIndex = 27
        Me.PictureBoxType6.TabStop = False
        Me.PictureBoxType6.Visible = False
        '
        'CheckBoxEnable6
        '
        Me.CheckBoxEnable6.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxEnable6.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBoxEnable6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxEnable6.Location = New System.Drawing.Point(0, 90)
        Me.CheckBoxEnable6.Name = "CheckBoxEnable6"
        Me.CheckBoxEnable6.Size = New System.Drawing.Size(103, 20)
        Me.CheckBoxEnable6.TabIndex = 26
        Me.CheckBoxEnable6.UseVisualStyleBackColor = False
        Me.CheckBoxEnable6.Visible = False
        '
        'ComboBoxQ6
        '
        Me.ComboBoxQ6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxQ6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxQ6.Location = New System.Drawing.Point(0, 66)
        Me.ComboBoxQ6.Name = "ComboBoxQ6"
        Me.ComboBoxQ6.Size = New System.Drawing.Size(103, 22)
        Me.ComboBoxQ6.TabIndex = 25
        Me.ComboBoxQ6.Visible = False
        '
        'ComboBoxGain6
        '
        Me.ComboBoxGain6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxGain6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxGain6.Location = New System.Drawing.Point(0, 44)
        Me.ComboBoxGain6.Name = "ComboBoxGain6"
        Me.ComboBoxGain6.Size = New System.Drawing.Size(103, 22)
        Me.ComboBoxGain6.TabIndex = 23
        Me.ComboBoxGain6.Visible = False
        '
        'ComboBoxFreq6
        '
        Me.ComboBoxFreq6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxFreq6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxFreq6.Location = New System.Drawing.Point(0, 22)
        Me.ComboBoxFreq6.Name = "ComboBoxFreq6"
        Me.ComboBoxFreq6.Size = New System.Drawing.Size(103, 22)
        Me.ComboBoxFreq6.TabIndex = 24
        Me.ComboBoxFreq6.Visible = False
        '
        'PanelData5
        '
        Me.PanelData5.BackgroundImage = CType(resources.GetObject("PanelData5.BackgroundImage"), System.Drawing.Image)
        Me.PanelData5.Controls.Add(Me.PictureBoxType5)
        Me.PanelData5.Controls.Add(Me.CheckBoxEnable5)
        Me.PanelData5.Controls.Add(Me.ComboBoxQ5)
        Me.PanelData5.Controls.Add(Me.ComboBoxGain5)
        Me.PanelData5.Controls.Add(Me.ComboBoxFreq5)
        Me.PanelData5.Location = New System.Drawing.Point(560, 328)
        Me.PanelData5.Name = "PanelData5"
        Me.PanelData5.Size = New System.Drawing.Size(103, 110)
        Me.PanelData5.TabIndex = 25
        '
        'PictureBoxType5
        '
        Me.PictureBoxType5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxType5.BackgroundImage = CType(resources.GetObject("PictureBoxType5.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxType5.Location = New System.Drawing.Point(0, 2)
        Me.PictureBoxType5.Name = "PictureBoxType5"
        Me.PictureBoxType5.Size = New System.Drawing.Size(103, 20)
        Me.PictureBoxType5.TabIndex = 29
        Me.PictureBoxType5.TabStop = False
        Me.PictureBoxType5.Visible = False
        '
        'CheckBoxEnable5
        '
        Me.CheckBoxEnable5.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxEnable5.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBoxEnable5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxEnable5.Location = New System.Drawing.Point(0, 90)
        Me.CheckBoxEnable5.Name = "CheckBoxEnable5"
        Me.CheckBoxEnable5.Size = New System.Drawing.Size(103, 20)
        Me.CheckBoxEnable5.TabIndex = 28
        Me.CheckBoxEnable5.UseVisualStyleBackColor = False
        Me.CheckBoxEnable5.Visible = False
        '
        'ComboBoxQ5
        '
        Me.ComboBoxQ5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxQ5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxQ5.Location = New System.Drawing.Point(0, 66)
        Me.ComboBoxQ5.Name = "ComboBoxQ5"
        Me.ComboBoxQ5.Size = New System.Drawing.Size(103, 22)
        Me.ComboBoxQ5.TabIndex = 27
        Me.ComboBoxQ5.Visible = False
        '
        'ComboBoxGain5
        '
        Me.ComboBoxGain5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxGain5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxGain5.Location = New System.Drawing.Point(0, 44)
        Me.ComboBoxGain5.Name = "ComboBoxGain5"
        Me.ComboBoxGain5.Size = New System.Drawing.Size(103, 22)
        Me.ComboBoxGain5.TabIndex = 25
        Me.ComboBoxGain5.Visible = False
        '
        'ComboBoxFreq5
        '
        Me.ComboBoxFreq5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxFreq5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxFreq5.Location = New System.Drawing.Point(0, 22)
        Me.ComboBoxFreq5.Name = "ComboBoxFreq5"
        Me.ComboBoxFreq5.Size = New System.Drawing.Size(103, 22)
        Me.ComboBoxFreq5.TabIndex = 26
        Me.ComboBoxFreq5.Visible = False
        '
        'PanelData4
        '
        Me.PanelData4.BackgroundImage = CType(resources.GetObject("PanelData4.BackgroundImage"), System.Drawing.Image)
        Me.PanelData4.Controls.Add(Me.PictureBoxType4)
        Me.PanelData4.Controls.Add(Me.CheckBoxEnable4)
        Me.PanelData4.Controls.Add(Me.ComboBoxQ4)
        Me.PanelData4.Controls.Add(Me.ComboBoxGain4)
        Me.PanelData4.Controls.Add(Me.ComboBoxFreq4)
        Me.PanelData4.Location = New System.Drawing.Point(456, 328)
        Me.PanelData4.Name = "PanelData4"
        Me.PanelData4.Size = New System.Drawing.Size(103, 110)
        Me.PanelData4.TabIndex = 24
        '
        'PictureBoxType4
        '
        Me.PictureBoxType4.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxType4.BackgroundImage = CType(resources.GetObject("PictureBoxType4.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxType4.Location = New System.Drawing.Point(0, 2)
        Me.PictureBoxType4.Name = "PictureBoxType4"
        Me.PictureBoxType4.Size = New System.Drawing.Size(103, 20)
        Me.PictureBoxType4.TabIndex = 28
        Me.PictureBoxType4.TabStop = False
        Me.PictureBoxType4.Visible = False
        '
        'CheckBoxEnable4
        '
        Me.CheckBoxEnable4.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxEnable4.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBoxEnable4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxEnable4.Location = New System.Drawing.Point(0, 90)
        Me.CheckBoxEnable4.Name = "CheckBoxEnable4"
        Me.CheckBoxEnable4.Size = New System.Drawing.Size(103, 20)
        Me.CheckBoxEnable4.TabIndex = 27
        Me.CheckBoxEnable4.UseVisualStyleBackColor = False
        Me.CheckBoxEnable4.Visible = False
        '
        'ComboBoxQ4
        '
        Me.ComboBoxQ4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxQ4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxQ4.Location = New System.Drawing.Point(0, 66)
        Me.ComboBoxQ4.Name = "ComboBoxQ4"
        Me.ComboBoxQ4.Size = New System.Drawing.Size(103, 22)
        Me.ComboBoxQ4.TabIndex = 26
        Me.ComboBoxQ4.Visible = False
        '
        'ComboBoxGain4
        '
        Me.ComboBoxGain4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxGain4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxGain4.Location = New System.Drawing.Point(0, 44)
        Me.ComboBoxGain4.Name = "ComboBoxGain4"
        Me.ComboBoxGain4.Size = New System.Drawing.Size(103, 22)
        Me.ComboBoxGain4.TabIndex = 24
        Me.ComboBoxGain4.Visible = False
        '
        'ComboBoxFreq4
        '
        Me.ComboBoxFreq4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxFreq4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxFreq4.Location = New System.Drawing.Point(0, 22)
        Me.ComboBoxFreq4.Name = "ComboBoxFreq4"
        Me.ComboBoxFreq4.Size = New System.Drawing.Size(103, 22)
        Me.ComboBoxFreq4.TabIndex = 25
        Me.ComboBoxFreq4.Visible = False
        '
        'PanelData3
        '
        Me.PanelData3.BackgroundImage = CType(resources.GetObject("PanelData3.BackgroundImage"), System.Drawing.Image)
        Me.PanelData3.Controls.Add(Me.PictureBoxType3)
        Me.PanelData3.Controls.Add(Me.CheckBoxEnable3)
        Me.PanelData3.Controls.Add(Me.ComboBoxQ3)
        Me.PanelData3.Controls.Add(Me.ComboBoxGain3)
        Me.PanelData3.Controls.Add(Me.ComboBoxFreq3)
        Me.PanelData3.Location = New System.Drawing.Point(352, 328)
        Me.PanelData3.Name = "PanelData3"
        Me.PanelData3.Size = New System.Drawing.Size(103, 110)
        Me.PanelData3.TabIndex = 23
        '
        'PictureBoxType3
        '
        Me.PictureBoxType3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxType3.BackgroundImage = CType(resources.GetObject("PictureBoxType3.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxType3.Location = New System.Drawing.Point(0, 2)
        Me.PictureBoxType3.Name = "PictureBoxType3"
        Me.PictureBoxType3.Size = New System.Drawing.Size(103, 20)
        Me.PictureBoxType3.TabIndex = 27
        Me.PictureBoxType3.TabStop = False
        Me.PictureBoxType3.Visible = False
        '
        'CheckBoxEnable3
        '
        Me.CheckBoxEnable3.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxEnable3.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBoxEnable3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxEnable3.Location = New System.Drawing.Point(0, 90)
        Me.CheckBoxEnable3.Name = "CheckBoxEnable3"
        Me.CheckBoxEnable3.Size = New System.Drawing.Size(103, 20)
        Me.CheckBoxEnable3.TabIndex = 26
        Me.CheckBoxEnable3.UseVisualStyleBackColor = False
        Me.CheckBoxEnable3.Visible = False
        '
        'ComboBoxQ3
        '
        Me.ComboBoxQ3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxQ3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxQ3.Location = New System.Drawing.Point(0, 66)
        Me.ComboBoxQ3.Name = "ComboBoxQ3"
        Me.ComboBoxQ3.Size = New System.Drawing.Size(103, 22)
        Me.ComboBoxQ3.TabIndex = 25
        Me.ComboBoxQ3.Visible = False
        '
        'ComboBoxGain3
        '
        Me.ComboBoxGain3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxGain3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxGain3.Location = New System.Drawing.Point(0, 44)
        Me.ComboBoxGain3.Name = "ComboBoxGain3"
        Me.ComboBoxGain3.Size = New System.Drawing.Size(103, 22)
        Me.ComboBoxGain3.TabIndex = 23
        Me.ComboBoxGain3.Visible = False
        '
        'ComboBoxFreq3
        '
        Me.ComboBoxFreq3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxFreq3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxFreq3.Location = New System.Drawing.Point(0, 22)
        Me.ComboBoxFreq3.Name = "ComboBoxFreq3"
        Me.ComboBoxFreq3.Size = New System.Drawing.Size(103, 22)
        Me.ComboBoxFreq3.TabIndex = 24
        Me.ComboBoxFreq3.Visible = False
        '
        'PanelData2
        '
        Me.PanelData2.BackgroundImage = CType(resources.GetObject("PanelData2.BackgroundImage"), System.Drawing.Image)
        Me.PanelData2.Controls.Add(Me.PictureBoxType2)
        Me.PanelData2.Controls.Add(Me.CheckBoxEnable2)
        Me.PanelData2.Controls.Add(Me.ComboBoxQ2)
        Me.PanelData2.Controls.Add(Me.ComboBoxGain2)
        Me.PanelData2.Controls.Add(Me.ComboBoxFreq2)
        Me.PanelData2.Location = New System.Drawing.Point(248, 328)
        Me.PanelData2.Name = "PanelData2"
        Me.PanelData2.Size = New System.Drawing.Size(103, 110)
        Me.PanelData2.TabIndex = 22
        '
        'PictureBoxType2
        '
        Me.PictureBoxType2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxType2.BackgroundImage = CType(resources.GetObject("PictureBoxType2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxType2.Location = New System.Drawing.Point(0, 2)
        Me.PictureBoxType2.Name = "PictureBoxType2"
        Me.PictureBoxType2.Size = New System.Drawing.Size(103, 20)
        Me.PictureBoxType2.TabIndex = 26
        Me.PictureBoxType2.TabStop = False
        Me.PictureBoxType2.Visible = False
        '
        'CheckBoxEnable2
        '
        Me.CheckBoxEnable2.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxEnable2.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBoxEnable2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxEnable2.Location = New System.Drawing.Point(0, 90)
        Me.CheckBoxEnable2.Name = "CheckBoxEnable2"
        Me.CheckBoxEnable2.Size = New System.Drawing.Size(103, 20)
        Me.CheckBoxEnable2.TabIndex = 25
        Me.CheckBoxEnable2.UseVisualStyleBackColor = False
        Me.CheckBoxEnable2.Visible = False
        '
        'ComboBoxQ2
        '
        Me.ComboBoxQ2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxQ2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxQ2.Location = New System.Drawing.Point(0, 66)
        Me.ComboBoxQ2.Name = "ComboBoxQ2"
        Me.ComboBoxQ2.Size = New System.Drawing.Size(103, 22)
        Me.ComboBoxQ2.TabIndex = 24
        Me.ComboBoxQ2.Visible = False
        '
        'ComboBoxGain2
        '
        Me.ComboBoxGain2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxGain2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxGain2.Location = New System.Drawing.Point(0, 44)
        Me.ComboBoxGain2.Name = "ComboBoxGain2"
        Me.ComboBoxGain2.Size = New System.Drawing.Size(103, 22)
        Me.ComboBoxGain2.TabIndex = 22
        Me.ComboBoxGain2.Visible = False
        '
        'ComboBoxFreq2
        '
        Me.ComboBoxFreq2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxFreq2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxFreq2.Location = New System.Drawing.Point(0, 22)
        Me.ComboBoxFreq2.Name = "ComboBoxFreq2"
        Me.ComboBoxFreq2.Size = New System.Drawing.Size(103, 22)
        Me.ComboBoxFreq2.TabIndex = 23
        Me.ComboBoxFreq2.Visible = False
        '
        'PanelData1
        '
        Me.PanelData1.BackgroundImage = CType(resources.GetObject("PanelData1.BackgroundImage"), System.Drawing.Image)
        Me.PanelData1.Controls.Add(Me.PictureBoxType1)
        Me.PanelData1.Controls.Add(Me.CheckBoxEnable1)
        Me.PanelData1.Controls.Add(Me.ComboBoxQ1)
        Me.PanelData1.Controls.Add(Me.ComboBoxGain1)
        Me.PanelData1.Controls.Add(Me.ComboBoxFreq1)
        Me.PanelData1.Location = New System.Drawing.Point(144, 328)
        Me.PanelData1.Name = "PanelData1"
        Me.PanelData1.Size = New System.Drawing.Size(103, 110)
        Me.PanelData1.TabIndex = 21
        '
        'PictureBoxType1
        '
        Me.PictureBoxType1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxType1.BackgroundImage = CType(resources.GetObject("PictureBoxType1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxType1.Location = New System.Drawing.Point(0, 2)
        Me.PictureBoxType1.Name = "PictureBoxType1"
        Me.PictureBoxType1.Size = New System.Drawing.Size(103, 20)
        Me.PictureBoxType1.TabIndex = 25
        Me.PictureBoxType1.TabStop = False
        Me.PictureBoxType1.Visible = False
        '
        'CheckBoxEnable1
        '
        Me.CheckBoxEnable1.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxEnable1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBoxEnable1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxEnable1.Location = New System.Drawing.Point(0, 90)
        Me.CheckBoxEnable1.Name = "CheckBoxEnable1"
        Me.CheckBoxEnable1.Size = New System.Drawing.Size(103, 20)
        Me.CheckBoxEnable1.TabIndex = 24
        Me.CheckBoxEnable1.UseVisualStyleBackColor = False
        Me.CheckBoxEnable1.Visible = False
        '
        'ComboBoxQ1
        '
        Me.ComboBoxQ1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxQ1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxQ1.Location = New System.Drawing.Point(0, 66)
        Me.ComboBoxQ1.Name = "ComboBoxQ1"
        Me.ComboBoxQ1.Size = New System.Drawing.Size(103, 22)
        Me.ComboBoxQ1.TabIndex = 23
        Me.ComboBoxQ1.Visible = False
        '
        'ComboBoxGain1
        '
        Me.ComboBoxGain1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxGain1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxGain1.Location = New System.Drawing.Point(0, 44)
        Me.ComboBoxGain1.Name = "ComboBoxGain1"
        Me.ComboBoxGain1.Size = New System.Drawing.Size(103, 22)
        Me.ComboBoxGain1.TabIndex = 21
        Me.ComboBoxGain1.Visible = False
        '
        'ComboBoxFreq1
        '
        Me.ComboBoxFreq1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxFreq1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxFreq1.Location = New System.Drawing.Point(0, 22)
        Me.ComboBoxFreq1.Name = "ComboBoxFreq1"
        Me.ComboBoxFreq1.Size = New System.Drawing.Size(103, 22)
        Me.ComboBoxFreq1.TabIndex = 22
        Me.ComboBoxFreq1.Visible = False
        '
        'LabelFilter
        '
        Me.LabelFilter.BackColor = System.Drawing.Color.Transparent
        Me.LabelFilter.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFilter.ForeColor = System.Drawing.Color.White
        Me.LabelFilter.Location = New System.Drawing.Point(40, 280)
        Me.LabelFilter.Name = "LabelFilter"
        Me.LabelFilter.Size = New System.Drawing.Size(96, 24)
        Me.LabelFilter.TabIndex = 19
        Me.LabelFilter.Text = "FILTER"
        Me.LabelFilter.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBoxPoint
        '
        Me.PictureBoxPoint.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxPoint.BackgroundImage = CType(resources.GetObject("PictureBoxPoint.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxPoint.Location = New System.Drawing.Point(24, 288)
        Me.PictureBoxPoint.Name = "PictureBoxPoint"
        Me.PictureBoxPoint.Size = New System.Drawing.Size(11, 11)
        Me.PictureBoxPoint.TabIndex = 18
        Me.PictureBoxPoint.TabStop = False
        '
        'PanelItem2
        '
        Me.PanelItem2.BackgroundImage = CType(resources.GetObject("PanelItem2.BackgroundImage"), System.Drawing.Image)
        Me.PanelItem2.Controls.Add(Me.LabelEnable2)
        Me.PanelItem2.Controls.Add(Me.LabelQ2)
        Me.PanelItem2.Controls.Add(Me.LabelGain2)
        Me.PanelItem2.Controls.Add(Me.LabelFreq2)
        Me.PanelItem2.Location = New System.Drawing.Point(32, 472)
        Me.PanelItem2.Name = "PanelItem2"
        Me.PanelItem2.Size = New System.Drawing.Size(111, 110)
        Me.PanelItem2.TabIndex = 17
        '
        'LabelEnable2
        '
        Me.LabelEnable2.BackColor = System.Drawing.Color.Transparent
        Me.LabelEnable2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEnable2.ForeColor = System.Drawing.Color.White
        Me.LabelEnable2.Location = New System.Drawing.Point(16, 89)
        Me.LabelEnable2.Name = "LabelEnable2"
        Me.LabelEnable2.Size = New System.Drawing.Size(88, 20)
        Me.LabelEnable2.TabIndex = 3
        Me.LabelEnable2.Text = "Enable"
        Me.LabelEnable2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelQ2
        '
        Me.LabelQ2.BackColor = System.Drawing.Color.Transparent
        Me.LabelQ2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelQ2.ForeColor = System.Drawing.Color.White
        Me.LabelQ2.Location = New System.Drawing.Point(16, 67)
        Me.LabelQ2.Name = "LabelQ2"
        Me.LabelQ2.Size = New System.Drawing.Size(88, 20)
        Me.LabelQ2.TabIndex = 2
        Me.LabelQ2.Text = "Q"
        Me.LabelQ2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelGain2
        '
        Me.LabelGain2.BackColor = System.Drawing.Color.Transparent
        Me.LabelGain2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGain2.ForeColor = System.Drawing.Color.White
        Me.LabelGain2.Location = New System.Drawing.Point(16, 45)
        Me.LabelGain2.Name = "LabelGain2"
        Me.LabelGain2.Size = New System.Drawing.Size(88, 20)
        Me.LabelGain2.TabIndex = 1
        Me.LabelGain2.Text = "Gain(dB)"
        Me.LabelGain2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelFreq2
        '
        Me.LabelFreq2.BackColor = System.Drawing.Color.Transparent
        Me.LabelFreq2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFreq2.ForeColor = System.Drawing.Color.White
        Me.LabelFreq2.Location = New System.Drawing.Point(16, 23)
        Me.LabelFreq2.Name = "LabelFreq2"
        Me.LabelFreq2.Size = New System.Drawing.Size(88, 20)
        Me.LabelFreq2.TabIndex = 0
        Me.LabelFreq2.Text = "Freq.(Hz)"
        Me.LabelFreq2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelItem1
        '
        Me.PanelItem1.BackgroundImage = CType(resources.GetObject("PanelItem1.BackgroundImage"), System.Drawing.Image)
        Me.PanelItem1.Controls.Add(Me.LabelEnable1)
        Me.PanelItem1.Controls.Add(Me.LabelQ1)
        Me.PanelItem1.Controls.Add(Me.LabelGain1)
        Me.PanelItem1.Controls.Add(Me.LabelFreq1)
        Me.PanelItem1.Location = New System.Drawing.Point(32, 328)
        Me.PanelItem1.Name = "PanelItem1"
        Me.PanelItem1.Size = New System.Drawing.Size(111, 110)
        Me.PanelItem1.TabIndex = 14
        '
        'LabelEnable1
        '
        Me.LabelEnable1.BackColor = System.Drawing.Color.Transparent
        Me.LabelEnable1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEnable1.ForeColor = System.Drawing.Color.White
        Me.LabelEnable1.Location = New System.Drawing.Point(16, 89)
        Me.LabelEnable1.Name = "LabelEnable1"
        Me.LabelEnable1.Size = New System.Drawing.Size(88, 20)
        Me.LabelEnable1.TabIndex = 3
        Me.LabelEnable1.Text = "Enable"
        Me.LabelEnable1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelQ1
        '
        Me.LabelQ1.BackColor = System.Drawing.Color.Transparent
        Me.LabelQ1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelQ1.ForeColor = System.Drawing.Color.White
        Me.LabelQ1.Location = New System.Drawing.Point(16, 67)
        Me.LabelQ1.Name = "LabelQ1"
        Me.LabelQ1.Size = New System.Drawing.Size(88, 20)
        Me.LabelQ1.TabIndex = 2
        Me.LabelQ1.Text = "Q"
        Me.LabelQ1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelGain1
        '
        Me.LabelGain1.BackColor = System.Drawing.Color.Transparent
        Me.LabelGain1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGain1.ForeColor = System.Drawing.Color.White
        Me.LabelGain1.Location = New System.Drawing.Point(16, 45)
        Me.LabelGain1.Name = "LabelGain1"
        Me.LabelGain1.Size = New System.Drawing.Size(88, 20)
        Me.LabelGain1.TabIndex = 1
        Me.LabelGain1.Text = "Gain(dB)"
        Me.LabelGain1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelFreq1
        '
        Me.LabelFreq1.BackColor = System.Drawing.Color.Transparent
        Me.LabelFreq1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFreq1.ForeColor = System.Drawing.Color.White
        Me.LabelFreq1.Location = New System.Drawing.Point(16, 23)
        Me.LabelFreq1.Name = "LabelFreq1"
        Me.LabelFreq1.Size = New System.Drawing.Size(88, 20)
        Me.LabelFreq1.TabIndex = 0
        Me.LabelFreq1.Text = "Freq.(Hz)"
        Me.LabelFreq1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelType2
        '
        Me.PanelType2.BackgroundImage = CType(resources.GetObject("PanelType2.BackgroundImage"), System.Drawing.Image)
        Me.PanelType2.Controls.Add(Me.ComboBoxType12)
        Me.PanelType2.Controls.Add(Me.ComboBoxType11)
        Me.PanelType2.Controls.Add(Me.ComboBoxType10)
        Me.PanelType2.Controls.Add(Me.ComboBoxType9)
        Me.PanelType2.Controls.Add(Me.ComboBoxType8)
        Me.PanelType2.Controls.Add(Me.ComboBoxType7)
        Me.PanelType2.Controls.Add(Me.LabelType2)
        Me.PanelType2.Location = New System.Drawing.Point(16, 448)
        Me.PanelType2.Name = "PanelType2"
        Me.PanelType2.Size = New System.Drawing.Size(768, 23)
        Me.PanelType2.TabIndex = 13
        '
        'ComboBoxType12
        '
        Me.ComboBoxType12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxType12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxType12.Location = New System.Drawing.Point(648, 1)
        Me.ComboBoxType12.Name = "ComboBoxType12"
        Me.ComboBoxType12.Size = New System.Drawing.Size(103, 22)
        Me.ComboBoxType12.TabIndex = 10
        '
        'ComboBoxType11
        '
        Me.ComboBoxType11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxType11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxType11.Location = New System.Drawing.Point(544, 1)
        Me.ComboBoxType11.Name = "ComboBoxType11"
        Me.ComboBoxType11.Size = New System.Drawing.Size(103, 22)
        Me.ComboBoxType11.TabIndex = 9
        '
        'ComboBoxType10
        '
        Me.ComboBoxType10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxType10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxType10.Location = New System.Drawing.Point(440, 1)
        Me.ComboBoxType10.Name = "ComboBoxType10"
        Me.ComboBoxType10.Size = New System.Drawing.Size(103, 22)
        Me.ComboBoxType10.TabIndex = 8
        '
        'ComboBoxType9
        '
        Me.ComboBoxType9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxType9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxType9.Location = New System.Drawing.Point(336, 1)
        Me.ComboBoxType9.Name = "ComboBoxType9"
        Me.ComboBoxType9.Size = New System.Drawing.Size(103, 22)
        Me.ComboBoxType9.TabIndex = 7
        '
        'ComboBoxType8
        '
        Me.ComboBoxType8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxType8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxType8.Location = New System.Drawing.Point(232, 1)
        Me.ComboBoxType8.Name = "ComboBoxType8"
        Me.ComboBoxType8.Size = New System.Drawing.Size(103, 22)
        Me.ComboBoxType8.TabIndex = 6
        '
        'ComboBoxType7
        '
        Me.ComboBoxType7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxType7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxType7.Location = New System.Drawing.Point(128, 1)
        Me.ComboBoxType7.Name = "ComboBoxType7"
        Me.ComboBoxType7.Size = New System.Drawing.Size(103, 22)
        Me.ComboBoxType7.TabIndex = 5
        '
        'LabelType2
        '
        Me.LabelType2.BackColor = System.Drawing.Color.Transparent
        Me.LabelType2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelType2.ForeColor = System.Drawing.Color.White
        Me.LabelType2.Location = New System.Drawing.Point(32, 0)
        Me.LabelType2.Name = "LabelType2"
        Me.LabelType2.Size = New System.Drawing.Size(88, 23)
        Me.LabelType2.TabIndex = 1
        Me.LabelType2.Text = "TYPE"
        Me.LabelType2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelType1
        '
        Me.PanelType1.BackgroundImage = CType(resources.GetObject("PanelType1.BackgroundImage"), System.Drawing.Image)
        Me.PanelType1.Controls.Add(Me.ComboBoxType5)
        Me.PanelType1.Controls.Add(Me.ComboBoxType4)
        Me.PanelType1.Controls.Add(Me.ComboBoxType3)
        Me.PanelType1.Controls.Add(Me.ComboBoxType2)
        Me.PanelType1.Controls.Add(Me.ComboBoxType1)
        Me.PanelType1.Controls.Add(Me.LabelType1)
        Me.PanelType1.Controls.Add(Me.ComboBoxType6)
        Me.PanelType1.Location = New System.Drawing.Point(16, 304)
        Me.PanelType1.Name = "PanelType1"
        Me.PanelType1.Size = New System.Drawing.Size(768, 23)
        Me.PanelType1.TabIndex = 12
        '
        'ComboBoxType5
        '
        Me.ComboBoxType5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxType5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxType5.Location = New System.Drawing.Point(544, 1)
        Me.ComboBoxType5.Name = "ComboBoxType5"
        Me.ComboBoxType5.Size = New System.Drawing.Size(103, 22)
        Me.ComboBoxType5.TabIndex = 4
        '
        'ComboBoxType4
        '
        Me.ComboBoxType4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxType4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxType4.Location = New System.Drawing.Point(440, 1)
        Me.ComboBoxType4.Name = "ComboBoxType4"
        Me.ComboBoxType4.Size = New System.Drawing.Size(103, 22)
        Me.ComboBoxType4.TabIndex = 3
        '
        'ComboBoxType3
        '
        Me.ComboBoxType3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxType3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxType3.Location = New System.Drawing.Point(336, 1)
        Me.ComboBoxType3.Name = "ComboBoxType3"
        Me.ComboBoxType3.Size = New System.Drawing.Size(103, 22)
        Me.ComboBoxType3.TabIndex = 2
        '
        'ComboBoxType2
        '
        Me.ComboBoxType2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxType2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxType2.Location = New System.Drawing.Point(232, 1)
        Me.ComboBoxType2.Name = "ComboBoxType2"
        Me.ComboBoxType2.Size = New System.Drawing.Size(103, 22)
        Me.ComboBoxType2.TabIndex = 1
        '
        'ComboBoxType1
        '
        Me.ComboBoxType1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxType1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxType1.Location = New System.Drawing.Point(128, 1)
        Me.ComboBoxType1.Name = "ComboBoxType1"
        Me.ComboBoxType1.Size = New System.Drawing.Size(103, 22)
        Me.ComboBoxType1.TabIndex = 0
        '
        'LabelType1
        '
        Me.LabelType1.BackColor = System.Drawing.Color.Transparent
        Me.LabelType1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelType1.ForeColor = System.Drawing.Color.White
        Me.LabelType1.Location = New System.Drawing.Point(32, 0)
        Me.LabelType1.Name = "LabelType1"
        Me.LabelType1.Size = New System.Drawing.Size(88, 23)
        Me.LabelType1.TabIndex = 0
        Me.LabelType1.Text = "TYPE"
        Me.LabelType1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBoxType6
        '
        Me.ComboBoxType6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxType6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxType6.Location = New System.Drawing.Point(648, 1)
        Me.ComboBoxType6.Name = "ComboBoxType6"
        Me.ComboBoxType6.Size = New System.Drawing.Size(103, 22)
        Me.ComboBoxType6.TabIndex = 5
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
        'ucFilterGraph
        '
        Me.ucFilterGraph.BackColor = System.Drawing.SystemColors.Control
        Me.ucFilterGraph.BackgroundImage = CType(resources.GetObject("ucFilterGraph.BackgroundImage"), System.Drawing.Image)
        Me.ucFilterGraph.EQData = Nothing
        Me.ucFilterGraph.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ucFilterGraph.Location = New System.Drawing.Point(152, 16)
        Me.ucFilterGraph.Name = "ucFilterGraph"
        Me.ucFilterGraph.Size = New System.Drawing.Size(632, 256)
        Me.ucFilterGraph.TabIndex = 33
        '
        'FormEqIn
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(954, 654)
        Me.Controls.Add(Me.PanelFilter)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.ButtonFlatSet)
        Me.Controls.Add(Me.ButtonSave)
        Me.Controls.Add(Me.ButtonAdjust)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormEqIn"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "EQ Setting"
        Me.PanelFilter.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.PanelData12.ResumeLayout(False)
        CType(Me.PictureBoxType12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelData11.ResumeLayout(False)
        CType(Me.PictureBoxType11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelData10.ResumeLayout(False)
        CType(Me.PictureBoxType10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelData9.ResumeLayout(False)
        CType(Me.PictureBoxType9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelData8.ResumeLayout(False)
        CType(Me.PictureBoxType8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelData7.ResumeLayout(False)
        CType(Me.PictureBoxType7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelData6.ResumeLayout(False)
        CType(Me.PictureBoxType6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelData5.ResumeLayout(False)
        CType(Me.PictureBoxType5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelData4.ResumeLayout(False)
        CType(Me.PictureBoxType4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelData3.ResumeLayout(False)
        CType(Me.PictureBoxType3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelData2.ResumeLayout(False)
        CType(Me.PictureBoxType2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelData1.ResumeLayout(False)
        CType(Me.PictureBoxType1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxPoint, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelItem2.ResumeLayout(False)
        Me.PanelItem1.ResumeLayout(False)
        Me.PanelType2.ResumeLayout(False)
        Me.PanelType1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
