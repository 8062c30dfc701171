Partial Class frmPathConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "

	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponentPart6()
		Me._cmdExpertSettings_10.TabIndex = 187
		Me._cmdExpertSettings_10.Text = "Experten - Einstellungen"
		Me._cmdExpertSettings_10.UseVisualStyleBackColor = False
		Me._cmbSensorType_10.BackColor = System.Drawing.SystemColors.Window
		Me._cmbSensorType_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmbSensorType_10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cmbSensorType_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmbSensorType_10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbSensorType.SetIndex(Me._cmbSensorType_10, CType(10, Short))
		Me._cmbSensorType_10.Location = New System.Drawing.Point(184, 24)
		Me._cmbSensorType_10.Name = "_cmbSensorType_10"
		Me._cmbSensorType_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmbSensorType_10.Size = New System.Drawing.Size(113, 24)
		Me._cmbSensorType_10.TabIndex = 186
		Me._lblPathRATIO_10.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathRATIO_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathRATIO_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathRATIO_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathRATIO.SetIndex(Me._lblPathRATIO_10, CType(10, Short))
		Me._lblPathRATIO_10.Location = New System.Drawing.Point(8, 192)
		Me._lblPathRATIO_10.Name = "_lblPathRATIO_10"
		Me._lblPathRATIO_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathRATIO_10.Size = New System.Drawing.Size(169, 23)
		Me._lblPathRATIO_10.TabIndex = 336
		Me._lblPathRATIO_10.Text = "Pfadverhältnis"
		Me._lblPathRATIO_10.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblPathWEIGHT_10.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathWEIGHT_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathWEIGHT_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathWEIGHT_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathWEIGHT.SetIndex(Me._lblPathWEIGHT_10, CType(10, Short))
		Me._lblPathWEIGHT_10.Location = New System.Drawing.Point(8, 168)
		Me._lblPathWEIGHT_10.Name = "_lblPathWEIGHT_10"
		Me._lblPathWEIGHT_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathWEIGHT_10.Size = New System.Drawing.Size(169, 23)
		Me._lblPathWEIGHT_10.TabIndex = 334
		Me._lblPathWEIGHT_10.Text = "Pfadgewichtung"
		Me._lblPathWEIGHT_10.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblPathLEVEL_10.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathLEVEL_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathLEVEL_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathLEVEL_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathLEVEL.SetIndex(Me._lblPathLEVEL_10, CType(10, Short))
		Me._lblPathLEVEL_10.Location = New System.Drawing.Point(8, 48)
		Me._lblPathLEVEL_10.Name = "_lblPathLEVEL_10"
		Me._lblPathLEVEL_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathLEVEL_10.Size = New System.Drawing.Size(169, 23)
		Me._lblPathLEVEL_10.TabIndex = 202
		Me._lblPathLEVEL_10.Text = "Installationshöhe"
		Me._lblPathLEVEL_10.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblPathLEVELUnit_10.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathLEVELUnit_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathLEVELUnit_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathLEVELUnit_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathLEVELUnit.SetIndex(Me._lblPathLEVELUnit_10, CType(10, Short))
		Me._lblPathLEVELUnit_10.Location = New System.Drawing.Point(304, 48)
		Me._lblPathLEVELUnit_10.Name = "_lblPathLEVELUnit_10"
		Me._lblPathLEVELUnit_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathLEVELUnit_10.Size = New System.Drawing.Size(65, 24)
		Me._lblPathLEVELUnit_10.TabIndex = 201
		Me._lblPathLEVELUnit_10.Text = "m"
		Me._lblPathDISTANCE_10.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathDISTANCE_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathDISTANCE_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathDISTANCE_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathDISTANCE.SetIndex(Me._lblPathDISTANCE_10, CType(10, Short))
		Me._lblPathDISTANCE_10.Location = New System.Drawing.Point(8, 72)
		Me._lblPathDISTANCE_10.Name = "_lblPathDISTANCE_10"
		Me._lblPathDISTANCE_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathDISTANCE_10.Size = New System.Drawing.Size(169, 23)
		Me._lblPathDISTANCE_10.TabIndex = 200
		Me._lblPathDISTANCE_10.Text = "Pfadlänge"
		Me._lblPathDISTANCE_10.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblPathDISTANCEUnit_10.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathDISTANCEUnit_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathDISTANCEUnit_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathDISTANCEUnit_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathDISTANCEUnit.SetIndex(Me._lblPathDISTANCEUnit_10, CType(10, Short))
		Me._lblPathDISTANCEUnit_10.Location = New System.Drawing.Point(304, 72)
		Me._lblPathDISTANCEUnit_10.Name = "_lblPathDISTANCEUnit_10"
		Me._lblPathDISTANCEUnit_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathDISTANCEUnit_10.Size = New System.Drawing.Size(65, 24)
		Me._lblPathDISTANCEUnit_10.TabIndex = 199
		Me._lblPathDISTANCEUnit_10.Text = "m"
		Me._lblPathANGLE_10.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathANGLE_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathANGLE_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathANGLE_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathANGLE.SetIndex(Me._lblPathANGLE_10, CType(10, Short))
		Me._lblPathANGLE_10.Location = New System.Drawing.Point(8, 96)
		Me._lblPathANGLE_10.Name = "_lblPathANGLE_10"
		Me._lblPathANGLE_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathANGLE_10.Size = New System.Drawing.Size(169, 23)
		Me._lblPathANGLE_10.TabIndex = 198
		Me._lblPathANGLE_10.Text = "Pfadwinkel"
		Me._lblPathANGLE_10.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblPathANGLEUnit_10.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathANGLEUnit_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathANGLEUnit_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathANGLEUnit_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathANGLEUnit.SetIndex(Me._lblPathANGLEUnit_10, CType(10, Short))
		Me._lblPathANGLEUnit_10.Location = New System.Drawing.Point(304, 96)
		Me._lblPathANGLEUnit_10.Name = "_lblPathANGLEUnit_10"
		Me._lblPathANGLEUnit_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathANGLEUnit_10.Size = New System.Drawing.Size(65, 24)
		Me._lblPathANGLEUnit_10.TabIndex = 197
		Me._lblPathANGLEUnit_10.Text = "° (Grad)"
		Me._lblPathINVERS_10.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathINVERS_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathINVERS_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathINVERS_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathINVERS.SetIndex(Me._lblPathINVERS_10, CType(10, Short))
		Me._lblPathINVERS_10.Location = New System.Drawing.Point(8, 120)
		Me._lblPathINVERS_10.Name = "_lblPathINVERS_10"
		Me._lblPathINVERS_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathINVERS_10.Size = New System.Drawing.Size(169, 23)
		Me._lblPathINVERS_10.TabIndex = 196
		Me._lblPathINVERS_10.Text = "Pfad invertieren"
		Me._lblPathINVERS_10.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblPathDT_OFFSET_NS_10.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathDT_OFFSET_NS_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathDT_OFFSET_NS_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathDT_OFFSET_NS_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathDT_OFFSET_NS.SetIndex(Me._lblPathDT_OFFSET_NS_10, CType(10, Short))
		Me._lblPathDT_OFFSET_NS_10.Location = New System.Drawing.Point(8, 144)
		Me._lblPathDT_OFFSET_NS_10.Name = "_lblPathDT_OFFSET_NS_10"
		Me._lblPathDT_OFFSET_NS_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathDT_OFFSET_NS_10.Size = New System.Drawing.Size(169, 23)
		Me._lblPathDT_OFFSET_NS_10.TabIndex = 195
		Me._lblPathDT_OFFSET_NS_10.Text = "Nullpunkt Offset"
		Me._lblPathDT_OFFSET_NS_10.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblPathDT_OFFSET_NSUnit_10.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathDT_OFFSET_NSUnit_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathDT_OFFSET_NSUnit_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathDT_OFFSET_NSUnit_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathDT_OFFSET_NSUnit.SetIndex(Me._lblPathDT_OFFSET_NSUnit_10, CType(10, Short))
		Me._lblPathDT_OFFSET_NSUnit_10.Location = New System.Drawing.Point(304, 144)
		Me._lblPathDT_OFFSET_NSUnit_10.Name = "_lblPathDT_OFFSET_NSUnit_10"
		Me._lblPathDT_OFFSET_NSUnit_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathDT_OFFSET_NSUnit_10.Size = New System.Drawing.Size(65, 24)
		Me._lblPathDT_OFFSET_NSUnit_10.TabIndex = 194
		Me._lblPathDT_OFFSET_NSUnit_10.Text = "nsek"
		Me._imgExpertSettings_10.Cursor = System.Windows.Forms.Cursors.Default
		Me.imgExpertSettings.SetIndex(Me._imgExpertSettings_10, CType(10, Short))
		Me._imgExpertSettings_10.Location = New System.Drawing.Point(440, 192)
		Me._imgExpertSettings_10.Name = "_imgExpertSettings_10"
		Me._imgExpertSettings_10.Size = New System.Drawing.Size(41, 33)
		Me._imgExpertSettings_10.TabIndex = 337
		Me._imgExpertSettings_10.TabStop = False
		Me._lblSensorType_10.BackColor = System.Drawing.SystemColors.Control
		Me._lblSensorType_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSensorType_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSensorType_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSensorType.SetIndex(Me._lblSensorType_10, CType(10, Short))
		Me._lblSensorType_10.Location = New System.Drawing.Point(8, 24)
		Me._lblSensorType_10.Name = "_lblSensorType_10"
		Me._lblSensorType_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSensorType_10.Size = New System.Drawing.Size(169, 17)
		Me._lblSensorType_10.TabIndex = 193
		Me._lblSensorType_10.Text = "Sensortyp"
		Me._lblSensorType_10.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._tabSwitchPaths_TabPage11.Controls.Add(Me._fraPathSettings_11)
		Me._tabSwitchPaths_TabPage11.Location = New System.Drawing.Point(4, 54)
		Me._tabSwitchPaths_TabPage11.Name = "_tabSwitchPaths_TabPage11"
		Me._tabSwitchPaths_TabPage11.Size = New System.Drawing.Size(511, 243)
		Me._tabSwitchPaths_TabPage11.TabIndex = 11
		Me._tabSwitchPaths_TabPage11.Text = "Tab 11"
		Me._fraPathSettings_11.BackColor = System.Drawing.SystemColors.Control
		Me._fraPathSettings_11.Controls.Add(Me._txtPathRATIO_11)
		Me._fraPathSettings_11.Controls.Add(Me._txtPathWEIGHT_11)
		Me._fraPathSettings_11.Controls.Add(Me._txtPathLEVEL_11)
		Me._fraPathSettings_11.Controls.Add(Me._txtPathDISTANCE_11)
		Me._fraPathSettings_11.Controls.Add(Me._txtPathANGLE_11)
		Me._fraPathSettings_11.Controls.Add(Me._chkPathINVERS_11)
		Me._fraPathSettings_11.Controls.Add(Me._txtPathDT_OFFSET_NS_11)
		Me._fraPathSettings_11.Controls.Add(Me._cmdExpertSettings_11)
		Me._fraPathSettings_11.Controls.Add(Me._cmbSensorType_11)
		Me._fraPathSettings_11.Controls.Add(Me._lblPathRATIO_11)
		Me._fraPathSettings_11.Controls.Add(Me._lblPathWEIGHT_11)
		Me._fraPathSettings_11.Controls.Add(Me._lblPathLEVEL_11)
		Me._fraPathSettings_11.Controls.Add(Me._lblPathLEVELUnit_11)
		Me._fraPathSettings_11.Controls.Add(Me._lblPathDISTANCE_11)
		Me._fraPathSettings_11.Controls.Add(Me._lblPathDISTANCEUnit_11)
		Me._fraPathSettings_11.Controls.Add(Me._lblPathANGLE_11)
		Me._fraPathSettings_11.Controls.Add(Me._lblPathANGLEUnit_11)
		Me._fraPathSettings_11.Controls.Add(Me._lblPathINVERS_11)
		Me._fraPathSettings_11.Controls.Add(Me._lblPathDT_OFFSET_NS_11)
		Me._fraPathSettings_11.Controls.Add(Me._lblPathDT_OFFSET_NSUnit_11)
		Me._fraPathSettings_11.Controls.Add(Me._imgExpertSettings_11)
		Me._fraPathSettings_11.Controls.Add(Me._lblSensorType_11)
		Me._fraPathSettings_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraPathSettings_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraPathSettings.SetIndex(Me._fraPathSettings_11, CType(11, Short))
		Me._fraPathSettings_11.Location = New System.Drawing.Point(8, 48)
		Me._fraPathSettings_11.Name = "_fraPathSettings_11"
		Me._fraPathSettings_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraPathSettings_11.Size = New System.Drawing.Size(481, 225)
		Me._fraPathSettings_11.TabIndex = 203
		Me._fraPathSettings_11.TabStop = False
		Me._fraPathSettings_11.Text = "Pfad definieren"
		Me._txtPathRATIO_11.AcceptsReturn = True
		Me._txtPathRATIO_11.BackColor = System.Drawing.SystemColors.Window
		Me._txtPathRATIO_11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPathRATIO_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPathRATIO_11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPathRATIO.SetIndex(Me._txtPathRATIO_11, CType(11, Short))
		Me._txtPathRATIO_11.Location = New System.Drawing.Point(184, 192)
		Me._txtPathRATIO_11.MaxLength = 0
		Me._txtPathRATIO_11.Name = "_txtPathRATIO_11"
		Me._txtPathRATIO_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPathRATIO_11.Size = New System.Drawing.Size(113, 23)
		Me._txtPathRATIO_11.TabIndex = 339
		Me._txtPathRATIO_11.Text = "1.0"
		Me._txtPathWEIGHT_11.AcceptsReturn = True
		Me._txtPathWEIGHT_11.BackColor = System.Drawing.SystemColors.Window
		Me._txtPathWEIGHT_11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPathWEIGHT_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPathWEIGHT_11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPathWEIGHT.SetIndex(Me._txtPathWEIGHT_11, CType(11, Short))
		Me._txtPathWEIGHT_11.Location = New System.Drawing.Point(184, 168)
		Me._txtPathWEIGHT_11.MaxLength = 0
		Me._txtPathWEIGHT_11.Name = "_txtPathWEIGHT_11"
		Me._txtPathWEIGHT_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPathWEIGHT_11.Size = New System.Drawing.Size(113, 23)
		Me._txtPathWEIGHT_11.TabIndex = 337
		Me._txtPathWEIGHT_11.Text = "1.0"
		Me._txtPathLEVEL_11.AcceptsReturn = True
		Me._txtPathLEVEL_11.BackColor = System.Drawing.SystemColors.Window
		Me._txtPathLEVEL_11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPathLEVEL_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPathLEVEL_11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPathLEVEL.SetIndex(Me._txtPathLEVEL_11, CType(11, Short))
		Me._txtPathLEVEL_11.Location = New System.Drawing.Point(184, 48)
		Me._txtPathLEVEL_11.MaxLength = 0
		Me._txtPathLEVEL_11.Name = "_txtPathLEVEL_11"
		Me._txtPathLEVEL_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPathLEVEL_11.Size = New System.Drawing.Size(113, 23)
		Me._txtPathLEVEL_11.TabIndex = 210
		Me._txtPathLEVEL_11.Text = "0"
		Me._txtPathDISTANCE_11.AcceptsReturn = True
		Me._txtPathDISTANCE_11.BackColor = System.Drawing.SystemColors.Window
		Me._txtPathDISTANCE_11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPathDISTANCE_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPathDISTANCE_11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPathDISTANCE.SetIndex(Me._txtPathDISTANCE_11, CType(11, Short))
		Me._txtPathDISTANCE_11.Location = New System.Drawing.Point(184, 72)
		Me._txtPathDISTANCE_11.MaxLength = 0
		Me._txtPathDISTANCE_11.Name = "_txtPathDISTANCE_11"
		Me._txtPathDISTANCE_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPathDISTANCE_11.Size = New System.Drawing.Size(113, 23)
		Me._txtPathDISTANCE_11.TabIndex = 209
		Me._txtPathDISTANCE_11.Text = "0"
		Me._txtPathANGLE_11.AcceptsReturn = True
		Me._txtPathANGLE_11.BackColor = System.Drawing.SystemColors.Window
		Me._txtPathANGLE_11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPathANGLE_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPathANGLE_11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPathANGLE.SetIndex(Me._txtPathANGLE_11, CType(11, Short))
		Me._txtPathANGLE_11.Location = New System.Drawing.Point(184, 96)
		Me._txtPathANGLE_11.MaxLength = 0
		Me._txtPathANGLE_11.Name = "_txtPathANGLE_11"
		Me._txtPathANGLE_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPathANGLE_11.Size = New System.Drawing.Size(113, 23)
		Me._txtPathANGLE_11.TabIndex = 208
		Me._txtPathANGLE_11.Text = "45"
		Me._chkPathINVERS_11.BackColor = System.Drawing.SystemColors.Control
		Me._chkPathINVERS_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPathINVERS_11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPathINVERS_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPathINVERS.SetIndex(Me._chkPathINVERS_11, CType(11, Short))
		Me._chkPathINVERS_11.Location = New System.Drawing.Point(184, 120)
		Me._chkPathINVERS_11.Name = "_chkPathINVERS_11"
		Me._chkPathINVERS_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPathINVERS_11.Size = New System.Drawing.Size(17, 17)
		Me._chkPathINVERS_11.TabIndex = 207
		Me._chkPathINVERS_11.UseVisualStyleBackColor = False
		Me._txtPathDT_OFFSET_NS_11.AcceptsReturn = True
		Me._txtPathDT_OFFSET_NS_11.BackColor = System.Drawing.SystemColors.Window
		Me._txtPathDT_OFFSET_NS_11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPathDT_OFFSET_NS_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPathDT_OFFSET_NS_11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPathDT_OFFSET_NS.SetIndex(Me._txtPathDT_OFFSET_NS_11, CType(11, Short))
		Me._txtPathDT_OFFSET_NS_11.Location = New System.Drawing.Point(184, 144)
		Me._txtPathDT_OFFSET_NS_11.MaxLength = 0
		Me._txtPathDT_OFFSET_NS_11.Name = "_txtPathDT_OFFSET_NS_11"
		Me._txtPathDT_OFFSET_NS_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPathDT_OFFSET_NS_11.Size = New System.Drawing.Size(113, 23)
		Me._txtPathDT_OFFSET_NS_11.TabIndex = 206
		Me._txtPathDT_OFFSET_NS_11.Text = "0"
		Me._cmdExpertSettings_11.BackColor = System.Drawing.SystemColors.Control
		Me._cmdExpertSettings_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdExpertSettings_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdExpertSettings_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdExpertSettings.SetIndex(Me._cmdExpertSettings_11, CType(11, Short))
		Me._cmdExpertSettings_11.Location = New System.Drawing.Point(376, 16)
		Me._cmdExpertSettings_11.Name = "_cmdExpertSettings_11"
		Me._cmdExpertSettings_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdExpertSettings_11.Size = New System.Drawing.Size(97, 41)
		Me._cmdExpertSettings_11.TabIndex = 205
		Me._cmdExpertSettings_11.Text = "Experten - Einstellungen"
		Me._cmdExpertSettings_11.UseVisualStyleBackColor = False
		Me._cmbSensorType_11.BackColor = System.Drawing.SystemColors.Window
		Me._cmbSensorType_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmbSensorType_11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cmbSensorType_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmbSensorType_11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbSensorType.SetIndex(Me._cmbSensorType_11, CType(11, Short))
		Me._cmbSensorType_11.Location = New System.Drawing.Point(184, 24)
		Me._cmbSensorType_11.Name = "_cmbSensorType_11"
		Me._cmbSensorType_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmbSensorType_11.Size = New System.Drawing.Size(113, 24)
		Me._cmbSensorType_11.TabIndex = 204
		Me._lblPathRATIO_11.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathRATIO_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathRATIO_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathRATIO_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathRATIO.SetIndex(Me._lblPathRATIO_11, CType(11, Short))
		Me._lblPathRATIO_11.Location = New System.Drawing.Point(8, 192)
		Me._lblPathRATIO_11.Name = "_lblPathRATIO_11"
		Me._lblPathRATIO_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathRATIO_11.Size = New System.Drawing.Size(169, 23)
		Me._lblPathRATIO_11.TabIndex = 340
		Me._lblPathRATIO_11.Text = "Pfadverhältnis"
		Me._lblPathRATIO_11.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblPathWEIGHT_11.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathWEIGHT_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathWEIGHT_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathWEIGHT_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathWEIGHT.SetIndex(Me._lblPathWEIGHT_11, CType(11, Short))
		Me._lblPathWEIGHT_11.Location = New System.Drawing.Point(8, 168)
		Me._lblPathWEIGHT_11.Name = "_lblPathWEIGHT_11"
		Me._lblPathWEIGHT_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathWEIGHT_11.Size = New System.Drawing.Size(169, 23)
		Me._lblPathWEIGHT_11.TabIndex = 338
		Me._lblPathWEIGHT_11.Text = "Pfadgewichtung"
		Me._lblPathWEIGHT_11.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblPathLEVEL_11.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathLEVEL_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathLEVEL_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathLEVEL_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathLEVEL.SetIndex(Me._lblPathLEVEL_11, CType(11, Short))
		Me._lblPathLEVEL_11.Location = New System.Drawing.Point(8, 48)
		Me._lblPathLEVEL_11.Name = "_lblPathLEVEL_11"
		Me._lblPathLEVEL_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathLEVEL_11.Size = New System.Drawing.Size(169, 23)
		Me._lblPathLEVEL_11.TabIndex = 220
		Me._lblPathLEVEL_11.Text = "Installationshöhe"
		Me._lblPathLEVEL_11.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblPathLEVELUnit_11.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathLEVELUnit_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathLEVELUnit_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathLEVELUnit_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathLEVELUnit.SetIndex(Me._lblPathLEVELUnit_11, CType(11, Short))
		Me._lblPathLEVELUnit_11.Location = New System.Drawing.Point(304, 48)
		Me._lblPathLEVELUnit_11.Name = "_lblPathLEVELUnit_11"
		Me._lblPathLEVELUnit_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathLEVELUnit_11.Size = New System.Drawing.Size(65, 24)
		Me._lblPathLEVELUnit_11.TabIndex = 219
		Me._lblPathLEVELUnit_11.Text = "m"
		Me._lblPathDISTANCE_11.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathDISTANCE_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathDISTANCE_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathDISTANCE_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathDISTANCE.SetIndex(Me._lblPathDISTANCE_11, CType(11, Short))
		Me._lblPathDISTANCE_11.Location = New System.Drawing.Point(8, 72)
		Me._lblPathDISTANCE_11.Name = "_lblPathDISTANCE_11"
		Me._lblPathDISTANCE_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathDISTANCE_11.Size = New System.Drawing.Size(169, 23)
		Me._lblPathDISTANCE_11.TabIndex = 218
		Me._lblPathDISTANCE_11.Text = "Pfadlänge"
		Me._lblPathDISTANCE_11.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblPathDISTANCEUnit_11.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathDISTANCEUnit_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathDISTANCEUnit_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathDISTANCEUnit_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathDISTANCEUnit.SetIndex(Me._lblPathDISTANCEUnit_11, CType(11, Short))
		Me._lblPathDISTANCEUnit_11.Location = New System.Drawing.Point(304, 72)
		Me._lblPathDISTANCEUnit_11.Name = "_lblPathDISTANCEUnit_11"
		Me._lblPathDISTANCEUnit_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathDISTANCEUnit_11.Size = New System.Drawing.Size(65, 24)
		Me._lblPathDISTANCEUnit_11.TabIndex = 217
		Me._lblPathDISTANCEUnit_11.Text = "m"
		Me._lblPathANGLE_11.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathANGLE_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathANGLE_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathANGLE_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathANGLE.SetIndex(Me._lblPathANGLE_11, CType(11, Short))
		Me._lblPathANGLE_11.Location = New System.Drawing.Point(8, 96)
		Me._lblPathANGLE_11.Name = "_lblPathANGLE_11"
		Me._lblPathANGLE_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathANGLE_11.Size = New System.Drawing.Size(169, 23)
		Me._lblPathANGLE_11.TabIndex = 216
		Me._lblPathANGLE_11.Text = "Pfadwinkel"
		Me._lblPathANGLE_11.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblPathANGLEUnit_11.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathANGLEUnit_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathANGLEUnit_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathANGLEUnit_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathANGLEUnit.SetIndex(Me._lblPathANGLEUnit_11, CType(11, Short))
		Me._lblPathANGLEUnit_11.Location = New System.Drawing.Point(304, 96)
		Me._lblPathANGLEUnit_11.Name = "_lblPathANGLEUnit_11"
		Me._lblPathANGLEUnit_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathANGLEUnit_11.Size = New System.Drawing.Size(65, 24)
		Me._lblPathANGLEUnit_11.TabIndex = 215
		Me._lblPathANGLEUnit_11.Text = "° (Grad)"
		Me._lblPathINVERS_11.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathINVERS_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathINVERS_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathINVERS_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathINVERS.SetIndex(Me._lblPathINVERS_11, CType(11, Short))
		Me._lblPathINVERS_11.Location = New System.Drawing.Point(8, 120)
		Me._lblPathINVERS_11.Name = "_lblPathINVERS_11"
		Me._lblPathINVERS_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathINVERS_11.Size = New System.Drawing.Size(169, 23)
		Me._lblPathINVERS_11.TabIndex = 214
		Me._lblPathINVERS_11.Text = "Pfad invertieren"
		Me._lblPathINVERS_11.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblPathDT_OFFSET_NS_11.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathDT_OFFSET_NS_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathDT_OFFSET_NS_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathDT_OFFSET_NS_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathDT_OFFSET_NS.SetIndex(Me._lblPathDT_OFFSET_NS_11, CType(11, Short))
		Me._lblPathDT_OFFSET_NS_11.Location = New System.Drawing.Point(8, 144)
		Me._lblPathDT_OFFSET_NS_11.Name = "_lblPathDT_OFFSET_NS_11"
		Me._lblPathDT_OFFSET_NS_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathDT_OFFSET_NS_11.Size = New System.Drawing.Size(169, 23)
		Me._lblPathDT_OFFSET_NS_11.TabIndex = 213
		Me._lblPathDT_OFFSET_NS_11.Text = "Nullpunkt Offset"
		Me._lblPathDT_OFFSET_NS_11.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblPathDT_OFFSET_NSUnit_11.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathDT_OFFSET_NSUnit_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathDT_OFFSET_NSUnit_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathDT_OFFSET_NSUnit_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathDT_OFFSET_NSUnit.SetIndex(Me._lblPathDT_OFFSET_NSUnit_11, CType(11, Short))
		Me._lblPathDT_OFFSET_NSUnit_11.Location = New System.Drawing.Point(304, 144)
		Me._lblPathDT_OFFSET_NSUnit_11.Name = "_lblPathDT_OFFSET_NSUnit_11"
		Me._lblPathDT_OFFSET_NSUnit_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathDT_OFFSET_NSUnit_11.Size = New System.Drawing.Size(65, 24)
		Me._lblPathDT_OFFSET_NSUnit_11.TabIndex = 212
		Me._lblPathDT_OFFSET_NSUnit_11.Text = "nsek"
		Me._imgExpertSettings_11.Cursor = System.Windows.Forms.Cursors.Default
		Me.imgExpertSettings.SetIndex(Me._imgExpertSettings_11, CType(11, Short))
		Me._imgExpertSettings_11.Location = New System.Drawing.Point(440, 192)
		Me._imgExpertSettings_11.Name = "_imgExpertSettings_11"
		Me._imgExpertSettings_11.Size = New System.Drawing.Size(41, 33)
		Me._imgExpertSettings_11.TabIndex = 341
		Me._imgExpertSettings_11.TabStop = False
		Me._lblSensorType_11.BackColor = System.Drawing.SystemColors.Control
		Me._lblSensorType_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSensorType_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSensorType_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSensorType.SetIndex(Me._lblSensorType_11, CType(11, Short))
		Me._lblSensorType_11.Location = New System.Drawing.Point(8, 24)
		Me._lblSensorType_11.Name = "_lblSensorType_11"
		Me._lblSensorType_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSensorType_11.Size = New System.Drawing.Size(169, 17)
		Me._lblSensorType_11.TabIndex = 211
		Me._lblSensorType_11.Text = "Sensortyp"
		Me._lblSensorType_11.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._tabSwitchPaths_TabPage12.Controls.Add(Me._fraPathSettings_12)
		Me._tabSwitchPaths_TabPage12.Location = New System.Drawing.Point(4, 54)
		Me._tabSwitchPaths_TabPage12.Name = "_tabSwitchPaths_TabPage12"
		Me._tabSwitchPaths_TabPage12.Size = New System.Drawing.Size(511, 243)
		Me._tabSwitchPaths_TabPage12.TabIndex = 12
		Me._tabSwitchPaths_TabPage12.Text = "Tab 12"
		Me._fraPathSettings_12.BackColor = System.Drawing.SystemColors.Control
		Me._fraPathSettings_12.Controls.Add(Me._txtPathRATIO_12)
		Me._fraPathSettings_12.Controls.Add(Me._txtPathWEIGHT_12)
		Me._fraPathSettings_12.Controls.Add(Me._txtPathLEVEL_12)
		Me._fraPathSettings_12.Controls.Add(Me._txtPathDISTANCE_12)
		Me._fraPathSettings_12.Controls.Add(Me._txtPathANGLE_12)
		Me._fraPathSettings_12.Controls.Add(Me._chkPathINVERS_12)
		Me._fraPathSettings_12.Controls.Add(Me._txtPathDT_OFFSET_NS_12)
		Me._fraPathSettings_12.Controls.Add(Me._cmdExpertSettings_12)
		Me._fraPathSettings_12.Controls.Add(Me._cmbSensorType_12)
		Me._fraPathSettings_12.Controls.Add(Me._lblPathRATIO_12)
		Me._fraPathSettings_12.Controls.Add(Me._lblPathWEIGHT_12)
		Me._fraPathSettings_12.Controls.Add(Me._lblPathLEVEL_12)
		Me._fraPathSettings_12.Controls.Add(Me._lblPathLEVELUnit_12)
		Me._fraPathSettings_12.Controls.Add(Me._lblPathDISTANCE_12)
		Me._fraPathSettings_12.Controls.Add(Me._lblPathDISTANCEUnit_12)
		Me._fraPathSettings_12.Controls.Add(Me._lblPathANGLE_12)
		Me._fraPathSettings_12.Controls.Add(Me._lblPathANGLEUnit_12)
		Me._fraPathSettings_12.Controls.Add(Me._lblPathINVERS_12)
		Me._fraPathSettings_12.Controls.Add(Me._lblPathDT_OFFSET_NS_12)
		Me._fraPathSettings_12.Controls.Add(Me._lblPathDT_OFFSET_NSUnit_12)
		Me._fraPathSettings_12.Controls.Add(Me._imgExpertSettings_12)
		Me._fraPathSettings_12.Controls.Add(Me._lblSensorType_12)
		Me._fraPathSettings_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraPathSettings_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraPathSettings.SetIndex(Me._fraPathSettings_12, CType(12, Short))
		Me._fraPathSettings_12.Location = New System.Drawing.Point(8, 48)
		Me._fraPathSettings_12.Name = "_fraPathSettings_12"
		Me._fraPathSettings_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraPathSettings_12.Size = New System.Drawing.Size(481, 225)
		Me._fraPathSettings_12.TabIndex = 221
		Me._fraPathSettings_12.TabStop = False
		Me._fraPathSettings_12.Text = "Pfad definieren"
		Me._txtPathRATIO_12.AcceptsReturn = True
		Me._txtPathRATIO_12.BackColor = System.Drawing.SystemColors.Window
		Me._txtPathRATIO_12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPathRATIO_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPathRATIO_12.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPathRATIO.SetIndex(Me._txtPathRATIO_12, CType(12, Short))
		Me._txtPathRATIO_12.Location = New System.Drawing.Point(184, 192)
		Me._txtPathRATIO_12.MaxLength = 0
		Me._txtPathRATIO_12.Name = "_txtPathRATIO_12"
		Me._txtPathRATIO_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPathRATIO_12.Size = New System.Drawing.Size(113, 23)
		Me._txtPathRATIO_12.TabIndex = 343
		Me._txtPathRATIO_12.Text = "1.0"
		Me._txtPathWEIGHT_12.AcceptsReturn = True
		Me._txtPathWEIGHT_12.BackColor = System.Drawing.SystemColors.Window
		Me._txtPathWEIGHT_12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPathWEIGHT_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPathWEIGHT_12.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPathWEIGHT.SetIndex(Me._txtPathWEIGHT_12, CType(12, Short))
		Me._txtPathWEIGHT_12.Location = New System.Drawing.Point(184, 168)
		Me._txtPathWEIGHT_12.MaxLength = 0
		Me._txtPathWEIGHT_12.Name = "_txtPathWEIGHT_12"
		Me._txtPathWEIGHT_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPathWEIGHT_12.Size = New System.Drawing.Size(113, 23)
		Me._txtPathWEIGHT_12.TabIndex = 341
		Me._txtPathWEIGHT_12.Text = "1.0"
		Me._txtPathLEVEL_12.AcceptsReturn = True
		Me._txtPathLEVEL_12.BackColor = System.Drawing.SystemColors.Window
		Me._txtPathLEVEL_12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPathLEVEL_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPathLEVEL_12.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPathLEVEL.SetIndex(Me._txtPathLEVEL_12, CType(12, Short))
		Me._txtPathLEVEL_12.Location = New System.Drawing.Point(184, 48)
		Me._txtPathLEVEL_12.MaxLength = 0
		Me._txtPathLEVEL_12.Name = "_txtPathLEVEL_12"
		Me._txtPathLEVEL_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPathLEVEL_12.Size = New System.Drawing.Size(113, 23)
		Me._txtPathLEVEL_12.TabIndex = 228
		Me._txtPathLEVEL_12.Text = "0"
		Me._txtPathDISTANCE_12.AcceptsReturn = True
		Me._txtPathDISTANCE_12.BackColor = System.Drawing.SystemColors.Window
		Me._txtPathDISTANCE_12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPathDISTANCE_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPathDISTANCE_12.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPathDISTANCE.SetIndex(Me._txtPathDISTANCE_12, CType(12, Short))
		Me._txtPathDISTANCE_12.Location = New System.Drawing.Point(184, 72)
		Me._txtPathDISTANCE_12.MaxLength = 0
		Me._txtPathDISTANCE_12.Name = "_txtPathDISTANCE_12"
		Me._txtPathDISTANCE_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPathDISTANCE_12.Size = New System.Drawing.Size(113, 23)
		Me._txtPathDISTANCE_12.TabIndex = 227
		Me._txtPathDISTANCE_12.Text = "0"
		Me._txtPathANGLE_12.AcceptsReturn = True
		Me._txtPathANGLE_12.BackColor = System.Drawing.SystemColors.Window
		Me._txtPathANGLE_12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPathANGLE_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPathANGLE_12.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPathANGLE.SetIndex(Me._txtPathANGLE_12, CType(12, Short))
		Me._txtPathANGLE_12.Location = New System.Drawing.Point(184, 96)
		Me._txtPathANGLE_12.MaxLength = 0
		Me._txtPathANGLE_12.Name = "_txtPathANGLE_12"
		Me._txtPathANGLE_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPathANGLE_12.Size = New System.Drawing.Size(113, 23)
		Me._txtPathANGLE_12.TabIndex = 226
		Me._txtPathANGLE_12.Text = "45"
		Me._chkPathINVERS_12.BackColor = System.Drawing.SystemColors.Control
		Me._chkPathINVERS_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPathINVERS_12.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPathINVERS_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPathINVERS.SetIndex(Me._chkPathINVERS_12, CType(12, Short))
		Me._chkPathINVERS_12.Location = New System.Drawing.Point(184, 120)
		Me._chkPathINVERS_12.Name = "_chkPathINVERS_12"
		Me._chkPathINVERS_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPathINVERS_12.Size = New System.Drawing.Size(17, 17)
		Me._chkPathINVERS_12.TabIndex = 225
		Me._chkPathINVERS_12.UseVisualStyleBackColor = False
		Me._txtPathDT_OFFSET_NS_12.AcceptsReturn = True
		Me._txtPathDT_OFFSET_NS_12.BackColor = System.Drawing.SystemColors.Window
		Me._txtPathDT_OFFSET_NS_12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPathDT_OFFSET_NS_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPathDT_OFFSET_NS_12.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPathDT_OFFSET_NS.SetIndex(Me._txtPathDT_OFFSET_NS_12, CType(12, Short))
		Me._txtPathDT_OFFSET_NS_12.Location = New System.Drawing.Point(184, 144)
		Me._txtPathDT_OFFSET_NS_12.MaxLength = 0
		Me._txtPathDT_OFFSET_NS_12.Name = "_txtPathDT_OFFSET_NS_12"
		Me._txtPathDT_OFFSET_NS_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPathDT_OFFSET_NS_12.Size = New System.Drawing.Size(113, 23)
		Me._txtPathDT_OFFSET_NS_12.TabIndex = 224
		Me._txtPathDT_OFFSET_NS_12.Text = "0"
		Me._cmdExpertSettings_12.BackColor = System.Drawing.SystemColors.Control
		Me._cmdExpertSettings_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdExpertSettings_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdExpertSettings_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdExpertSettings.SetIndex(Me._cmdExpertSettings_12, CType(12, Short))
		Me._cmdExpertSettings_12.Location = New System.Drawing.Point(376, 16)
		Me._cmdExpertSettings_12.Name = "_cmdExpertSettings_12"
		Me._cmdExpertSettings_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdExpertSettings_12.Size = New System.Drawing.Size(97, 41)
		Me._cmdExpertSettings_12.TabIndex = 223
		Me._cmdExpertSettings_12.Text = "Experten - Einstellungen"
		Me._cmdExpertSettings_12.UseVisualStyleBackColor = False
		Me._cmbSensorType_12.BackColor = System.Drawing.SystemColors.Window
		Me._cmbSensorType_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmbSensorType_12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cmbSensorType_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmbSensorType_12.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbSensorType.SetIndex(Me._cmbSensorType_12, CType(12, Short))
		Me._cmbSensorType_12.Location = New System.Drawing.Point(184, 24)
		Me._cmbSensorType_12.Name = "_cmbSensorType_12"
		Me._cmbSensorType_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmbSensorType_12.Size = New System.Drawing.Size(113, 24)
		Me._cmbSensorType_12.TabIndex = 222
		Me._lblPathRATIO_12.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathRATIO_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathRATIO_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathRATIO_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathRATIO.SetIndex(Me._lblPathRATIO_12, CType(12, Short))
		Me._lblPathRATIO_12.Location = New System.Drawing.Point(8, 192)
		Me._lblPathRATIO_12.Name = "_lblPathRATIO_12"
		Me._lblPathRATIO_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathRATIO_12.Size = New System.Drawing.Size(169, 23)
		Me._lblPathRATIO_12.TabIndex = 344
		Me._lblPathRATIO_12.Text = "Pfadverhältnis"
		Me._lblPathRATIO_12.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblPathWEIGHT_12.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathWEIGHT_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathWEIGHT_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathWEIGHT_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathWEIGHT.SetIndex(Me._lblPathWEIGHT_12, CType(12, Short))
		Me._lblPathWEIGHT_12.Location = New System.Drawing.Point(8, 168)
		Me._lblPathWEIGHT_12.Name = "_lblPathWEIGHT_12"
		Me._lblPathWEIGHT_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathWEIGHT_12.Size = New System.Drawing.Size(169, 23)
		Me._lblPathWEIGHT_12.TabIndex = 342
		Me._lblPathWEIGHT_12.Text = "Pfadgewichtung"
		Me._lblPathWEIGHT_12.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblPathLEVEL_12.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathLEVEL_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathLEVEL_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathLEVEL_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathLEVEL.SetIndex(Me._lblPathLEVEL_12, CType(12, Short))
		Me._lblPathLEVEL_12.Location = New System.Drawing.Point(8, 48)
		Me._lblPathLEVEL_12.Name = "_lblPathLEVEL_12"
		Me._lblPathLEVEL_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathLEVEL_12.Size = New System.Drawing.Size(169, 23)
		Me._lblPathLEVEL_12.TabIndex = 238
		Me._lblPathLEVEL_12.Text = "Installationshöhe"
		Me._lblPathLEVEL_12.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblPathLEVELUnit_12.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathLEVELUnit_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathLEVELUnit_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathLEVELUnit_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathLEVELUnit.SetIndex(Me._lblPathLEVELUnit_12, CType(12, Short))
		Me._lblPathLEVELUnit_12.Location = New System.Drawing.Point(304, 48)
		Me._lblPathLEVELUnit_12.Name = "_lblPathLEVELUnit_12"
		Me._lblPathLEVELUnit_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathLEVELUnit_12.Size = New System.Drawing.Size(65, 24)
		Me._lblPathLEVELUnit_12.TabIndex = 237
		Me._lblPathLEVELUnit_12.Text = "m"
		Me._lblPathDISTANCE_12.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathDISTANCE_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathDISTANCE_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathDISTANCE_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathDISTANCE.SetIndex(Me._lblPathDISTANCE_12, CType(12, Short))
		Me._lblPathDISTANCE_12.Location = New System.Drawing.Point(8, 72)
		Me._lblPathDISTANCE_12.Name = "_lblPathDISTANCE_12"
		Me._lblPathDISTANCE_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathDISTANCE_12.Size = New System.Drawing.Size(169, 23)
		Me._lblPathDISTANCE_12.TabIndex = 236
		Me._lblPathDISTANCE_12.Text = "Pfadlänge"
		Me._lblPathDISTANCE_12.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblPathDISTANCEUnit_12.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathDISTANCEUnit_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathDISTANCEUnit_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathDISTANCEUnit_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathDISTANCEUnit.SetIndex(Me._lblPathDISTANCEUnit_12, CType(12, Short))
		Me._lblPathDISTANCEUnit_12.Location = New System.Drawing.Point(304, 72)
		Me._lblPathDISTANCEUnit_12.Name = "_lblPathDISTANCEUnit_12"
		Me._lblPathDISTANCEUnit_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathDISTANCEUnit_12.Size = New System.Drawing.Size(65, 24)
		Me._lblPathDISTANCEUnit_12.TabIndex = 235
		Me._lblPathDISTANCEUnit_12.Text = "m"
		Me._lblPathANGLE_12.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathANGLE_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathANGLE_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathANGLE_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathANGLE.SetIndex(Me._lblPathANGLE_12, CType(12, Short))
		Me._lblPathANGLE_12.Location = New System.Drawing.Point(8, 96)
		Me._lblPathANGLE_12.Name = "_lblPathANGLE_12"
		Me._lblPathANGLE_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathANGLE_12.Size = New System.Drawing.Size(169, 23)
		Me._lblPathANGLE_12.TabIndex = 234
		Me._lblPathANGLE_12.Text = "Pfadwinkel"
		Me._lblPathANGLE_12.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblPathANGLEUnit_12.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathANGLEUnit_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathANGLEUnit_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathANGLEUnit_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathANGLEUnit.SetIndex(Me._lblPathANGLEUnit_12, CType(12, Short))
		Me._lblPathANGLEUnit_12.Location = New System.Drawing.Point(304, 96)
		Me._lblPathANGLEUnit_12.Name = "_lblPathANGLEUnit_12"
		Me._lblPathANGLEUnit_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathANGLEUnit_12.Size = New System.Drawing.Size(65, 24)
		Me._lblPathANGLEUnit_12.TabIndex = 233
		Me._lblPathANGLEUnit_12.Text = "° (Grad)"
		Me._lblPathINVERS_12.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathINVERS_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathINVERS_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathINVERS_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathINVERS.SetIndex(Me._lblPathINVERS_12, CType(12, Short))
		Me._lblPathINVERS_12.Location = New System.Drawing.Point(8, 120)
		Me._lblPathINVERS_12.Name = "_lblPathINVERS_12"
		Me._lblPathINVERS_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathINVERS_12.Size = New System.Drawing.Size(169, 23)
		Me._lblPathINVERS_12.TabIndex = 232
		Me._lblPathINVERS_12.Text = "Pfad invertieren"
		Me._lblPathINVERS_12.TextAlign = System.Drawing.ContentAlignment.TopRight
	End Sub
#End Region
End Class
