Partial Class frmSectionsConfig
	Inherits System.Windows.Forms.Form
#Region "Vom Windows Form-Designer generierter Code"

	'HINWEIS: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
	'Das Bearbeiten ist mit dem Windows Form-Designer möglich.
	'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSectionsConfig))
		Me.__tabIO_2_TabPage2.SuspendLayout()
		Me._fraDOutIOSelect_2.SuspendLayout()
		Me._fraPathSelect_2.SuspendLayout()
		Me._tabSwitchSections_TabPage3.SuspendLayout()
		CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
		Me._fraManning_3.SuspendLayout()
		Me._fraBasicSettings_3.SuspendLayout()
		Me._fraBasicParameters_3.SuspendLayout()
		Me._fraMedium_3.SuspendLayout()
		Me._fraSignalPlausibility_3.SuspendLayout()
		Me._tabIO_3.SuspendLayout()
		Me.__tabIO_3_TabPage0.SuspendLayout()
		Me._fraInpIOSelect_3.SuspendLayout()
		Me.__tabIO_3_TabPage1.SuspendLayout()
		Me._fraAOutIOSelect_3.SuspendLayout()
		Me.__tabIO_3_TabPage2.SuspendLayout()
		Me._fraDOutIOSelect_3.SuspendLayout()
		Me._fraPathSelect_3.SuspendLayout()
		Me._fraGeometry_3.SuspendLayout()
		CType(Me.chkAOUT_1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkAOUT_2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkAOUT_3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkAOUT_4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkDOUT_1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkDOUT_2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkDOUT_3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkDOUT_4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkINP_1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkINP_2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkINP_3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkINP_4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkIndividualCurve, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkManningENABLED, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkPATHSUBSTITUTION, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkPATH_1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkPATH_2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkPATH_3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkPATH_4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkSPLINE_CORR, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cmdDefineElevations, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cmdSetCurveValues, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cmdSetManningValues, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cmdShowAOutParam, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cmdShowDOutParam, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cmdShowInpParam, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cmdShowPathParam, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fraAOutIOSelect, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fraBasicParameters, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fraBasicSettings, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fraDOutIOSelect, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fraGeometry, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fraInpIOSelect, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fraManning, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fraMedium, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fraPathSelect, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fraSignalPlausibility, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblBURNOUT, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblDIAMETER, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblDampTYP, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblDamp_TIME, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblGeometryTYP, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblLOWFLOWCUTOFF, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblLOWLEVELCUTOFF, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblMEANSECTION_KR, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblMEANSECTION_KS, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblMIDSECTION_KR, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblMIN_GOOD_PATH, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblManningH_MAX, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblMediumTYP, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblPATHSUBSTITUTION, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblPIPE_SWITCH_OFF, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblP_SENSOR, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblSPLINE_CORR, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblSPLINE_KR, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblSQMIN, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblSectionMETHODE, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblSectionTYP, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblSectionVISC, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblSectionVSL, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblTEMP_OFFSET, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblVF_MAX, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblVF_MIN, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblVSL_MAX, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblVSL_MIN, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.tabIO, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtBURNOUT, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtDIAMETER, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtDamp_TIME, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtLOWFLOWCUTOFF, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtLOWLEVELCUTOFF, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtMEANSECTION_KR, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtMEANSECTION_KS, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtMIDSECTION_KR, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtMIN_GOOD_PATH, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtManningH_MAX, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtMediumVISC, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtMediumVSL, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtPIPE_SWITCH_OFF, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtP_SENSOR, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtSPLINE_KR, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtSQMIN, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtTEMP_OFFSET, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtVF_MAX, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtVF_MIN, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtVSL_MAX, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtVSL_MIN, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtWRITETRENDS, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.MainMenu1.SuspendLayout()
		Me.SuspendLayout()
		'
		'cmdOK
		'
		Me.cmdOK.BackColor = System.Drawing.SystemColors.Control
		Me.cmdOK.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdOK.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdOK.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdOK.Image = CType(resources.GetObject("cmdOK.Image"), System.Drawing.Image)
		Me.cmdOK.Location = New System.Drawing.Point(20, 526)
		Me.cmdOK.Name = "cmdOK"
		Me.cmdOK.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdOK.Size = New System.Drawing.Size(220, 81)
		Me.cmdOK.TabIndex = 2
		Me.cmdOK.Text = "Eistellungen übernehmen"
		Me.cmdOK.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		Me.ToolTip1.SetToolTip(Me.cmdOK, "Änderungen speichern und Fenster schließen")
		Me.cmdOK.UseVisualStyleBackColor = False
		'
		'cmdCancel
		'
		Me.cmdCancel.BackColor = System.Drawing.SystemColors.Control
		Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdCancel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdCancel.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCancel.Image = CType(resources.GetObject("cmdCancel.Image"), System.Drawing.Image)
		Me.cmdCancel.Location = New System.Drawing.Point(736, 526)
		Me.cmdCancel.Name = "cmdCancel"
		Me.cmdCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdCancel.Size = New System.Drawing.Size(220, 81)
		Me.cmdCancel.TabIndex = 1
		Me.cmdCancel.Text = "Abbrechen"
		Me.cmdCancel.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		Me.ToolTip1.SetToolTip(Me.cmdCancel, "Änderungen verwerfen und Fenster schließen")
		Me.cmdCancel.UseVisualStyleBackColor = False
		'
		'barInfo
		'
		Me.barInfo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.barInfo.ImageScalingSize = New System.Drawing.Size(20, 20)
		Me.barInfo.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me._barInfo_Panel1, Me._barInfo_Panel2})
		Me.barInfo.Location = New System.Drawing.Point(0, 582)
		Me.barInfo.Name = "barInfo"
		Me.barInfo.Size = New System.Drawing.Size(982, 25)
		Me.barInfo.TabIndex = 0
		Me.barInfo.Text = "´´"
		'
		'_barInfo_Panel1
		'
		Me._barInfo_Panel1.AutoSize = False
		Me._barInfo_Panel1.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
		Me._barInfo_Panel1.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenOuter
		Me._barInfo_Panel1.Margin = New System.Windows.Forms.Padding(0)
		Me._barInfo_Panel1.Name = "_barInfo_Panel1"
		Me._barInfo_Panel1.Size = New System.Drawing.Size(96, 25)
		Me._barInfo_Panel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'_barInfo_Panel2
		'
		Me._barInfo_Panel2.AutoSize = False
		Me._barInfo_Panel2.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
		Me._barInfo_Panel2.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenOuter
		Me._barInfo_Panel2.Margin = New System.Windows.Forms.Padding(0)
		Me._barInfo_Panel2.Name = "_barInfo_Panel2"
		Me._barInfo_Panel2.Size = New System.Drawing.Size(96, 25)
		Me._barInfo_Panel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'chkChanged
		'
		Me.chkChanged.BackColor = System.Drawing.SystemColors.Control
		Me.chkChanged.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkChanged.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkChanged.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkChanged.Location = New System.Drawing.Point(473, 566)
		Me.chkChanged.Name = "chkChanged"
		Me.chkChanged.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkChanged.Size = New System.Drawing.Size(65, 17)
		Me.chkChanged.TabIndex = 103
		Me.chkChanged.Text = "Check1"
		Me.chkChanged.UseVisualStyleBackColor = False
		Me.chkChanged.Visible = False
		'
		'tabSwitchSections
		'
		Me.tabSwitchSections.Controls.Add(Me._tabSwitchSections_TabPage0)
		Me.tabSwitchSections.Controls.Add(Me._tabSwitchSections_TabPage1)
		Me.tabSwitchSections.Controls.Add(Me._tabSwitchSections_TabPage2)
		Me.tabSwitchSections.Controls.Add(Me._tabSwitchSections_TabPage3)
		Me.tabSwitchSections.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.tabSwitchSections.ItemSize = New System.Drawing.Size(42, 18)
		Me.tabSwitchSections.Location = New System.Drawing.Point(0, 30)
		Me.tabSwitchSections.Name = "tabSwitchSections"
		Me.tabSwitchSections.SelectedIndex = 0
		Me.tabSwitchSections.Size = New System.Drawing.Size(1000, 490)
		Me.tabSwitchSections.TabIndex = 3
		'
		'_tabSwitchSections_TabPage0
		'
		Me._tabSwitchSections_TabPage0.Controls.Add(Me._fraLogger_0)
		Me._tabSwitchSections_TabPage0.Controls.Add(Me.PictureBox9)
		Me._tabSwitchSections_TabPage0.Controls.Add(Me.Label2)
		Me._tabSwitchSections_TabPage0.Controls.Add(Me.PictureBox2)
		Me._tabSwitchSections_TabPage0.Controls.Add(Me.Label1)
		Me._tabSwitchSections_TabPage0.Controls.Add(Me.PictureBox1)
		Me._tabSwitchSections_TabPage0.Controls.Add(Me._fraGeometry_0)
		Me._tabSwitchSections_TabPage0.Controls.Add(Me._fraPathSelect_0)
		Me._tabSwitchSections_TabPage0.Controls.Add(Me._fraManning_0)
		Me._tabSwitchSections_TabPage0.Controls.Add(Me._fraBasicSettings_0)
		Me._tabSwitchSections_TabPage0.Controls.Add(Me._fraBasicParameters_0)
		Me._tabSwitchSections_TabPage0.Controls.Add(Me._tabIO_0)
		Me._tabSwitchSections_TabPage0.Controls.Add(Me._fraMedium_0)
		Me._tabSwitchSections_TabPage0.Controls.Add(Me._fraSignalPlausibility_0)
		Me._tabSwitchSections_TabPage0.Location = New System.Drawing.Point(4, 22)
		Me._tabSwitchSections_TabPage0.Name = "_tabSwitchSections_TabPage0"
		Me._tabSwitchSections_TabPage0.Size = New System.Drawing.Size(992, 464)
		Me._tabSwitchSections_TabPage0.TabIndex = 0
		Me._tabSwitchSections_TabPage0.Text = "Sektion 1"
		'
		'_fraLogger_0
		'
		Me._fraLogger_0.BackColor = System.Drawing.SystemColors.Control
		Me._fraLogger_0.Controls.Add(Me._txtWRITETRENDS_0)
		Me._fraLogger_0.Controls.Add(Me._lblLoggerTime_0)
		Me._fraLogger_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraLogger_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._fraLogger_0.Location = New System.Drawing.Point(430, 64)
		Me._fraLogger_0.Name = "_fraLogger_0"
		Me._fraLogger_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraLogger_0.Size = New System.Drawing.Size(202, 89)
		Me._fraLogger_0.TabIndex = 414
		Me._fraLogger_0.TabStop = False
		Me._fraLogger_0.Text = "Parameter Logger"
		'
		'_txtWRITETRENDS_0
		'
		Me._txtWRITETRENDS_0.AcceptsReturn = True
		Me._txtWRITETRENDS_0.BackColor = System.Drawing.SystemColors.Window
		Me._txtWRITETRENDS_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtWRITETRENDS_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtWRITETRENDS_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtWRITETRENDS.SetIndex(Me._txtWRITETRENDS_0, CType(0, Short))
		Me._txtWRITETRENDS_0.Location = New System.Drawing.Point(97, 37)
		Me._txtWRITETRENDS_0.MaxLength = 0
		Me._txtWRITETRENDS_0.Name = "_txtWRITETRENDS_0"
		Me._txtWRITETRENDS_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtWRITETRENDS_0.Size = New System.Drawing.Size(97, 23)
		Me._txtWRITETRENDS_0.TabIndex = 403
		Me._txtWRITETRENDS_0.Text = "1"
		'
		'_lblLoggerTime_0
		'
		Me._lblLoggerTime_0.BackColor = System.Drawing.SystemColors.Control
		Me._lblLoggerTime_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLoggerTime_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblLoggerTime_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._lblLoggerTime_0.Location = New System.Drawing.Point(8, 40)
		Me._lblLoggerTime_0.Name = "_lblLoggerTime_0"
		Me._lblLoggerTime_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblLoggerTime_0.Size = New System.Drawing.Size(82, 25)
		Me._lblLoggerTime_0.TabIndex = 402
		Me._lblLoggerTime_0.Text = "Intervall [s]"
		Me._lblLoggerTime_0.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'PictureBox9
		'
		Me.PictureBox9.Image = My.Resources.Resources.logo
		Me.PictureBox9.Location = New System.Drawing.Point(819, 9)
		Me.PictureBox9.Name = "PictureBox9"
		Me.PictureBox9.Size = New System.Drawing.Size(133, 49)
		Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.PictureBox9.TabIndex = 413
		Me.PictureBox9.TabStop = False
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.SystemColors.Control
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Location = New System.Drawing.Point(759, 23)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(44, 18)
		Me.Label2.TabIndex = 412
		Me.Label2.Text = "Aktiv"
		'
		'PictureBox2
		'
		Me.PictureBox2.BackColor = System.Drawing.Color.SeaGreen
		Me.PictureBox2.Location = New System.Drawing.Point(731, 21)
		Me.PictureBox2.Name = "PictureBox2"
		Me.PictureBox2.Size = New System.Drawing.Size(22, 21)
		Me.PictureBox2.TabIndex = 411
		Me.PictureBox2.TabStop = False
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Location = New System.Drawing.Point(675, 23)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(50, 18)
		Me.Label1.TabIndex = 410
		Me.Label1.Text = "Inaktiv"
		'
		'PictureBox1
		'
		Me.PictureBox1.BackColor = System.Drawing.Color.Silver
		Me.PictureBox1.Location = New System.Drawing.Point(647, 21)
		Me.PictureBox1.Name = "PictureBox1"
		Me.PictureBox1.Size = New System.Drawing.Size(22, 21)
		Me.PictureBox1.TabIndex = 409
		Me.PictureBox1.TabStop = False
		'
		'_fraGeometry_0
		'
		Me._fraGeometry_0.BackColor = System.Drawing.SystemColors.Control
		Me._fraGeometry_0.Controls.Add(Me.cmbGeometryTYP1)
		Me._fraGeometry_0.Controls.Add(Me.CmbDrainTYP1)
		Me._fraGeometry_0.Controls.Add(Me._cmdDefineElevations_0)
		Me._fraGeometry_0.Controls.Add(Me._txtDIAMETER_0)
		Me._fraGeometry_0.Controls.Add(Me._lblSectionTYP_0)
		Me._fraGeometry_0.Controls.Add(Me._lblDIAMETER_0)
		Me._fraGeometry_0.Controls.Add(Me._lblGeometryTYP_0)
		Me._fraGeometry_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraGeometry_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraGeometry.SetIndex(Me._fraGeometry_0, CType(0, Short))
		Me._fraGeometry_0.Location = New System.Drawing.Point(16, 162)
		Me._fraGeometry_0.Name = "_fraGeometry_0"
		Me._fraGeometry_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraGeometry_0.Size = New System.Drawing.Size(305, 127)
		Me._fraGeometry_0.TabIndex = 394
		Me._fraGeometry_0.TabStop = False
		Me._fraGeometry_0.Text = "Gerinne"
		'
		'cmbGeometryTYP1
		'
		Me.cmbGeometryTYP1.FormattingEnabled = True
		Me.cmbGeometryTYP1.Location = New System.Drawing.Point(200, 44)
		Me.cmbGeometryTYP1.Name = "cmbGeometryTYP1"
		Me.cmbGeometryTYP1.Size = New System.Drawing.Size(97, 24)
		Me.cmbGeometryTYP1.TabIndex = 403
		'
		'CmbDrainTYP1
		'
		Me.CmbDrainTYP1.DropDownWidth = 250
		Me.CmbDrainTYP1.FormattingEnabled = True
		Me.CmbDrainTYP1.Items.AddRange(New Object() {"not activated", "open channel", "partially filled and/or filled pipe/compound", "filled pipe/filled compound"})
		Me.CmbDrainTYP1.Location = New System.Drawing.Point(200, 16)
		Me.CmbDrainTYP1.Name = "CmbDrainTYP1"
		Me.CmbDrainTYP1.Size = New System.Drawing.Size(97, 24)
		Me.CmbDrainTYP1.TabIndex = 402
		'
		'_cmdDefineElevations_0
		'
		Me._cmdDefineElevations_0.BackColor = System.Drawing.SystemColors.Control
		Me._cmdDefineElevations_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdDefineElevations_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdDefineElevations_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdDefineElevations.SetIndex(Me._cmdDefineElevations_0, CType(0, Short))
		Me._cmdDefineElevations_0.Location = New System.Drawing.Point(56, 96)
		Me._cmdDefineElevations_0.Name = "_cmdDefineElevations_0"
		Me._cmdDefineElevations_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdDefineElevations_0.Size = New System.Drawing.Size(225, 25)
		Me._cmdDefineElevations_0.TabIndex = 396
		Me._cmdDefineElevations_0.Text = "Stützstellen definieren"
		Me._cmdDefineElevations_0.UseVisualStyleBackColor = False
		'
		'_txtDIAMETER_0
		'
		Me._txtDIAMETER_0.AcceptsReturn = True
		Me._txtDIAMETER_0.BackColor = System.Drawing.SystemColors.Window
		Me._txtDIAMETER_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDIAMETER_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDIAMETER_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDIAMETER.SetIndex(Me._txtDIAMETER_0, CType(0, Short))
		Me._txtDIAMETER_0.Location = New System.Drawing.Point(200, 72)
		Me._txtDIAMETER_0.MaxLength = 0
		Me._txtDIAMETER_0.Name = "_txtDIAMETER_0"
		Me._txtDIAMETER_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtDIAMETER_0.Size = New System.Drawing.Size(97, 23)
		Me._txtDIAMETER_0.TabIndex = 395
		Me._txtDIAMETER_0.Text = "1.000"
		'
		'_lblSectionTYP_0
		'
		Me._lblSectionTYP_0.BackColor = System.Drawing.SystemColors.Control
		Me._lblSectionTYP_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSectionTYP_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSectionTYP_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSectionTYP.SetIndex(Me._lblSectionTYP_0, CType(0, Short))
		Me._lblSectionTYP_0.Location = New System.Drawing.Point(8, 19)
		Me._lblSectionTYP_0.Name = "_lblSectionTYP_0"
		Me._lblSectionTYP_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSectionTYP_0.Size = New System.Drawing.Size(185, 25)
		Me._lblSectionTYP_0.TabIndex = 401
		Me._lblSectionTYP_0.Text = "Gerinnetyp"
		Me._lblSectionTYP_0.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblDIAMETER_0
		'
		Me._lblDIAMETER_0.BackColor = System.Drawing.SystemColors.Control
		Me._lblDIAMETER_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDIAMETER_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDIAMETER_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDIAMETER.SetIndex(Me._lblDIAMETER_0, CType(0, Short))
		Me._lblDIAMETER_0.Location = New System.Drawing.Point(8, 72)
		Me._lblDIAMETER_0.Name = "_lblDIAMETER_0"
		Me._lblDIAMETER_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDIAMETER_0.Size = New System.Drawing.Size(185, 24)
		Me._lblDIAMETER_0.TabIndex = 400
		Me._lblDIAMETER_0.Text = "Durchmesser (m)"
		Me._lblDIAMETER_0.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblGeometryTYP_0
		'
		Me._lblGeometryTYP_0.BackColor = System.Drawing.SystemColors.Control
		Me._lblGeometryTYP_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblGeometryTYP_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblGeometryTYP_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblGeometryTYP.SetIndex(Me._lblGeometryTYP_0, CType(0, Short))
		Me._lblGeometryTYP_0.Location = New System.Drawing.Point(8, 48)
		Me._lblGeometryTYP_0.Name = "_lblGeometryTYP_0"
		Me._lblGeometryTYP_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblGeometryTYP_0.Size = New System.Drawing.Size(185, 25)
		Me._lblGeometryTYP_0.TabIndex = 399
		Me._lblGeometryTYP_0.Text = "Gerinneform"
		Me._lblGeometryTYP_0.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_fraPathSelect_0
		'
		Me._fraPathSelect_0.BackColor = System.Drawing.SystemColors.MenuBar
		Me._fraPathSelect_0.Controls.Add(Me._chkPATH_1_1)
		Me._fraPathSelect_0.Controls.Add(Me._cmdShowPathParam_0)
		Me._fraPathSelect_0.Controls.Add(Me._chkPATH_1_15)
		Me._fraPathSelect_0.Controls.Add(Me._chkPATH_1_14)
		Me._fraPathSelect_0.Controls.Add(Me._chkPATH_1_13)
		Me._fraPathSelect_0.Controls.Add(Me._chkPATH_1_12)
		Me._fraPathSelect_0.Controls.Add(Me._chkPATH_1_11)
		Me._fraPathSelect_0.Controls.Add(Me._chkPATH_1_10)
		Me._fraPathSelect_0.Controls.Add(Me._chkPATH_1_9)
		Me._fraPathSelect_0.Controls.Add(Me._chkPATH_1_8)
		Me._fraPathSelect_0.Controls.Add(Me._chkPATH_1_7)
		Me._fraPathSelect_0.Controls.Add(Me._chkPATH_1_6)
		Me._fraPathSelect_0.Controls.Add(Me._chkPATH_1_5)
		Me._fraPathSelect_0.Controls.Add(Me._chkPATH_1_4)
		Me._fraPathSelect_0.Controls.Add(Me._chkPATH_1_3)
		Me._fraPathSelect_0.Controls.Add(Me._chkPATH_1_2)
		Me._fraPathSelect_0.Controls.Add(Me._chkPATH_1_0)
		Me._fraPathSelect_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraPathSelect_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraPathSelect.SetIndex(Me._fraPathSelect_0, CType(0, Short))
		Me._fraPathSelect_0.Location = New System.Drawing.Point(12, 3)
		Me._fraPathSelect_0.Name = "_fraPathSelect_0"
		Me._fraPathSelect_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraPathSelect_0.Size = New System.Drawing.Size(617, 49)
		Me._fraPathSelect_0.TabIndex = 4
		Me._fraPathSelect_0.TabStop = False
		Me._fraPathSelect_0.Text = "Pfadaktivierung"
		'
		'_chkPATH_1_1
		'
		Me._chkPATH_1_1.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkPATH_1_1.BackColor = System.Drawing.Color.Silver
		Me._chkPATH_1_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPATH_1_1.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPATH_1_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPATH_1.SetIndex(Me._chkPATH_1_1, CType(1, Short))
		Me._chkPATH_1_1.Location = New System.Drawing.Point(33, 16)
		Me._chkPATH_1_1.Name = "_chkPATH_1_1"
		Me._chkPATH_1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPATH_1_1.Size = New System.Drawing.Size(25, 25)
		Me._chkPATH_1_1.TabIndex = 30
		Me._chkPATH_1_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkPATH_1_1.UseVisualStyleBackColor = False
		'
		'_cmdShowPathParam_0
		'
		Me._cmdShowPathParam_0.BackColor = System.Drawing.SystemColors.Control
		Me._cmdShowPathParam_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdShowPathParam_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdShowPathParam_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdShowPathParam.SetIndex(Me._cmdShowPathParam_0, CType(0, Short))
		Me._cmdShowPathParam_0.Location = New System.Drawing.Point(417, 16)
		Me._cmdShowPathParam_0.Name = "_cmdShowPathParam_0"
		Me._cmdShowPathParam_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdShowPathParam_0.Size = New System.Drawing.Size(193, 25)
		Me._cmdShowPathParam_0.TabIndex = 20
		Me._cmdShowPathParam_0.Text = "Pfadparameter anzeigen"
		Me._cmdShowPathParam_0.UseVisualStyleBackColor = False
		'
		'_chkPATH_1_15
		'
		Me._chkPATH_1_15.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkPATH_1_15.BackColor = System.Drawing.Color.Silver
		Me._chkPATH_1_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPATH_1_15.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPATH_1_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPATH_1.SetIndex(Me._chkPATH_1_15, CType(15, Short))
		Me._chkPATH_1_15.Location = New System.Drawing.Point(390, 16)
		Me._chkPATH_1_15.Name = "_chkPATH_1_15"
		Me._chkPATH_1_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPATH_1_15.Size = New System.Drawing.Size(25, 25)
		Me._chkPATH_1_15.TabIndex = 19
		Me._chkPATH_1_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkPATH_1_15.UseVisualStyleBackColor = False
		'
		'_chkPATH_1_14
		'
		Me._chkPATH_1_14.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkPATH_1_14.BackColor = System.Drawing.Color.Silver
		Me._chkPATH_1_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPATH_1_14.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPATH_1_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPATH_1.SetIndex(Me._chkPATH_1_14, CType(14, Short))
		Me._chkPATH_1_14.Location = New System.Drawing.Point(365, 16)
		Me._chkPATH_1_14.Name = "_chkPATH_1_14"
		Me._chkPATH_1_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPATH_1_14.Size = New System.Drawing.Size(25, 25)
		Me._chkPATH_1_14.TabIndex = 18
		Me._chkPATH_1_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkPATH_1_14.UseVisualStyleBackColor = False
		'
		'_chkPATH_1_13
		'
		Me._chkPATH_1_13.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkPATH_1_13.BackColor = System.Drawing.Color.Silver
		Me._chkPATH_1_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPATH_1_13.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPATH_1_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPATH_1.SetIndex(Me._chkPATH_1_13, CType(13, Short))
		Me._chkPATH_1_13.Location = New System.Drawing.Point(339, 16)
		Me._chkPATH_1_13.Name = "_chkPATH_1_13"
		Me._chkPATH_1_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPATH_1_13.Size = New System.Drawing.Size(25, 25)
		Me._chkPATH_1_13.TabIndex = 17
		Me._chkPATH_1_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkPATH_1_13.UseVisualStyleBackColor = False
		'
		'_chkPATH_1_12
		'
		Me._chkPATH_1_12.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkPATH_1_12.BackColor = System.Drawing.Color.Silver
		Me._chkPATH_1_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPATH_1_12.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPATH_1_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPATH_1.SetIndex(Me._chkPATH_1_12, CType(12, Short))
		Me._chkPATH_1_12.Location = New System.Drawing.Point(313, 16)
		Me._chkPATH_1_12.Name = "_chkPATH_1_12"
		Me._chkPATH_1_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPATH_1_12.Size = New System.Drawing.Size(25, 25)
		Me._chkPATH_1_12.TabIndex = 16
		Me._chkPATH_1_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkPATH_1_12.UseVisualStyleBackColor = False
		'
		'_chkPATH_1_11
		'
		Me._chkPATH_1_11.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkPATH_1_11.BackColor = System.Drawing.Color.Silver
		Me._chkPATH_1_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPATH_1_11.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPATH_1_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPATH_1.SetIndex(Me._chkPATH_1_11, CType(11, Short))
		Me._chkPATH_1_11.Location = New System.Drawing.Point(287, 16)
		Me._chkPATH_1_11.Name = "_chkPATH_1_11"
		Me._chkPATH_1_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPATH_1_11.Size = New System.Drawing.Size(25, 25)
		Me._chkPATH_1_11.TabIndex = 15
		Me._chkPATH_1_11.Text = "12"
		Me._chkPATH_1_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkPATH_1_11.UseVisualStyleBackColor = False
		'
		'_chkPATH_1_10
		'
		Me._chkPATH_1_10.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkPATH_1_10.BackColor = System.Drawing.Color.Silver
		Me._chkPATH_1_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPATH_1_10.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPATH_1_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPATH_1.SetIndex(Me._chkPATH_1_10, CType(10, Short))
		Me._chkPATH_1_10.Location = New System.Drawing.Point(260, 16)
		Me._chkPATH_1_10.Name = "_chkPATH_1_10"
		Me._chkPATH_1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPATH_1_10.Size = New System.Drawing.Size(25, 25)
		Me._chkPATH_1_10.TabIndex = 14
		Me._chkPATH_1_10.Text = "11"
		Me._chkPATH_1_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkPATH_1_10.UseVisualStyleBackColor = False
		'
		'_chkPATH_1_9
		'
		Me._chkPATH_1_9.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkPATH_1_9.BackColor = System.Drawing.Color.Silver
		Me._chkPATH_1_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPATH_1_9.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPATH_1_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPATH_1.SetIndex(Me._chkPATH_1_9, CType(9, Short))
		Me._chkPATH_1_9.Location = New System.Drawing.Point(234, 16)
		Me._chkPATH_1_9.Name = "_chkPATH_1_9"
		Me._chkPATH_1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPATH_1_9.Size = New System.Drawing.Size(25, 25)
		Me._chkPATH_1_9.TabIndex = 13
		Me._chkPATH_1_9.Text = "10"
		Me._chkPATH_1_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkPATH_1_9.UseVisualStyleBackColor = False
		'
		'_chkPATH_1_8
		'
		Me._chkPATH_1_8.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkPATH_1_8.BackColor = System.Drawing.Color.Silver
		Me._chkPATH_1_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPATH_1_8.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPATH_1_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPATH_1.SetIndex(Me._chkPATH_1_8, CType(8, Short))
		Me._chkPATH_1_8.Location = New System.Drawing.Point(208, 16)
		Me._chkPATH_1_8.Name = "_chkPATH_1_8"
		Me._chkPATH_1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPATH_1_8.Size = New System.Drawing.Size(25, 25)
		Me._chkPATH_1_8.TabIndex = 12
		Me._chkPATH_1_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkPATH_1_8.UseVisualStyleBackColor = False
		'
		'_chkPATH_1_7
		'
		Me._chkPATH_1_7.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkPATH_1_7.BackColor = System.Drawing.Color.Silver
		Me._chkPATH_1_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPATH_1_7.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPATH_1_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPATH_1.SetIndex(Me._chkPATH_1_7, CType(7, Short))
		Me._chkPATH_1_7.Location = New System.Drawing.Point(183, 16)
		Me._chkPATH_1_7.Name = "_chkPATH_1_7"
		Me._chkPATH_1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPATH_1_7.Size = New System.Drawing.Size(25, 25)
		Me._chkPATH_1_7.TabIndex = 11
		Me._chkPATH_1_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkPATH_1_7.UseVisualStyleBackColor = False
		'
		'_chkPATH_1_6
		'
		Me._chkPATH_1_6.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkPATH_1_6.BackColor = System.Drawing.Color.Silver
		Me._chkPATH_1_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPATH_1_6.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPATH_1_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPATH_1.SetIndex(Me._chkPATH_1_6, CType(6, Short))
		Me._chkPATH_1_6.Location = New System.Drawing.Point(158, 16)
		Me._chkPATH_1_6.Name = "_chkPATH_1_6"
		Me._chkPATH_1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPATH_1_6.Size = New System.Drawing.Size(25, 25)
		Me._chkPATH_1_6.TabIndex = 10
		Me._chkPATH_1_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkPATH_1_6.UseVisualStyleBackColor = False
		'
		'_chkPATH_1_5
		'
		Me._chkPATH_1_5.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkPATH_1_5.BackColor = System.Drawing.Color.Silver
		Me._chkPATH_1_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPATH_1_5.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPATH_1_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPATH_1.SetIndex(Me._chkPATH_1_5, CType(5, Short))
		Me._chkPATH_1_5.Location = New System.Drawing.Point(133, 16)
		Me._chkPATH_1_5.Name = "_chkPATH_1_5"
		Me._chkPATH_1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPATH_1_5.Size = New System.Drawing.Size(25, 25)
		Me._chkPATH_1_5.TabIndex = 9
		Me._chkPATH_1_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkPATH_1_5.UseVisualStyleBackColor = False
		'
		'_chkPATH_1_4
		'
		Me._chkPATH_1_4.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkPATH_1_4.BackColor = System.Drawing.Color.Silver
		Me._chkPATH_1_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPATH_1_4.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPATH_1_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPATH_1.SetIndex(Me._chkPATH_1_4, CType(4, Short))
		Me._chkPATH_1_4.Location = New System.Drawing.Point(108, 16)
		Me._chkPATH_1_4.Name = "_chkPATH_1_4"
		Me._chkPATH_1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPATH_1_4.Size = New System.Drawing.Size(25, 25)
		Me._chkPATH_1_4.TabIndex = 8
		Me._chkPATH_1_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkPATH_1_4.UseVisualStyleBackColor = False
		'
		'_chkPATH_1_3
		'
		Me._chkPATH_1_3.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkPATH_1_3.BackColor = System.Drawing.Color.Silver
		Me._chkPATH_1_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPATH_1_3.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPATH_1_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPATH_1.SetIndex(Me._chkPATH_1_3, CType(3, Short))
		Me._chkPATH_1_3.Location = New System.Drawing.Point(83, 16)
		Me._chkPATH_1_3.Name = "_chkPATH_1_3"
		Me._chkPATH_1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPATH_1_3.Size = New System.Drawing.Size(25, 25)
		Me._chkPATH_1_3.TabIndex = 7
		Me._chkPATH_1_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkPATH_1_3.UseVisualStyleBackColor = False
		'
		'_chkPATH_1_2
		'
		Me._chkPATH_1_2.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkPATH_1_2.BackColor = System.Drawing.Color.Silver
		Me._chkPATH_1_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPATH_1_2.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPATH_1_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPATH_1.SetIndex(Me._chkPATH_1_2, CType(2, Short))
		Me._chkPATH_1_2.Location = New System.Drawing.Point(58, 16)
		Me._chkPATH_1_2.Name = "_chkPATH_1_2"
		Me._chkPATH_1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPATH_1_2.Size = New System.Drawing.Size(25, 25)
		Me._chkPATH_1_2.TabIndex = 6
		Me._chkPATH_1_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkPATH_1_2.UseVisualStyleBackColor = False
		'
		'_chkPATH_1_0
		'
		Me._chkPATH_1_0.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkPATH_1_0.BackColor = System.Drawing.Color.Silver
		Me._chkPATH_1_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPATH_1_0.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPATH_1_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPATH_1.SetIndex(Me._chkPATH_1_0, CType(0, Short))
		Me._chkPATH_1_0.Location = New System.Drawing.Point(8, 16)
		Me._chkPATH_1_0.Name = "_chkPATH_1_0"
		Me._chkPATH_1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPATH_1_0.Size = New System.Drawing.Size(25, 25)
		Me._chkPATH_1_0.TabIndex = 5
		Me._chkPATH_1_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkPATH_1_0.UseVisualStyleBackColor = False
		'
		'_fraManning_0
		'
		Me._fraManning_0.BackColor = System.Drawing.SystemColors.Control
		Me._fraManning_0.Controls.Add(Me._cmdSetCurveValues_0)
		Me._fraManning_0.Controls.Add(Me._cmdSetManningValues_0)
		Me._fraManning_0.Controls.Add(Me._chkIndividualCurve_0)
		Me._fraManning_0.Controls.Add(Me._txtManningH_MAX_0)
		Me._fraManning_0.Controls.Add(Me._chkManningENABLED_0)
		Me._fraManning_0.Controls.Add(Me._lblManningH_MAX_0)
		Me._fraManning_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraManning_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraManning.SetIndex(Me._fraManning_0, CType(0, Short))
		Me._fraManning_0.Location = New System.Drawing.Point(16, 303)
		Me._fraManning_0.Name = "_fraManning_0"
		Me._fraManning_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraManning_0.Size = New System.Drawing.Size(305, 113)
		Me._fraManning_0.TabIndex = 76
		Me._fraManning_0.TabStop = False
		Me._fraManning_0.Text = "Trockenwetterabfluss"
		'
		'_cmdSetCurveValues_0
		'
		Me._cmdSetCurveValues_0.BackColor = System.Drawing.SystemColors.Control
		Me._cmdSetCurveValues_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdSetCurveValues_0.Enabled = False
		Me._cmdSetCurveValues_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdSetCurveValues_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSetCurveValues.SetIndex(Me._cmdSetCurveValues_0, CType(0, Short))
		Me._cmdSetCurveValues_0.Location = New System.Drawing.Point(216, 16)
		Me._cmdSetCurveValues_0.Name = "_cmdSetCurveValues_0"
		Me._cmdSetCurveValues_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdSetCurveValues_0.Size = New System.Drawing.Size(81, 33)
		Me._cmdSetCurveValues_0.TabIndex = 607
		Me._cmdSetCurveValues_0.Text = "Kurve definieren"
		Me._cmdSetCurveValues_0.UseVisualStyleBackColor = False
		'
		'_cmdSetManningValues_0
		'
		Me._cmdSetManningValues_0.BackColor = System.Drawing.SystemColors.Control
		Me._cmdSetManningValues_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdSetManningValues_0.Enabled = False
		Me._cmdSetManningValues_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdSetManningValues_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSetManningValues.SetIndex(Me._cmdSetManningValues_0, CType(0, Short))
		Me._cmdSetManningValues_0.Location = New System.Drawing.Point(216, 48)
		Me._cmdSetManningValues_0.Name = "_cmdSetManningValues_0"
		Me._cmdSetManningValues_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdSetManningValues_0.Size = New System.Drawing.Size(81, 33)
		Me._cmdSetManningValues_0.TabIndex = 606
		Me._cmdSetManningValues_0.Text = "Werte ändern"
		Me._cmdSetManningValues_0.UseVisualStyleBackColor = False
		'
		'_chkIndividualCurve_0
		'
		Me._chkIndividualCurve_0.BackColor = System.Drawing.SystemColors.Control
		Me._chkIndividualCurve_0.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._chkIndividualCurve_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkIndividualCurve_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkIndividualCurve_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkIndividualCurve.SetIndex(Me._chkIndividualCurve_0, CType(0, Short))
		Me._chkIndividualCurve_0.Location = New System.Drawing.Point(8, 24)
		Me._chkIndividualCurve_0.Name = "_chkIndividualCurve_0"
		Me._chkIndividualCurve_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkIndividualCurve_0.Size = New System.Drawing.Size(201, 33)
		Me._chkIndividualCurve_0.TabIndex = 605
		Me._chkIndividualCurve_0.Text = "Eigene Abflusskurve definieren"
		Me._chkIndividualCurve_0.UseVisualStyleBackColor = False
		'
		'_txtManningH_MAX_0
		'
		Me._txtManningH_MAX_0.AcceptsReturn = True
		Me._txtManningH_MAX_0.BackColor = System.Drawing.SystemColors.Window
		Me._txtManningH_MAX_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtManningH_MAX_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtManningH_MAX_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtManningH_MAX.SetIndex(Me._txtManningH_MAX_0, CType(0, Short))
		Me._txtManningH_MAX_0.Location = New System.Drawing.Point(200, 88)
		Me._txtManningH_MAX_0.MaxLength = 0
		Me._txtManningH_MAX_0.Name = "_txtManningH_MAX_0"
		Me._txtManningH_MAX_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtManningH_MAX_0.Size = New System.Drawing.Size(97, 23)
		Me._txtManningH_MAX_0.TabIndex = 100
		Me._txtManningH_MAX_0.Text = "0"
		'
		'_chkManningENABLED_0
		'
		Me._chkManningENABLED_0.BackColor = System.Drawing.SystemColors.Control
		Me._chkManningENABLED_0.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._chkManningENABLED_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkManningENABLED_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkManningENABLED_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkManningENABLED.SetIndex(Me._chkManningENABLED_0, CType(0, Short))
		Me._chkManningENABLED_0.Location = New System.Drawing.Point(8, 56)
		Me._chkManningENABLED_0.Name = "_chkManningENABLED_0"
		Me._chkManningENABLED_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkManningENABLED_0.Size = New System.Drawing.Size(201, 33)
		Me._chkManningENABLED_0.TabIndex = 77
		Me._chkManningENABLED_0.Text = "Manning-Strickler verwenden"
		Me._chkManningENABLED_0.UseVisualStyleBackColor = False
		'
		'_lblManningH_MAX_0
		'
		Me._lblManningH_MAX_0.BackColor = System.Drawing.SystemColors.Control
		Me._lblManningH_MAX_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblManningH_MAX_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblManningH_MAX_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblManningH_MAX.SetIndex(Me._lblManningH_MAX_0, CType(0, Short))
		Me._lblManningH_MAX_0.Location = New System.Drawing.Point(8, 88)
		Me._lblManningH_MAX_0.Name = "_lblManningH_MAX_0"
		Me._lblManningH_MAX_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblManningH_MAX_0.Size = New System.Drawing.Size(185, 16)
		Me._lblManningH_MAX_0.TabIndex = 101
		Me._lblManningH_MAX_0.Text = "max. Manning Pegel"
		Me._lblManningH_MAX_0.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_fraBasicSettings_0
		'
		Me._fraBasicSettings_0.BackColor = System.Drawing.SystemColors.Control
		Me._fraBasicSettings_0.Controls.Add(Me._txtBURNOUT_0)
		Me._fraBasicSettings_0.Controls.Add(Me._lblBURNOUT_0)
		Me._fraBasicSettings_0.Controls.Add(Me.cmbCalModel1)
		Me._fraBasicSettings_0.Controls.Add(Me._chkSPLINE_CORR_0)
		Me._fraBasicSettings_0.Controls.Add(Me._txtSPLINE_KR_0)
		Me._fraBasicSettings_0.Controls.Add(Me._txtMIDSECTION_KR_0)
		Me._fraBasicSettings_0.Controls.Add(Me._txtMEANSECTION_KR_0)
		Me._fraBasicSettings_0.Controls.Add(Me._txtMEANSECTION_KS_0)
		Me._fraBasicSettings_0.Controls.Add(Me._lblMEANSECTION_KR_0)
		Me._fraBasicSettings_0.Controls.Add(Me._lblSPLINE_CORR_0)
		Me._fraBasicSettings_0.Controls.Add(Me._lblSPLINE_KR_0)
		Me._fraBasicSettings_0.Controls.Add(Me._lblSectionMETHODE_0)
		Me._fraBasicSettings_0.Controls.Add(Me._lblMIDSECTION_KR_0)
		Me._fraBasicSettings_0.Controls.Add(Me._lblMEANSECTION_KS_0)
		Me._fraBasicSettings_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraBasicSettings_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraBasicSettings.SetIndex(Me._fraBasicSettings_0, CType(0, Short))
		Me._fraBasicSettings_0.Location = New System.Drawing.Point(327, 303)
		Me._fraBasicSettings_0.Name = "_fraBasicSettings_0"
		Me._fraBasicSettings_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraBasicSettings_0.Size = New System.Drawing.Size(305, 127)
		Me._fraBasicSettings_0.TabIndex = 78
		Me._fraBasicSettings_0.TabStop = False
		Me._fraBasicSettings_0.Text = "Grundeinstellungen"
		'
		'_txtBURNOUT_0
		'
		Me._txtBURNOUT_0.AcceptsReturn = True
	End Sub
#End Region
End Class
