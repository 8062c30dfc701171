Partial Friend Class frmSectionsConfig
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
        Me._txtPIPE_SWITCH_OFF_1.Name = "_txtPIPE_SWITCH_OFF_1"
        Me._txtPIPE_SWITCH_OFF_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtPIPE_SWITCH_OFF_1.Size = New System.Drawing.Size(113, 23)
        Me._txtPIPE_SWITCH_OFF_1.TabIndex = 439
        Me._txtPIPE_SWITCH_OFF_1.Text = "0.98"
        Me._chkPATHSUBSTITUTION_1.BackColor = System.Drawing.SystemColors.Control
        Me._chkPATHSUBSTITUTION_1.Checked = True
        Me._chkPATHSUBSTITUTION_1.CheckState = System.Windows.Forms.CheckState.Checked
        Me._chkPATHSUBSTITUTION_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkPATHSUBSTITUTION_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkPATHSUBSTITUTION_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkPATHSUBSTITUTION.SetIndex(Me._chkPATHSUBSTITUTION_1, CType(1, Short))
        Me._chkPATHSUBSTITUTION_1.Location = New System.Drawing.Point(184, 184)
        Me._chkPATHSUBSTITUTION_1.Name = "_chkPATHSUBSTITUTION_1"
        Me._chkPATHSUBSTITUTION_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkPATHSUBSTITUTION_1.Size = New System.Drawing.Size(25, 17)
        Me._chkPATHSUBSTITUTION_1.TabIndex = 438
        Me._chkPATHSUBSTITUTION_1.UseVisualStyleBackColor = False
        Me._lblMIN_GOOD_PATH_1.BackColor = System.Drawing.SystemColors.Control
        Me._lblMIN_GOOD_PATH_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblMIN_GOOD_PATH_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblMIN_GOOD_PATH_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMIN_GOOD_PATH.SetIndex(Me._lblMIN_GOOD_PATH_1, CType(1, Short))
        Me._lblMIN_GOOD_PATH_1.Location = New System.Drawing.Point(8, 208)
        Me._lblMIN_GOOD_PATH_1.Name = "_lblMIN_GOOD_PATH_1"
        Me._lblMIN_GOOD_PATH_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblMIN_GOOD_PATH_1.Size = New System.Drawing.Size(169, 17)
        Me._lblMIN_GOOD_PATH_1.TabIndex = 594
        Me._lblMIN_GOOD_PATH_1.Text = "Mindestzahl funkt. Pfade"
        Me._lblMIN_GOOD_PATH_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._lblPATHSUBSTITUTION_1.BackColor = System.Drawing.SystemColors.Control
        Me._lblPATHSUBSTITUTION_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPATHSUBSTITUTION_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblPATHSUBSTITUTION_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPATHSUBSTITUTION.SetIndex(Me._lblPATHSUBSTITUTION_1, CType(1, Short))
        Me._lblPATHSUBSTITUTION_1.Location = New System.Drawing.Point(16, 184)
        Me._lblPATHSUBSTITUTION_1.Name = "_lblPATHSUBSTITUTION_1"
        Me._lblPATHSUBSTITUTION_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPATHSUBSTITUTION_1.Size = New System.Drawing.Size(161, 17)
        Me._lblPATHSUBSTITUTION_1.TabIndex = 453
        Me._lblPATHSUBSTITUTION_1.Text = "Pfadsubstitution anwenden"
        Me._lblPATHSUBSTITUTION_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._lblP_SENSOR_1.BackColor = System.Drawing.SystemColors.Control
        Me._lblP_SENSOR_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblP_SENSOR_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblP_SENSOR_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblP_SENSOR.SetIndex(Me._lblP_SENSOR_1, CType(1, Short))
        Me._lblP_SENSOR_1.Location = New System.Drawing.Point(8, 16)
        Me._lblP_SENSOR_1.Name = "_lblP_SENSOR_1"
        Me._lblP_SENSOR_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblP_SENSOR_1.Size = New System.Drawing.Size(169, 24)
        Me._lblP_SENSOR_1.TabIndex = 452
        Me._lblP_SENSOR_1.Text = "minimale Sensorüberdeckung"
        Me._lblP_SENSOR_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._lblLOWFLOWCUTOFF_1.BackColor = System.Drawing.SystemColors.Control
        Me._lblLOWFLOWCUTOFF_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblLOWFLOWCUTOFF_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblLOWFLOWCUTOFF_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblLOWFLOWCUTOFF.SetIndex(Me._lblLOWFLOWCUTOFF_1, CType(1, Short))
        Me._lblLOWFLOWCUTOFF_1.Location = New System.Drawing.Point(8, 40)
        Me._lblLOWFLOWCUTOFF_1.Name = "_lblLOWFLOWCUTOFF_1"
        Me._lblLOWFLOWCUTOFF_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblLOWFLOWCUTOFF_1.Size = New System.Drawing.Size(169, 25)
        Me._lblLOWFLOWCUTOFF_1.TabIndex = 451
        Me._lblLOWFLOWCUTOFF_1.Text = "Nullpunktsunterdrückung min. Fließgeschwindigkeit"
        Me._lblLOWFLOWCUTOFF_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._lblLOWLEVELCUTOFF_1.BackColor = System.Drawing.SystemColors.Control
        Me._lblLOWLEVELCUTOFF_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblLOWLEVELCUTOFF_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblLOWLEVELCUTOFF_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblLOWLEVELCUTOFF.SetIndex(Me._lblLOWLEVELCUTOFF_1, CType(1, Short))
        Me._lblLOWLEVELCUTOFF_1.Location = New System.Drawing.Point(8, 64)
        Me._lblLOWLEVELCUTOFF_1.Name = "_lblLOWLEVELCUTOFF_1"
        Me._lblLOWLEVELCUTOFF_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblLOWLEVELCUTOFF_1.Size = New System.Drawing.Size(169, 25)
        Me._lblLOWLEVELCUTOFF_1.TabIndex = 450
        Me._lblLOWLEVELCUTOFF_1.Text = "Nullpunktsunterdrückung min. Pegel"
        Me._lblLOWLEVELCUTOFF_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._lblTEMP_OFFSET_1.BackColor = System.Drawing.SystemColors.Control
        Me._lblTEMP_OFFSET_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblTEMP_OFFSET_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblTEMP_OFFSET_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTEMP_OFFSET.SetIndex(Me._lblTEMP_OFFSET_1, CType(1, Short))
        Me._lblTEMP_OFFSET_1.Location = New System.Drawing.Point(8, 88)
        Me._lblTEMP_OFFSET_1.Name = "_lblTEMP_OFFSET_1"
        Me._lblTEMP_OFFSET_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblTEMP_OFFSET_1.Size = New System.Drawing.Size(169, 25)
        Me._lblTEMP_OFFSET_1.TabIndex = 449
        Me._lblTEMP_OFFSET_1.Text = "Temperaturoffset"
        Me._lblTEMP_OFFSET_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._lblDampTYP_1.BackColor = System.Drawing.SystemColors.Control
        Me._lblDampTYP_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDampTYP_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDampTYP_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDampTYP.SetIndex(Me._lblDampTYP_1, CType(1, Short))
        Me._lblDampTYP_1.Location = New System.Drawing.Point(8, 112)
        Me._lblDampTYP_1.Name = "_lblDampTYP_1"
        Me._lblDampTYP_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDampTYP_1.Size = New System.Drawing.Size(169, 25)
        Me._lblDampTYP_1.TabIndex = 448
        Me._lblDampTYP_1.Text = "Dämpfung"
        Me._lblDampTYP_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._lblDamp_TIME_1.BackColor = System.Drawing.SystemColors.Control
        Me._lblDamp_TIME_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDamp_TIME_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDamp_TIME_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDamp_TIME.SetIndex(Me._lblDamp_TIME_1, CType(1, Short))
        Me._lblDamp_TIME_1.Location = New System.Drawing.Point(8, 136)
        Me._lblDamp_TIME_1.Name = "_lblDamp_TIME_1"
        Me._lblDamp_TIME_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDamp_TIME_1.Size = New System.Drawing.Size(169, 25)
        Me._lblDamp_TIME_1.TabIndex = 447
        Me._lblDamp_TIME_1.Text = "Dämpfungszeit [s]"
        Me._lblDamp_TIME_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._lblPIPE_SWITCH_OFF_1.BackColor = System.Drawing.SystemColors.Control
        Me._lblPIPE_SWITCH_OFF_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPIPE_SWITCH_OFF_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblPIPE_SWITCH_OFF_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPIPE_SWITCH_OFF.SetIndex(Me._lblPIPE_SWITCH_OFF_1, CType(1, Short))
        Me._lblPIPE_SWITCH_OFF_1.Location = New System.Drawing.Point(16, 160)
        Me._lblPIPE_SWITCH_OFF_1.Name = "_lblPIPE_SWITCH_OFF_1"
        Me._lblPIPE_SWITCH_OFF_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPIPE_SWITCH_OFF_1.Size = New System.Drawing.Size(161, 24)
        Me._lblPIPE_SWITCH_OFF_1.TabIndex = 446
        Me._lblPIPE_SWITCH_OFF_1.Text = "Pegelmaximum"
        Me._lblPIPE_SWITCH_OFF_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._fraMedium_1.BackColor = System.Drawing.SystemColors.Control
        Me._fraMedium_1.Controls.Add(cmbMediumTYP2)
        Me._fraMedium_1.Controls.Add(_txtMediumVSL_1)
        Me._fraMedium_1.Controls.Add(_txtMediumVISC_1)
        Me._fraMedium_1.Controls.Add(_lblMediumTYP_1)
        Me._fraMedium_1.Controls.Add(_lblSectionVSL_1)
        Me._fraMedium_1.Controls.Add(_lblSectionVISC_1)
        Me._fraMedium_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fraMedium_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraMedium.SetIndex(Me._fraMedium_1, CType(1, Short))
        Me._fraMedium_1.Location = New System.Drawing.Point(647, 73)
        Me._fraMedium_1.Name = "_fraMedium_1"
        Me._fraMedium_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraMedium_1.Size = New System.Drawing.Size(305, 89)
        Me._fraMedium_1.TabIndex = 430
        Me._fraMedium_1.TabStop = False
        Me._fraMedium_1.Text = "Definition des Mediums"
        Me.cmbMediumTYP2.FormattingEnabled = True
        Me.cmbMediumTYP2.Items.AddRange(New Object() {"Water", "other media"})
        Me.cmbMediumTYP2.Location = New System.Drawing.Point(200, 12)
        Me.cmbMediumTYP2.Name = "cmbMediumTYP2"
        Me.cmbMediumTYP2.Size = New System.Drawing.Size(97, 24)
        Me.cmbMediumTYP2.TabIndex = 437
        Me._txtMediumVSL_1.AcceptsReturn = True
        Me._txtMediumVSL_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtMediumVSL_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMediumVSL_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMediumVSL_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMediumVSL.SetIndex(Me._txtMediumVSL_1, CType(1, Short))
        Me._txtMediumVSL_1.Location = New System.Drawing.Point(200, 40)
        Me._txtMediumVSL_1.MaxLength = 0
        Me._txtMediumVSL_1.Name = "_txtMediumVSL_1"
        Me._txtMediumVSL_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMediumVSL_1.Size = New System.Drawing.Size(97, 23)
        Me._txtMediumVSL_1.TabIndex = 432
        Me._txtMediumVSL_1.Text = "0"
        Me._txtMediumVISC_1.AcceptsReturn = True
        Me._txtMediumVISC_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtMediumVISC_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMediumVISC_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMediumVISC_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMediumVISC.SetIndex(Me._txtMediumVISC_1, CType(1, Short))
        Me._txtMediumVISC_1.Location = New System.Drawing.Point(200, 64)
        Me._txtMediumVISC_1.MaxLength = 0
        Me._txtMediumVISC_1.Name = "_txtMediumVISC_1"
        Me._txtMediumVISC_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMediumVISC_1.Size = New System.Drawing.Size(97, 23)
        Me._txtMediumVISC_1.TabIndex = 431
        Me._txtMediumVISC_1.Text = "1"
        Me._lblMediumTYP_1.BackColor = System.Drawing.SystemColors.Control
        Me._lblMediumTYP_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblMediumTYP_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblMediumTYP_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMediumTYP.SetIndex(Me._lblMediumTYP_1, CType(1, Short))
        Me._lblMediumTYP_1.Location = New System.Drawing.Point(8, 16)
        Me._lblMediumTYP_1.Name = "_lblMediumTYP_1"
        Me._lblMediumTYP_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblMediumTYP_1.Size = New System.Drawing.Size(185, 25)
        Me._lblMediumTYP_1.TabIndex = 436
        Me._lblMediumTYP_1.Text = "Mediumtyp"
        Me._lblMediumTYP_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._lblSectionVSL_1.BackColor = System.Drawing.SystemColors.Control
        Me._lblSectionVSL_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblSectionVSL_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblSectionVSL_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSectionVSL.SetIndex(Me._lblSectionVSL_1, CType(1, Short))
        Me._lblSectionVSL_1.Location = New System.Drawing.Point(8, 40)
        Me._lblSectionVSL_1.Name = "_lblSectionVSL_1"
        Me._lblSectionVSL_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblSectionVSL_1.Size = New System.Drawing.Size(185, 25)
        Me._lblSectionVSL_1.TabIndex = 435
        Me._lblSectionVSL_1.Text = "Mediumschallgeschwindigkeit in m/s"
        Me._lblSectionVSL_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._lblSectionVISC_1.BackColor = System.Drawing.SystemColors.Control
        Me._lblSectionVISC_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblSectionVISC_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblSectionVISC_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSectionVISC.SetIndex(Me._lblSectionVISC_1, CType(1, Short))
        Me._lblSectionVISC_1.Location = New System.Drawing.Point(8, 64)
        Me._lblSectionVISC_1.Name = "_lblSectionVISC_1"
        Me._lblSectionVISC_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblSectionVISC_1.Size = New System.Drawing.Size(185, 17)
        Me._lblSectionVISC_1.TabIndex = 434
        Me._lblSectionVISC_1.Text = "Viskosität des Mediums in mm²/s"
        Me._lblSectionVISC_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._fraSignalPlausibility_1.BackColor = System.Drawing.SystemColors.Control
        Me._fraSignalPlausibility_1.Controls.Add(Me._txtVF_MIN_1)
        Me._fraSignalPlausibility_1.Controls.Add(Me._txtSQMIN_1)
        Me._fraSignalPlausibility_1.Controls.Add(Me._txtVSL_MAX_1)
        Me._fraSignalPlausibility_1.Controls.Add(Me._txtVSL_MIN_1)
        Me._fraSignalPlausibility_1.Controls.Add(Me._txtVF_MAX_1)
        Me._fraSignalPlausibility_1.Controls.Add(Me._lblVF_MIN_1)
        Me._fraSignalPlausibility_1.Controls.Add(Me._lblSQMIN_1)
        Me._fraSignalPlausibility_1.Controls.Add(Me._lblVSL_MAX_1)
        Me._fraSignalPlausibility_1.Controls.Add(Me._lblVSL_MIN_1)
        Me._fraSignalPlausibility_1.Controls.Add(Me._lblVF_MAX_1)
        Me._fraSignalPlausibility_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fraSignalPlausibility_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraSignalPlausibility.SetIndex(Me._fraSignalPlausibility_1, CType(1, Short))
        Me._fraSignalPlausibility_1.Location = New System.Drawing.Point(327, 168)
        Me._fraSignalPlausibility_1.Name = "_fraSignalPlausibility_1"
        Me._fraSignalPlausibility_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraSignalPlausibility_1.Size = New System.Drawing.Size(305, 137)
        Me._fraSignalPlausibility_1.TabIndex = 421
        Me._fraSignalPlausibility_1.TabStop = False
        Me._fraSignalPlausibility_1.Text = "Signalplausibilität"
        Me._txtVF_MIN_1.AcceptsReturn = True
        Me._txtVF_MIN_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtVF_MIN_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtVF_MIN_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtVF_MIN_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtVF_MIN.SetIndex(Me._txtVF_MIN_1, CType(1, Short))
        Me._txtVF_MIN_1.Location = New System.Drawing.Point(200, 88)
        Me._txtVF_MIN_1.MaxLength = 0
        Me._txtVF_MIN_1.Name = "_txtVF_MIN_1"
        Me._txtVF_MIN_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtVF_MIN_1.Size = New System.Drawing.Size(97, 23)
        Me._txtVF_MIN_1.TabIndex = 595
        Me._txtVF_MIN_1.Text = "-10"
        Me._txtSQMIN_1.AcceptsReturn = True
        Me._txtSQMIN_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtSQMIN_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtSQMIN_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtSQMIN_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSQMIN.SetIndex(Me._txtSQMIN_1, CType(1, Short))
        Me._txtSQMIN_1.Location = New System.Drawing.Point(200, 64)
        Me._txtSQMIN_1.MaxLength = 0
        Me._txtSQMIN_1.Name = "_txtSQMIN_1"
        Me._txtSQMIN_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtSQMIN_1.Size = New System.Drawing.Size(97, 23)
        Me._txtSQMIN_1.TabIndex = 425
        Me._txtSQMIN_1.Text = "10"
        Me._txtVSL_MAX_1.AcceptsReturn = True
        Me._txtVSL_MAX_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtVSL_MAX_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtVSL_MAX_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtVSL_MAX_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtVSL_MAX.SetIndex(Me._txtVSL_MAX_1, CType(1, Short))
        Me._txtVSL_MAX_1.Location = New System.Drawing.Point(200, 40)
        Me._txtVSL_MAX_1.MaxLength = 0
        Me._txtVSL_MAX_1.Name = "_txtVSL_MAX_1"
        Me._txtVSL_MAX_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtVSL_MAX_1.Size = New System.Drawing.Size(97, 23)
        Me._txtVSL_MAX_1.TabIndex = 424
        Me._txtVSL_MAX_1.Text = "5000"
        Me._txtVSL_MIN_1.AcceptsReturn = True
        Me._txtVSL_MIN_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtVSL_MIN_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtVSL_MIN_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtVSL_MIN_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtVSL_MIN.SetIndex(Me._txtVSL_MIN_1, CType(1, Short))
        Me._txtVSL_MIN_1.Location = New System.Drawing.Point(200, 16)
        Me._txtVSL_MIN_1.MaxLength = 0
        Me._txtVSL_MIN_1.Name = "_txtVSL_MIN_1"
        Me._txtVSL_MIN_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtVSL_MIN_1.Size = New System.Drawing.Size(97, 23)
        Me._txtVSL_MIN_1.TabIndex = 423
        Me._txtVSL_MIN_1.Text = "0"
        Me._txtVF_MAX_1.AcceptsReturn = True
        Me._txtVF_MAX_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtVF_MAX_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtVF_MAX_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtVF_MAX_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtVF_MAX.SetIndex(Me._txtVF_MAX_1, CType(1, Short))
        Me._txtVF_MAX_1.Location = New System.Drawing.Point(200, 112)
        Me._txtVF_MAX_1.MaxLength = 0
        Me._txtVF_MAX_1.Name = "_txtVF_MAX_1"
        Me._txtVF_MAX_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtVF_MAX_1.Size = New System.Drawing.Size(97, 23)
        Me._txtVF_MAX_1.TabIndex = 422
        Me._txtVF_MAX_1.Text = "10"
        Me._lblVF_MIN_1.BackColor = System.Drawing.SystemColors.Control
        Me._lblVF_MIN_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblVF_MIN_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblVF_MIN_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblVF_MIN.SetIndex(Me._lblVF_MIN_1, CType(1, Short))
        Me._lblVF_MIN_1.Location = New System.Drawing.Point(16, 88)
        Me._lblVF_MIN_1.Name = "_lblVF_MIN_1"
        Me._lblVF_MIN_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblVF_MIN_1.Size = New System.Drawing.Size(177, 25)
        Me._lblVF_MIN_1.TabIndex = 596
        Me._lblVF_MIN_1.Text = "min. Fließgeschwindigkeit"
        Me._lblVF_MIN_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._lblSQMIN_1.BackColor = System.Drawing.SystemColors.Control
        Me._lblSQMIN_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblSQMIN_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblSQMIN_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSQMIN.SetIndex(Me._lblSQMIN_1, CType(1, Short))
        Me._lblSQMIN_1.Location = New System.Drawing.Point(8, 64)
        Me._lblSQMIN_1.Name = "_lblSQMIN_1"
        Me._lblSQMIN_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblSQMIN_1.Size = New System.Drawing.Size(185, 25)
        Me._lblSQMIN_1.TabIndex = 429
        Me._lblSQMIN_1.Text = "minimale Signalqualität"
        Me._lblSQMIN_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._lblVSL_MAX_1.BackColor = System.Drawing.SystemColors.Control
        Me._lblVSL_MAX_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblVSL_MAX_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblVSL_MAX_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblVSL_MAX.SetIndex(Me._lblVSL_MAX_1, CType(1, Short))
        Me._lblVSL_MAX_1.Location = New System.Drawing.Point(8, 40)
        Me._lblVSL_MAX_1.Name = "_lblVSL_MAX_1"
        Me._lblVSL_MAX_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblVSL_MAX_1.Size = New System.Drawing.Size(185, 25)
        Me._lblVSL_MAX_1.TabIndex = 428
        Me._lblVSL_MAX_1.Text = "maximale Schallgeschwindigkeit"
        Me._lblVSL_MAX_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._lblVSL_MIN_1.BackColor = System.Drawing.SystemColors.Control
        Me._lblVSL_MIN_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblVSL_MIN_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblVSL_MIN_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblVSL_MIN.SetIndex(Me._lblVSL_MIN_1, CType(1, Short))
        Me._lblVSL_MIN_1.Location = New System.Drawing.Point(8, 16)
        Me._lblVSL_MIN_1.Name = "_lblVSL_MIN_1"
        Me._lblVSL_MIN_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblVSL_MIN_1.Size = New System.Drawing.Size(185, 25)
        Me._lblVSL_MIN_1.TabIndex = 427
        Me._lblVSL_MIN_1.Text = "minimale  Schallgeschwindigkeit"
        Me._lblVSL_MIN_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._lblVF_MAX_1.BackColor = System.Drawing.SystemColors.Control
        Me._lblVF_MAX_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblVF_MAX_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblVF_MAX_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblVF_MAX.SetIndex(Me._lblVF_MAX_1, CType(1, Short))
        Me._lblVF_MAX_1.Location = New System.Drawing.Point(8, 112)
        Me._lblVF_MAX_1.Name = "_lblVF_MAX_1"
        Me._lblVF_MAX_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblVF_MAX_1.Size = New System.Drawing.Size(185, 17)
        Me._lblVF_MAX_1.TabIndex = 426
        Me._lblVF_MAX_1.Text = "max. Fließgeschwindigkeit"
        Me._lblVF_MAX_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._tabIO_1.Controls.Add(Me.__tabIO_1_TabPage0)
        Me._tabIO_1.Controls.Add(Me.__tabIO_1_TabPage1)
        Me._tabIO_1.Controls.Add(Me.__tabIO_1_TabPage2)
        Me._tabIO_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabIO.SetIndex(Me._tabIO_1, CType(1, Short))
        Me._tabIO_1.ItemSize = New System.Drawing.Size(42, 15)
        Me._tabIO_1.Location = New System.Drawing.Point(8, 53)
        Me._tabIO_1.Name = "_tabIO_1"
        Me._tabIO_1.SelectedIndex = 0
        Me._tabIO_1.Size = New System.Drawing.Size(407, 109)
        Me._tabIO_1.TabIndex = 139
        Me.__tabIO_1_TabPage0.Controls.Add(Me._fraInpIOSelect_1)
        Me.__tabIO_1_TabPage0.Location = New System.Drawing.Point(4, 19)
        Me.__tabIO_1_TabPage0.Name = "__tabIO_1_TabPage0"
        Me.__tabIO_1_TabPage0.Size = New System.Drawing.Size(399, 86)
        Me.__tabIO_1_TabPage0.TabIndex = 0
        Me.__tabIO_1_TabPage0.Text = "Eingänge"
        Me._fraInpIOSelect_1.BackColor = System.Drawing.SystemColors.Control
        Me._fraInpIOSelect_1.Controls.Add(Me._cmdShowInpParam_1)
        Me._fraInpIOSelect_1.Controls.Add(Me._chkINP_2_0)
        Me._fraInpIOSelect_1.Controls.Add(Me._chkINP_2_1)
        Me._fraInpIOSelect_1.Controls.Add(Me._chkINP_2_2)
        Me._fraInpIOSelect_1.Controls.Add(Me._chkINP_2_3)
        Me._fraInpIOSelect_1.Controls.Add(Me._chkINP_2_4)
        Me._fraInpIOSelect_1.Controls.Add(Me._chkINP_2_5)
        Me._fraInpIOSelect_1.Controls.Add(Me._chkINP_2_6)
        Me._fraInpIOSelect_1.Controls.Add(Me._chkINP_2_7)
        Me._fraInpIOSelect_1.Controls.Add(Me._chkINP_2_8)
        Me._fraInpIOSelect_1.Controls.Add(Me._chkINP_2_9)
        Me._fraInpIOSelect_1.Controls.Add(Me._chkINP_2_10)
        Me._fraInpIOSelect_1.Controls.Add(Me._chkINP_2_11)
        Me._fraInpIOSelect_1.Controls.Add(Me._chkINP_2_12)
        Me._fraInpIOSelect_1.Controls.Add(Me._chkINP_2_13)
        Me._fraInpIOSelect_1.Controls.Add(Me._chkINP_2_14)
        Me._fraInpIOSelect_1.Controls.Add(Me._chkINP_2_15)
        Me._fraInpIOSelect_1.Controls.Add(Me._chkINP_2_16)
        Me._fraInpIOSelect_1.Controls.Add(Me._chkINP_2_17)
        Me._fraInpIOSelect_1.Controls.Add(Me._chkINP_2_18)
        Me._fraInpIOSelect_1.Controls.Add(Me._chkINP_2_19)
        Me._fraInpIOSelect_1.Controls.Add(Me._chkINP_2_20)
        Me._fraInpIOSelect_1.Controls.Add(Me._chkINP_2_21)
        Me._fraInpIOSelect_1.Controls.Add(Me._chkINP_2_22)
        Me._fraInpIOSelect_1.Controls.Add(Me._chkINP_2_23)
        Me._fraInpIOSelect_1.Controls.Add(Me._chkINP_2_24)
        Me._fraInpIOSelect_1.Controls.Add(Me._chkINP_2_25)
        Me._fraInpIOSelect_1.Controls.Add(Me._chkINP_2_26)
        Me._fraInpIOSelect_1.Controls.Add(Me._chkINP_2_27)
        Me._fraInpIOSelect_1.Controls.Add(Me._chkINP_2_28)
        Me._fraInpIOSelect_1.Controls.Add(Me._chkINP_2_29)
        Me._fraInpIOSelect_1.Controls.Add(Me._chkINP_2_30)
        Me._fraInpIOSelect_1.Controls.Add(Me._chkINP_2_31)
        Me._fraInpIOSelect_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fraInpIOSelect_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraInpIOSelect.SetIndex(Me._fraInpIOSelect_1, CType(1, Short))
        Me._fraInpIOSelect_1.Location = New System.Drawing.Point(8, 7)
        Me._fraInpIOSelect_1.Name = "_fraInpIOSelect_1"
        Me._fraInpIOSelect_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraInpIOSelect_1.Size = New System.Drawing.Size(381, 73)
        Me._fraInpIOSelect_1.TabIndex = 140
        Me._fraInpIOSelect_1.TabStop = False
        Me._fraInpIOSelect_1.Text = "I/O - Eingangaktivierung"
        Me._cmdShowInpParam_1.BackColor = System.Drawing.SystemColors.Control
        Me._cmdShowInpParam_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdShowInpParam_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdShowInpParam_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdShowInpParam.SetIndex(Me._cmdShowInpParam_1, CType(1, Short))
        Me._cmdShowInpParam_1.Location = New System.Drawing.Point(180, 19)
        Me._cmdShowInpParam_1.Name = "_cmdShowInpParam_1"
        Me._cmdShowInpParam_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdShowInpParam_1.Size = New System.Drawing.Size(138, 41)
        Me._cmdShowInpParam_1.TabIndex = 173
        Me._cmdShowInpParam_1.Text = "Eingangsparameter anzeigen"
        Me._cmdShowInpParam_1.UseVisualStyleBackColor = False
        Me._chkINP_2_0.Appearance = System.Windows.Forms.Appearance.Button
        Me._chkINP_2_0.BackColor = System.Drawing.Color.Silver
        Me._chkINP_2_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkINP_2_0.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkINP_2_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkINP_2.SetIndex(Me._chkINP_2_0, CType(0, Short))
        Me._chkINP_2_0.Location = New System.Drawing.Point(8, 16)
        Me._chkINP_2_0.Name = "_chkINP_2_0"
        Me._chkINP_2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkINP_2_0.Size = New System.Drawing.Size(25, 25)
        Me._chkINP_2_0.TabIndex = 172
        Me._chkINP_2_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._chkINP_2_0.UseVisualStyleBackColor = False
        Me._chkINP_2_1.Appearance = System.Windows.Forms.Appearance.Button
        Me._chkINP_2_1.BackColor = System.Drawing.Color.Silver
        Me._chkINP_2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkINP_2_1.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkINP_2_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkINP_2.SetIndex(Me._chkINP_2_1, CType(1, Short))
        Me._chkINP_2_1.Location = New System.Drawing.Point(34, 16)
        Me._chkINP_2_1.Name = "_chkINP_2_1"
        Me._chkINP_2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkINP_2_1.Size = New System.Drawing.Size(25, 25)
        Me._chkINP_2_1.TabIndex = 171
        Me._chkINP_2_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._chkINP_2_1.UseVisualStyleBackColor = False
        Me._chkINP_2_2.Appearance = System.Windows.Forms.Appearance.Button
        Me._chkINP_2_2.BackColor = System.Drawing.Color.Silver
        Me._chkINP_2_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkINP_2_2.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkINP_2_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkINP_2.SetIndex(Me._chkINP_2_2, CType(2, Short))
        Me._chkINP_2_2.Location = New System.Drawing.Point(60, 16)
        Me._chkINP_2_2.Name = "_chkINP_2_2"
        Me._chkINP_2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkINP_2_2.Size = New System.Drawing.Size(25, 25)
        Me._chkINP_2_2.TabIndex = 170
        Me._chkINP_2_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._chkINP_2_2.UseVisualStyleBackColor = False
        Me._chkINP_2_3.Appearance = System.Windows.Forms.Appearance.Button
        Me._chkINP_2_3.BackColor = System.Drawing.Color.Silver
        Me._chkINP_2_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkINP_2_3.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkINP_2_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkINP_2.SetIndex(Me._chkINP_2_3, CType(3, Short))
        Me._chkINP_2_3.Location = New System.Drawing.Point(85, 16)
        Me._chkINP_2_3.Name = "_chkINP_2_3"
        Me._chkINP_2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkINP_2_3.Size = New System.Drawing.Size(25, 25)
        Me._chkINP_2_3.TabIndex = 169
        Me._chkINP_2_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._chkINP_2_3.UseVisualStyleBackColor = False
        Me._chkINP_2_4.Appearance = System.Windows.Forms.Appearance.Button
        Me._chkINP_2_4.BackColor = System.Drawing.Color.Silver
        Me._chkINP_2_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkINP_2_4.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkINP_2_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkINP_2.SetIndex(Me._chkINP_2_4, CType(4, Short))
        Me._chkINP_2_4.Location = New System.Drawing.Point(111, 16)
        Me._chkINP_2_4.Name = "_chkINP_2_4"
        Me._chkINP_2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkINP_2_4.Size = New System.Drawing.Size(25, 25)
        Me._chkINP_2_4.TabIndex = 168
        Me._chkINP_2_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._chkINP_2_4.UseVisualStyleBackColor = False
        Me._chkINP_2_5.Appearance = System.Windows.Forms.Appearance.Button
        Me._chkINP_2_5.BackColor = System.Drawing.Color.Silver
        Me._chkINP_2_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkINP_2_5.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkINP_2_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkINP_2.SetIndex(Me._chkINP_2_5, CType(5, Short))
        Me._chkINP_2_5.Location = New System.Drawing.Point(137, 16)
        Me._chkINP_2_5.Name = "_chkINP_2_5"
        Me._chkINP_2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkINP_2_5.Size = New System.Drawing.Size(25, 25)
        Me._chkINP_2_5.TabIndex = 167
        Me._chkINP_2_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._chkINP_2_5.UseVisualStyleBackColor = False
        Me._chkINP_2_6.Appearance = System.Windows.Forms.Appearance.Button
        Me._chkINP_2_6.BackColor = System.Drawing.Color.Silver
        Me._chkINP_2_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkINP_2_6.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkINP_2_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkINP_2.SetIndex(Me._chkINP_2_6, CType(6, Short))
        Me._chkINP_2_6.Location = New System.Drawing.Point(163, 16)
        Me._chkINP_2_6.Name = "_chkINP_2_6"
        Me._chkINP_2_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkINP_2_6.Size = New System.Drawing.Size(25, 25)
        Me._chkINP_2_6.TabIndex = 166
        Me._chkINP_2_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._chkINP_2_6.UseVisualStyleBackColor = False
        Me._chkINP_2_7.Appearance = System.Windows.Forms.Appearance.Button
        Me._chkINP_2_7.BackColor = System.Drawing.Color.Silver
        Me._chkINP_2_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkINP_2_7.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkINP_2_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkINP_2.SetIndex(Me._chkINP_2_7, CType(7, Short))
        Me._chkINP_2_7.Location = New System.Drawing.Point(189, 16)
        Me._chkINP_2_7.Name = "_chkINP_2_7"
        Me._chkINP_2_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkINP_2_7.Size = New System.Drawing.Size(25, 25)
        Me._chkINP_2_7.TabIndex = 165
        Me._chkINP_2_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._chkINP_2_7.UseVisualStyleBackColor = False
        Me._chkINP_2_8.Appearance = System.Windows.Forms.Appearance.Button
        Me._chkINP_2_8.BackColor = System.Drawing.Color.Silver
        Me._chkINP_2_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkINP_2_8.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkINP_2_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkINP_2.SetIndex(Me._chkINP_2_8, CType(8, Short))
        Me._chkINP_2_8.Location = New System.Drawing.Point(215, 16)
        Me._chkINP_2_8.Name = "_chkINP_2_8"
        Me._chkINP_2_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkINP_2_8.Size = New System.Drawing.Size(25, 25)
        Me._chkINP_2_8.TabIndex = 164
        Me._chkINP_2_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._chkINP_2_8.UseVisualStyleBackColor = False
        Me._chkINP_2_9.Appearance = System.Windows.Forms.Appearance.Button
        Me._chkINP_2_9.BackColor = System.Drawing.Color.Silver
        Me._chkINP_2_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkINP_2_9.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkINP_2_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkINP_2.SetIndex(Me._chkINP_2_9, CType(9, Short))
        Me._chkINP_2_9.Location = New System.Drawing.Point(241, 16)
        Me._chkINP_2_9.Name = "_chkINP_2_9"
        Me._chkINP_2_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkINP_2_9.Size = New System.Drawing.Size(25, 25)
        Me._chkINP_2_9.TabIndex = 163
        Me._chkINP_2_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._chkINP_2_9.UseVisualStyleBackColor = False
        Me._chkINP_2_10.Appearance = System.Windows.Forms.Appearance.Button
        Me._chkINP_2_10.BackColor = System.Drawing.Color.Silver
        Me._chkINP_2_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkINP_2_10.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkINP_2_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkINP_2.SetIndex(Me._chkINP_2_10, CType(10, Short))
        Me._chkINP_2_10.Location = New System.Drawing.Point(267, 16)
        Me._chkINP_2_10.Name = "_chkINP_2_10"
        Me._chkINP_2_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkINP_2_10.Size = New System.Drawing.Size(25, 25)
        Me._chkINP_2_10.TabIndex = 162
        Me._chkINP_2_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._chkINP_2_10.UseVisualStyleBackColor = False
        Me._chkINP_2_11.Appearance = System.Windows.Forms.Appearance.Button
        Me._chkINP_2_11.BackColor = System.Drawing.Color.Silver
        Me._chkINP_2_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkINP_2_11.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkINP_2_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkINP_2.SetIndex(Me._chkINP_2_11, CType(11, Short))
        Me._chkINP_2_11.Location = New System.Drawing.Point(293, 16)
        Me._chkINP_2_11.Name = "_chkINP_2_11"
        Me._chkINP_2_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkINP_2_11.Size = New System.Drawing.Size(25, 25)
        Me._chkINP_2_11.TabIndex = 161
        Me._chkINP_2_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._chkINP_2_11.UseVisualStyleBackColor = False
        Me._chkINP_2_12.Appearance = System.Windows.Forms.Appearance.Button
        Me._chkINP_2_12.BackColor = System.Drawing.Color.Silver
        Me._chkINP_2_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkINP_2_12.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkINP_2_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkINP_2.SetIndex(Me._chkINP_2_12, CType(12, Short))
        Me._chkINP_2_12.Location = New System.Drawing.Point(319, 16)
        Me._chkINP_2_12.Name = "_chkINP_2_12"
        Me._chkINP_2_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkINP_2_12.Size = New System.Drawing.Size(25, 25)
        Me._chkINP_2_12.TabIndex = 160
        Me._chkINP_2_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._chkINP_2_12.UseVisualStyleBackColor = False
        Me._chkINP_2_13.Appearance = System.Windows.Forms.Appearance.Button
        Me._chkINP_2_13.BackColor = System.Drawing.Color.Silver
        Me._chkINP_2_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkINP_2_13.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkINP_2_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkINP_2.SetIndex(Me._chkINP_2_13, CType(13, Short))
        Me._chkINP_2_13.Location = New System.Drawing.Point(345, 16)
        Me._chkINP_2_13.Name = "_chkINP_2_13"
        Me._chkINP_2_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkINP_2_13.Size = New System.Drawing.Size(25, 25)
        Me._chkINP_2_13.TabIndex = 159
        Me._chkINP_2_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._chkINP_2_13.UseVisualStyleBackColor = False
        Me._chkINP_2_14.Appearance = System.Windows.Forms.Appearance.Button
        Me._chkINP_2_14.BackColor = System.Drawing.Color.Silver
        Me._chkINP_2_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkINP_2_14.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkINP_2_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkINP_2.SetIndex(Me._chkINP_2_14, CType(14, Short))
        Me._chkINP_2_14.Location = New System.Drawing.Point(371, 16)
        Me._chkINP_2_14.Name = "_chkINP_2_14"
        Me._chkINP_2_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkINP_2_14.Size = New System.Drawing.Size(25, 25)
        Me._chkINP_2_14.TabIndex = 158
        Me._chkINP_2_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._chkINP_2_14.UseVisualStyleBackColor = False
        Me._chkINP_2_15.Appearance = System.Windows.Forms.Appearance.Button
        Me._chkINP_2_15.BackColor = System.Drawing.Color.Silver
        Me._chkINP_2_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkINP_2_15.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkINP_2_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkINP_2.SetIndex(Me._chkINP_2_15, CType(15, Short))
        Me._chkINP_2_15.Location = New System.Drawing.Point(397, 16)
        Me._chkINP_2_15.Name = "_chkINP_2_15"
        Me._chkINP_2_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkINP_2_15.Size = New System.Drawing.Size(25, 25)
        Me._chkINP_2_15.TabIndex = 157
        Me._chkINP_2_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._chkINP_2_15.UseVisualStyleBackColor = False
        Me._chkINP_2_16.Appearance = System.Windows.Forms.Appearance.Button
        Me._chkINP_2_16.BackColor = System.Drawing.Color.Silver
        Me._chkINP_2_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkINP_2_16.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkINP_2_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkINP_2.SetIndex(Me._chkINP_2_16, CType(16, Short))
        Me._chkINP_2_16.Location = New System.Drawing.Point(8, 40)
        Me._chkINP_2_16.Name = "_chkINP_2_16"
        Me._chkINP_2_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkINP_2_16.Size = New System.Drawing.Size(25, 25)
        Me._chkINP_2_16.TabIndex = 156
        Me._chkINP_2_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._chkINP_2_16.UseVisualStyleBackColor = False
        Me._chkINP_2_17.Appearance = System.Windows.Forms.Appearance.Button
        Me._chkINP_2_17.BackColor = System.Drawing.Color.Silver
        Me._chkINP_2_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkINP_2_17.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkINP_2_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkINP_2.SetIndex(Me._chkINP_2_17, CType(17, Short))
        Me._chkINP_2_17.Location = New System.Drawing.Point(34, 40)
        Me._chkINP_2_17.Name = "_chkINP_2_17"
        Me._chkINP_2_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkINP_2_17.Size = New System.Drawing.Size(25, 25)
        Me._chkINP_2_17.TabIndex = 155
        Me._chkINP_2_17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._chkINP_2_17.UseVisualStyleBackColor = False
        Me._chkINP_2_18.Appearance = System.Windows.Forms.Appearance.Button
        Me._chkINP_2_18.BackColor = System.Drawing.Color.Silver
        Me._chkINP_2_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkINP_2_18.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkINP_2_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkINP_2.SetIndex(Me._chkINP_2_18, CType(18, Short))
        Me._chkINP_2_18.Location = New System.Drawing.Point(60, 40)
        Me._chkINP_2_18.Name = "_chkINP_2_18"
        Me._chkINP_2_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkINP_2_18.Size = New System.Drawing.Size(25, 25)
        Me._chkINP_2_18.TabIndex = 154
        Me._chkINP_2_18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._chkINP_2_18.UseVisualStyleBackColor = False
        Me._chkINP_2_19.Appearance = System.Windows.Forms.Appearance.Button
        Me._chkINP_2_19.BackColor = System.Drawing.Color.Silver
        Me._chkINP_2_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkINP_2_19.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkINP_2_19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkINP_2.SetIndex(Me._chkINP_2_19, CType(19, Short))
        Me._chkINP_2_19.Location = New System.Drawing.Point(85, 40)
        Me._chkINP_2_19.Name = "_chkINP_2_19"
        Me._chkINP_2_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkINP_2_19.Size = New System.Drawing.Size(25, 25)
        Me._chkINP_2_19.TabIndex = 153
        Me._chkINP_2_19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._chkINP_2_19.UseVisualStyleBackColor = False
        Me._chkINP_2_20.Appearance = System.Windows.Forms.Appearance.Button
        Me._chkINP_2_20.BackColor = System.Drawing.Color.Silver
        Me._chkINP_2_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkINP_2_20.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkINP_2_20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkINP_2.SetIndex(Me._chkINP_2_20, CType(20, Short))
        Me._chkINP_2_20.Location = New System.Drawing.Point(111, 40)
        Me._chkINP_2_20.Name = "_chkINP_2_20"
        Me._chkINP_2_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkINP_2_20.Size = New System.Drawing.Size(25, 25)
        Me._chkINP_2_20.TabIndex = 152
        Me._chkINP_2_20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._chkINP_2_20.UseVisualStyleBackColor = False
        Me._chkINP_2_21.Appearance = System.Windows.Forms.Appearance.Button
        Me._chkINP_2_21.BackColor = System.Drawing.Color.Silver
        Me._chkINP_2_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkINP_2_21.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkINP_2_21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkINP_2.SetIndex(Me._chkINP_2_21, CType(21, Short))
        Me._chkINP_2_21.Location = New System.Drawing.Point(137, 40)
        Me._chkINP_2_21.Name = "_chkINP_2_21"
        Me._chkINP_2_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkINP_2_21.Size = New System.Drawing.Size(25, 25)
        Me._chkINP_2_21.TabIndex = 151
        Me._chkINP_2_21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._chkINP_2_21.UseVisualStyleBackColor = False
        Me._chkINP_2_22.Appearance = System.Windows.Forms.Appearance.Button
        Me._chkINP_2_22.BackColor = System.Drawing.Color.Silver
        Me._chkINP_2_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkINP_2_22.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkINP_2_22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkINP_2.SetIndex(Me._chkINP_2_22, CType(22, Short))
        Me._chkINP_2_22.Location = New System.Drawing.Point(163, 40)
        Me._chkINP_2_22.Name = "_chkINP_2_22"
        Me._chkINP_2_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkINP_2_22.Size = New System.Drawing.Size(25, 25)
        Me._chkINP_2_22.TabIndex = 150
        Me._chkINP_2_22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._chkINP_2_22.UseVisualStyleBackColor = False
        Me._chkINP_2_23.Appearance = System.Windows.Forms.Appearance.Button
        Me._chkINP_2_23.BackColor = System.Drawing.Color.Silver
        Me._chkINP_2_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkINP_2_23.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkINP_2_23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkINP_2.SetIndex(Me._chkINP_2_23, CType(23, Short))
        Me._chkINP_2_23.Location = New System.Drawing.Point(189, 40)
        Me._chkINP_2_23.Name = "_chkINP_2_23"
        Me._chkINP_2_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkINP_2_23.Size = New System.Drawing.Size(25, 25)
        Me._chkINP_2_23.TabIndex = 149
        Me._chkINP_2_23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._chkINP_2_23.UseVisualStyleBackColor = False
        Me._chkINP_2_24.Appearance = System.Windows.Forms.Appearance.Button
        Me._chkINP_2_24.BackColor = System.Drawing.Color.Silver
        Me._chkINP_2_24.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkINP_2_24.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkINP_2_24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkINP_2.SetIndex(Me._chkINP_2_24, CType(24, Short))
    End Sub
#End Region
End Class
