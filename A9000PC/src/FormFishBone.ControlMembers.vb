' Keeps the per-channel controls of this form in step with the settings object in m_SetData, and
' records and compares a snapshot of those settings. Each Update method takes one channel index
' from 0 to 7 and maps that index to its designer control through a local array. It works out the
' visibility and enabled state from the mode, the installed module and the stereo link, and writes
' each control once. Before a combo box's SelectedItem is set, the matching Set method clears and
' refills it from the shared item arrays. SetPreEditData fills m_PreScene and CheckEditing later
' compares against it, so the snapshot must be taken first.
Option Strict On

Partial Public Class FormFishBone
    Inherits System.Windows.Forms.Form

#Region "Control Members"
    ''' <summary>
    ''' An out-of-range index returns before the error handler is installed, so it leaves every
    ''' control untouched and shows no message.
    ''' </summary>
    Private Sub UpdateDuckerOnOff(ByVal idx As Integer)
        If idx < 0 Or idx > 7 Then Exit Sub
        ' Any runtime error jumps to L_ERROR, which shows a message box and ends the method
        ' without rethrowing. Controls already written before the failure keep their new state.
        On Error GoTo L_ERROR

        ' The array is rebuilt on each call. Dim X(7) gives eight slots, 0 to 7, which matches the
        ' guard above.
        Dim DuckerOnOffArray(7) As CheckBox
        Dim DuckerOnOffEnabled As Boolean
        Dim DuckerOnOffLabelArray(7) As Label
        Dim DuckerOnOffLabelVisible As Boolean

        DuckerOnOffLabelArray(0) = LabelDucker1
        DuckerOnOffLabelArray(1) = LabelDucker2
        DuckerOnOffLabelArray(2) = LabelDucker3
        DuckerOnOffLabelArray(3) = LabelDucker4
        DuckerOnOffLabelArray(4) = LabelDucker5
        DuckerOnOffLabelArray(5) = LabelDucker6
        DuckerOnOffLabelArray(6) = LabelDucker7
        DuckerOnOffLabelArray(7) = LabelDucker8

        DuckerOnOffArray(0) = CheckBoxDucker1
        DuckerOnOffArray(1) = CheckBoxDucker2
        DuckerOnOffArray(2) = CheckBoxDucker3
        DuckerOnOffArray(3) = CheckBoxDucker4
        DuckerOnOffArray(4) = CheckBoxDucker5
        DuckerOnOffArray(5) = CheckBoxDucker6
        DuckerOnOffArray(6) = CheckBoxDucker7
        DuckerOnOffArray(7) = CheckBoxDucker8

        ' The defaults are hidden and enabled, so a channel that fails the gate below ends up
        ' hidden but with Enabled reset to True.
        DuckerOnOffLabelVisible = False
        DuckerOnOffEnabled = True

        ' The checkbox, the depth box and the priority box all pass this same flag set to
        ' EnabledInputCh, so the three ducker controls appear and disappear together. The priority
        ' box additionally requires mixer mode.
        If m_SetData.EnabledInputCh(idx, True, False, True, True) = True Then
            DuckerOnOffArray(idx).Checked = m_SetData.Inputs(idx).Ducker.OnOff
            DuckerOnOffLabelVisible = True
            ' VB's And does not short-circuit, so StereoLink(idx) is read in every mode. Only odd
            ' indexes (1, 3, 5, 7) are greyed out when linked in mixer mode; idx 3 gives 3 Mod 2
            ' = 1.
            If m_SetData.Mode = CtpMode.Mixer And idx Mod 2 <> 0 And m_SetData.Inputs.StereoLink(idx) Then
                DuckerOnOffEnabled = False
            End If
        End If

        ' The label and its checkbox share one visibility flag.
        DuckerOnOffLabelArray(idx).Visible = DuckerOnOffLabelVisible
        DuckerOnOffArray(idx).Visible = DuckerOnOffLabelVisible

        DuckerOnOffArray(idx).Enabled = DuckerOnOffEnabled
        Exit Sub
