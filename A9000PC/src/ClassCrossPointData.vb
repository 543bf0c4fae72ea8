''' <summary>
''' Cross points of one input to the eight outputs, indices 0 to 7: a routing flag and a level
''' per output. Levels use the 0 to 161 fader scale of FormCrosspoint (0 is minus infinity, 141
''' is 0 dB).
''' </summary>
Public Class ClassCrossPointData
    Private m_OnOff(7) As Boolean 'CrossPoint.XPoint
    Private m_Level(7) As Integer 'CrossPoint.MaxLv

    ''' <summary>
    ''' Default property, so data(i) reads OnOff(i). Out-of-range reads give False, and writes
    ''' are dropped.
    ''' </summary>
    Default Property OnOff(ByVal outidx As Integer) As Boolean
        Get
            If (outidx >= LBound(m_OnOff) And outidx <= UBound(m_OnOff)) Then
                OnOff = m_OnOff(outidx)
            End If
        End Get
        Set(ByVal Value As Boolean)
            If (outidx >= LBound(m_OnOff) And outidx <= UBound(m_OnOff)) Then
                m_OnOff(outidx) = Value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Out-of-range reads give 0, and writes are dropped.
    ''' </summary>
    Property Level(ByVal outidx As Integer) As Integer
        Get
            If (outidx >= LBound(m_Level) And outidx <= UBound(m_Level)) Then
                Level = m_Level(outidx)
            End If
        End Get
        Set(ByVal Value As Integer)
            If (outidx >= LBound(m_Level) And outidx <= UBound(m_Level)) Then
                m_Level(outidx) = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Every point resets to off at 141 (0 dB), the same level ClassVolumeData gives an input.
    ''' </summary>
    Public Sub Clear()
        Dim i As Integer

        For i = LBound(m_OnOff) To UBound(m_OnOff)
            m_OnOff(i) = False
            m_Level(i) = 141
        Next
    End Sub
    Public Sub Copy(ByRef from As ClassCrossPointData)
        Dim i As Integer
        With from
            For i = LBound(m_OnOff) To UBound(m_OnOff)
                m_OnOff(i) = .OnOff(i)
                m_Level(i) = .Level(i)
            Next
        End With
    End Sub
    ''' <summary>
    ''' Returns False at the first output whose flag or level differs.
    ''' </summary>
    Public Function Equal(ByRef op As ClassCrossPointData) As Boolean
        Dim i As Integer
        Equal = True

        With op
            For i = LBound(m_OnOff) To UBound(m_OnOff)
                If (m_OnOff(i) <> .OnOff(i)) Or (m_Level(i) <> .Level(i)) Then
                    Equal = False
                    Exit Function
                End If
            Next
        End With
    End Function
End Class
