Partial Class frmSectionsConfig
	Inherits System.Windows.Forms.Form
#Region "Windows-Form-Designer"
	'HINWEIS: Die folgende Prozedur ist für den Windows Form-Designer erforderlich
	'Kann mit dem Windows Form-Designer modifiziert werden.
	'Die Verwendung des Code-Editors zum Ändern ist nicht möglich.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart9()
		'
		'_lblLOWLEVELCUTOFF_2
		'
		Me._lblLOWLEVELCUTOFF_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblLOWLEVELCUTOFF_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLOWLEVELCUTOFF.SetIndex(Me._lblLOWLEVELCUTOFF_2, CType(2, Short))
		Me._lblLOWLEVELCUTOFF_2.Location = New System.Drawing.Point(8, 64)
		Me._lblLOWLEVELCUTOFF_2.Name = "_lblLOWLEVELCUTOFF_2"
		Me._lblLOWLEVELCUTOFF_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblLOWLEVELCUTOFF_2.Size = New System.Drawing.Size(169, 25)
		Me._lblLOWLEVELCUTOFF_2.TabIndex = 505
		Me._lblLOWLEVELCUTOFF_2.Text = "Nullpunktsunterdrückung min. Pegel"
		Me._lblLOWLEVELCUTOFF_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblLOWFLOWCUTOFF_2
		'
		Me._lblLOWFLOWCUTOFF_2.BackColor = System.Drawing.SystemColors.Control
		Me._lblLOWFLOWCUTOFF_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLOWFLOWCUTOFF_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblLOWFLOWCUTOFF_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLOWFLOWCUTOFF.SetIndex(Me._lblLOWFLOWCUTOFF_2, CType(2, Short))
		Me._lblLOWFLOWCUTOFF_2.Location = New System.Drawing.Point(8, 40)
		Me._lblLOWFLOWCUTOFF_2.Name = "_lblLOWFLOWCUTOFF_2"
		Me._lblLOWFLOWCUTOFF_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblLOWFLOWCUTOFF_2.Size = New System.Drawing.Size(169, 25)
		Me._lblLOWFLOWCUTOFF_2.TabIndex = 504
		Me._lblLOWFLOWCUTOFF_2.Text = "Nullpunktsunterdrückung min. Fließgeschwindigkeit"
		Me._lblLOWFLOWCUTOFF_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblP_SENSOR_2
		'
		Me._lblP_SENSOR_2.BackColor = System.Drawing.SystemColors.Control
		Me._lblP_SENSOR_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblP_SENSOR_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblP_SENSOR_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblP_SENSOR.SetIndex(Me._lblP_SENSOR_2, CType(2, Short))
		Me._lblP_SENSOR_2.Location = New System.Drawing.Point(8, 16)
		Me._lblP_SENSOR_2.Name = "_lblP_SENSOR_2"
		Me._lblP_SENSOR_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblP_SENSOR_2.Size = New System.Drawing.Size(169, 24)
		Me._lblP_SENSOR_2.TabIndex = 503
		Me._lblP_SENSOR_2.Text = "minimale Sensorüberdeckung"
		Me._lblP_SENSOR_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblPATHSUBSTITUTION_2
		'
		Me._lblPATHSUBSTITUTION_2.BackColor = System.Drawing.SystemColors.Control
		Me._lblPATHSUBSTITUTION_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPATHSUBSTITUTION_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPATHSUBSTITUTION_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPATHSUBSTITUTION.SetIndex(Me._lblPATHSUBSTITUTION_2, CType(2, Short))
		Me._lblPATHSUBSTITUTION_2.Location = New System.Drawing.Point(16, 184)
		Me._lblPATHSUBSTITUTION_2.Name = "_lblPATHSUBSTITUTION_2"
		Me._lblPATHSUBSTITUTION_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPATHSUBSTITUTION_2.Size = New System.Drawing.Size(161, 17)
		Me._lblPATHSUBSTITUTION_2.TabIndex = 502
		Me._lblPATHSUBSTITUTION_2.Text = "Pfadsubstitution anwenden"
		Me._lblPATHSUBSTITUTION_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_fraMedium_2
		'
		Me._fraMedium_2.BackColor = System.Drawing.SystemColors.Control
		Me._fraMedium_2.Controls.Add(Me.cmbMediumTYP3)
		Me._fraMedium_2.Controls.Add(Me._txtMediumVISC_2)
		Me._fraMedium_2.Controls.Add(Me._txtMediumVSL_2)
		Me._fraMedium_2.Controls.Add(Me._lblSectionVISC_2)
		Me._fraMedium_2.Controls.Add(Me._lblSectionVSL_2)
		Me._fraMedium_2.Controls.Add(Me._lblMediumTYP_2)
		Me._fraMedium_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraMedium_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraMedium.SetIndex(Me._fraMedium_2, CType(2, Short))
		Me._fraMedium_2.Location = New System.Drawing.Point(654, 71)
		Me._fraMedium_2.Name = "_fraMedium_2"
		Me._fraMedium_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraMedium_2.Size = New System.Drawing.Size(305, 89)
		Me._fraMedium_2.TabIndex = 486
		Me._fraMedium_2.TabStop = False
		Me._fraMedium_2.Text = "Definition des Mediums"
		'
		'cmbMediumTYP3
		'
		Me.cmbMediumTYP3.FormattingEnabled = True
		Me.cmbMediumTYP3.Items.AddRange(New Object() {"Water", "other media"})
		Me.cmbMediumTYP3.Location = New System.Drawing.Point(200, 11)
		Me.cmbMediumTYP3.Name = "cmbMediumTYP3"
		Me.cmbMediumTYP3.Size = New System.Drawing.Size(97, 24)
		Me.cmbMediumTYP3.TabIndex = 493
		'
		'_txtMediumVISC_2
		'
		Me._txtMediumVISC_2.AcceptsReturn = True
		Me._txtMediumVISC_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtMediumVISC_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtMediumVISC_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtMediumVISC_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMediumVISC.SetIndex(Me._txtMediumVISC_2, CType(2, Short))
		Me._txtMediumVISC_2.Location = New System.Drawing.Point(200, 64)
		Me._txtMediumVISC_2.MaxLength = 0
		Me._txtMediumVISC_2.Name = "_txtMediumVISC_2"
		Me._txtMediumVISC_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtMediumVISC_2.Size = New System.Drawing.Size(97, 23)
		Me._txtMediumVISC_2.TabIndex = 488
		Me._txtMediumVISC_2.Text = "1"
		'
		'_txtMediumVSL_2
		'
		Me._txtMediumVSL_2.AcceptsReturn = True
		Me._txtMediumVSL_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtMediumVSL_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtMediumVSL_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtMediumVSL_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMediumVSL.SetIndex(Me._txtMediumVSL_2, CType(2, Short))
		Me._txtMediumVSL_2.Location = New System.Drawing.Point(200, 40)
		Me._txtMediumVSL_2.MaxLength = 0
		Me._txtMediumVSL_2.Name = "_txtMediumVSL_2"
		Me._txtMediumVSL_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtMediumVSL_2.Size = New System.Drawing.Size(97, 23)
		Me._txtMediumVSL_2.TabIndex = 487
		Me._txtMediumVSL_2.Text = "0"
		'
		'_lblSectionVISC_2
		'
		Me._lblSectionVISC_2.BackColor = System.Drawing.SystemColors.Control
		Me._lblSectionVISC_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSectionVISC_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSectionVISC_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSectionVISC.SetIndex(Me._lblSectionVISC_2, CType(2, Short))
		Me._lblSectionVISC_2.Location = New System.Drawing.Point(8, 64)
		Me._lblSectionVISC_2.Name = "_lblSectionVISC_2"
		Me._lblSectionVISC_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSectionVISC_2.Size = New System.Drawing.Size(185, 17)
		Me._lblSectionVISC_2.TabIndex = 492
		Me._lblSectionVISC_2.Text = "Viskosität des Mediums in mm²/s"
		Me._lblSectionVISC_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblSectionVSL_2
		'
		Me._lblSectionVSL_2.BackColor = System.Drawing.SystemColors.Control
		Me._lblSectionVSL_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSectionVSL_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSectionVSL_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSectionVSL.SetIndex(Me._lblSectionVSL_2, CType(2, Short))
		Me._lblSectionVSL_2.Location = New System.Drawing.Point(8, 40)
		Me._lblSectionVSL_2.Name = "_lblSectionVSL_2"
		Me._lblSectionVSL_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSectionVSL_2.Size = New System.Drawing.Size(185, 25)
		Me._lblSectionVSL_2.TabIndex = 491
		Me._lblSectionVSL_2.Text = "Mediumschallgeschwindigkeit in m/s"
		Me._lblSectionVSL_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblMediumTYP_2
		'
		Me._lblMediumTYP_2.BackColor = System.Drawing.SystemColors.Control
		Me._lblMediumTYP_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblMediumTYP_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblMediumTYP_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMediumTYP.SetIndex(Me._lblMediumTYP_2, CType(2, Short))
		Me._lblMediumTYP_2.Location = New System.Drawing.Point(8, 16)
		Me._lblMediumTYP_2.Name = "_lblMediumTYP_2"
		Me._lblMediumTYP_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblMediumTYP_2.Size = New System.Drawing.Size(185, 25)
		Me._lblMediumTYP_2.TabIndex = 490
		Me._lblMediumTYP_2.Text = "Mediumtyp"
		Me._lblMediumTYP_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_fraSignalPlausibility_2
		'
		Me._fraSignalPlausibility_2.BackColor = System.Drawing.SystemColors.Control
		Me._fraSignalPlausibility_2.Controls.Add(Me._txtVF_MIN_2)
		Me._fraSignalPlausibility_2.Controls.Add(Me._txtVF_MAX_2)
		Me._fraSignalPlausibility_2.Controls.Add(Me._txtVSL_MIN_2)
		Me._fraSignalPlausibility_2.Controls.Add(Me._txtVSL_MAX_2)
		Me._fraSignalPlausibility_2.Controls.Add(Me._txtSQMIN_2)
		Me._fraSignalPlausibility_2.Controls.Add(Me._lblVF_MIN_2)
		Me._fraSignalPlausibility_2.Controls.Add(Me._lblVF_MAX_2)
		Me._fraSignalPlausibility_2.Controls.Add(Me._lblVSL_MIN_2)
		Me._fraSignalPlausibility_2.Controls.Add(Me._lblVSL_MAX_2)
		Me._fraSignalPlausibility_2.Controls.Add(Me._lblSQMIN_2)
		Me._fraSignalPlausibility_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraSignalPlausibility_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSignalPlausibility.SetIndex(Me._fraSignalPlausibility_2, CType(2, Short))
		Me._fraSignalPlausibility_2.Location = New System.Drawing.Point(327, 176)
		Me._fraSignalPlausibility_2.Name = "_fraSignalPlausibility_2"
		Me._fraSignalPlausibility_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraSignalPlausibility_2.Size = New System.Drawing.Size(305, 137)
		Me._fraSignalPlausibility_2.TabIndex = 477
		Me._fraSignalPlausibility_2.TabStop = False
		Me._fraSignalPlausibility_2.Text = "Signalplausibilität"
		'
		'_txtVF_MIN_2
		'
		Me._txtVF_MIN_2.AcceptsReturn = True
		Me._txtVF_MIN_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtVF_MIN_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtVF_MIN_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtVF_MIN_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtVF_MIN.SetIndex(Me._txtVF_MIN_2, CType(2, Short))
		Me._txtVF_MIN_2.Location = New System.Drawing.Point(200, 88)
		Me._txtVF_MIN_2.MaxLength = 0
		Me._txtVF_MIN_2.Name = "_txtVF_MIN_2"
		Me._txtVF_MIN_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtVF_MIN_2.Size = New System.Drawing.Size(97, 23)
		Me._txtVF_MIN_2.TabIndex = 599
		Me._txtVF_MIN_2.Text = "-10"
		'
		'_txtVF_MAX_2
		'
		Me._txtVF_MAX_2.AcceptsReturn = True
		Me._txtVF_MAX_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtVF_MAX_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtVF_MAX_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtVF_MAX_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtVF_MAX.SetIndex(Me._txtVF_MAX_2, CType(2, Short))
		Me._txtVF_MAX_2.Location = New System.Drawing.Point(200, 112)
		Me._txtVF_MAX_2.MaxLength = 0
		Me._txtVF_MAX_2.Name = "_txtVF_MAX_2"
		Me._txtVF_MAX_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtVF_MAX_2.Size = New System.Drawing.Size(97, 23)
		Me._txtVF_MAX_2.TabIndex = 481
		Me._txtVF_MAX_2.Text = "10"
		'
		'_txtVSL_MIN_2
		'
		Me._txtVSL_MIN_2.AcceptsReturn = True
		Me._txtVSL_MIN_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtVSL_MIN_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtVSL_MIN_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtVSL_MIN_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtVSL_MIN.SetIndex(Me._txtVSL_MIN_2, CType(2, Short))
		Me._txtVSL_MIN_2.Location = New System.Drawing.Point(200, 16)
		Me._txtVSL_MIN_2.MaxLength = 0
		Me._txtVSL_MIN_2.Name = "_txtVSL_MIN_2"
		Me._txtVSL_MIN_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtVSL_MIN_2.Size = New System.Drawing.Size(97, 23)
		Me._txtVSL_MIN_2.TabIndex = 480
		Me._txtVSL_MIN_2.Text = "0"
		'
		'_txtVSL_MAX_2
		'
		Me._txtVSL_MAX_2.AcceptsReturn = True
		Me._txtVSL_MAX_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtVSL_MAX_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtVSL_MAX_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtVSL_MAX_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtVSL_MAX.SetIndex(Me._txtVSL_MAX_2, CType(2, Short))
		Me._txtVSL_MAX_2.Location = New System.Drawing.Point(200, 40)
		Me._txtVSL_MAX_2.MaxLength = 0
		Me._txtVSL_MAX_2.Name = "_txtVSL_MAX_2"
		Me._txtVSL_MAX_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtVSL_MAX_2.Size = New System.Drawing.Size(97, 23)
		Me._txtVSL_MAX_2.TabIndex = 479
		Me._txtVSL_MAX_2.Text = "5000"
		'
		'_txtSQMIN_2
		'
		Me._txtSQMIN_2.AcceptsReturn = True
		Me._txtSQMIN_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtSQMIN_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtSQMIN_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtSQMIN_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSQMIN.SetIndex(Me._txtSQMIN_2, CType(2, Short))
		Me._txtSQMIN_2.Location = New System.Drawing.Point(200, 64)
		Me._txtSQMIN_2.MaxLength = 0
		Me._txtSQMIN_2.Name = "_txtSQMIN_2"
		Me._txtSQMIN_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtSQMIN_2.Size = New System.Drawing.Size(97, 23)
		Me._txtSQMIN_2.TabIndex = 478
		Me._txtSQMIN_2.Text = "10"
		'
		'_lblVF_MIN_2
		'
		Me._lblVF_MIN_2.BackColor = System.Drawing.SystemColors.Control
		Me._lblVF_MIN_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblVF_MIN_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblVF_MIN_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblVF_MIN.SetIndex(Me._lblVF_MIN_2, CType(2, Short))
		Me._lblVF_MIN_2.Location = New System.Drawing.Point(8, 88)
		Me._lblVF_MIN_2.Name = "_lblVF_MIN_2"
		Me._lblVF_MIN_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblVF_MIN_2.Size = New System.Drawing.Size(185, 25)
		Me._lblVF_MIN_2.TabIndex = 600
		Me._lblVF_MIN_2.Text = "min. Fließgeschwindigkeit"
		Me._lblVF_MIN_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblVF_MAX_2
		'
		Me._lblVF_MAX_2.BackColor = System.Drawing.SystemColors.Control
		Me._lblVF_MAX_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblVF_MAX_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblVF_MAX_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblVF_MAX.SetIndex(Me._lblVF_MAX_2, CType(2, Short))
		Me._lblVF_MAX_2.Location = New System.Drawing.Point(8, 112)
		Me._lblVF_MAX_2.Name = "_lblVF_MAX_2"
		Me._lblVF_MAX_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblVF_MAX_2.Size = New System.Drawing.Size(185, 17)
		Me._lblVF_MAX_2.TabIndex = 485
		Me._lblVF_MAX_2.Text = "max. Fließgeschwindigkeit"
		Me._lblVF_MAX_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblVSL_MIN_2
		'
		Me._lblVSL_MIN_2.BackColor = System.Drawing.SystemColors.Control
		Me._lblVSL_MIN_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblVSL_MIN_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblVSL_MIN_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblVSL_MIN.SetIndex(Me._lblVSL_MIN_2, CType(2, Short))
		Me._lblVSL_MIN_2.Location = New System.Drawing.Point(8, 16)
		Me._lblVSL_MIN_2.Name = "_lblVSL_MIN_2"
		Me._lblVSL_MIN_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblVSL_MIN_2.Size = New System.Drawing.Size(185, 25)
		Me._lblVSL_MIN_2.TabIndex = 484
		Me._lblVSL_MIN_2.Text = "minimale  Schallgeschwindigkeit"
		Me._lblVSL_MIN_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblVSL_MAX_2
		'
		Me._lblVSL_MAX_2.BackColor = System.Drawing.SystemColors.Control
		Me._lblVSL_MAX_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblVSL_MAX_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblVSL_MAX_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblVSL_MAX.SetIndex(Me._lblVSL_MAX_2, CType(2, Short))
		Me._lblVSL_MAX_2.Location = New System.Drawing.Point(8, 40)
		Me._lblVSL_MAX_2.Name = "_lblVSL_MAX_2"
		Me._lblVSL_MAX_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblVSL_MAX_2.Size = New System.Drawing.Size(185, 25)
		Me._lblVSL_MAX_2.TabIndex = 483
		Me._lblVSL_MAX_2.Text = "maximale Schallgeschwindigkeit"
		Me._lblVSL_MAX_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblSQMIN_2
		'
		Me._lblSQMIN_2.BackColor = System.Drawing.SystemColors.Control
		Me._lblSQMIN_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSQMIN_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSQMIN_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSQMIN.SetIndex(Me._lblSQMIN_2, CType(2, Short))
		Me._lblSQMIN_2.Location = New System.Drawing.Point(8, 64)
		Me._lblSQMIN_2.Name = "_lblSQMIN_2"
		Me._lblSQMIN_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSQMIN_2.Size = New System.Drawing.Size(185, 25)
		Me._lblSQMIN_2.TabIndex = 482
		Me._lblSQMIN_2.Text = "minimale Signalqualität"
		Me._lblSQMIN_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_tabIO_2
		'
		Me._tabIO_2.Controls.Add(Me.__tabIO_2_TabPage0)
		Me._tabIO_2.Controls.Add(Me.__tabIO_2_TabPage1)
		Me._tabIO_2.Controls.Add(Me.__tabIO_2_TabPage2)
		Me._tabIO_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.tabIO.SetIndex(Me._tabIO_2, CType(2, Short))
		Me._tabIO_2.ItemSize = New System.Drawing.Size(42, 15)
		Me._tabIO_2.Location = New System.Drawing.Point(10, 61)
		Me._tabIO_2.Name = "_tabIO_2"
		Me._tabIO_2.SelectedIndex = 0
		Me._tabIO_2.Size = New System.Drawing.Size(617, 99)
		Me._tabIO_2.TabIndex = 174
		'
		'__tabIO_2_TabPage0
		'
		Me.__tabIO_2_TabPage0.Controls.Add(Me._fraInpIOSelect_2)
		Me.__tabIO_2_TabPage0.Location = New System.Drawing.Point(4, 19)
		Me.__tabIO_2_TabPage0.Name = "__tabIO_2_TabPage0"
		Me.__tabIO_2_TabPage0.Size = New System.Drawing.Size(609, 76)
		Me.__tabIO_2_TabPage0.TabIndex = 0
		Me.__tabIO_2_TabPage0.Text = "Eingänge"
		'
		'_fraInpIOSelect_2
		'
		Me._fraInpIOSelect_2.BackColor = System.Drawing.SystemColors.Control
		Me._fraInpIOSelect_2.Controls.Add(Me._cmdShowInpParam_2)
		Me._fraInpIOSelect_2.Controls.Add(Me._chkINP_3_0)
		Me._fraInpIOSelect_2.Controls.Add(Me._chkINP_3_1)
		Me._fraInpIOSelect_2.Controls.Add(Me._chkINP_3_2)
		Me._fraInpIOSelect_2.Controls.Add(Me._chkINP_3_3)
		Me._fraInpIOSelect_2.Controls.Add(Me._chkINP_3_4)
		Me._fraInpIOSelect_2.Controls.Add(Me._chkINP_3_5)
		Me._fraInpIOSelect_2.Controls.Add(Me._chkINP_3_6)
		Me._fraInpIOSelect_2.Controls.Add(Me._chkINP_3_7)
		Me._fraInpIOSelect_2.Controls.Add(Me._chkINP_3_8)
		Me._fraInpIOSelect_2.Controls.Add(Me._chkINP_3_9)
		Me._fraInpIOSelect_2.Controls.Add(Me._chkINP_3_10)
		Me._fraInpIOSelect_2.Controls.Add(Me._chkINP_3_11)
		Me._fraInpIOSelect_2.Controls.Add(Me._chkINP_3_12)
		Me._fraInpIOSelect_2.Controls.Add(Me._chkINP_3_13)
		Me._fraInpIOSelect_2.Controls.Add(Me._chkINP_3_14)
		Me._fraInpIOSelect_2.Controls.Add(Me._chkINP_3_15)
		Me._fraInpIOSelect_2.Controls.Add(Me._chkINP_3_16)
		Me._fraInpIOSelect_2.Controls.Add(Me._chkINP_3_17)
		Me._fraInpIOSelect_2.Controls.Add(Me._chkINP_3_18)
		Me._fraInpIOSelect_2.Controls.Add(Me._chkINP_3_19)
		Me._fraInpIOSelect_2.Controls.Add(Me._chkINP_3_20)
		Me._fraInpIOSelect_2.Controls.Add(Me._chkINP_3_21)
		Me._fraInpIOSelect_2.Controls.Add(Me._chkINP_3_22)
		Me._fraInpIOSelect_2.Controls.Add(Me._chkINP_3_23)
		Me._fraInpIOSelect_2.Controls.Add(Me._chkINP_3_24)
		Me._fraInpIOSelect_2.Controls.Add(Me._chkINP_3_25)
		Me._fraInpIOSelect_2.Controls.Add(Me._chkINP_3_26)
		Me._fraInpIOSelect_2.Controls.Add(Me._chkINP_3_27)
		Me._fraInpIOSelect_2.Controls.Add(Me._chkINP_3_28)
		Me._fraInpIOSelect_2.Controls.Add(Me._chkINP_3_29)
		Me._fraInpIOSelect_2.Controls.Add(Me._chkINP_3_30)
		Me._fraInpIOSelect_2.Controls.Add(Me._chkINP_3_31)
		Me._fraInpIOSelect_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraInpIOSelect_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraInpIOSelect.SetIndex(Me._fraInpIOSelect_2, CType(2, Short))
		Me._fraInpIOSelect_2.Location = New System.Drawing.Point(8, 6)
		Me._fraInpIOSelect_2.Name = "_fraInpIOSelect_2"
		Me._fraInpIOSelect_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraInpIOSelect_2.Size = New System.Drawing.Size(601, 73)
		Me._fraInpIOSelect_2.TabIndex = 175
		Me._fraInpIOSelect_2.TabStop = False
		Me._fraInpIOSelect_2.Text = "I/O - Eingangaktivierung"
		'
		'_cmdShowInpParam_2
		'
		Me._cmdShowInpParam_2.BackColor = System.Drawing.SystemColors.Control
		Me._cmdShowInpParam_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdShowInpParam_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdShowInpParam_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdShowInpParam.SetIndex(Me._cmdShowInpParam_2, CType(2, Short))
		Me._cmdShowInpParam_2.Location = New System.Drawing.Point(444, 16)
		Me._cmdShowInpParam_2.Name = "_cmdShowInpParam_2"
		Me._cmdShowInpParam_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdShowInpParam_2.Size = New System.Drawing.Size(146, 46)
		Me._cmdShowInpParam_2.TabIndex = 208
		Me._cmdShowInpParam_2.Text = "Eingangsparameter anzeigen"
		Me._cmdShowInpParam_2.UseVisualStyleBackColor = False
		'
		'_chkINP_3_0
		'
		Me._chkINP_3_0.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_3_0.BackColor = System.Drawing.Color.Silver
		Me._chkINP_3_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_3_0.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_3_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_3.SetIndex(Me._chkINP_3_0, CType(0, Short))
		Me._chkINP_3_0.Location = New System.Drawing.Point(8, 16)
		Me._chkINP_3_0.Name = "_chkINP_3_0"
		Me._chkINP_3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_3_0.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_3_0.TabIndex = 207
		Me._chkINP_3_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_3_0.UseVisualStyleBackColor = False
		'
		'_chkINP_3_1
		'
		Me._chkINP_3_1.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_3_1.BackColor = System.Drawing.Color.Silver
		Me._chkINP_3_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_3_1.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_3_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_3.SetIndex(Me._chkINP_3_1, CType(1, Short))
		Me._chkINP_3_1.Location = New System.Drawing.Point(34, 16)
		Me._chkINP_3_1.Name = "_chkINP_3_1"
		Me._chkINP_3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_3_1.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_3_1.TabIndex = 206
		Me._chkINP_3_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_3_1.UseVisualStyleBackColor = False
		'
		'_chkINP_3_2
		'
		Me._chkINP_3_2.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_3_2.BackColor = System.Drawing.Color.Silver
		Me._chkINP_3_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_3_2.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_3_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_3.SetIndex(Me._chkINP_3_2, CType(2, Short))
		Me._chkINP_3_2.Location = New System.Drawing.Point(60, 16)
		Me._chkINP_3_2.Name = "_chkINP_3_2"
		Me._chkINP_3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_3_2.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_3_2.TabIndex = 205
		Me._chkINP_3_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_3_2.UseVisualStyleBackColor = False
		'
		'_chkINP_3_3
		'
		Me._chkINP_3_3.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_3_3.BackColor = System.Drawing.Color.Silver
		Me._chkINP_3_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_3_3.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_3_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_3.SetIndex(Me._chkINP_3_3, CType(3, Short))
		Me._chkINP_3_3.Location = New System.Drawing.Point(86, 16)
		Me._chkINP_3_3.Name = "_chkINP_3_3"
		Me._chkINP_3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_3_3.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_3_3.TabIndex = 204
		Me._chkINP_3_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_3_3.UseVisualStyleBackColor = False
		'
		'_chkINP_3_4
		'
		Me._chkINP_3_4.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_3_4.BackColor = System.Drawing.Color.Silver
		Me._chkINP_3_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_3_4.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_3_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_3.SetIndex(Me._chkINP_3_4, CType(4, Short))
		Me._chkINP_3_4.Location = New System.Drawing.Point(112, 16)
		Me._chkINP_3_4.Name = "_chkINP_3_4"
		Me._chkINP_3_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_3_4.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_3_4.TabIndex = 203
		Me._chkINP_3_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_3_4.UseVisualStyleBackColor = False
		'
		'_chkINP_3_5
		'
		Me._chkINP_3_5.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_3_5.BackColor = System.Drawing.Color.Silver
		Me._chkINP_3_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_3_5.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_3_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_3.SetIndex(Me._chkINP_3_5, CType(5, Short))
		Me._chkINP_3_5.Location = New System.Drawing.Point(138, 16)
		Me._chkINP_3_5.Name = "_chkINP_3_5"
		Me._chkINP_3_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_3_5.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_3_5.TabIndex = 202
		Me._chkINP_3_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_3_5.UseVisualStyleBackColor = False
		'
		'_chkINP_3_6
		'
		Me._chkINP_3_6.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_3_6.BackColor = System.Drawing.Color.Silver
		Me._chkINP_3_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_3_6.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_3_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_3.SetIndex(Me._chkINP_3_6, CType(6, Short))
		Me._chkINP_3_6.Location = New System.Drawing.Point(164, 16)
		Me._chkINP_3_6.Name = "_chkINP_3_6"
		Me._chkINP_3_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_3_6.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_3_6.TabIndex = 201
		Me._chkINP_3_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_3_6.UseVisualStyleBackColor = False
		'
		'_chkINP_3_7
		'
		Me._chkINP_3_7.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_3_7.BackColor = System.Drawing.Color.Silver
		Me._chkINP_3_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_3_7.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_3_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_3.SetIndex(Me._chkINP_3_7, CType(7, Short))
		Me._chkINP_3_7.Location = New System.Drawing.Point(189, 16)
		Me._chkINP_3_7.Name = "_chkINP_3_7"
		Me._chkINP_3_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_3_7.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_3_7.TabIndex = 200
		Me._chkINP_3_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_3_7.UseVisualStyleBackColor = False
		'
		'_chkINP_3_8
		'
		Me._chkINP_3_8.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_3_8.BackColor = System.Drawing.Color.Silver
		Me._chkINP_3_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_3_8.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_3_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_3.SetIndex(Me._chkINP_3_8, CType(8, Short))
		Me._chkINP_3_8.Location = New System.Drawing.Point(215, 16)
		Me._chkINP_3_8.Name = "_chkINP_3_8"
		Me._chkINP_3_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_3_8.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_3_8.TabIndex = 199
		Me._chkINP_3_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_3_8.UseVisualStyleBackColor = False
		'
		'_chkINP_3_9
		'
		Me._chkINP_3_9.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_3_9.BackColor = System.Drawing.Color.Silver
		Me._chkINP_3_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_3_9.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_3_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_3.SetIndex(Me._chkINP_3_9, CType(9, Short))
		Me._chkINP_3_9.Location = New System.Drawing.Point(241, 16)
		Me._chkINP_3_9.Name = "_chkINP_3_9"
		Me._chkINP_3_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_3_9.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_3_9.TabIndex = 198
		Me._chkINP_3_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_3_9.UseVisualStyleBackColor = False
		'
		'_chkINP_3_10
		'
		Me._chkINP_3_10.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_3_10.BackColor = System.Drawing.Color.Silver
		Me._chkINP_3_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_3_10.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_3_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_3.SetIndex(Me._chkINP_3_10, CType(10, Short))
		Me._chkINP_3_10.Location = New System.Drawing.Point(267, 16)
		Me._chkINP_3_10.Name = "_chkINP_3_10"
		Me._chkINP_3_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_3_10.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_3_10.TabIndex = 197
		Me._chkINP_3_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_3_10.UseVisualStyleBackColor = False
		'
		'_chkINP_3_11
		'
		Me._chkINP_3_11.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_3_11.BackColor = System.Drawing.Color.Silver
		Me._chkINP_3_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_3_11.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_3_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_3.SetIndex(Me._chkINP_3_11, CType(11, Short))
		Me._chkINP_3_11.Location = New System.Drawing.Point(293, 16)
		Me._chkINP_3_11.Name = "_chkINP_3_11"
		Me._chkINP_3_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_3_11.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_3_11.TabIndex = 196
		Me._chkINP_3_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_3_11.UseVisualStyleBackColor = False
		'
		'_chkINP_3_12
		'
		Me._chkINP_3_12.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_3_12.BackColor = System.Drawing.Color.Silver
		Me._chkINP_3_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_3_12.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_3_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_3.SetIndex(Me._chkINP_3_12, CType(12, Short))
		Me._chkINP_3_12.Location = New System.Drawing.Point(319, 16)
		Me._chkINP_3_12.Name = "_chkINP_3_12"
		Me._chkINP_3_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_3_12.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_3_12.TabIndex = 195
		Me._chkINP_3_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_3_12.UseVisualStyleBackColor = False
		'
		'_chkINP_3_13
		'
		Me._chkINP_3_13.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_3_13.BackColor = System.Drawing.Color.Silver
		Me._chkINP_3_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_3_13.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_3_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_3.SetIndex(Me._chkINP_3_13, CType(13, Short))
		Me._chkINP_3_13.Location = New System.Drawing.Point(345, 16)
		Me._chkINP_3_13.Name = "_chkINP_3_13"
		Me._chkINP_3_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_3_13.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_3_13.TabIndex = 194
		Me._chkINP_3_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_3_13.UseVisualStyleBackColor = False
		'
		'_chkINP_3_14
		'
		Me._chkINP_3_14.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_3_14.BackColor = System.Drawing.Color.Silver
		Me._chkINP_3_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_3_14.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_3_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_3.SetIndex(Me._chkINP_3_14, CType(14, Short))
		Me._chkINP_3_14.Location = New System.Drawing.Point(371, 16)
		Me._chkINP_3_14.Name = "_chkINP_3_14"
		Me._chkINP_3_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_3_14.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_3_14.TabIndex = 193
		Me._chkINP_3_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_3_14.UseVisualStyleBackColor = False
		'
		'_chkINP_3_15
		'
		Me._chkINP_3_15.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_3_15.BackColor = System.Drawing.Color.Silver
		Me._chkINP_3_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_3_15.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_3_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_3.SetIndex(Me._chkINP_3_15, CType(15, Short))
		Me._chkINP_3_15.Location = New System.Drawing.Point(397, 16)
		Me._chkINP_3_15.Name = "_chkINP_3_15"
		Me._chkINP_3_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_3_15.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_3_15.TabIndex = 192
		Me._chkINP_3_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_3_15.UseVisualStyleBackColor = False
		'
		'_chkINP_3_16
		'
		Me._chkINP_3_16.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_3_16.BackColor = System.Drawing.Color.Silver
		Me._chkINP_3_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_3_16.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_3_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_3.SetIndex(Me._chkINP_3_16, CType(16, Short))
		Me._chkINP_3_16.Location = New System.Drawing.Point(8, 40)
		Me._chkINP_3_16.Name = "_chkINP_3_16"
		Me._chkINP_3_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_3_16.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_3_16.TabIndex = 191
		Me._chkINP_3_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_3_16.UseVisualStyleBackColor = False
		'
		'_chkINP_3_17
		'
		Me._chkINP_3_17.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_3_17.BackColor = System.Drawing.Color.Silver
		Me._chkINP_3_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_3_17.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_3_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_3.SetIndex(Me._chkINP_3_17, CType(17, Short))
		Me._chkINP_3_17.Location = New System.Drawing.Point(34, 40)
		Me._chkINP_3_17.Name = "_chkINP_3_17"
		Me._chkINP_3_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_3_17.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_3_17.TabIndex = 190
		Me._chkINP_3_17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_3_17.UseVisualStyleBackColor = False
		'
		'_chkINP_3_18
		'
		Me._chkINP_3_18.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_3_18.BackColor = System.Drawing.Color.Silver
		Me._chkINP_3_18.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_3_18.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_3_18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_3.SetIndex(Me._chkINP_3_18, CType(18, Short))
		Me._chkINP_3_18.Location = New System.Drawing.Point(60, 40)
		Me._chkINP_3_18.Name = "_chkINP_3_18"
		Me._chkINP_3_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_3_18.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_3_18.TabIndex = 189
		Me._chkINP_3_18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_3_18.UseVisualStyleBackColor = False
		'
		'_chkINP_3_19
		'
		Me._chkINP_3_19.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_3_19.BackColor = System.Drawing.Color.Silver
		Me._chkINP_3_19.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_3_19.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_3_19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_3.SetIndex(Me._chkINP_3_19, CType(19, Short))
		Me._chkINP_3_19.Location = New System.Drawing.Point(86, 40)
		Me._chkINP_3_19.Name = "_chkINP_3_19"
		Me._chkINP_3_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_3_19.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_3_19.TabIndex = 188
		Me._chkINP_3_19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_3_19.UseVisualStyleBackColor = False
		'
		'_chkINP_3_20
		'
		Me._chkINP_3_20.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_3_20.BackColor = System.Drawing.Color.Silver
		Me._chkINP_3_20.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_3_20.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_3_20.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_3.SetIndex(Me._chkINP_3_20, CType(20, Short))
		Me._chkINP_3_20.Location = New System.Drawing.Point(112, 40)
		Me._chkINP_3_20.Name = "_chkINP_3_20"
		Me._chkINP_3_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_3_20.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_3_20.TabIndex = 187
		Me._chkINP_3_20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_3_20.UseVisualStyleBackColor = False
		'
		'_chkINP_3_21
		'
		Me._chkINP_3_21.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_3_21.BackColor = System.Drawing.Color.Silver
		Me._chkINP_3_21.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_3_21.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_3_21.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_3.SetIndex(Me._chkINP_3_21, CType(21, Short))
		Me._chkINP_3_21.Location = New System.Drawing.Point(138, 40)
		Me._chkINP_3_21.Name = "_chkINP_3_21"
		Me._chkINP_3_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_3_21.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_3_21.TabIndex = 186
		Me._chkINP_3_21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_3_21.UseVisualStyleBackColor = False
		'
		'_chkINP_3_22
		'
		Me._chkINP_3_22.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_3_22.BackColor = System.Drawing.Color.Silver
		Me._chkINP_3_22.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_3_22.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_3_22.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_3.SetIndex(Me._chkINP_3_22, CType(22, Short))
		Me._chkINP_3_22.Location = New System.Drawing.Point(164, 40)
		Me._chkINP_3_22.Name = "_chkINP_3_22"
		Me._chkINP_3_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_3_22.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_3_22.TabIndex = 185
		Me._chkINP_3_22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_3_22.UseVisualStyleBackColor = False
		'
		'_chkINP_3_23
		'
		Me._chkINP_3_23.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_3_23.BackColor = System.Drawing.Color.Silver
		Me._chkINP_3_23.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_3_23.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_3_23.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_3.SetIndex(Me._chkINP_3_23, CType(23, Short))
		Me._chkINP_3_23.Location = New System.Drawing.Point(189, 40)
		Me._chkINP_3_23.Name = "_chkINP_3_23"
		Me._chkINP_3_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_3_23.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_3_23.TabIndex = 184
		Me._chkINP_3_23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_3_23.UseVisualStyleBackColor = False
		'
		'_chkINP_3_24
		'
		Me._chkINP_3_24.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_3_24.BackColor = System.Drawing.Color.Silver
		Me._chkINP_3_24.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_3_24.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_3_24.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_3.SetIndex(Me._chkINP_3_24, CType(24, Short))
		Me._chkINP_3_24.Location = New System.Drawing.Point(215, 40)
		Me._chkINP_3_24.Name = "_chkINP_3_24"
		Me._chkINP_3_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_3_24.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_3_24.TabIndex = 183
		Me._chkINP_3_24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_3_24.UseVisualStyleBackColor = False
		'
		'_chkINP_3_25
		'
		Me._chkINP_3_25.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_3_25.BackColor = System.Drawing.Color.Silver
		Me._chkINP_3_25.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_3_25.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_3_25.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_3.SetIndex(Me._chkINP_3_25, CType(25, Short))
		Me._chkINP_3_25.Location = New System.Drawing.Point(241, 40)
		Me._chkINP_3_25.Name = "_chkINP_3_25"
		Me._chkINP_3_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_3_25.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_3_25.TabIndex = 182
		Me._chkINP_3_25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_3_25.UseVisualStyleBackColor = False
		'
		'_chkINP_3_26
		'
		Me._chkINP_3_26.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_3_26.BackColor = System.Drawing.Color.Silver
		Me._chkINP_3_26.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_3_26.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_3_26.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_3.SetIndex(Me._chkINP_3_26, CType(26, Short))
		Me._chkINP_3_26.Location = New System.Drawing.Point(267, 40)
		Me._chkINP_3_26.Name = "_chkINP_3_26"
		Me._chkINP_3_26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_3_26.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_3_26.TabIndex = 181
		Me._chkINP_3_26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_3_26.UseVisualStyleBackColor = False
		'
		'_chkINP_3_27
		'
		Me._chkINP_3_27.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_3_27.BackColor = System.Drawing.Color.Silver
		Me._chkINP_3_27.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_3_27.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_3_27.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_3.SetIndex(Me._chkINP_3_27, CType(27, Short))
		Me._chkINP_3_27.Location = New System.Drawing.Point(293, 40)
		Me._chkINP_3_27.Name = "_chkINP_3_27"
		Me._chkINP_3_27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_3_27.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_3_27.TabIndex = 180
		Me._chkINP_3_27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_3_27.UseVisualStyleBackColor = False
		'
		'_chkINP_3_28
		'
		Me._chkINP_3_28.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_3_28.BackColor = System.Drawing.Color.Silver
		Me._chkINP_3_28.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_3_28.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_3_28.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_3.SetIndex(Me._chkINP_3_28, CType(28, Short))
		Me._chkINP_3_28.Location = New System.Drawing.Point(319, 40)
		Me._chkINP_3_28.Name = "_chkINP_3_28"
		Me._chkINP_3_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_3_28.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_3_28.TabIndex = 179
		Me._chkINP_3_28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_3_28.UseVisualStyleBackColor = False
		'
		'_chkINP_3_29
		'
		Me._chkINP_3_29.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_3_29.BackColor = System.Drawing.Color.Silver
		Me._chkINP_3_29.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_3_29.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_3_29.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_3.SetIndex(Me._chkINP_3_29, CType(29, Short))
		Me._chkINP_3_29.Location = New System.Drawing.Point(345, 40)
		Me._chkINP_3_29.Name = "_chkINP_3_29"
		Me._chkINP_3_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_3_29.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_3_29.TabIndex = 178
		Me._chkINP_3_29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_3_29.UseVisualStyleBackColor = False
		'
		'_chkINP_3_30
		'
		Me._chkINP_3_30.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_3_30.BackColor = System.Drawing.Color.Silver
		Me._chkINP_3_30.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_3_30.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_3_30.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_3.SetIndex(Me._chkINP_3_30, CType(30, Short))
		Me._chkINP_3_30.Location = New System.Drawing.Point(371, 40)
		Me._chkINP_3_30.Name = "_chkINP_3_30"
		Me._chkINP_3_30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_3_30.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_3_30.TabIndex = 177
		Me._chkINP_3_30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_3_30.UseVisualStyleBackColor = False
		'
		'_chkINP_3_31
		'
		Me._chkINP_3_31.Appearance = System.Windows.Forms.Appearance.Button
	End Sub
#End Region
End Class
