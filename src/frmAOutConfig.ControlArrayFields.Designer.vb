Partial Class frmAOutConfig
    Inherits System.Windows.Forms.Form

    Public WithEvents _txtAOutMIN_14 As System.Windows.Forms.TextBox
    Public WithEvents _lblAOutERR_14 As System.Windows.Forms.Label
    Public WithEvents _lblAOutType_14 As System.Windows.Forms.Label
    Public WithEvents _lblAOutMAX_14 As System.Windows.Forms.Label
    Public WithEvents _lblAOutMIN_14 As System.Windows.Forms.Label
    Public WithEvents _fraAOutSettings_14 As System.Windows.Forms.GroupBox
    Public WithEvents _tabSwitchAOuts_TabPage14 As System.Windows.Forms.TabPage
    Public WithEvents _txtAOutERR_15 As System.Windows.Forms.TextBox
    Public WithEvents _cmbAOutType_15 As System.Windows.Forms.ComboBox
    Public WithEvents _txtAOutMAX_15 As System.Windows.Forms.TextBox
    Public WithEvents _txtAOutMIN_15 As System.Windows.Forms.TextBox
    Public WithEvents _lblAOutERR_15 As System.Windows.Forms.Label
    Public WithEvents _lblAOutType_15 As System.Windows.Forms.Label
    Public WithEvents _lblAOutMAX_15 As System.Windows.Forms.Label
    Public WithEvents _lblAOutMIN_15 As System.Windows.Forms.Label
    Public WithEvents _fraAOutSettings_15 As System.Windows.Forms.GroupBox
    Public WithEvents _tabSwitchAOuts_TabPage15 As System.Windows.Forms.TabPage
    Public WithEvents tabSwitchAOuts As System.Windows.Forms.TabControl
    Public WithEvents _barInfo_Panel1 As System.Windows.Forms.ToolStripStatusLabel
    Public WithEvents _barInfo_Panel2 As System.Windows.Forms.ToolStripStatusLabel
    Public WithEvents barInfo As System.Windows.Forms.StatusStrip
    Public WithEvents cmbAOutType As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
    Public WithEvents fraAOutSettings As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
    Public WithEvents lblAOutERR As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents lblAOutMAX As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents lblAOutMIN As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents lblAOutType As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents txtAOutERR As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtAOutMAX As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtAOutMIN As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
End Class
