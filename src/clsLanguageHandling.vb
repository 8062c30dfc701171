Friend Class clsLanguageHandling
    '------------------------------------------------------------------------------------------
    ' Description: Language Handling class. Used to store the messages and GUI texts in
    '                  different languages.
    '
    '              The files whithin this class all have an extension of .UIT/ .MST/ .MLP
    '                  This is necessary for the resource - dll's that
    '                  Microsoft provides for language translation
    '              The files whithin this class are only handled as FIXED files (they act as
    '                  if they were databases). You get access to any record of UI at any time
    '              This class assumes that there are no empty records between existing records
    '
    '                  This class assumes, that IF there is a record in UI or Message file,
    '                                           there is also one in the other file!
    ' Change History:
    '  Created On: 01/10/96
    '
    '
    ' Variables and Structures
    Private Structure MsgType
        ''' <summary>
        ''' IndexMsg and TextMsg together make up one fixed-length record of the message file.
        ''' Changing either width changes the record length used in FileOpen.
        ''' </summary>
        Dim IndexMsg As Integer
        <VBFixedString(200)> Dim TextMsg As String
    End Structure

    ''' <summary>
    ''' The field widths fix the record layout of both the language and the ORIG UI files. Language
    ''' files are byte copies of the ORIG files, so both must share this layout.
    ''' </summary>
    Private Structure UIType
        Dim IndexUI As Integer
        <VBFixedString(50)> Dim ControlName As String
        <VBFixedString(50)> Dim FormName As String
        <VBFixedString(150)> Dim TextUI As String 'the 150 is not a mistake!
        <VBFixedString(100)> Dim TTText As String
    End Structure

    ''' <summary>
    ''' This is a single shared record buffer. The text properties only change the buffer; nothing
    ''' reaches the file until SaveCurrentUI or an index beyond the count is set, and every read
    ''' overwrites unsaved edits.
    ''' </summary>
    Private vrmUIText As New UIType
    Private vrmMsgText As MsgType
    Private vrmOrigUIText As UIType
    Private vrmOrigMsgText As MsgType

    Private vrmInit As Boolean
    Private vrmLanguages() As String
    Private vrmNumOfLanguages As Short
    Private vrmLanguageIndex As Short
    Private vrmCurLanguage As String
    Private vrmCurProject As String

    Private vrmUIFileNum As Short
    Private vrmMsgFileNum As Short
    Private vrmMsgFileOpen As Boolean
    Private vrmUIFileOpen As Boolean
    Private vrmFilesLocation As String
    Private vrmNumOfUIEntries As Integer
    Private vrmNumOfMsgEntries As Integer

    Private vrmOrigCurProject As String
    Private vrmOrigUIFileNum As Short
    Private vrmOrigMsgFileNum As Short
    Private vrmOrigMsgFileOpen As Boolean
    Private vrmOrigUIFileOpen As Boolean
    Private vrmOrigFilesLocation As String
    Private vrmOrigNumOfUIEntries As Integer
    Private vrmOrigNumOfMsgEntries As Integer

    ' Constants
    Private Const cnmUIFileExt As String = ".UIT"
    Private Const cnmMsgFileExt As String = ".MST"
    Private Const cnmProjectFileExt As String = ".MLP"
    Private Const cnmOrigFileName As String = "ORIG"
    Private Const cnmSpace As String = " "

    ' subroutines and functions in Public module
    Public Property TTText As String
        Get
            ' Fixed-length fields come back padded with spaces, so Trim is needed to get the
            ' stored text.
            Return Trim(vrmUIText.TTText)
        End Get
        Set(value As String)
            vrmUIText.TTText = value
        End Set
    End Property

    Public Property OrigTTText As String
        Get
            Return Trim(vrmOrigUIText.TTText)
        End Get
        Set(value As String)
            vrmOrigUIText.TTText = value
        End Set
    End Property

    Public Property UIText As String
        Get
            Return Trim(vrmUIText.TextUI)
        End Get
        Set(value As String)
            vrmUIText.TextUI = value
        End Set
    End Property

    Public Property OrigUIText As String
        Get
            Return Trim(vrmOrigUIText.TextUI)
        End Get
        Set(value As String)
            vrmOrigUIText.TextUI = value
        End Set
    End Property

    Public Property UIFormName As String
        Get
            Return Trim(vrmUIText.FormName)
        End Get
        Set(value As String)
            vrmUIText.FormName = value
        End Set
    End Property

    Public Property OrigUIFormName As String
        Get
            Return Trim(vrmOrigUIText.FormName)
        End Get
        Set(value As String)
            vrmOrigUIText.FormName = value
        End Set
    End Property

    Public Property UIControlName As String
        Get
            Return Trim(vrmUIText.ControlName)
        End Get
        Set(value As String)
            vrmUIText.ControlName = value
        End Set
    End Property

    Public Property origUIControlName As String
        Get
            Return Trim(vrmOrigUIText.ControlName)
        End Get
        Set(value As String)
            vrmOrigUIText.ControlName = value
        End Set
    End Property

    ''' <summary>
    ''' Setting the index opens the UI file on demand and then loads that record into the buffer.
    ''' </summary>
    Public Property UIIndex As Integer
        Get
            Return vrmUIText.IndexUI
        End Get
        Set(value As Integer)
            Dim vrfOK As Boolean
            vrmUIText.IndexUI = value
            If vrmUIFileOpen = False Then
                OpenUIAccess()
            End If
            If value > vrmNumOfUIEntries Then
                vrmUIText.IndexUI = value
                vrmUIText.FormName = ""
                vrmUIText.ControlName = ""
                vrmUIText.TextUI = ""
                vrmUIText.TTText = ""
                ' Setting an index above the current count writes a blank record there and so
                ' extends the file. The class assumes no gaps between records, so new entries
                ' should use NumOfUIEntries + 1. Index 0 is refused by fnclPutUITexts, and its
                ' result is discarded.
                vrfOK = fnclPutUITexts(value)
            Else
                vrfOK = fnclGetUITexts(value)
            End If
        End Set
    End Property

    Public Property OrigUIIndex As Integer
        Get
            Return vrmOrigUIText.IndexUI
        End Get
        Set(value As Integer)
            Dim vrfOK As Boolean
            vrmOrigUIText.IndexUI = value
            If vrmOrigUIFileOpen = False Then
                OrigOpenUIAccess()
            End If
            If value > vrmOrigNumOfUIEntries Then
                vrmOrigUIText.IndexUI = value
                vrmOrigUIText.FormName = ""
                vrmOrigUIText.ControlName = ""
                vrmOrigUIText.TextUI = ""
                vrmOrigUIText.TTText = ""
                vrfOK = fnclPutOrigUITexts(value)
            Else
                vrfOK = fnclGetOrigUITexts(value)
            End If
        End Set
    End Property

    Public ReadOnly Property NumOfUIEntries As Integer
        Get
            Return vrmNumOfUIEntries
        End Get
    End Property

    Public ReadOnly Property OrigNumOfUIEntries As Integer
        Get
            Return vrmOrigNumOfUIEntries
        End Get
    End Property

    Public Property MsgText As String
        Get
            Return Trim(vrmMsgText.TextMsg)
        End Get
        Set(value As String)
            vrmMsgText.TextMsg = value
        End Set
    End Property

    Public Property OrigMsgText As String
        Get
            Return Trim(vrmOrigMsgText.TextMsg)
        End Get
        Set(value As String)
            vrmOrigMsgText.TextMsg = value
        End Set
    End Property

    Public Property MsgIndex As Integer
        Get
            Return vrmMsgText.IndexMsg
        End Get
        Set(value As Integer)
            Dim vrfOK As Boolean
            vrmMsgText.IndexMsg = value
            If vrmMsgFileOpen = False Then
                OpenMsgAccess()
            End If
            If value > vrmNumOfMsgEntries Then
                vrmMsgText.IndexMsg = value
                vrmMsgText.TextMsg = ""
                vrfOK = fnclPutMsgTexts(value)
            Else
                vrfOK = fnclGetMsgTexts(value)
            End If
        End Set
    End Property

    Public Property OrigMsgIndex As Integer
        Get
            Return vrmOrigMsgText.IndexMsg
        End Get
        Set(value As Integer)
            Dim vrfOK As Boolean
            vrmOrigMsgText.IndexMsg = value
            If vrmOrigMsgFileOpen = False Then
                OrigOpenMsgAccess()
            End If
            If value > vrmOrigNumOfMsgEntries Then
                vrmOrigMsgText.IndexMsg = value
                vrmOrigMsgText.TextMsg = ""
                vrfOK = fnclPutOrigMsgTexts(value)
            Else
                vrfOK = fnclGetOrigMsgTexts(value)
            End If
        End Set
    End Property

    Public ReadOnly Property NumOfMsgEntries As Integer
        Get
            Return vrmNumOfMsgEntries
        End Get
    End Property

    Public ReadOnly Property OrigNumOfMsgEntries As Integer
        Get
            Return vrmOrigNumOfMsgEntries
        End Get
    End Property

    Public Property FilesLocation As String
        Get
            Return vrmFilesLocation
        End Get
        Set(value As String)
            vrmFilesLocation = value
        End Set
    End Property

    Public Property OrigFilesLocation As String
        Get
            Return vrmOrigFilesLocation
        End Get
        Set(value As String)
            vrmOrigFilesLocation = value
        End Set
    End Property

    Public Property LanguageCurName As String
        Get
            Return vrmCurLanguage
        End Get
        Set(value As String)
            vrmCurLanguage = value
        End Set
    End Property

    ''' <summary>
    ''' Valid values are 1..NumOfLanguages, because slot 0 of vrmLanguages is always Nothing.
    ''' </summary>
    Public WriteOnly Property LanguageIndex As Short
        Set(value As Short)
            vrmLanguageIndex = value
        End Set
    End Property

    Public ReadOnly Property LanguageAvailable As String
        Get
            ' vrmLanguages is only allocated by OpenProject or CreateNewLanguage, so reading this
            ' before either call throws.
            Return vrmLanguages(vrmLanguageIndex)
        End Get
    End Property

    Public ReadOnly Property NumOfLanguages As Short
        Get
            Return vrmNumOfLanguages
        End Get
    End Property

    Public Property ProjectName As String
        Get
            Return (vrmCurProject)
        End Get
        Set(value As String)
            ' File paths are built from the project name only when a file is opened, so the name
            ' is locked while any current file is open.
            If vrmUIFileOpen Or vrmMsgFileOpen Then
                MsgBox("Cannot change project because file" & vbCr & _
                      " access is still open!")
            Else
                vrmCurProject = value
            End If
        End Set
    End Property

    Public Property OrigProjectName As String
        Get
            Return vrmOrigCurProject
        End Get
        Set(value As String)
            If vrmOrigUIFileOpen Or vrmOrigMsgFileOpen Then
                MsgBox("Cannot change Orig project because file" & vbCr & _
                      " access is still open!")
            Else
                vrmOrigCurProject = value
            End If
        End Set
    End Property

    ' subroutines and functions in class
    Public Sub OpenUIAccess()
        sublOpenUIFile()
    End Sub

    Public Sub OrigOpenUIAccess()
        'this function will open the UI File for the current language in random mode
        sublOpenOrigUIFile()
    End Sub

    Public Sub CloseUIAccess()
        'this function will close the UI File of the current language
        sublCloseUIFile()
    End Sub

    Public Sub OrigCloseUIAccess()
        'this function will close the UI File of the current language
        sublCloseOrigUIFile()
    End Sub

    Public Sub OrigDeleteUIFile()
        'this function will delete the UI File of the current language
        Dim vrlMsg As String
        Dim vrlAnswer As Short
        vrlMsg = "Really delete UI File for language " & vrmCurLanguage & "?"
        ' DefaultButton2 makes No the default, so pressing Enter does not delete.
        vrlAnswer = MsgBox(vrlMsg, MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, _
                           "Delete UI File")

        If vrlAnswer = MsgBoxResult.Yes Then
            If vrmUIFileOpen Then
                CloseUIAccess()
            End If
            OrigCloseUIAccess()
            ' A Kill error, such as a missing file, is ignored.
            On Error Resume Next

            Kill(fnclFilesFolder() & "\" & cnmOrigFileName & vrmCurProject & cnmUIFileExt)

            On Error GoTo 0
        End If
    End Sub

    Public Function FindUIByName(ByRef vrlName As String) As Boolean
        Return False
    End Function

    Public Function FindUIByIndex(ByRef vrlIndex As Integer) As Boolean
        'this function will search through the UI File starting at the beginning to add
        'up all the length to the end of the UIFile or the requested index. It then repositions
        'the FilePointer to its original location.
        'if successfull return true, if not successfull false, keeping file pointers intact
        Dim vrfOK As Boolean
        ' This reads the record directly. It does not open the file, and it shows a message box
        ' and returns False when the UI file is closed.
        vrfOK = fnclGetUITexts(vrlIndex)
        Return (vrfOK)
    End Function

    Public Function OrigFindUIByIndex(ByRef vrlIndex As Integer) As Boolean
        'this function will search through the Orig - UI File starting at the beginning to add
        'up all the length to the end of the UIFile or the requested index. It then repositions
        'the FilePointer to its original location.
        'if successfull return true, if not successfull false, keeping file pointers intact
        Dim vrfOK As Boolean
        vrfOK = fnclGetOrigUITexts(vrlIndex)
        Return (vrfOK)
    End Function

    ''' <summary>
    ''' Nothing is written for index 0 or when the file is closed, and no error reaches the caller.
    ''' </summary>
    Public Sub SaveCurrentUI(ByRef vrlIndex As Integer)

        'This function will save the current UI Text held in UIText at the given index

        Dim vrfOK As Boolean
        vrfOK = fnclPutUITexts(vrlIndex)
    End Sub

    Public Sub OrigSaveCurrentUI(ByRef vrlIndex As Integer)

        'This function will save the current Orig - UI Text held in OrigUIText at the given index

        Dim vrfOK As Boolean
        vrfOK = fnclPutOrigUITexts(vrlIndex)
    End Sub

    Public Sub OpenMsgAccess()
        'this function will open the Message File for the current language in random mode
        sublOpenMsgFile()
    End Sub

    Public Sub OrigOpenMsgAccess()
        'this function will open the Message File for the current language in random mode
        sublOpenOrigMsgFile()
    End Sub

    Public Sub CloseMsgAccess()
        'this function will close the Message File of the current language
        sublCloseMsgFile()
    End Sub

    Public Sub OrigCloseMsgAccess()
        'this function will close the Message File of the current language
        sublCloseOrigMsgFile()
    End Sub

    Public Sub OrigDeleteMsgFile()
        'this function will delete the Message File of the current language
        Dim vrlMsg As String
        Dim vrlAnswer As Short
        vrlMsg = "Really delete Message File for language" & vrmCurLanguage & "?"
        vrlAnswer = MsgBox(vrlMsg, MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, _
                           "Delete Message File")

        If vrlAnswer = MsgBoxResult.Yes Then
            If vrmMsgFileOpen Then
                CloseMsgAccess()
            End If
            OrigCloseMsgAccess()
            On Error Resume Next

            Kill(fnclFilesFolder() & "\" & cnmOrigFileName & vrmCurProject & cnmMsgFileExt)

            On Error GoTo 0
        End If
    End Sub

    Public Function GetMessageText(ByRef vrlIndex As Integer) As String
        'this function takes the number and gets the requested message
        Dim vrfOK As Boolean

        If vrmMsgFileOpen = False Then
            OpenMsgAccess()
        End If
        ' A missing entry returns Nothing, while a failed read returns "". Callers can tell the
        ' two apart.
        If vrlIndex > vrmNumOfMsgEntries Then
            Return Nothing
        Else
            vrfOK = fnclGetMsgTexts(vrlIndex)
            If vrfOK = True Then
                Return Trim(vrmMsgText.TextMsg)
            Else
                Return ""
            End If
        End If
    End Function

    Public Function OrigGetMessageText(ByRef vrlIndex As Integer) As String
        'this function takes the number and gets the requested message
        Dim vrfOK As Boolean

        If vrmOrigMsgFileOpen = False Then
            OrigOpenMsgAccess()
        End If
        If vrlIndex > vrmOrigNumOfMsgEntries Then
            ' Str gives a leading space for positive numbers, for example Str(12) = " 12"; Trim
            ' removes it.
            MsgBox("Requested entry does not exist - Max " & _
                   Trim(Str(vrmOrigNumOfMsgEntries)) & "!")
            Return Nothing
        Else
            vrfOK = fnclGetOrigMsgTexts(vrlIndex)
            If vrfOK = True Then
                Return Trim(vrmOrigMsgText.TextMsg)
            Else
                Return ""
            End If
        End If
    End Function

    Public Sub SaveCurrentMsg(ByRef vrlIndex As Integer)

        'This function will save the current message text held in MsgText at the given index
        Dim vrfOK As Boolean
        vrfOK = fnclPutMsgTexts(vrlIndex)
    End Sub

    Public Sub OrigSaveCurrentMsg(ByRef vrlIndex As Integer)

        'This function will save the current message text held in OrigMsgText at the given index
        Dim vrfOK As Boolean
        vrfOK = fnclPutOrigMsgTexts(vrlIndex)
    End Sub

    Public Sub OrigCreateNewProject(ByRef vrlProject As String)
        'this function will create a new project
        'this shall only be called when the orig messages are to be created
        sublOrigCreateNewProjectFile(vrlProject)
    End Sub

    Public Sub OpenProject(ByRef vrlProjectFile As String)
        'this will read in the project data of the Project File (.MLP) and initialize
        'it as long as all Message and UI files are closed! 
        sublOpenProject(vrlProjectFile)

    End Sub

    Public Function CreateNewLanguage(ByRef vrlLanguage As String) As Boolean
        Return fnclCreateLanguage(vrlLanguage)
    End Function

    Public Function RemoveLanguage(ByRef vrlLanguage As String) As Boolean
        Return fnclRemoveLanguage(vrlLanguage)
    End Function

    'subroutines and functions private to class
    Private Function fnclGetUITexts(ByRef vrlIndex As Integer) As Boolean

        If vrmUIFileOpen Then
            FileGet(vrmUIFileNum, vrmUIText, vrlIndex)
            ' A record area that was never written reads back as null characters, so it is cleared
            ' to "". Only TextUI and TTText are checked; FormName and ControlName are returned as
            ' read.
            If Left(vrmUIText.TextUI, 1) = vbNullChar Then
                vrmUIText.TextUI = ""
            End If
            If Left(vrmUIText.TTText, 1) = vbNullChar Then
                vrmUIText.TTText = ""
            End If
            Return True
        Else
            MsgBox("UI - File is not open!")
            Return False
        End If

    End Function

    Private Function fnclGetOrigUITexts(ByRef vrlIndex As Integer) As Boolean

        If vrmOrigUIFileOpen Then
            FileGet(vrmOrigUIFileNum, vrmOrigUIText, vrlIndex)
            If Left(vrmOrigUIText.TextUI, 1) = vbNullChar Then
                vrmOrigUIText.TextUI = ""
            End If
            If Left(vrmOrigUIText.TTText, 1) = vbNullChar Then
                vrmOrigUIText.TTText = ""
            End If
            Return True
        Else
            MsgBox("Orig UI - File is not open!")
            Return False
        End If

    End Function

    Private Function fnclPutUITexts(ByRef vrlIndex As Integer) As Boolean

        If vrlIndex = 0 Then 'do not save record at index = 0
            Return False
        ElseIf vrmUIFileOpen Then
            FilePut(vrmUIFileNum, vrmUIText, vrlIndex)
            ' The count is recomputed from the file length, so writing past the end grows it. A
            ' file of 10 records written at index 11 gives 11. The division is floating point, and
            ' assigning it to an Integer rounds, so a partial record at the end is rounded rather
            ' than truncated.
            vrmNumOfUIEntries = LOF(vrmUIFileNum) / Len(vrmUIText)
            Return True
        Else
            MsgBox("UI - File is not open!")
            Return False
        End If
    End Function

    Private Function fnclPutOrigUITexts(ByRef vrlIndex As Integer) As Boolean

        If vrlIndex = 0 Then 'do not save record at index = 0
            Return False
        ElseIf vrmOrigUIFileOpen Then
            FilePut(vrmOrigUIFileNum, vrmOrigUIText, vrlIndex)
            vrmOrigNumOfUIEntries = LOF(vrmOrigUIFileNum) / Len(vrmOrigUIText)
            Return True
        Else
            MsgBox("Orig - UI - File is not open!")
            Return False
        End If
    End Function

    Private Sub sublOpenUIFile()
        Dim vrlFile
        If vrmFilesLocation = "" Then
            vrlFile = modMainMod.fncgCheckBackSlash(My.Application.Info.DirectoryPath)
        Else
            vrlFile = modMainMod.fncgCheckBackSlash(vrmFilesLocation)
        End If

        ' The file name is language + project + extension. For example, language "FR" with project
        ' "P1" gives "FRP1.UIT". A language named ORIG would therefore point at the template files
        ' themselves.
        vrlFile = vrlFile & vrmCurLanguage & vrmCurProject & cnmUIFileExt

        ' Opening is done only once. If the language or project changes while the file is open, it
        ' keeps pointing at the old file until it is closed.
        If vrmUIFileOpen = False Then
            ' Each file keeps its own number, so the current and Orig UI and message files can be
            ' open at the same time.
            vrmUIFileNum = FreeFile()
            ' The record length is the length of the structure. Record n starts at (n - 1) *
            ' Len(vrmUIText), so changing a field width in UIType makes existing files unreadable.
            FileOpen(vrmUIFileNum, vrlFile, OpenMode.Random, , , Len(vrmUIText))
            vrmUIFileOpen = True
            ' Random mode creates the file if it is missing, so a new file opens with 0 entries.
            vrmNumOfUIEntries = LOF(vrmUIFileNum) / Len(vrmUIText)
        End If
    End Sub

    Private Sub sublOpenOrigUIFile()
        Dim vrlFile
        If vrmOrigFilesLocation = "" Then
            vrlFile = My.Application.Info.DirectoryPath & "\"
        Else
            vrlFile = vrmOrigFilesLocation & "\"
        End If

        vrlFile = vrlFile & cnmOrigFileName & vrmOrigCurProject & cnmUIFileExt

        If vrmOrigUIFileOpen = False Then
            vrmOrigUIFileNum = FreeFile()
            FileOpen(vrmOrigUIFileNum, vrlFile, OpenMode.Random, , , Len(vrmOrigUIText))
            vrmOrigUIFileOpen = True
            vrmOrigNumOfUIEntries = LOF(vrmOrigUIFileNum) / Len(vrmOrigUIText)
        End If

    End Sub

    ''' <summary>
    ''' Does nothing when the file is already closed, so it can be called unconditionally.
    ''' </summary>
    Private Sub sublCloseUIFile()
        If vrmUIFileOpen = True Then
            FileClose(vrmUIFileNum)
            vrmUIFileOpen = False
        End If
    End Sub

    Private Sub sublCloseOrigUIFile()
        If vrmOrigUIFileOpen = True Then
            FileClose(vrmOrigUIFileNum)
            vrmOrigUIFileOpen = False
        End If
    End Sub

    Private Function fnclGetMsgTexts(ByRef vrlIndex As Integer) As Boolean

        If vrmMsgFileOpen = True Then
            FileGet(vrmMsgFileNum, vrmMsgText, vrlIndex)
            Return True
        Else
            MsgBox("msg - file is not open!")
            Return False
        End If
    End Function

    Private Function fnclGetOrigMsgTexts(ByRef vrlIndex As Integer) As Boolean

        If vrmOrigMsgFileOpen = True Then
            FileGet(vrmOrigMsgFileNum, vrmOrigMsgText, vrlIndex)
            Return True
        Else
            MsgBox("Orig Msg - File is not open!")
            Return False
        End If
    End Function

    Private Function fnclPutMsgTexts(ByRef vrlIndex As Integer) As Boolean

        If vrlIndex = 0 Then 'do not save record at index = 0
            Return False
        ElseIf vrmMsgFileOpen Then
            FilePut(vrmMsgFileNum, vrmMsgText, vrlIndex)
            vrmNumOfMsgEntries = LOF(vrmMsgFileNum) / Len(vrmMsgText)
            Return True
        Else
            MsgBox("Msg - File is not open!")
            Return False
        End If
    End Function

    Private Function fnclPutOrigMsgTexts(ByRef vrlIndex As Integer) As Boolean

        If vrlIndex = 0 Then 'do not save record at index = 0
            Return False
        ElseIf vrmOrigMsgFileOpen Then
            FilePut(vrmOrigMsgFileNum, vrmOrigMsgText, vrlIndex)
            vrmOrigNumOfMsgEntries = LOF(vrmOrigMsgFileNum) / Len(vrmOrigMsgText)
            Return True
        Else
            MsgBox("Orig Msg - File is not open!")
            Return False
        End If
    End Function

    Private Sub sublOpenMsgFile()
        Dim vrlFile
        If vrmFilesLocation = "" Then
            vrlFile = modMainMod.fncgCheckBackSlash(My.Application.Info.DirectoryPath)
        Else
            vrlFile = modMainMod.fncgCheckBackSlash(vrmFilesLocation)
        End If

        vrlFile = vrlFile & vrmCurLanguage & vrmCurProject & cnmMsgFileExt

        If vrmMsgFileOpen = False Then
            vrmMsgFileNum = FreeFile()
            FileOpen(vrmMsgFileNum, vrlFile, OpenMode.Random, , , Len(vrmMsgText))
            vrmMsgFileOpen = True
            vrmNumOfMsgEntries = LOF(vrmMsgFileNum) / Len(vrmMsgText)
        End If
    End Sub

    Private Sub sublOpenOrigMsgFile()
        Dim vrlFile
        If vrmOrigFilesLocation = "" Then
            vrlFile = My.Application.Info.DirectoryPath & "\"
        Else
            vrlFile = vrmOrigFilesLocation & "\"
        End If

        vrlFile = vrlFile & cnmOrigFileName & vrmOrigCurProject & cnmMsgFileExt

        If vrmOrigMsgFileOpen = False Then
            vrmOrigMsgFileNum = FreeFile()
            FileOpen(vrmOrigMsgFileNum, vrlFile, OpenMode.Random, , , Len(vrmOrigMsgText))
            vrmOrigMsgFileOpen = True
            vrmOrigNumOfMsgEntries = LOF(vrmOrigMsgFileNum) / Len(vrmOrigMsgText)
        End If
    End Sub

    Private Sub sublCloseMsgFile()
        If vrmMsgFileOpen = True Then
            FileClose(vrmMsgFileNum)
            vrmMsgFileOpen = False
        End If
    End Sub

    Private Sub sublCloseOrigMsgFile()
        If vrmOrigMsgFileOpen = True Then
            FileClose(vrmOrigMsgFileNum)
            vrmOrigMsgFileOpen = False
        End If
    End Sub

    Private Sub sublOrigCreateNewProjectFile(ByRef vrlProjectName As String)
        Dim vrlFileName As String
        Dim vrlFileNum As Short

        If vrmOrigFilesLocation = "" Then
            vrlFileName = My.Application.Info.DirectoryPath & "\"
        Else
            vrlFileName = vrmOrigFilesLocation & "\"
        End If

        vrlFileName = vrlFileName & cnmOrigFileName & vrlProjectName & cnmProjectFileExt
        vrlFileNum = FreeFile()
        ' Output mode creates the file or truncates an existing one. The new project file holds
        ' only the project name, with no languages.
        FileOpen(vrlFileNum, vrlFileName, OpenMode.Output)

        PrintLine(vrlFileNum, vrlProjectName)
        FileClose(vrlFileNum)
    End Sub

    Private Sub sublOpenProject(ByRef vrlFileName As String)
        'Open the appropriate project file. Read in the project name
        'and search for all languages and store them in an array
        Dim vrlFileNum As Short
        Dim vrlLanguage As String

        ' This stays in effect for the rest of the sub, so errors from LineInput or EOF are passed
        ' over silently, not only the open error checked below.
        On Error Resume Next

        vrlFileNum = FreeFile()
        FileOpen(vrlFileNum, vrlFileName, OpenMode.Input)

        If Err.Number <> 0 Then
            'If file not found - abort further opening procedure
            MsgBox("Project file " & vrlFileName & vbCr & "not found!")
            FileClose(vrlFileNum)
            On Error GoTo 0
            Exit Sub
        End If

        ' The first line is always the project name. It is assigned directly, so the open-file
        ' check in ProjectName does not apply; close all files before calling this.
        vrmCurProject = LineInput(vrlFileNum)
        vrmNumOfLanguages = 0
        Do
            If EOF(vrlFileNum) = False Then
                vrlLanguage = LineInput(vrlFileNum)
                If vrlLanguage <> "" Then
                    vrmNumOfLanguages = vrmNumOfLanguages + 1
                    ' Slot 0 is always set to Nothing, so languages are kept at
                    ' 1..vrmNumOfLanguages. A project file reading "P1", "EN", "", "FR" gives
                    ' vrmNumOfLanguages = 2, vrmLanguages(1) = "EN" and vrmLanguages(2) = "FR";
                    ' blank lines are skipped.
                    ReDim Preserve vrmLanguages(vrmNumOfLanguages)
                    vrmLanguages(0) = Nothing
                    vrmLanguages(vrmNumOfLanguages) = vrlLanguage
                End If
            End If
        Loop Until EOF(vrlFileNum)
        FileClose(vrlFileNum)
    End Sub

    ''' <summary>
    ''' This rewrites the whole project file: the project name first, then languages 1..N in array
    ''' order. The file name always starts with ORIG and uses vrmFilesLocation.
    ''' </summary>
    Private Sub sublSaveProject()
        'This will save all languages known and the project name to the current project file
        Dim vrlFileName As String
        Dim vrlFileNum As Short
        Dim vrlCount As Short

        vrlFileName = fnclFilesFolder() & "\" & cnmOrigFileName & vrmCurProject & cnmProjectFileExt
        vrlFileNum = FreeFile()
        FileOpen(vrlFileNum, vrlFileName, OpenMode.Output)
        PrintLine(vrlFileNum, vrmCurProject)

        For vrlCount = 1 To vrmNumOfLanguages
            PrintLine(vrlFileNum, vrmLanguages(vrlCount))
        Next
        FileClose(vrlFileNum)

    End Sub

    Private Function fnclFilesFolder() As String
        If vrmFilesLocation = "" Then
            Return My.Application.Info.DirectoryPath
        End If
        Return vrmFilesLocation
    End Function

    ''' <summary>
    ''' The new language starts with a copy of the ORIG UI and message files, so it holds the
    ''' template texts and the same record counts. The name check ignores case, and the name is
    ''' stored in upper case.
    ''' </summary>
    Private Function fnclCreateLanguage(ByRef vrlLanguageName As String) As Boolean
        'this function will create a new language by copying the Message and UI File to
        'the location specified in the MSG - file (there is no new Orig - message)
        Dim vrlCount As Short
        Dim vrlFileName As String
        Dim vrlNewFileName As String
        Dim vrlAnswer As Short
        Dim vrlFoundFile As String

        'first check if indeed the language does not exist ... if so quit.
        For vrlCount = 1 To vrmNumOfLanguages
            If UCase(vrlLanguageName) = UCase(vrmLanguages(vrlCount)) Then
                MsgBox("Language already exists - please enter a different name!")
                Return False
            End If
        Next

        'if the language, does not exist, create the UI and message files for it
        'first close the Message and UI File of current language


        sublCloseMsgFile()
        ' All four files are closed before copying, so no handle is held on a file being
        ' overwritten. They stay closed afterwards; the next index setter reopens them.
        sublCloseUIFile()
        sublCloseOrigMsgFile()
        sublCloseOrigUIFile()

        'now copy Original UI File into new one
        vrlFileName = fnclFilesFolder() & "\" & cnmOrigFileName & vrmCurProject & cnmUIFileExt
        vrlNewFileName = fnclFilesFolder() & "\" & vrlLanguageName & vrmCurProject & cnmUIFileExt

        vrlFoundFile = Dir(vrlNewFileName)
        If vrlFoundFile <> "" Then
            vrlAnswer = MsgBox("File " & vrlNewFileName & " already exists - overwright?", _
                               MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, _
                               "Create new language")
            ' If the overwrite is declined, the existing file is kept, but the language is still
            ' added and True is returned.
            If vrlAnswer = MsgBoxResult.Yes Then
                FileCopy(vrlFileName, vrlNewFileName)
            End If
        Else
            ' An error from FileCopy, such as a missing ORIG file, leaves before the language is
            ' added, so the project file is not changed.
            FileCopy(vrlFileName, vrlNewFileName)
        End If

        'now copy Original Message File into new one
        vrlFileName = fnclFilesFolder() & "\" & cnmOrigFileName & vrmCurProject & cnmMsgFileExt
        vrlNewFileName = fnclFilesFolder() & "\" & vrlLanguageName & vrmCurProject & cnmMsgFileExt

        vrlFoundFile = Dir(vrlNewFileName)
        If vrlFoundFile <> "" Then
            vrlAnswer = MsgBox("File " & vrlNewFileName & " already exists - overwright?", _
                               MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, _
                               "Create new language")
            If vrlAnswer = MsgBoxResult.Yes Then
                FileCopy(vrlFileName, vrlNewFileName)
            End If
        Else
            FileCopy(vrlFileName, vrlNewFileName)
        End If

        'if we get this far, we should have new message and UI FILES, so now
        'add language to language array and save it in our project file

        vrmNumOfLanguages = vrmNumOfLanguages + 1
        ReDim Preserve vrmLanguages(vrmNumOfLanguages)
        vrmLanguages(vrmNumOfLanguages) = UCase(vrlLanguageName)

        sublSaveProject()
        Return True
    End Function

    ''' <summary>
    ''' Returns False if the user cancels or the name is not listed. Once the entry has been removed
    ''' it returns True, whether or not the files are then deleted.
    ''' </summary>
    Private Function fnclRemoveLanguage(ByRef vrlLanguage As String) As Boolean
        'this function will remove a language from the project by deleting the references
        'in the language array and the UI and Message-Files from the directory

        Dim vrlCount As Short
        Dim vrlFoundIndex As Short
        Dim vrlAnswer As Short
        Dim vrlSearchFile As String
        Dim vrlFoundFile As String

        'first check if the language is perhaps the last in this project ... if so quit
        If vrmNumOfLanguages = 1 Then
            MsgBox("Cannot remove last language in this project!" & vbCr & _
                   "Create a new language first before removing this language.")
            Return False
        End If

        'now check that we are indeed intended to delete the language

        vrlAnswer = MsgBox("Really remove language " & vrlLanguage & " from project?", _
                           MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, _
                           "Remove a language")
        If vrlAnswer = MsgBoxResult.No Then
            Return False
        End If

        'if we get this far we must delete an entry from the languages

        'search for the entry
        Dim vrlFound As Boolean
        vrlFound = False
        ' The comparison ignores case. The loop does not stop at a match, so with duplicate
        ' entries the last one is removed.
        For vrlCount = 1 To vrmNumOfLanguages
            If UCase(vrmLanguages(vrlCount)) = UCase(vrlLanguage) Then
                vrlFound = True
                vrlFoundIndex = vrlCount
            End If
        Next

        If vrlFound Then
            If vrlFoundIndex = vrmNumOfLanguages Then
                vrmNumOfLanguages = vrmNumOfLanguages - 1
                ReDim Preserve vrmLanguages(vrmNumOfLanguages)
            Else
                ' Later entries shift down one place to keep 1..N contiguous. For example,
                ' removing B from A, B, C leaves A, C with a count of 2.
                For vrlCount = vrlFoundIndex To vrmNumOfLanguages - 1
                    vrmLanguages(vrlCount) = vrmLanguages(vrlCount + 1)
                Next
                vrmNumOfLanguages = vrmNumOfLanguages - 1
                ReDim Preserve vrmLanguages(vrmNumOfLanguages)
            End If
            fnclRemoveLanguage = True
        Else
            MsgBox("Language entry for language " & vrlLanguage & " not found")
            Return False
        End If

        ' The project file is saved before asking about the files, so answering No below still
        ' removes the language from the project.
        sublSaveProject()

        vrlAnswer = MsgBox("Language " & vrlLanguage & " removed from project!" & vbCr & _
                           "delete appropriate language files too?", _
                           MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, _
                           "Remove language files")

        If vrlAnswer = MsgBoxResult.No Then
            ' This returns True because the result was already set above.
            Exit Function
        End If

        ' All files are closed first, because the language being removed may be the one whose
        ' files are open.
        sublCloseMsgFile()
        sublCloseUIFile()
        sublCloseOrigMsgFile()
        sublCloseOrigUIFile()

        vrlSearchFile = vrmFilesLocation & "\" & vrlLanguage & vrmCurProject & cnmUIFileExt
        vrlFoundFile = Dir(vrlSearchFile)
        ' Dir returns "" when the file is missing, so Kill is only called on files that exist.
        If vrlFoundFile <> "" Then
            Kill(vrlSearchFile)
        End If

        vrlSearchFile = vrmFilesLocation & "\" & vrlLanguage & vrmCurProject & cnmMsgFileExt
        vrlFoundFile = Dir(vrlSearchFile)
        If vrlFoundFile <> "" Then
            Kill(vrlSearchFile)
        End If

    End Function

End Class
