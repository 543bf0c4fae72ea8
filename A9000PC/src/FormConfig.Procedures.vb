' Holds the helper procedures of the configuration form: building each slot's module list by trial
' placement on the working data, copying stereo-linked pairs in mixer mode, opening the
' sub-dialogs, reading and writing .mtx/.mix files, serial sending, and confirming model and mode
' changes. They share m_SetData as the settings being edited, m_WrkSetData as scratch space for
' placement checks, and m_CmpData as the copy taken at the last successful write. Sending is a
' fixed sequence: Send opens the port, stores m_AdjustData and m_AdjustForm, then calls SendData,
' which reads both. m_Connect records whether the port is open, and m_Communication blocks sending
' while it is set.
Option Strict Off
Option Explicit On


Imports System.IO.FileStream
Imports System.IO.FileMode
Imports System.IO.FileAccess

Partial Public Class FormConfig
    Inherits System.Windows.Forms.Form

    '機種
    Private Enum enumMODEL
        ''' <summary>
        ''' GetModelKind sorts these values into two kinds: 0 to 3 are kind 1 and 4 to 6 are kind 2.
        ''' </summary>
        M9000 = 0
        A9060DH = 1
        A9120DH = 2
        A9120DL = 3
        A9060S = 4
        A9120S = 5
        A9240SH = 6
    End Enum

    'モード(ClassSetData.Mode)
    Private Const MatrixModeIndex As Integer = ClassSetData.enumMODE.Matrix
    ''' <summary>
    ''' Integer copies of the mode values, so they compare directly with m_SetData.Mode; a mode of
    ''' -1 elsewhere means none is set yet.
    ''' </summary>
    Private Const MixerModeIndex As Integer = ClassSetData.enumMODE.Mixer

    'マトリクスサブモード(ClassSetData.SubMode)
    Private Enum MatrixSubModeIndex
        ''' <summary>
        ''' Only Normal matters in this file: it allows the T001 module in slots 4 to 6 and, in
        ''' matrix mode, skips the model-change warning.
        ''' </summary>
        Normal = GeneralConst.SubModeOrigin
        SingleOut = GeneralConst.SubModeNetwork1
        BgmPage = GeneralConst.SubModeNetwork2
    End Enum

    'Set画面のキー入力用ロジック（スロット）

    '通信オープン/クローズ
    '通信中フラグ


#Region "メニュー"
#Region "モジュール内表示切替"
    '*******************************************************************************
    '機能　パラメータコンボボックスのソースを切替
    '引数　idx As Integer,cmb As System.Windows.Forms.ComboBox
    '戻値　なし
    '備考　
    '*******************************************************************************
    Private Sub SetModuleComboBox(ByVal idx As Integer, ByRef cmb As System.Windows.Forms.ComboBox)
        ' Slots 0 to 3 may offer D001, AN001, ZP001, M900 and C001; slots 4 to 6 may offer M900,
        ' C001 and T001; any other index may offer M900 and C001. m_ModuleItems(6) is added last
        ' in every branch, so the list is never empty. Because items are skipped, a combo index
        ' need not match an m_ModuleItems index: in slot 5 with M900 rejected, C001 sits at combo
        ' index 0.
        With cmb
            .BeginUpdate()
            .Items.Clear()
            If idx < 4 Then
                If CheckSlotModuleList(idx, ModuleCommon.enumMODULE.D001) Then .Items.Add(m_ModuleItems(0))
                If CheckSlotModuleList(idx, ModuleCommon.enumMODULE.AN001) Then .Items.Add(m_ModuleItems(1))
                If CheckSlotModuleList(idx, ModuleCommon.enumMODULE.ZP001) Then .Items.Add(m_ModuleItems(2))
                If CheckSlotModuleList(idx, ModuleCommon.enumMODULE.M900) Then .Items.Add(m_ModuleItems(3))
                If CheckSlotModuleList(idx, ModuleCommon.enumMODULE.C001) Then .Items.Add(m_ModuleItems(4))
                .Items.Add(m_ModuleItems(6))
            ElseIf idx >= 4 And idx <= 6 Then
                If CheckSlotModuleList(idx, ModuleCommon.enumMODULE.M900) Then .Items.Add(m_ModuleItems(3))
                If CheckSlotModuleList(idx, ModuleCommon.enumMODULE.C001) Then .Items.Add(m_ModuleItems(4))
                ' And binds tighter than Or, so T001 is offered in matrix mode with the Normal
                ' submode or in mixer mode, and only if the placement check also passes.
                If (m_SetData.Mode = MatrixModeIndex And m_SetData.SubMode = MatrixSubModeIndex.Normal Or _
                        m_SetData.Mode = MixerModeIndex) AndAlso CheckSlotModuleList(idx, ModuleCommon.enumMODULE.T001) Then .Items.Add(m_ModuleItems(5))
                .Items.Add(m_ModuleItems(6))
            Else
                If CheckSlotModuleList(idx, ModuleCommon.enumMODULE.M900) Then .Items.Add(m_ModuleItems(3))
                If CheckSlotModuleList(idx, ModuleCommon.enumMODULE.C001) Then .Items.Add(m_ModuleItems(4))
                .Items.Add(m_ModuleItems(6))
            End If
            .EndUpdate()
        End With
    End Sub

    '*******************************************************************************
    '機能　スロットのモジュールリストに載せるかの判定
    '引数　idx As Integer : スロットインデックス(0～7), mdl : モジュール
    '戻値　True : 載せる
    '備考　作業エリア(m_WrkSetData)のスロットにモジュールを仮に置き、配置規則で残るかを見る
    '*******************************************************************************
    Private Function CheckSlotModuleList(ByVal idx As Integer, ByVal mdl As ModuleCommon.enumMODULE) As Boolean
        ' Works on m_WrkSetData rather than m_SetData, so offering a module never changes the
        ' settings being edited; the slot's current module is saved first so it can be put back.
        Dim old As Integer = m_WrkSetData.SlotModule(idx)

        m_WrkSetData.SlotModule(idx) = mdl
        ' CheckSlotSetModule empties the slot when the module breaks the placement rules.
        m_WrkSetData.CheckSlotSetModule(idx)
        ' True only when CheckSlotSetModule left the trial module in the slot, meaning the
        ' placement rules accept it.
        CheckSlotModuleList = (m_WrkSetData.SlotModule(idx) = mdl)
        ' The slot gets its module back, so the next check sees the slots as they are.
        m_WrkSetData.SlotModule(idx) = old
    End Function
#End Region
#End Region

#Region "Inputs"
    Private Sub SetInputStereoLink(ByVal idx As Integer)
        ' Only an even index starts a linked pair, so for idx 3 nothing happens and for idx 2 the
        ' copy is made from the pair starting at 2; copying happens only in mixer mode with the
        ' link on.
        If idx Mod 2 <> 0 Then Exit Sub
        If m_SetData.Mode <> MixerModeIndex Then Exit Sub
        If Not m_SetData.Inputs.StereoLink(idx) Then Exit Sub

        m_SetData.Inputs.CopyLinkedPair(idx)
    End Sub
#End Region


#Region "Outputs"
    ''' <summary>
    ''' Same rules as for inputs, applied to the output pairs.
    ''' </summary>
    Private Sub SetOutputStereoLink(ByVal idx As Integer)
        If idx Mod 2 <> 0 Then Exit Sub
        If m_SetData.Mode <> MixerModeIndex Then Exit Sub
        If Not m_SetData.Outputs.StereoLink(idx) Then Exit Sub

        m_SetData.Outputs.CopyLinkedPair(idx)
    End Sub
