''' <summary>
''' Snapshot of a ClassSetData taken when the settings were last read or written. Equal tells
''' whether the current settings still match it, which is the "unsaved changes" check. It covers
''' what ClassSetData.Copy copies: slot modules, every channel collection and SceneIndex, but not
''' Mode, SubMode or Comm.
''' </summary>
Public Class ClassCmpData

   Private m_SetData As New ClassSetData

   ''' <summary>
   ''' Takes a snapshot of from.
   ''' </summary>
   ''' <param name="from">Current settings</param>
   Public Sub Copy(ByRef from As ClassSetData)
      m_SetData.Copy(from)
   End Sub

   ''' <summary>
   ''' Returns True when op matches the snapshot.
   ''' </summary>
   ''' <param name="op">Current settings</param>
   Public Function Equal(ByRef op As ClassSetData) As Boolean
      Dim i As Integer

      With op
         For i = 0 To 7
            If m_SetData.SlotModule(i) <> .SlotModule(i) Then
               Return False
            End If
         Next

         If (m_SetData.Inputs.Equal(.Inputs) = False) Or _
            (m_SetData.Outputs.Equal(.Outputs) = False) Or _
            (m_SetData.Cins.Equal(.Cins) = False) Or _
            (m_SetData.Couts.Equal(.Couts) = False) Or _
            (m_SetData.Remotes.Equal(.Remotes) = False) Or _
            (m_SetData.Keylock.Equal(.Keylock) = False) Or _
            (m_SetData.Events.Equal(.Events) = False) Or _
            (m_SetData.Paging.Equal(.Paging) = False) Or _
            (m_SetData.Scenes.Equal(.Scenes) = False) Then
            Return False
         End If

         If m_SetData.SceneIndex <> .SceneIndex Then
            Return False
         End If
      End With

      Return True
   End Function

End Class
