''' <summary>
''' Shows and edits the output delay time of eight channels, one combo box per channel. The
''' constructor builds the shared item list m_DelayTimeItems: position n (0 to 40) holds the text
''' for n msec and position 41 holds the Off text, so each stored Delay.Time is an index into that
''' list. SetData must be assigned before the form loads, because Load only fills the boxes when it
''' holds data. A selection writes the new index to the channel, limits its pair channel so the two
''' stay within 40 msec, copies the value to the next channel when stereo-linked, and redraws the
''' boxes it changed.
''' </summary>
Public Class FormDelay

    ''' <summary>
    ''' Channel settings that are edited in place; while this is Nothing, the Load and selection
    ''' handlers return without doing anything.
    ''' </summary>
    Private m_SetData As ClassSetData

    Private m_DelayTimeItems() As String

    Public Sub New()
        MyBase.New()

        InitializeComponent()

        'フォームコントロールの初期化
        InitFormControls()
    End Sub

    '初期表示
    Private Sub FormDelay_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'データが無ければ終了
        If m_SetData Is Nothing Then Exit Sub

        '画面表示更新
        UpdateDisplay()
    End Sub

    'フォームクローズ時処理
    Private Sub FormDelay_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed

    End Sub

    'CLOSEボタンクリック処理
    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub

    'ディレイ時間コンボボックス・選択処理
    Private Sub ComboBoxDelayTime_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxDelayTime1.SelectedIndexChanged, ComboBoxDelayTime2.SelectedIndexChanged, _
                                                                                           ComboBoxDelayTime3.SelectedIndexChanged, ComboBoxDelayTime4.SelectedIndexChanged, _
                                                                                           ComboBoxDelayTime5.SelectedIndexChanged, ComboBoxDelayTime6.SelectedIndexChanged, _
                                                                                           ComboBoxDelayTime7.SelectedIndexChanged, ComboBoxDelayTime8.SelectedIndexChanged
        'データがなければ終了
        If (m_SetData Is Nothing) Then
            Exit Sub
        End If

        Dim _cmb As ComboBox
        _cmb = CType(sender, ComboBox)

        'チャンネルインデックス取得・セット
        Dim ch As Integer = GetStringNumber(_cmb.Name)
        ' The channel number comes from the combo box name through GetStringNumber; the output
        ' index is that number minus one.
        Dim index As Integer = ch - 1

        ' Clearing the items in SetDelayTimeComboBox leaves no selection, and the handler then
        ' stops at the next check. The value is found by looking up the item text in
        ' m_DelayTimeItems, not by box position, because the box lists items in descending order
        ' and may leave out 21 to 40.
        Dim cmbs() As ComboBox = New ComboBox() {ComboBoxDelayTime1, ComboBoxDelayTime2, ComboBoxDelayTime3, ComboBoxDelayTime4, ComboBoxDelayTime5, ComboBoxDelayTime6, ComboBoxDelayTime7, ComboBoxDelayTime8}

        '選択アイテムインデックス取得
        If _cmb.SelectedIndex < 0 Then Exit Sub

        '選択したディレイタイムを取得
        Dim selIdx As Integer = Array.IndexOf(m_DelayTimeItems, (_cmb.SelectedItem))

        'ディレイタイム更新チェック
        If m_SetData.Outputs.Item(index).Delay.Time <> selIdx Then
            'ディレイタイムを更新
            m_SetData.Outputs.Item(index).Delay.Time = selIdx

            'ペアチャンネルインデックスセット
            Dim pairIndex As Integer
            ' Channels pair as 0-1, 2-3, 4-5 and 6-7: an even index pairs with the next one and an
            ' odd index with the previous one.
            If (index Mod 2) = 0 Then 'EVEN
                pairIndex = index + 1
            Else 'ODD
                pairIndex = index - 1
            End If

            'ペアチャンネルのディレイタイムとの合計が40msecを超えるかチェック
            If (m_SetData.Outputs.Item(index).Delay.Time <> 41) And (m_SetData.Outputs.Item(pairIndex).Delay.Time <> 41) Then
                ' The limit applies only when neither side is Off (41). For example, setting 30
                ' msec while the pair holds 25 gives 55, which is over 40, so the pair becomes 10
                ' and its box is redrawn.
                If (m_SetData.Outputs.Item(index).Delay.Time + m_SetData.Outputs.Item(pairIndex).Delay.Time) > 40 Then
                    '40msecを超える場合はペアチャンネルディレイタイムを変更
                    m_SetData.Outputs.Item(pairIndex).Delay.Time = 40 - m_SetData.Outputs.Item(index).Delay.Time
                    '表示更新
                    UpdateDelayTime(pairIndex)
                End If
            End If

            'ステレオリンクチェック
            If m_SetData.Outputs.StereoLink(index) Then
                'ディレイタイムを更新
                m_SetData.Outputs.Item(index + 1).Delay.Time = selIdx
                '表示更新
                UpdateDelayTime(index + 1)
            End If
        End If
    End Sub

    'フォームコントロールの初期化処理
    Private Sub InitFormControls()
        '文字列リソース取得
        Dim rm As Resources.ResourceManager = GetMessageResource()

        Dim _labels() As Label = {LabelCh1, LabelCh2, LabelCh3, LabelCh4, LabelCh5, LabelCh6, LabelCh7, LabelCh8}

        'フォームサイズセット
        If (Me.Width > SCREEN_WIDTH) Then
            ' A form larger than SCREEN_WIDTH or SCREEN_HEIGHT is shrunk to that size and moved to
            ' the screen edge so it stays within those bounds.
            Me.Width = SCREEN_WIDTH
            Me.Left = 0
        End If
        If (Me.Height > SCREEN_HEIGHT) Then
            Me.Height = SCREEN_HEIGHT
            Me.Top = 0
        End If

        '各コントロールの表示文字列をセット
        Me.Text = rm.GetString("TitleDelay")
        'ディレーフォーム見出し表示
        LabelDelayTime.Text = rm.GetString("DelayTime")

        Dim i As Integer
        'チャンネル表示
        For i = 0 To 7
            _labels(i).Text = rm.GetString("Ch" & (i + 1).ToString)
        Next
        ButtonClose.Text = rm.GetString("ButtonClose")

        'ディレイタイムコンボボックスのアイテムをセット
        ReDim m_DelayTimeItems(41)
        ' Builds 42 entries, with 0 to 40 msec first and Off at 41, so each entry's position
        ' equals the Delay.Time value it stands for.
        For i = 0 To 40
            m_DelayTimeItems(i) = i.ToString & rm.GetString("Msec")
        Next
        m_DelayTimeItems(41) = rm.GetString("Off")
    End Sub

    '画面表示更新
    Private Sub UpdateDisplay()
        Dim i As Integer

        'ディレイタイム
        For i = 0 To 7
            UpdateDelayTime(i)
        Next
    End Sub

    'ディレイタイムコンボボックス表示更新
    Private Sub UpdateDelayTime(ByVal idx As Integer)
        ' Indexes outside 0 to 7 are ignored. Any runtime error below, such as a stored Delay.Time
        ' outside 0 to 41, jumps to L0 and shows the index and value in a message box instead of
        ' propagating.
        If idx < 0 Or idx > 7 Then Exit Sub
        'エラーリカバリ
        On Error GoTo L0
        Dim cmbs() As ComboBox = New ComboBox() {ComboBoxDelayTime1, ComboBoxDelayTime2, ComboBoxDelayTime3, ComboBoxDelayTime4, ComboBoxDelayTime5, ComboBoxDelayTime6, ComboBoxDelayTime7, ComboBoxDelayTime8}


        Dim _exist As Boolean = False
        Dim _enable As Boolean = True

        ' A channel that EnabledOutputCh rejects ends with a hidden box. The list is rebuilt
        ' before selecting, because which items exist depends on the stereo link.
        If m_SetData.EnabledOutputCh(idx, True) Then
            'ディレイタイムコンボボックスアイテムのセット
            SetDelayTimeComboBox(idx, cmbs(idx))

            'ディレイタイムコンボボックスアイテムのセット
            cmbs(idx).SelectedItem = m_DelayTimeItems(m_SetData.Outputs.Item(idx).Delay.Time)
            _exist = True

            ' In Mixer mode, an odd channel whose StereoLink flag is set is shown but cannot be
            ' changed.
            If m_SetData.Mode = ClassSetData.enumMODE.Mixer And idx Mod 2 <> 0 And m_SetData.Outputs.StereoLink(idx) Then
                _enable = False
            End If
        End If

        cmbs(idx).Visible = _exist
        cmbs(idx).Enabled = _enable

        ' Leaves here on success so that the error block below runs only after a failure.
        Exit Sub
        'Ver1.5.0追加
L0:
        '例外発生
        MsgBox("ERROR:UpdateDelayTime output index=" & idx.ToString & ", delay time=" & m_SetData.Outputs.Item(idx).Delay.Time.ToString)
    End Sub

    'ディレイタイムコンボボックスアイテムのセット
    Private Sub SetDelayTimeComboBox(ByVal idx As Integer, ByRef cmb As ComboBox)
        ' A stereo-linked channel only gets 20 msec down to 0 plus Off, while other channels start
        ' at 40. BeginUpdate and EndUpdate keep the box from redrawing after each Add.
        If idx < 0 Or idx > 7 Then Exit Sub
        'コンボボックス更新
        Dim i As Integer
        With cmb
            'コンボボックス更新開始
            .BeginUpdate()

            'アイテムクリア
            .Items.Clear()

            'ステレオリンク設定でない場合は40～21表示
            If m_SetData.Outputs.StereoLink(idx) = False Then
                For i = 40 To 21 Step -1
                    .Items.Add(m_DelayTimeItems(i))
                Next
            End If

            '20～0はすべて表示
            For i = 20 To 0 Step -1
                .Items.Add(m_DelayTimeItems(i))
            Next
            'Add Off
            .Items.Add(m_DelayTimeItems(41))

            'コンボボックス更新終了
            .EndUpdate()
        End With
    End Sub

#Region " プロパティ定義 "
    ''' <summary>
    ''' Must be set before the form is shown, because Load fills the boxes from it only once.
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
