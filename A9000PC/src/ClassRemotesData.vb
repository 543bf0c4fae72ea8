''' <summary>
''' One remote. Volume codes are 0 to 7 for In1 to In8 and 8 to 15 for Out1 to Out8; ValidFor is 0
''' for All and 1 for Bgm. A new instance holds 0 in every field, the same as after Clear.
''' </summary>
Public Class ClassRemoteData

    Private m_Use As Integer
    Private m_Volume As Integer
    Private m_ValidFor As Integer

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
    Public Property Volume() As Integer
        Set(ByVal Value As Integer)
            m_Volume = Value
        End Set
        Get
            Volume = m_Volume
        End Get
    End Property
    Public Property ValidFor() As Integer
        Set(ByVal Value As Integer)
            m_ValidFor = Value
        End Set
        Get
            ValidFor = m_ValidFor
        End Get
    End Property
    Public Sub Clear()
        m_Use = 0
        m_Volume = 0
        m_ValidFor = 0
    End Sub
    Public Sub Copy(ByRef from As ClassRemoteData)

        With from
            m_Use = .Use
            m_Volume = .Volume
            m_ValidFor = .ValidFor
        End With
    End Sub
    Public Function Equal(ByRef op As ClassRemoteData) As Boolean
        With op
            If m_Use = .Use And m_Volume = .Volume And m_ValidFor = .ValidFor Then
                Equal = True
            Else
                Equal = False
            End If
        End With
    End Function
End Class
''' <summary>
''' The two remotes, indices 0 and 1, and the zone contact inputs they share.
''' </summary>
Public Class ClassRemotesData
    Private m_Item(1) As ClassRemoteData
    Private m_ZmCins As ClassZmCinsData

    ''' <summary>
    ''' Every item and the zone inputs are created here, so Clear, Copy and Equal can call into
    ''' them directly.
    ''' </summary>
    Public Sub New()
        Dim i As Integer

        For i = LBound(m_Item) To UBound(m_Item)
            m_Item(i) = New ClassRemoteData
        Next i
        m_ZmCins = New ClassZmCinsData
    End Sub

    ''' <summary>
    ''' Default property, so remotes(i) is the ClassRemoteData of remote i. An out-of-range index
    ''' reads as Nothing, and a write to it is ignored.
    ''' </summary>
    Default Public Property Item(ByVal idx As Integer) As ClassRemoteData
        Get
            If idx >= LBound(m_Item) And idx <= UBound(m_Item) Then
                Return m_Item(idx)
            End If
        End Get
        Set(ByVal Value As ClassRemoteData)
            If idx >= LBound(m_Item) And idx <= UBound(m_Item) Then
                m_Item(idx) = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The setter stores the given reference, so the object is then shared with the caller.
    ''' </summary>
    Public Property ZmCins() As ClassZmCinsData
        Get
            Return m_ZmCins
        End Get
        Set(ByVal Value As ClassZmCinsData)
            m_ZmCins = Value
        End Set
    End Property

    Public Sub Clear()
        Dim i As Integer

        For i = LBound(m_Item) To UBound(m_Item)
            m_Item(i).Clear()
        Next i
        m_ZmCins.Clear()
    End Sub

    Public Sub Copy(ByRef from As ClassRemotesData)
        Dim i As Integer

        With from
            For i = LBound(m_Item) To UBound(m_Item)
                m_Item(i).Copy(.Item(i))
            Next i
            m_ZmCins.Copy(.ZmCins)
        End With
    End Sub

    ''' <summary>
    ''' Stops at the first remote that differs, then compares the zone inputs.
    ''' </summary>
    Public Function Equal(ByRef op As ClassRemotesData) As Boolean
        Dim i As Integer

        With op
            For i = LBound(m_Item) To UBound(m_Item)
                If m_Item(i).Equal(.Item(i)) = False Then Return False
            Next i
            If m_ZmCins.Equal(.ZmCins) = False Then Return False
        End With

        Return True
    End Function
End Class
