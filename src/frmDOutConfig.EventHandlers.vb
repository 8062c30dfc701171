' Event handlers for a form that edits the settings of up to sixteen digital outputs, one tab per
' output, stored in the shared array vrgDOUTPUTS. Each output's controls sit at the same index in
' several parallel control arrays. Load fills those arrays, loads the values and builds the UI.
' While vrmInit is False, each handler writes user edits straight into vrgDOUTPUTS and sets
' vrmChanged. OK saves and flags the sections form as changed, and closing asks for confirmation
' if vrmChanged is still set.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmDOutConfig
	Inherits System.Windows.Forms.Form
	
	'********************************************************
	'Particular Event Procedure
	'********************************************************
	Private Sub cmbDOutType_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmbDOutType.SelectedIndexChanged
		' GetIndex maps the sending combo back to its position in the control array, and that
		' position indexes every per-output array and vrgDOUTPUTS.
		Dim index As Short = cmbDOutType.GetIndex(eventSender)
		' The tooltip repeats the chosen entry's text, so it can be read on hover.
		ToolTip1.SetToolTip(cmbDOutType(index), Microsoft.VisualBasic.Compatibility.VB6.GetItemString(cmbDOutType(index), cmbDOutType(index).SelectedIndex))
		
		'check selected DOUT typ
		If index > 2 Then Exit Sub
		'check selected DOUT number
		Dim DOutNum As Short = vrgDOUTPUTS(index).DOutNum
		' Only tabs 0 to 2 reach this point; later tabs stop after the tooltip. Output numbers
		' above 3 fold onto 1 to 3, so output 4 is handled as 1, 5 as 2 and 6 as 3.
		If DOutNum > 3 Then DOutNum = DOutNum - 3
		' On output 1 or 4, the type's list position decides which limit fields take input. For
		' example, position 6 enables only MIN, and position 10 enables only MAX.
		If DOutNum = 1 Then
			Select Case cmbDOutType(index).SelectedIndex
				Case 0, 1, 2, 3
					'choosed DOUT_MODE with DOUT_TOT
					txtDOutMIN(index).Enabled = False
					txtDOutMAX(index).Enabled = False
				Case 4, 5, 6, 7
					'choosed DOUT_MODE with DOUT_MIN
					txtDOutMIN(index).Enabled = True
					txtDOutMAX(index).Enabled = False
				Case 8, 9, 10, 11, 12
					'choosed DOUT_MODE with DOUT_MAX
					txtDOutMIN(index).Enabled = False
					txtDOutMAX(index).Enabled = True
				' Any position past 12 enables both limit fields.
				Case Else
					'enable both
					txtDOutMIN(index).Enabled = True
					txtDOutMAX(index).Enabled = True
			End Select
		Else
			' On the other outputs, position 0 disables total, inversion and pulse length, and
			' every other position enables all three.
			Select Case cmbDOutType(index).SelectedIndex
				Case 0 'OFF
					txtDOutTOT(index).Enabled = False
					chkDOutINV(index).Enabled = False
					cmbDOutPulseLength(index).Enabled = False
				Case 1 'Free Port
					txtDOutTOT(index).Enabled = True
					chkDOutINV(index).Enabled = True
					cmbDOutPulseLength(index).Enabled = True
				Case Else 'pulses
					txtDOutTOT(index).Enabled = True
					chkDOutINV(index).Enabled = True
					cmbDOutPulseLength(index).Enabled = True
			End Select
		End If
		
		'save selected DOUT type
		If vrmInit = False Then
			' The entry's item data is stored, not its list position, because the tab change
			' handler removes entries and the positions shift.
			vrgDOUTPUTS(index).DOutTYP = Microsoft.VisualBasic.Compatibility.VB6.GetItemData(cmbDOutType(index), cmbDOutType(index).SelectedIndex)
			' vrmChanged triggers the unsaved-changes prompt in FormClosing.
			vrmChanged = True
		End If
	End Sub
	
	''' <summary>
	''' Closing goes through FormClosing, which prompts if any edit has set vrmChanged.
	''' </summary>
	Private Sub cmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click
		Close()
	End Sub
	
	Private Sub cmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOK.Click
		' Values are saved before the sections form is flagged and this form closes.
		sublSaveValues()
		
		'mark config as changed
		frmSectionsConfig.chkChanged.CheckState = System.Windows.Forms.CheckState.Checked
		
		'close form
		Close()
	End Sub
	
	''' <summary>
	''' Fills the control arrays so that handlers can reach each tab page and each pulse-length
	''' combo by output index. Load calls it before the UI setup routines, which index these arrays.
	''' </summary>
	Private Sub InitializeControls()
		Dim d As Integer
		
		' Slot i holds tab page i, so tab position and output index match.
		tabSwitchDOutsArray(0) = _tabSwitchDOuts_TabPage0
		tabSwitchDOutsArray(1) = _tabSwitchDOuts_TabPage1
		tabSwitchDOutsArray(2) = _tabSwitchDOuts_TabPage2
		tabSwitchDOutsArray(3) = _tabSwitchDOuts_TabPage3
		tabSwitchDOutsArray(4) = _tabSwitchDOuts_TabPage4
		tabSwitchDOutsArray(5) = _tabSwitchDOuts_TabPage5
		tabSwitchDOutsArray(6) = _tabSwitchDOuts_TabPage6
		tabSwitchDOutsArray(7) = _tabSwitchDOuts_TabPage7
		tabSwitchDOutsArray(8) = _tabSwitchDOuts_TabPage8
		tabSwitchDOutsArray(9) = _tabSwitchDOuts_TabPage9
		tabSwitchDOutsArray(10) = _tabSwitchDOuts_TabPage10
		tabSwitchDOutsArray(11) = _tabSwitchDOuts_TabPage11
		tabSwitchDOutsArray(12) = _tabSwitchDOuts_TabPage12
		tabSwitchDOutsArray(13) = _tabSwitchDOuts_TabPage13
		tabSwitchDOutsArray(14) = _tabSwitchDOuts_TabPage14
		tabSwitchDOutsArray(15) = _tabSwitchDOuts_TabPage15
		
		' The pulse-length combos are separate fields. Their shared handler finds its slot with
		' Array.IndexOf on this array, so the order here decides which vrgDOUTPUTS entry receives
		' each combo's value.
		cmbDOutPulseLength(0) = cmbDOutPulsLenth0
		cmbDOutPulseLength(1) = cmbDOutPulsLenth1
		cmbDOutPulseLength(2) = cmbDOutPulsLenth2
		cmbDOutPulseLength(3) = cmbDOutPulsLenth3
		cmbDOutPulseLength(4) = cmbDOutPulsLenth4
		cmbDOutPulseLength(5) = cmbDOutPulsLenth5
		cmbDOutPulseLength(6) = cmbDOutPulsLenth6
		cmbDOutPulseLength(7) = cmbDOutPulsLenth7
		cmbDOutPulseLength(8) = cmbDOutPulsLenth8
		cmbDOutPulseLength(9) = cmbDOutPulsLenth9
		cmbDOutPulseLength(10) = cmbDOutPulsLenth10
		cmbDOutPulseLength(11) = cmbDOutPulsLenth11
		cmbDOutPulseLength(12) = cmbDOutPulsLenth12
		cmbDOutPulseLength(13) = cmbDOutPulsLenth13
		cmbDOutPulseLength(14) = cmbDOutPulsLenth14
		cmbDOutPulseLength(15) = cmbDOutPulsLenth15
		
		' Six pulse-length values, in ascending order.
		pulseLenValues = New String() {"20", "40", "60", "100", "260", "500"}
		
	End Sub

	Private Sub frmDOutConfig_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

		' Sizes the first status panel to the form width minus a 500-twip margin and the second
		' panel's width, working in twips. Example at 15 twips per pixel: a form of 800 px is
		' 12000 twips and panel 2 of 100 px is 1500 twips, so 12000 − 500 − 1500 = 10000 twips,
		' about 667 px.
		barInfo.Items(0).Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Me.Width) - 500 - VB6.PixelsToTwipsX(barInfo.Items(1).Width))

		InitializeControls()
		
		' Only the exact string "GERMAN" selects German; any other value falls back to English.
		If vrgCurLang = "GERMAN" Then
			cmdCancel.Text = "Abbrechen"
		Else
			cmdCancel.Text = "Cancel"
		End If
		
		sublMoveVarToLocal() 'save parameter to local copy
		sublInitUI() 'initial GUI config
		sublUpDateObjects() 'update enabled objects
		sublChangeUI() 'update GUI with language
		
		' Cleared last because filling the controls can raise TextChanged and SelectedIndexChanged
		' handlers, which set vrmChanged whenever vrmInit is False. Without this, closing would
		' prompt even when the user changed nothing.
		vrmChanged = False
	End Sub
	
	Private Sub frmDOutConfig_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
		' Starts from the incoming Cancel value, so a close that is already cancelled stays
		' cancelled.
		Dim Cancel As Boolean = eventArgs.Cancel
		Dim UnloadMode As System.Windows.Forms.CloseReason = eventArgs.CloseReason
		If vrmChanged Then
			Dim answer As Short
			' The second button (No) is the default, so pressing Enter keeps the form open.
			' Answering Yes clears the flag and lets the close go ahead.
			answer = MsgBox(fncgGetMes(70), vbYesNo + vbExclamation + vbDefaultButton2, fncgGetMes(81))
			If answer = vbNo Then
				Cancel = True
			Else
				vrmChanged = False
			End If
		End If
		' The decision takes effect only once it is written back to the event args.
		eventArgs.Cancel = Cancel
	End Sub
	
	'********************************************************
	'Common Event Procedure
	'********************************************************
	Private Sub txtDOutMAX_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtDOutMAX.Enter
		' Selecting the whole text lets typing replace the old value. The focused field's limit
		' index is published in the shared vrgLimitIndex.
		Dim index As Short = txtDOutMAX.GetIndex(eventSender)
		txtDOutMAX(index).SelectionStart = 0
		txtDOutMAX(index).SelectionLength = Len(txtDOutMAX(index).Text)
		vrgLimitIndex = fncgGetLimitIndex("DOUT_XX_MAX")
	End Sub

	Private Sub txtDOutMAX_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtDOutMAX.Leave
		Dim index As Short = txtDOutMAX.GetIndex(eventSender)
		Dim l As Short
		l = fncgGetLimitIndex("DOUT_XX_MAX")
		' Re-checks the value on leaving the field. The frequency fields pass True as the last
		' argument, while this field and TOT pass False.
		fncgCheckLimits(l, txtDOutMAX(index), False)
	End Sub

	Private Sub txtDOutMAXFREQ_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtDOutMAXFREQ.TextChanged
		Dim index As Short = txtDOutMAXFREQ.GetIndex(eventSender)
		If vrmInit = False Then
			' Outputs 1 and 2 use one frequency limit set and all others use a second set. These
			' numbers are not folded, so output 4 uses the 3/4 limits.
			If vrgDOUTPUTS(index).DOutNum = 1 Or vrgDOUTPUTS(index).DOutNum = 2 Then
				' If the check returns True, the text is neither stored nor marked as a change.
				If fncgInputHandleAndCheck(txtDOutMAXFREQ(index), "DOUT_XX_MAXFREQ1_2") = True Then Exit Sub
			Else
				If fncgInputHandleAndCheck(txtDOutMAXFREQ(index), "DOUT_XX_MAXFREQ3_4") = True Then Exit Sub
			End If
			' Val reads the leading numeric part, so "12abc" gives 12 and an empty box gives 0.
			vrgDOUTPUTS(index).DOutMAXFREQ = Val(txtDOutMAXFREQ(index).Text)
			vrmChanged = True
		End If
	End Sub

	Private Sub txtDOutMAXFREQ_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtDOutMAXFREQ.Enter
		Dim index As Short = txtDOutMAXFREQ.GetIndex(eventSender)
		txtDOutMAXFREQ(index).SelectionStart = 0
		txtDOutMAXFREQ(index).SelectionLength = Len(txtDOutMAXFREQ(index).Text)
		' Picks the limit set the same way as TextChanged and Leave, so all three handlers agree
		' on it.
		If vrgDOUTPUTS(index).DOutNum = 1 Or vrgDOUTPUTS(index).DOutNum = 2 Then
			vrgLimitIndex = fncgGetLimitIndex("DOUT_XX_MAXFREQ1_2")
		Else
			vrgLimitIndex = fncgGetLimitIndex("DOUT_XX_MAXFREQ3_4")
		End If
	End Sub

	Private Sub txtDOutMAXFREQ_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtDOutMAXFREQ.Leave
		Dim index As Short = txtDOutMAXFREQ.GetIndex(eventSender)
		Dim limIndex As Short
		If vrgDOUTPUTS(index).DOutNum = 1 Or vrgDOUTPUTS(index).DOutNum = 2 Then
			limIndex = fncgGetLimitIndex("DOUT_XX_MAXFREQ1_2")
			' True is passed here, as in the MINFREQ Leave handler.
			fncgCheckLimits(limIndex, txtDOutMAXFREQ(index), True)
		Else
			limIndex = fncgGetLimitIndex("DOUT_XX_MAXFREQ3_4")
			fncgCheckLimits(limIndex, txtDOutMAXFREQ(index), True)
		End If
	End Sub

	Private Sub txtDOutMIN_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtDOutMIN.Enter
		Dim index As Short = txtDOutMIN.GetIndex(eventSender)
		txtDOutMIN(index).SelectionStart = 0
		txtDOutMIN(index).SelectionLength = Len(txtDOutMIN(index).Text)
		vrgLimitIndex = fncgGetLimitIndex("DOUT_XX_MIN")
	End Sub

	Private Sub txtDOutMIN_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtDOutMIN.Leave
		Dim index As Short = txtDOutMIN.GetIndex(eventSender)
		Dim l As Short
		l = fncgGetLimitIndex("DOUT_XX_MIN")
		fncgCheckLimits(l, txtDOutMIN(index), False)
	End Sub

	Private Sub txtDOutMINFREQ_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtDOutMINFREQ.TextChanged
		Dim index As Short = txtDOutMINFREQ.GetIndex(eventSender)
		If vrmInit = False Then
			' The same 1/2 versus 3/4 limit split applies as for the maximum frequency.
			If vrgDOUTPUTS(index).DOutNum = 1 Or vrgDOUTPUTS(index).DOutNum = 2 Then
				If fncgInputHandleAndCheck(txtDOutMINFREQ(index), "DOUT_XX_MINFREQ1_2") = True Then Exit Sub
			Else
				If fncgInputHandleAndCheck(txtDOutMINFREQ(index), "DOUT_XX_MINFREQ3_4") = True Then Exit Sub
			End If
			' Stored only after the check passes, parsed with Val as above.
			vrgDOUTPUTS(index).DOutMINFREQ = Val(txtDOutMINFREQ(index).Text)
			vrmChanged = True
		End If
	End Sub

	Private Sub txtDOutMINFREQ_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtDOutMINFREQ.Enter
		Dim index As Short = txtDOutMINFREQ.GetIndex(eventSender)
		txtDOutMINFREQ(index).SelectionStart = 0
		txtDOutMINFREQ(index).SelectionLength = Len(txtDOutMINFREQ(index).Text)
		If vrgDOUTPUTS(index).DOutNum = 1 Or vrgDOUTPUTS(index).DOutNum = 2 Then
			vrgLimitIndex = fncgGetLimitIndex("DOUT_XX_MINFREQ1_2")
		Else
			vrgLimitIndex = fncgGetLimitIndex("DOUT_XX_MINFREQ3_4")
		End If
	End Sub

	Private Sub txtDOutMINFREQ_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtDOutMINFREQ.Leave
		Dim index As Short = txtDOutMINFREQ.GetIndex(eventSender)
		Dim limIndex As Short
		If vrgDOUTPUTS(index).DOutNum = 1 Or vrgDOUTPUTS(index).DOutNum = 2 Then
			limIndex = fncgGetLimitIndex("DOUT_XX_MINFREQ1_2")
			fncgCheckLimits(limIndex, txtDOutMINFREQ(index), True)
		Else
			limIndex = fncgGetLimitIndex("DOUT_XX_MINFREQ3_4")
			fncgCheckLimits(limIndex, txtDOutMINFREQ(index), True)
		End If
	End Sub

	Private Sub txtDOutTOT_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtDOutTOT.TextChanged
		Dim index As Short = txtDOutTOT.GetIndex(eventSender)
		If vrmInit = False Then
			' Total, MAX and MIN all follow one pattern: check against the named limit, then store
			' the parsed value and flag the change.
			If fncgInputHandleAndCheck(txtDOutTOT(index), "DOUT_XX_TOT") = True Then Exit Sub
			vrgDOUTPUTS(index).DOutTOT = Val(txtDOutTOT(index).Text)
			vrmChanged = True
		End If
	End Sub

	Private Sub txtDOutMAX_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtDOutMAX.TextChanged
		Dim index As Short = txtDOutMAX.GetIndex(eventSender)
		If vrmInit = False Then
			If fncgInputHandleAndCheck(txtDOutMAX(index), "DOUT_XX_MAX") = True Then Exit Sub
			vrgDOUTPUTS(index).DOutMAX = Val(txtDOutMAX(index).Text)
			vrmChanged = True
		End If
	End Sub

	Private Sub txtDOutMIN_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtDOutMIN.TextChanged
		Dim index As Short = txtDOutMIN.GetIndex(eventSender)
		If vrmInit = False Then
			If fncgInputHandleAndCheck(txtDOutMIN(index), "DOUT_XX_MIN") = True Then Exit Sub
			vrgDOUTPUTS(index).DOutMIN = Val(txtDOutMIN(index).Text)
			vrmChanged = True
		End If
	End Sub

	Private Sub txtDOutTOT_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtDOutTOT.Enter
		Dim index As Short = txtDOutTOT.GetIndex(eventSender)
		txtDOutTOT(index).SelectionStart = 0
		txtDOutTOT(index).SelectionLength = Len(txtDOutTOT(index).Text)
		vrgLimitIndex = fncgGetLimitIndex("DOUT_XX_TOT")
	End Sub

	Private Sub txtDOutTOT_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtDOutTOT.Leave
		Dim index As Short = txtDOutTOT.GetIndex(eventSender)
		Dim l As Short
		l = fncgGetLimitIndex("DOUT_XX_TOT")
		fncgCheckLimits(l, txtDOutTOT(index), False)
	End Sub
	
	'********************************************************
	'User Defined Control Event Procedure
	'********************************************************

	Private Sub tabSwitchDOuts_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tabSwitchDOuts.SelectedIndexChanged

		' index is only the loop counter for the case of outputs 2 and 3.
		Dim index As Short = 0,
		selectedIndex As Short = Me.tabSwitchDOuts.SelectedIndex,
		DOutNum As Short

		' SelectedIndex is -1 when no tab is selected, and the first tab is used instead.
		If selectedIndex = -1 Then
			selectedIndex = 0
		End If

		DOutNum = vrgDOUTPUTS(selectedIndex).DOutNum
		' Both frequency fields are disabled on every tab change, whatever the output number.
		txtDOutMINFREQ(selectedIndex).Enabled = False
		txtDOutMAXFREQ(selectedIndex).Enabled = False

		' Folded the same way as in the type handler, so output 4 takes the first case, 5 the
		' second and 6 the second as well.
		If DOutNum > 3 Then DOutNum = DOutNum - 3
		' Case 1 disables total, inversion and pulse length, then removes the four counter-pulse
		' types by their label in the current language. Case 2 or 3 disables the limit fields and
		' keeps only five type entries.
		Select Case DOutNum
			Case 1
				'only DOut1 and DOut4 allow flow measure.
				'disable total, inversion, pulse length
				txtDOutTOT(selectedIndex).Enabled = False
				chkDOutINV(selectedIndex).Enabled = False
				cmbDOutPulseLength(selectedIndex).Enabled = False
				'remove all pulse modes from combo cmbDOutType
				Dim idxSUM As Integer
				Dim idxDIFF As Integer
				If vrgCurLang = "GERMAN" Then
					Dim idxPOS As Integer
					Dim idxNEG As Integer

					' FindStringExact ignores case but needs the whole text to match, so
					' relabelling these entries elsewhere stops their removal. A result of -1
					' means the entry is already gone, so visiting the tab again removes nothing
					' more.
					idxPOS = cmbDOutType(selectedIndex).FindStringExact("Zählimpuls positiv (+) in m3")
					If idxPOS > -1 Then
						cmbDOutType(selectedIndex).Items.RemoveAt(idxPOS)
					End If

					idxNEG = cmbDOutType(selectedIndex).FindStringExact("Zählimpuls negativ (-) in m3")
					If idxNEG > -1 Then
						cmbDOutType(selectedIndex).Items.RemoveAt(idxNEG)
					End If

					idxSUM = cmbDOutType(selectedIndex).FindStringExact("Zählimpuls SUM (+/-) in m3")
					If idxSUM > -1 Then
						cmbDOutType(selectedIndex).Items.RemoveAt(idxSUM)
					End If

					idxDIFF = cmbDOutType(selectedIndex).FindStringExact("Zählimpuls DIFF (+/-) in m3")
					If idxDIFF > -1 Then
						cmbDOutType(selectedIndex).Items.RemoveAt(idxDIFF)
					End If
				Else
					Dim idxPOS As Integer
					Dim idxNEG As Integer

					idxPOS = cmbDOutType(selectedIndex).FindStringExact("Counter Impulse positive (+) in m3")
					If idxPOS > -1 Then
						cmbDOutType(selectedIndex).Items.RemoveAt(idxPOS)
					End If

					idxNEG = cmbDOutType(selectedIndex).FindStringExact("Counter Impulse negative (-) in m3")
					If idxNEG > -1 Then
						cmbDOutType(selectedIndex).Items.RemoveAt(idxNEG)
					End If

					idxSUM = cmbDOutType(selectedIndex).FindStringExact("Counter Impulse SUM (+/-) in m3")
					If idxSUM > -1 Then
						cmbDOutType(selectedIndex).Items.RemoveAt(idxSUM)
					End If

					idxDIFF = cmbDOutType(selectedIndex).FindStringExact("Counter Impulse DIFF (+/-) in m3")
					If idxDIFF > -1 Then
						cmbDOutType(selectedIndex).Items.RemoveAt(idxDIFF)
					End If
				End If

			' This pruning runs whether or not vrmInit is set.
			Case 2, 3
				txtDOutMAX(selectedIndex).Enabled = False
				txtDOutMIN(selectedIndex).Enabled = False
				Dim nr As Short
				nr = cmbDOutType(selectedIndex).Items.Count
				' With more than five entries, keeps the original positions 0, 2, 3, 4 and 5. For
				' example, 14 entries become 5, and on the next visit the count is 5 and nothing
				' is removed.
				If nr > 5 Then
					' Walks backward so that each removal leaves the positions not yet visited
					' unchanged.
					For index = (nr - 1) To 0 Step -1
						If (index <> 0) And (index <> 2) And (index <> 3) And (index <> 4) And (index <> 5) Then
							cmbDOutType(selectedIndex).Items.RemoveAt(index)
						End If
					Next index
				End If
		End Select

	End Sub
		

	''' <summary>
	''' One handler serves all sixteen pulse-length combos, which are wired individually because
	''' they are not a designer control array.
	''' </summary>
	Private Sub cmbDOutPulsLenth_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbDOutPulsLenth0.SelectedIndexChanged, cmbDOutPulsLenth1.SelectedIndexChanged, cmbDOutPulsLenth2.SelectedIndexChanged, cmbDOutPulsLenth3.SelectedIndexChanged, cmbDOutPulsLenth4.SelectedIndexChanged, cmbDOutPulsLenth5.SelectedIndexChanged, cmbDOutPulsLenth6.SelectedIndexChanged, cmbDOutPulsLenth7.SelectedIndexChanged, cmbDOutPulsLenth8.SelectedIndexChanged, cmbDOutPulsLenth9.SelectedIndexChanged, cmbDOutPulsLenth10.SelectedIndexChanged, cmbDOutPulsLenth11.SelectedIndexChanged, cmbDOutPulsLenth13.SelectedIndexChanged, cmbDOutPulsLenth14.SelectedIndexChanged, cmbDOutPulsLenth15.SelectedIndexChanged, cmbDOutPulsLenth12.SelectedIndexChanged

		' The sender's position in cmbDOutPulseLength is the output index filled in by
		' InitializeControls.
		Dim Index As Short = Array.IndexOf(cmbDOutPulseLength, sender)
		
		ToolTip1.SetToolTip(cmbDOutPulseLength(Index), Microsoft.VisualBasic.Compatibility.VB6.GetItemString(cmbDOutPulseLength(Index), cmbDOutPulseLength(Index).SelectedIndex))
				
		'save selected pulse length
		If vrmInit = False Then
			' Unlike the type combo, this stores the list position (0 to 5) rather than item data.
			vrgDOUTPUTS(Index).DOutPulseLen = cmbDOutPulseLength(Index).SelectedIndex
			vrmChanged = True
		End If
	End Sub
End Class
