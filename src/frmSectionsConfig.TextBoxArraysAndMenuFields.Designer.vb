Partial Class frmSectionsConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	Public WithEvents txtMEANSECTION_KR As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txtMEANSECTION_KS As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txtMIDSECTION_KR As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txtMIN_GOOD_PATH As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txtManningH_MAX As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txtMediumVISC As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txtMediumVSL As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txtPIPE_SWITCH_OFF As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txtP_SENSOR As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txtSPLINE_KR As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txtSQMIN As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txtTEMP_OFFSET As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txtVF_MAX As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txtVF_MIN As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txtVSL_MAX As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txtVSL_MIN As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txtWRITETRENDS As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents mnuShowUnitParam As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuOptionsMain As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
#End Region 
End Class
