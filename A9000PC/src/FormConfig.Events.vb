' Handles the events of the main configuration form: startup and shutdown, the model, mode,
' sub-mode and module selectors, the channel name, stereo link and key lock controls, and the File
' and communication menus. Every edit is written into m_SetData. m_CmpData holds a copy taken
' after a clean start, a successful open or a successful download, and comparing the two decides
' whether to warn before closing, opening or downloading. Download and upload run through
' ocxSerialComm without blocking: the menu handler sets m_Communication and disables the form, and
' the matching end event reads the result, closes the port, deletes the exchange file, clears the
' flag and enables the form again. The port number and baud rate are read from the current user's
' registry at load and written back on close.
Imports System.IO
Imports Microsoft.Win32
Imports System.Resources

Imports EXCEL = Microsoft.Office.Interop.Excel

Partial Public Class FormConfig
    Inherits System.Windows.Forms.Form

#Region " Initialize Controls "

    ''' <summary>
    ''' Startup runs in a fixed order: single-instance check, Excel start, reset of the set data,
    ''' copy of the baseline, registry read, and only then the display refresh, so the controls show
    ''' the registry's port settings.
    ''' </summary>
    Private Sub FormConfig_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim resources As ResourceManager = GetMessageResource()
        Dim key As RegistryKey

        '多重起動を阻止する
        If UBound(Process.GetProcessesByName(Process.GetCurrentProcess.ProcessName)) > 0 Then
            ' UBound of the process array is the count minus one, so a value above 0 means at
            ' least two processes carry this executable's name, which means another instance is
            ' already running.
            MessageBox.Show(resources.GetString("MessageStartError"), Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Application.Exit()
        End If

        'Excelオブジェクト起動
        Try
            ' A failure to start Excel is swallowed and leaves m_Excel as Nothing. The print menu
            ' then shows MessageExcelError instead of printing, and Closed skips Quit.
            m_Excel = New EXCEL.ApplicationClass()
        Catch ex As Exception
        End Try

        ' An empty file name makes the Save menu open the save dialog instead of overwriting a
        ' file.
        m_SetFileName = ""

        m_SetData = New ClassSetData()
        m_SetData.Clear()
        ' -1 is no index of m_ModeItems, so the first real mode picked in ComboBoxMode differs
        ' from it and goes through CheckChangeMode and the layout setup.
        m_SetData.Mode = -1

        '各コピーデータの初期化
        m_CmpData = New ClassCmpData()
        ' The baseline is taken from the freshly cleared data, so Equal holds until the user edits
        ' something, and an untouched session closes without a warning.
        m_CmpData.Copy(m_SetData)

        m_SelSlotIndex = 0

        'レジストリからデータを取得
        m_Connect = False
        ' m_Communication is true only from the start of a Backup or Restore until its end event.
        ' It blocks closing, starting a second transfer and handling stale end events.
        m_Communication = False

        ' The key is opened for writing. When it is absent, the defaults already in m_SetData.Comm
        ' stay, and each missing value falls back to its current setting through GetValue's
        ' default.
        key = Registry.CurrentUser.OpenSubKey("SOFTWARE\\MELDARIA\\A9000\\", True)
        If Not key Is Nothing Then
            m_SetData.Comm.PortNo = CInt(key.GetValue("PortNo", m_SetData.Comm.PortNo))
            m_SetData.Comm.Baudrate = CInt(key.GetValue("Baudrate", m_SetData.Comm.Baudrate))
            key.Close()
        End If

        ' UpdateDisplay fills the controls first, and then UpdateDisplayEnabled sets which of them
        ' can be used for the current state.
        UpdateDisplay()
        UpdateDisplayEnabled()

    End Sub

    ''' <summary>
    ''' The two checks are separate, and either one can cancel the close. The unsaved-changes
    ''' warning is shown whenever the data differ from the baseline, whether or not a transfer has
    ''' already cancelled the close.
    ''' </summary>
    Private Sub FormConfig_Closing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

        '通信中は画面遷移をはじく
        If m_Communication Then
            e.Cancel = True
        End If

        '現在値とファイルとの比較
        If Not m_CmpData.Equal(m_SetData) Then
            ' Only a Yes answer lets the form close and drop the unsaved changes. Any other answer
            ' keeps it open.
            If ShowWarning(FormWarning.enumWarning.AppClose, Me) <> DialogResult.Yes Then
                e.Cancel = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' The port is closed and Excel quit before the settings are saved. The key is created when
    ''' missing, so the port number and baud rate in m_SetData.Comm at close are always written.
    ''' </summary>
    Private Sub FormConfig_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed

        Dim key As RegistryKey

        CloseCommPort()
        If Not m_Excel Is Nothing Then
            m_Excel.Quit()
        End If

        '通信終了してからレジストリに保存
        key = Registry.CurrentUser.OpenSubKey("SOFTWARE\\MELDARIA\\A9000\\", True)
        If key Is Nothing Then
            key = Registry.CurrentUser.CreateSubKey("SOFTWARE\\MELDARIA\\A9000\\")
        End If
        key.SetValue("PortNo", m_SetData.Comm.PortNo)
        key.SetValue("Baudrate", m_SetData.Comm.Baudrate)
        key.Close()

    End Sub

    ''' <summary>
    ''' The dialog is shown modally with m_SetData and is disposed as soon as it closes.
    ''' </summary>
    Private Sub ButtonEvent_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonEvent.Click

        Dim formEvent As New FormEvent()
        With formEvent
            .SetData = m_SetData
            .ShowDialog(Me)
            .Dispose()
        End With

    End Sub

    ''' <summary>
    ''' Besides the set data, the dialog is given the scene index stored in it, and it is disposed
    ''' after it closes like the other dialogs.
    ''' </summary>
    Private Sub ButtonLoadSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLoadSave.Click

        Dim form As New FormSaveLoad()
        With form
            .SetData = m_SetData
            .SceneIndex = m_SetData.SceneIndex
            .ShowDialog(Me)
            .Dispose()
        End With

    End Sub

    ''' <summary>
    ''' The combo's item is mapped back to a model index by its position in m_ModelItems. Nothing
    ''' happens unless that index differs from m_Model.
    ''' </summary>
    Private Sub ComboBoxModelSelect_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxModelSelect.SelectedIndexChanged

        Dim cmb As ComboBox = CType(sender, ComboBox)
        If cmb.SelectedIndex < 0 Then Exit Sub
        Dim sel As Integer = Array.IndexOf(m_ModelItems, cmb.SelectedItem)
        If m_Model <> sel Then
            If (Not CheckChangeModel(sel)) Then
                ' Putting the old item back raises this handler again. That second run finds the
                ' index equal to m_Model and does nothing, so the refusal leaves the state
                ' unchanged.
                cmb.SelectedItem = m_ModelItems(m_Model)
                Exit Sub
            End If
            m_Model = sel
            UpdateMatrixSubMode()

            UpdateDisplay()
            UpdateDisplayEnabled()
        End If

    End Sub

    ''' <summary>
    ''' A mode change discards the data. SubMode is reset to Normal, everything is cleared, and the
    ''' slot layout is built again for the new mode before the display is redrawn.
    ''' </summary>
    Private Sub ComboBoxMode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxMode.SelectedIndexChanged

        Dim cmb As ComboBox = CType(sender, ComboBox)
        If cmb.SelectedIndex < 0 Then Exit Sub
        Dim sel As Integer = Array.IndexOf(m_ModeItems, cmb.SelectedItem)
        If m_SetData.Mode <> sel Then
            If (Not CheckChangeMode(sel)) Then
                ' As with the model combo, the re-raised event sees the old mode again and exits
                ' without a change.
                cmb.SelectedItem = m_ModeItems(m_SetData.Mode)
                Exit Sub
            End If
            m_SetData.Mode = sel
            m_SetData.SubMode = MatrixSubModeIndex.Normal
            m_SetData.Clear()
            m_SetData.DevelopSlotSetModule()

            UpdateDisplay()
            UpdateDisplayEnabled()
        End If

    End Sub

    ''' <summary>
    ''' Works like the mode combo, but it keeps the mode and refreshes the values only, not the
    ''' enabled state.
    ''' </summary>
    Private Sub ComboBoxMatrixSubMode_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxMatrixSubMode.SelectedIndexChanged

        Dim cmb As ComboBox = CType(sender, ComboBox)
        If cmb.SelectedIndex < 0 Then Exit Sub
        Dim sel As Integer = Array.IndexOf(m_SubModeItems, cmb.SelectedItem)
        If m_SetData.SubMode <> sel Then
            If (Not CheckChangeSubMode(sel)) Then
                cmb.SelectedItem = m_SubModeItems(m_SetData.SubMode)
                Exit Sub
            End If
            m_SetData.SubMode = sel
            m_SetData.Clear()
            m_SetData.DevelopSlotSetModule()

            UpdateDisplay()

        End If

    End Sub

    Private Sub ComboBoxModule_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxModule1.SelectedIndexChanged, ComboBoxModule2.SelectedIndexChanged, ComboBoxModule3.SelectedIndexChanged, ComboBoxModule4.SelectedIndexChanged, ComboBoxModule5.SelectedIndexChanged, ComboBoxModule6.SelectedIndexChanged, ComboBoxModule7.SelectedIndexChanged, ComboBoxModule8.SelectedIndexChanged

        Dim cmb As ComboBox = CType(sender, ComboBox)
        If cmb.SelectedIndex < 0 Then Exit Sub
        ' The slot index comes from the number at the end of the control name, so ComboBoxModule3
        ' edits slot index 2.
        Dim index As Integer = GetStringNumber(cmb.Name) - 1
        ' The item's position in m_ModuleItems is the module code, as SetModuleComboBox lists them.
        Dim sel As Integer = Array.IndexOf(m_ModuleItems, cmb.SelectedItem)
        ' The comparison stops a relayout when the slot's current module is selected again.
        If m_SetData.SlotModule(index) <> sel Then
            'スロットのモジュール
            m_SetData.SlotModule(index) = sel
            ' The channels are laid out again, and the display shows the slot button, the module
            ' lists and the channels of the new layout.
            m_SetData.DevelopSlotSetModule()

            UpdateDisplay()
        End If

    End Sub

    Private Sub ButtonSlot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSlot7.Click, ButtonSlot6.Click, ButtonSlot5.Click, ButtonSlot4.Click, ButtonSlot3.Click, ButtonSlot2.Click, ButtonSlot1.Click, ButtonSlot8.Click

        Dim btn As Button = CType(sender, Button)

        '下段論理にてスロットを選択する
        Dim slot As Integer = GetStringNumber(btn.Name)
        ' The module set in the slot picks the dialog. Input and output modules, including
        ' GeneralConst.ModuleAn001 and GeneralConst.ModuleZp001, open ShowFormFishBone, an
        ' expander opens ShowFormCinCout, and an empty slot opens nothing.
        Select Case m_SetData(slot - 1)
            Case ClassSetData.enumSlotModule.sendInput, _
                ClassSetData.enumSlotModule.sendInputV, _
                ClassSetData.enumSlotModule.sendOutput, _
                ClassSetData.enumSlotModule.sendOutputV, _
                GeneralConst.ModuleAn001, GeneralConst.ModuleZp001
                ShowFormFishBone()
            Case ClassSetData.enumSlotModule.sendExpander
                ShowFormCinCout()
            Case ClassSetData.enumSlotModule.sendNone
        End Select

    End Sub

    Private Sub ButtonMainBodySound_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMainBodySound.Click

        ShowFormFishBone()

    End Sub

    Private Sub ButtonMainBodyControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMainBodyControl.Click

        ShowFormCinCout()

    End Sub

    Private Sub ButtonRemote_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRemote.Click

        ShowFormRemote()

    End Sub

    Private Sub TextBoxInName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxInName1.TextChanged, TextBoxInName2.TextChanged, TextBoxInName3.TextChanged, TextBoxInName4.TextChanged, TextBoxInName5.TextChanged, TextBoxInName6.TextChanged, TextBoxInName7.TextChanged, TextBoxInName8.TextChanged

        Dim txt As TextBox = CType(sender, TextBox)
        Dim index As Integer = GetStringNumber(txt.Name) - 1

        ' Hidden boxes are skipped, so text put into unused channel boxes does not reach
        ' m_SetData.
        If Not txt.Visible Then Exit Sub

        '禁則文字の削除
        CheckName(txt.Text)
        ' CheckName may shorten the text, so the caret is put back at the end so that typing
        ' continues after the last character.
        txt.SelectionStart = txt.TextLength

        '入力部
        m_SetData.Inputs.Name(index) = txt.Text

    End Sub

    ''' <summary>
    ''' Works like the input names, writing the Outputs name of the channel taken from the box's
    ''' number.
    ''' </summary>
    Private Sub TextBoxOutName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxOutName1.TextChanged, TextBoxOutName2.TextChanged, TextBoxOutName3.TextChanged, TextBoxOutName4.TextChanged, TextBoxOutName5.TextChanged, TextBoxOutName6.TextChanged, TextBoxOutName7.TextChanged, TextBoxOutName8.TextChanged

        Dim txt As TextBox = CType(sender, TextBox)
        Dim index As Integer = GetStringNumber(txt.Name) - 1

        If Not txt.Visible Then Exit Sub

        '禁則文字の削除
        CheckName(txt.Text)
        txt.SelectionStart = txt.TextLength

        '出力部
        m_SetData.Outputs.Name(index) = txt.Text

    End Sub

    Private Sub CheckBoxLinkIn_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxInLink1.CheckedChanged, CheckBoxInLink2.CheckedChanged, CheckBoxInLink3.CheckedChanged, CheckBoxInLink4.CheckedChanged

        Dim chk As CheckBox = CType(sender, CheckBox)
        ' Each link box covers a channel pair that starts at an even index. CheckBoxInLink3 gives
        ' (3 - 1) * 2 = 4, so it links channels 4 and 5.
        Dim index As Integer = (GetStringNumber(chk.Name) - 1) * 2

        If m_SetData.Inputs.StereoLink(index) <> chk.Checked Then

            '入力部のリンク
            m_SetData.Inputs.StereoLink(index) = chk.Checked
            m_SetData.Inputs.StereoLink(index + 1) = chk.Checked
            ' Both flags are set before SetInputStereoLink gets the even channel. Then the panels
            ' of both channels' slots are repainted, because the two channels of a pair can sit in
            ' different slots.
            SetInputStereoLink(index)
            UpdateStereoLinkPaint(m_SetData.Inputs.SlotNo(index))
            UpdateStereoLinkPaint(m_SetData.Inputs.SlotNo(index + 1))

        End If

    End Sub

    Private Sub CheckBoxLinkOut_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxOutLink1.CheckedChanged, CheckBoxOutLink2.CheckedChanged, CheckBoxOutLink3.CheckedChanged, CheckBoxOutLink4.CheckedChanged

        Dim chk As CheckBox = CType(sender, CheckBox)
        ' Same pairing as the input links: CheckBoxOutLink2 gives index 2, so it links output
        ' channels 2 and 3.
        Dim index As Integer = (GetStringNumber(chk.Name) - 1) * 2

        If m_SetData.Outputs.StereoLink(index) <> chk.Checked Then

            '出力部のリンク
            m_SetData.Outputs.StereoLink(index) = chk.Checked
            m_SetData.Outputs.StereoLink(index + 1) = chk.Checked
            SetOutputStereoLink(index)
            UpdateStereoLinkPaint(m_SetData.Outputs.SlotNo(index))
            UpdateStereoLinkPaint(m_SetData.Outputs.SlotNo(index + 1))

        End If

    End Sub

    ''' <summary>
    ''' Draws the stereo-link line on a slot panel. It runs in Matrix mode only, and the line is
    ''' drawn only when both channels of the pair are linked.
    ''' </summary>
    Private Sub PanelSlot_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PanelSlot0.Paint, PanelSlot1.Paint, PanelSlot2.Paint, PanelSlot3.Paint, PanelSlot4.Paint, PanelSlot5.Paint, PanelSlot6.Paint, PanelSlot7.Paint, PanelSlot8.Paint

        If m_SetData.Mode <> ClassSetData.enumMode.Matrix Then Exit Sub

        Dim pnl As Panel = CType(sender, Panel)
        Dim slot As Integer = GetStringNumber(pnl.Name)
        Dim g As Graphics = e.Graphics
        Dim pen As New Pen(Color.FromArgb(183, 183, 71), 2.0F)
        Dim index As Integer
        Dim link_index As Integer

        ' PanelSlot0 is mapped to slot index 8, after the eight numbered slots. PanelSlot1 to
        ' PanelSlot8 map to indices 0 to 7.
        If slot = 0 Then
            index = 8
        Else
            index = slot - 1
        End If

        Select Case m_SetData.SlotSetModule(index)
            Case ClassSetData.enumSlotModule.sendInput

                '入力部のリンク
                index = m_SetData.SlotSetInputChIndex(index)
                ' The module's two channels are each other's link partners.
                link_index = index + 1
                ' In this case the module's two channels are each other's partners, so one
                ' horizontal line across the panel marks the link.
                If m_SetData.Inputs.StereoLink(index) And m_SetData.Inputs.StereoLink(link_index) Then
                    g.DrawLine(pen, 355, 12, 600, 12)
                End If

            Case ClassSetData.enumSlotModule.sendInputV

                index = m_SetData.SlotSetInputChIndex(index)
                ' An even channel pairs with the next slot's channel and an odd channel with the
                ' previous one. This panel's slot index is slot - 1.
                If index Mod 2 = 0 Then
                    link_index = m_SetData.SlotSetInputChIndex(slot)
                Else
                    link_index = m_SetData.SlotSetInputChIndex(slot - 2)
                End If
                ' The link is drawn only when both channels pass EnabledInputCh and both are
                ' flagged. For PanelSlot3 the slot index is 2; an even channel pairs with
                ' SlotSetInputChIndex(3), the PanelSlot4 slot, and an odd one pairs with
                ' SlotSetInputChIndex(1), the PanelSlot2 slot.
                If m_SetData.EnabledInputCh(index, True, False, False, True) And m_SetData.EnabledInputCh(link_index, True, False, False, True) And m_SetData.Inputs.StereoLink(index) And m_SetData.Inputs.StereoLink(link_index) Then
                    g.DrawLine(pen, 355, 12, 402, 12)
                    ' The vertical stub runs toward the partner's panel: down to this panel's
                    ' bottom edge for the even channel, and up from its top edge for the odd one,
                    ' so the two panels' stubs meet.
                    If index Mod 2 = 0 Then
                        g.DrawLine(pen, 356, 12, 356, pnl.Height)
                    Else
                        g.DrawLine(pen, 356, 0, 356, 12)
                    End If
                End If

            Case ClassSetData.enumSlotModule.sendOutput

                '出力部のリンク
                index = m_SetData.SlotSetOutputChIndex(index)
                link_index = index + 1
                If m_SetData.Outputs.StereoLink(index) And m_SetData.Outputs.StereoLink(link_index) Then
                    g.DrawLine(pen, 355, 12, 600, 12)
                End If

            Case ClassSetData.enumSlotModule.sendOutputV

                ' This case does not use the slot's channel index. The pair is output channels 0
                ' and 1 for any slot holding this module.
                index = 0
                link_index = 1
                If m_SetData.EnabledOutputCh(index, True) And m_SetData.EnabledOutputCh(link_index, True) And m_SetData.Outputs.StereoLink(index) And m_SetData.Outputs.StereoLink(link_index) Then
                    g.DrawLine(pen, 355, 12, 600, 12)
                End If

        End Select

        ' The pen is created on every paint and disposed here, after all cases.
        pen.Dispose()

    End Sub

    ''' <summary>
    ''' Clicking a slot panel or its label selects the slot through UpdatePanelSlot with a
    ''' zero-based index. PanelSlot0 has no click handler.
    ''' </summary>
    Private Sub PanelSlot_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PanelSlot7.Click, PanelSlot6.Click, PanelSlot5.Click, PanelSlot4.Click, PanelSlot3.Click, PanelSlot2.Click, PanelSlot1.Click, PanelSlot8.Click

        Dim pnl As Panel = CType(sender, Panel)
        Dim slot As Integer = GetStringNumber(pnl.Name)

        '下段論理にてスロットを選択する
        UpdatePanelSlot(slot - 1)

    End Sub

    Private Sub LabelSlot_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelSlot1.Click, LabelSlot2.Click, LabelSlot3.Click, LabelSlot4.Click, LabelSlot5.Click, LabelSlot6.Click, LabelSlot7.Click, LabelSlot8.Click

        Dim lbl As Label = CType(sender, Label)
        Dim slot As Integer = GetStringNumber(lbl.Name)

        '下段論理にてスロットを選択する
        UpdatePanelSlot(slot - 1)

    End Sub

    Private Sub CheckBoxKeyAll_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxKeyAll.CheckedChanged

        Dim chk As CheckBox = CType(sender, CheckBox)

        ' The value is written only when it differs, so setting the box from the data during a
        ' display refresh does not run UpdateKeylockAll again.
        If m_SetData.Keylock.All <> chk.Checked Then
            m_SetData.Keylock.All = chk.Checked
            ' The other key boxes can be changed only while All is off.
            UpdateKeylockAll()
        End If

    End Sub

    Private Sub CheckBoxKeyIn_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxKeyIn1.CheckedChanged, CheckBoxKeyIn2.CheckedChanged, CheckBoxKeyIn3.CheckedChanged, CheckBoxKeyIn4.CheckedChanged, CheckBoxKeyIn5.CheckedChanged, CheckBoxKeyIn6.CheckedChanged, CheckBoxKeyIn7.CheckedChanged, CheckBoxKeyIn8.CheckedChanged

        Dim chk As CheckBox = CType(sender, CheckBox)
        Dim index As Integer = GetStringNumber(chk.Name) - 1

        ' Each key box writes its own Input or Output key lock flag, and the index comes from the
        ' number in the box's name minus one.
        If m_SetData.Keylock.Input(index) <> chk.Checked Then
            m_SetData.Keylock.Input(index) = chk.Checked
        End If

    End Sub

    Private Sub CheckBoxKeyOut_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxKeyOut1.CheckedChanged, CheckBoxKeyOut2.CheckedChanged, CheckBoxKeyOut3.CheckedChanged, CheckBoxKeyOut4.CheckedChanged, CheckBoxKeyOut5.CheckedChanged, CheckBoxKeyOut6.CheckedChanged, CheckBoxKeyOut7.CheckedChanged, CheckBoxKeyOut8.CheckedChanged

        Dim chk As CheckBox = CType(sender, CheckBox)
        Dim index As Integer = GetStringNumber(chk.Name) - 1

        If m_SetData.Keylock.Output(index) <> chk.Checked Then
            m_SetData.Keylock.Output(index) = chk.Checked
        End If

    End Sub

    Private Sub CheckBoxKeyUtility_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxKeyUtility.CheckedChanged

        Dim chk As CheckBox = CType(sender, CheckBox)

        ' The Utility and Power boxes keep the same rule and write only when the box differs from
        ' the stored flag.
        If m_SetData.Keylock.Utility <> chk.Checked Then
            m_SetData.Keylock.Utility = chk.Checked
        End If

    End Sub

    Private Sub CheckBoxKeyPower_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxKeyPower.CheckedChanged

        Dim chk As CheckBox = CType(sender, CheckBox)

        If m_SetData.Keylock.Power <> chk.Checked Then
            m_SetData.Keylock.Power = chk.Checked
        End If

    End Sub

    Private Sub TextBoxPassword_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxPassword.TextChanged

        Dim txt As TextBox = CType(sender, TextBox)

        ' CheckPassword checks the typed text first. The caret goes to the end, and then the box's
        ' current text is stored as the key lock password.
        CheckPassword(txt.Text)
        txt.SelectionStart = txt.TextLength
        m_SetData.Keylock.Password = txt.Text

    End Sub

#End Region

#Region " Menu Click Event "

    '開く
    Private Sub MenuItemOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemOpen.Click

        Dim resources As ResourceManager = GetMessageResource()

        ' The filter list is ordered so that the current mode's extension comes first. The open
        ' dialog then starts on .mix files in Mixing mode and on .mtx files otherwise.
        Dim filter As String = "A-9000 parameter file (*.mtx)|*.mtx|A-9000 parameter file (*.mix)|*.mix"
        If m_SetData.Mode = ClassSetData.enumMode.Mixing Then filter = "A-9000 parameter file (*.mix)|*.mix|A-9000 parameter file (*.mtx)|*.mtx"

        'データが変更されている場合、保存する
        If Not m_CmpData.Equal(m_SetData) Then
            ' The unsaved-changes warning comes before the dialog. Any answer but Yes leaves the
            ' data as they are.
            If ShowWarning(FormWarning.enumWarning.Open, Me) <> DialogResult.Yes Then
                Exit Sub
            End If
        End If

        'ダイヤログから取得
        Dim filename As String = ShowOpenDialog(filter)
        If filename <> "" Then

            ' ReadSetFile returns 0 on success. Codes 1, 2 and 3 each show their own message, and
            ' the file name and the baseline stay as they were.
            Dim rd As Integer = ReadSetFile(filename)

            Select Case rd
                Case 0
                    m_SetFileName = filename
                    UpdateTitle()
                    UpdateDisplay()
                    ' The baseline is copied only after a successful read, so the loaded file
                    ' counts as unchanged until the next edit.
                    m_CmpData.Copy(m_SetData)
                Case 1
                    Dim loMessageText As String = resources.GetString("MessageReadFileError")
                    MessageBox.Show(loMessageText, Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Case 2
                    Dim loMessageText As String = resources.GetString("MessageReadFileErrorMode")
                    MessageBox.Show(loMessageText, Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Case 3
                    Dim loMessageText As String = resources.GetString("MessageReadFileErrorVersion")
                    MessageBox.Show(loMessageText, Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End Select
        End If

    End Sub

    '保存
    Private Sub MenuItemSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItemSave.Click

        Dim resources As ResourceManager = GetMessageResource()

        ' Element 0 is the .mtx filter and element 1 the .mix filter. m_SetData.Mode picks the
        ' element, so the mode must be 0 or 1 at this point.
        Dim filters(1) As String
        filters(0) = "A-9000 parameter file (*.mtx)|*.mtx"
        filters(1) = "A-9000 parameter file (*.mix)|*.mix"

        Dim filename As String
        ' Without a current file name this acts like Save As. Otherwise it overwrites the last
        ' opened or saved file with no dialog.
        If m_SetFileName = "" Then
            filename = ShowSaveDialog(filters(m_SetData.Mode))
        Else
            filename = m_SetFileName
        End If
        If filename <> "" Then
            Dim wt As Integer = WriteSetFile(filename)
            ' Only code 1 has an error message here. On success the file name is kept and the
            ' title bar is updated.
            Select Case wt
                Case 0
                    m_SetFileName = filename
                    UpdateTitle()
                Case 1
                    Dim loMessageText As String = resources.GetString("MessageWriteFileError")
                    MessageBox.Show(loMessageText, Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End Select
        End If

    End Sub

    '名前を付けて保存
    Private Sub MenuItemAltSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItemAltSave.Click

        Dim loMessageText As String = ""
        Dim resources As ResourceManager = GetMessageResource()
        Dim filters(1) As String
        filters(0) = "A-9000 parameter file (*.mtx)|*.mtx"
        filters(1) = "A-9000 parameter file (*.mix)|*.mix"

        ' Always asks for a name, using the current mode's filter. Any nonzero result from
        ' WriteSetFile shows MessageSaveFileError.
        Dim filename As String = ShowSaveDialog(filters(m_SetData.Mode))
        If filename <> "" Then
            Dim wt As Integer = WriteSetFile(filename)
            Select Case wt
                Case 0
                    m_SetFileName = filename
                    UpdateTitle()
                Case Else
                    loMessageText = resources.GetString("MessageSaveFileError")
                    MessageBox.Show(loMessageText, Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End Select
        End If

    End Sub

    '印刷
    Private Sub MenuItemPrint_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItemPrint.Click

        Dim resources As ResourceManager = GetMessageResource()

        If m_Excel Is Nothing Then
            Dim loMessageText As String = resources.GetString("MessageExcelError")
            MessageBox.Show(loMessageText, Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ' DoEvents lets the wait cursor appear before the file write and the Excel calls block the
        ' form.
        Cursor = Cursors.WaitCursor
        Application.DoEvents()

        '書き込み処理
        Dim wt As Integer = WriteSetFile(PRINT_FILE_NAME(m_SetData.Mode))
        If wt = 0 Then
            Try
                Dim Wb As EXCEL.Workbook
                Dim Wbs As EXCEL.Workbooks

                Wbs = m_Excel.Workbooks
                Wb = Wbs.Open(EXCEL_FILE_NAME(m_SetData.Mode))

                ' The workbook name is put in single quotes in the macro reference, so Excel still
                ' parses a name that has spaces.
                m_Excel.Run("'" & Wb.Name & "'!ThisWorkbook.SetInitFile", PRINT_FILE_NAME(m_SetData.Mode))
                m_Excel.Visible = True
            Catch ex As Exception
                Dim loMessageText As String = resources.GetString("MessagePrintError")
                MessageBox.Show(loMessageText, Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End Try
        End If

        Cursor = Cursors.Default
        ' The print file is deleted after every attempt, including a failed write or a failed
        ' macro call.
        If (File.Exists(PRINT_FILE_NAME(m_SetData.Mode))) Then File.Delete(PRINT_FILE_NAME(m_SetData.Mode))

    End Sub

    '終了
    Private Sub MenuItemExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemExit.Click

        ' Closing from the menu goes through FormConfig_Closing, so the transfer and
        ' unsaved-changes checks still apply.
        Close()

    End Sub

    'Download
    Private Sub MenuItemDownload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemDownload.Click

        Dim loMessageText As String
        Dim resources As ResourceManager = GetMessageResource()

        '現在値との比較
        If Not m_CmpData.Equal(m_SetData) Then
            ' A download replaces the data in the form, so unsaved edits are confirmed first,
            ' before the transfer check and the backup prompt.
            If ShowWarning(FormWarning.enumWarning.Download, Me) <> DialogResult.Yes Then
                Exit Sub
            End If
        End If

        'バックアップ中の場合
        If (m_Communication) Then Exit Sub

        'バックアップを行いますか？
        loMessageText = resources.GetString("MessageConfirmBuckup")
        If MessageBox.Show(loMessageText, Text, MessageBoxButtons.OKCancel, MessageBoxIcon.Question) = DialogResult.Cancel Then Exit Sub

        'ポートオープン
        OpenCommPort()

        '通信エラー確認
        If Not m_Connect Then
            loMessageText = resources.GetString("MessageCommunicationError")
            MessageBox.Show(loMessageText, Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        m_Communication = True
        ' Backup does not wait for the transfer. The form stays disabled until
        ' ocxSerialComm_BackupEnd enables it again, and the mode is passed as a Short along with
        ' the mode's exchange file.
        ocxSerialComm.Backup(COMM_FILE_NAME(m_SetData.Mode), CShort(m_SetData.Mode))
        Me.Enabled = False

    End Sub

    'Upload
    Private Sub MenuItemUpload_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItemUpload.Click

        Dim loMessageText As String
        Dim resources As ResourceManager = GetMessageResource()

        '復帰中の場合
        If m_Communication Then Exit Sub

        'ダウンロードしますか？
        loMessageText = resources.GetString("MessageConfirmBuckup")
        If MessageBox.Show(loMessageText, Text, MessageBoxButtons.OKCancel, MessageBoxIcon.Question) = DialogResult.Cancel Then Exit Sub

        'ポートオープン
        OpenCommPort()

        '通信エラー確認
        If Not m_Connect Then
            loMessageText = resources.GetString("MessageCommunicationError")
            MessageBox.Show(loMessageText, Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        '書き込み処理
        Dim wt As Integer = WriteSetFile(COMM_FILE_NAME(m_SetData.Mode))
        Select Case wt
            Case 0
                m_Communication = True
                ocxSerialComm.Restore(COMM_FILE_NAME(m_SetData.Mode), CShort(m_SetData.Mode))
                Me.Enabled = False
            Case 1
                loMessageText = resources.GetString("MessageUploadError")
                MessageBox.Show(loMessageText, Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Select

    End Sub

    '通信設定
    Private Sub MenuItemComSetting_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItemCommSetting.Click

        Dim resources As ResourceManager = GetMessageResource()

        ' The communication dialog gets m_SetData. The port number and baud rate it holds at close
        ' are the values saved to the registry.
        Dim formComm As New FormComm()
        With formComm
            .SetData = m_SetData
            .ShowDialog(Me)
            .Dispose()
        End With

    End Sub

    'バージョン
    Private Sub MenuItemVersion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemVersion.Click

        Dim aboutForm As New FormAbout()
        With aboutForm
            .ShowDialog(Me)
            .Dispose()
        End With

    End Sub

    Private Sub ocxSerialComm_BackupEnd(ByVal sender As Object, ByVal e As AxSerialCommA9KLib._DSerialCommA9KEvents_BackupEndEvent) Handles ocxSerialComm.BackupEnd

        Dim loMessageText As String
        Dim resources As ResourceManager = GetMessageResource()

        ' End events that arrive while no transfer is running are ignored, so this cleanup runs
        ' once per transfer.
        If Not m_Communication Then Exit Sub

        Select Case e.sSts
            Case 1
                ' Status 1 means the device's data reached the exchange file. It is read like an
                ' opened file, and a successful read becomes the new baseline.
                Dim rd As Integer = ReadSetFile(COMM_FILE_NAME(m_SetData.Mode))
                Select Case rd
                    Case 0
                        UpdateDisplay()
                        m_CmpData.Copy(m_SetData)
                    Case 1
                        loMessageText = resources.GetString("MessageDownloadError")
                        MessageBox.Show(loMessageText, Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Case 2
                        loMessageText = resources.GetString("MessageReadFileErrorMode")
                        MessageBox.Show(loMessageText, Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Case 3
                        loMessageText = resources.GetString("MessageReadFileErrorVersion")
                        MessageBox.Show(loMessageText, Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End Select
            Case 2
                loMessageText = resources.GetString("MessageDownloadError")
                MessageBox.Show(loMessageText, Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Case 3
                loMessageText = resources.GetString("MessageNoResponse")
                MessageBox.Show(loMessageText, Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ' Statuses 4 and 6 show no message but still reach the cleanup below.
            Case 4
            Case 5
                loMessageText = resources.GetString("MessageReadFileErrorMode")
                MessageBox.Show(loMessageText, Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Case 6
        End Select

        ' Every status ends here: the port is closed, the exchange file is deleted, the flag is
        ' cleared and the form is enabled again.
        CloseCommPort()
        If (File.Exists(COMM_FILE_NAME(m_SetData.Mode))) Then File.Delete(COMM_FILE_NAME(m_SetData.Mode))
        m_Communication = False
        Me.Enabled = True

    End Sub

    Private Sub ocxSerialComm_RestoreEnd(ByVal sender As Object, ByVal e As AxSerialCommA9KLib._DSerialCommA9KEvents_RestoreEndEvent) Handles ocxSerialComm.RestoreEnd

        Dim loMessageText As String
        Dim resources As ResourceManager = GetMessageResource()

        If Not m_Communication Then Exit Sub
        ' Status 1 is the success case and shows nothing. Statuses 2 and 6 show the upload error,
        ' 3 a no-response message and 5 the mode message.
        Select Case e.sSts
            Case 1
            Case 2
                loMessageText = resources.GetString("MessageUploadError")
                MessageBox.Show(loMessageText, Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Case 3
                loMessageText = resources.GetString("MessageNoResponse")
                MessageBox.Show(loMessageText, Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Case 4
            Case 5
                loMessageText = resources.GetString("MessageReadFileErrorMode")
                MessageBox.Show(loMessageText, Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Case 6
                loMessageText = resources.GetString("MessageUploadError")
                MessageBox.Show(loMessageText, Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Select

        ' Same cleanup as after a backup, so a later transfer can start and the form is usable
        ' again.
        CloseCommPort()
        If (File.Exists(COMM_FILE_NAME(m_SetData.Mode))) Then File.Delete(COMM_FILE_NAME(m_SetData.Mode))
        m_Communication = False
        Me.Enabled = True

    End Sub

    Private Sub ocxSerialComm_ControlEnd(ByVal sender As Object, ByVal e As AxSerialCommA9KLib._DSerialCommA9KEvents_ControlEndEvent) Handles ocxSerialComm.ControlEnd

        Dim loMessageText As String
        Dim resources As ResourceManager = GetMessageResource()

        ' Status 1 passes control to SendData with the port still open. Statuses 2 and 3 restore
        ' m_AdjustForm's cursor and enable it before showing their message.
        Select Case e.sSts
            Case 1
                SendData()

            Case 2
                m_AdjustForm.Cursor = Cursors.Default
                m_AdjustForm.Enabled = True
                loMessageText = resources.GetString("MessageAdjustError")
                MessageBox.Show(loMessageText, Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Case 3
                m_AdjustForm.Cursor = Cursors.Default
                m_AdjustForm.Enabled = True
                loMessageText = resources.GetString("MessageNoResponse")
                MessageBox.Show(loMessageText, Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Case 4
            Case 5
            Case 6
        End Select

        ' The port is closed for every status except 1, which leaves it open for SendData.
        If e.sSts <> 1 Then
            CloseCommPort()
        End If

    End Sub

#End Region

End Class
