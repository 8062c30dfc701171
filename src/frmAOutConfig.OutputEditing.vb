' Lets the user edit up to 16 analog outputs of the current section (type, the values for 4 mA and
' 20 mA, and an error current) on one tab per output in use, with the shared state in vrgAOUTPUTS
' as a working buffer. On load the section's outputs are copied into the buffer, the type lists
' are filled, the tabs are rebuilt and the language texts are applied, in that order. Control
' handlers write edits into the buffer and set vrmChanged, while vrmInit keeps programmatic
' updates from counting as edits. Only OK copies the buffer back to the section. Any other close
' asks first if vrmChanged is set.
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Partial Friend Class frmAOutConfig
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
#End Region


    Private Sub sublChangeUI()
        'call routine that loads the text of the dialog box from
        '*.swc file to the language vars and assigns the
        'components to the dialog box
        Dim vlrUIIndex As Object
        Dim vlrFormName As String
        With vrgLang
            .OpenUIAccess()
            For vlrUIIndex = 1 To .NumOfUIEntries
                .UIIndex = vlrUIIndex

                Select Case UCase(.UIFormName)

                    Case UCase(Me.Name)

                        ' Errors from finding or setting a control are ignored, so an entry naming
                        ' a control this form lacks does not stop the loop over the remaining
                        ' entries.
                        On Error Resume Next
                        If .UIText <> "" Then Me.Controls(.UIControlName).Text = .UIText
                        If Err.Number <> 0 Then
                            vlrFormName = UCase(.UIControlName)

                        End If

                        If .TTText <> "" Then
                            .TTText = Trim(.TTText)
                            ToolTip1.SetToolTip(Me.Controls(.UIControlName), .TTText)

                        End If

                        On Error GoTo 0

                End Select

            Next
            .CloseUIAccess()

        End With

        Text = fncgGetMes(92)

        ' The per-output labels take their text from fixed message numbers rather than the UI
        ' file, and all 16 sets get it whether or not the output is in use.
        For vlrIndex As Object = 0 To 15
            lblAOutType(vlrIndex).Text = fncgGetMes(93)
            lblAOutMIN(vlrIndex).Text = fncgGetMes(94)
            lblAOutMAX(vlrIndex).Text = fncgGetMes(95)
            lblAOutERR(vlrIndex).Text = fncgGetMes(96)

        Next

    End Sub

    ''' <summary>
    ''' Copies the in-use outputs of the current section, packed there from index 0, into the
    ''' working buffer vrgAOUTPUTS, each at the slot of its number (AOutNum - 1) whose tab and
    ''' controls show and edit it; the other slots are marked unused. Edits only touch the
    ''' buffer, so closing without OK leaves the section unchanged.
    ''' </summary>
    Private Sub sublMoveVarToLocal()
        Dim vrlOUTPUTIndex As Short


        vrmAOutCount = vrgSections(vrgCurSection).AOutCOUNT

        ' Clearing every slot first keeps outputs from an earlier opening of the dialog from
        ' showing as in use.
        For vrlOUTPUTIndex = 0 To 15
            vrgAOUTPUTS(vrlOUTPUTIndex).AOutInUse = 0
        Next

        For vrlOUTPUTIndex = 0 To 15

            With vrgSections(vrgCurSection).AOUTPUTS(vrlOUTPUTIndex)

                If .AOutInUse <> 1 Then Continue For
                ' The buffer index is the output number minus one: a section entry at index 0 with
                ' AOutNum 3 lands in slot 2, the slot that tab 3 and its controls edit. AOutNum
                ' must therefore be 1 to 16.
                vrgAOUTPUTS(.AOutNum - 1).AOutERR = .AOutERR
                vrgAOUTPUTS(.AOutNum - 1).AOutInUse = .AOutInUse
                vrgAOUTPUTS(.AOutNum - 1).AOutMAX = .AOutMAX
                vrgAOUTPUTS(.AOutNum - 1).AOutMIN = .AOutMIN
                vrgAOUTPUTS(.AOutNum - 1).AOutNum = .AOutNum
                vrgAOUTPUTS(.AOutNum - 1).AOutTYP = .AOutTYP

            End With

        Next

    End Sub

    ''' <summary>
    ''' Writes the in-use outputs of the buffer back to the section, packed from index 0 in
    ''' ascending output number as the section keeps them, which only cmdOK does. It clears
    ''' vrmChanged so the close that follows does not ask about unsaved changes.
    ''' </summary>
    Private Sub sublSaveValues()
        Dim vrlOUTPUTIndex, vrlPacked As Short


        For vrlOUTPUTIndex = 0 To 15

            If vrgAOUTPUTS(vrlOUTPUTIndex).AOutInUse <> 1 Then Continue For
            ' vrlPacked starts at 0, so buffer slots 2 and 5 in use are written to section entries
            ' 0 and 1.
            With vrgSections(vrgCurSection).AOUTPUTS(vrlPacked)

                .AOutERR = vrgAOUTPUTS(vrlOUTPUTIndex).AOutERR
                .AOutInUse = vrgAOUTPUTS(vrlOUTPUTIndex).AOutInUse
                .AOutMAX = vrgAOUTPUTS(vrlOUTPUTIndex).AOutMAX
                .AOutMIN = vrgAOUTPUTS(vrlOUTPUTIndex).AOutMIN
                .AOutNum = vrgAOUTPUTS(vrlOUTPUTIndex).AOutNum
                .AOutTYP = vrgAOUTPUTS(vrlOUTPUTIndex).AOutTYP

            End With
            vrlPacked = vrlPacked + 1

        Next

        vrmChanged = False

    End Sub
    Private Sub sublInitUI()

        ' vrmInit is set while the combos are filled, so cmbAOutType_SelectedIndexChanged does not
        ' write into the buffer or flag a change.
        vrmInit = True
        Dim vlrI As Short
        Dim vlrFileName As String
        Dim vlrAnswer As Boolean

        ' The list file is found under the application's sys folder, with the current language
        ' prefix in front of its name, and all 16 combos get the same list.
        vlrFileName = fncgCheckBackSlash(My.Application.Info.DirectoryPath) & fncgCheckBackSlash("sys") & vrgCurLang & "aouttype.cfg"

        For vlrI = 0 To 15

            vlrAnswer = fncgLoadComboOrListBox(cmbAOutType(vlrI), vlrFileName, 0, False)

        Next

        vrmInit = False

    End Sub
    Private Sub sublUpDateObjects()
        Dim vlrPointer As Short
        Dim vlrCount As Short
        Dim vlrHeight As Short
        Dim vlrYChange As Short
        Dim vlrTopDist As Short
        Dim vlrLeftDist As Short
        Dim vlrYNextRow As Short
        Dim vlrTemp As String
        Dim vlrYAxis As Short
        Dim vlrAnswer As Boolean
        vrmInit = True

        ' With 1 to 8 outputs the frames move up by 350 twips. With 9 to 16 the offsets stay 0, so
        ' frames sit at 700 twips.
        Select Case vrgSections(vrgCurSection).AOutCOUNT

            Case 1 To 8
                vlrTopDist = 350
                vlrLeftDist = 120

            Case 9 To 16

        End Select


        vrmInit = True

        vlrPointer = 0
        ' The tabs are rebuilt from empty. Output numbers are tried in ascending order, so tabs
        ' appear in output order and only for outputs in use.
        tabSwitchAOuts.TabPages().Clear()

        For vlrI As Short = 0 To 15


            For vlrPointer = 0 To vrgAOUTPUTS.Length - 1

                With vrgAOUTPUTS(vlrPointer)

                    If .AOutInUse = 1 Then

                        ' Because sublMoveVarToLocal put each output at slot AOutNum - 1, the
                        ' match is found when vlrPointer equals vlrI. Exit For stops at the first
                        ' match.
                        If vlrI = .AOutNum - 1 Then

                            tabSwitchAOuts.TabPages().Add(tabSwitchAOutsArray(vlrI))
                            ' Str puts a leading space before positive numbers, which Trim
                            ' removes, so output 3 gets the tab title message 97 followed by " 3".
                            tabSwitchAOuts.TabPages(tabSwitchAOuts.TabPages.Count - 1).Text = fncgGetMes(97) & " " & Trim(Str(vlrI + 1))

                            fraAOutSettings(vlrI).Top = VB6.TwipsToPixelsY(700 - vlrTopDist)
                            fraAOutSettings(vlrI).Text = fncgGetMes(98) & " " & Trim(Str(vlrI + 1)) & " " & fncgGetMes(99) & " " & Trim(Str(.AOutNum))

                            ' The stored type code is used directly as the list position, so it
                            ' must be within the items loaded in sublInitUI.
                            cmbAOutType(vlrI).SelectedIndex = .AOutTYP

                            txtAOutMIN(vlrI).Text = fncgAddLeftOfDec(Trim(Str(.AOutMIN)))
                            txtAOutMAX(vlrI).Text = fncgAddLeftOfDec(Trim(Str(.AOutMAX)))

                            ' The buffer holds the error as a percent; the box shows it converted
                            ' to mA.
                            txtAOutERR(vlrI).Text = fnclCalcErrorCurrentmA(vlrPointer)
                            Exit For

                        End If

                    End If

                End With

            Next

        Next
        vrmInit = False

    End Sub

    Private Sub sublCheckMinMaxValues(ByRef vrlIndex As Short)
        ' prüft, ob Wert für 4mA vor oder 20mA steht. Wenn nicht, so wird er auch so dargestellt
        If Val(txtAOutMIN(vrlIndex).Text) >= Val(txtAOutMAX(vrlIndex).Text) Then

            MsgBox("Achtung: Wert für 4mA ist gleich oder größer des Wertes für 20mA", MsgBoxStyle.Critical, "Ausgangsgrenzwerte falsch!")

        End If

    End Sub
    Private Function fnclCalcErrorCurrentPercent(ByRef vrlIndex As Short)

        Dim vlrCurrentValue As Double

        ' Example: 12 mA gives 12 - 4 = 8, and 8 * 6.25 = 50 percent; 4 mA gives 0 and 20 mA gives
        ' 100. The function has no declared type, so the Double comes back as Object.
        vlrCurrentValue = Val(txtAOutERR(vrlIndex).Text) - 4
        'return in percent of total output
        'change the value to limit for the control
        ' (20mA - 4mA) = 16mA corresponds to 100%
        ' x = 0.16 * value in mA
        'value in percent is
        'calcerror = (currentvalue-4)* 6.25

        fnclCalcErrorCurrentPercent = 6.25 * vlrCurrentValue
    End Function

    Private Function fnclCalcErrorCurrentmA(ByRef vrlIndex As Short)
        Dim vlrFloatCurrent As Double

        ' This is the inverse of fnclCalcErrorCurrentPercent: an AOutERR of 50 gives 50 / 6.25 =
        ' 8, and 8 + 4 returns "12". Str always uses a period as the decimal point, which Val
        ' reads back the same way.
        vlrFloatCurrent = vrgAOUTPUTS(vrlIndex).AOutERR / 6.25

        'value in mA is
        'calcerror = currentvalue * 0.16 + 4
        fnclCalcErrorCurrentmA = Trim(Str(vlrFloatCurrent + 4))
    End Function

    Private Sub cmbAOutType_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmbAOutType.SelectedIndexChanged
        Dim Index As Short = cmbAOutType.GetIndex(eventSender)

        ' The combos are filled and set during load under vrmInit; only choices made by the user
        ' reach the buffer.
        If vrmInit = True Then Exit Sub

        With cmbAOutType(Index)

            ' The type code saved is the position in the list loaded from the cfg file.
            vrgAOUTPUTS(Index).AOutTYP = .SelectedIndex

        End With
        vrmChanged = True

    End Sub

    Private Sub cmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click

        ' Closing raises FormClosing, which asks about unsaved edits when vrmChanged is set.
        Me.Close()

    End Sub

    Private Sub cmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOK.Click

        ' Saving first clears vrmChanged, so the Close below does not ask again.
        Call sublSaveValues()

        ' Checking chkChanged on the sections form tells that form its section has been modified.
        frmSectionsConfig.chkChanged.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Close()

    End Sub
    Private Sub InitializeControls()
        Dim i As Integer

        ' The array is indexed by output number minus one. sublUpDateObjects adds pages from it,
        ' so this must run before that routine.
        tabSwitchAOutsArray(0) = _tabSwitchAOuts_TabPage0
        tabSwitchAOutsArray(1) = _tabSwitchAOuts_TabPage1
        tabSwitchAOutsArray(2) = _tabSwitchAOuts_TabPage2
        tabSwitchAOutsArray(3) = _tabSwitchAOuts_TabPage3
        tabSwitchAOutsArray(4) = _tabSwitchAOuts_TabPage4
        tabSwitchAOutsArray(5) = _tabSwitchAOuts_TabPage5
        tabSwitchAOutsArray(6) = _tabSwitchAOuts_TabPage6
        tabSwitchAOutsArray(7) = _tabSwitchAOuts_TabPage7
        tabSwitchAOutsArray(8) = _tabSwitchAOuts_TabPage8
        tabSwitchAOutsArray(9) = _tabSwitchAOuts_TabPage9
        tabSwitchAOutsArray(10) = _tabSwitchAOuts_TabPage10
        tabSwitchAOutsArray(11) = _tabSwitchAOuts_TabPage11
        tabSwitchAOutsArray(12) = _tabSwitchAOuts_TabPage12
        tabSwitchAOutsArray(13) = _tabSwitchAOuts_TabPage13
        tabSwitchAOutsArray(14) = _tabSwitchAOuts_TabPage14
        tabSwitchAOutsArray(15) = _tabSwitchAOuts_TabPage15

    End Sub
    Private Sub frmAOutConfig_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        'Set barInfo.Panels(1).width to Dialogbox size
        barInfo.Items(0).Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Me.Width) - 500 - VB6.PixelsToTwipsX(barInfo.Items(1).Width))

        InitializeControls()

        ' The buffer must be loaded before sublUpDateObjects reads it, and the combos filled
        ' before it sets SelectedIndex.
        Call sublMoveVarToLocal()
        Call sublInitUI()
        Call sublUpDateObjects()
        Call sublChangeUI()


        ' sublChangeUI sets control texts while vrmInit is False, so the change handlers can set
        ' vrmChanged. Resetting it here makes a freshly opened dialog count as unchanged.
        vrmChanged = False

    End Sub

    Private Sub frmAOutConfig_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim Cancel As Boolean = eventArgs.Cancel
        Dim UnloadMode As System.Windows.Forms.CloseReason = eventArgs.CloseReason
        Dim msgboxanswer As Short

        If vrmChanged = True Then

            ' The default button is No. Answering No keeps the dialog open. Yes closes it, and the
            ' section keeps its old values because only sublSaveValues writes to it.
            msgboxanswer = MsgBox(fncgGetMes(70), MsgBoxStyle.YesNo + MsgBoxStyle.Exclamation + MsgBoxStyle.DefaultButton2, fncgGetMes(81))

            If msgboxanswer = MsgBoxResult.No Then

                Cancel = True

            Else

                vrmChanged = False

            End If

        End If
        eventArgs.Cancel = Cancel

    End Sub
    Private Sub txtAOutERR_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtAOutERR.TextChanged
        Dim Index As Short = txtAOutERR.GetIndex(eventSender)

        If vrmInit = True Then Exit Sub

        ' When fncgInputHandleAndCheck returns True, the buffer and vrmChanged are left as they
        ' were.
        If fncgInputHandleAndCheck(txtAOutERR(Index), "AOUT_XX_ERR") = True Then Exit Sub

        ' The box is edited in mA, but the buffer stores percent, converted by
        ' fnclCalcErrorCurrentPercent.
        vrgAOUTPUTS(Index).AOutERR = fnclCalcErrorCurrentPercent(Index)
        vrmChanged = True

    End Sub
    Private Sub txtAOutERR_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtAOutERR.Enter
        Dim Index As Short = txtAOutERR.GetIndex(eventSender)

        ' Selecting the whole text lets typing replace the value. vrgLimitIndex is shared state,
        ' set to the limit entry for this kind of field.
        txtAOutERR(Index).SelectionStart = 0
        txtAOutERR(Index).SelectionLength = Len(txtAOutERR(Index).Text)
        vrgLimitIndex = fncgGetLimitIndex("AOUT_XX_ERR")

    End Sub
    Private Sub txtAOutERR_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtAOutERR.Leave
        Dim Index As Short = txtAOutERR.GetIndex(eventSender)
        fncgCheckLimits(fncgGetLimitIndex("AOUT_XX_ERR"), txtAOutERR(Index), False)

    End Sub
    Private Sub txtAOutMAX_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtAOutMAX.TextChanged
        Dim Index As Short = txtAOutMAX.GetIndex(eventSender)
        ' This runs before the vrmInit check, so it also applies to text set during load.
        fncgNumericInputHandle(txtAOutMAX(Index), 3, 0)

        If vrmInit = True Then Exit Sub

        If fncgInputHandleAndCheck(txtAOutMAX(Index), "AOUT_XX_MAX") = True Then Exit Sub

        vrgAOUTPUTS(Index).AOutMAX = Val(txtAOutMAX(Index).Text)
        vrmChanged = True

    End Sub
    Private Sub txtAOutMAX_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtAOutMAX.Enter
        Dim Index As Short = txtAOutMAX.GetIndex(eventSender)

        txtAOutMAX(Index).SelectionStart = 0
        txtAOutMAX(Index).SelectionLength = Len(txtAOutMAX(Index).Text)
        vrgLimitIndex = fncgGetLimitIndex("AOUT_XX_MAX")

    End Sub
    Private Sub txtAOutMAX_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtAOutMAX.Leave
        Dim Index As Short = txtAOutMAX.GetIndex(eventSender)
        fncgCheckLimits(fncgGetLimitIndex("AOUT_XX_MAX"), txtAOutMAX(Index), False)
        ' After the limit check, the two boundary values are compared, so the warning reflects any
        ' limit correction.
        sublCheckMinMaxValues(Index)

    End Sub
    Private Sub txtAOutMIN_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtAOutMIN.TextChanged
        Dim Index As Short = txtAOutMIN.GetIndex(eventSender)

        If vrmInit = True Then Exit Sub

        If fncgInputHandleAndCheck(txtAOutMIN(Index), "AOUT_XX_MIN") = True Then Exit Sub

        vrgAOUTPUTS(Index).AOutMIN = Val(txtAOutMIN(Index).Text)
        vrmChanged = True

    End Sub
    Private Sub txtAOutMIN_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtAOutMIN.Enter
        Dim Index As Short = txtAOutMIN.GetIndex(eventSender)

        txtAOutMIN(Index).SelectionStart = 0
        txtAOutMIN(Index).SelectionLength = Len(txtAOutMIN(Index).Text)
        vrgLimitIndex = fncgGetLimitIndex("AOUT_XX_MIN")

    End Sub
    Private Sub txtAOutMIN_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtAOutMIN.Leave
        Dim Index As Short = txtAOutMIN.GetIndex(eventSender)
        ' The same MIN/MAX cross-check runs after leaving either box of a pair, so the warning
        ' appears whichever value was edited last.
        fncgCheckLimits(fncgGetLimitIndex("AOUT_XX_MIN"), txtAOutMIN(Index), False)
        sublCheckMinMaxValues(Index)

    End Sub
    Private Sub _txtAOutERR_0_TextChanged(sender As Object, e As EventArgs) Handles _txtAOutERR_0.TextChanged

    End Sub
End Class
