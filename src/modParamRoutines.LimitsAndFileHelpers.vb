Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility

Partial Module modParamRoutines

    'List of components for open and close sections routines

    'Handles opening files for input and output

    Public Function fncgLoadParamLimits() As Boolean
        'Used to load limit data for boxes where input can be limited.
        '  General idea is to verify input is within specified range
        '  and have the computer automatically correct it if it is out-of-range
        '  or to warn the user of likely errors so corrective action can be taken
        Dim vrlEntries As Boolean
        Dim vrlEntryNum As Short
        Dim vrlLimitLine As String
        Dim vrlPath As String
        Dim vrlValBuffer As Short

        ' Limits are read from <application folder>\sys\limits.cfg.
        vrlPath = fncgCheckBackSlash(My.Application.Info.DirectoryPath) _
            & fncgCheckBackSlash("sys") & "limits.cfg"
        vrlEntries = fnclOpenFileForInput(vrlPath)

        'Failure
        If vrlEntries = False Then
            ' If the file cannot be opened, no limits are loaded.
            MsgBox(fncgGetMes(135))
            Return False
        End If

        'Load parameter list
        ReDim vrgLimits(0)
        ' Entries are added in file order, so an index from fncgGetLimitIndex is the position
        ' among the file's data lines.
        vrlEntryNum = 0
        Do
            vrlLimitLine = fnclGetValidLine()
            ' A blank line or end of file adds no entry.
            If vrlLimitLine <> "" Then
                ReDim Preserve vrgLimits(vrlEntryNum)
                vrlValBuffer = 0
                With vrgLimits(vrlEntryNum)
                    ' Each data line has five fields separated by "*": name*low*high*negs*decs.
                    ' Example: "GAIN*0*100*0*2" gives LOW 0, HIGH 100, NEGS 0, DECS 2. A missing
                    ' field comes back as "*", which Val reads as 0.
                    .PARAMNAME = fncgGetEntryInCSV(vrlLimitLine, 0, "*")
                    .LOW = Val(fncgGetEntryInCSV(vrlLimitLine, 1, "*"))
                    .HIGH = Val(fncgGetEntryInCSV(vrlLimitLine, 2, "*"))
                    .NEGS = Val(fncgGetEntryInCSV(vrlLimitLine, 3, "*"))
                    .DECS = Val(fncgGetEntryInCSV(vrlLimitLine, 4, "*"))
                End With

                vrlEntryNum = vrlEntryNum + 1
            End If
        Loop While vrmInputIsOpen = True
        FileClose(vrmFileNum)
        vrmInputIsOpen = False
        Return True

    End Function

    ''' <summary>
    ''' Returns zero-based field vrlEntryNum of vrlOrig split on vrlSep. On any failure it returns
    ''' vrlFailureReturn, or vrlSep when that is empty. Example: ("A*1*2", 1, "*") gives "1"; entry
    ''' 3 gives "*".
    ''' </summary>
    Public Function fncgGetEntryInCSV(ByRef vrlOrig As String, ByRef vrlEntryNum As Short, _
        ByRef vrlSep As String, Optional ByRef vrlFailureReturn As String = "") As String
        'Function return the data between two commas in a CSV file
        '  starting with 0
        'If something goes wrong function returns separator
        'Function can also be used to find the number of entries in a string
        ' if the number of entries is equal to or less than 0

        Dim vrlNumEntries As Short
        Dim vrlPos1 As Short
        Dim vrlPos2 As Short

        Dim vrlIndex As Short

        If vrlOrig = "" Or vrlSep = "" Then
            If vrlFailureReturn = "" Then
                fncgGetEntryInCSV = vrlSep
                Exit Function
            Else
                fncgGetEntryInCSV = vrlFailureReturn
                Exit Function
            End If
        End If

        'Gets number of entries
        vrlNumEntries = 0
        ' A string with n separators holds n + 1 fields, numbered 0 to n. Only one character is
        ' compared per position, so vrlSep must be a single character for this count to work.
        For vrlIndex = 1 To Len(vrlOrig)
            If Mid(vrlOrig, vrlIndex, 1) = vrlSep Then
                vrlNumEntries = vrlNumEntries + 1
            End If
        Next

        'Insure request entry is in bounds
        If vrlEntryNum > vrlNumEntries Then
            If vrlFailureReturn = "" Then
                fncgGetEntryInCSV = vrlSep
                Exit Function
            Else
                fncgGetEntryInCSV = vrlFailureReturn
                Exit Function
            End If
        End If

        Select Case vrlEntryNum
            ' Entry 0 needs a separator after it. A string with no separator at all gives the
            ' failure value, not the whole string.
            Case 0
                vrlPos1 = InStr(vrlOrig, vrlSep)
                If vrlPos1 <> 0 Then
                    fncgGetEntryInCSV = Left(vrlOrig, vrlPos1 - 1)
                Else
                    If vrlFailureReturn = "" Then
                        fncgGetEntryInCSV = vrlSep
                    Else
                        fncgGetEntryInCSV = vrlFailureReturn
                    End If
                End If
            ' The last field is everything after the final separator and may be empty: "A*" entry
            ' 1 gives "".
            Case vrlNumEntries
                vrlPos1 = InStrRev(vrlOrig, vrlSep)
                If vrlPos1 <> 0 Then
                    fncgGetEntryInCSV = Right(vrlOrig, Len(vrlOrig) - vrlPos1)
                Else
                    If vrlFailureReturn = "" Then
                        fncgGetEntryInCSV = vrlSep
                    Else
                        fncgGetEntryInCSV = vrlFailureReturn
                    End If
                End If
            Case Else
                'Finds requested entry
                vrlPos2 = 1
                ' Steps over separators from the left. vrlPos2 is the search start after each
                ' skipped one. When the counter reaches the requested entry, the field lies
                ' between that separator and the next.
                For vrlIndex = 1 To vrlNumEntries - 1
                    'Cycle through string finding commas
                    vrlPos1 = InStr(vrlPos2, vrlOrig, vrlSep)

                    'Extracts data
                    If vrlPos1 <> 0 Then
                        If vrlIndex = vrlEntryNum Then
                            vrlPos2 = InStr(vrlPos1 + 1, vrlOrig, vrlSep)
                            If vrlPos2 <> 0 Then
                                ' Field length is the gap between the two separators. Example:
                                ' "A*12*B", entry 1: vrlPos1 = 2, vrlPos2 = 5, so Mid from 3 for 2
                                ' characters gives "12".
                                fncgGetEntryInCSV = Mid(vrlOrig, vrlPos1 + 1, vrlPos2 - vrlPos1 - 1)
                            Else
                                If vrlFailureReturn = "" Then
                                    fncgGetEntryInCSV = vrlSep
                                Else
                                    fncgGetEntryInCSV = vrlFailureReturn
                                End If
                            End If
                            Exit For
                        Else
                            vrlPos2 = vrlPos1 + 1
                        End If
                    Else
                        If vrlFailureReturn = "" Then
                            fncgGetEntryInCSV = vrlSep
                        Else
                            fncgGetEntryInCSV = vrlFailureReturn
                        End If
                    End If
                Next vrlIndex
        End Select
    End Function

    ''' <summary>
    ''' Returns the next line not starting with ";". At end of file it closes the file, clears
    ''' vrmInputIsOpen and returns "". That flag, not the empty string, is what ends the caller's
    ''' loop, because a blank data line also comes back as "".
    ''' </summary>
    Private Function fnclGetValidLine() As String
        'It is really annoying to users to allow comment lines in input files
        '  unless they know by experience to start a line with a semicolon
        '  to indicate that it is a comment rather than actually data
        Dim vrlInput As String
        Dim vrlIsData As Boolean

        If vrmInputIsOpen = True And EOF(vrmFileNum) = False Then
            Do
                If EOF(vrmFileNum) = False Then
                    vrlInput = LineInput(vrmFileNum)
                    ' Only the first character is checked, so a line with spaces before ";" counts
                    ' as data.
                    If Left(vrlInput, 1) = ";" Then
                        vrlIsData = False
                    Else
                        vrlIsData = True
                        fnclGetValidLine = vrlInput
                    End If
                Else
                    ' End of file reached while skipping comment lines.
                    FileClose(vrmFileNum)
                    vrmInputIsOpen = False
                    fnclGetValidLine = ""
                    vrlIsData = True
                End If
            Loop While vrlIsData = False
        Else
            If EOF(vrmFileNum) = True Then
                FileClose(vrmFileNum)
                vrmInputIsOpen = False
                fnclGetValidLine = ""
            End If
        End If

    End Function


    Private Function fnclOpenFileForOutput(ByRef vrlFileName As String) As Boolean
        'External functions can open files for output (a routine
        '  is provided to close and remember that a file is already
        '  open so errors from trying to open an already opened file
        '  do not show up.  WATCH THAT YOU HAVE THE CORRECT FILE OPEN
        '  WHEN YOU WRITE DATA!
        On Error GoTo errorhandle

        'Open new file
        vrmFileNum = FreeFile()
        FileOpen(vrmFileNum, vrlFileName, OpenMode.Output)
        On Error GoTo 0
        vrmOutputIsOpen = True
        fnclOpenFileForOutput = True
        Exit Function

