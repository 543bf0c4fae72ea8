''' <summary>
''' The twelve rows, 0 to 11, of the EQ editor, plus the tables that turn the stored combo indexes
''' into physical values for the lists and the response graph.
''' </summary>
Public Class ClassEqWorksData
    ''' <summary>
    ''' The 31 nominal one-third-octave frequencies in Hz, 20 Hz to 20 kHz, for Freq indexes 0 to
    ''' 30. The high-pass uses indexes 0 to 13 (20 to 400 Hz), the low-pass 23 to 30 (4 to
    ''' 20 kHz).
    ''' </summary>
    Private Shared ReadOnly FREQ_TABLE() As Double = New Double() { _
        20, 25, 31.5, 40, 50, 63, 80, _
        100, 125, 160, 200, 250, 315, 400, 500, 630, 800, _
        1000, 1250, 1600, 2000, 2500, 3150, 4000, 5000, 6300, 8000, _
        10000, 12500, 16000, 20000}

    ''' <summary>
    ''' The 8 Q values for Q indexes 0 to 7, in steps of about the square root of 2.
    ''' </summary>
    Private Shared ReadOnly Q_TABLE() As Double = New Double() { _
        0.5, 0.7, 1.0, 1.4, 2.0, 2.8, 4.0, 5.6}

    ''' <summary> Gain indexes 0 to 24 run from -12 dB to +12 dB in 1 dB steps. </summary>
    Private Const GAIN_MAX_INDEX As Integer = 24
    Private Const GAIN_STEP As Double = 1.0

    Private m_Item(11) As ClassEqWorkData

    ''' <summary>
    ''' Every row is created and cleared here, so Clear, Copy and Equal can call into each index
    ''' directly.
    ''' </summary>
    Public Sub New()
        Dim i As Integer

        For i = LBound(m_Item) To UBound(m_Item)
            m_Item(i) = New ClassEqWorkData
        Next i

        Me.Clear()
    End Sub

    ''' <summary>
    ''' An out-of-range index reads as Nothing, and a write to it is ignored.
    ''' </summary>
    Default Public Property Item(ByVal idx As Integer) As ClassEqWorkData
        Get
            If idx >= LBound(m_Item) And idx <= UBound(m_Item) Then
                Return m_Item(idx)
            End If
            Return Nothing
        End Get
        Set(ByVal Value As ClassEqWorkData)
            If idx >= LBound(m_Item) And idx <= UBound(m_Item) Then
                m_Item(idx) = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Frequency in Hz of a Freq index; an index outside 0 to 30 reads as 0.
    ''' </summary>
    Public ReadOnly Property FreqValue(ByVal idx As Integer) As Double
        Get
            If idx >= LBound(FREQ_TABLE) And idx <= UBound(FREQ_TABLE) Then
                Return FREQ_TABLE(idx)
            End If
            Return 0
        End Get
    End Property

    ''' <summary>
    ''' Gain in dB of a Gain index: index 12 is 0 dB. An index outside 0 to 24 reads as 0.
    ''' </summary>
    Public ReadOnly Property GainValue(ByVal idx As Integer) As Double
        Get
            If idx >= 0 And idx <= GAIN_MAX_INDEX Then
                Return (idx - ClassEqParamData.GAIN_FLAT) * GAIN_STEP
            End If
            Return 0
        End Get
    End Property

    ''' <summary>
    ''' Q of a Q index; an index outside 0 to 7 reads as 0.
    ''' </summary>
    Public ReadOnly Property QValue(ByVal idx As Integer) As Double
        Get
            If idx >= LBound(Q_TABLE) And idx <= UBound(Q_TABLE) Then
                Return Q_TABLE(idx)
            End If
            Return 0
        End Get
    End Property

    ''' <summary>
    ''' Sets the enable flag of every row; types and values stay.
    ''' </summary>
    Public Sub SetAllEnable(ByVal value As Boolean)
        Dim i As Integer

        For i = LBound(m_Item) To UBound(m_Item)
            m_Item(i).Enable = value
        Next i
    End Sub

    Public Sub Clear()
        Dim i As Integer

        For i = LBound(m_Item) To UBound(m_Item)
            m_Item(i).Clear()
        Next i
    End Sub

    Public Sub Copy(ByRef from As ClassEqWorksData)
        Dim i As Integer

        With from
            For i = LBound(m_Item) To UBound(m_Item)
                m_Item(i).Copy(.Item(i))
            Next i
        End With
    End Sub

    ''' <summary>
    ''' Stops at the first row that differs.
    ''' </summary>
    Public Function Equal(ByRef op As ClassEqWorksData) As Boolean
        Dim i As Integer

        With op
            For i = LBound(m_Item) To UBound(m_Item)
                If m_Item(i).Equal(.Item(i)) = False Then Return False
            Next i
        End With

        Return True
    End Function
End Class