#End Region

#Region "StereoLink FormShow"
    Private Sub ShowFormFishBone()
        ' Does nothing unless CheckSetModule passes; the other two dialogs check the same way.
        If Not CheckSetModule() Then Exit Sub

        Dim frm As New FormFishBone
        With frm
            .SetData = m_SetData
            .ShowDialog(Me)
            ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here.
            .Dispose()
        End With
    End Sub
    Private Sub ShowFormCinCout()
        If Not CheckSetModule() Then Exit Sub

        Dim frm1 As New FormCin
        Dim frm0 As New FormCout
        frm1.SetData = m_SetData
        frm0.SetData = m_SetData
        ' The input and output dialogs take turns: closing one in any way other than CLOSE opens
        ' the other, and a CLOSE from either ends the loop. Both forms are reused on each pass and
        ' disposed only after the loop.
        Do
            With frm1
                .ShowDialog(Me)
                If .CloseKind = FormCin.enumCLOSEKIND.CLOSE Then Exit Do
            End With
            With frm0
                .ShowDialog(Me)
                If .CloseKind = FormCout.enumCLOSEKIND.CLOSE Then Exit Do
            End With
        Loop
        frm1.Dispose()
        frm0.Dispose()
    End Sub
    Private Sub ShowFormRemote()
        If Not CheckSetModule() Then Exit Sub

        Dim frm As New FormRemote
        With frm
            .SetData = m_SetData
            .ShowDialog(Me)
            .Dispose()
        End With
    End Sub
