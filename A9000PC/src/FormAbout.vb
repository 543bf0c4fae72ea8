''' <summary>
''' Shows an About window whose size is clamped to the screen limits in ModuleCommon. Its title and
''' version label come from the message resources returned by ModuleMain.GetMessageResource.
''' </summary>
Public Class FormAbout
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' Must run after InitializeComponent, because it reads and sets the size and the label
        ' that the designer code creates.
        InitFormControls()
    End Sub

    Private Sub InitFormControls()
        Dim resource As Resources.ResourceManager = ModuleMain.GetMessageResource()

        Dim version() As String
        Dim code As String

        ' Shrinking a dimension also moves that edge to 0, so the window starts at the screen
        ' origin on that axis.
        If Me.Width > ModuleCommon.SCREEN_WIDTH Then
            Me.Width = ModuleCommon.SCREEN_WIDTH
            Me.Left = 0
        End If
        If Me.Height > ModuleCommon.SCREEN_HEIGHT Then
            Me.Height = ModuleCommon.SCREEN_HEIGHT
            Me.Top = 0
        End If

        Me.Text = resource.GetString("TitleAbout")

        code = Application.ProductVersion()
        version = code.Split("."c)
        LabelVersion.Text = String.Format("{0} {1}.{2:00}", _
            resource.GetString("Version"), _
            CInt(version(0)), _
            CInt(version(1)))

    End Sub

    Private Sub LabelVersion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelVersion.Click

    End Sub
End Class
