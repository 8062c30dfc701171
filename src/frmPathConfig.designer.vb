Partial Class frmPathConfig
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        tabSwitchPathsArray = New System.Windows.Forms.TabPage(15) {}
        InitializeComponent()
    End Sub

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    Public WithEvents chkChanged As System.Windows.Forms.CheckBox
    Public WithEvents cmdCancel As System.Windows.Forms.Button
    Public WithEvents cmdOK As System.Windows.Forms.Button
    Public WithEvents _txtPathRATIO_0 As System.Windows.Forms.TextBox
    Public WithEvents _txtPathWEIGHT_0 As System.Windows.Forms.TextBox
    Public WithEvents _cmbSensorType_0 As System.Windows.Forms.ComboBox
    Public WithEvents _cmdExpertSettings_0 As System.Windows.Forms.Button
    Public WithEvents _txtPathDT_OFFSET_NS_0 As System.Windows.Forms.TextBox
    Public WithEvents _chkPathINVERS_0 As System.Windows.Forms.CheckBox
    Public WithEvents _txtPathANGLE_0 As System.Windows.Forms.TextBox
    Public WithEvents _txtPathDISTANCE_0 As System.Windows.Forms.TextBox
    Public WithEvents _txtPathLEVEL_0 As System.Windows.Forms.TextBox
    Public WithEvents _lblPathRATIO_0 As System.Windows.Forms.Label
    Public WithEvents _lblPathWEIGHT_0 As System.Windows.Forms.Label
    Public WithEvents _lblSensorType_0 As System.Windows.Forms.Label
    Public WithEvents _imgExpertSettings_0 As System.Windows.Forms.PictureBox
    Public WithEvents _lblPathDT_OFFSET_NSUnit_0 As System.Windows.Forms.Label
    Public WithEvents _lblPathDT_OFFSET_NS_0 As System.Windows.Forms.Label
    Public WithEvents _lblPathINVERS_0 As System.Windows.Forms.Label
    Public WithEvents _lblPathANGLEUnit_0 As System.Windows.Forms.Label
    Public WithEvents _lblPathANGLE_0 As System.Windows.Forms.Label
    Public WithEvents _lblPathDISTANCEUnit_0 As System.Windows.Forms.Label
    Public WithEvents _lblPathDISTANCE_0 As System.Windows.Forms.Label
    Public WithEvents _lblPathLEVELUnit_0 As System.Windows.Forms.Label
    Public WithEvents _lblPathLEVEL_0 As System.Windows.Forms.Label
    Public WithEvents _fraPathSettings_0 As System.Windows.Forms.GroupBox
    Public WithEvents _tabSwitchPaths_TabPage0 As System.Windows.Forms.TabPage
    Public WithEvents _txtPathRATIO_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtPathWEIGHT_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtPathLEVEL_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtPathDISTANCE_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtPathANGLE_1 As System.Windows.Forms.TextBox
    Public WithEvents _chkPathINVERS_1 As System.Windows.Forms.CheckBox
    Public WithEvents _txtPathDT_OFFSET_NS_1 As System.Windows.Forms.TextBox
    Public WithEvents _cmdExpertSettings_1 As System.Windows.Forms.Button
    Public WithEvents _cmbSensorType_1 As System.Windows.Forms.ComboBox
    Public WithEvents _lblPathRATIO_1 As System.Windows.Forms.Label
    Public WithEvents _lblPathWEIGHT_1 As System.Windows.Forms.Label
    Public WithEvents _lblPathLEVEL_1 As System.Windows.Forms.Label
    Public WithEvents _lblPathLEVELUnit_1 As System.Windows.Forms.Label
    Public WithEvents _lblPathDISTANCE_1 As System.Windows.Forms.Label
    Public WithEvents _lblPathDISTANCEUnit_1 As System.Windows.Forms.Label
    Public WithEvents _lblPathANGLE_1 As System.Windows.Forms.Label
    Public WithEvents _lblPathANGLEUnit_1 As System.Windows.Forms.Label
    Public WithEvents _lblPathINVERS_1 As System.Windows.Forms.Label
    Public WithEvents _lblPathDT_OFFSET_NS_1 As System.Windows.Forms.Label
    Public WithEvents _lblPathDT_OFFSET_NSUnit_1 As System.Windows.Forms.Label
    Public WithEvents _imgExpertSettings_1 As System.Windows.Forms.PictureBox
    Public WithEvents _lblSensorType_1 As System.Windows.Forms.Label
    Public WithEvents _fraPathSettings_1 As System.Windows.Forms.GroupBox
    Public WithEvents _tabSwitchPaths_TabPage1 As System.Windows.Forms.TabPage
    Public WithEvents _txtPathRATIO_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtPathWEIGHT_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtPathLEVEL_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtPathDISTANCE_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtPathANGLE_2 As System.Windows.Forms.TextBox
    Public WithEvents _chkPathINVERS_2 As System.Windows.Forms.CheckBox
    Public WithEvents _txtPathDT_OFFSET_NS_2 As System.Windows.Forms.TextBox
    Public WithEvents _cmdExpertSettings_2 As System.Windows.Forms.Button
    Public WithEvents _cmbSensorType_2 As System.Windows.Forms.ComboBox
    Public WithEvents _lblPathRATIO_2 As System.Windows.Forms.Label
    Public WithEvents _lblPathWEIGHT_2 As System.Windows.Forms.Label
    Public WithEvents _lblPathLEVEL_2 As System.Windows.Forms.Label
    Public WithEvents _lblPathLEVELUnit_2 As System.Windows.Forms.Label
    Public WithEvents _lblPathDISTANCE_2 As System.Windows.Forms.Label
    Public WithEvents _lblPathDISTANCEUnit_2 As System.Windows.Forms.Label
    Public WithEvents _lblPathANGLE_2 As System.Windows.Forms.Label
    Public WithEvents _lblPathANGLEUnit_2 As System.Windows.Forms.Label
    Public WithEvents _lblPathINVERS_2 As System.Windows.Forms.Label
    Public WithEvents _lblPathDT_OFFSET_NS_2 As System.Windows.Forms.Label
End Class
