' Draws an equalizer frequency-response chart in three layers: the control's own Paint writes dB
' and frequency labels around PanelGraph, PanelGraph's Paint draws the grid and frame, and
' PictureBoxGraph's Paint draws the response as a polyline. The horizontal axis runs from 20 Hz to
' 20 kHz across 27 uneven segments whose widths come from HOR_SCALE_STEP. The vertical axis spans
' +18 to -18 dB in 3 dB rows. UpdateGraph sums each band's dB response at 31 frequencies, maps the
' totals into m_Pdats through GetGraphPosX and GetGraphPosY, and refreshes the picture box; EQData
' must be set before it is called.
Imports System.Windows.Forms

Public Class UserControlFilterGraph
    ''' <summary>
    ''' Thirteen rows (0 to VER_SCALE_CNT inclusive), 3 dB apart, cover 36 units from +18 down to
    ''' -18 dB.
    ''' </summary>
    Private Const VER_SCALE_CNT As Integer = 12
    Private Const VER_SCALE_STEP As Integer = 3
    Private Const VER_SCALE_STEP_MAX As Integer = 36
    Private Const HOR_SCALE_CNT As Integer = 27
    Private Const HOR_SCALE_STEP_MAX As Integer = 159
    ''' <summary>
    ''' Width in scale units of each horizontal segment; the entries sum to HOR_SCALE_STEP_MAX (53
    ''' per block, times 3). Indices 0-7 cover 20-100 Hz in 10 Hz steps, 8 covers 100-200, 9-16
    ''' cover 200-1000, 17 covers 1k-2k, 18-25 cover 2k-10k, and 26 covers 10k-20k.
    ''' </summary>
    Private HOR_SCALE_STEP() As Integer = _
        New Integer() {9, 7, 5, 4, 4, 3, 3, 2, 16, _
                       9, 7, 5, 4, 4, 3, 3, 2, 16, _
                       9, 7, 5, 4, 4, 3, 3, 2, 16}

    Private COLOR_LINE_FRAME As Color = Color.Black
    Private COLOR_LINE_SCALE As Color = Color.Gray
    Private COLOR_LINE_GRAPH As Color = Color.GreenYellow

    Private m_EqData As ClassEqWorksData

    ''' <summary>
    ''' Curve points for frequency indices 0 to 30, in PictureBoxGraph pixels; each stays (0,0)
    ''' until UpdateGraph fills it.
    ''' </summary>
    Private m_Pdats(30) As Point

    ''' <summary>
    ''' Labels are placed relative to PanelGraph's Left and Top, so they land on the control's
    ''' surface just outside the panel: dB values to its left, frequencies below it.
    ''' </summary>
    Private Sub UserControlEqFilterGraph_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Dim ofs As Integer
        Dim dwk1 As Double
        Dim dwk2 As Double
        Dim fon As Font

        With Me.PanelGraph
            Dim g As Graphics

            Dim ux As Integer = 0
            Dim uy As Integer = 0

            g = e.Graphics

            Dim unx As Double = (.Width / HOR_SCALE_STEP_MAX)
            Dim uny As Double = (.Height / VER_SCALE_STEP_MAX)

            Dim dv As Integer

            dwk1 = 0
            dwk2 = 0

            dv = 0

            fon = New Font("MS UI Gothic", 9, FontStyle.Bold)

            ' The offsets pull each dB label left of the panel and roughly centre it on its row;
            ' labels start at 18 and drop by 3 per row.
            dwk1 = .Left - 26
            dwk2 = .Top - 4
            dv = 18

            For ux = 0 To VER_SCALE_CNT
                Dim str As String = dv

                ' Left-pads to three characters so the numbers line up, e.g. "3" becomes "  3";
                ' "-18" needs no padding.
                ofs = 3 - str.Length
                For uy = 0 To ofs - 1
                    str = " " & str
                Next
                g.DrawString(str, fon, Brushes.White, CInt(dwk1), CInt(dwk2))

                dv = dv - VER_SCALE_STEP

                dwk2 = dwk2 + (uny * VER_SCALE_STEP)
            Next ux

            dwk1 = .Left - 10
            dwk2 = .Top + .Height + 8
            Dim sgn As Integer = 20
            For ux = 0 To HOR_SCALE_CNT
                Dim str As String
                Dim dv2 As Integer = 0

                ' dv2 is the step to the next gridline within the current decade: 10 below 100,
                ' 100 below 1000, and so on.
                If ((sgn >= 20) And (sgn < 100)) Then
                    dv2 = 10
                ElseIf ((sgn >= 100) And (sgn < 1000)) Then
                    dv2 = 100
                ElseIf ((sgn >= 1000) And (sgn < 10000)) Then
                    dv2 = 1000
                ElseIf ((sgn >= 10000) And (sgn < 100000)) Then
                    dv2 = 10000
                End If

                ' Only 1, 2 and 5 times the decade step are labelled, giving 20, 50, 100, 200,
                ' 500, 1k, 2k, 5k, 10k and 20k.
                If ((sgn \ dv2 = 1) Or (sgn \ dv2 = 2) Or (sgn \ dv2 = 5)) Then
                    str = CStr(sgn)
                    If (sgn >= 1000) Then
                        str = CStr(sgn \ 1000) & "k"
                    End If

                    ofs = 3 - str.Length
                    For uy = 0 To ofs - 1
                        str = " " & str
                    Next
                    g.DrawString(str, fon, Brushes.White, CInt(dwk1), CInt(dwk2))
                End If
                ' The last pass (ux 27, sgn 20000) is the right edge, so there is no step to add
                ' and HOR_SCALE_STEP is never indexed past 26.
                If (ux < HOR_SCALE_CNT) Then
                    dwk1 = dwk1 + (unx * HOR_SCALE_STEP(ux))
                    sgn = sgn + dv2
                End If
            Next ux

            fon.Dispose()

        End With

    End Sub

    Private Sub PanelGraph_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PanelGraph.Paint
        With CType(sender, Panel)
            Dim g As Graphics

            Dim ux As Integer = 0
            Dim uy As Integer = 0

            g = e.Graphics

            ' Size minus one puts the final frame lines on the last pixel inside the panel rather
            ' than just past it.
            Dim unx As Double = ((.Width - 1) / HOR_SCALE_STEP_MAX)
            Dim uny As Double = ((.Height - 1) / VER_SCALE_STEP_MAX)

            Dim x1 As Double = 0
            Dim x2 As Double = 0
            Dim y1 As Double = 0
            Dim y2 As Double = 0

            Dim p1x As Integer = 0
            Dim p2x As Integer = 0
            Dim p1y As Integer = 0
            Dim p2y As Integer = 0

            Dim v As Integer = 0

            Dim p As Pen = Nothing

            ' 水平線
            x1 = 0
            x2 = x1 + .Width
            y1 = 0
            v = 18
            For ux = 0 To VER_SCALE_CNT
                y2 = y1

                p1x = CInt(x1)
                p2x = CInt(x2)
                p1y = CInt(y1)
                p2y = CInt(y2)

                ' A new pen is made for each line after disposing the previous one; the last pen
                ' is disposed after the vertical loop.
                If p IsNot Nothing Then p.Dispose()
                If ((ux = 0) Or (ux = VER_SCALE_CNT)) Then
                    p = New Pen(COLOR_LINE_FRAME)
                Else
                    p = New Pen(COLOR_LINE_SCALE)
                End If
                g.DrawLine(p, p1x, p1y, p2x, p2y)
                ' The 0 dB row is drawn three pixels thick by adding lines one pixel above and
                ' below it.
                If (v = 0) Then
                    g.DrawLine(p, p1x, p1y - 1, p2x, p2y - 1)
                    g.DrawLine(p, p1x, p1y + 1, p2x, p2y + 1)
                End If

                v = v - VER_SCALE_STEP

                y1 = y1 + (uny * VER_SCALE_STEP)
            Next ux

            ' 垂直線
            x1 = 0
            y1 = 0
            y2 = y1 + .Height
            ' v steps through frequencies exactly as sgn does in the label painter, so gridlines
            ' and labels stay aligned.
            v = 20
            For ux = 0 To HOR_SCALE_CNT
                Dim v2 As Integer = 0

                If ((v >= 20) And (v < 100)) Then
                    v2 = 10
                ElseIf ((v >= 100) And (v < 1000)) Then
                    v2 = 100
                ElseIf ((v >= 1000) And (v < 10000)) Then
                    v2 = 1000
                ElseIf ((v >= 10000) And (v < 100000)) Then
                    v2 = 10000
                End If

                x2 = x1

                p1x = CInt(x1)
                p2x = CInt(x2)
                p1y = CInt(y1)
                p2y = CInt(y2)

                If p IsNot Nothing Then p.Dispose()
                If ((ux = 0) Or (ux = HOR_SCALE_CNT)) Then
                    p = New Pen(COLOR_LINE_FRAME)
                Else
                    p = New Pen(COLOR_LINE_SCALE)
                End If
                g.DrawLine(p, p1x, p1y, p2x, p2y)

                If (ux < HOR_SCALE_CNT) Then
                    x1 = x1 + (unx * HOR_SCALE_STEP(ux))
                    v = v + v2
                End If
            Next ux

            p.Dispose()

        End With
    End Sub

    Private Sub PictureBoxGraph_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxGraph.Paint
        Dim g As Graphics = e.Graphics
        Dim p As Pen = New Pen(COLOR_LINE_GRAPH)

        ' Joins all 31 points in order, from 20 Hz to 20 kHz.
        g.DrawLines(p, m_Pdats)

        p.Dispose()
    End Sub

    ''' <summary>
    ''' Maps a frequency to an x pixel by summing the widths of the whole segments before it and
    ''' adding a linear fraction of the segment it falls in. Example with gwidth 159 (uns 1): frq
    ''' 150 gives ui 1, fraction 0.5, segment 8 (width 16), so 8 plus 37 (segments 0-7) = 45.
    ''' </summary>
    Private Function GetGraphPosX(ByVal frq As Double, ByVal gwidth As Integer) As Double
        Dim dwk As Double
        Dim uz2 As Integer = 0

        Dim uns As Double = gwidth / HOR_SCALE_STEP_MAX

        Dim dx As Double = 0
        Dim ui2 As Integer = 0
        Dim ui As Integer = 0
        dwk = 0

        If frq < 20 Then
            frq = 20
        ElseIf frq > 20000 Then
            frq = 20000
        End If

        If frq < 100 Then
            ui = frq \ 10
            dwk = (frq / 10) - ui
            ' The first decade starts at 20 Hz, so 20-30 Hz is segment 0; the later branches add
            ' 7, 16 and 25 so that 100, 1000 and 10000 Hz start segments 8, 17 and 26.
            ui2 = ui - 2
            dx = uns * HOR_SCALE_STEP(ui2) * dwk
            For uz2 = 0 To ui2 - 1
                dx = dx + uns * HOR_SCALE_STEP(uz2)
            Next
        ElseIf frq < 1000 Then
            ui = frq \ 100
            dwk = (frq / 100) - ui
            ui2 = ui + 7
            dx = uns * HOR_SCALE_STEP(ui2) * dwk
            For uz2 = 0 To ui2 - 1
                dx = dx + uns * HOR_SCALE_STEP(uz2)
            Next
        ElseIf frq < 10000 Then
            ui = frq \ 1000
            dwk = (frq / 1000) - ui
            ui2 = ui + 16
            dx = uns * HOR_SCALE_STEP(ui2) * dwk
            For uz2 = 0 To ui2 - 1
                dx = dx + uns * HOR_SCALE_STEP(uz2)
            Next
        ElseIf frq < 20000 Then
            ui = frq \ 10000
            dwk = (frq / 10000) - ui
            ui2 = ui + 25
            dx = uns * HOR_SCALE_STEP(ui2) * dwk
            For uz2 = 0 To ui2 - 1
                dx = dx + uns * HOR_SCALE_STEP(uz2)
            Next
        Else
            ' After clamping, only exactly 20000 reaches here, placing it on the right edge.
            dx = gwidth
        End If

        GetGraphPosX = dx
    End Function

    ''' <summary>
    ''' Maps +18 dB to 0 (top) and -18 dB to gheight (bottom) linearly; e.g. with gheight 360, 0 dB
    ''' gives 360 - 18*10 = 180. Gains beyond ±18 are not clamped and fall outside the box.
    ''' </summary>
    Private Function GetGraphPosY(ByVal gain As Double, ByVal gheight As Integer) As Double
        Dim dy As Double
        Dim bottom As Double
        Dim uny As Double

        uny = gheight / VER_SCALE_STEP_MAX

        bottom = gheight - ((gain + 18) * uny)

        dy = bottom

        GetGraphPosY = dy
    End Function

    ''' <summary>
    ''' Rebuilds the curve: each of the 12 bands sets up the coefficient object from its type and
    ''' converted frequency, gain and Q, and its dB response at frequency indices 0 to 30 is added
    ''' into gain(), since adding dB values combines bands in series. The totals are converted to
    ''' points and Refresh triggers PictureBoxGraph_Paint.
    ''' </summary>
    Public Sub UpdateGraph()
        Dim subg As ClassEqCoeff

        Dim u As Integer = 0
        Dim ui As Integer = 0

        Dim gain() As Double
        Dim gaind As Double

        Dim freq As Double
        Dim gainf As Double
        Dim q As Double

        Dim bp As Boolean

        ' gain() is reallocated on every call so the sums start from zero.
        ReDim gain(30)
        subg = New ClassEqCoeff()

        With PictureBoxGraph
            For u = 0 To 11
                With m_EqData(u)
                    freq = m_EqData.FreqValue(.Freq)
                    gainf = m_EqData.GainValue(.Gain)
                    q = m_EqData.QValue(.Q)

                    ' bp is the inverse of Enable and is passed to the PEQ, high-pass and low-pass
                    ' calculations; through and unknown types ignore it.
                    bp = Not (.Enable)
                    Select Case .Type
                        Case ClassEqWorkData.TYPE_THROUGH
                            subg.CalculateThrough()
                        Case ClassEqWorkData.TYPE_PEQ
                            subg.CalculatePeq(freq, gainf, q, bp)
                        Case ClassEqWorkData.TYPE_HIGHPASS
                            subg.CalculateHpf6(freq, bp)
                        Case ClassEqWorkData.TYPE_LOWPASS
                            subg.CalculateLpf6(freq, bp)
                        Case Else
                            subg.CalculateThrough()
                    End Select

                    For ui = 0 To 30
                        gaind = subg.GetDb(m_EqData.FreqValue(ui))
                        gain(ui) = gain(ui) + gaind
                    Next
                End With
            Next

            For u = 0 To 30
                ' The picture box size is used, not the panel's, so points are in the picture
                ' box's own coordinates.
                m_Pdats(u).X = CInt(GetGraphPosX(m_EqData.FreqValue(u), .Width))
                m_Pdats(u).Y = CInt(GetGraphPosY(gain(u), .Height))
            Next

            .Refresh()

        End With

    End Sub

    Public Property EQData() As ClassEqWorksData
        Get
            EQData = m_EqData
        End Get

        Set(ByVal value As ClassEqWorksData)
            m_EqData = value

        End Set
    End Property

End Class
