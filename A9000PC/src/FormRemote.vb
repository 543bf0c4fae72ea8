Public Class FormRemote

    ''' <summary>
    ''' Each combo change writes straight into this object. Closing the form rolls nothing back, and
    ''' there is no cancel path.
    ''' </summary>
    Private m_SetData As ClassSetData

    ''' <summary>
    ''' The position of an item in these arrays is the value stored in the settings data, not its
    ''' position in a combo list. The combos may list a filtered or reordered subset, so the
    ''' handlers always map back with Array.IndexOf on these arrays.
    ''' </summary>
    Private m_RemoteUseItems() As String
    Private m_RemoteVolumeItems() As String
    Private m_RemoteValidForItems() As String

    Private m_ZminUseMatrixItems() As String
    Private m_ZminUseMixerItems() As String
    Private m_ZminChSelectionItems() As String
    Private m_ZminBankSelectionItems() As String
    Private m_ZminStepItems() As String


#Region " Windows フォーム デザイナによって生成されたコード "

    ''' <summary>
    ''' The item arrays are filled here from resources and do not touch m_SetData, so the form can
    ''' be built before SetData is assigned.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化を追加します。
        Call InitFormControls()
    End Sub

#End Region

#Region " FomControl Group "
    Private Sub FormRemote_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'UpdateControls.

        If m_SetData Is Nothing = True Then Exit Sub

        ' This is the only full refresh at open. Assigning SetData after Load leaves the controls
        ' empty.
        Call UpdateDisplay()
    End Sub

    ''' <summary>
    ''' Closed fires for every way of closing, including the button and the title bar. This gives
    ''' one pass of the output rules after all edits are made.
    ''' </summary>
    Private Sub FormRemote_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        'Exclusive Control.
        Call ExclusiveControl()
    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Shared by both remote type combos. UpdateDisplay sets SelectedItem on these combos again,
    ''' which raises this event once more. The unchanged-value check then returns without resetting
    ''' Volume or ValidFor.
    ''' </summary>
    Private Sub ComboBoxType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles ComboBoxType1.SelectedIndexChanged, ComboBoxType2.SelectedIndexChanged
        'When no ready DATABASE data.
        If m_SetData Is Nothing = True Then Exit Sub

        Dim ctrl As System.Windows.Forms.ComboBox = DirectCast(sender, System.Windows.Forms.ComboBox)

        Dim modeidx As Integer
        Dim vidx As Integer
        Dim idx1 As Integer
        Dim idx2, idx3 As Integer

        'IDX取得
        idx1 = GetStringNumber(ctrl.Name)

        'ラベルのインデックスと合わせるため
        '   First Index is "0".
        modeidx = idx1 - 1

        '選択が解除されたときは変更しない。
        If ctrl.SelectedIndex < 0 Then Exit Sub


        'USE
        '   Get selected item index.
        idx2 = System.Array.IndexOf(m_RemoteUseItems, ctrl.SelectedItem)

        '異なってたら更新
        If m_SetData.Remotes(modeidx).Use <> idx2 Then

            '設定
            m_SetData.Remotes(modeidx).Use = idx2

            'REMOTE VOLUME / ZM-9002 のときは出力Chを初期値に設定
            If m_SetData.Remotes(modeidx).Use = 1 Or _
                m_SetData.Remotes(modeidx).Use = 3 Then

                ' Default target is the output matching the remote: remote 0 gets 8 (Out1) and
                ' remote 1 gets 9 (Out2). Volume codes are 0 to 7 for In1 to In8 and 8 to 15 for
                ' Out1 to Out8.
                m_SetData.Remotes(modeidx).Volume = 8 + modeidx
                ' ValidFor only has meaning for an output target, so it returns to 0 (All)
                ' whenever the target is reset.
                m_SetData.Remotes(modeidx).ValidFor = 0

                '出力Chが使用できないとき
                If m_SetData.EnabledOutputCh(m_SetData.Remotes(modeidx).Volume - 8, True) = False Then
                    '有効な入力Chを探し、あればそれを設定する
                    For vidx = 0 To 7
                        ' Falls back to the first input that EnabledInputCh accepts when the
                        ' default output is not usable.
                        If m_SetData.EnabledInputCh( _
                            vidx, True, False, True, True) = True Then
                            m_SetData.Remotes(modeidx).Volume = vidx + 0
                            Exit For
                        End If
                    Next
                    '設定可能な入力がぜんぜんないとき
                    If vidx > 7 Then
                        ' After a full loop vidx is 8. With no usable input or output, the type
                        ' drops back to None, and Volume keeps the output default.
                        m_SetData.Remotes(modeidx).Use = 0
                    End If
                End If

            End If

            'Selectionに対応するSelectionsの要素を設定
            Call m_SetData.DevelopRemoteSetModule()


            ' Exclusive control only applies to the types that carry a volume target, 1 (remote
            ' volume) and 3 (ZM-9002). It uses the Use value as it stands after the fallback
            ' above, so a type forced back to None triggers nothing.
            Select Case m_SetData.Remotes(modeidx).Use
                Case 1, 3

                    Select Case m_SetData.Remotes(modeidx).Volume

                        'Input
                        Case 0 To 7

                            ' Input channel index, for example Volume 3 gives input 3 (In4).
                            idx3 = m_SetData.Remotes(modeidx).Volume - 0

                            Call m_SetData.ExclusiveControlInRemoteVolume(modeidx, idx3)

                        'Output
                        Case 8 To 15

                            ' Strips the output offset, for example Volume 10 gives output 2
                            ' (Out3).
                            idx3 = m_SetData.Remotes(modeidx).Volume - 8

                            Call m_SetData.ExclusiveControlOutRemoteVolume(modeidx, idx3)

                    End Select

            End Select

            'Update display.
            Call UpdateDisplay()

        End If

    End Sub

    ''' <summary>
    ''' The volume combo lists only enabled channels, so its SelectedIndex does not equal the Volume
    ''' code. IndexOf on the full 16-entry array recovers the code.
    ''' </summary>
    Private Sub ComboBoxVolume_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles ComboBoxVolume1.SelectedIndexChanged, ComboBoxVolume2.SelectedIndexChanged

        'When no ready DATABASE data.
        If m_SetData Is Nothing = True Then Exit Sub

        Dim ctrl As System.Windows.Forms.ComboBox = DirectCast(sender, System.Windows.Forms.ComboBox)

        Dim modeidx As Integer
        Dim idx1 As Integer
        Dim idx2, idx3 As Integer

        'IDX取得
        idx1 = GetStringNumber(ctrl.Name)

        'ラベルのインデックスと合わせるため
        '   First Index is "0".
        modeidx = idx1 - 1

        '選択が解除されたときは変更しない。
        If ctrl.SelectedIndex < 0 Then Exit Sub

        'Volume
        '   Get selected item index.
        idx2 = System.Array.IndexOf(m_RemoteVolumeItems, ctrl.SelectedItem)

        '異なったらリモコンデータに設定
        If m_SetData.Remotes(modeidx).Volume <> idx2 Then

            '値を設定
            m_SetData.Remotes(modeidx).Volume = idx2

            'ValidFor を初期化
            m_SetData.Remotes(modeidx).ValidFor = 0

            ' Exclusive control runs on every real change of target, not only at close.
            Select Case m_SetData.Remotes(modeidx).Volume

                'Input
                Case 0 To 7

                    idx3 = m_SetData.Remotes(modeidx).Volume - 0

                    Call m_SetData.ExclusiveControlInRemoteVolume(modeidx, idx3)

                    'Output
                Case 8 To 15

                    idx3 = m_SetData.Remotes(modeidx).Volume - 8

                    Call m_SetData.ExclusiveControlOutRemoteVolume(modeidx, idx3)

            End Select

            'Update display.
            Call UpdateDisplay()

        End If

    End Sub

    ''' <summary>
    ''' ValidFor codes are 0 for All and 1 for Bgm.
    ''' </summary>
    Private Sub ComboBoxValidFor_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles ComboBoxValidFor1.SelectedIndexChanged, ComboBoxValidFor2.SelectedIndexChanged
        'When no ready DATABASE data.
        If m_SetData Is Nothing = True Then Exit Sub

        Dim ctrl As System.Windows.Forms.ComboBox = DirectCast(sender, System.Windows.Forms.ComboBox)

        Dim modeidx As Integer
        Dim idx1 As Integer
        Dim idx2 As Integer

        'IDX取得
        idx1 = GetStringNumber(ctrl.Name)

        'ラベルのインデックスと合わせるため
        '   First Index is "0".
        modeidx = idx1 - 1

        '選択が解除されたときは変更しない。
        If ctrl.SelectedIndex < 0 Then Exit Sub


        'ValidFor
        '   Get selected item index.
        idx2 = System.Array.IndexOf(m_RemoteValidForItems, ctrl.SelectedItem)

        ' The guard stops the refill in UpdateRemoteValidFor from writing the same value back.
        If m_SetData.Remotes(modeidx).ValidFor <> idx2 Then

            m_SetData.Remotes(modeidx).ValidFor = idx2

        End If

    End Sub

    ''' <summary>
    ''' The digits in the combo name encode remote and row: a name number of 23 gives ridx 1 and
    ''' zidx 2. idx2 is then the flat index into ZmCins, from RemoteSetZminChIndex(ridx) plus the
    ''' row.
    ''' </summary>
    Private Sub ComboBoxZmInUse_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles ComboBoxZmInUse16.SelectedIndexChanged, ComboBoxZmInUse15.SelectedIndexChanged, ComboBoxZmInUse14.SelectedIndexChanged, _
                ComboBoxZmInUse13.SelectedIndexChanged, ComboBoxZmInUse12.SelectedIndexChanged, ComboBoxZmInUse11.SelectedIndexChanged, _
                ComboBoxZmInUse26.SelectedIndexChanged, ComboBoxZmInUse25.SelectedIndexChanged, ComboBoxZmInUse24.SelectedIndexChanged, _
                ComboBoxZmInUse23.SelectedIndexChanged, ComboBoxZmInUse22.SelectedIndexChanged, ComboBoxZmInUse21.SelectedIndexChanged

        'When no ready DATABASE data.
        If m_SetData Is Nothing = True Then Exit Sub

        Dim ctrl As System.Windows.Forms.ComboBox = DirectCast(sender, System.Windows.Forms.ComboBox)

        Dim idx1 As Integer
        Dim idx2, idx3, idx4 As Integer
        Dim ridx, zidx As Integer

        'IDX取得
        idx1 = GetStringNumber(ctrl.Name)

        'Channel.
        ridx = (idx1 \ 10) - 1
        'ZMIN.
        zidx = (idx1 Mod 10) - 1
        'ZMINのIDXを計算
        '   Get set channel item index.
        idx2 = m_SetData.RemoteSetZminChIndex(ridx) + zidx

        '選択が解除されたときは変更しない。
        If ctrl.SelectedIndex < 0 Then Exit Sub


        '/// Module ZMIN Use(Event) / Remote Ch0 ///

        'ZMINのUse番号を取得
        If m_SetData.Mode = ClassSetData.enumMODE.Matrix Then

            ' Item 0 can read "EVENT" instead of "None". It is refreshed first so that IndexOf
            ' finds the text the combo actually holds. A stale entry 0 would make IndexOf return
            ' -1.
            Call UpdateZminUseMatrixItems(idx2)

            ' The matrix combo offers entries 0, 1, 2 and sometimes 6, so IndexOf returns the
            ' array code, for example 6 for BgmEnd, rather than the list position 3.
            idx3 = System.Array.IndexOf(m_ZminUseMatrixItems, ctrl.SelectedItem)

        Else

            Call UpdateZminUseMixerItems(idx2)

            idx3 = System.Array.IndexOf(m_ZminUseMixerItems, ctrl.SelectedItem)

        End If

        ' Changing the function resets Selection and VolStep, because their meaning depends on
        ' Use: a channel code, a bank index, or unused.
        If m_SetData.Remotes.ZmCins(idx2).Use <> idx3 Then

            m_SetData.Remotes.ZmCins(idx2).Use = idx3

            '入力の選択を初期化
            m_SetData.Remotes.ZmCins(idx2).Selection = 0

            'VolStep を初期化
            m_SetData.Remotes.ZmCins(idx2).VolStep = 0

            If m_SetData.Mode = ClassSetData.enumMODE.Matrix Then

                Select Case m_SetData.Remotes.ZmCins(idx2).Use

                    ' Matrix codes 1 and 2 are VolumeUp and VolumeDown, which need a target
                    ' channel. The target defaults to 8 (Out1), then moves to the first enabled
                    ' input if there is one.
                    Case 1, 2

                        'Set default select ch.
                        m_SetData.Remotes.ZmCins(idx2).Selection = 8

                        For idx4 = 0 To 7

                            'Set first input select ch.
                            '   Ignore Error Check
                            If m_SetData.EnabledInputCh(idx4, True, False, True, True) = True Then

                                m_SetData.Remotes.ZmCins(idx2).Selection = idx4 + 0

                                Exit For

                            End If

                        Next

                End Select

            Else '//////////////////////////////////////[Mode Mixer]

                Select Case m_SetData.Remotes.ZmCins(idx2).Use

                    ' Mixer codes 2 and 3 are VolumeUp and VolumeDown. The default is the same as
                    ' in matrix mode, 8, or else the first enabled input.
                    Case 2, 3

                        'Set default select ch.
                        m_SetData.Remotes.ZmCins(idx2).Selection = 8

                        For idx4 = 0 To 7

                            'Set first input select ch.
                            '   Ignore Error Check
                            If m_SetData.EnabledInputCh(idx4, True, False, True, True) = True Then

                                m_SetData.Remotes.ZmCins(idx2).Selection = idx4 + 0

                                Exit For

                            End If

                        Next

                    ' Mixer code 1 is LoadBank, so Selection holds a bank index from 0 to 31
                    ' rather than a channel. 0 is the first scene.
                    Case 1

                        'Bank Selection.
                        m_SetData.Remotes.ZmCins(idx2).Selection = 0

                End Select

            End If

            ' Trigger exclusivity is applied only in matrix mode and only for a row that now has a
            ' function. SubMode 0 uses the event trigger rule and any other SubMode uses the input
            ' trigger rule.
            If m_SetData.Mode = ClassSetData.enumMODE.Matrix Then

                If m_SetData.SubMode = GeneralConst.SubModeOrigin Then

                    If m_SetData.Remotes.ZmCins(idx2).Use <> 0 Then

                        Call m_SetData.ExclusiveControlZminEventTrigger(-1, idx2)

                    End If

                Else

                    If m_SetData.Remotes.ZmCins(idx2).Use <> 0 Then

                        Call m_SetData.ExclusiveControlZminInputTrigger(-1, idx2)

                    End If

                End If

            End If

            'Update display.
            UpdateZminUse(ridx, zidx)
            ' Selection and step are redrawn as well because both were reset above, and the
            ' selection list can switch between channels and banks.
            UpdateZminSelection(ridx, zidx)
            UpdateZminStep(ridx, zidx)

        End If

    End Sub

    Private Sub ComboBoxZmInChBank_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles ComboBoxZmInChBank16.SelectedIndexChanged, ComboBoxZmInChBank15.SelectedIndexChanged, ComboBoxZmInChBank14.SelectedIndexChanged, _
                ComboBoxZmInChBank13.SelectedIndexChanged, ComboBoxZmInChBank12.SelectedIndexChanged, ComboBoxZmInChBank11.SelectedIndexChanged, _
                ComboBoxZmInChBank26.SelectedIndexChanged, ComboBoxZmInChBank25.SelectedIndexChanged, ComboBoxZmInChBank24.SelectedIndexChanged, _
                ComboBoxZmInChBank23.SelectedIndexChanged, ComboBoxZmInChBank22.SelectedIndexChanged, ComboBoxZmInChBank21.SelectedIndexChanged

        'When no ready DATABASE data.
        If m_SetData Is Nothing = True Then Exit Sub

        Dim ctrl As System.Windows.Forms.ComboBox = DirectCast(sender, System.Windows.Forms.ComboBox)

        Dim idx1 As Integer
        Dim idx2, idx3 As Integer
        Dim ridx, zidx As Integer

        'IDX取得
        idx1 = GetStringNumber(ctrl.Name)

        'Channel.
        ridx = (idx1 \ 10) - 1
        'ZMIN.
        zidx = (idx1 Mod 10) - 1
        'ZMINのIDXを計算
        '   Get set channel item index.
        idx2 = m_SetData.RemoteSetZminChIndex(ridx) + zidx

        '選択が解除されたときは変更しない。
        If ctrl.SelectedIndex < 0 Then Exit Sub


        '/// Module ZMIN Channel / Remote Ch0 ///

        'チかバンクか
        If m_SetData.Mode = ClassSetData.enumMODE.Mixer And m_SetData.Remotes.ZmCins(idx2).Use = 1 Then
            ' Bank list only for mixer mode with LoadBank. This test must match the one that chose
            ' which list to fill, or IndexOf returns -1.
            idx3 = System.Array.IndexOf(m_ZminBankSelectionItems, ctrl.SelectedItem)
        Else
            idx3 = System.Array.IndexOf(m_ZminChSelectionItems, ctrl.SelectedItem)
        End If

        'Change controllable channel.
        If m_SetData.Remotes.ZmCins(idx2).Selection <> idx3 Then

            m_SetData.Remotes.ZmCins(idx2).Selection = idx3

        End If

    End Sub

    Private Sub ComboBoxZmInStep_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles ComboBoxZmInStep16.SelectedIndexChanged, ComboBoxZmInStep15.SelectedIndexChanged, ComboBoxZmInStep14.SelectedIndexChanged, _
                ComboBoxZmInStep13.SelectedIndexChanged, ComboBoxZmInStep12.SelectedIndexChanged, ComboBoxZmInStep11.SelectedIndexChanged, _
                ComboBoxZmInStep26.SelectedIndexChanged, ComboBoxZmInStep25.SelectedIndexChanged, ComboBoxZmInStep24.SelectedIndexChanged, _
                ComboBoxZmInStep23.SelectedIndexChanged, ComboBoxZmInStep22.SelectedIndexChanged, ComboBoxZmInStep21.SelectedIndexChanged

        'When no ready DATABASE data.
        If m_SetData Is Nothing = True Then Exit Sub

        Dim ctrl As System.Windows.Forms.ComboBox = DirectCast(sender, System.Windows.Forms.ComboBox)

        Dim idx1 As Integer
        Dim idx2, idx3 As Integer
        Dim ridx, zidx As Integer

        'IDX取得
        idx1 = GetStringNumber(ctrl.Name)

        'Channel.
        ridx = (idx1 \ 10) - 1
        'ZMIN.
        zidx = (idx1 Mod 10) - 1
        'ZMINのIDXを計算
        '   Get set channel item index.
        idx2 = m_SetData.RemoteSetZminChIndex(ridx) + zidx

        '選択が解除されたときは変更しない。
        If ctrl.SelectedIndex < 0 Then Exit Sub


        '/// Module ZMIN Step / Remote Ch0 ///
        idx3 = System.Array.IndexOf(m_ZminStepItems, ctrl.SelectedItem)

        'Change step value.
        If m_SetData.Remotes.ZmCins(idx2).VolStep <> idx3 Then

            ' VolStep is the index into m_ZminStepItems: 0 is 0.5 dB and 19 is 10.0 dB. The combo
            ' lists them in reverse, so the list position is not used.
            m_SetData.Remotes.ZmCins(idx2).VolStep = idx3

        End If

    End Sub

#End Region

#Region " FormControl "
    Private Sub InitFormControls()
        '----------------------------------------------------
        'Define : Set String for interaction with user.
        '
        'Argument:
        '   None
        'Return:
        '   None
        '
        '----------------------------------------------------

        Dim msgres As System.Resources.ResourceManager
        Dim idx As Integer
        Dim temp1 As Double

        'Set message resource. Please before initialize control.
        msgres = ModuleMain.GetMessageResource()

        ' Keeps the dialog within SCREEN_WIDTH and SCREEN_HEIGHT, and pins it to the screen edge
        ' when it is shrunk.
        If Me.Width > SCREEN_WIDTH Then
            Me.Width = SCREEN_WIDTH
            Me.Left = 0
        End If
        If Me.Height > SCREEN_HEIGHT Then
            Me.Height = SCREEN_HEIGHT
            Me.Top = 0
        End If

        '-- Form --

        Me.Text = msgres.GetString("TitleRemote")

        '-- Static Label --

        Me.LabelCh1.Text = msgres.GetString("RemoteVol1")
        Me.LabelCh2.Text = msgres.GetString("RemoteVol2")

        Me.LabelType1.Text = msgres.GetString("TypeCapital")
        Me.LabelType2.Text = msgres.GetString("TypeCapital")

        Me.LabelVolume1.Text = msgres.GetString("Volume")
        Me.LabelVolume2.Text = msgres.GetString("Volume")

        Me.LabelValidFor1.Text = msgres.GetString("ValidFor")
        Me.LabelValidFor2.Text = msgres.GetString("ValidFor")


        '-- Static Button --

        Me.ButtonClose.Text = msgres.GetString("ButtonClose")


        '-- Static Combo Box Item --

        'Remote Use selection.
        ReDim m_RemoteUseItems(3)
        ' The order fixes the stored Use codes: 0 None, 1 remote volume, 2 ZM-9001, 3 ZM-9002. The
        ' code tests 1 and 3 by number.
        m_RemoteUseItems(0) = msgres.GetString("None")
        m_RemoteUseItems(1) = msgres.GetString("RemoteVolume")
        m_RemoteUseItems(2) = msgres.GetString("Zm9001")
        m_RemoteUseItems(3) = msgres.GetString("Zm9002")

        'Remote Volume selection.
        ReDim m_RemoteVolumeItems(15)
        For idx = 0 To 7
            ' Entries 0 to 7 are In1 to In8 and entries 8 to 15 are Out1 to Out8. This is the same
            ' encoding as Remotes().Volume and ZmCins().Selection.
            m_RemoteVolumeItems(0 + idx) = msgres.GetString("In" & (idx + 1).ToString)
        Next
        For idx = 0 To 7
            m_RemoteVolumeItems(8 + idx) = msgres.GetString("Out" & (idx + 1).ToString)
        Next

        'Remote ValidFor selection.
        ReDim m_RemoteValidForItems(1)
        m_RemoteValidForItems(0) = msgres.GetString("All")
        m_RemoteValidForItems(1) = msgres.GetString("Bgm")

        'ZMIN Use(Event) Selection for Matrix Mode.
        ReDim m_ZminUseMatrixItems(6)
        ' Matrix mode Use codes. Entry 0 may later be overwritten by UpdateZminUseMatrixItems.
        m_ZminUseMatrixItems(0) = msgres.GetString("None")
        m_ZminUseMatrixItems(1) = msgres.GetString("VolumeUp")
        m_ZminUseMatrixItems(2) = msgres.GetString("VolumeDown")
        m_ZminUseMatrixItems(3) = msgres.GetString("Mute")
        m_ZminUseMatrixItems(4) = msgres.GetString("Power")
        m_ZminUseMatrixItems(5) = msgres.GetString("EmergencyMute")
        m_ZminUseMatrixItems(6) = msgres.GetString("BgmEnd")

        'ZMIN Use(Event) Selection for Mixer Mode.
        ReDim m_ZminUseMixerItems(7)
        ' Mixer mode Use codes differ from matrix codes. For example, VolumeUp is 1 here and 2 in
        ' the matrix list, so every test on Use must also check Mode.
        m_ZminUseMixerItems(0) = msgres.GetString("None")
        m_ZminUseMixerItems(1) = msgres.GetString("LoadBank")
        m_ZminUseMixerItems(2) = msgres.GetString("VolumeUp")
        m_ZminUseMixerItems(3) = msgres.GetString("VolumeDown")
        m_ZminUseMixerItems(4) = msgres.GetString("ChOn")
        m_ZminUseMixerItems(5) = msgres.GetString("ChMute")
        m_ZminUseMixerItems(6) = msgres.GetString("EmergencyMute")
        m_ZminUseMixerItems(7) = msgres.GetString("Power")

        'Controllable channel selection.
        ReDim m_ZminChSelectionItems(15)
        For idx = 0 To 7
            m_ZminChSelectionItems(idx) = msgres.GetString("In" & (idx + 1).ToString)
        Next
        For idx = 8 To 15
            m_ZminChSelectionItems(idx) = msgres.GetString("Out" & (idx + 1 - 8).ToString)
        Next

        'Bank selection.
        ReDim m_ZminBankSelectionItems(31)
        For idx = 0 To 31
            ' The number is appended after the resource text, so bank index 0 shows as the Scene
            ' text followed by 1.
            m_ZminBankSelectionItems(idx) = msgres.GetString("Scene") & (idx + 1).ToString
        Next

        'Step selection.
        ReDim m_ZminStepItems(19)
        For idx = 0 To 19

            'Get dB value.
            temp1 = (idx * 0.5) + 0.5

            ' A whole Double prints without decimals, so ".0" is added to keep one decimal
            ' everywhere. Index 1 gives 1.0 and prints "1.0", while index 0 gives 0.5 and prints
            ' "0.5".
            If (temp1 - CInt(temp1)) = 0 Then
                m_ZminStepItems(idx) = temp1.ToString & ".0" & msgres.GetString("Db")
            Else
                m_ZminStepItems(idx) = temp1.ToString & msgres.GetString("Db")
            End If

        Next

    End Sub

    ''' <summary>
    ''' Redraws both remotes fully. It is called after any change that can alter which controls are
    ''' visible.
    ''' </summary>
    Private Sub UpdateDisplay()
        '----------------------------------------------------
        'Define : Update form display information.
        '
        'Argument:
        '   None
        'Return:
        '   None
        '
        '----------------------------------------------------

        Dim idx As Integer

        'Update form control.
        For idx = 0 To 1

            '/// Remote Set ///
            Call UpdateRemoteType(idx)
            Call UpdateRemoteVolume(idx)
            Call UpdateRemoteValidFor(idx)

            '/// Remote Set ZMIN ///
            Call UpdateZmin(idx)

        Next

    End Sub

    Private Sub UpdateRemoteType(ByVal ridx As Integer)
        '----------------------------------------------------
        'Define : Update DATA to Form control.
        '
        'Argument:
        '   ridx                    I:Remote channel.
        'Return:
        '   None
        '
        '----------------------------------------------------

        '/// Check input parameters ///
        If ridx < 0 Or ridx > 1 Then

            Exit Sub

        End If


        ' From here on, any failure shows a message instead of throwing. For example, a Use
        ' outside 0 to 3 fails the m_RemoteUseItems lookup.
        On Error GoTo ErrorHandler

        'Setting Control array.
        Dim ctrls As System.Windows.Forms.ComboBox()

        'Combo Box.
        ctrls = New System.Windows.Forms.ComboBox() _
                        {Me.ComboBoxType1, Me.ComboBoxType2}


        'Update remote type combo box.
        Call SetRemoteTypeComboBox(ridx, ctrls(ridx))

        'Display current value.
        ctrls(ridx).SelectedItem = m_RemoteUseItems(m_SetData.Remotes(ridx).Use)


        ' Skips the handler on success.
        Exit Sub
ErrorHandler:
        MsgBox("ERROR:UpdateRemoteType remote index=" & ridx.ToString & ", remote type=" & m_SetData.Remotes(ridx).Use.ToString)

    End Sub

    Private Sub UpdateRemoteVolume(ByVal ridx As Integer)
        '----------------------------------------------------
        'Define : Update DATA to Form control.
        '
        'Argument:
        '   ridx                    I:Remote channel.
        'Return:
        '   None
        '
        '----------------------------------------------------

        '/// Check input parameters ///
        If ridx < 0 Or ridx > 1 Then Exit Sub

        On Error GoTo ErrorHandler

        Dim makeLabels As System.Windows.Forms.Label() = _
            New System.Windows.Forms.Label() _
                {Me.LabelVolume1, Me.LabelVolume2}
        Dim makePictures As System.Windows.Forms.PictureBox() = _
            New System.Windows.Forms.PictureBox() _
                {Me.PictureBoxVolume1, Me.PictureBoxVolume2}
        Dim makeCmbs As System.Windows.Forms.ComboBox() = _
            New System.Windows.Forms.ComboBox() _
                {Me.ComboBoxVolume1, Me.ComboBoxVolume2}
        Dim makeState As Boolean

        'デフォルトは非表示
        makeState = False
        ' The volume controls are shown only for types 1 and 3, and hidden otherwise.
        Select Case m_SetData.Remotes(ridx).Use

            Case 1, 3

                'Update remote volume combo box.
                Call SetRemoteVolumeComboBox(ridx, makeCmbs(ridx))

                'Display current value.
                makeCmbs(ridx).SelectedItem = _
                    m_RemoteVolumeItems(m_SetData.Remotes(ridx).Volume)

                '表示
                makeState = True

        End Select

        'Make visible/invisible
        makeCmbs(ridx).Visible = makeState
        makeLabels(ridx).Visible = makeState
        makePictures(ridx).Visible = makeState

        Exit Sub
ErrorHandler:
        MsgBox("ERROR:UpdateRemoteVolume remote index=" & ridx.ToString & ", remote volume=" & m_SetData.Remotes(ridx).Volume.ToString)

    End Sub

    Private Sub UpdateRemoteValidFor(ByVal ridx As Integer)
        '----------------------------------------------------
        'Define : Update DATA to Form control.
        '
        'Argument:
        '   ridx                    I:Remote channel.
        'Return:
        '   None
        '
        '----------------------------------------------------

        '/// Check input parameters ///
        If ridx < 0 Or ridx > 1 Then Exit Sub

        On Error GoTo ErrorHandler


        Dim makeLabels As System.Windows.Forms.Label() = _
            New System.Windows.Forms.Label() _
                {Me.LabelValidFor1, Me.LabelValidFor2}
        Dim makePictures As System.Windows.Forms.PictureBox() = _
            New System.Windows.Forms.PictureBox() _
                {Me.PictureBoxValidFor1, Me.PictureBoxValidFor2}
        Dim makeCmbs As System.Windows.Forms.ComboBox() = _
            New System.Windows.Forms.ComboBox() _
                {Me.ComboBoxValidFor1, Me.ComboBoxValidFor2}
        Dim makeState As Boolean

        'デフォルトは非表示
        makeState = False

        ' ValidFor is shown only in matrix mode, for a volume type whose target is an output (8 to
        ' 15).
        If m_SetData.Mode = ClassSetData.enumMODE.Matrix Then

            Select Case m_SetData.Remotes(ridx).Use

                '使用しているとき
                Case 1, 3

                    'ボリュームが出力のときのみ
                    Select Case m_SetData.Remotes(ridx).Volume

                        Case 8 To 15

                            'Update remote valid for combo box.
                            Call SetRemoteValidForComboBox(ridx, makeCmbs(ridx))

                            'Display current value.
                            makeCmbs(ridx).SelectedItem = _
                                m_RemoteValidForItems(m_SetData.Remotes(ridx).ValidFor)
                            '表示
                            makeState = True
                    End Select
            End Select

        End If
        'Make visible/invisible
        makeCmbs(ridx).Visible = makeState
        makeLabels(ridx).Visible = makeState
        makePictures(ridx).Visible = makeState

        Exit Sub
ErrorHandler:
        MsgBox("ERROR:UpdateRemoteValidFor remote index=" & ridx.ToString & ", remote valid for=" & m_SetData.Remotes(ridx).ValidFor.ToString)

    End Sub

    ''' <summary>
    ''' Shows one row per contact input up to GetZmInChCount(Use), and only for rows whose
    ''' EnabledZminCh check passes.
    ''' </summary>
    Private Sub UpdateZmin(ByVal ridx As Integer)
        '----------------------------------------------------
        'Define : Update DATA to Form control.
        '
        'Argument:
        '   ridx                    I:Remote channel.
        'Return:
        '   None
        '
        '----------------------------------------------------
        Dim idx, zidx, zcount As Integer
        Dim msgres As System.Resources.ResourceManager
        Dim makePanels(,) As System.Windows.Forms.Panel
        Dim makeLabels(,) As System.Windows.Forms.Label

        '/// Check input parameters ///
        If ridx < 0 Or ridx > 1 Then Exit Sub

        'Get Resource for define UI(Panel)
        msgres = ModuleMain.GetMessageResource()

        'Get set channel.
        '   Get first set channel index.
        idx = m_SetData.RemoteSetZminChIndex(ridx)

        'Get maximum number of usable IN-ZMIN
        zcount = GetZmInChCount(m_SetData.Remotes(ridx).Use)

        '/// Get Panel array ///
        makePanels = New System.Windows.Forms.Panel(1, 5) {}
        ' Row 0 is remote 1 and row 1 is remote 2, and the columns are contact inputs 1 to 6. The
        ' control name digits match the decoding in the handlers.
        makePanels(0, 0) = Me.PanelZmIn11
        makePanels(0, 1) = Me.PanelZmIn12
        makePanels(0, 2) = Me.PanelZmIn13
        makePanels(0, 3) = Me.PanelZmIn14
        makePanels(0, 4) = Me.PanelZmIn15
        makePanels(0, 5) = Me.PanelZmIn16
        makePanels(1, 0) = Me.PanelZmIn21
        makePanels(1, 1) = Me.PanelZmIn22
        makePanels(1, 2) = Me.PanelZmIn23
        makePanels(1, 3) = Me.PanelZmIn24
        makePanels(1, 4) = Me.PanelZmIn25
        makePanels(1, 5) = Me.PanelZmIn26

        '/// Get Label array ///
        makeLabels = New System.Windows.Forms.Label(1, 5) {}
        makeLabels(0, 0) = Me.LabelZmIn11
        makeLabels(0, 1) = Me.LabelZmIn12
        makeLabels(0, 2) = Me.LabelZmIn13
        makeLabels(0, 3) = Me.LabelZmIn14
        makeLabels(0, 4) = Me.LabelZmIn15
        makeLabels(0, 5) = Me.LabelZmIn16
        makeLabels(1, 0) = Me.LabelZmIn21
        makeLabels(1, 1) = Me.LabelZmIn22
        makeLabels(1, 2) = Me.LabelZmIn23
        makeLabels(1, 3) = Me.LabelZmIn24
        makeLabels(1, 4) = Me.LabelZmIn25
        makeLabels(1, 5) = Me.LabelZmIn26

        'Set Form controls.
        For zidx = 0 To 5

            'Zmin channel is using?
            If zidx < zcount And m_SetData.EnabledZminCh(idx, True, True) = True Then

                'Update Remote ZMIN USE Selection.
                Call UpdateZminUse(ridx, zidx)

                'Update Remote ZMIN CH SELECTION / CHANGE AREA SELECTION.
                Call UpdateZminSelection(ridx, zidx)

                'Update Remote ZMIN STEP Selection.
                Call UpdateZminStep(ridx, zidx)

                'Update ZMin names.
                makeLabels(ridx, zidx).Text = msgres.GetString("Zmin" & (idx + 1).ToString)

                'Visible setting Zmin panels.
                makePanels(ridx, zidx).Visible = True

            Else

                'Invisible setting Zmin panels.
                makePanels(ridx, zidx).Visible = False

            End If

            'Update set channel index.
            idx += 1

        Next

    End Sub

    ''' <summary>
    ''' Fills and selects the Use combo of one contact input row. Entry 0 is refreshed first, so a
    ''' matrix row reserved as a trigger shows "EVENT".
    ''' </summary>
    Private Sub UpdateZminUse(ByVal ridx As Integer, ByVal zidx As Integer)
        '----------------------------------------------------
        'Define : Update DATA to Form control.
        '
        'Argument:
        '   ridx                    I:Remote channel.
        '   zidx                    I:ZMIN. channel.
        'Return:
        '   None
        '
        '----------------------------------------------------
        Dim idx As Integer

        '/// Check input parameters ///
        If ridx < 0 Or ridx > 1 Then Exit Sub
        If zidx < 0 Or zidx > 5 Then Exit Sub

        On Error GoTo ErrorHandler

        Dim makeCmbs(,) As System.Windows.Forms.ComboBox = _
            {{Me.ComboBoxZmInUse11, Me.ComboBoxZmInUse12, Me.ComboBoxZmInUse13, Me.ComboBoxZmInUse14, Me.ComboBoxZmInUse15, Me.ComboBoxZmInUse16}, _
             {Me.ComboBoxZmInUse21, Me.ComboBoxZmInUse22, Me.ComboBoxZmInUse23, Me.ComboBoxZmInUse24, Me.ComboBoxZmInUse25, Me.ComboBoxZmInUse26}}

        'Get set channel item index.
        idx = m_SetData.RemoteSetZminChIndex(ridx) + zidx

        If m_SetData.Mode = ClassSetData.enumMODE.Matrix Then

            Call UpdateZminUseMatrixItems(idx)
            Call SetZminUseMatrixComboBox(ridx, zidx, makeCmbs(ridx, zidx))

            'Display current value.
            makeCmbs(ridx, zidx).SelectedItem = m_ZminUseMatrixItems(m_SetData.Remotes.ZmCins(idx).Use)

        Else

            Call UpdateZminUseMixerItems(idx)
            Call SetZminUseMixerComboBox(ridx, zidx, makeCmbs(ridx, zidx))

            'Display current value.
            makeCmbs(ridx, zidx).SelectedItem = m_ZminUseMixerItems(m_SetData.Remotes.ZmCins(idx).Use)

        End If

        Exit Sub
ErrorHandler:
        MsgBox("ERROR:UpdateZminUse remote index=" & ridx.ToString & ", zmin index=" & zidx.ToString & ", use=" & m_SetData.Remotes.ZmCins(idx).Use.ToString)

    End Sub

    ''' <summary>
    ''' The Ch/Bank combo is shown for the volume functions (matrix 1 and 2, mixer 2 and 3) with
    ''' the channel list, and for mixer LoadBank (1) with the bank list; otherwise it is hidden.
    ''' </summary>
    Private Sub UpdateZminSelection(ByVal ridx As Integer, ByVal zidx As Integer)
        '----------------------------------------------------
        'Define : Update DATA to Form control.
        '
        'Argument:
        '   ridx                    I:Remote channel.
        '   zidx                    I:ZMIN. channel.
        'Return:
        '   None
        '
        '----------------------------------------------------
        Dim idx As Integer

        '/// Check input parameters ///
        If ridx < 0 Or ridx > 1 Then Exit Sub
        If zidx < 0 Or zidx > 5 Then Exit Sub

        On Error GoTo ErrorHandler

        Dim makeCmbs(,) As System.Windows.Forms.ComboBox = _
            {{Me.ComboBoxZmInChBank11, Me.ComboBoxZmInChBank12, Me.ComboBoxZmInChBank13, Me.ComboBoxZmInChBank14, Me.ComboBoxZmInChBank15, Me.ComboBoxZmInChBank16}, _
             {Me.ComboBoxZmInChBank21, Me.ComboBoxZmInChBank22, Me.ComboBoxZmInChBank23, Me.ComboBoxZmInChBank24, Me.ComboBoxZmInChBank25, Me.ComboBoxZmInChBank26}}
        Dim makeState As Boolean

        'Get set channel item index.
        idx = m_SetData.RemoteSetZminChIndex(ridx) + zidx

        'デフォルトは非表示
        makeState = False

        If m_SetData.Mode = ClassSetData.enumMODE.Matrix Then

            Select Case m_SetData.Remotes.ZmCins(idx).Use
                Case 1, 2
                    Call SetZminChSelectionComboBox(ridx, zidx, makeCmbs(ridx, zidx))
                    makeCmbs(ridx, zidx).SelectedItem = m_ZminChSelectionItems(m_SetData.Remotes.ZmCins(idx).Selection)
                    makeState = True
            End Select

        Else '//////////////////////////////////////[Mode Mixer]

            Select Case m_SetData.Remotes.ZmCins(idx).Use
                Case 1
                    Call SetZminBankSelectionComboBox(ridx, zidx, makeCmbs(ridx, zidx))
                    makeCmbs(ridx, zidx).SelectedItem = m_ZminBankSelectionItems(m_SetData.Remotes.ZmCins(idx).Selection)
                    makeState = True
                Case 2, 3
                    Call SetZminChSelectionComboBox(ridx, zidx, makeCmbs(ridx, zidx))
                    makeCmbs(ridx, zidx).SelectedItem = m_ZminChSelectionItems(m_SetData.Remotes.ZmCins(idx).Selection)
                    makeState = True
            End Select

        End If

        'Make visible/invisible
        makeCmbs(ridx, zidx).Visible = makeState

        Exit Sub
ErrorHandler:
        MsgBox("ERROR:UpdateZminSelection remote index=" & ridx.ToString & ", zmin index=" & zidx.ToString & ", ch/bank selection=" & m_SetData.Remotes.ZmCins(idx).Selection.ToString)

    End Sub

    ''' <summary>
    ''' The Step combo is shown only for the volume functions: matrix 1 and 2, mixer 2 and 3.
    ''' </summary>
    Private Sub UpdateZminStep(ByVal ridx As Integer, ByVal zidx As Integer)
        '----------------------------------------------------
        'Define : Update DATA to Form control.
        '
        'Argument:
        '   ridx                    I:Remote channel.
        '   zidx                    I:ZMIN. channel.
        'Return:
        '   None
        '
        '----------------------------------------------------
        Dim idx As Integer

        '/// Check input parameters ///
        If ridx < 0 Or ridx > 1 Then Exit Sub
        If zidx < 0 Or zidx > 5 Then Exit Sub

        On Error GoTo ErrorHandler

        Dim makeCmbs(,) As System.Windows.Forms.ComboBox = _
            {{Me.ComboBoxZmInStep11, Me.ComboBoxZmInStep12, Me.ComboBoxZmInStep13, Me.ComboBoxZmInStep14, Me.ComboBoxZmInStep15, Me.ComboBoxZmInStep16}, _
             {Me.ComboBoxZmInStep21, Me.ComboBoxZmInStep22, Me.ComboBoxZmInStep23, Me.ComboBoxZmInStep24, Me.ComboBoxZmInStep25, Me.ComboBoxZmInStep26}}
        Dim makeState As Boolean

        'Get set channel item index.
        idx = m_SetData.RemoteSetZminChIndex(ridx) + zidx

        'デフォルトは非表示
        makeState = False

        If m_SetData.Mode = ClassSetData.enumMODE.Matrix Then

            Select Case m_SetData.Remotes.ZmCins(idx).Use
                Case 1, 2
                    Call SetZminStepComboBox(ridx, zidx, makeCmbs(ridx, zidx))
                    makeCmbs(ridx, zidx).SelectedItem = m_ZminStepItems(m_SetData.Remotes.ZmCins(idx).VolStep)
                    makeState = True
            End Select

        Else '//////////////////////////////////////[Mode Mixer]

            Select Case m_SetData.Remotes.ZmCins(idx).Use
                Case 2, 3
                    Call SetZminStepComboBox(ridx, zidx, makeCmbs(ridx, zidx))
                    makeCmbs(ridx, zidx).SelectedItem = m_ZminStepItems(m_SetData.Remotes.ZmCins(idx).VolStep)
                    makeState = True
            End Select

        End If

        'Make visible/invisible
        makeCmbs(ridx, zidx).Visible = makeState

        Exit Sub
