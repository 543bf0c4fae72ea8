' Builds and refreshes what the form shows from the settings object m_SetData. InitFormControls
' runs once before any refresh: it sets control texts from the message resources and fills the
' string tables (m_PriorityLevelItems, m_PowerOnItems and the others) that the combo boxes show.
' UpdateDisplay reads m_SetData.Mode and SubMode and toggles the mode-specific controls. It then
' refreshes the form-wide values, runs the per-channel updaters for each of the eight inputs and
' eight outputs, and moves the button columns to the pixel positions for that mode. Each updater
' selects a combo entry by using a settings value as an index into one of those tables, so the
' tables must be filled before any update; most updaters catch runtime errors, show them in a
' message box and return.
Partial Public Class FormFishBone
    Inherits Form

#Region "Form Initialization"
    ' -----------------------------------------------
    '   FormFishBone_Load()で呼び出される。          
    ' -----------------------------------------------

    Private Sub InitFormControls()

        ' リソースファイル取得

        Dim resources As Resources.ResourceManager = GetMessageResource()

        ' グループ化

        Dim GroupLabelPagingCh() As Label = New Label() {LabelPagingCh1, LabelPagingCh2, LabelPagingCh3, LabelPagingCh4, LabelPagingCh5, LabelPagingCh6, LabelPagingCh7, LabelPagingCh8}
        ' Each group array lists the eight numbered controls of one column, so index i is the
        ' control whose name ends in i + 1; the arrays are local and rebuilt on each call.
        Dim GroupLabelOutCh() As Label = New Label() {LabelOutCh1, LabelOutCh2, LabelOutCh3, LabelOutCh4, LabelOutCh5, LabelOutCh6, LabelOutCh7, LabelOutCh8}
        Dim GroupLabelVoxCh() As Label = New Label() {LabelVoxCh1, LabelVoxCh2, LabelVoxCh3, LabelVoxCh4, LabelVoxCh5, LabelVoxCh6, LabelVoxCh7, LabelVoxCh8}
        Dim GroupLabelDucker() As Label = New Label() {LabelDucker1, LabelDucker2, LabelDucker3, LabelDucker4, LabelDucker5, LabelDucker6, LabelDucker7, LabelDucker8}
        Dim GroupLabelNom() As Label = New Label() {LabelNom1, LabelNom2, LabelNom3, LabelNom4, LabelNom5, LabelNom6, LabelNom7, LabelNom8}

        ' Button groups follow the same index rule as the label groups: index 0 is channel 1,
        ' index 7 is channel 8.
        Dim GroupButtonInTrigger() As Button = New Button() {ButtonInTrigger1, ButtonInTrigger2, ButtonInTrigger3, ButtonInTrigger4, ButtonInTrigger5, ButtonInTrigger6, ButtonInTrigger7, ButtonInTrigger8}
        Dim GroupButtonInVol() As Button = New Button() {ButtonInVol1, ButtonInVol2, ButtonInVol3, ButtonInVol4, ButtonInVol5, ButtonInVol6, ButtonInVol7, ButtonInVol8}
        Dim GroupButtonInEq() As Button = New Button() {ButtonInEq1, ButtonInEq2, ButtonInEq3, ButtonInEq4, ButtonInEq5, ButtonInEq6, ButtonInEq7, ButtonInEq8}
        Dim GroupButtonInComp() As Button = New Button() {ButtonInComp1, ButtonInComp2, ButtonInComp3, ButtonInComp4, ButtonInComp5, ButtonInComp6, ButtonInComp7, ButtonInComp8}
        Dim GroupButtonInAn() As Button = New Button() {ButtonInAn1, ButtonInAn2, ButtonInAn3, ButtonInAn4, ButtonInAn5, ButtonInAn6, ButtonInAn7, ButtonInAn8}
        Dim GroupButtonInZp() As Button = New Button() {ButtonInZp1, ButtonInZp2, ButtonInZp3, ButtonInZp4, ButtonInZp5, ButtonInZp6, ButtonInZp7, ButtonInZp8}
        Dim GroupButtonOutVol() As Button = New Button() {ButtonOutVol1, ButtonOutVol2, ButtonOutVol3, ButtonOutVol4, ButtonOutVol5, ButtonOutVol6, ButtonOutVol7, ButtonOutVol8}
        Dim GroupButtonOutEq() As Button = New Button() {ButtonOutEq1, ButtonOutEq2, ButtonOutEq3, ButtonOutEq4, ButtonOutEq5, ButtonOutEq6, ButtonOutEq7, ButtonOutEq8}
        Dim GroupButtonOutComp() As Button = New Button() {ButtonOutComp1, ButtonOutComp2, ButtonOutComp3, ButtonOutComp4, ButtonOutComp5, ButtonOutComp6, ButtonOutComp7, ButtonOutComp8}
        Dim GroupButtonOutDelay() As Button = New Button() {ButtonOutDelay1, ButtonOutDelay2, ButtonOutDelay3, ButtonOutDelay4, ButtonOutDelay5, ButtonOutDelay6, ButtonOutDelay7, ButtonOutDelay8}

        ' Double buffering together with user paint and all painting in WM_PAINT draws the form
        ' off screen first, which reduces flicker on repaint.
        Me.SetStyle(ControlStyles.DoubleBuffer, True)
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)

        '------------------------------------------
        '   size
        '------------------------------------------

        If Me.Width > SCREEN_WIDTH Then
            ' A form wider than the screen constant is shrunk to it and moved to the left edge, so
            ' no part starts off screen; the height check below does the same vertically.
            Me.Width = SCREEN_WIDTH
            Me.Left = 0
        End If
        ' Only an oversized dimension is clamped; a form already within SCREEN_WIDTH and
        ' SCREEN_HEIGHT keeps its size and position.
        If Me.Height > SCREEN_HEIGHT Then
            Me.Height = SCREEN_HEIGHT
            Me.Top = 0
        End If

        '------------------------------------------
        '   文字
        '------------------------------------------

        ' タイトル

        Me.Text = resources.GetString("TitleFishBone")

        ' ボタン

        ButtonClose.Text = resources.GetString("ButtonClose")
        ' A resource key missing from the file makes GetString return Nothing, which leaves the
        ' control with empty text instead of raising an error.
        ButtonEvent.Text = resources.GetString("ButtonEvent")
        ButtonLoadSave.Text = resources.GetString("ButtonLoadSave")
        ButtonPaging.Text = resources.GetString("ButtonPaging")

        ' ラベル

        LabelSceneTitle.Text = resources.GetString("SceneTitle")
        ' LabelPagingOff reuses the "Off" text that also becomes entry 0 of m_DuckerDepthItems
        ' further down.
        LabelPagingOff.Text = resources.GetString("Off")
        LabelPriority.Text = resources.GetString("PriorityS")
        LabelPowerOn.Text = resources.GetString("PowerOnEvent")

        ' The input loop builds numbered keys from the 1-based channel, e.g. i = 0 reads
        ' "PagingCh1" and "VoxCh1". Every button in a column shares one unnumbered text.
        For i As Integer = 0 To 7

            GroupLabelPagingCh(i).Text = resources.GetString("PagingCh" & CStr(i + 1))
            GroupButtonInTrigger(i).Text = resources.GetString("ButtonTrig")
            GroupButtonInVol(i).Text = resources.GetString("ButtonVol")
            GroupButtonInEq(i).Text = resources.GetString("ButtonEq")
            GroupButtonInComp(i).Text = resources.GetString("ButtonComp")
            GroupButtonInAn(i).Text = resources.GetString("ButtonAnSetting")
            GroupButtonInZp(i).Text = resources.GetString("ButtonZpSetting")
            GroupLabelVoxCh(i).Text = resources.GetString("VoxCh" & CStr(i + 1))
            GroupLabelDucker(i).Text = resources.GetString("Ducker")
            GroupLabelNom(i).Text = resources.GetString("Nom")
        Next

        ' The output loop applies the same numbering, so i = 7 reads "OutCh8".
        For i As Integer = 0 To 7

            GroupLabelOutCh(i).Text = resources.GetString("OutCh" & CStr(i + 1))
            GroupButtonOutVol(i).Text = resources.GetString("ButtonVol")
            GroupButtonOutEq(i).Text = resources.GetString("ButtonEq")
            GroupButtonOutComp(i).Text = resources.GetString("ButtonComp")
            GroupButtonOutDelay(i).Text = resources.GetString("ButtonDelay")
        Next

        '------------------------------------------
        '   変換テーブルの準備
        '------------------------------------------

        ReDim m_PriorityLevelItems(2)
        ' The position in this table is the stored priority level, so UpdatePriorityLevel can
        ' select entry m_SetData.Inputs.PriorityLevel directly; values 0 to 2 are valid.
        m_PriorityLevelItems(0) = resources.GetString("Fifo")
        m_PriorityLevelItems(1) = resources.GetString("Lifo")
        m_PriorityLevelItems(2) = resources.GetString("Mix")

        ' ReDim takes the upper bound, so this table has 33 entries: indexes 0 to 31 for the
        ' inputs and 32 for the last-state choice.
        ReDim m_PowerOnItems(32)
        For i As Integer = 0 To 31
            ' The key is 1-based, e.g. i = 0 reads "In1" and i = 31 reads "In32"; subtracting 0
            ' leaves the value unchanged.
            m_PowerOnItems(i) = resources.GetString("In" & (i + 1 - 0).ToString())
        Next
        ' Index 32 is the value UpdatePowerOn falls back to when the stored power-on input cannot
        ' be used.
        m_PowerOnItems(32) = resources.GetString("Last")

        ' The stored priority 0 to 7 is shown 1-based: priority 0 selects "1" and priority 7
        ' selects "8".
        ReDim m_InPriorityItems(7)
        For i As Integer = 0 To 7
            m_InPriorityItems(i) = (i + 1).ToString()
        Next

        ReDim m_VoxSensitivityItems(7)
        For i As Integer = 0 To 7
            ' Sensitivity steps by 5 downward: index 0 gives -5, index 2 gives -15 and index 7
            ' gives -40, each followed by the "Db" unit text.
            m_VoxSensitivityItems(i) = (i * -5 - 5).ToString() & resources.GetString("Db")
        Next

        ReDim m_VoxReleaseTimeItems(7)
        For i As Integer = 0 To 7
            ' Release time index 0 shows 1 and index 7 shows 8, followed by the "Sec" unit text.
            m_VoxReleaseTimeItems(i) = (i + 1).ToString() & resources.GetString("Sec")
        Next

        ' Depth has seven entries: index 0 is the "Off" text and indexes 1 to 6 are levels in dB.
        ReDim m_DuckerDepthItems(6)
        m_DuckerDepthItems(0) = resources.GetString("Off")
        For i As Integer = 1 To 6
            ' Depth steps by 10 from -50: i = 1 gives -50, i = 3 gives -30 and i = 6 gives 0,
            ' followed by "Db".
            m_DuckerDepthItems(i) = ((i - 1) * 10 - 50).ToString() & resources.GetString("Db")
        Next

        ' Four entries with indexes 0 to 3, where only 2 and 3 get resource texts.
        ReDim m_DuckerPriorityItems(3)
        m_DuckerPriorityItems(0) = ""
        m_DuckerPriorityItems(1) = ""
        m_DuckerPriorityItems(2) = resources.GetString("Priority1")
        m_DuckerPriorityItems(3) = resources.GetString("Priority2")

        ' Attenuation index equals the value shown, 0 to 20, so there are 21 entries and no unit
        ' text.
        ReDim m_NomAttenuationItems(20)
        For i As Integer = 0 To 20
            m_NomAttenuationItems(i) = i.ToString()
        Next

        '------------------------------------------
        '   コンテキスト
        '------------------------------------------

        MenuItemCopy.Text = resources.GetString("MenuCopy")
        ' Only the menu texts are set here; the copy and put actions are handled elsewhere in the
        ' class.
        MenuItemPut.Text = resources.GetString("MenuPut")

    End Sub

