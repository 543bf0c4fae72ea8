Imports System.Collections.Generic
Imports System.Reflection

''' <summary>
''' The scene dialog as the LOAD(MIX) buttons open it: New FormSaveLoad with SetData and SceneIndex
''' of a mixer setting. Its controls are Friend, so they are reached through reflection.
''' </summary>
Public Class SaveLoadTests

    ''' <summary>Clicks the "No.n" label of scene n, which selects that scene.</summary>
    Private Shared Sub SelectScene(ByVal frm As Form, ByVal n As Integer)
        ' Scene labels are numbered from 1. OnClick is protected, so it is called through
        ' reflection, and the label's click handler selects the scene.
        Dim lbl As Label = Ctl(Of Label)(frm, "LabelScene" & n)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(lbl, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>Presses the button, answering Yes to the question; a notice without Yes is closed.</summary>
    Private Shared Function Press(ByVal frm As Form, ByVal button As String) As List(Of String)
        ' Returns the titles of every dialog the click showed. The load test counts them.
        Return DialogAnswers.WhileAnswering(Sub(d) DialogAnswers.Click(d, "Yes"), Sub() Ctl(Of Button)(frm, button).PerformClick())
    End Function

    ''' <summary>
    ''' SetData, SceneIndex and Editing are set before Show, so that Load sees them, as it does when
    ''' the LOAD(MIX) buttons open the dialog.
    ''' </summary>
    Private Shared Function OpenDialog(ByVal sd As ClassSetData) As FormSaveLoad
        Dim frm As New FormSaveLoad()
        frm.SetData = sd
        frm.SceneIndex = sd.SceneIndex
        ' The load test expects a successful load to clear this flag.
        frm.Editing = True
        frm.Show()
        Return frm
    End Function

    ''' <summary>
    ''' A cleared setting in mixer mode, because the dialog works on mixer scenes.
    ''' </summary>
    Private Shared Function Mixer() As ClassSetData
        Dim sd As New ClassSetData
        sd.Clear()
        sd.Mode = ClassSetData.enumMODE.Mixer
        Return sd
    End Function

    <Fact>
    Public Sub SavedSceneLoadsBackAfterYes()
        TestSupport.UseProgramFolder()
        Dim sd As ClassSetData = Mixer()
        sd.Inputs(0).Ducker.Depth = 10
        Dim frm As FormSaveLoad = OpenDialog(sd)
        Try
            ' Scene 1 is saved with depth 10 and scene 2 with depth 20. Loading scene 1 must bring
            ' 10 back into sd and leave scene 2 at 20.
            SelectScene(frm, 1)
            Press(frm, "ButtonSave")
            sd.Inputs(0).Ducker.Depth = 20
            SelectScene(frm, 2)
            Press(frm, "ButtonSave")

            SelectScene(frm, 1)
            Dim titles As List(Of String) = Press(frm, "ButtonLoad")

            ' Loading shows two dialogs, counted by their titles.
            Assert.Equal(2, titles.Count)
            Assert.Equal(10, sd.Inputs(0).Ducker.Depth)
            Assert.Equal(20, sd.Scenes(1).Inputs(0).Ducker.Depth)
            ' SceneIndex is zero-based, so scene 1 gives 0.
            Assert.Equal(0, sd.SceneIndex)
            Assert.False(frm.Editing)
        Finally
            frm.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub DeletedSceneIsBackToDefault()
        TestSupport.UseProgramFolder()
        Dim sd As ClassSetData = Mixer()
        sd.Inputs(0).Ducker.Depth = 10
        Dim frm As FormSaveLoad = OpenDialog(sd)
        Try
            ' Scene 3 is saved and then renamed. Deleting it must reset its data to a cleared
            ' ClassSceneData, restore the name "SCENE3", set SceneIndex to -1 and clear the delete
            ' box.
            SelectScene(frm, 3)
            Press(frm, "ButtonSave")
            Ctl(Of TextBox)(frm, "TextBoxSceneName3").Text = "LOBBY"
            ' Typing in the name box writes the name into sd.Scenes at once; scene 3 is at index
            ' 2.
            Assert.Equal("LOBBY", sd.Scenes.Name(2))

            Ctl(Of CheckBox)(frm, "CheckBoxDeleteScene3").Checked = True
            Ctl(Of Button)(frm, "ButtonDelete").PerformClick()

            Dim empty As New ClassSceneData
            empty.Clear()
            Assert.True(sd.Scenes(2).Equal(empty))
            Assert.Equal("SCENE3", sd.Scenes.Name(2))
            Assert.Equal(-1, sd.SceneIndex)
            Assert.False(Ctl(Of CheckBox)(frm, "CheckBoxDeleteScene3").Checked)
        Finally
            frm.Dispose()
        End Try
    End Sub

End Class
