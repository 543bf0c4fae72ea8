''' <summary>
''' Presents an eight-input trigger settings dialog over a ClassSetData object that the caller
''' assigns through SetData before the form loads. Each input has three combo boxes: trigger, signal
''' and busy input. Each box holds only a filtered subset of the master item arrays, so the selected
''' text is mapped back to a fixed index with Array.IndexOf. That index is written into Inputs(idx),
''' and the ExclusiveControl methods are called for the chosen Cin or Zmin channel. Then
''' UpdateDisplay rebuilds every box from the stored data, so the data object stays the single
''' source of what is shown. The reserved-channel suffixes in the item arrays are refreshed before
''' each lookup and before each list fill.
''' </summary>
Public Class FormTrigger
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Settings being edited; every path that reaches UpdateDisplay depends on the null checks in
    ''' Load and the two SelectedIndexChanged handlers.
    ''' </summary>
    Private m_SetData As ClassSetData
    ''' <summary>
    ''' Master trigger texts indexed by stored Trigger value: 0 None, 1 Vox, 2 to 13 Cin1 to Cin12,
    ''' 14 to 25 Zmin1 to Zmin12.
    ''' </summary>
    Private m_TriggerItems As String()
    Private m_SignalItems As String()
    ''' <summary>
    ''' Master busy input texts indexed by stored BusyInput value: 0 Off, 1 Vox, 2 to 13 Cin1 to
    ''' Cin12.
    ''' </summary>
    Private m_BusyInputItems As String()

    Public Sub New()
        InitializeComponent()
        ' Runs before SetData can be assigned, so it only builds texts and arrays and touches no
        ' settings.
        InitFormControls()
    End Sub

    Private Sub FormTrigger_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Without settings nothing is filled, and the combo boxes keep whatever items the designer
        ' gave them.
        If m_SetData Is Nothing Then Return

        UpdateDisplay()

    End Sub

    Private Sub FormTrigger_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed

    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub

    Private Sub ComboBoxTrigger_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles ComboBoxTrigger1.SelectedIndexChanged, ComboBoxTrigger2.SelectedIndexChanged, _
                    ComboBoxTrigger3.SelectedIndexChanged, ComboBoxTrigger4.SelectedIndexChanged, _
                    ComboBoxTrigger5.SelectedIndexChanged, ComboBoxTrigger6.SelectedIndexChanged, _
                    ComboBoxTrigger7.SelectedIndexChanged, ComboBoxTrigger8.SelectedIndexChanged

        ' Clearing or refilling a combo box in UpdateDisplay raises this event too; these early
        ' returns make such re-entries harmless.
        If m_SetData Is Nothing Then Return

        Dim cmb0 As ComboBox = CType(sender, ComboBox)
        ' The number taken from the control's name, minus one, is used as the zero-based Inputs
        ' index.
        Dim idx As Integer = ModuleCommon.GetStringNumber(cmb0.Name) - 1
        Dim iTrig As Integer
        Dim iCin As Integer
        Dim iZmin As Integer

        If cmb0.SelectedIndex < 0 Then Return
        ' Refreshes the suffixed texts first so that the selected item, which carries a suffix
        ' such as ":*", can still be found by value in m_TriggerItems.
        UpdateTriggerItems(idx)
        ' Choosing Cin5 gives 6 here, and choosing Zmin3 gives 16.
        iTrig = Array.IndexOf(m_TriggerItems, cmb0.SelectedItem)
        ' UpdateDisplay sets SelectedItem programmatically, which re-enters this handler; the
        ' comparison stops that re-entry from resetting Signal and BusyInput.
        If m_SetData.Inputs(idx).Trigger = iTrig Then Return      'nothing changed

        m_SetData.Inputs(idx).Trigger = iTrig
        ' A new trigger always resets signal and busy input, because their valid choices depend on
        ' the trigger kind.
        m_SetData.Inputs(idx).Signal = 0
        m_SetData.Inputs(idx).BusyInput = 0

        'Zmin trigger: pulse signal
        If m_SetData.Inputs(idx).Trigger >= 14 And m_SetData.Inputs(idx).Trigger <= 25 Then
            ' Sets 1, which matches SetSignalComboBox offering only Pulse for Zmin triggers; Cin
            ' triggers keep 0, which is Level.
            m_SetData.Inputs(idx).Signal = 1
        End If
        Select Case m_SetData.Inputs(idx).Trigger
            Case 2 To 13
                ' Trigger 6 (Cin5) gives iCin 4; this zero-based channel is what the
                ' exclusive-control calls take.
                iCin = m_SetData.Inputs(idx).Trigger - 2
                m_SetData.ExclusiveControlCinInputTrigger(idx, iCin)
                ' The -1 input index is passed on to ExclusiveControlCinInputBusyInput.
                m_SetData.ExclusiveControlCinInputBusyInput(-1, iCin)
                m_SetData.ExclusiveControlCinCin(iCin)
            Case 14 To 25
                ' Trigger 16 (Zmin3) gives iZmin 2.
                iZmin = m_SetData.Inputs(idx).Trigger - 14
                m_SetData.ExclusiveControlZminInputTrigger(idx, iZmin)
                m_SetData.ExclusiveControlZminZmin(iZmin)
        End Select
        ' Rebuilds all eight inputs, since exclusive control may have changed the settings of
        ' other inputs.
        UpdateDisplay()

    End Sub

    Private Sub ComboBoxBusyInput_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles ComboBoxBusyInput1.SelectedIndexChanged, ComboBoxBusyInput2.SelectedIndexChanged, _
                    ComboBoxBusyInput3.SelectedIndexChanged, ComboBoxBusyInput4.SelectedIndexChanged, _
                    ComboBoxBusyInput5.SelectedIndexChanged, ComboBoxBusyInput6.SelectedIndexChanged, _
                    ComboBoxBusyInput7.SelectedIndexChanged, ComboBoxBusyInput8.SelectedIndexChanged

        If m_SetData Is Nothing Then Return

        Dim cmb0 As ComboBox = CType(sender, ComboBox)
        Dim idx As Integer = ModuleCommon.GetStringNumber(cmb0.Name) - 1
        Dim iBusy As Integer
        Dim iCin As Integer

        If cmb0.SelectedIndex < 0 Then Exit Sub
        ' Same suffix refresh as in the trigger handler, so IndexOf matches the displayed text.
        UpdateBusyInputItems(idx)
        iBusy = Array.IndexOf(m_BusyInputItems, cmb0.SelectedItem)
        If m_SetData.Inputs(idx).BusyInput = iBusy Then Exit Sub      'nothing changed

        m_SetData.Inputs(idx).BusyInput = iBusy

        ' Only Cin selections (2 to 13) trigger exclusive control; Off and Vox are stored as they
        ' are.
        Select Case m_SetData.Inputs(idx).BusyInput
            Case 2 To 13
                iCin = m_SetData.Inputs(idx).BusyInput - 2
                m_SetData.ExclusiveControlCinInputTrigger(idx, iCin)
                m_SetData.ExclusiveControlCinCin(iCin)
        End Select
        Call UpdateDisplay()

    End Sub
    'Form Controls
    Private Sub InitFormControls()
        Dim idx As Integer
        Dim res As System.Resources.ResourceManager = ModuleMain.GetMessageResource()
        Dim LabelChs() As System.Windows.Forms.Label
        LabelChs = New System.Windows.Forms.Label() {LabelCh1, LabelCh2, LabelCh3, LabelCh4, _
                                        LabelCh5, LabelCh6, LabelCh7, LabelCh8}

        ' Clamps the form to the screen size and pins it to the edge when it would overflow.
        If Width > ModuleCommon.SCREEN_WIDTH Then
            Width = ModuleCommon.SCREEN_WIDTH
            Left = 0
        End If
        If Height > ModuleCommon.SCREEN_HEIGHT Then
            Height = ModuleCommon.SCREEN_HEIGHT
            Top = 0
        End If

        Text = res.GetString("TitleTrigger")

        LabelTrigger.Text = res.GetString("Trigger")
        LabelSignal.Text = res.GetString("Signal")
        LabelBusyInput.Text = res.GetString("BusyInput")
        ' Label keys are "Ch1" to "Ch8", in the same order as LabelChs.
        For idx = 0 To 7
            LabelChs(idx).Text = res.GetString("Ch" & (idx + 1).ToString)
        Next

        ButtonClose.Text = res.GetString("ButtonClose")

        'Trigger items: None, Vox, Cin1-12, Zmin1-12
        ReDim m_TriggerItems(25)
        m_TriggerItems(0) = res.GetString("None")
        m_TriggerItems(1) = res.GetString("Vox")
        For idx = 2 To 13
            ' idx 2 gives key "Cin1" and idx 13 gives "Cin12"; UpdateTriggerItems later overwrites
            ' these with suffixed texts.
            m_TriggerItems(idx) = res.GetString("Cin" & (idx + 1 - 2).ToString)
        Next
        For idx = 14 To 25
            ' idx 14 gives key "Zmin1" and idx 25 gives "Zmin12".
            m_TriggerItems(idx) = res.GetString("Zmin" & (idx + 1 - 14).ToString)
        Next

        'Signal items: Level, Pulse
        ReDim m_SignalItems(1)
        m_SignalItems(0) = res.GetString("Level")
        m_SignalItems(1) = res.GetString("Pulse")

        'Busy Input items: Off, Vox, Cin1-12
        ReDim m_BusyInputItems(13)
        m_BusyInputItems(0) = res.GetString("Off")
        m_BusyInputItems(1) = res.GetString("Vox")
        For idx = 2 To 13
            m_BusyInputItems(idx) = res.GetString("Cin" & (idx + 1 - 2).ToString)
        Next

    End Sub

    'Update Trigger, Signal and BusyInput
    Private Sub UpdateDisplay()
        ' Inputs are updated one at a time, and each box is cleared and refilled, which raises the
        ' guarded SelectedIndexChanged handlers.
        For idx As Integer = 0 To 7
            UpdateTrigger(idx)
            UpdateSignal(idx)
            UpdateBusyInput(idx)
        Next
    End Sub

    Private Sub UpdateTrigger(ByVal idx As Integer)
        ' Indexes outside 0 to 7 are ignored, because the control arrays hold exactly eight boxes.
        If idx < 0 Or idx > 7 Then Return
        ' Any exception, such as a stored Trigger outside 0 to 25, jumps to the message box and
        ' skips the Visible assignment.
        On Error GoTo ErrHandler

        Dim cmb0 As ComboBox()
        cmb0 = New System.Windows.Forms.ComboBox() {ComboBoxTrigger1, ComboBoxTrigger2, _
                                                      ComboBoxTrigger3, ComboBoxTrigger4, _
                                                      ComboBoxTrigger5, ComboBoxTrigger6, _
                                                      ComboBoxTrigger7, ComboBoxTrigger8}
        Dim fVisible As Boolean = False
        ' The box is hidden unless EnabledInputCh accepts the input; a hidden box keeps its old
        ' items.
        If m_SetData.EnabledInputCh(idx, True, False, False, True) Then
            UpdateTriggerItems(idx)                     'check exclusive control
            SetTriggerComboBox(idx, cmb0(idx))
            ' Selecting by master text works only when the stored trigger's entry was added to the
            ' list; otherwise the selection is left unchanged.
            cmb0(idx).SelectedItem = m_TriggerItems(m_SetData.Inputs(idx).Trigger)
            fVisible = True
        End If
        cmb0(idx).Visible = fVisible
        Exit Sub

