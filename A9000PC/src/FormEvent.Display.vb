Imports A9000_PC.ClassA9000

Partial Public Class FormEvent
    Inherits System.Windows.Forms.Form


#Region "  Input/Output の更新 "

    '-----------------------------
    '   Output の更新
    '-----------------------------
    Private Sub UpdateOutput(ByVal eidx As Integer, ByVal oidx As Integer)
        ' There are 32 events and 8 outputs. An index outside these ranges returns without
        ' touching any indicator.
        If eidx < 0 Or eidx > 31 Then
            Exit Sub
        End If
        If oidx < 0 Or oidx > 7 Then
            Exit Sub
        End If

        ' From here on, any run-time error jumps to err_, which shows a message box and then ends
        ' the Sub. The range checks above come before this line, so an out-of-range index returns
        ' quietly and never produces a message.
        On Error GoTo err_

        ' This table is rebuilt on every call. Row is the event index and column is the output
        ' index. Control names carry the 1-based event number in two digits and then the 1-based
        ' output number. For example, (9, 2) is PictureBoxInOut103, event 10 output 3.
        Dim PictureBoxOutput(,) As PictureBox
        ' ReDim takes upper bounds, so (31, 7) gives 32 rows by 8 columns. These are exactly the
        ' ranges the guards above admit, so eidx and oidx can index the table with no further
        ' check.
        ReDim PictureBoxOutput(31, 7)
        ' Each row lists one event's eight indicators in output order. PictureBoxOutput(eidx,
        ' oidx) therefore reaches exactly one control, and no two cells hold the same control.
        PictureBoxOutput(0, 0) = PictureBoxInOut011
        PictureBoxOutput(0, 1) = PictureBoxInOut012
        PictureBoxOutput(0, 2) = PictureBoxInOut013
        PictureBoxOutput(0, 3) = PictureBoxInOut014
        PictureBoxOutput(0, 4) = PictureBoxInOut015
        PictureBoxOutput(0, 5) = PictureBoxInOut016
        PictureBoxOutput(0, 6) = PictureBoxInOut017
        PictureBoxOutput(0, 7) = PictureBoxInOut018
        PictureBoxOutput(1, 0) = PictureBoxInOut021
        PictureBoxOutput(1, 1) = PictureBoxInOut022
        PictureBoxOutput(1, 2) = PictureBoxInOut023
        PictureBoxOutput(1, 3) = PictureBoxInOut024
        PictureBoxOutput(1, 4) = PictureBoxInOut025
        PictureBoxOutput(1, 5) = PictureBoxInOut026
        PictureBoxOutput(1, 6) = PictureBoxInOut027
        PictureBoxOutput(1, 7) = PictureBoxInOut028
        PictureBoxOutput(2, 0) = PictureBoxInOut031
        PictureBoxOutput(2, 1) = PictureBoxInOut032
        PictureBoxOutput(2, 2) = PictureBoxInOut033
        PictureBoxOutput(2, 3) = PictureBoxInOut034
        PictureBoxOutput(2, 4) = PictureBoxInOut035
        PictureBoxOutput(2, 5) = PictureBoxInOut036
        PictureBoxOutput(2, 6) = PictureBoxInOut037
        PictureBoxOutput(2, 7) = PictureBoxInOut038
        PictureBoxOutput(3, 0) = PictureBoxInOut041
        PictureBoxOutput(3, 1) = PictureBoxInOut042
        PictureBoxOutput(3, 2) = PictureBoxInOut043
        PictureBoxOutput(3, 3) = PictureBoxInOut044
        PictureBoxOutput(3, 4) = PictureBoxInOut045
        PictureBoxOutput(3, 5) = PictureBoxInOut046
        PictureBoxOutput(3, 6) = PictureBoxInOut047
        PictureBoxOutput(3, 7) = PictureBoxInOut048
        PictureBoxOutput(4, 0) = PictureBoxInOut051
        PictureBoxOutput(4, 1) = PictureBoxInOut052
        PictureBoxOutput(4, 2) = PictureBoxInOut053
        PictureBoxOutput(4, 3) = PictureBoxInOut054
        PictureBoxOutput(4, 4) = PictureBoxInOut055
        PictureBoxOutput(4, 5) = PictureBoxInOut056
        PictureBoxOutput(4, 6) = PictureBoxInOut057
        PictureBoxOutput(4, 7) = PictureBoxInOut058
        PictureBoxOutput(5, 0) = PictureBoxInOut061
        PictureBoxOutput(5, 1) = PictureBoxInOut062
        PictureBoxOutput(5, 2) = PictureBoxInOut063
        PictureBoxOutput(5, 3) = PictureBoxInOut064
        PictureBoxOutput(5, 4) = PictureBoxInOut065
        PictureBoxOutput(5, 5) = PictureBoxInOut066
        PictureBoxOutput(5, 6) = PictureBoxInOut067
        PictureBoxOutput(5, 7) = PictureBoxInOut068
        PictureBoxOutput(6, 0) = PictureBoxInOut071
        PictureBoxOutput(6, 1) = PictureBoxInOut072
        PictureBoxOutput(6, 2) = PictureBoxInOut073
        PictureBoxOutput(6, 3) = PictureBoxInOut074
        PictureBoxOutput(6, 4) = PictureBoxInOut075
        PictureBoxOutput(6, 5) = PictureBoxInOut076
        PictureBoxOutput(6, 6) = PictureBoxInOut077
        PictureBoxOutput(6, 7) = PictureBoxInOut078
        PictureBoxOutput(7, 0) = PictureBoxInOut081
        PictureBoxOutput(7, 1) = PictureBoxInOut082
        PictureBoxOutput(7, 2) = PictureBoxInOut083
        PictureBoxOutput(7, 3) = PictureBoxInOut084
        PictureBoxOutput(7, 4) = PictureBoxInOut085
        PictureBoxOutput(7, 5) = PictureBoxInOut086
        PictureBoxOutput(7, 6) = PictureBoxInOut087
        PictureBoxOutput(7, 7) = PictureBoxInOut088
        PictureBoxOutput(8, 0) = PictureBoxInOut091
        PictureBoxOutput(8, 1) = PictureBoxInOut092
        PictureBoxOutput(8, 2) = PictureBoxInOut093
        PictureBoxOutput(8, 3) = PictureBoxInOut094
        PictureBoxOutput(8, 4) = PictureBoxInOut095
        PictureBoxOutput(8, 5) = PictureBoxInOut096
        PictureBoxOutput(8, 6) = PictureBoxInOut097
        PictureBoxOutput(8, 7) = PictureBoxInOut098
        PictureBoxOutput(9, 0) = PictureBoxInOut101
        PictureBoxOutput(9, 1) = PictureBoxInOut102
        PictureBoxOutput(9, 2) = PictureBoxInOut103
        PictureBoxOutput(9, 3) = PictureBoxInOut104
        PictureBoxOutput(9, 4) = PictureBoxInOut105
        PictureBoxOutput(9, 5) = PictureBoxInOut106
        PictureBoxOutput(9, 6) = PictureBoxInOut107
        PictureBoxOutput(9, 7) = PictureBoxInOut108
        PictureBoxOutput(10, 0) = PictureBoxInOut111
        PictureBoxOutput(10, 1) = PictureBoxInOut112
        PictureBoxOutput(10, 2) = PictureBoxInOut113
        PictureBoxOutput(10, 3) = PictureBoxInOut114
        PictureBoxOutput(10, 4) = PictureBoxInOut115
        PictureBoxOutput(10, 5) = PictureBoxInOut116
        PictureBoxOutput(10, 6) = PictureBoxInOut117
        PictureBoxOutput(10, 7) = PictureBoxInOut118
        PictureBoxOutput(11, 0) = PictureBoxInOut121
        PictureBoxOutput(11, 1) = PictureBoxInOut122
        PictureBoxOutput(11, 2) = PictureBoxInOut123
        PictureBoxOutput(11, 3) = PictureBoxInOut124
        PictureBoxOutput(11, 4) = PictureBoxInOut125
        PictureBoxOutput(11, 5) = PictureBoxInOut126
        PictureBoxOutput(11, 6) = PictureBoxInOut127
        PictureBoxOutput(11, 7) = PictureBoxInOut128
        PictureBoxOutput(12, 0) = PictureBoxInOut131
        PictureBoxOutput(12, 1) = PictureBoxInOut132
        PictureBoxOutput(12, 2) = PictureBoxInOut133
        PictureBoxOutput(12, 3) = PictureBoxInOut134
        PictureBoxOutput(12, 4) = PictureBoxInOut135
        PictureBoxOutput(12, 5) = PictureBoxInOut136
        PictureBoxOutput(12, 6) = PictureBoxInOut137
        PictureBoxOutput(12, 7) = PictureBoxInOut138
        PictureBoxOutput(13, 0) = PictureBoxInOut141
        PictureBoxOutput(13, 1) = PictureBoxInOut142
        PictureBoxOutput(13, 2) = PictureBoxInOut143
        PictureBoxOutput(13, 3) = PictureBoxInOut144
        PictureBoxOutput(13, 4) = PictureBoxInOut145
        PictureBoxOutput(13, 5) = PictureBoxInOut146
        PictureBoxOutput(13, 6) = PictureBoxInOut147
        PictureBoxOutput(13, 7) = PictureBoxInOut148
        PictureBoxOutput(14, 0) = PictureBoxInOut151
        PictureBoxOutput(14, 1) = PictureBoxInOut152
        PictureBoxOutput(14, 2) = PictureBoxInOut153
        PictureBoxOutput(14, 3) = PictureBoxInOut154
        PictureBoxOutput(14, 4) = PictureBoxInOut155
        PictureBoxOutput(14, 5) = PictureBoxInOut156
        PictureBoxOutput(14, 6) = PictureBoxInOut157
        PictureBoxOutput(14, 7) = PictureBoxInOut158
        PictureBoxOutput(15, 0) = PictureBoxInOut161
        PictureBoxOutput(15, 1) = PictureBoxInOut162
        PictureBoxOutput(15, 2) = PictureBoxInOut163
        PictureBoxOutput(15, 3) = PictureBoxInOut164
        PictureBoxOutput(15, 4) = PictureBoxInOut165
        PictureBoxOutput(15, 5) = PictureBoxInOut166
        PictureBoxOutput(15, 6) = PictureBoxInOut167
        PictureBoxOutput(15, 7) = PictureBoxInOut168
        PictureBoxOutput(16, 0) = PictureBoxInOut171
        PictureBoxOutput(16, 1) = PictureBoxInOut172
        PictureBoxOutput(16, 2) = PictureBoxInOut173
        PictureBoxOutput(16, 3) = PictureBoxInOut174
        PictureBoxOutput(16, 4) = PictureBoxInOut175
        PictureBoxOutput(16, 5) = PictureBoxInOut176
        PictureBoxOutput(16, 6) = PictureBoxInOut177
        PictureBoxOutput(16, 7) = PictureBoxInOut178
        PictureBoxOutput(17, 0) = PictureBoxInOut181
        PictureBoxOutput(17, 1) = PictureBoxInOut182
        PictureBoxOutput(17, 2) = PictureBoxInOut183
        PictureBoxOutput(17, 3) = PictureBoxInOut184
        PictureBoxOutput(17, 4) = PictureBoxInOut185
        PictureBoxOutput(17, 5) = PictureBoxInOut186
        PictureBoxOutput(17, 6) = PictureBoxInOut187
        PictureBoxOutput(17, 7) = PictureBoxInOut188
        PictureBoxOutput(18, 0) = PictureBoxInOut191
        PictureBoxOutput(18, 1) = PictureBoxInOut192
        PictureBoxOutput(18, 2) = PictureBoxInOut193
        PictureBoxOutput(18, 3) = PictureBoxInOut194
        PictureBoxOutput(18, 4) = PictureBoxInOut195
        PictureBoxOutput(18, 5) = PictureBoxInOut196
        PictureBoxOutput(18, 6) = PictureBoxInOut197
        PictureBoxOutput(18, 7) = PictureBoxInOut198
        PictureBoxOutput(19, 0) = PictureBoxInOut201
        PictureBoxOutput(19, 1) = PictureBoxInOut202
        PictureBoxOutput(19, 2) = PictureBoxInOut203
        PictureBoxOutput(19, 3) = PictureBoxInOut204
        PictureBoxOutput(19, 4) = PictureBoxInOut205
        PictureBoxOutput(19, 5) = PictureBoxInOut206
        PictureBoxOutput(19, 6) = PictureBoxInOut207
        PictureBoxOutput(19, 7) = PictureBoxInOut208
        PictureBoxOutput(20, 0) = PictureBoxInOut211
        PictureBoxOutput(20, 1) = PictureBoxInOut212
        PictureBoxOutput(20, 2) = PictureBoxInOut213
        PictureBoxOutput(20, 3) = PictureBoxInOut214
        PictureBoxOutput(20, 4) = PictureBoxInOut215
        PictureBoxOutput(20, 5) = PictureBoxInOut216
        PictureBoxOutput(20, 6) = PictureBoxInOut217
        PictureBoxOutput(20, 7) = PictureBoxInOut218
        PictureBoxOutput(21, 0) = PictureBoxInOut221
        PictureBoxOutput(21, 1) = PictureBoxInOut222
        PictureBoxOutput(21, 2) = PictureBoxInOut223
        PictureBoxOutput(21, 3) = PictureBoxInOut224
        PictureBoxOutput(21, 4) = PictureBoxInOut225
        PictureBoxOutput(21, 5) = PictureBoxInOut226
        PictureBoxOutput(21, 6) = PictureBoxInOut227
        PictureBoxOutput(21, 7) = PictureBoxInOut228
        PictureBoxOutput(22, 0) = PictureBoxInOut231
        PictureBoxOutput(22, 1) = PictureBoxInOut232
        PictureBoxOutput(22, 2) = PictureBoxInOut233
        PictureBoxOutput(22, 3) = PictureBoxInOut234
        PictureBoxOutput(22, 4) = PictureBoxInOut235
        PictureBoxOutput(22, 5) = PictureBoxInOut236
        PictureBoxOutput(22, 6) = PictureBoxInOut237
        PictureBoxOutput(22, 7) = PictureBoxInOut238
        PictureBoxOutput(23, 0) = PictureBoxInOut241
        PictureBoxOutput(23, 1) = PictureBoxInOut242
        PictureBoxOutput(23, 2) = PictureBoxInOut243
        PictureBoxOutput(23, 3) = PictureBoxInOut244
        PictureBoxOutput(23, 4) = PictureBoxInOut245
        PictureBoxOutput(23, 5) = PictureBoxInOut246
        PictureBoxOutput(23, 6) = PictureBoxInOut247
        PictureBoxOutput(23, 7) = PictureBoxInOut248
        PictureBoxOutput(24, 0) = PictureBoxInOut251
        PictureBoxOutput(24, 1) = PictureBoxInOut252
        PictureBoxOutput(24, 2) = PictureBoxInOut253
        PictureBoxOutput(24, 3) = PictureBoxInOut254
        PictureBoxOutput(24, 4) = PictureBoxInOut255
        PictureBoxOutput(24, 5) = PictureBoxInOut256
        PictureBoxOutput(24, 6) = PictureBoxInOut257
        PictureBoxOutput(24, 7) = PictureBoxInOut258
        PictureBoxOutput(25, 0) = PictureBoxInOut261
        PictureBoxOutput(25, 1) = PictureBoxInOut262
        PictureBoxOutput(25, 2) = PictureBoxInOut263
        PictureBoxOutput(25, 3) = PictureBoxInOut264
        PictureBoxOutput(25, 4) = PictureBoxInOut265
        PictureBoxOutput(25, 5) = PictureBoxInOut266
        PictureBoxOutput(25, 6) = PictureBoxInOut267
        PictureBoxOutput(25, 7) = PictureBoxInOut268
        PictureBoxOutput(26, 0) = PictureBoxInOut271
        PictureBoxOutput(26, 1) = PictureBoxInOut272
        PictureBoxOutput(26, 2) = PictureBoxInOut273
        PictureBoxOutput(26, 3) = PictureBoxInOut274
        PictureBoxOutput(26, 4) = PictureBoxInOut275
        PictureBoxOutput(26, 5) = PictureBoxInOut276
        PictureBoxOutput(26, 6) = PictureBoxInOut277
        PictureBoxOutput(26, 7) = PictureBoxInOut278
        PictureBoxOutput(27, 0) = PictureBoxInOut281
        PictureBoxOutput(27, 1) = PictureBoxInOut282
        PictureBoxOutput(27, 2) = PictureBoxInOut283
        PictureBoxOutput(27, 3) = PictureBoxInOut284
        PictureBoxOutput(27, 4) = PictureBoxInOut285
        PictureBoxOutput(27, 5) = PictureBoxInOut286
        PictureBoxOutput(27, 6) = PictureBoxInOut287
        PictureBoxOutput(27, 7) = PictureBoxInOut288
        PictureBoxOutput(28, 0) = PictureBoxInOut291
        PictureBoxOutput(28, 1) = PictureBoxInOut292
        PictureBoxOutput(28, 2) = PictureBoxInOut293
        PictureBoxOutput(28, 3) = PictureBoxInOut294
        PictureBoxOutput(28, 4) = PictureBoxInOut295
        PictureBoxOutput(28, 5) = PictureBoxInOut296
        PictureBoxOutput(28, 6) = PictureBoxInOut297
        PictureBoxOutput(28, 7) = PictureBoxInOut298
        PictureBoxOutput(29, 0) = PictureBoxInOut301
        PictureBoxOutput(29, 1) = PictureBoxInOut302
        PictureBoxOutput(29, 2) = PictureBoxInOut303
        PictureBoxOutput(29, 3) = PictureBoxInOut304
        PictureBoxOutput(29, 4) = PictureBoxInOut305
        PictureBoxOutput(29, 5) = PictureBoxInOut306
        PictureBoxOutput(29, 6) = PictureBoxInOut307
        PictureBoxOutput(29, 7) = PictureBoxInOut308
        PictureBoxOutput(30, 0) = PictureBoxInOut311
        PictureBoxOutput(30, 1) = PictureBoxInOut312
        PictureBoxOutput(30, 2) = PictureBoxInOut313
        PictureBoxOutput(30, 3) = PictureBoxInOut314
        PictureBoxOutput(30, 4) = PictureBoxInOut315
        PictureBoxOutput(30, 5) = PictureBoxInOut316
        PictureBoxOutput(30, 6) = PictureBoxInOut317
        PictureBoxOutput(30, 7) = PictureBoxInOut318
        PictureBoxOutput(31, 0) = PictureBoxInOut321
        PictureBoxOutput(31, 1) = PictureBoxInOut322
        PictureBoxOutput(31, 2) = PictureBoxInOut323
        PictureBoxOutput(31, 3) = PictureBoxInOut324
        PictureBoxOutput(31, 4) = PictureBoxInOut325
        PictureBoxOutput(31, 5) = PictureBoxInOut326
        PictureBoxOutput(31, 6) = PictureBoxInOut327
        PictureBoxOutput(31, 7) = PictureBoxInOut328


        ' Indicators default to hidden and are shown only for an event whose Use is 1.
        Dim flg_visible As Boolean = False

        ' Use is read from the shared m_SetData, not from any control. The indicator shows
        ' whatever is stored when this runs, and a later change to m_SetData is not painted until
        ' this is called again.
        Select Case m_SetData.Events(eidx).Use
            ' Only Use 1 leads to painting. Other Use values, including 3, which
            ' UpdateEventSelection handles, fall to Case Else and keep flg_visible False.
            Case 1
                ' A disabled output channel stays hidden whatever the event's Output flag says.
                If m_SetData.EnabledOutputCh(oidx, True) Then
                    If m_SetData.Events(eidx).Output(oidx) Then
                        ' BackColor alone carries the Output flag. Both branches assign it, so a
                        ' shown indicator always has one of the two colors and never one left over
                        ' from an earlier call.
                        PictureBoxOutput(eidx, oidx).BackColor = COLOR_CHECK_ON
                    Else
                        PictureBoxOutput(eidx, oidx).BackColor = COLOR_CHECK_OFF
                    End If
                    ' This is set after either color, so an output that is enabled but not set is
                    ' still shown, in the OFF color.
                    flg_visible = True
                End If

            Case Else

        End Select

        ' Visibility is assigned on every path, so an indicator shown earlier is hidden once the
        ' event's Use is no longer 1.
        PictureBoxOutput(eidx, oidx).Visible = flg_visible

        ' This exit keeps the normal path from running into the error handler.
        Exit Sub

' Reached only through On Error. The Visible assignment above is skipped on this path, so the
' indicator keeps the visibility it had before the call.
err_:
        ' The message names the method and both indices so the failing event and output can be
        ' found. After the box is dismissed the Sub ends, and the caller carries on without seeing
        ' an exception.
        MsgBox("ERROR:UpdateOutput" & _
               " event index=" & eidx.ToString & _
               ", output index=" & oidx.ToString & _
               ", output=" & m_SetData.Events(eidx).Output(oidx).ToString)

    End Sub

#End Region

#Region "  Signal の更新 "

    '-----------------------------
    '   Signal の更新
    '-----------------------------
    Private Sub UpdateSignal(ByVal eidx As Integer)
        ' This is the same 0 to 31 event range the other Update methods use. A bad index returns
        ' before the error handler is installed, so no message appears.
        If eidx < 0 Or eidx > 31 Then
            Exit Sub
        End If

        On Error GoTo err_

        ' A 32-element array, upper bound 31, is built fresh on every call. Element eidx holds the
        ' control numbered eidx + 1, so event index 9 uses ComboBoxSignal10.
        Dim ComboBoxSignal(31) As ComboBox
        ComboBoxSignal(0) = ComboBoxSignal1
        ComboBoxSignal(1) = ComboBoxSignal2
        ComboBoxSignal(2) = ComboBoxSignal3
        ComboBoxSignal(3) = ComboBoxSignal4
        ComboBoxSignal(4) = ComboBoxSignal5
        ComboBoxSignal(5) = ComboBoxSignal6
        ComboBoxSignal(6) = ComboBoxSignal7
        ComboBoxSignal(7) = ComboBoxSignal8
        ComboBoxSignal(8) = ComboBoxSignal9
        ComboBoxSignal(9) = ComboBoxSignal10
        ComboBoxSignal(10) = ComboBoxSignal11
        ComboBoxSignal(11) = ComboBoxSignal12
        ComboBoxSignal(12) = ComboBoxSignal13
        ComboBoxSignal(13) = ComboBoxSignal14
        ComboBoxSignal(14) = ComboBoxSignal15
        ComboBoxSignal(15) = ComboBoxSignal16
        ComboBoxSignal(16) = ComboBoxSignal17
        ComboBoxSignal(17) = ComboBoxSignal18
        ComboBoxSignal(18) = ComboBoxSignal19
        ComboBoxSignal(19) = ComboBoxSignal20
        ComboBoxSignal(20) = ComboBoxSignal21
        ComboBoxSignal(21) = ComboBoxSignal22
        ComboBoxSignal(22) = ComboBoxSignal23
        ComboBoxSignal(23) = ComboBoxSignal24
        ComboBoxSignal(24) = ComboBoxSignal25
        ComboBoxSignal(25) = ComboBoxSignal26
        ComboBoxSignal(26) = ComboBoxSignal27
        ComboBoxSignal(27) = ComboBoxSignal28
        ComboBoxSignal(28) = ComboBoxSignal29
        ComboBoxSignal(29) = ComboBoxSignal30
        ComboBoxSignal(30) = ComboBoxSignal31
        ComboBoxSignal(31) = ComboBoxSignal32

        ' Starts False, so every path that never reaches the Trigger check hides the box.
        Dim flg_visible As Boolean = False

        Select Case m_SetData.Events(eidx).Use
            Case 1

                ' The signal box is shown only while at least one input channel is counted with
                ' these flags.
                If m_SetData.SlotSetInputChCount(True, False, False, True) > 0 Then
                    ' The trigger decides whether the box appears and also which single item it
                    ' lists. SetSignalComboBox reads the same stored Trigger, so both steps agree
                    ' as long as it does not change between them.
                    Select Case m_SetData.Events(eidx).Trigger
                        ' Triggers 2 to 13 are Cin channels and 14 to 25 are Zmin channels, the
                        ' same numbering SetTriggerComboBox uses. Triggers 0 and 1 have no signal,
                        ' so the box stays hidden.
                        Case 2 To 25

                            ' The list is filled before SelectedItem is set, because only an item
                            ' already in the list can be selected. The list holds just one item,
                            ' chosen by the trigger range. A stored Signal of the other kind
                            ' therefore selects nothing. A Signal outside m_SignalItems jumps to
                            ' err_.
                            SetSignalComboBox(eidx, ComboBoxSignal(eidx))
                            ' For example, Trigger 20 lies in 14 to 25, so the list holds only
                            ' m_SignalItems(1). A stored Signal of 1 selects it, while a Signal of
                            ' 0 finds no match and the box is shown with nothing selected.
                            ComboBoxSignal(eidx).SelectedItem = m_SignalItems(m_SetData.Events(eidx).Signal)
                            ' This comes after the selection, so if the lookup above jumps to
                            ' err_, the box is not newly shown.
                            flg_visible = True

                        Case Else

                    End Select
                End If

            Case Else

        End Select

        ' Hides the box when Use is not 1, when no input channel is counted, or when Trigger is 0,
        ' 1 or above 25, because those paths all leave flg_visible False.
        ComboBoxSignal(eidx).Visible = flg_visible

        Exit Sub

err_:
        ' Reports the event index and its stored Signal. The box's Visible stays as it was before
        ' the call.
        MsgBox("ERROR:UpdateSignal" & _
               " event index=" & eidx.ToString & _
               ", signal=" & m_SetData.Events(eidx).Signal.ToString)

    End Sub

#End Region

#Region "  Busy Input の更新 "

    '-----------------------------
    '   Busy Input の更新
    '-----------------------------
    Private Sub UpdateBusyInput(ByVal eidx As Integer)
        If eidx < 0 Or eidx > 31 Then
            Exit Sub
        End If

        On Error GoTo err_

        ' Element eidx holds ComboBoxBusyInputN with N equal to eidx + 1. For example, index 0
        ' holds ComboBoxBusyInput1.
        Dim ComboBoxBusyInput(31) As ComboBox
        ComboBoxBusyInput(0) = ComboBoxBusyInput1
        ComboBoxBusyInput(1) = ComboBoxBusyInput2
        ComboBoxBusyInput(2) = ComboBoxBusyInput3
        ComboBoxBusyInput(3) = ComboBoxBusyInput4
        ComboBoxBusyInput(4) = ComboBoxBusyInput5
        ComboBoxBusyInput(5) = ComboBoxBusyInput6
        ComboBoxBusyInput(6) = ComboBoxBusyInput7
        ComboBoxBusyInput(7) = ComboBoxBusyInput8
        ComboBoxBusyInput(8) = ComboBoxBusyInput9
        ComboBoxBusyInput(9) = ComboBoxBusyInput10
        ComboBoxBusyInput(10) = ComboBoxBusyInput11
        ComboBoxBusyInput(11) = ComboBoxBusyInput12
        ComboBoxBusyInput(12) = ComboBoxBusyInput13
        ComboBoxBusyInput(13) = ComboBoxBusyInput14
        ComboBoxBusyInput(14) = ComboBoxBusyInput15
        ComboBoxBusyInput(15) = ComboBoxBusyInput16
        ComboBoxBusyInput(16) = ComboBoxBusyInput17
        ComboBoxBusyInput(17) = ComboBoxBusyInput18
        ComboBoxBusyInput(18) = ComboBoxBusyInput19
        ComboBoxBusyInput(19) = ComboBoxBusyInput20
        ComboBoxBusyInput(20) = ComboBoxBusyInput21
        ComboBoxBusyInput(21) = ComboBoxBusyInput22
        ComboBoxBusyInput(22) = ComboBoxBusyInput23
        ComboBoxBusyInput(23) = ComboBoxBusyInput24
        ComboBoxBusyInput(24) = ComboBoxBusyInput25
        ComboBoxBusyInput(25) = ComboBoxBusyInput26
        ComboBoxBusyInput(26) = ComboBoxBusyInput27
        ComboBoxBusyInput(27) = ComboBoxBusyInput28
        ComboBoxBusyInput(28) = ComboBoxBusyInput29
        ComboBoxBusyInput(29) = ComboBoxBusyInput30
        ComboBoxBusyInput(30) = ComboBoxBusyInput31
        ComboBoxBusyInput(31) = ComboBoxBusyInput32

        Dim flg_visible As Boolean = False

        Select Case m_SetData.Events(eidx).Use
            Case 1

                ' This is the same input-count condition as in UpdateSignal, and the Zmin range 14
                ' to 25 lies inside the signal range 2 to 25. So whenever this box is shown,
                ' UpdateSignal's conditions for showing the signal box hold too.
                If m_SetData.SlotSetInputChCount(True, False, False, True) > 0 Then

                    Select Case m_SetData.Events(eidx).Trigger
                        ' A busy input applies only to Zmin triggers, 14 to 25, so Cin triggers
                        ' and triggers 0 and 1 hide the box.
                        Case 14 To 25

                            ' The event's Input value indexes m_SetData.Inputs. An index outside
                            ' that array raises an error and jumps to err_.
                            If m_SetData.Inputs(m_SetData.Events(eidx).Input).Priority <> 7 Then

                                ' This is called before the list is built so that
                                ' SetBusyInputComboBox and SelectedItem both work from the same
                                ' m_BusyInputItems strings.
                                UpdateBusyInputItems(eidx)

                                ' The list gets item 0 plus one entry per enabled Cin channel. A
                                ' BusyInput of 1, or of a disabled channel, therefore selects
                                ' nothing while the box still appears.
                                SetBusyInputComboBox(eidx, ComboBoxBusyInput(eidx))
                                ' BusyInput indexes m_BusyInputItems, the same array the list was
                                ' filled from. For example, BusyInput 5 selects the entry added
                                ' for Cin index 3, which is present only when EnabledCinCh(3) is
                                ' true. A value outside the array jumps to err_.
                                ComboBoxBusyInput(eidx).SelectedItem = m_BusyInputItems(m_SetData.Events(eidx).BusyInput)
                                flg_visible = True
                            End If

                        Case Else

                    End Select
                End If

            Case Else

        End Select

        ' Also hides the box when the event's input has Priority 7, because that branch leaves
        ' flg_visible False.
        ComboBoxBusyInput(eidx).Visible = flg_visible

        Exit Sub

err_:
        ' Reports the event index and its stored BusyInput. Visible stays unchanged on this path.
        MsgBox("ERROR:UpdateBusyInput" & _
               " event index=" & eidx.ToString & _
               ", busy input=" & m_SetData.Events(eidx).BusyInput.ToString)

    End Sub

#End Region

#Region "  Sync Out の更新 "

    '-----------------------------
    '   Sync Out の更新
    '-----------------------------
    Private Sub UpdateSyncOut(ByVal eidx As Integer)
        If eidx < 0 Or eidx > 31 Then
            Exit Sub
        End If

        On Error GoTo err_

        ' As with the other tables, element eidx holds the control numbered eidx + 1.
        Dim ComboBoxSyncOut(31) As ComboBox
        ComboBoxSyncOut(0) = ComboBoxSyncOut1
        ComboBoxSyncOut(1) = ComboBoxSyncOut2
        ComboBoxSyncOut(2) = ComboBoxSyncOut3
        ComboBoxSyncOut(3) = ComboBoxSyncOut4
        ComboBoxSyncOut(4) = ComboBoxSyncOut5
        ComboBoxSyncOut(5) = ComboBoxSyncOut6
        ComboBoxSyncOut(6) = ComboBoxSyncOut7
        ComboBoxSyncOut(7) = ComboBoxSyncOut8
        ComboBoxSyncOut(8) = ComboBoxSyncOut9
        ComboBoxSyncOut(9) = ComboBoxSyncOut10
        ComboBoxSyncOut(10) = ComboBoxSyncOut11
        ComboBoxSyncOut(11) = ComboBoxSyncOut12
        ComboBoxSyncOut(12) = ComboBoxSyncOut13
        ComboBoxSyncOut(13) = ComboBoxSyncOut14
        ComboBoxSyncOut(14) = ComboBoxSyncOut15
        ComboBoxSyncOut(15) = ComboBoxSyncOut16
        ComboBoxSyncOut(16) = ComboBoxSyncOut17
        ComboBoxSyncOut(17) = ComboBoxSyncOut18
        ComboBoxSyncOut(18) = ComboBoxSyncOut19
        ComboBoxSyncOut(19) = ComboBoxSyncOut20
        ComboBoxSyncOut(20) = ComboBoxSyncOut21
        ComboBoxSyncOut(21) = ComboBoxSyncOut22
        ComboBoxSyncOut(22) = ComboBoxSyncOut23
        ComboBoxSyncOut(23) = ComboBoxSyncOut24
        ComboBoxSyncOut(24) = ComboBoxSyncOut25
        ComboBoxSyncOut(25) = ComboBoxSyncOut26
        ComboBoxSyncOut(26) = ComboBoxSyncOut27
        ComboBoxSyncOut(27) = ComboBoxSyncOut28
        ComboBoxSyncOut(28) = ComboBoxSyncOut29
        ComboBoxSyncOut(29) = ComboBoxSyncOut30
        ComboBoxSyncOut(30) = ComboBoxSyncOut31
        ComboBoxSyncOut(31) = ComboBoxSyncOut32

        Dim flg_visible As Boolean = False

        Select Case m_SetData.Events(eidx).Use
            ' Unlike Signal and Busy Input, no input-channel count or trigger check is made here.
            ' Every Use 1 event shows its Sync Out box.
            Case 1

                ' The list is rebuilt on every call, so enabling or disabling a Cout channel shows
                ' up the next time this runs for the event.
                SetSyncOutComboBox(eidx, ComboBoxSyncOut(eidx))
                ' A SyncOut value outside m_SyncOutItems raises an error and jumps to err_.
                ComboBoxSyncOut(eidx).SelectedItem = m_SyncOutItems(m_SetData.Events(eidx).SyncOut)
                flg_visible = True

            Case Else

        End Select

        ' Events whose Use is not 1 get the box hidden, since only Case 1 sets flg_visible.
        ComboBoxSyncOut(eidx).Visible = flg_visible

        Exit Sub

err_:
        ' Reports the event index and its stored SyncOut. The box keeps its earlier visibility.
        MsgBox("ERROR:UpdateSyncOut" & _
               " event index=" & eidx.ToString & _
               ", sync out=" & m_SetData.Events(eidx).SyncOut.ToString)

    End Sub

#End Region

#Region "  Event Selection の更新 "

    '-----------------------------
    '   Event Selection の更新
    '-----------------------------
    Private Sub UpdateEventSelection(ByVal eidx As Integer, ByVal sidx As Integer)
        If eidx < 0 Or eidx > 31 Then
            Exit Sub
        End If
        ' sidx picks one of the four columns below, so only 0 to 3 is accepted.
        If sidx < 0 Or sidx > 3 Then
            Exit Sub
        End If

        On Error GoTo err_

        ' Row is the event index and column the selection slot. Control names carry the 1-based
        ' event number in two digits and then the 1-based slot, so (9, 2) is
        ' ComboBoxEventSelection103.
        Dim ComboBoxEventSelection(,) As ComboBox = {{ComboBoxEventSelection011, ComboBoxEventSelection012, ComboBoxEventSelection013, ComboBoxEventSelection014}, _
                                                     {ComboBoxEventSelection021, ComboBoxEventSelection022, ComboBoxEventSelection023, ComboBoxEventSelection024}, _
                                                     {ComboBoxEventSelection031, ComboBoxEventSelection032, ComboBoxEventSelection033, ComboBoxEventSelection034}, _
                                                     {ComboBoxEventSelection041, ComboBoxEventSelection042, ComboBoxEventSelection043, ComboBoxEventSelection044}, _
                                                     {ComboBoxEventSelection051, ComboBoxEventSelection052, ComboBoxEventSelection053, ComboBoxEventSelection054}, _
                                                     {ComboBoxEventSelection061, ComboBoxEventSelection062, ComboBoxEventSelection063, ComboBoxEventSelection064}, _
                                                     {ComboBoxEventSelection071, ComboBoxEventSelection072, ComboBoxEventSelection073, ComboBoxEventSelection074}, _
                                                     {ComboBoxEventSelection081, ComboBoxEventSelection082, ComboBoxEventSelection083, ComboBoxEventSelection084}, _
                                                     {ComboBoxEventSelection091, ComboBoxEventSelection092, ComboBoxEventSelection093, ComboBoxEventSelection094}, _
                                                     {ComboBoxEventSelection101, ComboBoxEventSelection102, ComboBoxEventSelection103, ComboBoxEventSelection104}, _
                                                     {ComboBoxEventSelection111, ComboBoxEventSelection112, ComboBoxEventSelection113, ComboBoxEventSelection114}, _
                                                     {ComboBoxEventSelection121, ComboBoxEventSelection122, ComboBoxEventSelection123, ComboBoxEventSelection124}, _
                                                     {ComboBoxEventSelection131, ComboBoxEventSelection132, ComboBoxEventSelection133, ComboBoxEventSelection134}, _
                                                     {ComboBoxEventSelection141, ComboBoxEventSelection142, ComboBoxEventSelection143, ComboBoxEventSelection144}, _
                                                     {ComboBoxEventSelection151, ComboBoxEventSelection152, ComboBoxEventSelection153, ComboBoxEventSelection154}, _
                                                     {ComboBoxEventSelection161, ComboBoxEventSelection162, ComboBoxEventSelection163, ComboBoxEventSelection164}, _
                                                     {ComboBoxEventSelection171, ComboBoxEventSelection172, ComboBoxEventSelection173, ComboBoxEventSelection174}, _
                                                     {ComboBoxEventSelection181, ComboBoxEventSelection182, ComboBoxEventSelection183, ComboBoxEventSelection184}, _
                                                     {ComboBoxEventSelection191, ComboBoxEventSelection192, ComboBoxEventSelection193, ComboBoxEventSelection194}, _
                                                     {ComboBoxEventSelection201, ComboBoxEventSelection202, ComboBoxEventSelection203, ComboBoxEventSelection204}, _
                                                     {ComboBoxEventSelection211, ComboBoxEventSelection212, ComboBoxEventSelection213, ComboBoxEventSelection214}, _
                                                     {ComboBoxEventSelection221, ComboBoxEventSelection222, ComboBoxEventSelection223, ComboBoxEventSelection224}, _
                                                     {ComboBoxEventSelection231, ComboBoxEventSelection232, ComboBoxEventSelection233, ComboBoxEventSelection234}, _
                                                     {ComboBoxEventSelection241, ComboBoxEventSelection242, ComboBoxEventSelection243, ComboBoxEventSelection244}, _
                                                     {ComboBoxEventSelection251, ComboBoxEventSelection252, ComboBoxEventSelection253, ComboBoxEventSelection254}, _
                                                     {ComboBoxEventSelection261, ComboBoxEventSelection262, ComboBoxEventSelection263, ComboBoxEventSelection264}, _
                                                     {ComboBoxEventSelection271, ComboBoxEventSelection272, ComboBoxEventSelection273, ComboBoxEventSelection274}, _
                                                     {ComboBoxEventSelection281, ComboBoxEventSelection282, ComboBoxEventSelection283, ComboBoxEventSelection284}, _
                                                     {ComboBoxEventSelection291, ComboBoxEventSelection292, ComboBoxEventSelection293, ComboBoxEventSelection294}, _
                                                     {ComboBoxEventSelection301, ComboBoxEventSelection302, ComboBoxEventSelection303, ComboBoxEventSelection304}, _
                                                     {ComboBoxEventSelection311, ComboBoxEventSelection312, ComboBoxEventSelection313, ComboBoxEventSelection314}, _
                                                     {ComboBoxEventSelection321, ComboBoxEventSelection322, ComboBoxEventSelection323, ComboBoxEventSelection324}}

        Dim flg_visible As Boolean = False

        ' The four selection combos share the parameter column with Signal, Busy Input and Sync
        ' Out, and are shown only for an event whose Use is 3 (Base).
        Select Case m_SetData.Events(eidx).Use
            Case 3

                ' The list has to exist before the selection is set. It already leaves out the
                ' events chosen in this event's other three slots.
                SetEventSelectionComboBox(eidx, sidx, ComboBoxEventSelection(eidx, sidx))
                ' Selection(sidx) indexes m_EventSelectionItems, where 0 is None. If two slots
                ' hold the same event, each slot's list drops that event for the other, so neither
                ' box can select it and both show no selection.
                ComboBoxEventSelection(eidx, sidx).SelectedItem = m_EventSelectionItems(m_SetData.Events(eidx).Selection(sidx))
                flg_visible = True

            Case Else

        End Select

        ' Hides the box for any Use other than 3. A Use 1 event therefore shows Signal, Busy Input
        ' and Sync Out boxes but no selection boxes, and a Use 3 event shows the reverse.
        ComboBoxEventSelection(eidx, sidx).Visible = flg_visible

        Exit Sub

err_:
        ' Reports both indices and the stored Selection. The box's Visible is left as it was.
        MsgBox("ERROR:UpdateEventSelection" & _
               " event index=" & eidx.ToString & _
               ", selection index=" & sidx.ToString & _
               ", selection=" & m_SetData.Events(eidx).Selection(sidx).ToString)

    End Sub

#End Region

#Region "  コンボボックスの設定 "

    '-----------------------------
    '   Power On のコンボボックスの設定
    '-----------------------------
    Private Sub SetPowerOnComboBox(ByRef cmb As ComboBox)
        ' Unlike the other Set methods, this takes no event index, so it builds the same list
        ' whichever event it serves.
        With cmb
            ' BeginUpdate stops the control from redrawing while its items change. It is paired
            ' with EndUpdate at the end of the block.
            .BeginUpdate()

            ' Clearing first means repeated calls never duplicate items. It also drops any current
            ' selection, so the caller must set SelectedItem again afterwards.
            .Items.Clear()

            ' Item i is added for power-on event index i, so m_PowerOnItems needs 33 entries: 0 to
            ' 31 plus the trailing 32.
            For i As Integer = 0 To 31
                If m_SetData.EnabledPowerOnEventNo(i) Then
                    .Items.Add(m_PowerOnItems(i))
                End If
            Next

            ' Item 32 is always appended after the enabled power-on events 0 to 31, so the list is
            ' never empty.
            .Items.Add(m_PowerOnItems(32))

            .EndUpdate()
        End With
    End Sub

    '-----------------------------
    '   Event Use のコンボボックスの設定
    '-----------------------------
    Private Sub SetEventUseComboBox(ByVal eidx As Integer, ByRef cmb As ComboBox)
        If eidx < 0 Or eidx > 31 Then
            Exit Sub
        End If

        With cmb
            .BeginUpdate()

            .Items.Clear()
            ' Every entry of m_EventUseItems is added in order with no filtering. Here list
            ' position equals array index, unlike in the filtered lists below.
            .Items.AddRange(m_EventUseItems)

            .EndUpdate()
        End With
    End Sub

    '-----------------------------
    '   Input のコンボボックスの設定
    '-----------------------------
    Private Sub SetInputComboBox(ByVal eidx As Integer, ByRef cmb As ComboBox)
        If eidx < 0 Or eidx > 31 Then
            Exit Sub
        End If

        With cmb
            .BeginUpdate()

            .Items.Clear()

            ' Input items 0 to 7 map directly to input channels 0 to 7. Disabled channels are left
            ' out.
            For i As Integer = 0 To 7
                ' The flag arguments match those in the SlotSetInputChCount calls in UpdateSignal
                ' and UpdateBusyInput.
                If m_SetData.EnabledInputCh(i - 0, True, False, False, True) Then
                    ' Once a channel is skipped, list position and array index no longer match.
                    ' For example, with channel 1 disabled, m_InputItems(2) sits at position 1, so
                    ' selection has to go by item, not by index.
                    .Items.Add(m_InputItems(i))
                End If
            Next

            .EndUpdate()
        End With
    End Sub

    '-----------------------------
    '   Trigger のコンボボックスの設定
    '-----------------------------
    Private Sub SetTriggerComboBox(ByVal eidx As Integer, ByRef cmb As ComboBox)
        If eidx < 0 Or eidx > 31 Then
            Exit Sub
        End If
        Dim use As Integer
        Dim mod_idx As Integer

        With cmb
            .BeginUpdate()

            .Items.Clear()

            ' Use and the module of the event's input are both read before any item is added.
            use = m_SetData.Events(eidx).Use
            ' The event's Input value is mapped to a module index. Only whether that index is 0
            ' matters below.
            mod_idx = m_SetData.InputSetModule(m_SetData.Events(eidx).Input)


            ' Item 0 is offered for every Use value except 2.
            If use <> 2 Then
                ' An event with Use 2 therefore cannot be given trigger 0 from this list.
                .Items.Add(m_TriggerItems(0))
            End If

            ' Item 1 is offered only when the event is in use 1 and its input belongs to module
            ' index 0. VB's And evaluates both sides.
            If use = 1 And _
               mod_idx = 0 Then
                ' For example, Use 1 with module 0 lists items 0 and 1. Use 1 with another module
                ' lists item 0 only. Use 2 lists neither.
                .Items.Add(m_TriggerItems(1))
            End If

            ' Items 2 to 13 map to Cin channels 0 to 11. For example, item 5 is shown when
            ' EnabledCinCh(3) is true.
            For i As Integer = 2 To 13

                ' Only enablement is checked here. Channels reserved elsewhere stay in the list,
                ' carrying the suffix that UpdateTriggerItems wrote into m_TriggerItems.
                If m_SetData.EnabledCinCh(i - 2, True) Then
                    .Items.Add(m_TriggerItems(i))
                End If
            Next

            ' Items 14 to 25 map to Zmin channels 0 to 11.
            For i As Integer = 14 To 25

                ' Item i stands for Zmin index i - 14. For example, item 20 needs EnabledZminCh(6,
                ' True, True).
                If m_SetData.EnabledZminCh(i - 14, True, True) Then
                    .Items.Add(m_TriggerItems(i))
                End If

            Next

            .EndUpdate()
        End With
    End Sub

    '-----------------------------
    '   Signal のコンボボックスの設定
    '-----------------------------
    Private Sub SetSignalComboBox(ByVal eidx As Integer, ByRef cmb As ComboBox)
        If eidx < 0 Or eidx > 31 Then
            Exit Sub
        End If

        With cmb
            .BeginUpdate()
            .Items.Clear()

            ' Only one signal item fits each trigger kind. Any other trigger leaves the list
            ' empty.
            Select Case m_SetData.Events(eidx).Trigger
                ' Cin triggers list only item 0.
                Case 2 To 13
                    .Items.Add(m_SignalItems(0))
                ' Zmin triggers list only item 1.
                Case 14 To 25
                    .Items.Add(m_SignalItems(1))
            End Select

            .EndUpdate()
        End With
    End Sub

    '-----------------------------
    '   Busy Input のコンボボックスの設定
    '-----------------------------
    Private Sub SetBusyInputComboBox(ByVal eidx As Integer, ByRef cmb As ComboBox)
        If eidx < 0 Or eidx > 31 Then
            Exit Sub
        End If
        Dim trigger As Integer
        With cmb
            .BeginUpdate()

            .Items.Clear()

            ' Item 0 is always first. Items 2 to 13 map to Cin channels 0 to 11, and index 1 is
            ' never offered here.
            .Items.Add(m_BusyInputItems(0))
            trigger = m_SetData.Events(eidx).Trigger
            For i As Integer = 2 To 13

                ' This uses the same EnabledCinCh check and the same offset of 2 as
                ' SetTriggerComboBox, so busy-input entry i and trigger entry i refer to the same
                ' Cin channel.
                If m_SetData.EnabledCinCh(i - 2, True) Then
                    ' UpdateBusyInputItems writes m_BusyInputItems, and UpdateBusyInput calls it
                    ' just before this method.
                    .Items.Add(m_BusyInputItems(i))
                End If
            Next
            .EndUpdate()
        End With
    End Sub

    '-----------------------------
    '   Sync Out のコンボボックスの設定
    '-----------------------------
    Private Sub SetSyncOutComboBox(ByVal eidx As Integer, ByRef cmb As ComboBox)
        If eidx < 0 Or eidx > 31 Then
            Exit Sub
        End If

        With cmb
            .BeginUpdate()

            .Items.Clear()

            ' Item 12 is listed first although it is the last index. Items 0 to 11 follow only for
            ' enabled Cout channels.
            .Items.Add(m_SyncOutItems(12))

            ' Here the Cout index equals the item index, with no offset. m_SyncOutItems therefore
            ' needs 13 entries, 0 to 12.
            For i As Integer = 0 To 11

                If m_SetData.EnabledCoutCh(i - 0, True) Then
                    ' For example, SyncOut 12 can always be selected, while SyncOut 3 is listed
                    ' only when EnabledCoutCh(3) is true.
                    .Items.Add(m_SyncOutItems(i))
                End If
            Next

            .EndUpdate()
        End With
    End Sub

    '-----------------------------
    '   イベント選択のコンボボックスの設定
    '-----------------------------
    Private Sub SetEventSelectionComboBox(ByVal eidx As Integer, ByVal sidx As Integer, ByRef cmb As ComboBox)
        If eidx < 0 Or eidx > 31 Then
            Exit Sub
        End If
        ' Slot index 0 to 3 selects one of the event's four selection slots.
        If sidx < 0 Or sidx > 3 Then
            Exit Sub
        End If

        With cmb
            .BeginUpdate()

            .Items.Clear()

            'None 
            .Items.Add(m_EventSelectionItems(0))

            'Event1～
            For i As Integer = 1 To 32
                ' List item i is event number i, counting from 1, while the enabled check takes
                ' the 0-based index. For example, item 5 is shown only when
                ' EnabledSelectionEventNo(4) is true.
                If m_SetData.EnabledSelectionEventNo(i - 1) Then
                    ' m_EventSelectionItems needs 33 entries: 0 for None and 1 to 32 for the
                    ' events.
                    .Items.Add(m_EventSelectionItems(i))
                End If
            Next

            ' This runs after the list is filled so removals act on the finished list. For
            ' example, with slots (0, 7, 0, 12) and sidx 1, item 12 is removed and item 7 stays,
            ' because 7 is this slot's own choice.
            For i As Integer = 0 To 3
                'sidxで選択されているデータはEventSelectionから除く
                If i <> sidx Then
                    '他のEventSelectionで選択されている場合、この項目は無効
                    If m_SetData.Events(eidx).Selection(i) >= 1 And _
                       m_SetData.Events(eidx).Selection(i) <= 32 Then
                        ' Items.Remove drops the first equal item and does nothing when the item
                        ' is absent. A value already left out as disabled, or removed earlier by
                        ' another slot with the same number, causes no error. A Selection of 0
                        ' fails the range test, so None is never removed.
                        .Items.Remove(m_EventSelectionItems(m_SetData.Events(eidx).Selection(i)))
                    End If
                End If
            Next

            .EndUpdate()
        End With
    End Sub

#End Region

#Region "  排他制御処理 "

    '-----------------------------
    '   排他制御処理
    '-----------------------------
    Private Sub ExclusiveControl()
        ' Every event is scanned whatever its Use value. An output set on an enabled channel in
        ' several events is passed to ExclusiveControlOutput once per event.
        For i As Integer = 0 To 31
            ' Events are read straight from m_SetData. Nothing on the form is read or changed
            ' here.
            With m_SetData.Events(i)
                ' Output indices 0 to 7, the same range ExclusiveControlOutput accepts.
                For j As Integer = 0 To 7
                    ' VB's And evaluates EnabledOutputCh even when Output(j) is false.
                    If m_SetData.EnabledOutputCh(j, True) And _
                       .Output(j) Then
                        ' For example, output 2 set in events 0 and 5 calls
                        ' ExclusiveControlOutput(2) twice. Outputs on disabled channels are never
                        ' passed on.
                        ExclusiveControlOutput(j)
                    End If
                Next
            End With
        Next
    End Sub

    ''' <summary>
    ''' Checks the output index and then hands it to m_SetData, where the shared settings are
    ''' changed.
    ''' </summary>
    Private Sub ExclusiveControlOutput(ByVal outidx As Integer)
        ' An index outside 0 to 7 returns without calling into m_SetData.
        If outidx < 0 Or outidx > 7 Then
            Exit Sub
        End If

        ' The same output index may arrive here several times in one ExclusiveControl pass.
        m_SetData.ExclusiveControlOutInputMonitorOut(outidx)

    End Sub

#End Region

#Region "  Enabled の判定 "

    '-----------------------------
    '   Cin 使用の判定
    '-----------------------------
    Private Function CheckUsedCin(ByVal cinidx As Integer) As Boolean
        ' An index outside 0 to 11 leaves the function with its default, False.
        If cinidx < 0 Or cinidx > 11 Then
            Exit Function
        End If

        ' A disabled Cin channel always reports False, even if it is reserved.
        If m_SetData.EnabledCinCh(cinidx, True) Then
            ' The three checks run in order, and the first True ends the function. An enabled
            ' channel that passes none of them reaches End Function and returns False.
            If m_SetData.CheckReservedCin(cinidx) Then
                Return True
            ElseIf m_SetData.CheckReservedCinEventTrigger(cinidx) Then
                Return True
            ElseIf m_SetData.CheckReservedCinEventBusyInput(cinidx) Then
                Return True
            End If
        End If

    End Function

    '-----------------------------
    '   Zmin 使用の判定
    '-----------------------------
    Private Function CheckUsedZmin(ByVal zminidx As Integer) As Boolean
        ' An index outside 0 to 11 returns False.
        If zminidx < 0 Or zminidx > 11 Then
            Exit Function
        End If

        ' Unlike Cin, no busy-input check is made here. Busy input lists offer only Cin channels.
        If m_SetData.EnabledZminCh(zminidx, True, True) Then
            ' Two checks run in order: direct reservation, then use as an event trigger. Either
            ' one returns True.
            If m_SetData.CheckReservedZmin(zminidx) Then
                Return True
            ElseIf m_SetData.CheckReservedZminEventTrigger(zminidx) Then
                Return True
            End If
        End If

    End Function

    '-----------------------------
    '   Trigger Items の更新
    '-----------------------------
    Private Sub UpdateTriggerItems(ByVal idx As Integer)
        ' idx is an event index, used only to read that event's Trigger.
        If idx < 0 Or idx > 31 Then
            Exit Sub
        End If

        ' Labels come from resource keys "Cin1" to "Cin12" and "Zmin1" to "Zmin12", so the index
        ' is shifted by one.
        Dim rm As System.Resources.ResourceManager = ModuleMain.GetMessageResource()

        ' item is reloaded from the resource for each channel. A suffix written by an earlier call
        ' therefore disappears once the channel is no longer reserved.
        Dim item As String

        For i As Integer = 0 To 11
            ' Plain label for Cin index i. For example, i = 0 reads key Cin1.
            item = rm.GetString("Cin" & (i + 1).ToString)

            ' The event's own trigger channel is left unmarked, so its current choice does not
            ' look taken by itself. For example, Trigger 5 is Cin index 3, and that entry stays a
            ' plain "Cin4". Trigger 0 or 1 gives a negative value here, so every Cin is checked.
            If (m_SetData.Events(idx).Trigger - 2) <> i Then
                ' The first matching check decides the suffix. ":CIN" wins over ":*". A Cin used
                ' as another event's trigger or busy input gets ":*".
                If m_SetData.CheckReservedCin(i) Then
                    ' The suffix checks run in the same order as in CheckUsedCin. Every channel
                    ' that CheckUsedCin reports as used carries a suffix here, unless it is this
                    ' event's own trigger.
                    item = rm.GetString("Cin" & (i + 1).ToString) & ":CIN"
                ElseIf m_SetData.CheckReservedCinEventTrigger(i) Then
                    item = rm.GetString("Cin" & (i + 1).ToString) & ":*"
                ElseIf m_SetData.CheckReservedCinEventBusyInput(i) Then
                    item = rm.GetString("Cin" & (i + 1).ToString) & ":*"
                End If
            End If

            ' This rewrites the form-wide m_TriggerItems for whichever event was passed last. Call
            ' it for the same event before filling and selecting that event's trigger list.
            ' SelectedItem has to match these exact strings.
            m_TriggerItems(2 + i) = item
        Next

        For i As Integer = 0 To 11
            ' The same reset as for Cin, from keys Zmin1 to Zmin12.
            item = rm.GetString("Zmin" & (i + 1).ToString)

            ' Under a Cin trigger such as 5, 5 - 14 is -9 and never matches, so every Zmin entry
            ' is checked for reservation.
            If (m_SetData.Events(idx).Trigger - 14) <> i Then
                ' The Zmin index equal to this event's Trigger minus 14 keeps its plain label. For
                ' example, Trigger 20 leaves Zmin7 unmarked.
                If m_SetData.CheckReservedZmin(i) Then
                    ' Two checks only, as in CheckUsedZmin. A directly reserved Zmin gets :ZIN,
                    ' and one used as another event's trigger gets :*.
                    item = rm.GetString("Zmin" & (i + 1).ToString) & ":ZIN"
                ElseIf m_SetData.CheckReservedZminEventTrigger(i) Then
                    item = rm.GetString("Zmin" & (i + 1).ToString) & ":*"
                End If
            End If

            ' This fills entries 14 to 25. Entries 0 and 1 of m_TriggerItems are never written
            ' here and keep whatever they held.
            m_TriggerItems(14 + i) = item
        Next

    End Sub

#End Region

End Class
