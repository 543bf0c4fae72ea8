''' <summary>
''' Holds one complete device setting: the module code of each of eight slots, the mode and submode,
''' and the collections for inputs, outputs, cins, couts, remotes, keylock, events, paging and
''' scenes. The channel layout comes from the slot codes. The count helpers add the main body's
''' channels (module code 7) to each slot's, DevelopSlotSetModule writes the resulting slot into
''' every channel's SlotNo, and the *SetModule and Enabled*Ch properties read SlotNo back to decide
''' whether a channel exists. The CheckData routines repair settings that point at channels that are
''' gone, the ExclusiveControl methods take a resource away from other items when one item claims
''' it, and the CheckReserved functions report whether it is already claimed. After slot codes
''' change, DevelopSlotSetModule has to run before any check, since the input, output, cin and cout
''' tests go through the stored SlotNo values.
''' </summary>
Public Class ClassSetData

   ''' <summary>
   ''' Values of Mode. Mixer and Mixing are two names of the same value.
   ''' </summary>
   Public Enum enumMODE As Integer
      Matrix = 0
      Mixer = 1
      Mixing = 1
   End Enum

   ''' <summary>
   ''' Slot module codes by what the slot's button opens: input and output modules open the I/O
   ''' configuration, the contact expander opens the contact input/output settings. The values
   ''' are the GeneralConst.Module* codes; 7 is the main body (SlotSetModule(8)).
   ''' </summary>
   Public Enum enumSlotModule As Integer
      sendInput = 0        ' D-001: two inputs on one slot
      sendInputV = 3       ' 900 module: one input per slot
      sendExpander = 4     ' C-001
      sendOutput = 5       ' T-001
      sendNone = 6
      sendOutputV = 7      ' Main body outputs
   End Enum

   ''' <summary>
   ''' Starts in delay mode with the origin submode. Mode and SubMode are passed to
   ''' GetOutputChCount, so changing either can change how many outputs each slot yields. They also
   ''' decide which Check and ExclusiveControl rules apply.
   ''' </summary>
   Private m_Mode As Integer = GeneralConst.ModeDelay
   Private m_SubMode As Integer = GeneralConst.SubModeOrigin
   ''' <summary>
   ''' Module code of slots 0 to 7 (eight elements). Counts, channel indexes and
   ''' DevelopSlotSetModule all read it; the main body is never stored here and is always counted as
   ''' code 7.
   ''' </summary>
   Private m_SlotModule(7) As Integer

   ''' <summary>
   ''' Clear and Copy call into these objects rather than replacing them, while the property setters
   ''' below swap in a different object.
   ''' </summary>
   Private m_Inputs As New ClassInputsData
   Private m_Outputs As New ClassOutputsData
   Private m_Cins As New ClassCinsData
   Private m_Couts As New ClassCoutsData
   Private m_Remotes As New ClassRemotesData
   Private m_Keylock As New ClassKeylockData
   Private m_Events As New ClassEventsData
   Private m_Paging As New ClassPagingData
   Private m_Scenes As New ClassScenesData

   ''' <summary>
   ''' Comm is touched by neither Clear nor Copy.
   ''' </summary>
   Private m_Comm As New ClassCommData

   ''' <summary>
   ''' Zero on construction, -1 after Clear, and taken from the source by Copy.
   ''' </summary>
   Private m_SceneIndex As Integer

   ''' <summary>
   ''' Get/Set Mode
   ''' </summary>
   Public Property Mode() As Integer
      Get
         Return m_Mode
      End Get
      Set(ByVal Value As Integer)
         m_Mode = Value
      End Set
   End Property

   ''' <summary>
   ''' Get/Set SubMode
   ''' </summary>
   Public Property SubMode() As Integer
      Get
         Return m_SubMode
      End Get
      Set(ByVal Value As Integer)
         m_SubMode = Value
      End Set
   End Property

   ''' <summary>
   ''' Get/Set SlotModule
   ''' </summary>
   ''' <param name="idx">Slot No(0-7)</param>
   Default Public Property SlotModule(ByVal idx As Integer) As Integer
      Get
         ' Indexes outside 0-7 are ignored: the setter writes nothing and the getter ends without
         ' a Return, so it yields 0, the Integer default.
         If idx >= LBound(m_SlotModule) And _
            idx <= UBound(m_SlotModule) Then
            Return m_SlotModule(idx)
         End If
      End Get
      Set(ByVal Value As Integer)
         If idx >= LBound(m_SlotModule) And _
            idx <= UBound(m_SlotModule) Then
            m_SlotModule(idx) = Value
         End If
      End Set
   End Property

   ''' <summary>
   ''' Get/Set Inputs Class
   ''' </summary>
   Public Property Inputs() As ClassInputsData
      Get
         Return m_Inputs
      End Get
      Set(ByVal Value As ClassInputsData)
         m_Inputs = Value
      End Set
   End Property

   ''' <summary>
   ''' Get/Set Outputs Class
   ''' </summary>
   Public Property Outputs() As ClassOutputsData
      Get
         Return m_Outputs
      End Get
      Set(ByVal Value As ClassOutputsData)
         m_Outputs = Value
      End Set
   End Property

   ''' <summary>
   ''' Get/Set Cins Class
   ''' </summary>
   Public Property Cins() As ClassCinsData
      Get
         Return m_Cins
      End Get
      Set(ByVal Value As ClassCinsData)
         m_Cins = Value
      End Set
   End Property

   ''' <summary>
   ''' Get/Set Couts Class
   ''' </summary>
   Public Property Couts() As ClassCoutsData
      Get
         Return m_Couts
      End Get
      Set(ByVal Value As ClassCoutsData)
         m_Couts = Value
      End Set
   End Property

   ''' <summary>
   ''' Get/Set Remotes Class
   ''' </summary>
   Public Property Remotes() As ClassRemotesData
      Get
         Return m_Remotes
      End Get
      Set(ByVal Value As ClassRemotesData)
         m_Remotes = Value
      End Set
   End Property

   ''' <summary>
   ''' Get/Set Keylock Class
   ''' </summary>
   Public Property Keylock() As ClassKeylockData
      Get
         Return m_Keylock
      End Get
      Set(ByVal Value As ClassKeylockData)
         m_Keylock = Value
      End Set
   End Property

   ''' <summary>
   ''' Get/Set Events Class
   ''' </summary>
   Public Property Events() As ClassEventsData
      Get
         Return m_Events
      End Get
      Set(ByVal Value As ClassEventsData)
         m_Events = Value
      End Set
   End Property

   ''' <summary>
   ''' Get/Set Paging Class
   ''' </summary>
   Public Property Paging() As ClassPagingData
      Get
         Return m_Paging
      End Get
      Set(ByVal Value As ClassPagingData)
         m_Paging = Value
      End Set
   End Property

   ''' <summary>
   ''' Get/Set Scenes Class
   ''' </summary>
   Public Property Scenes() As ClassScenesData
      Get
         Return m_Scenes
      End Get
      Set(ByVal Value As ClassScenesData)
         m_Scenes = Value
      End Set
   End Property

   ''' <summary>
   ''' Get/Set Comm Class
   ''' </summary>
   Public Property Comm() As ClassCommData
      Get
         Return m_Comm
      End Get
      Set(ByVal Value As ClassCommData)
         m_Comm = Value
      End Set
   End Property

   ''' <summary>
   ''' Get/Set SceneIndex
   ''' </summary>
   Public Property SceneIndex() As Integer
      Get
         Return m_SceneIndex
      End Get
      Set(ByVal Value As Integer)
         m_SceneIndex = Value
      End Set
   End Property


   ''' <summary>
   ''' Get module of slot
   ''' </summary>
   Public ReadOnly Property SlotSetModule(ByVal no As Integer) As Integer
       Get
           Dim val As Integer

           ' Slots 0-7 give their stored code. Slot 8 gives 7, the code the count helpers use for
           ' the main body, and slot 9 gives 6, the value of enumSlotModule.sendNone. Any other
           ' number leaves val at 0.
           Select Case no
               Case 0 To 7
                   val = m_SlotModule(no)
               Case 8
                   val = 7
               Case 9
                   val = 6
           End Select

           Return val

       End Get
   End Property

   ''' <summary>
   ''' Get module of remote
   ''' </summary>
   Public ReadOnly Property RemoteSetModule(ByVal no As Integer) As Integer
       Get
           Dim val As Integer

           ' Remotes 0 and 1 report their Use value as their module code. Number 2 is the SlotNo
           ' that DevelopRemoteSetModule writes for zone inputs no remote carries, and it gives 6;
           ' any other number returns 0.
           Select Case no
               Case 0, 1
                   val = m_Remotes(no).Use
               Case 2
                   val = 6
           End Select

           Return val

       End Get
   End Property

    ''' <summary>
    ''' Get module of input
    ''' </summary>
    ''' <param name="idx">
    ''' idx=0 to 7:Input
    ''' </param>
    Public ReadOnly Property InputSetModule(ByVal idx As Integer) As Integer
        Get
            ' The value m_Inputs.SlotNo(idx) yields is passed through SlotSetModule as a slot index. So a
            ' value of 8 or 9 resolves to a fixed code, not to an installed slot.
            Return SlotSetModule(m_Inputs.SlotNo(idx))
        End Get
    End Property

    ''' <summary>
    ''' Get module of output
    ''' </summary>
    ''' <param name="idx">
    ''' idx=0 to 7:Output
    ''' </param>
   Public ReadOnly Property OutputSetModule(ByVal idx As Integer) As Integer
       Get
           ' Resolved like InputSetModule. A SlotNo of 8 gives the main body's code 7, which
           ' EnabledOutputCh always accepts, and 9 gives 6.
           Return SlotSetModule(m_Outputs.SlotNo(idx))
       End Get
   End Property

   ''' <summary>
   ''' Get module of cin
   ''' </summary>
   ''' <param name="idx">
   ''' idx=0 to 11:Cin
   ''' </param>
   Public ReadOnly Property CinSetModule(ByVal idx As Integer) As Integer
       Get
           ' Cin channels 0-11 resolve through the SlotNo that DevelopSlotSetModule writes from
           ' the per-slot cin counts.
           Return SlotSetModule(m_Cins.SlotNo(idx))
       End Get
   End Property

   ''' <summary>
   ''' Get module of cout
   ''' </summary>
   ''' <param name="idx">
   ''' idx=0 to 11:Cout
   ''' </param>
   Public ReadOnly Property CoutSetModule(ByVal idx As Integer) As Integer
       Get
           ' Couts resolve the same way as cins, from their own SlotNo values.
           Return SlotSetModule(m_Couts.SlotNo(idx))
       End Get
   End Property

   ''' <summary>
   ''' Get module of zmin
   ''' </summary>
   ''' <param name="idx">
   ''' idx=0 to 11:Zmin
   ''' </param>
   Public ReadOnly Property ZminSetModule(ByVal idx As Integer) As Integer
       Get
           ' ZmCins.SlotNo holds a remote number 0-1, or 2 for none, as DevelopRemoteSetModule
           ' writes it. So it is resolved through RemoteSetModule, not through SlotSetModule.
           Return RemoteSetModule(m_Remotes.ZmCins.SlotNo(idx))
       End Get
   End Property


#Region "Set module state"

   ''' <summary>
   ''' Get module count from mdl
   ''' </summary>
   Public ReadOnly Property SlotSetModuleCount(ByVal mdl As Integer) As Integer
      Get
         Dim cnt As Integer
         Dim i As Integer

         cnt = 0
         ' Only slots 0-7 are compared and the main body is never included. Asking for code 7
         ' therefore counts only slots that hold 7.
         For i = 0 To 7
            If mdl = m_SlotModule(i) Then
               cnt = cnt + 1
            End If
         Next

         Return cnt

      End Get
   End Property

#End Region


