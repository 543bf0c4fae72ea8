''' <summary>
''' One paging zone: eight output flags, indices 0 to 7. A new instance is all False, the same as
''' after Clear.
''' </summary>
Public Class ClassPagingZoneData
    Private m_Item(7) As Boolean

    ''' <summary>
    ''' Default property, so zone(i) reads the flag of output i. An index outside 0 to 7 reads
    ''' False, and a write to it is dropped.
    ''' </summary>
    Default Property Item(ByVal idx As Integer) As Boolean
        Get
            If (idx >= LBound(m_Item) And idx <= UBound(m_Item)) Then
                Item = m_Item(idx)
            End If
        End Get
        Set(ByVal Value As Boolean)
            If (idx >= LBound(m_Item) And idx <= UBound(m_Item)) Then
                m_Item(idx) = Value
            End If
        End Set
    End Property

    Public Sub Clear()
        Dim i As Integer

        For i = LBound(m_Item) To UBound(m_Item)
            m_Item(i) = False
        Next
    End Sub
    Public Sub Copy(ByRef from As ClassPagingZoneData)
        Dim i As Integer
        With from
            For i = LBound(m_Item) To UBound(m_Item)
                m_Item(i) = .Item(i)
            Next
        End With
    End Sub
    ''' <summary>
    ''' Returns False at the first output flag that differs.
    ''' </summary>
    Public Function Equal(ByRef op As ClassPagingZoneData) As Boolean
        Dim i As Integer
        Equal = True

        With op
            For i = LBound(m_Item) To UBound(m_Item)
                If (m_Item(i) <> .Item(i)) Then
                    Equal = False
                    Exit Function
                End If
            Next
        End With
    End Function
End Class
''' <summary>
''' Paging settings. The four zone slots (the default property) and the eight outputs store a
''' contact input number plus 1, so 0 means none and 3 means C-IN3 (index 2). The constructor
''' creates the four paging zones because Clear, Copy and Equal call into them directly.
''' </summary>
Public Class ClassPagingData
    Private m_OnOff As Boolean
    Private m_Disable As Boolean
    Private m_Input As Integer
    Private m_Trigger As Integer
    Private m_SyncOut As Integer
    Private m_Item(3) As Integer
    Private m_Output(7) As Integer
    Private m_PagingZone(3) As ClassPagingZoneData

    Public Sub New()
        Dim i As Integer
        For i = LBound(m_PagingZone) To UBound(m_PagingZone)
            m_PagingZone(i) = New ClassPagingZoneData()
        Next
    End Sub

    Property OnOff() As Boolean
        Get
            OnOff = m_OnOff
        End Get
        Set(ByVal Value As Boolean)
            m_OnOff = Value
        End Set
    End Property
    Property Disable() As Boolean
        Get
            Disable = m_Disable
        End Get
        Set(ByVal Value As Boolean)
            m_Disable = Value
        End Set
    End Property
    ''' <summary>
    ''' Index of the paging input channel, 0 to 7.
    ''' </summary>
    Property Input() As Integer
        Get
            Input = m_Input
        End Get
        Set(ByVal Value As Integer)
            m_Input = Value
        End Set
    End Property
    ''' <summary>
    ''' 0 is VOX (zone 1 only), 1 is ZP (zone 1 only) and 2 is contact inputs (all four zones).
    ''' </summary>
    Property Trigger() As Integer
        Get
            Trigger = m_Trigger
        End Get
        Set(ByVal Value As Integer)
            m_Trigger = Value
        End Set
    End Property
    ''' <summary>
    ''' 0 to 11 select an output, 12 is none.
    ''' </summary>
    Property SyncOut() As Integer
        Get
            SyncOut = m_SyncOut
        End Get
        Set(ByVal Value As Integer)
            m_SyncOut = Value
        End Set
    End Property
    ''' <summary>
    ''' Default property, so paging(i) reads zone slot i, 0 to 3. Out-of-range reads give 0, and
    ''' writes are dropped.
    ''' </summary>
    Default Property Item(ByVal idx As Integer) As Integer
        Get
            If (idx >= LBound(m_Item) And idx <= UBound(m_Item)) Then
                Item = m_Item(idx)
            End If
        End Get
        Set(ByVal Value As Integer)
            If (idx >= LBound(m_Item) And idx <= UBound(m_Item)) Then
                m_Item(idx) = Value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Output 0 to 7. Out-of-range reads give 0, and writes are dropped.
    ''' </summary>
    Property Output(ByVal idx As Integer) As Integer
        Get
            If (idx >= LBound(m_Output) And idx <= UBound(m_Output)) Then
                Output = m_Output(idx)
            End If
        End Get
        Set(ByVal Value As Integer)
            If (idx >= LBound(m_Output) And idx <= UBound(m_Output)) Then
                m_Output(idx) = Value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Zone 0 to 3. An out-of-range read gives Nothing. The setter stores the reference, so the
    ''' zone then shares that object with the caller.
    ''' </summary>
    Property PagingZone(ByVal idx As Integer) As ClassPagingZoneData
        Get
            If (idx >= LBound(m_PagingZone) And idx <= UBound(m_PagingZone)) Then
                PagingZone = m_PagingZone(idx)
            End If
        End Get
        Set(ByVal Value As ClassPagingZoneData)
            If (idx >= LBound(m_PagingZone) And idx <= UBound(m_PagingZone)) Then
                m_PagingZone(idx) = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' SyncOut resets to 12 (none), not 0, so a cleared instance is not Equal to a freshly
    ''' constructed one.
    ''' </summary>
    Public Sub Clear()
        Dim i As Integer

        m_OnOff = False
        m_Disable = False
        m_Input = 0
        m_Trigger = 0
        m_SyncOut = GeneralConst.CinSyncOutNotUse
        For i = LBound(m_Item) To UBound(m_Item)
            m_Item(i) = 0
        Next
        For i = LBound(m_Output) To UBound(m_Output)
            m_Output(i) = 0
        Next
        For i = LBound(m_PagingZone) To UBound(m_PagingZone)
            m_PagingZone(i).Clear()
        Next
    End Sub
    Public Sub Copy(ByRef from As ClassPagingData)
        Dim i As Integer
        With from
            m_OnOff = .OnOff
            m_Disable = .Disable
            m_Input = .Input
            m_Trigger = .Trigger
            m_SyncOut = .SyncOut
            For i = LBound(m_Item) To UBound(m_Item)
                m_Item(i) = .Item(i)
            Next
            For i = LBound(m_Output) To UBound(m_Output)
                m_Output(i) = .Output(i)
            Next
            For i = LBound(m_PagingZone) To UBound(m_PagingZone)
                ' Copies into the existing zone rather than taking the source reference.
                m_PagingZone(i).Copy(.PagingZone(i))
            Next
        End With
    End Sub
    ''' <summary>
    ''' Returns False at the first differing field.
    ''' </summary>
    Public Function Equal(ByRef op As ClassPagingData) As Boolean
        Dim i As Integer
        Equal = True

        With op
            If (m_OnOff <> .OnOff) Or (m_Disable <> .Disable) Or (m_Input <> .Input) Or _
                (m_Trigger <> .Trigger) Or (m_SyncOut <> .SyncOut) Then
                Equal = False
                Exit Function
            End If
            For i = LBound(m_Item) To UBound(m_Item)
                If (m_Item(i) <> .Item(i)) Then
                    Equal = False
                    Exit Function
                End If
            Next
            For i = LBound(m_Output) To UBound(m_Output)
                If (m_Output(i) <> .Output(i)) Then
                    Equal = False
                    Exit Function
                End If
            Next
            For i = LBound(m_PagingZone) To UBound(m_PagingZone)
                If (m_PagingZone(i).Equal(.PagingZone(i)) = False) Then
                    Equal = False
                    Exit Function
                End If
            Next
        End With
    End Function
End Class