#End Region

#Region "Update Display"

    ''' <summary>
    ''' Refreshes every part of the form from m_SetData and is meant to run after any change to
    ''' mode, submode or channel data. Mode-level visibility is set first, then per-value and
    ''' per-channel updates, then layout. The per-channel updaters set visibility and enabled state
    ''' from the same mode, so their results depend on m_SetData.Mode being final before this call.
    ''' </summary>
    Private Sub UpdateDisplay()

        Dim ch As Integer
        Dim resources As Resources.ResourceManager = GetMessageResource()

        ' Vox mode shows the priority level area and hides load/save; every other mode hides the
        ' priority area and shows load/save.
        If m_SetData.Mode = ModeEnum.Vox Then

            PictureBoxPriority.Visible = True
            LabelPriority.Visible = True
            ' Both submodes use the same "VoxDucker" caption; only the visibility of ButtonEvent
            ' depends on the Paging submode.
            If m_SetData.SubMode = SubModeEnum.Paging Then
                LabelVoxNomDucker.Text = resources.GetString("VoxDucker")
                ButtonEvent.Visible = True
            Else
                LabelVoxNomDucker.Text = resources.GetString("VoxDucker")
                ButtonEvent.Visible = False
            End If
            ButtonLoadSave.Visible = False

        Else

            ' Any mode other than Vox lands here, not only Gate.
            PictureBoxPriority.Visible = False
            LabelPriority.Visible = False
            LabelVoxNomDucker.Text = resources.GetString("GateDuckerNom")
            ButtonEvent.Visible = False
            ButtonLoadSave.Visible = True

        End If

        ' These four values are form-wide, so each is refreshed once instead of once per channel.
        UpdateSceneName()               ' シーン名
        UpdatePaging()                  ' ページング
        UpdatePriorityLevel()           ' プライオリティーレベル
        UpdatePowerOn()                 ' パワーオン

        ' 入力

        For ch = 0 To 7

            ' For each input the name comes first and the Vox controls follow in a fixed order:
            ' panel image, on/off checkbox, then the sensitivity and release combos, whose enabled
            ' state reads the same on/off value.
            UpdateInName(ch)                ' 入力チャンネル名
            UpdateInputButtons(ch)          ' ボタンセット
            UpdateInPriority(ch)            ' プライオリティー
            UpdateVoxPanel(ch)              ' Vox
            UpdateVoxOnOff(ch)              ' Vox ON/OFF
            UpdateVoxSensitivity(ch)        ' Vox Sensitivity
            UpdateVoxReleaseTime(ch)        ' Vox Release Time
            UpdateDuckerOnOff(ch)           ' Ducker ON/OFF
            UpdateDuckerDepth(ch)           ' Ducker Depth
            UpdateDuckerPriority(ch)        ' Ducker Priority
            UpdateNomOnOff(ch)              ' Nom ON/OFF
            UpdateNomAttenuation(ch)        ' Nom Attenuation

        Next

        ' 出力

        For ch = 0 To 7

            ' Outputs only need a name and button refresh; their column position is set afterwards
            ' by SetLocationOutput.
            UpdateOutName(ch)               ' 出力チャンネル名
            UpdateOutputButtons(ch)         ' ボタンセット

        Next

        ' Layout runs last so the moved controls already carry their final visibility and text.
        SetLocationInput(m_SetData.Mode, m_SetData.SubMode)
        SetLocationOutput(m_SetData.Mode, m_SetData.SubMode)

    End Sub

    ''' <summary>
    ''' Moves the input button columns horizontally, in pixels, for the given mode and submode. Eq,
    ''' An and Zp always share one column, and Vol, Eq and Comp sit 56 pixels apart in every layout.
    ''' Only Left changes; tops and sizes come from the designer.
    ''' </summary>
    Private Sub SetLocationInput(ByVal iMode As Integer, ByVal iSubMode As Integer)

        Dim i As Integer
        Dim gComboBoxInPriority() As ComboBox = New ComboBox() {ComboBoxInPriority1, ComboBoxInPriority2, ComboBoxInPriority3, ComboBoxInPriority4, ComboBoxInPriority5, ComboBoxInPriority6, ComboBoxInPriority7, ComboBoxInPriority8}
        Dim gButtonInVol() As Button = New Button() {ButtonInVol1, ButtonInVol2, ButtonInVol3, ButtonInVol4, ButtonInVol5, ButtonInVol6, ButtonInVol7, ButtonInVol8}
        Dim gButtonInEq() As Button = New Button() {ButtonInEq1, ButtonInEq2, ButtonInEq3, ButtonInEq4, ButtonInEq5, ButtonInEq6, ButtonInEq7, ButtonInEq8}
        Dim gButtonInComp() As Button = New Button() {ButtonInComp1, ButtonInComp2, ButtonInComp3, ButtonInComp4, ButtonInComp5, ButtonInComp6, ButtonInComp7, ButtonInComp8}
        Dim gButtonInAn() As Button = New Button() {ButtonInAn1, ButtonInAn2, ButtonInAn3, ButtonInAn4, ButtonInAn5, ButtonInAn6, ButtonInAn7, ButtonInAn8}
        Dim gButtonInZp() As Button = New Button() {ButtonInZp1, ButtonInZp2, ButtonInZp3, ButtonInZp4, ButtonInZp5, ButtonInZp6, ButtonInZp7, ButtonInZp8}

        If iMode = ModeEnum.Vox Then

            ' The Paging submode puts the priority combos at 112 and starts the buttons at 184.
            ' The other Vox layout puts the combos at 96 and starts the buttons 24 pixels further
            ' right, at 208.
            If iSubMode = SubModeEnum.Paging Then

                PictureBoxPriority.Left = 216
                LabelPriority.Left = 230
                ComboBoxPriorityLevel.Left = 208

                For i = 0 To 7

                    gComboBoxInPriority(i).Left = 112
                    gButtonInVol(i).Left = 184
                    gButtonInEq(i).Left = 240
                    gButtonInComp(i).Left = 296
                    ' An and Zp take the same Left as Eq, so the three never show side by side in
                    ' one row.
                    gButtonInAn(i).Left = 240
                    gButtonInZp(i).Left = 240

                Next

            Else

                ' PictureBoxPriority sits 14 pixels left of LabelPriority in both Vox layouts
                ' (216/230 and 192/206).
                PictureBoxPriority.Left = 192
                LabelPriority.Left = 206
                ComboBoxPriorityLevel.Left = 192

                For i = 0 To 7

                    gComboBoxInPriority(i).Left = 96
                    gButtonInVol(i).Left = 208
                    gButtonInEq(i).Left = 264
                    gButtonInComp(i).Left = 320
                    gButtonInAn(i).Left = 264
                    gButtonInZp(i).Left = 264

                Next

            End If

        Else

            ' Outside Vox the priority combos keep their last position, since UpdateInPriority
            ' hides them in that case. The buttons move left to start at 156.
            For i = 0 To 7

                gButtonInVol(i).Left = 156
                gButtonInEq(i).Left = 212
                gButtonInComp(i).Left = 268
                gButtonInAn(i).Left = 212
                gButtonInZp(i).Left = 212

            Next

        End If

    End Sub

    ''' <summary>
    ''' Places the output Vol, Eq and Comp columns 56 pixels apart. Vox mode starts them at 40; any
    ''' other mode shifts all three 24 pixels left, to start at 16.
    ''' </summary>
    Private Sub SetLocationOutput(ByVal iMode As Integer, ByVal iSubMode As Integer)

        Dim i As Integer
        Dim gButtonOutVol() As Button = New Button() {ButtonOutVol1, ButtonOutVol2, ButtonOutVol3, ButtonOutVol4, ButtonOutVol5, ButtonOutVol6, ButtonOutVol7, ButtonOutVol8}
        Dim gButtonOutEq() As Button = New Button() {ButtonOutEq1, ButtonOutEq2, ButtonOutEq3, ButtonOutEq4, ButtonOutEq5, ButtonOutEq6, ButtonOutEq7, ButtonOutEq8}
        Dim gButtonOutComp() As Button = New Button() {ButtonOutComp1, ButtonOutComp2, ButtonOutComp3, ButtonOutComp4, ButtonOutComp5, ButtonOutComp6, ButtonOutComp7, ButtonOutComp8}

        If iMode = ModeEnum.Vox Then

            For i = 0 To 7

                gButtonOutVol(i).Left = 40
                gButtonOutEq(i).Left = 96
                gButtonOutComp(i).Left = 152

            Next

        Else

            For i = 0 To 7

                gButtonOutVol(i).Left = 16
                gButtonOutEq(i).Left = 72
                gButtonOutComp(i).Left = 128

            Next

        End If

    End Sub

    Private Sub UpdateInName(ByVal idx As Integer)

        ' Indexes outside 0 to 7 return before the error handler is armed, so a bad index does
        ' nothing and shows no message.
        If idx < 0 Or idx > 7 Then Return

        ' After this point any runtime error jumps to the label below, shows a message box and
        ' ends the method without rethrowing; the same pattern is used by the updaters that
        ' follow.
        On Error GoTo Err_Renamed

        Dim GroupLabelInName() As Label = New Label() {LabelInName1, LabelInName2, LabelInName3, LabelInName4, LabelInName5, LabelInName6, LabelInName7, LabelInName8}

        ' A channel that fails the EnabledInputCh check gets empty text, so a stale name never
        ' stays on a channel that cannot be used.
        If m_SetData.EnabledInputCh(idx, True, True, True, True) Then

            GroupLabelInName(idx).Text = m_SetData.Inputs.Name(idx)

        Else

            GroupLabelInName(idx).Text = ""

        End If

        Exit Sub
Err_Renamed:

        ' The message reads the name again for the given index, so it reports the stored name
        ' together with the channel index.
        MsgBox("ERROR:UpdateInName input index=" & CStr(idx) & ", name=" & m_SetData.Inputs.Name(idx))

    End Sub

    Private Sub UpdateOutName(ByVal idx As Integer)

        If idx < 0 Or idx > 7 Then Return

        On Error GoTo Err_Renamed

        Dim GroupLabelOutName() As Label = New Label() {LabelOutName1, LabelOutName2, LabelOutName3, LabelOutName4, LabelOutName5, LabelOutName6, LabelOutName7, LabelOutName8}

        ' EnabledOutputCh takes a single flag here, while the input name check passes four.
        If m_SetData.EnabledOutputCh(idx, True) Then

            GroupLabelOutName(idx).Text = m_SetData.Outputs.Name(idx)

        Else

            GroupLabelOutName(idx).Text = ""

        End If

        Exit Sub
Err_Renamed:

        MsgBox("ERROR:UpdateOutName output index=" & CStr(idx) & ", name=" & m_SetData.Outputs.Name(idx))

    End Sub

    ''' <summary>
    ''' Shows the current scene's 1-based number and name in Gate mode and hides PanelScene in every
    ''' other mode.
    ''' </summary>
    Private Sub UpdateSceneName()

        On Error GoTo Err_Renamed

        Dim visible As Boolean = False

        ' Both labels are cleared first, so an out-of-range scene index or a non-Gate mode leaves
        ' them blank instead of showing an earlier scene.
        LabelSceneNo.Text = ""
        LabelSceneName.Text = ""

        If m_SetData.Mode = ModeEnum.Gate Then

            ' Only scene indexes 0 to 31 are displayed; SceneIndex 0 shows "1" and 31 shows "32".
            If m_SetData.SceneIndex >= 0 And m_SetData.SceneIndex <= 31 Then

                LabelSceneNo.Text = (m_SetData.SceneIndex + 1).ToString()
                LabelSceneName.Text = m_SetData.Scenes.Name(m_SetData.SceneIndex)

            End If

            ' The panel is shown in Gate mode even when the index is out of range; the labels then
            ' stay empty.
            visible = True

        End If

        PanelScene.Visible = visible

        Exit Sub

Err_Renamed:

        MsgBox("ERROR:UpdateSceneName scene index=" & m_SetData.SceneIndex & ", name=" & m_SetData.Scenes.Name(m_SetData.SceneIndex))


    End Sub

    ''' <summary>
    ''' The paging column appears only in Gate mode: one radio button per input that can page
    ''' (D-001, ZP-001 and 900 module), OFF and the PAGING button. The paging input's button is
    ''' checked while paging is on, OFF otherwise.
    ''' </summary>
    Private Sub UpdatePaging()

        ' A Paging.Input outside 0 to 7 makes the array access below raise an error, which ends
        ' here with a message box.
        On Error GoTo Err_Renamed

        Dim GroupRadioButtonPaging() As RadioButton = New RadioButton() {RadioButtonPaging1, RadioButtonPaging2, RadioButtonPaging3, RadioButtonPaging4, RadioButtonPaging5, RadioButtonPaging6, RadioButtonPaging7, RadioButtonPaging8}
        Dim visible As Boolean = False

        If m_SetData.Mode = ModeEnum.Gate Then

            visible = True

        End If

        For i As Integer = 0 To 7
            ' Each channel's radio button needs both Gate mode and a passing EnabledInputCh check,
            ' while the OFF button and its label depend on the mode alone.
            GroupRadioButtonPaging(i).Visible = visible And m_SetData.EnabledInputCh(i, True, False, True, True)
        Next
        RadioButtonPagingOff.Visible = visible
        LabelPagingOff.Visible = visible
        ButtonPaging.Visible = visible

        ' Checking a button runs its CheckedChanged handler, which finds the data already
        ' matching.
        If visible Then
            If m_SetData.Paging.OnOff Then
                ' Paging.Input is used directly as the array index, so input 0 checks
                ' RadioButtonPaging1.
                GroupRadioButtonPaging(m_SetData.Paging.Input).Checked = True
            Else
                RadioButtonPagingOff.Checked = True
            End If
        End If

        Exit Sub

