' Localizes the section configuration form and keeps each section's drain inputs consistent with
' its combo selections. sublChangeUI first applies text and tooltips from the language table to
' the controls it names on this form. It then captions the per-section controls of four section
' tabs from numbered messages. sublInitCheckBoxes shows and numbers the first N boxes of a
' checkbox array and hides the rest. fnclManageDrainFormSelection maps one section's drain and
' geometry choice to either elevation input or diameter input, and clears the unused data in
' vrgSections.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic
Imports VB = Microsoft.VisualBasic
Partial Friend Class frmSectionsConfig
    Inherits System.Windows.Forms.Form
#Region "Windows Form-Designer"
#End Region
    Private d As Hashtable

	''' <summary>
	''' Opens UI access on vrgLang and walks its entries, acting only on those whose form name
	''' matches this form, compared case-insensitively. It closes access before captioning the fixed
	''' controls.
	''' </summary>
	Private Sub sublChangeUI()
		Dim vrlCounter As Object
		With vrgLang
			.OpenUIAccess()
			' Entries are addressed from 1 to NumOfUIEntries by setting UIIndex before any UI
			' field is read.
			For vrlCounter = 1 To .NumOfUIEntries Step 1
				.UIIndex = vrlCounter
				Select Case VB.UCase(.UIFormName)
					Case VB.UCase(Me.Name)
						' Resume Next covers entries naming a control that is not in the form's
						' Controls collection, so a failed text or tooltip assignment is skipped
						' instead of stopping the loop.
						On Error Resume Next
						If .UIText <> "" Then
							Me.Controls.Item(.UIControlName).Text = .UIText
						End If
						If Err.Number <> 0 Then
							Select Case VB.UCase(.UIControlName)
								Case "#"
							End Select
						End If
						If .TTText <> "" Then
							' The trimmed tooltip text is written back to the entry before it is
							' used.
							.TTText = Trim(.TTText)
							ToolTip1.SetToolTip(Me.Controls(.UIControlName), .TTText)
						End If
						' Error handling is restored after each matching entry, so errors outside
						' this block still surface.
						On Error GoTo 0
				End Select
			Next vrlCounter
			.CloseUIAccess()
		End With
		Me.Text = fncgGetMes(64)
		' Indices 0 to 3 cover four sections, so every control array used here needs at least four
		' elements.
		For vrlCounter = 0 To 3 Step 1
            fraPathSelect(vrlCounter).Text = fncgGetMes(1)
            fraInpIOSelect(vrlCounter).Text = fncgGetMes(2)
            fraBasicSettings(vrlCounter).Text = fncgGetMes(3)
            fraBasicParameters(vrlCounter).Text = fncgGetMes(4)
            fraManning(vrlCounter).Text = fncgGetMes(5)
            fraGeometry(vrlCounter).Text = fncgGetMes(6)
            ' Str puts a leading space before a positive number, so index 0 gives message 7
            ' followed by " 1".
            tabSwitchSections.TabPages.Item(vrlCounter).Text = fncgGetMes(7) & Str(vrlCounter + 1)
			cmdShowPathParam(vrlCounter).Text = fncgGetMes(8)
			cmdShowInpParam(vrlCounter).Text = fncgGetMes(9)
			' Section Type
			lblSectionTYP(vrlCounter).Text = fncgGetMes(10)
			' Section Method
			lblSectionMETHODE(vrlCounter).Text = fncgGetMes(11)
			' KR-Mittelschnitt
			lblMEANSECTION_KR(vrlCounter).Text = fncgGetMes(12)
			' KS-Mittelschnitt
			lblMEANSECTION_KS(vrlCounter).Text = fncgGetMes(13)
			' KR-Zwischenschnitt
			lblMIDSECTION_KR(vrlCounter).Text = fncgGetMes(14)
			' KR,KS-
			lblSPLINE_KR(vrlCounter).Text = fncgGetMes(140)
			' KoordinatenTransformation
			lblSPLINE_CORR(vrlCounter).Text = fncgGetMes(15)
			lblP_SENSOR(vrlCounter).Text = fncgGetMes(16)
			lblLOWFLOWCUTOFF(vrlCounter).Text = fncgGetMes(17)
			lblLOWLEVELCUTOFF(vrlCounter).Text = fncgGetMes(18)
			lblTEMP_OFFSET(vrlCounter).Text = fncgGetMes(19)
			' Dämpfung Name
			lblDampTYP(vrlCounter).Text = fncgGetMes(20)
			' Dämpfung Zeit
			lblDamp_TIME(vrlCounter).Text = fncgGetMes(21)
			chkManningENABLED(vrlCounter).Text = fncgGetMes(22)
			cmdSetCurveValues(vrlCounter).Text = fncgGetMes(179)
			cmdSetManningValues(vrlCounter).Text = fncgGetMes(180)
			chkIndividualCurve(vrlCounter).Text = fncgGetMes(178)
			lblManningH_MAX(vrlCounter).Text = fncgGetMes(25)
			lblGeometryTYP(vrlCounter).Text = fncgGetMes(26)
			lblDIAMETER(vrlCounter).Text = fncgGetMes(27)
			lblBURNOUT(vrlCounter).Text = fncgGetMes(155)
			cmdDefineElevations(vrlCounter).Text = fncgGetMes(28)
			cmdShowAOutParam(vrlCounter).Text = fncgGetMes(109)
			cmdShowDOutParam(vrlCounter).Text = fncgGetMes(110)
			' Durchlass
			tabIO(vrlCounter).TabPages(0).Text = fncgGetMes(39)
			' Schaltung Durchlass
			tabIO(vrlCounter).TabPages(1).Text = fncgGetMes(98)
			' ZeigerMittlung Durchlass
			tabIO(vrlCounter).TabPages(2).Text = fncgGetMes(102)
			' Parameter des Mediums
			fraMedium(vrlCounter).Text = fncgGetMes(136)
			' Typ des Mediums
			lblMediumTYP(vrlCounter).Text = fncgGetMes(137)
			' Schall- Geschwindigkeit
			lblSectionVSL(vrlCounter).Text = fncgGetMes(138)
			' Viskosität
			lblSectionVISC(vrlCounter).Text = fncgGetMes(139)
			' Schall- Geschwindigkeit Min
			lblVSL_MIN(vrlCounter).Text = fncgGetMes(156)
			' Schall- Geschwindigkeit Max
			lblVSL_MAX(vrlCounter).Text = fncgGetMes(157)
			' Quadrat Reynolds Minimum
			lblSQMIN(vrlCounter).Text = fncgGetMes(158)
			' Strömungsgeschwindigkeit Minimum
			lblVF_MIN(vrlCounter).Text = fncgGetMes(161)
			' Strömungsgeschwindigkeit Maximum
			lblVF_MAX(vrlCounter).Text = fncgGetMes(162)
			' Mindestanzahl guter Pfade für Messung
			lblMIN_GOOD_PATH(vrlCounter).Text = fncgGetMes(163)
			' Pipe Switch OFF
			lblPIPE_SWITCH_OFF(vrlCounter).Text = fncgGetMes(164)
			' Pfadersetzung
			lblPATHSUBSTITUTION(vrlCounter).Text = fncgGetMes(165)
			' Signalplausiblität
			fraSignalPlausibility(vrlCounter).Text = fncgGetMes(168)
		Next vrlCounter
	End Sub

	''' <summary>
	''' Takes a VB6 checkbox array and the number of boxes to offer, and leaves exactly the first
	''' vrlNumActive boxes usable.
	''' </summary>
	Private Sub sublInitCheckBoxes(ByRef vrlBoxObject As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray, ByRef vrlNumActive As Short)
        Dim vrlCounter As Short
        ' The first pass unchecks, disables and hides every box, so no check state survives a
        ' re-initialization.
        For vrlCounter = 0 To vrlBoxObject.Count() - 1 Step 1
            With vrlBoxObject(vrlCounter)
                .Checked = False
                .Enabled = False
                .Visible = False
            End With
        Next vrlCounter
        For vrlCounter = 0 To vrlBoxObject.Count() - 1 Step 1
            With vrlBoxObject(vrlCounter)
                ' With 8 boxes and vrlNumActive = 3, boxes 0 to 2 become visible with captions
                ' "1", "2" and "3", and boxes 3 to 7 stay hidden with empty text. A value of zero
                ' or less hides all boxes, and a value of Count or more shows all of them.
                If vrlCounter < vrlNumActive Then
                    .BackColor = System.Drawing.ColorTranslator.FromOle(&HA1A1A1)
                    .Enabled = True
                    .Visible = True
                    ' Boxes whose name contains chkDOUT keep their existing caption instead of
                    ' being numbered.
                    If vrlBoxObject(vrlCounter).Name.Contains("chkDOUT") = False Then
                        .Text = Trim(Str(vrlCounter + 1))
                    End If
                Else
                    .BackColor = System.Drawing.ColorTranslator.FromOle(&H8080FF)
                    .Enabled = False
                    .Visible = False
                    .Text = ""
                End If
            End With
        Next vrlCounter
    End Sub

    ''' <summary>
    ''' Returns False only in the case where it has to force the geometry selection, and True
    ''' otherwise.
    ''' </summary>
    Private Function fnclManageDrainFormSelection(ByRef vrlIndex As Short) As Boolean
        Dim vrlDrainTyp As Short
        Dim vrlGeometryTyp As Short
        Dim vrlAction As Short
        Dim vrlCounter As Short
        ' The drain type is the raw zero-based index, while the geometry type is shifted to start
        ' at 1. With no geometry selected, SelectedIndex is -1, giving geometry 0, which falls to
        ' action 0.
        vrlDrainTyp = cmbDrainTYPS(vrlIndex).SelectedIndex
        vrlGeometryTyp = cmbGeometryTYPS(vrlIndex).SelectedIndex + 1
        ' Geometry 2 or 3 with drain 1 to 3 gives action 1. Geometry 1 with drain 2 or 3 gives
        ' action 2. Drain 1 with geometry 1 gives action 3. Any other pair, such as drain index 0,
        ' gives action 0.
        If vrlDrainTyp = 1 And vrlGeometryTyp = 1 Then
            vrlAction = 3
        ElseIf vrlDrainTyp = 1 And vrlGeometryTyp = 2 Then
            vrlAction = 1
        ElseIf vrlDrainTyp = 1 And vrlGeometryTyp = 3 Then
            vrlAction = 1
        ElseIf vrlDrainTyp = 2 And vrlGeometryTyp = 1 Then
            vrlAction = 2
        ElseIf vrlDrainTyp = 2 And vrlGeometryTyp = 2 Then
            vrlAction = 1
        ElseIf vrlDrainTyp = 2 And vrlGeometryTyp = 3 Then
            vrlAction = 1
        ElseIf vrlDrainTyp = 3 And vrlGeometryTyp = 1 Then
            vrlAction = 2
        ElseIf vrlDrainTyp = 3 And vrlGeometryTyp = 2 Then
            vrlAction = 1
        ElseIf vrlDrainTyp = 3 And vrlGeometryTyp = 3 Then
            vrlAction = 1
        Else
            vrlAction = 0
        End If
        Select Case vrlAction
            Case 1
                ' Elevation input replaces the diameter, so the diameter is zeroed both in the
                ' text box and in the section record.
                cmdDefineElevations(vrlIndex).Enabled = True
                txtDIAMETER(vrlIndex).Enabled = False
                txtDIAMETER(vrlIndex).Text = CStr(0)
                vrgSections(vrlIndex).E_DIAMETER = 0
                fnclManageDrainFormSelection = True
            Case 2
                ' Diameter input replaces the elevation table, so all 64 entries are cleared and
                ' the count is reset.
                For vrlCounter = 0 To 63 Step 1
                    vrgSections(vrlIndex).ELEVATIONS(vrlCounter).InUse = 0
                    vrgSections(vrlIndex).ELEVATIONS(vrlCounter).Elevation = 0
                    vrgSections(vrlIndex).ELEVATIONS(vrlCounter).WidthOnElevation = 0
                Next vrlCounter
                vrgSections(vrlIndex).E_COUNT = 0
                cmdDefineElevations(vrlIndex).Enabled = False
                txtDIAMETER(vrlIndex).Enabled = True
                fnclManageDrainFormSelection = True
            Case 3
                MsgBox(fncgGetMes(115) & vbCr & fncgGetMes(116), MsgBoxStyle.Information)
                ' vrmInit is held True only while the code moves the geometry combo to its second
                ' entry, which is geometry 2. The controls are then set as in action 1.
                vrmInit = True
                cmbGeometryTYPS(vrlIndex).SelectedIndex = 1
                vrmInit = False
                cmdDefineElevations(vrlIndex).Enabled = True
                txtDIAMETER(vrlIndex).Enabled = False
                txtDIAMETER(vrlIndex).Text = CStr(0)
                vrgSections(vrlIndex).E_DIAMETER = 0
                fnclManageDrainFormSelection = True
                ' The later assignment wins, so this case returns False.
                fnclManageDrainFormSelection = False
            Case Else
                ' Neither input applies here, so both are disabled and the elevation table is
                ' cleared, while the diameter value is left as it was.
                fnclManageDrainFormSelection = True
                cmdDefineElevations(vrlIndex).Enabled = False
                txtDIAMETER(vrlIndex).Enabled = False
                For vrlCounter = 0 To 63 Step 1
                    vrgSections(vrlIndex).ELEVATIONS(vrlCounter).InUse = 0
                    vrgSections(vrlIndex).ELEVATIONS(vrlCounter).Elevation = 0
                    vrgSections(vrlIndex).ELEVATIONS(vrlCounter).WidthOnElevation = 0
                Next vrlCounter
                vrgSections(vrlIndex).E_COUNT = 0
        End Select
    End Function

End Class
