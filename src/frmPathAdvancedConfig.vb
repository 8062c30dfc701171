' Lets the user edit the advanced settings of one measuring path, the entry vrgPATHS(vrgCurPath),
' through a working copy held in vrmPATHS. On load the form reads the ADC choices from
' sys\adc.cfg, copies the global record into the working copy, fills the controls from it and then
' applies the language texts. Each control event writes its value back into the working copy and
' sets the dirty flag, unless the vrmInit guard shows the change came from code. OK writes the
' working copy back to the global record, and the copy button writes it to every path. Closing
' with unsaved edits asks first, and answering No keeps the form open.
Imports Microsoft.VisualBasic.Compatibility
Friend Class frmPathAdvancedConfig
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Dirty flag. Control events set it, and sublSaveValues and sublCopyValues clear it.
    ''' FormClosing reads it to decide whether to ask before the form closes.
    ''' </summary>
    Dim vrmChanged As Boolean
    ''' <summary>
    ''' Guard that is True while code is filling the controls. Every change handler tests it, so
    ''' values set by code are not copied back into vrmPATHS and do not mark the form as changed.
    ''' </summary>
    Dim vrmInit As Boolean
    ''' <summary>
    ''' Working copy of the current path's settings. Edits go only here until sublSaveValues or
    ''' sublCopyValues writes them into vrgPATHS.
    ''' </summary>
    Dim vrmPATHS As typPATH

	''' <summary>
	''' Built by sublLoadADC in the same order as the items of cmbPathADC, so a combo index is also
	''' an index into this array. cmbPathADC_SelectedIndexChanged and the ADC match in
	''' sublUpDateObjects both rely on that.
	''' </summary>
	Dim vrmADCCombo() As typADCCombo

	''' <summary>
	''' Applies language texts to this form. First it walks all UI entries from the language object
	''' and keeps those whose form name matches this form, ignoring case. Then it sets the caption
	''' and the fixed labels from numbered messages, so those labels end up with the message text
	''' even when the language file also has an entry for them.
	''' </summary>
	Private Sub sublChangeUI()
		Dim vlmLanguage As clsLanguageHandling
		Dim vlmCounter As Short
		Dim vlmTempString As String
		
		vlmLanguage = vrgLang
		
		vlmLanguage.OpenUIAccess()
		
		For vlmCounter = 1 To vlmLanguage.NumOfUIEntries
			vlmLanguage.UIIndex = vlmCounter
			
			Select Case UCase(vlmLanguage.UIFormName)
				Case UCase(Me.Name)
					With vlmLanguage
                        ' Entries naming a control that Me.Controls does not return raise an error
                        ' here, which is skipped. The string indexer of Controls searches only the
                        ' form's direct children, so controls inside a container are not found
                        ' this way.
                        On Error Resume Next
                        If .UIText <> "" Then
                            Me.Controls(.UIControlName).Text = .UIText
                        End If
                        If Err.Number <> 0 Then
                            vlmTempString = UCase(.UIControlName)
                        End If
                        If .TTText <> "" Then
                            .TTText = Trim(.TTText)
                            ' Empty tooltip text is skipped, so a control keeps its existing
                            ' tooltip unless the entry gives a new one.
                            ToolTip1.SetToolTip(Me.Controls(.UIControlName), .TTText)
                        End If
                        On Error GoTo 0
					End With
			End Select
		Next 
		
		' The UI access is closed after the loop. The local reference is then dropped, and the
		' global vrgLang is left untouched.
		vlmLanguage.CloseUIAccess()
		vlmLanguage = Nothing
		
		Me.Text = fncgGetMes(55)
		lblPathSIGNAL_MAX.Text = fncgGetMes(46)
		lblPathDELAY_US.Text = fncgGetMes(47)
		lblPathSIGNAL.Text = fncgGetMes(48)
		lblPathFREQUENCY.Text = fncgGetMes(49)
		lblPathFILTER_LOW.Text = fncgGetMes(50)
		lblPathFILTER_HIGH.Text = fncgGetMes(51)
		lblPathAGC.Text = fncgGetMes(52)
		lblPathGAIN.Text = fncgGetMes(53)
		lblPathMaxGain.Text = fncgGetMes(177)
		lblPathSIGNAL_MIN.Text = fncgGetMes(54)
		
		lblPathAUTOWINDOW.Text = fncgGetMes(145)
		lblPathCALFACTOR.Text = fncgGetMes(146)
		
		lblPathActivateCutOff.Text = fncgGetMes(169)
		lblPathCutOffTrigger.Text = fncgGetMes(170)
		lblPathCutOffBeforeTrigger.Text = fncgGetMes(171)
		lblPathCutOffAfterTrigger.Text = fncgGetMes(172)
		lblPathCutOffFilter.Text = fncgGetMes(173)
		
		lblPathCBMIN.Text = fncgGetMes(175)
		lblPathSAMPLES.Text = fncgGetMes(176)
		
	End Sub

	''' <summary>
	''' Writes the working copy into the global record of the current path and clears the dirty
	''' flag. Only the fields listed are written; PathSensorType, which sublMoveVarToLocal reads,
	''' keeps the value it already has in vrgPATHS.
	''' </summary>
	Private Sub sublSaveValues()

        With vrgPATHS(vrgCurPath)
            .PathAUTOWINDOW = vrmPATHS.PathAUTOWINDOW
            .PathSIGNAL_MIN = vrmPATHS.PathSIGNAL_MIN
            .PathDELAY_US = vrmPATHS.PathDELAY_US
            .PathSIGNAL = vrmPATHS.PathSIGNAL
            .PathFREQUENCY = vrmPATHS.PathFREQUENCY
            .PathFILTER_LOW = vrmPATHS.PathFILTER_LOW
            .PathFILTER_HIGH = vrmPATHS.PathFILTER_HIGH
            .PathAGC = vrmPATHS.PathAGC
            .PathADC = vrmPATHS.PathADC
            .PathGAIN = vrmPATHS.PathGAIN
            .PathMaxGain = vrmPATHS.PathMaxGain
            .PathCQMIN = vrmPATHS.PathCQMIN
            .PathSIGNAL_MAX = vrmPATHS.PathSIGNAL_MAX
            .PathAUTOWINDOW = vrmPATHS.PathAUTOWINDOW
            .PathCALFACTOR = vrmPATHS.PathCALFACTOR
            .PathSamples = vrmPATHS.PathSamples
            .PathCALFACTOR = vrmPATHS.PathCALFACTOR
            .PathCutOffEnable = vrmPATHS.PathCutOffEnable
            .PathCutOffTrigger = vrmPATHS.PathCutOffTrigger
            .PathCutOffBeforeTrigger = vrmPATHS.PathCutOffBeforeTrigger
            .PathCutOffAfterTrigger = vrmPATHS.PathCutOffAfterTrigger
            .PathCutOffFilter = vrmPATHS.PathCutOffFilter
        End With
		
		vrmChanged = False
		
	End Sub

    ''' <summary>
    ''' Called only from the copy button, which the load handler shows only when the current path is
    ''' 0. The loop assumes vrgPATHS has entries 0 to 15.
    ''' </summary>
    Private Sub sublCopyValues()
        Dim vlmPath As Short
        ' The current path is saved first, then paths 0 to 15 other than it are written from the
        ' same working copy.
        sublSaveValues()
        For vlmPath = 0 To 15
            If vlmPath <> vrgCurPath Then
                With vrgPATHS(vlmPath)
                    .PathAUTOWINDOW = vrmPATHS.PathAUTOWINDOW
                    .PathSIGNAL_MIN = vrmPATHS.PathSIGNAL_MIN
                    .PathDELAY_US = vrmPATHS.PathDELAY_US
                    .PathSIGNAL = vrmPATHS.PathSIGNAL
                    .PathFREQUENCY = vrmPATHS.PathFREQUENCY
                    .PathFILTER_LOW = vrmPATHS.PathFILTER_LOW
                    .PathFILTER_HIGH = vrmPATHS.PathFILTER_HIGH
                    .PathAGC = vrmPATHS.PathAGC
                    .PathADC = vrmPATHS.PathADC
                    .PathGAIN = vrmPATHS.PathGAIN
                    .PathMaxGain = vrmPATHS.PathMaxGain
                    .PathCQMIN = vrmPATHS.PathCQMIN
                    .PathSIGNAL_MAX = vrmPATHS.PathSIGNAL_MAX
                    .PathAUTOWINDOW = vrmPATHS.PathAUTOWINDOW
                    .PathCALFACTOR = vrmPATHS.PathCALFACTOR
                    .PathSamples = vrmPATHS.PathSamples
                    .PathCALFACTOR = vrmPATHS.PathCALFACTOR
                    .PathCutOffEnable = vrmPATHS.PathCutOffEnable
                    .PathCutOffTrigger = vrmPATHS.PathCutOffTrigger
                    .PathCutOffBeforeTrigger = vrmPATHS.PathCutOffBeforeTrigger
                    .PathCutOffAfterTrigger = vrmPATHS.PathCutOffAfterTrigger
                    .PathCutOffFilter = vrmPATHS.PathCutOffFilter
                End With
            End If
        Next
		' Clearing the flag means a later close does not ask, because every path already holds the
		' working copy.
		vrmChanged = False
	End Sub
	
	''' <summary>
	''' Fills every control from vrmPATHS while vrmInit is True, so no change handler runs its body.
	''' The limit checks run only after the guard is lowered. Callers must load vrmPATHS first, and
	''' must load vrmADCCombo first if the ADC box is to match.
	''' </summary>
	Private Sub sublUpDateObjects()
		Dim vlmIndex As Short
		Dim vlmCounter As Short
		
		vrmInit = True
		
		' The check boxes take the stored number directly as a CheckState, where 1 means Checked.
		' The enabling code below tests for exactly that value.
		chkPathAUTOWINDOW.CheckState = vrmPATHS.PathAUTOWINDOW
		' Numbers go through Str, which puts a leading space in front of positive values; Trim
		' removes it before fncgAddLeftOfDec formats the text. For example, 2.5 becomes " 2.5" and
		' then "2.5" before formatting.
		txtPathSIGNAL_MIN.Text = fncgAddLeftOfDec(Trim(Str(vrmPATHS.PathSIGNAL_MIN)))
		txtPathDELAY_US.Text = fncgAddLeftOfDec(Trim(Str(vrmPATHS.PathDELAY_US)))
		txtPathSIGNAL.Text = vrmPATHS.PathSIGNAL
		txtPathFREQUENCY.Text = fncgAddLeftOfDec(Trim(Str(vrmPATHS.PathFREQUENCY)))
		txtPathFILTER_LOW.Text = fncgAddLeftOfDec(Trim(Str(vrmPATHS.PathFILTER_LOW)))
		txtPathFILTER_HIGH.Text = fncgAddLeftOfDec(Trim(Str(vrmPATHS.PathFILTER_HIGH)))
		chkPathAGC.CheckState = VB6.CBoolToCheck(vrmPATHS.PathAGC)
		' -1 means no file entry matched the stored PathADC value; the fallback below uses it.
		vlmIndex = -1
		' Before sublLoadADC succeeds the array may never have been sized, so UBound can fail. The
		' error is skipped and the Err test leaves the loop without choosing an entry.
		On Error Resume Next
		For vlmCounter = 0 To UBound(vrmADCCombo)
			If Err.Number <> 0 Then
				Exit For
			End If
			' The first entry whose value equals the stored PathADC is selected, so with duplicate
			' values the earlier line of the file wins.
			If vrmPATHS.PathADC = vrmADCCombo(vlmCounter).ADCValue Then
				vlmIndex = vlmCounter
				cmbPathADC.SelectedIndex = vlmIndex
				Exit For
			End If
		Next 
		On Error GoTo 0
		If cmbPathADC.Items.Count > 0 Then
			If vlmIndex = -1 Then
				' This is the fallback when the stored value is not in the file; with fewer than
				' three entries the last one is shown. vrmInit is still True here, so PathADC keeps
				' the unmatched value. OK then saves that value unchanged unless the user picks an
				' entry.
				cmbPathADC.SelectedIndex = Math.Min(2, cmbPathADC.Items.Count - 1)
			End If
		End If
		' The signal min and max boxes are editable only while AGC is checked.
		' chkPathAGC_CheckStateChanged repeats this rule for changes the user makes.
		If chkPathAGC.CheckState = 1 Then
            txtPathSIGNAL_MIN.Enabled = True
            txtPathSIGNAL_MAX.Enabled = True
		Else
            txtPathSIGNAL_MIN.Enabled = False
            txtPathSIGNAL_MAX.Enabled = False
		End If
		txtPathGAIN.Text = fncgAddLeftOfDec(Trim(Str(vrmPATHS.PathGAIN)))
		txtPathMaxGain.Text = fncgAddLeftOfDec(Trim(Str(vrmPATHS.PathMaxGain)))
		txtPathCQMIN.Text = fncgAddLeftOfDec(Trim(Str(vrmPATHS.PathCQMIN)))
		txtPathSIGNAL_MAX.Text = fncgAddLeftOfDec(Trim(Str(vrmPATHS.PathSIGNAL_MAX)))
		' Index 0 is the default. Each item whose text equals the stored sample count, ignoring
		' case, moves the choice, so the last match wins. For example, 1024 becomes " 1024" from
		' Str, then "1024", and selects an item reading "1024".
		cmbPathSAMPLES.SelectedIndex = 0
		For vlmCounter = 0 To cmbPathSAMPLES.Items.Count - 1
			If UCase(VB6.GetItemString(cmbPathSAMPLES, vlmCounter)) = UCase(Trim(Str(vrmPATHS.PathSamples))) Then
				cmbPathSAMPLES.SelectedIndex = vlmCounter
			End If
		Next 
        ' Signal value "0" maps to index 0; any other value maps to its number minus one, so "2"
        ' selects index 1. cmbPathSIGNAL_SelectedIndexChanged stores the reverse mapping, index
        ' plus one.
        cmbPathSIGNAL.SelectedIndex = 0
		If vrmPATHS.PathSIGNAL <> "0" Then
            cmbPathSIGNAL.SelectedIndex = Val(vrmPATHS.PathSIGNAL) - 1
		End If
		txtPathCALFACTOR.Text = fncgAddLeftOfDec(Trim(Str(vrmPATHS.PathCALFACTOR)))
		
		txtPathCutOffTrigger.Text = fncgAddLeftOfDec(Trim(Str(vrmPATHS.PathCutOffTrigger)))
		txtPathCutOffBeforeTrigger.Text = fncgAddLeftOfDec(Trim(Str(vrmPATHS.PathCutOffBeforeTrigger)))
		txtPathCutOffAfterTrigger.Text = fncgAddLeftOfDec(Trim(Str(vrmPATHS.PathCutOffAfterTrigger)))
		chkPathActivateCutOff.CheckState = vrmPATHS.PathCutOffEnable
		chkPathCutOffFilter.CheckState = vrmPATHS.PathCutOffFilter
		
		' The trigger, before and after boxes and the filter check box are editable only while
		' cut-off is checked. chkPathActivateCutOff_CheckStateChanged repeats this rule.
		If chkPathActivateCutOff.CheckState = 1 Then
            txtPathCutOffTrigger.Enabled = True
            txtPathCutOffBeforeTrigger.Enabled = True
            txtPathCutOffAfterTrigger.Enabled = True
            chkPathCutOffFilter.Enabled = True
		Else
            txtPathCutOffTrigger.Enabled = False
            txtPathCutOffBeforeTrigger.Enabled = False
            txtPathCutOffAfterTrigger.Enabled = False
            chkPathCutOffFilter.Enabled = False
		End If
		
		' The guard is lowered before the limit checks, so any handler fired by them stores values
		' as user edits.
		vrmInit = False
		
		' Each limit check is passed the index looked up by its key name and the text box holding
		' that value. The same key names are used by the Enter, TextChanged and Leave handlers of
		' each box.
		fncgCheckLimits(fncgGetLimitIndex("PATH_XX_CALFACTOR"), txtPathCALFACTOR, False)
		fncgCheckLimits(fncgGetLimitIndex("PATH_XX_CQMIN"), txtPathCQMIN, False)
		fncgCheckLimits(fncgGetLimitIndex("PATH_XX_CUTOFF_AFTER_TRIGGER"), txtPathCutOffAfterTrigger, False)
		fncgCheckLimits(fncgGetLimitIndex("PATH_XX_CUTOFF_BEFORE_TRIGGER"), txtPathCutOffBeforeTrigger, False)
		fncgCheckLimits(fncgGetLimitIndex("PATH_XX_CUTOFF_TRIGGER"), txtPathCutOffTrigger, False)
		fncgCheckLimits(fncgGetLimitIndex("PATH_XX_DELAY_US"), txtPathDELAY_US, False)
		fncgCheckLimits(fncgGetLimitIndex("PATH_XX_FILTER_HIGH"), txtPathFILTER_HIGH, False)
		fncgCheckLimits(fncgGetLimitIndex("PATH_XX_FILTER_LOW"), txtPathFILTER_LOW, False)
		fncgCheckLimits(fncgGetLimitIndex("PATH_XX_FREQUENCY"), txtPathFREQUENCY, False)
		fncgCheckLimits(fncgGetLimitIndex("PATH_XX_GAIN"), txtPathGAIN, False)
		fncgCheckLimits(fncgGetLimitIndex("PATH_XX_GAIN_MAX"), txtPathMaxGain, False)
		fncgCheckLimits(fncgGetLimitIndex("PATH_XX_SIGNAL_MAX"), txtPathSIGNAL_MAX, False)
		fncgCheckLimits(fncgGetLimitIndex("PATH_XX_SIGNAL_MIN"), txtPathSIGNAL_MIN, False)
	End Sub

	''' <summary>
	''' Copies the global record of the current path into the working copy. This must run before
	''' sublUpDateObjects, which reads only vrmPATHS.
	''' </summary>
	Private Sub sublMoveVarToLocal()
		
        With vrgPATHS(vrgCurPath)
            vrmPATHS.PathSIGNAL_MIN = .PathSIGNAL_MIN
            vrmPATHS.PathDELAY_US = .PathDELAY_US
            vrmPATHS.PathSIGNAL = .PathSIGNAL
            vrmPATHS.PathFREQUENCY = .PathFREQUENCY
            vrmPATHS.PathFILTER_LOW = .PathFILTER_LOW
            vrmPATHS.PathFILTER_HIGH = .PathFILTER_HIGH
            vrmPATHS.PathAGC = .PathAGC
            vrmPATHS.PathADC = .PathADC
            vrmPATHS.PathGAIN = .PathGAIN
            vrmPATHS.PathMaxGain = .PathMaxGain
            vrmPATHS.PathCQMIN = .PathCQMIN
            vrmPATHS.PathSIGNAL_MAX = .PathSIGNAL_MAX
            vrmPATHS.PathAUTOWINDOW = .PathAUTOWINDOW
            vrmPATHS.PathCALFACTOR = .PathCALFACTOR
            vrmPATHS.PathSamples = .PathSamples
            vrmPATHS.PathSensorType = .PathSensorType
            vrmPATHS.PathCutOffEnable = .PathCutOffEnable
            vrmPATHS.PathCutOffTrigger = .PathCutOffTrigger
            vrmPATHS.PathCutOffBeforeTrigger = .PathCutOffBeforeTrigger
            vrmPATHS.PathCutOffAfterTrigger = .PathCutOffAfterTrigger
            vrmPATHS.PathCutOffFilter = .PathCutOffFilter
        End With
	End Sub
	
	''' <summary>
	''' Reads pairs from the file: a whole line as the description, then one Input field as the
	''' value. Each pair grows the array by one and adds the description to the combo, so the array
	''' and the combo stay index-aligned.
	''' </summary>
	Private Sub sublLoadADC()
		'subroutine will load file with adc-values
		'which are avaible for current pci-card
		
		Dim vlmNumOfADC As Short
		' FreeFile supplies an unused file number. Both the normal path and the error path close
		' it.
		Dim vlmFileHandle As Short
		Dim vlmFileName As String
		Dim vlmDummyCounter As Short
		
		'  1.   set filename
		'  2.   set file handle
		'  3.   open file
		'  4.   read file in array
		'  5.   close file handle
		
		'  1.   set filename
		vlmFileName = fncgCheckBackSlash(My.Application.Info.DirectoryPath) & fncgCheckBackSlash("sys") & "adc.cfg"
		
		On Error GoTo LoadADC_Err
		'  2.   set file handle
		vlmFileHandle = FreeFile
		'  3.   open file
		FileOpen(vlmFileHandle, vlmFileName, OpenMode.Input) 'open file for input
		
		' The items are cleared only after the file opened. If opening fails, the combo keeps the
		' items set at design time.
		cmbPathADC.Items.Clear()
		'  4.   read file in array
		Do 
			' vlmNumOfADC starts at 0, so the first ReDim makes one element. After n pairs the
			' array holds entries 0 to n-1.
			ReDim Preserve vrmADCCombo(vlmNumOfADC)
			vrmADCCombo(vlmNumOfADC).ADCValueDesc = LineInput(vlmFileHandle)
			Input(vlmFileHandle, vrmADCCombo(vlmNumOfADC).ADCValue)
			cmbPathADC.Items.Add(vrmADCCombo(vlmNumOfADC).ADCValueDesc)
			vlmNumOfADC = vlmNumOfADC + 1
		Loop While Not EOF(vlmFileHandle)
		'  5.   close file handle
		FileClose(vlmFileHandle)
		Exit Sub
		
