' Keeps the per-section configuration in vrgSections in step with the form's controls, one section
' per tab, as the user edits. Each text field has three handlers that work together: Enter selects
' the whole text and records the field's limit index in vrgLimitIndex, TextChanged validates and
' stores the parsed value, and Leave runs the limit check on the box. The combo handlers turn the
' dependent inputs on or off for the chosen option, then write the option into the section record.
' Every write is skipped while vrmInit is True, and each stored edit sets the vrmChanged flag.
Imports Microsoft.VisualBasic.Compatibility

Partial Friend Class frmSectionsConfig
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' The control-array index of the sender is also the index into vrgSections, so box 2 of each
	''' field belongs to section 2.
	''' </summary>
	Private Sub txtMIN_GOOD_PATH_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMIN_GOOD_PATH.Enter
		Dim Index As Short = txtMIN_GOOD_PATH.GetIndex(eventSender)
		
		' Selecting the whole text on focus means the first key typed replaces the old value
		' instead of being inserted into it.
		txtMIN_GOOD_PATH(Index).SelectionStart = 0
		txtMIN_GOOD_PATH(Index).SelectionLength = Len(txtMIN_GOOD_PATH(Index).Text)
		
		' vrgLimitIndex is a shared field, so after this runs it holds the limit index of the
		' field that last got focus.
		vrgLimitIndex = fncgGetLimitIndex("MIN_GOOD_PATH")
	End Sub
	
	''' <summary>
	''' The limit index is looked up again by name here instead of reusing vrgLimitIndex, so the
	''' check applies to this field even if the shared value has changed since Enter.
	''' </summary>
	Private Sub txtMIN_GOOD_PATH_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMIN_GOOD_PATH.Leave
		Dim Index As Short = txtMIN_GOOD_PATH.GetIndex(eventSender)
		Dim LimIndex As Short
		
		LimIndex = fncgGetLimitIndex("MIN_GOOD_PATH")
		' The same check runs on Leave for every text field in this file, each with its own limit
		' name and the box that lost focus.
		fncgCheckLimits(LimIndex, txtMIN_GOOD_PATH(Index), False)
	End Sub
	
	''' <summary>
	''' Handles text edits for one section's P_SENSOR value, indexed the same way as the Enter and
	''' Leave handlers.
	''' </summary>
	Private Sub txtP_SENSOR_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtP_SENSOR.TextChanged
		Dim Index As Short = txtP_SENSOR.GetIndex(eventSender)
		
		' While vrmInit is True the form is being filled from the data, so edits are not written
		' back and the changed flag stays as it is.
		If vrmInit Then Exit Sub
		
		' A True result from the input check stops the handler, so a rejected entry never reaches
		' vrgSections.
		If fncgInputHandleAndCheck(txtP_SENSOR(Index), "P_SENSOR") Then Exit Sub
		
		' Val reads the leading number in the text and returns 0 for empty text, so "12.5x" stores
		' 12.5 and "" stores 0.
		vrgSections(Index).P_SENSOR = Val(txtP_SENSOR(Index).Text)
		' The guard only skips rewriting a flag that is already True; the net effect is that any
		' stored edit marks the configuration as changed.
		If Not vrmChanged Then vrmChanged = True
	End Sub
	
	Private Sub txtP_SENSOR_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtP_SENSOR.Enter
		Dim Index As Short = txtP_SENSOR.GetIndex(eventSender)
		
		txtP_SENSOR(Index).SelectionStart = 0
		txtP_SENSOR(Index).SelectionLength = Len(txtP_SENSOR(Index).Text)
		
		vrgLimitIndex = fncgGetLimitIndex("P_SENSOR")
	End Sub
	
	Private Sub txtP_SENSOR_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtP_SENSOR.Leave
		Dim Index As Short = txtP_SENSOR.GetIndex(eventSender)
		Dim LimIndex As Short
		
		LimIndex = fncgGetLimitIndex("P_SENSOR")
		fncgCheckLimits(LimIndex, txtP_SENSOR(Index), False)
	End Sub
	
	''' <summary>
	''' Follows the same store path as P_SENSOR, using the PIPE_SWITCH_OFF limit name and field.
	''' </summary>
	Private Sub txtPIPE_SWITCH_OFF_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPIPE_SWITCH_OFF.TextChanged
		Dim Index As Short = txtPIPE_SWITCH_OFF.GetIndex(eventSender)
		
		If vrmInit Then Exit Sub
		
		If fncgInputHandleAndCheck(txtPIPE_SWITCH_OFF(Index), "PIPE_SWITCH_OFF") Then Exit Sub
		
		vrgSections(Index).PIPE_SWITCH_OFF = Val(txtPIPE_SWITCH_OFF(Index).Text)
		If Not vrmChanged Then vrmChanged = True
	End Sub
	
	Private Sub txtPIPE_SWITCH_OFF_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPIPE_SWITCH_OFF.Enter
		Dim Index As Short = txtPIPE_SWITCH_OFF.GetIndex(eventSender)
		
		txtPIPE_SWITCH_OFF(Index).SelectionStart = 0
		txtPIPE_SWITCH_OFF(Index).SelectionLength = Len(txtPIPE_SWITCH_OFF(Index).Text)
		
		vrgLimitIndex = fncgGetLimitIndex("PIPE_SWITCH_OFF")
	End Sub
	
	Private Sub txtPIPE_SWITCH_OFF_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPIPE_SWITCH_OFF.Leave
		Dim Index As Short = txtPIPE_SWITCH_OFF.GetIndex(eventSender)
		Dim LimIndex As Short
		
		LimIndex = fncgGetLimitIndex("PIPE_SWITCH_OFF")
		fncgCheckLimits(LimIndex, txtPIPE_SWITCH_OFF(Index), False)
	End Sub
	
	''' <summary>
	''' The SPLINE_KR box can only be edited when the calculation model combo has enabled it.
	''' </summary>
	Private Sub txtSPLINE_KR_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtSPLINE_KR.TextChanged
		Dim Index As Short = txtSPLINE_KR.GetIndex(eventSender)
		
		If vrmInit Then Exit Sub
		
		If fncgInputHandleAndCheck(txtSPLINE_KR(Index), "SPLINE_KR") Then Exit Sub
		
		vrgSections(Index).SPLINE_KR = Val(txtSPLINE_KR(Index).Text)
		If Not vrmChanged Then vrmChanged = True
	End Sub
	
	Private Sub txtSPLINE_KR_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtSPLINE_KR.Enter
		Dim Index As Short = txtSPLINE_KR.GetIndex(eventSender)
		
		txtSPLINE_KR(Index).SelectionStart = 0
		txtSPLINE_KR(Index).SelectionLength = Len(txtSPLINE_KR(Index).Text)
		
		vrgLimitIndex = fncgGetLimitIndex("SPLINE_KR")
	End Sub
	
	Private Sub txtSPLINE_KR_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtSPLINE_KR.Leave
		Dim Index As Short = txtSPLINE_KR.GetIndex(eventSender)
		Dim LimIndex As Short
		
		LimIndex = fncgGetLimitIndex("SPLINE_KR")
		fncgCheckLimits(LimIndex, txtSPLINE_KR(Index), False)
	End Sub
	
	''' <summary>
	''' Stores SQMIN for the section, with the same init guard, input check and Val parsing as the
	''' other fields.
	''' </summary>
	Private Sub txtSQMIN_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtSQMIN.TextChanged
		Dim Index As Short = txtSQMIN.GetIndex(eventSender)
		
		If vrmInit Then Exit Sub
		
		If fncgInputHandleAndCheck(txtSQMIN(Index), "SQMIN") Then Exit Sub
		
		vrgSections(Index).SQMIN = Val(txtSQMIN(Index).Text)
		If Not vrmChanged Then vrmChanged = True
	End Sub
	
	Private Sub txtSQMIN_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtSQMIN.Enter
		Dim Index As Short = txtSQMIN.GetIndex(eventSender)
		
		txtSQMIN(Index).SelectionStart = 0
		txtSQMIN(Index).SelectionLength = Len(txtSQMIN(Index).Text)
		
		vrgLimitIndex = fncgGetLimitIndex("SQMIN")
	End Sub
	
	Private Sub txtSQMIN_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtSQMIN.Leave
		Dim Index As Short = txtSQMIN.GetIndex(eventSender)
		Dim LimIndex As Short
		
		LimIndex = fncgGetLimitIndex("SQMIN")
		fncgCheckLimits(LimIndex, txtSQMIN(Index), False)
	End Sub
	
	''' <summary>
	''' TEMP_OFFSET follows the common path, so Val keeps a leading minus sign: "-3" is stored as
	''' -3.
	''' </summary>
	Private Sub txtTEMP_OFFSET_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtTEMP_OFFSET.TextChanged
		Dim Index As Short = txtTEMP_OFFSET.GetIndex(eventSender)
		
		If vrmInit Then Exit Sub
		
		If fncgInputHandleAndCheck(txtTEMP_OFFSET(Index), "TEMP_OFFSET") Then Exit Sub
		
		vrgSections(Index).TEMP_OFFSET = Val(txtTEMP_OFFSET(Index).Text)
		If Not vrmChanged Then vrmChanged = True
	End Sub
	
	Private Sub txtTEMP_OFFSET_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtTEMP_OFFSET.Enter
		Dim Index As Short = txtTEMP_OFFSET.GetIndex(eventSender)
		
		txtTEMP_OFFSET(Index).SelectionStart = 0
		txtTEMP_OFFSET(Index).SelectionLength = Len(txtTEMP_OFFSET(Index).Text)
		
		vrgLimitIndex = fncgGetLimitIndex("TEMP_OFFSET")
	End Sub
	
	Private Sub txtTEMP_OFFSET_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtTEMP_OFFSET.Leave
		Dim Index As Short = txtTEMP_OFFSET.GetIndex(eventSender)
		Dim LimIndex As Short
		
		LimIndex = fncgGetLimitIndex("TEMP_OFFSET")
		fncgCheckLimits(LimIndex, txtTEMP_OFFSET(Index), False)
	End Sub
	
	''' <summary>
	''' The VF_MAX and VF_MIN handlers are stored and checked in the same way, each against its own
	''' limit name.
	''' </summary>
	Private Sub txtVF_MAX_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVF_MAX.TextChanged
		Dim Index As Short = txtVF_MAX.GetIndex(eventSender)
		
		If vrmInit Then Exit Sub
		
		If fncgInputHandleAndCheck(txtVF_MAX(Index), "VF_MAX") Then Exit Sub
		
		vrgSections(Index).VF_MAX = Val(txtVF_MAX(Index).Text)
		If Not vrmChanged Then vrmChanged = True
	End Sub
	
	Private Sub txtVF_MAX_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVF_MAX.Enter
		Dim Index As Short = txtVF_MAX.GetIndex(eventSender)
		
		txtVF_MAX(Index).SelectionStart = 0
		txtVF_MAX(Index).SelectionLength = Len(txtVF_MAX(Index).Text)
		
		vrgLimitIndex = fncgGetLimitIndex("VF_MAX")
	End Sub
	
	Private Sub txtVF_MAX_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVF_MAX.Leave
		Dim Index As Short = txtVF_MAX.GetIndex(eventSender)
		Dim LimIndex As Short
		
		LimIndex = fncgGetLimitIndex("VF_MAX")
		fncgCheckLimits(LimIndex, txtVF_MAX(Index), False)
	End Sub
	
	Private Sub txtVF_MIN_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVF_MIN.TextChanged
		Dim Index As Short = txtVF_MIN.GetIndex(eventSender)
		
		If vrmInit Then Exit Sub
		
		If fncgInputHandleAndCheck(txtVF_MIN(Index), "VF_MIN") Then Exit Sub
		
		vrgSections(Index).VF_MIN = Val(txtVF_MIN(Index).Text)
		If Not vrmChanged Then vrmChanged = True
	End Sub
	
	Private Sub txtVF_MIN_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVF_MIN.Enter
		Dim Index As Short = txtVF_MIN.GetIndex(eventSender)
		
		txtVF_MIN(Index).SelectionStart = 0
		txtVF_MIN(Index).SelectionLength = Len(txtVF_MIN(Index).Text)
		
		vrgLimitIndex = fncgGetLimitIndex("VF_MIN")
	End Sub
	
	Private Sub txtVF_MIN_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVF_MIN.Leave
		Dim Index As Short = txtVF_MIN.GetIndex(eventSender)
		Dim LimIndex As Short
		
		LimIndex = fncgGetLimitIndex("VF_MIN")
		fncgCheckLimits(LimIndex, txtVF_MIN(Index), False)
	End Sub
	
	''' <summary>
	''' VSL_MAX and VSL_MIN follow the same Enter, TextChanged and Leave pattern.
	''' </summary>
	Private Sub txtVSL_MAX_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVSL_MAX.TextChanged
		Dim Index As Short = txtVSL_MAX.GetIndex(eventSender)
		
		If vrmInit Then Exit Sub
		
		If fncgInputHandleAndCheck(txtVSL_MAX(Index), "VSL_MAX") Then Exit Sub
		
		vrgSections(Index).VSL_MAX = Val(txtVSL_MAX(Index).Text)
		If Not vrmChanged Then vrmChanged = True
	End Sub
	
	Private Sub txtVSL_MAX_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVSL_MAX.Enter
		Dim Index As Short = txtVSL_MAX.GetIndex(eventSender)
		
		txtVSL_MAX(Index).SelectionStart = 0
		txtVSL_MAX(Index).SelectionLength = Len(txtVSL_MAX(Index).Text)
		
		vrgLimitIndex = fncgGetLimitIndex("VSL_MAX")
	End Sub
	
	Private Sub txtVSL_MAX_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVSL_MAX.Leave
		Dim Index As Short = txtVSL_MAX.GetIndex(eventSender)
		Dim LimIndex As Short
		
		LimIndex = fncgGetLimitIndex("VSL_MAx")
		fncgCheckLimits(LimIndex, txtVSL_MAX(Index), False)
	End Sub
	
	Private Sub txtVSL_MIN_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVSL_MIN.TextChanged
		Dim Index As Short = txtVSL_MIN.GetIndex(eventSender)
		
		If vrmInit Then Exit Sub
		
		If fncgInputHandleAndCheck(txtVSL_MIN(Index), "VSL_MIN") Then Exit Sub
		
		vrgSections(Index).VSL_MIN = Val(txtVSL_MIN(Index).Text)
		If Not vrmChanged Then vrmChanged = True
	End Sub
	
	Private Sub txtVSL_MIN_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVSL_MIN.Enter
		Dim Index As Short = txtVSL_MIN.GetIndex(eventSender)
		
		txtVSL_MIN(Index).SelectionStart = 0
		txtVSL_MIN(Index).SelectionLength = Len(txtVSL_MIN(Index).Text)
		
		vrgLimitIndex = fncgGetLimitIndex("VSL_MIN")
	End Sub
	
	Private Sub txtVSL_MIN_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVSL_MIN.Leave
		Dim Index As Short = txtVSL_MIN.GetIndex(eventSender)
		Dim LimIndex As Short
		
		LimIndex = fncgGetLimitIndex("VSL_MIN")
		fncgCheckLimits(LimIndex, txtVSL_MIN(Index), False)
	End Sub
		
	
	Private Sub tabSwitchSections_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tabSwitchSections.MouseClick
		Static i As Short = tabSwitchSections.SelectedIndex
		
		' The selected tab index becomes the current section, so the tab order must match the
		' section index used by the control arrays.
		vrgCurSection = tabSwitchSections.SelectedIndex
		i = tabSwitchSections.SelectedIndex
	End Sub
	
	''' <summary>
	''' The sender's position in cmbMediumTYPS gives the section index used for both the record and
	''' the medium text boxes.
	''' </summary>
	Private Sub cmbMediumTYP_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmbMediumTYP1.SelectedIndexChanged, cmbMediumTYP2.SelectedIndexChanged, cmbMediumTYP3.SelectedIndexChanged, cmbMediumTYP4.SelectedIndexChanged
		Dim cmbIndex As Object
		
		cmbIndex = System.Array.IndexOf(cmbMediumTYPS, eventSender)
		
		' This check comes before any control is changed, so while initializing, neither the
		' stored type nor the default texts are touched.
		If vrmInit Then Exit Sub
		
		vrgSections(cmbIndex).MEDIUM.TYP = cmbMediumTYPS(cmbIndex).SelectedIndex
		' Choosing entry 0 loads 1480 into the VSL box and any other entry loads 100, and both set
		' VISC to 1. For example, picking entry 2 for section 1 stores TYP 2 and shows 100 and 1.
		If cmbMediumTYPS(cmbIndex).SelectedIndex = 0 Then
			' Assigning to Text raises TextChanged on these boxes, so the defaults pass through
			' whatever handlers those boxes have, as typed input would.
			txtMediumVSL(cmbIndex).Text = 1480
			txtMediumVISC(cmbIndex).Text = 1
		Else
			txtMediumVSL(cmbIndex).Text = 100
			txtMediumVISC(cmbIndex).Text = 1
		End If
		
		If Not vrmChanged Then vrmChanged = True
	End Sub
	
	''' <summary>
	''' The sender must be one of cmbCalModels, and its position in that array is the section index.
	''' </summary>
	Private Sub cmbCalModel_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmbCalModel1.SelectedIndexChanged, cmbCalModel2.SelectedIndexChanged, cmbCalModel3.SelectedIndexChanged, cmbCalModel4.SelectedIndexChanged
		Dim cmbIndex As Integer
		
		cmbIndex = System.Array.IndexOf(cmbCalModels, eventSender)
		
		' Each higher model enables more coefficient inputs: 0 disables all of them, 1 enables
		' only MIDSECTION_KR, 2 enables only the two MEANSECTION boxes, and 3 enables all of them,
		' including the spline box and checkbox. Other indices leave the states unchanged.
		Select Case cmbCalModels(cmbIndex).SelectedIndex
			Case 0
				txtMIDSECTION_KR(cmbIndex).Enabled = False
				txtMEANSECTION_KR(cmbIndex).Enabled = False
				txtMEANSECTION_KS(cmbIndex).Enabled = False
				txtSPLINE_KR(cmbIndex).Enabled = False
				chkSPLINE_CORR(cmbIndex).Enabled = False
				
			Case 1
				txtMIDSECTION_KR(cmbIndex).Enabled = True
				txtMEANSECTION_KR(cmbIndex).Enabled = False
				txtMEANSECTION_KS(cmbIndex).Enabled = False
				txtSPLINE_KR(cmbIndex).Enabled = False
				chkSPLINE_CORR(cmbIndex).Enabled = False
				
			Case 2
				txtMIDSECTION_KR(cmbIndex).Enabled = False
				txtMEANSECTION_KR(cmbIndex).Enabled = True
				txtMEANSECTION_KS(cmbIndex).Enabled = True
				txtSPLINE_KR(cmbIndex).Enabled = False
				chkSPLINE_CORR(cmbIndex).Enabled = False
				
			Case 3
				txtMIDSECTION_KR(cmbIndex).Enabled = True
				txtMEANSECTION_KR(cmbIndex).Enabled = True
				txtMEANSECTION_KS(cmbIndex).Enabled = True
				txtSPLINE_KR(cmbIndex).Enabled = True
				chkSPLINE_CORR(cmbIndex).Enabled = True
		End Select
		
		' Enabling is done before this guard so that the inputs match the model while the form is
		' being filled, although nothing is stored then.
		If vrmInit Then Exit Sub
		
		' METHODE stores the zero-based combo index directly.
		vrgSections(cmbIndex).METHODE = cmbCalModels(cmbIndex).SelectedIndex
		If Not vrmChanged Then vrmChanged = True
	End Sub
	
	Private Sub cmbDampTYP_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmbDampTYP1.SelectedIndexChanged, cmbDampTYP2.SelectedIndexChanged, cmbDampTYP3.SelectedIndexChanged, cmbDampTYP4.SelectedIndexChanged
		Dim cmbIndex As Integer
		
		cmbIndex = System.Array.IndexOf(cmbDampTYPS, eventSender)
		
		' Damping time can only be edited when a damping type other than entry 0 is selected.
		Select Case cmbDampTYPS(cmbIndex).SelectedIndex
			Case 0
				txtDamp_TIME(cmbIndex).Enabled = False
			Case Else
				txtDamp_TIME(cmbIndex).Enabled = True
		End Select
		
		' Like the model combo, the enabled state is updated even during initialization, but the
		' type is not stored then.
		If vrmInit Then Exit Sub
		vrgSections(cmbIndex).DAMPS.TYP = cmbDampTYPS(cmbIndex).SelectedIndex
		If Not vrmChanged Then vrmChanged = True
		' Puts message 68 from fncgGetMes into the second item of the status bar after every
		' stored damping change.
		barInfo.Items.Item(1).Text = fncgGetMes(68)
	End Sub
	
	''' <summary>
	''' The drain type controls the pipe switch-off box and the path substitution checkbox for the
	''' section at the sender's position in cmbDrainTYPS.
	''' </summary>
	Private Sub CmbDrainTYP_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmbDrainTYP1.SelectedIndexChanged, CmbDrainTYP2.SelectedIndexChanged, CmbDrainTYP3.SelectedIndexChanged, CmbDrainTYP4.SelectedIndexChanged
		Dim cmbIndex As Integer
		
		
		cmbIndex = System.Array.IndexOf(cmbDrainTYPS, eventSender)
		
		' Entries 0 and 1 keep switch-off disabled and clear path substitution in both the
		' checkbox and the record; entry 1 still lets the user re-check it. Entries 2 and 3 enable
		' both and keep the current check state.
		Select Case cmbDrainTYPS(cmbIndex).SelectedIndex
			Case 0
				txtPIPE_SWITCH_OFF(cmbIndex).Enabled = False
				chkPATHSUBSTITUTION(cmbIndex).Enabled = False
				chkPATHSUBSTITUTION(cmbIndex).CheckState = System.Windows.Forms.CheckState.Unchecked
				' This record write happens before the vrmInit guard, so it also takes effect
				' while the form is being filled.
				vrgSections(cmbIndex).PATHSUBSTITUTION = 0
			Case 1
				txtPIPE_SWITCH_OFF(cmbIndex).Enabled = False
				chkPATHSUBSTITUTION(cmbIndex).Enabled = True
				chkPATHSUBSTITUTION(cmbIndex).CheckState = System.Windows.Forms.CheckState.Unchecked
				vrgSections(cmbIndex).PATHSUBSTITUTION = 0
			Case 2, 3
				txtPIPE_SWITCH_OFF(cmbIndex).Enabled = True
				chkPATHSUBSTITUTION(cmbIndex).Enabled = True
				
		End Select
		
		If vrmInit Then Exit Sub
		' When this returns False, the drain type is not stored and the changed flag is not set,
		' but the resets above have already been applied.
		If fnclManageDrainFormSelection(cmbIndex) = False Then Exit Sub
		vrgSections(cmbIndex).TYP = cmbDrainTYPS(cmbIndex).SelectedIndex
		If Not vrmChanged Then vrmChanged = True
	End Sub
	
	''' <summary>
	''' Maps the sender's position in cmbGeometryTYPS to a section and stores the geometry only when
	''' the same drain-form check used by the drain combo passes.
	''' </summary>
	Private Sub cmbGeometryTYP_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmbGeometryTYP1.SelectedValueChanged, cmbGeometryTYP2.SelectedIndexChanged, cmbGeometryTYP3.SelectedIndexChanged, cmbGeometryTYP4.SelectedIndexChanged
		Dim cmbIndex As Integer
		Dim LimIndex As Short
		
		cmbIndex = System.Array.IndexOf(cmbGeometryTYPS, eventSender)
		
		If vrmInit Then Exit Sub
		
		If fnclManageDrainFormSelection(cmbIndex) = False Then Exit Sub
		' E_TYP is one-based, unlike the other stored combo indices: combo entry 0 is stored as 1
		' and entry 2 as 3.
		vrgSections(cmbIndex).E_TYP = cmbGeometryTYPS(cmbIndex).SelectedIndex + 1
		If Not vrmChanged Then vrmChanged = True
		
		' Runs the same PIPE_SWITCH_OFF limit check the box gets on Leave right after the geometry
		' is stored, without waiting for that box to lose focus.
		LimIndex = fncgGetLimitIndex("PIPE_SWITCH_OFF")
		fncgCheckLimits(LimIndex, txtPIPE_SWITCH_OFF(cmbIndex), False)
	End Sub
	
	
	
	Private Sub _fraPathSelect_0_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _fraPathSelect_0.Enter
		
	End Sub
	
	Private Sub _chkPATH_1_10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _chkPATH_1_10.CheckedChanged
		
	End Sub
	
	
	Private Sub _lblLOWFLOWCUTOFF_0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _lblLOWFLOWCUTOFF_0.Click
		
	End Sub
	
	Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
		
	End Sub
	
	
	Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
		
	End Sub
	
	Private Sub _cmdShowPathParam_0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _cmdShowPathParam_0.Click
		
	End Sub
End Class
