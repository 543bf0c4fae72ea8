' Models a table of 32 event entries plus a PowerOn number. ClassEventData holds one entry's
' integer settings, eight output flags and four selection values. ClassEventsData creates all its
' entries in its constructor and forwards Clear, Copy and Equal to each of them in index order.
' Copy writes values into the existing entry objects instead of swapping references, and Equal
' stops at the first field or entry that differs.
Option Strict On
Public Class ClassEventData
    Private m_Use As Integer 'Module.Large.Use
    Private m_Input As Integer 'Module.Large.Input
    ''' <summary>
    ''' Eight flags at indices 0 to 7; from outside they are reached only through the bounds-checked
    ''' Output property.
    ''' </summary>
    Private m_Output(7) As Boolean 'Module.Large.OutputS1-S8
    Private m_Trigger As Integer 'Module.Large.Trigger
    Private m_Signal As Integer 'Module.Large.Signal
    Private m_BusyInput As Integer 'Module.Large.Busy
    Private m_SyncOut As Integer 'Module.Large.SyncOut
    ''' <summary>
    ''' Four values at indices 0 to 3; Selection reads 0 for any other index and ignores writes to
    ''' it.
    ''' </summary>
    Private m_Selection(3) As Integer 'Module.Large.Select

    Property Use() As Integer
        Get
            Use = m_Use
        End Get
        Set(ByVal Value As Integer)
            m_Use = Value
        End Set
    End Property
    Property Input() As Integer
        Get
            Input = m_Input
        End Get
        Set(ByVal Value As Integer)
            m_Input = Value
        End Set
    End Property

    ''' <summary>
    ''' This is the default property, so entry(i) means Output(i). An out-of-range get returns False
    ''' because the return variable is never assigned.
    ''' </summary>
    Default Property Output(ByVal idx As Integer) As Boolean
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
    Property Trigger() As Integer
        Get
            Trigger = m_Trigger
        End Get
        Set(ByVal Value As Integer)
            m_Trigger = Value
        End Set
    End Property
    Property Signal() As Integer
        Get
            Signal = m_Signal
        End Get
        Set(ByVal Value As Integer)
            m_Signal = Value
        End Set
    End Property
    Property BusyInput() As Integer
        Get
            BusyInput = m_BusyInput
        End Get
        Set(ByVal Value As Integer)
            m_BusyInput = Value
        End Set
    End Property
    Property SyncOut() As Integer
        Get
            SyncOut = m_SyncOut
        End Get
        Set(ByVal Value As Integer)
            m_SyncOut = Value
        End Set
    End Property
    Property Selection(ByVal idx As Integer) As Integer
        Get
            If (idx >= LBound(m_Selection) And idx <= UBound(m_Selection)) Then
                Selection = m_Selection(idx)
            End If
        End Get
        Set(ByVal Value As Integer)
            If (idx >= LBound(m_Selection) And idx <= UBound(m_Selection)) Then
                m_Selection(idx) = Value
            End If
        End Set
    End Property

    Public Sub Clear()
        Dim i As Integer

        m_Use = 0
        m_Input = 0
        For i = LBound(m_Output) To UBound(m_Output)
            m_Output(i) = False
        Next
        m_Trigger = 0
        m_Signal = 0
        m_BusyInput = 0
        ' Unlike the other integers, SyncOut is reset to the GeneralConst.CinSyncOutNotUse
        ' constant rather than 0, and Equal compares it like any other field.
        m_SyncOut = GeneralConst.CinSyncOutNotUse
        For i = LBound(m_Selection) To UBound(m_Selection)
            m_Selection(i) = 0
        Next
    End Sub
    Public Sub Copy(ByRef from As ClassEventData)
        Dim i As Integer
        With from
            m_Use = .Use
            m_Input = .Input
            For i = LBound(m_Output) To UBound(m_Output)
                m_Output(i) = .Output(i)
            Next
            m_Trigger = .Trigger
            m_Signal = .Signal
            m_BusyInput = .BusyInput
            m_SyncOut = .SyncOut
            For i = LBound(m_Selection) To UBound(m_Selection)
                m_Selection(i) = .Selection(i)
            Next
        End With
    End Sub
    Public Function Equal(ByRef op As ClassEventData) As Boolean
        Dim i As Integer
        Equal = True

        With op
            ' Or does not short-circuit, so both comparisons run, and either mismatch ends the
            ' comparison with False.
            If (m_Use <> .Use) Or (m_Input <> .Input) Then
                Equal = False
                Exit Function
            End If
            For i = LBound(m_Output) To UBound(m_Output)
                If (m_Output(i) <> .Output(i)) Then
                    Equal = False
                    Exit Function
                End If
            Next
            If (m_Trigger <> .Trigger) Or (m_Signal <> .Signal) Or (m_BusyInput <> .BusyInput) Or (m_SyncOut <> .SyncOut) Then
                Equal = False
                Exit Function
            End If
            For i = LBound(m_Selection) To UBound(m_Selection)
                If (m_Selection(i) <> .Selection(i)) Then
                    Equal = False
                    Exit Function
                End If
            Next
        End With
    End Function
