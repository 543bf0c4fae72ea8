' Shows a splash dialog, then runs the configuration form as the main window; also builds message
' resource managers for the fixed en-US language.
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Excel
Module ModuleMain
    Private Const gLanguage As String = "en-US"

    Sub Main()
        Dim objSplash As New FormSplash
        Dim objMacroEdit As New FormConfig
        ' ShowDialog blocks, so the configuration form starts only after the splash closes.
        objSplash.ShowDialog()
        ' Main returns when this form closes.
        System.Windows.Forms.Application.Run(objMacroEdit)
    End Sub

    '
    ' リソースマネージャからメッセージリソースの取得
    '
    Function GetMessageResource() As System.Resources.ResourceManager
        Dim asm As System.Reflection.Assembly = System.Reflection.Assembly.GetExecutingAssembly()

        ' Reads MessageResource.en-US.resources; the relative folder resolves against the
        ' executable's folder.
        Dim msgRsc As System.Resources.ResourceManager = System.Resources.ResourceManager.CreateFileBasedResourceManager("MessageResource" + _
            "." + gLanguage, System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../resources"), Nothing)
        ' Each call builds a new manager.
        Return msgRsc
    End Function

End Module