#End Region

#Region "ファイル操作"
    '*******************************************************************************
    '機能  (共有)オープンダイアログを表示
    '引数  filter As String
    '備考　
    '*******************************************************************************
    Private Function ShowOpenDialog(ByVal filter As String) As String

        ' An empty string means the user cancelled, and callers can test for that.
        ShowOpenDialog = ""
        Dim objFrm As New OpenFileDialog

        With objFrm
            .Filter = filter
            ' RestoreDirectory puts the process's current directory back after the dialog closes.
            .RestoreDirectory = True
            If .ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
                ShowOpenDialog = .FileName
            End If
            .Dispose()
        End With
        objFrm = Nothing
    End Function

    '*******************************************************************************
    '機能  (共有)セーブダイアログを表示
    '引数  filter As String
    '備考　
    '*******************************************************************************
    Private Function ShowSaveDialog(ByVal filter As String) As String
        ShowSaveDialog = ""
        Dim objFrm As New SaveFileDialog

        With objFrm
            .Filter = filter
            .RestoreDirectory = True
            If .ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
                ShowSaveDialog = .FileName
            End If
            .Dispose()
        End With
        objFrm = Nothing
    End Function

    '*******************************************************************************
    '機能  (共有)ファイル読込み
    '引数  sFilePath As String
    '備考　
    '*******************************************************************************
    Private Function ReadSetFile(ByVal sFilePath As String) As Integer
        Dim bSet() As Byte
        ' The result is 1 if any exception occurs or the extension is neither .mtx nor .mix;
        ' otherwise it is the reader's result. Exceptions are swallowed, so the caller gets only
        ' the code. A file longer than Integer.MaxValue bytes fails the cast and yields 1.
        ReadSetFile = 1
        Try
            Dim fs As New System.IO.FileStream(sFilePath, System.IO.FileMode.Open, System.IO.FileAccess.Read)
            ReDim bSet(CType(fs.Length - 1, Integer))
            fs.Read(bSet, 0, bSet.Length)
            fs.Close()
            ' The extension is lower-cased, so ".MTX" and ".mtx" go to the same reader.
            Select Case System.IO.Path.GetExtension(sFilePath).ToLower
                Case ".mtx"
                    ReadSetFile = ModuleSetFile.ReadMtxData(bSet, m_SetData)
                Case ".mix"
                    ReadSetFile = ModuleSetFile.ReadMixData(bSet, m_SetData)
            End Select
        Catch ex As Exception

        End Try
        Return ReadSetFile
    End Function

    '*******************************************************************************
    '機能  (共有)ファイル書込み
    '引数  sFilePath As String
    '備考　
    '*******************************************************************************
    Private Function WriteSetFile(ByVal sFilePath As String) As Integer
        ' bSet starts as Nothing and is written out only when the chosen writer returns 0.
        Dim bSet() As Byte = Nothing
        ' Is 1 on any exception or an unhandled extension, and then the comparison data is not
        ' updated.
        WriteSetFile = 1
        Try
            Select Case System.IO.Path.GetExtension(sFilePath).ToLower
                Case ".mtx"
                    WriteSetFile = ModuleSetFile.WriteMtxData(bSet, m_SetData)
                Case ".mix"
                    WriteSetFile = ModuleSetFile.WriteMixData(bSet, m_SetData)
            End Select
            If WriteSetFile = 0 Then
                ' Opened only once the data is made, as FileMode.Create empties an existing file.
                Using fs As New System.IO.FileStream(sFilePath, System.IO.FileMode.Create, System.IO.FileAccess.Write)
                    fs.Write(bSet, 0, bSet.Length)
                    'ファイル書き込み成功時に比較データを更新
                    m_CmpData.Copy(m_SetData)
                End Using
            End If
        Catch ex As Exception
            WriteSetFile = 1
        End Try
        Return WriteSetFile
    End Function
