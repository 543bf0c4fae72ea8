' Paging settings dialog that shows and edits the Paging part of a ClassSetData object handed in
' through SetData. It covers four zone input lists, a sync out list, a disable box, eight output
' input lists and a four-by-eight grid of zone-to-output check boxes. The constructor builds label
' arrays once from the message resources. Before each list is filled, its labels are rewritten
' with reservation marks, and the handlers map a selected label back to a stored number by its
' position in those arrays. Each handler writes the change into the data, calls the data object's
' ExclusiveControl methods for the chosen input or output, and redraws the affected controls.
' Because redraws set control values, which raise the handlers again, every handler stores only
' when the value differs. SetData must be assigned before the form loads, and closing the form
' runs one more ExclusiveControl pass over the outputs in use.
Option Strict On
Option Explicit On 

Imports A9000_PC.ModuleCommon
Imports A9000_PC.ModuleMain
Public Class FormPaging
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Settings object the dialog reads and writes; every change handler returns early while it is
    ''' Nothing, but Load and the redraw methods use it without a check, so it must be assigned
    ''' before the form is shown.
    ''' </summary>
    Private m_SetData As ClassSetData

    ''' <summary>
    ''' Zone list labels: index 0 None, 1 Vox, 2 to 13 the Cin1 to Cin12 labels. A stored zone value
    ''' k selects index k+1, so value 3 (Cin3) is index 4; indexes 2 to 13 are rewritten by
    ''' UpdateZoneItems.
    ''' </summary>
    Private m_ZoneItems As String()
    ''' <summary>
    ''' Holds the one label shown in the first zone list while the trigger is 1.
    ''' </summary>
    Private m_ZoneZpItems As String()
    ''' <summary>
    ''' Output list labels: index 0 None, 1 to 12 the Cin1 to Cin12 labels, so the index equals the
    ''' stored Paging.Output value; indexes 1 to 12 are rewritten by UpdateOutputItems.
    ''' </summary>
    Private m_OutputItems As String()
    ''' <summary>
    ''' Sync out labels: 0 to 11 the Cout1 to Cout12 labels and 12 None, so the stored SyncOut value
    ''' is the array index and 12 means None.
    ''' </summary>
    Private m_SyncOutItems As String()


#Region " コントロール初期化処理 "

    '--------------------------------------------------------------------------------
    '   コントロール初期化処理
    '--------------------------------------------------------------------------------
    Private Sub InitFormControls()

        ' The item arrays filled here are the lookup tables every handler uses, so this runs in
        ' the constructor before the shared handlers are wired.
        Dim ResManager As System.Resources.ResourceManager = GetMessageResource()
        ' Channel labels in channel order, so the loop below can give element iCnt the resource
        ' text for channel iCnt+1.
        Dim objOutputLabels As Label() = New Label() {Me.LabelOutputCh1, Me.LabelOutputCh2, Me.LabelOutputCh3, Me.LabelOutputCh4, Me.LabelOutputCh5, Me.LabelOutputCh6, Me.LabelOutputCh7, Me.LabelOutputCh8} '####1215

        ' A form larger than the screen constants is cut to that size and moved to the screen
        ' edge.
        If Me.Width > SCREEN_WIDTH Then
            Me.Width = SCREEN_WIDTH
            Me.Left = 0
        End If
        If Me.Height > SCREEN_HEIGHT Then
            Me.Height = SCREEN_HEIGHT
            Me.Top = 0
        End If

        '  テキスト設定
        Me.Text = ResManager.GetString("TitlePaging")
        Me.LabelPagingDisable.Text = ResManager.GetString("PagingDisable")
        Me.LabelOutput.Text = ResManager.GetString("Output")
        Me.LabelTrigger.Text = ResManager.GetString("Trigger")
        Me.LabelSyncOut.Text = ResManager.GetString("SyncOut")

        '  出力チャンネル数設定
        Dim iCnt As Integer
        ' iCnt 0 loads key "Ch1" and iCnt 7 loads "Ch8".
        For iCnt = 0 To 7
            objOutputLabels(iCnt).Text = ResManager.GetString("Ch" & CStr(iCnt + 1))
        Next iCnt

        '  ボタン文字設定
        Me.ButtonClose.Text = ResManager.GetString("ButtonClose")


        ' Zone item
        ReDim m_ZoneItems(13)
        m_ZoneItems(0) = ResManager.GetString("None")  '#### 071026
        m_ZoneItems(1) = ResManager.GetString("Vox")  '#### 081103
        ' Keys are offset by the two fixed items, so index 2 loads "Cin1" and index 13 loads
        ' "Cin12".
        For iCnt = 2 To 13  '#### 081103
            m_ZoneItems(iCnt) = ResManager.GetString("Cin" & CStr(iCnt + 1 - 2))
        Next

        ' Single-element array, so SetZoneZpComboBox can add it with AddRange.
        ReDim m_ZoneZpItems(0)
        m_ZoneZpItems(0) = ResManager.GetString("ZP001")  '#### 071026


        ' Output item
        ReDim m_OutputItems(12)
        m_OutputItems(0) = ResManager.GetString("None")  '#### 071026
        ' Index 1 loads "Cin1" and index 12 loads "Cin12", matching the stored output numbers.
        For iCnt = 1 To 12
            m_OutputItems(iCnt) = ResManager.GetString("Cin" & CStr(iCnt + 1 - 1))
        Next

        ' Sync out item
        ReDim m_SyncOutItems(12)
        ' Index 0 loads "Cout1"; None is stored last at 12, though SetSyncOutComboBox lists it
        ' first.
        For iCnt = 0 To 11
            m_SyncOutItems(iCnt) = ResManager.GetString("Cout" & CStr(iCnt + 1 - 0))
        Next
        m_SyncOutItems(12) = ResManager.GetString("None")  '#### 071026
    End Sub
#End Region

#Region " 表示処理 "

    '--------------------------------------------------------------------------------
    '   表示更新処理
    '--------------------------------------------------------------------------------
    Private Sub UpdateDisplay()

        ' Redraws every control from m_SetData: four zone lists, sync out, disable box, eight
        ' output lists and all 32 grid boxes. Each value it sets raises a change handler, which
        ' finds the value equal to the data and stores nothing. It runs on load and after a zone
        ' change.
        Dim iZone As Integer, iOutput As Integer

        ' ZONE
        For iZone = 0 To 3
            UpdateZone(iZone)
        Next iZone

        '  SYNCOUT設定
        Call UpdateSyncOut()

        '  PAGING DISABLE設定
        Call UpdateDisable()

        ' OUTPUT
        For iOutput = 0 To 7
            UpdateOutput(iOutput)
        Next iOutput

        ' PAGING ZONE
        For iZone = 0 To 3
            For iOutput = 0 To 7
                UpdatePagingZone(iZone, iOutput)
            Next iOutput
        Next iZone

    End Sub

    '--------------------------------------------------------------------------------
    '   ZONE更新処理
    '--------------------------------------------------------------------------------
    Private Sub UpdateZone(ByVal zidx As Integer)

        ' An index outside 0 to 3 is ignored.
        If (zidx < 0) Or (3 < zidx) Then
            Exit Sub
        End If

        ' Any error, such as a stored value past the end of an item array, is reported in a
        ' message box with the values, and the list keeps its previous visibility.
        On Error GoTo ErrorHandler
        Dim iSel As Integer
        ' Maps a zone index to its list.
        Dim ComboBoxZones As ComboBox() = New ComboBox() {Me.ComboBoxZone1, Me.ComboBoxZone2, Me.ComboBoxZone3, Me.ComboBoxZone4}
        Dim bVisible As Boolean = False

        ' The trigger decides which lists appear. With 0 or 1, only the first zone shows, fixed on
        ' the Vox or ZP item. With 2, all four show with their stored inputs. Any other value
        ' hides every list.
        Select Case m_SetData.Paging.Trigger
            Case 0
                If zidx = 0 Then
                    Call SetZoneComboBox(zidx, ComboBoxZones(zidx))
                    ComboBoxZones(zidx).SelectedItem = m_ZoneItems(1)  '#### 081103
                    bVisible = True
                End If
            Case 1
                If zidx = 0 Then
                    Call SetZoneZpComboBox(zidx, ComboBoxZones(zidx))
                    ComboBoxZones(zidx).SelectedItem = m_ZoneZpItems(0)
                    bVisible = True
                End If
            ' Labels are rebuilt before the list is filled, so the list and m_ZoneItems hold the
            ' same strings; both SelectedItem matching and the handler's IndexOf compare label
            ' text.
            Case 2
                '  アイテム更新
                UpdateZoneItems(zidx)
                '  プルダウン設定
                Call SetZoneComboBox(zidx, ComboBoxZones(zidx))
                '  選択
                If m_SetData.Paging(zidx) = 0 Then
                    ComboBoxZones(zidx).SelectedItem = m_ZoneItems(0)
                Else
                    ' Value k maps to m_ZoneItems(k+1): value 1 (Cin1) gives iSel 0 and index 2.
                    iSel = m_SetData.Paging(zidx) - 1
                    ComboBoxZones(zidx).SelectedItem = m_ZoneItems(2 + iSel)
                End If
                bVisible = True
        End Select
        ComboBoxZones(zidx).Visible = bVisible
        Exit Sub
ErrorHandler:
        MsgBox("ERROR:UpdateZone zone index=" & zidx.ToString _
                & ", trigger=" & m_SetData.Paging.Trigger.ToString)
    End Sub

    '--------------------------------------------------------------------------------
    '   Sync outコントロール更新処理
    '--------------------------------------------------------------------------------
    Private Sub UpdateSyncOut()

        On Error GoTo ErrorHandler
        ' 初期化
        Dim bVisible As Boolean = False

        ' 表示
        If m_SetData.EnabledInputCh(m_SetData.Paging.Input, True, False, False, True) AndAlso (m_SetData.Paging.Trigger <> 0) Then
            Call SetSyncOutComboBox(Me.ComboBoxSyncOut)
            ' SyncOut is used directly as the array index; a value above 12 goes to the error
            ' handler.
            Me.ComboBoxSyncOut.SelectedItem = m_SyncOutItems(m_SetData.Paging.SyncOut)
            bVisible = True
        End If
        ' The list, its label and its picture share one visibility.
        Me.ComboBoxSyncOut.Visible = bVisible
        Me.LabelSyncOut.Visible = bVisible
        Me.PictureBoxSyncOut.Visible = bVisible
        Exit Sub
ErrorHandler:
        MsgBox("ERROR:UpdateSyncOut sync out=" & m_SetData.Paging.SyncOut.ToString)

    End Sub

    '--------------------------------------------------------------------------------
    '   Pagin disableコントロール更新処理
    '--------------------------------------------------------------------------------
    Private Sub UpdateDisable()

        On Error GoTo ErrorHandler
        ' Setting Checked raises CheckBoxDisable_CheckedChanged, which stores nothing when the
        ' value is unchanged.
        Me.CheckBoxDisable.Checked = m_SetData.Paging.Disable
        Exit Sub
ErrorHandler:
        MsgBox("ERROR:UpdateDisable disable=" & m_SetData.Paging.Disable.ToString)

    End Sub

    '--------------------------------------------------------------------------------
    '   OUTPUT更新処理
    '--------------------------------------------------------------------------------
    Private Sub UpdateOutput(ByVal oidx As Integer)

        ' An index outside 0 to 7 is ignored.
        If (oidx < 0) Or (7 < oidx) Then
            Exit Sub
        End If
        On Error GoTo ErrorHandler
        Dim ComboBoxOutputs As ComboBox() = New ComboBox() {Me.ComboBoxOutput1, Me.ComboBoxOutput2, Me.ComboBoxOutput3, Me.ComboBoxOutput4, Me.ComboBoxOutput5, Me.ComboBoxOutput6, Me.ComboBoxOutput7, Me.ComboBoxOutput8}

        ' 初期化
        Dim bVisible As Boolean = False

        ' Output lists appear only while Disable is set and the channel passes EnabledOutputCh.
        If (m_SetData.Paging.Disable = True) And (m_SetData.EnabledOutputCh(oidx, True) = True) Then
            ' アイテム更新
            Call UpdateOutputItems(oidx)
            ' プルダウン設定
            Call SetOutputComboBox(oidx, ComboBoxOutputs(oidx))
            ' 選択
            ComboBoxOutputs(oidx).SelectedItem = m_OutputItems(m_SetData.Paging.Output(oidx))
            bVisible = True
        End If
        ComboBoxOutputs(oidx).Visible = bVisible
        Exit Sub
ErrorHandler:
        MsgBox("ERROR:UpdateOutput output index=" & oidx.ToString & ", output=" & m_SetData.Paging.Output(oidx).ToString)
    End Sub

    '--------------------------------------------------------------------------------
    '   PAGING ZONE更新処理
    '--------------------------------------------------------------------------------
    Private Sub UpdatePagingZone(ByVal zidx As Integer, ByVal oidx As Integer)

        If (zidx < 0) Or (3 < zidx) Then
            Exit Sub
        End If
        If (oidx < 0) Or (7 < oidx) Then
            Exit Sub
        End If
        On Error GoTo ErrorHandler
        ' Row is the zone index and column the output index, so CheckBoxPagingZone23 sits at (1,
        ' 2).
        Dim objCheckBoxes As CheckBox(,) = New CheckBox(3, 7) {{Me.CheckBoxPagingZone11, Me.CheckBoxPagingZone12, Me.CheckBoxPagingZone13, Me.CheckBoxPagingZone14, Me.CheckBoxPagingZone15, Me.CheckBoxPagingZone16, Me.CheckBoxPagingZone17, Me.CheckBoxPagingZone18} _
                                                         , {Me.CheckBoxPagingZone21, Me.CheckBoxPagingZone22, Me.CheckBoxPagingZone23, Me.CheckBoxPagingZone24, Me.CheckBoxPagingZone25, Me.CheckBoxPagingZone26, Me.CheckBoxPagingZone27, Me.CheckBoxPagingZone28} _
                                                         , {Me.CheckBoxPagingZone31, Me.CheckBoxPagingZone32, Me.CheckBoxPagingZone33, Me.CheckBoxPagingZone34, Me.CheckBoxPagingZone35, Me.CheckBoxPagingZone36, Me.CheckBoxPagingZone37, Me.CheckBoxPagingZone38} _
                                                         , {Me.CheckBoxPagingZone41, Me.CheckBoxPagingZone42, Me.CheckBoxPagingZone43, Me.CheckBoxPagingZone44, Me.CheckBoxPagingZone45, Me.CheckBoxPagingZone46, Me.CheckBoxPagingZone47, Me.CheckBoxPagingZone48}}

        ' 初期化
        Dim bVisible As Boolean = False

        If m_SetData.EnabledOutputCh(oidx, True) = True Then
            ' Visibility depends on the module type of the paging input. Types 0 and 3 show the
            ' first zone row always and the other rows only when the trigger is not 0. Type 2
            ' shows every row, and any other type hides the box.
            Select Case m_SetData.InputSetModule(m_SetData.Paging.Input)
                Case 0, 3
                    If (zidx = 0) Or (0 < zidx And (m_SetData.Paging.Trigger <> 0)) Then
                        ' Setting Checked raises CheckBoxPagingZone_CheckedChanged, which finds
                        ' the value equal and stores nothing.
                        objCheckBoxes(zidx, oidx).Checked = m_SetData.Paging.PagingZone(zidx)(oidx)
                        bVisible = True
                    End If
                Case 2
                    objCheckBoxes(zidx, oidx).Checked = m_SetData.Paging.PagingZone(zidx)(oidx)
                    bVisible = True
            End Select
        End If
        objCheckBoxes(zidx, oidx).Visible = bVisible
        Exit Sub
ErrorHandler:
        MsgBox("ERROR:UpdatePagingZone zone index=" & zidx.ToString & ", output index=" & oidx.ToString & ", paging zone=" & m_SetData.Paging.PagingZone(zidx)(oidx).ToString)
    End Sub

    '--------------------------------------------------------------------------------
    '   Zoneコンボボックス設定処理
    '--------------------------------------------------------------------------------
    Private Sub SetZoneComboBox(ByVal zidx As Integer, ByRef cmb As ComboBox)

        ' The list holds None first, then Vox only for zone index 0 with input module 0, then each
        ' Cin channel that passes EnabledCinCh. Disabled channels are skipped, so list positions
        ' can differ from array indexes; the handlers map by label, not by position.
        With cmb

            .BeginUpdate()

            .Items.Clear()

            .Items.Add(m_ZoneItems(0))
            If (zidx = 0) And m_SetData.InputSetModule(m_SetData.Paging.Input) = 0 Then  '#### 081103
                .Items.Add(m_ZoneItems(1))  '#### 081103
            End If

            Dim iInput As Integer
            For iInput = 2 To 13  '#### 081103
                ' iInput 2 tests Cin channel 0, the channel behind m_ZoneItems(2).
                If m_SetData.EnabledCinCh(iInput - 2, True) = True Then
                    .Items.Add(m_ZoneItems(iInput))
                End If
            Next iInput

            .EndUpdate()

        End With

    End Sub

    '-------------------------------------------------------------------
    '   ZoneZpコンボボックス設定処理
    '-------------------------------------------------------------------
    Private Sub SetZoneZpComboBox(ByVal zidx As Integer, ByRef cmb As ComboBox)
        ' The list is replaced by the single ZP label, so under trigger 1 no input can be chosen.
        With cmb
            .BeginUpdate()
            .Items.Clear()
            .Items.AddRange(m_ZoneZpItems)
            .EndUpdate()
        End With
    End Sub

    '--------------------------------------------------------------------------------
    '   Outputコンボボックス設定処理
    '--------------------------------------------------------------------------------
    Private Sub SetOutputComboBox(ByVal oidx As Integer, ByRef cmb As ComboBox)

        With cmb
            .BeginUpdate()
            .Items.Clear()

            ' None comes first, then the enabled Cin channels. m_OutputItems(5) stays the Cin5
            ' label whatever its place in the list.
            .Items.Add(m_OutputItems(0))

            Dim iInput As Integer
            For iInput = 1 To 12
                If m_SetData.EnabledCinCh(iInput - 1, True) = True Then
                    .Items.Add(m_OutputItems(iInput))
                End If
            Next iInput
            .EndUpdate()
        End With

    End Sub

    '--------------------------------------------------------------------------------
    '   Sync outコンボボックス設定処理
    '--------------------------------------------------------------------------------
    Private Sub SetSyncOutComboBox(ByRef cmb As ComboBox)

        With cmb
            .BeginUpdate()
            .Items.Clear()

            ' None is listed first although it is stored as 12; the Cout channels that pass
            ' EnabledCoutCh follow in order.
            .Items.Add(m_SyncOutItems(12))  '#### 081103

            Dim iInput As Integer
            For iInput = 0 To 11
                If m_SetData.EnabledCoutCh(iInput - 0, True) = True Then
                    .Items.Add(m_SyncOutItems(iInput))
                End If
            Next iInput
            .EndUpdate()
        End With

    End Sub

#End Region

#Region " 排他制御処理 "

    '--------------------------------------------------------------------------------
    '   排他制御処理
    '--------------------------------------------------------------------------------
    Private Sub ExclusiveControl()
        ' Runs on close. ExclusiveControlOutput is called for each output holding an input while
        ' Disable is set, and again for each enabled output ticked in an active zone row. The
        ' first row is always active, the others only when the trigger is not 0. An output used in
        ' several places is passed more than once.
        Dim zidx As Integer, oidx As Integer
        If m_SetData.Paging.Disable = True Then
            For oidx = 0 To 7
                ' Values 1 to 12 name a Cin channel; 0 is None and is skipped.
                If 1 <= m_SetData.Paging.Output(oidx) And m_SetData.Paging.Output(oidx) <= 12 Then
                    ExclusiveControlOutput(oidx)
                End If
            Next oidx
        End If

        ' PAGING ZONEがONの時
        For zidx = 0 To 3
            If (zidx = 0) Or (0 < zidx And m_SetData.Paging.Trigger <> 0) Then

                For oidx = 0 To 7
                    If (m_SetData.EnabledOutputCh(oidx, True) = True) And m_SetData.Paging.PagingZone(zidx)(oidx) = True Then
                        Call ExclusiveControlOutput(oidx)
                    End If
                Next oidx
            End If
        Next zidx
    End Sub

    '--------------------------------------------------------------------------------
    '   排他制御処理(１出力)
    '--------------------------------------------------------------------------------
    Private Sub ExclusiveControlOutput(ByVal outidx As Integer)
        ' An index outside 0 to 7 is ignored; the rest is left to the data object.
        If (outidx < 0) Or (7 < outidx) Then
            Exit Sub
        End If
        '#### PG070 ↓
        Call m_SetData.ExclusiveControlOutInputMonitorOut(outidx)
        '#### PG070 ↑
    End Sub

#End Region


#Region " その他 "

    '--------------------------------------------------------------------------------
    '   ITEM更新処理(ZONE)
    '--------------------------------------------------------------------------------
    Private Sub UpdateZoneItems(ByVal idx As Integer)

        ' Rewrites labels 2 to 13 for one zone. Each Cin channel other than the zone's own gets
        ' ":CIN" when CheckReservedCin reports it, otherwise ":*" when it is reserved by a paging
        ' zone or a paging output; the first matching check wins. A zone holding value 3 keeps
        ' Cin3 plain even if reserved, so its selection still matches.
        If (idx < 0) Or (3 < idx) Then
            Exit Sub
        End If

        Dim ResManager As System.Resources.ResourceManager = GetMessageResource()

        Dim iCnt As Integer
        Dim sCin As String

        For iCnt = 0 To 11
            sCin = ResManager.GetString("Cin" & CStr(iCnt + 1))
            ' A zone value of 0 (None) gives -1, so no channel is exempt and every reserved one is
            ' marked.
            If (m_SetData.Paging(idx) - 1) <> iCnt Then
                If Me.m_SetData.CheckReservedCin(iCnt) = True Then
                    sCin = ResManager.GetString("Cin" & CStr(iCnt + 1)) & ":CIN"
                ElseIf Me.m_SetData.CheckReservedCinPagingZone(iCnt) = True Then
                    sCin = ResManager.GetString("Cin" & CStr(iCnt + 1)) & ":*"
                ElseIf Me.m_SetData.CheckReservedCinPagingOutput(iCnt) = True Then
                    sCin = ResManager.GetString("Cin" & CStr(iCnt + 1)) & ":*"
                End If
            End If
            m_ZoneItems(2 + iCnt) = sCin  '#### 081103
        Next iCnt
    End Sub

    '--------------------------------------------------------------------------------
    '   ITEM更新処理(OUTPUT)
    '--------------------------------------------------------------------------------
    Private Sub UpdateOutputItems(ByVal idx As Integer)

        ' Same marking as UpdateZoneItems, written to m_OutputItems 1 to 12 and exempting the
        ' input this output already holds.
        If (idx < 0) Or (7 < idx) Then
            Exit Sub
        End If

        Dim ResManager As System.Resources.ResourceManager = GetMessageResource()

        Dim iCnt As Integer
        Dim sCin As String

        For iCnt = 0 To 11
            sCin = ResManager.GetString("Cin" & CStr(iCnt + 1))
            ' An output value of 0 gives -1, so every reserved channel is marked.
            If (m_SetData.Paging.Output(idx) - 1) <> iCnt Then
                If Me.m_SetData.CheckReservedCin(iCnt) = True Then
                    sCin = ResManager.GetString("Cin" & CStr(iCnt + 1)) & ":CIN"
                ElseIf Me.m_SetData.CheckReservedCinPagingZone(iCnt) = True Then
                    sCin = ResManager.GetString("Cin" & CStr(iCnt + 1)) & ":*"
                ElseIf Me.m_SetData.CheckReservedCinPagingOutput(iCnt) = True Then
                    sCin = ResManager.GetString("Cin" & CStr(iCnt + 1)) & ":*"
                End If
            End If
            m_OutputItems(1 + iCnt) = sCin
        Next iCnt
    End Sub

#End Region

    '-----------------------------------------------------------------------------------------------------------------------
    '   設定データプロパティ設定処理

    Public Property SetData() As ClassSetData
        Get
            ' Must be assigned before Load, which draws from it without a Nothing check.
            Return m_SetData
        End Get
        Set(ByVal Value As ClassSetData)
            m_SetData = Value
        End Set
    End Property

#Region " Windows フォーム デザイナで生成されたコード "

    '--------------------------------------------------------------------------------
    '   Formコンストラクタ
    '--------------------------------------------------------------------------------
    Public Sub New()
        ' Builds the designer controls, loads the label arrays, then wires the zone lists and grid
        ' boxes to shared handlers. The wiring comes after InitFormControls, so no handler from
        ' these controls can run before the arrays exist.
        MyBase.New()

        'このフォームは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化を追加します。
        Call InitFormControls()

        ' The shared handlers take their indexes from the digits in each control name, so an added
        ' control must follow the same naming pattern.
        AddHandler ComboBoxZone1.SelectedIndexChanged, AddressOf ComboBoxZone_SelectedIndexChanged
        AddHandler ComboBoxZone2.SelectedIndexChanged, AddressOf ComboBoxZone_SelectedIndexChanged
        AddHandler ComboBoxZone3.SelectedIndexChanged, AddressOf ComboBoxZone_SelectedIndexChanged
        AddHandler ComboBoxZone4.SelectedIndexChanged, AddressOf ComboBoxZone_SelectedIndexChanged
        AddHandler CheckBoxPagingZone11.CheckedChanged, AddressOf CheckBoxPagingZone_CheckedChanged
        AddHandler CheckBoxPagingZone12.CheckedChanged, AddressOf CheckBoxPagingZone_CheckedChanged
        AddHandler CheckBoxPagingZone13.CheckedChanged, AddressOf CheckBoxPagingZone_CheckedChanged
        AddHandler CheckBoxPagingZone14.CheckedChanged, AddressOf CheckBoxPagingZone_CheckedChanged
        AddHandler CheckBoxPagingZone15.CheckedChanged, AddressOf CheckBoxPagingZone_CheckedChanged
        AddHandler CheckBoxPagingZone16.CheckedChanged, AddressOf CheckBoxPagingZone_CheckedChanged
        AddHandler CheckBoxPagingZone17.CheckedChanged, AddressOf CheckBoxPagingZone_CheckedChanged
        AddHandler CheckBoxPagingZone18.CheckedChanged, AddressOf CheckBoxPagingZone_CheckedChanged
        AddHandler CheckBoxPagingZone21.CheckedChanged, AddressOf CheckBoxPagingZone_CheckedChanged
        AddHandler CheckBoxPagingZone22.CheckedChanged, AddressOf CheckBoxPagingZone_CheckedChanged
        AddHandler CheckBoxPagingZone23.CheckedChanged, AddressOf CheckBoxPagingZone_CheckedChanged
        AddHandler CheckBoxPagingZone24.CheckedChanged, AddressOf CheckBoxPagingZone_CheckedChanged
        AddHandler CheckBoxPagingZone25.CheckedChanged, AddressOf CheckBoxPagingZone_CheckedChanged
        AddHandler CheckBoxPagingZone26.CheckedChanged, AddressOf CheckBoxPagingZone_CheckedChanged
        AddHandler CheckBoxPagingZone27.CheckedChanged, AddressOf CheckBoxPagingZone_CheckedChanged
        AddHandler CheckBoxPagingZone28.CheckedChanged, AddressOf CheckBoxPagingZone_CheckedChanged
        AddHandler CheckBoxPagingZone31.CheckedChanged, AddressOf CheckBoxPagingZone_CheckedChanged
        AddHandler CheckBoxPagingZone32.CheckedChanged, AddressOf CheckBoxPagingZone_CheckedChanged
        AddHandler CheckBoxPagingZone33.CheckedChanged, AddressOf CheckBoxPagingZone_CheckedChanged
        AddHandler CheckBoxPagingZone34.CheckedChanged, AddressOf CheckBoxPagingZone_CheckedChanged
        AddHandler CheckBoxPagingZone35.CheckedChanged, AddressOf CheckBoxPagingZone_CheckedChanged
        AddHandler CheckBoxPagingZone36.CheckedChanged, AddressOf CheckBoxPagingZone_CheckedChanged
        AddHandler CheckBoxPagingZone37.CheckedChanged, AddressOf CheckBoxPagingZone_CheckedChanged
        AddHandler CheckBoxPagingZone38.CheckedChanged, AddressOf CheckBoxPagingZone_CheckedChanged
        AddHandler CheckBoxPagingZone41.CheckedChanged, AddressOf CheckBoxPagingZone_CheckedChanged
        AddHandler CheckBoxPagingZone42.CheckedChanged, AddressOf CheckBoxPagingZone_CheckedChanged
        AddHandler CheckBoxPagingZone43.CheckedChanged, AddressOf CheckBoxPagingZone_CheckedChanged
        AddHandler CheckBoxPagingZone44.CheckedChanged, AddressOf CheckBoxPagingZone_CheckedChanged
        AddHandler CheckBoxPagingZone45.CheckedChanged, AddressOf CheckBoxPagingZone_CheckedChanged
        AddHandler CheckBoxPagingZone46.CheckedChanged, AddressOf CheckBoxPagingZone_CheckedChanged
        AddHandler CheckBoxPagingZone47.CheckedChanged, AddressOf CheckBoxPagingZone_CheckedChanged
        AddHandler CheckBoxPagingZone48.CheckedChanged, AddressOf CheckBoxPagingZone_CheckedChanged

    End Sub

#End Region

    '--------------------------------------------------------------------------------
    '   Formロード処理
    '--------------------------------------------------------------------------------
    Private Sub FormPaging_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' First draw of every control from the data; SetData must be assigned by now.
        Call UpdateDisplay()
    End Sub

    '--------------------------------------------------------------------------------
    '   Formクローズ処理
    '--------------------------------------------------------------------------------
    Private Sub FormPaging_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        ' Runs on every close, whether from the close button or the window itself.
        Call ExclusiveControl()
    End Sub

    '--------------------------------------------------------------------------------
    '   ボタン押下処理(CLOSE)
    '--------------------------------------------------------------------------------
    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub

    '--------------------------------------------------------------------------------
    '   コンボボックス変更処理(SYNCOUT)
    '--------------------------------------------------------------------------------
    Private Sub ComboBoxSyncOut_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxSyncOut.SelectedIndexChanged

        ' Nothing is stored until SetData is assigned.
        If m_SetData Is Nothing Then Exit Sub

        Dim ctl As System.Windows.Forms.ComboBox = DirectCast(sender, System.Windows.Forms.ComboBox)
        ' Index -1, as on a cleared list, stores nothing.
        If ctl.SelectedIndex < 0 Then Exit Sub

        ' データクラスへ設定
        Dim iSyncOut As Integer
        ' The number comes from the array position, not the list position: None, listed first,
        ' gives 12, and the Cout3 label gives 2.
        iSyncOut = Array.IndexOf(m_SyncOutItems, ctl.SelectedItem)
        If m_SetData.Paging.SyncOut <> iSyncOut Then
            m_SetData.Paging.SyncOut = iSyncOut
        End If


    End Sub

    '--------------------------------------------------------------------------------
    '   チェックボックス変更処理(DISABLE)
    '--------------------------------------------------------------------------------
    Private Sub CheckBoxDisable_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxDisable.CheckedChanged
        If m_SetData Is Nothing Then Exit Sub

        Dim ctl As System.Windows.Forms.CheckBox = DirectCast(sender, System.Windows.Forms.CheckBox)

        ' データクラスへ設定
        If m_SetData.Paging.Disable <> ctl.Checked Then

            ' Flipping Disable resets all eight output choices to 0 (None), then redraws the zone
            ' and output lists; outputs appear only if Disable is now set. The grid is not redrawn
            ' here.
            m_SetData.Paging.Disable = ctl.Checked
            Dim oidx As Integer, zidx As Integer

            For oidx = 0 To 7
                m_SetData.Paging.Output(oidx) = 0  '#### 081103
            Next oidx

            For zidx = 0 To 3
                UpdateZone(zidx)
            Next zidx
            For oidx = 0 To 7
                UpdateOutput(oidx)
            Next oidx

        End If
    End Sub

    '--------------------------------------------------------------------------------
    '   コンボボックス変更処理(ZONE)
    '--------------------------------------------------------------------------------
    Private Sub ComboBoxZone_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If m_SetData Is Nothing Then Exit Sub

        Dim ctl As System.Windows.Forms.ComboBox = DirectCast(sender, System.Windows.Forms.ComboBox)
        Dim zidx As Integer
        ' The zone index comes from the number in the control name, so ComboBoxZone2 gives 1.
        zidx = GetStringNumber(ctl.Name) - 1

        ' Trigger 1 offers the ZP item alone, so there is nothing to store.
        If ctl.SelectedIndex < 0 Or m_SetData.Paging.Trigger = 1 Then Exit Sub

        '  アイテム更新
        Call Me.UpdateZoneItems(zidx)

        ' データクラスへ設定
        ' The array index is 0 for None, 1 for VOX and 2 to 13 for C-IN1 to C-IN12. VOX sets
        ' trigger 0 with no zone input; any other choice sets trigger 2 and stores the cin number
        ' plus 1, or 0 for None.
        Dim iZone As Integer = Array.IndexOf(m_ZoneItems, ctl.SelectedItem)
        ' Choosing None in the first zone while it shows Vox gives iZone 0, so the trigger becomes
        ' 2 with zone value 0, and the redraw then shows all four zone lists.
        Dim iTrigger As Integer = 2
        Dim iValue As Integer = 0
        If iZone < 0 Then Exit Sub
        If iZone = 1 Then iTrigger = 0
        If iZone >= 2 Then iValue = iZone - 1

        ' As for the outputs, the refresh below raises this handler again, and the unchanged
        ' values stop it there.
        If m_SetData.Paging.Trigger <> iTrigger Or m_SetData.Paging(zidx) <> iValue Then
            ' The trigger is shared by all zones, so a choice in any zone list sets it. This is
            ' the only place the form writes Trigger, and the early exit above means the form
            ' never moves it off 1.
            m_SetData.Paging.Trigger = iTrigger
            m_SetData.Paging(zidx) = iValue
            If iValue <> 0 Then
                ' Zone value 3 gives iInput 2, the zero-based channel the data methods take; -1 is
                ' passed as the output argument.
                Dim iInput As Integer = iValue - 1

                m_SetData.ExclusiveControlCinPagingZone(zidx, iInput)
                m_SetData.ExclusiveControlCinPagingOut(-1, iInput)
                m_SetData.ExclusiveControlCinCin(iInput)
            End If

            ' The trigger decides which zones, sync out and zone check boxes show, and the choice
            ' changes which inputs are reserved, so the whole dialog is redrawn.
            Call UpdateDisplay()
        End If
    End Sub

    '--------------------------------------------------------------------------------
    '   チェックボックス変更処理(PAGING ZONE)
    '--------------------------------------------------------------------------------
    Private Sub CheckBoxPagingZone_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Nothing is stored until SetData is assigned.
        If m_SetData Is Nothing Then Exit Sub

        Dim ctl As System.Windows.Forms.CheckBox = DirectCast(sender, System.Windows.Forms.CheckBox)
        Dim zidx As Integer, oidx As Integer
        ' The name ends in the zone and output numbers, so CheckBoxPagingZone23 is zone index 1,
        ' output index 2.
        zidx = GetStringNumber(ctl.Name) \ 10 - 1
        oidx = GetStringNumber(ctl.Name) Mod 10 - 1

        ' データクラスへ設定
        If m_SetData.Paging.PagingZone(zidx)(oidx) <> ctl.Checked Then
            m_SetData.Paging.PagingZone(zidx)(oidx) = ctl.Checked

            ' An output belongs to one zone only, so ticking it releases it from the other zones.
            If ctl.Checked Then
                m_SetData.ExclusiveControlOutOutputPagingZone(zidx, oidx)
                ' Reuses zidx to redraw this output's whole column, so boxes cleared in the data
                ' show unticked; their CheckedChanged events find equal values and stop.
                For zidx = 0 To 3
                    UpdatePagingZone(zidx, oidx)
                Next zidx
            End If
        End If
    End Sub

    '--------------------------------------------------------------------------------
    '   コンボボックス変更処理(OUTPUT)
    '--------------------------------------------------------------------------------
    Private Sub ComboBoxOutput_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxOutput1.SelectedIndexChanged, ComboBoxOutput2.SelectedIndexChanged, ComboBoxOutput3.SelectedIndexChanged, ComboBoxOutput4.SelectedIndexChanged, ComboBoxOutput5.SelectedIndexChanged, ComboBoxOutput6.SelectedIndexChanged, ComboBoxOutput7.SelectedIndexChanged, ComboBoxOutput8.SelectedIndexChanged
        ' Nothing is stored until SetData is assigned.
        If m_SetData Is Nothing Then Exit Sub

        Dim ctl As System.Windows.Forms.ComboBox = DirectCast(sender, System.Windows.Forms.ComboBox)
        Dim oidx As Integer
        ' Output index from the name digit, so ComboBoxOutput3 gives 2.
        oidx = GetStringNumber(ctl.Name) - 1
        Dim zidx As Integer

        If ctl.SelectedIndex < 0 Then Exit Sub

        ''  アイテム更新
        Call Me.UpdateOutputItems(oidx)

        ' データクラスへ設定
        Dim iOutput As Integer
        iOutput = Array.IndexOf(m_OutputItems, ctl.SelectedItem)
        If m_SetData.Paging.Output(oidx) <> iOutput Then
            m_SetData.Paging.Output(oidx) = iOutput
            Select Case m_SetData.Paging.Output(oidx)
                Case 1 To 12
                    Dim iInput As Integer
                    ' Choosing the Cin4 label gives output value 4 and iInput 3; -1 is passed as
                    ' the zone argument.
                    iInput = m_SetData.Paging.Output(oidx) - 1

                    m_SetData.ExclusiveControlCinPagingZone(-1, iInput)
                    m_SetData.ExclusiveControlCinPagingOut(oidx, iInput)
                    m_SetData.ExclusiveControlCinCin(iInput)
            End Select

            ' Reservation marks change for every list, so all zone and output lists are redrawn;
            ' oidx is reused here, and the re-raised handlers find unchanged values and stop.
            For zidx = 0 To 3
                UpdateZone(zidx)
            Next zidx
            For oidx = 0 To 7
                UpdateOutput(oidx)
            Next oidx

        End If
    End Sub

End Class
