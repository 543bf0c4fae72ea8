''' <summary>
''' Delay of one output (Outputs(i).Delay). Time is the index into FormDelay's list: 0 to 40 are
''' the millisecond steps and 41 is Off.
''' </summary>
Public Class ClassDelayData
    Private m_Time As Integer 'Delay.Time

    Property Time() As Integer
        Get
            Time = m_Time
        End Get
        Set(ByVal Value As Integer)
            m_Time = Value
        End Set
    End Property

    ''' <summary>
    ''' The default is 41, Off, so a new instance, which holds 0, is not Equal to a cleared one.
    ''' </summary>
    Public Sub Clear()
        m_Time = 41
    End Sub
    Public Sub Copy(ByRef from As ClassDelayData)
        With from
            m_Time = .Time
        End With
    End Sub
    Public Function Equal(ByRef op As ClassDelayData) As Boolean
        With op
            If (m_Time <> .Time) Then
                Equal = False
            Else
                Equal = True
            End If
        End With
    End Function
End Class