#End Region

#Region "通信"
    ''' <summary>
    ''' Does nothing if the port is already open. m_Connect is set only when the control's
    ''' OpenCommPort returns 0, so a failed open or an exception leaves it False, and Send reports
    ''' that as a communication error.
    ''' </summary>
    Private Sub OpenCommPort()
        If m_Connect Then Exit Sub
        Try
            With m_SetData.Comm
                ' The port settings are cast to the types this control call takes.
                ocxSerialComm.SetCommPort(CType(.PortNoValue, Short), .BaudrateValue, CType(.ByteSizeValue, Byte), CType(.ParityValue, Byte), _
                    CType(.StopBitValue, Byte), CType(.ParityCheckValue, Short))
            End With

            If ocxSerialComm.OpenCommPort = 0 Then
                m_Connect = True
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub CloseCommPort()
        If Not m_Connect Then Exit Sub

        Try
            ocxSerialComm.CloseCommPort()
        Catch ex As Exception

        End Try
        ' m_Connect is cleared even if closing throws, so the next OpenCommPort tries a fresh
        ' open.
        m_Connect = False
    End Sub

    ''' <summary>
    ''' Returns early while m_Communication is set or the port is closed.
    ''' </summary>
    Private Sub SendData()
        If m_Communication Then Exit Sub
        If Not m_Connect Then Exit Sub
        ' From here on, a failing statement is skipped instead of stopping the procedure.
        On Error Resume Next

        ' With nothing left in m_AdjustData, the port is closed and m_AdjustForm gets its default
        ' cursor and is enabled again; this is the only branch here that re-enables it. Otherwise
        ' the form is disabled with a wait cursor while the data is sent.
        If m_AdjustData.Count = 0 Then
            CloseCommPort()
            m_AdjustForm.Cursor = Cursors.Default
            m_AdjustForm.Enabled = True
            Exit Sub
        Else
            m_AdjustForm.Cursor = Cursors.WaitCursor
            m_AdjustForm.Enabled = False
        End If

        'データの生成
        ocxSerialComm.StrSendData(m_AdjustData.GetDataString())

        Exit Sub

    End Sub
#End Region

