' Form with two buttons: one lets the user pick a trend data file from the params folder under the
' application directory and passes its path to fncgBrowseFile, the other only calls
' fncgGetValidWaveFile.
Option Strict Off
Option Explicit On

Partial Friend Class frmStatMainForm
	Inherits System.Windows.Forms.Form
	
    Private vrmDialog As New OpenSaveDLG
	
	Private Sub cmdBrowseData_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles cmdBrowseData.Click
		
		Dim EndStatus As Short
		
		With vrmDialog
			.DialogTitle = fncgGetMes(78) 'Pfad auswählen
			' The description and the pattern are separated by a NUL character, as in a Win32
			' filter string.
			.Filter_Renamed = "Datafiles Files (*.*trend)" & Chr(0) & "*.*trend"
			.InitDir = fncgCheckBackSlash(My.Application.Info.DirectoryPath) & "params"
			.Owner = Me.Handle.ToInt32
			.ReadOnly_Renamed = True
			.ShortFileName = False 'Show full path
			.OldStyle = False
			
			
			EndStatus = 0
			.Show(EndStatus)
			' fncgBrowseFile runs only when the dialog was not cancelled and a non-empty path came
			' back; otherwise the click does nothing.
			If .CancelError = False Then
				If .ReturnPath <> "" Then
                    
                    fncgBrowseFile(.ReturnPath, 0, 0)
					
					Debug.Print(vrmDialog.ReturnPath)
					Debug.Print(vrmDialog.FileName)
					
				Else
					'No selection made
				End If
			Else
				'Canceled
			End If
		End With
		
	End Sub
	
	Private Sub cmdShowWaveData_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles cmdShowWaveData.Click
        
        Call fncgGetValidWaveFile()           'Check if there is one Parameter selected
		
	End Sub
End Class
