<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>The program's start and File > New, as Sub Main and the main window run them.</summary>
Public Class StartTests

    ''' <summary>Runs Sub Main; vrlCheck sees the main window while it is shown, then it closes.</summary>
    Friend Shared Sub RunMain(ByVal vrlCheck As Action(Of frmSystemConfig))
        ' A Windows Forms timer raises Tick on the UI thread, so the check can only run once Main
        ' has started pumping messages for the shown main window; 300 ms gives the window time to
        ' appear.
        Dim vrlTimer As New Timer With {.Interval = 300}
        AddHandler vrlTimer.Tick, Sub()
                                      ' The timer is stopped first so the check runs exactly once,
                                      ' even if it takes longer than the interval.
                                      vrlTimer.Stop()
                                      Dim vrlForm = CType(Application.OpenForms("frmSystemConfig"), frmSystemConfig)
                                      Try
                                          vrlCheck(vrlForm)
                                      Finally
                                          ' Closing in Finally ends Main's window even when an
                                          ' assertion inside the check throws, so the test fails
                                          ' instead of hanging.
                                          vrlForm.Close()
                                      End Try
                                  End Sub
        ' The timer has to be started before Main is called, because Main does not return until
        ' the window has been closed.
        vrlTimer.Start()
        modMainMod.Main()
    End Sub

    <Fact>
    Public Sub StartLoadsDataAndShowsMainWindow()
        ' Values are copied out while the window is open and only compared after Main has returned
        ' and the window is gone.
        Dim vrlMeterType As String = "", vrlPaths As String = "", vrlTitle As String = ""
        vrgHardware.TYP = 2 ' as a new process starts
        RunMain(Sub(f)
                    vrlMeterType = f.meterTypeComboBox.Text
                    vrlPaths = f.noOfUltrasonicPath.Text
                    vrlTitle = f.Text
                End Sub)
        ' The loaded globals outlive the closed window, which lets the test check what start-up
        ' loaded.
        Assert.Equal("ENGLISH", vrgCurLang)
        Assert.Equal(1, vrgCheckLimits)
        Assert.Equal({"NONE", "PATH", "IO"}, Array.ConvertAll(vrgAvailPCBs, Function(p) p.ModuleName))
        Assert.Equal(0.0, vrgLimits(fncgGetLimitIndex("VSL")).LOW)
        Assert.Equal("deltawaveVER2 (8-Path)", vrlMeterType)
        Assert.Equal("8", vrlPaths)
        Assert.EndsWith("NewFile.par", vrlTitle)
        Assert.NotEmpty(fncgGetMes(67))
    End Sub

    <Fact>
    Public Sub FileNewGivesTheDefaults()
        Dim vrlUnitName As String = Nothing
        RunMain(Sub(f)
                    ' The unit is moved away from its defaults so the asserts below can show that
                    ' File > New reset it.
                    vrgCurUnitConfig.UnitName = "Meter 7"
                    vrgCurUnitConfig.NumOfSections = 3
                    vrgCurSections(0).TYP = 2
                    ' The menu handler is called directly, with no sender, just as a click would
                    ' call it.
                    f.mnuParamFileNew_Click(Nothing, EventArgs.Empty)
                    vrlUnitName = f.txtUnitID.Text
                End Sub)
        Assert.Equal("", vrlUnitName)
        Assert.Equal(1, vrgCurUnitConfig.NumOfSections)
        Assert.Equal(0, vrgCurSections(0).TYP)
        Assert.True(vrgNewFile)
        Assert.EndsWith("NewFile.par", vrgCurParamFile)
    End Sub

    <Fact>
    Public Sub DefaultsResetTheUnitOnlyWithInitUnit()
        ' The PCB list is loaded first; the slot names asserted below match its module names.
        fngLoadAvailPCBs()
        vrgCurUnitConfig.Initialize()
        vrgCurUnitConfig.UnitName = "Meter 7"
        vrgCurUnitConfig.NumOfSections = 3
        ' With vrgInitUnit False, loading the defaults keeps the unit name and section count.
        vrgInitUnit = False
        Assert.True(fncgLoadParamDefaults())
        Assert.Equal("Meter 7", vrgCurUnitConfig.UnitName)
        Assert.Equal(3, vrgCurUnitConfig.NumOfSections)

        vrgInitUnit = True
        Assert.True(fncgLoadParamDefaults())
        ' The flag is cleared right away because these globals are shared by every test, which is
        ' why the assembly runs tests one at a time.
        vrgInitUnit = False
        Assert.Equal("", vrgCurUnitConfig.UnitName)
        Assert.Equal(1, vrgCurUnitConfig.NumOfSections)
        Assert.Equal({"PATH", "IO", "NONE", "NONE"}, vrgCurUnitConfig.Slot.Take(4))
        Assert.Equal({True, True, False, False}, vrgCurUnitConfig.InUse.Take(4))
    End Sub

    <Fact>
    Public Sub ControlArrayRaisesTheEventOfItsControlWithItsIndex()
        fncgLoadParamLimits()
        Using vrlForm As New frmPathConfig
            ' Both angles start at zero so the test can show that only index 3 receives the typed
            ' value.
            vrgPATHS(2).PathANGLE = 0
            vrgPATHS(3).PathANGLE = 0
            vrlForm.txtPathANGLE(3).Text = "12.5"
            Assert.Equal(12.5, vrgPATHS(3).PathANGLE)
            Assert.Equal(0.0, vrgPATHS(2).PathANGLE)
            ' GetIndex maps the designer control _txtPathANGLE_3 back to array index 3.
            Assert.Equal(3, vrlForm.txtPathANGLE.GetIndex(vrlForm._txtPathANGLE_3))
        End Using
    End Sub
End Class
