' Edits the equalizer and filter settings of one output in a ClassSetData. On Load, the output's
' PEQ bands, high-pass value and low-pass value are unpacked into the twelve slots of m_EqWork,
' the combo box rows are filled from those slots, and a copy is kept in m_PreEqWork. Each control
' handler finds its slot from the control's name, writes the chosen value into m_EqWork and
' redraws ucFilterGraph. Slot values reach m_SetData only when SetEqData packs them back, on Save
' or on a confirmed close. ButtonAdjust instead turns the current slots into ADJUST commands and
' sends them through the owning FormConfig. Type changes and pastes are limited by GetTypeCount
' and GetTypeMax, and the PEQ limit depends on the output's speaker EQ.
Option Explicit On
Imports System.ComponentModel

Partial Public Class FormEqOut
	Inherits System.Windows.Forms.Form

#Region "Preperties"

	''' <summary>
	''' The output this form edits, 0 to 7; UpdateDisplay does nothing outside that range. It
	''' selects the m_SetData.Outputs entry and is added to OutputChIndex in every ADJUST command,
	''' so it must be set before the form loads.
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
	''' While this is Nothing, Load and every value handler return at once, so it has to be assigned
	''' before the form is shown.
	''' </summary>
	Public Property SetData() As ClassSetData
		Get
			Return m_SetData
		End Get
		Set(ByVal Value As ClassSetData)
			m_SetData = Value
		End Set
	End Property

#End Region

#Region "Privates"

#End Region

#Region "Forms Events"

	''' <summary>
	''' GetEqData must run before UpdateDisplay, because the display reads m_EqWork. The snapshot is
	''' taken last, so it matches m_EqWork after the combos are filled, including any value a
	''' handler stored during filling.
	''' </summary>
	Private Sub FormEqOut_Load( _
	ByVal sender As Object, _
	ByVal e As System.EventArgs) _
	Handles MyBase.Load

		If m_SetData Is Nothing Then
			Exit Sub
		End If

		GetEqData()
		UpdateDisplay()

		m_PreEqWork.Copy(m_EqWork)

	End Sub

	Private Sub FormEqOut_Closed( _
	ByVal sender As Object, _
	ByVal e As System.EventArgs) _
	Handles Me.Closed

	End Sub

	''' <summary>
	''' Compares the working slots with the snapshot from Load or the last Save; if they match, the
	''' form closes without asking.
	''' </summary>
	Private Sub FormEqOut_Closing( _
	ByVal sender As Object, _
	ByVal e As System.ComponentModel.CancelEventArgs) _
	Handles Me.Closing

		If m_EqWork.Equal(m_PreEqWork) Then
			Exit Sub
		End If

		' OK saves and then closes, No cancels the close and keeps the form open, and any other
		' result closes without writing m_EqWork into m_SetData.
		Dim ret As DialogResult = _
		ShowWarning(FormWarning.enumWarning.EQClose, Me)

		If ret = Windows.Forms.DialogResult.OK Then
			SetEqData()
		ElseIf ret = Windows.Forms.DialogResult.No Then
			e.Cancel = True
		End If

	End Sub

#End Region

#Region "Button Events"

	''' <summary>
	''' Clears Enable on every slot but keeps the types and values, so the rows still show and
	''' re-checking a box restores that filter. Saving in this state stores no PEQ, HPF or LPF.
	''' </summary>
	Private Sub ButtonFlatSet_Click( _
	ByVal sender As Object, _
	ByVal e As System.EventArgs) _
	Handles ButtonFlatSet.Click

		m_EqWork.SetAllEnable(False)
		UpdateData()
		UpdateGraph()

	End Sub

	''' <summary>
	''' Builds ADJUST commands from the unsaved working slots, so the current edits can be sent
	''' without touching m_SetData.
	''' </summary>
	Private Sub ButtonAdjust_Click( _
	ByVal sender As Object, _
	ByVal e As System.EventArgs) _
	Handles ButtonAdjust.Click

		Dim iEq As Integer = 0
		Dim iHpf As Integer = 0
		Dim iLpf As Integer = 0
		Dim ft As Integer
		Dim param As New ClassEqParamData
		' Precondition: the owner of this form's owner must be a FormConfig; otherwise the
		' conversion or the Nothing access fails before anything is queued.
		Dim Form As FormConfig = Me.Owner.Owner

		' The list is restarted so that only this click's commands are sent.
		m_AdjustData.Clear()

		With m_EqWork
			' Slots are scanned in order, so the qualifying PEQ slots become bands 0, 1, 2 and so
			' on with no gaps. SetEqData packs them the same way.
			For ft = 0 To 11
				Select Case .Item(ft).Type
					Case ClassEqFormatData.TYPE_PEQ
						If (.Item(ft).Enable = False) Then Continue For
						' A PEQ with gain index 12 is skipped here, just as GetEqData and
						' SetEqData skip it.
						If (.Item(ft).Gain = 12) Then Continue For

						AdjustEqSetting(m_Index, iEq, .Item(ft).Gain, .Item(ft).Q, .Item(ft).Freq)
						iEq += 1

					Case ClassEqFormatData.TYPE_HPF6DB
						If (.Item(ft).Enable = False) Then Continue For
						' Slot Freq 0 to 13 becomes HPF value 1 to 14; for example, Freq 13 sends
						' 14.
						AdjustFilterSettingHpf(m_Index, .Item(ft).Freq + &H1 - &H0)
						iHpf += 1

					Case ClassEqFormatData.TYPE_LPF6DB
						If (.Item(ft).Enable = False) Then Continue For
						' Slot Freq 23 to 30 becomes LPF value 0 to 7; for example, Freq 30 sends
						' 7.
						AdjustFilterSettingLpf(m_Index, .Item(ft).Freq + &H0 - &H17)
						iLpf += 1

				End Select
			Next
		End With

		' The bands not filled above, iEq through 9, are sent with a freshly cleared
		' ClassEqParamData. When no PEQ slot qualified, all ten bands go as CMD_EQ_OFF instead of
		' CMD_EQ. If iEq already reached 10, neither loop runs.
		With param
			If iEq = &H0 Then
				For ft = iEq To &H9
					.Index = ft
					.Clear()
					AdjustEqOffSetting(m_Index, ft, .Gain, .Q, .Freq)
				Next
			Else
				For ft = iEq To &H9
					.Index = ft
					.Clear()
					AdjustEqSetting(m_Index, ft, .Gain, .Q, .Freq)
				Next
			End If
		End With

		' With no enabled HPF slot, 0 is sent. With no enabled LPF slot, 8 is sent. These are the
		' same values GetEqData treats as no filter.
		If iHpf = &H0 Then
			AdjustFilterSettingHpf(m_Index, &H0)
		End If

		If iLpf = &H0 Then
			AdjustFilterSettingLpf(m_Index, &H8)
		End If

		' Speaker EQ is read from m_SetData, where the speaker EQ combo handler stores it
		' directly.
		AdjustSpeakerEqSetting(m_Index, m_SetData.Outputs(m_Index).SpeakerEq)

		'にてデータ送信
		Form.Send(m_AdjustData, Me)

	End Sub

	''' <summary>
	''' Writes the slots into m_SetData and re-takes the snapshot, so closing afterwards does not
	''' warn.
	''' </summary>
	Private Sub ButtonSave_Click( _
	ByVal sender As Object, _
	ByVal e As System.EventArgs) _
	Handles ButtonSave.Click

		SetEqData()
		m_PreEqWork.Copy(m_EqWork)

	End Sub

	Private Sub ButtonClose_Click( _
	ByVal sender As Object, _
	ByVal e As System.EventArgs) _
	Handles ButtonClose.Click

		Me.Close()

	End Sub