LoadADC_Err: 
		
		' Any read or open error ends loading with a message giving the file name and error
		' number. Pairs read before the error stay in the array and the combo.
		vlmDummyCounter = MsgBox("Error loading file: " & vlmFileName & vbCr & "Error number: " & Str(Err.Number) & "(" & Err.Description & ")")
		FileClose(vlmFileHandle)
		Exit Sub
		
	End Sub
	
	''' <summary>
	''' A user change stores the CheckState number in the working copy, marks the form changed and
	''' enables or disables the cut-off inputs as a group.
	''' </summary>
	Private Sub chkPathActivateCutOff_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkPathActivateCutOff.CheckStateChanged
		
		If Not vrmInit Then
			
			vrmPATHS.PathCutOffEnable = chkPathActivateCutOff.CheckState
			
			vrmChanged = True
			
			If chkPathActivateCutOff.CheckState = 1 Then
                txtPathCutOffTrigger.Enabled = True
                txtPathCutOffBeforeTrigger.Enabled = True
                txtPathCutOffAfterTrigger.Enabled = True
                chkPathCutOffFilter.Enabled = True
			Else
                txtPathCutOffTrigger.Enabled = False
                txtPathCutOffBeforeTrigger.Enabled = False
                txtPathCutOffAfterTrigger.Enabled = False
                chkPathCutOffFilter.Enabled = False
			End If
			
		End If
		
	End Sub
	
	''' <summary>
	''' Stores the AGC state in the working copy and enables the signal min and max boxes only when
	''' the box is Checked.
	''' </summary>
	Private Sub chkPathAGC_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkPathAGC.CheckStateChanged
		
		If Not vrmInit Then
			
			vrmPATHS.PathAGC = chkPathAGC.CheckState
			
			vrmChanged = True
			
			If chkPathAGC.CheckState = 1 Then
                txtPathSIGNAL_MIN.Enabled = True
                txtPathSIGNAL_MAX.Enabled = True
			Else
                txtPathSIGNAL_MIN.Enabled = False
                txtPathSIGNAL_MAX.Enabled = False
			End If
			
		End If
		
	End Sub
	
	Private Sub chkPathAUTOWINDOW_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkPathAUTOWINDOW.CheckStateChanged
		
		If Not vrmInit Then
			
			vrmPATHS.PathAUTOWINDOW = chkPathAUTOWINDOW.CheckState
			
			vrmChanged = True
			
		End If
		
	End Sub
	
	Private Sub chkPathCutOffFilter_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkPathCutOffFilter.CheckStateChanged
		
		If Not vrmInit Then
			
			vrmPATHS.PathCutOffFilter = chkPathCutOffFilter.CheckState
			
			vrmChanged = True
			
		End If
		
	End Sub

    ''' <summary>
    ''' Maps the selected combo index back to the ADC value read from the file. This relies on the
    ''' combo and vrmADCCombo being filled in the same order.
    ''' </summary>
    Private Sub cmbPathADC_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmbPathADC.SelectedIndexChanged

        If Not vrmInit Then

            vrmPATHS.PathADC = vrmADCCombo(cmbPathADC.SelectedIndex).ADCValue

            vrmChanged = True

        End If

    End Sub

	''' <summary>
	''' The sample count is parsed from the item text with Val, so an item such as "512" stores 512.
	''' </summary>
	Private Sub cmbPathSAMPLES_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmbPathSAMPLES.SelectedIndexChanged
		
		If Not vrmInit Then
			
			vrmPATHS.PathSamples = Val(VB6.GetItemString(cmbPathSAMPLES, cmbPathSAMPLES.SelectedIndex))
			
			vrmChanged = True
			
		End If
		
	End Sub
	
	''' <summary>
	''' Closing here goes through FormClosing, which asks first when there are unsaved edits.
	''' </summary>
	Private Sub cmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click
		
		Me.Close()
		
	End Sub
	
	''' <summary>
	''' Saving first clears the dirty flag, so the FormClosing prompt is not shown.
	''' </summary>
	Private Sub cmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOK.Click
		
		sublSaveValues()
        Me.Close()
		
	End Sub
	
	''' <summary>
	''' Sets up the form in this order: size the status panel, load the ADC list, apply the German
	''' caption, copy the global values, fill the controls, and apply the language texts. The ADC
	''' list must exist before sublUpDateObjects tries to match the stored ADC value.
	''' </summary>
	Private Sub frmPathAdvancedConfig_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		' Panel 0 gets the form width minus 500 twips minus the width of panel 1, with the
		' arithmetic done in twips. At 15 twips per pixel, a 600 px form and a 100 px panel give
		' 9000 - 500 - 1500 = 7000 twips, which is about 466 px.
		barInfo.Items.Item(0).Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Me.Width) - 500 - VB6.PixelsToTwipsX(barInfo.Items.Item(1).Width))
		
		sublLoadADC()
		
		' Only German gets this literal caption; other languages keep the designer text unless
		' sublChangeUI later sets one for this control.
		If vrgCurLang = "GERMAN" Then
            copyPathSettings.Text = "Einstellungen für alle Pfade übernehmen"
		End If

		sublMoveVarToLocal()
		
		sublUpDateObjects()
		
		sublChangeUI()
        ' Copying to all paths is offered only while path 0 is being edited.
        If vrgCurPath <> 0 Then
            copyPathSettings.Visible = False
        Else
            copyPathSettings.Visible = True
        End If
	End Sub
	
	''' <summary>
	''' Runs on every close: OK, Cancel and the window's own close.
	''' </summary>
	Private Sub frmPathAdvancedConfig_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
		Dim Cancel As Boolean = eventArgs.Cancel
		Dim UnloadMode As System.Windows.Forms.CloseReason = eventArgs.CloseReason
		
		Dim vlmAnswer As Short
		' With unsaved edits the user is asked, and the No button is the default. No cancels the
		' close and keeps the edits in the working copy. Yes clears the flag and lets the form
		' close without writing the working copy to vrgPATHS.
		If vrmChanged = True Then
			'ask if form should be saved
			vlmAnswer = MsgBox(fncgGetMes(70), 20 + 256 + 32, fncgGetMes(82))
			'20 = Yes/no + Questionsign + default=No(256)
			If vlmAnswer = MsgBoxResult.No Then
				Cancel = True
			Else
				vrmChanged = False
			End If
		End If
		eventArgs.Cancel = Cancel
	End Sub
	
	''' <summary>
	''' Numeric text handlers share one pattern. fncgInputHandleAndCheck is called with the box and
	''' its limit key, and a True result leaves the working copy and the dirty flag unchanged.
	''' Otherwise the text is parsed with Val, which reads the leading number, so "12.5x" gives 12.5
	''' and empty text gives 0.
	''' </summary>
	Private Sub txtPathCALFACTOR_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPathCALFACTOR.TextChanged
		Dim CancelInput As Boolean
		
		If Not vrmInit Then
			
            CancelInput = fncgInputHandleAndCheck(txtPathCALFACTOR, "PATH_XX_CALFACTOR")
			
			If CancelInput Then Exit Sub
			
            vrmPATHS.PathCALFACTOR = Val(txtPathCALFACTOR.Text)

            vrmChanged = True
			
		End If
		
	End Sub
	
	''' <summary>
	''' Selects all the text so typing replaces it, and stores this field's limit index in the
	''' global vrgLimitIndex. Leaving the box does not reset that index.
	''' </summary>
	Private Sub txtPathCALFACTOR_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPathCALFACTOR.Enter
		
        txtPathCALFACTOR.SelectionStart = 0
        txtPathCALFACTOR.SelectionLength = Len(txtPathCALFACTOR.Text)
		
        vrgLimitIndex = fncgGetLimitIndex("PATH_XX_CALFACTOR")
		
	End Sub
	
	''' <summary>
	''' Rechecks the value against the same limit key when focus leaves the box.
	''' </summary>
	Private Sub txtPathCALFACTOR_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPathCALFACTOR.Leave
		
        fncgCheckLimits(fncgGetLimitIndex("PATH_XX_CALFACTOR"), txtPathCALFACTOR, False)
		
	End Sub
	
	''' <summary>
	''' Same pattern as the calibration factor handler, using the PATH_XX_CQMIN limit key.
	''' </summary>
	Private Sub txtPathCQMIN_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPathCQMIN.TextChanged
		Dim CancelInput As Boolean
		
		If Not vrmInit Then
			
            CancelInput = fncgInputHandleAndCheck(txtPathCQMIN, "PATH_XX_CQMIN")
			
			If CancelInput Then Exit Sub
			
            vrmPATHS.PathCQMIN = Val(txtPathCQMIN.Text)

            vrmChanged = True
			
			
		End If
		
	End Sub
	
	Private Sub txtPathCQMIN_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPathCQMIN.Enter
		
        txtPathCQMIN.SelectionStart = 0
        txtPathCQMIN.SelectionLength = Len(txtPathCQMIN.Text)
		
        vrgLimitIndex = fncgGetLimitIndex("PATH_XX_CQMIN")
		
	End Sub
	
	Private Sub txtPathCQMIN_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPathCQMIN.Leave
		
        fncgCheckLimits(fncgGetLimitIndex("PATH_XX_CQMIN"), txtPathCQMIN, False)
		
	End Sub
	
	''' <summary>
	''' Same pattern, using the PATH_XX_CUTOFF_AFTER_TRIGGER limit key.
	''' </summary>
	Private Sub txtPathCutOffAfterTrigger_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPathCutOffAfterTrigger.TextChanged
		Dim CancelInput As Boolean
		
		If Not vrmInit Then
			
            CancelInput = fncgInputHandleAndCheck(txtPathCutOffAfterTrigger, "PATH_XX_CUTOFF_AFTER_TRIGGER")
			
			If CancelInput Then Exit Sub
			
            vrmPATHS.PathCutOffAfterTrigger = Val(txtPathCutOffAfterTrigger.Text)

            vrmChanged = True
			
			
		End If
		
	End Sub
	
	Private Sub txtPathCutOffAfterTrigger_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPathCutOffAfterTrigger.Enter
		
        txtPathCutOffAfterTrigger.SelectionStart = 0
        txtPathCutOffAfterTrigger.SelectionLength = Len(txtPathCutOffAfterTrigger.Text)
		
        vrgLimitIndex = fncgGetLimitIndex("PATH_XX_CUTOFF_AFTER_TRIGGER")
		
	End Sub
	
	Private Sub txtPathCutOffAfterTrigger_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPathCutOffAfterTrigger.Leave
		
        fncgCheckLimits(fncgGetLimitIndex("PATH_XX_CUTOFF_AFTER_TRIGGER"), txtPathCutOffAfterTrigger, False)
		
	End Sub
	
	''' <summary>
	''' Same pattern, using the PATH_XX_CUTOFF_BEFORE_TRIGGER limit key.
	''' </summary>
	Private Sub txtPathCutOffBeforeTrigger_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPathCutOffBeforeTrigger.TextChanged
		Dim CancelInput As Boolean
		
		If Not vrmInit Then
			
            CancelInput = fncgInputHandleAndCheck(txtPathCutOffBeforeTrigger, "PATH_XX_CUTOFF_BEFORE_TRIGGER")
			
			If CancelInput Then Exit Sub
			
            vrmPATHS.PathCutOffBeforeTrigger = Val(txtPathCutOffBeforeTrigger.Text)

            vrmChanged = True
			
			
		End If
		
	End Sub
	
	Private Sub txtPathCutOffBeforeTrigger_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPathCutOffBeforeTrigger.Enter
		
        txtPathCutOffBeforeTrigger.SelectionStart = 0
        txtPathCutOffBeforeTrigger.SelectionLength = Len(txtPathCutOffBeforeTrigger.Text)
		
        vrgLimitIndex = fncgGetLimitIndex("PATH_XX_CUTOFF_BEFORE_TRIGGER")
		
	End Sub
	
	Private Sub txtPathCutOffBeforeTrigger_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPathCutOffBeforeTrigger.Leave
		
        fncgCheckLimits(fncgGetLimitIndex("PATH_XX_CUTOFF_BEFORE_TRIGGER"), txtPathCutOffBeforeTrigger, False)
		
	End Sub
	
	''' <summary>
	''' Same pattern, using the PATH_XX_CUTOFF_TRIGGER limit key.
	''' </summary>
	Private Sub txtPathCutOffTrigger_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPathCutOffTrigger.TextChanged
		Dim CancelInput As Boolean
		
		If Not vrmInit Then
			
            CancelInput = fncgInputHandleAndCheck(txtPathCutOffTrigger, "PATH_XX_CUTOFF_TRIGGER")
			
			If CancelInput Then Exit Sub
			
            vrmPATHS.PathCutOffTrigger = Val(txtPathCutOffTrigger.Text)

            vrmChanged = True
			
			
		End If
		
	End Sub
	
	Private Sub txtPathCutOffTrigger_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPathCutOffTrigger.Enter
		
        txtPathCutOffTrigger.SelectionStart = 0
        txtPathCutOffTrigger.SelectionLength = Len(txtPathCutOffTrigger.Text)
		
        vrgLimitIndex = fncgGetLimitIndex("PATH_XX_CUTOFF_TRIGGER")
		
	End Sub
	
	Private Sub txtPathCutOffTrigger_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPathCutOffTrigger.Leave
		
        fncgCheckLimits(fncgGetLimitIndex("PATH_XX_CUTOFF_TRIGGER"), txtPathCutOffTrigger, False)
		
	End Sub
	
	''' <summary>
	''' Same pattern, using the PATH_XX_DELAY_US limit key.
	''' </summary>
	Private Sub txtPathDELAY_US_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPathDELAY_US.TextChanged
		Dim CancelInput As Boolean
		
		If Not vrmInit Then
			
            CancelInput = fncgInputHandleAndCheck(txtPathDELAY_US, "PATH_XX_DELAY_US")
			
			If CancelInput Then Exit Sub
			
            vrmPATHS.PathDELAY_US = Val(txtPathDELAY_US.Text)

            vrmChanged = True
			
			
		End If
		
	End Sub
	
	Private Sub txtPathDELAY_US_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPathDELAY_US.Enter
		
        txtPathDELAY_US.SelectionStart = 0
        txtPathDELAY_US.SelectionLength = Len(txtPathDELAY_US.Text)
		
        vrgLimitIndex = fncgGetLimitIndex("PATH_XX_DELAY_US")
		
	End Sub
	
	Private Sub txtPathDELAY_US_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPathDELAY_US.Leave
		
        fncgCheckLimits(fncgGetLimitIndex("PATH_XX_DELAY_US"), txtPathDELAY_US, False)
		
	End Sub
	
	''' <summary>
	''' Same pattern, using the PATH_XX_FILTER_HIGH limit key.
	''' </summary>
	Private Sub txtPathFILTER_HIGH_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPathFILTER_HIGH.TextChanged
		Dim CancelInput As Boolean
		
		If Not vrmInit Then
			
            CancelInput = fncgInputHandleAndCheck(txtPathFILTER_HIGH, "PATH_XX_FILTER_HIGH")
			
			If CancelInput Then Exit Sub
			
            vrmPATHS.PathFILTER_HIGH = Val(txtPathFILTER_HIGH.Text)

            vrmChanged = True
			
			
		End If
		
	End Sub
	
	Private Sub txtPathFILTER_HIGH_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPathFILTER_HIGH.Enter
		
        txtPathFILTER_HIGH.SelectionStart = 0
        txtPathFILTER_HIGH.SelectionLength = Len(txtPathFILTER_HIGH.Text)
		
        vrgLimitIndex = fncgGetLimitIndex("PATH_XX_FILTER_HIGH")
		
	End Sub
	
	Private Sub txtPathFILTER_HIGH_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPathFILTER_HIGH.Leave
		
        fncgCheckLimits(fncgGetLimitIndex("PATH_XX_FILTER_HIGH"), txtPathFILTER_HIGH, False)
		
	End Sub
	
	''' <summary>
	''' Same pattern, using the PATH_XX_FILTER_LOW limit key.
	''' </summary>
	Private Sub txtPathFILTER_LOW_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPathFILTER_LOW.TextChanged
		Dim CancelInput As Boolean
		
		If Not vrmInit Then
			
            CancelInput = fncgInputHandleAndCheck(txtPathFILTER_LOW, "PATH_XX_FILTER_LOW")
			
			If CancelInput Then Exit Sub
			
            vrmPATHS.PathFILTER_LOW = Val(txtPathFILTER_LOW.Text)

            vrmChanged = True
			
			
		End If
		
	End Sub
	
	Private Sub txtPathFILTER_LOW_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPathFILTER_LOW.Enter
		
        txtPathFILTER_LOW.SelectionStart = 0
        txtPathFILTER_LOW.SelectionLength = Len(txtPathFILTER_LOW.Text)
		
        vrgLimitIndex = fncgGetLimitIndex("PATH_XX_FILTER_LOW")
		
	End Sub
	
	Private Sub txtPathFILTER_LOW_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPathFILTER_LOW.Leave
		
        fncgCheckLimits(fncgGetLimitIndex("PATH_XX_FILTER_LOW"), txtPathFILTER_LOW, False)
		
	End Sub
	
	''' <summary>
	''' Same pattern, using the PATH_XX_FREQUENCY limit key.
	''' </summary>
	Private Sub txtPathFREQUENCY_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPathFREQUENCY.TextChanged
		Dim CancelInput As Boolean
		
		If Not vrmInit Then
			
            CancelInput = fncgInputHandleAndCheck(txtPathFREQUENCY, "PATH_XX_FREQUENCY")
			
			If CancelInput Then Exit Sub
			
            vrmPATHS.PathFREQUENCY = Val(txtPathFREQUENCY.Text)

            vrmChanged = True
			
			
		End If
		
	End Sub
	
	Private Sub txtPathFREQUENCY_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPathFREQUENCY.Enter
		
        txtPathFREQUENCY.SelectionStart = 0
        txtPathFREQUENCY.SelectionLength = Len(txtPathFREQUENCY.Text)
		
        vrgLimitIndex = fncgGetLimitIndex("PATH_XX_FREQUENCY")
		
	End Sub
	
	Private Sub txtPathFREQUENCY_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPathFREQUENCY.Leave
		
        fncgCheckLimits(fncgGetLimitIndex("PATH_XX_FREQUENCY"), txtPathFREQUENCY, False)
		
	End Sub
	
	''' <summary>
	''' Same pattern, using the PATH_XX_GAIN limit key.
	''' </summary>
	Private Sub txtPathGAIN_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPathGAIN.TextChanged
		Dim CancelInput As Boolean
		
		If Not vrmInit Then
			
            CancelInput = fncgInputHandleAndCheck(txtPathGAIN, "PATH_XX_GAIN")
			
			If CancelInput Then Exit Sub
			
            vrmPATHS.PathGAIN = Val(txtPathGAIN.Text)

            vrmChanged = True
			
			
		End If
		
	End Sub
	
	Private Sub txtPathGAIN_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPathGAIN.Enter
		
        txtPathGAIN.SelectionStart = 0
        txtPathGAIN.SelectionLength = Len(txtPathGAIN.Text)
		
        vrgLimitIndex = fncgGetLimitIndex("PATH_XX_GAIN")
		
	End Sub
	
	Private Sub txtPathGAIN_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPathGAIN.Leave
		
        fncgCheckLimits(fncgGetLimitIndex("PATH_XX_GAIN"), txtPathGAIN, False)
		
	End Sub
	
	''' <summary>
	''' The maximum gain box uses the PATH_XX_GAIN_MAX key, not a key built from its own name.
	''' </summary>
	Private Sub txtPathMaxGain_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPathMaxGain.TextChanged
		Dim CancelInput As Boolean
		
		If Not vrmInit Then
			
            CancelInput = fncgInputHandleAndCheck(txtPathMaxGain, "PATH_XX_GAIN_MAX")
			
			If CancelInput Then Exit Sub
			
            vrmPATHS.PathMaxGain = Val(txtPathMaxGain.Text)

            vrmChanged = True
			
			
		End If
		
	End Sub
	
	Private Sub txtPathMaxGain_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPathMaxGain.Enter
		
        txtPathMaxGain.SelectionStart = 0
        txtPathMaxGain.SelectionLength = Len(txtPathMaxGain.Text)
		
        vrgLimitIndex = fncgGetLimitIndex("PATH_XX_GAIN_MAX")
		
	End Sub
	
	Private Sub txtPathMaxGain_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPathMaxGain.Leave
		
        fncgCheckLimits(fncgGetLimitIndex("PATH_XX_GAIN_MAX"), txtPathMaxGain, False)
		
	End Sub
	
	''' <summary>
	''' The signal text is stored as text, not parsed with Val. fncgNumericInputHandle runs before
	''' the guard test, so it also runs when code sets the text.
	''' </summary>
	Private Sub txtPathSIGNAL_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPathSIGNAL.TextChanged
		
        fncgNumericInputHandle(txtPathSIGNAL, 0, 0)
		
		If Not vrmInit Then
			
            vrmPATHS.PathSIGNAL = txtPathSIGNAL.Text

            vrmChanged = True
			
		End If
		
	End Sub
	
	''' <summary>
	''' Selects all the text on entry. This box sets no limit index, unlike the numeric boxes.
	''' </summary>
	Private Sub txtPathSIGNAL_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPathSIGNAL.Enter
		
        txtPathSIGNAL.SelectionStart = 0
        txtPathSIGNAL.SelectionLength = Len(txtPathSIGNAL.Text)
		
	End Sub
	
	Private Sub txtPathSIGNAL_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPathSIGNAL.Leave
		
        ' Pads the stored signal text on the right with zeros to six characters, so "12" becomes
        ' "120000". The guard is raised around the text update, so TextChanged stores nothing and
        ' the form is not marked changed by the padding alone.
        If Len(vrmPATHS.PathSIGNAL) < 6 Then
            vrmPATHS.PathSIGNAL = vrmPATHS.PathSIGNAL & New String("0"c, 6 - Len(vrmPATHS.PathSIGNAL))
            vrmInit = True
            txtPathSIGNAL.Text = vrmPATHS.PathSIGNAL
            vrmInit = False
        End If
		
	End Sub
	
	''' <summary>
	''' Same pattern, using the PATH_XX_SIGNAL_MAX limit key.
	''' </summary>
	Private Sub txtPathSIGNAL_MAX_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPathSIGNAL_MAX.TextChanged
		Dim CancelInput As Boolean
		
		If Not vrmInit Then
			
            CancelInput = fncgInputHandleAndCheck(txtPathSIGNAL_MAX, "PATH_XX_SIGNAL_MAX")
			
			If CancelInput Then Exit Sub
			
            vrmPATHS.PathSIGNAL_MAX = Val(txtPathSIGNAL_MAX.Text)

            vrmChanged = True
						
		End If
		
	End Sub
	
	Private Sub txtPathSIGNAL_MAX_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPathSIGNAL_MAX.Enter
		
        txtPathSIGNAL_MAX.SelectionStart = 0
        txtPathSIGNAL_MAX.SelectionLength = Len(txtPathSIGNAL_MAX.Text)
		
        vrgLimitIndex = fncgGetLimitIndex("PATH_XX_SIGNAL_MAX")
		
	End Sub
	
	Private Sub txtPathSIGNAL_MAX_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPathSIGNAL_MAX.Leave
		
        fncgCheckLimits(fncgGetLimitIndex("PATH_XX_SIGNAL_MAX"), txtPathSIGNAL_MAX, False)
		
	End Sub
	
	''' <summary>
	''' Same pattern, using the PATH_XX_SIGNAL_MIN limit key.
	''' </summary>
	Private Sub txtPathSIGNAL_MIN_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPathSIGNAL_MIN.TextChanged
		Dim CancelInput As Boolean
		
		If Not vrmInit Then
			
            CancelInput = fncgInputHandleAndCheck(txtPathSIGNAL_MIN, "PATH_XX_SIGNAL_MIN")
			
			If CancelInput Then Exit Sub
			
            vrmPATHS.PathSIGNAL_MIN = Val(txtPathSIGNAL_MIN.Text)

            vrmChanged = True
			
			
		End If
		
	End Sub
	
	Private Sub txtPathSIGNAL_MIN_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPathSIGNAL_MIN.Enter
		
        txtPathSIGNAL_MIN.SelectionStart = 0
        txtPathSIGNAL_MIN.SelectionLength = Len(txtPathSIGNAL_MIN.Text)
		
        vrgLimitIndex = fncgGetLimitIndex("PATH_XX_SIGNAL_MIN")
		
	End Sub
	
	Private Sub txtPathSIGNAL_MIN_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPathSIGNAL_MIN.Leave
		
        fncgCheckLimits(fncgGetLimitIndex("PATH_XX_SIGNAL_MIN"), txtPathSIGNAL_MIN, False)
		
	End Sub

    ''' <summary>
    ''' Stores the selected index plus one as the signal value, so the first item gives 1. This
    ''' overwrites whatever was typed in txtPathSIGNAL.
    ''' </summary>
    Private Sub cmbPathSIGNAL_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbPathSIGNAL.SelectedIndexChanged

        If Not vrmInit Then

            vrmPATHS.PathSIGNAL = cmbPathSIGNAL.SelectedIndex + 1

            vrmChanged = True

        End If

    End Sub

    ''' <summary>
    ''' Writes the working copy to all paths, then refills the controls from the same working copy
    ''' so the limit checks run again.
    ''' </summary>
    Private Sub copyPathSettings_Click(sender As System.Object, e As System.EventArgs) Handles copyPathSettings.Click
        sublCopyValues()
        sublUpDateObjects()

    End Sub
End Class
