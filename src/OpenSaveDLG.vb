''' <summary>
''' Wraps the ANSI common Open and Save dialogs from comdlg32.
''' </summary>
Class OpenSaveDLG

    Private OwnerVAR As Integer
    Private FilterVAR As String
    Private DialogTitleVAR As String
    Private InitDirVAR As String
    Private ReturnPathVAR As String
    Private ShortFileNameVAR As Boolean
    Private FileNameVAR As String
    Private ReadOnlyVAR As Boolean
    Private OldStyleVAR As Boolean
    Private CancelErrorVAR As Boolean

    Private Const OFN_READONLY As Short = &H1
    Private Const OFN_EXPLORER As Integer = &H80000
    Private Const OFN_ALLOWMULTISELECT As Short = &H200


    ' **************************************************************************************************
    ' *                             Types and Enums
    ' *
    ' * These are the custom typs required to use the GetOpenFileName() Api
    ' * They are used as parameters and return variables by the API call
    ' *
    ' **************************************************************************************************
    Private Structure OPENFILENAME
        ''' <summary>
        ''' Passed ByRef to the API, so field order and sizes must follow the native OPENFILENAME
        ''' layout.
        ''' </summary>
        Dim lStructSize As Integer
        Dim hwnd As Integer
        Dim hInstance As Integer
        Dim lpstrFilter As String
        Dim lpstrCustomFilter As String
        Dim nMaxCustFilter As Integer
        Dim nFilterIndex As Integer
        Dim lpstrFile As String
        Dim nMaxFile As Integer
        Dim lpstrFileTitle As String
        Dim nMaxFileTitle As Integer
        Dim lpstrInitialDir As String
        Dim lpstrTitle As String
        Dim Flags As Integer
        Dim nFileOffset As Short
        Dim nFileExtension As Short
        Dim lpstrDefExt As String
        Dim lCustData As Integer
        Dim lpfnHook As Integer
        Dim lpTemplateName As String
    End Structure
    ' **************************************************************************************************
    ' *                             Functions/Procedures
    ' *
    ' * These are the custom functions/procedures used in making the Api
    ' * calls.
    ' *
    ' **************************************************************************************************
    ' Purpose   : Open the OpenFile dialog
    Public Function Show(ByVal opensavecondition As Short) As Boolean ' returns true / false
        Dim lReturn As Integer
        Dim OFN As OPENFILENAME

        ' The API uses this size to tell which version of the structure it was given.
        OFN.lStructSize = System.Runtime.InteropServices.Marshal.SizeOf(OFN) ' set the structure size
        OFN.hwnd = Owner ' set the owner of the dialog
        OFN.lpstrTitle = DialogTitle ' could store this in a class variable
        ' The dialog writes the chosen path into this buffer. A FileName longer than 250
        ' characters gives a negative count, and New String throws.
        OFN.lpstrFile = FileName & New String(Chr(0), 250 - Len(FileName)) ' create buffer for return, set init file name
        OFN.nMaxFile = Len(OFN.lpstrFile)
        OFN.lpstrFileTitle = New String(Chr(0), 255) ' create buffer
        OFN.nMaxFileTitle = 255
        OFN.lpstrFilter = Filter_Renamed
        OFN.nFilterIndex = 1
        OFN.lpstrInitialDir = InitDir
        OFN.Flags = OFN_ALLOWMULTISELECT
        ' Combined with Or, so a ReadOnly dialog keeps the multiselect flag set just
        ' above.
        If ReadOnlyVAR = True Then OFN.Flags = OFN.Flags Or OFN_READONLY
        ' Without OFN_EXPLORER the old-style dialog is shown; otherwise the Explorer-style one.
        If OldStyle = True Then
            OFN.Flags = OFN.Flags Or OFN_ALLOWMULTISELECT
        Else
            OFN.Flags = OFN.Flags Or OFN_EXPLORER
        End If

        ' Now show the dialog - check return value to determine a cancel
        If opensavecondition = 0 Then
            lReturn = GetOpenFileName(OFN) ' open the common dialog Open File or
        Else
            lReturn = GetSaveFileName(OFN) ' the common dialog SaveAs File
        End If
        Select Case lReturn
            Case 1
                Show = True
                ReturnPath = Trim(OFN.lpstrFile)
            Case 0
                ReturnPath = vbNullString
                ' With CancelError set, a cancel raises error 18, so the caller gets an exception
                ' instead of a False result.
                If CancelError = True Then
                    Err.Clear()
                    Err.Raise(18) ' User Cancelled
                    Show = False
                End If
            Case Else
                Show = False
                ReturnPath = vbNullString
        End Select
    End Function
    ' Purpose   : Provides access to the API functions GetShortPathName
    Private Function GetShortPathNameFunc(ByRef DateiName As String) As String
        Dim sTemp, retval As String
        Dim ret As Integer
        ' GetShortPathName returns the length written, or 0 on failure, which gives an empty
        ' string here.
        sTemp = Space(1024)
        ret = GetShortPathName(DateiName, sTemp, Len(sTemp))
        retval = Left(sTemp, ret)
        GetShortPathNameFunc = retval
    End Function

#Region " Properties "

    Public Property ShortFileName() As Boolean
        Get
            ShortFileName = ShortFileNameVAR
        End Get
        Set(ByVal Value As Boolean)
            ShortFileNameVAR = Value
        End Set
    End Property
    '
    Public Property OldStyle() As Boolean
        Get
            OldStyle = OldStyleVAR
        End Get
        Set(ByVal Value As Boolean)
            OldStyleVAR = Value
        End Set
    End Property

    ' String   : file filter
    Public Property Filter_Renamed() As String
        Get
            Filter_Renamed = FilterVAR
        End Get
        Set(ByVal Value As String)
            ' Trim removes spaces only, so the Chr(0) separators inside the filter stay.
            FilterVAR = Trim(Value)
        End Set
    End Property
    ' String   : Initial Directory
    Public Property InitDir() As String
        Get
            InitDir = InitDirVAR

        End Get
        Set(ByVal Value As String)
            InitDirVAR = Trim(Value)
        End Set
    End Property
    ' String   : file being found - fully qualified name
    Public Property ReturnPath() As String
        Get
            ' When ShortFileName is set, the path is converted to its short form on every read.
            If ShortFileName = True Then
                ReturnPath = GetShortPathNameFunc(ReturnPathVAR)
            Else
                ReturnPath = Trim(ReturnPathVAR)
            End If
        End Get
        Set(ByVal Value As String)
            ReturnPathVAR = Trim(Value)
        End Set
    End Property

    ' String : initial file name
    Public Property FileName() As String
        Get
            FileName = FileNameVAR
        End Get
        Set(ByVal Value As String)
            FileNameVAR = Trim(Value)
        End Set
    End Property


    ' Integer  : owner of the dialog - should be a form's .hWnd
    Public Property Owner() As Integer
        Get
            Owner = OwnerVAR
        End Get
        Set(ByVal Value As Integer)
            OwnerVAR = Value
        End Set
    End Property

    ' Boolean  : TRUE or FALSE - option flags
    ' (basically the whole chunk would be better as
    ' the methods which set, clear and test the flags)
    Public WriteOnly Property ReadOnly_Renamed() As Boolean
        Set(ByVal Value As Boolean)
            ' Only read by Show, where it sets OFN_READONLY.
            ReadOnlyVAR = Value
        End Set
    End Property

    ' String   : title if the dialog box
    Public Property DialogTitle() As String
        Get
            DialogTitle = DialogTitleVAR
        End Get
        Set(ByVal Value As String)
            DialogTitleVAR = Trim(Value)
        End Set
    End Property

    ' Boolean  : TRUE or FALSE
    Public Property CancelError() As Boolean
        Get
            CancelError = CancelErrorVAR
        End Get
        Set(ByVal Value As Boolean)
            CancelErrorVAR = Value
        End Set
    End Property

#End Region

End Class
