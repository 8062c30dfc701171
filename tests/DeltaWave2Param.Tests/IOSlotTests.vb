''' <summary>Inputs and analog outputs ticked other than 1..n: the dialogs edit the section's packed entries.</summary>
Public Class IOSlotTests

    <Fact>
    Public Sub OnlyInputAndAnalogOutput2Ticked_EditsReachPackedEntry0()
        vrgCurLang = "ENGLISH"
        subgInitTexts()
        fncgLoadParamLimits()
        vrgCurSection = 0
        vrgSections(0).Initialize()
        ' As the section dialog packs a single ticked box 2: entry 0 with number 2.
        With vrgSections(0)
            .InpCOUNT = 1 : .INPUTS(0).InpInUse = 1 : .INPUTS(0).INPNum = 2
            .AOutCOUNT = 1 : .AOUTPUTS(0).AOutInUse = 1 : .AOUTPUTS(0).AOutNum = 2
        End With
        Using vrlInp As New frmInputIOConfig
            ' ShowDialog blocks until the form closes, so the edits are handed to
            ' SectionsTests.Later to run while the dialog is open, and cmdOK ends it.
            SectionsTests.Later(Sub()
                      vrlInp.cmbInputType(1).SelectedIndex = 4
                      ' The speed sensor dialog opened by the click below is modal too, so its
                      ' edits are queued before that click.
                      SectionsTests.Later(Sub()
                                Dim vrlSpeed As frmSpeedSensorConfig = Application.OpenForms.OfType(Of frmSpeedSensorConfig)().First()
                                vrlSpeed.txtInputMIN.Text = "3"
                                vrlSpeed.cmdOK.PerformClick()
                            End Sub)
                      vrlInp._cmdSpeedSensorConf_1.PerformClick()
                      vrlInp.cmdOK.PerformClick()
                  End Sub)
            vrlInp.ShowDialog()
        End Using
        Using vrlAOut As New frmAOutConfig
            SectionsTests.Later(Sub()
                      vrlAOut.txtAOutMAX(1).Text = "40"
                      vrlAOut.cmdOK.PerformClick()
                  End Sub)
            vrlAOut.ShowDialog()
        End Using
        ' Edits made in form slot 1 must land in packed entry 0 and keep its number 2, while entry
        ' 1 stays unused.
        With vrgSections(0)
            Assert.Equal(2, CInt(.INPUTS(0).INPNum))
            Assert.Equal(4, CInt(.INPUTS(0).InpTYP))
            Assert.Equal(3.0, .INPUTS(0).InpMIN)
            Assert.Equal(0, CInt(.INPUTS(1).InpInUse))
            Assert.Equal(2, CInt(.AOUTPUTS(0).AOutNum))
            Assert.Equal(40.0, .AOUTPUTS(0).AOutMAX)
        End With
    End Sub
End Class
