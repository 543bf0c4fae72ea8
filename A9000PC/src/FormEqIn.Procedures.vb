' Edits the equalizer of one input channel as twelve work rows, each a Through, PEQ, HPF or LPF
' row with frequency, gain, Q and an enable flag. On load, the stored ten PEQ bands and the
' HPF/LPF values of input m_Index are unpacked into m_EqWork, the row controls and the graph are
' refreshed from it, and a copy is kept in m_PreEqWork as the baseline for unsaved changes. The
' combo box and check box handlers write the user's choices back into m_EqWork as positions in the
' shared item arrays and redraw the graph; type changes are capped per type. Save packs the rows
' back into the setup, Adjust turns them into ADJUST commands sent through the owning FormConfig,
' and closing with changes asks whether to save first.
Imports System.ComponentModel

Partial Public Class FormEqIn
    Inherits Form

#Region "EVENT"

    '*******************************************************************************
    '       EVENT
    '*******************************************************************************

    '-------------------------------------------------------------------------------
    'Loadイベントのハンドラ
    '-------------------------------------------------------------------------------
    Private Sub FormEqIn_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        ' Without setup data the form stays empty. Every change handler makes the same check, so
        ' events raised while controls are set up before data arrives change nothing.
        If Me.m_SetData Is Nothing Then
            Exit Sub
        End If

        ' GetEqData must run before UpdateDisplay, because every control and the graph are filled
        ' from m_EqWork.
        Me.GetEqData()
        Me.UpdateDisplay()

        ' The baseline is taken after the display is filled, so any value the change handlers
        ' write while the controls are being filled counts as unchanged, and a close with no user
        ' edits raises no warning.
        Me.m_PreEqWork.Copy(Me.m_EqWork)
    End Sub

    '-------------------------------------------------------------------------------
    'Closedイベントのハンドラ
    '-------------------------------------------------------------------------------
    Private Sub FormEqIn_Closed(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Closed

    End Sub

    '-------------------------------------------------------------------------------
    'Closingイベントのハンドラ
    '-------------------------------------------------------------------------------
    Private Sub FormEqIn_Closing(ByVal sender As Object, ByVal e As CancelEventArgs) Handles Me.Closing
        Dim dlg As DialogResult

        ' The user is asked only when the work rows differ from the last baseline. OK saves and
        ' lets the close proceed, No cancels the close and keeps the edits on screen, and any
        ' other answer closes and drops the edits.
        If Me.m_EqWork.Equal(Me.m_PreEqWork) Then

            'Do nothing

        Else

            dlg = ShowWarning(FormWarning.enumWarning.EQClose, Me)

            If dlg = DialogResult.OK Then
                Me.SetEqData()
            ElseIf dlg = DialogResult.No Then
                ' Cancelling here also stops a close started by ButtonClose, so the form and its
                ' work data stay as they are.
                e.Cancel = True
            Else
                'Do nothing
            End If

        End If

    End Sub

    '-------------------------------------------------------------------------------
    'Click イベントのハンドラ
    '-------------------------------------------------------------------------------
    Private Sub ButtonFlatSet_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonFlatSet.Click
        ' Flat disables every row instead of deleting it, so types and values stay shown. Only the
        ' work data changes: nothing is saved or sent, and a later close will warn about the
        ' change.
        Me.m_EqWork.SetAllEnable(False)
        Me.UpdateData()
        Me.UpdateGraph()
    End Sub

    '-------------------------------------------------------------------------------
    'Click イベントのハンドラ
    '-------------------------------------------------------------------------------
    Private Sub ButtonAdjust_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonAdjust.Click
        Dim idxP_EQ As Integer = 0            'PEQ数
        Dim frmConfig As FormConfig
        Dim idxHPF As Integer = 0             'HPF数
        Dim idxLPF As Integer = 0             'LPF数
        Dim dataDefault As New ClassEqParamData

        ' The form's owner's owner must be a FormConfig; DirectCast throws if it is anything else,
        ' and a missing owner fails before any command is built.
        frmConfig = DirectCast(Me.Owner.Owner, FormConfig)

        ' The queue is emptied so each press sends one complete, fresh set of commands.
        Me.m_AdjustData.Clear()

        '---PEQ/Filter設定
        With Me.m_EqWork
            ' PEQ rows are packed into consecutive device slots in row order, skipping disabled
            ' rows and flat rows (gain index 12). For example, enabled PEQ rows 2 and 5 go to
            ' slots 0 and 1, and the slot count in idxP_EQ ends at 2.
            For i As Integer = 0 To 11
                Select Case .Item(i).Type
                    Case 1      'PEQ
                        If .Item(i).Enable = True And .Item(i).Gain <> 12 Then
                            Me.AdjustEqSetting(Me.m_Index, idxP_EQ, .Item(i).Gain, .Item(i).Q, .Item(i).Freq)
                            idxP_EQ = idxP_EQ + 1
                        End If
                    Case 2      'HPF
                        If .Item(i).Enable = True Then
                            ' An HPF row's frequency index 0-13 becomes the device value 1-14 by
                            ' adding one, the same mapping SetEqData stores; for example, index 2
                            ' is sent as 3.
                            Me.AdjustFilterSettingHpf(Me.m_Index, (.Item(i).Freq + 1))
                            idxHPF = idxHPF + 1
                        Else
                            'do nothing
                        End If
                    Case 3      'LPF
                        If .Item(i).Enable = True Then
                            ' An LPF row's frequency index 23-30 becomes the device value 0-7 by
                            ' subtracting 23; for example, index 28 is sent as 5.
                            Me.AdjustFilterSettingLpf(Me.m_Index, (.Item(i).Freq - 23))
                            idxLPF = idxLPF + 1
                        Else
                            'do nothing
                        End If
                    Case Else           'other
                        'do nothing
                End Select
            Next i

        End With

        '----------------------------------------------
        '機能OFF時にPEQデータを0クリアしたとき更新出来ない為、
        '機能OFF時と同様の値を設定するようにデフォルト値を設定
        '機能OFF時にデータは0クリアされます。
        '----------------------------------------------
        If idxP_EQ = 0 Then

            ' When no PEQ was sent, all ten slots 0-9 get the values of a freshly cleared
            ' parameter object through the OFF command rather than the normal EQ command.
            With dataDefault
                For i As Integer = idxP_EQ To 9
                    .Index = i
                    .Clear()
                    Me.AdjustEqOffSetting(Me.m_Index, i, .Gain, .Q, .Freq)
                Next i
            End With

        Else


            '機能ON時にPEQデータ再セット
            With dataDefault
                ' Otherwise the slots after the last one used, for example 2 to 9 when two PEQ
                ' rows were sent, get the cleared default values through the normal EQ command, so
                ' every slot 0-9 receives a value on each press.
                For i As Integer = idxP_EQ To 9
                    .Index = i
                    .Clear()
                    Me.AdjustEqSetting(Me.m_Index, i, .Gain, .Q, .Freq)
                Next i
            End With

        End If

        ' With no enabled HPF row, 0, the off value, is sent, so the device still gets an HPF
        ' command.
        If idxHPF = 0 Then
            Me.AdjustFilterSettingHpf(Me.m_Index, 0)
        End If

        ' With no enabled LPF row, 8, the off value, is sent for the same reason.
        If idxLPF = 0 Then
            Me.AdjustFilterSettingLpf(Me.m_Index, 8)
        End If

        ' The queued commands go out through FormConfig. The setup data and the baseline are not
        ' touched, so closing afterwards still warns about unsaved changes.
        frmConfig.Send(Me.m_AdjustData, Me)

    End Sub

    '-------------------------------------------------------------------------------
    'Click イベントのハンドラ
    '-------------------------------------------------------------------------------
    Private Sub ButtonSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonSave.Click
        ' Saving writes the rows into the setup and then resets the baseline, so a later close
        ' without further edits gives no warning.
        Me.SetEqData()
        Me.m_PreEqWork.Copy(Me.m_EqWork)
    End Sub

    '-------------------------------------------------------------------------------
    'Click イベントのハンドラ
    '-------------------------------------------------------------------------------
    Private Sub ButtonClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonClose.Click
        ' Close raises Closing, whose handler may still cancel it or save first.
        Me.Close()
    End Sub

    '-------------------------------------------------------------------------------
    'Paint イベントのハンドラ(BOX Item)
    '-------------------------------------------------------------------------------
    Private Sub PanelItem_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles PanelItem1.Paint, PanelItem2.Paint
        ' Draws six gray horizontal lines at y = 0, CELL_HEIGHT_SIZE, ... 5 × CELL_HEIGHT_SIZE
        ' across the panel's width as row separators. The pen is created on each paint and
        ' disposed at the end.
        Dim g As Graphics = e.Graphics
        Dim pen As New Pen(Color.Gray)
        Dim pnl As Panel = sender

        For i As Integer = 0 To 5
            g.DrawLine(pen, 0, (i * CELL_HEIGHT_SIZE), pnl.Width, (i * CELL_HEIGHT_SIZE))
        Next i

        pen.Dispose()
    End Sub

    '-------------------------------------------------------------------------------
    'Paint イベントのハンドラ(BOX DATA)
    '-------------------------------------------------------------------------------
    Private Sub PanelData_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) _
        Handles PanelData1.Paint, PanelData2.Paint, PanelData3.Paint, PanelData4.Paint, _
                 PanelData5.Paint, PanelData6.Paint, PanelData7.Paint, PanelData8.Paint, _
                 PanelData9.Paint, PanelData10.Paint, PanelData11.Paint, PanelData12.Paint

        ' Same separators as the item panels, drawn on each of the twelve data panels.
        Dim g As Graphics = e.Graphics
        Dim pen As New Pen(Color.Gray)
        Dim panl As Panel = sender

        For i As Integer = 0 To 5

            g.DrawLine(pen, 0, (i * CELL_HEIGHT_SIZE), panl.Width, (i * CELL_HEIGHT_SIZE))

        Next i

        pen.Dispose()
    End Sub

    '-------------------------------------------------------------------------------
    'SelectedIndexChanged イベントのハンドラ
    '-------------------------------------------------------------------------------
    Private Sub ComboBoxType_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) _
        Handles ComboBoxType1.SelectedIndexChanged, ComboBoxType2.SelectedIndexChanged, ComboBoxType3.SelectedIndexChanged, _
                ComboBoxType4.SelectedIndexChanged, ComboBoxType5.SelectedIndexChanged, ComboBoxType6.SelectedIndexChanged, _
                ComboBoxType7.SelectedIndexChanged, ComboBoxType8.SelectedIndexChanged, ComboBoxType9.SelectedIndexChanged, _
                ComboBoxType10.SelectedIndexChanged, ComboBoxType11.SelectedIndexChanged, ComboBoxType12.SelectedIndexChanged

        If Me.m_SetData Is Nothing Then
            Exit Sub
        End If

        Dim cmb As ComboBox = sender
        Dim typecnt As Integer
        Dim maxcnt As Integer

        ' The number GetStringNumber takes from the control's name is treated as 1-based and
        ' lowered by one to the row index 0-11 used by m_EqWork.
        Dim num As Integer = GetStringNumber(cmb.Name)
        Dim idx As Integer = num - 1
        Dim itype As Integer

        ' A selection of -1 occurs while a list is being cleared and refilled during a refresh;
        ' nothing is written then.
        If cmb.SelectedIndex < 0 Then
            Exit Sub
        End If

        ' The type is kept as its position in m_TypeItems (0 Through, 1 PEQ, 2 HPF, 3 LPF), not as
        ' the shown text.
        itype = Array.IndexOf(Me.m_TypeItems, cmb.SelectedItem)

        ' Reselecting the stored type, as UpdateType does on every refresh, changes nothing, which
        ' keeps the refresh below from looping back into this handler.
        If Me.m_EqWork.Item(idx).Type <> itype Then
            '変更されたとき

            typecnt = Me.GetTypeCount(itype, idx)  'idx以外で、同じItemValueの数を返す
            ' typecnt counts the other rows already holding the new type, and maxcnt is that
            ' type's limit from GetTypeMax.
            maxcnt = Me.GetTypeMax(itype)          'itype最大数を返す

            Select Case itype
                Case 0         'Through
                    '常にOK
                    Me.m_EqWork.Item(idx).Type = itype

                ' PEQ is allowed while fewer than ten other rows are PEQ. Eleven rows where ten
                ' are already PEQ, for example, refuses a change of the eleventh.
                Case 1         'PEQ
                    'チェック
                    If typecnt < maxcnt Then
                        'ok

                        'indexを変更する(PEQがOFF→ONのときidxを設定済みのidx値に移動する)
                        Me.m_EqWork.Item(idx).Index = typecnt

                        '選択されたタイプをセット
                        Me.m_EqWork.Item(idx).Type = itype
                    Else
                        'マックス数に達している
                    End If

                ' HPF and LPF are limited to one row each. A second HPF is refused because the
                ' count of other HPF rows is already 1, which equals the limit.
                Case 2, 3      'HPF,LPF
                    If typecnt < maxcnt Then
                        '選択されたタイプをセット
                        Me.m_EqWork.Item(idx).Type = itype
                    Else
                        'マックス数に達している
                    End If

            End Select

            ' The row is refreshed even when the change was refused. UpdateType reselects the
            ' stored type, so a refused choice snaps back in the combo box, and the frequency,
            ' gain, Q and enable controls are shown or hidden to suit the type.
            Me.UpdateData(idx)
            Me.UpdateGraph()

        Else
            '変更なしの場合
        End If


    End Sub

    '-------------------------------------------------------------------------------
    'SelectedIndexChanged イベントのハンドラ
    '-------------------------------------------------------------------------------
    Private Sub ComboBoxFreq_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) _
        Handles ComboBoxFreq1.SelectedIndexChanged, ComboBoxFreq2.SelectedIndexChanged, ComboBoxFreq3.SelectedIndexChanged, _
                ComboBoxFreq4.SelectedIndexChanged, ComboBoxFreq5.SelectedIndexChanged, ComboBoxFreq6.SelectedIndexChanged, _
                ComboBoxFreq7.SelectedIndexChanged, ComboBoxFreq8.SelectedIndexChanged, ComboBoxFreq9.SelectedIndexChanged, _
                ComboBoxFreq10.SelectedIndexChanged, ComboBoxFreq11.SelectedIndexChanged, ComboBoxFreq12.SelectedIndexChanged

        If Me.m_SetData Is Nothing Then
            Exit Sub
        End If

        Dim cmb As ComboBox = sender
        Dim num As Integer = GetStringNumber(cmb.Name)
        Dim idx As Integer = num - 1
        Dim ifreq As Integer

        If cmb.SelectedIndex < 0 Then
            Exit Sub
        End If

        ' The frequency is kept as its position in the full 31-entry m_FreqItems, not as the
        ' position in this combo box, because the lists show subsets in reverse order. The top
        ' item of an HPF list, for example, is stored as 13.
        ifreq = Array.IndexOf(Me.m_FreqItems, cmb.SelectedItem)

        ' Only a real change redraws the graph; reselection during a refresh returns the stored
        ' index.
        If Me.m_EqWork.Item(idx).Freq <> ifreq Then
            Me.m_EqWork.Item(idx).Freq = ifreq
            Me.UpdateGraph()
        Else

        End If
    End Sub

    '-------------------------------------------------------------------------------
    'SelectedIndexChanged イベントのハンドラ
    '-------------------------------------------------------------------------------
    Private Sub ComboBoxGain_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) _
        Handles ComboBoxGain1.SelectedIndexChanged, ComboBoxGain2.SelectedIndexChanged, ComboBoxGain3.SelectedIndexChanged, _
                ComboBoxGain4.SelectedIndexChanged, ComboBoxGain5.SelectedIndexChanged, ComboBoxGain6.SelectedIndexChanged, _
                ComboBoxGain7.SelectedIndexChanged, ComboBoxGain8.SelectedIndexChanged, ComboBoxGain9.SelectedIndexChanged, _
                ComboBoxGain10.SelectedIndexChanged, ComboBoxGain11.SelectedIndexChanged, ComboBoxGain12.SelectedIndexChanged

        If Me.m_SetData Is Nothing Then
            Exit Sub
        End If

        Dim cmb As ComboBox = sender
        Dim num As Integer = GetStringNumber(cmb.Name)
        Dim idx As Integer = num - 1
        Dim igain As Integer

        If cmb.SelectedIndex < 0 Then
            Exit Sub
        End If

        ' The gain is kept as its position in the 25-entry m_GainItems, whose combo box list runs
        ' in reverse. Index 12 is the flat value that Save and Adjust skip.
        igain = Array.IndexOf(Me.m_GainItems, cmb.SelectedItem)

        If Me.m_EqWork.Item(idx).Gain <> igain Then
            Me.m_EqWork.Item(idx).Gain = igain
            Me.UpdateGraph()
        Else

        End If
    End Sub

    '-------------------------------------------------------------------------------
    'SelectedIndexChanged イベントのハンドラ
    '-------------------------------------------------------------------------------
    Private Sub ComboBoxQ_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) _
        Handles ComboBoxQ1.SelectedIndexChanged, ComboBoxQ2.SelectedIndexChanged, ComboBoxQ3.SelectedIndexChanged, _
                ComboBoxQ4.SelectedIndexChanged, ComboBoxQ5.SelectedIndexChanged, ComboBoxQ6.SelectedIndexChanged, _
                ComboBoxQ7.SelectedIndexChanged, ComboBoxQ8.SelectedIndexChanged, ComboBoxQ9.SelectedIndexChanged, _
                ComboBoxQ10.SelectedIndexChanged, ComboBoxQ11.SelectedIndexChanged, ComboBoxQ12.SelectedIndexChanged

        If Me.m_SetData Is Nothing Then
            Exit Sub
        End If

        Dim cmb As ComboBox = sender
        Dim num As Integer = GetStringNumber(cmb.Name)
        Dim idx As Integer = num - 1
        Dim iq As Integer

        If cmb.SelectedIndex < 0 Then
            Exit Sub
        End If

        ' The Q is kept as its position in the 8-entry m_QItems, listed in reverse in the combo
        ' box.
        iq = Array.IndexOf(Me.m_QItems, cmb.SelectedItem)

        If Me.m_EqWork.Item(idx).Q <> iq Then
            Me.m_EqWork.Item(idx).Q = iq
            Me.UpdateGraph()
        Else

        End If
    End Sub

    '-------------------------------------------------------------------------------
    'CheckedChanged イベントのハンドラ
    '-------------------------------------------------------------------------------
    Private Sub CheckBoxEnable_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) _
        Handles CheckBoxEnable1.CheckedChanged, CheckBoxEnable2.CheckedChanged, CheckBoxEnable3.CheckedChanged, _
                CheckBoxEnable4.CheckedChanged, CheckBoxEnable5.CheckedChanged, CheckBoxEnable6.CheckedChanged, _
                CheckBoxEnable7.CheckedChanged, CheckBoxEnable8.CheckedChanged, CheckBoxEnable9.CheckedChanged, _
                CheckBoxEnable10.CheckedChanged, CheckBoxEnable11.CheckedChanged, CheckBoxEnable12.CheckedChanged

        If Me.m_SetData Is Nothing Then
            Exit Sub
        End If

        Dim chk As CheckBox = sender
        Dim num As Integer = GetStringNumber(chk.Name)
        Dim idx As Integer = num - 1

        ' Turning a row off keeps its type and values. Save and Adjust skip disabled rows, and
        ' only the graph is redrawn here.
        If Me.m_EqWork.Item(idx).Enable <> chk.Checked Then
            Me.m_EqWork.Item(idx).Enable = chk.Checked
            Me.UpdateGraph()
        End If

    End Sub

    '-------------------------------------------------------------------------------
    'MouseUp イベントのハンドラ
    '-------------------------------------------------------------------------------
    Private Sub ComboBoxType_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
        Handles ComboBoxType1.MouseUp, ComboBoxType2.MouseUp, ComboBoxType3.MouseUp, _
                ComboBoxType4.MouseUp, ComboBoxType5.MouseUp, ComboBoxType6.MouseUp, _
                ComboBoxType7.MouseUp, ComboBoxType8.MouseUp, ComboBoxType9.MouseUp, _
                ComboBoxType10.MouseUp, ComboBoxType11.MouseUp, ComboBoxType12.MouseUp

        Dim cmb As ComboBox = sender
        Dim num As Integer = GetStringNumber(cmb.Name)
        Dim idx As Integer = num - 1

        ' Only a right click records the clicked row and the current work data in m_CopyFunc
        ' before showing the menu. The Copy and Put handlers then work from that record, so Put
        ' lands on the row right-clicked last.
        If e.Button = Windows.Forms.MouseButtons.Right Then
            Me.m_CopyFunc.Index = idx
            Me.m_CopyFunc.WorkData = Me.m_EqWork
            Me.ShowContextMenu(sender, New Point(e.X, e.Y))
        Else
            Exit Sub
        End If
    End Sub

    '-------------------------------------------------------------------------------
    'Click イベントのハンドラ(メニュー)
    '-------------------------------------------------------------------------------
    Private Sub MenuItemCopy_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItemCopy.Click
        Me.m_CopyFunc.Copy()
    End Sub

    '-------------------------------------------------------------------------------
    'Click イベントのハンドラ(メニュー)
    '-------------------------------------------------------------------------------
    Private Sub MenuItemPut_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItemPut.Click
        ' Pasting keeps the same per-type limits as the type combo boxes. The copied type is
        ' counted over every row except the target row recorded at the last right click.
        Dim typecnt As Integer
        Dim maxcnt As Integer
        Dim enablePut As Boolean = False

        typecnt = Me.GetTypeCount(Me.m_CopyFunc.CopyType, Me.m_CopyFunc.Index)  'idx以外で、同じItemValueの数を返す
        maxcnt = Me.GetTypeMax(Me.m_CopyFunc.CopyType)               'CopyType最大数を返す

        Select Case Me.m_CopyFunc.CopyType
            Case 0         'Through
                ' Through rows can always be pasted, since its limit of 12 is never reached by the
                ' other eleven rows.
                enablePut = True

            Case 1         'PEQ
                'チェック
                If typecnt < maxcnt Then
                    'ok
                    enablePut = True
                Else
                    'do nothing
                End If

            Case 2, 3      'HPF,LPF
                If typecnt < maxcnt Then
                    enablePut = True
                Else
                    'do nothing
                End If

        End Select


        ' A refused paste changes nothing and shows no message; an accepted one refreshes only the
        ' target row and then the graph.
        If enablePut = True Then
            Me.m_CopyFunc.Put()
            Me.UpdateData(Me.m_CopyFunc.Index)
            Me.UpdateGraph()
        Else
            '貼り付け禁止の場合
        End If
    End Sub

