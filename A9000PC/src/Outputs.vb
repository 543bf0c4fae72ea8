Option Strict On
''' <summary>
''' Settings of one output channel. The constructor creates every sub-object because Clear, Copy
''' and Equal call into them without checking for Nothing.
''' </summary>
Public Class ClassOutputData
    Private m_Volume As ClassVolumeData
    Private m_Tone As ClassToneData
    Private m_Loudness As ClassLoudnessData
    Private m_SpeakerEq As Integer
    Private m_Eq As ClassEqData
    Private m_Filter As ClassFilterData
    Private m_Compressor As ClassCompressorData
    Private m_Delay As ClassDelayData

    Public Sub New()
        m_Volume = New ClassVolumeData()
        m_Tone = New ClassToneData()
        m_Loudness = New ClassLoudnessData()
        m_Eq = New ClassEqData()
        m_Filter = New ClassFilterData()
        m_Compressor = New ClassCompressorData()
        m_Delay = New ClassDelayData()
    End Sub

    ''' <summary>
    ''' The sub-object setters store the given reference, so the object is then shared with the
    ''' caller. Copy instead copies into the existing sub-objects.
    ''' </summary>
    Property Volume() As ClassVolumeData
        Get
            Volume = m_Volume
        End Get
        Set(ByVal Value As ClassVolumeData)
            m_Volume = Value
        End Set
    End Property
    Property Tone() As ClassToneData
        Get
            Tone = m_Tone
        End Get
        Set(ByVal Value As ClassToneData)
            m_Tone = Value
        End Set
    End Property
    Property Loudness() As ClassLoudnessData
        Get
            Loudness = m_Loudness
        End Get
        Set(ByVal Value As ClassLoudnessData)
            m_Loudness = Value
        End Set
    End Property
    ''' <summary>
    ''' Index into the speaker EQ list of FormEqOut, 0 to 15.
    ''' </summary>
    Property SpeakerEq() As Integer
        Get
            SpeakerEq = m_SpeakerEq
        End Get
        Set(ByVal Value As Integer)
            m_SpeakerEq = Value
        End Set
    End Property
    Property Eq() As ClassEqData
        Get
            Eq = m_Eq
        End Get
        Set(ByVal Value As ClassEqData)
            m_Eq = Value
        End Set
    End Property
    Property Filter() As ClassFilterData
        Get
            Filter = m_Filter
        End Get
        Set(ByVal Value As ClassFilterData)
            m_Filter = Value
        End Set
    End Property
    Property Compressor() As ClassCompressorData
        Get
            Compressor = m_Compressor
        End Get
        Set(ByVal Value As ClassCompressorData)
            m_Compressor = Value
        End Set
    End Property
    Property Delay() As ClassDelayData
        Get
            Delay = m_Delay
        End Get
        Set(ByVal Value As ClassDelayData)
            m_Delay = Value
        End Set
    End Property

    Public Sub Clear()
        m_Volume.Clear(ModuleCommon.OUTPUT)
        m_Tone.Clear()
        m_Loudness.Clear()
        m_SpeakerEq = 0
        m_Eq.Clear()
        m_Filter.Clear()
        m_Compressor.Clear()
        m_Delay.Clear()
    End Sub

    Public Sub Copy(ByRef from As ClassOutputData)
        With from
            m_Volume.Copy(.Volume)
            m_Tone.Copy(.Tone)
            m_Loudness.Copy(.Loudness)
            m_SpeakerEq = .SpeakerEq
            m_Eq.Copy(.Eq)
            m_Filter.Copy(.Filter)
            m_Compressor.Copy(.Compressor)
            m_Delay.Copy(.Delay)
        End With
    End Sub
    Public Function Equal(ByRef op As ClassOutputData) As Boolean
        Equal = True

        With op
            If (m_SpeakerEq <> .SpeakerEq) Then
                Equal = False
                Exit Function
            End If

            ' Or evaluates every sub-object Equal call, even after one returns False. The result
            ' is False if any of them differs.
            If (m_Volume.Equal(.Volume) = False) Or _
                (m_Tone.Equal(.Tone) = False) Or _
                (m_Loudness.Equal(.Loudness) = False) Or _
                (m_Eq.Equal(.Eq) = False) Or _
                (m_Filter.Equal(.Filter) = False) Or _
                (m_Compressor.Equal(.Compressor) = False) Or _
                (m_Delay.Equal(.Delay) = False) Then
                Equal = False
                Exit Function
            End If
        End With
    End Function
End Class
''' <summary>
''' The eight outputs. Names are Nothing until Clear fills them.
''' </summary>
Public Class ClassOutputsData
    Private m_SlotNo(7) As Integer
    Private m_Name(7) As String
    Private m_Item(7) As ClassOutputData
    Private m_StereoLink(7) As Boolean

    Public Sub New()
        Dim i As Integer
        For i = LBound(m_Item) To UBound(m_Item)
            m_Item(i) = New ClassOutputData()
        Next
    End Sub

    ''' <summary>
    ''' Out-of-range reads give 0, and writes are dropped.
    ''' </summary>
    Property SlotNo(ByVal idx As Integer) As Integer
        Get
            If (idx >= LBound(m_SlotNo) And idx <= UBound(m_SlotNo)) Then
                SlotNo = m_SlotNo(idx)
            End If
        End Get
        Set(ByVal Value As Integer)
            If (idx >= LBound(m_SlotNo) And idx <= UBound(m_SlotNo)) Then
                m_SlotNo(idx) = Value
            End If
        End Set
    End Property
    Property Name(ByVal idx As Integer) As String
        Get
            If (idx >= LBound(m_Name) And idx <= UBound(m_Name)) Then
                Name = m_Name(idx)
            End If
        End Get
        Set(ByVal Value As String)
            If (idx >= LBound(m_Name) And idx <= UBound(m_Name)) Then
                m_Name(idx) = Value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Default property, so outputs(i) is the ClassOutputData of channel i. An out-of-range read
    ''' gives Nothing. The setter stores the reference, so the slot then shares that object with
    ''' the caller, and Copy and Equal need it to be non-Nothing.
    ''' </summary>
    Default Property Item(ByVal idx As Integer) As ClassOutputData
        Get
            If (idx >= LBound(m_Item) And idx <= UBound(m_Item)) Then
                Item = m_Item(idx)
            End If
        End Get
        Set(ByVal Value As ClassOutputData)
            If (idx >= LBound(m_Item) And idx <= UBound(m_Item)) Then
                m_Item(idx) = Value
            End If
        End Set
    End Property
    Property StereoLink(ByVal idx As Integer) As Boolean
        Get
            If (idx >= LBound(m_StereoLink) And idx <= UBound(m_StereoLink)) Then
                StereoLink = m_StereoLink(idx)
            End If
        End Get
        Set(ByVal Value As Boolean)
            If (idx >= LBound(m_StereoLink) And idx <= UBound(m_StereoLink)) Then
                m_StereoLink(idx) = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Every output gets slot number 9, no stereo link, the name "OUT1" to "OUT8" and cleared
    ''' channel settings.
    ''' </summary>
    Public Sub Clear()
        Dim i As Integer

        For i = LBound(m_Item) To UBound(m_Item)
            m_SlotNo(i) = 9
            m_Name(i) = "OUT" & CStr(i + 1)
            m_Item(i).Clear()
            m_StereoLink(i) = False
        Next
    End Sub

    Public Sub Copy(ByRef from As ClassOutputsData)
        Dim i As Integer
        With from
            For i = LBound(m_Item) To UBound(m_Item)
                m_SlotNo(i) = .SlotNo(i)
                m_Name(i) = .Name(i)
                ' Copies into the existing channel, which keeps this list's ClassOutputData
                ' objects separate from the source.
                m_Item(i).Copy(.Item(i))
                m_StereoLink(i) = .StereoLink(i)
            Next
        End With
    End Sub

    ''' <summary>
    ''' Makes output idx + 1 a copy of output idx of a linked pair. The delay is clamped to 20
    ''' before the copy so both channels get the same value; a time of exactly 41 is left unchanged.
    ''' </summary>
    Public Sub CopyLinkedPair(ByVal idx As Integer)
        If m_Item(idx).Delay.Time <> 41 And m_Item(idx).Delay.Time > 20 Then m_Item(idx).Delay.Time = 20
        m_Item(idx + 1).Copy(m_Item(idx))
    End Sub

    Public Function Equal(ByRef op As ClassOutputsData) As Boolean
        Dim i As Integer
        Equal = True

        With op
            For i = LBound(m_Item) To UBound(m_Item)
                If ((m_SlotNo(i) <> .SlotNo(i)) Or _
                    (m_Name(i) <> .Name(i)) Or _
                    (m_Item(i).Equal(.Item(i)) = False) Or _
                    (m_StereoLink(i) <> .StereoLink(i))) Then
                    Equal = False
                    Exit Function
                End If
            Next
        End With
    End Function
End Class