Err_Renamed:

        MsgBox("ERROR:UpdatePaging paging input=" & m_SetData.Paging.Input.ToString)

    End Sub

    ''' <summary>
    ''' Shows the priority level combo only in Vox mode and selects the entry for
    ''' m_SetData.Inputs.PriorityLevel.
    ''' </summary>
    Private Sub UpdatePriorityLevel()

        On Error GoTo Err_Renamed

        Dim visible As Boolean = False

        If m_SetData.Mode = ModeEnum.Vox Then

            SetPriorityLevelComboBox(ComboBoxPriorityLevel)
            ' The combo is filled before the selection is set because SelectedItem only takes
            ' effect when the string is already in its item list; a level of 3 or more is outside
            ' the table and ends in the error handler.
            ComboBoxPriorityLevel.SelectedItem = m_PriorityLevelItems(m_SetData.Inputs.PriorityLevel)

            visible = True

        End If

        ComboBoxPriorityLevel.Visible = visible

        Exit Sub

Err_Renamed:

        MsgBox("ERROR:UpdatePriorityLevel priority level=" & m_SetData.Inputs.PriorityLevel.ToString)


    End Sub

    ''' <summary>
    ''' Shows the power-on combo in Vox mode outside the Paging submode, and can rewrite the stored
    ''' power-on value before displaying it.
    ''' </summary>
    Private Sub UpdatePowerOn()

        Dim idx As Integer

        On Error GoTo Err_Renamed

        Dim visible As Boolean = False

        ' Vox with the Paging submode shows no power-on controls, matching UpdateDisplay's layout
        ' for that case.
        If m_SetData.Mode = ModeEnum.Vox And m_SetData.SubMode <> SubModeEnum.Paging Then

            ' Only values 0 to 7 are checked against the channel; values 8 to 32 are displayed
            ' unchanged.
            Select Case m_SetData.Inputs.PowerOn
                Case 0 To 7
                    idx = m_SetData.Inputs.PowerOn - 0
                    ' Or evaluates both sides, so the priority is read even when the channel check
                    ' already failed. A stored input survives only if the channel passes the check
                    ' and has priority 7, the highest entry, shown as "8".
                    If Not m_SetData.EnabledInputCh(idx, True, False, False, True) Or m_SetData.Inputs(idx).Priority <> 7 Then

                        ' The displayed value is corrected in m_SetData itself. For example,
                        ' PowerOn = 3 with Inputs(3).Priority = 5 becomes 32, and the combo then
                        ' shows the last-state entry.
                        m_SetData.Inputs.PowerOn = 32

                    End If
            End Select

            SetPowerOnComboBox(ComboBoxPowerOn)
            ' PowerOn indexes the 33-entry table directly, so 0 selects the "In1" text and 32 the
            ' "Last" text.
            ComboBoxPowerOn.SelectedItem = m_PowerOnItems(m_SetData.Inputs.PowerOn)

            visible = True

        End If

        ' The combo, its label and its picture share one visibility flag and therefore always
        ' appear together.
        ComboBoxPowerOn.Visible = visible
        LabelPowerOn.Visible = visible
        PictureBoxPowerOn.Visible = visible

        Exit Sub