#Region "機種変更"
    ''' <summary>
    ''' Returns True without asking when the model is unchanged or none is set (-1). A warning
    ''' appears only when the kind changes or the new model is M9000, and only if the mode is not
    ''' mixer and the submode is not Normal; any answer but Yes returns False. Example: A9060DH to
    ''' A9120S in matrix mode with SingleOut asks, while A9060DH to A9120DL never asks.
    ''' </summary>
    Private Function CheckChangeModel(ByVal newModel As Integer) As Boolean
        CheckChangeModel = True
        Dim ret As Boolean = True
        If m_Model = newModel Or m_Model = -1 Then Exit Function

        If GetModelKind(m_Model) <> GetModelKind(newModel) OrElse newModel = enumMODEL.M9000 Then
            If m_SetData.Mode <> MixerModeIndex AndAlso m_SetData.SubMode <> MatrixSubModeIndex.Normal Then
                If ShowWarning(FormWarning.enumWarning.Model, Me) <> Windows.Forms.DialogResult.Yes Then
                    ret = False
                End If
            End If
        End If

        CheckChangeModel = ret
    End Function

    ''' <summary>
    ''' Any other value, including -1, gives kind 0.
    ''' </summary>
    Private Function GetModelKind(ByVal Model As Integer) As Integer
        GetModelKind = 0
        If Model = enumMODEL.M9000 Or Model = enumMODEL.A9060DH Or Model = enumMODEL.A9120DH Or Model = enumMODEL.A9120DL Then
            GetModelKind = 1
        ElseIf Model = enumMODEL.A9060S Or Model = enumMODEL.A9120S Or Model = enumMODEL.A9240SH Then
            GetModelKind = 2
        End If
    End Function
#End Region

#Region "モード変更"
    ''' <summary>
    ''' Returns True without asking when no mode is set yet (-1) or all eight slots are empty;
    ''' otherwise it returns True only if the user answers Yes.
    ''' </summary>
    Private Function CheckChangeMode(ByVal newMode As Integer) As Boolean
        CheckChangeMode = True
        Dim ret As Boolean = True

        If m_SetData.Mode = -1 Then Exit Function

        Dim iRet As Boolean = True
        For i As Integer = 0 To 7
            If Not IsKeep(i) Then
                iRet = False
                Exit For
            End If
        Next
        If iRet Then Exit Function

        If ShowWarning(FormWarning.enumWarning.Mode, Me) <> Windows.Forms.DialogResult.Yes Then
            ret = False
        End If

        CheckChangeMode = ret
    End Function

    ''' <summary>
    ''' Same check as CheckChangeMode, but it tests the submode for -1 and shows the submode
    ''' warning.
    ''' </summary>
    Private Function CheckChangeSubMode(ByVal newMode As Integer) As Boolean
        CheckChangeSubMode = True
        Dim ret As Boolean = True

        If m_SetData.SubMode = -1 Then Exit Function

        Dim iRet As Boolean = True
        For i As Integer = 0 To 7
            If Not IsKeep(i) Then
                iRet = False
                Exit For
            End If
        Next
        If iRet Then Exit Function

        If ShowWarning(FormWarning.enumWarning.SubMode, Me) <> Windows.Forms.DialogResult.Yes Then
            ret = False
        End If

        CheckChangeSubMode = ret
    End Function

    '*******************************************************************************
    '機能　モード変更でスロットの設定が失われないかの判定
    '引数　idx As Integer : スロットインデックス(0～7)
    '戻値　True : 失われない
    '備考　モード変更は全スロットを空にするので、空きスロットだけが失われない
    '*******************************************************************************
    Private Function IsKeep(ByVal idx As Integer) As Boolean
        IsKeep = (m_SetData.SlotModule(idx) = GeneralConst.ModuleNone)
    End Function

#End Region

#Region "入力チェック"
    '*******************************************************************************
    '機能　名称の禁則文字の削除
    '引数　name As String : 名称(削除後の名称を返す)
    '備考　名称はASCIIでファイルに書かれるので、表示可能なASCII文字だけを残す
    '*******************************************************************************
    Private Sub CheckName(ByRef name As String)
        ' Characters from space to tilde are kept, in order; for example "Aü b" plus a tab becomes
        ' "A b".
        Dim i As Integer
        Dim s As String = ""

        For i = 0 To name.Length - 1
            If name.Chars(i) >= " "c And name.Chars(i) <= "~"c Then s = s & name.Chars(i)
        Next i
        name = s
    End Sub

    '*******************************************************************************
    '機能　パスワードの禁則文字の削除
    '引数　pwd As String : パスワード(削除後のパスワードを返す)
    '備考　パスワードは1～8の数字4桁(桁数はTextBoxPasswordのMaxLength)
    '*******************************************************************************
    Private Sub CheckPassword(ByRef pwd As String)
        ' Length is not checked here; for example "1290a8" becomes "128".
        Dim i As Integer
        Dim s As String = ""

        For i = 0 To pwd.Length - 1
            If pwd.Chars(i) >= "1"c And pwd.Chars(i) <= "8"c Then s = s & pwd.Chars(i)
        Next i
        pwd = s
    End Sub
#End Region


    '↓↓↓2015.10.09 Add
    Public Sub Send(ByVal datas As ClassAdjustsData, ByVal frm As Form)
        ' The message resource is loaded before the m_Communication check, so that check comes
        ' first among the actions, and the port is opened before anything else is stored.
        Dim rm As Resources.ResourceManager
        rm = ModuleMain.GetMessageResource()

        If m_Communication Then Exit Sub

        OpenCommPort()
        If Not m_Connect Then
            MessageBox.Show(rm.GetString("MessageCommunicationError"), Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        ' Both are stored before SendData runs, because SendData reads them and restores
        ' m_AdjustForm once m_AdjustData has no entries.
        m_AdjustData = datas
        m_AdjustForm = frm

        SendData()
    End Sub
    '↑↑↑2015.10.09 Add

    Private Sub MenuItemHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemHelp.Click
    End Sub

End Class
