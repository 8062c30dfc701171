Partial Class frmPathConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
		Me._fraPathSettings_8.Controls.Add(_txtPathWEIGHT_8)
		Me._fraPathSettings_8.Controls.Add(_txtPathLEVEL_8)
		Me._fraPathSettings_8.Controls.Add(_txtPathDISTANCE_8)
		Me._fraPathSettings_8.Controls.Add(_txtPathANGLE_8)
		Me._fraPathSettings_8.Controls.Add(_chkPathINVERS_8)
		Me._fraPathSettings_8.Controls.Add(_txtPathDT_OFFSET_NS_8)
		Me._fraPathSettings_8.Controls.Add(_cmdExpertSettings_8)
		Me._fraPathSettings_8.Controls.Add(_cmbSensorType_8)
		Me._fraPathSettings_8.Controls.Add(_lblPathRATIO_8)
		Me._fraPathSettings_8.Controls.Add(_lblPathWEIGHT_8)
		Me._fraPathSettings_8.Controls.Add(_lblPathLEVEL_8)
		Me._fraPathSettings_8.Controls.Add(_lblPathLEVELUnit_8)
		Me._fraPathSettings_8.Controls.Add(_lblPathDISTANCE_8)
		Me._fraPathSettings_8.Controls.Add(_lblPathDISTANCEUnit_8)
		Me._fraPathSettings_8.Controls.Add(_lblPathANGLE_8)
		Me._fraPathSettings_8.Controls.Add(_lblPathANGLEUnit_8)
		Me._fraPathSettings_8.Controls.Add(_lblPathINVERS_8)
		Me._fraPathSettings_8.Controls.Add(_lblPathDT_OFFSET_NS_8)
		Me._fraPathSettings_8.Controls.Add(_lblPathDT_OFFSET_NSUnit_8)
		Me._fraPathSettings_8.Controls.Add(_imgExpertSettings_8)
		Me._fraPathSettings_8.Controls.Add(_lblSensorType_8)
		Me._fraPathSettings_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraPathSettings_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraPathSettings.SetIndex(_fraPathSettings_8, CType(8, Short))
		Me._fraPathSettings_8.Location = New System.Drawing.Point(8, 48)
		Me._fraPathSettings_8.Name = "_fraPathSettings_8"
		Me._fraPathSettings_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraPathSettings_8.Size = New System.Drawing.Size(481, 225)
		Me._fraPathSettings_8.TabIndex = 149
		Me._fraPathSettings_8.TabStop = False
		Me._fraPathSettings_8.Text = "Pfad definieren"
		Me._txtPathRATIO_8.AcceptsReturn = True
		Me._txtPathRATIO_8.BackColor = System.Drawing.SystemColors.Window
		Me._txtPathRATIO_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPathRATIO_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPathRATIO_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPathRATIO.SetIndex(_txtPathRATIO_8, CType(8, Short))
		Me._txtPathRATIO_8.Location = New System.Drawing.Point(184, 192)
		Me._txtPathRATIO_8.MaxLength = 0
		Me._txtPathRATIO_8.Name = "_txtPathRATIO_8"
		Me._txtPathRATIO_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPathRATIO_8.Size = New System.Drawing.Size(113, 23)
		Me._txtPathRATIO_8.TabIndex = 327
		Me._txtPathRATIO_8.Text = "1.0"
		Me._txtPathWEIGHT_8.AcceptsReturn = True
		Me._txtPathWEIGHT_8.BackColor = System.Drawing.SystemColors.Window
		Me._txtPathWEIGHT_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPathWEIGHT_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPathWEIGHT_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPathWEIGHT.SetIndex(_txtPathWEIGHT_8, CType(8, Short))
		Me._txtPathWEIGHT_8.Location = New System.Drawing.Point(184, 168)
		Me._txtPathWEIGHT_8.MaxLength = 0
		Me._txtPathWEIGHT_8.Name = "_txtPathWEIGHT_8"
		Me._txtPathWEIGHT_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPathWEIGHT_8.Size = New System.Drawing.Size(113, 23)
		Me._txtPathWEIGHT_8.TabIndex = 325
		Me._txtPathWEIGHT_8.Text = "1.0"
		Me._txtPathLEVEL_8.AcceptsReturn = True
		Me._txtPathLEVEL_8.BackColor = System.Drawing.SystemColors.Window
		Me._txtPathLEVEL_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPathLEVEL_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPathLEVEL_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPathLEVEL.SetIndex(_txtPathLEVEL_8, CType(8, Short))
		Me._txtPathLEVEL_8.Location = New System.Drawing.Point(184, 48)
		Me._txtPathLEVEL_8.MaxLength = 0
		Me._txtPathLEVEL_8.Name = "_txtPathLEVEL_8"
		Me._txtPathLEVEL_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPathLEVEL_8.Size = New System.Drawing.Size(113, 23)
		Me._txtPathLEVEL_8.TabIndex = 156
		Me._txtPathLEVEL_8.Text = "0"
		Me._txtPathDISTANCE_8.AcceptsReturn = True
		Me._txtPathDISTANCE_8.BackColor = System.Drawing.SystemColors.Window
		Me._txtPathDISTANCE_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPathDISTANCE_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPathDISTANCE_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPathDISTANCE.SetIndex(_txtPathDISTANCE_8, CType(8, Short))
		Me._txtPathDISTANCE_8.Location = New System.Drawing.Point(184, 72)
		Me._txtPathDISTANCE_8.MaxLength = 0
		Me._txtPathDISTANCE_8.Name = "_txtPathDISTANCE_8"
		Me._txtPathDISTANCE_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPathDISTANCE_8.Size = New System.Drawing.Size(113, 23)
		Me._txtPathDISTANCE_8.TabIndex = 155
		Me._txtPathDISTANCE_8.Text = "0"
		Me._txtPathANGLE_8.AcceptsReturn = True
		Me._txtPathANGLE_8.BackColor = System.Drawing.SystemColors.Window
		Me._txtPathANGLE_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPathANGLE_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPathANGLE_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPathANGLE.SetIndex(_txtPathANGLE_8, CType(8, Short))
		Me._txtPathANGLE_8.Location = New System.Drawing.Point(184, 96)
		Me._txtPathANGLE_8.MaxLength = 0
		Me._txtPathANGLE_8.Name = "_txtPathANGLE_8"
		Me._txtPathANGLE_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPathANGLE_8.Size = New System.Drawing.Size(113, 23)
		Me._txtPathANGLE_8.TabIndex = 154
		Me._txtPathANGLE_8.Text = "45"
		Me._chkPathINVERS_8.BackColor = System.Drawing.SystemColors.Control
		Me._chkPathINVERS_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPathINVERS_8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPathINVERS_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPathINVERS.SetIndex(_chkPathINVERS_8, CType(8, Short))
		Me._chkPathINVERS_8.Location = New System.Drawing.Point(184, 120)
		Me._chkPathINVERS_8.Name = "_chkPathINVERS_8"
		Me._chkPathINVERS_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPathINVERS_8.Size = New System.Drawing.Size(17, 17)
		Me._chkPathINVERS_8.TabIndex = 153
		Me._chkPathINVERS_8.UseVisualStyleBackColor = False
		Me._txtPathDT_OFFSET_NS_8.AcceptsReturn = True
		Me._txtPathDT_OFFSET_NS_8.BackColor = System.Drawing.SystemColors.Window
		Me._txtPathDT_OFFSET_NS_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPathDT_OFFSET_NS_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPathDT_OFFSET_NS_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPathDT_OFFSET_NS.SetIndex(_txtPathDT_OFFSET_NS_8, CType(8, Short))
		Me._txtPathDT_OFFSET_NS_8.Location = New System.Drawing.Point(184, 144)
		Me._txtPathDT_OFFSET_NS_8.MaxLength = 0
		Me._txtPathDT_OFFSET_NS_8.Name = "_txtPathDT_OFFSET_NS_8"
		Me._txtPathDT_OFFSET_NS_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPathDT_OFFSET_NS_8.Size = New System.Drawing.Size(113, 23)
		Me._txtPathDT_OFFSET_NS_8.TabIndex = 152
		Me._txtPathDT_OFFSET_NS_8.Text = "0"
		Me._cmdExpertSettings_8.BackColor = System.Drawing.SystemColors.Control
		Me._cmdExpertSettings_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdExpertSettings_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdExpertSettings_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdExpertSettings.SetIndex(_cmdExpertSettings_8, CType(8, Short))
		Me._cmdExpertSettings_8.Location = New System.Drawing.Point(376, 16)
		Me._cmdExpertSettings_8.Name = "_cmdExpertSettings_8"
		Me._cmdExpertSettings_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdExpertSettings_8.Size = New System.Drawing.Size(97, 41)
		Me._cmdExpertSettings_8.TabIndex = 151
		Me._cmdExpertSettings_8.Text = "Experten - Einstellungen"
		Me._cmdExpertSettings_8.UseVisualStyleBackColor = False
		Me._cmbSensorType_8.BackColor = System.Drawing.SystemColors.Window
		Me._cmbSensorType_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmbSensorType_8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cmbSensorType_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmbSensorType_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbSensorType.SetIndex(_cmbSensorType_8, CType(8, Short))
		Me._cmbSensorType_8.Location = New System.Drawing.Point(184, 24)
		Me._cmbSensorType_8.Name = "_cmbSensorType_8"
		Me._cmbSensorType_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmbSensorType_8.Size = New System.Drawing.Size(113, 24)
		Me._cmbSensorType_8.TabIndex = 150
		Me._lblPathRATIO_8.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathRATIO_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathRATIO_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathRATIO_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathRATIO.SetIndex(_lblPathRATIO_8, CType(8, Short))
		Me._lblPathRATIO_8.Location = New System.Drawing.Point(8, 192)
		Me._lblPathRATIO_8.Name = "_lblPathRATIO_8"
		Me._lblPathRATIO_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathRATIO_8.Size = New System.Drawing.Size(169, 23)
		Me._lblPathRATIO_8.TabIndex = 328
		Me._lblPathRATIO_8.Text = "Pfadverhältnis"
		Me._lblPathRATIO_8.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblPathWEIGHT_8.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathWEIGHT_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathWEIGHT_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathWEIGHT_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathWEIGHT.SetIndex(_lblPathWEIGHT_8, CType(8, Short))
		Me._lblPathWEIGHT_8.Location = New System.Drawing.Point(8, 168)
		Me._lblPathWEIGHT_8.Name = "_lblPathWEIGHT_8"
		Me._lblPathWEIGHT_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathWEIGHT_8.Size = New System.Drawing.Size(169, 23)
		Me._lblPathWEIGHT_8.TabIndex = 326
		Me._lblPathWEIGHT_8.Text = "Pfadgewichtung"
		Me._lblPathWEIGHT_8.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblPathLEVEL_8.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathLEVEL_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathLEVEL_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathLEVEL_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathLEVEL.SetIndex(_lblPathLEVEL_8, CType(8, Short))
		Me._lblPathLEVEL_8.Location = New System.Drawing.Point(8, 48)
		Me._lblPathLEVEL_8.Name = "_lblPathLEVEL_8"
		Me._lblPathLEVEL_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathLEVEL_8.Size = New System.Drawing.Size(169, 23)
		Me._lblPathLEVEL_8.TabIndex = 166
		Me._lblPathLEVEL_8.Text = "Installationshöhe"
		Me._lblPathLEVEL_8.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblPathLEVELUnit_8.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathLEVELUnit_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathLEVELUnit_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathLEVELUnit_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathLEVELUnit.SetIndex(_lblPathLEVELUnit_8, CType(8, Short))
		Me._lblPathLEVELUnit_8.Location = New System.Drawing.Point(304, 48)
		Me._lblPathLEVELUnit_8.Name = "_lblPathLEVELUnit_8"
		Me._lblPathLEVELUnit_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathLEVELUnit_8.Size = New System.Drawing.Size(65, 24)
		Me._lblPathLEVELUnit_8.TabIndex = 165
		Me._lblPathLEVELUnit_8.Text = "m"
		Me._lblPathDISTANCE_8.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathDISTANCE_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathDISTANCE_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathDISTANCE_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathDISTANCE.SetIndex(_lblPathDISTANCE_8, CType(8, Short))
		Me._lblPathDISTANCE_8.Location = New System.Drawing.Point(8, 72)
		Me._lblPathDISTANCE_8.Name = "_lblPathDISTANCE_8"
		Me._lblPathDISTANCE_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathDISTANCE_8.Size = New System.Drawing.Size(169, 23)
		Me._lblPathDISTANCE_8.TabIndex = 164
		Me._lblPathDISTANCE_8.Text = "Pfadlänge"
		Me._lblPathDISTANCE_8.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblPathDISTANCEUnit_8.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathDISTANCEUnit_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathDISTANCEUnit_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathDISTANCEUnit_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathDISTANCEUnit.SetIndex(_lblPathDISTANCEUnit_8, CType(8, Short))
		Me._lblPathDISTANCEUnit_8.Location = New System.Drawing.Point(304, 72)
		Me._lblPathDISTANCEUnit_8.Name = "_lblPathDISTANCEUnit_8"
		Me._lblPathDISTANCEUnit_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathDISTANCEUnit_8.Size = New System.Drawing.Size(65, 24)
		Me._lblPathDISTANCEUnit_8.TabIndex = 163
		Me._lblPathDISTANCEUnit_8.Text = "m"
		Me._lblPathANGLE_8.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathANGLE_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathANGLE_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathANGLE_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathANGLE.SetIndex(_lblPathANGLE_8, CType(8, Short))
		Me._lblPathANGLE_8.Location = New System.Drawing.Point(8, 96)
		Me._lblPathANGLE_8.Name = "_lblPathANGLE_8"
		Me._lblPathANGLE_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathANGLE_8.Size = New System.Drawing.Size(169, 23)
		Me._lblPathANGLE_8.TabIndex = 162
		Me._lblPathANGLE_8.Text = "Pfadwinkel"
		Me._lblPathANGLE_8.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblPathANGLEUnit_8.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathANGLEUnit_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathANGLEUnit_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathANGLEUnit_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathANGLEUnit.SetIndex(_lblPathANGLEUnit_8, CType(8, Short))
		Me._lblPathANGLEUnit_8.Location = New System.Drawing.Point(304, 96)
		Me._lblPathANGLEUnit_8.Name = "_lblPathANGLEUnit_8"
		Me._lblPathANGLEUnit_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathANGLEUnit_8.Size = New System.Drawing.Size(65, 24)
		Me._lblPathANGLEUnit_8.TabIndex = 161
		Me._lblPathANGLEUnit_8.Text = "° (Grad)"
		Me._lblPathINVERS_8.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathINVERS_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathINVERS_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathINVERS_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathINVERS.SetIndex(_lblPathINVERS_8, CType(8, Short))
		Me._lblPathINVERS_8.Location = New System.Drawing.Point(8, 120)
		Me._lblPathINVERS_8.Name = "_lblPathINVERS_8"
		Me._lblPathINVERS_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathINVERS_8.Size = New System.Drawing.Size(169, 23)
		Me._lblPathINVERS_8.TabIndex = 160
		Me._lblPathINVERS_8.Text = "Pfad invertieren"
		Me._lblPathINVERS_8.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblPathDT_OFFSET_NS_8.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathDT_OFFSET_NS_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathDT_OFFSET_NS_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathDT_OFFSET_NS_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathDT_OFFSET_NS.SetIndex(_lblPathDT_OFFSET_NS_8, CType(8, Short))
		Me._lblPathDT_OFFSET_NS_8.Location = New System.Drawing.Point(8, 144)
		Me._lblPathDT_OFFSET_NS_8.Name = "_lblPathDT_OFFSET_NS_8"
		Me._lblPathDT_OFFSET_NS_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathDT_OFFSET_NS_8.Size = New System.Drawing.Size(169, 23)
		Me._lblPathDT_OFFSET_NS_8.TabIndex = 159
		Me._lblPathDT_OFFSET_NS_8.Text = "Nullpunkt Offset"
		Me._lblPathDT_OFFSET_NS_8.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblPathDT_OFFSET_NSUnit_8.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathDT_OFFSET_NSUnit_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathDT_OFFSET_NSUnit_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathDT_OFFSET_NSUnit_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathDT_OFFSET_NSUnit.SetIndex(_lblPathDT_OFFSET_NSUnit_8, CType(8, Short))
		Me._lblPathDT_OFFSET_NSUnit_8.Location = New System.Drawing.Point(304, 144)
		Me._lblPathDT_OFFSET_NSUnit_8.Name = "_lblPathDT_OFFSET_NSUnit_8"
		Me._lblPathDT_OFFSET_NSUnit_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathDT_OFFSET_NSUnit_8.Size = New System.Drawing.Size(65, 24)
		Me._lblPathDT_OFFSET_NSUnit_8.TabIndex = 158
		Me._lblPathDT_OFFSET_NSUnit_8.Text = "nsek"
		Me._imgExpertSettings_8.Cursor = System.Windows.Forms.Cursors.Default
		Me.imgExpertSettings.SetIndex(_imgExpertSettings_8, CType(8, Short))
		Me._imgExpertSettings_8.Location = New System.Drawing.Point(440, 192)
		Me._imgExpertSettings_8.Name = "_imgExpertSettings_8"
		Me._imgExpertSettings_8.Size = New System.Drawing.Size(41, 33)
		Me._imgExpertSettings_8.TabIndex = 329
		Me._imgExpertSettings_8.TabStop = False
		Me._lblSensorType_8.BackColor = System.Drawing.SystemColors.Control
		Me._lblSensorType_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSensorType_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSensorType_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSensorType.SetIndex(_lblSensorType_8, CType(8, Short))
		Me._lblSensorType_8.Location = New System.Drawing.Point(8, 24)
		Me._lblSensorType_8.Name = "_lblSensorType_8"
		Me._lblSensorType_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSensorType_8.Size = New System.Drawing.Size(169, 17)
		Me._lblSensorType_8.TabIndex = 157
		Me._lblSensorType_8.Text = "Sensortyp"
		Me._lblSensorType_8.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._tabSwitchPaths_TabPage9.Controls.Add(_fraPathSettings_9)
		Me._tabSwitchPaths_TabPage9.Location = New System.Drawing.Point(4, 54)
		Me._tabSwitchPaths_TabPage9.Name = "_tabSwitchPaths_TabPage9"
		Me._tabSwitchPaths_TabPage9.Size = New System.Drawing.Size(511, 243)
		Me._tabSwitchPaths_TabPage9.TabIndex = 9
		Me._tabSwitchPaths_TabPage9.Text = "Tab 9"
		Me._fraPathSettings_9.BackColor = System.Drawing.SystemColors.Control
		Me._fraPathSettings_9.Controls.Add(_txtPathRATIO_9)
		Me._fraPathSettings_9.Controls.Add(_txtPathWEIGHT_9)
		Me._fraPathSettings_9.Controls.Add(_txtPathLEVEL_9)
		Me._fraPathSettings_9.Controls.Add(_txtPathDISTANCE_9)
		Me._fraPathSettings_9.Controls.Add(_txtPathANGLE_9)
		Me._fraPathSettings_9.Controls.Add(_chkPathINVERS_9)
		Me._fraPathSettings_9.Controls.Add(_txtPathDT_OFFSET_NS_9)
		Me._fraPathSettings_9.Controls.Add(_cmdExpertSettings_9)
		Me._fraPathSettings_9.Controls.Add(_cmbSensorType_9)
		Me._fraPathSettings_9.Controls.Add(_lblPathRATIO_9)
		Me._fraPathSettings_9.Controls.Add(_lblPathWEIGHT_9)
		Me._fraPathSettings_9.Controls.Add(_lblPathLEVEL_9)
		Me._fraPathSettings_9.Controls.Add(_lblPathLEVELUnit_9)
		Me._fraPathSettings_9.Controls.Add(_lblPathDISTANCE_9)
		Me._fraPathSettings_9.Controls.Add(_lblPathDISTANCEUnit_9)
		Me._fraPathSettings_9.Controls.Add(_lblPathANGLE_9)
		Me._fraPathSettings_9.Controls.Add(_lblPathANGLEUnit_9)
		Me._fraPathSettings_9.Controls.Add(_lblPathINVERS_9)
		Me._fraPathSettings_9.Controls.Add(_lblPathDT_OFFSET_NS_9)
		Me._fraPathSettings_9.Controls.Add(_lblPathDT_OFFSET_NSUnit_9)
		Me._fraPathSettings_9.Controls.Add(_imgExpertSettings_9)
		Me._fraPathSettings_9.Controls.Add(_lblSensorType_9)
		Me._fraPathSettings_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraPathSettings_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraPathSettings.SetIndex(_fraPathSettings_9, CType(9, Short))
		Me._fraPathSettings_9.Location = New System.Drawing.Point(8, 48)
		Me._fraPathSettings_9.Name = "_fraPathSettings_9"
		Me._fraPathSettings_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraPathSettings_9.Size = New System.Drawing.Size(481, 225)
		Me._fraPathSettings_9.TabIndex = 167
		Me._fraPathSettings_9.TabStop = False
		Me._fraPathSettings_9.Text = "Pfad definieren"
		Me._txtPathRATIO_9.AcceptsReturn = True
		Me._txtPathRATIO_9.BackColor = System.Drawing.SystemColors.Window
		Me._txtPathRATIO_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPathRATIO_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPathRATIO_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPathRATIO.SetIndex(_txtPathRATIO_9, CType(9, Short))
		Me._txtPathRATIO_9.Location = New System.Drawing.Point(184, 192)
		Me._txtPathRATIO_9.MaxLength = 0
		Me._txtPathRATIO_9.Name = "_txtPathRATIO_9"
		Me._txtPathRATIO_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPathRATIO_9.Size = New System.Drawing.Size(113, 23)
		Me._txtPathRATIO_9.TabIndex = 331
		Me._txtPathRATIO_9.Text = "1.0"
		Me._txtPathWEIGHT_9.AcceptsReturn = True
		Me._txtPathWEIGHT_9.BackColor = System.Drawing.SystemColors.Window
		Me._txtPathWEIGHT_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPathWEIGHT_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPathWEIGHT_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPathWEIGHT.SetIndex(_txtPathWEIGHT_9, CType(9, Short))
		Me._txtPathWEIGHT_9.Location = New System.Drawing.Point(184, 168)
		Me._txtPathWEIGHT_9.MaxLength = 0
		Me._txtPathWEIGHT_9.Name = "_txtPathWEIGHT_9"
		Me._txtPathWEIGHT_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPathWEIGHT_9.Size = New System.Drawing.Size(113, 23)
		Me._txtPathWEIGHT_9.TabIndex = 329
		Me._txtPathWEIGHT_9.Text = "1.0"
		Me._txtPathLEVEL_9.AcceptsReturn = True
		Me._txtPathLEVEL_9.BackColor = System.Drawing.SystemColors.Window
		Me._txtPathLEVEL_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPathLEVEL_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPathLEVEL_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPathLEVEL.SetIndex(_txtPathLEVEL_9, CType(9, Short))
		Me._txtPathLEVEL_9.Location = New System.Drawing.Point(184, 48)
		Me._txtPathLEVEL_9.MaxLength = 0
		Me._txtPathLEVEL_9.Name = "_txtPathLEVEL_9"
		Me._txtPathLEVEL_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPathLEVEL_9.Size = New System.Drawing.Size(113, 23)
		Me._txtPathLEVEL_9.TabIndex = 174
		Me._txtPathLEVEL_9.Text = "0"
		Me._txtPathDISTANCE_9.AcceptsReturn = True
		Me._txtPathDISTANCE_9.BackColor = System.Drawing.SystemColors.Window
		Me._txtPathDISTANCE_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPathDISTANCE_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPathDISTANCE_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPathDISTANCE.SetIndex(_txtPathDISTANCE_9, CType(9, Short))
		Me._txtPathDISTANCE_9.Location = New System.Drawing.Point(184, 72)
		Me._txtPathDISTANCE_9.MaxLength = 0
		Me._txtPathDISTANCE_9.Name = "_txtPathDISTANCE_9"
		Me._txtPathDISTANCE_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPathDISTANCE_9.Size = New System.Drawing.Size(113, 23)
		Me._txtPathDISTANCE_9.TabIndex = 173
		Me._txtPathDISTANCE_9.Text = "0"
		Me._txtPathANGLE_9.AcceptsReturn = True
		Me._txtPathANGLE_9.BackColor = System.Drawing.SystemColors.Window
		Me._txtPathANGLE_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPathANGLE_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPathANGLE_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPathANGLE.SetIndex(_txtPathANGLE_9, CType(9, Short))
		Me._txtPathANGLE_9.Location = New System.Drawing.Point(184, 96)
		Me._txtPathANGLE_9.MaxLength = 0
		Me._txtPathANGLE_9.Name = "_txtPathANGLE_9"
		Me._txtPathANGLE_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPathANGLE_9.Size = New System.Drawing.Size(113, 23)
		Me._txtPathANGLE_9.TabIndex = 172
		Me._txtPathANGLE_9.Text = "45"
		Me._chkPathINVERS_9.BackColor = System.Drawing.SystemColors.Control
		Me._chkPathINVERS_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPathINVERS_9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPathINVERS_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPathINVERS.SetIndex(_chkPathINVERS_9, CType(9, Short))
		Me._chkPathINVERS_9.Location = New System.Drawing.Point(184, 120)
		Me._chkPathINVERS_9.Name = "_chkPathINVERS_9"
		Me._chkPathINVERS_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPathINVERS_9.Size = New System.Drawing.Size(17, 17)
		Me._chkPathINVERS_9.TabIndex = 171
		Me._chkPathINVERS_9.UseVisualStyleBackColor = False
		Me._txtPathDT_OFFSET_NS_9.AcceptsReturn = True
		Me._txtPathDT_OFFSET_NS_9.BackColor = System.Drawing.SystemColors.Window
		Me._txtPathDT_OFFSET_NS_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPathDT_OFFSET_NS_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPathDT_OFFSET_NS_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPathDT_OFFSET_NS.SetIndex(_txtPathDT_OFFSET_NS_9, CType(9, Short))
		Me._txtPathDT_OFFSET_NS_9.Location = New System.Drawing.Point(184, 144)
		Me._txtPathDT_OFFSET_NS_9.MaxLength = 0
		Me._txtPathDT_OFFSET_NS_9.Name = "_txtPathDT_OFFSET_NS_9"
		Me._txtPathDT_OFFSET_NS_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPathDT_OFFSET_NS_9.Size = New System.Drawing.Size(113, 23)
		Me._txtPathDT_OFFSET_NS_9.TabIndex = 170
		Me._txtPathDT_OFFSET_NS_9.Text = "0"
		Me._cmdExpertSettings_9.BackColor = System.Drawing.SystemColors.Control
		Me._cmdExpertSettings_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdExpertSettings_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdExpertSettings_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdExpertSettings.SetIndex(_cmdExpertSettings_9, CType(9, Short))
		Me._cmdExpertSettings_9.Location = New System.Drawing.Point(376, 16)
		Me._cmdExpertSettings_9.Name = "_cmdExpertSettings_9"
		Me._cmdExpertSettings_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdExpertSettings_9.Size = New System.Drawing.Size(97, 41)
		Me._cmdExpertSettings_9.TabIndex = 169
		Me._cmdExpertSettings_9.Text = "Experten - Einstellungen"
		Me._cmdExpertSettings_9.UseVisualStyleBackColor = False
		Me._cmbSensorType_9.BackColor = System.Drawing.SystemColors.Window
		Me._cmbSensorType_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmbSensorType_9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cmbSensorType_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmbSensorType_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbSensorType.SetIndex(_cmbSensorType_9, CType(9, Short))
		Me._cmbSensorType_9.Location = New System.Drawing.Point(184, 24)
		Me._cmbSensorType_9.Name = "_cmbSensorType_9"
		Me._cmbSensorType_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmbSensorType_9.Size = New System.Drawing.Size(113, 24)
		Me._cmbSensorType_9.TabIndex = 168
		Me._lblPathRATIO_9.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathRATIO_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathRATIO_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathRATIO_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathRATIO.SetIndex(_lblPathRATIO_9, CType(9, Short))
		Me._lblPathRATIO_9.Location = New System.Drawing.Point(8, 192)
		Me._lblPathRATIO_9.Name = "_lblPathRATIO_9"
		Me._lblPathRATIO_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathRATIO_9.Size = New System.Drawing.Size(169, 23)
		Me._lblPathRATIO_9.TabIndex = 332
		Me._lblPathRATIO_9.Text = "Pfadverhältnis"
		Me._lblPathRATIO_9.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblPathWEIGHT_9.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathWEIGHT_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathWEIGHT_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathWEIGHT_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathWEIGHT.SetIndex(_lblPathWEIGHT_9, CType(9, Short))
		Me._lblPathWEIGHT_9.Location = New System.Drawing.Point(8, 168)
		Me._lblPathWEIGHT_9.Name = "_lblPathWEIGHT_9"
		Me._lblPathWEIGHT_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathWEIGHT_9.Size = New System.Drawing.Size(169, 23)
		Me._lblPathWEIGHT_9.TabIndex = 330
		Me._lblPathWEIGHT_9.Text = "Pfadgewichtung"
		Me._lblPathWEIGHT_9.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblPathLEVEL_9.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathLEVEL_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathLEVEL_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathLEVEL_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathLEVEL.SetIndex(_lblPathLEVEL_9, CType(9, Short))
		Me._lblPathLEVEL_9.Location = New System.Drawing.Point(8, 48)
		Me._lblPathLEVEL_9.Name = "_lblPathLEVEL_9"
		Me._lblPathLEVEL_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathLEVEL_9.Size = New System.Drawing.Size(169, 23)
		Me._lblPathLEVEL_9.TabIndex = 184
		Me._lblPathLEVEL_9.Text = "Installationshöhe"
		Me._lblPathLEVEL_9.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblPathLEVELUnit_9.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathLEVELUnit_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathLEVELUnit_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathLEVELUnit_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathLEVELUnit.SetIndex(_lblPathLEVELUnit_9, CType(9, Short))
		Me._lblPathLEVELUnit_9.Location = New System.Drawing.Point(304, 48)
		Me._lblPathLEVELUnit_9.Name = "_lblPathLEVELUnit_9"
		Me._lblPathLEVELUnit_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathLEVELUnit_9.Size = New System.Drawing.Size(65, 24)
		Me._lblPathLEVELUnit_9.TabIndex = 183
		Me._lblPathLEVELUnit_9.Text = "m"
		Me._lblPathDISTANCE_9.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathDISTANCE_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathDISTANCE_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathDISTANCE_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathDISTANCE.SetIndex(_lblPathDISTANCE_9, CType(9, Short))
		Me._lblPathDISTANCE_9.Location = New System.Drawing.Point(8, 72)
		Me._lblPathDISTANCE_9.Name = "_lblPathDISTANCE_9"
		Me._lblPathDISTANCE_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathDISTANCE_9.Size = New System.Drawing.Size(169, 23)
		Me._lblPathDISTANCE_9.TabIndex = 182
		Me._lblPathDISTANCE_9.Text = "Pfadlänge"
		Me._lblPathDISTANCE_9.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblPathDISTANCEUnit_9.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathDISTANCEUnit_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathDISTANCEUnit_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathDISTANCEUnit_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathDISTANCEUnit.SetIndex(_lblPathDISTANCEUnit_9, CType(9, Short))
		Me._lblPathDISTANCEUnit_9.Location = New System.Drawing.Point(304, 72)
		Me._lblPathDISTANCEUnit_9.Name = "_lblPathDISTANCEUnit_9"
		Me._lblPathDISTANCEUnit_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathDISTANCEUnit_9.Size = New System.Drawing.Size(65, 24)
		Me._lblPathDISTANCEUnit_9.TabIndex = 181
		Me._lblPathDISTANCEUnit_9.Text = "m"
		Me._lblPathANGLE_9.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathANGLE_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathANGLE_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathANGLE_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathANGLE.SetIndex(_lblPathANGLE_9, CType(9, Short))
		Me._lblPathANGLE_9.Location = New System.Drawing.Point(8, 96)
		Me._lblPathANGLE_9.Name = "_lblPathANGLE_9"
		Me._lblPathANGLE_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathANGLE_9.Size = New System.Drawing.Size(169, 23)
		Me._lblPathANGLE_9.TabIndex = 180
		Me._lblPathANGLE_9.Text = "Pfadwinkel"
		Me._lblPathANGLE_9.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblPathANGLEUnit_9.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathANGLEUnit_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathANGLEUnit_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathANGLEUnit_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathANGLEUnit.SetIndex(_lblPathANGLEUnit_9, CType(9, Short))
		Me._lblPathANGLEUnit_9.Location = New System.Drawing.Point(304, 96)
		Me._lblPathANGLEUnit_9.Name = "_lblPathANGLEUnit_9"
		Me._lblPathANGLEUnit_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathANGLEUnit_9.Size = New System.Drawing.Size(65, 24)
		Me._lblPathANGLEUnit_9.TabIndex = 179
		Me._lblPathANGLEUnit_9.Text = "° (Grad)"
		Me._lblPathINVERS_9.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathINVERS_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathINVERS_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathINVERS_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathINVERS.SetIndex(_lblPathINVERS_9, CType(9, Short))
		Me._lblPathINVERS_9.Location = New System.Drawing.Point(8, 120)
		Me._lblPathINVERS_9.Name = "_lblPathINVERS_9"
		Me._lblPathINVERS_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathINVERS_9.Size = New System.Drawing.Size(169, 23)
		Me._lblPathINVERS_9.TabIndex = 178
		Me._lblPathINVERS_9.Text = "Pfad invertieren"
		Me._lblPathINVERS_9.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblPathDT_OFFSET_NS_9.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathDT_OFFSET_NS_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathDT_OFFSET_NS_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathDT_OFFSET_NS_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathDT_OFFSET_NS.SetIndex(_lblPathDT_OFFSET_NS_9, CType(9, Short))
		Me._lblPathDT_OFFSET_NS_9.Location = New System.Drawing.Point(8, 144)
		Me._lblPathDT_OFFSET_NS_9.Name = "_lblPathDT_OFFSET_NS_9"
		Me._lblPathDT_OFFSET_NS_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathDT_OFFSET_NS_9.Size = New System.Drawing.Size(169, 23)
		Me._lblPathDT_OFFSET_NS_9.TabIndex = 177
		Me._lblPathDT_OFFSET_NS_9.Text = "Nullpunkt Offset"
		Me._lblPathDT_OFFSET_NS_9.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblPathDT_OFFSET_NSUnit_9.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathDT_OFFSET_NSUnit_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathDT_OFFSET_NSUnit_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathDT_OFFSET_NSUnit_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathDT_OFFSET_NSUnit.SetIndex(_lblPathDT_OFFSET_NSUnit_9, CType(9, Short))
		Me._lblPathDT_OFFSET_NSUnit_9.Location = New System.Drawing.Point(304, 144)
		Me._lblPathDT_OFFSET_NSUnit_9.Name = "_lblPathDT_OFFSET_NSUnit_9"
		Me._lblPathDT_OFFSET_NSUnit_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathDT_OFFSET_NSUnit_9.Size = New System.Drawing.Size(65, 24)
		Me._lblPathDT_OFFSET_NSUnit_9.TabIndex = 176
		Me._lblPathDT_OFFSET_NSUnit_9.Text = "nsek"
		Me._imgExpertSettings_9.Cursor = System.Windows.Forms.Cursors.Default
		Me.imgExpertSettings.SetIndex(_imgExpertSettings_9, CType(9, Short))
		Me._imgExpertSettings_9.Location = New System.Drawing.Point(440, 192)
		Me._imgExpertSettings_9.Name = "_imgExpertSettings_9"
		Me._imgExpertSettings_9.Size = New System.Drawing.Size(41, 33)
		Me._imgExpertSettings_9.TabIndex = 333
		Me._imgExpertSettings_9.TabStop = False
		Me._lblSensorType_9.BackColor = System.Drawing.SystemColors.Control
		Me._lblSensorType_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSensorType_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSensorType_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSensorType.SetIndex(_lblSensorType_9, CType(9, Short))
		Me._lblSensorType_9.Location = New System.Drawing.Point(8, 24)
		Me._lblSensorType_9.Name = "_lblSensorType_9"
		Me._lblSensorType_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSensorType_9.Size = New System.Drawing.Size(169, 17)
		Me._lblSensorType_9.TabIndex = 175
		Me._lblSensorType_9.Text = "Sensortyp"
		Me._lblSensorType_9.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._tabSwitchPaths_TabPage10.Controls.Add(_fraPathSettings_10)
		Me._tabSwitchPaths_TabPage10.Location = New System.Drawing.Point(4, 54)
		Me._tabSwitchPaths_TabPage10.Name = "_tabSwitchPaths_TabPage10"
		Me._tabSwitchPaths_TabPage10.Size = New System.Drawing.Size(511, 243)
		Me._tabSwitchPaths_TabPage10.TabIndex = 10
		Me._tabSwitchPaths_TabPage10.Text = "Tab 10"
		Me._fraPathSettings_10.BackColor = System.Drawing.SystemColors.Control
		Me._fraPathSettings_10.Controls.Add(_txtPathRATIO_10)
		Me._fraPathSettings_10.Controls.Add(_txtPathWEIGHT_10)
		Me._fraPathSettings_10.Controls.Add(_txtPathLEVEL_10)
		Me._fraPathSettings_10.Controls.Add(_txtPathDISTANCE_10)
		Me._fraPathSettings_10.Controls.Add(_txtPathANGLE_10)
		Me._fraPathSettings_10.Controls.Add(_chkPathINVERS_10)
		Me._fraPathSettings_10.Controls.Add(_txtPathDT_OFFSET_NS_10)
		Me._fraPathSettings_10.Controls.Add(_cmdExpertSettings_10)
		Me._fraPathSettings_10.Controls.Add(_cmbSensorType_10)
		Me._fraPathSettings_10.Controls.Add(_lblPathRATIO_10)
		Me._fraPathSettings_10.Controls.Add(_lblPathWEIGHT_10)
		Me._fraPathSettings_10.Controls.Add(_lblPathLEVEL_10)
		Me._fraPathSettings_10.Controls.Add(_lblPathLEVELUnit_10)
		Me._fraPathSettings_10.Controls.Add(_lblPathDISTANCE_10)
		Me._fraPathSettings_10.Controls.Add(_lblPathDISTANCEUnit_10)
		Me._fraPathSettings_10.Controls.Add(_lblPathANGLE_10)
		Me._fraPathSettings_10.Controls.Add(_lblPathANGLEUnit_10)
		Me._fraPathSettings_10.Controls.Add(_lblPathINVERS_10)
		Me._fraPathSettings_10.Controls.Add(_lblPathDT_OFFSET_NS_10)
		Me._fraPathSettings_10.Controls.Add(_lblPathDT_OFFSET_NSUnit_10)
		Me._fraPathSettings_10.Controls.Add(_imgExpertSettings_10)
		Me._fraPathSettings_10.Controls.Add(_lblSensorType_10)
		Me._fraPathSettings_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraPathSettings_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraPathSettings.SetIndex(_fraPathSettings_10, CType(10, Short))
		Me._fraPathSettings_10.Location = New System.Drawing.Point(8, 48)
		Me._fraPathSettings_10.Name = "_fraPathSettings_10"
		Me._fraPathSettings_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraPathSettings_10.Size = New System.Drawing.Size(481, 225)
		Me._fraPathSettings_10.TabIndex = 185
		Me._fraPathSettings_10.TabStop = False
		Me._fraPathSettings_10.Text = "Pfad definieren"
		Me._txtPathRATIO_10.AcceptsReturn = True
		Me._txtPathRATIO_10.BackColor = System.Drawing.SystemColors.Window
		Me._txtPathRATIO_10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPathRATIO_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPathRATIO_10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPathRATIO.SetIndex(_txtPathRATIO_10, CType(10, Short))
		Me._txtPathRATIO_10.Location = New System.Drawing.Point(184, 192)
		Me._txtPathRATIO_10.MaxLength = 0
		Me._txtPathRATIO_10.Name = "_txtPathRATIO_10"
		Me._txtPathRATIO_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPathRATIO_10.Size = New System.Drawing.Size(113, 23)
		Me._txtPathRATIO_10.TabIndex = 335
		Me._txtPathRATIO_10.Text = "1.0"
		Me._txtPathWEIGHT_10.AcceptsReturn = True
		Me._txtPathWEIGHT_10.BackColor = System.Drawing.SystemColors.Window
		Me._txtPathWEIGHT_10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPathWEIGHT_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPathWEIGHT_10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPathWEIGHT.SetIndex(_txtPathWEIGHT_10, CType(10, Short))
		Me._txtPathWEIGHT_10.Location = New System.Drawing.Point(184, 168)
		Me._txtPathWEIGHT_10.MaxLength = 0
		Me._txtPathWEIGHT_10.Name = "_txtPathWEIGHT_10"
		Me._txtPathWEIGHT_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPathWEIGHT_10.Size = New System.Drawing.Size(113, 23)
		Me._txtPathWEIGHT_10.TabIndex = 333
		Me._txtPathWEIGHT_10.Text = "1.0"
		Me._txtPathLEVEL_10.AcceptsReturn = True
		Me._txtPathLEVEL_10.BackColor = System.Drawing.SystemColors.Window
		Me._txtPathLEVEL_10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPathLEVEL_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPathLEVEL_10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPathLEVEL.SetIndex(_txtPathLEVEL_10, CType(10, Short))
		Me._txtPathLEVEL_10.Location = New System.Drawing.Point(184, 48)
		Me._txtPathLEVEL_10.MaxLength = 0
		Me._txtPathLEVEL_10.Name = "_txtPathLEVEL_10"
		Me._txtPathLEVEL_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPathLEVEL_10.Size = New System.Drawing.Size(113, 23)
		Me._txtPathLEVEL_10.TabIndex = 192
		Me._txtPathLEVEL_10.Text = "0"
		Me._txtPathDISTANCE_10.AcceptsReturn = True
		Me._txtPathDISTANCE_10.BackColor = System.Drawing.SystemColors.Window
		Me._txtPathDISTANCE_10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPathDISTANCE_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPathDISTANCE_10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPathDISTANCE.SetIndex(_txtPathDISTANCE_10, CType(10, Short))
		Me._txtPathDISTANCE_10.Location = New System.Drawing.Point(184, 72)
		Me._txtPathDISTANCE_10.MaxLength = 0
		Me._txtPathDISTANCE_10.Name = "_txtPathDISTANCE_10"
		Me._txtPathDISTANCE_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPathDISTANCE_10.Size = New System.Drawing.Size(113, 23)
		Me._txtPathDISTANCE_10.TabIndex = 191
		Me._txtPathDISTANCE_10.Text = "0"
		Me._txtPathANGLE_10.AcceptsReturn = True
		Me._txtPathANGLE_10.BackColor = System.Drawing.SystemColors.Window
		Me._txtPathANGLE_10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPathANGLE_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPathANGLE_10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPathANGLE.SetIndex(_txtPathANGLE_10, CType(10, Short))
		Me._txtPathANGLE_10.Location = New System.Drawing.Point(184, 96)
		Me._txtPathANGLE_10.MaxLength = 0
		Me._txtPathANGLE_10.Name = "_txtPathANGLE_10"
		Me._txtPathANGLE_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPathANGLE_10.Size = New System.Drawing.Size(113, 23)
		Me._txtPathANGLE_10.TabIndex = 190
		Me._txtPathANGLE_10.Text = "45"
		Me._chkPathINVERS_10.BackColor = System.Drawing.SystemColors.Control
		Me._chkPathINVERS_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPathINVERS_10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPathINVERS_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPathINVERS.SetIndex(_chkPathINVERS_10, CType(10, Short))
		Me._chkPathINVERS_10.Location = New System.Drawing.Point(184, 120)
		Me._chkPathINVERS_10.Name = "_chkPathINVERS_10"
		Me._chkPathINVERS_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPathINVERS_10.Size = New System.Drawing.Size(17, 17)
		Me._chkPathINVERS_10.TabIndex = 189
		Me._chkPathINVERS_10.UseVisualStyleBackColor = False
		Me._txtPathDT_OFFSET_NS_10.AcceptsReturn = True
		Me._txtPathDT_OFFSET_NS_10.BackColor = System.Drawing.SystemColors.Window
		Me._txtPathDT_OFFSET_NS_10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPathDT_OFFSET_NS_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPathDT_OFFSET_NS_10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPathDT_OFFSET_NS.SetIndex(_txtPathDT_OFFSET_NS_10, CType(10, Short))
		Me._txtPathDT_OFFSET_NS_10.Location = New System.Drawing.Point(184, 144)
		Me._txtPathDT_OFFSET_NS_10.MaxLength = 0
		Me._txtPathDT_OFFSET_NS_10.Name = "_txtPathDT_OFFSET_NS_10"
		Me._txtPathDT_OFFSET_NS_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPathDT_OFFSET_NS_10.Size = New System.Drawing.Size(113, 23)
		Me._txtPathDT_OFFSET_NS_10.TabIndex = 188
		Me._txtPathDT_OFFSET_NS_10.Text = "0"
		Me._cmdExpertSettings_10.BackColor = System.Drawing.SystemColors.Control
		Me._cmdExpertSettings_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdExpertSettings_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdExpertSettings_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdExpertSettings.SetIndex(_cmdExpertSettings_10, CType(10, Short))
		Me._cmdExpertSettings_10.Location = New System.Drawing.Point(376, 16)
		Me._cmdExpertSettings_10.Name = "_cmdExpertSettings_10"
		Me._cmdExpertSettings_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdExpertSettings_10.Size = New System.Drawing.Size(97, 41)
	End Sub
#End Region 
End Class
