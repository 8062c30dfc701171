' Edits the digital output settings of the current section through a working copy.
' sublMoveVarToLocal copies the section's 16 output records into vrgDOUTPUTS, and sublSaveValues
' writes them back and clears vrmChanged. sublInitUI fills the type and pulse-length combo boxes,
' and sublUpDateObjects then builds tab pages and control values from the working copy, so the
' combos must be filled first. While vrmInit is True, change handlers do nothing, so filling
' controls from code does not count as a user edit.
Option Strict Off
Option Explicit On
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Partial Friend Class frmDOutConfig
	Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
#End Region

	Private Sub sublChangeUI()
		Dim LngCurRow As Object
		With vrgLang
			
			.OpenUIAccess()
			
			For LngCurRow = 1 To .NumOfUIEntries
				.UIIndex = LngCurRow
				Select Case UCase(.UIFormName)
					Case UCase(Me.Name)
						' A row may name a control this form lacks, and that error is ignored so
						' the loop goes on with the next row.
						On Error Resume Next
						If .UIText <> "" Then Me.Controls.Item(.UIControlName).Text = .UIText
						If Err.Number <> 0 Then
							UCase(.UIControlName)
						End If
						If .TTText <> "" Then
							.TTText = Trim(.TTText)
							ToolTip1.SetToolTip(Me.Controls.Item(.UIControlName), .TTText)
						End If
						On Error GoTo 0
				End Select
			Next LngCurRow
			
			.CloseUIAccess()
			
		End With
		
		Me.Text = fncgGetMes(154)
		' Every one of the 16 control-array slots gets the same message text for each label kind.
		For LngCurRow = 0 To 15
			lblDOutType.Item(LngCurRow).Text = fncgGetMes(104)
			lblDOutMIN.Item(LngCurRow).Text = fncgGetMes(107)
			lblDOutMAX.Item(LngCurRow).Text = fncgGetMes(108)
			lblDOutTOT.Item(LngCurRow).Text = fncgGetMes(105)
			lblDOutINV.Item(LngCurRow).Text = fncgGetMes(106)
			lblDOutMINFREQ.Item(LngCurRow).Text = fncgGetMes(147)
			lblDOutMAXFREQ.Item(LngCurRow).Text = fncgGetMes(148)
		Next
		
	End Sub
	
	
	Private Sub sublMoveVarToLocal()
		Dim intCurDOut As Short
		
		' The output count is kept apart from the per-output records, which are always copied as
		' 16 entries.
		vrmDOutCount = vrgSections(vrgCurSection).DOutCOUNT
		
		With vrgSections(vrgCurSection)
			
			For intCurDOut = 0 To 15
				With .DOUTPUTS(intCurDOut)
					vrgDOUTPUTS(intCurDOut).DOutInUse = .DOutInUse
					vrgDOUTPUTS(intCurDOut).DOutINV = .DOutINV
					vrgDOUTPUTS(intCurDOut).DOutMAX = .DOutMAX
					vrgDOUTPUTS(intCurDOut).DOutMIN = .DOutMIN
					vrgDOUTPUTS(intCurDOut).DOutNum = .DOutNum
					vrgDOUTPUTS(intCurDOut).DOutTOT = .DOutTOT
					vrgDOUTPUTS(intCurDOut).DOutPulseLen = .DOutPulseLen
					vrgDOUTPUTS(intCurDOut).DOutTYP = .DOutTYP
					vrgDOUTPUTS(intCurDOut).DOutMINFREQ = .DOutMINFREQ
					vrgDOUTPUTS(intCurDOut).DOutMAXFREQ = .DOutMAXFREQ
				End With
			Next
		End With
		
	End Sub
	
	Private Sub sublSaveValues()
		
		Dim intCurDOut As Short
		
		With vrgSections(vrgCurSection)
			For intCurDOut = 0 To 15
				With .DOUTPUTS(intCurDOut)
					.DOutInUse = vrgDOUTPUTS(intCurDOut).DOutInUse
					.DOutINV = vrgDOUTPUTS(intCurDOut).DOutINV
					.DOutMAX = vrgDOUTPUTS(intCurDOut).DOutMAX
					.DOutMIN = vrgDOUTPUTS(intCurDOut).DOutMIN
					.DOutNum = vrgDOUTPUTS(intCurDOut).DOutNum
					.DOutTOT = vrgDOUTPUTS(intCurDOut).DOutTOT
					.DOutPulseLen = vrgDOUTPUTS(intCurDOut).DOutPulseLen
					.DOutTYP = vrgDOUTPUTS(intCurDOut).DOutTYP
					.DOutMINFREQ = vrgDOUTPUTS(intCurDOut).DOutMINFREQ
					.DOutMAXFREQ = vrgDOUTPUTS(intCurDOut).DOutMAXFREQ
				End With
			Next
		End With
		
		' The form now matches the section, so it has no unsaved edits.
		vrmChanged = False
		
	End Sub
	
	Private Sub sublInitUI()
		
		Dim intCounter As Short
		Dim blnLoaded As Boolean
		
		vrmInit = True
		For intCounter = 0 To 15
			blnLoaded = fncgLoadComboOrListBox(cmbDOutType(intCounter), fncgCheckBackSlash(My.Application.Info.DirectoryPath) & fncgCheckBackSlash("sys") & vrgCurLang & "douttype.cfg", 0, True)
			' The list is cleared before being refilled, so calling this again does not duplicate
			' the entries.
			cmbDOutPulseLength(intCounter).Items.Clear()
			cmbDOutPulseLength(intCounter).Items.AddRange(pulseLenValues)
		Next
		vrmInit = False
	End Sub
	
	Private Sub sublUpDateObjects()
		
		Dim intCounter As Short
		Dim comCounter As Short
		Dim intCurDOut As Short = 0
		
		vrmInit = True
		Dim intObjectStart As Short
		Dim intObjectTop As Short
		Dim strDOutName As String
		Dim strDOutFullName As String
		Dim arrDOutsOK() As Short
		
		
		' Only counts 1 to 8 set an offset; any other count leaves intObjectStart at 0, so frames
		' sit at 700 twips instead of 350.
		Select Case vrgSections(vrgCurSection).DOutCOUNT
			Case 1 To 8
				intObjectStart = 350
				intObjectTop = 120
		End Select
		
		strDOutName = ""
		strDOutFullName = ""
		
		ReDim arrDOutsOK(16)
		
		vrmInit = True
		tabSwitchDOuts.TabPages.Clear()
		' Only the first three outputs get tabs here, though the arrays hold 16.
		For intCounter = 0 To 2
			With vrgDOUTPUTS(intCounter)
				If .DOutInUse = 1 Then
					
					' Slot 0 is overwritten on each pass, so it ends with the last in-use index
					' among 0 to 2, or 0 if none is in use.
					arrDOutsOK(0) = intCounter
					tabSwitchDOuts.TabPages.Add(tabSwitchDOutsArray(intCounter))
					
					
					' A DOutNum outside 1 to 3 keeps the names set for an earlier output, because
					' the strings are not reset inside the loop.
					If .DOutNum = 1 Then
						strDOutName = "Relais"
						strDOutFullName = "Relais"
					ElseIf .DOutNum = 2 Then
						strDOutName = "DO1"
						strDOutFullName = "Digital Output 1"
					ElseIf .DOutNum = 3 Then
						strDOutName = "DO2"
						strDOutFullName = "Digital Output 2"
					End If
					
					
					tabSwitchDOuts.TabPages(tabSwitchDOuts.TabPages.Count - 1).Text = strDOutName
					
					' With 1 to 8 outputs this is 700 minus 350, which is 350 twips, about 23
					' pixels at 15 twips per pixel.
					fraDOutSettings(intCounter).Top = CInt(VB6.TwipsToPixelsY(700 - intObjectStart))
					fraDOutSettings(intCounter).Text = strDOutFullName
					
					
					'set type
					For comCounter = 0 To cmbDOutType(intCounter).Items.Count - 1
						' The stored type is matched against each item's data, not its position;
						' if nothing matches, the previous selection stays.
						If VB6.GetItemData(cmbDOutType(intCounter), comCounter) = .DOutTYP Then
							cmbDOutType(intCounter).SelectedIndex = comCounter
							Exit For
						End If
					Next
					
					'set rest of the textboxes
					txtDOutMIN(intCounter).Text = fncgAddLeftOfDec(Trim(Str(.DOutMIN)))
					txtDOutMAX(intCounter).Text = fncgAddLeftOfDec(Trim(Str(.DOutMAX)))
					
					txtDOutMINFREQ(intCounter).Text = fncgAddLeftOfDec(Trim(Str(.DOutMINFREQ)))
					txtDOutMAXFREQ(intCounter).Text = fncgAddLeftOfDec(Trim(Str(.DOutMAXFREQ)))
					
					txtDOutTOT(intCounter).Text = fncgAddLeftOfDec(Trim(Str(.DOutTOT)))
					
					' The stored pulse length is used directly as a list position, so it must fall
					' within the pulseLenValues entries.
					cmbDOutPulseLength(intCounter).SelectedIndex = .DOutPulseLen
					
					'set the checkbox
					chkDOutINV(intCounter).CheckState = .DOutINV
				End If
				
			End With
			
			
		Next
		
		' The tab handler is run by hand so that the page chosen above is set up as if the user
		' had selected it.
		tabSwitchDOuts_SelectedIndexChanged(tabSwitchDOutsArray(arrDOutsOK(0)), New System.EventArgs())
		vrmInit = False
		
	End Sub
	
	Private Sub chkDOutINV_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkDOutINV.CheckStateChanged
		
		Dim intIndex As Short = chkDOutINV.GetIndex(eventSender)
		
		' The index is read first, but nothing is stored while controls are being filled from
		' code.
		If vrmInit = True Then Exit Sub
		
		vrgDOUTPUTS(intIndex).DOutINV = chkDOutINV(intIndex).CheckState
		vrmChanged = True
		
	End Sub
	
End Class
