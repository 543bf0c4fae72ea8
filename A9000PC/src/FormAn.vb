''' <summary>
''' Edits the An001 settings of one input channel, chosen by Index, inside a shared ClassSetData
''' that the caller assigns through SetData before the form loads. The constructor builds the
''' display strings for each setting. Load then copies the stored values into the checkboxes and
''' combo boxes through UpdateDisplay, and each control handler writes the user's choice back as a
''' position in those string arrays. Changing the output or monitor channel, or switching AN on,
''' also changes other inputs' An001 values or calls ClassSetData's exclusive-control methods, and
''' then redraws the whole form. Closing the form passes the monitor output, when one is set and AN
''' is on, to a further round of exclusive-control calls.
''' </summary>
Public Class FormAn
    Inherits System.Windows.Forms.Form

    '入力チャンネル
    Private m_Index As Integer

    '設定データ
    Private m_SetData As ClassSetData

    'AN ANC LEVEL文字列配列
    Private m_SensitivityItems As String()

    'AN RANGE MAX文字列配列
    Private m_MaxmumItems As String()

    'AN RANGE MIN文字列配列
    Private m_MinimumItems As String()

    'AN SAMPLE TIME文字列配列
    Private m_SampleTimeItems As String()

    'AN RATIO文字列配列
    Private m_GainRatioItems As String()

    'OUTPUT出力チャンネル
    Private m_OutputChItems As String()

    'MONITOR OUT出力チャンネル
    Private m_MonitorOutItems As String()

    ''' <summary>
    ''' Channel counts and the stored output positions: OutputCh and MonitorOut hold 0 to 7 for
    ''' Out1 to Out8 (OUTPUT_CH_1 upwards), and MonitorOut 8 (OUTPUT_CH_MAX) is Off.
    ''' </summary>
    Private Enum ChConst As Integer
        ''' <summary>
        ''' Number of inputs that every loop over Inputs walks (0 to 7), so Inputs must hold at
        ''' least eight items.
        ''' </summary>
        MAX_INPUT = 8
        ''' <summary>
        ''' Number of output positions tried when AN is switched on and offered in the output and
        ''' monitor combo boxes.
        ''' </summary>
        MAX_OUTPUT = 8
        OUTPUT_CH_1 = 0
        ''' <summary>
        ''' Also the upper end of the 0 to 7 output range tested in Select Case, written there as
        ''' OUTPUT_CH_MAX - 1.
        ''' </summary>
        OUTPUT_CH_MAX = 8
    End Enum

#Region " コンストラクタ "

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks>
    ''' initialization of form
    ''' </remarks>
    Public Sub New()

        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' Runs after InitializeComponent because it writes to the designer's labels. It also fills
        ' the item arrays that every Update and Set method indexes, so they exist before Load.
        InitFormControls()

    End Sub

#End Region

