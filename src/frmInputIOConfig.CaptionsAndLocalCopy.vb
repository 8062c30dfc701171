' Declares 32 speed-sensor configuration buttons and two setup routines for the form. sublChangeUI
' applies localized text: per-control captions and tooltips from vrgLang, then shared captions for
' the form title and all 32 input slots from fncgGetMes. sublMoveVarToLocal copies the current
' section's in-use inputs into vrgINPUTS, placing each one by its input number.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class frmInputIOConfig
	Inherits System.Windows.Forms.Form

	Public WithEvents _cmdSpeedSensorConf_0 As System.Windows.Forms.Button
	Public WithEvents _cmdSpeedSensorConf_1 As System.Windows.Forms.Button
	Public WithEvents _cmdSpeedSensorConf_2 As System.Windows.Forms.Button
	Public WithEvents _cmdSpeedSensorConf_3 As System.Windows.Forms.Button
	Public WithEvents _cmdSpeedSensorConf_4 As System.Windows.Forms.Button
	Public WithEvents _cmdSpeedSensorConf_5 As System.Windows.Forms.Button
	Public WithEvents _cmdSpeedSensorConf_6 As System.Windows.Forms.Button
	Public WithEvents _cmdSpeedSensorConf_7 As System.Windows.Forms.Button
	Public WithEvents _cmdSpeedSensorConf_8 As System.Windows.Forms.Button
	Public WithEvents _cmdSpeedSensorConf_9 As System.Windows.Forms.Button
	Public WithEvents _cmdSpeedSensorConf_10 As System.Windows.Forms.Button
	Public WithEvents _cmdSpeedSensorConf_11 As System.Windows.Forms.Button
	Public WithEvents _cmdSpeedSensorConf_12 As System.Windows.Forms.Button
	Public WithEvents _cmdSpeedSensorConf_13 As System.Windows.Forms.Button
	Public WithEvents _cmdSpeedSensorConf_14 As System.Windows.Forms.Button
	Public WithEvents _cmdSpeedSensorConf_15 As System.Windows.Forms.Button
	Public WithEvents _cmdSpeedSensorConf_16 As System.Windows.Forms.Button
	Public WithEvents _cmdSpeedSensorConf_17 As System.Windows.Forms.Button
	Public WithEvents _cmdSpeedSensorConf_18 As System.Windows.Forms.Button
	Public WithEvents _cmdSpeedSensorConf_19 As System.Windows.Forms.Button
	Public WithEvents _cmdSpeedSensorConf_20 As System.Windows.Forms.Button
	Public WithEvents _cmdSpeedSensorConf_21 As System.Windows.Forms.Button
	Public WithEvents _cmdSpeedSensorConf_22 As System.Windows.Forms.Button
	Public WithEvents _cmdSpeedSensorConf_23 As System.Windows.Forms.Button
	Public WithEvents _cmdSpeedSensorConf_24 As System.Windows.Forms.Button
	Public WithEvents _cmdSpeedSensorConf_25 As System.Windows.Forms.Button
	Public WithEvents _cmdSpeedSensorConf_26 As System.Windows.Forms.Button
	Public WithEvents _cmdSpeedSensorConf_27 As System.Windows.Forms.Button
	Public WithEvents _cmdSpeedSensorConf_28 As System.Windows.Forms.Button
	Public WithEvents _cmdSpeedSensorConf_29 As System.Windows.Forms.Button
	Public WithEvents _cmdSpeedSensorConf_30 As System.Windows.Forms.Button
	Public WithEvents _cmdSpeedSensorConf_31 As System.Windows.Forms.Button
	
	''' <summary>
	''' Runs through every UI text entry between OpenUIAccess and CloseUIAccess. Only entries whose
	''' form name matches this form's name, ignoring case, are applied, each to the control with the
	''' entry's name.
	''' </summary>
	Private Sub sublChangeUI()
		Dim ctrl As Object
		With vrgLang
			
			.OpenUIAccess()
			
			For ctrl = 1 To .NumOfUIEntries
				.UIIndex = ctrl
				
				Select Case UCase(.UIFormName)
					
					Case UCase(Me.Name)
						' An entry naming a control this form lacks raises an error here; resuming
						' lets the loop go on to the remaining entries.
						On Error Resume Next
						' An empty text leaves the control's current caption unchanged.
						If .UIText <> "" Then Me.Controls.Item(.UIControlName).Text = .UIText
						If Err.Number <> 0 Then
							Dim cnm
							cnm = UCase(.UIControlName)
						End If
						' An empty tooltip text sets no tooltip; otherwise it is trimmed before
						' use.
						If .TTText <> "" Then
							.TTText = Trim(.TTText)
							
							ToolTip1.SetToolTip(Me.Controls.Item(.UIControlName), .TTText)
						End If
						On Error GoTo 0
				End Select
			Next ctrl
			' Pairs with OpenUIAccess above, once the loop over entries is done.
			Call .CloseUIAccess()
		End With
		
		Me.Text = fncgGetMes(62)
		
		' Slots 0 to 31 match the 32 buttons declared above; every slot gets the same captions.
		For ctrl = 0 To 31
			lblInputType(ctrl).Text = fncgGetMes(41)
			lblConstantValue(ctrl).Text = fncgGetMes(42)
			lblInputMIN(ctrl).Text = fncgGetMes(44)
			lblInputMAX(ctrl).Text = fncgGetMes(45)
			lblDEFAULT_BY_ERROR(ctrl).Text = fncgGetMes(174)
			cmdSpeedSensorConf(ctrl).Text = fncgGetMes(196)
		Next ctrl
		
	End Sub
	
	Private Sub sublMoveVarToLocal()
		' Copies the section's input count into vrmInpCount on its own; the loop below does not
		' use it.
		vrmInpCount = vrgSections(vrgCurSection).InpCOUNT
		
		With vrgSections(vrgCurSection)
            ' The section keeps its in-use inputs packed from index 0. Each goes to the slot of its
            ' number (INPNum - 1), whose tab and controls show and edit it; the other slots are
            ' marked unused.
            For i As Short = 0 To 31
                ' Clears the in-use flag of every slot first, so slots filled for an earlier
                ' section do not stay marked. Other fields of unused slots keep their old values.
                vrgINPUTS(i).InpInUse = 0
            Next i
            For i As Short = 0 To 31
                With .INPUTS(i)
                    ' Only entries whose flag is exactly 1 are copied; any other value is skipped.
                    If .InpInUse <> 1 Then Continue For
                    ' INPNum is 1-based, so it must lie between 1 and 32 to index the slot. For
                    ' example, an input with INPNum 5 stored at index 0 is copied to vrgINPUTS(4).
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
                End With
            Next i
		End With
	End Sub
End Class
