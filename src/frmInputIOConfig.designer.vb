Partial Class frmInputIOConfig
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        tabSwitchInputsArray = New System.Windows.Forms.TabPage(31) {}
        cmdSpeedSensorConf = New System.Windows.Forms.Button(31) {}
        InitializeComponent()
    End Sub

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    Public WithEvents cmdCancel As System.Windows.Forms.Button
    Public WithEvents cmdOK As System.Windows.Forms.Button
    Public WithEvents _txtDEFAULT_BY_ERROR_0 As System.Windows.Forms.TextBox
    Public WithEvents _txtInputMAX_0 As System.Windows.Forms.TextBox
    Public WithEvents _txtInputMIN_0 As System.Windows.Forms.TextBox
    Public WithEvents _txtTEMP_XX_KONST_0 As System.Windows.Forms.TextBox
    Public WithEvents _chkConstantValue_0 As System.Windows.Forms.CheckBox
    Public WithEvents _cmbInputType_0 As System.Windows.Forms.ComboBox
    Public WithEvents _lblDEFAULT_BY_ERROR_0 As System.Windows.Forms.Label
    Public WithEvents _lblInputMAXUnit_0 As System.Windows.Forms.Label
    Public WithEvents _lblInputMAX_0 As System.Windows.Forms.Label
    Public WithEvents _lblInputMINUnit_0 As System.Windows.Forms.Label
    Public WithEvents _lblInputMIN_0 As System.Windows.Forms.Label
    Public WithEvents _lblCTEMP_XX_KONST_0 As System.Windows.Forms.Label
    Public WithEvents _lblConstantValue_0 As System.Windows.Forms.Label
    Public WithEvents _lblInputType_0 As System.Windows.Forms.Label
    Public WithEvents _fraDefineInput_0 As System.Windows.Forms.GroupBox
    Public WithEvents _tabSwitchInputs_TabPage0 As System.Windows.Forms.TabPage
    Public WithEvents _txtDEFAULT_BY_ERROR_1 As System.Windows.Forms.TextBox
    Public WithEvents _cmbInputType_1 As System.Windows.Forms.ComboBox
    Public WithEvents _chkConstantValue_1 As System.Windows.Forms.CheckBox
    Public WithEvents _txtTEMP_XX_KONST_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtInputMIN_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtInputMAX_1 As System.Windows.Forms.TextBox
    Public WithEvents _lblDEFAULT_BY_ERROR_1 As System.Windows.Forms.Label
    Public WithEvents _lblInputType_1 As System.Windows.Forms.Label
    Public WithEvents _lblConstantValue_1 As System.Windows.Forms.Label
    Public WithEvents _lblCTEMP_XX_KONST_1 As System.Windows.Forms.Label
    Public WithEvents _lblInputMIN_1 As System.Windows.Forms.Label
    Public WithEvents _lblInputMINUnit_1 As System.Windows.Forms.Label
    Public WithEvents _lblInputMAX_1 As System.Windows.Forms.Label
    Public WithEvents _lblInputMAXUnit_1 As System.Windows.Forms.Label
    Public WithEvents _fraDefineInput_1 As System.Windows.Forms.GroupBox
    Public WithEvents _tabSwitchInputs_TabPage1 As System.Windows.Forms.TabPage
    Public WithEvents _txtDEFAULT_BY_ERROR_2 As System.Windows.Forms.TextBox
    Public WithEvents _cmbInputType_2 As System.Windows.Forms.ComboBox
    Public WithEvents _chkConstantValue_2 As System.Windows.Forms.CheckBox
    Public WithEvents _txtTEMP_XX_KONST_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtInputMIN_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtInputMAX_2 As System.Windows.Forms.TextBox
    Public WithEvents _lblDEFAULT_BY_ERROR_2 As System.Windows.Forms.Label
    Public WithEvents _lblInputType_2 As System.Windows.Forms.Label
    Public WithEvents _lblConstantValue_2 As System.Windows.Forms.Label
    Public WithEvents _lblCTEMP_XX_KONST_2 As System.Windows.Forms.Label
    Public WithEvents _lblInputMIN_2 As System.Windows.Forms.Label
    Public WithEvents _lblInputMINUnit_2 As System.Windows.Forms.Label
    Public WithEvents _lblInputMAX_2 As System.Windows.Forms.Label
    Public WithEvents _lblInputMAXUnit_2 As System.Windows.Forms.Label
    Public WithEvents _fraDefineInput_2 As System.Windows.Forms.GroupBox
    Public WithEvents _tabSwitchInputs_TabPage2 As System.Windows.Forms.TabPage
    Public WithEvents _txtDEFAULT_BY_ERROR_3 As System.Windows.Forms.TextBox
    Public WithEvents _cmbInputType_3 As System.Windows.Forms.ComboBox
    Public WithEvents _chkConstantValue_3 As System.Windows.Forms.CheckBox
    Public WithEvents _txtTEMP_XX_KONST_3 As System.Windows.Forms.TextBox
    Public WithEvents _txtInputMIN_3 As System.Windows.Forms.TextBox
    Public WithEvents _txtInputMAX_3 As System.Windows.Forms.TextBox
    Public WithEvents _lblDEFAULT_BY_ERROR_3 As System.Windows.Forms.Label
    Public WithEvents _lblInputType_3 As System.Windows.Forms.Label
    Public WithEvents _lblConstantValue_3 As System.Windows.Forms.Label
    Public WithEvents _lblCTEMP_XX_KONST_3 As System.Windows.Forms.Label
    Public WithEvents _lblInputMIN_3 As System.Windows.Forms.Label
    Public WithEvents _lblInputMINUnit_3 As System.Windows.Forms.Label
    Public WithEvents _lblInputMAX_3 As System.Windows.Forms.Label
    Public WithEvents _lblInputMAXUnit_3 As System.Windows.Forms.Label
    Public WithEvents _fraDefineInput_3 As System.Windows.Forms.GroupBox
    Public WithEvents _tabSwitchInputs_TabPage3 As System.Windows.Forms.TabPage
    Public WithEvents _txtDEFAULT_BY_ERROR_4 As System.Windows.Forms.TextBox
    Public WithEvents _cmbInputType_4 As System.Windows.Forms.ComboBox
    Public WithEvents _chkConstantValue_4 As System.Windows.Forms.CheckBox
    Public WithEvents _txtTEMP_XX_KONST_4 As System.Windows.Forms.TextBox
End Class
