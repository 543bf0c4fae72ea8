''' <summary>
''' Holds four integer settings. Clear resets them, and Copy and Equal transfer or compare all four.
''' Clear sets SyncOut to GeneralConst.CinSyncOutNotUse rather than zero.
''' </summary>
Public Class ClassCinData

    Private m_Use As Integer
    Private m_Selection As Integer
    Private m_Step As Integer
    Private m_SyncOut As Integer

    ''' <summary>
    ''' New leaves SyncOut at 0; call Clear to get the CinSyncOutNotUse value.
    ''' </summary>
    Public Sub New()
    End Sub

    Public Property Use() As Integer
        Set(ByVal Value As Integer)
            m_Use = Value
        End Set
        Get
            Use = m_Use
        End Get
    End Property
    Public Property Selection() As Integer
        Set(ByVal Value As Integer)
            m_Selection = Value
        End Set
        Get
            Selection = m_Selection
        End Get
    End Property
    ''' <summary>
    ''' Backed by m_Step; Copy and Equal read the other instance through this name.
    ''' </summary>
    Public Property VolStep() As Integer
        Set(ByVal Value As Integer)
            m_Step = Value
        End Set
        Get
            VolStep = m_Step
        End Get
    End Property
    Public Property SyncOut() As Integer
        Set(ByVal Value As Integer)
            m_SyncOut = Value
        End Set
        Get
            SyncOut = m_SyncOut
        End Get
    End Property
    Public Sub Clear()
        m_Use = 0
        m_Selection = 0
        m_Step = 0
        m_SyncOut = GeneralConst.CinSyncOutNotUse
    End Sub
    Public Sub Copy(ByRef from As ClassCinData)

        With from
            m_Use = .Use
            m_Selection = .Selection
            m_Step = .VolStep
            m_SyncOut = .SyncOut
        End With
    End Sub
    ''' <summary>
    ''' And, not AndAlso: all four comparisons run, and the result is True only when every one
    ''' matches.
    ''' </summary>
    Public Function Equal(ByRef op As ClassCinData) As Boolean
        With op
            If m_Use = .Use And _
                m_Selection = .Selection And m_Step = .VolStep And m_SyncOut = .SyncOut Then
                Equal = True
            Else
                Equal = False
            End If
        End With
    End Function
End Class
