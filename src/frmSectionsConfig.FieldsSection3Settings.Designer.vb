Partial Class frmSectionsConfig
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    ''' <summary>
    ''' The Windows Forms designer regenerates the fields in this region, so hand edits here can be
    ''' lost. Add or rename controls through the designer.
    ''' </summary>
    Public WithEvents _chkDOUT_2_12 As System.Windows.Forms.CheckBox
    Public WithEvents _chkDOUT_2_13 As System.Windows.Forms.CheckBox
    Public WithEvents _chkDOUT_2_14 As System.Windows.Forms.CheckBox
    Public WithEvents _chkDOUT_2_15 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' WithEvents lets any method whose Handles clause names one of these fields receive that
    ''' control's events. Renaming a field breaks every Handles clause that uses the old name.
    ''' </summary>
    Public WithEvents _fraDOutIOSelect_1 As System.Windows.Forms.GroupBox
    Public WithEvents __tabIO_1_TabPage2 As System.Windows.Forms.TabPage
    Public WithEvents _tabIO_1 As System.Windows.Forms.TabControl
    ''' <summary>
    ''' These path boxes are declared from 15 down to 0. Declaration order has no effect on layout,
    ''' tab order or z-order; the code that creates the controls and adds them to their containers
    ''' sets those.
    ''' </summary>
    Public WithEvents _chkPATH_2_15 As System.Windows.Forms.CheckBox
    Public WithEvents _chkPATH_2_14 As System.Windows.Forms.CheckBox
    Public WithEvents _chkPATH_2_13 As System.Windows.Forms.CheckBox
    Public WithEvents _chkPATH_2_12 As System.Windows.Forms.CheckBox
    Public WithEvents _chkPATH_2_11 As System.Windows.Forms.CheckBox
    Public WithEvents _chkPATH_2_10 As System.Windows.Forms.CheckBox
    Public WithEvents _chkPATH_2_9 As System.Windows.Forms.CheckBox
    Public WithEvents _chkPATH_2_8 As System.Windows.Forms.CheckBox
    Public WithEvents _chkPATH_2_7 As System.Windows.Forms.CheckBox
    Public WithEvents _chkPATH_2_6 As System.Windows.Forms.CheckBox
    Public WithEvents _chkPATH_2_5 As System.Windows.Forms.CheckBox
    Public WithEvents _chkPATH_2_4 As System.Windows.Forms.CheckBox
    Public WithEvents _chkPATH_2_3 As System.Windows.Forms.CheckBox
    Public WithEvents _chkPATH_2_2 As System.Windows.Forms.CheckBox
    Public WithEvents _chkPATH_2_1 As System.Windows.Forms.CheckBox
    Public WithEvents _chkPATH_2_0 As System.Windows.Forms.CheckBox
    Public WithEvents _cmdShowPathParam_1 As System.Windows.Forms.Button
    Public WithEvents _fraPathSelect_1 As System.Windows.Forms.GroupBox
    Public WithEvents _tabSwitchSections_TabPage1 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' The suffix on these section controls keeps their names distinct from other controls of the
    ''' same kind. Keep it when adding a field, or code that reaches a control by name will not find
    ''' it.
    ''' </summary>
    Public WithEvents _chkManningENABLED_2 As System.Windows.Forms.CheckBox
    Public WithEvents _txtManningH_MAX_2 As System.Windows.Forms.TextBox
    Public WithEvents _chkIndividualCurve_2 As System.Windows.Forms.CheckBox
    Public WithEvents _cmdSetManningValues_2 As System.Windows.Forms.Button
    Public WithEvents _cmdSetCurveValues_2 As System.Windows.Forms.Button
    Public WithEvents _lblManningH_MAX_2 As System.Windows.Forms.Label
    Public WithEvents _fraManning_2 As System.Windows.Forms.GroupBox
    Public WithEvents _cmdDefineElevations_2 As System.Windows.Forms.Button
    Public WithEvents _txtDIAMETER_2 As System.Windows.Forms.TextBox
    Public WithEvents _lblSectionTYP_2 As System.Windows.Forms.Label
    Public WithEvents _lblDIAMETER_2 As System.Windows.Forms.Label
    Public WithEvents _lblGeometryTYP_2 As System.Windows.Forms.Label
    Public WithEvents _fraGeometry_2 As System.Windows.Forms.GroupBox
    Public WithEvents _txtBURNOUT_2 As System.Windows.Forms.TextBox
    Public WithEvents _chkSPLINE_CORR_2 As System.Windows.Forms.CheckBox
    Public WithEvents _txtSPLINE_KR_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtMIDSECTION_KR_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtMEANSECTION_KR_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtMEANSECTION_KS_2 As System.Windows.Forms.TextBox
    Public WithEvents _lblMEANSECTION_KR_2 As System.Windows.Forms.Label
    Public WithEvents _lblBURNOUT_2 As System.Windows.Forms.Label
    Public WithEvents _lblSPLINE_CORR_2 As System.Windows.Forms.Label
    Public WithEvents _lblSPLINE_KR_2 As System.Windows.Forms.Label
    Public WithEvents _lblSectionMETHODE_2 As System.Windows.Forms.Label
    Public WithEvents _lblMIDSECTION_KR_2 As System.Windows.Forms.Label
    Public WithEvents _lblMEANSECTION_KS_2 As System.Windows.Forms.Label
    Public WithEvents _fraBasicSettings_2 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' All these fields are Public, so code outside this form can read or replace them. Assigning a
    ''' new control to a field does not put that control on the form.
    ''' </summary>
    Public WithEvents _txtMIN_GOOD_PATH_2 As System.Windows.Forms.TextBox
    Public WithEvents _chkPATHSUBSTITUTION_2 As System.Windows.Forms.CheckBox
    Public WithEvents _txtPIPE_SWITCH_OFF_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtDamp_TIME_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtTEMP_OFFSET_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtLOWLEVELCUTOFF_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtLOWFLOWCUTOFF_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtP_SENSOR_2 As System.Windows.Forms.TextBox
    Public WithEvents _lblMIN_GOOD_PATH_2 As System.Windows.Forms.Label
    Public WithEvents _lblPIPE_SWITCH_OFF_2 As System.Windows.Forms.Label
    Public WithEvents _lblDamp_TIME_2 As System.Windows.Forms.Label
    Public WithEvents _lblDampTYP_2 As System.Windows.Forms.Label
    Public WithEvents _lblTEMP_OFFSET_2 As System.Windows.Forms.Label
    Public WithEvents _lblLOWLEVELCUTOFF_2 As System.Windows.Forms.Label
    Public WithEvents _lblLOWFLOWCUTOFF_2 As System.Windows.Forms.Label
    Public WithEvents _lblP_SENSOR_2 As System.Windows.Forms.Label
    Public WithEvents _lblPATHSUBSTITUTION_2 As System.Windows.Forms.Label
    Public WithEvents _fraBasicParameters_2 As System.Windows.Forms.GroupBox
    Public WithEvents _txtMediumVISC_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtMediumVSL_2 As System.Windows.Forms.TextBox
#End Region 
End Class
