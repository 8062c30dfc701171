Partial Class frmSectionsConfig
	Inherits System.Windows.Forms.Form
#Region "Vom Windows Form-Designer generierter Code "
	
	'HINWEIS: Die folgende Prozedur ist für den Windows Form-Designer erforderlich
	'Sie kann mit dem Windows Form-Designer modifiziert werden.  Die Verwendung des
	'Code-Editors ist nicht möglich.
	<System.Diagnostics.DebuggerStepThrough()>  Private Sub InitializeComponentPart8()
		Me._chkPATH_2_6.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkPATH_2_6.BackColor = System.Drawing.Color.Silver
		Me._chkPATH_2_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPATH_2_6.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPATH_2_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPATH_2.SetIndex(Me._chkPATH_2_6, CType(6, Short))
		Me._chkPATH_2_6.Location = New System.Drawing.Point(155, 16)
		Me._chkPATH_2_6.Name = "_chkPATH_2_6"
		Me._chkPATH_2_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPATH_2_6.Size = New System.Drawing.Size(25, 25)
		Me._chkPATH_2_6.TabIndex = 36
		Me._chkPATH_2_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkPATH_2_6.UseVisualStyleBackColor = False
		Me._chkPATH_2_5.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkPATH_2_5.BackColor = System.Drawing.Color.Silver
		Me._chkPATH_2_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPATH_2_5.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPATH_2_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPATH_2.SetIndex(Me._chkPATH_2_5, CType(5, Short))
		Me._chkPATH_2_5.Location = New System.Drawing.Point(130, 16)
		Me._chkPATH_2_5.Name = "_chkPATH_2_5"
		Me._chkPATH_2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPATH_2_5.Size = New System.Drawing.Size(25, 25)
		Me._chkPATH_2_5.TabIndex = 35
		Me._chkPATH_2_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkPATH_2_5.UseVisualStyleBackColor = False
		Me._chkPATH_2_4.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkPATH_2_4.BackColor = System.Drawing.Color.Silver
		Me._chkPATH_2_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPATH_2_4.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPATH_2_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPATH_2.SetIndex(Me._chkPATH_2_4, CType(4, Short))
		Me._chkPATH_2_4.Location = New System.Drawing.Point(105, 16)
		Me._chkPATH_2_4.Name = "_chkPATH_2_4"
		Me._chkPATH_2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPATH_2_4.Size = New System.Drawing.Size(25, 25)
		Me._chkPATH_2_4.TabIndex = 34
		Me._chkPATH_2_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkPATH_2_4.UseVisualStyleBackColor = False
		Me._chkPATH_2_3.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkPATH_2_3.BackColor = System.Drawing.Color.Silver
		Me._chkPATH_2_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPATH_2_3.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPATH_2_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPATH_2.SetIndex(Me._chkPATH_2_3, CType(3, Short))
		Me._chkPATH_2_3.Location = New System.Drawing.Point(79, 16)
		Me._chkPATH_2_3.Name = "_chkPATH_2_3"
		Me._chkPATH_2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPATH_2_3.Size = New System.Drawing.Size(25, 25)
		Me._chkPATH_2_3.TabIndex = 33
		Me._chkPATH_2_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkPATH_2_3.UseVisualStyleBackColor = False
		Me._chkPATH_2_2.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkPATH_2_2.BackColor = System.Drawing.Color.Silver
		Me._chkPATH_2_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPATH_2_2.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPATH_2_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPATH_2.SetIndex(Me._chkPATH_2_2, CType(2, Short))
		Me._chkPATH_2_2.Location = New System.Drawing.Point(54, 16)
		Me._chkPATH_2_2.Name = "_chkPATH_2_2"
		Me._chkPATH_2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPATH_2_2.Size = New System.Drawing.Size(25, 25)
		Me._chkPATH_2_2.TabIndex = 32
		Me._chkPATH_2_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkPATH_2_2.UseVisualStyleBackColor = False
		Me._chkPATH_2_1.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkPATH_2_1.BackColor = System.Drawing.Color.Silver
		Me._chkPATH_2_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPATH_2_1.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPATH_2_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPATH_2.SetIndex(Me._chkPATH_2_1, CType(1, Short))
		Me._chkPATH_2_1.Location = New System.Drawing.Point(29, 16)
		Me._chkPATH_2_1.Name = "_chkPATH_2_1"
		Me._chkPATH_2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPATH_2_1.Size = New System.Drawing.Size(25, 25)
		Me._chkPATH_2_1.TabIndex = 31
		Me._chkPATH_2_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkPATH_2_1.UseVisualStyleBackColor = False
		Me._chkPATH_2_0.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkPATH_2_0.BackColor = System.Drawing.Color.Silver
		Me._chkPATH_2_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPATH_2_0.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPATH_2_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPATH_2.SetIndex(Me._chkPATH_2_0, CType(0, Short))
		Me._chkPATH_2_0.Location = New System.Drawing.Point(4, 16)
		Me._chkPATH_2_0.Name = "_chkPATH_2_0"
		Me._chkPATH_2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPATH_2_0.Size = New System.Drawing.Size(25, 25)
		Me._chkPATH_2_0.TabIndex = 23
		Me._chkPATH_2_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkPATH_2_0.UseVisualStyleBackColor = False
		Me._cmdShowPathParam_1.BackColor = System.Drawing.SystemColors.Control
		Me._cmdShowPathParam_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdShowPathParam_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdShowPathParam_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdShowPathParam.SetIndex(Me._cmdShowPathParam_1, CType(1, Short))
		Me._cmdShowPathParam_1.Location = New System.Drawing.Point(416, 16)
		Me._cmdShowPathParam_1.Name = "_cmdShowPathParam_1"
		Me._cmdShowPathParam_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdShowPathParam_1.Size = New System.Drawing.Size(193, 25)
		Me._cmdShowPathParam_1.TabIndex = 22
		Me._cmdShowPathParam_1.Text = "Pfadparameter anzeigen"
		Me._cmdShowPathParam_1.UseVisualStyleBackColor = False
		Me._tabSwitchSections_TabPage2.Controls.Add(Me.Label7)
		Me._tabSwitchSections_TabPage2.Controls.Add(Me.Label4)
		Me._tabSwitchSections_TabPage2.Controls.Add(Me.PictureBox7)
		Me._tabSwitchSections_TabPage2.Controls.Add(Me.PictureBox4)
		Me._tabSwitchSections_TabPage2.Controls.Add(Me._fraManning_2)
		Me._tabSwitchSections_TabPage2.Controls.Add(Me._fraGeometry_2)
		Me._tabSwitchSections_TabPage2.Controls.Add(Me._fraBasicSettings_2)
		Me._tabSwitchSections_TabPage2.Controls.Add(Me._fraBasicParameters_2)
		Me._tabSwitchSections_TabPage2.Controls.Add(Me._fraMedium_2)
		Me._tabSwitchSections_TabPage2.Controls.Add(Me._fraSignalPlausibility_2)
		Me._tabSwitchSections_TabPage2.Controls.Add(Me._tabIO_2)
		Me._tabSwitchSections_TabPage2.Controls.Add(Me._fraPathSelect_2)
		Me._tabSwitchSections_TabPage2.Location = New System.Drawing.Point(4, 22)
		Me._tabSwitchSections_TabPage2.Name = "_tabSwitchSections_TabPage2"
		Me._tabSwitchSections_TabPage2.Size = New System.Drawing.Size(992, 464)
		Me._tabSwitchSections_TabPage2.TabIndex = 2
		Me._tabSwitchSections_TabPage2.Text = "Sektion 3"
		Me.Label7.BackColor = System.Drawing.SystemColors.Control
		Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.Location = New System.Drawing.Point(854, 28)
		Me.Label7.Name = "Label7"
		Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label7.Size = New System.Drawing.Size(44, 18)
		Me.Label7.TabIndex = 613
		Me.Label7.Text = "Aktiv"
		Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label4.BackColor = System.Drawing.SystemColors.Control
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label4.Location = New System.Drawing.Point(697, 28)
		Me.Label4.Name = "Label4"
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.Size = New System.Drawing.Size(50, 18)
		Me.Label4.TabIndex = 612
		Me.Label4.Text = "Inaktiv"
		Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.PictureBox7.BackColor = System.Drawing.Color.SeaGreen
		Me.PictureBox7.Location = New System.Drawing.Point(778, 25)
		Me.PictureBox7.Name = "PictureBox7"
		Me.PictureBox7.Size = New System.Drawing.Size(22, 21)
		Me.PictureBox7.TabIndex = 611
		Me.PictureBox7.TabStop = False
		Me.PictureBox4.BackColor = System.Drawing.Color.Silver
		Me.PictureBox4.Location = New System.Drawing.Point(654, 25)
		Me.PictureBox4.Name = "PictureBox4"
		Me.PictureBox4.Size = New System.Drawing.Size(22, 21)
		Me.PictureBox4.TabIndex = 526
		Me.PictureBox4.TabStop = False
		Me._fraManning_2.BackColor = System.Drawing.SystemColors.Control
		Me._fraManning_2.Controls.Add(Me._chkManningENABLED_2)
		Me._fraManning_2.Controls.Add(Me._txtManningH_MAX_2)
		Me._fraManning_2.Controls.Add(Me._chkIndividualCurve_2)
		Me._fraManning_2.Controls.Add(Me._cmdSetManningValues_2)
		Me._fraManning_2.Controls.Add(Me._cmdSetCurveValues_2)
		Me._fraManning_2.Controls.Add(Me._lblManningH_MAX_2)
		Me._fraManning_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraManning_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraManning.SetIndex(Me._fraManning_2, CType(2, Short))
		Me._fraManning_2.Location = New System.Drawing.Point(15, 320)
		Me._fraManning_2.Name = "_fraManning_2"
		Me._fraManning_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraManning_2.Size = New System.Drawing.Size(305, 113)
		Me._fraManning_2.TabIndex = 457
		Me._fraManning_2.TabStop = False
		Me._fraManning_2.Text = "Trockenwetterabfluss"
		Me._chkManningENABLED_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkManningENABLED_2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._chkManningENABLED_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkManningENABLED_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkManningENABLED_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkManningENABLED.SetIndex(Me._chkManningENABLED_2, CType(2, Short))
		Me._chkManningENABLED_2.Location = New System.Drawing.Point(8, 56)
		Me._chkManningENABLED_2.Name = "_chkManningENABLED_2"
		Me._chkManningENABLED_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkManningENABLED_2.Size = New System.Drawing.Size(201, 25)
		Me._chkManningENABLED_2.TabIndex = 471
		Me._chkManningENABLED_2.Text = "Manning-Strickler verwenden"
		Me._chkManningENABLED_2.UseVisualStyleBackColor = False
		Me._txtManningH_MAX_2.AcceptsReturn = True
		Me._txtManningH_MAX_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtManningH_MAX_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtManningH_MAX_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtManningH_MAX_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtManningH_MAX.SetIndex(Me._txtManningH_MAX_2, CType(2, Short))
		Me._txtManningH_MAX_2.Location = New System.Drawing.Point(200, 88)
		Me._txtManningH_MAX_2.MaxLength = 0
		Me._txtManningH_MAX_2.Name = "_txtManningH_MAX_2"
		Me._txtManningH_MAX_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtManningH_MAX_2.Size = New System.Drawing.Size(97, 23)
		Me._txtManningH_MAX_2.TabIndex = 472
		Me._txtManningH_MAX_2.Text = "0"
		Me._chkIndividualCurve_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkIndividualCurve_2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._chkIndividualCurve_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkIndividualCurve_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkIndividualCurve_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkIndividualCurve.SetIndex(Me._chkIndividualCurve_2, CType(2, Short))
		Me._chkIndividualCurve_2.Location = New System.Drawing.Point(8, 24)
		Me._chkIndividualCurve_2.Name = "_chkIndividualCurve_2"
		Me._chkIndividualCurve_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkIndividualCurve_2.Size = New System.Drawing.Size(201, 33)
		Me._chkIndividualCurve_2.TabIndex = 489
		Me._chkIndividualCurve_2.Text = "Eigene Abflusskurve definieren"
		Me._chkIndividualCurve_2.UseVisualStyleBackColor = False
		Me._cmdSetManningValues_2.BackColor = System.Drawing.SystemColors.Control
		Me._cmdSetManningValues_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdSetManningValues_2.Enabled = False
		Me._cmdSetManningValues_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdSetManningValues_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSetManningValues.SetIndex(Me._cmdSetManningValues_2, CType(2, Short))
		Me._cmdSetManningValues_2.Location = New System.Drawing.Point(216, 48)
		Me._cmdSetManningValues_2.Name = "_cmdSetManningValues_2"
		Me._cmdSetManningValues_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdSetManningValues_2.Size = New System.Drawing.Size(81, 33)
		Me._cmdSetManningValues_2.TabIndex = 501
		Me._cmdSetManningValues_2.Text = "Werte ändern"
		Me._cmdSetManningValues_2.UseVisualStyleBackColor = False
		Me._cmdSetCurveValues_2.BackColor = System.Drawing.SystemColors.Control
		Me._cmdSetCurveValues_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdSetCurveValues_2.Enabled = False
		Me._cmdSetCurveValues_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdSetCurveValues_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSetCurveValues.SetIndex(Me._cmdSetCurveValues_2, CType(2, Short))
		Me._cmdSetCurveValues_2.Location = New System.Drawing.Point(216, 16)
		Me._cmdSetCurveValues_2.Name = "_cmdSetCurveValues_2"
		Me._cmdSetCurveValues_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdSetCurveValues_2.Size = New System.Drawing.Size(81, 33)
		Me._cmdSetCurveValues_2.TabIndex = 517
		Me._cmdSetCurveValues_2.Text = "Kurve definieren"
		Me._cmdSetCurveValues_2.UseVisualStyleBackColor = False
		Me._lblManningH_MAX_2.BackColor = System.Drawing.SystemColors.Control
		Me._lblManningH_MAX_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblManningH_MAX_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblManningH_MAX_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblManningH_MAX.SetIndex(Me._lblManningH_MAX_2, CType(2, Short))
		Me._lblManningH_MAX_2.Location = New System.Drawing.Point(8, 88)
		Me._lblManningH_MAX_2.Name = "_lblManningH_MAX_2"
		Me._lblManningH_MAX_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblManningH_MAX_2.Size = New System.Drawing.Size(185, 16)
		Me._lblManningH_MAX_2.TabIndex = 528
		Me._lblManningH_MAX_2.Text = "max. Manning Pegel"
		Me._lblManningH_MAX_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._fraGeometry_2.BackColor = System.Drawing.SystemColors.Control
		Me._fraGeometry_2.Controls.Add(Me.cmbGeometryTYP3)
		Me._fraGeometry_2.Controls.Add(Me.CmbDrainTYP3)
		Me._fraGeometry_2.Controls.Add(Me._cmdDefineElevations_2)
		Me._fraGeometry_2.Controls.Add(Me._txtDIAMETER_2)
		Me._fraGeometry_2.Controls.Add(Me._lblSectionTYP_2)
		Me._fraGeometry_2.Controls.Add(Me._lblDIAMETER_2)
		Me._fraGeometry_2.Controls.Add(Me._lblGeometryTYP_2)
		Me._fraGeometry_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraGeometry_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraGeometry.SetIndex(Me._fraGeometry_2, CType(2, Short))
		Me._fraGeometry_2.Location = New System.Drawing.Point(16, 176)
		Me._fraGeometry_2.Name = "_fraGeometry_2"
		Me._fraGeometry_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraGeometry_2.Size = New System.Drawing.Size(305, 121)
		Me._fraGeometry_2.TabIndex = 525
		Me._fraGeometry_2.TabStop = False
		Me._fraGeometry_2.Text = "Gerinne"
		Me.cmbGeometryTYP3.FormattingEnabled = True
		Me.cmbGeometryTYP3.Items.AddRange(New Object(){"round", "square", "round via spline"})
		Me.cmbGeometryTYP3.Location = New System.Drawing.Point(199, 44)
		Me.cmbGeometryTYP3.Name = "cmbGeometryTYP3"
		Me.cmbGeometryTYP3.Size = New System.Drawing.Size(97, 24)
		Me.cmbGeometryTYP3.TabIndex = 534
		Me.CmbDrainTYP3.DropDownWidth = 250
		Me.CmbDrainTYP3.FormattingEnabled = True
		Me.CmbDrainTYP3.Items.AddRange(New Object(){"not activated", "open channel", "partially filled and/or filled pipe/compound", "filled pipe/filled compound"})
		Me.CmbDrainTYP3.Location = New System.Drawing.Point(199, 16)
		Me.CmbDrainTYP3.Name = "CmbDrainTYP3"
		Me.CmbDrainTYP3.Size = New System.Drawing.Size(97, 24)
		Me.CmbDrainTYP3.TabIndex = 533
		Me._cmdDefineElevations_2.BackColor = System.Drawing.SystemColors.Control
		Me._cmdDefineElevations_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdDefineElevations_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdDefineElevations_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdDefineElevations.SetIndex(Me._cmdDefineElevations_2, CType(2, Short))
		Me._cmdDefineElevations_2.Location = New System.Drawing.Point(56, 96)
		Me._cmdDefineElevations_2.Name = "_cmdDefineElevations_2"
		Me._cmdDefineElevations_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdDefineElevations_2.Size = New System.Drawing.Size(225, 17)
		Me._cmdDefineElevations_2.TabIndex = 527
		Me._cmdDefineElevations_2.Text = "Stützstellen definieren"
		Me._cmdDefineElevations_2.UseVisualStyleBackColor = False
		Me._txtDIAMETER_2.AcceptsReturn = True
		Me._txtDIAMETER_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtDIAMETER_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDIAMETER_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDIAMETER_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDIAMETER.SetIndex(Me._txtDIAMETER_2, CType(2, Short))
		Me._txtDIAMETER_2.Location = New System.Drawing.Point(200, 72)
		Me._txtDIAMETER_2.MaxLength = 0
		Me._txtDIAMETER_2.Name = "_txtDIAMETER_2"
		Me._txtDIAMETER_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtDIAMETER_2.Size = New System.Drawing.Size(97, 23)
		Me._txtDIAMETER_2.TabIndex = 526
		Me._txtDIAMETER_2.Text = "1.000"
		Me._lblSectionTYP_2.BackColor = System.Drawing.SystemColors.Control
		Me._lblSectionTYP_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSectionTYP_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSectionTYP_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSectionTYP.SetIndex(Me._lblSectionTYP_2, CType(2, Short))
		Me._lblSectionTYP_2.Location = New System.Drawing.Point(8, 19)
		Me._lblSectionTYP_2.Name = "_lblSectionTYP_2"
		Me._lblSectionTYP_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSectionTYP_2.Size = New System.Drawing.Size(185, 25)
		Me._lblSectionTYP_2.TabIndex = 532
		Me._lblSectionTYP_2.Text = "Gerinnetyp"
		Me._lblSectionTYP_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblDIAMETER_2.BackColor = System.Drawing.SystemColors.Control
		Me._lblDIAMETER_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDIAMETER_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDIAMETER_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDIAMETER.SetIndex(Me._lblDIAMETER_2, CType(2, Short))
		Me._lblDIAMETER_2.Location = New System.Drawing.Point(8, 72)
		Me._lblDIAMETER_2.Name = "_lblDIAMETER_2"
		Me._lblDIAMETER_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDIAMETER_2.Size = New System.Drawing.Size(185, 24)
		Me._lblDIAMETER_2.TabIndex = 531
		Me._lblDIAMETER_2.Text = "Durchmesser (m)"
		Me._lblDIAMETER_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblGeometryTYP_2.BackColor = System.Drawing.SystemColors.Control
		Me._lblGeometryTYP_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblGeometryTYP_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblGeometryTYP_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblGeometryTYP.SetIndex(Me._lblGeometryTYP_2, CType(2, Short))
		Me._lblGeometryTYP_2.Location = New System.Drawing.Point(8, 48)
		Me._lblGeometryTYP_2.Name = "_lblGeometryTYP_2"
		Me._lblGeometryTYP_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblGeometryTYP_2.Size = New System.Drawing.Size(185, 25)
		Me._lblGeometryTYP_2.TabIndex = 530
		Me._lblGeometryTYP_2.Text = "Gerinneform"
		Me._lblGeometryTYP_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._fraBasicSettings_2.BackColor = System.Drawing.SystemColors.Control
		Me._fraBasicSettings_2.Controls.Add(Me.cmbCalModel3)
		Me._fraBasicSettings_2.Controls.Add(Me._txtBURNOUT_2)
		Me._fraBasicSettings_2.Controls.Add(Me._chkSPLINE_CORR_2)
		Me._fraBasicSettings_2.Controls.Add(Me._txtSPLINE_KR_2)
		Me._fraBasicSettings_2.Controls.Add(Me._txtMIDSECTION_KR_2)
		Me._fraBasicSettings_2.Controls.Add(Me._txtMEANSECTION_KR_2)
		Me._fraBasicSettings_2.Controls.Add(Me._txtMEANSECTION_KS_2)
		Me._fraBasicSettings_2.Controls.Add(Me._lblMEANSECTION_KR_2)
		Me._fraBasicSettings_2.Controls.Add(Me._lblBURNOUT_2)
		Me._fraBasicSettings_2.Controls.Add(Me._lblSPLINE_CORR_2)
		Me._fraBasicSettings_2.Controls.Add(Me._lblSPLINE_KR_2)
		Me._fraBasicSettings_2.Controls.Add(Me._lblSectionMETHODE_2)
		Me._fraBasicSettings_2.Controls.Add(Me._lblMIDSECTION_KR_2)
		Me._fraBasicSettings_2.Controls.Add(Me._lblMEANSECTION_KS_2)
		Me._fraBasicSettings_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraBasicSettings_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraBasicSettings.SetIndex(Me._fraBasicSettings_2, CType(2, Short))
		Me._fraBasicSettings_2.Location = New System.Drawing.Point(327, 320)
		Me._fraBasicSettings_2.Name = "_fraBasicSettings_2"
		Me._fraBasicSettings_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraBasicSettings_2.Size = New System.Drawing.Size(305, 177)
		Me._fraBasicSettings_2.TabIndex = 510
		Me._fraBasicSettings_2.TabStop = False
		Me._fraBasicSettings_2.Text = "Grundeinstellungen"
		Me.cmbCalModel3.FormattingEnabled = True
		Me.cmbCalModel3.Items.AddRange(New Object(){"please define", "mid section", "mean section", "smart section"})
		Me.cmbCalModel3.Location = New System.Drawing.Point(184, 12)
		Me.cmbCalModel3.Name = "cmbCalModel3"
		Me.cmbCalModel3.Size = New System.Drawing.Size(113, 24)
		Me.cmbCalModel3.TabIndex = 525
		Me._txtBURNOUT_2.AcceptsReturn = True
		Me._txtBURNOUT_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtBURNOUT_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtBURNOUT_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtBURNOUT_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtBURNOUT.SetIndex(Me._txtBURNOUT_2, CType(2, Short))
		Me._txtBURNOUT_2.Location = New System.Drawing.Point(184, 152)
		Me._txtBURNOUT_2.MaxLength = 0
		Me._txtBURNOUT_2.Name = "_txtBURNOUT_2"
		Me._txtBURNOUT_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtBURNOUT_2.Size = New System.Drawing.Size(113, 23)
		Me._txtBURNOUT_2.TabIndex = 516
		Me._txtBURNOUT_2.Text = "0"
		Me._chkSPLINE_CORR_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkSPLINE_CORR_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkSPLINE_CORR_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkSPLINE_CORR_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSPLINE_CORR.SetIndex(Me._chkSPLINE_CORR_2, CType(2, Short))
		Me._chkSPLINE_CORR_2.Location = New System.Drawing.Point(184, 136)
		Me._chkSPLINE_CORR_2.Name = "_chkSPLINE_CORR_2"
		Me._chkSPLINE_CORR_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkSPLINE_CORR_2.Size = New System.Drawing.Size(25, 17)
		Me._chkSPLINE_CORR_2.TabIndex = 515
		Me._chkSPLINE_CORR_2.UseVisualStyleBackColor = False
		Me._txtSPLINE_KR_2.AcceptsReturn = True
		Me._txtSPLINE_KR_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtSPLINE_KR_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtSPLINE_KR_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtSPLINE_KR_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSPLINE_KR.SetIndex(Me._txtSPLINE_KR_2, CType(2, Short))
		Me._txtSPLINE_KR_2.Location = New System.Drawing.Point(184, 112)
		Me._txtSPLINE_KR_2.MaxLength = 0
		Me._txtSPLINE_KR_2.Name = "_txtSPLINE_KR_2"
		Me._txtSPLINE_KR_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtSPLINE_KR_2.Size = New System.Drawing.Size(113, 23)
		Me._txtSPLINE_KR_2.TabIndex = 514
		Me._txtSPLINE_KR_2.Text = "0.1"
		Me._txtMIDSECTION_KR_2.AcceptsReturn = True
		Me._txtMIDSECTION_KR_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtMIDSECTION_KR_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtMIDSECTION_KR_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtMIDSECTION_KR_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMIDSECTION_KR.SetIndex(Me._txtMIDSECTION_KR_2, CType(2, Short))
		Me._txtMIDSECTION_KR_2.Location = New System.Drawing.Point(184, 40)
		Me._txtMIDSECTION_KR_2.MaxLength = 0
		Me._txtMIDSECTION_KR_2.Name = "_txtMIDSECTION_KR_2"
		Me._txtMIDSECTION_KR_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtMIDSECTION_KR_2.Size = New System.Drawing.Size(113, 23)
		Me._txtMIDSECTION_KR_2.TabIndex = 513
		Me._txtMIDSECTION_KR_2.Text = "0.6"
		Me._txtMEANSECTION_KR_2.AcceptsReturn = True
		Me._txtMEANSECTION_KR_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtMEANSECTION_KR_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtMEANSECTION_KR_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtMEANSECTION_KR_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMEANSECTION_KR.SetIndex(Me._txtMEANSECTION_KR_2, CType(2, Short))
		Me._txtMEANSECTION_KR_2.Location = New System.Drawing.Point(184, 88)
		Me._txtMEANSECTION_KR_2.MaxLength = 0
		Me._txtMEANSECTION_KR_2.Name = "_txtMEANSECTION_KR_2"
		Me._txtMEANSECTION_KR_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtMEANSECTION_KR_2.Size = New System.Drawing.Size(113, 23)
		Me._txtMEANSECTION_KR_2.TabIndex = 512
		Me._txtMEANSECTION_KR_2.Text = "0.8"
		Me._txtMEANSECTION_KS_2.AcceptsReturn = True
		Me._txtMEANSECTION_KS_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtMEANSECTION_KS_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtMEANSECTION_KS_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtMEANSECTION_KS_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMEANSECTION_KS.SetIndex(Me._txtMEANSECTION_KS_2, CType(2, Short))
		Me._txtMEANSECTION_KS_2.Location = New System.Drawing.Point(184, 64)
		Me._txtMEANSECTION_KS_2.MaxLength = 0
		Me._txtMEANSECTION_KS_2.Name = "_txtMEANSECTION_KS_2"
		Me._txtMEANSECTION_KS_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtMEANSECTION_KS_2.Size = New System.Drawing.Size(113, 23)
		Me._txtMEANSECTION_KS_2.TabIndex = 511
		Me._txtMEANSECTION_KS_2.Text = "0.1"
		Me._lblMEANSECTION_KR_2.BackColor = System.Drawing.SystemColors.Control
		Me._lblMEANSECTION_KR_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblMEANSECTION_KR_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblMEANSECTION_KR_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMEANSECTION_KR.SetIndex(Me._lblMEANSECTION_KR_2, CType(2, Short))
		Me._lblMEANSECTION_KR_2.Location = New System.Drawing.Point(8, 88)
		Me._lblMEANSECTION_KR_2.Name = "_lblMEANSECTION_KR_2"
		Me._lblMEANSECTION_KR_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblMEANSECTION_KR_2.Size = New System.Drawing.Size(169, 24)
		Me._lblMEANSECTION_KR_2.TabIndex = 524
		Me._lblMEANSECTION_KR_2.Text = "Wichtungsfaktor KB"
		Me._lblMEANSECTION_KR_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblBURNOUT_2.BackColor = System.Drawing.SystemColors.Control
		Me._lblBURNOUT_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblBURNOUT_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblBURNOUT_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblBURNOUT.SetIndex(Me._lblBURNOUT_2, CType(2, Short))
		Me._lblBURNOUT_2.Location = New System.Drawing.Point(8, 152)
		Me._lblBURNOUT_2.Name = "_lblBURNOUT_2"
		Me._lblBURNOUT_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblBURNOUT_2.Size = New System.Drawing.Size(169, 17)
		Me._lblBURNOUT_2.TabIndex = 523
		Me._lblBURNOUT_2.Text = "Haltezeit"
		Me._lblBURNOUT_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblSPLINE_CORR_2.BackColor = System.Drawing.SystemColors.Control
		Me._lblSPLINE_CORR_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSPLINE_CORR_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSPLINE_CORR_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSPLINE_CORR.SetIndex(Me._lblSPLINE_CORR_2, CType(2, Short))
		Me._lblSPLINE_CORR_2.Location = New System.Drawing.Point(8, 136)
		Me._lblSPLINE_CORR_2.Name = "_lblSPLINE_CORR_2"
		Me._lblSPLINE_CORR_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSPLINE_CORR_2.Size = New System.Drawing.Size(169, 17)
		Me._lblSPLINE_CORR_2.TabIndex = 522
		Me._lblSPLINE_CORR_2.Text = "dynamische Splinekorrektur"
		Me._lblSPLINE_CORR_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblSPLINE_KR_2.BackColor = System.Drawing.SystemColors.Control
		Me._lblSPLINE_KR_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSPLINE_KR_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSPLINE_KR_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSPLINE_KR.SetIndex(Me._lblSPLINE_KR_2, CType(2, Short))
		Me._lblSPLINE_KR_2.Location = New System.Drawing.Point(8, 112)
		Me._lblSPLINE_KR_2.Name = "_lblSPLINE_KR_2"
		Me._lblSPLINE_KR_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSPLINE_KR_2.Size = New System.Drawing.Size(169, 24)
		Me._lblSPLINE_KR_2.TabIndex = 521
		Me._lblSPLINE_KR_2.Text = "Spline KR"
		Me._lblSPLINE_KR_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblSectionMETHODE_2.BackColor = System.Drawing.SystemColors.Control
		Me._lblSectionMETHODE_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSectionMETHODE_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSectionMETHODE_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSectionMETHODE.SetIndex(Me._lblSectionMETHODE_2, CType(2, Short))
		Me._lblSectionMETHODE_2.Location = New System.Drawing.Point(8, 16)
		Me._lblSectionMETHODE_2.Name = "_lblSectionMETHODE_2"
		Me._lblSectionMETHODE_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSectionMETHODE_2.Size = New System.Drawing.Size(169, 25)
		Me._lblSectionMETHODE_2.TabIndex = 520
		Me._lblSectionMETHODE_2.Text = "Berechnungsmethode"
		Me._lblSectionMETHODE_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblMIDSECTION_KR_2.BackColor = System.Drawing.SystemColors.Control
		Me._lblMIDSECTION_KR_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblMIDSECTION_KR_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblMIDSECTION_KR_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMIDSECTION_KR.SetIndex(Me._lblMIDSECTION_KR_2, CType(2, Short))
		Me._lblMIDSECTION_KR_2.Location = New System.Drawing.Point(8, 40)
		Me._lblMIDSECTION_KR_2.Name = "_lblMIDSECTION_KR_2"
		Me._lblMIDSECTION_KR_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblMIDSECTION_KR_2.Size = New System.Drawing.Size(169, 24)
		Me._lblMIDSECTION_KR_2.TabIndex = 519
		Me._lblMIDSECTION_KR_2.Text = "Rauhigkeitsfaktor K"
		Me._lblMIDSECTION_KR_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblMEANSECTION_KS_2.BackColor = System.Drawing.SystemColors.Control
		Me._lblMEANSECTION_KS_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblMEANSECTION_KS_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblMEANSECTION_KS_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMEANSECTION_KS.SetIndex(Me._lblMEANSECTION_KS_2, CType(2, Short))
		Me._lblMEANSECTION_KS_2.Location = New System.Drawing.Point(8, 64)
		Me._lblMEANSECTION_KS_2.Name = "_lblMEANSECTION_KS_2"
		Me._lblMEANSECTION_KS_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblMEANSECTION_KS_2.Size = New System.Drawing.Size(169, 24)
		Me._lblMEANSECTION_KS_2.TabIndex = 518
		Me._lblMEANSECTION_KS_2.Text = "Wichtungsfaktor KS"
		Me._lblMEANSECTION_KS_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._fraBasicParameters_2.BackColor = System.Drawing.SystemColors.Control
		Me._fraBasicParameters_2.Controls.Add(Me.cmbDampTYP3)
		Me._fraBasicParameters_2.Controls.Add(Me._txtMIN_GOOD_PATH_2)
		Me._fraBasicParameters_2.Controls.Add(Me._chkPATHSUBSTITUTION_2)
		Me._fraBasicParameters_2.Controls.Add(Me._txtPIPE_SWITCH_OFF_2)
		Me._fraBasicParameters_2.Controls.Add(Me._txtDamp_TIME_2)
		Me._fraBasicParameters_2.Controls.Add(Me._txtTEMP_OFFSET_2)
		Me._fraBasicParameters_2.Controls.Add(Me._txtLOWLEVELCUTOFF_2)
		Me._fraBasicParameters_2.Controls.Add(Me._txtLOWFLOWCUTOFF_2)
		Me._fraBasicParameters_2.Controls.Add(Me._txtP_SENSOR_2)
		Me._fraBasicParameters_2.Controls.Add(Me._lblMIN_GOOD_PATH_2)
		Me._fraBasicParameters_2.Controls.Add(Me._lblPIPE_SWITCH_OFF_2)
		Me._fraBasicParameters_2.Controls.Add(Me._lblDamp_TIME_2)
		Me._fraBasicParameters_2.Controls.Add(Me._lblDampTYP_2)
		Me._fraBasicParameters_2.Controls.Add(Me._lblTEMP_OFFSET_2)
		Me._fraBasicParameters_2.Controls.Add(Me._lblLOWLEVELCUTOFF_2)
		Me._fraBasicParameters_2.Controls.Add(Me._lblLOWFLOWCUTOFF_2)
		Me._fraBasicParameters_2.Controls.Add(Me._lblP_SENSOR_2)
		Me._fraBasicParameters_2.Controls.Add(Me._lblPATHSUBSTITUTION_2)
		Me._fraBasicParameters_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraBasicParameters_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraBasicParameters.SetIndex(Me._fraBasicParameters_2, CType(2, Short))
		Me._fraBasicParameters_2.Location = New System.Drawing.Point(654, 176)
		Me._fraBasicParameters_2.Name = "_fraBasicParameters_2"
		Me._fraBasicParameters_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraBasicParameters_2.Size = New System.Drawing.Size(305, 281)
		Me._fraBasicParameters_2.TabIndex = 493
		Me._fraBasicParameters_2.TabStop = False
		Me._fraBasicParameters_2.Text = "Basisparameter"
		Me.cmbDampTYP3.FormattingEnabled = True
		Me.cmbDampTYP3.Items.AddRange(New Object(){"none", "standard", "smart"})
		Me.cmbDampTYP3.Location = New System.Drawing.Point(184, 111)
		Me.cmbDampTYP3.Name = "cmbDampTYP3"
		Me.cmbDampTYP3.Size = New System.Drawing.Size(113, 24)
		Me.cmbDampTYP3.TabIndex = 599
		Me._txtMIN_GOOD_PATH_2.AcceptsReturn = True
		Me._txtMIN_GOOD_PATH_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtMIN_GOOD_PATH_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtMIN_GOOD_PATH_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtMIN_GOOD_PATH_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMIN_GOOD_PATH.SetIndex(Me._txtMIN_GOOD_PATH_2, CType(2, Short))
		Me._txtMIN_GOOD_PATH_2.Location = New System.Drawing.Point(184, 208)
		Me._txtMIN_GOOD_PATH_2.MaxLength = 0
		Me._txtMIN_GOOD_PATH_2.Name = "_txtMIN_GOOD_PATH_2"
		Me._txtMIN_GOOD_PATH_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtMIN_GOOD_PATH_2.Size = New System.Drawing.Size(113, 23)
		Me._txtMIN_GOOD_PATH_2.TabIndex = 597
		Me._txtMIN_GOOD_PATH_2.Text = "0"
		Me._chkPATHSUBSTITUTION_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkPATHSUBSTITUTION_2.Checked = True
		Me._chkPATHSUBSTITUTION_2.CheckState = System.Windows.Forms.CheckState.Checked
		Me._chkPATHSUBSTITUTION_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPATHSUBSTITUTION_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPATHSUBSTITUTION_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPATHSUBSTITUTION.SetIndex(Me._chkPATHSUBSTITUTION_2, CType(2, Short))
		Me._chkPATHSUBSTITUTION_2.Location = New System.Drawing.Point(184, 184)
		Me._chkPATHSUBSTITUTION_2.Name = "_chkPATHSUBSTITUTION_2"
		Me._chkPATHSUBSTITUTION_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPATHSUBSTITUTION_2.Size = New System.Drawing.Size(25, 17)
		Me._chkPATHSUBSTITUTION_2.TabIndex = 500
		Me._chkPATHSUBSTITUTION_2.UseVisualStyleBackColor = False
		Me._txtPIPE_SWITCH_OFF_2.AcceptsReturn = True
		Me._txtPIPE_SWITCH_OFF_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtPIPE_SWITCH_OFF_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPIPE_SWITCH_OFF_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPIPE_SWITCH_OFF_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPIPE_SWITCH_OFF.SetIndex(Me._txtPIPE_SWITCH_OFF_2, CType(2, Short))
		Me._txtPIPE_SWITCH_OFF_2.Location = New System.Drawing.Point(184, 160)
		Me._txtPIPE_SWITCH_OFF_2.MaxLength = 0
		Me._txtPIPE_SWITCH_OFF_2.Name = "_txtPIPE_SWITCH_OFF_2"
		Me._txtPIPE_SWITCH_OFF_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPIPE_SWITCH_OFF_2.Size = New System.Drawing.Size(113, 23)
		Me._txtPIPE_SWITCH_OFF_2.TabIndex = 499
		Me._txtPIPE_SWITCH_OFF_2.Text = "0.98"
		Me._txtDamp_TIME_2.AcceptsReturn = True
		Me._txtDamp_TIME_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtDamp_TIME_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDamp_TIME_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDamp_TIME_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDamp_TIME.SetIndex(Me._txtDamp_TIME_2, CType(2, Short))
		Me._txtDamp_TIME_2.Location = New System.Drawing.Point(184, 136)
		Me._txtDamp_TIME_2.MaxLength = 0
		Me._txtDamp_TIME_2.Name = "_txtDamp_TIME_2"
		Me._txtDamp_TIME_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtDamp_TIME_2.Size = New System.Drawing.Size(113, 23)
		Me._txtDamp_TIME_2.TabIndex = 498
		Me._txtDamp_TIME_2.Text = "10"
		Me._txtTEMP_OFFSET_2.AcceptsReturn = True
		Me._txtTEMP_OFFSET_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtTEMP_OFFSET_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtTEMP_OFFSET_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtTEMP_OFFSET_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTEMP_OFFSET.SetIndex(Me._txtTEMP_OFFSET_2, CType(2, Short))
		Me._txtTEMP_OFFSET_2.Location = New System.Drawing.Point(184, 88)
		Me._txtTEMP_OFFSET_2.MaxLength = 0
		Me._txtTEMP_OFFSET_2.Name = "_txtTEMP_OFFSET_2"
		Me._txtTEMP_OFFSET_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtTEMP_OFFSET_2.Size = New System.Drawing.Size(113, 23)
		Me._txtTEMP_OFFSET_2.TabIndex = 497
		Me._txtTEMP_OFFSET_2.Text = "0"
		Me._txtLOWLEVELCUTOFF_2.AcceptsReturn = True
		Me._txtLOWLEVELCUTOFF_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtLOWLEVELCUTOFF_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtLOWLEVELCUTOFF_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtLOWLEVELCUTOFF_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtLOWLEVELCUTOFF.SetIndex(Me._txtLOWLEVELCUTOFF_2, CType(2, Short))
		Me._txtLOWLEVELCUTOFF_2.Location = New System.Drawing.Point(184, 64)
		Me._txtLOWLEVELCUTOFF_2.MaxLength = 0
		Me._txtLOWLEVELCUTOFF_2.Name = "_txtLOWLEVELCUTOFF_2"
		Me._txtLOWLEVELCUTOFF_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtLOWLEVELCUTOFF_2.Size = New System.Drawing.Size(113, 23)
		Me._txtLOWLEVELCUTOFF_2.TabIndex = 496
		Me._txtLOWLEVELCUTOFF_2.Text = "0"
		Me._txtLOWFLOWCUTOFF_2.AcceptsReturn = True
		Me._txtLOWFLOWCUTOFF_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtLOWFLOWCUTOFF_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtLOWFLOWCUTOFF_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtLOWFLOWCUTOFF_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtLOWFLOWCUTOFF.SetIndex(Me._txtLOWFLOWCUTOFF_2, CType(2, Short))
		Me._txtLOWFLOWCUTOFF_2.Location = New System.Drawing.Point(184, 40)
		Me._txtLOWFLOWCUTOFF_2.MaxLength = 0
		Me._txtLOWFLOWCUTOFF_2.Name = "_txtLOWFLOWCUTOFF_2"
		Me._txtLOWFLOWCUTOFF_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtLOWFLOWCUTOFF_2.Size = New System.Drawing.Size(113, 23)
		Me._txtLOWFLOWCUTOFF_2.TabIndex = 495
		Me._txtLOWFLOWCUTOFF_2.Text = "0"
		Me._txtP_SENSOR_2.AcceptsReturn = True
		Me._txtP_SENSOR_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtP_SENSOR_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtP_SENSOR_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtP_SENSOR_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtP_SENSOR.SetIndex(Me._txtP_SENSOR_2, CType(2, Short))
		Me._txtP_SENSOR_2.Location = New System.Drawing.Point(184, 16)
		Me._txtP_SENSOR_2.MaxLength = 0
		Me._txtP_SENSOR_2.Name = "_txtP_SENSOR_2"
		Me._txtP_SENSOR_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtP_SENSOR_2.Size = New System.Drawing.Size(113, 23)
		Me._txtP_SENSOR_2.TabIndex = 494
		Me._txtP_SENSOR_2.Text = "0.02"
		Me._lblMIN_GOOD_PATH_2.BackColor = System.Drawing.SystemColors.Control
		Me._lblMIN_GOOD_PATH_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblMIN_GOOD_PATH_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblMIN_GOOD_PATH_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMIN_GOOD_PATH.SetIndex(Me._lblMIN_GOOD_PATH_2, CType(2, Short))
		Me._lblMIN_GOOD_PATH_2.Location = New System.Drawing.Point(8, 208)
		Me._lblMIN_GOOD_PATH_2.Name = "_lblMIN_GOOD_PATH_2"
		Me._lblMIN_GOOD_PATH_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblMIN_GOOD_PATH_2.Size = New System.Drawing.Size(169, 17)
		Me._lblMIN_GOOD_PATH_2.TabIndex = 598
		Me._lblMIN_GOOD_PATH_2.Text = "Mindestzahl funkt. Pfade"
		Me._lblMIN_GOOD_PATH_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblPIPE_SWITCH_OFF_2.BackColor = System.Drawing.SystemColors.Control
		Me._lblPIPE_SWITCH_OFF_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPIPE_SWITCH_OFF_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPIPE_SWITCH_OFF_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPIPE_SWITCH_OFF.SetIndex(Me._lblPIPE_SWITCH_OFF_2, CType(2, Short))
		Me._lblPIPE_SWITCH_OFF_2.Location = New System.Drawing.Point(16, 160)
		Me._lblPIPE_SWITCH_OFF_2.Name = "_lblPIPE_SWITCH_OFF_2"
		Me._lblPIPE_SWITCH_OFF_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPIPE_SWITCH_OFF_2.Size = New System.Drawing.Size(161, 24)
		Me._lblPIPE_SWITCH_OFF_2.TabIndex = 509
		Me._lblPIPE_SWITCH_OFF_2.Text = "Pegelmaximum"
		Me._lblPIPE_SWITCH_OFF_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblDamp_TIME_2.BackColor = System.Drawing.SystemColors.Control
		Me._lblDamp_TIME_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDamp_TIME_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDamp_TIME_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDamp_TIME.SetIndex(Me._lblDamp_TIME_2, CType(2, Short))
		Me._lblDamp_TIME_2.Location = New System.Drawing.Point(8, 136)
		Me._lblDamp_TIME_2.Name = "_lblDamp_TIME_2"
		Me._lblDamp_TIME_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDamp_TIME_2.Size = New System.Drawing.Size(169, 25)
		Me._lblDamp_TIME_2.TabIndex = 508
		Me._lblDamp_TIME_2.Text = "Dämpfungszeit [s]"
		Me._lblDamp_TIME_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblDampTYP_2.BackColor = System.Drawing.SystemColors.Control
		Me._lblDampTYP_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDampTYP_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDampTYP_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDampTYP.SetIndex(Me._lblDampTYP_2, CType(2, Short))
		Me._lblDampTYP_2.Location = New System.Drawing.Point(8, 112)
		Me._lblDampTYP_2.Name = "_lblDampTYP_2"
		Me._lblDampTYP_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDampTYP_2.Size = New System.Drawing.Size(169, 25)
		Me._lblDampTYP_2.TabIndex = 507
		Me._lblDampTYP_2.Text = "Dämpfung"
		Me._lblDampTYP_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblTEMP_OFFSET_2.BackColor = System.Drawing.SystemColors.Control
		Me._lblTEMP_OFFSET_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblTEMP_OFFSET_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblTEMP_OFFSET_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTEMP_OFFSET.SetIndex(Me._lblTEMP_OFFSET_2, CType(2, Short))
		Me._lblTEMP_OFFSET_2.Location = New System.Drawing.Point(8, 88)
		Me._lblTEMP_OFFSET_2.Name = "_lblTEMP_OFFSET_2"
		Me._lblTEMP_OFFSET_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblTEMP_OFFSET_2.Size = New System.Drawing.Size(169, 25)
		Me._lblTEMP_OFFSET_2.TabIndex = 506
		Me._lblTEMP_OFFSET_2.Text = "Temperaturoffset"
		Me._lblTEMP_OFFSET_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblLOWLEVELCUTOFF_2.BackColor = System.Drawing.SystemColors.Control
		Me._lblLOWLEVELCUTOFF_2.Cursor = System.Windows.Forms.Cursors.Default
	End Sub
#End Region 
End Class
