' Event handlers and display refresh for a form that edits the event table held in m_SetData: 32
' event rows plus one Power On choice. Each combo-box handler takes its event index from the
' number in the control's name, maps the selected item back to a value with Array.IndexOf on the
' matching item array filled in InitFormControls, writes that value only when it differs, and then
' redraws the fields the change can affect through the Update methods. The Update methods work the
' other way: they turn stored values into list items and set SelectedItem, which raises the same
' handlers again, and the equality checks make that re-entry return without writing. Trigger and
' busy-input changes call m_SetData's exclusive-control methods and then redraw all 32 rows, and
' closing the form runs ExclusiveControl. Every combo-box and picture-box handler, and the load
' step, returns at once while m_SetData is Nothing.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic

Partial Public Class FormEvent
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills every control from m_SetData once the form loads. With no data the form keeps its
    ''' designer state, and the matching guard in each handler then ignores any edit.
    ''' </summary>
    Private Sub FormEvent_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If m_SetData Is Nothing Then Return

        '表示初期化
        UpdateDisplay()
    End Sub

    ''' <summary>
    ''' Closed fires after the window has gone, so ExclusiveControl runs once, on the settings as
    ''' they stand after all edits made in this form.
    ''' </summary>
    Private Sub FormEvent_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        '排他制御
        ExclusiveControl()
    End Sub

    ''' <summary>
    ''' Both close buttons share this handler, and closing leads to FormEvent_Closed and its
    ''' exclusive control.
    ''' </summary>
    Private Sub ButtonClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonUClose.Click, ButtonLClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Power On is stored as a list index: 0 to 31 pick Event1 to Event32 and 32 picks the last
    ''' item, Last, as laid out in InitFormControls.
    ''' </summary>
    Private Sub ComboBoxPowerOn_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxPowerOn.SelectedIndexChanged
        If m_SetData Is Nothing Then Return

        Dim ComboBox As System.Windows.Forms.ComboBox = DirectCast(sender, System.Windows.Forms.ComboBox)
        ' A box with no selection reports -1, and returning here keeps the stored value instead of
        ' looking up Nothing in the item array.
        If ComboBox.SelectedIndex < 0 Then Return
        Dim idx As Integer = Array.IndexOf(m_PowerOnItems, ComboBox.SelectedItem)
        ' UpdatePowerOn sets SelectedItem from the stored value, which raises this handler again;
        ' this equality check turns that echo into a no-op.
        If m_SetData.Events.PowerOn = idx Then Return

        m_SetData.Events.PowerOn = idx
    End Sub

    ''' <summary>
    ''' Changing an event's input channel redraws the fields that follow from the input: Power On,
    ''' this event's priority, trigger and busy input, and the selections of every Base event.
    ''' </summary>
    Private Sub ComboBoxInput_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxInput1.SelectedIndexChanged, ComboBoxInput2.SelectedIndexChanged, ComboBoxInput3.SelectedIndexChanged, ComboBoxInput4.SelectedIndexChanged, ComboBoxInput5.SelectedIndexChanged, ComboBoxInput6.SelectedIndexChanged, ComboBoxInput7.SelectedIndexChanged, ComboBoxInput8.SelectedIndexChanged, ComboBoxInput9.SelectedIndexChanged, ComboBoxInput10.SelectedIndexChanged, ComboBoxInput11.SelectedIndexChanged, ComboBoxInput12.SelectedIndexChanged, ComboBoxInput13.SelectedIndexChanged, ComboBoxInput14.SelectedIndexChanged, ComboBoxInput15.SelectedIndexChanged, ComboBoxInput16.SelectedIndexChanged, ComboBoxInput17.SelectedIndexChanged, ComboBoxInput18.SelectedIndexChanged, ComboBoxInput19.SelectedIndexChanged, ComboBoxInput20.SelectedIndexChanged, ComboBoxInput21.SelectedIndexChanged, ComboBoxInput22.SelectedIndexChanged, ComboBoxInput23.SelectedIndexChanged, ComboBoxInput24.SelectedIndexChanged, ComboBoxInput25.SelectedIndexChanged, ComboBoxInput26.SelectedIndexChanged, ComboBoxInput27.SelectedIndexChanged, ComboBoxInput28.SelectedIndexChanged, ComboBoxInput29.SelectedIndexChanged, ComboBoxInput30.SelectedIndexChanged, ComboBoxInput31.SelectedIndexChanged, ComboBoxInput32.SelectedIndexChanged
        If m_SetData Is Nothing Then Return

        Dim ComboBox As System.Windows.Forms.ComboBox = DirectCast(sender, System.Windows.Forms.ComboBox)
        ' GetStringNumber reads the number from the control name, so ComboBoxInput12 gives 12 and
        ' event index 11.
        Dim num As Integer = GetStringNumber(ComboBox.Name)

        Dim eidx As Integer = num - 1
        If ComboBox.SelectedIndex < 0 Then Exit Sub
        ' m_InputItems holds In1 to In8, so idx 0 to 7 is the input channel stored for the event.
        Dim idx As Integer = Array.IndexOf(m_InputItems, ComboBox.SelectedItem)
        If m_SetData.Events(eidx).Input = idx Then Return

        m_SetData.Events(eidx).Input = idx
        ' UpdatePowerOn resets Power On to 32 when EnabledPowerOnEventNo rejects the chosen event,
        ' so a new input can change the stored Power On as well as its display.
        UpdatePowerOn()
        ' The priority label reads Inputs(Input).Priority, so it changes with the input even
        ' though no priority is edited here.
        UpdatePriority(eidx)
        UpdateTrigger(eidx)
        UpdateBusyInput(eidx)

        ' Use 3 is Base, the fourth entry of m_EventUseItems. Only those events have their four
        ' selection boxes redrawn, checked over all 32 rows rather than just the edited one.
        For i As Integer = 0 To 31
            If m_SetData.Events(i).Use = 3 Then
                For j As Integer = 0 To 3
                    UpdateEventSelection(i, j)
                Next
            End If
        Next
    End Sub

    ''' <summary>
    ''' Changing a trigger resets the event's signal and busy input, runs contact exclusive control
    ''' for CIN and ZMIN triggers, and redraws use, trigger, signal and busy input of all 32 rows,
    ''' so every row shows what the exclusive-control calls left in m_SetData.
    ''' </summary>
    Private Sub ComboBoxTrigger_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxTrigger1.SelectedIndexChanged, ComboBoxTrigger2.SelectedIndexChanged, ComboBoxTrigger3.SelectedIndexChanged, ComboBoxTrigger4.SelectedIndexChanged, ComboBoxTrigger5.SelectedIndexChanged, ComboBoxTrigger6.SelectedIndexChanged, ComboBoxTrigger7.SelectedIndexChanged, ComboBoxTrigger8.SelectedIndexChanged, ComboBoxTrigger9.SelectedIndexChanged, ComboBoxTrigger10.SelectedIndexChanged, ComboBoxTrigger11.SelectedIndexChanged, ComboBoxTrigger12.SelectedIndexChanged, ComboBoxTrigger13.SelectedIndexChanged, ComboBoxTrigger14.SelectedIndexChanged, ComboBoxTrigger15.SelectedIndexChanged, ComboBoxTrigger16.SelectedIndexChanged, ComboBoxTrigger17.SelectedIndexChanged, ComboBoxTrigger18.SelectedIndexChanged, ComboBoxTrigger19.SelectedIndexChanged, ComboBoxTrigger20.SelectedIndexChanged, ComboBoxTrigger21.SelectedIndexChanged, ComboBoxTrigger22.SelectedIndexChanged, ComboBoxTrigger23.SelectedIndexChanged, ComboBoxTrigger24.SelectedIndexChanged, ComboBoxTrigger25.SelectedIndexChanged, ComboBoxTrigger26.SelectedIndexChanged, ComboBoxTrigger27.SelectedIndexChanged, ComboBoxTrigger28.SelectedIndexChanged, ComboBoxTrigger29.SelectedIndexChanged, ComboBoxTrigger30.SelectedIndexChanged, ComboBoxTrigger31.SelectedIndexChanged, ComboBoxTrigger32.SelectedIndexChanged
        If m_SetData Is Nothing Then Return

        Dim ComboBox As System.Windows.Forms.ComboBox = DirectCast(sender, System.Windows.Forms.ComboBox)
        Dim num As Integer = GetStringNumber(ComboBox.Name)

        Dim eidx, idx, cinNum As Integer
        eidx = num - 1
        If ComboBox.SelectedIndex < 0 Then Exit Sub
        ' The trigger list is rebuilt for this event before the lookup, as UpdateTrigger does
        ' before filling the box, so IndexOf searches the same items this box was filled with.
        Call UpdateTriggerItems(eidx)
        idx = Array.IndexOf(m_TriggerItems, ComboBox.SelectedItem)
        If m_SetData.Events(eidx).Trigger = idx Then Exit Sub

        ' The new trigger is stored first, so m_SetData already holds it when the
        ' exclusive-control calls below run.
        m_SetData.Events(eidx).Trigger = idx
        ' A new trigger starts from the level signal and busy input OFF; only ZMIN triggers
        ' override the signal below.
        m_SetData.Events(eidx).Signal = 0               'L-LEVEL
        m_SetData.Events(eidx).BusyInput = 0            'OFF

        ' Trigger values 14 to 25 are Zmin1 to Zmin12 in m_TriggerItems, and for those the signal
        ' becomes 1, Pulse in m_SignalItems. For example, trigger 16 (Zmin3) stores signal 1.
        If (m_SetData.Events(eidx).Trigger >= 14) And (m_SetData.Events(eidx).Trigger <= 25) Then
            m_SetData.Events(eidx).Signal = 1           'LP-PULSE
        End If

        '排他制御
        Select Case m_SetData.Events(eidx).Trigger
            'CINトリガ
            Case 2 To 13
                ' Triggers 2 to 13 are Cin1 to Cin12, so subtracting 2 gives the zero-based
                ' contact: trigger 5 (Cin4) gives cinNum 3. The busy-input call gets -1 in place
                ' of an event index.
                cinNum = m_SetData.Events(eidx).Trigger - 2
                m_SetData.ExclusiveControlCinEventTrigger(eidx, cinNum)
                m_SetData.ExclusiveControlCinEventBusyInput(-1, cinNum)
                m_SetData.ExclusiveControlCinCin(cinNum)

                'ZMINトリガ
            Case 14 To 25
                ' Subtracting 14 gives the zero-based ZMIN number, so trigger 25 (Zmin12) gives
                ' 11. ZMIN triggers have no busy-input call, and None (0) and Vox (1) run no
                ' exclusive control at all.
                Dim zminNum As Integer = m_SetData.Events(eidx).Trigger - 14
                m_SetData.ExclusiveControlZminEventTrigger(eidx, zminNum)
                m_SetData.ExclusiveControlZminZmin(zminNum)

        End Select

        ' Signal and busy input are redrawn for every row as well, since this handler has just
        ' reset both for the edited event.
        For i As Integer = 0 To 31
            UpdateEventUse(i)
            UpdateTrigger(i)
            UpdateSignal(i)
            UpdateBusyInput(i)
        Next
    End Sub

    ''' <summary>
    ''' A busy input of 2 to 13 names a CIN contact, with the same numbering as triggers 2 to 13,
    ''' and runs the CIN trigger and CIN-CIN exclusive control for it; OFF (0) and VOX (1) only
    ''' store the value. Unlike a trigger change, the signal is left as it is.
    ''' </summary>
    Private Sub ComboBoxBusyInput_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxBusyInput1.SelectedIndexChanged, ComboBoxBusyInput2.SelectedIndexChanged, ComboBoxBusyInput3.SelectedIndexChanged, ComboBoxBusyInput4.SelectedIndexChanged, ComboBoxBusyInput5.SelectedIndexChanged, ComboBoxBusyInput6.SelectedIndexChanged, ComboBoxBusyInput7.SelectedIndexChanged, ComboBoxBusyInput8.SelectedIndexChanged, ComboBoxBusyInput9.SelectedIndexChanged, ComboBoxBusyInput10.SelectedIndexChanged, ComboBoxBusyInput11.SelectedIndexChanged, ComboBoxBusyInput12.SelectedIndexChanged, ComboBoxBusyInput13.SelectedIndexChanged, ComboBoxBusyInput14.SelectedIndexChanged, ComboBoxBusyInput15.SelectedIndexChanged, ComboBoxBusyInput16.SelectedIndexChanged, ComboBoxBusyInput17.SelectedIndexChanged, ComboBoxBusyInput18.SelectedIndexChanged, ComboBoxBusyInput19.SelectedIndexChanged, ComboBoxBusyInput20.SelectedIndexChanged, ComboBoxBusyInput21.SelectedIndexChanged, ComboBoxBusyInput22.SelectedIndexChanged, ComboBoxBusyInput23.SelectedIndexChanged, ComboBoxBusyInput24.SelectedIndexChanged, ComboBoxBusyInput25.SelectedIndexChanged, ComboBoxBusyInput26.SelectedIndexChanged, ComboBoxBusyInput27.SelectedIndexChanged, ComboBoxBusyInput28.SelectedIndexChanged, ComboBoxBusyInput29.SelectedIndexChanged, ComboBoxBusyInput30.SelectedIndexChanged, ComboBoxBusyInput31.SelectedIndexChanged, ComboBoxBusyInput32.SelectedIndexChanged
        If m_SetData Is Nothing Then Return

        Dim ComboBox As System.Windows.Forms.ComboBox = DirectCast(sender, System.Windows.Forms.ComboBox)
        Dim num As Integer = GetStringNumber(ComboBox.Name)

        Dim eidx, idx, cinNum As Integer
        eidx = num - 1
        If ComboBox.SelectedIndex < 0 Then Exit Sub
        ' Rebuilds m_BusyInputItems for this event before the lookup, in the same way that the
        ' trigger handler calls UpdateTriggerItems.
        Call UpdateBusyInputItems(eidx)
        idx = Array.IndexOf(m_BusyInputItems, ComboBox.SelectedItem)
        If m_SetData.Events(eidx).BusyInput = idx Then Exit Sub

        ' The value is stored before exclusive control, so m_SetData already holds it when the
        ' calls below run.
        m_SetData.Events(eidx).BusyInput = idx

        Select Case m_SetData.Events(eidx).BusyInput
            Case 2 To 13
                ' For example, busy input 2 (Cin1) gives cinNum 0, and 13 (Cin12) gives 11.
                cinNum = m_SetData.Events(eidx).BusyInput - 2
                m_SetData.ExclusiveControlCinEventTrigger(eidx, cinNum)
                m_SetData.ExclusiveControlCinCin(cinNum)

        End Select

        ' All 32 rows are redrawn, as in the trigger handler, so every row shows m_SetData after
        ' the exclusive-control calls.
        For i As Integer = 0 To 31
            UpdateEventUse(i)
            UpdateTrigger(i)
            UpdateSignal(i)
            UpdateBusyInput(i)
        Next
    End Sub

    ''' <summary>
    ''' Sync out stores the list index directly: 0 to 11 are Cout1 to Cout12 and 12 is Off, so Off
    ''' is the last value here rather than 0 as it is for busy input. Only this value is written,
    ''' and no row is redrawn.
    ''' </summary>
    Private Sub ComboBoxSyncOut_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxSyncOut1.SelectedIndexChanged, ComboBoxSyncOut2.SelectedIndexChanged, ComboBoxSyncOut3.SelectedIndexChanged, ComboBoxSyncOut4.SelectedIndexChanged, ComboBoxSyncOut5.SelectedIndexChanged, ComboBoxSyncOut6.SelectedIndexChanged, ComboBoxSyncOut7.SelectedIndexChanged, ComboBoxSyncOut8.SelectedIndexChanged, ComboBoxSyncOut9.SelectedIndexChanged, ComboBoxSyncOut10.SelectedIndexChanged, ComboBoxSyncOut11.SelectedIndexChanged, ComboBoxSyncOut12.SelectedIndexChanged, ComboBoxSyncOut13.SelectedIndexChanged, ComboBoxSyncOut14.SelectedIndexChanged, ComboBoxSyncOut15.SelectedIndexChanged, ComboBoxSyncOut16.SelectedIndexChanged, ComboBoxSyncOut17.SelectedIndexChanged, ComboBoxSyncOut18.SelectedIndexChanged, ComboBoxSyncOut19.SelectedIndexChanged, ComboBoxSyncOut20.SelectedIndexChanged, ComboBoxSyncOut21.SelectedIndexChanged, ComboBoxSyncOut22.SelectedIndexChanged, ComboBoxSyncOut23.SelectedIndexChanged, ComboBoxSyncOut24.SelectedIndexChanged, ComboBoxSyncOut25.SelectedIndexChanged, ComboBoxSyncOut26.SelectedIndexChanged, ComboBoxSyncOut27.SelectedIndexChanged, ComboBoxSyncOut28.SelectedIndexChanged, ComboBoxSyncOut29.SelectedIndexChanged, ComboBoxSyncOut30.SelectedIndexChanged, ComboBoxSyncOut31.SelectedIndexChanged, ComboBoxSyncOut32.SelectedIndexChanged
        If m_SetData Is Nothing Then Return

        Dim ComboBox As System.Windows.Forms.ComboBox = DirectCast(sender, System.Windows.Forms.ComboBox)
        Dim num As Integer = GetStringNumber(ComboBox.Name)

        Dim eidx As Integer = num - 1
        If ComboBox.SelectedIndex < 0 Then Exit Sub
        Dim idx As Integer = Array.IndexOf(m_SyncOutItems, ComboBox.SelectedItem)
        If m_SetData.Events(eidx).SyncOut = idx Then Exit Sub

        m_SetData.Events(eidx).SyncOut = idx
    End Sub

    ''' <summary>
    ''' Each event has four selection boxes, named with the event number followed by the position 1
    ''' to 4. The selections form a chain in which a None ends the chain and forces every later
    ''' position to None.
    ''' </summary>
    Private Sub ComboBoxEventSelection_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxEventSelection011.SelectedIndexChanged, ComboBoxEventSelection012.SelectedIndexChanged, ComboBoxEventSelection013.SelectedIndexChanged, ComboBoxEventSelection014.SelectedIndexChanged, ComboBoxEventSelection021.SelectedIndexChanged, ComboBoxEventSelection022.SelectedIndexChanged, ComboBoxEventSelection023.SelectedIndexChanged, ComboBoxEventSelection024.SelectedIndexChanged, ComboBoxEventSelection031.SelectedIndexChanged, ComboBoxEventSelection032.SelectedIndexChanged, ComboBoxEventSelection033.SelectedIndexChanged, ComboBoxEventSelection034.SelectedIndexChanged, ComboBoxEventSelection041.SelectedIndexChanged, ComboBoxEventSelection042.SelectedIndexChanged, ComboBoxEventSelection043.SelectedIndexChanged, ComboBoxEventSelection044.SelectedIndexChanged, ComboBoxEventSelection051.SelectedIndexChanged, ComboBoxEventSelection052.SelectedIndexChanged, ComboBoxEventSelection053.SelectedIndexChanged, ComboBoxEventSelection054.SelectedIndexChanged, ComboBoxEventSelection061.SelectedIndexChanged, ComboBoxEventSelection062.SelectedIndexChanged, ComboBoxEventSelection063.SelectedIndexChanged, ComboBoxEventSelection064.SelectedIndexChanged, ComboBoxEventSelection071.SelectedIndexChanged, ComboBoxEventSelection072.SelectedIndexChanged, ComboBoxEventSelection073.SelectedIndexChanged, ComboBoxEventSelection074.SelectedIndexChanged, ComboBoxEventSelection081.SelectedIndexChanged, ComboBoxEventSelection082.SelectedIndexChanged, ComboBoxEventSelection083.SelectedIndexChanged, ComboBoxEventSelection084.SelectedIndexChanged, ComboBoxEventSelection091.SelectedIndexChanged, ComboBoxEventSelection092.SelectedIndexChanged, ComboBoxEventSelection093.SelectedIndexChanged, ComboBoxEventSelection094.SelectedIndexChanged, ComboBoxEventSelection101.SelectedIndexChanged, ComboBoxEventSelection102.SelectedIndexChanged, ComboBoxEventSelection103.SelectedIndexChanged, ComboBoxEventSelection104.SelectedIndexChanged, ComboBoxEventSelection111.SelectedIndexChanged, ComboBoxEventSelection112.SelectedIndexChanged, ComboBoxEventSelection113.SelectedIndexChanged, ComboBoxEventSelection114.SelectedIndexChanged, ComboBoxEventSelection121.SelectedIndexChanged, ComboBoxEventSelection122.SelectedIndexChanged, ComboBoxEventSelection123.SelectedIndexChanged, ComboBoxEventSelection124.SelectedIndexChanged, ComboBoxEventSelection131.SelectedIndexChanged, ComboBoxEventSelection132.SelectedIndexChanged, ComboBoxEventSelection133.SelectedIndexChanged, ComboBoxEventSelection134.SelectedIndexChanged, ComboBoxEventSelection141.SelectedIndexChanged, ComboBoxEventSelection142.SelectedIndexChanged, ComboBoxEventSelection143.SelectedIndexChanged, ComboBoxEventSelection144.SelectedIndexChanged, ComboBoxEventSelection151.SelectedIndexChanged, ComboBoxEventSelection152.SelectedIndexChanged, ComboBoxEventSelection153.SelectedIndexChanged, ComboBoxEventSelection154.SelectedIndexChanged, ComboBoxEventSelection161.SelectedIndexChanged, ComboBoxEventSelection162.SelectedIndexChanged, ComboBoxEventSelection163.SelectedIndexChanged, ComboBoxEventSelection164.SelectedIndexChanged, ComboBoxEventSelection171.SelectedIndexChanged, ComboBoxEventSelection172.SelectedIndexChanged, ComboBoxEventSelection173.SelectedIndexChanged, ComboBoxEventSelection174.SelectedIndexChanged, ComboBoxEventSelection181.SelectedIndexChanged, ComboBoxEventSelection182.SelectedIndexChanged, ComboBoxEventSelection183.SelectedIndexChanged, ComboBoxEventSelection184.SelectedIndexChanged, ComboBoxEventSelection191.SelectedIndexChanged, ComboBoxEventSelection192.SelectedIndexChanged, ComboBoxEventSelection193.SelectedIndexChanged, ComboBoxEventSelection194.SelectedIndexChanged, ComboBoxEventSelection201.SelectedIndexChanged, ComboBoxEventSelection202.SelectedIndexChanged, ComboBoxEventSelection203.SelectedIndexChanged, ComboBoxEventSelection204.SelectedIndexChanged, ComboBoxEventSelection211.SelectedIndexChanged, ComboBoxEventSelection212.SelectedIndexChanged, ComboBoxEventSelection213.SelectedIndexChanged, ComboBoxEventSelection214.SelectedIndexChanged, ComboBoxEventSelection221.SelectedIndexChanged, ComboBoxEventSelection222.SelectedIndexChanged, ComboBoxEventSelection223.SelectedIndexChanged, ComboBoxEventSelection224.SelectedIndexChanged, ComboBoxEventSelection231.SelectedIndexChanged, ComboBoxEventSelection232.SelectedIndexChanged, ComboBoxEventSelection233.SelectedIndexChanged, ComboBoxEventSelection234.SelectedIndexChanged, ComboBoxEventSelection241.SelectedIndexChanged, ComboBoxEventSelection242.SelectedIndexChanged, ComboBoxEventSelection243.SelectedIndexChanged, ComboBoxEventSelection244.SelectedIndexChanged, ComboBoxEventSelection251.SelectedIndexChanged, ComboBoxEventSelection252.SelectedIndexChanged, ComboBoxEventSelection253.SelectedIndexChanged, ComboBoxEventSelection254.SelectedIndexChanged, ComboBoxEventSelection261.SelectedIndexChanged, ComboBoxEventSelection262.SelectedIndexChanged, ComboBoxEventSelection263.SelectedIndexChanged, ComboBoxEventSelection264.SelectedIndexChanged, ComboBoxEventSelection271.SelectedIndexChanged, ComboBoxEventSelection272.SelectedIndexChanged, ComboBoxEventSelection273.SelectedIndexChanged, ComboBoxEventSelection274.SelectedIndexChanged, ComboBoxEventSelection281.SelectedIndexChanged, ComboBoxEventSelection282.SelectedIndexChanged, ComboBoxEventSelection283.SelectedIndexChanged, ComboBoxEventSelection284.SelectedIndexChanged, ComboBoxEventSelection291.SelectedIndexChanged, ComboBoxEventSelection292.SelectedIndexChanged, ComboBoxEventSelection293.SelectedIndexChanged, ComboBoxEventSelection294.SelectedIndexChanged, ComboBoxEventSelection301.SelectedIndexChanged, ComboBoxEventSelection302.SelectedIndexChanged, ComboBoxEventSelection303.SelectedIndexChanged, ComboBoxEventSelection304.SelectedIndexChanged, ComboBoxEventSelection311.SelectedIndexChanged, ComboBoxEventSelection312.SelectedIndexChanged, ComboBoxEventSelection313.SelectedIndexChanged, ComboBoxEventSelection314.SelectedIndexChanged, ComboBoxEventSelection321.SelectedIndexChanged, ComboBoxEventSelection322.SelectedIndexChanged, ComboBoxEventSelection323.SelectedIndexChanged, ComboBoxEventSelection324.SelectedIndexChanged
        If m_SetData Is Nothing Then Return

        Dim ComboBox As System.Windows.Forms.ComboBox = DirectCast(sender, System.Windows.Forms.ComboBox)
        Dim num As Integer = GetStringNumber(ComboBox.Name)

        ' The last digit is the position and the rest is the event: 153 gives event index 14 and
        ' selection index 2, and 324 gives event index 31 and selection index 3.
        Dim eidx As Integer = Fix(num / 10) - 1
        Dim selectionIdx As Integer = (num Mod 10) - 1
        If ComboBox.SelectedIndex < 0 Then Exit Sub
        ' Selection values are 0 for None and k for Event k, which is event index k - 1.
        Dim idx As Integer = Array.IndexOf(m_EventSelectionItems, ComboBox.SelectedItem)
        If m_SetData.Events(eidx).Selection(selectionIdx) = idx Then Exit Sub

        m_SetData.Events(eidx).Selection(selectionIdx) = idx

        ' Choosing None at the first position clears positions 2 to 4. At the fourth position
        ' there is nothing after it to clear, hence the selectionIdx < 3 test.
        If m_SetData.Events(eidx).Selection(selectionIdx) = 0 Then
            'NONEを選択した場合
            If selectionIdx < 3 Then
                For i As Integer = selectionIdx + 1 To 3
                    m_SetData.Events(eidx).Selection(i) = 0
                Next
            End If
        ElseIf selectionIdx > 0 Then
            '前のコンボがNONEの場合は自分をNONEにする
            If m_SetData.Events(eidx).Selection(selectionIdx - 1) = 0 Then
                ' A selection made after a None is undone at once, so the stored chain never has a
                ' gap. For example, picking Event7 at position 3 while position 2 is None stores
                ' None at position 3.
                m_SetData.Events(eidx).Selection(selectionIdx) = 0
            End If
        End If

        ' All four boxes are redrawn, because the steps above can change positions other than the
        ' one picked, and a box set back to None must show it.
        For i As Integer = 0 To 3
            UpdateEventSelection(eidx, i)
        Next
    End Sub

    ''' <summary>
    ''' Unlike the other row handlers, this one ends with a full UpdateDisplay rather than a chosen
    ''' set of Update calls.
    ''' </summary>
    Private Sub ComboBoxUse_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxUse1.SelectedIndexChanged, ComboBoxUse2.SelectedIndexChanged, ComboBoxUse3.SelectedIndexChanged, ComboBoxUse4.SelectedIndexChanged, ComboBoxUse5.SelectedIndexChanged, ComboBoxUse6.SelectedIndexChanged, ComboBoxUse7.SelectedIndexChanged, ComboBoxUse8.SelectedIndexChanged, ComboBoxUse9.SelectedIndexChanged, ComboBoxUse10.SelectedIndexChanged, ComboBoxUse11.SelectedIndexChanged, ComboBoxUse12.SelectedIndexChanged, ComboBoxUse13.SelectedIndexChanged, ComboBoxUse14.SelectedIndexChanged, ComboBoxUse15.SelectedIndexChanged, ComboBoxUse16.SelectedIndexChanged, ComboBoxUse17.SelectedIndexChanged, ComboBoxUse18.SelectedIndexChanged, ComboBoxUse19.SelectedIndexChanged, ComboBoxUse20.SelectedIndexChanged, ComboBoxUse21.SelectedIndexChanged, ComboBoxUse22.SelectedIndexChanged, ComboBoxUse23.SelectedIndexChanged, ComboBoxUse24.SelectedIndexChanged, ComboBoxUse25.SelectedIndexChanged, ComboBoxUse26.SelectedIndexChanged, ComboBoxUse27.SelectedIndexChanged, ComboBoxUse28.SelectedIndexChanged, ComboBoxUse29.SelectedIndexChanged, ComboBoxUse30.SelectedIndexChanged, ComboBoxUse31.SelectedIndexChanged, ComboBoxUse32.SelectedIndexChanged
        If m_SetData Is Nothing Then Return

        Dim ComboBox As System.Windows.Forms.ComboBox = DirectCast(sender, System.Windows.Forms.ComboBox)
        Dim num As Integer = GetStringNumber(ComboBox.Name)

        Dim eidx As Integer = num - 1
        If ComboBox.SelectedIndex < 0 Then Exit Sub
        ' Index 0 to 3 is None, Route, BgmEnd and Base.
        Dim idx As Integer = Array.IndexOf(m_EventUseItems, ComboBox.SelectedItem)
        ' Re-entry from UpdateEventUse setting SelectedItem ends here.
        If m_SetData.Events(eidx).Use = idx Then Exit Sub

        m_SetData.Events(eidx).Use = idx
        ' A new use starts without a trigger, with the level signal and no busy input, as a new
        ' trigger does. The trigger lists differ by use (no None for 2, Vox only for 1), and the
        ' trigger of an event in use reserves its contact input, so an old trigger is not carried
        ' over.
        m_SetData.Events(eidx).Trigger = 0              'NONE
        m_SetData.Events(eidx).Signal = 0               'L-LEVEL
        m_SetData.Events(eidx).BusyInput = 0            'OFF
        ' The event checks give a BGM END event C-IN 01 (its list has no None) and drop the Base
        ' selections that name an event no longer real-time.
        m_SetData.CheckDataEvents()

        ' The use decides which controls of this row are shown, which events Power On and the
        ' Base events' selections may name, and the reservation marks in the other rows' trigger
        ' lists, so the whole form is redrawn.
        UpdateDisplay()
    End Sub

    Private Sub PictureBoxInOut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxInOut011.Click, PictureBoxInOut012.Click, PictureBoxInOut013.Click, PictureBoxInOut014.Click, PictureBoxInOut015.Click, PictureBoxInOut016.Click, PictureBoxInOut017.Click, PictureBoxInOut018.Click, _
            PictureBoxInOut021.Click, PictureBoxInOut022.Click, PictureBoxInOut023.Click, PictureBoxInOut024.Click, PictureBoxInOut025.Click, PictureBoxInOut026.Click, PictureBoxInOut027.Click, PictureBoxInOut028.Click, _
            PictureBoxInOut031.Click, PictureBoxInOut032.Click, PictureBoxInOut033.Click, PictureBoxInOut034.Click, PictureBoxInOut035.Click, PictureBoxInOut036.Click, PictureBoxInOut037.Click, PictureBoxInOut038.Click, _
            PictureBoxInOut041.Click, PictureBoxInOut042.Click, PictureBoxInOut043.Click, PictureBoxInOut044.Click, PictureBoxInOut045.Click, PictureBoxInOut046.Click, PictureBoxInOut047.Click, PictureBoxInOut048.Click, _
            PictureBoxInOut051.Click, PictureBoxInOut052.Click, PictureBoxInOut053.Click, PictureBoxInOut054.Click, PictureBoxInOut055.Click, PictureBoxInOut056.Click, PictureBoxInOut057.Click, PictureBoxInOut058.Click, _
            PictureBoxInOut061.Click, PictureBoxInOut062.Click, PictureBoxInOut063.Click, PictureBoxInOut064.Click, PictureBoxInOut065.Click, PictureBoxInOut066.Click, PictureBoxInOut067.Click, PictureBoxInOut068.Click, _
            PictureBoxInOut071.Click, PictureBoxInOut072.Click, PictureBoxInOut073.Click, PictureBoxInOut074.Click, PictureBoxInOut075.Click, PictureBoxInOut076.Click, PictureBoxInOut077.Click, PictureBoxInOut078.Click, _
            PictureBoxInOut081.Click, PictureBoxInOut082.Click, PictureBoxInOut083.Click, PictureBoxInOut084.Click, PictureBoxInOut085.Click, PictureBoxInOut086.Click, PictureBoxInOut087.Click, PictureBoxInOut088.Click, _
            PictureBoxInOut091.Click, PictureBoxInOut092.Click, PictureBoxInOut093.Click, PictureBoxInOut094.Click, PictureBoxInOut095.Click, PictureBoxInOut096.Click, PictureBoxInOut097.Click, PictureBoxInOut098.Click, _
            PictureBoxInOut101.Click, PictureBoxInOut102.Click, PictureBoxInOut103.Click, PictureBoxInOut104.Click, PictureBoxInOut105.Click, PictureBoxInOut106.Click, PictureBoxInOut107.Click, PictureBoxInOut108.Click, _
            PictureBoxInOut111.Click, PictureBoxInOut112.Click, PictureBoxInOut113.Click, PictureBoxInOut114.Click, PictureBoxInOut115.Click, PictureBoxInOut116.Click, PictureBoxInOut117.Click, PictureBoxInOut118.Click, _
            PictureBoxInOut121.Click, PictureBoxInOut122.Click, PictureBoxInOut123.Click, PictureBoxInOut124.Click, PictureBoxInOut125.Click, PictureBoxInOut126.Click, PictureBoxInOut127.Click, PictureBoxInOut128.Click, _
            PictureBoxInOut131.Click, PictureBoxInOut132.Click, PictureBoxInOut133.Click, PictureBoxInOut134.Click, PictureBoxInOut135.Click, PictureBoxInOut136.Click, PictureBoxInOut137.Click, PictureBoxInOut138.Click, _
            PictureBoxInOut141.Click, PictureBoxInOut142.Click, PictureBoxInOut143.Click, PictureBoxInOut144.Click, PictureBoxInOut145.Click, PictureBoxInOut146.Click, PictureBoxInOut147.Click, PictureBoxInOut148.Click, _
            PictureBoxInOut151.Click, PictureBoxInOut152.Click, PictureBoxInOut153.Click, PictureBoxInOut154.Click, PictureBoxInOut155.Click, PictureBoxInOut156.Click, PictureBoxInOut157.Click, PictureBoxInOut158.Click, _
            PictureBoxInOut161.Click, PictureBoxInOut162.Click, PictureBoxInOut163.Click, PictureBoxInOut164.Click, PictureBoxInOut165.Click, PictureBoxInOut166.Click, PictureBoxInOut167.Click, PictureBoxInOut168.Click, _
            PictureBoxInOut171.Click, PictureBoxInOut172.Click, PictureBoxInOut173.Click, PictureBoxInOut174.Click, PictureBoxInOut175.Click, PictureBoxInOut176.Click, PictureBoxInOut177.Click, PictureBoxInOut178.Click, _
            PictureBoxInOut181.Click, PictureBoxInOut182.Click, PictureBoxInOut183.Click, PictureBoxInOut184.Click, PictureBoxInOut185.Click, PictureBoxInOut186.Click, PictureBoxInOut187.Click, PictureBoxInOut188.Click, _
            PictureBoxInOut191.Click, PictureBoxInOut192.Click, PictureBoxInOut193.Click, PictureBoxInOut194.Click, PictureBoxInOut195.Click, PictureBoxInOut196.Click, PictureBoxInOut197.Click, PictureBoxInOut198.Click, _
            PictureBoxInOut201.Click, PictureBoxInOut202.Click, PictureBoxInOut203.Click, PictureBoxInOut204.Click, PictureBoxInOut205.Click, PictureBoxInOut206.Click, PictureBoxInOut207.Click, PictureBoxInOut208.Click, _
            PictureBoxInOut211.Click, PictureBoxInOut212.Click, PictureBoxInOut213.Click, PictureBoxInOut214.Click, PictureBoxInOut215.Click, PictureBoxInOut216.Click, PictureBoxInOut217.Click, PictureBoxInOut218.Click, _
            PictureBoxInOut221.Click, PictureBoxInOut222.Click, PictureBoxInOut223.Click, PictureBoxInOut224.Click, PictureBoxInOut225.Click, PictureBoxInOut226.Click, PictureBoxInOut227.Click, PictureBoxInOut228.Click, _
            PictureBoxInOut231.Click, PictureBoxInOut232.Click, PictureBoxInOut233.Click, PictureBoxInOut234.Click, PictureBoxInOut235.Click, PictureBoxInOut236.Click, PictureBoxInOut237.Click, PictureBoxInOut238.Click, _
            PictureBoxInOut241.Click, PictureBoxInOut242.Click, PictureBoxInOut243.Click, PictureBoxInOut244.Click, PictureBoxInOut245.Click, PictureBoxInOut246.Click, PictureBoxInOut247.Click, PictureBoxInOut248.Click, _
            PictureBoxInOut251.Click, PictureBoxInOut252.Click, PictureBoxInOut253.Click, PictureBoxInOut254.Click, PictureBoxInOut255.Click, PictureBoxInOut256.Click, PictureBoxInOut257.Click, PictureBoxInOut258.Click, _
            PictureBoxInOut261.Click, PictureBoxInOut262.Click, PictureBoxInOut263.Click, PictureBoxInOut264.Click, PictureBoxInOut265.Click, PictureBoxInOut266.Click, PictureBoxInOut267.Click, PictureBoxInOut268.Click, _
            PictureBoxInOut271.Click, PictureBoxInOut272.Click, PictureBoxInOut273.Click, PictureBoxInOut274.Click, PictureBoxInOut275.Click, PictureBoxInOut276.Click, PictureBoxInOut277.Click, PictureBoxInOut278.Click, _
            PictureBoxInOut281.Click, PictureBoxInOut282.Click, PictureBoxInOut283.Click, PictureBoxInOut284.Click, PictureBoxInOut285.Click, PictureBoxInOut286.Click, PictureBoxInOut287.Click, PictureBoxInOut288.Click, _
            PictureBoxInOut291.Click, PictureBoxInOut292.Click, PictureBoxInOut293.Click, PictureBoxInOut294.Click, PictureBoxInOut295.Click, PictureBoxInOut296.Click, PictureBoxInOut297.Click, PictureBoxInOut298.Click, _
            PictureBoxInOut301.Click, PictureBoxInOut302.Click, PictureBoxInOut303.Click, PictureBoxInOut304.Click, PictureBoxInOut305.Click, PictureBoxInOut306.Click, PictureBoxInOut307.Click, PictureBoxInOut308.Click, _
            PictureBoxInOut311.Click, PictureBoxInOut312.Click, PictureBoxInOut313.Click, PictureBoxInOut314.Click, PictureBoxInOut315.Click, PictureBoxInOut316.Click, PictureBoxInOut317.Click, PictureBoxInOut318.Click, _
            PictureBoxInOut321.Click, PictureBoxInOut322.Click, PictureBoxInOut323.Click, PictureBoxInOut324.Click, PictureBoxInOut325.Click, PictureBoxInOut326.Click, PictureBoxInOut327.Click, PictureBoxInOut328.Click
        ' Each event row has eight output picture boxes, numbered by event and then by output 1 to
        ' 8. A click toggles one Boolean output flag of that event and passes the pair to
        ' UpdateOutput.
        If m_SetData Is Nothing Then Return

        Dim PictureBox As System.Windows.Forms.PictureBox = DirectCast(sender, System.Windows.Forms.PictureBox)
        Dim num As Integer = GetStringNumber(PictureBox.Name)

        ' The name number splits into event and output as for the event selections: 103 gives
        ' event index 9 and output index 2.
        Dim eidx As Integer = Fix(num / 10) - 1
        ' Output digits run from 1 to 8, so oidx is 0 to 7, matching the j loop over outputs in
        ' UpdateDisplay.
        Dim oidx As Integer = (num Mod 10) - 1

        ' Each click turns the event's output on or off. Several events may share an output;
        ' the output exclusive control runs when the form closes.
        m_SetData.Events(eidx).Output(oidx) = Not m_SetData.Events(eidx).Output(oidx)

        UpdateOutput(eidx, oidx)
    End Sub

	'フォームの初期化
	Private Sub InitFormControls()
		' Sets the form size and painting styles, puts resource strings on the headings, buttons
		' and row labels, and builds the item arrays whose positions the handlers and Update
		' methods treat as stored values. The Update methods index these arrays by stored value,
		' so they must be filled before any Update method runs.
		Dim rs As System.Resources.ResourceManager = GetMessageResource()

		'タイトルラベルの配列定義
		Dim labelEvent() As System.Windows.Forms.Label = {LabelUEvent, LabelLEvent}
		Dim labelInput() As System.Windows.Forms.Label = {LabelUInput, LabelLInput}
		Dim labelPriority() As System.Windows.Forms.Label = {LabelUPriority, LabelLPriority}
		Dim labelTrigger() As System.Windows.Forms.Label = {LabelUTrigger, LabelLTrigger}
		Dim labelOutputCh() As System.Windows.Forms.Label = {LabelUOutputCh, LabelLOutputCh}
		Dim labelParameter() As System.Windows.Forms.Label = {LabelUParameter, LabelLParameter}
        Dim button() As System.Windows.Forms.Button = {ButtonUClose, ButtonLClose}
        Dim labelEventNo() As System.Windows.Forms.Label = {LabelEventNo1, LabelEventNo2, LabelEventNo3, LabelEventNo4, LabelEventNo5, LabelEventNo6, LabelEventNo7, LabelEventNo8, _
                                                            LabelEventNo9, LabelEventNo10, LabelEventNo11, LabelEventNo12, LabelEventNo13, LabelEventNo14, LabelEventNo15, LabelEventNo16, _
                                                            LabelEventNo17, LabelEventNo18, LabelEventNo19, LabelEventNo20, LabelEventNo21, LabelEventNo22, LabelEventNo23, LabelEventNo24, _
                                                            LabelEventNo25, LabelEventNo26, LabelEventNo27, LabelEventNo28, LabelEventNo29, LabelEventNo30, LabelEventNo31, LabelEventNo32}

        ' The form asks for a width of 1000. On a narrower screen it is cut to SCREEN_WIDTH and
        ' moved to the left edge, and the height keeps its designer value unless it too exceeds
        ' SCREEN_HEIGHT.
        Me.Width = 1000
        If Me.Width > SCREEN_WIDTH Then
            Me.Width = SCREEN_WIDTH
            Me.Left = 0
        End If
        If Me.Height > SCREEN_HEIGHT Then
            Me.Height = SCREEN_HEIGHT
            Me.Top = 0
        End If
        ' Double buffering, with all painting done in WM_PAINT, keeps the many controls from
        ' flickering while rows are redrawn.
        Me.SetStyle(ControlStyles.DoubleBuffer, True)
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)

        'タイトル
        Me.Text = rs.GetString("TitleEvent")
        LabelPowerOnTitle.Text = rs.GetString("PowerOn")

		'タイトルラベル
        For i As Integer = 0 To 1
            ' Each heading and the close button come as a pair, index 0 and 1, and both get the
            ' same text.
            labelEvent(i).Text = rs.GetString("Event")
            labelInput(i).Text = rs.GetString("Input")
            labelPriority(i).Text = rs.GetString("Priority")
            labelTrigger(i).Text = rs.GetString("Trigger")
            labelOutputCh(i).Text = rs.GetString("OutputCh")
            labelParameter(i).Text = rs.GetString("Parameter")
            button(i).Text = rs.GetString("ButtonClose")
        Next

        '左側ラベル
        For i As Integer = 0 To 31
            ' labelEventNo(0) gets resource EventNo1 and labelEventNo(31) gets EventNo32.
            labelEventNo(i).Text = rs.GetString("EventNo" & (i + 1).ToString())
        Next

        'Power On
        ReDim m_PowerOnItems(32)
        ' Power On items 0 to 31 are Event1 to Event32 and item 32 is Last, 33 entries in all;
        ' UpdatePowerOn uses 32 as its fallback.
        For i As Integer = 0 To 31
            m_PowerOnItems(i) = rs.GetString("Event") & (i + 1).ToString()
        Next
        m_PowerOnItems(32) = rs.GetString("Last")

        'Event Use
        ReDim m_EventUseItems(3)
        ' Use values 0 to 3 are the positions here, and UpdateInput, UpdatePriority and
        ' UpdateTrigger branch on 1 and on 2 or 3.
        m_EventUseItems(0) = rs.GetString("None")
        m_EventUseItems(1) = rs.GetString("Route")
        m_EventUseItems(2) = rs.GetString("BgmEnd")
        m_EventUseItems(3) = rs.GetString("Base")

        'Input
        ReDim m_InputItems(7)
        ' Input channels In1 to In8 are stored as values 0 to 7.
        For i As Integer = 0 To 7
            m_InputItems(i) = rs.GetString("In" & (i + 1).ToString())
        Next

        'Priority
        ReDim m_PriorityItems(7)
        ' Priority texts are plain numbers, so stored priority 0 shows as 1 and 7 shows as 8.
        For i As Integer = 0 To 7
            m_PriorityItems(i) = (i + 1).ToString()
        Next

        'Trigger
        ReDim m_TriggerItems(25)
        ' Trigger layout: 0 None, 1 Vox, 2 to 13 Cin1 to Cin12, and 14 to 25 Zmin1 to Zmin12. The
        ' handlers rely on these ranges for the CIN and ZMIN cases and for the pulse signal.
        m_TriggerItems(0) = rs.GetString("None")
        m_TriggerItems(1) = rs.GetString("Vox")
        ' i + 1 - 2 turns item 2 into resource Cin1 and item 13 into Cin12.
        For i As Integer = 2 To 13
            m_TriggerItems(i) = rs.GetString("Cin" & (i + 1 - 2).ToString())
        Next
        ' i + 1 - 14 turns item 14 into Zmin1 and item 25 into Zmin12.
        For i As Integer = 14 To 25
            m_TriggerItems(i) = rs.GetString("Zmin" & (i + 1 - 14).ToString())
        Next

        '信号
        ReDim m_SignalItems(1)
        ' Signal 0 is Level and 1 is Pulse, the two values the trigger handler writes.
        m_SignalItems(0) = rs.GetString("Level")
        m_SignalItems(1) = rs.GetString("Pulse")

        'Busy Input
        ReDim m_BusyInputItems(13)
        ' Busy input shares the CIN numbering of triggers 2 to 13, so a busy-input value and a
        ' trigger value name the same contact. Here 0 is Off and 1 is Vox.
        m_BusyInputItems(0) = rs.GetString("Off")
        m_BusyInputItems(1) = rs.GetString("Vox")
        For i As Integer = 2 To 13
            m_BusyInputItems(i) = rs.GetString("Cin" & (i + 1 - 2).ToString())
        Next


        'Sync Out
        ReDim m_SyncOutItems(12)
        ' Sync out puts Off at the end: 0 to 11 are Cout1 to Cout12 and 12 is Off.
        For i As Integer = 0 To 11
            m_SyncOutItems(i) = rs.GetString("Cout" & (i + 1).ToString())
        Next
        m_SyncOutItems(12) = rs.GetString("Off")

        'Event Selection
        ReDim m_EventSelectionItems(32)
        ' Selection 0 is None and 1 to 32 name Event1 to Event32, one more entry than there are
        ' events; i + 1 - 1 is simply i.
        m_EventSelectionItems(0) = rs.GetString("None")
        For i As Integer = 1 To 32
            m_EventSelectionItems(i) = rs.GetString("Event") & (i + 1 - 1).ToString()
        Next

    End Sub

    'コントロールの表示更新
    Private Sub UpdateDisplay()

        'Power On
        Call UpdatePowerOn()


        '各イベント
        For i As Integer = 0 To 31

            '■Event Use
            UpdateEventUse(i)

            '■Input Ch
            UpdateInput(i)

            '■Priority
            UpdatePriority(i)

            '■Trigger
            UpdateTrigger(i)

            '■Output Ch
            For j As Integer = 0 To 7
                ' Outputs j 0 to 7 here and selections j 0 to 3 below match the last digit of the
                ' picture-box and selection-box names minus one.
                UpdateOutput(i, j)
            Next

            '■Signal
            UpdateSignal(i)

            '■Busy Input
            UpdateBusyInput(i)

            '■Sync Out
            UpdateSyncOut(i)

            '■Event Selection
            For j As Integer = 0 To 3
                ' This full pass runs on load and after a use change. The other handlers redraw
                ' only the rows and fields they affect, and the SelectedItem writes made here come
                ' back through the handlers as unchanged values.
                UpdateEventSelection(i, j)
            Next

        Next


    End Sub

    'Power On更新
    Private Sub UpdatePowerOn()
        ' Any runtime error in this method jumps to ErrorHandler, which shows the stored Power On
        ' value in a message box and leaves the box as far as it got.
        On Error GoTo ErrorHandler

        '電源ON指定
        If m_SetData.Events.PowerOn <> 32 AndAlso Not m_SetData.EnabledPowerOnEventNo(m_SetData.Events.PowerOn) Then
            ' Power On 32 (Last) is not checked. Any other event number that EnabledPowerOnEventNo
            ' rejects falls back to it, so a stored 5 (Event6) becomes 32.
            m_SetData.Events.PowerOn = 32
        End If

        'コンボボックスへ反映
        SetPowerOnComboBox(ComboBoxPowerOn)

        '現在値
        ComboBoxPowerOn.SelectedItem = m_PowerOnItems(m_SetData.Events.PowerOn)
        ' Without this Exit Sub, execution would run on into the error handler and show the
        ' message after every successful call.
        Exit Sub

