''' <summary>ファイル処理モジュール（定数、変換、ミキサー設定、読込み補助）</summary>
Partial Module ModuleSetFile

#Region "定数定義"
	' XXX_MAX 個数
	Private Const SLOT_MAX As Integer = 8												' スロット数
	Private Const INPUT_MAX As Integer = 8												' 入力チャンネル数
	Private Const OUTPUT_MAX As Integer = 8												' 出力チャンネル数
	Private Const CIN_MAX As Integer = 12												' Ctrl In数
	Private Const COUT_MAX As Integer = 12												' Ctrl Out数
	Private Const ZMCIN_MAX As Integer = 12												' ZMシミュレートCtrl In数
	Private Const REMOTE_MAX As Integer = 2												' リモートコントローラ数
	Private Const EVENT_MAX As Integer = 32												' プリセットイベント数
	Private Const SCENE_MAX As Integer = 32												' シーン数
	Private Const EQ_MAX As Integer = 10												' PEQバンド数
	''' <summary>
	''' One byte per stereo pair: 4 input pairs, then 4 output pairs (ReadMixStLink/WriteMixStLink).
	''' </summary>
	Private Const ST_LINK_MAX As Integer = 8
	Private Const ANC_MON_MAX As Integer = 4											' Lamp Color数

	''' <summary>
	''' Output parameter blocks kept in the system area: the A-9000 main body outputs, which no
	''' T-001T slot carries.
	''' </summary>
	Private Const OUTPUT_PRM_MAX As Integer = 2

	' XXX_PER_SLOT スロット当りのチャンネル数
	Private Const INPUT_PER_SLOT As Integer = 2											' D-001T, AN-001T
	Private Const INPUT_PER_SLOT_ZP As Integer = 1										' ZP-001T
	Private Const OUTPUT_PER_SLOT As Integer = 2										' T-001T
	Private Const OUTPUT_SCE_PER_SLOT As Integer = 2									' T-001T シーン

	' XXX_NAME_SIZE 名称のバイト数（画面の入力は7文字まで）
	Private Const INPUT_NAME_SIZE As Integer = 7
	Private Const OUTPUT_NAME_SIZE As Integer = 7
	Private Const SCENE_NAME_SIZE As Integer = 7

	' 番兵値（スイッチ 0 で記録される）
	Private Const CH_SPK_SYNC As Integer = 12											' Sync Out なし
	Private Const DT_SKEY As Integer = 41												' Delay Off
	Private Const MON_GPO As Integer = 8												' Monitor Out なし

	' ページングゾーン数
	Private Const PAGING_ZONE_MAX As Integer = 4
#End Region

#Region "Conv"
	''' <summary>
	''' Two bytes, high byte first, to an unsigned value (0 to 65535). Record headers use it for the
	''' slot number and the area size, so 32768 is stored as &amp;H80 &amp;H00.
	''' </summary>
	Private Function Conv2ByteLong(ByVal b() As Byte) As Long
		Return (CLng(b(0)) << 8) Or CLng(b(1))
	End Function

	''' <summary>
	''' Inverse of Conv2ByteLong: buf(0) gets the high byte, buf(1) the low byte.
	''' </summary>
	Private Sub ConvLong2Byte(ByVal value As Long, ByRef buf() As Byte)
		buf(0) = CByte((value >> 8) And &HFF)
		buf(1) = CByte(value And &HFF)
	End Sub

	''' <summary>
	''' Encodes s as ASCII into the first size bytes of buf, cutting it at size and filling the rest
	''' with 0. Nothing is taken as "" (Replace returns Nothing for an empty name). The readers strip
	''' the 0 fill, so a name shorter than its field reads back unchanged.
	''' </summary>
	Private Sub ConvStringBytes(ByVal s As String, ByRef buf() As Byte, ByVal size As Integer)
		Dim src() As Byte

		Array.Clear(buf, 0, size)
		If (s Is Nothing) Then
			s = ""
		End If
		src = System.Text.Encoding.ASCII.GetBytes(s)
		Array.Copy(src, buf, Math.Min(src.Length, size))
	End Sub
#End Region