#End Region

#Region "Panel Events"

	''' <summary>
	''' Draws six grey lines at y = 0, CELL_HEIGHT_SIZE, up to 5 × CELL_HEIGHT_SIZE across the
	''' panel's width as a row grid. The pen is created per paint and disposed at the end.
	''' </summary>
	Private Sub PanelItem_Paint( _
	ByVal sender As Object, _
	ByVal e As System.Windows.Forms.PaintEventArgs) _
	Handles _
	PanelItem1.Paint, PanelItem2.Paint

		Dim g As Graphics = e.Graphics
		Dim p As New Pen(Color.Gray)
		Dim i As Integer

		With CType(sender, Panel)
			For i = 0 To &H5
				g.DrawLine(p, 0, i * CELL_HEIGHT_SIZE, .Width, i * CELL_HEIGHT_SIZE)
			Next
		End With

		p.Dispose()

	End Sub

	''' <summary>
	''' Draws the same six-line grid on each of the twelve data panels.
	''' </summary>
	Private Sub PanelData_Paint( _
	ByVal sender As Object, _
	ByVal e As System.Windows.Forms.PaintEventArgs) _
	Handles _
	PanelData1.Paint, PanelData2.Paint, _
	PanelData3.Paint, PanelData4.Paint, _
	PanelData5.Paint, PanelData6.Paint, _
	PanelData7.Paint, PanelData8.Paint, _
	PanelData9.Paint, PanelData10.Paint, _
	PanelData11.Paint, PanelData12.Paint

		Dim g As Graphics = e.Graphics
		Dim p As New Pen(Color.Gray)
		Dim i As Integer

		With CType(sender, Panel)
			For i = 0 To &H5
				g.DrawLine(p, 0, i * CELL_HEIGHT_SIZE, .Width, i * CELL_HEIGHT_SIZE)
			Next
		End With

		p.Dispose()

	End Sub

#End Region

#Region "Combo Box Events"

	''' <summary>
	''' The new speaker EQ goes straight into m_SetData rather than into m_EqWork. Every slot is
	''' then cleared, because GetTypeMax's PEQ limit depends on this value and existing PEQ slots
	''' could exceed the new limit.
	''' </summary>
	Private Sub ComboBoxSpeakerEq_SelectedIndexChanged( _
	ByVal sender As Object, _
	ByVal e As System.EventArgs) _
	Handles ComboBoxSpeakerEq.SelectedIndexChanged

		If m_SetData Is Nothing Then
			Exit Sub
		End If

		' Refilling the list in SetSpeakerEqComboBox drops the selection and raises this event
		' with SelectedIndex -1, which the check below ignores.
		Dim cmb As ComboBox = CType(sender, ComboBox)

		'選択しているコンボボックスのインデックスに変更がない場合
		If cmb.SelectedIndex < 0 Then
			Exit Sub
		End If

		'選択しているコンボボックスのインデックスを取得
		Dim idx As Integer = _
			Array.IndexOf(m_SpeakerEqItems, cmb.SelectedItem)

		'現在のインデックスと変更されたインデックスが異なる
		With m_SetData
			If .Outputs(m_Index).SpeakerEq <> idx Then

				'新しいインデックスを保存
				.Outputs(m_Index).SpeakerEq = idx

				'全ての項目をクリアする
				m_EqWork.Clear()

				'全ての項目の表示更新
				UpdateData()
				UpdateGraph()

			End If
		End With

	End Sub

	Private Sub ComboBoxType_SelectedIndexChanged( _
	ByVal sender As Object, _
	ByVal e As System.EventArgs) _
	Handles _
	ComboBoxType1.SelectedIndexChanged, _
	ComboBoxType2.SelectedIndexChanged, ComboBoxType3.SelectedIndexChanged, _
	ComboBoxType4.SelectedIndexChanged, ComboBoxType5.SelectedIndexChanged, _
	ComboBoxType6.SelectedIndexChanged, ComboBoxType7.SelectedIndexChanged, _
	ComboBoxType8.SelectedIndexChanged, ComboBoxType9.SelectedIndexChanged, _
	ComboBoxType10.SelectedIndexChanged, ComboBoxType11.SelectedIndexChanged, _
	ComboBoxType12.SelectedIndexChanged

		If m_SetData Is Nothing Then
			Exit Sub
		End If

		'sender が ComboBox とする
		Dim cmb As ComboBox = CType(sender, ComboBox)

		'インデックス値取得
		Dim pnt As Integer = GetStringNumber(cmb.Name)

		'インデックス該当のパラメータインデックス
		Dim idx As Integer = pnt - &H1

		'選択しているコンボボックスのインデックスに変更がない場合
		If cmb.SelectedIndex < 0 Then
			Exit Sub
		End If

		'選択しているコンボボックスのインデックスを取得
		Dim nt As Integer = _
			Array.IndexOf(m_TypeItems, cmb.SelectedItem)

		'現在のインデックスと変更されたインデックスが異なる
		If m_EqWork.Item(idx).Type <> nt Then

			'インデックスの数をカウント
			Dim nc As Integer = GetTypeCount(nt, idx)
			' nc counts the other slots that already have type nt, and nm is the limit for nt. For
			' example, with speaker EQ 1 (limit 3) and three other PEQ slots, nc = 3 is not below
			' 3, so the slot keeps its old type.
			Dim nm As Integer = GetTypeMax(nt)

			'コンボボックスの選択値によって処理を分岐
			Select Case nt

				Case ClassEqFormatData.TYPE_THROUGH
					' Through is accepted without a limit check.
					m_EqWork.Item(idx).Type = nt

				Case ClassEqFormatData.TYPE_PEQ
					If (nc < nm) Then
						' A new PEQ slot's Index is the number of other PEQ slots; for example, it
						' is 2 when two already exist.
						m_EqWork.Item(idx).Index = nc
						m_EqWork.Item(idx).Type = nt
					End If

				Case ClassEqFormatData.TYPE_HPF6DB, _
				ClassEqFormatData.TYPE_LPF6DB
					If (nc < nm) Then
						m_EqWork.Item(idx).Type = nt
					End If

			End Select

			'該当項目を更新
			UpdateData(idx)
			' UpdateData(idx) also runs when the change was refused, which resets the combo to the
			' stored type and rebuilds the row for that type. Setting SelectedItem there re-enters
			' this handler, which then sees equal types and stops.
			UpdateGraph()

		End If

	End Sub

	Private Sub ComboBoxFreq_SelectedIndexChanged( _
	ByVal sender As System.Object, _
	ByVal e As System.EventArgs) _
	Handles _
	ComboBoxFreq1.SelectedIndexChanged, ComboBoxFreq2.SelectedIndexChanged, _
	ComboBoxFreq3.SelectedIndexChanged, ComboBoxFreq4.SelectedIndexChanged, _
	ComboBoxFreq5.SelectedIndexChanged, ComboBoxFreq6.SelectedIndexChanged, _
	ComboBoxFreq7.SelectedIndexChanged, ComboBoxFreq8.SelectedIndexChanged, _
	ComboBoxFreq9.SelectedIndexChanged, ComboBoxFreq10.SelectedIndexChanged, _
	ComboBoxFreq11.SelectedIndexChanged, ComboBoxFreq12.SelectedIndexChanged

		If m_SetData Is Nothing Then
			Exit Sub
		End If

		'sender が ComboBox とする
		Dim cmb As ComboBox = CType(sender, ComboBox)

		'インデックス値取得
		Dim pnt As Integer = GetStringNumber(cmb.Name)

		'インデックス該当のパラメータインデックス
		Dim idx As Integer = pnt - &H1

		'選択しているコンボボックスのインデックスに変更がない場合
		If cmb.SelectedIndex < 0 Then
			' fq is the text's position in the full m_FreqItems list, not its combo position,
			' because the lists are reversed and, for filters, partial. In an HPF list, combo
			' position 0 shows m_FreqItems(13), so fq is 13.
			Exit Sub
		End If

		'選択しているコンボボックスのインデックスを取得
		Dim fq As Integer = _
			Array.IndexOf(m_FreqItems, cmb.SelectedItem)

		'現在のインデックスと変更されたインデックスが異なる
		With m_EqWork
			' Only the graph is redrawn, because no other control in the row depends on the
			' frequency.
			If .Item(idx).Freq <> fq Then

				'新しいインデックスを保存
				.Item(idx).Freq = fq

				'該当項目を更新
				UpdateGraph()

			End If
		End With

	End Sub

	Private Sub ComboBoxGain_SelectedIndexChanged( _
	ByVal sender As System.Object, _
	ByVal e As System.EventArgs) _
	Handles _
	ComboBoxGain1.SelectedIndexChanged, ComboBoxGain2.SelectedIndexChanged, _
	ComboBoxGain3.SelectedIndexChanged, ComboBoxGain4.SelectedIndexChanged, _
	ComboBoxGain5.SelectedIndexChanged, ComboBoxGain6.SelectedIndexChanged, _
	ComboBoxGain7.SelectedIndexChanged, ComboBoxGain8.SelectedIndexChanged, _
	ComboBoxGain9.SelectedIndexChanged, ComboBoxGain10.SelectedIndexChanged, _
	ComboBoxGain11.SelectedIndexChanged, ComboBoxGain12.SelectedIndexChanged

		If m_SetData Is Nothing Then
			Exit Sub
		End If

		'sender が ComboBox とする
		Dim cmb As ComboBox = CType(sender, ComboBox)

		'インデックス値取得
		Dim pnt As Integer = GetStringNumber(cmb.Name)

		'インデックス該当のパラメータインデックス
		Dim idx As Integer = pnt - &H1

		'選択しているコンボボックスのインデックスに変更がない場合
		If cmb.SelectedIndex < 0 Then
			Exit Sub
		End If

		'選択しているコンボボックスのインデックスを取得
		Dim gn As Integer = _
			Array.IndexOf(m_GainItems, cmb.SelectedItem)

		'現在のインデックスと変更されたインデックスが異なる
		With m_EqWork
			' The gain list runs from 24 down to 0, so combo position 0 gives gn 24.
			If .Item(idx).Gain <> gn Then

				'新しいインデックスを保存
				.Item(idx).Gain = gn

				'該当項目を更新
				UpdateGraph()

			End If
		End With

	End Sub

	Private Sub ComboBoxQ_SelectedIndexChanged( _
	ByVal sender As System.Object, _
	ByVal e As System.EventArgs) _
	Handles _
	ComboBoxQ1.SelectedIndexChanged, ComboBoxQ2.SelectedIndexChanged, _
	ComboBoxQ3.SelectedIndexChanged, ComboBoxQ4.SelectedIndexChanged, _
	ComboBoxQ5.SelectedIndexChanged, ComboBoxQ6.SelectedIndexChanged, _
	ComboBoxQ7.SelectedIndexChanged, ComboBoxQ8.SelectedIndexChanged, _
	ComboBoxQ9.SelectedIndexChanged, ComboBoxQ10.SelectedIndexChanged, _
	ComboBoxQ11.SelectedIndexChanged, ComboBoxQ12.SelectedIndexChanged

		If m_SetData Is Nothing Then
			Exit Sub
		End If

		'sender が ComboBox とする
		Dim cmb As ComboBox = CType(sender, ComboBox)

		'インデックス値取得
		Dim pnt As Integer = GetStringNumber(cmb.Name)

		'インデックス該当のパラメータインデックス
		Dim idx As Integer = pnt - &H1

		'選択しているコンボボックスのインデックスに変更がない場合
		If cmb.SelectedIndex < 0 Then
			Exit Sub
		End If

		'選択しているコンボボックスのインデックスを取得
		Dim qe As Integer = _
			Array.IndexOf(m_QItems, cmb.SelectedItem)

		'現在のインデックスと変更されたインデックスが異なる
		With m_EqWork
			' The Q list runs from 7 down to 0, so combo position 0 gives qe 7.
			If .Item(idx).Q <> qe Then

				'新しいインデックスを保存
				.Item(idx).Q = qe

				'該当項目を更新
				UpdateGraph()

			End If
		End With

	End Sub

	Private Sub CheckBoxEnable_CheckedChanged( _
	ByVal sender As Object, _
	ByVal e As System.EventArgs) _
	Handles _
	CheckBoxEnable1.CheckedChanged, CheckBoxEnable2.CheckedChanged, _
	CheckBoxEnable3.CheckedChanged, CheckBoxEnable4.CheckedChanged, _
	CheckBoxEnable5.CheckedChanged, CheckBoxEnable6.CheckedChanged, _
	CheckBoxEnable7.CheckedChanged, CheckBoxEnable8.CheckedChanged, _
	CheckBoxEnable9.CheckedChanged, CheckBoxEnable10.CheckedChanged, _
	CheckBoxEnable11.CheckedChanged, CheckBoxEnable12.CheckedChanged

		If m_SetData Is Nothing Then
			Exit Sub
		End If

		'sender が CheckBox とする
		Dim chk As CheckBox = CType(sender, CheckBox)

		'インデックス値取得
		Dim pnt As Integer = GetStringNumber(chk.Name)

		'インデックス該当のパラメータインデックス
		Dim idx As Integer = pnt - &H1

		'現在のインデックスと変更されたインデックスが異なる
		With m_EqWork
			' UpdateEnable setting Checked also raises this event; by then the values match, so
			' nothing is written.
			If .Item(idx).Enable <> chk.Checked Then

				'新しいインデックスを保存
				.Item(idx).Enable = chk.Checked

				'該当項目を更新
				UpdateGraph()

			End If
		End With

	End Sub

	Private Sub ComboBoxType_MouseUp( _
	ByVal sender As Object, _
	ByVal e As System.Windows.Forms.MouseEventArgs) _
	Handles _
	ComboBoxType1.MouseUp, ComboBoxType2.MouseUp, _
	ComboBoxType3.MouseUp, ComboBoxType4.MouseUp, _
	ComboBoxType5.MouseUp, ComboBoxType6.MouseUp, _
	ComboBoxType7.MouseUp, ComboBoxType8.MouseUp, _
	ComboBoxType9.MouseUp, ComboBoxType10.MouseUp, _
	ComboBoxType11.MouseUp, ComboBoxType12.MouseUp

		'sender が ComboBox とする
		Dim cmb As ComboBox = CType(sender, ComboBox)

		'インデックス値取得
		Dim pnt As Integer = GetStringNumber(cmb.Name)

		'インデックス該当のパラメータインデックス
		Dim idx As Integer = pnt - &H1

		' On a right click only, this records the slot and m_EqWork in m_CopyFunc before showing
		' the menu, so Copy and Put act on the slot under the mouse.
		If (e.Button = Windows.Forms.MouseButtons.Right) Then
			m_CopyFunc.Index = idx
			m_CopyFunc.WorkData = m_EqWork
			ShowContextMenu(sender, New Point(e.X, e.Y))
		End If

	End Sub

	Private Sub MenuItemCopy_Click( _
	ByVal sender As Object, _
	ByVal e As System.EventArgs) _
	Handles MenuItemCopy.Click

		' Copies from the slot and data recorded at the last right click.
		m_CopyFunc.Copy()

	End Sub

	Private Sub MenuItemPut_Click( _
	ByVal sender As Object, _
	ByVal e As System.EventArgs) _
	Handles MenuItemPut.Click

		Dim nc As Integer
		Dim nm As Integer
		Dim bPut As Boolean = False

		' Uses the same limit rule as the type combo. The count excludes the target slot, so
		' pasting an HPF over the existing HPF slot is allowed, but pasting it into another slot
		' while one exists is refused.
		nc = GetTypeCount(m_CopyFunc.CopyType, m_CopyFunc.Index)
		nm = GetTypeMax(m_CopyFunc.CopyType)

		Select Case m_CopyFunc.CopyType
			Case ClassEqFormatData.TYPE_THROUGH
				bPut = True

			Case ClassEqFormatData.TYPE_PEQ
				If (nc < nm) Then
					bPut = True
				End If

			Case ClassEqFormatData.TYPE_HPF6DB, ClassEqFormatData.TYPE_LPF6DB
				If (nc < nm) Then
					bPut = True
				End If
		End Select

		If bPut = True Then
			m_CopyFunc.Put()
			' Only the target slot's row is refreshed.
			UpdateData(m_CopyFunc.Index)
			UpdateGraph()
		End If

	End Sub

