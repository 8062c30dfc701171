' Lets the user edit up to 32 switch inputs of the current section, one tab page per in-use input.
' sublUpDateObjects fills the per-input controls from vrgINPUTS. The type and constant check box
' handlers keep each input's controls in step and write edits back into vrgINPUTS. cmdOK then
' packs vrgINPUTS into vrgSections(vrgCurSection) through sublSaveValues. The vrmInit flag is
' shared: while it is True, code-driven control changes only adjust the layout and neither prompt
' nor store. vrmChanged marks unsaved edits, and level inputs share one constant held in the
' section's LevelConst and LevelConstValue.
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmInputIOConfig
	Inherits System.Windows.Forms.Form

	Private Sub sublUpDateObjects()
		Dim i, xDistance, yDistance As Short
		Dim InputTopStart As Short
		' The assignments below fire the type and check box handlers; with vrmInit True those
		' handlers only lay out controls and do not write back into vrgINPUTS or ask the user
		' anything.
		vrmInit = True

		InputTopStart = 1400

		' Picks the frame offset from the section's input count, e.g. 8 inputs give xDistance
		' 1050, so the frame top is 1400 - 1050 = 350 twips before conversion to pixels. Counts
		' below 1 or above 24 match no case and leave xDistance at 0, giving a top of 1400 twips.
		Select Case vrgSections(vrgCurSection).InpCOUNT
			Case 1 To 8
				xDistance = 1050
				yDistance = 360
			Case 9 To 16
				xDistance = 700
				yDistance = 240
			Case 17 To 24
				xDistance = 350
				yDistance = 120
			Case 35 To 32
		End Select


		' Pages are rebuilt from scratch so that only in-use inputs get a tab, and since i counts
		' upward the tabs appear in ascending input number.
		tabSwitchInputs.TabPages.Clear()

		For i = 0 To 31
			Dim Index As Short
			Index = 0
			' Looks for the in-use entry whose InpNUM is i + 1, e.g. InpNUM 3 fills tab page and
			' controls at index 2; Exit For keeps only the first such entry.
			For Index = 0 To vrgINPUTS.Length - 1
				With vrgINPUTS(Index)
					If .InpInUse = 1 Then
						If i = .InpNUM - 1 Then

							tabSwitchInputs.TabPages.Add(tabSwitchInputsArray(i))
							tabSwitchInputs.TabPages(tabSwitchInputs.TabPages.Count - 1).Text = fncgGetMes(38) & " " & Trim(Str(i + 1))

							fraDefineInput(i).Top = CInt(VB6.TwipsToPixelsY(InputTopStart - xDistance))
							fraDefineInput(i).Text = ""

							' Setting the type fires cmbInputType_SelectedIndexChanged, which lays
							' out the controls for that type; its duplicate-type check still runs
							' even though vrmInit stops it from storing.
							cmbInputType(i).SelectedIndex = .InpTYP
							' Fires chkConstantValue_CheckStateChanged, which under vrmInit only
							' switches which of constant or min/max is editable.
							chkConstantValue(i).CheckState = .InpKONSTUse
							txtTEMP_XX_KONST(i).Text = fncgAddLeftOfDec(Trim(Str(.InpKONST)))
							txtInputMIN(i).Text = fncgAddLeftOfDec(Trim(Str(.InpMIN)))
							txtInputMAX(i).Text = fncgAddLeftOfDec(Trim(Str(.InpMAX)))

							If .InpTYP = 1 Then
								txtDEFAULT_BY_ERROR(i).Visible = True
							Else
								txtDEFAULT_BY_ERROR(i).Visible = True
							End If
							txtDEFAULT_BY_ERROR(i).Text = fncgAddLeftOfDec(Trim(Str(.InpDefaultByError)))


							Exit For
						End If
					End If
				End With
			Next Index

		Next i

		' Reset only after every control is filled, so later user edits are stored and mark the
		' form changed.
		vrmInit = False
	End Sub

	''' <summary>
	''' Packs the in-use entries of vrgINPUTS (each at the slot of its number) back into the
	''' current section from index 0, in ascending input number, as the section keeps them.
	''' </summary>
	Private Sub sublSaveValues()
		Dim Index, vrlPacked As Short
		' Only slots 0 to 31 are scanned and unused ones are skipped, e.g. in-use slots 1 and 4
		' land in section entries 0 and 1.
		For Index = 0 To 31
			If vrgINPUTS(Index).InpInUse <> 1 Then Continue For
			With vrgSections(vrgCurSection).INPUTS(vrlPacked)
				' Fields are copied one by one, so a field added to the input structure needs its
				' own line here or it is lost on save.
				.InpInUse = vrgINPUTS(Index).InpInUse
				.InpKONST = vrgINPUTS(Index).InpKONST
				.InpKONSTUse = vrgINPUTS(Index).InpKONSTUse
				.InpMAX = vrgINPUTS(Index).InpMAX
				.InpMIN = vrgINPUTS(Index).InpMIN
				.INPNum = vrgINPUTS(Index).INPNum
				.InpTYP = vrgINPUTS(Index).InpTYP
				.InpLEVEL = vrgINPUTS(Index).InpLEVEL
				.InpDEADBAND = vrgINPUTS(Index).InpDEADBAND
                .InpDefaultByError = vrgINPUTS(Index).InpDefaultByError
            End With
            vrlPacked = vrlPacked + 1
        Next Index

		' Cleared because the section now holds every edit made in vrgINPUTS.
		vrmChanged = False
	End Sub

	Private Sub chkConstantValue_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkConstantValue.CheckStateChanged
		Dim index, j, ret As Short

		' The index of the sending check box is also the slot in vrgINPUTS that this handler reads
		' and writes.
		index = chkConstantValue.GetIndex(eventSender)

		' Checked makes the constant editable and locks min/max; unchecked does the reverse. This
		' runs even during init so filled controls get the right state.
		If chkConstantValue(index).CheckState = 1 Then

			txtTEMP_XX_KONST(index).Visible = True
			txtInputMIN(index).Visible = True
			txtInputMAX(index).Visible = True
			lblInputMINUnit(index).Visible = True
			lblInputMAXUnit(index).Visible = True
			lblInputMIN(index).Visible = True
			lblInputMAX(index).Visible = True

			txtTEMP_XX_KONST(index).Enabled = True
			txtInputMIN(index).Enabled = False
			txtInputMAX(index).Enabled = False
		Else

			txtTEMP_XX_KONST(index).Visible = True
			txtInputMIN(index).Visible = True
			txtInputMAX(index).Visible = True
			lblInputMINUnit(index).Visible = True
			lblInputMAXUnit(index).Visible = True
			lblInputMIN(index).Visible = True
			lblInputMAX(index).Visible = True

			txtTEMP_XX_KONST(index).Enabled = False
			txtInputMIN(index).Enabled = True
			txtInputMAX(index).Enabled = True
		End If

		If Not vrmInit Then

			' Only level inputs (type index 1) share one constant across all inputs, so only they
			' trigger the prompt.
			If chkConstantValue(index).CheckState = 1 And cmbInputType(index).SelectedIndex = 1 Then

				ret = MsgBox(fncgGetMes(159), MsgBoxStyle.YesNo, fncgGetMes(160))
				If ret = MsgBoxResult.Yes Then
					vrgSections(vrgCurSection).LevelConst = 1
					' Val reads the leading number with a period as decimal separator, e.g. "2.5"
					' gives 2.5 and an empty box gives 0.
					vrgSections(vrgCurSection).LevelConstValue = Val(txtTEMP_XX_KONST(index).Text)

					' Applies the shared constant to every in-use level input, including this one,
					' in both vrgINPUTS and the section.
					For j = 0 To 31
						If vrgINPUTS(j).InpInUse = 1 And vrgINPUTS(j).InpTYP = 1 Then
							vrgINPUTS(j).InpKONSTUse = 1
							vrgINPUTS(j).InpKONST = Val(txtTEMP_XX_KONST(index).Text)
							If j <> index Then
								' vrmInit guards the change to another box so that its handler
								' does not prompt again or recurse.
								vrmInit = True
								chkConstantValue(j).CheckState = 1
								txtTEMP_XX_KONST(j).Text = Trim(Str(vrgSections(vrgCurSection).LevelConstValue))
								vrmInit = False
							End If
						End If
					Next 

				Else
					' On No the box is set back under the guard, and the line after the branches
					' then stores 0 for this input.
					vrmInit = True
					chkConstantValue(index).CheckState = 0
					vrmInit = False
				End If

			ElseIf chkConstantValue(index).CheckState = 0 And cmbInputType(index).SelectedIndex = 1 Then
				' Unchecking one level input ends the shared constant for all level inputs in the
				' section.
				vrgSections(vrgCurSection).LevelConst = 0
				For j = 0 To 31
					If vrgINPUTS(j).InpInUse = 1 And vrgINPUTS(j).InpTYP = 1 Then
						vrgINPUTS(j).InpKONSTUse = 0
						If j <> index Then
							vrmInit = True
							chkConstantValue(j).CheckState = 0
							vrmInit = False
						End If
					End If
				Next 
			End If

			' Stored after the branches so that a refused prompt records the reverted state, not
			' the click.
			vrgINPUTS(index).InpKONSTUse = chkConstantValue(index).CheckState
			vrmChanged = True
		End If

	End Sub

	Private Sub cmbInputType_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmbInputType.SelectedIndexChanged
		Dim index, i As Short
		Dim vrlInit As Boolean

		' The index of the combo box that changed selects the matching controls and vrgINPUTS
		' slot.
		index = cmbInputType.GetIndex(eventSender)

		' Types 0 to 3 share the full layout; this also restores controls that a previous Speed
		' choice hid.
		If cmbInputType(index).SelectedIndex < 4 Then
			lblConstantValue(index).Visible = True
			chkConstantValue(index).Visible = True
			lblCTEMP_XX_KONST(index).Visible = True
			txtTEMP_XX_KONST(index).Visible = True
			lblDEFAULT_BY_ERROR(index).Visible = True

			txtDEFAULT_BY_ERROR(index).Visible = True

			lblInputMIN(index).Visible = True
			txtInputMIN(index).Visible = True
			lblInputMINUnit(index).Visible = True
			lblInputMAX(index).Visible = True
			txtInputMAX(index).Visible = True
			lblInputMAXUnit(index).Visible = True
			cmdSpeedSensorConf(index).Visible = False
		End If

		If cmbInputType(index).SelectedIndex = 1 Then
			txtDEFAULT_BY_ERROR(index).Visible = True
		Else
			txtDEFAULT_BY_ERROR(index).Visible = True
		End If


		Select Case cmbInputType(index).SelectedIndex

			Case 0 '****************************************** NKey ******************************************
				lblInputMINUnit(index).Text = ""
				lblInputMAXUnit(index).Text = ""

				chkConstantValue(index).Enabled = False
				txtTEMP_XX_KONST(index).Enabled = False
				txtDEFAULT_BY_ERROR(index).Enabled = False
				txtDEFAULT_BY_ERROR(index).Visible = True
				txtInputMIN(index).Enabled = False
				txtInputMAX(index).Enabled = False

			Case 1 '****************************************** Level ******************************************

				' Check for double Level Input defs.

				For i = 0 To 31
					' Scans all 32 combo boxes, not just those on shown tabs. On a second level
					' input it warns and sets this box back to 0, which fires the handler again as
					' type 0 and, outside init, stores 0 in vrgINPUTS.
					If i <> index Then
						If cmbInputType(i).SelectedIndex = 1 Then
							MsgBox(fncgGetMes(197) & vbCr & fncgGetMes(39) & " " & Trim(Str(i + 1)) & " - " & fncgGetMes(40) & " " & Trim(Str(vrgINPUTS(i).INPNum)) & vbCr & fncgGetMes(198), MsgBoxStyle.Exclamation, Nothing)
							cmbInputType(index).SelectedIndex = 0
							Exit Sub
						End If
					End If
				Next i


				lblInputMINUnit(index).Text = "m"
				lblInputMAXUnit(index).Text = "m"

				lblCTEMP_XX_KONST(index).Text = fncgGetMes(152)
				' A newly chosen level input takes the shared constant. vrmInit keeps the check
				' box handler from prompting, and goes back to its value before, so a fill by
				' sublUpDateObjects stays guarded.
				If vrgSections(vrgCurSection).LevelConst = 1 Then
					vrlInit = vrmInit
					vrmInit = True
					chkConstantValue(index).CheckState = 1
                    txtTEMP_XX_KONST(index).Text = Trim(Str(vrgSections(vrgCurSection).LevelConstValue))
					vrmInit = vrlInit
				End If

				' Everything is enabled first, then narrowed by the check state below, the same
				' split the check box handler applies.
				chkConstantValue(index).Enabled = True
                txtTEMP_XX_KONST(index).Enabled = True
                txtDEFAULT_BY_ERROR(index).Enabled = True
                txtInputMIN(index).Enabled = True
                txtInputMAX(index).Enabled = True

				If chkConstantValue(index).CheckState = 1 Then
                    txtTEMP_XX_KONST(index).Visible = True
                    txtInputMIN(index).Visible = True
                    txtInputMAX(index).Visible = True
                    lblInputMINUnit(index).Visible = True
                    lblInputMAXUnit(index).Visible = True
                    lblInputMIN(index).Visible = True
                    lblInputMAX(index).Visible = True

                    txtTEMP_XX_KONST(index).Enabled = True
                    txtInputMIN(index).Enabled = False
                    txtInputMAX(index).Enabled = False
                Else
                    txtTEMP_XX_KONST(index).Visible = True
                    txtInputMIN(index).Visible = True
                    txtInputMAX(index).Visible = True
                    lblInputMINUnit(index).Visible = True
                    lblInputMAXUnit(index).Visible = True
                    lblInputMIN(index).Visible = True
                    lblInputMAX(index).Visible = True

                    txtTEMP_XX_KONST(index).Enabled = False
                    txtInputMIN(index).Enabled = True
                    txtInputMAX(index).Enabled = True
                End If


			Case 2 '****************************************** Temperature ******************************************

				' Check for double Temperature Input defs.
				For i = 0 To 31
					If i <> index Then
						If cmbInputType(i).SelectedIndex = 2 Then
							MsgBox(fncgGetMes(141) & vbCr & fncgGetMes(39) & " " & Trim(Str(i + 1)) & " - " & fncgGetMes(40) & " " & Trim(Str(vrgINPUTS(i).INPNum)) & vbCr & fncgGetMes(142), MsgBoxStyle.Exclamation, Nothing)
							cmbInputType(index).SelectedIndex = 0
							Exit Sub
						End If
					End If
				Next i

				lblInputMINUnit(index).Text = "°C"
				lblInputMAXUnit(index).Text = "°C"

				lblCTEMP_XX_KONST(index).Text = fncgGetMes(151)
				' Temperature and pressure inputs take no constant or error value here, only min
				' and max.
				chkConstantValue(index).Enabled = False
				txtTEMP_XX_KONST(index).Enabled = False
				txtDEFAULT_BY_ERROR(index).Enabled = False
				txtInputMIN(index).Enabled = True
				txtInputMAX(index).Enabled = True

			Case 3 '****************************************** Pressure ******************************************
				' Check for double Pressure Input defs.
				For i = 0 To 31
					If i <> index Then
						If cmbInputType(i).SelectedIndex = 3 Then
							MsgBox(fncgGetMes(149) & vbCr & fncgGetMes(39) & " " & Trim(Str(i + 1)) & " - " & fncgGetMes(40) & " " & Trim(Str(vrgINPUTS(i).INPNum)) & vbCr & fncgGetMes(150), MsgBoxStyle.Exclamation, Nothing)
							cmbInputType(index).SelectedIndex = 0
							Exit Sub
						End If
					End If
				Next i

				lblInputMINUnit(index).Text = "bar"
				lblInputMAXUnit(index).Text = "bar"

				lblCTEMP_XX_KONST(index).Text = fncgGetMes(153)
				chkConstantValue(index).Enabled = False
				txtTEMP_XX_KONST(index).Enabled = False
				txtDEFAULT_BY_ERROR(index).Enabled = False
				txtInputMIN(index).Enabled = True
				txtInputMAX(index).Enabled = True
			Case 4 '****************************************** Speed ******************************************
				' Check for double Speed Input defs.
				For i = 0 To 31
					If i <> index Then
						If cmbInputType(i).SelectedIndex = 4 Then
							MsgBox(fncgGetMes(197) & vbCr & fncgGetMes(39) & " " & Trim(Str(i + 1)) & " - " & fncgGetMes(40) & " " & Trim(Str(vrgINPUTS(i).INPNum)) & vbCr & fncgGetMes(198), MsgBoxStyle.Exclamation, Nothing)
							cmbInputType(index).SelectedIndex = 0
							Exit Sub
						End If
					End If
				Next i


				' A speed input hides every value control and offers only the speed sensor
				' configuration button.
				lblConstantValue(index).Visible = False
				chkConstantValue(index).Visible = False
				lblCTEMP_XX_KONST(index).Visible = False
				txtTEMP_XX_KONST(index).Visible = False
				lblDEFAULT_BY_ERROR(index).Visible = False
				txtDEFAULT_BY_ERROR(index).Visible = False
				lblInputMIN(index).Visible = False
				txtInputMIN(index).Visible = False
				lblInputMINUnit(index).Visible = False
				lblInputMAX(index).Visible = False
				txtInputMAX(index).Visible = False
				lblInputMAXUnit(index).Visible = False
				cmdSpeedSensorConf(index).Visible = True

		End Select

		' Only input 0's labels are set here, driven by input 0's type whatever index changed, and
		' for input 0 this text replaces what was set above. Any language other than "GERMAN" gets
		' English, and type 4 leaves the labels as they were.
		If vrgCurLang = "GERMAN" Then
			Select Case _cmbInputType_0.SelectedIndex
				Case 0
					_lblCTEMP_XX_KONST_0.Text = "Konstantwert definieren"
					_lblDEFAULT_BY_ERROR_0.Text = "Fehlerwert"
				Case 1
					_lblCTEMP_XX_KONST_0.Text = "Vorgabe konstanter Pegel [m]"
					_lblDEFAULT_BY_ERROR_0.Text = "Fehlerwert Pegel [m]"
				Case 2
					_lblCTEMP_XX_KONST_0.Text = "Define konstante Temperatur [°C]"
					_lblDEFAULT_BY_ERROR_0.Text = "Fehlerwert"
				Case 3
					_lblCTEMP_XX_KONST_0.Text = "Define konstanter Druck [bar]"
					_lblDEFAULT_BY_ERROR_0.Text = "Fehlerwert"
			End Select
		Else
			Select Case _cmbInputType_0.SelectedIndex
				Case 0
					_lblCTEMP_XX_KONST_0.Text = "Define constant value"
					_lblDEFAULT_BY_ERROR_0.Text = "Error Value"
				Case 1
					_lblCTEMP_XX_KONST_0.Text = "Define constant level [m]"
					_lblDEFAULT_BY_ERROR_0.Text = "Error Value level [m]"
				Case 2
					_lblCTEMP_XX_KONST_0.Text = "Define constant temperature    [°C]"
					_lblDEFAULT_BY_ERROR_0.Text = "Error Value"
				Case 3
					_lblCTEMP_XX_KONST_0.Text = "Define constant pressure [bar]"
					_lblDEFAULT_BY_ERROR_0.Text = "Error Value"
			End Select
		End If

		' Checks the constant, min and max boxes against named limits for the chosen type; types 0
		' and 4 get no check.
		Select Case cmbInputType(index).SelectedIndex
			Case 1 'LEVEL
				fncgCheckLimits(fncgGetLimitIndex("LEVEL_XX_KONST"), txtTEMP_XX_KONST(index), False)
				fncgCheckLimits(fncgGetLimitIndex("LEVEL_XX_MIN"), txtInputMIN(index), False)
				fncgCheckLimits(fncgGetLimitIndex("LEVEL_XX_MAX"), txtInputMAX(index), False)
			Case 2 'TEMP
				fncgCheckLimits(fncgGetLimitIndex("TEMP_XX_KONST"), txtTEMP_XX_KONST(index), False)
				fncgCheckLimits(fncgGetLimitIndex("TEMP_XX_MIN"), txtInputMIN(index), False)
				fncgCheckLimits(fncgGetLimitIndex("TEMP_XX_MAX"), txtInputMAX(index), False)
			Case 3 'PRESS
				fncgCheckLimits(fncgGetLimitIndex("PRESS_XX_KONST"), txtTEMP_XX_KONST(index), False)
				fncgCheckLimits(fncgGetLimitIndex("PRESS_XX_MIN"), txtInputMIN(index), False)
				fncgCheckLimits(fncgGetLimitIndex("PRESS_XX_MAX"), txtInputMAX(index), False)
		End Select

		' The type is stored only outside init, so loading from vrgINPUTS does not mark the form
		' changed.
		If Not vrmInit Then
			vrgINPUTS(index).InpTYP = cmbInputType(index).SelectedIndex
			vrmChanged = True
		End If

	End Sub

	Private Sub cmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click
		' Closes without calling sublSaveValues, so the section keeps the values it had.
		Me.Close()
	End Sub

	Private Sub cmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOK.Click
		' Saving runs before the close, and the check box on frmSectionsConfig is then set to tell
		' that form the section changed.
		sublSaveValues()
		frmSectionsConfig.chkChanged.CheckState = 1
		Me.Close()
	End Sub
	Private Sub InitializeControls()
		' Maps array index i to designer tab page i; sublUpDateObjects adds pages from
		' tabSwitchInputsArray, so this array must be filled before it runs.
		tabSwitchInputsArray(0) = _tabSwitchInputs_TabPage0
		tabSwitchInputsArray(1) = _tabSwitchInputs_TabPage1
		tabSwitchInputsArray(2) = _tabSwitchInputs_TabPage2
		tabSwitchInputsArray(3) = _tabSwitchInputs_TabPage3
		tabSwitchInputsArray(4) = _tabSwitchInputs_TabPage4
		tabSwitchInputsArray(5) = _tabSwitchInputs_TabPage5
		tabSwitchInputsArray(6) = _tabSwitchInputs_TabPage6
		tabSwitchInputsArray(7) = _tabSwitchInputs_TabPage7
		tabSwitchInputsArray(8) = _tabSwitchInputs_TabPage8
		tabSwitchInputsArray(9) = _tabSwitchInputs_TabPage9
		tabSwitchInputsArray(10) = _tabSwitchInputs_TabPage10
		tabSwitchInputsArray(11) = _tabSwitchInputs_TabPage11
		tabSwitchInputsArray(12) = _tabSwitchInputs_TabPage12
		tabSwitchInputsArray(13) = _tabSwitchInputs_TabPage13
		tabSwitchInputsArray(14) = _tabSwitchInputs_TabPage14
		tabSwitchInputsArray(15) = _tabSwitchInputs_TabPage15
		tabSwitchInputsArray(16) = _tabSwitchInputs_TabPage16
		tabSwitchInputsArray(17) = _tabSwitchInputs_TabPage17
		tabSwitchInputsArray(18) = _tabSwitchInputs_TabPage18
		tabSwitchInputsArray(19) = _tabSwitchInputs_TabPage19
		tabSwitchInputsArray(20) = _tabSwitchInputs_TabPage20
		tabSwitchInputsArray(21) = _tabSwitchInputs_TabPage21
		tabSwitchInputsArray(22) = _tabSwitchInputs_TabPage22
		tabSwitchInputsArray(23) = _tabSwitchInputs_TabPage23
		tabSwitchInputsArray(24) = _tabSwitchInputs_TabPage24
		tabSwitchInputsArray(25) = _tabSwitchInputs_TabPage25
		tabSwitchInputsArray(26) = _tabSwitchInputs_TabPage26
		tabSwitchInputsArray(27) = _tabSwitchInputs_TabPage27
		tabSwitchInputsArray(28) = _tabSwitchInputs_TabPage28
		tabSwitchInputsArray(29) = _tabSwitchInputs_TabPage29
		tabSwitchInputsArray(30) = _tabSwitchInputs_TabPage30
		tabSwitchInputsArray(31) = _tabSwitchInputs_TabPage31

		' Maps index i to speed sensor button i, so the type handler can show or hide the button
		' of the input that changed.
		cmdSpeedSensorConf(0) = _cmdSpeedSensorConf_0
		cmdSpeedSensorConf(1) = _cmdSpeedSensorConf_1
		cmdSpeedSensorConf(2) = _cmdSpeedSensorConf_2
		cmdSpeedSensorConf(3) = _cmdSpeedSensorConf_3
		cmdSpeedSensorConf(4) = _cmdSpeedSensorConf_4
		cmdSpeedSensorConf(5) = _cmdSpeedSensorConf_5
		cmdSpeedSensorConf(6) = _cmdSpeedSensorConf_6
		cmdSpeedSensorConf(7) = _cmdSpeedSensorConf_7
		cmdSpeedSensorConf(8) = _cmdSpeedSensorConf_8
		cmdSpeedSensorConf(9) = _cmdSpeedSensorConf_9
		cmdSpeedSensorConf(10) = _cmdSpeedSensorConf_10
		cmdSpeedSensorConf(11) = _cmdSpeedSensorConf_11
		cmdSpeedSensorConf(12) = _cmdSpeedSensorConf_12
		cmdSpeedSensorConf(13) = _cmdSpeedSensorConf_13
		cmdSpeedSensorConf(14) = _cmdSpeedSensorConf_14
		cmdSpeedSensorConf(15) = _cmdSpeedSensorConf_15
		cmdSpeedSensorConf(16) = _cmdSpeedSensorConf_16
		cmdSpeedSensorConf(17) = _cmdSpeedSensorConf_17
		cmdSpeedSensorConf(18) = _cmdSpeedSensorConf_18
		cmdSpeedSensorConf(19) = _cmdSpeedSensorConf_19
		cmdSpeedSensorConf(20) = _cmdSpeedSensorConf_20
		cmdSpeedSensorConf(21) = _cmdSpeedSensorConf_21
		cmdSpeedSensorConf(22) = _cmdSpeedSensorConf_22
		cmdSpeedSensorConf(23) = _cmdSpeedSensorConf_23
		cmdSpeedSensorConf(24) = _cmdSpeedSensorConf_24
		cmdSpeedSensorConf(25) = _cmdSpeedSensorConf_25
		cmdSpeedSensorConf(26) = _cmdSpeedSensorConf_26
		cmdSpeedSensorConf(27) = _cmdSpeedSensorConf_27
		cmdSpeedSensorConf(28) = _cmdSpeedSensorConf_28
		cmdSpeedSensorConf(29) = _cmdSpeedSensorConf_29
		cmdSpeedSensorConf(30) = _cmdSpeedSensorConf_30
		cmdSpeedSensorConf(31) = _cmdSpeedSensorConf_31

	End Sub

End Class
