''' <summary>
''' Holds one integer level whose reset value depends on the type passed to Clear, with Copy and
''' Equal to transfer and compare that single level.
''' </summary>
Public Class ClassVolumeData
    Private m_Level As Integer
    Public Property Level() As Integer
        Get
            Return m_Level
        End Get
        Set(ByVal Value As Integer)
            m_Level = Value
        End Set
    End Property

    Public Sub Clear(ByVal type As Integer)
        ' INPUT and any unrecognised type reset to 141, while OUTPUT resets to 101.
        Select Case type
            Case ModuleCommon.INPUT
                m_Level = 141
            Case ModuleCommon.OUTPUT
                m_Level = 101
            Case Else
                m_Level = 141
        End Select
    End Sub

    Public Sub Copy(ByRef from As ClassVolumeData)
        With from
            Me.m_Level = .Level
        End With
    End Sub
    Public Function Equal(ByRef op As ClassVolumeData) As Boolean
        If Me.Level <> op.Level Then
            Return False
        Else
            Return True
        End If
    End Function
End Class
