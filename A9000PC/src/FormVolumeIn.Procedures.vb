' Edits the settings of eight input channels and keeps them in m_SetData: fader level, phantom
' power, input sensitivity, bass, treble, loudness and a power-off choice. It also sends them as
' commands through the owning FormConfig. InitFormControls localizes captions and builds the
' shared item lists m_PowerOnItems, m_SensitivityItems and m_ToneBassTrebleItems, and the Update
' methods then fill each channel's controls from m_SetData. The event handlers write user changes
' straight back into m_SetData. Each channel control's name ends in a number 1-8 that maps to
' input index 0-7, so one handler serves all eight controls of a kind. In stereo mode a linked
' channel's changes are copied to idx + 1, and the odd partner's controls are disabled. Volume is
' set by dragging a tick or clicking its panel; DisplayVolume turns the 0-161 level into a tick
' position and a dB label, and the Adjust button turns the stored values into a command batch in
' m_AdjustData.
Imports System.Resources
Imports A9000_PC.ModuleCommon
Imports A9000_PC.ModuleMain

Partial Public Class FormVolumeIn
    Inherits System.Windows.Forms.Form

    '
    'イベントハンドラ
    '
    Private Sub FormVolumeIn_Load(ByVal sender As Object, ByVal e As System.EventArgs) _
                                    Handles MyBase.Load

        ' Without data there is nothing to show, so the controls keep their designer state; every
        ' handler below repeats this guard because control events can fire before m_SetData is
        ' assigned.
        If (m_SetData Is Nothing) Then
            Return
        End If
        ' UpdateDisplay indexes into the item lists built by InitFormControls, so those lists must
        ' already be filled when the form loads.
        UpdateDisplay()
    End Sub

    Private Sub FormVolumeIn_Closed(ByVal sender As Object, ByVal e As System.EventArgs) _
                                    Handles Me.Closed

        'Nop
    End Sub

    Private Sub ButtonClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
                                    Handles ButtonClose.Click

        ' Closing sends nothing and rolls nothing back; every handler has already written its
        ' change into m_SetData as it happened.
        Me.Close()
    End Sub

    Private Sub ButtonAdjust_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
                                    Handles ButtonAdjust.Click

        Dim i As Integer
        Dim myData As ClassInputsData
        Dim frm As FormConfig

        ' The form that receives the commands sits two owner levels up; DirectCast throws if that
        ' form is not a FormConfig.
        frm = DirectCast(Me.Owner.Owner, FormConfig)
        ' Emptying the batch first means each press sends only the commands built in this pass,
        ' never leftovers from an earlier press.
        m_AdjustData.Clear()
        myData = m_SetData.Inputs
        For i = 0 To 7
            ' The module type decides the command set: 0 gets the full six, 2 and 3 get only the
            ' fader gain, and any other value adds nothing for that channel.
            Select Case m_SetData.InputSetModule(i)
                Case 0
                    ' Values go out as stored, not as dB: level 0-161, tone and sensitivity as
                    ' list indexes, and on/off as 1 or 0.
                    AdjustPhantomPowerSetting(i, myData.Item(i).D001.PhantomPower)
                    AdjustChannelFaderGain(i, myData.Item(i).Volume.Level)
                    AdjustToneControlBass(i, myData.Item(i).D001.Tone.Bass)
                    AdjustToneControlTreble(i, myData.Item(i).D001.Tone.Treble)
                    AdjustLoudnessSetting(i, myData.Item(i).D001.Loudness.OnOff)
                    AdjustSensitivitySetting(i, myData.Item(i).D001.Sensitivity)
                Case 2, 3
                    AdjustChannelFaderGain(i, myData.Item(i).Volume.Level)
            End Select
        Next

        ' The whole batch goes out in one call once all eight channels have been queued; Me is
        ' passed along with it.
        frm.Send(m_AdjustData, Me)
    End Sub

    Private Sub ComboBoxPowerOn_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
                                    Handles ComboBoxPowerOn.SelectedIndexChanged

        Dim cmb As ComboBox
        Dim idx As Integer

        If Not (m_SetData Is Nothing) Then
            cmb = DirectCast(sender, ComboBox)
            ' A list that is being refilled has no selection for a moment, and there is no value
            ' to store then.
            If (cmb.SelectedIndex < 0) Then
                Return
            End If
            ' The stored value is the item's position in m_PowerOnItems, where 0 is the "Delete"
            ' text and 1 is "Save"; IndexOf gives -1 for an item it cannot find.
            idx = Array.IndexOf(m_PowerOnItems, cmb.SelectedItem)
            ' UpdatePowerOn sets SelectedIndex from this same value, which raises this event; the
            ' comparison makes that echo a no-op.
            If (m_SetData.Inputs.PowerOff <> idx) Then
                m_SetData.Inputs.PowerOff = idx
            End If
        End If
    End Sub

    Private Sub CheckBoxPhantom_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
                                    Handles CheckBoxPhantom1.CheckedChanged, _
                                            CheckBoxPhantom2.CheckedChanged, _
                                            CheckBoxPhantom3.CheckedChanged, _
                                            CheckBoxPhantom4.CheckedChanged, _
                                            CheckBoxPhantom5.CheckedChanged, _
                                            CheckBoxPhantom6.CheckedChanged, _
                                            CheckBoxPhantom7.CheckedChanged, _
                                            CheckBoxPhantom8.CheckedChanged

        Dim chk As CheckBox
        Dim idx, num As Integer

        If Not (m_SetData Is Nothing) Then
            chk = DirectCast(sender, CheckBox)
            ' The control's name carries the 1-based channel number, so CheckBoxPhantom3 edits
            ' input index 2.
            num = GetStringNumber(chk.Name)
            idx = num - 1
            ' Phantom power is not copied to a stereo partner; UpdatePhantomPower instead disables
            ' this checkbox on both channels of a linked pair.
            If (m_SetData.Inputs.Item(idx).D001.PhantomPower <> chk.Checked) Then
                m_SetData.Inputs.Item(idx).D001.PhantomPower = chk.Checked
            End If
        End If
    End Sub

    Private Sub ComboBoxSensitivity_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
                                    Handles ComboBoxSensitivity1.SelectedIndexChanged, _
                                            ComboBoxSensitivity2.SelectedIndexChanged, _
                                            ComboBoxSensitivity3.SelectedIndexChanged, _
                                            ComboBoxSensitivity4.SelectedIndexChanged, _
                                            ComboBoxSensitivity5.SelectedIndexChanged, _
                                            ComboBoxSensitivity6.SelectedIndexChanged, _
                                            ComboBoxSensitivity7.SelectedIndexChanged, _
                                            ComboBoxSensitivity8.SelectedIndexChanged

        Dim cmb As ComboBox
        Dim idx, num As Integer

        If Not (m_SetData Is Nothing) Then
            cmb = DirectCast(sender, ComboBox)
            num = GetStringNumber(cmb.Name)
            idx = num - 1
            ' Refilling the list in SetSensitivityComboBox briefly leaves no selection, and the
            ' value in m_SetData must survive that.
            If (cmb.SelectedIndex < 0) Then
                Return
            End If
            ' The stored sensitivity is the index in m_SensitivityItems, not a dB figure: the
            ' third entry, -24, stores 2.
            Dim newSensitivity As Integer = Array.IndexOf(m_SensitivityItems, _
                                               cmb.SelectedItem)
            ' UpdateSensitivity(idx + 1) below sets the partner combo, which raises this handler
            ' for idx + 1; the value there already matches, so the chain stops after one step.
            If (m_SetData.Inputs.Item(idx).D001.Sensitivity <> newSensitivity) Then
                m_SetData.Inputs.Item(idx).D001.Sensitivity = _
                    newSensitivity

                ' And evaluates both operands, so StereoLink(idx) is read in mono mode too. In
                ' stereo the linked channel's value is copied to its partner at idx + 1.
                If (m_SetData.Mode = MODE_STEREO And _
                    m_SetData.Inputs.StereoLink(idx)) Then

                    m_SetData.Inputs.Item(idx + 1).D001.Sensitivity = _
                        newSensitivity
                    ' Refreshes only the partner's combo so it shows the copied value; this
                    ' channel's own combo already shows it.
                    UpdateSensitivity(idx + 1)
                End If
            End If
        End If
    End Sub

    Private Sub ComboBoxBass_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
                                    Handles ComboBoxBass1.SelectedIndexChanged, _
                                            ComboBoxBass2.SelectedIndexChanged, _
                                            ComboBoxBass3.SelectedIndexChanged, _
                                            ComboBoxBass4.SelectedIndexChanged, _
                                            ComboBoxBass5.SelectedIndexChanged, _
                                            ComboBoxBass6.SelectedIndexChanged, _
                                            ComboBoxBass7.SelectedIndexChanged, _
                                            ComboBoxBass8.SelectedIndexChanged

        Dim cmb As ComboBox
        Dim idx, num, bass As Integer

        If Not (m_SetData Is Nothing) Then
            cmb = DirectCast(sender, ComboBox)
            num = GetStringNumber(cmb.Name)
            idx = num - 1
            If (cmb.SelectedIndex < 0) Then
                Return
            End If
            ' The value is the position in m_ToneBassTrebleItems, not in the combo, whose list
            ' runs in reverse: the top entry "+12" stores 24, "0" stores 12 and the bottom "-12"
            ' stores 0.
            bass = Array.IndexOf(m_ToneBassTrebleItems, cmb.SelectedItem)
            If (m_SetData.Inputs.Item(idx).D001.Tone.Bass <> bass) Then
                m_SetData.Inputs.Item(idx).D001.Tone.Bass = bass
                If (m_SetData.Mode = MODE_STEREO And _
                    m_SetData.Inputs.StereoLink(idx)) Then

                    m_SetData.Inputs.Item(idx + 1).D001.Tone.Bass = bass
                    ' Redraws the partner's bass combo, whose handler then finds the value
                    ' unchanged and stops.
                    UpdateToneBass(idx + 1)
                End If
            End If
        End If
    End Sub
    Private Sub ComboBoxTreble_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
                                    Handles ComboBoxTreble1.SelectedIndexChanged, _
                                            ComboBoxTreble2.SelectedIndexChanged, _
                                            ComboBoxTreble3.SelectedIndexChanged, _
                                            ComboBoxTreble4.SelectedIndexChanged, _
                                            ComboBoxTreble5.SelectedIndexChanged, _
                                            ComboBoxTreble6.SelectedIndexChanged, _
                                            ComboBoxTreble7.SelectedIndexChanged, _
                                            ComboBoxTreble8.SelectedIndexChanged

        Dim cmb As ComboBox
        Dim idx, num, treble As Integer

        If Not (m_SetData Is Nothing) Then
            cmb = DirectCast(sender, ComboBox)
            num = GetStringNumber(cmb.Name)
            idx = num - 1
            If (cmb.SelectedIndex < 0) Then
                Return
            End If
            ' Same index rule as bass: the stored treble is the position in m_ToneBassTrebleItems,
            ' 12 meaning 0 dB.
            treble = Array.IndexOf(m_ToneBassTrebleItems, cmb.SelectedItem)
            If (m_SetData.Inputs.Item(idx).D001.Tone.Treble <> treble) Then
                m_SetData.Inputs.Item(idx).D001.Tone.Treble = treble
                If (m_SetData.Mode = MODE_STEREO And _
                    m_SetData.Inputs.StereoLink(idx)) Then

                    m_SetData.Inputs.Item(idx + 1).D001.Tone.Treble = treble
                    ' Redraws the partner's treble combo; the echo event for idx + 1 sees no
                    ' change.
                    UpdateToneTreble(idx + 1)
                End If
            End If
        End If
    End Sub
    Private Sub CheckBoxLoudness_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
                                    Handles CheckBoxLoudness1.CheckedChanged, _
                                            CheckBoxLoudness2.CheckedChanged, _
                                            CheckBoxLoudness3.CheckedChanged, _
                                            CheckBoxLoudness4.CheckedChanged, _
                                            CheckBoxLoudness5.CheckedChanged, _
                                            CheckBoxLoudness6.CheckedChanged, _
                                            CheckBoxLoudness7.CheckedChanged, _
                                            CheckBoxLoudness8.CheckedChanged

        Dim chk As CheckBox
        Dim idx, num As Integer

        If Not (m_SetData Is Nothing) Then
            chk = DirectCast(sender, CheckBox)
            num = GetStringNumber(chk.Name)
            idx = num - 1
            ' Setting Checked in UpdateLoudness raises this event as well; the comparison keeps
            ' that refresh from writing or propagating again.
            If (m_SetData.Inputs.Item(idx).D001.Loudness.OnOff <> chk.Checked) Then
                m_SetData.Inputs.Item(idx).D001.Loudness.OnOff = chk.Checked
                If (m_SetData.Mode = MODE_STEREO And _
                    m_SetData.Inputs.StereoLink(idx)) Then

                    m_SetData.Inputs.Item(idx + 1).D001.Loudness.OnOff = chk.Checked
                    ' Only the partner checkbox needs redrawing; this one already shows the user's
                    ' click.
                    UpdateLoudness(idx + 1)
                End If
            End If
        End If
    End Sub

    Private Sub PictureBoxTick_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
                                    Handles PictureBoxTick1.MouseDown, _
                                            PictureBoxTick2.MouseDown, _
                                            PictureBoxTick3.MouseDown, _
                                            PictureBoxTick4.MouseDown, _
                                            PictureBoxTick5.MouseDown, _
                                            PictureBoxTick6.MouseDown, _
                                            PictureBoxTick7.MouseDown, _
                                            PictureBoxTick8.MouseDown

        Dim pct As PictureBox
        Dim idx, num As Integer

        If Not (m_SetData Is Nothing) Then
            pct = DirectCast(sender, PictureBox)
            num = GetStringNumber(pct.Name)
            ' Same 1-based name number as the other handlers: PictureBoxTick8 is input index 7.
            idx = num - 1
            ' The odd channel of a linked pair follows its partner, so no drag starts there.
            If (m_SetData.Mode = MODE_STEREO And (idx Mod 2) <> 0 And _
                m_SetData.Inputs.StereoLink(idx)) Then
                Return
            End If
            ' A left press on the tick starts the drag. The point is kept in the tick's own
            ' coordinates; GetDragVolumeValue moves the tick by the pointer's offset from it.
            If (e.Button = Windows.Forms.MouseButtons.Left) Then
                m_MousePoint = New Point(e.X, e.Y)
                m_IsDragging = True
            End If
        End If
    End Sub

    Private Sub PanelVol_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
                                    Handles PanelVol1.MouseDown, _
                                            PanelVol2.MouseDown, _
                                            PanelVol3.MouseDown, _
                                            PanelVol4.MouseDown, _
                                            PanelVol5.MouseDown, _
                                            PanelVol6.MouseDown, _
                                            PanelVol7.MouseDown, _
                                            PanelVol8.MouseDown

        ' The Click that follows reads this point, in the panel's coordinates, to tell whether the
        ' press fell above or below the tick.
        m_MousePoint = New Point(e.X, e.Y)
    End Sub

    Private Sub PictureBoxTick_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
                                    Handles PictureBoxTick1.MouseMove, _
                                            PictureBoxTick2.MouseMove, _
                                            PictureBoxTick3.MouseMove, _
                                            PictureBoxTick4.MouseMove, _
                                            PictureBoxTick5.MouseMove, _
                                            PictureBoxTick6.MouseMove, _
                                            PictureBoxTick7.MouseMove, _
                                            PictureBoxTick8.MouseMove

        Dim pct As PictureBox
        Dim idx, num As Integer

        If Not (m_SetData Is Nothing) Then
            pct = DirectCast(sender, PictureBox)
            num = GetStringNumber(pct.Name)
            idx = num - 1
            If (m_SetData.Mode = MODE_STEREO And (idx Mod 2) <> 0 And _
                m_SetData.Inputs.StereoLink(idx)) Then
                Return
            End If
            ' One flag serves all eight ticks; it is set by a left press and cleared by a left
            ' release, so a move without a press does nothing.
            If (m_IsDragging) Then
                ' The new level comes from the pointer position in the tick's coordinates together
                ' with m_MousePoint from the press.
                m_SetData.Inputs.Item(idx).Volume.Level = _
                    Me.GetDragVolumeValue(idx, New Point(e.X, e.Y))

                ' DisplayVolume moves the tick to match the level and rewrites the dB label; a
                ' level outside 0-161 leaves both unchanged.
                DisplayVolume(idx, m_SetData.Inputs.Item(idx).Volume.Level)

                If (m_SetData.Mode = MODE_STEREO And _
                    m_SetData.Inputs.StereoLink(idx)) Then

                    ' The partner gets the same level as the channel driving it, so the two faders
                    ' of a linked pair always move together.
                    m_SetData.Inputs.Item(idx + 1).Volume.Level = _
                        m_SetData.Inputs.Item(idx).Volume.Level
                    DisplayVolume(idx + 1, m_SetData.Inputs.Item(idx + 1).Volume.Level)
                End If
            End If
        End If
    End Sub

    Private Sub PictureBoxTick_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
                                    Handles PictureBoxTick1.MouseUp, _
                                            PictureBoxTick2.MouseUp, _
                                            PictureBoxTick3.MouseUp, _
                                            PictureBoxTick4.MouseUp, _
                                            PictureBoxTick5.MouseUp, _
                                            PictureBoxTick6.MouseUp, _
                                            PictureBoxTick7.MouseUp, _
                                            PictureBoxTick8.MouseUp

        Dim pct As PictureBox
        Dim idx, num As Integer

        If (m_SetData Is Nothing) Then
            Return
        End If
        pct = DirectCast(sender, PictureBox)
        num = GetStringNumber(pct.Name)
        idx = num - 1
        ' An odd linked tick never set the flag, so its release must not clear a drag that another
        ' tick may own.
        If (m_SetData.Mode = MODE_STEREO And (idx Mod 2) <> 0 And _
            m_SetData.Inputs.StereoLink(idx)) Then
            Return
        End If
        ' Only a left release ends the drag, the same button that started it in
        ' PictureBoxTick_MouseDown.
        If (e.Button = Windows.Forms.MouseButtons.Left) Then
            m_IsDragging = False
        End If
    End Sub

    Private Sub PanelVol_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
                                    Handles PanelVol1.Click, _
                                            PanelVol2.Click, _
                                            PanelVol3.Click, _
                                            PanelVol4.Click, _
                                            PanelVol5.Click, _
                                            PanelVol6.Click, _
                                            PanelVol7.Click, _
                                            PanelVol8.Click

        Dim pnl As Panel
        Dim idx, num As Integer

        If Not (m_SetData Is Nothing) Then
            pnl = DirectCast(sender, Panel)
            num = GetStringNumber(pnl.Name)
            idx = num - 1
            ' Clicks on a follower panel are ignored just as drags on its tick are.
            If (m_SetData.Mode = MODE_STEREO And (idx Mod 2) <> 0 And _
                m_SetData.Inputs.StereoLink(idx)) Then
                Return
            End If
            ' GetClickVolumeValue starts from the current level and uses the press point kept by
            ' PanelVol_MouseDown, so that event must come before this Click.
            m_SetData.Inputs.Item(idx).Volume.Level = _
                Me.GetClickVolumeValue(idx, _
                                        m_SetData.Inputs.Item(idx).Volume.Level)

            DisplayVolume(idx, m_SetData.Inputs.Item(idx).Volume.Level)
            ' Copies the result to the partner exactly as the drag does, keeping a linked pair at
            ' one level.
            If (m_SetData.Mode = MODE_STEREO And _
                m_SetData.Inputs.StereoLink(idx)) Then

                m_SetData.Inputs.Item(idx + 1).Volume.Level = _
                    m_SetData.Inputs.Item(idx).Volume.Level
                DisplayVolume(idx + 1, m_SetData.Inputs.Item(idx + 1).Volume.Level)
            End If
        End If
    End Sub

    '
    'メソッド
    '
    Private Sub InitFormControls()

        Dim msgResource As ResourceManager
        Dim labelItems() As Label
        Dim labelPhantomItems() As Label
        Dim labelLoudnessItems() As Label
        Dim labelVolumeItems() As Label
        Dim pictureItems() As PictureBox
        Dim cmbSensitivityItems(), cmbBassItems(), cmbTrebleItems() As ComboBox
        Dim i, toneValue As Integer

        ' All captions, the dB unit text and the list entries come from this resource set, so the
        ' item lists follow the UI language.
        msgResource = GetMessageResource()
        labelItems = New Label() {LabelVolumeCh1, _
                                    LabelVolumeCh2, _
                                    LabelVolumeCh3, _
                                    LabelVolumeCh4, _
                                    LabelVolumeCh5, _
                                    LabelVolumeCh6, _
                                    LabelVolumeCh7, _
                                    LabelVolumeCh8}
        labelPhantomItems = New Label() {LabelPhantom1, _
                                            LabelPhantom2, _
                                            LabelPhantom3, _
                                            LabelPhantom4, _
                                            LabelPhantom5, _
                                            LabelPhantom6, _
                                            LabelPhantom7, _
                                            LabelPhantom8}
        labelLoudnessItems = New Label() {LabelLoudness1, _
                                            LabelLoudness2, _
                                            LabelLoudness3, _
                                            LabelLoudness4, _
                                            LabelLoudness5, _
                                            LabelLoudness6, _
                                            LabelLoudness7, _
                                            LabelLoudness8}
        labelVolumeItems = New Label() {LabelVol1, _
                                        LabelVol2, _
                                        LabelVol3, _
                                        LabelVol4, _
                                        LabelVol5, _
                                        LabelVol6, _
                                        LabelVol7, _
                                        LabelVol8}
        pictureItems = New PictureBox() {PictureBoxTick1, _
                                            PictureBoxTick2, _
                                            PictureBoxTick3, _
                                            PictureBoxTick4, _
                                            PictureBoxTick5, _
                                            PictureBoxTick6, _
                                            PictureBoxTick7, _
                                            PictureBoxTick8}
        cmbSensitivityItems = New ComboBox() {ComboBoxSensitivity1, _
                                                ComboBoxSensitivity2, _
                                                ComboBoxSensitivity3, _
                                                ComboBoxSensitivity4, _
                                                ComboBoxSensitivity5, _
                                                ComboBoxSensitivity6, _
                                                ComboBoxSensitivity7, _
                                                ComboBoxSensitivity8}
        cmbBassItems = New ComboBox() {ComboBoxBass1, _
                                        ComboBoxBass2, _
                                        ComboBoxBass3, _
                                        ComboBoxBass4, _
                                        ComboBoxBass5, _
                                        ComboBoxBass6, _
                                        ComboBoxBass7, _
                                        ComboBoxBass8}
        cmbTrebleItems = New ComboBox() {ComboBoxTreble1, _
                                            ComboBoxTreble2, _
                                            ComboBoxTreble3, _
                                            ComboBoxTreble4, _
                                            ComboBoxTreble5, _
                                            ComboBoxTreble6, _
                                            ComboBoxTreble7, _
                                            ComboBoxTreble8}

        'Change size, position of form
        If (Me.Width > SCREEN_WIDTH) Then
            ' A form wider than the screen is shrunk to fit and moved to the left edge so none of
            ' it lies off screen.
            Me.Width = SCREEN_WIDTH
            Me.Left = 0
        End If
        If (Me.Height > SCREEN_HEIGHT) Then
            ' The same fit applies to height, pinning the form to the top edge.
            Me.Height = SCREEN_HEIGHT
            Me.Top = 0
        End If

        Me.Text = msgResource.GetString("TitleVolume")
        LabelSensitivity.Text = msgResource.GetString("Sensitivity")
        LabelBass.Text = msgResource.GetString("Bass")
        LabelTreble.Text = msgResource.GetString("Treble")
        LabelPowerOn.Text = msgResource.GetString("PowerOff")
        ButtonAdjust.Text = msgResource.GetString("ButtonAdjust")
        ButtonClose.Text = msgResource.GetString("ButtonClose")

        For i = 0 To 7
            ' The channel captions use the resource keys "Ch1" through "Ch8".
            labelItems(i).Text = msgResource.GetString("Ch" + (i + 1).ToString())
            labelPhantomItems(i).Text = msgResource.GetString("Phantom")
            labelLoudnessItems(i).Text = msgResource.GetString("Loudness")
        Next

        '電源OFF時コンボボックス
        ReDim m_PowerOnItems(1)
        ' The order here fixes the meaning of the stored PowerOff value: index 0 is the "Delete"
        ' text and index 1 is "Save".
        m_PowerOnItems(0) = msgResource.GetString("Delete")
        m_PowerOnItems(1) = msgResource.GetString("Save")

        '感度コンボボックス
        ReDim m_SensitivityItems(8)
        ' The list has nine entries, indexes 0-8, and a stored sensitivity is one of those
        ' indexes; entry 0 is -10 dB.
        m_SensitivityItems(0) = "-10" + msgResource.GetString("Db")
        For i = 1 To 8
            ' Entries 1-8 step down by 6 dB from -18: i = 1 gives -18, i = 2 gives -24, and i = 8
            ' gives (7 * -6) - 18 = -60.
            m_SensitivityItems(i) = CStr((i - 1) * -6 - 18) + msgResource.GetString("Db")
        Next

        'トーンコンボボックス
        ReDim m_ToneBassTrebleItems(24)
        For i = 0 To 24
            ' Twenty-five entries map index i to i - 12 dB: i = 0 gives -12, i = 12 gives 0 and i
            ' = 24 gives 12.
            toneValue = (i - 12)
            If 0 < toneValue Then
                ' Only positive values get an explicit plus sign, so index 15 reads "+3" while
                ' index 12 reads "0" and index 9 reads "-3".
                m_ToneBassTrebleItems(i) = "+" + toneValue.ToString() + msgResource.GetString("Db")
            Else
                m_ToneBassTrebleItems(i) = toneValue.ToString() + msgResource.GetString("Db")
            End If
        Next

    End Sub

    Private Sub UpdateDisplay()

        Dim i As Integer

        ' The power-off control is shared, so it is drawn once; the per-channel refreshes follow
        ' for indexes 0-7.
        UpdatePowerOn()
        For i = 0 To 7
            UpdateVolume(i)
            UpdatePhantomPower(i)
            UpdateSensitivity(i)
            UpdateToneBass(i)
            UpdateToneTreble(i)
            UpdateLoudness(i)
        Next

    End Sub

    Private Sub UpdatePowerOn()

        Dim visibled As Boolean

        ' Any error in this method, such as a stored PowerOff outside 0-1 rejected by
        ' SelectedIndex, jumps to ERR_FINALLY, which shows a message and skips the visibility
        ' updates.
        On Error GoTo ERR_FINALLY

        visibled = False

        ' The power-off choice is shown only in monaural mode; in other modes its four controls
        ' are hidden and the list is not refilled.
        If (m_SetData.Mode = MODE_MONAURAL) Then

            Me.SetPowerOnComboBox(ComboBoxPowerOn)
            ' Setting the index raises ComboBoxPowerOn_SelectedIndexChanged, which finds the same
            ' value and writes nothing.
            ComboBoxPowerOn.SelectedIndex = m_SetData.Inputs.PowerOff
            visibled = True

        End If
        ComboBoxPowerOn.Visible = visibled
        LabelPowerOn.Visible = visibled
        PictureBoxPowerOn.Visible = visibled
        PanelPowerOn.Visible = visibled
        Exit Sub
