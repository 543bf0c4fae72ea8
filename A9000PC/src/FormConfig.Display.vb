' Builds the configuration window's display from the current settings and keeps it in step with
' them. InitFormControls fills the captions from the message resources. It also fills the model,
' mode, sub mode and module item arrays, which the combo boxes and slot buttons later read by
' position, so it has to run before any update method. UpdateDisplay sets the event and load/save
' buttons from the mode and sub mode, then calls each section updater. Those updaters loop over
' the eight slots, the eight channels or the four stereo pairs, and place name boxes and link
' check boxes relative to the slot panels that carry each channel. UpdateDisplayEnabled and
' CheckSetModule decide what can be edited or accepted from the model, mode and sub mode. Many
' single-item updaters trap runtime errors with On Error and show a message box with the failing
' value instead of passing the error up.
Partial Public Class FormConfig
    Inherits System.Windows.Forms.Form

    '˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗
    '   フォームコントロール初期化
    '˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗
    Private Sub InitFormControls()
        Dim i As Integer
        ' The resource manager supplies every caption in the current interface language. Each key
        ' is looked up by name, and GetString returns Nothing for a key it does not find.
        Dim res As System.Resources.ResourceManager = GetMessageResource()

        '名称ラベル配列
        Dim ArrayLabelName() As System.Windows.Forms.Label = New System.Windows.Forms.Label() {LabelName1, LabelName2}
        'スロットラベル配列
        Dim ArrayLabelSlot() As System.Windows.Forms.Label = New System.Windows.Forms.Label() {LabelSlot1, LabelSlot2, LabelSlot3, LabelSlot4, LabelSlot5, LabelSlot6, LabelSlot7, LabelSlot8}
        'チャンネルラベル配列
        Dim ArrayLabelCh() As System.Windows.Forms.Label = New System.Windows.Forms.Label() {LabelCh1, LabelCh2, LabelCh3, LabelCh4, LabelCh5, LabelCh6, LabelCh7, LabelCh8}

        'フォームサイズ
        If Me.Width > (SCREEN_WIDTH + 5) Then
            ' Caps the window at SCREEN_WIDTH + 5 and moves it to the left edge so that the whole
            ' form stays on screen. The height below gets the same treatment with a 10 pixel
            ' allowance and a move to the top.
            Me.Width = SCREEN_WIDTH + 5
            Me.Left = 0
        End If
        If Me.Height > SCREEN_HEIGHT + 10 Then
            Me.Height = SCREEN_HEIGHT + 10
            Me.Top = 0
        End If

        'タイトル
        Me.Text = res.GetString("TitleConfig")
        'イベントボタン
        Me.ButtonEvent.Text = res.GetString("ButtonEvent")
        'ロード/セーブボタン
        Me.ButtonLoadSave.Text = res.GetString("ButtonLoadSave")
        'モデルセレクトラベル
        Me.LabelModelSelect.Text = res.GetString("ModelSelect")
        'モードラベル
        Me.LabelMode.Text = res.GetString("Mode")
        'マトリクスサブモードラベル
        Me.LabelMatrixSubMode.Text = res.GetString("MatrixSubMode")
        'モジュール設定ボタン
        Me.LabelModuleSetting.Text = res.GetString("ModuleSetting")
        'メイン筐体サウンド設定ボタン
        Me.ButtonMainBodySound.Text = res.GetString("ButtonMainBodySound")
        'メイン筐体コントロール設定ボタン
        Me.ButtonMainBodyControl.Text = res.GetString("ButtonMainBodyControl")
        'リモコン設定ボタン
        Me.ButtonRemote.Text = res.GetString("ButtonRemote")
        '設定変更ラベル
        Me.LabelSlotSetting.Text = res.GetString("SlotSetting")
        'モジュールラベル
        Me.LabelModule.Text = res.GetString("Module")
        'リンクラベル
        Me.LabelLink.Text = res.GetString("Link")
        '名称ラベル
        For i = LBound(ArrayLabelName) To UBound(ArrayLabelName)
            ' Keys are built from the array position plus one, so the two labels read "Name1" and
            ' "Name2". A label added to the array needs a matching resource key.
            ArrayLabelName(i).Text = res.GetString("Name" & (i + 1).ToString)
        Next i
        'メイン筐体ラベル
        Me.LabelSlot0.Text = res.GetString("MainBody")
        'スロットラベル
        For i = LBound(ArrayLabelSlot) To UBound(ArrayLabelSlot)
            ' Slot labels take "SlotNo1" through "SlotNo8" in array order. LabelSlot0, for the
            ' main body, is captioned separately just above.
            ArrayLabelSlot(i).Text = res.GetString("SlotNo" & (i + 1).ToString)
        Next i
        'キーロックラベル
        Me.LabelKeyLock.Text = res.GetString("KeyLock")
        '全てボタン
        Me.LabelAll.Text = res.GetString("All")
        'チャンネルラベル
        For i = LBound(ArrayLabelCh) To UBound(ArrayLabelCh)
            ' Channel labels take "Ch1" through "Ch8" the same way.
            ArrayLabelCh(i).Text = res.GetString("Ch" & (i + 1).ToString)
        Next i
        '入力ボタン
        Me.LabelInput.Text = res.GetString("Input")
        '出力ボタン
        Me.LabelOutput.Text = res.GetString("Output")
        'ユーティリティーボタン
        Me.LabelUtility.Text = res.GetString("Utility")
        '電源ボタン
        Me.LabelPower.Text = res.GetString("Power")
        'パスワード
        Me.LabelPassword.Text = res.GetString("Password")
        'パスワードコメント
        Me.LabelPasswordComment.Text = res.GetString("PasswordComment")

        'メニュー
        Me.MenuItemFile.Text = res.GetString("MenuFile")
        Me.MenuItemSave.Text = res.GetString("MenuSave")
        Me.MenuItemAltSave.Text = res.GetString("MenuAltSave")
        Me.MenuItemPrint.Text = res.GetString("MenuPrint")
        Me.MenuItemExit.Text = res.GetString("MenuExit")
        Me.MenuItemCommunication.Text = res.GetString("MenuCommunication")
        Me.MenuItemDownload.Text = res.GetString("MenuDownload")
        Me.MenuItemUpload.Text = res.GetString("MenuUpload")
        Me.MenuItemCommSetting.Text = res.GetString("MenuCommSetting")
        Me.MenuItemHelp.Text = res.GetString("MenuHelp")
        Me.MenuItemVersion.Text = res.GetString("MenuVersion")

        'コントロールラベル
        Me.LabelExplanation.Text = res.GetString("ModeExplanation")

        'モデルアイテム
        ReDim m_ModelItems(6)
        ' Each model's list position is its m_Model value. UpdateModelSelect sets SelectedIndex =
        ' m_Model, and SetMatrixSubModeComboBox compares m_Model with enumMODEL, so this order
        ' must follow enumMODEL. There are seven entries, so a valid m_Model is 0 to 6.
        m_ModelItems(0) = res.GetString("M9000")
        m_ModelItems(1) = res.GetString("A9060DH")
        m_ModelItems(2) = res.GetString("A9120DH")
        m_ModelItems(3) = res.GetString("A9120DL")
        m_ModelItems(4) = res.GetString("A9060S")
        m_ModelItems(5) = res.GetString("A9120S")
        m_ModelItems(6) = res.GetString("A9240SH")

        'モードアイテム
        ReDim m_ModeItems(1)
        ' Positions 0 and 1 are the two mode values. UpdateMode sets ComboBoxMode.SelectedIndex to
        ' m_SetData.Mode, and UpdateDisplayEnabled treats only 0 and 1 as a chosen mode.
        m_ModeItems(0) = res.GetString("MatrixMode")
        m_ModeItems(1) = res.GetString("MixerMode")

        'サブモードアイテム
        ReDim m_SubModeItems(2)
        ' SetMatrixSubModeComboBox and UpdateMatrixSubMode index this array with
        ' MatrixSubModeIndex values, so the three entries must stay in that enum's order.
        m_SubModeItems(0) = res.GetString("Normal")
        m_SubModeItems(1) = res.GetString("SingleOutput")
        m_SubModeItems(2) = res.GetString("BgmPage")

        'スロットモジュールアイテム
        ReDim m_ModuleItems(6)
        ' Read through the module codes (GeneralConst.Module*) and matched by text in the slot
        ' combos. The order must follow those codes, with None last at 6.
        m_ModuleItems(0) = res.GetString("D001")
        m_ModuleItems(1) = res.GetString("AN001")
        m_ModuleItems(2) = res.GetString("ZP001")
        m_ModuleItems(3) = res.GetString("900Module")
        m_ModuleItems(4) = res.GetString("C001")
        m_ModuleItems(5) = res.GetString("T001")
        m_ModuleItems(6) = res.GetString("None")

    End Sub

    '˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗
    '   表示の更新
    '˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗
    Private Sub UpdateDisplay()
        'モード毎の表示
        If m_SetData.Mode = MatrixModeIndex Then
            'マトリクスモード
            'サブモード毎
            If m_SetData.SubMode = (MatrixSubModeIndex.Normal) Then
                ' The event button shows only in matrix mode with the Normal sub mode, and the
                ' load/save button only in mixer mode. Any other mode value hides both.
                ButtonEvent.Visible = True
            Else
                ButtonEvent.Visible = False
            End If
            ButtonLoadSave.Visible = False
        ElseIf m_SetData.Mode = MixerModeIndex Then
            'ミキサーモードのもの
            ButtonEvent.Visible = False
            ButtonLoadSave.Visible = True
        Else
            'オートモード
            ButtonEvent.Visible = False
            ButtonLoadSave.Visible = False
        End If

        'モデルセレクト
        UpdateModelSelect()

        'モード
        UpdateMode()
        'マトリクスサブモード
        UpdateMatrixSubMode()

        'モジュール設定ボタン
        UpdateModuleSettingButton()

        'スロットモジュール
        UpdateSlotModule()

        'スロット名称
        UpdateSlotName()

        'ステレオリンク
        UpdateStereoLink()

        'キーロック
        UpdateKeylockAll()
        ' The password box is filled after UpdateKeylockAll, which covers the All box, the eight
        ' inputs, the eight outputs, utility and power.
        UpdateKeylockPassword()
    End Sub

    '˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗
    '   フォームタイトルの更新
    '˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗
    Private Sub UpdateTitle()
        Dim res As System.Resources.ResourceManager = GetMessageResource()

        ' With no file name the title is the bare caption. Otherwise GetFileName drops the folder
        ' part, so a settings file named show.dat gives the caption followed by " - show.dat".
        If m_SetFileName = "" Then
            Me.Text = res.GetString("TitleConfig")
        Else
            Me.Text = res.GetString("TitleConfig") & " - " & System.IO.Path.GetFileName(m_SetFileName)
        End If
    End Sub

    '˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗
    '   モデルセレクトの表示の更新
    '˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗
    Private Sub UpdateModelSelect()
        ' The list is rebuilt on every call and the selection is then set by position, so m_Model
        ' must index m_ModelItems. Values 0 to 6 select a model and -1 clears the box. Any other
        ' value makes SelectedIndex throw, and the handler shows the value and returns.
        On Error GoTo ErrorHandler

        SetModelSelectComboBox(ComboBoxModelSelect)
        ComboBoxModelSelect.SelectedIndex = m_Model

        Exit Sub

