''' <summary>
''' EVENT(MTX) as FormConfig opens it, driven through its Use combos; a new Use leaves the event
''' with a trigger from its list and no selection naming an event that is no longer in use.
''' </summary>
Public Class EventTests

    <Fact>
    Public Sub BgmEndStartsOnCin1()
        Dim sd As ClassSetData = Setting(ClassSetData.enumMODE.Matrix, GeneralConst.SubModeOrigin, GeneralConst.ModuleD001)
        Dim frm As FormEvent = Open(New FormEvent, sd)

        Ctl(Of ComboBox)(frm, "ComboBoxUse1").SelectedItem = Res("BgmEnd")

        Assert.Equal(2, sd.Events(0).Trigger)
        Assert.Equal(Res("Cin1"), Ctl(Of ComboBox)(frm, "ComboBoxTrigger1").SelectedItem)
        frm.Close()
    End Sub

    <Fact>
    Public Sub EventSetToNoneLeavesBaseSelections()
        Dim sd As ClassSetData = Setting(ClassSetData.enumMODE.Matrix, GeneralConst.SubModeOrigin, GeneralConst.ModuleD001)
        ' Events 1 and 3 are real-time on In1 with priority 8, so Base event 4 may select them.
        sd.Inputs(0).Priority = GeneralConst.PriorityNo8
        sd.Events(0).Use = 1
        sd.Events(2).Use = 1
        sd.Events(3).Use = 3
        sd.Events(3).Selection(0) = 1
        sd.Events(3).Selection(1) = 3
        Dim frm As FormEvent = Open(New FormEvent, sd)

        Ctl(Of ComboBox)(frm, "ComboBoxUse1").SelectedItem = Res("None")

        Assert.Equal(Res("None"), Ctl(Of ComboBox)(frm, "ComboBoxEventSelection041").SelectedItem)
        frm.Close()
        Dim back As ClassSetData = SavedAndOpened(sd)
        Assert.Equal(0, back.Events(0).Use)
        Assert.DoesNotContain(1, {back.Events(3).Selection(0), back.Events(3).Selection(1), back.Events(3).Selection(2), back.Events(3).Selection(3)})
    End Sub

End Class