ERR_FINALLY:
        MsgBox("ERROR:UpdatePowerOn" & " power on=" & m_SetData.Inputs.PowerOff.ToString())
    End Sub

    Private Sub UpdateVolume(ByVal idx As Integer)

        Dim msgResource As ResourceManager
        Dim panelItems() As Panel
        Dim labelVolumeItems() As Label
        Dim pictureItems() As PictureBox
        Dim visibled, enabled As Boolean

        On Error GoTo ERR_FINALLY
        msgResource = GetMessageResource()
        panelItems = New Panel() {PanelVol1, _
                                    PanelVol2, _
                                    PanelVol3, _
                                    PanelVol4, _
                                    PanelVol5, _
                                    PanelVol6, _
                                    PanelVol7, _
                                    PanelVol8}
        labelVolumeItems = New Label() {LabelVol1, _
                                        LabelVol2, _
                                        LabelVol3, _
                                        LabelVol4, _
                                        LabelVol5, _
                                        LabelVol6, _
                                        LabelVol7, _
                                        LabelVol8}
        pictureItems = New PictureBox() {PictureBoxTick1, _
                                            PictureBoxTick2, _
                                            PictureBoxTick3, _
                                            PictureBoxTick4, _
                                            PictureBoxTick5, _
                                            PictureBoxTick6, _
                                            PictureBoxTick7, _
                                            PictureBoxTick8}
        visibled = False
        enabled = True

        ' The flag set passed here differs from the one the tone, sensitivity, phantom and
        ' loudness refreshes use.
        If m_SetData.EnabledInputCh(idx, True, False, True, True) Then

            ' An active channel gets the normal fader background and its level drawn; an inactive
            ' one gets the masked background, and its label and tick are hidden.
            panelItems(idx).BackgroundImage = _
                DirectCast(msgResource.GetObject("VolPanel"), System.Drawing.Image)

            DisplayVolume(idx, m_SetData.Inputs.Item(idx).Volume.Level)

            visibled = True

            ' The odd channel of a linked stereo pair keeps its tick visible to show the shared
            ' level, but its label is disabled and the mouse handlers ignore it.
            If (m_SetData.Mode = MODE_STEREO And (idx Mod 2) <> 0 And _
                m_SetData.Inputs.StereoLink(idx)) Then

                enabled = False
            End If

        Else
            panelItems(idx).BackgroundImage = _
                DirectCast(msgResource.GetObject("VolPanelMask"), System.Drawing.Image)

        End If
        labelVolumeItems(idx).Visible = visibled
        pictureItems(idx).Visible = visibled
        labelVolumeItems(idx).Enabled = enabled
        Exit Sub
