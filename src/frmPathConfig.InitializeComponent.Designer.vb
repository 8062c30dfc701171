Partial Friend Class frmPathConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPathConfig))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.cmdCancel = New System.Windows.Forms.Button
		Me.cmdOK = New System.Windows.Forms.Button
		Me.chkChanged = New System.Windows.Forms.CheckBox
		Me.tabSwitchPaths = New System.Windows.Forms.TabControl
		Me._tabSwitchPaths_TabPage0 = New System.Windows.Forms.TabPage
		Me._fraPathSettings_0 = New System.Windows.Forms.GroupBox
		Me._txtPathRATIO_0 = New System.Windows.Forms.TextBox
		Me._txtPathWEIGHT_0 = New System.Windows.Forms.TextBox
		Me._cmbSensorType_0 = New System.Windows.Forms.ComboBox
		Me._cmdExpertSettings_0 = New System.Windows.Forms.Button
		Me._txtPathDT_OFFSET_NS_0 = New System.Windows.Forms.TextBox
		Me._chkPathINVERS_0 = New System.Windows.Forms.CheckBox
		Me._txtPathANGLE_0 = New System.Windows.Forms.TextBox
		Me._txtPathDISTANCE_0 = New System.Windows.Forms.TextBox
		Me._txtPathLEVEL_0 = New System.Windows.Forms.TextBox
		Me._lblPathRATIO_0 = New System.Windows.Forms.Label
		Me._lblPathWEIGHT_0 = New System.Windows.Forms.Label
		Me._lblSensorType_0 = New System.Windows.Forms.Label
		Me._imgExpertSettings_0 = New System.Windows.Forms.PictureBox
		Me._lblPathDT_OFFSET_NSUnit_0 = New System.Windows.Forms.Label
		Me._lblPathDT_OFFSET_NS_0 = New System.Windows.Forms.Label
		Me._lblPathINVERS_0 = New System.Windows.Forms.Label
		Me._lblPathANGLEUnit_0 = New System.Windows.Forms.Label
		Me._lblPathANGLE_0 = New System.Windows.Forms.Label
		Me._lblPathDISTANCEUnit_0 = New System.Windows.Forms.Label
		Me._lblPathDISTANCE_0 = New System.Windows.Forms.Label
		Me._lblPathLEVELUnit_0 = New System.Windows.Forms.Label
		Me._lblPathLEVEL_0 = New System.Windows.Forms.Label
		Me._tabSwitchPaths_TabPage1 = New System.Windows.Forms.TabPage
		Me._fraPathSettings_1 = New System.Windows.Forms.GroupBox
		Me._txtPathRATIO_1 = New System.Windows.Forms.TextBox
		Me._txtPathWEIGHT_1 = New System.Windows.Forms.TextBox
		Me._txtPathLEVEL_1 = New System.Windows.Forms.TextBox
		Me._txtPathDISTANCE_1 = New System.Windows.Forms.TextBox
		Me._txtPathANGLE_1 = New System.Windows.Forms.TextBox
		Me._chkPathINVERS_1 = New System.Windows.Forms.CheckBox
		Me._txtPathDT_OFFSET_NS_1 = New System.Windows.Forms.TextBox
		Me._cmdExpertSettings_1 = New System.Windows.Forms.Button
		Me._cmbSensorType_1 = New System.Windows.Forms.ComboBox
		Me._lblPathRATIO_1 = New System.Windows.Forms.Label
		Me._lblPathWEIGHT_1 = New System.Windows.Forms.Label
		Me._lblPathLEVEL_1 = New System.Windows.Forms.Label
		Me._lblPathLEVELUnit_1 = New System.Windows.Forms.Label
		Me._lblPathDISTANCE_1 = New System.Windows.Forms.Label
		Me._lblPathDISTANCEUnit_1 = New System.Windows.Forms.Label
		Me._lblPathANGLE_1 = New System.Windows.Forms.Label
		Me._lblPathANGLEUnit_1 = New System.Windows.Forms.Label
		Me._lblPathINVERS_1 = New System.Windows.Forms.Label
		Me._lblPathDT_OFFSET_NS_1 = New System.Windows.Forms.Label
		Me._lblPathDT_OFFSET_NSUnit_1 = New System.Windows.Forms.Label
		Me._imgExpertSettings_1 = New System.Windows.Forms.PictureBox
		Me._lblSensorType_1 = New System.Windows.Forms.Label
		Me._tabSwitchPaths_TabPage2 = New System.Windows.Forms.TabPage
		Me._fraPathSettings_2 = New System.Windows.Forms.GroupBox
		Me._txtPathRATIO_2 = New System.Windows.Forms.TextBox
		Me._txtPathWEIGHT_2 = New System.Windows.Forms.TextBox
		Me._txtPathLEVEL_2 = New System.Windows.Forms.TextBox
		Me._txtPathDISTANCE_2 = New System.Windows.Forms.TextBox
		Me._txtPathANGLE_2 = New System.Windows.Forms.TextBox
		Me._chkPathINVERS_2 = New System.Windows.Forms.CheckBox
		Me._txtPathDT_OFFSET_NS_2 = New System.Windows.Forms.TextBox
		Me._cmdExpertSettings_2 = New System.Windows.Forms.Button
		Me._cmbSensorType_2 = New System.Windows.Forms.ComboBox
		Me._lblPathRATIO_2 = New System.Windows.Forms.Label
		Me._lblPathWEIGHT_2 = New System.Windows.Forms.Label
		Me._lblPathLEVEL_2 = New System.Windows.Forms.Label
		Me._lblPathLEVELUnit_2 = New System.Windows.Forms.Label
		Me._lblPathDISTANCE_2 = New System.Windows.Forms.Label
		Me._lblPathDISTANCEUnit_2 = New System.Windows.Forms.Label
		Me._lblPathANGLE_2 = New System.Windows.Forms.Label
		Me._lblPathANGLEUnit_2 = New System.Windows.Forms.Label
		Me._lblPathINVERS_2 = New System.Windows.Forms.Label
		Me._lblPathDT_OFFSET_NS_2 = New System.Windows.Forms.Label
		Me._lblPathDT_OFFSET_NSUnit_2 = New System.Windows.Forms.Label
		Me._imgExpertSettings_2 = New System.Windows.Forms.PictureBox
		Me._lblSensorType_2 = New System.Windows.Forms.Label
		Me._tabSwitchPaths_TabPage3 = New System.Windows.Forms.TabPage
		Me._fraPathSettings_3 = New System.Windows.Forms.GroupBox
		Me._txtPathRATIO_3 = New System.Windows.Forms.TextBox
		Me._txtPathWEIGHT_3 = New System.Windows.Forms.TextBox
		Me._txtPathLEVEL_3 = New System.Windows.Forms.TextBox
		Me._txtPathDISTANCE_3 = New System.Windows.Forms.TextBox
		Me._txtPathANGLE_3 = New System.Windows.Forms.TextBox
		Me._chkPathINVERS_3 = New System.Windows.Forms.CheckBox
		Me._txtPathDT_OFFSET_NS_3 = New System.Windows.Forms.TextBox
		Me._cmdExpertSettings_3 = New System.Windows.Forms.Button
		Me._cmbSensorType_3 = New System.Windows.Forms.ComboBox
		Me._lblPathRATIO_3 = New System.Windows.Forms.Label
		Me._lblPathWEIGHT_3 = New System.Windows.Forms.Label
		Me._lblPathLEVEL_3 = New System.Windows.Forms.Label
		Me._lblPathLEVELUnit_3 = New System.Windows.Forms.Label
		Me._lblPathDISTANCE_3 = New System.Windows.Forms.Label
		Me._lblPathDISTANCEUnit_3 = New System.Windows.Forms.Label
		Me._lblPathANGLE_3 = New System.Windows.Forms.Label
		Me._lblPathANGLEUnit_3 = New System.Windows.Forms.Label
		Me._lblPathINVERS_3 = New System.Windows.Forms.Label
		Me._lblPathDT_OFFSET_NS_3 = New System.Windows.Forms.Label
		Me._lblPathDT_OFFSET_NSUnit_3 = New System.Windows.Forms.Label
		Me._imgExpertSettings_3 = New System.Windows.Forms.PictureBox
		Me._lblSensorType_3 = New System.Windows.Forms.Label
		Me._tabSwitchPaths_TabPage4 = New System.Windows.Forms.TabPage
		Me._fraPathSettings_4 = New System.Windows.Forms.GroupBox
		Me._txtPathRATIO_4 = New System.Windows.Forms.TextBox
		Me._txtPathWEIGHT_4 = New System.Windows.Forms.TextBox
		Me._txtPathLEVEL_4 = New System.Windows.Forms.TextBox
		Me._txtPathDISTANCE_4 = New System.Windows.Forms.TextBox
		Me._txtPathANGLE_4 = New System.Windows.Forms.TextBox
		Me._chkPathINVERS_4 = New System.Windows.Forms.CheckBox
		Me._txtPathDT_OFFSET_NS_4 = New System.Windows.Forms.TextBox
		Me._cmdExpertSettings_4 = New System.Windows.Forms.Button
		Me._cmbSensorType_4 = New System.Windows.Forms.ComboBox
		Me._lblPathRATIO_4 = New System.Windows.Forms.Label
		Me._lblPathWEIGHT_4 = New System.Windows.Forms.Label
		Me._lblPathLEVEL_4 = New System.Windows.Forms.Label
		Me._lblPathLEVELUnit_4 = New System.Windows.Forms.Label
		Me._lblPathDISTANCE_4 = New System.Windows.Forms.Label
		Me._lblPathDISTANCEUnit_4 = New System.Windows.Forms.Label
		Me._lblPathANGLE_4 = New System.Windows.Forms.Label
		Me._lblPathANGLEUnit_4 = New System.Windows.Forms.Label
		Me._lblPathINVERS_4 = New System.Windows.Forms.Label
		Me._lblPathDT_OFFSET_NS_4 = New System.Windows.Forms.Label
		Me._lblPathDT_OFFSET_NSUnit_4 = New System.Windows.Forms.Label
		Me._imgExpertSettings_4 = New System.Windows.Forms.PictureBox
		Me._lblSensorType_4 = New System.Windows.Forms.Label
		Me._tabSwitchPaths_TabPage5 = New System.Windows.Forms.TabPage
		Me._fraPathSettings_5 = New System.Windows.Forms.GroupBox
		Me._txtPathRATIO_5 = New System.Windows.Forms.TextBox
		Me._txtPathWEIGHT_5 = New System.Windows.Forms.TextBox
		Me._txtPathLEVEL_5 = New System.Windows.Forms.TextBox
		Me._txtPathDISTANCE_5 = New System.Windows.Forms.TextBox
		Me._txtPathANGLE_5 = New System.Windows.Forms.TextBox
		Me._chkPathINVERS_5 = New System.Windows.Forms.CheckBox
		Me._txtPathDT_OFFSET_NS_5 = New System.Windows.Forms.TextBox
		Me._cmdExpertSettings_5 = New System.Windows.Forms.Button
		Me._cmbSensorType_5 = New System.Windows.Forms.ComboBox
		Me._lblPathRATIO_5 = New System.Windows.Forms.Label
		Me._lblPathWEIGHT_5 = New System.Windows.Forms.Label
		Me._lblPathLEVEL_5 = New System.Windows.Forms.Label
		Me._lblPathLEVELUnit_5 = New System.Windows.Forms.Label
		Me._lblPathDISTANCE_5 = New System.Windows.Forms.Label
		Me._lblPathDISTANCEUnit_5 = New System.Windows.Forms.Label
		Me._lblPathANGLE_5 = New System.Windows.Forms.Label
		Me._lblPathANGLEUnit_5 = New System.Windows.Forms.Label
		Me._lblPathINVERS_5 = New System.Windows.Forms.Label
		Me._lblPathDT_OFFSET_NS_5 = New System.Windows.Forms.Label
		Me._lblPathDT_OFFSET_NSUnit_5 = New System.Windows.Forms.Label
		Me._imgExpertSettings_5 = New System.Windows.Forms.PictureBox
		Me._lblSensorType_5 = New System.Windows.Forms.Label
		Me._tabSwitchPaths_TabPage6 = New System.Windows.Forms.TabPage
		Me._fraPathSettings_6 = New System.Windows.Forms.GroupBox
		Me._txtPathRATIO_6 = New System.Windows.Forms.TextBox
		Me._txtPathWEIGHT_6 = New System.Windows.Forms.TextBox
		Me._txtPathLEVEL_6 = New System.Windows.Forms.TextBox
		Me._txtPathDISTANCE_6 = New System.Windows.Forms.TextBox
		Me._txtPathANGLE_6 = New System.Windows.Forms.TextBox
		Me._chkPathINVERS_6 = New System.Windows.Forms.CheckBox
		Me._txtPathDT_OFFSET_NS_6 = New System.Windows.Forms.TextBox
		Me._cmdExpertSettings_6 = New System.Windows.Forms.Button
		Me._cmbSensorType_6 = New System.Windows.Forms.ComboBox
		Me._lblPathRATIO_6 = New System.Windows.Forms.Label
		Me._lblPathWEIGHT_6 = New System.Windows.Forms.Label
		Me._lblPathLEVEL_6 = New System.Windows.Forms.Label
		Me._lblPathLEVELUnit_6 = New System.Windows.Forms.Label
		Me._lblPathDISTANCE_6 = New System.Windows.Forms.Label
		Me._lblPathDISTANCEUnit_6 = New System.Windows.Forms.Label
		Me._lblPathANGLE_6 = New System.Windows.Forms.Label
		Me._lblPathANGLEUnit_6 = New System.Windows.Forms.Label
		Me._lblPathINVERS_6 = New System.Windows.Forms.Label
		Me._lblPathDT_OFFSET_NS_6 = New System.Windows.Forms.Label
		Me._lblPathDT_OFFSET_NSUnit_6 = New System.Windows.Forms.Label
		Me._imgExpertSettings_6 = New System.Windows.Forms.PictureBox
		Me._lblSensorType_6 = New System.Windows.Forms.Label
		Me._tabSwitchPaths_TabPage7 = New System.Windows.Forms.TabPage
		Me._fraPathSettings_7 = New System.Windows.Forms.GroupBox
		Me._txtPathRATIO_7 = New System.Windows.Forms.TextBox
		Me._txtPathWEIGHT_7 = New System.Windows.Forms.TextBox
		Me._txtPathLEVEL_7 = New System.Windows.Forms.TextBox
		Me._txtPathDISTANCE_7 = New System.Windows.Forms.TextBox
		Me._txtPathANGLE_7 = New System.Windows.Forms.TextBox
		Me._chkPathINVERS_7 = New System.Windows.Forms.CheckBox
		Me._txtPathDT_OFFSET_NS_7 = New System.Windows.Forms.TextBox
		Me._cmdExpertSettings_7 = New System.Windows.Forms.Button
		Me._cmbSensorType_7 = New System.Windows.Forms.ComboBox
		Me._lblPathRATIO_7 = New System.Windows.Forms.Label
		Me._lblPathWEIGHT_7 = New System.Windows.Forms.Label
		Me._lblPathLEVEL_7 = New System.Windows.Forms.Label
		Me._lblPathLEVELUnit_7 = New System.Windows.Forms.Label
		Me._lblPathDISTANCE_7 = New System.Windows.Forms.Label
		Me._lblPathDISTANCEUnit_7 = New System.Windows.Forms.Label
		Me._lblPathANGLE_7 = New System.Windows.Forms.Label
		Me._lblPathANGLEUnit_7 = New System.Windows.Forms.Label
		Me._lblPathINVERS_7 = New System.Windows.Forms.Label
		Me._lblPathDT_OFFSET_NS_7 = New System.Windows.Forms.Label
		Me._lblPathDT_OFFSET_NSUnit_7 = New System.Windows.Forms.Label
		Me._imgExpertSettings_7 = New System.Windows.Forms.PictureBox
		Me._lblSensorType_7 = New System.Windows.Forms.Label
		Me._tabSwitchPaths_TabPage8 = New System.Windows.Forms.TabPage
		Me._fraPathSettings_8 = New System.Windows.Forms.GroupBox
		Me._txtPathRATIO_8 = New System.Windows.Forms.TextBox
		Me._txtPathWEIGHT_8 = New System.Windows.Forms.TextBox
		Me._txtPathLEVEL_8 = New System.Windows.Forms.TextBox
		Me._txtPathDISTANCE_8 = New System.Windows.Forms.TextBox
		Me._txtPathANGLE_8 = New System.Windows.Forms.TextBox
		Me._chkPathINVERS_8 = New System.Windows.Forms.CheckBox
		Me._txtPathDT_OFFSET_NS_8 = New System.Windows.Forms.TextBox
		Me._cmdExpertSettings_8 = New System.Windows.Forms.Button
		Me._cmbSensorType_8 = New System.Windows.Forms.ComboBox
		Me._lblPathRATIO_8 = New System.Windows.Forms.Label
		Me._lblPathWEIGHT_8 = New System.Windows.Forms.Label
		Me._lblPathLEVEL_8 = New System.Windows.Forms.Label
		Me._lblPathLEVELUnit_8 = New System.Windows.Forms.Label
		Me._lblPathDISTANCE_8 = New System.Windows.Forms.Label
		Me._lblPathDISTANCEUnit_8 = New System.Windows.Forms.Label
		Me._lblPathANGLE_8 = New System.Windows.Forms.Label
		Me._lblPathANGLEUnit_8 = New System.Windows.Forms.Label
		Me._lblPathINVERS_8 = New System.Windows.Forms.Label
		Me._lblPathDT_OFFSET_NS_8 = New System.Windows.Forms.Label
		Me._lblPathDT_OFFSET_NSUnit_8 = New System.Windows.Forms.Label
		Me._imgExpertSettings_8 = New System.Windows.Forms.PictureBox
		Me._lblSensorType_8 = New System.Windows.Forms.Label
		Me._tabSwitchPaths_TabPage9 = New System.Windows.Forms.TabPage
		Me._fraPathSettings_9 = New System.Windows.Forms.GroupBox
		Me._txtPathRATIO_9 = New System.Windows.Forms.TextBox
		Me._txtPathWEIGHT_9 = New System.Windows.Forms.TextBox
		Me._txtPathLEVEL_9 = New System.Windows.Forms.TextBox
		Me._txtPathDISTANCE_9 = New System.Windows.Forms.TextBox
		Me._txtPathANGLE_9 = New System.Windows.Forms.TextBox
		Me._chkPathINVERS_9 = New System.Windows.Forms.CheckBox
		Me._txtPathDT_OFFSET_NS_9 = New System.Windows.Forms.TextBox
		Me._cmdExpertSettings_9 = New System.Windows.Forms.Button
		Me._cmbSensorType_9 = New System.Windows.Forms.ComboBox
		Me._lblPathRATIO_9 = New System.Windows.Forms.Label
		Me._lblPathWEIGHT_9 = New System.Windows.Forms.Label
		Me._lblPathLEVEL_9 = New System.Windows.Forms.Label
		Me._lblPathLEVELUnit_9 = New System.Windows.Forms.Label
		Me._lblPathDISTANCE_9 = New System.Windows.Forms.Label
		Me._lblPathDISTANCEUnit_9 = New System.Windows.Forms.Label
		Me._lblPathANGLE_9 = New System.Windows.Forms.Label
		Me._lblPathANGLEUnit_9 = New System.Windows.Forms.Label
		Me._lblPathINVERS_9 = New System.Windows.Forms.Label
		Me._lblPathDT_OFFSET_NS_9 = New System.Windows.Forms.Label
		Me._lblPathDT_OFFSET_NSUnit_9 = New System.Windows.Forms.Label
		Me._imgExpertSettings_9 = New System.Windows.Forms.PictureBox
		Me._lblSensorType_9 = New System.Windows.Forms.Label
		Me._tabSwitchPaths_TabPage10 = New System.Windows.Forms.TabPage
		Me._fraPathSettings_10 = New System.Windows.Forms.GroupBox
		Me._txtPathRATIO_10 = New System.Windows.Forms.TextBox
		Me._txtPathWEIGHT_10 = New System.Windows.Forms.TextBox
		Me._txtPathLEVEL_10 = New System.Windows.Forms.TextBox
		Me._txtPathDISTANCE_10 = New System.Windows.Forms.TextBox
		Me._txtPathANGLE_10 = New System.Windows.Forms.TextBox
		Me._chkPathINVERS_10 = New System.Windows.Forms.CheckBox
		Me._txtPathDT_OFFSET_NS_10 = New System.Windows.Forms.TextBox
		Me._cmdExpertSettings_10 = New System.Windows.Forms.Button
		Me._cmbSensorType_10 = New System.Windows.Forms.ComboBox
		Me._lblPathRATIO_10 = New System.Windows.Forms.Label
		Me._lblPathWEIGHT_10 = New System.Windows.Forms.Label
		Me._lblPathLEVEL_10 = New System.Windows.Forms.Label
		Me._lblPathLEVELUnit_10 = New System.Windows.Forms.Label
		Me._lblPathDISTANCE_10 = New System.Windows.Forms.Label
		Me._lblPathDISTANCEUnit_10 = New System.Windows.Forms.Label
		Me._lblPathANGLE_10 = New System.Windows.Forms.Label
		Me._lblPathANGLEUnit_10 = New System.Windows.Forms.Label
		Me._lblPathINVERS_10 = New System.Windows.Forms.Label
		Me._lblPathDT_OFFSET_NS_10 = New System.Windows.Forms.Label
		Me._lblPathDT_OFFSET_NSUnit_10 = New System.Windows.Forms.Label
		Me._imgExpertSettings_10 = New System.Windows.Forms.PictureBox
		Me._lblSensorType_10 = New System.Windows.Forms.Label
		Me._tabSwitchPaths_TabPage11 = New System.Windows.Forms.TabPage
		Me._fraPathSettings_11 = New System.Windows.Forms.GroupBox
		Me._txtPathRATIO_11 = New System.Windows.Forms.TextBox
		Me._txtPathWEIGHT_11 = New System.Windows.Forms.TextBox
		Me._txtPathLEVEL_11 = New System.Windows.Forms.TextBox
		Me._txtPathDISTANCE_11 = New System.Windows.Forms.TextBox
		Me._txtPathANGLE_11 = New System.Windows.Forms.TextBox
		Me._chkPathINVERS_11 = New System.Windows.Forms.CheckBox
		Me._txtPathDT_OFFSET_NS_11 = New System.Windows.Forms.TextBox
		Me._cmdExpertSettings_11 = New System.Windows.Forms.Button
		Me._cmbSensorType_11 = New System.Windows.Forms.ComboBox
		Me._lblPathRATIO_11 = New System.Windows.Forms.Label
		Me._lblPathWEIGHT_11 = New System.Windows.Forms.Label
		Me._lblPathLEVEL_11 = New System.Windows.Forms.Label
		Me._lblPathLEVELUnit_11 = New System.Windows.Forms.Label
		Me._lblPathDISTANCE_11 = New System.Windows.Forms.Label
		Me._lblPathDISTANCEUnit_11 = New System.Windows.Forms.Label
		Me._lblPathANGLE_11 = New System.Windows.Forms.Label
		Me._lblPathANGLEUnit_11 = New System.Windows.Forms.Label
		Me._lblPathINVERS_11 = New System.Windows.Forms.Label
		Me._lblPathDT_OFFSET_NS_11 = New System.Windows.Forms.Label
		Me._lblPathDT_OFFSET_NSUnit_11 = New System.Windows.Forms.Label
		Me._imgExpertSettings_11 = New System.Windows.Forms.PictureBox
		Me._lblSensorType_11 = New System.Windows.Forms.Label
		Me._tabSwitchPaths_TabPage12 = New System.Windows.Forms.TabPage
		Me._fraPathSettings_12 = New System.Windows.Forms.GroupBox
		Me._txtPathRATIO_12 = New System.Windows.Forms.TextBox
		Me._txtPathWEIGHT_12 = New System.Windows.Forms.TextBox
		Me._txtPathLEVEL_12 = New System.Windows.Forms.TextBox
		Me._txtPathDISTANCE_12 = New System.Windows.Forms.TextBox
		Me._txtPathANGLE_12 = New System.Windows.Forms.TextBox
		Me._chkPathINVERS_12 = New System.Windows.Forms.CheckBox
		Me._txtPathDT_OFFSET_NS_12 = New System.Windows.Forms.TextBox
		Me._cmdExpertSettings_12 = New System.Windows.Forms.Button
		Me._cmbSensorType_12 = New System.Windows.Forms.ComboBox
		Me._lblPathRATIO_12 = New System.Windows.Forms.Label
		Me._lblPathWEIGHT_12 = New System.Windows.Forms.Label
		Me._lblPathLEVEL_12 = New System.Windows.Forms.Label
		Me._lblPathLEVELUnit_12 = New System.Windows.Forms.Label
		Me._lblPathDISTANCE_12 = New System.Windows.Forms.Label
		Me._lblPathDISTANCEUnit_12 = New System.Windows.Forms.Label
		Me._lblPathANGLE_12 = New System.Windows.Forms.Label
		Me._lblPathANGLEUnit_12 = New System.Windows.Forms.Label
		Me._lblPathINVERS_12 = New System.Windows.Forms.Label
		Me._lblPathDT_OFFSET_NS_12 = New System.Windows.Forms.Label
		Me._lblPathDT_OFFSET_NSUnit_12 = New System.Windows.Forms.Label
		Me._imgExpertSettings_12 = New System.Windows.Forms.PictureBox
		Me._lblSensorType_12 = New System.Windows.Forms.Label
		Me._tabSwitchPaths_TabPage13 = New System.Windows.Forms.TabPage
		Me._fraPathSettings_13 = New System.Windows.Forms.GroupBox
		Me._txtPathRATIO_13 = New System.Windows.Forms.TextBox
		Me._txtPathWEIGHT_13 = New System.Windows.Forms.TextBox
		Me._txtPathLEVEL_13 = New System.Windows.Forms.TextBox
		Me._txtPathDISTANCE_13 = New System.Windows.Forms.TextBox
		Me._txtPathANGLE_13 = New System.Windows.Forms.TextBox
		Me._chkPathINVERS_13 = New System.Windows.Forms.CheckBox
		Me._txtPathDT_OFFSET_NS_13 = New System.Windows.Forms.TextBox
		Me._cmdExpertSettings_13 = New System.Windows.Forms.Button
		Me._cmbSensorType_13 = New System.Windows.Forms.ComboBox
		Me._lblPathRATIO_13 = New System.Windows.Forms.Label
		Me._lblPathWEIGHT_13 = New System.Windows.Forms.Label
		Me._lblPathLEVEL_13 = New System.Windows.Forms.Label
		Me._lblPathLEVELUnit_13 = New System.Windows.Forms.Label
		Me._lblPathDISTANCE_13 = New System.Windows.Forms.Label
		Me._lblPathDISTANCEUnit_13 = New System.Windows.Forms.Label
		Me._lblPathANGLE_13 = New System.Windows.Forms.Label
		Me._lblPathANGLEUnit_13 = New System.Windows.Forms.Label
		Me._lblPathINVERS_13 = New System.Windows.Forms.Label
		Me._lblPathDT_OFFSET_NS_13 = New System.Windows.Forms.Label
		Me._lblPathDT_OFFSET_NSUnit_13 = New System.Windows.Forms.Label
		Me._imgExpertSettings_13 = New System.Windows.Forms.PictureBox
		Me._lblSensorType_13 = New System.Windows.Forms.Label
		Me._tabSwitchPaths_TabPage14 = New System.Windows.Forms.TabPage
		Me._fraPathSettings_14 = New System.Windows.Forms.GroupBox
		Me._txtPathRATIO_14 = New System.Windows.Forms.TextBox
		Me._txtPathWEIGHT_14 = New System.Windows.Forms.TextBox
		Me._txtPathLEVEL_14 = New System.Windows.Forms.TextBox
		Me._txtPathDISTANCE_14 = New System.Windows.Forms.TextBox
		Me._txtPathANGLE_14 = New System.Windows.Forms.TextBox
		Me._chkPathINVERS_14 = New System.Windows.Forms.CheckBox
		Me._txtPathDT_OFFSET_NS_14 = New System.Windows.Forms.TextBox
		Me._cmdExpertSettings_14 = New System.Windows.Forms.Button
		Me._cmbSensorType_14 = New System.Windows.Forms.ComboBox
		Me._lblPathRATIO_14 = New System.Windows.Forms.Label
		Me._lblPathWEIGHT_14 = New System.Windows.Forms.Label
		Me._lblPathLEVEL_14 = New System.Windows.Forms.Label
		Me._lblPathLEVELUnit_14 = New System.Windows.Forms.Label
		Me._lblPathDISTANCE_14 = New System.Windows.Forms.Label
		Me._lblPathDISTANCEUnit_14 = New System.Windows.Forms.Label
		Me._lblPathANGLE_14 = New System.Windows.Forms.Label
		Me._lblPathANGLEUnit_14 = New System.Windows.Forms.Label
		Me._lblPathINVERS_14 = New System.Windows.Forms.Label
		Me._lblPathDT_OFFSET_NS_14 = New System.Windows.Forms.Label
		Me._lblPathDT_OFFSET_NSUnit_14 = New System.Windows.Forms.Label
		Me._imgExpertSettings_14 = New System.Windows.Forms.PictureBox
		Me._lblSensorType_14 = New System.Windows.Forms.Label
		Me._tabSwitchPaths_TabPage15 = New System.Windows.Forms.TabPage
		Me._fraPathSettings_15 = New System.Windows.Forms.GroupBox
		Me._txtPathRATIO_15 = New System.Windows.Forms.TextBox
		Me._txtPathWEIGHT_15 = New System.Windows.Forms.TextBox
		Me._txtPathLEVEL_15 = New System.Windows.Forms.TextBox
		Me._txtPathDISTANCE_15 = New System.Windows.Forms.TextBox
		Me._txtPathANGLE_15 = New System.Windows.Forms.TextBox
		Me._chkPathINVERS_15 = New System.Windows.Forms.CheckBox
		Me._txtPathDT_OFFSET_NS_15 = New System.Windows.Forms.TextBox
		Me._cmdExpertSettings_15 = New System.Windows.Forms.Button
		Me._cmbSensorType_15 = New System.Windows.Forms.ComboBox
		Me._lblPathRATIO_15 = New System.Windows.Forms.Label
		Me._lblPathWEIGHT_15 = New System.Windows.Forms.Label
		Me._lblPathLEVEL_15 = New System.Windows.Forms.Label
		Me._lblPathLEVELUnit_15 = New System.Windows.Forms.Label
		Me._lblPathDISTANCE_15 = New System.Windows.Forms.Label
		Me._lblPathDISTANCEUnit_15 = New System.Windows.Forms.Label
		Me._lblPathANGLE_15 = New System.Windows.Forms.Label
		Me._lblPathANGLEUnit_15 = New System.Windows.Forms.Label
		Me._lblPathINVERS_15 = New System.Windows.Forms.Label
		Me._lblPathDT_OFFSET_NS_15 = New System.Windows.Forms.Label
		Me._lblPathDT_OFFSET_NSUnit_15 = New System.Windows.Forms.Label
		Me._imgExpertSettings_15 = New System.Windows.Forms.PictureBox
		Me._lblSensorType_15 = New System.Windows.Forms.Label
		Me.barInfo = New System.Windows.Forms.StatusStrip
		Me._barInfo_Panel1 = New System.Windows.Forms.ToolStripStatusLabel
		Me._barInfo_Panel2 = New System.Windows.Forms.ToolStripStatusLabel
		Me.chkPathINVERS = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
		Me.cmbSensorType = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.cmdExpertSettings = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
		Me.fraPathSettings = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
		Me.imgExpertSettings = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(Me.components)
		Me.lblPathANGLE = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.lblPathANGLEUnit = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.lblPathDISTANCE = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.lblPathDISTANCEUnit = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.lblPathDT_OFFSET_NS = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.lblPathDT_OFFSET_NSUnit = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.lblPathINVERS = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.lblPathLEVEL = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.lblPathLEVELUnit = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.lblPathRATIO = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.lblPathWEIGHT = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.lblSensorType = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.txtPathANGLE = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txtPathDISTANCE = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txtPathDT_OFFSET_NS = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txtPathLEVEL = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txtPathRATIO = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txtPathWEIGHT = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.copyPathSettings = New System.Windows.Forms.Button
		Me.tabSwitchPaths.SuspendLayout()
		Me._tabSwitchPaths_TabPage0.SuspendLayout()
		Me._fraPathSettings_0.SuspendLayout()
		CType(Me._imgExpertSettings_0, System.ComponentModel.ISupportInitialize).BeginInit()
		Me._tabSwitchPaths_TabPage1.SuspendLayout()
		Me._fraPathSettings_1.SuspendLayout()
		CType(Me._imgExpertSettings_1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me._tabSwitchPaths_TabPage2.SuspendLayout()
		Me._fraPathSettings_2.SuspendLayout()
		CType(Me._imgExpertSettings_2, System.ComponentModel.ISupportInitialize).BeginInit()
		Me._tabSwitchPaths_TabPage3.SuspendLayout()
		Me._fraPathSettings_3.SuspendLayout()
		CType(Me._imgExpertSettings_3, System.ComponentModel.ISupportInitialize).BeginInit()
		Me._tabSwitchPaths_TabPage4.SuspendLayout()
		Me._fraPathSettings_4.SuspendLayout()
		CType(Me._imgExpertSettings_4, System.ComponentModel.ISupportInitialize).BeginInit()
		Me._tabSwitchPaths_TabPage5.SuspendLayout()
		Me._fraPathSettings_5.SuspendLayout()
		CType(Me._imgExpertSettings_5, System.ComponentModel.ISupportInitialize).BeginInit()
		Me._tabSwitchPaths_TabPage6.SuspendLayout()
		Me._fraPathSettings_6.SuspendLayout()
		CType(Me._imgExpertSettings_6, System.ComponentModel.ISupportInitialize).BeginInit()
		Me._tabSwitchPaths_TabPage7.SuspendLayout()
		Me._fraPathSettings_7.SuspendLayout()
		CType(Me._imgExpertSettings_7, System.ComponentModel.ISupportInitialize).BeginInit()
		Me._tabSwitchPaths_TabPage8.SuspendLayout()
		Me._fraPathSettings_8.SuspendLayout()
		CType(Me._imgExpertSettings_8, System.ComponentModel.ISupportInitialize).BeginInit()
		Me._tabSwitchPaths_TabPage9.SuspendLayout()
		Me._fraPathSettings_9.SuspendLayout()
		CType(Me._imgExpertSettings_9, System.ComponentModel.ISupportInitialize).BeginInit()
		Me._tabSwitchPaths_TabPage10.SuspendLayout()
		Me._fraPathSettings_10.SuspendLayout()
		CType(Me._imgExpertSettings_10, System.ComponentModel.ISupportInitialize).BeginInit()
		Me._tabSwitchPaths_TabPage11.SuspendLayout()
		Me._fraPathSettings_11.SuspendLayout()
		CType(Me._imgExpertSettings_11, System.ComponentModel.ISupportInitialize).BeginInit()
		Me._tabSwitchPaths_TabPage12.SuspendLayout()
		Me._fraPathSettings_12.SuspendLayout()
		CType(Me._imgExpertSettings_12, System.ComponentModel.ISupportInitialize).BeginInit()
		Me._tabSwitchPaths_TabPage13.SuspendLayout()
		Me._fraPathSettings_13.SuspendLayout()
		CType(Me._imgExpertSettings_13, System.ComponentModel.ISupportInitialize).BeginInit()
		Me._tabSwitchPaths_TabPage14.SuspendLayout()
		Me._fraPathSettings_14.SuspendLayout()
		CType(Me._imgExpertSettings_14, System.ComponentModel.ISupportInitialize).BeginInit()
		Me._tabSwitchPaths_TabPage15.SuspendLayout()
		Me._fraPathSettings_15.SuspendLayout()
		CType(Me._imgExpertSettings_15, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.barInfo.SuspendLayout()
		CType(Me.chkPathINVERS, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cmbSensorType, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cmdExpertSettings, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fraPathSettings, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.imgExpertSettings, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblPathANGLE, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblPathANGLEUnit, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblPathDISTANCE, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblPathDISTANCEUnit, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblPathDT_OFFSET_NS, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblPathDT_OFFSET_NSUnit, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblPathINVERS, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblPathLEVEL, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblPathLEVELUnit, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblPathRATIO, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblPathWEIGHT, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblSensorType, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtPathANGLE, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtPathDISTANCE, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtPathDT_OFFSET_NS, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtPathLEVEL, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtPathRATIO, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtPathWEIGHT, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'cmdCancel
		'
		Me.cmdCancel.BackColor = System.Drawing.SystemColors.Control
		Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdCancel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdCancel.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCancel.Image = CType(resources.GetObject("cmdCancel.Image"), System.Drawing.Image)
		Me.cmdCancel.Location = New System.Drawing.Point(383, 315)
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
		Me.cmdOK.Location = New System.Drawing.Point(12, 315)
		Me.cmdOK.Name = "cmdOK"
		Me.cmdOK.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdOK.Size = New System.Drawing.Size(110, 71)
		Me.cmdOK.TabIndex = 2
		Me.cmdOK.Text = "OK"
		Me.cmdOK.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		Me.ToolTip1.SetToolTip(Me.cmdOK, "Änderungen speichern und Fenster schließen")
		Me.cmdOK.UseVisualStyleBackColor = False
		'
		'chkChanged
		'
		Me.chkChanged.BackColor = System.Drawing.SystemColors.Control
		Me.chkChanged.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkChanged.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkChanged.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkChanged.Location = New System.Drawing.Point(402, 151)
		Me.chkChanged.Name = "chkChanged"
		Me.chkChanged.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkChanged.Size = New System.Drawing.Size(73, 17)
		Me.chkChanged.TabIndex = 20
		Me.chkChanged.Text = "Check1"
		Me.chkChanged.UseVisualStyleBackColor = False
		Me.chkChanged.Visible = False
		'
		'tabSwitchPaths
		'
		Me.tabSwitchPaths.Controls.Add(Me._tabSwitchPaths_TabPage0)
		Me.tabSwitchPaths.Controls.Add(Me._tabSwitchPaths_TabPage1)
		Me.tabSwitchPaths.Controls.Add(Me._tabSwitchPaths_TabPage2)
		Me.tabSwitchPaths.Controls.Add(Me._tabSwitchPaths_TabPage3)
		Me.tabSwitchPaths.Controls.Add(Me._tabSwitchPaths_TabPage4)
		Me.tabSwitchPaths.Controls.Add(Me._tabSwitchPaths_TabPage5)
		Me.tabSwitchPaths.Controls.Add(Me._tabSwitchPaths_TabPage6)
		Me.tabSwitchPaths.Controls.Add(Me._tabSwitchPaths_TabPage7)
		Me.tabSwitchPaths.Controls.Add(Me._tabSwitchPaths_TabPage8)
		Me.tabSwitchPaths.Controls.Add(Me._tabSwitchPaths_TabPage9)
		Me.tabSwitchPaths.Controls.Add(Me._tabSwitchPaths_TabPage10)
		Me.tabSwitchPaths.Controls.Add(Me._tabSwitchPaths_TabPage11)
		Me.tabSwitchPaths.Controls.Add(Me._tabSwitchPaths_TabPage12)
		Me.tabSwitchPaths.Controls.Add(Me._tabSwitchPaths_TabPage13)
		Me.tabSwitchPaths.Controls.Add(Me._tabSwitchPaths_TabPage14)
		Me.tabSwitchPaths.Controls.Add(Me._tabSwitchPaths_TabPage15)
		Me.tabSwitchPaths.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.tabSwitchPaths.ItemSize = New System.Drawing.Size(42, 25)
		Me.tabSwitchPaths.Location = New System.Drawing.Point(0, 8)
		Me.tabSwitchPaths.Multiline = True
		Me.tabSwitchPaths.Name = "tabSwitchPaths"
		Me.tabSwitchPaths.SelectedIndex = 0
		Me.tabSwitchPaths.Size = New System.Drawing.Size(519, 301)
		Me.tabSwitchPaths.TabIndex = 1
		'
		'_tabSwitchPaths_TabPage0
		'
		Me._tabSwitchPaths_TabPage0.Controls.Add(Me._fraPathSettings_0)
		Me._tabSwitchPaths_TabPage0.Location = New System.Drawing.Point(4, 54)
		Me._tabSwitchPaths_TabPage0.Name = "_tabSwitchPaths_TabPage0"
		Me._tabSwitchPaths_TabPage0.Size = New System.Drawing.Size(511, 243)
		Me._tabSwitchPaths_TabPage0.TabIndex = 0
		Me._tabSwitchPaths_TabPage0.Text = "Pfad 1"
		'
		'_fraPathSettings_0
		'
		Me._fraPathSettings_0.BackColor = System.Drawing.SystemColors.Control
		Me._fraPathSettings_0.Controls.Add(Me._txtPathRATIO_0)
		Me._fraPathSettings_0.Controls.Add(Me.chkChanged)
		Me._fraPathSettings_0.Controls.Add(Me._txtPathWEIGHT_0)
		Me._fraPathSettings_0.Controls.Add(Me._cmbSensorType_0)
		Me._fraPathSettings_0.Controls.Add(Me._cmdExpertSettings_0)
		Me._fraPathSettings_0.Controls.Add(Me._txtPathDT_OFFSET_NS_0)
		Me._fraPathSettings_0.Controls.Add(Me._chkPathINVERS_0)
		Me._fraPathSettings_0.Controls.Add(Me._txtPathANGLE_0)
		Me._fraPathSettings_0.Controls.Add(Me._txtPathDISTANCE_0)
		Me._fraPathSettings_0.Controls.Add(Me._txtPathLEVEL_0)
		Me._fraPathSettings_0.Controls.Add(Me._lblPathRATIO_0)
		Me._fraPathSettings_0.Controls.Add(Me._lblPathWEIGHT_0)
		Me._fraPathSettings_0.Controls.Add(Me._lblSensorType_0)
		Me._fraPathSettings_0.Controls.Add(Me._imgExpertSettings_0)
		Me._fraPathSettings_0.Controls.Add(Me._lblPathDT_OFFSET_NSUnit_0)
		Me._fraPathSettings_0.Controls.Add(Me._lblPathDT_OFFSET_NS_0)
		Me._fraPathSettings_0.Controls.Add(Me._lblPathINVERS_0)
		Me._fraPathSettings_0.Controls.Add(Me._lblPathANGLEUnit_0)
		Me._fraPathSettings_0.Controls.Add(Me._lblPathANGLE_0)
		Me._fraPathSettings_0.Controls.Add(Me._lblPathDISTANCEUnit_0)
		Me._fraPathSettings_0.Controls.Add(Me._lblPathDISTANCE_0)
		Me._fraPathSettings_0.Controls.Add(Me._lblPathLEVELUnit_0)
		Me._fraPathSettings_0.Controls.Add(Me._lblPathLEVEL_0)
		Me._fraPathSettings_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraPathSettings_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraPathSettings.SetIndex(Me._fraPathSettings_0, CType(0, Short))
		Me._fraPathSettings_0.Location = New System.Drawing.Point(8, 18)
		Me._fraPathSettings_0.Name = "_fraPathSettings_0"
		Me._fraPathSettings_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraPathSettings_0.Size = New System.Drawing.Size(481, 225)
		Me._fraPathSettings_0.TabIndex = 4
		Me._fraPathSettings_0.TabStop = False
		Me._fraPathSettings_0.Text = "Pfad definieren"
		'
		'_txtPathRATIO_0
		'
		Me._txtPathRATIO_0.AcceptsReturn = True
		Me._txtPathRATIO_0.BackColor = System.Drawing.SystemColors.Window
		Me._txtPathRATIO_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPathRATIO_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPathRATIO_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPathRATIO.SetIndex(Me._txtPathRATIO_0, CType(0, Short))
		Me._txtPathRATIO_0.Location = New System.Drawing.Point(184, 192)
		Me._txtPathRATIO_0.MaxLength = 0
		Me._txtPathRATIO_0.Name = "_txtPathRATIO_0"
		Me._txtPathRATIO_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPathRATIO_0.Size = New System.Drawing.Size(113, 23)
		Me._txtPathRATIO_0.TabIndex = 295
		Me._txtPathRATIO_0.Text = "1.0"
		'
		'_txtPathWEIGHT_0
		'
		Me._txtPathWEIGHT_0.AcceptsReturn = True
		Me._txtPathWEIGHT_0.BackColor = System.Drawing.SystemColors.Window
		Me._txtPathWEIGHT_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPathWEIGHT_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPathWEIGHT_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPathWEIGHT.SetIndex(Me._txtPathWEIGHT_0, CType(0, Short))
		Me._txtPathWEIGHT_0.Location = New System.Drawing.Point(184, 168)
		Me._txtPathWEIGHT_0.MaxLength = 0
		Me._txtPathWEIGHT_0.Name = "_txtPathWEIGHT_0"
		Me._txtPathWEIGHT_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPathWEIGHT_0.Size = New System.Drawing.Size(113, 23)
		Me._txtPathWEIGHT_0.TabIndex = 293
		Me._txtPathWEIGHT_0.Text = "1.0"
		'
		'_cmbSensorType_0
		'
		Me._cmbSensorType_0.BackColor = System.Drawing.SystemColors.Window
		Me._cmbSensorType_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmbSensorType_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cmbSensorType_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmbSensorType_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbSensorType.SetIndex(Me._cmbSensorType_0, CType(0, Short))
		Me._cmbSensorType_0.Location = New System.Drawing.Point(184, 24)
		Me._cmbSensorType_0.Name = "_cmbSensorType_0"
		Me._cmbSensorType_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmbSensorType_0.Size = New System.Drawing.Size(113, 24)
		Me._cmbSensorType_0.TabIndex = 21
		'
		'_cmdExpertSettings_0
		'
		Me._cmdExpertSettings_0.BackColor = System.Drawing.SystemColors.Control
		Me._cmdExpertSettings_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdExpertSettings_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdExpertSettings_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdExpertSettings.SetIndex(Me._cmdExpertSettings_0, CType(0, Short))
		Me._cmdExpertSettings_0.Location = New System.Drawing.Point(376, 16)
		Me._cmdExpertSettings_0.Name = "_cmdExpertSettings_0"
		Me._cmdExpertSettings_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdExpertSettings_0.Size = New System.Drawing.Size(97, 41)
		Me._cmdExpertSettings_0.TabIndex = 19
		Me._cmdExpertSettings_0.Text = "Experten - Einstellungen"
		Me._cmdExpertSettings_0.UseVisualStyleBackColor = False
		'
		'_txtPathDT_OFFSET_NS_0
		'
		Me._txtPathDT_OFFSET_NS_0.AcceptsReturn = True
		Me._txtPathDT_OFFSET_NS_0.BackColor = System.Drawing.SystemColors.Window
		Me._txtPathDT_OFFSET_NS_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPathDT_OFFSET_NS_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPathDT_OFFSET_NS_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPathDT_OFFSET_NS.SetIndex(Me._txtPathDT_OFFSET_NS_0, CType(0, Short))
		Me._txtPathDT_OFFSET_NS_0.Location = New System.Drawing.Point(184, 144)
		Me._txtPathDT_OFFSET_NS_0.MaxLength = 0
		Me._txtPathDT_OFFSET_NS_0.Name = "_txtPathDT_OFFSET_NS_0"
		Me._txtPathDT_OFFSET_NS_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPathDT_OFFSET_NS_0.Size = New System.Drawing.Size(113, 23)
		Me._txtPathDT_OFFSET_NS_0.TabIndex = 16
		Me._txtPathDT_OFFSET_NS_0.Text = "0"
		'
		'_chkPathINVERS_0
		'
		Me._chkPathINVERS_0.BackColor = System.Drawing.SystemColors.Control
		Me._chkPathINVERS_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPathINVERS_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPathINVERS_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPathINVERS.SetIndex(Me._chkPathINVERS_0, CType(0, Short))
		Me._chkPathINVERS_0.Location = New System.Drawing.Point(184, 120)
		Me._chkPathINVERS_0.Name = "_chkPathINVERS_0"
		Me._chkPathINVERS_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPathINVERS_0.Size = New System.Drawing.Size(17, 17)
		Me._chkPathINVERS_0.TabIndex = 14
		Me._chkPathINVERS_0.UseVisualStyleBackColor = False
		'
		'_txtPathANGLE_0
		'
		Me._txtPathANGLE_0.AcceptsReturn = True
		Me._txtPathANGLE_0.BackColor = System.Drawing.SystemColors.Window
		Me._txtPathANGLE_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPathANGLE_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPathANGLE_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPathANGLE.SetIndex(Me._txtPathANGLE_0, CType(0, Short))
		Me._txtPathANGLE_0.Location = New System.Drawing.Point(184, 96)
		Me._txtPathANGLE_0.MaxLength = 0
		Me._txtPathANGLE_0.Name = "_txtPathANGLE_0"
		Me._txtPathANGLE_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPathANGLE_0.Size = New System.Drawing.Size(113, 23)
		Me._txtPathANGLE_0.TabIndex = 11
		Me._txtPathANGLE_0.Text = "45"
		'
		'_txtPathDISTANCE_0
		'
		Me._txtPathDISTANCE_0.AcceptsReturn = True
		Me._txtPathDISTANCE_0.BackColor = System.Drawing.SystemColors.Window
		Me._txtPathDISTANCE_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPathDISTANCE_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPathDISTANCE_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPathDISTANCE.SetIndex(Me._txtPathDISTANCE_0, CType(0, Short))
		Me._txtPathDISTANCE_0.Location = New System.Drawing.Point(184, 72)
		Me._txtPathDISTANCE_0.MaxLength = 0
		Me._txtPathDISTANCE_0.Name = "_txtPathDISTANCE_0"
		Me._txtPathDISTANCE_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPathDISTANCE_0.Size = New System.Drawing.Size(113, 23)
		Me._txtPathDISTANCE_0.TabIndex = 8
		Me._txtPathDISTANCE_0.Text = "0"
		'
		'_txtPathLEVEL_0
		'
		Me._txtPathLEVEL_0.AcceptsReturn = True
		Me._txtPathLEVEL_0.BackColor = System.Drawing.SystemColors.Window
		Me._txtPathLEVEL_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPathLEVEL_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPathLEVEL_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPathLEVEL.SetIndex(Me._txtPathLEVEL_0, CType(0, Short))
		Me._txtPathLEVEL_0.Location = New System.Drawing.Point(184, 48)
		Me._txtPathLEVEL_0.MaxLength = 0
		Me._txtPathLEVEL_0.Name = "_txtPathLEVEL_0"
		Me._txtPathLEVEL_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPathLEVEL_0.Size = New System.Drawing.Size(113, 23)
		Me._txtPathLEVEL_0.TabIndex = 5
		Me._txtPathLEVEL_0.Text = "0"
		'
		'_lblPathRATIO_0
		'
		Me._lblPathRATIO_0.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathRATIO_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathRATIO_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathRATIO_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathRATIO.SetIndex(Me._lblPathRATIO_0, CType(0, Short))
		Me._lblPathRATIO_0.Location = New System.Drawing.Point(8, 192)
		Me._lblPathRATIO_0.Name = "_lblPathRATIO_0"
		Me._lblPathRATIO_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathRATIO_0.Size = New System.Drawing.Size(169, 23)
		Me._lblPathRATIO_0.TabIndex = 296
		Me._lblPathRATIO_0.Text = "Pfadverhältnis"
		Me._lblPathRATIO_0.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblPathWEIGHT_0
		'
		Me._lblPathWEIGHT_0.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathWEIGHT_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathWEIGHT_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathWEIGHT_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathWEIGHT.SetIndex(Me._lblPathWEIGHT_0, CType(0, Short))
		Me._lblPathWEIGHT_0.Location = New System.Drawing.Point(8, 168)
		Me._lblPathWEIGHT_0.Name = "_lblPathWEIGHT_0"
		Me._lblPathWEIGHT_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathWEIGHT_0.Size = New System.Drawing.Size(169, 23)
		Me._lblPathWEIGHT_0.TabIndex = 294
		Me._lblPathWEIGHT_0.Text = "Pfadgewichtung"
		Me._lblPathWEIGHT_0.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblSensorType_0
		'
		Me._lblSensorType_0.BackColor = System.Drawing.SystemColors.Control
		Me._lblSensorType_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSensorType_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSensorType_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSensorType.SetIndex(Me._lblSensorType_0, CType(0, Short))
		Me._lblSensorType_0.Location = New System.Drawing.Point(8, 24)
		Me._lblSensorType_0.Name = "_lblSensorType_0"
		Me._lblSensorType_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSensorType_0.Size = New System.Drawing.Size(169, 17)
		Me._lblSensorType_0.TabIndex = 22
		Me._lblSensorType_0.Text = "Sensortyp"
		Me._lblSensorType_0.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_imgExpertSettings_0
		'
		Me._imgExpertSettings_0.Cursor = System.Windows.Forms.Cursors.Default
		Me.imgExpertSettings.SetIndex(Me._imgExpertSettings_0, CType(0, Short))
		Me._imgExpertSettings_0.Location = New System.Drawing.Point(432, 182)
		Me._imgExpertSettings_0.Name = "_imgExpertSettings_0"
		Me._imgExpertSettings_0.Size = New System.Drawing.Size(41, 33)
		Me._imgExpertSettings_0.TabIndex = 297
		Me._imgExpertSettings_0.TabStop = False
		'
		'_lblPathDT_OFFSET_NSUnit_0
		'
		Me._lblPathDT_OFFSET_NSUnit_0.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathDT_OFFSET_NSUnit_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathDT_OFFSET_NSUnit_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathDT_OFFSET_NSUnit_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathDT_OFFSET_NSUnit.SetIndex(Me._lblPathDT_OFFSET_NSUnit_0, CType(0, Short))
		Me._lblPathDT_OFFSET_NSUnit_0.Location = New System.Drawing.Point(304, 144)
		Me._lblPathDT_OFFSET_NSUnit_0.Name = "_lblPathDT_OFFSET_NSUnit_0"
		Me._lblPathDT_OFFSET_NSUnit_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathDT_OFFSET_NSUnit_0.Size = New System.Drawing.Size(65, 24)
		Me._lblPathDT_OFFSET_NSUnit_0.TabIndex = 18
		Me._lblPathDT_OFFSET_NSUnit_0.Text = "nsek"
		'
		'_lblPathDT_OFFSET_NS_0
		'
		Me._lblPathDT_OFFSET_NS_0.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathDT_OFFSET_NS_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathDT_OFFSET_NS_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathDT_OFFSET_NS_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathDT_OFFSET_NS.SetIndex(Me._lblPathDT_OFFSET_NS_0, CType(0, Short))
		Me._lblPathDT_OFFSET_NS_0.Location = New System.Drawing.Point(8, 144)
		Me._lblPathDT_OFFSET_NS_0.Name = "_lblPathDT_OFFSET_NS_0"
		Me._lblPathDT_OFFSET_NS_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		InitializeComponentPart2()
		InitializeComponentPart3()
		InitializeComponentPart4()
		InitializeComponentPart5()
		InitializeComponentPart6()
		InitializeComponentPart7()
		InitializeComponentPart8()
	End Sub
#End Region
End Class