#End Region

#Region "Procedures"

	Private Sub InitFormControls()

		'メッセージファイル
		Dim msgmgr As Resources.ResourceManager
		' Fills the captions and the item arrays. The Update and Set ComboBox procedures index
		' these arrays, so this must run before them.
		msgmgr = GetMessageResource()

		Dim n As Integer

		'フォーム
		If Me.Width > SCREEN_WIDTH Then
			Me.Width = SCREEN_WIDTH
			Me.Left = 0
		End If
		If Me.Height > SCREEN_HEIGHT Then
			Me.Height = SCREEN_HEIGHT
			Me.Top = 0
		End If
		Me.Text = msgmgr.GetString("TitleEq")

		LabelFilter.Text = msgmgr.GetString("Filter")
		LabelType1.Text = msgmgr.GetString("Type")
		LabelType2.Text = msgmgr.GetString("Type")
		LabelFreq1.Text = msgmgr.GetString("FreqHz")
		LabelFreq2.Text = msgmgr.GetString("FreqHz")
		LabelGain1.Text = msgmgr.GetString("GainDb")
		LabelGain2.Text = msgmgr.GetString("GainDb")
		LabelQ1.Text = msgmgr.GetString("Q")
		LabelQ2.Text = msgmgr.GetString("Q")
		LabelEnable1.Text = msgmgr.GetString("Enable")
		LabelEnable2.Text = msgmgr.GetString("Enable")

		ButtonFlatSet.Text = msgmgr.GetString("ButtonFlatSet")
		ButtonAdjust.Text = msgmgr.GetString("ButtonAdjust")
		ButtonSave.Text = msgmgr.GetString("ButtonSave")
		ButtonClose.Text = msgmgr.GetString("ButtonClose")

		' Indexed by the TYPE_ constants, so those constants must lie in 0 to 3; UpdateType looks
		' up a slot's Type here.
		m_TypeItems = New String(3) {}
		m_TypeItems(ClassEqFormatData.TYPE_THROUGH) = _
			msgmgr.GetString("Through")
		m_TypeItems(ClassEqFormatData.TYPE_PEQ) = _
			msgmgr.GetString("Peq")
		m_TypeItems(ClassEqFormatData.TYPE_HPF6DB) = _
			msgmgr.GetString("Hpf6dB")
		m_TypeItems(ClassEqFormatData.TYPE_LPF6DB) = _
			msgmgr.GetString("Lpf6dB")

		' Holds 31 labels, one for each frequency index 0 to 30 used in slot Freq. PEQ lists all
		' of them, HPF lists 0 to 13 and LPF lists 23 to 30.
		m_FreqItems = New String(30) {}
		For n = 0 To 30
			m_FreqItems(n) = _
			GetFreqString(m_EqWork.FreqValue(n))
		Next

		m_GainItems = New String(24) {}
		For n = 0 To 24
			' Positive gains get a plus sign, so GainValue 3 shows "+3"; zero and negative values
			' show as they are.
			If (m_EqWork.GainValue(n) > 0) Then
				m_GainItems(n) = _
				"+" & m_EqWork.GainValue(n).ToString
			Else
				m_GainItems(n) = _
				m_EqWork.GainValue(n).ToString
			End If
		Next

		m_QItems = New String(7) {}
		For n = 0 To 7
			m_QItems(n) = _
			GetQString(m_EqWork.QValue(n))
		Next

		m_SpeakerEqItems = New String(15) {}
		' Resource keys SpeakerEq1 to SpeakerEq16 fill indices 0 to 15, which are an output's
		' SpeakerEq values.
		For n = 0 To 15
			m_SpeakerEqItems(n) = _
			msgmgr.GetString("SpeakerEq" & (n + 1).ToString)
		Next

	End Sub

	Private Sub UpdateDisplay()

		If m_Index < 0 Or m_Index > 7 Then
			Exit Sub
		End If

		' For example, m_Index 2 shows "OUT3 : " followed by the output's name.
		LabelInfo.Text = "OUT" & CStr(m_Index + 1) & " : " & _
		m_SetData.Outputs.Name(m_Index)

		UpdateSpeakerEq()
		UpdateData()
		UpdateGraph()

	End Sub

