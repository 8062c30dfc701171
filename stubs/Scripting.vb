' Stand-in for the COM library Scripting (scrrun.dll, FileSystemObject), which is not to be had
' here. Only the members the program calls.
Namespace Global.Scripting

    Public Interface FileSystemObject
        Function GetFileName(ByVal path As String) As String
        Function FileExists(ByVal fileSpec As String) As Boolean
    End Interface

    Public Class FileSystemObjectClass
        Implements FileSystemObject

        Public Function GetFileName(ByVal path As String) As String Implements FileSystemObject.GetFileName
            Return path.Substring(path.LastIndexOfAny({"\"c, "/"c}) + 1)
        End Function

        Public Function FileExists(ByVal fileSpec As String) As Boolean Implements FileSystemObject.FileExists
            Return IO.File.Exists(fileSpec)
        End Function
    End Class

End Namespace