#Region " プロパティ "

    ''' <summary>入力チャンネルを取得または設定する</summary>
    ''' <value>入力チャンネル</value>
    ''' <remarks>
    ''' 入力チャンネルを設定します。
    ''' </remarks>
    Public Property Index() As Integer
        Get
            Return (m_Index)
        End Get

        Set(ByVal Value As Integer)
            ' Stored as given, with no range check. Every handler and update method uses it as the
            ' Inputs item number, so it must be set to 0 to 7 before the form loads.
            m_Index = Value

        End Set
    End Property

    ''' <summary>設定データを取得または設定する</summary>
    ''' <value>設定データ</value>
    ''' <remarks>
    ''' </remarks>
    Public Property SetData() As ClassSetData
        Get
            Return (m_SetData)
        End Get

        Set(ByVal Value As ClassSetData)
            ' The handlers write their edits into the object held here. Assign it before Load:
            ' while it is Nothing, the controls stay at their designer state and every handler
            ' returns at once.
            m_SetData = Value

        End Set
    End Property

#End Region

#Region " イベント処理 "

    '----------------------------------------------------------------------
    '
    ' イベント処理
    '
    '----------------------------------------------------------------------
    ''' -------------------------------------------------------------------------
    ''' <summary>
    '''    ロードされるときに発生します。
    ''' </summary>
    ''' <param name="sender">イベントソース。</param>
    ''' <param name="e">イベント データを格納している EventArgs (値なし)。</param>
    ''' <remarks>
    ''' なし
    ''' </remarks>
    ''' -------------------------------------------------------------------------
    Private Sub FormAn_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'パラメータチェック
        If (m_SetData Is Nothing) Then
            ' Without data the form is left unfilled, and the controls keep what the designer gave
            ' them.
            Return
        End If

        '表示更新
        UpdateDisplay()

    End Sub

    ''' -------------------------------------------------------------------------
    ''' <summary>
    '''    フォームをクローズした時に発生します。
    ''' </summary>
    ''' <param name="sender">イベントソース。</param>
    ''' <param name="e">イベント データを格納している EventArgs (値なし)。</param>
    ''' <remarks>
    ''' なし
    ''' </remarks>
    ''' -------------------------------------------------------------------------
    Private Sub FormAn_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed

        '排他制御
        ExclusiveControl()

    End Sub

    ''' -------------------------------------------------------------------------
    ''' <summary>
    '''    ボタンが押された時の動作です。
    ''' </summary>
    ''' <param name="sender">イベントソース。</param>
    ''' <param name="e">イベント データを格納している EventArgs (値なし)。</param>
    ''' <remarks>
    ''' なし
    ''' </remarks>
    ''' -------------------------------------------------------------------------
    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click

        '閉じる
        '※FormAn_Closedが発生し終了処理を行う
        Me.Close()

    End Sub

    ''' -------------------------------------------------------------------------
    ''' <summary>
    '''     ANスイッチの状態が変わった時に発生します。
    ''' </summary>
    ''' <param name="sender">イベントソース。</param>
    ''' <param name="e">イベント データを格納している EventArgs (値なし)。</param>
    ''' <remarks>
    ''' なし
    ''' </remarks>
    ''' -------------------------------------------------------------------------
    Private Sub CheckBoxAnOn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxAnOn.CheckedChanged
        ' The checkbox state is compared with the stored OnOff. UpdateAnOn sets Checked, which
        ' raises this event again, and the comparison makes that second call do nothing when the
        ' values already agree.
        Dim chkbox As CheckBox


        'パラメータチェック
        If (m_SetData Is Nothing) Then
            Return
        End If

        'チェックボックス取得
        chkbox = CType(sender, CheckBox)

        'OnOff判定
        If (m_SetData.Inputs.Item(m_Index).An001.OnOff <> chkbox.Checked) Then

            'ANの状態を設定
            m_SetData.Inputs.Item(m_Index).An001.OnOff = chkbox.Checked

            'ONの場合
            If (m_SetData.Inputs.Item(m_Index).An001.OnOff = True) Then
                ' When AN goes on, an output position is chosen for this input. It must be one
                ' that EnabledOutputCh(…, True) accepts and that no other switched-on input
                ' already uses as its OutputCh.
                Dim i As Integer
                Dim j As Integer

                'AN無効にする前の出力チャンネルが有効な場合は設定
                i = m_SetData.Inputs.Item(m_Index).An001.OutputCh
                ' Worked case: input 2 stored OutputCh 3, but input 5 is on with OutputCh 3. On
                ' the first pass position 3 fails, then j = 0 (Out1) is enabled and free, so
                ' OutputCh becomes 0 and the loop exits with j = 0.
                For j = 0 To ChConst.MAX_OUTPUT - 1
                    If (m_SetData.EnabledOutputCh(i, True) = True) And Not (Me.CheckUsedOutputOutputCh(m_Index, i)) Then
                        m_SetData.Inputs.Item(m_Index).An001.OutputCh = i
                        Dim n As Integer
                        For n = 0 To ChConst.MAX_INPUT - 1
                            ' Any switched-on input, this one included, whose monitor equals the
                            ' chosen position has its monitor set to 8, the Off position.
                            ' Afterwards no switched-on input monitors the position just taken as
                            ' an output.
                            If (m_SetData.Inputs.Item(n).An001.MonitorOut = i) And (m_SetData.Inputs.Item(n).An001.OnOff = True) Then
                                '出力チャンネルをオフ
                                m_SetData.Inputs.Item(n).An001.MonitorOut = 8
                            End If
                        Next n
                        ' Leaving here keeps j at the pass where a position was found, which is at
                        ' most 7; the j > 7 test below depends on this.
                        Exit For
                    End If

                    ' Same acceptance test and monitor clearing as above, applied to candidate
                    ' position j.
                    If (m_SetData.EnabledOutputCh(j, True) = True) And Not (Me.CheckUsedOutputOutputCh(m_Index, j)) Then
                        m_SetData.Inputs.Item(m_Index).An001.OutputCh = j
                        Dim n As Integer
                        For n = 0 To ChConst.MAX_INPUT - 1
                            If (m_SetData.Inputs.Item(n).An001.MonitorOut = j) And (m_SetData.Inputs.Item(n).An001.OnOff = True) Then
                                '出力チャンネルをオフ
                                m_SetData.Inputs.Item(n).An001.MonitorOut = 8
                            End If
                        Next n
                        Exit For
                    End If

                Next j

                ' j only exceeds 7 when all eight passes ran (leaving j at 8) without finding a
                ' free enabled position. AN is then turned back off, and the redraw below clears
                ' the checkbox; the handler it raises finds OnOff already False and does nothing.
                If (j > 7) Then

                    'ANを無効にする
                    m_SetData.Inputs.Item(m_Index).An001.OnOff = False
                Else
                    'モニター出力
                    Select Case m_SetData.Inputs.Item(m_Index).An001.MonitorOut
                        ' 8 means the monitor is Off, so there is no monitor conflict to resolve.
                        Case ChConst.OUTPUT_CH_MAX
                            '何もしない

                        Case Else
                            '同じモニター出力を使っているチャンネルのAnを無効にする
                            For i = 0 To ChConst.MAX_INPUT - 1
                                ' This input's monitor position takes priority: any other
                                ' switched-on input whose enabled OutputCh equals it is switched
                                ' off. Example: this input monitors position 2 and input 6 is on
                                ' with OutputCh 2, so input 6's OnOff becomes False.
                                If (i <> m_Index) Then

                                    If (m_SetData.Inputs.Item(i).An001.OnOff = True) Then
                                        If (m_SetData.EnabledOutputCh(m_SetData.Inputs.Item(i).An001.OutputCh, True) = True) And _
                                           (m_SetData.Inputs.Item(m_Index).An001.MonitorOut = m_SetData.Inputs.Item(i).An001.OutputCh) Then

                                            'ANを無効にする
                                            m_SetData.Inputs.Item(i).An001.OnOff = False

                                        End If
                                    End If
                                End If
                            Next i

                    End Select

                End If
            End If

            '表示更新
            UpdateDisplay()
        End If

    End Sub

    ''' -------------------------------------------------------------------------
    ''' <summary>
    '''     PhantomPowerの状態が変わった時に発生します。
    ''' </summary>
    ''' <param name="sender">イベントソース。</param>
    ''' <param name="e">イベント データを格納している EventArgs (値なし)。</param>
    ''' <remarks>
    ''' なし
    ''' </remarks>
    ''' -------------------------------------------------------------------------
    Private Sub CheckBoxPhantom_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxPhantom.CheckedChanged
        ' Only the stored flag is written; unlike the AN switch, no redraw or exclusive control
        ' follows. UpdatePhantomPower enables the checkbox only while AN is on.
        Dim chkbox As CheckBox


        'パラメータチェック
        If (m_SetData Is Nothing) Then
            Return
        End If

        'チェックボックス取得
        chkbox = CType(sender, CheckBox)

        'phantom判定
        If (m_SetData.Inputs.Item(m_Index).An001.PhantomPower <> chkbox.Checked) Then

            'Phantom Powerの状態を設定
            m_SetData.Inputs.Item(m_Index).An001.PhantomPower = chkbox.Checked

        End If

    End Sub

    ''' -------------------------------------------------------------------------
    ''' <summary>
    '''     ANC LEVELの選択項目が変わった時に発生します。
    ''' </summary>
    ''' <param name="sender">イベントソース。</param>
    ''' <param name="e">イベント データを格納している EventArgs (値なし)。</param>
    ''' <remarks>
    ''' なし
    ''' </remarks>
    ''' -------------------------------------------------------------------------
    Private Sub ComboBoxAncLevel_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxAncLevel.SelectedIndexChanged
        ' Pattern shared by every combo handler: return on Nothing data or no selection, then map
        ' the selected string to its position in the full item array. The position is written only
        ' if it differs from the stored value.
        Dim combo As ComboBox


        'パラメータチェック
        If (m_SetData Is Nothing) Then
            Return
        End If

        'コンボ取得
        combo = CType(sender, ComboBox)

        'インデックスが-1の場合は終了
        If (combo.SelectedIndex < 0) Then
            ' While a Set…ComboBox method clears and refills a list, the combo can report no
            ' selection. Without this return the lookup below would give -1, and -1 would be
            ' stored.
            Return
        End If

        '選択項目番号を取得
        Dim sns As Integer
        ' Array.IndexOf searches the whole array, so the result is the stored code even if the
        ' combo shows a reordered or filtered list. With this array, the -24 entry maps to
        ' position 2.
        sns = Array.IndexOf(m_SensitivityItems, combo.SelectedItem)

        'Sensitivity判定
        If (m_SetData.Inputs.Item(m_Index).An001.Sensitivity <> sns) Then

            'Sensitivityを設定
            m_SetData.Inputs.Item(m_Index).An001.Sensitivity = sns

        End If

    End Sub

    ''' -------------------------------------------------------------------------
    ''' <summary>
    '''     RANGE MAXの選択項目が変わった時に発生します。
    ''' </summary>
    ''' <param name="sender">イベントソース。</param>
    ''' <param name="e">イベント データを格納している EventArgs (値なし)。</param>
    ''' <remarks>
    ''' なし
    ''' </remarks>
    ''' -------------------------------------------------------------------------
    Private Sub ComboBoxRangeMax_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxRangeMax.SelectedIndexChanged
        Dim combo As ComboBox


        'パラメータチェック
        If (m_SetData Is Nothing) Then
            Return
        End If

        'コンボ取得
        combo = CType(sender, ComboBox)

        'インデックスが-1の場合は終了
        If (combo.SelectedIndex < 0) Then
            Return
        End If

        '選択項目番号を取得
        Dim sns As Integer
        ' RANGE MAX lists only positions at or above the stored Minimum, highest first. With
        ' Minimum 2 it shows positions 5, 4, 3, 2 (0, -3, -6, -9); choosing -6 is combo index 2
        ' but array position 3, and 3 is stored. A new maximum changes which minimums are allowed,
        ' so the MIN list is rebuilt afterwards.
        sns = Array.IndexOf(m_MaxmumItems, combo.SelectedItem)

        'Maxmum判定
        If (m_SetData.Inputs.Item(m_Index).An001.Maxmum <> sns) Then

            'Maxmumを設定
            m_SetData.Inputs.Item(m_Index).An001.Maxmum = sns

            'MINの選択項目を更新
            UpdateMinimum()
        End If

    End Sub

    ''' -------------------------------------------------------------------------
    ''' <summary>
    '''     RANGE MINの選択項目が変わった時に発生します。
    ''' </summary>
    ''' <param name="sender">イベントソース。</param>
    ''' <param name="e">イベント データを格納している EventArgs (値なし)。</param>
    ''' <remarks>
    ''' なし
    ''' </remarks>
    ''' -------------------------------------------------------------------------
    Private Sub ComboBoxRangeMin_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxRangeMin.SelectedIndexChanged
        Dim combo As ComboBox


        'パラメータチェック
        If (m_SetData Is Nothing) Then
            Return
        End If

        'コンボ取得
        combo = CType(sender, ComboBox)

        'インデックスが-1の場合は終了
        If (combo.SelectedIndex < 0) Then
            Return
        End If

        '選択項目番号を取得
        Dim sns As Integer
        ' Mirror of RANGE MAX: the stored Minimum bounds the MAX list from below, so after a
        ' change the MAX list is rebuilt to show only positions at or above it. Minimum positions
        ' 0 to 5 stand for -18 to -3 in steps of 3.
        sns = Array.IndexOf(m_MinimumItems, combo.SelectedItem)

        'Minimum判定
        If (m_SetData.Inputs.Item(m_Index).An001.Minimum <> sns) Then

            'Minimumを設定
            m_SetData.Inputs.Item(m_Index).An001.Minimum = sns

            'MaxMumの選択項目を更新
            UpdateMaximum()
        End If

    End Sub

    ''' -------------------------------------------------------------------------
    ''' <summary>
    '''    SAMPLE TIMEの選択項目が変わった時に発生します。
    ''' </summary>
    ''' <param name="sender">イベントソース。</param>
    ''' <param name="e">イベント データを格納している EventArgs (値なし)。</param>
    ''' <remarks>
    ''' なし
    ''' </remarks>
    ''' -------------------------------------------------------------------------
    Private Sub ComboBoxSampleTime_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxSampleTime.SelectedIndexChanged
        Dim combo As ComboBox


        'パラメータチェック
        If (m_SetData Is Nothing) Then
            Return
        End If

        'コンボ取得
        combo = CType(sender, ComboBox)

        'インデックスが-1の場合は終了
        If (combo.SelectedIndex < 0) Then
            Return
        End If

        '選択項目番号を取得
        Dim sns As Integer
        ' The SAMPLE TIME list shows the array in reverse, so combo index 0 is the 300 entry;
        ' IndexOf still returns its array position, 7.
        sns = Array.IndexOf(m_SampleTimeItems, combo.SelectedItem)

        'SampleTime判定
        If (m_SetData.Inputs.Item(m_Index).An001.SampleTime <> sns) Then

            'SampleTimeを設定
            m_SetData.Inputs.Item(m_Index).An001.SampleTime = sns

        End If

    End Sub

    ''' -------------------------------------------------------------------------
    ''' <summary>
    '''    RATIOの選択項目が変わった時に発生します。
    ''' </summary>
    ''' <param name="sender">イベントソース。</param>
    ''' <param name="e">イベント データを格納している EventArgs (値なし)。</param>
    ''' <remarks>
    ''' なし
    ''' </remarks>
    ''' -------------------------------------------------------------------------
    Private Sub ComboBoxRatio_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxRatio.SelectedIndexChanged
        Dim combo As ComboBox


        'パラメータチェック
        If (m_SetData Is Nothing) Then
            Return
        End If

        'コンボ取得
        combo = CType(sender, ComboBox)

        'インデックスが-1の場合は終了
        If (combo.SelectedIndex < 0) Then
            Return
        End If

        '選択項目番号を取得
        Dim sns As Integer
        ' The fourteen ratio strings are stored by position only, 0 to 13, in the order
        ' InitFormControls assigns them.
        sns = Array.IndexOf(m_GainRatioItems, combo.SelectedItem)

        'GainRatio判定
        If (m_SetData.Inputs.Item(m_Index).An001.GainRatio <> sns) Then

            'GainRatioを設定
            m_SetData.Inputs.Item(m_Index).An001.GainRatio = sns

        End If

    End Sub


    ''' -------------------------------------------------------------------------
    ''' <summary>
    '''    OUTPUT CHANNELの選択項目が変わった時に発生します。
    ''' </summary>
    ''' <param name="sender">イベントソース。</param>
    ''' <param name="e">イベント データを格納している EventArgs (値なし)。</param>
    ''' <remarks>
    ''' なし
    ''' </remarks>
    ''' -------------------------------------------------------------------------
    Private Sub ComboBoxOutputCh_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxOutputCh.SelectedIndexChanged
        Dim combo As ComboBox


        'パラメータチェック
        If (m_SetData Is Nothing) Then
            Return
        End If

        'コンボ取得
        combo = CType(sender, ComboBox)

        'インデックスが-1の場合は終了
        If (combo.SelectedIndex < 0) Then
            Return
        End If

        '選択項目番号を取得
        Dim sns As Integer
        ' Only enabled outputs are listed, so the combo index can differ from the position.
        ' IndexOf gives the position, 0 for Out1 up to 7 for Out8.
        sns = Array.IndexOf(m_OutputChItems, combo.SelectedItem)

        'outputCh判定
        If (m_SetData.Inputs.Item(m_Index).An001.OutputCh <> sns) Then

            '--------------------------------------------------------
            'OutputCh設定
            '--------------------------------------------------------
            m_SetData.Inputs.Item(m_Index).An001.OutputCh = sns

            '排他制御 Setting Changed
            Dim outidx As Integer
            ' Subtracting OUTPUT_CH_1 (0) leaves the value unchanged, giving the 0 to 7 position
            ' passed to ClassSetData. The input-versus-output call runs before the
            ' output-versus-monitor call. Both run before the redraw, so the form shows whatever
            ' they changed.
            outidx = m_SetData.Inputs.Item(m_Index).An001.OutputCh - ChConst.OUTPUT_CH_1

            '入力チャンネル-出力チャンネルの排他制御
            m_SetData.ExclusiveControlOutInputOutputCh(m_Index, outidx)

            '出力-モニター出力の排他制御
            m_SetData.ExclusiveControlOutInputMonitorOut(outidx)


            '表示更新
            UpdateDisplay()

        End If

    End Sub
    ''' -------------------------------------------------------------------------
    ''' <summary>
    '''    Monitor Outの選択項目が変わった時に発生します。
    ''' </summary>
    ''' <param name="sender">イベントソース。</param>
    ''' <param name="e">イベント データを格納している EventArgs (値なし)。</param>
    ''' <remarks>
    ''' なし
    ''' </remarks>
    ''' -------------------------------------------------------------------------
    Private Sub ComboBoxMonitorOut_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxMonitorOut.SelectedIndexChanged
        Dim combo As ComboBox


        'パラメータチェック
        If (m_SetData Is Nothing) Then
            Return
        End If

        'コンボ取得
        combo = CType(sender, ComboBox)

        'インデックスが-1の場合は終了
        If (combo.SelectedIndex < 0) Then
            Return
        End If

        '選択項目番号を取得
        Dim sns As Integer
        ' Off is always the first listed item but sits at array position 8, so choosing it stores
        ' 8 (OUTPUT_CH_MAX).
        sns = Array.IndexOf(m_MonitorOutItems, combo.SelectedItem)

        'monitor output判定
        If (m_SetData.Inputs.Item(m_Index).An001.MonitorOut <> sns) Then

            'monitor outputを設定
            m_SetData.Inputs.Item(m_Index).An001.MonitorOut = sns

            '同じモニター出力を選択している入力チャンネルを更新
            Dim i As Integer
            ' Every other input whose monitor is not Off is given this input's new monitor value,
            ' whether its AN is on or not, so all monitoring inputs share one position. Example:
            ' inputs 1 and 4 on Out2, input 6 Off; input 1 picks Out5, so input 4 becomes Out5 and
            ' input 6 stays Off. Choosing Off sends every other monitoring input to Off as well.
            For i = 0 To ChConst.MAX_INPUT - 1
                If (i <> m_Index) And (m_SetData.Inputs.Item(i).An001.MonitorOut <> ChConst.OUTPUT_CH_MAX) Then
                    m_SetData.Inputs.Item(i).An001.MonitorOut = m_SetData.Inputs.Item(m_Index).An001.MonitorOut
                End If
            Next

            '排他制御　Setting Changed
            Select Case m_SetData.Inputs.Item(m_Index).An001.MonitorOut
                'OFFに設定した場合
                Case ChConst.OUTPUT_CH_MAX

                    'モニター出力に設定した場合
                Case ChConst.OUTPUT_CH_1 To ChConst.OUTPUT_CH_MAX - 1

                    ' For a real output (0 to 7), the position goes to
                    ' ExclusiveControlOutInputOutputCh with -1 in place of an input index.
                    ' Choosing Off calls nothing here.
                    Dim outidx As Integer
                    outidx = m_SetData.Inputs.Item(m_Index).An001.MonitorOut - ChConst.OUTPUT_CH_1
                    m_SetData.ExclusiveControlOutInputOutputCh(-1, outidx)

            End Select

            '表示更新
            UpdateDisplay()

        End If

    End Sub

#End Region

#Region "表示初期化処理(InitFormControls)"

    ''' -------------------------------------------------------------------------
    ''' <summary>
    '''    フォーム初期化処理を行います。
    ''' </summary>
    ''' <remarks>
    ''' なし
    ''' </remarks>
    ''' -------------------------------------------------------------------------
    Private Sub InitFormControls()
        Dim resources As System.Resources.ResourceManager
        Dim i As Integer

        '-----------------------------------------
        'リソースマネージャ取得
        '----------------------------------------
        resources = ModuleMain.GetMessageResource()


        ' SCREEN_WIDTH and SCREEN_HEIGHT cap the designer size. A form that was too large is also
        ' moved to the left or top edge.
        If (Me.Width > SCREEN_WIDTH) Then
            Me.Width = SCREEN_WIDTH
            Me.Left = 0
        End If
        If (Me.Height > SCREEN_HEIGHT) Then
            Me.Height = SCREEN_HEIGHT
            Me.Top = 0
        End If

        Me.Text = resources.GetString("TitleAn")


        '------------------------
        'メニューID_AN
        '-----------------------
        LabelAnOn.Text = resources.GetString("AnOn")
        LabelPhantom.Text = resources.GetString("Phantom")
        LabelAncLevel.Text = resources.GetString("AncLevel")
        LabelRange.Text = resources.GetString("Range")
        LabelRangeMax.Text = resources.GetString("Max")
        LabelRangeMin.Text = resources.GetString("Min")
        LabelSampleTime.Text = resources.GetString("SampleTime")
        ' The Ratio label spans two lines: the Ratio text with a colon, then the RatioDetail text
        ' below it.
        LabelRatio.Text = resources.GetString("Ratio") + ":" + vbNewLine + resources.GetString("RatioDetail")
        LabelOutputCh.Text = resources.GetString("OutputChannel")
        LabelMonitorOut.Text = resources.GetString("MonitorOut")

        'ボタン
        ButtonClose.Text = resources.GetString("ButtonClose")

        'AN ANC LEVEL文字列配列
        ReDim m_SensitivityItems(8)
        ' Position 0 is a fixed -10 entry. Positions 1 to 8 run from -18 down to -60 in steps of
        ' 6; for example, position 3 gives ((3 - 1) * -6) - 18 = -30. Each string ends with the
        ' localized Db text.
        m_SensitivityItems(0) = "-10" + resources.GetString("Db")
        For i = 1 To 8
            m_SensitivityItems(i) = (((i - 1) * -6) - 18).ToString + resources.GetString("Db")
        Next

        'AN RANGE MAX文字列配列
        ReDim m_MaxmumItems(5)
        For i = 0 To 5
            ' Positions 0 to 5 give -15 to 0 in steps of 3; for example, position 4 is (4 * 3) -
            ' 15 = -3.
            m_MaxmumItems(i) = ((i * 3) - 15).ToString + resources.GetString("Db")
        Next

        'AN RANGE MIN文字列配列
        ReDim m_MinimumItems(5)
        For i = 0 To 5
            ' Positions 0 to 5 give -18 to -3, each three below the MAX entry at the same
            ' position. SetMaxmumComboBox and SetMinimumComboBox offer only pairs where the MAX
            ' position is at or above the MIN position.
            m_MinimumItems(i) = ((i * 3) - 18).ToString + resources.GetString("Db")
        Next

        'AN SAMPLE TIME文字列配列
        ReDim m_SampleTimeItems(7)
        ' Eight fixed durations, shortest at position 0; SetSampleTimeComboBox lists them longest
        ' first.
        m_SampleTimeItems(0) = "10" + resources.GetString("Sec")

        m_SampleTimeItems(1) = "15" + resources.GetString("Sec")

        m_SampleTimeItems(2) = "20" + resources.GetString("Sec")

        m_SampleTimeItems(3) = "30" + resources.GetString("Sec")

        m_SampleTimeItems(4) = "60" + resources.GetString("Sec")

        m_SampleTimeItems(5) = "120" + resources.GetString("Sec")

        m_SampleTimeItems(6) = "180" + resources.GetString("Sec")

        m_SampleTimeItems(7) = "300" + resources.GetString("Sec")

        'AN RATIO文字列配列
        ReDim m_GainRatioItems(13)

        ' The position in this array is the value stored in GainRatio, so reordering these lines
        ' changes the string every stored code displays as.
        m_GainRatioItems(0) = "3:-6"
        m_GainRatioItems(1) = "3:-5"
        m_GainRatioItems(2) = "3:-4"
        m_GainRatioItems(3) = "3:-3"
        m_GainRatioItems(4) = "4:-3"
        m_GainRatioItems(5) = "5:-3"
        m_GainRatioItems(6) = "6:-3"
        m_GainRatioItems(7) = "3:6"
        m_GainRatioItems(8) = "3:5"
        m_GainRatioItems(9) = "3:4"
        m_GainRatioItems(10) = "3:3"
        m_GainRatioItems(11) = "4:3"
        m_GainRatioItems(12) = "5:3"
        m_GainRatioItems(13) = "6:3"

        'OUTPUT出力チャンネル
        ReDim m_OutputChItems(7)
        For i = 0 To 7
            ' Resource keys Out1 to Out8 name positions 0 to 7.
            m_OutputChItems(i) = resources.GetString("Out" + (i + 1).ToString)
        Next

        'MONITOR OUT出力チャンネル
        ReDim m_MonitorOutItems(8)
        For i = 0 To 7
            m_MonitorOutItems(i) = resources.GetString("Out" + (i + 1).ToString)
        Next
        ' Off takes position 8, matching OUTPUT_CH_MAX in MonitorOut.
        m_MonitorOutItems(8) = resources.GetString("Off")

    End Sub

#End Region

#Region " 表示更新処理(UpdateDisplay) "

    ''' -------------------------------------------------------------------------
    ''' <summary>
    '''    表示を更新します。
    ''' </summary>
    ''' <remarks>
    ''' なし
    ''' </remarks>
    ''' -------------------------------------------------------------------------
    Private Sub UpdateDisplay()

        ' Each Update method rebuilds one list, selects the stored value and enables the control
        ' only while AN is on. The selections made here raise the control handlers, which find the
        ' stored values unchanged and write nothing.
        UpdateAnOn()            'AN ON
        UpdatePhantomPower()    'Phantom Power
        UpdateSensitivity()     'AN ANC LEVEL
        UpdateMaximum()         'AN RANGE MAX
        UpdateMinimum()         'AN RANGE MIN
        UpdateSampleTime()      'AN SAMPLE TIME
        UpdateGainRatio()       'AN RATIO
        UpdateOutputCh()        'AN OUTPUT出力チャンネル
        UpdateMonitorOut()      'AN MONITOR OUT出力チャンネル

    End Sub

    ''' -------------------------------------------------------------------------
    ''' <summary>
    '''    表示を更新します。
    ''' </summary>
    ''' <remarks>
    ''' なし
    ''' </remarks>
    ''' -------------------------------------------------------------------------
    Private Sub UpdateAnOn()

        ' Any error jumps to err_JUMP, which shows the input index and the stored value in a
        ' message box instead of letting the error propagate.
        On Error GoTo err_JUMP

        'ANのOnOff
        CheckBoxAnOn.Checked = m_SetData.Inputs.Item(m_Index).An001.OnOff

        Exit Sub

err_JUMP:
        Call MsgBox("ERROR:UpdateAnOn input index=" & m_Index.ToString & ", an on=" & m_SetData.Inputs.Item(m_Index).An001.OnOff.ToString)

    End Sub

    ''' -------------------------------------------------------------------------
    ''' <summary>
    '''    表示を更新します。
    ''' </summary>
    ''' <remarks>
    ''' なし
    ''' </remarks>
    ''' -------------------------------------------------------------------------
    Private Sub UpdatePhantomPower()

        On Error GoTo err_JUMP

        With Me.m_SetData.Inputs.Item(m_Index)
            'Phantom PowerのOnOff
            CheckBoxPhantom.Checked = .An001.PhantomPower
            ' Phantom Power can be changed only while AN is on.
            CheckBoxPhantom.Enabled = .An001.OnOff
        End With

        Exit Sub

err_JUMP:
        Call MsgBox("ERROR:UpdatePhantomPower input index=" & m_Index.ToString & ", phantom power=" & m_SetData.Inputs.Item(m_Index).An001.PhantomPower.ToString)

    End Sub

    ''' -------------------------------------------------------------------------
    ''' <summary>
    '''    表示を更新します。
    ''' </summary>
    ''' <remarks>
    ''' なし
    ''' </remarks>
    ''' -------------------------------------------------------------------------
    Private Sub UpdateSensitivity()

        ' A stored Sensitivity outside 0 to 8 makes the array lookup fail and lands at err_JUMP,
        ' which shows that value.
        On Error GoTo err_JUMP

        'ANC LEVEL
        SetSensitivityComboBox(ComboBoxAncLevel)
        ' The list is cleared and refilled first, so the selection is made among fresh items.
        ComboBoxAncLevel.SelectedItem = m_SensitivityItems(m_SetData.Inputs.Item(m_Index).An001.Sensitivity)
        ComboBoxAncLevel.Enabled = m_SetData.Inputs.Item(m_Index).An001.OnOff

        Exit Sub

err_JUMP:
        Call MsgBox("ERROR:UpdateSensitivity input index=" & m_Index.ToString & ", anc level=" & m_SetData.Inputs.Item(m_Index).An001.Sensitivity.ToString)

    End Sub

    ''' -------------------------------------------------------------------------
    ''' <summary>
    '''    表示を更新します。
    ''' </summary>
    ''' <remarks>
    ''' なし
    ''' </remarks>
    ''' -------------------------------------------------------------------------
    Private Sub UpdateMaximum()

        On Error GoTo err_JUMP

        'MAX
        SetMaxmumComboBox(ComboBoxRangeMax)
        ' The string comes from the full array, but the list holds only positions at or above the
        ' stored Minimum. A stored Maxmum below Minimum therefore has no matching item.
        ComboBoxRangeMax.SelectedItem = m_MaxmumItems(m_SetData.Inputs.Item(m_Index).An001.Maxmum)
        ComboBoxRangeMax.Enabled = m_SetData.Inputs.Item(m_Index).An001.OnOff

        Exit Sub

err_JUMP:
        Call MsgBox("ERROR:UpdateMaximum input index=" & m_Index.ToString & ", max=" & m_SetData.Inputs.Item(m_Index).An001.Maxmum.ToString)

    End Sub

    ''' -------------------------------------------------------------------------
    ''' <summary>
    '''    表示を更新します。
    ''' </summary>
    ''' <remarks>
    ''' なし
    ''' </remarks>
    ''' -------------------------------------------------------------------------
    Private Sub UpdateMinimum()

        On Error GoTo err_JUMP

        'MIN
        SetMinimumComboBox(ComboBoxRangeMin)
        ComboBoxRangeMin.SelectedItem = m_MinimumItems(m_SetData.Inputs.Item(m_Index).An001.Minimum)
        ComboBoxRangeMin.Enabled = m_SetData.Inputs.Item(m_Index).An001.OnOff

        Exit Sub

err_JUMP:
        Call MsgBox("ERROR:UpdateMinimum input index=" & m_Index.ToString & ", min=" & m_SetData.Inputs.Item(m_Index).An001.Minimum.ToString)

    End Sub

    ''' -------------------------------------------------------------------------
    ''' <summary>
    '''    表示を更新します。
    ''' </summary>
    ''' <remarks>
    ''' なし
    ''' </remarks>
    ''' -------------------------------------------------------------------------
    Private Sub UpdateSampleTime()

        On Error GoTo err_JUMP

        'SAMPLE TIME
        SetSampleTimeComboBox(ComboBoxSampleTime)
        ComboBoxSampleTime.SelectedItem = m_SampleTimeItems(m_SetData.Inputs.Item(m_Index).An001.SampleTime)
        ComboBoxSampleTime.Enabled = m_SetData.Inputs.Item(m_Index).An001.OnOff

        Exit Sub

err_JUMP:
        Call MsgBox("ERROR:UpdateSampleTime input index=" & m_Index.ToString & ", sample time=" & m_SetData.Inputs.Item(m_Index).An001.SampleTime.ToString)

    End Sub

    ''' -------------------------------------------------------------------------
    ''' <summary>
    '''    表示を更新します。
    ''' </summary>
    ''' <remarks>
    ''' なし
    ''' </remarks>
    ''' -------------------------------------------------------------------------
    Private Sub UpdateGainRatio()

        On Error GoTo err_JUMP

        'RATIO
        SetGainRatioComboBox(ComboBoxRatio)
        ComboBoxRatio.SelectedItem = m_GainRatioItems(m_SetData.Inputs.Item(m_Index).An001.GainRatio)
        ComboBoxRatio.Enabled = m_SetData.Inputs.Item(m_Index).An001.OnOff

        Exit Sub

err_JUMP:
        Call MsgBox("ERROR:UpdateGainRatio input index=" & m_Index.ToString & ", gain ratio=" & m_SetData.Inputs.Item(m_Index).An001.GainRatio.ToString)

    End Sub

    ''' -------------------------------------------------------------------------
    ''' <summary>
    '''    表示を更新します。
    ''' </summary>
    ''' <remarks>
    ''' なし
    ''' </remarks>
    ''' -------------------------------------------------------------------------
    Private Sub UpdateOutputCh()

        On Error GoTo err_JUMP

        'OUTPUT CHANEL
        SetOutputChComboBox(ComboBoxOutputCh)
        ' The string comes from the full array, but SetOutputChComboBox lists only enabled
        ' positions, so a stored position that EnabledOutputCh rejects has no matching item.
        ComboBoxOutputCh.SelectedItem = m_OutputChItems(m_SetData.Inputs.Item(m_Index).An001.OutputCh)
        ComboBoxOutputCh.Enabled = m_SetData.Inputs.Item(m_Index).An001.OnOff

        Exit Sub

err_JUMP:
        Call MsgBox("ERROR:UpdateOutputCh input index=" & m_Index.ToString & ", output ch=" & m_SetData.Inputs.Item(m_Index).An001.OutputCh.ToString)

    End Sub

    ''' -------------------------------------------------------------------------
    ''' <summary>
    '''    表示を更新します。
    ''' </summary>
    ''' <remarks>
    ''' なし
    ''' </remarks>
    ''' -------------------------------------------------------------------------
    Private Sub UpdateMonitorOut()

        On Error GoTo err_JUMP

        'MONITOR OUT
        SetMonitorOutComboBox(ComboBoxMonitorOut)
        ' The list holds Off plus enabled positions only; the stored value is looked up in the
        ' full nine-entry array.
        ComboBoxMonitorOut.SelectedItem = m_MonitorOutItems(m_SetData.Inputs.Item(m_Index).An001.MonitorOut)
        ComboBoxMonitorOut.Enabled = m_SetData.Inputs.Item(m_Index).An001.OnOff

        Exit Sub

err_JUMP:
        Call MsgBox("ERROR:UpdateMonitorOut input index=" & m_Index.ToString & ", monitor out=" & m_SetData.Inputs.Item(m_Index).An001.MonitorOut.ToString)

    End Sub

    ''' -------------------------------------------------------------------------
    ''' <summary>
    '''    リストボックスに選択項目を設定します。
    ''' </summary>
    ''' <param name="cmb"></param>
    ''' <remarks>
    ''' なし
    ''' </remarks>
    ''' -------------------------------------------------------------------------
    Private Sub SetSensitivityComboBox(ByRef cmb As ComboBox)

        With cmb
            .BeginUpdate()

            .Items.Clear()

            ' AddRange keeps the array order, so combo index equals array position in this list.
            .Items.AddRange(m_SensitivityItems)

            .EndUpdate()
        End With

    End Sub

    ''' -------------------------------------------------------------------------
    ''' <summary>
    '''    リストボックスに選択項目を設定します。
    ''' </summary>
    ''' <remarks>
    ''' なし
    ''' </remarks>
    ''' -------------------------------------------------------------------------
    Private Sub SetMaxmumComboBox(ByRef cmb As ComboBox)
        Dim i As Integer

        With cmb
            .BeginUpdate()

            If (.Items.Count > 0) Then
                .Items.Clear()
            End If

            ' Walks from the highest position down and keeps only positions at or above the stored
            ' Minimum; with Minimum 0, all six appear.
            For i = 5 To 0 Step -1
                If (i >= m_SetData.Inputs.Item(m_Index).An001.Minimum) Then
                    .Items.Add(m_MaxmumItems(i))
                End If
            Next i

            .EndUpdate()
        End With

    End Sub

    ''' -------------------------------------------------------------------------
    ''' <summary>
    '''    リストボックスに選択項目を設定します。
    ''' </summary>
    ''' <remarks>
    ''' なし
    ''' </remarks>
    ''' -------------------------------------------------------------------------
    Private Sub SetMinimumComboBox(ByRef cmb As ComboBox)
        Dim i As Integer

        With cmb
            .BeginUpdate()

            If (.Items.Count > 0) Then
                .Items.Clear()
            End If

            For i = 5 To 0 Step -1
                ' Keeps positions at or below the stored Maxmum, highest first. With Maxmum 5 all
                ' six appear; with Maxmum 0 only the -18 entry remains.
                If (i <= m_SetData.Inputs.Item(m_Index).An001.Maxmum) Then
                    .Items.Add(m_MinimumItems(i))
                End If
            Next i

            .EndUpdate()
        End With

    End Sub

    ''' -------------------------------------------------------------------------
    ''' <summary>
    '''    リストボックスに選択項目を設定します。
    ''' </summary>
    ''' <remarks>
    ''' なし
    ''' </remarks>
    ''' -------------------------------------------------------------------------
    Private Sub SetSampleTimeComboBox(ByRef cmb As ComboBox)
        Dim i As Integer

        With cmb
            .BeginUpdate()

            .Items.Clear()

            ' Adds positions 7 down to 0, so the longest time is listed first and combo index 0
            ' maps to array position 7.
            For i = 7 To 0 Step -1
                .Items.Add(m_SampleTimeItems(i))
            Next i

            .EndUpdate()
        End With

    End Sub

    ''' -------------------------------------------------------------------------
    ''' <summary>
    '''    リストボックスに選択項目を設定します。
    ''' </summary>
    ''' <remarks>
    ''' なし
    ''' </remarks>
    ''' -------------------------------------------------------------------------
    Private Sub SetGainRatioComboBox(ByRef cmb As ComboBox)

        With cmb
            .BeginUpdate()

            .Items.Clear()

            .Items.AddRange(m_GainRatioItems)

            .EndUpdate()
        End With

    End Sub

    ''' -------------------------------------------------------------------------
    ''' <summary>
    '''    リストボックスに選択項目を設定します。
    ''' </summary>
    ''' <remarks>
    ''' なし
    ''' </remarks>
    ''' -------------------------------------------------------------------------
    Private Sub SetOutputChComboBox(ByRef cmb As ComboBox)
        Dim i As Integer

        With cmb
            .BeginUpdate()

            If (.Items.Count > 0) Then
                .Items.Clear()
            End If

            For i = 0 To ChConst.MAX_OUTPUT - 1
                ' Positions that EnabledOutputCh rejects are left out, so later items shift up.
                ' With Out2 rejected, combo index 1 holds Out3.
                If (m_SetData.EnabledOutputCh(i, True) = True) Then
                    .Items.Add(m_OutputChItems(i))
                End If
            Next

            .EndUpdate()

        End With

    End Sub

    ''' -------------------------------------------------------------------------
    ''' <summary>
    '''    リストボックスに選択項目を設定します。
    ''' </summary>
    ''' <remarks>
    ''' なし
    ''' </remarks>
    ''' -------------------------------------------------------------------------
    Private Sub SetMonitorOutComboBox(ByRef cmb As ComboBox)
        Dim i As Integer

        With cmb
            .BeginUpdate()

            If (.Items.Count > 0) Then
                .Items.Clear()
            End If


            ' Off is added before the loop, so it is offered even when EnabledOutputCh rejects
            ' every position.
            .Items.Add(m_MonitorOutItems(8))
            For i = 0 To ChConst.MAX_OUTPUT - 1
                If (m_SetData.EnabledOutputCh(i, True) = True) Then
                    .Items.Add(m_MonitorOutItems(i))
                End If
            Next

            .EndUpdate()

        End With

    End Sub

