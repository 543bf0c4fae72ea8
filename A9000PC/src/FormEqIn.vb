' Holds the fields, constants and designer controls of a Windows Forms dialog whose controls hold
' equalizer-style settings: type, frequency, gain and Q combo boxes, enable check boxes and type
' pictures, arranged in numbered rows and panels. The constructor builds the designer controls
' first and then calls InitFormControls. The form keeps three ClassEqWorksData-related objects, an
' adjust-data object and four string arrays for the combo item lists. The settings object and the
' button index start empty and must be supplied before any code reads them.
Partial Public Class FormEqIn
    Inherits System.Windows.Forms.Form

    ''' <summary> Number Of CELLS </summary>
    Private Const VER_CELL_MAX As Int32 = 5
    Private Const CELL_HEIGHT_SIZE As Int32 = 22

    ''' <summary> Operation mode (m_SetData.Mode) in which inputs can be stereo linked </summary>
    Private Enum ENUM_OP_MODE As Integer
        ''' <summary>
        ''' Stereo has the same value as ClassSetData.enumMODE.Mixer, so testing m_SetData.Mode
        ''' against ENUM_OP_MODE.Stereo is exactly a test for Mixer mode under a name local to this
        ''' form.
        ''' </summary>
        Stereo = ClassSetData.enumMODE.Mixer
    End Enum

    ''' <summary> Receive BUTTON INDEX </summary>
    Private m_Index As Int32
    ''' <summary>
    ''' Has no initializer, so it stays Nothing until assigned; reading m_SetData.Mode before then
    ''' raises a NullReferenceException.
    ''' </summary>
    Private m_SetData As ClassSetData
    ''' <summary> Adjust Data </summary>
    Private m_AdjustData As New ClassAdjustsData
    ''' <summary> EqW 데이터 저장 </summary>
    Private m_EqWork As New ClassEqWorksData
    ''' <summary> EqW 자료 복사 개체 </summary>
    Private m_CopyFunc As New ClassEqCopyFunction

    ''' <summary> EQ TYPE 아이템 </summary>
    Private m_TypeItems() As String
    ''' <summary> EQ FREQ 아이템 </summary>
    Private m_FreqItems() As String
    ''' <summary> EQ GAIN 아이템 </summary>
    Private m_GainItems() As String
    ''' <summary> EQ Q 아이템 </summary>
    Private m_QItems() As String
    ''' <summary> PRE EQ WORK </summary>
    Private m_PreEqWork As New ClassEqWorksData

#Region "   *** 초기화 ***"
    ''' <summary>
    ''' Order matters: InitializeComponent creates and lays out the designer controls, so any
    ''' control InitFormControls touches must already exist when it runs.
    ''' </summary>
    Public Sub New()
        Me.InitializeComponent()
        Me.InitFormControls()
    End Sub

#End Region

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Owned components are released only on an explicit Dispose (disposing = True), not from
        ' finalization; components stays Nothing when the designer added no component needing it,
        ' hence the check.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs in both cases so the base Form still frees its window handle and child controls.
        MyBase.Dispose(disposing)
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls, and assigning a new instance to one
    ''' of these fields moves those handlers to it automatically.
    ''' </summary>
    Friend WithEvents ButtonAdjust As System.Windows.Forms.Button
    Friend WithEvents ButtonSave As System.Windows.Forms.Button
    Friend WithEvents ButtonFlatSet As System.Windows.Forms.Button
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
    Friend WithEvents LabelFilter As System.Windows.Forms.Label
    Friend WithEvents PictureBoxPoint As System.Windows.Forms.PictureBox
    Friend WithEvents PanelFilter As System.Windows.Forms.Panel
    Friend WithEvents PanelItem2 As System.Windows.Forms.Panel
    Friend WithEvents LabelEnable2 As System.Windows.Forms.Label
    Friend WithEvents LabelQ2 As System.Windows.Forms.Label
    Friend WithEvents LabelGain2 As System.Windows.Forms.Label
    Friend WithEvents LabelFreq2 As System.Windows.Forms.Label
    Friend WithEvents PanelItem1 As System.Windows.Forms.Panel
    Friend WithEvents LabelEnable1 As System.Windows.Forms.Label
    Friend WithEvents LabelQ1 As System.Windows.Forms.Label
    Friend WithEvents LabelGain1 As System.Windows.Forms.Label
    Friend WithEvents LabelFreq1 As System.Windows.Forms.Label
    Friend WithEvents PanelType2 As System.Windows.Forms.Panel
    Friend WithEvents LabelType2 As System.Windows.Forms.Label
    Friend WithEvents PanelType1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' ComboBoxType1 to ComboBoxType12 form one numbered set, alongside the twelve PanelData panels
    ''' declared below.
    ''' </summary>
    Friend WithEvents ComboBoxType5 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxType4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxType3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxType2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxType1 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelType1 As System.Windows.Forms.Label
    Friend WithEvents LabelInfo As System.Windows.Forms.Label
    ''' <summary>
    ''' Uses the classic ContextMenu and MenuItem classes rather than ContextMenuStrip, so items
    ''' raise Click and have no ToolStrip features.
    ''' </summary>
    Friend WithEvents ContextMenuEdit As System.Windows.Forms.ContextMenu
    Friend WithEvents MenuItemCopy As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemPut As System.Windows.Forms.MenuItem
    Friend WithEvents ComboBoxType11 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxType10 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxType9 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxType8 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxType7 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxType6 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxType12 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' PanelData1 to PanelData12 are numbered like the type combo boxes, so a row number maps to a
    ''' panel by its suffix.
    ''' </summary>
    Friend WithEvents PanelData1 As System.Windows.Forms.Panel
    Friend WithEvents PanelData2 As System.Windows.Forms.Panel
    Friend WithEvents PanelData3 As System.Windows.Forms.Panel
    Friend WithEvents PanelData4 As System.Windows.Forms.Panel
    Friend WithEvents PanelData5 As System.Windows.Forms.Panel
    Friend WithEvents PanelData6 As System.Windows.Forms.Panel
    Friend WithEvents PanelData7 As System.Windows.Forms.Panel
    Friend WithEvents PanelData8 As System.Windows.Forms.Panel
    Friend WithEvents PanelData9 As System.Windows.Forms.Panel
    Friend WithEvents PanelData10 As System.Windows.Forms.Panel
    Friend WithEvents PanelData11 As System.Windows.Forms.Panel
    Friend WithEvents PanelData12 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Each numbered row has its own type picture box, enable check box and Q, gain and frequency
    ''' combo boxes sharing that row's suffix, declared here in reverse column order per row.
    ''' </summary>
    Friend WithEvents PictureBoxType1 As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBoxEnable1 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBoxQ1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxGain1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxFreq1 As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBoxType2 As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBoxEnable2 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBoxQ2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxGain2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxFreq2 As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBoxType3 As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBoxEnable3 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBoxQ3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxGain3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxFreq3 As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBoxType4 As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBoxEnable4 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBoxQ4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxGain4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxFreq4 As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBoxType5 As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBoxEnable5 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBoxQ5 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxGain5 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxFreq5 As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBoxType6 As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBoxEnable6 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBoxQ6 As System.Windows.Forms.ComboBox

End Class
