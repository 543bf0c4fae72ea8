Option Strict On
''' <summary>
''' One scene: a snapshot of the eight inputs, the eight outputs and the four paging zones. The
''' constructor creates every item because Clear, Copy and Equal call into them without checking
''' for Nothing.
''' </summary>
Public Class ClassSceneData
    Private m_Inputs(7) As ClassInputData
    Private m_Output(7) As ClassOutputData
    Private m_PagingZone(3) As ClassPagingZoneData

    Public Sub New()
        Dim i As Integer
        For i = LBound(m_Inputs) To UBound(m_Inputs)
            m_Inputs(i) = New ClassInputData()
        Next
        For i = LBound(m_Output) To UBound(m_Output)
            m_Output(i) = New ClassOutputData()
        Next
        For i = LBound(m_PagingZone) To UBound(m_PagingZone)
            m_PagingZone(i) = New ClassPagingZoneData()
        Next
    End Sub

    ''' <summary>
    ''' Input 0 to 7. An out-of-range read gives Nothing. The setter stores the reference, so the
    ''' slot then shares that object with the caller; CopyInput copies into it instead.
    ''' </summary>
    Property Inputs(ByVal idx As Integer) As ClassInputData
        Get
            If (idx >= LBound(m_Inputs) And idx <= UBound(m_Inputs)) Then
                Inputs = m_Inputs(idx)
            End If
        End Get
        Set(ByVal Value As ClassInputData)
            If (idx >= LBound(m_Inputs) And idx <= UBound(m_Inputs)) Then
                m_Inputs(idx) = Value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Output 0 to 7, with the same rules as Inputs.
    ''' </summary>
    Property Output(ByVal idx As Integer) As ClassOutputData
        Get
            If (idx >= LBound(m_Output) And idx <= UBound(m_Output)) Then
                Output = m_Output(idx)
            End If
        End Get
        Set(ByVal Value As ClassOutputData)
            If (idx >= LBound(m_Output) And idx <= UBound(m_Output)) Then
                m_Output(idx) = Value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Paging zone 0 to 3, with the same rules as Inputs.
    ''' </summary>
    Property PagingZone(ByVal idx As Integer) As ClassPagingZoneData
        Get
            If (idx >= LBound(m_PagingZone) And idx <= UBound(m_PagingZone)) Then
                PagingZone = m_PagingZone(idx)
            End If
        End Get
        Set(ByVal Value As ClassPagingZoneData)
            If (idx >= LBound(m_PagingZone) And idx <= UBound(m_PagingZone)) Then
                m_PagingZone(idx) = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' CopyInput, CopyOutput and CopyPagingZone copy one channel or zone by value. An index out of
    ''' range does nothing.
    ''' </summary>
    Public Sub CopyInput(ByVal idx As Integer, ByRef from As ClassInputData)
        If (idx >= LBound(m_Inputs) And idx <= UBound(m_Inputs)) Then
            m_Inputs(idx).Copy(from)
        End If
    End Sub
    Public Sub CopyOutput(ByVal idx As Integer, ByRef from As ClassOutputData)
        If (idx >= LBound(m_Output) And idx <= UBound(m_Output)) Then
            m_Output(idx).Copy(from)
        End If
    End Sub
    Public Sub CopyPagingZone(ByVal idx As Integer, ByRef from As ClassPagingZoneData)
        If (idx >= LBound(m_PagingZone) And idx <= UBound(m_PagingZone)) Then
            m_PagingZone(idx).Copy(from)
        End If
    End Sub

    Public Sub Clear()
        Dim i As Integer

        For i = LBound(m_Inputs) To UBound(m_Inputs)
            ' mdl 6 is not 2, so every input clears to Priority 7, as in ClassInputsData.Clear.
            m_Inputs(i).Clear(6)
        Next
        For i = LBound(m_Output) To UBound(m_Output)
            m_Output(i).Clear()
        Next
        For i = LBound(m_PagingZone) To UBound(m_PagingZone)
            m_PagingZone(i).Clear()
        Next
    End Sub
    Public Sub Copy(ByRef from As ClassSceneData)
        Dim i As Integer
        With from
            For i = LBound(m_Inputs) To UBound(m_Inputs)
                m_Inputs(i).Copy(.Inputs(i))
            Next
            For i = LBound(m_Output) To UBound(m_Output)
                m_Output(i).Copy(.Output(i))
            Next
            For i = LBound(m_PagingZone) To UBound(m_PagingZone)
                m_PagingZone(i).Copy(.PagingZone(i))
            Next
        End With
    End Sub
    ''' <summary>
    ''' Returns False at the first input, output or paging zone that differs.
    ''' </summary>
    Public Function Equal(ByRef op As ClassSceneData) As Boolean
        Dim i As Integer
        Equal = True

        With op
            For i = LBound(m_Inputs) To UBound(m_Inputs)
                If (m_Inputs(i).Equal(.Inputs(i)) = False) Then
                    Equal = False
                    Exit Function
                End If
            Next
            For i = LBound(m_Output) To UBound(m_Output)
                If (m_Output(i).Equal(.Output(i)) = False) Then
                    Equal = False
                    Exit Function
                End If
            Next
            For i = LBound(m_PagingZone) To UBound(m_PagingZone)
                If (m_PagingZone(i).Equal(.PagingZone(i)) = False) Then
                    Equal = False
                    Exit Function
                End If
            Next
        End With
    End Function