ErrHandler:
        MsgBox("ERROR:UpdateTrigger input index=" & idx.ToString _
                                        & ", trigger=" & m_SetData.Inputs(idx).Trigger.ToString)
    End Sub

    Private Sub UpdateSignal(ByVal idx As Integer)
        If idx < 0 Or idx > 7 Then Return
        On Error GoTo ErrHandler

        Dim cmb0 As ComboBox()
        cmb0 = New System.Windows.Forms.ComboBox() {ComboBoxSignal1, ComboBoxSignal2, _
                                                      ComboBoxSignal3, ComboBoxSignal4, _
                                                      ComboBoxSignal5, ComboBoxSignal6, _
                                                      ComboBoxSignal7, ComboBoxSignal8}
        Dim fVisible As Boolean = False
        If m_SetData.EnabledInputCh(idx, True, False, False, True) Then
            ' The signal box appears only for Cin and Zmin triggers (2 to 25), not for None or
            ' Vox.
            Select Case m_SetData.Inputs(idx).Trigger
                Case 2 To 25
                    SetSignalComboBox(idx, cmb0(idx))
                    cmb0(idx).SelectedItem = m_SignalItems(m_SetData.Inputs(idx).Signal)
                    fVisible = True
            End Select
        End If
        cmb0(idx).Visible = fVisible
        Exit Sub

