Option Strict Off
Option Explicit On

Partial Friend Class frmPathConfig

	Private Sub sublCopyValues(ByVal vrlSource As Short)
	End Sub

	Private Sub sublUpDateObjects(ByVal vrlAll As Boolean)
	End Sub
End Class
