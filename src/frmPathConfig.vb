' Designer-generated partial form class that only declares fields: a tooltip, a component
' container, private flags and counters, and an unsized tab-page array.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmPathConfig
	Inherits System.Windows.Forms.Form

	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip

	Private vrmChanged As Boolean
	Private vrmInit As Boolean
	Private vrmContKey As Short
	Private vrmCurPath As Short
	Private vrmPathCount As Short
	''' <summary>
	''' Declared without bounds, so it stays Nothing until assigned or sized with ReDim.
	''' </summary>
	Private tabSwitchPathsArray() As TabPage
End Class
