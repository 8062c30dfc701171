' Handles the per-path edit boxes and the path tabs on the path configuration form, and copies
' path settings when asked. Each value field is a control array whose index picks both the text
' box and the matching entry in vrgPATHS. On Enter a box selects all its text and records its
' limit index in vrgLimitIndex. On TextChanged the text is checked and stored, and vrmChanged is
' set. On Leave the value is checked against its limits. Tab changes keep vrmCurPath in step with
' the selected tab, and the copy button reads it.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmPathConfig
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Declared WithEvents so that copyPathSettings_Click can attach to its Click event through a
	''' Handles clause.
	''' </summary>
	Public WithEvents copyPathSettings As System.Windows.Forms.Button
	
	''' <summary>
	''' Keeps vrmCurPath equal to the selected tab, so the other handlers in this form can tell
	''' which path is being viewed.
	''' </summary>
	Private Sub tabSwitchPaths_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tabSwitchPaths.SelectedIndexChanged
		Static lastPath As Short = tabSwitchPaths.SelectedIndex
		vrmCurPath = tabSwitchPaths.SelectedIndex
		lastPath = tabSwitchPaths.SelectedIndex
		' The copy button shows only when vrmCurPath is 0 or less. That covers the first tab and
		' also -1, which SelectedIndex returns when no tab is selected.
		If vrmCurPath > 0 Then
			Me.copyPathSettings.Visible = False
		Else
			Me.copyPathSettings.Visible = True
		End If
	End Sub
	
	''' <summary>
	''' Each TextChanged handler follows the same order: leave while vrmInit is set, leave if the
	''' input check rejects the text, then store the value and mark the form changed. The other five
	''' value fields repeat this pattern with their own limit key.
	''' </summary>
	Private Sub txtPathANGLE_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPathANGLE.TextChanged
		Dim Index As Short = txtPathANGLE.GetIndex(eventSender)
		
		' While vrmInit is true the text is not copied into vrgPATHS and vrmChanged stays as it
		' is.
		If vrmInit Then Exit Sub
		
		' A True result from fncgInputHandleAndCheck ends the handler, so vrgPATHS(Index) keeps
		' its earlier value.
		If fncgInputHandleAndCheck(txtPathANGLE(Index), "PATH_XX_ANGLE") Then Exit Sub
		
		' Val reads only the leading number in the text. For example, "12.5x" stores 12.5 and an
		' empty box stores 0. Index must be a valid subscript of vrgPATHS as well as of the
		' control array.
		vrgPATHS(Index).PathANGLE = Val(txtPathANGLE(Index).Text)
		
		' The change flag is set only after a value has actually been stored.
		vrmChanged = True
	End Sub
	
	''' <summary>
	''' Selecting the whole text on entry means the first key typed replaces the old value.
	''' </summary>
	Private Sub txtPathANGLE_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPathANGLE.Enter
		Dim Index As Short = txtPathANGLE.GetIndex(eventSender)
		With txtPathANGLE(Index)
			.SelectionStart = 0
			.SelectionLength = Len(txtPathANGLE(Index).Text)
			' The Enter handler publishes the limit entry of the focused field through
			' vrgLimitIndex, a variable shared with code outside this method.
			vrgLimitIndex = fncgGetLimitIndex("PATH_XX_ANGLE")
		End With
	End Sub
	
	''' <summary>
	''' The limit check runs when focus leaves the box, after TextChanged has already stored the
	''' value, and it passes False as its third argument.
	''' </summary>
	Private Sub txtPathANGLE_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPathANGLE.Leave
		Dim Index As Short = txtPathANGLE.GetIndex(eventSender)
		fncgCheckLimits(fncgGetLimitIndex("PATH_XX_ANGLE"), txtPathANGLE(Index), False)
	End Sub
	
	Private Sub txtPathDISTANCE_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPathDISTANCE.TextChanged
		Dim Index As Short = txtPathDISTANCE.GetIndex(eventSender)
		
		If vrmInit Then Exit Sub
		
		If fncgInputHandleAndCheck(txtPathDISTANCE(Index), "PATH_XX_DISTANCE") Then Exit Sub
		
		vrgPATHS(Index).PathDISTANCE = Val(txtPathDISTANCE(Index).Text)
		
		vrmChanged = True
	End Sub
	
	Private Sub txtPathDISTANCE_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPathDISTANCE.Enter
		Dim Index As Short = txtPathDISTANCE.GetIndex(eventSender)
		With txtPathDISTANCE(Index)
			.SelectionStart = 0
			.SelectionLength = Len(txtPathDISTANCE(Index).Text)
			vrgLimitIndex = fncgGetLimitIndex("PATH_XX_DISTANCE")
		End With
	End Sub
	
	Private Sub txtPathDISTANCE_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPathDISTANCE.Leave
		Dim Index As Short = txtPathDISTANCE.GetIndex(eventSender)
		fncgCheckLimits(fncgGetLimitIndex("PATH_XX_DISTANCE"), txtPathDISTANCE(Index), False)
	End Sub
	
	''' <summary>
	''' Same flow as the angle field, using the PATH_XX_DT_OFFSET_NS limit key and the
	''' PathDT_OFFSET_NS field.
	''' </summary>
	Private Sub txtPathDT_OFFSET_NS_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPathDT_OFFSET_NS.TextChanged
		Dim Index As Short = txtPathDT_OFFSET_NS.GetIndex(eventSender)
		
		If vrmInit Then Exit Sub
		
		If fncgInputHandleAndCheck(txtPathDT_OFFSET_NS(Index), "PATH_XX_DT_OFFSET_NS") Then Exit Sub
		
		vrgPATHS(Index).PathDT_OFFSET_NS = Val(txtPathDT_OFFSET_NS(Index).Text)
		
		vrmChanged = True
	End Sub
	
	Private Sub txtPathDT_OFFSET_NS_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPathDT_OFFSET_NS.Enter
		Dim Index As Short = txtPathDT_OFFSET_NS.GetIndex(eventSender)
		With txtPathDT_OFFSET_NS(Index)
			.SelectionStart = 0
			.SelectionLength = Len(txtPathDT_OFFSET_NS(Index).Text)
			vrgLimitIndex = fncgGetLimitIndex("PATH_XX_DT_OFFSET_NS")
		End With
	End Sub
	
	Private Sub txtPathDT_OFFSET_NS_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPathDT_OFFSET_NS.Leave
		Dim Index As Short = txtPathDT_OFFSET_NS.GetIndex(eventSender)
		fncgCheckLimits(fncgGetLimitIndex("PATH_XX_DT_OFFSET_NS"), txtPathDT_OFFSET_NS(Index), False)
	End Sub
	
	Private Sub txtPathLEVEL_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPathLEVEL.TextChanged
		Dim Index As Short = txtPathLEVEL.GetIndex(eventSender)
		
		If vrmInit Then Exit Sub
		
		If fncgInputHandleAndCheck(txtPathLEVEL(Index), "PATH_XX_LEVEL") Then Exit Sub
		
		vrgPATHS(Index).PathLEVEL = Val(txtPathLEVEL(Index).Text)
		
		vrmChanged = True
	End Sub
	
	Private Sub txtPathLEVEL_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPathLEVEL.Enter
		Dim Index As Short = txtPathLEVEL.GetIndex(eventSender)
		With txtPathLEVEL(Index)
			.SelectionStart = 0
			.SelectionLength = Len(txtPathLEVEL(Index).Text)
			vrgLimitIndex = fncgGetLimitIndex("PATH_XX_LEVEL")
		End With
	End Sub
	
	Private Sub txtPathLEVEL_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPathLEVEL.Leave
		Dim Index As Short = txtPathLEVEL.GetIndex(eventSender)
		fncgCheckLimits(fncgGetLimitIndex("PATH_XX_LEVEL"), txtPathLEVEL(Index), False)
	End Sub
	
	Private Sub txtPathRATIO_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPathRATIO.TextChanged
		Dim Index As Short = txtPathRATIO.GetIndex(eventSender)
		
		If vrmInit Then Exit Sub
		
		' The key here is PATH_XX_PATH_RATIO, not PATH_XX_RATIO. Enter and Leave use the same key.
		If fncgInputHandleAndCheck(txtPathRATIO(Index), "PATH_XX_PATH_RATIO") Then Exit Sub
		
		vrgPATHS(Index).PathRATIO = Val(txtPathRATIO(Index).Text)
		
		vrmChanged = True
	End Sub
	
	Private Sub txtPathRATIO_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPathRATIO.Enter
		Dim Index As Short = txtPathRATIO.GetIndex(eventSender)
		With txtPathRATIO(Index)
			.SelectionStart = 0
			.SelectionLength = Len(txtPathRATIO(Index).Text)
			vrgLimitIndex = fncgGetLimitIndex("PATH_XX_PATH_RATIO")
		End With
	End Sub
	
	Private Sub txtPathRATIO_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPathRATIO.Leave
		Dim Index As Short = txtPathRATIO.GetIndex(eventSender)
		fncgCheckLimits(fncgGetLimitIndex("PATH_XX_PATH_RATIO"), txtPathRATIO(Index), False)
	End Sub
	
	Private Sub txtPathWEIGHT_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPathWEIGHT.TextChanged
		Dim Index As Short = txtPathWEIGHT.GetIndex(eventSender)
		
		If vrmInit Then Exit Sub
		
		If fncgInputHandleAndCheck(txtPathWEIGHT(Index), "PATH_XX_WEIGHT") Then Exit Sub
		
		vrgPATHS(Index).PathWEIGHT = Val(txtPathWEIGHT(Index).Text)
		
		vrmChanged = True
	End Sub
	
	Private Sub txtPathWEIGHT_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPathWEIGHT.Enter
		Dim Index As Short = txtPathWEIGHT.GetIndex(eventSender)
		With txtPathWEIGHT(Index)
			.SelectionStart = 0
			.SelectionLength = Len(txtPathWEIGHT(Index).Text)
			vrgLimitIndex = fncgGetLimitIndex("PATH_XX_WEIGHT")
		End With
	End Sub
	
	Private Sub txtPathWEIGHT_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPathWEIGHT.Leave
		Dim Index As Short = txtPathWEIGHT.GetIndex(eventSender)
		fncgCheckLimits(fncgGetLimitIndex("PATH_XX_WEIGHT"), txtPathWEIGHT(Index), False)
	End Sub
	
	''' <summary>
	''' Works out which path index to pass on, copies the values for it, then calls
	''' sublUpDateObjects(True) once the copy has returned.
	''' </summary>
	Private Sub copyPathSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles copyPathSettings.Click
		Dim Index As Short = 0
		' Negative or zero values of vrmCurPath give index 0. For example, -1 gives 0, while a
		' value of 3 would pass 3.
		If vrmCurPath > 0 Then
			Index = vrmCurPath
		End If
		sublCopyValues(Index)
		' Called after sublCopyValues has returned, with True as its argument.
		Call sublUpDateObjects(True)
	End Sub
End Class
