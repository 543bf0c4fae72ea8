''' <summary>
''' Constants and helpers shared by the data classes and the forms. Being a module in the root
''' namespace, its members resolve unqualified, so INPUT here wins over the VB runtime's Input.
''' </summary>
Public Module ModuleCommon

#Region "Constants"

   ''' <summary>
   ''' Channel type passed to ClassVolumeData.Clear and held in ClassCopyFunction.Type.
   ''' </summary>
   Public Const INPUT As Integer = 0
   Public Const OUTPUT As Integer = 1

   ''' <summary>
   ''' Largest size a dialog may take. Forms bigger than this are shrunk to it and moved to the
   ''' screen edge.
   ''' </summary>
   Public Const SCREEN_WIDTH As Integer = 1024
   Public Const SCREEN_HEIGHT As Integer = 768

   ''' <summary>
   ''' Stored codes of ClassSetData and its collections. Several names share a value because the
   ''' same stored number is read under a matrix name and a mixer name.
   ''' </summary>
   Public Enum GeneralConst As Integer
      ' Slot module codes (ClassSetData.SlotModule). 7 is the A-9000 main body, which is never
      ' held in a slot; SlotSetModule(8) returns it.
      ModuleD001 = 0
      ModuleAn001 = 1
      ModuleZp001 = 2
      ModuleM900 = 3
      ModuleC001 = 4
      ModuleT001 = 5
      ModuleNone = 6

      ' Remote module codes (ClassRemoteData.Use): 2 ZM-9001, 3 ZM-9002.
      ModuleZm001 = 2
      ModuleZm002 = 3

      ' Mode: 0 matrix, 1 mixer.
      ModeDelay = 0
      ModePage = 1

      ' Matrix sub mode: 0 Normal, 1 Single Output, 2 BGM Page.
      SubModeOrigin = 0
      SubModeNetwork1 = 1
      SubModeNetwork2 = 2

      ' Channel selections hold 0-7 for In1-In8 and 8-15 for Out1-Out8.
      InputChIndex = 0
      OutputChIndex = 8

      ' Cin Use: 0 is the free state in both modes. Matrix: 1 VolumeUp, 2 VolumeDown, 3 Mute,
      ' 4 Power, 5 EmergencyMute, 6 BgmEnd. Mixer: 1 LoadBank, 2 VolumeUp, 3 VolumeDown, 4 ChOn,
      ' 5 ChMute, 6 EmergencyMute, 7 Power.
      CinUseNot = 0
      CinUseNotUse = 0
      CinUseControl = 1
      CinUseOneShot = 2
      CinUseToggle = 3
      CinUseOffHookBridging = 2
      CinUseOffHookMixing = 3
      CinUsePagingSource = 6

      CinSelectionIN1 = 0
      CinSelectionIN8 = 7
      CinSelectionOut1 = 8
      CinSelectionOut8 = 15

      ' Sync out holds the cout index 0-11, and 12 for Off.
      CinSyncOut1 = 0
      CinSyncOut12 = 11
      CinSyncOutNotUse = 12

      ' Cout Use: 0 None, 1 Power; mixer adds 2 LoadBank and 3 ChOn.
      CoutUseNot = 0
      CoutUseVolTone = 3

      CoutSelectionIN1 = 0
      CoutSelectionIN8 = 7
      CoutSelectionOut1 = 8
      CoutSelectionOut8 = 15

      CoutSyncIndex = 0

      ' Event selection: 0 None, 1-32 Event1-Event32.
      EventIDIndex = 1
      EventIDNo1 = 1
      EventIDNo32 = 32
      EventIDNotUse = 0

      ' Event Use: 0 None, 1 Route, 2 BgmEnd, 3 Base.
      EventUseNotUse = 0
      EventUseRealTime = 1
      EventUseTimer = 2

      ' Signal: 0 Level (cin triggers), 1 Pulse (zmin triggers).
      InputSignalLH = 1
      InputSignalHL = 0

      ' Trigger: 0 None, 1 Vox, 2-13 Cin1-Cin12, 14-25 Zmin1-Zmin12. Busy input uses the same
      ' codes up to Cin12.
      InputTriggerNotUse = 0
      InputTriggerDifferential = 1
      InputTriggerC1 = 2
      InputTriggerC12 = 13
      InputTriggerR1 = 14
      InputTriggerR12 = 25

      TriBusyInputNotUse = 0

      ' AN-001 monitor out: 0-7 Out1-Out8, 8 Off.
      OutMonitorOutNone = 8

      ' Priority holds 0-7 for priority 1-8.
      PriorityNo7 = 6
      PriorityNo8 = 7

      ' Remote Use: 0 None, 1 Remote Volume, 2 ZM-9001, 3 ZM-9002 (which also has a volume).
      RmtUseNot = 0
      RmtUseVolume = 1
      RmtUseVolMute = 3

      RmtVolumeIN1 = 0
      RmtVolumeIN8 = 7
   End Enum

   ''' <summary>
   ''' Slot module codes offered in the module lists; the same numbers as GeneralConst.Module*.
   ''' </summary>
   Public Enum enumMODULE As Integer
      D001 = 0
      AN001 = 1
      ZP001 = 2
      M900 = 3
      C001 = 4
      T001 = 5
   End Enum

