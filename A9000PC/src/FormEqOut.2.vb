Partial Public Class FormEqOut
    Inherits System.Windows.Forms.Form
End Class
