Partial Class frmPathConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
		'
		'_lblPathLEVEL_5
		'
		Me._lblPathLEVEL_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathLEVEL_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathLEVEL.SetIndex(Me._lblPathLEVEL_5, CType(5, Short))
		Me._lblPathLEVEL_5.Location = New System.Drawing.Point(8, 48)
		Me._lblPathLEVEL_5.Name = "_lblPathLEVEL_5"
		Me._lblPathLEVEL_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathLEVEL_5.Size = New System.Drawing.Size(169, 23)
		Me._lblPathLEVEL_5.TabIndex = 112
		Me._lblPathLEVEL_5.Text = "Installationshöhe"
		Me._lblPathLEVEL_5.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblPathLEVELUnit_5
		'
		Me._lblPathLEVELUnit_5.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathLEVELUnit_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathLEVELUnit_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathLEVELUnit_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathLEVELUnit.SetIndex(Me._lblPathLEVELUnit_5, CType(5, Short))
		Me._lblPathLEVELUnit_5.Location = New System.Drawing.Point(304, 48)
		Me._lblPathLEVELUnit_5.Name = "_lblPathLEVELUnit_5"
		Me._lblPathLEVELUnit_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathLEVELUnit_5.Size = New System.Drawing.Size(65, 24)
		Me._lblPathLEVELUnit_5.TabIndex = 111
		Me._lblPathLEVELUnit_5.Text = "m"
		'
		'_lblPathDISTANCE_5
		'
		Me._lblPathDISTANCE_5.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathDISTANCE_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathDISTANCE_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathDISTANCE_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathDISTANCE.SetIndex(Me._lblPathDISTANCE_5, CType(5, Short))
		Me._lblPathDISTANCE_5.Location = New System.Drawing.Point(8, 72)
		Me._lblPathDISTANCE_5.Name = "_lblPathDISTANCE_5"
		Me._lblPathDISTANCE_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathDISTANCE_5.Size = New System.Drawing.Size(169, 23)
		Me._lblPathDISTANCE_5.TabIndex = 110
		Me._lblPathDISTANCE_5.Text = "Pfadlänge"
		Me._lblPathDISTANCE_5.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblPathDISTANCEUnit_5
		'
		Me._lblPathDISTANCEUnit_5.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathDISTANCEUnit_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathDISTANCEUnit_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathDISTANCEUnit_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathDISTANCEUnit.SetIndex(Me._lblPathDISTANCEUnit_5, CType(5, Short))
		Me._lblPathDISTANCEUnit_5.Location = New System.Drawing.Point(304, 72)
		Me._lblPathDISTANCEUnit_5.Name = "_lblPathDISTANCEUnit_5"
		Me._lblPathDISTANCEUnit_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathDISTANCEUnit_5.Size = New System.Drawing.Size(65, 24)
		Me._lblPathDISTANCEUnit_5.TabIndex = 109
		Me._lblPathDISTANCEUnit_5.Text = "m"
		'
		'_lblPathANGLE_5
		'
		Me._lblPathANGLE_5.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathANGLE_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathANGLE_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathANGLE_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathANGLE.SetIndex(Me._lblPathANGLE_5, CType(5, Short))
		Me._lblPathANGLE_5.Location = New System.Drawing.Point(8, 96)
		Me._lblPathANGLE_5.Name = "_lblPathANGLE_5"
		Me._lblPathANGLE_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathANGLE_5.Size = New System.Drawing.Size(169, 23)
		Me._lblPathANGLE_5.TabIndex = 108
		Me._lblPathANGLE_5.Text = "Pfadwinkel"
		Me._lblPathANGLE_5.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblPathANGLEUnit_5
		'
		Me._lblPathANGLEUnit_5.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathANGLEUnit_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathANGLEUnit_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathANGLEUnit_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathANGLEUnit.SetIndex(Me._lblPathANGLEUnit_5, CType(5, Short))
		Me._lblPathANGLEUnit_5.Location = New System.Drawing.Point(304, 96)
		Me._lblPathANGLEUnit_5.Name = "_lblPathANGLEUnit_5"
		Me._lblPathANGLEUnit_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathANGLEUnit_5.Size = New System.Drawing.Size(65, 24)
		Me._lblPathANGLEUnit_5.TabIndex = 107
		Me._lblPathANGLEUnit_5.Text = "° (Grad)"
		'
		'_lblPathINVERS_5
		'
		Me._lblPathINVERS_5.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathINVERS_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathINVERS_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathINVERS_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathINVERS.SetIndex(Me._lblPathINVERS_5, CType(5, Short))
		Me._lblPathINVERS_5.Location = New System.Drawing.Point(8, 120)
		Me._lblPathINVERS_5.Name = "_lblPathINVERS_5"
		Me._lblPathINVERS_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathINVERS_5.Size = New System.Drawing.Size(169, 23)
		Me._lblPathINVERS_5.TabIndex = 106
		Me._lblPathINVERS_5.Text = "Pfad invertieren"
		Me._lblPathINVERS_5.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblPathDT_OFFSET_NS_5
		'
		Me._lblPathDT_OFFSET_NS_5.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathDT_OFFSET_NS_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathDT_OFFSET_NS_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathDT_OFFSET_NS_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathDT_OFFSET_NS.SetIndex(Me._lblPathDT_OFFSET_NS_5, CType(5, Short))
		Me._lblPathDT_OFFSET_NS_5.Location = New System.Drawing.Point(8, 144)
		Me._lblPathDT_OFFSET_NS_5.Name = "_lblPathDT_OFFSET_NS_5"
		Me._lblPathDT_OFFSET_NS_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathDT_OFFSET_NS_5.Size = New System.Drawing.Size(169, 23)
		Me._lblPathDT_OFFSET_NS_5.TabIndex = 105
		Me._lblPathDT_OFFSET_NS_5.Text = "Nullpunkt Offset"
		Me._lblPathDT_OFFSET_NS_5.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblPathDT_OFFSET_NSUnit_5
		'
		Me._lblPathDT_OFFSET_NSUnit_5.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathDT_OFFSET_NSUnit_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathDT_OFFSET_NSUnit_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathDT_OFFSET_NSUnit_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathDT_OFFSET_NSUnit.SetIndex(Me._lblPathDT_OFFSET_NSUnit_5, CType(5, Short))
		Me._lblPathDT_OFFSET_NSUnit_5.Location = New System.Drawing.Point(304, 144)
		Me._lblPathDT_OFFSET_NSUnit_5.Name = "_lblPathDT_OFFSET_NSUnit_5"
		Me._lblPathDT_OFFSET_NSUnit_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathDT_OFFSET_NSUnit_5.Size = New System.Drawing.Size(65, 24)
		Me._lblPathDT_OFFSET_NSUnit_5.TabIndex = 104
		Me._lblPathDT_OFFSET_NSUnit_5.Text = "nsek"
		'
		'_imgExpertSettings_5
		'
		Me._imgExpertSettings_5.Cursor = System.Windows.Forms.Cursors.Default
		Me.imgExpertSettings.SetIndex(Me._imgExpertSettings_5, CType(5, Short))
		Me._imgExpertSettings_5.Location = New System.Drawing.Point(440, 192)
		Me._imgExpertSettings_5.Name = "_imgExpertSettings_5"
		Me._imgExpertSettings_5.Size = New System.Drawing.Size(41, 33)
		Me._imgExpertSettings_5.TabIndex = 317
		Me._imgExpertSettings_5.TabStop = False
		'
		'_lblSensorType_5
		'
		Me._lblSensorType_5.BackColor = System.Drawing.SystemColors.Control
		Me._lblSensorType_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSensorType_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSensorType_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSensorType.SetIndex(Me._lblSensorType_5, CType(5, Short))
		Me._lblSensorType_5.Location = New System.Drawing.Point(8, 24)
		Me._lblSensorType_5.Name = "_lblSensorType_5"
		Me._lblSensorType_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSensorType_5.Size = New System.Drawing.Size(169, 17)
		Me._lblSensorType_5.TabIndex = 103
		Me._lblSensorType_5.Text = "Sensortyp"
		Me._lblSensorType_5.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_tabSwitchPaths_TabPage6
		'
		Me._tabSwitchPaths_TabPage6.Controls.Add(Me._fraPathSettings_6)
		Me._tabSwitchPaths_TabPage6.Location = New System.Drawing.Point(4, 54)
		Me._tabSwitchPaths_TabPage6.Name = "_tabSwitchPaths_TabPage6"
		Me._tabSwitchPaths_TabPage6.Size = New System.Drawing.Size(511, 243)
		Me._tabSwitchPaths_TabPage6.TabIndex = 6
		Me._tabSwitchPaths_TabPage6.Text = "Tab 6"
		'
		'_fraPathSettings_6
		'
		Me._fraPathSettings_6.BackColor = System.Drawing.SystemColors.Control
		Me._fraPathSettings_6.Controls.Add(Me._txtPathRATIO_6)
		Me._fraPathSettings_6.Controls.Add(Me._txtPathWEIGHT_6)
		Me._fraPathSettings_6.Controls.Add(Me._txtPathLEVEL_6)
		Me._fraPathSettings_6.Controls.Add(Me._txtPathDISTANCE_6)
		Me._fraPathSettings_6.Controls.Add(Me._txtPathANGLE_6)
		Me._fraPathSettings_6.Controls.Add(Me._chkPathINVERS_6)
		Me._fraPathSettings_6.Controls.Add(Me._txtPathDT_OFFSET_NS_6)
		Me._fraPathSettings_6.Controls.Add(Me._cmdExpertSettings_6)
		Me._fraPathSettings_6.Controls.Add(Me._cmbSensorType_6)
		Me._fraPathSettings_6.Controls.Add(Me._lblPathRATIO_6)
		Me._fraPathSettings_6.Controls.Add(Me._lblPathWEIGHT_6)
		Me._fraPathSettings_6.Controls.Add(Me._lblPathLEVEL_6)
		Me._fraPathSettings_6.Controls.Add(Me._lblPathLEVELUnit_6)
		Me._fraPathSettings_6.Controls.Add(Me._lblPathDISTANCE_6)
		Me._fraPathSettings_6.Controls.Add(Me._lblPathDISTANCEUnit_6)
		Me._fraPathSettings_6.Controls.Add(Me._lblPathANGLE_6)
		Me._fraPathSettings_6.Controls.Add(Me._lblPathANGLEUnit_6)
		Me._fraPathSettings_6.Controls.Add(Me._lblPathINVERS_6)
		Me._fraPathSettings_6.Controls.Add(Me._lblPathDT_OFFSET_NS_6)
		Me._fraPathSettings_6.Controls.Add(Me._lblPathDT_OFFSET_NSUnit_6)
		Me._fraPathSettings_6.Controls.Add(Me._imgExpertSettings_6)
		Me._fraPathSettings_6.Controls.Add(Me._lblSensorType_6)
		Me._fraPathSettings_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraPathSettings_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraPathSettings.SetIndex(Me._fraPathSettings_6, CType(6, Short))
		Me._fraPathSettings_6.Location = New System.Drawing.Point(8, 48)
		Me._fraPathSettings_6.Name = "_fraPathSettings_6"
		Me._fraPathSettings_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraPathSettings_6.Size = New System.Drawing.Size(481, 225)
		Me._fraPathSettings_6.TabIndex = 113
		Me._fraPathSettings_6.TabStop = False
		Me._fraPathSettings_6.Text = "Pfad definieren"
		'
		'_txtPathRATIO_6
		'
		Me._txtPathRATIO_6.AcceptsReturn = True
		Me._txtPathRATIO_6.BackColor = System.Drawing.SystemColors.Window
		Me._txtPathRATIO_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPathRATIO_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPathRATIO_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPathRATIO.SetIndex(Me._txtPathRATIO_6, CType(6, Short))
		Me._txtPathRATIO_6.Location = New System.Drawing.Point(184, 192)
		Me._txtPathRATIO_6.MaxLength = 0
		Me._txtPathRATIO_6.Name = "_txtPathRATIO_6"
		Me._txtPathRATIO_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPathRATIO_6.Size = New System.Drawing.Size(113, 23)
		Me._txtPathRATIO_6.TabIndex = 319
		Me._txtPathRATIO_6.Text = "1.0"
		'
		'_txtPathWEIGHT_6
		'
		Me._txtPathWEIGHT_6.AcceptsReturn = True
		Me._txtPathWEIGHT_6.BackColor = System.Drawing.SystemColors.Window
		Me._txtPathWEIGHT_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPathWEIGHT_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPathWEIGHT_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPathWEIGHT.SetIndex(Me._txtPathWEIGHT_6, CType(6, Short))
		Me._txtPathWEIGHT_6.Location = New System.Drawing.Point(184, 168)
		Me._txtPathWEIGHT_6.MaxLength = 0
		Me._txtPathWEIGHT_6.Name = "_txtPathWEIGHT_6"
		Me._txtPathWEIGHT_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPathWEIGHT_6.Size = New System.Drawing.Size(113, 23)
		Me._txtPathWEIGHT_6.TabIndex = 317
		Me._txtPathWEIGHT_6.Text = "1.0"
		'
		'_txtPathLEVEL_6
		'
		Me._txtPathLEVEL_6.AcceptsReturn = True
		Me._txtPathLEVEL_6.BackColor = System.Drawing.SystemColors.Window
		Me._txtPathLEVEL_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPathLEVEL_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPathLEVEL_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPathLEVEL.SetIndex(Me._txtPathLEVEL_6, CType(6, Short))
		Me._txtPathLEVEL_6.Location = New System.Drawing.Point(184, 48)
		Me._txtPathLEVEL_6.MaxLength = 0
		Me._txtPathLEVEL_6.Name = "_txtPathLEVEL_6"
		Me._txtPathLEVEL_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPathLEVEL_6.Size = New System.Drawing.Size(113, 23)
		Me._txtPathLEVEL_6.TabIndex = 120
		Me._txtPathLEVEL_6.Text = "0"
		'
		'_txtPathDISTANCE_6
		'
		Me._txtPathDISTANCE_6.AcceptsReturn = True
		Me._txtPathDISTANCE_6.BackColor = System.Drawing.SystemColors.Window
		Me._txtPathDISTANCE_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPathDISTANCE_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPathDISTANCE_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPathDISTANCE.SetIndex(Me._txtPathDISTANCE_6, CType(6, Short))
		Me._txtPathDISTANCE_6.Location = New System.Drawing.Point(184, 72)
		Me._txtPathDISTANCE_6.MaxLength = 0
		Me._txtPathDISTANCE_6.Name = "_txtPathDISTANCE_6"
		Me._txtPathDISTANCE_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPathDISTANCE_6.Size = New System.Drawing.Size(113, 23)
		Me._txtPathDISTANCE_6.TabIndex = 119
		Me._txtPathDISTANCE_6.Text = "0"
		'
		'_txtPathANGLE_6
		'
		Me._txtPathANGLE_6.AcceptsReturn = True
		Me._txtPathANGLE_6.BackColor = System.Drawing.SystemColors.Window
		Me._txtPathANGLE_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPathANGLE_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPathANGLE_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPathANGLE.SetIndex(Me._txtPathANGLE_6, CType(6, Short))
		Me._txtPathANGLE_6.Location = New System.Drawing.Point(184, 96)
		Me._txtPathANGLE_6.MaxLength = 0
		Me._txtPathANGLE_6.Name = "_txtPathANGLE_6"
		Me._txtPathANGLE_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPathANGLE_6.Size = New System.Drawing.Size(113, 23)
		Me._txtPathANGLE_6.TabIndex = 118
		Me._txtPathANGLE_6.Text = "45"
		'
		'_chkPathINVERS_6
		'
		Me._chkPathINVERS_6.BackColor = System.Drawing.SystemColors.Control
		Me._chkPathINVERS_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPathINVERS_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPathINVERS_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPathINVERS.SetIndex(Me._chkPathINVERS_6, CType(6, Short))
		Me._chkPathINVERS_6.Location = New System.Drawing.Point(184, 120)
		Me._chkPathINVERS_6.Name = "_chkPathINVERS_6"
		Me._chkPathINVERS_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPathINVERS_6.Size = New System.Drawing.Size(17, 17)
		Me._chkPathINVERS_6.TabIndex = 117
		Me._chkPathINVERS_6.UseVisualStyleBackColor = False
		'
		'_txtPathDT_OFFSET_NS_6
		'
		Me._txtPathDT_OFFSET_NS_6.AcceptsReturn = True
		Me._txtPathDT_OFFSET_NS_6.BackColor = System.Drawing.SystemColors.Window
		Me._txtPathDT_OFFSET_NS_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPathDT_OFFSET_NS_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPathDT_OFFSET_NS_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPathDT_OFFSET_NS.SetIndex(Me._txtPathDT_OFFSET_NS_6, CType(6, Short))
		Me._txtPathDT_OFFSET_NS_6.Location = New System.Drawing.Point(184, 144)
		Me._txtPathDT_OFFSET_NS_6.MaxLength = 0
		Me._txtPathDT_OFFSET_NS_6.Name = "_txtPathDT_OFFSET_NS_6"
		Me._txtPathDT_OFFSET_NS_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPathDT_OFFSET_NS_6.Size = New System.Drawing.Size(113, 23)
		Me._txtPathDT_OFFSET_NS_6.TabIndex = 116
		Me._txtPathDT_OFFSET_NS_6.Text = "0"
		'
		'_cmdExpertSettings_6
		'
		Me._cmdExpertSettings_6.BackColor = System.Drawing.SystemColors.Control
		Me._cmdExpertSettings_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdExpertSettings_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdExpertSettings_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdExpertSettings.SetIndex(Me._cmdExpertSettings_6, CType(6, Short))
		Me._cmdExpertSettings_6.Location = New System.Drawing.Point(376, 16)
		Me._cmdExpertSettings_6.Name = "_cmdExpertSettings_6"
		Me._cmdExpertSettings_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdExpertSettings_6.Size = New System.Drawing.Size(97, 41)
		Me._cmdExpertSettings_6.TabIndex = 115
		Me._cmdExpertSettings_6.Text = "Experten - Einstellungen"
		Me._cmdExpertSettings_6.UseVisualStyleBackColor = False
		'
		'_cmbSensorType_6
		'
		Me._cmbSensorType_6.BackColor = System.Drawing.SystemColors.Window
		Me._cmbSensorType_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmbSensorType_6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cmbSensorType_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmbSensorType_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbSensorType.SetIndex(Me._cmbSensorType_6, CType(6, Short))
		Me._cmbSensorType_6.Location = New System.Drawing.Point(184, 24)
		Me._cmbSensorType_6.Name = "_cmbSensorType_6"
		Me._cmbSensorType_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmbSensorType_6.Size = New System.Drawing.Size(113, 24)
		Me._cmbSensorType_6.TabIndex = 114
		'
		'_lblPathRATIO_6
		'
		Me._lblPathRATIO_6.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathRATIO_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathRATIO_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathRATIO_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathRATIO.SetIndex(Me._lblPathRATIO_6, CType(6, Short))
		Me._lblPathRATIO_6.Location = New System.Drawing.Point(8, 192)
		Me._lblPathRATIO_6.Name = "_lblPathRATIO_6"
		Me._lblPathRATIO_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathRATIO_6.Size = New System.Drawing.Size(169, 23)
		Me._lblPathRATIO_6.TabIndex = 320
		Me._lblPathRATIO_6.Text = "Pfadverhältnis"
		Me._lblPathRATIO_6.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblPathWEIGHT_6
		'
		Me._lblPathWEIGHT_6.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathWEIGHT_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathWEIGHT_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathWEIGHT_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathWEIGHT.SetIndex(Me._lblPathWEIGHT_6, CType(6, Short))
		Me._lblPathWEIGHT_6.Location = New System.Drawing.Point(8, 168)
		Me._lblPathWEIGHT_6.Name = "_lblPathWEIGHT_6"
		Me._lblPathWEIGHT_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathWEIGHT_6.Size = New System.Drawing.Size(169, 23)
		Me._lblPathWEIGHT_6.TabIndex = 318
		Me._lblPathWEIGHT_6.Text = "Pfadgewichtung"
		Me._lblPathWEIGHT_6.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblPathLEVEL_6
		'
		Me._lblPathLEVEL_6.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathLEVEL_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathLEVEL_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathLEVEL_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathLEVEL.SetIndex(Me._lblPathLEVEL_6, CType(6, Short))
		Me._lblPathLEVEL_6.Location = New System.Drawing.Point(8, 48)
		Me._lblPathLEVEL_6.Name = "_lblPathLEVEL_6"
		Me._lblPathLEVEL_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathLEVEL_6.Size = New System.Drawing.Size(169, 23)
		Me._lblPathLEVEL_6.TabIndex = 130
		Me._lblPathLEVEL_6.Text = "Installationshöhe"
		Me._lblPathLEVEL_6.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblPathLEVELUnit_6
		'
		Me._lblPathLEVELUnit_6.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathLEVELUnit_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathLEVELUnit_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathLEVELUnit_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathLEVELUnit.SetIndex(Me._lblPathLEVELUnit_6, CType(6, Short))
		Me._lblPathLEVELUnit_6.Location = New System.Drawing.Point(304, 48)
		Me._lblPathLEVELUnit_6.Name = "_lblPathLEVELUnit_6"
		Me._lblPathLEVELUnit_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathLEVELUnit_6.Size = New System.Drawing.Size(65, 24)
		Me._lblPathLEVELUnit_6.TabIndex = 129
		Me._lblPathLEVELUnit_6.Text = "m"
		'
		'_lblPathDISTANCE_6
		'
		Me._lblPathDISTANCE_6.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathDISTANCE_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathDISTANCE_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathDISTANCE_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathDISTANCE.SetIndex(Me._lblPathDISTANCE_6, CType(6, Short))
		Me._lblPathDISTANCE_6.Location = New System.Drawing.Point(8, 72)
		Me._lblPathDISTANCE_6.Name = "_lblPathDISTANCE_6"
		Me._lblPathDISTANCE_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathDISTANCE_6.Size = New System.Drawing.Size(169, 23)
		Me._lblPathDISTANCE_6.TabIndex = 128
		Me._lblPathDISTANCE_6.Text = "Pfadlänge"
		Me._lblPathDISTANCE_6.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblPathDISTANCEUnit_6
		'
		Me._lblPathDISTANCEUnit_6.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathDISTANCEUnit_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathDISTANCEUnit_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathDISTANCEUnit_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathDISTANCEUnit.SetIndex(Me._lblPathDISTANCEUnit_6, CType(6, Short))
		Me._lblPathDISTANCEUnit_6.Location = New System.Drawing.Point(304, 72)
		Me._lblPathDISTANCEUnit_6.Name = "_lblPathDISTANCEUnit_6"
		Me._lblPathDISTANCEUnit_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathDISTANCEUnit_6.Size = New System.Drawing.Size(65, 24)
		Me._lblPathDISTANCEUnit_6.TabIndex = 127
		Me._lblPathDISTANCEUnit_6.Text = "m"
		'
		'_lblPathANGLE_6
		'
		Me._lblPathANGLE_6.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathANGLE_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathANGLE_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathANGLE_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathANGLE.SetIndex(Me._lblPathANGLE_6, CType(6, Short))
		Me._lblPathANGLE_6.Location = New System.Drawing.Point(8, 96)
		Me._lblPathANGLE_6.Name = "_lblPathANGLE_6"
		Me._lblPathANGLE_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathANGLE_6.Size = New System.Drawing.Size(169, 23)
		Me._lblPathANGLE_6.TabIndex = 126
		Me._lblPathANGLE_6.Text = "Pfadwinkel"
		Me._lblPathANGLE_6.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblPathANGLEUnit_6
		'
		Me._lblPathANGLEUnit_6.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathANGLEUnit_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathANGLEUnit_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathANGLEUnit_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathANGLEUnit.SetIndex(Me._lblPathANGLEUnit_6, CType(6, Short))
		Me._lblPathANGLEUnit_6.Location = New System.Drawing.Point(304, 96)
		Me._lblPathANGLEUnit_6.Name = "_lblPathANGLEUnit_6"
		Me._lblPathANGLEUnit_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathANGLEUnit_6.Size = New System.Drawing.Size(65, 24)
		Me._lblPathANGLEUnit_6.TabIndex = 125
		Me._lblPathANGLEUnit_6.Text = "° (Grad)"
		'
		'_lblPathINVERS_6
		'
		Me._lblPathINVERS_6.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathINVERS_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathINVERS_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathINVERS_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathINVERS.SetIndex(Me._lblPathINVERS_6, CType(6, Short))
		Me._lblPathINVERS_6.Location = New System.Drawing.Point(8, 120)
		Me._lblPathINVERS_6.Name = "_lblPathINVERS_6"
		Me._lblPathINVERS_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathINVERS_6.Size = New System.Drawing.Size(169, 23)
		Me._lblPathINVERS_6.TabIndex = 124
		Me._lblPathINVERS_6.Text = "Pfad invertieren"
		Me._lblPathINVERS_6.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblPathDT_OFFSET_NS_6
		'
		Me._lblPathDT_OFFSET_NS_6.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathDT_OFFSET_NS_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathDT_OFFSET_NS_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathDT_OFFSET_NS_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathDT_OFFSET_NS.SetIndex(Me._lblPathDT_OFFSET_NS_6, CType(6, Short))
		Me._lblPathDT_OFFSET_NS_6.Location = New System.Drawing.Point(8, 144)
		Me._lblPathDT_OFFSET_NS_6.Name = "_lblPathDT_OFFSET_NS_6"
		Me._lblPathDT_OFFSET_NS_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathDT_OFFSET_NS_6.Size = New System.Drawing.Size(169, 23)
		Me._lblPathDT_OFFSET_NS_6.TabIndex = 123
		Me._lblPathDT_OFFSET_NS_6.Text = "Nullpunkt Offset"
		Me._lblPathDT_OFFSET_NS_6.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblPathDT_OFFSET_NSUnit_6
		'
		Me._lblPathDT_OFFSET_NSUnit_6.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathDT_OFFSET_NSUnit_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathDT_OFFSET_NSUnit_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathDT_OFFSET_NSUnit_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathDT_OFFSET_NSUnit.SetIndex(Me._lblPathDT_OFFSET_NSUnit_6, CType(6, Short))
		Me._lblPathDT_OFFSET_NSUnit_6.Location = New System.Drawing.Point(304, 144)
		Me._lblPathDT_OFFSET_NSUnit_6.Name = "_lblPathDT_OFFSET_NSUnit_6"
		Me._lblPathDT_OFFSET_NSUnit_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathDT_OFFSET_NSUnit_6.Size = New System.Drawing.Size(65, 24)
		Me._lblPathDT_OFFSET_NSUnit_6.TabIndex = 122
		Me._lblPathDT_OFFSET_NSUnit_6.Text = "nsek"
		'
		'_imgExpertSettings_6
		'
		Me._imgExpertSettings_6.Cursor = System.Windows.Forms.Cursors.Default
		Me.imgExpertSettings.SetIndex(Me._imgExpertSettings_6, CType(6, Short))
		Me._imgExpertSettings_6.Location = New System.Drawing.Point(440, 192)
		Me._imgExpertSettings_6.Name = "_imgExpertSettings_6"
		Me._imgExpertSettings_6.Size = New System.Drawing.Size(41, 33)
		Me._imgExpertSettings_6.TabIndex = 321
		Me._imgExpertSettings_6.TabStop = False
		'
		'_lblSensorType_6
		'
		Me._lblSensorType_6.BackColor = System.Drawing.SystemColors.Control
		Me._lblSensorType_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSensorType_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSensorType_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSensorType.SetIndex(Me._lblSensorType_6, CType(6, Short))
		Me._lblSensorType_6.Location = New System.Drawing.Point(8, 24)
		Me._lblSensorType_6.Name = "_lblSensorType_6"
		Me._lblSensorType_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSensorType_6.Size = New System.Drawing.Size(169, 17)
		Me._lblSensorType_6.TabIndex = 121
		Me._lblSensorType_6.Text = "Sensortyp"
		Me._lblSensorType_6.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_tabSwitchPaths_TabPage7
		'
		Me._tabSwitchPaths_TabPage7.Controls.Add(Me._fraPathSettings_7)
		Me._tabSwitchPaths_TabPage7.Location = New System.Drawing.Point(4, 54)
		Me._tabSwitchPaths_TabPage7.Name = "_tabSwitchPaths_TabPage7"
		Me._tabSwitchPaths_TabPage7.Size = New System.Drawing.Size(511, 243)
		Me._tabSwitchPaths_TabPage7.TabIndex = 7
		Me._tabSwitchPaths_TabPage7.Text = "Tab 7"
		'
		'_fraPathSettings_7
		'
		Me._fraPathSettings_7.BackColor = System.Drawing.SystemColors.Control
		Me._fraPathSettings_7.Controls.Add(Me._txtPathRATIO_7)
		Me._fraPathSettings_7.Controls.Add(Me._txtPathWEIGHT_7)
		Me._fraPathSettings_7.Controls.Add(Me._txtPathLEVEL_7)
		Me._fraPathSettings_7.Controls.Add(Me._txtPathDISTANCE_7)
		Me._fraPathSettings_7.Controls.Add(Me._txtPathANGLE_7)
		Me._fraPathSettings_7.Controls.Add(Me._chkPathINVERS_7)
		Me._fraPathSettings_7.Controls.Add(Me._txtPathDT_OFFSET_NS_7)
		Me._fraPathSettings_7.Controls.Add(Me._cmdExpertSettings_7)
		Me._fraPathSettings_7.Controls.Add(Me._cmbSensorType_7)
		Me._fraPathSettings_7.Controls.Add(Me._lblPathRATIO_7)
		Me._fraPathSettings_7.Controls.Add(Me._lblPathWEIGHT_7)
		Me._fraPathSettings_7.Controls.Add(Me._lblPathLEVEL_7)
		Me._fraPathSettings_7.Controls.Add(Me._lblPathLEVELUnit_7)
		Me._fraPathSettings_7.Controls.Add(Me._lblPathDISTANCE_7)
		Me._fraPathSettings_7.Controls.Add(Me._lblPathDISTANCEUnit_7)
		Me._fraPathSettings_7.Controls.Add(Me._lblPathANGLE_7)
		Me._fraPathSettings_7.Controls.Add(Me._lblPathANGLEUnit_7)
		Me._fraPathSettings_7.Controls.Add(Me._lblPathINVERS_7)
		Me._fraPathSettings_7.Controls.Add(Me._lblPathDT_OFFSET_NS_7)
		Me._fraPathSettings_7.Controls.Add(Me._lblPathDT_OFFSET_NSUnit_7)
		Me._fraPathSettings_7.Controls.Add(Me._imgExpertSettings_7)
		Me._fraPathSettings_7.Controls.Add(Me._lblSensorType_7)
		Me._fraPathSettings_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraPathSettings_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraPathSettings.SetIndex(Me._fraPathSettings_7, CType(7, Short))
		Me._fraPathSettings_7.Location = New System.Drawing.Point(8, 48)
		Me._fraPathSettings_7.Name = "_fraPathSettings_7"
		Me._fraPathSettings_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraPathSettings_7.Size = New System.Drawing.Size(481, 225)
		Me._fraPathSettings_7.TabIndex = 131
		Me._fraPathSettings_7.TabStop = False
		Me._fraPathSettings_7.Text = "Pfad definieren"
		'
		'_txtPathRATIO_7
		'
		Me._txtPathRATIO_7.AcceptsReturn = True
		Me._txtPathRATIO_7.BackColor = System.Drawing.SystemColors.Window
		Me._txtPathRATIO_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPathRATIO_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPathRATIO_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPathRATIO.SetIndex(Me._txtPathRATIO_7, CType(7, Short))
		Me._txtPathRATIO_7.Location = New System.Drawing.Point(184, 192)
		Me._txtPathRATIO_7.MaxLength = 0
		Me._txtPathRATIO_7.Name = "_txtPathRATIO_7"
		Me._txtPathRATIO_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPathRATIO_7.Size = New System.Drawing.Size(113, 23)
		Me._txtPathRATIO_7.TabIndex = 323
		Me._txtPathRATIO_7.Text = "1.0"
		'
		'_txtPathWEIGHT_7
		'
		Me._txtPathWEIGHT_7.AcceptsReturn = True
		Me._txtPathWEIGHT_7.BackColor = System.Drawing.SystemColors.Window
		Me._txtPathWEIGHT_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPathWEIGHT_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPathWEIGHT_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPathWEIGHT.SetIndex(Me._txtPathWEIGHT_7, CType(7, Short))
		Me._txtPathWEIGHT_7.Location = New System.Drawing.Point(184, 168)
		Me._txtPathWEIGHT_7.MaxLength = 0
		Me._txtPathWEIGHT_7.Name = "_txtPathWEIGHT_7"
		Me._txtPathWEIGHT_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPathWEIGHT_7.Size = New System.Drawing.Size(113, 23)
		Me._txtPathWEIGHT_7.TabIndex = 321
		Me._txtPathWEIGHT_7.Text = "1.0"
		'
		'_txtPathLEVEL_7
		'
		Me._txtPathLEVEL_7.AcceptsReturn = True
		Me._txtPathLEVEL_7.BackColor = System.Drawing.SystemColors.Window
		Me._txtPathLEVEL_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPathLEVEL_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPathLEVEL_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPathLEVEL.SetIndex(Me._txtPathLEVEL_7, CType(7, Short))
		Me._txtPathLEVEL_7.Location = New System.Drawing.Point(184, 48)
		Me._txtPathLEVEL_7.MaxLength = 0
		Me._txtPathLEVEL_7.Name = "_txtPathLEVEL_7"
		Me._txtPathLEVEL_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPathLEVEL_7.Size = New System.Drawing.Size(113, 23)
		Me._txtPathLEVEL_7.TabIndex = 138
		Me._txtPathLEVEL_7.Text = "0"
		'
		'_txtPathDISTANCE_7
		'
		Me._txtPathDISTANCE_7.AcceptsReturn = True
		Me._txtPathDISTANCE_7.BackColor = System.Drawing.SystemColors.Window
		Me._txtPathDISTANCE_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPathDISTANCE_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPathDISTANCE_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPathDISTANCE.SetIndex(Me._txtPathDISTANCE_7, CType(7, Short))
		Me._txtPathDISTANCE_7.Location = New System.Drawing.Point(184, 72)
		Me._txtPathDISTANCE_7.MaxLength = 0
		Me._txtPathDISTANCE_7.Name = "_txtPathDISTANCE_7"
		Me._txtPathDISTANCE_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPathDISTANCE_7.Size = New System.Drawing.Size(113, 23)
		Me._txtPathDISTANCE_7.TabIndex = 137
		Me._txtPathDISTANCE_7.Text = "0"
		'
		'_txtPathANGLE_7
		'
		Me._txtPathANGLE_7.AcceptsReturn = True
		Me._txtPathANGLE_7.BackColor = System.Drawing.SystemColors.Window
		Me._txtPathANGLE_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPathANGLE_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPathANGLE_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPathANGLE.SetIndex(Me._txtPathANGLE_7, CType(7, Short))
		Me._txtPathANGLE_7.Location = New System.Drawing.Point(184, 96)
		Me._txtPathANGLE_7.MaxLength = 0
		Me._txtPathANGLE_7.Name = "_txtPathANGLE_7"
		Me._txtPathANGLE_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPathANGLE_7.Size = New System.Drawing.Size(113, 23)
		Me._txtPathANGLE_7.TabIndex = 136
		Me._txtPathANGLE_7.Text = "45"
		'
		'_chkPathINVERS_7
		'
		Me._chkPathINVERS_7.BackColor = System.Drawing.SystemColors.Control
		Me._chkPathINVERS_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPathINVERS_7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPathINVERS_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPathINVERS.SetIndex(Me._chkPathINVERS_7, CType(7, Short))
		Me._chkPathINVERS_7.Location = New System.Drawing.Point(184, 120)
		Me._chkPathINVERS_7.Name = "_chkPathINVERS_7"
		Me._chkPathINVERS_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPathINVERS_7.Size = New System.Drawing.Size(17, 17)
		Me._chkPathINVERS_7.TabIndex = 135
		Me._chkPathINVERS_7.UseVisualStyleBackColor = False
		'
		'_txtPathDT_OFFSET_NS_7
		'
		Me._txtPathDT_OFFSET_NS_7.AcceptsReturn = True
		Me._txtPathDT_OFFSET_NS_7.BackColor = System.Drawing.SystemColors.Window
		Me._txtPathDT_OFFSET_NS_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPathDT_OFFSET_NS_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPathDT_OFFSET_NS_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPathDT_OFFSET_NS.SetIndex(Me._txtPathDT_OFFSET_NS_7, CType(7, Short))
		Me._txtPathDT_OFFSET_NS_7.Location = New System.Drawing.Point(184, 144)
		Me._txtPathDT_OFFSET_NS_7.MaxLength = 0
		Me._txtPathDT_OFFSET_NS_7.Name = "_txtPathDT_OFFSET_NS_7"
		Me._txtPathDT_OFFSET_NS_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPathDT_OFFSET_NS_7.Size = New System.Drawing.Size(113, 23)
		Me._txtPathDT_OFFSET_NS_7.TabIndex = 134
		Me._txtPathDT_OFFSET_NS_7.Text = "0"
		'
		'_cmdExpertSettings_7
		'
		Me._cmdExpertSettings_7.BackColor = System.Drawing.SystemColors.Control
		Me._cmdExpertSettings_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdExpertSettings_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdExpertSettings_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdExpertSettings.SetIndex(Me._cmdExpertSettings_7, CType(7, Short))
		Me._cmdExpertSettings_7.Location = New System.Drawing.Point(376, 16)
		Me._cmdExpertSettings_7.Name = "_cmdExpertSettings_7"
		Me._cmdExpertSettings_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdExpertSettings_7.Size = New System.Drawing.Size(97, 41)
		Me._cmdExpertSettings_7.TabIndex = 133
		Me._cmdExpertSettings_7.Text = "Experten - Einstellungen"
		Me._cmdExpertSettings_7.UseVisualStyleBackColor = False
		'
		'_cmbSensorType_7
		'
		Me._cmbSensorType_7.BackColor = System.Drawing.SystemColors.Window
		Me._cmbSensorType_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmbSensorType_7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cmbSensorType_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmbSensorType_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbSensorType.SetIndex(Me._cmbSensorType_7, CType(7, Short))
		Me._cmbSensorType_7.Location = New System.Drawing.Point(184, 24)
		Me._cmbSensorType_7.Name = "_cmbSensorType_7"
		Me._cmbSensorType_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmbSensorType_7.Size = New System.Drawing.Size(113, 24)
		Me._cmbSensorType_7.TabIndex = 132
		'
		'_lblPathRATIO_7
		'
		Me._lblPathRATIO_7.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathRATIO_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathRATIO_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathRATIO_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathRATIO.SetIndex(Me._lblPathRATIO_7, CType(7, Short))
		Me._lblPathRATIO_7.Location = New System.Drawing.Point(8, 192)
		Me._lblPathRATIO_7.Name = "_lblPathRATIO_7"
		Me._lblPathRATIO_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathRATIO_7.Size = New System.Drawing.Size(169, 23)
		Me._lblPathRATIO_7.TabIndex = 324
		Me._lblPathRATIO_7.Text = "Pfadverhältnis"
		Me._lblPathRATIO_7.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblPathWEIGHT_7
		'
		Me._lblPathWEIGHT_7.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathWEIGHT_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathWEIGHT_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathWEIGHT_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathWEIGHT.SetIndex(Me._lblPathWEIGHT_7, CType(7, Short))
		Me._lblPathWEIGHT_7.Location = New System.Drawing.Point(8, 168)
		Me._lblPathWEIGHT_7.Name = "_lblPathWEIGHT_7"
		Me._lblPathWEIGHT_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathWEIGHT_7.Size = New System.Drawing.Size(169, 23)
		Me._lblPathWEIGHT_7.TabIndex = 322
		Me._lblPathWEIGHT_7.Text = "Pfadgewichtung"
		Me._lblPathWEIGHT_7.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblPathLEVEL_7
		'
		Me._lblPathLEVEL_7.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathLEVEL_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathLEVEL_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathLEVEL_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathLEVEL.SetIndex(Me._lblPathLEVEL_7, CType(7, Short))
		Me._lblPathLEVEL_7.Location = New System.Drawing.Point(8, 48)
		Me._lblPathLEVEL_7.Name = "_lblPathLEVEL_7"
		Me._lblPathLEVEL_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathLEVEL_7.Size = New System.Drawing.Size(169, 23)
		Me._lblPathLEVEL_7.TabIndex = 148
		Me._lblPathLEVEL_7.Text = "Installationshöhe"
		Me._lblPathLEVEL_7.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblPathLEVELUnit_7
		'
		Me._lblPathLEVELUnit_7.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathLEVELUnit_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathLEVELUnit_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathLEVELUnit_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathLEVELUnit.SetIndex(Me._lblPathLEVELUnit_7, CType(7, Short))
		Me._lblPathLEVELUnit_7.Location = New System.Drawing.Point(304, 48)
		Me._lblPathLEVELUnit_7.Name = "_lblPathLEVELUnit_7"
		Me._lblPathLEVELUnit_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathLEVELUnit_7.Size = New System.Drawing.Size(65, 24)
		Me._lblPathLEVELUnit_7.TabIndex = 147
		Me._lblPathLEVELUnit_7.Text = "m"
		'
		'_lblPathDISTANCE_7
		'
		Me._lblPathDISTANCE_7.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathDISTANCE_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathDISTANCE_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathDISTANCE_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathDISTANCE.SetIndex(Me._lblPathDISTANCE_7, CType(7, Short))
		Me._lblPathDISTANCE_7.Location = New System.Drawing.Point(8, 72)
		Me._lblPathDISTANCE_7.Name = "_lblPathDISTANCE_7"
		Me._lblPathDISTANCE_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathDISTANCE_7.Size = New System.Drawing.Size(169, 23)
		Me._lblPathDISTANCE_7.TabIndex = 146
		Me._lblPathDISTANCE_7.Text = "Pfadlänge"
		Me._lblPathDISTANCE_7.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblPathDISTANCEUnit_7
		'
		Me._lblPathDISTANCEUnit_7.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathDISTANCEUnit_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathDISTANCEUnit_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathDISTANCEUnit_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathDISTANCEUnit.SetIndex(Me._lblPathDISTANCEUnit_7, CType(7, Short))
		Me._lblPathDISTANCEUnit_7.Location = New System.Drawing.Point(304, 72)
		Me._lblPathDISTANCEUnit_7.Name = "_lblPathDISTANCEUnit_7"
		Me._lblPathDISTANCEUnit_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathDISTANCEUnit_7.Size = New System.Drawing.Size(65, 24)
		Me._lblPathDISTANCEUnit_7.TabIndex = 145
		Me._lblPathDISTANCEUnit_7.Text = "m"
		'
		'_lblPathANGLE_7
		'
		Me._lblPathANGLE_7.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathANGLE_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathANGLE_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathANGLE_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathANGLE.SetIndex(Me._lblPathANGLE_7, CType(7, Short))
		Me._lblPathANGLE_7.Location = New System.Drawing.Point(8, 96)
		Me._lblPathANGLE_7.Name = "_lblPathANGLE_7"
		Me._lblPathANGLE_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathANGLE_7.Size = New System.Drawing.Size(169, 23)
		Me._lblPathANGLE_7.TabIndex = 144
		Me._lblPathANGLE_7.Text = "Pfadwinkel"
		Me._lblPathANGLE_7.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblPathANGLEUnit_7
		'
		Me._lblPathANGLEUnit_7.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathANGLEUnit_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathANGLEUnit_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathANGLEUnit_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathANGLEUnit.SetIndex(Me._lblPathANGLEUnit_7, CType(7, Short))
		Me._lblPathANGLEUnit_7.Location = New System.Drawing.Point(304, 96)
		Me._lblPathANGLEUnit_7.Name = "_lblPathANGLEUnit_7"
		Me._lblPathANGLEUnit_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathANGLEUnit_7.Size = New System.Drawing.Size(65, 24)
		Me._lblPathANGLEUnit_7.TabIndex = 143
		Me._lblPathANGLEUnit_7.Text = "° (Grad)"
		'
		'_lblPathINVERS_7
		'
		Me._lblPathINVERS_7.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathINVERS_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathINVERS_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathINVERS_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathINVERS.SetIndex(Me._lblPathINVERS_7, CType(7, Short))
		Me._lblPathINVERS_7.Location = New System.Drawing.Point(8, 120)
		Me._lblPathINVERS_7.Name = "_lblPathINVERS_7"
		Me._lblPathINVERS_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathINVERS_7.Size = New System.Drawing.Size(169, 23)
		Me._lblPathINVERS_7.TabIndex = 142
		Me._lblPathINVERS_7.Text = "Pfad invertieren"
		Me._lblPathINVERS_7.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblPathDT_OFFSET_NS_7
		'
		Me._lblPathDT_OFFSET_NS_7.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathDT_OFFSET_NS_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathDT_OFFSET_NS_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathDT_OFFSET_NS_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathDT_OFFSET_NS.SetIndex(Me._lblPathDT_OFFSET_NS_7, CType(7, Short))
		Me._lblPathDT_OFFSET_NS_7.Location = New System.Drawing.Point(8, 144)
		Me._lblPathDT_OFFSET_NS_7.Name = "_lblPathDT_OFFSET_NS_7"
		Me._lblPathDT_OFFSET_NS_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathDT_OFFSET_NS_7.Size = New System.Drawing.Size(169, 23)
		Me._lblPathDT_OFFSET_NS_7.TabIndex = 141
		Me._lblPathDT_OFFSET_NS_7.Text = "Nullpunkt Offset"
		Me._lblPathDT_OFFSET_NS_7.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblPathDT_OFFSET_NSUnit_7
		'
		Me._lblPathDT_OFFSET_NSUnit_7.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathDT_OFFSET_NSUnit_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathDT_OFFSET_NSUnit_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathDT_OFFSET_NSUnit_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathDT_OFFSET_NSUnit.SetIndex(Me._lblPathDT_OFFSET_NSUnit_7, CType(7, Short))
		Me._lblPathDT_OFFSET_NSUnit_7.Location = New System.Drawing.Point(304, 144)
		Me._lblPathDT_OFFSET_NSUnit_7.Name = "_lblPathDT_OFFSET_NSUnit_7"
		Me._lblPathDT_OFFSET_NSUnit_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathDT_OFFSET_NSUnit_7.Size = New System.Drawing.Size(65, 24)
		Me._lblPathDT_OFFSET_NSUnit_7.TabIndex = 140
		Me._lblPathDT_OFFSET_NSUnit_7.Text = "nsek"
		'
		'_imgExpertSettings_7
		'
		Me._imgExpertSettings_7.Cursor = System.Windows.Forms.Cursors.Default
		Me.imgExpertSettings.SetIndex(Me._imgExpertSettings_7, CType(7, Short))
		Me._imgExpertSettings_7.Location = New System.Drawing.Point(440, 192)
		Me._imgExpertSettings_7.Name = "_imgExpertSettings_7"
		Me._imgExpertSettings_7.Size = New System.Drawing.Size(41, 33)
		Me._imgExpertSettings_7.TabIndex = 325
		Me._imgExpertSettings_7.TabStop = False
		'
		'_lblSensorType_7
		'
		Me._lblSensorType_7.BackColor = System.Drawing.SystemColors.Control
		Me._lblSensorType_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSensorType_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSensorType_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSensorType.SetIndex(Me._lblSensorType_7, CType(7, Short))
		Me._lblSensorType_7.Location = New System.Drawing.Point(8, 24)
		Me._lblSensorType_7.Name = "_lblSensorType_7"
		Me._lblSensorType_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSensorType_7.Size = New System.Drawing.Size(169, 17)
		Me._lblSensorType_7.TabIndex = 139
		Me._lblSensorType_7.Text = "Sensortyp"
		Me._lblSensorType_7.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_tabSwitchPaths_TabPage8
		'
		Me._tabSwitchPaths_TabPage8.Controls.Add(Me._fraPathSettings_8)
		Me._tabSwitchPaths_TabPage8.Location = New System.Drawing.Point(4, 54)
		Me._tabSwitchPaths_TabPage8.Name = "_tabSwitchPaths_TabPage8"
		Me._tabSwitchPaths_TabPage8.Size = New System.Drawing.Size(511, 243)
		Me._tabSwitchPaths_TabPage8.TabIndex = 8
		Me._tabSwitchPaths_TabPage8.Text = "Tab 8"
		'
		'_fraPathSettings_8
		'
		Me._fraPathSettings_8.BackColor = System.Drawing.SystemColors.Control
		Me._fraPathSettings_8.Controls.Add(Me._txtPathRATIO_8)
	End Sub
#End Region
End Class