ERR_FINALLY:
        MsgBox("ERROR:UpdateVolume" & " input index=" & idx.ToString() & _
                                ", vol level=" & m_SetData.Inputs.Item(idx).Volume.Level.ToString())

    End Sub
    Private Sub UpdatePhantomPower(ByVal idx As Integer)

        Dim checkBoxPhantomItems() As CheckBox
        Dim labelPhantomItems() As Label
        Dim visibled, enabled As Boolean

        On Error GoTo ERR_FINALLY
        labelPhantomItems = New Label() {LabelPhantom1, _
                                            LabelPhantom2, _
                                            LabelPhantom3, _
                                            LabelPhantom4, _
                                            LabelPhantom5, _
                                            LabelPhantom6, _
                                            LabelPhantom7, _
                                            LabelPhantom8}
        checkBoxPhantomItems = New CheckBox() {CheckBoxPhantom1, _
                                                CheckBoxPhantom2, _
                                                CheckBoxPhantom3, _
                                                CheckBoxPhantom4, _
                                                CheckBoxPhantom5, _
                                                CheckBoxPhantom6, _
                                                CheckBoxPhantom7, _
                                                CheckBoxPhantom8}

        visibled = False
        enabled = True

        ' The phantom checkbox is visible only for channels EnabledInputCh accepts with this flag
        ' set; on other channels it is hidden.
        If m_SetData.EnabledInputCh(idx, True, False, False, False) Then
            checkBoxPhantomItems(idx).Checked = m_SetData.Inputs.Item(idx).D001.PhantomPower

            visibled = True
            ' Unlike the other per-channel controls, phantom power has no odd-channel test, so
            ' both checkboxes of a linked pair are disabled.
            If (m_SetData.Mode = MODE_STEREO And _
                m_SetData.Inputs.StereoLink(idx)) Then

                enabled = False
            End If
        End If
        labelPhantomItems(idx).Visible = visibled
        checkBoxPhantomItems(idx).Visible = visibled
        labelPhantomItems(idx).Enabled = enabled
        checkBoxPhantomItems(idx).Enabled = enabled
        Exit Sub
