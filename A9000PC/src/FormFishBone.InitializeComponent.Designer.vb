Partial Class FormFishBone
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()

        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormFishBone))
        Me.PanelPaging = New System.Windows.Forms.Panel()
        Me.PictureBoxPowerOn = New System.Windows.Forms.PictureBox()
        Me.LabelPowerOn = New System.Windows.Forms.Label()
        Me.ComboBoxPowerOn = New System.Windows.Forms.ComboBox()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.RadioButtonPagingOff = New System.Windows.Forms.RadioButton()
        Me.LabelPagingOff = New System.Windows.Forms.Label()
        Me.ButtonPaging = New System.Windows.Forms.Button()
        Me.RadioButtonPaging8 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonPaging7 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonPaging6 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonPaging5 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonPaging4 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonPaging3 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonPaging2 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonPaging1 = New System.Windows.Forms.RadioButton()
        Me.LabelPagingCh8 = New System.Windows.Forms.Label()
        Me.LabelPagingCh7 = New System.Windows.Forms.Label()
        Me.LabelPagingCh6 = New System.Windows.Forms.Label()
        Me.LabelPagingCh4 = New System.Windows.Forms.Label()
        Me.LabelPagingCh3 = New System.Windows.Forms.Label()
        Me.LabelPagingCh2 = New System.Windows.Forms.Label()
        Me.LabelPagingCh5 = New System.Windows.Forms.Label()
        Me.LabelPagingCh1 = New System.Windows.Forms.Label()
        Me.PanelIn1 = New System.Windows.Forms.Panel()
        Me.ButtonInTrigger1 = New System.Windows.Forms.Button()
        Me.ButtonInComp1 = New System.Windows.Forms.Button()
        Me.ButtonInEq1 = New System.Windows.Forms.Button()
        Me.ButtonInVol1 = New System.Windows.Forms.Button()
        Me.ComboBoxInPriority1 = New System.Windows.Forms.ComboBox()
        Me.LabelInName1 = New System.Windows.Forms.Label()
        Me.ButtonInZp1 = New System.Windows.Forms.Button()
        Me.ButtonInAn1 = New System.Windows.Forms.Button()
        Me.PanelMatrix = New System.Windows.Forms.Panel()
        Me.PanelOut1 = New System.Windows.Forms.Panel()
        Me.LabelOutCh1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ButtonOutVol1 = New System.Windows.Forms.Button()
        Me.ButtonOutDelay1 = New System.Windows.Forms.Button()
        Me.ButtonOutComp1 = New System.Windows.Forms.Button()
        Me.ButtonOutEq1 = New System.Windows.Forms.Button()
        Me.LabelOutName1 = New System.Windows.Forms.Label()
        Me.PanelOut2 = New System.Windows.Forms.Panel()
        Me.LabelOutCh2 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.ButtonOutVol2 = New System.Windows.Forms.Button()
        Me.ButtonOutDelay2 = New System.Windows.Forms.Button()
        Me.ButtonOutComp2 = New System.Windows.Forms.Button()
        Me.ButtonOutEq2 = New System.Windows.Forms.Button()
        Me.LabelOutName2 = New System.Windows.Forms.Label()
        Me.ButtonInComp2 = New System.Windows.Forms.Button()
        Me.ButtonInEq2 = New System.Windows.Forms.Button()
        Me.ButtonInVol2 = New System.Windows.Forms.Button()
        Me.ComboBoxInPriority2 = New System.Windows.Forms.ComboBox()
        Me.LabelInName2 = New System.Windows.Forms.Label()
        Me.PanelIn2 = New System.Windows.Forms.Panel()
        Me.ButtonInTrigger2 = New System.Windows.Forms.Button()
        Me.ButtonInZp2 = New System.Windows.Forms.Button()
        Me.ButtonInAn2 = New System.Windows.Forms.Button()
        Me.PanelIn3 = New System.Windows.Forms.Panel()
        Me.ButtonInTrigger3 = New System.Windows.Forms.Button()
        Me.ButtonInComp3 = New System.Windows.Forms.Button()
        Me.ButtonInEq3 = New System.Windows.Forms.Button()
        Me.ButtonInVol3 = New System.Windows.Forms.Button()
        Me.ComboBoxInPriority3 = New System.Windows.Forms.ComboBox()
        Me.LabelInName3 = New System.Windows.Forms.Label()
        Me.ButtonInZp3 = New System.Windows.Forms.Button()
        Me.ButtonInAn3 = New System.Windows.Forms.Button()
        Me.PanelIn4 = New System.Windows.Forms.Panel()
        Me.ButtonInTrigger4 = New System.Windows.Forms.Button()
        Me.ButtonInComp4 = New System.Windows.Forms.Button()
        Me.ButtonInEq4 = New System.Windows.Forms.Button()
        Me.ButtonInVol4 = New System.Windows.Forms.Button()
        Me.ComboBoxInPriority4 = New System.Windows.Forms.ComboBox()
        Me.LabelInName4 = New System.Windows.Forms.Label()
        Me.ButtonInZp4 = New System.Windows.Forms.Button()
        Me.ButtonInAn4 = New System.Windows.Forms.Button()
        Me.PanelIn5 = New System.Windows.Forms.Panel()
        Me.ButtonInTrigger5 = New System.Windows.Forms.Button()
        Me.ButtonInComp5 = New System.Windows.Forms.Button()
        Me.ButtonInEq5 = New System.Windows.Forms.Button()
        Me.ButtonInVol5 = New System.Windows.Forms.Button()
        Me.ComboBoxInPriority5 = New System.Windows.Forms.ComboBox()
        Me.LabelInName5 = New System.Windows.Forms.Label()
        Me.ButtonInZp5 = New System.Windows.Forms.Button()
        Me.ButtonInAn5 = New System.Windows.Forms.Button()
        Me.PanelIn6 = New System.Windows.Forms.Panel()
        Me.ButtonInTrigger6 = New System.Windows.Forms.Button()
        Me.ButtonInComp6 = New System.Windows.Forms.Button()
        Me.ButtonInEq6 = New System.Windows.Forms.Button()
        Me.ButtonInVol6 = New System.Windows.Forms.Button()
        Me.ComboBoxInPriority6 = New System.Windows.Forms.ComboBox()
        Me.LabelInName6 = New System.Windows.Forms.Label()
        Me.ButtonInZp6 = New System.Windows.Forms.Button()
        Me.ButtonInAn6 = New System.Windows.Forms.Button()
        Me.PanelIn8 = New System.Windows.Forms.Panel()
        Me.ButtonInTrigger8 = New System.Windows.Forms.Button()
        Me.ButtonInComp8 = New System.Windows.Forms.Button()
        Me.ButtonInEq8 = New System.Windows.Forms.Button()
        Me.ButtonInVol8 = New System.Windows.Forms.Button()
        Me.ComboBoxInPriority8 = New System.Windows.Forms.ComboBox()
        Me.LabelInName8 = New System.Windows.Forms.Label()
        Me.ButtonInZp8 = New System.Windows.Forms.Button()
        Me.ButtonInAn8 = New System.Windows.Forms.Button()
        Me.PanelIn7 = New System.Windows.Forms.Panel()
        Me.ButtonInTrigger7 = New System.Windows.Forms.Button()
        Me.ButtonInComp7 = New System.Windows.Forms.Button()
        Me.ButtonInEq7 = New System.Windows.Forms.Button()
        Me.ButtonInVol7 = New System.Windows.Forms.Button()
        Me.ComboBoxInPriority7 = New System.Windows.Forms.ComboBox()
        Me.LabelInName7 = New System.Windows.Forms.Label()
        Me.ButtonInZp7 = New System.Windows.Forms.Button()
        Me.ButtonInAn7 = New System.Windows.Forms.Button()
        Me.PanelOut3 = New System.Windows.Forms.Panel()
        Me.LabelOutCh3 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.ButtonOutVol3 = New System.Windows.Forms.Button()
        Me.ButtonOutDelay3 = New System.Windows.Forms.Button()
        Me.ButtonOutComp3 = New System.Windows.Forms.Button()
        Me.ButtonOutEq3 = New System.Windows.Forms.Button()
        Me.LabelOutName3 = New System.Windows.Forms.Label()
        Me.PanelOut4 = New System.Windows.Forms.Panel()
        Me.LabelOutCh4 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.ButtonOutVol4 = New System.Windows.Forms.Button()
        Me.ButtonOutDelay4 = New System.Windows.Forms.Button()
        Me.ButtonOutComp4 = New System.Windows.Forms.Button()
        Me.ButtonOutEq4 = New System.Windows.Forms.Button()
        Me.LabelOutName4 = New System.Windows.Forms.Label()
        Me.PanelOut5 = New System.Windows.Forms.Panel()
        Me.LabelOutCh5 = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.ButtonOutVol5 = New System.Windows.Forms.Button()
        Me.ButtonOutDelay5 = New System.Windows.Forms.Button()
        Me.ButtonOutComp5 = New System.Windows.Forms.Button()
        Me.ButtonOutEq5 = New System.Windows.Forms.Button()
        Me.LabelOutName5 = New System.Windows.Forms.Label()
        Me.PanelOut6 = New System.Windows.Forms.Panel()
        Me.LabelOutCh6 = New System.Windows.Forms.Label()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.ButtonOutVol6 = New System.Windows.Forms.Button()
        Me.ButtonOutDelay6 = New System.Windows.Forms.Button()
        Me.ButtonOutComp6 = New System.Windows.Forms.Button()
        Me.ButtonOutEq6 = New System.Windows.Forms.Button()
        Me.LabelOutName6 = New System.Windows.Forms.Label()
        Me.PanelOut7 = New System.Windows.Forms.Panel()
        Me.LabelOutCh7 = New System.Windows.Forms.Label()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.ButtonOutVol7 = New System.Windows.Forms.Button()
        Me.ButtonOutDelay7 = New System.Windows.Forms.Button()
        Me.ButtonOutComp7 = New System.Windows.Forms.Button()
        Me.ButtonOutEq7 = New System.Windows.Forms.Button()
        Me.LabelOutName7 = New System.Windows.Forms.Label()
        Me.PanelOut8 = New System.Windows.Forms.Panel()
        Me.LabelOutCh8 = New System.Windows.Forms.Label()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.ButtonOutVol8 = New System.Windows.Forms.Button()
        Me.ButtonOutDelay8 = New System.Windows.Forms.Button()
        Me.ButtonOutComp8 = New System.Windows.Forms.Button()
        Me.ButtonOutEq8 = New System.Windows.Forms.Button()
        Me.LabelOutName8 = New System.Windows.Forms.Label()
        Me.PanelScene = New System.Windows.Forms.Panel()
        Me.LabelSceneNo = New System.Windows.Forms.Label()
        Me.LabelSceneName = New System.Windows.Forms.Label()
        Me.LabelSceneTitle = New System.Windows.Forms.Label()
        Me.PictureBoxPriority = New System.Windows.Forms.PictureBox()
        Me.LabelPriority = New System.Windows.Forms.Label()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.LabelVoxNomDucker = New System.Windows.Forms.Label()
        Me.PanelVox1 = New System.Windows.Forms.Panel()
        Me.LabelNom1 = New System.Windows.Forms.Label()
        Me.LabelDucker1 = New System.Windows.Forms.Label()
        Me.LabelVox1 = New System.Windows.Forms.Label()
        Me.CheckBoxDucker1 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxNom1 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxVox1 = New System.Windows.Forms.CheckBox()
        Me.ComboBoxDuckerB1 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxDuckerA1 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxNom1 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxVoxB1 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxVoxA1 = New System.Windows.Forms.ComboBox()
        Me.LabelVoxCh1 = New System.Windows.Forms.Label()
        Me.PanelVox2 = New System.Windows.Forms.Panel()
        Me.LabelNom2 = New System.Windows.Forms.Label()
        Me.LabelDucker2 = New System.Windows.Forms.Label()
        Me.LabelVox2 = New System.Windows.Forms.Label()
        Me.CheckBoxNom2 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxVox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxDucker2 = New System.Windows.Forms.CheckBox()
        Me.ComboBoxDuckerB2 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxDuckerA2 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxNom2 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxVoxB2 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxVoxA2 = New System.Windows.Forms.ComboBox()
        Me.LabelVoxCh2 = New System.Windows.Forms.Label()
        Me.PanelVox3 = New System.Windows.Forms.Panel()
        Me.LabelNom3 = New System.Windows.Forms.Label()
        Me.LabelDucker3 = New System.Windows.Forms.Label()
        Me.LabelVox3 = New System.Windows.Forms.Label()
        Me.CheckBoxNom3 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxVox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxDucker3 = New System.Windows.Forms.CheckBox()
        Me.ComboBoxDuckerB3 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxDuckerA3 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxNom3 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxVoxB3 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxVoxA3 = New System.Windows.Forms.ComboBox()
        Me.LabelVoxCh3 = New System.Windows.Forms.Label()
        Me.PanelVox4 = New System.Windows.Forms.Panel()
        Me.LabelNom4 = New System.Windows.Forms.Label()
        Me.LabelDucker4 = New System.Windows.Forms.Label()
        Me.LabelVox4 = New System.Windows.Forms.Label()
        Me.CheckBoxNom4 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxVox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxDucker4 = New System.Windows.Forms.CheckBox()
        Me.ComboBoxDuckerB4 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxDuckerA4 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxNom4 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxVoxB4 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxVoxA4 = New System.Windows.Forms.ComboBox()
        Me.LabelVoxCh4 = New System.Windows.Forms.Label()
        Me.PanelVox5 = New System.Windows.Forms.Panel()
        Me.LabelNom5 = New System.Windows.Forms.Label()
        Me.LabelDucker5 = New System.Windows.Forms.Label()
        Me.LabelVox5 = New System.Windows.Forms.Label()
        Me.CheckBoxNom5 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxVox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxDucker5 = New System.Windows.Forms.CheckBox()
        Me.ComboBoxDuckerB5 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxDuckerA5 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxNom5 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxVoxB5 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxVoxA5 = New System.Windows.Forms.ComboBox()
        Me.LabelVoxCh5 = New System.Windows.Forms.Label()
        Me.PanelVox6 = New System.Windows.Forms.Panel()
        Me.LabelNom6 = New System.Windows.Forms.Label()
        Me.LabelDucker6 = New System.Windows.Forms.Label()
        Me.LabelVox6 = New System.Windows.Forms.Label()
        Me.CheckBoxNom6 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxVox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxDucker6 = New System.Windows.Forms.CheckBox()
        Me.ComboBoxDuckerB6 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxDuckerA6 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxNom6 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxVoxB6 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxVoxA6 = New System.Windows.Forms.ComboBox()
        Me.LabelVoxCh6 = New System.Windows.Forms.Label()
        Me.PanelVox7 = New System.Windows.Forms.Panel()
        Me.LabelNom7 = New System.Windows.Forms.Label()
        Me.LabelDucker7 = New System.Windows.Forms.Label()
        Me.LabelVox7 = New System.Windows.Forms.Label()
        Me.CheckBoxNom7 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxVox7 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxDucker7 = New System.Windows.Forms.CheckBox()
        Me.ComboBoxDuckerB7 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxDuckerA7 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxNom7 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxVoxB7 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxVoxA7 = New System.Windows.Forms.ComboBox()
        Me.LabelVoxCh7 = New System.Windows.Forms.Label()
        Me.PanelVox8 = New System.Windows.Forms.Panel()
        Me.LabelNom8 = New System.Windows.Forms.Label()
        Me.LabelDucker8 = New System.Windows.Forms.Label()
        Me.LabelVox8 = New System.Windows.Forms.Label()
        Me.CheckBoxNom8 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxVox8 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxDucker8 = New System.Windows.Forms.CheckBox()
        Me.ComboBoxDuckerB8 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxDuckerA8 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxNom8 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxVoxB8 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxVoxA8 = New System.Windows.Forms.ComboBox()
        Me.LabelVoxCh8 = New System.Windows.Forms.Label()
        Me.ButtonEvent = New System.Windows.Forms.Button()
        Me.ButtonLoadSave = New System.Windows.Forms.Button()
        Me.ButtonClose = New System.Windows.Forms.Button()
        Me.ComboBoxPriorityLevel = New System.Windows.Forms.ComboBox()
        Me.ContextMenuEdit = New System.Windows.Forms.ContextMenu()
        Me.MenuItemCopy = New System.Windows.Forms.MenuItem()
        Me.MenuItemPut = New System.Windows.Forms.MenuItem()
        Me.PanelPaging.SuspendLayout()
        Me.PanelIn1.SuspendLayout()
        Me.PanelOut1.SuspendLayout()
        Me.PanelOut2.SuspendLayout()
        Me.PanelIn2.SuspendLayout()
        Me.PanelIn3.SuspendLayout()
        Me.PanelIn4.SuspendLayout()
        Me.PanelIn5.SuspendLayout()
        Me.PanelIn6.SuspendLayout()
        Me.PanelIn8.SuspendLayout()
        Me.PanelIn7.SuspendLayout()
        Me.PanelOut3.SuspendLayout()
        Me.PanelOut4.SuspendLayout()
        Me.PanelOut5.SuspendLayout()
        Me.PanelOut6.SuspendLayout()
        Me.PanelOut7.SuspendLayout()
        Me.PanelOut8.SuspendLayout()
        Me.PanelScene.SuspendLayout()
        Me.PanelVox1.SuspendLayout()
        Me.PanelVox2.SuspendLayout()
        Me.PanelVox3.SuspendLayout()
        Me.PanelVox4.SuspendLayout()
        Me.PanelVox5.SuspendLayout()
        Me.PanelVox6.SuspendLayout()
        Me.PanelVox7.SuspendLayout()
        Me.PanelVox8.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPaging
        '
        Me.PanelPaging.BackColor = System.Drawing.Color.Transparent
        Me.PanelPaging.BackgroundImage = CType(resources.GetObject("PanelPaging.BackgroundImage"), System.Drawing.Image)
        Me.PanelPaging.Controls.Add(Me.PictureBoxPowerOn)
        Me.PanelPaging.Controls.Add(Me.LabelPowerOn)
        Me.PanelPaging.Controls.Add(Me.ComboBoxPowerOn)
        Me.PanelPaging.Controls.Add(Me.PictureBox17)
        Me.PanelPaging.Controls.Add(Me.PictureBox16)
        Me.PanelPaging.Controls.Add(Me.PictureBox15)
        Me.PanelPaging.Controls.Add(Me.PictureBox14)
        Me.PanelPaging.Controls.Add(Me.PictureBox13)
        Me.PanelPaging.Controls.Add(Me.PictureBox12)
        Me.PanelPaging.Controls.Add(Me.PictureBox11)
        Me.PanelPaging.Controls.Add(Me.PictureBox9)
        Me.PanelPaging.Controls.Add(Me.RadioButtonPagingOff)
        Me.PanelPaging.Controls.Add(Me.LabelPagingOff)
        Me.PanelPaging.Controls.Add(Me.ButtonPaging)
        Me.PanelPaging.Controls.Add(Me.RadioButtonPaging8)
        Me.PanelPaging.Controls.Add(Me.RadioButtonPaging7)
        Me.PanelPaging.Controls.Add(Me.RadioButtonPaging6)
        Me.PanelPaging.Controls.Add(Me.RadioButtonPaging5)
        Me.PanelPaging.Controls.Add(Me.RadioButtonPaging4)
        Me.PanelPaging.Controls.Add(Me.RadioButtonPaging3)
        Me.PanelPaging.Controls.Add(Me.RadioButtonPaging2)
        Me.PanelPaging.Controls.Add(Me.RadioButtonPaging1)
        Me.PanelPaging.Controls.Add(Me.LabelPagingCh8)
        Me.PanelPaging.Controls.Add(Me.LabelPagingCh7)
        Me.PanelPaging.Controls.Add(Me.LabelPagingCh6)
        Me.PanelPaging.Controls.Add(Me.LabelPagingCh4)
        Me.PanelPaging.Controls.Add(Me.LabelPagingCh3)
        Me.PanelPaging.Controls.Add(Me.LabelPagingCh2)
        Me.PanelPaging.Controls.Add(Me.LabelPagingCh5)
        Me.PanelPaging.Controls.Add(Me.LabelPagingCh1)
        Me.PanelPaging.Location = New System.Drawing.Point(16, 38)
        Me.PanelPaging.Name = "PanelPaging"
        Me.PanelPaging.Size = New System.Drawing.Size(84, 340)
        Me.PanelPaging.TabIndex = 19
        '
        'PictureBoxPowerOn
        '
        Me.PictureBoxPowerOn.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxPowerOn.BackgroundImage = CType(resources.GetObject("PictureBoxPowerOn.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxPowerOn.Location = New System.Drawing.Point(8, 272)
        Me.PictureBoxPowerOn.Name = "PictureBoxPowerOn"
        Me.PictureBoxPowerOn.Size = New System.Drawing.Size(10, 9)
        Me.PictureBoxPowerOn.TabIndex = 60
        Me.PictureBoxPowerOn.TabStop = False
        '
        'LabelPowerOn
        '
        Me.LabelPowerOn.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPowerOn.ForeColor = System.Drawing.Color.White
        Me.LabelPowerOn.Location = New System.Drawing.Point(20, 264)
        Me.LabelPowerOn.Name = "LabelPowerOn"
        Me.LabelPowerOn.Size = New System.Drawing.Size(64, 40)
        Me.LabelPowerOn.TabIndex = 59
        Me.LabelPowerOn.Text = "Power on EVENT"
        Me.LabelPowerOn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBoxPowerOn
        '
        Me.ComboBoxPowerOn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxPowerOn.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxPowerOn.Location = New System.Drawing.Point(14, 304)
        Me.ComboBoxPowerOn.Name = "ComboBoxPowerOn"
        Me.ComboBoxPowerOn.Size = New System.Drawing.Size(60, 22)
        Me.ComboBoxPowerOn.TabIndex = 58
        '
        'PictureBox17
        '
        Me.PictureBox17.BackgroundImage = CType(resources.GetObject("PictureBox17.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox17.Location = New System.Drawing.Point(16, 238)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(5, 7)
        Me.PictureBox17.TabIndex = 31
        Me.PictureBox17.TabStop = False
        '
        'PictureBox16
        '
        Me.PictureBox16.BackgroundImage = CType(resources.GetObject("PictureBox16.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox16.Location = New System.Drawing.Point(16, 208)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(5, 7)
        Me.PictureBox16.TabIndex = 30
        Me.PictureBox16.TabStop = False
        '
        'PictureBox15
        '
        Me.PictureBox15.BackgroundImage = CType(resources.GetObject("PictureBox15.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox15.Location = New System.Drawing.Point(16, 178)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(5, 7)
        Me.PictureBox15.TabIndex = 29
        Me.PictureBox15.TabStop = False
        '
        'PictureBox14
        '
        Me.PictureBox14.BackgroundImage = CType(resources.GetObject("PictureBox14.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox14.Location = New System.Drawing.Point(16, 148)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(5, 7)
        Me.PictureBox14.TabIndex = 28
        Me.PictureBox14.TabStop = False
        '
        'PictureBox13
        '
        Me.PictureBox13.BackgroundImage = CType(resources.GetObject("PictureBox13.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox13.Location = New System.Drawing.Point(16, 118)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(5, 7)
        Me.PictureBox13.TabIndex = 27
        Me.PictureBox13.TabStop = False
        '
        'PictureBox12
        '
        Me.PictureBox12.BackgroundImage = CType(resources.GetObject("PictureBox12.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox12.Location = New System.Drawing.Point(16, 88)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(5, 7)
        Me.PictureBox12.TabIndex = 26
        Me.PictureBox12.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.BackgroundImage = CType(resources.GetObject("PictureBox11.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox11.Location = New System.Drawing.Point(16, 58)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(5, 7)
        Me.PictureBox11.TabIndex = 25
        Me.PictureBox11.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.BackgroundImage = CType(resources.GetObject("PictureBox9.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(16, 28)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(5, 7)
        Me.PictureBox9.TabIndex = 24
        Me.PictureBox9.TabStop = False
        '
        'RadioButtonPagingOff
        '
        Me.RadioButtonPagingOff.BackColor = System.Drawing.Color.Transparent
        Me.RadioButtonPagingOff.Location = New System.Drawing.Point(62, 265)
        Me.RadioButtonPagingOff.Name = "RadioButtonPagingOff"
        Me.RadioButtonPagingOff.Size = New System.Drawing.Size(16, 16)
        Me.RadioButtonPagingOff.TabIndex = 8
        '
        'LabelPagingOff
        '
        Me.LabelPagingOff.BackColor = System.Drawing.Color.Transparent
        Me.LabelPagingOff.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPagingOff.ForeColor = System.Drawing.Color.White
        Me.LabelPagingOff.Location = New System.Drawing.Point(26, 264)
        Me.LabelPagingOff.Name = "LabelPagingOff"
        Me.LabelPagingOff.Size = New System.Drawing.Size(32, 14)
        Me.LabelPagingOff.TabIndex = 17
        Me.LabelPagingOff.Text = "OFF"
        Me.LabelPagingOff.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonPaging
        '
        Me.ButtonPaging.BackgroundImage = CType(resources.GetObject("ButtonPaging.BackgroundImage"), System.Drawing.Image)
        Me.ButtonPaging.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonPaging.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonPaging.ForeColor = System.Drawing.Color.White
        Me.ButtonPaging.Location = New System.Drawing.Point(12, 296)
        Me.ButtonPaging.Name = "ButtonPaging"
        Me.ButtonPaging.Size = New System.Drawing.Size(62, 32)
        Me.ButtonPaging.TabIndex = 16
        Me.ButtonPaging.Text = "PAGING"
        '
        'RadioButtonPaging8
        '
        Me.RadioButtonPaging8.BackColor = System.Drawing.Color.Transparent
        Me.RadioButtonPaging8.Location = New System.Drawing.Point(62, 235)
        Me.RadioButtonPaging8.Name = "RadioButtonPaging8"
        Me.RadioButtonPaging8.Size = New System.Drawing.Size(16, 16)
        Me.RadioButtonPaging8.TabIndex = 7
        '
        'RadioButtonPaging7
        '
        Me.RadioButtonPaging7.BackColor = System.Drawing.Color.Transparent
        Me.RadioButtonPaging7.Location = New System.Drawing.Point(62, 205)
        Me.RadioButtonPaging7.Name = "RadioButtonPaging7"
        Me.RadioButtonPaging7.Size = New System.Drawing.Size(16, 16)
        Me.RadioButtonPaging7.TabIndex = 6
        '
        'RadioButtonPaging6
        '
        Me.RadioButtonPaging6.BackColor = System.Drawing.Color.Transparent
        Me.RadioButtonPaging6.Location = New System.Drawing.Point(62, 175)
        Me.RadioButtonPaging6.Name = "RadioButtonPaging6"
        Me.RadioButtonPaging6.Size = New System.Drawing.Size(16, 16)
        Me.RadioButtonPaging6.TabIndex = 5
        '
        'RadioButtonPaging5
        '
        Me.RadioButtonPaging5.BackColor = System.Drawing.Color.Transparent
        Me.RadioButtonPaging5.Location = New System.Drawing.Point(62, 145)
        Me.RadioButtonPaging5.Name = "RadioButtonPaging5"
        Me.RadioButtonPaging5.Size = New System.Drawing.Size(16, 16)
        Me.RadioButtonPaging5.TabIndex = 4
        '
        'RadioButtonPaging4
        '
        Me.RadioButtonPaging4.BackColor = System.Drawing.Color.Transparent
        Me.RadioButtonPaging4.Location = New System.Drawing.Point(62, 115)
        Me.RadioButtonPaging4.Name = "RadioButtonPaging4"
        Me.RadioButtonPaging4.Size = New System.Drawing.Size(16, 16)
        Me.RadioButtonPaging4.TabIndex = 3
        '
        'RadioButtonPaging3
        '
        Me.RadioButtonPaging3.BackColor = System.Drawing.Color.Transparent
        Me.RadioButtonPaging3.Location = New System.Drawing.Point(62, 85)
        Me.RadioButtonPaging3.Name = "RadioButtonPaging3"
        Me.RadioButtonPaging3.Size = New System.Drawing.Size(16, 16)
        Me.RadioButtonPaging3.TabIndex = 2
        '
        'RadioButtonPaging2
        '
        Me.RadioButtonPaging2.BackColor = System.Drawing.Color.Transparent
        Me.RadioButtonPaging2.Location = New System.Drawing.Point(62, 55)
        Me.RadioButtonPaging2.Name = "RadioButtonPaging2"
        Me.RadioButtonPaging2.Size = New System.Drawing.Size(16, 16)
        Me.RadioButtonPaging2.TabIndex = 1
        '
        'RadioButtonPaging1
        '
        Me.RadioButtonPaging1.BackColor = System.Drawing.Color.Transparent
        Me.RadioButtonPaging1.Location = New System.Drawing.Point(62, 25)
        Me.RadioButtonPaging1.Name = "RadioButtonPaging1"
        Me.RadioButtonPaging1.Size = New System.Drawing.Size(16, 16)
        Me.RadioButtonPaging1.TabIndex = 0
        '
        'LabelPagingCh8
        '
        Me.LabelPagingCh8.BackColor = System.Drawing.Color.Transparent
        Me.LabelPagingCh8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPagingCh8.ForeColor = System.Drawing.Color.White
        Me.LabelPagingCh8.Location = New System.Drawing.Point(26, 234)
        Me.LabelPagingCh8.Name = "LabelPagingCh8"
        Me.LabelPagingCh8.Size = New System.Drawing.Size(32, 16)
        Me.LabelPagingCh8.TabIndex = 7
        Me.LabelPagingCh8.Text = "Ch.8"
        Me.LabelPagingCh8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelPagingCh7
        '
        Me.LabelPagingCh7.BackColor = System.Drawing.Color.Transparent
        Me.LabelPagingCh7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPagingCh7.ForeColor = System.Drawing.Color.White
        Me.LabelPagingCh7.Location = New System.Drawing.Point(26, 204)
        Me.LabelPagingCh7.Name = "LabelPagingCh7"
        Me.LabelPagingCh7.Size = New System.Drawing.Size(32, 16)
        Me.LabelPagingCh7.TabIndex = 6
        Me.LabelPagingCh7.Text = "Ch.7"
        Me.LabelPagingCh7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelPagingCh6
        '
        Me.LabelPagingCh6.BackColor = System.Drawing.Color.Transparent
        Me.LabelPagingCh6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPagingCh6.ForeColor = System.Drawing.Color.White
        Me.LabelPagingCh6.Location = New System.Drawing.Point(26, 174)
        Me.LabelPagingCh6.Name = "LabelPagingCh6"
        Me.LabelPagingCh6.Size = New System.Drawing.Size(32, 16)
        Me.LabelPagingCh6.TabIndex = 5
        Me.LabelPagingCh6.Text = "Ch.6"
        Me.LabelPagingCh6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelPagingCh4
        '
        Me.LabelPagingCh4.BackColor = System.Drawing.Color.Transparent
        Me.LabelPagingCh4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPagingCh4.ForeColor = System.Drawing.Color.White
        Me.LabelPagingCh4.Location = New System.Drawing.Point(26, 114)
        Me.LabelPagingCh4.Name = "LabelPagingCh4"
        Me.LabelPagingCh4.Size = New System.Drawing.Size(32, 16)
        Me.LabelPagingCh4.TabIndex = 4
        Me.LabelPagingCh4.Text = "Ch.4"
        Me.LabelPagingCh4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelPagingCh3
        '
        Me.LabelPagingCh3.BackColor = System.Drawing.Color.Transparent
        Me.LabelPagingCh3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPagingCh3.ForeColor = System.Drawing.Color.White
        Me.LabelPagingCh3.Location = New System.Drawing.Point(26, 84)
        Me.LabelPagingCh3.Name = "LabelPagingCh3"
        Me.LabelPagingCh3.Size = New System.Drawing.Size(32, 16)
        Me.LabelPagingCh3.TabIndex = 3
        Me.LabelPagingCh3.Text = "Ch.3"
        Me.LabelPagingCh3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelPagingCh2
        '
        Me.LabelPagingCh2.BackColor = System.Drawing.Color.Transparent
        Me.LabelPagingCh2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPagingCh2.ForeColor = System.Drawing.Color.White
        Me.LabelPagingCh2.Location = New System.Drawing.Point(26, 54)
        Me.LabelPagingCh2.Name = "LabelPagingCh2"
        Me.LabelPagingCh2.Size = New System.Drawing.Size(32, 16)
        Me.LabelPagingCh2.TabIndex = 2
        Me.LabelPagingCh2.Text = "Ch.2"
        Me.LabelPagingCh2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelPagingCh5
        '
        Me.LabelPagingCh5.BackColor = System.Drawing.Color.Transparent
        Me.LabelPagingCh5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPagingCh5.ForeColor = System.Drawing.Color.White
        Me.LabelPagingCh5.Location = New System.Drawing.Point(26, 144)
        Me.LabelPagingCh5.Name = "LabelPagingCh5"
        Me.LabelPagingCh5.Size = New System.Drawing.Size(32, 16)
        Me.LabelPagingCh5.TabIndex = 1
        Me.LabelPagingCh5.Text = "Ch.5"
        Me.LabelPagingCh5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelPagingCh1
        '
        Me.LabelPagingCh1.BackColor = System.Drawing.Color.Transparent
        Me.LabelPagingCh1.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelPagingCh1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPagingCh1.ForeColor = System.Drawing.Color.White
        Me.LabelPagingCh1.Location = New System.Drawing.Point(26, 24)
        Me.LabelPagingCh1.Name = "LabelPagingCh1"
        Me.LabelPagingCh1.Size = New System.Drawing.Size(32, 16)
        Me.LabelPagingCh1.TabIndex = 0
        Me.LabelPagingCh1.Text = "Ch.1"
        Me.LabelPagingCh1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelIn1
        '
        Me.PanelIn1.BackColor = System.Drawing.Color.Transparent
        Me.PanelIn1.Controls.Add(Me.ButtonInTrigger1)
        Me.PanelIn1.Controls.Add(Me.ButtonInComp1)
        Me.PanelIn1.Controls.Add(Me.ButtonInEq1)
        Me.PanelIn1.Controls.Add(Me.ButtonInVol1)
        Me.PanelIn1.Controls.Add(Me.ComboBoxInPriority1)
        Me.PanelIn1.Controls.Add(Me.LabelInName1)
        Me.PanelIn1.Controls.Add(Me.ButtonInZp1)
        Me.PanelIn1.Controls.Add(Me.ButtonInAn1)
        Me.PanelIn1.Location = New System.Drawing.Point(104, 52)
        Me.PanelIn1.Name = "PanelIn1"
        Me.PanelIn1.Size = New System.Drawing.Size(392, 32)
        Me.PanelIn1.TabIndex = 20
        '
        'ButtonInTrigger1
        '
        Me.ButtonInTrigger1.BackColor = System.Drawing.Color.Transparent
        Me.ButtonInTrigger1.BackgroundImage = CType(resources.GetObject("ButtonInTrigger1.BackgroundImage"), System.Drawing.Image)
        Me.ButtonInTrigger1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonInTrigger1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonInTrigger1.ForeColor = System.Drawing.Color.White
        Me.ButtonInTrigger1.Location = New System.Drawing.Point(152, 8)
        Me.ButtonInTrigger1.Name = "ButtonInTrigger1"
        Me.ButtonInTrigger1.Size = New System.Drawing.Size(55, 22)
        Me.ButtonInTrigger1.TabIndex = 56
        Me.ButtonInTrigger1.Text = "TRIG"
        Me.ButtonInTrigger1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ButtonInComp1
        '
        Me.ButtonInComp1.BackgroundImage = CType(resources.GetObject("ButtonInComp1.BackgroundImage"), System.Drawing.Image)
        Me.ButtonInComp1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonInComp1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonInComp1.ForeColor = System.Drawing.Color.White
        Me.ButtonInComp1.Location = New System.Drawing.Point(320, 8)
        Me.ButtonInComp1.Name = "ButtonInComp1"
        Me.ButtonInComp1.Size = New System.Drawing.Size(55, 22)
        Me.ButtonInComp1.TabIndex = 0
        Me.ButtonInComp1.Text = "COMP"
        Me.ButtonInComp1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ButtonInEq1
        '
        Me.ButtonInEq1.BackgroundImage = CType(resources.GetObject("ButtonInEq1.BackgroundImage"), System.Drawing.Image)
        Me.ButtonInEq1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonInEq1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonInEq1.ForeColor = System.Drawing.Color.White
        Me.ButtonInEq1.Location = New System.Drawing.Point(264, 8)
        Me.ButtonInEq1.Name = "ButtonInEq1"
        Me.ButtonInEq1.Size = New System.Drawing.Size(55, 22)
        Me.ButtonInEq1.TabIndex = 0
        Me.ButtonInEq1.Text = "EQ"
        Me.ButtonInEq1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ButtonInVol1
        '
        Me.ButtonInVol1.BackgroundImage = CType(resources.GetObject("ButtonInVol1.BackgroundImage"), System.Drawing.Image)
        Me.ButtonInVol1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonInVol1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonInVol1.ForeColor = System.Drawing.Color.White
        Me.ButtonInVol1.Location = New System.Drawing.Point(208, 8)
        Me.ButtonInVol1.Name = "ButtonInVol1"
        Me.ButtonInVol1.Size = New System.Drawing.Size(55, 22)
        Me.ButtonInVol1.TabIndex = 0
        Me.ButtonInVol1.Text = "VOL"
        Me.ButtonInVol1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ComboBoxInPriority1
        '
        Me.ComboBoxInPriority1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxInPriority1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxInPriority1.Location = New System.Drawing.Point(88, 8)
        Me.ComboBoxInPriority1.Name = "ComboBoxInPriority1"
        Me.ComboBoxInPriority1.Size = New System.Drawing.Size(40, 22)
        Me.ComboBoxInPriority1.TabIndex = 0
        '
        'LabelInName1
        '
        Me.LabelInName1.BackColor = System.Drawing.Color.Transparent
        Me.LabelInName1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelInName1.ForeColor = System.Drawing.Color.White
        Me.LabelInName1.Location = New System.Drawing.Point(8, 8)
        Me.LabelInName1.Name = "LabelInName1"
        Me.LabelInName1.Size = New System.Drawing.Size(80, 16)
        Me.LabelInName1.TabIndex = 8
        Me.LabelInName1.Text = "NAMEMMM"
        Me.LabelInName1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonInZp1
        '
        Me.ButtonInZp1.BackgroundImage = CType(resources.GetObject("ButtonInZp1.BackgroundImage"), System.Drawing.Image)
        Me.ButtonInZp1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonInZp1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonInZp1.ForeColor = System.Drawing.Color.White
        Me.ButtonInZp1.Location = New System.Drawing.Point(264, 8)
        Me.ButtonInZp1.Name = "ButtonInZp1"
        Me.ButtonInZp1.Size = New System.Drawing.Size(112, 21)
        Me.ButtonInZp1.TabIndex = 19
        Me.ButtonInZp1.Text = "ZP Setting"
        Me.ButtonInZp1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ButtonInAn1
        '
        Me.ButtonInAn1.BackgroundImage = CType(resources.GetObject("ButtonInAn1.BackgroundImage"), System.Drawing.Image)
        Me.ButtonInAn1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonInAn1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonInAn1.ForeColor = System.Drawing.Color.White
        Me.ButtonInAn1.Location = New System.Drawing.Point(264, 8)
        Me.ButtonInAn1.Name = "ButtonInAn1"
        Me.ButtonInAn1.Size = New System.Drawing.Size(112, 21)
        Me.ButtonInAn1.TabIndex = 55
        Me.ButtonInAn1.Text = "AN Setting"
        Me.ButtonInAn1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'PanelMatrix
        '
        Me.PanelMatrix.BackgroundImage = CType(resources.GetObject("PanelMatrix.BackgroundImage"), System.Drawing.Image)
        Me.PanelMatrix.Location = New System.Drawing.Point(488, 40)
        Me.PanelMatrix.Name = "PanelMatrix"
        Me.PanelMatrix.Size = New System.Drawing.Size(127, 296)
        Me.PanelMatrix.TabIndex = 21
        '
        'PanelOut1
        '
        Me.PanelOut1.BackColor = System.Drawing.Color.Transparent
        Me.PanelOut1.Controls.Add(Me.LabelOutCh1)
        Me.PanelOut1.Controls.Add(Me.PictureBox1)
        Me.PanelOut1.Controls.Add(Me.ButtonOutVol1)
        Me.PanelOut1.Controls.Add(Me.ButtonOutDelay1)
        Me.PanelOut1.Controls.Add(Me.ButtonOutComp1)
        Me.PanelOut1.Controls.Add(Me.ButtonOutEq1)
        Me.PanelOut1.Controls.Add(Me.LabelOutName1)
        Me.PanelOut1.Location = New System.Drawing.Point(608, 66)
        Me.PanelOut1.Name = "PanelOut1"
        Me.PanelOut1.Size = New System.Drawing.Size(392, 32)
        Me.PanelOut1.TabIndex = 22
        '
        'LabelOutCh1
        '
        Me.LabelOutCh1.BackColor = System.Drawing.Color.Transparent
        Me.LabelOutCh1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelOutCh1.ForeColor = System.Drawing.Color.White
        Me.LabelOutCh1.Location = New System.Drawing.Point(265, 8)
        Me.LabelOutCh1.Name = "LabelOutCh1"
        Me.LabelOutCh1.Size = New System.Drawing.Size(34, 16)
        Me.LabelOutCh1.TabIndex = 24
        Me.LabelOutCh1.Text = "Ch.1"
        Me.LabelOutCh1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(255, 14)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(5, 7)
        Me.PictureBox1.TabIndex = 23
        Me.PictureBox1.TabStop = False
        '
        'ButtonOutVol1
        '
        Me.ButtonOutVol1.BackgroundImage = CType(resources.GetObject("ButtonOutVol1.BackgroundImage"), System.Drawing.Image)
        Me.ButtonOutVol1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonOutVol1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOutVol1.ForeColor = System.Drawing.Color.White
        Me.ButtonOutVol1.Location = New System.Drawing.Point(16, 8)
        Me.ButtonOutVol1.Name = "ButtonOutVol1"
        Me.ButtonOutVol1.Size = New System.Drawing.Size(55, 22)
        Me.ButtonOutVol1.TabIndex = 0
        Me.ButtonOutVol1.Text = "VOL"
        Me.ButtonOutVol1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ButtonOutDelay1
        '
        Me.ButtonOutDelay1.BackgroundImage = CType(resources.GetObject("ButtonOutDelay1.BackgroundImage"), System.Drawing.Image)
        Me.ButtonOutDelay1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonOutDelay1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOutDelay1.ForeColor = System.Drawing.Color.White
        Me.ButtonOutDelay1.Location = New System.Drawing.Point(184, 8)
        Me.ButtonOutDelay1.Name = "ButtonOutDelay1"
        Me.ButtonOutDelay1.Size = New System.Drawing.Size(55, 22)
        Me.ButtonOutDelay1.TabIndex = 1
        Me.ButtonOutDelay1.Text = "DELAY"
        Me.ButtonOutDelay1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ButtonOutComp1
        '
        Me.ButtonOutComp1.BackgroundImage = CType(resources.GetObject("ButtonOutComp1.BackgroundImage"), System.Drawing.Image)
        Me.ButtonOutComp1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonOutComp1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOutComp1.ForeColor = System.Drawing.Color.White
        Me.ButtonOutComp1.Location = New System.Drawing.Point(128, 8)
        Me.ButtonOutComp1.Name = "ButtonOutComp1"
        Me.ButtonOutComp1.Size = New System.Drawing.Size(55, 22)
        Me.ButtonOutComp1.TabIndex = 0
        Me.ButtonOutComp1.Text = "COMP"
        Me.ButtonOutComp1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ButtonOutEq1
        '
        Me.ButtonOutEq1.BackgroundImage = CType(resources.GetObject("ButtonOutEq1.BackgroundImage"), System.Drawing.Image)
        Me.ButtonOutEq1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonOutEq1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOutEq1.ForeColor = System.Drawing.Color.White
        Me.ButtonOutEq1.Location = New System.Drawing.Point(72, 8)
        Me.ButtonOutEq1.Name = "ButtonOutEq1"
        Me.ButtonOutEq1.Size = New System.Drawing.Size(55, 22)
        Me.ButtonOutEq1.TabIndex = 0
        Me.ButtonOutEq1.Text = "EQ"
        Me.ButtonOutEq1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LabelOutName1
        '
        Me.LabelOutName1.BackColor = System.Drawing.Color.Transparent
        Me.LabelOutName1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelOutName1.ForeColor = System.Drawing.Color.White
        Me.LabelOutName1.Location = New System.Drawing.Point(310, 8)
        Me.LabelOutName1.Name = "LabelOutName1"
        Me.LabelOutName1.Size = New System.Drawing.Size(80, 16)
        Me.LabelOutName1.TabIndex = 8
        Me.LabelOutName1.Text = "NAMEABC"
        Me.LabelOutName1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelOut2
        '
        Me.PanelOut2.BackColor = System.Drawing.Color.Transparent
        Me.PanelOut2.Controls.Add(Me.LabelOutCh2)
        Me.PanelOut2.Controls.Add(Me.PictureBox2)
        Me.PanelOut2.Controls.Add(Me.ButtonOutVol2)
        Me.PanelOut2.Controls.Add(Me.ButtonOutDelay2)
        Me.PanelOut2.Controls.Add(Me.ButtonOutComp2)
        Me.PanelOut2.Controls.Add(Me.ButtonOutEq2)
        Me.PanelOut2.Controls.Add(Me.LabelOutName2)
        Me.PanelOut2.Location = New System.Drawing.Point(608, 96)
        Me.PanelOut2.Name = "PanelOut2"
        Me.PanelOut2.Size = New System.Drawing.Size(392, 32)
        Me.PanelOut2.TabIndex = 24
        '
        'LabelOutCh2
        '
        Me.LabelOutCh2.BackColor = System.Drawing.Color.Transparent
        Me.LabelOutCh2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelOutCh2.ForeColor = System.Drawing.Color.White
        Me.LabelOutCh2.Location = New System.Drawing.Point(265, 8)
        Me.LabelOutCh2.Name = "LabelOutCh2"
        Me.LabelOutCh2.Size = New System.Drawing.Size(34, 16)
        Me.LabelOutCh2.TabIndex = 24
        Me.LabelOutCh2.Text = "Ch.2"
        Me.LabelOutCh2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = CType(resources.GetObject("PictureBox2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(255, 14)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(5, 7)
        Me.PictureBox2.TabIndex = 23
        Me.PictureBox2.TabStop = False
        '
        'ButtonOutVol2
        '
        Me.ButtonOutVol2.BackgroundImage = CType(resources.GetObject("ButtonOutVol2.BackgroundImage"), System.Drawing.Image)
        Me.ButtonOutVol2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonOutVol2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOutVol2.ForeColor = System.Drawing.Color.White
        Me.ButtonOutVol2.Location = New System.Drawing.Point(16, 8)
        Me.ButtonOutVol2.Name = "ButtonOutVol2"
        Me.ButtonOutVol2.Size = New System.Drawing.Size(55, 22)
        Me.ButtonOutVol2.TabIndex = 1
        Me.ButtonOutVol2.Text = "VOL"
        Me.ButtonOutVol2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ButtonOutDelay2
        '
        Me.ButtonOutDelay2.BackgroundImage = CType(resources.GetObject("ButtonOutDelay2.BackgroundImage"), System.Drawing.Image)
        Me.ButtonOutDelay2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonOutDelay2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOutDelay2.ForeColor = System.Drawing.Color.White
        Me.ButtonOutDelay2.Location = New System.Drawing.Point(184, 8)
        Me.ButtonOutDelay2.Name = "ButtonOutDelay2"
        Me.ButtonOutDelay2.Size = New System.Drawing.Size(55, 22)
        Me.ButtonOutDelay2.TabIndex = 2
        Me.ButtonOutDelay2.Text = "DELAY"
        Me.ButtonOutDelay2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ButtonOutComp2
        '
        Me.ButtonOutComp2.BackgroundImage = CType(resources.GetObject("ButtonOutComp2.BackgroundImage"), System.Drawing.Image)
        Me.ButtonOutComp2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonOutComp2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOutComp2.ForeColor = System.Drawing.Color.White
        Me.ButtonOutComp2.Location = New System.Drawing.Point(128, 8)
        Me.ButtonOutComp2.Name = "ButtonOutComp2"
        Me.ButtonOutComp2.Size = New System.Drawing.Size(55, 22)
        Me.ButtonOutComp2.TabIndex = 1
        Me.ButtonOutComp2.Text = "COMP"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
