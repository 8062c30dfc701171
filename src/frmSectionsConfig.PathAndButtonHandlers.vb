' Event handlers for a form that configures four sections, one tab page each. They keep the
' section data in vrgSections in step with the controls. The input and path check-box handlers
' work on four parallel box arrays. They let one number be claimed by only one of the four arrays,
' and they rebuild the current section's compacted INPUTS or PATHS table. Combo handlers enable
' fields to suit the chosen method or type. Buttons open modal dialogs and pick up their edits
' through chkChanged. The shared flag vrmInit suppresses data writes and change marking while the
' form is being filled. vrmChanged records unsaved edits until OK saves them.
Partial Friend Class frmSectionsConfig
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Raised for every box in the chkINP_3 array, including when code sets its CheckState, so
	''' loading the form passes through here too.
	''' </summary>
	Private Sub chkINP_3_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkINP_3.CheckStateChanged
		Dim Index As Short = chkINP_3.GetIndex(eventSender)
		Dim vntInp As String
		Dim i As Short
		Dim j As Short

		' Label text is the one-based input number, e.g. Index 4 gives "5". Trim strips the
		' leading space that Str puts before a positive number.
		vntInp = Trim(Str(Index + 1))

		' Checking claims this input number for the third array. The boxes with the same index in
		' the other three arrays are blanked, disabled and hidden, so they cannot claim it as
		' well.
		If chkINP_3(Index).CheckState = CheckState.Checked Then
			chkINP_1(Index).BackColor = ColorTranslator.FromOle(&HFB902)
			chkINP_1(Index).Text = ""
			chkINP_1(Index).Enabled = False
			chkINP_1(Index).Visible = False

			chkINP_2(Index).BackColor = ColorTranslator.FromOle(&H8080FF)
			chkINP_2(Index).Text = ""
			chkINP_2(Index).Enabled = False
			chkINP_2(Index).Visible = False

			chkINP_3(Index).BackColor = ColorTranslator.FromOle(&H8080FF)
			chkINP_3(Index).Text = vntInp
			chkINP_3(Index).Enabled = True
			chkINP_3(Index).Visible = True

			chkINP_4(Index).BackColor = ColorTranslator.FromOle(&H8080FF)
			chkINP_4(Index).Text = ""
			chkINP_4(Index).Enabled = False
			chkINP_4(Index).Visible = False
		Else
			chkINP_1(Index).BackColor = ColorTranslator.FromOle(&HA1A1A1)
			chkINP_1(Index).Text = vntInp
			chkINP_1(Index).Enabled = True
			chkINP_1(Index).Visible = True

			chkINP_2(Index).BackColor = ColorTranslator.FromOle(&HA1A1A1)
			chkINP_2(Index).Text = vntInp
			chkINP_2(Index).Enabled = True
			chkINP_2(Index).Visible = True

			chkINP_3(Index).BackColor = ColorTranslator.FromOle(&HA1A1A1)
			chkINP_3(Index).Text = vntInp
			chkINP_3(Index).Enabled = True
			chkINP_3(Index).Visible = True

			chkINP_4(Index).BackColor = ColorTranslator.FromOle(&HA1A1A1)
			chkINP_4(Index).Text = vntInp
			chkINP_4(Index).Enabled = True
			chkINP_4(Index).Visible = True
		End If

		' The data table is only touched after loading, so filling the controls from vrgSections
		' cannot overwrite that data or mark the form dirty.
		If vrmInit = False Then
			' All 32 slots are marked unused first. INPNum is not cleared, so slots at or beyond
			' InpCOUNT may hold stale numbers, and readers must rely on InpInUse and InpCOUNT.
			For i = 0 To 31
				vrgSections(vrgCurSection).INPUTS(i).InpInUse = 0
			Next 

			' Checked boxes are packed into the first slots in box order. For example, with boxes
			' 1 and 4 checked, INPUTS(0).INPNum becomes 2, INPUTS(1).INPNum becomes 5, and
			' InpCOUNT becomes 2.
			j = 0
			For i = 0 To chkINP_3.Count() - 1
				If chkINP_3(i).CheckState = CheckState.Checked Then
					vrgSections(vrgCurSection).INPUTS(j).InpInUse = 1
					vrgSections(vrgCurSection).INPUTS(j).INPNum = i + 1
					j = j + 1
				End If
			Next 
			vrgSections(vrgCurSection).InpCOUNT = j
			vrmChanged = True
		End If
	End Sub

	''' <summary>
	''' Mirror of the chkINP_3 handler for the fourth array. A checked box keeps its number, and the
	''' same index in arrays one to three is hidden.
	''' </summary>
	Private Sub chkINP_4_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkINP_4.CheckStateChanged
		Dim Index As Short = chkINP_4.GetIndex(eventSender)
		Dim vntInp As String
		Dim i As Short
		Dim j As Short

		vntInp = Trim(Str(Index + 1))

		If chkINP_4(Index).CheckState = CheckState.Checked Then
			chkINP_1(Index).BackColor = ColorTranslator.FromOle(&HFB902)
			chkINP_1(Index).Text = ""
			chkINP_1(Index).Enabled = False
			chkINP_1(Index).Visible = False

			chkINP_2(Index).BackColor = ColorTranslator.FromOle(&H8080FF)
			chkINP_2(Index).Text = ""
			chkINP_2(Index).Enabled = False
			chkINP_2(Index).Visible = False

			chkINP_3(Index).BackColor = ColorTranslator.FromOle(&H8080FF)
			chkINP_3(Index).Text = ""
			chkINP_3(Index).Enabled = False
			chkINP_3(Index).Visible = False

			chkINP_4(Index).BackColor = ColorTranslator.FromOle(&H8080FF)
			chkINP_4(Index).Text = vntInp
			chkINP_4(Index).Enabled = True
			chkINP_4(Index).Visible = True
		Else
			chkINP_1(Index).BackColor = ColorTranslator.FromOle(&HA1A1A1)
			chkINP_1(Index).Text = vntInp
			chkINP_1(Index).Enabled = True
			chkINP_1(Index).Visible = True

			chkINP_2(Index).BackColor = ColorTranslator.FromOle(&HA1A1A1)
			chkINP_2(Index).Text = vntInp
			chkINP_2(Index).Enabled = True
			chkINP_2(Index).Visible = True

			chkINP_3(Index).BackColor = ColorTranslator.FromOle(&HA1A1A1)
			chkINP_3(Index).Text = vntInp
			chkINP_3(Index).Enabled = True
			chkINP_3(Index).Visible = True

			chkINP_4(Index).BackColor = ColorTranslator.FromOle(&HA1A1A1)
			chkINP_4(Index).Text = vntInp
			chkINP_4(Index).Enabled = True
			chkINP_4(Index).Visible = True
		End If

		' Same clear-then-compact rebuild as above, driven by the chkINP_4 states. The result goes
		' into the current section, not into a section picked by Index.
		If vrmInit = False Then
			For i = 0 To 31
				vrgSections(vrgCurSection).INPUTS(i).InpInUse = 0
			Next 

			j = 0
			For i = 0 To chkINP_4.Count() - 1
				If chkINP_4(i).CheckState = CheckState.Checked Then
					vrgSections(vrgCurSection).INPUTS(j).InpInUse = 1
					vrgSections(vrgCurSection).INPUTS(j).INPNum = i + 1
					j = j + 1
				End If
			Next 
			vrgSections(vrgCurSection).InpCOUNT = j
			vrmChanged = True
		End If
	End Sub

	''' <summary>
	''' Here Index picks the section itself, and the data goes to vrgSections(Index) rather than
	''' vrgCurSection.
	''' </summary>
	Private Sub chkManningENABLED_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkManningENABLED.CheckStateChanged
		Dim Index As Short = chkManningENABLED.GetIndex(eventSender)

		If vrmInit = False Then
			' Manning values and the individual curve are kept exclusive. Enabling Manning
			' unchecks the curve box and disables its button.
			If chkManningENABLED(Index).CheckState = CheckState.Checked Then
				txtManningH_MAX(Index).Enabled = True
				chkIndividualCurve(Index).CheckState = CheckState.Unchecked
				cmdSetManningValues(Index).Enabled = True
				cmdSetCurveValues(Index).Enabled = False
				vrgSections(Index).MANNINGS.M_ENABLED = 1
				vrmChanged = True
			Else
				txtManningH_MAX(Index).Enabled = False
				cmdSetManningValues(Index).Enabled = False
				vrgSections(Index).MANNINGS.M_ENABLED = 0
				vrmChanged = True
			End If
		End If
	End Sub

	''' <summary>
	''' Path counterpart of the input handlers. Path boxes have four arrays too, and the checked box
	''' here is drawn in a color different from the one used for the hidden siblings.
	''' </summary>
	Private Sub chkPATH_1_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkPATH_1.CheckStateChanged
		Dim Index As Short = chkPATH_1.GetIndex(eventSender)
		Dim vntPath As String
		Dim i As Short
		Dim j As Short

		vntPath = Trim(Str(Index + 1))

		' The number at this index is claimed by the first path array, and the other three path
		' boxes at the same index are hidden.
		If chkPATH_1(Index).CheckState = CheckState.Checked Then
			chkPATH_1(Index).BackColor = ColorTranslator.FromOle(&HFB902)
			chkPATH_1(Index).Text = vntPath
			chkPATH_1(Index).Enabled = True
			chkPATH_1(Index).Visible = True

			chkPATH_2(Index).BackColor = ColorTranslator.FromOle(&H8080FF)
			chkPATH_2(Index).Text = ""

			chkPATH_2(Index).Enabled = False
			chkPATH_2(Index).Visible = False

			chkPATH_3(Index).BackColor = ColorTranslator.FromOle(&H8080FF)
			chkPATH_3(Index).Text = ""

			chkPATH_3(Index).Enabled = False
			chkPATH_3(Index).Visible = False

			chkPATH_4(Index).BackColor = ColorTranslator.FromOle(&H8080FF)
			chkPATH_4(Index).Text = ""

			chkPATH_4(Index).Enabled = False
			chkPATH_4(Index).Visible = False
		Else
			chkPATH_1(Index).BackColor = ColorTranslator.FromOle(&HA1A1A1)
			chkPATH_1(Index).Text = vntPath
			chkPATH_1(Index).Enabled = True
			chkPATH_1(Index).Visible = True

			chkPATH_2(Index).BackColor = ColorTranslator.FromOle(&HA1A1A1)
			chkPATH_2(Index).Text = vntPath
			chkPATH_2(Index).Enabled = True
			chkPATH_2(Index).Visible = True

			chkPATH_3(Index).BackColor = ColorTranslator.FromOle(&HA1A1A1)
			chkPATH_3(Index).Text = vntPath
			chkPATH_3(Index).Enabled = True
			chkPATH_3(Index).Visible = True

			chkPATH_4(Index).BackColor = ColorTranslator.FromOle(&HA1A1A1)
			chkPATH_4(Index).Text = vntPath
			chkPATH_4(Index).Enabled = True
			chkPATH_4(Index).Visible = True
		End If

		' Path tables have 16 slots, half the input count. They are cleared and compacted the same
		' way: checked paths 3 and 7 give PATHS(0).PathNUM = 3, PATHS(1).PathNUM = 7 and PathCOUNT
		' = 2.
		If vrmInit = False Then
			For i = 0 To 15
				vrgSections(vrgCurSection).PATHS(i).PathInUse = 0
			Next 

			j = 0
			For i = 0 To chkPATH_1.Count() - 1
				If chkPATH_1(i).CheckState = CheckState.Checked Then
					vrgSections(vrgCurSection).PATHS(j).PathInUse = 1
					vrgSections(vrgCurSection).PATHS(j).PathNUM = i + 1
					j = j + 1
				End If
			Next 
			vrgSections(vrgCurSection).PathCOUNT = j
			vrmChanged = True
		End If
	End Sub

	''' <summary>
	''' Same claim-and-release logic as chkPATH_1, with the second path array as the owner.
	''' </summary>
	Private Sub chkPATH_2_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkPATH_2.CheckStateChanged
		Dim Index As Short = chkPATH_2.GetIndex(eventSender)
		Dim vntPath As String
		Dim i As Short
		Dim j As Short

		vntPath = Trim(Str(Index + 1))

		If chkPATH_2(Index).CheckState = CheckState.Checked Then
			chkPATH_1(Index).BackColor = ColorTranslator.FromOle(&H8080FF)
			chkPATH_1(Index).Text = ""
			chkPATH_1(Index).Enabled = False
			chkPATH_1(Index).Visible = False

			chkPATH_2(Index).BackColor = ColorTranslator.FromOle(&HFB902)
			chkPATH_2(Index).Text = vntPath
			chkPATH_2(Index).Enabled = True
			chkPATH_2(Index).Visible = True

			chkPATH_3(Index).BackColor = ColorTranslator.FromOle(&H8080FF)
			chkPATH_3(Index).Text = ""
			chkPATH_3(Index).Enabled = False
			chkPATH_3(Index).Visible = False

			chkPATH_4(Index).BackColor = ColorTranslator.FromOle(&H8080FF)
			chkPATH_4(Index).Text = ""
			chkPATH_4(Index).Enabled = False
			chkPATH_4(Index).Visible = False
		Else
			chkPATH_1(Index).BackColor = ColorTranslator.FromOle(&HA1A1A1)
			chkPATH_1(Index).Text = vntPath
			chkPATH_1(Index).Enabled = True
			chkPATH_1(Index).Visible = True

			chkPATH_2(Index).BackColor = ColorTranslator.FromOle(&HA1A1A1)
			chkPATH_2(Index).Text = vntPath
			chkPATH_2(Index).Enabled = True
			chkPATH_2(Index).Visible = True

			chkPATH_3(Index).BackColor = ColorTranslator.FromOle(&HA1A1A1)
			chkPATH_3(Index).Text = vntPath
			chkPATH_3(Index).Enabled = True
			chkPATH_3(Index).Visible = True

			chkPATH_4(Index).BackColor = ColorTranslator.FromOle(&HA1A1A1)
			chkPATH_4(Index).Text = vntPath
			chkPATH_4(Index).Enabled = True
			chkPATH_4(Index).Visible = True
		End If

		' Only chkPATH_2 states feed the rebuilt PATHS table of the current section.
		If vrmInit = False Then
			For i = 0 To 15
				vrgSections(vrgCurSection).PATHS(i).PathInUse = 0
			Next 

			j = 0
			For i = 0 To chkPATH_2.Count() - 1
				If chkPATH_2(i).CheckState = CheckState.Checked Then
					vrgSections(vrgCurSection).PATHS(j).PathInUse = 1
					vrgSections(vrgCurSection).PATHS(j).PathNUM = i + 1
					j = j + 1
				End If
			Next 
			vrgSections(vrgCurSection).PathCOUNT = j
			vrmChanged = True
		End If
	End Sub

	''' <summary>
	''' Same claim-and-release logic, with the third path array as the owner.
	''' </summary>
	Private Sub chkPATH_3_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkPATH_3.CheckStateChanged
		Dim Index As Short = chkPATH_3.GetIndex(eventSender)
		Dim vntPath As String
		Dim i As Short
		Dim j As Short

		vntPath = Trim(Str(Index + 1))

		If chkPATH_3(Index).CheckState = CheckState.Checked Then
			chkPATH_1(Index).BackColor = ColorTranslator.FromOle(&H8080FF)
			chkPATH_1(Index).Text = ""
			chkPATH_1(Index).Enabled = False
			chkPATH_1(Index).Visible = False

			chkPATH_2(Index).BackColor = ColorTranslator.FromOle(&H8080FF)
			chkPATH_2(Index).Text = ""
			chkPATH_2(Index).Enabled = False
			chkPATH_2(Index).Visible = False

			chkPATH_3(Index).BackColor = ColorTranslator.FromOle(&HFB902)
			chkPATH_3(Index).Text = vntPath
			chkPATH_3(Index).Enabled = True
			chkPATH_3(Index).Visible = True

			chkPATH_4(Index).BackColor = ColorTranslator.FromOle(&H8080FF)
			chkPATH_4(Index).Text = ""
			chkPATH_4(Index).Enabled = False
			chkPATH_4(Index).Visible = False
		Else
			chkPATH_1(Index).BackColor = ColorTranslator.FromOle(&HA1A1A1)
			chkPATH_1(Index).Text = vntPath
			chkPATH_1(Index).Enabled = True
			chkPATH_1(Index).Visible = True

			chkPATH_2(Index).BackColor = ColorTranslator.FromOle(&HA1A1A1)
			chkPATH_2(Index).Text = vntPath
			chkPATH_2(Index).Enabled = True
			chkPATH_2(Index).Visible = True

			chkPATH_3(Index).BackColor = ColorTranslator.FromOle(&HA1A1A1)
			chkPATH_3(Index).Text = vntPath
			chkPATH_3(Index).Enabled = True
			chkPATH_3(Index).Visible = True

			chkPATH_4(Index).BackColor = ColorTranslator.FromOle(&HA1A1A1)
			chkPATH_4(Index).Text = vntPath
			chkPATH_4(Index).Enabled = True
			chkPATH_4(Index).Visible = True
		End If

		' Only chkPATH_3 states feed the rebuilt PATHS table of the current section.
		If vrmInit = False Then
			For i = 0 To 15
				vrgSections(vrgCurSection).PATHS(i).PathInUse = 0
			Next 

			j = 0
			For i = 0 To chkPATH_3.Count() - 1
				If chkPATH_3(i).CheckState = CheckState.Checked Then
					vrgSections(vrgCurSection).PATHS(j).PathInUse = 1
					vrgSections(vrgCurSection).PATHS(j).PathNUM = i + 1
					j = j + 1
				End If
			Next 
			vrgSections(vrgCurSection).PathCOUNT = j
			vrmChanged = True
		End If
	End Sub

	''' <summary>
	''' Same claim-and-release logic, with the fourth path array as the owner.
	''' </summary>
	Private Sub chkPATH_4_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkPATH_4.CheckStateChanged
		Dim Index As Short = chkPATH_4.GetIndex(eventSender)
		Dim vntPath As String
		Dim i As Short
		Dim j As Short

		vntPath = Trim(Str(Index + 1))

		If chkPATH_4(Index).CheckState = CheckState.Checked Then
			chkPATH_1(Index).BackColor = ColorTranslator.FromOle(&H8080FF)
			chkPATH_1(Index).Text = ""
			chkPATH_1(Index).Enabled = False
			chkPATH_1(Index).Visible = False

			chkPATH_2(Index).BackColor = ColorTranslator.FromOle(&H8080FF)
			chkPATH_2(Index).Text = ""
			chkPATH_2(Index).Enabled = False
			chkPATH_2(Index).Visible = False

			chkPATH_3(Index).BackColor = ColorTranslator.FromOle(&H8080FF)
			chkPATH_3(Index).Text = ""
			chkPATH_3(Index).Enabled = False
			chkPATH_3(Index).Visible = False

			chkPATH_4(Index).BackColor = ColorTranslator.FromOle(&HFB902)
			chkPATH_4(Index).Text = vntPath
			chkPATH_4(Index).Enabled = True
			chkPATH_4(Index).Visible = True
		Else
			chkPATH_1(Index).BackColor = ColorTranslator.FromOle(&HA1A1A1)
			chkPATH_1(Index).Text = vntPath
			chkPATH_1(Index).Enabled = True
			chkPATH_1(Index).Visible = True

			chkPATH_2(Index).BackColor = ColorTranslator.FromOle(&HA1A1A1)
			chkPATH_2(Index).Text = vntPath
			chkPATH_2(Index).Enabled = True
			chkPATH_2(Index).Visible = True

			chkPATH_3(Index).BackColor = ColorTranslator.FromOle(&HA1A1A1)
			chkPATH_3(Index).Text = vntPath
			chkPATH_3(Index).Enabled = True
			chkPATH_3(Index).Visible = True

			chkPATH_4(Index).BackColor = ColorTranslator.FromOle(&HA1A1A1)
			chkPATH_4(Index).Text = vntPath
			chkPATH_4(Index).Enabled = True
			chkPATH_4(Index).Visible = True
		End If

		' Only chkPATH_4 states feed the rebuilt PATHS table of the current section.
		If vrmInit = False Then
			For i = 0 To 15
				vrgSections(vrgCurSection).PATHS(i).PathInUse = 0
			Next 

			j = 0
			For i = 0 To chkPATH_4.Count() - 1
				If chkPATH_4(i).CheckState = CheckState.Checked Then
					vrgSections(vrgCurSection).PATHS(j).PathInUse = 1
					vrgSections(vrgCurSection).PATHS(j).PathNUM = i + 1
					j = j + 1
				End If
			Next 
			vrgSections(vrgCurSection).PathCOUNT = j
			vrmChanged = True
		End If
	End Sub

	''' <summary>
	''' Index is the section index. The raw CheckState value is stored, so Unchecked is 0, Checked
	''' is 1 and Indeterminate is 2.
	''' </summary>
	Private Sub chkPATHSUBSTITUTION_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkPATHSUBSTITUTION.CheckStateChanged
		Dim Index As Short = chkPATHSUBSTITUTION.GetIndex(eventSender)

		If vrmInit = False Then
			' This also runs when cmbSectionTYP_Click unchecks the box after loading. In that case
			' it writes 0 and marks the form changed.
			vrgSections(Index).PATHSUBSTITUTION = chkPATHSUBSTITUTION(Index).CheckState
			vrmChanged = True
		End If
	End Sub

	''' <summary>
	''' Stores the raw CheckState of the spline correction box for section Index, with the same
	''' 0/1/2 values as above.
	''' </summary>
	Private Sub chkSPLINE_CORR_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSPLINE_CORR.CheckStateChanged
		Dim Index As Short = chkSPLINE_CORR.GetIndex(eventSender)

		If vrmInit = False Then
			vrgSections(Index).SPLINE_CORR = chkSPLINE_CORR(Index).CheckState
			vrmChanged = True
		End If
	End Sub

	''' <summary>
	''' Nothing happens while loading. After that, the change flag is set only when
	''' fnclManageDrainFormSelection accepts the selection.
	''' </summary>
	Private Sub cmbGeometryTYP_Click(ByRef Index As Short)

		If vrmInit = True Then Return
		If fnclManageDrainFormSelection(Index) = False Then Exit Sub
		vrmChanged = True
	End Sub

	''' <summary>
	''' Index selects both the combo in cmbMediumTYPS and the section, so InitializeControls must
	''' have filled that array first.
	''' </summary>
	Private Sub cmbMediumTYP_Click(ByVal Index As Integer)
		If vrmInit = False Then
			' The list position itself is stored as the medium type.
			vrgSections(Index).MEDIUM.TYP = cmbMediumTYPS(Index).SelectedIndex()

			' Picking a medium overwrites both text boxes with fixed defaults, discarding any
			' values the user typed. The numbers are converted to text on assignment.
			If cmbMediumTYPS(Index).SelectedIndex = 0 Then
				'water
				txtMediumVSL(Index).Text = 1480
				txtMediumVISC(Index).Text = 1
			Else
				'spez. Gewicht
				txtMediumVSL(Index).Text = 100
				txtMediumVISC(Index).Text = 1
			End If
			vrmChanged = True
		End If
	End Sub

	''' <summary>
	''' Which section fields take input depends on the chosen calculation model. For example, model
	''' 2 enables only the two mean-section fields.
	''' </summary>
	Private Sub cmbSectionMETHODE_Click(ByRef Index As Short)
		' The enable states are set even while loading, so a loaded section shows the right
		' fields. A selection outside 0 to 3, such as -1 for no selection, leaves them as they
		' were.
		Select Case cmbCalModels(Index).SelectedIndex
			Case 0
				'min 3 coordinates are needed
				txtMIDSECTION_KR(Index).Enabled = False
				txtMEANSECTION_KR(Index).Enabled = False
				txtMEANSECTION_KS(Index).Enabled = False
				txtSPLINE_KR(Index).Enabled = False
				chkSPLINE_CORR(Index).Enabled = False
			Case 1
				'1 coordinate x,y,zl for mid section
				txtMIDSECTION_KR(Index).Enabled = True
				txtMEANSECTION_KR(Index).Enabled = False
				txtMEANSECTION_KS(Index).Enabled = False
				txtSPLINE_KR(Index).Enabled = False
				chkSPLINE_CORR(Index).Enabled = False
			Case 2
				'interpolation between 2 measured sections
				'only 2 coordinates for edge left and edge right are needed
				txtMIDSECTION_KR(Index).Enabled = False
				txtMEANSECTION_KR(Index).Enabled = True
				txtMEANSECTION_KS(Index).Enabled = True
				txtSPLINE_KR(Index).Enabled = False
				chkSPLINE_CORR(Index).Enabled = False
			Case 3
				'max 32 coordinates are needed
				txtMIDSECTION_KR(Index).Enabled = True
				txtMEANSECTION_KR(Index).Enabled = True
				txtMEANSECTION_KS(Index).Enabled = True
				txtSPLINE_KR(Index).Enabled = True
				chkSPLINE_CORR(Index).Enabled = True
		End Select

		' Only the change flag is gated by loading.
		If vrmInit = False Then
			vrmChanged = True
		End If

	End Sub

	''' <summary>
	''' Types 0 and 1 do not allow path substitution and a switch-off value. Types 2 and 3 enable
	''' both.
	''' </summary>
	Private Sub cmbSectionTYP_Click(ByRef Index As Short)
		Select Case cmbDrainTYPS(Index).SelectedIndex
			Case 0, 1
				txtPIPE_SWITCH_OFF(Index).Enabled = False
				chkPATHSUBSTITUTION(Index).Enabled = False
				' Unchecking raises chkPATHSUBSTITUTION_CheckStateChanged. The direct data write
				' that follows runs even while loading, so the stored flag is cleared in every
				' case.
				chkPATHSUBSTITUTION(Index).CheckState = CheckState.Unchecked
				vrgSections(Index).PATHSUBSTITUTION = False
			' Re-enabling does not restore an earlier check, so the user must tick substitution
			' again.
			Case 2, 3
				txtPIPE_SWITCH_OFF(Index).Enabled = True
				chkPATHSUBSTITUTION(Index).Enabled = True
		End Select

		If vrmInit = False Then
			' When fnclManageDrainFormSelection rejects the selection, the control changes above
			' remain but the form is not marked changed.
			If fnclManageDrainFormSelection(Index) = False Then Exit Sub
			vrmChanged = True
		End If
	End Sub
	''' <summary>
	''' Closes without calling sublSaveValues. Edits already written by handlers stay in
	''' vrgSections, and vrmChanged keeps its value.
	''' </summary>
	Private Sub cmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click
		Close()
	End Sub

	''' <summary>
	''' Each dialog button follows one pattern. The child dialog reports edits by checking
	''' chkChanged on this form, and the handler turns that into vrmChanged and resets the box for
	''' the next dialog.
	''' </summary>
	Private Sub cmdDefineElevations_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDefineElevations.Click
		Dim Index As Short = cmdDefineElevations.GetIndex(eventSender)

		' Shown modally, so the check below runs only after the dialog closes.
		frmGeometry.ShowDialog()

		If Me.chkChanged.CheckState = CheckState.Checked Then
			Me.chkChanged.CheckState = CheckState.Unchecked
			vrmChanged = True
		End If
	End Sub

	''' <summary>
	''' sublSaveValues must come first, so the remaining control values are in vrgSections before
	''' the parameter file is written through the system configuration form's save handler.
	''' </summary>
	Private Sub cmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOK.Click
		sublSaveValues()

		frmSystemConfig.mnuParamFileSave_Click(Nothing, New System.EventArgs())
		' Cleared only after the save call returns, because the data is then stored.
		vrmChanged = False
		Close()
	End Sub

	''' <summary>
	''' Opens the shared default instance of frmIndividualCurve, so state kept on that form survives
	''' between openings.
	''' </summary>
	Private Sub cmdSetCurveValues_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetCurveValues.Click
		Dim Index As Short = cmdSetCurveValues.GetIndex(eventSender)

		frmIndividualCurve.ShowDialog()

		If Me.chkChanged.CheckState = CheckState.Checked Then
			Me.chkChanged.CheckState = CheckState.Unchecked
			vrmChanged = True
		End If
	End Sub

	Private Sub cmdSetManningValues_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetManningValues.Click
		Dim Index As Short = cmdSetManningValues.GetIndex(eventSender)
		' A fresh instance is created on each click, so no state is carried over from an earlier
		' opening.
		Dim ManningStrickler As New frmManningStrickler
		ManningStrickler.ShowDialog()

		If Me.chkChanged.CheckState = CheckState.Checked Then
			Me.chkChanged.CheckState = CheckState.Unchecked
			vrmChanged = True
		End If

	End Sub

	''' <summary>
	''' The analog output dialog opens only if the section has at least one analog output. The
	''' chkChanged check runs either way.
	''' </summary>
	Private Sub cmdShowAOutParam_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdShowAOutParam.Click
		Dim Index As Short = cmdShowAOutParam.GetIndex(eventSender)

		If vrgSections(Index).AOutCOUNT > 0 Then
			frmAOutConfig.ShowDialog()
		End If

		If Me.chkChanged.CheckState = CheckState.Checked Then
			Me.chkChanged.CheckState = CheckState.Unchecked
			vrmChanged = True
		End If
	End Sub

	''' <summary>
	''' Same guard for digital outputs, using DOutCOUNT.
	''' </summary>
	Private Sub cmdShowDOutParam_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdShowDOutParam.Click
		Dim Index As Short = cmdShowDOutParam.GetIndex(eventSender)

		If vrgSections(Index).DOutCOUNT > 0 Then
			frmDOutConfig.ShowDialog()
		End If

		If Me.chkChanged.CheckState = CheckState.Checked Then
			Me.chkChanged.CheckState = CheckState.Unchecked
			vrmChanged = True
		End If
	End Sub

	''' <summary>
	''' Same guard for inputs. InpCOUNT is the count the input check-box handlers store when they
	''' rebuild the table.
	''' </summary>
	Private Sub cmdShowInpParam_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdShowInpParam.Click
		Dim Index As Short = cmdShowInpParam.GetIndex(eventSender)

		If vrgSections(Index).InpCOUNT > 0 Then
			frmInputIOConfig.ShowDialog()
		End If

		If Me.chkChanged.CheckState = CheckState.Checked Then
			Me.chkChanged.CheckState = CheckState.Unchecked
			vrmChanged = True
		End If
	End Sub

	''' <summary>
	''' Same guard for paths. PathCOUNT is set by the path check-box rebuilds, so a section with no
	''' checked paths opens no dialog.
	''' </summary>
	Private Sub cmdShowPathParam_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdShowPathParam.Click
		Dim Index As Short = cmdShowPathParam.GetIndex(eventSender)

		If vrgSections(Index).PathCOUNT > 0 Then
			Dim PathConfig As New frmPathConfig
			' Only the German caption is set here. Other languages keep the caption defined by
			' frmPathConfig.
			If vrgCurLang = "GERMAN" Then PathConfig.copyPathSettings.Text = "Einstellungen für alle Pfade übernehmen"
			PathConfig.ShowDialog()
		End If
		If Me.chkChanged.CheckState = CheckState.Checked Then
			Me.chkChanged.CheckState = CheckState.Unchecked
			vrmChanged = True
		End If
	End Sub

	''' <summary>
	''' Maps designer controls into arrays indexed 0 to 3, one per tab page. The combo handlers look
	''' up cmbDrainTYPS, cmbMediumTYPS and cmbCalModels by section index, so this must run before
	''' any of them fire.
	''' </summary>
	Private Sub InitializeControls()
		Dim i As Integer

		tabSwitchSectionsPages(0) = _tabSwitchSections_TabPage0
		tabSwitchSectionsPages(1) = _tabSwitchSections_TabPage1
		tabSwitchSectionsPages(2) = _tabSwitchSections_TabPage2
		tabSwitchSectionsPages(3) = _tabSwitchSections_TabPage3

		cmbDrainTYPS(0) = CmbDrainTYP1
		cmbDrainTYPS(1) = CmbDrainTYP2
		cmbDrainTYPS(2) = CmbDrainTYP3
		cmbDrainTYPS(3) = CmbDrainTYP4

		cmbGeometryTYPS(0) = cmbGeometryTYP1
		cmbGeometryTYPS(1) = cmbGeometryTYP2
		cmbGeometryTYPS(2) = cmbGeometryTYP3
		cmbGeometryTYPS(3) = cmbGeometryTYP4

		cmbMediumTYPS(0) = cmbMediumTYP1
		cmbMediumTYPS(1) = cmbMediumTYP2
		cmbMediumTYPS(2) = cmbMediumTYP3
		cmbMediumTYPS(3) = cmbMediumTYP4

		cmbCalModels(0) = cmbCalModel1
		cmbCalModels(1) = cmbCalModel2
		cmbCalModels(2) = cmbCalModel3
		cmbCalModels(3) = cmbCalModel4

		cmbDampTYPS(0) = cmbDampTYP1
		cmbDampTYPS(1) = cmbDampTYP2
		cmbDampTYPS(2) = cmbDampTYP3
		cmbDampTYPS(3) = cmbDampTYP4
	End Sub
End Class
