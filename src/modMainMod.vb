' Startup and shared helpers: loads the application's text configuration files from the sys folder
' beside the executable into global variables, then shows the main configuration dialog. Main
' fixes the order: settings first (this supplies the language), then texts, the unit list and the
' parameter limits. Most loaders share one pattern: take a FreeFile handle, read fields in a fixed
' order, close, and on error report and return False. fngLoadAvailPCBs instead asks
' fncgDisplayError how to recover. The remaining helpers tidy paths, file names and decimal
' strings.
Option Strict Off
Option Explicit On
Module modMainMod

    Function fngLoadAvailPCBs() As Boolean
        Dim fsmFile As String
        Dim inti, intPCB As Short

        fsmFile = fncgCheckBackSlash(My.Application.Info.DirectoryPath) & fncgCheckBackSlash("sys\pcbs") & "AvailPCB.cfg"

        On Error GoTo fngLoadAvailPCBs_Error

        inti = FreeFile
        intPCB = 0
        'Load the information

        FileOpen(inti, fsmFile, OpenMode.Input)
        ' Each record is four items: module name, two language names, and a color read with Input;
        ' the array grows by one slot per record.
        Do While Not EOF(inti)
            ReDim Preserve vrgAvailPCBs(intPCB)
            ' Three slots are made, but only indexes 0 and 1 are filled here.
            ReDim vrgAvailPCBs(intPCB).LangName(2)
            vrgAvailPCBs(intPCB).ModuleName = LineInput(inti)
            vrgAvailPCBs(intPCB).LangName(0) = LineInput(inti)
            vrgAvailPCBs(intPCB).LangName(1) = LineInput(inti)
            Input(inti, vrgAvailPCBs(intPCB).ModuleColor)
            intPCB = intPCB + 1
        Loop
        FileClose(inti)

        On Error GoTo 0
        fngLoadAvailPCBs = True
        Exit Function

fngLoadAvailPCBs_Error:
        ' The return value picks the recovery: 0 retries the failing statement, 1 skips it, 2
        ' closes the file and returns False, 3 ends the program; any other value falls through to
        ' the same close-and-False path.
        Select Case fncgDisplayError("modMainMod:fngLoadAvailPCBs", fsmFile)
            Case 0 'Resume
                Resume

            Case 1 'Resume Next
                Resume Next

            Case 2 'Exit Sub or function
                FileClose(inti)
                fngLoadAvailPCBs = False
                On Error GoTo 0
                Exit Function
            Case 3 'Exit Application
                End
        End Select
        FileClose(inti)
        On Error GoTo 0
        fngLoadAvailPCBs = False


    End Function

    Sub Main()
        Dim inti As Short
        Dim ErrLimit As Boolean
        Dim fsmFile As String

        ' Kept in a global for other code; nothing in this module uses it.
        vrgFSys = New Scripting.FileSystemObjectClass

        'Initialize parameters
        vrgCurUnitConfig.NumOfSections = 1

        'Load application settings
        fncgLoadAppSettings()


        'Set languange to default if obligatory
        If vrgCurLang = Nothing Then
            ' A String compared to Nothing is also True for "", so an empty language line from
            ' General.cfg falls back here too.
            vrgCurLang = "ENGLISH"
        End If

        'Load language texts
        subgInitTexts()

        'Load the settings of available units
        fngLoadAvailPCBs()

        'Load the parameter limits
        ErrLimit = fncgLoadParamLimits()

        'Check if limit loading is correct, otherwise avoid checking parameter limits
        If ErrLimit = False Then
            ' This overrides the value loaded from General.cfg for this run only.
            vrgCheckLimits = 0
        End If

        'Now, show the initial form
        frmSystemConfig.ShowDialog()
    End Sub

    Function fncgCheckBackSlash(ByRef vrlOrig As String) As String

        'This function checks the back slash in one name of file or path, if it
        'Doesn't exist, it places one on the right of it.


        fncgCheckBackSlash = vrlOrig
        ' "C:\App" becomes "C:\App\", and "" becomes "\". The caller's string is not changed.
        If Right(fncgCheckBackSlash, 1) <> "\" Then fncgCheckBackSlash = fncgCheckBackSlash & "\"



    End Function

    Function fncgRemoveExt(ByRef vrlFile As String) As String

        'This function erases the extension of one file
        Dim varFirstPoint


        If vrlFile = "" Then Exit Function


        varFirstPoint = InStr(vrlFile, ".")
        ' With an empty name or no dot, the function returns Nothing, not the input.
        If varFirstPoint = 0 Then Exit Function
        fncgRemoveExt = vrlFile

        ' Characters are trimmed from the end until the result ends in a dot, so the last
        ' extension is removed: "a.b.txt" gives "a.b." and then "a.b".
        Do
            'It removes the last character
            fncgRemoveExt = Left(fncgRemoveExt, Len(fncgRemoveExt) - 1)
            If Right(fncgRemoveExt, 1) = "." Then Exit Do

        Loop
        fncgRemoveExt = Left(fncgRemoveExt, Len(fncgRemoveExt) - 1)

    End Function

    Sub subgSaveAppSettings()
        Dim fsmGeneral As String
        Dim inti As Short

        ' There is no error handler, so a failure to open or write raises to the caller.
        fsmGeneral = fncgCheckBackSlash(My.Application.Info.DirectoryPath) & fncgCheckBackSlash("sys") & "General.cfg"
        inti = FreeFile

        FileOpen(inti, fsmGeneral, OpenMode.Output)
        ' The five lines are written in the order fncgLoadAppSettings reads them back.
        PrintLine(inti, vrgCurUnitConfig.UnitName)
        PrintLine(inti, vrgCurUnitConfig.NumOfSections)
        PrintLine(inti, vrgCurParamFile)
        PrintLine(inti, vrgCurLang)
        PrintLine(inti, vrgCheckLimits)

        FileClose(inti)

    End Sub

    Function fncgLoadAppSettings() As Boolean
        Dim fsmGeneral As String
        Dim inti, intErr As Short
        Dim strText As String

        fsmGeneral = fncgCheckBackSlash(My.Application.Info.DirectoryPath) & fncgCheckBackSlash("sys") & "General.cfg"

        On Error GoTo fncgLoadAppSettings_Error
        inti = FreeFile

        FileOpen(inti, fsmGeneral, OpenMode.Input)
        ' The unit name and section count are read into strText and discarded, so the
        ' NumOfSections value set in Main stays in force.
        strText = LineInput(inti)
        Input(inti, strText)
        vrgCurParamFile = LineInput(inti)
        vrgCurLang = LineInput(inti)
        Input(inti, vrgCheckLimits)

        FileClose(inti)
        On Error GoTo 0

        fncgLoadAppSettings = True

        Exit Function