ErrorHandler:
        ' A Power On outside 0 to 32 makes the m_PowerOnItems read throw and lands here.
        MsgBox("ERROR:UpdatePowerOn power on=" & m_SetData.Events.PowerOn.ToString())
    End Sub

    'イベントUse更新
    Private Sub UpdateEventUse(ByVal eidx As Integer)
        ' Indexes outside 0 to 31 return before error trapping is set, since the combo-box array
        ' below has 32 entries.
        If (eidx < 0) Or (eidx > 31) Then Exit Sub
        On Error GoTo ErrorHandler

        'コンボボックスをイベント番号にマッピング
        Dim ComboBoxUse() As System.Windows.Forms.ComboBox = {ComboBoxUse1, ComboBoxUse2, ComboBoxUse3, ComboBoxUse4, ComboBoxUse5, ComboBoxUse6, ComboBoxUse7, ComboBoxUse8, _
                                                             ComboBoxUse9, ComboBoxUse10, ComboBoxUse11, ComboBoxUse12, ComboBoxUse13, ComboBoxUse14, ComboBoxUse15, ComboBoxUse16, _
                                                             ComboBoxUse17, ComboBoxUse18, ComboBoxUse19, ComboBoxUse20, ComboBoxUse21, ComboBoxUse22, ComboBoxUse23, ComboBoxUse24, _
                                                             ComboBoxUse25, ComboBoxUse26, ComboBoxUse27, ComboBoxUse28, ComboBoxUse29, ComboBoxUse30, ComboBoxUse31, ComboBoxUse32}

        'コンボボックスへ反映
        SetEventUseComboBox(eidx, ComboBoxUse(eidx))

        '現在値
        ComboBoxUse(eidx).SelectedItem = m_EventUseItems(m_SetData.Events(eidx).Use)
        Exit Sub

