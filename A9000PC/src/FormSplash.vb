''' <summary>
''' Start-up splash shown by Main before the settings window. Its art is not part of the sources,
''' so it is a blank placeholder that closes itself after a moment.
''' </summary>
Public Class FormSplash
    Inherits System.Windows.Forms.Form

    Private WithEvents TimerClose As System.Windows.Forms.Timer

    Public Sub New()
        MyBase.New()
        Me.FormBorderStyle = FormBorderStyle.None
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.ShowInTaskbar = False
        Me.Size = New Size(400, 240)
        Me.TimerClose = New System.Windows.Forms.Timer()
        Me.TimerClose.Interval = 1500
    End Sub

    Private Sub FormSplash_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        TimerClose.Start()
    End Sub

    Private Sub TimerClose_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerClose.Tick
        TimerClose.Stop()
        Me.Close()
    End Sub
End Class