L_ERROR:
        MsgBox("ERROR:UpdateDuckerOnOff input index=" & idx.ToString & ", ducker on/off=" & m_SetData.Inputs(idx).Ducker.OnOff.ToString)
    End Sub

    Private Sub UpdateDuckerDepth(ByVal idx As Integer)
        If idx < 0 Or idx > 7 Then Exit Sub
        On Error GoTo L_ERROR

        Dim DuckerDepthComboBoxArray(7) As ComboBox
        Dim DuckerDepthComboBoxEnabled As Boolean
        Dim DuckerDepthComboBoxVisible As Boolean

        DuckerDepthComboBoxArray(0) = ComboBoxDuckerA1
        DuckerDepthComboBoxArray(1) = ComboBoxDuckerA2
        DuckerDepthComboBoxArray(2) = ComboBoxDuckerA3
        DuckerDepthComboBoxArray(3) = ComboBoxDuckerA4
        DuckerDepthComboBoxArray(4) = ComboBoxDuckerA5
        DuckerDepthComboBoxArray(5) = ComboBoxDuckerA6
        DuckerDepthComboBoxArray(6) = ComboBoxDuckerA7
        DuckerDepthComboBoxArray(7) = ComboBoxDuckerA8

        DuckerDepthComboBoxVisible = False
        DuckerDepthComboBoxEnabled = True

        If m_SetData.EnabledInputCh(idx, True, False, True, True) = True Then
            ' The list is refilled before selecting so that it holds the same item objects that
            ' m_DuckerDepthItems holds, which lets SelectedItem match by reference. If Depth falls
            ' outside that array's bounds, the error goes to L_ERROR.
            SetDuckerDepthComboBox(idx, DuckerDepthComboBoxArray(idx))
            DuckerDepthComboBoxArray(idx).SelectedItem = m_DuckerDepthItems(m_SetData.Inputs(idx).Ducker.Depth)

            DuckerDepthComboBoxVisible = True

            If m_SetData.Mode = CtpMode.Mixer And idx Mod 2 <> 0 And m_SetData.Inputs.StereoLink(idx) Then
                DuckerDepthComboBoxEnabled = False
            Else
                ' The enabled state follows the stored ducker OnOff, not the checkbox, so the
                ' result does not depend on whether UpdateDuckerOnOff ran first.
                DuckerDepthComboBoxEnabled = m_SetData.Inputs(idx).Ducker.OnOff
            End If
        End If

        DuckerDepthComboBoxArray(idx).Visible = DuckerDepthComboBoxVisible 'OK 09.6.26
        DuckerDepthComboBoxArray(idx).Enabled = DuckerDepthComboBoxEnabled 'OK 09.6.26
        Exit Sub
L_ERROR:
        MsgBox("ERROR:UpdateDuckerDepth input index=" & idx.ToString & ",ducker depth=" & m_SetData.Inputs(idx).Ducker.Depth.ToString)
    End Sub

    ''' <summary>
    ''' Syncs the ducker priority combo box. It is shown only in mixer mode, and only for channels
    ''' passing the enabled check.
    ''' </summary>
    Private Sub UpdateDuckerPriority(ByVal idx As Integer)
        If idx < 0 Or idx > 7 Then Exit Sub
        On Error GoTo L_ERROR

        Dim DuckerPriorityComboBoxArray(7) As ComboBox
        Dim DuckerPriorityComboBoxEnabled As Boolean
        Dim DuckerPriorityComboBoxVisible As Boolean

        DuckerPriorityComboBoxArray(0) = ComboBoxDuckerB1
        DuckerPriorityComboBoxArray(1) = ComboBoxDuckerB2
        DuckerPriorityComboBoxArray(2) = ComboBoxDuckerB3
        DuckerPriorityComboBoxArray(3) = ComboBoxDuckerB4
        DuckerPriorityComboBoxArray(4) = ComboBoxDuckerB5
        DuckerPriorityComboBoxArray(5) = ComboBoxDuckerB6
        DuckerPriorityComboBoxArray(6) = ComboBoxDuckerB7
        DuckerPriorityComboBoxArray(7) = ComboBoxDuckerB8

        DuckerPriorityComboBoxVisible = False
        DuckerPriorityComboBoxEnabled = True

        If m_SetData.EnabledInputCh(idx, True, False, True, True) = True And m_SetData.Mode = CtpMode.Mixer Then
            SetDuckerPriorityComboBox(idx, DuckerPriorityComboBoxArray(idx))
            ' The item list depends on the module. A D001 channel offers P2_Level and PXOR, and
            ' any other module offers only PXOR.
            DuckerPriorityComboBoxArray(idx).SelectedItem = m_DuckerPriorityItems(m_SetData.Inputs(idx).Ducker.Priority)

            DuckerPriorityComboBoxVisible = True

            If m_SetData.Mode = CtpMode.Mixer Then
                ' Comparison binds tighter than And, so this reads as OnOff And (Input = idx). For
                ' example, with paging on and Paging.Input = 2, channel 2's priority box is greyed
                ' out whatever its ducker state. Both halves are always evaluated.
                If (idx Mod 2 <> 0 And m_SetData.Inputs.StereoLink(idx)) Or (m_SetData.Paging.OnOff And m_SetData.Paging.Input = idx) Then
                    DuckerPriorityComboBoxEnabled = False
                Else
                    ' Outside those two cases, the box is usable only while the channel's ducker
                    ' is on.
                    DuckerPriorityComboBoxEnabled = m_SetData.Inputs(idx).Ducker.OnOff
                End If
            End If
        End If

        DuckerPriorityComboBoxArray(idx).Visible = DuckerPriorityComboBoxVisible 'OK 09.6.26
        DuckerPriorityComboBoxArray(idx).Enabled = DuckerPriorityComboBoxEnabled 'OK 09.6.26
        Exit Sub