#Region "Update Data Procedures"

	Private Sub UpdateData()

		Dim idx As Integer

		' Refreshes all twelve slot rows.
		For idx = 0 To 11
			UpdateData(idx)
		Next

	End Sub

	Private Sub UpdateData(ByVal idx As Integer)

		If idx < 0 Or idx > 11 Then
			Exit Sub
		End If

		' The type combo is filled first. Each later step reads the slot type itself to choose its
		' list and visibility, so a Through row shows only its type combo.
		UpdateType(idx)
		UpdateTypePicture(idx)
		UpdateFreq(idx)
		UpdateGain(idx)
		UpdateQ(idx)
		UpdateEnable(idx)

	End Sub

	Private Sub UpdateType(ByVal idx As Integer)

		If idx < 0 Or idx > 11 Then
			Exit Sub
		End If

		On Error GoTo error_handler

		'Type項目
		Dim cmb() As ComboBox = _
		{ComboBoxType1, ComboBoxType2, ComboBoxType3, ComboBoxType4, _
		ComboBoxType5, ComboBoxType6, ComboBoxType7, ComboBoxType8, _
		ComboBoxType9, ComboBoxType10, ComboBoxType11, ComboBoxType12}

		'コンボボックス設定
		SetTypeComboBox(idx, cmb(idx))

		'選択項目と表示項目設定
		cmb(idx).SelectedItem = _
		m_TypeItems(m_EqWork.Item(idx).Type)

		Exit Sub

