''' <summary>
''' Copy and paste of one channel's settings in FormFishBone. The caller points Type, Index and
''' SetData at the channel that was right-clicked; Copy keeps a copy of that channel, and Put
''' writes the copy into channel Index when it is of the same Type.
''' </summary>
Public Class ClassCopyFunction

   Private m_Type As Integer
   Private m_Index As Integer
   Private m_SetData As ClassSetData

   ''' <summary>
   ''' Type of the channel held by the last Copy, and whether there is one.
   ''' </summary>
   Private m_CopyType As Integer
   Private m_Copied As Boolean
   Private m_InputData As New ClassInputData
   Private m_OutputData As New ClassOutputData

   ''' <summary>
   ''' Get/Set Type (ModuleCommon.INPUT or OUTPUT)
   ''' </summary>
   Public Property Type() As Integer
      Get
         Return m_Type
      End Get
      Set(ByVal Value As Integer)
         m_Type = Value
      End Set
   End Property

   ''' <summary>
   ''' Get/Set Index (channel 0-7)
   ''' </summary>
   Public Property Index() As Integer
      Get
         Return m_Index
      End Get
      Set(ByVal Value As Integer)
         m_Index = Value
      End Set
   End Property

   ''' <summary>
   ''' Get/Set SetData
   ''' </summary>
   Public Property SetData() As ClassSetData
      Get
         Return m_SetData
      End Get
      Set(ByVal Value As ClassSetData)
         m_SetData = Value
      End Set
   End Property

   ''' <summary>
   ''' True once SetData is set.
   ''' </summary>
   Public ReadOnly Property EnabledCopy() As Boolean
      Get
         Return Not (m_SetData Is Nothing)
      End Get
   End Property

   ''' <summary>
   ''' True when a channel of the current Type has been copied.
   ''' </summary>
   Public ReadOnly Property EnabledPut() As Boolean
      Get
         If m_SetData Is Nothing Then Return False
         ' In mixer mode the odd channel of a linked pair is greyed in FormFishBone: it follows its partner.
         Dim linked As Boolean = If(m_Type = INPUT, m_SetData.Inputs.StereoLink(m_Index), m_SetData.Outputs.StereoLink(m_Index))
         Return m_Copied And m_CopyType = m_Type And Not (m_SetData.Mode = ClassSetData.enumMODE.Mixer And m_Index Mod 2 <> 0 And linked)
      End Get
   End Property

   ''' <summary>
   ''' Keeps a copy of channel Index of Type.
   ''' </summary>
   Public Sub Copy()
      If Not EnabledCopy Then
         Exit Sub
      End If

      Select Case m_Type
         Case INPUT
            m_InputData.Copy(m_SetData.Inputs(m_Index))
         Case OUTPUT
            m_OutputData.Copy(m_SetData.Outputs(m_Index))
         Case Else
            Exit Sub
      End Select

      m_CopyType = m_Type
      m_Copied = True
   End Sub

   ''' <summary>
   ''' Writes the copy into channel Index of Type.
   ''' </summary>
   Public Sub Put()
      If Not EnabledPut Then
         Exit Sub
      End If

      Select Case m_Type
         Case INPUT
            ' The target keeps its own trigger, signal and busy input (a cin serves one input), and
            ' its AN-001 on/off, output channel and monitor out, handed out under FormAn's exclusive control.
            With m_SetData.Inputs(m_Index)
               m_InputData.Trigger = .Trigger
               m_InputData.Signal = .Signal
               m_InputData.BusyInput = .BusyInput
               m_InputData.An001.OnOff = .An001.OnOff
               m_InputData.An001.OutputCh = .An001.OutputCh
               m_InputData.An001.MonitorOut = .An001.MonitorOut
               .Copy(m_InputData)
            End With
            ' In mixer mode a linked pair stays as FormConfig's SetInputStereoLink keeps it.
            If m_SetData.Mode = ClassSetData.enumMODE.Mixer And m_SetData.Inputs.StereoLink(m_Index) Then m_SetData.Inputs.CopyLinkedPair(m_Index)
            ' A value the target's module does not allow (PriorityNo8 on a ZP-001) is brought into its list.
            m_SetData.CheckDataInput(m_Index)
         Case OUTPUT
            m_SetData.Outputs(m_Index).Copy(m_OutputData)
            ' In mixer mode a linked pair stays as FormConfig's SetOutputStereoLink keeps it.
            If m_SetData.Mode = ClassSetData.enumMODE.Mixer And m_SetData.Outputs.StereoLink(m_Index) Then m_SetData.Outputs.CopyLinkedPair(m_Index)
      End Select
   End Sub

End Class
