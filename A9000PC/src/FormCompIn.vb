''' <summary>
''' Shows and edits the compressor setting of eight input channels held in a ClassSetData, stored
''' per input as D001.Compressor.Depth. The constructor fills the localized captions and the list of
''' setting names. SetData must then be assigned before Load, which calls UpdateDisplay to fill each
''' channel's name label and combo box. A selection change maps the chosen text back to its position
''' in m_RatioItems and stores that position as the depth. In Mixer mode with a stereo link, it
''' copies the value to the next input and refreshes that input through UpdateRatio, which disables
''' odd-numbered linked inputs.
''' </summary>
Public Class FormCompIn
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Data being edited; it is Nothing until SetData is assigned, and Load and the combo handler
    ''' return early while it is.
    ''' </summary>
    Private m_SetData As ClassSetData

    ''' <summary>
    ''' Setting names in value order, so a position in this array is the stored Depth value.
    ''' </summary>
    Private m_RatioItems() As String

#Region " Windows フォーム デザイナで生成されたコード "

    Public Sub New()
        MyBase.New()

        '     この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化を追加します。
        Call InitFormControls()

    End Sub

#End Region

    Private Sub FormCompIn_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' SetData must be assigned before the form is shown, or nothing is filled in.
        If m_SetData Is Nothing Then Return

        ' カレントの値を再表示する
        Call UpdateDisplay()

    End Sub

    Private Sub FormCompIn_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click

        Call Me.Close()

    End Sub

    Private Sub ComboBoxRatio_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxRatio1.SelectedIndexChanged, ComboBoxRatio2.SelectedIndexChanged, ComboBoxRatio3.SelectedIndexChanged, ComboBoxRatio4.SelectedIndexChanged, ComboBoxRatio5.SelectedIndexChanged, ComboBoxRatio6.SelectedIndexChanged, ComboBoxRatio7.SelectedIndexChanged, ComboBoxRatio8.SelectedIndexChanged

        ' Selection changes before SetData is assigned are ignored.
        If m_SetData Is Nothing Then Return

        ' UpdateRatio raises this event when it sets SelectedItem, but the stored depth then
        ' already equals the value, so nothing is written back.
        Dim cmbRatio As ComboBox = DirectCast(sender, ComboBox)
        Dim Index As Integer
        Dim Value, LinkIdx As Integer
        Index = GetStringNumber(cmbRatio.Name)

        ' Inputs is indexed from 0, while the controls are numbered from 1.
        LinkIdx = Index - 1

        ' 選択されていないインデックスだった場合は、処理しない
        If cmbRatio.SelectedIndex < 0 Then Exit Sub

        ' 数字を得る
        Value = Array.IndexOf(m_RatioItems, cmbRatio.SelectedItem)

        ' 現在の値と異なっていたら処理する
        If m_SetData.Inputs(LinkIdx).D001.Compressor.Depth <> Value Then
            ' 値を更新する
            m_SetData.Inputs(LinkIdx).D001.Compressor.Depth = Value

            ' ステレオリンク中なら
            If m_SetData.Mode = ClassSetData.enumMODE.Mixer And m_SetData.Inputs.StereoLink(LinkIdx) Then
                ' リンク先も更新する
                m_SetData.Inputs(LinkIdx + 1).D001.Compressor.Depth = Value
                ' Refreshes the partner combo, which is disabled while linked, so it shows the
                ' value it now follows.
                Call UpdateRatio(LinkIdx + 1)
            End If
        End If

    End Sub

    ' 初期化
    Private Sub InitFormControls()

        Dim resources As System.Resources.ResourceManager
        Dim lblCh() As Label

        ' リソースマネージャー取得
        resources = GetMessageResource()

        lblCh = New Label() {LabelCh1, LabelCh2, LabelCh3, LabelCh4, LabelCh5, LabelCh6, LabelCh7, LabelCh8}

        ' 画面サイズを超えていれば、リサイズ＆左上に移動
        If Me.Width > SCREEN_WIDTH Then
            Me.Width = SCREEN_WIDTH
            Me.Left = 0
        End If
        If Me.Height > SCREEN_HEIGHT Then
            Me.Height = SCREEN_HEIGHT
            Me.Top = 0
        End If

        ' Captions come from the message resources; channel labels use keys Ch1 to Ch8.
        Text = resources.GetString("TitleComp")
        LabelRatio.Text = resources.GetString("Presets")
        ButtonClose.Text = resources.GetString("ButtonClose")
        Dim i As Integer
        For i = 0 To 7
            lblCh(i).Text = resources.GetString("Ch" & (i + 1).ToString())
        Next

        ' Upper bound 5 gives six entries: 0 is Off and 1 to 5 are the compressor presets, so
        ' valid depths run 0 to 5.
        ReDim m_RatioItems(5)

        ' オフ
        m_RatioItems(0) = resources.GetString("Off")

        ' 先頭のダミーも含めて配列を作る
        For i = 1 To 5
            m_RatioItems(i) = resources.GetString("Compressor" & i.ToString())
        Next

    End Sub

    ' 画面の更新
    Private Sub UpdateDisplay()

        Dim i As Integer

        ' Refreshes all eight channels, each name label before its combo box.
        For i = 0 To 7
            Call UpdateName(i)
            Call UpdateRatio(i)
        Next

    End Sub

    ' 名前を更新する
    Private Sub UpdateName(ByVal idx As Integer)
        Dim lblName() As Label
        Dim Visible As Boolean

        ' Indexes outside the eight channels are ignored.
        If idx < 0 Or idx > 7 Then
            Exit Sub
        End If

        On Error GoTo Err_

        lblName = New Label() {LabelName1, LabelName2, LabelName3, LabelName4, LabelName5, LabelName6, LabelName7, LabelName8}
        Visible = False

        ' The name is shown only when EnabledInputCh accepts the channel; otherwise the label is
        ' hidden and keeps its old text.
        If m_SetData.EnabledInputCh(idx, True, True, True, True) Then
            lblName(idx).Text = m_SetData.Inputs.Name(idx)
            Visible = True
        End If
        lblName(idx).Visible = Visible

        Exit Sub