error_handler:

		' Reports the slot and type; for example, a Type outside 0 to 3 fails when indexing
		' m_TypeItems.
		MsgBox("ERROR:UpdateType index=" & _
		idx.ToString & ", type=" & _
		m_EqWork.Item(idx).Type.ToString)

	End Sub

	Private Sub UpdateTypePicture(ByVal idx As Integer)

		If idx < 0 Or idx > 11 Then
			Exit Sub
		End If

		On Error GoTo error_handler

		Dim rm As Resources.ResourceManager = GetMessageResource()

		Dim picbox() As PictureBox = _
		{PictureBoxType1, PictureBoxType2, PictureBoxType3, PictureBoxType4, _
		PictureBoxType5, PictureBoxType6, PictureBoxType7, PictureBoxType8, _
		PictureBoxType9, PictureBoxType10, PictureBoxType11, PictureBoxType12}

		' The previous bitmap is kept so it can be disposed once it has been replaced by a
		' different object. Through hides the box but leaves its image in place.
		Dim oldImage As Image = picbox(idx).BackgroundImage

		Select Case m_EqWork.Item(idx).Type

			Case ClassEqFormatData.TYPE_PEQ
				picbox(idx).BackgroundImage = CType(rm.GetObject("BmpPeq"), Image)
				picbox(idx).Visible = True

			Case ClassEqFormatData.TYPE_HPF6DB
				picbox(idx).BackgroundImage = CType(rm.GetObject("BmpHpf6dB"), Image)
				picbox(idx).Visible = True

			Case ClassEqFormatData.TYPE_LPF6DB
				picbox(idx).BackgroundImage = CType(rm.GetObject("BmpLpf6dB"), Image)
				picbox(idx).Visible = True

			Case Else
				picbox(idx).Visible = False

		End Select

		If oldImage IsNot Nothing AndAlso oldImage IsNot picbox(idx).BackgroundImage Then
			oldImage.Dispose()
		End If

		Exit Sub

