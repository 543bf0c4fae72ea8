''' <summary>
''' Holds an on/off flag and an integer sensitivity. Clear resets them to off and 5, Copy takes both
''' from another instance, and Equal compares them.
''' </summary>
Public Class ClassVoxData
    Private m_OnOff As Boolean
    Private m_Sensitivity As Integer

    Public Property OnOff() As Boolean
        Get
            Return m_OnOff
        End Get
        Set(ByVal Value As Boolean)
            m_OnOff = Value
        End Set
    End Property
    Public Property Sensitivity() As Integer
        Get
            Return m_Sensitivity
        End Get
        Set(ByVal Value As Integer)
            m_Sensitivity = Value
        End Set
    End Property

    Public Sub Clear()
        m_OnOff = False
        m_Sensitivity = 5
    End Sub
    Public Sub Copy(ByRef from As ClassVoxData)
        Me.m_OnOff = from.OnOff
        Me.m_Sensitivity = from.Sensitivity
    End Sub
    Public Function Equal(ByRef op As ClassVoxData) As Boolean
        ' And does not short-circuit, so both comparisons are evaluated, and the result is True
        ' only when the flag and the sensitivity both match.
        If Me.m_OnOff = op.OnOff And Me.m_Sensitivity = op.Sensitivity Then
            Return True
        End If

        Return False
    End Function
End Class
