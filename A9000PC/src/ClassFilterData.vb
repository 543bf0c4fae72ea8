' Holds a filter setting as two integers, Hpf and Lpf. Clear sets the defaults, Copy takes both
' values from another instance, and Equal compares the two fields.
Option Strict On
Public Class ClassFilterData
    Private m_Hpf As Integer 'Module.Low.Hpf
    Private m_Lpf As Integer 'Module.Low.Lpf
    Property Hpf() As Integer
        Get
            Hpf = m_Hpf
        End Get
        Set(ByVal Value As Integer)
            m_Hpf = Value
        End Set
    End Property
    Property Lpf() As Integer
        Get
            Lpf = Me.m_Lpf
        End Get
        Set(ByVal Value As Integer)
            m_Lpf = Value
        End Set
    End Property
    ''' <summary>
    ''' The defaults are Hpf 0 and Lpf 8, not 0 for both.
    ''' </summary>
    Public Sub Clear()
        m_Hpf = 0
        m_Lpf = 8
    End Sub
    Public Sub Copy(ByRef from As ClassFilterData)
        With from
            m_Hpf = .Hpf
            m_Lpf = .Lpf
        End With
    End Sub
    Public Function Equal(ByRef op As ClassFilterData) As Boolean
        With op
            ' And evaluates both comparisons, and the result is True only when Hpf and Lpf both
            ' match.
            If ((m_Hpf = .Hpf) And (m_Lpf = .Lpf)) Then
                Equal = True
            Else
                Equal = False
            End If
        End With
    End Function
End Class