ERR_FINALLY:
        MsgBox("ERROR:UpdatePhantomPower" & " input index=" & idx.ToString() & _
                                ", phantom power=" & m_SetData.Inputs.Item(idx).D001.PhantomPower.ToString())

    End Sub

    Private Sub UpdateSensitivity(ByVal idx As Integer)

        Dim cmbSensitivityItems() As ComboBox
        Dim visibled, enabled As Boolean

        On Error GoTo ERR_FINALLY
        cmbSensitivityItems = New ComboBox() {ComboBoxSensitivity1, _
                                                ComboBoxSensitivity2, _
                                                ComboBoxSensitivity3, _
                                                ComboBoxSensitivity4, _
                                                ComboBoxSensitivity5, _
                                                ComboBoxSensitivity6, _
                                                ComboBoxSensitivity7, _
                                                ComboBoxSensitivity8}
        visibled = False
        enabled = True

        If (m_SetData.EnabledInputCh(idx, True, False, False, False)) Then

            ' The list is refilled on every refresh and the entry is then chosen by its text,
            ' which raises the change handler with the same index.
            SetSensitivityComboBox(idx, cmbSensitivityItems(idx))
            ' A stored sensitivity outside 0-8 makes this array access fail, and the error path
            ' reports the bad value.
            cmbSensitivityItems(idx).SelectedItem = m_SensitivityItems( _
                                                        m_SetData.Inputs.Item(idx).D001.Sensitivity)

            visibled = True
            ' Only the odd channel of a linked pair is locked; the even one stays editable and
            ' drives the partner through the change handler.
            If (m_SetData.Mode = MODE_STEREO And (idx Mod 2) <> 0 And _
                m_SetData.Inputs.StereoLink(idx)) Then

                enabled = False
            End If
        End If
        cmbSensitivityItems(idx).Visible = visibled
        cmbSensitivityItems(idx).Enabled = enabled
        Exit Sub
