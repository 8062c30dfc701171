Option Strict Off
Option Explicit On

Partial Friend Class frmPathConfig

	Private Sub sublChangeUI()
		Dim vlrUIIndex As Object
		Dim vlrI As Short
		With vrgLang
			.OpenUIAccess()
			For vlrUIIndex = 1 To .NumOfUIEntries
				.UIIndex = vlrUIIndex
				Select Case UCase(.UIFormName)
					Case UCase(Me.Name)
						' Entries naming a control that is not on this form are skipped.
						On Error Resume Next
						If .UIText <> "" Then Me.Controls(.UIControlName).Text = .UIText
						If .TTText <> "" Then
							.TTText = Trim(.TTText)
							ToolTip1.SetToolTip(Me.Controls(.UIControlName), .TTText)
						End If
						On Error GoTo 0
				End Select
			Next
			.CloseUIAccess()
		End With

		Text = fncgGetMes(63)
		For vlrI = 0 To 15
			lblSensorType(vlrI).Text = fncgGetMes(29)
			lblPathLEVEL(vlrI).Text = fncgGetMes(32)
			lblPathDISTANCE(vlrI).Text = fncgGetMes(33)
			lblPathANGLE(vlrI).Text = fncgGetMes(34)
			lblPathINVERS(vlrI).Text = fncgGetMes(35)
			lblPathDT_OFFSET_NS(vlrI).Text = fncgGetMes(36)
			cmdExpertSettings(vlrI).Text = fncgGetMes(37)
			lblPathWEIGHT(vlrI).Text = fncgGetMes(166)
			lblPathRATIO(vlrI).Text = fncgGetMes(167)
		Next
	End Sub

	''' <summary>
	''' Copies the paths of the current section into the working buffer vrgPATHS. typPATH holds no
	''' arrays, so assigning a path copies all its values, expert settings included.
	''' </summary>
	Private Sub sublMoveVarToLocal()
		Dim vrlPath As Short
		vrmPathCount = vrgSections(vrgCurSection).PathCOUNT
		For vrlPath = 0 To 15
			vrgPATHS(vrlPath) = vrgSections(vrgCurSection).PATHS(vrlPath)
		Next
	End Sub

	''' <summary>
	''' Writes the buffer back to the section (only cmdOK does), with what frmPathAdvancedConfig
	''' stored in vrgPATHS.
	''' </summary>
	Private Sub sublSaveValues()
		Dim vrlPath As Short
		For vrlPath = 0 To 15
			vrgSections(vrgCurSection).PATHS(vrlPath) = vrgPATHS(vrlPath)
		Next
		vrmChanged = False
	End Sub

	''' <summary>
	''' Fills the sensor-type lists with the sensor names of sys\(language)expertsettings.cfg; the
	''' list position is the stored PathSensorType.
	''' </summary>
	Private Sub sublInitUI()
		Dim vrlI As Short
		Dim vrlSensor As Short
		vrmInit = True
		If fncgLoadExpertDefaults() Then
			For vrlI = 0 To 15
				cmbSensorType(vrlI).Items.Clear()
				For vrlSensor = 0 To 3
					cmbSensorType(vrlI).Items.Add(vrgExpertParam(vrlSensor).SensorName)
				Next
			Next
		End If
		vrmInit = False
	End Sub

	''' <summary>
	''' Shows the values of the paths in use. With vrlAll the tabs are built anew too: tab n shows
	''' path n, one tab for each of the PathCOUNT paths.
	''' </summary>
	Private Sub sublUpDateObjects(ByVal vrlAll As Boolean)
		Dim vrlPath As Short
		vrmInit = True
		If vrlAll Then
			tabSwitchPaths.TabPages.Clear()
			For vrlPath = 0 To vrmPathCount - 1
				tabSwitchPaths.TabPages.Add(tabSwitchPathsArray(vrlPath))
				tabSwitchPathsArray(vrlPath).Text = fncgGetMes(30) & " " & Trim(Str(vrlPath + 1))
			Next
		End If
		For vrlPath = 0 To vrmPathCount - 1
			With vrgPATHS(vrlPath)
				fraPathSettings(vrlPath).Text = fncgGetMes(31) & " " & Trim(Str(.PathNUM))
				txtPathLEVEL(vrlPath).Text = fncgAddLeftOfDec(Trim(Str(.PathLEVEL)))
				txtPathDISTANCE(vrlPath).Text = fncgAddLeftOfDec(Trim(Str(.PathDISTANCE)))
				txtPathANGLE(vrlPath).Text = fncgAddLeftOfDec(Trim(Str(.PathANGLE)))
				txtPathDT_OFFSET_NS(vrlPath).Text = fncgAddLeftOfDec(Trim(Str(.PathDT_OFFSET_NS)))
				txtPathWEIGHT(vrlPath).Text = fncgAddLeftOfDec(Trim(Str(.PathWEIGHT)))
				txtPathRATIO(vrlPath).Text = fncgAddLeftOfDec(Trim(Str(.PathRATIO)))
				chkPathINVERS(vrlPath).CheckState = .PathINVERS
				' The sensor type is the position in the list filled by sublInitUI.
				cmbSensorType(vrlPath).SelectedIndex = .PathSensorType
			End With
		Next
		vrmInit = False
	End Sub

	''' <summary>
	''' Copies the settings this dialog edits from the source path to every other path.
	''' </summary>
	Private Sub sublCopyValues(ByVal vrlSource As Short)
		Dim vrlPath As Short
		For vrlPath = 0 To 15
			If vrlPath <> vrlSource Then
				With vrgPATHS(vrlPath)
					.PathLEVEL = vrgPATHS(vrlSource).PathLEVEL
					.PathDISTANCE = vrgPATHS(vrlSource).PathDISTANCE
					.PathANGLE = vrgPATHS(vrlSource).PathANGLE
					.PathDT_OFFSET_NS = vrgPATHS(vrlSource).PathDT_OFFSET_NS
					.PathWEIGHT = vrgPATHS(vrlSource).PathWEIGHT
					.PathRATIO = vrgPATHS(vrlSource).PathRATIO
					.PathINVERS = vrgPATHS(vrlSource).PathINVERS
					.PathSensorType = vrgPATHS(vrlSource).PathSensorType
				End With
			End If
		Next
		vrmChanged = True
	End Sub

	Private Sub InitializeControls()
		tabSwitchPathsArray(0) = _tabSwitchPaths_TabPage0
		tabSwitchPathsArray(1) = _tabSwitchPaths_TabPage1
		tabSwitchPathsArray(2) = _tabSwitchPaths_TabPage2
		tabSwitchPathsArray(3) = _tabSwitchPaths_TabPage3
		tabSwitchPathsArray(4) = _tabSwitchPaths_TabPage4
		tabSwitchPathsArray(5) = _tabSwitchPaths_TabPage5
		tabSwitchPathsArray(6) = _tabSwitchPaths_TabPage6
		tabSwitchPathsArray(7) = _tabSwitchPaths_TabPage7
		tabSwitchPathsArray(8) = _tabSwitchPaths_TabPage8
		tabSwitchPathsArray(9) = _tabSwitchPaths_TabPage9
		tabSwitchPathsArray(10) = _tabSwitchPaths_TabPage10
		tabSwitchPathsArray(11) = _tabSwitchPaths_TabPage11
		tabSwitchPathsArray(12) = _tabSwitchPaths_TabPage12
		tabSwitchPathsArray(13) = _tabSwitchPaths_TabPage13
		tabSwitchPathsArray(14) = _tabSwitchPaths_TabPage14
		tabSwitchPathsArray(15) = _tabSwitchPaths_TabPage15
	End Sub

	Private Sub frmPathConfig_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		InitializeControls()
		' The buffer is filled before the controls show it, and the lists before a position is set.
		Call sublMoveVarToLocal()
		Call sublInitUI()
		Call sublUpDateObjects(True)
		Call sublChangeUI()
		vrmChanged = False
	End Sub

	Private Sub frmPathConfig_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
		Dim Cancel As Boolean = eventArgs.Cancel
		Dim msgboxanswer As Short
		If vrmChanged = True Then
			msgboxanswer = MsgBox(fncgGetMes(70), MsgBoxStyle.YesNo + MsgBoxStyle.Exclamation + MsgBoxStyle.DefaultButton2, fncgGetMes(81))
			If msgboxanswer = MsgBoxResult.No Then
				Cancel = True
			Else
				vrmChanged = False
			End If
		End If
		eventArgs.Cancel = Cancel
	End Sub

	Private Sub chkPathINVERS_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkPathINVERS.CheckStateChanged
		Dim Index As Short = chkPathINVERS.GetIndex(eventSender)
		If vrmInit Then Exit Sub
		vrgPATHS(Index).PathINVERS = chkPathINVERS(Index).CheckState
		vrmChanged = True
	End Sub

	Private Sub cmbSensorType_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmbSensorType.SelectedIndexChanged
		Dim Index As Short = cmbSensorType.GetIndex(eventSender)
		If vrmInit Then Exit Sub
		vrgPATHS(Index).PathSensorType = cmbSensorType(Index).SelectedIndex
		vrmChanged = True
	End Sub

	Private Sub cmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click
		Me.Close()
	End Sub

	Private Sub cmdExpertSettings_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExpertSettings.Click
		Dim Index As Short = cmdExpertSettings.GetIndex(eventSender)
		' frmPathAdvancedConfig edits vrgPATHS(vrgCurPath); its OK writes straight into the buffer.
		vrgCurPath = Index
		frmPathAdvancedConfig.ShowDialog()
	End Sub

	Private Sub cmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOK.Click
		Call sublSaveValues()
		' Marks the section dialog as changed.
		frmSectionsConfig.chkChanged.CheckState = System.Windows.Forms.CheckState.Checked
		Me.Close()
	End Sub
End Class
