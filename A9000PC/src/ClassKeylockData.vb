' Stores a keylock setting: a master All flag, eight Input flags, eight Output flags, Utility and
' Power flags, and a password string. Clear resets every flag to False and empties the password.
' Copy takes every field from another instance, one field at a time. Equal reports whether two
' instances match and stops at the first difference. Indexed access goes through bounds-checked
' properties, and Input is the default property, so keylock(i) reads Input(i).
Option Strict On
Public Class ClassKeylockData
    Private m_All As Boolean 'Keylock.All
    ''' <summary>
    ''' An upper bound of 7 gives eight elements, indices 0 to 7. The loops below take their range
    ''' from LBound and UBound, so they follow the declared size.
    ''' </summary>
    Private m_Input(7) As Boolean 'Keylock.Input1-8
    Private m_Output(7) As Boolean 'Keylock.Output1-8
    Private m_Utility As Boolean 'Keylock.Utility
    Private m_Power As Boolean 'Keylock.Power
    Private m_Password As String 'Password


    Property All() As Boolean
        Get
            All = m_All
        End Get
        Set(ByVal Value As Boolean)
            m_All = Value
        End Set
    End Property
    ''' <summary>
    ''' An index outside 0 to 7 is ignored on set and returns False on get, because the getter's
    ''' return variable keeps its Boolean default.
    ''' </summary>
    Default Property Input(ByVal idx As Integer) As Boolean
        Get
            If (idx >= LBound(m_Input) And idx <= UBound(m_Input)) Then
                Input = m_Input(idx)
            End If
        End Get
        Set(ByVal Value As Boolean)
            If (idx >= LBound(m_Input) And idx <= UBound(m_Input)) Then
                m_Input(idx) = Value
            End If
        End Set
    End Property
    Property Output(ByVal idx As Integer) As Boolean
        Get
            If (idx >= LBound(m_Output) And idx <= UBound(m_Output)) Then
                Output = m_Output(idx)
            End If
        End Get
        Set(ByVal Value As Boolean)
            If (idx >= LBound(m_Output) And idx <= UBound(m_Output)) Then
                m_Output(idx) = Value
            End If
        End Set
    End Property
    Property Utility() As Boolean
        Get
            Utility = m_Utility
        End Get
        Set(ByVal Value As Boolean)
            m_Utility = Value
        End Set
    End Property
    Property Power() As Boolean
        Get
            Power = m_Power
        End Get
        Set(ByVal Value As Boolean)
            m_Power = Value
        End Set
    End Property
    Property Password() As String
        Get
            Password = m_Password
        End Get
        Set(ByVal Value As String)
            m_Password = Value
        End Set
    End Property

    Public Sub Clear()
        Dim i As Integer

        ' m_All is set first and then used as the value for every other flag, so all flags end
        ' False after Clear.
        m_All = False
        For i = LBound(m_Input) To UBound(m_Input)
            m_Input(i) = m_All
        Next
        For i = LBound(m_Output) To UBound(m_Output)
            m_Output(i) = m_All
        Next
        m_Utility = m_All
        m_Power = m_All
        m_Password = ""
    End Sub

    Public Sub Copy(ByRef from As ClassKeylockData)
        Dim i As Integer
        With from
            m_All = .All
            For i = LBound(m_Input) To UBound(m_Input)
                ' The source is read through its Input and Output properties, which accept the
                ' same 0 to 7 range, so every element is copied.
                m_Input(i) = .Input(i)
            Next
            For i = LBound(m_Output) To UBound(m_Output)
                m_Output(i) = .Output(i)
            Next
            m_Utility = .Utility
            m_Power = .Power
            m_Password = .Password
        End With
    End Sub
    Public Function Equal(ByRef op As ClassKeylockData) As Boolean
        Dim i As Integer
        ' Starts as True, and each check exits with False at the first mismatch, so reaching the
        ' end means every compared flag matched.
        Equal = True

        With op
            If (m_All <> .All) Then
                Equal = False
                Exit Function
            End If
            For i = LBound(m_Input) To UBound(m_Input)
                If (m_Input(i) <> .Input(i)) Then
                    Equal = False
                    Exit Function
                End If
            Next
            For i = LBound(m_Output) To UBound(m_Output)
                If (m_Output(i) <> .Output(i)) Then
                    Equal = False
                    Exit Function
                End If
            Next
            If ((m_Utility <> .Utility) Or _
                (m_Power <> .Power)) Then
                Equal = False
                Exit Function
            End If

        End With
    End Function
End Class
