Imports AxSerialCommA9KLib.AxSerialCommA9K
Imports Microsoft.Win32
Partial Public Class FormConfig
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

#End Region
End Class