ErrHandler:
        MsgBox("ERROR:UpdateSignal input index=" & idx.ToString _
                                        & ", signal=" & m_SetData.Inputs(idx).Signal.ToString)

    End Sub

    Private Sub UpdateBusyInput(ByVal idx As Integer)
        If idx < 0 Or idx > 7 Then Return
        On Error GoTo ErrHandler

        Dim cmb0 As ComboBox()
        cmb0 = New System.Windows.Forms.ComboBox() {ComboBoxBusyInput1, ComboBoxBusyInput2, _
                                                      ComboBoxBusyInput3, ComboBoxBusyInput4, _
                                                      ComboBoxBusyInput5, ComboBoxBusyInput6, _
                                                      ComboBoxBusyInput7, ComboBoxBusyInput8}
        Dim fVisible As Boolean = False
        If m_SetData.EnabledInputCh(idx, True, False, False, True) Then
            Select Case m_SetData.Inputs(idx).Trigger
                ' The busy input box appears only for Zmin triggers and only when Priority is not
                ' 7.
                Case 14 To 25
                    If m_SetData.Inputs(idx).Priority <> 7 Then
                        UpdateBusyInputItems(idx)                 'check exclusive control
                        SetBusyInputComboBox(idx, cmb0(idx))
                        cmb0(idx).SelectedItem = m_BusyInputItems(m_SetData.Inputs(idx).BusyInput)
                        fVisible = True
                    End If
            End Select
        End If
        cmb0(idx).Visible = fVisible
        Exit Sub