#Region "Mix"
	''' <summary>
	''' Reads the mixer system area in the order WriteMixA9000 writes it. Returns RET_NG (1) if
	''' slotno is not 0, otherwise ReadRomInfo's result; nothing after the header is read if it
	''' fails.
	''' </summary>
	Private Function ReadMixA9000(ByVal slotno As Integer, ByRef br As System.IO.BinaryReader, ByRef sdat As ClassSetData) As Integer
		Dim ch As Integer
		Dim i As Integer
		Dim ret As Integer
		Const RET_NG As Integer = 1


		ret = RET_NG
		If (slotno = 0) Then
			ret = ReadRomInfo(br, sdat, APL_MIXER)
			If (ret = RET_RD_OK) Then
				' モジュール情報
				Call ReadModInfo(br, sdat)

				' リモートコントロール
				sdat.SubMode = GeneralConst.SubModeOrigin
				sdat.DevelopSlotSetModule()
				For ch = 0 To REMOTE_MAX - 1
					Call ReadRemoteVol(br, sdat.Remotes(ch))
				Next ch
				sdat.DevelopRemoteSetModule()

				' RS232C, Front Panel Protect, Policy
				Call ReadProtect(br, sdat.Keylock)
				Call ReadRs232c(br, sdat.Comm)

				' Input名
				For ch = 0 To INPUT_MAX - 1
					Call ReadInName(br, sdat.Inputs.Name(ch))
				Next ch

				' Output名
				For ch = 0 To OUTPUT_MAX - 1
					Call ReadOutName(br, sdat.Outputs.Name(ch))
				Next ch

				' Vox, Super Ducker 共通パラメータ
				Call ReadVoxTime(br, sdat.Inputs)

				' アナログモジュール構成
				Call ReadAlModule(br, sdat)

				' Ancillary Channel
				Call ReadAncMonitorSetting(br, sdat)

				' Ctrl In設定
				For i = 0 To CIN_MAX - 1
					Call ReadMixCtrlIn(br, sdat.Cins.Item(i))
				Next i

				' Ctrl Out設定
				For i = 0 To COUT_MAX - 1
					Call ReadMixCtrlOut(br, sdat.Couts.Item(i))
				Next i

				' Power On シーン選択
				Call ReadMixPowerOn(br, sdat.Scenes)

				' Editスイッチ
				Call ReadMtxEdit(br, sdat.Inputs)

				' NOM Attenuation
				Call ReadMixAttenuate(br, sdat.Inputs)

				' Stereo Link
				Call ReadMixStLink(br, sdat)

				' シーン名
				For i = 0 To SCENE_MAX - 1
					Call ReadMixSceneName(br, sdat.Scenes.Name(i))
				Next i

				' Paging
				Call ReadMixPaging(br, sdat.Paging)
				For i = 0 To PAGING_ZONE_MAX - 1
					Call ReadMixGroup(br, sdat.Paging.PagingZone(i))
				Next i

				' Ducker
				For ch = 0 To INPUT_MAX - 1
					Call ReadMixDucker(br, sdat.Inputs.Item(ch))
				Next ch

				' NOM
				For ch = 0 To INPUT_MAX - 1
					Call ReadMixNom(br, sdat.Inputs.Item(ch))
				Next ch

				' 入力共通設定
				For ch = 0 To INPUT_MAX - 1
					Call ReadInCmn(br, sdat.Inputs.Item(ch))
				Next ch

				' 出力共通設定
				For ch = 0 To OUTPUT_MAX - 1
					Call ReadOutCmn(br, sdat.Outputs.Item(ch))
				Next ch

				' 本体出力パラメータ
				For ch = 0 To OUTPUT_PRM_MAX - 1
					Call ReadOutPrm(br, sdat.Outputs.Item(ch))
				Next ch

				' シーン設定（本体分）
				For i = 0 To SCENE_MAX - 1
					With sdat.Scenes.Item(i)
						For ch = 0 To INPUT_MAX - 1
							Call ReadMixDucker(br, .Inputs(ch))
						Next ch
						For ch = 0 To INPUT_MAX - 1
							Call ReadMixNom(br, .Inputs(ch))
						Next ch
						For ch = 0 To INPUT_MAX - 1
							Call ReadInCmn(br, .Inputs(ch))
						Next ch
						For ch = 0 To OUTPUT_MAX - 1
							Call ReadOutCmn(br, .Output(ch))
						Next ch
						For ch = 0 To OUTPUT_PRM_MAX - 1
							Call ReadOutPrm(br, .Output(ch))
						Next ch
						For ch = 0 To PAGING_ZONE_MAX - 1
							Call ReadMixGroup(br, .PagingZone(ch))
						Next ch
					End With
				Next i

				' SetUp Mode 初期設定
				Call ReadMtxActionMode(br, sdat)

				' モデルパーサZMシミュレートCtrlin設定
				For i = 0 To ZMCIN_MAX - 1
					Call ReadMixCtrlIn(br, sdat.Remotes.ZmCins.Item(i))
				Next i

				' アプリケーション情報
				Call ReadMixAplInfo(br, sdat)

				ret = RET_RD_OK
			End If
		End If

		Return ret
	End Function

	''' <summary>
	''' Reads a mixer D-001T slot: the ROM header, SCENE_MAX scene blocks, then the live block. A
	''' block is common settings, tone parameters and Vox for each of the slot's channels, the same
	''' order ReadMtxD001t uses.
	''' </summary>
	Private Function ReadMixD001t(ByVal slotno As Integer, ByRef br As System.IO.BinaryReader, ByRef sdat As ClassSetData) As Integer
		Dim chs As Integer
		Dim i As Integer
		Dim j As Integer
		Dim ret As Integer


		ret = RET_RD_NG_FILE
		If (slotno >= 1) Then
			chs = sdat.SlotSetInputChIndex(slotno - 1)
			If (chs + INPUT_PER_SLOT - 1 <= INPUT_MAX - 1) Then
				' RomData
				Call ReadRomInfoSkip(br)

				' シーン設定
				For i = 0 To SCENE_MAX - 1
					With sdat.Scenes.Item(i)
						For j = 0 To INPUT_PER_SLOT - 1
							Call ReadDAnCmnD001(br, .Inputs(chs + j))
						Next j
						For j = 0 To INPUT_PER_SLOT - 1
							Call ReadInPrm(br, .Inputs(chs + j))
						Next j
						For j = 0 To INPUT_PER_SLOT - 1
							Call ReadMixVox(br, .Inputs(chs + j))
						Next j
					End With
				Next i

				' 入力共通設定
				For j = 0 To INPUT_PER_SLOT - 1
					Call ReadDAnCmnD001(br, sdat.Inputs.Item(chs + j))
				Next j

				' 音質基本パラメータ
				For j = 0 To INPUT_PER_SLOT - 1
					Call ReadInPrm(br, sdat.Inputs.Item(chs + j))
				Next j

				' Vox スレッショルド
				For j = 0 To INPUT_PER_SLOT - 1
					Call ReadMixVox(br, sdat.Inputs.Item(chs + j))
				Next j

				' 処理済み
				ret = RET_RD_OK
			End If
		End If

		Return (ret)
	End Function

	''' <summary>
	''' Reads a mixer AN-001T slot: the ROM header, SCENE_MAX scene blocks, then the live block, each
	''' in the order ReadMtxAn001t uses.
	''' </summary>
	Private Function ReadMixAn001t(ByVal slotno As Integer, ByRef br As System.IO.BinaryReader, ByRef sdat As ClassSetData) As Integer
		Dim chs As Integer
		Dim i As Integer
		Dim j As Integer
		Dim ret As Integer


		ret = RET_RD_NG_FILE
		If (slotno >= 1) Then
			chs = sdat.SlotSetInputChIndex(slotno - 1)
			If (chs + INPUT_PER_SLOT - 1 <= INPUT_MAX - 1) Then
				' RomData
				Call ReadRomInfoSkip(br)

				' シーン設定
				For i = 0 To SCENE_MAX - 1
					With sdat.Scenes.Item(i)
						For j = 0 To INPUT_PER_SLOT - 1
							Call ReadDAnCmnAN001(br, .Inputs(chs + j))
						Next j
						For j = 0 To INPUT_PER_SLOT - 1
							Call ReadAn001tPrm(br, .Inputs(chs + j))
						Next j
					End With
				Next i

				' 入力共通設定
				For j = 0 To INPUT_PER_SLOT - 1
					Call ReadDAnCmnAN001(br, sdat.Inputs.Item(chs + j))
				Next j

				' AN-001T Parameter
				For j = 0 To INPUT_PER_SLOT - 1
					Call ReadAn001tPrm(br, sdat.Inputs.Item(chs + j))
				Next j

				' 処理済み
				ret = RET_RD_OK
			End If
		End If

		Return (ret)
	End Function

	''' <summary>
	''' Reads a mixer ZP-001T slot: as ReadMtxZp001t (header and 14 bytes before the channel range
	''' check), with SCENE_MAX scene blocks before the live block.
	''' </summary>
	Private Function ReadMixZp001t(ByVal slotno As Integer, ByRef br As System.IO.BinaryReader, ByRef sdat As ClassSetData) As Integer
		Dim chs As Integer
		Dim i As Integer
		Dim j As Integer
		Dim ret As Integer


		ret = RET_RD_NG_FILE
		If (slotno >= 1) Then
			' RomData
			Call ReadRomInfoSkip(br)

			' Src5(固定値0x02)
			Call ReadSkipData(br, MODULE_ZP_001T_NEW)

			chs = sdat.SlotSetInputChIndex(slotno - 1)
			If (chs + INPUT_PER_SLOT_ZP - 1 <= INPUT_MAX - 1) Then
				' シーン設定
				For i = 0 To SCENE_MAX - 1
					For j = 0 To INPUT_PER_SLOT_ZP - 1
						Call ReadZp001tPrm(br, sdat.Scenes.Item(i).Inputs(chs + j))
					Next j
				Next i

				' 基本入力処理パラメータ
				For j = 0 To INPUT_PER_SLOT_ZP - 1
					Call ReadZp001tPrm(br, sdat.Inputs.Item(chs + j))
				Next j

				' 正常終了
				ret = RET_RD_OK
			End If
		End If

		Return (ret)
	End Function

	''' <summary>
	''' Reads what WriteMixPaging writes: OnOff, Input, Trigger, 4 zone slots, the sync switch and
	''' channel, Disable, then OUTPUT_MAX output assignments.
	''' </summary>
	Private Sub ReadMixPaging(ByRef br As System.IO.BinaryReader, ByRef sdat As ClassPagingData)
		Dim i As Integer

		With sdat
			.OnOff = (br.ReadByte() <> STS_OFF)
			.Input = br.ReadByte
			.Trigger = br.ReadByte
			For i = 0 To PAGING_ZONE_MAX - 1
				.Item(i) = br.ReadByte
			Next i
			.SyncOut = ChangeSyncOutR(br.ReadByte, br.ReadByte)
			.Disable = (br.ReadByte() <> STS_OFF)
			For i = 0 To OUTPUT_MAX - 1
				.Output(i) = br.ReadByte
			Next i
		End With

	End Sub

	Private Sub ReadMixGroup(ByRef br As System.IO.BinaryReader, ByRef sdat As ClassPagingZoneData)
		Dim i As Integer

		With sdat
			For i = 0 To OUTPUT_MAX - 1
				.Item(i) = (br.ReadByte() <> STS_OFF)
			Next
		End With
	End Sub

	''' <summary>
	''' Writes the mixer system area; ReadMixA9000 reads it in the same order. Like the matrix area
	''' it must fit within SLOT_AREA_SIZE_A9000 (32768) bytes.
	''' </summary>
	Private Function WriteMixA9000(ByVal slotno As Integer, ByRef bw As System.IO.BinaryWriter, ByRef sdat As ClassSetData) As Integer
		Dim ch As Integer
		Dim i As Integer
		Dim ret As Integer
		Const RET_NG As Integer = 1

		ret = RET_NG
		If (slotno = 0) Then
			' ROM Info 
			Call WriteRomInfo(bw, sdat)

			' モジュール情報
			Call WriteModInfo(bw, sdat)

			' リモートコントロール
			For ch = 0 To REMOTE_MAX - 1
				Call WriteRemoteVol(bw, sdat.Remotes(ch))
			Next ch

			' RS232C, Front Panel Protect, Policy
			Call WriteProtect(bw, sdat.Keylock)
			Call WriteRs232c(bw, sdat.Comm)

			' Input名
			For ch = 0 To INPUT_MAX - 1
				Call WriteInName(bw, sdat.Inputs.Name(ch))
			Next ch

			' Output名
			For ch = 0 To OUTPUT_MAX - 1
				Call WriteOutName(bw, sdat.Outputs.Name(ch))
			Next ch

			' Vox, Super Ducker 共通パラメータ
			Call WriteVoxTime(bw, sdat.Inputs)

			' アナログモジュール構成
			Call WriteAlModule(bw, sdat)

			' Ancillary Channel
			Call WriteAncMonitorSetting(bw, sdat)

			' Ctrl In設定
			For i = 0 To CIN_MAX - 1
				Call WriteMixCtrlIn(bw, sdat.Cins.Item(i))
			Next i

			' Ctrl Out設定
			For i = 0 To COUT_MAX - 1
				Call WriteMixCtrlOut(bw, sdat.Couts.Item(i))
			Next i

			' Power On シーン選択
			Call WriteMixPowerOn(bw, sdat.Scenes)

			' Editスイッチ
			Call WriteMtxEdit(bw, sdat.Inputs)

			' NOM Attenuation
			Call WriteMixAttenuate(bw, sdat.Inputs)

			' Stereo Link
			Call WriteMixStLink(bw, sdat)

			' シーン名
			For i = 0 To SCENE_MAX - 1
				Call WriteMixSceneName(bw, sdat.Scenes.Name(i))
			Next i

			' Paging
			Call WriteMixPaging(bw, sdat.Paging)
			For i = 0 To PAGING_ZONE_MAX - 1
				Call WriteMixGroup(bw, sdat.Paging.PagingZone(i))
			Next i

			' Ducker
			For ch = 0 To INPUT_MAX - 1
				Call WriteMixDucker(bw, sdat.Inputs.Item(ch))
			Next ch

			' NOM
			For ch = 0 To INPUT_MAX - 1
				Call WriteMixNom(bw, sdat.Inputs.Item(ch))
			Next ch

			' 入力共通設定
			For ch = 0 To INPUT_MAX - 1
				Call WriteInCmn(bw, sdat.Inputs.Item(ch))
			Next ch

			' 出力共通設定
			For ch = 0 To OUTPUT_MAX - 1
				Call WriteOutCmn(bw, sdat.Outputs.Item(ch))
			Next ch

			' 本体出力パラメータ
			For ch = 0 To OUTPUT_PRM_MAX - 1
				Call WriteOutPrm(bw, sdat.Outputs.Item(ch))
			Next ch

			' シーン設定（本体分）
			For i = 0 To SCENE_MAX - 1
				With sdat.Scenes.Item(i)
					For ch = 0 To INPUT_MAX - 1
						Call WriteMixDucker(bw, .Inputs(ch))
					Next ch
					For ch = 0 To INPUT_MAX - 1
						Call WriteMixNom(bw, .Inputs(ch))
					Next ch
					For ch = 0 To INPUT_MAX - 1
						Call WriteInCmn(bw, .Inputs(ch))
					Next ch
					For ch = 0 To OUTPUT_MAX - 1
						Call WriteOutCmn(bw, .Output(ch))
					Next ch
					For ch = 0 To OUTPUT_PRM_MAX - 1
						Call WriteOutPrm(bw, .Output(ch))
					Next ch
					For ch = 0 To PAGING_ZONE_MAX - 1
						Call WriteMixGroup(bw, .PagingZone(ch))
					Next ch
				End With
			Next i

			' SetUp Mode 初期設定
			Call WriteMtxActionMode(bw, sdat)

			' モデルパーサZMシミュレートCtrlin設定
			For i = 0 To ZMCIN_MAX - 1
				Call WriteMixCtrlIn(bw, sdat.Remotes.ZmCins.Item(i))
			Next i

			' アプリケーション情報
			Call WriteMixAplInfo(bw, sdat)

			ret = RET_WT_OK
		End If

		Return ret
	End Function

	''' <summary>
	''' As WriteMtxD001t (header before the channel range check), with SCENE_MAX scene blocks
	''' before the live block and the mixer Vox.
	''' </summary>
	Private Function WriteMixD001t(ByVal slotno As Integer, ByRef bw As System.IO.BinaryWriter, ByRef sdat As ClassSetData) As Integer
		Dim chs As Integer
		Dim i As Integer
		Dim j As Integer
		Dim ret As Integer

		ret = RET_WT_NG
		If (slotno >= 1) Then
			' ROM Info
			Call WriteRomInfo(bw, sdat)

			chs = sdat.SlotSetInputChIndex(slotno - 1)
			If (chs + INPUT_PER_SLOT - 1 <= INPUT_MAX - 1) Then
				' シーン設定
				For i = 0 To SCENE_MAX - 1
					With sdat.Scenes.Item(i)
						For j = 0 To INPUT_PER_SLOT - 1
							Call WriteDAnCmnD001(bw, .Inputs(chs + j))
						Next j
						For j = 0 To INPUT_PER_SLOT - 1
							Call WriteInPrm(bw, .Inputs(chs + j))
						Next j
						For j = 0 To INPUT_PER_SLOT - 1
							Call WriteMixVox(bw, .Inputs(chs + j))
						Next j
					End With
				Next i

				' 入力共通設定
				For j = 0 To INPUT_PER_SLOT - 1
					Call WriteDAnCmnD001(bw, sdat.Inputs.Item(chs + j))
				Next j

				' 音質基本パラメータ
				For j = 0 To INPUT_PER_SLOT - 1
					Call WriteInPrm(bw, sdat.Inputs.Item(chs + j))
				Next j

				' Vox スレッショルド
				For j = 0 To INPUT_PER_SLOT - 1
					Call WriteMixVox(bw, sdat.Inputs.Item(chs + j))
				Next j

				ret = RET_WT_OK
			End If
		End If

		Return (ret)
	End Function

	Private Function WriteMixAn001t(ByVal slotno As Integer, ByRef bw As System.IO.BinaryWriter, ByRef sdat As ClassSetData) As Integer
		Dim chs As Integer
		Dim i As Integer
		Dim j As Integer
		Dim ret As Integer

		ret = RET_WT_NG
		If (slotno >= 1) Then
			' ROM Info
			Call WriteRomInfo(bw, sdat)

			chs = sdat.SlotSetInputChIndex(slotno - 1)
			If (chs + INPUT_PER_SLOT - 1 <= INPUT_MAX - 1) Then
				' シーン設定
				For i = 0 To SCENE_MAX - 1
					With sdat.Scenes.Item(i)
						For j = 0 To INPUT_PER_SLOT - 1
							Call WriteDAnCmnAN001(bw, .Inputs(chs + j))
						Next j
						For j = 0 To INPUT_PER_SLOT - 1
							Call WriteAn001tPrm(bw, .Inputs(chs + j))
						Next j
					End With
				Next i

				' 入力共通設定
				For j = 0 To INPUT_PER_SLOT - 1
					Call WriteDAnCmnAN001(bw, sdat.Inputs.Item(chs + j))
				Next j

				' AN-001T Parameter
				For j = 0 To INPUT_PER_SLOT - 1
					Call WriteAn001tPrm(bw, sdat.Inputs.Item(chs + j))
				Next j

				ret = RET_WT_OK
			End If
		End If

		Return (ret)
	End Function

	Private Function WriteMixZp001t(ByVal slotno As Integer, ByRef bw As System.IO.BinaryWriter, ByRef sdat As ClassSetData) As Integer
		Dim chs As Integer
		Dim i As Integer
		Dim j As Integer
		Dim ret As Integer

		ret = RET_WT_NG
		If (slotno >= 1) Then
			' RomData
			Call WriteRomInfo(bw, sdat)

			' Src5(固定値0x02)          1
			Call WriteFillByteData(bw, MODULE_ZP_001T_NEW)

			chs = sdat.SlotSetInputChIndex(slotno - 1)
			If (chs + INPUT_PER_SLOT_ZP - 1 <= INPUT_MAX - 1) Then
				' シーン設定
				For i = 0 To SCENE_MAX - 1
					For j = 0 To INPUT_PER_SLOT_ZP - 1
						Call WriteZp001tPrm(bw, sdat.Scenes.Item(i).Inputs(chs + j))
					Next j
				Next i

				' 基本入力処理パラメータ
				For j = 0 To INPUT_PER_SLOT_ZP - 1
					Call WriteZp001tPrm(bw, sdat.Inputs.Item(chs + j))
				Next j

				ret = RET_WT_OK
			End If
		End If

		Return (ret)
	End Function
#End Region

#Region "Comm"
	''' <summary>
	''' Reads the 1 + SLOT_MAX bytes WriteModInfo writes. The first (the A-9000 itself) is not kept;
	''' each slot code goes through ChangeModuleR. Codes 3 and 6 both come back as 3 here, and
	''' ReadAlModule tells them apart.
	''' </summary>
	Private Sub ReadModInfo(ByRef br As System.IO.BinaryReader, ByRef sdat As ClassSetData)
		Dim a9000 As Byte
		Dim i As Integer

		' A-9000
		a9000 = br.ReadByte

		For i = 0 To SLOT_MAX - 1
			sdat(i) = ChangeModuleR(br.ReadByte)
		Next i
	End Sub

	''' <summary>
	''' Reads the 1 + SLOT_MAX bytes WriteAlModule writes. A slot that ReadModInfo gave code 3
	''' (file code MODULE_ANALOG_IN, written for both 3 and 6) takes its code from this byte
	''' through ChangeAnalogModuleR: ANA_MODULE_OTHER stays 3, anything else becomes 6. Since
	''' DevelopSlotSetModule already ran on the codes before this, it runs again if one changed.
	''' </summary>
	Private Sub ReadAlModule(ByRef br As System.IO.BinaryReader, ByRef sdat As ClassSetData)
		Dim a9000 As Byte
		Dim ana As Integer
		Dim changed As Boolean
		Dim i As Integer

		' A-9000
		a9000 = br.ReadByte

		changed = False
		For i = 0 To SLOT_MAX - 1
			ana = br.ReadByte
			If (sdat(i) = 3) Then
				sdat(i) = ChangeAnalogModuleR(ana)
				If (sdat(i) <> 3) Then
					changed = True
				End If
			End If
		Next i

		If (changed) Then
			sdat.DevelopSlotSetModule()
		End If
	End Sub

	''' <summary>
	''' Reads what WriteProtect writes. The two summary bytes are derived from the flags, so they
	''' are read and not kept. The password is 4 bytes with its 0 fill removed.
	''' </summary>
	Private Sub ReadProtect(ByRef br As System.IO.BinaryReader, ByRef sdat As ClassKeylockData)
		Dim ch As Integer
		Dim unlock As Byte

		With sdat
			.All = (br.ReadByte() <> STS_OFF)
			unlock = br.ReadByte
			For ch = 0 To INPUT_MAX - 1
				.Input(ch) = (br.ReadByte() <> STS_OFF)
			Next ch

			unlock = br.ReadByte
			For ch = 0 To OUTPUT_MAX - 1
				.Output(ch) = (br.ReadByte() <> STS_OFF)
			Next ch
			.Utility = (br.ReadByte() <> STS_OFF)
			.Power = (br.ReadByte() <> STS_OFF)

			.Password = New String(br.ReadChars(4)).TrimEnd(ControlChars.NullChar)
		End With
	End Sub

	''' <summary>
	''' Reads the 18 bytes WriteInCmn writes: a spare byte, the volume, 8 cross point flags and 8
	''' cross point levels.
	''' </summary>
	Private Sub ReadInCmn(ByRef br As System.IO.BinaryReader, ByRef sdat As ClassInputData)
		Dim ch As Integer
		Dim unused As Byte

		With sdat
			' 未使用
			unused = br.ReadByte

			' 入力音量
			.Volume.Level = br.ReadByte

			' Input Ch XPoint
			For ch = 0 To OUTPUT_MAX - 1
				.CrossPoint(ch) = (br.ReadByte() <> STS_OFF)
			Next ch

			' Input MaxLv
			For ch = 0 To OUTPUT_MAX - 1
				.CrossPoint.Level(ch) = br.ReadByte
			Next ch
		End With
	End Sub

	Private Sub ReadMtxEvent(ByRef br As System.IO.BinaryReader, ByRef sdat As ClassEventData)
		Dim i As Integer

		With sdat
			.Use = br.ReadByte
			.Input = br.ReadByte
			For i = 0 To INPUT_MAX - 1
				sdat(i) = (br.ReadByte() <> STS_OFF)
			Next
			.Trigger = br.ReadByte
			.Signal = br.ReadByte
			.BusyInput = br.ReadByte
			.SyncOut = ChangeSyncOutR(br.ReadByte, br.ReadByte)
			For i = 0 To 4 - 1
				.Selection(i) = br.ReadByte
			Next
		End With
	End Sub

	''' <summary>
	''' Reads the SubMode byte. DevelopSlotSetModule ran earlier with SubMode 0, and the main body's
	''' output count depends on SubMode, so it runs again for any other value.
	''' </summary>
	Private Sub ReadMtxActionMode(ByRef br As System.IO.BinaryReader, ByRef sdat As ClassSetData)

		With sdat
			.SubMode = br.ReadByte
			If (.SubMode <> GeneralConst.SubModeOrigin) Then
				.DevelopSlotSetModule()
			End If
		End With
	End Sub

	Private Sub ReadMtxZpOut(ByRef br As System.IO.BinaryReader, ByRef sdat As ClassInputData)
		Dim j As Integer

		With sdat
			For j = 0 To 4 - 1
				sdat(j) = (br.ReadByte() <> STS_OFF)
			Next
		End With
	End Sub
#End Region

End Module
