''' <summary>
''' Shows an 8-by-4 grid of picture boxes, one per input and zone, where each box shows and toggles
''' one Boolean in m_SetData.Inputs. SetData must be assigned before the form loads, because Load
''' and every click return early while m_SetData is Nothing. The constructor routes all 32 boxes to
''' one click handler. That handler gets the input and zone from the clicked box's name, flips the
''' flag and repaints only that cell through UpdateInputZone. UpdateInputZone decides from the set
''' data whether a cell is visible and which colour it gets.
''' </summary>
Public Class FormZpOut
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        InitFormControls()

        ' Every cell shares this one handler, so each box name must end in its input digit (1 to
        ' 8) followed by its zone digit (1 to 4).
        AddHandler PictureBoxInZone84.Click, AddressOf PictureBoxInZone_Click
        AddHandler PictureBoxInZone83.Click, AddressOf PictureBoxInZone_Click
        AddHandler PictureBoxInZone82.Click, AddressOf PictureBoxInZone_Click
        AddHandler PictureBoxInZone81.Click, AddressOf PictureBoxInZone_Click
        AddHandler PictureBoxInZone74.Click, AddressOf PictureBoxInZone_Click
        AddHandler PictureBoxInZone73.Click, AddressOf PictureBoxInZone_Click
        AddHandler PictureBoxInZone72.Click, AddressOf PictureBoxInZone_Click
        AddHandler PictureBoxInZone71.Click, AddressOf PictureBoxInZone_Click
        AddHandler PictureBoxInZone64.Click, AddressOf PictureBoxInZone_Click
        AddHandler PictureBoxInZone63.Click, AddressOf PictureBoxInZone_Click
        AddHandler PictureBoxInZone62.Click, AddressOf PictureBoxInZone_Click
        AddHandler PictureBoxInZone61.Click, AddressOf PictureBoxInZone_Click
        AddHandler PictureBoxInZone54.Click, AddressOf PictureBoxInZone_Click
        AddHandler PictureBoxInZone53.Click, AddressOf PictureBoxInZone_Click
        AddHandler PictureBoxInZone52.Click, AddressOf PictureBoxInZone_Click
        AddHandler PictureBoxInZone51.Click, AddressOf PictureBoxInZone_Click
        AddHandler PictureBoxInZone44.Click, AddressOf PictureBoxInZone_Click
        AddHandler PictureBoxInZone43.Click, AddressOf PictureBoxInZone_Click
        AddHandler PictureBoxInZone42.Click, AddressOf PictureBoxInZone_Click
        AddHandler PictureBoxInZone41.Click, AddressOf PictureBoxInZone_Click
        AddHandler PictureBoxInZone34.Click, AddressOf PictureBoxInZone_Click
        AddHandler PictureBoxInZone33.Click, AddressOf PictureBoxInZone_Click
        AddHandler PictureBoxInZone32.Click, AddressOf PictureBoxInZone_Click
        AddHandler PictureBoxInZone31.Click, AddressOf PictureBoxInZone_Click
        AddHandler PictureBoxInZone24.Click, AddressOf PictureBoxInZone_Click
        AddHandler PictureBoxInZone23.Click, AddressOf PictureBoxInZone_Click
        AddHandler PictureBoxInZone22.Click, AddressOf PictureBoxInZone_Click
        AddHandler PictureBoxInZone21.Click, AddressOf PictureBoxInZone_Click
        AddHandler PictureBoxInZone14.Click, AddressOf PictureBoxInZone_Click
        AddHandler PictureBoxInZone13.Click, AddressOf PictureBoxInZone_Click
        AddHandler PictureBoxInZone12.Click, AddressOf PictureBoxInZone_Click
        AddHandler PictureBoxInZone11.Click, AddressOf PictureBoxInZone_Click
    End Sub

#Region " input info "
    ''' <summary>
    ''' Stays Nothing until the SetData property is set; flag changes are made through this
    ''' reference.
    ''' </summary>
    Private m_SetData As ClassSetData
#End Region

