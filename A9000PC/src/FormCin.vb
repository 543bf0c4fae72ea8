' Shows and edits the settings of twelve Cin entries held in a ClassSetData: for each entry, its
' function (Use), its channel or bank (Selection), its volume step (VolStep) and its SyncOut. The
' caller assigns SetData before the form loads, and reads CloseKind after it closes to learn
' whether the Cout button was pressed. The constructor builds master text lists once, and each
' stored value is an index into one of those lists. Each row's combo boxes are refilled with a
' filtered subset of a list. A selection is turned back into a stored index with Array.IndexOf, so
' the order in a combo box never affects the stored value. When the form closes, ExclusiveControl
' passes every output channel chosen by an entry to SetData.
Partial Public Class FormCin
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Settings being edited; the form reads and writes its Cins entries in place, so changes reach
	''' the caller's object without an explicit save step.
	''' </summary>
	Private m_SetData As ClassSetData
	''' <summary>
	''' Set to CLOSE on load and to CHANGE only by the Cout button, so the caller can tell the two
	''' exits apart.
	''' </summary>
	Private m_CloseKind As enumCLOSEKIND
	''' <summary>
	''' Master text lists built in InitFormControls; the stored Use, Selection, VolStep and SyncOut
	''' values are positions in these arrays, whatever order or subset a combo box shows.
	''' </summary>
	Private m_UseMatrixItems() As String
	Private m_UseMixerItems() As String
	Private m_ChSelectionItems() As String
	Private m_BankSelectionItems() As String
	Private m_StepItems() As String
	Private m_SyncOutItems() As String

	''' <summary>
	''' Result reported through CloseKind: CLOSE for a plain close, CHANGE when the user asked for
	''' the Cout settings.
	''' </summary>
	Public Enum enumCLOSEKIND
		CLOSE = 0
		CHANGE = 1
	End Enum

	Public Sub New()
		MyBase.New()

		'この呼び出しは Windows フォーム デザイナーで必要です。
		InitializeComponent()

		'InitializeComponent() 呼び出しの後で初期化を追加します。
		InitFormControls()
	End Sub

    ''' <summary>
    ''' Must be assigned before the form is shown; Load leaves every control unfilled when it is
    ''' Nothing.
    ''' </summary>
    Public Property SetData() As ClassSetData
        Get
            Return m_SetData
        End Get
        Set(ByVal Value As ClassSetData)
            m_SetData = Value
        End Set
    End Property
    Public ReadOnly Property CloseKind() As enumCLOSEKIND
        Get
            Return m_CloseKind
        End Get
    End Property
    ''' <summary>
    ''' Resets CloseKind each time the form loads, then fills all twelve rows from SetData.
    ''' </summary>
    Private Sub FormCin_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' セットデータ
        If m_SetData Is Nothing Then
            Exit Sub
        End If

        m_CloseKind = enumCLOSEKIND.CLOSE
        ' 表示更新
        UpdateDisplay()
    End Sub
    ''' <summary>
    ''' Runs after both kinds of close, so output-channel exclusive control is applied whether or
    ''' not the Cout button was used.
    ''' </summary>
    Private Sub FormCin_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        ' 排他制御チェック
        ExclusiveControl()
    End Sub
    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        ' 閉じる
        Me.Close()
    End Sub
    ''' <summary>
    ''' Marks the close as CHANGE before closing; the caller opens the Cout settings based on
    ''' CloseKind.
    ''' </summary>
    Private Sub ButtonCOutSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCOutSet.Click
        ' Cout設定開く
        m_CloseKind = enumCLOSEKIND.CHANGE

        ' クローズ
        Me.Close()
    End Sub
    ''' <summary>
    ''' One handler serves all twelve function combo boxes. When the function of an entry changes,
    ''' the entry's dependent values are reset to defaults suited to the new function, reserved
    ''' function keys are released, and the whole row is redrawn.
    ''' </summary>
    Private Sub ComboBoxUse_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxUse1.SelectedIndexChanged, ComboBoxUse2.SelectedIndexChanged, ComboBoxUse3.SelectedIndexChanged, ComboBoxUse4.SelectedIndexChanged, ComboBoxUse5.SelectedIndexChanged, ComboBoxUse6.SelectedIndexChanged, ComboBoxUse7.SelectedIndexChanged, ComboBoxUse8.SelectedIndexChanged, ComboBoxUse9.SelectedIndexChanged, ComboBoxUse10.SelectedIndexChanged, ComboBoxUse11.SelectedIndexChanged, ComboBoxUse12.SelectedIndexChanged
        If m_SetData Is Nothing Then
            Exit Sub
        End If

        Dim cmb As ComboBox
        cmb = CType(sender, ComboBox)
        Dim chk As Integer
        Dim idx As Integer
        Dim sel As Integer
        ' The number in the control name is 1-based and gives the row; idx is the 0-based index
        ' into Cins, so ComboBoxUse3 edits Cins(2).
        Dim chNum As Integer = GetStringNumber(cmb.Name)
        idx = chNum - 1
        ' Ignores the -1 state a combo box passes through while it is cleared and refilled by the
        ' Update methods.
        If cmb.SelectedIndex < 0 Then Exit Sub
        If m_SetData.Mode = ClassSetData.enumMODE.Matrix Then
            ' Refreshes item 0 ("None" or "EVENT") before matching, so the selected text is
            ' compared with the same label the combo box was filled with.
            UpdateUseMatrixItems(idx)
            sel = Array.IndexOf(m_UseMatrixItems, cmb.SelectedItem)
        Else
            UpdateUseMixerItems(idx)
            sel = Array.IndexOf(m_UseMixerItems, cmb.SelectedItem)
        End If
        ' This guard stops the loop that the refresh below would start: setting SelectedItem
        ' raises this event again, but by then the stored Use already equals sel, so nothing runs
        ' twice.
        If m_SetData.Cins(idx).Use <> sel Then
            ' Cinデータ変更
            m_SetData.Cins(idx).Use = sel
            ' チャンネル選択初期化
            m_SetData.Cins(idx).Selection = 0
            ' ステップ初期化
            m_SetData.Cins(idx).VolStep = 0
            ' Cout初期化
            m_SetData.Cins(idx).SyncOut = GeneralConst.CinSyncOutNotUse
            ' 関連チャンネルの設定
            ' チャンネル選択初期化対応
            If m_SetData.Mode = ClassSetData.enumMODE.Matrix Then
                ' Matrix functions 1 to 3 (volume up, volume down, mute) target a channel.
                ' Selection starts at 8 (Out1) and moves to the first enabled input 0 to 7. If In2
                ' is the first enabled input, Selection becomes 1.
                Select Case m_SetData.Cins(idx).Use
                    Case 1, 2, 3
                        ' チャンネル選択初期化、使用可能な入力チャンネル
                        m_SetData.Cins(idx).Selection = 8
                        For chk = 0 To 7
                            If True = m_SetData.EnabledInputCh(chk, True, False, True, True) Then
                                m_SetData.Cins(idx).Selection = chk
                                Exit For
                            End If
                        Next
                End Select
            Else
                ' Mixer functions 2 to 5 target a channel and use the same first-enabled-input
                ' search. Function 1 (load bank) uses Selection as a scene index, so 0 means
                ' Scene1.
                Select Case m_SetData.Cins(idx).Use
                    Case 2, 3, 4, 5
                        ' チャンネル選択初期化、使用可能な入力チャンネル
                        m_SetData.Cins(idx).Selection = 8
                        For chk = 0 To 7
                            If True = m_SetData.EnabledInputCh(chk, True, False, True, True) Then
                                m_SetData.Cins(idx).Selection = chk
                                Exit For
                            End If
                        Next
                    Case 1
                        ' チャンネル選択初期化
                        m_SetData.Cins(idx).Selection = 0
                End Select
            End If
            ' Only a non-None function triggers these calls. They pass -1 with this entry's index,
            ' and which pair runs depends on the mode and sub-mode; the note above describes them
            ' as releasing exclusive function keys.
            If m_SetData.Mode = ClassSetData.enumMODE.Matrix Then
                ' マトリクスモード
                If m_SetData.SubMode = GeneralConst.SubModeOrigin Then
                    ' 排他制御ファンクションキー解除
                    If m_SetData.Cins(idx).Use <> 0 Then
                        m_SetData.ExclusiveControlCinEventTrigger(-1, idx)
                        m_SetData.ExclusiveControlCinEventBusyInput(-1, idx)
                    End If
                Else
                    ' 排他制御ファンクションキー解除
                    If m_SetData.Cins(idx).Use <> 0 Then
                        m_SetData.ExclusiveControlCinInputTrigger(-1, idx)
                        m_SetData.ExclusiveControlCinInputBusyInput(-1, idx)
                    End If
                End If
            Else
                ' ミキサーモード
                ' 排他制御ファンクションキー解除
                If m_SetData.Cins(idx).Use <> 0 Then
                    m_SetData.ExclusiveControlCinPagingZone(-1, idx)
                    m_SetData.ExclusiveControlCinPagingOut(-1, idx)
                End If
            End If
            ' All four row controls are redrawn because the function decides which controls are
            ' visible and what their lists contain.
            UpdateUse(idx)
            UpdateSelection(idx)
            UpdateStep(idx)
            UpdateSyncOut(idx)
        End If
    End Sub
    ''' <summary>
    ''' Stores the chosen channel or bank for a row. In mixer mode with function 1 the combo box
    ''' holds scenes; in every other case it holds the In1 to In8 and Out1 to Out8 list.
    ''' </summary>
    Private Sub ComboBoxChSel_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxChSel1.SelectedIndexChanged, ComboBoxChSel2.SelectedIndexChanged, ComboBoxChSel3.SelectedIndexChanged, ComboBoxChSel4.SelectedIndexChanged, ComboBoxChSel5.SelectedIndexChanged, ComboBoxChSel6.SelectedIndexChanged, ComboBoxChSel7.SelectedIndexChanged, ComboBoxChSel8.SelectedIndexChanged, ComboBoxChSel9.SelectedIndexChanged, ComboBoxChSel10.SelectedIndexChanged, ComboBoxChSel11.SelectedIndexChanged, ComboBoxChSel12.SelectedIndexChanged
        If m_SetData Is Nothing Then
            Exit Sub
        End If

        Dim cmb As ComboBox
        cmb = CType(sender, ComboBox)
        Dim idx As Integer
        Dim sel As Integer
        Dim chNum As Integer = GetStringNumber(cmb.Name)
        idx = chNum - 1
        If cmb.SelectedIndex < 0 Then Exit Sub
        If m_SetData.Mode = ClassSetData.enumMODE.Mixer And m_SetData.Cins(idx).Use = 1 Then
            ' IndexOf on the matching master list turns the text back into the stored index;
            ' SelectedIndex cannot be used because the channel list skips disabled channels.
            sel = Array.IndexOf(m_BankSelectionItems, cmb.SelectedItem)
        Else
            sel = Array.IndexOf(m_ChSelectionItems, cmb.SelectedItem)
        End If
        ' Writes only on a real change, so the echo raised when UpdateSelection sets SelectedItem
        ' leaves the data untouched.
        If m_SetData.Cins(idx).Selection <> sel Then
            ' Cinデータ変更
            m_SetData.Cins(idx).Selection = sel
        End If
    End Sub
    ''' <summary>
    ''' Stores the volume step as an index into m_StepItems. The combo box lists the steps in
    ''' reverse, so its SelectedIndex is not the stored value.
    ''' </summary>
    Private Sub ComboBoxStep_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxStep1.SelectedIndexChanged, ComboBoxStep2.SelectedIndexChanged, ComboBoxStep3.SelectedIndexChanged, ComboBoxStep4.SelectedIndexChanged, ComboBoxStep5.SelectedIndexChanged, ComboBoxStep6.SelectedIndexChanged, ComboBoxStep7.SelectedIndexChanged, ComboBoxStep8.SelectedIndexChanged, ComboBoxStep9.SelectedIndexChanged, ComboBoxStep10.SelectedIndexChanged, ComboBoxStep11.SelectedIndexChanged, ComboBoxStep12.SelectedIndexChanged
        If m_SetData Is Nothing Then
            Exit Sub
        End If

        Dim cmb As ComboBox
        cmb = CType(sender, ComboBox)
        Dim idx As Integer
        Dim sel As Integer
        Dim chNum As Integer = GetStringNumber(cmb.Name)
        idx = chNum - 1
        If cmb.SelectedIndex < 0 Then Exit Sub
        sel = Array.IndexOf(m_StepItems, cmb.SelectedItem)
        If m_SetData.Cins(idx).VolStep <> sel Then
            ' Cinデータ変更
            m_SetData.Cins(idx).VolStep = sel
        End If
    End Sub
    ''' <summary>
    ''' Stores SyncOut as an index into m_SyncOutItems, where 0 to 11 are Cout1 to Cout12 and 12 is
    ''' Off; the combo box puts Off first and skips disabled Couts.
    ''' </summary>
    Private Sub ComboBoxSyncOut_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxSyncOut1.SelectedIndexChanged, ComboBoxSyncOut2.SelectedIndexChanged, ComboBoxSyncOut3.SelectedIndexChanged, ComboBoxSyncOut4.SelectedIndexChanged, ComboBoxSyncOut5.SelectedIndexChanged, ComboBoxSyncOut6.SelectedIndexChanged, ComboBoxSyncOut7.SelectedIndexChanged, ComboBoxSyncOut8.SelectedIndexChanged, ComboBoxSyncOut9.SelectedIndexChanged, ComboBoxSyncOut10.SelectedIndexChanged, ComboBoxSyncOut11.SelectedIndexChanged, ComboBoxSyncOut12.SelectedIndexChanged
        If m_SetData Is Nothing Then
            Exit Sub
        End If

        Dim cmb As ComboBox
        cmb = CType(sender, ComboBox)
        Dim idx As Integer
        Dim sel As Integer
        Dim chNum As Integer = GetStringNumber(cmb.Name)
        idx = chNum - 1
        If cmb.SelectedIndex < 0 Then Exit Sub
        sel = Array.IndexOf(m_SyncOutItems, cmb.SelectedItem)
        If m_SetData.Cins(idx).SyncOut <> sel Then
            ' Cinデータ変更
            m_SetData.Cins(idx).SyncOut = sel
        End If
    End Sub
    ''' <summary>
    ''' Called once from the constructor, before SetData is available. It sizes the form, sets the
    ''' captions and builds every master item list; the Update methods and handlers rely on these
    ''' lists.
    ''' </summary>
    Private Sub InitFormControls()
        Dim message As System.Resources.ResourceManager = ModuleMain.GetMessageResource()
        Dim Labels() As Label = {LabelCIn1, LabelCIn2, LabelCIn3, LabelCIn4, LabelCIn5, LabelCIn6, LabelCIn7, LabelCIn8, LabelCIn9, LabelCIn10, LabelCIn11, LabelCIn12}

        ' フォーム
        If Me.Width > SCREEN_WIDTH Then
            Me.Width = SCREEN_WIDTH
            Me.Left = 0
        End If
        If Me.Height > SCREEN_HEIGHT Then
            Me.Height = SCREEN_HEIGHT
            Me.Top = 0
        End If
        Me.Text = message.GetString("TitleCIn")
        LabelUse.Text = message.GetString("Parameter")
        LabelStep.Text = message.GetString("Step")
        LabelSyncOut.Text = message.GetString("SyncOut")
        For i As Integer = 0 To 11
            Labels(i).Text = message.GetString("Cin" & (i + 1).ToString)
        Next
        ButtonCOutSet.Text = message.GetString("ButtonCoutSet")
        ButtonClose.Text = message.GetString("ButtonClose")

        ' マトリックス機能アイテム
        ReDim m_UseMatrixItems(6)
        m_UseMatrixItems(0) = message.GetString("None")
        m_UseMatrixItems(1) = message.GetString("VolumeUp")
        m_UseMatrixItems(2) = message.GetString("VolumeDown")
        m_UseMatrixItems(3) = message.GetString("Mute")
        m_UseMatrixItems(4) = message.GetString("Power")
        m_UseMatrixItems(5) = message.GetString("EmergencyMute")
        m_UseMatrixItems(6) = message.GetString("BgmEnd")
        ' ミキサー機能アイテム
        ReDim m_UseMixerItems(7)
        m_UseMixerItems(0) = message.GetString("None")
        m_UseMixerItems(1) = message.GetString("LoadBank")
        m_UseMixerItems(2) = message.GetString("VolumeUp")
        m_UseMixerItems(3) = message.GetString("VolumeDown")
        m_UseMixerItems(4) = message.GetString("ChOn")
        m_UseMixerItems(5) = message.GetString("ChMute")
        m_UseMixerItems(6) = message.GetString("EmergencyMute")
        m_UseMixerItems(7) = message.GetString("Power")
        ' チャンネルセレクション/バンクアイテム
        ReDim m_ChSelectionItems(15)
        For i As Integer = 0 To 7
            m_ChSelectionItems(i) = message.GetString("In" & (i + 1).ToString)
        Next
        For i As Integer = 8 To 15
            m_ChSelectionItems(i) = message.GetString("Out" & (i + 1 - 8).ToString)
        Next
        ' バンクセレクションアイテム
        ReDim m_BankSelectionItems(31)
        For i As Integer = 0 To 31
            m_BankSelectionItems(i) = message.GetString("Scene") & (i + 1).ToString
        Next
        ' ステップアイテム
        ReDim m_StepItems(19)
        Dim value As Double
        For i As Integer = 0 To 19
            value = (i + 1) * 0.5
            ' The test is nonzero for every half step, including those that CInt rounds up (1.5 -
            ' 2 = -0.5), so only whole values take the ".0" branch.
            If value - CInt(value) = 0 Then
                m_StepItems(i) = value.ToString & ".0" & message.GetString("Db")
            Else
                m_StepItems(i) = value.ToString & message.GetString("Db")
            End If
        Next
        ' シンクアウトアイテム
        ReDim m_SyncOutItems(12)
        For i As Integer = 0 To 11
            m_SyncOutItems(i) = message.GetString("Cout" & (i + 1).ToString)
        Next
        m_SyncOutItems(12) = message.GetString("Off")
    End Sub
    ''' <summary>
    ''' Sets the channel header to "Channel" or "ChBank" by mode and refreshes all four controls of
    ''' every row; called on load when SetData is present.
    ''' </summary>
    Private Sub UpdateDisplay()
        Dim message As System.Resources.ResourceManager = ModuleMain.GetMessageResource()
        Dim i As Integer
        If m_SetData.Mode = ClassSetData.enumMODE.Matrix Then
            LabelChSel.Text = message.GetString("Channel")
        Else
            LabelChSel.Text = message.GetString("ChBank")
        End If
        For i = 0 To 11
            ' Use更新
            UpdateUse(i)
            ' Selection更新
            UpdateSelection(i)
            ' Step更新
            UpdateStep(i)
            ' SyncOut更新
            UpdateSyncOut(i)
        Next
    End Sub
    ''' <summary>
    ''' Fills a row's function combo box for the current mode and selects the stored function. The
    ''' combo box is hidden when EnabledCinCh reports the entry as unavailable.
    ''' </summary>
    Private Sub UpdateUse(ByVal idx As Integer)
        If idx < 0 Or idx > 11 Then Exit Sub
        ' Any error, for example a stored Use beyond the master list, jumps to ErrExit. That path
        ' shows the entry and value and skips the Visible update, so the control keeps its
        ' previous visibility.
        On Error GoTo ErrExit
        Dim ComboBoxUses() As ComboBox = {ComboBoxUse1, ComboBoxUse2, ComboBoxUse3, ComboBoxUse4, ComboBoxUse5, ComboBoxUse6, ComboBoxUse7, ComboBoxUse8, ComboBoxUse9, ComboBoxUse10, ComboBoxUse11, ComboBoxUse12}
        Dim enables As Boolean = False

        If m_SetData.EnabledCinCh(idx, True) Then
            If m_SetData.Mode = ClassSetData.enumMODE.Matrix Then
                UpdateUseMatrixItems(idx)
                SetUseMatrixComboBox(idx, ComboBoxUses(idx))
                ' Selection is made by text, so item 0 matches only because it was relabelled just
                ' before the list was filled.
                ComboBoxUses(idx).SelectedItem = m_UseMatrixItems(m_SetData.Cins(idx).Use)
            Else
                UpdateUseMixerItems(idx)
                SetUseMixerComboBox(idx, ComboBoxUses(idx))
                ComboBoxUses(idx).SelectedItem = m_UseMixerItems(m_SetData.Cins(idx).Use)
            End If
            enables = True
        End If
        ComboBoxUses(idx).Visible = enables
        Exit Sub
ErrExit:
        MsgBox("ERROR:UpdateUse cin index=" & idx.ToString & ", use=" & m_SetData.Cins(idx).Use.ToString)
    End Sub
    ''' <summary>
    ''' Shows the channel/bank combo box only for functions that target something. In matrix mode
    ''' that is functions 1 to 3 (channels). In mixer mode it is function 1 (scenes) and functions 2
    ''' to 5 (channels). For other functions it is hidden.
    ''' </summary>
    Private Sub UpdateSelection(ByVal idx As Integer)
        If idx < 0 Or idx > 11 Then Exit Sub
        On Error GoTo ErrExit
        Dim ComboBoxSelections() As ComboBox = {ComboBoxChSel1, ComboBoxChSel2, ComboBoxChSel3, ComboBoxChSel4, ComboBoxChSel5, ComboBoxChSel6, ComboBoxChSel7, ComboBoxChSel8, ComboBoxChSel9, ComboBoxChSel10, ComboBoxChSel11, ComboBoxChSel12}
        Dim enables As Boolean = False

        If m_SetData.EnabledCinCh(idx, True) Then
            If m_SetData.Mode = ClassSetData.enumMODE.Matrix Then
                Select Case m_SetData.Cins(idx).Use
                    Case 1, 2, 3
                        ' ChSelection
                        SetChSelectionComboBox(idx, ComboBoxSelections(idx))
                        ComboBoxSelections(idx).SelectedItem = m_ChSelectionItems(m_SetData.Cins(idx).Selection)
                        enables = True
                End Select
            Else
                Select Case m_SetData.Cins(idx).Use
                    Case 1
                        ' Banks
                        SetBankSelectionComboBox(idx, ComboBoxSelections(idx))
                        ComboBoxSelections(idx).SelectedItem = m_BankSelectionItems(m_SetData.Cins(idx).Selection)
                        enables = True
                    Case 2, 3, 4, 5
                        ' ChSelection
                        SetChSelectionComboBox(idx, ComboBoxSelections(idx))
                        ComboBoxSelections(idx).SelectedItem = m_ChSelectionItems(m_SetData.Cins(idx).Selection)
                        enables = True
                End Select
            End If
        End If
        ComboBoxSelections(idx).Visible = enables
        Exit Sub
