Partial Public Class FormEvent
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Any setup that touches the controls declared below has to come after InitializeComponent,
    ''' because those fields stay Nothing until it creates them.
    ''' </summary>
    Sub New()
        ' この呼び出しはデザイナで必要です。
        InitializeComponent()
        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        InitFormControls()
    End Sub
    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The components container is Nothing when the designer added no non-visual components.
        ' When disposing is False the call comes from the finalizer, so other managed objects are
        ' left alone.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This runs on both paths so the base form always releases its window handle and child
        ' controls.
        MyBase.Dispose(disposing)
    End Sub
    ''' <summary>
    ''' Color is a structure and cannot be declared Const, so the colours for unchecked and checked
    ''' cells are ReadOnly fields instead.
    ''' </summary>
    Private ReadOnly COLOR_CHECK_OFF As Color = Color.White
    Private ReadOnly COLOR_CHECK_ON As Color = Color.Orange

End Class
