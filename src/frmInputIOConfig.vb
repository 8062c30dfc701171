' Declares part of a designer-generated Windows Forms dialog class, holding a tooltip and private
' state fields: two flags, a 16-bit count, and arrays of tab pages and buttons.
#Region "Imports"
Imports VB = Microsoft.VisualBasic
#End Region

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmInputIOConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form-Designer generierter Code "
	'Wird vom Windows Form-Designer benötigt.
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
#End Region 

#Region "module variables"
	''' <summary>
	''' Both flags start as False until code sets them.
	''' </summary>
	Private vrmChanged As Boolean
	Private vrmInit As Boolean
	Private vrmInpCount As Short
	''' <summary>
	''' These arrays are only declared here and stay Nothing until assigned.
	''' </summary>
	Private tabSwitchInputsArray As System.Windows.Forms.TabPage()
	Private cmdSpeedSensorConf As System.Windows.Forms.Button()
#End Region

End Class
