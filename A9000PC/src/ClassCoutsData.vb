''' <summary>
''' Contact output settings. A new instance holds 0 in both fields, the same as after Clear.
''' </summary>
Public Class ClassCoutData

    Private m_Use As Integer
    Private m_Selection As Integer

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
    Public Sub Clear()
        m_Use = 0
        m_Selection = 0
    End Sub
    Public Sub Copy(ByRef from As ClassCoutData)

        With from
            m_Use = .Use
            m_Selection = .Selection
        End With
    End Sub
    Public Function Equal(ByRef op As ClassCoutData) As Boolean
        With op
            If m_Use = .Use And m_Selection = .Selection Then
                Equal = True
            Else
                Equal = False
            End If
        End With
    End Function
End Class
''' <summary>
''' The twelve contact outputs, indices 0 to 11, each with a slot number and a ClassCoutData item.
''' </summary>
Public Class ClassCoutsData
    Private m_SlotNo(11) As Integer
    Private m_Item(11) As ClassCoutData

    ''' <summary>
    ''' Every item is created here, so Clear, Copy and Equal can call into each index directly.
    ''' </summary>
    Public Sub New()
        Dim i As Integer

        For i = LBound(m_Item) To UBound(m_Item)
            m_Item(i) = New ClassCoutData
        Next i
    End Sub

    ''' <summary>
    ''' An index outside 0 to 11 reads as 0, and a write to it is ignored.
    ''' </summary>
    Public Property SlotNo(ByVal idx As Integer) As Integer
        Get
            If idx >= LBound(m_SlotNo) And idx <= UBound(m_SlotNo) Then
                Return m_SlotNo(idx)
            End If
        End Get
        Set(ByVal Value As Integer)
            If idx >= LBound(m_SlotNo) And idx <= UBound(m_SlotNo) Then
                m_SlotNo(idx) = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Default property, so couts(i) is the ClassCoutData of contact output i. An out-of-range
    ''' index reads as Nothing, and a write to it is ignored.
    ''' </summary>
    Default Public Property Item(ByVal idx As Integer) As ClassCoutData
        Get
            If idx >= LBound(m_Item) And idx <= UBound(m_Item) Then
                Return m_Item(idx)
            End If
        End Get
        Set(ByVal Value As ClassCoutData)
            If idx >= LBound(m_Item) And idx <= UBound(m_Item) Then
                m_Item(idx) = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Clear acts on the items only; slot numbers keep their values, since
    ''' ClassSetData.DevelopSlotSetModule sets them. Copy and Equal also cover the slot numbers, so
    ''' a copied list reports the same modules.
    ''' </summary>
    Public Sub Clear()
        Dim i As Integer

        For i = LBound(m_Item) To UBound(m_Item)
            m_Item(i).Clear()
        Next i
    End Sub

    Public Sub Copy(ByRef from As ClassCoutsData)
        Dim i As Integer

        With from
            For i = LBound(m_Item) To UBound(m_Item)
                m_SlotNo(i) = .SlotNo(i)
                m_Item(i).Copy(.Item(i))
            Next i
        End With
    End Sub

    ''' <summary>
    ''' Stops at the first slot number or item that differs.
    ''' </summary>
    Public Function Equal(ByRef op As ClassCoutsData) As Boolean
        Dim i As Integer

        With op
            For i = LBound(m_Item) To UBound(m_Item)
                If m_SlotNo(i) <> .SlotNo(i) Then Return False
                If m_Item(i).Equal(.Item(i)) = False Then Return False
            Next i
        End With

        Return True
    End Function
End Class