Err_Renamed:

        MsgBox("ERROR:UpdatePowerOn power on=" & m_SetData.Inputs.PowerOn.ToString)

    End Sub

    ''' <summary>
    ''' Shows an input's priority combo only in Vox mode and only for a channel that passes the
    ''' EnabledInputCh check.
    ''' </summary>
    Private Sub UpdateInPriority(ByVal idx As Integer)

        If idx < 0 Or idx > 7 Then Return

        On Error GoTo Err_Renamed

        Dim GroupComboBoxInPriority() As ComboBox = New ComboBox() {ComboBoxInPriority1, ComboBoxInPriority2, ComboBoxInPriority3, ComboBoxInPriority4, ComboBoxInPriority5, ComboBoxInPriority6, ComboBoxInPriority7, ComboBoxInPriority8}

        Dim visible As Boolean = False

        ' AndAlso skips the mode test when the channel check fails, unlike the non-short-circuit
        ' And and Or used in several other updaters.
        If m_SetData.EnabledInputCh(idx, True, False, True, True) AndAlso m_SetData.Mode = ModeEnum.Vox Then

            ' The combo is filled for this channel before the selection is set, so the priority
            ' string must be among the items that SetInPriorityComboBox adds.
            SetInPriorityComboBox(idx, GroupComboBoxInPriority(idx))
            ' Priority 0 to 7 selects the text "1" to "8".
            GroupComboBoxInPriority(idx).SelectedItem = m_InPriorityItems(m_SetData.Inputs(idx).Priority)
            visible = True

        End If

        ' Visibility is set in every case, so a combo shown for an earlier mode or channel state
        ' is hidden again when the condition fails.
        GroupComboBoxInPriority(idx).Visible = visible

        Exit Sub

