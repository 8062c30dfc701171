''' <summary>The path dialog (frmPathConfig) and its expert settings, opened on section 0 with two paths.</summary>
Public Class PathConfigTests

    ''' <summary>
    ''' Sets English texts and limits, then resets section 0 and gives it paths 1 and 2 in use, so
    ''' each test opens the dialog on the same two tabs.
    ''' </summary>
    Private Shared Sub subSetSection()
        vrgCurLang = "ENGLISH"
        subgInitTexts()
        fncgLoadParamLimits()
        ' The path dialog edits the section that vrgCurSection selects.
        vrgCurSection = 0
        vrgSections(0).Initialize()
        vrgSections(0).PathCOUNT = 2
        For i As Short = 0 To 1
            vrgSections(0).PATHS(i).PathInUse = 1
            ' Path numbers are 1-based: index 0 is path 1, index 1 is path 2.
            vrgSections(0).PATHS(i).PathNUM = i + 1S
        Next
    End Sub

    <Fact>
    Public Sub EditedPathValuesReachTheSectionOnOK()
        subSetSection()
        Using vrlForm As New frmPathConfig
            vrlForm.Show()
            ' One tab for each path in use: 2.
            Assert.Equal(2, vrlForm.tabSwitchPaths.TabPages.Count)
            Assert.Equal(4, vrlForm.cmbSensorType(1).Items.Count)
            ' Index 1 of each control array belongs to the second path.
            vrlForm.txtPathLEVEL(1).Text = "2.5"
            vrlForm.chkPathINVERS(1).CheckState = CheckState.Checked
            vrlForm.cmbSensorType(1).SelectedIndex = 3
            ' The edits stay in the controls until OK copies them into vrgSections(0).PATHS(1).
            vrlForm.cmdOK.PerformClick()
        End Using
        Assert.Equal(2.5, vrgSections(0).PATHS(1).PathLEVEL)
        ' A checked box is stored as 1.
        Assert.Equal(1S, vrgSections(0).PATHS(1).PathINVERS)
        Assert.Equal(3S, vrgSections(0).PATHS(1).PathSensorType)
        ' The section dialog's default instance (My.Forms of the program) is ticked.
        Dim vrlForms = GetType(frmSectionsConfig).Assembly.GetType("DeltaWave2Param.My.MyProject").GetProperty("Forms", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).GetValue(Nothing)
        ' The property named after the form returns the program's default instance of that form.
        Dim vrlSections As frmSectionsConfig = vrlForms.GetType().GetProperty("frmSectionsConfig").GetValue(vrlForms)
        Assert.Equal(CheckState.Checked, vrlSections.chkChanged.CheckState)
    End Sub

    <Fact>
    Public Sub ExpertSettingReachesThePathOnOK()
        subSetSection()
        ' The expert dialog is modal: a timer on this thread edits it and presses its OK.
        Dim vrlTimer As New Timer With {.Interval = 200}
        Dim vrlAdcCount As Integer
        AddHandler vrlTimer.Tick, Sub()
                                      ' Each tick looks for the dialog, since it may not be open
                                      ' yet on the first tick.
                                      Dim vrlDialog = Application.OpenForms.OfType(Of frmPathAdvancedConfig).FirstOrDefault()
                                      If vrlDialog Is Nothing Then Exit Sub
                                      vrlTimer.Stop()
                                      vrlAdcCount = vrlDialog.cmbPathADC.Items.Count
                                      vrlDialog.txtPathFREQUENCY.Text = "1234"
                                      vrlDialog.cmdOK.PerformClick()
                                  End Sub
        Using vrlForm As New frmPathConfig
            vrlForm.Show()
            ' Tab 1 is selected so the expert settings apply to the second path.
            vrlForm.tabSwitchPaths.SelectedIndex = 1
            vrlTimer.Start()
            ' PerformClick blocks in the modal expert dialog until the timer presses its OK.
            vrlForm.cmdExpertSettings(1).PerformClick()
            vrlForm.cmdOK.PerformClick()
        End Using
        vrlTimer.Dispose()
        ' The expert dialog's ADC combo holds 3 entries.
        Assert.Equal(3, vrlAdcCount)
        ' Opening the expert dialog from tab 1 sets vrgCurPath to 1.
        Assert.Equal(1S, vrgCurPath)
        Assert.Equal(1234.0, vrgSections(0).PATHS(1).PathFREQUENCY)
        ' The first path keeps 0, so the value went only to the path whose tab was selected.
        Assert.Equal(0.0, vrgSections(0).PATHS(0).PathFREQUENCY)
        ' Saved as the section dialog commits it: an unset signal must not stop the writer.
        vrgCurSections(0) = vrgSections(0)
        vrgCurUnitConfig.NumOfSections = 1
        Dim vrlFile As String = Path.Combine(Path.GetTempPath(), "expertpath.par")
        fncgWriteParamFile(vrlFile)
        ' Path index 1 is written with the key prefix PATH_02, so keys use the 1-based path number
        ' in two digits.
        Assert.Contains("PATH_02_FREQUENCY=1234", File.ReadAllText(vrlFile))
        File.Delete(vrlFile)
    End Sub

    <Fact>
    Public Sub CopySettingsGivesTheOtherPathsTheFirstPathsValues()
        subSetSection()
        ' The first path's values are set before the dialog opens, so it shows them.
        vrgSections(0).PATHS(0).PathANGLE = 45
        vrgSections(0).PATHS(0).PathSensorType = 2
        Using vrlForm As New frmPathConfig
            vrlForm.Show()
            vrlForm.copyPathSettings.PerformClick()
            ' The copy fills the other paths' text boxes at once, before OK.
            Assert.Equal("45", vrlForm.txtPathANGLE(1).Text)
            vrlForm.cmdOK.PerformClick()
        End Using
        ' OK then commits the copied values to the second path.
        Assert.Equal(45.0, vrgSections(0).PATHS(1).PathANGLE)
        Assert.Equal(2S, vrgSections(0).PATHS(1).PathSensorType)
    End Sub
End Class
