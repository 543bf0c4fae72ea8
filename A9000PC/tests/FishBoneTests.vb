Imports System.Linq
Imports System.Reflection

''' <summary>
''' The I/O configuration (FormFishBone) and the dialogs it opens (FormPaging, FormTrigger, FormZp,
''' FormZpOut), each opened as its caller does (New FormX, SetData, shown so Load runs) and driven
''' through its controls. Controls are Friend, so they are reached by name through reflection.
''' </summary>
Public Class FishBoneTests

    ''' <summary>
    ''' Non-public instance members. The tests use these to read Menu's private Wnd field and to
    ''' call Control's protected OnMouseUp and OnClick directly, instead of sending input to the
    ''' window.
    ''' </summary>
    Private Const Flags As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance

    ''' <summary>
    ''' Raises the control's MouseUp as a right click does. Under Mono the context menu it shows runs
    ''' its own message loop until the menu window hides, so another thread asks the form's thread to
    ''' hide it once it is up (a timer of this thread does not tick in that loop).
    ''' </summary>
    Private Shared Sub RightClickOn(ByVal c As Control, ByVal menu As ContextMenu)
        ' The menu window held before the click is kept. This lets the closer thread tell the
        ' window shown by this right click from one left over by an earlier right click on the
        ' same menu; CopyAndPut opens ContextMenuEdit twice.
        Dim wndField As FieldInfo = GetType(Menu).GetField("Wnd", Flags)
        Dim before As Object = wndField.GetValue(menu)
        ' The closer checks every 50 ms, at most 100 times, which is about five seconds. If no new
        ' window appears in that time, it ends without hiding anything.
        Dim closer As New Threading.Thread(Sub()
                                               For i As Integer = 1 To 100
                                                   Threading.Thread.Sleep(50)
                                                   Dim wnd As Control = CType(wndField.GetValue(menu), Control)
                                                   If wnd IsNot Nothing AndAlso wnd IsNot before Then
                                                       ' Hide must run on the form's thread, so it is
                                                       ' posted there through c with BeginInvoke. The
                                                       ' message loop the menu runs on that thread picks
                                                       ' the call up.
                                                       c.BeginInvoke(New MethodInvoker(AddressOf wnd.Hide))
                                                       Exit For
                                                   End If
                                               Next
                                           End Sub)
        ' A background thread, so a closer that is still polling does not keep the test process
        ' alive.
        closer.IsBackground = True
        closer.Start()
        ' OnMouseUp is protected, so it is invoked through reflection with a one-click
        ' right-button event at (4, 4). Under Mono this call comes back only once the menu window
        ' has been hidden.
        GetType(Control).GetMethod("OnMouseUp", Flags).Invoke(c, New Object() {New MouseEventArgs(MouseButtons.Right, 1, 4, 4, 0)})
    End Sub

    ''' <summary>Copy on Ch.from and Put on Ch.to through the channel labels' right-click menu (inputs, or outputs by LabelOutCh).</summary>
    Private Shared Sub CopyAndPut(ByVal frm As FormFishBone, ByVal from As Integer, ByVal [to] As Integer, Optional ByVal label As String = "LabelPagingCh")
        ' Each right click comes before its menu item. Copy is taken from Ch.from, and Put then
        ' lands on the label right-clicked last, Ch.to.
        RightClickOn(Ctl(Of Label)(frm, label & from), Ctl(Of ContextMenu)(frm, "ContextMenuEdit"))
        Ctl(Of MenuItem)(frm, "MenuItemCopy").PerformClick()
        RightClickOn(Ctl(Of Label)(frm, label & [to]), Ctl(Of ContextMenu)(frm, "ContextMenuEdit"))
        Ctl(Of MenuItem)(frm, "MenuItemPut").PerformClick()
    End Sub

    ''' <summary>
    ''' Two D001 modules. Choosing the 2-second item on row 3 must show up on row 1 at once and on
    ''' row 4 after a save and reopen, so one release time serves every row.
    ''' </summary>
    <Fact>
    Public Sub FishBoneVoxReleaseIsSharedByAllRows()
        Dim sd As ClassSetData = Setting(ClassSetData.enumMODE.Matrix, GeneralConst.SubModeOrigin, GeneralConst.ModuleD001, GeneralConst.ModuleD001)
        Dim frm As FormFishBone = Open(New FormFishBone, sd)

        Ctl(Of ComboBox)(frm, "ComboBoxVoxB3").SelectedItem = "2" & Res("Sec")

        ' The release time is one value on sd.Inputs, not on each input; the 2-second item is
        ' stored as 1.
        Assert.Equal(1, sd.Inputs.VoxReleaseTime)
        Assert.Equal("2" & Res("Sec"), Ctl(Of ComboBox)(frm, "ComboBoxVoxB1").SelectedItem)
        frm.Close()
        ' Reopening from the saved copy checks that the shared value survives the file round trip
        ' and is shown on row 4 as well.
        frm = Open(New FormFishBone, SavedAndOpened(sd))
        Assert.Equal("2" & Res("Sec"), Ctl(Of ComboBox)(frm, "ComboBoxVoxB4").SelectedItem)
        frm.Close()
    End Sub

    ''' <summary>
    ''' Input 1 has its ducker on at depth 4 and trigger C1. After Copy on Ch.1 and Put on Ch.2,
    ''' input 2 must have the same ducker, both in the data and in its check box, while the trigger
    ''' stays with input 1.
    ''' </summary>
    <Fact>
    Public Sub FishBoneCopyPutsOneInputIntoAnotherButNotItsTrigger()
        Dim sd As ClassSetData = Setting(ClassSetData.enumMODE.Matrix, GeneralConst.SubModeNetwork1, GeneralConst.ModuleD001)
        sd.Inputs(0).Ducker.OnOff = True
        sd.Inputs(0).Ducker.Depth = 4
        sd.Inputs(0).Trigger = GeneralConst.InputTriggerC1
        Dim frm As FormFishBone = Open(New FormFishBone, sd)

        ' Copy on Ch.1, Put on Ch.2.
        CopyAndPut(frm, 1, 2)

        Assert.True(sd.Inputs(1).Ducker.OnOff)
        Assert.Equal(4, sd.Inputs(1).Ducker.Depth)
        Assert.True(Ctl(Of CheckBox)(frm, "CheckBoxDucker2").Checked)
        ' A contact input serves one input, so the target keeps its own trigger.
        Assert.Equal(GeneralConst.InputTriggerC1, sd.Inputs(0).Trigger)
        Assert.Equal(GeneralConst.InputTriggerNotUse, sd.Inputs(1).Trigger)
        frm.Close()
    End Sub

    ''' <summary>
    ''' Network2 with a ZP module. Putting input 2 on input 5 must leave input 5 with a priority its
    ''' own combo can show; the test expects PriorityNo7, shown as "7".
    ''' </summary>
    <Fact>
    Public Sub FishBonePutOnZpKeepsAPriorityOfItsList()
        Dim sd As ClassSetData = Setting(ClassSetData.enumMODE.Matrix, GeneralConst.SubModeNetwork2, GeneralConst.ModuleD001, GeneralConst.ModuleD001, GeneralConst.ModuleZp001)
        Dim frm As FormFishBone = Open(New FormFishBone, sd)

        CopyAndPut(frm, 2, 5)

        Assert.Equal(GeneralConst.PriorityNo7, sd.Inputs(4).Priority)
        Assert.Equal("7", Ctl(Of ComboBox)(frm, "ComboBoxInPriority5").SelectedItem)
        frm.Close()
    End Sub

    <Fact>
    Public Sub FishBonePutOnALinkedPairInMixerSetsBoth()
        ' In mixer mode, StereoLink(0) and StereoLink(1) are set, and the test treats inputs 1 and
        ' 2 as a linked pair. Putting input 3 on input 1 must turn Vox on for input 2 as well.
        Dim sd As ClassSetData = Setting(ClassSetData.enumMODE.Mixer, GeneralConst.SubModeOrigin, GeneralConst.ModuleD001, GeneralConst.ModuleD001)
        sd.Inputs.StereoLink(0) = True
        sd.Inputs.StereoLink(1) = True
        sd.Inputs(2).D001.Vox.OnOff = True
        Dim frm As FormFishBone = Open(New FormFishBone, sd)

        CopyAndPut(frm, 3, 1)

        Assert.True(sd.Inputs(1).D001.Vox.OnOff)
        Assert.True(Ctl(Of CheckBox)(frm, "CheckBoxVox2").Checked)
        ' On the second channel of the pair, Put is expected to be disabled, so a pair is only a
        ' Put target through its first channel.
        RightClickOn(Ctl(Of Label)(frm, "LabelPagingCh2"), Ctl(Of ContextMenu)(frm, "ContextMenuEdit"))
        Assert.False(Ctl(Of MenuItem)(frm, "MenuItemPut").Enabled)
        ' The Put left the form with edits, and in mixer mode closing then asks a question; Yes
        ' lets it close.
        WhileAnswering(Sub(d) Click(d, "Yes"), Sub() frm.Close())
    End Sub

    <Fact>
    Public Sub FishBonePutOnALinkedOutputPairInMixerSetsBoth()
        ' The same case for outputs, reached through the LabelOutCh labels and a T001 module.
        ' Outputs 1 and 2 are linked, and output 3's compressor depth of 3 must reach both of
        ' them.
        Dim sd As ClassSetData = Setting(ClassSetData.enumMODE.Mixer, GeneralConst.SubModeOrigin, GeneralConst.ModuleD001, GeneralConst.ModuleNone, GeneralConst.ModuleNone, GeneralConst.ModuleNone, GeneralConst.ModuleT001)
        sd.Outputs.StereoLink(0) = True
        sd.Outputs.StereoLink(1) = True
        sd.Outputs(2).Compressor.Depth = 3
        Dim frm As FormFishBone = Open(New FormFishBone, sd)

        CopyAndPut(frm, 3, 1, "LabelOutCh")

        Assert.Equal(3, sd.Outputs(0).Compressor.Depth)
        Assert.Equal(3, sd.Outputs(1).Compressor.Depth)
        RightClickOn(Ctl(Of Label)(frm, "LabelOutCh2"), Ctl(Of ContextMenu)(frm, "ContextMenuEdit"))
        Assert.False(Ctl(Of MenuItem)(frm, "MenuItemPut").Enabled)
        ' Closing with edits in mixer mode asks first, so the question is answered Yes.
        WhileAnswering(Sub(d) Click(d, "Yes"), Sub() frm.Close())
    End Sub

    <Fact>
    Public Sub FishBonePutOnAnKeepsItsOwnOnOffOutputAndMonitor()
        ' Two AN001 modules. Input 1 is on, with output channel 1, monitor out 3 and sensitivity
        ' 2. After Copy on Ch.1 and Put on Ch.3, only the sensitivity reaches input 3.
        Dim sd As ClassSetData = Setting(ClassSetData.enumMODE.Matrix, GeneralConst.SubModeOrigin, GeneralConst.ModuleAn001, GeneralConst.ModuleAn001)
        With sd.Inputs(0).An001
            .OnOff = True
            .OutputCh = 1
            .MonitorOut = 3
            .Sensitivity = 2
        End With
        Dim frm As FormFishBone = Open(New FormFishBone, sd)

        CopyAndPut(frm, 1, 3)

        ' AN on/off, output channel and monitor out are handed out by FormAn's exclusive control.
        Assert.Equal(2, sd.Inputs(2).An001.Sensitivity)
        Assert.False(sd.Inputs(2).An001.OnOff)
        Assert.Equal(0, sd.Inputs(2).An001.OutputCh)
        ' Input 3 keeps the monitor-out value it started with; the test expects 8.
        Assert.Equal(8, sd.Inputs(2).An001.MonitorOut)
        ' The source input keeps its own on/off state and output channel after the Put.
        Assert.True(sd.Inputs(0).An001.OnOff)
        Assert.Equal(1, sd.Inputs(0).An001.OutputCh)
        frm.Close()
    End Sub

    ''' <summary>
    ''' Network1 with PowerOn 0, which the combo shows as In1. Setting input 1's priority to 7 must
    ''' take In1 off the power-on list and change the stored power-on selection.
    ''' </summary>
    <Fact>
    Public Sub FishBoneInPriorityLeavesThePowerOnList()
        Dim sd As ClassSetData = Setting(ClassSetData.enumMODE.Matrix, GeneralConst.SubModeNetwork1, GeneralConst.ModuleD001)
        sd.Inputs.PowerOn = 0
        Dim frm As FormFishBone = Open(New FormFishBone, sd)
        Assert.Equal(Res("In1"), Ctl(Of ComboBox)(frm, "ComboBoxPowerOn").SelectedItem)

        Ctl(Of ComboBox)(frm, "ComboBoxInPriority1").SelectedItem = "7"

        Assert.Equal(GeneralConst.PriorityNo7, sd.Inputs(0).Priority)
        Assert.DoesNotContain(Res("In1"), Ctl(Of ComboBox)(frm, "ComboBoxPowerOn").Items.Cast(Of String)())
        ' With In1 no longer listed, the power-on selection moves away from it; the test expects
        ' the stored value 32.
        Assert.Equal(32, sd.Inputs.PowerOn)
        frm.Close()
    End Sub

    ''' <summary>
    ''' Mixer mode with input 2's ducker on. While paging is off, ButtonPaging opens nothing and
    ''' ducker B2 is enabled. Selecting paging radio 2 turns paging on for input index 1, disables
    ''' ducker B2, and makes the button open the Paging dialog.
    ''' </summary>
    <Fact>
    Public Sub FishBonePagingRadioTurnsPagingOnAndOpensPaging()
        Dim sd As ClassSetData = Setting(ClassSetData.enumMODE.Mixer, GeneralConst.SubModeOrigin, GeneralConst.ModuleD001)
        sd.Inputs(1).Ducker.OnOff = True
        Dim frm As FormFishBone = Open(New FormFishBone, sd)
        Assert.True(Ctl(Of ComboBox)(frm, "ComboBoxDuckerB2").Enabled)
        ' WhileAnswering returns the titles of the dialogs shown during the action, closing each
        ' one. An empty list means the button opened no dialog.
        Assert.Empty(WhileAnswering(Sub(d) d.Close(), Sub() Ctl(Of Button)(frm, "ButtonPaging").PerformClick()))

        Ctl(Of RadioButton)(frm, "RadioButtonPaging2").Checked = True

        Assert.True(sd.Paging.OnOff)
        Assert.Equal(1, sd.Paging.Input)
        Assert.False(Ctl(Of ComboBox)(frm, "ComboBoxDuckerB2").Enabled)
        Assert.Equal({Res("TitlePaging")}, WhileAnswering(Sub(d) d.Close(), Sub() Ctl(Of Button)(frm, "ButtonPaging").PerformClick()).ToArray())
        ' Turning paging off again gives ducker B2 back to input 2.
        Ctl(Of RadioButton)(frm, "RadioButtonPagingOff").Checked = True
        Assert.False(sd.Paging.OnOff)
        Assert.True(Ctl(Of ComboBox)(frm, "ComboBoxDuckerB2").Enabled)
        frm.Close()
    End Sub

    ''' <summary>
    ''' In mixer mode, closing with an edit asks first. No keeps the form open; Yes closes it, and
    ''' the edit already made in sd stays there.
    ''' </summary>
    <Fact>
    Public Sub FishBoneCloseWithEditsInMixerAsks()
        Dim sd As ClassSetData = Setting(ClassSetData.enumMODE.Mixer, GeneralConst.SubModeOrigin, GeneralConst.ModuleD001)
        Dim frm As FormFishBone = Open(New FormFishBone, sd)
        Ctl(Of CheckBox)(frm, "CheckBoxDucker1").Checked = True

        Dim titles = WhileAnswering(Sub(d) Click(d, "No"), Sub() frm.Close())

        Assert.Equal({Res("Warning IOConfClose Title")}, titles.ToArray())
        Assert.True(frm.Visible)
        WhileAnswering(Sub(d) Click(d, "Yes"), Sub() frm.Close())
        Assert.False(frm.Visible)
        Assert.True(sd.Inputs(0).Ducker.OnOff)
    End Sub

    <Fact>
    Public Sub PagingDisableClearsTheOutputs()
        ' Paging is on and disabled, and output 1 holds 2, which is shown as Cin2. Clearing
        ' Disable must reset Output(0) to 0 and hide its combo.
        Dim sd As ClassSetData = Setting(ClassSetData.enumMODE.Mixer, GeneralConst.SubModeOrigin, GeneralConst.ModuleD001)
        sd.Paging.OnOff = True
        sd.Paging.Disable = True
        sd.Paging.Output(0) = 2
        Dim frm As FormPaging = Open(New FormPaging, sd)
        Assert.Equal(Res("Cin2"), Ctl(Of ComboBox)(frm, "ComboBoxOutput1").SelectedItem)

        Ctl(Of CheckBox)(frm, "CheckBoxDisable").Checked = False

        Assert.False(sd.Paging.Disable)
        Assert.Equal(0, sd.Paging.Output(0))
        Assert.False(Ctl(Of ComboBox)(frm, "ComboBoxOutput1").Visible)
        frm.Close()
    End Sub

    ''' <summary>
    ''' Zone 1 starts on Vox and zone 2 is hidden. Giving zone 1 Cin1 shows zone 2. Items marked
    ''' ":*" are ones another zone holds, so choosing "Cin1:*" for zone 2 takes Cin1 from zone 1.
    ''' Checking output 1 for zone 2 also takes that output from zone 1.
    ''' </summary>
    <Fact>
    Public Sub PagingZoneTakesItsCinAndOutputFromOtherZones()
        Dim sd As ClassSetData = Setting(ClassSetData.enumMODE.Mixer, GeneralConst.SubModeOrigin, GeneralConst.ModuleD001)
        sd.Paging.OnOff = True
        Dim frm As FormPaging = Open(New FormPaging, sd)
        Assert.Equal(Res("Vox"), Ctl(Of ComboBox)(frm, "ComboBoxZone1").SelectedItem)
        Assert.False(Ctl(Of ComboBox)(frm, "ComboBoxZone2").Visible)

        Ctl(Of ComboBox)(frm, "ComboBoxZone1").SelectedItem = Res("Cin1")
        Ctl(Of CheckBox)(frm, "CheckBoxPagingZone11").Checked = True
        Ctl(Of ComboBox)(frm, "ComboBoxZone2").SelectedItem = Res("Cin1") & ":*"
        Ctl(Of CheckBox)(frm, "CheckBoxPagingZone21").Checked = True

        Assert.Equal(2, sd.Paging.Trigger)
        ' After the move, zone 1 holds 0 and zone 2 holds 1, with paging trigger 2; output 1
        ' belongs to zone 2 only.
        Assert.Equal({0, 1}, {sd.Paging(0), sd.Paging(1)})
        Assert.Equal({False, True}, {sd.Paging.PagingZone(0)(0), sd.Paging.PagingZone(1)(0)})
        Assert.False(Ctl(Of CheckBox)(frm, "CheckBoxPagingZone11").Checked)
        frm.Close()
        ' Reloading the saved setting checks that zone 2's selection and its output flag survive
        ' the file round trip.
        sd = SavedAndOpened(sd)
        Assert.Equal({0, 1}, {sd.Paging(0), sd.Paging(1)})
        Assert.True(sd.Paging.PagingZone(1)(0))
    End Sub

    <Fact>
    Public Sub TriggerCinMovesFromAnotherInput()
        ' Input 2 holds contact C1. Choosing "Cin1:*", the marked item for a contact another input
        ' holds, for input 1 must move C1 to input 1 and leave input 2 with no trigger.
        Dim sd As ClassSetData = Setting(ClassSetData.enumMODE.Matrix, GeneralConst.SubModeNetwork1, GeneralConst.ModuleD001)
        sd.Inputs(1).Trigger = GeneralConst.InputTriggerC1
        Dim frm As FormTrigger = Open(New FormTrigger, sd)

        Ctl(Of ComboBox)(frm, "ComboBoxTrigger1").SelectedItem = Res("Cin1") & ":*"

        Assert.Equal(GeneralConst.InputTriggerC1, sd.Inputs(0).Trigger)
        Assert.Equal(GeneralConst.InputTriggerNotUse, sd.Inputs(1).Trigger)
        Assert.Equal(Res("None"), Ctl(Of ComboBox)(frm, "ComboBoxTrigger2").SelectedItem)
        frm.Close()
        frm = Open(New FormTrigger, SavedAndOpened(sd))
        ' Once input 1 owns Cin1, its item is shown without the ":*" mark.
        Assert.Equal(Res("Cin1"), Ctl(Of ComboBox)(frm, "ComboBoxTrigger1").SelectedItem)
        frm.Close()
    End Sub

    <Fact>
    Public Sub ZpModeIsStoredForItsInput()
        Dim sd As ClassSetData = Setting(ClassSetData.enumMODE.Matrix, GeneralConst.SubModeNetwork2, GeneralConst.ModuleD001, GeneralConst.ModuleZp001)
        Dim frm As New FormZp
        ' Index is set before Open, because Load runs inside Open and fills the mode combo for
        ' that input.
        frm.Index = 2
        Open(frm, sd)
        Assert.Equal(Res("PagingPort"), Ctl(Of ComboBox)(frm, "ComboBoxMode").SelectedItem)

        Ctl(Of ComboBox)(frm, "ComboBoxMode").SelectedItem = Res("RingSignal")

        ' Choosing RingSignal stores mode 0 for input index 2, and the test also expects input
        ' index 0 to hold mode 1 afterwards.
        Assert.Equal(0, sd.Inputs(2).Zp001.OperationMode)
        Assert.Equal(1, sd.Inputs(0).Zp001.OperationMode)
        frm.Close()
        frm = New FormZp
        frm.Index = 2
        Open(frm, SavedAndOpened(sd))
        Assert.Equal(Res("RingSignal"), Ctl(Of ComboBox)(frm, "ComboBoxMode").SelectedItem)
        frm.Close()
    End Sub

    <Fact>
    Public Sub ZpOutClickTogglesTheInputsZone()
        ' Clicking the mark PictureBoxInZone23 must set sd.Inputs(1)(2) and turn the mark orange.
        ' The value survives a save, and clicking again on a reopened form clears it.
        Dim sd As ClassSetData = Setting(ClassSetData.enumMODE.Matrix, GeneralConst.SubModeNetwork2, GeneralConst.ModuleD001, GeneralConst.ModuleZp001)
        Dim frm As FormZpOut = Open(New FormZpOut, sd)
        Dim mark As PictureBox = Ctl(Of PictureBox)(frm, "PictureBoxInZone23")
        ' OnClick is protected, so it is invoked through reflection with empty event arguments.
        Dim onClick As MethodInfo = GetType(Control).GetMethod("OnClick", Flags)

        onClick.Invoke(mark, New Object() {EventArgs.Empty})

        Assert.True(sd.Inputs(1)(2))
        Assert.Equal(Color.Orange, mark.BackColor)
        frm.Close()
        Assert.True(SavedAndOpened(sd).Inputs(1)(2))
        frm = Open(New FormZpOut, sd)
        onClick.Invoke(Ctl(Of PictureBox)(frm, "PictureBoxInZone23"), New Object() {EventArgs.Empty})
        Assert.False(sd.Inputs(1)(2))
        frm.Close()
    End Sub

End Class