Err_Renamed:

        MsgBox("ERROR:UpdateInPriority input index=" & idx.ToString & ", priority=" & m_SetData.Inputs(idx).Priority.ToString)

    End Sub

    ''' <summary>
    ''' Chooses the Vox panel background for one input: the normal image for a channel that passes
    ''' the check, the mask image otherwise.
    ''' </summary>
    Private Sub UpdateVoxPanel(ByVal idx As Integer)

        If idx < 0 Or idx > 7 Then Return

        On Error GoTo Err_Renamed
        Dim resources As Resources.ResourceManager = GetMessageResource()
        Dim GroupPanelVox() As Panel = New Panel() {PanelVox1, PanelVox2, PanelVox3, PanelVox4, PanelVox5, PanelVox6, PanelVox7, PanelVox8}

        If m_SetData.EnabledInputCh(idx, True, False, True, True) Then

            ' GetObject returns the stored resource as Object; DirectCast needs it to be an Image,
            ' and any other type raises an error that goes to the handler.
            GroupPanelVox(idx).BackgroundImage = DirectCast(resources.GetObject("VoxPanel"), Image)

        Else

            GroupPanelVox(idx).BackgroundImage = DirectCast(resources.GetObject("VoxPanelMask"), Image)

        End If

        Exit Sub