L_ERROR:
        MsgBox("ERROR:UpdateDuckerPriority input index=" & idx.ToString & ", ducker priority=" & m_SetData.Inputs(idx).Ducker.Priority.ToString)
    End Sub

    ''' <summary>
    ''' Syncs the NOM on/off checkbox. It is shown only in mixer mode, using a different
    ''' EnabledInputCh flag set from the ducker controls.
    ''' </summary>
    Private Sub UpdateNomOnOff(ByVal idx As Integer)
        If idx < 0 Or idx > 7 Then Exit Sub
        On Error GoTo L_ERROR

        Dim NomOnOffArray(7) As CheckBox
        Dim NomOnOffEnabled As Boolean
        Dim NomOnOffLabelArray(7) As Label
        Dim NomOnOffLabelVisible As Boolean

        NomOnOffLabelArray(0) = LabelNom1
        NomOnOffLabelArray(1) = LabelNom2
        NomOnOffLabelArray(2) = LabelNom3
        NomOnOffLabelArray(3) = LabelNom4
        NomOnOffLabelArray(4) = LabelNom5
        NomOnOffLabelArray(5) = LabelNom6
        NomOnOffLabelArray(6) = LabelNom7
        NomOnOffLabelArray(7) = LabelNom8

        NomOnOffArray(0) = CheckBoxNom1
        NomOnOffArray(1) = CheckBoxNom2
        NomOnOffArray(2) = CheckBoxNom3
        NomOnOffArray(3) = CheckBoxNom4
        NomOnOffArray(4) = CheckBoxNom5
        NomOnOffArray(5) = CheckBoxNom6
        NomOnOffArray(6) = CheckBoxNom7
        NomOnOffArray(7) = CheckBoxNom8

        NomOnOffLabelVisible = False
        NomOnOffEnabled = True

        If m_SetData.EnabledInputCh(idx, True, False, False, False) = True And m_SetData.Mode = CtpMode.Mixer Then
            NomOnOffArray(idx).Checked = m_SetData.Inputs(idx).Nom.OnOff
            NomOnOffLabelVisible = True
            ' Unlike the ducker controls, there is no odd-index test here, so both channels of a
            ' linked pair are greyed out, for example idx 2 as well as idx 3.
            If m_SetData.Mode = CtpMode.Mixer And m_SetData.Inputs.StereoLink(idx) Then
                NomOnOffEnabled = False
            End If
        End If

        NomOnOffLabelArray(idx).Visible = NomOnOffLabelVisible 'OK 09.6.26
        NomOnOffArray(idx).Visible = NomOnOffLabelVisible
        NomOnOffArray(idx).Enabled = NomOnOffEnabled

        Exit Sub
