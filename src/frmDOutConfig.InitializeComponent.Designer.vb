Partial Class frmDOutConfig
	Inherits System.Windows.Forms.Form

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  Do not modify it
	'using the code editor.
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDOutConfig))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.cmdCancel = New System.Windows.Forms.Button()
		Me.cmdOK = New System.Windows.Forms.Button()
		Me.tabSwitchDOuts = New System.Windows.Forms.TabControl()
		Me._tabSwitchDOuts_TabPage0 = New System.Windows.Forms.TabPage()
		Me._fraDOutSettings_0 = New System.Windows.Forms.GroupBox()
		Me.cmbDOutPulsLenth0 = New System.Windows.Forms.ComboBox()
		Me.Label1 = New System.Windows.Forms.Label()
		Me._txtDOutMAXFREQ_0 = New System.Windows.Forms.TextBox()
		Me._txtDOutMINFREQ_0 = New System.Windows.Forms.TextBox()
		Me._chkDOutINV_0 = New System.Windows.Forms.CheckBox()
		Me._txtDOutMIN_0 = New System.Windows.Forms.TextBox()
		Me._txtDOutMAX_0 = New System.Windows.Forms.TextBox()
		Me._cmbDOutType_0 = New System.Windows.Forms.ComboBox()
		Me._txtDOutTOT_0 = New System.Windows.Forms.TextBox()
		Me._lblDOutMAXFREQ_0 = New System.Windows.Forms.Label()
		Me._lblDOutMINFREQ_0 = New System.Windows.Forms.Label()
		Me._lblDOutINV_0 = New System.Windows.Forms.Label()
		Me._lblDOutMIN_0 = New System.Windows.Forms.Label()
		Me._lblDOutMAX_0 = New System.Windows.Forms.Label()
		Me._lblDOutType_0 = New System.Windows.Forms.Label()
		Me._lblDOutTOT_0 = New System.Windows.Forms.Label()
		Me._tabSwitchDOuts_TabPage1 = New System.Windows.Forms.TabPage()
		Me._fraDOutSettings_1 = New System.Windows.Forms.GroupBox()
		Me.cmbDOutPulsLenth1 = New System.Windows.Forms.ComboBox()
		Me.Label2 = New System.Windows.Forms.Label()
		Me._txtDOutMAXFREQ_1 = New System.Windows.Forms.TextBox()
		Me._txtDOutMINFREQ_1 = New System.Windows.Forms.TextBox()
		Me._txtDOutTOT_1 = New System.Windows.Forms.TextBox()
		Me._cmbDOutType_1 = New System.Windows.Forms.ComboBox()
		Me._txtDOutMAX_1 = New System.Windows.Forms.TextBox()
		Me._txtDOutMIN_1 = New System.Windows.Forms.TextBox()
		Me._chkDOutINV_1 = New System.Windows.Forms.CheckBox()
		Me._lblDOutMAXFREQ_1 = New System.Windows.Forms.Label()
		Me._lblDOutMINFREQ_1 = New System.Windows.Forms.Label()
		Me._lblDOutTOT_1 = New System.Windows.Forms.Label()
		Me._lblDOutType_1 = New System.Windows.Forms.Label()
		Me._lblDOutMAX_1 = New System.Windows.Forms.Label()
		Me._lblDOutMIN_1 = New System.Windows.Forms.Label()
		Me._lblDOutINV_1 = New System.Windows.Forms.Label()
		Me._tabSwitchDOuts_TabPage2 = New System.Windows.Forms.TabPage()
		Me._fraDOutSettings_2 = New System.Windows.Forms.GroupBox()
		Me.cmbDOutPulsLenth2 = New System.Windows.Forms.ComboBox()
		Me.Label3 = New System.Windows.Forms.Label()
		Me._txtDOutMAXFREQ_2 = New System.Windows.Forms.TextBox()
		Me._txtDOutMINFREQ_2 = New System.Windows.Forms.TextBox()
		Me._txtDOutTOT_2 = New System.Windows.Forms.TextBox()
		Me._cmbDOutType_2 = New System.Windows.Forms.ComboBox()
		Me._txtDOutMAX_2 = New System.Windows.Forms.TextBox()
		Me._txtDOutMIN_2 = New System.Windows.Forms.TextBox()
		Me._chkDOutINV_2 = New System.Windows.Forms.CheckBox()
		Me._lblDOutMAXFREQ_2 = New System.Windows.Forms.Label()
		Me._lblDOutMINFREQ_2 = New System.Windows.Forms.Label()
		Me._lblDOutTOT_2 = New System.Windows.Forms.Label()
		Me._lblDOutType_2 = New System.Windows.Forms.Label()
		Me._lblDOutMAX_2 = New System.Windows.Forms.Label()
		Me._lblDOutMIN_2 = New System.Windows.Forms.Label()
		Me._lblDOutINV_2 = New System.Windows.Forms.Label()
		Me._tabSwitchDOuts_TabPage3 = New System.Windows.Forms.TabPage()
		Me._fraDOutSettings_3 = New System.Windows.Forms.GroupBox()
		Me.cmbDOutPulsLenth3 = New System.Windows.Forms.ComboBox()
		Me.Label4 = New System.Windows.Forms.Label()
		Me._txtDOutMAXFREQ_3 = New System.Windows.Forms.TextBox()
		Me._txtDOutMINFREQ_3 = New System.Windows.Forms.TextBox()
		Me._txtDOutTOT_3 = New System.Windows.Forms.TextBox()
		Me._cmbDOutType_3 = New System.Windows.Forms.ComboBox()
		Me._txtDOutMAX_3 = New System.Windows.Forms.TextBox()
		Me._txtDOutMIN_3 = New System.Windows.Forms.TextBox()
		Me._chkDOutINV_3 = New System.Windows.Forms.CheckBox()
		Me._lblDOutMAXFREQ_3 = New System.Windows.Forms.Label()
		Me._lblDOutMINFREQ_3 = New System.Windows.Forms.Label()
		Me._lblDOutTOT_3 = New System.Windows.Forms.Label()
		Me._lblDOutType_3 = New System.Windows.Forms.Label()
		Me._lblDOutMAX_3 = New System.Windows.Forms.Label()
		Me._lblDOutMIN_3 = New System.Windows.Forms.Label()
		Me._lblDOutINV_3 = New System.Windows.Forms.Label()
		Me._tabSwitchDOuts_TabPage4 = New System.Windows.Forms.TabPage()
		Me._fraDOutSettings_4 = New System.Windows.Forms.GroupBox()
		Me.cmbDOutPulsLenth4 = New System.Windows.Forms.ComboBox()
		Me.Label5 = New System.Windows.Forms.Label()
		Me._txtDOutMAXFREQ_4 = New System.Windows.Forms.TextBox()
		Me._txtDOutMINFREQ_4 = New System.Windows.Forms.TextBox()
		Me._txtDOutTOT_4 = New System.Windows.Forms.TextBox()
		Me._cmbDOutType_4 = New System.Windows.Forms.ComboBox()
		Me._txtDOutMAX_4 = New System.Windows.Forms.TextBox()
		Me._txtDOutMIN_4 = New System.Windows.Forms.TextBox()
		Me._chkDOutINV_4 = New System.Windows.Forms.CheckBox()
		Me._lblDOutMAXFREQ_4 = New System.Windows.Forms.Label()
		Me._lblDOutMINFREQ_4 = New System.Windows.Forms.Label()
		Me._lblDOutTOT_4 = New System.Windows.Forms.Label()
		Me._lblDOutType_4 = New System.Windows.Forms.Label()
		Me._lblDOutMAX_4 = New System.Windows.Forms.Label()
		Me._lblDOutMIN_4 = New System.Windows.Forms.Label()
		Me._lblDOutINV_4 = New System.Windows.Forms.Label()
		Me._tabSwitchDOuts_TabPage5 = New System.Windows.Forms.TabPage()
		Me._fraDOutSettings_5 = New System.Windows.Forms.GroupBox()
		Me.cmbDOutPulsLenth5 = New System.Windows.Forms.ComboBox()
		Me.Label6 = New System.Windows.Forms.Label()
		Me._txtDOutMAXFREQ_5 = New System.Windows.Forms.TextBox()
		Me._txtDOutMINFREQ_5 = New System.Windows.Forms.TextBox()
		Me._txtDOutTOT_5 = New System.Windows.Forms.TextBox()
		Me._cmbDOutType_5 = New System.Windows.Forms.ComboBox()
		Me._txtDOutMAX_5 = New System.Windows.Forms.TextBox()
		Me._txtDOutMIN_5 = New System.Windows.Forms.TextBox()
		Me._chkDOutINV_5 = New System.Windows.Forms.CheckBox()
		Me._lblDOutMAXFREQ_5 = New System.Windows.Forms.Label()
		Me._lblDOutMINFREQ_5 = New System.Windows.Forms.Label()
		Me._lblDOutTOT_5 = New System.Windows.Forms.Label()
		Me._lblDOutType_5 = New System.Windows.Forms.Label()
		Me._lblDOutMAX_5 = New System.Windows.Forms.Label()
		Me._lblDOutMIN_5 = New System.Windows.Forms.Label()
		Me._lblDOutINV_5 = New System.Windows.Forms.Label()
		Me._tabSwitchDOuts_TabPage6 = New System.Windows.Forms.TabPage()
		Me._fraDOutSettings_6 = New System.Windows.Forms.GroupBox()
		Me.cmbDOutPulsLenth6 = New System.Windows.Forms.ComboBox()
		Me.Label7 = New System.Windows.Forms.Label()
		Me._txtDOutMAXFREQ_6 = New System.Windows.Forms.TextBox()
		Me._txtDOutMINFREQ_6 = New System.Windows.Forms.TextBox()
		Me._txtDOutTOT_6 = New System.Windows.Forms.TextBox()
		Me._cmbDOutType_6 = New System.Windows.Forms.ComboBox()
		Me._txtDOutMAX_6 = New System.Windows.Forms.TextBox()
		Me._txtDOutMIN_6 = New System.Windows.Forms.TextBox()
		Me._chkDOutINV_6 = New System.Windows.Forms.CheckBox()
		Me._lblDOutMAXFREQ_6 = New System.Windows.Forms.Label()
		Me._lblDOutMINFREQ_6 = New System.Windows.Forms.Label()
		Me._lblDOutTOT_6 = New System.Windows.Forms.Label()
		Me._lblDOutType_6 = New System.Windows.Forms.Label()
		Me._lblDOutMAX_6 = New System.Windows.Forms.Label()
		Me._lblDOutMIN_6 = New System.Windows.Forms.Label()
		Me._lblDOutINV_6 = New System.Windows.Forms.Label()
		Me._tabSwitchDOuts_TabPage7 = New System.Windows.Forms.TabPage()
		Me._fraDOutSettings_7 = New System.Windows.Forms.GroupBox()
		Me.cmbDOutPulsLenth7 = New System.Windows.Forms.ComboBox()
		Me.Label8 = New System.Windows.Forms.Label()
		Me._txtDOutMAXFREQ_7 = New System.Windows.Forms.TextBox()
		Me._txtDOutMINFREQ_7 = New System.Windows.Forms.TextBox()
		Me._txtDOutTOT_7 = New System.Windows.Forms.TextBox()
		Me._cmbDOutType_7 = New System.Windows.Forms.ComboBox()
		Me._txtDOutMAX_7 = New System.Windows.Forms.TextBox()
		Me._txtDOutMIN_7 = New System.Windows.Forms.TextBox()
		Me._chkDOutINV_7 = New System.Windows.Forms.CheckBox()
		Me._lblDOutMAXFREQ_7 = New System.Windows.Forms.Label()
		Me._lblDOutMINFREQ_7 = New System.Windows.Forms.Label()
		Me._lblDOutTOT_7 = New System.Windows.Forms.Label()
		Me._lblDOutType_7 = New System.Windows.Forms.Label()
		Me._lblDOutMAX_7 = New System.Windows.Forms.Label()
		Me._lblDOutMIN_7 = New System.Windows.Forms.Label()
		Me._lblDOutINV_7 = New System.Windows.Forms.Label()
		Me._tabSwitchDOuts_TabPage8 = New System.Windows.Forms.TabPage()
		Me._fraDOutSettings_8 = New System.Windows.Forms.GroupBox()
		Me.cmbDOutPulsLenth8 = New System.Windows.Forms.ComboBox()
		Me.Label9 = New System.Windows.Forms.Label()
		Me._txtDOutMAXFREQ_8 = New System.Windows.Forms.TextBox()
		Me._txtDOutMINFREQ_8 = New System.Windows.Forms.TextBox()
		Me._txtDOutTOT_8 = New System.Windows.Forms.TextBox()
		Me._cmbDOutType_8 = New System.Windows.Forms.ComboBox()
		Me._txtDOutMAX_8 = New System.Windows.Forms.TextBox()
		Me._txtDOutMIN_8 = New System.Windows.Forms.TextBox()
		Me._chkDOutINV_8 = New System.Windows.Forms.CheckBox()
		Me._lblDOutMAXFREQ_8 = New System.Windows.Forms.Label()
		Me._lblDOutMINFREQ_8 = New System.Windows.Forms.Label()
		Me._lblDOutTOT_8 = New System.Windows.Forms.Label()
		Me._lblDOutType_8 = New System.Windows.Forms.Label()
		Me._lblDOutMAX_8 = New System.Windows.Forms.Label()
		Me._lblDOutMIN_8 = New System.Windows.Forms.Label()
		Me._lblDOutINV_8 = New System.Windows.Forms.Label()
		Me._tabSwitchDOuts_TabPage9 = New System.Windows.Forms.TabPage()
		Me._fraDOutSettings_9 = New System.Windows.Forms.GroupBox()
		Me.cmbDOutPulsLenth9 = New System.Windows.Forms.ComboBox()
		Me.Label10 = New System.Windows.Forms.Label()
		Me._txtDOutMAXFREQ_9 = New System.Windows.Forms.TextBox()
		Me._txtDOutMINFREQ_9 = New System.Windows.Forms.TextBox()
		Me._txtDOutTOT_9 = New System.Windows.Forms.TextBox()
		Me._cmbDOutType_9 = New System.Windows.Forms.ComboBox()
		Me._txtDOutMAX_9 = New System.Windows.Forms.TextBox()
		Me._txtDOutMIN_9 = New System.Windows.Forms.TextBox()
		Me._chkDOutINV_9 = New System.Windows.Forms.CheckBox()
		Me._lblDOutMAXFREQ_9 = New System.Windows.Forms.Label()
		Me._lblDOutMINFREQ_9 = New System.Windows.Forms.Label()
		Me._lblDOutTOT_9 = New System.Windows.Forms.Label()
		Me._lblDOutType_9 = New System.Windows.Forms.Label()
		Me._lblDOutMAX_9 = New System.Windows.Forms.Label()
		Me._lblDOutMIN_9 = New System.Windows.Forms.Label()
		Me._lblDOutINV_9 = New System.Windows.Forms.Label()
		Me._tabSwitchDOuts_TabPage10 = New System.Windows.Forms.TabPage()
		Me._fraDOutSettings_10 = New System.Windows.Forms.GroupBox()
		Me.cmbDOutPulsLenth10 = New System.Windows.Forms.ComboBox()
		Me.Label11 = New System.Windows.Forms.Label()
		Me._txtDOutMAXFREQ_10 = New System.Windows.Forms.TextBox()
		Me._txtDOutMINFREQ_10 = New System.Windows.Forms.TextBox()
		Me._txtDOutTOT_10 = New System.Windows.Forms.TextBox()
		Me._cmbDOutType_10 = New System.Windows.Forms.ComboBox()
		Me._txtDOutMAX_10 = New System.Windows.Forms.TextBox()
		Me._txtDOutMIN_10 = New System.Windows.Forms.TextBox()
		Me._chkDOutINV_10 = New System.Windows.Forms.CheckBox()
		Me._lblDOutMAXFREQ_10 = New System.Windows.Forms.Label()
		Me._lblDOutMINFREQ_10 = New System.Windows.Forms.Label()
		Me._lblDOutTOT_10 = New System.Windows.Forms.Label()
		Me._lblDOutType_10 = New System.Windows.Forms.Label()
		Me._lblDOutMAX_10 = New System.Windows.Forms.Label()
		Me._lblDOutMIN_10 = New System.Windows.Forms.Label()
		Me._lblDOutINV_10 = New System.Windows.Forms.Label()
		Me._tabSwitchDOuts_TabPage11 = New System.Windows.Forms.TabPage()
		Me._fraDOutSettings_11 = New System.Windows.Forms.GroupBox()
		Me.cmbDOutPulsLenth11 = New System.Windows.Forms.ComboBox()
		Me.label = New System.Windows.Forms.Label()
		Me._txtDOutMAXFREQ_11 = New System.Windows.Forms.TextBox()
		Me._txtDOutMINFREQ_11 = New System.Windows.Forms.TextBox()
		Me._txtDOutTOT_11 = New System.Windows.Forms.TextBox()
		Me._cmbDOutType_11 = New System.Windows.Forms.ComboBox()
		Me._txtDOutMAX_11 = New System.Windows.Forms.TextBox()
		Me._txtDOutMIN_11 = New System.Windows.Forms.TextBox()
		Me._chkDOutINV_11 = New System.Windows.Forms.CheckBox()
		Me._lblDOutMAXFREQ_11 = New System.Windows.Forms.Label()
		Me._lblDOutMINFREQ_11 = New System.Windows.Forms.Label()
		Me._lblDOutTOT_11 = New System.Windows.Forms.Label()
		Me._lblDOutType_11 = New System.Windows.Forms.Label()
		Me._lblDOutMAX_11 = New System.Windows.Forms.Label()
		Me._lblDOutMIN_11 = New System.Windows.Forms.Label()
		Me._lblDOutINV_11 = New System.Windows.Forms.Label()
		Me._tabSwitchDOuts_TabPage12 = New System.Windows.Forms.TabPage()
		Me._fraDOutSettings_12 = New System.Windows.Forms.GroupBox()
		Me.cmbDOutPulsLenth12 = New System.Windows.Forms.ComboBox()
		Me.Label13 = New System.Windows.Forms.Label()
		Me._txtDOutMAXFREQ_12 = New System.Windows.Forms.TextBox()
		Me._txtDOutMINFREQ_12 = New System.Windows.Forms.TextBox()
		Me._txtDOutTOT_12 = New System.Windows.Forms.TextBox()
		Me._cmbDOutType_12 = New System.Windows.Forms.ComboBox()
		Me._txtDOutMAX_12 = New System.Windows.Forms.TextBox()
		Me._txtDOutMIN_12 = New System.Windows.Forms.TextBox()
		Me._chkDOutINV_12 = New System.Windows.Forms.CheckBox()
		Me._lblDOutMAXFREQ_12 = New System.Windows.Forms.Label()
		Me._lblDOutMINFREQ_12 = New System.Windows.Forms.Label()
		Me._lblDOutTOT_12 = New System.Windows.Forms.Label()
		Me._lblDOutType_12 = New System.Windows.Forms.Label()
		Me._lblDOutMAX_12 = New System.Windows.Forms.Label()
		Me._lblDOutMIN_12 = New System.Windows.Forms.Label()
		Me._lblDOutINV_12 = New System.Windows.Forms.Label()
		Me._tabSwitchDOuts_TabPage13 = New System.Windows.Forms.TabPage()
		Me._fraDOutSettings_13 = New System.Windows.Forms.GroupBox()
		Me.cmbDOutPulsLenth13 = New System.Windows.Forms.ComboBox()
		Me.Label14 = New System.Windows.Forms.Label()
		Me._txtDOutMAXFREQ_13 = New System.Windows.Forms.TextBox()
		Me._txtDOutMINFREQ_13 = New System.Windows.Forms.TextBox()
		Me._txtDOutTOT_13 = New System.Windows.Forms.TextBox()
		Me._cmbDOutType_13 = New System.Windows.Forms.ComboBox()
		Me._txtDOutMAX_13 = New System.Windows.Forms.TextBox()
		Me._txtDOutMIN_13 = New System.Windows.Forms.TextBox()
		Me._chkDOutINV_13 = New System.Windows.Forms.CheckBox()
		Me._lblDOutMAXFREQ_13 = New System.Windows.Forms.Label()
		Me._lblDOutMINFREQ_13 = New System.Windows.Forms.Label()
		Me._lblDOutTOT_13 = New System.Windows.Forms.Label()
		Me._lblDOutType_13 = New System.Windows.Forms.Label()
		Me._lblDOutMAX_13 = New System.Windows.Forms.Label()
		Me._lblDOutMIN_13 = New System.Windows.Forms.Label()
		Me._lblDOutINV_13 = New System.Windows.Forms.Label()
		Me._tabSwitchDOuts_TabPage14 = New System.Windows.Forms.TabPage()
		Me._fraDOutSettings_14 = New System.Windows.Forms.GroupBox()
		Me.cmbDOutPulsLenth14 = New System.Windows.Forms.ComboBox()
		Me.Label15 = New System.Windows.Forms.Label()
		Me._txtDOutMAXFREQ_14 = New System.Windows.Forms.TextBox()
		Me._txtDOutMINFREQ_14 = New System.Windows.Forms.TextBox()
		Me._txtDOutTOT_14 = New System.Windows.Forms.TextBox()
		Me._cmbDOutType_14 = New System.Windows.Forms.ComboBox()
		Me._txtDOutMAX_14 = New System.Windows.Forms.TextBox()
		Me._txtDOutMIN_14 = New System.Windows.Forms.TextBox()
		Me._chkDOutINV_14 = New System.Windows.Forms.CheckBox()
		Me._lblDOutMAXFREQ_14 = New System.Windows.Forms.Label()
		Me._lblDOutMINFREQ_14 = New System.Windows.Forms.Label()
		Me._lblDOutTOT_14 = New System.Windows.Forms.Label()
		Me._lblDOutType_14 = New System.Windows.Forms.Label()
		Me._lblDOutMAX_14 = New System.Windows.Forms.Label()
		Me._lblDOutMIN_14 = New System.Windows.Forms.Label()
		Me._lblDOutINV_14 = New System.Windows.Forms.Label()
		Me._tabSwitchDOuts_TabPage15 = New System.Windows.Forms.TabPage()
		Me._fraDOutSettings_15 = New System.Windows.Forms.GroupBox()
		Me.cmbDOutPulsLenth15 = New System.Windows.Forms.ComboBox()
		Me.Label16 = New System.Windows.Forms.Label()
		Me._txtDOutMAXFREQ_15 = New System.Windows.Forms.TextBox()
		Me._txtDOutMINFREQ_15 = New System.Windows.Forms.TextBox()
		Me._txtDOutTOT_15 = New System.Windows.Forms.TextBox()
		Me._cmbDOutType_15 = New System.Windows.Forms.ComboBox()
		Me._txtDOutMAX_15 = New System.Windows.Forms.TextBox()
		Me._txtDOutMIN_15 = New System.Windows.Forms.TextBox()
		Me._chkDOutINV_15 = New System.Windows.Forms.CheckBox()
		Me._lblDOutMAXFREQ_15 = New System.Windows.Forms.Label()
		Me._lblDOutMINFREQ_15 = New System.Windows.Forms.Label()
		Me._lblDOutTOT_15 = New System.Windows.Forms.Label()
		Me._lblDOutType_15 = New System.Windows.Forms.Label()
		Me._lblDOutMAX_15 = New System.Windows.Forms.Label()
		Me._lblDOutMIN_15 = New System.Windows.Forms.Label()
		Me._lblDOutINV_15 = New System.Windows.Forms.Label()
		Me.barInfo = New System.Windows.Forms.StatusStrip()
		Me._barInfo_Panel1 = New System.Windows.Forms.ToolStripStatusLabel()
		Me._barInfo_Panel2 = New System.Windows.Forms.ToolStripStatusLabel()
		Me.chkDOutINV = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
		Me.cmbDOutType = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.fraDOutSettings = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
		Me.lblDOutINV = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.lblDOutMAX = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.lblDOutMAXFREQ = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.lblDOutMIN = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.lblDOutMINFREQ = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.lblDOutTOT = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.lblDOutType = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.txtDOutMAX = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txtDOutMAXFREQ = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txtDOutMIN = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txtDOutMINFREQ = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txtDOutTOT = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.tabSwitchDOuts.SuspendLayout()
		Me._tabSwitchDOuts_TabPage0.SuspendLayout()
		Me._fraDOutSettings_0.SuspendLayout()
		Me._tabSwitchDOuts_TabPage1.SuspendLayout()
		Me._fraDOutSettings_1.SuspendLayout()
		Me._tabSwitchDOuts_TabPage2.SuspendLayout()
		Me._fraDOutSettings_2.SuspendLayout()
		Me._tabSwitchDOuts_TabPage3.SuspendLayout()
		Me._fraDOutSettings_3.SuspendLayout()
		Me._tabSwitchDOuts_TabPage4.SuspendLayout()
		Me._fraDOutSettings_4.SuspendLayout()
		Me._tabSwitchDOuts_TabPage5.SuspendLayout()
		Me._fraDOutSettings_5.SuspendLayout()
		Me._tabSwitchDOuts_TabPage6.SuspendLayout()
		Me._fraDOutSettings_6.SuspendLayout()
		Me._tabSwitchDOuts_TabPage7.SuspendLayout()
		Me._fraDOutSettings_7.SuspendLayout()
		Me._tabSwitchDOuts_TabPage8.SuspendLayout()
		Me._fraDOutSettings_8.SuspendLayout()
		Me._tabSwitchDOuts_TabPage9.SuspendLayout()
		Me._fraDOutSettings_9.SuspendLayout()
		Me._tabSwitchDOuts_TabPage10.SuspendLayout()
		Me._fraDOutSettings_10.SuspendLayout()
		Me._tabSwitchDOuts_TabPage11.SuspendLayout()
		Me._fraDOutSettings_11.SuspendLayout()
		Me._tabSwitchDOuts_TabPage12.SuspendLayout()
		Me._fraDOutSettings_12.SuspendLayout()
		Me._tabSwitchDOuts_TabPage13.SuspendLayout()
		Me._fraDOutSettings_13.SuspendLayout()
		Me._tabSwitchDOuts_TabPage14.SuspendLayout()
		Me._fraDOutSettings_14.SuspendLayout()
		Me._tabSwitchDOuts_TabPage15.SuspendLayout()
		Me._fraDOutSettings_15.SuspendLayout()
		Me.barInfo.SuspendLayout()
		CType(Me.chkDOutINV, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cmbDOutType, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fraDOutSettings, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblDOutINV, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblDOutMAX, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblDOutMAXFREQ, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblDOutMIN, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblDOutMINFREQ, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblDOutTOT, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblDOutType, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtDOutMAX, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtDOutMAXFREQ, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtDOutMIN, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtDOutMINFREQ, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtDOutTOT, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'cmdCancel
		'
		Me.cmdCancel.BackColor = System.Drawing.SystemColors.Control
		Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdCancel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdCancel.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCancel.Image = CType(resources.GetObject("cmdCancel.Image"), System.Drawing.Image)
		Me.cmdCancel.Location = New System.Drawing.Point(375, 308)
		Me.cmdCancel.Name = "cmdCancel"
		Me.cmdCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdCancel.Size = New System.Drawing.Size(110, 71)
		Me.cmdCancel.TabIndex = 3
		Me.cmdCancel.Text = "Abbrechen"
		Me.cmdCancel.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		Me.ToolTip1.SetToolTip(Me.cmdCancel, "Änderungen verwerfen und Fenster schließen")
		Me.cmdCancel.UseVisualStyleBackColor = False
		'
		'cmdOK
		'
		Me.cmdOK.BackColor = System.Drawing.SystemColors.Control
		Me.cmdOK.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdOK.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdOK.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdOK.Image = CType(resources.GetObject("cmdOK.Image"), System.Drawing.Image)
		Me.cmdOK.Location = New System.Drawing.Point(12, 308)
		Me.cmdOK.Name = "cmdOK"
		Me.cmdOK.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdOK.Size = New System.Drawing.Size(110, 71)
		Me.cmdOK.TabIndex = 2
		Me.cmdOK.Text = "OK"
		Me.cmdOK.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		Me.ToolTip1.SetToolTip(Me.cmdOK, "Änderungen speichern und Fenster schließen")
		Me.cmdOK.UseVisualStyleBackColor = False
		'
		'tabSwitchDOuts
		'
		Me.tabSwitchDOuts.Controls.Add(Me._tabSwitchDOuts_TabPage0)
		Me.tabSwitchDOuts.Controls.Add(Me._tabSwitchDOuts_TabPage1)
		Me.tabSwitchDOuts.Controls.Add(Me._tabSwitchDOuts_TabPage2)
		Me.tabSwitchDOuts.Controls.Add(Me._tabSwitchDOuts_TabPage3)
		Me.tabSwitchDOuts.Controls.Add(Me._tabSwitchDOuts_TabPage4)
		Me.tabSwitchDOuts.Controls.Add(Me._tabSwitchDOuts_TabPage5)
		Me.tabSwitchDOuts.Controls.Add(Me._tabSwitchDOuts_TabPage6)
		Me.tabSwitchDOuts.Controls.Add(Me._tabSwitchDOuts_TabPage7)
		Me.tabSwitchDOuts.Controls.Add(Me._tabSwitchDOuts_TabPage8)
		Me.tabSwitchDOuts.Controls.Add(Me._tabSwitchDOuts_TabPage9)
		Me.tabSwitchDOuts.Controls.Add(Me._tabSwitchDOuts_TabPage10)
		Me.tabSwitchDOuts.Controls.Add(Me._tabSwitchDOuts_TabPage11)
		Me.tabSwitchDOuts.Controls.Add(Me._tabSwitchDOuts_TabPage12)
		Me.tabSwitchDOuts.Controls.Add(Me._tabSwitchDOuts_TabPage13)
		Me.tabSwitchDOuts.Controls.Add(Me._tabSwitchDOuts_TabPage14)
		Me.tabSwitchDOuts.Controls.Add(Me._tabSwitchDOuts_TabPage15)
		Me.tabSwitchDOuts.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.tabSwitchDOuts.ItemSize = New System.Drawing.Size(42, 20)
		Me.tabSwitchDOuts.Location = New System.Drawing.Point(0, 8)
		Me.tabSwitchDOuts.Multiline = True
		Me.tabSwitchDOuts.Name = "tabSwitchDOuts"
		Me.tabSwitchDOuts.SelectedIndex = 0
		Me.tabSwitchDOuts.Size = New System.Drawing.Size(600, 294)
		Me.tabSwitchDOuts.TabIndex = 1
		'
		'_tabSwitchDOuts_TabPage0
		'
		Me._tabSwitchDOuts_TabPage0.Controls.Add(Me._fraDOutSettings_0)
		Me._tabSwitchDOuts_TabPage0.Location = New System.Drawing.Point(4, 44)
		Me._tabSwitchDOuts_TabPage0.Name = "_tabSwitchDOuts_TabPage0"
		Me._tabSwitchDOuts_TabPage0.Size = New System.Drawing.Size(592, 246)
		Me._tabSwitchDOuts_TabPage0.TabIndex = 0
		Me._tabSwitchDOuts_TabPage0.Text = "Ausg. 1"
		'
		'_fraDOutSettings_0
		'
		Me._fraDOutSettings_0.BackColor = System.Drawing.SystemColors.Control
		Me._fraDOutSettings_0.Controls.Add(Me.cmbDOutPulsLenth0)
		Me._fraDOutSettings_0.Controls.Add(Me.Label1)
		Me._fraDOutSettings_0.Controls.Add(Me._txtDOutMAXFREQ_0)
		Me._fraDOutSettings_0.Controls.Add(Me._txtDOutMINFREQ_0)
		Me._fraDOutSettings_0.Controls.Add(Me._chkDOutINV_0)
		Me._fraDOutSettings_0.Controls.Add(Me._txtDOutMIN_0)
		Me._fraDOutSettings_0.Controls.Add(Me._txtDOutMAX_0)
		Me._fraDOutSettings_0.Controls.Add(Me._cmbDOutType_0)
		Me._fraDOutSettings_0.Controls.Add(Me._txtDOutTOT_0)
		Me._fraDOutSettings_0.Controls.Add(Me._lblDOutMAXFREQ_0)
		Me._fraDOutSettings_0.Controls.Add(Me._lblDOutMINFREQ_0)
		Me._fraDOutSettings_0.Controls.Add(Me._lblDOutINV_0)
		Me._fraDOutSettings_0.Controls.Add(Me._lblDOutMIN_0)
		Me._fraDOutSettings_0.Controls.Add(Me._lblDOutMAX_0)
		Me._fraDOutSettings_0.Controls.Add(Me._lblDOutType_0)
		Me._fraDOutSettings_0.Controls.Add(Me._lblDOutTOT_0)
		Me._fraDOutSettings_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraDOutSettings_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraDOutSettings.SetIndex(Me._fraDOutSettings_0, CType(0, Short))
		Me._fraDOutSettings_0.Location = New System.Drawing.Point(8, 9)
		Me._fraDOutSettings_0.Name = "_fraDOutSettings_0"
		Me._fraDOutSettings_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraDOutSettings_0.Size = New System.Drawing.Size(473, 234)
		Me._fraDOutSettings_0.TabIndex = 4
		Me._fraDOutSettings_0.TabStop = False
		Me._fraDOutSettings_0.Text = "Digitalausgang definieren"
		'
		'cmbDOutPulsLenth0
		'
		Me.cmbDOutPulsLenth0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbDOutPulsLenth0.FormattingEnabled = True
		Me.cmbDOutPulsLenth0.Location = New System.Drawing.Point(264, 198)
		Me.cmbDOutPulsLenth0.Name = "cmbDOutPulsLenth0"
		Me.cmbDOutPulsLenth0.Size = New System.Drawing.Size(199, 24)
		Me.cmbDOutPulsLenth0.TabIndex = 185
		'
		'Label1
		'
		Me.Label1.AutoSize = True
		Me.Label1.Location = New System.Drawing.Point(148, 201)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(134, 16)
		Me.Label1.TabIndex = 184
		Me.Label1.Text = "Pulse Length (ms)"
		'
		'_txtDOutMAXFREQ_0
		'
		Me._txtDOutMAXFREQ_0.AcceptsReturn = True
		Me._txtDOutMAXFREQ_0.BackColor = System.Drawing.SystemColors.Window
		Me._txtDOutMAXFREQ_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDOutMAXFREQ_0.Enabled = False
		Me._txtDOutMAXFREQ_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDOutMAXFREQ_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDOutMAXFREQ.SetIndex(Me._txtDOutMAXFREQ_0, CType(0, Short))
		Me._txtDOutMAXFREQ_0.Location = New System.Drawing.Point(264, 168)
		Me._txtDOutMAXFREQ_0.MaxLength = 0
		Me._txtDOutMAXFREQ_0.Name = "_txtDOutMAXFREQ_0"
		Me._txtDOutMAXFREQ_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtDOutMAXFREQ_0.Size = New System.Drawing.Size(199, 23)
		Me._txtDOutMAXFREQ_0.TabIndex = 181
		Me._txtDOutMAXFREQ_0.Text = "25"
		'
		'_txtDOutMINFREQ_0
		'
		Me._txtDOutMINFREQ_0.AcceptsReturn = True
		Me._txtDOutMINFREQ_0.BackColor = System.Drawing.SystemColors.Window
		Me._txtDOutMINFREQ_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDOutMINFREQ_0.Enabled = False
		Me._txtDOutMINFREQ_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDOutMINFREQ_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDOutMINFREQ.SetIndex(Me._txtDOutMINFREQ_0, CType(0, Short))
		Me._txtDOutMINFREQ_0.Location = New System.Drawing.Point(264, 144)
		Me._txtDOutMINFREQ_0.MaxLength = 0
		Me._txtDOutMINFREQ_0.Name = "_txtDOutMINFREQ_0"
		Me._txtDOutMINFREQ_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtDOutMINFREQ_0.Size = New System.Drawing.Size(199, 23)
		Me._txtDOutMINFREQ_0.TabIndex = 180
		Me._txtDOutMINFREQ_0.Text = "1"
		'
		'_chkDOutINV_0
		'
		Me._chkDOutINV_0.BackColor = System.Drawing.SystemColors.Control
		Me._chkDOutINV_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOutINV_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDOutINV_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDOutINV.SetIndex(Me._chkDOutINV_0, CType(0, Short))
		Me._chkDOutINV_0.Location = New System.Drawing.Point(264, 120)
		Me._chkDOutINV_0.Name = "_chkDOutINV_0"
		Me._chkDOutINV_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOutINV_0.Size = New System.Drawing.Size(17, 17)
		Me._chkDOutINV_0.TabIndex = 14
		Me._chkDOutINV_0.UseVisualStyleBackColor = False
		'
		'_txtDOutMIN_0
		'
		Me._txtDOutMIN_0.AcceptsReturn = True
		Me._txtDOutMIN_0.BackColor = System.Drawing.SystemColors.Window
		Me._txtDOutMIN_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDOutMIN_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDOutMIN_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDOutMIN.SetIndex(Me._txtDOutMIN_0, CType(0, Short))
		Me._txtDOutMIN_0.Location = New System.Drawing.Point(264, 48)
		Me._txtDOutMIN_0.MaxLength = 0
		Me._txtDOutMIN_0.Name = "_txtDOutMIN_0"
		Me._txtDOutMIN_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtDOutMIN_0.Size = New System.Drawing.Size(199, 23)
		Me._txtDOutMIN_0.TabIndex = 10
		Me._txtDOutMIN_0.Text = "0"
		'
		'_txtDOutMAX_0
		'
		Me._txtDOutMAX_0.AcceptsReturn = True
		Me._txtDOutMAX_0.BackColor = System.Drawing.SystemColors.Window
		Me._txtDOutMAX_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDOutMAX_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDOutMAX_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDOutMAX.SetIndex(Me._txtDOutMAX_0, CType(0, Short))
		Me._txtDOutMAX_0.Location = New System.Drawing.Point(264, 72)
		Me._txtDOutMAX_0.MaxLength = 0
		Me._txtDOutMAX_0.Name = "_txtDOutMAX_0"
		Me._txtDOutMAX_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtDOutMAX_0.Size = New System.Drawing.Size(199, 23)
		Me._txtDOutMAX_0.TabIndex = 9
		Me._txtDOutMAX_0.Text = "10"
		'
		'_cmbDOutType_0
		'
		Me._cmbDOutType_0.BackColor = System.Drawing.SystemColors.Window
		Me._cmbDOutType_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmbDOutType_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cmbDOutType_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmbDOutType_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbDOutType.SetIndex(Me._cmbDOutType_0, CType(0, Short))
		Me._cmbDOutType_0.Location = New System.Drawing.Point(264, 24)
		Me._cmbDOutType_0.Name = "_cmbDOutType_0"
		Me._cmbDOutType_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmbDOutType_0.Size = New System.Drawing.Size(199, 24)
		Me._cmbDOutType_0.TabIndex = 7
		'
		'_txtDOutTOT_0
		'
		Me._txtDOutTOT_0.AcceptsReturn = True
		Me._txtDOutTOT_0.BackColor = System.Drawing.SystemColors.Window
		Me._txtDOutTOT_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDOutTOT_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDOutTOT_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDOutTOT.SetIndex(Me._txtDOutTOT_0, CType(0, Short))
		Me._txtDOutTOT_0.Location = New System.Drawing.Point(264, 96)
		Me._txtDOutTOT_0.MaxLength = 0
		Me._txtDOutTOT_0.Name = "_txtDOutTOT_0"
		Me._txtDOutTOT_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtDOutTOT_0.Size = New System.Drawing.Size(199, 23)
		Me._txtDOutTOT_0.TabIndex = 5
		Me._txtDOutTOT_0.Text = "45"
		'
		'_lblDOutMAXFREQ_0
		'
		Me._lblDOutMAXFREQ_0.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutMAXFREQ_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutMAXFREQ_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutMAXFREQ_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutMAXFREQ.SetIndex(Me._lblDOutMAXFREQ_0, CType(0, Short))
		Me._lblDOutMAXFREQ_0.Location = New System.Drawing.Point(8, 168)
		Me._lblDOutMAXFREQ_0.Name = "_lblDOutMAXFREQ_0"
		Me._lblDOutMAXFREQ_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDOutMAXFREQ_0.Size = New System.Drawing.Size(249, 24)
		Me._lblDOutMAXFREQ_0.TabIndex = 183
		Me._lblDOutMAXFREQ_0.Text = "Max - Frequenz"
		Me._lblDOutMAXFREQ_0.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblDOutMINFREQ_0
		'
		Me._lblDOutMINFREQ_0.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutMINFREQ_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutMINFREQ_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutMINFREQ_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutMINFREQ.SetIndex(Me._lblDOutMINFREQ_0, CType(0, Short))
		Me._lblDOutMINFREQ_0.Location = New System.Drawing.Point(8, 144)
		Me._lblDOutMINFREQ_0.Name = "_lblDOutMINFREQ_0"
		Me._lblDOutMINFREQ_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDOutMINFREQ_0.Size = New System.Drawing.Size(249, 24)
		Me._lblDOutMINFREQ_0.TabIndex = 182
		Me._lblDOutMINFREQ_0.Text = "Min - Frequenz"
		Me._lblDOutMINFREQ_0.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblDOutINV_0
		'
		Me._lblDOutINV_0.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutINV_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutINV_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutINV_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutINV.SetIndex(Me._lblDOutINV_0, CType(0, Short))
		Me._lblDOutINV_0.Location = New System.Drawing.Point(8, 120)
		Me._lblDOutINV_0.Name = "_lblDOutINV_0"
		Me._lblDOutINV_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDOutINV_0.Size = New System.Drawing.Size(249, 21)
		Me._lblDOutINV_0.TabIndex = 13
		Me._lblDOutINV_0.Text = "Ausgang invertiert"
		Me._lblDOutINV_0.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblDOutMIN_0
		'
		Me._lblDOutMIN_0.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutMIN_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutMIN_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutMIN_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutMIN.SetIndex(Me._lblDOutMIN_0, CType(0, Short))
		Me._lblDOutMIN_0.Location = New System.Drawing.Point(8, 48)
		Me._lblDOutMIN_0.Name = "_lblDOutMIN_0"
		Me._lblDOutMIN_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDOutMIN_0.Size = New System.Drawing.Size(249, 24)
		Me._lblDOutMIN_0.TabIndex = 12
		Me._lblDOutMIN_0.Text = "Min - Schaltwert in Typeneinheit"
		Me._lblDOutMIN_0.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblDOutMAX_0
		'
		Me._lblDOutMAX_0.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutMAX_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutMAX_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutMAX_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutMAX.SetIndex(Me._lblDOutMAX_0, CType(0, Short))
		Me._lblDOutMAX_0.Location = New System.Drawing.Point(8, 72)
		Me._lblDOutMAX_0.Name = "_lblDOutMAX_0"
		Me._lblDOutMAX_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDOutMAX_0.Size = New System.Drawing.Size(249, 24)
		Me._lblDOutMAX_0.TabIndex = 11
		Me._lblDOutMAX_0.Text = "Max - Schaltwert in Typeneinheit"
		Me._lblDOutMAX_0.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblDOutType_0
		'
		Me._lblDOutType_0.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutType_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutType_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutType_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutType.SetIndex(Me._lblDOutType_0, CType(0, Short))
		Me._lblDOutType_0.Location = New System.Drawing.Point(8, 24)
		Me._lblDOutType_0.Name = "_lblDOutType_0"
		Me._lblDOutType_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDOutType_0.Size = New System.Drawing.Size(249, 17)
		Me._lblDOutType_0.TabIndex = 8
		Me._lblDOutType_0.Text = "Digitalausgangtyp"
		Me._lblDOutType_0.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblDOutTOT_0
		'
		Me._lblDOutTOT_0.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutTOT_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutTOT_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutTOT_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutTOT.SetIndex(Me._lblDOutTOT_0, CType(0, Short))
		Me._lblDOutTOT_0.Location = New System.Drawing.Point(8, 96)
		Me._lblDOutTOT_0.Name = "_lblDOutTOT_0"
		Me._lblDOutTOT_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDOutTOT_0.Size = New System.Drawing.Size(249, 23)
		Me._lblDOutTOT_0.TabIndex = 6
		Me._lblDOutTOT_0.Text = "Zählwert für Zählimpulswert Typ 2"
		Me._lblDOutTOT_0.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_tabSwitchDOuts_TabPage1
		'
		Me._tabSwitchDOuts_TabPage1.Controls.Add(Me._fraDOutSettings_1)
		Me._tabSwitchDOuts_TabPage1.Location = New System.Drawing.Point(4, 44)
		Me._tabSwitchDOuts_TabPage1.Name = "_tabSwitchDOuts_TabPage1"
		Me._tabSwitchDOuts_TabPage1.Size = New System.Drawing.Size(592, 246)
		Me._tabSwitchDOuts_TabPage1.TabIndex = 1
		Me._tabSwitchDOuts_TabPage1.Text = "Path 2"
		'
		'_fraDOutSettings_1
		'
		Me._fraDOutSettings_1.BackColor = System.Drawing.SystemColors.Control
		Me._fraDOutSettings_1.Controls.Add(Me.cmbDOutPulsLenth1)
		Me._fraDOutSettings_1.Controls.Add(Me.Label2)
		Me._fraDOutSettings_1.Controls.Add(Me._txtDOutMAXFREQ_1)
		Me._fraDOutSettings_1.Controls.Add(Me._txtDOutMINFREQ_1)
		Me._fraDOutSettings_1.Controls.Add(Me._txtDOutTOT_1)
		Me._fraDOutSettings_1.Controls.Add(Me._cmbDOutType_1)
		Me._fraDOutSettings_1.Controls.Add(Me._txtDOutMAX_1)
		Me._fraDOutSettings_1.Controls.Add(Me._txtDOutMIN_1)
		Me._fraDOutSettings_1.Controls.Add(Me._chkDOutINV_1)
		Me._fraDOutSettings_1.Controls.Add(Me._lblDOutMAXFREQ_1)
		Me._fraDOutSettings_1.Controls.Add(Me._lblDOutMINFREQ_1)
		Me._fraDOutSettings_1.Controls.Add(Me._lblDOutTOT_1)
		Me._fraDOutSettings_1.Controls.Add(Me._lblDOutType_1)
		Me._fraDOutSettings_1.Controls.Add(Me._lblDOutMAX_1)
		Me._fraDOutSettings_1.Controls.Add(Me._lblDOutMIN_1)
		Me._fraDOutSettings_1.Controls.Add(Me._lblDOutINV_1)
		Me._fraDOutSettings_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraDOutSettings_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraDOutSettings.SetIndex(Me._fraDOutSettings_1, CType(1, Short))
		Me._fraDOutSettings_1.Location = New System.Drawing.Point(8, 12)
		Me._fraDOutSettings_1.Name = "_fraDOutSettings_1"
		Me._fraDOutSettings_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraDOutSettings_1.Size = New System.Drawing.Size(473, 234)
		Me._fraDOutSettings_1.TabIndex = 15
		Me._fraDOutSettings_1.TabStop = False
		Me._fraDOutSettings_1.Text = "Digitalausgang definieren"
		'
		'cmbDOutPulsLenth1
		'
		Me.cmbDOutPulsLenth1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbDOutPulsLenth1.FormattingEnabled = True
		Me.cmbDOutPulsLenth1.Location = New System.Drawing.Point(264, 198)
		Me.cmbDOutPulsLenth1.Name = "cmbDOutPulsLenth1"
		Me.cmbDOutPulsLenth1.Size = New System.Drawing.Size(199, 24)
		Me.cmbDOutPulsLenth1.TabIndex = 189
		'
		'Label2
		'
		Me.Label2.AutoSize = True
		Me.Label2.Location = New System.Drawing.Point(148, 201)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(134, 16)
		Me.Label2.TabIndex = 188
		Me.Label2.Text = "Pulse Length (ms)"
		'
		'_txtDOutMAXFREQ_1
		'
		Me._txtDOutMAXFREQ_1.AcceptsReturn = True
		Me._txtDOutMAXFREQ_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtDOutMAXFREQ_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDOutMAXFREQ_1.Enabled = False
		Me._txtDOutMAXFREQ_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDOutMAXFREQ_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDOutMAXFREQ.SetIndex(Me._txtDOutMAXFREQ_1, CType(1, Short))
		Me._txtDOutMAXFREQ_1.Location = New System.Drawing.Point(264, 168)
		Me._txtDOutMAXFREQ_1.MaxLength = 0
		Me._txtDOutMAXFREQ_1.Name = "_txtDOutMAXFREQ_1"
		Me._txtDOutMAXFREQ_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtDOutMAXFREQ_1.Size = New System.Drawing.Size(199, 23)
		Me._txtDOutMAXFREQ_1.TabIndex = 185
		Me._txtDOutMAXFREQ_1.Text = "25"
		'
		'_txtDOutMINFREQ_1
		'
		Me._txtDOutMINFREQ_1.AcceptsReturn = True
		Me._txtDOutMINFREQ_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtDOutMINFREQ_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDOutMINFREQ_1.Enabled = False
		Me._txtDOutMINFREQ_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDOutMINFREQ_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDOutMINFREQ.SetIndex(Me._txtDOutMINFREQ_1, CType(1, Short))
		Me._txtDOutMINFREQ_1.Location = New System.Drawing.Point(264, 144)
		Me._txtDOutMINFREQ_1.MaxLength = 0
		Me._txtDOutMINFREQ_1.Name = "_txtDOutMINFREQ_1"
		Me._txtDOutMINFREQ_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtDOutMINFREQ_1.Size = New System.Drawing.Size(199, 23)
		Me._txtDOutMINFREQ_1.TabIndex = 184
		Me._txtDOutMINFREQ_1.Text = "1"
		'
		'_txtDOutTOT_1
		'
		Me._txtDOutTOT_1.AcceptsReturn = True
		Me._txtDOutTOT_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtDOutTOT_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDOutTOT_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDOutTOT_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDOutTOT.SetIndex(Me._txtDOutTOT_1, CType(1, Short))
		Me._txtDOutTOT_1.Location = New System.Drawing.Point(264, 96)
		Me._txtDOutTOT_1.MaxLength = 0
		Me._txtDOutTOT_1.Name = "_txtDOutTOT_1"
		Me._txtDOutTOT_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtDOutTOT_1.Size = New System.Drawing.Size(199, 23)
		Me._txtDOutTOT_1.TabIndex = 20
		Me._txtDOutTOT_1.Text = "45"
		'
		'_cmbDOutType_1
		'
		Me._cmbDOutType_1.BackColor = System.Drawing.SystemColors.Window
		Me._cmbDOutType_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmbDOutType_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cmbDOutType_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmbDOutType_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbDOutType.SetIndex(Me._cmbDOutType_1, CType(1, Short))
		Me._cmbDOutType_1.Location = New System.Drawing.Point(264, 24)
		Me._cmbDOutType_1.Name = "_cmbDOutType_1"
		Me._cmbDOutType_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmbDOutType_1.Size = New System.Drawing.Size(199, 24)
		Me._cmbDOutType_1.TabIndex = 19
		'
		'_txtDOutMAX_1
		'
		Me._txtDOutMAX_1.AcceptsReturn = True
		Me._txtDOutMAX_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtDOutMAX_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDOutMAX_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDOutMAX_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDOutMAX.SetIndex(Me._txtDOutMAX_1, CType(1, Short))
		Me._txtDOutMAX_1.Location = New System.Drawing.Point(264, 72)
		Me._txtDOutMAX_1.MaxLength = 0
		Me._txtDOutMAX_1.Name = "_txtDOutMAX_1"
		Me._txtDOutMAX_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtDOutMAX_1.Size = New System.Drawing.Size(199, 23)
		Me._txtDOutMAX_1.TabIndex = 18
		Me._txtDOutMAX_1.Text = "10"
		'
		'_txtDOutMIN_1
		'
		Me._txtDOutMIN_1.AcceptsReturn = True
		Me._txtDOutMIN_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtDOutMIN_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDOutMIN_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDOutMIN_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDOutMIN.SetIndex(Me._txtDOutMIN_1, CType(1, Short))
		Me._txtDOutMIN_1.Location = New System.Drawing.Point(264, 48)
		Me._txtDOutMIN_1.MaxLength = 0
		Me._txtDOutMIN_1.Name = "_txtDOutMIN_1"
		Me._txtDOutMIN_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtDOutMIN_1.Size = New System.Drawing.Size(199, 23)
		Me._txtDOutMIN_1.TabIndex = 17
		Me._txtDOutMIN_1.Text = "0"
		'
		'_chkDOutINV_1
		'
		Me._chkDOutINV_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkDOutINV_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOutINV_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDOutINV_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDOutINV.SetIndex(Me._chkDOutINV_1, CType(1, Short))
		Me._chkDOutINV_1.Location = New System.Drawing.Point(264, 120)
		Me._chkDOutINV_1.Name = "_chkDOutINV_1"
		Me._chkDOutINV_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOutINV_1.Size = New System.Drawing.Size(17, 17)
		Me._chkDOutINV_1.TabIndex = 16
		Me._chkDOutINV_1.UseVisualStyleBackColor = False
		'
		'_lblDOutMAXFREQ_1
		'
		Me._lblDOutMAXFREQ_1.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutMAXFREQ_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutMAXFREQ_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutMAXFREQ_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutMAXFREQ.SetIndex(Me._lblDOutMAXFREQ_1, CType(1, Short))
		Me._lblDOutMAXFREQ_1.Location = New System.Drawing.Point(8, 168)
		Me._lblDOutMAXFREQ_1.Name = "_lblDOutMAXFREQ_1"
		Me._lblDOutMAXFREQ_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDOutMAXFREQ_1.Size = New System.Drawing.Size(249, 24)
		Me._lblDOutMAXFREQ_1.TabIndex = 187
		Me._lblDOutMAXFREQ_1.Text = "Max - Frequenz"
		Me._lblDOutMAXFREQ_1.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblDOutMINFREQ_1
		'
		Me._lblDOutMINFREQ_1.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutMINFREQ_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutMINFREQ_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutMINFREQ_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutMINFREQ.SetIndex(Me._lblDOutMINFREQ_1, CType(1, Short))
		Me._lblDOutMINFREQ_1.Location = New System.Drawing.Point(8, 144)
		Me._lblDOutMINFREQ_1.Name = "_lblDOutMINFREQ_1"
		Me._lblDOutMINFREQ_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDOutMINFREQ_1.Size = New System.Drawing.Size(249, 24)
		Me._lblDOutMINFREQ_1.TabIndex = 186
		Me._lblDOutMINFREQ_1.Text = "Min - Frequenz"
		Me._lblDOutMINFREQ_1.TextAlign = System.Drawing.ContentAlignment.TopRight

		InitializeComponentPart2()
		InitializeComponentPart3()
		InitializeComponentPart4()
		InitializeComponentPart5()
		InitializeComponentPart6()
	End Sub
End Class