ErrorHandler:
        MsgBox("ERROR:UpdateModelSelect model select=" & m_Model.ToString)
    End Sub

    '˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗
    '   モードの表示の更新
    '˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗
    Private Sub UpdateMode()
        ' ComboBoxMode holds m_ModeItems in order, so m_SetData.Mode doubles as the list position.
        ' A value above 1 throws, and the handler below reports it instead of raising it.
        On Error GoTo ErrorHandler

        SetModeComboBox(ComboBoxMode)
        ComboBoxMode.SelectedIndex = m_SetData.Mode

        Exit Sub

ErrorHandler:
        MsgBox("ERROR:UpdateMode mode=" & m_SetData.Mode.ToString)
    End Sub

    '˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗
    '   マトリクスサブモードの表示の更新
    '˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗
    Private Sub UpdateMatrixSubMode()
        On Error GoTo ErrorHandler

        ' The list is refilled first and depends on both mode and model. It is empty unless matrix
        ' mode is set with a model of 0 to 6.
        SetMatrixSubModeComboBox(ComboBoxMatrixSubMode)
        ' This branch needs m_Model from 1 to 6, so model 0 takes the other branch together with
        ' the non-matrix modes. The sub mode is chosen by item text rather than by position
        ' because the list holds only two of the three entries. For A9060DH the list is Normal
        ' then BgmPage, so BgmPage sits at list position 1 even though it is entry 2 of
        ' m_SubModeItems.
        If m_SetData.Mode = MatrixModeIndex And (0 < m_Model And m_Model < 7) Then
            'マトリクスモード

            ComboBoxMatrixSubMode.SelectedItem = m_SubModeItems(m_SetData.SubMode)
            PanelMatrixSubMode.Enabled = True
        Else
            'その他

            ComboBoxMatrixSubMode.SelectedIndex = -1
            ' In the other branch the sub mode is forced back to Normal in the settings data
            ' itself, not only on screen, and the sub mode panel is locked.
            m_SetData.SubMode = MatrixSubModeIndex.Normal
            PanelMatrixSubMode.Enabled = False
        End If

        Exit Sub

