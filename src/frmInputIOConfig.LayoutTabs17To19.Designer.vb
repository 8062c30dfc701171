Partial Class frmInputIOConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()>  Private Sub InitializeComponentPart7()
		Me._txtInputMAX_16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtInputMAX_16.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtInputMAX.SetIndex(Me._txtInputMAX_16, CType(16, Short))
		Me._txtInputMAX_16.Location = New System.Drawing.Point(504, 40)
		Me._txtInputMAX_16.MaxLength = 0
		Me._txtInputMAX_16.Name = "_txtInputMAX_16"
		Me._txtInputMAX_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtInputMAX_16.Size = New System.Drawing.Size(113, 23)
		Me._txtInputMAX_16.TabIndex = 213
		Me._txtInputMAX_16.Text = "10"
		Me._lblDEFAULT_BY_ERROR_16.BackColor = System.Drawing.SystemColors.Control
		Me._lblDEFAULT_BY_ERROR_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDEFAULT_BY_ERROR_16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDEFAULT_BY_ERROR_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDEFAULT_BY_ERROR.SetIndex(Me._lblDEFAULT_BY_ERROR_16, CType(16, Short))
		Me._lblDEFAULT_BY_ERROR_16.Location = New System.Drawing.Point(8, 96)
		Me._lblDEFAULT_BY_ERROR_16.Name = "_lblDEFAULT_BY_ERROR_16"
		Me._lblDEFAULT_BY_ERROR_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDEFAULT_BY_ERROR_16.Size = New System.Drawing.Size(169, 24)
		Me._lblDEFAULT_BY_ERROR_16.TabIndex = 453
		Me._lblDEFAULT_BY_ERROR_16.Text = "Fehlerwert"
		Me._lblDEFAULT_BY_ERROR_16.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputType_16.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputType_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputType_16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputType_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputType.SetIndex(Me._lblInputType_16, CType(16, Short))
		Me._lblInputType_16.Location = New System.Drawing.Point(8, 19)
		Me._lblInputType_16.Name = "_lblInputType_16"
		Me._lblInputType_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputType_16.Size = New System.Drawing.Size(169, 20)
		Me._lblInputType_16.TabIndex = 224
		Me._lblInputType_16.Text = "Eingangstyp"
		Me._lblInputType_16.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblConstantValue_16.BackColor = System.Drawing.SystemColors.Control
		Me._lblConstantValue_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblConstantValue_16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblConstantValue_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblConstantValue.SetIndex(Me._lblConstantValue_16, CType(16, Short))
		Me._lblConstantValue_16.Location = New System.Drawing.Point(8, 40)
		Me._lblConstantValue_16.Name = "_lblConstantValue_16"
		Me._lblConstantValue_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblConstantValue_16.Size = New System.Drawing.Size(169, 25)
		Me._lblConstantValue_16.TabIndex = 223
		Me._lblConstantValue_16.Text = "Konstantwert Ja/Nein"
		Me._lblConstantValue_16.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblCTEMP_XX_KONST_16.BackColor = System.Drawing.SystemColors.Control
		Me._lblCTEMP_XX_KONST_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblCTEMP_XX_KONST_16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblCTEMP_XX_KONST_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblCTEMP_XX_KONST.SetIndex(Me._lblCTEMP_XX_KONST_16, CType(16, Short))
		Me._lblCTEMP_XX_KONST_16.Location = New System.Drawing.Point(8, 64)
		Me._lblCTEMP_XX_KONST_16.Name = "_lblCTEMP_XX_KONST_16"
		Me._lblCTEMP_XX_KONST_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblCTEMP_XX_KONST_16.Size = New System.Drawing.Size(169, 25)
		Me._lblCTEMP_XX_KONST_16.TabIndex = 222
		Me._lblCTEMP_XX_KONST_16.Text = "Vorgabe konstante Temperatur"
		Me._lblCTEMP_XX_KONST_16.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputMIN_16.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMIN_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMIN_16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMIN_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMIN.SetIndex(Me._lblInputMIN_16, CType(16, Short))
		Me._lblInputMIN_16.Location = New System.Drawing.Point(328, 16)
		Me._lblInputMIN_16.Name = "_lblInputMIN_16"
		Me._lblInputMIN_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMIN_16.Size = New System.Drawing.Size(169, 24)
		Me._lblInputMIN_16.TabIndex = 221
		Me._lblInputMIN_16.Text = "Wert bei 4mA"
		Me._lblInputMIN_16.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputMINUnit_16.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMINUnit_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMINUnit_16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMINUnit_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMINUnit.SetIndex(Me._lblInputMINUnit_16, CType(16, Short))
		Me._lblInputMINUnit_16.Location = New System.Drawing.Point(624, 16)
		Me._lblInputMINUnit_16.Name = "_lblInputMINUnit_16"
		Me._lblInputMINUnit_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMINUnit_16.Size = New System.Drawing.Size(65, 24)
		Me._lblInputMINUnit_16.TabIndex = 220
		Me._lblInputMAX_16.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMAX_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMAX_16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMAX_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMAX.SetIndex(Me._lblInputMAX_16, CType(16, Short))
		Me._lblInputMAX_16.Location = New System.Drawing.Point(328, 40)
		Me._lblInputMAX_16.Name = "_lblInputMAX_16"
		Me._lblInputMAX_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMAX_16.Size = New System.Drawing.Size(169, 24)
		Me._lblInputMAX_16.TabIndex = 219
		Me._lblInputMAX_16.Text = "Wert bei 20mA"
		Me._lblInputMAX_16.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputMAXUnit_16.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMAXUnit_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMAXUnit_16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMAXUnit_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMAXUnit.SetIndex(Me._lblInputMAXUnit_16, CType(16, Short))
		Me._lblInputMAXUnit_16.Location = New System.Drawing.Point(624, 40)
		Me._lblInputMAXUnit_16.Name = "_lblInputMAXUnit_16"
		Me._lblInputMAXUnit_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMAXUnit_16.Size = New System.Drawing.Size(65, 24)
		Me._lblInputMAXUnit_16.TabIndex = 218
		Me._tabSwitchInputs_TabPage17.Controls.Add(Me._fraDefineInput_17)
		Me._tabSwitchInputs_TabPage17.Location = New System.Drawing.Point(4, 58)
		Me._tabSwitchInputs_TabPage17.Name = "_tabSwitchInputs_TabPage17"
		Me._tabSwitchInputs_TabPage17.Size = New System.Drawing.Size(745, 187)
		Me._tabSwitchInputs_TabPage17.TabIndex = 17
		Me._tabSwitchInputs_TabPage17.Text = "Tab 17"
		Me._fraDefineInput_17.BackColor = System.Drawing.SystemColors.Control
		Me._fraDefineInput_17.Controls.Add(Me._txtDEFAULT_BY_ERROR_17)
		Me._fraDefineInput_17.Controls.Add(Me._cmbInputType_17)
		Me._fraDefineInput_17.Controls.Add(Me._chkConstantValue_17)
		Me._fraDefineInput_17.Controls.Add(Me._txtTEMP_XX_KONST_17)
		Me._fraDefineInput_17.Controls.Add(Me._txtInputMIN_17)
		Me._fraDefineInput_17.Controls.Add(Me._txtInputMAX_17)
		Me._fraDefineInput_17.Controls.Add(Me._lblDEFAULT_BY_ERROR_17)
		Me._fraDefineInput_17.Controls.Add(Me._lblInputType_17)
		Me._fraDefineInput_17.Controls.Add(Me._lblConstantValue_17)
		Me._fraDefineInput_17.Controls.Add(Me._lblCTEMP_XX_KONST_17)
		Me._fraDefineInput_17.Controls.Add(Me._lblInputMIN_17)
		Me._fraDefineInput_17.Controls.Add(Me._lblInputMINUnit_17)
		Me._fraDefineInput_17.Controls.Add(Me._lblInputMAX_17)
		Me._fraDefineInput_17.Controls.Add(Me._lblInputMAXUnit_17)
		Me._fraDefineInput_17.Controls.Add(Me._cmdSpeedSensorConf_17)
		Me._fraDefineInput_17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraDefineInput_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraDefineInput.SetIndex(Me._fraDefineInput_17, CType(17, Short))
		Me._fraDefineInput_17.Location = New System.Drawing.Point(3, 27)
		Me._fraDefineInput_17.Name = "_fraDefineInput_17"
		Me._fraDefineInput_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraDefineInput_17.Size = New System.Drawing.Size(697, 153)
		Me._fraDefineInput_17.TabIndex = 225
		Me._fraDefineInput_17.TabStop = False
		Me._fraDefineInput_17.Text = "Eingang definieren"
		Me._txtDEFAULT_BY_ERROR_17.AcceptsReturn = True
		Me._txtDEFAULT_BY_ERROR_17.BackColor = System.Drawing.SystemColors.Window
		Me._txtDEFAULT_BY_ERROR_17.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDEFAULT_BY_ERROR_17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDEFAULT_BY_ERROR_17.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDEFAULT_BY_ERROR.SetIndex(Me._txtDEFAULT_BY_ERROR_17, CType(17, Short))
		Me._txtDEFAULT_BY_ERROR_17.Location = New System.Drawing.Point(184, 96)
		Me._txtDEFAULT_BY_ERROR_17.MaxLength = 0
		Me._txtDEFAULT_BY_ERROR_17.Name = "_txtDEFAULT_BY_ERROR_17"
		Me._txtDEFAULT_BY_ERROR_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtDEFAULT_BY_ERROR_17.Size = New System.Drawing.Size(113, 23)
		Me._txtDEFAULT_BY_ERROR_17.TabIndex = 454
		Me._txtDEFAULT_BY_ERROR_17.Text = "0"
		Me._cmbInputType_17.BackColor = System.Drawing.SystemColors.Window
		Me._cmbInputType_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmbInputType_17.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cmbInputType_17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmbInputType_17.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbInputType.SetIndex(Me._cmbInputType_17, CType(17, Short))
		Me._cmbInputType_17.Location = New System.Drawing.Point(184, 16)
		Me._cmbInputType_17.Name = "_cmbInputType_17"
		Me._cmbInputType_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmbInputType_17.Size = New System.Drawing.Size(192, 24)
		Me._cmbInputType_17.TabIndex = 230
		Me._chkConstantValue_17.BackColor = System.Drawing.SystemColors.Control
		Me._chkConstantValue_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkConstantValue_17.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkConstantValue_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkConstantValue.SetIndex(Me._chkConstantValue_17, CType(17, Short))
		Me._chkConstantValue_17.Location = New System.Drawing.Point(184, 40)
		Me._chkConstantValue_17.Name = "_chkConstantValue_17"
		Me._chkConstantValue_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkConstantValue_17.Size = New System.Drawing.Size(17, 17)
		Me._chkConstantValue_17.TabIndex = 229
		Me._chkConstantValue_17.UseVisualStyleBackColor = False
		Me._txtTEMP_XX_KONST_17.AcceptsReturn = True
		Me._txtTEMP_XX_KONST_17.BackColor = System.Drawing.SystemColors.Window
		Me._txtTEMP_XX_KONST_17.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtTEMP_XX_KONST_17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtTEMP_XX_KONST_17.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTEMP_XX_KONST.SetIndex(Me._txtTEMP_XX_KONST_17, CType(17, Short))
		Me._txtTEMP_XX_KONST_17.Location = New System.Drawing.Point(184, 64)
		Me._txtTEMP_XX_KONST_17.MaxLength = 0
		Me._txtTEMP_XX_KONST_17.Name = "_txtTEMP_XX_KONST_17"
		Me._txtTEMP_XX_KONST_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtTEMP_XX_KONST_17.Size = New System.Drawing.Size(113, 23)
		Me._txtTEMP_XX_KONST_17.TabIndex = 228
		Me._txtTEMP_XX_KONST_17.Text = "20"
		Me._txtInputMIN_17.AcceptsReturn = True
		Me._txtInputMIN_17.BackColor = System.Drawing.SystemColors.Window
		Me._txtInputMIN_17.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtInputMIN_17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtInputMIN_17.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtInputMIN.SetIndex(Me._txtInputMIN_17, CType(17, Short))
		Me._txtInputMIN_17.Location = New System.Drawing.Point(504, 16)
		Me._txtInputMIN_17.MaxLength = 0
		Me._txtInputMIN_17.Name = "_txtInputMIN_17"
		Me._txtInputMIN_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtInputMIN_17.Size = New System.Drawing.Size(113, 23)
		Me._txtInputMIN_17.TabIndex = 227
		Me._txtInputMIN_17.Text = "0"
		Me._txtInputMAX_17.AcceptsReturn = True
		Me._txtInputMAX_17.BackColor = System.Drawing.SystemColors.Window
		Me._txtInputMAX_17.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtInputMAX_17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtInputMAX_17.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtInputMAX.SetIndex(Me._txtInputMAX_17, CType(17, Short))
		Me._txtInputMAX_17.Location = New System.Drawing.Point(504, 40)
		Me._txtInputMAX_17.MaxLength = 0
		Me._txtInputMAX_17.Name = "_txtInputMAX_17"
		Me._txtInputMAX_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtInputMAX_17.Size = New System.Drawing.Size(113, 23)
		Me._txtInputMAX_17.TabIndex = 226
		Me._txtInputMAX_17.Text = "10"
		Me._lblDEFAULT_BY_ERROR_17.BackColor = System.Drawing.SystemColors.Control
		Me._lblDEFAULT_BY_ERROR_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDEFAULT_BY_ERROR_17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDEFAULT_BY_ERROR_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDEFAULT_BY_ERROR.SetIndex(Me._lblDEFAULT_BY_ERROR_17, CType(17, Short))
		Me._lblDEFAULT_BY_ERROR_17.Location = New System.Drawing.Point(8, 96)
		Me._lblDEFAULT_BY_ERROR_17.Name = "_lblDEFAULT_BY_ERROR_17"
		Me._lblDEFAULT_BY_ERROR_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDEFAULT_BY_ERROR_17.Size = New System.Drawing.Size(169, 24)
		Me._lblDEFAULT_BY_ERROR_17.TabIndex = 455
		Me._lblDEFAULT_BY_ERROR_17.Text = "Fehlerwert"
		Me._lblDEFAULT_BY_ERROR_17.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputType_17.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputType_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputType_17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputType_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputType.SetIndex(Me._lblInputType_17, CType(17, Short))
		Me._lblInputType_17.Location = New System.Drawing.Point(8, 19)
		Me._lblInputType_17.Name = "_lblInputType_17"
		Me._lblInputType_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputType_17.Size = New System.Drawing.Size(169, 20)
		Me._lblInputType_17.TabIndex = 237
		Me._lblInputType_17.Text = "Eingangstyp"
		Me._lblInputType_17.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblConstantValue_17.BackColor = System.Drawing.SystemColors.Control
		Me._lblConstantValue_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblConstantValue_17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblConstantValue_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblConstantValue.SetIndex(Me._lblConstantValue_17, CType(17, Short))
		Me._lblConstantValue_17.Location = New System.Drawing.Point(8, 40)
		Me._lblConstantValue_17.Name = "_lblConstantValue_17"
		Me._lblConstantValue_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblConstantValue_17.Size = New System.Drawing.Size(169, 25)
		Me._lblConstantValue_17.TabIndex = 236
		Me._lblConstantValue_17.Text = "Konstantwert Ja/Nein"
		Me._lblConstantValue_17.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblCTEMP_XX_KONST_17.BackColor = System.Drawing.SystemColors.Control
		Me._lblCTEMP_XX_KONST_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblCTEMP_XX_KONST_17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblCTEMP_XX_KONST_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblCTEMP_XX_KONST.SetIndex(Me._lblCTEMP_XX_KONST_17, CType(17, Short))
		Me._lblCTEMP_XX_KONST_17.Location = New System.Drawing.Point(8, 64)
		Me._lblCTEMP_XX_KONST_17.Name = "_lblCTEMP_XX_KONST_17"
		Me._lblCTEMP_XX_KONST_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblCTEMP_XX_KONST_17.Size = New System.Drawing.Size(169, 25)
		Me._lblCTEMP_XX_KONST_17.TabIndex = 235
		Me._lblCTEMP_XX_KONST_17.Text = "Vorgabe konstante Temperatur"
		Me._lblCTEMP_XX_KONST_17.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputMIN_17.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMIN_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMIN_17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMIN_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMIN.SetIndex(Me._lblInputMIN_17, CType(17, Short))
		Me._lblInputMIN_17.Location = New System.Drawing.Point(328, 16)
		Me._lblInputMIN_17.Name = "_lblInputMIN_17"
		Me._lblInputMIN_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMIN_17.Size = New System.Drawing.Size(169, 24)
		Me._lblInputMIN_17.TabIndex = 234
		Me._lblInputMIN_17.Text = "Wert bei 4mA"
		Me._lblInputMIN_17.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputMINUnit_17.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMINUnit_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMINUnit_17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMINUnit_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMINUnit.SetIndex(Me._lblInputMINUnit_17, CType(17, Short))
		Me._lblInputMINUnit_17.Location = New System.Drawing.Point(624, 16)
		Me._lblInputMINUnit_17.Name = "_lblInputMINUnit_17"
		Me._lblInputMINUnit_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMINUnit_17.Size = New System.Drawing.Size(65, 24)
		Me._lblInputMINUnit_17.TabIndex = 233
		Me._lblInputMAX_17.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMAX_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMAX_17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMAX_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMAX.SetIndex(Me._lblInputMAX_17, CType(17, Short))
		Me._lblInputMAX_17.Location = New System.Drawing.Point(328, 40)
		Me._lblInputMAX_17.Name = "_lblInputMAX_17"
		Me._lblInputMAX_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMAX_17.Size = New System.Drawing.Size(169, 24)
		Me._lblInputMAX_17.TabIndex = 232
		Me._lblInputMAX_17.Text = "Wert bei 20mA"
		Me._lblInputMAX_17.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputMAXUnit_17.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMAXUnit_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMAXUnit_17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMAXUnit_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMAXUnit.SetIndex(Me._lblInputMAXUnit_17, CType(17, Short))
		Me._lblInputMAXUnit_17.Location = New System.Drawing.Point(624, 40)
		Me._lblInputMAXUnit_17.Name = "_lblInputMAXUnit_17"
		Me._lblInputMAXUnit_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMAXUnit_17.Size = New System.Drawing.Size(65, 24)
		Me._lblInputMAXUnit_17.TabIndex = 231
		Me._tabSwitchInputs_TabPage18.Controls.Add(Me._fraDefineInput_18)
		Me._tabSwitchInputs_TabPage18.Location = New System.Drawing.Point(4, 58)
		Me._tabSwitchInputs_TabPage18.Name = "_tabSwitchInputs_TabPage18"
		Me._tabSwitchInputs_TabPage18.Size = New System.Drawing.Size(745, 187)
		Me._tabSwitchInputs_TabPage18.TabIndex = 18
		Me._tabSwitchInputs_TabPage18.Text = "Tab 18"
		Me._fraDefineInput_18.BackColor = System.Drawing.SystemColors.Control
		Me._fraDefineInput_18.Controls.Add(Me._txtDEFAULT_BY_ERROR_18)
		Me._fraDefineInput_18.Controls.Add(Me._cmbInputType_18)
		Me._fraDefineInput_18.Controls.Add(Me._chkConstantValue_18)
		Me._fraDefineInput_18.Controls.Add(Me._txtTEMP_XX_KONST_18)
		Me._fraDefineInput_18.Controls.Add(Me._txtInputMIN_18)
		Me._fraDefineInput_18.Controls.Add(Me._txtInputMAX_18)
		Me._fraDefineInput_18.Controls.Add(Me._lblDEFAULT_BY_ERROR_18)
		Me._fraDefineInput_18.Controls.Add(Me._lblInputType_18)
		Me._fraDefineInput_18.Controls.Add(Me._lblConstantValue_18)
		Me._fraDefineInput_18.Controls.Add(Me._lblCTEMP_XX_KONST_18)
		Me._fraDefineInput_18.Controls.Add(Me._lblInputMIN_18)
		Me._fraDefineInput_18.Controls.Add(Me._lblInputMINUnit_18)
		Me._fraDefineInput_18.Controls.Add(Me._lblInputMAX_18)
		Me._fraDefineInput_18.Controls.Add(Me._lblInputMAXUnit_18)
		Me._fraDefineInput_18.Controls.Add(Me._cmdSpeedSensorConf_18)
		Me._fraDefineInput_18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraDefineInput_18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraDefineInput.SetIndex(Me._fraDefineInput_18, CType(18, Short))
		Me._fraDefineInput_18.Location = New System.Drawing.Point(3, 24)
		Me._fraDefineInput_18.Name = "_fraDefineInput_18"
		Me._fraDefineInput_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraDefineInput_18.Size = New System.Drawing.Size(697, 153)
		Me._fraDefineInput_18.TabIndex = 238
		Me._fraDefineInput_18.TabStop = False
		Me._fraDefineInput_18.Text = "Eingang definieren"
		Me._txtDEFAULT_BY_ERROR_18.AcceptsReturn = True
		Me._txtDEFAULT_BY_ERROR_18.BackColor = System.Drawing.SystemColors.Window
		Me._txtDEFAULT_BY_ERROR_18.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDEFAULT_BY_ERROR_18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDEFAULT_BY_ERROR_18.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDEFAULT_BY_ERROR.SetIndex(Me._txtDEFAULT_BY_ERROR_18, CType(18, Short))
		Me._txtDEFAULT_BY_ERROR_18.Location = New System.Drawing.Point(184, 96)
		Me._txtDEFAULT_BY_ERROR_18.MaxLength = 0
		Me._txtDEFAULT_BY_ERROR_18.Name = "_txtDEFAULT_BY_ERROR_18"
		Me._txtDEFAULT_BY_ERROR_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtDEFAULT_BY_ERROR_18.Size = New System.Drawing.Size(113, 23)
		Me._txtDEFAULT_BY_ERROR_18.TabIndex = 456
		Me._txtDEFAULT_BY_ERROR_18.Text = "0"
		Me._cmbInputType_18.BackColor = System.Drawing.SystemColors.Window
		Me._cmbInputType_18.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmbInputType_18.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cmbInputType_18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmbInputType_18.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbInputType.SetIndex(Me._cmbInputType_18, CType(18, Short))
		Me._cmbInputType_18.Location = New System.Drawing.Point(184, 16)
		Me._cmbInputType_18.Name = "_cmbInputType_18"
		Me._cmbInputType_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmbInputType_18.Size = New System.Drawing.Size(192, 24)
		Me._cmbInputType_18.TabIndex = 243
		Me._chkConstantValue_18.BackColor = System.Drawing.SystemColors.Control
		Me._chkConstantValue_18.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkConstantValue_18.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkConstantValue_18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkConstantValue.SetIndex(Me._chkConstantValue_18, CType(18, Short))
		Me._chkConstantValue_18.Location = New System.Drawing.Point(184, 40)
		Me._chkConstantValue_18.Name = "_chkConstantValue_18"
		Me._chkConstantValue_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkConstantValue_18.Size = New System.Drawing.Size(17, 17)
		Me._chkConstantValue_18.TabIndex = 242
		Me._chkConstantValue_18.UseVisualStyleBackColor = False
		Me._txtTEMP_XX_KONST_18.AcceptsReturn = True
		Me._txtTEMP_XX_KONST_18.BackColor = System.Drawing.SystemColors.Window
		Me._txtTEMP_XX_KONST_18.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtTEMP_XX_KONST_18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtTEMP_XX_KONST_18.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTEMP_XX_KONST.SetIndex(Me._txtTEMP_XX_KONST_18, CType(18, Short))
		Me._txtTEMP_XX_KONST_18.Location = New System.Drawing.Point(184, 64)
		Me._txtTEMP_XX_KONST_18.MaxLength = 0
		Me._txtTEMP_XX_KONST_18.Name = "_txtTEMP_XX_KONST_18"
		Me._txtTEMP_XX_KONST_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtTEMP_XX_KONST_18.Size = New System.Drawing.Size(113, 23)
		Me._txtTEMP_XX_KONST_18.TabIndex = 241
		Me._txtTEMP_XX_KONST_18.Text = "20"
		Me._txtInputMIN_18.AcceptsReturn = True
		Me._txtInputMIN_18.BackColor = System.Drawing.SystemColors.Window
		Me._txtInputMIN_18.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtInputMIN_18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtInputMIN_18.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtInputMIN.SetIndex(Me._txtInputMIN_18, CType(18, Short))
		Me._txtInputMIN_18.Location = New System.Drawing.Point(504, 16)
		Me._txtInputMIN_18.MaxLength = 0
		Me._txtInputMIN_18.Name = "_txtInputMIN_18"
		Me._txtInputMIN_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtInputMIN_18.Size = New System.Drawing.Size(113, 23)
		Me._txtInputMIN_18.TabIndex = 240
		Me._txtInputMIN_18.Text = "0"
		Me._txtInputMAX_18.AcceptsReturn = True
		Me._txtInputMAX_18.BackColor = System.Drawing.SystemColors.Window
		Me._txtInputMAX_18.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtInputMAX_18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtInputMAX_18.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtInputMAX.SetIndex(Me._txtInputMAX_18, CType(18, Short))
		Me._txtInputMAX_18.Location = New System.Drawing.Point(504, 40)
		Me._txtInputMAX_18.MaxLength = 0
		Me._txtInputMAX_18.Name = "_txtInputMAX_18"
		Me._txtInputMAX_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtInputMAX_18.Size = New System.Drawing.Size(113, 23)
		Me._txtInputMAX_18.TabIndex = 239
		Me._txtInputMAX_18.Text = "10"
		Me._lblDEFAULT_BY_ERROR_18.BackColor = System.Drawing.SystemColors.Control
		Me._lblDEFAULT_BY_ERROR_18.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDEFAULT_BY_ERROR_18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDEFAULT_BY_ERROR_18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDEFAULT_BY_ERROR.SetIndex(Me._lblDEFAULT_BY_ERROR_18, CType(18, Short))
		Me._lblDEFAULT_BY_ERROR_18.Location = New System.Drawing.Point(8, 96)
		Me._lblDEFAULT_BY_ERROR_18.Name = "_lblDEFAULT_BY_ERROR_18"
		Me._lblDEFAULT_BY_ERROR_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDEFAULT_BY_ERROR_18.Size = New System.Drawing.Size(169, 24)
		Me._lblDEFAULT_BY_ERROR_18.TabIndex = 457
		Me._lblDEFAULT_BY_ERROR_18.Text = "Fehlerwert"
		Me._lblDEFAULT_BY_ERROR_18.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputType_18.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputType_18.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputType_18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputType_18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputType.SetIndex(Me._lblInputType_18, CType(18, Short))
		Me._lblInputType_18.Location = New System.Drawing.Point(8, 19)
		Me._lblInputType_18.Name = "_lblInputType_18"
		Me._lblInputType_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputType_18.Size = New System.Drawing.Size(169, 20)
		Me._lblInputType_18.TabIndex = 250
		Me._lblInputType_18.Text = "Eingangstyp"
		Me._lblInputType_18.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblConstantValue_18.BackColor = System.Drawing.SystemColors.Control
		Me._lblConstantValue_18.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblConstantValue_18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblConstantValue_18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblConstantValue.SetIndex(Me._lblConstantValue_18, CType(18, Short))
		Me._lblConstantValue_18.Location = New System.Drawing.Point(8, 40)
		Me._lblConstantValue_18.Name = "_lblConstantValue_18"
		Me._lblConstantValue_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblConstantValue_18.Size = New System.Drawing.Size(169, 25)
		Me._lblConstantValue_18.TabIndex = 249
		Me._lblConstantValue_18.Text = "Konstantwert Ja/Nein"
		Me._lblConstantValue_18.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblCTEMP_XX_KONST_18.BackColor = System.Drawing.SystemColors.Control
		Me._lblCTEMP_XX_KONST_18.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblCTEMP_XX_KONST_18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblCTEMP_XX_KONST_18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblCTEMP_XX_KONST.SetIndex(Me._lblCTEMP_XX_KONST_18, CType(18, Short))
		Me._lblCTEMP_XX_KONST_18.Location = New System.Drawing.Point(8, 64)
		Me._lblCTEMP_XX_KONST_18.Name = "_lblCTEMP_XX_KONST_18"
		Me._lblCTEMP_XX_KONST_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblCTEMP_XX_KONST_18.Size = New System.Drawing.Size(169, 25)
		Me._lblCTEMP_XX_KONST_18.TabIndex = 248
		Me._lblCTEMP_XX_KONST_18.Text = "Vorgabe konstante Temperatur"
		Me._lblCTEMP_XX_KONST_18.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputMIN_18.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMIN_18.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMIN_18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMIN_18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMIN.SetIndex(Me._lblInputMIN_18, CType(18, Short))
		Me._lblInputMIN_18.Location = New System.Drawing.Point(328, 16)
		Me._lblInputMIN_18.Name = "_lblInputMIN_18"
		Me._lblInputMIN_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMIN_18.Size = New System.Drawing.Size(169, 24)
		Me._lblInputMIN_18.TabIndex = 247
		Me._lblInputMIN_18.Text = "Wert bei 4mA"
		Me._lblInputMIN_18.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputMINUnit_18.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMINUnit_18.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMINUnit_18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMINUnit_18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMINUnit.SetIndex(Me._lblInputMINUnit_18, CType(18, Short))
		Me._lblInputMINUnit_18.Location = New System.Drawing.Point(624, 16)
		Me._lblInputMINUnit_18.Name = "_lblInputMINUnit_18"
		Me._lblInputMINUnit_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMINUnit_18.Size = New System.Drawing.Size(65, 24)
		Me._lblInputMINUnit_18.TabIndex = 246
		Me._lblInputMAX_18.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMAX_18.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMAX_18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMAX_18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMAX.SetIndex(Me._lblInputMAX_18, CType(18, Short))
		Me._lblInputMAX_18.Location = New System.Drawing.Point(328, 40)
		Me._lblInputMAX_18.Name = "_lblInputMAX_18"
		Me._lblInputMAX_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMAX_18.Size = New System.Drawing.Size(169, 24)
		Me._lblInputMAX_18.TabIndex = 245
		Me._lblInputMAX_18.Text = "Wert bei 20mA"
		Me._lblInputMAX_18.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputMAXUnit_18.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMAXUnit_18.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMAXUnit_18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMAXUnit_18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMAXUnit.SetIndex(Me._lblInputMAXUnit_18, CType(18, Short))
		Me._lblInputMAXUnit_18.Location = New System.Drawing.Point(624, 40)
		Me._lblInputMAXUnit_18.Name = "_lblInputMAXUnit_18"
		Me._lblInputMAXUnit_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMAXUnit_18.Size = New System.Drawing.Size(65, 24)
		Me._lblInputMAXUnit_18.TabIndex = 244
		Me._tabSwitchInputs_TabPage19.Controls.Add(Me._fraDefineInput_19)
		Me._tabSwitchInputs_TabPage19.Location = New System.Drawing.Point(4, 58)
		Me._tabSwitchInputs_TabPage19.Name = "_tabSwitchInputs_TabPage19"
		Me._tabSwitchInputs_TabPage19.Size = New System.Drawing.Size(745, 187)
		Me._tabSwitchInputs_TabPage19.TabIndex = 19
		Me._tabSwitchInputs_TabPage19.Text = "Tab 19"
		Me._fraDefineInput_19.BackColor = System.Drawing.SystemColors.Control
		Me._fraDefineInput_19.Controls.Add(Me._txtDEFAULT_BY_ERROR_19)
		Me._fraDefineInput_19.Controls.Add(Me._cmbInputType_19)
		Me._fraDefineInput_19.Controls.Add(Me._chkConstantValue_19)
		Me._fraDefineInput_19.Controls.Add(Me._txtTEMP_XX_KONST_19)
		Me._fraDefineInput_19.Controls.Add(Me._txtInputMIN_19)
		Me._fraDefineInput_19.Controls.Add(Me._txtInputMAX_19)
		Me._fraDefineInput_19.Controls.Add(Me._lblDEFAULT_BY_ERROR_19)
		Me._fraDefineInput_19.Controls.Add(Me._lblInputType_19)
		Me._fraDefineInput_19.Controls.Add(Me._lblConstantValue_19)
		Me._fraDefineInput_19.Controls.Add(Me._lblCTEMP_XX_KONST_19)
		Me._fraDefineInput_19.Controls.Add(Me._lblInputMIN_19)
		Me._fraDefineInput_19.Controls.Add(Me._lblInputMINUnit_19)
		Me._fraDefineInput_19.Controls.Add(Me._lblInputMAX_19)
		Me._fraDefineInput_19.Controls.Add(Me._lblInputMAXUnit_19)
		Me._fraDefineInput_19.Controls.Add(Me._cmdSpeedSensorConf_19)
		Me._fraDefineInput_19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraDefineInput_19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraDefineInput.SetIndex(Me._fraDefineInput_19, CType(19, Short))
		Me._fraDefineInput_19.Location = New System.Drawing.Point(3, 30)
		Me._fraDefineInput_19.Name = "_fraDefineInput_19"
		Me._fraDefineInput_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraDefineInput_19.Size = New System.Drawing.Size(697, 153)
		Me._fraDefineInput_19.TabIndex = 251
		Me._fraDefineInput_19.TabStop = False
		Me._fraDefineInput_19.Text = "Eingang definieren"
		Me._txtDEFAULT_BY_ERROR_19.AcceptsReturn = True
		Me._txtDEFAULT_BY_ERROR_19.BackColor = System.Drawing.SystemColors.Window
		Me._txtDEFAULT_BY_ERROR_19.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDEFAULT_BY_ERROR_19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDEFAULT_BY_ERROR_19.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDEFAULT_BY_ERROR.SetIndex(Me._txtDEFAULT_BY_ERROR_19, CType(19, Short))
		Me._txtDEFAULT_BY_ERROR_19.Location = New System.Drawing.Point(184, 96)
		Me._txtDEFAULT_BY_ERROR_19.MaxLength = 0
		Me._txtDEFAULT_BY_ERROR_19.Name = "_txtDEFAULT_BY_ERROR_19"
		Me._txtDEFAULT_BY_ERROR_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtDEFAULT_BY_ERROR_19.Size = New System.Drawing.Size(113, 23)
		Me._txtDEFAULT_BY_ERROR_19.TabIndex = 458
		Me._txtDEFAULT_BY_ERROR_19.Text = "0"
		Me._cmbInputType_19.BackColor = System.Drawing.SystemColors.Window
		Me._cmbInputType_19.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmbInputType_19.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cmbInputType_19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmbInputType_19.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbInputType.SetIndex(Me._cmbInputType_19, CType(19, Short))
		Me._cmbInputType_19.Location = New System.Drawing.Point(184, 16)
		Me._cmbInputType_19.Name = "_cmbInputType_19"
		Me._cmbInputType_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmbInputType_19.Size = New System.Drawing.Size(193, 24)
		Me._cmbInputType_19.TabIndex = 256
		Me._chkConstantValue_19.BackColor = System.Drawing.SystemColors.Control
		Me._chkConstantValue_19.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkConstantValue_19.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkConstantValue_19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkConstantValue.SetIndex(Me._chkConstantValue_19, CType(19, Short))
		Me._chkConstantValue_19.Location = New System.Drawing.Point(184, 40)
		Me._chkConstantValue_19.Name = "_chkConstantValue_19"
		Me._chkConstantValue_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkConstantValue_19.Size = New System.Drawing.Size(17, 17)
		Me._chkConstantValue_19.TabIndex = 255
		Me._chkConstantValue_19.UseVisualStyleBackColor = False
		Me._txtTEMP_XX_KONST_19.AcceptsReturn = True
		Me._txtTEMP_XX_KONST_19.BackColor = System.Drawing.SystemColors.Window
		Me._txtTEMP_XX_KONST_19.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtTEMP_XX_KONST_19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtTEMP_XX_KONST_19.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTEMP_XX_KONST.SetIndex(Me._txtTEMP_XX_KONST_19, CType(19, Short))
		Me._txtTEMP_XX_KONST_19.Location = New System.Drawing.Point(184, 64)
		Me._txtTEMP_XX_KONST_19.MaxLength = 0
		Me._txtTEMP_XX_KONST_19.Name = "_txtTEMP_XX_KONST_19"
		Me._txtTEMP_XX_KONST_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtTEMP_XX_KONST_19.Size = New System.Drawing.Size(113, 23)
		Me._txtTEMP_XX_KONST_19.TabIndex = 254
		Me._txtTEMP_XX_KONST_19.Text = "20"
		Me._txtInputMIN_19.AcceptsReturn = True
		Me._txtInputMIN_19.BackColor = System.Drawing.SystemColors.Window
		Me._txtInputMIN_19.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtInputMIN_19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtInputMIN_19.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtInputMIN.SetIndex(Me._txtInputMIN_19, CType(19, Short))
		Me._txtInputMIN_19.Location = New System.Drawing.Point(504, 16)
		Me._txtInputMIN_19.MaxLength = 0
		Me._txtInputMIN_19.Name = "_txtInputMIN_19"
		Me._txtInputMIN_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtInputMIN_19.Size = New System.Drawing.Size(113, 23)
		Me._txtInputMIN_19.TabIndex = 253
		Me._txtInputMIN_19.Text = "0"
		Me._txtInputMAX_19.AcceptsReturn = True
		Me._txtInputMAX_19.BackColor = System.Drawing.SystemColors.Window
		Me._txtInputMAX_19.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtInputMAX_19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtInputMAX_19.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtInputMAX.SetIndex(Me._txtInputMAX_19, CType(19, Short))
		Me._txtInputMAX_19.Location = New System.Drawing.Point(504, 40)
		Me._txtInputMAX_19.MaxLength = 0
		Me._txtInputMAX_19.Name = "_txtInputMAX_19"
		Me._txtInputMAX_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtInputMAX_19.Size = New System.Drawing.Size(113, 23)
		Me._txtInputMAX_19.TabIndex = 252
		Me._txtInputMAX_19.Text = "10"
		Me._lblDEFAULT_BY_ERROR_19.BackColor = System.Drawing.SystemColors.Control
		Me._lblDEFAULT_BY_ERROR_19.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDEFAULT_BY_ERROR_19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDEFAULT_BY_ERROR_19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDEFAULT_BY_ERROR.SetIndex(Me._lblDEFAULT_BY_ERROR_19, CType(19, Short))
		Me._lblDEFAULT_BY_ERROR_19.Location = New System.Drawing.Point(8, 96)
		Me._lblDEFAULT_BY_ERROR_19.Name = "_lblDEFAULT_BY_ERROR_19"
		Me._lblDEFAULT_BY_ERROR_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDEFAULT_BY_ERROR_19.Size = New System.Drawing.Size(169, 24)
		Me._lblDEFAULT_BY_ERROR_19.TabIndex = 459
		Me._lblDEFAULT_BY_ERROR_19.Text = "Fehlerwert"
		Me._lblDEFAULT_BY_ERROR_19.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputType_19.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputType_19.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputType_19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputType_19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputType.SetIndex(Me._lblInputType_19, CType(19, Short))
		Me._lblInputType_19.Location = New System.Drawing.Point(8, 19)
		Me._lblInputType_19.Name = "_lblInputType_19"
		Me._lblInputType_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputType_19.Size = New System.Drawing.Size(169, 20)
		Me._lblInputType_19.TabIndex = 263
		Me._lblInputType_19.Text = "Eingangstyp"
		Me._lblInputType_19.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblConstantValue_19.BackColor = System.Drawing.SystemColors.Control
		Me._lblConstantValue_19.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblConstantValue_19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblConstantValue_19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblConstantValue.SetIndex(Me._lblConstantValue_19, CType(19, Short))
		Me._lblConstantValue_19.Location = New System.Drawing.Point(8, 40)
		Me._lblConstantValue_19.Name = "_lblConstantValue_19"
		Me._lblConstantValue_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblConstantValue_19.Size = New System.Drawing.Size(169, 25)
		Me._lblConstantValue_19.TabIndex = 262
		Me._lblConstantValue_19.Text = "Konstantwert Ja/Nein"
		Me._lblConstantValue_19.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblCTEMP_XX_KONST_19.BackColor = System.Drawing.SystemColors.Control
		Me._lblCTEMP_XX_KONST_19.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblCTEMP_XX_KONST_19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblCTEMP_XX_KONST_19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblCTEMP_XX_KONST.SetIndex(Me._lblCTEMP_XX_KONST_19, CType(19, Short))
		Me._lblCTEMP_XX_KONST_19.Location = New System.Drawing.Point(8, 64)
		Me._lblCTEMP_XX_KONST_19.Name = "_lblCTEMP_XX_KONST_19"
		Me._lblCTEMP_XX_KONST_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblCTEMP_XX_KONST_19.Size = New System.Drawing.Size(169, 25)
		Me._lblCTEMP_XX_KONST_19.TabIndex = 261
		Me._lblCTEMP_XX_KONST_19.Text = "Vorgabe konstante Temperatur"
		Me._lblCTEMP_XX_KONST_19.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputMIN_19.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMIN_19.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMIN_19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMIN_19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMIN.SetIndex(Me._lblInputMIN_19, CType(19, Short))
		Me._lblInputMIN_19.Location = New System.Drawing.Point(328, 16)
		Me._lblInputMIN_19.Name = "_lblInputMIN_19"
		Me._lblInputMIN_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMIN_19.Size = New System.Drawing.Size(169, 24)
		Me._lblInputMIN_19.TabIndex = 260
		Me._lblInputMIN_19.Text = "Wert bei 4mA"
		Me._lblInputMIN_19.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputMINUnit_19.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMINUnit_19.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMINUnit_19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMINUnit_19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMINUnit.SetIndex(Me._lblInputMINUnit_19, CType(19, Short))
		Me._lblInputMINUnit_19.Location = New System.Drawing.Point(624, 16)
		Me._lblInputMINUnit_19.Name = "_lblInputMINUnit_19"
		Me._lblInputMINUnit_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMINUnit_19.Size = New System.Drawing.Size(65, 24)
		Me._lblInputMINUnit_19.TabIndex = 259
		Me._lblInputMAX_19.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMAX_19.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMAX_19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMAX_19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMAX.SetIndex(Me._lblInputMAX_19, CType(19, Short))
		Me._lblInputMAX_19.Location = New System.Drawing.Point(328, 40)
		Me._lblInputMAX_19.Name = "_lblInputMAX_19"
		Me._lblInputMAX_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMAX_19.Size = New System.Drawing.Size(169, 24)
		Me._lblInputMAX_19.TabIndex = 258
		Me._lblInputMAX_19.Text = "Wert bei 20mA"
		Me._lblInputMAX_19.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputMAXUnit_19.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMAXUnit_19.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMAXUnit_19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMAXUnit_19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMAXUnit.SetIndex(Me._lblInputMAXUnit_19, CType(19, Short))
		Me._lblInputMAXUnit_19.Location = New System.Drawing.Point(624, 40)
		Me._lblInputMAXUnit_19.Name = "_lblInputMAXUnit_19"
		Me._lblInputMAXUnit_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMAXUnit_19.Size = New System.Drawing.Size(65, 24)
		Me._lblInputMAXUnit_19.TabIndex = 257
		Me._tabSwitchInputs_TabPage20.Controls.Add(Me._fraDefineInput_20)
		Me._tabSwitchInputs_TabPage20.Location = New System.Drawing.Point(4, 58)
		Me._tabSwitchInputs_TabPage20.Name = "_tabSwitchInputs_TabPage20"
		Me._tabSwitchInputs_TabPage20.Size = New System.Drawing.Size(745, 187)
		Me._tabSwitchInputs_TabPage20.TabIndex = 20
		Me._tabSwitchInputs_TabPage20.Text = "Tab 20"
		Me._fraDefineInput_20.BackColor = System.Drawing.SystemColors.Control
		Me._fraDefineInput_20.Controls.Add(Me._txtDEFAULT_BY_ERROR_20)
		Me._fraDefineInput_20.Controls.Add(Me._cmbInputType_20)
		Me._fraDefineInput_20.Controls.Add(Me._chkConstantValue_20)
		Me._fraDefineInput_20.Controls.Add(Me._txtTEMP_XX_KONST_20)
		Me._fraDefineInput_20.Controls.Add(Me._txtInputMIN_20)
		Me._fraDefineInput_20.Controls.Add(Me._txtInputMAX_20)
		Me._fraDefineInput_20.Controls.Add(Me._lblDEFAULT_BY_ERROR_20)
		Me._fraDefineInput_20.Controls.Add(Me._lblInputType_20)
		Me._fraDefineInput_20.Controls.Add(Me._lblConstantValue_20)
		Me._fraDefineInput_20.Controls.Add(Me._lblCTEMP_XX_KONST_20)
		Me._fraDefineInput_20.Controls.Add(Me._lblInputMIN_20)
		Me._fraDefineInput_20.Controls.Add(Me._lblInputMINUnit_20)
		Me._fraDefineInput_20.Controls.Add(Me._lblInputMAX_20)
		Me._fraDefineInput_20.Controls.Add(Me._lblInputMAXUnit_20)
		Me._fraDefineInput_20.Controls.Add(Me._cmdSpeedSensorConf_20)
	End Sub
#End Region 
End Class
