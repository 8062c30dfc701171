Partial Friend Class frmPathConfig
    Inherits System.Windows.Forms.Form
#Region "Windows Form-Designer"
    'HINWEIS: Die Prozedur ist für den Windows Form-Designer erforderlich
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
		Me._lblPathDT_OFFSET_NS_0.Size = New System.Drawing.Size(169, 23)
		Me._lblPathDT_OFFSET_NS_0.TabIndex = 17
		Me._lblPathDT_OFFSET_NS_0.Text = "Nullpunkt Offset"
		Me._lblPathDT_OFFSET_NS_0.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblPathINVERS_0.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathINVERS_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathINVERS_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathINVERS_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathINVERS.SetIndex(Me._lblPathINVERS_0, CType(0, Short))
		Me._lblPathINVERS_0.Location = New System.Drawing.Point(8, 120)
		Me._lblPathINVERS_0.Name = "_lblPathINVERS_0"
		Me._lblPathINVERS_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathINVERS_0.Size = New System.Drawing.Size(169, 23)
		Me._lblPathINVERS_0.TabIndex = 15
		Me._lblPathINVERS_0.Text = "Pfad invertieren"
		Me._lblPathINVERS_0.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblPathANGLEUnit_0.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathANGLEUnit_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathANGLEUnit_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathANGLEUnit_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathANGLEUnit.SetIndex(Me._lblPathANGLEUnit_0, CType(0, Short))
		Me._lblPathANGLEUnit_0.Location = New System.Drawing.Point(304, 96)
		Me._lblPathANGLEUnit_0.Name = "_lblPathANGLEUnit_0"
		Me._lblPathANGLEUnit_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathANGLEUnit_0.Size = New System.Drawing.Size(65, 24)
		Me._lblPathANGLEUnit_0.TabIndex = 13
		Me._lblPathANGLEUnit_0.Text = "° (Grad)"
		Me._lblPathANGLE_0.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathANGLE_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathANGLE_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathANGLE_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathANGLE.SetIndex(Me._lblPathANGLE_0, CType(0, Short))
		Me._lblPathANGLE_0.Location = New System.Drawing.Point(8, 96)
		Me._lblPathANGLE_0.Name = "_lblPathANGLE_0"
		Me._lblPathANGLE_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathANGLE_0.Size = New System.Drawing.Size(169, 23)
		Me._lblPathANGLE_0.TabIndex = 12
		Me._lblPathANGLE_0.Text = "Pfadwinkel"
		Me._lblPathANGLE_0.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblPathDISTANCEUnit_0.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathDISTANCEUnit_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathDISTANCEUnit_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathDISTANCEUnit_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathDISTANCEUnit.SetIndex(Me._lblPathDISTANCEUnit_0, CType(0, Short))
		Me._lblPathDISTANCEUnit_0.Location = New System.Drawing.Point(304, 72)
		Me._lblPathDISTANCEUnit_0.Name = "_lblPathDISTANCEUnit_0"
		Me._lblPathDISTANCEUnit_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathDISTANCEUnit_0.Size = New System.Drawing.Size(65, 24)
		Me._lblPathDISTANCEUnit_0.TabIndex = 10
		Me._lblPathDISTANCEUnit_0.Text = "m"
		Me._lblPathDISTANCE_0.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathDISTANCE_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathDISTANCE_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathDISTANCE_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathDISTANCE.SetIndex(Me._lblPathDISTANCE_0, CType(0, Short))
		Me._lblPathDISTANCE_0.Location = New System.Drawing.Point(8, 72)
		Me._lblPathDISTANCE_0.Name = "_lblPathDISTANCE_0"
		Me._lblPathDISTANCE_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathDISTANCE_0.Size = New System.Drawing.Size(169, 23)
		Me._lblPathDISTANCE_0.TabIndex = 9
		Me._lblPathDISTANCE_0.Text = "Pfadlänge"
		Me._lblPathDISTANCE_0.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblPathLEVELUnit_0.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathLEVELUnit_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathLEVELUnit_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathLEVELUnit_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathLEVELUnit.SetIndex(Me._lblPathLEVELUnit_0, CType(0, Short))
		Me._lblPathLEVELUnit_0.Location = New System.Drawing.Point(304, 48)
		Me._lblPathLEVELUnit_0.Name = "_lblPathLEVELUnit_0"
		Me._lblPathLEVELUnit_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathLEVELUnit_0.Size = New System.Drawing.Size(65, 24)
		Me._lblPathLEVELUnit_0.TabIndex = 7
		Me._lblPathLEVELUnit_0.Text = "m"
		Me._lblPathLEVEL_0.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathLEVEL_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathLEVEL_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathLEVEL_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathLEVEL.SetIndex(Me._lblPathLEVEL_0, CType(0, Short))
		Me._lblPathLEVEL_0.Location = New System.Drawing.Point(8, 48)
		Me._lblPathLEVEL_0.Name = "_lblPathLEVEL_0"
		Me._lblPathLEVEL_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathLEVEL_0.Size = New System.Drawing.Size(169, 23)
		Me._lblPathLEVEL_0.TabIndex = 6
		Me._lblPathLEVEL_0.Text = "Installationshöhe"
		Me._lblPathLEVEL_0.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._tabSwitchPaths_TabPage1.Controls.Add(Me._fraPathSettings_1)
		Me._tabSwitchPaths_TabPage1.Location = New System.Drawing.Point(4, 54)
		Me._tabSwitchPaths_TabPage1.Name = "_tabSwitchPaths_TabPage1"
		Me._tabSwitchPaths_TabPage1.Size = New System.Drawing.Size(511, 243)
		Me._tabSwitchPaths_TabPage1.TabIndex = 1
		Me._tabSwitchPaths_TabPage1.Text = "Path 2"
		Me._fraPathSettings_1.BackColor = System.Drawing.SystemColors.Control
		Me._fraPathSettings_1.Controls.Add(Me._txtPathRATIO_1)
		Me._fraPathSettings_1.Controls.Add(Me._txtPathWEIGHT_1)
		Me._fraPathSettings_1.Controls.Add(Me._txtPathLEVEL_1)
		Me._fraPathSettings_1.Controls.Add(Me._txtPathDISTANCE_1)
		Me._fraPathSettings_1.Controls.Add(Me._txtPathANGLE_1)
		Me._fraPathSettings_1.Controls.Add(Me._chkPathINVERS_1)
		Me._fraPathSettings_1.Controls.Add(Me._txtPathDT_OFFSET_NS_1)
		Me._fraPathSettings_1.Controls.Add(Me._cmdExpertSettings_1)
		Me._fraPathSettings_1.Controls.Add(Me._cmbSensorType_1)
		Me._fraPathSettings_1.Controls.Add(Me._lblPathRATIO_1)
		Me._fraPathSettings_1.Controls.Add(Me._lblPathWEIGHT_1)
		Me._fraPathSettings_1.Controls.Add(Me._lblPathLEVEL_1)
		Me._fraPathSettings_1.Controls.Add(Me._lblPathLEVELUnit_1)
		Me._fraPathSettings_1.Controls.Add(Me._lblPathDISTANCE_1)
		Me._fraPathSettings_1.Controls.Add(Me._lblPathDISTANCEUnit_1)
		Me._fraPathSettings_1.Controls.Add(Me._lblPathANGLE_1)
		Me._fraPathSettings_1.Controls.Add(Me._lblPathANGLEUnit_1)
		Me._fraPathSettings_1.Controls.Add(Me._lblPathINVERS_1)
		Me._fraPathSettings_1.Controls.Add(Me._lblPathDT_OFFSET_NS_1)
		Me._fraPathSettings_1.Controls.Add(Me._lblPathDT_OFFSET_NSUnit_1)
		Me._fraPathSettings_1.Controls.Add(Me._imgExpertSettings_1)
		Me._fraPathSettings_1.Controls.Add(Me._lblSensorType_1)
		Me._fraPathSettings_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraPathSettings_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraPathSettings.SetIndex(Me._fraPathSettings_1, CType(1, Short))
		Me._fraPathSettings_1.Location = New System.Drawing.Point(8, 48)
		Me._fraPathSettings_1.Name = "_fraPathSettings_1"
		Me._fraPathSettings_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraPathSettings_1.Size = New System.Drawing.Size(481, 225)
		Me._fraPathSettings_1.TabIndex = 23
		Me._fraPathSettings_1.TabStop = False
		Me._fraPathSettings_1.Text = "Pfad definieren"
		Me._txtPathRATIO_1.AcceptsReturn = True
		Me._txtPathRATIO_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtPathRATIO_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPathRATIO_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPathRATIO_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPathRATIO.SetIndex(Me._txtPathRATIO_1, CType(1, Short))
		Me._txtPathRATIO_1.Location = New System.Drawing.Point(184, 192)
		Me._txtPathRATIO_1.MaxLength = 0
		Me._txtPathRATIO_1.Name = "_txtPathRATIO_1"
		Me._txtPathRATIO_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPathRATIO_1.Size = New System.Drawing.Size(113, 23)
		Me._txtPathRATIO_1.TabIndex = 299
		Me._txtPathRATIO_1.Text = "1.0"
		Me._txtPathWEIGHT_1.AcceptsReturn = True
		Me._txtPathWEIGHT_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtPathWEIGHT_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPathWEIGHT_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPathWEIGHT_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPathWEIGHT.SetIndex(Me._txtPathWEIGHT_1, CType(1, Short))
		Me._txtPathWEIGHT_1.Location = New System.Drawing.Point(184, 168)
		Me._txtPathWEIGHT_1.MaxLength = 0
		Me._txtPathWEIGHT_1.Name = "_txtPathWEIGHT_1"
		Me._txtPathWEIGHT_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPathWEIGHT_1.Size = New System.Drawing.Size(113, 23)
		Me._txtPathWEIGHT_1.TabIndex = 297
		Me._txtPathWEIGHT_1.Text = "1.0"
		Me._txtPathLEVEL_1.AcceptsReturn = True
		Me._txtPathLEVEL_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtPathLEVEL_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPathLEVEL_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPathLEVEL_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPathLEVEL.SetIndex(Me._txtPathLEVEL_1, CType(1, Short))
		Me._txtPathLEVEL_1.Location = New System.Drawing.Point(184, 48)
		Me._txtPathLEVEL_1.MaxLength = 0
		Me._txtPathLEVEL_1.Name = "_txtPathLEVEL_1"
		Me._txtPathLEVEL_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPathLEVEL_1.Size = New System.Drawing.Size(113, 23)
		Me._txtPathLEVEL_1.TabIndex = 30
		Me._txtPathLEVEL_1.Text = "0"
		Me._txtPathDISTANCE_1.AcceptsReturn = True
		Me._txtPathDISTANCE_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtPathDISTANCE_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPathDISTANCE_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPathDISTANCE_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPathDISTANCE.SetIndex(Me._txtPathDISTANCE_1, CType(1, Short))
		Me._txtPathDISTANCE_1.Location = New System.Drawing.Point(184, 72)
		Me._txtPathDISTANCE_1.MaxLength = 0
		Me._txtPathDISTANCE_1.Name = "_txtPathDISTANCE_1"
		Me._txtPathDISTANCE_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPathDISTANCE_1.Size = New System.Drawing.Size(113, 23)
		Me._txtPathDISTANCE_1.TabIndex = 29
		Me._txtPathDISTANCE_1.Text = "0"
		Me._txtPathANGLE_1.AcceptsReturn = True
		Me._txtPathANGLE_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtPathANGLE_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPathANGLE_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPathANGLE_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPathANGLE.SetIndex(Me._txtPathANGLE_1, CType(1, Short))
		Me._txtPathANGLE_1.Location = New System.Drawing.Point(184, 96)
		Me._txtPathANGLE_1.MaxLength = 0
		Me._txtPathANGLE_1.Name = "_txtPathANGLE_1"
		Me._txtPathANGLE_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPathANGLE_1.Size = New System.Drawing.Size(113, 23)
		Me._txtPathANGLE_1.TabIndex = 28
		Me._txtPathANGLE_1.Text = "45"
		Me._chkPathINVERS_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkPathINVERS_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPathINVERS_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPathINVERS_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPathINVERS.SetIndex(Me._chkPathINVERS_1, CType(1, Short))
		Me._chkPathINVERS_1.Location = New System.Drawing.Point(184, 120)
		Me._chkPathINVERS_1.Name = "_chkPathINVERS_1"
		Me._chkPathINVERS_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPathINVERS_1.Size = New System.Drawing.Size(17, 17)
		Me._chkPathINVERS_1.TabIndex = 27
		Me._chkPathINVERS_1.UseVisualStyleBackColor = False
		Me._txtPathDT_OFFSET_NS_1.AcceptsReturn = True
		Me._txtPathDT_OFFSET_NS_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtPathDT_OFFSET_NS_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPathDT_OFFSET_NS_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPathDT_OFFSET_NS_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPathDT_OFFSET_NS.SetIndex(Me._txtPathDT_OFFSET_NS_1, CType(1, Short))
		Me._txtPathDT_OFFSET_NS_1.Location = New System.Drawing.Point(184, 144)
		Me._txtPathDT_OFFSET_NS_1.MaxLength = 0
		Me._txtPathDT_OFFSET_NS_1.Name = "_txtPathDT_OFFSET_NS_1"
		Me._txtPathDT_OFFSET_NS_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPathDT_OFFSET_NS_1.Size = New System.Drawing.Size(113, 23)
		Me._txtPathDT_OFFSET_NS_1.TabIndex = 26
		Me._txtPathDT_OFFSET_NS_1.Text = "0"
		Me._cmdExpertSettings_1.BackColor = System.Drawing.SystemColors.Control
		Me._cmdExpertSettings_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdExpertSettings_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdExpertSettings_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdExpertSettings.SetIndex(Me._cmdExpertSettings_1, CType(1, Short))
		Me._cmdExpertSettings_1.Location = New System.Drawing.Point(376, 16)
		Me._cmdExpertSettings_1.Name = "_cmdExpertSettings_1"
		Me._cmdExpertSettings_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdExpertSettings_1.Size = New System.Drawing.Size(97, 41)
		Me._cmdExpertSettings_1.TabIndex = 25
		Me._cmdExpertSettings_1.Text = "Experten - Einstellungen"
		Me._cmdExpertSettings_1.UseVisualStyleBackColor = False
		Me._cmbSensorType_1.BackColor = System.Drawing.SystemColors.Window
		Me._cmbSensorType_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmbSensorType_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cmbSensorType_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmbSensorType_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbSensorType.SetIndex(Me._cmbSensorType_1, CType(1, Short))
		Me._cmbSensorType_1.Location = New System.Drawing.Point(184, 24)
		Me._cmbSensorType_1.Name = "_cmbSensorType_1"
		Me._cmbSensorType_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmbSensorType_1.Size = New System.Drawing.Size(113, 24)
		Me._cmbSensorType_1.TabIndex = 24
		Me._lblPathRATIO_1.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathRATIO_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathRATIO_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathRATIO_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathRATIO.SetIndex(Me._lblPathRATIO_1, CType(1, Short))
		Me._lblPathRATIO_1.Location = New System.Drawing.Point(8, 192)
		Me._lblPathRATIO_1.Name = "_lblPathRATIO_1"
		Me._lblPathRATIO_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathRATIO_1.Size = New System.Drawing.Size(169, 23)
		Me._lblPathRATIO_1.TabIndex = 300
		Me._lblPathRATIO_1.Text = "Pfadverhältnis"
		Me._lblPathRATIO_1.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblPathWEIGHT_1.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathWEIGHT_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathWEIGHT_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathWEIGHT_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathWEIGHT.SetIndex(Me._lblPathWEIGHT_1, CType(1, Short))
		Me._lblPathWEIGHT_1.Location = New System.Drawing.Point(8, 168)
		Me._lblPathWEIGHT_1.Name = "_lblPathWEIGHT_1"
		Me._lblPathWEIGHT_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathWEIGHT_1.Size = New System.Drawing.Size(169, 23)
		Me._lblPathWEIGHT_1.TabIndex = 298
		Me._lblPathWEIGHT_1.Text = "Pfadgewichtung"
		Me._lblPathWEIGHT_1.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblPathLEVEL_1.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathLEVEL_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathLEVEL_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathLEVEL_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathLEVEL.SetIndex(Me._lblPathLEVEL_1, CType(1, Short))
		Me._lblPathLEVEL_1.Location = New System.Drawing.Point(8, 48)
		Me._lblPathLEVEL_1.Name = "_lblPathLEVEL_1"
		Me._lblPathLEVEL_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathLEVEL_1.Size = New System.Drawing.Size(169, 23)
		Me._lblPathLEVEL_1.TabIndex = 40
		Me._lblPathLEVEL_1.Text = "Installationshöhe"
		Me._lblPathLEVEL_1.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblPathLEVELUnit_1.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathLEVELUnit_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathLEVELUnit_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathLEVELUnit_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathLEVELUnit.SetIndex(Me._lblPathLEVELUnit_1, CType(1, Short))
		Me._lblPathLEVELUnit_1.Location = New System.Drawing.Point(304, 48)
		Me._lblPathLEVELUnit_1.Name = "_lblPathLEVELUnit_1"
		Me._lblPathLEVELUnit_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathLEVELUnit_1.Size = New System.Drawing.Size(65, 24)
		Me._lblPathLEVELUnit_1.TabIndex = 39
		Me._lblPathLEVELUnit_1.Text = "m"
		Me._lblPathDISTANCE_1.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathDISTANCE_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathDISTANCE_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathDISTANCE_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathDISTANCE.SetIndex(Me._lblPathDISTANCE_1, CType(1, Short))
		Me._lblPathDISTANCE_1.Location = New System.Drawing.Point(8, 72)
		Me._lblPathDISTANCE_1.Name = "_lblPathDISTANCE_1"
		Me._lblPathDISTANCE_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathDISTANCE_1.Size = New System.Drawing.Size(169, 23)
		Me._lblPathDISTANCE_1.TabIndex = 38
		Me._lblPathDISTANCE_1.Text = "Pfadlänge"
		Me._lblPathDISTANCE_1.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblPathDISTANCEUnit_1.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathDISTANCEUnit_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathDISTANCEUnit_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathDISTANCEUnit_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathDISTANCEUnit.SetIndex(Me._lblPathDISTANCEUnit_1, CType(1, Short))
		Me._lblPathDISTANCEUnit_1.Location = New System.Drawing.Point(304, 72)
		Me._lblPathDISTANCEUnit_1.Name = "_lblPathDISTANCEUnit_1"
		Me._lblPathDISTANCEUnit_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathDISTANCEUnit_1.Size = New System.Drawing.Size(65, 24)
		Me._lblPathDISTANCEUnit_1.TabIndex = 37
		Me._lblPathDISTANCEUnit_1.Text = "m"
		Me._lblPathANGLE_1.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathANGLE_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathANGLE_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathANGLE_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathANGLE.SetIndex(Me._lblPathANGLE_1, CType(1, Short))
		Me._lblPathANGLE_1.Location = New System.Drawing.Point(8, 96)
		Me._lblPathANGLE_1.Name = "_lblPathANGLE_1"
		Me._lblPathANGLE_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathANGLE_1.Size = New System.Drawing.Size(169, 23)
		Me._lblPathANGLE_1.TabIndex = 36
		Me._lblPathANGLE_1.Text = "Pfadwinkel"
		Me._lblPathANGLE_1.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblPathANGLEUnit_1.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathANGLEUnit_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathANGLEUnit_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathANGLEUnit_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathANGLEUnit.SetIndex(Me._lblPathANGLEUnit_1, CType(1, Short))
		Me._lblPathANGLEUnit_1.Location = New System.Drawing.Point(304, 96)
		Me._lblPathANGLEUnit_1.Name = "_lblPathANGLEUnit_1"
		Me._lblPathANGLEUnit_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathANGLEUnit_1.Size = New System.Drawing.Size(65, 24)
		Me._lblPathANGLEUnit_1.TabIndex = 35
		Me._lblPathANGLEUnit_1.Text = "° (Grad)"
		Me._lblPathINVERS_1.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathINVERS_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathINVERS_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathINVERS_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathINVERS.SetIndex(Me._lblPathINVERS_1, CType(1, Short))
		Me._lblPathINVERS_1.Location = New System.Drawing.Point(8, 120)
		Me._lblPathINVERS_1.Name = "_lblPathINVERS_1"
		Me._lblPathINVERS_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathINVERS_1.Size = New System.Drawing.Size(169, 23)
		Me._lblPathINVERS_1.TabIndex = 34
		Me._lblPathINVERS_1.Text = "Pfad invertieren"
		Me._lblPathINVERS_1.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblPathDT_OFFSET_NS_1.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathDT_OFFSET_NS_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathDT_OFFSET_NS_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathDT_OFFSET_NS_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathDT_OFFSET_NS.SetIndex(Me._lblPathDT_OFFSET_NS_1, CType(1, Short))
		Me._lblPathDT_OFFSET_NS_1.Location = New System.Drawing.Point(8, 144)
		Me._lblPathDT_OFFSET_NS_1.Name = "_lblPathDT_OFFSET_NS_1"
		Me._lblPathDT_OFFSET_NS_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathDT_OFFSET_NS_1.Size = New System.Drawing.Size(169, 23)
		Me._lblPathDT_OFFSET_NS_1.TabIndex = 33
		Me._lblPathDT_OFFSET_NS_1.Text = "Nullpunkt Offset"
		Me._lblPathDT_OFFSET_NS_1.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblPathDT_OFFSET_NSUnit_1.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathDT_OFFSET_NSUnit_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathDT_OFFSET_NSUnit_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathDT_OFFSET_NSUnit_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathDT_OFFSET_NSUnit.SetIndex(Me._lblPathDT_OFFSET_NSUnit_1, CType(1, Short))
		Me._lblPathDT_OFFSET_NSUnit_1.Location = New System.Drawing.Point(304, 144)
		Me._lblPathDT_OFFSET_NSUnit_1.Name = "_lblPathDT_OFFSET_NSUnit_1"
		Me._lblPathDT_OFFSET_NSUnit_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathDT_OFFSET_NSUnit_1.Size = New System.Drawing.Size(65, 24)
		Me._lblPathDT_OFFSET_NSUnit_1.TabIndex = 32
		Me._lblPathDT_OFFSET_NSUnit_1.Text = "nsek"
		Me._imgExpertSettings_1.Cursor = System.Windows.Forms.Cursors.Default
		Me.imgExpertSettings.SetIndex(Me._imgExpertSettings_1, CType(1, Short))
		Me._imgExpertSettings_1.Location = New System.Drawing.Point(440, 192)
		Me._imgExpertSettings_1.Name = "_imgExpertSettings_1"
		Me._imgExpertSettings_1.Size = New System.Drawing.Size(41, 33)
		Me._imgExpertSettings_1.TabIndex = 301
		Me._imgExpertSettings_1.TabStop = False
		Me._lblSensorType_1.BackColor = System.Drawing.SystemColors.Control
		Me._lblSensorType_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSensorType_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSensorType_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSensorType.SetIndex(Me._lblSensorType_1, CType(1, Short))
		Me._lblSensorType_1.Location = New System.Drawing.Point(8, 24)
		Me._lblSensorType_1.Name = "_lblSensorType_1"
		Me._lblSensorType_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSensorType_1.Size = New System.Drawing.Size(169, 17)
		Me._lblSensorType_1.TabIndex = 31
		Me._lblSensorType_1.Text = "Sensortyp"
		Me._lblSensorType_1.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._tabSwitchPaths_TabPage2.Controls.Add(Me._fraPathSettings_2)
		Me._tabSwitchPaths_TabPage2.Location = New System.Drawing.Point(4, 54)
		Me._tabSwitchPaths_TabPage2.Name = "_tabSwitchPaths_TabPage2"
		Me._tabSwitchPaths_TabPage2.Size = New System.Drawing.Size(511, 243)
		Me._tabSwitchPaths_TabPage2.TabIndex = 2
		Me._tabSwitchPaths_TabPage2.Text = "Tab 2"
		Me._fraPathSettings_2.BackColor = System.Drawing.SystemColors.Control
		Me._fraPathSettings_2.Controls.Add(Me._txtPathRATIO_2)
		Me._fraPathSettings_2.Controls.Add(Me._txtPathWEIGHT_2)
		Me._fraPathSettings_2.Controls.Add(Me._txtPathLEVEL_2)
		Me._fraPathSettings_2.Controls.Add(Me._txtPathDISTANCE_2)
		Me._fraPathSettings_2.Controls.Add(Me._txtPathANGLE_2)
		Me._fraPathSettings_2.Controls.Add(Me._chkPathINVERS_2)
		Me._fraPathSettings_2.Controls.Add(Me._txtPathDT_OFFSET_NS_2)
		Me._fraPathSettings_2.Controls.Add(Me._cmdExpertSettings_2)
		Me._fraPathSettings_2.Controls.Add(Me._cmbSensorType_2)
		Me._fraPathSettings_2.Controls.Add(Me._lblPathRATIO_2)
		Me._fraPathSettings_2.Controls.Add(Me._lblPathWEIGHT_2)
		Me._fraPathSettings_2.Controls.Add(Me._lblPathLEVEL_2)
		Me._fraPathSettings_2.Controls.Add(Me._lblPathLEVELUnit_2)
		Me._fraPathSettings_2.Controls.Add(Me._lblPathDISTANCE_2)
		Me._fraPathSettings_2.Controls.Add(Me._lblPathDISTANCEUnit_2)
		Me._fraPathSettings_2.Controls.Add(Me._lblPathANGLE_2)
		Me._fraPathSettings_2.Controls.Add(Me._lblPathANGLEUnit_2)
		Me._fraPathSettings_2.Controls.Add(Me._lblPathINVERS_2)
		Me._fraPathSettings_2.Controls.Add(Me._lblPathDT_OFFSET_NS_2)
		Me._fraPathSettings_2.Controls.Add(Me._lblPathDT_OFFSET_NSUnit_2)
		Me._fraPathSettings_2.Controls.Add(Me._imgExpertSettings_2)
		Me._fraPathSettings_2.Controls.Add(Me._lblSensorType_2)
		Me._fraPathSettings_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraPathSettings_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraPathSettings.SetIndex(Me._fraPathSettings_2, CType(2, Short))
		Me._fraPathSettings_2.Location = New System.Drawing.Point(8, 48)
		Me._fraPathSettings_2.Name = "_fraPathSettings_2"
		Me._fraPathSettings_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraPathSettings_2.Size = New System.Drawing.Size(481, 225)
		Me._fraPathSettings_2.TabIndex = 41
		Me._fraPathSettings_2.TabStop = False
		Me._fraPathSettings_2.Text = "Pfad definieren"
		Me._txtPathRATIO_2.AcceptsReturn = True
		Me._txtPathRATIO_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtPathRATIO_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPathRATIO_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPathRATIO_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPathRATIO.SetIndex(Me._txtPathRATIO_2, CType(2, Short))
		Me._txtPathRATIO_2.Location = New System.Drawing.Point(184, 192)
		Me._txtPathRATIO_2.MaxLength = 0
		Me._txtPathRATIO_2.Name = "_txtPathRATIO_2"
		Me._txtPathRATIO_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPathRATIO_2.Size = New System.Drawing.Size(113, 23)
		Me._txtPathRATIO_2.TabIndex = 303
		Me._txtPathRATIO_2.Text = "1.0"
		Me._txtPathWEIGHT_2.AcceptsReturn = True
		Me._txtPathWEIGHT_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtPathWEIGHT_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPathWEIGHT_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPathWEIGHT_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPathWEIGHT.SetIndex(Me._txtPathWEIGHT_2, CType(2, Short))
		Me._txtPathWEIGHT_2.Location = New System.Drawing.Point(184, 168)
		Me._txtPathWEIGHT_2.MaxLength = 0
		Me._txtPathWEIGHT_2.Name = "_txtPathWEIGHT_2"
		Me._txtPathWEIGHT_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPathWEIGHT_2.Size = New System.Drawing.Size(113, 23)
		Me._txtPathWEIGHT_2.TabIndex = 301
		Me._txtPathWEIGHT_2.Text = "1.0"
		Me._txtPathLEVEL_2.AcceptsReturn = True
		Me._txtPathLEVEL_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtPathLEVEL_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPathLEVEL_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPathLEVEL_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPathLEVEL.SetIndex(Me._txtPathLEVEL_2, CType(2, Short))
		Me._txtPathLEVEL_2.Location = New System.Drawing.Point(184, 48)
		Me._txtPathLEVEL_2.MaxLength = 0
		Me._txtPathLEVEL_2.Name = "_txtPathLEVEL_2"
		Me._txtPathLEVEL_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPathLEVEL_2.Size = New System.Drawing.Size(113, 23)
		Me._txtPathLEVEL_2.TabIndex = 48
		Me._txtPathLEVEL_2.Text = "0"
		Me._txtPathDISTANCE_2.AcceptsReturn = True
		Me._txtPathDISTANCE_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtPathDISTANCE_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPathDISTANCE_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPathDISTANCE_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPathDISTANCE.SetIndex(Me._txtPathDISTANCE_2, CType(2, Short))
		Me._txtPathDISTANCE_2.Location = New System.Drawing.Point(184, 72)
		Me._txtPathDISTANCE_2.MaxLength = 0
		Me._txtPathDISTANCE_2.Name = "_txtPathDISTANCE_2"
		Me._txtPathDISTANCE_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPathDISTANCE_2.Size = New System.Drawing.Size(113, 23)
		Me._txtPathDISTANCE_2.TabIndex = 47
		Me._txtPathDISTANCE_2.Text = "0"
		Me._txtPathANGLE_2.AcceptsReturn = True
		Me._txtPathANGLE_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtPathANGLE_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPathANGLE_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPathANGLE_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPathANGLE.SetIndex(Me._txtPathANGLE_2, CType(2, Short))
		Me._txtPathANGLE_2.Location = New System.Drawing.Point(184, 96)
		Me._txtPathANGLE_2.MaxLength = 0
		Me._txtPathANGLE_2.Name = "_txtPathANGLE_2"
		Me._txtPathANGLE_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPathANGLE_2.Size = New System.Drawing.Size(113, 23)
		Me._txtPathANGLE_2.TabIndex = 46
		Me._txtPathANGLE_2.Text = "45"
		Me._chkPathINVERS_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkPathINVERS_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPathINVERS_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPathINVERS_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPathINVERS.SetIndex(Me._chkPathINVERS_2, CType(2, Short))
		Me._chkPathINVERS_2.Location = New System.Drawing.Point(184, 120)
		Me._chkPathINVERS_2.Name = "_chkPathINVERS_2"
		Me._chkPathINVERS_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPathINVERS_2.Size = New System.Drawing.Size(17, 17)
		Me._chkPathINVERS_2.TabIndex = 45
		Me._chkPathINVERS_2.UseVisualStyleBackColor = False
		Me._txtPathDT_OFFSET_NS_2.AcceptsReturn = True
		Me._txtPathDT_OFFSET_NS_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtPathDT_OFFSET_NS_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtPathDT_OFFSET_NS_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtPathDT_OFFSET_NS_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPathDT_OFFSET_NS.SetIndex(Me._txtPathDT_OFFSET_NS_2, CType(2, Short))
		Me._txtPathDT_OFFSET_NS_2.Location = New System.Drawing.Point(184, 144)
		Me._txtPathDT_OFFSET_NS_2.MaxLength = 0
		Me._txtPathDT_OFFSET_NS_2.Name = "_txtPathDT_OFFSET_NS_2"
		Me._txtPathDT_OFFSET_NS_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtPathDT_OFFSET_NS_2.Size = New System.Drawing.Size(113, 23)
		Me._txtPathDT_OFFSET_NS_2.TabIndex = 44
		Me._txtPathDT_OFFSET_NS_2.Text = "0"
		Me._cmdExpertSettings_2.BackColor = System.Drawing.SystemColors.Control
		Me._cmdExpertSettings_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdExpertSettings_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdExpertSettings_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdExpertSettings.SetIndex(Me._cmdExpertSettings_2, CType(2, Short))
		Me._cmdExpertSettings_2.Location = New System.Drawing.Point(376, 16)
		Me._cmdExpertSettings_2.Name = "_cmdExpertSettings_2"
		Me._cmdExpertSettings_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdExpertSettings_2.Size = New System.Drawing.Size(97, 41)
		Me._cmdExpertSettings_2.TabIndex = 43
		Me._cmdExpertSettings_2.Text = "Experten - Einstellungen"
		Me._cmdExpertSettings_2.UseVisualStyleBackColor = False
		Me._cmbSensorType_2.BackColor = System.Drawing.SystemColors.Window
		Me._cmbSensorType_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmbSensorType_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cmbSensorType_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmbSensorType_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbSensorType.SetIndex(Me._cmbSensorType_2, CType(2, Short))
		Me._cmbSensorType_2.Location = New System.Drawing.Point(184, 24)
		Me._cmbSensorType_2.Name = "_cmbSensorType_2"
		Me._cmbSensorType_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmbSensorType_2.Size = New System.Drawing.Size(113, 24)
		Me._cmbSensorType_2.TabIndex = 42
		Me._lblPathRATIO_2.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathRATIO_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathRATIO_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathRATIO_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathRATIO.SetIndex(Me._lblPathRATIO_2, CType(2, Short))
		Me._lblPathRATIO_2.Location = New System.Drawing.Point(8, 192)
		Me._lblPathRATIO_2.Name = "_lblPathRATIO_2"
		Me._lblPathRATIO_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathRATIO_2.Size = New System.Drawing.Size(169, 23)
		Me._lblPathRATIO_2.TabIndex = 304
		Me._lblPathRATIO_2.Text = "Pfadverhältnis"
		Me._lblPathRATIO_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblPathWEIGHT_2.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathWEIGHT_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathWEIGHT_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathWEIGHT_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathWEIGHT.SetIndex(Me._lblPathWEIGHT_2, CType(2, Short))
		Me._lblPathWEIGHT_2.Location = New System.Drawing.Point(8, 168)
		Me._lblPathWEIGHT_2.Name = "_lblPathWEIGHT_2"
		Me._lblPathWEIGHT_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathWEIGHT_2.Size = New System.Drawing.Size(169, 23)
		Me._lblPathWEIGHT_2.TabIndex = 302
		Me._lblPathWEIGHT_2.Text = "Pfadgewichtung"
		Me._lblPathWEIGHT_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblPathLEVEL_2.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathLEVEL_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathLEVEL_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathLEVEL_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathLEVEL.SetIndex(Me._lblPathLEVEL_2, CType(2, Short))
		Me._lblPathLEVEL_2.Location = New System.Drawing.Point(8, 48)
		Me._lblPathLEVEL_2.Name = "_lblPathLEVEL_2"
		Me._lblPathLEVEL_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathLEVEL_2.Size = New System.Drawing.Size(169, 23)
		Me._lblPathLEVEL_2.TabIndex = 58
		Me._lblPathLEVEL_2.Text = "Installationshöhe"
		Me._lblPathLEVEL_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblPathLEVELUnit_2.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathLEVELUnit_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathLEVELUnit_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathLEVELUnit_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathLEVELUnit.SetIndex(Me._lblPathLEVELUnit_2, CType(2, Short))
		Me._lblPathLEVELUnit_2.Location = New System.Drawing.Point(304, 48)
		Me._lblPathLEVELUnit_2.Name = "_lblPathLEVELUnit_2"
		Me._lblPathLEVELUnit_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathLEVELUnit_2.Size = New System.Drawing.Size(65, 24)
		Me._lblPathLEVELUnit_2.TabIndex = 57
		Me._lblPathLEVELUnit_2.Text = "m"
		Me._lblPathDISTANCE_2.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathDISTANCE_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathDISTANCE_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathDISTANCE_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathDISTANCE.SetIndex(Me._lblPathDISTANCE_2, CType(2, Short))
		Me._lblPathDISTANCE_2.Location = New System.Drawing.Point(8, 72)
		Me._lblPathDISTANCE_2.Name = "_lblPathDISTANCE_2"
		Me._lblPathDISTANCE_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathDISTANCE_2.Size = New System.Drawing.Size(169, 23)
		Me._lblPathDISTANCE_2.TabIndex = 56
		Me._lblPathDISTANCE_2.Text = "Pfadlänge"
		Me._lblPathDISTANCE_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblPathDISTANCEUnit_2.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathDISTANCEUnit_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathDISTANCEUnit_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathDISTANCEUnit_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathDISTANCEUnit.SetIndex(Me._lblPathDISTANCEUnit_2, CType(2, Short))
		Me._lblPathDISTANCEUnit_2.Location = New System.Drawing.Point(304, 72)
		Me._lblPathDISTANCEUnit_2.Name = "_lblPathDISTANCEUnit_2"
		Me._lblPathDISTANCEUnit_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathDISTANCEUnit_2.Size = New System.Drawing.Size(65, 24)
		Me._lblPathDISTANCEUnit_2.TabIndex = 55
		Me._lblPathDISTANCEUnit_2.Text = "m"
		Me._lblPathANGLE_2.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathANGLE_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathANGLE_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathANGLE_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathANGLE.SetIndex(Me._lblPathANGLE_2, CType(2, Short))
		Me._lblPathANGLE_2.Location = New System.Drawing.Point(8, 96)
		Me._lblPathANGLE_2.Name = "_lblPathANGLE_2"
		Me._lblPathANGLE_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathANGLE_2.Size = New System.Drawing.Size(169, 23)
		Me._lblPathANGLE_2.TabIndex = 54
		Me._lblPathANGLE_2.Text = "Pfadwinkel"
		Me._lblPathANGLE_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblPathANGLEUnit_2.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathANGLEUnit_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathANGLEUnit_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathANGLEUnit_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathANGLEUnit.SetIndex(Me._lblPathANGLEUnit_2, CType(2, Short))
		Me._lblPathANGLEUnit_2.Location = New System.Drawing.Point(304, 96)
		Me._lblPathANGLEUnit_2.Name = "_lblPathANGLEUnit_2"
		Me._lblPathANGLEUnit_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathANGLEUnit_2.Size = New System.Drawing.Size(65, 24)
		Me._lblPathANGLEUnit_2.TabIndex = 53
		Me._lblPathANGLEUnit_2.Text = "° (Grad)"
		Me._lblPathINVERS_2.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathINVERS_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathINVERS_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathINVERS_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathINVERS.SetIndex(Me._lblPathINVERS_2, CType(2, Short))
		Me._lblPathINVERS_2.Location = New System.Drawing.Point(8, 120)
		Me._lblPathINVERS_2.Name = "_lblPathINVERS_2"
		Me._lblPathINVERS_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathINVERS_2.Size = New System.Drawing.Size(169, 23)
		Me._lblPathINVERS_2.TabIndex = 52
		Me._lblPathINVERS_2.Text = "Pfad invertieren"
		Me._lblPathINVERS_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblPathDT_OFFSET_NS_2.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathDT_OFFSET_NS_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathDT_OFFSET_NS_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathDT_OFFSET_NS_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathDT_OFFSET_NS.SetIndex(Me._lblPathDT_OFFSET_NS_2, CType(2, Short))
		Me._lblPathDT_OFFSET_NS_2.Location = New System.Drawing.Point(8, 144)
		Me._lblPathDT_OFFSET_NS_2.Name = "_lblPathDT_OFFSET_NS_2"
		Me._lblPathDT_OFFSET_NS_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathDT_OFFSET_NS_2.Size = New System.Drawing.Size(169, 23)
		Me._lblPathDT_OFFSET_NS_2.TabIndex = 51
		Me._lblPathDT_OFFSET_NS_2.Text = "Nullpunkt Offset"
		Me._lblPathDT_OFFSET_NS_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblPathDT_OFFSET_NSUnit_2.BackColor = System.Drawing.SystemColors.Control
		Me._lblPathDT_OFFSET_NSUnit_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPathDT_OFFSET_NSUnit_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblPathDT_OFFSET_NSUnit_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPathDT_OFFSET_NSUnit.SetIndex(Me._lblPathDT_OFFSET_NSUnit_2, CType(2, Short))
		Me._lblPathDT_OFFSET_NSUnit_2.Location = New System.Drawing.Point(304, 144)
		Me._lblPathDT_OFFSET_NSUnit_2.Name = "_lblPathDT_OFFSET_NSUnit_2"
		Me._lblPathDT_OFFSET_NSUnit_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPathDT_OFFSET_NSUnit_2.Size = New System.Drawing.Size(65, 24)
		Me._lblPathDT_OFFSET_NSUnit_2.TabIndex = 50
		Me._lblPathDT_OFFSET_NSUnit_2.Text = "nsek"
		Me._imgExpertSettings_2.Cursor = System.Windows.Forms.Cursors.Default
		Me.imgExpertSettings.SetIndex(Me._imgExpertSettings_2, CType(2, Short))
		Me._imgExpertSettings_2.Location = New System.Drawing.Point(440, 192)
		Me._imgExpertSettings_2.Name = "_imgExpertSettings_2"
		Me._imgExpertSettings_2.Size = New System.Drawing.Size(41, 33)
		Me._imgExpertSettings_2.TabIndex = 305
		Me._imgExpertSettings_2.TabStop = False
		Me._lblSensorType_2.BackColor = System.Drawing.SystemColors.Control
		Me._lblSensorType_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSensorType_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSensorType_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSensorType.SetIndex(Me._lblSensorType_2, CType(2, Short))
		Me._lblSensorType_2.Location = New System.Drawing.Point(8, 24)
		Me._lblSensorType_2.Name = "_lblSensorType_2"
		Me._lblSensorType_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSensorType_2.Size = New System.Drawing.Size(169, 17)
		Me._lblSensorType_2.TabIndex = 49
		Me._lblSensorType_2.Text = "Sensortyp"
		Me._lblSensorType_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._tabSwitchPaths_TabPage3.Controls.Add(Me._fraPathSettings_3)
		Me._tabSwitchPaths_TabPage3.Location = New System.Drawing.Point(4, 54)
		Me._tabSwitchPaths_TabPage3.Name = "_tabSwitchPaths_TabPage3"
		Me._tabSwitchPaths_TabPage3.Size = New System.Drawing.Size(511, 243)
		Me._tabSwitchPaths_TabPage3.TabIndex = 3
		Me._tabSwitchPaths_TabPage3.Text = "Tab 3"
		Me._fraPathSettings_3.BackColor = System.Drawing.SystemColors.Control
		Me._fraPathSettings_3.Controls.Add(Me._txtPathRATIO_3)
		Me._fraPathSettings_3.Controls.Add(Me._txtPathWEIGHT_3)
		Me._fraPathSettings_3.Controls.Add(Me._txtPathLEVEL_3)
		Me._fraPathSettings_3.Controls.Add(Me._txtPathDISTANCE_3)
		Me._fraPathSettings_3.Controls.Add(Me._txtPathANGLE_3)
		Me._fraPathSettings_3.Controls.Add(Me._chkPathINVERS_3)
		Me._fraPathSettings_3.Controls.Add(Me._txtPathDT_OFFSET_NS_3)
		Me._fraPathSettings_3.Controls.Add(Me._cmdExpertSettings_3)
		Me._fraPathSettings_3.Controls.Add(Me._cmbSensorType_3)
		Me._fraPathSettings_3.Controls.Add(Me._lblPathRATIO_3)
		Me._fraPathSettings_3.Controls.Add(Me._lblPathWEIGHT_3)
		Me._fraPathSettings_3.Controls.Add(Me._lblPathLEVEL_3)
		Me._fraPathSettings_3.Controls.Add(Me._lblPathLEVELUnit_3)
		Me._fraPathSettings_3.Controls.Add(Me._lblPathDISTANCE_3)
		Me._fraPathSettings_3.Controls.Add(Me._lblPathDISTANCEUnit_3)
		Me._fraPathSettings_3.Controls.Add(Me._lblPathANGLE_3)
		Me._fraPathSettings_3.Controls.Add(Me._lblPathANGLEUnit_3)
		Me._fraPathSettings_3.Controls.Add(Me._lblPathINVERS_3)
		Me._fraPathSettings_3.Controls.Add(Me._lblPathDT_OFFSET_NS_3)
		Me._fraPathSettings_3.Controls.Add(Me._lblPathDT_OFFSET_NSUnit_3)
		Me._fraPathSettings_3.Controls.Add(Me._imgExpertSettings_3)
		Me._fraPathSettings_3.Controls.Add(Me._lblSensorType_3)
		Me._fraPathSettings_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraPathSettings_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraPathSettings.SetIndex(Me._fraPathSettings_3, CType(3, Short))
		Me._fraPathSettings_3.Location = New System.Drawing.Point(8, 48)
		Me._fraPathSettings_3.Name = "_fraPathSettings_3"
		Me._fraPathSettings_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraPathSettings_3.Size = New System.Drawing.Size(481, 225)
		Me._fraPathSettings_3.TabIndex = 59
		Me._fraPathSettings_3.TabStop = False
		Me._fraPathSettings_3.Text = "Pfad definieren"
		Me._txtPathRATIO_3.AcceptsReturn = True
		Me._txtPathRATIO_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtPathRATIO_3.Cursor = System.Windows.Forms.Cursors.IBeam
	End Sub
#End Region 
End Class
