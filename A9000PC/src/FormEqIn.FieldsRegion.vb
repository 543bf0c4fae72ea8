Partial Public Class FormEqIn
    Inherits System.Windows.Forms.Form
#Region "Fields, Properties and Event Declaration"

    '------------------------------------------- End Context Menu
#End Region

End Class