ErrorHandler:
        MsgBox("ERROR:UpdateMatrixSubMode sub mode=" & m_SetData.SubMode.ToString)
    End Sub

    '˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗
    '   全てのスロットのモジュール設定ボタンの表示の更新
    '˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗
    Private Sub UpdateModuleSettingButton()
        Dim i As Integer

        ' There are eight slot buttons, at indexes 0 to 7.
        For i = 0 To 7
            UpdateModuleSettingButton(i)
        Next i
    End Sub

    '˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗
    '   スロットのモジュール設定ボタンの表示の更新
    '˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗
    Private Sub UpdateModuleSettingButton(ByVal idx As Integer)
        Dim modname As String

        ' An index outside 0 to 7 returns without touching any control.
        If idx < 0 Or 7 < idx Then Exit Sub

        On Error GoTo ErrorHandler

        Dim res As System.Resources.ResourceManager = GetMessageResource()

        Dim ArrayCmbSlotModule() As System.Windows.Forms.ComboBox = New System.Windows.Forms.ComboBox() {ComboBoxModule1, ComboBoxModule2, ComboBoxModule3, ComboBoxModule4, ComboBoxModule5, ComboBoxModule6, ComboBoxModule7, ComboBoxModule8}
        'ボタン配列
        Dim BtnSlot() As System.Windows.Forms.Button = New System.Windows.Forms.Button() {ButtonSlot1, ButtonSlot2, ButtonSlot3, ButtonSlot4, ButtonSlot5, ButtonSlot6, ButtonSlot7, ButtonSlot8}

        ' Module values from m_SetData.SlotModule are used directly as positions in m_ModuleItems, so
        ' the two must keep the same order.
        modname = m_ModuleItems(m_SetData.SlotModule(idx))
        ' The button shows a different resource string for the 900 module ("900Mod") than the
        ' module list does ("900Module").
        If m_SetData.SlotModule(idx) = GeneralConst.ModuleM900 Then modname = res.GetString("900Mod")

        ' The caption has two lines: the "ButtonNo" key plus idx + 1, then the module name. For
        ' idx 2 with module code 6 it shows the "ButtonNo3" string above the "None" string.
        ' TopLeft keeps both lines anchored at the top left of the button.
        BtnSlot(idx).Text = res.GetString("ButtonNo" & (idx + 1).ToString) & vbCrLf & modname
        BtnSlot(idx).TextAlign = ContentAlignment.TopLeft

        Exit Sub

