' Writes parameter sections to an open output file as "[NAME]" header lines followed by KEY=value
' lines, and loads such a file back into the global section array. The writers build two-digit
' zero-padded key numbers with fnclMakeNumString, format values with fnclAddAndPrint and send
' every line through fnclPrintParamLine, which writes to vrmFileNum only while vrmOutputIsOpen is
' set. The loader resets the section arrays, reads the file one character at a time, cuts it into
' lines at CR or LF and hands each line to sublDisAssembleLine. That routine routes non-header
' lines by vrmCurHeadType. The speed parser keeps its input cursor in vrmCurInp and vrmNoInp
' across lines, so the order of keys within a section matters.
Imports Microsoft.VisualBasic.Compatibility

Partial Module modParamRoutines
    ''' <summary>
    ''' Writes the block "[DIG_OUT_nn]" for one section, numbered from one, so section 0 gives
    ''' "[DIG_OUT_01]". For every output number from 1 to vrgNumOfDOUTsIO it writes seven keys. They
    ''' come from the configured output with that DOutNum, or are all 0 when no output has that
    ''' number, so the file always lists every output number.
    ''' </summary>
    Private Function fnclWriteDOut(ByRef vrlSectionNum As Short) As Boolean
        Dim vrlString As String
        Dim vrlValue As String
        Dim vrlNumString As String
        Dim vrlCount As Short
        Dim vrlIndex As Short

        Dim vrlNum As Short
        Dim vrlDigits As Short

        vrlNum = vrlSectionNum + 1
        vrlDigits = 2
        vrlNumString = fnclMakeNumString(vrlNum, vrlDigits)
        vrlString = fnclMakeHeader("DIG_OUT_" + vrlNumString)
        Call fnclPrintParamLine(vrlString)
        vrlString = ""
        Call fnclPrintParamLine(vrlString)
        For vrlIndex = 0 To vrgNumOfDOUTsIO - 1
            ' Linear search of the section's configured outputs. The first entry whose DOutNum
            ' matches is written and the GoTo skips the rest of the search.
            For vrlCount = 0 To vrgCurSections(vrlSectionNum).DOutCOUNT - 1
                If vrgCurSections(vrlSectionNum).DOUTPUTS(vrlCount).DOutNum = vrlIndex + 1 Then
                    With vrgCurSections(vrlSectionNum).DOUTPUTS(vrlCount)
                        vrlNum = vrlIndex + 1
                        vrlDigits = 2
                        vrlNumString = fnclMakeNumString(vrlNum, vrlDigits)
                        ' vrlString and vrlValue swap roles from pair to pair. Only the argument
                        ' order matters: fnclAddAndPrint always takes the key first and the value
                        ' second.
                        vrlString = "DIG_OUT_" + vrlNumString + "_OUT"
                        vrlValue = Str(.DOutNum)
                        Call fnclAddAndPrint(vrlString, vrlValue)
                        vrlValue = "DIG_OUT_" + vrlNumString + "_TYP"
                        vrlString = Str(.DOutTYP)
                        Call fnclAddAndPrint(vrlValue, vrlString)
                        vrlString = "DIG_OUT_" + vrlNumString + "_MIN"
                        vrlValue = Str(.DOutMIN)
                        Call fnclAddAndPrint(vrlString, vrlValue)
                        vrlValue = "DIG_OUT_" + vrlNumString + "_MAX"
                        vrlString = Str(.DOutMAX)
                        Call fnclAddAndPrint(vrlValue, vrlString)
                        vrlString = "DIG_OUT_" + vrlNumString + "_TOT"
                        vrlValue = Str(.DOutTOT)
                        Call fnclAddAndPrint(vrlString, vrlValue)
                        vrlValue = "DIG_OUT_" + vrlNumString + "_INV"
                        vrlString = Str(.DOutINV)
                        Call fnclAddAndPrint(vrlValue, vrlString)
                        vrlString = "DIG_OUT_" + vrlNumString + "_PULSE_LENGTH"
                        vrlValue = Str(.DOutPulseLen)
                        Call fnclAddAndPrint(vrlString, vrlValue)
                        ' Jumps past the zero block, but still reaches the blank separator line at
                        ' RNext1.
                        GoTo RNext1
                    End With
                End If
            Next vrlCount
            ' Reached only when no configured output carries this number. It writes the same seven
            ' keys with value 0.
            vrlNum = vrlIndex + 1
            vrlDigits = 2
            vrlNumString = fnclMakeNumString(vrlNum, vrlDigits)
            vrlValue = "DIG_OUT_" + vrlNumString + "_OUT"
            vrlString = Str(0)
            Call fnclAddAndPrint(vrlValue, vrlString)
            vrlString = "DIG_OUT_" + vrlNumString + "_TYP"
            vrlValue = Str(0)
            Call fnclAddAndPrint(vrlString, vrlValue)
            vrlValue = "DIG_OUT_" + vrlNumString + "_MIN"
            vrlString = Str(0)
            Call fnclAddAndPrint(vrlValue, vrlString)
            vrlString = "DIG_OUT_" + vrlNumString + "_MAX"
            vrlValue = Str(0)
            Call fnclAddAndPrint(vrlString, vrlValue)
            vrlValue = "DIG_OUT_" + vrlNumString + "_TOT"
            vrlString = Str(0)
            Call fnclAddAndPrint(vrlValue, vrlString)
            vrlString = "DIG_OUT_" + vrlNumString + "_INV"
            vrlValue = Str(0)
            Call fnclAddAndPrint(vrlString, vrlValue)
            vrlValue = "DIG_OUT_" + vrlNumString + "_PULSE_LENGTH"
            vrlString = Str(0)
            Call fnclAddAndPrint(vrlValue, vrlString)