#Region " constant "
    ''' <summary>
    ''' Background colours for a cleared flag and a set flag.
    ''' </summary>
    Private COLOR_CHECK_OFF As Color = Color.White
    Private COLOR_CHECK_ON As Color = Color.Orange
#End Region

#Region " form events "
    Private Sub FormZpOut_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' With no data assigned, the grid keeps its designer look and nothing is painted.
        If m_SetData Is Nothing Then Return
        UpdateDisplay()
    End Sub
    Private Sub FormZpOut_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
    End Sub
    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' A click on a mark switches that input's output to that zone (Inputs(i).ZpOut(z)) on or off.
    ''' The name ends in the input and zone numbers, so PictureBoxInZone32 is input 3, zone 2.
    ''' </summary>
    Private Sub PictureBoxInZone_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Without data there is no flag to toggle, so the click is ignored.
        If m_SetData Is Nothing Then Return

        Dim no As Integer = ModuleCommon.GetStringNumber(CType(sender, PictureBox).Name)
        ' Integer division splits the number into digits, e.g. 32 gives iidx = 32 \ 10 - 1 = 2 and
        ' zidx = 32 Mod 10 - 1 = 1, both zero-based.
        Dim iidx As Integer = no \ 10 - 1
        Dim zidx As Integer = no Mod 10 - 1

        ' Flips only this one flag, so the repaint below is limited to this cell.
        m_SetData.Inputs(iidx)(zidx) = Not m_SetData.Inputs(iidx)(zidx)
        UpdateInputZone(iidx, zidx)
    End Sub
    Private Sub InitFormControls()
        Dim RM As System.Resources.ResourceManager = ModuleMain.GetMessageResource()

        ' Index i holds the caption for channel i + 1, which matches the resource keys Ch1 to Ch8.
        Dim labels() As Label = { _
                                LabelInputCh1, _
                                LabelInputCh2, _
                                LabelInputCh3, _
                                LabelInputCh4, _
                                LabelInputCh5, _
                                LabelInputCh6, _
                                LabelInputCh7, _
                                LabelInputCh8}

        'Fit the window to the resolution
        If Me.Width > ModuleCommon.SCREEN_WIDTH Then
            ' Pins the form to the left edge so the narrowed window stays on screen.
            Me.Width = ModuleCommon.SCREEN_WIDTH
            Me.Left = 0
        End If
        If Me.Height > ModuleCommon.SCREEN_HEIGHT Then
            ' Pins the form to the top edge after shrinking it to the screen height.
            Me.Height = ModuleCommon.SCREEN_HEIGHT
            Me.Top = 0
        End If

        Me.Text = RM.GetString("TitleZpOut")
        LabelZone.Text = RM.GetString("Zone")
        LabelInput.Text = RM.GetString("Input")
        For i As Integer = 0 To 7
            labels(i).Text = RM.GetString("Ch" & (i + 1).ToString)
        Next
        ButtonClose.Text = RM.GetString("ButtonClose")
    End Sub
#End Region

#Region " update display "
    Private Sub UpdateDisplay()
        ' Repaints all 8 inputs by 4 zones, so the grid matches the data once the form loads.
        For i As Integer = 0 To 7
            For j As Integer = 0 To 3
                UpdateInputZone(i, j)
            Next
        Next
    End Sub
    Private Sub UpdateInputZone(ByVal iidx As Integer, ByVal zidx As Integer)
        ' Out-of-range indices return here, before the pics array below is indexed.
        If iidx < 0 Or iidx > 7 Then Exit Sub
        If zidx < 0 Or zidx > 3 Then Exit Sub

        ' Any runtime error after this point shows a message naming the indices instead of raising
        ' an exception to the caller.
        On Error GoTo ERR_PROC

        ' Rows are inputs and columns are zones, so pics(iidx, zidx) is the box whose name ends in
        ' iidx + 1 and zidx + 1.
        Dim pics(,) As System.Windows.Forms.PictureBox = { _
            {PictureBoxInZone11, PictureBoxInZone12, PictureBoxInZone13, PictureBoxInZone14}, _
            {PictureBoxInZone21, PictureBoxInZone22, PictureBoxInZone23, PictureBoxInZone24}, _
            {PictureBoxInZone31, PictureBoxInZone32, PictureBoxInZone33, PictureBoxInZone34}, _
            {PictureBoxInZone41, PictureBoxInZone42, PictureBoxInZone43, PictureBoxInZone44}, _
            {PictureBoxInZone51, PictureBoxInZone52, PictureBoxInZone53, PictureBoxInZone54}, _
            {PictureBoxInZone61, PictureBoxInZone62, PictureBoxInZone63, PictureBoxInZone64}, _
            {PictureBoxInZone71, PictureBoxInZone72, PictureBoxInZone73, PictureBoxInZone74}, _
            {PictureBoxInZone81, PictureBoxInZone82, PictureBoxInZone83, PictureBoxInZone84}}

        ' Both conditions are always evaluated because And does not short-circuit. A cell is shown
        ' only while slot 2 reports at least one module and EnabledInputCh accepts this input.
        If m_SetData.SlotSetModuleCount(2) > 0 And _
           m_SetData.EnabledInputCh(iidx, True, False, False, True) Then
            If m_SetData.Inputs(iidx)(zidx) = False Then
                pics(iidx, zidx).BackColor = COLOR_CHECK_OFF
            Else
                pics(iidx, zidx).BackColor = COLOR_CHECK_ON
            End If
            pics(iidx, zidx).Visible = True
        Else
            ' A hidden cell cannot be clicked, so its flag cannot change from this form.
            pics(iidx, zidx).Visible = False
        End If
        ' Keeps a successful run from falling into the error handler.
        Exit Sub

ERR_PROC:
        MsgBox("ERROR:UpdateInputZone input index=" & iidx.ToString & ", zone index=" & zidx.ToString)
    End Sub
#End Region

#Region " properties "
    ''' <summary>
    ''' Load reads this only once, so assigning new data after the form is shown does not repaint
    ''' the grid.
    ''' </summary>
    Public Property SetData() As ClassSetData
        Get
            Return m_SetData
        End Get
        Set(ByVal Value As ClassSetData)
            m_SetData = Value
        End Set
    End Property
#End Region

End Class
