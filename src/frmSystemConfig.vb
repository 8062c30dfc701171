' A Windows form for configuring a measuring unit: the user assigns a PCB type to each of four
' slots, picks a hardware and meter type that fixes the ultrasonic path count, sets the number of
' sections, and opens, creates or saves parameter files. Slot choices flow from the combo handler
' into the shared vrgCurUnitConfig and are redrawn as channel ranges by sublCalcAndDispUnits.
' Before section configuration starts, fnclApplyParamChanges derives I/O counts from those slots.
' The vrmInit flag marks programmatic updates so that handlers skip their prompts and change
' tracking, and vrmChanged drives the save and discard prompts on New, Open and Close.
Imports VB = Microsoft.VisualBasic
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Friend Class frmSystemConfig
	Inherits System.Windows.Forms.Form
	' frmSystemConfig dient der Konfiguration der Systemeinheit. Man legt fest,
	' welche PCBs in welchem Slot verwendet werden. Nach erfolgter Konfiguration
	' wird nach Angabe der Anzhal der Sektionen die Kofiguration der Sektionen
	' durchgeführt

	Dim vrmDialog As New OpenSaveDLG
	''' <summary>
	''' Unsaved-changes flag; New, Open and FormClosing prompt only when it is True, and a
	''' successful save or load clears it.
	''' </summary>
	Dim vrmChanged As Boolean
	''' <summary>
	''' Per-PCB-type counter indexed by combo SelectedIndex, so it runs parallel to vrgAvailPCBs;
	''' fnclApplyParamChanges rebuilds it from zero on every call.
	''' </summary>
	Dim vrmSlotCount() As Short
	''' <summary>
	''' True while controls are filled from code; the slot and section handlers then skip their
	''' prompts and do not touch the unit config or vrmChanged. It starts True so that events raised
	''' inside InitializeComponent are treated as programmatic.
	''' </summary>
	Dim vrmInit As Boolean = True

    ''' <summary>
    ''' The four slot combo boxes and their caption labels, held in arrays so that slot number N
    ''' maps to element N; InitializeControls fills them and must run before anything indexes them.
    ''' </summary>
    Dim cmbSlots(3) As ComboBox
    Dim lblSlots(3) As Label

	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		' From here on, control events count as user edits unless a caller sets vrmInit again.
		vrmInit = False
	End Sub

	''' <summary>
	''' Counts how many slots hold each PCB type and sets the global I/O totals from the number of
	''' IO slots. Each IO slot adds 2 inputs, 2 analog outputs and 3 digital outputs. Example: slots
	''' IO, PATH, IO, NONE give inputs 4, analog outputs 4 and digital outputs 6. Returns False,
	''' after showing a message, when there are no IO inputs and vrgNumOfPATHs is zero.
	''' </summary>
	Private Function fnclApplyParamChanges() As Boolean
		Dim vrlCount, vrlInpCount As Short

		' Redimensioning without Preserve zeroes every counter, so repeated calls do not
		' accumulate.
		ReDim vrmSlotCount(UBound(vrgAvailPCBs))
		' Reset first so a configuration with no IO slot ends with zero I/O counts and not with
		' values left from an earlier call.
		vrgNumOfINPsIO = 0
		vrgNumOfAOUTsIO = 0
		vrgNumOfDOUTsIO = 0
		For vrlCount = 0 To cmbSlots.Length - 1
			Select Case vrgAvailPCBs(cmbSlots(vrlCount).SelectedIndex).ModuleName
				Case "PATH"
					vrmSlotCount(cmbSlots(vrlCount).SelectedIndex) = vrmSlotCount(cmbSlots(vrlCount).SelectedIndex) + 1
				Case "IO"
					vrmSlotCount(cmbSlots(vrlCount).SelectedIndex) = vrmSlotCount(cmbSlots(vrlCount).SelectedIndex) + 1
					' These are overwritten, not added to, but the counter already holds the
					' running IO slot total, so after the loop they equal 2, 2 and 3 times the
					' number of IO slots.
					vrgNumOfINPsIO = vrmSlotCount(cmbSlots(vrlCount).SelectedIndex) * 2
					vrgNumOfAOUTsIO = vrmSlotCount(cmbSlots(vrlCount).SelectedIndex) * 2
					vrgNumOfDOUTsIO = vrmSlotCount(cmbSlots(vrlCount).SelectedIndex) * 3
			End Select
		Next

		' mindestens  ein Eintrag in systemkonfig erforderlich
		If vrgNumOfINPsIO = 0 And vrgNumOfPATHs = 0 Then
			' The message text comes from the message table by number.
			MsgBox((fncgGetMes(67)))
			fnclApplyParamChanges = False
		Else
			fnclApplyParamChanges = True
		End If

	End Function

	''' <summary>
	''' Refills every slot combo with the localized names of all available PCBs, in vrgAvailPCBs
	''' order, so item index N in every combo refers to vrgAvailPCBs(N). The optional argument is
	''' not read; the language comes from vrgLangIndex.
	''' </summary>
	Private Sub sublLoadComboBoxes(Optional ByRef vrlCurLang As Short = 0)
		' Belegung der Slot Comboboxen

		Dim vrlCount, vrlIndex As Short

		For vrlIndex = 0 To cmbSlots.Length - 1
			' Clearing first keeps the lists from growing when the language changes and this runs
			' again.
			cmbSlots(vrlIndex).Items.Clear()
		Next vrlIndex

		For vrlCount = 0 To UBound(vrgAvailPCBs)
			For vrlIndex = 0 To cmbSlots.Length - 1
				cmbSlots(vrlIndex).Items.Add((vrgAvailPCBs(vrlCount).LangName(vrgLangIndex)))
			Next vrlIndex
		Next vrlCount
	End Sub

	''' <summary>
	''' Shows which channels each slot occupies by counting how often each PCB index has appeared so
	''' far, walking slots 0 to 3 in order. PCB index 1 takes four channels per occurrence, so its
	''' nth slot shows channels 4n-3 to 4n, and it clears the output labels. PCB index 2 takes two
	''' channels, two analog outputs and three digital outputs per occurrence. Example: the third
	''' slot holding index 2 shows channels 5-6, analog outputs 5-6 and digital outputs 7-9.
	''' </summary>
	Private Sub sublCalcAndDispUnits()
		' Die Unterteilung der Sektionen in Units wird durchgeführt, ++++++++++++++++
		' und am Bildschirm angezeigt.

		Dim vrlCount, vrlFarbe, vrlSlots() As Short

		' Indices 0 to 4 hold one counter per PCB index; slots with index 0 are skipped below, and
		' the combo handler clears their labels.
		ReDim vrlSlots(4)

		For vrlCount = 0 To cmbSlots.Length - 1
			If cmbSlots(vrlCount).SelectedIndex > 0 Then
				vrlSlots(cmbSlots(vrlCount).SelectedIndex) = vrlSlots(cmbSlots(vrlCount).SelectedIndex) + 1
				' The occurrence number picks the range; the Case values 1 to 4 cover all four
				' slots holding the same type.
				Select Case vrlSlots(cmbSlots(vrlCount).SelectedIndex)
					Case 1
						If cmbSlots(vrlCount).SelectedIndex = 1 Then
							' The labels are indexed by slot position, while the range depends on
							' how many earlier slots hold the same PCB type.
							lblChannelUse(vrlCount).Text = "1-4"
							lblChannelUse(vrlCount).BackColor = ColorTranslator.FromOle(&HFB902)
							lblAoutInuse(vrlCount).Text = ""
							lblDoutInuse(vrlCount).Text = ""
							lblAoutInuse(vrlCount).BackColor = Color.White
							lblDoutInuse(vrlCount).BackColor = Color.White
						ElseIf cmbSlots(vrlCount).SelectedIndex = 2 Then
							lblChannelUse(vrlCount).BackColor = ColorTranslator.FromOle(&HFB902)
							lblChannelUse(vrlCount).Text = "1-2"
							lblAoutInuse(vrlCount).Text = "1-2"
							lblDoutInuse(vrlCount).Text = "1-3"
							lblAoutInuse(vrlCount).BackColor = ColorTranslator.FromOle(&HFB902)
							lblDoutInuse(vrlCount).BackColor = ColorTranslator.FromOle(&HFB902)
						End If
					Case 2
						If cmbSlots(vrlCount).SelectedIndex = 1 Then
							lblChannelUse(vrlCount).Text = "5-8"
							lblChannelUse(vrlCount).BackColor = ColorTranslator.FromOle(&HFB902)
							lblAoutInuse(vrlCount).Text = ""
							lblDoutInuse(vrlCount).Text = ""
							lblAoutInuse(vrlCount).BackColor = Color.White
							lblDoutInuse(vrlCount).BackColor = Color.White
						ElseIf cmbSlots(vrlCount).SelectedIndex = 2 Then
							lblChannelUse(vrlCount).BackColor = ColorTranslator.FromOle(&HFB902)
							lblChannelUse(vrlCount).Text = "3-4"
							lblAoutInuse(vrlCount).Text = "3-4"
							lblDoutInuse(vrlCount).Text = "4-6"
							lblAoutInuse(vrlCount).BackColor = ColorTranslator.FromOle(&HFB902)
							lblDoutInuse(vrlCount).BackColor = ColorTranslator.FromOle(&HFB902)
						End If
					Case 3
						If cmbSlots(vrlCount).SelectedIndex = 1 Then
							lblChannelUse(vrlCount).Text = "9-12"
							lblChannelUse(vrlCount).BackColor = ColorTranslator.FromOle(&HFB902)
							lblAoutInuse(vrlCount).Text = ""
							lblDoutInuse(vrlCount).Text = ""
							lblAoutInuse(vrlCount).BackColor = Color.White
							lblDoutInuse(vrlCount).BackColor = Color.White
						ElseIf cmbSlots(vrlCount).SelectedIndex = 2 Then
							lblChannelUse(vrlCount).BackColor = ColorTranslator.FromOle(&HFB902)
							lblChannelUse(vrlCount).Text = "5-6"
							lblAoutInuse(vrlCount).Text = "5-6"
							lblDoutInuse(vrlCount).Text = "7-9"
							lblAoutInuse(vrlCount).BackColor = ColorTranslator.FromOle(&HFB902)
							lblDoutInuse(vrlCount).BackColor = ColorTranslator.FromOle(&HFB902)
						End If
					Case 4
						If cmbSlots(vrlCount).SelectedIndex = 1 Then
							lblChannelUse(vrlCount).Text = "13-16"
							lblChannelUse(vrlCount).BackColor = ColorTranslator.FromOle(&HFB902)
							lblAoutInuse(vrlCount).Text = ""
							lblDoutInuse(vrlCount).Text = ""
							lblAoutInuse(vrlCount).BackColor = Color.White
							lblDoutInuse(vrlCount).BackColor = Color.White
						ElseIf cmbSlots(vrlCount).SelectedIndex = 2 Then
							lblChannelUse(vrlCount).BackColor = ColorTranslator.FromOle(&HFB902)
							lblChannelUse(vrlCount).Text = "7-8"
							lblAoutInuse(vrlCount).Text = "7-8"
							lblDoutInuse(vrlCount).Text = "10-12"
							lblAoutInuse(vrlCount).BackColor = ColorTranslator.FromOle(&HFB902)
							lblDoutInuse(vrlCount).BackColor = ColorTranslator.FromOle(&HFB902)
						End If
				End Select
			End If
		Next
	End Sub

	''' <summary>
	''' Applies localized captions and tooltips from the language project: it walks every UI entry,
	''' keeps those whose form name matches this form case-insensitively, and sets the text of the
	''' control with that name. Names containing "mnu" are looked up among the top-level menu items
	''' and their direct drop-down items, not through the Controls collection. Access is opened
	''' first and closed at the end.
	''' </summary>
	Public Sub sublChangeUI()
		' Die Bezeichnungen der Elemente werden durchgeführt,
		' und am Bildschirm angezeigt.
		Dim vrlCount As Integer
		Dim vrlControlName As String
		Dim vrlControlObj As Object
		vrgLang.OpenUIAccess()

		For vrlCount = 1 To vrgLang.NumOfUIEntries
			vrgLang.UIIndex = vrlCount

			Select Case UCase(vrgLang.UIFormName)
				Case UCase(Me.Name)

					' Errors for a single entry, such as a control name that Find cannot locate,
					' are swallowed so that the remaining entries still apply.
					On Error Resume Next
					If vrgLang.UIText <> "" Then

						vrlControlName = vrgLang.UIControlName
                        ' Searches child containers too; when nothing matches, indexing the empty
                        ' result raises an error that Resume Next skips.
                        vrlControlObj = Me.Controls.Find(vrlControlName, True)(0)
                        If vrlControlName.Contains("mnu") Then 'mnu prefix is for Menu-Objects
                            For Each item As ToolStripMenuItem In Me.MainMenu1.Items
                                If item.Name = vrlControlName Then
                                    item.Text = vrgLang.UIText
                                    Exit For
                                End If
                                For Each subitem As ToolStripMenuItem In item.DropDownItems
                                    If subitem.Name = vrlControlName Then
                                        subitem.Text = vrgLang.UIText
                                        ' This leaves only the drop-down loop; the outer loop
                                        ' keeps scanning the other top-level items.
                                        Exit For
                                    End If
                                Next
                            Next
                        Else
                            vrlControlObj.Text = vrgLang.UIText
                        End If

					End If
					If Err.Number Then
						UCase(vrgLang.UIControlName)

					End If
					If vrgLang.TTText <> "" Then
						' Trimmen wegen häufigem Auftreten von einem Char 13 am Ende einer
						' Zeile in der TTText Laufvariable
						vrgLang.TTText = Trim(vrgLang.TTText)
                        ' Tooltips are looked up only among the form's direct children, unlike the
                        ' recursive Find used for the captions.
                        ToolTip1.SetToolTip(Me.Controls.Item(vrgLang.UIControlName), vrgLang.TTText)

					End If
					' Restores normal error handling for the next entry and after the loop.
					On Error GoTo 0

			End Select
		Next vrlCount

		vrgLang.CloseUIAccess()

        Me.Text = "Branotix - Delta2Wave Parameter  - " & fncgGetMes(CShort(61))
    End Sub

	''' <summary>
	''' Handles a slot choice from any of the four combos. It maps the sender's control name to a
	''' slot number and colours and captions that slot's label from the chosen PCB. For a user
	''' change, it stores the PCB in the unit config and marks the form changed. It always ends by
	''' redrawing the channel ranges.
	''' </summary>
	Private Sub cmbSlots_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _cmbSlots_0.SelectedIndexChanged, _cmbSlots_1.SelectedIndexChanged, _cmbSlots_2.SelectedIndexChanged, _cmbSlots_3.SelectedIndexChanged
		'===========================================================
		' Die ComboBoxen zum Auswählen der PCBs (deltaPATH, I/O, ...)
		' den SerialPorts des PCs
		'===========================================================

		Dim vrlCurIndex As Short
		Dim vrlCurCombo As ComboBox

		vrlCurIndex = 0

		vrlCurCombo = eventSender

		Select Case vrlCurCombo.Name
			Case "_cmbSlots_0"
				vrlCurIndex = 0
			Case "_cmbSlots_1"
				vrlCurIndex = 1
			Case "_cmbSlots_2"
				vrlCurIndex = 2
			Case "_cmbSlots_3"
				vrlCurIndex = 3
		End Select

		' Index 0 is the first PCB entry; for it the three usage labels are emptied and whitened,
		' because sublCalcAndDispUnits only writes labels for indices above 0.
		If cmbSlots(vrlCurIndex).SelectedIndex = 0 Then
			lblSlots(vrlCurIndex).BackColor = ColorTranslator.FromOle(CInt(vrgAvailPCBs(cmbSlots(vrlCurIndex).SelectedIndex).ModuleColor))
			lblSlots(vrlCurIndex).Text = Microsoft.VisualBasic.Compatibility.VB6.Support.GetItemString(cmbSlots(vrlCurIndex), cmbSlots(vrlCurIndex).SelectedIndex)
			lblChannelUse(vrlCurIndex).Text = ""
			lblAoutInuse(vrlCurIndex).Text = ""
			lblDoutInuse(vrlCurIndex).Text = ""
			lblChannelUse(vrlCurIndex).BackColor = Color.White
			lblAoutInuse(vrlCurIndex).BackColor = Color.White
			lblDoutInuse(vrlCurIndex).BackColor = Color.White

		Else

			lblSlots(vrlCurIndex).BackColor = ColorTranslator.FromOle(CInt(vrgAvailPCBs(cmbSlots(vrlCurIndex).SelectedIndex).ModuleColor))
			lblSlots(vrlCurIndex).Text = Microsoft.VisualBasic.Compatibility.VB6.Support.GetItemString(cmbSlots(vrlCurIndex), cmbSlots(vrlCurIndex).SelectedIndex)


		End If

		' The prompt and config update are skipped during loads, which set the combos from the
		' config themselves.
		If Not vrmInit Then
			Dim vrlDialogReturn As Short
			If Not vrgNewFile Then
				' Yes/No with critical icon and second button default; only for an existing file
				' does the user choose whether defaults are reloaded.
				vrlDialogReturn = MsgBox((fncgGetMes(143)), &H4 Or &H10 Or &H100, (fncgGetMes(144)))

				If vrlDialogReturn = MsgBoxResult.Yes Then

					fncgLoadParamDefaults()

				End If


			End If
			' The config keeps both the module name and the combo index; the index is what loads
			' and language changes use to reselect the combos.
			vrgCurUnitConfig.Slot(vrlCurIndex) = vrgAvailPCBs(cmbSlots(vrlCurIndex).SelectedIndex).ModuleName
			vrgCurUnitConfig.SlotIndex(vrlCurIndex) = CShort(cmbSlots(vrlCurIndex).SelectedIndex)
			' A module named NONE marks the slot as unused; every other module marks it in use.
			If vrgCurUnitConfig.Slot(vrlCurIndex) = "NONE" Then
				vrgCurUnitConfig.InUse(vrlCurIndex) = False
			Else
				vrgCurUnitConfig.InUse(vrlCurIndex) = True
			End If
			vrmChanged = True
			vrgInitUnit = False
		End If

		Call sublCalcAndDispUnits()
	End Sub

	Private Sub cmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click
		' Ende des Programms.
		Me.Close()
	End Sub

	''' <summary>
	''' Validates the slot setup, then stores app settings, clears the status panels and opens the
	''' section dialog modally. Nothing happens when fnclApplyParamChanges reports an empty
	''' configuration.
	''' </summary>
	Private Sub cmdShowSection_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdShowSection.Click
		' Die anzuzeigende Sektionen werden festgelegt, wenn ohne Instrumente
		' nur herumprobiert wird, wird die Sektion 1 angezeigt.

		Dim vrlApplyChanges As Boolean

		vrlApplyChanges = fnclApplyParamChanges()

		If vrlApplyChanges Then
			vrgInstrumentSelected = True
			Call subgSaveAppSettings()
			_barInfo_Panel2.Text = ""
			_barInfo_Panel1.Text = ""
			_barInfo_Panel3.Text = ""
			Call frmSectionsConfig.ShowDialog()
		End If
	End Sub

	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		Dim vrlSectionIndex As Object

		CommonDialog1Color.ShowDialog()

	End Sub

	''' <summary>
	''' Fills the slot control arrays from the designer's individually named controls; element N is
	''' slot N.
	''' </summary>
	Private Sub InitializeControls()
		cmbSlots(0) = Me._cmbSlots_0
		cmbSlots(1) = Me._cmbSlots_1
		cmbSlots(2) = Me._cmbSlots_2
		cmbSlots(3) = Me._cmbSlots_3
		lblSlots(0) = Me._lblSlots_0
		lblSlots(1) = Me._lblSlots_1
		lblSlots(2) = Me._lblSlots_2
		lblSlots(3) = Me._lblSlots_3
	End Sub

	''' <summary>
	''' Startup sequence: build the control arrays, reset the unit and all four sections, size the
	''' status bar, load the language project and menus, start a new parameter file, fill the slot
	''' lists, apply texts, reselect slots from the config, then pick the hardware type. The order
	''' matters: the arrays must exist before any combo event, and the combos must be filled before
	''' slots are reselected.
	''' </summary>
	Private Sub frmSystemConfig_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Dim vrlCount, vrlAnzahl As Short
		Dim vrlZwSpeicher, vrlOeffDatei As String
		Dim vrlShellRet As Boolean
		Dim vrlCurLanguage As Short

		InitializeControls()

		vrgCurUnitConfig.Initialize()
		For vrlCount = 0 To 3
			vrgSections(vrlCount).Initialize()
			vrgCurSections(vrlCount).Initialize()
		Next

		' Größe des Textfelds anpassen
		barInfo.Items(0).Width = CInt(VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Me.Width) - 500 - VB6.PixelsToTwipsX(barInfo.Items(0).Width) - VB6.PixelsToTwipsX(barInfo.Items(0).Width)))
		' Shows major, minor and revision of the running assembly; the build number is left out.
		barInfo.Items(1).Text = "V: " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Revision

		vrgInpCheckType = 1
        With vrgLang
            .FilesLocation = fncgCheckBackSlash(My.Application.Info.DirectoryPath) & fncgCheckBackSlash("sys\lang")
            vrlOeffDatei = fncgCheckBackSlash(My.Application.Info.DirectoryPath) & fncgCheckBackSlash("sys\lang") & "ORIGDELTAWAVE.MLP"
            .OpenProject(vrlOeffDatei)

            ' Language menus are set up only when the project reports at least one language; menu
            ' 1 maps to language index 0 and menu 2 to index 1. When neither matches vrgCurLang,
            ' vrgLangIndex keeps its prior value.
            If .NumOfLanguages Then

                .LanguageIndex = 1
                _mnuLanguage_1.Text = vrgLang.LanguageAvailable
                _mnuLanguage_1.Visible = True
                If _mnuLanguage_1.Text = vrgCurLang Then
                    _mnuLanguage_1.Checked = True
                    vrgLangIndex = 0
                Else
                    _mnuLanguage_1.Checked = False
                End If

                .LanguageIndex = 2
                _mnuLanguage_2.Text = vrgLang.LanguageAvailable
                _mnuLanguage_2.Visible = True
                If _mnuLanguage_2.Text = vrgCurLang Then
                    _mnuLanguage_2.Checked = True
                    vrgLangIndex = 1
                Else
                    _mnuLanguage_2.Checked = False
                End If


                ' These captions are set in code for the two language indices rather than taken
                ' from the language project.
                If vrgLangIndex = 0 Then    '   German
                    Label3.Text = "Geräte - Typ"
                    Label4.Text = "Anzahl Ultraschall Pfade"
                    Label5.Text = "Bitte wählen Sie ein Gerät durch Anklicken des zugehörigen Bildes"
                    lblUnitID.Text = "Geräte ID"
                    _barInfo_Panel2.Text = ""
                    _barInfo_Panel2.Visible = False
                Else    '   English
                    Label3.Text = "Meter Type"
                    Label4.Text = "Number of ultrasonic Path"
                    Label5.Text = "Please select the hardware type by clicking on the corresponding image"
                    lblUnitID.Text = "Meter ID"
                    _barInfo_Panel2.Text = ""
                    _barInfo_Panel2.Visible = False
                End If
            End If

        End With

        vrmInit = True
		vrgInitUnit = False
		fncgLoadParamDefaults()
		fncgLoadOptionDefaults()

		For vrlCount = 0 To cmbSlots.Length - 1
			cmbSlots(vrlCount).SelectedIndex = 0
		Next vrlCount

		' Called directly to reset to a new file; vrmChanged is still False here, so it does not
		' prompt, and it leaves vrmInit False on return.
		Call mnuParamFileNew_Click(mnuParamFileNew, New System.EventArgs())

		' Setting the text raises txtUnitID_TextChanged, which sets vrmChanged; the flag is reset
		' further down.
		txtUnitID.Text = vrgCurUnitConfig.UnitName
		vrlCurLanguage = 0

		Call sublLoadComboBoxes(vrlCurLanguage)

		upDown1.Minimum = 1
		upDown1.Maximum = 4
		' NumericUpDown rejects values outside Minimum and Maximum, so only counts 1 to 4 are
		' applied.
		If (vrgCurUnitConfig.NumOfSections > 0) And (vrgCurUnitConfig.NumOfSections <= 4) Then
			upDown1.Value = vrgCurUnitConfig.NumOfSections
		End If

		Call subgInitTexts()
		Call sublChangeUI()
		' Anzeigen der Unit 
		For vrlCount = 0 To 3
			' vrmInit is already False after the New handler, so these assignments run the full
			' combo handler; vrgNewFile is True, so no prompt appears, but vrmChanged is set.
			cmbSlots(vrlCount).SelectedIndex = vrgCurUnitConfig.SlotIndex(vrlCount)
		Next vrlCount

		vrmInit = False
		' Clears the change flag raised by the slot and unit ID assignments above, so a freshly
		' opened form does not ask to save.
		vrmChanged = False
		Me.Text = "Branotix - Delta2Wave Parameter  - " & vrgFSys.GetFileName(vrgCurParamFile)
		setHardwareAndMeterType()

	End Sub
	''' <summary>
	''' When there are unsaved changes, asks Yes/No with an exclamation icon and the second button
	''' as default. No cancels the close; Yes closes without writing the file and only clears the
	''' flag.
	''' </summary>
	Private Sub frmSystemConfig_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
		Dim Cancel As Boolean = eventArgs.Cancel
		Dim UnloadMode As System.Windows.Forms.CloseReason = eventArgs.CloseReason
		Dim vrlFileExists As Boolean
		Dim vrlRetVal As Short

		If vrmChanged Then
			vrlRetVal = MsgBox((fncgGetMes(70)), &H4 Or &H30 Or &H100, (fncgGetMes(71)))
			If vrlRetVal = MsgBoxResult.No Then
				Cancel = True
			Else
				vrmChanged = False
			End If
		End If

		eventArgs.Cancel = Cancel
	End Sub

	Public Sub mnuAppSettings_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles mnuAppSettings.Click
		frmAppSettings.ShowDialog()
	End Sub

	''' <summary>
	''' Same validation and section dialog as the button, without clearing the status panels.
	''' </summary>
	Public Sub mnuConfigSection_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles mnuConfigSection.Click
		' Die anzuzeigende Sektionen werden festgelegt, wenn ohne Instrumente
		' nur herumprobiert wird, wird die Sektion 1 angezeigt.

		Dim vrlApplyChanges As Boolean

		vrlApplyChanges = fnclApplyParamChanges()

		If vrlApplyChanges Then
			vrgInstrumentSelected = True
			Call subgSaveAppSettings()
            frmSectionsConfig.ShowDialog()
		End If

	End Sub

	Public Sub mnuExit_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles mnuExit.Click
		Me.Close()

	End Sub

	''' <summary>
	''' Switches between the two languages: checks the clicked menu, sets vrgLangIndex from the menu
	''' name, refreshes the hard-coded and the localized texts, refills the slot combos and
	''' reselects slots from the config. vrmInit is held True meanwhile so the refills do not count
	''' as edits.
	''' </summary>
	Public Sub mnuLanguage_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles _mnuLanguage_1.Click, _mnuLanguage_2.Click

		Dim vrlMenuItem As ToolStripMenuItem = CType(eventSender, ToolStripMenuItem)

		Dim vrlCount As Short
		' The prior change state is saved so that the change flag is only cleared afterwards when
		' it was clear before the switch.
		Dim vrlChanged As Boolean = vrmChanged
		vrgCurLang = vrlMenuItem.Text
		_mnuLanguage_1.Checked = False
		_mnuLanguage_2.Checked = False

		vrlMenuItem.Checked = True

		If vrlMenuItem.Name = "_mnuLanguage_2" Then
			vrgLangIndex = 1
		Else
			vrgLangIndex = 0
		End If

		If vrgLangIndex = 0 Then    '   German
            Label3.Text = "Geräte - Typ"
            Label4.Text = "Anzahl Ultraschall Pfade"
            Label5.Text = "Bitte wählen Sie ein Gerät durch Anklicken des zugehörigen Bildes"
            lblUnitID.Text = "Geräte ID"
            _barInfo_Panel2.Visible = False
        Else    '   English
            Label3.Text = "Meter Type"
            Label4.Text = "Number of ultrasonic Path"
            Label5.Text = "Please select the hardware type by clicking on the corresponding image"
            lblUnitID.Text = "Meter ID"
            _barInfo_Panel2.Visible = False
        End If

        vrmInit = True
		Call subgInitTexts()
		' Refilling clears the combos, so the slot selections must be restored from
		' vrgCurUnitConfig right after.
		Call sublLoadComboBoxes()
		For vrlCount = 0 To 3
			cmbSlots(vrlCount).SelectedIndex = vrgCurUnitConfig.SlotIndex(vrlCount)
		Next vrlCount
		Call sublCalcAndDispUnits()
		Call sublChangeUI()

		If Not vrlChanged Then
			vrmChanged = False
		End If

		Call subgSaveAppSettings()
		vrmInit = False

	End Sub

	''' <summary>
	''' Starts a new parameter file: asks Yes/No/Cancel when there are unsaved changes, where Yes
	''' saves first, No discards and Cancel aborts. It then loads defaults and shows them, using the
	''' fixed path params\NewFile.par under the application folder.
	''' </summary>
	Public Sub mnuParamFileNew_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles mnuParamFileNew.Click
		Dim vrlRet, vrlCount As Short
		Dim vrlFrageText, vrlFrageTitel As String
		Dim vrlRetValue As Boolean

		If vrmChanged Then
			vrlFrageText = fncgGetMes(75)
			vrlRet = MsgBox((vrlFrageText), &H3, (fncgGetMes(76)))
			' New? Save Changes?
			If vrlRet = MsgBoxResult.Yes Then
				Call mnuParamFileSave_Click(mnuParamFileSave, New System.EventArgs())

			ElseIf vrlRet = MsgBoxResult.No Then

			Else
				Exit Sub
			End If
		End If

		vrgCurParamFile = fncgCheckBackSlash(My.Application.Info.DirectoryPath) & fncgCheckBackSlash("params") & "NewFile.par"

		' vrgInitUnit is True only while defaults load, then reset, matching the other default
		' reloads in this form.
		vrgInitUnit = True
		vrlRetValue = fncgLoadParamDefaults()
		vrgNewFile = True
		vrgInitUnit = False
		vrgCurSection = 0
		' Suppresses the combo handler's prompt and config writes while slots are restored from
		' the defaults.
		vrmInit = True
		For vrlCount = 0 To 3
			cmbSlots(vrlCount).SelectedIndex = vrgCurUnitConfig.SlotIndex(vrlCount)
		Next vrlCount

		If (vrgCurUnitConfig.NumOfSections > 0) And (vrgCurUnitConfig.NumOfSections <= 4) Then
			upDown1.Value = CDec(Trim(Str(vrgCurUnitConfig.NumOfSections)))
		End If

		txtUnitID.Text = vrgCurUnitConfig.UnitName
		vrmInit = False
		' Set again after the controls were updated, so the next Save goes through Save As.
		vrgNewFile = True
		vrmChanged = False
		Me.Text = "Branotix - Delta2Wave Parameter  - " & vrgFSys.GetFileName(vrgCurParamFile)
    End Sub
    ''' <summary>
    ''' Opens a parameter file after the same Yes/No/Cancel prompt as New. It loads defaults first
    ''' and then the file over them, shows the loaded slots, section count and unit ID, recomputes
    ''' the I/O counts and selects the hardware type from the file.
    ''' </summary>
    Public Sub mnuParamFileOpen_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles mnuParamFileOpen.Click
        Dim vrlRetValue As Boolean
        Dim vrlDialogReturn As Short
        Dim vrlCount As Short
        Dim vrlFileName As String
        Dim vrlRetVal As Short
        Dim vrlFrageText, vrlFrageTitel As String

        Dim vrlCurLanguage As Short = 0

        vrgInstrumentSelected = True

        If vrgInstrumentSelected Then

            If vrmChanged Then
                vrlFrageText = fncgGetMes(75)
                vrlRetVal = MsgBox((vrlFrageText), &H3, (fncgGetMes(77)))
                If vrlRetVal = MsgBoxResult.Yes Then
                    Call mnuParamFileSave_Click(mnuParamFileSave, New System.EventArgs())

                ElseIf vrlRetVal = MsgBoxResult.No Then

                Else
                    Exit Sub
                End If
            End If

            With vrmDialog

                .DialogTitle = fncgGetMes(78)

                ' The file dialog wrapper takes description and pattern separated by a null
                ' character.
                .Filter_Renamed = "Parameter Files (*.par)" & Chr(0) & "*.par"

                .InitDir = fncgCheckBackSlash(My.Application.Info.DirectoryPath) & "params"
                .Owner = Me.Handle.ToInt32
                .ReadOnly_Renamed = True
                .ShortFileName = False
                .OldStyle = False


                Call .Show(vrlCurLanguage)

                If Not .CancelError Then
                    If .ReturnPath <> "" Then
                        ' Trailing null characters left by the dialog buffer are stripped before
                        ' the path is used.
                        vrgCurParamFile = fncgRemoveRightNulls(.ReturnPath)
                        Me.Text = "Branotix - Delta2Wave Parameter  - " & vrgFSys.GetFileName(vrgCurParamFile)

                        vrgInitUnit = True
                        ' Defaults first, so any value the file does not set keeps its default
                        ' instead of a value from the previous file.
                        Call fncgLoadParamDefaults()
                        vrgInitUnit = False
                        vrlRetValue = fncgLoadParamFile(vrgCurParamFile)
                        vrgNewFile = False
                        vrmInit = True
                        For vrlCount = 0 To 3
                            cmbSlots(vrlCount).SelectedIndex = vrgCurUnitConfig.SlotIndex(vrlCount)
                        Next vrlCount

                        upDown1.Minimum = 1
                        upDown1.Maximum = 4

                        If (vrgCurUnitConfig.NumOfSections > 0) And (vrgCurUnitConfig.NumOfSections <= 4) Then
                            upDown1.Value = vrgCurUnitConfig.NumOfSections
                        End If

                        txtUnitID.Text = vrgCurUnitConfig.UnitName
                        vrmInit = False
                        vrmChanged = False

                        ' Called explicitly because the combo handler saw vrmInit True; the
                        ' handler itself redraws too, but this keeps the display in step with the
                        ' final slot set.
                        Call sublCalcAndDispUnits()
                        ' The writer takes the number of analog and digital outputs from the slots.
                        Call fnclApplyParamChanges()
                        Call subgSaveAppSettings()
                        ' Runs last because it may reload defaults when the file's path count does
                        ' not match its hardware type.
                        setHardwareAndMeterType()
                    End If

                End If
            End With

            vrgLoadParamFile = False
        Else
            If Not vrgLoadParamFile Then
                vrgLoadParamFile = True
                MsgBox((fncgGetMes(79)), MsgBoxStyle.Information)
                Me.ShowDialog()
                Call mnuParamFileOpen_Click(mnuParamFileOpen, New System.EventArgs())
            Else
                vrgLoadParamFile = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' A file that was never saved goes through Save As; otherwise it writes to the current path
    ''' and clears the change flag. The write result is not checked.
    ''' </summary>
    Public Sub mnuParamFileSave_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles mnuParamFileSave.Click
        Dim vrlRetValue As Boolean
        Dim vrlFileName As String

        If vrgNewFile Then
            Call mnuParamFileSaveAs_Click(mnuParamFileSaveAs, New System.EventArgs())

        Else

            vrlRetValue = fncgWriteParamFile(vrgCurParamFile)
            Call subgSaveAppSettings()
            vrmChanged = False


        End If
    End Sub

    ''' <summary>
    ''' Asks for a target file, proposing the current name with a .par extension. It writes the
    ''' parameters there and makes that the current file, no longer marked new. Cancel, or an empty
    ''' return path, leaves the current file and flags unchanged.
    ''' </summary>
    Public Sub mnuParamFileSaveAs_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles mnuParamFileSaveAs.Click

        Dim vrlRetValue As Boolean
        Dim vrlFileName As String
        Dim vrlCurLanguage As Short = 1

        With vrmDialog
            .DialogTitle = fncgGetMes(80)

            .Filter_Renamed = "Delta2Wave Parameter File (*.par)" & Chr(0) & "*.par"

            .InitDir = fncgCheckBackSlash(My.Application.Info.DirectoryPath) & "params"
            If UCase(VB.Right(vrgCurParamFile, 4)) <> ".PAR" Then
                vrgCurParamFile = vrgCurParamFile & ".par"
            End If
            .FileName = vrgCurParamFile
            .Owner = Me.Handle.ToInt32
            .ReadOnly_Renamed = False
            .ShortFileName = False
            .OldStyle = False


            Call .Show(vrlCurLanguage)

            If Not .CancelError Then
                If .ReturnPath <> "" Then
                    ' Spaces are trimmed before and after the nulls are removed, so a path with
                    ' padding of either kind ends clean; the extension check then runs on the
                    ' cleaned name.
                    vrgCurParamFile = Trim(.ReturnPath)
                    vrgCurParamFile = fncgRemoveRightNulls(vrgCurParamFile)
                    vrgCurParamFile = Trim(vrgCurParamFile)

                    If UCase(VB.Right(vrgCurParamFile, 4)) <> ".PAR" Then
                        vrgCurParamFile = vrgCurParamFile & ".par"
                    End If

                    vrlRetValue = fncgWriteParamFile(vrgCurParamFile)
                    Me.Text = "Branotix - Delta2Wave Parameter  - " & vrgFSys.GetFileName(vrgCurParamFile)
                    vrmChanged = False
                    vrgNewFile = False
                    Call subgSaveAppSettings()
                End If

            End If


        End With
    End Sub

    Public Sub mnuStatistic_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles mnuStatistic.Click


        Call frmStatMainForm.ShowDialog()

    End Sub

    ''' <summary>
    ''' Changing the section count of an existing file asks for confirmation; Yes stores the count
    ''' and reloads defaults with vrgInitUnit False. On a new file the count is stored without a
    ''' prompt and without marking a change.
    ''' </summary>
    Private Sub NumOfSections_ValueChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles upDown1.ValueChanged
        If vrmInit Then Exit Sub
        Dim vrlRetVal As Short
        If Not vrgNewFile Then
            vrlRetVal = MsgBox((fncgGetMes(143)), &H4 Or &H10 Or &H100, (fncgGetMes(144)))
            If vrlRetVal = MsgBoxResult.Yes Then
                vrgCurUnitConfig.NumOfSections = upDown1.Value
                vrgInitUnit = False
                fncgLoadParamDefaults()
                vrmChanged = True
            End If


        Else
            vrgCurUnitConfig.NumOfSections = upDown1.Value
        End If
    End Sub

    ''' <summary>
    ''' Every text change, including ones made from code, marks the form changed; callers that fill
    ''' the box programmatically clear vrmChanged afterwards.
    ''' </summary>
    Private Sub txtUnitID_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtUnitID.TextChanged
        vrgCurUnitConfig.UnitName = txtUnitID.Text
        vrmChanged = True
    End Sub

    Private Sub upDown1_Change()
        If Not vrmInit Then
            vrmChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Selects the four- or eight-path hardware family as type 2, lists its two meter types and
    ''' reloads defaults when the current path count is not 8. Setting the meter combo to index 1
    ''' then runs meterTypeComboBox_SelectedIndexChanged, which sets the path count to 8 and pushes
    ''' it into the sections.
    ''' </summary>
    Private Sub deltawaveVER2Img_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles deltawaveVER2Img.Click
        deltawaveVER2Panel.BackColor = Color.LightGreen
        deltawaveVER2LEANPanel.BackColor = Color.LightGray
        vrgHardware.TYP = 2
        deltawaveVER2ImgAddMeterTypes()
        If vrgNumOfPATHs <> 8 Then
            vrgInitUnit = True
            fncgLoadParamDefaults()
            vrgInitUnit = False
            fncgLoadOptionDefaults()
            txtUnitID.Text = vrgCurUnitConfig.UnitName
        End If
        meterTypeComboBox.SelectedIndex = 1

    End Sub
	Private Sub deltawaveVER2ImgAddMeterTypes()
        meterTypeComboBox.Items.Clear()
		meterTypeComboBox.Items.Add("deltawaveVER2 (4-Path)")
		meterTypeComboBox.Items.Add("deltawaveVER2 (8-Path)")
 	End Sub
	''' <summary>
	''' Selects the two-path hardware as type 0; defaults are reloaded only when another type was
	''' active before. The path count is forced to 2 and copied into every section.
	''' </summary>
	Private Sub deltawaveVER2LEANImg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles deltawaveVER2LEANImg.Click
		deltawaveVER2Panel.BackColor = Color.LightGray
		deltawaveVER2LEANPanel.BackColor = Color.LightGreen
		If vrgHardware.TYP <> 0 Then
			vrgInitUnit = True
			fncgLoadParamDefaults()
			vrgInitUnit = False
			fncgLoadOptionDefaults()
			txtUnitID.Text = vrgCurUnitConfig.UnitName
		End If
		vrgHardware.TYP = 0
		deltawaveVER2LEANImgAddMeterTypes()
        ' Raises the meter type handler; with type 0 it takes its else branch, which also sets two
        ' paths.
        meterTypeComboBox.SelectedIndex = 0
        vrgNumOfPATHs = 2
		noOfUltrasonicPath.Text = vrgNumOfPATHs
		setPathCount()
    End Sub
	Private Sub deltawaveVER2LEANImgAddMeterTypes()
        meterTypeComboBox.Items.Clear()
		meterTypeComboBox.Items.Add("deltawaveVER2LEAN (2-Path)")
	End Sub

	''' <summary>
	''' Maps the meter type choice to hardware type and path count. For the four/eight-path family,
	''' index 0 means type 1 with 4 paths and index 1 means type 2 with 8 paths, and defaults reload
	''' only when the type actually changes. Any other type gets 2 paths. The panel colours mark the
	''' active family and the path count reaches every section.
	''' </summary>
	Private Sub meterTypeComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles meterTypeComboBox.SelectedIndexChanged
        If vrgHardware.TYP = 2 Or vrgHardware.TYP = 1 Then
            If meterTypeComboBox.SelectedIndex = 0 Then
                If vrgHardware.TYP <> 1 Then
                    vrgInitUnit = True
                    fncgLoadParamDefaults()
                    vrgInitUnit = False
                    fncgLoadOptionDefaults()
                    txtUnitID.Text = vrgCurUnitConfig.UnitName
                End If
                vrgHardware.TYP = 1
                vrgNumOfPATHs = 4
            Else
                If vrgHardware.TYP <> 2 Then
                    vrgInitUnit = True
                    fncgLoadParamDefaults()
                    vrgInitUnit = False
                    fncgLoadOptionDefaults()
                    txtUnitID.Text = vrgCurUnitConfig.UnitName
                End If
                vrgHardware.TYP = 2
                vrgNumOfPATHs = 8
            End If
            deltawaveVER2Panel.BackColor = Color.LightGreen
            deltawaveVER2LEANPanel.BackColor = Color.LightGray
        Else
            vrgNumOfPATHs = 2
            deltawaveVER2Panel.BackColor = Color.LightGray
            deltawaveVER2LEANPanel.BackColor = Color.LightGreen
        End If
        noOfUltrasonicPath.Text = vrgNumOfPATHs
        setPathCount()

    End Sub


	''' <summary>
	''' Brings the hardware panels and meter list in line with vrgHardware.TYP after a load: type 1
	''' gives 4 paths, type 2 gives 8 and any other value gives 2. Defaults are reloaded when the
	''' stored path count differs from that number. Setting SelectedIndex also runs the meter type
	''' handler, which may already set the path count before the checks here.
	''' </summary>
	Private Sub setHardwareAndMeterType()
        If vrgHardware.TYP = 2 Or vrgHardware.TYP = 1 Then
            deltawaveVER2ImgAddMeterTypes()
            If vrgHardware.TYP = 2 Then
                meterTypeComboBox.SelectedIndex = 1
                If vrgNumOfPATHs <> 8 Then
                    vrgInitUnit = True
                    fncgLoadParamDefaults()
                    vrgInitUnit = False
                    fncgLoadOptionDefaults()
                    txtUnitID.Text = vrgCurUnitConfig.UnitName
                End If
                vrgNumOfPATHs = 8
            Else
                meterTypeComboBox.SelectedIndex = 0
                If vrgNumOfPATHs <> 4 Then
                    vrgInitUnit = True
                    fncgLoadParamDefaults()
                    vrgInitUnit = False
                    fncgLoadOptionDefaults()
                    txtUnitID.Text = vrgCurUnitConfig.UnitName
                End If
                vrgNumOfPATHs = 4
            End If
            deltawaveVER2Panel.BackColor = Color.LightGreen
            deltawaveVER2LEANPanel.BackColor = Color.LightGray
        Else
            deltawaveVER2LEANImgAddMeterTypes()
            meterTypeComboBox.SelectedIndex = 0
            If vrgNumOfPATHs <> 2 Then
                vrgInitUnit = True
                fncgLoadParamDefaults()
                vrgInitUnit = False
                fncgLoadOptionDefaults()
                txtUnitID.Text = vrgCurUnitConfig.UnitName
            End If
            vrgNumOfPATHs = 2
            deltawaveVER2Panel.BackColor = Color.LightGray
            deltawaveVER2LEANPanel.BackColor = Color.LightGreen
        End If

        noOfUltrasonicPath.Text = vrgNumOfPATHs
        setPathCount()
    End Sub

	''' <summary>
	''' Copies the global path count into all four entries of both section arrays, so the stored and
	''' the current section data agree on path count.
	''' </summary>
	Private Sub setPathCount()
		For i As Object = 0 To 3
			vrgSections(i).PathCOUNT = vrgNumOfPATHs
			vrgCurSections(i).PathCOUNT = vrgNumOfPATHs

		Next
	End Sub
End Class