End Class
Public Class ClassEventsData
    Private m_PowerOn As Integer 'Module.Large.PowerOn
    ''' <summary>
    ''' Thirty-two entries, indices 0 to 31, each created in New. Clear, Copy and Equal call methods
    ''' on every element, so none may be Nothing.
    ''' </summary>
    Private m_Item(31) As ClassEventData

    Public Sub New()
        Dim i As Integer
        For i = LBound(m_Item) To UBound(m_Item)
            m_Item(i) = New ClassEventData()
        Next
    End Sub
    Property PowerOn() As Integer
        Get
            PowerOn = m_PowerOn
        End Get
        Set(ByVal Value As Integer)
            m_PowerOn = Value
        End Set
    End Property
    ''' <summary>
    ''' Out-of-range reads return Nothing and out-of-range writes are ignored. An in-range write
    ''' stores the given reference, so the table and the caller then hold the same entry object.
    ''' </summary>
    Default Property Item(ByVal idx As Integer) As ClassEventData
        Get
            If (idx >= LBound(m_Item) And idx <= UBound(m_Item)) Then
                Item = m_Item(idx)
            End If
        End Get
        Set(ByVal Value As ClassEventData)
            If (idx >= LBound(m_Item) And idx <= UBound(m_Item)) Then
                m_Item(idx) = Value
            End If
        End Set
    End Property

    Public Sub Clear()
        Dim i As Integer
        ' PowerOn resets to 32, not 0, while each entry is reset through its own Clear.
        m_PowerOn = 32
        For i = LBound(m_Item) To UBound(m_Item)
            m_Item(i).Clear()
        Next
    End Sub
    Public Sub Copy(ByRef from As ClassEventsData)
        Dim i As Integer
        With from
            m_PowerOn = .PowerOn
            For i = LBound(m_Item) To UBound(m_Item)
                ' Each existing entry takes the values of the source entry at the same index. The
                ' two tables therefore keep separate entry objects, unless the Item setter has put
                ' one object in both.
                m_Item(i).Copy(.Item(i))
            Next
        End With
    End Sub
    Public Function Equal(ByRef op As ClassEventsData) As Boolean
        Dim i As Integer
        Equal = True

        With op
            If (m_PowerOn <> .PowerOn) Then
                Equal = False
                Exit Function
            End If
            For i = LBound(m_Item) To UBound(m_Item)
                ' Delegates to ClassEventData.Equal, and the first entry that differs ends the
                ' loop with False.
                If (m_Item(i).Equal(.Item(i)) = False) Then
                    Equal = False
                    Exit Function
                End If
            Next
        End With
    End Function
End Class
