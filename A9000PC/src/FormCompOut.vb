''' <summary>
''' Shows and edits the compressor ratio preset for each of eight output channels, using the
''' ClassSetData object passed in through SetData. The constructor loads the localized texts and the
''' six-entry m_RatioItems list. Load then fills a name label and a ratio combo per channel, but
''' only when SetData was assigned first. m_RatioItems is the shared map between an item's text and
''' its Depth value. A ratio change writes Depth straight into the shared data. In mixer mode with a
''' stereo link, it also copies the value to the next channel and refreshes that channel's combo.
''' </summary>
Public Class FormCompOut
    Inherits System.Windows.Forms.Form

    'Window data
    Private m_SetData As ClassSetData         'DATABASE SET DATA CLASS

    ''' <summary>
    ''' Six entries whose index equals the Compressor.Depth value. Entry 0 is the Off text and
    ''' entries 1 to 5 are the preset texts. The list is filled in the constructor, so it exists
    ''' before any combo is populated.
    ''' </summary>
    Private m_RatioItems() As String    'Ratio表示テキスト

#Region " Windows フォーム デザイナで生成されたコード "

    Public Sub New()
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化処理を追加します。
        InitFormControls()

    End Sub

#End Region

#Region "Window Form"

    Private Sub FormCompOut_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Without SetData assigned before the form is shown, every name label and combo keeps its
        ' designer state.
        If (m_SetData Is Nothing) Then Exit Sub

        'ウィンドウの表示
        UpdateDisplay()

    End Sub

    Private Sub FormCompOut_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed

    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub

    '-----------------------------------------------------------------
    '機能：入力端子極性変更
    '引数：sender     : イベント発生オブジェクト
    '      e          : イベントデータ
    '戻値：なし
    '機能説明：
    '-----------------------------------------------------------------
    Private Sub ComboBoxRatio_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxRatio8.SelectedIndexChanged, ComboBoxRatio7.SelectedIndexChanged, ComboBoxRatio6.SelectedIndexChanged, ComboBoxRatio5.SelectedIndexChanged, ComboBoxRatio4.SelectedIndexChanged, ComboBoxRatio3.SelectedIndexChanged, ComboBoxRatio2.SelectedIndexChanged, ComboBoxRatio1.SelectedIndexChanged

        'データが設定されていない
        If m_SetData Is Nothing Then Exit Sub

        Dim cmb As ComboBox = DirectCast(sender, ComboBox)
        Dim ch As Integer
        Dim idx As Integer
        Dim val As Integer
        ' num comes from the control's name via GetStringNumber and is treated as one-based, so ch
        ' = num - 1 indexes Outputs.
        Dim num As Integer = GetStringNumber(cmb.Name)

        ch = num - 1

        'インデックス設定
        idx = cmb.SelectedIndex
        ' The index is -1 when no item is selected, for example right after the item list is
        ' cleared.
        If idx < 0 Then Exit Sub

        '設定値を取得
        val = Array.IndexOf(m_RatioItems, cmb.SelectedItem)

        '値が異なっている場合
        If m_SetData.Outputs(ch).Compressor.Depth <> val Then
            ' Depth is the item's position in m_RatioItems, not the combo index, because the list
            ' is shown in reverse. Picking the top entry (SelectedIndex 0) gives m_RatioItems(5),
            ' so Depth = 5. The inequality check means selections made by UpdateRatio, which
            ' already match Depth, write nothing.
            m_SetData.Outputs(ch).Compressor.Depth = val

            '2.09 - Stereo link / Zone link 
            If (m_SetData.Mode = ClassSetData.enumMODE.Mixer) And (m_SetData.Outputs.StereoLink(ch) = True) Then
                ' The linked partner takes the same depth, and its combo is refreshed. The
                ' selection event that refresh raises finds Depth already equal and stops there.
                m_SetData.Outputs(ch + 1).Compressor.Depth = val

                'ウィンドウ表示の更新
                UpdateRatio(ch + 1)
            End If
        End If

    End Sub
#End Region

#Region "Private Function"
    '-----------------------------------------------------------------
    '機能：DBのデータからフォームの入力端子部分初期化
    '引数：なし
    '戻値：なし
    '機能説明：IOポートを使用しない設定。
    '-----------------------------------------------------------------
    Private Sub InitFormControls()

        Dim mcr As System.Resources.ResourceManager = ModuleMain.GetMessageResource

        Dim chLbls As Label() = New Label() { _
                                     LabelCh1, LabelCh2, LabelCh3, LabelCh4, _
                                     LabelCh5, LabelCh6, LabelCh7, LabelCh8}
        Dim idx As Integer

        'ディスプレイ座標・サイズ設定
        If Me.Width > SCREEN_WIDTH Then
            ' Clamps the window to the screen size and moves it to the edge on that axis.
            Me.Width = SCREEN_WIDTH
            Me.Left = 0
        End If
        If Me.Height > SCREEN_HEIGHT Then
            Me.Height = SCREEN_HEIGHT
            Me.Top = 0
        End If

        'テキスト設定
        Me.Text = mcr.GetString("TitleComp")
        LabelRatio.Text = mcr.GetString("Presets")
        ButtonClose.Text = mcr.GetString("ButtonClose")

        ' Label texts come from the resource keys Ch1 to Ch8.
        For idx = 0 To 7
            chLbls(idx).Text = mcr.GetString("Ch" & (idx + 1).ToString())
        Next

        'レシオテキスト設定
        ReDim m_RatioItems(5)

        ' Position 0 must be Off so that Depth 0 shows as Off. Positions 1 to 5 use the keys
        ' Compressor1 to Compressor5.
        m_RatioItems(0) = mcr.GetString("Off")
        For idx = 1 To 5
            m_RatioItems(idx) = mcr.GetString("Compressor" & idx.ToString())
        Next

    End Sub

    '-----------------------------------------------------------------
    '機能：画面表示を更新する
    '引数：なし
    '戻値：なし
    '-----------------------------------------------------------------
    Private Sub UpdateDisplay()

        Dim ch As Integer

        ' Refreshes every channel, 0 through 7.
        For ch = 0 To 7
            UpdateName(ch)
            UpdateRatio(ch)
        Next

    End Sub

    '-----------------------------------------------------------------
    '機能：名称をウィンドウ表示を更新する
    '引数：idx  : 出力端子インデックス
    '戻値：なし
    '-----------------------------------------------------------------
    Private Sub UpdateName(ByVal idx As Integer)

        If (idx < 0) Or (idx > 7) Then Exit Sub

        ' Errors in this method show a message box instead of propagating.
        On Error GoTo ErrHandler

        Dim nmLbls As Label() = New Label() { _
                                    LabelName1, LabelName2, LabelName3, LabelName4, _
                                    LabelName5, LabelName6, LabelName7, LabelName8}
        Dim vsbl As Boolean     '表示・非表示

        'データが設定されていない
        vsbl = False
        ' Only enabled channels get their name text. Others are hidden and keep their previous
        ' text.
        If m_SetData.EnabledOutputCh(idx, True) = True Then
            'name
            nmLbls(idx).Text = m_SetData.Outputs.Name(idx)
            vsbl = True
        End If

        '表示設定
        nmLbls(idx).Visible = vsbl

        Exit Sub
ErrHandler:
        MsgBox("ERROR:UpdateName output index=" & idx.ToString() & ", presets=" & m_SetData.Outputs.Name(idx))
    End Sub

    '-----------------------------------------------------------------
    '機能：Ratio表示を更新する
    '引数：idx  : 出力端子インデックス
    '戻値：なし
    '-----------------------------------------------------------------
    Private Sub UpdateRatio(ByVal idx As Integer)

        If (idx < 0) Or (idx > 7) Then Exit Sub

        On Error GoTo ErrHandler

        Dim fmts As ComboBox() = New ComboBox() { _
                                    ComboBoxRatio1, ComboBoxRatio2, ComboBoxRatio3, ComboBoxRatio4, _
                                    ComboBoxRatio5, ComboBoxRatio6, ComboBoxRatio7, ComboBoxRatio8}
        Dim vsbl As Boolean     '表示・非表示
        Dim enable As Boolean   '有効・無効

        'データが設定されていない
        vsbl = False
        enable = True

        'In stereo mode for ComboBoxRatio
        '  Enable switching only for odd number of ComboBoxRatio.
        '  Make disable for even number of ComboBoxRatio.
        If m_SetData.EnabledOutputCh(idx, True) = True Then
            ' The item list is rebuilt on every refresh. Clearing it can raise the selection event
            ' with index -1, which the handler ignores.
            SetRatioComboBox(idx, fmts(idx))
            ' Depth is used directly as an index into m_RatioItems. A value outside 0 to 5 raises
            ' an error, which jumps to ErrHandler.
            fmts(idx).SelectedItem = _
                m_RatioItems(m_SetData.Outputs(idx).Compressor.Depth)
            vsbl = True

            ' With a stereo link in mixer mode, the odd-index combo (Ch2, Ch4 and so on) is
            ' disabled. Its value follows the even channel through the selection handler.
            If (m_SetData.Mode = ClassSetData.enumMODE.Mixer) And _
               ((idx Mod 2) <> 0) And _
               (m_SetData.Outputs.StereoLink(idx) = True) Then
                enable = False
            End If
        End If

        '表示設定
        fmts(idx).Visible = vsbl
        ' The enable flag starts as True, so a hidden channel's combo stays enabled.
        fmts(idx).Enabled = enable

        Exit Sub
ErrHandler:
        MsgBox("ERROR:UpdateRatio output index=" & idx.ToString() & ", presets=" & m_SetData.Outputs(idx).Compressor.Depth)
    End Sub

    '-----------------------------------------------------------------
    '機能：Ratio ComboBoxにアイテムを設定する
    '引数：idx  : 出力端子インデックス
    '      cmb  : 対象ComboBox
    '戻値：なし
    '-----------------------------------------------------------------
    Private Sub SetRatioComboBox(ByVal idx As Integer, _
                                 ByRef cmb As ComboBox)
        If (idx < 0) Or (idx > 7) Then Exit Sub

        Dim i As Integer
        With cmb
            .BeginUpdate()
            .Items.Clear()
            ' Adds the items from index 5 down to 0, so the top entry is preset 5 and Off is last.
            For i = 5 To 0 Step -1
                .Items.Add(m_RatioItems(i))
            Next
            .EndUpdate()
        End With

    End Sub

#End Region

#Region "Property"
    '-----------------------------------------------------------
    '機能：DBデータ(DB用クラス）
    '-----------------------------------------------------------
    Public Property SetData() As ClassSetData
        Get
            Return m_SetData
        End Get
        Set(ByVal Value As ClassSetData)
            ' Only stores the reference and does not refresh the display. Assign it before the
            ' form loads.
            m_SetData = Value
        End Set
    End Property
#End Region

End Class
