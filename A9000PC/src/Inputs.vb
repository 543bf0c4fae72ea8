' Models a set of eight inputs. ClassInputData holds one input's integer settings, four ZpOut
' flags and seven sub-objects (Volume, D001, An001, Zp001, Ducker, Nom and CrossPoint). It creates
' these in New and forwards Clear, Copy and Equal to them. ClassInputsData keeps four parallel
' arrays indexed 0 to 7: a slot number, a name, a ClassInputData and a stereo-link flag for each
' input, plus five shared integer settings. Its Clear resets every input with the same mdl value,
' and CopyLinkedPair makes input idx + 1 mirror part of input idx.
Option Strict On
Public Class ClassInputData
    Private m_Priority As Integer 'Module.Large.Priority
    Private m_Trigger As Integer 'Module.Large.Trigger
    Private m_Signal As Integer 'Module.Large.Signal
    Private m_BusyInput As Integer 'Module.Large.BusyInput
    ''' <summary>
    ''' Four flags at indices 0 to 3. Clear, Copy and Equal loop over a fixed 0 To 3 range that
    ''' matches this size.
    ''' </summary>
    Private m_ZpOut(3) As Boolean 'Module.Large.ZPOut1-Z4
    Private m_Volume As ClassVolumeData 'Module.Volume
    Private m_D001 As ClassD001Data 'Module.D001
    Private m_An001 As ClassAn001Data 'Module.An001
    Private m_Zp001 As ClassZp001Data 'Module.Z001
    Private m_Ducker As ClassDuckerData 'Module.Ducker
    Private m_Nom As ClassNomData 'Module.Nom
    Private m_CrossPoint As ClassCrossPointData 'Module.CrossPoint

    ''' <summary>
    ''' Every sub-object must exist before Clear, Copy or Equal runs, because those methods call
    ''' into each one without a Nothing check.
    ''' </summary>
    Public Sub New()
        m_Volume = New ClassVolumeData()
        m_D001 = New ClassD001Data()
        m_An001 = New ClassAn001Data()
        m_Zp001 = New ClassZp001Data()
        m_Ducker = New ClassDuckerData()
        m_Nom = New ClassNomData()
        m_CrossPoint = New ClassCrossPointData()
    End Sub

    Property Priority() As Integer
        Get
            Priority = m_Priority
        End Get
        Set(ByVal Value As Integer)
            m_Priority = Value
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

    ''' <summary>
    ''' The sub-object setters store the given reference, so assigning one shares it with the
    ''' caller. Copy instead writes values into the object already held.
    ''' </summary>
    Property Volume() As ClassVolumeData
        Get
            Volume = m_Volume
        End Get
        Set(ByVal Value As ClassVolumeData)
            m_Volume = Value
        End Set
    End Property
    Property D001() As ClassD001Data
        Get
            D001 = m_D001
        End Get
        Set(ByVal Value As ClassD001Data)
            m_D001 = Value
        End Set
    End Property
    Property An001() As ClassAn001Data
        Get
            An001 = m_An001
        End Get
        Set(ByVal Value As ClassAn001Data)
            m_An001 = Value
        End Set
    End Property
    Property Zp001() As ClassZp001Data
        Get
            Zp001 = m_Zp001
        End Get
        Set(ByVal Value As ClassZp001Data)
            m_Zp001 = Value
        End Set
    End Property
    ''' <summary>
    ''' This is the default property, so input(i) reads ZpOut(i). Indices outside 0 to 3 read False
    ''' and are ignored on write.
    ''' </summary>
    Default Property ZpOut(ByVal idx As Integer) As Boolean
        Get
            If (idx >= LBound(m_ZpOut) And idx <= UBound(m_ZpOut)) Then
                ZpOut = m_ZpOut(idx)
            End If
        End Get
        Set(ByVal Value As Boolean)
            If (idx >= LBound(m_ZpOut) And idx <= UBound(m_ZpOut)) Then
                m_ZpOut(idx) = Value
            End If
        End Set
    End Property
    Property Ducker() As ClassDuckerData
        Get
            Ducker = m_Ducker
        End Get
        Set(ByVal Value As ClassDuckerData)
            m_Ducker = Value
        End Set
    End Property
    Property Nom() As ClassNomData
        Get
            Nom = m_Nom
        End Get
        Set(ByVal Value As ClassNomData)
            m_Nom = Value
        End Set
    End Property
    Property CrossPoint() As ClassCrossPointData
        Get
            CrossPoint = m_CrossPoint
        End Get
        Set(ByVal Value As ClassCrossPointData)
            m_CrossPoint = Value
        End Set
    End Property

    ''' <summary>
    ''' mdl selects the default priority: 2 gives 6 and any other value gives 7. mdl is also passed
    ''' on to the Ducker's Clear.
    ''' </summary>
    Public Sub Clear(ByVal mdl As Integer)
        Dim i As Integer


        If mdl = 2 Then
            m_Priority = 6
        Else
            m_Priority = 7
        End If

        m_Trigger = 0 'TRG1
        m_Signal = 0
        m_BusyInput = 0

        For i = 0 To 3
            m_ZpOut(i) = False 'TRG-Z1-Z4
        Next

        ' Each sub-object resets itself. Volume is cleared with the INPUT argument, and only
        ' Ducker also receives mdl.
        m_Volume.Clear(INPUT)
        m_D001.Clear()
        m_An001.Clear()
        m_Zp001.Clear()
        m_Ducker.Clear(mdl)
        m_Nom.Clear()
        m_CrossPoint.Clear()
    End Sub

    Public Sub Copy(ByRef from As ClassInputData)
        Dim i As Integer
        With from
            m_Priority = .Priority
            m_Trigger = .Trigger
            m_Signal = .Signal
            m_BusyInput = .BusyInput

            For i = 0 To 3
                m_ZpOut(i) = .ZpOut(i)
            Next

            ' Sub-objects are copied into the instances this object already owns, so no reference
            ' from the source is kept.
            m_Volume.Copy(.Volume)
            m_D001.Copy(.D001)
            m_An001.Copy(.An001)
            m_Zp001.Copy(.Zp001)
            m_Ducker.Copy(.Ducker)

            m_Nom.Copy(.Nom)
            m_CrossPoint.Copy(.CrossPoint)
        End With
    End Sub
    Public Function Equal(ByRef op As ClassInputData) As Boolean
        Dim i As Integer
        Equal = True

        With op
            ' Or is not short-circuiting, so all four pairs are compared before the single early
            ' exit.
            If ((m_Priority <> .Priority) Or _
                (m_Trigger <> .Trigger) Or _
                (m_Signal <> .Signal) Or _
                (m_BusyInput <> .BusyInput)) Then
                Equal = False
                Exit Function
            End If

            For i = 0 To 3
                If (m_ZpOut(i) <> .ZpOut(i)) Then
                    Equal = False
                    Exit Function
                End If
            Next

            ' All seven sub-object Equal calls run because Or evaluates every operand. Any False
            ' among them makes the whole input unequal.
            If (m_Volume.Equal(.Volume) = False) Or _
                (m_D001.Equal(.D001) = False) Or _
                (m_An001.Equal(.An001) = False) Or _
                (m_Zp001.Equal(.Zp001) = False) Or _
                (m_Ducker.Equal(.Ducker) = False) Or _
                (m_Nom.Equal(.Nom) = False) Or _
                (m_CrossPoint.Equal(.CrossPoint) = False) Then
                Equal = False
                Exit Function
            End If
        End With
    End Function
