Partial Class frmInputIOConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()>  Private Sub InitializeComponentPart9()
		Me._lblCTEMP_XX_KONST_23.Text = "Vorgabe konstante Temperatur"
		Me._lblCTEMP_XX_KONST_23.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputMIN_23.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMIN_23.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMIN_23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMIN_23.ForeColor = System.Drawing.SystemColors.ControlText
		lblInputMIN.SetIndex(Me._lblInputMIN_23, CType(23, Short))
		Me._lblInputMIN_23.Location = New System.Drawing.Point(328, 16)
		Me._lblInputMIN_23.Name = "_lblInputMIN_23"
		Me._lblInputMIN_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMIN_23.Size = New System.Drawing.Size(169, 24)
		Me._lblInputMIN_23.TabIndex = 312
		Me._lblInputMIN_23.Text = "Wert bei 4mA"
		Me._lblInputMIN_23.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputMINUnit_23.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMINUnit_23.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMINUnit_23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMINUnit_23.ForeColor = System.Drawing.SystemColors.ControlText
		lblInputMINUnit.SetIndex(Me._lblInputMINUnit_23, CType(23, Short))
		Me._lblInputMINUnit_23.Location = New System.Drawing.Point(624, 16)
		Me._lblInputMINUnit_23.Name = "_lblInputMINUnit_23"
		Me._lblInputMINUnit_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMINUnit_23.Size = New System.Drawing.Size(65, 24)
		Me._lblInputMINUnit_23.TabIndex = 311
		Me._lblInputMAX_23.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMAX_23.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMAX_23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMAX_23.ForeColor = System.Drawing.SystemColors.ControlText
		lblInputMAX.SetIndex(Me._lblInputMAX_23, CType(23, Short))
		Me._lblInputMAX_23.Location = New System.Drawing.Point(328, 40)
		Me._lblInputMAX_23.Name = "_lblInputMAX_23"
		Me._lblInputMAX_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMAX_23.Size = New System.Drawing.Size(169, 24)
		Me._lblInputMAX_23.TabIndex = 310
		Me._lblInputMAX_23.Text = "Wert bei 20mA"
		Me._lblInputMAX_23.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputMAXUnit_23.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMAXUnit_23.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMAXUnit_23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMAXUnit_23.ForeColor = System.Drawing.SystemColors.ControlText
		lblInputMAXUnit.SetIndex(Me._lblInputMAXUnit_23, CType(23, Short))
		Me._lblInputMAXUnit_23.Location = New System.Drawing.Point(624, 40)
		Me._lblInputMAXUnit_23.Name = "_lblInputMAXUnit_23"
		Me._lblInputMAXUnit_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMAXUnit_23.Size = New System.Drawing.Size(65, 24)
		Me._lblInputMAXUnit_23.TabIndex = 309
		Me._tabSwitchInputs_TabPage24.Controls.Add(Me._fraDefineInput_24)
		Me._tabSwitchInputs_TabPage24.Location = New System.Drawing.Point(4, 58)
		Me._tabSwitchInputs_TabPage24.Name = "_tabSwitchInputs_TabPage24"
		Me._tabSwitchInputs_TabPage24.Size = New System.Drawing.Size(745, 187)
		Me._tabSwitchInputs_TabPage24.TabIndex = 24
		Me._tabSwitchInputs_TabPage24.Text = "Tab 24"
		Me._fraDefineInput_24.BackColor = System.Drawing.SystemColors.Control
		Me._fraDefineInput_24.Controls.Add(Me._txtDEFAULT_BY_ERROR_24)
		Me._fraDefineInput_24.Controls.Add(Me._cmbInputType_24)
		Me._fraDefineInput_24.Controls.Add(Me._chkConstantValue_24)
		Me._fraDefineInput_24.Controls.Add(Me._txtTEMP_XX_KONST_24)
		Me._fraDefineInput_24.Controls.Add(Me._txtInputMIN_24)
		Me._fraDefineInput_24.Controls.Add(Me._txtInputMAX_24)
		Me._fraDefineInput_24.Controls.Add(Me._lblDEFAULT_BY_ERROR_24)
		Me._fraDefineInput_24.Controls.Add(Me._lblInputType_24)
		Me._fraDefineInput_24.Controls.Add(Me._lblConstantValue_24)
		Me._fraDefineInput_24.Controls.Add(Me._lblCTEMP_XX_KONST_24)
		Me._fraDefineInput_24.Controls.Add(Me._lblInputMIN_24)
		Me._fraDefineInput_24.Controls.Add(Me._lblInputMINUnit_24)
		Me._fraDefineInput_24.Controls.Add(Me._lblInputMAX_24)
		Me._fraDefineInput_24.Controls.Add(Me._lblInputMAXUnit_24)
		Me._fraDefineInput_24.Controls.Add(Me._cmdSpeedSensorConf_24)
		Me._fraDefineInput_24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraDefineInput_24.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraDefineInput.SetIndex(Me._fraDefineInput_24, CType(24, Short))
		Me._fraDefineInput_24.Location = New System.Drawing.Point(3, 34)
		Me._fraDefineInput_24.Name = "_fraDefineInput_24"
		Me._fraDefineInput_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraDefineInput_24.Size = New System.Drawing.Size(697, 153)
		Me._fraDefineInput_24.TabIndex = 316
		Me._fraDefineInput_24.TabStop = False
		Me._fraDefineInput_24.Text = "Eingang definieren"
		Me._txtDEFAULT_BY_ERROR_24.AcceptsReturn = True
		Me._txtDEFAULT_BY_ERROR_24.BackColor = System.Drawing.SystemColors.Window
		Me._txtDEFAULT_BY_ERROR_24.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDEFAULT_BY_ERROR_24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDEFAULT_BY_ERROR_24.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDEFAULT_BY_ERROR.SetIndex(Me._txtDEFAULT_BY_ERROR_24, CType(24, Short))
		Me._txtDEFAULT_BY_ERROR_24.Location = New System.Drawing.Point(184, 96)
		Me._txtDEFAULT_BY_ERROR_24.MaxLength = 0
		Me._txtDEFAULT_BY_ERROR_24.Name = "_txtDEFAULT_BY_ERROR_24"
		Me._txtDEFAULT_BY_ERROR_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtDEFAULT_BY_ERROR_24.Size = New System.Drawing.Size(113, 23)
		Me._txtDEFAULT_BY_ERROR_24.TabIndex = 468
		Me._txtDEFAULT_BY_ERROR_24.Text = "0"
		Me._cmbInputType_24.BackColor = System.Drawing.SystemColors.Window
		Me._cmbInputType_24.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmbInputType_24.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cmbInputType_24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmbInputType_24.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbInputType.SetIndex(Me._cmbInputType_24, CType(24, Short))
		Me._cmbInputType_24.Location = New System.Drawing.Point(184, 16)
		Me._cmbInputType_24.Name = "_cmbInputType_24"
		Me._cmbInputType_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmbInputType_24.Size = New System.Drawing.Size(193, 24)
		Me._cmbInputType_24.TabIndex = 321
		Me._chkConstantValue_24.BackColor = System.Drawing.SystemColors.Control
		Me._chkConstantValue_24.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkConstantValue_24.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkConstantValue_24.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkConstantValue.SetIndex(Me._chkConstantValue_24, CType(24, Short))
		Me._chkConstantValue_24.Location = New System.Drawing.Point(184, 40)
		Me._chkConstantValue_24.Name = "_chkConstantValue_24"
		Me._chkConstantValue_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkConstantValue_24.Size = New System.Drawing.Size(17, 17)
		Me._chkConstantValue_24.TabIndex = 320
		Me._chkConstantValue_24.UseVisualStyleBackColor = False
		Me._txtTEMP_XX_KONST_24.AcceptsReturn = True
		Me._txtTEMP_XX_KONST_24.BackColor = System.Drawing.SystemColors.Window
		Me._txtTEMP_XX_KONST_24.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtTEMP_XX_KONST_24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtTEMP_XX_KONST_24.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTEMP_XX_KONST.SetIndex(Me._txtTEMP_XX_KONST_24, CType(24, Short))
		Me._txtTEMP_XX_KONST_24.Location = New System.Drawing.Point(184, 64)
		Me._txtTEMP_XX_KONST_24.MaxLength = 0
		Me._txtTEMP_XX_KONST_24.Name = "_txtTEMP_XX_KONST_24"
		Me._txtTEMP_XX_KONST_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtTEMP_XX_KONST_24.Size = New System.Drawing.Size(113, 23)
		Me._txtTEMP_XX_KONST_24.TabIndex = 319
		Me._txtTEMP_XX_KONST_24.Text = "20"
		Me._txtInputMIN_24.AcceptsReturn = True
		Me._txtInputMIN_24.BackColor = System.Drawing.SystemColors.Window
		Me._txtInputMIN_24.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtInputMIN_24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtInputMIN_24.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtInputMIN.SetIndex(Me._txtInputMIN_24, CType(24, Short))
		Me._txtInputMIN_24.Location = New System.Drawing.Point(504, 16)
		Me._txtInputMIN_24.MaxLength = 0
		Me._txtInputMIN_24.Name = "_txtInputMIN_24"
		Me._txtInputMIN_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtInputMIN_24.Size = New System.Drawing.Size(113, 23)
		Me._txtInputMIN_24.TabIndex = 318
		Me._txtInputMIN_24.Text = "0"
		Me._txtInputMAX_24.AcceptsReturn = True
		Me._txtInputMAX_24.BackColor = System.Drawing.SystemColors.Window
		Me._txtInputMAX_24.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtInputMAX_24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtInputMAX_24.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtInputMAX.SetIndex(Me._txtInputMAX_24, CType(24, Short))
		Me._txtInputMAX_24.Location = New System.Drawing.Point(504, 40)
		Me._txtInputMAX_24.MaxLength = 0
		Me._txtInputMAX_24.Name = "_txtInputMAX_24"
		Me._txtInputMAX_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtInputMAX_24.Size = New System.Drawing.Size(113, 23)
		Me._txtInputMAX_24.TabIndex = 317
		Me._txtInputMAX_24.Text = "10"
		Me._lblDEFAULT_BY_ERROR_24.BackColor = System.Drawing.SystemColors.Control
		Me._lblDEFAULT_BY_ERROR_24.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDEFAULT_BY_ERROR_24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDEFAULT_BY_ERROR_24.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDEFAULT_BY_ERROR.SetIndex(Me._lblDEFAULT_BY_ERROR_24, CType(24, Short))
		Me._lblDEFAULT_BY_ERROR_24.Location = New System.Drawing.Point(8, 96)
		Me._lblDEFAULT_BY_ERROR_24.Name = "_lblDEFAULT_BY_ERROR_24"
		Me._lblDEFAULT_BY_ERROR_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDEFAULT_BY_ERROR_24.Size = New System.Drawing.Size(169, 24)
		Me._lblDEFAULT_BY_ERROR_24.TabIndex = 469
		Me._lblDEFAULT_BY_ERROR_24.Text = "Fehlerwert"
		Me._lblDEFAULT_BY_ERROR_24.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputType_24.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputType_24.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputType_24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputType_24.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputType.SetIndex(Me._lblInputType_24, CType(24, Short))
		Me._lblInputType_24.Location = New System.Drawing.Point(8, 19)
		Me._lblInputType_24.Name = "_lblInputType_24"
		Me._lblInputType_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputType_24.Size = New System.Drawing.Size(169, 20)
		Me._lblInputType_24.TabIndex = 328
		Me._lblInputType_24.Text = "Eingangstyp"
		Me._lblInputType_24.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblConstantValue_24.BackColor = System.Drawing.SystemColors.Control
		Me._lblConstantValue_24.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblConstantValue_24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblConstantValue_24.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblConstantValue.SetIndex(Me._lblConstantValue_24, CType(24, Short))
		Me._lblConstantValue_24.Location = New System.Drawing.Point(8, 40)
		Me._lblConstantValue_24.Name = "_lblConstantValue_24"
		Me._lblConstantValue_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblConstantValue_24.Size = New System.Drawing.Size(169, 25)
		Me._lblConstantValue_24.TabIndex = 327
		Me._lblConstantValue_24.Text = "Konstantwert Ja/Nein"
		Me._lblConstantValue_24.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblCTEMP_XX_KONST_24.BackColor = System.Drawing.SystemColors.Control
		Me._lblCTEMP_XX_KONST_24.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblCTEMP_XX_KONST_24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblCTEMP_XX_KONST_24.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblCTEMP_XX_KONST.SetIndex(Me._lblCTEMP_XX_KONST_24, CType(24, Short))
		Me._lblCTEMP_XX_KONST_24.Location = New System.Drawing.Point(8, 64)
		Me._lblCTEMP_XX_KONST_24.Name = "_lblCTEMP_XX_KONST_24"
		Me._lblCTEMP_XX_KONST_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblCTEMP_XX_KONST_24.Size = New System.Drawing.Size(169, 25)
		Me._lblCTEMP_XX_KONST_24.TabIndex = 326
		Me._lblCTEMP_XX_KONST_24.Text = "Vorgabe konstante Temperatur"
		Me._lblCTEMP_XX_KONST_24.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputMIN_24.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMIN_24.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMIN_24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMIN_24.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMIN.SetIndex(Me._lblInputMIN_24, CType(24, Short))
		Me._lblInputMIN_24.Location = New System.Drawing.Point(328, 16)
		Me._lblInputMIN_24.Name = "_lblInputMIN_24"
		Me._lblInputMIN_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMIN_24.Size = New System.Drawing.Size(169, 24)
		Me._lblInputMIN_24.TabIndex = 325
		Me._lblInputMIN_24.Text = "Wert bei 4mA"
		Me._lblInputMIN_24.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputMINUnit_24.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMINUnit_24.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMINUnit_24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMINUnit_24.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMINUnit.SetIndex(Me._lblInputMINUnit_24, CType(24, Short))
		Me._lblInputMINUnit_24.Location = New System.Drawing.Point(624, 16)
		Me._lblInputMINUnit_24.Name = "_lblInputMINUnit_24"
		Me._lblInputMINUnit_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMINUnit_24.Size = New System.Drawing.Size(65, 24)
		Me._lblInputMINUnit_24.TabIndex = 324
		Me._lblInputMAX_24.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMAX_24.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMAX_24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMAX_24.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMAX.SetIndex(Me._lblInputMAX_24, CType(24, Short))
		Me._lblInputMAX_24.Location = New System.Drawing.Point(328, 40)
		Me._lblInputMAX_24.Name = "_lblInputMAX_24"
		Me._lblInputMAX_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMAX_24.Size = New System.Drawing.Size(169, 24)
		Me._lblInputMAX_24.TabIndex = 323
		Me._lblInputMAX_24.Text = "Wert bei 20mA"
		Me._lblInputMAX_24.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputMAXUnit_24.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMAXUnit_24.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMAXUnit_24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMAXUnit_24.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMAXUnit.SetIndex(Me._lblInputMAXUnit_24, CType(24, Short))
		Me._lblInputMAXUnit_24.Location = New System.Drawing.Point(624, 40)
		Me._lblInputMAXUnit_24.Name = "_lblInputMAXUnit_24"
		Me._lblInputMAXUnit_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMAXUnit_24.Size = New System.Drawing.Size(65, 24)
		Me._lblInputMAXUnit_24.TabIndex = 322
		Me._tabSwitchInputs_TabPage25.Controls.Add(Me._fraDefineInput_25)
		Me._tabSwitchInputs_TabPage25.Location = New System.Drawing.Point(4, 58)
		Me._tabSwitchInputs_TabPage25.Name = "_tabSwitchInputs_TabPage25"
		Me._tabSwitchInputs_TabPage25.Size = New System.Drawing.Size(745, 187)
		Me._tabSwitchInputs_TabPage25.TabIndex = 25
		Me._tabSwitchInputs_TabPage25.Text = "Tab 25"
		Me._fraDefineInput_25.BackColor = System.Drawing.SystemColors.Control
		Me._fraDefineInput_25.Controls.Add(Me._txtDEFAULT_BY_ERROR_25)
		Me._fraDefineInput_25.Controls.Add(Me._cmbInputType_25)
		Me._fraDefineInput_25.Controls.Add(Me._chkConstantValue_25)
		Me._fraDefineInput_25.Controls.Add(Me._txtTEMP_XX_KONST_25)
		Me._fraDefineInput_25.Controls.Add(Me._txtInputMIN_25)
		Me._fraDefineInput_25.Controls.Add(Me._txtInputMAX_25)
		Me._fraDefineInput_25.Controls.Add(Me._lblDEFAULT_BY_ERROR_25)
		Me._fraDefineInput_25.Controls.Add(Me._lblInputType_25)
		Me._fraDefineInput_25.Controls.Add(Me._lblConstantValue_25)
		Me._fraDefineInput_25.Controls.Add(Me._lblCTEMP_XX_KONST_25)
		Me._fraDefineInput_25.Controls.Add(Me._lblInputMIN_25)
		Me._fraDefineInput_25.Controls.Add(Me._lblInputMINUnit_25)
		Me._fraDefineInput_25.Controls.Add(Me._lblInputMAX_25)
		Me._fraDefineInput_25.Controls.Add(Me._lblInputMAXUnit_25)
		Me._fraDefineInput_25.Controls.Add(Me._cmdSpeedSensorConf_25)
		Me._fraDefineInput_25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraDefineInput_25.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraDefineInput.SetIndex(Me._fraDefineInput_25, CType(25, Short))
		Me._fraDefineInput_25.Location = New System.Drawing.Point(3, 33)
		Me._fraDefineInput_25.Name = "_fraDefineInput_25"
		Me._fraDefineInput_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraDefineInput_25.Size = New System.Drawing.Size(697, 153)
		Me._fraDefineInput_25.TabIndex = 329
		Me._fraDefineInput_25.TabStop = False
		Me._fraDefineInput_25.Text = "Eingang definieren"
		Me._txtDEFAULT_BY_ERROR_25.AcceptsReturn = True
		Me._txtDEFAULT_BY_ERROR_25.BackColor = System.Drawing.SystemColors.Window
		Me._txtDEFAULT_BY_ERROR_25.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDEFAULT_BY_ERROR_25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDEFAULT_BY_ERROR_25.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDEFAULT_BY_ERROR.SetIndex(Me._txtDEFAULT_BY_ERROR_25, CType(25, Short))
		Me._txtDEFAULT_BY_ERROR_25.Location = New System.Drawing.Point(184, 96)
		Me._txtDEFAULT_BY_ERROR_25.MaxLength = 0
		Me._txtDEFAULT_BY_ERROR_25.Name = "_txtDEFAULT_BY_ERROR_25"
		Me._txtDEFAULT_BY_ERROR_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtDEFAULT_BY_ERROR_25.Size = New System.Drawing.Size(113, 23)
		Me._txtDEFAULT_BY_ERROR_25.TabIndex = 470
		Me._txtDEFAULT_BY_ERROR_25.Text = "0"
		Me._cmbInputType_25.BackColor = System.Drawing.SystemColors.Window
		Me._cmbInputType_25.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmbInputType_25.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cmbInputType_25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmbInputType_25.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbInputType.SetIndex(Me._cmbInputType_25, CType(25, Short))
		Me._cmbInputType_25.Location = New System.Drawing.Point(184, 16)
		Me._cmbInputType_25.Name = "_cmbInputType_25"
		Me._cmbInputType_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmbInputType_25.Size = New System.Drawing.Size(193, 24)
		Me._cmbInputType_25.TabIndex = 334
		Me._chkConstantValue_25.BackColor = System.Drawing.SystemColors.Control
		Me._chkConstantValue_25.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkConstantValue_25.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkConstantValue_25.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkConstantValue.SetIndex(Me._chkConstantValue_25, CType(25, Short))
		Me._chkConstantValue_25.Location = New System.Drawing.Point(184, 40)
		Me._chkConstantValue_25.Name = "_chkConstantValue_25"
		Me._chkConstantValue_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkConstantValue_25.Size = New System.Drawing.Size(17, 17)
		Me._chkConstantValue_25.TabIndex = 333
		Me._chkConstantValue_25.UseVisualStyleBackColor = False
		Me._txtTEMP_XX_KONST_25.AcceptsReturn = True
		Me._txtTEMP_XX_KONST_25.BackColor = System.Drawing.SystemColors.Window
		Me._txtTEMP_XX_KONST_25.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtTEMP_XX_KONST_25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtTEMP_XX_KONST_25.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTEMP_XX_KONST.SetIndex(Me._txtTEMP_XX_KONST_25, CType(25, Short))
		Me._txtTEMP_XX_KONST_25.Location = New System.Drawing.Point(184, 64)
		Me._txtTEMP_XX_KONST_25.MaxLength = 0
		Me._txtTEMP_XX_KONST_25.Name = "_txtTEMP_XX_KONST_25"
		Me._txtTEMP_XX_KONST_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtTEMP_XX_KONST_25.Size = New System.Drawing.Size(113, 23)
		Me._txtTEMP_XX_KONST_25.TabIndex = 332
		Me._txtTEMP_XX_KONST_25.Text = "20"
		Me._txtInputMIN_25.AcceptsReturn = True
		Me._txtInputMIN_25.BackColor = System.Drawing.SystemColors.Window
		Me._txtInputMIN_25.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtInputMIN_25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtInputMIN_25.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtInputMIN.SetIndex(Me._txtInputMIN_25, CType(25, Short))
		Me._txtInputMIN_25.Location = New System.Drawing.Point(504, 16)
		Me._txtInputMIN_25.MaxLength = 0
		Me._txtInputMIN_25.Name = "_txtInputMIN_25"
		Me._txtInputMIN_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtInputMIN_25.Size = New System.Drawing.Size(113, 23)
		Me._txtInputMIN_25.TabIndex = 331
		Me._txtInputMIN_25.Text = "0"
		Me._txtInputMAX_25.AcceptsReturn = True
		Me._txtInputMAX_25.BackColor = System.Drawing.SystemColors.Window
		Me._txtInputMAX_25.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtInputMAX_25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtInputMAX_25.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtInputMAX.SetIndex(Me._txtInputMAX_25, CType(25, Short))
		Me._txtInputMAX_25.Location = New System.Drawing.Point(504, 40)
		Me._txtInputMAX_25.MaxLength = 0
		Me._txtInputMAX_25.Name = "_txtInputMAX_25"
		Me._txtInputMAX_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtInputMAX_25.Size = New System.Drawing.Size(113, 23)
		Me._txtInputMAX_25.TabIndex = 330
		Me._txtInputMAX_25.Text = "10"
		Me._lblDEFAULT_BY_ERROR_25.BackColor = System.Drawing.SystemColors.Control
		Me._lblDEFAULT_BY_ERROR_25.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDEFAULT_BY_ERROR_25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDEFAULT_BY_ERROR_25.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDEFAULT_BY_ERROR.SetIndex(Me._lblDEFAULT_BY_ERROR_25, CType(25, Short))
		Me._lblDEFAULT_BY_ERROR_25.Location = New System.Drawing.Point(8, 96)
		Me._lblDEFAULT_BY_ERROR_25.Name = "_lblDEFAULT_BY_ERROR_25"
		Me._lblDEFAULT_BY_ERROR_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDEFAULT_BY_ERROR_25.Size = New System.Drawing.Size(169, 24)
		Me._lblDEFAULT_BY_ERROR_25.TabIndex = 471
		Me._lblDEFAULT_BY_ERROR_25.Text = "Fehlerwert"
		Me._lblDEFAULT_BY_ERROR_25.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputType_25.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputType_25.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputType_25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputType_25.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputType.SetIndex(Me._lblInputType_25, CType(25, Short))
		Me._lblInputType_25.Location = New System.Drawing.Point(8, 19)
		Me._lblInputType_25.Name = "_lblInputType_25"
		Me._lblInputType_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputType_25.Size = New System.Drawing.Size(169, 20)
		Me._lblInputType_25.TabIndex = 341
		Me._lblInputType_25.Text = "Eingangstyp"
		Me._lblInputType_25.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblConstantValue_25.BackColor = System.Drawing.SystemColors.Control
		Me._lblConstantValue_25.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblConstantValue_25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblConstantValue_25.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblConstantValue.SetIndex(Me._lblConstantValue_25, CType(25, Short))
		Me._lblConstantValue_25.Location = New System.Drawing.Point(8, 40)
		Me._lblConstantValue_25.Name = "_lblConstantValue_25"
		Me._lblConstantValue_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblConstantValue_25.Size = New System.Drawing.Size(169, 25)
		Me._lblConstantValue_25.TabIndex = 340
		Me._lblConstantValue_25.Text = "Konstantwert Ja/Nein"
		Me._lblConstantValue_25.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblCTEMP_XX_KONST_25.BackColor = System.Drawing.SystemColors.Control
		Me._lblCTEMP_XX_KONST_25.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblCTEMP_XX_KONST_25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblCTEMP_XX_KONST_25.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblCTEMP_XX_KONST.SetIndex(Me._lblCTEMP_XX_KONST_25, CType(25, Short))
		Me._lblCTEMP_XX_KONST_25.Location = New System.Drawing.Point(8, 64)
		Me._lblCTEMP_XX_KONST_25.Name = "_lblCTEMP_XX_KONST_25"
		Me._lblCTEMP_XX_KONST_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblCTEMP_XX_KONST_25.Size = New System.Drawing.Size(169, 25)
		Me._lblCTEMP_XX_KONST_25.TabIndex = 339
		Me._lblCTEMP_XX_KONST_25.Text = "Vorgabe konstante Temperatur"
		Me._lblCTEMP_XX_KONST_25.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputMIN_25.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMIN_25.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMIN_25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMIN_25.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMIN.SetIndex(Me._lblInputMIN_25, CType(25, Short))
		Me._lblInputMIN_25.Location = New System.Drawing.Point(328, 16)
		Me._lblInputMIN_25.Name = "_lblInputMIN_25"
		Me._lblInputMIN_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMIN_25.Size = New System.Drawing.Size(169, 24)
		Me._lblInputMIN_25.TabIndex = 338
		Me._lblInputMIN_25.Text = "Wert bei 4mA"
		Me._lblInputMIN_25.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputMINUnit_25.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMINUnit_25.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMINUnit_25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMINUnit_25.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMINUnit.SetIndex(Me._lblInputMINUnit_25, CType(25, Short))
		Me._lblInputMINUnit_25.Location = New System.Drawing.Point(624, 16)
		Me._lblInputMINUnit_25.Name = "_lblInputMINUnit_25"
		Me._lblInputMINUnit_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMINUnit_25.Size = New System.Drawing.Size(65, 24)
		Me._lblInputMINUnit_25.TabIndex = 337
		Me._lblInputMAX_25.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMAX_25.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMAX_25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMAX_25.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMAX.SetIndex(Me._lblInputMAX_25, CType(25, Short))
		Me._lblInputMAX_25.Location = New System.Drawing.Point(328, 40)
		Me._lblInputMAX_25.Name = "_lblInputMAX_25"
		Me._lblInputMAX_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMAX_25.Size = New System.Drawing.Size(169, 24)
		Me._lblInputMAX_25.TabIndex = 336
		Me._lblInputMAX_25.Text = "Wert bei 20mA"
		Me._lblInputMAX_25.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputMAXUnit_25.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMAXUnit_25.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMAXUnit_25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMAXUnit_25.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMAXUnit.SetIndex(Me._lblInputMAXUnit_25, CType(25, Short))
		Me._lblInputMAXUnit_25.Location = New System.Drawing.Point(624, 40)
		Me._lblInputMAXUnit_25.Name = "_lblInputMAXUnit_25"
		Me._lblInputMAXUnit_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMAXUnit_25.Size = New System.Drawing.Size(65, 24)
		Me._lblInputMAXUnit_25.TabIndex = 335
		Me._tabSwitchInputs_TabPage26.Controls.Add(Me._fraDefineInput_26)
		Me._tabSwitchInputs_TabPage26.Location = New System.Drawing.Point(4, 58)
		Me._tabSwitchInputs_TabPage26.Name = "_tabSwitchInputs_TabPage26"
		Me._tabSwitchInputs_TabPage26.Size = New System.Drawing.Size(745, 187)
		Me._tabSwitchInputs_TabPage26.TabIndex = 26
		Me._tabSwitchInputs_TabPage26.Text = "Tab 26"
		Me._fraDefineInput_26.BackColor = System.Drawing.SystemColors.Control
		Me._fraDefineInput_26.Controls.Add(Me._txtDEFAULT_BY_ERROR_26)
		Me._fraDefineInput_26.Controls.Add(Me._cmbInputType_26)
		Me._fraDefineInput_26.Controls.Add(Me._chkConstantValue_26)
		Me._fraDefineInput_26.Controls.Add(Me._txtTEMP_XX_KONST_26)
		Me._fraDefineInput_26.Controls.Add(Me._txtInputMIN_26)
		Me._fraDefineInput_26.Controls.Add(Me._txtInputMAX_26)
		Me._fraDefineInput_26.Controls.Add(Me._lblDEFAULT_BY_ERROR_26)
		Me._fraDefineInput_26.Controls.Add(Me._lblInputType_26)
		Me._fraDefineInput_26.Controls.Add(Me._lblConstantValue_26)
		Me._fraDefineInput_26.Controls.Add(Me._lblCTEMP_XX_KONST_26)
		Me._fraDefineInput_26.Controls.Add(Me._lblInputMIN_26)
		Me._fraDefineInput_26.Controls.Add(Me._lblInputMINUnit_26)
		Me._fraDefineInput_26.Controls.Add(Me._lblInputMAX_26)
		Me._fraDefineInput_26.Controls.Add(Me._lblInputMAXUnit_26)
		Me._fraDefineInput_26.Controls.Add(Me._cmdSpeedSensorConf_26)
		Me._fraDefineInput_26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraDefineInput_26.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraDefineInput.SetIndex(Me._fraDefineInput_26, CType(26, Short))
		Me._fraDefineInput_26.Location = New System.Drawing.Point(3, 25)
		Me._fraDefineInput_26.Name = "_fraDefineInput_26"
		Me._fraDefineInput_26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraDefineInput_26.Size = New System.Drawing.Size(697, 153)
		Me._fraDefineInput_26.TabIndex = 342
		Me._fraDefineInput_26.TabStop = False
		Me._fraDefineInput_26.Text = "Eingang definieren"
		Me._txtDEFAULT_BY_ERROR_26.AcceptsReturn = True
		Me._txtDEFAULT_BY_ERROR_26.BackColor = System.Drawing.SystemColors.Window
		Me._txtDEFAULT_BY_ERROR_26.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDEFAULT_BY_ERROR_26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDEFAULT_BY_ERROR_26.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDEFAULT_BY_ERROR.SetIndex(Me._txtDEFAULT_BY_ERROR_26, CType(26, Short))
		Me._txtDEFAULT_BY_ERROR_26.Location = New System.Drawing.Point(184, 96)
		Me._txtDEFAULT_BY_ERROR_26.MaxLength = 0
		Me._txtDEFAULT_BY_ERROR_26.Name = "_txtDEFAULT_BY_ERROR_26"
		Me._txtDEFAULT_BY_ERROR_26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtDEFAULT_BY_ERROR_26.Size = New System.Drawing.Size(113, 23)
		Me._txtDEFAULT_BY_ERROR_26.TabIndex = 472
		Me._txtDEFAULT_BY_ERROR_26.Text = "0"
		Me._cmbInputType_26.BackColor = System.Drawing.SystemColors.Window
		Me._cmbInputType_26.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmbInputType_26.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cmbInputType_26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmbInputType_26.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbInputType.SetIndex(Me._cmbInputType_26, CType(26, Short))
		Me._cmbInputType_26.Location = New System.Drawing.Point(184, 16)
		Me._cmbInputType_26.Name = "_cmbInputType_26"
		Me._cmbInputType_26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmbInputType_26.Size = New System.Drawing.Size(193, 24)
		Me._cmbInputType_26.TabIndex = 347
		Me._chkConstantValue_26.BackColor = System.Drawing.SystemColors.Control
		Me._chkConstantValue_26.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkConstantValue_26.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkConstantValue_26.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkConstantValue.SetIndex(Me._chkConstantValue_26, CType(26, Short))
		Me._chkConstantValue_26.Location = New System.Drawing.Point(184, 40)
		Me._chkConstantValue_26.Name = "_chkConstantValue_26"
		Me._chkConstantValue_26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkConstantValue_26.Size = New System.Drawing.Size(17, 17)
		Me._chkConstantValue_26.TabIndex = 346
		Me._chkConstantValue_26.UseVisualStyleBackColor = False
		Me._txtTEMP_XX_KONST_26.AcceptsReturn = True
		Me._txtTEMP_XX_KONST_26.BackColor = System.Drawing.SystemColors.Window
		Me._txtTEMP_XX_KONST_26.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtTEMP_XX_KONST_26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtTEMP_XX_KONST_26.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTEMP_XX_KONST.SetIndex(Me._txtTEMP_XX_KONST_26, CType(26, Short))
		Me._txtTEMP_XX_KONST_26.Location = New System.Drawing.Point(184, 64)
		Me._txtTEMP_XX_KONST_26.MaxLength = 0
		Me._txtTEMP_XX_KONST_26.Name = "_txtTEMP_XX_KONST_26"
		Me._txtTEMP_XX_KONST_26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtTEMP_XX_KONST_26.Size = New System.Drawing.Size(113, 23)
		Me._txtTEMP_XX_KONST_26.TabIndex = 345
		Me._txtTEMP_XX_KONST_26.Text = "20"
		Me._txtInputMIN_26.AcceptsReturn = True
		Me._txtInputMIN_26.BackColor = System.Drawing.SystemColors.Window
		Me._txtInputMIN_26.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtInputMIN_26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtInputMIN_26.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtInputMIN.SetIndex(Me._txtInputMIN_26, CType(26, Short))
		Me._txtInputMIN_26.Location = New System.Drawing.Point(504, 16)
		Me._txtInputMIN_26.MaxLength = 0
		Me._txtInputMIN_26.Name = "_txtInputMIN_26"
		Me._txtInputMIN_26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtInputMIN_26.Size = New System.Drawing.Size(113, 23)
		Me._txtInputMIN_26.TabIndex = 344
		Me._txtInputMIN_26.Text = "0"
		Me._txtInputMAX_26.AcceptsReturn = True
		Me._txtInputMAX_26.BackColor = System.Drawing.SystemColors.Window
		Me._txtInputMAX_26.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtInputMAX_26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtInputMAX_26.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtInputMAX.SetIndex(Me._txtInputMAX_26, CType(26, Short))
		Me._txtInputMAX_26.Location = New System.Drawing.Point(504, 40)
		Me._txtInputMAX_26.MaxLength = 0
		Me._txtInputMAX_26.Name = "_txtInputMAX_26"
		Me._txtInputMAX_26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtInputMAX_26.Size = New System.Drawing.Size(113, 23)
		Me._txtInputMAX_26.TabIndex = 343
		Me._txtInputMAX_26.Text = "10"
		Me._lblDEFAULT_BY_ERROR_26.BackColor = System.Drawing.SystemColors.Control
		Me._lblDEFAULT_BY_ERROR_26.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDEFAULT_BY_ERROR_26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDEFAULT_BY_ERROR_26.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDEFAULT_BY_ERROR.SetIndex(Me._lblDEFAULT_BY_ERROR_26, CType(26, Short))
		Me._lblDEFAULT_BY_ERROR_26.Location = New System.Drawing.Point(8, 96)
		Me._lblDEFAULT_BY_ERROR_26.Name = "_lblDEFAULT_BY_ERROR_26"
		Me._lblDEFAULT_BY_ERROR_26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDEFAULT_BY_ERROR_26.Size = New System.Drawing.Size(169, 24)
		Me._lblDEFAULT_BY_ERROR_26.TabIndex = 473
		Me._lblDEFAULT_BY_ERROR_26.Text = "Fehlerwert"
		Me._lblDEFAULT_BY_ERROR_26.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputType_26.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputType_26.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputType_26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputType_26.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputType.SetIndex(Me._lblInputType_26, CType(26, Short))
		Me._lblInputType_26.Location = New System.Drawing.Point(8, 19)
		Me._lblInputType_26.Name = "_lblInputType_26"
		Me._lblInputType_26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputType_26.Size = New System.Drawing.Size(169, 20)
		Me._lblInputType_26.TabIndex = 354
		Me._lblInputType_26.Text = "Eingangstyp"
		Me._lblInputType_26.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblConstantValue_26.BackColor = System.Drawing.SystemColors.Control
		Me._lblConstantValue_26.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblConstantValue_26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblConstantValue_26.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblConstantValue.SetIndex(Me._lblConstantValue_26, CType(26, Short))
		Me._lblConstantValue_26.Location = New System.Drawing.Point(8, 40)
		Me._lblConstantValue_26.Name = "_lblConstantValue_26"
		Me._lblConstantValue_26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblConstantValue_26.Size = New System.Drawing.Size(169, 25)
		Me._lblConstantValue_26.TabIndex = 353
		Me._lblConstantValue_26.Text = "Konstantwert Ja/Nein"
		Me._lblConstantValue_26.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblCTEMP_XX_KONST_26.BackColor = System.Drawing.SystemColors.Control
		Me._lblCTEMP_XX_KONST_26.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblCTEMP_XX_KONST_26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblCTEMP_XX_KONST_26.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblCTEMP_XX_KONST.SetIndex(Me._lblCTEMP_XX_KONST_26, CType(26, Short))
		Me._lblCTEMP_XX_KONST_26.Location = New System.Drawing.Point(8, 64)
		Me._lblCTEMP_XX_KONST_26.Name = "_lblCTEMP_XX_KONST_26"
		Me._lblCTEMP_XX_KONST_26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblCTEMP_XX_KONST_26.Size = New System.Drawing.Size(169, 25)
		Me._lblCTEMP_XX_KONST_26.TabIndex = 352
		Me._lblCTEMP_XX_KONST_26.Text = "Vorgabe konstante Temperatur"
		Me._lblCTEMP_XX_KONST_26.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputMIN_26.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMIN_26.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMIN_26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMIN_26.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMIN.SetIndex(Me._lblInputMIN_26, CType(26, Short))
		Me._lblInputMIN_26.Location = New System.Drawing.Point(328, 16)
		Me._lblInputMIN_26.Name = "_lblInputMIN_26"
		Me._lblInputMIN_26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMIN_26.Size = New System.Drawing.Size(169, 24)
		Me._lblInputMIN_26.TabIndex = 351
		Me._lblInputMIN_26.Text = "Wert bei 4mA"
		Me._lblInputMIN_26.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputMINUnit_26.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMINUnit_26.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMINUnit_26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMINUnit_26.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMINUnit.SetIndex(Me._lblInputMINUnit_26, CType(26, Short))
		Me._lblInputMINUnit_26.Location = New System.Drawing.Point(624, 16)
		Me._lblInputMINUnit_26.Name = "_lblInputMINUnit_26"
		Me._lblInputMINUnit_26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMINUnit_26.Size = New System.Drawing.Size(65, 24)
		Me._lblInputMINUnit_26.TabIndex = 350
		Me._lblInputMAX_26.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMAX_26.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMAX_26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMAX_26.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMAX.SetIndex(Me._lblInputMAX_26, CType(26, Short))
		Me._lblInputMAX_26.Location = New System.Drawing.Point(328, 40)
		Me._lblInputMAX_26.Name = "_lblInputMAX_26"
		Me._lblInputMAX_26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMAX_26.Size = New System.Drawing.Size(169, 24)
		Me._lblInputMAX_26.TabIndex = 349
		Me._lblInputMAX_26.Text = "Wert bei 20mA"
		Me._lblInputMAX_26.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputMAXUnit_26.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMAXUnit_26.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMAXUnit_26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMAXUnit_26.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMAXUnit.SetIndex(Me._lblInputMAXUnit_26, CType(26, Short))
		Me._lblInputMAXUnit_26.Location = New System.Drawing.Point(624, 40)
		Me._lblInputMAXUnit_26.Name = "_lblInputMAXUnit_26"
		Me._lblInputMAXUnit_26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMAXUnit_26.Size = New System.Drawing.Size(65, 24)
		Me._lblInputMAXUnit_26.TabIndex = 348
		Me._tabSwitchInputs_TabPage27.Controls.Add(Me._fraDefineInput_27)
		Me._tabSwitchInputs_TabPage27.Location = New System.Drawing.Point(4, 58)
		Me._tabSwitchInputs_TabPage27.Name = "_tabSwitchInputs_TabPage27"
		Me._tabSwitchInputs_TabPage27.Size = New System.Drawing.Size(745, 187)
		Me._tabSwitchInputs_TabPage27.TabIndex = 27
		Me._tabSwitchInputs_TabPage27.Text = "Tab 27"
		Me._fraDefineInput_27.BackColor = System.Drawing.SystemColors.Control
		Me._fraDefineInput_27.Controls.Add(Me._txtDEFAULT_BY_ERROR_27)
		Me._fraDefineInput_27.Controls.Add(Me._cmbInputType_27)
		Me._fraDefineInput_27.Controls.Add(Me._chkConstantValue_27)
		Me._fraDefineInput_27.Controls.Add(Me._txtTEMP_XX_KONST_27)
		Me._fraDefineInput_27.Controls.Add(Me._txtInputMIN_27)
		Me._fraDefineInput_27.Controls.Add(Me._txtInputMAX_27)
		Me._fraDefineInput_27.Controls.Add(Me._lblDEFAULT_BY_ERROR_27)
		Me._fraDefineInput_27.Controls.Add(Me._lblInputType_27)
		Me._fraDefineInput_27.Controls.Add(Me._lblConstantValue_27)
		Me._fraDefineInput_27.Controls.Add(Me._lblCTEMP_XX_KONST_27)
		Me._fraDefineInput_27.Controls.Add(Me._lblInputMIN_27)
		Me._fraDefineInput_27.Controls.Add(Me._lblInputMINUnit_27)
		Me._fraDefineInput_27.Controls.Add(Me._lblInputMAX_27)
		Me._fraDefineInput_27.Controls.Add(Me._lblInputMAXUnit_27)
		Me._fraDefineInput_27.Controls.Add(Me._cmdSpeedSensorConf_27)
		Me._fraDefineInput_27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraDefineInput_27.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraDefineInput.SetIndex(Me._fraDefineInput_27, CType(27, Short))
		Me._fraDefineInput_27.Location = New System.Drawing.Point(3, 34)
		Me._fraDefineInput_27.Name = "_fraDefineInput_27"
		Me._fraDefineInput_27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraDefineInput_27.Size = New System.Drawing.Size(697, 153)
		Me._fraDefineInput_27.TabIndex = 355
		Me._fraDefineInput_27.TabStop = False
		Me._fraDefineInput_27.Text = "Eingang definieren"
		Me._txtDEFAULT_BY_ERROR_27.AcceptsReturn = True
		Me._txtDEFAULT_BY_ERROR_27.BackColor = System.Drawing.SystemColors.Window
		Me._txtDEFAULT_BY_ERROR_27.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDEFAULT_BY_ERROR_27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDEFAULT_BY_ERROR_27.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDEFAULT_BY_ERROR.SetIndex(Me._txtDEFAULT_BY_ERROR_27, CType(27, Short))
		Me._txtDEFAULT_BY_ERROR_27.Location = New System.Drawing.Point(184, 96)
		Me._txtDEFAULT_BY_ERROR_27.MaxLength = 0
		Me._txtDEFAULT_BY_ERROR_27.Name = "_txtDEFAULT_BY_ERROR_27"
		Me._txtDEFAULT_BY_ERROR_27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtDEFAULT_BY_ERROR_27.Size = New System.Drawing.Size(113, 23)
		Me._txtDEFAULT_BY_ERROR_27.TabIndex = 474
		Me._txtDEFAULT_BY_ERROR_27.Text = "0"
		Me._cmbInputType_27.BackColor = System.Drawing.SystemColors.Window
		Me._cmbInputType_27.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmbInputType_27.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cmbInputType_27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmbInputType_27.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbInputType.SetIndex(Me._cmbInputType_27, CType(27, Short))
		Me._cmbInputType_27.Location = New System.Drawing.Point(184, 16)
		Me._cmbInputType_27.Name = "_cmbInputType_27"
		Me._cmbInputType_27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmbInputType_27.Size = New System.Drawing.Size(192, 24)
		Me._cmbInputType_27.TabIndex = 360
		Me._chkConstantValue_27.BackColor = System.Drawing.SystemColors.Control
		Me._chkConstantValue_27.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkConstantValue_27.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkConstantValue_27.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkConstantValue.SetIndex(Me._chkConstantValue_27, CType(27, Short))
		Me._chkConstantValue_27.Location = New System.Drawing.Point(184, 40)
		Me._chkConstantValue_27.Name = "_chkConstantValue_27"
		Me._chkConstantValue_27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkConstantValue_27.Size = New System.Drawing.Size(17, 17)
		Me._chkConstantValue_27.TabIndex = 359
		Me._chkConstantValue_27.UseVisualStyleBackColor = False
		Me._txtTEMP_XX_KONST_27.AcceptsReturn = True
		Me._txtTEMP_XX_KONST_27.BackColor = System.Drawing.SystemColors.Window
		Me._txtTEMP_XX_KONST_27.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtTEMP_XX_KONST_27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtTEMP_XX_KONST_27.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTEMP_XX_KONST.SetIndex(Me._txtTEMP_XX_KONST_27, CType(27, Short))
		Me._txtTEMP_XX_KONST_27.Location = New System.Drawing.Point(184, 64)
		Me._txtTEMP_XX_KONST_27.MaxLength = 0
		Me._txtTEMP_XX_KONST_27.Name = "_txtTEMP_XX_KONST_27"
		Me._txtTEMP_XX_KONST_27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtTEMP_XX_KONST_27.Size = New System.Drawing.Size(113, 23)
		Me._txtTEMP_XX_KONST_27.TabIndex = 358
	End Sub
#End Region 
End Class
