' Edits the volume, bass, treble and loudness of eight outputs held in a ClassSetData, and sends
' the current values to the device as adjust commands. The caller assigns SetData before showing
' the form; Load then calls UpdateDisplay, which draws each output through UpdateVolume,
' UpdateToneBass, UpdateToneTreble and UpdateLoudness. Mouse, combo box and check box handlers
' write straight into m_SetData.Outputs and redraw, and they copy each change to the next output
' when Mixer mode links the pair. A volume is a fader step from 0 to 161: DisplayVolume turns it
' into a tick position and a dB label, and the drag and click handlers turn pixel positions back
' into it. ButtonAdjust gathers the values into m_AdjustData and hands them to the FormConfig that
' owns this form's owner.
Option Strict Off

Public Class FormVolumeOut

    ''' <summary>
    ''' These are pixel rows for the tick's top. Fader 161 sits at VOL_Y_MAX (224), and each step
    ''' down moves the tick 1.5 pixels lower, so fader 0 lands at 466 after rounding. VOL_Y_MIN is
    ''' the lower bound used by the click test.
    ''' </summary>
    Private Const VOL_Y_MIN = 467
    Private Const VOL_Y_MAX = 224
    ''' <summary>
    ''' Every tick is placed at this left position by DisplayVolume.
    ''' </summary>
    Private Const VOL_X = 33

    '---------------------------------------------------------------
    '   Member variables 
    '---------------------------------------------------------------

    ' --- Volume conversion table
    Private TBL_FADER_POSITION() As Integer = New Integer(161) {0, 1, 2, 2, 2, 2, 3, 3, 3, 3, 4, 4, 4, 4, 5, 5, 5, 5, 6, 6, 6, 6, _
                                                               7, 7, 8, 8, 9, 9, 10, 10, 11, 11, 12, 12, 13, 13, 14, 14, 15, 15, 16, 16, _
                                                               17, 17, 18, 18, 19, 19, 20, 20, 21, 21, 22, 22, 23, 23, 24, 24, 25, 25, 26, 26, _
                                                               27, 28, 29, 30, 31, 32, 33, 34, 35, 36, 37, 38, 39, 40, 41, 42, 43, 44, 45, 46, 47, 48, _
                                                               49, 50, 51, 52, 53, 54, 55, 56, 57, 58, 59, 60, 61, 62, 63, 64, 65, 66, 67, 68, 69, 70, 71, 72, _
                                                               73, 74, 75, 76, 77, 78, 79, 80, 81, 82, 83, 84, 85, 86, 87, 88, 89, 90, 91, 92, 93, 94, 95, 96, _
                                                               97, 98, 99, 100, 101, 102, 103, 104, 105, 106, 107, 108, 109, 110, 111, 112, 113, 114, 115, 116, 117, 118, 119, 120, _
                                                               121, 122, 123, 124, 125, 126}

    ' --- Setting
    Private m_SetData As ClassSetData

    ' --- Adjustment
    Private m_AdjustData As New ClassAdjustsData

    ' --- Volume dragging flag
    Private m_IsDragging As Boolean

    ' --- Mouse position
    Private m_MousePoint As System.Drawing.Point

    ' --- Bass/Treble adjustments list
    Private m_ToneBassTrebleItems() As String

    '---------------------------------------------------------------
    '	Constructor
    '---------------------------------------------------------------
    Public Sub New()
        MyBase.New()

        InitializeComponent()

        '---------------------------------------------------------------
        ' set up controls with the letter string from the string table
        '---------------------------------------------------------------
        InitFormControls()

        ' MouseDown for the eight ticks and the eight panels is joined here, while their
        ' MouseMove, MouseUp and Click are joined by Handles clauses. A press on a tick and a
        ' press on a panel both overwrite the one shared m_MousePoint.
        AddHandler PictureBoxTick1.MouseDown, AddressOf PictureBoxTick_MouseDown
        AddHandler PictureBoxTick2.MouseDown, AddressOf PictureBoxTick_MouseDown
        AddHandler PictureBoxTick3.MouseDown, AddressOf PictureBoxTick_MouseDown
        AddHandler PictureBoxTick4.MouseDown, AddressOf PictureBoxTick_MouseDown
        AddHandler PictureBoxTick5.MouseDown, AddressOf PictureBoxTick_MouseDown
        AddHandler PictureBoxTick6.MouseDown, AddressOf PictureBoxTick_MouseDown
        AddHandler PictureBoxTick7.MouseDown, AddressOf PictureBoxTick_MouseDown
        AddHandler PictureBoxTick8.MouseDown, AddressOf PictureBoxTick_MouseDown
        AddHandler PanelVol1.MouseDown, AddressOf PanelVol_MouseDown
        AddHandler PanelVol2.MouseDown, AddressOf PanelVol_MouseDown
        AddHandler PanelVol3.MouseDown, AddressOf PanelVol_MouseDown
        AddHandler PanelVol4.MouseDown, AddressOf PanelVol_MouseDown
        AddHandler PanelVol5.MouseDown, AddressOf PanelVol_MouseDown
        AddHandler PanelVol6.MouseDown, AddressOf PanelVol_MouseDown
        AddHandler PanelVol7.MouseDown, AddressOf PanelVol_MouseDown
        AddHandler PanelVol8.MouseDown, AddressOf PanelVol_MouseDown
    End Sub

    ''' <summary>
    ''' UpdateDisplay reads m_SetData, so nothing is drawn unless SetData was assigned before the
    ''' form loaded. Every handler below makes the same check and does nothing while it is Nothing.
    ''' </summary>
    Private Sub FormVolumeOut_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If m_SetData Is Nothing Then
            Exit Sub
        End If
        UpdateDisplay()
    End Sub

    Private Sub FormVolumeOut_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub

    Private Sub ButtonAdjust_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAdjust.Click
        ' The owner of this form's owner must be a FormConfig, because the command list is sent
        ' through it.
        Dim frmConfig As FormConfig = CType(Me.Owner.Owner, FormConfig)

        ' Clearing first means each press sends only the current values, not commands queued by
        ' earlier presses.
        m_AdjustData.Clear()

        Dim i As Integer
        With m_SetData.Outputs
            For i = 0 To 7
                ' Only outputs whose OutputSetModule is 5 or 7 get commands. Each gets four, in
                ' the order gain, bass, treble, loudness, so one Send carries at most 32 commands.
                Select Case m_SetData.OutputSetModule(i)
                    Case 5, 7
                        AdjustChannelFaderGain(i, .Item(i).Volume.Level)
                        AdjustToneControlBass(i, .Item(i).Tone.Bass)
                        AdjustToneControlTreble(i, .Item(i).Tone.Treble)
                        AdjustLoudnessSetting(i, .Item(i).Loudness.OnOff)
                End Select
            Next
        End With

        ' The whole list and this form go to FormConfig.Send in a single call.
        frmConfig.Send(m_AdjustData, Me)
    End Sub

    Private Sub ComboBoxBass_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxBass1.SelectedIndexChanged, ComboBoxBass2.SelectedIndexChanged, ComboBoxBass3.SelectedIndexChanged, ComboBoxBass4.SelectedIndexChanged, ComboBoxBass5.SelectedIndexChanged, ComboBoxBass6.SelectedIndexChanged, ComboBoxBass7.SelectedIndexChanged, ComboBoxBass8.SelectedIndexChanged
        If m_SetData Is Nothing Then
            Exit Sub
        End If

        Dim cmb As ComboBox = CType(sender, ComboBox)
        Dim idx As Integer
        Dim tone As Integer

        ' idx is GetStringNumber of the control's name less one, which gives the 0-based output
        ' index used against Outputs.Item.
        idx = ModuleCommon.GetStringNumber(cmb.Name) - 1
        ' With no selection, which can happen while UpdateToneBass refills the list, the stored
        ' setting is left alone.
        If cmb.SelectedIndex < 0 Then
            Exit Sub
        End If

        ' The stored tone is the position in m_ToneBassTrebleItems (0 for -12 dB through 24 for
        ' +12 dB), not SelectedIndex. The box lists the items in reverse, so picking +3 dB gives
        ' SelectedIndex 9 but tone 15.
        tone = Array.IndexOf(m_ToneBassTrebleItems, cmb.SelectedItem)
        ' Comparing before writing stops a loop. If UpdateToneBass(idx + 1) raises this handler
        ' for the partner box, the handler finds the value already stored and does nothing more.
        If m_SetData.Outputs.Item(idx).Tone.Bass <> tone Then
            m_SetData.Outputs.Item(idx).Tone.Bass = tone
            ' In Mixer mode a stereo-linked output shares its setting, so the change is copied to
            ' output idx + 1 and that output is redrawn.
            If m_SetData.Mode = ClassSetData.enumMODE.Mixer And m_SetData.Outputs.StereoLink(idx) Then
                m_SetData.Outputs.Item(idx + 1).Tone.Bass = tone
                UpdateToneBass(idx + 1)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Follows the bass handler step for step, on Tone.Treble and UpdateToneTreble; the stored
    ''' value is again the index into m_ToneBassTrebleItems, not the box position.
    ''' </summary>
    Private Sub ComboBoxTreble_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxTreble1.SelectedIndexChanged, ComboBoxTreble2.SelectedIndexChanged, ComboBoxTreble3.SelectedIndexChanged, ComboBoxTreble4.SelectedIndexChanged, ComboBoxTreble5.SelectedIndexChanged, ComboBoxTreble6.SelectedIndexChanged, ComboBoxTreble7.SelectedIndexChanged, ComboBoxTreble8.SelectedIndexChanged
        If m_SetData Is Nothing Then
            Exit Sub
        End If

        Dim cmb As ComboBox = CType(sender, ComboBox)
        Dim idx As Integer
        Dim tone As Integer

        idx = ModuleCommon.GetStringNumber(cmb.Name) - 1
        If cmb.SelectedIndex < 0 Then
            Exit Sub
        End If

        tone = Array.IndexOf(m_ToneBassTrebleItems, cmb.SelectedItem)
        If m_SetData.Outputs.Item(idx).Tone.Treble <> tone Then
            m_SetData.Outputs.Item(idx).Tone.Treble = tone
            If m_SetData.Mode = ClassSetData.enumMODE.Mixer And m_SetData.Outputs.StereoLink(idx) Then
                m_SetData.Outputs.Item(idx + 1).Tone.Treble = tone
                UpdateToneTreble(idx + 1)
            End If
        End If
    End Sub

    Private Sub CheckBoxLoudness_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxLoudness1.CheckedChanged, CheckBoxLoudness2.CheckedChanged, CheckBoxLoudness3.CheckedChanged, CheckBoxLoudness4.CheckedChanged, CheckBoxLoudness5.CheckedChanged, CheckBoxLoudness6.CheckedChanged, CheckBoxLoudness7.CheckedChanged, CheckBoxLoudness8.CheckedChanged
        If m_SetData Is Nothing Then
            Exit Sub
        End If

        Dim chk As CheckBox = CType(sender, CheckBox)
        Dim idx As Integer

        idx = ModuleCommon.GetStringNumber(chk.Name) - 1
        ' Uses the same compare-then-copy flow as the tone handlers. When UpdateLoudness sets the
        ' partner's Checked, the partner's handler finds the value already stored.
        If m_SetData.Outputs.Item(idx).Loudness.OnOff <> chk.Checked Then
            m_SetData.Outputs.Item(idx).Loudness.OnOff = chk.Checked
            If m_SetData.Mode = ClassSetData.enumMODE.Mixer And m_SetData.Outputs.StereoLink(idx) Then
                m_SetData.Outputs.Item(idx + 1).Loudness.OnOff = chk.Checked
                UpdateLoudness(idx + 1)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Joined to the eight ticks by AddHandler in New. A left press starts the drag; the point is
    ''' kept in the tick's own coordinates, and GetDragVolumeValue moves the tick by the pointer's
    ''' offset from it.
    ''' </summary>
    Private Sub PictureBoxTick_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If m_SetData Is Nothing Then
            Exit Sub
        End If

        Dim idx As Integer
        Dim ch As Integer
        Dim pic As PictureBox = CType(sender, PictureBox)

        ch = ModuleCommon.GetStringNumber(pic.Name)
        idx = ch - 1
        ' The odd output of a linked pair follows its partner, so no drag starts there.
        If m_SetData.Mode = ClassSetData.enumMODE.Mixer And Not (idx Mod 2 = 0) And m_SetData.Outputs.StereoLink(idx) Then
            Exit Sub
        End If

        If e.Button = MouseButtons.Left Then
            m_MousePoint = New Point(e.X, e.Y)
            m_IsDragging = True
        End If
    End Sub

    ''' <summary>
    ''' Joined to the eight panels by AddHandler in New. The Click that follows reads this point,
    ''' in the panel's coordinates, to tell whether the press fell above or below the tick.
    ''' </summary>
    Private Sub PanelVol_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        m_MousePoint = New Point(e.X, e.Y)
    End Sub

    ''' <summary>
    ''' The tick moves only while a left press on a tick has set m_IsDragging. That one flag is
    ''' shared by all eight ticks and is cleared by the left release in MouseUp.
    ''' </summary>
    Private Sub PictureBoxTick_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBoxTick1.MouseMove, PictureBoxTick2.MouseMove, PictureBoxTick3.MouseMove, PictureBoxTick4.MouseMove, PictureBoxTick5.MouseMove, PictureBoxTick6.MouseMove, PictureBoxTick7.MouseMove, PictureBoxTick8.MouseMove
        If m_SetData Is Nothing Then
            Exit Sub
        End If

        Dim idx As Integer
        Dim ch As Integer
        Dim pic As PictureBox = CType(sender, PictureBox)

        ch = ModuleCommon.GetStringNumber(pic.Name)
        idx = ch - 1
        If m_SetData.Mode = ClassSetData.enumMODE.Mixer And Not (idx Mod 2 = 0) And m_SetData.Outputs.StereoLink(idx) Then
            Exit Sub
        End If

        If m_IsDragging Then
            ' GetDragVolumeValue keeps the grabbed point of the tick under the pointer.
            ' DisplayVolume then moves the tick there, which snaps it to the 1.5-pixel grid, so
            ' the next MouseMove is measured from the moved tick.
            m_SetData.Outputs.Item(idx).Volume.Level = GetDragVolumeValue(idx, New Point(e.X, e.Y))
            DisplayVolume(idx, m_SetData.Outputs.Item(idx).Volume.Level)
            ' The partner gets the same level and is redrawn, so both ticks of a linked pair move
            ' together.
            If m_SetData.Mode = ClassSetData.enumMODE.Mixer And m_SetData.Outputs.StereoLink(idx) Then
                m_SetData.Outputs.Item(idx + 1).Volume.Level = m_SetData.Outputs.Item(idx).Volume.Level
                DisplayVolume(idx + 1, m_SetData.Outputs.Item(idx + 1).Volume.Level)
            End If
        End If
    End Sub

    Private Sub PictureBoxTick_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBoxTick1.MouseUp, PictureBoxTick2.MouseUp, PictureBoxTick3.MouseUp, PictureBoxTick4.MouseUp, PictureBoxTick5.MouseUp, PictureBoxTick6.MouseUp, PictureBoxTick7.MouseUp, PictureBoxTick8.MouseUp
        If m_SetData Is Nothing Then
            Exit Sub
        End If

        Dim idx As Integer
        Dim ch As Integer
        Dim pic As PictureBox = CType(sender, PictureBox)

        ch = ModuleCommon.GetStringNumber(pic.Name)
        idx = ch - 1
        If m_SetData.Mode = ClassSetData.enumMODE.Mixer And Not (idx Mod 2 = 0) And m_SetData.Outputs.StereoLink(idx) Then
            Exit Sub
        End If

        ' Only a left release ends the drag. A release on the linked odd tick returns early above,
        ' but no drag can have started there.
        If e.Button = MouseButtons.Left Then
            m_IsDragging = False
        End If
    End Sub

    Private Sub PanelVol_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PanelVol1.Click, PanelVol2.Click, PanelVol3.Click, PanelVol4.Click, PanelVol5.Click, PanelVol6.Click, PanelVol7.Click, PanelVol8.Click
        If m_SetData Is Nothing Then
            Exit Sub
        End If

        Dim idx As Integer
        Dim ch As Integer
        Dim pnl As Panel = CType(sender, Panel)

        ch = ModuleCommon.GetStringNumber(pnl.Name)
        idx = ch - 1
        If m_SetData.Mode = ClassSetData.enumMODE.Mixer And Not (idx Mod 2 = 0) And m_SetData.Outputs.StereoLink(idx) Then
            Exit Sub
        End If

        ' This runs after PanelVol_MouseDown has stored the press point. GetClickVolumeValue moves
        ' the current level one notch toward that point, or leaves it unchanged if the press
        ' missed the track.
        m_SetData.Outputs.Item(idx).Volume.Level = GetClickVolumeValue(idx, m_SetData.Outputs.Item(idx).Volume.Level)
        DisplayVolume(idx, m_SetData.Outputs.Item(idx).Volume.Level)
        If m_SetData.Mode = ClassSetData.enumMODE.Mixer And m_SetData.Outputs.StereoLink(idx) Then
            m_SetData.Outputs.Item(idx + 1).Volume.Level = m_SetData.Outputs.Item(idx).Volume.Level
            DisplayVolume(idx + 1, m_SetData.Outputs.Item(idx + 1).Volume.Level)
        End If
    End Sub

    Private Sub InitFormControls()
        Dim i As Integer
        Dim tone As Integer
        Dim lblLoudness() As Label
        Dim lblCh() As Label
        Dim rm As System.Resources.ResourceManager = ModuleMain.GetMessageResource()

        lblCh = New Label() {LabelVolumeCh1, LabelVolumeCh2, LabelVolumeCh3, LabelVolumeCh4, LabelVolumeCh5, LabelVolumeCh6, LabelVolumeCh7, LabelVolumeCh8}
        lblLoudness = New Label() {LabelLoudness1, LabelLoudness2, LabelLoudness3, LabelLoudness4, LabelLoudness5, LabelLoudness6, LabelLoudness7, LabelLoudness8}

        ' A form larger than ModuleCommon.SCREEN_WIDTH or SCREEN_HEIGHT is shrunk to that size and
        ' moved to the screen edge.
        If Me.Width > ModuleCommon.SCREEN_WIDTH Then
            Me.Width = ModuleCommon.SCREEN_WIDTH
            Me.Left = 0
        End If
        If Me.Height > ModuleCommon.SCREEN_HEIGHT Then
            Me.Height = ModuleCommon.SCREEN_HEIGHT
            Me.Top = 0
        End If

        Me.Text = rm.GetString("TitleVolume")
        LabelBass.Text = rm.GetString("Bass")
        LabelTreble.Text = rm.GetString("Treble")
        ButtonAdjust.Text = rm.GetString("ButtonAdjust")
        ButtonClose.Text = rm.GetString("ButtonClose")

        For i = 0 To 7
            ' Each output's channel label uses the resource key Ch1 to Ch8.
            lblCh(i).Text = rm.GetString("Ch" & (i + 1).ToString())
            lblLoudness(i).Text = rm.GetString("Loudness")
        Next

        ' Builds 25 labels for tones -12 to +12. Index i holds i - 12 with the Db suffix, and only
        ' positive values get a plus sign, so index 12 reads 0 plus the suffix. The handlers and
        ' Update methods index this array with the stored tone, so its order must not change.
        m_ToneBassTrebleItems = New String(24) {}
        For i = 0 To 24
            tone = i - 12
            If tone > 0 Then
                m_ToneBassTrebleItems(i) = "+" & tone.ToString() & rm.GetString("Db")
            Else
                m_ToneBassTrebleItems(i) = tone.ToString() & rm.GetString("Db")
            End If
        Next
    End Sub

    ''' <summary>
    ''' Redraws all eight outputs from m_SetData. Each Update method decides on its own whether its
    ''' output is shown and whether it is enabled.
    ''' </summary>
    Private Sub UpdateDisplay()
        Dim idx As Integer
        For idx = 0 To 7
            UpdateVolume(idx)
            UpdateToneBass(idx)
            UpdateToneTreble(idx)
            UpdateLoudness(idx)
        Next
    End Sub

    Private Sub UpdateVolume(ByVal idx As Integer)
        On Error GoTo ErrorHandler
        Dim isEnabled As Boolean
        Dim lblVol() As Label
        Dim picTick() As PictureBox
        Dim pnlVol() As Panel
        Dim rm As System.Resources.ResourceManager = ModuleMain.GetMessageResource()
        Dim isVisible As Boolean

        pnlVol = New Panel() {PanelVol1, PanelVol2, PanelVol3, PanelVol4, PanelVol5, PanelVol6, PanelVol7, PanelVol8}
        lblVol = New Label() {LabelVol1, LabelVol2, LabelVol3, LabelVol4, LabelVol5, LabelVol6, LabelVol7, LabelVol8}
        picTick = New PictureBox() {PictureBoxTick1, PictureBoxTick2, PictureBoxTick3, PictureBoxTick4, PictureBoxTick5, PictureBoxTick6, PictureBoxTick7, PictureBoxTick8}

        isVisible = False
        isEnabled = True
        ' EnabledOutputCh decides whether the output is drawn. An enabled output gets the VolPanel
        ' image, and its tick and label are shown and placed by DisplayVolume. A disabled output
        ' gets VolPanelMask, and both are hidden.
        If m_SetData.EnabledOutputCh(idx, True) Then
            pnlVol(idx).BackgroundImage = CType(rm.GetObject("VolPanel"), Image)
            DisplayVolume(idx, m_SetData.Outputs.Item(idx).Volume.Level)
            isVisible = True
            ' The odd member of a linked Mixer pair stays visible but its label is greyed. The
            ' tick itself stays enabled; the mouse handlers ignore it instead.
            If m_SetData.Mode = ClassSetData.enumMODE.Mixer And Not (idx Mod 2 = 0) And m_SetData.Outputs.StereoLink(idx) Then
                isEnabled = False
            End If
        Else
            pnlVol(idx).BackgroundImage = CType(rm.GetObject("VolPanelMask"), Image)
        End If
        lblVol(idx).Visible = isVisible
        picTick(idx).Visible = isVisible
        lblVol(idx).Enabled = isEnabled
        Exit Sub

' Any runtime error in the method lands here and is reported in a message box with the index and
' level, not raised to the caller.
ErrorHandler:
        MsgBox("ERROR:UpdateVolume output index=" & idx.ToString() & ", vol level=" & m_SetData.Outputs.Item(idx).Volume.Level.ToString(), MsgBoxStyle.OkOnly)
    End Sub

    Private Sub UpdateToneBass(ByVal idx As Integer)
        On Error GoTo ErrorHandler
        Dim cmbBass() As ComboBox
        Dim isEnabled As Boolean
        Dim isVisible As Boolean

        cmbBass = New ComboBox() {ComboBoxBass1, ComboBoxBass2, ComboBoxBass3, ComboBoxBass4, ComboBoxBass5, ComboBoxBass6, ComboBoxBass7, ComboBoxBass8}

        isVisible = False
        isEnabled = True
        If m_SetData.EnabledOutputCh(idx, True) Then
            ' The list is rebuilt before each selection. The item is then chosen by its text,
            ' looked up in m_ToneBassTrebleItems at the stored tone, so a tone outside 0 to 24
            ' ends in the error handler below.
            SetToneBassTrebleComboBox(idx, cmbBass(idx))
            cmbBass(idx).SelectedItem = m_ToneBassTrebleItems(m_SetData.Outputs.Item(idx).Tone.Bass)
            isVisible = True
            ' The odd member of a linked Mixer pair shows its copied value but cannot be changed
            ' directly.
            If m_SetData.Mode = ClassSetData.enumMODE.Mixer And Not (idx Mod 2 = 0) And m_SetData.Outputs.StereoLink(idx) Then
                isEnabled = False
            End If
        End If
        cmbBass(idx).Visible = isVisible
        cmbBass(idx).Enabled = isEnabled
        Exit Sub

ErrorHandler:
        MsgBox("ERROR:UpdateToneBass output index=" & idx.ToString() & ", tone bass=" & m_SetData.Outputs.Item(idx).Tone.Bass.ToString(), MsgBoxStyle.OkOnly)
    End Sub

    Private Sub UpdateToneTreble(ByVal idx As Integer)
        On Error GoTo ErrorHandler
        Dim cmbTreble() As ComboBox
        Dim isEnabled As Boolean
        Dim isVisible As Boolean

        cmbTreble = New ComboBox() {ComboBoxTreble1, ComboBoxTreble2, ComboBoxTreble3, ComboBoxTreble4, ComboBoxTreble5, ComboBoxTreble6, ComboBoxTreble7, ComboBoxTreble8}

        isVisible = False
        isEnabled = True
        If m_SetData.EnabledOutputCh(idx, True) Then
            ' Works like the bass path: the list is refilled, and the item is picked by the text
            ' at the stored treble index.
            SetToneBassTrebleComboBox(idx, cmbTreble(idx))
            cmbTreble(idx).SelectedItem = m_ToneBassTrebleItems(m_SetData.Outputs.Item(idx).Tone.Treble)
            isVisible = True
            If m_SetData.Mode = ClassSetData.enumMODE.Mixer And Not (idx Mod 2 = 0) And m_SetData.Outputs.StereoLink(idx) Then
                isEnabled = False
            End If
        End If
        cmbTreble(idx).Visible = isVisible
        cmbTreble(idx).Enabled = isEnabled
        Exit Sub

ErrorHandler:
        MsgBox("ERROR:UpdateToneTreble output index=" & idx.ToString() & ", tone treble=" & m_SetData.Outputs.Item(idx).Tone.Treble.ToString(), MsgBoxStyle.OkOnly)
    End Sub

    Private Sub UpdateLoudness(ByVal idx As Integer)
        On Error GoTo ErrorHandler
        Dim chkLoudness() As CheckBox
        Dim isEnabled As Boolean
        Dim lblLoudness() As Label
        Dim isVisible As Boolean

        lblLoudness = New Label() {LabelLoudness1, LabelLoudness2, LabelLoudness3, LabelLoudness4, LabelLoudness5, LabelLoudness6, LabelLoudness7, LabelLoudness8}
        chkLoudness = New CheckBox() {CheckBoxLoudness1, CheckBoxLoudness2, CheckBoxLoudness3, CheckBoxLoudness4, CheckBoxLoudness5, CheckBoxLoudness6, CheckBoxLoudness7, CheckBoxLoudness8}

        isVisible = False
        isEnabled = True
        If m_SetData.EnabledOutputCh(idx, True) Then
            ' Setting Checked can raise CheckBoxLoudness_CheckedChanged, which finds the value
            ' already stored and changes nothing.
            chkLoudness(idx).Checked = m_SetData.Outputs.Item(idx).Loudness.OnOff
            isVisible = True
            ' For a linked odd output, both the label and the check box are greyed.
            If m_SetData.Mode = ClassSetData.enumMODE.Mixer And Not (idx Mod 2 = 0) And m_SetData.Outputs.StereoLink(idx) Then
                isEnabled = False
            End If
        End If
        lblLoudness(idx).Visible = isVisible
        chkLoudness(idx).Visible = isVisible
        lblLoudness(idx).Enabled = isEnabled
        chkLoudness(idx).Enabled = isEnabled
        Exit Sub

ErrorHandler:
        MsgBox("ERROR:UpdateLoudness output index=" & idx.ToString() & ", loudness on/off=" & m_SetData.Outputs.Item(idx).Loudness.OnOff.ToString(), MsgBoxStyle.OkOnly)
    End Sub

    Private Sub SetToneBassTrebleComboBox(ByVal idx As Integer, ByRef cmb As ComboBox)
        Dim i As Integer
        With cmb
            ' Fills the box from index 24 down to 0, so +12 dB is listed first and -12 dB last.
            ' BeginUpdate and EndUpdate hold off redrawing during the 25 adds.
            .BeginUpdate()
            .Items.Clear()
            For i = 24 To 0 Step -1
                .Items.Add(m_ToneBassTrebleItems(i))
            Next
            .EndUpdate()
        End With
    End Sub

    ''' <summary>
    ''' Raises a low fader step to the next of 5, 9, 13, 17 or 21, so the label moves in 2 dB steps
    ''' there: 2 to 5 give 5, 6 to 9 give 9, 10 to 13 give 13, 14 to 17 give 17, and 18 to 21 give
    ''' 21. Any other value, including 0 and 1, returns 0; DisplayVolume calls it only for 2 to 21.
    ''' </summary>
    Private Function AdjustVolume2Step(ByVal ivol As Integer) As Integer
        Dim vol As Integer
        If ivol > 1 And ivol <= 5 Then
            vol = 5
        ElseIf ivol >= 6 And ivol <= 9 Then
            vol = 9
        ElseIf ivol >= 8 And ivol <= 13 Then
            vol = 13
        ElseIf ivol >= 14 And ivol <= 17 Then
            vol = 17
        ElseIf ivol >= 18 And ivol <= 21 Then
            vol = 21
        End If
        Return vol
    End Function

    Public Sub DisplayVolume(ByVal idx As Integer, ByVal fader As Integer)
        ' An index outside 0 to 7 or a step outside 0 to 161 leaves the tick and label untouched.
        If idx < 0 Or idx > 7 Then
            Exit Sub
        End If
        If fader < 0 Or fader > 161 Then
            Exit Sub
        End If

        Dim lblVol() As Label
        Dim picTick() As PictureBox
        Dim y As Integer
        Dim rm As System.Resources.ResourceManager
        Dim stepY As Double
        Dim db As Single

        lblVol = New Label() {LabelVol1, LabelVol2, LabelVol3, LabelVol4, LabelVol5, LabelVol6, LabelVol7, LabelVol8}
        picTick = New PictureBox() {PictureBoxTick1, PictureBoxTick2, PictureBoxTick3, PictureBoxTick4, PictureBoxTick5, PictureBoxTick6, PictureBoxTick7, PictureBoxTick8}

        stepY = 1.5
        ' The tick's top is 224 plus 1.5 pixels for each step below 161. Fader 161 gives 224, and
        ' fader 100 gives 224 + 91.5, which CInt rounds to 316.
        y = CInt((161 - fader) * stepY + VOL_Y_MAX)
        rm = ModuleMain.GetMessageResource()
        picTick(idx).Location = New Point(VOL_X, y)

        ' Step 0 shows the Infinity resource text instead of a number.
        If fader = 0 Then
            lblVol(idx).Text = rm.GetString("Infinity")
        Else
            ' Each label is -70 dB plus 0.5 dB per step above 1, but low steps are raised first.
            ' Fader 7 becomes 9 and shows -66.0.
            If fader > 1 And fader <= 21 Then
                fader = AdjustVolume2Step(fader)
                db = CSng(-70 + (fader - 1) * 0.5)
            ElseIf fader > 21 And fader < 61 Then
                db = CSng(-70 + (fader - 1) * 0.5)
                If db - CInt(db) <> 0 Then
                    db = CSng(db + 0.5)
                End If
            Else
                ' Steps 1 and 61 to 161 keep half-dB resolution: 1 shows -70.0, 100 shows -20.5,
                ' and 161 shows 10.0.
                db = CSng(-70 + (fader - 1) * 0.5)
            End If
            ' Whole values get .0 appended, so every label carries one decimal place.
            If db - CInt(db) = 0 Then
                lblVol(idx).Text = db.ToString() & ".0" & rm.GetString("Db")
            Else
                lblVol(idx).Text = db.ToString() & rm.GetString("Db")
            End If
        End If
    End Sub

    Public Function GetDragVolumeValue(ByVal idx As Integer, ByVal pt As System.Drawing.Point) As Integer
        ' An index outside 0 to 7 returns 0, the default of the function.
        If idx < 0 Or idx > 7 Then
            Exit Function
        End If

        Dim fader As Integer
        Dim picTick() As PictureBox
        Dim stepY As Double

        picTick = New PictureBox() {PictureBoxTick1, PictureBoxTick2, PictureBoxTick3, PictureBoxTick4, PictureBoxTick5, PictureBoxTick6, PictureBoxTick7, PictureBoxTick8}

        stepY = 1.5
        ' pt and m_MousePoint are both in the tick's coordinates. The tick's top plus their
        ' difference is therefore where the top must go to keep the grabbed point under the
        ' pointer, and DisplayVolume's formula is inverted to turn that row back into a step. A
        ' tick at 224 (fader 161) dragged 15 pixels down gives (239 - 224) / 1.5 = 10, so fader
        ' 151.
        fader = 161 - CInt((picTick(idx).Location.Y + pt.Y - m_MousePoint.Y - VOL_Y_MAX) / stepY)
        ' Dragging past either end of the track pins the level at 161 or 0.
        If fader < 0 Then
            fader = 0
        ElseIf fader > 161 Then
            fader = 161
        End If
        Return fader
    End Function

    Public Function GetClickVolumeValue(ByVal idx As Integer, ByVal fader As Integer) As Integer
        If idx < 0 Or idx > 7 Then
            Exit Function
        End If

        Dim tickHeight As Integer
        Dim tickLeft As Integer
        Dim tickRight As Integer
        Dim picTick() As PictureBox
        Dim tickTop As Integer

        picTick = New PictureBox() {PictureBoxTick1, PictureBoxTick2, PictureBoxTick3, PictureBoxTick4, PictureBoxTick5, PictureBoxTick6, PictureBoxTick7, PictureBoxTick8}

        tickLeft = picTick(idx).Left
        tickRight = picTick(idx).Left + picTick(idx).Width
        tickTop = picTick(idx).Top
        tickHeight = picTick(idx).Height

        ' The current level is returned unchanged unless the press point passes both range tests
        ' below.
        GetClickVolumeValue = fader
        If m_MousePoint.X < tickLeft Or m_MousePoint.X > tickRight Then
            Exit Function
        End If
        ' Vertically, the press must lie between row 224 and VOL_Y_MIN plus the tick height, which
        ' is the whole travel of the tick.
        If m_MousePoint.Y < VOL_Y_MAX Or m_MousePoint.Y > VOL_Y_MIN + tickHeight Then
            Exit Function
        End If

        ' A press below the tick's top (larger Y) lowers the level, and a press above raises it.
        ' The step is 4 in the low range, 2 in the middle range and 1 elsewhere, matching the 2
        ' dB, 1 dB and 0.5 dB label steps. Fader 13 goes to 9 below and 17 above; fader 61 goes to
        ' 59 below but 62 above, because the raise range stops at 60.
        If m_MousePoint.Y > tickTop Then
            If fader >= 5 And fader <= 21 Then
                fader = fader - 4
            ElseIf fader > 21 And fader <= 61 Then
                fader = fader - 2
            Else
                fader = fader - 1
            End If
        ElseIf fader > 1 And fader <= 21 Then
            fader = fader + 4
        ElseIf fader > 21 And fader < 61 Then
            fader = fader + 2
        Else
            fader = fader + 1
        End If

        ' Lowering from 0 or raising from 161 is clamped back into 0 to 161.
        If fader < 0 Then
            fader = 0
        ElseIf fader > 161 Then
            fader = 161
        End If

        GetClickVolumeValue = fader
    End Function

    ''' <summary>
    ''' ADJUST commands: each queues one ClassAdjustData on m_AdjustData. The channel byte of an
    ''' output is OutputChIndex (8) plus its index, so Out1 is 8.
    ''' </summary>
    Private Sub AdjustChannelFaderGain(ByVal idx As Integer, ByVal level As Integer)
        m_AdjustData.AddCommand(ClassAdjustData.CMD_FADER_GAIN, ModuleCommon.GeneralConst.OutputChIndex + idx, level)
    End Sub

    Private Sub AdjustToneControlBass(ByVal idx As Integer, ByVal bass As Integer)
        ' Bass and treble are sent as the stored 0-to-24 index, not as dB.
        m_AdjustData.AddCommand(ClassAdjustData.CMD_TONE_BASS, ModuleCommon.GeneralConst.OutputChIndex + idx, bass)
    End Sub

    Private Sub AdjustToneControlTreble(ByVal idx As Integer, ByVal treble As Integer)
        m_AdjustData.AddCommand(ClassAdjustData.CMD_TONE_TREBLE, ModuleCommon.GeneralConst.OutputChIndex + idx, treble)
    End Sub

    Private Sub AdjustLoudnessSetting(ByVal idx As Integer, ByVal onoff As Boolean)
        ' Loudness is sent as 1 for on and 0 for off.
        m_AdjustData.AddCommand(ClassAdjustData.CMD_LOUDNESS, ModuleCommon.GeneralConst.OutputChIndex + idx, If(onoff, 1, 0))
    End Sub

    ''' <summary>
    ''' Must be set before the form is shown, because Load draws only when it is set and every
    ''' handler reads it.
    ''' </summary>
    Public Property SetData() As ClassSetData
        Get
            Return m_SetData
        End Get
        Set(ByVal value As ClassSetData)
            m_SetData = value
        End Set
    End Property

End Class
