Partial Class frmAOutConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	Private tabSwitchAOutsArray(15) As System.Windows.Forms.TabPage
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	Public WithEvents cmdCancel As System.Windows.Forms.Button
	Public WithEvents cmdOK As System.Windows.Forms.Button
	Public WithEvents _txtAOutMIN_0 As System.Windows.Forms.TextBox
	Public WithEvents _txtAOutMAX_0 As System.Windows.Forms.TextBox
	Public WithEvents _cmbAOutType_0 As System.Windows.Forms.ComboBox
	Public WithEvents _txtAOutERR_0 As System.Windows.Forms.TextBox
	Public WithEvents _lblAOutMIN_0 As System.Windows.Forms.Label
	Public WithEvents _lblAOutMAX_0 As System.Windows.Forms.Label
	Public WithEvents _lblAOutType_0 As System.Windows.Forms.Label
	Public WithEvents _lblAOutERR_0 As System.Windows.Forms.Label
	Public WithEvents _fraAOutSettings_0 As System.Windows.Forms.GroupBox
	Public WithEvents _tabSwitchAOuts_TabPage0 As System.Windows.Forms.TabPage
	Public WithEvents _txtAOutMIN_1 As System.Windows.Forms.TextBox
	Public WithEvents _txtAOutMAX_1 As System.Windows.Forms.TextBox
	Public WithEvents _cmbAOutType_1 As System.Windows.Forms.ComboBox
	Public WithEvents _txtAOutERR_1 As System.Windows.Forms.TextBox
	Public WithEvents _lblAOutMIN_1 As System.Windows.Forms.Label
	Public WithEvents _lblAOutMAX_1 As System.Windows.Forms.Label
	Public WithEvents _lblAOutType_1 As System.Windows.Forms.Label
	Public WithEvents _lblAOutERR_1 As System.Windows.Forms.Label
	Public WithEvents _fraAOutSettings_1 As System.Windows.Forms.GroupBox
	Public WithEvents _tabSwitchAOuts_TabPage1 As System.Windows.Forms.TabPage
	Public WithEvents _txtAOutMIN_2 As System.Windows.Forms.TextBox
	Public WithEvents _txtAOutMAX_2 As System.Windows.Forms.TextBox
	Public WithEvents _cmbAOutType_2 As System.Windows.Forms.ComboBox
	Public WithEvents _txtAOutERR_2 As System.Windows.Forms.TextBox
	Public WithEvents _lblAOutMIN_2 As System.Windows.Forms.Label
	Public WithEvents _lblAOutMAX_2 As System.Windows.Forms.Label
	Public WithEvents _lblAOutType_2 As System.Windows.Forms.Label
	Public WithEvents _lblAOutERR_2 As System.Windows.Forms.Label
	Public WithEvents _fraAOutSettings_2 As System.Windows.Forms.GroupBox
	Public WithEvents _tabSwitchAOuts_TabPage2 As System.Windows.Forms.TabPage
	Public WithEvents _txtAOutMIN_3 As System.Windows.Forms.TextBox
	Public WithEvents _txtAOutMAX_3 As System.Windows.Forms.TextBox
	Public WithEvents _cmbAOutType_3 As System.Windows.Forms.ComboBox
	Public WithEvents _txtAOutERR_3 As System.Windows.Forms.TextBox
	Public WithEvents _lblAOutMIN_3 As System.Windows.Forms.Label
	Public WithEvents _lblAOutMAX_3 As System.Windows.Forms.Label
	Public WithEvents _lblAOutType_3 As System.Windows.Forms.Label
	Public WithEvents _lblAOutERR_3 As System.Windows.Forms.Label
	Public WithEvents _fraAOutSettings_3 As System.Windows.Forms.GroupBox
	Public WithEvents _tabSwitchAOuts_TabPage3 As System.Windows.Forms.TabPage
	Public WithEvents _txtAOutMIN_4 As System.Windows.Forms.TextBox
	Public WithEvents _txtAOutMAX_4 As System.Windows.Forms.TextBox
	Public WithEvents _cmbAOutType_4 As System.Windows.Forms.ComboBox
	Public WithEvents _txtAOutERR_4 As System.Windows.Forms.TextBox
	Public WithEvents _lblAOutMIN_4 As System.Windows.Forms.Label
	Public WithEvents _lblAOutMAX_4 As System.Windows.Forms.Label
	Public WithEvents _lblAOutType_4 As System.Windows.Forms.Label
	Public WithEvents _lblAOutERR_4 As System.Windows.Forms.Label
	Public WithEvents _fraAOutSettings_4 As System.Windows.Forms.GroupBox
	Public WithEvents _tabSwitchAOuts_TabPage4 As System.Windows.Forms.TabPage
	Public WithEvents _txtAOutMIN_5 As System.Windows.Forms.TextBox
	Public WithEvents _txtAOutMAX_5 As System.Windows.Forms.TextBox
	Public WithEvents _cmbAOutType_5 As System.Windows.Forms.ComboBox
	Public WithEvents _txtAOutERR_5 As System.Windows.Forms.TextBox
	Public WithEvents _lblAOutMIN_5 As System.Windows.Forms.Label
	Public WithEvents _lblAOutMAX_5 As System.Windows.Forms.Label
	Public WithEvents _lblAOutType_5 As System.Windows.Forms.Label
	Public WithEvents _lblAOutERR_5 As System.Windows.Forms.Label
	Public WithEvents _fraAOutSettings_5 As System.Windows.Forms.GroupBox
	Public WithEvents _tabSwitchAOuts_TabPage5 As System.Windows.Forms.TabPage
	Public WithEvents _txtAOutMIN_6 As System.Windows.Forms.TextBox
	Public WithEvents _txtAOutMAX_6 As System.Windows.Forms.TextBox
	Public WithEvents _cmbAOutType_6 As System.Windows.Forms.ComboBox
	Public WithEvents _txtAOutERR_6 As System.Windows.Forms.TextBox
	Public WithEvents _lblAOutMIN_6 As System.Windows.Forms.Label
	Public WithEvents _lblAOutMAX_6 As System.Windows.Forms.Label
	Public WithEvents _lblAOutType_6 As System.Windows.Forms.Label
	Public WithEvents _lblAOutERR_6 As System.Windows.Forms.Label
	Public WithEvents _fraAOutSettings_6 As System.Windows.Forms.GroupBox
#End Region
End Class