error_handler:

		MsgBox("ERROR:UpdateTypePicture index=" & _
		idx.ToString)


	End Sub

	Private Sub UpdateFreq(ByVal idx As Integer)

		If idx < 0 Or idx > 11 Then
			Exit Sub
		End If

		On Error GoTo error_handler

		'Freq項目
		Dim cmb() As ComboBox = _
		{ComboBoxFreq1, ComboBoxFreq2, ComboBoxFreq3, ComboBoxFreq4, _
		ComboBoxFreq5, ComboBoxFreq6, ComboBoxFreq7, ComboBoxFreq8, _
		ComboBoxFreq9, ComboBoxFreq10, ComboBoxFreq11, ComboBoxFreq12}

		Select Case m_EqWork.Item(idx).Type

			' For example, a PEQ slot at Freq 20 switched to HPF finds no m_FreqItems(20) in the
			' 13-to-0 list, falls to position 0, which is m_FreqItems(13), and the Freq handler
			' stores 13.
			Case ClassEqFormatData.TYPE_PEQ, _
			ClassEqFormatData.TYPE_HPF6DB, ClassEqFormatData.TYPE_LPF6DB

				'コンボボックス設定
				SetFreqComboBox(idx, cmb(idx))

				'選択項目と表示項目設定
				cmb(idx).SelectedItem = _
				m_FreqItems(m_EqWork.Item(idx).Freq)
				' A slot just turned into HPF or LPF can keep a frequency outside that filter's
				' list; it then takes the list's first entry, which the Freq handler stores.
				If cmb(idx).SelectedIndex < 0 Then cmb(idx).SelectedIndex = 0

				cmb(idx).Visible = True

			Case Else

				cmb(idx).Visible = False

		End Select

		Exit Sub

error_handler:

		MsgBox("ERROR:UpdateFreq index=" & _
		idx.ToString & ", freq=" & _
		m_EqWork.Item(idx).Freq.ToString)

	End Sub

	Private Sub UpdateGain(ByVal idx As Integer)

		If idx < 0 Or idx > 11 Then
			Exit Sub
		End If

		On Error GoTo error_handler

		'Gain項目
		Dim cmb() As ComboBox = _
		{ComboBoxGain1, ComboBoxGain2, ComboBoxGain3, ComboBoxGain4, _
		ComboBoxGain5, ComboBoxGain6, ComboBoxGain7, ComboBoxGain8, _
		ComboBoxGain9, ComboBoxGain10, ComboBoxGain11, ComboBoxGain12}

		' Gain and Q apply only to PEQ. For other types their combos are hidden, but the slot
		' values are kept.
		Select Case m_EqWork.Item(idx).Type

			Case ClassEqFormatData.TYPE_PEQ

				'コンボボックス設定
				SetGainComboBox(idx, cmb(idx))

				'選択項目と表示項目設定
				cmb(idx).SelectedItem = _
				m_GainItems(m_EqWork.Item(idx).Gain)

				cmb(idx).Visible = True

			Case Else

				cmb(idx).Visible = False

		End Select

		Exit Sub

error_handler:

		MsgBox("ERROR:UpdateGain index=" & _
		idx.ToString & ", gain=" & _
		m_EqWork.Item(idx).Gain.ToString)

	End Sub

	Private Sub UpdateQ(ByVal idx As Integer)

		If idx < 0 Or idx > 11 Then
			Exit Sub
		End If

		On Error GoTo error_handler

		'Q項目
		Dim cmb() As ComboBox = _
		{ComboBoxQ1, ComboBoxQ2, ComboBoxQ3, ComboBoxQ4, _
		ComboBoxQ5, ComboBoxQ6, ComboBoxQ7, ComboBoxQ8, _
		ComboBoxQ9, ComboBoxQ10, ComboBoxQ11, ComboBoxQ12}

		Select Case m_EqWork.Item(idx).Type

			Case ClassEqFormatData.TYPE_PEQ

				'コンボボックス設定
				SetQComboBox(idx, cmb(idx))

				'選択項目と表示項目設定
				cmb(idx).SelectedItem = _
				m_QItems(m_EqWork.Item(idx).Q)

				cmb(idx).Visible = True

			Case Else

				cmb(idx).Visible = False

		End Select

		Exit Sub

error_handler:

		MsgBox("ERROR:UpdateQ index=" & _
		idx.ToString & ", q=" & _
		m_EqWork.Item(idx).Q.ToString)

	End Sub

	Private Sub UpdateEnable(ByVal idx As Integer)

		If idx < 0 Or idx > 11 Then
			Exit Sub
		End If

		On Error GoTo error_handler

		'Enable項目
		Dim chk() As CheckBox = _
		{CheckBoxEnable1, CheckBoxEnable2, CheckBoxEnable3, CheckBoxEnable4, _
		CheckBoxEnable5, CheckBoxEnable6, CheckBoxEnable7, CheckBoxEnable8, _
		CheckBoxEnable9, CheckBoxEnable10, CheckBoxEnable11, CheckBoxEnable12}

		Select Case m_EqWork.Item(idx).Type

			' The Enable box is shown for the three filter types and hidden for Through.
			Case ClassEqFormatData.TYPE_PEQ, _
			ClassEqFormatData.TYPE_HPF6DB, ClassEqFormatData.TYPE_LPF6DB

				'選択項目と表示項目設定
				chk(idx).Checked = _
				m_EqWork.Item(idx).Enable

				chk(idx).Visible = True

			Case Else

				chk(idx).Visible = False

		End Select

		Exit Sub

error_handler:

		MsgBox("ERROR:UpdateEnable index=" & _
		idx.ToString & ", enable=" & _
		m_EqWork.Item(idx).Enable.ToString)

	End Sub

	Private Sub UpdateSpeakerEq()

		On Error GoTo error_handler

		' Refills the speaker EQ combo with all sixteen entries; a SpeakerEq outside 0 to 15 ends
		' in the error message.
		SetSpeakerEqComboBox(ComboBoxSpeakerEq)

		ComboBoxSpeakerEq.SelectedItem = _
		m_SpeakerEqItems(m_SetData.Outputs(m_Index).SpeakerEq)

		Exit Sub

error_handler:

		MsgBox("ERROR:UpdateType speaker eq=" & _
		m_SetData.Outputs(m_Index).SpeakerEq.ToString)

	End Sub

	Private Sub UpdateGraph()

		' Gives the graph control the working slots and redraws it; every edit handler calls this
		' after changing a slot.
		ucFilterGraph.EQData = m_EqWork
		ucFilterGraph.UpdateGraph()

	End Sub

#End Region

