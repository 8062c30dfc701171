' Parses single parameter lines into the current section record in vrgCurSections: path settings
' go into PATHS, analog output settings into AOUTPUTS and digital output settings into DOUTPUTS.
' Each routine first checks the line's five-character prefix. It then takes the parameter name,
' numeric value and item number from the line through fnclGetParamRightPart, fnclGetParamValue and
' fnclGetCountNum, and stores the value in the field matching the name. Module state carries over
' from line to line: the current path index, the current output slots with their last item
' numbers, and the vrmNoOut flag set by an output COUNT line. Unknown prefixes or names do not
' stop parsing; they set vrmErrOccur and add a message to vrmErrInfo.
Option Strict Off
Option Explicit On
Partial Module modParamRoutines

    Private Sub sublFindPathParam(ByRef vrlLine As String)
        On Error GoTo PROC_ERR

        Dim vrlValue As Double
        Dim vrlValue2 As Short
        Dim vrlSIGNAL As String
        Dim vrlCurPath As Short
        Dim vrlParam As String
        ' Only the first five characters decide the line kind, compared without regard to case. A
        ' COUNT line is ignored here because PathCOUNT is rebuilt from the in-use flags instead.
        ' Any prefix other than PATH_ is recorded as an error.
        Select Case UCase(Left(vrlLine, 5))
            Case "COUNT"
                GoTo PROC_EXIT
            Case "PATH_"
            Case Else
                vrmErrOccur = True
                vrmErrInfo = vrmErrInfo & fncgGetMes(130) & " " & vrlLine & vbNewLine
                GoTo PROC_EXIT
        End Select

        vrlParam = fnclGetParamRightPart(vrlLine)
        vrlValue = fnclGetParamValue(vrlLine)
        ' The item number in the line is one-based and the slot index zero-based, so a count
        ' number of 3 selects PATHS(2).
        vrlCurPath = CShort(fnclGetCountNum(vrlLine) - 1)
        ' Slot bookkeeping runs only when the index differs from the previous line, so consecutive
        ' lines for one path cause a single recount. The new slot is marked in use before the
        ' recount so that it is included; for example, slots 0 and 1 already in use and a first
        ' line for slot 2 give PathCOUNT 3.
        If Not vrmCurPath = vrlCurPath Then
            vrmCurPath = vrlCurPath
            vrgCurSections(vrgCurSection).PATHS(vrmCurPath).PathInUse = 1
            vrgCurSections(vrgCurSection).PathCOUNT = 0
            ' The loop reuses vrlCurPath as its counter, which is why the rest of the method
            ' indexes with vrmCurPath. It reads slots 0 to 15, so PATHS must hold at least sixteen
            ' entries or the error handler is reached.
            For vrlCurPath = 0 To 15
                If vrgCurSections(vrgCurSection).PATHS(vrlCurPath).PathInUse = 1 Then
                    vrgCurSections(vrgCurSection).PathCOUNT = vrgCurSections(vrgCurSection).PathCOUNT + 1
                End If
            Next vrlCurPath
        End If
        Select Case UCase(vrlParam)
            Case "INP"
                ' CShort turns the Double into a whole number; a value outside the Short range
                ' raises an error that goes to PROC_ERR.
                vrgCurSections(vrgCurSection).PATHS(vrmCurPath).PathNUM = CShort(vrlValue)
                'ATTENTIONPathInUse and PathCount must be incremented
                If vrlValue = 0 Then
                    vrgCurSections(vrgCurSection).PATHS(vrmCurPath).PathInUse = 0
                    ' An INP of zero releases this slot and takes it out of PathCOUNT. The current
                    ' index stays, so further lines for this path do not mark it in use again.
                    ' For example, four paths in use and path index 1 with INP 0 leaves PathCOUNT at 3.
                    vrgCurSections(vrgCurSection).PathCOUNT = vrgCurSections(vrgCurSection).PathCOUNT - 1S
                Else
                    vrgCurSections(vrgCurSection).PATHS(vrmCurPath).PathInUse = 1
                End If
            Case "LEVEL"
                vrgCurSections(vrgCurSection).PATHS(vrmCurPath).PathLEVEL = vrlValue
            Case "DISTANCE"
                vrgCurSections(vrgCurSection).PATHS(vrmCurPath).PathDISTANCE = vrlValue
            Case "ANGLE"
                vrgCurSections(vrgCurSection).PATHS(vrmCurPath).PathANGLE = vrlValue
            Case "DELAY_US"
                vrgCurSections(vrgCurSection).PATHS(vrmCurPath).PathDELAY_US = vrlValue
            Case "SIGNAL"
                ' The signal setting is stored as the text form of the parsed number, not as the
                ' raw right-hand text of the line.
                vrlSIGNAL = vrlValue.ToString
                vrgCurSections(vrgCurSection).PATHS(vrmCurPath).PathSIGNAL = vrlSIGNAL
            Case "FREQUENCY"
                vrgCurSections(vrgCurSection).PATHS(vrmCurPath).PathFREQUENCY = vrlValue
            Case "FILTER_LOW"
                vrgCurSections(vrgCurSection).PATHS(vrmCurPath).PathFILTER_LOW = vrlValue
            Case "FILTER_HIGH"
                vrgCurSections(vrgCurSection).PATHS(vrmCurPath).PathFILTER_HIGH = vrlValue
            Case "INVERS"
                vrgCurSections(vrgCurSection).PATHS(vrmCurPath).PathINVERS = vrlValue
            Case "DT_OFFSET_NS"
                vrgCurSections(vrgCurSection).PATHS(vrmCurPath).PathDT_OFFSET_NS = vrlValue
            Case "GAIN"
                vrgCurSections(vrgCurSection).PATHS(vrmCurPath).PathGAIN = vrlValue
            Case "GAIN_MAX"
                vrgCurSections(vrgCurSection).PATHS(vrmCurPath).PathMaxGain = vrlValue
            Case "AGC"
                vrgCurSections(vrgCurSection).PATHS(vrmCurPath).PathAGC = vrlValue
            Case "ADC"
                vrgCurSections(vrgCurSection).PATHS(vrmCurPath).PathADC = vrlValue
            Case "CQMIN"
                vrgCurSections(vrgCurSection).PATHS(vrmCurPath).PathCQMIN = vrlValue
            Case "SIGNAL_MIN"
                vrgCurSections(vrgCurSection).PATHS(vrmCurPath).PathSIGNAL_MIN = vrlValue
            Case "SIGNAL_MAX"
                vrgCurSections(vrgCurSection).PATHS(vrmCurPath).PathSIGNAL_MAX = vrlValue
            Case "AUTOWINDOW"
                vrgCurSections(vrgCurSection).PATHS(vrmCurPath).PathAUTOWINDOW = vrlValue
            Case "CALFACTOR"
                vrgCurSections(vrgCurSection).PATHS(vrmCurPath).PathCALFACTOR = vrlValue
            Case "SAMPLES"
                vrgCurSections(vrgCurSection).PATHS(vrmCurPath).PathSamples = vrlValue
            Case "SENSORTYPE"
                vrgCurSections(vrgCurSection).PATHS(vrmCurPath).PathSensorType = vrlValue
            Case "WEIGHT"
                vrgCurSections(vrgCurSection).PATHS(vrmCurPath).PathWEIGHT = vrlValue
            Case "PATH_RATIO"
                vrgCurSections(vrgCurSection).PATHS(vrmCurPath).PathRATIO = vrlValue
            Case "CUTOFF_ENABLE"
                vrgCurSections(vrgCurSection).PATHS(vrmCurPath).PathCutOffEnable = vrlValue
            Case "CUTOFF_TRIGGER"
                vrgCurSections(vrgCurSection).PATHS(vrmCurPath).PathCutOffTrigger = vrlValue
            Case "CUTOFF_BEFORE_TRIGGER"
                vrgCurSections(vrgCurSection).PATHS(vrmCurPath).PathCutOffBeforeTrigger = vrlValue
            Case "CUTOFF_AFTER_TRIGGER"
                vrgCurSections(vrgCurSection).PATHS(vrmCurPath).PathCutOffAfterTrigger = vrlValue
            Case "CUTOFF_FILTER"
                vrgCurSections(vrgCurSection).PATHS(vrmCurPath).PathCutOffFilter = vrlValue

            ' A PATH_ line with an unknown name is logged with the parameter name only, while a
            ' bad prefix logs the whole line. The slot bookkeeping above has already run by this
            ' point.
            Case Else
                vrmErrOccur = True
                vrmErrInfo = vrmErrInfo & fncgGetMes(130) & " " & vrlParam & vbNewLine
        End Select
