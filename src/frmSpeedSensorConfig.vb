' Edits the settings of the speed-sensor input (input type 4) of the current section in a dialog.
' On load, the section's type-4 inputs are copied into the shared vrgINPUTS array, their values
' are shown in the text boxes and the check box, and the labels are set for the current language.
' Each edit is written at once to vrgINPUTS(vrgSpeedIndex), and vrmChanged is set. OK copies the
' entries back into vrgSections and flags frmSectionsConfig as changed. Closing with pending edits
' asks the user first.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Friend Class frmSpeedSensorConfig
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Set by every edit handler and cleared by a save or a confirmed close; FormClosing reads it
	''' to decide whether to ask before closing.
	''' </summary>
	Dim vrmChanged As Boolean
	''' <summary>
	''' True only while sublUpDateObjects fills the controls, so the TextChanged and
	''' CheckStateChanged handlers skip writing back the values they are shown.
	''' </summary>
	Dim vrmInit As Boolean
	
	''' <summary>
	''' Sets the form, label and button captions from the message table by number.
	''' </summary>
	Private Sub sublChangeUI()
        
        Me.Text = fncgGetMes(200)
		
		lblInfo.Text = fncgGetMes(199)
		lblInputMIN.Text = fncgGetMes(201)
		lblInputMAX.Text = fncgGetMes(202)
		lblLEVEL.Text = fncgGetMes(203)
		lblFAIL.Text = fncgGetMes(204)
		lblUPPER.Text = fncgGetMes(205)
		lblLOWER.Text = fncgGetMes(206)
		lblDEADBAND.Text = fncgGetMes(207)
		
		cmdCancel.Text = fncgGetMes(183)
		
        ' This runs after the message lookups, so for German it replaces the captions that
        ' messages 201 and 202 just set.
        If vrgCurLang = "GERMAN" Then
            lblInputMIN.Text = "Geschwindigkeitswert bei 4mA [m/s]"
            lblInputMAX.Text = "Geschwindigkeitswert bei 20mA [m/s]"
        End If
	End Sub
	
	''' <summary>
	''' Copies the stored values of the speed input from vrgINPUTS into the controls; it needs
	''' sublMoveVarToLocal to have run first.
	''' </summary>
	Private Sub sublUpDateObjects()
		Dim introut As Short
		
		vrmInit = True
		' Every in-use type-4 entry overwrites the controls, so the last such entry in the array
		' is the one shown. If there is none, the controls keep the text they already had.
		For introut = 0 To vrgINPUTS.Length - 1
			If vrgINPUTS(introut).InpTYP = 4 And vrgINPUTS(introut).InpInUse = 1 Then
				With vrgINPUTS(introut)
					' Str puts a leading space before a non-negative number and always uses a
					' period as the decimal mark, which Trim removes. For example, 0.5 becomes "
					' .5" and then ".5" before fncgAddLeftOfDec receives it.
					txtInputMIN.Text = fncgAddLeftOfDec(VB.Trim(Str(.InpMIN)))
					txtInputMAX.Text = fncgAddLeftOfDec(VB.Trim(Str(.InpMAX)))
					' InpFail is converted implicitly under Option Strict Off: 0 means unchecked,
					' 1 checked and 2 indeterminate.
					chkFAIL.CheckState = .InpFail
					txtLEVEL.Text = fncgAddLeftOfDec(VB.Trim(Str(.InpLEVEL)))
					txtUPPER.Text = fncgAddLeftOfDec(VB.Trim(Str(.InpUPPER)))
					txtLOWER.Text = fncgAddLeftOfDec(VB.Trim(Str(.InpLOWER)))
					txtDEADBAND.Text = fncgAddLeftOfDec(VB.Trim(Str(.InpDEADBAND)))
				End With
			End If
		Next introut
		vrmInit = False
		
	End Sub
	
	Private Sub sublMoveVarToLocal()
		Dim introut As Short
        ' The loop runs over a fixed 32 entries and copies only in-use entries of type 4, each to
        ' the slot of its number (INPNum - 1) as frmInputIOConfig keeps them and vrgSpeedIndex
        ' points; other entries in vrgINPUTS keep whatever they held before.
        For introut = 0 To 31
            With vrgSections(vrgCurSection).INPUTS(introut)
                If .InpTYP = 4 And .InpInUse = 1 Then
                    vrgINPUTS(.INPNum - 1).InpInUse = .InpInUse
                    vrgINPUTS(.INPNum - 1).InpKONST = .InpKONST
                    vrgINPUTS(.INPNum - 1).InpKONSTUse = .InpKONSTUse
                    vrgINPUTS(.INPNum - 1).InpMAX = .InpMAX
                    vrgINPUTS(.INPNum - 1).InpMIN = .InpMIN
                    vrgINPUTS(.INPNum - 1).INPNum = .INPNum
                    vrgINPUTS(.INPNum - 1).InpTYP = .InpTYP
                    vrgINPUTS(.INPNum - 1).InpLEVEL = .InpLEVEL
                    vrgINPUTS(.INPNum - 1).InpDEADBAND = .InpDEADBAND
                    vrgINPUTS(.INPNum - 1).InpDefaultByError = .InpDefaultByError
                End If
            End With
        Next introut
    End Sub
	
	''' <summary>
	''' Writes the edited vrgINPUTS entries back into the current section; cmdOK_Click calls it.
	''' </summary>
	Private Sub sublSaveValues()
		
		Dim introut, vrlPacked As Short
        For introut = 0 To 31
            ' Only in-use entries of type 4 go back to the current section, to the entry the
            ' section packs them in: vrlPacked counts the in-use slots below (in ascending input
            ' number). This also clears vrmChanged, so a following close does not prompt.
            If vrgINPUTS(introut).InpTYP = 4 And vrgINPUTS(introut).InpInUse = 1 Then
                With vrgSections(vrgCurSection).INPUTS(vrlPacked)
                    .InpInUse = vrgINPUTS(introut).InpInUse
                    .InpKONST = vrgINPUTS(introut).InpKONST
                    .InpKONSTUse = vrgINPUTS(introut).InpKONSTUse
                    .InpMAX = vrgINPUTS(introut).InpMAX
                    .InpMIN = vrgINPUTS(introut).InpMIN
                    .INPNum = vrgINPUTS(introut).INPNum
                    .InpTYP = vrgINPUTS(introut).InpTYP
                    .InpLEVEL = vrgINPUTS(introut).InpLEVEL
                    .InpDEADBAND = vrgINPUTS(introut).InpDEADBAND
                    .InpDefaultByError = vrgINPUTS(introut).InpDefaultByError
                End With
            End If
            ' This counts every in-use entry of any type. For example, if entries 0 and 2 are in
            ' use and only entry 2 is type 4, entry 2 is written to section slot 1.
            If vrgINPUTS(introut).InpInUse = 1 Then vrlPacked = vrlPacked + 1
        Next introut
        vrmChanged = False
    End Sub
	
    ''' <summary>
    ''' Like the text handlers, this stores the new state in the entry at vrgSpeedIndex, not in the
    ''' entry found during loading.
    ''' </summary>
    Private Sub chkFAIL_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkFAIL.CheckStateChanged
        If vrmInit = True Then Exit Sub
        vrgINPUTS(vrgSpeedIndex).InpFail = chkFAIL.CheckState
        vrmChanged = True
	End Sub
	
	Private Sub txtInputMIN_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtInputMIN.TextChanged
		If vrmInit = True Then Exit Sub
		' If fncgInputHandleAndCheck returns True, the text is not stored and vrmChanged stays as
		' it was.
		If fncgInputHandleAndCheck(txtInputMIN, "SPEED_MIN") = True Then Exit Sub
		' Val reads only the leading number, with a period as the decimal mark, so "1.5x" gives
		' 1.5 and an empty box gives 0.
		vrgINPUTS(vrgSpeedIndex).InpMIN = Val(txtInputMIN.Text)

		vrmChanged = True
	End Sub
	
	''' <summary>
	''' Selects the whole text so typing replaces it, and points vrgLimitIndex at the SPEED_MIN
	''' limits while this box has focus.
	''' </summary>
	Private Sub txtInputMIN_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtInputMIN.Enter
		txtInputMIN.SelectionStart = 0
		txtInputMIN.SelectionLength = Len(txtInputMIN.Text)
		vrgLimitIndex = fncgGetLimitIndex("SPEED_MIN")
	End Sub
	
	''' <summary>
	''' When focus leaves the box, its text is checked against the SPEED_MIN limits. The False
	''' passed to fncgCheckLimits is the same for every field.
	''' </summary>
	Private Sub txtInputMIN_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtInputMIN.Leave
		Dim introut As Short
		introut = fncgGetLimitIndex("SPEED_MIN")
		fncgCheckLimits(introut, txtInputMIN, False)
	End Sub
	
	''' <summary>
	''' Follows the same pattern as the MIN box: skip while loading, let the check veto, store the
	''' value with Val, then mark the dialog changed.
	''' </summary>
	Private Sub txtInputMAX_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtInputMAX.TextChanged
		If vrmInit = True Then Exit Sub
		If fncgInputHandleAndCheck(txtInputMAX, "SPEED_MAX") = True Then Exit Sub
		vrgINPUTS(vrgSpeedIndex).InpMAX = Val(txtInputMAX.Text)

		vrmChanged = True
	End Sub
	
	Private Sub txtInputMAX_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtInputMAX.Enter
		txtInputMAX.SelectionStart = 0
		txtInputMAX.SelectionLength = Len(txtInputMAX.Text)
        vrgLimitIndex = fncgGetLimitIndex("SPEED_MAX")
    End Sub
	
	Private Sub txtInputMAX_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtInputMAX.Leave
		Dim introut As Short
		introut = fncgGetLimitIndex("SPEED_MAX")
		fncgCheckLimits(introut, txtInputMAX, False)
	End Sub
	
    ''' <summary>
    ''' The LEVEL, UPPER, LOWER and DEADBAND boxes repeat the same set of Enter, TextChanged and
    ''' Leave handlers, each with its own limit key and its own field of vrgINPUTS.
    ''' </summary>
    Private Sub txtLEVEL_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtLEVEL.TextChanged
        If vrmInit = True Then Exit Sub
        If fncgInputHandleAndCheck(txtLEVEL, "SPEED_LEVEL") = True Then Exit Sub
        vrgINPUTS(vrgSpeedIndex).InpLEVEL = Val(txtLEVEL.Text)
        vrmChanged = True
    End Sub

    Private Sub txtLEVEL_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtLEVEL.Enter
        txtLEVEL.SelectionStart = 0
        txtLEVEL.SelectionLength = Len(txtLEVEL.Text)
        vrgLimitIndex = fncgGetLimitIndex("SPEED_LEVEL")
    End Sub

    Private Sub txtLEVEL_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtLEVEL.Leave
        Dim introut As Short
        introut = fncgGetLimitIndex("SPEED_LEVEL")
        fncgCheckLimits(introut, txtLEVEL, False)
    End Sub

    Private Sub txtUPPER_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtUPPER.TextChanged
        If vrmInit = True Then Exit Sub
        If fncgInputHandleAndCheck(txtUPPER, "SPEED_UPPER") = True Then Exit Sub
        vrgINPUTS(vrgSpeedIndex).InpUPPER = Val(txtUPPER.Text)
        vrmChanged = True
    End Sub

    Private Sub txtUPPER_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtUPPER.Enter
        txtUPPER.SelectionStart = 0
        txtUPPER.SelectionLength = Len(txtUPPER.Text)
        vrgLimitIndex = fncgGetLimitIndex("SPEED_UPPER")
    End Sub

    Private Sub txtUPPER_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtUPPER.Leave
        Dim introut As Short
        introut = fncgGetLimitIndex("SPEED_UPPER")
        fncgCheckLimits(introut, txtUPPER, False)
    End Sub

    Private Sub txtLOWER_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtLOWER.TextChanged
        If vrmInit = True Then Exit Sub
        If fncgInputHandleAndCheck(txtLOWER, "SPEED_LOWER") = True Then Exit Sub
        vrgINPUTS(vrgSpeedIndex).InpLOWER = Val(txtLOWER.Text)
        vrmChanged = True
    End Sub

    Private Sub txtLOWER_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtLOWER.Enter
        txtLOWER.SelectionStart = 0
        txtLOWER.SelectionLength = Len(txtLOWER.Text)
        vrgLimitIndex = fncgGetLimitIndex("SPEED_LOWER")
    End Sub

    Private Sub txtLOWER_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtLOWER.Leave
        Dim introut As Short
        introut = fncgGetLimitIndex("SPEED_LOWER")
        fncgCheckLimits(introut, txtLOWER, False)
    End Sub

    Private Sub txtDEADBAND_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtDEADBAND.TextChanged
        If vrmInit = True Then Exit Sub
        If fncgInputHandleAndCheck(txtDEADBAND, "SPEED_DEADBAND") = True Then Exit Sub
        vrgINPUTS(vrgSpeedIndex).InpDEADBAND = Val(txtDEADBAND.Text)
        vrmChanged = True
    End Sub

    Private Sub txtDEADBAND_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtDEADBAND.Enter
        txtDEADBAND.SelectionStart = 0
        txtDEADBAND.SelectionLength = Len(txtDEADBAND.Text)
        vrgLimitIndex = fncgGetLimitIndex("SPEED_DEADBAND")
    End Sub

    Private Sub txtDEADBAND_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtDEADBAND.Leave
        Dim introut As Short
        introut = fncgGetLimitIndex("SPEED_DEADBAND")
        fncgCheckLimits(introut, txtDEADBAND, False)
    End Sub

    ''' <summary>
    ''' Closing here goes through FormClosing, so pending edits prompt before the dialog closes
    ''' without saving to the section.
    ''' </summary>
    Private Sub cmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    Private Sub cmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOK.Click
        Call sublSaveValues()
        ' Ticking this check box on the sections dialog tells it that the section data has
        ' changed.
        frmSectionsConfig.chkChanged.CheckState = System.Windows.Forms.CheckState.Checked
        ' Clearing the flag before Close keeps FormClosing from asking about edits that were just
        ' saved.
        vrmChanged = False
        Me.Close()
    End Sub

    ''' <summary>
    ''' Closing is cancelled only when there are pending edits and the user answers No. No is the
    ''' default button. Answering Yes closes without copying to the section, though vrgINPUTS keeps
    ''' the edits.
    ''' </summary>
    Private Sub frmSpeedSensorConfig_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Dim Cancel As Boolean = eventArgs.Cancel
        Dim UnloadMode As System.Windows.Forms.CloseReason = eventArgs.CloseReason

        Dim iAnswer As Short
        If vrmChanged = True Then
            iAnswer = MsgBox(fncgGetMes(70), MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, fncgGetMes(83))
            If iAnswer = MsgBoxResult.No Then
                Cancel = True
            Else
                vrmChanged = False
            End If
        End If

        eventArgs.Cancel = Cancel
    End Sub

    Private Sub frmSpeedSensorConfig_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' The sizing is done in twips: panel 1 gets the form width minus 500 twips minus panel 2's
        ' width. At 15 twips per pixel, a 600-pixel form and a 100-pixel panel 2 give 9000 - 500 -
        ' 1500 = 7000 twips, about 466 pixels.
        _barInfo_Panel1.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Me.Width) - 500 - VB6.PixelsToTwipsX(_barInfo_Panel2.Width))

        ' The order matters: vrgINPUTS must be filled from the section before sublUpDateObjects
        ' reads it into the controls.
        Call sublMoveVarToLocal()
        Call sublUpDateObjects()
        Call sublChangeUI()
        ' The designer's texts raise TextChanged before vrmInit is ever set, so the flag is
        ' cleared last and a dialog closed without edits does not ask.
        vrmChanged = False
    End Sub

End Class