ErrorHandler:
        MsgBox("ERROR:UpdateModuleSettingButton slot index=" & idx.ToString)
    End Sub

    '˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗
    '   全てのスロットのモジュールの表示の更新
    '˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗
    Private Sub UpdateSlotModule()
        Dim i As Integer

        ' m_WrkSetData is overwritten with a copy of m_SetData once, before the eight slot combo
        ' boxes are rebuilt.
        m_WrkSetData.Copy(m_SetData)

        For i = 0 To 7
            UpdateSlotModule(i)
        Next i
    End Sub

    '˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗
    '   スロットのモジュールの表示の更新
    '˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗
    Private Sub UpdateSlotModule(ByVal idx As Integer)
        If idx < 0 Or 7 < idx Then Exit Sub

        On Error GoTo ErrorHandler

        ' SetModuleComboBox decides which entries this slot's list holds. The module is then
        ' selected by matching its m_ModuleItems text rather than by list position.
        Dim ArrayCmbSlotModule() As System.Windows.Forms.ComboBox = New System.Windows.Forms.ComboBox() {ComboBoxModule1, ComboBoxModule2, ComboBoxModule3, ComboBoxModule4, ComboBoxModule5, ComboBoxModule6, ComboBoxModule7, ComboBoxModule8}

        'スロットのモジュールコンボボックスの設定
        SetModuleComboBox(idx, ArrayCmbSlotModule(idx))

        'スロットのモジュールの選択
        ArrayCmbSlotModule(idx).SelectedItem = m_ModuleItems(m_SetData.SlotModule(idx))

        Exit Sub

ErrorHandler:
        MsgBox("ERROR:UpdateSlotModule slot index=" & idx.ToString & ", module=" & m_SetData.SlotModule(idx).ToString)
    End Sub

    '˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗
    '   全てのスロットのスロット名称の表示の更新
    '˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗
    Private Sub UpdateSlotName()
        Dim i As Integer

        For i = 0 To 7
            ' Every input name box is placed before any output name box. Each call works out its
            ' own slot panel.
            UpdateSlotInputName(i)
        Next i
        For i = 0 To 7
            UpdateSlotOutputName(i)
        Next i
    End Sub

    '˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗
    '   スロットの入力名称の表示の更新
    '˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗
    Private Sub UpdateSlotInputName(ByVal idx As Integer)
        Dim i, cidx As Integer

        If idx < 0 Or 7 < idx Then Exit Sub

        On Error GoTo ErrorHandler

        Dim ArrayTxtSlotInName() As System.Windows.Forms.TextBox = New System.Windows.Forms.TextBox() {TextBoxInName1, TextBoxInName2, TextBoxInName3, TextBoxInName4, TextBoxInName5, TextBoxInName6, TextBoxInName7, TextBoxInName8}
        'スロットバー配列
        Dim ArrayPanelSlot() As System.Windows.Forms.Panel = New System.Windows.Forms.Panel() {PanelSlot1, PanelSlot2, PanelSlot3, PanelSlot4, PanelSlot5, PanelSlot6, PanelSlot7, PanelSlot8}

        ' Inputs.SlotNo(idx) gives the slot that carries this channel, and SlotSetInputChIndex gives the
        ' channel index recorded for that slot. A matching channel's name box goes 400 pixels
        ' right of the slot bar and any other goes 600. If a slot records channel 2, channel 2
        ' sits at Left + 400 and channel 3 at Left + 600.
        cidx = m_SetData.Inputs.SlotNo(idx) 'インデックスに対応するスロットインデックス

        i = m_SetData.SlotSetInputChIndex(cidx)        'スロットのセット時のチャンネルインデックスを取得
        ' Calling EnabledInputCh with all four flags set to True decides whether the channel is
        ' shown at all. A hidden box keeps its last text and position.
        If m_SetData.EnabledInputCh(idx, True, True, True, True) Then
            ArrayTxtSlotInName(idx).Text = m_SetData.Inputs.Name(idx)
            ' The box goes two pixels below the top of the slot panel that carries the channel, so
            ' it follows the slot the channel is mapped to.
            ArrayTxtSlotInName(idx).Top = ArrayPanelSlot(cidx).Top + 2
            If idx - i = 0 Then
                ArrayTxtSlotInName(idx).Left = ArrayPanelSlot(cidx).Left + 400
            Else
                ArrayTxtSlotInName(idx).Left = ArrayPanelSlot(cidx).Left + 600
            End If
            ArrayTxtSlotInName(idx).Visible = True
        Else
            ArrayTxtSlotInName(idx).Visible = False
        End If

        Exit Sub

