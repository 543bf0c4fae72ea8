<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormAn
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LabelAncLevel As System.Windows.Forms.Label
    Friend WithEvents ComboBoxAncLevel As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxRangeMax As System.Windows.Forms.ComboBox
    Friend WithEvents LabelRange As System.Windows.Forms.Label
    Friend WithEvents ComboBoxRangeMin As System.Windows.Forms.ComboBox
    Friend WithEvents LabelRangeMax As System.Windows.Forms.Label
    Friend WithEvents LabelRangeMin As System.Windows.Forms.Label
    Friend WithEvents ComboBoxSampleTime As System.Windows.Forms.ComboBox
    Friend WithEvents LabelSampleTime As System.Windows.Forms.Label
    Friend WithEvents ComboBoxRatio As System.Windows.Forms.ComboBox
    Friend WithEvents LabelRatio As System.Windows.Forms.Label
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
    Friend WithEvents CheckBoxAnOn As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxPhantom As System.Windows.Forms.CheckBox
    Friend WithEvents PanelAncLevel As System.Windows.Forms.Panel
    Friend WithEvents PanelRange As System.Windows.Forms.Panel
    Friend WithEvents PanelSampleTime As System.Windows.Forms.Panel
    Friend WithEvents PanelRatio As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ComboBoxOutputCh As System.Windows.Forms.ComboBox
    Friend WithEvents LabelOutputCh As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents LabelMonitorOut As System.Windows.Forms.Label
    Friend WithEvents ComboBoxMonitorOut As System.Windows.Forms.ComboBox
    Friend WithEvents LabelAnOn As System.Windows.Forms.Label
    Friend WithEvents LabelPhantom As System.Windows.Forms.Label

    'メモ : 以下のプロシージャは、Windows フォーム デザイナで必要です。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormAn))
        Me.PanelAncLevel = New System.Windows.Forms.Panel
        Me.ComboBoxAncLevel = New System.Windows.Forms.ComboBox
        Me.LabelAncLevel = New System.Windows.Forms.Label
        Me.PanelRange = New System.Windows.Forms.Panel
        Me.LabelRangeMin = New System.Windows.Forms.Label
        Me.LabelRangeMax = New System.Windows.Forms.Label
        Me.ComboBoxRangeMin = New System.Windows.Forms.ComboBox
        Me.ComboBoxRangeMax = New System.Windows.Forms.ComboBox
        Me.LabelRange = New System.Windows.Forms.Label
        Me.PanelSampleTime = New System.Windows.Forms.Panel
        Me.ComboBoxSampleTime = New System.Windows.Forms.ComboBox
        Me.LabelSampleTime = New System.Windows.Forms.Label
        Me.PanelRatio = New System.Windows.Forms.Panel
        Me.ComboBoxRatio = New System.Windows.Forms.ComboBox
        Me.LabelRatio = New System.Windows.Forms.Label
        Me.ButtonClose = New System.Windows.Forms.Button
        Me.CheckBoxAnOn = New System.Windows.Forms.CheckBox
        Me.CheckBoxPhantom = New System.Windows.Forms.CheckBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.ComboBoxOutputCh = New System.Windows.Forms.ComboBox
        Me.LabelOutputCh = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.ComboBoxMonitorOut = New System.Windows.Forms.ComboBox
        Me.LabelMonitorOut = New System.Windows.Forms.Label
        Me.LabelAnOn = New System.Windows.Forms.Label
        Me.LabelPhantom = New System.Windows.Forms.Label
        Me.PanelAncLevel.SuspendLayout()
        Me.PanelRange.SuspendLayout()
        Me.PanelSampleTime.SuspendLayout()
        Me.PanelRatio.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelAncLevel
        '
        Me.PanelAncLevel.BackgroundImage = CType(resources.GetObject("PanelAncLevel.BackgroundImage"), System.Drawing.Image)
        Me.PanelAncLevel.Controls.Add(Me.ComboBoxAncLevel)
        Me.PanelAncLevel.Controls.Add(Me.LabelAncLevel)
        Me.PanelAncLevel.Location = New System.Drawing.Point(14, 56)
        Me.PanelAncLevel.Name = "PanelAncLevel"
        Me.PanelAncLevel.Size = New System.Drawing.Size(250, 25)
        Me.PanelAncLevel.TabIndex = 0
        '
        'ComboBoxAncLevel
        '
        Me.ComboBoxAncLevel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxAncLevel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxAncLevel.ItemHeight = 14
        Me.ComboBoxAncLevel.Items.AddRange(New Object() {"-10dB", "-18dB", "-24dB", "-30dB", "-36dB", "-42dB", "-48dB", "-54dB", "-60dB"})
        Me.ComboBoxAncLevel.Location = New System.Drawing.Point(132, 1)
        Me.ComboBoxAncLevel.Name = "ComboBoxAncLevel"
        Me.ComboBoxAncLevel.Size = New System.Drawing.Size(100, 22)
        Me.ComboBoxAncLevel.TabIndex = 1
        '
        'LabelAncLevel
        '
        Me.LabelAncLevel.BackColor = System.Drawing.Color.Transparent
        Me.LabelAncLevel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAncLevel.ForeColor = System.Drawing.Color.White
        Me.LabelAncLevel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelAncLevel.Location = New System.Drawing.Point(22, 0)
        Me.LabelAncLevel.Name = "LabelAncLevel"
        Me.LabelAncLevel.Size = New System.Drawing.Size(106, 25)
        Me.LabelAncLevel.TabIndex = 0
        Me.LabelAncLevel.Text = "ANC LEVEL"
        Me.LabelAncLevel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelRange
        '
        Me.PanelRange.BackgroundImage = CType(resources.GetObject("PanelRange.BackgroundImage"), System.Drawing.Image)
        Me.PanelRange.Controls.Add(Me.LabelRangeMin)
        Me.PanelRange.Controls.Add(Me.LabelRangeMax)
        Me.PanelRange.Controls.Add(Me.ComboBoxRangeMin)
        Me.PanelRange.Controls.Add(Me.ComboBoxRangeMax)
        Me.PanelRange.Controls.Add(Me.LabelRange)
        Me.PanelRange.Location = New System.Drawing.Point(14, 90)
        Me.PanelRange.Name = "PanelRange"
        Me.PanelRange.Size = New System.Drawing.Size(250, 56)
        Me.PanelRange.TabIndex = 1
        '
        'LabelRangeMin
        '
        Me.LabelRangeMin.BackColor = System.Drawing.Color.Transparent
        Me.LabelRangeMin.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRangeMin.ForeColor = System.Drawing.Color.White
        Me.LabelRangeMin.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelRangeMin.Location = New System.Drawing.Point(88, 32)
        Me.LabelRangeMin.Name = "LabelRangeMin"
        Me.LabelRangeMin.Size = New System.Drawing.Size(40, 14)
        Me.LabelRangeMin.TabIndex = 4
        Me.LabelRangeMin.Text = "MIN"
        Me.LabelRangeMin.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelRangeMax
        '
        Me.LabelRangeMax.BackColor = System.Drawing.Color.Transparent
        Me.LabelRangeMax.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRangeMax.ForeColor = System.Drawing.Color.White
        Me.LabelRangeMax.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelRangeMax.Location = New System.Drawing.Point(88, 6)
        Me.LabelRangeMax.Name = "LabelRangeMax"
        Me.LabelRangeMax.Size = New System.Drawing.Size(40, 16)
        Me.LabelRangeMax.TabIndex = 3
        Me.LabelRangeMax.Text = "MAX"
        Me.LabelRangeMax.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBoxRangeMin
        '
        Me.ComboBoxRangeMin.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxRangeMin.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxRangeMin.ItemHeight = 14
        Me.ComboBoxRangeMin.Items.AddRange(New Object() {"3dB", "0dB"})
        Me.ComboBoxRangeMin.Location = New System.Drawing.Point(132, 30)
        Me.ComboBoxRangeMin.Name = "ComboBoxRangeMin"
        Me.ComboBoxRangeMin.Size = New System.Drawing.Size(100, 22)
        Me.ComboBoxRangeMin.TabIndex = 2
        '
        'ComboBoxRangeMax
        '
        Me.ComboBoxRangeMax.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxRangeMax.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxRangeMax.ItemHeight = 14
        Me.ComboBoxRangeMax.Items.AddRange(New Object() {"3dB", "0dB"})
        Me.ComboBoxRangeMax.Location = New System.Drawing.Point(132, 3)
        Me.ComboBoxRangeMax.Name = "ComboBoxRangeMax"
        Me.ComboBoxRangeMax.Size = New System.Drawing.Size(100, 22)
        Me.ComboBoxRangeMax.TabIndex = 1
        '
        'LabelRange
        '
        Me.LabelRange.BackColor = System.Drawing.Color.Transparent
        Me.LabelRange.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRange.ForeColor = System.Drawing.Color.White
        Me.LabelRange.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelRange.Location = New System.Drawing.Point(22, 6)
        Me.LabelRange.Name = "LabelRange"
        Me.LabelRange.Size = New System.Drawing.Size(60, 16)
        Me.LabelRange.TabIndex = 0
        Me.LabelRange.Text = "RANGE"
        Me.LabelRange.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelSampleTime
        '
        Me.PanelSampleTime.BackgroundImage = CType(resources.GetObject("PanelSampleTime.BackgroundImage"), System.Drawing.Image)
        Me.PanelSampleTime.Controls.Add(Me.ComboBoxSampleTime)
        Me.PanelSampleTime.Controls.Add(Me.LabelSampleTime)
        Me.PanelSampleTime.Location = New System.Drawing.Point(14, 160)
        Me.PanelSampleTime.Name = "PanelSampleTime"
        Me.PanelSampleTime.Size = New System.Drawing.Size(250, 25)
        Me.PanelSampleTime.TabIndex = 2
        '
        'ComboBoxSampleTime
        '
        Me.ComboBoxSampleTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSampleTime.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxSampleTime.ItemHeight = 14
        Me.ComboBoxSampleTime.Items.AddRange(New Object() {"300sec", "270sec", "240sec", "210sec", "180sec", "150sec", "120sec", "90sec", "60sec", "50sec", "40sec", "30sec", "20sec", "10sec"})
        Me.ComboBoxSampleTime.Location = New System.Drawing.Point(132, 1)
        Me.ComboBoxSampleTime.Name = "ComboBoxSampleTime"
        Me.ComboBoxSampleTime.Size = New System.Drawing.Size(100, 22)
        Me.ComboBoxSampleTime.TabIndex = 1
        '
        'LabelSampleTime
        '
        Me.LabelSampleTime.BackColor = System.Drawing.Color.Transparent
        Me.LabelSampleTime.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSampleTime.ForeColor = System.Drawing.Color.White
        Me.LabelSampleTime.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelSampleTime.Location = New System.Drawing.Point(22, 0)
        Me.LabelSampleTime.Name = "LabelSampleTime"
        Me.LabelSampleTime.Size = New System.Drawing.Size(106, 25)
        Me.LabelSampleTime.TabIndex = 0
        Me.LabelSampleTime.Text = "SAMPLE TIME"
        Me.LabelSampleTime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelRatio
        '
        Me.PanelRatio.BackgroundImage = CType(resources.GetObject("PanelRatio.BackgroundImage"), System.Drawing.Image)
        Me.PanelRatio.Controls.Add(Me.ComboBoxRatio)
        Me.PanelRatio.Controls.Add(Me.LabelRatio)
        Me.PanelRatio.Location = New System.Drawing.Point(14, 198)
        Me.PanelRatio.Name = "PanelRatio"
        Me.PanelRatio.Size = New System.Drawing.Size(250, 27)
        Me.PanelRatio.TabIndex = 3
        '
        'ComboBoxRatio
        '
        Me.ComboBoxRatio.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxRatio.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxRatio.ItemHeight = 14
        Me.ComboBoxRatio.Items.AddRange(New Object() {"2:1", "1.5:1", "1:1", "0.5:1"})
        Me.ComboBoxRatio.Location = New System.Drawing.Point(132, 1)
        Me.ComboBoxRatio.Name = "ComboBoxRatio"
        Me.ComboBoxRatio.Size = New System.Drawing.Size(100, 22)
        Me.ComboBoxRatio.TabIndex = 1
        '
        'LabelRatio
        '
        Me.LabelRatio.BackColor = System.Drawing.Color.Transparent
        Me.LabelRatio.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRatio.ForeColor = System.Drawing.Color.White
        Me.LabelRatio.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelRatio.Location = New System.Drawing.Point(22, 0)
        Me.LabelRatio.Name = "LabelRatio"
        Me.LabelRatio.Size = New System.Drawing.Size(106, 27)
        Me.LabelRatio.TabIndex = 0
        Me.LabelRatio.Text = "RATIO:        INPUT SIGNAL"
        Me.LabelRatio.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonClose
        '
        Me.ButtonClose.BackColor = System.Drawing.Color.Transparent
        Me.ButtonClose.BackgroundImage = CType(resources.GetObject("ButtonClose.BackgroundImage"), System.Drawing.Image)
        Me.ButtonClose.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonClose.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonClose.ForeColor = System.Drawing.Color.White
        Me.ButtonClose.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonClose.Location = New System.Drawing.Point(184, 320)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(77, 20)
        Me.ButtonClose.TabIndex = 56
        Me.ButtonClose.Text = "CLOSE"
        '
        'CheckBoxAnOn
        '
        Me.CheckBoxAnOn.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxAnOn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.CheckBoxAnOn.ForeColor = System.Drawing.Color.White
        Me.CheckBoxAnOn.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxAnOn.Location = New System.Drawing.Point(22, 16)
        Me.CheckBoxAnOn.Name = "CheckBoxAnOn"
        Me.CheckBoxAnOn.Size = New System.Drawing.Size(18, 16)
        Me.CheckBoxAnOn.TabIndex = 57
        '
        'CheckBoxPhantom
        '
        Me.CheckBoxPhantom.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxPhantom.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.CheckBoxPhantom.ForeColor = System.Drawing.Color.White
        Me.CheckBoxPhantom.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxPhantom.Location = New System.Drawing.Point(144, 16)
        Me.CheckBoxPhantom.Name = "CheckBoxPhantom"
        Me.CheckBoxPhantom.Size = New System.Drawing.Size(16, 16)
        Me.CheckBoxPhantom.TabIndex = 58
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.Controls.Add(Me.ComboBoxOutputCh)
        Me.Panel1.Controls.Add(Me.LabelOutputCh)
        Me.Panel1.Location = New System.Drawing.Point(14, 240)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(250, 27)
        Me.Panel1.TabIndex = 61
        '
        'ComboBoxOutputCh
        '
        Me.ComboBoxOutputCh.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxOutputCh.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxOutputCh.ItemHeight = 14
        Me.ComboBoxOutputCh.Items.AddRange(New Object() {"300sec", "270sec", "240sec", "210sec", "180sec", "150sec", "120sec", "90sec", "60sec", "50sec", "40sec", "30sec", "20sec", "10sec"})
        Me.ComboBoxOutputCh.Location = New System.Drawing.Point(132, 1)
        Me.ComboBoxOutputCh.Name = "ComboBoxOutputCh"
        Me.ComboBoxOutputCh.Size = New System.Drawing.Size(100, 22)
        Me.ComboBoxOutputCh.TabIndex = 1
        '
        'LabelOutputCh
        '
        Me.LabelOutputCh.BackColor = System.Drawing.Color.Transparent
        Me.LabelOutputCh.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelOutputCh.ForeColor = System.Drawing.Color.White
        Me.LabelOutputCh.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelOutputCh.Location = New System.Drawing.Point(22, 0)
        Me.LabelOutputCh.Name = "LabelOutputCh"
        Me.LabelOutputCh.Size = New System.Drawing.Size(106, 27)
        Me.LabelOutputCh.TabIndex = 0
        Me.LabelOutputCh.Text = "OUTPUT CHANNEL"
        Me.LabelOutputCh.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel2
        '
        Me.Panel2.BackgroundImage = CType(resources.GetObject("Panel2.BackgroundImage"), System.Drawing.Image)
        Me.Panel2.Controls.Add(Me.ComboBoxMonitorOut)
        Me.Panel2.Controls.Add(Me.LabelMonitorOut)
        Me.Panel2.Location = New System.Drawing.Point(14, 280)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(250, 25)
        Me.Panel2.TabIndex = 62
        '
        'ComboBoxMonitorOut
        '
        Me.ComboBoxMonitorOut.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxMonitorOut.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxMonitorOut.ItemHeight = 14
        Me.ComboBoxMonitorOut.Items.AddRange(New Object() {"300sec", "270sec", "240sec", "210sec", "180sec", "150sec", "120sec", "90sec", "60sec", "50sec", "40sec", "30sec", "20sec", "10sec"})
        Me.ComboBoxMonitorOut.Location = New System.Drawing.Point(132, 1)
        Me.ComboBoxMonitorOut.Name = "ComboBoxMonitorOut"
        Me.ComboBoxMonitorOut.Size = New System.Drawing.Size(100, 22)
        Me.ComboBoxMonitorOut.TabIndex = 1
        '
        'LabelMonitorOut
        '
        Me.LabelMonitorOut.BackColor = System.Drawing.Color.Transparent
        Me.LabelMonitorOut.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMonitorOut.ForeColor = System.Drawing.Color.White
        Me.LabelMonitorOut.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelMonitorOut.Location = New System.Drawing.Point(22, 0)
        Me.LabelMonitorOut.Name = "LabelMonitorOut"
        Me.LabelMonitorOut.Size = New System.Drawing.Size(106, 25)
        Me.LabelMonitorOut.TabIndex = 0
        Me.LabelMonitorOut.Text = "MONITOR OUT"
        Me.LabelMonitorOut.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelAnOn
        '
        Me.LabelAnOn.BackColor = System.Drawing.Color.Transparent
        Me.LabelAnOn.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAnOn.ForeColor = System.Drawing.Color.White
        Me.LabelAnOn.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelAnOn.Location = New System.Drawing.Point(40, 16)
        Me.LabelAnOn.Name = "LabelAnOn"
        Me.LabelAnOn.Size = New System.Drawing.Size(96, 16)
        Me.LabelAnOn.TabIndex = 63
        Me.LabelAnOn.Text = "AN ON"
        Me.LabelAnOn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelPhantom
        '
        Me.LabelPhantom.BackColor = System.Drawing.Color.Transparent
        Me.LabelPhantom.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPhantom.ForeColor = System.Drawing.Color.White
        Me.LabelPhantom.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelPhantom.Location = New System.Drawing.Point(160, 16)
        Me.LabelPhantom.Name = "LabelPhantom"
        Me.LabelPhantom.Size = New System.Drawing.Size(104, 16)
        Me.LabelPhantom.TabIndex = 64
        Me.LabelPhantom.Text = "Phantom"
        Me.LabelPhantom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FormAn
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(282, 352)
        Me.Controls.Add(Me.LabelPhantom)
        Me.Controls.Add(Me.LabelAnOn)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.CheckBoxPhantom)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.PanelRatio)
        Me.Controls.Add(Me.PanelSampleTime)
        Me.Controls.Add(Me.PanelRange)
        Me.Controls.Add(Me.PanelAncLevel)
        Me.Controls.Add(Me.CheckBoxAnOn)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormAn"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "AN"
        Me.PanelAncLevel.ResumeLayout(False)
        Me.PanelRange.ResumeLayout(False)
        Me.PanelSampleTime.ResumeLayout(False)
        Me.PanelRatio.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
