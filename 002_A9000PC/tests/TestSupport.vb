Imports System.Collections.Generic
' The forms share one message-box-free UI thread and process-wide state, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module TestSupport
    ''' <summary>
    ''' GetMessageResource reads ../resources relative to the current directory, as the program does
    ''' when it is started from its output folder.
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
