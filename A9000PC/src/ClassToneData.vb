''' <summary>
''' Holds a bass and a treble integer setting. Clear resets both to 12, Copy takes both values from
''' another instance, and Equal compares them field by field.
''' </summary>
Public Class ClassToneData
    Private m_Bass As Integer
    Private m_Treble As Integer

    Public Property Bass() As Integer
        Get
            Return m_Bass
        End Get
        Set(ByVal Value As Integer)
            m_Bass = Value
        End Set
    End Property
    Public Property Treble() As Integer
        Get
            Return m_Treble
        End Get
        Set(ByVal Value As Integer)
            m_Treble = Value
        End Set
    End Property

    Public Sub Clear()
        m_Bass = 12
        m_Treble = 12
    End Sub

    ''' <summary>
    ''' from must not be Nothing, because reading .Bass through the With block would throw.
    ''' </summary>
    Public Sub Copy(ByRef from As ClassToneData)
        With from
            Me.m_Bass = .Bass
            Me.m_Treble = .Treble
        End With
    End Sub

    Public Function Equal(ByRef op As ClassToneData) As Boolean
        ' pret starts True and is cleared by either mismatch, so both comparisons always run
        ' before the result is returned.
        Dim pret As Boolean = True

        With op
            If Me.Bass = .Bass Then
            Else
                pret = False
            End If
            If Me.Treble = .Treble Then
            Else
                pret = False
            End If
        End With

        Return pret
    End Function
End Class
