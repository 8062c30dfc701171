Partial Class frmInputIOConfig
    Inherits System.Windows.Forms.Form

    Public WithEvents _lblInputMIN_31 As System.Windows.Forms.Label
    Public WithEvents _lblInputMINUnit_31 As System.Windows.Forms.Label
    Public WithEvents _lblInputMAX_31 As System.Windows.Forms.Label
    Public WithEvents _lblInputMAXUnit_31 As System.Windows.Forms.Label
    Public WithEvents _fraDefineInput_31 As System.Windows.Forms.GroupBox
    Public WithEvents _tabSwitchInputs_TabPage31 As System.Windows.Forms.TabPage
    Public WithEvents tabSwitchInputs As System.Windows.Forms.TabControl
    Public WithEvents _barInfo_Panel1 As System.Windows.Forms.ToolStripStatusLabel
    Public WithEvents _barInfo_Panel2 As System.Windows.Forms.ToolStripStatusLabel
    Public WithEvents barInfo As System.Windows.Forms.StatusStrip
    Public WithEvents chkConstantValue As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
    Public WithEvents cmbInputType As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
    Public WithEvents fraDefineInput As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
    Public WithEvents lblCTEMP_XX_KONST As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents lblConstantValue As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents lblDEFAULT_BY_ERROR As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents lblInputMAX As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents lblInputMAXUnit As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents lblInputMIN As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents lblInputMINUnit As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents lblInputType As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents txtDEFAULT_BY_ERROR As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtInputMAX As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtInputMIN As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtTEMP_XX_KONST As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
End Class