#Region "Total number of channel"

   ''' <summary>
   ''' Get total number of InputCh
   ''' </summary>
   Public ReadOnly Property SlotSetInputChCount(ByVal d As Boolean, ByVal an As Boolean, ByVal zp As Boolean, ByVal m As Boolean) As Integer
      Get
         Dim n As Integer
         Dim i As Integer
         Dim r As Integer


         ' The main body's inputs are always counted, and each flag admits one slot module kind.
         ' Example: with slot 0 holding D001 and slot 1 An001, d=True and an=False adds only slot
         ' 0's count. A slot holding any other code adds nothing, whatever GetInputChCount returns
         ' for it.
         n = GetInputChCount(7)
         For i = 0 To 7
            r = GetInputChCount(m_SlotModule(i))
            Select Case m_SlotModule(i)
               Case ModuleCommon.GeneralConst.ModuleD001
                  If d Then
                     n = n + r
                  End If

               Case ModuleCommon.GeneralConst.ModuleAn001
                  If an Then
                     n = n + r
                  End If

               Case ModuleCommon.GeneralConst.ModuleZp001
                  If zp Then
                     n = n + r
                  End If

               Case ModuleCommon.GeneralConst.ModuleM900
                  If m Then
                     n = n + r
                  End If

            End Select
         Next

         Return n

      End Get
   End Property

   ''' <summary>
   ''' Get total number of OutputCh
   ''' </summary>
   Public ReadOnly Property SlotSetOutputChCount(ByVal t As Boolean) As Integer
      Get
         Dim n As Integer
         Dim i As Integer
         Dim r As Integer

         ' The output counts take Mode and SubMode, so this total can change when either changes
         ' even though no slot does. Only T001 slots are added on top of the main body.
         n = GetOutputChCount(7, m_Mode, m_SubMode)
         For i = 0 To 7
            r = GetOutputChCount(m_SlotModule(i), m_Mode, m_SubMode)
            Select Case m_SlotModule(i)
               Case ModuleCommon.GeneralConst.ModuleT001
                  If t Then
                     n = n + r
                  End If
            End Select
         Next

         Return n

      End Get
   End Property

   ''' <summary>
   ''' Get total number of CinCh
   ''' </summary>
   Public ReadOnly Property SlotSetCinChCount(ByVal c As Boolean) As Integer
      Get
         Dim n As Integer
         Dim i As Integer
         Dim r As Integer

         ' Cin total: the main body's contacts always, plus each C001 slot's when c is True.
         n = GetCinChCount(7)
         For i = 0 To 7
            r = GetCinChCount(m_SlotModule(i))
            Select Case m_SlotModule(i)
               Case ModuleCommon.GeneralConst.ModuleC001
                  If c Then
                     n = n + r
                  End If
            End Select
         Next

         Return n

      End Get
   End Property

   ''' <summary>
   ''' Get total number of CoutCh
   ''' </summary>
   Public ReadOnly Property SlotSetCoutChCount(ByVal c As Boolean) As Integer
      Get
         Dim n As Integer
         Dim i As Integer
         Dim r As Integer

         ' Cout total, built the same way as the cin total: main body plus C001 slots when c is
         ' True.
         n = GetCoutChCount(7)
         For i = 0 To 7
            r = GetCoutChCount(m_SlotModule(i))
            Select Case m_SlotModule(i)
               Case ModuleCommon.GeneralConst.ModuleC001
                  If c Then
                     n = n + r
                  End If
            End Select
         Next

         Return n

      End Get
   End Property

   ''' <summary>
   ''' Get total number of ZminCh
   ''' </summary>
   Public ReadOnly Property RemoteSetZminChCount(ByVal zm1 As Boolean, ByVal zm2 As Boolean) As Integer
      Get
         Dim n As Integer
         Dim i As Integer
         Dim r As Integer

         ' There is no main body term: zone inputs come only from the two remotes, and a remote
         ' adds only when its Use is Zm001 or Zm002 and that kind's flag is set. n starts at 0, as
         ' every Integer local does.
         For i = 0 To 1
            r = GetZmInChCount(m_Remotes(i).Use)
            Select Case m_Remotes(i).Use
               Case ModuleCommon.GeneralConst.ModuleZm001
                  If zm1 Then
                     n = n + r
                  End If

               Case ModuleCommon.GeneralConst.ModuleZm002
                  If zm2 Then
                     n = n + r
                  End If
            End Select
         Next

         Return n

      End Get
   End Property

#End Region

#Region "Index and Total number of channel of each slot"

   ''' <summary>
   ''' Get index of input's channel numebr from idx slot
   ''' </summary>
   Public ReadOnly Property SlotSetInputChIndex(ByVal idx As Integer) As Integer
      Get
         Dim i As Integer
         Dim n As Integer

         n = 0
         If idx >= 0 And idx <= 7 Then
            ' Channels are numbered with the main body first and then slot by slot, so slot idx
            ' starts after the main body and every earlier slot. Unlike the totals above, every
            ' slot's count is added whatever its module kind. Example: main body 2 inputs, slot 0
            ' yields 2, slot 1 yields 0, so slot 2 starts at 4. An idx outside 0-7 gives 0.
            n = GetInputChCount(7)
            For i = 0 To 7
               If i = idx Then
                  Exit For
               End If
               n = n + GetInputChCount(m_SlotModule(i))
            Next
         End If

         Return n

      End Get
   End Property

   ''' <summary>
   ''' Get index of output's channel numebr from idx slot
   ''' </summary>
   Public ReadOnly Property SlotSetOutputChIndex(ByVal idx As Integer) As Integer
      Get
         Dim i As Integer
         Dim n As Integer

         n = 0
         If idx >= 0 And idx <= 7 Then
            ' Same layout for outputs, with every count taken for the current Mode and SubMode.
            n = GetOutputChCount(7, m_Mode, m_SubMode)
            For i = 0 To 7
               If i = idx Then
                  Exit For
               End If
               n = n + GetOutputChCount(m_SlotModule(i), m_Mode, m_SubMode)
            Next
         End If

         Return n

      End Get
   End Property

   ''' <summary>
   ''' Get index of cin's channel numebr from idx slot
   ''' </summary>
   Public ReadOnly Property SlotSetCinChIndex(ByVal idx As Integer) As Integer
      Get
         Dim i As Integer
         Dim n As Integer

         n = 0
         If idx >= 0 And idx <= 7 Then
            ' Same layout for cins; SlotSetCoutChIndex below repeats it for couts.
            n = GetCinChCount(7)
            For i = 0 To 7
               If i = idx Then
                  Exit For
               End If
               n = n + GetCinChCount(m_SlotModule(i))
            Next
         End If

         Return n

      End Get
   End Property

   ''' <summary>
   ''' Get index of cout's channel numebr from idx slot
   ''' </summary>
   Public ReadOnly Property SlotSetCoutChIndex(ByVal idx As Integer) As Integer
      Get
         Dim i As Integer
         Dim n As Integer

         n = 0
         If idx >= 0 And idx <= 7 Then
            n = GetCoutChCount(7)
            For i = 0 To 7
               If i = idx Then
                  Exit For
               End If
               n = n + GetCoutChCount(m_SlotModule(i))
            Next
         End If

         Return n

      End Get
   End Property

   ''' <summary>
   ''' Get index of zmin's channel numebr from idx slot
   ''' </summary>
   Public ReadOnly Property RemoteSetZminChIndex(ByVal idx As Integer) As Integer
      Get
         Dim i As Integer
         Dim n As Integer

         n = 0
         ' Remote 0's zone inputs come first, so remote 0 starts at 0 and remote 1 starts at
         ' remote 0's count. An idx outside 0-1 also gives 0.
         If idx >= 0 And idx <= 1 Then
            For i = 0 To 1
               If i = idx Then
                  Exit For
               End If
               n = n + GetZmInChCount(m_Remotes(i).Use)
            Next
         End If

         Return n

      End Get
   End Property

#End Region


#Region "Over view of data"

   ''' <summary>
   ''' Check input's channel is valid
   ''' </summary>
   Public ReadOnly Property EnabledInputCh(ByVal idx As Integer, ByVal d As Boolean, ByVal an As Boolean, ByVal zp As Boolean, ByVal m As Boolean) As Boolean
      Get
         Dim bEnable As Boolean

         bEnable = False

         ' An input is enabled only when its resolved module is one of the four input kinds and
         ' that kind's flag is set. The main body code 7, the empty code 6 and an idx outside 0-7
         ' all give False. Callers choose the kinds: event checks pass D001 and M900 only, while
         ' cin, cout and remote selections also admit Zp001.
         If idx >= 0 And idx <= 7 Then
            Select Case InputSetModule(idx)

               Case ModuleCommon.GeneralConst.ModuleD001
                  If d Then
                     bEnable = True
                  End If

               Case ModuleCommon.GeneralConst.ModuleAn001
                  If an Then
                     bEnable = True
                  End If

               Case ModuleCommon.GeneralConst.ModuleZp001
                  If zp Then
                     bEnable = True
                  End If

               Case ModuleCommon.GeneralConst.ModuleM900
                  If m Then
                     bEnable = True
                  End If

            End Select
         End If

         Return bEnable

      End Get
   End Property

   ''' <summary>
   ''' Check output's channel is valid
   ''' </summary>
   Public ReadOnly Property EnabledOutputCh(ByVal idx As Integer, ByVal t As Boolean) As Boolean
      Get
         Dim bEnable As Boolean

         bEnable = False

         If idx >= 0 And idx <= 7 Then
            Select Case OutputSetModule(idx)
               Case ModuleCommon.GeneralConst.ModuleT001
                  If t Then
                     bEnable = True
                  End If
               ' Code 7 is the main body, whose outputs count as enabled whatever t says. T001
               ' outputs need t.
               Case 7
                  bEnable = True
            End Select
         End If

         Return bEnable

      End Get
   End Property

   ''' <summary>
   ''' Check cin's channel is valid
   ''' </summary>
   Public ReadOnly Property EnabledCinCh(ByVal idx As Integer, ByVal c As Boolean) As Boolean
      Get
         Dim bEnable As Boolean

         bEnable = False

         ' Cins run 0-11. Main body contacts (code 7) are always enabled, C001 contacts only when
         ' c is True.
         If idx >= 0 And idx <= 11 Then
            Select Case CinSetModule(idx)
               Case ModuleCommon.GeneralConst.ModuleC001
                  If c Then
                     bEnable = True
                  End If
               Case 7
                  bEnable = True
            End Select
         End If

         Return bEnable

      End Get
   End Property

   ''' <summary>
   ''' Check cout's channel is valid
   ''' </summary>
   Public ReadOnly Property EnabledCoutCh(ByVal idx As Integer, ByVal c As Boolean) As Boolean
      Get
         Dim bEnable As Boolean

         bEnable = False

         If idx >= 0 And idx <= 11 Then
            Select Case CoutSetModule(idx)
               Case ModuleCommon.GeneralConst.ModuleC001
                  If c Then
                     bEnable = True
                  End If
               Case 7
                  bEnable = True
            End Select
         End If

         Return bEnable

      End Get
   End Property

   ''' <summary>
   ''' Check zmin's channel is valid
   ''' </summary>
   Public ReadOnly Property EnabledZminCh(ByVal idx As Integer, ByVal zm1 As Boolean, ByVal zm2 As Boolean) As Boolean
      Get
         Dim r As Integer
         Dim s As Integer
         Dim bEnable As Boolean

         bEnable = False

         ' Walks the remotes keeping s as the running total of zone inputs, and the first remote
         ' whose range reaches past idx owns it. Example: remote 0 yields 4 and remote 1 yields 8;
         ' idx 5 fails 5 < 4, then passes 5 < 12, so remote 1's Use and its zm flag decide. An idx
         ' at or past the total stays False.
         s = 0
         If idx >= 0 And idx <= 11 Then
            For r = 0 To 1
               s = s + GetZmInChCount(m_Remotes(r).Use)
               If idx < s Then
                  Select Case m_Remotes(r).Use
                     Case ModuleCommon.GeneralConst.ModuleZm001
                        If zm1 Then
                           bEnable = True
                        End If
                     Case ModuleCommon.GeneralConst.ModuleZm002
                        If zm2 Then
                           bEnable = True
                        End If
                  End Select
                  Exit For
               End If
            Next
         End If

         Return bEnable

      End Get
   End Property


   ''' <summary>
   ''' True when event idx can be picked as a selection by another event. It must be a real-time
   ''' event, its input must be an enabled D001 or M900 channel, and that input's priority must be
   ''' PriorityNo8. CheckDataEvent drops any selection naming an event that fails this.
   ''' </summary>
   Public ReadOnly Property EnabledSelectionEventNo(ByVal idx As Integer) As Boolean
      Get
         Dim bEnable As Boolean

         bEnable = False

         If idx >= 0 And idx <= 31 Then
            If m_Events(idx).Use = ModuleCommon.GeneralConst.EventUseRealTime Then
               If EnabledInputCh(m_Events(idx).Input, True, False, False, True) And _
                  m_Inputs(m_Events(idx).Input).Priority = ModuleCommon.GeneralConst.PriorityNo8 Then
                  bEnable = True
               End If
            End If
         End If

         Return bEnable

      End Get
   End Property


   ''' <summary>
   ''' Same test as EnabledSelectionEventNo with one more case: an event whose Use is 3 qualifies
   ''' with no input check. CheckDataEvents resets the power-on event to 32 when this returns False.
   ''' </summary>
   Public ReadOnly Property EnabledPowerOnEventNo(ByVal idx As Integer) As Boolean
      Get
         Dim bEnable As Boolean

         bEnable = False

         If idx >= 0 And idx <= 31 Then
            If m_Events(idx).Use = ModuleCommon.GeneralConst.EventUseRealTime Then
               If EnabledInputCh(m_Events(idx).Input, True, False, False, True) And _
                  m_Inputs(m_Events(idx).Input).Priority = ModuleCommon.GeneralConst.PriorityNo8 Then
                  bEnable = True
               End If
            ElseIf m_Events(idx).Use = 3 Then
               bEnable = True
            End If

         End If

         Return bEnable

      End Get
   End Property


#End Region