#End Region

#Region "METHOD"

    '*******************************************************************************
    '       METHOD
    '*******************************************************************************

    '-------------------------------------------------------------------------------
    '機能   : フォームコントロール情報をセット
    '-------------------------------------------------------------------------------
    Private Sub InitFormControls()
        Dim i As Integer
        Dim res As Resources.ResourceManager = GetMessageResource()

        ' The form is shrunk to the screen limits and moved to the matching edge, so an oversized
        ' layout still fits on screen.
        If Me.Width > SCREEN_WIDTH Then
            Me.Width = SCREEN_WIDTH
            Me.Left = 0
        End If

        If Me.Height > SCREEN_HEIGHT Then
            Me.Height = SCREEN_HEIGHT
            Me.Top = 0
        End If

        ' Every caption is read from the message resources, including the texts that appear twice
        ' for the two header panels.
        Me.Text = res.GetString("TitleEq")
        Me.ButtonFlatSet.Text = res.GetString("ButtonFlatSet")
        Me.ButtonAdjust.Text = res.GetString("ButtonAdjust")
        Me.ButtonSave.Text = res.GetString("ButtonSave")
        Me.ButtonClose.Text = res.GetString("ButtonClose")
        Me.LabelFilter.Text = res.GetString("Filter")
        Me.LabelType1.Text = res.GetString("Type")
        Me.LabelType2.Text = res.GetString("Type")
        Me.LabelFreq1.Text = res.GetString("FreqHz")
        Me.LabelFreq2.Text = res.GetString("FreqHz")
        Me.LabelGain1.Text = res.GetString("GainDb")
        Me.LabelGain2.Text = res.GetString("GainDb")
        Me.LabelQ1.Text = res.GetString("Q")
        Me.LabelQ2.Text = res.GetString("Q")
        Me.LabelEnable1.Text = res.GetString("Enable")
        Me.LabelEnable2.Text = res.GetString("Enable")

        '-----Context menu------
        Me.MenuItemCopy.Text = res.GetString("MenuCopy")
        Me.MenuItemPut.Text = res.GetString("MenuPut")

        'Type
        Me.m_TypeItems = New String(3) {}
        ' The order of m_TypeItems defines the type codes 0-3 used throughout: Through, PEQ, HPF,
        ' LPF.
        Me.m_TypeItems(0) = res.GetString("Through")
        Me.m_TypeItems(1) = res.GetString("Peq")
        Me.m_TypeItems(2) = res.GetString("Hpf6dB")
        Me.m_TypeItems(3) = res.GetString("Lpf6dB")

        'Freq
        Me.m_FreqItems = New String(30) {}

        For i = 0 To 30
            ' The 31 frequency labels come from m_EqWork.FreqValue, so m_EqWork must exist first.
            ' All Update methods index these arrays, so this must run before any row is refreshed.
            Me.m_FreqItems(i) = GetFreqString(Me.m_EqWork.FreqValue(i))
        Next i

        'Gain
        Me.m_GainItems = New String(24) {}

        For i = 0 To 24
            ' Positive gains get an explicit plus sign, while zero and negative values use plain
            ' ToString; a value of 3 becomes "+3" and -3 stays "-3".
            If Me.m_EqWork.GainValue(i) > 0 Then
                Me.m_GainItems(i) = "+" & Me.m_EqWork.GainValue(i).ToString
            Else
                Me.m_GainItems(i) = Me.m_EqWork.GainValue(i).ToString
            End If
        Next i

        'Q
        Me.m_QItems = New String(7) {}

        For i = 0 To 7
            ' The eight Q labels are formatted by GetQString from m_EqWork.QValue.
            Me.m_QItems(i) = GetQString(Me.m_EqWork.QValue(i))
        Next i

    End Sub

    '-------------------------------------------------------------------------------
    '機能   : 表示を更新
    '-------------------------------------------------------------------------------
    Private Sub UpdateDisplay()

        ' An input index outside 0-7 leaves the label, the rows and the graph unfilled.
        If Me.m_Index < 0 Or Me.m_Index > 7 Then
            Exit Sub
        End If

        ' The label is 1-based: m_Index 0 shows "IN1  : " followed by that input's name.
        Me.LabelInfo.Text = "IN" & (Me.m_Index + 1) & "  : " & Me.m_SetData.Inputs.Name(Me.m_Index)

        Me.UpdateData()
        Me.UpdateGraph()

    End Sub

    '-------------------------------------------------------------------------------
    '機能説明 : 全てのコントロールを更新
    '-------------------------------------------------------------------------------
    Private Sub UpdateData()
        Dim i As Integer

        For i = 0 To 11
            ' All twelve rows are refreshed through the single-row overload.
            Me.UpdateData(i)
        Next i

    End Sub

    '-------------------------------------------------------------------------------
    '機能説明 : idxに該当するコントロールを更新
    '-------------------------------------------------------------------------------
    Private Sub UpdateData(ByVal idx As Integer)

        If idx < 0 Or idx > 11 Then
            Exit Sub
        End If

        ' The type combo box is refreshed first. The other helpers read the row type from m_EqWork
        ' to decide which controls to show and which list to offer.
        Call Me.UpdateType(idx)
        Call Me.UpdateTypePicture(idx)
        Call Me.UpdateFreq(idx)
        Call Me.UpdateGain(idx)
        Call Me.UpdateQ(idx)
        Call Me.UpdateEnable(idx)

    End Sub

    '-------------------------------------------------------------------------------
    '機能   : idx位置のコントロールを更新（Type）
    '-------------------------------------------------------------------------------
    Private Sub UpdateType(ByVal idx As Integer)

        If idx < 0 Or idx > 11 Then
            Exit Sub
        End If

        ' An error, such as a stored type outside 0-3 that makes the m_TypeItems lookup fail,
        ' shows a message box instead of throwing, and the row keeps whatever was already set.
        On Error GoTo LocalErr01

        ' Maps row index 0-11 to the designer's type combo boxes; the other Update methods build
        ' matching arrays.
        Dim combos() As ComboBox = New ComboBox(11) {ComboBoxType1, ComboBoxType2, ComboBoxType3, ComboBoxType4, _
                                                     ComboBoxType5, ComboBoxType6, ComboBoxType7, ComboBoxType8, _
                                                     ComboBoxType9, ComboBoxType10, ComboBoxType11, ComboBoxType12}


        Call Me.SetTypeComboBox(idx, combos(idx))

        ' Selecting by text raises SelectedIndexChanged. The handler finds the type unchanged and
        ' does nothing.
        combos(idx).SelectedItem = Me.m_TypeItems(Me.m_EqWork.Item(idx).Type)

        Exit Sub