ErrorHandler:
        MsgBox("ERROR:UpdateSlotInputName input index=" & idx.ToString & ", name=" & m_SetData.Inputs.Name(idx))
    End Sub

    '˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗
    '   スロットの出力名称の表示の更新
    '˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗
    Private Sub UpdateSlotOutputName(ByVal idx As Integer)
        Dim i, cidx As Integer

        If idx < 0 Or 7 < idx Then Exit Sub

        On Error GoTo ErrorHandler

        Dim ArrayTxtSlotOutName() As System.Windows.Forms.TextBox = New System.Windows.Forms.TextBox() {TextBoxOutName1, TextBoxOutName2, TextBoxOutName3, TextBoxOutName4, TextBoxOutName5, TextBoxOutName6, TextBoxOutName7, TextBoxOutName8}
        'スロットバー配列
        Dim ArrayPanelSlot() As System.Windows.Forms.Panel = New System.Windows.Forms.Panel() {PanelSlot1, PanelSlot2, PanelSlot3, PanelSlot4, PanelSlot5, PanelSlot6, PanelSlot7, PanelSlot8, PanelSlot0}

        ' An output slot number may be 8, which picks PanelSlot0, the last entry of this
        ' nine-panel array. Placement then follows the same 400/600 rule as for inputs.
        cidx = m_SetData.Outputs.SlotNo(idx) 'インデックスに対応するスロットインデックス

        i = m_SetData.SlotSetOutputChIndex(cidx)        'スロットのセット時のチャンネルインデックスを取得
        ' EnabledOutputCh decides visibility. A disabled channel's box is hidden and its text is
        ' left as it was.
        If m_SetData.EnabledOutputCh(idx, True) Then
            ArrayTxtSlotOutName(idx).Text = m_SetData.Outputs.Name(idx)
            ArrayTxtSlotOutName(idx).Top = ArrayPanelSlot(cidx).Top + 2
            If idx - i = 0 Then
                ArrayTxtSlotOutName(idx).Left = ArrayPanelSlot(cidx).Left + 400
            Else
                ArrayTxtSlotOutName(idx).Left = ArrayPanelSlot(cidx).Left + 600
            End If
            ArrayTxtSlotOutName(idx).Visible = True
        Else
            ArrayTxtSlotOutName(idx).Visible = False
        End If

        Exit Sub

ErrorHandler:
        MsgBox("ERROR:UpdateSlotOutputName input index=" & idx.ToString & ", name=" & m_SetData.Outputs.Name(idx))
    End Sub

    '˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗
    '   全てのチャンネルのステレオリンクの表示の更新
    '˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗
    Private Sub UpdateStereoLink()
        Dim i As Integer

        ' The link picture and its caption appear only in mixer mode, like the per-pair link check
        ' boxes.
        If m_SetData.Mode = MixerModeIndex Then
            'ミキサーモードのみ設定可能
            PictureBoxLink.Visible = True
            LabelLink.Visible = True
        Else
            'マトリクスモードの場合はリンク無し
            PictureBoxLink.Visible = False
            LabelLink.Visible = False
        End If

        ' There are four stereo pairs per side, and pair k covers channels 2k and 2k+1.
        For i = 0 To 3
            UpdateInputStereoLink(i)
        Next i

        For i = 0 To 3
            UpdateOutputStereoLink(i)
        Next i

        ' After the check boxes have moved, all nine slot panels are repainted, including the main
        ' body panel.
        UpdateStereoLinkPaint()
    End Sub

    '˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗
    '   入力ステレオリンクの表示の更新
    '˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗
    Private Sub UpdateInputStereoLink(ByVal idx As Integer)
        Dim cidx1, cidx2, sidx As Integer

        If idx < 0 Or 7 < idx Then Exit Sub

        On Error GoTo ErrorHandler

        Dim ArrayChkInLink() As System.Windows.Forms.CheckBox = New System.Windows.Forms.CheckBox() {CheckBoxInLink1, CheckBoxInLink2, CheckBoxInLink3, CheckBoxInLink4}
        'スロットバー配列
        Dim ArrayPanelSlot() As System.Windows.Forms.Panel = New System.Windows.Forms.Panel() {PanelSlot1, PanelSlot2, PanelSlot3, PanelSlot4, PanelSlot5, PanelSlot6, PanelSlot7, PanelSlot8}

        ' Pair idx maps to channels idx*2 and idx*2+1, so pair 1 covers channels 2 and 3. The
        ' check box is placed on the slot panel of the first channel, 348 pixels in and 4 down,
        ' and shows that first channel's StereoLink flag.
        cidx1 = idx * 2
        cidx2 = cidx1 + 1

        sidx = m_SetData.Inputs.SlotNo(cidx1)

        ' Mixer mode is required, and both channels must pass EnabledInputCh with the first and
        ' fourth flags set. Otherwise the box is hidden and its checked state is left alone. VB's
        ' And evaluates every operand, so both channel checks run even outside mixer mode.
        If m_SetData.Mode = MixerModeIndex And m_SetData.EnabledInputCh(cidx1, True, False, False, True) And m_SetData.EnabledInputCh(cidx2, True, False, False, True) Then
            'ミキサーモードでチャンネルステレオリンク有効であれば
            ArrayChkInLink(idx).Checked = m_SetData.Inputs.StereoLink(cidx1)
            ArrayChkInLink(idx).Top = ArrayPanelSlot(sidx).Top + 4
            ArrayChkInLink(idx).Left = ArrayPanelSlot(sidx).Left + 348
            ArrayChkInLink(idx).Visible = True
        Else
            ArrayChkInLink(idx).Visible = False
        End If

        Exit Sub

