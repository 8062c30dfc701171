' Loads the per-section settings into the sections dialog and writes analog-output choices back
' from it. sublInitUI runs first: it rebuilds the tab pages, sets up the check box grids and fills
' every combo box from language-specific cfg files. sublUpDateObjects then copies each entry of
' vrgSections into the controls of its tab page, using the two lookup functions to pick a page's
' check box grid. The combo lists must be filled before this, since SelectedIndex may not exceed
' the item count. The shared flag vrmInit stays True while controls are filled, so
' chkAOUT_1_CheckStateChanged only recolors boxes then and writes nothing back to vrgSections.
Imports DeltaWave2Param.modGlobalDeclare
Imports DeltaWave2Param.modMainMod
Imports DeltaWave2Param.modParamRoutines
Imports DeltaWave2Param.modErrorHandler
Imports DeltaWave2Param.modLanguage
Partial Friend Class frmSectionsConfig
    Inherits System.Windows.Forms.Form

    Private Sub sublInitUI()

        Dim vllCntrl As Short
        Dim vllPath As String
        Dim vllCheck() As Boolean
        Dim vllReadOK As Boolean

        ' Set for the whole setup so that handlers testing vrmInit, such as
        ' chkAOUT_1_CheckStateChanged, skip their write-back while controls change.
        vrmInit = True

        'Beseitige die Problematik, einen TabPage als Child in einem anderen TabPage zu haben!
        tabSwitchSections.TabPages.Clear()
        ' After the clear, every page from tabSwitchSectionsPages sits directly under
        ' tabSwitchSections, in array order, so page index and section index line up.
        tabSwitchSections.TabPages.AddRange(tabSwitchSectionsPages)


        'PICKEREN:
        'Diese Felder sind nur in dieser Dialogbox verhandelbar -----------------------------------------------------------
        '..............PATHS..........................................
        Call sublInitCheckBoxes(chkPATH_1, vrgNumOfPATHs)
        ' Each section page has its own grid, and each grid gets one box per available path, input
        ' or output, so all four pages offer the same numbers.
        Call sublInitCheckBoxes(chkPATH_2, vrgNumOfPATHs)
        Call sublInitCheckBoxes(chkPATH_3, vrgNumOfPATHs)
        Call sublInitCheckBoxes(chkPATH_4, vrgNumOfPATHs)
        '..............INPUTS..........................................
        Call sublInitCheckBoxes(chkINP_1, vrgNumOfINPsIO)
        Call sublInitCheckBoxes(chkINP_2, vrgNumOfINPsIO)
        Call sublInitCheckBoxes(chkINP_3, vrgNumOfINPsIO)
        Call sublInitCheckBoxes(chkINP_4, vrgNumOfINPsIO)
        '..............AOUTPUTS.......................................
        Call sublInitCheckBoxes(chkAOUT_1, vrgNumOfAOUTsIO)
        Call sublInitCheckBoxes(chkAOUT_2, vrgNumOfAOUTsIO)
        Call sublInitCheckBoxes(chkAOUT_3, vrgNumOfAOUTsIO)
        Call sublInitCheckBoxes(chkAOUT_4, vrgNumOfAOUTsIO)

        '..............DOUTPUTS.......................................
        Call sublInitCheckBoxes(chkDOUT_1, vrgNumOfDOUTsIO)
        Call sublInitCheckBoxes(chkDOUT_2, vrgNumOfDOUTsIO)
        Call sublInitCheckBoxes(chkDOUT_3, vrgNumOfDOUTsIO)
        Call sublInitCheckBoxes(chkDOUT_4, vrgNumOfDOUTsIO)
        '..............DRAIN TYPES............................
        vllPath = fncgCheckBackslash(My.Application.Info.DirectoryPath) & fncgCheckBackslash("sys") & vrgCurLang & "measuretype.cfg"
        For vllCntrl = 0 To 3
            ' One file fills the matching combo box on all four pages, indices 0 to 3. vllReadOK
            ' is overwritten on each pass.
            vllReadOK = fncgLoadComboOrListBox(cmbDrainTYPS(vllCntrl), vllPath, 0, False)
        Next vllCntrl

        '..............CLACULATION TYPES.....................
        vllPath = fncgCheckBackslash(My.Application.Info.DirectoryPath) & fncgCheckBackslash("sys") & vrgCurLang & "calculationtype.cfg"
        For vllCntrl = 0 To 3
            vllReadOK = fncgLoadComboOrListBox(cmbCalModels(vllCntrl), vllPath, 0, False)
        Next vllCntrl

        '..............DAMP TYPES............................
        vllPath = fncgCheckBackslash(My.Application.Info.DirectoryPath) & fncgCheckBackslash("sys") & vrgCurLang & "damptype.cfg"
        For vllCntrl = 0 To 3
            vllReadOK = fncgLoadComboOrListBox(cmbDampTYPS(vllCntrl), vllPath, 0, False)
        Next vllCntrl

        '..............MEDIUM TYPES............................
        vllPath = fncgCheckBackslash(My.Application.Info.DirectoryPath) & fncgCheckBackslash("sys") & vrgCurLang & "mediumtype.cfg"
        For vllCntrl = 0 To 3
            vllReadOK = fncgLoadComboOrListBox(cmbMediumTYPS(vllCntrl), vllPath, 0, False)
        Next vllCntrl

        '..............GEOMETRY TYPES............................
        vllPath = fncgCheckBackslash(My.Application.Info.DirectoryPath) & fncgCheckBackslash("sys") & vrgCurLang & "geometrytype.cfg"
        For vllCntrl = 0 To 3
            vllReadOK = fncgLoadComboOrListBox(cmbGeometryTYPS(vllCntrl), vllPath, 0, False)
        Next vllCntrl

        vrmInit = False

    End Sub

    Private Sub sublUpDateObjects()

        Dim vllCntrl As Short
        Dim vllCntrl1 As Short
        Dim vllCntrl2 As Short
        Dim vllTmpStr As String
        Dim vllBox As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray

        ' Checking boxes below raises CheckStateChanged; with this flag set, the analog handler
        ' only recolors.
        vrmInit = True

        ' The section index also indexes the per-page control arrays, which sublInitUI fills for
        ' indices 0 to 3 only.
        For vllCntrl = 0 To vrgCurUnitConfig.NumOfSections - 1

            With vrgSections(vllCntrl)

                cmbDampTYPS(vllCntrl).SelectedIndex = .DAMPS.TYP
                ' Str always writes a dot as the decimal separator and puts a leading space before
                ' non-negative numbers, which Trim removes before fncgAddLeftOfDec sees the text.
                txtDamp_TIME(vllCntrl).Text = fncgAddLeftOfDec(Trim(Str(.DAMPS.D_TIME)))
                ' E_TYP is counted from 1, so E_TYP 1 selects the first geometry entry. DAMPS.TYP,
                ' TYP and METHODE go in unchanged as zero-based indices.
                cmbGeometryTYPS(vllCntrl).SelectedIndex = .E_TYP - 1

                txtDIAMETER(vllCntrl).Text = fncgAddLeftOfDec(Trim(Str(.E_DIAMETER)))


                '..............INPUTS..........................................
                If vrgNumOfINPsIO > 0 Then
                    For vllCntrl1 = 0 To .InpCOUNT - 1
                        ' If the stored count is larger than the hardware allows, the count is cut
                        ' to the first index that does not fit. Example: 4 inputs and InpCOUNT 6
                        ' handle entries 0 to 3, then message 72 appears and InpCOUNT becomes 4.
                        If vllCntrl1 >= vrgNumOfINPsIO Then
                            vllTmpStr = fncgGetMes(72)
                            MsgBox(vllTmpStr) 'instead UI Message
                            .InpCOUNT = vllCntrl1
                            Exit For
                        End If
                        ' INPNum is a 1-based box number, so INPNum 3 checks box index 2 in this
                        ' page's input grid.
                        If .INPUTS(vllCntrl1).InpInUse = 1 And .INPUTS(vllCntrl1).INPNum > 0 Then
                            vllBox = fnclGetInpPathObject(vllCntrl, True)
                            vllBox(.INPUTS(vllCntrl1).INPNum - 1).CheckState = CheckState.Checked
                        Else
                            ' VB evaluates the For limit once, on entry, so this decrement does
                            ' not shorten the loop. Example: InpCOUNT 3 with entry 1 unused still
                            ' visits entries 0, 1 and 2, and leaves InpCOUNT at 2.
                            .InpCOUNT = .InpCOUNT - 1
                        End If
                    Next vllCntrl1
                End If
                '..............AOUTPUTS.......................................
                If .AOutCOUNT > 0 Then
                    For vllCntrl1 = 0 To .AOutCOUNT - 1
                        If vllCntrl1 >= vrgNumOfAOUTsIO Then
                            vllTmpStr = fncgGetMes(100)
                            MsgBox(vllTmpStr) 'instead UI Message
                            .AOutCOUNT = vllCntrl1
                            Exit For
                        End If
                        If .AOUTPUTS(vllCntrl1).AOutInUse = 1 And .AOUTPUTS(vllCntrl1).AOutNum > 0 Then
                            vllBox = fnclGetA_DOutObject(vllCntrl, True)
                            ' On the first page, this raises chkAOUT_1_CheckStateChanged. With
                            ' vrmInit set, it only turns the box green and hides that output
                            ' number on the other three pages.
                            vllBox(.AOUTPUTS(vllCntrl1).AOutNum - 1).CheckState = CheckState.Checked
                        Else
                            .AOutCOUNT = .AOutCOUNT - 1
                        End If
                    Next vllCntrl1
                End If

                If .DOutCOUNT > 0 Then
                    For vllCntrl1 = 0 To .DOutCOUNT - 1
                        If vllCntrl1 >= vrgNumOfDOUTsIO Then
                            vllTmpStr = fncgGetMes(101)
                            MsgBox(vllTmpStr) 'instead UI Message
                            .DOutCOUNT = vllCntrl1
                            Exit For
                        End If
                        If .DOUTPUTS(vllCntrl1).DOutInUse = 1 And .DOUTPUTS(vllCntrl1).DOutNum > 0 Then
                            vllBox = fnclGetA_DOutObject(vllCntrl, False)
                            vllBox(.DOUTPUTS(vllCntrl1).DOutNum - 1).CheckState = CheckState.Checked
                        Else
                            .DOutCOUNT = .DOutCOUNT - 1
                        End If
                    Next vllCntrl1
                End If

                txtBURNOUT(vllCntrl).Text() = fncgAddLeftOfDec(Trim(Str(.BURNOUT)))
                txtLOWFLOWCUTOFF(vllCntrl).Text() = fncgAddLeftOfDec(Trim(Str(.LOWFLOWCUTOFF)))
                txtLOWLEVELCUTOFF(vllCntrl).Text() = fncgAddLeftOfDec(Trim(Str(.LOWLEVELCUTOFF)))
                ' WRITETRENDS is one value of the unit, kept in section 0; only page 1 has its box in the array.
                If vllCntrl = 0 Then txtWRITETRENDS(0).Text() = fncgAddLeftOfDec(Trim(Str(.WRITETRENDS)))
                ' A MEDIUM.TYP at or above the number of list entries falls back to the first
                ' entry, and lower values go straight into SelectedIndex.
                If .MEDIUM.TYP < cmbMediumTYPS(vllCntrl).Items.Count Then
                    cmbMediumTYPS(vllCntrl).SelectedIndex = .MEDIUM.TYP
                Else
                    cmbMediumTYPS(vllCntrl).SelectedIndex = 0
                End If
                txtMediumVISC(vllCntrl).Text() = fncgAddLeftOfDec(Trim(Str(.MEDIUM.VISC)))
                txtMediumVSL(vllCntrl).Text() = fncgAddLeftOfDec(Trim(Str(.MEDIUM.VSL)))

                'ManningH  txtManningH_MAX
                'Verification of Checkboxes
                If .MANNINGS.M_ENABLED = 1 Then
                    txtManningH_MAX(vllCntrl).Enabled = True
                    chkIndividualCurve(vllCntrl).CheckState = 0
                    chkManningENABLED(vllCntrl).CheckState = 1
                    cmdSetManningValues(vllCntrl).Enabled = True
                    cmdSetCurveValues(vllCntrl).Enabled = False
                ElseIf .MANNINGS.M_ENABLED = 2 Then
                    txtManningH_MAX(vllCntrl).Enabled = True
                    chkManningENABLED(vllCntrl).CheckState = 0
                    chkIndividualCurve(vllCntrl).CheckState = 1
                    cmdSetManningValues(vllCntrl).Enabled = False
                    cmdSetCurveValues(vllCntrl).Enabled = True
                Else
                    txtManningH_MAX(vllCntrl).Enabled = False
                    chkIndividualCurve(vllCntrl).CheckState = 0
                    chkManningENABLED(vllCntrl).CheckState = 0
                    cmdSetManningValues(vllCntrl).Enabled = False
                    cmdSetCurveValues(vllCntrl).Enabled = False

                End If
                ' The H_MAX box then follows the Manning check box alone. For M_ENABLED 2, the
                ' True set above is replaced by False here.
                If chkManningENABLED(vllCntrl).CheckState = 1 Then
                    txtManningH_MAX(vllCntrl).Enabled = True
                Else
                    txtManningH_MAX(vllCntrl).Enabled = False


                End If

                txtManningH_MAX(vllCntrl).Text() = fncgAddLeftOfDec(Trim(Str(.MANNINGS.H_MAX)))

                txtMEANSECTION_KR(vllCntrl).Text() = fncgAddLeftOfDec(Trim(Str(.MEANSECTION_KR)))
                txtMEANSECTION_KS(vllCntrl).Text() = fncgAddLeftOfDec(Trim(Str(.MEANSECTION_KS)))
                txtMIDSECTION_KR(vllCntrl).Text() = fncgAddLeftOfDec(Trim(Str(.MIDSECTION_KR)))
                cmbDrainTYPS(vllCntrl).SelectedIndex = .TYP
                cmbCalModels(vllCntrl).SelectedIndex = .METHODE

                txtP_SENSOR(vllCntrl).Text() = fncgAddLeftOfDec(Trim(Str(.P_SENSOR)))

                'PaTHS
                For vllCntrl1 = 0 To .PathCOUNT - 1

                    If vllCntrl1 >= vrgNumOfPATHs Then
                        vllTmpStr = fncgGetMes(73)
                        MsgBox(vllTmpStr) 'instead UI Message
                        .PathCOUNT = vllCntrl1
                        Exit For
                    End If
                    ' Paths have no guard on vrgNumOfPATHs being zero: with no paths, a nonzero
                    ' PathCOUNT stops at entry 0 with message 73 and is set to 0.
                    If .PATHS(vllCntrl1).PathInUse = 1 And .PATHS(vllCntrl1).PathNUM > 0 Then
                        vllBox = fnclGetInpPathObject(vllCntrl, False)
                        vllBox(.PATHS(vllCntrl1).PathNUM - 1).CheckState = CheckState.Checked
                    Else
                        .PathCOUNT = .PathCOUNT - 1
                    End If
                Next vllCntrl1

                ' The stored integer becomes the CheckState directly: 0 unchecked, 1 checked, 2
                ' indeterminate.
                chkSPLINE_CORR(vllCntrl).CheckState = .SPLINE_CORR
                txtSPLINE_KR(vllCntrl).Text() = fncgAddLeftOfDec(Trim(Str(.SPLINE_KR)))
                txtTEMP_OFFSET(vllCntrl).Text() = fncgAddLeftOfDec(Trim(Str(.TEMP_OFFSET)))
                txtVSL_MIN(vllCntrl).Text() = fncgAddLeftOfDec(Trim(Str(.VSL_MIN)))
                txtVSL_MAX(vllCntrl).Text() = fncgAddLeftOfDec(Trim(Str(.VSL_MAX)))
                txtSQMIN(vllCntrl).Text() = fncgAddLeftOfDec(Trim(Str(.SQMIN)))
                txtVF_MIN(vllCntrl).Text() = fncgAddLeftOfDec(Trim(Str(.VF_MIN)))
                txtVF_MAX(vllCntrl).Text() = fncgAddLeftOfDec(Trim(Str(.VF_MAX)))
                txtMIN_GOOD_PATH(vllCntrl).Text() = fncgAddLeftOfDec(Trim(Str(.MIN_GOOD_PATH)))
                txtPIPE_SWITCH_OFF(vllCntrl).Text() = fncgAddLeftOfDec(Trim(Str(.PIPE_SWITCH_OFF)))
                chkPATHSUBSTITUTION(vllCntrl).CheckState = .PATHSUBSTITUTION
            End With
            'do the Rest
            Call fnclManageDrainFormSelection(vllCntrl)
        Next vllCntrl
        vrmInit = False

        'Check Eingabebereiche -----------------------------------------------------------
        Call fncgCheckLimits(fncgGetLimitIndex("BURNOUT"), txtBURNOUT(0), False)
        Call fncgCheckLimits(fncgGetLimitIndex("DIAMETER"), txtDIAMETER(0), False)
        Call fncgCheckLimits(fncgGetLimitIndex("DAMP_TIME"), txtDamp_TIME(0), False)
        Call fncgCheckLimits(fncgGetLimitIndex("LOWFLOWCUTOFF"), txtLOWFLOWCUTOFF(0), False)
        Call fncgCheckLimits(fncgGetLimitIndex("LOWLEVELCUTOFF"), txtLOWLEVELCUTOFF(0), False)
        Call fncgCheckLimits(fncgGetLimitIndex("H_MAX"), txtManningH_MAX(0), False)
        Call fncgCheckLimits(fncgGetLimitIndex("MEANSECTION_KR"), txtMEANSECTION_KR(0), False)
        Call fncgCheckLimits(fncgGetLimitIndex("MEANSECTION_KS"), txtMEANSECTION_KS(0), False)
        Call fncgCheckLimits(fncgGetLimitIndex("VISC"), txtMediumVISC(0), False)
        Call fncgCheckLimits(fncgGetLimitIndex("VSL"), txtMediumVSL(0), False)
        Call fncgCheckLimits(fncgGetLimitIndex("MIDSECTION_KR"), txtMIDSECTION_KR(0), False)
        Call fncgCheckLimits(fncgGetLimitIndex("MIN_GOOD_PATH"), txtMIN_GOOD_PATH(0), False)
        Call fncgCheckLimits(fncgGetLimitIndex("P_SENSOR"), txtP_SENSOR(0), False)
        Call fncgCheckLimits(fncgGetLimitIndex("PIPE_SWITCH_OFF"), txtPIPE_SWITCH_OFF(0), False)
        Call fncgCheckLimits(fncgGetLimitIndex("SPLINE_KR"), txtSPLINE_KR(0), False)
        Call fncgCheckLimits(fncgGetLimitIndex("SQMIN"), txtSQMIN(0), False)
        Call fncgCheckLimits(fncgGetLimitIndex("TEMP_OFFSET"), txtTEMP_OFFSET(0), False)
        Call fncgCheckLimits(fncgGetLimitIndex("VF_MAX"), txtVF_MAX(0), False)
        Call fncgCheckLimits(fncgGetLimitIndex("VF_MIN"), txtVF_MIN(0), False)
        Call fncgCheckLimits(fncgGetLimitIndex("VSL_MAx"), txtVSL_MAX(0), False)
        Call fncgCheckLimits(fncgGetLimitIndex("VSL_MIN"), txtVSL_MIN(0), False)
        Call fncgCheckLimits(fncgGetLimitIndex("WRITETRENDS"), txtWRITETRENDS(0), False)

    End Sub

    ''' <summary>
    ''' Returns the input grid when vrlInp is True and the path grid otherwise, for sections 0 to 3.
    ''' Any other section value matches no Case, so the result stays Nothing. Neither ByRef argument
    ''' is changed.
    ''' </summary>
    Private Function fnclGetInpPathObject(ByRef vrlSection As Short, ByRef vrlInp As Boolean) As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray

        Select Case vrlSection
            Case 0
                If vrlInp = True Then
                    fnclGetInpPathObject = chkINP_1
                Else
                    fnclGetInpPathObject = chkPATH_1
                End If
            Case 1
                If vrlInp = True Then
                    fnclGetInpPathObject = chkINP_2
                Else
                    fnclGetInpPathObject = chkPATH_2
                End If
            Case 2
                If vrlInp = True Then
                    fnclGetInpPathObject = chkINP_3
                Else
                    fnclGetInpPathObject = chkPATH_3
                End If
            Case 3
                If vrlInp = True Then
                    fnclGetInpPathObject = chkINP_4
                Else
                    fnclGetInpPathObject = chkPATH_4
                End If
        End Select

    End Function
    ''' <summary>
    ''' vrlInp True selects the analog output grid and False the digital one. The result is typed
    ''' Object, so the caller's assignment to a CheckBoxArray variable converts it at run time.
    ''' Sections outside 0 to 3 give Nothing.
    ''' </summary>
    Private Function fnclGetA_DOutObject(ByRef vrlSection As Short, ByRef vrlInp As Boolean) As Object

        Select Case vrlSection
            Case 0
                If vrlInp = True Then
                    fnclGetA_DOutObject = chkAOUT_1
                Else
                    fnclGetA_DOutObject = chkDOUT_1
                End If
            Case 1
                If vrlInp = True Then
                    fnclGetA_DOutObject = chkAOUT_2
                Else
                    fnclGetA_DOutObject = chkDOUT_2
                End If
            Case 2
                If vrlInp = True Then
                    fnclGetA_DOutObject = chkAOUT_3
                Else
                    fnclGetA_DOutObject = chkDOUT_3
                End If
            Case 3
                If vrlInp = True Then
                    fnclGetA_DOutObject = chkAOUT_4
                Else
                    fnclGetA_DOutObject = chkDOUT_4
                End If
        End Select

    End Function
    Private Sub chkAOUT_1_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkAOUT_1.CheckStateChanged
        ' GetIndex gives the position of the sending box within chkAOUT_1, which is also the
        ' output number minus one.
        Dim Index As Short = chkAOUT_1.GetIndex(eventSender)

        Dim vllColor As Integer
        Dim vllTMPText As String
        Dim vllCntrl As Short

        ' Labels are 1-based: box index 0 shows "1". Str's leading space is removed by Trim.
        vllTMPText = Trim(Str(Index + 1))
        ' Only Checked (1) counts as selected; an indeterminate state falls into the Else branch
        ' like unchecked.
        If chkAOUT_1(Index).CheckState = 1 Then
            vllColor = RGB(2, 185, 15) 'Grüne Fläche
            chkAOUT_1(Index).BackColor = System.Drawing.ColorTranslator.FromOle(vllColor)
            chkAOUT_1(Index).Text() = vllTMPText
            chkAOUT_1(Index).Enabled() = True
            chkAOUT_1(Index).Visible() = True

            vllColor = RGB(255, 128, 128) 'Hellrote Fläche
            ' While the first page holds this output, the same index on the other three pages is
            ' blanked, disabled and hidden, so no other section can select it.
            chkAOUT_2(Index).BackColor = System.Drawing.ColorTranslator.FromOle(vllColor)
            chkAOUT_2(Index).Text() = ""
            chkAOUT_2(Index).Enabled() = False
            chkAOUT_2(Index).Visible() = False

            vllColor = RGB(255, 128, 128) 'Hellrote Fläche
            chkAOUT_3(Index).BackColor = System.Drawing.ColorTranslator.FromOle(vllColor)
            chkAOUT_3(Index).Text() = ""
            chkAOUT_3(Index).Enabled() = False
            chkAOUT_3(Index).Visible() = False

            vllColor = RGB(255, 128, 128) 'Hellrote Fläche
            chkAOUT_4(Index).BackColor = System.Drawing.ColorTranslator.FromOle(vllColor)
            chkAOUT_4(Index).Text() = ""
            chkAOUT_4(Index).Enabled() = False
            chkAOUT_4(Index).Visible() = False
        Else
            ' Unchecking releases the output on all four pages: each grid shows it grey, labelled,
            ' enabled and visible again.
            vllColor = RGB(161, 161, 161) 'Graue Fläche
            chkAOUT_1(Index).BackColor = System.Drawing.ColorTranslator.FromOle(vllColor)
            chkAOUT_1(Index).Text() = vllTMPText
            chkAOUT_1(Index).Enabled() = True
            chkAOUT_1(Index).Visible() = True

            vllColor = RGB(161, 161, 161) 'Graue Fläche
            chkAOUT_2(Index).BackColor = System.Drawing.ColorTranslator.FromOle(vllColor)
            chkAOUT_2(Index).Text() = vllTMPText
            chkAOUT_2(Index).Enabled() = True
            chkAOUT_2(Index).Visible() = True

            vllColor = RGB(161, 161, 161) 'Graue Fläche
            chkAOUT_3(Index).BackColor = System.Drawing.ColorTranslator.FromOle(vllColor)
            chkAOUT_3(Index).Text() = vllTMPText
            chkAOUT_3(Index).Enabled() = True
            chkAOUT_3(Index).Visible() = True

            vllColor = RGB(161, 161, 161) 'Graue Fläche
            chkAOUT_4(Index).BackColor = System.Drawing.ColorTranslator.FromOle(vllColor)
            chkAOUT_4(Index).Text() = vllTMPText
            chkAOUT_4(Index).Enabled() = True
            chkAOUT_4(Index).Visible() = True
        End If


        ' Write-back only happens for changes made while vrmInit is False, not during
        ' sublUpDateObjects.
        If vrmInit = False Then


            ' The first 16 AOUTPUTS entries of vrgCurSection are marked unused. Their AOutNum
            ' values are left as they were and are overwritten only where the loop below reuses an
            ' entry.
            For vllCntrl = 0 To 15
                '..............Initialisiere AOUTPUTS Abschnitt ..........................................
                vrgSections(vrgCurSection).AOUTPUTS(vllCntrl).AOutInUse = 0


            Next vllCntrl

            Dim vllCntrl2 As Short
            Dim vllUBOUND As Short
            vllCntrl2 = 0
            vllUBOUND = chkAOUT_1.Count() - 1
            ' Checked boxes are packed to the front in box order. Example: boxes 1 and 4 checked
            ' (indices 0 and 3) give AOUTPUTS(0).AOutNum 1 and AOUTPUTS(1).AOutNum 4, with both
            ' marked in use, and AOutCOUNT 2.
            For vllCntrl = 0 To vllUBOUND
                If chkAOUT_1(vllCntrl).CheckState = 1 Then
                    vrgSections(vrgCurSection).AOUTPUTS(vllCntrl2).AOutInUse = 1
                    vrgSections(vrgCurSection).AOUTPUTS(vllCntrl2).AOutNum = vllCntrl + 1
                    vllCntrl2 = vllCntrl2 + 1
                End If
            Next vllCntrl

            ' The count equals the number of checked boxes, so entries from AOutCOUNT upward stay
            ' marked unused.
            vrgSections(vrgCurSection).AOutCOUNT = vllCntrl2

            ' Marks the configuration as modified after a user change.
            vrmChanged = True

        End If
    End Sub

End Class
