Partial Friend Class frmInputIOConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()>  _
	Private Sub InitializeComponentPart8()
		Me._fraDefineInput_20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraDefineInput_20.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraDefineInput.SetIndex(_fraDefineInput_20, CType(20, Short))
		Me._fraDefineInput_20.Location = New System.Drawing.Point(3, 30)
		Me._fraDefineInput_20.Name = "_fraDefineInput_20"
		Me._fraDefineInput_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraDefineInput_20.Size = New System.Drawing.Size(697, 153)
		Me._fraDefineInput_20.TabIndex = 264
		Me._fraDefineInput_20.TabStop = False
		Me._fraDefineInput_20.Text = "Eingang definieren"
		Me._txtDEFAULT_BY_ERROR_20.AcceptsReturn = True
		Me._txtDEFAULT_BY_ERROR_20.BackColor = System.Drawing.SystemColors.Window
		Me._txtDEFAULT_BY_ERROR_20.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDEFAULT_BY_ERROR_20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDEFAULT_BY_ERROR_20.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDEFAULT_BY_ERROR.SetIndex(_txtDEFAULT_BY_ERROR_20, CType(20, Short))
		Me._txtDEFAULT_BY_ERROR_20.Location = New System.Drawing.Point(184, 96)
		Me._txtDEFAULT_BY_ERROR_20.MaxLength = 0
		Me._txtDEFAULT_BY_ERROR_20.Name = "_txtDEFAULT_BY_ERROR_20"
		Me._txtDEFAULT_BY_ERROR_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtDEFAULT_BY_ERROR_20.Size = New System.Drawing.Size(113, 23)
		Me._txtDEFAULT_BY_ERROR_20.TabIndex = 460
		Me._txtDEFAULT_BY_ERROR_20.Text = "0"
		Me._cmbInputType_20.BackColor = System.Drawing.SystemColors.Window
		Me._cmbInputType_20.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmbInputType_20.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cmbInputType_20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmbInputType_20.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbInputType.SetIndex(_cmbInputType_20, CType(20, Short))
		Me._cmbInputType_20.Location = New System.Drawing.Point(184, 16)
		Me._cmbInputType_20.Name = "_cmbInputType_20"
		Me._cmbInputType_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmbInputType_20.Size = New System.Drawing.Size(193, 24)
		Me._cmbInputType_20.TabIndex = 269
		Me._chkConstantValue_20.BackColor = System.Drawing.SystemColors.Control
		Me._chkConstantValue_20.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkConstantValue_20.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkConstantValue_20.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkConstantValue.SetIndex(_chkConstantValue_20, CType(20, Short))
		Me._chkConstantValue_20.Location = New System.Drawing.Point(184, 40)
		Me._chkConstantValue_20.Name = "_chkConstantValue_20"
		Me._chkConstantValue_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkConstantValue_20.Size = New System.Drawing.Size(17, 17)
		Me._chkConstantValue_20.TabIndex = 268
		Me._chkConstantValue_20.UseVisualStyleBackColor = False
		Me._txtTEMP_XX_KONST_20.AcceptsReturn = True
		Me._txtTEMP_XX_KONST_20.BackColor = System.Drawing.SystemColors.Window
		Me._txtTEMP_XX_KONST_20.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtTEMP_XX_KONST_20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtTEMP_XX_KONST_20.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTEMP_XX_KONST.SetIndex(_txtTEMP_XX_KONST_20, CType(20, Short))
		Me._txtTEMP_XX_KONST_20.Location = New System.Drawing.Point(184, 64)
		Me._txtTEMP_XX_KONST_20.MaxLength = 0
		Me._txtTEMP_XX_KONST_20.Name = "_txtTEMP_XX_KONST_20"
		Me._txtTEMP_XX_KONST_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtTEMP_XX_KONST_20.Size = New System.Drawing.Size(113, 23)
		Me._txtTEMP_XX_KONST_20.TabIndex = 267
		Me._txtTEMP_XX_KONST_20.Text = "20"
		Me._txtInputMIN_20.AcceptsReturn = True
		Me._txtInputMIN_20.BackColor = System.Drawing.SystemColors.Window
		Me._txtInputMIN_20.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtInputMIN_20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtInputMIN_20.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtInputMIN.SetIndex(_txtInputMIN_20, CType(20, Short))
		Me._txtInputMIN_20.Location = New System.Drawing.Point(504, 16)
		Me._txtInputMIN_20.MaxLength = 0
		Me._txtInputMIN_20.Name = "_txtInputMIN_20"
		Me._txtInputMIN_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtInputMIN_20.Size = New System.Drawing.Size(113, 23)
		Me._txtInputMIN_20.TabIndex = 266
		Me._txtInputMIN_20.Text = "0"
		Me._txtInputMAX_20.AcceptsReturn = True
		Me._txtInputMAX_20.BackColor = System.Drawing.SystemColors.Window
		Me._txtInputMAX_20.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtInputMAX_20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtInputMAX_20.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtInputMAX.SetIndex(_txtInputMAX_20, CType(20, Short))
		Me._txtInputMAX_20.Location = New System.Drawing.Point(504, 40)
		Me._txtInputMAX_20.MaxLength = 0
		Me._txtInputMAX_20.Name = "_txtInputMAX_20"
		Me._txtInputMAX_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtInputMAX_20.Size = New System.Drawing.Size(113, 23)
		Me._txtInputMAX_20.TabIndex = 265
		Me._txtInputMAX_20.Text = "10"
		Me._lblDEFAULT_BY_ERROR_20.BackColor = System.Drawing.SystemColors.Control
		Me._lblDEFAULT_BY_ERROR_20.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDEFAULT_BY_ERROR_20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDEFAULT_BY_ERROR_20.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDEFAULT_BY_ERROR.SetIndex(_lblDEFAULT_BY_ERROR_20, CType(20, Short))
		Me._lblDEFAULT_BY_ERROR_20.Location = New System.Drawing.Point(8, 96)
		Me._lblDEFAULT_BY_ERROR_20.Name = "_lblDEFAULT_BY_ERROR_20"
		Me._lblDEFAULT_BY_ERROR_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDEFAULT_BY_ERROR_20.Size = New System.Drawing.Size(169, 24)
		Me._lblDEFAULT_BY_ERROR_20.TabIndex = 461
		Me._lblDEFAULT_BY_ERROR_20.Text = "Fehlerwert"
		Me._lblDEFAULT_BY_ERROR_20.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputType_20.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputType_20.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputType_20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputType_20.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputType.SetIndex(_lblInputType_20, CType(20, Short))
		Me._lblInputType_20.Location = New System.Drawing.Point(8, 19)
		Me._lblInputType_20.Name = "_lblInputType_20"
		Me._lblInputType_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputType_20.Size = New System.Drawing.Size(169, 20)
		Me._lblInputType_20.TabIndex = 276
		Me._lblInputType_20.Text = "Eingangstyp"
		Me._lblInputType_20.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblConstantValue_20.BackColor = System.Drawing.SystemColors.Control
		Me._lblConstantValue_20.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblConstantValue_20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblConstantValue_20.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblConstantValue.SetIndex(_lblConstantValue_20, CType(20, Short))
		Me._lblConstantValue_20.Location = New System.Drawing.Point(8, 40)
		Me._lblConstantValue_20.Name = "_lblConstantValue_20"
		Me._lblConstantValue_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblConstantValue_20.Size = New System.Drawing.Size(169, 25)
		Me._lblConstantValue_20.TabIndex = 275
		Me._lblConstantValue_20.Text = "Konstantwert Ja/Nein"
		Me._lblConstantValue_20.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblCTEMP_XX_KONST_20.BackColor = System.Drawing.SystemColors.Control
		Me._lblCTEMP_XX_KONST_20.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblCTEMP_XX_KONST_20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblCTEMP_XX_KONST_20.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblCTEMP_XX_KONST.SetIndex(_lblCTEMP_XX_KONST_20, CType(20, Short))
		Me._lblCTEMP_XX_KONST_20.Location = New System.Drawing.Point(8, 64)
		Me._lblCTEMP_XX_KONST_20.Name = "_lblCTEMP_XX_KONST_20"
		Me._lblCTEMP_XX_KONST_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblCTEMP_XX_KONST_20.Size = New System.Drawing.Size(169, 25)
		Me._lblCTEMP_XX_KONST_20.TabIndex = 274
		Me._lblCTEMP_XX_KONST_20.Text = "Vorgabe konstante Temperatur"
		Me._lblCTEMP_XX_KONST_20.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputMIN_20.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMIN_20.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMIN_20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMIN_20.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMIN.SetIndex(_lblInputMIN_20, CType(20, Short))
		Me._lblInputMIN_20.Location = New System.Drawing.Point(328, 16)
		Me._lblInputMIN_20.Name = "_lblInputMIN_20"
		Me._lblInputMIN_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMIN_20.Size = New System.Drawing.Size(169, 24)
		Me._lblInputMIN_20.TabIndex = 273
		Me._lblInputMIN_20.Text = "Wert bei 4mA"
		Me._lblInputMIN_20.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputMINUnit_20.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMINUnit_20.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMINUnit_20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMINUnit_20.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMINUnit.SetIndex(_lblInputMINUnit_20, CType(20, Short))
		Me._lblInputMINUnit_20.Location = New System.Drawing.Point(624, 16)
		Me._lblInputMINUnit_20.Name = "_lblInputMINUnit_20"
		Me._lblInputMINUnit_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMINUnit_20.Size = New System.Drawing.Size(65, 24)
		Me._lblInputMINUnit_20.TabIndex = 272
		Me._lblInputMAX_20.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMAX_20.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMAX_20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMAX_20.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMAX.SetIndex(_lblInputMAX_20, CType(20, Short))
		Me._lblInputMAX_20.Location = New System.Drawing.Point(328, 40)
		Me._lblInputMAX_20.Name = "_lblInputMAX_20"
		Me._lblInputMAX_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMAX_20.Size = New System.Drawing.Size(169, 24)
		Me._lblInputMAX_20.TabIndex = 271
		Me._lblInputMAX_20.Text = "Wert bei 20mA"
		Me._lblInputMAX_20.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputMAXUnit_20.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMAXUnit_20.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMAXUnit_20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMAXUnit_20.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMAXUnit.SetIndex(_lblInputMAXUnit_20, CType(20, Short))
		Me._lblInputMAXUnit_20.Location = New System.Drawing.Point(624, 40)
		Me._lblInputMAXUnit_20.Name = "_lblInputMAXUnit_20"
		Me._lblInputMAXUnit_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMAXUnit_20.Size = New System.Drawing.Size(65, 24)
		Me._lblInputMAXUnit_20.TabIndex = 270
		Me._tabSwitchInputs_TabPage21.Controls.Add(_fraDefineInput_21)
		Me._tabSwitchInputs_TabPage21.Location = New System.Drawing.Point(4, 58)
		Me._tabSwitchInputs_TabPage21.Name = "_tabSwitchInputs_TabPage21"
		Me._tabSwitchInputs_TabPage21.Size = New System.Drawing.Size(745, 187)
		Me._tabSwitchInputs_TabPage21.TabIndex = 21
		Me._tabSwitchInputs_TabPage21.Text = "Tab 21"
		Me._fraDefineInput_21.BackColor = System.Drawing.SystemColors.Control
		Me._fraDefineInput_21.Controls.Add(_txtDEFAULT_BY_ERROR_21)
		Me._fraDefineInput_21.Controls.Add(_cmbInputType_21)
		Me._fraDefineInput_21.Controls.Add(_chkConstantValue_21)
		Me._fraDefineInput_21.Controls.Add(_txtTEMP_XX_KONST_21)
		Me._fraDefineInput_21.Controls.Add(_txtInputMIN_21)
		Me._fraDefineInput_21.Controls.Add(_txtInputMAX_21)
		Me._fraDefineInput_21.Controls.Add(_lblDEFAULT_BY_ERROR_21)
		Me._fraDefineInput_21.Controls.Add(_lblInputType_21)
		Me._fraDefineInput_21.Controls.Add(_lblConstantValue_21)
		Me._fraDefineInput_21.Controls.Add(_lblCTEMP_XX_KONST_21)
		Me._fraDefineInput_21.Controls.Add(_lblInputMIN_21)
		Me._fraDefineInput_21.Controls.Add(_lblInputMINUnit_21)
		Me._fraDefineInput_21.Controls.Add(_lblInputMAX_21)
		Me._fraDefineInput_21.Controls.Add(_lblInputMAXUnit_21)
		Me._fraDefineInput_21.Controls.Add(_cmdSpeedSensorConf_21)
		Me._fraDefineInput_21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraDefineInput_21.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraDefineInput.SetIndex(_fraDefineInput_21, CType(21, Short))
		Me._fraDefineInput_21.Location = New System.Drawing.Point(3, 31)
		Me._fraDefineInput_21.Name = "_fraDefineInput_21"
		Me._fraDefineInput_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraDefineInput_21.Size = New System.Drawing.Size(697, 153)
		Me._fraDefineInput_21.TabIndex = 277
		Me._fraDefineInput_21.TabStop = False
		Me._fraDefineInput_21.Text = "Eingang definieren"
		Me._txtDEFAULT_BY_ERROR_21.AcceptsReturn = True
		Me._txtDEFAULT_BY_ERROR_21.BackColor = System.Drawing.SystemColors.Window
		Me._txtDEFAULT_BY_ERROR_21.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDEFAULT_BY_ERROR_21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDEFAULT_BY_ERROR_21.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDEFAULT_BY_ERROR.SetIndex(_txtDEFAULT_BY_ERROR_21, CType(21, Short))
		Me._txtDEFAULT_BY_ERROR_21.Location = New System.Drawing.Point(184, 96)
		Me._txtDEFAULT_BY_ERROR_21.MaxLength = 0
		Me._txtDEFAULT_BY_ERROR_21.Name = "_txtDEFAULT_BY_ERROR_21"
		Me._txtDEFAULT_BY_ERROR_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtDEFAULT_BY_ERROR_21.Size = New System.Drawing.Size(113, 23)
		Me._txtDEFAULT_BY_ERROR_21.TabIndex = 462
		Me._txtDEFAULT_BY_ERROR_21.Text = "0"
		Me._cmbInputType_21.BackColor = System.Drawing.SystemColors.Window
		Me._cmbInputType_21.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmbInputType_21.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cmbInputType_21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmbInputType_21.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbInputType.SetIndex(_cmbInputType_21, CType(21, Short))
		Me._cmbInputType_21.Location = New System.Drawing.Point(184, 16)
		Me._cmbInputType_21.Name = "_cmbInputType_21"
		Me._cmbInputType_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmbInputType_21.Size = New System.Drawing.Size(193, 24)
		Me._cmbInputType_21.TabIndex = 282
		Me._chkConstantValue_21.BackColor = System.Drawing.SystemColors.Control
		Me._chkConstantValue_21.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkConstantValue_21.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkConstantValue_21.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkConstantValue.SetIndex(_chkConstantValue_21, CType(21, Short))
		Me._chkConstantValue_21.Location = New System.Drawing.Point(184, 40)
		Me._chkConstantValue_21.Name = "_chkConstantValue_21"
		Me._chkConstantValue_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkConstantValue_21.Size = New System.Drawing.Size(17, 17)
		Me._chkConstantValue_21.TabIndex = 281
		Me._chkConstantValue_21.UseVisualStyleBackColor = False
		Me._txtTEMP_XX_KONST_21.AcceptsReturn = True
		Me._txtTEMP_XX_KONST_21.BackColor = System.Drawing.SystemColors.Window
		Me._txtTEMP_XX_KONST_21.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtTEMP_XX_KONST_21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtTEMP_XX_KONST_21.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTEMP_XX_KONST.SetIndex(_txtTEMP_XX_KONST_21, CType(21, Short))
		Me._txtTEMP_XX_KONST_21.Location = New System.Drawing.Point(184, 64)
		Me._txtTEMP_XX_KONST_21.MaxLength = 0
		Me._txtTEMP_XX_KONST_21.Name = "_txtTEMP_XX_KONST_21"
		Me._txtTEMP_XX_KONST_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtTEMP_XX_KONST_21.Size = New System.Drawing.Size(113, 23)
		Me._txtTEMP_XX_KONST_21.TabIndex = 280
		Me._txtTEMP_XX_KONST_21.Text = "20"
		Me._txtInputMIN_21.AcceptsReturn = True
		Me._txtInputMIN_21.BackColor = System.Drawing.SystemColors.Window
		Me._txtInputMIN_21.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtInputMIN_21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtInputMIN_21.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtInputMIN.SetIndex(_txtInputMIN_21, CType(21, Short))
		Me._txtInputMIN_21.Location = New System.Drawing.Point(504, 16)
		Me._txtInputMIN_21.MaxLength = 0
		Me._txtInputMIN_21.Name = "_txtInputMIN_21"
		Me._txtInputMIN_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtInputMIN_21.Size = New System.Drawing.Size(113, 23)
		Me._txtInputMIN_21.TabIndex = 279
		Me._txtInputMIN_21.Text = "0"
		Me._txtInputMAX_21.AcceptsReturn = True
		Me._txtInputMAX_21.BackColor = System.Drawing.SystemColors.Window
		Me._txtInputMAX_21.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtInputMAX_21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtInputMAX_21.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtInputMAX.SetIndex(_txtInputMAX_21, CType(21, Short))
		Me._txtInputMAX_21.Location = New System.Drawing.Point(504, 40)
		Me._txtInputMAX_21.MaxLength = 0
		Me._txtInputMAX_21.Name = "_txtInputMAX_21"
		Me._txtInputMAX_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtInputMAX_21.Size = New System.Drawing.Size(113, 23)
		Me._txtInputMAX_21.TabIndex = 278
		Me._txtInputMAX_21.Text = "10"
		Me._lblDEFAULT_BY_ERROR_21.BackColor = System.Drawing.SystemColors.Control
		Me._lblDEFAULT_BY_ERROR_21.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDEFAULT_BY_ERROR_21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDEFAULT_BY_ERROR_21.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDEFAULT_BY_ERROR.SetIndex(_lblDEFAULT_BY_ERROR_21, CType(21, Short))
		Me._lblDEFAULT_BY_ERROR_21.Location = New System.Drawing.Point(8, 96)
		Me._lblDEFAULT_BY_ERROR_21.Name = "_lblDEFAULT_BY_ERROR_21"
		Me._lblDEFAULT_BY_ERROR_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDEFAULT_BY_ERROR_21.Size = New System.Drawing.Size(169, 24)
		Me._lblDEFAULT_BY_ERROR_21.TabIndex = 463
		Me._lblDEFAULT_BY_ERROR_21.Text = "Fehlerwert"
		Me._lblDEFAULT_BY_ERROR_21.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputType_21.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputType_21.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputType_21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputType_21.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputType.SetIndex(_lblInputType_21, CType(21, Short))
		Me._lblInputType_21.Location = New System.Drawing.Point(8, 19)
		Me._lblInputType_21.Name = "_lblInputType_21"
		Me._lblInputType_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputType_21.Size = New System.Drawing.Size(169, 20)
		Me._lblInputType_21.TabIndex = 289
		Me._lblInputType_21.Text = "Eingangstyp"
		Me._lblInputType_21.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblConstantValue_21.BackColor = System.Drawing.SystemColors.Control
		Me._lblConstantValue_21.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblConstantValue_21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblConstantValue_21.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblConstantValue.SetIndex(_lblConstantValue_21, CType(21, Short))
		Me._lblConstantValue_21.Location = New System.Drawing.Point(8, 40)
		Me._lblConstantValue_21.Name = "_lblConstantValue_21"
		Me._lblConstantValue_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblConstantValue_21.Size = New System.Drawing.Size(169, 25)
		Me._lblConstantValue_21.TabIndex = 288
		Me._lblConstantValue_21.Text = "Konstantwert Ja/Nein"
		Me._lblConstantValue_21.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblCTEMP_XX_KONST_21.BackColor = System.Drawing.SystemColors.Control
		Me._lblCTEMP_XX_KONST_21.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblCTEMP_XX_KONST_21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblCTEMP_XX_KONST_21.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblCTEMP_XX_KONST.SetIndex(_lblCTEMP_XX_KONST_21, CType(21, Short))
		Me._lblCTEMP_XX_KONST_21.Location = New System.Drawing.Point(8, 64)
		Me._lblCTEMP_XX_KONST_21.Name = "_lblCTEMP_XX_KONST_21"
		Me._lblCTEMP_XX_KONST_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblCTEMP_XX_KONST_21.Size = New System.Drawing.Size(169, 25)
		Me._lblCTEMP_XX_KONST_21.TabIndex = 287
		Me._lblCTEMP_XX_KONST_21.Text = "Vorgabe konstante Temperatur"
		Me._lblCTEMP_XX_KONST_21.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputMIN_21.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMIN_21.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMIN_21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMIN_21.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMIN.SetIndex(_lblInputMIN_21, CType(21, Short))
		Me._lblInputMIN_21.Location = New System.Drawing.Point(328, 16)
		Me._lblInputMIN_21.Name = "_lblInputMIN_21"
		Me._lblInputMIN_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMIN_21.Size = New System.Drawing.Size(169, 24)
		Me._lblInputMIN_21.TabIndex = 286
		Me._lblInputMIN_21.Text = "Wert bei 4mA"
		Me._lblInputMIN_21.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputMINUnit_21.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMINUnit_21.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMINUnit_21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMINUnit_21.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMINUnit.SetIndex(_lblInputMINUnit_21, CType(21, Short))
		Me._lblInputMINUnit_21.Location = New System.Drawing.Point(624, 16)
		Me._lblInputMINUnit_21.Name = "_lblInputMINUnit_21"
		Me._lblInputMINUnit_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMINUnit_21.Size = New System.Drawing.Size(65, 24)
		Me._lblInputMINUnit_21.TabIndex = 285
		Me._lblInputMAX_21.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMAX_21.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMAX_21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMAX_21.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMAX.SetIndex(_lblInputMAX_21, CType(21, Short))
		Me._lblInputMAX_21.Location = New System.Drawing.Point(328, 40)
		Me._lblInputMAX_21.Name = "_lblInputMAX_21"
		Me._lblInputMAX_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMAX_21.Size = New System.Drawing.Size(169, 24)
		Me._lblInputMAX_21.TabIndex = 284
		Me._lblInputMAX_21.Text = "Wert bei 20mA"
		Me._lblInputMAX_21.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputMAXUnit_21.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMAXUnit_21.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMAXUnit_21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMAXUnit_21.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMAXUnit.SetIndex(_lblInputMAXUnit_21, CType(21, Short))
		Me._lblInputMAXUnit_21.Location = New System.Drawing.Point(624, 40)
		Me._lblInputMAXUnit_21.Name = "_lblInputMAXUnit_21"
		Me._lblInputMAXUnit_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMAXUnit_21.Size = New System.Drawing.Size(65, 24)
		Me._lblInputMAXUnit_21.TabIndex = 283
		Me._tabSwitchInputs_TabPage22.Controls.Add(_fraDefineInput_22)
		Me._tabSwitchInputs_TabPage22.Location = New System.Drawing.Point(4, 58)
		Me._tabSwitchInputs_TabPage22.Name = "_tabSwitchInputs_TabPage22"
		Me._tabSwitchInputs_TabPage22.Size = New System.Drawing.Size(745, 187)
		Me._tabSwitchInputs_TabPage22.TabIndex = 22
		Me._tabSwitchInputs_TabPage22.Text = "Tab 22"
		Me._fraDefineInput_22.BackColor = System.Drawing.SystemColors.Control
		Me._fraDefineInput_22.Controls.Add(_txtDEFAULT_BY_ERROR_22)
		Me._fraDefineInput_22.Controls.Add(_cmbInputType_22)
		Me._fraDefineInput_22.Controls.Add(_chkConstantValue_22)
		Me._fraDefineInput_22.Controls.Add(_txtTEMP_XX_KONST_22)
		Me._fraDefineInput_22.Controls.Add(_txtInputMIN_22)
		Me._fraDefineInput_22.Controls.Add(_txtInputMAX_22)
		Me._fraDefineInput_22.Controls.Add(_lblDEFAULT_BY_ERROR_22)
		Me._fraDefineInput_22.Controls.Add(_lblInputType_22)
		Me._fraDefineInput_22.Controls.Add(_lblConstantValue_22)
		Me._fraDefineInput_22.Controls.Add(_lblCTEMP_XX_KONST_22)
		Me._fraDefineInput_22.Controls.Add(_lblInputMIN_22)
		Me._fraDefineInput_22.Controls.Add(_lblInputMINUnit_22)
		Me._fraDefineInput_22.Controls.Add(_lblInputMAX_22)
		Me._fraDefineInput_22.Controls.Add(_lblInputMAXUnit_22)
		Me._fraDefineInput_22.Controls.Add(_cmdSpeedSensorConf_22)
		Me._fraDefineInput_22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraDefineInput_22.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraDefineInput.SetIndex(_fraDefineInput_22, CType(22, Short))
		Me._fraDefineInput_22.Location = New System.Drawing.Point(3, 31)
		Me._fraDefineInput_22.Name = "_fraDefineInput_22"
		Me._fraDefineInput_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraDefineInput_22.Size = New System.Drawing.Size(697, 153)
		Me._fraDefineInput_22.TabIndex = 290
		Me._fraDefineInput_22.TabStop = False
		Me._fraDefineInput_22.Text = "Eingang definieren"
		Me._txtDEFAULT_BY_ERROR_22.AcceptsReturn = True
		Me._txtDEFAULT_BY_ERROR_22.BackColor = System.Drawing.SystemColors.Window
		Me._txtDEFAULT_BY_ERROR_22.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDEFAULT_BY_ERROR_22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDEFAULT_BY_ERROR_22.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDEFAULT_BY_ERROR.SetIndex(_txtDEFAULT_BY_ERROR_22, CType(22, Short))
		Me._txtDEFAULT_BY_ERROR_22.Location = New System.Drawing.Point(184, 96)
		Me._txtDEFAULT_BY_ERROR_22.MaxLength = 0
		Me._txtDEFAULT_BY_ERROR_22.Name = "_txtDEFAULT_BY_ERROR_22"
		Me._txtDEFAULT_BY_ERROR_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtDEFAULT_BY_ERROR_22.Size = New System.Drawing.Size(113, 23)
		Me._txtDEFAULT_BY_ERROR_22.TabIndex = 464
		Me._txtDEFAULT_BY_ERROR_22.Text = "0"
		Me._cmbInputType_22.BackColor = System.Drawing.SystemColors.Window
		Me._cmbInputType_22.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmbInputType_22.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cmbInputType_22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmbInputType_22.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbInputType.SetIndex(_cmbInputType_22, CType(22, Short))
		Me._cmbInputType_22.Location = New System.Drawing.Point(184, 16)
		Me._cmbInputType_22.Name = "_cmbInputType_22"
		Me._cmbInputType_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmbInputType_22.Size = New System.Drawing.Size(193, 24)
		Me._cmbInputType_22.TabIndex = 295
		Me._chkConstantValue_22.BackColor = System.Drawing.SystemColors.Control
		Me._chkConstantValue_22.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkConstantValue_22.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkConstantValue_22.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkConstantValue.SetIndex(_chkConstantValue_22, CType(22, Short))
		Me._chkConstantValue_22.Location = New System.Drawing.Point(184, 40)
		Me._chkConstantValue_22.Name = "_chkConstantValue_22"
		Me._chkConstantValue_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkConstantValue_22.Size = New System.Drawing.Size(17, 17)
		Me._chkConstantValue_22.TabIndex = 294
		Me._chkConstantValue_22.UseVisualStyleBackColor = False
		Me._txtTEMP_XX_KONST_22.AcceptsReturn = True
		Me._txtTEMP_XX_KONST_22.BackColor = System.Drawing.SystemColors.Window
		Me._txtTEMP_XX_KONST_22.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtTEMP_XX_KONST_22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtTEMP_XX_KONST_22.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTEMP_XX_KONST.SetIndex(_txtTEMP_XX_KONST_22, CType(22, Short))
		Me._txtTEMP_XX_KONST_22.Location = New System.Drawing.Point(184, 64)
		Me._txtTEMP_XX_KONST_22.MaxLength = 0
		Me._txtTEMP_XX_KONST_22.Name = "_txtTEMP_XX_KONST_22"
		Me._txtTEMP_XX_KONST_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtTEMP_XX_KONST_22.Size = New System.Drawing.Size(113, 23)
		Me._txtTEMP_XX_KONST_22.TabIndex = 293
		Me._txtTEMP_XX_KONST_22.Text = "20"
		Me._txtInputMIN_22.AcceptsReturn = True
		Me._txtInputMIN_22.BackColor = System.Drawing.SystemColors.Window
		Me._txtInputMIN_22.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtInputMIN_22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtInputMIN_22.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtInputMIN.SetIndex(_txtInputMIN_22, CType(22, Short))
		Me._txtInputMIN_22.Location = New System.Drawing.Point(504, 16)
		Me._txtInputMIN_22.MaxLength = 0
		Me._txtInputMIN_22.Name = "_txtInputMIN_22"
		Me._txtInputMIN_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtInputMIN_22.Size = New System.Drawing.Size(113, 23)
		Me._txtInputMIN_22.TabIndex = 292
		Me._txtInputMIN_22.Text = "0"
		Me._txtInputMAX_22.AcceptsReturn = True
		Me._txtInputMAX_22.BackColor = System.Drawing.SystemColors.Window
		Me._txtInputMAX_22.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtInputMAX_22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtInputMAX_22.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtInputMAX.SetIndex(_txtInputMAX_22, CType(22, Short))
		Me._txtInputMAX_22.Location = New System.Drawing.Point(504, 40)
		Me._txtInputMAX_22.MaxLength = 0
		Me._txtInputMAX_22.Name = "_txtInputMAX_22"
		Me._txtInputMAX_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtInputMAX_22.Size = New System.Drawing.Size(113, 23)
		Me._txtInputMAX_22.TabIndex = 291
		Me._txtInputMAX_22.Text = "10"
		Me._lblDEFAULT_BY_ERROR_22.BackColor = System.Drawing.SystemColors.Control
		Me._lblDEFAULT_BY_ERROR_22.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDEFAULT_BY_ERROR_22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDEFAULT_BY_ERROR_22.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDEFAULT_BY_ERROR.SetIndex(_lblDEFAULT_BY_ERROR_22, CType(22, Short))
		Me._lblDEFAULT_BY_ERROR_22.Location = New System.Drawing.Point(8, 96)
		Me._lblDEFAULT_BY_ERROR_22.Name = "_lblDEFAULT_BY_ERROR_22"
		Me._lblDEFAULT_BY_ERROR_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDEFAULT_BY_ERROR_22.Size = New System.Drawing.Size(169, 24)
		Me._lblDEFAULT_BY_ERROR_22.TabIndex = 465
		Me._lblDEFAULT_BY_ERROR_22.Text = "Fehlerwert"
		Me._lblDEFAULT_BY_ERROR_22.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputType_22.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputType_22.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputType_22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputType_22.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputType.SetIndex(_lblInputType_22, CType(22, Short))
		Me._lblInputType_22.Location = New System.Drawing.Point(8, 19)
		Me._lblInputType_22.Name = "_lblInputType_22"
		Me._lblInputType_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputType_22.Size = New System.Drawing.Size(169, 20)
		Me._lblInputType_22.TabIndex = 302
		Me._lblInputType_22.Text = "Eingangstyp"
		Me._lblInputType_22.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblConstantValue_22.BackColor = System.Drawing.SystemColors.Control
		Me._lblConstantValue_22.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblConstantValue_22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblConstantValue_22.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblConstantValue.SetIndex(_lblConstantValue_22, CType(22, Short))
		Me._lblConstantValue_22.Location = New System.Drawing.Point(8, 40)
		Me._lblConstantValue_22.Name = "_lblConstantValue_22"
		Me._lblConstantValue_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblConstantValue_22.Size = New System.Drawing.Size(169, 25)
		Me._lblConstantValue_22.TabIndex = 301
		Me._lblConstantValue_22.Text = "Konstantwert Ja/Nein"
		Me._lblConstantValue_22.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblCTEMP_XX_KONST_22.BackColor = System.Drawing.SystemColors.Control
		Me._lblCTEMP_XX_KONST_22.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblCTEMP_XX_KONST_22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblCTEMP_XX_KONST_22.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblCTEMP_XX_KONST.SetIndex(_lblCTEMP_XX_KONST_22, CType(22, Short))
		Me._lblCTEMP_XX_KONST_22.Location = New System.Drawing.Point(8, 64)
		Me._lblCTEMP_XX_KONST_22.Name = "_lblCTEMP_XX_KONST_22"
		Me._lblCTEMP_XX_KONST_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblCTEMP_XX_KONST_22.Size = New System.Drawing.Size(169, 25)
		Me._lblCTEMP_XX_KONST_22.TabIndex = 300
		Me._lblCTEMP_XX_KONST_22.Text = "Vorgabe konstante Temperatur"
		Me._lblCTEMP_XX_KONST_22.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputMIN_22.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMIN_22.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMIN_22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMIN_22.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMIN.SetIndex(_lblInputMIN_22, CType(22, Short))
		Me._lblInputMIN_22.Location = New System.Drawing.Point(328, 16)
		Me._lblInputMIN_22.Name = "_lblInputMIN_22"
		Me._lblInputMIN_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMIN_22.Size = New System.Drawing.Size(169, 24)
		Me._lblInputMIN_22.TabIndex = 299
		Me._lblInputMIN_22.Text = "Wert bei 4mA"
		Me._lblInputMIN_22.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputMINUnit_22.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMINUnit_22.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMINUnit_22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMINUnit_22.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMINUnit.SetIndex(_lblInputMINUnit_22, CType(22, Short))
		Me._lblInputMINUnit_22.Location = New System.Drawing.Point(624, 16)
		Me._lblInputMINUnit_22.Name = "_lblInputMINUnit_22"
		Me._lblInputMINUnit_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMINUnit_22.Size = New System.Drawing.Size(65, 24)
		Me._lblInputMINUnit_22.TabIndex = 298
		Me._lblInputMAX_22.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMAX_22.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMAX_22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMAX_22.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMAX.SetIndex(_lblInputMAX_22, CType(22, Short))
		Me._lblInputMAX_22.Location = New System.Drawing.Point(328, 40)
		Me._lblInputMAX_22.Name = "_lblInputMAX_22"
		Me._lblInputMAX_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMAX_22.Size = New System.Drawing.Size(169, 24)
		Me._lblInputMAX_22.TabIndex = 297
		Me._lblInputMAX_22.Text = "Wert bei 20mA"
		Me._lblInputMAX_22.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputMAXUnit_22.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMAXUnit_22.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMAXUnit_22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMAXUnit_22.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMAXUnit.SetIndex(_lblInputMAXUnit_22, CType(22, Short))
		Me._lblInputMAXUnit_22.Location = New System.Drawing.Point(624, 40)
		Me._lblInputMAXUnit_22.Name = "_lblInputMAXUnit_22"
		Me._lblInputMAXUnit_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMAXUnit_22.Size = New System.Drawing.Size(65, 24)
		Me._lblInputMAXUnit_22.TabIndex = 296
		Me._tabSwitchInputs_TabPage23.Controls.Add(_fraDefineInput_23)
		Me._tabSwitchInputs_TabPage23.Location = New System.Drawing.Point(4, 58)
		Me._tabSwitchInputs_TabPage23.Name = "_tabSwitchInputs_TabPage23"
		Me._tabSwitchInputs_TabPage23.Size = New System.Drawing.Size(745, 187)
		Me._tabSwitchInputs_TabPage23.TabIndex = 23
		Me._tabSwitchInputs_TabPage23.Text = "Tab 23"
		Me._fraDefineInput_23.BackColor = System.Drawing.SystemColors.Control
		Me._fraDefineInput_23.Controls.Add(_txtDEFAULT_BY_ERROR_23)
		Me._fraDefineInput_23.Controls.Add(_cmbInputType_23)
		Me._fraDefineInput_23.Controls.Add(_chkConstantValue_23)
		Me._fraDefineInput_23.Controls.Add(_txtTEMP_XX_KONST_23)
		Me._fraDefineInput_23.Controls.Add(_txtInputMIN_23)
		Me._fraDefineInput_23.Controls.Add(_txtInputMAX_23)
		Me._fraDefineInput_23.Controls.Add(_lblDEFAULT_BY_ERROR_23)
		Me._fraDefineInput_23.Controls.Add(_lblInputType_23)
		Me._fraDefineInput_23.Controls.Add(_lblConstantValue_23)
		Me._fraDefineInput_23.Controls.Add(_lblCTEMP_XX_KONST_23)
		Me._fraDefineInput_23.Controls.Add(_lblInputMIN_23)
		Me._fraDefineInput_23.Controls.Add(_lblInputMINUnit_23)
		Me._fraDefineInput_23.Controls.Add(_lblInputMAX_23)
		Me._fraDefineInput_23.Controls.Add(_lblInputMAXUnit_23)
		Me._fraDefineInput_23.Controls.Add(_cmdSpeedSensorConf_23)
		Me._fraDefineInput_23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraDefineInput_23.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraDefineInput.SetIndex(_fraDefineInput_23, CType(23, Short))
		Me._fraDefineInput_23.Location = New System.Drawing.Point(3, 31)
		Me._fraDefineInput_23.Name = "_fraDefineInput_23"
		Me._fraDefineInput_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraDefineInput_23.Size = New System.Drawing.Size(697, 153)
		Me._fraDefineInput_23.TabIndex = 303
		Me._fraDefineInput_23.TabStop = False
		Me._fraDefineInput_23.Text = "Eingang definieren"
		Me._txtDEFAULT_BY_ERROR_23.AcceptsReturn = True
		Me._txtDEFAULT_BY_ERROR_23.BackColor = System.Drawing.SystemColors.Window
		Me._txtDEFAULT_BY_ERROR_23.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDEFAULT_BY_ERROR_23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDEFAULT_BY_ERROR_23.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDEFAULT_BY_ERROR.SetIndex(_txtDEFAULT_BY_ERROR_23, CType(23, Short))
		Me._txtDEFAULT_BY_ERROR_23.Location = New System.Drawing.Point(184, 96)
		Me._txtDEFAULT_BY_ERROR_23.MaxLength = 0
		Me._txtDEFAULT_BY_ERROR_23.Name = "_txtDEFAULT_BY_ERROR_23"
		Me._txtDEFAULT_BY_ERROR_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtDEFAULT_BY_ERROR_23.Size = New System.Drawing.Size(113, 23)
		Me._txtDEFAULT_BY_ERROR_23.TabIndex = 466
		Me._txtDEFAULT_BY_ERROR_23.Text = "0"
		Me._cmbInputType_23.BackColor = System.Drawing.SystemColors.Window
		Me._cmbInputType_23.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmbInputType_23.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cmbInputType_23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmbInputType_23.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbInputType.SetIndex(_cmbInputType_23, CType(23, Short))
		Me._cmbInputType_23.Location = New System.Drawing.Point(184, 16)
		Me._cmbInputType_23.Name = "_cmbInputType_23"
		Me._cmbInputType_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmbInputType_23.Size = New System.Drawing.Size(192, 24)
		Me._cmbInputType_23.TabIndex = 308
		Me._chkConstantValue_23.BackColor = System.Drawing.SystemColors.Control
		Me._chkConstantValue_23.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkConstantValue_23.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkConstantValue_23.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkConstantValue.SetIndex(_chkConstantValue_23, CType(23, Short))
		Me._chkConstantValue_23.Location = New System.Drawing.Point(184, 40)
		Me._chkConstantValue_23.Name = "_chkConstantValue_23"
		Me._chkConstantValue_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkConstantValue_23.Size = New System.Drawing.Size(17, 17)
		Me._chkConstantValue_23.TabIndex = 307
		Me._chkConstantValue_23.UseVisualStyleBackColor = False
		Me._txtTEMP_XX_KONST_23.AcceptsReturn = True
		Me._txtTEMP_XX_KONST_23.BackColor = System.Drawing.SystemColors.Window
		Me._txtTEMP_XX_KONST_23.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtTEMP_XX_KONST_23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtTEMP_XX_KONST_23.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTEMP_XX_KONST.SetIndex(_txtTEMP_XX_KONST_23, CType(23, Short))
		Me._txtTEMP_XX_KONST_23.Location = New System.Drawing.Point(184, 64)
		Me._txtTEMP_XX_KONST_23.MaxLength = 0
		Me._txtTEMP_XX_KONST_23.Name = "_txtTEMP_XX_KONST_23"
		Me._txtTEMP_XX_KONST_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtTEMP_XX_KONST_23.Size = New System.Drawing.Size(113, 23)
		Me._txtTEMP_XX_KONST_23.TabIndex = 306
		Me._txtTEMP_XX_KONST_23.Text = "20"
		Me._txtInputMIN_23.AcceptsReturn = True
		Me._txtInputMIN_23.BackColor = System.Drawing.SystemColors.Window
		Me._txtInputMIN_23.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtInputMIN_23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtInputMIN_23.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtInputMIN.SetIndex(_txtInputMIN_23, CType(23, Short))
		Me._txtInputMIN_23.Location = New System.Drawing.Point(504, 16)
		Me._txtInputMIN_23.MaxLength = 0
		Me._txtInputMIN_23.Name = "_txtInputMIN_23"
		Me._txtInputMIN_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtInputMIN_23.Size = New System.Drawing.Size(113, 23)
		Me._txtInputMIN_23.TabIndex = 305
		Me._txtInputMIN_23.Text = "0"
		Me._txtInputMAX_23.AcceptsReturn = True
		Me._txtInputMAX_23.BackColor = System.Drawing.SystemColors.Window
		Me._txtInputMAX_23.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtInputMAX_23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtInputMAX_23.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtInputMAX.SetIndex(_txtInputMAX_23, CType(23, Short))
		Me._txtInputMAX_23.Location = New System.Drawing.Point(504, 40)
		Me._txtInputMAX_23.MaxLength = 0
		Me._txtInputMAX_23.Name = "_txtInputMAX_23"
		Me._txtInputMAX_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtInputMAX_23.Size = New System.Drawing.Size(113, 23)
		Me._txtInputMAX_23.TabIndex = 304
		Me._txtInputMAX_23.Text = "10"
		Me._lblDEFAULT_BY_ERROR_23.BackColor = System.Drawing.SystemColors.Control
		Me._lblDEFAULT_BY_ERROR_23.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDEFAULT_BY_ERROR_23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDEFAULT_BY_ERROR_23.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDEFAULT_BY_ERROR.SetIndex(_lblDEFAULT_BY_ERROR_23, CType(23, Short))
		Me._lblDEFAULT_BY_ERROR_23.Location = New System.Drawing.Point(8, 96)
		Me._lblDEFAULT_BY_ERROR_23.Name = "_lblDEFAULT_BY_ERROR_23"
		Me._lblDEFAULT_BY_ERROR_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDEFAULT_BY_ERROR_23.Size = New System.Drawing.Size(169, 24)
		Me._lblDEFAULT_BY_ERROR_23.TabIndex = 467
		Me._lblDEFAULT_BY_ERROR_23.Text = "Fehlerwert"
		Me._lblDEFAULT_BY_ERROR_23.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputType_23.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputType_23.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputType_23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputType_23.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputType.SetIndex(_lblInputType_23, CType(23, Short))
		Me._lblInputType_23.Location = New System.Drawing.Point(8, 19)
		Me._lblInputType_23.Name = "_lblInputType_23"
		Me._lblInputType_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputType_23.Size = New System.Drawing.Size(169, 20)
		Me._lblInputType_23.TabIndex = 315
		Me._lblInputType_23.Text = "Eingangstyp"
		Me._lblInputType_23.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblConstantValue_23.BackColor = System.Drawing.SystemColors.Control
		Me._lblConstantValue_23.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblConstantValue_23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblConstantValue_23.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblConstantValue.SetIndex(_lblConstantValue_23, CType(23, Short))
		Me._lblConstantValue_23.Location = New System.Drawing.Point(8, 40)
		Me._lblConstantValue_23.Name = "_lblConstantValue_23"
		Me._lblConstantValue_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblConstantValue_23.Size = New System.Drawing.Size(169, 25)
		Me._lblConstantValue_23.TabIndex = 314
		Me._lblConstantValue_23.Text = "Konstantwert Ja/Nein"
		Me._lblConstantValue_23.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblCTEMP_XX_KONST_23.BackColor = System.Drawing.SystemColors.Control
		Me._lblCTEMP_XX_KONST_23.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblCTEMP_XX_KONST_23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblCTEMP_XX_KONST_23.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblCTEMP_XX_KONST.SetIndex(_lblCTEMP_XX_KONST_23, CType(23, Short))
		Me._lblCTEMP_XX_KONST_23.Location = New System.Drawing.Point(8, 64)
		Me._lblCTEMP_XX_KONST_23.Name = "_lblCTEMP_XX_KONST_23"
		Me._lblCTEMP_XX_KONST_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblCTEMP_XX_KONST_23.Size = New System.Drawing.Size(169, 25)
		Me._lblCTEMP_XX_KONST_23.TabIndex = 313
	End Sub
#End Region 
End Class
