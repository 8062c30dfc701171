Partial Class frmInputIOConfig
    Inherits System.Windows.Forms.Form
#Region "Windows-Form-Designer"
    Public WithEvents _txtInputMIN_4 As System.Windows.Forms.TextBox
    Public WithEvents _txtInputMAX_4 As System.Windows.Forms.TextBox
    Public WithEvents _lblDEFAULT_BY_ERROR_4 As System.Windows.Forms.Label

    Public WithEvents _lblInputType_4 As System.Windows.Forms.Label
    Public WithEvents _lblConstantValue_4 As System.Windows.Forms.Label
    Public WithEvents _lblCTEMP_XX_KONST_4 As System.Windows.Forms.Label
    Public WithEvents _lblInputMIN_4 As System.Windows.Forms.Label
    Public WithEvents _lblInputMINUnit_4 As System.Windows.Forms.Label
    Public WithEvents _lblInputMAX_4 As System.Windows.Forms.Label
    Public WithEvents _lblInputMAXUnit_4 As System.Windows.Forms.Label
    Public WithEvents _fraDefineInput_4 As System.Windows.Forms.GroupBox
    Public WithEvents _tabSwitchInputs_TabPage4 As System.Windows.Forms.TabPage
    Public WithEvents _txtDEFAULT_BY_ERROR_5 As System.Windows.Forms.TextBox
    Public WithEvents _cmbInputType_5 As System.Windows.Forms.ComboBox
    Public WithEvents _chkConstantValue_5 As System.Windows.Forms.CheckBox
    Public WithEvents _txtTEMP_XX_KONST_5 As System.Windows.Forms.TextBox
    Public WithEvents _txtInputMIN_5 As System.Windows.Forms.TextBox
    Public WithEvents _txtInputMAX_5 As System.Windows.Forms.TextBox
    Public WithEvents _lblDEFAULT_BY_ERROR_5 As System.Windows.Forms.Label

    Public WithEvents _lblInputType_5 As System.Windows.Forms.Label
    Public WithEvents _lblConstantValue_5 As System.Windows.Forms.Label
    Public WithEvents _lblCTEMP_XX_KONST_5 As System.Windows.Forms.Label
    Public WithEvents _lblInputMIN_5 As System.Windows.Forms.Label
    Public WithEvents _lblInputMINUnit_5 As System.Windows.Forms.Label
    Public WithEvents _lblInputMAX_5 As System.Windows.Forms.Label
    Public WithEvents _lblInputMAXUnit_5 As System.Windows.Forms.Label
    Public WithEvents _fraDefineInput_5 As System.Windows.Forms.GroupBox
    Public WithEvents _tabSwitchInputs_TabPage5 As System.Windows.Forms.TabPage
    Public WithEvents _txtDEFAULT_BY_ERROR_6 As System.Windows.Forms.TextBox
    Public WithEvents _cmbInputType_6 As System.Windows.Forms.ComboBox
    Public WithEvents _chkConstantValue_6 As System.Windows.Forms.CheckBox
    Public WithEvents _txtTEMP_XX_KONST_6 As System.Windows.Forms.TextBox
    Public WithEvents _txtInputMIN_6 As System.Windows.Forms.TextBox
    Public WithEvents _txtInputMAX_6 As System.Windows.Forms.TextBox
    Public WithEvents _lblDEFAULT_BY_ERROR_6 As System.Windows.Forms.Label

    Public WithEvents _lblInputType_6 As System.Windows.Forms.Label
    Public WithEvents _lblConstantValue_6 As System.Windows.Forms.Label
    Public WithEvents _lblCTEMP_XX_KONST_6 As System.Windows.Forms.Label
    Public WithEvents _lblInputMIN_6 As System.Windows.Forms.Label
    Public WithEvents _lblInputMINUnit_6 As System.Windows.Forms.Label
    Public WithEvents _lblInputMAX_6 As System.Windows.Forms.Label
    Public WithEvents _lblInputMAXUnit_6 As System.Windows.Forms.Label
    Public WithEvents _fraDefineInput_6 As System.Windows.Forms.GroupBox
    Public WithEvents _tabSwitchInputs_TabPage6 As System.Windows.Forms.TabPage
    Public WithEvents _txtDEFAULT_BY_ERROR_7 As System.Windows.Forms.TextBox
    Public WithEvents _cmbInputType_7 As System.Windows.Forms.ComboBox
    Public WithEvents _chkConstantValue_7 As System.Windows.Forms.CheckBox
    Public WithEvents _txtTEMP_XX_KONST_7 As System.Windows.Forms.TextBox
    Public WithEvents _txtInputMIN_7 As System.Windows.Forms.TextBox
    Public WithEvents _txtInputMAX_7 As System.Windows.Forms.TextBox
    Public WithEvents _lblDEFAULT_BY_ERROR_7 As System.Windows.Forms.Label

    Public WithEvents _lblInputType_7 As System.Windows.Forms.Label
    Public WithEvents _lblConstantValue_7 As System.Windows.Forms.Label
    Public WithEvents _lblCTEMP_XX_KONST_7 As System.Windows.Forms.Label
    Public WithEvents _lblInputMIN_7 As System.Windows.Forms.Label
    Public WithEvents _lblInputMINUnit_7 As System.Windows.Forms.Label
    Public WithEvents _lblInputMAX_7 As System.Windows.Forms.Label
    Public WithEvents _lblInputMAXUnit_7 As System.Windows.Forms.Label
    Public WithEvents _fraDefineInput_7 As System.Windows.Forms.GroupBox
    Public WithEvents _tabSwitchInputs_TabPage7 As System.Windows.Forms.TabPage
    Public WithEvents _txtDEFAULT_BY_ERROR_8 As System.Windows.Forms.TextBox
    Public WithEvents _cmbInputType_8 As System.Windows.Forms.ComboBox
    Public WithEvents _chkConstantValue_8 As System.Windows.Forms.CheckBox
    Public WithEvents _txtTEMP_XX_KONST_8 As System.Windows.Forms.TextBox
    Public WithEvents _txtInputMIN_8 As System.Windows.Forms.TextBox
    Public WithEvents _txtInputMAX_8 As System.Windows.Forms.TextBox
    Public WithEvents _lblDEFAULT_BY_ERROR_8 As System.Windows.Forms.Label

    Public WithEvents _lblInputType_8 As System.Windows.Forms.Label
    Public WithEvents _lblConstantValue_8 As System.Windows.Forms.Label
    Public WithEvents _lblCTEMP_XX_KONST_8 As System.Windows.Forms.Label
    Public WithEvents _lblInputMIN_8 As System.Windows.Forms.Label
    Public WithEvents _lblInputMINUnit_8 As System.Windows.Forms.Label
    Public WithEvents _lblInputMAX_8 As System.Windows.Forms.Label
#End Region
End Class