L_ERROR:
        MsgBox("ERROR:UpdateNomOnOff input index=" & idx.ToString & ", nom on/off=" & m_SetData.Inputs(idx).Nom.OnOff.ToString)
    End Sub

    ''' <summary>
    ''' Syncs one channel's NOM attenuation combo box, with the same mixer-mode and EnabledInputCh
    ''' gate as UpdateNomOnOff.
    ''' </summary>
    Private Sub UpdateNomAttenuation(ByVal idx As Integer)
        If idx < 0 Or idx > 7 Then Exit Sub
        On Error GoTo L_ERROR

        Dim NomAttenuationComboBoxArray(7) As ComboBox
        Dim NomAttenuationComboBoxEnabled As Boolean
        Dim NomAttenuationComboBoxVisible As Boolean

        NomAttenuationComboBoxArray(0) = ComboBoxNom1
        NomAttenuationComboBoxArray(1) = ComboBoxNom2
        NomAttenuationComboBoxArray(2) = ComboBoxNom3
        NomAttenuationComboBoxArray(3) = ComboBoxNom4
        NomAttenuationComboBoxArray(4) = ComboBoxNom5
        NomAttenuationComboBoxArray(5) = ComboBoxNom6
        NomAttenuationComboBoxArray(6) = ComboBoxNom7
        NomAttenuationComboBoxArray(7) = ComboBoxNom8

        NomAttenuationComboBoxVisible = False
        NomAttenuationComboBoxEnabled = True

        If m_SetData.EnabledInputCh(idx, True, False, False, False) = True And m_SetData.Mode = CtpMode.Mixer Then
            SetNomAttenuationComboBox(idx, NomAttenuationComboBoxArray(idx))
            ' The attenuation is one shared value, Inputs.NomAttenuation, not a per-channel one,
            ' so every visible channel's box shows the same selection.
            NomAttenuationComboBoxArray(idx).SelectedItem = m_NomAttenuationItems(m_SetData.Inputs.NomAttenuation)

            NomAttenuationComboBoxVisible = True

            ' The enabled state starts from this channel's own Nom.OnOff, and the stereo-link test
            ' below can only turn it off.
            NomAttenuationComboBoxEnabled = m_SetData.Inputs(idx).Nom.OnOff
            If m_SetData.Mode = CtpMode.Mixer And m_SetData.Inputs.StereoLink(idx) Then
                NomAttenuationComboBoxEnabled = False
            End If
        End If

        NomAttenuationComboBoxArray(idx).Visible = NomAttenuationComboBoxVisible 'OK 09.6.26
        NomAttenuationComboBoxArray(idx).Enabled = NomAttenuationComboBoxEnabled 'OK 09.6.26
        Exit Sub