ERR_FINALLY:
        MsgBox("ERROR:UpdateSensitivity" & " input index=" & idx.ToString() & _
                                ", sensitivity=" & m_SetData.Inputs.Item(idx).D001.Sensitivity.ToString())

    End Sub
    Private Sub UpdateToneBass(ByVal idx As Integer)

        Dim cmbBassItems() As ComboBox
        Dim visibled, enabled As Boolean

        On Error GoTo ERR_FINALLY
        cmbBassItems = New ComboBox() {ComboBoxBass1, _
                                        ComboBoxBass2, _
                                        ComboBoxBass3, _
                                        ComboBoxBass4, _
                                        ComboBoxBass5, _
                                        ComboBoxBass6, _
                                        ComboBoxBass7, _
                                        ComboBoxBass8}
        visibled = False
        enabled = True

        If m_SetData.EnabledInputCh(idx, True, False, False, False) Then

            ' The combo is rebuilt in reverse order, so the item is chosen by its text instead of
            ' by position.
            SetToneBassTrebleComboBox(idx, cmbBassItems(idx))
            ' A stored bass value outside 0-24 fails here and is reported by ERR_FINALLY.
            cmbBassItems(idx).SelectedItem = m_ToneBassTrebleItems( _
                                                        m_SetData.Inputs.Item(idx).D001.Tone.Bass)

            visibled = True
            If (m_SetData.Mode = MODE_STEREO And (idx Mod 2) <> 0 And _
                m_SetData.Inputs.StereoLink(idx)) Then

                enabled = False
            End If
        End If
        cmbBassItems(idx).Visible = visibled
        cmbBassItems(idx).Enabled = enabled
        Exit Sub
