' Wraps a single on/off flag: Clear resets it to False, Copy takes it from another instance, and
' Equal compares it.
Imports System.Math
Public Class ClassLoudnessData
    Private m_OnOff As Boolean 'Loudness.OnOff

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
    Public Sub Copy(ByRef from As ClassLoudnessData)
        With from
            m_OnOff = .OnOff
        End With
    End Sub
    ''' <summary>
    ''' Returns True exactly when both OnOff flags match.
    ''' </summary>
    Public Function Equal(ByRef op As ClassLoudnessData) As Boolean
        With op
            If (m_OnOff <> .OnOff) Then
                Equal = False
            Else
                Equal = True
            End If
        End With
    End Function
End Class
