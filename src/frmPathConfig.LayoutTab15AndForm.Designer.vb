Partial Class frmPathConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart8()
        Me._txtPathLEVEL_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtPathLEVEL_15.Size = New System.Drawing.Size(113, 23)
        Me._txtPathLEVEL_15.TabIndex = 282
        Me._txtPathLEVEL_15.Text = "0"
        Me._txtPathDISTANCE_15.AcceptsReturn = True
        Me._txtPathDISTANCE_15.BackColor = System.Drawing.SystemColors.Window
        Me._txtPathDISTANCE_15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtPathDISTANCE_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtPathDISTANCE_15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPathDISTANCE.SetIndex(Me._txtPathDISTANCE_15, CType(15, Short))
        Me._txtPathDISTANCE_15.Location = New System.Drawing.Point(184, 72)
        Me._txtPathDISTANCE_15.MaxLength = 0
        Me._txtPathDISTANCE_15.Name = "_txtPathDISTANCE_15"
        Me._txtPathDISTANCE_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtPathDISTANCE_15.Size = New System.Drawing.Size(113, 23)
        Me._txtPathDISTANCE_15.TabIndex = 281
        Me._txtPathDISTANCE_15.Text = "0"
        Me._txtPathANGLE_15.AcceptsReturn = True
        Me._txtPathANGLE_15.BackColor = System.Drawing.SystemColors.Window
        Me._txtPathANGLE_15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtPathANGLE_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtPathANGLE_15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPathANGLE.SetIndex(Me._txtPathANGLE_15, CType(15, Short))
        Me._txtPathANGLE_15.Location = New System.Drawing.Point(184, 96)
        Me._txtPathANGLE_15.MaxLength = 0
        Me._txtPathANGLE_15.Name = "_txtPathANGLE_15"
        Me._txtPathANGLE_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtPathANGLE_15.Size = New System.Drawing.Size(113, 23)
        Me._txtPathANGLE_15.TabIndex = 280
        Me._txtPathANGLE_15.Text = "45"
        Me._chkPathINVERS_15.BackColor = System.Drawing.SystemColors.Control
        Me._chkPathINVERS_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkPathINVERS_15.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkPathINVERS_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkPathINVERS.SetIndex(Me._chkPathINVERS_15, CType(15, Short))
        Me._chkPathINVERS_15.Location = New System.Drawing.Point(184, 120)
        Me._chkPathINVERS_15.Name = "_chkPathINVERS_15"
        Me._chkPathINVERS_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkPathINVERS_15.Size = New System.Drawing.Size(17, 17)
        Me._chkPathINVERS_15.TabIndex = 279
        Me._chkPathINVERS_15.UseVisualStyleBackColor = False
        Me._txtPathDT_OFFSET_NS_15.AcceptsReturn = True
        Me._txtPathDT_OFFSET_NS_15.BackColor = System.Drawing.SystemColors.Window
        Me._txtPathDT_OFFSET_NS_15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtPathDT_OFFSET_NS_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtPathDT_OFFSET_NS_15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPathDT_OFFSET_NS.SetIndex(Me._txtPathDT_OFFSET_NS_15, CType(15, Short))
        Me._txtPathDT_OFFSET_NS_15.Location = New System.Drawing.Point(184, 144)
        Me._txtPathDT_OFFSET_NS_15.MaxLength = 0
        Me._txtPathDT_OFFSET_NS_15.Name = "_txtPathDT_OFFSET_NS_15"
        Me._txtPathDT_OFFSET_NS_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtPathDT_OFFSET_NS_15.Size = New System.Drawing.Size(113, 23)
        Me._txtPathDT_OFFSET_NS_15.TabIndex = 278
        Me._txtPathDT_OFFSET_NS_15.Text = "0"
        Me._cmdExpertSettings_15.BackColor = System.Drawing.SystemColors.Control
        Me._cmdExpertSettings_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdExpertSettings_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdExpertSettings_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdExpertSettings.SetIndex(Me._cmdExpertSettings_15, CType(15, Short))
        Me._cmdExpertSettings_15.Location = New System.Drawing.Point(376, 16)
        Me._cmdExpertSettings_15.Name = "_cmdExpertSettings_15"
        Me._cmdExpertSettings_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdExpertSettings_15.Size = New System.Drawing.Size(97, 41)
        Me._cmdExpertSettings_15.TabIndex = 277
        Me._cmdExpertSettings_15.Text = "Experten - Einstellungen"
        Me._cmdExpertSettings_15.UseVisualStyleBackColor = False
        Me._cmbSensorType_15.BackColor = System.Drawing.SystemColors.Window
        Me._cmbSensorType_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmbSensorType_15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cmbSensorType_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmbSensorType_15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSensorType.SetIndex(Me._cmbSensorType_15, CType(15, Short))
        Me._cmbSensorType_15.Location = New System.Drawing.Point(184, 24)
        Me._cmbSensorType_15.Name = "_cmbSensorType_15"
        Me._cmbSensorType_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmbSensorType_15.Size = New System.Drawing.Size(113, 24)
        Me._cmbSensorType_15.TabIndex = 276
        Me._lblPathRATIO_15.BackColor = System.Drawing.SystemColors.Control
        Me._lblPathRATIO_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPathRATIO_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblPathRATIO_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathRATIO.SetIndex(Me._lblPathRATIO_15, CType(15, Short))
        Me._lblPathRATIO_15.Location = New System.Drawing.Point(8, 192)
        Me._lblPathRATIO_15.Name = "_lblPathRATIO_15"
        Me._lblPathRATIO_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPathRATIO_15.Size = New System.Drawing.Size(169, 23)
        Me._lblPathRATIO_15.TabIndex = 356
        Me._lblPathRATIO_15.Text = "Pfadverhältnis"
        Me._lblPathRATIO_15.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._lblPathWEIGHT_15.BackColor = System.Drawing.SystemColors.Control
        Me._lblPathWEIGHT_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPathWEIGHT_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblPathWEIGHT_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathWEIGHT.SetIndex(Me._lblPathWEIGHT_15, CType(15, Short))
        Me._lblPathWEIGHT_15.Location = New System.Drawing.Point(8, 168)
        Me._lblPathWEIGHT_15.Name = "_lblPathWEIGHT_15"
        Me._lblPathWEIGHT_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPathWEIGHT_15.Size = New System.Drawing.Size(169, 23)
        Me._lblPathWEIGHT_15.TabIndex = 354
        Me._lblPathWEIGHT_15.Text = "Pfadgewichtung"
        Me._lblPathWEIGHT_15.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._lblPathLEVEL_15.BackColor = System.Drawing.SystemColors.Control
        Me._lblPathLEVEL_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPathLEVEL_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblPathLEVEL_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathLEVEL.SetIndex(Me._lblPathLEVEL_15, CType(15, Short))
        Me._lblPathLEVEL_15.Location = New System.Drawing.Point(8, 48)
        Me._lblPathLEVEL_15.Name = "_lblPathLEVEL_15"
        Me._lblPathLEVEL_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPathLEVEL_15.Size = New System.Drawing.Size(169, 23)
        Me._lblPathLEVEL_15.TabIndex = 292
        Me._lblPathLEVEL_15.Text = "Installationshöhe"
        Me._lblPathLEVEL_15.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._lblPathLEVELUnit_15.BackColor = System.Drawing.SystemColors.Control
        Me._lblPathLEVELUnit_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPathLEVELUnit_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblPathLEVELUnit_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathLEVELUnit.SetIndex(Me._lblPathLEVELUnit_15, CType(15, Short))
        Me._lblPathLEVELUnit_15.Location = New System.Drawing.Point(304, 48)
        Me._lblPathLEVELUnit_15.Name = "_lblPathLEVELUnit_15"
        Me._lblPathLEVELUnit_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPathLEVELUnit_15.Size = New System.Drawing.Size(65, 24)
        Me._lblPathLEVELUnit_15.TabIndex = 291
        Me._lblPathLEVELUnit_15.Text = "m"
        Me._lblPathDISTANCE_15.BackColor = System.Drawing.SystemColors.Control
        Me._lblPathDISTANCE_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPathDISTANCE_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblPathDISTANCE_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathDISTANCE.SetIndex(Me._lblPathDISTANCE_15, CType(15, Short))
        Me._lblPathDISTANCE_15.Location = New System.Drawing.Point(8, 72)
        Me._lblPathDISTANCE_15.Name = "_lblPathDISTANCE_15"
        Me._lblPathDISTANCE_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPathDISTANCE_15.Size = New System.Drawing.Size(169, 23)
        Me._lblPathDISTANCE_15.TabIndex = 290
        Me._lblPathDISTANCE_15.Text = "Pfadlänge"
        Me._lblPathDISTANCE_15.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._lblPathDISTANCEUnit_15.BackColor = System.Drawing.SystemColors.Control
        Me._lblPathDISTANCEUnit_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPathDISTANCEUnit_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblPathDISTANCEUnit_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathDISTANCEUnit.SetIndex(Me._lblPathDISTANCEUnit_15, CType(15, Short))
        Me._lblPathDISTANCEUnit_15.Location = New System.Drawing.Point(304, 72)
        Me._lblPathDISTANCEUnit_15.Name = "_lblPathDISTANCEUnit_15"
        Me._lblPathDISTANCEUnit_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPathDISTANCEUnit_15.Size = New System.Drawing.Size(65, 24)
        Me._lblPathDISTANCEUnit_15.TabIndex = 289
        Me._lblPathDISTANCEUnit_15.Text = "m"
        Me._lblPathANGLE_15.BackColor = System.Drawing.SystemColors.Control
        Me._lblPathANGLE_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPathANGLE_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblPathANGLE_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathANGLE.SetIndex(Me._lblPathANGLE_15, CType(15, Short))
        Me._lblPathANGLE_15.Location = New System.Drawing.Point(8, 96)
        Me._lblPathANGLE_15.Name = "_lblPathANGLE_15"
        Me._lblPathANGLE_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPathANGLE_15.Size = New System.Drawing.Size(169, 23)
        Me._lblPathANGLE_15.TabIndex = 288
        Me._lblPathANGLE_15.Text = "Pfadwinkel"
        Me._lblPathANGLE_15.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._lblPathANGLEUnit_15.BackColor = System.Drawing.SystemColors.Control
        Me._lblPathANGLEUnit_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPathANGLEUnit_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblPathANGLEUnit_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathANGLEUnit.SetIndex(Me._lblPathANGLEUnit_15, CType(15, Short))
        Me._lblPathANGLEUnit_15.Location = New System.Drawing.Point(304, 96)
        Me._lblPathANGLEUnit_15.Name = "_lblPathANGLEUnit_15"
        Me._lblPathANGLEUnit_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPathANGLEUnit_15.Size = New System.Drawing.Size(65, 24)
        Me._lblPathANGLEUnit_15.TabIndex = 287
        Me._lblPathANGLEUnit_15.Text = "° (Grad)"
        Me._lblPathINVERS_15.BackColor = System.Drawing.SystemColors.Control
        Me._lblPathINVERS_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPathINVERS_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblPathINVERS_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathINVERS.SetIndex(Me._lblPathINVERS_15, CType(15, Short))
        Me._lblPathINVERS_15.Location = New System.Drawing.Point(8, 120)
        Me._lblPathINVERS_15.Name = "_lblPathINVERS_15"
        Me._lblPathINVERS_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPathINVERS_15.Size = New System.Drawing.Size(169, 23)
        Me._lblPathINVERS_15.TabIndex = 286
        Me._lblPathINVERS_15.Text = "Pfad invertieren"
        Me._lblPathINVERS_15.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._lblPathDT_OFFSET_NS_15.BackColor = System.Drawing.SystemColors.Control
        Me._lblPathDT_OFFSET_NS_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPathDT_OFFSET_NS_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblPathDT_OFFSET_NS_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathDT_OFFSET_NS.SetIndex(Me._lblPathDT_OFFSET_NS_15, CType(15, Short))
        Me._lblPathDT_OFFSET_NS_15.Location = New System.Drawing.Point(8, 144)
        Me._lblPathDT_OFFSET_NS_15.Name = "_lblPathDT_OFFSET_NS_15"
        Me._lblPathDT_OFFSET_NS_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPathDT_OFFSET_NS_15.Size = New System.Drawing.Size(169, 23)
        Me._lblPathDT_OFFSET_NS_15.TabIndex = 285
        Me._lblPathDT_OFFSET_NS_15.Text = "Nullpunkt Offset"
        Me._lblPathDT_OFFSET_NS_15.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._lblPathDT_OFFSET_NSUnit_15.BackColor = System.Drawing.SystemColors.Control
        Me._lblPathDT_OFFSET_NSUnit_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPathDT_OFFSET_NSUnit_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblPathDT_OFFSET_NSUnit_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathDT_OFFSET_NSUnit.SetIndex(Me._lblPathDT_OFFSET_NSUnit_15, CType(15, Short))
        Me._lblPathDT_OFFSET_NSUnit_15.Location = New System.Drawing.Point(304, 144)
        Me._lblPathDT_OFFSET_NSUnit_15.Name = "_lblPathDT_OFFSET_NSUnit_15"
        Me._lblPathDT_OFFSET_NSUnit_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPathDT_OFFSET_NSUnit_15.Size = New System.Drawing.Size(65, 24)
        Me._lblPathDT_OFFSET_NSUnit_15.TabIndex = 284
        Me._lblPathDT_OFFSET_NSUnit_15.Text = "nsek"
        Me._imgExpertSettings_15.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgExpertSettings.SetIndex(Me._imgExpertSettings_15, CType(15, Short))
        Me._imgExpertSettings_15.Location = New System.Drawing.Point(440, 192)
        Me._imgExpertSettings_15.Name = "_imgExpertSettings_15"
        Me._imgExpertSettings_15.Size = New System.Drawing.Size(41, 33)
        Me._imgExpertSettings_15.TabIndex = 357
        Me._imgExpertSettings_15.TabStop = False
        Me._lblSensorType_15.BackColor = System.Drawing.SystemColors.Control
        Me._lblSensorType_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblSensorType_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblSensorType_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSensorType.SetIndex(Me._lblSensorType_15, CType(15, Short))
        Me._lblSensorType_15.Location = New System.Drawing.Point(8, 24)
        Me._lblSensorType_15.Name = "_lblSensorType_15"
        Me._lblSensorType_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblSensorType_15.Size = New System.Drawing.Size(169, 17)
        Me._lblSensorType_15.TabIndex = 283
        Me._lblSensorType_15.Text = "Sensortyp"
        Me._lblSensorType_15.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.barInfo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.barInfo.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me._barInfo_Panel1, Me._barInfo_Panel2})
        Me.barInfo.Location = New System.Drawing.Point(0, 395)
        Me.barInfo.Name = "barInfo"
        Me.barInfo.Size = New System.Drawing.Size(527, 25)
        Me.barInfo.TabIndex = 0
        Me.barInfo.Text = "´´"
        Me._barInfo_Panel1.AutoSize = False
        Me._barInfo_Panel1.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me._barInfo_Panel1.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenOuter
        Me._barInfo_Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me._barInfo_Panel1.Name = "_barInfo_Panel1"
        Me._barInfo_Panel1.Size = New System.Drawing.Size(96, 25)
        Me._barInfo_Panel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._barInfo_Panel2.AutoSize = False
        Me._barInfo_Panel2.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me._barInfo_Panel2.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenOuter
        Me._barInfo_Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me._barInfo_Panel2.Name = "_barInfo_Panel2"
        Me._barInfo_Panel2.Size = New System.Drawing.Size(96, 25)
        Me._barInfo_Panel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.copyPathSettings.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.copyPathSettings.Location = New System.Drawing.Point(196, 301)
        Me.copyPathSettings.Name = "copyPathSettings"
        Me.copyPathSettings.Size = New System.Drawing.Size(129, 71)
        Me.copyPathSettings.TabIndex = 21
        Me.copyPathSettings.Text = "Copy settings to all other paths"
        Me.copyPathSettings.UseVisualStyleBackColor = False
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(527, 420)
        Me.Controls.Add(Me.copyPathSettings)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.tabSwitchPaths)
        Me.Controls.Add(Me.barInfo)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Location = New System.Drawing.Point(3, 25)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPathConfig"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "y"
        Me.tabSwitchPaths.ResumeLayout(False)
        Me._tabSwitchPaths_TabPage0.ResumeLayout(False)
        Me._fraPathSettings_0.ResumeLayout(False)
        Me._fraPathSettings_0.PerformLayout()
        CType(Me._imgExpertSettings_0, System.ComponentModel.ISupportInitialize).EndInit()
        Me._tabSwitchPaths_TabPage1.ResumeLayout(False)
        Me._fraPathSettings_1.ResumeLayout(False)
        Me._fraPathSettings_1.PerformLayout()
        CType(Me._imgExpertSettings_1, System.ComponentModel.ISupportInitialize).EndInit()
        Me._tabSwitchPaths_TabPage2.ResumeLayout(False)
        Me._fraPathSettings_2.ResumeLayout(False)
        Me._fraPathSettings_2.PerformLayout()
        CType(Me._imgExpertSettings_2, System.ComponentModel.ISupportInitialize).EndInit()
        Me._tabSwitchPaths_TabPage3.ResumeLayout(False)
        Me._fraPathSettings_3.ResumeLayout(False)
        Me._fraPathSettings_3.PerformLayout()
        CType(Me._imgExpertSettings_3, System.ComponentModel.ISupportInitialize).EndInit()
        Me._tabSwitchPaths_TabPage4.ResumeLayout(False)
        Me._fraPathSettings_4.ResumeLayout(False)
        Me._fraPathSettings_4.PerformLayout()
        CType(Me._imgExpertSettings_4, System.ComponentModel.ISupportInitialize).EndInit()
        Me._tabSwitchPaths_TabPage5.ResumeLayout(False)
        Me._fraPathSettings_5.ResumeLayout(False)
        Me._fraPathSettings_5.PerformLayout()
        CType(Me._imgExpertSettings_5, System.ComponentModel.ISupportInitialize).EndInit()
        Me._tabSwitchPaths_TabPage6.ResumeLayout(False)
        Me._fraPathSettings_6.ResumeLayout(False)
        Me._fraPathSettings_6.PerformLayout()
        CType(Me._imgExpertSettings_6, System.ComponentModel.ISupportInitialize).EndInit()
        Me._tabSwitchPaths_TabPage7.ResumeLayout(False)
        Me._fraPathSettings_7.ResumeLayout(False)
        Me._fraPathSettings_7.PerformLayout()
        CType(Me._imgExpertSettings_7, System.ComponentModel.ISupportInitialize).EndInit()
        Me._tabSwitchPaths_TabPage8.ResumeLayout(False)
        Me._fraPathSettings_8.ResumeLayout(False)
        Me._fraPathSettings_8.PerformLayout()
        CType(Me._imgExpertSettings_8, System.ComponentModel.ISupportInitialize).EndInit()
        Me._tabSwitchPaths_TabPage9.ResumeLayout(False)
        Me._fraPathSettings_9.ResumeLayout(False)
        Me._fraPathSettings_9.PerformLayout()
        CType(Me._imgExpertSettings_9, System.ComponentModel.ISupportInitialize).EndInit()
        Me._tabSwitchPaths_TabPage10.ResumeLayout(False)
        Me._fraPathSettings_10.ResumeLayout(False)
        Me._fraPathSettings_10.PerformLayout()
        CType(Me._imgExpertSettings_10, System.ComponentModel.ISupportInitialize).EndInit()
        Me._tabSwitchPaths_TabPage11.ResumeLayout(False)
        Me._fraPathSettings_11.ResumeLayout(False)
        Me._fraPathSettings_11.PerformLayout()
        CType(Me._imgExpertSettings_11, System.ComponentModel.ISupportInitialize).EndInit()
        Me._tabSwitchPaths_TabPage12.ResumeLayout(False)
        Me._fraPathSettings_12.ResumeLayout(False)
        Me._fraPathSettings_12.PerformLayout()
        CType(Me._imgExpertSettings_12, System.ComponentModel.ISupportInitialize).EndInit()
        Me._tabSwitchPaths_TabPage13.ResumeLayout(False)
        Me._fraPathSettings_13.ResumeLayout(False)
        Me._fraPathSettings_13.PerformLayout()
        CType(Me._imgExpertSettings_13, System.ComponentModel.ISupportInitialize).EndInit()
        Me._tabSwitchPaths_TabPage14.ResumeLayout(False)
        Me._fraPathSettings_14.ResumeLayout(False)
        Me._fraPathSettings_14.PerformLayout()
        CType(Me._imgExpertSettings_14, System.ComponentModel.ISupportInitialize).EndInit()
        Me._tabSwitchPaths_TabPage15.ResumeLayout(False)
        Me._fraPathSettings_15.ResumeLayout(False)
        Me._fraPathSettings_15.PerformLayout()
        CType(Me._imgExpertSettings_15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.barInfo.ResumeLayout(False)
        Me.barInfo.PerformLayout()
        CType(Me.chkPathINVERS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbSensorType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmdExpertSettings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraPathSettings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgExpertSettings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPathANGLE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPathANGLEUnit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPathDISTANCE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPathDISTANCEUnit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPathDT_OFFSET_NS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPathDT_OFFSET_NSUnit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPathINVERS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPathLEVEL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPathLEVELUnit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPathRATIO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPathWEIGHT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSensorType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPathANGLE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPathDISTANCE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPathDT_OFFSET_NS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPathLEVEL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPathRATIO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPathWEIGHT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region 
End Class