ErrorHandler:
        ' A Use outside 0 to 3 makes the m_EventUseItems read throw and lands here.
        MsgBox("ERROR:UpdateEventUse event index=" & eidx.ToString() & ", use=" & m_SetData.Events(eidx).Use.ToString())
    End Sub

    'Input Ch更新
    Private Sub UpdateInput(ByVal eidx As Integer)
        ' The input box is shown only for use 1 (Route), and only when SlotSetInputChCount with
        ' these four flags reports at least one channel. In every other case it is hidden and its
        ' contents are left as they were.
        If (eidx < 0) Or (eidx > 31) Then Exit Sub
        On Error GoTo ErrorHandler

        'コンボボックスをイベント番号にマッピング
        Dim ComboBoxInput() As System.Windows.Forms.ComboBox = {ComboBoxInput1, ComboBoxInput2, ComboBoxInput3, ComboBoxInput4, ComboBoxInput5, ComboBoxInput6, ComboBoxInput7, ComboBoxInput8, _
                                                              ComboBoxInput9, ComboBoxInput10, ComboBoxInput11, ComboBoxInput12, ComboBoxInput13, ComboBoxInput14, ComboBoxInput15, ComboBoxInput16, _
                                                              ComboBoxInput17, ComboBoxInput18, ComboBoxInput19, ComboBoxInput20, ComboBoxInput21, ComboBoxInput22, ComboBoxInput23, ComboBoxInput24, _
                                                              ComboBoxInput25, ComboBoxInput26, ComboBoxInput27, ComboBoxInput28, ComboBoxInput29, ComboBoxInput30, ComboBoxInput31, ComboBoxInput32}
        Dim isVisible As Boolean = False
        Select Case m_SetData.Events(eidx).Use
            Case 1
                If m_SetData.SlotSetInputChCount(True, False, False, True) > 0 Then
                    'コンボボックスへ反映
                    SetInputComboBox(eidx, ComboBoxInput(eidx))

                    '現在値
                    ComboBoxInput(eidx).SelectedItem = m_InputItems(m_SetData.Events(eidx).Input)
                    isVisible = True
                End If
        End Select

        ' Visibility is set last, so an error while filling jumps to ErrorHandler before this line
        ' and leaves the visibility unchanged.
        ComboBoxInput(eidx).Visible = isVisible
        Exit Sub

