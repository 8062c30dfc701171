''' <summary>Section dialog and its input, output and limit dialogs, opened as the program opens them.</summary>
Public Class SectionsTests
    Implements IDisposable
    ''' <summary>
    ''' Reset in Dispose, so StartProgram runs its start steps again for the new main window each
    ''' test gets.
    ''' </summary>
    Private Shared vrmStarted As Boolean

    ' The main window goes after each test, so the next test's start shows a new one.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' After the default instance is disposed, My.Forms builds a new one on next access, so the
        ' next test gets a fresh main window.
        Frm(Of frmSystemConfig)().Dispose()
        vrmStarted = False
    End Sub

    ' The program's default form instance (My.Forms), which the test project's own My hides.
    Private Shared Function Frm(Of T)() As T
        ' Public and non-public, static and instance flags together, because Forms is a non-public
        ' static property of MyProject, while the form properties are instance members of the
        ' object it returns.
        Const vrlFlags As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Static Or Reflection.BindingFlags.Instance
        ' The type is looked up by name in the program's assembly, not in the test project.
        Dim vrlForms As Object = GetType(modMainMod).Assembly.GetType("DeltaWave2Param.My.MyProject").GetProperty("Forms", vrlFlags).GetValue(Nothing)
        Return CType(vrlForms.GetType().GetProperty(GetType(T).Name, vrlFlags).GetValue(vrlForms), T)
    End Function
    Private Shared ReadOnly vrmParFile As String = Path.Combine(Path.GetTempPath(), "sections.par")

    ' Starts the program as Sub Main does, with the main window shown, and points Save at a temp file.
    Private Shared Sub StartProgram()
        If Not vrmStarted Then
            vrgFSys = New Scripting.FileSystemObjectClass
            vrgCurUnitConfig.NumOfSections = 1
            fncgLoadAppSettings()
            ' In VB a string compared with Nothing is equal also when it is empty, so both an
            ' unset and an empty language fall back to English.
            If vrgCurLang = Nothing Then vrgCurLang = "ENGLISH"
            subgInitTexts()
            fngLoadAvailPCBs()
            fncgLoadParamLimits()
            ' The default instance is shown, so every later Frm(Of frmSystemConfig) call reaches
            ' this same window.
            Frm(Of frmSystemConfig)().Show()
            ' Lets the window finish loading before the first test acts on it.
            Application.DoEvents()
            vrmStarted = True
        End If
        ' Each test starts from File > New, so sections left by another test do not count.
        Frm(Of frmSystemConfig)().mnuParamFileNew_Click(Nothing, EventArgs.Empty)
        ' Save then writes to the temp file without a file dialog.
        vrgNewFile = False
        vrgCurParamFile = vrmParFile
    End Sub

    ' Runs act once the modal loop of the next dialog is running.
    Friend Shared Sub Later(ByVal act As Action)
        ' The timer ticks once, inside the modal loop that the caller starts right after arming
        ' it; Later must therefore come before the blocking call.
        Dim t As New System.Windows.Forms.Timer With {.Interval = 300}
        AddHandler t.Tick, Sub()
                               t.Stop()
                               act()
                           End Sub
        t.Start()
    End Sub

    ' Opens the section dialog from the main window's button; act runs in it.
    Private Shared Sub InSections(ByVal act As Action)
        StartProgram()
        ' Armed first, because the button click below blocks in the section dialog.
        Later(act)
        Frm(Of frmSystemConfig)().cmdShowSection.PerformClick()
    End Sub

    ' Closes the next message box (Mono's MessageBoxForm) with the button whose text holds vrlButton.
    Friend Shared Sub AnswerMsgBox(ByVal vrlButton As String, ByVal vrlSeen As List(Of String))
        ' The box is answered on a later tick, so this has to be called before the action that
        ' shows it.
        Later(Sub() AnswerOpenMsgBox(vrlButton, vrlSeen))
    End Sub

    ' Closes the message box open now, if any, with the button whose text holds vrlButton.
    Friend Shared Sub AnswerOpenMsgBox(ByVal vrlButton As String, ByVal vrlSeen As List(Of String))
        For Each vrlForm As Form In Application.OpenForms
            ' Message boxes are matched by type name; the title is recorded even when no button
            ' matches.
            If vrlForm.GetType().Name.Contains("MessageBox") Then
                vrlSeen.Add(vrlForm.Text)
                For Each vrlCtl As Control In vrlForm.Controls
                    ' The button text only has to contain vrlButton.
                    If TypeOf vrlCtl Is Button AndAlso vrlCtl.Text.Contains(vrlButton) Then CType(vrlCtl, Button).PerformClick()
                Next
                ' Only the first message box found is handled on each call.
                Exit Sub
            End If
        Next
    End Sub

    ' Answers every message box with Yes until the returned timer is stopped, and notes each one.
    Private Shared Function AnswerAllMsgBoxes(ByVal vrlSeen As List(Of String)) As System.Windows.Forms.Timer
        ' Ticks every 300 ms until the caller stops it, so every message box in that span gets
        ' Yes.
        Dim t As New System.Windows.Forms.Timer With {.Interval = 300}
        AddHandler t.Tick, Sub() AnswerOpenMsgBox("Yes", vrlSeen)
        t.Start()
        Return t
    End Function

    Private Shared Function ParText() As String
        ' Spaces are removed so the assertions match key=value whether or not the writer puts
        ' spaces around the equals sign.
        Return File.ReadAllText(vrmParFile).Replace(" ", "")
    End Function

    <Fact>
    Public Sub TwoSectionFile_SecondPageShowsItsValuesAndItsEditIsSaved()
        Dim vrlShown As String = Nothing
        StartProgram()
        ' The second section has BURNOUT=7 and the file has WRITETRENDS=3, the values the dialog
        ' must show.
        File.WriteAllText(vrmParFile, "[CONFIGURATION]" & vbCrLf & "UNITNAME=TWO" & vbCrLf & "[SECTION_01]" & vbCrLf & "BURNOUT=5" & vbCrLf & "[PATH_01]" & vbCrLf & "PATH_01_INP=1" & vbCrLf &
                          "[SECTION_02]" & vbCrLf & "BURNOUT=7" & vbCrLf & "[PATH_02]" & vbCrLf & "PATH_01_INP=2" & vbCrLf & "[OPTIONS]" & vbCrLf & "WRITETRENDS=3" & vbCrLf & "[HARDWARE]" & vbCrLf & "TYP=2")
        ParamFileTests.AnswerDialog(fncgGetMes(78), vrmParFile)
        Frm(Of frmSystemConfig)().mnuParamFileOpen_Click(Nothing, EventArgs.Empty)
        Later(Sub()
                  With Frm(Of frmSectionsConfig)()
                      ' Control index 1 is the second section's page; index 0 of WRITETRENDS is
                      ' enough to read the option.
                      vrlShown = .txtBURNOUT(1).Text & " " & .txtWRITETRENDS(0).Text
                      .txtBURNOUT(1).Text = "9"
                      .cmdOK.PerformClick()
                  End With
              End Sub)
        Frm(Of frmSystemConfig)().cmdShowSection.PerformClick()
        Assert.Equal("7 3", vrlShown)
        ' The regex allows no '[' between the header and BURNOUT=9, so the 9 must lie inside the
        ' SECTION_02 block.
        Assert.Matches("\[SECTION_02\][^\[]*BURNOUT=9", ParText())
        Assert.Contains("WRITETRENDS=3", ParText())
    End Sub

    <Fact>
    Public Sub PathOfOneSection_StaysLockedInTheOthersWhenReopened()
        Dim vrlFree As Boolean = True
        InSections(Sub()
                       ' Row 1 of section 1's path boxes is checked; OK then saves it.
                       Frm(Of frmSectionsConfig)().chkPATH_1(1).CheckState = CheckState.Checked
                       Frm(Of frmSectionsConfig)().cmdOK.PerformClick()
                   End Sub)
        ' The next start of the program opens a new dialog on the saved sections.
        Frm(Of frmSectionsConfig)().Dispose()
        Later(Sub()
                  ' Read from a dialog built anew on the saved sections: row 1 of section 2 is
                  ' disabled, as one path cannot be in two sections.
                  vrlFree = Frm(Of frmSectionsConfig)().chkPATH_2(1).Enabled
                  Frm(Of frmSectionsConfig)().cmdOK.PerformClick()
              End Sub)
        Frm(Of frmSystemConfig)().cmdShowSection.PerformClick()
        Assert.False(vrlFree)
    End Sub

    <Fact>
    Public Sub SectionDialog_OkCommitsComboValuesAndCheckBoxesAndSaves()
        InSections(Sub()
                       With Frm(Of frmSectionsConfig)()
                           ' Medium index 1 also sets VSL to 100, as asserted below.
                           .cmbMediumTYP1.SelectedIndex = 1
                           .cmbDampTYP1.SelectedIndex = 2
                           .txtBURNOUT(0).Text = "12"
                           ' Checking input box 1 gives one input numbered 2: rows are packed to
                           ' the front with their 1-based numbers.
                           .chkINP_1(1).CheckState = CheckState.Checked
                           .cmdOK.PerformClick()
                       End With
                   End Sub)
        Assert.Equal(1, CInt(vrgCurSections(0).MEDIUM.TYP))
        Assert.Equal(100.0, CDbl(vrgCurSections(0).MEDIUM.VSL))
        Assert.Equal(2, CInt(vrgCurSections(0).DAMPS.TYP))
        Assert.Equal(12.0, CDbl(vrgCurSections(0).BURNOUT))
        Assert.Equal(1, CInt(vrgCurSections(0).InpCOUNT))
        Assert.Equal(2, CInt(vrgCurSections(0).INPUTS(0).INPNum))
        Dim vrlText As String = File.ReadAllText(vrmParFile)
        Assert.Contains("VSL=100", vrlText.Replace(" ", ""))
        Assert.Contains("BURNOUT=12", vrlText.Replace(" ", ""))
    End Sub

    <Fact>
    Public Sub InputDialog_TypeAndValuesReachSection_SpeedSensorToo()
        Dim vrlSeen As New List(Of String)
        InSections(Sub()
                       With Frm(Of frmSectionsConfig)()
                           .chkINP_1(0).CheckState = CheckState.Checked
                           .chkINP_1(1).CheckState = CheckState.Checked
                           ' Each Later is armed just before the click that opens the dialog it
                           ' acts in, since each click blocks until its dialog closes.
                           .tabIO(0).SelectedIndex = 0
                           Later(Sub()
                                     With Frm(Of frmInputIOConfig)()
                                         .cmbInputType(0).SelectedIndex = 2
                                         .txtInputMIN(0).Text = "5"
                                         ' Input 2 gets type 4, for which the speed sensor dialog
                                         ' applies.
                                         .cmbInputType(1).SelectedIndex = 4
                                         .tabSwitchInputs.SelectedIndex = 1
                                         Later(Sub()
                                                   Frm(Of frmSpeedSensorConfig)().txtInputMIN.Text = "3"
                                                   Frm(Of frmSpeedSensorConfig)().cmdOK.PerformClick()
                                               End Sub)
                                         ' Blocks until the speed sensor dialog closes through its
                                         ' OK.
                                         ._cmdSpeedSensorConf_1.PerformClick()
                                         ' Opened anew and closed unedited, it asks nothing.
                                         Frm(Of frmSpeedSensorConfig)().Dispose()
                                         ' Any message box is answered Yes and recorded; the test
                                         ' needs vrlSeen to stay empty.
                                         Dim vrlAnswer = AnswerAllMsgBoxes(vrlSeen)
                                         Later(Sub() Frm(Of frmSpeedSensorConfig)().cmdCancel.PerformClick())
                                         ._cmdSpeedSensorConf_1.PerformClick()
                                         vrlAnswer.Stop()
                                         .cmdOK.PerformClick()
                                     End With
                                 End Sub)
                           .cmdShowInpParam(0).PerformClick()
                           .cmdOK.PerformClick()
                       End With
                   End Sub)
        With vrgCurSections(0)
            Assert.Equal(2, CInt(.INPUTS(0).InpTYP))
            Assert.Equal(5.0, CDbl(.INPUTS(0).InpMIN))
            Assert.Equal(4, CInt(.INPUTS(1).InpTYP))
            Assert.Equal(3.0, CDbl(.INPUTS(1).InpMIN))
        End With
        Assert.Empty(vrlSeen)
        Dim vrlText As String = ParText()
        ' The speed sensor is written as a SPEED_01 block with the input number 2 and the edited
        ' minimum.
        Assert.Matches("\[SPEED_01\]\s+ENABLED=1\s+INP=2\s+MIN=3", vrlText)
    End Sub

    <Fact>
    Public Sub InputDialog_OpenedOnASharedLevelConstantIsUnchanged()
        Dim vrlSeen As New List(Of String)
        StartProgram()
        With vrgCurSections(0)
            ' The level constant and the input constant share the value 0.125.
            .LevelConst = 1 : .LevelConstValue = 0.125 : .InpCOUNT = 1
            .INPUTS(0).InpInUse = 1 : .INPUTS(0).INPNum = 1 : .INPUTS(0).InpTYP = 1 : .INPUTS(0).InpKONSTUse = 1 : .INPUTS(0).InpKONST = 0.125
        End With
        Dim vrlAnswer = AnswerAllMsgBoxes(vrlSeen)
        Later(Sub()
                  With Frm(Of frmSectionsConfig)()
                      Later(Sub() Frm(Of frmInputIOConfig)().cmdCancel.PerformClick())
                      .cmdShowInpParam(0).PerformClick()
                      .cmdOK.PerformClick()
                  End With
              End Sub)
        Frm(Of frmSystemConfig)().cmdShowSection.PerformClick()
        vrlAnswer.Stop()
        ' Opening and cancelling the input dialog asked nothing and left LevelConstValue at 0.125.
        Assert.Empty(vrlSeen)
        Assert.Equal(0.125, vrgCurSections(0).LevelConstValue)
    End Sub

    <Fact>
    Public Sub DigitalOutputDialog_TypeCodeFromItemDataReachesFile()
        InSections(Sub()
                       With Frm(Of frmSectionsConfig)()
                           .chkDOUT_1(0).CheckState = CheckState.Checked
                           .tabIO(0).SelectedIndex = 2
                           Later(Sub()
                                     With Frm(Of frmDOutConfig)()
                                         ' The entry is chosen by its text, so the test does not
                                         ' depend on its position in the list.
                                         .cmbDOutType(0).SelectedIndex = .cmbDOutType(0).FindStringExact("Flow < MIN")
                                         .txtDOutMIN(0).Text = "7"
                                         .cmdOK.PerformClick()
                                     End With
                                 End Sub)
                           .cmdShowDOutParam(0).PerformClick()
                           .cmdOK.PerformClick()
                       End With
                   End Sub)
        ' The stored type is 8, taken from the entry's ItemData rather than from its position.
        Assert.Equal(8, CInt(vrgCurSections(0).DOUTPUTS(0).DOutTYP))
        Assert.Equal(7.0, CDbl(vrgCurSections(0).DOUTPUTS(0).DOutMIN))
        Assert.Contains("DIG_OUT_01_TYP=8", ParText())
    End Sub

    <Fact>
    Public Sub AnalogOutputDialog_TypeAndRangeReachFile()
        InSections(Sub()
                       With Frm(Of frmSectionsConfig)()
                           .chkAOUT_1(0).CheckState = CheckState.Checked
                           .tabIO(0).SelectedIndex = 1
                           Later(Sub()
                                     With Frm(Of frmAOutConfig)()
                                         .cmbAOutType(0).SelectedIndex = 2
                                         .txtAOutMAX(0).Text = "40"
                                         .cmdOK.PerformClick()
                                     End With
                                 End Sub)
                           .cmdShowAOutParam(0).PerformClick()
                           .cmdOK.PerformClick()
                       End With
                   End Sub)
        ' Output box 0 gives output number 1; type index 2 gives type 2.
        Assert.Equal(1, CInt(vrgCurSections(0).AOUTPUTS(0).AOutNum))
        Assert.Equal(2, CInt(vrgCurSections(0).AOUTPUTS(0).AOutTYP))
        Assert.Contains("ANA_OUT_01_TYP=2", ParText())
        Assert.Contains("ANA_OUT_01_MAX=40", ParText())
    End Sub

    <Fact>
    Public Sub SectionDialog_CancelAsksAndDropsEdits()
        Dim vrlSeen As New List(Of String)
        InSections(Sub()
                       With Frm(Of frmSectionsConfig)()
                           .chkPATH_1(0).CheckState = CheckState.Unchecked
                           .chkPATH_1(1).CheckState = CheckState.Checked
                           .chkPATH_1(3).CheckState = CheckState.Checked
                           ' Checked boxes are packed to the front with their 1-based numbers; other sections lose the row.
                           Assert.Equal(2, CInt(vrgSections(0).PathCOUNT))
                           Assert.Equal(4, CInt(vrgSections(0).PATHS(1).PathNUM))
                           Assert.False(.chkPATH_2(3).Enabled)
                           AnswerMsgBox("Yes", vrlSeen)
                           .cmdCancel.PerformClick()
                       End With
                   End Sub)
        Assert.Single(vrlSeen)
        ' After Cancel the committed section does not have path 4, so the edits were dropped.
        Assert.NotEqual(4, CInt(vrgCurSections(0).PATHS(1).PathNUM))
    End Sub

    <Fact>
    Public Sub LimitCheck_ValueOutsideLimitsWarnsAndMarksBox()
        Dim vrlSeen As New List(Of String)
        Dim vrlColor As Drawing.Color
        InSections(Sub()
                       With Frm(Of frmSectionsConfig)()
                           .txtBURNOUT(0).Text = "500"
                           ' Armed before leaving the box, because the warning shows as a modal
                           ' message box.
                           AnswerMsgBox("OK", vrlSeen)
                           ' Leaving the box, as the focus moving on does.
                           GetType(Control).GetMethod("OnLeave", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(.txtBURNOUT(0), {EventArgs.Empty})
                           vrlColor = .txtBURNOUT(0).BackColor
                           ' 0 is a limit bound, and bounds pass (see the limits test), so OK
                           ' saves without a further warning.
                           .txtBURNOUT(0).Text = "0"
                           .cmdOK.PerformClick()
                       End With
                   End Sub)
        Assert.Single(vrlSeen)
        ' Both colors are compared as ARGB values, so only the color itself counts.
        Assert.Equal(Drawing.ColorTranslator.FromOle(&H8080FF).ToArgb(), vrlColor.ToArgb())
    End Sub

    <Fact>
    Public Sub Limits_BoundsAreInclusiveAndNamesMatchInAnyCase()
        StartProgram()
        Dim vrlBox As New TextBox With {.Text = "100"}
        ' False is given for 100 and for 0, so both bounds pass, and the name is found in lower
        ' and in upper case.
        Assert.False(fncgCheckLimits(fncgGetLimitIndex("burnout"), vrlBox, False))
        vrlBox.Text = "0"
        Assert.False(fncgCheckLimits(fncgGetLimitIndex("BURNOUT"), vrlBox, False))
        ' -1 means the name was not found; mixed case finds it too.
        Assert.NotEqual(-1, CInt(fncgGetLimitIndex("VSL_MAx")))
    End Sub

    <Theory>
    <InlineData("ENGLISH")>
    <InlineData("GERMAN")>
    Public Sub ComboLists_LoadWithTheEntriesTheDialogsSelect(ByVal vrlLang As String)
        Dim vrlBox As New ComboBox
        ' vrlDir ends with the language name, and each list name and .cfg are appended to it
        ' below.
        Dim vrlDir As String = fncgCheckBackSlash(fncgCheckBackSlash(Path.GetDirectoryName(GetType(modMainMod).Assembly.Location)) & "sys") & vrlLang
        ' The smallest number of entries each list must load; the files may hold more.
        Dim vrlCounts As New Dictionary(Of String, Integer) From {{"measuretype", 4}, {"calculationtype", 4}, {"damptype", 2}, {"mediumtype", 2}, {"geometrytype", 3}, {"aouttype", 4}, {"inputtype", 5}, {"douttype", 14}}
        For Each vrlList As KeyValuePair(Of String, Integer) In vrlCounts
            ' The last argument is True only for the digital output list, whose entries carry the
            ' type codes the dialogs store.
            Assert.True(fncgLoadComboOrListBox(vrlBox, vrlDir & vrlList.Key & ".cfg", 0, vrlList.Key = "douttype"))
            Assert.InRange(vrlBox.Items.Count, vrlList.Value, 99)
        Next
        ' Checked after the dictionary loop, on the same combo box the lists were loaded into:
        ' GetItemData of entry 15 must be 15.
        Assert.Equal(15, Microsoft.VisualBasic.Compatibility.VB6.GetItemData(vrlBox, 15))
    End Sub
End Class