PROC_EXIT:
        On Error GoTo 0
        Exit Sub
PROC_ERR:
        ' The value returned by fncgDisplayError selects the recovery: 0 retries the failing
        ' statement, 1 continues after it, 2 leaves this routine, and 3 ends the whole program.
        ' The two output routines below use the same mapping.
        Select Case fncgDisplayError("modParamRoutines:sublFindPathParam", vrlLine, False, False, False, False)
            Case 0
                Resume
            Case 1
                Resume Next
            Case 2
                Exit Sub
            Case 3
                End
        End Select
        On Error GoTo 0
    End Sub
    Private Sub sublFindAOutParam(ByRef vrlLine As String)
        On Error GoTo PROC_ERR

        Dim vrlValue As Double
        Dim vrlValue2 As Short
        Dim vrlParam As String
        ' A COUNT line only sets the vrmNoOut flag and never stores an output. A count of zero
        ' also clears AOutCOUNT, and any non-zero count clears the flag, whatever its size.
        Select Case UCase(Left(vrlLine, 5))
            Case "COUNT"
                vrlValue = fnclGetParamValue(vrlLine)
                If vrlValue = 0 Then
                    vrmNoOut = 1
                    vrgCurSections(vrgCurSection).AOutCOUNT = 0
                Else
                    vrmNoOut = 0
                End If
                GoTo PROC_EXIT
            Case "ANA_O"
            Case Else
                vrmErrOccur = True
                vrmErrInfo = vrmErrInfo & fncgGetMes(131) & " " & vrlLine & vbNewLine
                GoTo PROC_EXIT
        End Select
        ' While vrmNoOut is set, ANA_O lines are skipped without an error. The flag is shared with
        ' sublFindDOutParam, so a digital COUNT line changes whether analog lines are read, and
        ' the reverse.
        If Not vrmNoOut = 0 Then GoTo PROC_EXIT
        vrlParam = fnclGetParamRightPart(vrlLine)
        vrlValue = fnclGetParamValue(vrlLine)
        vrlValue2 = CShort(fnclGetCountNum(vrlLine) - 1)
        If Not vrmCurAOutNum = vrlValue2 Then
            ' The slot moves on by exactly one whenever the line's number differs from the one
            ' before; it does not jump to the line's number. Output lines must therefore arrive
            ' grouped per output. A line for output 5 right after output 2 still fills the next
            ' slot, and a slot released by OUT=0 is taken again.
            vrmCurAOutNum = vrlValue2
            ' The slot advances when none has been chosen yet (a negative index) or when the
            ' current one is in use. With vrmCurAOut at -1, the first output gets slot 0 and
            ' AOutCOUNT becomes 1.
            If vrmCurAOut < 0 OrElse vrgCurSections(vrgCurSection).AOUTPUTS(vrmCurAOut).AOutInUse = 1 Then vrmCurAOut = vrmCurAOut + 1S
            vrgCurSections(vrgCurSection).AOUTPUTS(vrmCurAOut).AOutInUse = 1
            vrgCurSections(vrgCurSection).AOutCOUNT = vrmCurAOut + 1S
        End If
        Select Case UCase(vrlParam)
            Case "OUT"
                vrgCurSections(vrgCurSection).AOUTPUTS(vrmCurAOut).AOutNum = CShort(vrlValue)
                ' An OUT of zero frees the slot and sets AOutCOUNT to the slot index, which drops
                ' this slot from the count; for example, slot 2 with OUT=0 leaves AOutCOUNT at 2.
                ' A later non-zero OUT on the same slot marks it in use again but leaves AOutCOUNT
                ' as set here.
                If vrlValue = 0 Then
                    vrgCurSections(vrgCurSection).AOUTPUTS(vrmCurAOut).AOutInUse = 0
                    vrgCurSections(vrgCurSection).AOutCOUNT = vrmCurAOut
                Else
                    vrgCurSections(vrgCurSection).AOUTPUTS(vrmCurAOut).AOutInUse = 1
                End If
            Case "TYP"
                ' TYP, like OUT, goes through CShort; the other settings keep the full Double
                ' value.
                vrgCurSections(vrgCurSection).AOUTPUTS(vrmCurAOut).AOutTYP = CShort(vrlValue)
            Case "MIN"
                vrgCurSections(vrgCurSection).AOUTPUTS(vrmCurAOut).AOutMIN = vrlValue
            Case "MAX"
                vrgCurSections(vrgCurSection).AOUTPUTS(vrmCurAOut).AOutMAX = vrlValue
            Case "ERR"
                vrgCurSections(vrgCurSection).AOUTPUTS(vrmCurAOut).AOutERR = vrlValue
            Case Else
                vrmErrOccur = True
                vrmErrInfo = vrmErrInfo & fncgGetMes(131) & " " & vrlParam & vbNewLine
        End Select
