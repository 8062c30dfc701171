Partial Friend Class frmSectionsConfig
    Inherits System.Windows.Forms.Form

#Disable Warning IDE1006 ' Benennungsstile
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
#Enable Warning IDE1006 ' Benennungsstile
        Me._lblMediumTYP_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMediumTYP.SetIndex(Me._lblMediumTYP_0, CType(0, Short))
        Me._lblMediumTYP_0.Location = New System.Drawing.Point(8, 16)
        Me._lblMediumTYP_0.Name = "_lblMediumTYP_0"
        Me._lblMediumTYP_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblMediumTYP_0.Size = New System.Drawing.Size(185, 25)
        Me._lblMediumTYP_0.TabIndex = 402
        Me._lblMediumTYP_0.Text = "Mediumtyp"
        Me._lblMediumTYP_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._fraSignalPlausibility_0.BackColor = System.Drawing.SystemColors.Control
        Me._fraSignalPlausibility_0.Controls.Add(Me._txtVF_MIN_0)
        Me._fraSignalPlausibility_0.Controls.Add(Me._txtVF_MAX_0)
        Me._fraSignalPlausibility_0.Controls.Add(Me._txtVSL_MIN_0)
        Me._fraSignalPlausibility_0.Controls.Add(Me._txtVSL_MAX_0)
        Me._fraSignalPlausibility_0.Controls.Add(Me._txtSQMIN_0)
        Me._fraSignalPlausibility_0.Controls.Add(Me._lblVF_MIN_0)
        Me._fraSignalPlausibility_0.Controls.Add(Me._lblVF_MAX_0)
        Me._fraSignalPlausibility_0.Controls.Add(Me._lblVSL_MIN_0)
        Me._fraSignalPlausibility_0.Controls.Add(Me._lblVSL_MAX_0)
        Me._fraSignalPlausibility_0.Controls.Add(Me._lblSQMIN_0)
        Me._fraSignalPlausibility_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fraSignalPlausibility_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraSignalPlausibility.SetIndex(Me._fraSignalPlausibility_0, CType(0, Short))
        Me._fraSignalPlausibility_0.Location = New System.Drawing.Point(327, 162)
        Me._fraSignalPlausibility_0.Name = "_fraSignalPlausibility_0"
        Me._fraSignalPlausibility_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraSignalPlausibility_0.Size = New System.Drawing.Size(305, 137)
        Me._fraSignalPlausibility_0.TabIndex = 408
        Me._fraSignalPlausibility_0.TabStop = False
        Me._fraSignalPlausibility_0.Text = "Signalplausibilität"
        Me._txtVF_MIN_0.AcceptsReturn = True
        Me._txtVF_MIN_0.BackColor = System.Drawing.SystemColors.Window
        Me._txtVF_MIN_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtVF_MIN_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtVF_MIN_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtVF_MIN.SetIndex(Me._txtVF_MIN_0, CType(0, Short))
        Me._txtVF_MIN_0.Location = New System.Drawing.Point(200, 88)
        Me._txtVF_MIN_0.MaxLength = 0
        Me._txtVF_MIN_0.Name = "_txtVF_MIN_0"
        Me._txtVF_MIN_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtVF_MIN_0.Size = New System.Drawing.Size(97, 23)
        Me._txtVF_MIN_0.TabIndex = 591
        Me._txtVF_MIN_0.Text = "-10"
        Me._txtVF_MAX_0.AcceptsReturn = True
        Me._txtVF_MAX_0.BackColor = System.Drawing.SystemColors.Window
        Me._txtVF_MAX_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtVF_MAX_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtVF_MAX_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtVF_MAX.SetIndex(Me._txtVF_MAX_0, CType(0, Short))
        Me._txtVF_MAX_0.Location = New System.Drawing.Point(200, 112)
        Me._txtVF_MAX_0.MaxLength = 0
        Me._txtVF_MAX_0.Name = "_txtVF_MAX_0"
        Me._txtVF_MAX_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtVF_MAX_0.Size = New System.Drawing.Size(97, 23)
        Me._txtVF_MAX_0.TabIndex = 419
        Me._txtVF_MAX_0.Text = "10"
        Me._txtVSL_MIN_0.AcceptsReturn = True
        Me._txtVSL_MIN_0.BackColor = System.Drawing.SystemColors.Window
        Me._txtVSL_MIN_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtVSL_MIN_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtVSL_MIN_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtVSL_MIN.SetIndex(Me._txtVSL_MIN_0, CType(0, Short))
        Me._txtVSL_MIN_0.Location = New System.Drawing.Point(200, 16)
        Me._txtVSL_MIN_0.MaxLength = 0
        Me._txtVSL_MIN_0.Name = "_txtVSL_MIN_0"
        Me._txtVSL_MIN_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtVSL_MIN_0.Size = New System.Drawing.Size(97, 23)
        Me._txtVSL_MIN_0.TabIndex = 411
        Me._txtVSL_MIN_0.Text = "0"
        Me._txtVSL_MAX_0.AcceptsReturn = True
        Me._txtVSL_MAX_0.BackColor = System.Drawing.SystemColors.Window
        Me._txtVSL_MAX_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtVSL_MAX_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtVSL_MAX_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtVSL_MAX.SetIndex(Me._txtVSL_MAX_0, CType(0, Short))
        Me._txtVSL_MAX_0.Location = New System.Drawing.Point(200, 40)
        Me._txtVSL_MAX_0.MaxLength = 0
        Me._txtVSL_MAX_0.Name = "_txtVSL_MAX_0"
        Me._txtVSL_MAX_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtVSL_MAX_0.Size = New System.Drawing.Size(97, 23)
        Me._txtVSL_MAX_0.TabIndex = 410
        Me._txtVSL_MAX_0.Text = "5000"
        Me._txtSQMIN_0.AcceptsReturn = True
        Me._txtSQMIN_0.BackColor = System.Drawing.SystemColors.Window
        Me._txtSQMIN_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtSQMIN_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtSQMIN_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSQMIN.SetIndex(Me._txtSQMIN_0, CType(0, Short))
        Me._txtSQMIN_0.Location = New System.Drawing.Point(200, 64)
        Me._txtSQMIN_0.MaxLength = 0
        Me._txtSQMIN_0.Name = "_txtSQMIN_0"
        Me._txtSQMIN_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtSQMIN_0.Size = New System.Drawing.Size(97, 23)
        Me._txtSQMIN_0.TabIndex = 409
        Me._txtSQMIN_0.Text = "10"
        Me._lblVF_MIN_0.BackColor = System.Drawing.SystemColors.Control
        Me._lblVF_MIN_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblVF_MIN_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblVF_MIN_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblVF_MIN.SetIndex(Me._lblVF_MIN_0, CType(0, Short))
        Me._lblVF_MIN_0.Location = New System.Drawing.Point(8, 88)
        Me._lblVF_MIN_0.Name = "_lblVF_MIN_0"
        Me._lblVF_MIN_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblVF_MIN_0.Size = New System.Drawing.Size(185, 25)
        Me._lblVF_MIN_0.TabIndex = 592
        Me._lblVF_MIN_0.Text = "min. Fließgeschwindigkeit"
        Me._lblVF_MIN_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._lblVF_MAX_0.BackColor = System.Drawing.SystemColors.Control
        Me._lblVF_MAX_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblVF_MAX_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblVF_MAX_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblVF_MAX.SetIndex(Me._lblVF_MAX_0, CType(0, Short))
        Me._lblVF_MAX_0.Location = New System.Drawing.Point(8, 112)
        Me._lblVF_MAX_0.Name = "_lblVF_MAX_0"
        Me._lblVF_MAX_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblVF_MAX_0.Size = New System.Drawing.Size(185, 17)
        Me._lblVF_MAX_0.TabIndex = 420
        Me._lblVF_MAX_0.Text = "max. Fließgeschwindigkeit"
        Me._lblVF_MAX_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._lblVSL_MIN_0.BackColor = System.Drawing.SystemColors.Control
        Me._lblVSL_MIN_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblVSL_MIN_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblVSL_MIN_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblVSL_MIN.SetIndex(Me._lblVSL_MIN_0, CType(0, Short))
        Me._lblVSL_MIN_0.Location = New System.Drawing.Point(8, 16)
        Me._lblVSL_MIN_0.Name = "_lblVSL_MIN_0"
        Me._lblVSL_MIN_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblVSL_MIN_0.Size = New System.Drawing.Size(185, 25)
        Me._lblVSL_MIN_0.TabIndex = 414
        Me._lblVSL_MIN_0.Text = "minimale  Schallgeschwindigkeit"
        Me._lblVSL_MIN_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._lblVSL_MAX_0.BackColor = System.Drawing.SystemColors.Control
        Me._lblVSL_MAX_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblVSL_MAX_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblVSL_MAX_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblVSL_MAX.SetIndex(Me._lblVSL_MAX_0, CType(0, Short))
        Me._lblVSL_MAX_0.Location = New System.Drawing.Point(8, 40)
        Me._lblVSL_MAX_0.Name = "_lblVSL_MAX_0"
        Me._lblVSL_MAX_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblVSL_MAX_0.Size = New System.Drawing.Size(185, 25)
        Me._lblVSL_MAX_0.TabIndex = 413
        Me._lblVSL_MAX_0.Text = "maximale Schallgeschwindigkeit"
        Me._lblVSL_MAX_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._lblSQMIN_0.BackColor = System.Drawing.SystemColors.Control
        Me._lblSQMIN_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblSQMIN_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblSQMIN_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSQMIN.SetIndex(Me._lblSQMIN_0, CType(0, Short))
        Me._lblSQMIN_0.Location = New System.Drawing.Point(8, 64)
        Me._lblSQMIN_0.Name = "_lblSQMIN_0"
        Me._lblSQMIN_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblSQMIN_0.Size = New System.Drawing.Size(185, 25)
        Me._lblSQMIN_0.TabIndex = 412
        Me._lblSQMIN_0.Text = "minimale Signalqualität"
        Me._lblSQMIN_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._tabSwitchSections_TabPage1.Controls.Add(Me._fraLogger_1)
        Me._tabSwitchSections_TabPage1.Controls.Add(Me.Label6)
        Me._tabSwitchSections_TabPage1.Controls.Add(Me.Label3)
        Me._tabSwitchSections_TabPage1.Controls.Add(Me.PictureBox6)
        Me._tabSwitchSections_TabPage1.Controls.Add(Me.PictureBox3)
        Me._tabSwitchSections_TabPage1.Controls.Add(Me._fraManning_1)
        Me._tabSwitchSections_TabPage1.Controls.Add(Me._fraGeometry_1)
        Me._tabSwitchSections_TabPage1.Controls.Add(Me._fraBasicSettings_1)
        Me._tabSwitchSections_TabPage1.Controls.Add(Me._fraBasicParameters_1)
        Me._tabSwitchSections_TabPage1.Controls.Add(Me._fraMedium_1)
        Me._tabSwitchSections_TabPage1.Controls.Add(Me._fraSignalPlausibility_1)
        Me._tabSwitchSections_TabPage1.Controls.Add(Me._tabIO_1)
        Me._tabSwitchSections_TabPage1.Controls.Add(Me._fraPathSelect_1)
        Me._tabSwitchSections_TabPage1.Location = New System.Drawing.Point(4, 22)
        Me._tabSwitchSections_TabPage1.Name = "_tabSwitchSections_TabPage1"
        Me._tabSwitchSections_TabPage1.Size = New System.Drawing.Size(992, 464)
        Me._tabSwitchSections_TabPage1.TabIndex = 1
        Me._tabSwitchSections_TabPage1.Text = "Sektion 2"
        Me._fraLogger_1.BackColor = System.Drawing.SystemColors.Control
        Me._fraLogger_1.Controls.Add(Me.txtWRITETRENDS_1)
        Me._fraLogger_1.Controls.Add(Me._lblLoggerTime_1)
        Me._fraLogger_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fraLogger_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._fraLogger_1.Location = New System.Drawing.Point(430, 73)
        Me._fraLogger_1.Name = "_fraLogger_1"
        Me._fraLogger_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraLogger_1.Size = New System.Drawing.Size(202, 89)
        Me._fraLogger_1.TabIndex = 613
        Me._fraLogger_1.TabStop = False
        Me._fraLogger_1.Text = "Parameter Logger"
        Me.txtWRITETRENDS_1.AcceptsReturn = True
        Me.txtWRITETRENDS_1.BackColor = System.Drawing.SystemColors.Window
        Me.txtWRITETRENDS_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtWRITETRENDS_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWRITETRENDS_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtWRITETRENDS_1.Location = New System.Drawing.Point(94, 37)
        Me.txtWRITETRENDS_1.MaxLength = 0
        Me.txtWRITETRENDS_1.Name = "txtWRITETRENDS_1"
        Me.txtWRITETRENDS_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtWRITETRENDS_1.Size = New System.Drawing.Size(97, 23)
        Me.txtWRITETRENDS_1.TabIndex = 433
        Me.txtWRITETRENDS_1.Text = "0"
        Me._lblLoggerTime_1.BackColor = System.Drawing.SystemColors.Control
        Me._lblLoggerTime_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblLoggerTime_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblLoggerTime_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblLoggerTime_1.Location = New System.Drawing.Point(8, 40)
        Me._lblLoggerTime_1.Name = "_lblLoggerTime_1"
        Me._lblLoggerTime_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblLoggerTime_1.Size = New System.Drawing.Size(82, 25)
        Me._lblLoggerTime_1.TabIndex = 402
        Me._lblLoggerTime_1.Text = "Intervall [s]"
        Me._lblLoggerTime_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(844, 28)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(44, 18)
        Me.Label6.TabIndex = 612
        Me.Label6.Text = "Aktiv"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(688, 28)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(50, 18)
        Me.Label3.TabIndex = 611
        Me.Label3.Text = "Inaktiv"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.PictureBox6.BackColor = System.Drawing.Color.SeaGreen
        Me.PictureBox6.Location = New System.Drawing.Point(775, 25)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(22, 21)
        Me.PictureBox6.TabIndex = 610
        Me.PictureBox6.TabStop = False
        Me.PictureBox3.BackColor = System.Drawing.Color.Silver
        Me.PictureBox3.Location = New System.Drawing.Point(648, 25)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(22, 21)
        Me.PictureBox3.TabIndex = 609
        Me.PictureBox3.TabStop = False
        Me._fraManning_1.BackColor = System.Drawing.SystemColors.Control
        Me._fraManning_1.Controls.Add(Me._chkManningENABLED_1)
        Me._fraManning_1.Controls.Add(Me._txtManningH_MAX_1)
        Me._fraManning_1.Controls.Add(Me._chkIndividualCurve_1)
        Me._fraManning_1.Controls.Add(Me._cmdSetManningValues_1)
        Me._fraManning_1.Controls.Add(Me._cmdSetCurveValues_1)
        Me._fraManning_1.Controls.Add(Me._lblManningH_MAX_1)
        Me._fraManning_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fraManning_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraManning.SetIndex(Me._fraManning_1, CType(1, Short))
        Me._fraManning_1.Location = New System.Drawing.Point(16, 311)
        Me._fraManning_1.Name = "_fraManning_1"
        Me._fraManning_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraManning_1.Size = New System.Drawing.Size(305, 113)
        Me._fraManning_1.TabIndex = 608
        Me._fraManning_1.TabStop = False
        Me._fraManning_1.Text = "Trockenwetterabfluss"
        Me._chkManningENABLED_1.BackColor = System.Drawing.SystemColors.Control
        Me._chkManningENABLED_1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._chkManningENABLED_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkManningENABLED_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkManningENABLED_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkManningENABLED.SetIndex(Me._chkManningENABLED_1, CType(1, Short))
        Me._chkManningENABLED_1.Location = New System.Drawing.Point(8, 56)
        Me._chkManningENABLED_1.Name = "_chkManningENABLED_1"
        Me._chkManningENABLED_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkManningENABLED_1.Size = New System.Drawing.Size(201, 25)
        Me._chkManningENABLED_1.TabIndex = 545
        Me._chkManningENABLED_1.Text = "Manning-Strickler verwenden"
        Me._chkManningENABLED_1.UseVisualStyleBackColor = False
        Me._txtManningH_MAX_1.AcceptsReturn = True
        Me._txtManningH_MAX_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtManningH_MAX_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtManningH_MAX_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtManningH_MAX_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtManningH_MAX.SetIndex(Me._txtManningH_MAX_1, CType(1, Short))
        Me._txtManningH_MAX_1.Location = New System.Drawing.Point(200, 88)
        Me._txtManningH_MAX_1.MaxLength = 0
        Me._txtManningH_MAX_1.Name = "_txtManningH_MAX_1"
        Me._txtManningH_MAX_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtManningH_MAX_1.Size = New System.Drawing.Size(97, 23)
        Me._txtManningH_MAX_1.TabIndex = 557
        Me._txtManningH_MAX_1.Text = "0"
        Me._chkIndividualCurve_1.BackColor = System.Drawing.SystemColors.Control
        Me._chkIndividualCurve_1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._chkIndividualCurve_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkIndividualCurve_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkIndividualCurve_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkIndividualCurve.SetIndex(Me._chkIndividualCurve_1, CType(1, Short))
        Me._chkIndividualCurve_1.Location = New System.Drawing.Point(8, 24)
        Me._chkIndividualCurve_1.Name = "_chkIndividualCurve_1"
        Me._chkIndividualCurve_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkIndividualCurve_1.Size = New System.Drawing.Size(201, 33)
        Me._chkIndividualCurve_1.TabIndex = 573
        Me._chkIndividualCurve_1.Text = "Eigene Abflusskurve definieren"
        Me._chkIndividualCurve_1.UseVisualStyleBackColor = False
        Me._cmdSetManningValues_1.BackColor = System.Drawing.SystemColors.Control
        Me._cmdSetManningValues_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdSetManningValues_1.Enabled = False
        Me._cmdSetManningValues_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdSetManningValues_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSetManningValues.SetIndex(Me._cmdSetManningValues_1, CType(1, Short))
        Me._cmdSetManningValues_1.Location = New System.Drawing.Point(216, 48)
        Me._cmdSetManningValues_1.Name = "_cmdSetManningValues_1"
        Me._cmdSetManningValues_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdSetManningValues_1.Size = New System.Drawing.Size(81, 33)
        Me._cmdSetManningValues_1.TabIndex = 584
        Me._cmdSetManningValues_1.Text = "Werte ändern"
        Me._cmdSetManningValues_1.UseVisualStyleBackColor = False
        Me._cmdSetCurveValues_1.BackColor = System.Drawing.SystemColors.Control
        Me._cmdSetCurveValues_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdSetCurveValues_1.Enabled = False
        Me._cmdSetCurveValues_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdSetCurveValues_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSetCurveValues.SetIndex(Me._cmdSetCurveValues_1, CType(1, Short))
        Me._cmdSetCurveValues_1.Location = New System.Drawing.Point(216, 16)
        Me._cmdSetCurveValues_1.Name = "_cmdSetCurveValues_1"
        Me._cmdSetCurveValues_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdSetCurveValues_1.Size = New System.Drawing.Size(81, 33)
        Me._cmdSetCurveValues_1.TabIndex = 585
        Me._cmdSetCurveValues_1.Text = "Kurve definieren"
        Me._cmdSetCurveValues_1.UseVisualStyleBackColor = False
        Me._lblManningH_MAX_1.BackColor = System.Drawing.SystemColors.Control
        Me._lblManningH_MAX_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblManningH_MAX_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblManningH_MAX_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblManningH_MAX.SetIndex(Me._lblManningH_MAX_1, CType(1, Short))
        Me._lblManningH_MAX_1.Location = New System.Drawing.Point(8, 88)
        Me._lblManningH_MAX_1.Name = "_lblManningH_MAX_1"
        Me._lblManningH_MAX_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblManningH_MAX_1.Size = New System.Drawing.Size(185, 16)
        Me._lblManningH_MAX_1.TabIndex = 529
        Me._lblManningH_MAX_1.Text = "max. Manning Pegel"
        Me._lblManningH_MAX_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._fraGeometry_1.BackColor = System.Drawing.SystemColors.Control
        Me._fraGeometry_1.Controls.Add(Me.cmbGeometryTYP2)
        Me._fraGeometry_1.Controls.Add(Me.CmbDrainTYP2)
        Me._fraGeometry_1.Controls.Add(Me._txtDIAMETER_1)
        Me._fraGeometry_1.Controls.Add(Me._cmdDefineElevations_1)
        Me._fraGeometry_1.Controls.Add(Me._lblGeometryTYP_1)
        Me._fraGeometry_1.Controls.Add(Me._lblDIAMETER_1)
        Me._fraGeometry_1.Controls.Add(Me._lblSectionTYP_1)
        Me._fraGeometry_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fraGeometry_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraGeometry.SetIndex(Me._fraGeometry_1, CType(1, Short))
        Me._fraGeometry_1.Location = New System.Drawing.Point(16, 167)
        Me._fraGeometry_1.Name = "_fraGeometry_1"
        Me._fraGeometry_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraGeometry_1.Size = New System.Drawing.Size(305, 131)
        Me._fraGeometry_1.TabIndex = 469
        Me._fraGeometry_1.TabStop = False
        Me._fraGeometry_1.Text = "Gerinne"
        Me.cmbGeometryTYP2.FormattingEnabled = True
        Me.cmbGeometryTYP2.Items.AddRange(New Object() {"round", "square", "round via spline"})
        Me.cmbGeometryTYP2.Location = New System.Drawing.Point(200, 45)
        Me.cmbGeometryTYP2.Name = "cmbGeometryTYP2"
        Me.cmbGeometryTYP2.Size = New System.Drawing.Size(97, 24)
        Me.cmbGeometryTYP2.TabIndex = 478
        Me.CmbDrainTYP2.DropDownWidth = 250
        Me.CmbDrainTYP2.FormattingEnabled = True
        Me.CmbDrainTYP2.Items.AddRange(New Object() {"not activated", "open channel", "partially filled and/or filled pipe/compound", "filled pipe/filled compound"})
        Me.CmbDrainTYP2.Location = New System.Drawing.Point(200, 17)
        Me.CmbDrainTYP2.Name = "CmbDrainTYP2"
        Me.CmbDrainTYP2.Size = New System.Drawing.Size(97, 24)
        Me.CmbDrainTYP2.TabIndex = 477
        Me._txtDIAMETER_1.AcceptsReturn = True
        Me._txtDIAMETER_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtDIAMETER_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtDIAMETER_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtDIAMETER_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDIAMETER.SetIndex(Me._txtDIAMETER_1, CType(1, Short))
        Me._txtDIAMETER_1.Location = New System.Drawing.Point(200, 72)
        Me._txtDIAMETER_1.MaxLength = 0
        Me._txtDIAMETER_1.Name = "_txtDIAMETER_1"
        Me._txtDIAMETER_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtDIAMETER_1.Size = New System.Drawing.Size(97, 23)
        Me._txtDIAMETER_1.TabIndex = 473
        Me._txtDIAMETER_1.Text = "1.000"
        Me._cmdDefineElevations_1.BackColor = System.Drawing.SystemColors.Control
        Me._cmdDefineElevations_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdDefineElevations_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdDefineElevations_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDefineElevations.SetIndex(Me._cmdDefineElevations_1, CType(1, Short))
        Me._cmdDefineElevations_1.Location = New System.Drawing.Point(56, 96)
        Me._cmdDefineElevations_1.Name = "_cmdDefineElevations_1"
        Me._cmdDefineElevations_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdDefineElevations_1.Size = New System.Drawing.Size(225, 29)
        Me._cmdDefineElevations_1.TabIndex = 470
        Me._cmdDefineElevations_1.Text = "Stützstellen definieren"
        Me._cmdDefineElevations_1.UseVisualStyleBackColor = False
        Me._lblGeometryTYP_1.BackColor = System.Drawing.SystemColors.Control
        Me._lblGeometryTYP_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblGeometryTYP_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblGeometryTYP_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblGeometryTYP.SetIndex(Me._lblGeometryTYP_1, CType(1, Short))
        Me._lblGeometryTYP_1.Location = New System.Drawing.Point(8, 48)
        Me._lblGeometryTYP_1.Name = "_lblGeometryTYP_1"
        Me._lblGeometryTYP_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblGeometryTYP_1.Size = New System.Drawing.Size(185, 25)
        Me._lblGeometryTYP_1.TabIndex = 476
        Me._lblGeometryTYP_1.Text = "Gerinneform"
        Me._lblGeometryTYP_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._lblDIAMETER_1.BackColor = System.Drawing.SystemColors.Control
        Me._lblDIAMETER_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDIAMETER_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDIAMETER_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDIAMETER.SetIndex(Me._lblDIAMETER_1, CType(1, Short))
        Me._lblDIAMETER_1.Location = New System.Drawing.Point(8, 72)
        Me._lblDIAMETER_1.Name = "_lblDIAMETER_1"
        Me._lblDIAMETER_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDIAMETER_1.Size = New System.Drawing.Size(185, 24)
        Me._lblDIAMETER_1.TabIndex = 475
        Me._lblDIAMETER_1.Text = "Durchmesser (m)"
        Me._lblDIAMETER_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._lblSectionTYP_1.BackColor = System.Drawing.SystemColors.Control
        Me._lblSectionTYP_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblSectionTYP_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblSectionTYP_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSectionTYP.SetIndex(Me._lblSectionTYP_1, CType(1, Short))
        Me._lblSectionTYP_1.Location = New System.Drawing.Point(8, 19)
        Me._lblSectionTYP_1.Name = "_lblSectionTYP_1"
        Me._lblSectionTYP_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblSectionTYP_1.Size = New System.Drawing.Size(185, 25)
        Me._lblSectionTYP_1.TabIndex = 474
        Me._lblSectionTYP_1.Text = "Gerinnetyp"
        Me._lblSectionTYP_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._fraBasicSettings_1.BackColor = System.Drawing.SystemColors.Control
        Me._fraBasicSettings_1.Controls.Add(Me.cmbCalModel2)
        Me._fraBasicSettings_1.Controls.Add(Me._txtMEANSECTION_KS_1)
        Me._fraBasicSettings_1.Controls.Add(Me._txtMEANSECTION_KR_1)
        Me._fraBasicSettings_1.Controls.Add(Me._txtMIDSECTION_KR_1)
        Me._fraBasicSettings_1.Controls.Add(Me._txtSPLINE_KR_1)
        Me._fraBasicSettings_1.Controls.Add(Me._chkSPLINE_CORR_1)
        Me._fraBasicSettings_1.Controls.Add(Me._txtBURNOUT_1)
        Me._fraBasicSettings_1.Controls.Add(Me._lblMEANSECTION_KS_1)
        Me._fraBasicSettings_1.Controls.Add(Me._lblMIDSECTION_KR_1)
        Me._fraBasicSettings_1.Controls.Add(Me._lblSectionMETHODE_1)
        Me._fraBasicSettings_1.Controls.Add(Me._lblSPLINE_KR_1)
        Me._fraBasicSettings_1.Controls.Add(Me._lblSPLINE_CORR_1)
        Me._fraBasicSettings_1.Controls.Add(Me._lblBURNOUT_1)
        Me._fraBasicSettings_1.Controls.Add(Me._lblMEANSECTION_KR_1)
        Me._fraBasicSettings_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fraBasicSettings_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraBasicSettings.SetIndex(Me._fraBasicSettings_1, CType(1, Short))
        Me._fraBasicSettings_1.Location = New System.Drawing.Point(327, 311)
        Me._fraBasicSettings_1.Name = "_fraBasicSettings_1"
        Me._fraBasicSettings_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraBasicSettings_1.Size = New System.Drawing.Size(305, 198)
        Me._fraBasicSettings_1.TabIndex = 454
        Me._fraBasicSettings_1.TabStop = False
        Me._fraBasicSettings_1.Text = "Grundeinstellungen"
        'cmbCalModel2
        Me.cmbCalModel2.FormattingEnabled = True
        Me.cmbCalModel2.Items.AddRange(New Object() {"please define", "mid section", "mean section", "smart section"})
        Me.cmbCalModel2.Location = New System.Drawing.Point(184, 12)
        Me.cmbCalModel2.Name = "cmbCalModel2"
        Me.cmbCalModel2.Size = New System.Drawing.Size(113, 24)
        Me.cmbCalModel2.TabIndex = 469
        Me._txtMEANSECTION_KS_1.AcceptsReturn = True
        Me._txtMEANSECTION_KS_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtMEANSECTION_KS_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMEANSECTION_KS_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMEANSECTION_KS_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMEANSECTION_KS.SetIndex(Me._txtMEANSECTION_KS_1, CType(1, Short))
        Me._txtMEANSECTION_KS_1.Location = New System.Drawing.Point(184, 64)
        Me._txtMEANSECTION_KS_1.MaxLength = 0
        Me._txtMEANSECTION_KS_1.Name = "_txtMEANSECTION_KS_1"
        Me._txtMEANSECTION_KS_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMEANSECTION_KS_1.Size = New System.Drawing.Size(113, 23)
        Me._txtMEANSECTION_KS_1.TabIndex = 461
        Me._txtMEANSECTION_KS_1.Text = "0.1"
        Me._txtMEANSECTION_KR_1.AcceptsReturn = True
        Me._txtMEANSECTION_KR_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtMEANSECTION_KR_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMEANSECTION_KR_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMEANSECTION_KR_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMEANSECTION_KR.SetIndex(Me._txtMEANSECTION_KR_1, CType(1, Short))
        Me._txtMEANSECTION_KR_1.Location = New System.Drawing.Point(184, 88)
        Me._txtMEANSECTION_KR_1.MaxLength = 0
        Me._txtMEANSECTION_KR_1.Name = "_txtMEANSECTION_KR_1"
        Me._txtMEANSECTION_KR_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMEANSECTION_KR_1.Size = New System.Drawing.Size(113, 23)
        Me._txtMEANSECTION_KR_1.TabIndex = 460
        Me._txtMEANSECTION_KR_1.Text = "0.8"
        Me._txtMIDSECTION_KR_1.AcceptsReturn = True
        Me._txtMIDSECTION_KR_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtMIDSECTION_KR_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMIDSECTION_KR_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMIDSECTION_KR_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMIDSECTION_KR.SetIndex(Me._txtMIDSECTION_KR_1, CType(1, Short))
        Me._txtMIDSECTION_KR_1.Location = New System.Drawing.Point(184, 40)
        Me._txtMIDSECTION_KR_1.MaxLength = 0
        Me._txtMIDSECTION_KR_1.Name = "_txtMIDSECTION_KR_1"
        Me._txtMIDSECTION_KR_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMIDSECTION_KR_1.Size = New System.Drawing.Size(113, 23)
        Me._txtMIDSECTION_KR_1.TabIndex = 459
        Me._txtMIDSECTION_KR_1.Text = "0.6"
        Me._txtSPLINE_KR_1.AcceptsReturn = True
        Me._txtSPLINE_KR_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtSPLINE_KR_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtSPLINE_KR_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtSPLINE_KR_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSPLINE_KR.SetIndex(Me._txtSPLINE_KR_1, CType(1, Short))
        Me._txtSPLINE_KR_1.Location = New System.Drawing.Point(184, 112)
        Me._txtSPLINE_KR_1.MaxLength = 0
        Me._txtSPLINE_KR_1.Name = "_txtSPLINE_KR_1"
        Me._txtSPLINE_KR_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtSPLINE_KR_1.Size = New System.Drawing.Size(113, 23)
        Me._txtSPLINE_KR_1.TabIndex = 458
        Me._txtSPLINE_KR_1.Text = "0.1"
        Me._chkSPLINE_CORR_1.BackColor = System.Drawing.SystemColors.Control
        Me._chkSPLINE_CORR_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkSPLINE_CORR_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkSPLINE_CORR_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkSPLINE_CORR.SetIndex(Me._chkSPLINE_CORR_1, CType(1, Short))
        Me._chkSPLINE_CORR_1.Location = New System.Drawing.Point(184, 136)
        Me._chkSPLINE_CORR_1.Name = "_chkSPLINE_CORR_1"
        Me._chkSPLINE_CORR_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkSPLINE_CORR_1.Size = New System.Drawing.Size(25, 17)
        Me._chkSPLINE_CORR_1.TabIndex = 456
        Me._chkSPLINE_CORR_1.UseVisualStyleBackColor = False
        Me._txtBURNOUT_1.AcceptsReturn = True
        Me._txtBURNOUT_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtBURNOUT_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtBURNOUT_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtBURNOUT_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtBURNOUT.SetIndex(Me._txtBURNOUT_1, CType(1, Short))
        Me._txtBURNOUT_1.Location = New System.Drawing.Point(184, 152)
        Me._txtBURNOUT_1.MaxLength = 0
        Me._txtBURNOUT_1.Name = "_txtBURNOUT_1"
        Me._txtBURNOUT_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtBURNOUT_1.Size = New System.Drawing.Size(113, 23)
        Me._txtBURNOUT_1.TabIndex = 455
        Me._txtBURNOUT_1.Text = "0"
        Me._lblMEANSECTION_KS_1.BackColor = System.Drawing.SystemColors.Control
        Me._lblMEANSECTION_KS_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblMEANSECTION_KS_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblMEANSECTION_KS_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMEANSECTION_KS.SetIndex(Me._lblMEANSECTION_KS_1, CType(1, Short))
        Me._lblMEANSECTION_KS_1.Location = New System.Drawing.Point(8, 64)
        Me._lblMEANSECTION_KS_1.Name = "_lblMEANSECTION_KS_1"
        Me._lblMEANSECTION_KS_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblMEANSECTION_KS_1.Size = New System.Drawing.Size(169, 24)
        Me._lblMEANSECTION_KS_1.TabIndex = 468
        Me._lblMEANSECTION_KS_1.Text = "Wichtungsfaktor KS"
        Me._lblMEANSECTION_KS_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._lblMIDSECTION_KR_1.BackColor = System.Drawing.SystemColors.Control
        Me._lblMIDSECTION_KR_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblMIDSECTION_KR_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblMIDSECTION_KR_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMIDSECTION_KR.SetIndex(Me._lblMIDSECTION_KR_1, CType(1, Short))
        Me._lblMIDSECTION_KR_1.Location = New System.Drawing.Point(8, 40)
        Me._lblMIDSECTION_KR_1.Name = "_lblMIDSECTION_KR_1"
        Me._lblMIDSECTION_KR_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblMIDSECTION_KR_1.Size = New System.Drawing.Size(169, 24)
        Me._lblMIDSECTION_KR_1.TabIndex = 467
        Me._lblMIDSECTION_KR_1.Text = "Rauhigkeitsfaktor K"
        Me._lblMIDSECTION_KR_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._lblSectionMETHODE_1.BackColor = System.Drawing.SystemColors.Control
        Me._lblSectionMETHODE_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblSectionMETHODE_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblSectionMETHODE_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSectionMETHODE.SetIndex(Me._lblSectionMETHODE_1, CType(1, Short))
        Me._lblSectionMETHODE_1.Location = New System.Drawing.Point(8, 16)
        Me._lblSectionMETHODE_1.Name = "_lblSectionMETHODE_1"
        Me._lblSectionMETHODE_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblSectionMETHODE_1.Size = New System.Drawing.Size(169, 25)
        Me._lblSectionMETHODE_1.TabIndex = 466
        Me._lblSectionMETHODE_1.Text = "Berechnungsmethode"
        Me._lblSectionMETHODE_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._lblSPLINE_KR_1.BackColor = System.Drawing.SystemColors.Control
        Me._lblSPLINE_KR_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblSPLINE_KR_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblSPLINE_KR_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSPLINE_KR.SetIndex(Me._lblSPLINE_KR_1, CType(1, Short))
        Me._lblSPLINE_KR_1.Location = New System.Drawing.Point(8, 112)
        Me._lblSPLINE_KR_1.Name = "_lblSPLINE_KR_1"
        Me._lblSPLINE_KR_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblSPLINE_KR_1.Size = New System.Drawing.Size(169, 24)
        Me._lblSPLINE_KR_1.TabIndex = 465
        Me._lblSPLINE_KR_1.Text = "Spline KR"
        Me._lblSPLINE_KR_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._lblSPLINE_CORR_1.BackColor = System.Drawing.SystemColors.Control
        Me._lblSPLINE_CORR_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblSPLINE_CORR_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblSPLINE_CORR_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSPLINE_CORR.SetIndex(Me._lblSPLINE_CORR_1, CType(1, Short))
        Me._lblSPLINE_CORR_1.Location = New System.Drawing.Point(8, 136)
        Me._lblSPLINE_CORR_1.Name = "_lblSPLINE_CORR_1"
        Me._lblSPLINE_CORR_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblSPLINE_CORR_1.Size = New System.Drawing.Size(169, 17)
        Me._lblSPLINE_CORR_1.TabIndex = 464
        Me._lblSPLINE_CORR_1.Text = "dynamische Splinekorrektur"
        Me._lblSPLINE_CORR_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._lblBURNOUT_1.BackColor = System.Drawing.SystemColors.Control
        Me._lblBURNOUT_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblBURNOUT_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblBURNOUT_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblBURNOUT.SetIndex(Me._lblBURNOUT_1, CType(1, Short))
        Me._lblBURNOUT_1.Location = New System.Drawing.Point(8, 152)
        Me._lblBURNOUT_1.Name = "_lblBURNOUT_1"
        Me._lblBURNOUT_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblBURNOUT_1.Size = New System.Drawing.Size(169, 17)
        Me._lblBURNOUT_1.TabIndex = 463
        Me._lblBURNOUT_1.Text = "Haltezeit"
        Me._lblBURNOUT_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._lblMEANSECTION_KR_1.BackColor = System.Drawing.SystemColors.Control
        Me._lblMEANSECTION_KR_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblMEANSECTION_KR_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblMEANSECTION_KR_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMEANSECTION_KR.SetIndex(Me._lblMEANSECTION_KR_1, CType(1, Short))
        Me._lblMEANSECTION_KR_1.Location = New System.Drawing.Point(8, 88)
        Me._lblMEANSECTION_KR_1.Name = "_lblMEANSECTION_KR_1"
        Me._lblMEANSECTION_KR_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblMEANSECTION_KR_1.Size = New System.Drawing.Size(169, 24)
        Me._lblMEANSECTION_KR_1.TabIndex = 462
        Me._lblMEANSECTION_KR_1.Text = "Wichtungsfaktor KB"
        Me._lblMEANSECTION_KR_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._fraBasicParameters_1.BackColor = System.Drawing.SystemColors.Control
        Me._fraBasicParameters_1.Controls.Add(Me.cmbDampTYP2)
        Me._fraBasicParameters_1.Controls.Add(Me._txtMIN_GOOD_PATH_1)
        Me._fraBasicParameters_1.Controls.Add(Me._txtP_SENSOR_1)
        Me._fraBasicParameters_1.Controls.Add(Me._txtLOWFLOWCUTOFF_1)
        Me._fraBasicParameters_1.Controls.Add(Me._txtLOWLEVELCUTOFF_1)
        Me._fraBasicParameters_1.Controls.Add(Me._txtTEMP_OFFSET_1)
        Me._fraBasicParameters_1.Controls.Add(Me._txtDamp_TIME_1)
        Me._fraBasicParameters_1.Controls.Add(Me._txtPIPE_SWITCH_OFF_1)
        Me._fraBasicParameters_1.Controls.Add(Me._chkPATHSUBSTITUTION_1)
        Me._fraBasicParameters_1.Controls.Add(Me._lblMIN_GOOD_PATH_1)
        Me._fraBasicParameters_1.Controls.Add(Me._lblPATHSUBSTITUTION_1)
        Me._fraBasicParameters_1.Controls.Add(Me._lblP_SENSOR_1)
        Me._fraBasicParameters_1.Controls.Add(Me._lblLOWFLOWCUTOFF_1)
        Me._fraBasicParameters_1.Controls.Add(Me._lblLOWLEVELCUTOFF_1)
        Me._fraBasicParameters_1.Controls.Add(Me._lblTEMP_OFFSET_1)
        Me._fraBasicParameters_1.Controls.Add(Me._lblDampTYP_1)
        Me._fraBasicParameters_1.Controls.Add(Me._lblDamp_TIME_1)
        Me._fraBasicParameters_1.Controls.Add(Me._lblPIPE_SWITCH_OFF_1)
        Me._fraBasicParameters_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fraBasicParameters_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraBasicParameters.SetIndex(Me._fraBasicParameters_1, CType(1, Short))
        Me._fraBasicParameters_1.Location = New System.Drawing.Point(647, 168)
        Me._fraBasicParameters_1.Name = "_fraBasicParameters_1"
        Me._fraBasicParameters_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraBasicParameters_1.Size = New System.Drawing.Size(305, 281)
        Me._fraBasicParameters_1.TabIndex = 437
        Me._fraBasicParameters_1.TabStop = False
        Me._fraBasicParameters_1.Text = "Basisparameter"
        Me.cmbDampTYP2.FormattingEnabled = True
        Me.cmbDampTYP2.Items.AddRange(New Object() {"none", "standard", "smart"})
        Me.cmbDampTYP2.Location = New System.Drawing.Point(184, 111)
        Me.cmbDampTYP2.Name = "cmbDampTYP2"
        Me.cmbDampTYP2.Size = New System.Drawing.Size(113, 24)
        Me.cmbDampTYP2.TabIndex = 595
        Me._txtMIN_GOOD_PATH_1.AcceptsReturn = True
        Me._txtMIN_GOOD_PATH_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtMIN_GOOD_PATH_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMIN_GOOD_PATH_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMIN_GOOD_PATH_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMIN_GOOD_PATH.SetIndex(Me._txtMIN_GOOD_PATH_1, CType(1, Short))
        Me._txtMIN_GOOD_PATH_1.Location = New System.Drawing.Point(184, 208)
        Me._txtMIN_GOOD_PATH_1.MaxLength = 0
        Me._txtMIN_GOOD_PATH_1.Name = "_txtMIN_GOOD_PATH_1"
        Me._txtMIN_GOOD_PATH_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMIN_GOOD_PATH_1.Size = New System.Drawing.Size(113, 23)
        Me._txtMIN_GOOD_PATH_1.TabIndex = 593
        Me._txtMIN_GOOD_PATH_1.Text = "0"
        Me._txtP_SENSOR_1.AcceptsReturn = True
        Me._txtP_SENSOR_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtP_SENSOR_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtP_SENSOR_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtP_SENSOR_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtP_SENSOR.SetIndex(Me._txtP_SENSOR_1, CType(1, Short))
        Me._txtP_SENSOR_1.Location = New System.Drawing.Point(184, 16)
        Me._txtP_SENSOR_1.MaxLength = 0
        Me._txtP_SENSOR_1.Name = "_txtP_SENSOR_1"
        Me._txtP_SENSOR_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtP_SENSOR_1.Size = New System.Drawing.Size(113, 23)
        Me._txtP_SENSOR_1.TabIndex = 444
        Me._txtP_SENSOR_1.Text = "0.02"
        Me._txtLOWFLOWCUTOFF_1.AcceptsReturn = True
        Me._txtLOWFLOWCUTOFF_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtLOWFLOWCUTOFF_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtLOWFLOWCUTOFF_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtLOWFLOWCUTOFF_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtLOWFLOWCUTOFF.SetIndex(Me._txtLOWFLOWCUTOFF_1, CType(1, Short))
        Me._txtLOWFLOWCUTOFF_1.Location = New System.Drawing.Point(184, 40)
        Me._txtLOWFLOWCUTOFF_1.MaxLength = 0
        Me._txtLOWFLOWCUTOFF_1.Name = "_txtLOWFLOWCUTOFF_1"
        Me._txtLOWFLOWCUTOFF_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtLOWFLOWCUTOFF_1.Size = New System.Drawing.Size(113, 23)
        Me._txtLOWFLOWCUTOFF_1.TabIndex = 443
        Me._txtLOWFLOWCUTOFF_1.Text = "0"
        Me._txtLOWLEVELCUTOFF_1.AcceptsReturn = True
        Me._txtLOWLEVELCUTOFF_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtLOWLEVELCUTOFF_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtLOWLEVELCUTOFF_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtLOWLEVELCUTOFF_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtLOWLEVELCUTOFF.SetIndex(Me._txtLOWLEVELCUTOFF_1, CType(1, Short))
        Me._txtLOWLEVELCUTOFF_1.Location = New System.Drawing.Point(184, 64)
        Me._txtLOWLEVELCUTOFF_1.MaxLength = 0
        Me._txtLOWLEVELCUTOFF_1.Name = "_txtLOWLEVELCUTOFF_1"
        Me._txtLOWLEVELCUTOFF_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtLOWLEVELCUTOFF_1.Size = New System.Drawing.Size(113, 23)
        Me._txtLOWLEVELCUTOFF_1.TabIndex = 442
        Me._txtLOWLEVELCUTOFF_1.Text = "0"
        Me._txtTEMP_OFFSET_1.AcceptsReturn = True
        Me._txtTEMP_OFFSET_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtTEMP_OFFSET_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtTEMP_OFFSET_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtTEMP_OFFSET_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTEMP_OFFSET.SetIndex(Me._txtTEMP_OFFSET_1, CType(1, Short))
        Me._txtTEMP_OFFSET_1.Location = New System.Drawing.Point(184, 88)
        Me._txtTEMP_OFFSET_1.MaxLength = 0
        Me._txtTEMP_OFFSET_1.Name = "_txtTEMP_OFFSET_1"
        Me._txtTEMP_OFFSET_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtTEMP_OFFSET_1.Size = New System.Drawing.Size(113, 23)
        Me._txtTEMP_OFFSET_1.TabIndex = 441
        Me._txtTEMP_OFFSET_1.Text = "0"
        Me._txtDamp_TIME_1.AcceptsReturn = True
        Me._txtDamp_TIME_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtDamp_TIME_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtDamp_TIME_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtDamp_TIME_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDamp_TIME.SetIndex(Me._txtDamp_TIME_1, CType(1, Short))
        Me._txtDamp_TIME_1.Location = New System.Drawing.Point(184, 136)
        Me._txtDamp_TIME_1.MaxLength = 0
        Me._txtDamp_TIME_1.Name = "_txtDamp_TIME_1"
        Me._txtDamp_TIME_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtDamp_TIME_1.Size = New System.Drawing.Size(113, 23)
        Me._txtDamp_TIME_1.TabIndex = 440
        Me._txtDamp_TIME_1.Text = "10"
        Me._txtPIPE_SWITCH_OFF_1.AcceptsReturn = True
        Me._txtPIPE_SWITCH_OFF_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtPIPE_SWITCH_OFF_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtPIPE_SWITCH_OFF_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtPIPE_SWITCH_OFF_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPIPE_SWITCH_OFF.SetIndex(Me._txtPIPE_SWITCH_OFF_1, CType(1, Short))
        Me._txtPIPE_SWITCH_OFF_1.Location = New System.Drawing.Point(184, 160)
        Me._txtPIPE_SWITCH_OFF_1.MaxLength = 0
    End Sub
End Class