L_ERROR:
        MsgBox("ERROR:UpdateNomAttenuation input index=" & idx.ToString & ", nom attenuation=" & m_SetData.Inputs.NomAttenuation.ToString)
    End Sub

    ''' <summary>
    ''' Sets which of the six button rows appear for one input channel from its installed module,
    ''' then greys out the four processing buttons on the odd channel of a linked pair in mixer
    ''' mode.
    ''' </summary>
    Private Sub UpdateInputButtons(ByVal idx As Integer)
        If idx < 0 Or idx > 7 Then Exit Sub
        On Error GoTo L_ERROR

        Dim InAnButtonArray(7) As Button
        Dim InCompButtonArray(7) As Button
        Dim InEqButtonArray(7) As Button
        Dim InTriggerButtonArray(7) As Button
        Dim InVolButtonArray(7) As Button
        Dim InZpButtonArray(7) As Button

        '-----trigger buttons-----
        InTriggerButtonArray(0) = ButtonInTrigger1
        InTriggerButtonArray(1) = ButtonInTrigger2
        InTriggerButtonArray(2) = ButtonInTrigger3
        InTriggerButtonArray(3) = ButtonInTrigger4
        InTriggerButtonArray(4) = ButtonInTrigger5
        InTriggerButtonArray(5) = ButtonInTrigger6
        InTriggerButtonArray(6) = ButtonInTrigger7
        InTriggerButtonArray(7) = ButtonInTrigger8
        '-----volume buttons----
        InVolButtonArray(0) = ButtonInVol1
        InVolButtonArray(1) = ButtonInVol2
        InVolButtonArray(2) = ButtonInVol3
        InVolButtonArray(3) = ButtonInVol4
        InVolButtonArray(4) = ButtonInVol5
        InVolButtonArray(5) = ButtonInVol6
        InVolButtonArray(6) = ButtonInVol7
        InVolButtonArray(7) = ButtonInVol8
        '-----eq buttons-----
        InEqButtonArray(0) = ButtonInEq1
        InEqButtonArray(1) = ButtonInEq2
        InEqButtonArray(2) = ButtonInEq3
        InEqButtonArray(3) = ButtonInEq4
        InEqButtonArray(4) = ButtonInEq5
        InEqButtonArray(5) = ButtonInEq6
        InEqButtonArray(6) = ButtonInEq7
        InEqButtonArray(7) = ButtonInEq8
        '-----comp buttons-----
        InCompButtonArray(0) = ButtonInComp1
        InCompButtonArray(1) = ButtonInComp2
        InCompButtonArray(2) = ButtonInComp3
        InCompButtonArray(3) = ButtonInComp4
        InCompButtonArray(4) = ButtonInComp5
        InCompButtonArray(5) = ButtonInComp6
        InCompButtonArray(6) = ButtonInComp7
        InCompButtonArray(7) = ButtonInComp8
        '-----announce buttons-----
        InAnButtonArray(0) = ButtonInAn1
        InAnButtonArray(1) = ButtonInAn2
        InAnButtonArray(2) = ButtonInAn3
        InAnButtonArray(3) = ButtonInAn4
        InAnButtonArray(4) = ButtonInAn5
        InAnButtonArray(5) = ButtonInAn6
        InAnButtonArray(6) = ButtonInAn7
        InAnButtonArray(7) = ButtonInAn8
        '-----zipper buttons-----
        InZpButtonArray(0) = ButtonInZp1
        InZpButtonArray(1) = ButtonInZp2
        InZpButtonArray(2) = ButtonInZp3
        InZpButtonArray(3) = ButtonInZp4
        InZpButtonArray(4) = ButtonInZp5
        InZpButtonArray(5) = ButtonInZp6
        InZpButtonArray(6) = ButtonInZp7
        InZpButtonArray(7) = ButtonInZp8

        ' Each case sets all six buttons explicitly, so nothing shown for a previous module
        ' survives a module change.
        Select Case m_SetData.InputSetModule(idx)
            Case CtpInputModule.D001
                ' Trigger buttons exist only in Matrix mode, and never in the InputToZone
                ' sub-mode. The same rule repeats for M900 below.
                If m_SetData.Mode = ModeEnum.Vox And m_SetData.SubMode <> CtpSubMode.InputToZone Then
                    InTriggerButtonArray(idx).Visible = True
                Else
                    InTriggerButtonArray(idx).Visible = False 'OK 09.6.26
                End If

                ' D001 shows the volume, EQ and compressor buttons and hides the An and Zp
                ' buttons.
                InVolButtonArray(idx).Visible = True
                InEqButtonArray(idx).Visible = True
                InCompButtonArray(idx).Visible = True
                InAnButtonArray(idx).Visible = False 'OK 09.6.26
                InZpButtonArray(idx).Visible = False 'OK 09.6.26
            ' An001 shows only the An button.
            Case CtpInputModule.An001
                InTriggerButtonArray(idx).Visible = False 'OK 09.6.26
                InVolButtonArray(idx).Visible = False 'OK 09.6.26
                InEqButtonArray(idx).Visible = False 'OK 09.6.26
                InCompButtonArray(idx).Visible = False 'OK 09.6.26
                InAnButtonArray(idx).Visible = True 'OK 09.6.26
                InZpButtonArray(idx).Visible = False 'OK 09.6.26
            ' Zp001 shows the volume and Zp buttons.
            Case CtpInputModule.Zp001
                InTriggerButtonArray(idx).Visible = False 'OK 09.6.26
                InVolButtonArray(idx).Visible = True
                InEqButtonArray(idx).Visible = False 'OK 09.6.26
                InCompButtonArray(idx).Visible = False 'OK 09.6.26
                InAnButtonArray(idx).Visible = False 'OK 09.6.26
                InZpButtonArray(idx).Visible = True

            Case CtpInputModule.M900
                If m_SetData.Mode = ModeEnum.Vox And m_SetData.SubMode <> CtpSubMode.InputToZone Then
                    InTriggerButtonArray(idx).Visible = True
                Else
                    InTriggerButtonArray(idx).Visible = False 'OK 09.6.26
                End If
                ' M900 differs from D001 only in hiding the EQ and compressor buttons.
                InVolButtonArray(idx).Visible = True
                InEqButtonArray(idx).Visible = False 'OK 09.6.26
                InCompButtonArray(idx).Visible = False 'OK 09.6.26
                InAnButtonArray(idx).Visible = False 'OK 09.6.26
                InZpButtonArray(idx).Visible = False

            Case Else
                ' The fallback hides all six, for example for a module value not listed above.
                InTriggerButtonArray(idx).Visible = False 'OK 09.6.26
                InVolButtonArray(idx).Visible = False 'OK 09.6.26
                InEqButtonArray(idx).Visible = False 'OK 09.6.26
                InCompButtonArray(idx).Visible = False 'OK 09.6.26
                InAnButtonArray(idx).Visible = False 'OK 09.6.26
                InZpButtonArray(idx).Visible = False 'OK 09.6.26
        End Select

        ' Only the four buttons named here are ever enabled or disabled. The An and Zp buttons
        ' keep whatever Enabled value they already had. In the linked case, hidden buttons keep
        ' their old Enabled value.
        If m_SetData.Mode = CtpMode.Mixer And idx Mod 2 <> 0 And m_SetData.Inputs.StereoLink(idx) Then
            If InVolButtonArray(idx).Visible = True Then InVolButtonArray(idx).Enabled = False
            If InEqButtonArray(idx).Visible = True Then InEqButtonArray(idx).Enabled = False
            If InCompButtonArray(idx).Visible = True Then InCompButtonArray(idx).Enabled = False
            If InTriggerButtonArray(idx).Visible = True Then InTriggerButtonArray(idx).Enabled = False
        Else
            ' All four are re-enabled whatever their visibility, so a pair that becomes unlinked
            ' is fully restored.
            InVolButtonArray(idx).Enabled = True
            InEqButtonArray(idx).Enabled = True
            InCompButtonArray(idx).Enabled = True
            InTriggerButtonArray(idx).Enabled = True
        End If
        Exit Sub
L_ERROR:
        MsgBox("ERROR:UpdateInputButtons input index=" & idx.ToString)
    End Sub

    ''' <summary>
    ''' Does the same for one output channel's four button rows, keyed on the output module and the
    ''' output stereo link.
    ''' </summary>
    Private Sub UpdateOutputButtons(ByVal idx As Integer)
        If idx < 0 Or idx > 7 Then Exit Sub
        On Error GoTo L_ERROR

        Dim OutCompButtonArray(7) As Button
        Dim OutDelayButtonArray(7) As Button
        Dim OutEqButtonArray(7) As Button
        Dim OutVolButtonArray(7) As Button

        '-----volume buttons-----
        OutVolButtonArray(0) = ButtonOutVol1
        OutVolButtonArray(1) = ButtonOutVol2
        OutVolButtonArray(2) = ButtonOutVol3
        OutVolButtonArray(3) = ButtonOutVol4
        OutVolButtonArray(4) = ButtonOutVol5
        OutVolButtonArray(5) = ButtonOutVol6
        OutVolButtonArray(6) = ButtonOutVol7
        OutVolButtonArray(7) = ButtonOutVol8
        '-----eq buttons-----
        OutEqButtonArray(0) = ButtonOutEq1
        OutEqButtonArray(1) = ButtonOutEq2
        OutEqButtonArray(2) = ButtonOutEq3
        OutEqButtonArray(3) = ButtonOutEq4
        OutEqButtonArray(4) = ButtonOutEq5
        OutEqButtonArray(5) = ButtonOutEq6
        OutEqButtonArray(6) = ButtonOutEq7
        OutEqButtonArray(7) = ButtonOutEq8
        '-----comp buttons-----
        OutCompButtonArray(0) = ButtonOutComp1
        OutCompButtonArray(1) = ButtonOutComp2
        OutCompButtonArray(2) = ButtonOutComp3
        OutCompButtonArray(3) = ButtonOutComp4
        OutCompButtonArray(4) = ButtonOutComp5
        OutCompButtonArray(5) = ButtonOutComp6
        OutCompButtonArray(6) = ButtonOutComp7
        OutCompButtonArray(7) = ButtonOutComp8
        '-----delay buttons-----
        OutDelayButtonArray(0) = ButtonOutDelay1
        OutDelayButtonArray(1) = ButtonOutDelay2
        OutDelayButtonArray(2) = ButtonOutDelay3
        OutDelayButtonArray(3) = ButtonOutDelay4
        OutDelayButtonArray(4) = ButtonOutDelay5
        OutDelayButtonArray(5) = ButtonOutDelay6
        OutDelayButtonArray(6) = ButtonOutDelay7
        OutDelayButtonArray(7) = ButtonOutDelay8

        Select Case m_SetData.OutputSetModule(idx)
            ' Both amplifier modules get the same three buttons. The delay button appears only in
            ' Normal mode.
            Case CtpOutputModule.PowerAmp, CtpOutputModule.SpPowerAmp
                OutVolButtonArray(idx).Visible = True
                OutEqButtonArray(idx).Visible = True
                OutCompButtonArray(idx).Visible = True
                If m_SetData.Mode = CtpMode.Normal Then
                    OutDelayButtonArray(idx).Visible = True
                Else
                    OutDelayButtonArray(idx).Visible = False 'OK 09.6.26
                End If

            ' RemoteLineUp hides all four, just like the fallback case below.
            Case CtpOutputModule.RemoteLineUp
                OutVolButtonArray(idx).Visible = False 'OK 09.6.26
                OutEqButtonArray(idx).Visible = False 'OK 09.6.26
                OutCompButtonArray(idx).Visible = False 'OK 09.6.26
                OutDelayButtonArray(idx).Visible = False 'OK 09.6.26

            Case Else
                OutVolButtonArray(idx).Visible = False 'OK 09.6.26
                OutEqButtonArray(idx).Visible = False 'OK 09.6.26
                OutCompButtonArray(idx).Visible = False 'OK 09.6.26
                OutDelayButtonArray(idx).Visible = False 'OK 09.6.26
        End Select

        ' This test uses Outputs.StereoLink, not the input link used for the input buttons.
        If m_SetData.Mode = CtpMode.Mixer And idx Mod 2 <> 0 And m_SetData.Outputs.StereoLink(idx) Then
            If OutVolButtonArray(idx).Visible = True Then OutVolButtonArray(idx).Enabled = False
            If OutEqButtonArray(idx).Visible = True Then OutEqButtonArray(idx).Enabled = False
            If OutCompButtonArray(idx).Visible = True Then OutCompButtonArray(idx).Enabled = False
            If OutDelayButtonArray(idx).Visible = True Then OutDelayButtonArray(idx).Enabled = False
        Else
            OutVolButtonArray(idx).Enabled = True
            OutEqButtonArray(idx).Enabled = True
            OutCompButtonArray(idx).Enabled = True
            OutDelayButtonArray(idx).Enabled = True
        End If
        Exit Sub
L_ERROR:
        MsgBox("ERROR:UpdateOutputButtons output index=" & idx.ToString)
    End Sub

    ''' <summary>
    ''' Loads the whole m_PriorityLevelItems array in its stored order. The combo box object is only
    ''' changed, never reassigned. BeginUpdate and EndUpdate hold off redrawing while the list is
    ''' rebuilt.
    ''' </summary>
    Private Sub SetPriorityLevelComboBox(ByRef cmb As ComboBox)
        With cmb
            .BeginUpdate()
            .Items.Clear()
            .Items.AddRange(m_PriorityLevelItems)
            .EndUpdate()
        End With
    End Sub

    ''' <summary>
    ''' Lists one entry per input channel that passes this EnabledInputCh flag set and has priority
    ''' P7_Level, then always appends Link last. The row number therefore does not equal the channel
    ''' index: if only channels 2 and 5 qualify, Link is at row 2.
    ''' </summary>
    Private Sub SetPowerOnComboBox(ByRef cmb As ComboBox)
        Dim i As Integer
        With cmb
            .BeginUpdate()
            .Items.Clear()

            For i = 0 To 7
                If m_SetData.EnabledInputCh(i, True, False, False, True) And m_SetData.Inputs(i).Priority = CtpPriority.P7_Level Then
                    ' The entry is found by offset from Input1. Channel 2 uses
                    ' m_PowerOnItems(CtpPowerOn.Input1 + 2).
                    .Items.Add(m_PowerOnItems(CtpPowerOn.Input1 + i))
                End If
            Next
            .Items.Add(m_PowerOnItems(CtpPowerOn.Link))
            .EndUpdate()
        End With
    End Sub

    Private Sub SetInPriorityComboBox(ByVal idx As Integer, ByRef cmb As ComboBox)
        If idx < 0 Or idx > 7 Then Exit Sub
        Dim i As Integer

        With cmb
            .BeginUpdate()
            .Items.Clear()

            ' Zp001 channels do not get the P7_Level entry, so any given priority sits one row
            ' higher in their list than on other modules.
            If m_SetData.InputSetModule(idx) <> CtpInputModule.Zp001 Then
                .Items.Add(m_InPriorityItems(CtpInPriority.P7_Level))
            End If

            ' The entries are added from index 6 down to 0, so the list runs from the highest
            ' index to the lowest.
            For i = 6 To 0 Step -1
                .Items.Add(m_InPriorityItems(i))
            Next
            .EndUpdate()
        End With
    End Sub

    Private Sub SetVoxSensitivityComboBox(ByVal idx As Integer, ByRef cmb As ComboBox)
        If idx < 0 Or idx > 7 Then Exit Sub

        ' The whole array is loaded in stored order, and the list is the same for every valid idx.
        With cmb
            .BeginUpdate()
            .Items.Clear()
            .Items.AddRange(m_VoxSensitivityItems)
            .EndUpdate()
        End With
    End Sub

    Private Sub SetVoxReleaseTimeComboBox(ByVal idx As Integer, ByRef cmb As ComboBox)
        If idx < 0 Or idx > 7 Then Exit Sub
        Dim i As Integer

        With cmb
            .BeginUpdate()
            .Items.Clear()

            ' Eight entries are added in reverse, so stored value v appears at row 7 - v. A
            ' release time of 7 is row 0.
            For i = 7 To 0 Step -1
                .Items.Add(m_VoxReleaseTimeItems(i))
            Next
            .EndUpdate()
        End With
    End Sub

    Private Sub SetDuckerDepthComboBox(ByVal idx As Integer, ByRef cmb As ComboBox)
        If idx < 0 Or idx > 7 Then Exit Sub
        Dim i As Integer

        With cmb
            .BeginUpdate()
            .Items.Clear()

            ' Seven entries are added in reverse, so depth d sits at row 6 - d. A depth of 2 is at
            ' row 4.
            For i = 6 To 0 Step -1
                .Items.Add(m_DuckerDepthItems(i))
            Next
            .EndUpdate()
        End With
    End Sub

    Private Sub SetDuckerPriorityComboBox(ByVal idx As Integer, ByRef cmb As ComboBox)
        If idx < 0 Or idx > 7 Then Exit Sub

        With cmb
            .BeginUpdate()
            .Items.Clear()
            ' Only a D001 input gets the P2_Level entry, which goes above PXOR.
            If m_SetData.InputSetModule(idx) = CtpInputModule.D001 Then
                .Items.Add(m_DuckerPriorityItems(CtpDuckerPriority.P2_Level))
            End If
            .Items.Add(m_DuckerPriorityItems(CtpDuckerPriority.PXOR))
            .EndUpdate()
        End With
    End Sub

    Private Sub SetNomAttenuationComboBox(ByVal idx As Integer, ByRef cmb As ComboBox)
        If idx < 0 Or idx > 7 Then Exit Sub
        Dim i As Integer

        With cmb
            .BeginUpdate()
            .Items.Clear()

            ' Twenty-one entries are added from 20 down to 0, so attenuation a sits at row 20 - a.
            ' For example, a value of 5 is at row 15.
            For i = 20 To 0 Step -1
                .Items.Add(m_NomAttenuationItems(i))
            Next
            .EndUpdate()
        End With
    End Sub

    ''' <summary>
    ''' The Copy and Put items are enabled from m_CopyFunc each time, just before the menu opens.
    ''' DirectCast throws InvalidCastException if obj is not a Control, and pt is taken relative to
    ''' that control.
    ''' </summary>
    Private Sub ShowContextMenu(ByVal obj As Object, ByVal pt As System.Drawing.Point)
        MenuItemCopy.Enabled = m_CopyFunc.EnabledCopy
        MenuItemPut.Enabled = m_CopyFunc.EnabledPut

        ContextMenuEdit.Show(DirectCast(obj, Control), pt)
    End Sub