ErrorHandler:
        MsgBox("ERROR:UpdateZminStep remote index=" & ridx.ToString & ", zmin index=" & zidx.ToString & ", step=" & m_SetData.Remotes.ZmCins(idx).VolStep.ToString)

    End Sub


    '/////////////////////////////////////////////////////////////////////////////
    '//  Set combo box.

    Private Sub SetRemoteTypeComboBox(ByVal ridx As Integer, ByRef cmb As System.Windows.Forms.ComboBox)
        '----------------------------------------------------
        'Define : Set Remote type select item to ComboBox.
        '
        'Argument:
        '   ridx                    I:Remote channel.
        '   cmb                     I:ComboBox control.
        'Return:
        '   None
        '
        '----------------------------------------------------

        '/// Check input parameters ///
        If ridx < 0 Or ridx > 1 Then Exit Sub

        With cmb

            'BeginUpdate.
            .BeginUpdate()

            'Clear List.
            .Items.Clear()

            'Set Item.
            '   Get select string.
            .Items.AddRange(m_RemoteUseItems)

            'EndUpdate.
            .EndUpdate()

        End With

    End Sub

    ''' <summary>
    ''' Only enabled inputs and outputs are listed, in code order. The stored Volume is recovered by
    ''' IndexOf, not by list position.
    ''' </summary>
    Private Sub SetRemoteVolumeComboBox(ByVal ridx As Integer, ByRef cmb As System.Windows.Forms.ComboBox)
        '----------------------------------------------------
        'Define : Set Remote volume select item to ComboBox.
        '
        'Argument:
        '   ridx                    I:Remote channel.
        '   cmb                     I:ComboBox control.
        'Return:
        '   None
        '
        '----------------------------------------------------

        Dim idx As Integer

        '/// Check input parameters ///
        If ridx < 0 Or ridx > 1 Then Exit Sub


        With cmb

            'BeginUpdate.
            .BeginUpdate()

            'Clear List.
            .Items.Clear()

            'Set input item.
            For idx = 0 To 7

                'Check enabled/disabled input setting.
                '   Ignore Error Check
                If m_SetData.EnabledInputCh(idx - 0, _
                                            True, False, True, True) = True Then
                    .Items.Add(m_RemoteVolumeItems(idx))
                End If

            Next

            'Set output item.
            For idx = 8 To 15

                'Check enabled/disabled output setting.
                '   Ignore Error Check
                If m_SetData.EnabledOutputCh(idx - 8, True) = True Then

                    .Items.Add(m_RemoteVolumeItems(idx))

                End If
            Next

            'EndUpdate.
            .EndUpdate()

        End With

    End Sub

    Private Sub SetRemoteValidForComboBox(ByVal ridx As Integer, ByRef cmb As System.Windows.Forms.ComboBox)
        '----------------------------------------------------
        'Define : Set Remote valid for select item to ComboBox.
        '
        'Argument:
        '   ridx                    I:Remote channel.
        '   cmb                     I:ComboBox control.
        'Return:
        '   None
        '
        '----------------------------------------------------

        '/// Check input parameters ///
        If ridx < 0 Or ridx > 1 Then Exit Sub

        With cmb

            'BeginUpdate.
            .BeginUpdate()

            'Clear List.
            .Items.Clear()

            'Set Item.
            '   Get select string.
            .Items.AddRange(m_RemoteValidForItems)

            'EndUpdate.
            .EndUpdate()

        End With

    End Sub


    '//  ZMIN Select.
    Private Sub SetZminUseMatrixComboBox(ByVal ridx As Integer, ByVal zidx As Integer, ByRef cmb As System.Windows.Forms.ComboBox)
        '----------------------------------------------------
        'Define : Set module ZMIN Event select item to ComboBox.
        '
        'Argument:
        '   ridx                    I:Remote channel.
        '   zidx                    I:ZMIN. channel.
        '   cmb                     I:ComboBox control.
        'Return:
        '   None
        '
        '----------------------------------------------------

        '/// Check input parameters ///
        If ridx < 0 Or ridx > 1 Then Exit Sub
        If zidx < 0 Or zidx > 5 Then Exit Sub


        With cmb

            'BeginUpdate.
            .BeginUpdate()

            'Clear List.
            .Items.Clear()

            'Set Item.
            '   Get select string.
            .Items.Add(m_ZminUseMatrixItems(0))
            ' Only None, VolumeUp and VolumeDown are offered, plus BgmEnd when SubMode is not 0.
            ' Mute, Power and EmergencyMute are never added by this method.
            .Items.Add(m_ZminUseMatrixItems(1))
            .Items.Add(m_ZminUseMatrixItems(2))

            If m_SetData.SubMode <> GeneralConst.SubModeOrigin Then

                .Items.Add(m_ZminUseMatrixItems(6))

            End If

            'EndUpdate.
            .EndUpdate()

        End With

    End Sub

    Private Sub SetZminUseMixerComboBox(ByVal ridx As Integer, ByVal zidx As Integer, ByRef cmb As System.Windows.Forms.ComboBox)
        '----------------------------------------------------
        'Define : Set module ZMIN Event select item to ComboBox.
        '
        'Argument:
        '   ridx                    I:Remote channel.
        '   zidx                    I:ZMIN. channel.
        '   cmb                     I:ComboBox control.
        'Return:
        '   None
        '
        '----------------------------------------------------

        '/// Check input parameters ///
        If ridx < 0 Or ridx > 1 Then Exit Sub
        If zidx < 0 Or zidx > 5 Then Exit Sub


        With cmb

            'BeginUpdate.
            .BeginUpdate()

            'Clear List.
            .Items.Clear()

            'Set Item.
            '   Get select string.
            .Items.Add(m_ZminUseMixerItems(0))
            ' Only codes 0 to 3 are offered: None, LoadBank, VolumeUp and VolumeDown.
            .Items.Add(m_ZminUseMixerItems(1))
            .Items.Add(m_ZminUseMixerItems(2))
            .Items.Add(m_ZminUseMixerItems(3))

            'EndUpdate.
            .EndUpdate()

        End With

    End Sub

    Private Sub SetZminChSelectionComboBox(ByVal ridx As Integer, ByVal zidx As Integer, ByRef cmb As System.Windows.Forms.ComboBox)
        '----------------------------------------------------
        'Define : Set Controllable ch/area selection.
        '
        'Argument:
        '   ridx                    I:Remote channel.
        '   zidx                    I:ZMIN. channel.
        '   cmb                     I:ComboBox control.
        'Return:
        '   None
        '
        '----------------------------------------------------

        Dim idx As Integer

        '/// Check input parameters ///
        If ridx < 0 Or ridx > 1 Then Exit Sub
        If zidx < 0 Or zidx > 5 Then Exit Sub

        With cmb

            'BeginUpdate.
            .BeginUpdate()

            'Clear List.
            .Items.Clear()

            'Set input item.
            For idx = 0 To 7

                'Check enabled/disabled input setting.
                '   Ignore Error Check
                If m_SetData.EnabledInputCh(idx - 0, _
                                            True, False, True, True) = True Then
                    .Items.Add(m_ZminChSelectionItems(idx))
                End If

            Next

            'Set output item.
            For idx = 8 To 15

                'Check enabled/disabled output setting.
                '   Ignore Error Check
                If m_SetData.EnabledOutputCh(idx - 8, True) = True Then

                    .Items.Add(m_ZminChSelectionItems(idx))

                End If
            Next

            'EndUpdate.
            .EndUpdate()

        End With

    End Sub

    Private Sub SetZminBankSelectionComboBox(ByVal ridx As Integer, ByVal zidx As Integer, ByRef cmb As System.Windows.Forms.ComboBox)
        '----------------------------------------------------
        'Define : Set Bank selection.
        '
        'Argument:
        '   ridx                    I:Remote channel.
        '   zidx                    I:ZMIN. channel.
        '   cmb                     I:ComboBox control.
        'Return:
        '   None
        '
        '----------------------------------------------------

        '/// Check input parameters ///
        If ridx < 0 Or ridx > 1 Then Exit Sub
        If zidx < 0 Or zidx > 5 Then Exit Sub


        With cmb

            'BeginUpdate.
            .BeginUpdate()

            'Clear List.
            .Items.Clear()

            'Set Item.
            '   Get select string.
            '   32まで表示
            .Items.AddRange(m_ZminBankSelectionItems)

            'EndUpdate.
            .EndUpdate()

        End With

    End Sub

    Private Sub SetZminStepComboBox(ByVal ridx As Integer, ByVal zidx As Integer, ByRef cmb As System.Windows.Forms.ComboBox)
        '----------------------------------------------------
        'Define : Set select step Value to ComboBox.
        '
        'Argument:
        '   ridx                    I:Remote channel.
        '   zidx                    I:ZMIN. channel.
        '   cmb                     I:ComboBox control.
        'Return:
        '   None
        '
        '----------------------------------------------------

        Dim idx As Integer

        '/// Check input parameters ///
        If ridx < 0 Or ridx > 1 Then Exit Sub
        If zidx < 0 Or zidx > 5 Then Exit Sub


        With cmb

            'BeginUpdate.
            .BeginUpdate()

            'Clear List.
            .Items.Clear()

            'Set Item.
            '   Get select string.
            '   10.0dBから順に与える
            For idx = 19 To 0 Step -1

                ' Listed from 10.0 dB down to 0.5 dB, so list position p holds step index 19 - p.
                .Items.Add(m_ZminStepItems(idx))

            Next

            'EndUpdate.
            .EndUpdate()

        End With

    End Sub
