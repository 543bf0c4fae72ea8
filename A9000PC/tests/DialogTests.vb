Imports System.Collections.Generic
Imports System.Linq
Imports System.Reflection

''' <summary>
''' The setting dialogs as FormConfig and FormFishBone open them (New FormX, SetData, shown so Load
''' runs), driven through their controls. Controls are Friend, so they are reached by name through
''' reflection. Each test also writes the setting with the file layer and reads it back.
''' </summary>
Public Class DialogTests

    ''' <summary>
    ''' OnClick is a protected instance method of Control, so it is found only with NonPublic and
    ''' Instance.
    ''' </summary>
    Private Const Flags As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance

    Private Shared Function Items(ByVal cmb As ComboBox) As String()
        ' Copies the combo's items into an array so that they can be compared in order with an
        ' expected array.
        Return cmb.Items.Cast(Of String)().ToArray()
    End Function

    ''' <summary>Clicks a control the way the mouse does, raising the Click its form handles.</summary>
    Private Shared Sub ClickOn(ByVal c As Control)
        ' PictureBox has no PerformClick, so invoking the protected OnClick is how Click is raised
        ' on it and reaches the form's handler.
        GetType(Control).GetMethod("OnClick", Flags).Invoke(c, New Object() {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub DelayPairIsCutTo40ms()
        Dim sd As ClassSetData = Setting(ClassSetData.enumMODE.Matrix, GeneralConst.SubModeOrigin)
        sd.Outputs(0).Delay.Time = 0
        sd.Outputs(1).Delay.Time = 20
        Dim frm As FormDelay = Open(New FormDelay, sd)

        ' With output 1 at 0 and output 2 at 20, choosing 30 for output 1 brings output 2 down to
        ' 10, so the pair totals 40 ms.
        Ctl(Of ComboBox)(frm, "ComboBoxDelayTime1").SelectedItem = "30" & Res("Msec")

        Assert.Equal(10, sd.Outputs(1).Delay.Time)
        Assert.Equal("10" & Res("Msec"), Ctl(Of ComboBox)(frm, "ComboBoxDelayTime2").SelectedItem)
        frm.Close()
        ' Reopening with the setting written and read back checks that both delays survive the
        ' file.
        frm = Open(New FormDelay, SavedAndOpened(sd))
        Assert.Equal("30" & Res("Msec"), Ctl(Of ComboBox)(frm, "ComboBoxDelayTime1").SelectedItem)
        Assert.Equal("10" & Res("Msec"), Ctl(Of ComboBox)(frm, "ComboBoxDelayTime2").SelectedItem)
        frm.Close()
    End Sub

    <Fact>
    Public Sub AnRangeListsKeepMinBelowMax()
        Dim sd As ClassSetData = Setting(ClassSetData.enumMODE.Matrix, GeneralConst.SubModeOrigin, GeneralConst.ModuleAn001)
        sd.Inputs(0).An001.OnOff = True
        sd.Inputs(0).An001.Minimum = 0
        sd.Inputs(0).An001.Maxmum = 5
        Dim frm As New FormAn
        frm.Index = 0
        Open(frm, sd)
        Dim db As String = Res("Db")

        ' Each list leaves out values that would break min below max: with max at -9 dB, min
        ' offers only -12, -15 and -18; with min at -12, max offers 0 down to -9.
        Ctl(Of ComboBox)(frm, "ComboBoxRangeMax").SelectedItem = "-9" & db
        Assert.Equal({"-12" & db, "-15" & db, "-18" & db}, Items(Ctl(Of ComboBox)(frm, "ComboBoxRangeMin")))
        Ctl(Of ComboBox)(frm, "ComboBoxRangeMin").SelectedItem = "-12" & db

        Assert.Equal({"0" & db, "-3" & db, "-6" & db, "-9" & db}, Items(Ctl(Of ComboBox)(frm, "ComboBoxRangeMax")))
        frm.Close()
        Dim back As ClassSetData = SavedAndOpened(sd)
        Assert.Equal(2, back.Inputs(0).An001.Maxmum)
        Assert.Equal(2, back.Inputs(0).An001.Minimum)
    End Sub

    <Fact>
    Public Sub AnOnTurnsOffTheAnWhoseOutputIsItsMonitor()
        Dim sd As ClassSetData = Setting(ClassSetData.enumMODE.Matrix, GeneralConst.SubModeOrigin, GeneralConst.ModuleAn001, GeneralConst.ModuleAn001)
        ' In3 has AN on output 2; In1 kept output 2 as its monitor while its AN was off.
        sd.Inputs(2).An001.OnOff = True
        sd.Inputs(2).An001.OutputCh = 1
        sd.Inputs(0).An001.MonitorOut = 1
        Dim frm As New FormAn
        frm.Index = 0
        Open(frm, sd)

        ' In3's AN already drives output 2, which In1 holds as its monitor, so turning In1's AN on
        ' switches In3's AN off while In1 keeps its monitor.
        Ctl(Of CheckBox)(frm, "CheckBoxAnOn").Checked = True

        Assert.True(sd.Inputs(0).An001.OnOff)
        Assert.Equal(1, sd.Inputs(0).An001.MonitorOut)
        Assert.False(sd.Inputs(2).An001.OnOff)
        frm.Close()
    End Sub

    <Fact>
    Public Sub CinNewUseReleasesEventTrigger()
        Dim sd As ClassSetData = Setting(ClassSetData.enumMODE.Matrix, GeneralConst.SubModeOrigin, GeneralConst.ModuleD001)
        sd.Events(0).Use = 1
        sd.Events(0).Trigger = 2    ' Cin1
        Dim frm As FormCin = Open(New FormCin, sd)
        Dim use1 As ComboBox = Ctl(Of ComboBox)(frm, "ComboBoxUse1")
        ' Event 1 is triggered by Cin1, so EVENT heads the Use list of Cin1; choosing another use
        ' sets the trigger to 0, and None heads the list again.
        Assert.Equal("EVENT", use1.Items(0))

        use1.SelectedItem = Res("VolumeUp")

        Assert.Equal(0, sd.Events(0).Trigger)
        Assert.Equal(Res("None"), use1.Items(0))
        Assert.Equal(Res("In1"), Ctl(Of ComboBox)(frm, "ComboBoxChSel1").SelectedItem)
        frm.Close()
        Dim back As ClassSetData = SavedAndOpened(sd)
        Assert.Equal(1, back.Cins(0).Use)
        Assert.Equal(0, back.Events(0).Trigger)
    End Sub

    <Fact>
    Public Sub CoutChOnDefaultsToOut1WithoutInputs()
        Dim sd As ClassSetData = Setting(ClassSetData.enumMODE.Mixer, GeneralConst.SubModeOrigin)
        Dim frm As FormCout = Open(New FormCout, sd)

        ' In mixer mode with no input module, ChOn has no input to pick, so the channel falls back
        ' to Out1, stored as Use 3 and Selection 8.
        Ctl(Of ComboBox)(frm, "ComboBoxUse2").SelectedItem = Res("ChOn")

        Assert.Equal(Res("Out1"), Ctl(Of ComboBox)(frm, "ComboBoxChBank2").SelectedItem)
        frm.Close()
        Dim back As ClassSetData = SavedAndOpened(sd)
        Assert.Equal(3, back.Couts(1).Use)
        Assert.Equal(8, back.Couts(1).Selection)
    End Sub

    <Fact>
    Public Sub CompInLinkedPartnerFollowsInMixer()
        Dim sd As ClassSetData = Setting(ClassSetData.enumMODE.Mixer, GeneralConst.SubModeOrigin, GeneralConst.ModuleD001)
        sd.Inputs.StereoLink(0) = True
        sd.Inputs.StereoLink(1) = True
        Dim frm As FormCompIn = Open(New FormCompIn, sd)

        ' Inputs 1 and 2 are stereo linked in mixer mode, so the ratio chosen for input 1 is
        ' copied to input 2 and input 2's combo is locked.
        Ctl(Of ComboBox)(frm, "ComboBoxRatio1").SelectedItem = Res("Compressor3")

        Assert.Equal(Res("Compressor3"), Ctl(Of ComboBox)(frm, "ComboBoxRatio2").SelectedItem)
        Assert.False(Ctl(Of ComboBox)(frm, "ComboBoxRatio2").Enabled)
        frm.Close()
        Assert.Equal(3, SavedAndOpened(sd).Inputs(1).D001.Compressor.Depth)
    End Sub

    <Fact>
    Public Sub CompOutLinkedPartnerFollowsInMixer()
        Dim sd As ClassSetData = Setting(ClassSetData.enumMODE.Mixer, GeneralConst.SubModeOrigin)
        sd.Outputs.StereoLink(0) = True
        sd.Outputs.StereoLink(1) = True
        Dim frm As FormCompOut = Open(New FormCompOut, sd)

        Ctl(Of ComboBox)(frm, "ComboBoxRatio1").SelectedItem = Res("Compressor2")

        Assert.Equal(Res("Compressor2"), Ctl(Of ComboBox)(frm, "ComboBoxRatio2").SelectedItem)
        frm.Close()
        Assert.Equal(2, SavedAndOpened(sd).Outputs(1).Compressor.Depth)
    End Sub

    <Fact>
    Public Sub RemoteVolumeWithoutChannelFallsBackToNone()
        ' Single Output: the main body brings Out1 only and no module brings inputs.
        Dim sd As ClassSetData = Setting(ClassSetData.enumMODE.Matrix, GeneralConst.SubModeNetwork1)
        Dim frm As FormRemote = Open(New FormRemote, sd)

        ' RemoteVolume needs a channel; with none available the choice is undone to None with Use
        ' 0, and the volume combo stays hidden.
        Ctl(Of ComboBox)(frm, "ComboBoxType2").SelectedItem = Res("RemoteVolume")

        Assert.Equal(0, sd.Remotes(1).Use)
        Assert.Equal(Res("None"), Ctl(Of ComboBox)(frm, "ComboBoxType2").SelectedItem)
        Assert.False(Ctl(Of ComboBox)(frm, "ComboBoxVolume2").Visible)
        frm.Close()
    End Sub

    <Fact>
    Public Sub RemoteZmRowsShowUseChannelAndStep()
        Dim sd As ClassSetData = Setting(ClassSetData.enumMODE.Matrix, GeneralConst.SubModeNetwork1)
        Dim frm As FormRemote = Open(New FormRemote, sd)

        ' Choosing Zm9001 shows the ZM input rows; the channel combo stays hidden until a use is
        ' chosen, and the step then starts at 0.5 dB.
        Ctl(Of ComboBox)(frm, "ComboBoxType1").SelectedItem = Res("Zm9001")
        Assert.True(Ctl(Of Panel)(frm, "PanelZmIn16").Visible)
        Assert.False(Ctl(Of ComboBox)(frm, "ComboBoxZmInChBank11").Visible)
        Ctl(Of ComboBox)(frm, "ComboBoxZmInUse11").SelectedItem = Res("VolumeUp")

        ' No input is enabled, so the channel falls back to Out1.
        Assert.Equal(Res("Out1"), Ctl(Of ComboBox)(frm, "ComboBoxZmInChBank11").SelectedItem)
        Assert.Equal("0.5" & Res("Db"), Ctl(Of ComboBox)(frm, "ComboBoxZmInStep11").SelectedItem)
        frm.Close()
        frm = Open(New FormRemote, SavedAndOpened(sd))
        Assert.Equal(Res("Zm9001"), Ctl(Of ComboBox)(frm, "ComboBoxType1").SelectedItem)
        Assert.Equal(Res("VolumeUp"), Ctl(Of ComboBox)(frm, "ComboBoxZmInUse11").SelectedItem)
        Assert.Equal(Res("Out1"), Ctl(Of ComboBox)(frm, "ComboBoxZmInChBank11").SelectedItem)
        frm.Close()
    End Sub

    <Fact>
    Public Sub EventSelectionAfterNoneIsForcedToNone()
        Dim sd As ClassSetData = Setting(ClassSetData.enumMODE.Matrix, GeneralConst.SubModeOrigin, GeneralConst.ModuleD001)
        ' Events 2 and 3 are real-time on In1 with priority 8, so Base events may select them.
        sd.Inputs(0).Priority = GeneralConst.PriorityNo8
        sd.Events(1).Use = 1
        sd.Events(2).Use = 1
        sd.Events(0).Use = 3
        sd.Events(0).Selection(0) = 2
        Dim frm As FormEvent = Open(New FormEvent, sd)
        Dim third As ComboBox = Ctl(Of ComboBox)(frm, "ComboBoxEventSelection013")
        Assert.Equal(Res("Event") & "2", Ctl(Of ComboBox)(frm, "ComboBoxEventSelection011").SelectedItem)
        Assert.True(third.Visible)

        ' The second slot is None, so a choice made in the third slot after it is forced back to
        ' None and stored as 0.
        third.SelectedItem = Res("Event") & "3"

        Assert.Equal(0, sd.Events(0).Selection(2))
        Assert.Equal(Res("None"), third.SelectedItem)
        frm.Close()
    End Sub

    <Fact>
    Public Sub EventUseAndOutputGridHandlers()
        Dim sd As ClassSetData = Setting(ClassSetData.enumMODE.Matrix, GeneralConst.SubModeOrigin, GeneralConst.ModuleD001)
        sd.Events(0).Trigger = 5    ' left over while the event was not in use
        Dim frm As FormEvent = Open(New FormEvent, sd)
        Dim out2 As PictureBox = Ctl(Of PictureBox)(frm, "PictureBoxInOut012")
        Assert.False(out2.Visible)

        ' Choosing Route clears the trigger left from before and shows the input combo and the
        ' output grid.
        Ctl(Of ComboBox)(frm, "ComboBoxUse1").SelectedItem = Res("Route")
        Assert.Equal(0, sd.Events(0).Trigger)
        Assert.True(Ctl(Of ComboBox)(frm, "ComboBoxInput1").Visible)
        Assert.True(out2.Visible)
        ' One click turns output 2 on and paints it orange; after the file round trip another
        ' click turns it off again, and it shows white.
        ClickOn(out2)

        Assert.True(sd.Events(0).Output(1))
        Assert.Equal(Color.Orange, out2.BackColor)
        frm.Close()
        frm = Open(New FormEvent, SavedAndOpened(sd))
        out2 = Ctl(Of PictureBox)(frm, "PictureBoxInOut012")
        Assert.Equal(Res("Route"), Ctl(Of ComboBox)(frm, "ComboBoxUse1").SelectedItem)
        Assert.Equal(Color.Orange, out2.BackColor)
        ClickOn(out2)
        Assert.Equal(Color.White, out2.BackColor)
        frm.Close()
    End Sub

    <Fact>
    Public Sub WarningIOConfCloseOffersYesSceneNo()
        UseProgramFolder()
        Dim buttons As String() = Nothing
        Dim accept As String = Nothing
        Dim ret As DialogResult
        Dim titles As List(Of String) = WhileAnswering(
            Sub(d)
                ' Only visible buttons are read, with ampersands removed and sorted by text, so
                ' the comparison does not depend on layout order.
                buttons = d.Controls.OfType(Of Button)().Where(Function(b) b.Visible).Select(Function(b) b.Text.Replace("&", "")).OrderBy(Function(s) s).ToArray()
                accept = CType(d.AcceptButton, Button).Text
                ' Clicking Scene ends the dialog with OK, and No is the accept button, so Enter
                ' would answer No.
                Click(d, "Scene")
            End Sub,
            Sub() ret = ShowWarning(FormWarning.enumWarning.IOConfClose, Nothing))

        Assert.Equal({Res("Warning IOConfClose Title")}, titles)
        Assert.Equal({"No(N)", "Scene(S)", "Yes(Y)"}, buttons)
        Assert.Equal("No(&N)", accept)
        Assert.Equal(DialogResult.OK, ret)
    End Sub

    <Fact>
    Public Sub WarningSubModeAsksToChangeTheSubMode()
        UseProgramFolder()
        Dim question As String = Nothing
        WhileAnswering(Sub(d)
                           ' Label3 carries the question, which for the SubMode warning must be
                           ' the Warning SubMode3 text.
                           question = Ctl(Of Label)(d, "Label3").Text
                           Click(d, "No")
                       End Sub, Sub() ShowWarning(FormWarning.enumWarning.SubMode, Nothing))

        Assert.Equal(Res("Warning SubMode3"), question)
    End Sub

End Class