LocalErr01:
        MsgBox("ERROR:UpdateType index=" & idx.ToString & ", type=" & Me.m_EqWork.Item(idx).Type.ToString)
        Exit Sub
    End Sub

    '-------------------------------------------------------------------------------
    '機能   : idx位置のコントロールを更新（Typeの画像）
    '-------------------------------------------------------------------------------
    Private Sub UpdateTypePicture(ByVal idx As Integer)

        If idx < 0 Or idx > 11 Then
            Exit Sub
        End If

        On Error GoTo LocalErr01

        Dim pic() As PictureBox = New PictureBox(11) {PictureBoxType1, PictureBoxType2, PictureBoxType3, PictureBoxType4, _
                                                      PictureBoxType5, PictureBoxType6, PictureBoxType7, PictureBoxType8, _
                                                      PictureBoxType9, PictureBoxType10, PictureBoxType11, PictureBoxType12}
        Dim res As Resources.ResourceManager = GetMessageResource()
        Const STR_PEQ As String = "BmpPeq"
        Const STR_HPF As String = "BmpHpf6dB"
        Const STR_LPF As String = "BmpLpf6dB"
        ' The old image is held so it can be disposed after the swap.
        Dim oldImage As Image = pic(idx).BackgroundImage

        Select Case Me.m_EqWork.Item(idx).Type
            Case 1         'PEQ
                pic(idx).BackgroundImage = res.GetObject(STR_PEQ)
                pic(idx).Visible = True
            Case 2         'HPF
                pic(idx).BackgroundImage = res.GetObject(STR_HPF)
                pic(idx).Visible = True
            Case 3         'LPF
                pic(idx).BackgroundImage = res.GetObject(STR_LPF)
                pic(idx).Visible = True


            ' Rows that are not filters only hide the picture; their previous image stays
            ' assigned.
            Case Else     'その他は非表示
                pic(idx).Visible = False
        End Select

        ' An image is disposed only when another object replaced it, so an image that is hidden
        ' but still assigned is never disposed.
        If oldImage IsNot Nothing AndAlso oldImage IsNot pic(idx).BackgroundImage Then
            oldImage.Dispose()
        End If

        Exit Sub