ErrExit:
        MsgBox("ERROR:UpdateSelection cin index=" & idx.ToString & ", ch/bank selection=" & m_SetData.Cins(idx).Selection.ToString)
    End Sub
    ''' <summary>
    ''' The step combo box is visible only for volume up/down: matrix functions 1 and 2, or mixer
    ''' functions 2 and 3.
    ''' </summary>
    Private Sub UpdateStep(ByVal idx As Integer)
        If idx < 0 Or idx > 11 Then Exit Sub
        On Error GoTo ErrExit
        Dim ComboBoxSteps() As ComboBox = {ComboBoxStep1, ComboBoxStep2, ComboBoxStep3, ComboBoxStep4, ComboBoxStep5, ComboBoxStep6, ComboBoxStep7, ComboBoxStep8, ComboBoxStep9, ComboBoxStep10, ComboBoxStep11, ComboBoxStep12}
        Dim enables As Boolean = False

        If m_SetData.EnabledCinCh(idx, True) Then
            If m_SetData.Mode = ClassSetData.enumMODE.Matrix Then
                Select Case m_SetData.Cins(idx).Use
                    Case 1, 2
                        ' Step
                        SetStepComboBox(idx, ComboBoxSteps(idx))
                        ComboBoxSteps(idx).SelectedItem = m_StepItems(m_SetData.Cins(idx).VolStep)
                        enables = True
                End Select
            Else
                Select Case m_SetData.Cins(idx).Use
                    Case 2, 3
                        ' Step
                        SetStepComboBox(idx, ComboBoxSteps(idx))
                        ComboBoxSteps(idx).SelectedItem = m_StepItems(m_SetData.Cins(idx).VolStep)
                        enables = True
                End Select
            End If
        End If
        ComboBoxSteps(idx).Visible = enables
        Exit Sub