#Region "Clear data"

   ''' <summary>
   ''' Clear data
   ''' </summary>
   Public Sub Clear()
      Dim i As Integer

      ' Every slot is emptied and each collection clears itself. Mode, SubMode and Comm are left
      ' as they are.
      For i = LBound(m_SlotModule) To UBound(m_SlotModule)
         m_SlotModule(i) = ModuleCommon.GeneralConst.ModuleNone
      Next

      m_Inputs.Clear()
      m_Outputs.Clear()
      m_Cins.Clear()
      m_Couts.Clear()
      m_Remotes.Clear()
      m_Keylock.Clear()
      m_Events.Clear()
      m_Paging.Clear()
      m_Scenes.Clear()
      m_SceneIndex = -1
   End Sub

#End Region

#Region "Copy data"

   ''' <summary>
   ''' Copy all data
   ''' </summary>
   ''' <param name="from">Copy to "this" from</param>
   Public Sub Copy(ByRef from As ClassSetData)
      Dim i As Integer

      With from
         ' Takes the slot codes, the collections and SceneIndex from the source. Mode, SubMode and
         ' Comm are not copied.
         For i = LBound(m_SlotModule) To UBound(m_SlotModule)
            m_SlotModule(i) = .SlotModule(i)
         Next

         m_Inputs.Copy(.Inputs)
         m_Outputs.Copy(.Outputs)
         m_Cins.Copy(.Cins)
         m_Couts.Copy(.Couts)
         m_Remotes.Copy(.Remotes)
         m_Keylock.Copy(.Keylock)
         m_Events.Copy(.Events)
         m_Paging.Copy(.Paging)
         m_Scenes.Copy(.Scenes)

         m_SceneIndex = .SceneIndex
      End With
   End Sub

#End Region


#Region "Develop set module"

   ''' <summary>
   ''' Lays the channels out over the slots: the main body's channels come first, then each slot's
   ''' channels in slot order. Each channel's SlotNo gets the slot index 0-7, 8 for the main body
   ''' or 9 when no module carries it. An input whose slot changes is reset to the factory values
   ''' of its new module.
   ''' </summary>
   Public Sub DevelopSlotSetModule()
      Dim i As Integer
      Dim slot As Integer
      Dim mdl As Integer
      Dim sno() As Integer
      ' Index 8 of each count array holds the main body, matching the slot number 8 that
      ' DevelopSlotNo writes for main body channels.
      Dim inCnt(8), outCnt(8), cinCnt(8), coutCnt(8) As Integer

      ' Channels per slot 0-7, and of the main body at 8.
      For slot = 0 To 8
         ' Slot 8 stands for the main body and is counted with module code 7, as the other count
         ' helpers do.
         mdl = 7
         If slot <= 7 Then mdl = m_SlotModule(slot)
         inCnt(slot) = GetInputChCount(mdl)
         outCnt(slot) = GetOutputChCount(mdl, m_Mode, m_SubMode)
         cinCnt(slot) = GetCinChCount(mdl)
         coutCnt(slot) = GetCoutChCount(mdl)
      Next

      ' Comparing before writing is what keeps the settings of an input whose slot did not change.
      ' Clear receives the code of the new slot, so a moved input takes that module's values.
      ' Outputs, cins and couts below are only given their new SlotNo and keep their other
      ' settings.
      sno = DevelopSlotNo(7, inCnt)
      For i = 0 To 7
         If m_Inputs.SlotNo(i) <> sno(i) Then
            m_Inputs.SlotNo(i) = sno(i)
            m_Inputs.Clear(i, SlotSetModule(sno(i)))
         End If
      Next
      ' Eight outputs and twelve cins and couts are laid out; the first argument is the highest
      ' channel index.
      sno = DevelopSlotNo(7, outCnt)
      For i = 0 To 7
         m_Outputs.SlotNo(i) = sno(i)
      Next
      sno = DevelopSlotNo(11, cinCnt)
      For i = 0 To 11
         m_Cins.SlotNo(i) = sno(i)
      Next
      sno = DevelopSlotNo(11, coutCnt)
      For i = 0 To 11
         m_Couts.SlotNo(i) = sno(i)
      Next
   End Sub

   ''' <summary>
   ''' Slot number of channels 0 to last when the main body takes the first cnt(8) channels and
   ''' each slot then takes cnt(slot) in slot order, as SlotSet*ChIndex count them. A channel that
   ''' no module carries gets 9.
   ''' </summary>
   Private Function DevelopSlotNo(ByVal last As Integer, ByVal cnt() As Integer) As Integer()
      Dim sno(last) As Integer
      Dim i As Integer
      Dim n As Integer

      ' Every channel starts at 9, so any channel beyond the total of all counts stays unassigned.
      For i = 0 To last
         sno(i) = 9
      Next
      n = 0
      ' The main body is listed first, then slots 0-7, the same order the SlotSet*ChIndex
      ' properties count in. Example with last = 7: main body 2, slot 0 2, slot 1 0, slot 2 4
      ' gives 8,8,0,0,2,2,2,2.
      For Each slot As Integer In New Integer() {8, 0, 1, 2, 3, 4, 5, 6, 7}
         For i = 1 To cnt(slot)
            ' n keeps counting past last, but nothing is stored there, so an overfull layout is
            ' cut off instead of overrunning the array.
            If n <= last Then sno(n) = slot
            n = n + 1
         Next
      Next
      Return sno
   End Function

   ''' <summary>
   ''' Lays the zone contact inputs out over the two remotes, remote 0 first. Each zmin's SlotNo
   ''' gets its remote 0-1, or 2 when no remote carries it.
   ''' </summary>
   Public Sub DevelopRemoteSetModule()
      Dim i As Integer
      Dim r As Integer

      ' Every zone input starts at 2, which RemoteSetModule maps to 6, so ZminSetModule reports 6
      ' for inputs no remote covers.
      For i = 0 To 11
         m_Remotes.ZmCins.SlotNo(i) = 2
      Next
      For r = 0 To 1
         ' Remote r covers the range starting at RemoteSetZminChIndex(r) and spanning its own
         ' count; a count of 0 makes the range empty. Example: counts 4 and 8 give remote 0
         ' channels 0-3 and remote 1 channels 4-11. Channels past 11 are skipped.
         For i = RemoteSetZminChIndex(r) To RemoteSetZminChIndex(r) + GetZmInChCount(m_Remotes(r).Use) - 1
            If i <= 11 Then
               m_Remotes.ZmCins.SlotNo(i) = r
            End If
         Next
      Next
   End Sub

#End Region


