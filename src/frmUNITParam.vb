' Edits one options string held in vrgOPTIONSParam.OPTIONS. Load applies localized captions and
' tooltips from vrgLang and fills the text box while vrmInit is set, so that filling is not
' counted as an edit. OK stores the text, or calls fncgLoadOptionDefaults when the box is empty,
' and ticks frmSectionsConfig.chkChanged. Closing with unsaved edits asks for confirmation.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Friend Class frmUNITParam
	Inherits System.Windows.Forms.Form
	
	
	''' <summary>
	''' Set by user typing; cleared by OK or by a Yes answer when closing. It drives both saving and
	''' the close prompt.
	''' </summary>
	Dim vrmChanged As Boolean
	Dim vrmInit As Boolean
	
	Private Sub sublChangeUI()
		Dim varPresentID As Object
		Dim strUCUIFormName As String
		Dim strUCUIControlName As String
		
		With vrgLang
			
			.OpenUIAccess()
			
			' Only entries whose form name matches this form, ignoring case, are applied.
			For varPresentID = 1 To .NumOfUIEntries
				.UIIndex = varPresentID
				'UPGRADE_WARNING: Select/Case statement has new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="4037D7E7-8093-454E-8CA5-C734950E36E5"'
				Select Case UCase(.UIFormName)
					Case UCase(Me.Name)
						' Caption der Controls für Me setzen
						On Error Resume Next
						If .UIText <> "" Then
							' Text für Control setzen
							' macht für Label, CommandButton
							' --- Text
							' commandButton muss als Text
							' Leerstring aufweisen da bei MDI-Child
							' fürs Ersetzen der Separatoren benötigt
							Me.Controls(.UIControlName).Text = .UIText
						End If
						If Err.Number Then
							strUCUIControlName = UCase(.UIControlName)
						End If
						If .TTText <> "" Then
							.TTText = Trim(.TTText)
							' Tool tip text setzen
							Me.ToolTip1.SetToolTip(Me.Controls.Item(.UIControlName), .TTText)
						End If
						On Error GoTo 0
				End Select
			Next varPresentID
			.CloseUIAccess()
			
		End With 'vrgLang
		
		Me.Text = fncgGetMes(113)
	End Sub
	
	Private Sub cmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click
		Me.Close()
	End Sub
	
	Private Sub cmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOK.Click
		
		' OK clears vrmChanged before closing, so the FormClosing prompt does not appear.
		If vrmChanged Then
			If txtOPTIONS.Text <> "" Then
				vrgOPTIONSParam.OPTIONS = txtOPTIONS.Text
			Else
				Call fncgLoadOptionDefaults()
			End If
			frmSectionsConfig.chkChanged.CheckState = System.Windows.Forms.CheckState.Checked
			vrmChanged = False
		End If
		Me.Close()
	End Sub
	
	Private Sub frmUNITParam_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' Must stay set until the text box is filled, or loading would mark the form as changed.
		vrmInit = True
		Call sublChangeUI()

        Me.barInfo.Items(0).Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Me.Width) - 500 - VB6.PixelsToTwipsX(Me.barInfo.Items(1).Width))
		Me.txtOPTIONS.Text = vrgOPTIONSParam.OPTIONS
		vrmInit = False
	End Sub
	
	Private Sub frmUNITParam_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
		Dim Cancel As Boolean = eventArgs.Cancel
		Dim UnloadMode As System.Windows.Forms.CloseReason = eventArgs.CloseReason
		
		Dim vrlAction As Short
		
		If vrmChanged Then
			vrlAction = MsgBox(fncgGetMes(70), MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, fncgGetMes(82))
			' A result of 7 means No: the close is cancelled and the edits stay in the box.
			If vrlAction = 7 Then   'Neinbutton
				Cancel = True
			Else
				vrmChanged = False
			End If
		End If

		eventArgs.Cancel = Cancel 'ist sowas von unfreundlich
	End Sub
	
	Private Sub txtOPTIONS_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtOPTIONS.TextChanged
		If Not vrmInit Then
			vrmChanged = True
		End If
	End Sub
End Class
