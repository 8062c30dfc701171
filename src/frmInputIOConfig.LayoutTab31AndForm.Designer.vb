Partial Class frmInputIOConfig
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart11()

        'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
        'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  Das Bearbeiten mit dem Code-Editor ist nicht möglich.
        Me._fraDefineInput_31.Controls.Add(_txtTEMP_XX_KONST_31)
        Me._fraDefineInput_31.Controls.Add(_txtInputMIN_31)
        Me._fraDefineInput_31.Controls.Add(_txtInputMAX_31)
        Me._fraDefineInput_31.Controls.Add(_lblDEFAULT_BY_ERROR_31)
        Me._fraDefineInput_31.Controls.Add(_lblInputType_31)
        Me._fraDefineInput_31.Controls.Add(_lblConstantValue_31)
        Me._fraDefineInput_31.Controls.Add(_lblCTEMP_XX_KONST_31)
        Me._fraDefineInput_31.Controls.Add(_lblInputMIN_31)
        Me._fraDefineInput_31.Controls.Add(_lblInputMINUnit_31)
        Me._fraDefineInput_31.Controls.Add(_lblInputMAX_31)
        Me._fraDefineInput_31.Controls.Add(_lblInputMAXUnit_31)
        Me._fraDefineInput_31.Controls.Add(_cmdSpeedSensorConf_31)
        Me._fraDefineInput_31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fraDefineInput_31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraDefineInput.SetIndex(_fraDefineInput_31, CType(31, Short))
        Me._fraDefineInput_31.Location = New System.Drawing.Point(13, 40)
        Me._fraDefineInput_31.Name = "_fraDefineInput_31"
        Me._fraDefineInput_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraDefineInput_31.Size = New System.Drawing.Size(697, 153)
        Me._fraDefineInput_31.TabIndex = 407
        Me._fraDefineInput_31.TabStop = False
        Me._fraDefineInput_31.Text = "Eingang definieren"
        Me._txtDEFAULT_BY_ERROR_31.AcceptsReturn = True
        Me._txtDEFAULT_BY_ERROR_31.BackColor = System.Drawing.SystemColors.Window
        Me._txtDEFAULT_BY_ERROR_31.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtDEFAULT_BY_ERROR_31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtDEFAULT_BY_ERROR_31.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDEFAULT_BY_ERROR.SetIndex(_txtDEFAULT_BY_ERROR_31, CType(31, Short))
        Me._txtDEFAULT_BY_ERROR_31.Location = New System.Drawing.Point(184, 96)
        Me._txtDEFAULT_BY_ERROR_31.MaxLength = 0
        Me._txtDEFAULT_BY_ERROR_31.Name = "_txtDEFAULT_BY_ERROR_31"
        Me._txtDEFAULT_BY_ERROR_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtDEFAULT_BY_ERROR_31.Size = New System.Drawing.Size(113, 23)
        Me._txtDEFAULT_BY_ERROR_31.TabIndex = 482
        Me._txtDEFAULT_BY_ERROR_31.Text = "0"
        Me._cmbInputType_31.BackColor = System.Drawing.SystemColors.Window
        Me._cmbInputType_31.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmbInputType_31.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cmbInputType_31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmbInputType_31.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbInputType.SetIndex(_cmbInputType_31, CType(31, Short))
        Me._cmbInputType_31.Location = New System.Drawing.Point(184, 16)
        Me._cmbInputType_31.Name = "_cmbInputType_31"
        Me._cmbInputType_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmbInputType_31.Size = New System.Drawing.Size(179, 24)
        Me._cmbInputType_31.TabIndex = 412
        Me._chkConstantValue_31.BackColor = System.Drawing.SystemColors.Control
        Me._chkConstantValue_31.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkConstantValue_31.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkConstantValue_31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkConstantValue.SetIndex(_chkConstantValue_31, CType(31, Short))
        Me._chkConstantValue_31.Location = New System.Drawing.Point(184, 40)
        Me._chkConstantValue_31.Name = "_chkConstantValue_31"
        Me._chkConstantValue_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkConstantValue_31.Size = New System.Drawing.Size(17, 17)
        Me._chkConstantValue_31.TabIndex = 411
        Me._chkConstantValue_31.UseVisualStyleBackColor = False
        Me._txtTEMP_XX_KONST_31.AcceptsReturn = True
        Me._txtTEMP_XX_KONST_31.BackColor = System.Drawing.SystemColors.Window
        Me._txtTEMP_XX_KONST_31.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtTEMP_XX_KONST_31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtTEMP_XX_KONST_31.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTEMP_XX_KONST.SetIndex(_txtTEMP_XX_KONST_31, CType(31, Short))
        Me._txtTEMP_XX_KONST_31.Location = New System.Drawing.Point(184, 64)
        Me._txtTEMP_XX_KONST_31.MaxLength = 0
        Me._txtTEMP_XX_KONST_31.Name = "_txtTEMP_XX_KONST_31"
        Me._txtTEMP_XX_KONST_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtTEMP_XX_KONST_31.Size = New System.Drawing.Size(113, 23)
        Me._txtTEMP_XX_KONST_31.TabIndex = 410
        Me._txtTEMP_XX_KONST_31.Text = "20"
        Me._txtInputMIN_31.AcceptsReturn = True
        Me._txtInputMIN_31.BackColor = System.Drawing.SystemColors.Window
        Me._txtInputMIN_31.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtInputMIN_31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtInputMIN_31.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtInputMIN.SetIndex(_txtInputMIN_31, CType(31, Short))
        Me._txtInputMIN_31.Location = New System.Drawing.Point(504, 16)
        Me._txtInputMIN_31.MaxLength = 0
        Me._txtInputMIN_31.Name = "_txtInputMIN_31"
        Me._txtInputMIN_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtInputMIN_31.Size = New System.Drawing.Size(113, 23)
        Me._txtInputMIN_31.TabIndex = 409
        Me._txtInputMIN_31.Text = "0"
        Me._txtInputMAX_31.AcceptsReturn = True
        Me._txtInputMAX_31.BackColor = System.Drawing.SystemColors.Window
        Me._txtInputMAX_31.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtInputMAX_31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtInputMAX_31.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtInputMAX.SetIndex(_txtInputMAX_31, CType(31, Short))
        Me._txtInputMAX_31.Location = New System.Drawing.Point(504, 40)
        Me._txtInputMAX_31.MaxLength = 0
        Me._txtInputMAX_31.Name = "_txtInputMAX_31"
        Me._txtInputMAX_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtInputMAX_31.Size = New System.Drawing.Size(113, 23)
        Me._txtInputMAX_31.TabIndex = 408
        Me._txtInputMAX_31.Text = "10"
        Me._lblDEFAULT_BY_ERROR_31.BackColor = System.Drawing.SystemColors.Control
        Me._lblDEFAULT_BY_ERROR_31.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDEFAULT_BY_ERROR_31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDEFAULT_BY_ERROR_31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDEFAULT_BY_ERROR.SetIndex(_lblDEFAULT_BY_ERROR_31, CType(31, Short))
        Me._lblDEFAULT_BY_ERROR_31.Location = New System.Drawing.Point(8, 96)
        Me._lblDEFAULT_BY_ERROR_31.Name = "_lblDEFAULT_BY_ERROR_31"
        Me._lblDEFAULT_BY_ERROR_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDEFAULT_BY_ERROR_31.Size = New System.Drawing.Size(169, 24)
        Me._lblDEFAULT_BY_ERROR_31.TabIndex = 483
        Me._lblDEFAULT_BY_ERROR_31.Text = "Fehlerwert"
        Me._lblDEFAULT_BY_ERROR_31.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._lblInputType_31.BackColor = System.Drawing.SystemColors.Control
        Me._lblInputType_31.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInputType_31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblInputType_31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInputType.SetIndex(_lblInputType_31, CType(31, Short))
        Me._lblInputType_31.Location = New System.Drawing.Point(8, 19)
        Me._lblInputType_31.Name = "_lblInputType_31"
        Me._lblInputType_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInputType_31.Size = New System.Drawing.Size(169, 20)
        Me._lblInputType_31.TabIndex = 419
        Me._lblInputType_31.Text = "Eingangstyp"
        Me._lblInputType_31.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._lblConstantValue_31.BackColor = System.Drawing.SystemColors.Control
        Me._lblConstantValue_31.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblConstantValue_31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblConstantValue_31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblConstantValue.SetIndex(_lblConstantValue_31, CType(31, Short))
        Me._lblConstantValue_31.Location = New System.Drawing.Point(8, 40)
        Me._lblConstantValue_31.Name = "_lblConstantValue_31"
        Me._lblConstantValue_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblConstantValue_31.Size = New System.Drawing.Size(169, 25)
        Me._lblConstantValue_31.TabIndex = 418
        Me._lblConstantValue_31.Text = "Konstantwert Ja/Nein"
        Me._lblConstantValue_31.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._lblCTEMP_XX_KONST_31.BackColor = System.Drawing.SystemColors.Control
        Me._lblCTEMP_XX_KONST_31.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblCTEMP_XX_KONST_31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCTEMP_XX_KONST_31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCTEMP_XX_KONST.SetIndex(_lblCTEMP_XX_KONST_31, CType(31, Short))
        Me._lblCTEMP_XX_KONST_31.Location = New System.Drawing.Point(8, 64)
        Me._lblCTEMP_XX_KONST_31.Name = "_lblCTEMP_XX_KONST_31"
        Me._lblCTEMP_XX_KONST_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCTEMP_XX_KONST_31.Size = New System.Drawing.Size(169, 25)
        Me._lblCTEMP_XX_KONST_31.TabIndex = 417
        Me._lblCTEMP_XX_KONST_31.Text = "Vorgabe konstante Temperatur"
        Me._lblCTEMP_XX_KONST_31.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._lblInputMIN_31.BackColor = System.Drawing.SystemColors.Control
        Me._lblInputMIN_31.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInputMIN_31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblInputMIN_31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInputMIN.SetIndex(_lblInputMIN_31, CType(31, Short))
        Me._lblInputMIN_31.Location = New System.Drawing.Point(328, 16)
        Me._lblInputMIN_31.Name = "_lblInputMIN_31"
        Me._lblInputMIN_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInputMIN_31.Size = New System.Drawing.Size(169, 24)
        Me._lblInputMIN_31.TabIndex = 416
        Me._lblInputMIN_31.Text = "Wert bei 4mA"
        Me._lblInputMIN_31.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._lblInputMINUnit_31.BackColor = System.Drawing.SystemColors.Control
        Me._lblInputMINUnit_31.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInputMINUnit_31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblInputMINUnit_31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInputMINUnit.SetIndex(_lblInputMINUnit_31, CType(31, Short))
        Me._lblInputMINUnit_31.Location = New System.Drawing.Point(624, 16)
        Me._lblInputMINUnit_31.Name = "_lblInputMINUnit_31"
        Me._lblInputMINUnit_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInputMINUnit_31.Size = New System.Drawing.Size(65, 24)
        Me._lblInputMINUnit_31.TabIndex = 415
        Me._lblInputMAX_31.BackColor = System.Drawing.SystemColors.Control
        Me._lblInputMAX_31.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInputMAX_31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblInputMAX_31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInputMAX.SetIndex(_lblInputMAX_31, CType(31, Short))
        Me._lblInputMAX_31.Location = New System.Drawing.Point(328, 40)
        Me._lblInputMAX_31.Name = "_lblInputMAX_31"
        Me._lblInputMAX_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInputMAX_31.Size = New System.Drawing.Size(169, 24)
        Me._lblInputMAX_31.TabIndex = 414
        Me._lblInputMAX_31.Text = "Wert bei 20mA"
        Me._lblInputMAX_31.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._lblInputMAXUnit_31.BackColor = System.Drawing.SystemColors.Control
        Me._lblInputMAXUnit_31.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInputMAXUnit_31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblInputMAXUnit_31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInputMAXUnit.SetIndex(_lblInputMAXUnit_31, CType(31, Short))
        Me._lblInputMAXUnit_31.Location = New System.Drawing.Point(624, 40)
        Me._lblInputMAXUnit_31.Name = "_lblInputMAXUnit_31"
        Me._lblInputMAXUnit_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInputMAXUnit_31.Size = New System.Drawing.Size(65, 24)
        Me._lblInputMAXUnit_31.TabIndex = 413
        Me.barInfo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.barInfo.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.barInfo.Items.AddRange(New System.Windows.Forms.ToolStripItem(){Me._barInfo_Panel1, Me._barInfo_Panel2})
        Me.barInfo.Location = New System.Drawing.Point(0, 343)
        Me.barInfo.Name = "barInfo"
        Me.barInfo.Size = New System.Drawing.Size(769, 25)
        Me.barInfo.TabIndex = 1
        Me.barInfo.Text = "´´"
        Me._barInfo_Panel1.AutoSize = False
        Me._barInfo_Panel1.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me._barInfo_Panel1.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenOuter
        Me._barInfo_Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me._barInfo_Panel1.Name = "_barInfo_Panel1"
        Me._barInfo_Panel1.Size = New System.Drawing.Size(96, 25)
        Me._barInfo_Panel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._barInfo_Panel2.AutoSize = False
        Me._barInfo_Panel2.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me._barInfo_Panel2.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenOuter
        Me._barInfo_Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me._barInfo_Panel2.Name = "_barInfo_Panel2"
        Me._barInfo_Panel2.Size = New System.Drawing.Size(96, 25)
        Me._barInfo_Panel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(769, 368)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.tabSwitchInputs)
        Me.Controls.Add(Me.barInfo)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Location = New System.Drawing.Point(3, 25)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmInputIOConfig"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sektion / Eingänge definieren"
        Me.tabSwitchInputs.ResumeLayout(False)
        Me._tabSwitchInputs_TabPage0.ResumeLayout(False)
        Me._fraDefineInput_0.ResumeLayout(False)
        Me._fraDefineInput_0.PerformLayout()
        Me._tabSwitchInputs_TabPage1.ResumeLayout(False)
        Me._fraDefineInput_1.ResumeLayout(False)
        Me._fraDefineInput_1.PerformLayout()
        Me._tabSwitchInputs_TabPage2.ResumeLayout(False)
        Me._fraDefineInput_2.ResumeLayout(False)
        Me._fraDefineInput_2.PerformLayout()
        Me._tabSwitchInputs_TabPage3.ResumeLayout(False)
        Me._fraDefineInput_3.ResumeLayout(False)
        Me._fraDefineInput_3.PerformLayout()
        Me._tabSwitchInputs_TabPage4.ResumeLayout(False)
        Me._fraDefineInput_4.ResumeLayout(False)
        Me._fraDefineInput_4.PerformLayout()
        Me._tabSwitchInputs_TabPage5.ResumeLayout(False)
        Me._fraDefineInput_5.ResumeLayout(False)
        Me._fraDefineInput_5.PerformLayout()
        Me._tabSwitchInputs_TabPage6.ResumeLayout(False)
        Me._fraDefineInput_6.ResumeLayout(False)
        Me._fraDefineInput_6.PerformLayout()
        Me._tabSwitchInputs_TabPage7.ResumeLayout(False)
        Me._fraDefineInput_7.ResumeLayout(False)
        Me._fraDefineInput_7.PerformLayout()
        Me._tabSwitchInputs_TabPage8.ResumeLayout(False)
        Me._fraDefineInput_8.ResumeLayout(False)
        Me._fraDefineInput_8.PerformLayout()
        Me._tabSwitchInputs_TabPage9.ResumeLayout(False)
        Me._fraDefineInput_9.ResumeLayout(False)
        Me._fraDefineInput_9.PerformLayout()
        Me._tabSwitchInputs_TabPage10.ResumeLayout(False)
        Me._fraDefineInput_10.ResumeLayout(False)
        Me._fraDefineInput_10.PerformLayout()
        Me._tabSwitchInputs_TabPage11.ResumeLayout(False)
        Me._fraDefineInput_11.ResumeLayout(False)
        Me._fraDefineInput_11.PerformLayout()
        Me._tabSwitchInputs_TabPage12.ResumeLayout(False)
        Me._fraDefineInput_12.ResumeLayout(False)
        Me._fraDefineInput_12.PerformLayout()
        Me._tabSwitchInputs_TabPage13.ResumeLayout(False)
        Me._fraDefineInput_13.ResumeLayout(False)
        Me._fraDefineInput_13.PerformLayout()
        Me._tabSwitchInputs_TabPage14.ResumeLayout(False)
        Me._fraDefineInput_14.ResumeLayout(False)
        Me._fraDefineInput_14.PerformLayout()
        Me._tabSwitchInputs_TabPage15.ResumeLayout(False)
        Me._fraDefineInput_15.ResumeLayout(False)
        Me._fraDefineInput_15.PerformLayout()
        Me._tabSwitchInputs_TabPage16.ResumeLayout(False)
        Me._fraDefineInput_16.ResumeLayout(False)
        Me._fraDefineInput_16.PerformLayout()
        Me._tabSwitchInputs_TabPage17.ResumeLayout(False)
        Me._fraDefineInput_17.ResumeLayout(False)
        Me._fraDefineInput_17.PerformLayout()
        Me._tabSwitchInputs_TabPage18.ResumeLayout(False)
        Me._fraDefineInput_18.ResumeLayout(False)
        Me._fraDefineInput_18.PerformLayout()
        Me._tabSwitchInputs_TabPage19.ResumeLayout(False)
        Me._fraDefineInput_19.ResumeLayout(False)
        Me._fraDefineInput_19.PerformLayout()
        Me._tabSwitchInputs_TabPage20.ResumeLayout(False)
        Me._fraDefineInput_20.ResumeLayout(False)
        Me._fraDefineInput_20.PerformLayout()
        Me._tabSwitchInputs_TabPage21.ResumeLayout(False)
        Me._fraDefineInput_21.ResumeLayout(False)
        Me._fraDefineInput_21.PerformLayout()
        Me._tabSwitchInputs_TabPage22.ResumeLayout(False)
        Me._fraDefineInput_22.ResumeLayout(False)
        Me._fraDefineInput_22.PerformLayout()
        Me._tabSwitchInputs_TabPage23.ResumeLayout(False)
        Me._fraDefineInput_23.ResumeLayout(False)
        Me._fraDefineInput_23.PerformLayout()
        Me._tabSwitchInputs_TabPage24.ResumeLayout(False)
        Me._fraDefineInput_24.ResumeLayout(False)
        Me._fraDefineInput_24.PerformLayout()
        Me._tabSwitchInputs_TabPage25.ResumeLayout(False)
        Me._fraDefineInput_25.ResumeLayout(False)
        Me._fraDefineInput_25.PerformLayout()
        Me._tabSwitchInputs_TabPage26.ResumeLayout(False)
        Me._fraDefineInput_26.ResumeLayout(False)
        Me._fraDefineInput_26.PerformLayout()
        Me._tabSwitchInputs_TabPage27.ResumeLayout(False)
        Me._fraDefineInput_27.ResumeLayout(False)
        Me._fraDefineInput_27.PerformLayout()
        Me._tabSwitchInputs_TabPage28.ResumeLayout(False)
        Me._fraDefineInput_28.ResumeLayout(False)
        Me._fraDefineInput_28.PerformLayout()
        Me._tabSwitchInputs_TabPage29.ResumeLayout(False)
        Me._fraDefineInput_29.ResumeLayout(False)
        Me._fraDefineInput_29.PerformLayout()
        Me._tabSwitchInputs_TabPage30.ResumeLayout(False)
        Me._fraDefineInput_30.ResumeLayout(False)
        Me._fraDefineInput_30.PerformLayout()
        Me._tabSwitchInputs_TabPage31.ResumeLayout(False)
        Me._fraDefineInput_31.ResumeLayout(False)
        Me._fraDefineInput_31.PerformLayout()
        Me.barInfo.ResumeLayout(False)
        Me.barInfo.PerformLayout()
        CType(Me.chkConstantValue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbInputType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraDefineInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCTEMP_XX_KONST, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblConstantValue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDEFAULT_BY_ERROR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblInputMAX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblInputMAXUnit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblInputMIN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblInputMINUnit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblInputType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDEFAULT_BY_ERROR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtInputMAX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtInputMIN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTEMP_XX_KONST, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region
End Class