Err_Renamed:

        MsgBox("ERROR:UpdateVoxPanel input index=" & idx.ToString)


    End Sub

    ''' <summary>
    ''' Sets one input's Vox/Gate label and on/off checkbox from Inputs(idx).D001.Vox.OnOff, and
    ''' disables the checkbox on the second channel of a stereo-linked pair in Gate mode.
    ''' </summary>
    Private Sub UpdateVoxOnOff(ByVal idx As Integer)

        If idx < 0 Or idx > 7 Then Return

        On Error GoTo Err_Renamed
        Dim resources As Resources.ResourceManager = GetMessageResource()

        Dim GroupLabelVox() As Label = New Label() {LabelVox1, LabelVox2, LabelVox3, LabelVox4, LabelVox5, LabelVox6, LabelVox7, LabelVox8}
        Dim GroupCheckBoxVox() As CheckBox = New CheckBox() {CheckBoxVox1, CheckBoxVox2, CheckBoxVox3, CheckBoxVox4, CheckBoxVox5, CheckBoxVox6, CheckBoxVox7, CheckBoxVox8}

        Dim bVisible As Boolean = False
        Dim bEnabled As Boolean = True

        ' The label text follows the mode even when the channel is disabled; the label is then
        ' hidden below.
        If m_SetData.Mode = ModeEnum.Vox Then
            GroupLabelVox(idx).Text = resources.GetString("Vox")
        Else
            GroupLabelVox(idx).Text = resources.GetString("Gate")
        End If

        ' This call passes only its first flag as True, unlike the panel and priority checks, so a
        ' channel can show its Vox controls under different conditions than its panel image.
        If m_SetData.EnabledInputCh(idx, True, False, False, False) Then

            ' チェックのセット ------------------------------------------
            GroupCheckBoxVox(idx).Checked = m_SetData.Inputs(idx).D001.Vox.OnOff

            ' プロパティーの変更対象は、チェックボックスに依存するので、
            ' 現在のコントロールへの反映は、ON/OFFチェックボックスの操作を確認してから、
            ' 行う。

            ' 表示 ---------------------------------------------------
            bVisible = True

            ' 有効・無効 ---------------------------------------------
            If m_SetData.Mode = ModeEnum.Gate And idx Mod 2 <> 0 Then
                ' Only odd indexes are tested, i.e. channels 2, 4, 6 and 8, and StereoLink is read
                ' with that same index.
                If m_SetData.Inputs.StereoLink(idx) Then
                    bEnabled = False ' stereo link
                End If
            End If

        End If

        ' For a channel that fails the check, bEnabled stays True but the hidden checkbox has no
        ' visible effect.
        GroupLabelVox(idx).Visible = bVisible
        GroupCheckBoxVox(idx).Visible = bVisible
        GroupCheckBoxVox(idx).Enabled = bEnabled

        Exit Sub