ErrorHandler:
        MsgBox("ERROR:UpdateInputStereoLink input index=" & cidx1.ToString & ", stereo link=" & m_SetData.Inputs.StereoLink(cidx1).ToString)
    End Sub

    '˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗
    '   出力ステレオリンクの表示の更新
    '˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗
    Private Sub UpdateOutputStereoLink(ByVal idx As Integer)
        Dim cidx1, cidx2, sidx As Integer

        On Error GoTo ErrorHandler

        Dim ArrayChkOutLink() As System.Windows.Forms.CheckBox = New System.Windows.Forms.CheckBox() {CheckBoxOutLink1, CheckBoxOutLink2, CheckBoxOutLink3, CheckBoxOutLink4}
        'スロットバー配列
        Dim ArrayPanelSlot() As System.Windows.Forms.Panel = New System.Windows.Forms.Panel() {PanelSlot1, PanelSlot2, PanelSlot3, PanelSlot4, PanelSlot5, PanelSlot6, PanelSlot7, PanelSlot8, PanelSlot0}

        cidx1 = idx * 2
        cidx2 = cidx1 + 1

        ' As with inputs, the pair's panel comes from its first channel. The nine-entry array lets
        ' an output pair sit on PanelSlot0 when SlotNo returns 8.
        sidx = m_SetData.Outputs.SlotNo(cidx1)

        ' Both EnabledOutputCh calls run whatever the mode is, because And does not short-circuit.
        If m_SetData.Mode = MixerModeIndex And m_SetData.EnabledOutputCh(cidx1, True) And m_SetData.EnabledOutputCh(cidx2, True) Then
            'ミキサーモードでチャンネルステレオリンク有効であれば
            ArrayChkOutLink(idx).Checked = m_SetData.Outputs.StereoLink(cidx1)
            ArrayChkOutLink(idx).Top = ArrayPanelSlot(sidx).Top + 4
            ArrayChkOutLink(idx).Left = ArrayPanelSlot(sidx).Left + 348
            ArrayChkOutLink(idx).Visible = True
        Else
            ArrayChkOutLink(idx).Visible = False
        End If

        Exit Sub

ErrorHandler:
        MsgBox("ERROR:UpdateOutputStereoLink output index=" & cidx1.ToString & ", stereo link=" & m_SetData.Outputs.StereoLink(cidx1).ToString)
    End Sub

    '˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗
    '   全てのスロットのステレオリンクの再描画
    '˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗
    Private Sub UpdateStereoLinkPaint()
        Dim i As Integer

        ' Indexes 0 to 7 are the slot panels, and 8 is PanelSlot0 for the main body.
        For i = 0 To 8
            UpdateStereoLinkPaint(i)
        Next i
    End Sub

    '˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗
    '   スロットのステレオリンクの再描画
    '˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗
    Private Sub UpdateStereoLinkPaint(ByVal idx As Integer)
        'スロットバー配列
        Dim ArrayPanelSlot() As System.Windows.Forms.Panel = New System.Windows.Forms.Panel() {PanelSlot1, PanelSlot2, PanelSlot3, PanelSlot4, PanelSlot5, PanelSlot6, PanelSlot7, PanelSlot8, PanelSlot0}

        ' Refresh invalidates the panel and repaints it at once, instead of waiting for the next
        ' paint cycle.
        ArrayPanelSlot(idx).Refresh()
    End Sub

    '˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗
    '   キーロック全ての表示の更新
    '˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗
    Private Sub UpdateKeylockAll()
        Dim i As Integer

        On Error GoTo ErrorHandler

        ' The All box is set first. Each item updater below reads Keylock.All to grey out its own
        ' box, so a set All lock disables every individual lock control without clearing the
        ' stored flags.
        CheckBoxKeyAll.Checked = m_SetData.Keylock.All

        'チャンネル
        For i = 0 To 7
            UpdateKeylockInput(i)
        Next i
        For i = 0 To 7
            UpdateKeylockOutput(i)
        Next i
        UpdateKeylockutility()
        UpdateKeylockPower()

        Exit Sub

ErrorHandler:
        MsgBox("ERROR:UpdateKeylockAll key all=" & m_SetData.Keylock.All.ToString)
    End Sub

    '˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗
    '   キーロック入力の表示の更新
    '˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗
    Private Sub UpdateKeylockInput(ByVal idx As Integer)
        If idx < 0 Or 7 < idx Then Exit Sub

        On Error GoTo ErrorHandler

        Dim ArrayChkKeyIn() As System.Windows.Forms.CheckBox = New System.Windows.Forms.CheckBox() {CheckBoxKeyIn1, CheckBoxKeyIn2, CheckBoxKeyIn3, CheckBoxKeyIn4, CheckBoxKeyIn5, CheckBoxKeyIn6, CheckBoxKeyIn7, CheckBoxKeyIn8}

        ' A channel that fails EnabledInputCh is shown unchecked and greyed, whatever
        ' Keylock.Input holds, and the stored flag is not changed. An enabled channel shows its
        ' stored lock and is greyed while All is set.
        If m_SetData.EnabledInputCh(idx, True, True, True, True) Then
            ArrayChkKeyIn(idx).Checked = m_SetData.Keylock.Input(idx)
            ArrayChkKeyIn(idx).Enabled = Not m_SetData.Keylock.All
        Else
            ArrayChkKeyIn(idx).Checked = False
            ArrayChkKeyIn(idx).Enabled = False
        End If

        Exit Sub