RNext1:
            ' Each output's key group is followed by one empty line.
            vrlString = ""
            Call fnclPrintParamLine(vrlString)
        Next vrlIndex
    End Function

    ''' <summary>
    ''' Writes "[HARDWARE]" with the single key TYP taken from vrgHardware, then an empty line.
    ''' sublFindHardwareParam reads this key back.
    ''' </summary>
    Private Function fnclWriteHardware() As Boolean
        Dim vrlString As String
        Dim vrlValue As String

        vrlString = fnclMakeHeader("HARDWARE")
        Call fnclPrintParamLine(vrlString)
        With vrgHardware
            vrlString = "TYP"
            vrlValue = Str(.TYP)
            Call fnclAddAndPrint(vrlString, vrlValue)
            vrlValue = ""
            Call fnclPrintParamLine(vrlValue)
        End With
    End Function

    ''' <summary>
    ''' Writes "[GEOMETRY_nn]" for one section with TYP=E_TYP. It then writes either a diameter or a
    ''' list of level/distance pairs, depending on the combination of the section's TYP and E_TYP.
    ''' </summary>
    Private Function fnclWriteGeometry(ByRef vrlSectionNum As Short) As Boolean
        Dim vrlString As String
        Dim vrlValue As String
        Dim vrlNumString As String
        Dim vrlIndex As Short

        Dim vrlNum As Short
        Dim vrlDigits As Short

        Dim vrlUniformType As Short

        vrlNum = vrlSectionNum + 1
        vrlDigits = 2

        vrlNumString = fnclMakeNumString(vrlNum, vrlDigits)
        vrlString = fnclMakeHeader("GEOMETRY_" + vrlNumString)
        Call fnclPrintParamLine(vrlString)
        vrlString = "TYP"
        vrlValue = Str(vrgCurSections(vrlSectionNum).E_TYP)
        Call fnclAddAndPrint(vrlString, vrlValue)
        ' Only the result 2 changes the output, and it comes only from TYP 2 or 3 with E_TYP 1.
        ' The results 0, 1 and 3 all take the elevation-list branch, so TYP 1 with E_TYP 1 (result
        ' 3) still writes levels.
        Select Case vrgCurSections(vrlSectionNum).TYP
            Case 1
                Select Case vrgCurSections(vrlSectionNum).E_TYP
                    Case 1
                        vrlUniformType = 3
                    Case 2
                        vrlUniformType = 1
                    Case 3
                        vrlUniformType = 1
                    Case Else
                        vrlUniformType = 0
                End Select
            Case 2
                Select Case vrgCurSections(vrlSectionNum).E_TYP
                    Case 1
                        vrlUniformType = 2
                    Case 2
                        vrlUniformType = 1
                    Case 3
                        vrlUniformType = 1
                    Case Else
                        vrlUniformType = 0
                End Select
            Case 3
                Select Case vrgCurSections(vrlSectionNum).E_TYP
                    Case 1
                        vrlUniformType = 2
                    Case 2
                        vrlUniformType = 1
                    Case 3
                        vrlUniformType = 1
                    Case Else
                        vrlUniformType = 0
                End Select
            Case Else
                vrlUniformType = 0
        End Select

        If vrlUniformType = 2 Then
            ' Diameter form: COUNT is written as 0 and only DIAMETER follows.
            vrlString = "COUNT"
            vrlValue = Str(0)

            Call fnclAddAndPrint(vrlString, vrlValue)
            vrlNum = 1
            vrlDigits = 2
            vrlNumString = fnclMakeNumString(vrlNum, vrlDigits)
            vrlValue = "DIAMETER"
            vrlString = Str(vrgCurSections(vrlSectionNum).E_DIAMETER)
            Call fnclAddAndPrint(vrlValue, vrlString)
        Else
            vrlString = "COUNT"
            vrlValue = Str(vrgCurSections(vrlSectionNum).E_COUNT)
            Call fnclAddAndPrint(vrlString, vrlValue)
            With vrgCurSections(vrlSectionNum)
                vrlNum = 1
                ' Walks ELEVATIONS from the last entry to the first while numbering from 01. With
                ' E_COUNT 3, ELEVATIONS(2) becomes LEVEL_01/DISTANCE_01 and ELEVATIONS(0) becomes
                ' LEVEL_03/DISTANCE_03. With E_COUNT 0 only COUNT= 0 is written.
                For vrlIndex = vrgCurSections(vrlSectionNum).E_COUNT - 1 To 0 Step -1
                    With .ELEVATIONS(vrlIndex)
                        vrlDigits = 2
                        vrlNumString = fnclMakeNumString(vrlNum, vrlDigits)
                        vrlValue = "LEVEL_" + vrlNumString
                        vrlString = Str(.Elevation)
                        Call fnclAddAndPrint(vrlValue, vrlString)
                        vrlString = "DISTANCE_" + vrlNumString
                        vrlValue = Str(.WidthOnElevation)
                        Call fnclAddAndPrint(vrlString, vrlValue)
                    End With
                    vrlNum = vrlNum + 1
                Next vrlIndex
            End With
        End If
    End Function
    'converts a number to a string, with vrlNumOfDigits alwars
    Private Function fnclMakeNumString(ByRef vrlNumber As Short, ByRef vrlNumOfDigits As Short) As String
        ' Str puts a leading space before non-negative numbers, and Trim removes it. Padding adds
        ' zeros on the left only up to vrlNumOfDigits and never truncates: 7 with 2 digits gives
        ' "07", and 123 with 2 digits stays "123".
        fnclMakeNumString = Trim(Str(vrlNumber))
        If Len(fnclMakeNumString) < vrlNumOfDigits Then fnclMakeNumString = New String("0", vrlNumOfDigits - Len(fnclMakeNumString)) + fnclMakeNumString
    End Function
    'converts a string to a valid header string, e.g "BL_" to "[BL]"
    Private Function fnclMakeHeader(ByRef vrlString As String) As String
        fnclMakeHeader = "[" + vrlString + "]"
    End Function
    'adds two strings with a = between and prints the output
    Private Function fnclAddAndPrint(ByRef vrlLeftString As String, ByRef vrlValue As String) As Boolean
        ' Str writes fractions without a leading zero, so " .5" is trimmed to ".5" and then
        ' becomes "0.5". vrlValue is ByRef, so the caller's variable receives the trimmed and
        ' patched text.
        vrlValue = Trim(vrlValue)
        If Left(vrlValue, 1) = "." Then
            vrlValue = "0" + vrlValue
        ElseIf Left(vrlValue, 2) = "-." Then
            ' Drops the minus sign and puts back "-0": "-.25" becomes ".25" and then "-0.25".
            vrlValue = "-0" + Right(vrlValue, Len(vrlValue) - 1)
        End If
        Call fnclPrintParamLine(vrlLeftString + "=" + vrlValue)
    End Function
    'prints a string using the global varibale vrmFileNum as number of file out
    Private Function fnclPrintParamLine(ByRef vrlLine As String) As Boolean
        ' Lines end with LF alone, with no CR. When no output file is open, nothing is written and
        ' a critical message box built from messages 117 and 119 appears for each line.
        If vrmOutputIsOpen Then
            Print(vrmFileNum, vrlLine + vbLf)
        Else
            MsgBox(fncgGetMes(117) + vbCr + fncgGetMes(119), MsgBoxStyle.Critical)
        End If
    End Function
    'loads a param file given by vrlFileName into the global type vrgSections
    'returns true on success and false if failed
    'if failed the global type vrgSections may by corupt end should not be used
    Public Function fncgLoadParamFile(ByRef vrlFileName As String) As Boolean
        Dim vrlLine As String
        Dim vrlSChar As New VB6.FixedLengthString(1)
        Dim vrlSection As Short

        ' Fails before the error handler is armed, so an open failure returns False without any
        ' file to close.
        If Not fnclOpenFileForInput(vrlFileName) Then
            fncgLoadParamFile = False
            Exit Function
        End If

        On Error GoTo ERRORHANDLER

        vrgOPTIONSParam.OPTIONS = ""
        vrgCurSection = -1 'global curent section is set to -1 in order to finde the first section
        ' Resets sections 0 to 3. ReDim without Preserve discards all previously loaded inputs and
        ' outputs and gives 17 analog, 17 digital and 33 input slots per section.
        For vrlSection = 0 To 3
            ReDim vrgCurSections(vrlSection).AOUTPUTS(16)

            ReDim vrgCurSections(vrlSection).DOUTPUTS(16)

            ReDim vrgCurSections(vrlSection).INPUTS(32)
            vrgCurSections(vrlSection).InpCOUNT = 0
        Next vrlSection
        ' Resets the speed parser's cursors so that input parsing starts again at INPUTS(0) for
        ' the new file.
        vrmCurInp = 0
        vrmNoInp = 0

        vrlSection = 1

        If vrmInputIsOpen Then
            vrmErrInfo = ""
            ' Either CR or LF ends a line, so a CRLF pair produces an extra empty line, which
            ' sublDisAssembleLine ignores.
            Do While EOF(vrmFileNum) = False
                vrlSChar.Value = InputString(vrmFileNum, 1)
                If vrlSChar.Value <> vbCr And vrlSChar.Value <> vbLf Then
                    vrlLine = vrlLine + vrlSChar.Value
                Else
                    Call sublDisAssembleLine(vrlLine)
                    vrlLine = ""
                End If
            Loop
            ' Handles a final line that has no line terminator.
            Call sublDisAssembleLine(vrlLine)
        End If
        FileClose(vrmFileNum) 'closes the opend file

        ' Sorting runs only after the whole file has been parsed, so every section's inputs are
        ' complete first.
        For vrlSection = 0 To 3 'sortpaht

            Call fncgSortPathByHardwareInput(vrlSection)
        Next vrlSection
        vrmInputIsOpen = False
        ' Problems recorded in vrmErrInfo during parsing are reported together in one message box,
        ' and the flag is then cleared for the next load.
        If vrmErrOccur Then
            MsgBox(fncgGetMes(118) + vbCrLf + vrmErrInfo, MsgBoxStyle.Critical)
            vrmErrOccur = False
        End If
        On Error GoTo 0
        'fill in some default options in case of old file and neu option not set
        If vrgOPTIONSParam.OPTIONS = "" Then
            Call fncgLoadOptionDefaults()
        End If
        fncgLoadParamFile = True
        Exit Function
