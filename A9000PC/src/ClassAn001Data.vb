''' <summary>
''' Holds nine settings, the on/off and phantom power flags plus seven integers, as plain read/write
''' properties with no range checks. Clear loads a fixed set of starting values. Copy takes every
''' field from another instance, and Equal reports whether all nine fields match. Together, a caller
''' can keep a snapshot with Copy and later test with Equal whether anything changed.
''' </summary>
Public Class ClassAn001Data

    Private m_OnOff As Boolean
    Private m_PhantomPower As Boolean
    Private m_Sensitivity As Integer
    Private m_Maxmum As Integer
    Private m_Minimum As Integer
    Private m_SampleTime As Integer
    Private m_GainRatio As Integer
    Private m_OutputCh As Integer
    Private m_MonitorOut As Integer


    ''' <summary>
    ''' New leaves every field at its type default (False or 0), not the values Clear sets. Clear
    ''' must be called to get Maxmum 5, Minimum 4, SampleTime 2, GainRatio 10 and MonitorOut 8.
    ''' </summary>
    Public Sub New()
    End Sub

    Public Property OnOff() As Boolean
        Set(ByVal Value As Boolean)
            m_OnOff = Value
        End Set
        Get
            OnOff = m_OnOff
        End Get
    End Property
    Public Property PhantomPower() As Boolean
        Set(ByVal Value As Boolean)
            m_PhantomPower = Value
        End Set
        Get
            PhantomPower = m_PhantomPower
        End Get
    End Property
    Public Property Sensitivity() As Integer
        Set(ByVal Value As Integer)
            m_Sensitivity = Value
        End Set
        Get
            Sensitivity = m_Sensitivity
        End Get
    End Property
    Public Property Maxmum() As Integer
        Set(ByVal Value As Integer)
            m_Maxmum = Value
        End Set
        Get
            Maxmum = m_Maxmum
        End Get
    End Property
    Public Property Minimum() As Integer
        Set(ByVal Value As Integer)
            m_Minimum = Value
        End Set
        Get
            Minimum = m_Minimum
        End Get
    End Property
    Public Property SampleTime() As Integer
        Set(ByVal Value As Integer)
            m_SampleTime = Value
        End Set
        Get
            SampleTime = m_SampleTime
        End Get
    End Property
    Public Property GainRatio() As Integer
        Set(ByVal Value As Integer)
            m_GainRatio = Value
        End Set
        Get
            GainRatio = m_GainRatio
        End Get
    End Property
    Public Property OutputCh() As Integer
        Set(ByVal Value As Integer)
            m_OutputCh = Value
        End Set
        Get
            OutputCh = m_OutputCh
        End Get
    End Property
    Public Property MonitorOut() As Integer
        Set(ByVal Value As Integer)
            m_MonitorOut = Value
        End Set
        Get
            MonitorOut = m_MonitorOut
        End Get
    End Property
    ''' <summary>
    ''' Any new field must be added here, in Copy and in Equal, or resets, copies and comparisons
    ''' will miss it.
    ''' </summary>
    Public Sub Clear()

        m_OnOff = False
        m_PhantomPower = False
        m_Sensitivity = 0
        m_Maxmum = 5
        m_Minimum = 4
        m_SampleTime = 2
        m_GainRatio = 10
        m_OutputCh = 0
        m_MonitorOut = 8

    End Sub
    Public Sub Copy(ByRef from As ClassAn001Data)
        With from
            m_OnOff = .OnOff
            m_PhantomPower = .PhantomPower
            m_Sensitivity = .Sensitivity
            m_Maxmum = .Maxmum
            m_Minimum = .Minimum
            m_SampleTime = .SampleTime
            m_GainRatio = .GainRatio
            m_OutputCh = .OutputCh
            m_MonitorOut = .MonitorOut
        End With
    End Sub
    ''' <summary>
    ''' Uses And rather than AndAlso, so every comparison runs; the result is True only when all
    ''' nine fields are equal. A Nothing op throws NullReferenceException on the first property
    ''' read.
    ''' </summary>
    Public Function Equal(ByRef op As ClassAn001Data) As Boolean
        With op
            If m_OnOff = .OnOff And m_PhantomPower = .PhantomPower And m_Sensitivity = .Sensitivity And _
            m_Maxmum = .Maxmum And m_Minimum = .Minimum And m_SampleTime = .SampleTime And _
            m_GainRatio = .GainRatio And m_OutputCh = .OutputCh And m_MonitorOut = .MonitorOut Then
                Equal = True
            Else
                Equal = False
            End If
        End With
    End Function
End Class