#Region "Set ComboBox Procedures"

	Private Sub SetTypeComboBox( _
	ByVal idx As Integer, _
	ByRef cmb As ComboBox)

		If idx < 0 Or idx > 11 Then
			Exit Sub
		End If

		' Adds all four type names in type-constant order, so a combo position equals the type
		' value.
		With cmb

			'コンボボックスクリア
			.BeginUpdate()
			' Clearing the items drops the selection and raises SelectedIndexChanged with -1,
			' which the handlers ignore.
			.Items.Clear()

			'項目数設定
			.Items.AddRange(CType(m_TypeItems, Object()))

			.EndUpdate()

		End With

	End Sub

	Private Sub SetFreqComboBox( _
	ByVal idx As Integer, _
	ByRef cmb As ComboBox)

		If idx < 0 Or idx > 11 Then
			Exit Sub
		End If

		Dim i As Integer

		With cmb

			'コンボボックスクリア
			.BeginUpdate()
			.Items.Clear()

			'項目数設定
			Select Case m_EqWork.Item(idx).Type
				Case ClassEqFormatData.TYPE_THROUGH

				Case ClassEqFormatData.TYPE_PEQ
					For i = &H1E To &H0 Step -1
						.Items.Add(m_FreqItems(i))
					Next i

				Case ClassEqFormatData.TYPE_HPF6DB
					For i = &HD To &H0 Step -1
						.Items.Add(m_FreqItems(i))
					Next i

				Case ClassEqFormatData.TYPE_LPF6DB
					For i = &H1E To &H17 Step -1
						.Items.Add(m_FreqItems(i))
					Next i
			End Select

			.EndUpdate()

		End With

	End Sub

	Private Sub SetGainComboBox( _
	ByVal idx As Integer, _
	ByRef cmb As ComboBox)

		If idx < 0 Or idx > 11 Then
			Exit Sub
		End If

		Dim i As Integer

		With cmb

			'コンボボックスクリア
			.BeginUpdate()
			.Items.Clear()

			'項目数設定
			For i = &H18 To &H0 Step -1
				.Items.Add(m_GainItems(i))
			Next i

			.EndUpdate()

		End With

	End Sub

	Private Sub SetQComboBox( _
	ByVal idx As Integer, _
	ByRef cmb As ComboBox)

		If idx < 0 Or idx > 11 Then
			Exit Sub
		End If

		Dim i As Integer

		With cmb

			'コンボボックスクリア
			.BeginUpdate()
			.Items.Clear()

			'項目数設定
			For i = &H7 To &H0 Step -1
				.Items.Add(m_QItems(i))
			Next i

			.EndUpdate()

		End With

	End Sub

	Private Sub SetSpeakerEqComboBox( _
	ByRef cmb As ComboBox)

		' Adds all sixteen names in index order, so a combo position equals the SpeakerEq value.
		With cmb

			'コンボボックスクリア
			.BeginUpdate()
			.Items.Clear()

			'項目数設定
			.Items.AddRange(CType(m_SpeakerEqItems, Object()))

			.EndUpdate()

		End With

	End Sub

#End Region

#Region "EQ Data Procedures"

	Private Sub GetEqData()

		' Slots are filled from 0: first the PEQ bands when Eq is on and their gain is not 12,
		' then HPF, then LPF. That is at most 10 + 1 + 1 = 12, so everything fits. Slots not
		' reached stay as Clear left them, and pt starts at 0.
		m_EqWork.Clear()

		Dim pt As Integer
		Dim n As Integer

		With m_SetData.Outputs(m_Index)
			'EQ中域
			If .Eq.OnOff = True Then

				For n = 0 To 9
					If (.Eq.Item(n).Gain <> 12) Then

						' Index keeps the source band number 0 to 9, even though the slots are
						' packed.
						m_EqWork.Item(pt).Index = n
						m_EqWork.Item(pt).Type = ClassEqFormatData.TYPE_PEQ

						m_EqWork.Item(pt).Freq = .Eq.Item(n).Freq
						m_EqWork.Item(pt).Gain = .Eq.Item(n).Gain
						m_EqWork.Item(pt).Q = .Eq.Item(n).Q

						m_EqWork.Item(pt).Enable = True

						pt += 1
					End If
				Next n

			End If

			'HPF6dB
			If (.Filter.Hpf <> 0) Then

				m_EqWork.Item(pt).Type = ClassEqFormatData.TYPE_HPF6DB

				' Hpf 0 means no filter; otherwise Freq = Hpf - 1, so Hpf 14 gives Freq 13, the
				' top of the HPF list.
				m_EqWork.Item(pt).Freq = 0 + (.Filter.Hpf - 1)

				m_EqWork.Item(pt).Enable = True

				pt += 1

			End If

			'LPF6dB
			If (.Filter.Lpf <> 8) Then

				m_EqWork.Item(pt).Type = ClassEqFormatData.TYPE_LPF6DB

				' Lpf 8 means no filter; Lpf 0 to 7 maps to Freq 23 to 30, so 7 gives 30.
				m_EqWork.Item(pt).Freq = 23 + (.Filter.Lpf - 0)

				m_EqWork.Item(pt).Enable = True

				pt += 1

			End If

		End With

	End Sub

	Private Sub SetEqData()

		Dim pt As Integer
		Dim n As Integer

		With m_SetData.Outputs(m_Index)

			'クリア
			.Eq.Clear()
			.Filter.Clear()

			For n = 0 To 11

				Select Case m_EqWork.Item(n).Type

					Case ClassEqFormatData.TYPE_PEQ

						'無効チェックされていないデータの場合
						If (m_EqWork.Item(n).Enable = True) And _
						(m_EqWork.Item(n).Gain <> 12) Then

							' Enabled PEQ slots are packed into bands from 0 upward in slot order,
							' whatever their Index. GetTypeMax's PEQ limit of at most 10 keeps pt
							' within the ten bands GetEqData reads.
							.Eq.Item(pt).Freq = m_EqWork.Item(n).Freq
							.Eq.Item(pt).Gain = m_EqWork.Item(n).Gain
							.Eq.Item(pt).Q = m_EqWork.Item(n).Q

							' OnOff is set only when at least one band is stored; otherwise it
							' stays as Eq.Clear left it.
							.Eq.OnOff = True	'自動解除

							pt += 1

						End If

					Case ClassEqFormatData.TYPE_HPF6DB

						'無効チェックされていないデータの場合
						If (m_EqWork.Item(n).Enable = True) Then

							' The inverse of GetEqData: Freq 13 is stored as Hpf 14.
							.Filter.Hpf = m_EqWork.Item(n).Freq + 1

						End If

					Case ClassEqFormatData.TYPE_LPF6DB

						'無効チェックされていないデータの場合
						If (m_EqWork.Item(n).Enable = True) Then

							' Freq 30 is stored as Lpf 7.
							.Filter.Lpf = m_EqWork.Item(n).Freq - &H17

						End If

				End Select

			Next

		End With

		'モードがステレオでトランジェントのリンクフラグがONの場合，
		'データをコピーして設定する
		If (m_SetData.Mode = ClassSetData.enumMODE.Mixer) And _
		(m_SetData.Outputs.StereoLink(m_Index) = True) Then

			' In Mixer mode with this output's StereoLink set, output m_Index + 1 receives copies
			' of Eq, Filter and SpeakerEq, so m_Index + 1 must be a valid output.
			m_SetData.Outputs(m_Index + 1).Eq.Copy(m_SetData.Outputs.Item(m_Index).Eq)
			m_SetData.Outputs(m_Index + 1).Filter.Copy(m_SetData.Outputs.Item(m_Index).Filter)
			m_SetData.Outputs(m_Index + 1).SpeakerEq = m_SetData.Outputs(m_Index).SpeakerEq

		End If

	End Sub

