''' <summary>ファイル処理モジュール</summary>
Partial Module ModuleSetFile

	' 表示用関数

	' 内部定義モジュール
#Region "定数定義"
	' RET_XXX Return値
	Public Const RET_RD_OK As Integer = 0												' リードＯＫ
	''' <summary>
	''' Nonzero read results; besides these codes, ReadMtxData and ReadMixData return -1 when a slot
	''' number in the image is out of place or out of range.
	''' </summary>
	Public Const RET_RD_NG_FILE As Integer = 1											' ファイル読込みエラー
	Public Const RET_RD_NG_APLMOD As Integer = 2										' モデル不一致
	Public Const RET_RD_NG_VERSION As Integer = 3										' バージョン不一致

	''' <summary>
	''' Write results; WriteMtxC001t and WriteMixC001t report failure with RET_RD_NG_FILE, which has
	''' the same value 1 as RET_WT_NG.
	''' </summary>
	Public Const RET_WT_OK As Integer = 0												' ライトＯＫ
	Public Const RET_WT_NG As Integer = 1												' ファイル書込みエラー

	' A9000_IDENTIFIER
	Private Const A9000_IDENTIFIER As String = "A-9000_V1.00Data"						' ファイルヘッダに記載する識別子

	' SLOT_AREA_SIZE_XXX MOSFILE内に記録されるデータエリアのサイズ
	Private Const SLOT_AREA_SIZE_32K As Long = 32768									' 32kバイト
	''' <summary>
	''' Slot area sizes count only the body bytes of a slot record; every record also carries a
	''' 4-byte header (slot number and length) that is added separately.
	''' </summary>
	Private Const SLOT_AREA_SIZE_2K As Long = 2048										' 2kバイト

	''' <summary>
	''' A zero-size area means the record is header only, so the reader hands the slot parser an
	''' empty stream.
	''' </summary>
	Private Const SLOT_AREA_SIZE_0 As Long = 0											' 0kバイト

	''' <summary>
	''' These per-module sizes are looked up by internal module code in GetSlotAreaSize, which
	''' decides both the total buffer size and the fixed offset of every following record.
	''' </summary>
	Private Const SLOT_AREA_SIZE_A9000 As Long = SLOT_AREA_SIZE_32K						' A-9000(IO mod.)
	Private Const SLOT_AREA_SIZE_T001T As Long = SLOT_AREA_SIZE_32K						' T-001T(出力)
	Private Const SLOT_AREA_SIZE_D001T As Long = SLOT_AREA_SIZE_32K						' D-001T(入力)
	''' <summary>
	''' ZP-001T and C-001T bodies get 2048 bytes; an example C-001T matrix body uses 18 ROM bytes +
	''' 14 skipped bytes + 8 × 8 entry bytes = 96 of them, and the rest stays zero.
	''' </summary>
	Private Const SLOT_AREA_SIZE_ZP001T As Long = SLOT_AREA_SIZE_2K						' ZP-001T(パーサ)
	Private Const SLOT_AREA_SIZE_C001T As Long = SLOT_AREA_SIZE_2K						' C-001T(CTRL)

	Private Const SLOT_AREA_SIZE_AN001T As Long = SLOT_AREA_SIZE_32K					' AN-001T(入力)

	Private Const SLOT_AREA_SIZE_ZP_NEW As Long = SLOT_AREA_SIZE_2K						' 新ZP-001T(パーサ)

	''' <summary>
	''' Any module code not listed in GetSlotAreaSize falls through to this size, so such slots are
	''' written and read as header-only records.
	''' </summary>
	Private Const SLOT_AREA_SIZE_OTHER As Long = SLOT_AREA_SIZE_0
	
	' Switch_XXX
	Private Const STS_OFF As Integer = 0
	''' <summary>
	''' Flags are stored as single bytes; readers treat any byte other than STS_OFF as on, and
	''' writers emit Booleans that BinaryWriter stores as one byte, 0 or 1.
	''' </summary>
	Private Const STS_ON As Integer = 1

	' APL_XXX アプリケーション
	Private Const APL_MATRIX As Integer = 0
	''' <summary>
	''' Compared with the application byte of the ROM info; ReadRomInfo rejects a file whose byte
	''' differs from the mode the caller expects.
	''' </summary>
	Private Const APL_MIXER As Integer = 1

	' POWER_XXX
	Private Const POWER_STATE As Integer = 0

	' MODULE_XXX Module Type No.
	' スロット設定情報エリア内で使用される
	' MODULE_A_9000/* A-9000(IO mod.) */	        7
	Private Const MODULE_A_9000 As Integer = 0

	' MODULE_T_001T/* T-001(Output) */            5
	Private Const MODULE_T_001T As Integer = 1

	' MODULE_D_001T/* D-001(Input) */	            0
	Private Const MODULE_D_001T As Integer = 2

	' MODULE_ZP_001T/* ZP-001(Parser(old)) */	    2
	Private Const MODULE_ZP_001T As Integer = 3

	' MODULE_C_001T/* C-001(Master Opt) */	        4
	Private Const MODULE_C_001T As Integer = 4

	' MODULE_AN_001T		                        1
	Private Const MODULE_AN_001T As Integer = 7

	' MODULE_ZP_001T_NEW/* ZP-001(Parser(new)) */	2
	Private Const MODULE_ZP_001T_NEW As Integer = 14

	' MODULE_ANALOG IN	                            3
	Private Const MODULE_ANALOG_IN As Integer = 15

	' MODULE_UNKNOWN
	Private Const MODULE_UNKNOWN As Integer = 16

	''' <summary>
	''' Analog-module flags as stored in the file; ChangeAnalogModuleW produces ANA_MODULE_OTHER
	''' only for internal code 3, and ChangeAnalogModuleR maps it back to 3.
	''' </summary>
	Private Const ANA_MODULE_NONE As Integer = 0
	Private Const ANA_MODULE_OTHER As Integer = 1

	' AN_XXX Bypass Active
	Private Const AN_ACTIVE As Integer = 0
	''' <summary>
	''' The file stores active as 0 and bypass as 1, the reverse of the Boolean sense used in sdat
	''' (ChangeAnOnR gives True for AN_ACTIVE).
	''' </summary>
	Private Const AN_BYPASS As Integer = 1
#End Region


	' 公開モジュール
#Region "Matrix設定処理"
	''' <summary>
	''' Parses a matrix-mode settings image into sdat. The image is a run of slot records, each made
	''' of a 2-byte slot number, a 2-byte body length and the body itself. The first record must be
	''' the system slot 0, followed by one record per module slot. Reading stops after SLOT_MAX + 1
	''' records, at the first non-OK result, or at a bad slot number, and the last result is
	''' returned: RET_RD_OK, a code from a slot parser, or -1.
	''' </summary>
	Public Function ReadMtxData(ByRef rdat() As Byte, ByRef sdat As ClassSetData) As Integer
		Dim br As System.IO.BinaryReader
		Dim slotno As Long
		Dim slotidx As Long
		Dim datasize As Long
		Dim ret As Integer
		Dim sbr As System.IO.BinaryReader

		' Each body is copied into its own MemoryStream below, so a slot parser that reads less
		' than its body, or closes its reader, never moves the position where the next header is
		' read.
		br = New System.IO.BinaryReader(New System.IO.MemoryStream(rdat))
		slotidx = 0
		Do
			' The header fields are decoded by Conv2ByteLong and must match what ConvLong2Byte
			' writes in WriteMtxData; the length field sizes the ReadBytes call that extracts the
			' body.
			slotno = Conv2ByteLong(br.ReadBytes(2))
			datasize = Conv2ByteLong(br.ReadBytes(2))

			' スロット単位のデータ
			sbr = New System.IO.BinaryReader(New System.IO.MemoryStream(br.ReadBytes(CInt(datasize))))

			' スロット設定データ
			If (slotidx = 0) Then
				' システム・スロット
				If (slotno <> 0) Then
					' Record 0 must carry slot number 0, otherwise parsing stops with -1 before
					' any system data is read.
					ret = -1
					Exit Do
				End If
				' The system parser also checks the identifier and the application byte, so a
				' foreign file or a mixer file ends the loop here with RET_RD_NG_VERSION or
				' RET_RD_NG_APLMOD.
				ret = ReadMtxA9000(CInt(slotno), sbr, sdat)
			Else
				' スロット優先設定データ
				If ((slotno <= 0) Or (slotno > SLOT_MAX)) Then
					' Module records must number 1 to SLOT_MAX; for example, a slot number of 0
					' after the system record stops parsing with -1.
					ret = -1
					Exit Do
				End If
				' Dispatch is on the internal module code that sdat's default member returns for
				' the 0-based slot index. Codes with no case read nothing and leave ret at the
				' previous record's RET_RD_OK, so the loop goes on; the body was already consumed
				' into sbr.
				Select Case sdat(CInt(slotno - 1))
					Case 2	' ZP-001T
						ret = ReadMtxZp001t(CInt(slotno), sbr, sdat)
					Case 5	' T-001T
						ret = ReadMtxT001t(CInt(slotno), sbr, sdat)
					Case 0	' D-001T
						ret = ReadMtxD001t(CInt(slotno), sbr, sdat)
					Case 4	' C-001T
						ret = ReadMtxC001t(CInt(slotno), sbr, sdat)
					Case 1	' AN-001T
						ret = ReadMtxAn001t(CInt(slotno), sbr, sdat)
				End Select
			End If

			' Any nonzero result ends parsing at once, and slots after this one keep whatever
			' values sdat held before the call.
			If (ret <> RET_RD_OK) Then
				Exit Do
			End If

			' slotidx counts records, not slot numbers. The exit test allows indexes 0 through
			' SLOT_MAX, so if SLOT_MAX were 4, five records would be read: the system slot and
			' four module slots.
			slotidx += 1	' 次のスロットへ
			If (slotidx > SLOT_MAX) Then
				Exit Do
			End If
		Loop
		' Only the outer stream is closed here; each per-slot reader wraps its own copy of the
		' body.
		br.Close()

		Return ret
	End Function

	''' <summary>
	''' Parses a mixer-mode image with the same record layout and checks as ReadMtxData, dispatching
	''' each slot to the Mix parsers instead of the Mtx ones.
	''' </summary>
	Public Function ReadMixData(ByRef rdat() As Byte, ByRef sdat As ClassSetData) As Integer
		Dim br As System.IO.BinaryReader
		Dim slotno As Long
		Dim slotidx As Long
		Dim datasize As Long
		Dim ret As Integer
		Dim sbr As System.IO.BinaryReader

		br = New System.IO.BinaryReader(New System.IO.MemoryStream(rdat))
		slotidx = 0
		Do
			slotno = Conv2ByteLong(br.ReadBytes(2))
			datasize = Conv2ByteLong(br.ReadBytes(2))

			' スロット単位のデータ
			sbr = New System.IO.BinaryReader(New System.IO.MemoryStream(br.ReadBytes(CInt(datasize))))

			' スロット設定データ
			If (slotidx = 0) Then
				' システム・スロット
				If (slotno <> 0) Then
					' A non-zero slot number in the first record aborts with -1, as in the matrix
					' reader.
					ret = -1
					Exit Do
				End If
				' The system parser is expected to check the application byte against the mixer
				' mode, so a matrix file stops here.
				ret = ReadMixA9000(CInt(slotno), sbr, sdat)
			Else
				' スロット優先設定データ
				If ((slotno <= 0) Or (slotno > SLOT_MAX)) Then
					' Slot numbers outside 1 to SLOT_MAX abort with -1.
					ret = -1
					Exit Do
				End If
				' Same internal module codes as the matrix dispatch; unlisted codes read nothing
				' and keep the previous OK result.
				Select Case sdat(CInt(slotno - 1))
					Case 2	' ZP-001T
						ret = ReadMixZp001t(CInt(slotno), sbr, sdat)
					Case 5	' T-001T
						ret = ReadMixT001t(CInt(slotno), sbr, sdat)
					Case 0	' D-001T
						ret = ReadMixD001t(CInt(slotno), sbr, sdat)
					Case 4	' C-001T
						ret = ReadMixC001t(CInt(slotno), sbr, sdat)
					Case 1	' AN-001T
						ret = ReadMixAn001t(CInt(slotno), sbr, sdat)
				End Select
			End If

			' The first failing slot ends parsing and its code is returned.
			If (ret <> RET_RD_OK) Then
				Exit Do
			End If

			slotidx += 1	' 次のスロットへ
			' Stops after SLOT_MAX + 1 records, the count WriteMixData emits.
			If (slotidx > SLOT_MAX) Then
				Exit Do
			End If
		Loop
		br.Close()

		Return (ret)
	End Function

	''' <summary>
	''' Builds the matrix-mode image that ReadMtxData parses. It first sums the sizes of all slot
	''' areas, allocates and zeroes wdat, and then writes each record at a fixed offset. Because
	''' wdat is ByRef and re-dimensioned, the caller gets a new array. The returned value is the
	''' result of the last slot writer that ran.
	''' </summary>
	Public Function WriteMtxData(ByRef wdat() As Byte, ByRef sdat As ClassSetData) As Integer
		Dim datasize As Long
		Dim wbuf0(2 - 1) As Byte
		Dim wbuf1(2 - 1) As Byte
		Dim bw As System.IO.BinaryWriter
		Dim slotno As Long
		Dim module_ As Integer
		Dim offset As Long
		Dim ret As Integer
		Dim slotno_w As Long

		' 書込みデータサイズを算出 
		datasize = GetSlotAreaSize(7) + 4	' A-9000

		' The total is the system record (32768 + 4 = 32772 bytes) plus area + 4 for each slot.
		' For example, a T-001T slot (code 5) adds 32772, a C-001T slot (code 4) adds 2052, and a
		' code without an area adds 4.
		With sdat
			For slotno = 0 To SLOT_MAX - 1
				datasize += GetSlotAreaSize(sdat(CInt(slotno))) + 4
			Next slotno
		End With

		' データエリア
		ReDim wdat(CInt(datasize - 1))
		' The buffer starts all zero, so any part of a slot area that its writer does not reach
		' reads back as zero bytes.
		Array.Clear(wdat, 0, CInt(datasize))
		' A MemoryStream built over an existing array cannot grow, so all writes must fit inside
		' the size computed above.
		bw = New System.IO.BinaryWriter(New System.IO.MemoryStream(wdat))

		' スロット単位で書込み 
		offset = 0
		' Runs SLOT_MAX + 1 times: slot 0 for the system record, then slots 1 to SLOT_MAX, which
		' is the record count ReadMtxData expects.
		For slotno_w = 0 To SLOT_MAX
			If (slotno_w = 0) Then
				' The system area size is always taken for code 7, whatever sdat holds.
				datasize = GetSlotAreaSize(7)	' A-9000

				' SLOTNO
				ConvLong2Byte(slotno_w, wbuf0)
				' First header field: the slot number, 0 for the system record.
				bw.Write(wbuf0)

				' MODULENO
				ConvLong2Byte(datasize, wbuf1)
				' Second header field: the body length, not a module number. ReadMtxData uses it
				' to cut out the body, so it must equal the area size used for the offset step
				' below.
				bw.Write(wbuf1)

				' システム設定データ
				ret = WriteMtxA9000(0, bw, sdat)
			Else
				' Slot numbers are 1-based in the file, while the module array is 0-based.
				module_ = sdat.SlotSetModule(CInt(slotno_w - 1))
				' Unlisted module codes give 0 here, so their record is the 4-byte header alone.
				datasize = GetSlotAreaSize(module_)

				' SLOTNO
				ConvLong2Byte(slotno_w, wbuf0)
				bw.Write(wbuf0)

				' MODULENO
				ConvLong2Byte(datasize, wbuf1)
				bw.Write(wbuf1)

				' モジュールスロット優先設定データ
				Select Case module_
					' Codes with no case write no body and leave ret unchanged from the previous
					' slot.
					Case 0	' D-001T
						ret = WriteMtxD001t(CInt(slotno_w), bw, sdat)
					Case 5	' T-001T
						ret = WriteMtxT001t(CInt(slotno_w), bw, sdat)
					Case 4	' C-001T
						ret = WriteMtxC001t(CInt(slotno_w), bw, sdat)
					Case 2	' ZP-001T
						ret = WriteMtxZp001t(CInt(slotno_w), bw, sdat)
					Case 1	' AN-001T
						ret = WriteMtxAn001t(CInt(slotno_w), bw, sdat)
				End Select
			End If

			' Offset of the next record: previous offset + 4 header bytes + area size. For
			' example, after slot 0 the offset is 32772, and a C-001T in slot 1 moves it to 32772
			' + 2052 = 34824.
			offset = offset + datasize + 4

			' Seeking from the start places every header exactly where the previous record's
			' length field says it is, whatever number of bytes the slot writer actually produced.
			bw.Seek(CInt(offset), System.IO.SeekOrigin.Begin)
		Next slotno_w
		' Closing the writer does not change the wdat array, which the caller already holds
		' through ByRef.
		bw.Close()

		Return (ret)
	End Function

	''' <summary>
	''' Builds the mixer-mode image the same way as WriteMtxData, with the same sizes, headers and
	''' offsets, but calls the Mix slot writers.
	''' </summary>
	Public Function WriteMixData(ByRef wdat() As Byte, ByRef sdat As ClassSetData) As Integer
		Dim datasize As Long
		Dim wbuf0(2 - 1) As Byte
		Dim wbuf1(2 - 1) As Byte
		Dim bw As System.IO.BinaryWriter
		Dim slotno As Long
		Dim module_ As Integer
		Dim offset As Long
		Dim ret As Integer
		Dim slotno_w As Long

		' 書込みデータサイズを算出 
		datasize = GetSlotAreaSize(7) + 4	' A-9000

		' Size sum as in the matrix writer: 32772 for the system record plus area + 4 per slot.
		With sdat
			For slotno = 0 To SLOT_MAX - 1
				datasize += GetSlotAreaSize(sdat(CInt(slotno))) + 4
			Next slotno
		End With

		' データエリア
		ReDim wdat(CInt(datasize - 1))
		' Zeroed so that unwritten area bytes read back as 0.
		Array.Clear(wdat, 0, CInt(datasize))
		bw = New System.IO.BinaryWriter(New System.IO.MemoryStream(wdat))

		' スロット単位で書込み 
		offset = 0
		' SLOT_MAX + 1 records, system first.
		For slotno_w = 0 To SLOT_MAX
			If (slotno_w = 0) Then
				datasize = GetSlotAreaSize(7)	' A-9000

				' SLOTNO
				ConvLong2Byte(slotno_w, wbuf0)
				bw.Write(wbuf0)

				' MODULENO
				ConvLong2Byte(datasize, wbuf1)
				bw.Write(wbuf1)

				' システム設定データ
				ret = WriteMixA9000(0, bw, sdat)
			Else
				' 1-based file slot mapped to the 0-based module index.
				module_ = sdat.SlotSetModule(CInt(slotno_w - 1))
				datasize = GetSlotAreaSize(module_)

				' SLOTNO
				ConvLong2Byte(slotno_w, wbuf0)
				bw.Write(wbuf0)

				' MODULENO
				ConvLong2Byte(datasize, wbuf1)
				bw.Write(wbuf1)

				' モジュールスロット優先設定データ
				Select Case module_
					Case 0	' D-001T
						ret = WriteMixD001t(CInt(slotno_w), bw, sdat)
					Case 5	' T-001T
						ret = WriteMixT001t(CInt(slotno_w), bw, sdat)
					Case 4	' C-001T
						ret = WriteMixC001t(CInt(slotno_w), bw, sdat)
					Case 2	' ZP-001T
						ret = WriteMixZp001t(CInt(slotno_w), bw, sdat)
					Case 1	' AN-001T
						ret = WriteMixAn001t(CInt(slotno_w), bw, sdat)
				End Select
			End If

			' Fixed offset stepping keeps the records aligned with the length fields written
			' above.
			offset = offset + datasize + 4

			bw.Seek(CInt(offset), System.IO.SeekOrigin.Begin)
		Next slotno_w
		bw.Close()

		Return (ret)
	End Function

