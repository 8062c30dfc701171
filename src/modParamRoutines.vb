' Handles unit parameter storage and the input helpers that feed it. The four entries of
' vrgCurSections are saved to and loaded from a random-access file of fixed-length records, and
' defaults are loaded from sys\defaultsection.cfg. fncgWriteParamFile writes a text parameter file
' through the module-level file number vrmFileNum. It writes the unit configuration, then each
' section's blocks in a fixed order, then options and hardware, with a comment file before most
' blocks. Helpers filter typed numeric text, limit decimals and fill combo boxes from line files,
' with optional item data from a matching .dta file.
Imports Microsoft.VisualBasic.Compatibility.VB6
Imports DeltaWave2Param.modMainMod
Imports DeltaWave2Param.modGlobalDeclare

Partial Module modParamRoutines

    'My Parameter File Variables
    Private vrmFileNum As Short
    ''' <summary>
    ''' Cleared by fncgWriteParamFile once it has closed vrmFileNum after a complete write.
    ''' </summary>
    Private vrmOutputIsOpen As Boolean        'Is data file open?
    Private vrmInputIsOpen As Boolean        'Is data file open?
    Private vrmCurHeadType As Short         'Type of data header to
    '                                            read IN BINARY
    Private vrmCurInp As Short              'Current INP channel
    Private vrmCurPath As Short             'Current PATHS index
    Private vrmCurGeometry As Short         'Current GEOMETRY index

    Private vrmCurAOut As Short             'Current OUTPUT channel
    Private vrmCurDOut As Short             'Current OUTPUT channel
    Private vrmCurAOutNum, vrmCurDOutNum As Short 'Number of the OUTPUT lines being read

    Private vrmOldCount As Short            'Old Counter of Strings in the File
    Private vrmNoInp As Short
    Private vrmNoOut As Short
    Private vrmGeoCount As Short            'counts the GEOMETRIES in the paramfile

    ''' <summary>
    ''' Record length of one section in defaultsection.cfg. Len() of the structure counts its
    ''' arrays as references only, while FilePut writes them whole (about 8,730 bytes).
    ''' </summary>
    Private Const cnmSectionRecordLen As Short = 9000

    Private vrmErrInfo As String                'Variable for error messages
    Private vrmErrOccur As Boolean

    '==================================================================
    '== Routines to Read Arrays of Parameters from Ascii
    '== Parameter files.
    '==================================================================


    '==================================================================
    Public Sub subgSaveParamAsVariables(ByRef vrlFileName As String, Optional ByRef vrlAsDefault As Boolean = False)
        ' Writes record n from vrgCurSections(n - 1) for n = 1 to 4. With vrlAsDefault set, all
        ' four records get a copy of section 0, so such a file loads back as four identical
        ' sections. There is no error handler here, so an open or write failure goes back to the
        ' caller.
        Dim vrlI As Short
        Dim vrlFileNum As Short
        vrlFileNum = CShort(FreeFile())
        ' Record n holds section n - 1, so the file always holds four records, and loading must
        ' use the same length.
        FileOpen(vrlFileNum, vrlFileName, OpenMode.Random, , , cnmSectionRecordLen)
        For vrlI = 1 To 4
            If Not vrlAsDefault Then
                ' Record 3, for example, receives vrgCurSections(2).
                FilePut(vrlFileNum, vrgCurSections(vrlI - 1), CInt(vrlI))
            Else
                FilePut(vrlFileNum, vrgCurSections(0), CInt(vrlI))
            End If
        Next vrlI
        FileClose(vrlFileNum)
    End Sub
    '==================================================================


    '==================================================================
    Public Function fncgLoadParamAsVariables(ByRef vrlFileName As String) As Boolean
        ' Reads records 1 to 4 back into vrgCurSections and recounts NumOfSections from the
        ' sections' InUse flags. It returns True only when the whole read succeeds.
        Dim vrlI As Short
        Dim vrlFileNum As Short
        vrlFileNum = CShort(FreeFile())
        On Error GoTo ErrorHandler
        ' The record length must match the one used by subgSaveParamAsVariables, or every record
        ' offset after the first is read from the wrong place.
        FileOpen(vrlFileNum, vrlFileName, OpenMode.Random, , , cnmSectionRecordLen)
        For vrlI = 1 To 4
            FileGet(vrlFileNum, vrgCurSections(vrlI - 1), CInt(vrlI))
        Next vrlI
        FileClose(vrlFileNum)
        ' The handler is switched off once the file is closed, so errors in the counting below are
        ' not routed through fncgDisplayError.
        On Error GoTo 0
        'LOAD NUM OF SECTIONS
        vrgCurUnitConfig.NumOfSections = 0
        ' Counts sections rather than checking their positions. InUse flags 1, 0, 1, 0 give
        ' NumOfSections = 2, and fncgWriteParamFile then writes sections 0 and 1.
        For vrlI = 0 To 3
            If vrgCurSections(vrlI).InUse = 1 Then vrgCurUnitConfig.NumOfSections = CShort(vrgCurUnitConfig.NumOfSections + 1)
        Next vrlI
        fncgLoadParamAsVariables = True
        Exit Function
ErrorHandler:
        ' A choice of 0 retries the failing statement, 1 continues after it, 2 leaves with the
        ' still-unset result False, and 3 ends the program.
        Select Case fncgDisplayError("modParamRoutines:fncgLoadParamAsVariables", vrlFileName, False, False, False, False)
            Case 0 : Resume
            Case 1 : Resume Next
            Case 2 : Exit Function
            Case 3 : End
        End Select
        ' Reached only when fncgDisplayError returns a value outside 0 to 3; the function then
        ' reports failure.
        On Error GoTo 0
        fncgLoadParamAsVariables = False
    End Function
    '==================================================================


    '==================================================================
    'Loads the default sections from sys\defaultsection.cfg. With vrgInitUnit set, the unit is
    'reset too: no unit name, one section, a path card and an IO card; else the unit and its
    'number of sections stay as they are.
    '==================================================================
    Public Function fncgLoadParamDefaults() As Boolean
        ' Kept before the load because fncgLoadParamAsVariables replaces NumOfSections with the
        ' count of InUse flags found in the defaults file.
        Dim vrlNumOfSections As Short = vrgCurUnitConfig.NumOfSections
        ' The result is that of the load alone. The unit reset below still runs when the load
        ' fails.
        fncgLoadParamDefaults = fncgLoadParamAsVariables(fncgCheckBackSlash(My.Application.Info.DirectoryPath) & fncgCheckBackSlash(cngSysDir) & "defaultsection.cfg")
        If vrgInitUnit Then
            vrgCurUnitConfig.Initialize()
            vrgCurUnitConfig.UnitName = ""
            vrgCurUnitConfig.NumOfSections = 1
            ' Only slots 0 and 1 are set here; the remaining slots keep the SlotIndex values left
            ' by Initialize.
            vrgCurUnitConfig.SlotIndex(0) = 1
            vrgCurUnitConfig.SlotIndex(1) = 2
            For vrlI As Short = 0 To cngNumOfSlots - 1
                ' Each slot takes its module name from vrgAvailPCBs at its SlotIndex, and is
                ' marked in use unless that name equals cngNONEtype.
                vrgCurUnitConfig.Slot(vrlI) = vrgAvailPCBs(vrgCurUnitConfig.SlotIndex(vrlI)).ModuleName
                vrgCurUnitConfig.InUse(vrlI) = vrgCurUnitConfig.Slot(vrlI) <> cngNONEtype
            Next vrlI
        Else
            ' Puts back the count saved before the load, so loading defaults does not change how
            ' many sections the unit has.
            vrgCurUnitConfig.NumOfSections = vrlNumOfSections
        End If
    End Function
    '==================================================================


    '==================================================================
    'Allows only numeric values in an input box.
    '==================================================================
    Public Function fncgNumericInputHandle(ByRef vrlObject As Object, Optional ByRef vrlDecs As Short = 0, Optional ByRef vrlAllowNeg As Short = 0) As Boolean
        ' Rebuilds the Text of vrlObject from allowed characters only and converts a comma to a
        ' dot. It keeps at most vrlDecs digits after the first separator and restores the cursor.
        ' The object is late-bound and must expose Text and SelectionStart. The result is True
        ' when any character was rejected.
        Dim vrlString1 As String
        Dim vrlString2 As String = "" ' starts empty as in VB6: Nothing written to an empty box raises TextChanged again under Mono
        Dim vrlCur As Short
        Dim vrlCurT As Short
        Dim vrlPos As Short
        Dim vrlErr As Boolean
        Dim vrlDot As Boolean
        Dim vrlDec As Short
        Dim vrlCheckNumbers As String
        On Error GoTo ErrorHandler

        ' With vrlDecs = 0 no separator is allowed, and a minus sign is allowed only when
        ' vrlAllowNeg is exactly 1.
        vrlCheckNumbers = "1234567890"
        If vrlDecs <> 0 Then vrlCheckNumbers = vrlCheckNumbers & "." & ","
        If vrlAllowNeg = 1 Then vrlCheckNumbers = vrlCheckNumbers & "-"

        'SAVE CURRENT CURSOR POSITION
        vrlPos = vrlObject.SelectionStart
        vrlString1 = vrlObject.Text
        For vrlCur = 1 To Len(vrlString1)
            ' InStr gives 0 for a character outside the allowed set; such a character is left out
            ' and flagged.
            vrlCurT = InStr(vrlCheckNumbers, Mid(vrlString1, vrlCur, 1))
            If vrlCurT = 0 Then vrlErr = True : GoTo Nxt_vrlCur
            If vrlDot = False Then
                'FIRST DOT
                If Mid(vrlString1, vrlCur, 1) = "," Or Mid(vrlString1, vrlCur, 1) = "." Then
                    vrlDot = True
                    vrlDec = 0
                End If
                ' Only the first separator reaches this branch, so "3,5" becomes "3.5" and the
                ' result always uses a dot.
                If Mid(vrlString1, vrlCur, 1) = "," Then
                    'convert , to .
                    vrlString2 = vrlString2 & "."
                ElseIf Mid(vrlString1, vrlCur, 1) = "-" And vrlCur <> 1 Then
                    ' A minus sign is kept only at position 1: "-5" stays, "5-" becomes "5".
                    vrlErr = True
                Else
                    vrlString2 = vrlString2 & Mid(vrlString1, vrlCur, 1)
                End If
            Else
                'READ A MAXIMUM OF vrlDecs VALUES AFTER FIRST . OR ,
                If vrlDec < vrlDecs Then
                    ' The limit is checked before the character itself, so any character after the
                    ' separator counts toward it. With vrlDecs = 2, "1.234" passes "2" and "3",
                    ' and the "4" triggers the branch below with "1.23" built so far.
                    vrlDec = CShort(vrlDec + 1)
                Else
                    vrlErr = True
                    'CHAECK FOR OVERWRITING
                    vrlString2 = fnclFindMaxOfDecs(vrlDecs, vrlString2, vrlObject)
                    Exit For
                End If
                'DONT ACCEPT ANOTHER . OR ,
                If Mid(vrlString1, vrlCur, 1) <> "," And Mid(vrlString1, vrlCur, 1) <> "." And Mid(vrlString1, vrlCur, 1) <> "-" Then
                    vrlString2 = vrlString2 & Mid(vrlString1, vrlCur, 1)
                Else
                    ' Both branches reject: a second separator, or a minus sign after the
                    ' separator, is dropped.
                    If Mid(vrlString1, vrlCur, 1) = "-" And vrlCur <> 1 Then
                        vrlErr = True
                    Else
                        vrlErr = True
                    End If
                End If
            End If
Nxt_vrlCur:
        Next vrlCur
        vrlObject.Text = vrlString2
        If vrlErr Then
            ' A rejected character shortens the text, so the saved cursor moves one place left,
            ' but never below zero.
            If vrlPos > 0 Then vrlPos = CShort(vrlPos - 1)
        End If
        ' The padded text from fncgAddLeftOfDec is accepted only when it is exactly one or two
        ' characters longer. The cursor then moves right by the same amount so it stays after the
        ' same digit.
        vrlString1 = fncgAddLeftOfDec(vrlObject.Text)
        If Len(vrlString1) = Len(vrlObject.Text) + 1 Then
            vrlPos = CShort(vrlPos + 1)
            vrlObject.Text = vrlString1
        ElseIf Len(vrlString1) = Len(vrlObject.Text) + 2 Then
            vrlPos = CShort(vrlPos + 2)
            vrlObject.Text = vrlString1
        End If
        ' SelectionStart is set only when the box holds text.
        If Len(vrlObject.Text) > 0 Then vrlObject.SelectionStart = vrlPos
        fncgNumericInputHandle = vrlErr
        On Error GoTo 0
        Exit Function
ErrorHandler:
        Select Case fncgDisplayError("modParamRoutines:fncgNumericInputHandle", "", False, False, False, False)
            Case 0 : Resume
            Case 1 : Resume Next
            Case 2 : Exit Function
            Case 3 : End
        End Select
        On Error GoTo 0
    End Function
    '==================================================================


    '==================================================================
    'CHECKING FOR OERWRITING DIGITS AND KEEPING CURRENT VALUE
    Private Function fnclFindMaxOfDecs(ByRef vrlDecs As Short, ByRef vrlString As String, ByRef vrlObject As Object) As String
        ' Builds the replacement text. It takes the part of vrlString up to and including the dot,
        ' then adds vrlDecs decimals taken from the box.
        Dim vrlRight As String
        Dim vrlLeft As String
        Dim vrlDot As Short
        Dim vrlCur As Short
        Dim vrlPos As Short
        Dim vrlResult As String
        On Error GoTo ErrorHandler

        ' Fallback decimals: the last vrlDecs characters of the box text.
        vrlRight = Right(vrlObject.Text, vrlDecs)
        vrlDot = InStr(vrlString, ".")
        ' Without a dot, vrlLeft stays Nothing, which concatenates as an empty string.
        If vrlDot <> 0 Then vrlLeft = Left(vrlString, vrlDot)

        'DELETE OLD DECS
        vrlPos = vrlObject.SelectionStart
        ' Walks the last vrlDecs + 1 positions backwards and skips the one at the cursor. For
        ' "1.234" with vrlDecs = 2 and the cursor at 4, positions 5 and 3 give "24", so the result
        ' is "1.24": the digit just typed is dropped and the old value is kept.
        For vrlCur = Len(vrlObject.Text) To Len(vrlObject.Text) - vrlDecs Step -1
            If vrlCur <> vrlPos Then
                vrlResult = Mid(vrlObject.Text, vrlCur, 1) & vrlResult
            End If
        Next vrlCur

        'RETURN NEW DECS TO BE ADDED
        If Len(vrlResult) <> vrlDecs Then
            ' If the cursor lies outside the walked window, one character too many is collected
            ' and the fallback is used. With the cursor at 2, "234" has 3 characters, so the
            ' result is "1." & "34".
            fnclFindMaxOfDecs = vrlLeft & vrlRight
        Else
            fnclFindMaxOfDecs = vrlLeft & vrlResult
        End If
        On Error GoTo 0
        Exit Function
ErrorHandler:
        Select Case fncgDisplayError("modParamRoutines:fnclFindMaxOfDecs", "", False, False, False, False)
            Case 0 : Resume
            Case 1 : Resume Next
            Case 2 : Exit Function
            Case 3 : End
        End Select
        On Error GoTo 0
    End Function
    '==================================================================


    '==================================================================
    Public Function fncgLoadComboOrListBox(ByRef vrlBox As ComboBox, ByRef vrlFileName As String, Optional ByRef vrlDefault As Short = 0, Optional ByRef vrlLoadData As Boolean = False) As Boolean
        ' Fills vrlBox with one item per line of the file. With vrlLoadData, it also reads one
        ' integer per line from the file of the same name ending in .dta and sets item data in
        ' list order. It then selects vrlDefault.
        Dim vrlInputCh As Short
        Dim vrlMIString As String
        Dim vrlCount As Short
        Dim vrlItems As Short
        ' Cleared before the handler is set, so the box is emptied even when the file cannot be
        ' opened.
        vrlBox.Items.Clear()
        On Error GoTo ErrorHandler

        vrlInputCh = CShort(FreeFile())
        FileOpen(vrlInputCh, vrlFileName, OpenMode.Input)
        ' The test comes after the read, so the file is always read at least once. An empty file
        ' raises an error at the first LineInput and goes to the handler.
        Do
            vrlMIString = LineInput(vrlInputCh)
            vrlBox.Items.Add(vrlMIString)
        Loop Until EOF(vrlInputCh)
        FileClose(vrlInputCh)

        If vrlLoadData Then
            ' vrlFileName is ByRef, so the caller's variable now holds the .dta name, which is
            ' also the name shown by the error handler.
            vrlFileName = fncgRemoveExt(vrlFileName) & ".dta"
            vrlInputCh = CShort(FreeFile())
            FileOpen(vrlInputCh, vrlFileName, OpenMode.Input)
            For vrlCount = 0 To vrlBox.Items.Count - 1
                ' A data file shorter than the list leaves the remaining items without data from
                ' this call.
                If Not EOF(vrlInputCh) Then
                    vrlMIString = LineInput(vrlInputCh)
                    ' A line that is not a whole number raises an error. Choosing Resume Next in
                    ' the handler skips that item's data.
                    SetItemData(vrlBox, vrlCount, CInt(vrlMIString))
                Else
                    Exit For
                End If
            Next vrlCount
            FileClose(vrlInputCh)
        End If

        If vrlBox.Items.Count > 0 Then
            ' vrlDefault must be a valid index for the loaded items. Boxes whose name contains
            ' "Geometry" are left with no selection.
            If Not vrlBox.Name.Contains("Geometry") Then vrlBox.SelectedIndex = vrlDefault
        End If
        fncgLoadComboOrListBox = True
        On Error GoTo 0
        Exit Function
ErrorHandler:
        Select Case fncgDisplayError("modParamRoutines:fncgLoadComboOrListBox", vrlFileName, False, False, False, False)
            Case 0 : Resume
            Case 1 : Resume Next
            ' Closes the channel still open from the failed read before returning False.
            Case 2 : FileClose(vrlInputCh) : Exit Function
            Case 3 : End
        End Select
        On Error GoTo 0
        fncgLoadComboOrListBox = False
    End Function
    '==================================================================


    '==================================================================
    Public Function fncgWriteParamFile(ByRef vrlFileName As String) As Boolean
        ' Writes the whole text parameter file. If fnclOpenFileForOutput fails, it returns False
        ' and writes nothing. Block order in the file follows the call order below, and an empty
        ' string passed to fnclPrintParamLine separates the blocks.
        Dim vrlStringResult As String
        Dim vrlI As Short

        If Not fnclOpenFileForOutput(vrlFileName) Then Exit Function
        'WRITE HEADER COMMENTS
        If vrgCurLang = "GERMAN" Then
            ' The header comment file depends on vrgCurLang; any language other than "GERMAN" gets
            ' the English header.
            vrlStringResult = "header.cmt"
            sublWriteComments(vrlStringResult)
        Else
            vrlStringResult = "headerENGLISH.cmt"
            sublWriteComments(vrlStringResult)
        End If

        'WRITE FILE HEADER
        vrlStringResult = ""
        fnclPrintParamLine(vrlStringResult)
        vrlStringResult = "ubitconfig.cmt"
        sublWriteComments(vrlStringResult)
        fnclWriteUnitConfig()

        'WRITE SECTIONS (SECTION SPECIFIC FILE PARAMETERS)
        For vrlI = 0 To vrgCurUnitConfig.NumOfSections - 1
            ' Each section from 0 to NumOfSections - 1 writes its blocks in the same order, each
            ' preceded by its comment file. With NumOfSections = 0, no section block is written.
            vrlStringResult = ""
            fnclPrintParamLine(vrlStringResult)
            vrlStringResult = "section.cmt"
            sublWriteComments(vrlStringResult)
            fnclWriteSectionGeneral(vrlI)
            vrlStringResult = ""
            fnclPrintParamLine(vrlStringResult)
            vrlStringResult = "medium.cmt"
            sublWriteComments(vrlStringResult)
            fnclWriteMedium(vrlI)
            vrlStringResult = ""
            fnclPrintParamLine(vrlStringResult)
            vrlStringResult = "manning.cmt"
            sublWriteComments(vrlStringResult)
            fnclWriteManning(vrlI)
            vrlStringResult = ""
            fnclPrintParamLine(vrlStringResult)

            vrlStringResult = "damp.cmt"
            sublWriteComments(vrlStringResult)
            fnclWriteDamp(vrlI)
            vrlStringResult = ""
            fnclPrintParamLine(vrlStringResult)

            vrlStringResult = "temperature.cmt"
            sublWriteComments(vrlStringResult)
            fnclWriteTemp(vrlI)
            vrlStringResult = ""
            fnclPrintParamLine(vrlStringResult)

            vrlStringResult = "pressure.cmt"
            sublWriteComments(vrlStringResult)
            fnclWritePressure(vrlI)
            vrlStringResult = ""
            fnclPrintParamLine(vrlStringResult)

            vrlStringResult = "pegel.cmt"
            sublWriteComments(vrlStringResult)
            fnclWriteLevel(vrlI)
            vrlStringResult = ""
            fnclPrintParamLine(vrlStringResult)

            vrlStringResult = "speed.cmt"
            sublWriteComments(vrlStringResult)
            fnclWriteSpeed(vrlI)
            vrlStringResult = ""
            fnclPrintParamLine(vrlStringResult)

            vrlStringResult = "path.cmt"
            sublWriteComments(vrlStringResult)
            fnclWritePath(vrlI)
            vrlStringResult = ""
            fnclPrintParamLine(vrlStringResult)

            vrlStringResult = "geometry.cmt"
            sublWriteComments(vrlStringResult)
            fnclWriteGeometry(vrlI)
            vrlStringResult = ""
            fnclPrintParamLine(vrlStringResult)

            'VARIABLE AUSGBNGE
            vrlStringResult = "anaout.cmt"
            sublWriteComments(vrlStringResult)
            fnclWriteAOut(vrlI)
            vrlStringResult = ""
            fnclPrintParamLine(vrlStringResult)

            vrlStringResult = "digiout.cmt"
            sublWriteComments(vrlStringResult)
            fnclWriteDOut(vrlI)
            vrlStringResult = ""
            fnclPrintParamLine(vrlStringResult)

        Next vrlI

        'WRITE GENERAL OPTIONS
        fnclWriteOptions(vrlI)
        ' fnclWriteOptions above receives vrlI after the loop has ended, so it gets NumOfSections
        ' (2 for two sections), not a section index.
        vrlStringResult = ""
        fnclPrintParamLine(vrlStringResult)
        fnclWriteHardware()
        vrlStringResult = ""
        fnclPrintParamLine(vrlStringResult)

        ' The file is closed and both flags are cleared only after every block has been written.
        FileClose(vrmFileNum)
        vrmOutputIsOpen = False
        vrgNewFile = False
        fncgWriteParamFile = True

    End Function
    '==================================================================


    '==================================================================
    Private Function fnclWriteUnitConfig() As Boolean
        ' Writes the CONFIGURATION header and the UNITNAME line. The return value is never set,
        ' and fncgWriteParamFile does not use it.
        Dim vrlString As String
        Dim vrlFieldName As String
        Dim vrlFieldValue As String
        Dim vrlStringResult As String
        Dim vrlI As Short
        vrlString = "CONFIGURATION"
        vrlStringResult = fnclMakeHeader(vrlString)
        fnclPrintParamLine(vrlStringResult)

        vrlFieldName = "UNITNAME"
        Call fnclAddAndPrint(vrlFieldName, vrgCurUnitConfig.UnitName)

    End Function
    '==================================================================


    '==================================================================
    Private Function fnclWriteSectionGeneral(ByRef vrlSectionNum As Short) As Boolean
        ' Writes a SECTION header whose number is the section index plus one, passed to
        ' fnclMakeNumString with width 2, followed by one line per general field of that section.
        Dim vrlNumString As String
        Dim vrlString As String
        Dim vrlFieldName As String
        Dim vrlFieldValue As String
        Dim vrlStringResult As String

        vrlNumString = fnclMakeNumString(CShort(vrlSectionNum + 1), 2)

        vrlString = "SECTION_" & vrlNumString
        vrlStringResult = fnclMakeHeader(vrlString)
        fnclPrintParamLine(vrlStringResult)

        With vrgCurSections(vrlSectionNum)
            vrlFieldName = "TYP"
            ' Str puts a leading space before non-negative numbers and always uses a dot as the
            ' decimal separator, whatever the system culture.
            vrlFieldValue = Str(.TYP)
            Call fnclAddAndPrint(vrlFieldName, vrlFieldValue)

            vrlFieldName = "METHODE"
            vrlFieldValue = Str(.METHODE)
            Call fnclAddAndPrint(vrlFieldName, vrlFieldValue)

            vrlFieldName = "P_SENSOR"
            vrlFieldValue = Str(.P_SENSOR)
            Call fnclAddAndPrint(vrlFieldName, vrlFieldValue)

            vrlFieldName = "LOWFLOWCUTOFF"
            vrlFieldValue = Str(.LOWFLOWCUTOFF)
            Call fnclAddAndPrint(vrlFieldName, vrlFieldValue)

            vrlFieldName = "LOWLEVELCUTOFF"
            vrlFieldValue = Str(.LOWLEVELCUTOFF)
            Call fnclAddAndPrint(vrlFieldName, vrlFieldValue)

            vrlFieldName = "MIDSECTION_KR"
            vrlFieldValue = Str(.MIDSECTION_KR)
            Call fnclAddAndPrint(vrlFieldName, vrlFieldValue)

            vrlFieldName = "TEMP_OFFSET"
            vrlFieldValue = Str(.TEMP_OFFSET)
            Call fnclAddAndPrint(vrlFieldName, vrlFieldValue)

            vrlFieldName = "BURNOUT"
            vrlFieldValue = Str(.BURNOUT)
            Call fnclAddAndPrint(vrlFieldName, vrlFieldValue)

            vrlFieldName = "SQMIN"
            vrlFieldValue = Str(.SQMIN)
            Call fnclAddAndPrint(vrlFieldName, vrlFieldValue)

            vrlFieldName = "VF_MIN"
            vrlFieldValue = Str(.VF_MIN)
            Call fnclAddAndPrint(vrlFieldName, vrlFieldValue)

            vrlFieldName = "VF_MAX"
            vrlFieldValue = Str(.VF_MAX)
            Call fnclAddAndPrint(vrlFieldName, vrlFieldValue)

            vrlFieldName = "MIN_GOOD_PATH"
            vrlFieldValue = Str(.MIN_GOOD_PATH)
            Call fnclAddAndPrint(vrlFieldName, vrlFieldValue)

            vrlFieldName = "PIPE_SWITCH_OFF"
            vrlFieldValue = Str(.PIPE_SWITCH_OFF)
            Call fnclAddAndPrint(vrlFieldName, vrlFieldValue)

            vrlFieldName = "PATHSUBSTITUTION"
            vrlFieldValue = Str(.PATHSUBSTITUTION)
            Call fnclAddAndPrint(vrlFieldName, vrlFieldValue)

        End With
    End Function
    '==================================================================


    '==================================================================
    Private Function fnclWriteManning(ByRef vrlSectionNum As Short) As Boolean
        ' Writes the MANNING block for the section: the four basic values always, and the
        ' flow-elevation table only in one case.
        Dim vrlNumString As String
        Dim vrlString As String
        Dim vrlFieldName As String
        Dim vrlFieldValue As String
        Dim vrlStringResult As String

        Dim vrlI As Short
        Dim vrlCount As Short
        vrlNumString = fnclMakeNumString(CShort(vrlSectionNum + 1), 2)

        vrlString = "MANNING_" & vrlNumString
        vrlStringResult = fnclMakeHeader(vrlString)
        fnclPrintParamLine(vrlStringResult)

        With vrgCurSections(vrlSectionNum).MANNINGS
            vrlFieldName = "ENABLED"
            vrlFieldValue = Str(.M_ENABLED)
            Call fnclAddAndPrint(vrlFieldName, vrlFieldValue)

            vrlFieldName = "FACTOR_N"
            vrlFieldValue = Str(.FACTOR_N)
            Call fnclAddAndPrint(vrlFieldName, vrlFieldValue)

            vrlFieldName = "FACTOR_S"
            vrlFieldValue = Str(.FACTOR_S)
            Call fnclAddAndPrint(vrlFieldName, vrlFieldValue)

            vrlFieldName = "H_MAX"
            vrlFieldValue = Str(.H_MAX)
            Call fnclAddAndPrint(vrlFieldName, vrlFieldValue)

            ' The table is written only when M_ENABLED is exactly 2 and it has at least one entry;
            ' COUNT precedes the pairs.
            If .M_ENABLED = 2 And .FLOW_ELEV_COUNT <> 0 Then
                vrlFieldName = "COUNT"
                vrlFieldValue = Str(.FLOW_ELEV_COUNT)
                Call fnclAddAndPrint(vrlFieldName, vrlFieldValue)

                'ATTENTION: MANNING TABLE IS IN DESCENDING ORDER
                vrlCount = 1
                ' Numbering starts at 1 from the last array entry. With a count of 3, H_01 and
                ' Q_01 come from FLOW_ELEVATIONS(2), and H_03 and Q_03 from index 0.
                For vrlI = .FLOW_ELEV_COUNT - 1 To 0 Step -1
                    vrlNumString = fnclMakeNumString(vrlCount, 2)
                    vrlFieldName = "H_" & vrlNumString
                    vrlFieldValue = Str(.FLOW_ELEVATIONS(vrlI).H)
                    Call fnclAddAndPrint(vrlFieldName, vrlFieldValue)

                    vrlFieldName = "Q_" & vrlNumString
                    vrlFieldValue = Str(.FLOW_ELEVATIONS(vrlI).Q)
                    Call fnclAddAndPrint(vrlFieldName, vrlFieldValue)

                    vrlCount = CShort(vrlCount + 1)
                Next vrlI
            End If

        End With
    End Function
    '==================================================================


    '==================================================================
    Private Function fnclWriteDamp(ByRef vrlSectionNum As Short) As Boolean
        ' Writes the DAMP block; the D_TIME field is written under the name TIME.
        Dim vrlNumString As String
        Dim vrlString As String
        Dim vrlFieldName As String
        Dim vrlFieldValue As String
        Dim vrlStringResult As String

        vrlNumString = fnclMakeNumString(CShort(vrlSectionNum + 1), 2)

        vrlString = "DAMP_" & vrlNumString
        vrlStringResult = fnclMakeHeader(vrlString)
        fnclPrintParamLine(vrlStringResult)

        With vrgCurSections(vrlSectionNum).DAMPS
            vrlFieldName = "TYP"
            vrlFieldValue = Str(.TYP)
            Call fnclAddAndPrint(vrlFieldName, vrlFieldValue)

            vrlFieldName = "TIME"
            vrlFieldValue = Str(.D_TIME)
            Call fnclAddAndPrint(vrlFieldName, vrlFieldValue)

        End With
    End Function
    '==================================================================


    '==================================================================
    Private Function fnclWriteMedium(ByRef vrlSectionNum As Short) As Boolean
        ' Writes the MEDIUM block with the medium's VSL and VISC values.
        Dim vrlNumString As String
        Dim vrlString As String
        Dim vrlFieldName As String
        Dim vrlFieldValue As String
        Dim vrlStringResult As String

        vrlNumString = fnclMakeNumString(CShort(vrlSectionNum + 1), 2)

        vrlString = "MEDIUM_" & vrlNumString
        vrlStringResult = fnclMakeHeader(vrlString)
        fnclPrintParamLine(vrlStringResult)

        With vrgCurSections(vrlSectionNum).MEDIUM

            vrlFieldName = "VSL"
            vrlFieldValue = Str(.VSL)
            Call fnclAddAndPrint(vrlFieldName, vrlFieldValue)

            vrlFieldName = "VISC"
            vrlFieldValue = Str(.VISC)
            Call fnclAddAndPrint(vrlFieldName, vrlFieldValue)

            vrlFieldName = "VSL_MIN"
            ' VSL_MIN and VSL_MAX are read from the section itself, not from its MEDIUM, although
            ' they are written inside the MEDIUM block.
            vrlFieldValue = Str(vrgCurSections(vrlSectionNum).VSL_MIN)
            Call fnclAddAndPrint(vrlFieldName, vrlFieldValue)

            vrlFieldName = "VSL_MAX"
            vrlFieldValue = Str(vrgCurSections(vrlSectionNum).VSL_MAX)
            Call fnclAddAndPrint(vrlFieldName, vrlFieldValue)

        End With
    End Function
    '==================================================================
End Module