#End Region

#Region "Data Convert Procedures"

	Private Function GetFreqString(ByVal freq As Double) As String

		Dim s As String

		' Uses the current culture's number format, so the length checks assume a one-character
		' decimal separator. For example, 10000 gives "10.0k", 12500 gives "12.5k", 1000 gives
		' "1.00k", 1500 gives "1.50k", 250 gives "250" and 20 gives "20.0".
		If (freq >= 10000) Then
			s = (freq / 1000).ToString
			If (s.Length = 2) Then
				s = s & ".0"
			End If
			GetFreqString = s & "k"
		ElseIf (freq >= 1000) Then
			s = (freq / 1000).ToString
			If (s.Length = 1) Then
				s = s & ".00"
			ElseIf (s.Length = 3) Then
				s = s & "0"
			End If
			GetFreqString = s & "k"
		ElseIf (freq >= 100) Then
			s = freq.ToString
			GetFreqString = s
		Else
			s = freq.ToString
			If (s.Length = 2) Then
				s = s & ".0"
			End If
			GetFreqString = s
		End If

	End Function

	Private Function GetQString(ByVal q As Double) As String

		Dim s As String
		' A one-digit whole value gets ".0", so 2 shows "2.0", while 0.7 stays "0.7".
		s = q.ToString
		If (s.Length = 1) Then
			s = s & ".0"
		End If
		GetQString = s

	End Function

	Private Function GetTypeCount( _
	ByVal iType As Integer, _
	ByVal idx As Integer) As Integer

		Dim n As Integer
		Dim nc As Integer = 0

		' The slot being changed is not counted against itself; with an idx outside 0 to 11, all
		' twelve slots are counted.
		For n = 0 To 11
			If (n <> idx) Then
				If (m_EqWork.Item(n).Type = iType) Then
					nc += 1
				End If
			End If
		Next n

		GetTypeCount = nc

	End Function

	Private Function GetTypeMax(ByVal iType As Integer) As Integer

		Dim nm As Integer = 0

		' Through allows 12 and each filter allows 1. PEQ depends on the speaker EQ: 0 allows 10;
		' 1 and 2 allow 3; 3 to 8 and 13 allow 5; 9 to 12 and 15 allow 8; 14 allows 6. Any other
		' value leaves 0, so no PEQ is allowed.
		Select Case iType

			Case ClassEqFormatData.TYPE_THROUGH
				nm = 12

			Case ClassEqFormatData.TYPE_PEQ
				Select Case m_SetData.Outputs(m_Index).SpeakerEq
					Case 0
						nm = 10
					Case 1, 2
						nm = 3
					Case 3, 4, 5, 6, 7, 8, 13
						nm = 5
					Case 9, 10, 11, 12, 15
						nm = 8
					Case 14
						nm = 6
				End Select

			Case ClassEqFormatData.TYPE_HPF6DB
				nm = 1

			Case ClassEqFormatData.TYPE_LPF6DB
				nm = 1

		End Select

		GetTypeMax = nm

	End Function

#End Region

#Region "Adjust Procedures"

	''' <summary>
	''' Each queues one ADJUST command on m_AdjustData. The channel byte of an output is
	''' OutputChIndex (8) plus its index, so Out1 is 8; band is the PEQ slot 0 to 9.
	''' </summary>
	Private Sub AdjustEqSetting( _
	ByVal idx As Integer, _
	ByVal band As Integer, _
	ByVal gain As Integer, _
	ByVal q As Integer, _
	ByVal freq As Integer)

		m_AdjustData.AddCommand(ClassAdjustData.CMD_EQ, GeneralConst.OutputChIndex + idx, band, gain, q, freq)

	End Sub

	''' <summary>
	''' One PEQ band while no PEQ is set.
	''' </summary>
	Private Sub AdjustEqOffSetting( _
	ByVal idx As Integer, _
	ByVal band As Integer, _
	ByVal gain As Integer, _
	ByVal q As Integer, _
	ByVal freq As Integer)

		' ButtonAdjust uses this for the bands 0 to 9 when no PEQ slot qualified, passing cleared
		' parameters.
		m_AdjustData.AddCommand(ClassAdjustData.CMD_EQ_OFF, GeneralConst.OutputChIndex + idx, band, gain, q, freq)

	End Sub

	''' <summary>
	''' High-pass: 0 off, 1 to 14.
	''' </summary>
	Private Sub AdjustFilterSettingHpf( _
	ByVal idx As Integer, _
	ByVal hpf As Integer)

		m_AdjustData.AddCommand(ClassAdjustData.CMD_FILTER_HPF, GeneralConst.OutputChIndex + idx, hpf)

	End Sub

	''' <summary>
	''' Low-pass: 0 to 7, 8 off.
	''' </summary>
	Private Sub AdjustFilterSettingLpf( _
	ByVal idx As Integer, _
	ByVal lpf As Integer)

		m_AdjustData.AddCommand(ClassAdjustData.CMD_FILTER_LPF, GeneralConst.OutputChIndex + idx, lpf)

	End Sub

	''' <summary>
	''' Speaker EQ: 0 to 15, the index into m_SpeakerEqItems.
	''' </summary>
	Private Sub AdjustSpeakerEqSetting( _
	ByVal idx As Integer, _
	ByVal spkeq As Integer)

		m_AdjustData.AddCommand(ClassAdjustData.CMD_SPEAKER_EQ, GeneralConst.OutputChIndex + idx, spkeq)

	End Sub

#End Region

#Region "Menu Copy Procedures"

	Private Sub ShowContextMenu( _
	ByVal obj As Object, _
	ByVal pt As Point)

		' The Copy and Put items are enabled from m_CopyFunc's state, and the menu opens at the
		' mouse point relative to the clicked combo.
		MenuItemCopy.Enabled = m_CopyFunc.EnabledCopy
		MenuItemPut.Enabled = m_CopyFunc.EnabledPut

		ContextMenuEdit.Show(CType(obj, Control), pt)

	End Sub

#End Region

#End Region

End Class