errorhandle:
        ' 0 retries the open, 1 continues after it, 2 returns False, 3 ends the application.
        Select Case fncgDisplayError("modParamRoutines:fnclOpenFileForOutput", vrlFileName, False, False, False, False)
            Case 0
                Resume
            Case 1
                Resume Next
            Case 2
                Exit Function
                vrmOutputIsOpen = False
                FileClose(vrmFileNum)
                fnclOpenFileForOutput = False
            Case 3
                End
        End Select
        'Should not get here
        On Error GoTo 0
        vrmOutputIsOpen = False
        fnclOpenFileForOutput = False
    End Function

    Private Function fnclOpenFileForInput(ByRef vrlFileName As String) As Boolean
        'External functions can open files for input (a routine
        '  is provided to close and remember that a file is already
        '  open so errors from trying to open an already opened file
        '  do not show up.  WATCH THAT YOU HAVE THE CORRECT FILE OPEN
        '  WHEN YOU READ DATA!

        'Open new file
        On Error Resume Next
        vrmFileNum = FreeFile()
        FileOpen(vrmFileNum, vrlFileName, OpenMode.Input)
        ' Any open failure returns False with vrmInputIsOpen False. No message is shown here; the
        ' caller reports it.
        If Err.Number <> 0 Then
            fnclOpenFileForInput = False
            vrmInputIsOpen = False
            On Error GoTo 0
            Exit Function
        End If
        On Error GoTo 0
        vrmInputIsOpen = True
        fnclOpenFileForInput = True
        Exit Function

