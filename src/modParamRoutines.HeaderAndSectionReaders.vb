' Reads a sectioned parameter file into module-level state, one line per call. sublNewHeaderLine
' handles a bracketed header: it picks the current section index and records a numeric header type
' in vrmCurHeadType. Each sublFind routine takes one name=value line and stores the value into
' vrgCurUnitConfig, into vrgCurSections at the current section, or into vrgOPTIONSParam. A header
' must be handled before the lines under it, because the readers write to whatever section the
' last header selected. Unknown headers or names do not stop the parse; they set vrmErrOccur and
' append a message and the offending text to vrmErrInfo.
Partial Module modParamRoutines

    Private Sub sublNewHeaderLine(ByRef vrlLine As String)
        On Error GoTo modParamRoutines_Error

        Dim vrlLoop As Short

        ' [OPTI and [HARD headers carry no section number, so they keep the section already
        ' selected. Every other header selects section fnclGetNumInHeader minus one; for example,
        ' a return of 3 gives index 2.
        If Left(vrlLine, 5) <> "[OPTI" And Left(vrlLine, 5) <> "[HARD" Then
            vrlLoop = fnclGetNumInHeader(vrlLine) - 1
        Else
            vrlLoop = vrgCurSection
        End If

        vrgCurSection = vrlLoop
        ' NumOfSections is set on every header to one past the current index, so a header with a
        ' lower number lowers it again. A SECT entry read later in sublFindUnitConfigParam
        ' overrides it.
        vrgCurUnitConfig.NumOfSections = CShort(vrgCurSection + 1)

        ' Only the first five characters decide the type, so any header sharing a known prefix is
        ' accepted as that type.
        Select Case Left(vrlLine, 5)
            Case "[CONF"
                vrmCurHeadType = 13
            Case "[DAMP"
                vrmCurHeadType = 3
            Case "[PEGE"
                vrmCurHeadType = 4
                ' Headers that reset vrmOldCount to -1 start their own counting afresh, so a count
                ' left over from an earlier block is not carried into this one.
                vrmOldCount = -1
            Case "[PATH"
                vrmCurHeadType = 8
            Case "[SECT"
                ' A new section resets every per-section cursor to -1, so nothing left from the
                ' previous section is reused.
                vrmCurHeadType = 1
                vrmCurInp = -1
                vrmOldCount = -1
                vrmCurPath = -1
                vrmCurGeometry = -1
                vrmCurAOut = -1
                vrmCurDOut = -1
                vrmCurAOutNum = -1
                vrmCurDOutNum = -1
            Case "[MEDI"
                vrmCurHeadType = 11
            Case "[MANN"
                vrmCurHeadType = 2
            Case "[TEMP"
                vrmCurHeadType = 5
                vrmOldCount = -1
            Case "[GEOM"
                vrmCurHeadType = 7
            Case "[PRES"
                vrmCurHeadType = 6
                vrmOldCount = -1
            Case "[ANA_"
                vrmCurHeadType = 9
                vrmOldCount = -1
            Case "[DIG_"
                vrmCurHeadType = 10
                vrmOldCount = -1
            Case "[OPTI"
                vrmCurHeadType = 12
            Case "[SPEE"
                vrmCurHeadType = 14
            Case "[HARD"
                vrmCurHeadType = 15
            Case Else
                ' Type 0 marks an unknown header. The message from fncgGetMes(120) is appended
                ' with the full header line, so several unknown headers pile up in vrmErrInfo.
                vrmCurHeadType = 0
                vrmErrOccur = True
                vrmErrInfo = vrmErrInfo + fncgGetMes(120) + " " + vrlLine + vbCrLf
        End Select
        Exit Sub

