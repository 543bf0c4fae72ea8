''' <summary>
''' Ducker of one input (Inputs(i).Ducker). Depth is the index into the depth list of
''' FormFishBone (0 is Off), and Priority the index into its priority list (2 or 3).
''' </summary>
Public Class ClassDuckerData
    Private m_OnOff As Boolean 'Ducker.OnOff
    Private m_Depth As Integer 'Ducker.Depth
    Private m_Priority As Integer 'Ducker.Priority

    Property OnOff() As Boolean
        Get
            OnOff = m_OnOff
        End Get
        Set(ByVal Value As Boolean)
            m_OnOff = Value
        End Set
    End Property
    Property Depth() As Integer
        Get
            Depth = m_Depth
        End Get
        Set(ByVal Value As Integer)
            m_Depth = Value
        End Set
    End Property
    Property Priority() As Integer
        Get
            Priority = m_Priority
        End Get
        Set(ByVal Value As Integer)
            m_Priority = Value
        End Set
    End Property

    ''' <summary>
    ''' Takes the same mdl as ClassInputData.Clear. The priority resets to 3 for every module,
    ''' because 3 is the one entry the priority list offers for all of them.
    ''' </summary>
    Public Sub Clear(ByVal mdl As Integer)
        m_OnOff = False
        m_Depth = 0
        m_Priority = 3
    End Sub
    Public Sub Copy(ByRef from As ClassDuckerData)
        With from
            m_OnOff = .OnOff
            m_Depth = .Depth
            m_Priority = .Priority
        End With
    End Sub
    Public Function Equal(ByRef op As ClassDuckerData) As Boolean
        With op
            If (m_OnOff = .OnOff) And (m_Depth = .Depth) And (m_Priority = .Priority) Then
                Equal = True
            Else
                Equal = False
            End If
        End With
    End Function
End Class