End Class
''' <summary>
''' Holds the 32 scenes (indices 0 to 31), their names and the power-on setting.
''' </summary>
Public Class ClassScenesData
    Private m_PowerOn As Integer
    Private m_Name(31) As String
    Private m_Item(31) As ClassSceneData

    ''' <summary>
    ''' Every slot gets an instance here because Clear, Copy and Equal call into each item without
    ''' checking for Nothing.
    ''' </summary>
    Public Sub New()
        Dim i As Integer
        For i = LBound(m_Item) To UBound(m_Item)
            m_Item(i) = New ClassSceneData()
        Next
    End Sub
    ''' <summary>
    ''' Scene index 0 to 31 to recall at power-on; 32 is "Last".
    ''' </summary>
    Property PowerOn() As Integer
        Get
            PowerOn = m_PowerOn
        End Get
        Set(ByVal Value As Integer)
            m_PowerOn = Value
        End Set
    End Property
    ''' <summary>
    ''' An out-of-range read gives Nothing, and writes to it are ignored.
    ''' </summary>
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
    ''' Default property. An out-of-range read gives Nothing. The setter stores the given reference,
    ''' so this list then shares that object with the caller, and it must not be Nothing.
    ''' </summary>
    Default Property Item(ByVal idx As Integer) As ClassSceneData
        Get
            If (idx >= LBound(m_Item) And idx <= UBound(m_Item)) Then
                Item = m_Item(idx)
            End If
        End Get
        Set(ByVal Value As ClassSceneData)
            If (idx >= LBound(m_Item) And idx <= UBound(m_Item)) Then
                m_Item(idx) = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The factory PowerOn is 32 ("Last"), and scene i is named "SCENE" & (i + 1).
    ''' </summary>
    Public Sub Clear()
        Dim i As Integer
        m_PowerOn = 32
        For i = LBound(m_Item) To UBound(m_Item)
            m_Name(i) = "SCENE" & CStr(i + 1)
            m_Item(i).Clear()
        Next
    End Sub
    Public Sub Copy(ByRef from As ClassScenesData)
        Dim i As Integer
        With from
            m_PowerOn = .PowerOn
            For i = LBound(m_Item) To UBound(m_Item)
                m_Name(i) = .Name(i)
                ' Copies into the existing item rather than taking the source reference, so the
                ' two lists stay independent.
                m_Item(i).Copy(.Item(i))
            Next
        End With
    End Sub
    Public Function Equal(ByRef op As ClassScenesData) As Boolean
        Dim i As Integer
        Equal = True

        With op
            If (m_PowerOn <> .PowerOn) Then
                Equal = False
                Exit Function
            End If
            For i = LBound(m_Item) To UBound(m_Item)
                If (m_Name(i) <> .Name(i)) Or (m_Item(i).Equal(.Item(i)) = False) Then
                    Equal = False
                    Exit Function
                End If
            Next
        End With
    End Function
End Class
