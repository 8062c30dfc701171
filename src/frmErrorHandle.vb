' Shows a dialog whose four buttons each store a choice code in the shared vrgErrorNextStep and
' then close the form, so a caller reads that value after the dialog closes. On load, captions and
' tooltips are replaced from the vrgLang UI entries for this form.
Option Strict Off
Option Explicit On
Friend Class frmErrorHandle
    Inherits System.Windows.Forms.Form
	
	
	Public Sub sublChangeUI()
		
		Dim varIndex As Object
        '----------------------------------------------------------------------------------------'
        '                                                                                        '
        '       1. open file with designations                                                   '
        '                                                                                        '
        '----------------------------------------------------------------------------------------'
		
		With vrgLang 
			.OpenUIAccess()
			
			
			' Setting UIIndex selects entry 1 to NumOfUIEntries, and the fields read after it
			' belong to that entry.
			For varIndex = 1 To .NumOfUIEntries
				.UIIndex = varIndex
				' Case is ignored, so only entries whose form name matches this form's name apply.
				Select Case UCase(.UIFormName)
					Case UCase(Me.Name)
						' Until On Error GoTo 0, an entry naming a control that is not on this
						' form does not stop the loop.
						On Error Resume Next
						If .UIText <> "" Then
							Me.Controls.Item(.UIControlName).Text = .UIText
						End If
						If Err.Number Then
							With Err
								UCase(.Source)
							End With
							UCase(.UIControlName)
						End If
						If .TTText <> "" Then
							' An empty tooltip entry leaves the existing tooltip unchanged.
							.TTText = Trim(.TTText)
							ToolTip1.SetToolTip(Me.Controls.Item(.UIControlName) , .TTText)
						End If
						On Error GoTo 0
				End Select 
			Next 
			' This closes the access opened before the loop.
			.CloseUIAccess()
		End With 
		
		Me.Text = "Branotix - Delta2Wave Parameter  - " & fncgGetMes(65)
	End Sub
	
	Private Sub cmdExitApp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExitApp.Click
		' The four buttons store distinct codes: 3 here, 2 for cmdExitSub, 1 for cmdNext and 0 for
		' cmdRepeat.
		vrgErrorNextStep = 3
		Me.Close()
	End Sub
	
	Private Sub cmdExitSub_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExitSub.Click
		vrgErrorNextStep = 2
		Me.Close()
	End Sub
	
	Private Sub cmdNext_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdNext.Click
		vrgErrorNextStep = 1
		Me.Close()
	End Sub
	
	Private Sub cmdRepeat_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRepeat.Click
		vrgErrorNextStep = 0
		Me.Close()
	End Sub
	
	''' <summary>
	''' Translated texts are applied before the form is first shown.
	''' </summary>
	Private Sub frmErrorHandle_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		sublChangeUI()
	End Sub
End Class
