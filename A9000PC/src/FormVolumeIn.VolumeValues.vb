' Converts mouse input on the eight MIC fader tick images into fader values from 0 to 161, and
' exposes the form's settings object. A drag maps the tick's vertical offset from VOL_Y_MAX to a
' value at 1.5 pixels per step. A click nudges the current value up or down by a step that depends
' on its range. Both functions read the form-level point m_MousePoint and pick the tick image by
' index 0 to 7.
Option Strict On
Option Explicit On

Imports System.Windows.Forms.ToolStripMenuItem
Imports System.Windows.Forms.MenuStrip
Imports System.Windows.Forms.Keys
Imports System.Windows.Forms
Imports Microsoft.Office.Interop

Imports EnumData
Imports EnumLanguage

Partial Public Class FormVolumeIn
    Inherits System.Windows.Forms.Form


    'ドラッグによって取得した座標

    ''' <summary>
    ''' ドラッグ時のバー長さを返す
    ''' </summary>
    ''' <param name="idx">0：MIC1, ... , 7：MIC8 </param>
    Private Function GetDragVolumeValue(ByVal idx As Integer, ByVal pt As Point) As Integer 'ドラッグによって取得したボリュームの値を返す
        Dim iVol_Length As Integer
        Dim iDtick As Integer
        Dim dY_k As Double
        Dim pTick() As PictureBox

        ' An index outside 0 to 7 exits before the result is set, so the caller gets 0.
        If idx < 0 Or idx > 7 Then
            Exit Function
        End If

        ReDim pTick(7)
        pTick(0) = PictureBoxTick1
        pTick(1) = PictureBoxTick2
        pTick(2) = PictureBoxTick3
        pTick(3) = PictureBoxTick4
        pTick(4) = PictureBoxTick5
        pTick(5) = PictureBoxTick6
        pTick(6) = PictureBoxTick7
        pTick(7) = PictureBoxTick8

        dY_k = 1.5

        ' The tick's new top is its current top plus the mouse movement since m_MousePoint, and
        ' subtracting VOL_Y_MAX gives pixels below the highest position.
        iDtick = (pTick(idx).Location.Y + pt.Y - m_MousePoint.Y) - VOL_Y_MAX

        ' Each step is 1.5 pixels, counted down from 161, so a tick 30 pixels below VOL_Y_MAX
        ' gives 161 - 20 = 141.
        iVol_Length = 161 - CInt(iDtick / dY_k)
        If iVol_Length < 0 Then
            iVol_Length = 0
        ElseIf iVol_Length > 161 Then
            iVol_Length = 161
        End If

        GetDragVolumeValue = iVol_Length
    End Function

    Private Function GetClickVolumeValue(ByVal idx As Integer, ByVal fader As Integer) As Integer
        Dim VolH As Integer
        Dim iLeft As Integer
        Dim iRight As Integer
        Dim iTop As Integer
        Dim pTick() As PictureBox

        If idx < 0 Or idx > 7 Then
            Exit Function
        End If

        ReDim pTick(7)
        pTick(0) = PictureBoxTick1
        pTick(1) = PictureBoxTick2
        pTick(2) = PictureBoxTick3
        pTick(3) = PictureBoxTick4
        pTick(4) = PictureBoxTick5
        pTick(5) = PictureBoxTick6
        pTick(6) = PictureBoxTick7
        pTick(7) = PictureBoxTick8

        iLeft = pTick(idx).Left
        iRight = pTick(idx).Left + pTick(idx).Width
        iTop = pTick(idx).Top
        VolH = pTick(idx).Height

        ' A click outside the tick's column, or outside the band from VOL_Y_MAX to VOL_Y_MIN plus
        ' the tick height, returns fader unchanged.
        GetClickVolumeValue = fader

        If m_MousePoint.X < iLeft Or m_MousePoint.X > iRight Then Exit Function
        If m_MousePoint.Y < VOL_Y_MAX Or m_MousePoint.Y > (VOL_Y_MIN + VolH) Then Exit Function

        ' A click below the tick's top lowers the value and one above raises it, so fader 10
        ' clicked below becomes 6 and fader 40 clicked above becomes 42.
        If m_MousePoint.Y > iTop Then
            If (fader >= 5) And (fader <= 21) Then
                fader -= 4
            ElseIf (fader > 21) And (fader <= 61) Then
                fader -= 2
            Else
                fader -= 1
            End If
        Else
            If (fader > 1) And (fader <= 21) Then
                fader += 4
            ElseIf (fader > 21) And (fader < 61) Then
                fader += 2
            Else
                fader += 1
            End If
        End If

        ' The clamp keeps the stepped value within 0 to 161.
        If fader < 0 Then
            fader = 0
        ElseIf fader > 161 Then
            fader = 161
        End If

        GetClickVolumeValue = fader
    End Function


    Public Property SetData() As ClassSetData
        Get
            SetData = m_SetData
        End Get
        Set(ByVal cSetData As ClassSetData)
            m_SetData = cSetData
        End Set
    End Property

End Class
