Partial Class frmSectionsConfig
	Inherits System.Windows.Forms.Form
#Region "Vom Windows Form-Designer generierter Code "
	
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponentPart11()
		Me._chkPATH_3_0.Location = New System.Drawing.Point(8, 16)
		Me._chkPATH_3_0.Name = "_chkPATH_3_0"
		Me._chkPATH_3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPATH_3_0.Size = New System.Drawing.Size(25, 25)
		Me._chkPATH_3_0.TabIndex = 26
		Me._chkPATH_3_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkPATH_3_0.UseVisualStyleBackColor = False
		Me._cmdShowPathParam_2.BackColor = System.Drawing.SystemColors.Control
		Me._cmdShowPathParam_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdShowPathParam_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdShowPathParam_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdShowPathParam.SetIndex(Me._cmdShowPathParam_2, CType(2, Short))
		Me._cmdShowPathParam_2.Location = New System.Drawing.Point(416, 16)
		Me._cmdShowPathParam_2.Name = "_cmdShowPathParam_2"
		Me._cmdShowPathParam_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdShowPathParam_2.Size = New System.Drawing.Size(193, 25)
		Me._cmdShowPathParam_2.TabIndex = 25
		Me._cmdShowPathParam_2.Text = "Pfadparameter anzeigen"
		Me._cmdShowPathParam_2.UseVisualStyleBackColor = False
		Me._tabSwitchSections_TabPage3.Controls.Add(Me.Label8)
		Me._tabSwitchSections_TabPage3.Controls.Add(Me.Label5)
		Me._tabSwitchSections_TabPage3.Controls.Add(Me.PictureBox8)
		Me._tabSwitchSections_TabPage3.Controls.Add(Me.PictureBox5)
		Me._tabSwitchSections_TabPage3.Controls.Add(Me._fraManning_3)
		Me._tabSwitchSections_TabPage3.Controls.Add(Me._fraBasicSettings_3)
		Me._tabSwitchSections_TabPage3.Controls.Add(Me._fraBasicParameters_3)
		Me._tabSwitchSections_TabPage3.Controls.Add(Me._fraMedium_3)
		Me._tabSwitchSections_TabPage3.Controls.Add(Me._fraSignalPlausibility_3)
		Me._tabSwitchSections_TabPage3.Controls.Add(Me._tabIO_3)
		Me._tabSwitchSections_TabPage3.Controls.Add(Me._fraPathSelect_3)
		Me._tabSwitchSections_TabPage3.Controls.Add(Me._fraGeometry_3)
		Me._tabSwitchSections_TabPage3.Location = New System.Drawing.Point(4, 22)
		Me._tabSwitchSections_TabPage3.Name = "_tabSwitchSections_TabPage3"
		Me._tabSwitchSections_TabPage3.Size = New System.Drawing.Size(992, 464)
		Me._tabSwitchSections_TabPage3.TabIndex = 3
		Me._tabSwitchSections_TabPage3.Text = "Sektion 4"
		Me.Label8.BackColor = System.Drawing.SystemColors.Control
		Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label8.Location = New System.Drawing.Point(849, 28)
		Me.Label8.Name = "Label8"
		Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label8.Size = New System.Drawing.Size(44, 18)
		Me.Label8.TabIndex = 614
		Me.Label8.Text = "Aktiv"
		Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label5.BackColor = System.Drawing.SystemColors.Control
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.Location = New System.Drawing.Point(694, 28)
		Me.Label5.Name = "Label5"
		Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5.Size = New System.Drawing.Size(50, 18)
		Me.Label5.TabIndex = 612
		Me.Label5.Text = "Inaktiv"
		Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.PictureBox8.BackColor = System.Drawing.Color.SeaGreen
		Me.PictureBox8.Location = New System.Drawing.Point(777, 25)
		Me.PictureBox8.Name = "PictureBox8"
		Me.PictureBox8.Size = New System.Drawing.Size(22, 21)
		Me.PictureBox8.TabIndex = 611
		Me.PictureBox8.TabStop = False
		Me.PictureBox5.BackColor = System.Drawing.Color.Silver
		Me.PictureBox5.Location = New System.Drawing.Point(646, 25)
		Me.PictureBox5.Name = "PictureBox5"
		Me.PictureBox5.Size = New System.Drawing.Size(22, 21)
		Me.PictureBox5.TabIndex = 582
		Me.PictureBox5.TabStop = False
		Me._fraManning_3.BackColor = System.Drawing.SystemColors.Control
		Me._fraManning_3.Controls.Add(Me._chkManningENABLED_3)
		Me._fraManning_3.Controls.Add(Me._txtManningH_MAX_3)
		Me._fraManning_3.Controls.Add(Me._chkIndividualCurve_3)
		Me._fraManning_3.Controls.Add(Me._cmdSetManningValues_3)
		Me._fraManning_3.Controls.Add(Me._cmdSetCurveValues_3)
		Me._fraManning_3.Controls.Add(Me._lblManningH_MAX_3)
		Me._fraManning_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraManning_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraManning.SetIndex(Me._fraManning_3, CType(3, Short))
		Me._fraManning_3.Location = New System.Drawing.Point(16, 309)
		Me._fraManning_3.Name = "_fraManning_3"
		Me._fraManning_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraManning_3.Size = New System.Drawing.Size(305, 113)
		Me._fraManning_3.TabIndex = 388
		Me._fraManning_3.TabStop = False
		Me._fraManning_3.Text = "Trockenwetterabfluss"
		Me._chkManningENABLED_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkManningENABLED_3.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._chkManningENABLED_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkManningENABLED_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkManningENABLED_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkManningENABLED.SetIndex(Me._chkManningENABLED_3, CType(3, Short))
		Me._chkManningENABLED_3.Location = New System.Drawing.Point(8, 56)
		Me._chkManningENABLED_3.Name = "_chkManningENABLED_3"
		Me._chkManningENABLED_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkManningENABLED_3.Size = New System.Drawing.Size(201, 25)
		Me._chkManningENABLED_3.TabIndex = 389
		Me._chkManningENABLED_3.Text = "Manning-Strickler verwenden"
		Me._chkManningENABLED_3.UseVisualStyleBackColor = False
		Me._txtManningH_MAX_3.AcceptsReturn = True
		Me._txtManningH_MAX_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtManningH_MAX_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtManningH_MAX_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtManningH_MAX_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtManningH_MAX.SetIndex(Me._txtManningH_MAX_3, CType(3, Short))
		Me._txtManningH_MAX_3.Location = New System.Drawing.Point(200, 88)
		Me._txtManningH_MAX_3.MaxLength = 0
		Me._txtManningH_MAX_3.Name = "_txtManningH_MAX_3"
		Me._txtManningH_MAX_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtManningH_MAX_3.Size = New System.Drawing.Size(97, 23)
		Me._txtManningH_MAX_3.TabIndex = 391
		Me._txtManningH_MAX_3.Text = "0"
		Me._chkIndividualCurve_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkIndividualCurve_3.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._chkIndividualCurve_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkIndividualCurve_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkIndividualCurve_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkIndividualCurve.SetIndex(Me._chkIndividualCurve_3, CType(3, Short))
		Me._chkIndividualCurve_3.Location = New System.Drawing.Point(8, 24)
		Me._chkIndividualCurve_3.Name = "_chkIndividualCurve_3"
		Me._chkIndividualCurve_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkIndividualCurve_3.Size = New System.Drawing.Size(201, 33)
		Me._chkIndividualCurve_3.TabIndex = 397
		Me._chkIndividualCurve_3.Text = "Eigene Abflusskurve definieren"
		Me._chkIndividualCurve_3.UseVisualStyleBackColor = False
		Me._cmdSetManningValues_3.BackColor = System.Drawing.SystemColors.Control
		Me._cmdSetManningValues_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdSetManningValues_3.Enabled = False
		Me._cmdSetManningValues_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdSetManningValues_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSetManningValues.SetIndex(Me._cmdSetManningValues_3, CType(3, Short))
		Me._cmdSetManningValues_3.Location = New System.Drawing.Point(216, 48)
		Me._cmdSetManningValues_3.Name = "_cmdSetManningValues_3"
		Me._cmdSetManningValues_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdSetManningValues_3.Size = New System.Drawing.Size(81, 33)
		Me._cmdSetManningValues_3.TabIndex = 398
		Me._cmdSetManningValues_3.Text = "Werte ändern"
		Me._cmdSetManningValues_3.UseVisualStyleBackColor = False
		Me._cmdSetCurveValues_3.BackColor = System.Drawing.SystemColors.Control
		Me._cmdSetCurveValues_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdSetCurveValues_3.Enabled = False
		Me._cmdSetCurveValues_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdSetCurveValues_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSetCurveValues.SetIndex(Me._cmdSetCurveValues_3, CType(3, Short))
		Me._cmdSetCurveValues_3.Location = New System.Drawing.Point(216, 16)
		Me._cmdSetCurveValues_3.Name = "_cmdSetCurveValues_3"
		Me._cmdSetCurveValues_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdSetCurveValues_3.Size = New System.Drawing.Size(81, 33)
		Me._cmdSetCurveValues_3.TabIndex = 433
		Me._cmdSetCurveValues_3.Text = "Kurve definieren"
		Me._cmdSetCurveValues_3.UseVisualStyleBackColor = False
		Me._lblManningH_MAX_3.BackColor = System.Drawing.SystemColors.Control
		Me._lblManningH_MAX_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblManningH_MAX_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblManningH_MAX_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblManningH_MAX.SetIndex(Me._lblManningH_MAX_3, CType(3, Short))
		Me._lblManningH_MAX_3.Location = New System.Drawing.Point(8, 88)
		Me._lblManningH_MAX_3.Name = "_lblManningH_MAX_3"
		Me._lblManningH_MAX_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblManningH_MAX_3.Size = New System.Drawing.Size(185, 16)
		Me._lblManningH_MAX_3.TabIndex = 445
		Me._lblManningH_MAX_3.Text = "max. Manning Pegel"
		Me._lblManningH_MAX_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._fraBasicSettings_3.BackColor = System.Drawing.SystemColors.Control
		Me._fraBasicSettings_3.Controls.Add(Me.cmbCalModel4)
		Me._fraBasicSettings_3.Controls.Add(Me._txtBURNOUT_3)
		Me._fraBasicSettings_3.Controls.Add(Me._chkSPLINE_CORR_3)
		Me._fraBasicSettings_3.Controls.Add(Me._txtSPLINE_KR_3)
		Me._fraBasicSettings_3.Controls.Add(Me._txtMIDSECTION_KR_3)
		Me._fraBasicSettings_3.Controls.Add(Me._txtMEANSECTION_KR_3)
		Me._fraBasicSettings_3.Controls.Add(Me._txtMEANSECTION_KS_3)
		Me._fraBasicSettings_3.Controls.Add(Me._lblMEANSECTION_KR_3)
		Me._fraBasicSettings_3.Controls.Add(Me._lblBURNOUT_3)
		Me._fraBasicSettings_3.Controls.Add(Me._lblSPLINE_CORR_3)
		Me._fraBasicSettings_3.Controls.Add(Me._lblSPLINE_KR_3)
		Me._fraBasicSettings_3.Controls.Add(Me._lblSectionMETHODE_3)
		Me._fraBasicSettings_3.Controls.Add(Me._lblMIDSECTION_KR_3)
		Me._fraBasicSettings_3.Controls.Add(Me._lblMEANSECTION_KS_3)
		Me._fraBasicSettings_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraBasicSettings_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraBasicSettings.SetIndex(Me._fraBasicSettings_3, CType(3, Short))
		Me._fraBasicSettings_3.Location = New System.Drawing.Point(327, 309)
		Me._fraBasicSettings_3.Name = "_fraBasicSettings_3"
		Me._fraBasicSettings_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraBasicSettings_3.Size = New System.Drawing.Size(305, 188)
		Me._fraBasicSettings_3.TabIndex = 566
		Me._fraBasicSettings_3.TabStop = False
		Me._fraBasicSettings_3.Text = "Grundeinstellungen"
		Me.cmbCalModel4.FormattingEnabled = True
		Me.cmbCalModel4.Items.AddRange(New Object() {"please define", "mid section", "mean section", "smart section"})
		Me.cmbCalModel4.Location = New System.Drawing.Point(184, 12)
		Me.cmbCalModel4.Name = "cmbCalModel4"
		Me.cmbCalModel4.Size = New System.Drawing.Size(113, 24)
		Me.cmbCalModel4.TabIndex = 581
		Me._txtBURNOUT_3.AcceptsReturn = True
		Me._txtBURNOUT_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtBURNOUT_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtBURNOUT_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtBURNOUT_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtBURNOUT.SetIndex(Me._txtBURNOUT_3, CType(3, Short))
		Me._txtBURNOUT_3.Location = New System.Drawing.Point(184, 152)
		Me._txtBURNOUT_3.MaxLength = 0
		Me._txtBURNOUT_3.Name = "_txtBURNOUT_3"
		Me._txtBURNOUT_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtBURNOUT_3.Size = New System.Drawing.Size(113, 23)
		Me._txtBURNOUT_3.TabIndex = 572
		Me._txtBURNOUT_3.Text = "0"
		Me._chkSPLINE_CORR_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkSPLINE_CORR_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkSPLINE_CORR_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkSPLINE_CORR_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSPLINE_CORR.SetIndex(Me._chkSPLINE_CORR_3, CType(3, Short))
		Me._chkSPLINE_CORR_3.Location = New System.Drawing.Point(184, 136)
		Me._chkSPLINE_CORR_3.Name = "_chkSPLINE_CORR_3"
		Me._chkSPLINE_CORR_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkSPLINE_CORR_3.Size = New System.Drawing.Size(25, 17)
		Me._chkSPLINE_CORR_3.TabIndex = 571
		Me._chkSPLINE_CORR_3.UseVisualStyleBackColor = False
		Me._txtSPLINE_KR_3.AcceptsReturn = True
		Me._txtSPLINE_KR_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtSPLINE_KR_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtSPLINE_KR_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtSPLINE_KR_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSPLINE_KR.SetIndex(Me._txtSPLINE_KR_3, CType(3, Short))
		Me._txtSPLINE_KR_3.Location = New System.Drawing.Point(184, 112)
		Me._txtSPLINE_KR_3.MaxLength = 0
		Me._txtSPLINE_KR_3.Name = "_txtSPLINE_KR_3"
		Me._txtSPLINE_KR_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtSPLINE_KR_3.Size = New System.Drawing.Size(113, 23)
		Me._txtSPLINE_KR_3.TabIndex = 570
		Me._txtSPLINE_KR_3.Text = "0.1"
		Me._txtMIDSECTION_KR_3.AcceptsReturn = True
		Me._txtMIDSECTION_KR_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtMIDSECTION_KR_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtMIDSECTION_KR_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtMIDSECTION_KR_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMIDSECTION_KR.SetIndex(Me._txtMIDSECTION_KR_3, CType(3, Short))
		Me._txtMIDSECTION_KR_3.Location = New System.Drawing.Point(184, 40)
		Me._txtMIDSECTION_KR_3.MaxLength = 0
		Me._txtMIDSECTION_KR_3.Name = "_txtMIDSECTION_KR_3"
		Me._txtMIDSECTION_KR_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtMIDSECTION_KR_3.Size = New System.Drawing.Size(113, 23)
		Me._txtMIDSECTION_KR_3.TabIndex = 569
		Me._txtMIDSECTION_KR_3.Text = "0.6"
		Me._txtMEANSECTION_KR_3.AcceptsReturn = True
		Me._txtMEANSECTION_KR_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtMEANSECTION_KR_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtMEANSECTION_KR_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtMEANSECTION_KR_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMEANSECTION_KR.SetIndex(Me._txtMEANSECTION_KR_3, CType(3, Short))
		Me._txtMEANSECTION_KR_3.Location = New System.Drawing.Point(184, 88)
		Me._txtMEANSECTION_KR_3.MaxLength = 0
		Me._txtMEANSECTION_KR_3.Name = "_txtMEANSECTION_KR_3"
		Me._txtMEANSECTION_KR_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtMEANSECTION_KR_3.Size = New System.Drawing.Size(113, 23)
		Me._txtMEANSECTION_KR_3.TabIndex = 568
		Me._txtMEANSECTION_KR_3.Text = "0.8"
		Me._txtMEANSECTION_KS_3.AcceptsReturn = True
		Me._txtMEANSECTION_KS_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtMEANSECTION_KS_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtMEANSECTION_KS_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtMEANSECTION_KS_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMEANSECTION_KS.SetIndex(Me._txtMEANSECTION_KS_3, CType(3, Short))
		Me._txtMEANSECTION_KS_3.Location = New System.Drawing.Point(184, 64)
		Me._txtMEANSECTION_KS_3.MaxLength = 0
		Me._txtMEANSECTION_KS_3.Name = "_txtMEANSECTION_KS_3"
		Me._txtMEANSECTION_KS_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtMEANSECTION_KS_3.Size = New System.Drawing.Size(113, 23)
		Me._txtMEANSECTION_KS_3.TabIndex = 567
		Me._txtMEANSECTION_KS_3.Text = "0.1"
		Me._lblMEANSECTION_KR_3.BackColor = System.Drawing.SystemColors.Control
		Me._lblMEANSECTION_KR_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblMEANSECTION_KR_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblMEANSECTION_KR_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMEANSECTION_KR.SetIndex(Me._lblMEANSECTION_KR_3, CType(3, Short))
		Me._lblMEANSECTION_KR_3.Location = New System.Drawing.Point(8, 88)
		Me._lblMEANSECTION_KR_3.Name = "_lblMEANSECTION_KR_3"
		Me._lblMEANSECTION_KR_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblMEANSECTION_KR_3.Size = New System.Drawing.Size(169, 24)
		Me._lblMEANSECTION_KR_3.TabIndex = 580
		Me._lblMEANSECTION_KR_3.Text = "Wichtungsfaktor KB"
		Me._lblMEANSECTION_KR_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblBURNOUT_3.BackColor = System.Drawing.SystemColors.Control
		Me._lblBURNOUT_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblBURNOUT_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblBURNOUT_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblBURNOUT.SetIndex(Me._lblBURNOUT_3, CType(3, Short))
		Me._lblBURNOUT_3.Location = New System.Drawing.Point(8, 152)
		Me._lblBURNOUT_3.Name = "_lblBURNOUT_3"
		Me._lblBURNOUT_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblBURNOUT_3.Size = New System.Drawing.Size(169, 17)
		Me._lblBURNOUT_3.TabIndex = 579
		Me._lblBURNOUT_3.Text = "Haltezeit"
		Me._lblBURNOUT_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblSPLINE_CORR_3.BackColor = System.Drawing.SystemColors.Control
		Me._lblSPLINE_CORR_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSPLINE_CORR_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSPLINE_CORR_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSPLINE_CORR.SetIndex(Me._lblSPLINE_CORR_3, CType(3, Short))
		Me._lblSPLINE_CORR_3.Location = New System.Drawing.Point(8, 136)
		Me._lblSPLINE_CORR_3.Name = "_lblSPLINE_CORR_3"
		Me._lblSPLINE_CORR_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSPLINE_CORR_3.Size = New System.Drawing.Size(169, 17)
		Me._lblSPLINE_CORR_3.TabIndex = 578
		Me._lblSPLINE_CORR_3.Text = "dynamische Splinekorrektur"
		Me._lblSPLINE_CORR_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblSPLINE_KR_3.BackColor = System.Drawing.SystemColors.Control
		Me._lblSPLINE_KR_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSPLINE_KR_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSPLINE_KR_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSPLINE_KR.SetIndex(Me._lblSPLINE_KR_3, CType(3, Short))
		Me._lblSPLINE_KR_3.Location = New System.Drawing.Point(8, 112)
		Me._lblSPLINE_KR_3.Name = "_lblSPLINE_KR_3"
		Me._lblSPLINE_KR_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSPLINE_KR_3.Size = New System.Drawing.Size(169, 24)
		Me._lblSPLINE_KR_3.TabIndex = 577
		Me._lblSPLINE_KR_3.Text = "Spline KR"
		Me._lblSPLINE_KR_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblSectionMETHODE_3.BackColor = System.Drawing.SystemColors.Control
		Me._lblSectionMETHODE_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSectionMETHODE_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSectionMETHODE_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSectionMETHODE.SetIndex(Me._lblSectionMETHODE_3, CType(3, Short))
		Me._lblSectionMETHODE_3.Location = New System.Drawing.Point(8, 16)
		Me._lblSectionMETHODE_3.Name = "_lblSectionMETHODE_3"
		Me._lblSectionMETHODE_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSectionMETHODE_3.Size = New System.Drawing.Size(169, 25)
		Me._lblSectionMETHODE_3.TabIndex = 576
		Me._lblSectionMETHODE_3.Text = "Berechnungsmethode"
		Me._lblSectionMETHODE_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblMIDSECTION_KR_3.BackColor = System.Drawing.SystemColors.Control
		Me._lblMIDSECTION_KR_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblMIDSECTION_KR_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblMIDSECTION_KR_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMIDSECTION_KR.SetIndex(Me._lblMIDSECTION_KR_3, CType(3, Short))
		Me._lblMIDSECTION_KR_3.Location = New System.Drawing.Point(8, 40)
		Me._lblMIDSECTION_KR_3.Name = "_lblMIDSECTION_KR_3"
		Me._lblMIDSECTION_KR_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblMIDSECTION_KR_3.Size = New System.Drawing.Size(169, 24)
		Me._lblMIDSECTION_KR_3.TabIndex = 575
		Me._lblMIDSECTION_KR_3.Text = "Rauhigkeitsfaktor K"
		Me._lblMIDSECTION_KR_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblMEANSECTION_KS_3.BackColor = System.Drawing.SystemColors.Control
		Me._lblMEANSECTION_KS_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblMEANSECTION_KS_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblMEANSECTION_KS_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMEANSECTION_KS.SetIndex(Me._lblMEANSECTION_KS_3, CType(3, Short))
		Me._lblMEANSECTION_KS_3.Location = New System.Drawing.Point(8, 64)
		Me._lblMEANSECTION_KS_3.Name = "_lblMEANSECTION_KS_3"
		Me._lblMEANSECTION_KS_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblMEANSECTION_KS_3.Size = New System.Drawing.Size(169, 24)
		Me._lblMEANSECTION_KS_3.TabIndex = 574
		Me._lblMEANSECTION_KS_3.Text = "Wichtungsfaktor KS"
		Me._lblMEANSECTION_KS_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._fraBasicParameters_3.BackColor = System.Drawing.SystemColors.Control
		Me._fraBasicParameters_3.Controls.Add(Me.cmbDampTYP4)
		Me._fraBasicParameters_3.Controls.Add(Me._txtMIN_GOOD_PATH_3)
		Me._fraBasicParameters_3.Controls.Add(Me._chkPATHSUBSTITUTION_3)
		Me._fraBasicParameters_3.Controls.Add(Me._txtPIPE_SWITCH_OFF_3)
		Me._fraBasicParameters_3.Controls.Add(Me._txtDamp_TIME_3)
		Me._fraBasicParameters_3.Controls.Add(Me._txtTEMP_OFFSET_3)
		Me._fraBasicParameters_3.Controls.Add(Me._txtLOWLEVELCUTOFF_3)
		Me._fraBasicParameters_3.Controls.Add(Me._txtLOWFLOWCUTOFF_3)
		Me._fraBasicParameters_3.Controls.Add(Me._txtP_SENSOR_3)
		Me._fraBasicParameters_3.Controls.Add(Me._lblMIN_GOOD_PATH_3)
		Me._fraBasicParameters_3.Controls.Add(Me._lblPIPE_SWITCH_OFF_3)
		Me._fraBasicParameters_3.Controls.Add(Me._lblDamp_TIME_3)
		Me._fraBasicParameters_3.Controls.Add(Me._lblDampTYP_3)
		Me._fraBasicParameters_3.Controls.Add(Me._lblTEMP_OFFSET_3)
		Me._fraBasicParameters_3.Controls.Add(Me._lblLOWLEVELCUTOFF_3)
		Me._fraBasicParameters_3.Controls.Add(Me._lblLOWFLOWCUTOFF_3)
		Me._fraBasicParameters_3.Controls.Add(Me._lblP_SENSOR_3)
		Me._fraBasicParameters_3.Controls.Add(Me._lblPATHSUBSTITUTION_3)
		Me._fraBasicParameters_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraBasicParameters_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraBasicParameters.SetIndex(Me._fraBasicParameters_3, CType(3, Short))
		Me._fraBasicParameters_3.Location = New System.Drawing.Point(646, 165)
		Me._fraBasicParameters_3.Name = "_fraBasicParameters_3"
		Me._fraBasicParameters_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraBasicParameters_3.Size = New System.Drawing.Size(305, 281)
		Me._fraBasicParameters_3.TabIndex = 549
		Me._fraBasicParameters_3.TabStop = False
		Me._fraBasicParameters_3.Text = "Basisparameter"
		Me.cmbDampTYP4.FormattingEnabled = True
		Me.cmbDampTYP4.Items.AddRange(New Object() {"none", "standard", "smart"})
		Me.cmbDampTYP4.Location = New System.Drawing.Point(184, 110)
		Me.cmbDampTYP4.Name = "cmbDampTYP4"
		Me.cmbDampTYP4.Size = New System.Drawing.Size(113, 24)
		Me.cmbDampTYP4.TabIndex = 603
		Me._txtMIN_GOOD_PATH_3.AcceptsReturn = True
		Me._txtMIN_GOOD_PATH_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtMIN_GOOD_PATH_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtMIN_GOOD_PATH_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtMIN_GOOD_PATH_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMIN_GOOD_PATH.SetIndex(Me._txtMIN_GOOD_PATH_3, CType(3, Short))
		Me._txtMIN_GOOD_PATH_3.Location = New System.Drawing.Point(184, 208)
		Me._txtMIN_GOOD_PATH_3.MaxLength = 0
		Me._txtMIN_GOOD_PATH_3.Name = "_txtMIN_GOOD_PATH_3"
		Me._txtMIN_GOOD_PATH_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtMIN_GOOD_PATH_3.Size = New System.Drawing.Size(113, 23)
		Me._txtMIN_GOOD_PATH_3.TabIndex = 601
		Me._txtMIN_GOOD_PATH_3.Text = "0"
		Me._chkPATHSUBSTITUTION_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkPATHSUBSTITUTION_3.Checked = True
		Me._chkPATHSUBSTITUTION_3.CheckState = System.Windows.Forms.CheckState.Checked
		Me._chkPATHSUBSTITUTION_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPATHSUBSTITUTION_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPATHSUBSTITUTION_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPATHSUBSTITUTION.SetIndex(Me._chkPATHSUBSTITUTION_3, CType(3, Short))
		Me._chkPATHSUBSTITUTION_3.Location = New System.Drawing.Point(184, 184)
		Me._chkPATHSUBSTITUTION_3.Name = "_chkPATHSUBSTITUTION_3"
		Me._chkPATHSUBSTITUTION_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPATHSUBSTITUTION_3.Size = New System.Drawing.Size(25, 17)
		Me._chkPATHSUBSTITUTION_3.TabIndex = 556
		Me._chkPATHSUBSTITUTION_3.UseVisualStyleBackColor = False
		Me._txtPIPE_SWITCH_OFF_3.AcceptsReturn = True
		Me._txtPIPE_SWITCH_OFF_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtPIPE_SWITCH_OFF_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPIPE_SWITCH_OFF_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPIPE_SWITCH_OFF_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPIPE_SWITCH_OFF.SetIndex(Me._txtPIPE_SWITCH_OFF_3, CType(3, Short))
		Me._txtPIPE_SWITCH_OFF_3.Location = New System.Drawing.Point(184, 160)
		Me._txtPIPE_SWITCH_OFF_3.MaxLength = 0
		Me._txtPIPE_SWITCH_OFF_3.Name = "_txtPIPE_SWITCH_OFF_3"
		Me._txtPIPE_SWITCH_OFF_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPIPE_SWITCH_OFF_3.Size = New System.Drawing.Size(113, 23)
		Me._txtPIPE_SWITCH_OFF_3.TabIndex = 555
		Me._txtPIPE_SWITCH_OFF_3.Text = "0.98"
		Me._txtDamp_TIME_3.AcceptsReturn = True
		Me._txtDamp_TIME_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtDamp_TIME_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDamp_TIME_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDamp_TIME_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDamp_TIME.SetIndex(Me._txtDamp_TIME_3, CType(3, Short))
		Me._txtDamp_TIME_3.Location = New System.Drawing.Point(184, 136)
		Me._txtDamp_TIME_3.MaxLength = 0
		Me._txtDamp_TIME_3.Name = "_txtDamp_TIME_3"
		Me._txtDamp_TIME_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtDamp_TIME_3.Size = New System.Drawing.Size(113, 23)
		Me._txtDamp_TIME_3.TabIndex = 554
		Me._txtDamp_TIME_3.Text = "10"
		Me._txtTEMP_OFFSET_3.AcceptsReturn = True
		Me._txtTEMP_OFFSET_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtTEMP_OFFSET_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtTEMP_OFFSET_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtTEMP_OFFSET_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTEMP_OFFSET.SetIndex(Me._txtTEMP_OFFSET_3, CType(3, Short))
		Me._txtTEMP_OFFSET_3.Location = New System.Drawing.Point(184, 88)
		Me._txtTEMP_OFFSET_3.MaxLength = 0
		Me._txtTEMP_OFFSET_3.Name = "_txtTEMP_OFFSET_3"
		Me._txtTEMP_OFFSET_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtTEMP_OFFSET_3.Size = New System.Drawing.Size(113, 23)
		Me._txtTEMP_OFFSET_3.TabIndex = 553
		Me._txtTEMP_OFFSET_3.Text = "0"
		Me._txtLOWLEVELCUTOFF_3.AcceptsReturn = True
		Me._txtLOWLEVELCUTOFF_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtLOWLEVELCUTOFF_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtLOWLEVELCUTOFF_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtLOWLEVELCUTOFF_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtLOWLEVELCUTOFF.SetIndex(Me._txtLOWLEVELCUTOFF_3, CType(3, Short))
		Me._txtLOWLEVELCUTOFF_3.Location = New System.Drawing.Point(184, 64)
		Me._txtLOWLEVELCUTOFF_3.MaxLength = 0
		Me._txtLOWLEVELCUTOFF_3.Name = "_txtLOWLEVELCUTOFF_3"
		Me._txtLOWLEVELCUTOFF_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtLOWLEVELCUTOFF_3.Size = New System.Drawing.Size(113, 23)
		Me._txtLOWLEVELCUTOFF_3.TabIndex = 552
		Me._txtLOWLEVELCUTOFF_3.Text = "0"
		Me._txtLOWFLOWCUTOFF_3.AcceptsReturn = True
		Me._txtLOWFLOWCUTOFF_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtLOWFLOWCUTOFF_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtLOWFLOWCUTOFF_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtLOWFLOWCUTOFF_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtLOWFLOWCUTOFF.SetIndex(Me._txtLOWFLOWCUTOFF_3, CType(3, Short))
		Me._txtLOWFLOWCUTOFF_3.Location = New System.Drawing.Point(184, 40)
		Me._txtLOWFLOWCUTOFF_3.MaxLength = 0
		Me._txtLOWFLOWCUTOFF_3.Name = "_txtLOWFLOWCUTOFF_3"
		Me._txtLOWFLOWCUTOFF_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtLOWFLOWCUTOFF_3.Size = New System.Drawing.Size(113, 23)
		Me._txtLOWFLOWCUTOFF_3.TabIndex = 551
		Me._txtLOWFLOWCUTOFF_3.Text = "0"
		Me._txtP_SENSOR_3.AcceptsReturn = True
		Me._txtP_SENSOR_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtP_SENSOR_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtP_SENSOR_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtP_SENSOR_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtP_SENSOR.SetIndex(Me._txtP_SENSOR_3, CType(3, Short))
		Me._txtP_SENSOR_3.Location = New System.Drawing.Point(184, 16)
		Me._txtP_SENSOR_3.MaxLength = 0
		Me._txtP_SENSOR_3.Name = "_txtP_SENSOR_3"
		Me._txtP_SENSOR_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtP_SENSOR_3.Size = New System.Drawing.Size(113, 23)
		Me._txtP_SENSOR_3.TabIndex = 550
		Me._txtP_SENSOR_3.Text = "0.02"
		Me._lblMIN_GOOD_PATH_3.BackColor = System.Drawing.SystemColors.Control
		Me._lblMIN_GOOD_PATH_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblMIN_GOOD_PATH_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblMIN_GOOD_PATH_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMIN_GOOD_PATH.SetIndex(Me._lblMIN_GOOD_PATH_3, CType(3, Short))
		Me._lblMIN_GOOD_PATH_3.Location = New System.Drawing.Point(8, 208)
		Me._lblMIN_GOOD_PATH_3.Name = "_lblMIN_GOOD_PATH_3"
		Me._lblMIN_GOOD_PATH_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblMIN_GOOD_PATH_3.Size = New System.Drawing.Size(169, 25)
		Me._lblMIN_GOOD_PATH_3.TabIndex = 602
		Me._lblMIN_GOOD_PATH_3.Text = "Mindestzahl funkt. Pfade"
		Me._lblMIN_GOOD_PATH_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblPIPE_SWITCH_OFF_3.BackColor = System.Drawing.SystemColors.Control
		Me._lblPIPE_SWITCH_OFF_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPIPE_SWITCH_OFF_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPIPE_SWITCH_OFF_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPIPE_SWITCH_OFF.SetIndex(Me._lblPIPE_SWITCH_OFF_3, CType(3, Short))
		Me._lblPIPE_SWITCH_OFF_3.Location = New System.Drawing.Point(16, 160)
		Me._lblPIPE_SWITCH_OFF_3.Name = "_lblPIPE_SWITCH_OFF_3"
		Me._lblPIPE_SWITCH_OFF_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPIPE_SWITCH_OFF_3.Size = New System.Drawing.Size(161, 24)
		Me._lblPIPE_SWITCH_OFF_3.TabIndex = 565
		Me._lblPIPE_SWITCH_OFF_3.Text = "Pegelmaximum"
		Me._lblPIPE_SWITCH_OFF_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblDamp_TIME_3.BackColor = System.Drawing.SystemColors.Control
		Me._lblDamp_TIME_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDamp_TIME_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDamp_TIME_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDamp_TIME.SetIndex(Me._lblDamp_TIME_3, CType(3, Short))
		Me._lblDamp_TIME_3.Location = New System.Drawing.Point(8, 136)
		Me._lblDamp_TIME_3.Name = "_lblDamp_TIME_3"
		Me._lblDamp_TIME_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDamp_TIME_3.Size = New System.Drawing.Size(169, 25)
		Me._lblDamp_TIME_3.TabIndex = 564
		Me._lblDamp_TIME_3.Text = "Dämpfungszeit [s]"
		Me._lblDamp_TIME_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblDampTYP_3.BackColor = System.Drawing.SystemColors.Control
		Me._lblDampTYP_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDampTYP_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDampTYP_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDampTYP.SetIndex(Me._lblDampTYP_3, CType(3, Short))
		Me._lblDampTYP_3.Location = New System.Drawing.Point(8, 112)
		Me._lblDampTYP_3.Name = "_lblDampTYP_3"
		Me._lblDampTYP_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDampTYP_3.Size = New System.Drawing.Size(169, 25)
		Me._lblDampTYP_3.TabIndex = 563
		Me._lblDampTYP_3.Text = "Dämpfung"
		Me._lblDampTYP_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblTEMP_OFFSET_3.BackColor = System.Drawing.SystemColors.Control
		Me._lblTEMP_OFFSET_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblTEMP_OFFSET_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblTEMP_OFFSET_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTEMP_OFFSET.SetIndex(Me._lblTEMP_OFFSET_3, CType(3, Short))
		Me._lblTEMP_OFFSET_3.Location = New System.Drawing.Point(8, 88)
		Me._lblTEMP_OFFSET_3.Name = "_lblTEMP_OFFSET_3"
		Me._lblTEMP_OFFSET_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblTEMP_OFFSET_3.Size = New System.Drawing.Size(169, 25)
		Me._lblTEMP_OFFSET_3.TabIndex = 562
		Me._lblTEMP_OFFSET_3.Text = "Temperaturoffset"
		Me._lblTEMP_OFFSET_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblLOWLEVELCUTOFF_3.BackColor = System.Drawing.SystemColors.Control
		Me._lblLOWLEVELCUTOFF_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLOWLEVELCUTOFF_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblLOWLEVELCUTOFF_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLOWLEVELCUTOFF.SetIndex(Me._lblLOWLEVELCUTOFF_3, CType(3, Short))
		Me._lblLOWLEVELCUTOFF_3.Location = New System.Drawing.Point(8, 64)
		Me._lblLOWLEVELCUTOFF_3.Name = "_lblLOWLEVELCUTOFF_3"
		Me._lblLOWLEVELCUTOFF_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblLOWLEVELCUTOFF_3.Size = New System.Drawing.Size(169, 25)
		Me._lblLOWLEVELCUTOFF_3.TabIndex = 561
		Me._lblLOWLEVELCUTOFF_3.Text = "Nullpunktsunterdrückung min. Pegel"
		Me._lblLOWLEVELCUTOFF_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblLOWFLOWCUTOFF_3.BackColor = System.Drawing.SystemColors.Control
		Me._lblLOWFLOWCUTOFF_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLOWFLOWCUTOFF_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblLOWFLOWCUTOFF_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLOWFLOWCUTOFF.SetIndex(Me._lblLOWFLOWCUTOFF_3, CType(3, Short))
		Me._lblLOWFLOWCUTOFF_3.Location = New System.Drawing.Point(8, 40)
		Me._lblLOWFLOWCUTOFF_3.Name = "_lblLOWFLOWCUTOFF_3"
		Me._lblLOWFLOWCUTOFF_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblLOWFLOWCUTOFF_3.Size = New System.Drawing.Size(169, 25)
		Me._lblLOWFLOWCUTOFF_3.TabIndex = 560
		Me._lblLOWFLOWCUTOFF_3.Text = "Nullpunktsunterdrückung min. Fließgeschwindigkeit"
		Me._lblLOWFLOWCUTOFF_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblP_SENSOR_3.BackColor = System.Drawing.SystemColors.Control
		Me._lblP_SENSOR_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblP_SENSOR_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblP_SENSOR_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblP_SENSOR.SetIndex(Me._lblP_SENSOR_3, CType(3, Short))
		Me._lblP_SENSOR_3.Location = New System.Drawing.Point(8, 16)
		Me._lblP_SENSOR_3.Name = "_lblP_SENSOR_3"
		Me._lblP_SENSOR_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblP_SENSOR_3.Size = New System.Drawing.Size(169, 24)
		Me._lblP_SENSOR_3.TabIndex = 559
		Me._lblP_SENSOR_3.Text = "minimale Sensorüberdeckung"
		Me._lblP_SENSOR_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblPATHSUBSTITUTION_3.BackColor = System.Drawing.SystemColors.Control
		Me._lblPATHSUBSTITUTION_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPATHSUBSTITUTION_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPATHSUBSTITUTION_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPATHSUBSTITUTION.SetIndex(Me._lblPATHSUBSTITUTION_3, CType(3, Short))
		Me._lblPATHSUBSTITUTION_3.Location = New System.Drawing.Point(16, 184)
		Me._lblPATHSUBSTITUTION_3.Name = "_lblPATHSUBSTITUTION_3"
		Me._lblPATHSUBSTITUTION_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPATHSUBSTITUTION_3.Size = New System.Drawing.Size(161, 17)
		Me._lblPATHSUBSTITUTION_3.TabIndex = 558
		Me._lblPATHSUBSTITUTION_3.Text = "Pfadsubstitution anwenden"
		Me._lblPATHSUBSTITUTION_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._fraMedium_3.BackColor = System.Drawing.SystemColors.Control
		Me._fraMedium_3.Controls.Add(Me.cmbMediumTYP4)
		Me._fraMedium_3.Controls.Add(Me._txtMediumVISC_3)
		Me._fraMedium_3.Controls.Add(Me._txtMediumVSL_3)
		Me._fraMedium_3.Controls.Add(Me._lblSectionVISC_3)
		Me._fraMedium_3.Controls.Add(Me._lblSectionVSL_3)
		Me._fraMedium_3.Controls.Add(Me._lblMediumTYP_3)
		Me._fraMedium_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraMedium_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraMedium.SetIndex(Me._fraMedium_3, CType(3, Short))
		Me._fraMedium_3.Location = New System.Drawing.Point(646, 70)
		Me._fraMedium_3.Name = "_fraMedium_3"
		Me._fraMedium_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraMedium_3.Size = New System.Drawing.Size(305, 89)
		Me._fraMedium_3.TabIndex = 542
		Me._fraMedium_3.TabStop = False
		Me._fraMedium_3.Text = "Definition des Mediums"
		Me.cmbMediumTYP4.FormattingEnabled = True
		Me.cmbMediumTYP4.Items.AddRange(New Object() {"Water", "other media"})
		Me.cmbMediumTYP4.Location = New System.Drawing.Point(200, 11)
		Me.cmbMediumTYP4.Name = "cmbMediumTYP4"
		Me.cmbMediumTYP4.Size = New System.Drawing.Size(97, 24)
		Me.cmbMediumTYP4.TabIndex = 549
		Me._txtMediumVISC_3.AcceptsReturn = True
		Me._txtMediumVISC_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtMediumVISC_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtMediumVISC_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtMediumVISC_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMediumVISC.SetIndex(Me._txtMediumVISC_3, CType(3, Short))
		Me._txtMediumVISC_3.Location = New System.Drawing.Point(200, 64)
		Me._txtMediumVISC_3.MaxLength = 0
		Me._txtMediumVISC_3.Name = "_txtMediumVISC_3"
		Me._txtMediumVISC_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtMediumVISC_3.Size = New System.Drawing.Size(97, 23)
		Me._txtMediumVISC_3.TabIndex = 544
		Me._txtMediumVISC_3.Text = "1"
		Me._txtMediumVSL_3.AcceptsReturn = True
		Me._txtMediumVSL_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtMediumVSL_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtMediumVSL_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtMediumVSL_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMediumVSL.SetIndex(Me._txtMediumVSL_3, CType(3, Short))
		Me._txtMediumVSL_3.Location = New System.Drawing.Point(200, 40)
		Me._txtMediumVSL_3.MaxLength = 0
		Me._txtMediumVSL_3.Name = "_txtMediumVSL_3"
		Me._txtMediumVSL_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtMediumVSL_3.Size = New System.Drawing.Size(97, 23)
		Me._txtMediumVSL_3.TabIndex = 543
		Me._txtMediumVSL_3.Text = "0"
		Me._lblSectionVISC_3.BackColor = System.Drawing.SystemColors.Control
		Me._lblSectionVISC_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSectionVISC_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSectionVISC_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSectionVISC.SetIndex(Me._lblSectionVISC_3, CType(3, Short))
		Me._lblSectionVISC_3.Location = New System.Drawing.Point(8, 64)
		Me._lblSectionVISC_3.Name = "_lblSectionVISC_3"
		Me._lblSectionVISC_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSectionVISC_3.Size = New System.Drawing.Size(185, 17)
		Me._lblSectionVISC_3.TabIndex = 548
		Me._lblSectionVISC_3.Text = "Viskosität des Mediums in mm²/s"
		Me._lblSectionVISC_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblSectionVSL_3.BackColor = System.Drawing.SystemColors.Control
		Me._lblSectionVSL_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSectionVSL_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSectionVSL_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSectionVSL.SetIndex(Me._lblSectionVSL_3, CType(3, Short))
		Me._lblSectionVSL_3.Location = New System.Drawing.Point(8, 40)
		Me._lblSectionVSL_3.Name = "_lblSectionVSL_3"
		Me._lblSectionVSL_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSectionVSL_3.Size = New System.Drawing.Size(185, 25)
		Me._lblSectionVSL_3.TabIndex = 547
		Me._lblSectionVSL_3.Text = "Mediumschallgeschwindigkeit in m/s"
		Me._lblSectionVSL_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblMediumTYP_3.BackColor = System.Drawing.SystemColors.Control
		Me._lblMediumTYP_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblMediumTYP_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblMediumTYP_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMediumTYP.SetIndex(Me._lblMediumTYP_3, CType(3, Short))
		Me._lblMediumTYP_3.Location = New System.Drawing.Point(8, 16)
		Me._lblMediumTYP_3.Name = "_lblMediumTYP_3"
		Me._lblMediumTYP_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblMediumTYP_3.Size = New System.Drawing.Size(185, 25)
		Me._lblMediumTYP_3.TabIndex = 546
		Me._lblMediumTYP_3.Text = "Mediumtyp"
		Me._lblMediumTYP_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._fraSignalPlausibility_3.BackColor = System.Drawing.SystemColors.Control
		Me._fraSignalPlausibility_3.Controls.Add(Me._txtVF_MIN_3)
		Me._fraSignalPlausibility_3.Controls.Add(Me._txtVF_MAX_3)
		Me._fraSignalPlausibility_3.Controls.Add(Me._txtVSL_MIN_3)
		Me._fraSignalPlausibility_3.Controls.Add(Me._txtVSL_MAX_3)
		Me._fraSignalPlausibility_3.Controls.Add(Me._txtSQMIN_3)
		Me._fraSignalPlausibility_3.Controls.Add(Me._lblVF_MIN_3)
		Me._fraSignalPlausibility_3.Controls.Add(Me._lblVF_MAX_3)
		Me._fraSignalPlausibility_3.Controls.Add(Me._lblVSL_MIN_3)
		Me._fraSignalPlausibility_3.Controls.Add(Me._lblVSL_MAX_3)
		Me._fraSignalPlausibility_3.Controls.Add(Me._lblSQMIN_3)
		Me._fraSignalPlausibility_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraSignalPlausibility_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSignalPlausibility.SetIndex(Me._fraSignalPlausibility_3, CType(3, Short))
		Me._fraSignalPlausibility_3.Location = New System.Drawing.Point(327, 165)
		Me._fraSignalPlausibility_3.Name = "_fraSignalPlausibility_3"
		Me._fraSignalPlausibility_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraSignalPlausibility_3.Size = New System.Drawing.Size(305, 137)
		Me._fraSignalPlausibility_3.TabIndex = 533
		Me._fraSignalPlausibility_3.TabStop = False
		Me._fraSignalPlausibility_3.Text = "Signalplausibilität"
		Me._txtVF_MIN_3.AcceptsReturn = True
		Me._txtVF_MIN_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtVF_MIN_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtVF_MIN_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtVF_MIN_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtVF_MIN.SetIndex(Me._txtVF_MIN_3, CType(3, Short))
		Me._txtVF_MIN_3.Location = New System.Drawing.Point(200, 88)
		Me._txtVF_MIN_3.MaxLength = 0
		Me._txtVF_MIN_3.Name = "_txtVF_MIN_3"
		Me._txtVF_MIN_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtVF_MIN_3.Size = New System.Drawing.Size(97, 23)
		Me._txtVF_MIN_3.TabIndex = 603
		Me._txtVF_MIN_3.Text = "-10"
		Me._txtVF_MAX_3.AcceptsReturn = True
		Me._txtVF_MAX_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtVF_MAX_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtVF_MAX_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtVF_MAX_3.ForeColor = System.Drawing.SystemColors.WindowText
	End Sub
#End Region 
End Class
