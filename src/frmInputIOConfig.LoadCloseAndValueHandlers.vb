' Loads and edits the per-input settings of the 32 inputs in the form's control arrays and keeps
' them in step with the shared vrgINPUTS array. While vrmInit is True, the TextChanged handlers
' return at once; the load routine sets it while filling the type combo boxes and clears it before
' copying stored values into the controls. Each numeric text box works in three steps: Enter
' selects all its text and records a limit index in vrgLimitIndex, TextChanged validates the text
' and stores it in vrgINPUTS(Index), and Leave checks limits chosen by the type selected for input
' 0. Any stored edit sets vrmChanged, which makes closing the form ask for confirmation.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmInputIOConfig
    Inherits System.Windows.Forms.Form

    '=================================================================================================
    '   Declartion
    '-------------------------------------------------------------------------------------------------
    '   Name:
    '       frmInputIOConfig (Form)
    '
    '   Source File:
    '       IO.frm
    '
    '   Created on:
    '       20.09.2004
    '
    '   Functional description:
    '       Configuration of inputs within the configuration
    '       directory.
    '
    '   Error handling:
    '       -
    '
    '   ------------------------------------------------------------------------------------------------

    '-------------------------------------------------------------------------------------------------

    '=================================================================================================
    Private Sub frmInputIOConfig_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        'Display English, German or Italian labels in form...
        Call InitializeControls()

        'Resize the statusbar
        barInfo.Items.Item(0).Width = _
            VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Me.Width) - 500 - _
                                VB6.PixelsToTwipsX(barInfo.Items.Item(1).Width))

        ' TextChanged handlers in this form return at once while this is True, so loading the
        ' lists is not counted as a user edit.
        vrmInit = True

        'Load Inputtype
        Dim ErrCode As Boolean
        Dim Path As String
        ' The language value is joined directly to the file name, so with vrgCurLang = "GERMAN"
        ' the file read is GERMANinputtype.cfg in the sys folder under the application directory.
        Path = fncgCheckBackSlash(My.Application.Info.DirectoryPath) & fncgCheckBackSlash("sys") & vrgCurLang & "inputtype.cfg"

        ' All 32 type combo boxes, indexes 0 to 31, get the same list from the same file.
        For eleIDX As Short = 0 To 31
            ErrCode = fncgLoadComboOrListBox(cmbInputType(eleIDX), _
                                            Path, _
                                            0, _
                                            False)
        Next

        vrmInit = False

        'After vrmInit = False
        Call sublMoveVarToLocal()
        Call sublUpDateObjects()

        'Hide all input comboboxes, which are not usused
        Call sublChangeUI()

        ' Only the exact value "GERMAN" gives German text; any other language gets English. The
        ' label follows the selection of input 0 only, and a selection of -1 or above 3 leaves it
        ' unchanged.
        If vrgCurLang = "GERMAN" Then
            'Temperature or speed
            Select Case _cmbInputType_0.SelectedIndex
                Case 0
                    _lblCTEMP_XX_KONST_0.Text = "Konstantwert definieren"
                Case 1
                    _lblCTEMP_XX_KONST_0.Text = "Vorgabe konstanter Pegel [m]"
                Case 2
                    _lblCTEMP_XX_KONST_0.Text = "Define konstante Temperatur [°C]"
                Case 3
                    _lblCTEMP_XX_KONST_0.Text = "Define konstanter Druck [bar]"
            End Select
        Else
            'Temperature or speed
            Select Case _cmbInputType_0.SelectedIndex
                Case 0
                    _lblCTEMP_XX_KONST_0.Text = "Define constant value"
                Case 1
                    _lblCTEMP_XX_KONST_0.Text = "Define constant level [m]"
                Case 2
                    _lblCTEMP_XX_KONST_0.Text = "Define constant temperature    [°C]"
                Case 3
                    _lblCTEMP_XX_KONST_0.Text = "Define constant pressure [bar]"
            End Select
        End If

        ' Cleared last, so anything set by the load steps above does not make the first close ask
        ' for confirmation.
        vrmChanged = False
    End Sub

    '=================================================================================================
    Private Sub frmInputIOConfig_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Copied to a local so the result of the prompt can be written back at the end.
        Dim Cancel As Boolean = eventArgs.Cancel
        Dim UnloadMode As System.Windows.Forms.CloseReason = eventArgs.CloseReason
        Dim AnswerMsgBox As Short

        'Check Member vrmChanged!!
        If vrmChanged = True Then
            ' Shown only when there are unsaved edits; DefaultButton2 makes No, which keeps the
            ' form open, the default answer.
            AnswerMsgBox = MsgBox(fncgGetMes(70), MsgBoxStyle.YesNo + MsgBoxStyle.Exclamation + MsgBoxStyle.DefaultButton2, fncgGetMes(83))
            ' No cancels the close. Yes clears the flag, so a later close request does not ask
            ' again.
            If AnswerMsgBox = MsgBoxResult.No Then
                Cancel = True
            Else
                vrmChanged = False
            End If
        End If

        ' Without this write-back, the Cancel set above would have no effect and the form would
        ' close anyway.
        eventArgs.Cancel = Cancel
    End Sub

    '=================================================================================================
    Private Sub txtDEFAULT_BY_ERROR_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtDEFAULT_BY_ERROR.TextChanged
        ' GetIndex gives the control's position in its array, which is used as the same slot in
        ' vrgINPUTS.
        Dim Index As Short = txtDEFAULT_BY_ERROR.GetIndex(eventSender)
        If vrmInit = True Then Exit Sub

        'Incoming data check
        If fncgInputHandleAndCheck(txtDEFAULT_BY_ERROR(Index), "DEFAULT_BY_ERROR") = True Then
            ' A True result from the check leaves both vrgINPUTS and vrmChanged untouched.
            Exit Sub
        End If

        ' Val reads the leading numeric part with '.' as the decimal sign whatever the culture, so
        ' "12.5x" gives 12.5 and "" gives 0.
        vrgINPUTS(Index).InpDefaultByError = Val(txtDEFAULT_BY_ERROR(Index).Text)

        vrmChanged = True
    End Sub

    '=================================================================================================
    Private Sub txtDEFAULT_BY_ERROR_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtDEFAULT_BY_ERROR.Enter
        Dim Index As Short = txtDEFAULT_BY_ERROR.GetIndex(eventSender)
        txtDEFAULT_BY_ERROR(Index).SelectionStart = 0
        txtDEFAULT_BY_ERROR(Index).SelectionLength = Len(txtDEFAULT_BY_ERROR(Index).Text)

        ' Selecting all the text lets typing replace the old value. vrgLimitIndex is shared state
        ' that records the limit entry for the field being edited.
        vrgLimitIndex = fncgGetLimitIndex("DEFAULT_BY_ERROR")
    End Sub

    '=================================================================================================
    Private Sub txtDEFAULT_BY_ERROR_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtDEFAULT_BY_ERROR.Leave
        Dim Index As Short = txtDEFAULT_BY_ERROR.GetIndex(eventSender)
        ' Unlike the MAX, MIN and KONST boxes, this check does not depend on the input type.
        Call fncgCheckLimits(fncgGetLimitIndex("DEFAULT_BY_ERROR"), txtDEFAULT_BY_ERROR(Index), False)
    End Sub

    '=================================================================================================
    Private Sub txtInputMAX_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtInputMAX.TextChanged
        Dim Index As Short = txtInputMAX.GetIndex(eventSender)
        If vrmInit = True Then Exit Sub

        'Incoming data check
        If fncgInputHandleAndCheck(txtInputMAX(Index), "TEMP_XX_MAX") = True Then
            Exit Sub
        End If

        ' Stored whatever the input's type, although validation always uses the TEMP_XX_MAX key.
        vrgINPUTS(Index).InpMAX = Val(txtInputMAX(Index).Text)

        vrmChanged = True
    End Sub

    '=================================================================================================
    Private Sub txtInputMAX_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtInputMAX.Enter
        Dim Index As Short = txtInputMAX.GetIndex(eventSender)
        txtInputMAX(Index).SelectionStart = 0
        txtInputMAX(Index).SelectionLength = Len(txtInputMAX(Index).Text)

        ' Always the temperature key, even when the Leave handler below checks against level or
        ' pressure limits.
        vrgLimitIndex = fncgGetLimitIndex("TEMP_XX_MAX")
    End Sub

    '=================================================================================================
    Private Sub txtInputMAX_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtInputMAX.Leave
        Dim Index As Short = txtInputMAX.GetIndex(eventSender)
        With _cmbInputType_0
            ' The limit set comes from the type chosen for input 0, not for input Index. For
            ' example, with input 0 set to entry 3, every MAX box is checked against PRESS_XX_MAX.
            ' With entry 0, or no selection, no check is made.
            Select Case .SelectedIndex
                Case 1
                    Call fncgCheckLimits(fncgGetLimitIndex("LEVEL_XX_MAX"), txtInputMAX(Index), False)
                Case 2
                    Call fncgCheckLimits(fncgGetLimitIndex("TEMP_XX_MAX"), txtInputMAX(Index), False)
                Case 3
                    Call fncgCheckLimits(fncgGetLimitIndex("PRESS_XX_MAX"), txtInputMAX(Index), False)
            End Select
        End With
    End Sub

    '=================================================================================================
    Private Sub txtInputMIN_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtInputMIN.TextChanged
        Dim Index As Short = txtInputMIN.GetIndex(eventSender)
        If vrmInit = True Then Exit Sub

        'Incoming data check
        If fncgInputHandleAndCheck(txtInputMIN(Index), "TEMP_XX_MIN") = True Then
            Exit Sub

        End If

        ' Same flow as the MAX box: the value is stored only if the check did not return True.
        vrgINPUTS(Index).InpMIN = Val(txtInputMIN(Index).Text)

        vrmChanged = True
    End Sub

    '=================================================================================================
    Private Sub txtInputMIN_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtInputMIN.Enter
        Dim Index As Short = txtInputMIN.GetIndex(eventSender)
        txtInputMIN(Index).SelectionStart = 0
        txtInputMIN(Index).SelectionLength = Len(txtInputMIN(Index).Text)

        vrgLimitIndex = fncgGetLimitIndex("TEMP_XX_MIN")
    End Sub

    '=================================================================================================
    Private Sub txtInputMIN_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtInputMIN.Leave
        Dim Index As Short = txtInputMIN.GetIndex(eventSender)
        With _cmbInputType_0
            ' Chosen the same way as for MAX: by input 0's type, and no check for entry 0.
            Select Case .SelectedIndex
                Case 1
                    Call fncgCheckLimits(fncgGetLimitIndex("LEVEL_XX_MIN"), txtInputMIN(Index), False)
                Case 2
                    Call fncgCheckLimits(fncgGetLimitIndex("TEMP_XX_MIN"), txtInputMIN(Index), False)
                Case 3
                    Call fncgCheckLimits(fncgGetLimitIndex("PRESS_XX_MIN"), txtInputMIN(Index), False)
            End Select
        End With
    End Sub

    '=================================================================================================
    Private Sub txtTEMP_XX_KONST_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtTEMP_XX_KONST.TextChanged
        Dim Index As Short = txtTEMP_XX_KONST.GetIndex(eventSender)
        If vrmInit = True Then Exit Sub
        Dim i As Short

        'Incoming data check
        If fncgInputHandleAndCheck(txtTEMP_XX_KONST(Index), "TEMP_XX_KONST") = True Then
            Exit Sub

        End If

        'Set level value
        If vrgINPUTS(Index).InpTYP = 1 Then
            ' For a type 1 input, the constant belongs to the current section and is copied to
            ' every in-use type 1 input, so all of them show one shared value.
            vrgSections(vrgCurSection).LevelConstValue = Val(txtTEMP_XX_KONST(Index).Text)
            For i = 0 To 31
                If vrgINPUTS(i).InpTYP = 1 And vrgINPUTS(i).InpInUse = 1 Then
                    vrgINPUTS(i).InpKONST = Val(txtTEMP_XX_KONST(Index).Text)

                    ' Suppresses the TextChanged of the other boxes being rewritten here, which
                    ' would otherwise re-enter this handler for each of them.
                    vrmInit = True
                    ' The box being typed in is skipped so its text and caret are not reset
                    ' mid-edit.
                    If Not Index = i Then
                        ' Str puts a leading space before non-negative numbers, which Trim
                        ' removes: 2.5 becomes " 2.5" and then "2.5".
                        txtTEMP_XX_KONST(i).Text = Trim(Str(vrgSections(vrgCurSection).LevelConstValue))

                    End If
                    vrmInit = False
                End If
            Next i

        End If

        ' Stored for the edited input whatever its type; for type 1 it repeats the value set in
        ' the loop.
        vrgINPUTS(Index).InpKONST = Val(txtTEMP_XX_KONST(Index).Text)

        vrmChanged = True
    End Sub

    '=================================================================================================
    Private Sub txtTEMP_XX_KONST_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtTEMP_XX_KONST.Enter
        Dim Index As Short = txtTEMP_XX_KONST.GetIndex(eventSender)
        txtTEMP_XX_KONST(Index).SelectionStart = 0
        txtTEMP_XX_KONST(Index).SelectionLength = Len(txtTEMP_XX_KONST(Index).Text)

        ' As with MAX and MIN, Enter records the temperature key while Leave picks the key by
        ' input 0's type.
        vrgLimitIndex = fncgGetLimitIndex("TEMP_XX_KONST")
    End Sub

    '=================================================================================================
    Private Sub txtTEMP_XX_KONST_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtTEMP_XX_KONST.Leave
        Dim Index As Short = txtTEMP_XX_KONST.GetIndex(eventSender)
        With _cmbInputType_0
            Select Case .SelectedIndex
                ' Entry 1 checks against the level limits, 2 the temperature limits and 3 the
                ' pressure limits.
                Case 1
                    Call fncgCheckLimits(fncgGetLimitIndex("LEVEL_XX_KONST"), txtTEMP_XX_KONST(Index), False)
                Case 2
                    Call fncgCheckLimits(fncgGetLimitIndex("TEMP_XX_KONST"), txtTEMP_XX_KONST(Index), False)
                Case 3
                    Call fncgCheckLimits(fncgGetLimitIndex("PRESS_XX_KONST"), txtTEMP_XX_KONST(Index), False)
            End Select
        End With
    End Sub

    '=================================================================================================
    Private Sub cmdSpeedSensorConf_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _cmdSpeedSensorConf_31.Click, _cmdSpeedSensorConf_9.Click, _cmdSpeedSensorConf_8.Click, _cmdSpeedSensorConf_7.Click, _cmdSpeedSensorConf_6.Click, _cmdSpeedSensorConf_5.Click, _cmdSpeedSensorConf_4.Click, _cmdSpeedSensorConf_3.Click, _cmdSpeedSensorConf_30.Click, _cmdSpeedSensorConf_29.Click, _cmdSpeedSensorConf_28.Click, _cmdSpeedSensorConf_27.Click, _cmdSpeedSensorConf_26.Click, _cmdSpeedSensorConf_25.Click, _cmdSpeedSensorConf_24.Click, _cmdSpeedSensorConf_23.Click, _cmdSpeedSensorConf_22.Click, _cmdSpeedSensorConf_21.Click, _cmdSpeedSensorConf_20.Click, _cmdSpeedSensorConf_2.Click, _cmdSpeedSensorConf_19.Click, _cmdSpeedSensorConf_18.Click, _cmdSpeedSensorConf_17.Click, _cmdSpeedSensorConf_16.Click, _cmdSpeedSensorConf_15.Click, _cmdSpeedSensorConf_14.Click, _cmdSpeedSensorConf_13.Click, _cmdSpeedSensorConf_12.Click, _cmdSpeedSensorConf_11.Click, _cmdSpeedSensorConf_10.Click, _cmdSpeedSensorConf_1.Click, _cmdSpeedSensorConf_0.Click
        ' All 32 buttons share this handler. The position of the sender in the cmdSpeedSensorConf
        ' array gives the input index, or -1 if it is not found there.
        Dim Index As Short = Array.IndexOf(cmdSpeedSensorConf, sender)

        ' Set before the dialog opens, so the speed sensor dialog can tell which input it is
        ' editing.
        vrgSpeedIndex = Index

        frmSpeedSensorConfig.ShowDialog()

        ' Set once the modal dialog has closed, however it was closed, so leaving this form will
        ' then ask for confirmation.
        vrmChanged = True

    End Sub

End Class
