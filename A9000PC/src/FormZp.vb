''' <summary>
''' Edits two settings of one input entry inside a shared ClassSetData: an operation mode picked
''' from a two-item combo box, and a pre-announce tone flag set by a check box. The caller assigns
''' SetData and Index before the form loads. Load then fills the controls from that entry, and the
''' change handlers write user edits straight back into the same entry. The combo box items are
''' localized strings built once in the constructor. The mode is stored as the position of the
''' chosen string in that array.
''' </summary>
Public Class FormZp
    Private m_Index As Integer

    Private m_SetData As ClassSetData

    Private m_OperationModeItems() As String

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        InitFormControls()

    End Sub

#Region " Windows フォーム デザイナで生成されたコード "

    Private Sub FormZp_Load(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs _
                            ) Handles MyBase.Load
        ' Without SetData the controls stay unfilled, and the change handlers below also return
        ' early, so nothing is read or written.
        If Me.m_SetData Is Nothing Then
            Exit Sub
        End If

        Me.UpdateDisplay()
    End Sub


    Private Sub FormZp_Closed(ByVal sender As Object, _
                              ByVal e As System.EventArgs _
                              ) Handles MyBase.Closed

    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, _
                                  ByVal e As System.EventArgs _
                                  ) Handles ButtonClose.Click
        Me.Close()
    End Sub


    Private Sub ComboBoxMode_SelectedIndexChanged(ByVal sender As System.Object, _
                                                  ByVal e As System.EventArgs _
                                                  ) Handles ComboBoxMode.SelectedIndexChanged

        If Me.m_SetData Is Nothing Then
            Exit Sub
        End If

        ' If you select item in a ComboBox, proceed this process. 
        Dim t As ComboBox
        t = CType(sender, ComboBox)

        ' Another index is not selected.  ( = -1)
        If t.SelectedIndex < 0 Then
            Exit Sub
        End If

        ' The string's position in m_OperationModeItems is the stored mode value: the RingSignal
        ' text gives 0 and the PagingPort text gives 1.
        Dim index As Integer = Array.IndexOf(Me.m_OperationModeItems, t.SelectedItem)

        ' Selecting an item in UpdateOperationMode during Load raises this event with the value
        ' already stored, and the comparison leaves the entry untouched in that case.
        If Me.m_SetData.Inputs.Item(Me.m_Index).Zp001.OperationMode <> index Then
            Me.m_SetData.Inputs.Item(Me.m_Index).Zp001.OperationMode = index
        End If

    End Sub

    Private Sub CheckBoxPreAnnounceTone_CheckedChanged(ByVal sender As System.Object, _
                                                       ByVal e As System.EventArgs _
                                                       ) Handles CheckBoxPreAnnounceTone.CheckedChanged

        If Me.m_SetData Is Nothing Then
            Exit Sub
        End If

        Dim t As CheckBox
        t = CType(sender, CheckBox)

        ' Setting Checked in UpdatePreAnnounceTone raises this event too; the comparison skips
        ' writing when the entry already holds the same value.
        If Me.m_SetData.Inputs.Item(Me.m_Index).Zp001.PrepageTone <> t.Checked Then
            Me.m_SetData.Inputs.Item(Me.m_Index).Zp001.PrepageTone = t.Checked
        End If

    End Sub

#End Region

    Private Sub InitFormControls()
        Dim resources As System.Resources.ResourceManager = ModuleMain.GetMessageResource()

        ' A form sized larger than the screen constants is shrunk to fit and moved to the screen
        ' edge so none of it is off screen.
        If MyBase.Width > ModuleCommon.SCREEN_WIDTH Then
            MyBase.Width = ModuleCommon.SCREEN_WIDTH
            MyBase.Left = 0
        End If

        If MyBase.Height > ModuleCommon.SCREEN_HEIGHT Then
            MyBase.Height = ModuleCommon.SCREEN_HEIGHT
            MyBase.Top = 0
        End If

        Me.Text = resources.GetString("TitleZp")
        Me.LabelMode.Text = resources.GetString("ModeCapital")
        Me.LabelPreAnnounceTone.Text = resources.GetString("PreAnnounceTone")
        Me.ButtonClose.Text = resources.GetString("ButtonClose")

        ' ReDim with upper bound 1 gives exactly two elements, indices 0 and 1, matching the two
        ' mode values written by the combo box handler.
        ReDim Me.m_OperationModeItems(1)
        ' Operation Mode
        Me.m_OperationModeItems(0) = resources.GetString("RingSignal")
        Me.m_OperationModeItems(1) = resources.GetString("PagingPort")

    End Sub

    Private Sub UpdateDisplay()

        Me.UpdateOperationMode()
        Me.UpdatePreAnnounceTone()

    End Sub

    ' for the mode data ComboBox
    Private Sub UpdateOperationMode()

        On Error GoTo ERROR_HANDLER

        ' Set Combo box items
        Me.SetOperationModeComboBox(Me.ComboBoxMode)

        ' The stored mode is used directly as an array index, so a value outside 0 to 1 throws and
        ' jumps to the handler, which shows the input index and mode instead of failing.
        Me.ComboBoxMode.SelectedItem = Me.m_OperationModeItems(Me.m_SetData.Inputs.Item(Me.m_Index).Zp001.OperationMode)
        Exit Sub
ERROR_HANDLER:
        MsgBox("ERROR:UpdateOperationMode" & _
               " input index=" & Me.m_Index.ToString() & _
               ", operation mode=" & Me.m_SetData.Inputs.Item(Me.m_Index).Zp001.OperationMode.ToString() & _
               "")
    End Sub

    Private Sub UpdatePreAnnounceTone()

        On Error GoTo ERROR_HANDLER
        ' An Index outside the Inputs collection errors here and is reported by the handler below.
        Me.CheckBoxPreAnnounceTone.Checked = Me.m_SetData.Inputs.Item(Me.m_Index).Zp001.PrepageTone
        Exit Sub
ERROR_HANDLER:
        MsgBox("ERROR:UpdatePreAnnounceTone" & _
               " input index=" & Me.m_Index.ToString() & _
               ", pre announce tone=" & Me.m_SetData.Inputs.Item(Me.m_Index).Zp001.PrepageTone.ToString() & _
               "")

    End Sub

    Private Sub SetOperationModeComboBox(ByRef cmb As ComboBox)
        With cmb
            .BeginUpdate() ' to prevent screen flicking
            ' Clearing first keeps repeated calls from adding the two strings more than once.
            .Items.Clear() ' Delete all items
            .Items.AddRange(Me.m_OperationModeItems)
            .EndUpdate() ' active
        End With
    End Sub

    ''' <summary>
    ''' Selects which entry of SetData.Inputs the form reads and writes; it is used by every load
    ''' and change handler.
    ''' </summary>
    Public Property Index() As Integer
        Get
            Return m_Index
        End Get
        Set(ByVal Value As Integer)
            m_Index = Value
        End Set
    End Property
    Public Property SetData() As ClassSetData
        Get
            Return m_SetData
        End Get
        Set(ByVal Value As ClassSetData)
            m_SetData = Value
        End Set
    End Property

End Class
