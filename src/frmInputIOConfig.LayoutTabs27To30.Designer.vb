Partial Class frmInputIOConfig
	Inherits System.Windows.Forms.Form
#Region "Windows-Form-Designer"
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponentPart10()
		Me._txtTEMP_XX_KONST_27.Text = "20"
		Me._txtInputMIN_27.AcceptsReturn = True
		Me._txtInputMIN_27.BackColor = System.Drawing.SystemColors.Window
		Me._txtInputMIN_27.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtInputMIN_27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtInputMIN_27.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtInputMIN.SetIndex(_txtInputMIN_27, CType(27, Short))
		Me._txtInputMIN_27.Location = New System.Drawing.Point(504, 16)
		Me._txtInputMIN_27.MaxLength = 0
		Me._txtInputMIN_27.Name = "_txtInputMIN_27"
		Me._txtInputMIN_27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtInputMIN_27.Size = New System.Drawing.Size(113, 23)
		Me._txtInputMIN_27.TabIndex = 357
		Me._txtInputMIN_27.Text = "0"
		Me._txtInputMAX_27.AcceptsReturn = True
		Me._txtInputMAX_27.BackColor = System.Drawing.SystemColors.Window
		Me._txtInputMAX_27.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtInputMAX_27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtInputMAX_27.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtInputMAX.SetIndex(_txtInputMAX_27, CType(27, Short))
		Me._txtInputMAX_27.Location = New System.Drawing.Point(504, 40)
		Me._txtInputMAX_27.MaxLength = 0
		Me._txtInputMAX_27.Name = "_txtInputMAX_27"
		Me._txtInputMAX_27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtInputMAX_27.Size = New System.Drawing.Size(113, 23)
		Me._txtInputMAX_27.TabIndex = 356
		Me._txtInputMAX_27.Text = "10"
		Me._lblDEFAULT_BY_ERROR_27.BackColor = System.Drawing.SystemColors.Control
		Me._lblDEFAULT_BY_ERROR_27.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDEFAULT_BY_ERROR_27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDEFAULT_BY_ERROR_27.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDEFAULT_BY_ERROR.SetIndex(_lblDEFAULT_BY_ERROR_27, CType(27, Short))
		Me._lblDEFAULT_BY_ERROR_27.Location = New System.Drawing.Point(8, 96)
		Me._lblDEFAULT_BY_ERROR_27.Name = "_lblDEFAULT_BY_ERROR_27"
		Me._lblDEFAULT_BY_ERROR_27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDEFAULT_BY_ERROR_27.Size = New System.Drawing.Size(169, 24)
		Me._lblDEFAULT_BY_ERROR_27.TabIndex = 475
		Me._lblDEFAULT_BY_ERROR_27.Text = "Fehlerwert"
		Me._lblDEFAULT_BY_ERROR_27.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputType_27.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputType_27.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputType_27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputType_27.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputType.SetIndex(_lblInputType_27, CType(27, Short))
		Me._lblInputType_27.Location = New System.Drawing.Point(8, 19)
		Me._lblInputType_27.Name = "_lblInputType_27"
		Me._lblInputType_27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputType_27.Size = New System.Drawing.Size(169, 20)
		Me._lblInputType_27.TabIndex = 367
		Me._lblInputType_27.Text = "Eingangstyp"
		Me._lblInputType_27.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblConstantValue_27.BackColor = System.Drawing.SystemColors.Control
		Me._lblConstantValue_27.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblConstantValue_27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblConstantValue_27.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblConstantValue.SetIndex(_lblConstantValue_27, CType(27, Short))
		Me._lblConstantValue_27.Location = New System.Drawing.Point(8, 40)
		Me._lblConstantValue_27.Name = "_lblConstantValue_27"
		Me._lblConstantValue_27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblConstantValue_27.Size = New System.Drawing.Size(169, 25)
		Me._lblConstantValue_27.TabIndex = 366
		Me._lblConstantValue_27.Text = "Konstantwert Ja/Nein"
		Me._lblConstantValue_27.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblCTEMP_XX_KONST_27.BackColor = System.Drawing.SystemColors.Control
		Me._lblCTEMP_XX_KONST_27.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblCTEMP_XX_KONST_27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblCTEMP_XX_KONST_27.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblCTEMP_XX_KONST.SetIndex(_lblCTEMP_XX_KONST_27, CType(27, Short))
		Me._lblCTEMP_XX_KONST_27.Location = New System.Drawing.Point(8, 64)
		Me._lblCTEMP_XX_KONST_27.Name = "_lblCTEMP_XX_KONST_27"
		Me._lblCTEMP_XX_KONST_27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblCTEMP_XX_KONST_27.Size = New System.Drawing.Size(169, 25)
		Me._lblCTEMP_XX_KONST_27.TabIndex = 365
		Me._lblCTEMP_XX_KONST_27.Text = "Vorgabe konstante Temperatur"
		Me._lblCTEMP_XX_KONST_27.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputMIN_27.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMIN_27.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMIN_27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMIN_27.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMIN.SetIndex(_lblInputMIN_27, CType(27, Short))
		Me._lblInputMIN_27.Location = New System.Drawing.Point(328, 16)
		Me._lblInputMIN_27.Name = "_lblInputMIN_27"
		Me._lblInputMIN_27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMIN_27.Size = New System.Drawing.Size(169, 24)
		Me._lblInputMIN_27.TabIndex = 364
		Me._lblInputMIN_27.Text = "Wert bei 4mA"
		Me._lblInputMIN_27.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputMINUnit_27.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMINUnit_27.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMINUnit_27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMINUnit_27.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMINUnit.SetIndex(_lblInputMINUnit_27, CType(27, Short))
		Me._lblInputMINUnit_27.Location = New System.Drawing.Point(624, 16)
		Me._lblInputMINUnit_27.Name = "_lblInputMINUnit_27"
		Me._lblInputMINUnit_27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMINUnit_27.Size = New System.Drawing.Size(65, 24)
		Me._lblInputMINUnit_27.TabIndex = 363
		Me._lblInputMAX_27.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMAX_27.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMAX_27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMAX_27.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMAX.SetIndex(_lblInputMAX_27, CType(27, Short))
		Me._lblInputMAX_27.Location = New System.Drawing.Point(328, 40)
		Me._lblInputMAX_27.Name = "_lblInputMAX_27"
		Me._lblInputMAX_27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMAX_27.Size = New System.Drawing.Size(169, 24)
		Me._lblInputMAX_27.TabIndex = 362
		Me._lblInputMAX_27.Text = "Wert bei 20mA"
		Me._lblInputMAX_27.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputMAXUnit_27.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMAXUnit_27.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMAXUnit_27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMAXUnit_27.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMAXUnit.SetIndex(_lblInputMAXUnit_27, CType(27, Short))
		Me._lblInputMAXUnit_27.Location = New System.Drawing.Point(624, 40)
		Me._lblInputMAXUnit_27.Name = "_lblInputMAXUnit_27"
		Me._lblInputMAXUnit_27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMAXUnit_27.Size = New System.Drawing.Size(65, 24)
		Me._lblInputMAXUnit_27.TabIndex = 361
		Me._tabSwitchInputs_TabPage28.Controls.Add(Me._fraDefineInput_28)
		Me._tabSwitchInputs_TabPage28.Location = New System.Drawing.Point(4, 58)
		Me._tabSwitchInputs_TabPage28.Name = "_tabSwitchInputs_TabPage28"
		Me._tabSwitchInputs_TabPage28.Size = New System.Drawing.Size(745, 187)
		Me._tabSwitchInputs_TabPage28.TabIndex = 28
		Me._tabSwitchInputs_TabPage28.Text = "Tab 28"
		Me._fraDefineInput_28.BackColor = System.Drawing.SystemColors.Control
		Me._fraDefineInput_28.Controls.Add(Me._txtDEFAULT_BY_ERROR_28)
		Me._fraDefineInput_28.Controls.Add(Me._cmbInputType_28)
		Me._fraDefineInput_28.Controls.Add(Me._chkConstantValue_28)
		Me._fraDefineInput_28.Controls.Add(Me._txtTEMP_XX_KONST_28)
		Me._fraDefineInput_28.Controls.Add(Me._txtInputMIN_28)
		Me._fraDefineInput_28.Controls.Add(Me._txtInputMAX_28)
		Me._fraDefineInput_28.Controls.Add(Me._lblDEFAULT_BY_ERROR_28)
		Me._fraDefineInput_28.Controls.Add(Me._lblInputType_28)
		Me._fraDefineInput_28.Controls.Add(Me._lblConstantValue_28)
		Me._fraDefineInput_28.Controls.Add(Me._lblCTEMP_XX_KONST_28)
		Me._fraDefineInput_28.Controls.Add(Me._lblInputMIN_28)
		Me._fraDefineInput_28.Controls.Add(Me._lblInputMINUnit_28)
		Me._fraDefineInput_28.Controls.Add(Me._lblInputMAX_28)
		Me._fraDefineInput_28.Controls.Add(Me._lblInputMAXUnit_28)
		Me._fraDefineInput_28.Controls.Add(Me._cmdSpeedSensorConf_28)
		Me._fraDefineInput_28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraDefineInput_28.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraDefineInput.SetIndex(_fraDefineInput_28, CType(28, Short))
		Me._fraDefineInput_28.Location = New System.Drawing.Point(3, 27)
		Me._fraDefineInput_28.Name = "_fraDefineInput_28"
		Me._fraDefineInput_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraDefineInput_28.Size = New System.Drawing.Size(697, 153)
		Me._fraDefineInput_28.TabIndex = 368
		Me._fraDefineInput_28.TabStop = False
		Me._fraDefineInput_28.Text = "Eingang definieren"
		Me._txtDEFAULT_BY_ERROR_28.AcceptsReturn = True
		Me._txtDEFAULT_BY_ERROR_28.BackColor = System.Drawing.SystemColors.Window
		Me._txtDEFAULT_BY_ERROR_28.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDEFAULT_BY_ERROR_28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDEFAULT_BY_ERROR_28.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDEFAULT_BY_ERROR.SetIndex(_txtDEFAULT_BY_ERROR_28, CType(28, Short))
		Me._txtDEFAULT_BY_ERROR_28.Location = New System.Drawing.Point(184, 96)
		Me._txtDEFAULT_BY_ERROR_28.MaxLength = 0
		Me._txtDEFAULT_BY_ERROR_28.Name = "_txtDEFAULT_BY_ERROR_28"
		Me._txtDEFAULT_BY_ERROR_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtDEFAULT_BY_ERROR_28.Size = New System.Drawing.Size(113, 23)
		Me._txtDEFAULT_BY_ERROR_28.TabIndex = 476
		Me._txtDEFAULT_BY_ERROR_28.Text = "0"
		Me._cmbInputType_28.BackColor = System.Drawing.SystemColors.Window
		Me._cmbInputType_28.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmbInputType_28.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cmbInputType_28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmbInputType_28.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbInputType.SetIndex(_cmbInputType_28, CType(28, Short))
		Me._cmbInputType_28.Location = New System.Drawing.Point(184, 16)
		Me._cmbInputType_28.Name = "_cmbInputType_28"
		Me._cmbInputType_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmbInputType_28.Size = New System.Drawing.Size(192, 24)
		Me._cmbInputType_28.TabIndex = 373
		Me._chkConstantValue_28.BackColor = System.Drawing.SystemColors.Control
		Me._chkConstantValue_28.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkConstantValue_28.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkConstantValue_28.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkConstantValue.SetIndex(_chkConstantValue_28, CType(28, Short))
		Me._chkConstantValue_28.Location = New System.Drawing.Point(184, 40)
		Me._chkConstantValue_28.Name = "_chkConstantValue_28"
		Me._chkConstantValue_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkConstantValue_28.Size = New System.Drawing.Size(17, 17)
		Me._chkConstantValue_28.TabIndex = 372
		Me._chkConstantValue_28.UseVisualStyleBackColor = False
		Me._txtTEMP_XX_KONST_28.AcceptsReturn = True
		Me._txtTEMP_XX_KONST_28.BackColor = System.Drawing.SystemColors.Window
		Me._txtTEMP_XX_KONST_28.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtTEMP_XX_KONST_28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtTEMP_XX_KONST_28.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTEMP_XX_KONST.SetIndex(_txtTEMP_XX_KONST_28, CType(28, Short))
		Me._txtTEMP_XX_KONST_28.Location = New System.Drawing.Point(184, 64)
		Me._txtTEMP_XX_KONST_28.MaxLength = 0
		Me._txtTEMP_XX_KONST_28.Name = "_txtTEMP_XX_KONST_28"
		Me._txtTEMP_XX_KONST_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtTEMP_XX_KONST_28.Size = New System.Drawing.Size(113, 23)
		Me._txtTEMP_XX_KONST_28.TabIndex = 371
		Me._txtTEMP_XX_KONST_28.Text = "20"
		Me._txtInputMIN_28.AcceptsReturn = True
		Me._txtInputMIN_28.BackColor = System.Drawing.SystemColors.Window
		Me._txtInputMIN_28.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtInputMIN_28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtInputMIN_28.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtInputMIN.SetIndex(_txtInputMIN_28, CType(28, Short))
		Me._txtInputMIN_28.Location = New System.Drawing.Point(504, 16)
		Me._txtInputMIN_28.MaxLength = 0
		Me._txtInputMIN_28.Name = "_txtInputMIN_28"
		Me._txtInputMIN_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtInputMIN_28.Size = New System.Drawing.Size(113, 23)
		Me._txtInputMIN_28.TabIndex = 370
		Me._txtInputMIN_28.Text = "0"
		Me._txtInputMAX_28.AcceptsReturn = True
		Me._txtInputMAX_28.BackColor = System.Drawing.SystemColors.Window
		Me._txtInputMAX_28.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtInputMAX_28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtInputMAX_28.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtInputMAX.SetIndex(_txtInputMAX_28, CType(28, Short))
		Me._txtInputMAX_28.Location = New System.Drawing.Point(504, 40)
		Me._txtInputMAX_28.MaxLength = 0
		Me._txtInputMAX_28.Name = "_txtInputMAX_28"
		Me._txtInputMAX_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtInputMAX_28.Size = New System.Drawing.Size(113, 23)
		Me._txtInputMAX_28.TabIndex = 369
		Me._txtInputMAX_28.Text = "10"
		Me._lblDEFAULT_BY_ERROR_28.BackColor = System.Drawing.SystemColors.Control
		Me._lblDEFAULT_BY_ERROR_28.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDEFAULT_BY_ERROR_28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDEFAULT_BY_ERROR_28.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDEFAULT_BY_ERROR.SetIndex(_lblDEFAULT_BY_ERROR_28, CType(28, Short))
		Me._lblDEFAULT_BY_ERROR_28.Location = New System.Drawing.Point(8, 96)
		Me._lblDEFAULT_BY_ERROR_28.Name = "_lblDEFAULT_BY_ERROR_28"
		Me._lblDEFAULT_BY_ERROR_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDEFAULT_BY_ERROR_28.Size = New System.Drawing.Size(169, 24)
		Me._lblDEFAULT_BY_ERROR_28.TabIndex = 477
		Me._lblDEFAULT_BY_ERROR_28.Text = "Fehlerwert"
		Me._lblDEFAULT_BY_ERROR_28.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputType_28.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputType_28.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputType_28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputType_28.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputType.SetIndex(_lblInputType_28, CType(28, Short))
		Me._lblInputType_28.Location = New System.Drawing.Point(8, 19)
		Me._lblInputType_28.Name = "_lblInputType_28"
		Me._lblInputType_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputType_28.Size = New System.Drawing.Size(169, 20)
		Me._lblInputType_28.TabIndex = 380
		Me._lblInputType_28.Text = "Eingangstyp"
		Me._lblInputType_28.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblConstantValue_28.BackColor = System.Drawing.SystemColors.Control
		Me._lblConstantValue_28.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblConstantValue_28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblConstantValue_28.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblConstantValue.SetIndex(_lblConstantValue_28, CType(28, Short))
		Me._lblConstantValue_28.Location = New System.Drawing.Point(8, 40)
		Me._lblConstantValue_28.Name = "_lblConstantValue_28"
		Me._lblConstantValue_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblConstantValue_28.Size = New System.Drawing.Size(169, 25)
		Me._lblConstantValue_28.TabIndex = 379
		Me._lblConstantValue_28.Text = "Konstantwert Ja/Nein"
		Me._lblConstantValue_28.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblCTEMP_XX_KONST_28.BackColor = System.Drawing.SystemColors.Control
		Me._lblCTEMP_XX_KONST_28.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblCTEMP_XX_KONST_28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblCTEMP_XX_KONST_28.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblCTEMP_XX_KONST.SetIndex(_lblCTEMP_XX_KONST_28, CType(28, Short))
		Me._lblCTEMP_XX_KONST_28.Location = New System.Drawing.Point(8, 64)
		Me._lblCTEMP_XX_KONST_28.Name = "_lblCTEMP_XX_KONST_28"
		Me._lblCTEMP_XX_KONST_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblCTEMP_XX_KONST_28.Size = New System.Drawing.Size(169, 25)
		Me._lblCTEMP_XX_KONST_28.TabIndex = 378
		Me._lblCTEMP_XX_KONST_28.Text = "Vorgabe konstante Temperatur"
		Me._lblCTEMP_XX_KONST_28.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputMIN_28.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMIN_28.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMIN_28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMIN_28.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMIN.SetIndex(_lblInputMIN_28, CType(28, Short))
		Me._lblInputMIN_28.Location = New System.Drawing.Point(328, 16)
		Me._lblInputMIN_28.Name = "_lblInputMIN_28"
		Me._lblInputMIN_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMIN_28.Size = New System.Drawing.Size(169, 24)
		Me._lblInputMIN_28.TabIndex = 377
		Me._lblInputMIN_28.Text = "Wert bei 4mA"
		Me._lblInputMIN_28.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputMINUnit_28.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMINUnit_28.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMINUnit_28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMINUnit_28.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMINUnit.SetIndex(_lblInputMINUnit_28, CType(28, Short))
		Me._lblInputMINUnit_28.Location = New System.Drawing.Point(624, 16)
		Me._lblInputMINUnit_28.Name = "_lblInputMINUnit_28"
		Me._lblInputMINUnit_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMINUnit_28.Size = New System.Drawing.Size(65, 24)
		Me._lblInputMINUnit_28.TabIndex = 376
		Me._lblInputMAX_28.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMAX_28.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMAX_28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMAX_28.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMAX.SetIndex(_lblInputMAX_28, CType(28, Short))
		Me._lblInputMAX_28.Location = New System.Drawing.Point(328, 40)
		Me._lblInputMAX_28.Name = "_lblInputMAX_28"
		Me._lblInputMAX_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMAX_28.Size = New System.Drawing.Size(169, 24)
		Me._lblInputMAX_28.TabIndex = 375
		Me._lblInputMAX_28.Text = "Wert bei 20mA"
		Me._lblInputMAX_28.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputMAXUnit_28.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMAXUnit_28.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMAXUnit_28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMAXUnit_28.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMAXUnit.SetIndex(_lblInputMAXUnit_28, CType(28, Short))
		Me._lblInputMAXUnit_28.Location = New System.Drawing.Point(624, 40)
		Me._lblInputMAXUnit_28.Name = "_lblInputMAXUnit_28"
		Me._lblInputMAXUnit_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMAXUnit_28.Size = New System.Drawing.Size(65, 24)
		Me._lblInputMAXUnit_28.TabIndex = 374
		Me._tabSwitchInputs_TabPage29.Controls.Add(Me._fraDefineInput_29)
		Me._tabSwitchInputs_TabPage29.Location = New System.Drawing.Point(4, 58)
		Me._tabSwitchInputs_TabPage29.Name = "_tabSwitchInputs_TabPage29"
		Me._tabSwitchInputs_TabPage29.Size = New System.Drawing.Size(745, 187)
		Me._tabSwitchInputs_TabPage29.TabIndex = 29
		Me._tabSwitchInputs_TabPage29.Text = "Tab 29"
		Me._fraDefineInput_29.BackColor = System.Drawing.SystemColors.Control
		Me._fraDefineInput_29.Controls.Add(Me._txtDEFAULT_BY_ERROR_29)
		Me._fraDefineInput_29.Controls.Add(Me._cmbInputType_29)
		Me._fraDefineInput_29.Controls.Add(Me._chkConstantValue_29)
		Me._fraDefineInput_29.Controls.Add(Me._txtTEMP_XX_KONST_29)
		Me._fraDefineInput_29.Controls.Add(Me._txtInputMIN_29)
		Me._fraDefineInput_29.Controls.Add(Me._txtInputMAX_29)
		Me._fraDefineInput_29.Controls.Add(Me._lblDEFAULT_BY_ERROR_29)
		Me._fraDefineInput_29.Controls.Add(Me._lblInputType_29)
		Me._fraDefineInput_29.Controls.Add(Me._lblConstantValue_29)
		Me._fraDefineInput_29.Controls.Add(Me._lblCTEMP_XX_KONST_29)
		Me._fraDefineInput_29.Controls.Add(Me._lblInputMIN_29)
		Me._fraDefineInput_29.Controls.Add(Me._lblInputMINUnit_29)
		Me._fraDefineInput_29.Controls.Add(Me._lblInputMAX_29)
		Me._fraDefineInput_29.Controls.Add(Me._lblInputMAXUnit_29)
		Me._fraDefineInput_29.Controls.Add(Me._cmdSpeedSensorConf_29)
		Me._fraDefineInput_29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraDefineInput_29.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraDefineInput.SetIndex(_fraDefineInput_29, CType(29, Short))
		Me._fraDefineInput_29.Location = New System.Drawing.Point(3, 27)
		Me._fraDefineInput_29.Name = "_fraDefineInput_29"
		Me._fraDefineInput_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraDefineInput_29.Size = New System.Drawing.Size(697, 153)
		Me._fraDefineInput_29.TabIndex = 381
		Me._fraDefineInput_29.TabStop = False
		Me._fraDefineInput_29.Text = "Eingang definieren"
		Me._txtDEFAULT_BY_ERROR_29.AcceptsReturn = True
		Me._txtDEFAULT_BY_ERROR_29.BackColor = System.Drawing.SystemColors.Window
		Me._txtDEFAULT_BY_ERROR_29.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDEFAULT_BY_ERROR_29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDEFAULT_BY_ERROR_29.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDEFAULT_BY_ERROR.SetIndex(_txtDEFAULT_BY_ERROR_29, CType(29, Short))
		Me._txtDEFAULT_BY_ERROR_29.Location = New System.Drawing.Point(184, 96)
		Me._txtDEFAULT_BY_ERROR_29.MaxLength = 0
		Me._txtDEFAULT_BY_ERROR_29.Name = "_txtDEFAULT_BY_ERROR_29"
		Me._txtDEFAULT_BY_ERROR_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtDEFAULT_BY_ERROR_29.Size = New System.Drawing.Size(113, 23)
		Me._txtDEFAULT_BY_ERROR_29.TabIndex = 478
		Me._txtDEFAULT_BY_ERROR_29.Text = "0"
		Me._cmbInputType_29.BackColor = System.Drawing.SystemColors.Window
		Me._cmbInputType_29.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmbInputType_29.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cmbInputType_29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmbInputType_29.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbInputType.SetIndex(_cmbInputType_29, CType(29, Short))
		Me._cmbInputType_29.Location = New System.Drawing.Point(184, 16)
		Me._cmbInputType_29.Name = "_cmbInputType_29"
		Me._cmbInputType_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmbInputType_29.Size = New System.Drawing.Size(193, 24)
		Me._cmbInputType_29.TabIndex = 386
		Me._chkConstantValue_29.BackColor = System.Drawing.SystemColors.Control
		Me._chkConstantValue_29.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkConstantValue_29.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkConstantValue_29.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkConstantValue.SetIndex(_chkConstantValue_29, CType(29, Short))
		Me._chkConstantValue_29.Location = New System.Drawing.Point(184, 40)
		Me._chkConstantValue_29.Name = "_chkConstantValue_29"
		Me._chkConstantValue_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkConstantValue_29.Size = New System.Drawing.Size(17, 17)
		Me._chkConstantValue_29.TabIndex = 385
		Me._chkConstantValue_29.UseVisualStyleBackColor = False
		Me._txtTEMP_XX_KONST_29.AcceptsReturn = True
		Me._txtTEMP_XX_KONST_29.BackColor = System.Drawing.SystemColors.Window
		Me._txtTEMP_XX_KONST_29.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtTEMP_XX_KONST_29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtTEMP_XX_KONST_29.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTEMP_XX_KONST.SetIndex(_txtTEMP_XX_KONST_29, CType(29, Short))
		Me._txtTEMP_XX_KONST_29.Location = New System.Drawing.Point(184, 64)
		Me._txtTEMP_XX_KONST_29.MaxLength = 0
		Me._txtTEMP_XX_KONST_29.Name = "_txtTEMP_XX_KONST_29"
		Me._txtTEMP_XX_KONST_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtTEMP_XX_KONST_29.Size = New System.Drawing.Size(113, 23)
		Me._txtTEMP_XX_KONST_29.TabIndex = 384
		Me._txtTEMP_XX_KONST_29.Text = "20"
		Me._txtInputMIN_29.AcceptsReturn = True
		Me._txtInputMIN_29.BackColor = System.Drawing.SystemColors.Window
		Me._txtInputMIN_29.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtInputMIN_29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtInputMIN_29.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtInputMIN.SetIndex(_txtInputMIN_29, CType(29, Short))
		Me._txtInputMIN_29.Location = New System.Drawing.Point(504, 16)
		Me._txtInputMIN_29.MaxLength = 0
		Me._txtInputMIN_29.Name = "_txtInputMIN_29"
		Me._txtInputMIN_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtInputMIN_29.Size = New System.Drawing.Size(113, 23)
		Me._txtInputMIN_29.TabIndex = 383
		Me._txtInputMIN_29.Text = "0"
		Me._txtInputMAX_29.AcceptsReturn = True
		Me._txtInputMAX_29.BackColor = System.Drawing.SystemColors.Window
		Me._txtInputMAX_29.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtInputMAX_29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtInputMAX_29.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtInputMAX.SetIndex(_txtInputMAX_29, CType(29, Short))
		Me._txtInputMAX_29.Location = New System.Drawing.Point(504, 40)
		Me._txtInputMAX_29.MaxLength = 0
		Me._txtInputMAX_29.Name = "_txtInputMAX_29"
		Me._txtInputMAX_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtInputMAX_29.Size = New System.Drawing.Size(113, 23)
		Me._txtInputMAX_29.TabIndex = 382
		Me._txtInputMAX_29.Text = "10"
		Me._lblDEFAULT_BY_ERROR_29.BackColor = System.Drawing.SystemColors.Control
		Me._lblDEFAULT_BY_ERROR_29.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDEFAULT_BY_ERROR_29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDEFAULT_BY_ERROR_29.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDEFAULT_BY_ERROR.SetIndex(_lblDEFAULT_BY_ERROR_29, CType(29, Short))
		Me._lblDEFAULT_BY_ERROR_29.Location = New System.Drawing.Point(8, 96)
		Me._lblDEFAULT_BY_ERROR_29.Name = "_lblDEFAULT_BY_ERROR_29"
		Me._lblDEFAULT_BY_ERROR_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDEFAULT_BY_ERROR_29.Size = New System.Drawing.Size(169, 24)
		Me._lblDEFAULT_BY_ERROR_29.TabIndex = 479
		Me._lblDEFAULT_BY_ERROR_29.Text = "Fehlerwert"
		Me._lblDEFAULT_BY_ERROR_29.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputType_29.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputType_29.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputType_29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputType_29.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputType.SetIndex(_lblInputType_29, CType(29, Short))
		Me._lblInputType_29.Location = New System.Drawing.Point(8, 19)
		Me._lblInputType_29.Name = "_lblInputType_29"
		Me._lblInputType_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputType_29.Size = New System.Drawing.Size(169, 20)
		Me._lblInputType_29.TabIndex = 393
		Me._lblInputType_29.Text = "Eingangstyp"
		Me._lblInputType_29.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblConstantValue_29.BackColor = System.Drawing.SystemColors.Control
		Me._lblConstantValue_29.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblConstantValue_29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblConstantValue_29.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblConstantValue.SetIndex(_lblConstantValue_29, CType(29, Short))
		Me._lblConstantValue_29.Location = New System.Drawing.Point(8, 40)
		Me._lblConstantValue_29.Name = "_lblConstantValue_29"
		Me._lblConstantValue_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblConstantValue_29.Size = New System.Drawing.Size(169, 25)
		Me._lblConstantValue_29.TabIndex = 392
		Me._lblConstantValue_29.Text = "Konstantwert Ja/Nein"
		Me._lblConstantValue_29.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblCTEMP_XX_KONST_29.BackColor = System.Drawing.SystemColors.Control
		Me._lblCTEMP_XX_KONST_29.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblCTEMP_XX_KONST_29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblCTEMP_XX_KONST_29.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblCTEMP_XX_KONST.SetIndex(_lblCTEMP_XX_KONST_29, CType(29, Short))
		Me._lblCTEMP_XX_KONST_29.Location = New System.Drawing.Point(8, 64)
		Me._lblCTEMP_XX_KONST_29.Name = "_lblCTEMP_XX_KONST_29"
		Me._lblCTEMP_XX_KONST_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblCTEMP_XX_KONST_29.Size = New System.Drawing.Size(169, 25)
		Me._lblCTEMP_XX_KONST_29.TabIndex = 391
		Me._lblCTEMP_XX_KONST_29.Text = "Vorgabe konstante Temperatur"
		Me._lblCTEMP_XX_KONST_29.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputMIN_29.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMIN_29.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMIN_29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMIN_29.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMIN.SetIndex(_lblInputMIN_29, CType(29, Short))
		Me._lblInputMIN_29.Location = New System.Drawing.Point(328, 16)
		Me._lblInputMIN_29.Name = "_lblInputMIN_29"
		Me._lblInputMIN_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMIN_29.Size = New System.Drawing.Size(169, 24)
		Me._lblInputMIN_29.TabIndex = 390
		Me._lblInputMIN_29.Text = "Wert bei 4mA"
		Me._lblInputMIN_29.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputMINUnit_29.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMINUnit_29.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMINUnit_29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMINUnit_29.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMINUnit.SetIndex(_lblInputMINUnit_29, CType(29, Short))
		Me._lblInputMINUnit_29.Location = New System.Drawing.Point(624, 16)
		Me._lblInputMINUnit_29.Name = "_lblInputMINUnit_29"
		Me._lblInputMINUnit_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMINUnit_29.Size = New System.Drawing.Size(65, 24)
		Me._lblInputMINUnit_29.TabIndex = 389
		Me._lblInputMAX_29.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMAX_29.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMAX_29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMAX_29.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMAX.SetIndex(_lblInputMAX_29, CType(29, Short))
		Me._lblInputMAX_29.Location = New System.Drawing.Point(328, 40)
		Me._lblInputMAX_29.Name = "_lblInputMAX_29"
		Me._lblInputMAX_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMAX_29.Size = New System.Drawing.Size(169, 24)
		Me._lblInputMAX_29.TabIndex = 388
		Me._lblInputMAX_29.Text = "Wert bei 20mA"
		Me._lblInputMAX_29.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputMAXUnit_29.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMAXUnit_29.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMAXUnit_29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMAXUnit_29.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMAXUnit.SetIndex(_lblInputMAXUnit_29, CType(29, Short))
		Me._lblInputMAXUnit_29.Location = New System.Drawing.Point(624, 40)
		Me._lblInputMAXUnit_29.Name = "_lblInputMAXUnit_29"
		Me._lblInputMAXUnit_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMAXUnit_29.Size = New System.Drawing.Size(65, 24)
		Me._lblInputMAXUnit_29.TabIndex = 387
		Me._tabSwitchInputs_TabPage30.Controls.Add(Me._fraDefineInput_30)
		Me._tabSwitchInputs_TabPage30.Location = New System.Drawing.Point(4, 58)
		Me._tabSwitchInputs_TabPage30.Name = "_tabSwitchInputs_TabPage30"
		Me._tabSwitchInputs_TabPage30.Size = New System.Drawing.Size(745, 187)
		Me._tabSwitchInputs_TabPage30.TabIndex = 30
		Me._tabSwitchInputs_TabPage30.Text = "Tab 30"
		Me._fraDefineInput_30.BackColor = System.Drawing.SystemColors.Control
		Me._fraDefineInput_30.Controls.Add(Me._txtDEFAULT_BY_ERROR_30)
		Me._fraDefineInput_30.Controls.Add(Me._cmbInputType_30)
		Me._fraDefineInput_30.Controls.Add(Me._chkConstantValue_30)
		Me._fraDefineInput_30.Controls.Add(Me._txtTEMP_XX_KONST_30)
		Me._fraDefineInput_30.Controls.Add(Me._txtInputMIN_30)
		Me._fraDefineInput_30.Controls.Add(Me._txtInputMAX_30)
		Me._fraDefineInput_30.Controls.Add(Me._lblDEFAULT_BY_ERROR_30)
		Me._fraDefineInput_30.Controls.Add(Me._lblInputType_30)
		Me._fraDefineInput_30.Controls.Add(Me._lblConstantValue_30)
		Me._fraDefineInput_30.Controls.Add(Me._lblCTEMP_XX_KONST_30)
		Me._fraDefineInput_30.Controls.Add(Me._lblInputMIN_30)
		Me._fraDefineInput_30.Controls.Add(Me._lblInputMINUnit_30)
		Me._fraDefineInput_30.Controls.Add(Me._lblInputMAX_30)
		Me._fraDefineInput_30.Controls.Add(Me._lblInputMAXUnit_30)
		Me._fraDefineInput_30.Controls.Add(Me._cmdSpeedSensorConf_30)
		Me._fraDefineInput_30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraDefineInput_30.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraDefineInput.SetIndex(_fraDefineInput_30, CType(30, Short))
		Me._fraDefineInput_30.Location = New System.Drawing.Point(3, 30)
		Me._fraDefineInput_30.Name = "_fraDefineInput_30"
		Me._fraDefineInput_30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraDefineInput_30.Size = New System.Drawing.Size(697, 153)
		Me._fraDefineInput_30.TabIndex = 394
		Me._fraDefineInput_30.TabStop = False
		Me._fraDefineInput_30.Text = "Eingang definieren"
		Me._txtDEFAULT_BY_ERROR_30.AcceptsReturn = True
		Me._txtDEFAULT_BY_ERROR_30.BackColor = System.Drawing.SystemColors.Window
		Me._txtDEFAULT_BY_ERROR_30.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDEFAULT_BY_ERROR_30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDEFAULT_BY_ERROR_30.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDEFAULT_BY_ERROR.SetIndex(_txtDEFAULT_BY_ERROR_30, CType(30, Short))
		Me._txtDEFAULT_BY_ERROR_30.Location = New System.Drawing.Point(184, 96)
		Me._txtDEFAULT_BY_ERROR_30.MaxLength = 0
		Me._txtDEFAULT_BY_ERROR_30.Name = "_txtDEFAULT_BY_ERROR_30"
		Me._txtDEFAULT_BY_ERROR_30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtDEFAULT_BY_ERROR_30.Size = New System.Drawing.Size(113, 23)
		Me._txtDEFAULT_BY_ERROR_30.TabIndex = 480
		Me._txtDEFAULT_BY_ERROR_30.Text = "0"
		Me._cmbInputType_30.BackColor = System.Drawing.SystemColors.Window
		Me._cmbInputType_30.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmbInputType_30.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cmbInputType_30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmbInputType_30.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbInputType.SetIndex(_cmbInputType_30, CType(30, Short))
		Me._cmbInputType_30.Location = New System.Drawing.Point(184, 16)
		Me._cmbInputType_30.Name = "_cmbInputType_30"
		Me._cmbInputType_30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmbInputType_30.Size = New System.Drawing.Size(193, 24)
		Me._cmbInputType_30.TabIndex = 399
		Me._chkConstantValue_30.BackColor = System.Drawing.SystemColors.Control
		Me._chkConstantValue_30.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkConstantValue_30.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkConstantValue_30.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkConstantValue.SetIndex(_chkConstantValue_30, CType(30, Short))
		Me._chkConstantValue_30.Location = New System.Drawing.Point(184, 40)
		Me._chkConstantValue_30.Name = "_chkConstantValue_30"
		Me._chkConstantValue_30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkConstantValue_30.Size = New System.Drawing.Size(17, 17)
		Me._chkConstantValue_30.TabIndex = 398
		Me._chkConstantValue_30.UseVisualStyleBackColor = False
		Me._txtTEMP_XX_KONST_30.AcceptsReturn = True
		Me._txtTEMP_XX_KONST_30.BackColor = System.Drawing.SystemColors.Window
		Me._txtTEMP_XX_KONST_30.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtTEMP_XX_KONST_30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtTEMP_XX_KONST_30.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTEMP_XX_KONST.SetIndex(_txtTEMP_XX_KONST_30, CType(30, Short))
		Me._txtTEMP_XX_KONST_30.Location = New System.Drawing.Point(184, 64)
		Me._txtTEMP_XX_KONST_30.MaxLength = 0
		Me._txtTEMP_XX_KONST_30.Name = "_txtTEMP_XX_KONST_30"
		Me._txtTEMP_XX_KONST_30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtTEMP_XX_KONST_30.Size = New System.Drawing.Size(113, 23)
		Me._txtTEMP_XX_KONST_30.TabIndex = 397
		Me._txtTEMP_XX_KONST_30.Text = "20"
		Me._txtInputMIN_30.AcceptsReturn = True
		Me._txtInputMIN_30.BackColor = System.Drawing.SystemColors.Window
		Me._txtInputMIN_30.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtInputMIN_30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtInputMIN_30.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtInputMIN.SetIndex(_txtInputMIN_30, CType(30, Short))
		Me._txtInputMIN_30.Location = New System.Drawing.Point(504, 16)
		Me._txtInputMIN_30.MaxLength = 0
		Me._txtInputMIN_30.Name = "_txtInputMIN_30"
		Me._txtInputMIN_30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtInputMIN_30.Size = New System.Drawing.Size(113, 23)
		Me._txtInputMIN_30.TabIndex = 396
		Me._txtInputMIN_30.Text = "0"
		Me._txtInputMAX_30.AcceptsReturn = True
		Me._txtInputMAX_30.BackColor = System.Drawing.SystemColors.Window
		Me._txtInputMAX_30.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtInputMAX_30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtInputMAX_30.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtInputMAX.SetIndex(_txtInputMAX_30, CType(30, Short))
		Me._txtInputMAX_30.Location = New System.Drawing.Point(504, 40)
		Me._txtInputMAX_30.MaxLength = 0
		Me._txtInputMAX_30.Name = "_txtInputMAX_30"
		Me._txtInputMAX_30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtInputMAX_30.Size = New System.Drawing.Size(113, 23)
		Me._txtInputMAX_30.TabIndex = 395
		Me._txtInputMAX_30.Text = "10"
		Me._lblDEFAULT_BY_ERROR_30.BackColor = System.Drawing.SystemColors.Control
		Me._lblDEFAULT_BY_ERROR_30.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDEFAULT_BY_ERROR_30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDEFAULT_BY_ERROR_30.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDEFAULT_BY_ERROR.SetIndex(_lblDEFAULT_BY_ERROR_30, CType(30, Short))
		Me._lblDEFAULT_BY_ERROR_30.Location = New System.Drawing.Point(8, 96)
		Me._lblDEFAULT_BY_ERROR_30.Name = "_lblDEFAULT_BY_ERROR_30"
		Me._lblDEFAULT_BY_ERROR_30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDEFAULT_BY_ERROR_30.Size = New System.Drawing.Size(169, 24)
		Me._lblDEFAULT_BY_ERROR_30.TabIndex = 481
		Me._lblDEFAULT_BY_ERROR_30.Text = "Fehlerwert"
		Me._lblDEFAULT_BY_ERROR_30.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputType_30.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputType_30.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputType_30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputType_30.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputType.SetIndex(_lblInputType_30, CType(30, Short))
		Me._lblInputType_30.Location = New System.Drawing.Point(8, 19)
		Me._lblInputType_30.Name = "_lblInputType_30"
		Me._lblInputType_30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputType_30.Size = New System.Drawing.Size(169, 20)
		Me._lblInputType_30.TabIndex = 406
		Me._lblInputType_30.Text = "Eingangstyp"
		Me._lblInputType_30.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblConstantValue_30.BackColor = System.Drawing.SystemColors.Control
		Me._lblConstantValue_30.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblConstantValue_30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblConstantValue_30.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblConstantValue.SetIndex(_lblConstantValue_30, CType(30, Short))
		Me._lblConstantValue_30.Location = New System.Drawing.Point(8, 40)
		Me._lblConstantValue_30.Name = "_lblConstantValue_30"
		Me._lblConstantValue_30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblConstantValue_30.Size = New System.Drawing.Size(169, 25)
		Me._lblConstantValue_30.TabIndex = 405
		Me._lblConstantValue_30.Text = "Konstantwert Ja/Nein"
		Me._lblConstantValue_30.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblCTEMP_XX_KONST_30.BackColor = System.Drawing.SystemColors.Control
		Me._lblCTEMP_XX_KONST_30.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblCTEMP_XX_KONST_30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblCTEMP_XX_KONST_30.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblCTEMP_XX_KONST.SetIndex(_lblCTEMP_XX_KONST_30, CType(30, Short))
		Me._lblCTEMP_XX_KONST_30.Location = New System.Drawing.Point(8, 64)
		Me._lblCTEMP_XX_KONST_30.Name = "_lblCTEMP_XX_KONST_30"
		Me._lblCTEMP_XX_KONST_30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblCTEMP_XX_KONST_30.Size = New System.Drawing.Size(169, 25)
		Me._lblCTEMP_XX_KONST_30.TabIndex = 404
		Me._lblCTEMP_XX_KONST_30.Text = "Vorgabe konstante Temperatur"
		Me._lblCTEMP_XX_KONST_30.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputMIN_30.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMIN_30.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMIN_30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMIN_30.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMIN.SetIndex(_lblInputMIN_30, CType(30, Short))
		Me._lblInputMIN_30.Location = New System.Drawing.Point(328, 16)
		Me._lblInputMIN_30.Name = "_lblInputMIN_30"
		Me._lblInputMIN_30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMIN_30.Size = New System.Drawing.Size(169, 24)
		Me._lblInputMIN_30.TabIndex = 403
		Me._lblInputMIN_30.Text = "Wert bei 4mA"
		Me._lblInputMIN_30.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputMINUnit_30.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMINUnit_30.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMINUnit_30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMINUnit_30.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMINUnit.SetIndex(_lblInputMINUnit_30, CType(30, Short))
		Me._lblInputMINUnit_30.Location = New System.Drawing.Point(624, 16)
		Me._lblInputMINUnit_30.Name = "_lblInputMINUnit_30"
		Me._lblInputMINUnit_30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMINUnit_30.Size = New System.Drawing.Size(65, 24)
		Me._lblInputMINUnit_30.TabIndex = 402
		Me._lblInputMAX_30.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMAX_30.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMAX_30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMAX_30.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMAX.SetIndex(_lblInputMAX_30, CType(30, Short))
		Me._lblInputMAX_30.Location = New System.Drawing.Point(328, 40)
		Me._lblInputMAX_30.Name = "_lblInputMAX_30"
		Me._lblInputMAX_30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMAX_30.Size = New System.Drawing.Size(169, 24)
		Me._lblInputMAX_30.TabIndex = 401
		Me._lblInputMAX_30.Text = "Wert bei 20mA"
		Me._lblInputMAX_30.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputMAXUnit_30.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMAXUnit_30.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMAXUnit_30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMAXUnit_30.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMAXUnit.SetIndex(_lblInputMAXUnit_30, CType(30, Short))
		Me._lblInputMAXUnit_30.Location = New System.Drawing.Point(624, 40)
		Me._lblInputMAXUnit_30.Name = "_lblInputMAXUnit_30"
		Me._lblInputMAXUnit_30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMAXUnit_30.Size = New System.Drawing.Size(65, 24)
		Me._lblInputMAXUnit_30.TabIndex = 400
		Me._tabSwitchInputs_TabPage31.Controls.Add(Me._fraDefineInput_31)
		Me._tabSwitchInputs_TabPage31.Location = New System.Drawing.Point(4, 58)
		Me._tabSwitchInputs_TabPage31.Name = "_tabSwitchInputs_TabPage31"
		Me._tabSwitchInputs_TabPage31.Size = New System.Drawing.Size(745, 187)
		Me._tabSwitchInputs_TabPage31.TabIndex = 31
		Me._tabSwitchInputs_TabPage31.Text = "Tab 31"
		Me._fraDefineInput_31.BackColor = System.Drawing.SystemColors.Control
		Me._fraDefineInput_31.Controls.Add(Me._txtDEFAULT_BY_ERROR_31)
		Me._fraDefineInput_31.Controls.Add(Me._cmbInputType_31)
		Me._fraDefineInput_31.Controls.Add(Me._chkConstantValue_31)
	End Sub
#End Region
End Class
