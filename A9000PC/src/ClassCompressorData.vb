''' <summary>
''' Compressor of an input (D001.Compressor) or an output (Outputs(i).Compressor). Depth is the
''' index into the ratio list of FormCompIn/FormCompOut, where 0 is Off.
''' </summary>
Public Class ClassCompressorData
    Private m_Depth As Integer 'Compressor.Depth

    Property Depth() As Integer
        Get
            Depth = m_Depth
        End Get
        Set(ByVal Value As Integer)
            m_Depth = Value
        End Set
    End Property

    ''' <summary>
    ''' The default is 0, which is Off. A new instance already holds it.
    ''' </summary>
    Public Sub Clear()
        m_Depth = 0
    End Sub
    Public Sub Copy(ByRef from As ClassCompressorData)
        With from
            m_Depth = .Depth
        End With
    End Sub
    Public Function Equal(ByRef op As ClassCompressorData) As Boolean
        With op
            If (m_Depth <> .Depth) Then
                Equal = False
            Else
                Equal = True
            End If
        End With
    End Function
End Class
