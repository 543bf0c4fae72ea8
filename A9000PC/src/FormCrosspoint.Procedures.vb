' Shows and edits an eight-by-eight grid of input-to-output crosspoints held in m_SetData, and
' sends their gains as adjust commands. The chosen point is kept in m_SettingNo as
' (input+1)*10+(output+1), with 0 meaning none. Clicking a grid cell changes the choice, redraws
' the old and new cells, and shows that point's level on a gain fader, which is changed by
' dragging its tick or clicking above or below it. Levels are fader steps from 0 to 161, and each
' input's meter shows its level to the output picked in the combo box (m_Output). Edits stay in
' m_SetData until ButtonAdjust sends them.
Partial Public Class FormCrosspoint
    Inherits System.Windows.Forms.Form

#Region " Constant Definitions "

#End Region

#Region " Member Variable Definitions "

#End Region

#Region " Controls "
#End Region

#Region " Event Procedures "
    Private Sub FormCrosspoint_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' With no settings assigned, the form opens blank, because every drawing routine reads
        ' m_SetData.
        If m_SetData Is Nothing Then Return
        UpdateDisplay()
    End Sub

    Private Sub FormCrosspoint_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
    End Sub

    Private Sub ButtonAdjust_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonAdjust.Click
        Dim frmConfig As FormConfig

        Dim inidx As Integer
        Dim outidx As Integer
        Dim monidx1 As Integer
        Dim monidx2 As Integer

        monidx1 = -1
        monidx2 = -1

        ' This form's owner's owner must be the FormConfig, because the commands are sent through
        ' it.
        frmConfig = CType(Me.Owner.Owner, FormConfig)
        ' The list is cleared first, so each press sends only this press's commands.
        m_AdjustData.Clear()

        ' monidx1 removes the paging input when paging is on. monidx2 removes the MonitorOut of
        ' the first input whose module is 1, whose An001 is on and whose OutputCh is not 8.
        ' UpdateCrossPoint uses the same two exclusions to hide cells, so commands go only to
        ' cells that are shown.
        If m_SetData.Paging.OnOff Then
            monidx1 = m_SetData.Paging.Input
        End If

        For inidx = 0 To 7
            If (m_SetData.InputSetModule(inidx) = 1) And _
                m_SetData.Inputs(inidx).An001.OnOff And _
                (m_SetData.Inputs(inidx).An001.OutputCh <> 8) Then
                monidx2 = m_SetData.Inputs(inidx).An001.MonitorOut - 0
                Exit For
            End If
        Next

        With m_SetData.Inputs
            For inidx = 0 To 7
                If m_SetData.EnabledInputCh(inidx, _
                                            True, False, True, True) And _
                   (inidx <> monidx1) Then
                    For outidx = 0 To 7
                        If (m_SetData.EnabledOutputCh(outidx, True)) And _
                           (outidx <> monidx2) Then
                            ' A gain goes out for every reachable point, whether that point is
                            ' switched on or off, using its stored fader step.
                            AdjustCrossPointGain(inidx, outidx, .Item(inidx).CrossPoint.Level(outidx))
                        End If
                    Next outidx
                End If
            Next inidx
        End With

        frmConfig.Send(m_AdjustData, Me)
    End Sub

    Private Sub ButtonClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub

    Private Sub ComboBoxOutCh_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxOutCh.SelectedIndexChanged
        Dim cmb As ComboBox = CType(sender, ComboBox)
        Dim idx As Integer

        If cmb.SelectedIndex < 0 Then Exit Sub
        ' The combo box lists only some outputs, so the position of an item is not an output
        ' index. IndexOf maps the text back: if Out1 is left out, position 0 holds Out2 and gives
        ' index 1. The names in m_OutputItems must therefore be distinct.
        idx = Array.IndexOf(m_OutputItems, cmb.SelectedItem)
        ' The meters are redrawn only when the output actually changes, and all eight are redrawn
        ' for the new output.
        If m_Output <> idx Then
            m_Output = idx
            For idx = 0 To 7
                UpdateInputLevel(idx, m_Output)
            Next
        End If
    End Sub

    Private Sub PictureBoxInOut_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles PictureBoxInOut11.Click, PictureBoxInOut12.Click, PictureBoxInOut13.Click, PictureBoxInOut14.Click, _
                PictureBoxInOut15.Click, PictureBoxInOut16.Click, PictureBoxInOut17.Click, PictureBoxInOut18.Click, _
                PictureBoxInOut21.Click, PictureBoxInOut22.Click, PictureBoxInOut23.Click, PictureBoxInOut24.Click, _
                PictureBoxInOut25.Click, PictureBoxInOut26.Click, PictureBoxInOut27.Click, PictureBoxInOut28.Click, _
                PictureBoxInOut31.Click, PictureBoxInOut32.Click, PictureBoxInOut33.Click, PictureBoxInOut34.Click, _
                PictureBoxInOut35.Click, PictureBoxInOut36.Click, PictureBoxInOut37.Click, PictureBoxInOut38.Click, _
                PictureBoxInOut41.Click, PictureBoxInOut42.Click, PictureBoxInOut43.Click, PictureBoxInOut44.Click, _
                PictureBoxInOut45.Click, PictureBoxInOut46.Click, PictureBoxInOut47.Click, PictureBoxInOut48.Click, _
                PictureBoxInOut51.Click, PictureBoxInOut52.Click, PictureBoxInOut53.Click, PictureBoxInOut54.Click, _
                PictureBoxInOut55.Click, PictureBoxInOut56.Click, PictureBoxInOut57.Click, PictureBoxInOut58.Click, _
                PictureBoxInOut61.Click, PictureBoxInOut62.Click, PictureBoxInOut63.Click, PictureBoxInOut64.Click, _
                PictureBoxInOut65.Click, PictureBoxInOut66.Click, PictureBoxInOut67.Click, PictureBoxInOut68.Click, _
                PictureBoxInOut71.Click, PictureBoxInOut72.Click, PictureBoxInOut73.Click, PictureBoxInOut74.Click, _
                PictureBoxInOut75.Click, PictureBoxInOut76.Click, PictureBoxInOut77.Click, PictureBoxInOut78.Click, _
                PictureBoxInOut81.Click, PictureBoxInOut82.Click, PictureBoxInOut83.Click, PictureBoxInOut84.Click, _
                PictureBoxInOut85.Click, PictureBoxInOut86.Click, PictureBoxInOut87.Click, PictureBoxInOut88.Click
        If m_SetData Is Nothing Then Return

        Dim no As Integer
        Dim oldNo As Integer

        ' The name ends in the point's input and output numbers, both 1-based, which is the
        ' packing of m_SettingNo: PictureBoxInOut35 is input index 2, output index 4.
        no = GetStringNumber(CType(sender, PictureBox).Name)
        If no = m_SettingNo Then Return

        oldNo = m_SettingNo
        m_SettingNo = no
        ' The point that loses the selection look and the one that takes it are redrawn, and the
        ' gain fader shows the chosen point's level. UpdateCrossPoint ignores the 0 of no choice.
        UpdateCrossPoint(oldNo \ 10 - 1, oldNo Mod 10 - 1)
        UpdateCrossPoint(no \ 10 - 1, no Mod 10 - 1)
        UpdateCrossPointGain(m_SettingNo)
    End Sub

    Private Sub PictureBoxInTick_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBoxSetTick.MouseDown
        If m_SetData Is Nothing Then Return

        ' A left press on the tick starts the drag. The point is kept in the tick's own
        ' coordinates; GetDragSetLevelValue moves the tick by the pointer's offset from it.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            m_MousePoint = New Point(e.X, e.Y)
            m_IsDragging = True
        End If
    End Sub

    Private Sub PanelCrossPointGain_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PanelCrossPointGain.MouseDown
        ' The Click that follows reads this point, in the panel's coordinates, to tell whether the
        ' press fell above or below the tick.
        m_MousePoint = New Point(e.X, e.Y)
    End Sub

    Private Sub PictureBoxInTick_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBoxSetTick.MouseMove
        If m_SetData Is Nothing Then Return

        Dim index As Integer
        Dim outidx As Integer

        index = m_SettingNo \ 10 - 1
        outidx = m_SettingNo Mod 10 - 1

        With m_SetData.Inputs
            If m_IsDragging Then
                ' The value from GetDragSetLevelValue is 0 or odd and is written straight into the
                ' settings. Nothing is sent to the device until ButtonAdjust is pressed.
                .Item(index).CrossPoint.Level(outidx) = _
                    GetDragSetLevelValue(New Point(e.X, e.Y))
                DisplaySetLevel(m_SetData.Inputs(index).CrossPoint.Level(outidx))

                ' The input's meter moves too, but only when this point feeds the output shown in
                ' the combo box.
                If outidx = m_Output Then
                    DisplayInputLevel(index, m_SetData.Inputs(index).CrossPoint.Level(outidx))
                End If
            End If
        End With
    End Sub

    Private Sub PictureBoxInTick_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBoxSetTick.MouseUp
        ' Only releasing the left button ends the drag, which matches MouseDown starting the drag
        ' only on a left press.
        If e.Button = Windows.Forms.MouseButtons.Left Then m_IsDragging = False
    End Sub

    Private Sub PanelCrossPointGain_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PanelCrossPointGain.Click
        If m_SetData Is Nothing Then Return

        Dim index As Integer
        Dim outidx As Integer

        index = m_SettingNo \ 10 - 1
        outidx = m_SettingNo Mod 10 - 1

        With m_SetData.Inputs
            ' One click moves the level one step of 2, which is one whole dB, or moves it between
            ' 0 and 1.
            .Item(index).CrossPoint.Level(outidx) = _
                GetClickSetLevelValue(.Item(index).CrossPoint.Level(outidx))
            DisplaySetLevel(.Item(index).CrossPoint.Level(outidx))

            If outidx = m_Output Then
                DisplayInputLevel(index, .Item(index).CrossPoint.Level(outidx))
            End If
        End With
    End Sub