#Region "Matrix"
	''' <summary>
	''' Parses the system-slot body in matrix mode. The fields carry no tags, so this order must
	''' mirror WriteMtxA9000 field by field; any field added or moved on one side must be changed on
	''' the other. It returns 1 if slotno is not 0, the ROM-info code if the header check fails, and
	''' RET_RD_OK after every section is read.
	''' </summary>
	Private Function ReadMtxA9000(ByVal slotno As Integer, ByRef br As System.IO.BinaryReader, ByRef sdat As ClassSetData) As Integer
		Dim ch As Integer
		Dim i As Integer
		Dim ret As Integer
		Const RET_NG As Integer = 1


		ret = RET_NG
		If (slotno = 0) Then
			' The ROM info must pass before anything else is read; if it fails, sdat.Mode and all
			' later fields are left untouched.
			ret = ReadRomInfo(br, sdat, APL_MATRIX)
			If (ret = RET_RD_OK) Then
				' モジュール情報
				Call ReadModInfo(br, sdat)

				' リモートコントロール
				sdat.SubMode = GeneralConst.SubModeOrigin
				' SubMode is forced to SubModeOrigin before the slot and remote structures are
				' developed. WriteMtxPowerOn later uses SubMode to choose which power-on value it
				' writes.
				sdat.DevelopSlotSetModule()
				' REMOTE_MAX records of 3 bytes each (use, volume, valid-for).
				For ch = 0 To REMOTE_MAX - 1
					Call ReadRemoteVol(br, sdat.Remotes(ch))
				Next ch
				sdat.DevelopRemoteSetModule()

				' RS232C, Front Panel Protect, Policy
				Call ReadProtect(br, sdat.Keylock)
				' RS232C takes 2 bytes, and its first byte is discarded.
				Call ReadRs232c(br, sdat.Comm)

				' Input名
				For ch = 0 To INPUT_MAX - 1
					' Each input name occupies INPUT_NAME_SIZE characters, and trailing NUL
					' padding is trimmed.
					Call ReadInName(br, sdat.Inputs.Name(ch))
				Next ch

				' Output名
				For ch = 0 To OUTPUT_MAX - 1
					' Each output name occupies OUTPUT_NAME_SIZE characters, with NUL padding
					' trimmed.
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
					' CIN_MAX control-in records of 5 bytes each.
					Call ReadMtxCtrlIn(br, sdat.Cins.Item(i))
				Next i

				' Ctrl Out設定
				For i = 0 To COUT_MAX - 1
					' Matrix control-outs are one byte each.
					Call ReadMtxCtrlOut(br, sdat.Couts.Item(i))
				Next i

				' Power On ソース選択
				Call ReadMtxPowerOn(br, sdat)

				' Editスイッチ
				Call ReadMtxEdit(br, sdat.Inputs)

				' Priority Rank
				Call ReadMtxPrioRank(br, sdat.Inputs)

				' プリセットイベント設定
				For i = 0 To EVENT_MAX - 1
					' EVENT_MAX preset event records in the layout WriteMtxEvent produces.
					Call ReadMtxEvent(br, sdat.Events(i))
				Next i

				' skip data
				Call ReadSkipData(br, 19)

				' Priority Level
				For ch = 0 To INPUT_MAX - 1
					' One priority byte per input.
					Call ReadMtxPrioLevel(br, sdat.Inputs.Item(ch))
				Next ch

				' Ducker
				For ch = 0 To INPUT_MAX - 1
					' Two bytes per input: on/off and depth.
					Call ReadMtxDucker(br, sdat.Inputs.Item(ch))
				Next ch

				' 入力共通設定
				For ch = 0 To INPUT_MAX - 1
					Call ReadInCmn(br, sdat.Inputs.Item(ch))
				Next ch

				' 出力共通設定
				For ch = 0 To OUTPUT_MAX - 1
					Call ReadOutCmn(br, sdat.Outputs.Item(ch))
				Next ch

				For ch = 0 To OUTPUT_PRM_MAX - 1
					' Only the first OUTPUT_PRM_MAX outputs get full parameter records in the
					' system slot; T-001T slots carry the rest.
					Call ReadOutPrm(br, sdat.Outputs.Item(ch))
				Next ch

				' SetUp Mode 初期設定
				Call ReadMtxActionMode(br, sdat)

				' 　Trigger & Singal
				For ch = 0 To INPUT_MAX - 1
					' Three bytes per input: trigger, signal and busy input.
					Call ReadMtxInputTrg(br, sdat.Inputs.Item(ch))
				Next ch

				' モデルパーサZMシミュレートCtrlin設定
				For i = 0 To ZMCIN_MAX - 1
					' The ZM simulation control-ins reuse the 5-byte control-in record format.
					Call ReadMtxCtrlIn(br, sdat.Remotes.ZmCins.Item(i))
				Next i

				' ゾーンブロック 出力優先
				For ch = 0 To INPUT_MAX - 1
					' Four values per input, as written by WriteMtxZpOut.
					Call ReadMtxZpOut(br, sdat.Inputs.Item(ch))
				Next ch

				' アプリケーション情報
				Call ReadMtxAplInfo(br, sdat)

				' OK is set only after the last section; a body too short for these fields makes
				' BinaryReader.ReadByte throw EndOfStreamException instead of returning a code.
				ret = RET_RD_OK
			End If
		End If

		Return ret
	End Function

	''' <summary>
	''' Parses a D-001T body into the slot's block of input channels: an 18-byte ROM header that is
	''' skipped without checks, then per-channel common settings, tone parameters and Vox settings,
	''' each section covering every channel before the next section starts.
	''' </summary>
	Private Function ReadMtxD001t(ByVal slotno As Integer, ByRef br As System.IO.BinaryReader, ByRef sdat As ClassSetData) As Integer
		Dim chs As Integer
		Dim i As Integer
		Dim ret As Integer


		ret = RET_RD_NG_FILE
		If (slotno >= 1) Then
			' chs is the first global input channel assigned to this slot.
			chs = sdat.SlotSetInputChIndex(slotno - 1)
			' Requires the whole channel block to fit within INPUT_MAX. For example, with 4
			' channels per slot and INPUT_MAX 16, chs = 12 passes (channels 12 to 15) but chs = 13
			' fails and returns RET_RD_NG_FILE with nothing read.
			If (chs + INPUT_PER_SLOT - 1 <= INPUT_MAX - 1) Then
				' RomData
				Call ReadRomInfoSkip(br)

				' 入力共通設定
				For i = 0 To INPUT_PER_SLOT - 1
					' Two bytes per channel: phantom-power flag and sensitivity.
					Call ReadDAnCmnD001(br, sdat.Inputs.Item(chs + i))
				Next i

				' 音質基本パラメータ
				For i = 0 To INPUT_PER_SLOT - 1
					' 7 + 3 × EQ_MAX bytes per channel, in the layout of ReadInPrm.
					Call ReadInPrm(br, sdat.Inputs.Item(chs + i))
				Next i

				' Vox スレッショルド
				For i = 0 To INPUT_PER_SLOT - 1
					' Two bytes per channel: Vox on/off and sensitivity.
					Call ReadMtxVox(br, sdat.Inputs.Item(chs + i))
				Next i

				' ファイル・クローズ
				br.Close()

				' 処理済み
				ret = RET_RD_OK
			End If
		End If

		Return (ret)
	End Function

	''' <summary>
	''' Parses an AN-001T body: ROM header skipped, then common settings for every channel, then the
	''' 9-byte AN-001T parameter record for every channel.
	''' </summary>
	Private Function ReadMtxAn001t(ByVal slotno As Integer, ByRef br As System.IO.BinaryReader, ByRef sdat As ClassSetData) As Integer
		Dim chs As Integer
		Dim i As Integer
		Dim ret As Integer


		ret = RET_RD_NG_FILE
		If (slotno >= 1) Then
			chs = sdat.SlotSetInputChIndex(slotno - 1)
			' Same channel-range rule as the D-001T parser; a failing check reads nothing.
			If (chs + INPUT_PER_SLOT - 1 <= INPUT_MAX - 1) Then
				' RomData
				Call ReadRomInfoSkip(br)

				' 入力共通設定
				For i = 0 To INPUT_PER_SLOT - 1
					' Phantom power and sensitivity go to the An001 sub-object, not D001.
					Call ReadDAnCmnAN001(br, sdat.Inputs.Item(chs + i))
				Next i

				' AN-001T Parameter
				For i = 0 To INPUT_PER_SLOT - 1
					' Each record is 9 bytes, see ReadAn001tPrm.
					Call ReadAn001tPrm(br, sdat.Inputs.Item(chs + i))
				Next i

				' ファイル・クローズ
				br.Close()

				' 処理済み
				ret = RET_RD_OK
			End If
		End If

		Return (ret)
	End Function

	''' <summary>
	''' Parses a T-001T matrix body: the ROM header is skipped, then one output parameter record (10
	''' + 3 × EQ_MAX bytes) is read for each of the slot's outputs.
	''' </summary>
	Private Function ReadMtxT001t(ByVal slotno As Integer, ByRef br As System.IO.BinaryReader, ByRef sdat As ClassSetData) As Integer
		Dim chs As Integer
		Dim i As Integer
		Dim ret As Integer


		ret = RET_RD_NG_FILE
		If (slotno >= 1) Then
			chs = sdat.SlotSetOutputChIndex(slotno - 1)
			' The slot's output block must end at or before OUTPUT_MAX - 1, otherwise nothing is
			' read.
			If (chs + OUTPUT_PER_SLOT - 1 <= OUTPUT_MAX - 1) Then
				' RomData
				Call ReadRomInfoSkip(br)

				' 出力パラメータ
				For i = 0 To OUTPUT_PER_SLOT - 1
					Call ReadOutPrm(br, sdat.Outputs.Item(chs + i))
				Next i

				' ファイル・クローズ
				br.Close()

				' 処理済み
				ret = RET_RD_OK
			End If
		End If

		Return (ret)
	End Function

	''' <summary>
	''' Parses a C-001T matrix body into eight control-ins and eight control-outs, which start at
	''' the slot's own indexes into Cins and Couts.
	''' </summary>
	Private Function ReadMtxC001t(ByVal slotno As Integer, ByRef br As System.IO.BinaryReader, ByRef sdat As ClassSetData) As Integer
		Dim csi As Integer
		Dim cso As Integer
		Dim i As Integer
		Dim ret As Integer

		ret = RET_RD_NG_FILE
		If (slotno >= 1) Then
			csi = sdat.SlotSetCinChIndex(slotno - 1)
			' The eight control-ins csi to csi + 7 must lie within indexes 0 to 11; for example
			' csi = 4 passes (4 to 11) while csi = 5 fails.
			If (csi + 7 <= 11) Then
				cso = sdat.SlotSetCoutChIndex(slotno - 1)
				' The same eight-entry rule applies to the control-out index.
				If (cso + 7 <= 11) Then
					' RomData
					Call ReadRomInfoSkip(br)


					' Src5(固定値0x02)          1
					Call ReadSkipData(br, MODULE_ZP_001T_NEW)

					' CTRL In
					' CTRL Out
					For i = 0 To 8 - 1
						' Each pass reads an interleaved 8-byte entry: a 5-byte control-in, a
						' 1-byte control-out and two skipped bytes. The order must match
						' WriteMtxC001t.
						Call ReadMtxCtrlIn(br, sdat.Cins.Item(csi + i))
						Call ReadMtxCtrlOut(br, sdat.Couts.Item(cso + i))

						' Dst6　Hpe Red(未使用)     1
						Call ReadSkipData(br, 1)

						' Dst6　Hpe Green(未使用)   1
						Call ReadSkipData(br, 1)
					Next i

					' ファイルクローズ
					br.Close()

					' 正常終了
					ret = RET_RD_OK
				End If
			End If
		End If

		Return (ret)
	End Function

	''' <summary>
	''' Parses a ZP-001T body. The ROM header and 14 padding bytes are consumed before the channel
	''' check, then a 3-byte parameter record is read for each ZP channel.
	''' </summary>
	Private Function ReadMtxZp001t(ByVal slotno As Integer, ByRef br As System.IO.BinaryReader, ByRef sdat As ClassSetData) As Integer
		Dim chs As Integer
		Dim i As Integer
		Dim ret As Integer


		ret = RET_RD_NG_FILE
		If (slotno >= 1) Then
			' RomData
			Call ReadRomInfoSkip(br)

			' Src5(固定値0x02)
			Call ReadSkipData(br, MODULE_ZP_001T_NEW)

			chs = sdat.SlotSetInputChIndex(slotno - 1)
			' The ZP channel block must fit within INPUT_MAX; a failing check returns
			' RET_RD_NG_FILE after only the header bytes were read.
			If (chs + INPUT_PER_SLOT_ZP - 1 <= INPUT_MAX - 1) Then
				' 基本入力処理パラメータ
				For i = 0 To INPUT_PER_SLOT_ZP - 1
					' The records go into each channel's Zp001 sub-object.
					Call ReadZp001tPrm(br, sdat.Inputs.Item(chs + i))
				Next i

				' ファイルクローズ
				br.Close()

				' 正常終了
				ret = RET_RD_OK
			End If
		End If

		Return (ret)
	End Function

	''' <summary>
	''' Reads a 5-byte control-in: use, selection, volume step, then a switch byte and a channel
	''' byte. VB evaluates the two ReadByte arguments left to right, so the switch reaches
	''' ChangeSyncOutR first, the order ChangeSyncOutSwW/ChW write.
	''' </summary>
	Private Sub ReadMtxCtrlIn(ByRef br As System.IO.BinaryReader, ByRef sdat As ClassCinData)
		With sdat
			' Use
			.Use = br.ReadByte

			' Selection
			.Selection = br.ReadByte

			' VolStep
			.VolStep = br.ReadByte

			' SyncOut
			.SyncOut = ChangeSyncOutR(br.ReadByte, br.ReadByte)
		End With
	End Sub

	''' <summary>
	''' A matrix control-out holds only its Use byte.
	''' </summary>
	Private Sub ReadMtxCtrlOut(ByRef br As System.IO.BinaryReader, ByRef sdat As ClassCoutData)
		With sdat
			' Use
			.Use = br.ReadByte
		End With
	End Sub

	''' <summary>
	''' A single byte is stored in both Events.PowerOn and Inputs.PowerOn. WriteMtxPowerOn writes
	''' only one of them, chosen by SubMode, so after a read both hold the same value.
	''' </summary>
	Private Sub ReadMtxPowerOn(ByRef br As System.IO.BinaryReader, ByRef sdat As ClassSetData)
		Dim powe As Byte


		With sdat
			powe = br.ReadByte
			.Events.PowerOn = powe
			.Inputs.PowerOn = powe
		End With
	End Sub

	''' <summary>
	''' The Edit-switch byte is kept in Inputs.PowerOff, and WriteMtxEdit writes the same property
	''' back.
	''' </summary>
	Private Sub ReadMtxEdit(ByRef br As System.IO.BinaryReader, ByRef sdat As ClassInputsData)
		With sdat
			.PowerOff = br.ReadByte
		End With
	End Sub

	''' <summary>
	''' The Priority Rank byte is kept in Inputs.PriorityLevel.
	''' </summary>
	Private Sub ReadMtxPrioRank(ByRef br As System.IO.BinaryReader, ByRef sdat As ClassInputsData)
		With sdat
			.PriorityLevel = br.ReadByte
		End With
	End Sub

	''' <summary>
	''' One byte holding the input's priority.
	''' </summary>
	Private Sub ReadMtxPrioLevel(ByRef br As System.IO.BinaryReader, ByRef sdat As ClassInputData)
		With sdat
			.Priority = br.ReadByte		 ' Priority
		End With
	End Sub

	''' <summary>
	''' Any nonzero first byte turns the ducker on, matching the 0/1 Boolean byte that
	''' WriteMtxDucker writes.
	''' </summary>
	Private Sub ReadMtxDucker(ByRef br As System.IO.BinaryReader, ByRef sdat As ClassInputData)
		With sdat
			.Ducker.OnOff = (br.ReadByte() <> STS_OFF)
			.Ducker.Depth = br.ReadByte 	 ' Dpth
		End With
	End Sub

	''' <summary>
	''' Three bytes in the order that WriteMtxInputTrg writes them.
	''' </summary>
	Private Sub ReadMtxInputTrg(ByRef br As System.IO.BinaryReader, ByRef sdat As ClassInputData)
		With sdat
			.Trigger = br.ReadByte()	' Trigger
			.Signal = br.ReadByte()	' Signal
			.BusyInput = br.ReadByte()	' Busy Input
		End With
	End Sub

	''' <summary>
	''' Vox settings live under the D001 sub-object.
	''' </summary>
	Private Sub ReadMtxVox(ByRef br As System.IO.BinaryReader, ByRef sdat As ClassInputData)
		With sdat.D001
			.Vox.OnOff = (br.ReadByte() <> STS_OFF)
			.Vox.Sensitivity = br.ReadByte 	 ' sensitivity
		End With
	End Sub

	''' <summary>
	''' Reads the application byte and discards it, so sdat is not changed; the writer always emits
	''' APL_MATRIX here.
	''' </summary>
	Private Sub ReadMtxAplInfo(ByRef br As System.IO.BinaryReader, ByRef sdat As ClassSetData)
		Dim apli As Byte

		apli = br.ReadByte()
	End Sub
#End Region

#Region "Mix"
	''' <summary>
	''' Parses a T-001T mixer body: the ROM header is skipped, then per-scene output records for the
	''' slot, then its live output records. The scene section holds SCENE_MAX × OUTPUT_SCE_PER_SLOT
	''' records, ordered scene by scene.
	''' </summary>
	Private Function ReadMixT001t(ByVal slotno As Integer, ByRef br As System.IO.BinaryReader, ByRef sdat As ClassSetData) As Integer
		Dim chs As Integer
		Dim i As Integer
		Dim j As Integer
		Dim ret As Integer


		ret = RET_RD_NG_FILE
		If (slotno >= 1) Then
			chs = sdat.SlotSetOutputChIndex(slotno - 1)
			' Only the live output block is range-checked; the scene loop uses OUTPUT_SCE_PER_SLOT
			' channels from the same chs.
			If (chs + OUTPUT_PER_SLOT - 1 <= OUTPUT_MAX - 1) Then
				' RomData
				Call ReadRomInfoSkip(br)

				' シーン設定
				For i = 0 To SCENE_MAX - 1
					For j = 0 To OUTPUT_SCE_PER_SLOT - 1
						' Each scene record uses the same 10 + 3 × EQ_MAX byte layout as a live
						' output.
						Call ReadOutPrm(br, sdat.Scenes.Item(i).Output(chs + j))
					Next j
				Next i

				' Out 設定
				For i = 0 To OUTPUT_PER_SLOT - 1
					Call ReadOutPrm(br, sdat.Outputs.Item(chs + i))
				Next i

				' 正常終了
				ret = RET_RD_OK
			End If
		End If

		Return ret
	End Function

	''' <summary>
	''' Parses a C-001T mixer body: the ROM header and 14 padding bytes, then eight 16-byte
	''' control-in entries, then eight 16-byte control-out entries. Unlike the matrix layout, the
	''' two kinds are not interleaved.
	''' </summary>
	Private Function ReadMixC001t(ByVal slotno As Integer, ByRef br As System.IO.BinaryReader, ByRef sdat As ClassSetData) As Integer
		Dim csi As Integer
		Dim cso As Integer
		Dim i As Integer
		Dim ret As Integer

		ret = RET_RD_NG_FILE
		If (slotno >= 1) Then
			csi = sdat.SlotSetCinChIndex(slotno - 1)
			' The eight control-ins must fit within indexes 0 to 11, so csi may be at most 4.
			If (csi + 7 <= 11) Then
				cso = sdat.SlotSetCoutChIndex(slotno - 1)
				' The same limit applies to the control-out index.
				If (cso + 7 <= 11) Then
					' RomData
					Call ReadRomInfoSkip(br)

					' Src5(固定値0x02)          1
					Call ReadSkipData(br, MODULE_ZP_001T_NEW)

					' CTRL In
					' CTRL Out
					For i = 0 To 8 - 1
						' 6 bytes of control-in followed by 9 + 1 skipped bytes makes 16 per
						' entry.
						Call ReadMixCtrlIn(br, sdat.Cins.Item(csi + i))

						' Dst6　Lamp Flash Speed    9
						Call ReadSkipData(br, 9)

						' Dst6　Hpe Blink(未使用)   1
						Call ReadSkipData(br, 1)
					Next i

					' The second block holds 3 bytes of control-out plus 12 + 1 skipped bytes,
					' again 16 per entry.
					For i = 0 To 8 - 1
						Call ReadMixCtrlOut(br, sdat.Couts.Item(cso + i))

						' Dst6　Hpe Red/Green(未使用)   12
						Call ReadSkipData(br, 12)
						' Dst6　Hpe Red/Green(未使用)   1
						Call ReadSkipData(br, 1)
					Next i

					' 処理済み
					ret = RET_RD_OK
				End If
			End If
		End If

		Return (ret)
	End Function

	''' <summary>
	''' Reads a 6-byte mixer control-in: use, two selection candidates, volume step and the sync-out
	''' switch/channel pair.
	''' </summary>
	Private Sub ReadMixCtrlIn(ByRef br As System.IO.BinaryReader, ByRef sdat As ClassCinData)
		Dim swRedOut As Byte
		Dim swGreenOut As Byte
		Dim swSyncOut As Integer
		Dim chSyncOut As Integer

		With sdat
			' Use
			.Use = br.ReadByte()

			' Selection
			' Sel 1  → SceneOrSink_Selection
			' Sel 0  → SceneAndSink_Selection
			' Red Output Sw, Green Output Sw, Red Output Ch, Green Output Ch
			swRedOut = br.ReadByte()		' Red Output Sw
			swGreenOut = br.ReadByte()		' Green Output Sw
			' The selection is taken from whichever byte Use names. WriteMixCtrlIn puts Selection
			' first when Use = 1 and second otherwise, zeroing the other byte; for example Use = 1
			' and Selection = 3 are written as 3,0 and read back as 3.
			If (sdat.Use = 1) Then
				sdat.Selection = swRedOut	' Red Output Sw
			Else
				sdat.Selection = swGreenOut	' Green Output Sw
			End If

			' VolStep
			.VolStep = br.ReadByte()

			' Sync Out Output Sw, Output Ch
			swSyncOut = br.ReadByte()	' Sync Out Output Sw
			chSyncOut = br.ReadByte()	' Sync Out Output Ch
			' A switch byte of STS_OFF yields CH_SPK_SYNC, whatever the channel byte holds.
			.SyncOut = ChangeSyncOutR(swSyncOut, chSyncOut)
		End With
	End Sub

	''' <summary>
	''' Reads a 3-byte mixer control-out: use and two selection candidates.
	''' </summary>
	Private Sub ReadMixCtrlOut(ByRef br As System.IO.BinaryReader, ByRef sdat As ClassCoutData)
		Dim swRedSelOut As Byte
		Dim swGreenSelOut As Byte

		With sdat
			' Use
			.Use = br.ReadByte()

			' Selection
			swRedSelOut = br.ReadByte()	' Red Select Sw
			swGreenSelOut = br.ReadByte()	' Green Select Sw
			' Use = 2 selects the first byte, matching WriteMixCtrlOut; any other Use takes the
			' second byte.
			If (sdat.Use = 2) Then
				sdat.Selection = swRedSelOut	' Red Select Sw
			Else
				sdat.Selection = swGreenSelOut	' Green Select Sw
			End If
		End With
	End Sub

	''' <summary>
	''' One byte holding the scenes' power-on choice.
	''' </summary>
	Private Sub ReadMixPowerOn(ByRef br As System.IO.BinaryReader, ByRef sdat As ClassScenesData)
		With sdat
			.PowerOn = br.ReadByte
		End With
	End Sub

	''' <summary>
	''' One byte holding the NOM attenuation.
	''' </summary>
	Private Sub ReadMixAttenuate(ByRef br As System.IO.BinaryReader, ByRef sdat As ClassInputsData)
		With sdat
			.NomAttenuation = br.ReadByte()
		End With
	End Sub

	''' <summary>
	''' Reads ST_LINK_MAX link bytes into an 8-element buffer. Each byte sets a pair of adjacent
	''' channels: the first four bytes cover input pairs and the last four cover output pairs.
	''' </summary>
	Private Sub ReadMixStLink(ByRef br As System.IO.BinaryReader, ByRef sdat As ClassSetData)
		Dim stli(8 - 1) As Byte
		Dim i As Integer

		For i = 0 To ST_LINK_MAX - 1
			stli(i) = br.ReadByte
		Next i

		With sdat
			' For example stli(1) = 1 links inputs 2 and 3. WriteMixStLink writes only the even
			' member of each pair, so the odd flag always follows its partner after a round trip.
			.Inputs.StereoLink(0) = (stli(0) <> STS_OFF)
			.Inputs.StereoLink(1) = (stli(0) <> STS_OFF)
			.Inputs.StereoLink(2) = (stli(1) <> STS_OFF)
			.Inputs.StereoLink(3) = (stli(1) <> STS_OFF)
			.Inputs.StereoLink(4) = (stli(2) <> STS_OFF)
			.Inputs.StereoLink(5) = (stli(2) <> STS_OFF)
			.Inputs.StereoLink(6) = (stli(3) <> STS_OFF)
			.Inputs.StereoLink(7) = (stli(3) <> STS_OFF)

			' Bytes 4 to 7 set the output pairs 0-1, 2-3, 4-5 and 6-7.
			.Outputs.StereoLink(0) = (stli(4) <> STS_OFF)
			.Outputs.StereoLink(1) = (stli(4) <> STS_OFF)
			.Outputs.StereoLink(2) = (stli(5) <> STS_OFF)
			.Outputs.StereoLink(3) = (stli(5) <> STS_OFF)
			.Outputs.StereoLink(4) = (stli(6) <> STS_OFF)
			.Outputs.StereoLink(5) = (stli(6) <> STS_OFF)
			.Outputs.StereoLink(6) = (stli(7) <> STS_OFF)
			.Outputs.StereoLink(7) = (stli(7) <> STS_OFF)
		End With

	End Sub

	''' <summary>
	''' Scene names are fixed at SCENE_NAME_SIZE characters with NUL padding trimmed. Underscores
	''' written in place of spaces by WriteMixSceneName stay underscores.
	''' </summary>
	Private Sub ReadMixSceneName(ByRef br As System.IO.BinaryReader, ByRef sdat As String)
		sdat = New String(br.ReadChars(SCENE_NAME_SIZE)).TrimEnd(ControlChars.NullChar)
	End Sub

	''' <summary>
	''' Mixer ducker records have 3 bytes, one more than the matrix form because of the priority.
	''' </summary>
	Private Sub ReadMixDucker(ByRef br As System.IO.BinaryReader, ByRef sdat As ClassInputData)
		With sdat
			.Ducker.OnOff = (br.ReadByte() <> STS_OFF)
			.Ducker.Priority = br.ReadByte 	 ' Pri
			.Ducker.Depth = br.ReadByte 	 ' Dpth
		End With
	End Sub

	''' <summary>
	''' Same 2-byte Vox layout as the matrix reader.
	''' </summary>
	Private Sub ReadMixVox(ByRef br As System.IO.BinaryReader, ByRef sdat As ClassInputData)
		With sdat
			.D001.Vox.OnOff = (br.ReadByte() <> STS_OFF)
			.D001.Vox.Sensitivity = br.ReadByte 	 ' sensitivity
		End With
	End Sub

	''' <summary>
	''' One flag byte; any nonzero value means on.
	''' </summary>
	Private Sub ReadMixNom(ByRef br As System.IO.BinaryReader, ByRef sdat As ClassInputData)
		With sdat
			.Nom.OnOff = (br.ReadByte() <> STS_OFF)
		End With
	End Sub

	''' <summary>
	''' The application byte is consumed but not stored.
	''' </summary>
	Private Sub ReadMixAplInfo(ByRef br As System.IO.BinaryReader, ByRef sdat As ClassSetData)
		Dim apli As Byte

		apli = br.ReadByte()
	End Sub