End Class
Public Class ClassInputsData
    ''' <summary>
    ''' The four per-input arrays share the index range 0 to 7. Clear, Copy and Equal loop over
    ''' m_Item's bounds and use that index for all four arrays, so their sizes must stay equal.
    ''' </summary>
    Private m_SlotNo(7) As Integer 'Select-Ain1-Symbol.No
    Private m_Name(7) As String 'Select-Ain1-Name
    Private m_Item(7) As ClassInputData
    Private m_StereoLink(7) As Boolean 'Priority-Stereolink
    Private m_PriorityLevel As Integer 'Priority-Level
    ''' <summary>
    ''' PowerOff is reset to 0, and it is copied and compared with the other shared settings.
    ''' </summary>
    Private m_PowerOff As Integer
    Private m_PowerOn As Integer 'Set.PowerOn
    Private m_NomAttenuation As Integer 'Set.NomAtt
    Private m_VoxReleaseTime As Integer 'Set.VOXReleaseTime

    ''' <summary>
    ''' Creates all eight ClassInputData objects up front, because Clear, Copy and Equal call
    ''' methods on each element.
    ''' </summary>
    Public Sub New()
        Dim i As Integer
        For i = LBound(m_Item) To UBound(m_Item)
            m_Item(i) = New ClassInputData()
        Next
    End Sub

    ''' <summary>
    ''' Slot that carries input idx: 0-7 for a slot, 8 for the main body, 9 for none. Out-of-range
    ''' reads give 0.
    ''' </summary>
    Property SlotNo(ByVal idx As Integer) As Integer
        Get
            If (idx >= LBound(m_SlotNo) And idx <= UBound(m_SlotNo)) Then
                SlotNo = m_SlotNo(idx)
            End If
        End Get
        Set(ByVal Value As Integer)
            If (idx >= LBound(m_SlotNo) And idx <= UBound(m_SlotNo)) Then
                m_SlotNo(idx) = Value
            End If
        End Set
    End Property
    ''' <summary>
    ''' An out-of-range read returns Nothing, the default of the String return variable.
    ''' Out-of-range writes are ignored.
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
    ''' Default property, so inputs(i) returns the ClassInputData of input i. An out-of-range read
    ''' gives Nothing. The setter stores the reference, so the slot then shares that object with the
    ''' caller, and Copy and Equal need it to be non-Nothing.
    ''' </summary>
    Default Property Item(ByVal idx As Integer) As ClassInputData
        Get
            If (idx >= LBound(m_Item) And idx <= UBound(m_Item)) Then
                Item = m_Item(idx)
            End If
        End Get
        Set(ByVal Value As ClassInputData)
            If (idx >= LBound(m_Item) And idx <= UBound(m_Item)) Then
                m_Item(idx) = Value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Indices outside 0 to 7 read False and are ignored on write.
    ''' </summary>
    Property StereoLink(ByVal idx As Integer) As Boolean
        Get
            If (idx >= LBound(m_StereoLink) And idx <= UBound(m_StereoLink)) Then
                StereoLink = m_StereoLink(idx)
            End If
        End Get
        Set(ByVal Value As Boolean)
            If (idx >= LBound(m_StereoLink) And idx <= UBound(m_StereoLink)) Then
                m_StereoLink(idx) = Value
            End If
        End Set
    End Property
    Property PriorityLevel() As Integer
        Get
            PriorityLevel = m_PriorityLevel
        End Get
        Set(ByVal Value As Integer)
            m_PriorityLevel = Value
        End Set
    End Property
    Property PowerOff() As Integer
        Get
            PowerOff = m_PowerOff
        End Get
        Set(ByVal Value As Integer)
            m_PowerOff = Value
        End Set
    End Property
    Property PowerOn() As Integer
        Get
            PowerOn = m_PowerOn
        End Get
        Set(ByVal Value As Integer)
            m_PowerOn = Value
        End Set
    End Property

    Property NomAttenuation() As Integer
        Get
            NomAttenuation = m_NomAttenuation
        End Get
        Set(ByVal Value As Integer)
            m_NomAttenuation = Value
        End Set
    End Property
    Property VoxReleaseTime() As Integer
        Get
            VoxReleaseTime = m_VoxReleaseTime
        End Get
        Set(ByVal Value As Integer)
            m_VoxReleaseTime = Value
        End Set
    End Property

    ''' <summary>
    ''' Every input gets slot 9, no stereo link and Clear(i, 6); since 6 is not 2, each input's
    ''' priority becomes 7. The shared settings then take their defaults: PriorityLevel 1, PowerOff
    ''' 0, PowerOn 32, NomAttenuation 0 and VoxReleaseTime 4.
    ''' </summary>
    Public Sub Clear()
        Dim i As Integer

        For i = LBound(m_Item) To UBound(m_Item)
            m_SlotNo(i) = 9
            m_StereoLink(i) = False
            Clear(i, 6)
        Next
        m_PriorityLevel = 1
        m_PowerOff = 0
        m_PowerOn = 32
        m_NomAttenuation = 0
        m_VoxReleaseTime = 4
    End Sub

    ''' <summary>
    ''' Resets one input and names it from its index: idx 0 gives "IN1" and idx 7 gives "IN8". An
    ''' idx outside 0 to 7 does nothing, and the slot number and stereo link are left unchanged.
    ''' </summary>
    Public Sub Clear(ByVal idx As Integer, ByVal mdl As Integer)
        If (idx >= LBound(m_Item) And idx <= UBound(m_Item)) Then
            m_Name(idx) = "IN" & CStr(idx + 1)
            m_Item(idx).Clear(mdl)
        End If
    End Sub

    Public Sub Copy(ByRef from As ClassInputsData)
        Dim i As Integer
        With from
            For i = LBound(m_Item) To UBound(m_Item)
                m_SlotNo(i) = .SlotNo(i)
                m_Name(i) = .Name(i)
                ' The source's Item(i) is read through its property and copied into the
                ' ClassInputData this set already holds, not stored by reference.
                m_Item(i).Copy(.Item(i))
                m_StereoLink(i) = .StereoLink(i)
            Next
            m_PriorityLevel = .PriorityLevel
            m_PowerOff = .PowerOff
            m_PowerOn = .PowerOn
            ' from and the With target are the same object, so these two lines read the same
            ' source as the lines above.
            m_NomAttenuation = from.NomAttenuation
            m_VoxReleaseTime = from.VoxReleaseTime
        End With
    End Sub

    ''' <summary>
    ''' Makes input idx + 1 follow input idx of a linked pair. Phantom power and Nom on/off are
    ''' cleared on the even channel before copying, so the linked odd channel also ends up with both off.
    ''' </summary>
    Public Sub CopyLinkedPair(ByVal idx As Integer)
        ' There is no bounds check: idx must be 0 to 6 so that idx + 1 is still a valid input,
        ' otherwise the array access throws IndexOutOfRangeException.
        m_Item(idx).D001.PhantomPower = False
        m_Item(idx).Nom.OnOff = False
        ' Only Volume, D001, Ducker and Nom are mirrored. Priority, Trigger, Signal, BusyInput,
        ' ZpOut, An001, Zp001 and CrossPoint of input idx + 1 keep their own values.
        m_Item(idx + 1).Volume.Copy(m_Item(idx).Volume)
        m_Item(idx + 1).D001.Copy(m_Item(idx).D001)
        m_Item(idx + 1).Ducker.Copy(m_Item(idx).Ducker)
        m_Item(idx + 1).Nom.Copy(m_Item(idx).Nom)
    End Sub

    Public Function Equal(ByRef op As ClassInputsData) As Boolean
        Dim i As Integer
        Equal = True

        With op
            For i = LBound(m_Item) To UBound(m_Item)
                ' Or evaluates every comparison, including the nested ClassInputData.Equal, before
                ' the If decides. The first input with any difference ends the loop with False.
                If ((m_SlotNo(i) <> .SlotNo(i)) Or _
                    (m_Name(i) <> .Name(i)) Or _
                    (m_Item(i).Equal(.Item(i)) = False) Or _
                    (m_StereoLink(i) <> .StereoLink(i))) Then
                    Equal = False
                    Exit Function
                End If
            Next
            ' The shared settings are compared only after all eight inputs have matched.
            If ((m_PriorityLevel <> .PriorityLevel) Or _
                (m_PowerOff <> .PowerOff) Or _
                (m_PowerOn <> .PowerOn) Or _
                (m_NomAttenuation <> .NomAttenuation) Or _
                (m_VoxReleaseTime <> .VoxReleaseTime)) Then
                Equal = False
                Exit Function
            End If
        End With
    End Function
End Class
