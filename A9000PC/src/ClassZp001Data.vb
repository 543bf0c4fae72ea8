''' <summary>
''' Holds a boolean PrepageTone flag and an integer OperationMode. Clear resets them to False and 1,
''' Copy takes both values from another instance, and Equal compares them.
''' </summary>
Public Class ClassZp001Data
    Private m_PrepageTone As Boolean
    Private m_OperationMode As Integer


    Public Property PrepageTone() As Boolean
        Get
            Return m_PrepageTone
        End Get
        Set(ByVal Value As Boolean)
            m_PrepageTone = Value
        End Set
    End Property
    Public Property OperationMode() As Integer
        Get
            Return m_OperationMode
        End Get
        Set(ByVal Value As Integer)
            m_OperationMode = Value
        End Set
    End Property

    Public Sub Clear()
        m_PrepageTone = False
        m_OperationMode = 1
    End Sub

    Public Sub Copy(ByRef from As ClassZp001Data)
        ' from must not be Nothing, because the member reads through With would throw.
        With from
            Me.m_PrepageTone = .PrepageTone
            Me.m_OperationMode = .OperationMode
        End With
    End Sub

    Public Function Equal(ByRef op As ClassZp001Data) As Boolean
        With op
            ' Both fields must match, and any mismatch falls through to the final Return False.
            If Me.m_PrepageTone = .PrepageTone And Me.m_OperationMode = .OperationMode Then
                Return True
            End If
        End With

        Return False

    End Function
End Class
