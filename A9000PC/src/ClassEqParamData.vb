''' <summary>
''' One stored PEQ band: combo indexes into the gain, Q and frequency tables of
''' ClassEqWorksData. Index is the band number 0 to 9 and picks the default frequency in Clear,
''' so set it before calling Clear.
''' </summary>
Public Class ClassEqParamData
    ''' <summary> Gain index of a flat band (0 dB in the 25-entry gain table). </summary>
    Public Const GAIN_FLAT As Integer = 12
    ''' <summary> Default Q index (1.4 in the 8-entry Q table, about one octave). </summary>
    Public Const Q_DEFAULT As Integer = 3

    Private m_Index As Integer
    Private m_Gain As Integer
    Private m_Q As Integer
    Private m_Freq As Integer

    Public Property Index() As Integer
        Get
            Index = m_Index
        End Get
        Set(ByVal Value As Integer)
            m_Index = Value
        End Set
    End Property

    Public Property Gain() As Integer
        Get
            Gain = m_Gain
        End Get
        Set(ByVal Value As Integer)
            m_Gain = Value
        End Set
    End Property

    Public Property Q() As Integer
        Get
            Q = m_Q
        End Get
        Set(ByVal Value As Integer)
            m_Q = Value
        End Set
    End Property

    Public Property Freq() As Integer
        Get
            Freq = m_Freq
        End Get
        Set(ByVal Value As Integer)
            m_Freq = Value
        End Set
    End Property

    ''' <summary>
    ''' Gives the flat default band: 0 dB, Q 1.4, and an octave-spaced frequency by band number,
    ''' 31.5 Hz for band 0 up to 16 kHz for band 9 (frequency index 2 + 3 × Index). Index keeps
    ''' its value.
    ''' </summary>
    Public Sub Clear()
        m_Gain = GAIN_FLAT
        m_Q = Q_DEFAULT
        m_Freq = 2 + (3 * m_Index)
    End Sub

    Public Sub Copy(ByRef from As ClassEqParamData)
        With from
            m_Index = .Index
            m_Gain = .Gain
            m_Q = .Q
            m_Freq = .Freq
        End With
    End Sub

    Public Function Equal(ByRef op As ClassEqParamData) As Boolean
        With op
            If m_Index = .Index And m_Gain = .Gain And m_Q = .Q And m_Freq = .Freq Then
                Equal = True
            Else
                Equal = False
            End If
        End With
    End Function
End Class