#End Region

#Region "Curr Data"
    ''' <summary>
    ''' Takes the baseline that CheckEditing compares against, so it must run before any edits are
    ''' made.
    ''' </summary>
    Private Sub SetPreEditData()
        Dim i As Integer

        ' With SceneIndex -1, the current eight inputs, eight outputs and four paging zones are
        ' copied one by one. Otherwise the selected stored scene is copied as a whole.
        If m_SetData.SceneIndex = -1 Then
            For i = 0 To 7
                m_PreScene.CopyInput(i, m_SetData.Inputs(i))
                m_PreScene.CopyOutput(i, m_SetData.Outputs(i))
            Next
            For i = 0 To 3
                m_PreScene.CopyPagingZone(i, m_SetData.Paging.PagingZone(i))
            Next
        Else
            m_PreScene.Copy(m_SetData.Scenes(m_SetData.SceneIndex))
        End If
    End Sub

    ''' <summary>
    ''' Returns True at the first difference from the snapshot. The loops check the 8 inputs, then
    ''' the 8 outputs, then the 4 paging zones, and GoTo LExit skips whatever is left.
    ''' </summary>
    Private Function CheckEditing() As Boolean
        Dim i As Integer
        Dim flgEdit As Boolean

        flgEdit = False
        For i = 0 To 7
            ' These comparisons always read the current m_SetData collections, even when the
            ' snapshot came from a stored scene.
            If m_PreScene.Inputs(i).Equal(m_SetData.Inputs(i)) = False Then
                flgEdit = True
                GoTo LExit
            End If
        Next
        For i = 0 To 7
            If m_PreScene.Output(i).Equal(m_SetData.Outputs(i)) = False Then
                flgEdit = True
                GoTo LExit
            End If
        Next
        For i = 0 To 3
            If m_PreScene.PagingZone(i).Equal(m_SetData.Paging.PagingZone(i)) = False Then
                flgEdit = True
                GoTo LExit
            End If
        Next
LExit:
        Return flgEdit
    End Function

#End Region

    ''' <summary>
    ''' Get and Set just read and write the m_SetData field that every method above uses. Assigning
    ''' it updates no controls, so the Update methods must be run afterwards.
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