errorhandle:
        Select Case fncgDisplayError("modParamRoutines:fnclOpenFileForInput", vrlFileName, False, False, False, False)
            Case 0
                Resume
            Case 1
                Resume Next
            Case 2
                Exit Function
                vrmInputIsOpen = False
                FileClose(vrmFileNum)
                fnclOpenFileForInput = False
            Case 3
                End
        End Select
        'Should not get here
        On Error GoTo 0
        vrmInputIsOpen = False
        fnclOpenFileForInput = False
    End Function

    Public Function fncgCheckLimits(ByRef vrlLimitIndex As Short, ByRef vrlObject As System.Windows.Forms.TextBox, Optional ByRef vrlForceLimits As Boolean = False) As Boolean
        'Function routine which checks to see if a value an operators enter into a
        '  text box is within the limits defined for the object in a limit file
        '  This is loaded by a separate routine
        '  It is up to the programmer to ensure the limit file is loaded properly
        '  and that the limit index is set properly
        'The following are possible return values:
        '  False : Input was within defined limits or there was no defined limit
        '  True : Input was inconsistent with defined limits (defined limits
        '    exist and input was out-of-bounds.  If vrgInpCheckType is set to
        '    warn the user then a warning message will appear.  If the
        '    variable is set to automatic then the routine will set the value
        '     to the inner limit automatically and not ask the operator.
        'Don't forget to set up the proper type of ansi truncation ONLY ONCE
        '  where required in the main program.  You can call fncgNumericInputHandle
        '  once (or several times for each text box) to do this if required.  This is
        '  not necessary when values are entered via the program.

        Dim vrlInputValue As Object
        Dim vrlErrorTitle As Integer
        Dim vrlReplaceVal As String

        ' -1 means no limit entry, because checking is off or the name was not found, so any value
        ' passes.
        If vrlLimitIndex = -1 Then
            Return False
        End If

        ' Val reads only the leading number: "12abc" gives 12. Empty or non-numeric text gives 0,
        ' and that 0 is what gets checked.
        vrlInputValue = Val(vrlObject.Text)
        ' LOW and HIGH are inclusive; a value equal to either bound passes.
        If vrlInputValue < vrgLimits(vrlLimitIndex).LOW Then
            ' Type 1 warns only; type 2 also replaces the value. Any other type skips the message
            ' and returns False without colouring the box.
            If vrgInpCheckType = 1 Or _
                vrgInpCheckType = 2 Then
                ' The same text is used for both bounds. It shows the whole allowed range as "NAME
                ' = low - high".
                Dim vrlMessStr(8) As String
                vrlErrorTitle = 111
                vrlMessStr(0) = fncgGetMes(vrlErrorTitle)
                vrlMessStr(1) = vbCr
                vrlErrorTitle = 112
                vrlMessStr(2) = fncgGetMes(vrlErrorTitle)
                vrlMessStr(3) = " "
                vrlMessStr(4) = vrgLimits(vrlLimitIndex).PARAMNAME
                vrlMessStr(5) = " = "
                vrlMessStr(6) = Trim(Str(vrgLimits(vrlLimitIndex).LOW))
                vrlMessStr(7) = " - "
                vrlMessStr(8) = Trim(Str(vrgLimits(vrlLimitIndex).HIGH))
                MsgBox(vrlMessStr(0) + vrlMessStr(1) + vrlMessStr(2) + vrlMessStr(3) + _
                    vrlMessStr(4) + vrlMessStr(5) + vrlMessStr(6) + _
                    vrlMessStr(7) + vrlMessStr(8), 48)
                ' vrlForceLimits only takes effect when a warning is being given, i.e. for type 1
                ' or 2.
                If vrgInpCheckType = 2 Or vrlForceLimits = True Then
                    ' Str adds a leading space for positive numbers, which Trim removes. Str
                    ' always writes "." as the decimal point.
                    vrlReplaceVal = Trim(Str(vrgLimits(vrlLimitIndex).LOW))

                    vrlObject.Text = fncgAddLeftOfDec(vrlReplaceVal)

                    ' Selecting all the text lets the next keystrokes overwrite the corrected
                    ' value.
                    vrlObject.Focus()
                    vrlObject.SelectionStart = 0
                    vrlObject.SelectionLength = Len(vrlObject.Text)
                End If
                ' FromOle reads the value in BGR order, so the box gets a red tint marking the
                ' rejected input.
                vrlObject.BackColor = ColorTranslator.FromOle(&H8080FF)
                Return True
            End If
        ElseIf vrlInputValue > vrgLimits(vrlLimitIndex).HIGH Then
            If vrgInpCheckType = 1 Or _
                vrgInpCheckType = 2 Then
                Dim vrlMessStr(8) As String
                vrlErrorTitle = 111
                vrlMessStr(0) = fncgGetMes(vrlErrorTitle)
                vrlMessStr(1) = vbCr
                vrlErrorTitle = 112
                vrlMessStr(2) = fncgGetMes(vrlErrorTitle)
                vrlMessStr(3) = " "
                vrlMessStr(4) = vrgLimits(vrlLimitIndex).PARAMNAME
                vrlMessStr(5) = " = "
                vrlMessStr(6) = Trim(Str(vrgLimits(vrlLimitIndex).LOW))
                vrlMessStr(7) = " - "
                vrlMessStr(8) = Trim(Str(vrgLimits(vrlLimitIndex).HIGH))
                MsgBox(vrlMessStr(0) + vrlMessStr(1) + vrlMessStr(2) + vrlMessStr(3) + _
                    vrlMessStr(4) + vrlMessStr(5) + vrlMessStr(6) + _
                    vrlMessStr(7) + vrlMessStr(8), 48)
                If vrgInpCheckType = 2 Or vrlForceLimits = True Then
                    vrlReplaceVal = Trim(Str(vrgLimits(vrlLimitIndex).HIGH))
                    vrlObject.Text = fncgAddLeftOfDec(vrlReplaceVal)

                    vrlObject.Focus()
                    vrlObject.SelectionStart = 0
                    vrlObject.SelectionLength = Len(vrlObject.Text)
                End If
                vrlObject.BackColor = ColorTranslator.FromOle(&H8080FF)
                Return True
            End If
        Else
            vrlObject.BackColor = Color.White
            Return False
        End If

    End Function

    Public Function fncgGetLimitIndex(ByRef vrlName As String) As Short
        'Returns index into LIMIT object with given name
        'NOTE: vrgLimits are loaded by fncgLoadParamLimits
        On Error Resume Next

        Dim vrlIndex As Short
        Dim vrlInIndex As Boolean
        Dim vrlRetIndex As Short

        For vrlIndex = 0 To UBound(vrgLimits, 1)
            ' An error while reading vrgLimits, for example when it was never loaded, returns -1
            ' as if the name were not found.
            If Err.Number <> 0 Then
                fncgGetLimitIndex = -1
                On Error GoTo 0
                Exit Function
            End If
            ' Case-insensitive match. The loop does not stop at a match, so with duplicate names
            ' the last matching entry wins.
            If UCase(vrgLimits(vrlIndex).PARAMNAME) = UCase(vrlName) Then
                vrlInIndex = True
                vrlRetIndex = vrlIndex

                'Handles one particular case where the limits are dynamically
                '  controlled by the number of samples in the profile
                If vrlName = "PATH_XX_CUTOFF_BEFORE_TRIGGER" Then
                    ' HIGH is replaced by the number in the selected item of cmbPathSAMPLES. The
                    ' new value stays in vrgLimits for every later check of this entry, not just
                    ' this call.
                    vrgLimits(vrlIndex).HIGH = Val(VB6.GetItemString(frmPathAdvancedConfig.cmbPathSAMPLES, frmPathAdvancedConfig.cmbPathSAMPLES.SelectedIndex))
                End If
                If vrlName = "PATH_XX_CUTOFF_AFTER_TRIGGER" Then
                    vrgLimits(vrlIndex).HIGH = Val(VB6.GetItemString(frmPathAdvancedConfig.cmbPathSAMPLES, frmPathAdvancedConfig.cmbPathSAMPLES.SelectedIndex))
                End If

            End If
        Next
        On Error GoTo 0
        If vrlInIndex = True Then
            fncgGetLimitIndex = vrlRetIndex
        Else
            fncgGetLimitIndex = -1
        End If
    End Function

    Public Function fncgInputHandleAndCheck(ByRef vrlObject As System.Windows.Forms.TextBox, ByRef vrlLimitName As String) As Boolean
        Dim vrlDecs As Short
        Dim vrlNegs As Short
        Dim vrlLimitIndex As Short


        'Get index into limits
        vrlObject.BackColor = Color.White
        ' The limit lookup only runs when vrgCheckLimits is 1.
        If vrgCheckLimits = 1 Then
            vrlLimitIndex = fncgGetLimitIndex(vrlLimitName)
        Else
            vrlLimitIndex = -1
        End If
        ' The index is kept in vrgLimitIndex for a later fncgCheckLimits call on the same box.
        vrgLimitIndex = vrlLimitIndex

        'Handle text box always
        If vrlLimitIndex = -1 Then
            ' Without a limit entry, fixed values of 10 for decimals and 1 for negatives are
            ' passed.
            vrlDecs = 10
            vrlNegs = 1
        Else
            vrlDecs = vrgLimits(vrlLimitIndex).DECS
            vrlNegs = vrgLimits(vrlLimitIndex).NEGS
        End If

        fncgNumericInputHandle(vrlObject, vrlDecs, vrlNegs)
    End Function

    Private Sub sublWriteComments(ByRef vrlSectionFile As String)
        'Writes a comments file with the given name (without the path)
        '  into the output file (which best be open).  This routine is used
        '  to write comments into an ASCII file (to be read by subsequent
        '  program versions or directly by the user.
        '  The comments file should have key words in all capital letters
        '  separated by commas at the start of each modified line to
        '  tell the new version what to do with it (many lines can have
        '  the same key word so the operator does not have to change the
        '  key for every single line if there are may lines
        '  (blank lines get ignored).  The section to be searched in the
        '  original file must start with a key word at the start of the line
        '  something like "*BEGINSECTION1,".  Any lines in that section that
        '  start with "BEGINSECTION1,PREAMBLE," are then distributed
        '  according to the new programs instruction
        '  Since no spaces can be at the start of a line or after a command
        '  it is easy to tell whether the key word is really a key word
        '  words closed in commas are arguments to go along with the
        '  instruction.
        '  For example line 123,this is a valuable comment
        '  would replace a similar line (but without the key word INSERT)
        '  But the following line:
        '  insert,134,rest of comment
        '  would add in 134 before line 134 in the old file.
        'Don't put operator comment lines between setting file modifiers
        '  (the subsequent program doesn't know how to handle them)

        Dim vrlFile As String
        Dim vrlIndex As Short
        Dim vrlLine As String
        Dim vrlFileNum As Short
        Dim vrlPath As String

        ' Needs an output file opened through fnclOpenFileForOutput, since lines go to vrmFileNum.
        If vrmOutputIsOpen = True Then
            'Dump file to the output
            vrlPath = fncgCheckBackSlash(My.Application.Info.DirectoryPath) _
            & fncgCheckBackSlash("sys\comments") & vrlSectionFile
            vrlFileNum = FreeFile()
            ' A missing comments file writes nothing and is not reported. Resume Next stays active
            ' for the rest of the routine, so read and write errors are skipped too.
            On Error Resume Next
            FileOpen(vrlFileNum, vrlPath, OpenMode.Input)
            If Err.Number = 0 Then
                Do
                    vrlLine = LineInput(vrlFileNum)
                    ' Print adds no line ending itself, so each copied line ends with a single LF.
                    Print(vrmFileNum, vrlLine + vbLf)
                Loop While EOF(vrlFileNum) = False
                FileClose(vrlFileNum)
            End If
        Else
            MsgBox(fncgGetMes(117) + vbCr + _
                fncgGetMes(119), MsgBoxStyle.Critical + MsgBoxStyle.OkOnly)
        End If

    End Sub

    Public Function fncgSwapString(ByRef vrlOrig As Object) As String

        'This function simply reverses a string forwards to backwards

        Dim vrlTemp As String
        Dim vrlIndex As Short

        vrlTemp = ""

        ' Example: "abc" gives "cba", and an empty value gives "". vrlIndex is Short, so text
        ' longer than 32767 characters overflows it.
        For vrlIndex = Len(vrlOrig) To 1 Step -1
            vrlTemp = vrlTemp + Mid(vrlOrig, vrlIndex, 1)
        Next

        fncgSwapString = vrlTemp

    End Function


    ''' <summary>
    ''' Sorts PATHS ascending by PathNUM. Passes repeat while vrlFinished shows that the last pass
    ''' swapped something.
    ''' </summary>
    Public Function fncgSortPathByHardwareInput(ByRef vrlSectionNum As Short) As Boolean
        'Sorts out of order paths so they appear in a logical time sequence

        Dim vrlFinished As Boolean
        Dim vrlLoopNum As Short
        Dim vrlIndex As Short
        Dim vrlPass As Short
        Dim vrlTempPath As typPATH

        ' No paths means nothing to sort; returns True.
        If vrgCurSections(vrlSectionNum).PathCOUNT = 0 Then
            fncgSortPathByHardwareInput = True
            Exit Function
        End If

        'This process keeps sorting until it doesn't sort anything anymore
        vrlPass = 0
        Do
            vrlFinished = False
            For vrlLoopNum = 0 To vrgCurSections(vrlSectionNum).PathCOUNT - 1
                With vrgCurSections(vrlSectionNum).PATHS(vrlLoopNum)
                    ' A swap needs the later entry to have PathInUse = 1. Entries not in use
                    ' therefore only move toward the end, never forward past an earlier entry.
                    If .PathNUM > vrgCurSections(vrlSectionNum).PATHS(vrlLoopNum + 1).PathNUM _
                        And vrgCurSections(vrlSectionNum).PATHS(vrlLoopNum + 1).PathInUse = 1 Then
                        vrlFinished = True
                        vrlTempPath = vrgCurSections(vrlSectionNum).PATHS(vrlLoopNum)
                        vrgCurSections(vrlSectionNum).PATHS(vrlLoopNum) = vrgCurSections(vrlSectionNum).PATHS(vrlLoopNum + 1)
                        vrgCurSections(vrlSectionNum).PATHS(vrlLoopNum + 1) = vrlTempPath
                    End If
                End With
            Next
            vrlPass = vrlPass + 1
        Loop While vrlFinished = True
        ' The pass count and resulting order go only to debug output.
        Debug.Print(vrlPass)
        For vrlLoopNum = 0 To vrgCurSections(vrlSectionNum).PathCOUNT - 1
            Debug.Print(VB6.TabLayout(vrlLoopNum, vrgCurSections(vrlSectionNum).PATHS(vrlLoopNum).PathNUM))
        Next vrlLoopNum
        Return True
    End Function

End Module