ErrorHandler:
        MsgBox("ERROR:UpdateInput event index=" & eidx.ToString() & ", input=" & m_SetData.Events(eidx).Input.ToString())
    End Sub

    'Priority更新
    Private Sub UpdatePriority(ByVal eidx As Integer)
        ' The priority belongs to the input, not the event: the label shows m_PriorityItems at
        ' Inputs(Input).Priority, so events on the same input show the same priority. Like the
        ' input box, it is visible only for use 1 when input channels are present.
        If (eidx < 0) Or (eidx > 31) Then Exit Sub
        On Error GoTo ErrorHandler

        'ラベルをイベント番号にマッピング
        Dim LabelPriority() As System.Windows.Forms.Label = {LabelPriority1, LabelPriority2, LabelPriority3, LabelPriority4, LabelPriority5, LabelPriority6, LabelPriority7, LabelPriority8, _
                                                             LabelPriority9, LabelPriority10, LabelPriority11, LabelPriority12, LabelPriority13, LabelPriority14, LabelPriority15, LabelPriority16, _
                                                             LabelPriority17, LabelPriority18, LabelPriority19, LabelPriority20, LabelPriority21, LabelPriority22, LabelPriority23, LabelPriority24, _
                                                             LabelPriority25, LabelPriority26, LabelPriority27, LabelPriority28, LabelPriority29, LabelPriority30, LabelPriority31, LabelPriority32}
        Dim isVisible As Boolean = False
        Select Case m_SetData.Events(eidx).Use
            Case 1
                If m_SetData.SlotSetInputChCount(True, False, False, True) > 0 Then
                    '現在値
                    LabelPriority(eidx).Text = m_PriorityItems(m_SetData.Inputs(m_SetData.Events(eidx).Input).Priority)
                    isVisible = True
                End If
        End Select

        LabelPriority(eidx).Visible = isVisible
        Exit Sub