#End Region

#Region "Comm"
	''' <summary>
	''' Checks the 18-byte ROM header at the start of the system body: 16 identifier characters (the
	''' count is MODULE_UNKNOWN, whose value is 16), an application byte that must equal mode, and
	''' one unused byte. sdat.Mode is set only when both checks pass.
	''' </summary>
	Private Function ReadRomInfo(ByRef br As System.IO.BinaryReader, ByRef sdat As ClassSetData, ByVal mode As Integer) As Integer
		Dim buf As String
		Dim md As Byte
		Dim unused As Byte
		Dim ret As Integer

		ret = RET_RD_OK

		' 識別子
		buf = New String(br.ReadChars(MODULE_UNKNOWN))
		' With BinaryReader's default UTF-8 decoding, each ASCII byte yields one character, so the
		' 16 characters span 16 bytes; a mismatch returns RET_RD_NG_VERSION without reading
		' further.
		If (buf <> A9000_IDENTIFIER) Then
			ret = RET_RD_NG_VERSION		' バージョン不一致
		Else
			' アプリケーション
			md = br.ReadByte
			' A matrix file read in mixer mode, or the reverse, stops here with RET_RD_NG_APLMOD.
			If (md <> mode) Then
				ret = RET_RD_NG_APLMOD		' アプリケーション不一致
			Else
				' アプリケーション・セット
				sdat.Mode = md

				' 未使用
				unused = br.ReadByte
			End If
		End If

		Return ret
	End Function

	''' <summary>
	''' Consumes the same 18 ROM bytes in slot bodies without checking them, so a slot body is never
	''' validated against the identifier or mode. The function has no Return, so callers ignore its
	''' value.
	''' </summary>
	Private Function ReadRomInfoSkip(ByRef br As System.IO.BinaryReader) As Integer
		Dim rombuf() As Byte
		Dim md As Byte
		Dim unused As Byte

		' ROM Info 部をSkip
		' 識別子、アプリケーション、未使用
		rombuf = br.ReadBytes(MODULE_UNKNOWN)

		' アプリケーション
		md = br.ReadByte

		' 未使用
		unused = br.ReadByte
	End Function

	''' <summary>
	''' Three bytes per remote in the order WriteRemoteVol writes them.
	''' </summary>
	Private Sub ReadRemoteVol(ByRef br As System.IO.BinaryReader, ByRef sdat As ClassRemoteData)
		With sdat
			.Use = br.ReadByte
			.Volume = br.ReadByte
			.ValidFor = br.ReadByte
		End With
	End Sub

	''' <summary>
	''' Two bytes; the first is discarded, and WriteRs232c fills it with 1.
	''' </summary>
	Private Sub ReadRs232c(ByRef br As System.IO.BinaryReader, ByRef sdat As ClassCommData)
		Dim unused As Byte

		' 未使用
		unused = br.ReadByte

		With sdat
			.Baudrate = br.ReadByte
		End With
	End Sub

	''' <summary>
	''' Reads INPUT_NAME_SIZE characters and trims trailing NULs; a name shorter than the field
	''' comes back without its padding.
	''' </summary>
	Private Sub ReadInName(ByRef br As System.IO.BinaryReader, ByRef sdat As String)
		sdat = New String(br.ReadChars(INPUT_NAME_SIZE)).TrimEnd(ControlChars.NullChar)
	End Sub

	''' <summary>
	''' Same as ReadInName but with OUTPUT_NAME_SIZE characters.
	''' </summary>
	Private Sub ReadOutName(ByRef br As System.IO.BinaryReader, ByRef sdat As String)
		sdat = New String(br.ReadChars(OUTPUT_NAME_SIZE)).TrimEnd(ControlChars.NullChar)
	End Sub

	''' <summary>
	''' One byte shared by the Vox and Super Ducker release settings.
	''' </summary>
	Private Sub ReadVoxTime(ByRef br As System.IO.BinaryReader, ByRef sdat As ClassInputsData)
		With sdat
			.VoxReleaseTime = br.ReadByte()
		End With
	End Sub

	''' <summary>
	''' Reads 3 + ANC_MON_MAX bytes into locals only, so sdat is unchanged; WriteAncMonitorSetting
	''' always writes zeros here.
	''' </summary>
	Private Sub ReadAncMonitorSetting(ByRef br As System.IO.BinaryReader, ByRef sdat As ClassSetData)
		Dim tally1 As Byte
		Dim tally2 As Byte
		Dim lamp1 As Byte
		Dim lamp_color(4 - 1) As Byte
		Dim i As Integer

		With sdat

			tally1 = br.ReadByte
			tally2 = br.ReadByte
			lamp1 = br.ReadByte
			For i = 0 To ANC_MON_MAX - 1
				lamp_color(i) = br.ReadByte
			Next i
		End With
	End Sub

	''' <summary>
	''' Two bytes: phantom-power flag (nonzero means on) and sensitivity, stored under D001.
	''' </summary>
	Private Sub ReadDAnCmnD001(ByRef br As System.IO.BinaryReader, ByRef sdat As ClassInputData)
		With sdat.D001
			.PhantomPower = (br.ReadByte() <> STS_OFF)
			.Sensitivity = br.ReadByte()
		End With
	End Sub

	''' <summary>
	''' The same 2-byte layout stored under An001.
	''' </summary>
	Private Sub ReadDAnCmnAN001(ByRef br As System.IO.BinaryReader, ByRef sdat As ClassInputData)
		With sdat.An001
			.PhantomPower = (br.ReadByte() <> STS_OFF)
			.Sensitivity = br.ReadByte()
		End With
	End Sub

	''' <summary>
	''' Input parameter layout: tone 2, loudness 1, PEQ 1 + 3 × EQ_MAX, then HPF, LPF and compressor
	''' depth, for 7 + 3 × EQ_MAX bytes in total.
	''' </summary>
	Private Sub ReadInPrm(ByRef br As System.IO.BinaryReader, ByRef sdat As ClassInputData)
		With sdat.D001
			ReadAudTone(br, .Tone)
			.Loudness.OnOff = (br.ReadByte() <> STS_OFF)
			ReadAudPeq(br, .Eq)
			.Filter.Hpf = br.ReadByte
			.Filter.Lpf = br.ReadByte
			.Compressor.Depth = br.ReadByte
		End With
	End Sub

	''' <summary>
	''' Reads the 9-byte AN-001T record. The seventh byte is read and discarded, while the writer
	''' stores a fixed 10 there; the last two bytes form the monitor switch/channel pair.
	''' </summary>
	Private Sub ReadAn001tPrm(ByRef br As System.IO.BinaryReader, ByRef sdat As ClassInputData)
		Dim maxmin As Byte
		Dim swMonitor As Integer
		Dim chMonitor As Integer

		With sdat.An001
			' 0 means active (True), and 1 or any other value gives False.
			.OnOff = ChangeAnOnR(br.ReadByte)	' on/off
			.Minimum = br.ReadByte   			' minimum
			.Maxmum = br.ReadByte				' maximam
			.SampleTime = br.ReadByte			' sampling
			.GainRatio = br.ReadByte			' gain ratio
			.OutputCh = br.ReadByte				' output channel
			maxmin = br.ReadByte				   	 ' monitor
			swMonitor = br.ReadByte				' Red_Mon3_Sw
			chMonitor = br.ReadByte				' Green_Mon3_Sw
			' A switch byte of STS_OFF yields MON_GPO; otherwise the channel byte is used.
			.MonitorOut = ChangeMonitorOutR(swMonitor, chMonitor)
		End With
	End Sub

	''' <summary>
	''' Three bytes; the middle byte is discarded, and WriteZp001tPrm writes 1 there.
	''' </summary>
	Private Sub ReadZp001tPrm(ByRef br As System.IO.BinaryReader, ByRef sdat As ClassInputData)
		Dim unused As Byte

		With sdat.Zp001
			' KeyVoice/ToneLock
			.PrepageTone = (br.ReadByte() <> STS_OFF)

			' Shift ＆ Prepage
			unused = br.ReadByte

			' OperationMode
			.OperationMode = br.ReadByte
		End With
	End Sub

	''' <summary>
	''' Two bytes; the first is ignored, and the second is the output level.
	''' </summary>
	Private Sub ReadOutCmn(ByRef br As System.IO.BinaryReader, ByRef sdat As ClassOutputData)
		Dim unused As Byte

		' 未使用
		unused = br.ReadByte

		' 出力音量
		With sdat
			.Volume.Level = br.ReadByte
		End With
	End Sub

	''' <summary>
	''' Output parameter layout: tone 2, loudness 1, speaker EQ 1, PEQ 1 + 3 × EQ_MAX, HPF, LPF and
	''' compressor 3, delay switch/time 2, for 10 + 3 × EQ_MAX bytes. Unlike the input layout, it
	''' has the speaker EQ byte and the delay pair.
	''' </summary>
	Private Sub ReadOutPrm(ByRef br As System.IO.BinaryReader, ByRef sdat As ClassOutputData)
		Dim delaytime_sw As Integer
		Dim delaytime_time As Integer

		With sdat
			ReadAudTone(br, .Tone)
			.Loudness.OnOff = (br.ReadByte() <> STS_OFF)
			.SpeakerEq = br.ReadByte
			ReadAudPeq(br, .Eq)
			.Filter.Hpf = br.ReadByte
			.Filter.Lpf = br.ReadByte
			.Compressor.Depth = br.ReadByte
			delaytime_sw = br.ReadByte
			delaytime_time = br.ReadByte
			' A delay switch of STS_OFF yields DT_SKEY; otherwise the time byte becomes the delay
			' time.
			.Delay.Time = ChangeDelayTimeR(delaytime_sw, delaytime_time)
		End With
	End Sub

	''' <summary>
	''' Two bytes: bass, then treble.
	''' </summary>
	Private Sub ReadAudTone(ByRef br As System.IO.BinaryReader, ByRef sdat As ClassToneData)
		With sdat
			.Bass = br.ReadByte
			.Treble = br.ReadByte
		End With
	End Sub

	''' <summary>
	''' One on/off byte followed by EQ_MAX bands of gain, Q and frequency, for 1 + 3 × EQ_MAX bytes.
	''' </summary>
	Private Sub ReadAudPeq(ByRef br As System.IO.BinaryReader, ByRef sdat As ClassEqData)
		Dim i As Integer

		With sdat
			.OnOff = (br.ReadByte() <> STS_OFF)
			For i = 0 To EQ_MAX - 1
				.Item(i).Gain = br.ReadByte
				.Item(i).Q = br.ReadByte
				.Item(i).Freq = br.ReadByte
			Next
		End With
	End Sub

	''' <summary>
	''' Advances the reader by len bytes and discards them; near the end of the stream ReadBytes
	''' returns fewer bytes without throwing.
	''' </summary>
	Private Sub ReadSkipData(ByRef br As System.IO.BinaryReader, ByVal len As Integer)
		Dim dat(len) As Byte

		dat = br.ReadBytes(len)
	End Sub

	''' <summary>
	''' Converts a module type number from the file into the internal module code used by the slot
	''' dispatch. Both parser numbers (3 and 14) map to 2, and anything unlisted maps to 6. For
	''' example, 14 reads as 2, and ChangeModuleW then writes it back as 3.
	''' </summary>
	Private Function ChangeModuleR(ByVal mdl As Integer) As Integer
		Dim module_ As Integer

		Select Case mdl
			Case MODULE_A_9000 : module_ = 7
			Case MODULE_T_001T : module_ = 5
			Case MODULE_D_001T : module_ = 0
			Case MODULE_ZP_001T : module_ = 2
			Case MODULE_C_001T : module_ = 4
			Case MODULE_AN_001T : module_ = 1
			Case MODULE_ZP_001T_NEW : module_ = 2	
			Case MODULE_ANALOG_IN : module_ = 3
			Case Else : module_ = 6
		End Select

		Return module_
	End Function

	''' <summary>
	''' A file flag of ANA_MODULE_OTHER becomes internal code 3; any other value becomes 6.
	''' </summary>
	Private Function ChangeAnalogModuleR(ByVal ana As Integer) As Integer
		Dim analogin As Integer

		Select Case ana
			Case ANA_MODULE_OTHER : analogin = 3
			Case Else : analogin = 6
		End Select

		Return analogin

	End Function

	''' <summary>
	''' There is no Else case, so values other than 0 and 1 leave bval at its default False.
	''' </summary>
	Private Function ChangeAnOnR(ByVal ival As Integer) As Boolean
		Dim bval As Boolean

		Select Case ival
			Case AN_ACTIVE : bval = True
			Case AN_BYPASS : bval = False
		End Select

		Return bval
	End Function

	''' <summary>
	''' Rebuilds one sync-out value from the file's switch/channel pair. For example (0, x) gives
	''' CH_SPK_SYNC and (1, 5) gives 5, the inverse of ChangeSyncOutSwW/ChW.
	''' </summary>
	Private Function ChangeSyncOutR(ByVal isw As Integer, ByVal ich As Integer) As Integer
		Dim port As Integer

		If (isw = STS_OFF) Then
			port = CH_SPK_SYNC
		Else
			port = ich
		End If
		Return port
	End Function

	''' <summary>
	''' Switch STS_OFF gives DT_SKEY, otherwise the stored time is used; this is the inverse of
	''' ChangeDelayTimeSwW and ChangeDealyTimeTimeW.
	''' </summary>
	Private Function ChangeDelayTimeR(ByVal isw As Integer, ByVal iDelayTime As Integer) As Integer
		Dim dt As Integer

		If (isw = STS_OFF) Then
			dt = DT_SKEY
		Else
			dt = iDelayTime
		End If

		Return (dt)
	End Function

	''' <summary>
	''' Switch STS_OFF gives MON_GPO, otherwise the stored channel is used.
	''' </summary>
	Private Function ChangeMonitorOutR(ByVal isw As Integer, ByVal ich As Integer) As Integer
		Dim mo As Integer

		If (isw = STS_OFF) Then
			mo = MON_GPO
		Else
			mo = ich
		End If
		Return mo
	End Function
#End Region

#Region "Common(A9000)"
	''' <summary>
	''' Writes the system-slot body for matrix mode in exactly the order ReadMtxA9000 reads it. It
	''' returns the local RET_NG (1) only when slotno is not 0; WriteMtxData always passes 0.
	''' </summary>
	Private Function WriteMtxA9000(ByVal slotno As Integer, ByRef bw As System.IO.BinaryWriter, ByRef sdat As ClassSetData) As Integer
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
				' REMOTE_MAX records of 3 bytes each.
				Call WriteRemoteVol(bw, sdat.Remotes(ch))
			Next ch

			' RS232C, Front Panel Protect, Policy
			Call WriteProtect(bw, sdat.Keylock)
			' Two bytes: a constant 1 and the baud rate.
			Call WriteRs232c(bw, sdat.Comm)

			' Input名
			For ch = 0 To INPUT_MAX - 1
				' The name writer replaces spaces with underscores, and because the name is passed
				' ByRef, the caller's stored name is changed as well.
				Call WriteInName(bw, sdat.Inputs.Name(ch))
			Next ch

			' Output名
			For ch = 0 To OUTPUT_MAX - 1
				' Output names get the same space-to-underscore replacement, which is stored back
				' into the caller's name.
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
				' CIN_MAX 5-byte control-in records.
				Call WriteMtxCtrlIn(bw, sdat.Cins.Item(i))
			Next i

			' Ctrl Out設定
			For i = 0 To COUT_MAX - 1
				' COUT_MAX 1-byte control-out records.
				Call WriteMtxCtrlOut(bw, sdat.Couts.Item(i))
			Next i

			' Power On ソース選択
			Call WriteMtxPowerOn(bw, sdat)

			' Editスイッチ
			Call WriteMtxEdit(bw, sdat.Inputs)

			' Priority Rank
			Call WriteMtxPrioRank(bw, sdat.Inputs)

			' プリセットイベント設定
			For i = 0 To EVENT_MAX - 1
				' EVENT_MAX event records; their size depends on INPUT_MAX, see WriteMtxEvent.
				Call WriteMtxEvent(bw, sdat.Events(i))
			Next i

			' skip data
			Call WriteFillByteData(bw, 19)

			' Priority Level
			For ch = 0 To INPUT_MAX - 1
				' One priority byte per input, read back by ReadMtxPrioLevel.
				Call WriteMtxPrioLevel(bw, sdat.Inputs.Item(ch))
			Next ch

			' Ducker
			For ch = 0 To INPUT_MAX - 1
				' Two bytes per input.
				Call WriteMtxDucker(bw, sdat.Inputs.Item(ch))
			Next ch

			' 入力共通設定
			For ch = 0 To INPUT_MAX - 1
				' Common input records, in the layout WriteInCmn produces.
				Call WriteInCmn(bw, sdat.Inputs.Item(ch))
			Next ch

			' 出力共通設定
			For ch = 0 To OUTPUT_MAX - 1
				' Two bytes per output.
				Call WriteOutCmn(bw, sdat.Outputs.Item(ch))
			Next ch

			For ch = 0 To OUTPUT_PRM_MAX - 1
				' Full parameter records for only the first OUTPUT_PRM_MAX outputs.
				Call WriteOutPrm(bw, sdat.Outputs.Item(ch))
			Next ch

			' SetUp Mode 初期設定
			Call WriteMtxActionMode(bw, sdat)

			' 　Trigger & Singal
			For ch = 0 To INPUT_MAX - 1
				' Three bytes per input.
				Call WriteMtxInputTrg(bw, sdat.Inputs.Item(ch))
			Next ch

			' モデルパーサZMシミュレートCtrlin設定
			For i = 0 To ZMCIN_MAX - 1
				' The ZM control-ins use the same 5-byte record as the ordinary control-ins.
				Call WriteMtxCtrlIn(bw, sdat.Remotes.ZmCins.Item(i))
			Next i

			' ゾーンブロック 出力優先
			For ch = 0 To INPUT_MAX - 1
				' Four values per input.
				Call WriteMtxZpOut(bw, sdat.Inputs.Item(ch))
			Next ch

			' アプリケーション情報
			Call WriteMtxAplInfo(bw, sdat)

			' Success is reported once every section has been written.
			ret = RET_WT_OK
		End If

		Return ret
	End Function

	''' <summary>
	''' Writes a D-001T matrix body. The ROM header goes first, before the channel check, so a
	''' failing check still leaves those 18 bytes in the slot area and returns RET_WT_NG.
	''' </summary>
	Private Function WriteMtxD001t(ByVal slotno As Integer, ByRef bw As System.IO.BinaryWriter, ByRef sdat As ClassSetData) As Integer
		Dim chs As Integer
		Dim i As Integer
		Dim ret As Integer

		ret = RET_WT_NG
		If (slotno >= 1) Then
			' ROM Info
			Call WriteRomInfo(bw, sdat)

			chs = sdat.SlotSetInputChIndex(slotno - 1)
			' The slot's input block must end within INPUT_MAX; the same rule applies on the read
			' side.
			If (chs + INPUT_PER_SLOT - 1 <= INPUT_MAX - 1) Then
				' 入力共通設定
				For i = 0 To INPUT_PER_SLOT - 1
					' Phantom-power flag and sensitivity for every channel.
					Call WriteDAnCmnD001(bw, sdat.Inputs.Item(chs + i))
				Next i

				' 音質基本パラメータ
				For i = 0 To INPUT_PER_SLOT - 1
					' Tone, loudness, PEQ and filter records, 7 + 3 × EQ_MAX bytes each.
					Call WriteInPrm(bw, sdat.Inputs.Item(chs + i))
				Next

				' Vox スレッショルド
				For i = 0 To INPUT_PER_SLOT - 1
					' Two Vox bytes per channel.
					Call WriteMtxVox(bw, sdat.Inputs.Item(chs + i))
				Next


				ret = RET_WT_OK
			End If
		End If

		Return (ret)
	End Function

	''' <summary>
	''' Writes an AN-001T body: the ROM header, then every channel's common record, then every
	''' channel's 9-byte parameter record.
	''' </summary>
	Private Function WriteMtxAn001t(ByVal slotno As Integer, ByRef bw As System.IO.BinaryWriter, ByRef sdat As ClassSetData) As Integer
		Dim chs As Integer
		Dim i As Integer
		Dim ret As Integer

		ret = RET_WT_NG
		If (slotno >= 1) Then
			' ROM Info
			Call WriteRomInfo(bw, sdat)

			chs = sdat.SlotSetInputChIndex(slotno - 1)
			' If the channel range fails, only the ROM header has been written.
			If (chs + INPUT_PER_SLOT - 1 <= INPUT_MAX - 1) Then
				' 入力共通設定
				For i = 0 To INPUT_PER_SLOT - 1
					Call WriteDAnCmnAN001(bw, sdat.Inputs.Item(chs + i))
				Next i

				' AN-001T Parameter
				For i = 0 To INPUT_PER_SLOT - 1
					Call WriteAn001tPrm(bw, sdat.Inputs.Item(chs + i))
				Next

				ret = RET_WT_OK
			End If
		End If

		Return (ret)
	End Function

	''' <summary>
	''' Writes a T-001T matrix body: the ROM header, then one output parameter record per slot
	''' output.
	''' </summary>
	Private Function WriteMtxT001t(ByVal slotno As Integer, ByRef bw As System.IO.BinaryWriter, ByRef sdat As ClassSetData) As Integer
		Dim chs As Integer
		Dim i As Integer
		Dim ret As Integer

		ret = RET_WT_NG
		If (slotno >= 1) Then
			' ROM Info
			Call WriteRomInfo(bw, sdat)

			chs = sdat.SlotSetOutputChIndex(slotno - 1)
			' The output block must fit within OUTPUT_MAX.
			If (chs + OUTPUT_PER_SLOT - 1 <= OUTPUT_MAX - 1) Then
				' 出力パラメータ
				For i = 0 To OUTPUT_PER_SLOT - 1
					Call WriteOutPrm(bw, sdat.Outputs.Item(chs + i))
				Next

				ret = RET_WT_OK
			End If
		End If
		Return (ret)
	End Function

	''' <summary>
	''' Writes a C-001T matrix body. The ROM header and 14 zero bytes come before the index checks,
	''' and failure returns 1.
	''' </summary>
	Private Function WriteMtxC001t(ByVal slotno As Integer, ByRef bw As System.IO.BinaryWriter, ByRef sdat As ClassSetData) As Integer
		Dim csi As Integer
		Dim cso As Integer
		Dim i As Integer
		Dim ret As Integer

		ret = RET_RD_NG_FILE
		If (slotno >= 1) Then
			' ROM Info
			Call WriteRomInfo(bw, sdat)

			' Src5(固定値0x02)
			Call WriteFillByteData(bw, MODULE_ZP_001T_NEW)

			csi = sdat.SlotSetCinChIndex(slotno - 1)
			' The eight control-ins must lie within indexes 0 to 11.
			If (csi + 7 <= 11) Then
				cso = sdat.SlotSetCoutChIndex(slotno - 1)
				If (cso + 7 <= 11) Then
					' CTRL In
					' CTRL Out
					For i = 0 To 8 - 1
						' Interleaved 8-byte entries: control-in 5, control-out 1 and two zero
						' bytes, matching ReadMtxC001t.
						Call WriteMtxCtrlIn(bw, sdat.Cins.Item(csi + i))
						Call WriteMtxCtrlOut(bw, sdat.Couts.Item(cso + i))

						' Dst6　Hpe Red(未使用)     1
						Call WriteFillByteData(bw, 1)

						' Dst6　Hpe Green(未使用)   1
						Call WriteFillByteData(bw, 1)
					Next i

					ret = RET_WT_OK
				End If
			End If
		End If

		Return (ret)
	End Function

	''' <summary>
	''' Writes a ZP-001T body: the ROM header, 14 zero bytes, then a 3-byte record per ZP channel.
	''' </summary>
	Private Function WriteMtxZp001t(ByVal slotno As Integer, ByRef bw As System.IO.BinaryWriter, ByRef sdat As ClassSetData) As Integer
		Dim chs As Integer
		Dim i As Integer
		Dim ret As Integer

		ret = RET_WT_NG
		If (slotno >= 1) Then
			' RomData
			Call WriteRomInfo(bw, sdat)

			' Src5(固定値0x02)          1
			Call WriteFillByteData(bw, MODULE_ZP_001T_NEW)

			chs = sdat.SlotSetInputChIndex(slotno - 1)
			' The ZP channel block must fit within INPUT_MAX.
			If (chs + INPUT_PER_SLOT_ZP - 1 <= INPUT_MAX - 1) Then
				' 基本入力処理パラメータ
				For i = 0 To INPUT_PER_SLOT_ZP - 1
					Call WriteZp001tPrm(bw, sdat.Inputs.Item(chs + i))
				Next i

				ret = RET_WT_OK
			End If
		End If

		Return (ret)
	End Function

	''' <summary>
	''' Writes a 5-byte control-in. CByte throws OverflowException for values outside 0 to 255, so
	''' every field must already be in byte range.
	''' </summary>
	Private Sub WriteMtxCtrlIn(ByRef bw As System.IO.BinaryWriter, ByRef sdat As ClassCinData)
		With sdat
			' Use
			bw.Write(CByte(.Use))

			' Selection
			bw.Write(CByte(.Selection))

			' VolStep
			bw.Write(CByte(.VolStep))

			' Sync Out Output Sw, Output Ch
			bw.Write(CByte(ChangeSyncOutSwW(.SyncOut)))
			' CH_SPK_SYNC is written as (0, 0) and any other sync value as (1, value).
			bw.Write(CByte(ChangeSyncOutChW(.SyncOut)))
		End With
	End Sub

	''' <summary>
	''' A matrix control-out is its Use byte alone.
	''' </summary>
	Private Sub WriteMtxCtrlOut(ByRef bw As System.IO.BinaryWriter, ByRef sdat As ClassCoutData)
		With sdat
			' Use
			bw.Write(CByte(.Use))
		End With
	End Sub

	''' <summary>
	''' Only one of the two power-on values is written, chosen by SubMode; ReadMtxPowerOn copies
	''' that byte into both.
	''' </summary>
	Private Sub WriteMtxPowerOn(ByRef bw As System.IO.BinaryWriter, ByRef sdat As ClassSetData)
		With sdat
			If (.SubMode = GeneralConst.SubModeOrigin) Then
				' Output
				bw.Write(CByte(.Events.PowerOn))
			Else
				' Input
				bw.Write(CByte(.Inputs.PowerOn))
			End If
		End With
	End Sub

	''' <summary>
	''' Inputs.PowerOff fills the Edit-switch position.
	''' </summary>
	Private Sub WriteMtxEdit(ByRef bw As System.IO.BinaryWriter, ByRef sdat As ClassInputsData)
		With sdat
			bw.Write(CByte(.PowerOff))
		End With
	End Sub

	''' <summary>
	''' Inputs.PriorityLevel fills the Priority Rank position.
	''' </summary>
	Private Sub WriteMtxPrioRank(ByRef bw As System.IO.BinaryWriter, ByRef sdat As ClassInputsData)
		With sdat
			bw.Write(CByte(.PriorityLevel))
		End With
	End Sub

	''' <summary>
	''' Event record: use, input, INPUT_MAX values from the event's default member, trigger, signal,
	''' busy, the sync pair and four selection bytes, for 2 + INPUT_MAX + 3 + 2 + 4 values.
	''' </summary>
	Private Sub WriteMtxEvent(ByRef bw As System.IO.BinaryWriter, ByRef sdat As ClassEventData)
		Dim i As Integer

		With sdat
			bw.Write(CByte(.Use))
			bw.Write(CByte(.Input))
			For i = 0 To INPUT_MAX - 1
				' These values are written with whatever type the default member returns, so their
				' byte width follows that type.
				bw.Write(sdat(i))
			Next
			bw.Write(CByte(.Trigger))
			bw.Write(CByte(.Signal))
			bw.Write(CByte(.BusyInput))
			bw.Write(CByte(ChangeSyncOutSwW(.SyncOut)))
			bw.Write(CByte(ChangeSyncOutChW(.SyncOut)))
			For i = 0 To 4 - 1
				bw.Write(CByte(.Selection(i)))
			Next
		End With
	End Sub

	''' <summary>
	''' One byte per input priority.
	''' </summary>
	Private Sub WriteMtxPrioLevel(ByRef bw As System.IO.BinaryWriter, ByRef sdat As ClassInputData)
		With sdat
			bw.Write(CByte(.Priority))
		End With
	End Sub

	''' <summary>
	''' The Boolean OnOff becomes one byte, 0 or 1, which ReadMtxDucker tests against STS_OFF.
	''' </summary>
	Private Sub WriteMtxDucker(ByRef bw As System.IO.BinaryWriter, ByRef sdat As ClassInputData)
		With sdat
			bw.Write(.Ducker.OnOff)	' on
			bw.Write(CByte(.Ducker.Depth))	' Dpth
		End With
	End Sub

	''' <summary>
	''' The current SubMode is saved as one byte.
	''' </summary>
	Private Sub WriteMtxActionMode(ByRef bw As System.IO.BinaryWriter, ByRef sdat As ClassSetData)

		With sdat
			bw.Write(CByte(.SubMode))
		End With
	End Sub

	''' <summary>
	''' The byte order must match ReadMtxInputTrg.
	''' </summary>
	Private Sub WriteMtxInputTrg(ByRef bw As System.IO.BinaryWriter, ByRef sdat As ClassInputData)
		With sdat
			bw.Write(CByte(.Trigger))	' Trigger
			bw.Write(CByte(.Signal))	' Signal
			bw.Write(CByte(.BusyInput))	' Busy Input
		End With
	End Sub

	''' <summary>
	''' Four values taken from the input's default member.
	''' </summary>
	Private Sub WriteMtxZpOut(ByRef bw As System.IO.BinaryWriter, ByRef sdat As ClassInputData)
		Dim j As Integer

		With sdat
			For j = 0 To 4 - 1
				bw.Write(sdat(j))
			Next
		End With
	End Sub

	''' <summary>
	''' One Boolean byte and one sensitivity byte.
	''' </summary>
	Private Sub WriteMtxVox(ByRef bw As System.IO.BinaryWriter, ByRef sdat As ClassInputData)
		With sdat.D001
			bw.Write(.Vox.OnOff)
			bw.Write(CByte(.Vox.Sensitivity))	 ' sensitivity
		End With
	End Sub

	''' <summary>
	''' The application byte is always APL_MATRIX, whatever sdat.Mode holds.
	''' </summary>
	Private Sub WriteMtxAplInfo(ByRef bw As System.IO.BinaryWriter, ByRef sdat As ClassSetData)
		bw.Write(CByte(APL_MATRIX))
	End Sub
#End Region

#Region "Common(AN-001T)"
#End Region

#Region "Common(D-001T)"
#End Region

#Region "Mix"
	''' <summary>
	''' Writes a T-001T mixer body: the ROM header, scene output records ordered scene by scene,
	''' then the live output records, in the order ReadMixT001t reads them.
	''' </summary>
	Private Function WriteMixT001t(ByVal slotno As Integer, ByRef bw As System.IO.BinaryWriter, ByRef sdat As ClassSetData) As Integer
		Dim chs As Integer
		Dim i As Integer
		Dim j As Integer
		Dim ret As Integer

		ret = RET_WT_NG
		If (slotno >= 1) Then
			' ROM Info
			Call WriteRomInfo(bw, sdat)

			chs = sdat.SlotSetOutputChIndex(slotno - 1)
			' The range check covers the live output block starting at chs.
			If (chs + OUTPUT_PER_SLOT - 1 <= OUTPUT_MAX - 1) Then
				' シーン設定
				For i = 0 To SCENE_MAX - 1
					For j = 0 To OUTPUT_SCE_PER_SLOT - 1
						Call WriteOutPrm(bw, sdat.Scenes.Item(i).Output(chs + j))
					Next j
				Next i

				' Out 設定
				For i = 0 To OUTPUT_PER_SLOT - 1
					Call WriteOutPrm(bw, sdat.Outputs.Item(chs + i))
				Next

				ret = RET_WT_OK
			End If
		End If
		Return (ret)
	End Function

	''' <summary>
	''' Writes a C-001T mixer body: the ROM header, 14 zero bytes, eight 16-byte control-in entries
	''' and eight 16-byte control-out entries; failure returns 1.
	''' </summary>
	Private Function WriteMixC001t(ByVal slotno As Integer, ByRef bw As System.IO.BinaryWriter, ByRef sdat As ClassSetData) As Integer
		Dim csi As Integer
		Dim cso As Integer
		Dim i As Integer
		Dim ret As Integer

		ret = RET_RD_NG_FILE
		If (slotno >= 1) Then
			' ROM Info
			Call WriteRomInfo(bw, sdat)

			' Src5(固定値0x02)          1
			Call WriteFillByteData(bw, MODULE_ZP_001T_NEW)

			csi = sdat.SlotSetCinChIndex(slotno - 1)
			' The eight control-ins must fit within indexes 0 to 11.
			If (csi + 7 <= 11) Then
				cso = sdat.SlotSetCoutChIndex(slotno - 1)
				If (cso + 7 <= 11) Then
					' Each control-in takes 6 bytes plus 9 + 1 zero bytes.
					For i = 0 To 8 - 1
						Call WriteMixCtrlIn(bw, sdat.Cins.Item(csi + i))

						' Dst6　Lamp Flash Speed    9
						Call WriteFillByteData(bw, 9)

						' Dst6　Hpe Blink(未使用)   1
						Call WriteFillByteData(bw, 1)
					Next i
					' Each control-out takes 3 bytes plus 12 + 1 zero bytes.
					For i = 0 To 8 - 1
						Call WriteMixCtrlOut(bw, sdat.Couts.Item(cso + i))

						' Dst6　Hpe Red/Green(未使用)   12
						Call WriteFillByteData(bw, 12)
						' Dst6　Hpe Red/Green(未使用)   1
						Call WriteFillByteData(bw, 1)
					Next i

					ret = RET_WT_OK
				End If
			End If
		End If

		Return (ret)
	End Function

	''' <summary>
	''' Writes a 6-byte mixer control-in in which Selection occupies one of two byte positions,
	''' chosen by Use.
	''' </summary>
	Private Sub WriteMixCtrlIn(ByRef bw As System.IO.BinaryWriter, ByRef sdat As ClassCinData)
		With sdat
			' Use
			bw.Write(CByte(.Use))

			' Selection
			' Sel 1  → SceneOrSink_Selection
			' Sel 0  → SceneAndSink_Selection
			' Red Output Sw, Green Output Sw, Red Output Ch, Green Output Ch
			If (.Use = 1) Then
				' With Use = 1, Selection goes in the first position and the second is zero;
				' ReadMixCtrlIn picks the first byte for the same Use.
				bw.Write(CByte(.Selection))	' SceneOrSink_Selection
				bw.Write(CByte(0))
			Else
				bw.Write(CByte(0))
				bw.Write(CByte(.Selection))	' SceneAndSink_Selection
			End If

			' VolStep
			bw.Write(CByte(.VolStep))

			' Sync Out Output Sw, Output Ch
			bw.Write(CByte(ChangeSyncOutSwW(.SyncOut)))
			bw.Write(CByte(ChangeSyncOutChW(.SyncOut)))
		End With
	End Sub

	''' <summary>
	''' Writes a 3-byte mixer control-out whose Selection position depends on Use.
	''' </summary>
	Private Sub WriteMixCtrlOut(ByRef bw As System.IO.BinaryWriter, ByRef sdat As ClassCoutData)
		With sdat
			' Use
			bw.Write(CByte(.Use))

			' Selection
			' Sel 2  → CA_SCENE_SEL
			' Sel 0  → CA_SRC_SEL
			' Red Selsct Sw, Green Selsct Sw, Scene Buts, Source Buts
			If (.Use = 2) Then
				' With Use = 2, Selection goes first; any other Use puts it second.
				bw.Write(CByte(.Selection))	' CA_SCENE_SEL
				bw.Write(CByte(0))
			Else
				bw.Write(CByte(0))
				bw.Write(CByte(.Selection))	' CA_SRC_SEL
			End If
		End With
	End Sub

	''' <summary>
	''' One byte for the scenes' power-on choice.
	''' </summary>
	Private Sub WriteMixPowerOn(ByRef bw As System.IO.BinaryWriter, ByRef sdat As ClassScenesData)
		With sdat
			bw.Write(CByte(.PowerOn))
		End With
	End Sub

	''' <summary>
	''' One byte for the NOM attenuation.
	''' </summary>
	Private Sub WriteMixAttenuate(ByRef bw As System.IO.BinaryWriter, ByRef sdat As ClassInputsData)
		With sdat
			bw.Write(CByte(.NomAttenuation))
		End With
	End Sub

	''' <summary>
	''' Paging record: on/off, input, trigger, PAGING_ZONE_MAX zone bytes, the sync pair, the
	''' disable flag and OUTPUT_MAX output bytes.
	''' </summary>
	Private Sub WriteMixPaging(ByRef bw As System.IO.BinaryWriter, ByRef sdat As ClassPagingData)
		Dim i As Integer

		With sdat
			bw.Write(.OnOff)
			bw.Write(CByte(.Input))
			bw.Write(CByte(.Trigger))
			For i = 0 To PAGING_ZONE_MAX - 1
				bw.Write(CByte(.Item(i)))
			Next i
			bw.Write(CByte(ChangeSyncOutSwW(.SyncOut)))
			bw.Write(CByte(ChangeSyncOutChW(.SyncOut)))
			bw.Write(.Disable)
			For i = 0 To OUTPUT_MAX - 1
				bw.Write(CByte(.Output(i)))
			Next i
		End With

	End Sub

	''' <summary>
	''' Only the even channel of each stereo pair is written, 4 input and 4 output flags, each as a
	''' 0/1 byte; ReadMixStLink copies each flag to both channels of the pair.
	''' </summary>
	Private Sub WriteMixStLink(ByRef bw As System.IO.BinaryWriter, ByRef sdat As ClassSetData)

		With sdat
			bw.Write(.Inputs.StereoLink(0))
			bw.Write(.Inputs.StereoLink(2))
			bw.Write(.Inputs.StereoLink(4))
			bw.Write(.Inputs.StereoLink(6))
			bw.Write(.Outputs.StereoLink(0))
			bw.Write(.Outputs.StereoLink(2))
			bw.Write(.Outputs.StereoLink(4))
			bw.Write(.Outputs.StereoLink(6))
		End With

	End Sub

	''' <summary>
	''' Spaces become underscores before encoding into a SCENE_NAME_SIZE buffer. Because sdat is
	''' ByRef, the caller's scene name is changed too.
	''' </summary>
	Private Sub WriteMixSceneName(ByRef bw As System.IO.BinaryWriter, ByRef sdat As String)
		Dim wbuf(SCENE_NAME_SIZE - 1) As Byte

		sdat = Replace(sdat, " ", "_")
		ConvStringBytes(sdat, wbuf, SCENE_NAME_SIZE)
		bw.Write(wbuf)
	End Sub

	''' <summary>
	''' Writes OUTPUT_MAX values from the zone, each with the width of its own type.
	''' </summary>
	Private Sub WriteMixGroup(ByRef bw As System.IO.BinaryWriter, ByRef sdat As ClassPagingZoneData)
		Dim i As Integer

		With sdat
			For i = 0 To OUTPUT_MAX - 1
				bw.Write(.Item(i))
			Next
		End With
	End Sub

	''' <summary>
	''' Three bytes: on/off, priority and depth.
	''' </summary>
	Private Sub WriteMixDucker(ByRef bw As System.IO.BinaryWriter, ByRef sdat As ClassInputData)
		With sdat.Ducker
			bw.Write(.OnOff)	' on
			bw.Write(CByte(.Priority))	' Pri
			bw.Write(CByte(.Depth))	' Dpth
		End With
	End Sub

	''' <summary>
	''' Same 2-byte Vox layout as the matrix writer.
	''' </summary>
	Private Sub WriteMixVox(ByRef bw As System.IO.BinaryWriter, ByRef sdat As ClassInputData)
		With sdat.D001
			bw.Write(.Vox.OnOff)
			bw.Write(CByte(.Vox.Sensitivity))	 ' sensitivity
		End With
	End Sub

	''' <summary>
	''' One 0/1 byte.
	''' </summary>
	Private Sub WriteMixNom(ByRef bw As System.IO.BinaryWriter, ByRef sdat As ClassInputData)
		With sdat
			bw.Write(.Nom.OnOff)	 ' on
		End With
	End Sub

	''' <summary>
	''' Mixer files get application byte 0.
	''' </summary>
	Private Sub WriteMixAplInfo(ByRef bw As System.IO.BinaryWriter, ByRef sdat As ClassSetData)
		bw.Write(CByte(0))
	End Sub
#End Region

#Region "Common(A9000)"
	''' <summary>
	''' Writes the 18-byte ROM header: the identifier encoded into a 16-byte buffer, sdat.Mode, and
	''' a zero byte. Each slot body starts with it, and ReadRomInfo checks it only in the system
	''' slot.
	''' </summary>
	Private Sub WriteRomInfo(ByRef bw As System.IO.BinaryWriter, ByRef sdat As ClassSetData)
		Dim wbuf(MODULE_UNKNOWN - 1) As Byte

		With sdat
			' 識別子
			ConvStringBytes(A9000_IDENTIFIER, wbuf, MODULE_UNKNOWN)
			bw.Write(wbuf)

			' アプリケーション
			bw.Write(CByte(.Mode))

			' 未使用
			bw.Write(CByte(0))

		End With


	End Sub

	''' <summary>
	''' Writes SLOT_MAX + 1 module type numbers: the A-9000 first (ChangeModuleW(7) gives 0), then
	''' one per slot.
	''' </summary>
	Private Sub WriteModInfo(ByRef bw As System.IO.BinaryWriter, ByRef sdat As ClassSetData)
		Dim i As Integer

		With sdat
			' A-9000
			bw.Write(CByte(ChangeModuleW(7)))

			For i = 0 To SLOT_MAX - 1
				bw.Write(CByte(ChangeModuleW(sdat(i))))
			Next i

		End With
	End Sub

	''' <summary>
	''' Three bytes in the order ReadRemoteVol reads them.
	''' </summary>
	Private Sub WriteRemoteVol(ByRef bw As System.IO.BinaryWriter, ByRef sdat As ClassRemoteData)
		With sdat
			bw.Write(CByte(.Use))
			bw.Write(CByte(.Volume))
			bw.Write(CByte(.ValidFor))
		End With
	End Sub

	''' <summary>
	''' Writes the panel-lock record: the All value, an input summary byte, each input lock, an
	''' output summary byte, each output lock, the Utility and Power values, and a 4-byte password
	''' field.
	''' </summary>
	Private Sub WriteProtect(ByRef bw As System.IO.BinaryWriter, ByRef sdat As ClassKeylockData)
		Dim ch As Integer
		Dim unlock As Byte
		Dim wbuf(4 - 1) As Byte

		With sdat
			bw.Write(.All)
			unlock = STS_ON
			' The summary stays STS_ON only when every input lock is set; the first clear one
			' gives STS_OFF and ends the scan. For example, all True writes 1, and one False
			' writes 0.
			For ch = 0 To INPUT_MAX - 1
				If (Not .Input(ch)) Then
					' パネルオレンジ
					unlock = STS_OFF
					Exit For
				End If
			Next ch
			' The summary byte comes before the per-input values.
			bw.Write(CByte(unlock))
			For ch = 0 To INPUT_MAX - 1
				bw.Write(.Input(ch))
			Next ch

			unlock = STS_ON
			For ch = 0 To OUTPUT_MAX - 1
				If (Not .Output(ch)) Then
					' パネルオレンジ
					unlock = STS_OFF
					Exit For
				End If
			Next ch
			' The output summary is built by the same rule as the input summary.
			bw.Write(CByte(unlock))
			For ch = 0 To OUTPUT_MAX - 1
				bw.Write(.Output(ch))
			Next ch
			' Utility and Power are written with the width of their own types.
			bw.Write(.Utility)
			bw.Write(.Power)

			' The password is encoded into exactly 4 bytes by ConvStringBytes.
			ConvStringBytes(.Password, wbuf, 4)
			bw.Write(wbuf)
		End With
	End Sub

	''' <summary>
	''' Two bytes: a fixed 1, which ReadRs232c skips, then the baud rate.
	''' </summary>
	Private Sub WriteRs232c(ByRef bw As System.IO.BinaryWriter, ByRef sdat As ClassCommData)
		Dim unused As Byte

		With sdat
			' 未使用
			unused = CByte(1)
			bw.Write(unused)

			bw.Write(CByte(.Baudrate))
		End With
	End Sub

	''' <summary>
	''' Spaces become underscores in an INPUT_NAME_SIZE field, and the ByRef parameter carries the
	''' change back to the caller.
	''' </summary>
	Private Sub WriteInName(ByRef bw As System.IO.BinaryWriter, ByRef sdat As String)
		Dim wbuf(INPUT_NAME_SIZE - 1) As Byte
		sdat = Replace(sdat, " ", "_")
		ConvStringBytes(sdat, wbuf, INPUT_NAME_SIZE)
		bw.Write(wbuf)
	End Sub

	''' <summary>
	''' The same as WriteInName with an OUTPUT_NAME_SIZE field.
	''' </summary>
	Private Sub WriteOutName(ByRef bw As System.IO.BinaryWriter, ByRef sdat As String)
		Dim wbuf(OUTPUT_NAME_SIZE - 1) As Byte
		sdat = Replace(sdat, " ", "_")
		ConvStringBytes(sdat, wbuf, OUTPUT_NAME_SIZE)
		bw.Write(wbuf)
	End Sub

	''' <summary>
	''' One byte for the shared release time.
	''' </summary>
	Private Sub WriteVoxTime(ByRef bw As System.IO.BinaryWriter, ByRef sdat As ClassInputsData)
		With sdat
			bw.Write(CByte(.VoxReleaseTime))
		End With
	End Sub

	''' <summary>
	''' Writes SLOT_MAX + 1 analog flags: the A-9000 entry is always ANA_MODULE_NONE, and only slots
	''' with internal code 3 get ANA_MODULE_OTHER.
	''' </summary>
	Private Sub WriteAlModule(ByRef bw As System.IO.BinaryWriter, ByRef sdat As ClassSetData)
		Dim i As Integer

		With sdat
			' A-9000
			bw.Write(CByte(ChangeAnalogModuleW(7)))

			For i = 0 To SLOT_MAX - 1
				bw.Write(CByte(ChangeAnalogModuleW(sdat(i))))
			Next i
		End With
	End Sub

	''' <summary>
	''' Always writes 3 + ANC_MON_MAX zero bytes, ignoring sdat; ReadAncMonitorSetting discards
	''' them.
	''' </summary>
	Private Sub WriteAncMonitorSetting(ByRef bw As System.IO.BinaryWriter, ByRef sdat As ClassSetData)
		Dim ch As Integer

		bw.Write(CByte(0))	' Tally1 = CH1
		bw.Write(CByte(0))	' Tally2 = CH1
		bw.Write(CByte(0))	' Lamp1 = PISO_LAMP1
		For ch = 0 To ANC_MON_MAX - 1
			bw.Write(CByte(0))
		Next
	End Sub

	''' <summary>
	''' Common input record: a fixed 1, the input level, OUTPUT_MAX crosspoint values, then
	''' OUTPUT_MAX level bytes.
	''' </summary>
	Private Sub WriteInCmn(ByRef bw As System.IO.BinaryWriter, ByRef sdat As ClassInputData)
		Dim ch As Integer

		With sdat

			bw.Write(CByte(1))	' 未使用

			' 入力音量
			bw.Write(CByte(.Volume.Level))

			' Input Ch XPoint
			For ch = 0 To OUTPUT_MAX - 1
				' Crosspoint values are written with the width of their own type.
				bw.Write(.CrossPoint(ch))
			Next ch

			' Input MaxLv
			For ch = 0 To OUTPUT_MAX - 1
				bw.Write(CByte(.CrossPoint.Level(ch)))
			Next ch
		End With
	End Sub

	''' <summary>
	''' Two bytes: a phantom-power Boolean and the sensitivity.
	''' </summary>
	Private Sub WriteDAnCmnD001(ByRef bw As System.IO.BinaryWriter, ByRef sdat As ClassInputData)
		With sdat.D001
			bw.Write(.PhantomPower)
			bw.Write(CByte(.Sensitivity))
		End With
	End Sub

	''' <summary>
	''' The same 2-byte layout, taken from An001.
	''' </summary>
	Private Sub WriteDAnCmnAN001(ByRef bw As System.IO.BinaryWriter, ByRef sdat As ClassInputData)
		With sdat.An001
			bw.Write(.PhantomPower)
			bw.Write(CByte(.Sensitivity))
		End With
	End Sub

	''' <summary>
	''' Two bytes: a fixed 1, which ReadOutCmn ignores, then the output level.
	''' </summary>
	Private Sub WriteOutCmn(ByRef bw As System.IO.BinaryWriter, ByRef sdat As ClassOutputData)
		Dim unused As Byte

		With sdat
			' 未使用
			unused = CByte(1)
			bw.Write(unused)

			' 出力音量
			bw.Write(CByte(.Volume.Level))
		End With
	End Sub

	''' <summary>
	''' Writes the 7 + 3 × EQ_MAX byte input layout that ReadInPrm reads.
	''' </summary>
	Private Sub WriteInPrm(ByRef bw As System.IO.BinaryWriter, ByRef sdat As ClassInputData)
		With sdat.D001
			WriteAudTone(bw, .Tone)
			bw.Write(.Loudness.OnOff)
			WriteAudPeq(bw, .Eq)
			bw.Write(CByte(.Filter.Hpf))
			bw.Write(CByte(.Filter.Lpf))
			bw.Write(CByte(.Compressor.Depth))
		End With
	End Sub

	''' <summary>
	''' Writes the 9-byte AN-001T record; the monitor byte is always 10, and only the switch/channel
	''' pair carries MonitorOut.
	''' </summary>
	Private Sub WriteAn001tPrm(ByRef bw As System.IO.BinaryWriter, ByRef sdat As ClassInputData)
		Dim dummy1 As Byte

		With sdat.An001
			bw.Write(CByte(ChangeAnOnW(.OnOff)))		' on/off
			bw.Write(CByte(.Minimum))				' minimum
			bw.Write(CByte(.Maxmum))				' maximam
			bw.Write(CByte(.SampleTime))			' sampling
			bw.Write(CByte(.GainRatio))				' gain ratio
			bw.Write(CByte(.OutputCh))				' output channel
			dummy1 = CByte(10)						' monitor
			bw.Write(dummy1)
			' MON_GPO becomes (0, 0), and any other value becomes (1, value).
			bw.Write(CByte(ChangeMonitorOutSwW(.MonitorOut)))	' Red_Mon3_Sw
			bw.Write(CByte(ChangeMonitorOutChW(.MonitorOut)))	' Green_Mon3_Sw
		End With
	End Sub

	''' <summary>
	''' Three bytes: the tone flag, a fixed 1 and the operation mode.
	''' </summary>
	Private Sub WriteZp001tPrm(ByRef bw As System.IO.BinaryWriter, ByRef sdat As ClassInputData)
		Dim unused As Byte

		With sdat.Zp001
			' KeyVoice/ToneLock
			bw.Write(.PrepageTone)

			' Shift ＆ Prepage
			unused = CByte(1)
			bw.Write(unused)

			' OperationMode
			bw.Write(CByte(.OperationMode))
		End With
	End Sub

	''' <summary>
	''' Writes the 10 + 3 × EQ_MAX byte output layout, ending with the delay switch/time pair.
	''' </summary>
	Private Sub WriteOutPrm(ByRef bw As System.IO.BinaryWriter, ByRef sdat As ClassOutputData)
		With sdat
			WriteAudTone(bw, .Tone)
			bw.Write(.Loudness.OnOff)
			bw.Write(CByte(.SpeakerEq))
			WriteAudPeq(bw, .Eq)
			bw.Write(CByte(.Filter.Hpf))
			bw.Write(CByte(.Filter.Lpf))
			bw.Write(CByte(.Compressor.Depth))
			' DT_SKEY is written as (0, 0), and any other delay as (1, time).
			bw.Write(CByte(ChangeDelayTimeSwW(.Delay.Time)))
			bw.Write(CByte(ChangeDealyTimeTimeW(.Delay.Time)))
		End With
	End Sub

	''' <summary>
	''' Two bytes: bass, then treble.
	''' </summary>
	Private Sub WriteAudTone(ByRef bw As System.IO.BinaryWriter, ByRef sdat As ClassToneData)
		With sdat
			bw.Write(CByte(.Bass))
			bw.Write(CByte(.Treble))
		End With
	End Sub

	''' <summary>
	''' One on/off byte, then gain, Q and frequency for each of the EQ_MAX bands.
	''' </summary>
	Private Sub WriteAudPeq(ByRef bw As System.IO.BinaryWriter, ByRef sdat As ClassEqData)
		Dim i As Integer

		With sdat
			bw.Write(.OnOff)
			For i = 0 To EQ_MAX - 1
				bw.Write(CByte(sdat.Item(i).Gain))
				bw.Write(CByte(sdat.Item(i).Q))
				bw.Write(CByte(sdat.Item(i).Freq))
			Next
		End With
	End Sub

	' 0 fill
	Private Sub WriteFillByteData(ByRef bw As System.IO.BinaryWriter, ByVal len As Integer)
		' Writes len zero bytes; a len of 0 or less writes nothing, since the loop does not run.
		' It is the write-side partner of ReadSkipData.
		Dim i As Integer
		For i = 1 To len
			bw.Write(CByte(0))
		Next
	End Sub


	''' <summary>
	''' Returns the body size in bytes for an internal module code: 32768 for codes 7, 5, 0 and 1,
	''' 2048 for codes 2 and 4, and 0 for every other code, including 3 and 6.
	''' </summary>
	Private Function GetSlotAreaSize(ByVal mdl As Integer) As Long
		Dim area_size As Long

		Select Case mdl
			Case 7 : area_size = SLOT_AREA_SIZE_A9000		' A-9000
			Case 5 : area_size = SLOT_AREA_SIZE_T001T		' T-001T
			Case 0 : area_size = SLOT_AREA_SIZE_D001T		' D-001T
			Case 2 : area_size = SLOT_AREA_SIZE_ZP001T		' ZP-001T
			Case 4 : area_size = SLOT_AREA_SIZE_C001T		' C-001T
			Case 1 : area_size = SLOT_AREA_SIZE_AN001T		' AN-001T
			Case Else : area_size = SLOT_AREA_SIZE_OTHER
		End Select

		Return (area_size)
	End Function

	''' <summary>
	''' Converts an internal module code to the file's type number. Code 2 always becomes the older
	''' parser number 3, codes 3 and 6 both become MODULE_ANALOG_IN, and anything unlisted becomes
	''' MODULE_UNKNOWN, so 6 read back through ChangeModuleR returns as 3.
	''' </summary>
	Private Function ChangeModuleW(ByVal mdl As Integer) As Integer
		Dim module_ As Integer

		Select Case mdl
			Case 7 : module_ = MODULE_A_9000
			Case 5 : module_ = MODULE_T_001T
			Case 0 : module_ = MODULE_D_001T
			Case 2 : module_ = MODULE_ZP_001T
			Case 4 : module_ = MODULE_C_001T
			Case 1 : module_ = MODULE_AN_001T
			Case 3 : module_ = MODULE_ANALOG_IN
			Case 6 : module_ = MODULE_ANALOG_IN
			Case Else : module_ = MODULE_UNKNOWN
		End Select

		Return (module_)
	End Function

	''' <summary>
	''' Only internal code 3 is flagged as an analog module.
	''' </summary>
	Private Function ChangeAnalogModuleW(ByVal mdl As Integer) As Integer
		Dim analog As Integer

		Select Case mdl
			Case 3 : analog = ANA_MODULE_OTHER
			Case Else : analog = ANA_MODULE_NONE
		End Select

		Return (analog)
	End Function

	''' <summary>
	''' True is written as AN_ACTIVE (0) and False as AN_BYPASS (1).
	''' </summary>
	Private Function ChangeAnOnW(ByVal bval As Boolean) As Integer
		Dim ival As Integer

		Select Case bval
			Case True : ival = AN_ACTIVE
			Case False : ival = AN_BYPASS
		End Select

		Return ival
	End Function

	''' <summary>
	''' The switch byte is STS_OFF only for CH_SPK_SYNC; it pairs with ChangeSyncOutChW.
	''' </summary>
	Private Function ChangeSyncOutSwW(ByVal sync As Integer) As Integer
		Dim sw As Integer

		If (sync = CH_SPK_SYNC) Then
			sw = STS_OFF
		Else
			sw = STS_ON
		End If
		Return sw
	End Function

	''' <summary>
	''' For CH_SPK_SYNC the channel byte is 0 because the reader ignores it when the switch is off;
	''' any other value is written unchanged.
	''' </summary>
	Private Function ChangeSyncOutChW(ByVal sync As Integer) As Integer
		Dim port As Integer

		If (sync = CH_SPK_SYNC) Then
			port = 0
		Else
			port = sync
		End If
		Return port
	End Function

	''' <summary>
	''' The switch byte is STS_OFF only for DT_SKEY.
	''' </summary>
	Private Function ChangeDelayTimeSwW(ByVal delayTime As Integer) As Integer
		Dim sw As Integer

		If (delayTime = DT_SKEY) Then
			sw = STS_OFF
		Else

			sw = STS_ON
		End If

		Return (sw)
	End Function

	''' <summary>
	''' DT_SKEY stores a time of 0; other delays store their time, which must fit in a byte.
	''' </summary>
	Private Function ChangeDealyTimeTimeW(ByVal delayTime As Integer) As Integer
		Dim dt As Integer

		If (delayTime = DT_SKEY) Then
			dt = 0
		Else
			dt = delayTime
		End If
		Return (dt)
	End Function

	''' <summary>
	''' The switch byte is STS_OFF only for MON_GPO.
	''' </summary>
	Private Function ChangeMonitorOutSwW(ByVal monitor As Integer) As Integer
		Dim sw As Integer

		If (monitor = MON_GPO) Then
			sw = STS_OFF
		Else
			sw = STS_ON
		End If
		Return sw
	End Function

	''' <summary>
	''' MON_GPO stores channel 0; any other monitor value is stored as the channel.
	''' </summary>
	Private Function ChangeMonitorOutChW(ByVal monitor As Integer) As Integer
		Dim mo As Integer

		If (monitor = MON_GPO) Then
			mo = 0
		Else
			mo = monitor
		End If
		Return mo
	End Function

#End Region

#End Region

End Module