fncgLoadAppSettings_Error:
        intErr = MsgBox("Error loading file: " & fsmGeneral & Chr(13) & "Error number: " & Str(Err.Number) & "(" & Err.Description & ")")
        FileClose(inti)
        On Error GoTo 0
        fncgLoadAppSettings = False

    End Function

    Function fncgLoadOptionDefaults() As Boolean
        Dim fsmGeneral As String
        Dim inti, intErr As Short
        Dim strText As String

        fsmGeneral = fncgCheckBackSlash(My.Application.Info.DirectoryPath) & fncgCheckBackSlash("sys") & "defaultoption.cfg"

        'Control error routine
        On Error GoTo fncgLoadOptionDefaults_Error
        inti = FreeFile

        vrgOPTIONSParam.OPTIONS = ""

        FileOpen(inti, fsmGeneral, OpenMode.Input)
        ' Do...Loop Until reads at least once, so an empty file raises an error and goes to the
        ' handler.
        Do
            'Loads the file until the end.
            strText = LineInput(inti)
            vrgOPTIONSParam.OPTIONS = vrgOPTIONSParam.OPTIONS & strText & vbNewLine
        Loop Until EOF(inti)
        If vrgOPTIONSParam.OPTIONS <> "" Then
            ' Drops the two-character vbNewLine after the last line: lines "A" and "B" give "A" &
            ' vbNewLine & "B".
            vrgOPTIONSParam.OPTIONS = Left(vrgOPTIONSParam.OPTIONS, Len(vrgOPTIONSParam.OPTIONS) - 2)
        End If
        FileClose(inti)
        On Error GoTo 0
        fncgLoadOptionDefaults = True
        Exit Function

fncgLoadOptionDefaults_Error:
        intErr = MsgBox("Error loading file: " & fsmGeneral & Chr(13) & "Error number: " & Str(Err.Number) & "(" & Err.Description & ")")
        FileClose(inti)
        On Error GoTo 0
        fncgLoadOptionDefaults = False

    End Function


    Function fncgLoadExpertDefaults() As Boolean
        Dim fsmGeneral As String
        Dim inti, intErr As Short
        Dim strText As String
        Dim i As Short

        ' The language is a file-name prefix: with "ENGLISH" the file is
        ' sys\ENGLISHexpertsettings.cfg.
        fsmGeneral = fncgCheckBackSlash(My.Application.Info.DirectoryPath) & fncgCheckBackSlash("sys") & vrgCurLang & "expertsettings.cfg"

        'Control error routine
        On Error GoTo fncgLoadExpertDefaults_Error
        inti = FreeFile

        FileOpen(inti, fsmGeneral, OpenMode.Input)

        ' The file is laid out by field, not by sensor: four names, then four delays, and so on,
        ' 28 values in all; vrgExpertParam needs indexes 0 to 3.
        For i = 0 To 3
            'General information
            vrgExpertParam(i).SensorName = LineInput(inti)
        Next

        For i = 0 To 3
            Input(inti, vrgExpertParam(i).DELAY_US)
        Next

        For i = 0 To 3
            Input(inti, vrgExpertParam(i).SIGNAL)
        Next

        For i = 0 To 3
            Input(inti, vrgExpertParam(i).FREQUENCY)
        Next

        For i = 0 To 3
            Input(inti, vrgExpertParam(i).FILTER_LOW)
        Next

        For i = 0 To 3
            Input(inti, vrgExpertParam(i).FILTER_HIGH)
        Next

        For i = 0 To 3
            Input(inti, vrgExpertParam(i).PathSamples)
        Next

        FileClose(inti)
        On Error GoTo 0
        fncgLoadExpertDefaults = True
        Exit Function