ERR_FINALLY:
        MsgBox("ERROR:UpdateToneBass" & " input index=" & idx.ToString() & _
                                ", tone bass=" & m_SetData.Inputs.Item(idx).D001.Tone.Bass.ToString())

    End Sub

    Private Sub UpdateToneTreble(ByVal idx As Integer)

        Dim cmbTrebleItems() As ComboBox
        Dim visibled, enabled As Boolean

        On Error GoTo ERR_FINALLY
        cmbTrebleItems = New ComboBox() {ComboBoxTreble1, _
                                            ComboBoxTreble2, _
                                            ComboBoxTreble3, _
                                            ComboBoxTreble4, _
                                            ComboBoxTreble5, _
                                            ComboBoxTreble6, _
                                            ComboBoxTreble7, _
                                            ComboBoxTreble8}
        visibled = False
        enabled = True

        If m_SetData.EnabledInputCh(idx, True, False, False, False) Then

            ' Same refill-and-select-by-text as bass, against the shared tone list.
            SetToneBassTrebleComboBox(idx, cmbTrebleItems(idx))
            ' A stored treble value outside 0-24 fails here and is reported by ERR_FINALLY.
            cmbTrebleItems(idx).SelectedItem = m_ToneBassTrebleItems( _
                                                        m_SetData.Inputs.Item(idx).D001.Tone.Treble)

            visibled = True
            If (m_SetData.Mode = MODE_STEREO And (idx Mod 2) <> 0 And _
                m_SetData.Inputs.StereoLink(idx)) Then

                enabled = False
            End If
        End If
        cmbTrebleItems(idx).Visible = visibled
        cmbTrebleItems(idx).Enabled = enabled
        Exit Sub
