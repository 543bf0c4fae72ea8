''' <summary>
''' Holds one on/off flag: Clear sets it to False, Copy takes the value from another instance, and
''' Equal returns True when both flags are the same.
''' </summary>
Public Class ClassNomData
    Private m_OnOff As Boolean 'Nom.OnOff
    Property OnOff() As Boolean
        Get
            OnOff = m_OnOff
        End Get
        Set(ByVal Value As Boolean)
            m_OnOff = Value
        End Set
    End Property
    Public Sub Clear()
        m_OnOff = False
    End Sub
    Public Sub Copy(ByRef from As ClassNomData)
        m_OnOff = from.OnOff
    End Sub
    Public Function Equal(ByRef from As ClassNomData) As Boolean
        If (m_OnOff = from.OnOff) Then
            Equal = True
        Else
            Equal = False
        End If
    End Function
End Class