ERRORHANDLER:

        ' The user's choice decides recovery. 0 retries the failing statement, 1 continues with
        ' the next statement, 2 closes the file and leaves with the default result False, and 3
        ' ends the whole application.
        Select Case fncgDisplayError("modParamRoutines:fncgLoadParamFile", vrlFileName, False, False, False, False)
            Case 0
                Resume
            Case 1
                Resume Next
            Case 2
                FileClose(vrmFileNum)
                vrmInputIsOpen = False
                Exit Function
            Case 3
                End
        End Select
        On Error GoTo 0
        ' Reached only if the error dialog returns a value other than 0 to 3. It closes the file
        ' and reports failure.
        FileClose(vrmFileNum)
        vrmInputIsOpen = False

        fncgLoadParamFile = False
    End Function

    Private Sub sublDisAssembleLine(ByRef vrlLine As String) 'function to disasemble loade lines
        On Error GoTo ERRORHANDLER


        ' Key matching is case-insensitive because every line is uppercased. Empty lines and lines
        ' starting with ";" are skipped.
        vrlLine = Trim(UCase(vrlLine))
        If vrlLine = "" Or Left(vrlLine, 1) = ";" Then Exit Sub

        If Left(vrlLine, 1) = "[" Then
            'new header agter this line
            Call sublNewHeaderLine(vrlLine)
            Exit Sub
        End If
        ' A line is parsed by the handler for the most recent header type. A type with no Case
        ' here causes its lines to be ignored silently.
        Select Case vrmCurHeadType
            Case 13
                Call sublFindUnitConfigParam(vrlLine)
            Case 1
                Call sublFindSectionParam(vrlLine)
            Case 11
                Call sublFindMediumParam(vrlLine)
            Case 2
                Call sublFindManningParam(vrlLine)
            Case 3
                Call sublFindDampParam(vrlLine)
            Case 5
                Call sublFindTempParam(vrlLine)
            Case 4
                Call sublFindPegelParam(vrlLine)
            Case 6
                Call sublFindPressParam(vrlLine)
            Case 8
                Call sublFindPathParam(vrlLine)
            Case 7
                Call sublFindGeometryParam(vrlLine)
            Case 9
                Call sublFindAOutParam(vrlLine)
            Case 10
                Call sublFindDOutParam(vrlLine)
            Case 12
                Call sublFindOptionsParam(vrlLine)
            Case 14
                Call sublFindSpeedParam(vrlLine)
            Case 15
                Call sublFindHardwareParam(vrlLine)

        End Select
        On Error GoTo 0
        Exit Sub