modParamRoutines_Error:
        ' The return value of fncgDisplayError picks the recovery. 0 re-runs the failing
        ' statement, 1 skips it, 2 leaves this routine and 3 ends the whole program. All the
        ' handlers below follow the same pattern.
        Select Case fncgDisplayError("modParamRoutines:sublNewHeaderLine", vrlLine, False, False, False, False)
            Case 0
                Resume
            Case 1
                Resume Next
            Case 2
                Exit Sub
            Case 3
                End
        End Select
    End Sub

    Private Sub sublFindUnitConfigParam(ByRef vrlLine As String)
        On Error GoTo modParamRoutines_Error

        Dim vrlParamName As String
        Dim vrlParamValue As Double
        Dim vrlCount, vrlStart As Short

        vrlParamName = fnclGetParamName(vrlLine, False)
        vrlParamValue = fnclGetParamValue(vrlLine)

        ' Only a four-character prefix is compared, so names such as SLOTn, SECTIONS and UNITNAME
        ' all match by their start.
        Select Case UCase(Left(vrlParamName, 4))
            Case "SLOT"
                vrlParamValue = fnclGetParamValue(vrlLine)
                ' The slot position is one less than the count number in the line. For example, if
                ' fnclGetCountNum returns 3 and the value is 5, then SlotIndex(2)=5 and Slot(2)
                ' takes the module name of vrgAvailPCBs(5).
                vrlCount = fnclGetCountNum(vrlLine) - 1
                vrgCurUnitConfig.SlotIndex(vrlCount) = CShort(vrlParamValue)
                vrgCurUnitConfig.Slot(vrlCount) = vrgAvailPCBs(vrgCurUnitConfig.SlotIndex(vrlCount)).ModuleName
                ' A slot counts as in use unless the chosen board's module name is exactly "NONE".
                If vrgCurUnitConfig.Slot(vrlCount) = "NONE" Then
                    vrgCurUnitConfig.InUse(vrlCount) = False
                Else
                    vrgCurUnitConfig.InUse(vrlCount) = True
                End If
            Case "SECT"
                vrgCurUnitConfig.NumOfSections = CShort(vrlParamValue)
            Case "UNIT"
                ' The unit name is text, so it cannot come from fnclGetParamValue, which returns a
                ' Double. Everything after the first "=" is taken as it stands; for example,
                ' "UNITNAME=AB=C" gives "AB=C". With no "=", UnitName keeps its old value.
                vrlStart = InStr(vrlLine, "=")
                If vrlStart <> 0 Then vrgCurUnitConfig.UnitName = Right(vrlLine, Len(vrlLine) - vrlStart)
            Case Else
                vrmErrOccur = True
                vrmErrInfo = vrmErrInfo + fncgGetMes(121) + " " + vrlParamName + vbCrLf
        End Select
        Exit Sub

modParamRoutines_Error:
        Select Case fncgDisplayError("modParamRoutines:sublFindUnitConfigParam", vrlLine, False, False, False, False)
            Case 0
                Resume
            Case 1
                Resume Next
            Case 2
                Exit Sub
            Case 3
                End
        End Select
    End Sub

    Private Sub sublFindSectionParam(ByRef vrlLine As String)
        On Error GoTo modParamRoutines_Error

        Dim vrlParamName As String
        Dim vrlParamValue As Double

        vrlParamName = fnclGetParamName(vrlLine, False)
        vrlParamValue = fnclGetParamValue(vrlLine)

        ' Names must match in full, though case is ignored. Every value goes to the section
        ' selected by the last header.
        Select Case UCase(vrlParamName)
            Case "TYP"
                ' CShort rounds to the nearest whole number, with halves going to the even number,
                ' so 2.5 stores 2. A value outside the Short range raises an error that is passed
                ' to the handler.
                vrgCurSections(vrgCurSection).TYP = CShort(vrlParamValue)
            Case "METHODE"
                vrgCurSections(vrgCurSection).METHODE = CShort(vrlParamValue)
            Case "P_SENSOR"
                vrgCurSections(vrgCurSection).P_SENSOR = vrlParamValue
            Case "LOWFLOWCUTOFF"
                vrgCurSections(vrgCurSection).LOWFLOWCUTOFF = vrlParamValue
            Case "LOWLEVELCUTOFF"
                vrgCurSections(vrgCurSection).LOWLEVELCUTOFF = vrlParamValue
            Case "MIDSECTION_KR"
                vrgCurSections(vrgCurSection).MIDSECTION_KR = vrlParamValue
            Case "MEANSECTION_KR"
                vrgCurSections(vrgCurSection).MEANSECTION_KR = vrlParamValue
            Case "MEANSECTION_KS"
                vrgCurSections(vrgCurSection).MEANSECTION_KS = vrlParamValue
            Case "SPLINE_KR"
                vrgCurSections(vrgCurSection).SPLINE_KR = vrlParamValue
            Case "SPLINE_CORR"
                vrgCurSections(vrgCurSection).SPLINE_CORR = CShort(vrlParamValue)
            Case "TEMP_OFFSET"
                vrgCurSections(vrgCurSection).TEMP_OFFSET = vrlParamValue
            Case "BURNOUT"
                vrgCurSections(vrgCurSection).BURNOUT = vrlParamValue
            Case "SQMIN"
                vrgCurSections(vrgCurSection).SQMIN = vrlParamValue
            Case "VF_MIN"
                vrgCurSections(vrgCurSection).VF_MIN = vrlParamValue
            Case "VF_MAX"
                vrgCurSections(vrgCurSection).VF_MAX = vrlParamValue
            Case "MIN_GOOD_PATH"
                vrgCurSections(vrgCurSection).MIN_GOOD_PATH = CShort(vrlParamValue)
            Case "PIPE_SWITCH_OFF"
                vrgCurSections(vrgCurSection).PIPE_SWITCH_OFF = vrlParamValue
            Case "PATHSUBSTITUTION"
                vrgCurSections(vrgCurSection).PATHSUBSTITUTION = CShort(vrlParamValue)
            Case Else                'error:parameter not known
                vrmErrOccur = True
                vrmErrInfo = vrmErrInfo + fncgGetMes(121) + " " + vrlParamName + vbCrLf
        End Select
        Exit Sub

