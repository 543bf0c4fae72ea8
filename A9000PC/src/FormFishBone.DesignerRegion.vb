Option Explicit On

Imports Microsoft.VisualBasic
Imports System
Imports System.IO.Ports
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Excel
Imports System.Windows.Forms

Partial Public Class FormFishBone
    Inherits System.Windows.Forms.Form


#Region "Windows 窗體設計工具產生的程式碼 "
#End Region

End Class