#End Region

#Region "Functions"

   ''' <summary>
   ''' Returns the number at the end of a control name, so "ComboBoxUse12" gives 12. A name that
   ''' does not end in a digit gives 0.
   ''' </summary>
   Public Function GetStringNumber(ByVal name As String) As Integer
      Dim i As Integer

      i = Len(name)
      Do While i > 0
         If Not Char.IsDigit(name.Chars(i - 1)) Then
            Exit Do
         End If
         i = i - 1
      Loop

      If i = Len(name) Then
         Return 0
      End If

      Return CInt(name.Substring(i))
   End Function

   ''' <summary>
   ''' Shows FormWarning for code as a modal dialog of owner and returns the button pressed.
   ''' </summary>
   Public Function ShowWarning(ByVal code As FormWarning.enumWarning, ByVal owner As IWin32Window) As DialogResult
      Dim frm As New FormWarning
      Dim ret As DialogResult

      frm.WarningCode = code
      ret = frm.ShowDialog(owner)
      frm.Dispose()

      Return ret
   End Function

   ''' <summary>
   ''' Input channels of a module code. D-001 and AN-001 carry two channels, ZP-001 and the 900
   ''' module one. The main body (7) and the other modules carry none.
   ''' </summary>
   Public Function GetInputChCount(ByVal mdl As Integer) As Integer
      Select Case mdl
         Case GeneralConst.ModuleD001, GeneralConst.ModuleAn001
            Return 2
         Case GeneralConst.ModuleZp001, GeneralConst.ModuleM900
            Return 1
      End Select

      Return 0
   End Function

   ''' <summary>
   ''' Output channels of a module code. T-001 carries two. The main body (7) carries two, or one
   ''' in the matrix Single Output sub mode.
   ''' </summary>
   Public Function GetOutputChCount(ByVal mdl As Integer, ByVal mode As Integer, ByVal submode As Integer) As Integer
      Select Case mdl
         Case GeneralConst.ModuleT001
            Return 2
         Case 7
            If mode = GeneralConst.ModeDelay And submode = GeneralConst.SubModeNetwork1 Then
               Return 1
            End If
            Return 2
      End Select

      Return 0
   End Function

   ''' <summary>
   ''' Contact inputs of a module code: four on the main body (7), eight on C-001.
   ''' </summary>
   Public Function GetCinChCount(ByVal mdl As Integer) As Integer
      Select Case mdl
         Case 7
            Return 4
         Case GeneralConst.ModuleC001
            Return 8
      End Select

      Return 0
   End Function

   ''' <summary>
   ''' Contact outputs of a module code: four on the main body (7), eight on C-001.
   ''' </summary>
   Public Function GetCoutChCount(ByVal mdl As Integer) As Integer
      Select Case mdl
         Case 7
            Return 4
         Case GeneralConst.ModuleC001
            Return 8
      End Select

      Return 0
   End Function

   ''' <summary>
   ''' Zone contact inputs of a remote Use code: six on ZM-9001 and on ZM-9002, none otherwise.
   ''' </summary>
   Public Function GetZmInChCount(ByVal use As Integer) As Integer
      Select Case use
         Case GeneralConst.ModuleZm001, GeneralConst.ModuleZm002
            Return 6
      End Select

      Return 0
   End Function

#End Region

End Module
