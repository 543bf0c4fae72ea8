' Edits twelve control-output entries of a ClassSetData object in place. Each entry has a "use"
' combo box and, in Mixer mode, a channel/bank selection combo box. The constructor builds the
' localized item arrays. Load fills every combo from the stored values through UpdateDisplay. The
' SelectedIndexChanged handlers write the position of the picked string back into Couts(idx).Use
' or Selection. Closing always runs ExclusiveControl. The caller must set SetData before showing
' the form, and afterwards reads CloseKind, which is CHANGE only when ButtonCInSet closed it.
Imports System.Resources

Public Class FormCout
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Result the caller reads after the form closes; CLOSE is set on each load and CHANGE only by
    ''' ButtonCInSet.
    ''' </summary>
    Public Enum enumCLOSEKIND
        CLOSE = 0
        CHANGE
    End Enum

    ''' <summary>
    ''' Settings object edited directly by the handlers; if it is still Nothing at load, the display
    ''' is not filled and the handlers do nothing.
    ''' </summary>
    Private m_SetData As ClassSetData
    Private m_CloseKind As enumCLOSEKIND

    ''' <summary>
    ''' Stored Use and Selection values are positions in these arrays, because the handlers map the
    ''' picked string back with Array.IndexOf.
    ''' </summary>
    Private m_UseMatrixItems() As String
    Private m_UseMixerItems() As String
    ''' <summary>
    ''' Sixteen entries: 0-7 are input channels and 8-15 are output channels, so a Selection of 8 or
    ''' more means output Selection-8.
    ''' </summary>
    Private m_ChSelectionItems() As String
    ''' <summary>
    ''' Thirty-two scene entries; Selection 0 is the first.
    ''' </summary>
    Private m_BankSelectionItems() As String

    Public Sub New()
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' Done in the constructor so the item arrays exist before Load calls UpdateDisplay and
        ' before any combo event can fire.
        InitFormControls()

    End Sub

    '#######################################################################################
    '  メンバーサブルーチンロード処理
    '#######################################################################################

    Private Sub FormCout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If (m_SetData Is Nothing) Then
            Return
        End If

        ' Reset on every load so that closing by any path other than ButtonCInSet reports CLOSE.
        m_CloseKind = enumCLOSEKIND.CLOSE

        '画面表示更新
        UpdateDisplay()

    End Sub

    Private Sub FormCout_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed

        ' Runs on every close, whatever CloseKind is.
        ExclusiveControl()

    End Sub


    '#######################################################################################
    '  プロパティ定義
    '#######################################################################################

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



    '#######################################################################################
    '  ユーザコントロールイベント処理
    '#######################################################################################

    Private Sub ButtonCInSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCInSet.Click

        'CloseKind設定
        m_CloseKind = enumCLOSEKIND.CHANGE

        ' Closing raises Closed, which applies ExclusiveControl before the caller sees CHANGE.
        Me.Close()

    End Sub

    ''' <summary>
    ''' Shared by all twelve use combos; the number returned for the control's name, minus one,
    ''' picks the Couts entry.
    ''' </summary>
    Private Sub ComboBoxUse_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxUse1.SelectedIndexChanged, ComboBoxUse2.SelectedIndexChanged, ComboBoxUse3.SelectedIndexChanged, ComboBoxUse4.SelectedIndexChanged, ComboBoxUse5.SelectedIndexChanged, ComboBoxUse6.SelectedIndexChanged, ComboBoxUse7.SelectedIndexChanged, ComboBoxUse8.SelectedIndexChanged, ComboBoxUse9.SelectedIndexChanged, ComboBoxUse10.SelectedIndexChanged, ComboBoxUse11.SelectedIndexChanged, ComboBoxUse12.SelectedIndexChanged
        If (m_SetData Is Nothing) Then
            Return
        End If

        Dim cmb As ComboBox
        cmb = CType(sender, ComboBox)

        '番号取得
        Dim number As Integer
        Dim idx As Integer
        number = ModuleCommon.GetStringNumber(cmb.Name)
        idx = number - 1

        'SelectedIndexの状態チェック
        If (cmb.SelectedIndex < 0) Then
            ' SelectedIndex is -1 when nothing is selected, for example right after UpdateUse
            ' clears the items, so no value is written then.
            Return
        End If

        '変更されたユースを調べる
        Dim use As Integer
        ' Matrix lists only None(0) and Power(1); Mixer adds LoadBank(2) and ChOn(3), so the same
        ' number means the same use in both modes.
        If (m_SetData.Mode = ClassSetData.enumMODE.Matrix) Then
            use = Array.IndexOf(m_UseMatrixItems, cmb.SelectedItem)
        Else
            use = Array.IndexOf(m_UseMixerItems, cmb.SelectedItem)
        End If

        ' Only a real change is acted on, so UpdateUse re-selecting the stored item does not reset
        ' the selection.
        If (m_SetData.Couts.Item(idx).Use <> use) Then
            m_SetData.Couts.Item(idx).Use = use

            '排他的の処理
            If (m_SetData.Mode = ClassSetData.enumMODE.Mixer) Then
                '選択のリセット
                m_SetData.Couts.Item(idx).Selection = 0

                Select Case m_SetData.Couts.Item(idx).Use
                    ' Defaults to the first input channel that EnabledInputCh accepts; e.g. with
                    ' inputs 0 and 1 rejected and 2 accepted, Selection becomes 2; if none is
                    ' accepted, it stays 8, the first output entry.
                    Case 3     'Ch ON
                        m_SetData.Couts.Item(idx).Selection = 8
                        For ch As Integer = 0 To 7
                            If (m_SetData.EnabledInputCh(ch, True, False, True, True)) Then
                                '有効な入力チャンネルがあれば、選択する
                                m_SetData.Couts.Item(idx).Selection = ch + 0
                                Exit For
                            End If
                        Next ch
                    ' Load Bank starts at the first scene; Selection was already zeroed above.
                    Case 2 'Load Bank
                        '選択にBank1を設定
                        m_SetData.Couts.Item(idx).Selection = 0
                End Select

                '選択コンボボックス更新
                UpdateSelection(idx)

            End If

        End If

    End Sub

    ''' <summary>
    ''' Shared by all twelve selection combos; the stored value comes from IndexOf on the full list,
    ''' not SelectedIndex, because the channel combo may omit channels and its positions then differ
    ''' from Selection numbers.
    ''' </summary>
    Private Sub ComboBoxChBank_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxChBank1.SelectedIndexChanged, ComboBoxChBank2.SelectedIndexChanged, ComboBoxChBank3.SelectedIndexChanged, ComboBoxChBank4.SelectedIndexChanged, ComboBoxChBank5.SelectedIndexChanged, ComboBoxChBank6.SelectedIndexChanged, ComboBoxChBank7.SelectedIndexChanged, ComboBoxChBank8.SelectedIndexChanged, ComboBoxChBank9.SelectedIndexChanged, ComboBoxChBank10.SelectedIndexChanged, ComboBoxChBank11.SelectedIndexChanged, ComboBoxChBank12.SelectedIndexChanged
        If (m_SetData Is Nothing) Then
            Return
        End If

        Dim cmb As ComboBox
        cmb = CType(sender, ComboBox)

        '番号取得
        Dim number As Integer
        Dim idx As Integer
        number = ModuleCommon.GetStringNumber(cmb.Name)
        idx = number - 1

        'SelectedIndexの状態チェック
        If (cmb.SelectedIndex < 0) Then
            Return
        End If

        'データの反映チェック
        Dim selectvalue As Integer
        ' Use 2 means the combo holds scenes; any other use is read against the channel list.
        If (m_SetData.Couts.Item(idx).Use = 2) Then
            selectvalue = Array.IndexOf(m_BankSelectionItems, cmb.SelectedItem)
        Else
            selectvalue = Array.IndexOf(m_ChSelectionItems, cmb.SelectedItem)
        End If

        ' Skips the write when UpdateSelection only re-selected the stored item.
        If (m_SetData.Couts.Item(idx).Selection <> selectvalue) Then
            m_SetData.Couts.Item(idx).Selection = selectvalue
        End If

    End Sub

    '#######################################################################################
    '  ユーザコントロール操作関連処理
    '#######################################################################################

    '----------------------------------------------------------------------------------------
    '　コンボボックス初期化
    '----------------------------------------------------------------------------------------
    Private Sub InitFormControls()
        ' Labels and combo lists all come from the message resource by key, so each string must
        ' exist there.
        Dim MessageResource As ResourceManager = ModuleMain.GetMessageResource()
        'ウィンドウの設定
        Dim idx As Integer
        Dim cmb() As Label
        cmb = New Label() {LabelCOut1, LabelCOut2, LabelCOut3, LabelCOut4, LabelCOut5, LabelCOut6, LabelCOut7, LabelCOut8, LabelCOut9, LabelCOut10, LabelCOut11, LabelCOut12}

        '幅
        If (Me.Width > ModuleCommon.SCREEN_WIDTH) Then
            Me.Width = ModuleCommon.SCREEN_WIDTH
            Me.Left = 0
        End If
        '高さ
        If (Me.Height > ModuleCommon.SCREEN_HEIGHT) Then
            Me.Height = ModuleCommon.SCREEN_HEIGHT
            Me.Top = 0
        End If

        Me.Text = MessageResource.GetString("TitleCOut")

        LabelUse.Text = MessageResource.GetString("Parameter")
        LabelChBank.Text = MessageResource.GetString("ChBank")

        For idx = 0 To 11
            ' Label keys are "Cout1" to "Cout12".
            cmb(idx).Text = MessageResource.GetString("Cout" + (idx + 1).ToString)
        Next
        ButtonCInSet.Text = MessageResource.GetString("ButtonCinSet")

        'コンボボックス初期化
        'USE（Matrix）
        ReDim m_UseMatrixItems(1)
        m_UseMatrixItems(0) = MessageResource.GetString("None")
        m_UseMatrixItems(1) = MessageResource.GetString("Power")
        'USE（Mixer）
        ReDim m_UseMixerItems(3)
        m_UseMixerItems(0) = MessageResource.GetString("None")
        m_UseMixerItems(1) = MessageResource.GetString("Power")
        m_UseMixerItems(2) = MessageResource.GetString("LoadBank")
        m_UseMixerItems(3) = MessageResource.GetString("ChOn")
        'Ch選択（入力・出力）
        ReDim m_ChSelectionItems(7 * 2 + 1)
        For idx = 0 To 7
            m_ChSelectionItems(idx) = MessageResource.GetString("In" + (idx + 1).ToString)
        Next
        ' Entries 8-15 get "Out1" to "Out8"; e.g. idx 10 reads key "Out3".
        For idx = 8 To 8 + 7
            m_ChSelectionItems(idx) = MessageResource.GetString("Out" + (idx + 1 - 8).ToString)
        Next
        'Bank選択
        ReDim m_BankSelectionItems(31)
        For idx = 0 To 31
            ' Scene text followed by the number, e.g. idx 0 gets the "Scene" string plus "1".
            m_BankSelectionItems(idx) = MessageResource.GetString("Scene") + (idx + 1).ToString
        Next

    End Sub

    Private Sub UpdateDisplay()
        Dim MessageResource As ResourceManager = ModuleMain.GetMessageResource()

        'Bank・Loadの表示制御
        If (m_SetData.Mode = ClassSetData.enumMODE.Matrix) Then
            LabelChBank.Visible = False
            PictureBoxChBank.Visible = False
        Else
            LabelChBank.Visible = True
            PictureBoxChBank.Visible = True
        End If

        Dim idx As Integer
        ' Use is filled before selection because UpdateSelection reads the Use value to pick its
        ' list.
        For idx = 0 To 11
            'ユースコンボボックス
            UpdateUse(idx)
            '選択コンボボックス
            UpdateSelection(idx)
        Next idx

    End Sub

    Private Sub UpdateUse(ByVal idx As Integer)
        If (idx < 0 Or idx > 11) Then
            Return
        End If

        ' Errors, such as a stored Use beyond the item array, go to the message box below instead
        ' of propagating.
        On Error GoTo EXCEPTIONHANDLER

        Dim cmb() As ComboBox
        Dim Visible As Boolean

        'コンボボックスinstance
        cmb = New ComboBox() {ComboBoxUse1, ComboBoxUse2, ComboBoxUse3, ComboBoxUse4, ComboBoxUse5, ComboBoxUse6, ComboBoxUse7, ComboBoxUse8, ComboBoxUse9, ComboBoxUse10, ComboBoxUse11, ComboBoxUse12}

        '表示制御
        Visible = False
        ' Entries that EnabledCoutCh rejects keep a hidden combo.
        If (m_SetData.EnabledCoutCh(idx, True)) Then
            If (m_SetData.Mode = ClassSetData.enumMODE.Matrix) Then
                Call SetUseMatrixComboBox(idx, cmb(idx))
                ' Setting SelectedItem raises the change handler, which finds Use unchanged and
                ' writes nothing.
                cmb(idx).SelectedItem = m_UseMatrixItems(m_SetData.Couts.Item(idx).Use)
            Else
                Call SetUseMixerComboBox(idx, cmb(idx))
                cmb(idx).SelectedItem = m_UseMixerItems(m_SetData.Couts.Item(idx).Use)
            End If
            Visible = True
        End If
        cmb(idx).Visible = Visible
        Exit Sub


