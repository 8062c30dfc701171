Partial Friend Class frmSectionsConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponentPart3()
		Me._txtBURNOUT_0.BackColor = System.Drawing.SystemColors.Window
		Me._txtBURNOUT_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtBURNOUT_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtBURNOUT_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtBURNOUT.SetIndex(Me._txtBURNOUT_0, CType(0, Short))
		Me._txtBURNOUT_0.Location = New System.Drawing.Point(184, 62)
		Me._txtBURNOUT_0.MaxLength = 0
		Me._txtBURNOUT_0.Name = "_txtBURNOUT_0"
		Me._txtBURNOUT_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtBURNOUT_0.Size = New System.Drawing.Size(113, 23)
		Me._txtBURNOUT_0.TabIndex = 405
		Me._txtBURNOUT_0.Text = "0"
		Me._lblBURNOUT_0.BackColor = System.Drawing.SystemColors.Control
		Me._lblBURNOUT_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblBURNOUT_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblBURNOUT_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblBURNOUT.SetIndex(Me._lblBURNOUT_0, CType(0, Short))
		Me._lblBURNOUT_0.Location = New System.Drawing.Point(8, 62)
		Me._lblBURNOUT_0.Name = "_lblBURNOUT_0"
		Me._lblBURNOUT_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblBURNOUT_0.Size = New System.Drawing.Size(169, 17)
		Me._lblBURNOUT_0.TabIndex = 406
		Me._lblBURNOUT_0.Text = "Haltezeit"
		Me._lblBURNOUT_0.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.cmbCalModel1.FormattingEnabled = True
		Me.cmbCalModel1.Items.AddRange(New Object(){"please define", "mid section", "mean section", "smart section"})
		Me.cmbCalModel1.Location = New System.Drawing.Point(184, 14)
		Me.cmbCalModel1.Name = "cmbCalModel1"
		Me.cmbCalModel1.Size = New System.Drawing.Size(113, 24)
		Me.cmbCalModel1.TabIndex = 408
		Me._chkSPLINE_CORR_0.BackColor = System.Drawing.SystemColors.Control
		Me._chkSPLINE_CORR_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkSPLINE_CORR_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkSPLINE_CORR_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSPLINE_CORR.SetIndex(Me._chkSPLINE_CORR_0, CType(0, Short))
		Me._chkSPLINE_CORR_0.Location = New System.Drawing.Point(184, 136)
		Me._chkSPLINE_CORR_0.Name = "_chkSPLINE_CORR_0"
		Me._chkSPLINE_CORR_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkSPLINE_CORR_0.Size = New System.Drawing.Size(25, 17)
		Me._chkSPLINE_CORR_0.TabIndex = 96
		Me._chkSPLINE_CORR_0.UseVisualStyleBackColor = False
		Me._chkSPLINE_CORR_0.Visible = False
		Me._txtSPLINE_KR_0.AcceptsReturn = True
		Me._txtSPLINE_KR_0.BackColor = System.Drawing.SystemColors.Window
		Me._txtSPLINE_KR_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtSPLINE_KR_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtSPLINE_KR_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSPLINE_KR.SetIndex(Me._txtSPLINE_KR_0, CType(0, Short))
		Me._txtSPLINE_KR_0.Location = New System.Drawing.Point(184, 112)
		Me._txtSPLINE_KR_0.MaxLength = 0
		Me._txtSPLINE_KR_0.Name = "_txtSPLINE_KR_0"
		Me._txtSPLINE_KR_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtSPLINE_KR_0.Size = New System.Drawing.Size(113, 23)
		Me._txtSPLINE_KR_0.TabIndex = 94
		Me._txtSPLINE_KR_0.Text = "0.1"
		Me._txtSPLINE_KR_0.Visible = False
		Me._txtMIDSECTION_KR_0.AcceptsReturn = True
		Me._txtMIDSECTION_KR_0.BackColor = System.Drawing.SystemColors.Window
		Me._txtMIDSECTION_KR_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtMIDSECTION_KR_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtMIDSECTION_KR_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMIDSECTION_KR.SetIndex(Me._txtMIDSECTION_KR_0, CType(0, Short))
		Me._txtMIDSECTION_KR_0.Location = New System.Drawing.Point(184, 40)
		Me._txtMIDSECTION_KR_0.MaxLength = 0
		Me._txtMIDSECTION_KR_0.Name = "_txtMIDSECTION_KR_0"
		Me._txtMIDSECTION_KR_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtMIDSECTION_KR_0.Size = New System.Drawing.Size(113, 23)
		Me._txtMIDSECTION_KR_0.TabIndex = 89
		Me._txtMIDSECTION_KR_0.Text = "0.6"
		Me._txtMEANSECTION_KR_0.AcceptsReturn = True
		Me._txtMEANSECTION_KR_0.BackColor = System.Drawing.SystemColors.Window
		Me._txtMEANSECTION_KR_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtMEANSECTION_KR_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtMEANSECTION_KR_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMEANSECTION_KR.SetIndex(Me._txtMEANSECTION_KR_0, CType(0, Short))
		Me._txtMEANSECTION_KR_0.Location = New System.Drawing.Point(184, 88)
		Me._txtMEANSECTION_KR_0.MaxLength = 0
		Me._txtMEANSECTION_KR_0.Name = "_txtMEANSECTION_KR_0"
		Me._txtMEANSECTION_KR_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtMEANSECTION_KR_0.Size = New System.Drawing.Size(113, 23)
		Me._txtMEANSECTION_KR_0.TabIndex = 91
		Me._txtMEANSECTION_KR_0.Text = "0.8"
		Me._txtMEANSECTION_KR_0.Visible = False
		Me._txtMEANSECTION_KS_0.AcceptsReturn = True
		Me._txtMEANSECTION_KS_0.BackColor = System.Drawing.SystemColors.Window
		Me._txtMEANSECTION_KS_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtMEANSECTION_KS_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtMEANSECTION_KS_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMEANSECTION_KS.SetIndex(Me._txtMEANSECTION_KS_0, CType(0, Short))
		Me._txtMEANSECTION_KS_0.Location = New System.Drawing.Point(184, 64)
		Me._txtMEANSECTION_KS_0.MaxLength = 0
		Me._txtMEANSECTION_KS_0.Name = "_txtMEANSECTION_KS_0"
		Me._txtMEANSECTION_KS_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtMEANSECTION_KS_0.Size = New System.Drawing.Size(113, 23)
		Me._txtMEANSECTION_KS_0.TabIndex = 92
		Me._txtMEANSECTION_KS_0.Text = "0.1"
		Me._txtMEANSECTION_KS_0.Visible = False
		Me._lblMEANSECTION_KR_0.BackColor = System.Drawing.SystemColors.Control
		Me._lblMEANSECTION_KR_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblMEANSECTION_KR_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblMEANSECTION_KR_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMEANSECTION_KR.SetIndex(Me._lblMEANSECTION_KR_0, CType(0, Short))
		Me._lblMEANSECTION_KR_0.Location = New System.Drawing.Point(8, 88)
		Me._lblMEANSECTION_KR_0.Name = "_lblMEANSECTION_KR_0"
		Me._lblMEANSECTION_KR_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblMEANSECTION_KR_0.Size = New System.Drawing.Size(169, 24)
		Me._lblMEANSECTION_KR_0.TabIndex = 407
		Me._lblMEANSECTION_KR_0.Text = "Wichtungsfaktor KB"
		Me._lblMEANSECTION_KR_0.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblMEANSECTION_KR_0.Visible = False
		Me._lblSPLINE_CORR_0.BackColor = System.Drawing.SystemColors.Control
		Me._lblSPLINE_CORR_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSPLINE_CORR_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSPLINE_CORR_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSPLINE_CORR.SetIndex(Me._lblSPLINE_CORR_0, CType(0, Short))
		Me._lblSPLINE_CORR_0.Location = New System.Drawing.Point(8, 136)
		Me._lblSPLINE_CORR_0.Name = "_lblSPLINE_CORR_0"
		Me._lblSPLINE_CORR_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSPLINE_CORR_0.Size = New System.Drawing.Size(169, 25)
		Me._lblSPLINE_CORR_0.TabIndex = 102
		Me._lblSPLINE_CORR_0.Text = "dynamische Splinekorrektur"
		Me._lblSPLINE_CORR_0.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblSPLINE_CORR_0.Visible = False
		Me._lblSPLINE_KR_0.BackColor = System.Drawing.SystemColors.Control
		Me._lblSPLINE_KR_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSPLINE_KR_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSPLINE_KR_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSPLINE_KR.SetIndex(Me._lblSPLINE_KR_0, CType(0, Short))
		Me._lblSPLINE_KR_0.Location = New System.Drawing.Point(8, 112)
		Me._lblSPLINE_KR_0.Name = "_lblSPLINE_KR_0"
		Me._lblSPLINE_KR_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSPLINE_KR_0.Size = New System.Drawing.Size(169, 24)
		Me._lblSPLINE_KR_0.TabIndex = 95
		Me._lblSPLINE_KR_0.Text = "Spline KR"
		Me._lblSPLINE_KR_0.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblSPLINE_KR_0.Visible = False
		Me._lblSectionMETHODE_0.BackColor = System.Drawing.SystemColors.Control
		Me._lblSectionMETHODE_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSectionMETHODE_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSectionMETHODE_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSectionMETHODE.SetIndex(Me._lblSectionMETHODE_0, CType(0, Short))
		Me._lblSectionMETHODE_0.Location = New System.Drawing.Point(8, 16)
		Me._lblSectionMETHODE_0.Name = "_lblSectionMETHODE_0"
		Me._lblSectionMETHODE_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSectionMETHODE_0.Size = New System.Drawing.Size(169, 25)
		Me._lblSectionMETHODE_0.TabIndex = 79
		Me._lblSectionMETHODE_0.Text = "Berechnungsmethode"
		Me._lblSectionMETHODE_0.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblMIDSECTION_KR_0.BackColor = System.Drawing.SystemColors.Control
		Me._lblMIDSECTION_KR_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblMIDSECTION_KR_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblMIDSECTION_KR_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMIDSECTION_KR.SetIndex(Me._lblMIDSECTION_KR_0, CType(0, Short))
		Me._lblMIDSECTION_KR_0.Location = New System.Drawing.Point(8, 40)
		Me._lblMIDSECTION_KR_0.Name = "_lblMIDSECTION_KR_0"
		Me._lblMIDSECTION_KR_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblMIDSECTION_KR_0.Size = New System.Drawing.Size(169, 24)
		Me._lblMIDSECTION_KR_0.TabIndex = 90
		Me._lblMIDSECTION_KR_0.Text = "Rauhigkeitsfaktor K"
		Me._lblMIDSECTION_KR_0.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblMEANSECTION_KS_0.BackColor = System.Drawing.SystemColors.Control
		Me._lblMEANSECTION_KS_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblMEANSECTION_KS_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblMEANSECTION_KS_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMEANSECTION_KS.SetIndex(Me._lblMEANSECTION_KS_0, CType(0, Short))
		Me._lblMEANSECTION_KS_0.Location = New System.Drawing.Point(8, 64)
		Me._lblMEANSECTION_KS_0.Name = "_lblMEANSECTION_KS_0"
		Me._lblMEANSECTION_KS_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblMEANSECTION_KS_0.Size = New System.Drawing.Size(169, 24)
		Me._lblMEANSECTION_KS_0.TabIndex = 93
		Me._lblMEANSECTION_KS_0.Text = "Wichtungsfaktor KS"
		Me._lblMEANSECTION_KS_0.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblMEANSECTION_KS_0.Visible = False
		Me._fraBasicParameters_0.BackColor = System.Drawing.SystemColors.Control
		Me._fraBasicParameters_0.Controls.Add(Me.cmbDampTYP1)
		Me._fraBasicParameters_0.Controls.Add(Me._txtMIN_GOOD_PATH_0)
		Me._fraBasicParameters_0.Controls.Add(Me._chkPATHSUBSTITUTION_0)
		Me._fraBasicParameters_0.Controls.Add(Me._txtPIPE_SWITCH_OFF_0)
		Me._fraBasicParameters_0.Controls.Add(Me._txtDamp_TIME_0)
		Me._fraBasicParameters_0.Controls.Add(Me._txtTEMP_OFFSET_0)
		Me._fraBasicParameters_0.Controls.Add(Me._txtLOWLEVELCUTOFF_0)
		Me._fraBasicParameters_0.Controls.Add(Me._txtLOWFLOWCUTOFF_0)
		Me._fraBasicParameters_0.Controls.Add(Me._txtP_SENSOR_0)
		Me._fraBasicParameters_0.Controls.Add(Me._lblMIN_GOOD_PATH_0)
		Me._fraBasicParameters_0.Controls.Add(Me._lblPIPE_SWITCH_OFF_0)
		Me._fraBasicParameters_0.Controls.Add(Me._lblDamp_TIME_0)
		Me._fraBasicParameters_0.Controls.Add(Me._lblDampTYP_0)
		Me._fraBasicParameters_0.Controls.Add(Me._lblTEMP_OFFSET_0)
		Me._fraBasicParameters_0.Controls.Add(Me._lblLOWLEVELCUTOFF_0)
		Me._fraBasicParameters_0.Controls.Add(Me._lblLOWFLOWCUTOFF_0)
		Me._fraBasicParameters_0.Controls.Add(Me._lblP_SENSOR_0)
		Me._fraBasicParameters_0.Controls.Add(Me._lblPATHSUBSTITUTION_0)
		Me._fraBasicParameters_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraBasicParameters_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraBasicParameters.SetIndex(Me._fraBasicParameters_0, CType(0, Short))
		Me._fraBasicParameters_0.Location = New System.Drawing.Point(647, 162)
		Me._fraBasicParameters_0.Name = "_fraBasicParameters_0"
		Me._fraBasicParameters_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraBasicParameters_0.Size = New System.Drawing.Size(305, 293)
		Me._fraBasicParameters_0.TabIndex = 80
		Me._fraBasicParameters_0.TabStop = False
		Me._fraBasicParameters_0.Text = "Basisparameter"
		Me.cmbDampTYP1.FormattingEnabled = True
		Me.cmbDampTYP1.Items.AddRange(New Object(){"none", "standard", "smart"})
		Me.cmbDampTYP1.Location = New System.Drawing.Point(200, 138)
		Me.cmbDampTYP1.Name = "cmbDampTYP1"
		Me.cmbDampTYP1.Size = New System.Drawing.Size(97, 24)
		Me.cmbDampTYP1.TabIndex = 591
		Me._txtMIN_GOOD_PATH_0.AcceptsReturn = True
		Me._txtMIN_GOOD_PATH_0.BackColor = System.Drawing.SystemColors.Window
		Me._txtMIN_GOOD_PATH_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtMIN_GOOD_PATH_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtMIN_GOOD_PATH_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMIN_GOOD_PATH.SetIndex(Me._txtMIN_GOOD_PATH_0, CType(0, Short))
		Me._txtMIN_GOOD_PATH_0.Location = New System.Drawing.Point(200, 250)
		Me._txtMIN_GOOD_PATH_0.MaxLength = 0
		Me._txtMIN_GOOD_PATH_0.Name = "_txtMIN_GOOD_PATH_0"
		Me._txtMIN_GOOD_PATH_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtMIN_GOOD_PATH_0.Size = New System.Drawing.Size(97, 23)
		Me._txtMIN_GOOD_PATH_0.TabIndex = 589
		Me._txtMIN_GOOD_PATH_0.Text = "0"
		Me._chkPATHSUBSTITUTION_0.BackColor = System.Drawing.SystemColors.Control
		Me._chkPATHSUBSTITUTION_0.Checked = True
		Me._chkPATHSUBSTITUTION_0.CheckState = System.Windows.Forms.CheckState.Checked
		Me._chkPATHSUBSTITUTION_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPATHSUBSTITUTION_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPATHSUBSTITUTION_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPATHSUBSTITUTION.SetIndex(Me._chkPATHSUBSTITUTION_0, CType(0, Short))
		Me._chkPATHSUBSTITUTION_0.Location = New System.Drawing.Point(200, 222)
		Me._chkPATHSUBSTITUTION_0.Name = "_chkPATHSUBSTITUTION_0"
		Me._chkPATHSUBSTITUTION_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPATHSUBSTITUTION_0.Size = New System.Drawing.Size(25, 17)
		Me._chkPATHSUBSTITUTION_0.TabIndex = 416
		Me._chkPATHSUBSTITUTION_0.UseVisualStyleBackColor = False
		Me._txtPIPE_SWITCH_OFF_0.AcceptsReturn = True
		Me._txtPIPE_SWITCH_OFF_0.BackColor = System.Drawing.SystemColors.Window
		Me._txtPIPE_SWITCH_OFF_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPIPE_SWITCH_OFF_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPIPE_SWITCH_OFF_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPIPE_SWITCH_OFF.SetIndex(Me._txtPIPE_SWITCH_OFF_0, CType(0, Short))
		Me._txtPIPE_SWITCH_OFF_0.Location = New System.Drawing.Point(200, 191)
		Me._txtPIPE_SWITCH_OFF_0.MaxLength = 0
		Me._txtPIPE_SWITCH_OFF_0.Name = "_txtPIPE_SWITCH_OFF_0"
		Me._txtPIPE_SWITCH_OFF_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPIPE_SWITCH_OFF_0.Size = New System.Drawing.Size(97, 23)
		Me._txtPIPE_SWITCH_OFF_0.TabIndex = 415
		Me._txtPIPE_SWITCH_OFF_0.Text = "0.98"
		Me._txtDamp_TIME_0.AcceptsReturn = True
		Me._txtDamp_TIME_0.BackColor = System.Drawing.SystemColors.Window
		Me._txtDamp_TIME_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDamp_TIME_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDamp_TIME_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDamp_TIME.SetIndex(Me._txtDamp_TIME_0, CType(0, Short))
		Me._txtDamp_TIME_0.Location = New System.Drawing.Point(200, 163)
		Me._txtDamp_TIME_0.MaxLength = 0
		Me._txtDamp_TIME_0.Name = "_txtDamp_TIME_0"
		Me._txtDamp_TIME_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtDamp_TIME_0.Size = New System.Drawing.Size(97, 23)
		Me._txtDamp_TIME_0.TabIndex = 98
		Me._txtDamp_TIME_0.Text = "10"
		Me._txtTEMP_OFFSET_0.AcceptsReturn = True
		Me._txtTEMP_OFFSET_0.BackColor = System.Drawing.SystemColors.Window
		Me._txtTEMP_OFFSET_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtTEMP_OFFSET_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtTEMP_OFFSET_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTEMP_OFFSET.SetIndex(Me._txtTEMP_OFFSET_0, CType(0, Short))
		Me._txtTEMP_OFFSET_0.Location = New System.Drawing.Point(200, 112)
		Me._txtTEMP_OFFSET_0.MaxLength = 0
		Me._txtTEMP_OFFSET_0.Name = "_txtTEMP_OFFSET_0"
		Me._txtTEMP_OFFSET_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtTEMP_OFFSET_0.Size = New System.Drawing.Size(97, 23)
		Me._txtTEMP_OFFSET_0.TabIndex = 87
		Me._txtTEMP_OFFSET_0.Text = "0"
		Me._txtLOWLEVELCUTOFF_0.AcceptsReturn = True
		Me._txtLOWLEVELCUTOFF_0.BackColor = System.Drawing.SystemColors.Window
		Me._txtLOWLEVELCUTOFF_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtLOWLEVELCUTOFF_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtLOWLEVELCUTOFF_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtLOWLEVELCUTOFF.SetIndex(Me._txtLOWLEVELCUTOFF_0, CType(0, Short))
		Me._txtLOWLEVELCUTOFF_0.Location = New System.Drawing.Point(200, 84)
		Me._txtLOWLEVELCUTOFF_0.MaxLength = 0
		Me._txtLOWLEVELCUTOFF_0.Name = "_txtLOWLEVELCUTOFF_0"
		Me._txtLOWLEVELCUTOFF_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtLOWLEVELCUTOFF_0.Size = New System.Drawing.Size(97, 23)
		Me._txtLOWLEVELCUTOFF_0.TabIndex = 85
		Me._txtLOWLEVELCUTOFF_0.Text = "0"
		Me._txtLOWFLOWCUTOFF_0.AcceptsReturn = True
		Me._txtLOWFLOWCUTOFF_0.BackColor = System.Drawing.SystemColors.Window
		Me._txtLOWFLOWCUTOFF_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtLOWFLOWCUTOFF_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtLOWFLOWCUTOFF_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtLOWFLOWCUTOFF.SetIndex(Me._txtLOWFLOWCUTOFF_0, CType(0, Short))
		Me._txtLOWFLOWCUTOFF_0.Location = New System.Drawing.Point(200, 43)
		Me._txtLOWFLOWCUTOFF_0.MaxLength = 0
		Me._txtLOWFLOWCUTOFF_0.Name = "_txtLOWFLOWCUTOFF_0"
		Me._txtLOWFLOWCUTOFF_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtLOWFLOWCUTOFF_0.Size = New System.Drawing.Size(97, 23)
		Me._txtLOWFLOWCUTOFF_0.TabIndex = 83
		Me._txtLOWFLOWCUTOFF_0.Text = "0"
		Me._txtP_SENSOR_0.AcceptsReturn = True
		Me._txtP_SENSOR_0.BackColor = System.Drawing.SystemColors.Window
		Me._txtP_SENSOR_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtP_SENSOR_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtP_SENSOR_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtP_SENSOR.SetIndex(Me._txtP_SENSOR_0, CType(0, Short))
		Me._txtP_SENSOR_0.Location = New System.Drawing.Point(200, 13)
		Me._txtP_SENSOR_0.MaxLength = 0
		Me._txtP_SENSOR_0.Name = "_txtP_SENSOR_0"
		Me._txtP_SENSOR_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtP_SENSOR_0.Size = New System.Drawing.Size(97, 23)
		Me._txtP_SENSOR_0.TabIndex = 81
		Me._txtP_SENSOR_0.Text = "0.02"
		Me._lblMIN_GOOD_PATH_0.BackColor = System.Drawing.SystemColors.Control
		Me._lblMIN_GOOD_PATH_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblMIN_GOOD_PATH_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblMIN_GOOD_PATH_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMIN_GOOD_PATH.SetIndex(Me._lblMIN_GOOD_PATH_0, CType(0, Short))
		Me._lblMIN_GOOD_PATH_0.Location = New System.Drawing.Point(6, 250)
		Me._lblMIN_GOOD_PATH_0.Name = "_lblMIN_GOOD_PATH_0"
		Me._lblMIN_GOOD_PATH_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblMIN_GOOD_PATH_0.Size = New System.Drawing.Size(187, 35)
		Me._lblMIN_GOOD_PATH_0.TabIndex = 590
		Me._lblMIN_GOOD_PATH_0.Text = "Mindestzahl funkt. Pfade"
		Me._lblMIN_GOOD_PATH_0.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblPIPE_SWITCH_OFF_0.BackColor = System.Drawing.SystemColors.Control
		Me._lblPIPE_SWITCH_OFF_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPIPE_SWITCH_OFF_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPIPE_SWITCH_OFF_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPIPE_SWITCH_OFF.SetIndex(Me._lblPIPE_SWITCH_OFF_0, CType(0, Short))
		Me._lblPIPE_SWITCH_OFF_0.Location = New System.Drawing.Point(16, 194)
		Me._lblPIPE_SWITCH_OFF_0.Name = "_lblPIPE_SWITCH_OFF_0"
		Me._lblPIPE_SWITCH_OFF_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPIPE_SWITCH_OFF_0.Size = New System.Drawing.Size(177, 24)
		Me._lblPIPE_SWITCH_OFF_0.TabIndex = 417
		Me._lblPIPE_SWITCH_OFF_0.Text = "Pegelmaximum"
		Me._lblPIPE_SWITCH_OFF_0.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblDamp_TIME_0.BackColor = System.Drawing.SystemColors.Control
		Me._lblDamp_TIME_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDamp_TIME_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDamp_TIME_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDamp_TIME.SetIndex(Me._lblDamp_TIME_0, CType(0, Short))
		Me._lblDamp_TIME_0.Location = New System.Drawing.Point(8, 166)
		Me._lblDamp_TIME_0.Name = "_lblDamp_TIME_0"
		Me._lblDamp_TIME_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDamp_TIME_0.Size = New System.Drawing.Size(185, 25)
		Me._lblDamp_TIME_0.TabIndex = 99
		Me._lblDamp_TIME_0.Text = "Dämpfungszeit [s]"
		Me._lblDamp_TIME_0.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblDampTYP_0.BackColor = System.Drawing.SystemColors.Control
		Me._lblDampTYP_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDampTYP_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDampTYP_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDampTYP.SetIndex(Me._lblDampTYP_0, CType(0, Short))
		Me._lblDampTYP_0.Location = New System.Drawing.Point(8, 141)
		Me._lblDampTYP_0.Name = "_lblDampTYP_0"
		Me._lblDampTYP_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDampTYP_0.Size = New System.Drawing.Size(185, 25)
		Me._lblDampTYP_0.TabIndex = 97
		Me._lblDampTYP_0.Text = "Dämpfung"
		Me._lblDampTYP_0.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblTEMP_OFFSET_0.BackColor = System.Drawing.SystemColors.Control
		Me._lblTEMP_OFFSET_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblTEMP_OFFSET_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblTEMP_OFFSET_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTEMP_OFFSET.SetIndex(Me._lblTEMP_OFFSET_0, CType(0, Short))
		Me._lblTEMP_OFFSET_0.Location = New System.Drawing.Point(8, 116)
		Me._lblTEMP_OFFSET_0.Name = "_lblTEMP_OFFSET_0"
		Me._lblTEMP_OFFSET_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblTEMP_OFFSET_0.Size = New System.Drawing.Size(185, 19)
		Me._lblTEMP_OFFSET_0.TabIndex = 88
		Me._lblTEMP_OFFSET_0.Text = "Temperaturoffset"
		Me._lblTEMP_OFFSET_0.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblLOWLEVELCUTOFF_0.BackColor = System.Drawing.SystemColors.Control
		Me._lblLOWLEVELCUTOFF_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLOWLEVELCUTOFF_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblLOWLEVELCUTOFF_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLOWLEVELCUTOFF.SetIndex(Me._lblLOWLEVELCUTOFF_0, CType(0, Short))
		Me._lblLOWLEVELCUTOFF_0.Location = New System.Drawing.Point(8, 87)
		Me._lblLOWLEVELCUTOFF_0.Name = "_lblLOWLEVELCUTOFF_0"
		Me._lblLOWLEVELCUTOFF_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblLOWLEVELCUTOFF_0.Size = New System.Drawing.Size(185, 22)
		Me._lblLOWLEVELCUTOFF_0.TabIndex = 86
		Me._lblLOWLEVELCUTOFF_0.Text = "Pegelunterdrückung"
		Me._lblLOWLEVELCUTOFF_0.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblLOWFLOWCUTOFF_0.BackColor = System.Drawing.SystemColors.Control
		Me._lblLOWFLOWCUTOFF_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLOWFLOWCUTOFF_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblLOWFLOWCUTOFF_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLOWFLOWCUTOFF.SetIndex(Me._lblLOWFLOWCUTOFF_0, CType(0, Short))
		Me._lblLOWFLOWCUTOFF_0.Location = New System.Drawing.Point(6, 43)
		Me._lblLOWFLOWCUTOFF_0.Name = "_lblLOWFLOWCUTOFF_0"
		Me._lblLOWFLOWCUTOFF_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblLOWFLOWCUTOFF_0.Size = New System.Drawing.Size(187, 33)
		Me._lblLOWFLOWCUTOFF_0.TabIndex = 84
		Me._lblLOWFLOWCUTOFF_0.Text = "Schleichmengen- unterdrückung" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
		Me._lblLOWFLOWCUTOFF_0.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblP_SENSOR_0.BackColor = System.Drawing.SystemColors.Control
		Me._lblP_SENSOR_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblP_SENSOR_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblP_SENSOR_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblP_SENSOR.SetIndex(Me._lblP_SENSOR_0, CType(0, Short))
		Me._lblP_SENSOR_0.Location = New System.Drawing.Point(6, 16)
		Me._lblP_SENSOR_0.Name = "_lblP_SENSOR_0"
		Me._lblP_SENSOR_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblP_SENSOR_0.Size = New System.Drawing.Size(188, 24)
		Me._lblP_SENSOR_0.TabIndex = 82
		Me._lblP_SENSOR_0.Text = "minimale Sensorüberdeckung"
		Me._lblP_SENSOR_0.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblPATHSUBSTITUTION_0.BackColor = System.Drawing.SystemColors.Control
		Me._lblPATHSUBSTITUTION_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPATHSUBSTITUTION_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPATHSUBSTITUTION_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPATHSUBSTITUTION.SetIndex(Me._lblPATHSUBSTITUTION_0, CType(0, Short))
		Me._lblPATHSUBSTITUTION_0.Location = New System.Drawing.Point(16, 222)
		Me._lblPATHSUBSTITUTION_0.Name = "_lblPATHSUBSTITUTION_0"
		Me._lblPATHSUBSTITUTION_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPATHSUBSTITUTION_0.Size = New System.Drawing.Size(177, 17)
		Me._lblPATHSUBSTITUTION_0.TabIndex = 418
		Me._lblPATHSUBSTITUTION_0.Text = "Pfadsubstitution anwenden"
		Me._lblPATHSUBSTITUTION_0.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._tabIO_0.Controls.Add(Me.__tabIO_0_TabPage0)
		Me._tabIO_0.Controls.Add(Me.__tabIO_0_TabPage1)
		Me._tabIO_0.Controls.Add(Me.__tabIO_0_TabPage2)
		Me._tabIO_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.tabIO.SetIndex(Me._tabIO_0, CType(0, Short))
		Me._tabIO_0.ItemSize = New System.Drawing.Size(42, 15)
		Me._tabIO_0.Location = New System.Drawing.Point(10, 50)
		Me._tabIO_0.Name = "_tabIO_0"
		Me._tabIO_0.SelectedIndex = 0
		Me._tabIO_0.Size = New System.Drawing.Size(407, 107)
		Me._tabIO_0.TabIndex = 104
		Me.__tabIO_0_TabPage0.Controls.Add(Me._fraInpIOSelect_0)
		Me.__tabIO_0_TabPage0.Location = New System.Drawing.Point(4, 19)
		Me.__tabIO_0_TabPage0.Name = "__tabIO_0_TabPage0"
		Me.__tabIO_0_TabPage0.Size = New System.Drawing.Size(399, 84)
		Me.__tabIO_0_TabPage0.TabIndex = 0
		Me.__tabIO_0_TabPage0.Text = "Eingänge"
		Me._fraInpIOSelect_0.BackColor = System.Drawing.SystemColors.Control
		Me._fraInpIOSelect_0.Controls.Add(Me._cmdShowInpParam_0)
		Me._fraInpIOSelect_0.Controls.Add(Me._chkINP_1_31)
		Me._fraInpIOSelect_0.Controls.Add(Me._chkINP_1_30)
		Me._fraInpIOSelect_0.Controls.Add(Me._chkINP_1_29)
		Me._fraInpIOSelect_0.Controls.Add(Me._chkINP_1_28)
		Me._fraInpIOSelect_0.Controls.Add(Me._chkINP_1_27)
		Me._fraInpIOSelect_0.Controls.Add(Me._chkINP_1_26)
		Me._fraInpIOSelect_0.Controls.Add(Me._chkINP_1_25)
		Me._fraInpIOSelect_0.Controls.Add(Me._chkINP_1_24)
		Me._fraInpIOSelect_0.Controls.Add(Me._chkINP_1_23)
		Me._fraInpIOSelect_0.Controls.Add(Me._chkINP_1_22)
		Me._fraInpIOSelect_0.Controls.Add(Me._chkINP_1_21)
		Me._fraInpIOSelect_0.Controls.Add(Me._chkINP_1_20)
		Me._fraInpIOSelect_0.Controls.Add(Me._chkINP_1_19)
		Me._fraInpIOSelect_0.Controls.Add(Me._chkINP_1_18)
		Me._fraInpIOSelect_0.Controls.Add(Me._chkINP_1_17)
		Me._fraInpIOSelect_0.Controls.Add(Me._chkINP_1_16)
		Me._fraInpIOSelect_0.Controls.Add(Me._chkINP_1_15)
		Me._fraInpIOSelect_0.Controls.Add(Me._chkINP_1_14)
		Me._fraInpIOSelect_0.Controls.Add(Me._chkINP_1_13)
		Me._fraInpIOSelect_0.Controls.Add(Me._chkINP_1_12)
		Me._fraInpIOSelect_0.Controls.Add(Me._chkINP_1_11)
		Me._fraInpIOSelect_0.Controls.Add(Me._chkINP_1_10)
		Me._fraInpIOSelect_0.Controls.Add(Me._chkINP_1_9)
		Me._fraInpIOSelect_0.Controls.Add(Me._chkINP_1_8)
		Me._fraInpIOSelect_0.Controls.Add(Me._chkINP_1_7)
		Me._fraInpIOSelect_0.Controls.Add(Me._chkINP_1_6)
		Me._fraInpIOSelect_0.Controls.Add(Me._chkINP_1_5)
		Me._fraInpIOSelect_0.Controls.Add(Me._chkINP_1_4)
		Me._fraInpIOSelect_0.Controls.Add(Me._chkINP_1_3)
		Me._fraInpIOSelect_0.Controls.Add(Me._chkINP_1_2)
		Me._fraInpIOSelect_0.Controls.Add(Me._chkINP_1_1)
		Me._fraInpIOSelect_0.Controls.Add(Me._chkINP_1_0)
		Me._fraInpIOSelect_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
		Me._fraInpIOSelect_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraInpIOSelect.SetIndex(Me._fraInpIOSelect_0, CType(0, Short))
		Me._fraInpIOSelect_0.Location = New System.Drawing.Point(8, 9)
		Me._fraInpIOSelect_0.Name = "_fraInpIOSelect_0"
		Me._fraInpIOSelect_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraInpIOSelect_0.Size = New System.Drawing.Size(381, 65)
		Me._fraInpIOSelect_0.TabIndex = 1
		Me._fraInpIOSelect_0.TabStop = False
		Me._fraInpIOSelect_0.Text = "I/O - Eingangaktivierung"
		Me._cmdShowInpParam_0.BackColor = System.Drawing.SystemColors.Control
		Me._cmdShowInpParam_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdShowInpParam_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdShowInpParam_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdShowInpParam.SetIndex(Me._cmdShowInpParam_0, CType(0, Short))
		Me._cmdShowInpParam_0.Location = New System.Drawing.Point(180, 16)
		Me._cmdShowInpParam_0.Name = "_cmdShowInpParam_0"
		Me._cmdShowInpParam_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdShowInpParam_0.Size = New System.Drawing.Size(193, 41)
		Me._cmdShowInpParam_0.TabIndex = 138
		Me._cmdShowInpParam_0.Text = "Eingangsparameter anzeigen"
		Me._cmdShowInpParam_0.UseVisualStyleBackColor = False
		Me._chkINP_1_31.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_1_31.BackColor = System.Drawing.Color.Silver
		Me._chkINP_1_31.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_1_31.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_1_31.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_1.SetIndex(Me._chkINP_1_31, CType(31, Short))
		Me._chkINP_1_31.Location = New System.Drawing.Point(411, 40)
		Me._chkINP_1_31.Name = "_chkINP_1_31"
		Me._chkINP_1_31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_1_31.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_1_31.TabIndex = 137
		Me._chkINP_1_31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_1_31.UseVisualStyleBackColor = False
		Me._chkINP_1_30.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_1_30.BackColor = System.Drawing.Color.Silver
		Me._chkINP_1_30.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_1_30.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_1_30.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_1.SetIndex(Me._chkINP_1_30, CType(30, Short))
		Me._chkINP_1_30.Location = New System.Drawing.Point(385, 40)
		Me._chkINP_1_30.Name = "_chkINP_1_30"
		Me._chkINP_1_30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_1_30.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_1_30.TabIndex = 136
		Me._chkINP_1_30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_1_30.UseVisualStyleBackColor = False
		Me._chkINP_1_29.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_1_29.BackColor = System.Drawing.Color.Silver
		Me._chkINP_1_29.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_1_29.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_1_29.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_1.SetIndex(Me._chkINP_1_29, CType(29, Short))
		Me._chkINP_1_29.Location = New System.Drawing.Point(358, 40)
		Me._chkINP_1_29.Name = "_chkINP_1_29"
		Me._chkINP_1_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_1_29.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_1_29.TabIndex = 135
		Me._chkINP_1_29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_1_29.UseVisualStyleBackColor = False
		Me._chkINP_1_28.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_1_28.BackColor = System.Drawing.Color.Silver
		Me._chkINP_1_28.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_1_28.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_1_28.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_1.SetIndex(Me._chkINP_1_28, CType(28, Short))
		Me._chkINP_1_28.Location = New System.Drawing.Point(331, 40)
		Me._chkINP_1_28.Name = "_chkINP_1_28"
		Me._chkINP_1_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_1_28.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_1_28.TabIndex = 134
		Me._chkINP_1_28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_1_28.UseVisualStyleBackColor = False
		Me._chkINP_1_27.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_1_27.BackColor = System.Drawing.Color.Silver
		Me._chkINP_1_27.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_1_27.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_1_27.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_1.SetIndex(Me._chkINP_1_27, CType(27, Short))
		Me._chkINP_1_27.Location = New System.Drawing.Point(305, 40)
		Me._chkINP_1_27.Name = "_chkINP_1_27"
		Me._chkINP_1_27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_1_27.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_1_27.TabIndex = 133
		Me._chkINP_1_27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_1_27.UseVisualStyleBackColor = False
		Me._chkINP_1_26.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_1_26.BackColor = System.Drawing.Color.Silver
		Me._chkINP_1_26.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_1_26.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_1_26.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_1.SetIndex(Me._chkINP_1_26, CType(26, Short))
		Me._chkINP_1_26.Location = New System.Drawing.Point(279, 40)
		Me._chkINP_1_26.Name = "_chkINP_1_26"
		Me._chkINP_1_26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_1_26.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_1_26.TabIndex = 132
		Me._chkINP_1_26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_1_26.UseVisualStyleBackColor = False
		Me._chkINP_1_25.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_1_25.BackColor = System.Drawing.Color.Silver
		Me._chkINP_1_25.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_1_25.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_1_25.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_1.SetIndex(Me._chkINP_1_25, CType(25, Short))
		Me._chkINP_1_25.Location = New System.Drawing.Point(252, 40)
		Me._chkINP_1_25.Name = "_chkINP_1_25"
		Me._chkINP_1_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_1_25.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_1_25.TabIndex = 131
		Me._chkINP_1_25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_1_25.UseVisualStyleBackColor = False
		Me._chkINP_1_24.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_1_24.BackColor = System.Drawing.Color.Silver
		Me._chkINP_1_24.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_1_24.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_1_24.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_1.SetIndex(Me._chkINP_1_24, CType(24, Short))
		Me._chkINP_1_24.Location = New System.Drawing.Point(226, 40)
		Me._chkINP_1_24.Name = "_chkINP_1_24"
		Me._chkINP_1_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_1_24.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_1_24.TabIndex = 130
		Me._chkINP_1_24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_1_24.UseVisualStyleBackColor = False
		Me._chkINP_1_23.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_1_23.BackColor = System.Drawing.Color.Silver
		Me._chkINP_1_23.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_1_23.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_1_23.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_1.SetIndex(Me._chkINP_1_23, CType(23, Short))
		Me._chkINP_1_23.Location = New System.Drawing.Point(200, 40)
		Me._chkINP_1_23.Name = "_chkINP_1_23"
		Me._chkINP_1_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_1_23.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_1_23.TabIndex = 129
		Me._chkINP_1_23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_1_23.UseVisualStyleBackColor = False
		Me._chkINP_1_22.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_1_22.BackColor = System.Drawing.Color.Silver
		Me._chkINP_1_22.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_1_22.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_1_22.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_1.SetIndex(Me._chkINP_1_22, CType(22, Short))
		Me._chkINP_1_22.Location = New System.Drawing.Point(174, 40)
		Me._chkINP_1_22.Name = "_chkINP_1_22"
		Me._chkINP_1_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_1_22.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_1_22.TabIndex = 128
		Me._chkINP_1_22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_1_22.UseVisualStyleBackColor = False
		Me._chkINP_1_21.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_1_21.BackColor = System.Drawing.Color.Silver
		Me._chkINP_1_21.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_1_21.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_1_21.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_1.SetIndex(Me._chkINP_1_21, CType(21, Short))
		Me._chkINP_1_21.Location = New System.Drawing.Point(147, 40)
		Me._chkINP_1_21.Name = "_chkINP_1_21"
		Me._chkINP_1_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_1_21.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_1_21.TabIndex = 127
		Me._chkINP_1_21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_1_21.UseVisualStyleBackColor = False
		Me._chkINP_1_20.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_1_20.BackColor = System.Drawing.Color.Silver
		Me._chkINP_1_20.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_1_20.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_1_20.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_1.SetIndex(Me._chkINP_1_20, CType(20, Short))
		Me._chkINP_1_20.Location = New System.Drawing.Point(121, 40)
		Me._chkINP_1_20.Name = "_chkINP_1_20"
		Me._chkINP_1_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_1_20.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_1_20.TabIndex = 126
		Me._chkINP_1_20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_1_20.UseVisualStyleBackColor = False
		Me._chkINP_1_19.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_1_19.BackColor = System.Drawing.Color.Silver
		Me._chkINP_1_19.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_1_19.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_1_19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_1.SetIndex(Me._chkINP_1_19, CType(19, Short))
		Me._chkINP_1_19.Location = New System.Drawing.Point(94, 40)
		Me._chkINP_1_19.Name = "_chkINP_1_19"
		Me._chkINP_1_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_1_19.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_1_19.TabIndex = 125
		Me._chkINP_1_19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_1_19.UseVisualStyleBackColor = False
		Me._chkINP_1_18.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_1_18.BackColor = System.Drawing.Color.Silver
		Me._chkINP_1_18.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_1_18.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_1_18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_1.SetIndex(Me._chkINP_1_18, CType(18, Short))
		Me._chkINP_1_18.Location = New System.Drawing.Point(68, 40)
		Me._chkINP_1_18.Name = "_chkINP_1_18"
		Me._chkINP_1_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_1_18.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_1_18.TabIndex = 124
		Me._chkINP_1_18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_1_18.UseVisualStyleBackColor = False
		Me._chkINP_1_17.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_1_17.BackColor = System.Drawing.Color.Silver
		Me._chkINP_1_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_1_17.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_1_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_1.SetIndex(Me._chkINP_1_17, CType(17, Short))
		Me._chkINP_1_17.Location = New System.Drawing.Point(40, 40)
		Me._chkINP_1_17.Name = "_chkINP_1_17"
		Me._chkINP_1_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_1_17.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_1_17.TabIndex = 123
		Me._chkINP_1_17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_1_17.UseVisualStyleBackColor = False
		Me._chkINP_1_16.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_1_16.BackColor = System.Drawing.Color.Silver
		Me._chkINP_1_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_1_16.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_1_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_1.SetIndex(Me._chkINP_1_16, CType(16, Short))
		Me._chkINP_1_16.Location = New System.Drawing.Point(12, 40)
		Me._chkINP_1_16.Name = "_chkINP_1_16"
		Me._chkINP_1_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_1_16.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_1_16.TabIndex = 122
		Me._chkINP_1_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_1_16.UseVisualStyleBackColor = False
		Me._chkINP_1_15.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_1_15.BackColor = System.Drawing.Color.Silver
		Me._chkINP_1_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_1_15.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_1_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_1.SetIndex(Me._chkINP_1_15, CType(15, Short))
		Me._chkINP_1_15.Location = New System.Drawing.Point(411, 16)
		Me._chkINP_1_15.Name = "_chkINP_1_15"
		Me._chkINP_1_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_1_15.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_1_15.TabIndex = 121
		Me._chkINP_1_15.Text = "16"
		Me._chkINP_1_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_1_15.UseVisualStyleBackColor = False
		Me._chkINP_1_14.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_1_14.BackColor = System.Drawing.Color.Silver
		Me._chkINP_1_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_1_14.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_1_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_1.SetIndex(Me._chkINP_1_14, CType(14, Short))
		Me._chkINP_1_14.Location = New System.Drawing.Point(385, 16)
		Me._chkINP_1_14.Name = "_chkINP_1_14"
		Me._chkINP_1_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_1_14.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_1_14.TabIndex = 120
		Me._chkINP_1_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_1_14.UseVisualStyleBackColor = False
		Me._chkINP_1_13.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_1_13.BackColor = System.Drawing.Color.Silver
		Me._chkINP_1_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_1_13.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_1_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_1.SetIndex(Me._chkINP_1_13, CType(13, Short))
		Me._chkINP_1_13.Location = New System.Drawing.Point(358, 16)
		Me._chkINP_1_13.Name = "_chkINP_1_13"
		Me._chkINP_1_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_1_13.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_1_13.TabIndex = 119
	End Sub
#End Region 
End Class
