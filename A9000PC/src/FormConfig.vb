' Holds part of a Windows Forms window: two-entry file path tables, working state for set data,
' connection, communication and slot selection, and the designer-declared controls, including a
' serial communication ActiveX host. The path arrays are meant to be indexed by the model value,
' which the field comment gives as 0 for matrix and 1 for mixer. m_Model starts at -1, so it must
' be set before any table is indexed. The constructor builds the controls before running
' InitFormControls, and Dispose frees the designer container before the base form.
Imports Microsoft.Office.Interop


Partial Public Class FormConfig
    Inherits System.Windows.Forms.Form

#Region "定数定義"
    ''' <summary>
    ''' Upper bound 1 gives exactly two elements, so an index of -1 or 2 throws
    ''' IndexOutOfRangeException. StartupPath-based paths resolve beside the executable.
    ''' </summary>
    Private COMM_FILE_NAME() As String = New String(1) {System.Windows.Forms.Application.StartupPath & "\COMM.mtx", _
                                                        System.Windows.Forms.Application.StartupPath & "\COMM.mix"}
    ''' <summary>
    ''' CommonApplicationData is a machine-wide folder shared by all users rather than a per-user
    ''' profile.
    ''' </summary>
    Private PRINT_DIR_NAME As String = System.Environment.GetFolderPath(System.Environment.SpecialFolder.CommonApplicationData)
    ''' <summary>
    ''' Field initializers run in declaration order, so PRINT_DIR_NAME must stay above this line;
    ''' otherwise it is Nothing and the paths reduce to "\INIT.mtx" and "\INIT.mix".
    ''' </summary>
    Private PRINT_FILE_NAME() As String = New String(1) {PRINT_DIR_NAME & "\INIT.mtx", _
                                                         PRINT_DIR_NAME & "\INIT.mix"}
    ''' <summary>
    ''' Workbook paths follow the same two-slot index order as the arrays above.
    ''' </summary>
    Private EXCEL_FILE_NAME() As String = New String(1) {System.Windows.Forms.Application.StartupPath & "\9000Series_SettingsForMATRIX.xls", _
                                                         System.Windows.Forms.Application.StartupPath & "\9000Series_SettingsForMIXER.xls"}
#End Region


#Region "変数"
    ''  セット・ファイル名
    Private m_SetFileName As String
    ''  セット・データ作業エリア
    Private m_SetData As ClassSetData
    ''  セット・データ書込領域
    Private m_CmpData As ClassCmpData
    ''  機種(0:matrix  1:mixer)
    Private m_Model As Integer = -1
    ''  接続フラグ
    Private m_Connect As Boolean
    ''  通信中フラグ
    Private m_Communication As Boolean
    ''  選択されているスロット(0～8)
    Private m_SelSlotIndex As Integer

    ''  機種コンボボックス内容
    Private m_ModelItems() As String
    ''  モードコンボボックス内容
    Private m_ModeItems() As String
    ''  サブモードコンボボックス内容
    Private m_SubModeItems() As String
    ''  モジュール選択コンボボックス(模擬)
    Private m_ModuleItems() As String

    ''  調整データ
    Private m_AdjustData As ClassAdjustsData
    ''  調整用ウィンドウ
    Private m_AdjustForm As System.Windows.Forms.Form
#End Region
#Region "エクセル定義"
    ''  エクセル・ハンドル
    Private m_Excel As Excel.Application
    ''  作業エリア・エクセル・ファイルの鍵(CRCチェック)
    Private m_WrkSetData As New ClassSetData
#End Region

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls; assigning a new instance moves the
    ''' handlers to it.
    ''' </summary>
    Friend WithEvents LabelSlot1 As System.Windows.Forms.Label
    Friend WithEvents LabelSlot2 As System.Windows.Forms.Label
    Friend WithEvents LabelSlot3 As System.Windows.Forms.Label
    Friend WithEvents PanelSlot4 As System.Windows.Forms.Panel
    Friend WithEvents LabelSlot4 As System.Windows.Forms.Label
    Friend WithEvents PanelSlot5 As System.Windows.Forms.Panel
    Friend WithEvents LabelSlot5 As System.Windows.Forms.Label
    Friend WithEvents PanelSlot6 As System.Windows.Forms.Panel
    Friend WithEvents CheckBoxInLink3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxInLink2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxInLink1 As System.Windows.Forms.CheckBox
    Friend WithEvents LabelSlot0 As System.Windows.Forms.Label
    Friend WithEvents PictureBoxModule As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxLink As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxName1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxName2 As System.Windows.Forms.PictureBox
    Friend WithEvents PanelSlot0 As System.Windows.Forms.Panel
    Friend WithEvents PictureBoxModuleSetting As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxSlotSetting As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxKeyLock As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxCh1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxCh2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxCh3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxCh4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxCh5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxCh6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxCh7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxCh8 As System.Windows.Forms.PictureBox
    Friend WithEvents MenuItemCommSetting As System.Windows.Forms.MenuItem
    Friend WithEvents MMenu As System.Windows.Forms.MainMenu
    Friend WithEvents PanelModeSetting As System.Windows.Forms.Panel
    ''' <summary>
    ''' Interop wrapper for an ActiveX control, so it needs the underlying control registered on the
    ''' machine to be created.
    ''' </summary>
    Friend WithEvents ocxSerialComm As AxSerialCommA9KLib.AxSerialCommA9K
    Friend WithEvents ButtonLoadSave As System.Windows.Forms.Button
    Friend WithEvents ButtonEvent As System.Windows.Forms.Button
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemPrint As System.Windows.Forms.MenuItem
    Friend WithEvents LabelExplanation As System.Windows.Forms.Label

    Public Sub New()
        InitializeComponent()
        ' Control fields remain Nothing until InitializeComponent assigns them, so this call must
        ' come second.
        InitFormControls()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed parts are released only on an explicit Dispose; the null check covers forms
        ' whose designer never created the container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form is always disposed, whether disposing is True or False.
        MyBase.Dispose(disposing)
    End Sub

End Class
