' Edits the two Manning-Strickler factors of the current section through a local copy. On load the
' factors are copied from vrgSections(vrgCurSection) into vrmManning and shown in the two text
' boxes. Accepted typing updates that copy and marks it changed. OK writes the copy back and
' checks frmSectionsConfig.chkChanged. Closing with unsaved edits asks for confirmation first.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Friend Class frmManningStrickler
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Set when a typed value is accepted into vrmManning and cleared on load and on OK;
    ''' FormClosing prompts only while it is True.
    ''' </summary>
    Dim vrmChanged As Boolean
    ''' <summary>
    ''' True only while sublUpDateObjects fills the text boxes, so the TextChanged handlers ignore
    ''' those assignments.
    ''' </summary>
    Dim vrmInit As Boolean
    ''' <summary>
    ''' Working copy of the section's factors; vrgSections changes only when sublSaveValues runs.
    ''' </summary>
    Dim vrmManning As typMANNING

    Private Sub cmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    Private Sub cmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOK.Click
        sublSaveValues()
        frmSectionsConfig.chkChanged.CheckState = System.Windows.Forms.CheckState.Checked
        ' Cleared before Close so FormClosing does not ask about values that were just saved.
        vrmChanged = False
        Me.Close()
    End Sub
    Private Sub frmManningStrickler_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' The first status panel takes the form width minus 500 twips minus the second panel's
        ' width, worked out in twips and converted back to pixels.
        barInfo.Items.Item(0).Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Me.Width) - 500 - VB6.PixelsToTwipsX(barInfo.Items.Item(1).Width))

        sublMoveVarToLocal()
        If vrgCurLang = "GERMAN" Then
            Frame1.Text = "Abflussgleichung Manning Strickler"
            cmdCancel.Text = "Abbrechen"
        Else
            Frame1.Text = "Runoff equation Manning Strickler"
            cmdCancel.Text = "Cancel"
        End If
        vrmChanged = False
        sublChangeUI()
    End Sub


    Private Sub sublMoveVarToLocal()
        With vrgSections(vrgCurSection)
            vrmManning.FACTOR_N = .MANNINGS.FACTOR_N
            vrmManning.FACTOR_S = .MANNINGS.FACTOR_S
        End With

        sublUpDateObjects()
    End Sub
    Sub sublUpDateObjects()
        vrmInit = True
        ' VB.Str puts a leading space before non-negative numbers, so the text is trimmed before
        ' fncgAddLeftOfDec formats it.
        txtManningFACTOR_N.Text = fncgAddLeftOfDec((VB.Trim(VB.Str(vrmManning.FACTOR_N))))
        txtManningFACTOR_S.Text = fncgAddLeftOfDec((VB.Trim(VB.Str(vrmManning.FACTOR_S))))
        vrmInit = False

        ' Limits are checked only after vrmInit is reset.
        Call fncgCheckLimits((fncgGetLimitIndex(("FACTOR_N"))), txtManningFACTOR_N, False)
        Call fncgCheckLimits((fncgGetLimitIndex(("FACTOR_S"))), txtManningFACTOR_S, False)
    End Sub

    Sub sublChangeUI()
        lblManningFACTOR_N.Text = fncgGetMes(23)
        lblManningFACTOR_S.Text = fncgGetMes(24)
    End Sub

    Sub sublSaveValues()

        With vrgSections(vrgCurSection)
            .MANNINGS.FACTOR_N = vrmManning.FACTOR_N
            .MANNINGS.FACTOR_S = vrmManning.FACTOR_S
        End With

    End Sub

    Private Sub frmManningStrickler_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Dim Cancel As Boolean = eventArgs.Cancel
        Dim UnloadMode As System.Windows.Forms.CloseReason = eventArgs.CloseReason
        Dim vcpAns As Short
        If vrmChanged Then
            ' DefaultButton2 makes No the default button. No cancels the close. Yes closes without
            ' saving, so the edits are lost.
            vcpAns = MsgBox(fncgGetMes(70), MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, fncgGetMes(81))
            If vcpAns = MsgBoxResult.No Then
                Cancel = True
            Else
                vrmChanged = False
            End If
        End If
        eventArgs.Cancel = Cancel
    End Sub
    Private Sub txtManningFACTOR_N_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtManningFACTOR_N.TextChanged
        If vrmInit Then
            Exit Sub
        End If

        ' When this returns True, the text is not copied into vrmManning and the form is not
        ' marked changed.
        If (fncgInputHandleAndCheck(txtManningFACTOR_N, ("FACTOR_N"))) Then
            Exit Sub
        End If

        ' Val reads the leading numeric part with '.' as the decimal point, so "0.035" gives 0.035
        ' and non-numeric text gives 0.
        vrmManning.FACTOR_N = Val(txtManningFACTOR_N.Text)

        vrmChanged = True
    End Sub
    Private Sub txtManningFACTOR_N_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtManningFACTOR_N.Enter
        txtManningFACTOR_N.SelectionStart = 0
        txtManningFACTOR_N.SelectionLength = Len(txtManningFACTOR_N.Text)
        ' Focus entry points the global vrgLimitIndex at this field's limit entry.
        vrgLimitIndex = fncgGetLimitIndex(("FACTOR_N"))
    End Sub
    Private Sub txtManningFACTOR_N_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtManningFACTOR_N.Leave
        ' Limits are checked again when focus leaves, whether or not the text changed.
        Call fncgCheckLimits((fncgGetLimitIndex(("FACTOR_N"))), txtManningFACTOR_N, False)
    End Sub

    Private Sub txtManningFACTOR_S_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtManningFACTOR_S.TextChanged
        If vrmInit Then
            Exit Sub
        End If

        If (fncgInputHandleAndCheck(txtManningFACTOR_S, ("FACTOR_S"))) Then
            Exit Sub
        End If

        ' This follows the same path as FACTOR_N: the value is skipped when the check returns
        ' True, and Val parses the text otherwise.
        vrmManning.FACTOR_S = Val(txtManningFACTOR_S.Text)

        vrmChanged = True
    End Sub
    Private Sub txtManningFACTOR_S_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtManningFACTOR_S.Enter
        txtManningFACTOR_S.SelectionStart = 0
        txtManningFACTOR_S.SelectionLength = Len(txtManningFACTOR_S.Text)
        vrgLimitIndex = fncgGetLimitIndex(("FACTOR_S"))
    End Sub
    Private Sub txtManningFACTOR_S_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtManningFACTOR_S.Leave
        Call fncgCheckLimits((fncgGetLimitIndex(("FACTOR_S"))), txtManningFACTOR_S, False)
    End Sub
End Class