LocalErr01:
        MsgBox("ERROR:UpdateTypePicture index=" & idx.ToString)
        Exit Sub
    End Sub

    '-------------------------------------------------------------------------------
    '機能   : idx位置のコントロールを更新（Freq）
    '-------------------------------------------------------------------------------
    Private Sub UpdateFreq(ByVal idx As Integer)

        If idx < 0 Or idx > 11 Then
            Exit Sub
        End If

        On Error GoTo LocalErr01

        Dim combos() As ComboBox = New ComboBox(11) {ComboBoxFreq1, ComboBoxFreq2, ComboBoxFreq3, ComboBoxFreq4, _
                                                     ComboBoxFreq5, ComboBoxFreq6, ComboBoxFreq7, ComboBoxFreq8, _
                                                     ComboBoxFreq9, ComboBoxFreq10, ComboBoxFreq11, ComboBoxFreq12}

        ' Frequency is shown for all three filter types, but each type gets its own list.
        Select Case Me.m_EqWork.Item(idx).Type
            Case 1, 2, 3     'PEQ, HPF, LPF

                ' The list is rebuilt on each refresh because HPF and LPF offer only part of the
                ' frequencies.
                Call Me.SetFreqComboBox(idx, combos(idx))

                combos(idx).SelectedItem = Me.m_FreqItems(Me.m_EqWork.Item(idx).Freq)
                ' A row just turned into HPF or LPF can keep a frequency outside that filter's list;
                ' it then takes the list's first entry, which the Freq handler stores in the row.
                If combos(idx).SelectedIndex < 0 Then combos(idx).SelectedIndex = 0
                combos(idx).Visible = True
            Case Else        'PEQ、HPF、LPF以外は非表示
                combos(idx).Visible = False
        End Select

        Exit Sub