#Region "Check data"

   ''' <summary>
   ''' Check all data
   ''' </summary>
   Public Sub CheckData()
      ' Inputs are checked first, then cins, couts, the remotes with their zone inputs, events and
      ' paging. Each step tests channels through the Enabled*Ch properties, which read SlotNo, so
      ' DevelopSlotSetModule needs to have run after any slot change.
      CheckDataInputs()
      CheckDataCins()
      CheckDataCouts()

      CheckDataRemotes()

      CheckDataEvents()

      CheckDataPaging()

      'Scene does not be checked
   End Sub

#End Region


#Region "Check data relation of one item for others"

   ''' <summary>
   ''' Delete remote's using volume, when select input channel on the same volume value.
   ''' </summary>
   ''' <param name="rmtidx">Remote number for ignoring</param>
   ''' <param name="inidx">Selected input channel number</param>
   Public Sub ExclusiveControlInRemoteVolume(ByVal rmtidx As Integer, _
                                             ByVal inidx As Integer)
      Dim i As Integer
      Dim objRemote As ClassRemoteData

      ' Only input channels 0-7 can be claimed. A remote other than rmtidx whose volume role
      ' points at the same input is switched to RmtUseNot; an rmtidx outside 0-1 checks both
      ' remotes.
      If inidx < 0 Or inidx > 7 Then
         Exit Sub
      End If

      For i = 0 To 1
         If i <> rmtidx Then
            objRemote = m_Remotes(i)
            With objRemote
               Select Case .Use
                  Case ModuleCommon.GeneralConst.RmtUseVolume, ModuleCommon.GeneralConst.RmtUseVolMute
                     ' Volume stores the input number offset by InputChIndex, so subtracting it
                     ' gives the channel 0-7 to compare.
                     If .Volume - ModuleCommon.GeneralConst.InputChIndex = inidx Then
                        .Use = ModuleCommon.GeneralConst.RmtUseNot
                     End If
               End Select
            End With
            objRemote = Nothing
         End If
      Next

   End Sub

   ''' <summary>
   ''' Delete An001's using out channel, when select input channel on ths same output channel value.
   ''' </summary>
   ''' <param name="inidx">Selected input channel number</param>
   ''' <param name="outidx">Selected output channel number</param>
   Public Sub ExclusiveControlOutInputOutputCh(ByVal inidx As Integer, _
                                               ByVal outidx As Integer)
      Dim i As Integer
      Dim objInput As ClassInputData

      If outidx < 0 Or outidx > 7 Then
         Exit Sub
      End If

      ' Only inputs resolved to An001 with An001 switched on are considered. One other than inidx
      ' that already sends to outidx is switched off rather than moved, and an inidx outside 0-7
      ' checks all eight.
      For i = 0 To 7
         If i <> inidx Then
            objInput = m_Inputs(i)
            With objInput
               If InputSetModule(i) = ModuleCommon.GeneralConst.ModuleAn001 And _
                  .An001.OnOff = True Then
                  If .An001.OutputCh = outidx Then
                     .An001.OnOff = False
                  End If
               End If
            End With
            objInput = Nothing
         End If
      Next

   End Sub

   ''' <summary>
   ''' Delete An001's using out channel, when select out channel for monitor output.
   ''' </summary>
   ''' <param name="outidx">Selected output channel number</param>
   Public Sub ExclusiveControlOutInputMonitorOut(ByVal outidx As Integer)
      Dim i As Integer
      Dim objInput As ClassInputData

      If outidx < 0 Or outidx > 7 Then
         Exit Sub
      End If

      ' No input is skipped here: every active An001 input monitoring outidx has its monitor
      ' output cleared.
      For i = 0 To 7
         objInput = m_Inputs(i)
         With objInput
            If InputSetModule(i) = ModuleCommon.GeneralConst.ModuleAn001 And _
               .An001.OnOff = True Then
               If .An001.MonitorOut = outidx Then
                  .An001.MonitorOut = ModuleCommon.GeneralConst.OutMonitorOutNone
               End If
            End If
         End With
         objInput = Nothing
      Next

   End Sub

   ''' <summary>
   ''' Delete cin's out channel, when select output channel on ths same output channel value.
   ''' </summary>
   ''' <param name="cinidx">Selected input channel number</param>
   ''' <param name="outidx">Selected output channel number</param>
   Public Sub ExclusiveControlOutCinChSelection(ByVal cinidx As Integer, _
                                                ByVal outidx As Integer)
      Dim i As Integer
      Dim objCin As ClassCinData


      If outidx < 0 Or outidx > 7 Then
         Exit Sub
      End If

      ' Only enabled cins other than cinidx are considered. The Use values that carry an output
      ' selection depend on the mode: Control, OneShot and Toggle in delay mode, and otherwise the
      ' two off-hook values plus the raw values 4 and 5. A match is released by setting Use to
      ' CinUseNot.
      For i = 0 To 11
         If i <> cinidx Then
            objCin = m_Cins(i)
            If EnabledCinCh(i, True) Then
               If m_Mode = ModuleCommon.GeneralConst.ModeDelay Then
                  Select Case objCin.Use
                     Case ModuleCommon.GeneralConst.CinUseControl, ModuleCommon.GeneralConst.CinUseOneShot, _
                          ModuleCommon.GeneralConst.CinUseToggle
                        ' Selection holds the output number offset by OutputChIndex. Example:
                        ' OutputChIndex + 2 points at output 2.
                        If objCin.Selection - ModuleCommon.GeneralConst.OutputChIndex = outidx Then
                           objCin.Use = ModuleCommon.GeneralConst.CinUseNot
                        End If
                  End Select
               Else
                  Select Case objCin.Use
                     Case ModuleCommon.GeneralConst.CinUseOffHookBridging, _
                          ModuleCommon.GeneralConst.CinUseOffHookMixing, 4, 5
                        If objCin.Selection - ModuleCommon.GeneralConst.OutputChIndex = outidx Then
                           objCin.Use = ModuleCommon.GeneralConst.CinUseNot
                        End If
                  End Select
               End If
            End If
            objCin = Nothing
         End If
      Next

   End Sub

   ''' <summary>
   ''' Delete coutmir's out channel, when select output channel on ths same output channel value.
   ''' </summary>
   ''' <param name="coutidx">Selected coutmir channel number</param>
   ''' <param name="outidx">Selected output channel number</param>
   Public Sub ExclusiveControlOutCoutChSelection(ByVal coutidx As Integer, _
                                                 ByVal outidx As Integer)
      Dim i As Integer
      Dim objCout As ClassCoutData

      If outidx < 0 Or outidx > 7 Then
         Exit Sub
      End If

      ' Couts claim outputs only in page mode and only through CoutUseVolTone, so other modes and
      ' uses are left untouched.
      If m_Mode = ModuleCommon.GeneralConst.ModePage Then
         For i = 0 To 11
            If i <> coutidx Then
               objCout = m_Couts(i)
               If EnabledCoutCh(i, True) Then
                  Select Case objCout.Use
                     Case ModuleCommon.GeneralConst.CoutUseVolTone
                        If objCout.Selection - ModuleCommon.GeneralConst.OutputChIndex = outidx Then
                           objCout.Use = ModuleCommon.GeneralConst.CoutUseNot
                        End If
                  End Select
               End If
               objCout = Nothing
            End If
         Next
      End If

   End Sub

   ''' <summary>
   ''' Delete cin's out channel, when select output channel on ths same output channel value.
   ''' </summary>
   ''' <param name="zminidx">Selected input channel number</param>
   ''' <param name="outidx">Selected output channel number</param>
   Public Sub ExclusiveControlOutZminChSelection(ByVal zminidx As Integer, _
                                                 ByVal outidx As Integer)
      Dim i As Integer
      Dim objZmin As ClassCinData

      If outidx < 0 Or outidx > 7 Then
         Exit Sub
      End If

      ' Same rule as for cins, applied to the remotes' twelve zone inputs, with both Zm kinds
      ' admitted. In delay mode Use values 1 and 2 carry a selection, otherwise the two off-hook
      ' values.
      For i = 0 To 11
         If i <> zminidx Then
            objZmin = m_Remotes.ZmCins(i)
            If EnabledZminCh(i, True, True) Then
               If m_Mode = ModuleCommon.GeneralConst.ModeDelay Then
                  Select Case objZmin.Use
                     Case 1, 2
                        If objZmin.Selection - ModuleCommon.GeneralConst.OutputChIndex = outidx Then
                           objZmin.Use = ModuleCommon.GeneralConst.CinUseNot
                        End If
                  End Select
               Else
                  Select Case objZmin.Use
                     Case ModuleCommon.GeneralConst.CinUseOffHookBridging, ModuleCommon.GeneralConst.CinUseOffHookMixing
                        If objZmin.Selection - ModuleCommon.GeneralConst.OutputChIndex = outidx Then
                           objZmin.Use = ModuleCommon.GeneralConst.CinUseNot
                        End If
                  End Select
               End If
            End If
            objZmin = Nothing
         End If
      Next

   End Sub

   ''' <summary>
   ''' Delete remote's using volume, when select input channel on the same volume value.
   ''' </summary>
   ''' <param name="rmtidx">Remote number for ignoring</param>
   ''' <param name="outidx">Selected input channel number</param>
   Public Sub ExclusiveControlOutRemoteVolume(ByVal rmtidx As Integer, _
                                              ByVal outidx As Integer)
      Dim i As Integer
      Dim objRemote As ClassRemoteData

      If outidx < 0 Or outidx > 7 Then
         Exit Sub
      End If

      ' Same as ExclusiveControlInRemoteVolume, but Volume is read as an output number offset by
      ' OutputChIndex.
      For i = 0 To 1
         If i <> rmtidx Then
            objRemote = m_Remotes(i)
            With objRemote
               Select Case .Use
                  Case ModuleCommon.GeneralConst.RmtUseVolume, ModuleCommon.GeneralConst.RmtUseVolMute
                     If .Volume - ModuleCommon.GeneralConst.OutputChIndex = outidx Then
                        .Use = ModuleCommon.GeneralConst.RmtUseNot
                     End If
               End Select
            End With
            objRemote = Nothing
         End If
      Next

   End Sub

   ''' <summary>
   ''' Delete paging's out channel, when using paging's setting disable.
   ''' </summary>
   ''' <param name="outidx">Selected output channel number</param>
   Public Sub ExclusiveControlOutPagingOut(ByVal outidx As Integer)
      Dim objPaging As ClassPagingData

      If outidx < 0 Or outidx > 7 Then
         Exit Sub
      End If

      ' Acts only in page mode with paging on and Disable set. Then Output(outidx) is set to 0,
      ' the value meaning no cin.
      If m_Mode <> ModuleCommon.GeneralConst.ModePage Then
         Exit Sub
      End If

      objPaging = m_Paging
      With objPaging
         If .OnOff = True Then
            If .Disable = True Then
               If .Output(outidx) <> 0 Then
                  .Output(outidx) = 0
               End If
            End If

         End If
      End With
      objPaging = Nothing
   End Sub

   ''' <summary>
   ''' Delete event's out channel, when select output channel on the same output channel value.
   ''' </summary>
   ''' <param name="eidx">Selected event number</param>
   ''' <param name="outidx">Selected output channel number</param>
   Public Sub ExclusiveControlOutEventOutput(ByVal eidx As Integer, _
                                             ByVal outidx As Integer)
      Dim i As Integer
      Dim objEvent As ClassEventData

      If outidx < 0 Or outidx > 7 Then
         Exit Sub
      End If

      ' Events exist only in delay mode with the origin submode.
      If Not (m_Mode = ModuleCommon.GeneralConst.ModeDelay) Or Not (m_SubMode = ModuleCommon.GeneralConst.SubModeOrigin) Then
         Exit Sub
      End If

      ' Each event other than eidx that is in use loses outidx from its output flags. Its other
      ' outputs stay set.
      For i = 0 To 31
         If i <> eidx Then
            objEvent = m_Events(i)
            With objEvent
               If .Use <> ModuleCommon.GeneralConst.EventUseNotUse Then
                  If .Output(outidx) = True Then
                     .Output(outidx) = False
                  End If
               End If
            End With
            objEvent = Nothing
         End If
      Next

   End Sub

   ''' <summary>
   ''' Delete paging zone's out channel, when select output channel on the same output channel value.
   ''' </summary>
   ''' <param name="zoneidx">Selected paging zone number</param>
   ''' <param name="outidx">Selected output channel number</param>
   Public Sub ExclusiveControlOutOutputPagingZone(ByVal zoneidx As Integer, _
                                                  ByVal outidx As Integer)
      Dim i As Integer
      Dim objPaging As ClassPagingData

      If outidx < 0 Or outidx > 7 Then
         Exit Sub
      End If

      If m_Mode <> ModuleCommon.GeneralConst.ModePage Then
         Exit Sub
      End If

      ' Acts only in page mode with paging on. Each zone other than zoneidx loses outidx, so after
      ' the call only zoneidx can still hold that output.
      objPaging = m_Paging
      With objPaging
         If .OnOff = True Then
            ' The caller's own zone is skipped; passing -1 releases the output from every zone.
            For i = 0 To 3
               If i <> zoneidx Then
                  If .PagingZone(i).Item(outidx) = True Then
                     .PagingZone(i).Item(outidx) = False
                  End If
               End If
            Next
         End If
      End With
      objPaging = Nothing

   End Sub

   ''' <summary>
   ''' Delete input's cin channel, when select cin channel as trigger.
   ''' </summary>
   ''' <param name="inidx">Selected input channel number</param>
   ''' <param name="cinidx">Selected cin channel number</param>
   Public Sub ExclusiveControlCinInputTrigger(ByVal inidx As Integer, _
                                              ByVal cinidx As Integer)
      Dim i As Integer
      Dim objInput As ClassInputData


      If cinidx < 0 Or cinidx > 11 Then
         Exit Sub
      End If

      ' Input triggers apply only in delay mode with a submode other than origin, the opposite of
      ' the events' gate. Outside that combination nothing is cleared.
      If Not (m_Mode = ModuleCommon.GeneralConst.ModeDelay) Or m_SubMode = ModuleCommon.GeneralConst.SubModeOrigin Then
         Exit Sub
      End If

      For i = 0 To 7
         If i <> inidx Then
            objInput = m_Inputs(i)
            With objInput
               If EnabledInputCh(i, True, False, False, True) Then
                  ' Trigger holds the cin number offset by InputTriggerC1. An enabled D001 or M900
                  ' input other than inidx triggered by the same cin falls back to
                  ' InputTriggerNotUse.
                  If .Trigger - ModuleCommon.GeneralConst.InputTriggerC1 = cinidx Then
                     .Trigger = ModuleCommon.GeneralConst.InputTriggerNotUse
                  End If
               End If
            End With
            objInput = Nothing
         End If
      Next


   End Sub

   ''' <summary>
   ''' Delete input's cin channel, when select cin channel as busyinput.
   ''' </summary>
   ''' <param name="inidx">Selected input channel number</param>
   ''' <param name="cinidx">Selected cin channel number</param>
   Public Sub ExclusiveControlCinInputBusyInput(ByVal inidx As Integer, _
                                                ByVal cinidx As Integer)
      Dim i As Integer
      Dim objInput As ClassInputData


      If cinidx < 0 Or cinidx > 11 Then
         Exit Sub
      End If

      If Not (m_Mode = ModuleCommon.GeneralConst.ModeDelay) Or m_SubMode = ModuleCommon.GeneralConst.SubModeOrigin Then
         Exit Sub
      End If

      For i = 0 To 7
         If i <> inidx Then
            objInput = m_Inputs(i)
            With objInput
               If EnabledInputCh(i, True, False, False, True) Then
                  ' Only inputs triggered from a zone input (R1-R12) are checked. For those, a
                  ' busy input on the same cin is cleared; BusyInput uses the same InputTriggerC1
                  ' offset as Trigger.
                  Select Case .Trigger
                     Case ModuleCommon.GeneralConst.InputTriggerR1 To ModuleCommon.GeneralConst.InputTriggerR12
                        If .BusyInput - ModuleCommon.GeneralConst.InputTriggerC1 = cinidx Then
                           .BusyInput = ModuleCommon.GeneralConst.TriBusyInputNotUse
                        End If
                  End Select
               End If
            End With
            objInput = Nothing
         End If
      Next


   End Sub

   ''' <summary>
   ''' Delete event's cin channel, when select cin channel as trigger.
   ''' </summary>
   ''' <param name="eidx">Selected event channel number</param>
   ''' <param name="cinidx">Selected cin channel number</param>
   Public Sub ExclusiveControlCinEventTrigger(ByVal eidx As Integer, _
                                              ByVal cinidx As Integer)
      Dim i As Integer
      Dim objEvent As ClassEventData


      If cinidx < 0 Or cinidx > 11 Then
         Exit Sub
      End If

      If Not (m_Mode = ModuleCommon.GeneralConst.ModeDelay) Or Not (m_SubMode = ModuleCommon.GeneralConst.SubModeOrigin) Then
         Exit Sub
      End If

      For i = 0 To 31
         If i <> eidx Then
            objEvent = m_Events(i)
            With objEvent
               ' A timer event is never left with InputTriggerNotUse (CheckDataEvent forces it to
               ' 2), so a timer on this cin is switched off instead. Any other event in use only
               ' loses its trigger. Events exist only in delay mode with the origin submode.
               If .Use <> ModuleCommon.GeneralConst.EventUseNotUse Then
                  If .Trigger - ModuleCommon.GeneralConst.InputTriggerC1 = cinidx Then
                     If .Use = ModuleCommon.GeneralConst.EventUseTimer Then
                        .Use = ModuleCommon.GeneralConst.EventUseNotUse
                     Else
                        .Trigger = ModuleCommon.GeneralConst.InputTriggerNotUse
                     End If
                  End If
               End If
            End With
            objEvent = Nothing
         End If
      Next


   End Sub

   ''' <summary>
   ''' Delete event's cin channel, when select cin channel as busyinput.
   ''' </summary>
   ''' <param name="eidx">Selected event channel number</param>
   ''' <param name="cinidx">Selected cin channel number</param>
   Public Sub ExclusiveControlCinEventBusyInput(ByVal eidx As Integer, _
                                                ByVal cinidx As Integer)
      Dim i As Integer
      Dim objEvent As ClassEventData


      If cinidx < 0 Or cinidx > 11 Then
         Exit Sub
      End If

      If Not (m_Mode = ModuleCommon.GeneralConst.ModeDelay) Or Not (m_SubMode = ModuleCommon.GeneralConst.SubModeOrigin) Then
         Exit Sub
      End If

      For i = 0 To 31
         If i <> eidx Then
            objEvent = m_Events(i)
            With objEvent
               ' Only real-time events with a zone trigger R1-R12 are checked, mirroring the rule
               ' for inputs.
               If .Use = ModuleCommon.GeneralConst.EventUseRealTime Then
                  Select Case .Trigger
                     Case ModuleCommon.GeneralConst.InputTriggerR1 To ModuleCommon.GeneralConst.InputTriggerR12
                        If .BusyInput - ModuleCommon.GeneralConst.InputTriggerC1 = cinidx Then
                           .BusyInput = ModuleCommon.GeneralConst.TriBusyInputNotUse
                        End If
                  End Select
               End If
            End With
            objEvent = Nothing
         End If
      Next


   End Sub

   ''' <summary>
   ''' Delete cin channel, when cin use.
   ''' </summary>
   ''' <param name="cinidx">Selected cin channel number</param>
   Public Sub ExclusiveControlCinCin(ByVal cinidx As Integer)
      Dim objCin As ClassCinData

      If cinidx < 0 Or cinidx > 11 Then
         Exit Sub
      End If

      ' The value meaning unused depends on the mode: CinUseNot in delay mode, CinUseNotUse
      ' otherwise. A cin that is not enabled is left unchanged.
      objCin = m_Cins(cinidx)
      With objCin
         If EnabledCinCh(cinidx, True) Then
            If m_Mode = ModuleCommon.GeneralConst.ModeDelay Then
               .Use = ModuleCommon.GeneralConst.CinUseNot
            Else
               .Use = ModuleCommon.GeneralConst.CinUseNotUse
            End If
         End If
      End With
      objCin = Nothing


   End Sub

   ''' <summary>
   ''' Delete paging's cin channel, when the cin channel has same out pin of paging.
   ''' </summary>
   ''' <param name="outidx">Selected out channel number</param>
   ''' <param name="cinidx">Selected cin channel number</param>
   Public Sub ExclusiveControlCinPagingOut(ByVal outidx As Integer, _
                                           ByVal cinidx As Integer)
      Dim i As Integer
      Dim objPaging As ClassPagingData

      If cinidx < 0 Or cinidx > 11 Then
         Exit Sub
      End If

      If m_Mode <> ModuleCommon.GeneralConst.ModePage Then
         Exit Sub
      End If

      ' Paging outputs hold a cin only while Disable is set. Output outidx is skipped, and an
      ' outidx of -1 clears the cin from all eight.
      If Not m_Paging.Disable Then
         Exit Sub
      End If

      objPaging = m_Paging
      With objPaging
         For i = 0 To 7
            If i <> outidx And .OnOff = True And .Disable = True Then
               ' Outputs store the cin number plus 1. Example: Output(3) = 5 names cin 4 and is
               ' cleared when cinidx is 4.
               If .Output(i) - 1 = cinidx Then
                  .Output(i) = 0
               End If
            End If
         Next
      End With
      objPaging = Nothing

   End Sub


   ''' <summary>
   ''' Delete paging zone's cin channel, when the cin channel is selected for other use.
   ''' </summary>
   ''' <param name="zoneidx">Selected paging zone number</param>
   ''' <param name="cinidx">Selected cin channel number</param>
   Public Sub ExclusiveControlCinPagingZone(ByVal zoneidx As Integer, _
                                            ByVal cinidx As Integer)
      Dim i As Integer
      Dim objPaging As ClassPagingData

      If cinidx < 0 Or cinidx > 11 Then
         Exit Sub
      End If

      If m_Mode <> ModuleCommon.GeneralConst.ModePage Then
         Exit Sub
      End If

      ' Zone slots hold a cin only while paging is on with trigger 2, as in
      ' CheckReservedCinPagingZone.
      objPaging = m_Paging
      With objPaging
         If .OnOff = True And .Trigger = 2 Then
            For i = 0 To 3
               ' Zone slots store the cin number plus 1, and 0 means no cin. The caller's own zone
               ' is skipped.
               If i <> zoneidx Then
                  If .Item(i) - 1 = cinidx Then
                     .Item(i) = 0
                  End If
               End If
            Next
         End If
      End With
      objPaging = Nothing

   End Sub


   ''' <summary>
   ''' Delete input's zmin channel, when select zmin channel as trigger.
   ''' </summary>
   ''' <param name="inidx">Selected input channel number</param>
   ''' <param name="zminidx">Selected zmin channel number</param>
   Public Sub ExclusiveControlZminInputTrigger(ByVal inidx As Integer, _
                                               ByVal zminidx As Integer)
      Dim i As Integer
      Dim objInput As ClassInputData


      If zminidx < 0 Or zminidx > 11 Then
         Exit Sub
      End If

      If Not (m_Mode = ModuleCommon.GeneralConst.ModeDelay) Or m_SubMode = ModuleCommon.GeneralConst.SubModeOrigin Then
         Exit Sub
      End If

      For i = 0 To 7
         If i <> inidx Then
            objInput = m_Inputs(i)
            With objInput
               If EnabledInputCh(i, True, False, False, True) Then
                  ' Zone inputs use the InputTriggerR1 offset instead of InputTriggerC1; the mode
                  ' gate and the enabled-input filter are those of
                  ' ExclusiveControlCinInputTrigger.
                  If .Trigger - ModuleCommon.GeneralConst.InputTriggerR1 = zminidx Then
                     .Trigger = ModuleCommon.GeneralConst.InputTriggerNotUse
                  End If
               End If
            End With
            objInput = Nothing
         End If
      Next


   End Sub


   ''' <summary>
   ''' Delete event's zmin channel, when select zmin channel as trigger.
   ''' </summary>
   ''' <param name="eidx">Selected event channel number</param>
   ''' <param name="zminidx">Selected zmin channel number</param>
   Public Sub ExclusiveControlZminEventTrigger(ByVal eidx As Integer, _
                                               ByVal zminidx As Integer)
      Dim i As Integer
      Dim objEvent As ClassEventData


      If zminidx < 0 Or zminidx > 11 Then
         Exit Sub
      End If

      If Not (m_Mode = ModuleCommon.GeneralConst.ModeDelay) Or Not (m_SubMode = ModuleCommon.GeneralConst.SubModeOrigin) Then
         Exit Sub
      End If

      For i = 0 To 31
         If i <> eidx Then
            objEvent = m_Events(i)
            With objEvent
               If .Use <> ModuleCommon.GeneralConst.EventUseNotUse Then
                  ' Mirrors ExclusiveControlCinEventTrigger with the zone offset InputTriggerR1: a
                  ' timer event is switched off, any other event only loses its trigger.
                  If .Trigger - ModuleCommon.GeneralConst.InputTriggerR1 = zminidx Then
                     If .Use = ModuleCommon.GeneralConst.EventUseTimer Then
                        .Use = ModuleCommon.GeneralConst.EventUseNotUse
                     Else
                        .Trigger = ModuleCommon.GeneralConst.InputTriggerNotUse
                     End If
                  End If
               End If
            End With
            objEvent = Nothing
         End If
      Next


   End Sub

   ''' <summary>
   ''' Delete zmin channel, when zmin channel use.
   ''' </summary>
   ''' <param name="zminidx">Selected zmin channel number</param>
   Public Sub ExclusiveControlZminZmin(ByVal zminidx As Integer)
      Dim objZmin As ClassCinData

      If zminidx < 0 Or zminidx > 11 Then
         Exit Sub
      End If

      ' The zone input is read from the remotes' collection. It must be enabled on a Zm001 or
      ' Zm002 remote, and the value meaning unused again depends on the mode.
      objZmin = m_Remotes.ZmCins(zminidx)
      With objZmin
         If EnabledZminCh(zminidx, True, True) Then
            If m_Mode = ModuleCommon.GeneralConst.ModeDelay Then
               .Use = ModuleCommon.GeneralConst.CinUseNot
            Else
               .Use = ModuleCommon.GeneralConst.CinUseNotUse
            End If
         End If
      End With
      objZmin = Nothing

   End Sub


   ''' <summary>
   ''' Check reserved function by cin channel
   ''' </summary>
   ''' <param name="cinidx">Cin channel number</param>
   Public Function CheckReservedCin(ByVal cinidx As Integer) As Boolean
      Dim bReserved As Boolean

      bReserved = False

      If cinidx < 0 Or cinidx > 11 Then
         Return bReserved
      End If

      ' A cin that is not enabled, or an index outside 0-11, is never reserved. Otherwise it is
      ' reserved whenever its Use differs from the mode's value for unused.
      If EnabledCinCh(cinidx, True) Then
         If m_Mode = ModuleCommon.GeneralConst.ModeDelay Then
            If m_Cins(cinidx).Use <> ModuleCommon.GeneralConst.CinUseNot Then
               bReserved = True
            End If
         Else
            If m_Cins(cinidx).Use <> ModuleCommon.GeneralConst.CinUseNotUse Then
               bReserved = True
            End If
         End If
      End If

      Return bReserved

   End Function

   ''' <summary>
   ''' Check reserved function by cin channel of input trigger
   ''' </summary>
   ''' <param name="cinidx">Cin channel number</param>
   Public Function CheckReservedCinInputTrigger(ByVal cinidx As Integer) As Boolean
      Dim bReserved As Boolean
      Dim i As Integer

      bReserved = False

      If cinidx < 0 Or cinidx > 11 Then
         Return bReserved
      End If

      If EnabledCinCh(cinidx, True) Then
         If m_Mode = ModuleCommon.GeneralConst.ModeDelay Then
            If m_SubMode <> ModuleCommon.GeneralConst.SubModeOrigin Then
               ' Only delay mode with a non-origin submode applies, since that is where inputs own
               ' triggers. The first enabled D001 or M900 input whose trigger names cinidx makes
               ' the cin reserved.
               For i = 0 To 7
                  If EnabledInputCh(i, True, False, False, True) Then
                     If m_Inputs(i).Trigger - ModuleCommon.GeneralConst.InputTriggerC1 = cinidx Then
                        bReserved = True
                        Exit For
                     End If
                  End If
               Next
            End If
         End If
      End If

      Return bReserved

   End Function

   ''' <summary>
   ''' Check reserved function by cin channel of input busy input
   ''' </summary>
   ''' <param name="cinidx">Cin channel number</param>
   Public Function CheckReservedCinInputBusyInput(ByVal cinidx As Integer) As Boolean
      Dim bReserved As Boolean
      Dim i As Integer

      bReserved = False

      If cinidx < 0 Or cinidx > 11 Then
         Return bReserved
      End If

      If EnabledCinCh(cinidx, True) Then
         If m_Mode = ModuleCommon.GeneralConst.ModeDelay Then
            If m_SubMode <> ModuleCommon.GeneralConst.SubModeOrigin Then
               For i = 0 To 7
                  If EnabledInputCh(i, True, False, False, True) Then
                     ' Only inputs triggered from a zone input and whose priority is not
                     ' PriorityNo8 can reserve a cin as busy input.
                     If m_Inputs(i).Trigger >= ModuleCommon.GeneralConst.InputTriggerR1 And m_Inputs(i).Trigger <= ModuleCommon.GeneralConst.InputTriggerR12 And _
                        m_Inputs(i).Priority <> ModuleCommon.GeneralConst.PriorityNo8 Then
                        If m_Inputs(i).BusyInput - ModuleCommon.GeneralConst.InputTriggerC1 = cinidx Then
                           bReserved = True
                           Exit For
                        End If
                     End If
                  End If
               Next
            End If
         End If
      End If

      Return bReserved


   End Function

   ''' <summary>
   ''' Check reserved function by cin channel of event trigger
   ''' </summary>
   ''' <param name="cinidx">Cin channel number</param>
   Public Function CheckReservedCinEventTrigger(ByVal cinidx As Integer) As Boolean
      Dim bReserved As Boolean
      Dim i As Integer

      bReserved = False

      If cinidx < 0 Or cinidx > 11 Then
         Return bReserved
      End If

      If EnabledCinCh(cinidx, True) Then
         If m_Mode = ModuleCommon.GeneralConst.ModeDelay Then
            ' Events only apply in delay mode with the origin submode, so every other mode reports
            ' False.
            If m_SubMode = ModuleCommon.GeneralConst.SubModeOrigin Then
               For i = 0 To 31
                  If m_Events(i).Use <> ModuleCommon.GeneralConst.EventUseNotUse Then
                     If m_Events(i).Trigger - ModuleCommon.GeneralConst.InputTriggerC1 = cinidx Then
                        bReserved = True
                        Exit For
                     End If
                  End If
               Next
            End If
         End If
      End If

      Return bReserved


   End Function

   ''' <summary>
   ''' Check reserved function by cin channel of event busy input
   ''' </summary>
   ''' <param name="cinidx">Cin channel number</param>
   Public Function CheckReservedCinEventBusyInput(ByVal cinidx As Integer) As Boolean
      Dim bReserved As Boolean
      Dim i As Integer

      bReserved = False

      If cinidx < 0 Or cinidx > 11 Then
         Return bReserved
      End If

      If EnabledCinCh(cinidx, True) Then
         If m_Mode = ModuleCommon.GeneralConst.ModeDelay Then
            If m_SubMode = ModuleCommon.GeneralConst.SubModeOrigin Then
               For i = 0 To 31
                  ' A busy input is reserved only by a real-time event whose input is an enabled
                  ' D001 or M900 channel, whose trigger is a zone input, and whose input's
                  ' priority is not PriorityNo8.
                  If m_Events(i).Use = ModuleCommon.GeneralConst.EventUseRealTime Then
                     If EnabledInputCh(m_Events(i).Input, True, False, False, True) Then
                        If m_Events(i).Trigger >= ModuleCommon.GeneralConst.InputTriggerR1 And m_Events(i).Trigger <= ModuleCommon.GeneralConst.InputTriggerR12 And _
                           Not (m_Inputs(m_Events(i).Input).Priority = ModuleCommon.GeneralConst.PriorityNo8) Then
                           If m_Events(i).BusyInput - ModuleCommon.GeneralConst.InputTriggerC1 = cinidx Then
                              bReserved = True
                              Exit For
                           End If
                        End If
                     End If
                  End If
               Next
            End If
         End If
      End If

      Return bReserved

   End Function

   ''' <summary>
   ''' Check reserved function by cin channel of paging zone
   ''' </summary>
   ''' <param name="cinidx">Cin channel number</param>
   Public Function CheckReservedCinPagingZone(ByVal cinidx As Integer) As Boolean
      Dim bReserved As Boolean
      Dim i As Integer

      bReserved = False

      If cinidx < 0 Or cinidx > 11 Then
         Return bReserved
      End If

      If EnabledCinCh(cinidx, True) Then
         If m_Mode = ModuleCommon.GeneralConst.ModePage Then
            If m_Paging.OnOff Then
               ' Paging must be on with trigger 2, and the paging input must also be an enabled
               ' D001 or M900 channel. The zone values are compared as cin number plus one.
               If EnabledInputCh(m_Paging.Input, True, False, False, True) And _
                  m_Paging.Trigger = 2 Then
                  For i = 0 To 3
                     If m_Paging(i) - 1 = cinidx Then
                        bReserved = True
                        Exit For
                     End If
                  Next
               End If
            End If
         End If
      End If

      Return bReserved

   End Function

   ''' <summary>
   ''' Check reserved function by cin channel of paging output
   ''' </summary>
   ''' <param name="cinidx">Cin channel number</param>
   Public Function CheckReservedCinPagingOutput(ByVal cinidx As Integer) As Boolean
      Dim bReserved As Boolean
      Dim i As Integer

      bReserved = False

      If cinidx < 0 Or cinidx > 11 Then
         Return bReserved
      End If

      If EnabledCinCh(cinidx, True) Then
         If m_Mode = ModuleCommon.GeneralConst.ModePage Then
            If m_Paging.OnOff Then
               If m_Paging.Disable Then
                  ' Only enabled outputs are searched, and only while paging is on with Disable
                  ' set; outputs also store cin plus one.
                  For i = 0 To 7
                     If EnabledOutputCh(i, True) Then
                        If m_Paging.Output(i) - 1 = cinidx Then
                           bReserved = True
                           Exit For
                        End If
                     End If
                  Next
               End If
            End If
         End If
      End If

      Return bReserved

   End Function

   ''' <summary>
   ''' Check reserved function by zmin channel
   ''' </summary>
   ''' <param name="zminidx">Zmin channel number</param>
   Public Function CheckReservedZmin(ByVal zminidx As Integer) As Boolean
      Dim bReserved As Boolean

      bReserved = False

      If zminidx < 0 Or zminidx > 11 Then
         Return bReserved
      End If

      ' Same test as CheckReservedCin, applied to the remotes' zone inputs with both Zm kinds
      ' admitted.
      If EnabledZminCh(zminidx, True, True) Then
         If m_Mode = ModuleCommon.GeneralConst.ModeDelay Then
            If m_Remotes.ZmCins(zminidx).Use <> ModuleCommon.GeneralConst.CinUseNot Then
               bReserved = True
            End If
         Else
            If m_Remotes.ZmCins(zminidx).Use <> ModuleCommon.GeneralConst.CinUseNotUse Then
               bReserved = True
            End If
         End If
      End If

      Return bReserved

   End Function


   ''' <summary>
   ''' Check reserved function by zmin channel of input trigger
   ''' </summary>
   ''' <param name="zminidx">Zmin channel number</param>
   Public Function CheckReservedZminInputTrigger(ByVal zminidx As Integer) As Boolean
      Dim bReserved As Boolean
      Dim i As Integer

      bReserved = False

      If zminidx < 0 Or zminidx > 11 Then
         Return bReserved
      End If

      If EnabledZminCh(zminidx, True, True) Then
         If m_Mode = ModuleCommon.GeneralConst.ModeDelay Then
            If m_SubMode <> ModuleCommon.GeneralConst.SubModeOrigin Then
               For i = 0 To 7
                  If EnabledInputCh(i, True, False, False, True) Then
                     ' Zone triggers are stored offset by InputTriggerR1. Example: InputTriggerR1
                     ' + 3 names zone input 3.
                     If m_Inputs(i).Trigger - ModuleCommon.GeneralConst.InputTriggerR1 = zminidx Then
                        bReserved = True
                        Exit For
                     End If
                  End If
               Next
            End If
         End If
      End If

      Return bReserved

   End Function


   ''' <summary>
   ''' Check reserved function by zmin channel of event trigger
   ''' </summary>
   ''' <param name="zminidx">Zmin channel number</param>
   Public Function CheckReservedZminEventTrigger(ByVal zminidx As Integer) As Boolean
      Dim bReserved As Boolean
      Dim i As Integer

      bReserved = False

      If zminidx < 0 Or zminidx > 11 Then
         Return bReserved
      End If

      If EnabledZminCh(zminidx, True, True) Then
         If m_Mode = ModuleCommon.GeneralConst.ModeDelay Then
            If m_SubMode = ModuleCommon.GeneralConst.SubModeOrigin Then
               For i = 0 To 31
                  If m_Events(i).Use <> ModuleCommon.GeneralConst.EventUseNotUse Then
                     If m_Events(i).Trigger - ModuleCommon.GeneralConst.InputTriggerR1 = zminidx Then
                        bReserved = True
                        Exit For
                     End If
                  End If
               Next
            End If
         End If
      End If

      Return bReserved

   End Function

#End Region

#Region "Check setting slot module"

   ''' <summary>
   ''' Empties slot idx when the module it holds breaks the placement rules below, and lays the
   ''' channels out again. An empty slot or an index outside 0-7 is left alone.
   ''' </summary>
   Public Sub CheckSlotSetModule(ByVal idx As Integer)
      Dim bChk As Boolean

      If idx < 0 Or idx > 7 Then
         Exit Sub
      End If

      ' Codes without a rule below, ModuleNone among them, keep bChk True and leave the slot
      ' unchanged.
      bChk = True
      Select Case m_SlotModule(idx)
         Case ModuleCommon.GeneralConst.ModuleD001
            bChk = CheckSlotSetModuleD001(idx)
         Case ModuleCommon.GeneralConst.ModuleAn001
            bChk = CheckSlotSetModuleAn001(idx)
         Case ModuleCommon.GeneralConst.ModuleZp001
            bChk = CheckSlotSetModuleZp001(idx)
         Case ModuleCommon.GeneralConst.ModuleM900
            bChk = CheckSlotSetModuleM900(idx)
         Case ModuleCommon.GeneralConst.ModuleC001
            bChk = CheckSlotSetModuleC001(idx)
         Case ModuleCommon.GeneralConst.ModuleT001
            bChk = CheckSlotSetModuleT001(idx)
      End Select

      If Not bChk Then
         m_SlotModule(idx) = ModuleCommon.GeneralConst.ModuleNone
         ' Emptying the slot changes the channel mapping, so the layout is rebuilt at once and
         ' DevelopSlotSetModule resets any input that moves.
         DevelopSlotSetModule()
      End If

   End Sub

   ''' <summary>
   ''' Check the idx slot's module is valid on D001
   ''' </summary>
   Private Function CheckSlotSetModuleD001(ByVal idx As Integer) As Boolean
      Dim bChk As Boolean
      Dim i As Integer


      bChk = False

      ' D001 may only sit in slots 0-3; any other slot fails at once.
      If idx < 0 Or idx > 3 Then
         Return bChk
      End If

      ' The input total counts the main body and every input kind, the module being checked
      ' included. It must stay at 8 or below, and at most four D001 may be fitted.
      If SlotSetInputChCount(True, True, True, True) <= 8 Then
         If SlotSetModuleCount(ModuleCommon.GeneralConst.ModuleD001) <= 4 Then
            ' Every slot before idx must fit the group slot 0 starts: all D001 when slot 0 is
            ' D001, D001 or An001 when slot 0 is An001. Any other module in slot 0 fails. Example:
            ' slots D001, An001, D001 fails at slot 2 because slot 1 is not D001.
            If SlotModule(0) = ModuleCommon.GeneralConst.ModuleD001 Then
               For i = 0 To (idx - 1)
                  If SlotModule(i) <> ModuleCommon.GeneralConst.ModuleD001 Then
                     Return bChk
                  End If
               Next
            ElseIf SlotModule(0) = ModuleCommon.GeneralConst.ModuleAn001 Then
               For i = 0 To (idx - 1)
                  If SlotModule(i) <> ModuleCommon.GeneralConst.ModuleD001 And _
                     SlotModule(i) <> ModuleCommon.GeneralConst.ModuleAn001 Then
                     Return bChk
                  End If
               Next
            Else
               Return bChk
            End If
            bChk = True
         End If
      End If

      Return bChk

   End Function

   ''' <summary>
   ''' Check the idx slot's module is valid on An001
   ''' </summary>
   Private Function CheckSlotSetModuleAn001(ByVal idx As Integer) As Boolean
      Dim bChk As Boolean
      Dim i As Integer


      bChk = False

      ' An001 follows the D001 rule with the roles swapped: slots 0-3 and at most two An001. When
      ' slot 0 is An001, every earlier slot must be An001; a D001 in slot 0 allows either kind
      ' before idx.
      If idx < 0 Or idx > 3 Then
         Return bChk
      End If

      If SlotSetInputChCount(True, True, True, True) <= 8 Then
         If SlotSetModuleCount(ModuleCommon.GeneralConst.ModuleAn001) <= 2 Then
            If SlotModule(0) = ModuleCommon.GeneralConst.ModuleD001 Then
               For i = 0 To (idx - 1)
                  If SlotModule(i) <> ModuleCommon.GeneralConst.ModuleD001 And _
                     SlotModule(i) <> ModuleCommon.GeneralConst.ModuleAn001 Then
                     Return bChk
                  End If
               Next
            ElseIf SlotModule(0) = ModuleCommon.GeneralConst.ModuleAn001 Then
               For i = 0 To (idx - 1)
                  If SlotModule(i) <> ModuleCommon.GeneralConst.ModuleAn001 Then
                     Return bChk
                  End If
               Next
            Else
               Return bChk
            End If
            bChk = True
         End If
      End If

      Return bChk

   End Function

   ''' <summary>
   ''' Check the idx slot's module is valid on Zp001
   ''' </summary>
   Private Function CheckSlotSetModuleZp001(ByVal idx As Integer) As Boolean
      Dim bChk As Boolean
      Dim i As Integer


      bChk = False

      ' Zp001 also needs slots 0-3 and at most 8 inputs in total, but only one may be fitted.
      If idx < 0 Or idx > 3 Then
         Return bChk
      End If

      If SlotSetInputChCount(True, True, True, True) <= 8 Then
         If SlotSetModuleCount(ModuleCommon.GeneralConst.ModuleZp001) <= 1 Then
            ' Every slot before idx must hold D001 or An001, whatever slot 0 holds. A Zp001 in
            ' slot 0 passes this loop because it is empty.
            For i = 0 To (idx - 1)
               If SlotModule(i) <> ModuleCommon.GeneralConst.ModuleD001 And _
                  SlotModule(i) <> ModuleCommon.GeneralConst.ModuleAn001 Then
                  Return bChk
               End If
            Next
            bChk = True
         End If
      End If

      Return bChk

   End Function

   ''' <summary>
   ''' Check the idx slot's module is valid on M900
   ''' </summary>
   Private Function CheckSlotSetModuleM900(ByVal idx As Integer) As Boolean
      Dim bChk As Boolean
      Dim i As Integer


      bChk = False

      ' M900 has no slot range of its own. Up to eight may be fitted while total inputs stay at 8
      ' or below, and every slot before idx must be filled.
      If SlotSetInputChCount(True, True, True, True) <= 8 Then
         If SlotSetModuleCount(ModuleCommon.GeneralConst.ModuleM900) <= 8 Then
            For i = 0 To (idx - 1)
               If SlotModule(i) = ModuleCommon.GeneralConst.ModuleNone Then
                  Return bChk
               End If
            Next
            ' In slots 4-7 the mirrored slot 7 - idx must not hold D001 or An001. Example: an M900
            ' in slot 5 fails when slot 2 holds D001.
            If idx >= 4 And idx <= 7 Then
               If SlotModule(7 - idx) = ModuleCommon.GeneralConst.ModuleD001 Or SlotModule(7 - idx) = ModuleCommon.GeneralConst.ModuleAn001 Then
                  Return bChk
               End If
            End If
            bChk = True
         End If
      End If

      Return bChk

   End Function

   ''' <summary>
   ''' Check the idx slot's module is valid on C001
   ''' </summary>
   Private Function CheckSlotSetModuleC001(ByVal idx As Integer) As Boolean
      Dim bChk As Boolean

      bChk = False

      ' C001 may go in any slot. The only limit is one C001 among slots 0-7, so idx is not
      ' consulted.
      If SlotSetModuleCount(ModuleCommon.GeneralConst.ModuleC001) > 1 Then
         Return bChk
      End If

      bChk = True

      Return bChk

   End Function

   ''' <summary>
   ''' Check the idx slot's module is valid on T001
   ''' </summary>
   Private Function CheckSlotSetModuleT001(ByVal idx As Integer) As Boolean
      Dim bChk As Boolean
      Dim i As Integer


      bChk = False

      ' T001 may only sit in slots 4-6, with at most three fitted.
      If idx < 4 Or idx > 6 Then
         Return bChk
      End If

      If SlotSetModuleCount(ModuleCommon.GeneralConst.ModuleT001) <= 3 Then
         ' T001 slots are packed from slot 4 with no gap: every slot from 4 up to idx - 1 must
         ' also be T001. Example: T001 in slot 6 fails unless slots 4 and 5 hold T001.
         For i = 4 To (idx - 1)
            If SlotModule(i) <> ModuleCommon.GeneralConst.ModuleT001 Then
               Return bChk
            End If
         Next

         ' The two network submodes reject T001 in any slot, even when placement and count are
         ' valid.
         If SubMode = ModuleCommon.GeneralConst.SubModeNetwork1 Or _
            SubMode = ModuleCommon.GeneralConst.SubModeNetwork2 Then
            Return bChk
         End If

         bChk = True
      End If

      Return bChk
   End Function

#End Region


#Region "Check data"

   Private Sub CheckDataInputs()
      Dim i As Integer

      ' The power-on input is checked only in delay mode with a non-origin submode. A value of 32
      ' is left alone, and any other value that is not an enabled D001, Zp001 or M900 input
      ' becomes 32.
      If Mode = ModuleCommon.GeneralConst.ModeDelay And Not (m_SubMode = ModuleCommon.GeneralConst.SubModeOrigin) Then
         If Not Inputs.PowerOn = 32 Then
            If Not EnabledInputCh(Inputs.PowerOn, True, False, True, True) Then
               Inputs.PowerOn = 32
            End If
         End If
      End If

      For i = 0 To 7
         CheckDataInput(i)
      Next

   End Sub

   Friend Sub CheckDataInput(ByVal idx As Integer)
      Dim mdl As Integer
      Dim objInput As ClassInputData


      ' The module is resolved once from the input's SlotNo, so the stored layout has to be
      ' current.
      mdl = InputSetModule(idx)

      objInput = Inputs(idx)

      ' A Zp001 input may not keep PriorityNo8 and is lowered to PriorityNo7. This runs in every
      ' mode.
      If mdl = ModuleCommon.GeneralConst.ModuleZp001 And _
         objInput.Priority = ModuleCommon.GeneralConst.PriorityNo8 Then
         objInput.Priority = ModuleCommon.GeneralConst.PriorityNo7
      End If

      If Mode = ModuleCommon.GeneralConst.ModeDelay And Not (m_SubMode = ModuleCommon.GeneralConst.SubModeOrigin) Then

         ' A differential trigger needs a D001 input, and a cin or zone trigger needs that channel
         ' enabled. A failure falls back to InputTriggerNotUse.
         Select Case objInput.Trigger
            Case ModuleCommon.GeneralConst.InputTriggerNotUse

            Case ModuleCommon.GeneralConst.InputTriggerDifferential
               If mdl <> ModuleCommon.GeneralConst.ModuleD001 Then
                  objInput.Trigger = ModuleCommon.GeneralConst.InputTriggerNotUse
               End If

            Case ModuleCommon.GeneralConst.InputTriggerC1 To ModuleCommon.GeneralConst.InputTriggerC12
               If Not EnabledCinCh(objInput.Trigger - ModuleCommon.GeneralConst.InputTriggerC1, True) Then
                  objInput.Trigger = ModuleCommon.GeneralConst.InputTriggerNotUse
               End If

            Case ModuleCommon.GeneralConst.InputTriggerR1 To ModuleCommon.GeneralConst.InputTriggerR12
               If Not EnabledZminCh(objInput.Trigger - ModuleCommon.GeneralConst.InputTriggerR1, True, True) Then
                  objInput.Trigger = ModuleCommon.GeneralConst.InputTriggerNotUse
               End If
         End Select

         ' The signal edge follows the trigger source: zone triggers force InputSignalLH and cin
         ' triggers force InputSignalHL. This has to run after the trigger repair above so it sees
         ' the final trigger.
         Select Case objInput.Signal
            Case ModuleCommon.GeneralConst.InputSignalHL
               If objInput.Trigger >= ModuleCommon.GeneralConst.InputTriggerR1 And _
                  objInput.Trigger <= ModuleCommon.GeneralConst.InputTriggerR12 Then
                  objInput.Signal = ModuleCommon.GeneralConst.InputSignalLH
               End If

            Case ModuleCommon.GeneralConst.InputSignalLH
               If objInput.Trigger >= ModuleCommon.GeneralConst.InputTriggerC1 And _
                  objInput.Trigger <= ModuleCommon.GeneralConst.InputTriggerC12 Then
                  objInput.Signal = ModuleCommon.GeneralConst.InputSignalHL
               End If
         End Select


         ' A cin busy input is dropped when that cin is not enabled or is the same cin as the
         ' trigger. Example: Trigger and BusyInput both InputTriggerC1 + 4 clears BusyInput.
         Select Case objInput.BusyInput
            Case ModuleCommon.GeneralConst.TriBusyInputNotUse

            Case ModuleCommon.GeneralConst.InputTriggerC1 To ModuleCommon.GeneralConst.InputTriggerC12
               If Not EnabledCinCh(objInput.BusyInput - ModuleCommon.GeneralConst.InputTriggerC1, True) Then
                  objInput.BusyInput = ModuleCommon.GeneralConst.TriBusyInputNotUse
               End If
               If objInput.Trigger - ModuleCommon.GeneralConst.InputTriggerC1 = objInput.BusyInput - ModuleCommon.GeneralConst.InputTriggerC1 Then
                  objInput.BusyInput = ModuleCommon.GeneralConst.TriBusyInputNotUse
               End If
         End Select


      End If


      ' An An001 input whose output channel is gone is pointed at output 0 and switched off. A
      ' missing monitor output is cleared to OutMonitorOutNone. This runs in every mode.
      If mdl = ModuleCommon.GeneralConst.ModuleAn001 Then
         If Not EnabledOutputCh(objInput.An001.OutputCh, True) Then
            objInput.An001.OutputCh = 0
            objInput.An001.OnOff = False
         End If

         If Not EnabledOutputCh(objInput.An001.MonitorOut, True) Then
            objInput.An001.MonitorOut = ModuleCommon.GeneralConst.OutMonitorOutNone
         End If
      End If


      ' In page mode, an active ducker on a Zp001 or M900 input has its priority set to 3 whatever
      ' it held.
      If Mode = ModuleCommon.GeneralConst.ModePage And m_Inputs(idx).Ducker.OnOff = True Then
         If mdl = ModuleCommon.GeneralConst.ModuleZp001 Or mdl = ModuleCommon.GeneralConst.ModuleM900 Then
            m_Inputs(idx).Ducker.Priority = 3
         End If
      End If


      objInput = Nothing
   End Sub

   Private Sub CheckDataCins()
      Dim i As Integer

      For i = 0 To 11
         CheckDataCin(i)
      Next

   End Sub

   Private Sub CheckDataCin(ByVal idx As Integer)
      Dim i As Integer
      Dim objCin As ClassCinData


      objCin = Cins(idx)

      ' In delay mode with the origin submode a cin cannot be a paging source and falls back to
      ' CinUseNot.
      If Mode = ModuleCommon.GeneralConst.ModeDelay Then
         If m_SubMode = ModuleCommon.GeneralConst.SubModeOrigin Then
            If objCin.Use = ModuleCommon.GeneralConst.CinUsePagingSource Then
               objCin.Use = ModuleCommon.GeneralConst.CinUseNot
            End If
         End If

         If objCin.Use = ModuleCommon.GeneralConst.CinUseControl Or _
            objCin.Use = ModuleCommon.GeneralConst.CinUseOneShot Or _
            objCin.Use = ModuleCommon.GeneralConst.CinUseToggle Then
            ' An input selection that is no longer enabled moves to the first enabled D001, Zp001
            ' or M900 input, or to CinSelectionOut1 when there is none. A missing output selection
            ' moves to CinSelectionOut1. Example: with input 0 disabled and input 1 enabled, a cin
            ' selecting a removed input 3 ends up on input 1.
            Select Case objCin.Selection
               Case ModuleCommon.GeneralConst.CinSelectionIN1 To ModuleCommon.GeneralConst.CinSelectionIN8
                  If Not EnabledInputCh(objCin.Selection - ModuleCommon.GeneralConst.InputChIndex, True, False, True, True) Then
                     objCin.Selection = ModuleCommon.GeneralConst.CinSelectionOut1
                     For i = 0 To 7
                        If EnabledInputCh(i, True, False, True, True) Then
                           objCin.Selection = i + ModuleCommon.GeneralConst.InputChIndex
                           Exit For
                        End If
                     Next
                  End If
               Case ModuleCommon.GeneralConst.CinSelectionOut1 To ModuleCommon.GeneralConst.CinSelectionOut8
                  If Not EnabledOutputCh(objCin.Selection - ModuleCommon.GeneralConst.OutputChIndex, True) Then
                     objCin.Selection = ModuleCommon.GeneralConst.CinSelectionOut1
                  End If
            End Select
         End If

         ' In delay mode Toggle and Use value 5 carry a sync out, which is dropped when its cout
         ' is not enabled. CoutSyncIndex is subtracted to get the cout number.
         If objCin.Use = ModuleCommon.GeneralConst.CinUseToggle Or _
            objCin.Use = 5 Then
            Select Case objCin.SyncOut
               Case ModuleCommon.GeneralConst.CinSyncOutNotUse
               Case ModuleCommon.GeneralConst.CinSyncOut1 To ModuleCommon.GeneralConst.CinSyncOut12
                  If Not EnabledCoutCh(objCin.SyncOut - ModuleCommon.GeneralConst.CoutSyncIndex, True) Then
                     objCin.SyncOut = ModuleCommon.GeneralConst.CinSyncOutNotUse
                  End If
            End Select
         End If
      Else
         ' Outside delay mode the selection repair covers the two off-hook uses and the raw values
         ' 4 and 5.
         If objCin.Use = ModuleCommon.GeneralConst.CinUseOffHookBridging Or _
            objCin.Use = ModuleCommon.GeneralConst.CinUseOffHookMixing Or _
            objCin.Use = 4 Or _
            objCin.Use = 5 Then
            Select Case objCin.Selection
               Case ModuleCommon.GeneralConst.CinSelectionIN1 To ModuleCommon.GeneralConst.CinSelectionIN8
                  If Not EnabledInputCh(objCin.Selection - ModuleCommon.GeneralConst.InputChIndex, True, False, True, True) Then
                     objCin.Selection = ModuleCommon.GeneralConst.CinSelectionOut1
                     For i = 0 To 7
                        If EnabledInputCh(i, True, False, True, True) Then
                           objCin.Selection = i + ModuleCommon.GeneralConst.InputChIndex
                           Exit For
                        End If
                     Next
                  End If
               Case ModuleCommon.GeneralConst.CinSelectionOut1 To ModuleCommon.GeneralConst.CinSelectionOut8
                  If Not EnabledOutputCh(objCin.Selection - ModuleCommon.GeneralConst.OutputChIndex, True) Then
                     objCin.Selection = ModuleCommon.GeneralConst.CinSelectionOut1
                  End If
            End Select
         End If

         ' Outside delay mode the sync out check covers Use values 5 and 6.
         If objCin.Use = 5 Or _
            objCin.Use = 6 Then
            Select Case objCin.SyncOut
               Case ModuleCommon.GeneralConst.CinSyncOutNotUse
               Case ModuleCommon.GeneralConst.CinSyncOut1 To ModuleCommon.GeneralConst.CinSyncOut12
                  If Not EnabledCoutCh(objCin.SyncOut - ModuleCommon.GeneralConst.CoutSyncIndex, True) Then
                     objCin.SyncOut = ModuleCommon.GeneralConst.CinSyncOutNotUse
                  End If
            End Select
         End If
      End If

      objCin = Nothing

   End Sub

   Private Sub CheckDataCouts()
      Dim i As Integer

      For i = 0 To 11
         CheckDataCout(i)
      Next

   End Sub

   Private Sub CheckDataCout(ByVal idx As Integer)
      Dim i As Integer
      Dim objCout As ClassCoutData


      objCout = Couts(idx)

      ' Couts are repaired only outside delay mode and only in CoutUseVolTone; the selection rules
      ' match those for cins.
      If Mode <> ModuleCommon.GeneralConst.ModeDelay Then
         If objCout.Use = ModuleCommon.GeneralConst.CoutUseVolTone Then
            Select Case objCout.Selection
               Case ModuleCommon.GeneralConst.CoutSelectionIN1 To ModuleCommon.GeneralConst.CoutSelectionIN8
                  If Not EnabledInputCh(objCout.Selection - ModuleCommon.GeneralConst.InputChIndex, True, False, True, True) Then
                     objCout.Selection = ModuleCommon.GeneralConst.CoutSelectionOut1
                     For i = 0 To 7
                        If EnabledInputCh(i, True, False, True, True) Then
                           objCout.Selection = i + ModuleCommon.GeneralConst.InputChIndex
                           Exit For
                        End If
                     Next
                  End If
               Case ModuleCommon.GeneralConst.CoutSelectionOut1 To ModuleCommon.GeneralConst.CoutSelectionOut8
                  If Not EnabledOutputCh(objCout.Selection - ModuleCommon.GeneralConst.OutputChIndex, True) Then
                     objCout.Selection = ModuleCommon.GeneralConst.CoutSelectionOut1
                  End If
            End Select
         End If
      End If


      objCout = Nothing
   End Sub

   Private Sub CheckDataRemotes()
      Dim i As Integer


      For i = 0 To 1
         CheckDataRemote(i)
      Next

      For i = 0 To 11
         CheckDataZmin(i)
      Next

   End Sub

   Private Sub CheckDataRemote(ByVal idx As Integer)
      Dim objRemote As ClassRemoteData


      If idx < 0 Or idx > 1 Then
         Exit Sub
      End If


      objRemote = Remotes(idx)

      ' Only volume roles are checked. A volume on an input or output that is no longer enabled
      ' switches the remote off when SubMode is 1. In any other submode it moves the volume to 8 +
      ' idx, e.g. 9 for remote 1. The output range is written as 8 To 15 and compared after
      ' subtracting OutputChIndex.
      Select Case objRemote.Use
         Case ModuleCommon.GeneralConst.RmtUseVolume, ModuleCommon.GeneralConst.RmtUseVolMute
            Select Case objRemote.Volume
               Case ModuleCommon.GeneralConst.RmtVolumeIN1 To ModuleCommon.GeneralConst.RmtVolumeIN8
                  If Not EnabledInputCh(objRemote.Volume - ModuleCommon.GeneralConst.InputChIndex, True, False, True, True) Then
                     If m_SubMode = 1 Then
                        objRemote.Use = ModuleCommon.GeneralConst.RmtUseNot
                     Else
                        objRemote.Volume = 8 + idx
                     End If
                  End If
               Case 8 To 15
                  If Not EnabledOutputCh(objRemote.Volume - ModuleCommon.GeneralConst.OutputChIndex, True) Then
                     If m_SubMode = 1 Then
                        objRemote.Use = ModuleCommon.GeneralConst.RmtUseNot
                     Else
                        objRemote.Volume = 8 + idx
                     End If
                  End If
            End Select
      End Select

      objRemote = Nothing
   End Sub

   Private Sub CheckDataZmin(ByVal idx As Integer)
      Dim j As Integer
      Dim objZmin As ClassCinData


      If idx < 0 Or idx > 11 Then
         Exit Sub
      End If

      objZmin = Remotes.ZmCins(idx)

      ' Mirrors CheckDataCin for the remotes' zone inputs. In delay mode Use values 1 and 2 carry
      ' a selection, otherwise the two off-hook values; no sync out is checked here.
      If Mode = ModuleCommon.GeneralConst.ModeDelay Then
         If m_SubMode = ModuleCommon.GeneralConst.SubModeOrigin Then
            If objZmin.Use = ModuleCommon.GeneralConst.CinUsePagingSource Then
               objZmin.Use = ModuleCommon.GeneralConst.CinUseNot
            End If
         End If

         If objZmin.Use = 1 Or _
            objZmin.Use = 2 Then
            Select Case objZmin.Selection
               Case ModuleCommon.GeneralConst.CinSelectionIN1 To ModuleCommon.GeneralConst.CinSelectionIN8
                  If Not EnabledInputCh(objZmin.Selection - ModuleCommon.GeneralConst.InputChIndex, True, False, True, True) Then
                     objZmin.Selection = ModuleCommon.GeneralConst.CinSelectionOut1
                     For j = 0 To 7
                        If EnabledInputCh(j, True, False, True, True) Then
                           objZmin.Selection = j + ModuleCommon.GeneralConst.InputChIndex
                           Exit For
                        End If
                     Next
                  End If
               Case ModuleCommon.GeneralConst.CinSelectionOut1 To ModuleCommon.GeneralConst.CinSelectionOut8
                  If Not EnabledOutputCh(objZmin.Selection - ModuleCommon.GeneralConst.OutputChIndex, True) Then
                     objZmin.Selection = ModuleCommon.GeneralConst.CinSelectionOut1
                  End If
            End Select
         End If
      Else
         If objZmin.Use = ModuleCommon.GeneralConst.CinUseOffHookBridging Or _
            objZmin.Use = ModuleCommon.GeneralConst.CinUseOffHookMixing Then
            Select Case objZmin.Selection
               Case ModuleCommon.GeneralConst.CinSelectionIN1 To ModuleCommon.GeneralConst.CinSelectionIN8
                  If Not EnabledInputCh(objZmin.Selection - ModuleCommon.GeneralConst.InputChIndex, True, False, True, True) Then
                     objZmin.Selection = ModuleCommon.GeneralConst.CinSelectionOut1
                     For j = 0 To 7
                        If EnabledInputCh(j, True, False, True, True) Then
                           objZmin.Selection = j + ModuleCommon.GeneralConst.InputChIndex
                           Exit For
                        End If
                     Next
                  End If
               Case ModuleCommon.GeneralConst.CinSelectionOut1 To ModuleCommon.GeneralConst.CinSelectionOut8
                  If Not EnabledOutputCh(objZmin.Selection - ModuleCommon.GeneralConst.OutputChIndex, True) Then
                     objZmin.Selection = ModuleCommon.GeneralConst.CinSelectionOut1
                  End If
            End Select
         End If
      End If

      objZmin = Nothing

   End Sub

   Friend Sub CheckDataEvents()
      Dim i As Integer
      Dim val As Integer

      ' The power-on event is checked only when it lies in 0-31. An event that
      ' EnabledPowerOnEventNo rejects resets it to 32.
      val = m_Events.PowerOn
      If val >= 0 And val <= 31 Then
         If Not EnabledPowerOnEventNo(m_Events.PowerOn) Then
            m_Events.PowerOn = 32
         End If
      End If


      For i = 0 To 31
         CheckDataEvent(i)
      Next


   End Sub

   Private Sub CheckDataEvent(ByVal idx As Integer)
      Dim i, j, n As Integer
      Dim objEvent As ClassEventData

      If idx < 0 Or idx > 31 Then
         Return
      End If

      objEvent = Events(idx)

      ' An event whose input is not an enabled D001 or M900 channel moves to the first input that
      ' is.
      If Not EnabledInputCh(objEvent.Input, True, False, False, True) Then
         For j = 0 To 7
            If EnabledInputCh(j, True, False, False, True) Then
               objEvent.Input = j
               Exit For
            End If
         Next
         ' When no input qualifies the For loop runs to completion, leaving j at 8, so this test
         ' sets input 0.
         If j > 7 Then
            objEvent.Input = 0
         End If
      End If

      ' The remaining repairs apply only to events in use.
      If objEvent.Use <> ModuleCommon.GeneralConst.EventUseNotUse Then
         ' A timer event always keeps a trigger. Where other events fall back to
         ' InputTriggerNotUse, a timer gets trigger 2, including one that had no trigger at all.
         Select Case objEvent.Trigger
            Case ModuleCommon.GeneralConst.InputTriggerNotUse
               If objEvent.Use = ModuleCommon.GeneralConst.EventUseTimer Then
                  objEvent.Trigger = 2
               End If

            Case ModuleCommon.GeneralConst.InputTriggerDifferential
               If InputSetModule(objEvent.Input) <> ModuleCommon.GeneralConst.ModuleD001 Then
                  If objEvent.Use = ModuleCommon.GeneralConst.EventUseTimer Then
                     objEvent.Trigger = 2
                  Else
                     objEvent.Trigger = ModuleCommon.GeneralConst.InputTriggerNotUse
                  End If
               End If

            Case ModuleCommon.GeneralConst.InputTriggerC1 To ModuleCommon.GeneralConst.InputTriggerC12
               If Not EnabledCinCh(objEvent.Trigger - ModuleCommon.GeneralConst.InputTriggerC1, True) Then
                  If objEvent.Use = ModuleCommon.GeneralConst.EventUseTimer Then
                     objEvent.Trigger = 2
                  Else
                     objEvent.Trigger = ModuleCommon.GeneralConst.InputTriggerNotUse
                  End If
               End If

            Case ModuleCommon.GeneralConst.InputTriggerR1 To ModuleCommon.GeneralConst.InputTriggerR12
               If Not EnabledZminCh(objEvent.Trigger - ModuleCommon.GeneralConst.InputTriggerR1, True, True) Then
                  If objEvent.Use = ModuleCommon.GeneralConst.EventUseTimer Then
                     objEvent.Trigger = 2
                  Else
                     objEvent.Trigger = ModuleCommon.GeneralConst.InputTriggerNotUse
                  End If
               End If
         End Select

         ' The signal edge follows the repaired trigger, as for inputs: zone triggers force LH,
         ' cin triggers force HL.
         Select Case objEvent.Signal
            Case ModuleCommon.GeneralConst.InputSignalHL
               If objEvent.Trigger >= ModuleCommon.GeneralConst.InputTriggerR1 And _
                  objEvent.Trigger <= ModuleCommon.GeneralConst.InputTriggerR12 Then
                  objEvent.Signal = ModuleCommon.GeneralConst.InputSignalLH
               End If

            Case ModuleCommon.GeneralConst.InputSignalLH
               If objEvent.Trigger >= ModuleCommon.GeneralConst.InputTriggerC1 And _
                  objEvent.Trigger <= ModuleCommon.GeneralConst.InputTriggerC12 Then
                  objEvent.Signal = ModuleCommon.GeneralConst.InputSignalHL
               End If
         End Select

         ' Same busy input rule as CheckDataInput: dropped when the cin is not enabled or equals
         ' the trigger's cin.
         Select Case objEvent.BusyInput
            Case ModuleCommon.GeneralConst.TriBusyInputNotUse

            Case ModuleCommon.GeneralConst.InputTriggerC1 To ModuleCommon.GeneralConst.InputTriggerC12
               If Not EnabledCinCh(objEvent.BusyInput - ModuleCommon.GeneralConst.InputTriggerC1, True) Then
                  objEvent.BusyInput = ModuleCommon.GeneralConst.TriBusyInputNotUse
               End If
               If objEvent.Trigger - ModuleCommon.GeneralConst.InputTriggerC1 = objEvent.BusyInput - ModuleCommon.GeneralConst.InputTriggerC1 Then
                  objEvent.BusyInput = ModuleCommon.GeneralConst.TriBusyInputNotUse
               End If
         End Select

         ' Unlike cins, whose sync out is checked only for some uses, every event in use has its
         ' sync out checked.
         Select Case objEvent.SyncOut
            Case ModuleCommon.GeneralConst.CinSyncOutNotUse

            Case ModuleCommon.GeneralConst.CinSyncOut1 To ModuleCommon.GeneralConst.CinSyncOut12
               If Not EnabledCoutCh(objEvent.SyncOut - ModuleCommon.GeneralConst.CoutSyncIndex, True) Then
                  objEvent.SyncOut = ModuleCommon.GeneralConst.CinSyncOutNotUse
               End If
         End Select

         ' Each of the four selections must name an event that EnabledSelectionEventNo accepts,
         ' after subtracting EventIDIndex. A valid selection also clears later duplicates, so the
         ' first occurrence wins. Example: events 3, 5, 3, 3 become 3, 5, none, none.
         For i = 0 To 3
            Select Case objEvent.Selection(i)
               Case ModuleCommon.GeneralConst.EventIDNotUse

               Case ModuleCommon.GeneralConst.EventIDNo1 To ModuleCommon.GeneralConst.EventIDNo32
                  If Not EnabledSelectionEventNo(objEvent.Selection(i) - ModuleCommon.GeneralConst.EventIDIndex) Then
                     objEvent.Selection(i) = ModuleCommon.GeneralConst.EventIDNotUse
                  Else
                     For n = i + 1 To 3
                        If objEvent.Selection(i) = objEvent.Selection(n) Then
                           objEvent.Selection(n) = ModuleCommon.GeneralConst.EventIDNotUse
                        End If
                     Next
                  End If
            End Select
         Next
      End If

      objEvent = Nothing
   End Sub

   ''' <summary>
   ''' Repairs the paging settings against the current slot layout. Paging exists only in page
   ''' mode. Paging is switched off when its input is not enabled; zone slots and paging outputs
   ''' that name a cin that is not enabled are cleared, and so is a sync out to a cout that is
   ''' not enabled.
   ''' </summary>
   Private Sub CheckDataPaging()
      Dim i As Integer
      Dim objPaging As ClassPagingData

      If Mode <> ModuleCommon.GeneralConst.ModePage Then
         Exit Sub
      End If

      objPaging = Paging

      With objPaging
         If .OnOff = True Then
            ' The paging input may be an enabled D001, Zp001 or M900 channel; An001 does not
            ' count.
            If Not EnabledInputCh(.Input, True, False, True, True) Then
               .OnOff = False
            End If
         End If

         ' Zone slots and paging outputs store the cin number plus 1, and 0 means no cin.
         For i = 0 To 3
            If .Item(i) <> 0 Then
               If Not EnabledCinCh(.Item(i) - 1, True) Then
                  .Item(i) = 0
               End If
            End If
         Next

         For i = 0 To 7
            If .Output(i) <> 0 Then
               If Not EnabledCinCh(.Output(i) - 1, True) Then
                  .Output(i) = 0
               End If
            End If
         Next

         Select Case .SyncOut
            Case ModuleCommon.GeneralConst.CinSyncOutNotUse

            Case ModuleCommon.GeneralConst.CinSyncOut1 To ModuleCommon.GeneralConst.CinSyncOut12
               If Not EnabledCoutCh(.SyncOut - ModuleCommon.GeneralConst.CoutSyncIndex, True) Then
                  .SyncOut = ModuleCommon.GeneralConst.CinSyncOutNotUse
               End If
         End Select
      End With

      objPaging = Nothing
   End Sub

#End Region


End Class
