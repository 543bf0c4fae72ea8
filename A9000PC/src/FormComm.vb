' Form that lets the user choose a serial port number and a baud rate, and writes the choices into
' the Comm object of an assigned ClassSetData. The constructor builds the choice arrays and the
' localized captions. Load then fills the combo boxes and selects the stored values. The selection
' handlers map the chosen string back to its position in those arrays, so PortNo and Baudrate hold
' array indices, not port numbers or bit rates.
Option Strict On
Option Explicit On 

Imports VB = Microsoft.VisualBasic

Public Class FormComm
    ''' <summary>
    ''' While this is Nothing, Load fills nothing and both selection handlers do nothing.
    ''' </summary>
    Private m_SetData As ClassSetData

    Private m_ComPortItems() As String
    Private m_BaudrateItems() As String

#Region "Initial Constructer Windows Form Designer generated code "
	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

		'Add any initialization after the InitializeComponent() call
		InitFormControls()

	End Sub
#End Region

    Private Sub FormComm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' SetData must be assigned before the form is shown, or the combo boxes stay empty.
        If (m_SetData Is Nothing) Then Exit Sub

        UpdateDisplay()
    End Sub

    Private Sub FormComm_Closed(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Closed

    End Sub

    ''' <summary>
    ''' CLOSE ボタンクリック
    ''' </summary>
    Private Sub ButtonClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub

    Private Sub ComboBoxPort_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBoxPort.SelectedIndexChanged
        If (m_SetData Is Nothing) Then Exit Sub

        Dim cmb As ComboBox = CType(sender, ComboBox)
        Dim cd As ClassCommData = m_SetData.Comm

        If (cmb.SelectedIndex < 0) Then
            Exit Sub
        End If

        ' The index comes from the array rather than SelectedIndex; for example, choosing "3"
        ' stores 2.
        Dim index As Integer = Array.IndexOf(m_ComPortItems, cmb.SelectedItem)
        If (cd.PortNo <> index) Then
            cd.PortNo = index
        End If

    End Sub

    Private Sub ComboBoxBaudrate_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBoxBaudrate.SelectedIndexChanged
        If (m_SetData Is Nothing) Then Exit Sub

        Dim cmb As ComboBox = CType(sender, ComboBox)
        Dim cd As ClassCommData = m_SetData.Comm
        Dim index As Integer

        If (cmb.SelectedIndex < 0) Then
            Exit Sub
        End If

        ' The baud list is shown in reverse order, so SelectedIndex differs from the array index.
        ' For example, "115200" is the first item (SelectedIndex 0) but is stored as 4.
        index = Array.IndexOf(m_BaudrateItems, cmb.SelectedItem)
        If (cd.Baudrate <> index) Then
            cd.Baudrate = index
        End If
    End Sub

    Private Sub InitFormControls()
        Dim resMsg As Resources.ResourceManager
        Dim i As Integer

        resMsg = ModuleMain.GetMessageResource()

        If (MyBase.Width > SCREEN_WIDTH) Then
            MyBase.Width = SCREEN_WIDTH
            MyBase.Left = 0
        End If
        If (MyBase.Height > SCREEN_HEIGHT) Then
            MyBase.Height = SCREEN_HEIGHT
            MyBase.Top = 0
        End If

        MyBase.Text = resMsg.GetString("TitleComm")

        LabelPort.Text = resMsg.GetString("ComPort")
        LabelBaudrate.Text = resMsg.GetString("ComSpeed")
        ButtonClose.Text = resMsg.GetString("ButtonClose")

        ' Eight ports, labelled "1" to "8", so PortNo 0 means "1".
        ReDim m_ComPortItems(7)
        For i = 0 To 7
            m_ComPortItems(i) = (i + 1).ToString
        Next i

        ReDim m_BaudrateItems(4)
        m_BaudrateItems(0) = "9600"
        m_BaudrateItems(1) = "19200"
        m_BaudrateItems(2) = "38400"
        m_BaudrateItems(3) = "57600"
        m_BaudrateItems(4) = "115200"

    End Sub

    Private Sub UpdateDisplay()
        UpdateComPort()
        UpdateBaudrate()
    End Sub

    Private Sub UpdateComPort()
        ' An out-of-range PortNo fails the array lookup and jumps to a message box showing that
        ' value, leaving the list filled but unselected.
        On Error GoTo ERROR_

        SetComPortComboBox(ComboBoxPort)
        ' Setting SelectedItem raises SelectedIndexChanged, which writes back the same index, so
        ' no value changes.
        ComboBoxPort.SelectedItem = m_ComPortItems(m_SetData.Comm.PortNo)
        Exit Sub

ERROR_:
        MsgBox("ERROR:UpdateComPort port no=" & m_SetData.Comm.PortNo.ToString)
    End Sub

    Private Sub UpdateBaudrate()
        On Error GoTo ERROR_

        SetBaudrateComboBox(ComboBoxBaudrate)
        ComboBoxBaudrate.SelectedItem = m_BaudrateItems(m_SetData.Comm.Baudrate)
        Exit Sub

ERROR_:
        MsgBox("ERROR:UpdateBaudrate baudrate=" & m_SetData.Comm.Baudrate.ToString)
    End Sub

    Private Sub SetComPortComboBox(ByRef cmb As ComboBox)
        With cmb
            .BeginUpdate()
            .Items.Clear()
            .Items.AddRange(m_ComPortItems)
            .EndUpdate()
        End With
    End Sub

    Private Sub SetBaudrateComboBox(ByRef cmb As ComboBox)
        Dim i As Integer

        With cmb
            .BeginUpdate()
            .Items.Clear()
            ' Adds the items from the highest rate down, so the list opens with 115200.
            For i = 4 To 0 Step -1
                .Items.Add(m_BaudrateItems(i))
            Next i
            .EndUpdate()
        End With
    End Sub

    ''' <summary>
    ''' Must be set before Load for the stored values to be shown and for edits to be recorded.
    ''' </summary>
    Public Property SetData() As ClassSetData
        Get
            Return m_SetData
        End Get
        Set(ByVal value As ClassSetData)
            m_SetData = value
        End Set
    End Property

End Class