#End Region

#Region " Exclusive Control"
    ''' <summary>
    ''' Applies output exclusivity for every output that a remote or a contact input controls by
    ''' volume. Later calls act on the data left by earlier ones.
    ''' </summary>
    Private Sub ExclusiveControl()
        '----------------------------------------------------
        'Define : Call exclusive control.
        '
        'Argument:
        '   None
        'Return:
        '   None
        '
        '----------------------------------------------------
        Dim idx As Integer

        '/// Read input parameters ///
        For idx = 0 To 1

            'When same monitor ch.
            If m_SetData.Remotes(idx).Use = 1 Or _
                    m_SetData.Remotes(idx).Use = 3 Then

                ' Only output targets take part; input targets (0 to 7) were handled when they
                ' were selected.
                Select Case m_SetData.Remotes(idx).Volume

                    Case 8 To 15

                        'Api.
                        Call ExclusiveControlOutput(m_SetData.Remotes(idx).Volume - 8)

                End Select

            End If

        Next idx

        'When same channel.
        '   Call usual Selection and ZMIN SW.

        For idx = 0 To 11

            'Check enabled.
            '   Not set check.
            If m_SetData.EnabledZminCh(idx, True, True) = True Then

                ' The volume codes differ by mode, 1 and 2 in matrix and 2 and 3 in mixer. Mixer
                ' LoadBank is left out because its Selection is a bank index, and banks 8 to 15
                ' would otherwise be read as outputs.
                If m_SetData.Mode = ClassSetData.enumMODE.Matrix Then
                    If m_SetData.Remotes.ZmCins(idx).Use = 1 Or _
                            m_SetData.Remotes.ZmCins(idx).Use = 2 Then
                        'Api.

                        Select Case m_SetData.Remotes.ZmCins(idx).Selection

                            Case 8 To 15


                                Call ExclusiveControlOutput(m_SetData.Remotes.ZmCins(idx).Selection - 8)

                        End Select
                    End If
                Else '//////////////////////////////////////[Mode Mixer]
                    If m_SetData.Remotes.ZmCins(idx).Use = 2 Or _
                            m_SetData.Remotes.ZmCins(idx).Use = 3 Then
                        'Api.

                        Select Case m_SetData.Remotes.ZmCins(idx).Selection

                            Case 8 To 15

                                Call ExclusiveControlOutput(m_SetData.Remotes.ZmCins(idx).Selection - 8)

                        End Select
                    End If
                End If

            End If
        Next idx

    End Sub

    ''' <summary>
    ''' Accepts output index 0 to 7 only; anything else is ignored.
    ''' </summary>
    Private Sub ExclusiveControlOutput(ByVal outidx As Integer)
        '----------------------------------------------------
        'Define : Remote zm sw output exclusive control.
        '
        'Argument:
        '   outidx                  I:Output channel.
        'Return:
        '   None
        '
        '----------------------------------------------------

        '/// Check input parameters ///
        If outidx < 0 Or outidx > 7 Then Exit Sub

        'Execute exclusive control.
        Call m_SetData.ExclusiveControlOutInputMonitorOut(outidx)

    End Sub
#End Region

#Region " Reserve Items Setting"

    ''' <summary>
    ''' Sets entry 0 of the matrix list to "EVENT" when the contact input is reserved as an input or
    ''' event trigger, otherwise to None. It does nothing outside matrix mode.
    ''' </summary>
    Private Sub UpdateZminUseMatrixItems(ByVal idx As Integer)

        Dim msgres As System.Resources.ResourceManager
        Dim temp As String

        '/// Check parameter ///
        If m_SetData.Mode <> ClassSetData.enumMODE.Matrix Then Exit Sub

        'Get resource for create message.
        msgres = ModuleMain.GetMessageResource()

        temp = msgres.GetString("None")

        If m_SetData.CheckReservedZminInputTrigger(idx) = True Then

            'Check if inputting module sw.
            temp = "EVENT"

        ElseIf m_SetData.CheckReservedZminEventTrigger(idx) = True Then

            'Check if Event.
            temp = "EVENT"

        End If

        'Set string to combo box.
        m_ZminUseMatrixItems(0) = temp

    End Sub

    ''' <summary>
    ''' Always restores entry 0 to None. It does nothing outside mixer mode.
    ''' </summary>
    Private Sub UpdateZminUseMixerItems(ByVal idx As Integer)

        Dim msgres As System.Resources.ResourceManager
        Dim temp As String

        '/// Check parameter ///
        If m_SetData.Mode <> ClassSetData.enumMODE.Mixer Then Exit Sub

        'Get resource for create message.
        msgres = ModuleMain.GetMessageResource()

        temp = msgres.GetString("None")

        'Set none string.
        m_ZminUseMixerItems(0) = temp

    End Sub

#End Region

#Region " Property"
    ''' <summary>
    ''' Must be assigned before the form loads. Load and every handler exit while it is Nothing, and
    ''' the display is filled only once, at Load.
    ''' </summary>
    Public Property SetData() As ClassSetData
        Get

            Return m_SetData

        End Get
        Set(ByVal Value As ClassSetData)

            m_SetData = Value

        End Set
    End Property
#End Region

End Class
