''' <summary>File > Open, Save and Save As of parameter files, as the main window runs them.</summary>
Public Class ParamFileTests
    Implements IDisposable

    ''' <summary>
    ''' GetTempPath ends with a separator, so file names are appended to it directly.
    ''' </summary>
    Private ReadOnly vrmDir As String = Path.GetTempPath()
    Private ReadOnly vrmGeneral As String = My.Application.Info.DirectoryPath & "/sys/General.cfg"
    ''' <summary>
    ''' The text is read when the instance is built; xUnit builds a new instance for each test, so
    ''' every test gets its own copy to restore in Dispose.
    ''' </summary>
    Private ReadOnly vrmGeneralText As String = File.ReadAllText(vrmGeneral)
    Private ReadOnly vrmForm As frmSystemConfig

    Public Sub New()
        ' The constructor replays the program's start steps and shows a fresh main window for each
        ' test.
        vrgFSys = New Scripting.FileSystemObjectClass
        fncgLoadAppSettings() : subgInitTexts() : fngLoadAvailPCBs() : fncgLoadParamLimits()
        vrmForm = New frmSystemConfig
        vrmForm.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        vrmForm.Dispose()
        ' Open and Save record the current file in General.cfg, as the Save tests assert, so it is
        ' put back after each test.
        File.WriteAllText(vrmGeneral, vrmGeneralText)
    End Sub

    ''' <summary>Answers the file dialog titled vrlTitle with vrlFileName, as a user would.</summary>
    Friend Shared Sub AnswerDialog(ByVal vrlTitle As String, ByVal vrlFileName As String)
        ' The file dialog is modal, so the answer has to come from a timer that ticks inside its
        ' loop; the caller arms it before starting the menu command.
        Dim vrlTimer As New System.Windows.Forms.Timer With {.Interval = 300}
        AddHandler vrlTimer.Tick,
            Sub()
                For Each vrlForm As Form In Application.OpenForms
                    ' The dialog is found by its title, which is why callers pass the same message
                    ' text the program uses as the title.
                    If vrlForm.Text = vrlTitle Then
                        vrlTimer.Stop()
                        ' Only an editable (DropDown) combo takes typed text; that is the file
                        ' name box, while a DropDownList combo is left alone.
                        For Each vrlBox In vrlForm.Controls.OfType(Of ComboBox)()
                            If vrlBox.DropDownStyle = ComboBoxStyle.DropDown Then vrlBox.Text = vrlFileName
                        Next
                        ' The AcceptButton confirms the name as Enter would; the timer was already
                        ' stopped, so the answer is given once.
                        vrlForm.AcceptButton.PerformClick()
                        Exit For
                    End If
                Next
            End Sub
        vrlTimer.Start()
    End Sub

    <Fact>
    Public Sub OpenLoadsTheChosenFile()
        Dim vrlFile = vrmDir & "opentest.par"
        ' Two SECTION headers and HARDWARE TYP=4, so the section count and hardware type below
        ' come from this file.
        File.WriteAllText(vrlFile, "[CONFIGURATION]" & vbCrLf & "UNITNAME=METER7" & vbCrLf & "[SECTION_01]" & vbCrLf & "TYP=3" & vbCrLf &
                          "[SECTION_02]" & vbCrLf & "TYP=1" & vbCrLf & "[HARDWARE]" & vbCrLf & "TYP=4")
        ' Armed before the menu call, because that call blocks in the file dialog until the timer
        ' answers it.
        AnswerDialog(fncgGetMes(78), vrlFile)
        vrmForm.mnuParamFileOpen_Click(Nothing, EventArgs.Empty)
        ' The file is deleted before the assertions, so a failing assertion does not leave it
        ' behind.
        File.Delete(vrlFile)
        Assert.Equal("METER7", vrmForm.txtUnitID.Text)
        ' The section count is 2, one for each SECTION header in the file.
        Assert.Equal(2, vrgCurUnitConfig.NumOfSections)
        Assert.Equal(3, vrgCurSections(0).TYP)
        Assert.Equal(4, vrgHardware.TYP)
        ' The window title ends with the opened file's name.
        Assert.EndsWith("opentest.par", vrmForm.Text)
        ' The slots PATH and IO give the outputs a save writes.
        Assert.Equal(2, vrgNumOfAOUTsIO)
    End Sub

    <Fact>
    Public Sub OpenOfASecondFileAsksNothingAndLeavesTheFirst()
        Dim vrlFirst = vrmDir & "firstopen.par", vrlSecond = vrmDir & "secondopen.par"
        File.WriteAllText(vrlFirst, "[CONFIGURATION]" & vbCrLf & "UNITNAME=FIRST" & vbCrLf & "[SECTION_01]" & vbCrLf & "BURNOUT=5" & vbCrLf & "[SECTION_02]" & vbCrLf & "BURNOUT=7")
        File.WriteAllText(vrlSecond, "[CONFIGURATION]" & vbCrLf & "UNITNAME=SECOND")
        ' The first file's text is kept so the test can show later that nothing rewrote it.
        Dim vrlText = File.ReadAllText(vrlFirst), vrlSeen As New List(Of String)
        AnswerDialog(fncgGetMes(78), vrlFirst)
        vrmForm.mnuParamFileOpen_Click(Nothing, EventArgs.Empty)
        ' Armed after the first open: had the second open asked anything, the box would be
        ' answered and its title recorded in vrlSeen.
        SectionsTests.AnswerMsgBox("Yes", vrlSeen)
        AnswerDialog(fncgGetMes(78), vrlSecond)
        vrmForm.mnuParamFileOpen_Click(Nothing, EventArgs.Empty)
        Dim vrlAfter = File.ReadAllText(vrlFirst)
        File.Delete(vrlFirst) : File.Delete(vrlSecond)
        ' vrlSeen is empty, so the second open showed no message box at all.
        Assert.Empty(vrlSeen)
        ' The first file is unchanged, so opening the second did not save over it.
        Assert.Equal(vrlText, vrlAfter)
        Assert.Equal("SECOND", vrmForm.txtUnitID.Text)
    End Sub

    <Fact>
    Public Sub SaveWritesTheCurrentFile()
        vrgCurParamFile = vrmDir & "savetest.par"
        ' With vrgNewFile False, Save writes straight to vrgCurParamFile and shows no file dialog.
        vrgNewFile = False
        vrgCurUnitConfig.UnitName = "SAVED"
        vrmForm.mnuParamFileSave_Click(Nothing, EventArgs.Empty)
        Dim vrlText = File.ReadAllText(vrgCurParamFile)
        File.Delete(vrgCurParamFile)
        Assert.Contains("UNITNAME=SAVED", vrlText)
        ' Saving also records the file's path in General.cfg.
        Assert.Contains(vrgCurParamFile, File.ReadAllText(vrmGeneral))
    End Sub

    <Fact>
    Public Sub SaveAsWritesUnderTheChosenNameWithPar()
        ' The name is given without an extension; Save As appends .par to it.
        AnswerDialog(fncgGetMes(80), vrmDir & "saveastest")
        vrmForm.mnuParamFileSaveAs_Click(Nothing, EventArgs.Empty)
        Dim vrlExists = File.Exists(vrmDir & "saveastest.par")
        File.Delete(vrmDir & "saveastest.par")
        Assert.True(vrlExists)
        ' The saved file becomes the current file.
        Assert.Equal(vrmDir & "saveastest.par", vrgCurParamFile)
        Assert.Contains(vrgCurParamFile, File.ReadAllText(vrmGeneral))
    End Sub

    <Fact>
    Public Sub SavedFileReadsBackTheSame()
        Dim vrlFile = vrmDir & "roundtrip.par"
        ' Two sections, so the second section's empty path list is written too.
        vrgCurUnitConfig.NumOfSections = 2
        vrgCurSections(0).WRITETRENDS = 1
        With vrgCurSections(0).MANNINGS
            .M_ENABLED = 2
            .FLOW_ELEV_COUNT = 3
            ' Three flow elevations with H 3, 2 and 1.
            .FLOW_ELEVATIONS(0).H = 3 : .FLOW_ELEVATIONS(1).H = 2 : .FLOW_ELEVATIONS(2).H = 1
        End With
        ' A section with no paths is written as one placeholder path with INP=0.
        vrgCurSections(1).PathCOUNT = 0
        ' Only the second output of each kind is set up, so the first is written with OUT=0.
        vrgNumOfAOUTsIO = 2 : vrgNumOfDOUTsIO = 2
        vrgCurSections(0).AOutCOUNT = 1 : vrgCurSections(0).AOUTPUTS(0).AOutNum = 2 : vrgCurSections(0).AOUTPUTS(0).AOutTYP = 3
        vrgCurSections(0).DOutCOUNT = 1 : vrgCurSections(0).DOUTPUTS(0).DOutNum = 2 : vrgCurSections(0).DOUTPUTS(0).DOutTYP = 4
        fncgWriteParamFile(vrlFile)
        ' These values are overwritten in memory after the write, so the values seen after the
        ' load can only come from the file.
        vrgCurSections(0).WRITETRENDS = 0
        vrgCurSections(0).MANNINGS.FLOW_ELEVATIONS(0).H = 0
        ' Reloading fills the same globals the write read from.
        fncgLoadParamFile(vrlFile)
        File.Delete(vrlFile)
        With vrgCurSections(0).MANNINGS
            Assert.Equal({3.0, 2.0, 1.0}, { .FLOW_ELEVATIONS(0).H, .FLOW_ELEVATIONS(1).H, .FLOW_ELEVATIONS(2).H})
        End With
        Assert.Equal(1.0, vrgCurSections(0).WRITETRENDS)
        ' The placeholder path reads back as no path: PathCOUNT 0 and PathInUse 0.
        Assert.Equal(0S, vrgCurSections(1).PathCOUNT)
        Assert.Equal(0S, vrgCurSections(1).PATHS(0).PathInUse)
        With vrgCurSections(0)
            ' Count 1, number 2 and type 3 come back for the analog output, and the same holds for
            ' the digital one below with type 4.
            Assert.Equal({1, 2, 3}, {CInt(.AOutCOUNT), CInt(.AOUTPUTS(0).AOutNum), CInt(.AOUTPUTS(0).AOutTYP)})
            Assert.Equal({1, 2, 4}, {CInt(.DOutCOUNT), CInt(.DOUTPUTS(0).DOutNum), CInt(.DOUTPUTS(0).DOutTYP)})
        End With
    End Sub
End Class