ErrExit:
        MsgBox("ERROR:UpdateStep cin index=" & idx.ToString & ", step=" & m_SetData.Cins(idx).VolStep.ToString)
    End Sub
    ''' <summary>
    ''' SyncOut is visible only for matrix functions 3 and 5 (mute, emergency mute) or mixer
    ''' functions 5 and 6 (channel mute, emergency mute).
    ''' </summary>
    Private Sub UpdateSyncOut(ByVal idx As Integer)
        If idx < 0 Or idx > 11 Then Exit Sub
        On Error GoTo ErrExit
        Dim ComboBoxSyncOuts() As ComboBox = {ComboBoxSyncOut1, ComboBoxSyncOut2, ComboBoxSyncOut3, ComboBoxSyncOut4, ComboBoxSyncOut5, ComboBoxSyncOut6, ComboBoxSyncOut7, ComboBoxSyncOut8, ComboBoxSyncOut9, ComboBoxSyncOut10, ComboBoxSyncOut11, ComboBoxSyncOut12}
        Dim enables As Boolean = False

        If m_SetData.EnabledCinCh(idx, True) Then
            If m_SetData.Mode = ClassSetData.enumMODE.Matrix Then
                Select Case m_SetData.Cins(idx).Use
                    Case 3, 5
                        ' SyncOut
                        SetSyncOutComboBox(idx, ComboBoxSyncOuts(idx))
                        ComboBoxSyncOuts(idx).SelectedItem = m_SyncOutItems(m_SetData.Cins(idx).SyncOut)
                        enables = True
                End Select
            Else
                Select Case m_SetData.Cins(idx).Use
                    Case 5, 6
                        ' SyncOut
                        SetSyncOutComboBox(idx, ComboBoxSyncOuts(idx))
                        ComboBoxSyncOuts(idx).SelectedItem = m_SyncOutItems(m_SetData.Cins(idx).SyncOut)
                        enables = True
                End Select
            End If
        End If
        ComboBoxSyncOuts(idx).Visible = enables
        Exit Sub