Err_Renamed:

        MsgBox("ERROR:UpdateVoxOnOff input index=" & idx.ToString & ", vox ono/ff=" & m_SetData.Inputs(idx).D001.Vox.OnOff.ToString)

    End Sub

    ''' <summary>
    ''' Shows one input's sensitivity combo and enables it only while that input's Vox switch is on,
    ''' unless stereo link disables it in Gate mode.
    ''' </summary>
    Private Sub UpdateVoxSensitivity(ByVal idx As Integer)

        If idx < 0 Or idx > 7 Then Return

        On Error GoTo Err_Renamed

        Dim GroupComboBoxVoxSensitivity() As ComboBox = New ComboBox() {ComboBoxVoxA1, ComboBoxVoxA2, ComboBoxVoxA3, ComboBoxVoxA4, ComboBoxVoxA5, ComboBoxVoxA6, ComboBoxVoxA7, ComboBoxVoxA8}

        Dim bVisible As Boolean = False
        Dim bEnabled As Boolean = True

        If m_SetData.EnabledInputCh(idx, True, False, False, False) Then

            ' 選択項目のセット --------------------------------------
            SetVoxSensitivityComboBox(idx, GroupComboBoxVoxSensitivity(idx))
            ' Sensitivity indexes m_VoxSensitivityItems, so a stored value of 2 selects the -15 dB
            ' entry.
            GroupComboBoxVoxSensitivity(idx).SelectedItem = m_VoxSensitivityItems(m_SetData.Inputs(idx).D001.Vox.Sensitivity)

            ' プロパティーの変更対象は、チェックボックスに依存するので、
            ' 現在のコントロールへの反映は、ON/OFFチェックボックスの操作を確認してから、
            ' 行う。

            ' 表示
            bVisible = True

            ' 有効・無効 ---------------------------------------------
            If m_SetData.Mode = ModeEnum.Gate And idx Mod 2 <> 0 And m_SetData.Inputs.StereoLink(idx) Then
                ' With And instead of AndAlso, StereoLink(idx) is read for even indexes too, but
                ' only odd indexes in Gate mode can reach this branch.
                bEnabled = False ' stereo link
            Else
                ' The enabled state tracks the checkbox value stored in the data, so
                ' UpdateVoxOnOff and this method agree as long as both read the same refresh of
                ' m_SetData.
                bEnabled = m_SetData.Inputs(idx).D001.Vox.OnOff
            End If

        End If

        GroupComboBoxVoxSensitivity(idx).Visible = bVisible
        GroupComboBoxVoxSensitivity(idx).Enabled = bEnabled

        Exit Sub

