' Handles the events of a form whose controls edit the settings held in m_SetData: per-channel
' input and output values, paging, and a few global values. Checkbox and combo-box handlers work
' out their channel as the value GetStringNumber returns for the control's name, less one. They
' write to m_SetData only when the new value differs from the stored one, and in Gate mode with a
' stereo-linked channel they copy it to the next channel and refresh that channel through the
' Update methods. Buttons open modal dialogs that receive m_SetData, and a right-click on a
' channel label loads m_CopyFunc so the context menu can copy or put that channel. Load refreshes
' the display and then records a pre-edit state, Save&Load and Closing consult CheckEditing, and
' the Paint handlers draw channel frames and connector lines.
Partial Public Class FormFishBone
    Inherits System.Windows.Forms.Form

    Private Sub FormFishBone_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        ' Without m_SetData nothing is drawn or recorded, so the controls keep their designer
        ' state. SetPreEditData runs only after UpdateDisplay, so the state it records is the one
        ' reached once the display has been filled in.
        If (m_SetData Is Nothing) Then Exit Sub

        '表示を更新
        UpdateDisplay()

        '初期設定後の状態を記録
        SetPreEditData()

    End Sub

    Private Sub FormFishBone_Closed(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Closed


    End Sub

    '編集が有効なときに閉じようとしたときの処理
    Private Sub FormFishBone_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

        ' In Gate mode, when CheckEditing reports pending edits, closing first asks through the
        ' IOConfClose warning. VB's And evaluates both operands, so CheckEditing is called in
        ' every mode. m_SetData is read here without a Nothing check.
        If (m_SetData.Mode = ModeEnum.Gate And CheckEditing()) Then
            Dim ret As DialogResult = ShowWarning(FormWarning.enumWarning.IOConfClose, Me)
            ' OK cancels this close and runs Save&Load instead. No cancels and leaves the form
            ' open. Any other answer lets the close go on with m_SetData as it stands.
            If (ret = Windows.Forms.DialogResult.OK) Then
                ' Cancel is set before PerformClick, so the form stays open while
                ' ButtonLoadSave_Click shows its dialog. The user has to close again afterwards,
                ' which repeats this check.
                e.Cancel = True
                'Save&Loadボタンを実行
                ButtonLoadSave.PerformClick()
            ElseIf (ret = Windows.Forms.DialogResult.No) Then
                e.Cancel = True
            End If
        End If

    End Sub

    '入力チャンネルの枠線
    Private Sub PanelIn_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles PanelIn1.Paint, _
                                                                                        PanelIn2.Paint, _
                                                                                        PanelIn3.Paint, _
                                                                                        PanelIn4.Paint, _
                                                                                        PanelIn5.Paint, _
                                                                                        PanelIn6.Paint, _
                                                                                        PanelIn7.Paint, _
                                                                                        PanelIn8.Paint

        ' All eight input panels share this handler. sender is the panel being painted, and the
        ' line is drawn in that panel's own client coordinates.
        Dim Panel As Panel = CType(sender, Panel)
        Dim g As Graphics = e.Graphics

        Dim myPen As Pen
        ' A new 2-pixel pen is made on every paint and disposed at the end of the handler, because
        ' paint can run many times.
        myPen = New Pen(Color.LightGray, 2)

        ' Horizontal rule at y = 19 from x = 90 to the panel's right edge. For a panel 400 pixels
        ' wide it runs from (90,19) to (400,19).
        g.DrawLine(myPen, 90, 19, Panel.Width, 19)

        '後始末、Penを解放
        myPen.Dispose()

    End Sub


    '出力チャンネルの枠線
    Private Sub PanelOut_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles PanelOut1.Paint, _
                                                                                         PanelOut2.Paint, _
                                                                                         PanelOut3.Paint, _
                                                                                         PanelOut4.Paint, _
                                                                                         PanelOut5.Paint, _
                                                                                         PanelOut6.Paint, _
                                                                                         PanelOut7.Paint, _
                                                                                         PanelOut8.Paint

        ' All eight output panels share this handler. It draws one rule, then the frames of the
        ' output channel labels.
        Dim Panel As Panel = CType(sender, Panel)
        Dim g As Graphics = e.Graphics

        Dim myPen As Pen
        myPen = New Pen(Color.LightGray, 2)

        ' The rule starts at the left edge and stops 147 pixels short of the right edge, so a
        ' 400-pixel-wide panel gets a line from (0,19) to (253,19).
        g.DrawLine(myPen, 0, 19, Panel.Width - 147, 19)

        '後始末、Penを解放
        myPen.Dispose()

        '出力チャンネルの枠線を描画
        Dim i As Integer

        Dim x1 As Integer
        Dim x2 As Integer
        Dim y1 As Integer
        Dim y2 As Integer

        ' On each output panel's paint, the frames of all eight output labels are drawn with that
        ' panel's Graphics, placed by each label's Left and Top.
        Dim LabelOutCh As Label() = New Label(7) {LabelOutCh1, LabelOutCh2, LabelOutCh3, LabelOutCh4, LabelOutCh5, LabelOutCh6, LabelOutCh7, LabelOutCh8}

        ' The variable is reused for a second, 1-pixel pen in CH_LINE_COLOR. The first pen has
        ' already been disposed above.
        myPen = New Pen(CH_LINE_COLOR, 1)

        For i = 0 To 7
            x1 = LabelOutCh(i).Left
            ' The right edge is Left + Width - 1, the label's last column, while the bottom line
            ' sits at Top + Height. For a label at Left 10, Top 5, 50 wide and 20 high, the frame
            ' spans x 10 to 59 and y 5 to 25.
            x2 = LabelOutCh(i).Left + LabelOutCh(i).Width - 1
            y1 = LabelOutCh(i).Top
            y2 = LabelOutCh(i).Top + LabelOutCh(i).Height

            '左の線
            g.DrawLine(myPen, x1, y1, x1, y2)
            '右の線
            g.DrawLine(myPen, x2, y1, x2, y2)
            '上の線
            g.DrawLine(myPen, x1, y1, x2, y1)
            '下の線
            g.DrawLine(myPen, x1, y2, x2, y2)
        Next

        '後始末、Penを解放
        myPen.Dispose()

    End Sub

    '全体-Paging-OFFボタン
    Private Sub RadioButtonPagingOff_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles RadioButtonPagingOff.CheckedChanged

        ' Paging OFF does nothing while m_SetData is unset.
        If (m_SetData Is Nothing) Then Exit Sub

        Dim RadioButton As RadioButton = CType(sender, RadioButton)
        ' The paging input is captured before anything changes, so the ducker priority row of the
        ' input that was paging can be refreshed.
        Dim OldInput As Integer = m_SetData.Paging.Input

        ' Radio buttons in one group raise CheckedChanged both on the button losing the check and
        ' on the one gaining it. Only the gaining side goes on.
        If (RadioButton.Checked = False) Then Exit Sub


        ' Only a switch from on to off changes the data. Input is kept as it was, so both
        ' UpdateDuckerPriority calls refresh the same channel, the one that was paging.
        If (m_SetData.Paging.OnOff = True) Then
            m_SetData.Paging.OnOff = False

            'duckerのpriorityは変化
            UpdateDuckerPriority(OldInput)
            UpdateDuckerPriority(m_SetData.Paging.Input)
        End If

    End Sub

    '全体-Paging-chボタン
    Private Sub RadioButtonPaging_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles RadioButtonPaging1.CheckedChanged, _
                                                                                                    RadioButtonPaging2.CheckedChanged, _
                                                                                                    RadioButtonPaging3.CheckedChanged, _
                                                                                                    RadioButtonPaging4.CheckedChanged, _
                                                                                                    RadioButtonPaging5.CheckedChanged, _
                                                                                                    RadioButtonPaging6.CheckedChanged, _
                                                                                                    RadioButtonPaging7.CheckedChanged, _
                                                                                                    RadioButtonPaging8.CheckedChanged

        ' The paging channel buttons do nothing while m_SetData is unset.
        If (m_SetData Is Nothing) Then Exit Sub

        Dim RadioButton As RadioButton = CType(sender, RadioButton)
        ' OldInput keeps the paging input from before the change, so the ducker priority rows of
        ' both the old and the new channel are refreshed below.
        Dim OldInput As Integer = m_SetData.Paging.Input
        Dim Index As Integer

        ' As for the OFF button, only the change to checked is acted on.
        If (RadioButton.Checked = False) Then Exit Sub

        ' Index is the value GetStringNumber returns for the button's name, less one. A return of
        ' 3 selects index 2, in the zero-based range used by InputSetModule and the Update
        ' methods.
        Index = GetStringNumber(RadioButton.Name) - 1

        ' Paging goes on with this input. Checking the button that already matches changes
        ' nothing.
        If (m_SetData.Paging.OnOff = False Or m_SetData.Paging.Input <> Index) Then
            ' OnOff and Input are set together, so choosing a channel while paging is off also
            ' switches paging on.
            m_SetData.Paging.OnOff = True
            m_SetData.Paging.Input = Index

            ' A ZP-001 input pages from its own port (trigger 1). VOX (0) is offered on D-001
            ' only, so other inputs leaving trigger 1 or 0 take the contact inputs (2).
            If (m_SetData.InputSetModule(Index) = ModuleCommon.GeneralConst.ModuleZp001) Then
                ' Worked cases: any ZP-001 input gets trigger 1. On other inputs, trigger 1
                ' becomes 2. Trigger 0 stays 0 on a D-001 input and becomes 2 on any other module.
                ' Any other trigger value is left as it is.
                m_SetData.Paging.Trigger = 1
            ElseIf (m_SetData.Paging.Trigger = 1 Or (m_SetData.Paging.Trigger = 0 And m_SetData.InputSetModule(Index) <> ModuleCommon.GeneralConst.ModuleD001)) Then
                m_SetData.Paging.Trigger = 2
            End If

            'duckerのpriorityは変化
            UpdateDuckerPriority(OldInput)
            ' Refreshing OldInput and Index covers both ends of the move. When paging was off and
            ' this same input is picked, both calls refresh one channel.
            UpdateDuckerPriority(Index)
        End If

    End Sub

    '全体-Pagingボタン
    Private Sub ButtonPaging_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonPaging.Click

        ' The paging dialog opens only while paging is on; with paging off the button does
        ' nothing. m_SetData is read without a Nothing check.
        If (m_SetData.Paging.OnOff = True) Then

            'ダイアログを開く
            Dim frm As New FormPaging
            ' ShowDialog blocks until the dialog closes, and a form shown modally is not disposed
            ' when it closes, so Dispose is called here. Every dialog button in this form uses the
            ' same pattern.
            With frm
                .SetData = m_SetData
                .ShowDialog(Me)
                .Dispose()
            End With
        End If

    End Sub

    '全体-->Trigger1
    Private Sub ButtonInTrigger_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonInTrigger1.Click, _
                                                                                            ButtonInTrigger2.Click, _
                                                                                            ButtonInTrigger3.Click, _
                                                                                            ButtonInTrigger4.Click, _
                                                                                            ButtonInTrigger5.Click, _
                                                                                            ButtonInTrigger6.Click, _
                                                                                            ButtonInTrigger7.Click, _
                                                                                            ButtonInTrigger8.Click

        'ダイアログを開く
        Dim frm As New FormTrigger
        ' No channel index is passed, so all eight trigger buttons open the same dialog with only
        ' m_SetData to work from.
        With frm
            .SetData = m_SetData
            .ShowDialog(Me)
            .Dispose()
        End With

    End Sub

    '全体-->Volume
    Private Sub ButtonInVol_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonInVol1.Click, _
                                                                                        ButtonInVol2.Click, _
                                                                                        ButtonInVol3.Click, _
                                                                                        ButtonInVol4.Click, _
                                                                                        ButtonInVol5.Click, _
                                                                                        ButtonInVol6.Click, _
                                                                                        ButtonInVol8.Click, _
                                                                                        ButtonInVol7.Click

        'ダイアログを開く
        Dim frm As New FormVolumeIn
        ' Like the trigger buttons, every input volume button opens one dialog without a channel
        ' index.
        With frm
            .SetData = m_SetData
            .ShowDialog(Me)
            .Dispose()
        End With

    End Sub

    '全体-->EQ
    Private Sub ButtonInEq_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonInEq1.Click, _
                                                                                       ButtonInEq2.Click, _
                                                                                       ButtonInEq3.Click, _
                                                                                       ButtonInEq4.Click, _
                                                                                       ButtonInEq5.Click, _
                                                                                       ButtonInEq6.Click, _
                                                                                       ButtonInEq8.Click, _
                                                                                       ButtonInEq7.Click

        ' EQ is opened per channel. The index derived from the button name is handed to the dialog
        ' before m_SetData.
        Dim Button As Button = CType(sender, Button)
        Dim BtnNo As Integer
        Dim Index As Integer

        ' If GetStringNumber returns 5 for the button's name, BtnNo is 5 and the dialog receives
        ' index 4.
        BtnNo = GetStringNumber(Button.Name)
        Index = BtnNo - 1

        'ダイアログを開く
        Dim frm As New FormEqIn
        With frm
            .Index = Index
            .SetData = m_SetData
            .ShowDialog(Me)
            .Dispose()
        End With

    End Sub

    '全体-->COMP
    Private Sub ButtonInComp_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonInComp1.Click, _
                                                                                          ButtonInComp2.Click, _
                                                                                          ButtonInComp3.Click, _
                                                                                          ButtonInComp4.Click, _
                                                                                          ButtonInComp5.Click, _
                                                                                          ButtonInComp6.Click, _
                                                                                          ButtonInComp8.Click, _
                                                                                          ButtonInComp7.Click

        'ダイアログを開く
        Dim frm As New FormCompIn
        ' All eight input compressor buttons open the same dialog, and no index is passed.
        With frm
            .SetData = m_SetData
            .ShowDialog(Me)
            .Dispose()
        End With

    End Sub


    '全体-->AN
    Private Sub ButtonInAn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonInAn1.Click, _
                                                                                      ButtonInAn2.Click, _
                                                                                      ButtonInAn3.Click, _
                                                                                      ButtonInAn4.Click, _
                                                                                      ButtonInAn5.Click, _
                                                                                      ButtonInAn6.Click, _
                                                                                      ButtonInAn7.Click, _
                                                                                      ButtonInAn8.Click

        ' The AN dialog receives a channel index derived the same way as in the EQ handler.
        Dim Button As Button = CType(sender, Button)
        Dim BtnNo As Integer
        Dim Index As Integer

        BtnNo = GetStringNumber(Button.Name)
        Index = BtnNo - 1

        'ダイアログを開く
        Dim frm As New FormAn
        With frm
            .Index = Index
            .SetData = m_SetData
            .ShowDialog(Me)
            .Dispose()
        End With

    End Sub

    '全体-->ZP
    Private Sub ButtonInZp_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonInZp1.Click, _
                                                                                       ButtonInZp2.Click, _
                                                                                       ButtonInZp3.Click, _
                                                                                       ButtonInZp4.Click, _
                                                                                       ButtonInZp5.Click, _
                                                                                       ButtonInZp6.Click, _
                                                                                       ButtonInZp7.Click, _
                                                                                       ButtonInZp8.Click

        ' The ZP dialog is per channel too: BtnNo less one becomes its Index.
        Dim Button As Button = CType(sender, Button)
        Dim BtnNo As Integer
        Dim Index As Integer

        BtnNo = GetStringNumber(Button.Name)
        Index = BtnNo - 1

        'ダイアログを開く
        Dim frm As New FormZp
        With frm
            .Index = Index
            .SetData = m_SetData
            .ShowDialog(Me)
            .Dispose()
        End With

    End Sub


    '全体-->Volume(Out)
    Private Sub ButtonOutVol_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonOutVol1.Click, _
                                                                                         ButtonOutVol2.Click, _
                                                                                         ButtonOutVol3.Click, _
                                                                                         ButtonOutVol4.Click, _
                                                                                         ButtonOutVol7.Click, _
                                                                                         ButtonOutVol8.Click, _
                                                                                         ButtonOutVol5.Click, _
                                                                                         ButtonOutVol6.Click

        'ダイアログを開く
        Dim frm As New FormVolumeOut
        ' All eight output volume buttons share one dialog and pass no channel index.
        With frm
            .SetData = m_SetData
            .ShowDialog(Me)
            .Dispose()
        End With

    End Sub

    '全体-->EQ(Out)
    Private Sub ButtonOutEq_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonOutEq1.Click, _
                                                                                        ButtonOutEq2.Click, _
                                                                                        ButtonOutEq3.Click, _
                                                                                        ButtonOutEq4.Click, _
                                                                                        ButtonOutEq5.Click, _
                                                                                        ButtonOutEq6.Click, _
                                                                                        ButtonOutEq7.Click, _
                                                                                        ButtonOutEq8.Click

        ' Output EQ is per channel, so the zero-based index from the button name goes to the
        ' dialog.
        Dim Button As Button = CType(sender, Button)
        Dim BtnNo As Integer
        Dim Index As Integer

        BtnNo = GetStringNumber(Button.Name)
        Index = BtnNo - 1

        'ダイアログを開く
        Dim frm As New FormEqOut
        With frm
            .Index = Index
            .SetData = m_SetData
            .ShowDialog(Me)
            .Dispose()
        End With

    End Sub

    '全体-->COMP(Out)
    Private Sub ButtonOutComp_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonOutComp1.Click, _
                                                                                          ButtonOutComp2.Click, _
                                                                                          ButtonOutComp3.Click, _
                                                                                          ButtonOutComp4.Click, _
                                                                                          ButtonOutComp5.Click, _
                                                                                          ButtonOutComp6.Click, _
                                                                                          ButtonOutComp7.Click, _
                                                                                          ButtonOutComp8.Click

        'ダイアログを開く
        Dim frm As New FormCompOut
        ' Every output compressor button opens the same dialog without an index.
        With frm
            .SetData = m_SetData
            .ShowDialog(Me)
            .Dispose()
        End With

    End Sub

    '全体-->Delay
    Private Sub ButtonOutDelay_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonOutDelay1.Click, _
                                                                                           ButtonOutDelay2.Click, _
                                                                                           ButtonOutDelay3.Click, _
                                                                                           ButtonOutDelay4.Click, _
                                                                                           ButtonOutDelay5.Click, _
                                                                                           ButtonOutDelay6.Click, _
                                                                                           ButtonOutDelay7.Click, _
                                                                                           ButtonOutDelay8.Click

        'ダイアログを開く
        Dim frm As New FormDelay
        ' The same holds for delay: any of the eight buttons opens one dialog with m_SetData only.
        With frm
            .SetData = m_SetData
            .ShowDialog(Me)
            .Dispose()
        End With


    End Sub

    'Event-Setボタン
    Private Sub ButtonEvent_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonEvent.Click

        'ダイアログを開く
        Dim frm As New FormEvent
        ' Event settings open in a modal dialog that receives m_SetData.
        With frm
            .SetData = m_SetData
            .ShowDialog(Me)
            .Dispose()
        End With

    End Sub

    '全体-->SaveLoad
    Private Sub ButtonLoadSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonLoadSave.Click

        'ダイアログを開く
        Dim OldEditing As Boolean
        ' The Save&Load dialog is told through Editing whether CheckEditing sees pending edits. It
        ' also receives m_SetData and its current SceneIndex.
        Dim frm As New FormSaveLoad
        With frm
            .Editing = CheckEditing()
            .SetData = m_SetData
            .SceneIndex = m_SetData.SceneIndex
            .ShowDialog(Me)
            ' Editing is read back before Dispose, because the dialog can change it. The value
            ' read back decides below whether a new baseline is recorded.
            OldEditing = .Editing
            .Dispose()
        End With
        ' UpdateDisplay runs after every close of this dialog, so the form shows m_SetData as the
        ' dialog left it.
        UpdateDisplay()

        '他の処理をおこなった場合、設定後の状態を記録
        If (OldEditing = False) Then
            ' When the dialog returns Editing as False, the current state is recorded as the new
            ' pre-edit state. When it returns True, the state recorded earlier at Load or by a
            ' previous call stays in place.
            SetPreEditData()
        End If

    End Sub

    'Closeボタン
    Private Sub ButtonClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonClose.Click
        ' Close raises the Closing event, so the Gate-mode warning about pending edits applies to
        ' this button as well as to the window's own close box.
        Me.Close()
    End Sub

    'PanelMatrix
    Private Sub PanelMatrix_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles PanelMatrix.MouseUp

        'マウスの左クリックの時のみ
        If (e.Button <> System.Windows.Forms.MouseButtons.Left) Then
            ' Only the left button opens a dialog; any other button returns at once.
            Return
        End If

        ' In Vox mode the matrix opens FormZpOut, and only when SubMode is not SubModeOrigin and
        ' at least one slot holds a ZP-001 module; otherwise the click does nothing. Every other
        ' mode opens FormCrosspoint. m_SetData is read without a Nothing check.
        If (m_SetData.Mode = ModeEnum.Vox) Then

            If (m_SetData.SubMode <> GeneralConst.SubModeOrigin) Then
                If (m_SetData.SlotSetModuleCount(ModuleCommon.GeneralConst.ModuleZp001) > 0) Then

                    'ダイアログを開く
                    Dim frm As New FormZpOut
                    With frm
                        .SetData = m_SetData
                        .ShowDialog(Me)
                        .Dispose()
                    End With

                End If
            End If

        Else

            'ダイアログを開く
            Dim frm As New FormCrosspoint
            With frm
                .SetData = m_SetData
                .ShowDialog(Me)
                .Dispose()
            End With

        End If

    End Sub

    'PriorityLevel
    Private Sub ComboBoxPriorityLevel_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBoxPriorityLevel.SelectedIndexChanged

        ' The global priority level does nothing until m_SetData is set.
        If (m_SetData Is Nothing) Then Exit Sub

        Dim ComboBox As ComboBox = CType(sender, ComboBox)
        Dim index As Integer

        Dim Index_2 As Integer
        Dim No As Integer

        No = GetStringNumber(ComboBox.Name)
        Index_2 = No - 1

        '選択がクリアされた場合、データの変更をおこなわずに返す
        If (ComboBox.SelectedIndex < 0) Then Exit Sub

        'コンボボックスが示している値がデータと異なっている場合にデータの値を変更する
        index = Array.IndexOf(m_PriorityLevelItems, ComboBox.SelectedItem)
        ' The stored value is the item's position in m_PriorityLevelItems, found by Array.IndexOf,
        ' not ComboBox.SelectedIndex, so the two indexes need not match. Writing only on a
        ' difference means that reselecting the current value leaves the data untouched.
        If (m_SetData.Inputs.PriorityLevel <> index) Then
            m_SetData.Inputs.PriorityLevel = index
        End If

    End Sub

    'PowerOn
    Private Sub ComboBoxPowerOn_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBoxPowerOn.SelectedIndexChanged

        ' The power-on choice follows the same pattern and stores the selected item's position in
        ' m_PowerOnItems.
        If (m_SetData Is Nothing) Then Exit Sub

        Dim ComboBox As ComboBox = CType(sender, ComboBox)
        Dim index As Integer

        Dim Index_2 As Integer
        Dim No As Integer

        No = GetStringNumber(ComboBox.Name)
        Index_2 = No - 1

        '選択がクリアされた場合、データの変更をおこなわずに返す
        If (ComboBox.SelectedIndex < 0) Then Exit Sub

        'コンボボックスが示している値がデータと異なっている場合にデータの値を変更する
        index = Array.IndexOf(m_PowerOnItems, ComboBox.SelectedItem)
        ' PowerOn is one value in Inputs, whichever combo raised the event.
        If (m_SetData.Inputs.PowerOn <> index) Then
            m_SetData.Inputs.PowerOn = index
        End If

    End Sub

    '入力ch-->Priority
    Private Sub ComboBoxInPriority_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBoxInPriority1.SelectedIndexChanged, _
                                                                                                          ComboBoxInPriority2.SelectedIndexChanged, _
                                                                                                          ComboBoxInPriority3.SelectedIndexChanged, _
                                                                                                          ComboBoxInPriority4.SelectedIndexChanged, _
                                                                                                          ComboBoxInPriority5.SelectedIndexChanged, _
                                                                                                          ComboBoxInPriority6.SelectedIndexChanged, _
                                                                                                          ComboBoxInPriority7.SelectedIndexChanged, _
                                                                                                          ComboBoxInPriority8.SelectedIndexChanged

        ' Per-channel priority. The channel comes from the combo's name, and nothing is changed
        ' while the selection is cleared.
        If (m_SetData Is Nothing) Then Exit Sub

        Dim ComboBox As ComboBox = CType(sender, ComboBox)
        Dim index As Integer

        Dim Index_2 As Integer
        Dim No As Integer

        No = GetStringNumber(ComboBox.Name)
        Index_2 = No - 1

        '選択がクリアされた場合、データの変更をおこなわずに返す
        If (ComboBox.SelectedIndex < 0) Then Exit Sub

        'コンボボックスが示している値がデータと異なっている場合にデータの値を変更する
        index = Array.IndexOf(m_InPriorityItems, ComboBox.SelectedItem)
        ' Priority is per channel and stored as the position in m_InPriorityItems, 7 for "8".
        If (m_SetData.Inputs(Index_2).Priority <> index) Then
            ' Unlike the VOX, ducker and NOM handlers, this handler writes priority to this
            ' channel only, even when the channel is stereo-linked in Gate mode.
            m_SetData.Inputs(Index_2).Priority = index

            ' The power-on list offers only the inputs at priority 8, so it is rebuilt.
            UpdatePowerOn()
        End If

    End Sub

    '入力ch-->VOX-OnOff
    Private Sub CheckBoxVox_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxVox1.CheckedChanged, _
                                                                                                 CheckBoxVox2.CheckedChanged, _
                                                                                                 CheckBoxVox3.CheckedChanged, _
                                                                                                 CheckBoxVox4.CheckedChanged, _
                                                                                                 CheckBoxVox5.CheckedChanged, _
                                                                                                 CheckBoxVox6.CheckedChanged, _
                                                                                                 CheckBoxVox7.CheckedChanged, _
                                                                                                 CheckBoxVox8.CheckedChanged

        ' VOX on/off for one input's D001 settings does nothing while m_SetData is unset.
        If (m_SetData Is Nothing) Then Exit Sub

        Dim CheckBox As CheckBox = CType(sender, CheckBox)

        Dim index As Integer
        Dim Index_2 As Integer
        Dim No As Integer

        No = GetStringNumber(CheckBox.Name)
        ' For a return of 4 from GetStringNumber, Index_2 is 3, the zero-based channel used for
        ' Inputs and the Update methods.
        Index_2 = No - 1

        Dim ComboATbl() As ComboBox = New ComboBox(7) {ComboBoxVoxA1, _
                                                       ComboBoxVoxA2, _
                                                       ComboBoxVoxA3, _
                                                       ComboBoxVoxA4, _
                                                       ComboBoxVoxA5, _
                                                       ComboBoxVoxA6, _
                                                       ComboBoxVoxA7, _
                                                       ComboBoxVoxA8 _
                                                      }
        Dim ComboBTbl() As ComboBox = New ComboBox(7) {ComboBoxVoxB1, _
                                                       ComboBoxVoxB2, _
                                                       ComboBoxVoxB3, _
                                                       ComboBoxVoxB4, _
                                                       ComboBoxVoxB5, _
                                                       ComboBoxVoxB6, _
                                                       ComboBoxVoxB7, _
                                                       ComboBoxVoxB8 _
                                                      }

        'チェックボックスが示している値がデータと異なっている場合にデータの値を変更する
        If (m_SetData.Inputs(Index_2).D001.Vox.OnOff <> CheckBox.Checked) Then
            ' The write happens only on a real difference. The partner's data is written before
            ' UpdateVoxOnOff, so the partner's own handler finds no difference and writes nothing,
            ' and no loop forms.
            m_SetData.Inputs(Index_2).D001.Vox.OnOff = CheckBox.Checked

            'センシティビティ、リリースタイムは変化する
            UpdateVoxSensitivity(Index_2)
            UpdateVoxReleaseTime(Index_2)

            'データを書き込む入力ch
            If (m_SetData.Mode = ModeEnum.Gate And m_SetData.Inputs.StereoLink(Index_2) = True) Then
                ' In Gate mode with StereoLink(Index_2) set, the value is copied forward to
                ' Index_2 + 1; a change at index 2 also lands at index 3. And evaluates StereoLink
                ' in every mode.
                m_SetData.Inputs(Index_2 + 1).D001.Vox.OnOff = CheckBox.Checked
                UpdateVoxOnOff(Index_2 + 1)
            End If
        End If

    End Sub

    '入力ch-->VOX-Sensitivity
    Private Sub ComboBoxVoxA_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBoxVoxA2.SelectedIndexChanged, _
                                                                                                        ComboBoxVoxA3.SelectedIndexChanged, _
                                                                                                        ComboBoxVoxA4.SelectedIndexChanged, _
                                                                                                        ComboBoxVoxA5.SelectedIndexChanged, _
                                                                                                        ComboBoxVoxA6.SelectedIndexChanged, _
                                                                                                        ComboBoxVoxA7.SelectedIndexChanged, _
                                                                                                        ComboBoxVoxA8.SelectedIndexChanged, _
                                                                                                        ComboBoxVoxA1.SelectedIndexChanged

        ' VOX sensitivity is per channel and is ignored while the selection is cleared.
        If (m_SetData Is Nothing) Then Exit Sub

        Dim ComboBox As ComboBox = CType(sender, ComboBox)
        Dim index As Integer

        Dim Index_2 As Integer
        Dim No As Integer

        No = GetStringNumber(ComboBox.Name)
        Index_2 = No - 1

        '選択がクリアされた場合、データの変更をおこなわずに返す
        If (ComboBox.SelectedIndex < 0) Then Exit Sub

        'コンボボックスが示している値がデータと異なっている場合にデータの値を変更する
        index = Array.IndexOf(m_VoxSensitivityItems, ComboBox.SelectedItem)
        If (m_SetData.Inputs(Index_2).D001.Vox.Sensitivity <> index) Then

            ' Sensitivity is stored as the selected item's position in m_VoxSensitivityItems. On a
            ' linked pair in Gate mode the same position is written to Index_2 + 1, and that
            ' channel's combo is refreshed.
            m_SetData.Inputs(Index_2).D001.Vox.Sensitivity = index

            'データを書き込む入力ch
            If (m_SetData.Mode = ModeEnum.Gate And m_SetData.Inputs.StereoLink(Index_2) = True) Then
                m_SetData.Inputs(Index_2 + 1).D001.Vox.Sensitivity = index
                UpdateVoxSensitivity(Index_2 + 1)
            End If
        End If

    End Sub

    '入力ch-->VOX-ReleaseTime
    Private Sub ComboBoxVoxB_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBoxVoxB2.SelectedIndexChanged, _
                                                                                                       ComboBoxVoxB3.SelectedIndexChanged, _
                                                                                                       ComboBoxVoxB4.SelectedIndexChanged, _
                                                                                                       ComboBoxVoxB5.SelectedIndexChanged, _
                                                                                                       ComboBoxVoxB6.SelectedIndexChanged, _
                                                                                                       ComboBoxVoxB7.SelectedIndexChanged, _
                                                                                                       ComboBoxVoxB8.SelectedIndexChanged, _
                                                                                                       ComboBoxVoxB1.SelectedIndexChanged

        If (m_SetData Is Nothing) Then Exit Sub

        Dim i As Integer
        Dim ComboBox As ComboBox = CType(sender, ComboBox)
        Dim index As Integer

        Dim Index_2 As Integer
        Dim No As Integer

        No = GetStringNumber(ComboBox.Name)
        Index_2 = No - 1

        Dim ComboBTbl() As ComboBox = New ComboBox(7) {ComboBoxVoxB1, _
                                                       ComboBoxVoxB2, _
                                                       ComboBoxVoxB3, _
                                                       ComboBoxVoxB4, _
                                                       ComboBoxVoxB5, _
                                                       ComboBoxVoxB6, _
                                                       ComboBoxVoxB7, _
                                                       ComboBoxVoxB8 _
                                                      }

        '選択がクリアされた場合、データの変更をおこなわずに返す
        If (ComboBox.SelectedIndex < 0) Then Exit Sub

        'コンボボックスが示している値がデータと異なっている場合にデータの値を変更する
        index = Array.IndexOf(m_VoxReleaseTimeItems, ComboBox.SelectedItem)
        ' Release time is one value in Inputs.VoxReleaseTime for all inputs, whichever combo
        ' raised the event, so no stereo-link copy is made.
        If (m_SetData.Inputs.VoxReleaseTime <> index) Then

            m_SetData.Inputs.VoxReleaseTime = index

            For i = 0 To 7
                ' All eight release-time rows are refreshed so that each combo shows the shared
                ' value.
                UpdateVoxReleaseTime(i)
            Next

        End If

    End Sub

    '入力ch-->Ducker-OnOff
    Private Sub CheckBoxDucker_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxDucker1.CheckedChanged, _
                                                                                                    CheckBoxDucker2.CheckedChanged, _
                                                                                                    CheckBoxDucker3.CheckedChanged, _
                                                                                                    CheckBoxDucker4.CheckedChanged, _
                                                                                                    CheckBoxDucker5.CheckedChanged, _
                                                                                                    CheckBoxDucker6.CheckedChanged, _
                                                                                                    CheckBoxDucker7.CheckedChanged, _
                                                                                                    CheckBoxDucker8.CheckedChanged

        ' Ducker on/off is per channel and does nothing while m_SetData is unset.
        If (m_SetData Is Nothing) Then Exit Sub

        Dim CheckBox As CheckBox = CType(sender, CheckBox)

        Dim index As Integer
        Dim Index_2 As Integer
        Dim No As Integer

        No = GetStringNumber(CheckBox.Name)
        Index_2 = No - 1

        Dim ComboATbl() As ComboBox = New ComboBox(7) {ComboBoxDuckerA1, _
                                                       ComboBoxDuckerA2, _
                                                       ComboBoxDuckerA3, _
                                                       ComboBoxDuckerA4, _
                                                       ComboBoxDuckerA5, _
                                                       ComboBoxDuckerA6, _
                                                       ComboBoxDuckerA7, _
                                                       ComboBoxDuckerA8 _
                                                      }
        Dim ComboBTbl() As ComboBox = New ComboBox(7) {ComboBoxDuckerB1, _
                                                       ComboBoxDuckerB2, _
                                                       ComboBoxDuckerB3, _
                                                       ComboBoxDuckerB4, _
                                                       ComboBoxDuckerB5, _
                                                       ComboBoxDuckerB6, _
                                                       ComboBoxDuckerB7, _
                                                       ComboBoxDuckerB8 _
                                                      }

        'チェックボックスが示している値がデータと異なっている場合にデータの値を変更する
        If (m_SetData.Inputs(Index_2).Ducker.OnOff <> CheckBox.Checked) Then
            ' After the on/off change, the depth and priority rows of this channel are refreshed.
            ' With a Gate-mode link, the partner's on/off data is copied and its checkbox is
            ' updated through UpdateDuckerOnOff.
            m_SetData.Inputs(Index_2).Ducker.OnOff = CheckBox.Checked

            'Depth、Priorityは変化
            UpdateDuckerDepth(Index_2)
            ' This is the same refresh the paging handlers call, so the ducker priority row is
            ' redrawn whenever either ducker on/off or the paging input changes.
            UpdateDuckerPriority(Index_2)

            'データを書き込む入力ch
            If (m_SetData.Mode = ModeEnum.Gate And m_SetData.Inputs.StereoLink(Index_2) = True) Then
                ' The partner's data is set before UpdateDuckerOnOff, so its CheckedChanged
                ' handler sees no difference and writes nothing.
                m_SetData.Inputs(Index_2 + 1).Ducker.OnOff = CheckBox.Checked
                UpdateDuckerOnOff(Index_2 + 1)
            End If
        End If

    End Sub

    '入力ch-->Ducker-Depth
    Private Sub ComboBoxDuckerA_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBoxDuckerA1.SelectedIndexChanged, _
                                                                                                           ComboBoxDuckerA2.SelectedIndexChanged, _
                                                                                                           ComboBoxDuckerA3.SelectedIndexChanged, _
                                                                                                           ComboBoxDuckerA4.SelectedIndexChanged, _
                                                                                                           ComboBoxDuckerA5.SelectedIndexChanged, _
                                                                                                           ComboBoxDuckerA6.SelectedIndexChanged, _
                                                                                                           ComboBoxDuckerA7.SelectedIndexChanged, _
                                                                                                           ComboBoxDuckerA8.SelectedIndexChanged

        ' Ducker depth is per channel and is ignored while the selection is cleared.
        If (m_SetData Is Nothing) Then Exit Sub

        Dim ComboBox As ComboBox = CType(sender, ComboBox)
        Dim index As Integer

        Dim Index_2 As Integer
        Dim No As Integer

        No = GetStringNumber(ComboBox.Name)
        Index_2 = No - 1

        '選択がクリアされた場合、データの変更をおこなわずに返す
        If (ComboBox.SelectedIndex < 0) Then Exit Sub

        'コンボボックスが示している値がデータと異なっている場合にデータの値を変更する
        index = Array.IndexOf(m_DuckerDepthItems, ComboBox.SelectedItem)
        If (m_SetData.Inputs(Index_2).Ducker.Depth <> index) Then
            ' Depth is stored as the selected item's position in m_DuckerDepthItems and copied to
            ' the linked partner in Gate mode.
            m_SetData.Inputs(Index_2).Ducker.Depth = index

            'データを書き込む入力ch
            If (m_SetData.Mode = ModeEnum.Gate And m_SetData.Inputs.StereoLink(Index_2) = True) Then
                m_SetData.Inputs(Index_2 + 1).Ducker.Depth = index
                UpdateDuckerDepth(Index_2 + 1)
            End If
        End If

    End Sub

    '入力ch-->Ducker-Priority
    Private Sub ComboBoxDuckerB_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBoxDuckerB1.SelectedIndexChanged, _
                                                                                                           ComboBoxDuckerB2.SelectedIndexChanged, _
                                                                                                           ComboBoxDuckerB3.SelectedIndexChanged, _
                                                                                                           ComboBoxDuckerB4.SelectedIndexChanged, _
                                                                                                           ComboBoxDuckerB5.SelectedIndexChanged, _
                                                                                                           ComboBoxDuckerB6.SelectedIndexChanged, _
                                                                                                           ComboBoxDuckerB7.SelectedIndexChanged, _
                                                                                                           ComboBoxDuckerB8.SelectedIndexChanged

        If (m_SetData Is Nothing) Then Exit Sub

        Dim ComboBox As ComboBox = CType(sender, ComboBox)
        Dim index As Integer

        Dim Index_2 As Integer
        Dim No As Integer

        No = GetStringNumber(ComboBox.Name)
        Index_2 = No - 1

        '選択がクリアされた場合、データの変更をおこなわずに返す
        If (ComboBox.SelectedIndex < 0) Then Exit Sub

        'コンボボックスが示している値がデータと異なっている場合にデータの値を変更する
        index = Array.IndexOf(m_DuckerPriorityItems, ComboBox.SelectedItem)
        If (m_SetData.Inputs(Index_2).Ducker.Priority <> index) Then
            ' Ducker priority is stored as the position in m_DuckerPriorityItems. A linked partner
            ' in Gate mode receives the same position, and its row is redrawn.
            m_SetData.Inputs(Index_2).Ducker.Priority = index

            'データを書き込む入力ch
            If (m_SetData.Mode = ModeEnum.Gate And m_SetData.Inputs.StereoLink(Index_2) = True) Then
                m_SetData.Inputs(Index_2 + 1).Ducker.Priority = index
                UpdateDuckerPriority(Index_2 + 1)
            End If
        End If

    End Sub

    '入力ch-->NOM-OnOff
    Private Sub CheckBoxNom_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxNom1.CheckedChanged, _
                                                                                                 CheckBoxNom2.CheckedChanged, _
                                                                                                 CheckBoxNom3.CheckedChanged, _
                                                                                                 CheckBoxNom4.CheckedChanged, _
                                                                                                 CheckBoxNom5.CheckedChanged, _
                                                                                                 CheckBoxNom6.CheckedChanged, _
                                                                                                 CheckBoxNom7.CheckedChanged, _
                                                                                                 CheckBoxNom8.CheckedChanged

        ' NOM on/off is per channel and does nothing while m_SetData is unset.
        If (m_SetData Is Nothing) Then Exit Sub

        Dim CheckBox As CheckBox = CType(sender, CheckBox)

        Dim index As Integer
        Dim Index_2 As Integer
        Dim No As Integer

        No = GetStringNumber(CheckBox.Name)
        Index_2 = No - 1

        Dim ComboTbl() As ComboBox = New ComboBox(7) {ComboBoxNom1, _
                                                      ComboBoxNom2, _
                                                      ComboBoxNom3, _
                                                      ComboBoxNom4, _
                                                      ComboBoxNom5, _
                                                      ComboBoxNom6, _
                                                      ComboBoxNom7, _
                                                      ComboBoxNom8 _
                                                     }

        'チェックボックスが示している値がデータと異なっている場合にデータの値を変更する
        If (m_SetData.Inputs(Index_2).Nom.OnOff <> CheckBox.Checked) Then
            ' After the flag changes, this channel's attenuation row is redrawn, since its display
            ' follows the on/off value.
            m_SetData.Inputs(Index_2).Nom.OnOff = CheckBox.Checked

            'NomAttenuationは変化
            UpdateNomAttenuation(Index_2)

            'データを書き込む入力ch
            If (m_SetData.Mode = ModeEnum.Gate And m_SetData.Inputs.StereoLink(Index_2) = True) Then
                ' The partner's data, checkbox and attenuation row are touched here. Its data is
                ' written first, so the compare in its handler stays quiet.
                m_SetData.Inputs(Index_2 + 1).Nom.OnOff = CheckBox.Checked
                UpdateNomOnOff(Index_2 + 1)
                UpdateNomAttenuation(Index_2 + 1)
            End If
        End If

    End Sub

    '入力ch-->NOM-Attenuation
    Private Sub ComboBoxNom_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBoxNom1.SelectedIndexChanged, _
                                                                                                       ComboBoxNom2.SelectedIndexChanged, _
                                                                                                       ComboBoxNom3.SelectedIndexChanged, _
                                                                                                       ComboBoxNom4.SelectedIndexChanged, _
                                                                                                       ComboBoxNom5.SelectedIndexChanged, _
                                                                                                       ComboBoxNom6.SelectedIndexChanged, _
                                                                                                       ComboBoxNom7.SelectedIndexChanged, _
                                                                                                       ComboBoxNom8.SelectedIndexChanged

        ' NOM attenuation is ignored while m_SetData is unset or the selection is cleared.
        If (m_SetData Is Nothing) Then Exit Sub

        Dim i As Integer
        Dim ComboBox As ComboBox = CType(sender, ComboBox)
        Dim index As Integer

        Dim Index_2 As Integer
        Dim No As Integer

        No = GetStringNumber(ComboBox.Name)
        Index_2 = No - 1

        Dim ComboTbl() As ComboBox = New ComboBox(7) {ComboBoxNom1, _
                                                      ComboBoxNom2, _
                                                      ComboBoxNom3, _
                                                      ComboBoxNom4, _
                                                      ComboBoxNom5, _
                                                      ComboBoxNom6, _
                                                      ComboBoxNom7, _
                                                      ComboBoxNom8 _
                                                     }

        '選択がクリアされた場合、データの変更をおこなわずに返す
        If (ComboBox.SelectedIndex < 0) Then Exit Sub

        'コンボボックスが示している値がデータと異なっている場合にデータの値を変更する
        index = Array.IndexOf(m_NomAttenuationItems, ComboBox.SelectedItem)
        If (m_SetData.Inputs.NomAttenuation <> index) Then

            ' Attenuation is one value in Inputs.NomAttenuation for all inputs, so no stereo-link
            ' copy is made.
            m_SetData.Inputs.NomAttenuation = index

            For i = 0 To 7
                ' All eight attenuation rows are redrawn with UpdateNomAttenuation, the same
                ' per-channel refresh the on/off handler uses.
                UpdateNomAttenuation(i)
            Next

        End If

    End Sub

    '入力ch-->Paging-ch
    Private Sub LabelPagingCh_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles LabelPagingCh8.MouseUp, _
                                                                                       LabelPagingCh7.MouseUp, _
                                                                                       LabelPagingCh4.MouseUp, _
                                                                                       LabelPagingCh2.MouseUp, _
                                                                                       LabelPagingCh5.MouseUp, _
                                                                                       LabelPagingCh1.MouseUp, _
                                                                                       LabelPagingCh6.MouseUp, _
                                                                                       LabelPagingCh3.MouseUp

        ' A right-click on the label of an enabled input channel prepares m_CopyFunc and opens the
        ' context menu.
        Dim Label As Label = CType(sender, Label)
        Dim Index As Integer

        Dim No As Integer

        No = GetStringNumber(Label.Name)
        ' A return of 6 from GetStringNumber gives Index 5. The EnabledInputCh check runs before
        ' the button test, so clicks on a disabled channel are ignored for every button.
        Index = No - 1

        '入力chが無効化されている場合のスルー
        If (m_SetData.EnabledInputCh(Index, True, True, True, True) = False) Then Exit Sub

        'マウスの右クリックの時のみ
        If (e.Button = System.Windows.Forms.MouseButtons.Right) Then
            ' m_CopyFunc receives the type, index and data before the menu opens. Copy and Put
            ' later act on whatever the last right-click stored.
            m_CopyFunc.Type = ModuleCommon.INPUT
            m_CopyFunc.Index = Index
            m_CopyFunc.SetData = m_SetData
            ' The point passed is e.X, e.Y, which is relative to the label that was clicked.
            ShowContextMenu(sender, New Point(e.X, e.Y))
        End If

    End Sub

    '出力ch-->Nom-ch
    Private Sub LabelOutCh_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles LabelOutCh2.MouseUp, _
                                                                                      LabelOutCh3.MouseUp, _
                                                                                      LabelOutCh5.MouseUp, _
                                                                                      LabelOutCh6.MouseUp, _
                                                                                      LabelOutCh7.MouseUp, _
                                                                                      LabelOutCh8.MouseUp, _
                                                                                      LabelOutCh1.MouseUp, _
                                                                                      LabelOutCh4.MouseUp


        ' Output labels work the same way, but use EnabledOutputCh and OUTPUT as the copy type.
        Dim Label As Label = CType(sender, Label)
        Dim Index As Integer

        Dim No As Integer

        No = GetStringNumber(Label.Name)
        Index = No - 1

        '出力chが無効化されている場合のスルー
        If (m_SetData.EnabledOutputCh(Index, True) = False) Then Exit Sub

        'マウスの右クリックの時のみ
        If (e.Button = System.Windows.Forms.MouseButtons.Right) Then
            ' With the OUTPUT type, MenuItemPut_Click refreshes no rows after Put.
            m_CopyFunc.Type = ModuleCommon.OUTPUT
            m_CopyFunc.Index = Index
            m_CopyFunc.SetData = m_SetData
            ShowContextMenu(sender, New Point(e.X, e.Y))
        End If

    End Sub

    'ContextMenu-Copy
    Private Sub MenuItemCopy_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItemCopy.Click

        ' Copies the channel chosen by the last right-click on a paging or output label.
        m_CopyFunc.Copy()

    End Sub

    'ContextMenu-Put
    Private Sub MenuItemPut_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItemPut.Click

        ' Put writes into m_SetData first. The input rows are redrawn afterwards so they show the
        ' new data.
        m_CopyFunc.Put()

        '更新
        If (m_CopyFunc.Type = ModuleCommon.INPUT) Then

            Dim i As Integer
            ' last starts at the clicked index. For index 2 linked in Gate mode, last becomes 3
            ' and rows 2 and 3 are refreshed; otherwise only row 2 is refreshed.
            Dim last As Integer = m_CopyFunc.Index
            ' In mixer mode Put also writes the linked partner, so its row is redrawn too.
            If (m_SetData.Mode = ModeEnum.Gate And m_SetData.Inputs.StereoLink(last) = True) Then last = last + 1
            ' Each refreshed row covers priority, the three VOX controls, the three ducker
            ' controls and the two NOM controls.
            For i = m_CopyFunc.Index To last
                UpdateInPriority(i)
                'VOX
                UpdateVoxOnOff(i)
                UpdateVoxSensitivity(i)
                UpdateVoxReleaseTime(i)
                'Duker
                UpdateDuckerOnOff(i)
                UpdateDuckerDepth(i)
                UpdateDuckerPriority(i)
                'NOM
                UpdateNomOnOff(i)
                UpdateNomAttenuation(i)
            Next
            ' The power-on list offers only the inputs at priority 8, so it is rebuilt.
            UpdatePowerOn()

        End If

    End Sub

    'PanelPaging
    Private Sub PanelPaging_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles PanelPaging.Paint

        ' Frames the eight paging channel labels with the same geometry as the output labels. In
        ' Gate mode it then draws one connector line.
        Dim g As Graphics = e.Graphics

        '入力チャンネルの枠線を描画
        Dim i As Integer

        Dim x1 As Integer
        Dim x2 As Integer
        Dim y1 As Integer
        Dim y2 As Integer
        Dim myPen As Pen
        Dim LabelPagingCh As Label() = New Label(7) {LabelPagingCh1, LabelPagingCh2, LabelPagingCh3, LabelPagingCh4, LabelPagingCh5, LabelPagingCh6, LabelPagingCh7, LabelPagingCh8}

        myPen = New Pen(CH_LINE_COLOR, 1)

        For i = 0 To 7
            x1 = LabelPagingCh(i).Left
            ' The right line goes on the label's last column and the bottom line one pixel below
            ' its last row, as in PanelOut_Paint.
            x2 = LabelPagingCh(i).Left + LabelPagingCh(i).Width - 1
            y1 = LabelPagingCh(i).Top
            y2 = LabelPagingCh(i).Top + LabelPagingCh(i).Height

            '左の線
            g.DrawLine(myPen, x1, y1, x1, y2)
            '右の線
            g.DrawLine(myPen, x2, y1, x2, y2)
            '上の線
            g.DrawLine(myPen, x1, y1, x2, y1)
            '下の線
            g.DrawLine(myPen, x1, y2, x2, y2)
        Next

        '(全体)-ch/chボタンとダイアログチェックボックスをつなぐ

        If (m_SetData.Mode = ModeEnum.Gate) Then
            '＋系の線
            myPen.Dispose()
            ' The frame pen is disposed before the variable is replaced with a 2-pixel pen of an
            ' explicit RGB colour, and the final Dispose frees whichever pen is current.
            myPen = New Pen(Color.FromArgb(16, 54, 128), 2)

            ' The vertical line sits 6 pixels right of RadioButtonPaging1's left edge and runs
            ' from 2 below its top to 2 below ButtonPaging's top. With Left 20, Top 30 and
            ' ButtonPaging.Top 200, it runs from (26,32) to (26,202).
            x1 = RadioButtonPaging1.Left + 6
            x2 = x1
            y1 = RadioButtonPaging1.Top + 2
            y2 = ButtonPaging.Top + 2
            g.DrawLine(myPen, x1, y1, x2, y2)
        End If

        '後始末、Penを解放
        myPen.Dispose()

    End Sub

End Class