LocalErr01:
        MsgBox("ERROR:UpdateFreq index=" & idx.ToString & ", freq=" & Me.m_EqWork.Item(idx).Freq.ToString)
        Exit Sub
    End Sub

    '-------------------------------------------------------------------------------
    '機能   : idx位置のコントロールを更新（Gain）※PEQの場合のみ
    '-------------------------------------------------------------------------------
    Private Sub UpdateGain(ByVal idx As Integer)

        If idx < 0 Or idx > 11 Then
            Exit Sub
        End If

        On Error GoTo LocalErr01

        Dim combos() As ComboBox = New ComboBox(11) {ComboBoxGain1, ComboBoxGain2, ComboBoxGain3, ComboBoxGain4, _
                                                     ComboBoxGain5, ComboBoxGain6, ComboBoxGain7, ComboBoxGain8, _
                                                     ComboBoxGain9, ComboBoxGain10, ComboBoxGain11, ComboBoxGain12}


        ' Gain is shown only for PEQ rows. A stored gain outside 0-24 makes the lookup fail and
        ' goes to the error message.
        Select Case Me.m_EqWork.Item(idx).Type
            Case 1           'PEQ

                Call Me.SetGainComboBox(idx, combos(idx))

                combos(idx).SelectedItem = Me.m_GainItems(Me.m_EqWork.Item(idx).Gain)

                combos(idx).Visible = True

            Case Else        'PEQ以外は非表示
                combos(idx).Visible = False

        End Select

        Exit Sub

