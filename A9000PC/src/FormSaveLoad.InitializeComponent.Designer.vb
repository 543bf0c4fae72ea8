Partial Public Class FormSaveLoad
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormSaveLoad))
        Me.PanelLast = New System.Windows.Forms.Panel
        Me.RadioButtonPowerOnLast = New System.Windows.Forms.RadioButton
        Me.LabelLast = New System.Windows.Forms.Label
        Me.PanelScene1 = New System.Windows.Forms.Panel
        Me.CheckBoxDeleteScene1 = New System.Windows.Forms.CheckBox
        Me.RadioButtonPowerOnScene1 = New System.Windows.Forms.RadioButton
        Me.TextBoxSceneName1 = New System.Windows.Forms.TextBox
        Me.LabelScene1 = New System.Windows.Forms.Label
        Me.PanelScene2 = New System.Windows.Forms.Panel
        Me.CheckBoxDeleteScene2 = New System.Windows.Forms.CheckBox
        Me.RadioButtonPowerOnScene2 = New System.Windows.Forms.RadioButton
        Me.TextBoxSceneName2 = New System.Windows.Forms.TextBox
        Me.LabelScene2 = New System.Windows.Forms.Label
        Me.PanelScene4 = New System.Windows.Forms.Panel
        Me.CheckBoxDeleteScene4 = New System.Windows.Forms.CheckBox
        Me.RadioButtonPowerOnScene4 = New System.Windows.Forms.RadioButton
        Me.TextBoxSceneName4 = New System.Windows.Forms.TextBox
        Me.LabelScene4 = New System.Windows.Forms.Label
        Me.PanelScene3 = New System.Windows.Forms.Panel
        Me.CheckBoxDeleteScene3 = New System.Windows.Forms.CheckBox
        Me.RadioButtonPowerOnScene3 = New System.Windows.Forms.RadioButton
        Me.TextBoxSceneName3 = New System.Windows.Forms.TextBox
        Me.LabelScene3 = New System.Windows.Forms.Label
        Me.PanelScene6 = New System.Windows.Forms.Panel
        Me.CheckBoxDeleteScene6 = New System.Windows.Forms.CheckBox
        Me.RadioButtonPowerOnScene6 = New System.Windows.Forms.RadioButton
        Me.TextBoxSceneName6 = New System.Windows.Forms.TextBox
        Me.LabelScene6 = New System.Windows.Forms.Label
        Me.PanelScene5 = New System.Windows.Forms.Panel
        Me.CheckBoxDeleteScene5 = New System.Windows.Forms.CheckBox
        Me.RadioButtonPowerOnScene5 = New System.Windows.Forms.RadioButton
        Me.TextBoxSceneName5 = New System.Windows.Forms.TextBox
        Me.LabelScene5 = New System.Windows.Forms.Label
        Me.PanelScene8 = New System.Windows.Forms.Panel
        Me.CheckBoxDeleteScene8 = New System.Windows.Forms.CheckBox
        Me.RadioButtonPowerOnScene8 = New System.Windows.Forms.RadioButton
        Me.TextBoxSceneName8 = New System.Windows.Forms.TextBox
        Me.LabelScene8 = New System.Windows.Forms.Label
        Me.PanelScene7 = New System.Windows.Forms.Panel
        Me.CheckBoxDeleteScene7 = New System.Windows.Forms.CheckBox
        Me.RadioButtonPowerOnScene7 = New System.Windows.Forms.RadioButton
        Me.TextBoxSceneName7 = New System.Windows.Forms.TextBox
        Me.LabelScene7 = New System.Windows.Forms.Label
        Me.PanelScene16 = New System.Windows.Forms.Panel
        Me.CheckBoxDeleteScene16 = New System.Windows.Forms.CheckBox
        Me.RadioButtonPowerOnScene16 = New System.Windows.Forms.RadioButton
        Me.TextBoxSceneName16 = New System.Windows.Forms.TextBox
        Me.LabelScene16 = New System.Windows.Forms.Label
        Me.PanelScene15 = New System.Windows.Forms.Panel
        Me.CheckBoxDeleteScene15 = New System.Windows.Forms.CheckBox
        Me.RadioButtonPowerOnScene15 = New System.Windows.Forms.RadioButton
        Me.TextBoxSceneName15 = New System.Windows.Forms.TextBox
        Me.LabelScene15 = New System.Windows.Forms.Label
        Me.PanelScene14 = New System.Windows.Forms.Panel
        Me.CheckBoxDeleteScene14 = New System.Windows.Forms.CheckBox
        Me.RadioButtonPowerOnScene14 = New System.Windows.Forms.RadioButton
        Me.TextBoxSceneName14 = New System.Windows.Forms.TextBox
        Me.LabelScene14 = New System.Windows.Forms.Label
        Me.PanelScene13 = New System.Windows.Forms.Panel
        Me.CheckBoxDeleteScene13 = New System.Windows.Forms.CheckBox
        Me.RadioButtonPowerOnScene13 = New System.Windows.Forms.RadioButton
        Me.TextBoxSceneName13 = New System.Windows.Forms.TextBox
        Me.LabelScene13 = New System.Windows.Forms.Label
        Me.PanelScene12 = New System.Windows.Forms.Panel
        Me.CheckBoxDeleteScene12 = New System.Windows.Forms.CheckBox
        Me.RadioButtonPowerOnScene12 = New System.Windows.Forms.RadioButton
        Me.TextBoxSceneName12 = New System.Windows.Forms.TextBox
        Me.LabelScene12 = New System.Windows.Forms.Label
        Me.PanelScene11 = New System.Windows.Forms.Panel
        Me.CheckBoxDeleteScene11 = New System.Windows.Forms.CheckBox
        Me.RadioButtonPowerOnScene11 = New System.Windows.Forms.RadioButton
        Me.TextBoxSceneName11 = New System.Windows.Forms.TextBox
        Me.LabelScene11 = New System.Windows.Forms.Label
        Me.PanelScene10 = New System.Windows.Forms.Panel
        Me.CheckBoxDeleteScene10 = New System.Windows.Forms.CheckBox
        Me.RadioButtonPowerOnScene10 = New System.Windows.Forms.RadioButton
        Me.TextBoxSceneName10 = New System.Windows.Forms.TextBox
        Me.LabelScene10 = New System.Windows.Forms.Label
        Me.PanelScene9 = New System.Windows.Forms.Panel
        Me.CheckBoxDeleteScene9 = New System.Windows.Forms.CheckBox
        Me.RadioButtonPowerOnScene9 = New System.Windows.Forms.RadioButton
        Me.TextBoxSceneName9 = New System.Windows.Forms.TextBox
        Me.LabelScene9 = New System.Windows.Forms.Label
        Me.LabelPowerOn1 = New System.Windows.Forms.Label
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.LabelDel1 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PanelScene32 = New System.Windows.Forms.Panel
        Me.CheckBoxDeleteScene32 = New System.Windows.Forms.CheckBox
        Me.RadioButtonPowerOnScene32 = New System.Windows.Forms.RadioButton
        Me.TextBoxSceneName32 = New System.Windows.Forms.TextBox
        Me.LabelScene32 = New System.Windows.Forms.Label
        Me.PanelScene31 = New System.Windows.Forms.Panel
        Me.CheckBoxDeleteScene31 = New System.Windows.Forms.CheckBox
        Me.RadioButtonPowerOnScene31 = New System.Windows.Forms.RadioButton
        Me.TextBoxSceneName31 = New System.Windows.Forms.TextBox
        Me.LabelScene31 = New System.Windows.Forms.Label
        Me.PanelScene30 = New System.Windows.Forms.Panel
        Me.CheckBoxDeleteScene30 = New System.Windows.Forms.CheckBox
        Me.RadioButtonPowerOnScene30 = New System.Windows.Forms.RadioButton
        Me.TextBoxSceneName30 = New System.Windows.Forms.TextBox
        Me.LabelScene30 = New System.Windows.Forms.Label
        Me.PanelScene29 = New System.Windows.Forms.Panel
        Me.CheckBoxDeleteScene29 = New System.Windows.Forms.CheckBox
        Me.RadioButtonPowerOnScene29 = New System.Windows.Forms.RadioButton
        Me.TextBoxSceneName29 = New System.Windows.Forms.TextBox
        Me.LabelScene29 = New System.Windows.Forms.Label
        Me.PanelScene28 = New System.Windows.Forms.Panel
        Me.CheckBoxDeleteScene28 = New System.Windows.Forms.CheckBox
        Me.RadioButtonPowerOnScene28 = New System.Windows.Forms.RadioButton
        Me.TextBoxSceneName28 = New System.Windows.Forms.TextBox
        Me.LabelScene28 = New System.Windows.Forms.Label
        Me.PanelScene27 = New System.Windows.Forms.Panel
        Me.CheckBoxDeleteScene27 = New System.Windows.Forms.CheckBox
        Me.RadioButtonPowerOnScene27 = New System.Windows.Forms.RadioButton
        Me.TextBoxSceneName27 = New System.Windows.Forms.TextBox
        Me.LabelScene27 = New System.Windows.Forms.Label
        Me.PanelScene26 = New System.Windows.Forms.Panel
        Me.CheckBoxDeleteScene26 = New System.Windows.Forms.CheckBox
        Me.RadioButtonPowerOnScene26 = New System.Windows.Forms.RadioButton
        Me.TextBoxSceneName26 = New System.Windows.Forms.TextBox
        Me.LabelScene26 = New System.Windows.Forms.Label
        Me.PanelScene25 = New System.Windows.Forms.Panel
        Me.CheckBoxDeleteScene25 = New System.Windows.Forms.CheckBox
        Me.RadioButtonPowerOnScene25 = New System.Windows.Forms.RadioButton
        Me.TextBoxSceneName25 = New System.Windows.Forms.TextBox
        Me.LabelScene25 = New System.Windows.Forms.Label
        Me.PanelScene24 = New System.Windows.Forms.Panel
        Me.CheckBoxDeleteScene24 = New System.Windows.Forms.CheckBox
        Me.RadioButtonPowerOnScene24 = New System.Windows.Forms.RadioButton
        Me.TextBoxSceneName24 = New System.Windows.Forms.TextBox
        Me.LabelScene24 = New System.Windows.Forms.Label
        Me.PanelScene23 = New System.Windows.Forms.Panel
        Me.CheckBoxDeleteScene23 = New System.Windows.Forms.CheckBox
        Me.RadioButtonPowerOnScene23 = New System.Windows.Forms.RadioButton
        Me.TextBoxSceneName23 = New System.Windows.Forms.TextBox
        Me.LabelScene23 = New System.Windows.Forms.Label
        Me.PanelScene22 = New System.Windows.Forms.Panel
        Me.CheckBoxDeleteScene22 = New System.Windows.Forms.CheckBox
        Me.RadioButtonPowerOnScene22 = New System.Windows.Forms.RadioButton
        Me.TextBoxSceneName22 = New System.Windows.Forms.TextBox
        Me.LabelScene22 = New System.Windows.Forms.Label
        Me.PanelScene21 = New System.Windows.Forms.Panel
        Me.CheckBoxDeleteScene21 = New System.Windows.Forms.CheckBox
        Me.RadioButtonPowerOnScene21 = New System.Windows.Forms.RadioButton
        Me.TextBoxSceneName21 = New System.Windows.Forms.TextBox
        Me.LabelScene21 = New System.Windows.Forms.Label
        Me.PanelScene20 = New System.Windows.Forms.Panel
        Me.CheckBoxDeleteScene20 = New System.Windows.Forms.CheckBox
        Me.RadioButtonPowerOnScene20 = New System.Windows.Forms.RadioButton
        Me.TextBoxSceneName20 = New System.Windows.Forms.TextBox
        Me.LabelScene20 = New System.Windows.Forms.Label
        Me.PanelScene19 = New System.Windows.Forms.Panel
        Me.CheckBoxDeleteScene19 = New System.Windows.Forms.CheckBox
        Me.RadioButtonPowerOnScene19 = New System.Windows.Forms.RadioButton
        Me.TextBoxSceneName19 = New System.Windows.Forms.TextBox
        Me.LabelScene19 = New System.Windows.Forms.Label
        Me.PanelScene18 = New System.Windows.Forms.Panel
        Me.CheckBoxDeleteScene18 = New System.Windows.Forms.CheckBox
        Me.RadioButtonPowerOnScene18 = New System.Windows.Forms.RadioButton
        Me.TextBoxSceneName18 = New System.Windows.Forms.TextBox
        Me.LabelScene18 = New System.Windows.Forms.Label
        Me.PanelScene17 = New System.Windows.Forms.Panel
        Me.CheckBoxDeleteScene17 = New System.Windows.Forms.CheckBox
        Me.RadioButtonPowerOnScene17 = New System.Windows.Forms.RadioButton
        Me.TextBoxSceneName17 = New System.Windows.Forms.TextBox
        Me.LabelScene17 = New System.Windows.Forms.Label
        Me.LabelDel2 = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.LabelPowerOn2 = New System.Windows.Forms.Label
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.ButtonDelete = New System.Windows.Forms.Button
        Me.ButtonClose = New System.Windows.Forms.Button
        Me.ButtonLoad = New System.Windows.Forms.Button
        Me.ButtonSave = New System.Windows.Forms.Button
        Me.LabelSceneExplanation = New System.Windows.Forms.Label
        Me.PanelLast.SuspendLayout()
        Me.PanelScene1.SuspendLayout()
        Me.PanelScene2.SuspendLayout()
        Me.PanelScene4.SuspendLayout()
        Me.PanelScene3.SuspendLayout()
        Me.PanelScene6.SuspendLayout()
        Me.PanelScene5.SuspendLayout()
        Me.PanelScene8.SuspendLayout()
        Me.PanelScene7.SuspendLayout()
        Me.PanelScene16.SuspendLayout()
        Me.PanelScene15.SuspendLayout()
        Me.PanelScene14.SuspendLayout()
        Me.PanelScene13.SuspendLayout()
        Me.PanelScene12.SuspendLayout()
        Me.PanelScene11.SuspendLayout()
        Me.PanelScene10.SuspendLayout()
        Me.PanelScene9.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelScene32.SuspendLayout()
        Me.PanelScene31.SuspendLayout()
        Me.PanelScene30.SuspendLayout()
        Me.PanelScene29.SuspendLayout()
        Me.PanelScene28.SuspendLayout()
        Me.PanelScene27.SuspendLayout()
        Me.PanelScene26.SuspendLayout()
        Me.PanelScene25.SuspendLayout()
        Me.PanelScene24.SuspendLayout()
        Me.PanelScene23.SuspendLayout()
        Me.PanelScene22.SuspendLayout()
        Me.PanelScene21.SuspendLayout()
        Me.PanelScene20.SuspendLayout()
        Me.PanelScene19.SuspendLayout()
        Me.PanelScene18.SuspendLayout()
        Me.PanelScene17.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelLast
        '
        Me.PanelLast.BackgroundImage = CType(resources.GetObject("PanelLast.BackgroundImage"), System.Drawing.Image)
        Me.PanelLast.Controls.Add(Me.RadioButtonPowerOnLast)
        Me.PanelLast.Controls.Add(Me.LabelLast)
        Me.PanelLast.Location = New System.Drawing.Point(32, 72)
        Me.PanelLast.Name = "PanelLast"
        Me.PanelLast.Size = New System.Drawing.Size(320, 25)
        Me.PanelLast.TabIndex = 0
        '
        'RadioButtonPowerOnLast
        '
        Me.RadioButtonPowerOnLast.BackColor = System.Drawing.Color.Transparent
        Me.RadioButtonPowerOnLast.Location = New System.Drawing.Point(224, 5)
        Me.RadioButtonPowerOnLast.Name = "RadioButtonPowerOnLast"
        Me.RadioButtonPowerOnLast.Size = New System.Drawing.Size(14, 14)
        Me.RadioButtonPowerOnLast.TabIndex = 4
        Me.RadioButtonPowerOnLast.UseVisualStyleBackColor = False
        '
        'LabelLast
        '
        Me.LabelLast.BackColor = System.Drawing.Color.Transparent
        Me.LabelLast.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLast.ForeColor = System.Drawing.Color.White
        Me.LabelLast.Location = New System.Drawing.Point(26, 0)
        Me.LabelLast.Name = "LabelLast"
        Me.LabelLast.Size = New System.Drawing.Size(50, 25)
        Me.LabelLast.TabIndex = 0
        Me.LabelLast.Text = "LAST"
        Me.LabelLast.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelScene1
        '
        Me.PanelScene1.BackgroundImage = CType(resources.GetObject("PanelScene1.BackgroundImage"), System.Drawing.Image)
        Me.PanelScene1.Controls.Add(Me.CheckBoxDeleteScene1)
        Me.PanelScene1.Controls.Add(Me.RadioButtonPowerOnScene1)
        Me.PanelScene1.Controls.Add(Me.TextBoxSceneName1)
        Me.PanelScene1.Controls.Add(Me.LabelScene1)
        Me.PanelScene1.Location = New System.Drawing.Point(32, 105)
        Me.PanelScene1.Name = "PanelScene1"
        Me.PanelScene1.Size = New System.Drawing.Size(318, 25)
        Me.PanelScene1.TabIndex = 1
        '
        'CheckBoxDeleteScene1
        '
        Me.CheckBoxDeleteScene1.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxDeleteScene1.Location = New System.Drawing.Point(280, 6)
        Me.CheckBoxDeleteScene1.Name = "CheckBoxDeleteScene1"
        Me.CheckBoxDeleteScene1.Size = New System.Drawing.Size(14, 14)
        Me.CheckBoxDeleteScene1.TabIndex = 4
        Me.CheckBoxDeleteScene1.UseVisualStyleBackColor = False
        '
        'RadioButtonPowerOnScene1
        '
        Me.RadioButtonPowerOnScene1.BackColor = System.Drawing.Color.Transparent
        Me.RadioButtonPowerOnScene1.Location = New System.Drawing.Point(224, 6)
        Me.RadioButtonPowerOnScene1.Name = "RadioButtonPowerOnScene1"
        Me.RadioButtonPowerOnScene1.Size = New System.Drawing.Size(14, 14)
        Me.RadioButtonPowerOnScene1.TabIndex = 3
        Me.RadioButtonPowerOnScene1.UseVisualStyleBackColor = False
        '
        'TextBoxSceneName1
        '
        Me.TextBoxSceneName1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSceneName1.Location = New System.Drawing.Point(88, 2)
        Me.TextBoxSceneName1.MaxLength = 7
        Me.TextBoxSceneName1.Name = "TextBoxSceneName1"
        Me.TextBoxSceneName1.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxSceneName1.TabIndex = 2
        Me.TextBoxSceneName1.Text = "SCENE1"
        '
        'LabelScene1
        '
        Me.LabelScene1.BackColor = System.Drawing.Color.Transparent
        Me.LabelScene1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelScene1.ForeColor = System.Drawing.Color.White
        Me.LabelScene1.Location = New System.Drawing.Point(26, 0)
        Me.LabelScene1.Name = "LabelScene1"
        Me.LabelScene1.Size = New System.Drawing.Size(50, 25)
        Me.LabelScene1.TabIndex = 1
        Me.LabelScene1.Text = "No.01"
        Me.LabelScene1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelScene2
        '
        Me.PanelScene2.BackgroundImage = CType(resources.GetObject("PanelScene2.BackgroundImage"), System.Drawing.Image)
        Me.PanelScene2.Controls.Add(Me.CheckBoxDeleteScene2)
        Me.PanelScene2.Controls.Add(Me.RadioButtonPowerOnScene2)
        Me.PanelScene2.Controls.Add(Me.TextBoxSceneName2)
        Me.PanelScene2.Controls.Add(Me.LabelScene2)
        Me.PanelScene2.Location = New System.Drawing.Point(32, 135)
        Me.PanelScene2.Name = "PanelScene2"
        Me.PanelScene2.Size = New System.Drawing.Size(318, 25)
        Me.PanelScene2.TabIndex = 2
        '
        'CheckBoxDeleteScene2
        '
        Me.CheckBoxDeleteScene2.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxDeleteScene2.Location = New System.Drawing.Point(280, 6)
        Me.CheckBoxDeleteScene2.Name = "CheckBoxDeleteScene2"
        Me.CheckBoxDeleteScene2.Size = New System.Drawing.Size(14, 14)
        Me.CheckBoxDeleteScene2.TabIndex = 4
        Me.CheckBoxDeleteScene2.UseVisualStyleBackColor = False
        '
        'RadioButtonPowerOnScene2
        '
        Me.RadioButtonPowerOnScene2.BackColor = System.Drawing.Color.Transparent
        Me.RadioButtonPowerOnScene2.Location = New System.Drawing.Point(224, 6)
        Me.RadioButtonPowerOnScene2.Name = "RadioButtonPowerOnScene2"
        Me.RadioButtonPowerOnScene2.Size = New System.Drawing.Size(14, 14)
        Me.RadioButtonPowerOnScene2.TabIndex = 3
        Me.RadioButtonPowerOnScene2.UseVisualStyleBackColor = False
        '
        'TextBoxSceneName2
        '
        Me.TextBoxSceneName2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSceneName2.Location = New System.Drawing.Point(88, 2)
        Me.TextBoxSceneName2.MaxLength = 7
        Me.TextBoxSceneName2.Name = "TextBoxSceneName2"
        Me.TextBoxSceneName2.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxSceneName2.TabIndex = 2
        Me.TextBoxSceneName2.Text = "SCENE2"
        '
        'LabelScene2
        '
        Me.LabelScene2.BackColor = System.Drawing.Color.Transparent
        Me.LabelScene2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelScene2.ForeColor = System.Drawing.Color.White
        Me.LabelScene2.Location = New System.Drawing.Point(26, 0)
        Me.LabelScene2.Name = "LabelScene2"
        Me.LabelScene2.Size = New System.Drawing.Size(50, 25)
        Me.LabelScene2.TabIndex = 1
        Me.LabelScene2.Text = "No.02"
        Me.LabelScene2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelScene4
        '
        Me.PanelScene4.BackgroundImage = CType(resources.GetObject("PanelScene4.BackgroundImage"), System.Drawing.Image)
        Me.PanelScene4.Controls.Add(Me.CheckBoxDeleteScene4)
        Me.PanelScene4.Controls.Add(Me.RadioButtonPowerOnScene4)
        Me.PanelScene4.Controls.Add(Me.TextBoxSceneName4)
        Me.PanelScene4.Controls.Add(Me.LabelScene4)
        Me.PanelScene4.Location = New System.Drawing.Point(32, 195)
        Me.PanelScene4.Name = "PanelScene4"
        Me.PanelScene4.Size = New System.Drawing.Size(318, 25)
        Me.PanelScene4.TabIndex = 4
        '
        'CheckBoxDeleteScene4
        '
        Me.CheckBoxDeleteScene4.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxDeleteScene4.Location = New System.Drawing.Point(280, 6)
        Me.CheckBoxDeleteScene4.Name = "CheckBoxDeleteScene4"
        Me.CheckBoxDeleteScene4.Size = New System.Drawing.Size(14, 14)
        Me.CheckBoxDeleteScene4.TabIndex = 4
        Me.CheckBoxDeleteScene4.UseVisualStyleBackColor = False
        '
        'RadioButtonPowerOnScene4
        '
        Me.RadioButtonPowerOnScene4.BackColor = System.Drawing.Color.Transparent
        Me.RadioButtonPowerOnScene4.Location = New System.Drawing.Point(224, 6)
        Me.RadioButtonPowerOnScene4.Name = "RadioButtonPowerOnScene4"
        Me.RadioButtonPowerOnScene4.Size = New System.Drawing.Size(14, 14)
        Me.RadioButtonPowerOnScene4.TabIndex = 3
        Me.RadioButtonPowerOnScene4.UseVisualStyleBackColor = False
        '
        'TextBoxSceneName4
        '
        Me.TextBoxSceneName4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSceneName4.Location = New System.Drawing.Point(88, 2)
        Me.TextBoxSceneName4.MaxLength = 7
        Me.TextBoxSceneName4.Name = "TextBoxSceneName4"
        Me.TextBoxSceneName4.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxSceneName4.TabIndex = 2
        Me.TextBoxSceneName4.Text = "SCENE4"
        '
        'LabelScene4
        '
        Me.LabelScene4.BackColor = System.Drawing.Color.Transparent
        Me.LabelScene4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelScene4.ForeColor = System.Drawing.Color.White
        Me.LabelScene4.Location = New System.Drawing.Point(26, 0)
        Me.LabelScene4.Name = "LabelScene4"
        Me.LabelScene4.Size = New System.Drawing.Size(50, 25)
        Me.LabelScene4.TabIndex = 1
        Me.LabelScene4.Text = "No.04"
        Me.LabelScene4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelScene3
        '
        Me.PanelScene3.BackgroundImage = CType(resources.GetObject("PanelScene3.BackgroundImage"), System.Drawing.Image)
        Me.PanelScene3.Controls.Add(Me.CheckBoxDeleteScene3)
        Me.PanelScene3.Controls.Add(Me.RadioButtonPowerOnScene3)
        Me.PanelScene3.Controls.Add(Me.TextBoxSceneName3)
        Me.PanelScene3.Controls.Add(Me.LabelScene3)
        Me.PanelScene3.Location = New System.Drawing.Point(32, 165)
        Me.PanelScene3.Name = "PanelScene3"
        Me.PanelScene3.Size = New System.Drawing.Size(318, 25)
        Me.PanelScene3.TabIndex = 3
        '
        'CheckBoxDeleteScene3
        '
        Me.CheckBoxDeleteScene3.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxDeleteScene3.Location = New System.Drawing.Point(280, 6)
        Me.CheckBoxDeleteScene3.Name = "CheckBoxDeleteScene3"
        Me.CheckBoxDeleteScene3.Size = New System.Drawing.Size(14, 14)
        Me.CheckBoxDeleteScene3.TabIndex = 4
        Me.CheckBoxDeleteScene3.UseVisualStyleBackColor = False
        '
        'RadioButtonPowerOnScene3
        '
        Me.RadioButtonPowerOnScene3.BackColor = System.Drawing.Color.Transparent
        Me.RadioButtonPowerOnScene3.Location = New System.Drawing.Point(224, 6)
        Me.RadioButtonPowerOnScene3.Name = "RadioButtonPowerOnScene3"
        Me.RadioButtonPowerOnScene3.Size = New System.Drawing.Size(14, 14)
        Me.RadioButtonPowerOnScene3.TabIndex = 3
        Me.RadioButtonPowerOnScene3.UseVisualStyleBackColor = False
        '
        'TextBoxSceneName3
        '
        Me.TextBoxSceneName3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSceneName3.Location = New System.Drawing.Point(88, 2)
        Me.TextBoxSceneName3.MaxLength = 7
        Me.TextBoxSceneName3.Name = "TextBoxSceneName3"
        Me.TextBoxSceneName3.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxSceneName3.TabIndex = 2
        Me.TextBoxSceneName3.Text = "SCENE3"
        '
        'LabelScene3
        '
        Me.LabelScene3.BackColor = System.Drawing.Color.Transparent
        Me.LabelScene3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelScene3.ForeColor = System.Drawing.Color.White
        Me.LabelScene3.Location = New System.Drawing.Point(26, 0)
        Me.LabelScene3.Name = "LabelScene3"
        Me.LabelScene3.Size = New System.Drawing.Size(50, 25)
        Me.LabelScene3.TabIndex = 1
        Me.LabelScene3.Text = "No.03"
        Me.LabelScene3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelScene6
        '
        Me.PanelScene6.BackgroundImage = CType(resources.GetObject("PanelScene6.BackgroundImage"), System.Drawing.Image)
        Me.PanelScene6.Controls.Add(Me.CheckBoxDeleteScene6)
        Me.PanelScene6.Controls.Add(Me.RadioButtonPowerOnScene6)
        Me.PanelScene6.Controls.Add(Me.TextBoxSceneName6)
        Me.PanelScene6.Controls.Add(Me.LabelScene6)
        Me.PanelScene6.Location = New System.Drawing.Point(32, 255)
        Me.PanelScene6.Name = "PanelScene6"
        Me.PanelScene6.Size = New System.Drawing.Size(318, 25)
        Me.PanelScene6.TabIndex = 6
        '
        'CheckBoxDeleteScene6
        '
        Me.CheckBoxDeleteScene6.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxDeleteScene6.Location = New System.Drawing.Point(280, 6)
        Me.CheckBoxDeleteScene6.Name = "CheckBoxDeleteScene6"
        Me.CheckBoxDeleteScene6.Size = New System.Drawing.Size(14, 14)
        Me.CheckBoxDeleteScene6.TabIndex = 4
        Me.CheckBoxDeleteScene6.UseVisualStyleBackColor = False
        '
        'RadioButtonPowerOnScene6
        '
        Me.RadioButtonPowerOnScene6.BackColor = System.Drawing.Color.Transparent
        Me.RadioButtonPowerOnScene6.Location = New System.Drawing.Point(224, 6)
        Me.RadioButtonPowerOnScene6.Name = "RadioButtonPowerOnScene6"
        Me.RadioButtonPowerOnScene6.Size = New System.Drawing.Size(14, 14)
        Me.RadioButtonPowerOnScene6.TabIndex = 3
        Me.RadioButtonPowerOnScene6.UseVisualStyleBackColor = False
        '
        'TextBoxSceneName6
        '
        Me.TextBoxSceneName6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSceneName6.Location = New System.Drawing.Point(88, 2)
        Me.TextBoxSceneName6.MaxLength = 7
        Me.TextBoxSceneName6.Name = "TextBoxSceneName6"
        Me.TextBoxSceneName6.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxSceneName6.TabIndex = 2
        Me.TextBoxSceneName6.Text = "SCENE6"
        '
        'LabelScene6
        '
        Me.LabelScene6.BackColor = System.Drawing.Color.Transparent
        Me.LabelScene6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelScene6.ForeColor = System.Drawing.Color.White
        Me.LabelScene6.Location = New System.Drawing.Point(26, 0)
        Me.LabelScene6.Name = "LabelScene6"
        Me.LabelScene6.Size = New System.Drawing.Size(50, 25)
        Me.LabelScene6.TabIndex = 1
        Me.LabelScene6.Text = "No.06"
        Me.LabelScene6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelScene5
        '
        Me.PanelScene5.BackgroundImage = CType(resources.GetObject("PanelScene5.BackgroundImage"), System.Drawing.Image)
        Me.PanelScene5.Controls.Add(Me.CheckBoxDeleteScene5)
        Me.PanelScene5.Controls.Add(Me.RadioButtonPowerOnScene5)
        Me.PanelScene5.Controls.Add(Me.TextBoxSceneName5)
        Me.PanelScene5.Controls.Add(Me.LabelScene5)
        Me.PanelScene5.Location = New System.Drawing.Point(32, 225)
        Me.PanelScene5.Name = "PanelScene5"
        Me.PanelScene5.Size = New System.Drawing.Size(318, 25)
        Me.PanelScene5.TabIndex = 5
        '
        'CheckBoxDeleteScene5
        '
        Me.CheckBoxDeleteScene5.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxDeleteScene5.Location = New System.Drawing.Point(280, 6)
        Me.CheckBoxDeleteScene5.Name = "CheckBoxDeleteScene5"
        Me.CheckBoxDeleteScene5.Size = New System.Drawing.Size(14, 14)
        Me.CheckBoxDeleteScene5.TabIndex = 4
        Me.CheckBoxDeleteScene5.UseVisualStyleBackColor = False
        '
        'RadioButtonPowerOnScene5
        '
        Me.RadioButtonPowerOnScene5.BackColor = System.Drawing.Color.Transparent
        Me.RadioButtonPowerOnScene5.Location = New System.Drawing.Point(224, 6)
        Me.RadioButtonPowerOnScene5.Name = "RadioButtonPowerOnScene5"
        Me.RadioButtonPowerOnScene5.Size = New System.Drawing.Size(14, 14)
        Me.RadioButtonPowerOnScene5.TabIndex = 3
        Me.RadioButtonPowerOnScene5.UseVisualStyleBackColor = False
        '
        'TextBoxSceneName5
        '
        Me.TextBoxSceneName5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSceneName5.Location = New System.Drawing.Point(88, 2)
        Me.TextBoxSceneName5.MaxLength = 7
        Me.TextBoxSceneName5.Name = "TextBoxSceneName5"
        Me.TextBoxSceneName5.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxSceneName5.TabIndex = 2
        Me.TextBoxSceneName5.Text = "SCENE5"
        '
        'LabelScene5
        '
        Me.LabelScene5.BackColor = System.Drawing.Color.Transparent
        Me.LabelScene5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelScene5.ForeColor = System.Drawing.Color.White
        Me.LabelScene5.Location = New System.Drawing.Point(26, 0)
        Me.LabelScene5.Name = "LabelScene5"
        Me.LabelScene5.Size = New System.Drawing.Size(50, 25)
        Me.LabelScene5.TabIndex = 1
        Me.LabelScene5.Text = "No.05"
        Me.LabelScene5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelScene8
        '
        Me.PanelScene8.BackgroundImage = CType(resources.GetObject("PanelScene8.BackgroundImage"), System.Drawing.Image)
        Me.PanelScene8.Controls.Add(Me.CheckBoxDeleteScene8)
        Me.PanelScene8.Controls.Add(Me.RadioButtonPowerOnScene8)
        Me.PanelScene8.Controls.Add(Me.TextBoxSceneName8)
        Me.PanelScene8.Controls.Add(Me.LabelScene8)
        Me.PanelScene8.Location = New System.Drawing.Point(32, 315)
        Me.PanelScene8.Name = "PanelScene8"
        Me.PanelScene8.Size = New System.Drawing.Size(318, 25)
        Me.PanelScene8.TabIndex = 8
        '
        'CheckBoxDeleteScene8
        '
        Me.CheckBoxDeleteScene8.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxDeleteScene8.Location = New System.Drawing.Point(280, 6)
        Me.CheckBoxDeleteScene8.Name = "CheckBoxDeleteScene8"
        Me.CheckBoxDeleteScene8.Size = New System.Drawing.Size(14, 14)
        Me.CheckBoxDeleteScene8.TabIndex = 4
        Me.CheckBoxDeleteScene8.UseVisualStyleBackColor = False
        '
        'RadioButtonPowerOnScene8
        '
        Me.RadioButtonPowerOnScene8.BackColor = System.Drawing.Color.Transparent
        Me.RadioButtonPowerOnScene8.Location = New System.Drawing.Point(224, 6)
        Me.RadioButtonPowerOnScene8.Name = "RadioButtonPowerOnScene8"
        Me.RadioButtonPowerOnScene8.Size = New System.Drawing.Size(14, 14)
        Me.RadioButtonPowerOnScene8.TabIndex = 3
        Me.RadioButtonPowerOnScene8.UseVisualStyleBackColor = False
        '
        'TextBoxSceneName8
        '
        Me.TextBoxSceneName8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSceneName8.Location = New System.Drawing.Point(88, 2)
        Me.TextBoxSceneName8.MaxLength = 7
        Me.TextBoxSceneName8.Name = "TextBoxSceneName8"
        Me.TextBoxSceneName8.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxSceneName8.TabIndex = 2
        Me.TextBoxSceneName8.Text = "SCENE8"
        '
        'LabelScene8
        '
        Me.LabelScene8.BackColor = System.Drawing.Color.Transparent
        Me.LabelScene8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelScene8.ForeColor = System.Drawing.Color.White
        Me.LabelScene8.Location = New System.Drawing.Point(26, 0)
        Me.LabelScene8.Name = "LabelScene8"
        Me.LabelScene8.Size = New System.Drawing.Size(50, 25)
        Me.LabelScene8.TabIndex = 1
        Me.LabelScene8.Text = "No.08"
        Me.LabelScene8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelScene7
        '
        Me.PanelScene7.BackgroundImage = CType(resources.GetObject("PanelScene7.BackgroundImage"), System.Drawing.Image)
        Me.PanelScene7.Controls.Add(Me.CheckBoxDeleteScene7)
        Me.PanelScene7.Controls.Add(Me.RadioButtonPowerOnScene7)
        Me.PanelScene7.Controls.Add(Me.TextBoxSceneName7)
        Me.PanelScene7.Controls.Add(Me.LabelScene7)
        Me.PanelScene7.Location = New System.Drawing.Point(32, 285)
        Me.PanelScene7.Name = "PanelScene7"
        Me.PanelScene7.Size = New System.Drawing.Size(318, 25)
        Me.PanelScene7.TabIndex = 7
        '
        'CheckBoxDeleteScene7
        '
        Me.CheckBoxDeleteScene7.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxDeleteScene7.Location = New System.Drawing.Point(280, 6)
        Me.CheckBoxDeleteScene7.Name = "CheckBoxDeleteScene7"
        Me.CheckBoxDeleteScene7.Size = New System.Drawing.Size(14, 14)
        Me.CheckBoxDeleteScene7.TabIndex = 4
        Me.CheckBoxDeleteScene7.UseVisualStyleBackColor = False
        '
        'RadioButtonPowerOnScene7
        '
        Me.RadioButtonPowerOnScene7.BackColor = System.Drawing.Color.Transparent
        Me.RadioButtonPowerOnScene7.Location = New System.Drawing.Point(224, 6)
        Me.RadioButtonPowerOnScene7.Name = "RadioButtonPowerOnScene7"
        Me.RadioButtonPowerOnScene7.Size = New System.Drawing.Size(14, 14)
        Me.RadioButtonPowerOnScene7.TabIndex = 3
        Me.RadioButtonPowerOnScene7.UseVisualStyleBackColor = False
        '
        'TextBoxSceneName7
        '
        Me.TextBoxSceneName7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSceneName7.Location = New System.Drawing.Point(88, 2)
        Me.TextBoxSceneName7.MaxLength = 7
        Me.TextBoxSceneName7.Name = "TextBoxSceneName7"
        Me.TextBoxSceneName7.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxSceneName7.TabIndex = 2
        Me.TextBoxSceneName7.Text = "SCENE7"
        '
        'LabelScene7
        '
        Me.LabelScene7.BackColor = System.Drawing.Color.Transparent
        Me.LabelScene7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelScene7.ForeColor = System.Drawing.Color.White
        Me.LabelScene7.Location = New System.Drawing.Point(26, 0)
        Me.LabelScene7.Name = "LabelScene7"
        Me.LabelScene7.Size = New System.Drawing.Size(50, 25)
        Me.LabelScene7.TabIndex = 1
        Me.LabelScene7.Text = "No.07"
        Me.LabelScene7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelScene16
        '
        Me.PanelScene16.BackgroundImage = CType(resources.GetObject("PanelScene16.BackgroundImage"), System.Drawing.Image)
        Me.PanelScene16.Controls.Add(Me.CheckBoxDeleteScene16)
        Me.PanelScene16.Controls.Add(Me.RadioButtonPowerOnScene16)
        Me.PanelScene16.Controls.Add(Me.TextBoxSceneName16)
        Me.PanelScene16.Controls.Add(Me.LabelScene16)
        Me.PanelScene16.Location = New System.Drawing.Point(32, 555)
        Me.PanelScene16.Name = "PanelScene16"
        Me.PanelScene16.Size = New System.Drawing.Size(318, 25)
        Me.PanelScene16.TabIndex = 16
        '
        'CheckBoxDeleteScene16
        '
        Me.CheckBoxDeleteScene16.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxDeleteScene16.Location = New System.Drawing.Point(280, 6)
        Me.CheckBoxDeleteScene16.Name = "CheckBoxDeleteScene16"
        Me.CheckBoxDeleteScene16.Size = New System.Drawing.Size(14, 14)
        Me.CheckBoxDeleteScene16.TabIndex = 4
        Me.CheckBoxDeleteScene16.UseVisualStyleBackColor = False
        '
        'RadioButtonPowerOnScene16
        '
        Me.RadioButtonPowerOnScene16.BackColor = System.Drawing.Color.Transparent
        Me.RadioButtonPowerOnScene16.Location = New System.Drawing.Point(224, 6)
        Me.RadioButtonPowerOnScene16.Name = "RadioButtonPowerOnScene16"
        Me.RadioButtonPowerOnScene16.Size = New System.Drawing.Size(14, 14)
        Me.RadioButtonPowerOnScene16.TabIndex = 3
        Me.RadioButtonPowerOnScene16.UseVisualStyleBackColor = False
        '
        'TextBoxSceneName16
        '
        Me.TextBoxSceneName16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSceneName16.Location = New System.Drawing.Point(88, 2)
        Me.TextBoxSceneName16.MaxLength = 7
        Me.TextBoxSceneName16.Name = "TextBoxSceneName16"
        Me.TextBoxSceneName16.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxSceneName16.TabIndex = 2
        Me.TextBoxSceneName16.Text = "SCENE16"
        '
        'LabelScene16
        '
        Me.LabelScene16.BackColor = System.Drawing.Color.Transparent
        Me.LabelScene16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelScene16.ForeColor = System.Drawing.Color.White
        Me.LabelScene16.Location = New System.Drawing.Point(26, 0)
        Me.LabelScene16.Name = "LabelScene16"
        Me.LabelScene16.Size = New System.Drawing.Size(50, 25)
        Me.LabelScene16.TabIndex = 1
        Me.LabelScene16.Text = "No.16"
        Me.LabelScene16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelScene15
        '
        Me.PanelScene15.BackgroundImage = CType(resources.GetObject("PanelScene15.BackgroundImage"), System.Drawing.Image)
        Me.PanelScene15.Controls.Add(Me.CheckBoxDeleteScene15)
        Me.PanelScene15.Controls.Add(Me.RadioButtonPowerOnScene15)
        Me.PanelScene15.Controls.Add(Me.TextBoxSceneName15)
        Me.PanelScene15.Controls.Add(Me.LabelScene15)
        Me.PanelScene15.Location = New System.Drawing.Point(32, 525)
        Me.PanelScene15.Name = "PanelScene15"
        Me.PanelScene15.Size = New System.Drawing.Size(318, 25)
        Me.PanelScene15.TabIndex = 15
        '
        'CheckBoxDeleteScene15
        '
        Me.CheckBoxDeleteScene15.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxDeleteScene15.Location = New System.Drawing.Point(280, 6)
        Me.CheckBoxDeleteScene15.Name = "CheckBoxDeleteScene15"
        Me.CheckBoxDeleteScene15.Size = New System.Drawing.Size(14, 14)
        Me.CheckBoxDeleteScene15.TabIndex = 4
        Me.CheckBoxDeleteScene15.UseVisualStyleBackColor = False
        '
        'RadioButtonPowerOnScene15
        '
        Me.RadioButtonPowerOnScene15.BackColor = System.Drawing.Color.Transparent
        Me.RadioButtonPowerOnScene15.Location = New System.Drawing.Point(224, 6)
        Me.RadioButtonPowerOnScene15.Name = "RadioButtonPowerOnScene15"
        Me.RadioButtonPowerOnScene15.Size = New System.Drawing.Size(14, 14)
        Me.RadioButtonPowerOnScene15.TabIndex = 3
        Me.RadioButtonPowerOnScene15.UseVisualStyleBackColor = False
        '
        'TextBoxSceneName15
        '
        Me.TextBoxSceneName15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSceneName15.Location = New System.Drawing.Point(88, 2)
        Me.TextBoxSceneName15.MaxLength = 7
        Me.TextBoxSceneName15.Name = "TextBoxSceneName15"
        Me.TextBoxSceneName15.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxSceneName15.TabIndex = 2
        Me.TextBoxSceneName15.Text = "SCENE15"
        '
        'LabelScene15
        '
        Me.LabelScene15.BackColor = System.Drawing.Color.Transparent
        Me.LabelScene15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelScene15.ForeColor = System.Drawing.Color.White
        Me.LabelScene15.Location = New System.Drawing.Point(26, 0)
        Me.LabelScene15.Name = "LabelScene15"
        Me.LabelScene15.Size = New System.Drawing.Size(50, 25)
        Me.LabelScene15.TabIndex = 1
        Me.LabelScene15.Text = "No.15"
        Me.LabelScene15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelScene14
        '
        Me.PanelScene14.BackgroundImage = CType(resources.GetObject("PanelScene14.BackgroundImage"), System.Drawing.Image)
        Me.PanelScene14.Controls.Add(Me.CheckBoxDeleteScene14)
        Me.PanelScene14.Controls.Add(Me.RadioButtonPowerOnScene14)
        Me.PanelScene14.Controls.Add(Me.TextBoxSceneName14)
        Me.PanelScene14.Controls.Add(Me.LabelScene14)
        Me.PanelScene14.Location = New System.Drawing.Point(32, 495)
        Me.PanelScene14.Name = "PanelScene14"
        Me.PanelScene14.Size = New System.Drawing.Size(318, 25)
        Me.PanelScene14.TabIndex = 14
        '
        'CheckBoxDeleteScene14
        '
        Me.CheckBoxDeleteScene14.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxDeleteScene14.Location = New System.Drawing.Point(280, 6)
        Me.CheckBoxDeleteScene14.Name = "CheckBoxDeleteScene14"
        Me.CheckBoxDeleteScene14.Size = New System.Drawing.Size(14, 14)
        Me.CheckBoxDeleteScene14.TabIndex = 4
        Me.CheckBoxDeleteScene14.UseVisualStyleBackColor = False
        '
        'RadioButtonPowerOnScene14
        '
        Me.RadioButtonPowerOnScene14.BackColor = System.Drawing.Color.Transparent
        Me.RadioButtonPowerOnScene14.Location = New System.Drawing.Point(224, 6)
        Me.RadioButtonPowerOnScene14.Name = "RadioButtonPowerOnScene14"
        Me.RadioButtonPowerOnScene14.Size = New System.Drawing.Size(14, 14)
        Me.RadioButtonPowerOnScene14.TabIndex = 3
        Me.RadioButtonPowerOnScene14.UseVisualStyleBackColor = False
        '
        'TextBoxSceneName14
        '
        Me.TextBoxSceneName14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSceneName14.Location = New System.Drawing.Point(88, 2)
        Me.TextBoxSceneName14.MaxLength = 7
        Me.TextBoxSceneName14.Name = "TextBoxSceneName14"
        Me.TextBoxSceneName14.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxSceneName14.TabIndex = 2
        Me.TextBoxSceneName14.Text = "SCENE14"
        '
        'LabelScene14
        '
        Me.LabelScene14.BackColor = System.Drawing.Color.Transparent
        Me.LabelScene14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelScene14.ForeColor = System.Drawing.Color.White
        Me.LabelScene14.Location = New System.Drawing.Point(26, 0)
        Me.LabelScene14.Name = "LabelScene14"
        Me.LabelScene14.Size = New System.Drawing.Size(50, 25)
        Me.LabelScene14.TabIndex = 1
        Me.LabelScene14.Text = "No.14"
        Me.LabelScene14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelScene13
        '
        Me.PanelScene13.BackgroundImage = CType(resources.GetObject("PanelScene13.BackgroundImage"), System.Drawing.Image)
        Me.PanelScene13.Controls.Add(Me.CheckBoxDeleteScene13)
        Me.PanelScene13.Controls.Add(Me.RadioButtonPowerOnScene13)
        Me.PanelScene13.Controls.Add(Me.TextBoxSceneName13)
        Me.PanelScene13.Controls.Add(Me.LabelScene13)
        Me.PanelScene13.Location = New System.Drawing.Point(32, 465)
        Me.PanelScene13.Name = "PanelScene13"
        Me.PanelScene13.Size = New System.Drawing.Size(318, 25)
        Me.PanelScene13.TabIndex = 13
        '
        'CheckBoxDeleteScene13
        '
        Me.CheckBoxDeleteScene13.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxDeleteScene13.Location = New System.Drawing.Point(280, 6)
        Me.CheckBoxDeleteScene13.Name = "CheckBoxDeleteScene13"
        Me.CheckBoxDeleteScene13.Size = New System.Drawing.Size(14, 14)
        Me.CheckBoxDeleteScene13.TabIndex = 4
        Me.CheckBoxDeleteScene13.UseVisualStyleBackColor = False
        '
        'RadioButtonPowerOnScene13
        '
        Me.RadioButtonPowerOnScene13.BackColor = System.Drawing.Color.Transparent
        Me.RadioButtonPowerOnScene13.Location = New System.Drawing.Point(224, 6)
        Me.RadioButtonPowerOnScene13.Name = "RadioButtonPowerOnScene13"
        Me.RadioButtonPowerOnScene13.Size = New System.Drawing.Size(14, 14)
        Me.RadioButtonPowerOnScene13.TabIndex = 3
        Me.RadioButtonPowerOnScene13.UseVisualStyleBackColor = False
        '
        'TextBoxSceneName13
        '
        Me.TextBoxSceneName13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSceneName13.Location = New System.Drawing.Point(88, 2)
        Me.TextBoxSceneName13.MaxLength = 7
        Me.TextBoxSceneName13.Name = "TextBoxSceneName13"
        Me.TextBoxSceneName13.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxSceneName13.TabIndex = 2
        Me.TextBoxSceneName13.Text = "SCENE13"
        '
        'LabelScene13
        '
        Me.LabelScene13.BackColor = System.Drawing.Color.Transparent
        Me.LabelScene13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelScene13.ForeColor = System.Drawing.Color.White
        Me.LabelScene13.Location = New System.Drawing.Point(26, 0)
        Me.LabelScene13.Name = "LabelScene13"
        Me.LabelScene13.Size = New System.Drawing.Size(50, 25)
        Me.LabelScene13.TabIndex = 1
        Me.LabelScene13.Text = "No.13"
        Me.LabelScene13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelScene12
        '
        Me.PanelScene12.BackgroundImage = CType(resources.GetObject("PanelScene12.BackgroundImage"), System.Drawing.Image)
        Me.PanelScene12.Controls.Add(Me.CheckBoxDeleteScene12)
        Me.PanelScene12.Controls.Add(Me.RadioButtonPowerOnScene12)
        Me.PanelScene12.Controls.Add(Me.TextBoxSceneName12)
        Me.PanelScene12.Controls.Add(Me.LabelScene12)
        Me.PanelScene12.Location = New System.Drawing.Point(32, 435)
        Me.PanelScene12.Name = "PanelScene12"
        Me.PanelScene12.Size = New System.Drawing.Size(318, 25)
        Me.PanelScene12.TabIndex = 12
        '
        'CheckBoxDeleteScene12
        '
        Me.CheckBoxDeleteScene12.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxDeleteScene12.Location = New System.Drawing.Point(280, 6)
        Me.CheckBoxDeleteScene12.Name = "CheckBoxDeleteScene12"
        Me.CheckBoxDeleteScene12.Size = New System.Drawing.Size(14, 14)
        Me.CheckBoxDeleteScene12.TabIndex = 4
        Me.CheckBoxDeleteScene12.UseVisualStyleBackColor = False
        '
        'RadioButtonPowerOnScene12
        '
        Me.RadioButtonPowerOnScene12.BackColor = System.Drawing.Color.Transparent
        Me.RadioButtonPowerOnScene12.Location = New System.Drawing.Point(224, 6)
        Me.RadioButtonPowerOnScene12.Name = "RadioButtonPowerOnScene12"
        Me.RadioButtonPowerOnScene12.Size = New System.Drawing.Size(14, 14)
        Me.RadioButtonPowerOnScene12.TabIndex = 3
        Me.RadioButtonPowerOnScene12.UseVisualStyleBackColor = False
        '
        'TextBoxSceneName12
        '
        Me.TextBoxSceneName12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSceneName12.Location = New System.Drawing.Point(88, 2)
        Me.TextBoxSceneName12.MaxLength = 7
        Me.TextBoxSceneName12.Name = "TextBoxSceneName12"
        Me.TextBoxSceneName12.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxSceneName12.TabIndex = 2
        Me.TextBoxSceneName12.Text = "SCENE12"
        '
        'LabelScene12
        '
        Me.LabelScene12.BackColor = System.Drawing.Color.Transparent
        Me.LabelScene12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelScene12.ForeColor = System.Drawing.Color.White
        Me.LabelScene12.Location = New System.Drawing.Point(26, 0)
        Me.LabelScene12.Name = "LabelScene12"
        Me.LabelScene12.Size = New System.Drawing.Size(50, 25)
        Me.LabelScene12.TabIndex = 1
        Me.LabelScene12.Text = "No.12"
        Me.LabelScene12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelScene11
        '
        Me.PanelScene11.BackgroundImage = CType(resources.GetObject("PanelScene11.BackgroundImage"), System.Drawing.Image)
        Me.PanelScene11.Controls.Add(Me.CheckBoxDeleteScene11)
        Me.PanelScene11.Controls.Add(Me.RadioButtonPowerOnScene11)
        Me.PanelScene11.Controls.Add(Me.TextBoxSceneName11)
        Me.PanelScene11.Controls.Add(Me.LabelScene11)
        Me.PanelScene11.Location = New System.Drawing.Point(32, 405)
        Me.PanelScene11.Name = "PanelScene11"
        Me.PanelScene11.Size = New System.Drawing.Size(318, 25)
        Me.PanelScene11.TabIndex = 11
        '
        'CheckBoxDeleteScene11
        '
        Me.CheckBoxDeleteScene11.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxDeleteScene11.Location = New System.Drawing.Point(280, 6)
        Me.CheckBoxDeleteScene11.Name = "CheckBoxDeleteScene11"
        Me.CheckBoxDeleteScene11.Size = New System.Drawing.Size(14, 14)
        Me.CheckBoxDeleteScene11.TabIndex = 4
        Me.CheckBoxDeleteScene11.UseVisualStyleBackColor = False
        '
        'RadioButtonPowerOnScene11
        '
        Me.RadioButtonPowerOnScene11.BackColor = System.Drawing.Color.Transparent
        Me.RadioButtonPowerOnScene11.Location = New System.Drawing.Point(224, 6)
        Me.RadioButtonPowerOnScene11.Name = "RadioButtonPowerOnScene11"
        Me.RadioButtonPowerOnScene11.Size = New System.Drawing.Size(14, 14)
        Me.RadioButtonPowerOnScene11.TabIndex = 3
        Me.RadioButtonPowerOnScene11.UseVisualStyleBackColor = False
        '
        'TextBoxSceneName11
        '
        Me.TextBoxSceneName11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSceneName11.Location = New System.Drawing.Point(88, 2)
        Me.TextBoxSceneName11.MaxLength = 7
        Me.TextBoxSceneName11.Name = "TextBoxSceneName11"
        Me.TextBoxSceneName11.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxSceneName11.TabIndex = 2
        Me.TextBoxSceneName11.Text = "SCENE11"
        '
        'LabelScene11
        '
        Me.LabelScene11.BackColor = System.Drawing.Color.Transparent
        Me.LabelScene11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelScene11.ForeColor = System.Drawing.Color.White
        Me.LabelScene11.Location = New System.Drawing.Point(26, 0)
        Me.LabelScene11.Name = "LabelScene11"
        Me.LabelScene11.Size = New System.Drawing.Size(50, 25)
        Me.LabelScene11.TabIndex = 1
        Me.LabelScene11.Text = "No.11"
        Me.LabelScene11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelScene10
        '
        Me.PanelScene10.BackgroundImage = CType(resources.GetObject("PanelScene10.BackgroundImage"), System.Drawing.Image)
        Me.PanelScene10.Controls.Add(Me.CheckBoxDeleteScene10)
        Me.PanelScene10.Controls.Add(Me.RadioButtonPowerOnScene10)
        Me.PanelScene10.Controls.Add(Me.TextBoxSceneName10)
        Me.PanelScene10.Controls.Add(Me.LabelScene10)
        Me.PanelScene10.Location = New System.Drawing.Point(32, 375)
        Me.PanelScene10.Name = "PanelScene10"
        Me.PanelScene10.Size = New System.Drawing.Size(318, 25)
        Me.PanelScene10.TabIndex = 10
        '
        'CheckBoxDeleteScene10
        '
        Me.CheckBoxDeleteScene10.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxDeleteScene10.Location = New System.Drawing.Point(280, 6)
        Me.CheckBoxDeleteScene10.Name = "CheckBoxDeleteScene10"
        Me.CheckBoxDeleteScene10.Size = New System.Drawing.Size(14, 14)
        Me.CheckBoxDeleteScene10.TabIndex = 4
        Me.CheckBoxDeleteScene10.UseVisualStyleBackColor = False
        '
        'RadioButtonPowerOnScene10
        '
        Me.RadioButtonPowerOnScene10.BackColor = System.Drawing.Color.Transparent
        Me.RadioButtonPowerOnScene10.Location = New System.Drawing.Point(224, 6)
        Me.RadioButtonPowerOnScene10.Name = "RadioButtonPowerOnScene10"
        Me.RadioButtonPowerOnScene10.Size = New System.Drawing.Size(14, 14)
        Me.RadioButtonPowerOnScene10.TabIndex = 3
        Me.RadioButtonPowerOnScene10.UseVisualStyleBackColor = False
        '
        'TextBoxSceneName10
        '
        Me.TextBoxSceneName10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSceneName10.Location = New System.Drawing.Point(88, 2)
        Me.TextBoxSceneName10.MaxLength = 7
        Me.TextBoxSceneName10.Name = "TextBoxSceneName10"
        Me.TextBoxSceneName10.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxSceneName10.TabIndex = 2
        Me.TextBoxSceneName10.Text = "SCENE10"
        '
        'LabelScene10
        '
        Me.LabelScene10.BackColor = System.Drawing.Color.Transparent
        Me.LabelScene10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelScene10.ForeColor = System.Drawing.Color.White
        Me.LabelScene10.Location = New System.Drawing.Point(26, 0)
        Me.LabelScene10.Name = "LabelScene10"
        Me.LabelScene10.Size = New System.Drawing.Size(50, 25)
        Me.LabelScene10.TabIndex = 1
        Me.LabelScene10.Text = "No.10"
        Me.LabelScene10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelScene9
        '
        Me.PanelScene9.BackgroundImage = CType(resources.GetObject("PanelScene9.BackgroundImage"), System.Drawing.Image)
        Me.PanelScene9.Controls.Add(Me.CheckBoxDeleteScene9)
        Me.PanelScene9.Controls.Add(Me.RadioButtonPowerOnScene9)
        Me.PanelScene9.Controls.Add(Me.TextBoxSceneName9)
        Me.PanelScene9.Controls.Add(Me.LabelScene9)
        Me.PanelScene9.Location = New System.Drawing.Point(32, 345)
        Me.PanelScene9.Name = "PanelScene9"
        Me.PanelScene9.Size = New System.Drawing.Size(318, 25)
        Me.PanelScene9.TabIndex = 9
        '
        'CheckBoxDeleteScene9
        '
        Me.CheckBoxDeleteScene9.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxDeleteScene9.Location = New System.Drawing.Point(280, 6)
        Me.CheckBoxDeleteScene9.Name = "CheckBoxDeleteScene9"
        Me.CheckBoxDeleteScene9.Size = New System.Drawing.Size(14, 14)
        Me.CheckBoxDeleteScene9.TabIndex = 4
        Me.CheckBoxDeleteScene9.UseVisualStyleBackColor = False
        '
        'RadioButtonPowerOnScene9
        '
        Me.RadioButtonPowerOnScene9.BackColor = System.Drawing.Color.Transparent
        Me.RadioButtonPowerOnScene9.Location = New System.Drawing.Point(224, 6)
        Me.RadioButtonPowerOnScene9.Name = "RadioButtonPowerOnScene9"
        Me.RadioButtonPowerOnScene9.Size = New System.Drawing.Size(14, 14)
        Me.RadioButtonPowerOnScene9.TabIndex = 3
        Me.RadioButtonPowerOnScene9.UseVisualStyleBackColor = False
        '
        'TextBoxSceneName9
        '
        Me.TextBoxSceneName9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSceneName9.Location = New System.Drawing.Point(88, 2)
        Me.TextBoxSceneName9.MaxLength = 7
        Me.TextBoxSceneName9.Name = "TextBoxSceneName9"
        Me.TextBoxSceneName9.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxSceneName9.TabIndex = 2
        Me.TextBoxSceneName9.Text = "SCENE9"
        '
        'LabelScene9
        '
        Me.LabelScene9.BackColor = System.Drawing.Color.Transparent
        Me.LabelScene9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelScene9.ForeColor = System.Drawing.Color.White
        Me.LabelScene9.Location = New System.Drawing.Point(26, 0)
        Me.LabelScene9.Name = "LabelScene9"
        Me.LabelScene9.Size = New System.Drawing.Size(50, 25)
        Me.LabelScene9.TabIndex = 1
        Me.LabelScene9.Text = "No.09"
        Me.LabelScene9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelPowerOn1
        '
        Me.LabelPowerOn1.BackColor = System.Drawing.Color.Transparent
        Me.LabelPowerOn1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPowerOn1.ForeColor = System.Drawing.Color.White
        Me.LabelPowerOn1.Location = New System.Drawing.Point(232, 16)
        Me.LabelPowerOn1.Name = "LabelPowerOn1"
        Me.LabelPowerOn1.Size = New System.Drawing.Size(60, 32)
        Me.LabelPowerOn1.TabIndex = 43
        Me.LabelPowerOn1.Text = "POWER ON"
        Me.LabelPowerOn1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox9
        '
        Me.PictureBox9.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox9.BackgroundImage = CType(resources.GetObject("PictureBox9.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(256, 56)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(10, 9)
        Me.PictureBox9.TabIndex = 42
        Me.PictureBox9.TabStop = False
        '
        'LabelDel1
        '
        Me.LabelDel1.BackColor = System.Drawing.Color.Transparent
        Me.LabelDel1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDel1.ForeColor = System.Drawing.Color.White
        Me.LabelDel1.Location = New System.Drawing.Point(296, 32)
        Me.LabelDel1.Name = "LabelDel1"
        Me.LabelDel1.Size = New System.Drawing.Size(40, 16)
        Me.LabelDel1.TabIndex = 45
        Me.LabelDel1.Text = "DEL"
        Me.LabelDel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(312, 56)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(10, 9)
        Me.PictureBox1.TabIndex = 44
        Me.PictureBox1.TabStop = False
        '
        'PanelScene32
        '
        Me.PanelScene32.BackgroundImage = CType(resources.GetObject("PanelScene32.BackgroundImage"), System.Drawing.Image)
        Me.PanelScene32.Controls.Add(Me.CheckBoxDeleteScene32)
        Me.PanelScene32.Controls.Add(Me.RadioButtonPowerOnScene32)
        Me.PanelScene32.Controls.Add(Me.TextBoxSceneName32)
        Me.PanelScene32.Controls.Add(Me.LabelScene32)
        Me.PanelScene32.Location = New System.Drawing.Point(384, 555)
        Me.PanelScene32.Name = "PanelScene32"
        Me.PanelScene32.Size = New System.Drawing.Size(318, 25)
        Me.PanelScene32.TabIndex = 62
        '
        'CheckBoxDeleteScene32
        '
        Me.CheckBoxDeleteScene32.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxDeleteScene32.Location = New System.Drawing.Point(280, 6)
        Me.CheckBoxDeleteScene32.Name = "CheckBoxDeleteScene32"
        Me.CheckBoxDeleteScene32.Size = New System.Drawing.Size(14, 14)
        Me.CheckBoxDeleteScene32.TabIndex = 4
        Me.CheckBoxDeleteScene32.UseVisualStyleBackColor = False
        '
        'RadioButtonPowerOnScene32
        '
        Me.RadioButtonPowerOnScene32.BackColor = System.Drawing.Color.Transparent
        Me.RadioButtonPowerOnScene32.Location = New System.Drawing.Point(224, 6)
        Me.RadioButtonPowerOnScene32.Name = "RadioButtonPowerOnScene32"
        Me.RadioButtonPowerOnScene32.Size = New System.Drawing.Size(14, 14)
        Me.RadioButtonPowerOnScene32.TabIndex = 3
        Me.RadioButtonPowerOnScene32.UseVisualStyleBackColor = False
        '
        'TextBoxSceneName32
        '
        Me.TextBoxSceneName32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSceneName32.Location = New System.Drawing.Point(88, 2)
        Me.TextBoxSceneName32.MaxLength = 7
        Me.TextBoxSceneName32.Name = "TextBoxSceneName32"
        Me.TextBoxSceneName32.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxSceneName32.TabIndex = 2
        Me.TextBoxSceneName32.Text = "SCENE32"
        '
        'LabelScene32
        '
        Me.LabelScene32.BackColor = System.Drawing.Color.Transparent
        Me.LabelScene32.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelScene32.ForeColor = System.Drawing.Color.White
        Me.LabelScene32.Location = New System.Drawing.Point(26, 0)
        Me.LabelScene32.Name = "LabelScene32"
        Me.LabelScene32.Size = New System.Drawing.Size(50, 25)
        Me.LabelScene32.TabIndex = 1
        Me.LabelScene32.Text = "No.32"
        Me.LabelScene32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelScene31
        '
        Me.PanelScene31.BackgroundImage = CType(resources.GetObject("PanelScene31.BackgroundImage"), System.Drawing.Image)
        Me.PanelScene31.Controls.Add(Me.CheckBoxDeleteScene31)
        Me.PanelScene31.Controls.Add(Me.RadioButtonPowerOnScene31)
        Me.PanelScene31.Controls.Add(Me.TextBoxSceneName31)
        Me.PanelScene31.Controls.Add(Me.LabelScene31)
        Me.PanelScene31.Location = New System.Drawing.Point(384, 525)
        Me.PanelScene31.Name = "PanelScene31"
        Me.PanelScene31.Size = New System.Drawing.Size(318, 25)
        Me.PanelScene31.TabIndex = 61
        '
        'CheckBoxDeleteScene31
        '
        Me.CheckBoxDeleteScene31.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxDeleteScene31.Location = New System.Drawing.Point(280, 6)
        Me.CheckBoxDeleteScene31.Name = "CheckBoxDeleteScene31"
        Me.CheckBoxDeleteScene31.Size = New System.Drawing.Size(14, 14)
        Me.CheckBoxDeleteScene31.TabIndex = 4
        Me.CheckBoxDeleteScene31.UseVisualStyleBackColor = False
        '
        'RadioButtonPowerOnScene31
        '
        Me.RadioButtonPowerOnScene31.BackColor = System.Drawing.Color.Transparent
        Me.RadioButtonPowerOnScene31.Location = New System.Drawing.Point(224, 6)
        Me.RadioButtonPowerOnScene31.Name = "RadioButtonPowerOnScene31"
        Me.RadioButtonPowerOnScene31.Size = New System.Drawing.Size(14, 14)
        Me.RadioButtonPowerOnScene31.TabIndex = 3
        Me.RadioButtonPowerOnScene31.UseVisualStyleBackColor = False
        '
        'TextBoxSceneName31
        '
        Me.TextBoxSceneName31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSceneName31.Location = New System.Drawing.Point(88, 2)
        Me.TextBoxSceneName31.MaxLength = 7
        Me.TextBoxSceneName31.Name = "TextBoxSceneName31"
        Me.TextBoxSceneName31.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxSceneName31.TabIndex = 2
        Me.TextBoxSceneName31.Text = "SCENE31"
        '
        'LabelScene31
        '
        Me.LabelScene31.BackColor = System.Drawing.Color.Transparent
        Me.LabelScene31.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelScene31.ForeColor = System.Drawing.Color.White
        Me.LabelScene31.Location = New System.Drawing.Point(26, 0)
        Me.LabelScene31.Name = "LabelScene31"
        Me.LabelScene31.Size = New System.Drawing.Size(50, 25)
        Me.LabelScene31.TabIndex = 1
        Me.LabelScene31.Text = "No.31"
        Me.LabelScene31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelScene30
        '
        Me.PanelScene30.BackgroundImage = CType(resources.GetObject("PanelScene30.BackgroundImage"), System.Drawing.Image)
        Me.PanelScene30.Controls.Add(Me.CheckBoxDeleteScene30)
        Me.PanelScene30.Controls.Add(Me.RadioButtonPowerOnScene30)
        Me.PanelScene30.Controls.Add(Me.TextBoxSceneName30)
        Me.PanelScene30.Controls.Add(Me.LabelScene30)
        Me.PanelScene30.Location = New System.Drawing.Point(384, 495)
        Me.PanelScene30.Name = "PanelScene30"
        Me.PanelScene30.Size = New System.Drawing.Size(318, 25)
        Me.PanelScene30.TabIndex = 60
        '
        'CheckBoxDeleteScene30
        '
        Me.CheckBoxDeleteScene30.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxDeleteScene30.Location = New System.Drawing.Point(280, 6)
        Me.CheckBoxDeleteScene30.Name = "CheckBoxDeleteScene30"
        Me.CheckBoxDeleteScene30.Size = New System.Drawing.Size(14, 14)
        Me.CheckBoxDeleteScene30.TabIndex = 4
        Me.CheckBoxDeleteScene30.UseVisualStyleBackColor = False
        '
        'RadioButtonPowerOnScene30
        '
        Me.RadioButtonPowerOnScene30.BackColor = System.Drawing.Color.Transparent
        Me.RadioButtonPowerOnScene30.Location = New System.Drawing.Point(224, 6)
        Me.RadioButtonPowerOnScene30.Name = "RadioButtonPowerOnScene30"
        Me.RadioButtonPowerOnScene30.Size = New System.Drawing.Size(14, 14)
        Me.RadioButtonPowerOnScene30.TabIndex = 3
        Me.RadioButtonPowerOnScene30.UseVisualStyleBackColor = False
        '
        'TextBoxSceneName30
        '
        Me.TextBoxSceneName30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSceneName30.Location = New System.Drawing.Point(88, 2)
        Me.TextBoxSceneName30.MaxLength = 7
        Me.TextBoxSceneName30.Name = "TextBoxSceneName30"
        Me.TextBoxSceneName30.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxSceneName30.TabIndex = 2
        Me.TextBoxSceneName30.Text = "SCENE30"
        '
        'LabelScene30
        '
        Me.LabelScene30.BackColor = System.Drawing.Color.Transparent
        Me.LabelScene30.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelScene30.ForeColor = System.Drawing.Color.White
        Me.LabelScene30.Location = New System.Drawing.Point(26, 0)
        Me.LabelScene30.Name = "LabelScene30"
        Me.LabelScene30.Size = New System.Drawing.Size(50, 25)
        Me.LabelScene30.TabIndex = 1
        Me.LabelScene30.Text = "No.30"
        Me.LabelScene30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelScene29
        '
        Me.PanelScene29.BackgroundImage = CType(resources.GetObject("PanelScene29.BackgroundImage"), System.Drawing.Image)
        Me.PanelScene29.Controls.Add(Me.CheckBoxDeleteScene29)
        Me.PanelScene29.Controls.Add(Me.RadioButtonPowerOnScene29)
        Me.PanelScene29.Controls.Add(Me.TextBoxSceneName29)
        Me.PanelScene29.Controls.Add(Me.LabelScene29)
        Me.PanelScene29.Location = New System.Drawing.Point(384, 465)
        Me.PanelScene29.Name = "PanelScene29"
        Me.PanelScene29.Size = New System.Drawing.Size(318, 25)
        Me.PanelScene29.TabIndex = 59
        '
        'CheckBoxDeleteScene29
        '
        Me.CheckBoxDeleteScene29.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxDeleteScene29.Location = New System.Drawing.Point(280, 6)
        Me.CheckBoxDeleteScene29.Name = "CheckBoxDeleteScene29"
        Me.CheckBoxDeleteScene29.Size = New System.Drawing.Size(14, 14)
        Me.CheckBoxDeleteScene29.TabIndex = 4
        Me.CheckBoxDeleteScene29.UseVisualStyleBackColor = False
        '
        'RadioButtonPowerOnScene29
        '
        Me.RadioButtonPowerOnScene29.BackColor = System.Drawing.Color.Transparent
        Me.RadioButtonPowerOnScene29.Location = New System.Drawing.Point(224, 6)
        Me.RadioButtonPowerOnScene29.Name = "RadioButtonPowerOnScene29"
        Me.RadioButtonPowerOnScene29.Size = New System.Drawing.Size(14, 14)
        Me.RadioButtonPowerOnScene29.TabIndex = 3
        Me.RadioButtonPowerOnScene29.UseVisualStyleBackColor = False
        '
        'TextBoxSceneName29
        '
        Me.TextBoxSceneName29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSceneName29.Location = New System.Drawing.Point(88, 2)
        Me.TextBoxSceneName29.MaxLength = 7
        Me.TextBoxSceneName29.Name = "TextBoxSceneName29"
        Me.TextBoxSceneName29.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxSceneName29.TabIndex = 2
        Me.TextBoxSceneName29.Text = "SCENE29"
        '
        'LabelScene29
        '
        Me.LabelScene29.BackColor = System.Drawing.Color.Transparent
        Me.LabelScene29.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelScene29.ForeColor = System.Drawing.Color.White
        Me.LabelScene29.Location = New System.Drawing.Point(26, 0)
        Me.LabelScene29.Name = "LabelScene29"
        Me.LabelScene29.Size = New System.Drawing.Size(50, 25)
        Me.LabelScene29.TabIndex = 1
        Me.LabelScene29.Text = "No.29"
        Me.LabelScene29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelScene28
        '
        Me.PanelScene28.BackgroundImage = CType(resources.GetObject("PanelScene28.BackgroundImage"), System.Drawing.Image)
        Me.PanelScene28.Controls.Add(Me.CheckBoxDeleteScene28)
        Me.PanelScene28.Controls.Add(Me.RadioButtonPowerOnScene28)
        Me.PanelScene28.Controls.Add(Me.TextBoxSceneName28)
        Me.PanelScene28.Controls.Add(Me.LabelScene28)
        Me.PanelScene28.Location = New System.Drawing.Point(384, 435)
        Me.PanelScene28.Name = "PanelScene28"
        Me.PanelScene28.Size = New System.Drawing.Size(318, 25)
        Me.PanelScene28.TabIndex = 58
        '
        'CheckBoxDeleteScene28
        '
        Me.CheckBoxDeleteScene28.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxDeleteScene28.Location = New System.Drawing.Point(280, 6)
        Me.CheckBoxDeleteScene28.Name = "CheckBoxDeleteScene28"
        Me.CheckBoxDeleteScene28.Size = New System.Drawing.Size(14, 14)
        Me.CheckBoxDeleteScene28.TabIndex = 4
        Me.CheckBoxDeleteScene28.UseVisualStyleBackColor = False
        '
        'RadioButtonPowerOnScene28
        '
        Me.RadioButtonPowerOnScene28.BackColor = System.Drawing.Color.Transparent
        Me.RadioButtonPowerOnScene28.Location = New System.Drawing.Point(224, 6)
        Me.RadioButtonPowerOnScene28.Name = "RadioButtonPowerOnScene28"
        Me.RadioButtonPowerOnScene28.Size = New System.Drawing.Size(14, 14)
        Me.RadioButtonPowerOnScene28.TabIndex = 3
        Me.RadioButtonPowerOnScene28.UseVisualStyleBackColor = False
        '
        'TextBoxSceneName28
        '
        Me.TextBoxSceneName28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSceneName28.Location = New System.Drawing.Point(88, 2)
        Me.TextBoxSceneName28.MaxLength = 7
        Me.TextBoxSceneName28.Name = "TextBoxSceneName28"
        Me.TextBoxSceneName28.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxSceneName28.TabIndex = 2
        Me.TextBoxSceneName28.Text = "SCENE28"
        '
        'LabelScene28
        '
        Me.LabelScene28.BackColor = System.Drawing.Color.Transparent
        Me.LabelScene28.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelScene28.ForeColor = System.Drawing.Color.White
        Me.LabelScene28.Location = New System.Drawing.Point(26, 0)
        Me.LabelScene28.Name = "LabelScene28"
        Me.LabelScene28.Size = New System.Drawing.Size(50, 25)
        Me.LabelScene28.TabIndex = 1
        Me.LabelScene28.Text = "No.28"
        Me.LabelScene28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelScene27
        '
        Me.PanelScene27.BackgroundImage = CType(resources.GetObject("PanelScene27.BackgroundImage"), System.Drawing.Image)
        Me.PanelScene27.Controls.Add(Me.CheckBoxDeleteScene27)
        Me.PanelScene27.Controls.Add(Me.RadioButtonPowerOnScene27)
        Me.PanelScene27.Controls.Add(Me.TextBoxSceneName27)
        Me.PanelScene27.Controls.Add(Me.LabelScene27)
        Me.PanelScene27.Location = New System.Drawing.Point(384, 405)
        Me.PanelScene27.Name = "PanelScene27"
        Me.PanelScene27.Size = New System.Drawing.Size(318, 25)
        Me.PanelScene27.TabIndex = 57
        '
        'CheckBoxDeleteScene27
        '
        Me.CheckBoxDeleteScene27.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxDeleteScene27.Location = New System.Drawing.Point(280, 6)
        Me.CheckBoxDeleteScene27.Name = "CheckBoxDeleteScene27"
        Me.CheckBoxDeleteScene27.Size = New System.Drawing.Size(14, 14)
        Me.CheckBoxDeleteScene27.TabIndex = 4
        Me.CheckBoxDeleteScene27.UseVisualStyleBackColor = False
        '
        'RadioButtonPowerOnScene27
        '
        Me.RadioButtonPowerOnScene27.BackColor = System.Drawing.Color.Transparent
        Me.RadioButtonPowerOnScene27.Location = New System.Drawing.Point(224, 6)
        Me.RadioButtonPowerOnScene27.Name = "RadioButtonPowerOnScene27"
        Me.RadioButtonPowerOnScene27.Size = New System.Drawing.Size(14, 14)
        Me.RadioButtonPowerOnScene27.TabIndex = 3
        Me.RadioButtonPowerOnScene27.UseVisualStyleBackColor = False
        '
        'TextBoxSceneName27
        '
        Me.TextBoxSceneName27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSceneName27.Location = New System.Drawing.Point(88, 2)
        Me.TextBoxSceneName27.MaxLength = 7
        Me.TextBoxSceneName27.Name = "TextBoxSceneName27"
        Me.TextBoxSceneName27.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxSceneName27.TabIndex = 2
        Me.TextBoxSceneName27.Text = "SCENE27"
        '
        'LabelScene27
        '
        Me.LabelScene27.BackColor = System.Drawing.Color.Transparent
        Me.LabelScene27.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelScene27.ForeColor = System.Drawing.Color.White
        Me.LabelScene27.Location = New System.Drawing.Point(26, 0)
        Me.LabelScene27.Name = "LabelScene27"
        Me.LabelScene27.Size = New System.Drawing.Size(50, 25)
        Me.LabelScene27.TabIndex = 1
        Me.LabelScene27.Text = "No.27"
        Me.LabelScene27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelScene26
        '
        Me.PanelScene26.BackgroundImage = CType(resources.GetObject("PanelScene26.BackgroundImage"), System.Drawing.Image)
        Me.PanelScene26.Controls.Add(Me.CheckBoxDeleteScene26)
        Me.PanelScene26.Controls.Add(Me.RadioButtonPowerOnScene26)
        Me.PanelScene26.Controls.Add(Me.TextBoxSceneName26)
        Me.PanelScene26.Controls.Add(Me.LabelScene26)
        Me.PanelScene26.Location = New System.Drawing.Point(384, 375)
        Me.PanelScene26.Name = "PanelScene26"
        Me.PanelScene26.Size = New System.Drawing.Size(318, 25)
        Me.PanelScene26.TabIndex = 56
        '
        'CheckBoxDeleteScene26
        '
        Me.CheckBoxDeleteScene26.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxDeleteScene26.Location = New System.Drawing.Point(280, 6)
        Me.CheckBoxDeleteScene26.Name = "CheckBoxDeleteScene26"
        Me.CheckBoxDeleteScene26.Size = New System.Drawing.Size(14, 14)
        Me.CheckBoxDeleteScene26.TabIndex = 4
        Me.CheckBoxDeleteScene26.UseVisualStyleBackColor = False
        '
        'RadioButtonPowerOnScene26
        '
        Me.RadioButtonPowerOnScene26.BackColor = System.Drawing.Color.Transparent
        Me.RadioButtonPowerOnScene26.Location = New System.Drawing.Point(224, 6)
        Me.RadioButtonPowerOnScene26.Name = "RadioButtonPowerOnScene26"
        Me.RadioButtonPowerOnScene26.Size = New System.Drawing.Size(14, 14)
        Me.RadioButtonPowerOnScene26.TabIndex = 3
        Me.RadioButtonPowerOnScene26.UseVisualStyleBackColor = False
        '
        'TextBoxSceneName26
        '
        Me.TextBoxSceneName26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSceneName26.Location = New System.Drawing.Point(88, 2)
        Me.TextBoxSceneName26.MaxLength = 7
        Me.TextBoxSceneName26.Name = "TextBoxSceneName26"
        Me.TextBoxSceneName26.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxSceneName26.TabIndex = 2
        Me.TextBoxSceneName26.Text = "SCENE26"
        '
        'LabelScene26
        '
        Me.LabelScene26.BackColor = System.Drawing.Color.Transparent
        Me.LabelScene26.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelScene26.ForeColor = System.Drawing.Color.White
        Me.LabelScene26.Location = New System.Drawing.Point(26, 0)
        Me.LabelScene26.Name = "LabelScene26"
        Me.LabelScene26.Size = New System.Drawing.Size(50, 25)
        Me.LabelScene26.TabIndex = 1
        Me.LabelScene26.Text = "No.26"
        Me.LabelScene26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelScene25
        '
        Me.PanelScene25.BackgroundImage = CType(resources.GetObject("PanelScene25.BackgroundImage"), System.Drawing.Image)
        Me.PanelScene25.Controls.Add(Me.CheckBoxDeleteScene25)
        Me.PanelScene25.Controls.Add(Me.RadioButtonPowerOnScene25)
        Me.PanelScene25.Controls.Add(Me.TextBoxSceneName25)
        Me.PanelScene25.Controls.Add(Me.LabelScene25)
        Me.PanelScene25.Location = New System.Drawing.Point(384, 345)
        Me.PanelScene25.Name = "PanelScene25"
        Me.PanelScene25.Size = New System.Drawing.Size(318, 25)
        Me.PanelScene25.TabIndex = 55
        '
        'CheckBoxDeleteScene25
        '
        Me.CheckBoxDeleteScene25.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxDeleteScene25.Location = New System.Drawing.Point(280, 6)
        Me.CheckBoxDeleteScene25.Name = "CheckBoxDeleteScene25"
        Me.CheckBoxDeleteScene25.Size = New System.Drawing.Size(14, 14)
        Me.CheckBoxDeleteScene25.TabIndex = 4
        Me.CheckBoxDeleteScene25.UseVisualStyleBackColor = False
        '
        'RadioButtonPowerOnScene25
        '
        Me.RadioButtonPowerOnScene25.BackColor = System.Drawing.Color.Transparent
        Me.RadioButtonPowerOnScene25.Location = New System.Drawing.Point(224, 6)
        Me.RadioButtonPowerOnScene25.Name = "RadioButtonPowerOnScene25"
        Me.RadioButtonPowerOnScene25.Size = New System.Drawing.Size(14, 14)
        Me.RadioButtonPowerOnScene25.TabIndex = 3
        Me.RadioButtonPowerOnScene25.UseVisualStyleBackColor = False
        '
        'TextBoxSceneName25
        '
        Me.TextBoxSceneName25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSceneName25.Location = New System.Drawing.Point(88, 2)
        Me.TextBoxSceneName25.MaxLength = 7
        Me.TextBoxSceneName25.Name = "TextBoxSceneName25"
        Me.TextBoxSceneName25.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxSceneName25.TabIndex = 2
        Me.TextBoxSceneName25.Text = "SCENE25"
        '
        'LabelScene25
        '
        Me.LabelScene25.BackColor = System.Drawing.Color.Transparent
        Me.LabelScene25.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelScene25.ForeColor = System.Drawing.Color.White
        Me.LabelScene25.Location = New System.Drawing.Point(26, 0)
        Me.LabelScene25.Name = "LabelScene25"
        Me.LabelScene25.Size = New System.Drawing.Size(50, 25)
        Me.LabelScene25.TabIndex = 1
        Me.LabelScene25.Text = "No.25"
        Me.LabelScene25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelScene24
        '
        Me.PanelScene24.BackgroundImage = CType(resources.GetObject("PanelScene24.BackgroundImage"), System.Drawing.Image)
        Me.PanelScene24.Controls.Add(Me.CheckBoxDeleteScene24)
        Me.PanelScene24.Controls.Add(Me.RadioButtonPowerOnScene24)
        Me.PanelScene24.Controls.Add(Me.TextBoxSceneName24)
        Me.PanelScene24.Controls.Add(Me.LabelScene24)
        Me.PanelScene24.Location = New System.Drawing.Point(384, 315)
        Me.PanelScene24.Name = "PanelScene24"
        Me.PanelScene24.Size = New System.Drawing.Size(318, 25)
        Me.PanelScene24.TabIndex = 54
        '
        'CheckBoxDeleteScene24
        '
        Me.CheckBoxDeleteScene24.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxDeleteScene24.Location = New System.Drawing.Point(280, 6)
        Me.CheckBoxDeleteScene24.Name = "CheckBoxDeleteScene24"
        Me.CheckBoxDeleteScene24.Size = New System.Drawing.Size(14, 14)
        Me.CheckBoxDeleteScene24.TabIndex = 4
        Me.CheckBoxDeleteScene24.UseVisualStyleBackColor = False
        '
        'RadioButtonPowerOnScene24
        '
        Me.RadioButtonPowerOnScene24.BackColor = System.Drawing.Color.Transparent
        Me.RadioButtonPowerOnScene24.Location = New System.Drawing.Point(224, 6)
        Me.RadioButtonPowerOnScene24.Name = "RadioButtonPowerOnScene24"
        Me.RadioButtonPowerOnScene24.Size = New System.Drawing.Size(14, 14)
        Me.RadioButtonPowerOnScene24.TabIndex = 3
        Me.RadioButtonPowerOnScene24.UseVisualStyleBackColor = False
        '
        'TextBoxSceneName24
        '
        Me.TextBoxSceneName24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSceneName24.Location = New System.Drawing.Point(88, 2)
        Me.TextBoxSceneName24.MaxLength = 7
        Me.TextBoxSceneName24.Name = "TextBoxSceneName24"
        Me.TextBoxSceneName24.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxSceneName24.TabIndex = 2
        Me.TextBoxSceneName24.Text = "SCENE24"
        '
        'LabelScene24
        '
        Me.LabelScene24.BackColor = System.Drawing.Color.Transparent
        Me.LabelScene24.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelScene24.ForeColor = System.Drawing.Color.White
        Me.LabelScene24.Location = New System.Drawing.Point(26, 0)
        Me.LabelScene24.Name = "LabelScene24"
        Me.LabelScene24.Size = New System.Drawing.Size(50, 25)
        Me.LabelScene24.TabIndex = 1
        Me.LabelScene24.Text = "No.24"
        Me.LabelScene24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelScene23
        '
        Me.PanelScene23.BackgroundImage = CType(resources.GetObject("PanelScene23.BackgroundImage"), System.Drawing.Image)
        Me.PanelScene23.Controls.Add(Me.CheckBoxDeleteScene23)
        Me.PanelScene23.Controls.Add(Me.RadioButtonPowerOnScene23)
        Me.PanelScene23.Controls.Add(Me.TextBoxSceneName23)
        Me.PanelScene23.Controls.Add(Me.LabelScene23)
        Me.PanelScene23.Location = New System.Drawing.Point(384, 285)
        Me.PanelScene23.Name = "PanelScene23"
        Me.PanelScene23.Size = New System.Drawing.Size(318, 25)
        Me.PanelScene23.TabIndex = 53
        '
        'CheckBoxDeleteScene23
        '
        Me.CheckBoxDeleteScene23.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxDeleteScene23.Location = New System.Drawing.Point(280, 6)
        Me.CheckBoxDeleteScene23.Name = "CheckBoxDeleteScene23"
        Me.CheckBoxDeleteScene23.Size = New System.Drawing.Size(14, 14)
        Me.CheckBoxDeleteScene23.TabIndex = 4
        Me.CheckBoxDeleteScene23.UseVisualStyleBackColor = False
        '
        'RadioButtonPowerOnScene23
        '
        Me.RadioButtonPowerOnScene23.BackColor = System.Drawing.Color.Transparent
        Me.RadioButtonPowerOnScene23.Location = New System.Drawing.Point(224, 6)
        Me.RadioButtonPowerOnScene23.Name = "RadioButtonPowerOnScene23"
        Me.RadioButtonPowerOnScene23.Size = New System.Drawing.Size(14, 14)
        Me.RadioButtonPowerOnScene23.TabIndex = 3
        Me.RadioButtonPowerOnScene23.UseVisualStyleBackColor = False
        '
        'TextBoxSceneName23
        '
        Me.TextBoxSceneName23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSceneName23.Location = New System.Drawing.Point(88, 2)
        Me.TextBoxSceneName23.MaxLength = 7
        Me.TextBoxSceneName23.Name = "TextBoxSceneName23"
        Me.TextBoxSceneName23.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxSceneName23.TabIndex = 2
        Me.TextBoxSceneName23.Text = "SCENE23"
        '
        'LabelScene23
        '
        Me.LabelScene23.BackColor = System.Drawing.Color.Transparent
        Me.LabelScene23.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelScene23.ForeColor = System.Drawing.Color.White
        Me.LabelScene23.Location = New System.Drawing.Point(26, 0)
        Me.LabelScene23.Name = "LabelScene23"
        Me.LabelScene23.Size = New System.Drawing.Size(50, 25)
        Me.LabelScene23.TabIndex = 1
        Me.LabelScene23.Text = "No.23"
        Me.LabelScene23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelScene22
        '
        Me.PanelScene22.BackgroundImage = CType(resources.GetObject("PanelScene22.BackgroundImage"), System.Drawing.Image)
        Me.PanelScene22.Controls.Add(Me.CheckBoxDeleteScene22)
        Me.PanelScene22.Controls.Add(Me.RadioButtonPowerOnScene22)
        Me.PanelScene22.Controls.Add(Me.TextBoxSceneName22)
        Me.PanelScene22.Controls.Add(Me.LabelScene22)
        Me.PanelScene22.Location = New System.Drawing.Point(384, 255)
        Me.PanelScene22.Name = "PanelScene22"
        Me.PanelScene22.Size = New System.Drawing.Size(318, 25)
        Me.PanelScene22.TabIndex = 52
        '
        'CheckBoxDeleteScene22
        '
        Me.CheckBoxDeleteScene22.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxDeleteScene22.Location = New System.Drawing.Point(280, 6)
        Me.CheckBoxDeleteScene22.Name = "CheckBoxDeleteScene22"
        Me.CheckBoxDeleteScene22.Size = New System.Drawing.Size(14, 14)
        Me.CheckBoxDeleteScene22.TabIndex = 4
        Me.CheckBoxDeleteScene22.UseVisualStyleBackColor = False
        '
        'RadioButtonPowerOnScene22
        '
        Me.RadioButtonPowerOnScene22.BackColor = System.Drawing.Color.Transparent
        Me.RadioButtonPowerOnScene22.Location = New System.Drawing.Point(224, 6)
        Me.RadioButtonPowerOnScene22.Name = "RadioButtonPowerOnScene22"
        Me.RadioButtonPowerOnScene22.Size = New System.Drawing.Size(14, 14)
        Me.RadioButtonPowerOnScene22.TabIndex = 3
        Me.RadioButtonPowerOnScene22.UseVisualStyleBackColor = False
        '
        'TextBoxSceneName22
        '
        Me.TextBoxSceneName22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSceneName22.Location = New System.Drawing.Point(88, 2)
        Me.TextBoxSceneName22.MaxLength = 7
        Me.TextBoxSceneName22.Name = "TextBoxSceneName22"
        Me.TextBoxSceneName22.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxSceneName22.TabIndex = 2
        Me.TextBoxSceneName22.Text = "SCENE22"
        '
        'LabelScene22
        '
        Me.LabelScene22.BackColor = System.Drawing.Color.Transparent
        Me.LabelScene22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelScene22.ForeColor = System.Drawing.Color.White
        Me.LabelScene22.Location = New System.Drawing.Point(26, 0)
        Me.LabelScene22.Name = "LabelScene22"
        Me.LabelScene22.Size = New System.Drawing.Size(50, 25)
        Me.LabelScene22.TabIndex = 1
        Me.LabelScene22.Text = "No.22"
        Me.LabelScene22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelScene21
        '
        Me.PanelScene21.BackgroundImage = CType(resources.GetObject("PanelScene21.BackgroundImage"), System.Drawing.Image)
        Me.PanelScene21.Controls.Add(Me.CheckBoxDeleteScene21)
        Me.PanelScene21.Controls.Add(Me.RadioButtonPowerOnScene21)
        Me.PanelScene21.Controls.Add(Me.TextBoxSceneName21)
        Me.PanelScene21.Controls.Add(Me.LabelScene21)
        Me.PanelScene21.Location = New System.Drawing.Point(384, 225)
        Me.PanelScene21.Name = "PanelScene21"
        Me.PanelScene21.Size = New System.Drawing.Size(318, 25)
        Me.PanelScene21.TabIndex = 51
        '
        'CheckBoxDeleteScene21
        '
        Me.CheckBoxDeleteScene21.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxDeleteScene21.Location = New System.Drawing.Point(280, 6)
        Me.CheckBoxDeleteScene21.Name = "CheckBoxDeleteScene21"
        Me.CheckBoxDeleteScene21.Size = New System.Drawing.Size(14, 14)
        Me.CheckBoxDeleteScene21.TabIndex = 4
        Me.CheckBoxDeleteScene21.UseVisualStyleBackColor = False
        '
        'RadioButtonPowerOnScene21
        '
        Me.RadioButtonPowerOnScene21.BackColor = System.Drawing.Color.Transparent
        Me.RadioButtonPowerOnScene21.Location = New System.Drawing.Point(224, 6)
        Me.RadioButtonPowerOnScene21.Name = "RadioButtonPowerOnScene21"
        Me.RadioButtonPowerOnScene21.Size = New System.Drawing.Size(14, 14)
        Me.RadioButtonPowerOnScene21.TabIndex = 3
        Me.RadioButtonPowerOnScene21.UseVisualStyleBackColor = False
        '
        'TextBoxSceneName21
        '
        Me.TextBoxSceneName21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSceneName21.Location = New System.Drawing.Point(88, 2)
        Me.TextBoxSceneName21.MaxLength = 7
        Me.TextBoxSceneName21.Name = "TextBoxSceneName21"
        Me.TextBoxSceneName21.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxSceneName21.TabIndex = 2
        Me.TextBoxSceneName21.Text = "SCENE21"
        '
        'LabelScene21
        '
        Me.LabelScene21.BackColor = System.Drawing.Color.Transparent
        Me.LabelScene21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelScene21.ForeColor = System.Drawing.Color.White
        Me.LabelScene21.Location = New System.Drawing.Point(26, 0)
        Me.LabelScene21.Name = "LabelScene21"
        Me.LabelScene21.Size = New System.Drawing.Size(50, 25)
        Me.LabelScene21.TabIndex = 1
        Me.LabelScene21.Text = "No.21"
        Me.LabelScene21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelScene20
        '
        Me.PanelScene20.BackgroundImage = CType(resources.GetObject("PanelScene20.BackgroundImage"), System.Drawing.Image)
        Me.PanelScene20.Controls.Add(Me.CheckBoxDeleteScene20)
        Me.PanelScene20.Controls.Add(Me.RadioButtonPowerOnScene20)
        Me.PanelScene20.Controls.Add(Me.TextBoxSceneName20)
        Me.PanelScene20.Controls.Add(Me.LabelScene20)
        Me.PanelScene20.Location = New System.Drawing.Point(384, 195)
        Me.PanelScene20.Name = "PanelScene20"
        Me.PanelScene20.Size = New System.Drawing.Size(318, 25)
        Me.PanelScene20.TabIndex = 50
        '
        'CheckBoxDeleteScene20
        '
        Me.CheckBoxDeleteScene20.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxDeleteScene20.Location = New System.Drawing.Point(280, 6)
        Me.CheckBoxDeleteScene20.Name = "CheckBoxDeleteScene20"
        Me.CheckBoxDeleteScene20.Size = New System.Drawing.Size(14, 14)
        Me.CheckBoxDeleteScene20.TabIndex = 4
        Me.CheckBoxDeleteScene20.UseVisualStyleBackColor = False
        '
        'RadioButtonPowerOnScene20
        '
        Me.RadioButtonPowerOnScene20.BackColor = System.Drawing.Color.Transparent
        Me.RadioButtonPowerOnScene20.Location = New System.Drawing.Point(224, 6)
        Me.RadioButtonPowerOnScene20.Name = "RadioButtonPowerOnScene20"
        Me.RadioButtonPowerOnScene20.Size = New System.Drawing.Size(14, 14)
        Me.RadioButtonPowerOnScene20.TabIndex = 3
        Me.RadioButtonPowerOnScene20.UseVisualStyleBackColor = False
        '
        'TextBoxSceneName20
        '
        Me.TextBoxSceneName20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSceneName20.Location = New System.Drawing.Point(88, 2)
        Me.TextBoxSceneName20.MaxLength = 7
        Me.TextBoxSceneName20.Name = "TextBoxSceneName20"
        Me.TextBoxSceneName20.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxSceneName20.TabIndex = 2
        Me.TextBoxSceneName20.Text = "SCENE20"
        '
        'LabelScene20
        '
        Me.LabelScene20.BackColor = System.Drawing.Color.Transparent
        Me.LabelScene20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelScene20.ForeColor = System.Drawing.Color.White
        Me.LabelScene20.Location = New System.Drawing.Point(26, 0)
        Me.LabelScene20.Name = "LabelScene20"
        Me.LabelScene20.Size = New System.Drawing.Size(50, 25)
        Me.LabelScene20.TabIndex = 1
        Me.LabelScene20.Text = "No.20"
        Me.LabelScene20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelScene19
        '
        Me.PanelScene19.BackgroundImage = CType(resources.GetObject("PanelScene19.BackgroundImage"), System.Drawing.Image)
        Me.PanelScene19.Controls.Add(Me.CheckBoxDeleteScene19)
        Me.PanelScene19.Controls.Add(Me.RadioButtonPowerOnScene19)
        Me.PanelScene19.Controls.Add(Me.TextBoxSceneName19)
        Me.PanelScene19.Controls.Add(Me.LabelScene19)
        Me.PanelScene19.Location = New System.Drawing.Point(384, 165)
        Me.PanelScene19.Name = "PanelScene19"
        Me.PanelScene19.Size = New System.Drawing.Size(318, 25)
        Me.PanelScene19.TabIndex = 49
        '
        'CheckBoxDeleteScene19
        '
        Me.CheckBoxDeleteScene19.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxDeleteScene19.Location = New System.Drawing.Point(280, 6)
        Me.CheckBoxDeleteScene19.Name = "CheckBoxDeleteScene19"
        Me.CheckBoxDeleteScene19.Size = New System.Drawing.Size(14, 14)
        Me.CheckBoxDeleteScene19.TabIndex = 4
        Me.CheckBoxDeleteScene19.UseVisualStyleBackColor = False
        '
        'RadioButtonPowerOnScene19
        '
        Me.RadioButtonPowerOnScene19.BackColor = System.Drawing.Color.Transparent
        Me.RadioButtonPowerOnScene19.Location = New System.Drawing.Point(224, 6)
        Me.RadioButtonPowerOnScene19.Name = "RadioButtonPowerOnScene19"
        Me.RadioButtonPowerOnScene19.Size = New System.Drawing.Size(14, 14)
        Me.RadioButtonPowerOnScene19.TabIndex = 3
        Me.RadioButtonPowerOnScene19.UseVisualStyleBackColor = False
        '
        'TextBoxSceneName19
        '
        Me.TextBoxSceneName19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSceneName19.Location = New System.Drawing.Point(88, 2)
        Me.TextBoxSceneName19.MaxLength = 7
        Me.TextBoxSceneName19.Name = "TextBoxSceneName19"
        Me.TextBoxSceneName19.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxSceneName19.TabIndex = 2
        Me.TextBoxSceneName19.Text = "SCENE19"
        '
        'LabelScene19
        '
        Me.LabelScene19.BackColor = System.Drawing.Color.Transparent
        Me.LabelScene19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelScene19.ForeColor = System.Drawing.Color.White
        Me.LabelScene19.Location = New System.Drawing.Point(26, 0)
        Me.LabelScene19.Name = "LabelScene19"
        Me.LabelScene19.Size = New System.Drawing.Size(50, 25)
        Me.LabelScene19.TabIndex = 1
        Me.LabelScene19.Text = "No.19"
        Me.LabelScene19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelScene18
        '
        Me.PanelScene18.BackgroundImage = CType(resources.GetObject("PanelScene18.BackgroundImage"), System.Drawing.Image)
        Me.PanelScene18.Controls.Add(Me.CheckBoxDeleteScene18)
        Me.PanelScene18.Controls.Add(Me.RadioButtonPowerOnScene18)
        Me.PanelScene18.Controls.Add(Me.TextBoxSceneName18)
        Me.PanelScene18.Controls.Add(Me.LabelScene18)
        Me.PanelScene18.Location = New System.Drawing.Point(384, 135)
        Me.PanelScene18.Name = "PanelScene18"
        Me.PanelScene18.Size = New System.Drawing.Size(318, 25)
        Me.PanelScene18.TabIndex = 48
        '
        'CheckBoxDeleteScene18
        '
        Me.CheckBoxDeleteScene18.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxDeleteScene18.Location = New System.Drawing.Point(280, 6)
        Me.CheckBoxDeleteScene18.Name = "CheckBoxDeleteScene18"
        Me.CheckBoxDeleteScene18.Size = New System.Drawing.Size(14, 14)
        Me.CheckBoxDeleteScene18.TabIndex = 4
        Me.CheckBoxDeleteScene18.UseVisualStyleBackColor = False
        '
        'RadioButtonPowerOnScene18
        '
        Me.RadioButtonPowerOnScene18.BackColor = System.Drawing.Color.Transparent
        Me.RadioButtonPowerOnScene18.Location = New System.Drawing.Point(224, 6)
        Me.RadioButtonPowerOnScene18.Name = "RadioButtonPowerOnScene18"
        Me.RadioButtonPowerOnScene18.Size = New System.Drawing.Size(14, 14)
        Me.RadioButtonPowerOnScene18.TabIndex = 3
        Me.RadioButtonPowerOnScene18.UseVisualStyleBackColor = False
        '
        'TextBoxSceneName18
        '
        Me.TextBoxSceneName18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSceneName18.Location = New System.Drawing.Point(88, 2)
        Me.TextBoxSceneName18.MaxLength = 7
        Me.TextBoxSceneName18.Name = "TextBoxSceneName18"
        Me.TextBoxSceneName18.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxSceneName18.TabIndex = 2
        Me.TextBoxSceneName18.Text = "SCENE18"
        '
        'LabelScene18
        '
        Me.LabelScene18.BackColor = System.Drawing.Color.Transparent
        Me.LabelScene18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelScene18.ForeColor = System.Drawing.Color.White
        Me.LabelScene18.Location = New System.Drawing.Point(26, 0)
        Me.LabelScene18.Name = "LabelScene18"
        Me.LabelScene18.Size = New System.Drawing.Size(50, 25)
        Me.LabelScene18.TabIndex = 1
        Me.LabelScene18.Text = "No.18"
        Me.LabelScene18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelScene17
        '
        Me.PanelScene17.BackgroundImage = CType(resources.GetObject("PanelScene17.BackgroundImage"), System.Drawing.Image)
        Me.PanelScene17.Controls.Add(Me.CheckBoxDeleteScene17)
        Me.PanelScene17.Controls.Add(Me.RadioButtonPowerOnScene17)
        Me.PanelScene17.Controls.Add(Me.TextBoxSceneName17)
        Me.PanelScene17.Controls.Add(Me.LabelScene17)
        Me.PanelScene17.Location = New System.Drawing.Point(384, 105)
        Me.PanelScene17.Name = "PanelScene17"
        Me.PanelScene17.Size = New System.Drawing.Size(318, 25)
        Me.PanelScene17.TabIndex = 47
        '
        'CheckBoxDeleteScene17
        '
        Me.CheckBoxDeleteScene17.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxDeleteScene17.Location = New System.Drawing.Point(280, 6)
        Me.CheckBoxDeleteScene17.Name = "CheckBoxDeleteScene17"
        Me.CheckBoxDeleteScene17.Size = New System.Drawing.Size(14, 14)
        Me.CheckBoxDeleteScene17.TabIndex = 4
        Me.CheckBoxDeleteScene17.UseVisualStyleBackColor = False
        '
        'RadioButtonPowerOnScene17
        '
        Me.RadioButtonPowerOnScene17.BackColor = System.Drawing.Color.Transparent
        Me.RadioButtonPowerOnScene17.Location = New System.Drawing.Point(224, 6)
        Me.RadioButtonPowerOnScene17.Name = "RadioButtonPowerOnScene17"
        Me.RadioButtonPowerOnScene17.Size = New System.Drawing.Size(14, 14)
        Me.RadioButtonPowerOnScene17.TabIndex = 3
        Me.RadioButtonPowerOnScene17.UseVisualStyleBackColor = False
        '
        'TextBoxSceneName17
        '
        Me.TextBoxSceneName17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSceneName17.Location = New System.Drawing.Point(88, 2)
        Me.TextBoxSceneName17.MaxLength = 7
        Me.TextBoxSceneName17.Name = "TextBoxSceneName17"
        Me.TextBoxSceneName17.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxSceneName17.TabIndex = 2
        Me.TextBoxSceneName17.Text = "SCENE17"
        '
        'LabelScene17
        '
        Me.LabelScene17.BackColor = System.Drawing.Color.Transparent
        Me.LabelScene17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelScene17.ForeColor = System.Drawing.Color.White
        Me.LabelScene17.Location = New System.Drawing.Point(26, 0)
        Me.LabelScene17.Name = "LabelScene17"
        Me.LabelScene17.Size = New System.Drawing.Size(50, 25)
        Me.LabelScene17.TabIndex = 1
        Me.LabelScene17.Text = "No.17"
        Me.LabelScene17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelDel2
        '
        Me.LabelDel2.BackColor = System.Drawing.Color.Transparent
        Me.LabelDel2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDel2.ForeColor = System.Drawing.Color.White
        Me.LabelDel2.Location = New System.Drawing.Point(648, 64)
        Me.LabelDel2.Name = "LabelDel2"
        Me.LabelDel2.Size = New System.Drawing.Size(40, 16)
        Me.LabelDel2.TabIndex = 66
        Me.LabelDel2.Text = "DEL"
        Me.LabelDel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.BackgroundImage = CType(resources.GetObject("PictureBox2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(664, 88)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(10, 9)
        Me.PictureBox2.TabIndex = 65
        Me.PictureBox2.TabStop = False
        '
        'LabelPowerOn2
        '
        Me.LabelPowerOn2.BackColor = System.Drawing.Color.Transparent
        Me.LabelPowerOn2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPowerOn2.ForeColor = System.Drawing.Color.White
        Me.LabelPowerOn2.Location = New System.Drawing.Point(584, 48)
        Me.LabelPowerOn2.Name = "LabelPowerOn2"
        Me.LabelPowerOn2.Size = New System.Drawing.Size(60, 32)
        Me.LabelPowerOn2.TabIndex = 64
        Me.LabelPowerOn2.Text = "POWER ON"
        Me.LabelPowerOn2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.BackgroundImage = CType(resources.GetObject("PictureBox3.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(608, 88)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(10, 9)
        Me.PictureBox3.TabIndex = 63
        Me.PictureBox3.TabStop = False
        '
        'ButtonDelete
        '
        Me.ButtonDelete.BackColor = System.Drawing.Color.Transparent
        Me.ButtonDelete.BackgroundImage = CType(resources.GetObject("ButtonDelete.BackgroundImage"), System.Drawing.Image)
        Me.ButtonDelete.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonDelete.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonDelete.ForeColor = System.Drawing.Color.DarkOrange
        Me.ButtonDelete.Location = New System.Drawing.Point(728, 512)
        Me.ButtonDelete.Name = "ButtonDelete"
        Me.ButtonDelete.Size = New System.Drawing.Size(96, 21)
        Me.ButtonDelete.TabIndex = 68
        Me.ButtonDelete.Text = "DELETE"
        Me.ButtonDelete.UseVisualStyleBackColor = False
        '
        'ButtonClose
        '
        Me.ButtonClose.BackColor = System.Drawing.Color.Transparent
        Me.ButtonClose.BackgroundImage = CType(resources.GetObject("ButtonClose.BackgroundImage"), System.Drawing.Image)
        Me.ButtonClose.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonClose.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonClose.ForeColor = System.Drawing.Color.White
        Me.ButtonClose.Location = New System.Drawing.Point(744, 560)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(77, 20)
        Me.ButtonClose.TabIndex = 69
        Me.ButtonClose.Text = "CLOSE"
        Me.ButtonClose.UseVisualStyleBackColor = False
        '
        'ButtonLoad
        '
        Me.ButtonLoad.BackColor = System.Drawing.Color.Transparent
        Me.ButtonLoad.BackgroundImage = CType(resources.GetObject("ButtonLoad.BackgroundImage"), System.Drawing.Image)
        Me.ButtonLoad.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonLoad.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonLoad.ForeColor = System.Drawing.Color.White
        Me.ButtonLoad.Location = New System.Drawing.Point(728, 416)
        Me.ButtonLoad.Name = "ButtonLoad"
        Me.ButtonLoad.Size = New System.Drawing.Size(96, 21)
        Me.ButtonLoad.TabIndex = 70
        Me.ButtonLoad.Text = "LOAD"
        Me.ButtonLoad.UseVisualStyleBackColor = False
        '
        'ButtonSave
        '
        Me.ButtonSave.BackColor = System.Drawing.Color.Transparent
        Me.ButtonSave.BackgroundImage = CType(resources.GetObject("ButtonSave.BackgroundImage"), System.Drawing.Image)
        Me.ButtonSave.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonSave.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSave.ForeColor = System.Drawing.Color.White
        Me.ButtonSave.Location = New System.Drawing.Point(728, 449)
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.Size = New System.Drawing.Size(96, 21)
        Me.ButtonSave.TabIndex = 71
        Me.ButtonSave.Text = "SAVE"
        Me.ButtonSave.UseVisualStyleBackColor = False
        '
        'LabelSceneExplanation
        '
        Me.LabelSceneExplanation.BackColor = System.Drawing.Color.Transparent
        Me.LabelSceneExplanation.ForeColor = System.Drawing.Color.White
        Me.LabelSceneExplanation.Location = New System.Drawing.Point(728, 360)
        Me.LabelSceneExplanation.Name = "LabelSceneExplanation"
        Me.LabelSceneExplanation.Size = New System.Drawing.Size(96, 40)
        Me.LabelSceneExplanation.TabIndex = 72
        Me.LabelSceneExplanation.Text = "Press scene memory bank # to select."
        '
        'FormSaveLoad
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.AutoScroll = True
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(850, 630)
        Me.Controls.Add(Me.LabelSceneExplanation)
        Me.Controls.Add(Me.ButtonSave)
        Me.Controls.Add(Me.ButtonLoad)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.ButtonDelete)
        Me.Controls.Add(Me.LabelDel2)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.LabelPowerOn2)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PanelScene32)
        Me.Controls.Add(Me.PanelScene31)
        Me.Controls.Add(Me.PanelScene30)
        Me.Controls.Add(Me.PanelScene29)
        Me.Controls.Add(Me.PanelScene28)
        Me.Controls.Add(Me.PanelScene27)
        Me.Controls.Add(Me.PanelScene26)
        Me.Controls.Add(Me.PanelScene25)
        Me.Controls.Add(Me.PanelScene24)
        Me.Controls.Add(Me.PanelScene23)
        Me.Controls.Add(Me.PanelScene22)
        Me.Controls.Add(Me.PanelScene21)
        Me.Controls.Add(Me.PanelScene20)
        Me.Controls.Add(Me.PanelScene19)
        Me.Controls.Add(Me.PanelScene18)
        Me.Controls.Add(Me.PanelScene17)
        Me.Controls.Add(Me.LabelDel1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.LabelPowerOn1)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.PanelScene16)
        Me.Controls.Add(Me.PanelScene15)
        Me.Controls.Add(Me.PanelScene14)
        Me.Controls.Add(Me.PanelScene13)
        Me.Controls.Add(Me.PanelScene12)
        Me.Controls.Add(Me.PanelScene11)
        Me.Controls.Add(Me.PanelScene10)
        Me.Controls.Add(Me.PanelScene9)
        Me.Controls.Add(Me.PanelScene8)
        Me.Controls.Add(Me.PanelScene7)
        Me.Controls.Add(Me.PanelScene6)
        Me.Controls.Add(Me.PanelScene5)
        Me.Controls.Add(Me.PanelScene4)
        Me.Controls.Add(Me.PanelScene3)
        Me.Controls.Add(Me.PanelScene2)
        Me.Controls.Add(Me.PanelScene1)
        Me.Controls.Add(Me.PanelLast)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormSaveLoad"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "SAVE/LOAD"
        Me.PanelLast.ResumeLayout(False)
        Me.PanelScene1.ResumeLayout(False)
        Me.PanelScene1.PerformLayout()
        Me.PanelScene2.ResumeLayout(False)
        Me.PanelScene2.PerformLayout()
        Me.PanelScene4.ResumeLayout(False)
        Me.PanelScene4.PerformLayout()
        Me.PanelScene3.ResumeLayout(False)
        Me.PanelScene3.PerformLayout()
        Me.PanelScene6.ResumeLayout(False)
        Me.PanelScene6.PerformLayout()
        Me.PanelScene5.ResumeLayout(False)
        Me.PanelScene5.PerformLayout()
        Me.PanelScene8.ResumeLayout(False)
        Me.PanelScene8.PerformLayout()
        Me.PanelScene7.ResumeLayout(False)
        Me.PanelScene7.PerformLayout()
        Me.PanelScene16.ResumeLayout(False)
        Me.PanelScene16.PerformLayout()
        Me.PanelScene15.ResumeLayout(False)
        Me.PanelScene15.PerformLayout()
        Me.PanelScene14.ResumeLayout(False)
        Me.PanelScene14.PerformLayout()
        Me.PanelScene13.ResumeLayout(False)
        Me.PanelScene13.PerformLayout()
        Me.PanelScene12.ResumeLayout(False)
        Me.PanelScene12.PerformLayout()
        Me.PanelScene11.ResumeLayout(False)
        Me.PanelScene11.PerformLayout()
        Me.PanelScene10.ResumeLayout(False)
        Me.PanelScene10.PerformLayout()
        Me.PanelScene9.ResumeLayout(False)
        Me.PanelScene9.PerformLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelScene32.ResumeLayout(False)
        Me.PanelScene32.PerformLayout()
        Me.PanelScene31.ResumeLayout(False)
        Me.PanelScene31.PerformLayout()
        Me.PanelScene30.ResumeLayout(False)
        Me.PanelScene30.PerformLayout()
        Me.PanelScene29.ResumeLayout(False)
        Me.PanelScene29.PerformLayout()
        Me.PanelScene28.ResumeLayout(False)
        Me.PanelScene28.PerformLayout()
        Me.PanelScene27.ResumeLayout(False)
        Me.PanelScene27.PerformLayout()
        Me.PanelScene26.ResumeLayout(False)
        Me.PanelScene26.PerformLayout()
        Me.PanelScene25.ResumeLayout(False)
        Me.PanelScene25.PerformLayout()
        Me.PanelScene24.ResumeLayout(False)
        Me.PanelScene24.PerformLayout()
        Me.PanelScene23.ResumeLayout(False)
        Me.PanelScene23.PerformLayout()
        Me.PanelScene22.ResumeLayout(False)
        Me.PanelScene22.PerformLayout()
        Me.PanelScene21.ResumeLayout(False)
        Me.PanelScene21.PerformLayout()
        Me.PanelScene20.ResumeLayout(False)
        Me.PanelScene20.PerformLayout()
        Me.PanelScene19.ResumeLayout(False)
        Me.PanelScene19.PerformLayout()
        Me.PanelScene18.ResumeLayout(False)
        Me.PanelScene18.PerformLayout()
        Me.PanelScene17.ResumeLayout(False)
        Me.PanelScene17.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
