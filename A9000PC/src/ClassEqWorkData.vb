''' <summary>
''' One row of the EQ editor (FormEqIn, FormEqOut). Gain, Q and Freq are indexes into the tables
''' of ClassEqWorksData; Index is the stored PEQ band number of a PEQ row.
''' </summary>
Public Class ClassEqWorkData
    ''' <summary> Row unused (Type combo item 0). </summary>
    Public Const TYPE_THROUGH As Integer = 0
    ''' <summary> Peaking EQ band (item 1). </summary>
    Public Const TYPE_PEQ As Integer = 1
    ''' <summary> 6 dB/oct high-pass (item 2); frequency indexes 0 to 13. </summary>
    Public Const TYPE_HIGHPASS As Integer = 2
    ''' <summary> 6 dB/oct low-pass (item 3); frequency indexes 23 to 30. </summary>
    Public Const TYPE_LOWPASS As Integer = 3

    ''' <summary> Default frequency index of a cleared row (1 kHz). </summary>
    Private Const FREQ_DEFAULT As Integer = 17

    Private m_Index As Integer
    Private m_Type As Integer
    Private m_Enable As Boolean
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

    Public Property Type() As Integer
        Get
            Type = m_Type
        End Get
        Set(ByVal Value As Integer)
            m_Type = Value
        End Set
    End Property

    Public Property Enable() As Boolean
        Get
            Enable = m_Enable
        End Get
        Set(ByVal Value As Boolean)
            m_Enable = Value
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
    ''' A through row, enabled, with a flat 1 kHz band (gain 0 dB, Q 1.4) ready for a change of
    ''' type to PEQ.
    ''' </summary>
    Public Sub Clear()
        m_Index = 0
        m_Type = TYPE_THROUGH
        m_Enable = True
        m_Gain = ClassEqParamData.GAIN_FLAT
        m_Q = ClassEqParamData.Q_DEFAULT
        m_Freq = FREQ_DEFAULT
    End Sub

    Public Sub Copy(ByRef from As ClassEqWorkData)
        With from
            m_Index = .Index
            m_Type = .Type
            m_Enable = .Enable
            m_Gain = .Gain
            m_Q = .Q
            m_Freq = .Freq
        End With
    End Sub

    Public Function Equal(ByRef op As ClassEqWorkData) As Boolean
        With op
            If m_Index = .Index And m_Type = .Type And m_Enable = .Enable And _
                m_Gain = .Gain And m_Q = .Q And m_Freq = .Freq Then
                Equal = True
            Else
                Equal = False
            End If
        End With
    End Function
End Class