LocalErr01:
        MsgBox("ERROR:UpdateGain index=" & idx.ToString & ", gain=" & Me.m_EqWork.Item(idx).Gain.ToString)
        Exit Sub
    End Sub

    '-------------------------------------------------------------------------------
    '機能   : idx位置のコントロールを更新（Q）※PEQの場合のみ
    '-------------------------------------------------------------------------------
    Private Sub UpdateQ(ByVal idx As Integer)

        If idx < 0 Or idx > 11 Then
            Exit Sub
        End If

        On Error GoTo LocalErr01

        Dim combos() As ComboBox = New ComboBox(11) {ComboBoxQ1, ComboBoxQ2, ComboBoxQ3, ComboBoxQ4, _
                                                     ComboBoxQ5, ComboBoxQ6, ComboBoxQ7, ComboBoxQ8, _
                                                     ComboBoxQ9, ComboBoxQ10, ComboBoxQ11, ComboBoxQ12}


        ' Q is shown only for PEQ rows. A stored Q outside 0-7 ends in the error message.
        Select Case Me.m_EqWork.Item(idx).Type
            Case 1           'PEQ
                Call Me.SetQComboBox(idx, combos(idx))

                combos(idx).SelectedItem = Me.m_QItems(Me.m_EqWork.Item(idx).Q)

                combos(idx).Visible = True

            Case Else        'PEQ以外は非表示
                combos(idx).Visible = False
        End Select

        Exit Sub

LocalErr01:
        MsgBox("ERROR:UpdateQ index=" & idx.ToString & ", q=" & Me.m_EqWork.Item(idx).Q.ToString)
        Exit Sub
    End Sub

    '-------------------------------------------------------------------------------
    '機能   : idx位置のコントロールを更新（Enable）
    '-------------------------------------------------------------------------------
    Private Sub UpdateEnable(ByVal idx As Integer)

        If idx < 0 Or idx > 11 Then
            Exit Sub
        End If

        On Error GoTo LocalErr01

        Dim chk() As CheckBox = New CheckBox(11) {CheckBoxEnable1, CheckBoxEnable2, CheckBoxEnable3, CheckBoxEnable4, _
                                                  CheckBoxEnable5, CheckBoxEnable6, CheckBoxEnable7, CheckBoxEnable8, _
                                                  CheckBoxEnable9, CheckBoxEnable10, CheckBoxEnable11, CheckBoxEnable12}

        ' The enable box is shown for the three filter types. Setting Checked raises
        ' CheckedChanged, but the handler finds the flag unchanged.
        Select Case Me.m_EqWork.Item(idx).Type
            Case 1, 2, 3
                chk(idx).Checked = Me.m_EqWork.Item(idx).Enable
                chk(idx).Visible = True

            Case Else        'PEQ、HPF、LPF以外は非表示
                chk(idx).Visible = False

        End Select

        Exit Sub