ErrorHandler:
        MsgBox("ERROR:UpdateKeylockInput input index=" & idx.ToString & ", key input=" & m_SetData.Keylock.Input(idx).ToString)
    End Sub

    '˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗
    '   キーロック出力の表示の更新
    '˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗
    Private Sub UpdateKeylockOutput(ByVal idx As Integer)
        If idx < 0 Or 7 < idx Then Exit Sub

        On Error GoTo ErrorHandler

        Dim ArrayChkKeyOut() As System.Windows.Forms.CheckBox = New System.Windows.Forms.CheckBox() {CheckBoxKeyOut1, CheckBoxKeyOut2, CheckBoxKeyOut3, CheckBoxKeyOut4, CheckBoxKeyOut5, CheckBoxKeyOut6, CheckBoxKeyOut7, CheckBoxKeyOut8}

        ' Outputs follow the same rule as inputs: a disabled channel shows unchecked and greyed,
        ' and an enabled one shows its stored lock, greyed while All is set.
        If m_SetData.EnabledOutputCh(idx, True) Then
            ArrayChkKeyOut(idx).Checked = m_SetData.Keylock.Output(idx)
            ArrayChkKeyOut(idx).Enabled = Not m_SetData.Keylock.All
        Else
            ArrayChkKeyOut(idx).Checked = False
            ArrayChkKeyOut(idx).Enabled = False
        End If


        Exit Sub

ErrorHandler:
        MsgBox("ERROR:UpdateKeylockOutput output index=" & idx.ToString & ", key output=" & m_SetData.Keylock.Output(idx).ToString)
    End Sub

    '˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗
    '   キーロックユーティリティーの表示の更新
    '˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗
    Private Sub UpdateKeylockutility()
        On Error GoTo ErrorHandler

        ' Utility has no channel condition, so only the All lock greys it out.
        CheckBoxKeyUtility.Checked = m_SetData.Keylock.Utility
        CheckBoxKeyUtility.Enabled = Not m_SetData.Keylock.All

        Exit Sub

ErrorHandler:
        MsgBox("ERROR:UpdateKeylockutility key utility=" & m_SetData.Keylock.Utility.ToString)
    End Sub

    '˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗
    '   キーロック電源の表示の更新
    '˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗
    Private Sub UpdateKeylockPower()
        On Error GoTo ErrorHandler

        ' Power follows the same rule as utility.
        CheckBoxKeyPower.Checked = m_SetData.Keylock.Power
        CheckBoxKeyPower.Enabled = Not m_SetData.Keylock.All

        Exit Sub

ErrorHandler:
        MsgBox("ERROR:UpdateKeylockPower key power=" & m_SetData.Keylock.Power.ToString)
    End Sub

    '˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗
    '   キーロックパスワードの表示の更新
    '˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗
    Private Sub UpdateKeylockPassword()
        On Error GoTo ErrorHandler

        ' The stored password is copied into the box unchanged.
        TextBoxPassword.Text = m_SetData.Keylock.Password

        Exit Sub