modParamRoutines_Error:
        Select Case fncgDisplayError("modParamRoutines:sublFindSectionParam", vrlLine, False, False, False, False)
            Case 0
                Resume
            Case 1
                Resume Next
            Case 2
                Exit Sub
            Case 3
                End
        End Select
    End Sub

    Private Sub sublFindManningParam(ByRef vrlLine As String)
        On Error GoTo modParamRoutines_Error

        Dim vrlParamName As String          'contains Manmning Parameter Name
        Dim vrlParamValue As Double         'contains Manning Parameter Value
        Dim vrlFlowElev As Short            'number of FLOW_ELEV to be identified

        vrlParamName = fnclGetParamName(vrlLine, False)
        vrlParamValue = fnclGetParamValue(vrlLine)

        ' Only the first two letters pick the branch. Any name starting with FA other than
        ' FACTOR_N is stored as FACTOR_S.
        Select Case UCase(Left(vrlParamName, 2))
            Case "EN"
                vrgCurSections(vrgCurSection).MANNINGS.M_ENABLED = CShort(vrlParamValue)
            Case "FA"
                If UCase(vrlParamName) = "FACTOR_N" Then
                    vrgCurSections(vrgCurSection).MANNINGS.FACTOR_N = vrlParamValue
                Else
                    vrgCurSections(vrgCurSection).MANNINGS.FACTOR_S = vrlParamValue
                End If
            Case "CO"
                ' The point count must be read before any H_ or Q_ point, because it is used to
                ' place them. If it is still 0, H_01 gives index -1.
                vrgCurSections(vrgCurSection).MANNINGS.FLOW_ELEV_COUNT = CShort(vrlParamValue)
            Case "H_"
                If UCase(vrlParamName) = "H_MAX" Then
                    vrgCurSections(vrgCurSection).MANNINGS.H_MAX = vrlParamValue
                Else
                    ' The point number comes from the last two characters. As the writer puts the
                    ' table out from the last index down, "H_01" of COUNT 3 is stored at index 2.
                    ' "H_7" gives "_7", which Val reads as 0.
                    vrlFlowElev = CShort(Val(Right(vrlParamName, 2)))
                    If vrlFlowElev > 0 Then
                        vrgCurSections(vrgCurSection).MANNINGS.FLOW_ELEVATIONS(vrgCurSections(vrgCurSection).MANNINGS.FLOW_ELEV_COUNT - vrlFlowElev).H = vrlParamValue
                    End If
                End If
            Case "Q_"
                ' Q_ points use the same reversed placement as H_ points; with COUNT 3, Q_03 lands
                ' at index 0 and Q_01 at index 2.
                vrlFlowElev = CShort(Val(Right(vrlParamName, 2)))                   'count identification
                If vrlFlowElev > 0 Then                                             'valid count ?
                    vrgCurSections(vrgCurSection).MANNINGS.FLOW_ELEVATIONS(vrgCurSections(vrgCurSection).MANNINGS.FLOW_ELEV_COUNT - vrlFlowElev).Q = vrlParamValue
                End If
            Case Else
                vrmErrOccur = True
                vrmErrInfo = vrmErrInfo + fncgGetMes(122) + " " + vrlParamName + vbCrLf
        End Select
        Exit Sub