ErrExit:
        MsgBox("ERROR:UpdateSyncOut cin index=" & idx.ToString & ", sync out =" & m_SetData.Cins(idx).SyncOut.ToString)
    End Sub
    ''' <summary>
    ''' Loads all matrix functions, then removes item 6 by its text in the Origin sub-mode, so later
    ''' indexes are unchanged and IndexOf still maps text to the stored Use.
    ''' </summary>
    Private Sub SetUseMatrixComboBox(ByVal idx As Integer, ByRef cmb As System.Windows.Forms.ComboBox)
        If idx < 0 Or idx > 11 Then Exit Sub
        With cmb
            .BeginUpdate()
            .Items.Clear()
            ' アイテム追加
            .Items.AddRange(m_UseMatrixItems)
            If m_SetData.SubMode = GeneralConst.SubModeOrigin Then
                .Items.Remove(m_UseMatrixItems(6))
            End If
            .EndUpdate()
        End With
    End Sub
    Private Sub SetUseMixerComboBox(ByVal idx As Integer, ByRef cmb As System.Windows.Forms.ComboBox)
        If idx < 0 Or idx > 11 Then Exit Sub
        With cmb
            .BeginUpdate()
            .Items.Clear()
            ' アイテム追加
            .Items.AddRange(m_UseMixerItems)
            .EndUpdate()
        End With
    End Sub
    ''' <summary>
    ''' Lists only the inputs and outputs that EnabledInputCh and EnabledOutputCh report as usable,
    ''' keeping master-list order. If the stored Selection is not in the list, the SelectedItem
    ''' assignment in UpdateSelection finds no match.
    ''' </summary>
    Private Sub SetChSelectionComboBox(ByVal idx As Integer, ByRef cmb As System.Windows.Forms.ComboBox)
        ' チャンネルセレクション/バンクアイテム
        If idx < 0 Or idx > 11 Then Exit Sub
        Dim i As Integer
        With cmb
            .BeginUpdate()
            .Items.Clear()

            For i = 0 To 7
                If m_SetData.EnabledInputCh(i, True, False, True, True) Then
                    ' アイテム追加
                    .Items.Add(m_ChSelectionItems(i))
                End If
            Next
            For i = 8 To 15
                If m_SetData.EnabledOutputCh(i - 8, True) Then
                    ' アイテム追加
                    .Items.Add(m_ChSelectionItems(i))
                End If
            Next
            .EndUpdate()
        End With
    End Sub
    Private Sub SetBankSelectionComboBox(ByVal idx As Integer, ByRef cmb As System.Windows.Forms.ComboBox)
        If idx < 0 Or idx > 11 Then Exit Sub
        With cmb
            .BeginUpdate()
            .Items.Clear()
            ' アイテム追加
            .Items.AddRange(m_BankSelectionItems)
            .EndUpdate()
        End With
    End Sub
    ''' <summary>
    ''' Adds the steps from 10.0 down to 0.5, so the largest step appears first.
    ''' </summary>
    Private Sub SetStepComboBox(ByVal idx As Integer, ByRef cmb As System.Windows.Forms.ComboBox)
        If idx < 0 Or idx > 11 Then Exit Sub
        Dim i As Integer
        With cmb
            .BeginUpdate()
            .Items.Clear()
            For i = 19 To 0 Step -1
                ' ステップアイテム追加
                .Items.Add(m_StepItems(i))
            Next
            .EndUpdate()
        End With
    End Sub
    ''' <summary>
    ''' Off always comes first, followed by the enabled Couts in numeric order.
    ''' </summary>
    Private Sub SetSyncOutComboBox(ByVal idx As Integer, ByRef cmb As System.Windows.Forms.ComboBox)
        If idx < 0 Or idx > 11 Then Exit Sub
        Dim i As Integer
        With cmb
            .BeginUpdate()
            .Items.Clear()
            ' アイテム追加
            .Items.Add(m_SyncOutItems(12))
            For i = 0 To 11
                If m_SetData.EnabledCoutCh(i, True) Then
                    .Items.Add(m_SyncOutItems(i))
                End If
            Next
            .EndUpdate()
        End With
    End Sub
    ''' <summary>
    ''' Runs on close. For each available entry whose function targets a channel (matrix 1 to 3,
    ''' mixer 2 to 5), a Selection of 8 to 15 is an output, and its 0-based output index is passed
    ''' on. Inputs and scene selections are not passed.
    ''' </summary>
    Private Sub ExclusiveControl()
        Dim i As Integer
        For i = 0 To 11
            If m_SetData.EnabledCinCh(i, True) Then
                Dim cinSel As Integer
                If m_SetData.Mode = ClassSetData.enumMODE.Matrix Then
                    ' マトリックス
                    Select Case m_SetData.Cins(i).Use
                        Case 0
                            ' なし
                        Case 1, 2, 3
                            ' ボリュームアップ、ボリュームダウン、ミュート
                            cinSel = m_SetData.Cins(i).Selection
                            If cinSel >= 8 AndAlso cinSel <= 15 Then ExclusiveControlOutput(m_SetData.Cins(i).Selection - 8)
                    End Select
                Else
                    ' ミキサー
                    Select Case m_SetData.Cins(i).Use
                        Case 0
                            ' なし
                        Case 2, 3, 4, 5
                            ' 音量UP、音量DW、CH ON、CH ミュート
                            cinSel = m_SetData.Cins(i).Selection
                            If cinSel >= 8 AndAlso cinSel <= 15 Then ExclusiveControlOutput(m_SetData.Cins(i).Selection - 8)
                    End Select
                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' Accepts only output indexes 0 to 7, then hands the index to SetData's output exclusive
    ''' control.
    ''' </summary>
    Private Sub ExclusiveControlOutput(ByVal outidx As Integer)
        If outidx < 0 Or outidx > 7 Then Exit Sub
        m_SetData.ExclusiveControlOutInputMonitorOut(outidx)
    End Sub
    ''' <summary>
    ''' Relabels matrix item 0 as "EVENT" when any of the four reservation checks claims this entry,
    ''' otherwise as the localized "None". It must run before a row is filled or matched, because
    ''' item 0 is shared by all twelve rows.
    ''' </summary>
    Private Sub UpdateUseMatrixItems(ByVal idx As Integer)
        If m_SetData.Mode <> ClassSetData.enumMODE.Matrix Then Exit Sub
        Dim message As System.Resources.ResourceManager = ModuleMain.GetMessageResource()
        Dim tips As String

        ' EVENTは、排他制御
        tips = message.GetString("None")
        If m_SetData.CheckReservedCinInputTrigger(idx) Then
            tips = "EVENT"
        ElseIf m_SetData.CheckReservedCinInputBusyInput(idx) Then
            tips = "EVENT"
        ElseIf m_SetData.CheckReservedCinEventTrigger(idx) Then
            tips = "EVENT"
        ElseIf m_SetData.CheckReservedCinEventBusyInput(idx) Then
            tips = "EVENT"
        End If
        m_UseMatrixItems(0) = tips
    End Sub
    ''' <summary>
    ''' Mixer counterpart: item 0 becomes "PAGE" when a paging zone or paging output reservation
    ''' claims this entry, otherwise "None". Nothing happens outside mixer mode.
    ''' </summary>
    Private Sub UpdateUseMixerItems(ByVal idx As Integer)
        If m_SetData.Mode <> ClassSetData.enumMODE.Mixer Then Exit Sub
        Dim message As System.Resources.ResourceManager = ModuleMain.GetMessageResource()
        Dim tips As String

        ' PAGEは、排他制御
        tips = message.GetString("None")
        If m_SetData.CheckReservedCinPagingZone(idx) Then
            tips = "PAGE"
        ElseIf m_SetData.CheckReservedCinPagingOutput(idx) Then
            tips = "PAGE"
        End If
        m_UseMixerItems(0) = tips
    End Sub
End Class
