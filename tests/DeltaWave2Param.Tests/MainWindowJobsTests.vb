''' <summary>The main window's jobs: language switch, program settings, meter type and meter ID, error dialog.</summary>
Public Class MainWindowJobsTests

    ''' <summary>
    ''' The sys folder beside the test binaries, which holds General.cfg and the pcbs list that the
    ''' start steps read.
    ''' </summary>
    Private ReadOnly vrmSys As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "sys")
    ''' <summary>
    ''' General.cfg receives the language choice and the program settings on OK, so each test that
    ''' changes it reads its text first and writes it back in Finally; later tests then start from
    ''' the same settings.
    ''' </summary>
    Private ReadOnly vrmGeneral As String = Path.Combine(vrmSys, "General.cfg")

    ' The start steps of Sub Main, then the main window as it shows it (modeless here).
    Private Function fnlStartMainWindow() As frmSystemConfig
        ' The steps run in the same order as at program start: settings first, then texts, PCB
        ' list and limits, and only then the window that uses all of them.
        vrgFSys = New Scripting.FileSystemObjectClass
        ' One section is set before the window is built, so it does not open on whatever section
        ' count an earlier test left in the shared globals.
        vrgCurUnitConfig.NumOfSections = 1
        fncgLoadAppSettings()
        subgInitTexts()
        fngLoadAvailPCBs()
        fncgLoadParamLimits()
        Dim vrlForm As New frmSystemConfig
        ' Show, not ShowDialog, so the call returns and the test can drive menus and controls
        ' itself; the caller disposes the form.
        vrlForm.Show()
        Return vrlForm
    End Function

    <Fact>
    Public Sub LanguageMenuSwitchesTextsAndNextStartKeepsIt()
        Dim vrlSaved As String = File.ReadAllText(vrmGeneral)
        Dim vrlForm As frmSystemConfig = fnlStartMainWindow()
        Try
            ' The handler is called directly with the menu item as sender; item 1 is the German
            ' entry, as the next assertion shows.
            vrlForm.mnuLanguage_Click(vrlForm._mnuLanguage_1, EventArgs.Empty)
            Assert.Equal("GERMAN", vrgCurLang)
            ' A German label text proves the menu reloaded the texts, not just the language
            ' variable.
            Assert.Equal("Geräte - Typ", vrlForm.Label3.Text)
            ' The slot combo's first entry must equal the first PCB's LangName(0), so the switch
            ' also refills the slot lists.
            Assert.Equal(vrgAvailPCBs(0).LangName(0), vrlForm._cmbSlots_0.Items(0))
            ' The language is cleared in memory and reloaded from General.cfg, so GERMAN can only
            ' come from what the menu wrote to the file.
            vrgCurLang = ""
            fncgLoadAppSettings()
            Assert.Equal("GERMAN", vrgCurLang)
        Finally
            vrlForm.Dispose()
            File.WriteAllText(vrmGeneral, vrlSaved)
        End Try
    End Sub

    <Fact>
    Public Sub ProgramSettingsOkSavesCheckLimitsForNextStart()
        Dim vrlSaved As String = File.ReadAllText(vrmGeneral)
        ' Starting from 1 makes the form open with the box checked, so unchecking it is a real
        ' change.
        vrgCheckLimits = 1
        Dim vrlForm As New frmAppSettings
        Try
            vrlForm.Show()
            ' CheckState, as a click sets it: Mono's Checked setter raises no CheckStateChanged.
            vrlForm.chkAppCheckLimits.CheckState = CheckState.Unchecked
            ' OK writes the setting to General.cfg.
            vrlForm.cmdOK.PerformClick()
            ' The value is reset to 1 in memory, so the 0 seen after the reload can only come from
            ' the file.
            vrgCheckLimits = 1
            fncgLoadAppSettings()
            Assert.Equal(0S, vrgCheckLimits)
            ' Cancel, with the change discarded, leaves the setting as it was.
            vrlForm.Dispose()
            vrlForm = New frmAppSettings
            vrlForm.Show()
            vrlForm.chkAppCheckLimits.CheckState = CheckState.Checked
            ' Cancel with a pending change asks a question; it is answered with Yes before the
            ' click because the message box blocks until answered.
            SectionsTests.AnswerMsgBox("Yes", New List(Of String))
            vrlForm.cmdCancel.PerformClick()
            ' Still 0: Cancel wrote nothing to the file and did not change the global either.
            Assert.Equal(0S, vrgCheckLimits)
        Finally
            vrlForm.Dispose()
            File.WriteAllText(vrmGeneral, vrlSaved)
            ' The global goes back to 1 as well as the file, since both are shared by later tests.
            vrgCheckLimits = 1
        End Try
    End Sub

    ' Clicks a picture as the mouse does: through the control's own OnClick.
    Friend Shared Sub sublClick(ByVal vrlControl As Control)
        ' OnClick is protected on Control, so it is reached by reflection; it raises Click exactly
        ' as a mouse click does, for controls that have no PerformClick.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(vrlControl, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Checks the hardware type, the path count box and PathCOUNT in both section arrays for all
    ''' four sections (indexes 0 to 3), since a meter type change must reach every section, not only
    ''' the shown one.
    ''' </summary>
    Private Sub sublAssertPaths(ByVal vrlForm As frmSystemConfig, ByVal vrlTyp As Short, ByVal vrlPaths As Short)
        Assert.Equal(vrlTyp, vrgHardware.TYP)
        Assert.Equal(vrlPaths.ToString(), vrlForm.noOfUltrasonicPath.Text)
        For vrlI As Integer = 0 To 3
            Assert.Equal(vrlPaths, vrgSections(vrlI).PathCOUNT)
            Assert.Equal(vrlPaths, vrgCurSections(vrlI).PathCOUNT)
        Next
    End Sub

    <Fact>
    Public Sub MeterTypeSetsPathCountInAllSectionsAndMeterIdIsUnitName()
        Dim vrlForm As frmSystemConfig = fnlStartMainWindow()
        Try
            ' Worked values: the LEAN image gives TYP 0 with 2 paths, the other image TYP 2 with 8
            ' paths.
            sublClick(vrlForm.deltawaveVER2LEANImg)
            sublAssertPaths(vrlForm, 0, 2)
            sublClick(vrlForm.deltawaveVER2Img)
            sublAssertPaths(vrlForm, 2, 8)
            ' Setting SelectedIndex raises the change event; combo index 0 gives TYP 1 with 4
            ' paths, so the combo index is not the TYP value.
            vrlForm.meterTypeComboBox.SelectedIndex = 0
            sublAssertPaths(vrlForm, 1, 4)
            ' The unit name follows the text box as it is typed, with no OK needed.
            vrlForm.txtUnitID.Text = "METER42"
            Assert.Equal("METER42", vrgCurUnitConfig.UnitName)
        Finally
            vrlForm.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub ErrorDialogShowsTheFailureAndItsAnswerReachesTheCaller()
        Dim vrlFile As String = Path.Combine(vrmSys, "pcbs", "AvailPCB.cfg")
        Dim vrlShown As String = ""
        ' The error dialog is modal and blocks the call under test; this timer ticks on the same
        ' thread inside the dialog's message loop.
        Dim vrlTimer As New Timer With {.Interval = 200}
        ' Reads the open dialog and presses "leave the routine".
        AddHandler vrlTimer.Tick, Sub()
                                      For Each vrlOpen As Form In Application.OpenForms
                                          Dim vrlDialog As frmErrorHandle = TryCast(vrlOpen, frmErrorHandle)
                                          If vrlDialog IsNot Nothing Then
                                              vrlTimer.Stop()
                                              ' Message and additional info are joined, so the
                                              ' assertions below can find each expected part in
                                              ' either label.
                                              vrlShown = vrlDialog.lblMessage.Text & vrlDialog.lblAddlInfo.Text
                                              vrlDialog.cmdExitSub.PerformClick()
                                              Exit For
                                          End If
                                      Next
                                  End Sub
        ' Renaming the file makes the load fail; the Finally block renames it back even when an
        ' assertion fails.
        File.Move(vrlFile, vrlFile & ".hidden")
        Try
            vrlTimer.Start()
            ' The call returns only after the timer has pressed the dialog button, and then
            ' reports failure.
            Assert.False(fngLoadAvailPCBs())
        Finally
            vrlTimer.Dispose()
            File.Move(vrlFile & ".hidden", vrlFile)
        End Try
        ' The shown text names the module and function that failed and the missing file.
        Assert.Contains("modMainMod:fngLoadAvailPCBs", vrlShown)
        Assert.Contains("AvailPCB.cfg", vrlShown)
        ' The button pressed in the dialog leaves 2 in vrgErrorNextStep, which is how its answer
        ' reaches the caller.
        Assert.Equal(2S, vrgErrorNextStep)
    End Sub
End Class