EXCEPTIONHANDLER:
        ' Reports the entry index and its stored use to identify the bad value.
        MsgBox("ERROR:UpdateUse cout index=" + idx.ToString + ", use=" + m_SetData.Couts.Item(idx).Use.ToString)

    End Sub

    Private Sub UpdateSelection(ByVal idx As Integer)
        If (idx < 0 Or idx > 11) Then
            Return
        End If

        On Error GoTo EXCEPTIONHANDLER

        Dim cmb() As ComboBox
        Dim Visible As Boolean

        'コンボボックスinstance
        cmb = New ComboBox() {ComboBoxChBank1, ComboBoxChBank2, ComboBoxChBank3, ComboBoxChBank4, ComboBoxChBank5, ComboBoxChBank6, ComboBoxChBank7, ComboBoxChBank8, ComboBoxChBank9, ComboBoxChBank10, ComboBoxChBank11, ComboBoxChBank12}

        '表示制御
        Visible = False
        ' The combo is shown only in Mixer mode for Use 2 (bank) or Use 3 (channel); every other
        ' case hides it.
        If (m_SetData.EnabledCoutCh(idx, True)) Then
            If (m_SetData.Mode = ClassSetData.enumMODE.Mixer) Then
                Select Case m_SetData.Couts.Item(idx).Use
                    Case 2
                        Call SetBankSelectionComboBox(idx, cmb(idx))
                        ' Selection indexes the full scene array, which matches the combo since
                        ' all scenes are listed.
                        cmb(idx).SelectedItem = m_BankSelectionItems(m_SetData.Couts.Item(idx).Selection)
                        Visible = True
                    Case 3
                        Call SetChSelectionComboBox(idx, cmb(idx))
                        cmb(idx).SelectedItem = m_ChSelectionItems(m_SetData.Couts.Item(idx).Selection)
                        Visible = True
                End Select
            End If
        End If
        cmb(idx).Visible = Visible
        Exit Sub


