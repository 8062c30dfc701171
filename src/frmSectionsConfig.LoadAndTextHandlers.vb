' Handles the load, close and per-field editing events of a form where the parameters of up to
' four measurement sections are edited. Load runs the setup routines in a fixed order, switches
' the captions between German and English according to vrgCurLang, sets the window title and
' finally clears the shared change flag vrmChanged. Each parameter is a control array indexed by
' section, with three handlers per array: Enter selects the text and publishes the field's limit
' entry in vrgLimitIndex, TextChanged writes the parsed value into vrgSections(Index) and raises
' vrmChanged, and Leave runs the limit check. Closing reads vrmChanged to decide whether to ask
' before the form goes away.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility

Partial Friend Class frmSectionsConfig
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Setup must finish before the captions are set and before vrmChanged is cleared at the end,
    ''' so that nothing raised while the controls are filled counts as a user edit.
    ''' </summary>
    Private Sub frmSectionsConfig_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        InitializeControls()


        ' Sizes the first status-bar panel to the form width minus 500 twips and minus the second
        ' panel's width, computed in twips and converted back to pixels. At 15 twips per pixel, an
        ' 800 px form and a 100 px second panel give 12000 - 500 - 1500 = 10000 twips, about 667
        ' px.
        barInfo.Items(0).Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Me.Width) - 500 - VB6.PixelsToTwipsX(barInfo.Items(1).Width))
        ' Section 0 is selected before the init sequence runs, so the following calls start from
        ' the first section.
        vrgCurSection = 0
        Call sublInitUI()
        Call sublMoveVarToLocal()
        Call sublUpDateObjects()
        Call sublChangeUI()


        ' Set to 0 again after the sequence, so the form opens on the first section whatever those
        ' calls left in it.
        vrgCurSection = 0

        ' Only the exact value "GERMAN" selects the German captions; any other language value,
        ' including empty, falls through to the English branch.
        If vrgCurLang = "GERMAN" Then
            tabSwitchSectionsPages(0).Text = "Sektion"
            tabSwitchSectionsPages(1).Text = "Sektion"
            tabSwitchSectionsPages(2).Text = "Sektion"
            tabSwitchSectionsPages(3).Text = "Sektion" 'GERMAN;


            _lblSectionVSL_0.Text = "Mediumschallgeschwindigkeit [m/s]"
            _lblSectionVISC_0.Text = "Viskosität des Mediums [mm2/s]"
            _lblP_SENSOR_0.Text = "minimale Sensorüberdeckung [m]"
            _lblLOWFLOWCUTOFF_0.Text = "Schleichmengenunterdrückung [m3/s]"
            _lblLOWLEVELCUTOFF_0.Text = "Pegelunterdrückung [m]"
            _lblTEMP_OFFSET_0.Text = "Temperaturoffset [K]"
            _lblLoggerTime_0.Text = "Intervall [s]"


            _fraPathSelect_0.Text = "Pfad Input Aktivierung"
            _fraPathSelect_1.Text = "Pfad Input Aktivierung"
            _fraPathSelect_2.Text = "Pfad Input Aktivierung"
            _fraPathSelect_3.Text = "Pfad Input Aktivierung"

            _fraLogger_0.Text = "Parameter Daten Logger"

            ' In this branch only the first diameter label gets a caption; the labels of sections
            ' 1 to 3 keep their design-time text.
            _lblDIAMETER_0.Text = "Durchmesser [m]"

            Label1.Text = "Inaktiv"
            Label2.Text = "Aktiv"
            Label3.Text = "Inaktiv"
            Label4.Text = "Inaktiv"
            Label5.Text = "Inaktiv"
            Label6.Text = "Aktiv"
            Label7.Text = "Aktiv"
            Label8.Text = "Aktiv"

            ' FromOle reads the number in OLE colour order, with red in the low byte. Every box
            ' whose same-numbered label reads "Inaktiv" gets one colour, and every box whose label
            ' reads "Aktiv" gets the other. Both branches use the same pairing.
            PictureBox1.BackColor = System.Drawing.ColorTranslator.FromOle(&HA1A1A1)
            PictureBox2.BackColor = System.Drawing.ColorTranslator.FromOle(&HFB902)
            PictureBox3.BackColor = System.Drawing.ColorTranslator.FromOle(&HA1A1A1)
            PictureBox4.BackColor = System.Drawing.ColorTranslator.FromOle(&HA1A1A1)
            PictureBox5.BackColor = System.Drawing.ColorTranslator.FromOle(&HA1A1A1)
            PictureBox6.BackColor = System.Drawing.ColorTranslator.FromOle(&HFB902)
            PictureBox7.BackColor = System.Drawing.ColorTranslator.FromOle(&HFB902)
            PictureBox8.BackColor = System.Drawing.ColorTranslator.FromOle(&HFB902)


        Else

            tabSwitchSectionsPages(0).Text = "Section"
            tabSwitchSectionsPages(1).Text = "Section"
            tabSwitchSectionsPages(2).Text = "Section"
            tabSwitchSectionsPages(3).Text = "Section" 'ENGLISH;

            _lblSectionVSL_0.Text = "Media sonic velocity [m/s]"
            _lblSectionVISC_0.Text = "Media viscosity [mm2/s]"
            _lblP_SENSOR_0.Text = "Minimal Sensor Surcharge [m]"
            _lblLOWFLOWCUTOFF_0.Text = "Low Flow Cut Off [m3/s]"
            _lblLOWLEVELCUTOFF_0.Text = "Low Level Cut Off [m]"
            _lblTEMP_OFFSET_0.Text = "Temperature Offset [K]"
            _lblLoggerTime_0.Text = "Interval [s]"

            _fraPathSelect_0.Text = "Path Input Activation"
            _fraPathSelect_1.Text = "Path Input Activation"
            _fraPathSelect_2.Text = "Path Input Activation"
            _fraPathSelect_3.Text = "Path Input Activation"

            _fraLogger_0.Text = "Parameter data logger"

            ' The English branch sets the diameter label of all four sections.
            _lblDIAMETER_0.Text = "Diameter [m]"
            _lblDIAMETER_1.Text = "Diameter [m]"
            _lblDIAMETER_2.Text = "Diameter [m]"
            _lblDIAMETER_3.Text = "Diameter [m]"

            Label1.Text = "Inactive"
            Label2.Text = "Active"
            Label3.Text = "Inactive"
            Label4.Text = "Inactive"
            Label5.Text = "Inactive"
            Label6.Text = "Active"
            Label7.Text = "Active"
            Label8.Text = "Active"

            PictureBox1.BackColor = System.Drawing.ColorTranslator.FromOle(&HA1A1A1)
            PictureBox2.BackColor = System.Drawing.ColorTranslator.FromOle(&HFB902)
            PictureBox3.BackColor = System.Drawing.ColorTranslator.FromOle(&HA1A1A1)
            PictureBox4.BackColor = System.Drawing.ColorTranslator.FromOle(&HA1A1A1)
            PictureBox5.BackColor = System.Drawing.ColorTranslator.FromOle(&HA1A1A1)
            PictureBox6.BackColor = System.Drawing.ColorTranslator.FromOle(&HFB902)
            PictureBox7.BackColor = System.Drawing.ColorTranslator.FromOle(&HFB902)
            PictureBox8.BackColor = System.Drawing.ColorTranslator.FromOle(&HFB902)
        End If
        ' The title is built from whatever vrgFSys.GetFileName returns for the current parameter
        ' file path.
        Me.Text = "Branotix - Delta2Wave Parameter  - " & vrgFSys.GetFileName(vrgCurParamFile)




        ' Runs after the captions are set, so the tab visibility is decided on fully labelled
        ' pages.
        Call ShowHideSectiontabs()

        ' Cleared last, so a freshly loaded form never prompts on close unless a user edit sets
        ' the flag again.
        vrmChanged = False
    End Sub

    ''' <summary>
    ''' Asks for confirmation only when vrmChanged is set; nothing is saved on this path.
    ''' </summary>
    Private Sub frmSectionsConfig_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Starts from the incoming Cancel value, so a cancel requested earlier in the closing
        ' chain is kept unless this handler overrides it.
        Dim Cancel As Boolean = eventArgs.Cancel
        Dim UnloadMode As System.Windows.Forms.CloseReason = eventArgs.CloseReason
        Dim MsgResponse As Short

        If vrmChanged Then
            ' DefaultButton2 makes No the default answer, so pressing Enter keeps the form open.
            ' The message and title texts come from fncgGetMes entries 70 and 74.
            MsgResponse = MsgBox(fncgGetMes(70), MsgBoxStyle.YesNo + MsgBoxStyle.Exclamation + MsgBoxStyle.DefaultButton2, fncgGetMes(74))
            ' No cancels the close. Yes clears the flag and lets the close continue with the edits
            ' unsaved.
            If MsgResponse = MsgBoxResult.No Then
                Cancel = True
            Else
                vrmChanged = False
            End If
        End If

        ' The local copy has to be written back, because changing it alone has no effect on the
        ' event.
        eventArgs.Cancel = Cancel

    End Sub
    ''' <summary>
    ''' Builds the path from the application directory, the "sys" folder and the file name, each
    ''' joined through fncgCheckBackSlash. It then hands the path and True to
    ''' subgSaveParamAsVariables.
    ''' </summary>
    Private Sub mnuSaveAsDefault_Click()
        Dim SaveFile As String

        SaveFile = fncgCheckBackSlash((My.Application.Info.DirectoryPath)) & fncgCheckBackSlash("sys") & "defaultsection.cfg"
        subgSaveParamAsVariables(SaveFile, True)
    End Sub

    ''' <summary>
    ''' chkChanged serves as a flag for the modal dialog. After the dialog closes, a checked state
    ''' is moved into vrmChanged and the box is reset, so the next opening starts unchecked.
    ''' </summary>
    Public Sub mnuShowUnitParam_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuShowUnitParam.Click

        frmUNITParam.ShowDialog()
        If chkChanged.CheckState = System.Windows.Forms.CheckState.Checked Then
            vrmChanged = True
            chkChanged.CheckState = System.Windows.Forms.CheckState.Unchecked
        End If

    End Sub

    ''' <summary>
    ''' Keeps the four tabIO controls on the same page. Choosing page 2 in tabIO(1) moves tabIO(0)
    ''' to tabIO(3) to page 2 as well.
    ''' </summary>
    Private Sub tabIO_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tabIO.SelectedIndexChanged

        Dim Index As Short = tabIO.GetIndex(eventSender)
        ' Static, so it lives across calls and remembers the last page per control index. A
        ' missing key reads as Nothing, which converts to 0 under Option Strict Off.
        Static lstrThisObject As New Hashtable
        Dim ilast As Short
        Dim i As Short
        Dim curval As Short

        ilast = lstrThisObject(Index)
        curval = tabIO(Index).SelectedIndex
        ' Setting another control's SelectedIndex re-enters this handler for that control. The
        ' value then already equals curval on every control, so the nesting stops after one level.
        ' The loop bound assumes exactly four controls, indices 0 to 3.
        For i = 0 To 3
            tabIO(i).SelectedIndex = curval
        Next
        lstrThisObject(Index) = tabIO(Index).SelectedIndex
    End Sub

    ''' <summary>
    ''' The Static initialiser runs once, on the first call, and captures the selection at that
    ''' moment.
    ''' </summary>
    Private Sub tabSwitchSections_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Static ilast As Short = tabSwitchSections.SelectedIndex
        ' -1 means no page is selected; it is forced to the first page so vrgCurSection never
        ' becomes negative.
        If tabSwitchSections.SelectedIndex = -1 Then
            tabSwitchSections.SelectedIndex = 0
        End If
        vrgCurSection = tabSwitchSections.SelectedIndex
        ilast = tabSwitchSections.SelectedIndex
    End Sub

    ''' <summary>
    ''' Same pattern in every TextChanged handler below: return while vrmInit is set, so filling the
    ''' controls from code neither writes back nor flags a change. Then return when
    ''' fncgInputHandleAndCheck reports True. Only otherwise is the value stored.
    ''' </summary>
    Private Sub txtBURNOUT_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtBURNOUT.TextChanged
        Dim Index As Short = txtBURNOUT.GetIndex(eventSender)

        If vrmInit Then Exit Sub
        If fncgInputHandleAndCheck(txtBURNOUT(Index), "BURNOUT") Then Exit Sub
        ' The control-array index is the section index. Val keeps the leading numeric part and
        ' always uses "." as the decimal point: "12.5x" gives 12.5, "abc" or "" gives 0.
        vrgSections(Index).BURNOUT = Val(txtBURNOUT(Index).Text)
        vrmChanged = True
    End Sub

    ''' <summary>
    ''' Selecting the whole text lets typing replace the old value. The field's limit entry is
    ''' published in the shared vrgLimitIndex while it has focus.
    ''' </summary>
    Private Sub txtBURNOUT_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtBURNOUT.Enter
        Dim Index As Short = txtBURNOUT.GetIndex(eventSender)

        txtBURNOUT(Index).SelectionStart = 0
        txtBURNOUT(Index).SelectionLength = Len(txtBURNOUT(Index).Text)
        vrgLimitIndex = fncgGetLimitIndex("BURNOUT")
    End Sub

    ''' <summary>
    ''' The limit check runs with False and its result is discarded, so leaving the field is never
    ''' blocked here.
    ''' </summary>
    Private Sub txtBURNOUT_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtBURNOUT.Leave
        Dim Index As Short = txtBURNOUT.GetIndex(eventSender)

        Call fncgCheckLimits(fncgGetLimitIndex("BURNOUT"), txtBURNOUT(Index), False)
    End Sub

    Private Sub txtDIAMETER_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtDIAMETER.TextChanged
        Dim Index As Short = txtDIAMETER.GetIndex(eventSender)

        If vrmInit Then Exit Sub
        If fncgInputHandleAndCheck(txtDIAMETER(Index), "DIAMETER") Then Exit Sub
        ' The record field is E_DIAMETER, while the limit and check key is "DIAMETER".
        vrgSections(Index).E_DIAMETER = Val(txtDIAMETER(Index).Text)
        vrmChanged = True
    End Sub

    Private Sub txtDIAMETER_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtDIAMETER.Enter
        Dim Index As Short = txtDIAMETER.GetIndex(eventSender)

        txtDIAMETER(Index).SelectionStart = 0
        txtDIAMETER(Index).SelectionLength = Len(txtDIAMETER(Index).Text)
        vrgLimitIndex = fncgGetLimitIndex("DIAMETER")
    End Sub

    Private Sub txtDIAMETER_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtDIAMETER.Leave
        Dim Index As Short = txtDIAMETER.GetIndex(eventSender)

        ' Leaving any diameter box also rechecks the limits of the pipe-switch-off box of section
        ' 0, whichever section's diameter was edited.
        Call fncgCheckLimits(fncgGetLimitIndex("DIAMETER"), txtDIAMETER(Index), False)
        Call fncgCheckLimits(fncgGetLimitIndex("PIPE_SWITCH_OFF"), txtPIPE_SWITCH_OFF(0), False)
    End Sub

    Private Sub txtDamp_TIME_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtDamp_TIME.TextChanged
        Dim Index As Short = txtDamp_TIME.GetIndex(eventSender)

        If vrmInit Then Exit Sub
        If fncgInputHandleAndCheck(txtDamp_TIME(Index), "DAMP_TIME") Then Exit Sub
        ' Stored in the nested DAMPS record under D_TIME; the limit key is "DAMP_TIME".
        vrgSections(Index).DAMPS.D_TIME = Val(txtDamp_TIME(Index).Text)
        vrmChanged = True
    End Sub

    Private Sub txtDamp_TIME_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtDamp_TIME.Enter
        Dim Index As Short = txtDamp_TIME.GetIndex(eventSender)

        txtDamp_TIME(Index).SelectionStart = 0
        txtDamp_TIME(Index).SelectionLength = Len(txtDamp_TIME(Index).Text)
        vrgLimitIndex = fncgGetLimitIndex("DAMP_TIME")
    End Sub

    Private Sub txtDamp_TIME_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtDamp_TIME.Leave
        Dim Index As Short = txtDamp_TIME.GetIndex(eventSender)

        Call fncgCheckLimits(fncgGetLimitIndex("DAMP_TIME"), txtDamp_TIME(Index), False)
    End Sub

    ''' <summary>
    ''' The Enter and Leave handlers of this field come before its TextChanged handler, which is
    ''' further down; all three use the key "LOWFLOWCUTOFF".
    ''' </summary>
    Private Sub txtLOWFLOWCUTOFF_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtLOWFLOWCUTOFF.Enter
        Dim Index As Short = txtLOWFLOWCUTOFF.GetIndex(eventSender)

        txtLOWFLOWCUTOFF(Index).SelectionStart = 0
        txtLOWFLOWCUTOFF(Index).SelectionLength = Len(txtLOWFLOWCUTOFF(Index).Text)
        vrgLimitIndex = fncgGetLimitIndex("LOWFLOWCUTOFF")
    End Sub

    Private Sub txtLOWFLOWCUTOFF_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtLOWFLOWCUTOFF.Leave
        Dim Index As Short = txtLOWFLOWCUTOFF.GetIndex(eventSender)

        Call fncgCheckLimits(fncgGetLimitIndex("LOWFLOWCUTOFF"), txtLOWFLOWCUTOFF(Index), False)
    End Sub

    ''' <summary>
    ''' Same select-all and limit-index pattern, keyed on "WRITETRENDS".
    ''' </summary>
    Private Sub txtWRITETRENDS_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtWRITETRENDS.Enter
        Dim Index As Short = txtWRITETRENDS.GetIndex(eventSender)

        txtWRITETRENDS(Index).SelectionStart = 0
        txtWRITETRENDS(Index).SelectionLength = Len(txtWRITETRENDS(Index).Text)
        vrgLimitIndex = fncgGetLimitIndex("WRITETRENDS")
    End Sub

    Private Sub txtWRITETRENDS_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtWRITETRENDS.Leave
        Dim Index As Short = txtWRITETRENDS.GetIndex(eventSender)

        Call fncgCheckLimits(fncgGetLimitIndex("WRITETRENDS"), txtWRITETRENDS(Index), False)
    End Sub

    ''' <summary>
    ''' Val turns the text into a number before it is assigned to WRITETRENDS, so non-numeric text
    ''' is stored as 0.
    ''' </summary>
    Private Sub txtWRITETRENDS_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtWRITETRENDS.TextChanged
        Dim Index As Short = txtWRITETRENDS.GetIndex(eventSender)

        If vrmInit Then Exit Sub
        If fncgInputHandleAndCheck(txtWRITETRENDS(Index), "WRITETRENDS") Then Exit Sub
        vrgSections(Index).WRITETRENDS = Val(txtWRITETRENDS(Index).Text)
        vrmChanged = True
    End Sub

    ''' <summary>
    ''' Stores the low-level cut-off of the section given by the control index, after the same init
    ''' guard and input check.
    ''' </summary>
    Private Sub txtLOWLEVELCUTOFF_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtLOWLEVELCUTOFF.TextChanged
        Dim Index As Short = txtLOWLEVELCUTOFF.GetIndex(eventSender)

        If vrmInit Then Exit Sub
        If fncgInputHandleAndCheck(txtLOWLEVELCUTOFF(Index), "LOWLEVELCUTOFF") Then Exit Sub
        vrgSections(Index).LOWLEVELCUTOFF = Val(txtLOWLEVELCUTOFF(Index).Text)
        vrmChanged = True
    End Sub

    ''' <summary>
    ''' The TextChanged handler paired with the Enter and Leave handlers above; the key is
    ''' "LOWFLOWCUTOFF".
    ''' </summary>
    Private Sub txtLOWFLOWCUTOFF_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtLOWFLOWCUTOFF.TextChanged
        Dim Index As Short = txtLOWFLOWCUTOFF.GetIndex(eventSender)

        If vrmInit Then Exit Sub
        If fncgInputHandleAndCheck(txtLOWFLOWCUTOFF(Index), "LOWFLOWCUTOFF") Then Exit Sub
        vrgSections(Index).LOWFLOWCUTOFF = Val(txtLOWFLOWCUTOFF(Index).Text)
        vrmChanged = True
    End Sub

    Private Sub txtLOWLEVELCUTOFF_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtLOWLEVELCUTOFF.Enter
        Dim Index As Short = txtLOWLEVELCUTOFF.GetIndex(eventSender)

        txtLOWLEVELCUTOFF(Index).SelectionStart = 0
        txtLOWLEVELCUTOFF(Index).SelectionLength = Len(txtLOWLEVELCUTOFF(Index).Text)
        vrgLimitIndex = fncgGetLimitIndex("LOWLEVELCUTOFF")
    End Sub

    Private Sub txtLOWLEVELCUTOFF_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtLOWLEVELCUTOFF.Leave
        Dim Index As Short = txtLOWLEVELCUTOFF.GetIndex(eventSender)

        Call fncgCheckLimits(fncgGetLimitIndex("LOWLEVELCUTOFF"), txtLOWLEVELCUTOFF(Index), False)
    End Sub

    ''' <summary>
    ''' Stored in the nested MANNINGS record. The check and limit key is "H_MAX", which differs from
    ''' the control name.
    ''' </summary>
    Private Sub txtManningH_MAX_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtManningH_MAX.TextChanged
        Dim Index As Short = txtManningH_MAX.GetIndex(eventSender)

        If vrmInit Then Exit Sub
        If fncgInputHandleAndCheck(txtManningH_MAX(Index), "H_MAX") Then Exit Sub
        vrgSections(Index).MANNINGS.H_MAX = Val(txtManningH_MAX(Index).Text)
        vrmChanged = True
    End Sub

    Private Sub txtManningH_MAX_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtManningH_MAX.Enter
        Dim Index As Short = txtManningH_MAX.GetIndex(eventSender)

        txtManningH_MAX(Index).SelectionStart = 0
        txtManningH_MAX(Index).SelectionLength = Len(txtManningH_MAX(Index).Text)
        vrgLimitIndex = fncgGetLimitIndex("H_MAX")
    End Sub

    Private Sub txtManningH_MAX_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtManningH_MAX.Leave
        Dim Index As Short = txtManningH_MAX.GetIndex(eventSender)

        Call fncgCheckLimits(fncgGetLimitIndex("H_MAX"), txtManningH_MAX(Index), False)
    End Sub

    ''' <summary>
    ''' Mean-section roughness value: the key "MEANSECTION_KR" and the record field share the same
    ''' name.
    ''' </summary>
    Private Sub txtMEANSECTION_KR_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMEANSECTION_KR.TextChanged
        Dim Index As Short = txtMEANSECTION_KR.GetIndex(eventSender)

        If vrmInit Then Exit Sub
        If fncgInputHandleAndCheck(txtMEANSECTION_KR(Index), "MEANSECTION_KR") Then Exit Sub
        vrgSections(Index).MEANSECTION_KR = Val(txtMEANSECTION_KR(Index).Text)
        vrmChanged = True
    End Sub

    Private Sub txtMEANSECTION_KR_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMEANSECTION_KR.Enter
        Dim Index As Short = txtMEANSECTION_KR.GetIndex(eventSender)

        txtMEANSECTION_KR(Index).SelectionStart = 0
        txtMEANSECTION_KR(Index).SelectionLength = Len(txtMEANSECTION_KR(Index).Text)
        vrgLimitIndex = fncgGetLimitIndex("MEANSECTION_KR")
    End Sub

    Private Sub txtMEANSECTION_KR_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMEANSECTION_KR.Leave
        Dim Index As Short = txtMEANSECTION_KR.GetIndex(eventSender)

        Call fncgCheckLimits(fncgGetLimitIndex("MEANSECTION_KR"), txtMEANSECTION_KR(Index), False)
    End Sub

    ''' <summary>
    ''' Same pattern as the KR field, writing MEANSECTION_KS of the indexed section.
    ''' </summary>
    Private Sub txtMEANSECTION_KS_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMEANSECTION_KS.TextChanged
        Dim Index As Short = txtMEANSECTION_KS.GetIndex(eventSender)

        If vrmInit Then Exit Sub
        If fncgInputHandleAndCheck(txtMEANSECTION_KS(Index), "MEANSECTION_KS") Then Exit Sub
        vrgSections(Index).MEANSECTION_KS = Val(txtMEANSECTION_KS(Index).Text)
        vrmChanged = True
    End Sub

    Private Sub txtMEANSECTION_KS_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMEANSECTION_KS.Enter
        Dim Index As Short = txtMEANSECTION_KS.GetIndex(eventSender)

        txtMEANSECTION_KS(Index).SelectionStart = 0
        txtMEANSECTION_KS(Index).SelectionLength = Len(txtMEANSECTION_KS(Index).Text)
        vrgLimitIndex = fncgGetLimitIndex("MEANSECTION_KS")
    End Sub

    Private Sub txtMEANSECTION_KS_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMEANSECTION_KS.Leave
        Dim Index As Short = txtMEANSECTION_KS.GetIndex(eventSender)

        Call fncgCheckLimits(fncgGetLimitIndex("MEANSECTION_KS"), txtMEANSECTION_KS(Index), False)
    End Sub

    ''' <summary>
    ''' Stored in the nested MEDIUM record; the key used for checking and limits is "VISC".
    ''' </summary>
    Private Sub txtMediumVISC_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMediumVISC.TextChanged
        Dim Index As Short = txtMediumVISC.GetIndex(eventSender)

        If vrmInit Then Exit Sub
        If fncgInputHandleAndCheck(txtMediumVISC(Index), "VISC") Then Exit Sub
        vrgSections(Index).MEDIUM.VISC = Val(txtMediumVISC(Index).Text)
        vrmChanged = True
    End Sub

    Private Sub txtMediumVISC_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMediumVISC.Enter
        Dim Index As Short = txtMediumVISC.GetIndex(eventSender)

        txtMediumVISC(Index).SelectionStart = 0
        txtMediumVISC(Index).SelectionLength = Len(txtMediumVISC(Index).Text)
        vrgLimitIndex = fncgGetLimitIndex("VISC")
    End Sub

    Private Sub txtMediumVISC_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMediumVISC.Leave
        Dim Index As Short = txtMediumVISC.GetIndex(eventSender)

        Call fncgCheckLimits(fncgGetLimitIndex("VISC"), txtMediumVISC(Index), False)
    End Sub

    ''' <summary>
    ''' Also stored in MEDIUM, under VSL; the key is "VSL".
    ''' </summary>
    Private Sub txtMediumVSL_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMediumVSL.TextChanged
        Dim Index As Short = txtMediumVSL.GetIndex(eventSender)

        If vrmInit Then Exit Sub
        If fncgInputHandleAndCheck(txtMediumVSL(Index), "VSL") Then Exit Sub
        vrgSections(Index).MEDIUM.VSL = Val(txtMediumVSL(Index).Text)
        vrmChanged = True
    End Sub

    Private Sub txtMediumVSL_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMediumVSL.Enter
        Dim Index As Short = txtMediumVSL.GetIndex(eventSender)

        txtMediumVSL(Index).SelectionStart = 0
        txtMediumVSL(Index).SelectionLength = Len(txtMediumVSL(Index).Text)
        vrgLimitIndex = fncgGetLimitIndex("VSL")
    End Sub

    Private Sub txtMediumVSL_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMediumVSL.Leave
        Dim Index As Short = txtMediumVSL.GetIndex(eventSender)

        Call fncgCheckLimits(fncgGetLimitIndex("VSL"), txtMediumVSL(Index), False)
    End Sub


    ''' <summary>
    ''' Writes MIDSECTION_KR of the indexed section; the check, the limit lookup and the record
    ''' field all use the same key.
    ''' </summary>
    Private Sub txtMIDSECTION_KR_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMIDSECTION_KR.TextChanged
        Dim Index As Short = txtMIDSECTION_KR.GetIndex(eventSender)

        If vrmInit Then Exit Sub
        If fncgInputHandleAndCheck(txtMIDSECTION_KR(Index), "MIDSECTION_KR") Then Exit Sub
        vrgSections(Index).MIDSECTION_KR = Val(txtMIDSECTION_KR(Index).Text)
        vrmChanged = True
    End Sub

    Private Sub txtMIDSECTION_KR_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMIDSECTION_KR.Enter
        Dim Index As Short = txtMIDSECTION_KR.GetIndex(eventSender)

        txtMIDSECTION_KR(Index).SelectionStart = 0
        txtMIDSECTION_KR(Index).SelectionLength = Len(txtMIDSECTION_KR(Index).Text)
        vrgLimitIndex = fncgGetLimitIndex("MIDSECTION_KR")
    End Sub

    Private Sub txtMIDSECTION_KR_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMIDSECTION_KR.Leave
        Dim Index As Short = txtMIDSECTION_KR.GetIndex(eventSender)

        Call fncgCheckLimits(fncgGetLimitIndex("MIDSECTION_KR"), txtMIDSECTION_KR(Index), False)
    End Sub

    ''' <summary>
    ''' Stores MIN_GOOD_PATH after the init guard and the input check. Text that parses to 0 under
    ''' Val is stored as 0.
    ''' </summary>
    Private Sub txtMIN_GOOD_PATH_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMIN_GOOD_PATH.TextChanged
        Dim Index As Short = txtMIN_GOOD_PATH.GetIndex(eventSender)

        If vrmInit Then Exit Sub
        If fncgInputHandleAndCheck(txtMIN_GOOD_PATH(Index), "MIN_GOOD_PATH") Then Exit Sub
        vrgSections(Index).MIN_GOOD_PATH = Val(txtMIN_GOOD_PATH(Index).Text)
        vrmChanged = True
    End Sub

End Class
