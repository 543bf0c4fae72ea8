''' <summary>
''' The stored PEQ of one input (D001.Eq) or output: an on/off flag and ten bands, 0 to 9
''' (EQ_MAX). Files hold it as the flag byte followed by Gain, Q and Freq of each band.
''' </summary>
Public Class ClassEqData
    Private m_OnOff As Boolean
    Private m_Item(9) As ClassEqParamData

    ''' <summary>
    ''' Every band is created with its band number and cleared, so a new instance already holds
    ''' ten flat bands.
    ''' </summary>
    Public Sub New()
        Dim i As Integer

        For i = LBound(m_Item) To UBound(m_Item)
            m_Item(i) = New ClassEqParamData
            m_Item(i).Index = i
        Next i

        Me.Clear()
    End Sub

    Public Property OnOff() As Boolean
        Get
            OnOff = m_OnOff
        End Get
        Set(ByVal Value As Boolean)
            m_OnOff = Value
        End Set
    End Property

    ''' <summary>
    ''' An out-of-range index reads as Nothing, and a write to it is ignored.
    ''' </summary>
    Public Property Item(ByVal idx As Integer) As ClassEqParamData
        Get
            If idx >= LBound(m_Item) And idx <= UBound(m_Item) Then
                Return m_Item(idx)
            End If
            Return Nothing
        End Get
        Set(ByVal Value As ClassEqParamData)
            If idx >= LBound(m_Item) And idx <= UBound(m_Item) Then
                m_Item(idx) = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Off, with every band flat (see ClassEqParamData.Clear).
    ''' </summary>
    Public Sub Clear()
        Dim i As Integer

        m_OnOff = False
        For i = LBound(m_Item) To UBound(m_Item)
            m_Item(i).Clear()
        Next i
    End Sub

    Public Sub Copy(ByRef from As ClassEqData)
        Dim i As Integer

        With from
            m_OnOff = .OnOff
            For i = LBound(m_Item) To UBound(m_Item)
                m_Item(i).Copy(.Item(i))
            Next i
        End With
    End Sub

    ''' <summary>
    ''' Stops at the first difference.
    ''' </summary>
    Public Function Equal(ByRef op As ClassEqData) As Boolean
        Dim i As Integer

        With op
            If m_OnOff <> .OnOff Then Return False
            For i = LBound(m_Item) To UBound(m_Item)
                If m_Item(i).Equal(.Item(i)) = False Then Return False
            Next i
        End With

        Return True
    End Function
End Class
