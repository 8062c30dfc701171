' Holds the constructor, the disposal override and the field declarations for the sections
' configuration dialog, a Windows Forms form. The constructor only calls InitializeComponent, the
' designer routine that creates and lays out the controls held in the WithEvents fields below, so
' these fields are set before any handler uses them. Four-slot arrays of tab pages and combo boxes
' sit beside controls whose names end in _0, the index-0 set of per-section settings. Dispose
' releases the component container before handing over to the base form.
#Region "Option|Import"
Option Explicit On
Imports System.Math
Imports System.Object
Imports System.Windows.Forms
Imports System.Timers
#End Region

Partial Friend Class frmSectionsConfig
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Definiert Dialogbox zum Speichern; Laden von Dateien
    ''' </summary>
    ''' <remarks></remarks>

    Dim vrmDialog As New OpenSaveDLG

    ''' <summary>
    ''' Tabpages für verscheidene Filterlist (Strömungsencoder, Pegelmessgeräte,...
    ''' </summary>
    ''' <remarks></remarks>

    Dim tabSwitchSectionsPages(0 To 3) As TabPage

    ''' <summary>
    ''' Each combo box array, like the tab page array above, has four slots indexed 0 to 3, and
    ''' every slot starts as Nothing. Nothing here fills them, so code that reads a slot must expect
    ''' Nothing until it is assigned.
    ''' </summary>
    Dim cmbDrainTYPS(0 To 3) As ComboBox
    Dim cmbGeometryTYPS(0 To 3) As ComboBox
    Dim cmbMediumTYPS(0 To 3) As ComboBox
    Dim cmbCalModels(0 To 3) As ComboBox
    Dim cmbDampTYPS(0 To 3) As ComboBox

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit Dispose call, when disposing is
        ' True. On the finalizer path (disposing False) only the base class call runs.
        If disposing Then
            ' The Nothing check covers a form whose component container was never created.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base call runs in both cases, so the form's window handle and child controls are
        ' always released. Skipping it would leave them undisposed.
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' WithEvents lets handlers bind through Handles clauses. Assigning a new control to one of
    ''' these fields moves those handlers to the new instance.
    ''' </summary>
    Public WithEvents cmdOK As System.Windows.Forms.Button
    Public WithEvents cmdCancel As System.Windows.Forms.Button
    Public WithEvents _barInfo_Panel1 As System.Windows.Forms.ToolStripStatusLabel
    Public WithEvents _barInfo_Panel2 As System.Windows.Forms.ToolStripStatusLabel
    Public WithEvents barInfo As System.Windows.Forms.StatusStrip
    Public WithEvents chkChanged As System.Windows.Forms.CheckBox
    Public WithEvents _cmdDefineElevations_0 As System.Windows.Forms.Button
    Public WithEvents _txtDIAMETER_0 As System.Windows.Forms.TextBox
    Public WithEvents _lblSectionTYP_0 As System.Windows.Forms.Label
    Public WithEvents _lblDIAMETER_0 As System.Windows.Forms.Label
    Public WithEvents _lblGeometryTYP_0 As System.Windows.Forms.Label
    Public WithEvents _fraGeometry_0 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The path check boxes carry indexes 0 to 15 after the _1_ prefix, sixteen in all, but are
    ''' declared out of numeric order. Code that maps them to path numbers must use the name suffix.
    ''' </summary>
    Public WithEvents _chkPATH_1_1 As System.Windows.Forms.CheckBox
    Public WithEvents _cmdShowPathParam_0 As System.Windows.Forms.Button
    Public WithEvents _chkPATH_1_15 As System.Windows.Forms.CheckBox
    Public WithEvents _chkPATH_1_14 As System.Windows.Forms.CheckBox
    Public WithEvents _chkPATH_1_13 As System.Windows.Forms.CheckBox
    Public WithEvents _chkPATH_1_12 As System.Windows.Forms.CheckBox
    Public WithEvents _chkPATH_1_11 As System.Windows.Forms.CheckBox
    Public WithEvents _chkPATH_1_10 As System.Windows.Forms.CheckBox
    Public WithEvents _chkPATH_1_9 As System.Windows.Forms.CheckBox
    Public WithEvents _chkPATH_1_8 As System.Windows.Forms.CheckBox
    Public WithEvents _chkPATH_1_7 As System.Windows.Forms.CheckBox
    Public WithEvents _chkPATH_1_6 As System.Windows.Forms.CheckBox
    Public WithEvents _chkPATH_1_5 As System.Windows.Forms.CheckBox
    Public WithEvents _chkPATH_1_4 As System.Windows.Forms.CheckBox
    Public WithEvents _chkPATH_1_3 As System.Windows.Forms.CheckBox
    Public WithEvents _chkPATH_1_2 As System.Windows.Forms.CheckBox
    Public WithEvents _chkPATH_1_0 As System.Windows.Forms.CheckBox
    Public WithEvents _fraPathSelect_0 As System.Windows.Forms.GroupBox
    Public WithEvents _cmdSetCurveValues_0 As System.Windows.Forms.Button
    Public WithEvents _cmdSetManningValues_0 As System.Windows.Forms.Button
    Public WithEvents _chkIndividualCurve_0 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Values in these text boxes are strings, so numeric use needs a conversion that copes with
    ''' empty or non-numeric input.
    ''' </summary>
    Public WithEvents _txtManningH_MAX_0 As System.Windows.Forms.TextBox
    Public WithEvents _chkManningENABLED_0 As System.Windows.Forms.CheckBox
    Public WithEvents _lblManningH_MAX_0 As System.Windows.Forms.Label
    Public WithEvents _fraManning_0 As System.Windows.Forms.GroupBox
    Public WithEvents _txtBURNOUT_0 As System.Windows.Forms.TextBox
    Public WithEvents _chkSPLINE_CORR_0 As System.Windows.Forms.CheckBox
    Public WithEvents _txtSPLINE_KR_0 As System.Windows.Forms.TextBox
    Public WithEvents _txtMIDSECTION_KR_0 As System.Windows.Forms.TextBox
    Public WithEvents _txtMEANSECTION_KR_0 As System.Windows.Forms.TextBox
    Public WithEvents _txtMEANSECTION_KS_0 As System.Windows.Forms.TextBox
    Public WithEvents _lblMEANSECTION_KR_0 As System.Windows.Forms.Label
    Public WithEvents _lblBURNOUT_0 As System.Windows.Forms.Label
    Public WithEvents _lblSPLINE_CORR_0 As System.Windows.Forms.Label
    Public WithEvents _lblSPLINE_KR_0 As System.Windows.Forms.Label
    Public WithEvents _lblSectionMETHODE_0 As System.Windows.Forms.Label
    Public WithEvents _lblMIDSECTION_KR_0 As System.Windows.Forms.Label
    Public WithEvents _lblMEANSECTION_KS_0 As System.Windows.Forms.Label
    Public WithEvents _fraBasicSettings_0 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Most text boxes below have a label with the same name part, such as _txtMIN_GOOD_PATH_0 and
    ''' _lblMIN_GOOD_PATH_0. _lblDampTYP_0 has no matching text box.
    ''' </summary>
    Public WithEvents _txtMIN_GOOD_PATH_0 As System.Windows.Forms.TextBox
    Public WithEvents _chkPATHSUBSTITUTION_0 As System.Windows.Forms.CheckBox
    Public WithEvents _txtPIPE_SWITCH_OFF_0 As System.Windows.Forms.TextBox
    Public WithEvents _txtDamp_TIME_0 As System.Windows.Forms.TextBox
    Public WithEvents _txtTEMP_OFFSET_0 As System.Windows.Forms.TextBox
    Public WithEvents _txtLOWLEVELCUTOFF_0 As System.Windows.Forms.TextBox
    Public WithEvents _txtLOWFLOWCUTOFF_0 As System.Windows.Forms.TextBox
    Public WithEvents _txtP_SENSOR_0 As System.Windows.Forms.TextBox
    Public WithEvents _lblMIN_GOOD_PATH_0 As System.Windows.Forms.Label
    Public WithEvents _lblPIPE_SWITCH_OFF_0 As System.Windows.Forms.Label
    Public WithEvents _lblDamp_TIME_0 As System.Windows.Forms.Label
    Public WithEvents _lblDampTYP_0 As System.Windows.Forms.Label
    Public WithEvents _lblTEMP_OFFSET_0 As System.Windows.Forms.Label
    Public WithEvents _lblLOWLEVELCUTOFF_0 As System.Windows.Forms.Label
    Public WithEvents _lblLOWFLOWCUTOFF_0 As System.Windows.Forms.Label
    Public WithEvents _lblP_SENSOR_0 As System.Windows.Forms.Label

End Class
