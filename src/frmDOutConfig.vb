' Declares the controls and private state of a Windows Forms dialog: sixteen labels and sixteen
' pulse-length combo boxes suffixed 0 to 15, plus flags, counters and unsized arrays. Only field
' declarations appear here, with no methods. Option Strict Off permits implicit narrowing
' conversions and late binding in this class.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Friend Class frmDOutConfig
    Inherits System.Windows.Forms.Form
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' WithEvents lets Handles clauses bind event handlers to these fields, and reassigning a field
    ''' moves those bindings to the new control.
    ''' </summary>
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents label As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents cmbDOutPulsLenth0 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbDOutPulsLenth1 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbDOutPulsLenth2 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbDOutPulsLenth3 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbDOutPulsLenth4 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbDOutPulsLenth5 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbDOutPulsLenth6 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbDOutPulsLenth7 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbDOutPulsLenth8 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbDOutPulsLenth9 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbDOutPulsLenth10 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbDOutPulsLenth11 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' The boxes are declared one by one rather than as an array, and listing 12 after 15 has no
    ''' effect on behavior.
    ''' </summary>
    Friend WithEvents cmbDOutPulsLenth13 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbDOutPulsLenth14 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbDOutPulsLenth15 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbDOutPulsLenth12 As System.Windows.Forms.ComboBox
    Private vrmChanged As Boolean
    Private vrmInit As Boolean
    ''' <summary>
    ''' These Short fields hold values only from -32768 to 32767, and assigning outside that range
    ''' raises an overflow error.
    ''' </summary>
    Private vrmContKey As Short
    Private vrmCurDOut As Short
    Private vrmDOutCount As Short
    ''' <summary>
    ''' Declared without bounds, these arrays stay Nothing until assigned or ReDim'd, so indexing
    ''' them before that throws a NullReferenceException.
    ''' </summary>
    Private tabSwitchDOutsArray() As System.Windows.Forms.TabPage
    Private cmbDOutPulseLength() As System.Windows.Forms.ComboBox
    Private pulseLenValues() As String
End Class