ErrorHandler:
        MsgBox("ERROR:UpdatePriority event index=" & eidx.ToString() & ", priority=" & m_SetData.Inputs(m_SetData.Events(eidx).Input).Priority.ToString())
    End Sub

    'Trigger更新
    Private Sub UpdateTrigger(ByVal eidx As Integer)
        ' Route events (use 1) get a trigger box only when input channels exist, BgmEnd and Base
        ' (2 and 3) always get one, and None (0) hides it. UpdateTriggerItems runs before
        ' SetTriggerComboBox in each case, so the shared m_TriggerItems holds this row's list when
        ' the box is filled and its current value is looked up.
        If (eidx < 0) Or (eidx > 31) Then Exit Sub
        On Error GoTo ErrorHandler

        'コンボボックスをイベント番号にマッピング
        Dim ComboBoxTrigger() As System.Windows.Forms.ComboBox = {ComboBoxTrigger1, ComboBoxTrigger2, ComboBoxTrigger3, ComboBoxTrigger4, ComboBoxTrigger5, ComboBoxTrigger6, ComboBoxTrigger7, ComboBoxTrigger8, _
                                                                  ComboBoxTrigger9, ComboBoxTrigger10, ComboBoxTrigger11, ComboBoxTrigger12, ComboBoxTrigger13, ComboBoxTrigger14, ComboBoxTrigger15, ComboBoxTrigger16, _
                                                                  ComboBoxTrigger17, ComboBoxTrigger18, ComboBoxTrigger19, ComboBoxTrigger20, ComboBoxTrigger21, ComboBoxTrigger22, ComboBoxTrigger23, ComboBoxTrigger24, _
                                                                  ComboBoxTrigger25, ComboBoxTrigger26, ComboBoxTrigger27, ComboBoxTrigger28, ComboBoxTrigger29, ComboBoxTrigger30, ComboBoxTrigger31, ComboBoxTrigger32}
        Dim isVisible As Boolean = False
        Select Case m_SetData.Events(eidx).Use
            Case 1
                'コンボボックスへ反映
                If m_SetData.SlotSetInputChCount(True, False, False, True) > 0 Then
                    Call UpdateTriggerItems(eidx)
                    SetTriggerComboBox(eidx, ComboBoxTrigger(eidx))

                    '現在値
                    ComboBoxTrigger(eidx).SelectedItem = m_TriggerItems(m_SetData.Events(eidx).Trigger)
                    isVisible = True
                End If

            Case 2, 3
                'コンボボックスへ反映
                Call UpdateTriggerItems(eidx)
                SetTriggerComboBox(eidx, ComboBoxTrigger(eidx))

                '現在値
                ComboBoxTrigger(eidx).SelectedItem = m_TriggerItems(m_SetData.Events(eidx).Trigger)
                isVisible = True
        End Select
        ' As in UpdateInput, visibility is written only after a successful fill, so on an error
        ' the box keeps its previous visibility.
        ComboBoxTrigger(eidx).Visible = isVisible
        Exit Sub

ErrorHandler:
        MsgBox("ERROR:UpdateTrigger event index=" & eidx.ToString() & ", trigger=" & m_SetData.Events(eidx).Trigger.ToString())
    End Sub

End Class
