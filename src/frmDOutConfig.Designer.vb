Partial Class frmDOutConfig
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        tabSwitchDOutsArray = New System.Windows.Forms.TabPage(15) {}
        cmbDOutPulseLength = New System.Windows.Forms.ComboBox(15) {}
        pulseLenValues = New String(5) {}
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    Public WithEvents cmdCancel As System.Windows.Forms.Button
    Public WithEvents cmdOK As System.Windows.Forms.Button
    Public WithEvents _txtDOutMAXFREQ_0 As System.Windows.Forms.TextBox
    Public WithEvents _txtDOutMINFREQ_0 As System.Windows.Forms.TextBox
    Public WithEvents _chkDOutINV_0 As System.Windows.Forms.CheckBox
    Public WithEvents _txtDOutMIN_0 As System.Windows.Forms.TextBox
    Public WithEvents _txtDOutMAX_0 As System.Windows.Forms.TextBox
    Public WithEvents _cmbDOutType_0 As System.Windows.Forms.ComboBox
    Public WithEvents _txtDOutTOT_0 As System.Windows.Forms.TextBox
    Public WithEvents _lblDOutMAXFREQ_0 As System.Windows.Forms.Label
    Public WithEvents _lblDOutMINFREQ_0 As System.Windows.Forms.Label
    Public WithEvents _lblDOutINV_0 As System.Windows.Forms.Label
    Public WithEvents _lblDOutMIN_0 As System.Windows.Forms.Label
    Public WithEvents _lblDOutMAX_0 As System.Windows.Forms.Label
    Public WithEvents _lblDOutType_0 As System.Windows.Forms.Label
    Public WithEvents _lblDOutTOT_0 As System.Windows.Forms.Label
    Public WithEvents _fraDOutSettings_0 As System.Windows.Forms.GroupBox
    Public WithEvents _tabSwitchDOuts_TabPage0 As System.Windows.Forms.TabPage
    Public WithEvents _txtDOutMAXFREQ_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtDOutMINFREQ_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtDOutTOT_1 As System.Windows.Forms.TextBox
    Public WithEvents _cmbDOutType_1 As System.Windows.Forms.ComboBox
    Public WithEvents _txtDOutMAX_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtDOutMIN_1 As System.Windows.Forms.TextBox
    Public WithEvents _chkDOutINV_1 As System.Windows.Forms.CheckBox
    Public WithEvents _lblDOutMAXFREQ_1 As System.Windows.Forms.Label
    Public WithEvents _lblDOutMINFREQ_1 As System.Windows.Forms.Label
    Public WithEvents _lblDOutTOT_1 As System.Windows.Forms.Label
    Public WithEvents _lblDOutType_1 As System.Windows.Forms.Label
    Public WithEvents _lblDOutMAX_1 As System.Windows.Forms.Label
    Public WithEvents _lblDOutMIN_1 As System.Windows.Forms.Label
    Public WithEvents _lblDOutINV_1 As System.Windows.Forms.Label
    Public WithEvents _fraDOutSettings_1 As System.Windows.Forms.GroupBox
    Public WithEvents _tabSwitchDOuts_TabPage1 As System.Windows.Forms.TabPage
    Public WithEvents _txtDOutMAXFREQ_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtDOutMINFREQ_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtDOutTOT_2 As System.Windows.Forms.TextBox
    Public WithEvents _cmbDOutType_2 As System.Windows.Forms.ComboBox
    Public WithEvents _txtDOutMAX_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtDOutMIN_2 As System.Windows.Forms.TextBox
    Public WithEvents _chkDOutINV_2 As System.Windows.Forms.CheckBox
    Public WithEvents _lblDOutMAXFREQ_2 As System.Windows.Forms.Label
    Public WithEvents _lblDOutMINFREQ_2 As System.Windows.Forms.Label
    Public WithEvents _lblDOutTOT_2 As System.Windows.Forms.Label
    Public WithEvents _lblDOutType_2 As System.Windows.Forms.Label
    Public WithEvents _lblDOutMAX_2 As System.Windows.Forms.Label
    Public WithEvents _lblDOutMIN_2 As System.Windows.Forms.Label
    Public WithEvents _lblDOutINV_2 As System.Windows.Forms.Label
    Public WithEvents _fraDOutSettings_2 As System.Windows.Forms.GroupBox
    Public WithEvents _tabSwitchDOuts_TabPage2 As System.Windows.Forms.TabPage
    Public WithEvents _txtDOutMAXFREQ_3 As System.Windows.Forms.TextBox
    Public WithEvents _txtDOutMINFREQ_3 As System.Windows.Forms.TextBox
    Public WithEvents _txtDOutTOT_3 As System.Windows.Forms.TextBox
    Public WithEvents _cmbDOutType_3 As System.Windows.Forms.ComboBox
    Public WithEvents _txtDOutMAX_3 As System.Windows.Forms.TextBox
    Public WithEvents _txtDOutMIN_3 As System.Windows.Forms.TextBox
    Public WithEvents _chkDOutINV_3 As System.Windows.Forms.CheckBox
    Public WithEvents _lblDOutMAXFREQ_3 As System.Windows.Forms.Label
    Public WithEvents _lblDOutMINFREQ_3 As System.Windows.Forms.Label
    Public WithEvents _lblDOutTOT_3 As System.Windows.Forms.Label
    Public WithEvents _lblDOutType_3 As System.Windows.Forms.Label
    Public WithEvents _lblDOutMAX_3 As System.Windows.Forms.Label
    Public WithEvents _lblDOutMIN_3 As System.Windows.Forms.Label
    Public WithEvents _lblDOutINV_3 As System.Windows.Forms.Label
    Public WithEvents _fraDOutSettings_3 As System.Windows.Forms.GroupBox
    Public WithEvents _tabSwitchDOuts_TabPage3 As System.Windows.Forms.TabPage
    Public WithEvents _txtDOutMAXFREQ_4 As System.Windows.Forms.TextBox
    Public WithEvents _txtDOutMINFREQ_4 As System.Windows.Forms.TextBox
    Public WithEvents _txtDOutTOT_4 As System.Windows.Forms.TextBox
    Public WithEvents _cmbDOutType_4 As System.Windows.Forms.ComboBox
    Public WithEvents _txtDOutMAX_4 As System.Windows.Forms.TextBox
End Class
