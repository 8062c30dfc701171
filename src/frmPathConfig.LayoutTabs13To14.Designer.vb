Partial Class frmPathConfig
	Inherits System.Windows.Forms.Form
#Region "Windows-Form-Designer"
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart7()
        Me._lblPathDT_OFFSET_NS_12.BackColor = System.Drawing.SystemColors.Control
        Me._lblPathDT_OFFSET_NS_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPathDT_OFFSET_NS_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblPathDT_OFFSET_NS_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathDT_OFFSET_NS.SetIndex(Me._lblPathDT_OFFSET_NS_12, CType(12, Short))
        Me._lblPathDT_OFFSET_NS_12.Location = New System.Drawing.Point(8, 144)
        Me._lblPathDT_OFFSET_NS_12.Name = "_lblPathDT_OFFSET_NS_12"
        Me._lblPathDT_OFFSET_NS_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPathDT_OFFSET_NS_12.Size = New System.Drawing.Size(169, 23)
        Me._lblPathDT_OFFSET_NS_12.TabIndex = 231
        Me._lblPathDT_OFFSET_NS_12.Text = "Nullpunkt Offset"
        Me._lblPathDT_OFFSET_NS_12.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._lblPathDT_OFFSET_NSUnit_12.BackColor = System.Drawing.SystemColors.Control
        Me._lblPathDT_OFFSET_NSUnit_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPathDT_OFFSET_NSUnit_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblPathDT_OFFSET_NSUnit_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathDT_OFFSET_NSUnit.SetIndex(Me._lblPathDT_OFFSET_NSUnit_12, CType(12, Short))
        Me._lblPathDT_OFFSET_NSUnit_12.Location = New System.Drawing.Point(304, 144)
        Me._lblPathDT_OFFSET_NSUnit_12.Name = "_lblPathDT_OFFSET_NSUnit_12"
        Me._lblPathDT_OFFSET_NSUnit_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPathDT_OFFSET_NSUnit_12.Size = New System.Drawing.Size(65, 24)
        Me._lblPathDT_OFFSET_NSUnit_12.TabIndex = 230
        Me._lblPathDT_OFFSET_NSUnit_12.Text = "nsek"
        Me._imgExpertSettings_12.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgExpertSettings.SetIndex(Me._imgExpertSettings_12, CType(12, Short))
        Me._imgExpertSettings_12.Location = New System.Drawing.Point(440, 192)
        Me._imgExpertSettings_12.Name = "_imgExpertSettings_12"
        Me._imgExpertSettings_12.Size = New System.Drawing.Size(41, 33)
        Me._imgExpertSettings_12.TabIndex = 345
        Me._imgExpertSettings_12.TabStop = False
        Me._lblSensorType_12.BackColor = System.Drawing.SystemColors.Control
        Me._lblSensorType_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblSensorType_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblSensorType_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSensorType.SetIndex(Me._lblSensorType_12, CType(12, Short))
        Me._lblSensorType_12.Location = New System.Drawing.Point(8, 24)
        Me._lblSensorType_12.Name = "_lblSensorType_12"
        Me._lblSensorType_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblSensorType_12.Size = New System.Drawing.Size(169, 17)
        Me._lblSensorType_12.TabIndex = 229
        Me._lblSensorType_12.Text = "Sensortyp"
        Me._lblSensorType_12.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._tabSwitchPaths_TabPage13.Controls.Add(Me._fraPathSettings_13)
        Me._tabSwitchPaths_TabPage13.Location = New System.Drawing.Point(4, 54)
        Me._tabSwitchPaths_TabPage13.Name = "_tabSwitchPaths_TabPage13"
        Me._tabSwitchPaths_TabPage13.Size = New System.Drawing.Size(511, 243)
        Me._tabSwitchPaths_TabPage13.TabIndex = 13
        Me._tabSwitchPaths_TabPage13.Text = "Tab 13"
        Me._fraPathSettings_13.BackColor = System.Drawing.SystemColors.Control
        Me._fraPathSettings_13.Controls.Add(Me._txtPathRATIO_13)
        Me._fraPathSettings_13.Controls.Add(Me._txtPathWEIGHT_13)
        Me._fraPathSettings_13.Controls.Add(Me._txtPathLEVEL_13)
        Me._fraPathSettings_13.Controls.Add(Me._txtPathDISTANCE_13)
        Me._fraPathSettings_13.Controls.Add(Me._txtPathANGLE_13)
        Me._fraPathSettings_13.Controls.Add(Me._chkPathINVERS_13)
        Me._fraPathSettings_13.Controls.Add(Me._txtPathDT_OFFSET_NS_13)
        Me._fraPathSettings_13.Controls.Add(Me._cmdExpertSettings_13)
        Me._fraPathSettings_13.Controls.Add(Me._cmbSensorType_13)
        Me._fraPathSettings_13.Controls.Add(Me._lblPathRATIO_13)
        Me._fraPathSettings_13.Controls.Add(Me._lblPathWEIGHT_13)
        Me._fraPathSettings_13.Controls.Add(Me._lblPathLEVEL_13)
        Me._fraPathSettings_13.Controls.Add(Me._lblPathLEVELUnit_13)
        Me._fraPathSettings_13.Controls.Add(Me._lblPathDISTANCE_13)
        Me._fraPathSettings_13.Controls.Add(Me._lblPathDISTANCEUnit_13)
        Me._fraPathSettings_13.Controls.Add(Me._lblPathANGLE_13)
        Me._fraPathSettings_13.Controls.Add(Me._lblPathANGLEUnit_13)
        Me._fraPathSettings_13.Controls.Add(Me._lblPathINVERS_13)
        Me._fraPathSettings_13.Controls.Add(Me._lblPathDT_OFFSET_NS_13)
        Me._fraPathSettings_13.Controls.Add(Me._lblPathDT_OFFSET_NSUnit_13)
        Me._fraPathSettings_13.Controls.Add(Me._imgExpertSettings_13)
        Me._fraPathSettings_13.Controls.Add(Me._lblSensorType_13)
        Me._fraPathSettings_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fraPathSettings_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraPathSettings.SetIndex(Me._fraPathSettings_13, CType(13, Short))
        Me._fraPathSettings_13.Location = New System.Drawing.Point(8, 48)
        Me._fraPathSettings_13.Name = "_fraPathSettings_13"
        Me._fraPathSettings_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraPathSettings_13.Size = New System.Drawing.Size(481, 225)
        Me._fraPathSettings_13.TabIndex = 239
        Me._fraPathSettings_13.TabStop = False
        Me._fraPathSettings_13.Text = "Pfad definieren"
        Me._txtPathRATIO_13.AcceptsReturn = True
        Me._txtPathRATIO_13.BackColor = System.Drawing.SystemColors.Window
        Me._txtPathRATIO_13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtPathRATIO_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtPathRATIO_13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPathRATIO.SetIndex(Me._txtPathRATIO_13, CType(13, Short))
        Me._txtPathRATIO_13.Location = New System.Drawing.Point(184, 192)
        Me._txtPathRATIO_13.MaxLength = 0
        Me._txtPathRATIO_13.Name = "_txtPathRATIO_13"
        Me._txtPathRATIO_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtPathRATIO_13.Size = New System.Drawing.Size(113, 23)
        Me._txtPathRATIO_13.TabIndex = 347
        Me._txtPathRATIO_13.Text = "1.0"
        Me._txtPathWEIGHT_13.AcceptsReturn = True
        Me._txtPathWEIGHT_13.BackColor = System.Drawing.SystemColors.Window
        Me._txtPathWEIGHT_13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtPathWEIGHT_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtPathWEIGHT_13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPathWEIGHT.SetIndex(Me._txtPathWEIGHT_13, CType(13, Short))
        Me._txtPathWEIGHT_13.Location = New System.Drawing.Point(184, 168)
        Me._txtPathWEIGHT_13.MaxLength = 0
        Me._txtPathWEIGHT_13.Name = "_txtPathWEIGHT_13"
        Me._txtPathWEIGHT_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtPathWEIGHT_13.Size = New System.Drawing.Size(113, 23)
        Me._txtPathWEIGHT_13.TabIndex = 345
        Me._txtPathWEIGHT_13.Text = "1.0"
        Me._txtPathLEVEL_13.AcceptsReturn = True
        Me._txtPathLEVEL_13.BackColor = System.Drawing.SystemColors.Window
        Me._txtPathLEVEL_13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtPathLEVEL_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtPathLEVEL_13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPathLEVEL.SetIndex(Me._txtPathLEVEL_13, CType(13, Short))
        Me._txtPathLEVEL_13.Location = New System.Drawing.Point(184, 48)
        Me._txtPathLEVEL_13.MaxLength = 0
        Me._txtPathLEVEL_13.Name = "_txtPathLEVEL_13"
        Me._txtPathLEVEL_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtPathLEVEL_13.Size = New System.Drawing.Size(113, 23)
        Me._txtPathLEVEL_13.TabIndex = 246
        Me._txtPathLEVEL_13.Text = "0"
        Me._txtPathDISTANCE_13.AcceptsReturn = True
        Me._txtPathDISTANCE_13.BackColor = System.Drawing.SystemColors.Window
        Me._txtPathDISTANCE_13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtPathDISTANCE_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtPathDISTANCE_13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPathDISTANCE.SetIndex(Me._txtPathDISTANCE_13, CType(13, Short))
        Me._txtPathDISTANCE_13.Location = New System.Drawing.Point(184, 72)
        Me._txtPathDISTANCE_13.MaxLength = 0
        Me._txtPathDISTANCE_13.Name = "_txtPathDISTANCE_13"
        Me._txtPathDISTANCE_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtPathDISTANCE_13.Size = New System.Drawing.Size(113, 23)
        Me._txtPathDISTANCE_13.TabIndex = 245
        Me._txtPathDISTANCE_13.Text = "0"
        Me._txtPathANGLE_13.AcceptsReturn = True
        Me._txtPathANGLE_13.BackColor = System.Drawing.SystemColors.Window
        Me._txtPathANGLE_13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtPathANGLE_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtPathANGLE_13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPathANGLE.SetIndex(Me._txtPathANGLE_13, CType(13, Short))
        Me._txtPathANGLE_13.Location = New System.Drawing.Point(184, 96)
        Me._txtPathANGLE_13.MaxLength = 0
        Me._txtPathANGLE_13.Name = "_txtPathANGLE_13"
        Me._txtPathANGLE_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtPathANGLE_13.Size = New System.Drawing.Size(113, 23)
        Me._txtPathANGLE_13.TabIndex = 244
        Me._txtPathANGLE_13.Text = "45"
        Me._chkPathINVERS_13.BackColor = System.Drawing.SystemColors.Control
        Me._chkPathINVERS_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkPathINVERS_13.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkPathINVERS_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkPathINVERS.SetIndex(Me._chkPathINVERS_13, CType(13, Short))
        Me._chkPathINVERS_13.Location = New System.Drawing.Point(184, 120)
        Me._chkPathINVERS_13.Name = "_chkPathINVERS_13"
        Me._chkPathINVERS_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkPathINVERS_13.Size = New System.Drawing.Size(17, 17)
        Me._chkPathINVERS_13.TabIndex = 243
        Me._chkPathINVERS_13.UseVisualStyleBackColor = False
        Me._txtPathDT_OFFSET_NS_13.AcceptsReturn = True
        Me._txtPathDT_OFFSET_NS_13.BackColor = System.Drawing.SystemColors.Window
        Me._txtPathDT_OFFSET_NS_13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtPathDT_OFFSET_NS_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtPathDT_OFFSET_NS_13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPathDT_OFFSET_NS.SetIndex(Me._txtPathDT_OFFSET_NS_13, CType(13, Short))
        Me._txtPathDT_OFFSET_NS_13.Location = New System.Drawing.Point(184, 144)
        Me._txtPathDT_OFFSET_NS_13.MaxLength = 0
        Me._txtPathDT_OFFSET_NS_13.Name = "_txtPathDT_OFFSET_NS_13"
        Me._txtPathDT_OFFSET_NS_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtPathDT_OFFSET_NS_13.Size = New System.Drawing.Size(113, 23)
        Me._txtPathDT_OFFSET_NS_13.TabIndex = 242
        Me._txtPathDT_OFFSET_NS_13.Text = "0"
        Me._cmdExpertSettings_13.BackColor = System.Drawing.SystemColors.Control
        Me._cmdExpertSettings_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdExpertSettings_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdExpertSettings_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdExpertSettings.SetIndex(Me._cmdExpertSettings_13, CType(13, Short))
        Me._cmdExpertSettings_13.Location = New System.Drawing.Point(376, 16)
        Me._cmdExpertSettings_13.Name = "_cmdExpertSettings_13"
        Me._cmdExpertSettings_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdExpertSettings_13.Size = New System.Drawing.Size(97, 41)
        Me._cmdExpertSettings_13.TabIndex = 241
        Me._cmdExpertSettings_13.Text = "Experten - Einstellungen"
        Me._cmdExpertSettings_13.UseVisualStyleBackColor = False
        Me._cmbSensorType_13.BackColor = System.Drawing.SystemColors.Window
        Me._cmbSensorType_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmbSensorType_13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cmbSensorType_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmbSensorType_13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSensorType.SetIndex(Me._cmbSensorType_13, CType(13, Short))
        Me._cmbSensorType_13.Location = New System.Drawing.Point(184, 24)
        Me._cmbSensorType_13.Name = "_cmbSensorType_13"
        Me._cmbSensorType_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmbSensorType_13.Size = New System.Drawing.Size(113, 24)
        Me._cmbSensorType_13.TabIndex = 240
        Me._lblPathRATIO_13.BackColor = System.Drawing.SystemColors.Control
        Me._lblPathRATIO_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPathRATIO_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblPathRATIO_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathRATIO.SetIndex(Me._lblPathRATIO_13, CType(13, Short))
        Me._lblPathRATIO_13.Location = New System.Drawing.Point(8, 192)
        Me._lblPathRATIO_13.Name = "_lblPathRATIO_13"
        Me._lblPathRATIO_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPathRATIO_13.Size = New System.Drawing.Size(169, 23)
        Me._lblPathRATIO_13.TabIndex = 348
        Me._lblPathRATIO_13.Text = "Pfadverhältnis"
        Me._lblPathRATIO_13.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._lblPathWEIGHT_13.BackColor = System.Drawing.SystemColors.Control
        Me._lblPathWEIGHT_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPathWEIGHT_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblPathWEIGHT_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathWEIGHT.SetIndex(Me._lblPathWEIGHT_13, CType(13, Short))
        Me._lblPathWEIGHT_13.Location = New System.Drawing.Point(8, 168)
        Me._lblPathWEIGHT_13.Name = "_lblPathWEIGHT_13"
        Me._lblPathWEIGHT_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPathWEIGHT_13.Size = New System.Drawing.Size(169, 23)
        Me._lblPathWEIGHT_13.TabIndex = 346
        Me._lblPathWEIGHT_13.Text = "Pfadgewichtung"
        Me._lblPathWEIGHT_13.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._lblPathLEVEL_13.BackColor = System.Drawing.SystemColors.Control
        Me._lblPathLEVEL_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPathLEVEL_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblPathLEVEL_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathLEVEL.SetIndex(Me._lblPathLEVEL_13, CType(13, Short))
        Me._lblPathLEVEL_13.Location = New System.Drawing.Point(8, 48)
        Me._lblPathLEVEL_13.Name = "_lblPathLEVEL_13"
        Me._lblPathLEVEL_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPathLEVEL_13.Size = New System.Drawing.Size(169, 23)
        Me._lblPathLEVEL_13.TabIndex = 256
        Me._lblPathLEVEL_13.Text = "Installationshöhe"
        Me._lblPathLEVEL_13.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._lblPathLEVELUnit_13.BackColor = System.Drawing.SystemColors.Control
        Me._lblPathLEVELUnit_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPathLEVELUnit_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblPathLEVELUnit_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathLEVELUnit.SetIndex(Me._lblPathLEVELUnit_13, CType(13, Short))
        Me._lblPathLEVELUnit_13.Location = New System.Drawing.Point(304, 48)
        Me._lblPathLEVELUnit_13.Name = "_lblPathLEVELUnit_13"
        Me._lblPathLEVELUnit_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPathLEVELUnit_13.Size = New System.Drawing.Size(65, 24)
        Me._lblPathLEVELUnit_13.TabIndex = 255
        Me._lblPathLEVELUnit_13.Text = "m"
        Me._lblPathDISTANCE_13.BackColor = System.Drawing.SystemColors.Control
        Me._lblPathDISTANCE_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPathDISTANCE_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblPathDISTANCE_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathDISTANCE.SetIndex(Me._lblPathDISTANCE_13, CType(13, Short))
        Me._lblPathDISTANCE_13.Location = New System.Drawing.Point(8, 72)
        Me._lblPathDISTANCE_13.Name = "_lblPathDISTANCE_13"
        Me._lblPathDISTANCE_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPathDISTANCE_13.Size = New System.Drawing.Size(169, 23)
        Me._lblPathDISTANCE_13.TabIndex = 254
        Me._lblPathDISTANCE_13.Text = "Pfadlänge"
        Me._lblPathDISTANCE_13.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._lblPathDISTANCEUnit_13.BackColor = System.Drawing.SystemColors.Control
        Me._lblPathDISTANCEUnit_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPathDISTANCEUnit_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblPathDISTANCEUnit_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathDISTANCEUnit.SetIndex(Me._lblPathDISTANCEUnit_13, CType(13, Short))
        Me._lblPathDISTANCEUnit_13.Location = New System.Drawing.Point(304, 72)
        Me._lblPathDISTANCEUnit_13.Name = "_lblPathDISTANCEUnit_13"
        Me._lblPathDISTANCEUnit_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPathDISTANCEUnit_13.Size = New System.Drawing.Size(65, 24)
        Me._lblPathDISTANCEUnit_13.TabIndex = 253
        Me._lblPathDISTANCEUnit_13.Text = "m"
        Me._lblPathANGLE_13.BackColor = System.Drawing.SystemColors.Control
        Me._lblPathANGLE_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPathANGLE_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblPathANGLE_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathANGLE.SetIndex(Me._lblPathANGLE_13, CType(13, Short))
        Me._lblPathANGLE_13.Location = New System.Drawing.Point(8, 96)
        Me._lblPathANGLE_13.Name = "_lblPathANGLE_13"
        Me._lblPathANGLE_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPathANGLE_13.Size = New System.Drawing.Size(169, 23)
        Me._lblPathANGLE_13.TabIndex = 252
        Me._lblPathANGLE_13.Text = "Pfadwinkel"
        Me._lblPathANGLE_13.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._lblPathANGLEUnit_13.BackColor = System.Drawing.SystemColors.Control
        Me._lblPathANGLEUnit_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPathANGLEUnit_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblPathANGLEUnit_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathANGLEUnit.SetIndex(Me._lblPathANGLEUnit_13, CType(13, Short))
        Me._lblPathANGLEUnit_13.Location = New System.Drawing.Point(304, 96)
        Me._lblPathANGLEUnit_13.Name = "_lblPathANGLEUnit_13"
        Me._lblPathANGLEUnit_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPathANGLEUnit_13.Size = New System.Drawing.Size(65, 24)
        Me._lblPathANGLEUnit_13.TabIndex = 251
        Me._lblPathANGLEUnit_13.Text = "° (Grad)"
        Me._lblPathINVERS_13.BackColor = System.Drawing.SystemColors.Control
        Me._lblPathINVERS_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPathINVERS_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblPathINVERS_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathINVERS.SetIndex(Me._lblPathINVERS_13, CType(13, Short))
        Me._lblPathINVERS_13.Location = New System.Drawing.Point(8, 120)
        Me._lblPathINVERS_13.Name = "_lblPathINVERS_13"
        Me._lblPathINVERS_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPathINVERS_13.Size = New System.Drawing.Size(169, 23)
        Me._lblPathINVERS_13.TabIndex = 250
        Me._lblPathINVERS_13.Text = "Pfad invertieren"
        Me._lblPathINVERS_13.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._lblPathDT_OFFSET_NS_13.BackColor = System.Drawing.SystemColors.Control
        Me._lblPathDT_OFFSET_NS_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPathDT_OFFSET_NS_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblPathDT_OFFSET_NS_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathDT_OFFSET_NS.SetIndex(Me._lblPathDT_OFFSET_NS_13, CType(13, Short))
        Me._lblPathDT_OFFSET_NS_13.Location = New System.Drawing.Point(8, 144)
        Me._lblPathDT_OFFSET_NS_13.Name = "_lblPathDT_OFFSET_NS_13"
        Me._lblPathDT_OFFSET_NS_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPathDT_OFFSET_NS_13.Size = New System.Drawing.Size(169, 23)
        Me._lblPathDT_OFFSET_NS_13.TabIndex = 249
        Me._lblPathDT_OFFSET_NS_13.Text = "Nullpunkt Offset"
        Me._lblPathDT_OFFSET_NS_13.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._lblPathDT_OFFSET_NSUnit_13.BackColor = System.Drawing.SystemColors.Control
        Me._lblPathDT_OFFSET_NSUnit_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPathDT_OFFSET_NSUnit_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblPathDT_OFFSET_NSUnit_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathDT_OFFSET_NSUnit.SetIndex(Me._lblPathDT_OFFSET_NSUnit_13, CType(13, Short))
        Me._lblPathDT_OFFSET_NSUnit_13.Location = New System.Drawing.Point(304, 144)
        Me._lblPathDT_OFFSET_NSUnit_13.Name = "_lblPathDT_OFFSET_NSUnit_13"
        Me._lblPathDT_OFFSET_NSUnit_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPathDT_OFFSET_NSUnit_13.Size = New System.Drawing.Size(65, 24)
        Me._lblPathDT_OFFSET_NSUnit_13.TabIndex = 248
        Me._lblPathDT_OFFSET_NSUnit_13.Text = "nsek"
        Me._imgExpertSettings_13.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgExpertSettings.SetIndex(Me._imgExpertSettings_13, CType(13, Short))
        Me._imgExpertSettings_13.Location = New System.Drawing.Point(440, 192)
        Me._imgExpertSettings_13.Name = "_imgExpertSettings_13"
        Me._imgExpertSettings_13.Size = New System.Drawing.Size(41, 33)
        Me._imgExpertSettings_13.TabIndex = 349
        Me._imgExpertSettings_13.TabStop = False
        Me._lblSensorType_13.BackColor = System.Drawing.SystemColors.Control
        Me._lblSensorType_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblSensorType_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblSensorType_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSensorType.SetIndex(Me._lblSensorType_13, CType(13, Short))
        Me._lblSensorType_13.Location = New System.Drawing.Point(8, 24)
        Me._lblSensorType_13.Name = "_lblSensorType_13"
        Me._lblSensorType_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblSensorType_13.Size = New System.Drawing.Size(169, 17)
        Me._lblSensorType_13.TabIndex = 247
        Me._lblSensorType_13.Text = "Sensortyp"
        Me._lblSensorType_13.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._tabSwitchPaths_TabPage14.Controls.Add(Me._fraPathSettings_14)
        Me._tabSwitchPaths_TabPage14.Location = New System.Drawing.Point(4, 54)
        Me._tabSwitchPaths_TabPage14.Name = "_tabSwitchPaths_TabPage14"
        Me._tabSwitchPaths_TabPage14.Size = New System.Drawing.Size(511, 243)
        Me._tabSwitchPaths_TabPage14.TabIndex = 14
        Me._tabSwitchPaths_TabPage14.Text = "Tab 14"
        Me._fraPathSettings_14.BackColor = System.Drawing.SystemColors.Control
        Me._fraPathSettings_14.Controls.Add(Me._txtPathRATIO_14)
        Me._fraPathSettings_14.Controls.Add(Me._txtPathWEIGHT_14)
        Me._fraPathSettings_14.Controls.Add(Me._txtPathLEVEL_14)
        Me._fraPathSettings_14.Controls.Add(Me._txtPathDISTANCE_14)
        Me._fraPathSettings_14.Controls.Add(Me._txtPathANGLE_14)
        Me._fraPathSettings_14.Controls.Add(Me._chkPathINVERS_14)
        Me._fraPathSettings_14.Controls.Add(Me._txtPathDT_OFFSET_NS_14)
        Me._fraPathSettings_14.Controls.Add(Me._cmdExpertSettings_14)
        Me._fraPathSettings_14.Controls.Add(Me._cmbSensorType_14)
        Me._fraPathSettings_14.Controls.Add(Me._lblPathRATIO_14)
        Me._fraPathSettings_14.Controls.Add(Me._lblPathWEIGHT_14)
        Me._fraPathSettings_14.Controls.Add(Me._lblPathLEVEL_14)
        Me._fraPathSettings_14.Controls.Add(Me._lblPathLEVELUnit_14)
        Me._fraPathSettings_14.Controls.Add(Me._lblPathDISTANCE_14)
        Me._fraPathSettings_14.Controls.Add(Me._lblPathDISTANCEUnit_14)
        Me._fraPathSettings_14.Controls.Add(Me._lblPathANGLE_14)
        Me._fraPathSettings_14.Controls.Add(Me._lblPathANGLEUnit_14)
        Me._fraPathSettings_14.Controls.Add(Me._lblPathINVERS_14)
        Me._fraPathSettings_14.Controls.Add(Me._lblPathDT_OFFSET_NS_14)
        Me._fraPathSettings_14.Controls.Add(Me._lblPathDT_OFFSET_NSUnit_14)
        Me._fraPathSettings_14.Controls.Add(Me._imgExpertSettings_14)
        Me._fraPathSettings_14.Controls.Add(Me._lblSensorType_14)
        Me._fraPathSettings_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fraPathSettings_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraPathSettings.SetIndex(Me._fraPathSettings_14, CType(14, Short))
        Me._fraPathSettings_14.Location = New System.Drawing.Point(8, 48)
        Me._fraPathSettings_14.Name = "_fraPathSettings_14"
        Me._fraPathSettings_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraPathSettings_14.Size = New System.Drawing.Size(481, 225)
        Me._fraPathSettings_14.TabIndex = 257
        Me._fraPathSettings_14.TabStop = False
        Me._fraPathSettings_14.Text = "Pfad definieren"
        Me._txtPathRATIO_14.AcceptsReturn = True
        Me._txtPathRATIO_14.BackColor = System.Drawing.SystemColors.Window
        Me._txtPathRATIO_14.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtPathRATIO_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtPathRATIO_14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPathRATIO.SetIndex(Me._txtPathRATIO_14, CType(14, Short))
        Me._txtPathRATIO_14.Location = New System.Drawing.Point(184, 192)
        Me._txtPathRATIO_14.MaxLength = 0
        Me._txtPathRATIO_14.Name = "_txtPathRATIO_14"
        Me._txtPathRATIO_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtPathRATIO_14.Size = New System.Drawing.Size(113, 23)
        Me._txtPathRATIO_14.TabIndex = 351
        Me._txtPathRATIO_14.Text = "1.0"
        Me._txtPathWEIGHT_14.AcceptsReturn = True
        Me._txtPathWEIGHT_14.BackColor = System.Drawing.SystemColors.Window
        Me._txtPathWEIGHT_14.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtPathWEIGHT_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtPathWEIGHT_14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPathWEIGHT.SetIndex(Me._txtPathWEIGHT_14, CType(14, Short))
        Me._txtPathWEIGHT_14.Location = New System.Drawing.Point(184, 168)
        Me._txtPathWEIGHT_14.MaxLength = 0
        Me._txtPathWEIGHT_14.Name = "_txtPathWEIGHT_14"
        Me._txtPathWEIGHT_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtPathWEIGHT_14.Size = New System.Drawing.Size(113, 23)
        Me._txtPathWEIGHT_14.TabIndex = 349
        Me._txtPathWEIGHT_14.Text = "1.0"
        Me._txtPathLEVEL_14.AcceptsReturn = True
        Me._txtPathLEVEL_14.BackColor = System.Drawing.SystemColors.Window
        Me._txtPathLEVEL_14.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtPathLEVEL_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtPathLEVEL_14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPathLEVEL.SetIndex(Me._txtPathLEVEL_14, CType(14, Short))
        Me._txtPathLEVEL_14.Location = New System.Drawing.Point(184, 48)
        Me._txtPathLEVEL_14.MaxLength = 0
        Me._txtPathLEVEL_14.Name = "_txtPathLEVEL_14"
        Me._txtPathLEVEL_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtPathLEVEL_14.Size = New System.Drawing.Size(113, 23)
        Me._txtPathLEVEL_14.TabIndex = 264
        Me._txtPathLEVEL_14.Text = "0"
        Me._txtPathDISTANCE_14.AcceptsReturn = True
        Me._txtPathDISTANCE_14.BackColor = System.Drawing.SystemColors.Window
        Me._txtPathDISTANCE_14.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtPathDISTANCE_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtPathDISTANCE_14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPathDISTANCE.SetIndex(Me._txtPathDISTANCE_14, CType(14, Short))
        Me._txtPathDISTANCE_14.Location = New System.Drawing.Point(184, 72)
        Me._txtPathDISTANCE_14.MaxLength = 0
        Me._txtPathDISTANCE_14.Name = "_txtPathDISTANCE_14"
        Me._txtPathDISTANCE_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtPathDISTANCE_14.Size = New System.Drawing.Size(113, 23)
        Me._txtPathDISTANCE_14.TabIndex = 263
        Me._txtPathDISTANCE_14.Text = "0"
        Me._txtPathANGLE_14.AcceptsReturn = True
        Me._txtPathANGLE_14.BackColor = System.Drawing.SystemColors.Window
        Me._txtPathANGLE_14.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtPathANGLE_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtPathANGLE_14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPathANGLE.SetIndex(Me._txtPathANGLE_14, CType(14, Short))
        Me._txtPathANGLE_14.Location = New System.Drawing.Point(184, 96)
        Me._txtPathANGLE_14.MaxLength = 0
        Me._txtPathANGLE_14.Name = "_txtPathANGLE_14"
        Me._txtPathANGLE_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtPathANGLE_14.Size = New System.Drawing.Size(113, 23)
        Me._txtPathANGLE_14.TabIndex = 262
        Me._txtPathANGLE_14.Text = "45"
        Me._chkPathINVERS_14.BackColor = System.Drawing.SystemColors.Control
        Me._chkPathINVERS_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkPathINVERS_14.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkPathINVERS_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkPathINVERS.SetIndex(Me._chkPathINVERS_14, CType(14, Short))
        Me._chkPathINVERS_14.Location = New System.Drawing.Point(184, 120)
        Me._chkPathINVERS_14.Name = "_chkPathINVERS_14"
        Me._chkPathINVERS_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkPathINVERS_14.Size = New System.Drawing.Size(17, 17)
        Me._chkPathINVERS_14.TabIndex = 261
        Me._chkPathINVERS_14.UseVisualStyleBackColor = False
        Me._txtPathDT_OFFSET_NS_14.AcceptsReturn = True
        Me._txtPathDT_OFFSET_NS_14.BackColor = System.Drawing.SystemColors.Window
        Me._txtPathDT_OFFSET_NS_14.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtPathDT_OFFSET_NS_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtPathDT_OFFSET_NS_14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPathDT_OFFSET_NS.SetIndex(Me._txtPathDT_OFFSET_NS_14, CType(14, Short))
        Me._txtPathDT_OFFSET_NS_14.Location = New System.Drawing.Point(184, 144)
        Me._txtPathDT_OFFSET_NS_14.MaxLength = 0
        Me._txtPathDT_OFFSET_NS_14.Name = "_txtPathDT_OFFSET_NS_14"
        Me._txtPathDT_OFFSET_NS_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtPathDT_OFFSET_NS_14.Size = New System.Drawing.Size(113, 23)
        Me._txtPathDT_OFFSET_NS_14.TabIndex = 260
        Me._txtPathDT_OFFSET_NS_14.Text = "0"
        Me._cmdExpertSettings_14.BackColor = System.Drawing.SystemColors.Control
        Me._cmdExpertSettings_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdExpertSettings_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdExpertSettings_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdExpertSettings.SetIndex(Me._cmdExpertSettings_14, CType(14, Short))
        Me._cmdExpertSettings_14.Location = New System.Drawing.Point(376, 16)
        Me._cmdExpertSettings_14.Name = "_cmdExpertSettings_14"
        Me._cmdExpertSettings_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdExpertSettings_14.Size = New System.Drawing.Size(97, 41)
        Me._cmdExpertSettings_14.TabIndex = 259
        Me._cmdExpertSettings_14.Text = "Experten - Einstellungen"
        Me._cmdExpertSettings_14.UseVisualStyleBackColor = False
        Me._cmbSensorType_14.BackColor = System.Drawing.SystemColors.Window
        Me._cmbSensorType_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmbSensorType_14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cmbSensorType_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmbSensorType_14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSensorType.SetIndex(Me._cmbSensorType_14, CType(14, Short))
        Me._cmbSensorType_14.Location = New System.Drawing.Point(184, 24)
        Me._cmbSensorType_14.Name = "_cmbSensorType_14"
        Me._cmbSensorType_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmbSensorType_14.Size = New System.Drawing.Size(113, 24)
        Me._cmbSensorType_14.TabIndex = 258
        Me._lblPathRATIO_14.BackColor = System.Drawing.SystemColors.Control
        Me._lblPathRATIO_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPathRATIO_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblPathRATIO_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathRATIO.SetIndex(Me._lblPathRATIO_14, CType(14, Short))
        Me._lblPathRATIO_14.Location = New System.Drawing.Point(8, 192)
        Me._lblPathRATIO_14.Name = "_lblPathRATIO_14"
        Me._lblPathRATIO_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPathRATIO_14.Size = New System.Drawing.Size(169, 23)
        Me._lblPathRATIO_14.TabIndex = 352
        Me._lblPathRATIO_14.Text = "Pfadverhältnis"
        Me._lblPathRATIO_14.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._lblPathWEIGHT_14.BackColor = System.Drawing.SystemColors.Control
        Me._lblPathWEIGHT_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPathWEIGHT_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblPathWEIGHT_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathWEIGHT.SetIndex(Me._lblPathWEIGHT_14, CType(14, Short))
        Me._lblPathWEIGHT_14.Location = New System.Drawing.Point(8, 168)
        Me._lblPathWEIGHT_14.Name = "_lblPathWEIGHT_14"
        Me._lblPathWEIGHT_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPathWEIGHT_14.Size = New System.Drawing.Size(169, 23)
        Me._lblPathWEIGHT_14.TabIndex = 350
        Me._lblPathWEIGHT_14.Text = "Pfadgewichtung"
        Me._lblPathWEIGHT_14.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._lblPathLEVEL_14.BackColor = System.Drawing.SystemColors.Control
        Me._lblPathLEVEL_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPathLEVEL_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblPathLEVEL_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathLEVEL.SetIndex(Me._lblPathLEVEL_14, CType(14, Short))
        Me._lblPathLEVEL_14.Location = New System.Drawing.Point(8, 48)
        Me._lblPathLEVEL_14.Name = "_lblPathLEVEL_14"
        Me._lblPathLEVEL_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPathLEVEL_14.Size = New System.Drawing.Size(169, 23)
        Me._lblPathLEVEL_14.TabIndex = 274
        Me._lblPathLEVEL_14.Text = "Installationshöhe"
        Me._lblPathLEVEL_14.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._lblPathLEVELUnit_14.BackColor = System.Drawing.SystemColors.Control
        Me._lblPathLEVELUnit_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPathLEVELUnit_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblPathLEVELUnit_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathLEVELUnit.SetIndex(Me._lblPathLEVELUnit_14, CType(14, Short))
        Me._lblPathLEVELUnit_14.Location = New System.Drawing.Point(304, 48)
        Me._lblPathLEVELUnit_14.Name = "_lblPathLEVELUnit_14"
        Me._lblPathLEVELUnit_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPathLEVELUnit_14.Size = New System.Drawing.Size(65, 24)
        Me._lblPathLEVELUnit_14.TabIndex = 273
        Me._lblPathLEVELUnit_14.Text = "m"
        Me._lblPathDISTANCE_14.BackColor = System.Drawing.SystemColors.Control
        Me._lblPathDISTANCE_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPathDISTANCE_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblPathDISTANCE_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathDISTANCE.SetIndex(Me._lblPathDISTANCE_14, CType(14, Short))
        Me._lblPathDISTANCE_14.Location = New System.Drawing.Point(8, 72)
        Me._lblPathDISTANCE_14.Name = "_lblPathDISTANCE_14"
        Me._lblPathDISTANCE_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPathDISTANCE_14.Size = New System.Drawing.Size(169, 23)
        Me._lblPathDISTANCE_14.TabIndex = 272
        Me._lblPathDISTANCE_14.Text = "Pfadlänge"
        Me._lblPathDISTANCE_14.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._lblPathDISTANCEUnit_14.BackColor = System.Drawing.SystemColors.Control
        Me._lblPathDISTANCEUnit_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPathDISTANCEUnit_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblPathDISTANCEUnit_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathDISTANCEUnit.SetIndex(Me._lblPathDISTANCEUnit_14, CType(14, Short))
        Me._lblPathDISTANCEUnit_14.Location = New System.Drawing.Point(304, 72)
        Me._lblPathDISTANCEUnit_14.Name = "_lblPathDISTANCEUnit_14"
        Me._lblPathDISTANCEUnit_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPathDISTANCEUnit_14.Size = New System.Drawing.Size(65, 24)
        Me._lblPathDISTANCEUnit_14.TabIndex = 271
        Me._lblPathDISTANCEUnit_14.Text = "m"
        Me._lblPathANGLE_14.BackColor = System.Drawing.SystemColors.Control
        Me._lblPathANGLE_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPathANGLE_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblPathANGLE_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathANGLE.SetIndex(Me._lblPathANGLE_14, CType(14, Short))
        Me._lblPathANGLE_14.Location = New System.Drawing.Point(8, 96)
        Me._lblPathANGLE_14.Name = "_lblPathANGLE_14"
        Me._lblPathANGLE_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPathANGLE_14.Size = New System.Drawing.Size(169, 23)
        Me._lblPathANGLE_14.TabIndex = 270
        Me._lblPathANGLE_14.Text = "Pfadwinkel"
        Me._lblPathANGLE_14.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._lblPathANGLEUnit_14.BackColor = System.Drawing.SystemColors.Control
        Me._lblPathANGLEUnit_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPathANGLEUnit_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblPathANGLEUnit_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathANGLEUnit.SetIndex(Me._lblPathANGLEUnit_14, CType(14, Short))
        Me._lblPathANGLEUnit_14.Location = New System.Drawing.Point(304, 96)
        Me._lblPathANGLEUnit_14.Name = "_lblPathANGLEUnit_14"
        Me._lblPathANGLEUnit_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPathANGLEUnit_14.Size = New System.Drawing.Size(65, 24)
        Me._lblPathANGLEUnit_14.TabIndex = 269
        Me._lblPathANGLEUnit_14.Text = "° (Grad)"
        Me._lblPathINVERS_14.BackColor = System.Drawing.SystemColors.Control
        Me._lblPathINVERS_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPathINVERS_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblPathINVERS_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathINVERS.SetIndex(Me._lblPathINVERS_14, CType(14, Short))
        Me._lblPathINVERS_14.Location = New System.Drawing.Point(8, 120)
        Me._lblPathINVERS_14.Name = "_lblPathINVERS_14"
        Me._lblPathINVERS_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPathINVERS_14.Size = New System.Drawing.Size(169, 23)
        Me._lblPathINVERS_14.TabIndex = 268
        Me._lblPathINVERS_14.Text = "Pfad invertieren"
        Me._lblPathINVERS_14.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._lblPathDT_OFFSET_NS_14.BackColor = System.Drawing.SystemColors.Control
        Me._lblPathDT_OFFSET_NS_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPathDT_OFFSET_NS_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblPathDT_OFFSET_NS_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathDT_OFFSET_NS.SetIndex(Me._lblPathDT_OFFSET_NS_14, CType(14, Short))
        Me._lblPathDT_OFFSET_NS_14.Location = New System.Drawing.Point(8, 144)
        Me._lblPathDT_OFFSET_NS_14.Name = "_lblPathDT_OFFSET_NS_14"
        Me._lblPathDT_OFFSET_NS_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPathDT_OFFSET_NS_14.Size = New System.Drawing.Size(169, 23)
        Me._lblPathDT_OFFSET_NS_14.TabIndex = 267
        Me._lblPathDT_OFFSET_NS_14.Text = "Nullpunkt Offset"
        Me._lblPathDT_OFFSET_NS_14.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._lblPathDT_OFFSET_NSUnit_14.BackColor = System.Drawing.SystemColors.Control
        Me._lblPathDT_OFFSET_NSUnit_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPathDT_OFFSET_NSUnit_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblPathDT_OFFSET_NSUnit_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathDT_OFFSET_NSUnit.SetIndex(Me._lblPathDT_OFFSET_NSUnit_14, CType(14, Short))
        Me._lblPathDT_OFFSET_NSUnit_14.Location = New System.Drawing.Point(304, 144)
        Me._lblPathDT_OFFSET_NSUnit_14.Name = "_lblPathDT_OFFSET_NSUnit_14"
        Me._lblPathDT_OFFSET_NSUnit_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPathDT_OFFSET_NSUnit_14.Size = New System.Drawing.Size(65, 24)
        Me._lblPathDT_OFFSET_NSUnit_14.TabIndex = 266
        Me._lblPathDT_OFFSET_NSUnit_14.Text = "nsek"
        Me._imgExpertSettings_14.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgExpertSettings.SetIndex(Me._imgExpertSettings_14, CType(14, Short))
        Me._imgExpertSettings_14.Location = New System.Drawing.Point(440, 192)
        Me._imgExpertSettings_14.Name = "_imgExpertSettings_14"
        Me._imgExpertSettings_14.Size = New System.Drawing.Size(41, 33)
        Me._imgExpertSettings_14.TabIndex = 353
        Me._imgExpertSettings_14.TabStop = False
        Me._lblSensorType_14.BackColor = System.Drawing.SystemColors.Control
        Me._lblSensorType_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblSensorType_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblSensorType_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSensorType.SetIndex(Me._lblSensorType_14, CType(14, Short))
        Me._lblSensorType_14.Location = New System.Drawing.Point(8, 24)
        Me._lblSensorType_14.Name = "_lblSensorType_14"
        Me._lblSensorType_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblSensorType_14.Size = New System.Drawing.Size(169, 17)
        Me._lblSensorType_14.TabIndex = 265
        Me._lblSensorType_14.Text = "Sensortyp"
        Me._lblSensorType_14.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._tabSwitchPaths_TabPage15.Controls.Add(Me._fraPathSettings_15)
        Me._tabSwitchPaths_TabPage15.Location = New System.Drawing.Point(4, 54)
        Me._tabSwitchPaths_TabPage15.Name = "_tabSwitchPaths_TabPage15"
        Me._tabSwitchPaths_TabPage15.Size = New System.Drawing.Size(511, 243)
        Me._tabSwitchPaths_TabPage15.TabIndex = 15
        Me._tabSwitchPaths_TabPage15.Text = "Tab 15"
        Me._fraPathSettings_15.BackColor = System.Drawing.SystemColors.Control
        Me._fraPathSettings_15.Controls.Add(Me._txtPathRATIO_15)
        Me._fraPathSettings_15.Controls.Add(Me._txtPathWEIGHT_15)
        Me._fraPathSettings_15.Controls.Add(Me._txtPathLEVEL_15)
        Me._fraPathSettings_15.Controls.Add(Me._txtPathDISTANCE_15)
        Me._fraPathSettings_15.Controls.Add(Me._txtPathANGLE_15)
        Me._fraPathSettings_15.Controls.Add(Me._chkPathINVERS_15)
        Me._fraPathSettings_15.Controls.Add(Me._txtPathDT_OFFSET_NS_15)
        Me._fraPathSettings_15.Controls.Add(Me._cmdExpertSettings_15)
        Me._fraPathSettings_15.Controls.Add(Me._cmbSensorType_15)
        Me._fraPathSettings_15.Controls.Add(Me._lblPathRATIO_15)
        Me._fraPathSettings_15.Controls.Add(Me._lblPathWEIGHT_15)
        Me._fraPathSettings_15.Controls.Add(Me._lblPathLEVEL_15)
        Me._fraPathSettings_15.Controls.Add(Me._lblPathLEVELUnit_15)
        Me._fraPathSettings_15.Controls.Add(Me._lblPathDISTANCE_15)
        Me._fraPathSettings_15.Controls.Add(Me._lblPathDISTANCEUnit_15)
        Me._fraPathSettings_15.Controls.Add(Me._lblPathANGLE_15)
        Me._fraPathSettings_15.Controls.Add(Me._lblPathANGLEUnit_15)
        Me._fraPathSettings_15.Controls.Add(Me._lblPathINVERS_15)
        Me._fraPathSettings_15.Controls.Add(Me._lblPathDT_OFFSET_NS_15)
        Me._fraPathSettings_15.Controls.Add(Me._lblPathDT_OFFSET_NSUnit_15)
        Me._fraPathSettings_15.Controls.Add(Me._imgExpertSettings_15)
        Me._fraPathSettings_15.Controls.Add(Me._lblSensorType_15)
        Me._fraPathSettings_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fraPathSettings_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraPathSettings.SetIndex(Me._fraPathSettings_15, CType(15, Short))
        Me._fraPathSettings_15.Location = New System.Drawing.Point(8, 48)
        Me._fraPathSettings_15.Name = "_fraPathSettings_15"
        Me._fraPathSettings_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraPathSettings_15.Size = New System.Drawing.Size(481, 225)
        Me._fraPathSettings_15.TabIndex = 275
        Me._fraPathSettings_15.TabStop = False
        Me._fraPathSettings_15.Text = "Pfad definieren"
        Me._txtPathRATIO_15.AcceptsReturn = True
        Me._txtPathRATIO_15.BackColor = System.Drawing.SystemColors.Window
        Me._txtPathRATIO_15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtPathRATIO_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtPathRATIO_15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPathRATIO.SetIndex(Me._txtPathRATIO_15, CType(15, Short))
        Me._txtPathRATIO_15.Location = New System.Drawing.Point(184, 192)
        Me._txtPathRATIO_15.MaxLength = 0
        Me._txtPathRATIO_15.Name = "_txtPathRATIO_15"
        Me._txtPathRATIO_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtPathRATIO_15.Size = New System.Drawing.Size(113, 23)
        Me._txtPathRATIO_15.TabIndex = 355
        Me._txtPathRATIO_15.Text = "1.0"
        Me._txtPathWEIGHT_15.AcceptsReturn = True
        Me._txtPathWEIGHT_15.BackColor = System.Drawing.SystemColors.Window
        Me._txtPathWEIGHT_15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtPathWEIGHT_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtPathWEIGHT_15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPathWEIGHT.SetIndex(Me._txtPathWEIGHT_15, CType(15, Short))
        Me._txtPathWEIGHT_15.Location = New System.Drawing.Point(184, 168)
        Me._txtPathWEIGHT_15.MaxLength = 0
        Me._txtPathWEIGHT_15.Name = "_txtPathWEIGHT_15"
        Me._txtPathWEIGHT_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtPathWEIGHT_15.Size = New System.Drawing.Size(113, 23)
        Me._txtPathWEIGHT_15.TabIndex = 353
        Me._txtPathWEIGHT_15.Text = "1.0"
        Me._txtPathLEVEL_15.AcceptsReturn = True
        Me._txtPathLEVEL_15.BackColor = System.Drawing.SystemColors.Window
        Me._txtPathLEVEL_15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtPathLEVEL_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtPathLEVEL_15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPathLEVEL.SetIndex(Me._txtPathLEVEL_15, CType(15, Short))
        Me._txtPathLEVEL_15.Location = New System.Drawing.Point(184, 48)
        Me._txtPathLEVEL_15.MaxLength = 0
        Me._txtPathLEVEL_15.Name = "_txtPathLEVEL_15"
    End Sub
#End Region
End Class
