Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmAOutConfig
	Inherits System.Windows.Forms.Form

  ''' <summary>
  ''' Container the designer uses for components that are not controls on the form.
  ''' </summary>
  Private components As System.ComponentModel.IContainer
  ''' <summary>
  ''' Public, unlike the Friend control fields, so it can be reached from outside the assembly.
  ''' </summary>
  Public ToolTip1 As System.Windows.Forms.ToolTip

	Private vrmChanged As Boolean
	Private vrmInit As Boolean     'Set to True when dialong box is being initialized
	Private vrmContKey As Short    'Control Key "variable"
	''' <summary>
	''' Short matches the index type of the compatibility control arrays, so the value can be used
	''' as an index into them directly.
	''' </summary>
	Private vrmCurAOut As Short    'Current AOut being edited
	''' <summary>
	''' Kept as Short like vrmCurAOut; the declarations provide sixteen outputs, numbered 0 to 15.
	''' </summary>
	Private vrmAOutCount As Short  'Count of AOuts
End Class