ErrHandler:
        MsgBox("ERROR:UpdateBusyInput input index=" & idx.ToString _
                                        & ", busy input=" & m_SetData.Inputs(idx).BusyInput.ToString)

    End Sub

    'ComboBox Items update
    Private Sub SetTriggerComboBox(ByVal idx As Integer, ByRef cmb As ComboBox)
        If idx < 0 Or idx > 7 Then Return

        Const setItem = True
        With cmb
            .BeginUpdate()
            ' Clearing sets SelectedIndex to -1, which the change handlers reject before reading
            ' it.
            .Items.Clear()
            'None
            .Items.Add(m_TriggerItems(0))

            'Vox
            If m_SetData.InputSetModule(idx) = 0 Then
                .Items.Add(m_TriggerItems(1))
            End If

            'Cin
            For iTrig As Integer = 2 To 13
                ' A Cin entry is listed only when EnabledCinCh accepts its zero-based channel, so
                ' list positions do not match master indexes; that is why the handlers use
                ' IndexOf.
                If m_SetData.EnabledCinCh(iTrig - 2, setItem) Then
                    .Items.Add(m_TriggerItems(iTrig))
                End If
            Next

            'Zmin
            For iTrig As Integer = 14 To 25
                ' Zmin entries follow the same filtering, with EnabledZminCh.
                If m_SetData.EnabledZminCh(iTrig - 14, setItem, setItem) Then
                    .Items.Add(m_TriggerItems(iTrig))
                End If
            Next
            .EndUpdate()
        End With
    End Sub

    Private Sub SetSignalComboBox(ByVal idx As Integer, ByRef cmb As ComboBox)
        If idx < 0 Or idx > 7 Then Return

        With cmb
            .BeginUpdate()
            .Items.Clear()
            ' Exactly one choice is offered: Level for Cin triggers and Pulse for Zmin triggers;
            ' any other trigger leaves the list empty.
            Select Case m_SetData.Inputs(idx).Trigger
                Case 2 To 13
                    'Level
                    .Items.Add(m_SignalItems(0))
                Case 14 To 25
                    'Pulse
                    .Items.Add(m_SignalItems(1))
            End Select
            .EndUpdate()
        End With
    End Sub

    Private Sub SetBusyInputComboBox(ByVal idx As Integer, ByRef cmb As ComboBox)

        If idx < 0 Or idx > 7 Then Return

        Const setItem = True
        With cmb
            .BeginUpdate()
            .Items.Clear()
            'Off
            .Items.Add(m_BusyInputItems(0))

            'Cin
            For iBusy As Integer = 2 To 13
                If m_SetData.EnabledCinCh(iBusy - 2, setItem) Then
                    .Items.Add(m_BusyInputItems(iBusy))
                End If
            Next
            .EndUpdate()
        End With
    End Sub

    'Updata Items
    Private Sub UpdateTriggerItems(ByVal idx As Integer)
        If idx < 0 Or idx > 7 Then Return

        Dim iTrig As Integer
        Dim strText As String
        Dim res As System.Resources.ResourceManager = ModuleMain.GetMessageResource()

        'Cin
        For iTrig = 0 To 11
            strText = res.GetString("Cin" & (iTrig + 1).ToString)
            ' The input's own current Cin keeps its plain text. For example, if the trigger is 4
            ' (Cin3), iTrig 2 is not suffixed, so the user still sees their selection unmarked.
            If m_SetData.Inputs(idx).Trigger - 2 <> iTrig Then
                ' ":CIN" takes precedence over ":*" when a channel is reserved in more than one
                ' way.
                If m_SetData.CheckReservedCin(iTrig) = True Then    'reserved
                    strText = res.GetString("Cin" & (iTrig + 1).ToString) & ":CIN"
                ElseIf m_SetData.CheckReservedCinInputTrigger(iTrig) = True Then
                    strText = res.GetString("Cin" & (iTrig + 1).ToString) & ":*"
                ElseIf m_SetData.CheckReservedCinInputBusyInput(iTrig) = True Then
                    strText = res.GetString("Cin" & (iTrig + 1).ToString) & ":*"
                End If
            End If
            m_TriggerItems(2 + iTrig) = strText
        Next

        'Zmin
        For iTrig = 0 To 11
            strText = res.GetString("Zmin" & (iTrig + 1).ToString)

            ' Same rule for Zmin: the input's own Zmin keeps its plain text, and other reserved
            ' channels get ":ZIN" or ":*".
            If m_SetData.Inputs(idx).Trigger - 14 <> iTrig Then
                If m_SetData.CheckReservedZmin(iTrig) = True Then
                    strText = res.GetString("Zmin" & (iTrig + 1).ToString) & ":ZIN"
                ElseIf m_SetData.CheckReservedZminInputTrigger(iTrig) = True Then
                    strText = res.GetString("Zmin" & (iTrig + 1).ToString) & ":*"
                End If
            End If
            m_TriggerItems(14 + iTrig) = strText
        Next
    End Sub

    Private Sub UpdateBusyInputItems(ByVal idx As Integer)
        If idx < 0 Or idx > 7 Then Return

        Dim iBusy As Integer
        Dim strText As String
        Dim res As System.Resources.ResourceManager = ModuleMain.GetMessageResource()

        For iBusy = 0 To 11
            strText = res.GetString("Cin" & (iBusy + 1).ToString)
            ' Marks Cin channels for the busy input list and leaves this input's own busy channel
            ' unmarked; unlike the trigger list, busy-input reservations are not checked here.
            If m_SetData.Inputs(idx).BusyInput - 2 <> iBusy Then
                If m_SetData.CheckReservedCin(iBusy) = True Then    'reserved
                    strText = res.GetString("Cin" & (iBusy + 1).ToString) & ":CIN"
                ElseIf m_SetData.CheckReservedCinInputTrigger(iBusy) = True Then
                    strText = res.GetString("Cin" & (iBusy + 1).ToString) & ":*"
                End If
            End If
            m_BusyInputItems(2 + iBusy) = strText
        Next
    End Sub

    'Properties
    Public Property SetData() As ClassSetData
        Get
            Return m_SetData
        End Get
        Set(ByVal Value As ClassSetData)
            ' Must be assigned before the form is shown; Load reads it only once, to fill the
            ' display.
            m_SetData = Value
        End Set
    End Property

End Class