PROC_EXIT:
        On Error GoTo 0
        Exit Sub
PROC_ERR:
        Select Case fncgDisplayError("modParamRoutines:sublFindAOutParam", vrlLine, False, False, False, False)
            Case 0
                Resume
            Case 1
                Resume Next
            Case 2
                Exit Sub
            Case 3
                End
        End Select
        On Error GoTo 0
    End Sub

    Private Sub sublFindDOutParam(ByRef vrlLine As String)
        On Error GoTo PROC_ERR

        Dim vrlValue As Double
        Dim vrlValue2 As Short
        Dim vrlParam As String
        ' Uses the same prefix scheme as the analog routine, with DIG_O lines. A COUNT of zero
        ' clears DOutCOUNT and sets the shared vrmNoOut flag.
        Select Case UCase(Left(vrlLine, 5))
            Case "COUNT"
                vrlValue = fnclGetParamValue(vrlLine)
                If vrlValue = 0 Then
                    vrmNoOut = 1
                    vrgCurSections(vrgCurSection).DOutCOUNT = 0
                Else
                    vrmNoOut = 0
                End If
                GoTo PROC_EXIT
            Case "DIG_O"
            Case Else
                vrmErrOccur = True
                vrmErrInfo = vrmErrInfo & fncgGetMes(132) & " " & vrlLine & vbNewLine
                GoTo PROC_EXIT
        End Select

        If Not vrmNoOut = 0 Then GoTo PROC_EXIT
        vrlParam = fnclGetParamRightPart(vrlLine)
        vrlValue = fnclGetParamValue(vrlLine)
        vrlValue2 = CShort(fnclGetCountNum(vrlLine) - 1)
        ' Slot selection follows the analog rule. The slot moves on by one when the item number
        ' changes and the current slot is in use or none is chosen yet, so lines must arrive
        ' grouped per output.
        If Not vrmCurDOutNum = vrlValue2 Then
            vrmCurDOutNum = vrlValue2
            If vrmCurDOut < 0 OrElse vrgCurSections(vrgCurSection).DOUTPUTS(vrmCurDOut).DOutInUse = 1 Then vrmCurDOut = vrmCurDOut + 1S
            vrgCurSections(vrgCurSection).DOUTPUTS(vrmCurDOut).DOutInUse = 1
            vrgCurSections(vrgCurSection).DOutCOUNT = vrmCurDOut + 1S
        End If
        Select Case UCase(vrlParam)
            Case "OUT"
                vrgCurSections(vrgCurSection).DOUTPUTS(vrmCurDOut).DOutNum = CShort(vrlValue)
                If vrlValue = 0 Then
                    vrgCurSections(vrgCurSection).DOUTPUTS(vrmCurDOut).DOutInUse = 0
                    vrgCurSections(vrgCurSection).DOutCOUNT = vrmCurDOut
                Else
                    vrgCurSections(vrgCurSection).DOUTPUTS(vrmCurDOut).DOutInUse = 1
                    ' Here a non-zero OUT also resets DOutCOUNT, so a slot first cleared by OUT=0
                    ' and later given a number again is counted once more; for slot 1 the count
                    ' goes from 1 back to 2.
                    vrgCurSections(vrgCurSection).DOutCOUNT = vrmCurDOut + 1S
                End If
            Case "TYP"
                vrgCurSections(vrgCurSection).DOUTPUTS(vrmCurDOut).DOutTYP = CShort(vrlValue)
            Case "MIN"
                vrgCurSections(vrgCurSection).DOUTPUTS(vrmCurDOut).DOutMIN = vrlValue
            Case "MAX"
                vrgCurSections(vrgCurSection).DOUTPUTS(vrmCurDOut).DOutMAX = vrlValue
            Case "TOT"
                vrgCurSections(vrgCurSection).DOUTPUTS(vrmCurDOut).DOutTOT = vrlValue
            Case "INV"
                vrgCurSections(vrgCurSection).DOUTPUTS(vrmCurDOut).DOutINV = vrlValue
            Case "PULSE_LENGTH"
                vrgCurSections(vrgCurSection).DOUTPUTS(vrmCurDOut).DOutPulseLen = vrlValue
            Case "MINFREQ"
                vrgCurSections(vrgCurSection).DOUTPUTS(vrmCurDOut).DOutMINFREQ = vrlValue
            Case "MAXFREQ"
                vrgCurSections(vrgCurSection).DOUTPUTS(vrmCurDOut).DOutMAXFREQ = vrlValue
            ' Unknown names are logged under message 132 with the parameter name, while a bad
            ' prefix logs the whole line.
            Case Else
                vrmErrOccur = True
                vrmErrInfo = vrmErrInfo & fncgGetMes(132) & " " & vrlParam & vbNewLine
        End Select
PROC_EXIT:
        On Error GoTo 0
        Exit Sub
PROC_ERR:
        ' Errors here, such as a slot index past the end of DOUTPUTS when more outputs arrive than
        ' it holds, reach the same recovery choice as in the path routine.
        Select Case fncgDisplayError("modParamRoutines:sublFindDOutParam", vrlLine, False, False, False, False)
            Case 0
                Resume
            Case 1
                Resume Next
            Case 2
                Exit Sub
            Case 3
                End
        End Select
        On Error GoTo 0
    End Sub

End Module