modParamRoutines_Error:
        Select Case fncgDisplayError("modParamRoutines:sublFindManningParam", vrlLine, False, False, False, False)
            Case 0
                Resume
            Case 1
                Resume Next
            Case 2
                Exit Sub
            Case 3
                End
        End Select
    End Sub

    Private Sub sublFindMediumParam(ByRef vrlLine As String)
        On Error GoTo modParamRoutines_Error

        Dim vrlParamName As String
        Dim vrlParamValue As Double

        vrlParamName = fnclGetParamName(vrlLine, False)
        vrlParamValue = fnclGetParamValue(vrlLine)

        ' TYP here is the medium type, which is kept apart from the section TYP read by
        ' sublFindSectionParam.
        Select Case UCase(vrlParamName)
            Case "TYP"
                vrgCurSections(vrgCurSection).MEDIUM.TYP = CShort(vrlParamValue)
            Case "VSL"
                vrgCurSections(vrgCurSection).MEDIUM.VSL = vrlParamValue
            Case "VISC"
                vrgCurSections(vrgCurSection).MEDIUM.VISC = vrlParamValue
            Case "VSL_MIN"
                ' VSL_MIN and VSL_MAX are stored on the section itself, not inside MEDIUM, even
                ' though they come under the medium header.
                vrgCurSections(vrgCurSection).VSL_MIN = vrlParamValue
            Case "VSL_MAX"
                vrgCurSections(vrgCurSection).VSL_MAX = vrlParamValue
            Case Else
                vrmErrOccur = True
                vrmErrInfo = vrmErrInfo + fncgGetMes(123) + " " + vrlParamName + vbCrLf
        End Select
        Exit Sub

modParamRoutines_Error:
        Select Case fncgDisplayError("modParamRoutines:sublFindMediumParam", vrlLine, False, False, False, False)
            Case 0
                Resume
            Case 1
                Resume Next
            Case 2
                Exit Sub
            Case 3
                End
        End Select
    End Sub

    Private Sub sublFindOptionsParam(ByRef vrlLine As String)
        On Error GoTo modParamRoutines_Error

        Dim vrlParamName As String
        Dim vrlParamValue As Double

        vrlParamName = fnclGetParamName(vrlLine, False)
        vrlParamValue = fnclGetParamValue(vrlLine)

        Select Case UCase(vrlParamName)
            Case "WRITETRENDS"
                ' WRITETRENDS always goes to section 0, whatever section is current.
                vrgCurSections(0).WRITETRENDS = vrlParamValue
            Case "FASTI2C"
                ' These options are not parsed into fields. The raw line is appended with a line
                ' break, so the OPTIONS text keeps them in file order, including any repeats.
                vrgOPTIONSParam.OPTIONS &= vrlLine & vbCrLf
            Case "CHECK_DIFF"
                vrgOPTIONSParam.OPTIONS &= vrlLine & vbCrLf
            Case "CHECK_K2"
                vrgOPTIONSParam.OPTIONS &= vrlLine & vbCrLf
            Case Else
                vrmErrOccur = True
                vrmErrInfo = vrmErrInfo + fncgGetMes(124) + " " + vrlParamName + vbCrLf
        End Select
        Exit Sub

modParamRoutines_Error:
        Select Case fncgDisplayError("modParamRoutines:sublFindOptionParam", vrlLine, False, False, False, False)
            Case 0
                Resume
            Case 1
                Resume Next
            Case 2
                Exit Sub
            Case 3
                End
        End Select
    End Sub

End Module
