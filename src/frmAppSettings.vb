' A dialog for the global limit-checking setting. Toggling the checkbox writes straight into
' vrgCheckLimits, and Load records the starting state. OK saves through subgSaveAppSettings and
' closes. Any close with unsaved toggles asks for confirmation: the form stays open or the
' starting value is restored.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Friend Class frmAppSettings
	Inherits System.Windows.Forms.Form
	
	Dim vrmChanged As Boolean
	''' <summary>
	''' Set while Load assigns the checkbox, so the change handler ignores that assignment and the
	''' form does not start out marked changed.
	''' </summary>
	Dim vrmInit As Boolean
	Dim vrmOrigCheckLimits As System.Windows.Forms.CheckState
	
	
	Private Sub chkAppCheckLimits_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkAppCheckLimits.CheckStateChanged
		
		If Not vrmInit Then
			vrgCheckLimits = chkAppCheckLimits.CheckState
			vrmChanged = True
		End If
	End Sub
	
	Private Sub cmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click
		
		Me.Close()
	End Sub
	
	Private Sub cmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOK.Click
		
		subgSaveAppSettings()
		' Clearing the flag before Close stops FormClosing from prompting and from reverting the
		' value just saved.
		If vrmChanged Then
			vrmChanged = False
		End If
		Me.Close()
	End Sub
	
	Private Sub frmAppSettings_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		' The first status-bar panel takes the form width minus 500 twips minus the second panel's
		' width, computed in twips and converted back to pixels.
		barInfo.Items.Item(0).Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Me.Width) - 500 - VB6.PixelsToTwipsX(barInfo.Items.Item(1).Width))
		vrmInit = True
		If vrgCurLang = "GERMAN" Then
			fraAppSettings.Text = "Programmeinstellungen"
			lblAppSetCHeckLimits.Text = "Limits bei Werteeingabe überprüfen"
			cmdCancel.Text = "Abbrechen"
			Label1.Text = "Programmversion: 1.10"
		Else
			fraAppSettings.Text = "Application Settings"
			lblAppSetCHeckLimits.Text = "Check limits when entering values"
			cmdCancel.Text = "Cancel"
			Label1.Text = "Software release: 1.10"
		End If
		
		chkAppCheckLimits.CheckState = vrgCheckLimits
		vrmOrigCheckLimits = chkAppCheckLimits.CheckState
		vrmInit = False
	End Sub
	
	Private Sub frmAppSettings_FormClosing(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
		Dim Cancel As Boolean = eventArgs.Cancel
		Dim UnloadMode As System.Windows.Forms.CloseReason = eventArgs.CloseReason
		If vrmChanged Then
			Dim iReply As Short
			iReply = MsgBox(fncgGetMes(70), MsgBoxStyle.YesNo + MsgBoxStyle.Exclamation + MsgBoxStyle.DefaultButton2, fncgGetMes(81))
			' Answering No cancels the close and keeps the edits. Yes reverts the global value and
			' lets the form close.
			If iReply = MsgBoxResult.No Then
				Cancel = True
			Else
				vrgCheckLimits = vrmOrigCheckLimits
				vrmChanged = False
			End If
		End If
		eventArgs.Cancel = Cancel
	End Sub
	
	Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
		
	End Sub
End Class
