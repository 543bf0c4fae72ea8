' Declares the fields and constructor of one part of a Windows Forms equalizer window whose class
' is split across partial files. It also holds the disposal override. Construction runs
' InitializeComponent first and then InitFormControls, so the control fields below are set before
' that second setup step runs. The adjust data, both equalizer work sets and the copy helper are
' created with each form instance. m_SetData and the string item arrays stay Nothing until some
' other code assigns them.
Option Explicit On

Imports System.Math
Imports Excel = Microsoft.Office.Interop.Excel

Partial Public Class FormEqOut
    Inherits System.Windows.Forms.Form

#Region "Define and Enum"
    Private Const VER_CELL_MAX As Integer = 5
    Private Const CELL_HEIGHT_SIZE As Integer = 22
#End Region 'Define and Enum

#Region "Variables"
    ''' <summary>
    ''' An Integer field with no initializer, so it reads 0 until something assigns it.
    ''' </summary>
    Private m_Index As Integer
    ''' <summary>
    ''' This field has no New, unlike its neighbours, so it is Nothing after construction and must
    ''' be assigned before any member is called on it.
    ''' </summary>
    Private m_SetData As ClassSetData
    ''' <summary>
    ''' Field initializers run as part of the constructor before its body, so these objects already
    ''' exist when InitializeComponent and InitFormControls run.
    ''' </summary>
    Private m_AdjustData As ClassAdjustsData = New ClassAdjustsData
    Private m_EqWork As ClassEqWorksData = New ClassEqWorksData
    Private m_CopyFunc As New ClassEqCopyFunction

    'Equalizer Data (String)
    Private m_TypeItems() As String
    ''' <summary>
    ''' These arrays are declared without a size, so each is Nothing until assigned or ReDim'd;
    ''' reading Length or indexing before then throws.
    ''' </summary>
    Private m_FreqItems() As String
    Private m_GainItems() As String
    Private m_QItems() As String
    Private m_SpeakerEqItems() As String

    ''' <summary>
    ''' A separate instance from m_EqWork, so the two fields start out as distinct objects rather
    ''' than two references to one.
    ''' </summary>
    Private m_PreEqWork As ClassEqWorksData = New ClassEqWorksData
#End Region 'Variables

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses attach to these controls; assigning a new control to one of
    ''' these fields moves its handlers to that control.
    ''' </summary>
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
    Friend WithEvents ComboBoxSpeakerEq As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonFlatSet As System.Windows.Forms.Button
    Friend WithEvents ButtonSave As System.Windows.Forms.Button
    Friend WithEvents ButtonAdjust As System.Windows.Forms.Button
    Friend WithEvents ContextMenuEdit As System.Windows.Forms.ContextMenu
    Friend WithEvents MenuItemCopy As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemPut As System.Windows.Forms.MenuItem
    Friend WithEvents PanelFilter As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LabelInfo As System.Windows.Forms.Label
    Friend WithEvents ucFilterGraph As UserControlFilterGraph
    Friend WithEvents PanelData12 As System.Windows.Forms.Panel
    Friend WithEvents PictureBoxType12 As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBoxEnable12 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBoxQ12 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxGain12 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxFreq12 As System.Windows.Forms.ComboBox
    Friend WithEvents PanelData11 As System.Windows.Forms.Panel
    Friend WithEvents PictureBoxType11 As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBoxEnable11 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBoxQ11 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxGain11 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxQ2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxGain2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxFreq2 As System.Windows.Forms.ComboBox
    Friend WithEvents PanelData1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBoxType1 As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBoxEnable1 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBoxQ1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxGain1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxFreq1 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelFilter As System.Windows.Forms.Label
    Friend WithEvents PictureBoxPoint As System.Windows.Forms.PictureBox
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
    Friend WithEvents ComboBoxType12 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxType11 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxType10 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxType9 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxType8 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxType7 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelType2 As System.Windows.Forms.Label
    Friend WithEvents PanelType1 As System.Windows.Forms.Panel
    Friend WithEvents ComboBoxType5 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxType4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxType3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxType2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxType1 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelType1 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxType6 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' InitializeComponent must come first, because it creates the controls held in the WithEvents
    ''' fields and InitFormControls runs after it.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        InitFormControls()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The components container is released only when disposing is True and the container
        ' exists; when called with False, managed objects are left alone.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Called whether or not the container existed, so the base form still releases its own
        ' resources.
        MyBase.Dispose(disposing)
    End Sub

End Class