Err_:
        MsgBox("ERROR:UpdateName input index=" & idx.ToString() & ", name=" & m_SetData.Inputs.Name(idx))
    End Sub

    ' プリセットを更新する
    Private Sub UpdateRatio(ByVal idx As Integer)
        Dim cmbDepth() As ComboBox
        Dim Enable, Visible As Boolean

        ' Indexes outside the eight channels are ignored.
        If idx < 0 Or idx > 7 Then
            Exit Sub
        End If

        ' A depth outside 0 to 5 makes the m_RatioItems lookup throw, which lands in the message
        ' box below.
        On Error GoTo Err_

        cmbDepth = New ComboBox() {ComboBoxRatio1, ComboBoxRatio2, ComboBoxRatio3, ComboBoxRatio4, ComboBoxRatio5, ComboBoxRatio6, ComboBoxRatio7, ComboBoxRatio8}

        Visible = False
        Enable = True

        ' The items are rebuilt before each selection, and SelectedItem is matched by string, so
        ' Depth 3 selects Compressor3, shown at list position 2.
        If m_SetData.EnabledInputCh(idx, True, False, False, False) Then
            ' リソースからコンボボックスの選択項目作成
            Call SetRatioComboBox(idx, cmbDepth(idx))

            ' 内容を更新する
            cmbDepth(idx).SelectedItem = m_RatioItems(m_SetData.Inputs(idx).D001.Compressor.Depth)

            Visible = True

            ' ステレオリンクの場合
            If m_SetData.Mode = ClassSetData.enumMODE.Mixer And (idx Mod 2 <> 0) And m_SetData.Inputs.StereoLink(idx) Then
                ' Enable starts True on every refresh, so a combo that is no longer linked, or is
                ' hidden, is enabled again.
                Enable = False
            End If
        End If

        cmbDepth(idx).Visible = Visible
        cmbDepth(idx).Enabled = Enable

        Exit Sub
Err_:
        MsgBox("ERROR:UpdateRatio input index=" & idx.ToString() & ", presets=" & m_SetData.Inputs(idx).D001.Compressor.Depth.ToString())
    End Sub

    ' プリセットコンボボックスセット用
    Private Sub SetRatioComboBox(ByVal idx As Integer, ByRef cmb As ComboBox)

        If idx < 0 Or idx > 7 Then
            Exit Sub
        End If

        Dim i As Integer
        With cmb

            ' BeginUpdate and EndUpdate hold off repainting while the six items are replaced.
            .BeginUpdate()
            .Items.Clear()

            ' プリセット名称追加
            For i = 5 To 0 Step -1
                ' Added from 5 down to 0, so the list shows the presets in reverse with Off last;
                ' the handler's Array.IndexOf keeps stored values independent of this display
                ' order.
                .Items.Add(m_RatioItems(i))
            Next

            .EndUpdate()

        End With

    End Sub

    ''' <summary>データクラスのセットとゲッター</summary>
    Public Property SetData() As ClassSetData
        Get
            Return m_SetData
        End Get
        Set(ByVal Value As ClassSetData)
            ' Only stores the reference; the display is filled on Load, so assigning after the
            ' form is shown changes nothing on screen.
            m_SetData = Value
        End Set
    End Property

End Class
