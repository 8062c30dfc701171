Imports Microsoft.VisualBasic.Compatibility

Partial Class frmPathConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponentPart3()
        Me._txtPathRATIO_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtPathRATIO_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPathRATIO.SetIndex(_txtPathRATIO_3, CType(3, Short))
        Me._txtPathRATIO_3.Location = New System.Drawing.Point(184, 192)
        Me._txtPathRATIO_3.MaxLength = 0
        Me._txtPathRATIO_3.Name = "_txtPathRATIO_3"
        Me._txtPathRATIO_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtPathRATIO_3.Size = New System.Drawing.Size(113, 23)
        Me._txtPathRATIO_3.TabIndex = 307
        Me._txtPathRATIO_3.Text = "1.0"
        Me._txtPathWEIGHT_3.AcceptsReturn = True
        Me._txtPathWEIGHT_3.BackColor = System.Drawing.SystemColors.Window
        Me._txtPathWEIGHT_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtPathWEIGHT_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtPathWEIGHT_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPathWEIGHT.SetIndex(_txtPathWEIGHT_3, CType(3, Short))
        Me._txtPathWEIGHT_3.Location = New System.Drawing.Point(184, 168)
        Me._txtPathWEIGHT_3.MaxLength = 0
        Me._txtPathWEIGHT_3.Name = "_txtPathWEIGHT_3"
        Me._txtPathWEIGHT_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtPathWEIGHT_3.Size = New System.Drawing.Size(113, 23)
        Me._txtPathWEIGHT_3.TabIndex = 305
        Me._txtPathWEIGHT_3.Text = "1.0"
        Me._txtPathLEVEL_3.AcceptsReturn = True
        Me._txtPathLEVEL_3.BackColor = System.Drawing.SystemColors.Window
        Me._txtPathLEVEL_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtPathLEVEL_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtPathLEVEL_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPathLEVEL.SetIndex(_txtPathLEVEL_3, CType(3, Short))
        Me._txtPathLEVEL_3.Location = New System.Drawing.Point(184, 48)
        Me._txtPathLEVEL_3.MaxLength = 0
        Me._txtPathLEVEL_3.Name = "_txtPathLEVEL_3"
        Me._txtPathLEVEL_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtPathLEVEL_3.Size = New System.Drawing.Size(113, 23)
        Me._txtPathLEVEL_3.TabIndex = 66
        Me._txtPathLEVEL_3.Text = "0"
        Me._txtPathDISTANCE_3.AcceptsReturn = True
        Me._txtPathDISTANCE_3.BackColor = System.Drawing.SystemColors.Window
        Me._txtPathDISTANCE_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtPathDISTANCE_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtPathDISTANCE_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPathDISTANCE.SetIndex(_txtPathDISTANCE_3, CType(3, Short))
        Me._txtPathDISTANCE_3.Location = New System.Drawing.Point(184, 72)
        Me._txtPathDISTANCE_3.MaxLength = 0
        Me._txtPathDISTANCE_3.Name = "_txtPathDISTANCE_3"
        Me._txtPathDISTANCE_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtPathDISTANCE_3.Size = New System.Drawing.Size(113, 23)
        Me._txtPathDISTANCE_3.TabIndex = 65
        Me._txtPathDISTANCE_3.Text = "0"
        Me._txtPathANGLE_3.AcceptsReturn = True
        Me._txtPathANGLE_3.BackColor = System.Drawing.SystemColors.Window
        Me._txtPathANGLE_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtPathANGLE_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtPathANGLE_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPathANGLE.SetIndex(_txtPathANGLE_3, CType(3, Short))
        Me._txtPathANGLE_3.Location = New System.Drawing.Point(184, 96)
        Me._txtPathANGLE_3.MaxLength = 0
        Me._txtPathANGLE_3.Name = "_txtPathANGLE_3"
        Me._txtPathANGLE_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtPathANGLE_3.Size = New System.Drawing.Size(113, 23)
        Me._txtPathANGLE_3.TabIndex = 64
        Me._txtPathANGLE_3.Text = "45"
        Me._chkPathINVERS_3.BackColor = System.Drawing.SystemColors.Control
        Me._chkPathINVERS_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkPathINVERS_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkPathINVERS_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkPathINVERS.SetIndex(_chkPathINVERS_3, CType(3, Short))
        Me._chkPathINVERS_3.Location = New System.Drawing.Point(184, 120)
        Me._chkPathINVERS_3.Name = "_chkPathINVERS_3"
        Me._chkPathINVERS_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkPathINVERS_3.Size = New System.Drawing.Size(17, 17)
        Me._chkPathINVERS_3.TabIndex = 63
        Me._chkPathINVERS_3.UseVisualStyleBackColor = False
        Me._txtPathDT_OFFSET_NS_3.AcceptsReturn = True
        Me._txtPathDT_OFFSET_NS_3.BackColor = System.Drawing.SystemColors.Window
        Me._txtPathDT_OFFSET_NS_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtPathDT_OFFSET_NS_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtPathDT_OFFSET_NS_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPathDT_OFFSET_NS.SetIndex(_txtPathDT_OFFSET_NS_3, CType(3, Short))
        Me._txtPathDT_OFFSET_NS_3.Location = New System.Drawing.Point(184, 144)
        Me._txtPathDT_OFFSET_NS_3.MaxLength = 0
        Me._txtPathDT_OFFSET_NS_3.Name = "_txtPathDT_OFFSET_NS_3"
        Me._txtPathDT_OFFSET_NS_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtPathDT_OFFSET_NS_3.Size = New System.Drawing.Size(113, 23)
        Me._txtPathDT_OFFSET_NS_3.TabIndex = 62
        Me._txtPathDT_OFFSET_NS_3.Text = "0"
        Me._cmdExpertSettings_3.BackColor = System.Drawing.SystemColors.Control
        Me._cmdExpertSettings_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdExpertSettings_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdExpertSettings_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdExpertSettings.SetIndex(_cmdExpertSettings_3, CType(3, Short))
        Me._cmdExpertSettings_3.Location = New System.Drawing.Point(376, 16)
        Me._cmdExpertSettings_3.Name = "_cmdExpertSettings_3"
        Me._cmdExpertSettings_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdExpertSettings_3.Size = New System.Drawing.Size(97, 41)
        Me._cmdExpertSettings_3.TabIndex = 61
        Me._cmdExpertSettings_3.Text = "Experten - Einstellungen"
        Me._cmdExpertSettings_3.UseVisualStyleBackColor = False
        Me._cmbSensorType_3.BackColor = System.Drawing.SystemColors.Window
        Me._cmbSensorType_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmbSensorType_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cmbSensorType_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmbSensorType_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSensorType.SetIndex(_cmbSensorType_3, CType(3, Short))
        Me._cmbSensorType_3.Location = New System.Drawing.Point(184, 24)
        Me._cmbSensorType_3.Name = "_cmbSensorType_3"
        Me._cmbSensorType_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmbSensorType_3.Size = New System.Drawing.Size(113, 24)
        Me._cmbSensorType_3.TabIndex = 60
        Me._lblPathRATIO_3.BackColor = System.Drawing.SystemColors.Control
        Me._lblPathRATIO_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPathRATIO_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblPathRATIO_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathRATIO.SetIndex(_lblPathRATIO_3, CType(3, Short))
        Me._lblPathRATIO_3.Location = New System.Drawing.Point(8, 192)
        Me._lblPathRATIO_3.Name = "_lblPathRATIO_3"
        Me._lblPathRATIO_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPathRATIO_3.Size = New System.Drawing.Size(169, 23)
        Me._lblPathRATIO_3.TabIndex = 308
        Me._lblPathRATIO_3.Text = "Pfadverhältnis"
        Me._lblPathRATIO_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._lblPathWEIGHT_3.BackColor = System.Drawing.SystemColors.Control
        Me._lblPathWEIGHT_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPathWEIGHT_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblPathWEIGHT_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathWEIGHT.SetIndex(_lblPathWEIGHT_3, CType(3, Short))
        Me._lblPathWEIGHT_3.Location = New System.Drawing.Point(8, 168)
        Me._lblPathWEIGHT_3.Name = "_lblPathWEIGHT_3"
        Me._lblPathWEIGHT_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPathWEIGHT_3.Size = New System.Drawing.Size(169, 23)
        Me._lblPathWEIGHT_3.TabIndex = 306
        Me._lblPathWEIGHT_3.Text = "Pfadgewichtung"
        Me._lblPathWEIGHT_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._lblPathLEVEL_3.BackColor = System.Drawing.SystemColors.Control
        Me._lblPathLEVEL_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPathLEVEL_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblPathLEVEL_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathLEVEL.SetIndex(_lblPathLEVEL_3, CType(3, Short))
        Me._lblPathLEVEL_3.Location = New System.Drawing.Point(8, 48)
        Me._lblPathLEVEL_3.Name = "_lblPathLEVEL_3"
        Me._lblPathLEVEL_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPathLEVEL_3.Size = New System.Drawing.Size(169, 23)
        Me._lblPathLEVEL_3.TabIndex = 76
        Me._lblPathLEVEL_3.Text = "Installationshöhe"
        Me._lblPathLEVEL_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._lblPathLEVELUnit_3.BackColor = System.Drawing.SystemColors.Control
        Me._lblPathLEVELUnit_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPathLEVELUnit_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblPathLEVELUnit_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathLEVELUnit.SetIndex(_lblPathLEVELUnit_3, CType(3, Short))
        Me._lblPathLEVELUnit_3.Location = New System.Drawing.Point(304, 48)
        Me._lblPathLEVELUnit_3.Name = "_lblPathLEVELUnit_3"
        Me._lblPathLEVELUnit_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPathLEVELUnit_3.Size = New System.Drawing.Size(65, 24)
        Me._lblPathLEVELUnit_3.TabIndex = 75
        Me._lblPathLEVELUnit_3.Text = "m"
        Me._lblPathDISTANCE_3.BackColor = System.Drawing.SystemColors.Control
        Me._lblPathDISTANCE_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPathDISTANCE_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblPathDISTANCE_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathDISTANCE.SetIndex(_lblPathDISTANCE_3, CType(3, Short))
        Me._lblPathDISTANCE_3.Location = New System.Drawing.Point(8, 72)
        Me._lblPathDISTANCE_3.Name = "_lblPathDISTANCE_3"
        Me._lblPathDISTANCE_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPathDISTANCE_3.Size = New System.Drawing.Size(169, 23)
        Me._lblPathDISTANCE_3.TabIndex = 74
        Me._lblPathDISTANCE_3.Text = "Pfadlänge"
        Me._lblPathDISTANCE_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._lblPathDISTANCEUnit_3.BackColor = System.Drawing.SystemColors.Control
        Me._lblPathDISTANCEUnit_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPathDISTANCEUnit_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblPathDISTANCEUnit_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathDISTANCEUnit.SetIndex(_lblPathDISTANCEUnit_3, CType(3, Short))
        Me._lblPathDISTANCEUnit_3.Location = New System.Drawing.Point(304, 72)
        Me._lblPathDISTANCEUnit_3.Name = "_lblPathDISTANCEUnit_3"
        Me._lblPathDISTANCEUnit_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPathDISTANCEUnit_3.Size = New System.Drawing.Size(65, 24)
        Me._lblPathDISTANCEUnit_3.TabIndex = 73
        Me._lblPathDISTANCEUnit_3.Text = "m"
        Me._lblPathANGLE_3.BackColor = System.Drawing.SystemColors.Control
        Me._lblPathANGLE_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPathANGLE_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblPathANGLE_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathANGLE.SetIndex(_lblPathANGLE_3, CType(3, Short))
        Me._lblPathANGLE_3.Location = New System.Drawing.Point(8, 96)
        Me._lblPathANGLE_3.Name = "_lblPathANGLE_3"
        Me._lblPathANGLE_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPathANGLE_3.Size = New System.Drawing.Size(169, 23)
        Me._lblPathANGLE_3.TabIndex = 72
        Me._lblPathANGLE_3.Text = "Pfadwinkel"
        Me._lblPathANGLE_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._lblPathANGLEUnit_3.BackColor = System.Drawing.SystemColors.Control
        Me._lblPathANGLEUnit_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPathANGLEUnit_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblPathANGLEUnit_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathANGLEUnit.SetIndex(_lblPathANGLEUnit_3, CType(3, Short))
        Me._lblPathANGLEUnit_3.Location = New System.Drawing.Point(304, 96)
        Me._lblPathANGLEUnit_3.Name = "_lblPathANGLEUnit_3"
        Me._lblPathANGLEUnit_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPathANGLEUnit_3.Size = New System.Drawing.Size(65, 24)
        Me._lblPathANGLEUnit_3.TabIndex = 71
        Me._lblPathANGLEUnit_3.Text = "° (Grad)"
        Me._lblPathINVERS_3.BackColor = System.Drawing.SystemColors.Control
        Me._lblPathINVERS_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPathINVERS_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblPathINVERS_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathINVERS.SetIndex(_lblPathINVERS_3, CType(3, Short))
        Me._lblPathINVERS_3.Location = New System.Drawing.Point(8, 120)
        Me._lblPathINVERS_3.Name = "_lblPathINVERS_3"
        Me._lblPathINVERS_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPathINVERS_3.Size = New System.Drawing.Size(169, 23)
        Me._lblPathINVERS_3.TabIndex = 70
        Me._lblPathINVERS_3.Text = "Pfad invertieren"
        Me._lblPathINVERS_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._lblPathDT_OFFSET_NS_3.BackColor = System.Drawing.SystemColors.Control
        Me._lblPathDT_OFFSET_NS_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPathDT_OFFSET_NS_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblPathDT_OFFSET_NS_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathDT_OFFSET_NS.SetIndex(_lblPathDT_OFFSET_NS_3, CType(3, Short))
        Me._lblPathDT_OFFSET_NS_3.Location = New System.Drawing.Point(8, 144)
        Me._lblPathDT_OFFSET_NS_3.Name = "_lblPathDT_OFFSET_NS_3"
        Me._lblPathDT_OFFSET_NS_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPathDT_OFFSET_NS_3.Size = New System.Drawing.Size(169, 23)
        Me._lblPathDT_OFFSET_NS_3.TabIndex = 69
        Me._lblPathDT_OFFSET_NS_3.Text = "Nullpunkt Offset"
        Me._lblPathDT_OFFSET_NS_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._lblPathDT_OFFSET_NSUnit_3.BackColor = System.Drawing.SystemColors.Control
        Me._lblPathDT_OFFSET_NSUnit_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPathDT_OFFSET_NSUnit_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblPathDT_OFFSET_NSUnit_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathDT_OFFSET_NSUnit.SetIndex(_lblPathDT_OFFSET_NSUnit_3, CType(3, Short))
        Me._lblPathDT_OFFSET_NSUnit_3.Location = New System.Drawing.Point(304, 144)
        Me._lblPathDT_OFFSET_NSUnit_3.Name = "_lblPathDT_OFFSET_NSUnit_3"
        Me._lblPathDT_OFFSET_NSUnit_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPathDT_OFFSET_NSUnit_3.Size = New System.Drawing.Size(65, 24)
        Me._lblPathDT_OFFSET_NSUnit_3.TabIndex = 68
        Me._lblPathDT_OFFSET_NSUnit_3.Text = "nsek"
        Me._imgExpertSettings_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgExpertSettings.SetIndex(_imgExpertSettings_3, CType(3, Short))
        Me._imgExpertSettings_3.Location = New System.Drawing.Point(440, 192)
        Me._imgExpertSettings_3.Name = "_imgExpertSettings_3"
        Me._imgExpertSettings_3.Size = New System.Drawing.Size(41, 33)
        Me._imgExpertSettings_3.TabIndex = 309
        Me._imgExpertSettings_3.TabStop = False
        Me._lblSensorType_3.BackColor = System.Drawing.SystemColors.Control
        Me._lblSensorType_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblSensorType_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblSensorType_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSensorType.SetIndex(_lblSensorType_3, CType(3, Short))
        Me._lblSensorType_3.Location = New System.Drawing.Point(8, 24)
        Me._lblSensorType_3.Name = "_lblSensorType_3"
        Me._lblSensorType_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblSensorType_3.Size = New System.Drawing.Size(169, 17)
        Me._lblSensorType_3.TabIndex = 67
        Me._lblSensorType_3.Text = "Sensortyp"
        Me._lblSensorType_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._tabSwitchPaths_TabPage4.Controls.Add(_fraPathSettings_4)
        Me._tabSwitchPaths_TabPage4.Location = New System.Drawing.Point(4, 54)
        Me._tabSwitchPaths_TabPage4.Name = "_tabSwitchPaths_TabPage4"
        Me._tabSwitchPaths_TabPage4.Size = New System.Drawing.Size(511, 243)
        Me._tabSwitchPaths_TabPage4.TabIndex = 4
        Me._tabSwitchPaths_TabPage4.Text = "Tab 4"
        Me._fraPathSettings_4.BackColor = System.Drawing.SystemColors.Control
        Me._fraPathSettings_4.Controls.Add(_txtPathRATIO_4)
        Me._fraPathSettings_4.Controls.Add(_txtPathWEIGHT_4)
        Me._fraPathSettings_4.Controls.Add(_txtPathLEVEL_4)
        Me._fraPathSettings_4.Controls.Add(_txtPathDISTANCE_4)
        Me._fraPathSettings_4.Controls.Add(_txtPathANGLE_4)
        Me._fraPathSettings_4.Controls.Add(_chkPathINVERS_4)
        Me._fraPathSettings_4.Controls.Add(_txtPathDT_OFFSET_NS_4)
        Me._fraPathSettings_4.Controls.Add(_cmdExpertSettings_4)
        Me._fraPathSettings_4.Controls.Add(_cmbSensorType_4)
        Me._fraPathSettings_4.Controls.Add(_lblPathRATIO_4)
        Me._fraPathSettings_4.Controls.Add(_lblPathWEIGHT_4)
        Me._fraPathSettings_4.Controls.Add(_lblPathLEVEL_4)
        Me._fraPathSettings_4.Controls.Add(_lblPathLEVELUnit_4)
        Me._fraPathSettings_4.Controls.Add(_lblPathDISTANCE_4)
        Me._fraPathSettings_4.Controls.Add(_lblPathDISTANCEUnit_4)
        Me._fraPathSettings_4.Controls.Add(_lblPathANGLE_4)
        Me._fraPathSettings_4.Controls.Add(_lblPathANGLEUnit_4)
        Me._fraPathSettings_4.Controls.Add(_lblPathINVERS_4)
        Me._fraPathSettings_4.Controls.Add(_lblPathDT_OFFSET_NS_4)
        Me._fraPathSettings_4.Controls.Add(_lblPathDT_OFFSET_NSUnit_4)
        Me._fraPathSettings_4.Controls.Add(_imgExpertSettings_4)
        Me._fraPathSettings_4.Controls.Add(_lblSensorType_4)
        Me._fraPathSettings_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fraPathSettings_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraPathSettings.SetIndex(_fraPathSettings_4, CType(4, Short))
        Me._fraPathSettings_4.Location = New System.Drawing.Point(8, 48)
        Me._fraPathSettings_4.Name = "_fraPathSettings_4"
        Me._fraPathSettings_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraPathSettings_4.Size = New System.Drawing.Size(481, 225)
        Me._fraPathSettings_4.TabIndex = 77
        Me._fraPathSettings_4.TabStop = False
        Me._fraPathSettings_4.Text = "Pfad definieren"
        Me._txtPathRATIO_4.AcceptsReturn = True
        Me._txtPathRATIO_4.BackColor = System.Drawing.SystemColors.Window
        Me._txtPathRATIO_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtPathRATIO_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtPathRATIO_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPathRATIO.SetIndex(_txtPathRATIO_4, CType(4, Short))
        Me._txtPathRATIO_4.Location = New System.Drawing.Point(184, 192)
        Me._txtPathRATIO_4.MaxLength = 0
        Me._txtPathRATIO_4.Name = "_txtPathRATIO_4"
        Me._txtPathRATIO_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtPathRATIO_4.Size = New System.Drawing.Size(113, 23)
        Me._txtPathRATIO_4.TabIndex = 311
        Me._txtPathRATIO_4.Text = "1.0"
        Me._txtPathWEIGHT_4.AcceptsReturn = True
        Me._txtPathWEIGHT_4.BackColor = System.Drawing.SystemColors.Window
        Me._txtPathWEIGHT_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtPathWEIGHT_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtPathWEIGHT_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPathWEIGHT.SetIndex(_txtPathWEIGHT_4, CType(4, Short))
        Me._txtPathWEIGHT_4.Location = New System.Drawing.Point(184, 168)
        Me._txtPathWEIGHT_4.MaxLength = 0
        Me._txtPathWEIGHT_4.Name = "_txtPathWEIGHT_4"
        Me._txtPathWEIGHT_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtPathWEIGHT_4.Size = New System.Drawing.Size(113, 23)
        Me._txtPathWEIGHT_4.TabIndex = 309
        Me._txtPathWEIGHT_4.Text = "1.0"
        Me._txtPathLEVEL_4.AcceptsReturn = True
        Me._txtPathLEVEL_4.BackColor = System.Drawing.SystemColors.Window
        Me._txtPathLEVEL_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtPathLEVEL_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtPathLEVEL_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPathLEVEL.SetIndex(_txtPathLEVEL_4, CType(4, Short))
        Me._txtPathLEVEL_4.Location = New System.Drawing.Point(184, 48)
        Me._txtPathLEVEL_4.MaxLength = 0
        Me._txtPathLEVEL_4.Name = "_txtPathLEVEL_4"
        Me._txtPathLEVEL_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtPathLEVEL_4.Size = New System.Drawing.Size(113, 23)
        Me._txtPathLEVEL_4.TabIndex = 84
        Me._txtPathLEVEL_4.Text = "0"
        Me._txtPathDISTANCE_4.AcceptsReturn = True
        Me._txtPathDISTANCE_4.BackColor = System.Drawing.SystemColors.Window
        Me._txtPathDISTANCE_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtPathDISTANCE_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtPathDISTANCE_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPathDISTANCE.SetIndex(_txtPathDISTANCE_4, CType(4, Short))
        Me._txtPathDISTANCE_4.Location = New System.Drawing.Point(184, 72)
        Me._txtPathDISTANCE_4.MaxLength = 0
        Me._txtPathDISTANCE_4.Name = "_txtPathDISTANCE_4"
        Me._txtPathDISTANCE_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtPathDISTANCE_4.Size = New System.Drawing.Size(113, 23)
        Me._txtPathDISTANCE_4.TabIndex = 83
        Me._txtPathDISTANCE_4.Text = "0"
        Me._txtPathANGLE_4.AcceptsReturn = True
        Me._txtPathANGLE_4.BackColor = System.Drawing.SystemColors.Window
        Me._txtPathANGLE_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtPathANGLE_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtPathANGLE_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPathANGLE.SetIndex(_txtPathANGLE_4, CType(4, Short))
        Me._txtPathANGLE_4.Location = New System.Drawing.Point(184, 96)
        Me._txtPathANGLE_4.MaxLength = 0
        Me._txtPathANGLE_4.Name = "_txtPathANGLE_4"
        Me._txtPathANGLE_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtPathANGLE_4.Size = New System.Drawing.Size(113, 23)
        Me._txtPathANGLE_4.TabIndex = 82
        Me._txtPathANGLE_4.Text = "45"
        Me._chkPathINVERS_4.BackColor = System.Drawing.SystemColors.Control
        Me._chkPathINVERS_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkPathINVERS_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkPathINVERS_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkPathINVERS.SetIndex(_chkPathINVERS_4, CType(4, Short))
        Me._chkPathINVERS_4.Location = New System.Drawing.Point(184, 120)
        Me._chkPathINVERS_4.Name = "_chkPathINVERS_4"
        Me._chkPathINVERS_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkPathINVERS_4.Size = New System.Drawing.Size(17, 17)
        Me._chkPathINVERS_4.TabIndex = 81
        Me._chkPathINVERS_4.UseVisualStyleBackColor = False
        Me._txtPathDT_OFFSET_NS_4.AcceptsReturn = True
        Me._txtPathDT_OFFSET_NS_4.BackColor = System.Drawing.SystemColors.Window
        Me._txtPathDT_OFFSET_NS_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtPathDT_OFFSET_NS_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtPathDT_OFFSET_NS_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPathDT_OFFSET_NS.SetIndex(_txtPathDT_OFFSET_NS_4, CType(4, Short))
        Me._txtPathDT_OFFSET_NS_4.Location = New System.Drawing.Point(184, 144)
        Me._txtPathDT_OFFSET_NS_4.MaxLength = 0
        Me._txtPathDT_OFFSET_NS_4.Name = "_txtPathDT_OFFSET_NS_4"
        Me._txtPathDT_OFFSET_NS_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtPathDT_OFFSET_NS_4.Size = New System.Drawing.Size(113, 23)
        Me._txtPathDT_OFFSET_NS_4.TabIndex = 80
        Me._txtPathDT_OFFSET_NS_4.Text = "0"
        Me._cmdExpertSettings_4.BackColor = System.Drawing.SystemColors.Control
        Me._cmdExpertSettings_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdExpertSettings_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdExpertSettings_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdExpertSettings.SetIndex(_cmdExpertSettings_4, CType(4, Short))
        Me._cmdExpertSettings_4.Location = New System.Drawing.Point(376, 16)
        Me._cmdExpertSettings_4.Name = "_cmdExpertSettings_4"
        Me._cmdExpertSettings_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdExpertSettings_4.Size = New System.Drawing.Size(97, 41)
        Me._cmdExpertSettings_4.TabIndex = 79
        Me._cmdExpertSettings_4.Text = "Experten - Einstellungen"
        Me._cmdExpertSettings_4.UseVisualStyleBackColor = False
        Me._cmbSensorType_4.BackColor = System.Drawing.SystemColors.Window
        Me._cmbSensorType_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmbSensorType_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cmbSensorType_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmbSensorType_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSensorType.SetIndex(_cmbSensorType_4, CType(4, Short))
        Me._cmbSensorType_4.Location = New System.Drawing.Point(184, 24)
        Me._cmbSensorType_4.Name = "_cmbSensorType_4"
        Me._cmbSensorType_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmbSensorType_4.Size = New System.Drawing.Size(113, 24)
        Me._cmbSensorType_4.TabIndex = 78
        Me._lblPathRATIO_4.BackColor = System.Drawing.SystemColors.Control
        Me._lblPathRATIO_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPathRATIO_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblPathRATIO_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathRATIO.SetIndex(_lblPathRATIO_4, CType(4, Short))
        Me._lblPathRATIO_4.Location = New System.Drawing.Point(8, 192)
        Me._lblPathRATIO_4.Name = "_lblPathRATIO_4"
        Me._lblPathRATIO_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPathRATIO_4.Size = New System.Drawing.Size(169, 23)
        Me._lblPathRATIO_4.TabIndex = 312
        Me._lblPathRATIO_4.Text = "Pfadverhältnis"
        Me._lblPathRATIO_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._lblPathWEIGHT_4.BackColor = System.Drawing.SystemColors.Control
        Me._lblPathWEIGHT_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPathWEIGHT_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblPathWEIGHT_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathWEIGHT.SetIndex(_lblPathWEIGHT_4, CType(4, Short))
        Me._lblPathWEIGHT_4.Location = New System.Drawing.Point(8, 168)
        Me._lblPathWEIGHT_4.Name = "_lblPathWEIGHT_4"
        Me._lblPathWEIGHT_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPathWEIGHT_4.Size = New System.Drawing.Size(169, 23)
        Me._lblPathWEIGHT_4.TabIndex = 310
        Me._lblPathWEIGHT_4.Text = "Pfadgewichtung"
        Me._lblPathWEIGHT_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._lblPathLEVEL_4.BackColor = System.Drawing.SystemColors.Control
        Me._lblPathLEVEL_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPathLEVEL_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblPathLEVEL_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathLEVEL.SetIndex(_lblPathLEVEL_4, CType(4, Short))
        Me._lblPathLEVEL_4.Location = New System.Drawing.Point(8, 48)
        Me._lblPathLEVEL_4.Name = "_lblPathLEVEL_4"
        Me._lblPathLEVEL_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPathLEVEL_4.Size = New System.Drawing.Size(169, 23)
        Me._lblPathLEVEL_4.TabIndex = 94
        Me._lblPathLEVEL_4.Text = "Installationshöhe"
        Me._lblPathLEVEL_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._lblPathLEVELUnit_4.BackColor = System.Drawing.SystemColors.Control
        Me._lblPathLEVELUnit_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPathLEVELUnit_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblPathLEVELUnit_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathLEVELUnit.SetIndex(_lblPathLEVELUnit_4, CType(4, Short))
        Me._lblPathLEVELUnit_4.Location = New System.Drawing.Point(304, 48)
        Me._lblPathLEVELUnit_4.Name = "_lblPathLEVELUnit_4"
        Me._lblPathLEVELUnit_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPathLEVELUnit_4.Size = New System.Drawing.Size(65, 24)
        Me._lblPathLEVELUnit_4.TabIndex = 93
        Me._lblPathLEVELUnit_4.Text = "m"
        Me._lblPathDISTANCE_4.BackColor = System.Drawing.SystemColors.Control
        Me._lblPathDISTANCE_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPathDISTANCE_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblPathDISTANCE_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathDISTANCE.SetIndex(_lblPathDISTANCE_4, CType(4, Short))
        Me._lblPathDISTANCE_4.Location = New System.Drawing.Point(8, 72)
        Me._lblPathDISTANCE_4.Name = "_lblPathDISTANCE_4"
        Me._lblPathDISTANCE_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPathDISTANCE_4.Size = New System.Drawing.Size(169, 23)
        Me._lblPathDISTANCE_4.TabIndex = 92
        Me._lblPathDISTANCE_4.Text = "Pfadlänge"
        Me._lblPathDISTANCE_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._lblPathDISTANCEUnit_4.BackColor = System.Drawing.SystemColors.Control
        Me._lblPathDISTANCEUnit_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPathDISTANCEUnit_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblPathDISTANCEUnit_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathDISTANCEUnit.SetIndex(_lblPathDISTANCEUnit_4, CType(4, Short))
        Me._lblPathDISTANCEUnit_4.Location = New System.Drawing.Point(304, 72)
        Me._lblPathDISTANCEUnit_4.Name = "_lblPathDISTANCEUnit_4"
        Me._lblPathDISTANCEUnit_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPathDISTANCEUnit_4.Size = New System.Drawing.Size(65, 24)
        Me._lblPathDISTANCEUnit_4.TabIndex = 91
        Me._lblPathDISTANCEUnit_4.Text = "m"
        Me._lblPathANGLE_4.BackColor = System.Drawing.SystemColors.Control
        Me._lblPathANGLE_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPathANGLE_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblPathANGLE_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathANGLE.SetIndex(_lblPathANGLE_4, CType(4, Short))
        Me._lblPathANGLE_4.Location = New System.Drawing.Point(8, 96)
        Me._lblPathANGLE_4.Name = "_lblPathANGLE_4"
        Me._lblPathANGLE_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPathANGLE_4.Size = New System.Drawing.Size(169, 23)
        Me._lblPathANGLE_4.TabIndex = 90
        Me._lblPathANGLE_4.Text = "Pfadwinkel"
        Me._lblPathANGLE_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._lblPathANGLEUnit_4.BackColor = System.Drawing.SystemColors.Control
        Me._lblPathANGLEUnit_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPathANGLEUnit_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblPathANGLEUnit_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathANGLEUnit.SetIndex(_lblPathANGLEUnit_4, CType(4, Short))
        Me._lblPathANGLEUnit_4.Location = New System.Drawing.Point(304, 96)
        Me._lblPathANGLEUnit_4.Name = "_lblPathANGLEUnit_4"
        Me._lblPathANGLEUnit_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPathANGLEUnit_4.Size = New System.Drawing.Size(65, 24)
        Me._lblPathANGLEUnit_4.TabIndex = 89
        Me._lblPathANGLEUnit_4.Text = "° (Grad)"
        Me._lblPathINVERS_4.BackColor = System.Drawing.SystemColors.Control
        Me._lblPathINVERS_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPathINVERS_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblPathINVERS_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathINVERS.SetIndex(_lblPathINVERS_4, CType(4, Short))
        Me._lblPathINVERS_4.Location = New System.Drawing.Point(8, 120)
        Me._lblPathINVERS_4.Name = "_lblPathINVERS_4"
        Me._lblPathINVERS_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPathINVERS_4.Size = New System.Drawing.Size(169, 23)
        Me._lblPathINVERS_4.TabIndex = 88
        Me._lblPathINVERS_4.Text = "Pfad invertieren"
        Me._lblPathINVERS_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._lblPathDT_OFFSET_NS_4.BackColor = System.Drawing.SystemColors.Control
        Me._lblPathDT_OFFSET_NS_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPathDT_OFFSET_NS_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblPathDT_OFFSET_NS_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathDT_OFFSET_NS.SetIndex(_lblPathDT_OFFSET_NS_4, CType(4, Short))
        Me._lblPathDT_OFFSET_NS_4.Location = New System.Drawing.Point(8, 144)
        Me._lblPathDT_OFFSET_NS_4.Name = "_lblPathDT_OFFSET_NS_4"
        Me._lblPathDT_OFFSET_NS_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPathDT_OFFSET_NS_4.Size = New System.Drawing.Size(169, 23)
        Me._lblPathDT_OFFSET_NS_4.TabIndex = 87
        Me._lblPathDT_OFFSET_NS_4.Text = "Nullpunkt Offset"
        Me._lblPathDT_OFFSET_NS_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._lblPathDT_OFFSET_NSUnit_4.BackColor = System.Drawing.SystemColors.Control
        Me._lblPathDT_OFFSET_NSUnit_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPathDT_OFFSET_NSUnit_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblPathDT_OFFSET_NSUnit_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathDT_OFFSET_NSUnit.SetIndex(_lblPathDT_OFFSET_NSUnit_4, CType(4, Short))
        Me._lblPathDT_OFFSET_NSUnit_4.Location = New System.Drawing.Point(304, 144)
        Me._lblPathDT_OFFSET_NSUnit_4.Name = "_lblPathDT_OFFSET_NSUnit_4"
        Me._lblPathDT_OFFSET_NSUnit_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPathDT_OFFSET_NSUnit_4.Size = New System.Drawing.Size(65, 24)
        Me._lblPathDT_OFFSET_NSUnit_4.TabIndex = 86
        Me._lblPathDT_OFFSET_NSUnit_4.Text = "nsek"
        Me._imgExpertSettings_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgExpertSettings.SetIndex(_imgExpertSettings_4, CType(4, Short))
        Me._imgExpertSettings_4.Location = New System.Drawing.Point(440, 192)
        Me._imgExpertSettings_4.Name = "_imgExpertSettings_4"
        Me._imgExpertSettings_4.Size = New System.Drawing.Size(41, 33)
        Me._imgExpertSettings_4.TabIndex = 313
        Me._imgExpertSettings_4.TabStop = False
        Me._lblSensorType_4.BackColor = System.Drawing.SystemColors.Control
        Me._lblSensorType_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblSensorType_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblSensorType_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSensorType.SetIndex(_lblSensorType_4, CType(4, Short))
        Me._lblSensorType_4.Location = New System.Drawing.Point(8, 24)
        Me._lblSensorType_4.Name = "_lblSensorType_4"
        Me._lblSensorType_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblSensorType_4.Size = New System.Drawing.Size(169, 17)
        Me._lblSensorType_4.TabIndex = 85
        Me._lblSensorType_4.Text = "Sensortyp"
        Me._lblSensorType_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._tabSwitchPaths_TabPage5.Controls.Add(_fraPathSettings_5)
        Me._tabSwitchPaths_TabPage5.Location = New System.Drawing.Point(4, 54)
        Me._tabSwitchPaths_TabPage5.Name = "_tabSwitchPaths_TabPage5"
        Me._tabSwitchPaths_TabPage5.Size = New System.Drawing.Size(511, 243)
        Me._tabSwitchPaths_TabPage5.TabIndex = 5
        Me._tabSwitchPaths_TabPage5.Text = "Tab 5"
        Me._fraPathSettings_5.BackColor = System.Drawing.SystemColors.Control
        Me._fraPathSettings_5.Controls.Add(_txtPathRATIO_5)
        Me._fraPathSettings_5.Controls.Add(_txtPathWEIGHT_5)
        Me._fraPathSettings_5.Controls.Add(_txtPathLEVEL_5)
        Me._fraPathSettings_5.Controls.Add(_txtPathDISTANCE_5)
        Me._fraPathSettings_5.Controls.Add(_txtPathANGLE_5)
        Me._fraPathSettings_5.Controls.Add(_chkPathINVERS_5)
        Me._fraPathSettings_5.Controls.Add(_txtPathDT_OFFSET_NS_5)
        Me._fraPathSettings_5.Controls.Add(_cmdExpertSettings_5)
        Me._fraPathSettings_5.Controls.Add(_cmbSensorType_5)
        Me._fraPathSettings_5.Controls.Add(_lblPathRATIO_5)
        Me._fraPathSettings_5.Controls.Add(_lblPathWEIGHT_5)
        Me._fraPathSettings_5.Controls.Add(_lblPathLEVEL_5)
        Me._fraPathSettings_5.Controls.Add(_lblPathLEVELUnit_5)
        Me._fraPathSettings_5.Controls.Add(_lblPathDISTANCE_5)
        Me._fraPathSettings_5.Controls.Add(_lblPathDISTANCEUnit_5)
        Me._fraPathSettings_5.Controls.Add(_lblPathANGLE_5)
        Me._fraPathSettings_5.Controls.Add(_lblPathANGLEUnit_5)
        Me._fraPathSettings_5.Controls.Add(_lblPathINVERS_5)
        Me._fraPathSettings_5.Controls.Add(_lblPathDT_OFFSET_NS_5)
        Me._fraPathSettings_5.Controls.Add(_lblPathDT_OFFSET_NSUnit_5)
        Me._fraPathSettings_5.Controls.Add(_imgExpertSettings_5)
        Me._fraPathSettings_5.Controls.Add(_lblSensorType_5)
        Me._fraPathSettings_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fraPathSettings_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraPathSettings.SetIndex(_fraPathSettings_5, CType(5, Short))
        Me._fraPathSettings_5.Location = New System.Drawing.Point(8, 48)
        Me._fraPathSettings_5.Name = "_fraPathSettings_5"
        Me._fraPathSettings_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraPathSettings_5.Size = New System.Drawing.Size(481, 225)
        Me._fraPathSettings_5.TabIndex = 95
        Me._fraPathSettings_5.TabStop = False
        Me._fraPathSettings_5.Text = "Pfad definieren"
        Me._txtPathRATIO_5.AcceptsReturn = True
        Me._txtPathRATIO_5.BackColor = System.Drawing.SystemColors.Window
        Me._txtPathRATIO_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtPathRATIO_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtPathRATIO_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPathRATIO.SetIndex(_txtPathRATIO_5, CType(5, Short))
        Me._txtPathRATIO_5.Location = New System.Drawing.Point(184, 192)
        Me._txtPathRATIO_5.MaxLength = 0
        Me._txtPathRATIO_5.Name = "_txtPathRATIO_5"
        Me._txtPathRATIO_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtPathRATIO_5.Size = New System.Drawing.Size(113, 23)
        Me._txtPathRATIO_5.TabIndex = 315
        Me._txtPathRATIO_5.Text = "1.0"
        Me._txtPathWEIGHT_5.AcceptsReturn = True
        Me._txtPathWEIGHT_5.BackColor = System.Drawing.SystemColors.Window
        Me._txtPathWEIGHT_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtPathWEIGHT_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtPathWEIGHT_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPathWEIGHT.SetIndex(_txtPathWEIGHT_5, CType(5, Short))
        Me._txtPathWEIGHT_5.Location = New System.Drawing.Point(184, 168)
        Me._txtPathWEIGHT_5.MaxLength = 0
        Me._txtPathWEIGHT_5.Name = "_txtPathWEIGHT_5"
        Me._txtPathWEIGHT_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtPathWEIGHT_5.Size = New System.Drawing.Size(113, 23)
        Me._txtPathWEIGHT_5.TabIndex = 313
        Me._txtPathWEIGHT_5.Text = "1.0"
        Me._txtPathLEVEL_5.AcceptsReturn = True
        Me._txtPathLEVEL_5.BackColor = System.Drawing.SystemColors.Window
        Me._txtPathLEVEL_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtPathLEVEL_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtPathLEVEL_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPathLEVEL.SetIndex(_txtPathLEVEL_5, CType(5, Short))
        Me._txtPathLEVEL_5.Location = New System.Drawing.Point(184, 48)
        Me._txtPathLEVEL_5.MaxLength = 0
        Me._txtPathLEVEL_5.Name = "_txtPathLEVEL_5"
        Me._txtPathLEVEL_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtPathLEVEL_5.Size = New System.Drawing.Size(113, 23)
        Me._txtPathLEVEL_5.TabIndex = 102
        Me._txtPathLEVEL_5.Text = "0"
        Me._txtPathDISTANCE_5.AcceptsReturn = True
        Me._txtPathDISTANCE_5.BackColor = System.Drawing.SystemColors.Window
        Me._txtPathDISTANCE_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtPathDISTANCE_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtPathDISTANCE_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPathDISTANCE.SetIndex(_txtPathDISTANCE_5, CType(5, Short))
        Me._txtPathDISTANCE_5.Location = New System.Drawing.Point(184, 72)
        Me._txtPathDISTANCE_5.MaxLength = 0
        Me._txtPathDISTANCE_5.Name = "_txtPathDISTANCE_5"
        Me._txtPathDISTANCE_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtPathDISTANCE_5.Size = New System.Drawing.Size(113, 23)
        Me._txtPathDISTANCE_5.TabIndex = 101
        Me._txtPathDISTANCE_5.Text = "0"
        Me._txtPathANGLE_5.AcceptsReturn = True
        Me._txtPathANGLE_5.BackColor = System.Drawing.SystemColors.Window
        Me._txtPathANGLE_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtPathANGLE_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtPathANGLE_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPathANGLE.SetIndex(_txtPathANGLE_5, CType(5, Short))
        Me._txtPathANGLE_5.Location = New System.Drawing.Point(184, 96)
        Me._txtPathANGLE_5.MaxLength = 0
        Me._txtPathANGLE_5.Name = "_txtPathANGLE_5"
        Me._txtPathANGLE_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtPathANGLE_5.Size = New System.Drawing.Size(113, 23)
        Me._txtPathANGLE_5.TabIndex = 100
        Me._txtPathANGLE_5.Text = "45"
        Me._chkPathINVERS_5.BackColor = System.Drawing.SystemColors.Control
        Me._chkPathINVERS_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkPathINVERS_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkPathINVERS_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkPathINVERS.SetIndex(_chkPathINVERS_5, CType(5, Short))
        Me._chkPathINVERS_5.Location = New System.Drawing.Point(184, 120)
        Me._chkPathINVERS_5.Name = "_chkPathINVERS_5"
        Me._chkPathINVERS_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkPathINVERS_5.Size = New System.Drawing.Size(17, 17)
        Me._chkPathINVERS_5.TabIndex = 99
        Me._chkPathINVERS_5.UseVisualStyleBackColor = False
        Me._txtPathDT_OFFSET_NS_5.AcceptsReturn = True
        Me._txtPathDT_OFFSET_NS_5.BackColor = System.Drawing.SystemColors.Window
        Me._txtPathDT_OFFSET_NS_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtPathDT_OFFSET_NS_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtPathDT_OFFSET_NS_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPathDT_OFFSET_NS.SetIndex(_txtPathDT_OFFSET_NS_5, CType(5, Short))
        Me._txtPathDT_OFFSET_NS_5.Location = New System.Drawing.Point(184, 144)
        Me._txtPathDT_OFFSET_NS_5.MaxLength = 0
        Me._txtPathDT_OFFSET_NS_5.Name = "_txtPathDT_OFFSET_NS_5"
        Me._txtPathDT_OFFSET_NS_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtPathDT_OFFSET_NS_5.Size = New System.Drawing.Size(113, 23)
        Me._txtPathDT_OFFSET_NS_5.TabIndex = 98
        Me._txtPathDT_OFFSET_NS_5.Text = "0"
        Me._cmdExpertSettings_5.BackColor = System.Drawing.SystemColors.Control
        Me._cmdExpertSettings_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdExpertSettings_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdExpertSettings_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdExpertSettings.SetIndex(_cmdExpertSettings_5, CType(5, Short))
        Me._cmdExpertSettings_5.Location = New System.Drawing.Point(376, 16)
        Me._cmdExpertSettings_5.Name = "_cmdExpertSettings_5"
        Me._cmdExpertSettings_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdExpertSettings_5.Size = New System.Drawing.Size(97, 41)
        Me._cmdExpertSettings_5.TabIndex = 97
        Me._cmdExpertSettings_5.Text = "Experten - Einstellungen"
        Me._cmdExpertSettings_5.UseVisualStyleBackColor = False
        Me._cmbSensorType_5.BackColor = System.Drawing.SystemColors.Window
        Me._cmbSensorType_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmbSensorType_5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cmbSensorType_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmbSensorType_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSensorType.SetIndex(_cmbSensorType_5, CType(5, Short))
        Me._cmbSensorType_5.Location = New System.Drawing.Point(184, 24)
        Me._cmbSensorType_5.Name = "_cmbSensorType_5"
        Me._cmbSensorType_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmbSensorType_5.Size = New System.Drawing.Size(113, 24)
        Me._cmbSensorType_5.TabIndex = 96
        Me._lblPathRATIO_5.BackColor = System.Drawing.SystemColors.Control
        Me._lblPathRATIO_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPathRATIO_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblPathRATIO_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathRATIO.SetIndex(_lblPathRATIO_5, CType(5, Short))
        Me._lblPathRATIO_5.Location = New System.Drawing.Point(8, 192)
        Me._lblPathRATIO_5.Name = "_lblPathRATIO_5"
        Me._lblPathRATIO_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPathRATIO_5.Size = New System.Drawing.Size(169, 23)
        Me._lblPathRATIO_5.TabIndex = 316
        Me._lblPathRATIO_5.Text = "Pfadverhältnis"
        Me._lblPathRATIO_5.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._lblPathWEIGHT_5.BackColor = System.Drawing.SystemColors.Control
        Me._lblPathWEIGHT_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPathWEIGHT_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblPathWEIGHT_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathWEIGHT.SetIndex(_lblPathWEIGHT_5, CType(5, Short))
        Me._lblPathWEIGHT_5.Location = New System.Drawing.Point(8, 168)
        Me._lblPathWEIGHT_5.Name = "_lblPathWEIGHT_5"
        Me._lblPathWEIGHT_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPathWEIGHT_5.Size = New System.Drawing.Size(169, 23)
        Me._lblPathWEIGHT_5.TabIndex = 314
        Me._lblPathWEIGHT_5.Text = "Pfadgewichtung"
        Me._lblPathWEIGHT_5.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._lblPathLEVEL_5.BackColor = System.Drawing.SystemColors.Control
        Me._lblPathLEVEL_5.Cursor = System.Windows.Forms.Cursors.Default
	End Sub
#End Region 
End Class
