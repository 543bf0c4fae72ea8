''' <summary>
''' Settings of a D-001T input (Inputs(i).D001). The constructor creates every sub-object because
''' Clear, Copy and Equal call into them without checking for Nothing.
''' </summary>
Public Class ClassD001Data
    Private m_PhantomPower As Boolean 'D001.PhantomPower
    Private m_Sensitivity As Integer 'D001.Sensitivity
    Private m_Tone As ClassToneData 'D001.Tone
    Private m_Loudness As ClassLoudnessData 'D001.Loudness
    Private m_Vox As ClassVoxData 'D001.Vox
    Private m_Eq As ClassEqData 'D001.Eq
    Private m_Filter As ClassFilterData 'D001.Filter
    Private m_Compressor As ClassCompressorData 'D001.Compressor

    Public Sub New()
        m_Tone = New ClassToneData()
        m_Loudness = New ClassLoudnessData()
        m_Vox = New ClassVoxData()
        m_Eq = New ClassEqData()
        m_Filter = New ClassFilterData()
        m_Compressor = New ClassCompressorData()
    End Sub

    Property PhantomPower() As Boolean
        Get
            PhantomPower = m_PhantomPower
        End Get
        Set(ByVal Value As Boolean)
            m_PhantomPower = Value
        End Set
    End Property
    ''' <summary>
    ''' Index into the sensitivity list of FormVolumeIn: 0 is -10 dB.
    ''' </summary>
    Property Sensitivity() As Integer
        Get
            Sensitivity = m_Sensitivity
        End Get
        Set(ByVal Value As Integer)
            m_Sensitivity = Value
        End Set
    End Property

    Property Tone() As ClassToneData
        Get
            Tone = m_Tone
        End Get
        Set(ByVal Value As ClassToneData)
            ' Assigning a different object here shares it with its other holders, so this
            ' instance's later Clear or Copy changes it there too; assigning Nothing makes Clear,
            ' Copy and Equal throw.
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
    Property Vox() As ClassVoxData
        Get
            Vox = m_Vox
        End Get
        Set(ByVal Value As ClassVoxData)
            m_Vox = Value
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

    ''' <summary>
    ''' Resets to phantom power off and sensitivity index 0, then lets each sub-object reset to its
    ''' own default; Compressor, for example, goes back to Depth 0 (Off) and Eq to off with ten flat
    ''' bands.
    ''' </summary>
    Public Sub Clear()
        m_PhantomPower = False
        m_Sensitivity = 0

        m_Tone.Clear()
        m_Loudness.Clear()
        m_Vox.Clear()
        m_Eq.Clear()
        m_Filter.Clear()
        m_Compressor.Clear()
    End Sub

    ''' <summary>
    ''' Keeps its own sub-objects and fills them through their Copy methods instead of taking from's
    ''' references, so later edits of from do not show up here.
    ''' </summary>
    Public Sub Copy(ByRef from As ClassD001Data)
        With from
            m_PhantomPower = .PhantomPower
            m_Sensitivity = .Sensitivity

            m_Tone.Copy(.Tone)
            m_Loudness.Copy(.Loudness)
            m_Vox.Copy(.Vox)
            m_Eq.Copy(.Eq)
            m_Filter.Copy(.Filter)
            m_Compressor.Copy(.Compressor)
        End With
    End Sub

    Public Function Equal(ByRef op As ClassD001Data) As Boolean
        ' Set first, so a run that passes both checks falls out of the With block and returns
        ' True.
        Equal = True

        With op
            ' Scalars are compared first. With Sensitivity 2 here and 3 in op, the function
            ' returns False at this point without calling any sub-object's Equal.
            If ((m_PhantomPower <> .PhantomPower) Or _
                (m_Sensitivity <> .Sensitivity)) Then
                Equal = False
                Exit Function
            End If

            ' VB's Or does not short-circuit, so all six Equal calls run even after the first
            ' mismatch. The result is unchanged; only the extra comparisons are spent.
            If (m_Tone.Equal(.Tone) = False) Or _
                (m_Loudness.Equal(.Loudness) = False) Or _
                (m_Vox.Equal(.Vox) = False) Or _
                (m_Eq.Equal(.Eq) = False) Or _
                (m_Filter.Equal(.Filter) = False) Or _
                (m_Compressor.Equal(.Compressor) = False) Then
                Equal = False
                Exit Function
            End If
        End With
    End Function
End Class