fncgLoadExpertDefaults_Error:
        intErr = MsgBox("Error loading file: " & fsmGeneral & Chr(13) & "Error number: " & Str(Err.Number) & "(" & Err.Description & ")")
        FileClose(inti)
        On Error GoTo 0
        fncgLoadExpertDefaults = False

    End Function


    Function fncgRemoveRightNulls(ByRef vrlString As String) As String

        'This functions gets one string and returns a string
        'With the nulls (Chr(0)) at the end removed


        Dim varFound
        ' Local variable(s) to hold value(s).


        '* If there is a null (Chr(0)), just eliminate it, otherwise, keep it.


        varFound = InStr(vrlString, Chr(0))
        If varFound <> 0 Then
            ' The string is cut at the first Chr(0), not only at trailing ones, and since it is
            ' ByRef the caller's variable changes too: "ab" & Chr(0) & "cd" gives "ab".
            vrlString = Left(vrlString, varFound - 1)
        End If

        fncgRemoveRightNulls = vrlString

    End Function

    Function fncgDisplayError(ByRef vrlModule As String, Optional ByRef vrlAddlInfo As String = "", Optional ByRef vrlNoRepeat As Boolean = False, Optional ByRef vrlNoNext As Boolean = False, Optional ByRef vrlNoExitSub As Boolean = False, Optional ByRef vrlNoExitApp As Boolean = False) As Short

        ' This is the form's default instance, and its buttons are hidden on that shared instance.
        Dim frmLoal As frmErrorHandle = frmErrorHandle


        If vrlNoRepeat = True Then
            frmLoal.cmdRepeat.Visible = False
        End If

        If vrlNoNext = True Then
            frmLoal.cmdNext.Visible = False
        End If
        If vrlNoExitSub = True Then
            frmLoal.cmdExitSub.Visible = False
        End If
        If vrlNoExitApp = True Then
            frmLoal.cmdExitApp.Visible = False
        End If

        frmLoal.lblMessage.Text = fncgGetMes(87) & " " & vrlModule & Chr(13) & fncgGetMes(88) & " " & Trim(Str(Err.Number)) & Chr(13) & fncgGetMes(89) & " " & Err.Description


        frmLoal.lblAddlInfo.Text = fncgGetMes(90) & " " & vrlAddlInfo
        frmLoal.lblNextSteps.Text = fncgGetMes(91)

        frmLoal.ShowDialog()
        ' The result is whatever vrgErrorNextStep holds after the modal dialog closes; callers
        ' read it as 0 to 3 as in fngLoadAvailPCBs.
        fncgDisplayError = vrgErrorNextStep
        frmLoal = Nothing
    End Function


    Function fngAddLeftZeroOnDec(ByRef vrlString As String, Optional ByRef vrlShowComma As Boolean = False) As String
        Dim inti As Short

        ' An empty input returns Nothing.
        If vrlString = "" Then
            Exit Function
        End If

        ' The caller's variable is trimmed and rewritten in place because it is ByRef.
        vrlString = Trim(vrlString)
        If Left(vrlString, 1) = "." Then
            vrlString = "0" & vrlString
        ElseIf Left(vrlString, 2) = "-." Then
            vrlString = "-0." & Right(vrlString, Len(vrlString) - 2)
        End If

        'Only for presentation in the screen.
        If vrlShowComma = True Then
            ' Supress comma if you do not work with DOT/COMMA
            inti = InStr(vrlString, ".")
            If inti <> 0 Then
                ' Only the first dot is swapped: " -.25 " with vrlShowComma gives "-0,25".
                Mid(vrlString, inti, 1) = ","
            End If
        End If

        fngAddLeftZeroOnDec = vrlString

    End Function

    Function fncgAddLeftOfDec(ByRef vrlOrig As String) As String
        'Add Left zero for strings like .4641
        If Left(vrlOrig, 1) = "." Then
            fncgAddLeftOfDec = "0" & vrlOrig

            'Add Left zero for strings like -.4642
        ElseIf Left(vrlOrig, 2) = "-." Then
            ' "-.4642" gives "-0" & ".4642", that is "-0.4642". Unlike fngAddLeftZeroOnDec,
            ' nothing is trimmed and the caller's string is left alone.
            fncgAddLeftOfDec = "-0" & Right(vrlOrig, Len(vrlOrig) - 1)
        Else
            fncgAddLeftOfDec = vrlOrig
        End If
    End Function


End Module