#End Region

#Region " 排他制御(ExclusiveControl) "

    ''' -------------------------------------------------------------------------
    ''' <summary>
    '''    入力チャンネルを使用している出力チャンネルを排他制御します。
    ''' </summary>
    ''' <remarks>
    ''' なし
    ''' </remarks>
    ''' -------------------------------------------------------------------------
    Private Sub ExclusiveControl()

        ' Called on close. Work follows only for an input whose AN is on and whose monitor is a
        ' position from 0 to 7; Off (8) or AN off does nothing.
        With Me.m_SetData.Inputs.Item(m_Index).An001
            If (.OnOff = True) Then
                Dim outidx As Integer

                '入力チャンネルを使用している出力チャンネルを排他制御する
                Select Case .MonitorOut
                    Case ChConst.OUTPUT_CH_1 To ChConst.OUTPUT_CH_MAX - 1
                        outidx = .MonitorOut - ChConst.OUTPUT_CH_1
                        Me.ExclusiveControlOutput(outidx)
                End Select
            End If
        End With

    End Sub

    ''' -------------------------------------------------------------------------
    ''' <summary>
    '''    指定の出力チャンネルを排他制御します。
    ''' </summary>
    ''' <param name="outidx">制御する出力チャンネル</param>
    ''' <remarks>
    ''' なし
    ''' </remarks>
    ''' -------------------------------------------------------------------------
    Private Sub ExclusiveControlOutput(ByVal outidx As Integer)

        ' Positions outside 0 to 7 return without touching the data.
        If (outidx < 0) Or (outidx > ChConst.MAX_OUTPUT - 1) Then
            Return
        End If

        'イベントの出力チャンネルを使用している入力チャンネルをOFFにする
        'Paging用の出力チャンネルを使用している入力チャンネルをOFFにする
        'PagingZone出力チャンネルを使用している出力チャンネルをOFFにする
        'Cin選択で出力チャンネルを設定した場合は変更前を「Off」にする
        'Cout選択で出力チャンネルを設定した場合は変更前を「Off」にする
        'Remote Volume選択で出力チャンネルを設定した場合は変更前を「Off」にする
        'Zmin選択で出力チャンネルを設定した場合は変更前を「Off」にする
        Call m_SetData.ExclusiveControlOutEventOutput(-1, outidx)
        ' Every call gets the same position: the paging-out call takes only the position, and the
        ' others take -1 before it. They run in this fixed order, each on the shared ClassSetData.
        Call m_SetData.ExclusiveControlOutPagingOut(outidx)
        Call m_SetData.ExclusiveControlOutOutputPagingZone(-1, outidx)
        Call m_SetData.ExclusiveControlOutCinChSelection(-1, outidx)
        Call m_SetData.ExclusiveControlOutCoutChSelection(-1, outidx)
        Call m_SetData.ExclusiveControlOutRemoteVolume(-1, outidx)
        Call m_SetData.ExclusiveControlOutZminChSelection(-1, outidx)

    End Sub

#End Region

#Region " 使用済み出力チャンネルのチェック処理(CheckUsedOutputOutputCh) "

    ''' -------------------------------------------------------------------------
    ''' <summary>
    '''    他の入力チャンネルが使用している出力チャンネルがある場合は、
    '''    Trueを返します。
    ''' </summary>
    ''' <param name="inidx">入力チャンネル</param>
    ''' <param name="outidx">出力チャンネル</param>
    ''' <remarks>
    ''' なし
    ''' </remarks>
    ''' -------------------------------------------------------------------------
    Private Function CheckUsedOutputOutputCh(ByVal inidx As Integer, ByVal outidx As Integer) As Boolean

        Dim idat As ClassInputsData
        Dim ch As Integer
        Dim res As Boolean


        ' Scans all eight inputs except inidx. res starts False and becomes True at the first
        ' switched-on input whose OutputCh equals outidx. Example: with inidx 2 and outidx 3,
        ' input 5 being on with OutputCh 3 gives True; if input 5 were off, it would be skipped.
        idat = Me.m_SetData.Inputs
        For ch = 0 To ChConst.MAX_INPUT - 1

            '自分ではない
            If (ch <> inidx) Then

                'オンの場合
                If (idat.Item(ch).An001.OnOff = True) Then

                    '出力チャンネルが設定されている場合
                    If (idat.Item(ch).An001.OutputCh - ChConst.OUTPUT_CH_1 = outidx) Then
                        res = True
                        Exit For
                    End If

                End If

            End If

        Next ch

        'インスタンスの後始末
        idat = Nothing

        Return (res)

    End Function

#End Region

End Class