Err_Renamed:

        MsgBox("ERROR:UpdateVoxSensitivity input index=" & idx.ToString & ", vox sensitivity=" & m_SetData.Inputs(idx).D001.Vox.Sensitivity.ToString)

    End Sub

    ''' <summary>
    ''' Shows one input's release time combo. The selected value comes from the single
    ''' Inputs.VoxReleaseTime, so all eight combos show the same entry, while enabling still follows
    ''' each channel's own Vox switch and stereo link.
    ''' </summary>
    Private Sub UpdateVoxReleaseTime(ByVal idx As Integer)

        If idx < 0 Or idx > 7 Then Return

        On Error GoTo Err_Renamed

        Dim GroupComboBoxVoxReleaseTime() As ComboBox = New ComboBox() {ComboBoxVoxB1, ComboBoxVoxB2, ComboBoxVoxB3, ComboBoxVoxB4, ComboBoxVoxB5, ComboBoxVoxB6, ComboBoxVoxB7, ComboBoxVoxB8}
        Dim bVisible As Boolean = False
        Dim bEnabled As Boolean = True

        If m_SetData.EnabledInputCh(idx, True, False, False, False) Then

            ' 選択項目のセット --------------------------------------
            SetVoxReleaseTimeComboBox(idx, GroupComboBoxVoxReleaseTime(idx))
            ' VoxReleaseTime indexes m_VoxReleaseTimeItems, so a value of 2 selects the 3-second
            ' entry; a value of 8 or more ends in the error handler.
            GroupComboBoxVoxReleaseTime(idx).SelectedItem = m_VoxReleaseTimeItems(m_SetData.Inputs.VoxReleaseTime)

            ' 表示・無効 --------------------------------------------
            bVisible = True

            ' プロパティーの変更対象は、チェックボックスに依存するので、
            ' 現在のコントロールへの反映は、ON/OFFチェックボックスの操作を確認してから、
            ' 行う。

            ' 有効・無効
            If m_SetData.Mode = ModeEnum.Gate And idx Mod 2 <> 0 And m_SetData.Inputs.StereoLink(idx) Then
                bEnabled = False ' stereo link
            Else
                ' Same rule as the sensitivity combo: the combo is disabled whenever the channel's
                ' Vox switch is off.
                bEnabled = m_SetData.Inputs(idx).D001.Vox.OnOff
            End If

        End If

        ' Visibility and enabled state are written together, so a hidden combo never keeps an
        ' enabled state left over from an earlier refresh.
        GroupComboBoxVoxReleaseTime(idx).Visible = bVisible
        GroupComboBoxVoxReleaseTime(idx).Enabled = bEnabled

        Exit Sub

Err_Renamed:

        MsgBox("ERROR:UpdateVoxReleaseTime input index=" & idx.ToString & ", vox release time=" & m_SetData.Inputs.VoxReleaseTime.ToString())


    End Sub

#End Region


End Class
