''' <summary>
''' Holds setting commands as small records and queues them in arrival order for sending.
''' ClassAdjustData is one record: a command byte, a data length and a fixed 16-byte data buffer, of
''' which only the first DataLength bytes count. ClassAdjustsData keeps these records in an
''' ArrayList. AddCommand and AddData append at the end, while GetData and GetDataString take from
''' the front and remove, so records leave in the order they were added. The string form is
''' uppercase hex, two digits per byte: the command, the length, then each used data byte.
''' </summary>
Public Class ClassAdjustData
    ''' <summary>
    ''' Command codes, one per setting, built by the dialogs' Adjust... methods. The first data
    ''' byte is the channel: 0-7 for In1-In8 and 8-15 for Out1-Out8 (GeneralConst.InputChIndex /
    ''' OutputChIndex plus the index), so an input and an output share a code.
    ''' </summary>
    Public Const CMD_PHANTOM_POWER As Byte = &H1        'ch, on(1)/off(0)
    Public Const CMD_FADER_GAIN As Byte = &H2           'ch, level 0-161
    Public Const CMD_TONE_BASS As Byte = &H3            'ch, bass 0-24
    Public Const CMD_TONE_TREBLE As Byte = &H4          'ch, treble 0-24
    Public Const CMD_LOUDNESS As Byte = &H5             'ch, on(1)/off(0)
    Public Const CMD_SENSITIVITY As Byte = &H6          'ch, sensitivity 0-8
    Public Const CMD_EQ As Byte = &H7                   'ch, band 0-9, gain, q, freq
    Public Const CMD_EQ_OFF As Byte = &H8               'ch, band 0-9, gain, q, freq
    Public Const CMD_FILTER_HPF As Byte = &H9           'ch, hpf 0(off)-14
    Public Const CMD_FILTER_LPF As Byte = &HA           'ch, lpf 0-7, 8(off)
    Public Const CMD_SPEAKER_EQ As Byte = &HB           'ch, speaker eq 0-15
    Public Const CMD_CROSSPOINT_GAIN As Byte = &HC      'input ch, output ch, level 0-161

    Private m_Command As Byte
    Private m_DataLength As Byte
    ''' <summary>
    ''' Indices 0-15 give 16 bytes; the Data property ignores writes outside this range.
    ''' </summary>
    Private m_Data(15) As Byte

    Public Property Command() As Byte
        Set(ByVal Value As Byte)
            m_Command = Value
        End Set
        Get
            Command = m_Command
        End Get
    End Property
    Public Property DataLength() As Byte
        Set(ByVal Value As Byte)
            m_DataLength = Value
        End Set
        Get
            DataLength = m_DataLength
        End Get
    End Property
    ''' <summary>
    ''' A read outside 0-15 returns Nothing, which for a Byte is 0, so it cannot be told apart from
    ''' a stored zero.
    ''' </summary>
    Public Property Data(ByVal idx As Integer) As Byte
        Set(ByVal Value As Byte)
            If idx >= LBound(m_Data) And idx <= UBound(m_Data) Then
                m_Data(idx) = Value
            End If
        End Set
        Get
            If idx >= LBound(m_Data) And idx <= UBound(m_Data) Then
                Data = m_Data(idx)
            Else
                Data = Nothing
            End If
        End Get
    End Property
    Public Sub Clear()
        Dim i As Integer
        m_Command = 0
        m_DataLength = 0
        For i = LBound(m_Data) To UBound(m_Data)
            m_Data(i) = 0
        Next
    End Sub
    ''' <summary>
    ''' Copies all 16 bytes, not only the first DataLength, so unused bytes match the source too.
    ''' </summary>
    Public Sub Copy(ByRef from As ClassAdjustData)

        Dim i As Integer
        With from
            m_Command = .Command
            m_DataLength = .DataLength
            For i = LBound(m_Data) To UBound(m_Data)
                m_Data(i) = .Data(i)
            Next
        End With
    End Sub
End Class
Public Class ClassAdjustsData
    Private m_Data As ArrayList

    Public Sub New()
        m_Data = New ArrayList
        m_Data.Clear()
    End Sub
    Public ReadOnly Property Count() As Byte
        Get
            Count = m_Data.Count
        End Get
    End Property
    ''' <summary>
    ''' Returns the stored record itself, so changes made to it alter the queued command.
    ''' </summary>
    Public ReadOnly Property Data(ByVal idx As Integer) As ClassAdjustData
        Get
            If idx >= 0 And idx < Count Then
                Data = m_Data(idx)
            Else
                Data = Nothing
            End If
        End Get
    End Property
    Public ReadOnly Property DataString(ByVal idx As Integer) As String
        Get
            If idx >= 0 And idx < Count Then
                DataString = ConvAdjustDataString(CType(m_Data(idx), ClassAdjustData))
            Else
                DataString = Nothing
            End If
        End Get
    End Property
    Public Sub Clear()
        m_Data.Clear()
    End Sub
    ''' <summary>
    ''' Stores the reference, not a copy; a caller that changes dat afterwards changes the queued
    ''' entry.
    ''' </summary>
    Public Sub AddData(ByRef dat As ClassAdjustData)
        m_Data.Add(dat)
    End Sub
    ''' <summary>
    ''' Queues one command whose data bytes are values, in order; its length is their count.
    ''' </summary>
    Public Sub AddCommand(ByVal command As Byte, ByVal ParamArray values() As Integer)
        Dim dat As New ClassAdjustData
        Dim i As Integer

        dat.Command = command
        dat.DataLength = CByte(values.Length)
        For i = 0 To values.Length - 1
            dat.Data(i) = CByte(values(i))
        Next
        AddData(dat)
    End Sub
    ''' <summary>
    ''' Callers must check Count first: on an empty list m_Data(0) throws
    ''' ArgumentOutOfRangeException.
    ''' </summary>
    Public Function GetData() As ClassAdjustData
        GetData = CType(m_Data(0), ClassAdjustData)
        m_Data.RemoveAt(0)
    End Function
    Public Function GetDataString() As String
        GetDataString = ConvAdjustDataString(CType(m_Data(0), ClassAdjustData))
        m_Data.RemoveAt(0)
    End Function
    ''' <summary>
    ''' Hex gives no leading zero, hence the padding to two digits. Example: command &amp;HC with
    ''' data 0, 8, 161 gives 0C, 03, 00, 08, A1, joined as 0C030008A1.
    ''' </summary>
    Private Function ConvAdjustDataString(ByVal dat As ClassAdjustData) As String

        Dim str As String
        Dim tmp As String
        Dim i As Integer
        str = ""
        tmp = Hex(dat.Command)
        If tmp.Length < 2 Then tmp = "0" & tmp
        str = str & tmp
        tmp = Hex(dat.DataLength)
        If tmp.Length < 2 Then tmp = "0" & tmp
        str = str & tmp
        ' With DataLength 0 the loop is skipped and the string is four characters long.
        For i = 0 To dat.DataLength - 1
            tmp = Hex(dat.Data(i))
            If tmp.Length < 2 Then tmp = "0" & tmp
            str = str & tmp
        Next
        ConvAdjustDataString = str
    End Function

End Class
