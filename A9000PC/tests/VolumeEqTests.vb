Imports System.Reflection

''' <summary>
''' The volume, EQ and crosspoint dialogs as FormFishBone opens them (New, SetData, Index, shown so
''' Load runs), driven through their controls. Controls are Friend and handlers Private, so both
''' are reached through reflection; mouse events are raised on the control itself so that the
''' handler the form wires (Handles or AddHandler) runs.
''' </summary>
Public Class VolumeEqTests

    Private Const Flags As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance

    Private Shared Function Field(Of T)(ByVal frm As Form, ByVal name As String) As T
        Return CType(frm.GetType().GetField(name, Flags).GetValue(frm), T)
    End Function

    Private Shared Sub Raise(ByVal c As Control, ByVal method As String, ByVal e As EventArgs)
        GetType(Control).GetMethod(method, Flags).Invoke(c, New Object() {e})
    End Sub

    Private Shared Function Mouse(ByVal x As Integer, ByVal y As Integer) As MouseEventArgs
        Return New MouseEventArgs(MouseButtons.Left, 1, x, y, 0)
    End Function

    ''' <summary>
    ''' Settings with a D-001 in slot 1 (inputs 1 and 2) and the main body's two outputs.
    ''' </summary>
    Private Shared Function NewSetData(ByVal mode As Integer) As ClassSetData
        UseProgramFolder()
        Dim sd As New ClassSetData
        sd.Clear()
        sd.Mode = mode
        sd.SlotModule(0) = ModuleCommon.GeneralConst.ModuleD001
        sd.DevelopSlotSetModule()
        Return sd
    End Function

    ''' <summary>A left-button drag of a fader tick: press, move by dy pixels, release.</summary>
    Private Shared Sub Drag(ByVal tick As Control, ByVal dy As Integer)
        Raise(tick, "OnMouseDown", Mouse(5, 5))
        Raise(tick, "OnMouseMove", Mouse(5, 5 + dy))
        Raise(tick, "OnMouseUp", Mouse(5, 5 + dy))
    End Sub

    <Fact>
    Public Sub VolumeInDragMovesLinkedPairButNotItsOddChannel()
        Dim sd As ClassSetData = NewSetData(ClassSetData.enumMODE.Mixer)
        sd.Inputs.StereoLink(0) = True
        sd.Inputs.StereoLink(1) = True
        Dim frm As New FormVolumeIn
        frm.SetData = sd
        frm.Show()

        ' 141 (0 dB) is 254 px down; 30 px up is 20 steps of 1.5 px.
        Drag(Ctl(Of PictureBox)(frm, "PictureBoxTick1"), -30)
        Assert.Equal(161, sd.Inputs(0).Volume.Level)
        Assert.Equal(161, sd.Inputs(1).Volume.Level)
        Assert.Equal("10.0dB", Ctl(Of Label)(frm, "LabelVol2").Text)

        Drag(Ctl(Of PictureBox)(frm, "PictureBoxTick2"), 60)
        Assert.Equal(161, sd.Inputs(1).Volume.Level)

        frm.Close()
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub VolumeInClickAtEitherEndKeepsTheLevelInRange()
        Dim sd As ClassSetData = NewSetData(ClassSetData.enumMODE.Matrix)
        sd.Inputs(0).Volume.Level = 0
        sd.Inputs(1).Volume.Level = 161
        Dim frm As New FormVolumeIn
        frm.SetData = sd
        frm.Show()

        ' Input 1 is at -INF: a click below its tick; input 2 is at the top: a click above it.
        Dim tick As PictureBox = Ctl(Of PictureBox)(frm, "PictureBoxTick1")
        Raise(Ctl(Of Panel)(frm, "PanelVol1"), "OnMouseDown", Mouse(tick.Left + 1, tick.Bottom))
        Raise(Ctl(Of Panel)(frm, "PanelVol1"), "OnClick", EventArgs.Empty)
        tick = Ctl(Of PictureBox)(frm, "PictureBoxTick2")
        Raise(Ctl(Of Panel)(frm, "PanelVol2"), "OnMouseDown", Mouse(tick.Left + 1, tick.Top - 1))
        Raise(Ctl(Of Panel)(frm, "PanelVol2"), "OnClick", EventArgs.Empty)

        Assert.Equal(0, sd.Inputs(0).Volume.Level)
        Assert.Equal(161, sd.Inputs(1).Volume.Level)
        frm.Close()
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub VolumeFormsWithoutSetupDataIgnoreATickRelease()
        For Each frm As Form In New Form() {New FormVolumeIn, New FormVolumeOut}
            frm.Show()
            Raise(Ctl(Of PictureBox)(frm, "PictureBoxTick1"), "OnMouseUp", Mouse(5, 5))
            frm.Close()
            frm.Dispose()
        Next
    End Sub

    <Fact>
    Public Sub VolumeOutDragEndsOnMouseUp()
        Dim sd As ClassSetData = NewSetData(ClassSetData.enumMODE.Matrix)
        Dim frm As New FormVolumeOut
        frm.SetData = sd
        frm.Show()
        Dim tick As PictureBox = Ctl(Of PictureBox)(frm, "PictureBoxTick1")
        Dim before As Integer = sd.Outputs(0).Volume.Level

        Drag(tick, -15)
        Assert.Equal(before + 10, sd.Outputs(0).Volume.Level)

        ' Without a press the pointer moves nothing.
        Raise(tick, "OnMouseMove", Mouse(5, 50))
        Assert.Equal(before + 10, sd.Outputs(0).Volume.Level)

        frm.Close()
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub EqInRefusesSecondHpf()
        Dim sd As ClassSetData = NewSetData(ClassSetData.enumMODE.Matrix)
        Dim frm As New FormEqIn
        frm.Index = 0
        frm.SetData = sd
        frm.Show()

        ' Type lists are in table order: 0 Through, 1 PEQ, 2 HPF, 3 LPF.
        Ctl(Of ComboBox)(frm, "ComboBoxType1").SelectedIndex = 2
        Ctl(Of ComboBox)(frm, "ComboBoxType2").SelectedIndex = 2
        Assert.Equal(0, Ctl(Of ComboBox)(frm, "ComboBoxType2").SelectedIndex)

        ' The new HPF row shows a frequency of the HPF list, and SAVE stores it.
        Assert.True(Ctl(Of ComboBox)(frm, "ComboBoxFreq1").SelectedIndex >= 0)
        Ctl(Of Button)(frm, "ButtonSave").PerformClick()
        Assert.InRange(sd.Inputs(0).D001.Filter.Hpf, 1, 14)

        frm.Close()
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub EqOutSpeakerEqLimitsPeqRows()
        Dim sd As ClassSetData = NewSetData(ClassSetData.enumMODE.Matrix)
        Dim frm As New FormEqOut
        frm.Index = 0
        frm.SetData = sd
        frm.Show()

        ' Speaker EQ 2 (index 1) leaves room for three PEQ rows.
        Ctl(Of ComboBox)(frm, "ComboBoxSpeakerEq").SelectedIndex = 1
        Assert.Equal(1, sd.Outputs(0).SpeakerEq)
        For i As Integer = 1 To 4
            Ctl(Of ComboBox)(frm, "ComboBoxType" & i).SelectedIndex = 1
        Next
        Assert.Equal(1, Ctl(Of ComboBox)(frm, "ComboBoxType3").SelectedIndex)
        Assert.Equal(0, Ctl(Of ComboBox)(frm, "ComboBoxType4").SelectedIndex)

        ' Closing with unsaved rows asks first.
        Dim titles = WhileAnswering(Sub(d) Click(d, "Save"), Sub() frm.Close())
        Assert.Equal(1, titles.Count)
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub CrosspointClickChoosesPointAndPanelClickSetsItsGain()
        Dim sd As ClassSetData = NewSetData(ClassSetData.enumMODE.Mixer)
        Dim frm As New FormCrosspoint
        frm.SetData = sd
        frm.Show()
        Dim panel As Panel = Ctl(Of Panel)(frm, "PanelCrossPointGain")
        Assert.False(panel.Visible)

        ' In2 to Out1.
        Raise(Ctl(Of PictureBox)(frm, "PictureBoxInOut21"), "OnClick", EventArgs.Empty)
        Assert.Equal(21, Field(Of Integer)(frm, "m_SettingNo"))
        Assert.True(panel.Visible)
        Assert.Equal(Color.Red, Ctl(Of PictureBox)(frm, "PictureBoxInOut21").BackColor)

        ' A press above the tick raises the level by one step (2 = 1 dB).
        Dim level As Integer = sd.Inputs(1).CrossPoint.Level(0)
        Dim tick As PictureBox = Ctl(Of PictureBox)(frm, "PictureBoxSetTick")
        Raise(panel, "OnMouseDown", Mouse(tick.Left + 2, tick.Top - 10))
        Raise(panel, "OnClick", EventArgs.Empty)
        Assert.Equal(level + 2, sd.Inputs(1).CrossPoint.Level(0))
        Assert.Equal(level, sd.Inputs(0).CrossPoint.Level(0))

        frm.Close()
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub CrosspointClickAtEitherEndKeepsTheGainInRange()
        Dim sd As ClassSetData = NewSetData(ClassSetData.enumMODE.Mixer)
        sd.Inputs(0).CrossPoint.Level(0) = 0
        sd.Inputs(1).CrossPoint.Level(0) = 161
        Dim frm As New FormCrosspoint
        frm.SetData = sd
        frm.Show()
        Dim panel As Panel = Ctl(Of Panel)(frm, "PanelCrossPointGain")
        Dim tick As PictureBox = Ctl(Of PictureBox)(frm, "PictureBoxSetTick")

        ' In1 to Out1 is at -INF: a press below its tick's top; In2 to Out1 is at the top: a press
        ' on its tick's top.
        Raise(Ctl(Of PictureBox)(frm, "PictureBoxInOut11"), "OnClick", EventArgs.Empty)
        Raise(panel, "OnMouseDown", Mouse(tick.Left + 2, tick.Top + 2))
        Raise(panel, "OnClick", EventArgs.Empty)
        Raise(Ctl(Of PictureBox)(frm, "PictureBoxInOut21"), "OnClick", EventArgs.Empty)
        Raise(panel, "OnMouseDown", Mouse(tick.Left + 2, tick.Top))
        Raise(panel, "OnClick", EventArgs.Empty)

        Assert.Equal(0, sd.Inputs(0).CrossPoint.Level(0))
        Assert.Equal(161, sd.Inputs(1).CrossPoint.Level(0))
        frm.Close()
        frm.Dispose()
    End Sub

    ''' <summary>
    ''' ADJUST reaches FormConfig.Send through Owner.Owner, so the dialog is opened from FormFishBone
    ''' opened from FormConfig. The serial stand-in prints each frame it is sent and answers with
    ''' ControlEnd; the dialog is usable again after the last one.
    ''' </summary>
    <Fact>
    Public Sub VolumeInAdjustSendsOneFramePerSetting()
        UseProgramFolder()
        Dim cfg As New FormConfig
        cfg.Show()
        Ctl(Of ComboBox)(cfg, "ComboBoxModelSelect").SelectedIndex = 2
        Ctl(Of ComboBox)(cfg, "ComboBoxMode").SelectedIndex = 0
        Ctl(Of ComboBox)(cfg, "ComboBoxModule1").SelectedIndex = 0
        Dim sd As ClassSetData = Field(Of ClassSetData)(cfg, "m_SetData")
        Assert.Equal(ModuleCommon.GeneralConst.ModuleD001, CType(sd.InputSetModule(1), ModuleCommon.GeneralConst))
        sd.Inputs(1).Volume.Level = 100
        sd.Inputs(1).D001.PhantomPower = True

        Dim fish As New FormFishBone
        fish.SetData = sd
        fish.Show(cfg)
        Dim frm As New FormVolumeIn
        frm.SetData = sd
        frm.Show(fish)

        Dim output As New System.IO.StringWriter
        Dim stdout As System.IO.TextWriter = Console.Out
        Console.SetOut(output)
        Try
            Ctl(Of Button)(frm, "ButtonAdjust").PerformClick()
            Dim limit As Date = Date.Now.AddSeconds(10)
            Do
                Application.DoEvents()
            Loop Until (frm.Enabled And Field(Of ClassAdjustsData)(frm, "m_AdjustData").Count = 0) Or Date.Now > limit
        Finally
            Console.SetOut(stdout)
        End Try

        ' Six settings for each of the two D-001 inputs; In2 is channel 01.
        Dim frames As String() = Array.FindAll(output.ToString().Split(New Char() {ChrW(10)}), _
                                               Function(l) l.StartsWith("StrSendData:"))
        Assert.Equal(12, frames.Length)
        Assert.Contains(frames, Function(l) l.Contains("command=01 length=02 data=01 01"))
        Assert.Contains(frames, Function(l) l.Contains("command=02 length=02 data=01 64"))
        Assert.True(frm.Enabled)

        frm.Close()
        fish.Close()
        WhileAnswering(Sub(d) Click(d, "Yes"), Sub() cfg.Close())
        frm.Dispose()
        fish.Dispose()
        cfg.Dispose()
    End Sub

End Class