LocalErr01:
        MsgBox("ERROR:UpdateEnable index=" & idx.ToString & ", enable=" & Me.m_EqWork.Item(idx).Enable.ToString)
        Exit Sub
    End Sub

    '-------------------------------------------------------------------------------
    '機能   : グラフを更新
    '-------------------------------------------------------------------------------
    Private Sub UpdateGraph()
        ' m_EqWork is passed to the graph control on every update before it redraws, so the graph
        ' always reflects the current rows.
        Me.ucFilterGraph.EQData = Me.m_EqWork
        Me.ucFilterGraph.UpdateGraph()
    End Sub

    '-------------------------------------------------------------------------------
    '機能   : Typeコンボボックスに項目をセット
    '-------------------------------------------------------------------------------
    Private Sub SetTypeComboBox(ByVal idx As Integer, ByRef cmb As ComboBox)
        ' Only the row index is range-checked. The ByRef combo box is filled in place and never
        ' reassigned.
        If idx < 0 Or idx > 11 Then
            Exit Sub
        End If

        With cmb
            ' BeginUpdate and EndUpdate stop repainting while the list is rebuilt. Clearing drops
            ' the selection, and the handlers ignore the resulting -1.
            .BeginUpdate()
            .Items.Clear()

            .Items.AddRange(Me.m_TypeItems)

            .EndUpdate()
        End With

    End Sub

    '-------------------------------------------------------------------------------
    '機能   : Freqコンボボックスに項目をセット
    '-------------------------------------------------------------------------------
    Private Sub SetFreqComboBox(ByVal idx As Integer, ByRef cmb As ComboBox)
        Dim i As Integer

        If idx < 0 Or idx > 11 Then
            Exit Sub
        End If

        With cmb
            .BeginUpdate()
            .Items.Clear()

            ' Lists run from the highest index down, so the top entry is the last item of
            ' m_FreqItems. A Through row gets an empty list.
            Select Case Me.m_EqWork.Item(idx).Type
                Case 0              'THROUGH

                Case 1              'PEQ

                    For i = 30 To 0 Step -1
                        .Items.Add(Me.m_FreqItems(i))
                    Next i

                Case 2              'HPF

                    ' HPF offers m_FreqItems 13 down to 0, fourteen entries that match the device
                    ' values 1-14 after adding one.
                    For i = 13 To 0 Step -1
                        .Items.Add(Me.m_FreqItems(i))
                    Next i

                Case 3              'LPF

                    ' LPF offers m_FreqItems 30 down to 23, eight entries that match the device
                    ' values 0-7 after subtracting 23.
                    For i = 30 To 23 Step -1
                        .Items.Add(Me.m_FreqItems(i))
                    Next i

            End Select

            .EndUpdate()
        End With

    End Sub

    '-------------------------------------------------------------------------------
    '機能   : Gainコンボボックスに項目をセット
    '-------------------------------------------------------------------------------
    Private Sub SetGainComboBox(ByVal idx As Integer, ByRef cmb As ComboBox)
        Dim i As Integer

        If idx < 0 Or idx > 11 Then
            Exit Sub
        End If

        With cmb
            .BeginUpdate()
            .Items.Clear()

            ' The gain list runs from index 24 down to 0, so the top entry is the highest gain.
            For i = 24 To 0 Step -1
                .Items.Add(Me.m_GainItems(i))
            Next i

            .EndUpdate()
        End With

    End Sub

    '-------------------------------------------------------------------------------
    '機能   : Qコンボボックスに項目をセット
    '-------------------------------------------------------------------------------
    Private Sub SetQComboBox(ByVal idx As Integer, ByRef cmb As ComboBox)
        Dim i As Integer

        If idx < 0 Or idx > 11 Then
            Exit Sub
        End If

        With cmb
            .BeginUpdate()
            .Items.Clear()

            ' The Q list runs from index 7 down to 0.
            For i = 7 To 0 Step -1
                .Items.Add(Me.m_QItems(i))
            Next i

            .EndUpdate()
        End With

    End Sub

    '-------------------------------------------------------------------------------
    '機能   : 設定データからワークデータを作成
    '-------------------------------------------------------------------------------
    Private Sub GetEqData()
        ' The work rows are cleared first; rows not filled below stay as Clear leaves them.
        Me.m_EqWork.Clear()

        ' idx starts at 0 and counts filled rows. At most ten PEQ rows, one HPF and one LPF give
        ' twelve, so it never passes the last row.
        Dim idx As Integer                     'Work Index
        Dim in1 As Integer                     'Data Index
        With Me.m_SetData.Inputs.Item(Me.m_Index).D001

            'PEQ
            If .Eq.OnOff = True Then
                ' PEQ bands are read only when the EQ is switched on, and flat bands (gain 12) are
                ' skipped. Index records the source band: non-flat bands 0 and 4 become rows 0 and
                ' 1 with Index 0 and 4.
                For in1 = 0 To 9                           'PEQ数は10：0-9
                    If .Eq.Item(in1).Gain <> 12 Then     'Flatは表示しない仕様
                        '--------EQ指定の場合--------------------------
                        Me.m_EqWork.Item(idx).Index = in1
                        Me.m_EqWork.Item(idx).Type = 1     ' PEQ
                        Me.m_EqWork.Item(idx).Freq = .Eq.Item(in1).Freq
                        Me.m_EqWork.Item(idx).Gain = .Eq.Item(in1).Gain
                        Me.m_EqWork.Item(idx).Q = .Eq.Item(in1).Q
                        Me.m_EqWork.Item(idx).Enable = True
                        idx = idx + 1
                    End If
                Next in1
            End If

            'Filter
            'HPF
            If .Filter.Hpf <> 0 Then
                ' A stored Hpf of 0 means off. Values 1-14 become frequency index 0-13; for
                ' example, 3 becomes 2.
                Me.m_EqWork.Item(idx).Type = 2      'HPF
                Me.m_EqWork.Item(idx).Freq = .Filter.Hpf - 1
                Me.m_EqWork.Item(idx).Enable = True
                idx = idx + 1
            End If

            'LPF
            If .Filter.Lpf <> 8 Then
                ' A stored Lpf of 8 means off. Values 0-7 become frequency index 23-30; for
                ' example, 5 becomes 28.
                Me.m_EqWork.Item(idx).Type = 3      'LPF
                Me.m_EqWork.Item(idx).Freq = .Filter.Lpf + 23
                Me.m_EqWork.Item(idx).Enable = True
                idx = idx + 1
            End If

        End With

    End Sub

    '-------------------------------------------------------------------------------
    '機能   : ワークデータを設定データに反映
    '-------------------------------------------------------------------------------
    Private Sub SetEqData()
        Dim idxP_EQ As Integer                  'PEQ Index
        Dim in1 As Integer                     'Work Index

        ' The stored EQ and filter are cleared first, so deleted or disabled rows leave nothing
        ' behind.
        With Me.m_SetData.Inputs.Item(Me.m_Index).D001

            .Eq.Clear()
            .Filter.Clear()

            'PEQ
            For in1 = 0 To 11
                Select Case Me.m_EqWork.Item(in1).Type
                    Case 1             'PEQ
                        ' Enabled, non-flat PEQ rows are packed into bands from 0 in row order,
                        ' whatever their Index, and OnOff is set once any band is written.
                        If Me.m_EqWork.Item(in1).Enable = True And Me.m_EqWork.Item(in1).Gain <> 12 Then
                            .Eq.Item(idxP_EQ).Freq = Me.m_EqWork.Item(in1).Freq
                            .Eq.Item(idxP_EQ).Gain = Me.m_EqWork.Item(in1).Gain
                            .Eq.Item(idxP_EQ).Q = Me.m_EqWork.Item(in1).Q
                            .Eq.OnOff = True
                            idxP_EQ = idxP_EQ + 1
                        End If

                    Case 2             'HPF
                        If Me.m_EqWork.Item(in1).Enable = True Then
                            ' An HPF row's frequency index 0-13 is stored as 1-14. A disabled row
                            ' leaves the value Filter.Clear set.
                            .Filter.Hpf = Me.m_EqWork.Item(in1).Freq + 1
                        Else
                            'do nothing
                        End If

                    Case 3             'LPF
                        If Me.m_EqWork.Item(in1).Enable = True Then
                            ' An LPF row's frequency index 23-30 is stored as 0-7. A disabled row
                            ' leaves the value Filter.Clear set.
                            .Filter.Lpf = Me.m_EqWork.Item(in1).Freq - 23
                        Else
                            'do nothing
                        End If
                    Case Else          'Other
                        'do nothing
                End Select
            Next in1
        End With

        ' In stereo mode with this input linked, the EQ and filter just written are copied to the
        ' next input, so input m_Index + 1 must exist when the link is set.
        If (Me.m_SetData.Mode = ENUM_OP_MODE.Stereo) And Me.m_SetData.Inputs.StereoLink(Me.m_Index) Then
            Me.m_SetData.Inputs.Item(Me.m_Index + 1).D001.Eq.Copy(Me.m_SetData.Inputs.Item(Me.m_Index).D001.Eq)
            Me.m_SetData.Inputs.Item(Me.m_Index + 1).D001.Filter.Copy(Me.m_SetData.Inputs.Item(Me.m_Index).D001.Filter)
        End If

    End Sub

    '-------------------------------------------------------------------------------
    '機能   : 周波数の表示文字列を返す
    '-------------------------------------------------------------------------------
    Private Function GetFreqString(ByVal freq As Double) As String
        Dim str As String

        ' From 10000 up, kHz with one decimal is shown: 12500 gives "12.5k" and 10000 gives "10"
        ' padded to "10.0k".
        If freq >= 10000 Then
            str = (freq / 1000).ToString
            If str.Length = 2 Then
                str = str & ".0"
            End If
            GetFreqString = str & "k"
        ElseIf freq >= 1000 Then
            ' Between 1000 and 9999, kHz with two decimals is shown: 1000 gives "1.00k", 1600
            ' gives "1.6" padded to "1.60k", and 1250 stays "1.25k".
            str = (freq / 1000).ToString
            If str.Length = 1 Then
                str = str & ".00"
            ElseIf str.Length = 3 Then
                str = str & "0"
            End If
            GetFreqString = str & "k"
        ElseIf freq >= 100 Then
            str = freq.ToString
            GetFreqString = str
        Else
            ' Values from 100 up are shown as they are. Below 100, a two-character result is
            ' padded, so 20 gives "20.0" while 31.5 stays "31.5".
            str = freq.ToString
            If str.Length = 2 Then
                str = str & ".0"
            End If
            GetFreqString = str
        End If

    End Function

    '-------------------------------------------------------------------------------
    '機能   : Qの表示文字列を返す
    '-------------------------------------------------------------------------------
    Private Function GetQString(ByVal q As Double) As String
        Dim str As String

        ' A single-character result is padded, so 2 gives "2.0"; values such as 0.7 or 4.5 stay as
        ' they are.
        str = q.ToString

        If str.Length = 1 Then
            str = str & ".0"
        End If

        GetQString = str

    End Function

    '-------------------------------------------------------------------------------
    '機能   : idx以外で、同じTypeの数を返す
    '-------------------------------------------------------------------------------
    Private Function GetTypeCount(ByVal iType As Integer, ByVal idx As Integer) As Integer
        Dim cnt As Integer
        Dim i As Integer

        ' The row given by idx is skipped, so a row is never counted against its own new type.
        For i = 0 To 11
            If i <> idx Then
                If Me.m_EqWork.Item(i).Type = iType Then
                    cnt = cnt + 1
                Else
                    'do nothing
                End If
            Else
                'do nothing
            End If
        Next i

        GetTypeCount = cnt

    End Function

    '-------------------------------------------------------------------------------
    '機能   : Typeの最大数を返す
    '-------------------------------------------------------------------------------
    Private Function GetTypeMax(ByVal iType As Integer) As Integer
        Dim max As Integer = 0

        ' Limits per type: 12 Through, 10 PEQ, 1 HPF, 1 LPF. Any other code keeps 0, so every
        ' change to it is refused because a count is never below 0.
        Select Case iType
            Case 0
                max = 12
            Case 1
                max = 10
            Case 2
                max = 1
            Case 3
                max = 1
        End Select

        GetTypeMax = max

    End Function

    '-------------------------------------------------------------------------------
    '機能   : Queues one ADJUST command on m_AdjustData (one PEQ band)
    '         The channel byte is the input 0-7; band is the PEQ slot 0-9.
    '-------------------------------------------------------------------------------
    Private Sub AdjustEqSetting(ByVal idx As Integer, ByVal band As Integer, ByVal gain As Integer, ByVal q As Integer, ByVal freq As Integer)
        ' The channel is the input index offset by GeneralConst.InputChIndex. Gain, Q and
        ' frequency are passed as the same list positions the work rows hold.
        Me.m_AdjustData.AddCommand(ClassAdjustData.CMD_EQ, GeneralConst.InputChIndex + idx, band, gain, q, freq)
    End Sub

    '-------------------------------------------------------------------------------
    '機能   : Queues one ADJUST command (one PEQ band while no PEQ is set)
    '-------------------------------------------------------------------------------
    Private Sub AdjustEqOffSetting(ByVal idx As Integer, ByVal band As Integer, ByVal gain As Integer, ByVal q As Integer, ByVal freq As Integer)
        ' Takes the same arguments as AdjustEqSetting but queues the OFF command; ButtonAdjust
        ' uses it only when no PEQ band is active.
        Me.m_AdjustData.AddCommand(ClassAdjustData.CMD_EQ_OFF, GeneralConst.InputChIndex + idx, band, gain, q, freq)
    End Sub

    '-------------------------------------------------------------------------------
    '機能   : Queues one ADJUST command (HPF: 0 off, 1-14)
    '-------------------------------------------------------------------------------
    Private Sub AdjustFilterSettingHpf(ByVal idx As Integer, ByVal hpf As Integer)
        ' The hpf value is already converted from the row's frequency index by adding one, or is 0
        ' for off.
        Me.m_AdjustData.AddCommand(ClassAdjustData.CMD_FILTER_HPF, GeneralConst.InputChIndex + idx, hpf)
    End Sub

    '-------------------------------------------------------------------------------
    '機能   : Queues one ADJUST command (LPF: 0-7, 8 off)
    '-------------------------------------------------------------------------------
    Private Sub AdjustFilterSettingLpf(ByVal idx As Integer, ByVal lpf As Integer)
        ' The lpf value is already converted from the row's frequency index by subtracting 23, or
        ' is 8 for off.
        Me.m_AdjustData.AddCommand(ClassAdjustData.CMD_FILTER_LPF, GeneralConst.InputChIndex + idx, lpf)
    End Sub