ErrorHandler:
        MsgBox("ERROR:UpdateKeylockPassword key password=" & m_SetData.Keylock.Password)
    End Sub

    '˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗
    '   スロットパネルの表示の更新
    '˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗
    Private Sub UpdatePanelSlot(ByVal idx As Integer)
        Dim res As System.Resources.ResourceManager = GetMessageResource()

        'スロットバー配列
        Dim PanelSlot() As System.Windows.Forms.Panel = New System.Windows.Forms.Panel() {PanelSlot1, PanelSlot2, PanelSlot3, PanelSlot4, PanelSlot5, PanelSlot6, PanelSlot7, PanelSlot8}

        ' Only the previously selected panel and the newly selected panel change, and choosing the
        ' same slot again changes no image. With slot 2 selected, choosing 5 gives PanelSlot3 the
        ' unselected image and PanelSlot6 the selected one. m_SelSlotIndex must already be 0 to 7
        ' because it indexes this eight-panel array.
        If idx <> m_SelSlotIndex Then
            '前回の選択を解除
            PanelSlot(m_SelSlotIndex).BackgroundImage = res.GetObject("SlotNoSelect")
            '新しい選択
            PanelSlot(idx).BackgroundImage = res.GetObject("SlotSelect")
        End If
        '選択されたスロットインデックス
        m_SelSlotIndex = idx
    End Sub

    '˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗
    '   表示の使用可不能
    '˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗
    Private Sub UpdateDisplayEnabled()
        ' A model of 0 to 6 and a mode of 0 or 1 unlock every menu item and panel listed here.
        ' Otherwise only the file, exit, communication, communication setting and help menus and
        ' the mode panel stay usable. A model and a mode must therefore be chosen before modules,
        ' slots, key locks, saving, printing, downloading or uploading become available.
        If -1 < m_Model And m_Model < 7 And -1 < m_SetData.Mode And m_SetData.Mode < 2 Then
            'モードが設定されていれば

            MenuItemFile.Enabled = True
            MenuItemOpen.Enabled = True
            MenuItemSave.Enabled = True
            MenuItemAltSave.Enabled = True
            MenuItemPrint.Enabled = True
            MenuItemExit.Enabled = True
            MenuItemCommunication.Enabled = True
            MenuItemDownload.Enabled = True
            MenuItemUpload.Enabled = True
            MenuItemCommSetting.Enabled = True

            PanelModeSetting.Enabled = True
            PanelModuleSetting.Enabled = True
            PanelSlotSetting.Enabled = True
            PanelKeyLock.Enabled = True
        Else
            'モード未選択の場合

            MenuItemFile.Enabled = True
            MenuItemOpen.Enabled = False
            MenuItemSave.Enabled = False
            MenuItemAltSave.Enabled = False
            MenuItemPrint.Enabled = False
            MenuItemExit.Enabled = True
            MenuItemCommunication.Enabled = True
            MenuItemDownload.Enabled = False
            MenuItemUpload.Enabled = False
            MenuItemCommSetting.Enabled = True
            MenuItemHelp.Enabled = True

            PanelModeSetting.Enabled = True
            PanelModuleSetting.Enabled = False
            PanelSlotSetting.Enabled = False
            PanelKeyLock.Enabled = False
        End If
    End Sub

    '˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗
    '   スロット設定モジュールチェック
    '˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗
    Private Function CheckSetModule() As Boolean
        Dim i As Integer
        Dim res As System.Resources.ResourceManager = GetMessageResource()

        ' CheckSlotSetModule runs for all eight slots before the BGM page test below reads
        ' SlotSetModuleCount.
        For i = 0 To 7
            m_SetData.CheckSlotSetModule(i)
        Next i

        ' The BGM page sub mode needs at least one slot set to ZP001. Without one, the user sees
        ' an information message, CheckData is skipped and the function returns False.
        If m_SetData.SubMode = MatrixSubModeIndex.BgmPage And m_SetData.SlotSetModuleCount(GeneralConst.ModuleZp001) = 0 Then
            'BGMページなのにZP001設定無し
            MessageBox.Show(res.GetString("MessageSetZp001"), Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
            CheckSetModule = False
        Else
            m_SetData.CheckData()

            CheckSetModule = True
        End If
    End Function

    '˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗
    '   モデルセレクトのコンボボックスのリストアイテムをセット
    '˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗
    ' in      cmb : コンボボックス
    '˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗
    Private Sub SetModelSelectComboBox(ByRef cmb As System.Windows.Forms.ComboBox)
        ' BeginUpdate stops redrawing while the list is cleared and refilled, and clearing first
        ' means repeated calls never duplicate entries. List positions equal m_ModelItems
        ' positions, which UpdateModelSelect relies on.
        With cmb
            .BeginUpdate()
            .Items.Clear()

            .Items.AddRange(m_ModelItems)

            .EndUpdate()
        End With
    End Sub

    '˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗
    '   モードのコンボボックスのリストアイテムをセット
    '˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗
    ' in      cmb : コンボボックス
    '˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗
    Private Sub SetModeComboBox(ByRef cmb As System.Windows.Forms.ComboBox)
        ' This is the same rebuild as the model list, and list positions equal mode values.
        With cmb
            .BeginUpdate()
            .Items.Clear()

            .Items.AddRange(m_ModeItems)

            .EndUpdate()
        End With
    End Sub

    '˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗
    '   マトリクスサブモードのコンボボックスのリストアイテムをセット
    '˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗
    ' in      cmb : コンボボックス
    '˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗˗
    Private Sub SetMatrixSubModeComboBox(ByRef cmb As System.Windows.Forms.ComboBox)
        With cmb
            .BeginUpdate()
            .Items.Clear()

            ' The list stays empty outside matrix mode or when the model is outside 0 to 6.
            If m_SetData.Mode = MatrixModeIndex And -1 < m_Model And m_Model < 7 Then
                'マトリクスモードの場合

                Select Case m_Model
                    ' The first four models get Normal and BgmPage, and the three S models get
                    ' Normal and SingleOut. BgmPage and SingleOut never appear together, so list
                    ' positions do not match MatrixSubModeIndex.
                    Case enumMODEL.A9060DH, enumMODEL.A9120DH, enumMODEL.A9120DL, enumMODEL.M9000
                        .Items.Add(m_SubModeItems(MatrixSubModeIndex.Normal))
                        .Items.Add(m_SubModeItems(MatrixSubModeIndex.BgmPage))
                    Case enumMODEL.A9060S, enumMODEL.A9120S, enumMODEL.A9240SH
                        .Items.Add(m_SubModeItems(MatrixSubModeIndex.Normal))
                        .Items.Add(m_SubModeItems(MatrixSubModeIndex.SingleOut))
                End Select
            End If

            .EndUpdate()
        End With
    End Sub

End Class
