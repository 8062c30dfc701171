''' <summary>
''' Cross-section points, individual curve, Manning-Strickler and unit options, each opened from the
''' section dialog as the main window opens it; OK of the section dialog saves the .par file.
''' </summary>
Public Class SectionDialogsTests

    ''' <summary>
    ''' The sys folder and the .par file written by the section dialog are both under the test
    ''' binaries' folder.
    ''' </summary>
    Private ReadOnly vrmDir As String = AppDomain.CurrentDomain.BaseDirectory
    ''' <summary>
    ''' The first exception raised by any queued step or by the watchdog; it is cleared before each
    ''' run and rethrown once the section dialog has closed.
    ''' </summary>
    Private vrmErr As Exception

    ''' <summary>
    ''' Runs each step on its own timer, so a step started inside a dialog that the previous step
    ''' opened still ticks. After a failure, every later tick closes the open dialogs.
    ''' </summary>
    Private Sub sublQueue(ByVal vrlSteps As System.Collections.Generic.Queue(Of Action))
        ' Each timer fires once: it stops itself on its first tick.
        Dim vrlTimer As New Timer With {.Interval = 300}
        AddHandler vrlTimer.Tick,
            Sub()
                vrlTimer.Stop()
                If vrmErr Is Nothing AndAlso vrlSteps.Count > 0 Then
                    Dim vrlStep As Action = vrlSteps.Dequeue()
                    ' The next step's timer starts before this step runs, because the step may
                    ' open a modal dialog and block; the new timer then ticks inside that dialog's
                    ' loop. Example: the step that clicks Define Levels blocks in frmGeometry, and
                    ' the next step then runs inside it.
                    sublQueue(vrlSteps)
                    Try
                        vrlStep()
                    Catch ex As Exception
                        ' The error is kept, not thrown: thrown from a Tick it would not reach the
                        ' test, which only gets control back after the section dialog closes.
                        vrmErr = ex
                    End Try
                End If
                ' Once an error is kept, no further step is taken and open dialogs are closed,
                ' which returns every blocked ShowDialog call up to the menu call.
                If vrmErr IsNot Nothing Then sublCloseDialogs()
            End Sub
        vrlTimer.Start()
    End Sub

    Private Sub sublCloseDialogs()
        ' OpenForms is copied first, because closing a form changes that collection while it is
        ' being enumerated.
        For Each vrlForm As Form In New System.Collections.ArrayList(Application.OpenForms)
            ' Only modal dialogs are closed; the main window stays open for the Finally block to
            ' dispose.
            If vrlForm.Modal Then vrlForm.Close()
        Next
    End Sub

    ''' <summary>
    ''' Returns the first open form of type T; when none is open it throws, and inside a queued step
    ''' that exception becomes vrmErr.
    ''' </summary>
    Private Function fnclForm(Of T As Form)() As T
        For Each vrlForm As Form In Application.OpenForms
            If TypeOf vrlForm Is T Then Return DirectCast(vrlForm, T)
        Next
        Throw New Exception(GetType(T).Name & " is not open")
    End Function

    ''' <summary>
    ''' Starts as Sub Main does, sets the sections with vrlSetup, opens Configure > Sections, runs
    ''' the steps in it, presses its OK and returns the saved .par text.
    ''' </summary>
    Private Function fnclRunSectionDialog(ByVal vrlSetup As Action, ByVal ParamArray vrlSteps() As Action) As String
        Dim vrlGeneral As String = Path.Combine(vrmDir, "sys", "General.cfg")
        ' The file's bytes are kept so it can be restored exactly as it was.
        Dim vrlGeneralText As Byte() = File.ReadAllBytes(vrlGeneral)
        Dim vrlPar As String = Path.Combine(vrmDir, "sectiondialogs.par")
        Dim vrlMain As frmSystemConfig = Nothing
        Dim vrlSection As frmSectionsConfig = Nothing
        Try
            vrgFSys = New Scripting.FileSystemObjectClass
            fncgLoadAppSettings()
            ' English is forced after the settings load, so the dialog texts do not depend on the
            ' language saved in General.cfg.
            vrgCurLang = "ENGLISH"
            subgInitTexts()
            fngLoadAvailPCBs()
            fncgLoadParamLimits()
            vrlMain = New frmSystemConfig
            vrlMain.Show()
            ' Setup runs after the main window is shown and before the section dialog opens, so
            ' the dialog opens on the values it sets.
            vrlSetup()
            ' With these two set, OK of the section dialog saves to vrlPar without asking for a
            ' file name.
            vrgNewFile = False
            vrgCurParamFile = vrlPar
            Dim vrlQueue As New System.Collections.Generic.Queue(Of Action)
            ' The first step only captures the section dialog, so the Finally block can dispose
            ' it; its timer ticks once that dialog's modal loop is running.
            vrlQueue.Enqueue(Sub() vrlSection = fnclForm(Of frmSectionsConfig)())
            For Each vrlStep As Action In vrlSteps
                vrlQueue.Enqueue(vrlStep)
            Next
            ' The last step presses OK, which closes the section dialog and saves the .par file.
            vrlQueue.Enqueue(Sub() vrlSection.cmdOK.PerformClick())
            vrmErr = Nothing
            sublQueue(vrlQueue)
            ' A dialog nobody expected (a message box) is closed after 20 s and fails the test.
            Dim vrlWatch As New Timer With {.Interval = 20000}
            AddHandler vrlWatch.Tick, Sub()
                                          ' An earlier error is kept; a timeout is recorded only
                                          ' when nothing else failed.
                                          If vrmErr Is Nothing Then vrmErr = New TimeoutException("dialogs still open")
                                          sublCloseDialogs()
                                      End Sub
            vrlWatch.Start()
            ' Blocks until the section dialog closes, either through the final OK step or through
            ' sublCloseDialogs.
            vrlMain.mnuConfigSection_Click(Nothing, EventArgs.Empty)
            vrlWatch.Stop()
            ' Rethrown here, on the test's own call path, so xUnit reports the step's failure.
            If vrmErr IsNot Nothing Then Throw vrmErr
            ' Read before the Finally block deletes the file.
            Return File.ReadAllText(vrlPar)
        Finally
            If vrlSection IsNot Nothing Then vrlSection.Dispose()
            If vrlMain IsNot Nothing Then vrlMain.Dispose()
            File.WriteAllBytes(vrlGeneral, vrlGeneralText)
            File.Delete(vrlPar)
        End Try
    End Function

    ' Open channel with a profile of levels and widths: the section dialog's Define Levels opens frmGeometry.
    Private Shared Sub sublOpenChannelProfile()
        vrgCurSections(0).TYP = 1
        vrgCurSections(0).E_TYP = 2
    End Sub

    <Fact>
    Public Sub GeometryPointsAreAddedChangedRemovedDrawnAndSaved()
        Dim vrlGeo As frmGeometry = Nothing
        Dim vrlDrawn As Boolean
        Dim vrlSeen As New System.Collections.Generic.List(Of String)
        Dim vrlPar As String = fnclRunSectionDialog(
            AddressOf sublOpenChannelProfile,
            Sub() fnclForm(Of frmSectionsConfig)()._cmdDefineElevations_0.PerformClick(),
            Sub()
                ' Traced points: (3,5) is saved; (1,2) is saved on the next row; (4,6) is added;
                ' (1,2) is removed; (3,5) is edited to (3,5.5). The file then holds level 3 at 5.5
                ' and level 4 at 6, as asserted below.
                vrlGeo = fnclForm(Of frmGeometry)()
                vrlGeo.txtElevationLEVEL.Text = "3" : vrlGeo.txtElevationDISTANCE.Text = "5"
                vrlGeo.cmdSaveElevation.PerformClick()
                vrlGeo.lstElevations.SelectedIndex = 1
                vrlGeo.txtElevationLEVEL.Text = "1" : vrlGeo.txtElevationDISTANCE.Text = "2"
                vrlGeo.cmdSaveElevation.PerformClick()
                vrlGeo.lstElevations.SelectedIndex = 0
                vrlGeo.cmdAddElevation.PerformClick()
                vrlGeo.txtElevationLEVEL.Text = "4" : vrlGeo.txtElevationDISTANCE.Text = "6"
                vrlGeo.cmdSaveElevation.PerformClick()
                vrlGeo.lstElevations.SelectedIndex = 2
                ' The list is clicked as well as selected, because the form acts on the click.
                MainWindowJobsTests.sublClick(vrlGeo.lstElevations)
                vrlGeo.cmdRemoveElevation.PerformClick()
                ' An edit of the row now selected is saved, when asked, on a click of another row.
                vrlGeo.txtElevationLEVEL.Text = "3" : vrlGeo.txtElevationDISTANCE.Text = "5.5"
                vrlGeo.lstElevations.SelectedIndex = 0
                ' This click raises the save question as a message box, which blocks this step;
                ' the next queued step answers it with Yes.
                MainWindowJobsTests.sublClick(vrlGeo.lstElevations)
            End Sub,
            Sub() SectionsTests.AnswerOpenMsgBox("Yes", vrlSeen),
            Sub() vrlGeo.cmdShowGeometryForm.PerformClick(),
            Sub()
                ' The plot counts as drawn when the picture box holds an image.
                vrlDrawn = fnclForm(Of frmShowGeometry)().imgPlot.Image IsNot Nothing
                fnclForm(Of frmShowGeometry)().Close()
            End Sub,
            Sub() vrlGeo.cmdOK.PerformClick())
        ' The test still holds the geometry form after the run, so it disposes it here.
        vrlGeo.Dispose()
        Assert.True(vrlDrawn)
        ' Exactly one message box came up: the save question.
        Assert.Single(vrlSeen)
        ' The committed section, vrgSections, holds 2 points.
        Assert.Equal(2S, vrgSections(0).E_COUNT)
        ' The expected text joins lines with vbLf, so it matches the written file only where that
        ' file separates its lines with LF alone.
        Assert.Contains("COUNT=2" & vbLf & "LEVEL_01=3" & vbLf & "DISTANCE_01=5.5" & vbLf & "LEVEL_02=4" & vbLf & "DISTANCE_02=6", vrlPar)
    End Sub

    <Fact>
    Public Sub GeometryPointOutOfOrderBringsItsMessageAndGoesBackToThatPoint()
        Dim vrlGeo As frmGeometry = Nothing
        Dim vrlSeen As New System.Collections.Generic.List(Of String)
        Dim vrlIndex As Integer
        fnclRunSectionDialog(
            AddressOf sublOpenChannelProfile,
            Sub() fnclForm(Of frmSectionsConfig)()._cmdDefineElevations_0.PerformClick(),
            Sub()
                vrlGeo = fnclForm(Of frmGeometry)()
                vrlGeo.txtElevationLEVEL.Text = "3" : vrlGeo.txtElevationDISTANCE.Text = "5"
                vrlGeo.cmdSaveElevation.PerformClick()
                ' Level 3.5 under the point at 3: the points are kept from the highest down.
                vrlGeo.lstElevations.SelectedIndex = 1
                vrlGeo.txtElevationLEVEL.Text = "3.5" : vrlGeo.txtElevationDISTANCE.Text = "2"
                ' The save is refused with a message box that blocks here; the next queued step
                ' answers it, and only then is the selection read.
                vrlGeo.cmdSaveElevation.PerformClick()
                vrlIndex = vrlGeo.lstElevations.SelectedIndex
            End Sub,
            Sub() SectionsTests.AnswerOpenMsgBox("OK", vrlSeen),
            Sub() vrlGeo.cmdOK.PerformClick())
        vrlGeo.Dispose()
        Assert.Single(vrlSeen)
        ' After the message the list selects row 0.
        Assert.Equal(0, vrlIndex)
    End Sub

    <Fact>
    Public Sub IndividualCurveKeepsTheSavedRowAddsBetweenRowsAndIsSaved()
        Dim vrlCurve As frmIndividualCurve = Nothing
        Dim vrlRow As Integer
        Dim vrlPar As String = fnclRunSectionDialog(
            Sub() vrgCurSections(0).MANNINGS.M_ENABLED = 2,
            Sub() fnclForm(Of frmSectionsConfig)()._cmdSetCurveValues_0.PerformClick(),
            Sub()
                vrlCurve = fnclForm(Of frmIndividualCurve)()
                ' The first row saved is (2,4); (0.5,1) then goes on row 1.
                vrlCurve.txtElevationLEVEL.Text = "2" : vrlCurve.txtElevationDISTANCE.Text = "4"
                vrlCurve.cmdSaveElevation.PerformClick()
                vrlCurve.lstElevations.SelectedIndex = 1
                vrlCurve.txtElevationLEVEL.Text = "0.5" : vrlCurve.txtElevationDISTANCE.Text = "1"
                vrlCurve.cmdSaveElevation.PerformClick()
                ' After that save the selection stays on row 1, the row just saved.
                vrlRow = vrlCurve.lstElevations.SelectedIndex
                ' Add with the lower row selected: the new row comes between the two and is selected.
                vrlCurve.cmdAddElevation.PerformClick()
                vrlCurve.txtElevationLEVEL.Text = "1" : vrlCurve.txtElevationDISTANCE.Text = "2"
                vrlCurve.cmdSaveElevation.PerformClick()
                ' OK here closes the curve dialog without a message box; the next queued step is
                ' then the section dialog's OK.
                vrlCurve.cmdOK.PerformClick()
            End Sub)
        vrlCurve.Dispose()
        Assert.Equal(1, vrlRow)
        Assert.Equal(1.0, vrgCurSections(0).MANNINGS.FLOW_ELEVATIONS(1).H)
        ' Traced rows: (2,4), (0.5,1), then (1,2) added between them. The file lists them from the
        ' lowest H up, so (1,2) is second, as FLOW_ELEVATIONS(1) shows.
        Assert.Contains("COUNT=3" & vbLf & "H_01=0.5" & vbLf & "Q_01=1" & vbLf & "H_02=1" & vbLf & "Q_02=2" & vbLf & "H_03=2" & vbLf & "Q_03=4", vrlPar)
    End Sub

    <Fact>
    Public Sub ManningFactorsAreSaved()
        Dim vrlPar As String = fnclRunSectionDialog(
            Sub() vrgCurSections(0).MANNINGS.M_ENABLED = 1,
            Sub() fnclForm(Of frmSectionsConfig)()._cmdSetManningValues_0.PerformClick(),
            Sub()
                Dim vrlForm As frmManningStrickler = fnclForm(Of frmManningStrickler)()
                vrlForm.txtManningFACTOR_N.Text = "0.03"
                vrlForm.txtManningFACTOR_S.Text = "0.001"
                vrlForm.cmdOK.PerformClick()
            End Sub)
        ' The factor has reached the committed section as well as the file.
        Assert.Equal(0.03, vrgCurSections(0).MANNINGS.FACTOR_N)
        Assert.Contains("ENABLED=1" & vbLf & "FACTOR_N=0.03" & vbLf & "FACTOR_S=0.001", vrlPar)
    End Sub

    <Fact>
    Public Sub UnitOptionsEmptyTextReloadsDefaultsAndTextIsSaved()
        Dim vrlDefaults As String = Nothing
        Dim vrlPar As String = fnclRunSectionDialog(
            Sub() vrgOPTIONSParam.OPTIONS = "X=1",
            Sub() fnclForm(Of frmSectionsConfig)().mnuShowUnitParam.PerformClick(),
            Sub()
                ' The steps are separate because each PerformClick that opens frmUNITParam blocks
                ' in that modal dialog until the next step presses its OK.
                fnclForm(Of frmUNITParam)().txtOPTIONS.Text = ""
                fnclForm(Of frmUNITParam)().cmdOK.PerformClick()
            End Sub,
            Sub()
                ' Read after the emptied text was confirmed, so this holds the defaults that
                ' replaced it.
                vrlDefaults = vrgOPTIONSParam.OPTIONS
                fnclForm(Of frmSectionsConfig)().mnuShowUnitParam.PerformClick()
            End Sub,
            Sub()
                fnclForm(Of frmUNITParam)().txtOPTIONS.Text = "FASTI2C=1" & vbCrLf & "MYOPT=2"
                fnclForm(Of frmUNITParam)().cmdOK.PerformClick()
            End Sub)
        ' The empty text was replaced by three default options, one for each line.
        Assert.Equal("FASTI2C=0" & vbCrLf & "CHECK_DIFF=0" & vbCrLf & "CHECK_K2=0", vrlDefaults)
        ' Typed options are written under [OPTIONS] after the WRITETRENDS line, each on its own
        ' line.
        Assert.Contains("[OPTIONS]" & vbLf & "WRITETRENDS=0" & vbLf & "FASTI2C=1" & vbLf & "MYOPT=2", vrlPar)
    End Sub
End Class