#Region "メニューアイテムの表示"

    '******************************************************************************
    'メニューアイテムの表示
    '******************************************************************************
    Private Sub ShowContextMenu(ByVal obj As Object, ByVal pt As Point)

        ' Both menu items take their enabled state from m_CopyFunc each time the menu opens, and
        ' the menu appears at the click point relative to the clicked combo box.
        Me.MenuItemCopy.Enabled = Me.m_CopyFunc.EnabledCopy

        Me.MenuItemPut.Enabled = Me.m_CopyFunc.EnabledPut

        Me.ContextMenuEdit.Show(obj, pt)

    End Sub

#End Region

#End Region

#Region "PROPERTY"

    '*******************************************************************************
    '       PROPERTY
    '*******************************************************************************

#Region "Index"

    ''' <summary>
    ''' Must be set before the form loads. GetEqData and SetEqData use it to pick the input,
    ''' UpdateDisplay needs 0-7, and a stereo link also writes to the next input.
    ''' </summary>
    Public Property Index() As Integer
        Get
            Index = Me.m_Index
        End Get
        Set(ByVal Value As Integer)
            Me.m_Index = Value
        End Set
    End Property

#End Region

#Region "SetData"

    ''' <summary>
    ''' Save, and OK on the close warning, write straight into this object's input entries. Nothing
    ''' leaves the form empty and makes every change handler ignore its events.
    ''' </summary>
    Public Property SetData() As ClassSetData
        Get
            SetData = Me.m_SetData
        End Get
        Set(ByVal Value As ClassSetData)
            Me.m_SetData = Value
        End Set
    End Property

#End Region

#End Region

End Class
