''' <summary>
''' Copy and paste of one EQ editor row. The form sets WorkData and Index (the row under the
''' mouse) before showing the menu; Copy keeps a snapshot of that row, Put writes the snapshot
''' into the row at Index.
''' </summary>
Public Class ClassEqCopyFunction
    Private m_Index As Integer
    Private m_WorkData As ClassEqWorksData
    ''' <summary> The copied row; a snapshot, so later edits of the source do not change it. </summary>
    Private m_CopyData As New ClassEqWorkData
    Private m_Copied As Boolean

    ''' <summary> Row 0 to 11 that Copy reads and Put writes. </summary>
    Public Property Index() As Integer
        Get
            Index = m_Index
        End Get
        Set(ByVal Value As Integer)
            m_Index = Value
        End Set
    End Property

    Public Property WorkData() As ClassEqWorksData
        Get
            WorkData = m_WorkData
        End Get
        Set(ByVal Value As ClassEqWorksData)
            m_WorkData = Value
        End Set
    End Property

    ''' <summary> Type of the copied row (ClassEqWorkData.TYPE_*). </summary>
    Public ReadOnly Property CopyType() As Integer
        Get
            CopyType = m_CopyData.Type
        End Get
    End Property

    ''' <summary> True once WorkData is set. </summary>
    Public ReadOnly Property EnabledCopy() As Boolean
        Get
            EnabledCopy = (m_WorkData IsNot Nothing)
        End Get
    End Property

    ''' <summary> True once a row has been copied and WorkData is set. </summary>
    Public ReadOnly Property EnabledPut() As Boolean
        Get
            EnabledPut = m_Copied And (m_WorkData IsNot Nothing)
        End Get
    End Property

    Public Sub Copy()
        If Not Me.EnabledCopy Then Exit Sub

        m_CopyData.Copy(m_WorkData.Item(m_Index))
        m_Copied = True
    End Sub

    ''' <summary>
    ''' Overwrites the whole row at Index, type included. Type limits are the caller's check.
    ''' </summary>
    Public Sub Put()
        If Not Me.EnabledPut Then Exit Sub

        m_WorkData.Item(m_Index).Copy(m_CopyData)
    End Sub
End Class
