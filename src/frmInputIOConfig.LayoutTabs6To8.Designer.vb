Partial Class frmInputIOConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form-Designer generierter Code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
		Me.txtInputMAX.SetIndex(_txtInputMAX_5, CType(5, Short))
		Me._txtInputMAX_5.Location = New System.Drawing.Point(504, 40)
		Me._txtInputMAX_5.MaxLength = 0
		Me._txtInputMAX_5.Name = "_txtInputMAX_5"
		Me._txtInputMAX_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtInputMAX_5.Size = New System.Drawing.Size(113, 23)
		Me._txtInputMAX_5.TabIndex = 70
		Me._txtInputMAX_5.Text = "10"
		Me._lblDEFAULT_BY_ERROR_5.BackColor = System.Drawing.SystemColors.Control
		Me._lblDEFAULT_BY_ERROR_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDEFAULT_BY_ERROR_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDEFAULT_BY_ERROR_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDEFAULT_BY_ERROR.SetIndex(_lblDEFAULT_BY_ERROR_5, CType(5, Short))
		Me._lblDEFAULT_BY_ERROR_5.Location = New System.Drawing.Point(8, 96)
		Me._lblDEFAULT_BY_ERROR_5.Name = "_lblDEFAULT_BY_ERROR_5"
		Me._lblDEFAULT_BY_ERROR_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDEFAULT_BY_ERROR_5.Size = New System.Drawing.Size(169, 24)
		Me._lblDEFAULT_BY_ERROR_5.TabIndex = 431
		Me._lblDEFAULT_BY_ERROR_5.Text = "Fehlerwert"
		Me._lblDEFAULT_BY_ERROR_5.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputType_5.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputType_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputType_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputType_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputType.SetIndex(_lblInputType_5, CType(5, Short))
		Me._lblInputType_5.Location = New System.Drawing.Point(8, 19)
		Me._lblInputType_5.Name = "_lblInputType_5"
		Me._lblInputType_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputType_5.Size = New System.Drawing.Size(169, 20)
		Me._lblInputType_5.TabIndex = 81
		Me._lblInputType_5.Text = "Eingangstyp"
		Me._lblInputType_5.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblConstantValue_5.BackColor = System.Drawing.SystemColors.Control
		Me._lblConstantValue_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblConstantValue_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblConstantValue_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblConstantValue.SetIndex(_lblConstantValue_5, CType(5, Short))
		Me._lblConstantValue_5.Location = New System.Drawing.Point(8, 40)
		Me._lblConstantValue_5.Name = "_lblConstantValue_5"
		Me._lblConstantValue_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblConstantValue_5.Size = New System.Drawing.Size(169, 25)
		Me._lblConstantValue_5.TabIndex = 80
		Me._lblConstantValue_5.Text = "Konstantwert Ja/Nein"
		Me._lblConstantValue_5.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblCTEMP_XX_KONST_5.BackColor = System.Drawing.SystemColors.Control
		Me._lblCTEMP_XX_KONST_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblCTEMP_XX_KONST_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblCTEMP_XX_KONST_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblCTEMP_XX_KONST.SetIndex(_lblCTEMP_XX_KONST_5, CType(5, Short))
		Me._lblCTEMP_XX_KONST_5.Location = New System.Drawing.Point(8, 64)
		Me._lblCTEMP_XX_KONST_5.Name = "_lblCTEMP_XX_KONST_5"
		Me._lblCTEMP_XX_KONST_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblCTEMP_XX_KONST_5.Size = New System.Drawing.Size(169, 25)
		Me._lblCTEMP_XX_KONST_5.TabIndex = 79
		Me._lblCTEMP_XX_KONST_5.Text = "Vorgabe konstante Temperatur"
		Me._lblCTEMP_XX_KONST_5.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputMIN_5.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMIN_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMIN_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMIN_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMIN.SetIndex(_lblInputMIN_5, CType(5, Short))
		Me._lblInputMIN_5.Location = New System.Drawing.Point(328, 16)
		Me._lblInputMIN_5.Name = "_lblInputMIN_5"
		Me._lblInputMIN_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMIN_5.Size = New System.Drawing.Size(169, 24)
		Me._lblInputMIN_5.TabIndex = 78
		Me._lblInputMIN_5.Text = "Wert bei 4mA"
		Me._lblInputMIN_5.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputMINUnit_5.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMINUnit_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMINUnit_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMINUnit_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMINUnit.SetIndex(_lblInputMINUnit_5, CType(5, Short))
		Me._lblInputMINUnit_5.Location = New System.Drawing.Point(624, 16)
		Me._lblInputMINUnit_5.Name = "_lblInputMINUnit_5"
		Me._lblInputMINUnit_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMINUnit_5.Size = New System.Drawing.Size(65, 24)
		Me._lblInputMINUnit_5.TabIndex = 77
		Me._lblInputMAX_5.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMAX_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMAX_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMAX_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMAX.SetIndex(_lblInputMAX_5, CType(5, Short))
		Me._lblInputMAX_5.Location = New System.Drawing.Point(328, 40)
		Me._lblInputMAX_5.Name = "_lblInputMAX_5"
		Me._lblInputMAX_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMAX_5.Size = New System.Drawing.Size(169, 24)
		Me._lblInputMAX_5.TabIndex = 76
		Me._lblInputMAX_5.Text = "Wert bei 20mA"
		Me._lblInputMAX_5.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputMAXUnit_5.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMAXUnit_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMAXUnit_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMAXUnit_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMAXUnit.SetIndex(_lblInputMAXUnit_5, CType(5, Short))
		Me._lblInputMAXUnit_5.Location = New System.Drawing.Point(624, 40)
		Me._lblInputMAXUnit_5.Name = "_lblInputMAXUnit_5"
		Me._lblInputMAXUnit_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMAXUnit_5.Size = New System.Drawing.Size(65, 24)
		Me._lblInputMAXUnit_5.TabIndex = 75
		Me._tabSwitchInputs_TabPage6.Controls.Add(Me._fraDefineInput_6)
		Me._tabSwitchInputs_TabPage6.Location = New System.Drawing.Point(4, 58)
		Me._tabSwitchInputs_TabPage6.Name = "_tabSwitchInputs_TabPage6"
		Me._tabSwitchInputs_TabPage6.Size = New System.Drawing.Size(745, 187)
		Me._tabSwitchInputs_TabPage6.TabIndex = 6
		Me._tabSwitchInputs_TabPage6.Text = "Tab 6"
		Me._fraDefineInput_6.BackColor = System.Drawing.SystemColors.Control
		Me._fraDefineInput_6.Controls.Add(Me._txtDEFAULT_BY_ERROR_6)
		Me._fraDefineInput_6.Controls.Add(Me._cmbInputType_6)
		Me._fraDefineInput_6.Controls.Add(Me._chkConstantValue_6)
		Me._fraDefineInput_6.Controls.Add(Me._txtTEMP_XX_KONST_6)
		Me._fraDefineInput_6.Controls.Add(Me._txtInputMIN_6)
		Me._fraDefineInput_6.Controls.Add(Me._txtInputMAX_6)
		Me._fraDefineInput_6.Controls.Add(Me._lblDEFAULT_BY_ERROR_6)
		Me._fraDefineInput_6.Controls.Add(Me._lblInputType_6)
		Me._fraDefineInput_6.Controls.Add(Me._lblConstantValue_6)
		Me._fraDefineInput_6.Controls.Add(Me._lblCTEMP_XX_KONST_6)
		Me._fraDefineInput_6.Controls.Add(Me._lblInputMIN_6)
		Me._fraDefineInput_6.Controls.Add(Me._lblInputMINUnit_6)
		Me._fraDefineInput_6.Controls.Add(Me._lblInputMAX_6)
		Me._fraDefineInput_6.Controls.Add(Me._lblInputMAXUnit_6)
		Me._fraDefineInput_6.Controls.Add(Me._cmdSpeedSensorConf_6)
		Me._fraDefineInput_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraDefineInput_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraDefineInput.SetIndex(_fraDefineInput_6, CType(6, Short))
		Me._fraDefineInput_6.Location = New System.Drawing.Point(20, 29)
		Me._fraDefineInput_6.Name = "_fraDefineInput_6"
		Me._fraDefineInput_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraDefineInput_6.Size = New System.Drawing.Size(697, 153)
		Me._fraDefineInput_6.TabIndex = 82
		Me._fraDefineInput_6.TabStop = False
		Me._fraDefineInput_6.Text = "Eingang definieren"
		Me._txtDEFAULT_BY_ERROR_6.AcceptsReturn = True
		Me._txtDEFAULT_BY_ERROR_6.BackColor = System.Drawing.SystemColors.Window
		Me._txtDEFAULT_BY_ERROR_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDEFAULT_BY_ERROR_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDEFAULT_BY_ERROR_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDEFAULT_BY_ERROR.SetIndex(_txtDEFAULT_BY_ERROR_6, CType(6, Short))
		Me._txtDEFAULT_BY_ERROR_6.Location = New System.Drawing.Point(184, 96)
		Me._txtDEFAULT_BY_ERROR_6.MaxLength = 0
		Me._txtDEFAULT_BY_ERROR_6.Name = "_txtDEFAULT_BY_ERROR_6"
		Me._txtDEFAULT_BY_ERROR_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtDEFAULT_BY_ERROR_6.Size = New System.Drawing.Size(113, 23)
		Me._txtDEFAULT_BY_ERROR_6.TabIndex = 432
		Me._txtDEFAULT_BY_ERROR_6.Text = "0"
		Me._cmbInputType_6.BackColor = System.Drawing.SystemColors.Window
		Me._cmbInputType_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmbInputType_6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cmbInputType_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmbInputType_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbInputType.SetIndex(_cmbInputType_6, CType(6, Short))
		Me._cmbInputType_6.Location = New System.Drawing.Point(184, 16)
		Me._cmbInputType_6.Name = "_cmbInputType_6"
		Me._cmbInputType_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmbInputType_6.Size = New System.Drawing.Size(193, 24)
		Me._cmbInputType_6.TabIndex = 87
		Me._chkConstantValue_6.BackColor = System.Drawing.SystemColors.Control
		Me._chkConstantValue_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkConstantValue_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkConstantValue_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkConstantValue.SetIndex(_chkConstantValue_6, CType(6, Short))
		Me._chkConstantValue_6.Location = New System.Drawing.Point(184, 40)
		Me._chkConstantValue_6.Name = "_chkConstantValue_6"
		Me._chkConstantValue_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkConstantValue_6.Size = New System.Drawing.Size(17, 17)
		Me._chkConstantValue_6.TabIndex = 86
		Me._chkConstantValue_6.UseVisualStyleBackColor = False
		Me._txtTEMP_XX_KONST_6.AcceptsReturn = True
		Me._txtTEMP_XX_KONST_6.BackColor = System.Drawing.SystemColors.Window
		Me._txtTEMP_XX_KONST_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtTEMP_XX_KONST_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtTEMP_XX_KONST_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTEMP_XX_KONST.SetIndex(_txtTEMP_XX_KONST_6, CType(6, Short))
		Me._txtTEMP_XX_KONST_6.Location = New System.Drawing.Point(184, 64)
		Me._txtTEMP_XX_KONST_6.MaxLength = 0
		Me._txtTEMP_XX_KONST_6.Name = "_txtTEMP_XX_KONST_6"
		Me._txtTEMP_XX_KONST_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtTEMP_XX_KONST_6.Size = New System.Drawing.Size(113, 23)
		Me._txtTEMP_XX_KONST_6.TabIndex = 85
		Me._txtTEMP_XX_KONST_6.Text = "20"
		Me._txtTEMP_XX_KONST_6.Visible = False
		Me._txtInputMIN_6.AcceptsReturn = True
		Me._txtInputMIN_6.BackColor = System.Drawing.SystemColors.Window
		Me._txtInputMIN_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtInputMIN_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtInputMIN_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtInputMIN.SetIndex(_txtInputMIN_6, CType(6, Short))
		Me._txtInputMIN_6.Location = New System.Drawing.Point(504, 16)
		Me._txtInputMIN_6.MaxLength = 0
		Me._txtInputMIN_6.Name = "_txtInputMIN_6"
		Me._txtInputMIN_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtInputMIN_6.Size = New System.Drawing.Size(113, 23)
		Me._txtInputMIN_6.TabIndex = 84
		Me._txtInputMIN_6.Text = "0"
		Me._txtInputMAX_6.AcceptsReturn = True
		Me._txtInputMAX_6.BackColor = System.Drawing.SystemColors.Window
		Me._txtInputMAX_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtInputMAX_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtInputMAX_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtInputMAX.SetIndex(_txtInputMAX_6, CType(6, Short))
		Me._txtInputMAX_6.Location = New System.Drawing.Point(504, 40)
		Me._txtInputMAX_6.MaxLength = 0
		Me._txtInputMAX_6.Name = "_txtInputMAX_6"
		Me._txtInputMAX_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtInputMAX_6.Size = New System.Drawing.Size(113, 23)
		Me._txtInputMAX_6.TabIndex = 83
		Me._txtInputMAX_6.Text = "10"
		Me._lblDEFAULT_BY_ERROR_6.BackColor = System.Drawing.SystemColors.Control
		Me._lblDEFAULT_BY_ERROR_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDEFAULT_BY_ERROR_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDEFAULT_BY_ERROR_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDEFAULT_BY_ERROR.SetIndex(_lblDEFAULT_BY_ERROR_6, CType(6, Short))
		Me._lblDEFAULT_BY_ERROR_6.Location = New System.Drawing.Point(8, 96)
		Me._lblDEFAULT_BY_ERROR_6.Name = "_lblDEFAULT_BY_ERROR_6"
		Me._lblDEFAULT_BY_ERROR_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDEFAULT_BY_ERROR_6.Size = New System.Drawing.Size(169, 24)
		Me._lblDEFAULT_BY_ERROR_6.TabIndex = 433
		Me._lblDEFAULT_BY_ERROR_6.Text = "Fehlerwert"
		Me._lblDEFAULT_BY_ERROR_6.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputType_6.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputType_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputType_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputType_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputType.SetIndex(_lblInputType_6, CType(6, Short))
		Me._lblInputType_6.Location = New System.Drawing.Point(8, 19)
		Me._lblInputType_6.Name = "_lblInputType_6"
		Me._lblInputType_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputType_6.Size = New System.Drawing.Size(169, 20)
		Me._lblInputType_6.TabIndex = 94
		Me._lblInputType_6.Text = "Eingangstyp"
		Me._lblInputType_6.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblConstantValue_6.BackColor = System.Drawing.SystemColors.Control
		Me._lblConstantValue_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblConstantValue_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblConstantValue_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblConstantValue.SetIndex(_lblConstantValue_6, CType(6, Short))
		Me._lblConstantValue_6.Location = New System.Drawing.Point(8, 40)
		Me._lblConstantValue_6.Name = "_lblConstantValue_6"
		Me._lblConstantValue_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblConstantValue_6.Size = New System.Drawing.Size(169, 25)
		Me._lblConstantValue_6.TabIndex = 93
		Me._lblConstantValue_6.Text = "Konstantwert Ja/Nein"
		Me._lblConstantValue_6.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblCTEMP_XX_KONST_6.BackColor = System.Drawing.SystemColors.Control
		Me._lblCTEMP_XX_KONST_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblCTEMP_XX_KONST_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblCTEMP_XX_KONST_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblCTEMP_XX_KONST.SetIndex(_lblCTEMP_XX_KONST_6, CType(6, Short))
		Me._lblCTEMP_XX_KONST_6.Location = New System.Drawing.Point(8, 64)
		Me._lblCTEMP_XX_KONST_6.Name = "_lblCTEMP_XX_KONST_6"
		Me._lblCTEMP_XX_KONST_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblCTEMP_XX_KONST_6.Size = New System.Drawing.Size(169, 25)
		Me._lblCTEMP_XX_KONST_6.TabIndex = 92
		Me._lblCTEMP_XX_KONST_6.Text = "Vorgabe konstante Temperatur"
		Me._lblCTEMP_XX_KONST_6.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputMIN_6.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMIN_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMIN_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMIN_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMIN.SetIndex(_lblInputMIN_6, CType(6, Short))
		Me._lblInputMIN_6.Location = New System.Drawing.Point(328, 16)
		Me._lblInputMIN_6.Name = "_lblInputMIN_6"
		Me._lblInputMIN_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMIN_6.Size = New System.Drawing.Size(169, 24)
		Me._lblInputMIN_6.TabIndex = 91
		Me._lblInputMIN_6.Text = "Wert bei 4mA"
		Me._lblInputMIN_6.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputMINUnit_6.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMINUnit_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMINUnit_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMINUnit_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMINUnit.SetIndex(_lblInputMINUnit_6, CType(6, Short))
		Me._lblInputMINUnit_6.Location = New System.Drawing.Point(624, 16)
		Me._lblInputMINUnit_6.Name = "_lblInputMINUnit_6"
		Me._lblInputMINUnit_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMINUnit_6.Size = New System.Drawing.Size(65, 24)
		Me._lblInputMINUnit_6.TabIndex = 90
		Me._lblInputMAX_6.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMAX_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMAX_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMAX_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMAX.SetIndex(_lblInputMAX_6, CType(6, Short))
		Me._lblInputMAX_6.Location = New System.Drawing.Point(328, 40)
		Me._lblInputMAX_6.Name = "_lblInputMAX_6"
		Me._lblInputMAX_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMAX_6.Size = New System.Drawing.Size(169, 24)
		Me._lblInputMAX_6.TabIndex = 89
		Me._lblInputMAX_6.Text = "Wert bei 20mA"
		Me._lblInputMAX_6.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputMAXUnit_6.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMAXUnit_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMAXUnit_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMAXUnit_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMAXUnit.SetIndex(_lblInputMAXUnit_6, CType(6, Short))
		Me._lblInputMAXUnit_6.Location = New System.Drawing.Point(624, 40)
		Me._lblInputMAXUnit_6.Name = "_lblInputMAXUnit_6"
		Me._lblInputMAXUnit_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMAXUnit_6.Size = New System.Drawing.Size(65, 24)
		Me._lblInputMAXUnit_6.TabIndex = 88
		Me._tabSwitchInputs_TabPage7.Controls.Add(Me._fraDefineInput_7)
		Me._tabSwitchInputs_TabPage7.Location = New System.Drawing.Point(4, 58)
		Me._tabSwitchInputs_TabPage7.Name = "_tabSwitchInputs_TabPage7"
		Me._tabSwitchInputs_TabPage7.Size = New System.Drawing.Size(745, 187)
		Me._tabSwitchInputs_TabPage7.TabIndex = 7
		Me._tabSwitchInputs_TabPage7.Text = "Tab 7"
		Me._fraDefineInput_7.BackColor = System.Drawing.SystemColors.Control
		Me._fraDefineInput_7.Controls.Add(Me._txtDEFAULT_BY_ERROR_7)
		Me._fraDefineInput_7.Controls.Add(Me._cmbInputType_7)
		Me._fraDefineInput_7.Controls.Add(Me._chkConstantValue_7)
		Me._fraDefineInput_7.Controls.Add(Me._txtTEMP_XX_KONST_7)
		Me._fraDefineInput_7.Controls.Add(Me._txtInputMIN_7)
		Me._fraDefineInput_7.Controls.Add(Me._txtInputMAX_7)
		Me._fraDefineInput_7.Controls.Add(Me._lblDEFAULT_BY_ERROR_7)
		Me._fraDefineInput_7.Controls.Add(Me._lblInputType_7)
		Me._fraDefineInput_7.Controls.Add(Me._lblConstantValue_7)
		Me._fraDefineInput_7.Controls.Add(Me._lblCTEMP_XX_KONST_7)
		Me._fraDefineInput_7.Controls.Add(Me._lblInputMIN_7)
		Me._fraDefineInput_7.Controls.Add(Me._lblInputMINUnit_7)
		Me._fraDefineInput_7.Controls.Add(Me._lblInputMAX_7)
		Me._fraDefineInput_7.Controls.Add(Me._lblInputMAXUnit_7)
		Me._fraDefineInput_7.Controls.Add(Me._cmdSpeedSensorConf_7)
		Me._fraDefineInput_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraDefineInput_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraDefineInput.SetIndex(_fraDefineInput_7, CType(7, Short))
		Me._fraDefineInput_7.Location = New System.Drawing.Point(3, 17)
		Me._fraDefineInput_7.Name = "_fraDefineInput_7"
		Me._fraDefineInput_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraDefineInput_7.Size = New System.Drawing.Size(697, 153)
		Me._fraDefineInput_7.TabIndex = 95
		Me._fraDefineInput_7.TabStop = False
		Me._fraDefineInput_7.Text = "Eingang definieren"
		Me._txtDEFAULT_BY_ERROR_7.AcceptsReturn = True
		Me._txtDEFAULT_BY_ERROR_7.BackColor = System.Drawing.SystemColors.Window
		Me._txtDEFAULT_BY_ERROR_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDEFAULT_BY_ERROR_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDEFAULT_BY_ERROR_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDEFAULT_BY_ERROR.SetIndex(_txtDEFAULT_BY_ERROR_7, CType(7, Short))
		Me._txtDEFAULT_BY_ERROR_7.Location = New System.Drawing.Point(184, 96)
		Me._txtDEFAULT_BY_ERROR_7.MaxLength = 0
		Me._txtDEFAULT_BY_ERROR_7.Name = "_txtDEFAULT_BY_ERROR_7"
		Me._txtDEFAULT_BY_ERROR_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtDEFAULT_BY_ERROR_7.Size = New System.Drawing.Size(113, 23)
		Me._txtDEFAULT_BY_ERROR_7.TabIndex = 434
		Me._txtDEFAULT_BY_ERROR_7.Text = "0"
		Me._cmbInputType_7.BackColor = System.Drawing.SystemColors.Window
		Me._cmbInputType_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmbInputType_7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cmbInputType_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmbInputType_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbInputType.SetIndex(_cmbInputType_7, CType(7, Short))
		Me._cmbInputType_7.Location = New System.Drawing.Point(184, 16)
		Me._cmbInputType_7.Name = "_cmbInputType_7"
		Me._cmbInputType_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmbInputType_7.Size = New System.Drawing.Size(193, 24)
		Me._cmbInputType_7.TabIndex = 100
		Me._chkConstantValue_7.BackColor = System.Drawing.SystemColors.Control
		Me._chkConstantValue_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkConstantValue_7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkConstantValue_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkConstantValue.SetIndex(_chkConstantValue_7, CType(7, Short))
		Me._chkConstantValue_7.Location = New System.Drawing.Point(184, 40)
		Me._chkConstantValue_7.Name = "_chkConstantValue_7"
		Me._chkConstantValue_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkConstantValue_7.Size = New System.Drawing.Size(17, 17)
		Me._chkConstantValue_7.TabIndex = 99
		Me._chkConstantValue_7.UseVisualStyleBackColor = False
		Me._txtTEMP_XX_KONST_7.AcceptsReturn = True
		Me._txtTEMP_XX_KONST_7.BackColor = System.Drawing.SystemColors.Window
		Me._txtTEMP_XX_KONST_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtTEMP_XX_KONST_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtTEMP_XX_KONST_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTEMP_XX_KONST.SetIndex(_txtTEMP_XX_KONST_7, CType(7, Short))
		Me._txtTEMP_XX_KONST_7.Location = New System.Drawing.Point(184, 64)
		Me._txtTEMP_XX_KONST_7.MaxLength = 0
		Me._txtTEMP_XX_KONST_7.Name = "_txtTEMP_XX_KONST_7"
		Me._txtTEMP_XX_KONST_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtTEMP_XX_KONST_7.Size = New System.Drawing.Size(113, 23)
		Me._txtTEMP_XX_KONST_7.TabIndex = 98
		Me._txtTEMP_XX_KONST_7.Text = "20"
		Me._txtTEMP_XX_KONST_7.Visible = False
		Me._txtInputMIN_7.AcceptsReturn = True
		Me._txtInputMIN_7.BackColor = System.Drawing.SystemColors.Window
		Me._txtInputMIN_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtInputMIN_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtInputMIN_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtInputMIN.SetIndex(_txtInputMIN_7, CType(7, Short))
		Me._txtInputMIN_7.Location = New System.Drawing.Point(504, 16)
		Me._txtInputMIN_7.MaxLength = 0
		Me._txtInputMIN_7.Name = "_txtInputMIN_7"
		Me._txtInputMIN_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtInputMIN_7.Size = New System.Drawing.Size(113, 23)
		Me._txtInputMIN_7.TabIndex = 97
		Me._txtInputMIN_7.Text = "0"
		Me._txtInputMAX_7.AcceptsReturn = True
		Me._txtInputMAX_7.BackColor = System.Drawing.SystemColors.Window
		Me._txtInputMAX_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtInputMAX_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtInputMAX_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtInputMAX.SetIndex(_txtInputMAX_7, CType(7, Short))
		Me._txtInputMAX_7.Location = New System.Drawing.Point(504, 40)
		Me._txtInputMAX_7.MaxLength = 0
		Me._txtInputMAX_7.Name = "_txtInputMAX_7"
		Me._txtInputMAX_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtInputMAX_7.Size = New System.Drawing.Size(113, 23)
		Me._txtInputMAX_7.TabIndex = 96
		Me._txtInputMAX_7.Text = "10"
		Me._lblDEFAULT_BY_ERROR_7.BackColor = System.Drawing.SystemColors.Control
		Me._lblDEFAULT_BY_ERROR_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDEFAULT_BY_ERROR_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDEFAULT_BY_ERROR_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDEFAULT_BY_ERROR.SetIndex(_lblDEFAULT_BY_ERROR_7, CType(7, Short))
		Me._lblDEFAULT_BY_ERROR_7.Location = New System.Drawing.Point(8, 96)
		Me._lblDEFAULT_BY_ERROR_7.Name = "_lblDEFAULT_BY_ERROR_7"
		Me._lblDEFAULT_BY_ERROR_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDEFAULT_BY_ERROR_7.Size = New System.Drawing.Size(169, 24)
		Me._lblDEFAULT_BY_ERROR_7.TabIndex = 435
		Me._lblDEFAULT_BY_ERROR_7.Text = "Fehlerwert"
		Me._lblDEFAULT_BY_ERROR_7.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputType_7.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputType_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputType_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputType_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputType.SetIndex(_lblInputType_7, CType(7, Short))
		Me._lblInputType_7.Location = New System.Drawing.Point(8, 19)
		Me._lblInputType_7.Name = "_lblInputType_7"
		Me._lblInputType_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputType_7.Size = New System.Drawing.Size(169, 20)
		Me._lblInputType_7.TabIndex = 107
		Me._lblInputType_7.Text = "Eingangstyp"
		Me._lblInputType_7.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblConstantValue_7.BackColor = System.Drawing.SystemColors.Control
		Me._lblConstantValue_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblConstantValue_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblConstantValue_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblConstantValue.SetIndex(_lblConstantValue_7, CType(7, Short))
		Me._lblConstantValue_7.Location = New System.Drawing.Point(8, 40)
		Me._lblConstantValue_7.Name = "_lblConstantValue_7"
		Me._lblConstantValue_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblConstantValue_7.Size = New System.Drawing.Size(169, 25)
		Me._lblConstantValue_7.TabIndex = 106
		Me._lblConstantValue_7.Text = "Konstantwert Ja/Nein"
		Me._lblConstantValue_7.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblCTEMP_XX_KONST_7.BackColor = System.Drawing.SystemColors.Control
		Me._lblCTEMP_XX_KONST_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblCTEMP_XX_KONST_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblCTEMP_XX_KONST_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblCTEMP_XX_KONST.SetIndex(_lblCTEMP_XX_KONST_7, CType(7, Short))
		Me._lblCTEMP_XX_KONST_7.Location = New System.Drawing.Point(8, 64)
		Me._lblCTEMP_XX_KONST_7.Name = "_lblCTEMP_XX_KONST_7"
		Me._lblCTEMP_XX_KONST_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblCTEMP_XX_KONST_7.Size = New System.Drawing.Size(169, 25)
		Me._lblCTEMP_XX_KONST_7.TabIndex = 105
		Me._lblCTEMP_XX_KONST_7.Text = "Vorgabe konstante Temperatur"
		Me._lblCTEMP_XX_KONST_7.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputMIN_7.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMIN_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMIN_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMIN_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMIN.SetIndex(_lblInputMIN_7, CType(7, Short))
		Me._lblInputMIN_7.Location = New System.Drawing.Point(328, 16)
		Me._lblInputMIN_7.Name = "_lblInputMIN_7"
		Me._lblInputMIN_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMIN_7.Size = New System.Drawing.Size(169, 24)
		Me._lblInputMIN_7.TabIndex = 104
		Me._lblInputMIN_7.Text = "Wert bei 4mA"
		Me._lblInputMIN_7.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputMINUnit_7.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMINUnit_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMINUnit_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMINUnit_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMINUnit.SetIndex(_lblInputMINUnit_7, CType(7, Short))
		Me._lblInputMINUnit_7.Location = New System.Drawing.Point(624, 16)
		Me._lblInputMINUnit_7.Name = "_lblInputMINUnit_7"
		Me._lblInputMINUnit_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMINUnit_7.Size = New System.Drawing.Size(65, 24)
		Me._lblInputMINUnit_7.TabIndex = 103
		Me._lblInputMAX_7.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMAX_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMAX_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMAX_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMAX.SetIndex(_lblInputMAX_7, CType(7, Short))
		Me._lblInputMAX_7.Location = New System.Drawing.Point(328, 40)
		Me._lblInputMAX_7.Name = "_lblInputMAX_7"
		Me._lblInputMAX_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMAX_7.Size = New System.Drawing.Size(169, 24)
		Me._lblInputMAX_7.TabIndex = 102
		Me._lblInputMAX_7.Text = "Wert bei 20mA"
		Me._lblInputMAX_7.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputMAXUnit_7.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMAXUnit_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMAXUnit_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMAXUnit_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMAXUnit.SetIndex(_lblInputMAXUnit_7, CType(7, Short))
		Me._lblInputMAXUnit_7.Location = New System.Drawing.Point(624, 40)
		Me._lblInputMAXUnit_7.Name = "_lblInputMAXUnit_7"
		Me._lblInputMAXUnit_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMAXUnit_7.Size = New System.Drawing.Size(65, 24)
		Me._lblInputMAXUnit_7.TabIndex = 101
		Me._tabSwitchInputs_TabPage8.Controls.Add(Me._fraDefineInput_8)
		Me._tabSwitchInputs_TabPage8.Location = New System.Drawing.Point(4, 58)
		Me._tabSwitchInputs_TabPage8.Name = "_tabSwitchInputs_TabPage8"
		Me._tabSwitchInputs_TabPage8.Size = New System.Drawing.Size(745, 187)
		Me._tabSwitchInputs_TabPage8.TabIndex = 8
		Me._tabSwitchInputs_TabPage8.Text = "Tab 8"
		Me._fraDefineInput_8.BackColor = System.Drawing.SystemColors.Control
		Me._fraDefineInput_8.Controls.Add(Me._txtDEFAULT_BY_ERROR_8)
		Me._fraDefineInput_8.Controls.Add(Me._cmbInputType_8)
		Me._fraDefineInput_8.Controls.Add(Me._chkConstantValue_8)
		Me._fraDefineInput_8.Controls.Add(Me._txtTEMP_XX_KONST_8)
		Me._fraDefineInput_8.Controls.Add(Me._txtInputMIN_8)
		Me._fraDefineInput_8.Controls.Add(Me._txtInputMAX_8)
		Me._fraDefineInput_8.Controls.Add(Me._lblDEFAULT_BY_ERROR_8)
		Me._fraDefineInput_8.Controls.Add(Me._lblInputType_8)
		Me._fraDefineInput_8.Controls.Add(Me._lblConstantValue_8)
		Me._fraDefineInput_8.Controls.Add(Me._lblCTEMP_XX_KONST_8)
		Me._fraDefineInput_8.Controls.Add(Me._lblInputMIN_8)
		Me._fraDefineInput_8.Controls.Add(Me._lblInputMINUnit_8)
		Me._fraDefineInput_8.Controls.Add(Me._lblInputMAX_8)
		Me._fraDefineInput_8.Controls.Add(Me._lblInputMAXUnit_8)
		Me._fraDefineInput_8.Controls.Add(Me._cmdSpeedSensorConf_8)
		Me._fraDefineInput_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraDefineInput_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraDefineInput.SetIndex(_fraDefineInput_8, CType(8, Short))
		Me._fraDefineInput_8.Location = New System.Drawing.Point(15, 24)
		Me._fraDefineInput_8.Name = "_fraDefineInput_8"
		Me._fraDefineInput_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraDefineInput_8.Size = New System.Drawing.Size(697, 153)
		Me._fraDefineInput_8.TabIndex = 108
		Me._fraDefineInput_8.TabStop = False
		Me._fraDefineInput_8.Text = "Eingang definieren"
		Me._txtDEFAULT_BY_ERROR_8.AcceptsReturn = True
		Me._txtDEFAULT_BY_ERROR_8.BackColor = System.Drawing.SystemColors.Window
		Me._txtDEFAULT_BY_ERROR_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDEFAULT_BY_ERROR_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDEFAULT_BY_ERROR_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDEFAULT_BY_ERROR.SetIndex(_txtDEFAULT_BY_ERROR_8, CType(8, Short))
		Me._txtDEFAULT_BY_ERROR_8.Location = New System.Drawing.Point(184, 96)
		Me._txtDEFAULT_BY_ERROR_8.MaxLength = 0
		Me._txtDEFAULT_BY_ERROR_8.Name = "_txtDEFAULT_BY_ERROR_8"
		Me._txtDEFAULT_BY_ERROR_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtDEFAULT_BY_ERROR_8.Size = New System.Drawing.Size(113, 23)
		Me._txtDEFAULT_BY_ERROR_8.TabIndex = 436
		Me._txtDEFAULT_BY_ERROR_8.Text = "0"
		Me._cmbInputType_8.BackColor = System.Drawing.SystemColors.Window
		Me._cmbInputType_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmbInputType_8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cmbInputType_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmbInputType_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbInputType.SetIndex(_cmbInputType_8, CType(8, Short))
		Me._cmbInputType_8.Location = New System.Drawing.Point(184, 16)
		Me._cmbInputType_8.Name = "_cmbInputType_8"
		Me._cmbInputType_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmbInputType_8.Size = New System.Drawing.Size(193, 24)
		Me._cmbInputType_8.TabIndex = 113
		Me._chkConstantValue_8.BackColor = System.Drawing.SystemColors.Control
		Me._chkConstantValue_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkConstantValue_8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkConstantValue_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkConstantValue.SetIndex(_chkConstantValue_8, CType(8, Short))
		Me._chkConstantValue_8.Location = New System.Drawing.Point(184, 40)
		Me._chkConstantValue_8.Name = "_chkConstantValue_8"
		Me._chkConstantValue_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkConstantValue_8.Size = New System.Drawing.Size(17, 17)
		Me._chkConstantValue_8.TabIndex = 112
		Me._chkConstantValue_8.UseVisualStyleBackColor = False
		Me._txtTEMP_XX_KONST_8.AcceptsReturn = True
		Me._txtTEMP_XX_KONST_8.BackColor = System.Drawing.SystemColors.Window
		Me._txtTEMP_XX_KONST_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtTEMP_XX_KONST_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtTEMP_XX_KONST_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTEMP_XX_KONST.SetIndex(_txtTEMP_XX_KONST_8, CType(8, Short))
		Me._txtTEMP_XX_KONST_8.Location = New System.Drawing.Point(184, 64)
		Me._txtTEMP_XX_KONST_8.MaxLength = 0
		Me._txtTEMP_XX_KONST_8.Name = "_txtTEMP_XX_KONST_8"
		Me._txtTEMP_XX_KONST_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtTEMP_XX_KONST_8.Size = New System.Drawing.Size(113, 23)
		Me._txtTEMP_XX_KONST_8.TabIndex = 111
		Me._txtTEMP_XX_KONST_8.Text = "20"
		Me._txtInputMIN_8.AcceptsReturn = True
		Me._txtInputMIN_8.BackColor = System.Drawing.SystemColors.Window
		Me._txtInputMIN_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtInputMIN_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtInputMIN_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtInputMIN.SetIndex(_txtInputMIN_8, CType(8, Short))
		Me._txtInputMIN_8.Location = New System.Drawing.Point(504, 16)
		Me._txtInputMIN_8.MaxLength = 0
		Me._txtInputMIN_8.Name = "_txtInputMIN_8"
		Me._txtInputMIN_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtInputMIN_8.Size = New System.Drawing.Size(113, 23)
		Me._txtInputMIN_8.TabIndex = 110
		Me._txtInputMIN_8.Text = "0"
		Me._txtInputMAX_8.AcceptsReturn = True
		Me._txtInputMAX_8.BackColor = System.Drawing.SystemColors.Window
		Me._txtInputMAX_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtInputMAX_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtInputMAX_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtInputMAX.SetIndex(_txtInputMAX_8, CType(8, Short))
		Me._txtInputMAX_8.Location = New System.Drawing.Point(504, 40)
		Me._txtInputMAX_8.MaxLength = 0
		Me._txtInputMAX_8.Name = "_txtInputMAX_8"
		Me._txtInputMAX_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtInputMAX_8.Size = New System.Drawing.Size(113, 23)
		Me._txtInputMAX_8.TabIndex = 109
		Me._txtInputMAX_8.Text = "10"
		Me._lblDEFAULT_BY_ERROR_8.BackColor = System.Drawing.SystemColors.Control
		Me._lblDEFAULT_BY_ERROR_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDEFAULT_BY_ERROR_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDEFAULT_BY_ERROR_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDEFAULT_BY_ERROR.SetIndex(_lblDEFAULT_BY_ERROR_8, CType(8, Short))
		Me._lblDEFAULT_BY_ERROR_8.Location = New System.Drawing.Point(8, 96)
		Me._lblDEFAULT_BY_ERROR_8.Name = "_lblDEFAULT_BY_ERROR_8"
		Me._lblDEFAULT_BY_ERROR_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDEFAULT_BY_ERROR_8.Size = New System.Drawing.Size(169, 24)
		Me._lblDEFAULT_BY_ERROR_8.TabIndex = 437
		Me._lblDEFAULT_BY_ERROR_8.Text = "Fehlerwert"
		Me._lblDEFAULT_BY_ERROR_8.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputType_8.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputType_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputType_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputType_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputType.SetIndex(_lblInputType_8, CType(8, Short))
		Me._lblInputType_8.Location = New System.Drawing.Point(8, 19)
		Me._lblInputType_8.Name = "_lblInputType_8"
		Me._lblInputType_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputType_8.Size = New System.Drawing.Size(169, 20)
		Me._lblInputType_8.TabIndex = 120
		Me._lblInputType_8.Text = "Eingangstyp"
		Me._lblInputType_8.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblConstantValue_8.BackColor = System.Drawing.SystemColors.Control
		Me._lblConstantValue_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblConstantValue_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblConstantValue_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblConstantValue.SetIndex(_lblConstantValue_8, CType(8, Short))
		Me._lblConstantValue_8.Location = New System.Drawing.Point(8, 40)
		Me._lblConstantValue_8.Name = "_lblConstantValue_8"
		Me._lblConstantValue_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblConstantValue_8.Size = New System.Drawing.Size(169, 25)
		Me._lblConstantValue_8.TabIndex = 119
		Me._lblConstantValue_8.Text = "Konstantwert Ja/Nein"
		Me._lblConstantValue_8.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblCTEMP_XX_KONST_8.BackColor = System.Drawing.SystemColors.Control
		Me._lblCTEMP_XX_KONST_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblCTEMP_XX_KONST_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblCTEMP_XX_KONST_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblCTEMP_XX_KONST.SetIndex(_lblCTEMP_XX_KONST_8, CType(8, Short))
		Me._lblCTEMP_XX_KONST_8.Location = New System.Drawing.Point(8, 64)
		Me._lblCTEMP_XX_KONST_8.Name = "_lblCTEMP_XX_KONST_8"
		Me._lblCTEMP_XX_KONST_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblCTEMP_XX_KONST_8.Size = New System.Drawing.Size(169, 25)
		Me._lblCTEMP_XX_KONST_8.TabIndex = 118
		Me._lblCTEMP_XX_KONST_8.Text = "Vorgabe konstante Temperatur"
		Me._lblCTEMP_XX_KONST_8.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputMIN_8.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMIN_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMIN_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMIN_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMIN.SetIndex(_lblInputMIN_8, CType(8, Short))
		Me._lblInputMIN_8.Location = New System.Drawing.Point(328, 16)
		Me._lblInputMIN_8.Name = "_lblInputMIN_8"
		Me._lblInputMIN_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMIN_8.Size = New System.Drawing.Size(169, 24)
		Me._lblInputMIN_8.TabIndex = 117
		Me._lblInputMIN_8.Text = "Wert bei 4mA"
		Me._lblInputMIN_8.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputMINUnit_8.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMINUnit_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMINUnit_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMINUnit_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMINUnit.SetIndex(_lblInputMINUnit_8, CType(8, Short))
		Me._lblInputMINUnit_8.Location = New System.Drawing.Point(624, 16)
		Me._lblInputMINUnit_8.Name = "_lblInputMINUnit_8"
		Me._lblInputMINUnit_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMINUnit_8.Size = New System.Drawing.Size(65, 24)
		Me._lblInputMINUnit_8.TabIndex = 116
		Me._lblInputMAX_8.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMAX_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMAX_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMAX_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMAX.SetIndex(_lblInputMAX_8, CType(8, Short))
		Me._lblInputMAX_8.Location = New System.Drawing.Point(328, 40)
		Me._lblInputMAX_8.Name = "_lblInputMAX_8"
		Me._lblInputMAX_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMAX_8.Size = New System.Drawing.Size(169, 24)
		Me._lblInputMAX_8.TabIndex = 115
		Me._lblInputMAX_8.Text = "Wert bei 20mA"
		Me._lblInputMAX_8.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputMAXUnit_8.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMAXUnit_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMAXUnit_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMAXUnit_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMAXUnit.SetIndex(_lblInputMAXUnit_8, CType(8, Short))
		Me._lblInputMAXUnit_8.Location = New System.Drawing.Point(624, 40)
		Me._lblInputMAXUnit_8.Name = "_lblInputMAXUnit_8"
		Me._lblInputMAXUnit_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMAXUnit_8.Size = New System.Drawing.Size(65, 24)
		Me._lblInputMAXUnit_8.TabIndex = 114
		Me._tabSwitchInputs_TabPage9.Controls.Add(Me._fraDefineInput_9)
		Me._tabSwitchInputs_TabPage9.Location = New System.Drawing.Point(4, 58)
		Me._tabSwitchInputs_TabPage9.Name = "_tabSwitchInputs_TabPage9"
		Me._tabSwitchInputs_TabPage9.Size = New System.Drawing.Size(745, 187)
		Me._tabSwitchInputs_TabPage9.TabIndex = 9
		Me._tabSwitchInputs_TabPage9.Text = "Tab 9"
		Me._fraDefineInput_9.BackColor = System.Drawing.SystemColors.Control
		Me._fraDefineInput_9.Controls.Add(Me._txtDEFAULT_BY_ERROR_9)
		Me._fraDefineInput_9.Controls.Add(Me._cmbInputType_9)
		Me._fraDefineInput_9.Controls.Add(Me._chkConstantValue_9)
		Me._fraDefineInput_9.Controls.Add(Me._txtTEMP_XX_KONST_9)
		Me._fraDefineInput_9.Controls.Add(Me._txtInputMIN_9)
		Me._fraDefineInput_9.Controls.Add(Me._txtInputMAX_9)
		Me._fraDefineInput_9.Controls.Add(Me._lblDEFAULT_BY_ERROR_9)
		Me._fraDefineInput_9.Controls.Add(Me._lblInputType_9)
		Me._fraDefineInput_9.Controls.Add(Me._lblConstantValue_9)
		Me._fraDefineInput_9.Controls.Add(Me._lblCTEMP_XX_KONST_9)
		Me._fraDefineInput_9.Controls.Add(Me._lblInputMIN_9)
		Me._fraDefineInput_9.Controls.Add(Me._lblInputMINUnit_9)
		Me._fraDefineInput_9.Controls.Add(Me._lblInputMAX_9)
		Me._fraDefineInput_9.Controls.Add(Me._lblInputMAXUnit_9)
		Me._fraDefineInput_9.Controls.Add(Me._cmdSpeedSensorConf_9)
		Me._fraDefineInput_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraDefineInput_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraDefineInput.SetIndex(_fraDefineInput_9, CType(9, Short))
		Me._fraDefineInput_9.Location = New System.Drawing.Point(3, 22)
		Me._fraDefineInput_9.Name = "_fraDefineInput_9"
		Me._fraDefineInput_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraDefineInput_9.Size = New System.Drawing.Size(697, 153)
		Me._fraDefineInput_9.TabIndex = 121
		Me._fraDefineInput_9.TabStop = False
		Me._fraDefineInput_9.Text = "Eingang definieren"
		Me._txtDEFAULT_BY_ERROR_9.AcceptsReturn = True
		Me._txtDEFAULT_BY_ERROR_9.BackColor = System.Drawing.SystemColors.Window
		Me._txtDEFAULT_BY_ERROR_9.Cursor = System.Windows.Forms.Cursors.IBeam
	End Sub
#End Region 
End Class