#End Region

#Region " Private Subroutines/Functions "
    Private Sub InitFormControls()
        Dim iidx As Integer
        Dim objMessage As System.Resources.ResourceManager

        Dim labelInCh() As Windows.Forms.Label
        Dim labelInputs() As Windows.Forms.Label
        Dim labelOutputs() As Windows.Forms.Label

        objMessage = GetMessageResource()
        labelInCh = New Label() {LabelInCh1, LabelInCh2, LabelInCh3, LabelInCh4, _
                                 LabelInCh5, LabelInCh6, LabelInCh7, LabelInCh8}
        labelInputs = New Label() {LabelInputCh1, LabelInputCh2, LabelInputCh3, LabelInputCh4, _
                                 LabelInputCh5, LabelInputCh6, LabelInputCh7, LabelInputCh8}
        labelOutputs = New Label() {LabelOutputCh1, LabelOutputCh2, LabelOutputCh3, LabelOutputCh4, _
                                   LabelOutputCh5, LabelOutputCh6, LabelOutputCh7, LabelOutputCh8}

        With Me
            ' All painting is double-buffered in WM_PAINT, so the ticks that move while dragging
            ' do not flicker.
            .SetStyle(ControlStyles.DoubleBuffer, True)
            .SetStyle(ControlStyles.UserPaint, True)
            .SetStyle(ControlStyles.AllPaintingInWmPaint, True)

            ' A form larger than the screen is shrunk to fit and pinned to the left or top edge.
            If .Width > SCREEN_WIDTH Then
                .Width = SCREEN_WIDTH
                .Left = 0
            End If
            If .Height > SCREEN_HEIGHT Then
                .Height = SCREEN_HEIGHT
                .Top = 0
            End If

            .Text = objMessage.GetString("TitleCrosspoint")

            .LabelOutput.Text = objMessage.GetString("Output")
            .LabelInput.Text = objMessage.GetString("Input")
            .LabelCrossPointGain.Text = objMessage.GetString("CrossPointGain")
            .LabelOutCh.Text = objMessage.GetString("OutCh")
        End With

        For iidx = 0 To 7
            labelInCh(iidx).Text = objMessage.GetString("Ch" & (iidx + 1).ToString)
            labelInputs(iidx).Text = objMessage.GetString("Ch" & (iidx + 1).ToString)
        Next iidx
        For iidx = 0 To 7
            labelOutputs(iidx).Text = objMessage.GetString("Ch" & (iidx + 1).ToString)
        Next iidx

        ButtonAdjust.Text = objMessage.GetString("ButtonAdjust")
        ButtonClose.Text = objMessage.GetString("ButtonClose")

        ' These localized output names serve both as the combo box items and as the keys
        ' ComboBoxOutCh_SelectedIndexChanged searches. They must be filled before UpdateDisplay
        ' calls SetOutputComboBox.
        ReDim m_OutputItems(7)
        For iidx = 0 To 7
            m_OutputItems(iidx) = objMessage.GetString("Out" & (iidx + 1 - 0).ToString)
        Next iidx
    End Sub

    ''' <summary>
    ''' Draws all 64 cells, then refills the combo box and selects its first entry. That selection
    ''' raises SelectedIndexChanged, which sets m_Output and redraws the meters when the output
    ''' changes. The loop that follows draws something only when m_Output is 0, because
    ''' UpdateInputLevel ignores other outputs.
    ''' </summary>
    Private Sub UpdateDisplay()
        Dim inidx As Integer
        Dim outidx As Integer

        For inidx = 0 To 7
            For outidx = 0 To 7
                UpdateCrossPoint(inidx, outidx)
            Next outidx
        Next inidx
        UpdateOutput()
        For inidx = 0 To 7
            UpdateInputLevel(inidx, 0)
        Next inidx
    End Sub

    Private Sub UpdateCrossPointGain(ByVal no As Integer)
        Dim inidx As Integer
        Dim outidx As Integer
        Dim isVisible As Boolean

        On Error GoTo ExceptionHandler

        inidx = no \ 10 - 1
        outidx = no Mod 10 - 1
        isVisible = False

        ' With no point chosen, no is 0 and decodes to -1,-1, so the fader panel is hidden instead
        ' of showing a level.
        If ((inidx >= 0) And (inidx <= 7)) And _
           ((outidx >= 0) And (outidx <= 7)) Then
            DisplaySetLevel(m_SetData.Inputs(inidx).CrossPoint.Level(outidx))
            isVisible = True
        End If
        PanelCrossPointGain.Visible = isVisible
        Exit Sub

