Option Strict Off
Option Explicit On

Module modStatistics

    ''' <summary>
    ''' One FileSystemObject is shared and created when the module loads.
    ''' </summary>
    Public vrgFileSys As Scripting.FileSystemObject = New Scripting.FileSystemObjectClass()

    Public Function fncgBrowseFile(ByRef vrlFileName As String, _
            Optional ByRef vrlDataTimeType As Short = 0, _
            Optional ByRef vrlFileType As Short = 0) _
    As Boolean
        'Routine is used to handle loading in files for time/frequency analysis
        Dim vrlString As String
        Dim vrlFileNum As Short

        vrlFileNum = FreeFile()
        ' No error handling is set here. The file must exist and hold at least one line, because
        ' LineInput runs before the first EOF check.
        FileOpen(vrlFileNum, vrlFileName, OpenMode.Input)
        Do
            vrlString = LineInput(vrlFileNum)
            Debug.Print(vrlString)
            fnclParseLine(vrlString)
        Loop While EOF(vrlFileNum) = False
        FileClose(vrlFileNum)

    End Function

    Private Function fnclParseLine(ByRef vrlLine As String, _
        Optional ByRef vrlDelimiter As String = "") As Boolean
        'vrlLine is CSV file
        'Creates and array of strings from line

        Dim vrlIndex As Short
        Dim vrlDelim As String
        Dim vrlElem As String

        ' An empty delimiter means ";".
        If vrlDelimiter = "" Then
            vrlDelim = ";"
        Else
            vrlDelim = vrlDelimiter
        End If
        vrlElem = ""
        For vrlIndex = 1 To Len(vrlLine)
            ' A delimiter prints the collected text; the field after the last one is printed after
            ' the loop: "a;b;c" prints "a", "b" and "c".
            If Mid(vrlLine, vrlIndex, 1) = vrlDelim Then
                Debug.Print(vrlElem)
                vrlElem = ""
            Else
                vrlElem = vrlElem + Mid(vrlLine, vrlIndex, 1)
            End If
        Next
        Debug.Print(vrlElem)
    End Function

End Module