ERR_FINALLY:
        MsgBox("ERROR:UpdateToneTreble" & " input index=" & idx.ToString() & _
                                ", tone treble=" & m_SetData.Inputs.Item(idx).D001.Tone.Treble.ToString())

    End Sub

    Private Sub UpdateLoudness(ByVal idx As Integer)

        Dim checkBoxLoudnessItems() As CheckBox
        Dim labelLoudnessItems() As Label
        Dim visibled, enabled As Boolean

        On Error GoTo ERR_FINALLY
        labelLoudnessItems = New Label() {LabelLoudness1, _
                                            LabelLoudness2, _
                                            LabelLoudness3, _
                                            LabelLoudness4, _
                                            LabelLoudness5, _
                                            LabelLoudness6, _
                                            LabelLoudness7, _
                                            LabelLoudness8}
        checkBoxLoudnessItems = New CheckBox() {CheckBoxLoudness1, _
                                                CheckBoxLoudness2, _
                                                CheckBoxLoudness3, _
                                                CheckBoxLoudness4, _
                                                CheckBoxLoudness5, _
                                                CheckBoxLoudness6, _
                                                CheckBoxLoudness7, _
                                                CheckBoxLoudness8}

        visibled = False
        enabled = True

        If m_SetData.EnabledInputCh(idx, True, False, False, False) Then

            ' The checkbox is set from the stored flag before its enabled state is decided; the
            ' change handler sees no difference and writes nothing.
            checkBoxLoudnessItems(idx).Checked = m_SetData.Inputs.Item(idx).D001.Loudness.OnOff

            visibled = True
            ' The odd follower's loudness checkbox is greyed out while its even partner stays
            ' active.
            If (m_SetData.Mode = MODE_STEREO And (idx Mod 2) <> 0 And _
                m_SetData.Inputs.StereoLink(idx)) Then

                enabled = False
            End If
        End If
        labelLoudnessItems(idx).Visible = visibled
        checkBoxLoudnessItems(idx).Visible = visibled
        labelLoudnessItems(idx).Enabled = enabled
        checkBoxLoudnessItems(idx).Enabled = enabled
        Exit Sub
