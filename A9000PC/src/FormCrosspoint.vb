' Windows Forms form that declares color, screen-coordinate and lookup-table constants, its state
' fields and its child controls. The constructor builds the designer layout first and then runs
' the form's own control setup. Disposal releases the designer component container before
' disposing the base form.
Partial Public Class FormCrosspoint
    Inherits System.Windows.Forms.Form
#Region "定数定義"
    ''' <summary>
    ''' Three background colors, one for each check state: off, on and set.
    ''' </summary>
    Private COLOR_CHECK_OFF As Color = Color.White
    Private COLOR_CHECK_ON As Color = Color.Orange
    Private COLOR_CHECK_SET As Color = Color.Red

    ''' <summary>
    ''' Y bounds for the set level. MIN is numerically larger than MAX because form Y grows
    ''' downward, so the MAX position lies above the MIN position, 147 pixels apart at a fixed X of
    ''' 44.
    ''' </summary>
    Private Const SET_LEVEL_Y_MIN As Integer = 241
    Private Const SET_LEVEL_Y_MAX As Integer = 94
    Private Const SET_LEVEL_X As Integer = 44

    ''' <summary>
    ''' The input level follows the same rule, running from Y 317 up to Y 74, a 243-pixel span at a
    ''' fixed X of 22.
    ''' </summary>
    Private Const IN_LEVEL_Y_MIN As Integer = 317
    Private Const IN_LEVEL_Y_MAX As Integer = 74
    Private Const IN_LEVEL_X As Integer = 22

    ''' <summary>
    ''' Lookup table whose values climb from 0 to 81 and mostly repeat each value for two
    ''' consecutive indices. For example, indices 2 and 3 both give 2, and indices 4 and 5 both give
    ''' 3.
    ''' </summary>
    Private TBL_FADER_CROSSPOINT() As Integer = _
       New Integer() {0, 1, 2, 2 _
                    , 3, 3, 4, 4 _
                    , 5, 5, 6, 6 _
                    , 7, 7, 8, 8 _
                    , 9, 9, 10, 10 _
                    , 11, 11, 12, 12 _
                    , 13, 13, 14, 14 _
                    , 15, 15, 16, 16 _
                    , 17, 17, 18, 18 _
                    , 19, 19, 20, 20 _
                    , 21, 21, 22, 22 _
                    , 23, 23, 24, 24 _
                    , 25, 25, 26, 26 _
                    , 27, 27, 28, 28 _
                    , 29, 29, 30, 30 _
                    , 31, 31, 32, 32 _
                    , 33, 33, 34, 34 _
                    , 35, 35, 36, 36 _
                    , 37, 37, 38, 38 _
                    , 39, 39, 40, 40 _
                    , 41, 41, 42, 42 _
                    , 43, 43, 44, 44 _
                    , 45, 45, 46, 46 _
                    , 47, 47, 48, 48 _
                    , 49, 49, 50, 50 _
                    , 51, 51, 52, 52 _
                    , 53, 53, 54, 54 _
                    , 55, 55, 56, 56 _
                    , 57, 57, 58, 58 _
                    , 59, 59, 60, 60 _
                    , 61, 61, 62, 62 _
                    , 63, 63, 64, 64 _
                    , 65, 65, 66, 66 _
                    , 67, 67, 68, 68 _
                    , 69, 69, 70, 70 _
                    , 71, 71, 71, 72, 72 _
                    , 73, 73, 74, 74 _
                    , 75, 75, 76, 76 _
                    , 77, 77, 78, 78 _
                    , 79, 79, 80, 80 _
                    , 81}
#End Region
    'クラス変数定義
    Private m_SetData As ClassSetData
    ''' <summary>
    ''' Created together with the form, unlike m_SetData, which stays Nothing until something
    ''' assigns it.
    ''' </summary>
    Private m_AdjustData As ClassAdjustsData = New ClassAdjustsData()
    Private m_Output As Integer
    ''' <summary>
    ''' The drag flag and point are kept as fields so that they persist between separate event
    ''' calls.
    ''' </summary>
    Private m_IsDragging As Boolean
    Private m_MousePoint As Point
    Private m_SettingNo As Integer

    Private m_OutputItems As String()

    Private components As System.ComponentModel.IContainer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
    Friend WithEvents LabelInputCh8 As System.Windows.Forms.Label
    Friend WithEvents LabelInputCh7 As System.Windows.Forms.Label
    Friend WithEvents LabelInputCh6 As System.Windows.Forms.Label
    Friend WithEvents LabelInputCh5 As System.Windows.Forms.Label
    Friend WithEvents LabelInputCh4 As System.Windows.Forms.Label
    Friend WithEvents LabelInputCh3 As System.Windows.Forms.Label
    Friend WithEvents LabelInputCh2 As System.Windows.Forms.Label
    Friend WithEvents LabelInputCh1 As System.Windows.Forms.Label
    Friend WithEvents LabelOutputCh8 As System.Windows.Forms.Label
    Friend WithEvents LabelOutputCh7 As System.Windows.Forms.Label
    Friend WithEvents LabelOutputCh6 As System.Windows.Forms.Label
    Friend WithEvents LabelOutputCh5 As System.Windows.Forms.Label
    Friend WithEvents LabelOutputCh4 As System.Windows.Forms.Label


    ''' <summary>
    ''' InitFormControls must follow InitializeComponent, because the designer call is what creates
    ''' the controls that InitFormControls works on.
    ''' </summary>
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        InitFormControls()
    End Sub

    ''' <summary>
    ''' Components are released only when disposing is True, meaning an explicit Dispose rather than
    ''' the finalizer; the base form is disposed in either case.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