ExceptionHandler:
        MsgBox("ERROR:UpdateCrossPointGain" & _
               " input index=" & inidx.ToString & _
               ", output index=" & outidx.ToString & _
               ", cross point level =" & m_SetData.Inputs(inidx).CrossPoint.Level(outidx).ToString)
    End Sub
    ''' <summary>
    ''' Redraws one cell. It is hidden when its input or output is excluded, shown in the selection
    ''' look when it is the chosen point, and otherwise shown as on or off from the point's switch.
    ''' Indexes outside 0-7, such as -1 from m_SettingNo 0, are ignored.
    ''' </summary>
    Private Sub UpdateCrossPoint(ByVal inidx As Integer, ByVal outidx As Integer)
        Dim objMessage As System.Resources.ResourceManager
        Dim monidx1 As Integer
        Dim monidx2 As Integer
        Dim idx As Integer
        Dim isVisible As Boolean

        Dim pictureBoxInOut(,) As Windows.Forms.PictureBox

        If (inidx < 0) Or (inidx > 7) Then Return
        If (outidx < 0) Or (outidx > 7) Then Return

        objMessage = GetMessageResource()

        pictureBoxInOut = New PictureBox(,) {{PictureBoxInOut11, PictureBoxInOut12, PictureBoxInOut13, _
                                              PictureBoxInOut14, PictureBoxInOut15, PictureBoxInOut16, _
                                              PictureBoxInOut17, PictureBoxInOut18}, _
                                             {PictureBoxInOut21, PictureBoxInOut22, PictureBoxInOut23, _
                                              PictureBoxInOut24, PictureBoxInOut25, PictureBoxInOut26, _
                                              PictureBoxInOut27, PictureBoxInOut28}, _
                                             {PictureBoxInOut31, PictureBoxInOut32, PictureBoxInOut33, _
                                              PictureBoxInOut34, PictureBoxInOut35, PictureBoxInOut36, _
                                              PictureBoxInOut37, PictureBoxInOut38}, _
                                             {PictureBoxInOut41, PictureBoxInOut42, PictureBoxInOut43, _
                                              PictureBoxInOut44, PictureBoxInOut45, PictureBoxInOut46, _
                                              PictureBoxInOut47, PictureBoxInOut48}, _
                                             {PictureBoxInOut51, PictureBoxInOut52, PictureBoxInOut53, _
                                              PictureBoxInOut54, PictureBoxInOut55, PictureBoxInOut56, _
                                              PictureBoxInOut57, PictureBoxInOut58}, _
                                             {PictureBoxInOut61, PictureBoxInOut62, PictureBoxInOut63, _
                                              PictureBoxInOut64, PictureBoxInOut65, PictureBoxInOut66, _
                                              PictureBoxInOut67, PictureBoxInOut68}, _
                                             {PictureBoxInOut71, PictureBoxInOut72, PictureBoxInOut73, _
                                              PictureBoxInOut74, PictureBoxInOut75, PictureBoxInOut76, _
                                              PictureBoxInOut77, PictureBoxInOut78}, _
                                             {PictureBoxInOut81, PictureBoxInOut82, PictureBoxInOut83, _
                                              PictureBoxInOut84, PictureBoxInOut85, PictureBoxInOut86, _
                                              PictureBoxInOut87, PictureBoxInOut88}}

        isVisible = False
        monidx1 = -1
        monidx2 = -1

        If m_SetData.Paging.OnOff Then
            monidx1 = m_SetData.Paging.Input
        End If

        For idx = 0 To 7
            If (m_SetData.InputSetModule(idx) = 1) And _
                m_SetData.Inputs(idx).An001.OnOff And _
                (m_SetData.Inputs(idx).An001.OutputCh <> 8) Then
                monidx2 = m_SetData.Inputs(idx).An001.MonitorOut - 0
                Exit For
            End If
        Next

        If m_SetData.EnabledInputCh(inidx, True, False, True, True) And _
            (inidx <> monidx1) And _
            m_SetData.EnabledOutputCh(outidx, True) And _
            (outidx <> monidx2) Then
            ' The selection look takes priority over the on/off look, so a chosen point that is
            ' switched off still shows as chosen.
            If (inidx + 1) * 10 + (outidx + 1) = m_SettingNo Then
                With pictureBoxInOut(inidx, outidx)
                    .BackColor = COLOR_CHECK_SET
                    .Image = CType(objMessage.GetObject("CrossPointSet"), System.Drawing.Image)
                End With
            Else
                With pictureBoxInOut(inidx, outidx)
                    If Not m_SetData.Inputs(inidx).CrossPoint(outidx) Then
                        .BackColor = COLOR_CHECK_OFF
                        .Image = Nothing
                    Else
                        .BackColor = COLOR_CHECK_ON
                        .Image = CType(objMessage.GetObject("CrossPointOn"), System.Drawing.Image)
                    End If
                End With
            End If
            isVisible = True
        End If

        ' Hiding the cell also stops it from taking clicks, so an excluded point can never become
        ' m_SettingNo.
        pictureBoxInOut(inidx, outidx).Visible = isVisible
    End Sub

    Private Sub UpdateOutput()
        SetOutputComboBox(ComboBoxOutCh)
        ' Setting the index raises SelectedIndexChanged, which is how m_Output gets its first
        ' value after a refill.
        ComboBoxOutCh.SelectedIndex = 0
    End Sub

    Private Sub UpdateInputLevel(ByVal inidx As Integer, ByVal outidx As Integer)
        Dim objMessage As System.Resources.ResourceManager
        Dim isVisible As Boolean
        Dim monidx As Integer
        Dim labelInDb As Windows.Forms.Label()
        Dim pictureBoxInTick As Windows.Forms.PictureBox()
        Dim panelLevel As Windows.Forms.Panel()

        If (inidx < 0) Or (inidx > 7) Then Return
        If (outidx < 0) Or (outidx > 7) Then Return
        ' Only the output picked in the combo box has meters, so calls for any other output do
        ' nothing.
        If outidx <> m_Output Then Return

        On Error GoTo ExceptionHandler

        objMessage = GetMessageResource()

        panelLevel = New Panel() {PanelLevel1, PanelLevel2, PanelLevel3, PanelLevel4, _
                                  PanelLevel5, PanelLevel6, PanelLevel7, PanelLevel8}
        labelInDb = New Label() {LabelInDb1, LabelInDb2, LabelInDb3, LabelInDb4, _
                                          LabelInDb5, LabelInDb6, LabelInDb7, LabelInDb8}
        pictureBoxInTick = New PictureBox() {PictureBoxInTick1, PictureBoxInTick2, PictureBoxInTick3, PictureBoxInTick4, _
                                             PictureBoxInTick5, PictureBoxInTick6, PictureBoxInTick7, PictureBoxInTick8}
        isVisible = False
        monidx = -1

        If m_SetData.Paging.OnOff Then
            monidx = m_SetData.Paging.Input
        End If

        If m_SetData.EnabledInputCh(inidx, True, False, True, True) And _
            m_SetData.EnabledOutputCh(outidx, True) Then

            panelLevel(inidx).BackgroundImage = CType(objMessage.GetObject("CrossPointLevel"), System.Drawing.Image)
            ' The paging input's meter shows the output's volume level, not a crosspoint level.
            ' Unlike UpdateCrossPoint, this method does not hide that input's meter.
            If inidx <> monidx Then
                DisplayInputLevel(inidx, m_SetData.Inputs(inidx).CrossPoint.Level(outidx))
            Else
                DisplayInputLevel(inidx, m_SetData.Outputs(outidx).Volume.Level)
            End If
            isVisible = True
        Else
            ' A disabled pair gets the masked background, and its dB label and tick are hidden.
            panelLevel(inidx).BackgroundImage = CType(objMessage.GetObject("CrossPointLevelMask"), System.Drawing.Image)
            isVisible = False
        End If
        labelInDb(inidx).Visible = isVisible
        pictureBoxInTick(inidx).Visible = isVisible
        Exit Sub

ExceptionHandler:
        MsgBox("ERROR:UpdateInputLevel" & _
               " input index=" & inidx.ToString & _
               ", output index=" & outidx.ToString & _
               ", cross point level =" & m_SetData.Inputs(inidx).CrossPoint.Level(outidx).ToString)
    End Sub
    ''' <summary>
    ''' Refills the list with each enabled output except the MonitorOut found by the same
    ''' first-match search ButtonAdjust uses. BeginUpdate and EndUpdate hold back repainting while
    ''' the items change.
    ''' </summary>
    Private Sub SetOutputComboBox(ByRef cmb As ComboBox)
        Dim monidx As Integer
        Dim outidx As Integer

        monidx = -1
        For outidx = 0 To 7
            If (m_SetData.InputSetModule(outidx) = 1) And _
                m_SetData.Inputs(outidx).An001.OnOff And _
                (m_SetData.Inputs(outidx).An001.OutputCh <> 8) Then
                monidx = m_SetData.Inputs(outidx).An001.MonitorOut - 0
                Exit For
            End If
        Next

        With cmb
            .BeginUpdate()
            .Items.Clear()
            For outidx = 0 To 7
                If (m_SetData.EnabledOutputCh(outidx, True) And _
                    (outidx <> monidx)) Then
                    .Items.Add(m_OutputItems(outidx))
                End If
            Next
            .EndUpdate()
        End With
    End Sub

    ''' <summary>
    ''' Places the gain tick and its dB label for a fader step from 0 to 161; a value outside that
    ''' range is ignored. The tick sits SLOPE pixels lower for each step below 161: step 161 is at
    ''' SET_LEVEL_Y_MAX, and step 0 is about 146 pixels below it.
    ''' </summary>
    Public Sub DisplaySetLevel(ByVal fader As Integer)
        Dim level As Single
        Dim value As Integer
        Dim objMessage As Resources.ResourceManager

        If (fader < 0) Or (fader > 161) Then Exit Sub

        Const SLOPE As Double = 0.9074074074074074
        value = CInt((161 - fader) * SLOPE + SET_LEVEL_Y_MAX)   ' Y = f(fader)

        objMessage = GetMessageResource()
        PictureBoxSetTick.Location = New Point(SET_LEVEL_X, value)

        If fader = 0 Then
            LabelSetDb.Text = objMessage.GetString("Infinity")
        Else
            ' Each step is 0.5 dB from -70 dB at step 1, so step 161 reads +10 dB. CInt rounds
            ' half to even, so step 2 (-69.5) shows -70. Only odd steps land on a whole dB, which
            ' is why the drag and the click keep the level at 0 or an odd step.
            level = CInt(-70 + (fader - 1) * 0.5)
            LabelSetDb.Text = level.ToString & objMessage.GetString("Db")
        End If
    End Sub

    ''' <summary>
    ''' Reverses the DisplaySetLevel formula. The tick's new top is its current top plus the
    ''' pointer's vertical offset from the press point; both points are in the tick's own
    ''' coordinates. The result is clamped to 0-161.
    ''' </summary>
    Public Function GetDragSetLevelValue(ByVal pt As Point) As Integer
        Dim fader As Integer

        Const SLOPE As Double = 0.9074074074074074
        fader = 161 - CInt((PictureBoxSetTick.Location.Y + pt.Y - _
                            m_MousePoint.Y - SET_LEVEL_Y_MAX) / SLOPE)

        If fader < 0 Then
            fader = 0
        ElseIf fader > 161 Then
            fader = 161
        End If

        ' Even steps are rounded down to the odd step below: 100 becomes 99, which is -21 dB. Step
        ' 0 is left as it is.
        If (fader <> 0) And (fader Mod 2) = 0 Then
            fader -= 1
        End If

        Return fader
    End Function

    ''' <summary>
    ''' Uses the panel press stored by PanelCrossPointGain_MouseDown. A press outside the tick's
    ''' horizontal span, or outside the track from SET_LEVEL_Y_MAX to SET_LEVEL_Y_MIN plus the tick
    ''' height, returns the step unchanged.
    ''' </summary>
    Public Function GetClickSetLevelValue(ByVal fader As Integer) As Integer
        Dim xleft As Integer
        Dim xright As Integer
        Dim ytop As Integer
        Dim tickHeight As Integer

        xleft = PictureBoxSetTick.Left
        xright = PictureBoxSetTick.Left + PictureBoxSetTick.Width
        ytop = PictureBoxSetTick.Top
        tickHeight = PictureBoxSetTick.Height

        GetClickSetLevelValue = fader
        If (m_MousePoint.X < xleft) Or (m_MousePoint.X > xright) Then
            Exit Function
        End If
        If (m_MousePoint.Y < SET_LEVEL_Y_MAX) Or (m_MousePoint.Y > (SET_LEVEL_Y_MIN + tickHeight)) Then
            Exit Function
        End If

        ' A press below the tick's top moves the level down, and any other press in range moves it
        ' up. For example, 159 goes to 161 on a press above, and 1 goes to 0 on a press below.
        If m_MousePoint.Y > ytop Then
            If fader = 1 Then
                fader -= 1
            Else
                fader -= 2
            End If
        Else
            If fader = 0 Then
                fader += 1
            Else
                fader += 2
            End If
        End If

        ' Stepping down from 0 or up from 160 or 161 is clamped here.
        If fader < 0 Then
            fader = 0
        ElseIf fader > 161 Then
            fader = 161
        End If

        GetClickSetLevelValue = fader
    End Function

    ''' <summary>
    ''' Places one input's meter tick and dB label, using the same step-to-dB rule as
    ''' DisplaySetLevel. The scale is 1.5 pixels per step, so step 161 is at IN_LEVEL_Y_MAX and step
    ''' 0 is 242 pixels lower, since CInt rounds 241.5 to even.
    ''' </summary>
    Public Sub DisplayInputLevel(ByVal idx As Integer, ByVal fader As Integer)
        Const SLOPE As Double = 1.5
        Dim level As Single
        Dim value As Integer
        Dim objMessage As System.Resources.ResourceManager
        Dim labelInDb As Windows.Forms.Label()
        Dim pictureBoxInTick As Windows.Forms.PictureBox()

        If (idx < 0) Or (idx > 7) Then Exit Sub
        If (fader < 0) Or (fader > 161) Then Exit Sub

        labelInDb = New Label() {LabelInDb1, LabelInDb2, LabelInDb3, LabelInDb4, _
                                  LabelInDb5, LabelInDb6, LabelInDb7, LabelInDb8}
        pictureBoxInTick = New PictureBox() {PictureBoxInTick1, PictureBoxInTick2, PictureBoxInTick3, PictureBoxInTick4, _
                                             PictureBoxInTick5, PictureBoxInTick6, PictureBoxInTick7, PictureBoxInTick8}

        value = CInt((161 - fader) * SLOPE + IN_LEVEL_Y_MAX)   ' Y = f(fader)


        objMessage = GetMessageResource()

        pictureBoxInTick(idx).Location = New Point(IN_LEVEL_X, value)

        If fader = 0 Then
            labelInDb(idx).Text = objMessage.GetString("Infinity")
        Else
            level = CInt(-70 + (fader - 1) * 0.5)
            labelInDb(idx).Text = level.ToString & objMessage.GetString("Db")
        End If
    End Sub

    ''' <summary>
    ''' Queues one ADJUST command on m_AdjustData: the input channel (0-7), the output channel
    ''' (OutputChIndex 8 plus the output index) and the level 0-161.
    ''' </summary>
    Private Sub AdjustCrossPointGain(ByVal inidx As Integer, ByVal outidx As Integer, ByVal level As Integer)
        m_AdjustData.AddCommand(ClassAdjustData.CMD_CROSSPOINT_GAIN, GeneralConst.InputChIndex + inidx, GeneralConst.OutputChIndex + outidx, level)
    End Sub

    ''' <summary>
    ''' Assign this before the form loads. Load and most handlers return without doing anything
    ''' while it is Nothing.
    ''' </summary>
    Public Property SetData() As ClassSetData
        Get
            Return m_SetData
        End Get
        Set(ByVal sd As ClassSetData)
            m_SetData = sd
        End Set
    End Property
#End Region

End Class
