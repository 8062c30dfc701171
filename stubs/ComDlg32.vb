' Stand-in for the Windows calls of OpenSaveDLG: comdlg32's GetOpenFileNameA / GetSaveFileNameA
' and kernel32's GetShortPathNameA, which are not to be had here. The dialogs are Windows Forms'
' own OpenFileDialog / SaveFileDialog, shown with what Show puts in OPENFILENAME.
Option Strict Off

Partial Class OpenSaveDLG

    ' As the Windows calls: 1 with the chosen path in lpstrFile, or 0 when the user cancels.
    Private Function GetOpenFileName(ByRef pOpenfilename As OPENFILENAME) As Integer
        Return ShowFileDialog(New OpenFileDialog, pOpenfilename)
    End Function

    ' Show sets no OFN_OVERWRITEPROMPT, so no overwrite question is asked.
    Private Function GetSaveFileName(ByRef pOpenfilename As OPENFILENAME) As Integer
        Return ShowFileDialog(New SaveFileDialog With {.OverwritePrompt = False}, pOpenfilename)
    End Function

    Private Function ShowFileDialog(ByVal vrlDialog As FileDialog, ByRef pOpenfilename As OPENFILENAME) As Integer
        With pOpenfilename
            vrlDialog.Title = .lpstrTitle
            ' Win32 filter: description and pattern separated by Chr(0); Windows Forms takes "|".
            vrlDialog.Filter = Join(Split(.lpstrFilter.TrimEnd(Chr(0)), Chr(0)), "|")
            vrlDialog.InitialDirectory = .lpstrInitialDir
            ' The file name buffer is padded with Chr(0).
            vrlDialog.FileName = Split(.lpstrFile, Chr(0))(0)
            If vrlDialog.ShowDialog() <> DialogResult.OK Then Return 0
            .lpstrFile = vrlDialog.FileName
        End With
        Return 1
    End Function

    ' There are no short (8.3) names here: the short path is the long one.
    Private Function GetShortPathName(ByVal lpszLongPath As String, ByRef lpszShortPath As String, ByVal cchBuffer As Integer) As Integer
        lpszShortPath = lpszLongPath
        Return Len(lpszLongPath)
    End Function
End Class
