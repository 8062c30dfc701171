Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6.Support

''' <summary>
''' Edits a working copy of the current section's support points in vrgMANNING and writes it back to
''' vrgSections(vrgCurSection) only when OK is pressed.
''' </summary>
Friend Class frmIndividualCurve
	Inherits System.Windows.Forms.Form
	'------------------------------------------------------------------------------------------------------------------------
	'
	'Description:Controls changes made to Flow Elevation Boundary via a friend ListBox Box.
	'This Module contains the following:
	'   sublChangeUI:               Changes the UI.
	'   fnclCheckElevValuesForInc:  Checks if all data has been entered and is in ascending order. Otherwise, the user enters again.
	'   fnclSaveElevAndCheckValues: Saves the values in a local array.
	'   sublSaveValues:             Saves values into the friend arrays to save it in files.
	'   sublCleanLocalArray:        Cleans the local array.
	'   sublMoveVarToLocal:         Moves friend arrays to local array.
	'------------------------------------------------------------------------------------------------------------------------
	
	Dim vrmElevInit As Boolean
	''' <summary>
	''' Set when a text box was edited but its value is not yet stored in the working array; cleared
	''' once it is stored or dropped.
	''' </summary>
	Dim vrmElevChanged As Boolean
	''' <summary>
	''' Set when the working array differs from the section. FormClosing asks before discarding, and
	''' sublSaveValues clears it.
	''' </summary>
	Dim vrmChanged As Boolean
	''' <summary>
	''' Index of the row whose values the text boxes show; a pending edit is saved into this row
	''' when another row is clicked.
	''' </summary>
	Dim vrmLastClick As Short
	
	Private Sub sublChangeUI()
		
		'*************************************************************************************************
		'Name:          sublChangeUI
		'Description:   Change the UI
		'Parameters:    -
		'Return value:  -
		'Last change:   16.10.2003
		'*************************************************************************************************
		
		Dim vrlCounter As Object

		Dim vrlLang As clsLanguageHandling
		
		vrlLang = vrgLang
		
		'Open user interface to change language
		Call vrlLang.OpenUIAccess()
		For vrlCounter = 1 To vrlLang.NumOfUIEntries
			vrlLang.UIIndex = vrlCounter
			Select Case UCase(vrlLang.UIFormName)
				Case UCase(Me.Name)
					On Error Resume Next
					If vrlLang.UIText <> "" Then
                        ' Me.Controls holds only the top-level controls, so names of controls
                        ' inside fraElevation are not found here. The resulting errors are
                        ' absorbed by On Error Resume Next, and the assignments after the loop set
                        ' those texts.
                        Me.Controls.Item(vrlLang.UIControlName).Text = vrlLang.UIText
					End If
					If Err.Number Then
						Select Case UCase(vrlLang.UIControlName)
						End Select
					End If
					
					'Change the Tooltip-Text
					If vrlLang.TTText <> "" Then
						vrlLang.TTText = Trim(vrlLang.TTText)
                        ToolTip1.SetToolTip(Me.Controls.Item(vrlLang.UIControlName), vrlLang.TTText)
					End If
					On Error GoTo 0
			End Select
		Next vrlCounter
		
		'Close user interface to change language
		Call vrlLang.CloseUIAccess()
		
		vrlLang = Nothing
		
		'Texts of the form:
		Me.Text = fncgGetMes((182)) 'Bereich "Eigene Abflusskurve definieren"
		cmdCancel.Text = fncgGetMes((183)) 'Button "Abbrechen"
		cmdAddElevation.Text = fncgGetMes((184)) 'Text im Frame "Hinzufügen"
		cmdRemoveElevation.Text = fncgGetMes((185)) 'Text im Frame "Entfernen"
		lblElevation.Text = fncgGetMes((186)) 'Label Pegel im Bereich "Stützstellenwerte"
		lblWidth.Text = fncgGetMes((187)) 'Label Durchfluss im Bereich "Stützstellenwerte"
		cmdSaveElevation.Text = fncgGetMes((188)) 'Text im Frame "Aktuelle Stützstellwerte speichern"
		fraElevation.Text = fncgGetMes((189))
		
	End Sub
	
	''' <summary>
	''' Returns the index of the first pair that is not strictly descending, or -1. Only pairs whose
	''' entry at index + 1 has InUse = 1 are checked, and the messages are German only.
	''' </summary>
	Private Function fnclCheckElevValuesForInc() As Short
		
		'*************************************************************************************************
		'Name:          fnclCheckElevValuesForInc
		'Description:   Check for monotinity in Elevation values.
		'Parameters:    -
		'Return value:  -
		'Last change:   05.03.2002
		'*************************************************************************************************
		
		Dim vrlCounter As Short
		Dim vrtErrorMessage As String
		Dim vrlErrLine As Short
		
		'Initialize ErrLine
		vrlErrLine = -1
		
		With vrgELEVATIONS
			For vrlCounter = 0 To lstElevations.Items.Count - 1
				If .ELEVATIONS(vrlCounter + 1).InUse = 1 Then
					'Check now
					If .ELEVATIONS(vrlCounter).Elevation <= .ELEVATIONS(vrlCounter + 1).Elevation Then
						'Error message
						vrtErrorMessage = "Fehler bei den Stützstellenwerten!" & vbCr & "Werte des Pegels müssen aufsteigend sein!" & vbCr & "Pegel für Stützstelle " & Trim(Str(vrlCounter + 1)) & " ist kleiner oder gleich Höhe für Ebene " & Trim(Str(vrlCounter + 2))
                        MsgBox(vrtErrorMessage, MsgBoxStyle.Exclamation)
						vrlErrLine = vrlCounter
						Exit For
					ElseIf (.ELEVATIONS(vrlCounter).WidthOnElevation <= .ELEVATIONS(vrlCounter + 1).WidthOnElevation) Then
						'Error message
						vrtErrorMessage = "Fehler bei den Stützstellenwerten!" & vbCr & "Werte der Breite müssen aufsteigend sein!" & vbCr & "Breite für Stützstelle " & Trim(Str(vrlCounter + 1)) & " ist kleiner oder gleich Breite für Ebene " & Trim(Str(vrlCounter + 2))
                        MsgBox(vrtErrorMessage, MsgBoxStyle.Exclamation)
						vrlErrLine = vrlCounter
						Exit For
					End If
				End If
			Next vrlCounter
		End With
		
		fnclCheckElevValuesForInc = vrlErrLine
		
	End Function
	
	''' <summary>
	''' Checks the typed level against both neighbours and stores H and Q into row vrlCurElev only
	''' when it fits; on rejection the array and list stay unchanged.
	''' </summary>
	Private Function fnclSaveElevAndCheckValues(ByRef vrlCurElev As Short) As Short
		
		'*****************************************************************************************
		'Name:          fnclSaveELevAndCheckValues
		'Description:   Moves current selected value into local array, checks if key and width
		'               monotinity.
		'Parameters:    vrlCurElev: (In-/Output) Position of current selected line.
		'Return value:  -
		'Last change:   16.10.2003
		'*****************************************************************************************
		
		Dim vrlError As Short = -1

		' Index + 1 holds the next lower level. With three rows, editing index 1 (L2) needs H(2)
		' <= new value <= H(0); a value equal to a neighbour passes.
		If vrgMANNING.FLOW_ELEVATIONS(vrlCurElev + 1).H > Val(txtElevationLEVEL.Text) Then
			If vrgCurLang = "GERMAN" Then
				MsgBox("Pegel niedriger als vorherige Eingabe. Bitte aufsteigende Pegel eingeben.", MsgBoxStyle.OkOnly)
			Else
				MsgBox("Level lower than previous entry. Please enter ascending level.")
			End If
		Else
			'Check if first line to be changed
			If vrlCurElev = "0" Then
				vrgMANNING.FLOW_ELEVATIONS(vrlCurElev).H = Val(txtElevationLEVEL.Text)
				vrgMANNING.FLOW_ELEVATIONS(vrlCurElev).Q = Val(txtElevationDISTANCE.Text)
				vrgMANNING.FLOW_ELEVATIONS(vrlCurElev).InUse = -1
				' Relabels only this row; its number, Count - index, matches the numbering in
				' sublAddAndUpdateList.
				VB6.SetItemString((lstElevations), (vrlCurElev), "L " & Trim(Str(lstElevations.Items.Count - vrlCurElev)) & "   " & fncgGetMes((84)) & " " & Trim(Str(vrgMANNING.FLOW_ELEVATIONS(vrlCurElev).H)) & " / " & fncgGetMes((181)) & " " & Trim(Str(vrgMANNING.FLOW_ELEVATIONS(vrlCurElev).Q)))
				vrgMANNING.FLOW_ELEV_COUNT = lstElevations.Items.Count - 1
				If vrlError = -1 Then
				Else
					vrmElevInit = True
					lstElevations.SelectedIndex = vrlError
					vrlCurElev = vrlError
					' CStr formats with the current culture and may write a comma. The Replace
					' below turns it into a dot because Val reads only a dot as decimal separator.
					txtElevationLEVEL.Text = CStr(vrgMANNING.FLOW_ELEVATIONS(vrlError).H)
					txtElevationDISTANCE.Text = CStr(vrgMANNING.FLOW_ELEVATIONS(vrlError).Q)
					
					'change decimals
					txtElevationLEVEL.Text = Replace(txtElevationLEVEL.Text, ",", ".")
					txtElevationDISTANCE.Text = Replace(txtElevationDISTANCE.Text, ",", ".")
					vrmElevInit = False
				End If
			Else
				'Check if last line
				If vrgMANNING.FLOW_ELEVATIONS(vrlCurElev - 1).H < Val(txtElevationLEVEL.Text) Then
					' Reached when the value exceeds the next higher level at index - 1; index 0
					' is the top row and has no upper neighbour to check.
					If vrgCurLang = "GERMAN" Then
						MsgBox("Pegel größer als folgender Pegel. Bitte aufsteigende Pegel eingeben.", MsgBoxStyle.OkOnly)
					Else
						MsgBox("Level greater than the following level. Please enter ascending level.")
					End If
				Else
					'check key value
					vrgMANNING.FLOW_ELEVATIONS(vrlCurElev).H = Val(txtElevationLEVEL.Text)
					vrgMANNING.FLOW_ELEVATIONS(vrlCurElev).Q = Val(txtElevationDISTANCE.Text)
					vrgMANNING.FLOW_ELEVATIONS(vrlCurElev).InUse = -1
					
					VB6.SetItemString((lstElevations), (vrlCurElev), "L " & Trim(Str(lstElevations.Items.Count - vrlCurElev)) & "   " & fncgGetMes((84)) & " " & Trim(Str(vrgMANNING.FLOW_ELEVATIONS(vrlCurElev).H)) & " / " & fncgGetMes((181)) & " " & Trim(Str(vrgMANNING.FLOW_ELEVATIONS(vrlCurElev).Q)))
					vrgMANNING.FLOW_ELEV_COUNT = lstElevations.Items.Count - 1
					If vrlError = -1 Then
					Else
						vrmElevInit = True
						lstElevations.SelectedIndex = vrlError
						vrlCurElev = vrlError
						txtElevationLEVEL.Text = CStr(vrgMANNING.FLOW_ELEVATIONS(vrlError).H)
						txtElevationDISTANCE.Text = CStr(vrgMANNING.FLOW_ELEVATIONS(vrlError).Q)
						
						'change decimals
						txtElevationLEVEL.Text = Replace(txtElevationLEVEL.Text, ",", ".")
						txtElevationDISTANCE.Text = Replace(txtElevationDISTANCE.Text, ",", ".")
						vrmElevInit = False
					End If
				End If
			End If
		End If
		
		fnclSaveElevAndCheckValues = vrlError
		
	End Function
	
	''' <summary>
	''' With vrlAdd the list is first rebuilt with FLOW_ELEV_COUNT placeholders; the loop then
	''' writes every row's label from the array.
	''' </summary>
	Private Sub sublAddAndUpdateList(Optional ByRef vrlAdd As Boolean = False)
		
		'*****************************************************************************************
		'Name:          sublAddAndUpdateList
		'Description:   Updates the list and add new empty string in needed.
		'Parameters:    vrlAdd: (Input) add a blank line -> true.
		'Return value:  -
		'Last change:   16.10.2003
		'*****************************************************************************************
		
		Dim vrlCounter As Short
		Dim vrlOffset As Short
		
		With lstElevations
			If vrlAdd Then
				.Items.Clear()
				For vrlCounter = 0 To vrgMANNING.FLOW_ELEV_COUNT - 1
					.Items.Add("MYLIST")
				Next vrlCounter
			End If
			
			vrlOffset = 1
			
			For vrlCounter = .Items.Count - 1 To 0 Step -1
				vrgMANNING.FLOW_ELEVATIONS(vrlCounter).InUse = 1
				' Rows are numbered from the bottom. With three rows, index 2 shows L1, index 1
				' shows L2 and index 0 shows L3, so ascending levels mean H falls as the index
				' rises.
				VB6.SetItemString((lstElevations), (vrlCounter), "L " & Trim(Str(vrlOffset)) & "   " & fncgGetMes((84)) & " " & fncgAddLeftOfDec(Trim(Str(vrgMANNING.FLOW_ELEVATIONS(vrlCounter).H))) & " / " & fncgGetMes((181)) & " " & fncgAddLeftOfDec(Trim(Str(vrgMANNING.FLOW_ELEVATIONS(vrlCounter).Q))))
				vrlOffset = vrlOffset + 1
			Next vrlCounter
			' Marks the slot after the last row as not in use and keeps FLOW_ELEV_COUNT equal to
			' the row count. Slot Count must exist, which the 16-slot ReDim in Load provides for
			' up to 15 rows.
			vrgMANNING.FLOW_ELEVATIONS(.Items.Count).InUse = 0
			vrgMANNING.FLOW_ELEV_COUNT = .Items.Count
		End With
		
	End Sub
	
	''' <summary>
	''' Copies H and Q, not InUse, of all 15 slots and takes the count from the list. Clearing
	''' vrmChanged lets the close after OK pass without a prompt.
	''' </summary>
	Private Sub sublSaveValues()
		
		'*****************************************************************************************
		'Name:          sublSaveValues
		'Description:   Moves local variables into friend arrays
		'Parameters:    -
		'Return value:  -
		'Last change:   16.10.2003
		'*****************************************************************************************
		
		Dim vrlCounter As Short
		
		vrgMANNING.FLOW_ELEV_COUNT = lstElevations.Items.Count
		vrgSections(vrgCurSection).MANNINGS.FLOW_ELEV_COUNT = vrgMANNING.FLOW_ELEV_COUNT
		For vrlCounter = 0 To 14
			With vrgSections(vrgCurSection).MANNINGS.FLOW_ELEVATIONS(vrlCounter)
				.H = vrgMANNING.FLOW_ELEVATIONS(vrlCounter).H
				.Q = vrgMANNING.FLOW_ELEVATIONS(vrlCounter).Q
			End With
		Next vrlCounter

        vrmChanged = False
		
	End Sub
	
	''' <summary>
	''' Only slots 0 to 14 are cleared; slot 15 keeps its values.
	''' </summary>
	Private Sub sublCleanLocalArray()
		
		'*****************************************************************************************
		'Name:          sublCleanLocalArray
		'Description:   Cleans local array
		'Parameters:    -
		'Return value:  -
		'Last change:   16.10.2003
		'*****************************************************************************************
		
		Dim vrlCounter As Short
		
		'Clean local array
		For vrlCounter = 0 To 14
			With vrgMANNING.FLOW_ELEVATIONS(vrlCounter)
				.InUse = 0
				.H = 0
				.Q = 0
			End With
		Next vrlCounter
		vrgMANNING.FLOW_ELEV_COUNT = 0
		
	End Sub
	
	Private Sub sublMoveVarToLocal()
		
		'*****************************************************************************************
		'Name:          sublMoveVarToLocal
		'Description:   Move current friend array values into local array
		'Parameters:    -
		'Return value:  -
		'Last change:   16.10.2003
		'*****************************************************************************************
		
		Dim vrlCounter As Short
		Dim vrlOffset As Short
		
		Call sublCleanLocalArray()
		' A section without points starts with two blank rows, L1 and L2, at 0/0.
		If vrgSections(vrgCurSection).MANNINGS.FLOW_ELEV_COUNT = 0 Then
			vrgMANNING.FLOW_ELEV_COUNT = 2
			vrgMANNING.FLOW_ELEVATIONS(0).InUse = 1
			vrgMANNING.FLOW_ELEVATIONS(1).InUse = 1
			
		Else
			vrgMANNING.FLOW_ELEV_COUNT = vrgSections(vrgCurSection).MANNINGS.FLOW_ELEV_COUNT
			vrlOffset = 1
			For vrlCounter = 0 To vrgMANNING.FLOW_ELEV_COUNT - 1
				With vrgSections(vrgCurSection).MANNINGS.FLOW_ELEVATIONS(vrlCounter)
					vrgMANNING.FLOW_ELEVATIONS(vrlCounter).H = .H
					vrgMANNING.FLOW_ELEVATIONS(vrlCounter).Q = .Q
					vrgMANNING.FLOW_ELEVATIONS(vrlCounter).InUse = .InUse
				End With
				vrlOffset = vrlOffset + 1
			Next vrlCounter
		End If
		
	End Sub
	
	Private Sub cmdAddElevation_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAddElevation.Click
		
		'*****************************************************************************************
		'Name:          cmdAddElevation_Click
		'Description:   Adds one line in the table.
		'Parameters:    -
		'Return value:  -
		'Last change:   16.10.2003
		'*****************************************************************************************
		
		Dim vrlCounter As Short
		Dim vrlCounter2 As Short
		Dim vrlError As Short
		Dim vrtQuestion As String
		Dim vrlResult As Short
		Dim vrlBack As Boolean

		With lstElevations
			'Do not allow more than 15 entries:
			If .Items.Count >= 15 Then
				' The limit of 15 rows matches the 15 slots copied in sublSaveValues.
				MsgBox(fncgGetMes((190)), MsgBoxStyle.Information)
				Exit Sub
			End If

			'Any changes to save?
			If vrmElevChanged And .Items.Count <> 0 Then
				'Yes, ask user:
				vrtQuestion = fncgGetMes((191)) & Trim(Str(vrmLastClick + 1)) & fncgGetMes((192)) & vbCr & fncgGetMes((193))
                ' The row is named by its position from the top, counted from 1, not by its L
                ' label.
                vrlResult = MsgBox(vrtQuestion, MsgBoxStyle.YesNo + MsgBoxStyle.Question, fncgGetMes((194)))
				If vrlResult = MsgBoxResult.Yes Then
					'Save changes:
					vrlBack = fnclSaveElevAndCheckValues(.SelectedIndex)
					vrmChanged = True
				End If
				vrmElevChanged = False
			End If
			
			'Don't update list:
			vrmElevInit = True

			'Check current selected line
			If .SelectedIndex = -1 Then
				vrlCounter2 = 0
			Else
				vrlCounter2 = CShort(.SelectedIndex)
			End If
			
			'Update records:
			If .Items.Count > 0 Then
				' Shifts H and Q up one slot, from the end down to the selected index, then clears
				' the selected slot for the new row. With 3 rows and index 1 selected, slots 3→4,
				' 2→3 and 1→2 are copied and slot 1 becomes 0/0. At 14 rows this writes slot 15,
				' the last of the 16.
				For vrlCounter = .Items.Count To vrlCounter2 Step -1
					vrgMANNING.FLOW_ELEVATIONS(vrlCounter + 1).H = vrgMANNING.FLOW_ELEVATIONS(vrlCounter).H
					vrgMANNING.FLOW_ELEVATIONS(vrlCounter + 1).Q = vrgMANNING.FLOW_ELEVATIONS(vrlCounter).Q
				Next vrlCounter
			Else
				vrgMANNING.FLOW_ELEVATIONS(0).H = 0
				vrgMANNING.FLOW_ELEVATIONS(0).Q = 0
			End If
			vrgMANNING.FLOW_ELEVATIONS(vrlCounter2).H = 0
			vrgMANNING.FLOW_ELEVATIONS(vrlCounter2).Q = 0
			
			'Set Counter
			lblElevCount.Text = fncgGetMes((86)) & " " & Trim(Str(.Items.Count + 1))
			
			'Add new empty string
            If .SelectedIndex > -1 Then
                ' Inserting at the selected index puts the new row directly above it, one L number
                ' higher; sublAddAndUpdateList then replaces the placeholder text.
                .Items.Insert(.SelectedIndex, "S " & Trim(Str(.SelectedIndex)))
                vrlCounter2 = vrlCounter2 + 1
            Else
                .Items.Insert(0, "S 0")
                vrlCounter2 = 0
            End If
			
			vrlError = 1
			Call sublAddAndUpdateList()
			vrgMANNING.FLOW_ELEV_COUNT = .Items.Count
			
			'Set selected index
			If vrlCounter2 > 0 Then
				.SelectedIndex = vrlCounter2 - 1
			Else
				.SelectedIndex = 0
			End If

			'Set elevation values
			txtElevationLEVEL.Text = "0"
			txtElevationDISTANCE.Text = "0"
			'Restore Changed and Update flag
			vrmChanged = True
			vrmElevInit = False
		End With
	End Sub
	
	Private Sub cmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click
		' Close runs FormClosing, which asks before discarding stored changes.
		Me.Close()
	End Sub
	
	Private Sub cmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOK.Click
		' Must run before Close: sublSaveValues clears vrmChanged, so FormClosing does not ask.
		Call sublSaveValues()
        frmSectionsConfig.chkChanged.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Close()
	End Sub
	
	Private Sub cmdRemoveElevation_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRemoveElevation.Click
		
		'*****************************************************************************************
		'Name:          cmdRemoveElevation_Click
		'Description:   Removes a selected line
		'Parameters:    -
		'Return value:  -
		'Last change:   16.10.2003
		'*****************************************************************************************
		
		Dim vrlCounter, vrlCounter2 As Short
		Dim vrtQuestion As String
		
		With lstElevations
			'Check if List empty
			If .SelectedIndex = -1 Then
				Exit Sub
			End If
			
			'Update records
			For vrlCounter = .SelectedIndex To .Items.Count - 1
				' Moves every later entry down one slot. The loop reads slot Count, so the array
				' needs one slot beyond the last row.
				vrgMANNING.FLOW_ELEVATIONS(vrlCounter).H = vrgMANNING.FLOW_ELEVATIONS(vrlCounter + 1).H
				vrgMANNING.FLOW_ELEVATIONS(vrlCounter).Q = vrgMANNING.FLOW_ELEVATIONS(vrlCounter + 1).Q
			Next vrlCounter
			
			'Update list:
			vrmElevInit = True
			'Save to restore selected index:
			vrlCounter2 = .SelectedIndex
			
			.Items.RemoveAt(.SelectedIndex)
			Call sublAddAndUpdateList()
			
			'Set selected item:
			If vrlCounter2 > .Items.Count - 1 Then vrlCounter2 = vrlCounter2 - 1
			'Don't display elevation values
			vrmElevInit = False
			'Decrease update flag
			vrmElevChanged = False
			' When rows remain, the same index stays selected, or the new last row if the removed
			' row was last.
			If .Items.Count > 0 Then
				.SelectedIndex = vrlCounter2
				vrmLastClick = vrlCounter2
			Else
				' The guard stays set while the boxes are reset, otherwise TextChanged would add a
				' row back to the empty list.
				vrmElevInit = True
				'Set elevation elevation & distance values
				txtElevationLEVEL.Text = "0"
				txtElevationDISTANCE.Text = "0"
				vrmElevInit = False
			End If
			'Changed flag
			vrmChanged = True
		End With
		
	End Sub
	
	Private Sub cmdSaveElevation_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSaveElevation.Click
		Dim vrlError As Boolean

		If lstElevations.SelectedIndex = -1 Then
			Exit Sub
		End If
		With lstElevations
			' Passing the SelectedIndex property ByRef copies the parameter's final value back
			' into the property, so any change of vrlCurElev inside the function also moves the
			' selection.
			vrlError = fnclSaveElevAndCheckValues(.SelectedIndex)

			'Set Changed flag
			vrmChanged = True
			'Decrease Update flag
			vrmElevChanged = False
		End With

	End Sub
	
	Private Sub frmIndividualCurve_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Cancel is a local copy; it is written back to eventArgs at the end.
        Dim Cancel As Boolean = eventArgs.Cancel
        Dim UnloadMode As System.Windows.Forms.CloseReason = eventArgs.CloseReason
		
		'*****************************************************************************************
		'Name:          frmIndividualCurve_FormClosing
		'Description:   Checks if any changes need to be saved
		'Parameters:    Cancel: (Input) Cancels Close-Event.
		'               UnloadMode: (Input) Identifies which form will close.
		'Return value:  -
		'Last change:   16.10.2003
		'*****************************************************************************************
		
		Dim vrlResult As Short
		
		If vrmChanged Then
			' DefaultButton2 makes No the default. No cancels the close, so pressing Enter keeps
			' the dialog open.
			vrlResult = MsgBox(fncgGetMes((70)), MsgBoxStyle.YesNo + MsgBoxStyle.Exclamation + MsgBoxStyle.DefaultButton2, fncgGetMes((83)))
			If vrlResult = MsgBoxResult.No Then
				Cancel = True
			Else
				vrmChanged = False
			End If
		End If
		eventArgs.Cancel = Cancel
	End Sub
	
	''' <summary>
	''' This handler is wired to Click, not SelectedIndexChanged, so setting SelectedIndex in code
	''' never loads the text boxes; Load calls it directly for the first row.
	''' </summary>
	Private Sub lstElevations_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstElevations.Click
		
		'*****************************************************************************************
		'Name:          lstElevations_SelectedIndexChanged
		'Description:   Gets number of the selected item an loads elevation and width values.
		'Parameters:    -
		'Return value:  -
		'Last change:   16.10.2003
		'*****************************************************************************************
		
		Dim vrtQuestion As String
		Dim vrlResult As Short
		Dim vrlError As Boolean
		
		'If Set Loading no changes allowed with Unexpected Update Event ElevChanged flag increased
		If vrmElevInit Then
			Exit Sub
		End If
		
		If vrmElevChanged And lstElevations.Items.Count <> 0 Then
			'yes, ask user:
			vrtQuestion = fncgGetMes((191)) & Trim(Str(vrmLastClick + 1)) & fncgGetMes((192)) & vbCr & fncgGetMes((193))
            vrlResult = MsgBox(vrtQuestion, MsgBoxStyle.YesNo + MsgBoxStyle.Question, fncgGetMes((194)))
			If vrlResult = MsgBoxResult.Yes Then
				'save changes:
				'save selection to restore
				vrlError = fnclSaveElevAndCheckValues(vrmLastClick)
				'Set Changed flag
				vrmChanged = True
				'Decrease Update flag
				vrmElevChanged = False
			End If
		End If
		'Nothing selected, nothing to display
		If lstElevations.SelectedIndex = -1 Then
			Exit Sub
		End If
		'Don't trigger update event
		vrmElevInit = True
		With lstElevations
			'Set elevation & distance values
			txtElevationLEVEL.Text = fncgAddLeftOfDec(Trim(Str(vrgMANNING.FLOW_ELEVATIONS(.SelectedIndex).H)))
			txtElevationDISTANCE.Text = fncgAddLeftOfDec(Trim(Str(vrgMANNING.FLOW_ELEVATIONS(.SelectedIndex).Q)))
			'save LastClick in order to find out what line caused unexpected changes.
			vrmLastClick = .SelectedIndex
		End With
		vrmElevInit = False
	End Sub
	
	''' <summary>
	''' Selecting the whole text on entry lets typing replace the shown value.
	''' </summary>
	Private Sub txtElevationDISTANCE_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtElevationDISTANCE.Enter
		With txtElevationDISTANCE
			.SelectionStart = 0
			.SelectionLength = Len(.Text)
		End With
	End Sub
	
	Private Sub txtElevationLEVEL_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtElevationLEVEL.TextChanged
		'If update event triggered due changes in code do not execute (Avoid recusive and unexpecetd updates)
		If vrmElevInit Then
			Exit Sub
		End If
		'Don't trigger update event
		vrmElevInit = True
		'If list empty then add line
		If lstElevations.Items.Count = 0 Then
			' On an empty list the first keystroke adds a row, so the typed value has a slot to be
			' stored in.
			Dim vrtTyped As String = txtElevationLEVEL.Text
			Call cmdAddElevation_Click(cmdAddElevation, New System.EventArgs())
			lstElevations.SelectedIndex = 0
			vrmElevInit = True
			txtElevationLEVEL.Text = vrtTyped
			txtElevationLEVEL.SelectionStart = Len(vrtTyped)
		End If
		Call fncgNumericInputHandle(txtElevationLEVEL, (5), (0))
		'Restore Update event
		vrmElevInit = False
		'Set Update flag
		vrmElevChanged = True
	End Sub
	
	Private Sub txtElevationDISTANCE_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtElevationDISTANCE.TextChanged
		'If update event triggered due changes in code do not execute (Avoid recusive and unexpecetd updates)
		If vrmElevInit Then
			Exit Sub
		End If
		'Don't trigger update event
		vrmElevInit = True
		'If list empty then add line
		If lstElevations.Items.Count = 0 Then
			' Same as for the level box: an empty list gets a row before the value is taken.
			Dim vrtTyped As String = txtElevationDISTANCE.Text
			Call cmdAddElevation_Click(cmdAddElevation, New System.EventArgs())
			lstElevations.SelectedIndex = 0
			vrmElevInit = True
			txtElevationDISTANCE.Text = vrtTyped
			txtElevationDISTANCE.SelectionStart = Len(vrtTyped)
		End If
		Call fncgNumericInputHandle(txtElevationDISTANCE, (5), (0))
		'Restore Update event
		vrmElevInit = False
		'Set Update flag
		vrmElevChanged = True
	End Sub
	
	''' <summary>
	''' Panel 1 gets the form width less 500 twips and less panel 2. At 15 twips per pixel, a
	''' 460-pixel form and a 96-pixel panel 2 leave 6900 - 500 - 1440 = 4960 twips, about 330
	''' pixels.
	''' </summary>
	Private Sub frmIndividualCurve_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		'*****************************************************************************************
		'Name:          frmIndividualCurve_Load
		'Description:   Executes prodedures for initialisations of the form.
		'Parameters:    -
		'Return value:  -
		'Last change:   16.10.2003
		'*****************************************************************************************
		
		'Set width of bar panel 1
		barInfo.Items(0).Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Me.Width) - 500 - VB6.PixelsToTwipsX(barInfo.Items(1).Width))
		
		'Changed initialisation to 16 because of enter cmd
		ReDim vrgMANNING.FLOW_ELEVATIONS(15)
		
		'Elevation values
		vrmElevInit = True
		' The ReDim above must come first, because these calls write slots up to index Count.
		Call sublMoveVarToLocal()
		Call sublAddAndUpdateList(True)
		vrmElevInit = False
		
		If lstElevations.Items.Count <> 0 Then
			lstElevations.SelectedIndex = 0
			' Called directly because setting SelectedIndex in code does not raise Click.
			lstElevations_SelectedIndexChanged(lstElevations, eventArgs)
		End If
		If vrgCurLang = "GERMAN" Then
            Label1.Text = "Beginnend mit L1 aufsteigende Pegel eintragen."
		Else
            Label1.Text = "Enter ascending levels starting with L1."
		End If
		'Change User Interface
		Call sublChangeUI()

        ' Loading must not count as a change, so the close prompt starts disarmed.
        vrmChanged = False
	End Sub
	
	''' <summary>
	''' Selecting the whole text on entry lets typing replace the shown value.
	''' </summary>
	Private Sub txtElevationLEVEL_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtElevationLEVEL.Enter
		With txtElevationLEVEL
			.SelectionStart = 0
			.SelectionLength = Len(.Text)
		End With
	End Sub
End Class
