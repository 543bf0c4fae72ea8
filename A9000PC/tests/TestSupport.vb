Imports System.Collections.Generic
Imports System.Reflection
' The forms share one message-box-free UI thread and process-wide state, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module TestSupport
    ''' <summary>
    ''' Res reads ../resources relative to the current directory, as the program reads it relative
    ''' to its own folder.
    ''' </summary>
    Public Sub UseProgramFolder()
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
    End Sub

    ''' <summary>A new file name in a fresh temporary folder.</summary>
    Public Function TempFile(ByVal name As String) As String
        Dim dir As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), System.IO.Path.GetRandomFileName())
        System.IO.Directory.CreateDirectory(dir)
        Return System.IO.Path.Combine(dir, name)
    End Function
End Module

Public Module DialogAnswers
    ''' <summary>
    ''' Runs answer on every modal dialog (a form's ShowDialog or a MsgBox) that opens while body runs
    ''' on this thread, in the order they open, and returns the titles of those dialogs.
    ''' </summary>
    Public Function WhileAnswering(ByVal answer As Action(Of Form), ByVal body As Action) As List(Of String)
        Dim seen As New List(Of Form)
        Dim titles As New List(Of String)
        Dim timer As New Timer()
        timer.Interval = 50
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms
                                       If f.Modal AndAlso f.Visible AndAlso Not seen.Contains(f) Then
                                           seen.Add(f)
                                           titles.Add(f.Text)
                                           answer(f)
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Try
            body()
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
        Return titles
    End Function

    ''' <summary>Clicks the dialog's button whose text starts with caption (for example "Yes", "OK").</summary>
    Public Sub Click(ByVal dlg As Form, ByVal caption As String)
        For Each b As Button In ButtonsOf(dlg)
            If b.Visible AndAlso b.Text.Replace("&", "").StartsWith(caption, StringComparison.OrdinalIgnoreCase) Then
                b.PerformClick()
                Return
            End If
        Next
        dlg.Close()
    End Sub

    Private Function ButtonsOf(ByVal c As Control) As List(Of Button)
        Dim found As New List(Of Button)
        For Each child As Control In c.Controls
            If TypeOf child Is Button Then found.Add(CType(child, Button))
            found.AddRange(ButtonsOf(child))
        Next
        Return found
    End Function
End Module

''' <summary>
''' The forms as their callers open them. Controls are Friend, so they are reached by name through
''' reflection; the file layer is reached the same way.
''' </summary>
Public Module FormAccess
    Public Function Res(ByVal key As String) As String
        Return Resources.ResourceManager.CreateFileBasedResourceManager("MessageResource.en-US", "../resources", Nothing).GetString(key)
    End Function

    ''' <summary>A control or menu item of the form by its designer name.</summary>
    Public Function Ctl(Of T)(ByVal frm As Form, ByVal name As String) As T
        Return CType(frm.GetType().GetProperty(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(frm, Nothing), T)
    End Function

    ''' <summary>A cleared setting in mode/sub mode with the given modules in slots 1, 2, ...</summary>
    Public Function Setting(ByVal mode As Integer, ByVal subMode As Integer, ByVal ParamArray modules() As Integer) As ClassSetData
        Dim sd As New ClassSetData
        sd.Clear()
        sd.Mode = mode
        sd.SubMode = subMode
        For i As Integer = 0 To modules.Length - 1
            sd(i) = modules(i)
        Next
        sd.DevelopSlotSetModule()
        Return sd
    End Function

    ''' <summary>Shows the dialog with sd as its caller does and checks no message box came up.</summary>
    Public Function Open(Of T As Form)(ByVal frm As T, ByVal sd As ClassSetData) As T
        UseProgramFolder()
        CObj(frm).SetData = sd
        Assert.Empty(WhileAnswering(Sub(d) d.Close(), Sub() frm.Show()))
        Return frm
    End Function

    ''' <summary>The setting after File > Save and File > Open (.mtx or .mix by its mode).</summary>
    Public Function SavedAndOpened(ByVal sd As ClassSetData) As ClassSetData
        Dim setFile As Type = GetType(ClassSetData).Assembly.GetType("A9000_PC.ModuleSetFile")
        Dim kind As String = If(sd.Mode = ClassSetData.enumMODE.Mixer, "Mix", "Mtx")
        Dim args() As Object = {Nothing, sd}
        Assert.Equal(0, CInt(setFile.GetMethod("Write" & kind & "Data").Invoke(Nothing, args)))
        Dim back As New ClassSetData
        back.Clear()
        Dim readArgs() As Object = {args(0), back}
        Assert.Equal(0, CInt(setFile.GetMethod("Read" & kind & "Data").Invoke(Nothing, readArgs)))
        Return back
    End Function
End Module