ERR_FINALLY:
        MsgBox("ERROR:UpdateLoudness" & " input index=" & idx.ToString() & _
                                ", loudness=" & m_SetData.Inputs.Item(idx).D001.Loudness.OnOff.ToString())

    End Sub

    Private Sub SetPowerOnComboBox(ByRef cmb As ComboBox)

        With cmb
            ' BeginUpdate and EndUpdate hold off repainting while the list is emptied and
            ' refilled.
            .BeginUpdate()
            .Items.Clear()
            .Items.AddRange(m_PowerOnItems)
            .EndUpdate()
        End With
    End Sub

    Private Sub SetSensitivityComboBox(ByVal idx As Integer, ByRef cmb As ComboBox)

        With cmb
            .BeginUpdate()
            .Items.Clear()
            ' All nine sensitivity entries are added in array order, so combo position and stored
            ' index coincide here.
            .Items.AddRange(m_SensitivityItems)
            .EndUpdate()
        End With
    End Sub
    Private Sub SetToneBassTrebleComboBox(ByVal idx As Integer, ByRef cmb As ComboBox)

        Dim i As Integer
        With cmb
            .BeginUpdate()
            .Items.Clear()
            ' The tone list is added from index 24 down, so +12 dB is at the top and -12 dB at the
            ' bottom, like a fader scale.
            For i = 24 To 0 Step -1
                .Items.Add(m_ToneBassTrebleItems(i))
            Next
            .EndUpdate()
        End With
    End Sub

    ''' <summary>
    ''' Snaps a low fader level up to the top of its four-step band. 2-5 give 5, 6-9 give 9, 10-13
    ''' give 13, 14-17 give 17 and 18-21 give 21, so the display shows one dB value per band.
    ''' </summary>
    Private Function AdjustVolume2Step(ByVal ivol As Integer) As Integer

        ' The third branch starts at 8, but 8 and 9 are already taken by the second, so it handles
        ' only 10-13; a value outside 2-21 takes no branch and returns 0.
        If 1 < ivol And ivol <= 5 Then
            AdjustVolume2Step = 5
        ElseIf 6 <= ivol And ivol <= 9 Then
            AdjustVolume2Step = 9
        ElseIf 8 <= ivol And ivol <= 13 Then
            AdjustVolume2Step = 13
        ElseIf 14 <= ivol And ivol <= 17 Then
            AdjustVolume2Step = 17
        ElseIf 18 <= ivol And ivol <= 21 Then
            AdjustVolume2Step = 21
        End If
    End Function

    Private Sub DisplayVolume(ByVal idx As Integer, ByVal fader As Integer)

        Dim volItems() As Label
        Dim pictureItems() As PictureBox
        Dim y As Integer
        Dim strVol As String
        Dim msgResource As ResourceManager
        Dim rate As Double
        Dim vol As Single

        ' An index outside 0-7 or a level outside 0-161 returns at once, leaving the tick and the
        ' label as they were.
        If (idx < 0) Or (idx > 7) Then
            Return
        ElseIf (fader < 0) Or (fader > 161) Then
            Return
        End If

        volItems = New Label() {LabelVol1, _
                                    LabelVol2, _
                                    LabelVol3, _
                                    LabelVol4, _
                                    LabelVol5, _
                                    LabelVol6, _
                                    LabelVol7, _
                                    LabelVol8}
        pictureItems = New PictureBox() {PictureBoxTick1, _
                                            PictureBoxTick2, _
                                            PictureBoxTick3, _
                                            PictureBoxTick4, _
                                            PictureBoxTick5, _
                                            PictureBoxTick6, _
                                            PictureBoxTick7, _
                                            PictureBoxTick8}
        ' Each level step moves the tick 1.5 pixels. Level 161 puts the tick at VOL_Y_MAX, and
        ' level 101 puts it (161 - 101) * 1.5 = 90 pixels lower.
        rate = 1.5
        y = CInt((161 - fader) * rate + VOL_Y_MAX)

        msgResource = GetMessageResource()
        pictureItems(idx).Location = New Point(VOL_X, y)
        ' Level 0 is shown with the resource text "Infinity" instead of a number; the tick still
        ' moves to the bottom of the scale.
        If fader = 0 Then
            volItems(idx).Text = msgResource.GetString("Infinity")
        Else
            ' Levels 2-21 are snapped first: level 7 becomes 9, and -70 + (9 - 1) * 0.5 gives -66.
            If (1 < fader) And (fader <= 21) Then
                fader = AdjustVolume2Step(fader)
                vol = CSng(-70 + (fader - 1) * 0.5)
            ElseIf (21 < fader) And (fader < 61) Then
                ' Between 22 and 60 the half-dB steps are raised to the next whole dB: level 22
                ' gives -59.5, then -59, and level 23 also gives -59, so those levels show whole
                ' dB in pairs.
                vol = CSng(-70 + (fader - 1) * 0.5)
                If (vol - CInt(vol)) <> 0 Then
                    vol = CSng(vol + 0.5)
                End If
            Else
                ' Level 1 and levels 61-161 use the plain formula in 0.5 dB steps: level 1 gives
                ' -70, level 62 gives -39.5 and level 161 gives +10.
                vol = CSng(-70 + (fader - 1) * 0.5)
            End If

            ' Whole values get ".0" appended so every label has one decimal, as in "-60.0" next to
            ' "-39.5"; the unit text follows from the resources.
            If (vol - CInt(vol)) = 0 Then
                strVol = vol.ToString() + ".0" + msgResource.GetString("Db")
            Else
                strVol = vol.ToString() + msgResource.GetString("Db")
            End If
            volItems(idx).Text = strVol
        End If

    End Sub

    '
    'ADJUST: each queues one command on m_AdjustData; the channel byte is the input 0-7
    '
    Private Sub AdjustPhantomPowerSetting(ByVal idx As Integer, ByVal onoff As Boolean)
        ' The channel number sent is the input index offset by GeneralConst.InputChIndex, and the
        ' flag goes out as 1 for on and 0 for off.
        m_AdjustData.AddCommand(ClassAdjustData.CMD_PHANTOM_POWER, GeneralConst.InputChIndex + idx, If(onoff, 1, 0))
    End Sub

    Private Sub AdjustChannelFaderGain(ByVal idx As Integer, ByVal level As Integer)
        ' The raw fader level 0-161 is sent, not the dB value that DisplayVolume shows.
        m_AdjustData.AddCommand(ClassAdjustData.CMD_FADER_GAIN, GeneralConst.InputChIndex + idx, level)
    End Sub

    Private Sub AdjustToneControlBass(ByVal idx As Integer, ByVal bass As Integer)
        ' The bass value is the tone-list index 0-24, where 12 means 0 dB.
        m_AdjustData.AddCommand(ClassAdjustData.CMD_TONE_BASS, GeneralConst.InputChIndex + idx, bass)
    End Sub

    Private Sub AdjustToneControlTreble(ByVal idx As Integer, ByVal treble As Integer)
        ' Treble is sent as the same 0-24 tone-list index.
        m_AdjustData.AddCommand(ClassAdjustData.CMD_TONE_TREBLE, GeneralConst.InputChIndex + idx, treble)
    End Sub

    Private Sub AdjustLoudnessSetting(ByVal idx As Integer, ByVal onoff As Boolean)
        ' Loudness goes out as 1 or 0, like phantom power.
        m_AdjustData.AddCommand(ClassAdjustData.CMD_LOUDNESS, GeneralConst.InputChIndex + idx, If(onoff, 1, 0))
    End Sub

    Private Sub AdjustSensitivitySetting(ByVal idx As Integer, ByVal sens As Integer)
        ' Sensitivity is sent as its 0-8 list index, not in dB.
        m_AdjustData.AddCommand(ClassAdjustData.CMD_SENSITIVITY, GeneralConst.InputChIndex + idx, sens)
    End Sub

End Class
