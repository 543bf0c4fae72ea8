' Holds the fields, constants and constructor of an input volume form with two channel strips,
' each with a volume label, tick picture and sensitivity, bass and treble combo boxes, plus a
' power-on combo box and an adjust button. Vertical fader geometry is fixed by pixel constants,
' and a lookup table maps integer indices to fader positions. The constructor builds the designer
' controls and then runs the form's own control setup, and Dispose releases the designer's
' component container before the base form.
Option Explicit On

Partial Public Class FormVolumeIn
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' VOL_Y_MIN is the larger Y coordinate, so the minimum end sits below the maximum on screen,
    ''' and the travel spans 467 - 224 = 243 pixels at the fixed column VOL_X.
    ''' </summary>
    Private Const VOL_Y_MIN As Integer = CInt(467)
    Private Const VOL_Y_MAX As Integer = CInt(224)
    Private Const VOL_X As Integer = CInt(33)
    ''' <summary>
    ''' Values of m_SetData.Mode. The mixer mode links pairs of channels as stereo; the matrix
    ''' mode has no links and shows the power-off memory instead.
    ''' </summary>
    Private Const MODE_STEREO As Integer = ClassSetData.enumMODE.Mixer
    Private Const MODE_MONAURAL As Integer = ClassSetData.enumMODE.Matrix

    ''' <summary>
    ''' Has 162 non-decreasing entries from 0 to 126. Low indices share values (indices 2 to 5 all
    ''' give 2). From index 62 on, each step adds one, so value = index - 35, e.g. 62 gives 27 and
    ''' 161 gives 126.
    ''' </summary>
    Private TBL_FADER_POSITION() As Integer = {0, 1, 2, 2, 2, 2, 3, 3, 3, 3, 4, 4, 4, 4, 5, 5, 5, 5, _
                                                6, 6, 6, 6, 7, 7, 8, 8, 9, 9, 10, 10, 11, 11, 12, _
                                                12, 13, 13, 14, 14, 15, 15, 16, 16, 17, 17, 18, 18, 19, 19, _
                                                20, 20, 21, 21, 22, 22, 23, 23, 24, 24, 25, 25, 26, 26, 27, _
                                                28, 29, 30, 31, 32, 33, 34, 35, 36, 37, 38, 39, 40, 41, 42, _
                                                43, 44, 45, 46, 47, 48, 49, 50, 51, 52, 53, 54, 55, 56, 57, _
                                                58, 59, 60, 61, 62, 63, 64, 65, 66, 67, 68, 69, 70, 71, 72, _
                                                73, 74, 75, 76, 77, 78, 79, 80, 81, 82, 83, 84, 85, 86, 87, _
                                                88, 89, 90, 91, 92, 93, 94, 95, 96, 97, 98, 99, 100, 101, 102, _
                                                103, 104, 105, 106, 107, 108, 109, 110, 111, 112, 113, 114, _
                                                115, 116, 117, 118, 119, 120, 121, 122, 123, 124, 125, 126}

    Private m_SetData As ClassSetData
    Private m_AdjustData As New ClassAdjustsData

    Private m_IsDragging As Boolean
    Private m_MousePoint As Point

    ''' <summary>
    ''' Item lists for the power-on, sensitivity and bass/treble combo boxes, kept as arrays so both
    ''' channels can share one source.
    ''' </summary>
    Private m_PowerOnItems() As String
    Private m_SensitivityItems() As String
    Private m_ToneBassTrebleItems() As String

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LabelVolumeCh1 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxSensitivity1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxBass1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxTreble1 As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBoxTick1 As System.Windows.Forms.PictureBox
    Friend WithEvents LabelVol1 As System.Windows.Forms.Label
    Friend WithEvents LabelTreble As System.Windows.Forms.Label
    Friend WithEvents LabelBass As System.Windows.Forms.Label
    Friend WithEvents LabelSensitivity As System.Windows.Forms.Label
    Friend WithEvents PanelVol1 As System.Windows.Forms.Panel
    Friend WithEvents LabelPowerOn As System.Windows.Forms.Label
    Friend WithEvents ComboBoxPowerOn As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonAdjust As System.Windows.Forms.Button
    Friend WithEvents PictureBoxTick2 As System.Windows.Forms.PictureBox
    Friend WithEvents LabelVol2 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxTreble2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxBass2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSensitivity2 As System.Windows.Forms.ComboBox

    Public Sub New()
        InitializeComponent()
        ' The WithEvents control fields stay Nothing until InitializeComponent assigns them, so
        ' InitFormControls must run after it.
        InitFormControls()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components is Nothing when the designer created no components, so it is checked first.
        ' The base Dispose still runs in every case.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