ERRORHANDLER:
        ' Choice 2 abandons only the current line, and loading continues with the next one.
        Select Case fncgDisplayError("modParamRoutines:sublDisAssembleLine", vrlLine, False, False, False, False)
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

    ''' <summary>
    ''' Parses one speed-section line, choosing the field by the first two letters of the key name.
    ''' vrmCurInp is the slot being filled, and vrmNoInp is an offset of 0 or 1 that sends MI, MA,
    ''' LE, FA, UP, LO and DE values to INPUTS(vrmCurInp + vrmNoInp). Those keys must therefore
    ''' follow the EN or IN line that positions the cursor.
    ''' </summary>
    Private Sub sublFindSpeedParam(ByRef vrlLine As String)
        On Error GoTo ERRORHANDLER
        Dim vrlParamName As String
        Dim vrlParamValue As Double
        Dim vrlSpeed As typINPUT
        vrlParamName = fnclGetParamName(vrlLine, False)
        vrlParamValue = fnclGetParamValue(vrlLine)

        With vrgCurSections(vrgCurSection)
            Select Case UCase(Left$(vrlParamName, 2))

                Case "EN"
                    ' A positive EN value opens the next input slot and marks it type 4.
                    If vrlParamValue > 0 Then
                        vrmCurInp = vrmCurInp + 1
                        .INPUTS(vrmCurInp).InpTYP = 4
                    End If
                Case "IN"
                    ' IN=0 points the cursor at the slot after the current one and marks that slot
                    ' unused. If that slot was already in use, the cursor first moves one slot
                    ' further.
                    If vrlParamValue = 0 Then
                        vrmNoInp = 1
                        If vrgCurSections(vrgCurSection).INPUTS(vrmCurInp + vrmNoInp).InpInUse = 1 Then vrmCurInp = vrmCurInp + 1
                        vrgCurSections(vrgCurSection).INPUTS(vrmCurInp + vrmNoInp).InpInUse = 0
                    Else 'NORMAL MESASURE HAND
                        ' IN=1 while slot 0 is already in use: the old slot 0 moves to slot 1, and
                        ' slot 0 takes the current slot's fields, renumbered as input 1 and in
                        ' use. Both cursors then return to 0.
                        If vrlParamValue = 1 And vrgCurSections(vrgCurSection).INPUTS(vrlParamValue - 1).InpInUse = 1 Then   ' INPUT seems to be first input!! and it shoulbe the end hand
                            vrlSpeed = vrgCurSections(vrgCurSection).INPUTS(vrlParamValue - 1)
                            vrgCurSections(vrgCurSection).INPUTS(0) = vrgCurSections(vrgCurSection).INPUTS(vrmCurInp)
                            vrgCurSections(vrgCurSection).INPUTS(1) = vrlSpeed
                            vrgCurSections(vrgCurSection).InpCOUNT += 1
                            'Set New end meassure hand
                            vrgCurSections(vrgCurSection).INPUTS(0).INPNum = vrlParamValue
                            vrgCurSections(vrgCurSection).INPUTS(0).InpInUse = 1
                            vrgCurSections(vrgCurSection).INPUTS(0).InpTYP = 4
                            vrmCurInp = 0
                            vrmNoInp = 0
                        Else
                            ' Any other non-zero IN value records that input number in the current
                            ' slot, marks it in use and sets type 4. Every non-zero IN line raises
                            ' InpCOUNT by one.
                            vrmNoInp = 0
                            vrgCurSections(vrgCurSection).InpCOUNT += 1
                            vrgCurSections(vrgCurSection).INPUTS(vrmCurInp).INPNum = vrlParamValue 'set input number
                            vrgCurSections(vrgCurSection).INPUTS(vrmCurInp).InpInUse = 1  'set the normal meassuring hand
                            vrgCurSections(vrgCurSection).INPUTS(vrmCurInp).InpTYP = 4
                        End If
                    End If

                Case "MI"
                    .INPUTS(vrmCurInp + vrmNoInp).InpMIN = vrlParamValue
                Case "MA"
                    .INPUTS(vrmCurInp + vrmNoInp).InpMAX = vrlParamValue
                Case "LE"
                    .INPUTS(vrmCurInp + vrmNoInp).InpLEVEL = vrlParamValue
                Case "FA"
                    ' CShort rounds the value, and a value outside the Short range raises an error
                    ' that goes to the handler.
                    .INPUTS(vrmCurInp + vrmNoInp).InpFail = CShort(vrlParamValue)
                Case "UP"
                    .INPUTS(vrmCurInp + vrmNoInp).InpUPPER = vrlParamValue
                Case "LO"
                    .INPUTS(vrmCurInp + vrmNoInp).InpLOWER = vrlParamValue
                Case "DE"
                    .INPUTS(vrmCurInp + vrmNoInp).InpDEADBAND = vrlParamValue

            End Select
        End With
        On Error GoTo 0
        Exit Sub
ERRORHANDLER:
        Select Case fncgDisplayError("modParamRoutines:sublFindSpeedParam", vrlLine, False, False, False, False)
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

    ''' <summary>
    ''' Reads the hardware section back. Only keys whose name starts with "TY" are used, and they
    ''' set vrgHardware.TYP, the counterpart of the TYP key written by fnclWriteHardware.
    ''' </summary>
    Private Sub sublFindHardwareParam(ByRef vrlLine As String)
        On Error GoTo ERRORHANDLER
        Dim vrlParamName As String
        Dim vrlParamValue As Double

        vrlParamName = fnclGetParamName(vrlLine, False)
        vrlParamValue = fnclGetParamValue(vrlLine)
        With vrgHardware
            Select Case UCase(Left$(vrlParamName, 2))

                Case "TY"
                    .TYP = CShort(vrlParamValue)
            End Select
        End With
        On Error GoTo 0
        Exit Sub
ERRORHANDLER:

        Select Case fncgDisplayError("modParamRoutines:sublFindHardwareParam", vrlLine, False, False, False, False)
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