EXCEPTIONHANDLER:
        ' Reports the entry index and its stored selection.
        MsgBox("ERROR:UpdateSelection cout index=" + idx.ToString + ", ch/bank selection=" + m_SetData.Couts.Item(idx).Selection.ToString)

    End Sub

    ''' <summary>
    ''' idx is only range-checked; every entry gets the same list.
    ''' </summary>
    Private Sub SetUseMatrixComboBox(ByVal idx As Integer, ByRef cmb As System.Windows.Forms.ComboBox)
        If (idx < 0 Or idx > 11) Then
            Return
        End If

        With cmb
            ' BeginUpdate and EndUpdate suppress redraws while the list is replaced.
            .BeginUpdate()
            .Items.Clear()
            .Items.AddRange(m_UseMatrixItems)
            .EndUpdate()
        End With

    End Sub

    Private Sub SetUseMixerComboBox(ByVal idx As Integer, ByRef cmb As System.Windows.Forms.ComboBox)
        If (idx < 0 Or idx > 11) Then
            Return
        End If

        With cmb
            .BeginUpdate()
            .Items.Clear()
            .Items.AddRange(m_UseMixerItems)
            .EndUpdate()
        End With

    End Sub

    Private Sub SetChSelectionComboBox(ByVal idx As Integer, ByRef cmb As System.Windows.Forms.ComboBox)
        If (idx < 0 Or idx > 11) Then
            Return
        End If

        With cmb
            .BeginUpdate()
            .Items.Clear()
            Dim ch As Integer
            For ch = 0 To 7
                ' Input entry i is listed only if EnabledInputCh accepts channel i, with the same
                ' flags used for the default in the use handler.
                If (m_SetData.EnabledInputCh(ch - 0, True, False, True, True)) Then
                    .Items.Add(m_ChSelectionItems(ch))
                End If
            Next
            For ch = 8 To 15
                ' Output entries 8-15 are checked as outputs 0-7.
                If (m_SetData.EnabledOutputCh(ch - 8, True)) Then
                    .Items.Add(m_ChSelectionItems(ch))
                End If
            Next
            .EndUpdate()
        End With

    End Sub

    ''' <summary>
    ''' All thirty-two scenes are listed whatever the entry.
    ''' </summary>
    Private Sub SetBankSelectionComboBox(ByVal idx As Integer, ByRef cmb As System.Windows.Forms.ComboBox)
        If (idx < 0 Or idx > 11) Then
            Return
        End If

        With cmb
            .BeginUpdate()
            .Items.Clear()
            .Items.AddRange(m_BankSelectionItems)
            .EndUpdate()
        End With

    End Sub

    '---------------------------------------------------------------------------------------
    '　排他制御
    '----------------------------------------------------------------------------------------

    Private Sub ExclusiveControl()
        Dim idx As Integer
        Dim use As Integer
        Dim selection As Integer
        For idx = 0 To 11
            If (m_SetData.EnabledCoutCh(idx, True)) Then
                If (m_SetData.Mode = ClassSetData.enumMODE.Mixer) Then
                    use = m_SetData.Couts.Item(idx).Use
                    Select Case use
                        Case 3
                            selection = m_SetData.Couts.Item(idx).Selection
                            If (selection >= 8 AndAlso selection <= 15) Then
                                '出力ch
                                ExclusiveControlOutput(m_SetData.Couts.Item(idx).Selection - 8)
                            End If
                    End Select
                End If
            End If
        Next

    End Sub

    Private Sub ExclusiveControlOutput(ByVal outidx As Integer)
        ' Only outputs 0-7 are passed on.
        If (outidx < 0 Or outidx > 7) Then
            Return
        End If

        ' The exclusivity rule itself is carried out by ClassSetData for that output.
        m_SetData.ExclusiveControlOutInputMonitorOut(outidx)

    End Sub

End Class
