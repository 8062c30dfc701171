Partial Class frmInputIOConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
		Me._lblInputMIN_1.Location = New System.Drawing.Point(328, 16)
		Me._lblInputMIN_1.Name = "_lblInputMIN_1"
		Me._lblInputMIN_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMIN_1.Size = New System.Drawing.Size(169, 24)
		Me._lblInputMIN_1.TabIndex = 26
		Me._lblInputMIN_1.Text = "Wert bei 4mA"
		Me._lblInputMIN_1.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputMINUnit_1.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMINUnit_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMINUnit_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMINUnit_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMINUnit.SetIndex(_lblInputMINUnit_1, CType(1, Short))
		Me._lblInputMINUnit_1.Location = New System.Drawing.Point(624, 16)
		Me._lblInputMINUnit_1.Name = "_lblInputMINUnit_1"
		Me._lblInputMINUnit_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMINUnit_1.Size = New System.Drawing.Size(65, 24)
		Me._lblInputMINUnit_1.TabIndex = 25
		Me._lblInputMAX_1.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMAX_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMAX_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMAX_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMAX.SetIndex(_lblInputMAX_1, CType(1, Short))
		Me._lblInputMAX_1.Location = New System.Drawing.Point(328, 40)
		Me._lblInputMAX_1.Name = "_lblInputMAX_1"
		Me._lblInputMAX_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMAX_1.Size = New System.Drawing.Size(169, 24)
		Me._lblInputMAX_1.TabIndex = 24
		Me._lblInputMAX_1.Text = "Wert bei 20mA"
		Me._lblInputMAX_1.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputMAXUnit_1.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMAXUnit_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMAXUnit_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMAXUnit_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMAXUnit.SetIndex(_lblInputMAXUnit_1, CType(1, Short))
		Me._lblInputMAXUnit_1.Location = New System.Drawing.Point(624, 40)
		Me._lblInputMAXUnit_1.Name = "_lblInputMAXUnit_1"
		Me._lblInputMAXUnit_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMAXUnit_1.Size = New System.Drawing.Size(65, 24)
		Me._lblInputMAXUnit_1.TabIndex = 23
		Me._tabSwitchInputs_TabPage2.Controls.Add(Me._fraDefineInput_2)
		Me._tabSwitchInputs_TabPage2.Location = New System.Drawing.Point(4, 58)
		Me._tabSwitchInputs_TabPage2.Name = "_tabSwitchInputs_TabPage2"
		Me._tabSwitchInputs_TabPage2.Size = New System.Drawing.Size(745, 187)
		Me._tabSwitchInputs_TabPage2.TabIndex = 2
		Me._tabSwitchInputs_TabPage2.Text = "Tab 2"
		Me._fraDefineInput_2.BackColor = System.Drawing.SystemColors.Control
		Me._fraDefineInput_2.Controls.Add(Me._txtDEFAULT_BY_ERROR_2)
		Me._fraDefineInput_2.Controls.Add(Me._cmbInputType_2)
		Me._fraDefineInput_2.Controls.Add(Me._chkConstantValue_2)
		Me._fraDefineInput_2.Controls.Add(Me._txtTEMP_XX_KONST_2)
		Me._fraDefineInput_2.Controls.Add(Me._txtInputMIN_2)
		Me._fraDefineInput_2.Controls.Add(Me._txtInputMAX_2)
		Me._fraDefineInput_2.Controls.Add(Me._lblDEFAULT_BY_ERROR_2)
		Me._fraDefineInput_2.Controls.Add(Me._lblInputType_2)
		Me._fraDefineInput_2.Controls.Add(Me._lblConstantValue_2)
		Me._fraDefineInput_2.Controls.Add(Me._lblCTEMP_XX_KONST_2)
		Me._fraDefineInput_2.Controls.Add(Me._lblInputMIN_2)
		Me._fraDefineInput_2.Controls.Add(Me._lblInputMINUnit_2)
		Me._fraDefineInput_2.Controls.Add(Me._lblInputMAX_2)
		Me._fraDefineInput_2.Controls.Add(Me._lblInputMAXUnit_2)
		Me._fraDefineInput_2.Controls.Add(Me._cmdSpeedSensorConf_2)
		Me._fraDefineInput_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraDefineInput_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraDefineInput.SetIndex(_fraDefineInput_2, CType(2, Short))
		Me._fraDefineInput_2.Location = New System.Drawing.Point(16, 22)
		Me._fraDefineInput_2.Name = "_fraDefineInput_2"
		Me._fraDefineInput_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraDefineInput_2.Size = New System.Drawing.Size(697, 153)
		Me._fraDefineInput_2.TabIndex = 30
		Me._fraDefineInput_2.TabStop = False
		Me._fraDefineInput_2.Text = "Eingang definieren"
		Me._txtDEFAULT_BY_ERROR_2.AcceptsReturn = True
		Me._txtDEFAULT_BY_ERROR_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtDEFAULT_BY_ERROR_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDEFAULT_BY_ERROR_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDEFAULT_BY_ERROR_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDEFAULT_BY_ERROR.SetIndex(_txtDEFAULT_BY_ERROR_2, CType(2, Short))
		Me._txtDEFAULT_BY_ERROR_2.Location = New System.Drawing.Point(184, 96)
		Me._txtDEFAULT_BY_ERROR_2.MaxLength = 0
		Me._txtDEFAULT_BY_ERROR_2.Name = "_txtDEFAULT_BY_ERROR_2"
		Me._txtDEFAULT_BY_ERROR_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtDEFAULT_BY_ERROR_2.Size = New System.Drawing.Size(113, 23)
		Me._txtDEFAULT_BY_ERROR_2.TabIndex = 424
		Me._txtDEFAULT_BY_ERROR_2.Text = "0"
		Me._cmbInputType_2.BackColor = System.Drawing.SystemColors.Window
		Me._cmbInputType_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmbInputType_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cmbInputType_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmbInputType_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbInputType.SetIndex(_cmbInputType_2, CType(2, Short))
		Me._cmbInputType_2.Location = New System.Drawing.Point(184, 16)
		Me._cmbInputType_2.Name = "_cmbInputType_2"
		Me._cmbInputType_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmbInputType_2.Size = New System.Drawing.Size(192, 24)
		Me._cmbInputType_2.TabIndex = 35
		Me._chkConstantValue_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkConstantValue_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkConstantValue_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkConstantValue_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkConstantValue.SetIndex(_chkConstantValue_2, CType(2, Short))
		Me._chkConstantValue_2.Location = New System.Drawing.Point(184, 40)
		Me._chkConstantValue_2.Name = "_chkConstantValue_2"
		Me._chkConstantValue_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkConstantValue_2.Size = New System.Drawing.Size(17, 17)
		Me._chkConstantValue_2.TabIndex = 34
		Me._chkConstantValue_2.UseVisualStyleBackColor = False
		Me._txtTEMP_XX_KONST_2.AcceptsReturn = True
		Me._txtTEMP_XX_KONST_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtTEMP_XX_KONST_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtTEMP_XX_KONST_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtTEMP_XX_KONST_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTEMP_XX_KONST.SetIndex(_txtTEMP_XX_KONST_2, CType(2, Short))
		Me._txtTEMP_XX_KONST_2.Location = New System.Drawing.Point(184, 64)
		Me._txtTEMP_XX_KONST_2.MaxLength = 0
		Me._txtTEMP_XX_KONST_2.Name = "_txtTEMP_XX_KONST_2"
		Me._txtTEMP_XX_KONST_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtTEMP_XX_KONST_2.Size = New System.Drawing.Size(113, 23)
		Me._txtTEMP_XX_KONST_2.TabIndex = 33
		Me._txtTEMP_XX_KONST_2.Text = "20"
		Me._txtTEMP_XX_KONST_2.Visible = False
		Me._txtInputMIN_2.AcceptsReturn = True
		Me._txtInputMIN_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtInputMIN_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtInputMIN_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtInputMIN_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtInputMIN.SetIndex(_txtInputMIN_2, CType(2, Short))
		Me._txtInputMIN_2.Location = New System.Drawing.Point(504, 16)
		Me._txtInputMIN_2.MaxLength = 0
		Me._txtInputMIN_2.Name = "_txtInputMIN_2"
		Me._txtInputMIN_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtInputMIN_2.Size = New System.Drawing.Size(113, 23)
		Me._txtInputMIN_2.TabIndex = 32
		Me._txtInputMIN_2.Text = "0"
		Me._txtInputMAX_2.AcceptsReturn = True
		Me._txtInputMAX_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtInputMAX_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtInputMAX_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtInputMAX_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtInputMAX.SetIndex(_txtInputMAX_2, CType(2, Short))
		Me._txtInputMAX_2.Location = New System.Drawing.Point(504, 40)
		Me._txtInputMAX_2.MaxLength = 0
		Me._txtInputMAX_2.Name = "_txtInputMAX_2"
		Me._txtInputMAX_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtInputMAX_2.Size = New System.Drawing.Size(113, 23)
		Me._txtInputMAX_2.TabIndex = 31
		Me._txtInputMAX_2.Text = "10"
		Me._lblDEFAULT_BY_ERROR_2.BackColor = System.Drawing.SystemColors.Control
		Me._lblDEFAULT_BY_ERROR_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDEFAULT_BY_ERROR_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDEFAULT_BY_ERROR_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDEFAULT_BY_ERROR.SetIndex(_lblDEFAULT_BY_ERROR_2, CType(2, Short))
		Me._lblDEFAULT_BY_ERROR_2.Location = New System.Drawing.Point(8, 96)
		Me._lblDEFAULT_BY_ERROR_2.Name = "_lblDEFAULT_BY_ERROR_2"
		Me._lblDEFAULT_BY_ERROR_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDEFAULT_BY_ERROR_2.Size = New System.Drawing.Size(169, 24)
		Me._lblDEFAULT_BY_ERROR_2.TabIndex = 425
		Me._lblDEFAULT_BY_ERROR_2.Text = "Fehlerwert"
		Me._lblDEFAULT_BY_ERROR_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputType_2.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputType_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputType_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputType_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputType.SetIndex(_lblInputType_2, CType(2, Short))
		Me._lblInputType_2.Location = New System.Drawing.Point(8, 19)
		Me._lblInputType_2.Name = "_lblInputType_2"
		Me._lblInputType_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputType_2.Size = New System.Drawing.Size(169, 20)
		Me._lblInputType_2.TabIndex = 42
		Me._lblInputType_2.Text = "Eingangstyp"
		Me._lblInputType_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblConstantValue_2.BackColor = System.Drawing.SystemColors.Control
		Me._lblConstantValue_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblConstantValue_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblConstantValue_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblConstantValue.SetIndex(_lblConstantValue_2, CType(2, Short))
		Me._lblConstantValue_2.Location = New System.Drawing.Point(8, 40)
		Me._lblConstantValue_2.Name = "_lblConstantValue_2"
		Me._lblConstantValue_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblConstantValue_2.Size = New System.Drawing.Size(169, 25)
		Me._lblConstantValue_2.TabIndex = 41
		Me._lblConstantValue_2.Text = "Konstantwert Ja/Nein"
		Me._lblConstantValue_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblCTEMP_XX_KONST_2.BackColor = System.Drawing.SystemColors.Control
		Me._lblCTEMP_XX_KONST_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblCTEMP_XX_KONST_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblCTEMP_XX_KONST_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblCTEMP_XX_KONST.SetIndex(_lblCTEMP_XX_KONST_2, CType(2, Short))
		Me._lblCTEMP_XX_KONST_2.Location = New System.Drawing.Point(8, 64)
		Me._lblCTEMP_XX_KONST_2.Name = "_lblCTEMP_XX_KONST_2"
		Me._lblCTEMP_XX_KONST_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblCTEMP_XX_KONST_2.Size = New System.Drawing.Size(169, 25)
		Me._lblCTEMP_XX_KONST_2.TabIndex = 40
		Me._lblCTEMP_XX_KONST_2.Text = "Vorgabe konstante Temperatur"
		Me._lblCTEMP_XX_KONST_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputMIN_2.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMIN_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMIN_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMIN_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMIN.SetIndex(_lblInputMIN_2, CType(2, Short))
		Me._lblInputMIN_2.Location = New System.Drawing.Point(328, 16)
		Me._lblInputMIN_2.Name = "_lblInputMIN_2"
		Me._lblInputMIN_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMIN_2.Size = New System.Drawing.Size(169, 24)
		Me._lblInputMIN_2.TabIndex = 39
		Me._lblInputMIN_2.Text = "Wert bei 4mA"
		Me._lblInputMIN_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputMINUnit_2.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMINUnit_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMINUnit_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMINUnit_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMINUnit.SetIndex(_lblInputMINUnit_2, CType(2, Short))
		Me._lblInputMINUnit_2.Location = New System.Drawing.Point(624, 16)
		Me._lblInputMINUnit_2.Name = "_lblInputMINUnit_2"
		Me._lblInputMINUnit_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMINUnit_2.Size = New System.Drawing.Size(65, 24)
		Me._lblInputMINUnit_2.TabIndex = 38
		Me._lblInputMAX_2.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMAX_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMAX_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMAX_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMAX.SetIndex(_lblInputMAX_2, CType(2, Short))
		Me._lblInputMAX_2.Location = New System.Drawing.Point(328, 40)
		Me._lblInputMAX_2.Name = "_lblInputMAX_2"
		Me._lblInputMAX_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMAX_2.Size = New System.Drawing.Size(169, 24)
		Me._lblInputMAX_2.TabIndex = 37
		Me._lblInputMAX_2.Text = "Wert bei 20mA"
		Me._lblInputMAX_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputMAXUnit_2.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMAXUnit_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMAXUnit_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMAXUnit_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMAXUnit.SetIndex(_lblInputMAXUnit_2, CType(2, Short))
		Me._lblInputMAXUnit_2.Location = New System.Drawing.Point(624, 40)
		Me._lblInputMAXUnit_2.Name = "_lblInputMAXUnit_2"
		Me._lblInputMAXUnit_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMAXUnit_2.Size = New System.Drawing.Size(65, 24)
		Me._lblInputMAXUnit_2.TabIndex = 36
		Me._tabSwitchInputs_TabPage3.Controls.Add(Me._fraDefineInput_3)
		Me._tabSwitchInputs_TabPage3.Location = New System.Drawing.Point(4, 58)
		Me._tabSwitchInputs_TabPage3.Name = "_tabSwitchInputs_TabPage3"
		Me._tabSwitchInputs_TabPage3.Size = New System.Drawing.Size(745, 187)
		Me._tabSwitchInputs_TabPage3.TabIndex = 3
		Me._tabSwitchInputs_TabPage3.Text = "Tab 3"
		Me._fraDefineInput_3.BackColor = System.Drawing.SystemColors.Control
		Me._fraDefineInput_3.Controls.Add(Me._txtDEFAULT_BY_ERROR_3)
		Me._fraDefineInput_3.Controls.Add(Me._cmbInputType_3)
		Me._fraDefineInput_3.Controls.Add(Me._chkConstantValue_3)
		Me._fraDefineInput_3.Controls.Add(Me._txtTEMP_XX_KONST_3)
		Me._fraDefineInput_3.Controls.Add(Me._txtInputMIN_3)
		Me._fraDefineInput_3.Controls.Add(Me._txtInputMAX_3)
		Me._fraDefineInput_3.Controls.Add(Me._lblDEFAULT_BY_ERROR_3)
		Me._fraDefineInput_3.Controls.Add(Me._lblInputType_3)
		Me._fraDefineInput_3.Controls.Add(Me._lblConstantValue_3)
		Me._fraDefineInput_3.Controls.Add(Me._lblCTEMP_XX_KONST_3)
		Me._fraDefineInput_3.Controls.Add(Me._lblInputMIN_3)
		Me._fraDefineInput_3.Controls.Add(Me._lblInputMINUnit_3)
		Me._fraDefineInput_3.Controls.Add(Me._lblInputMAX_3)
		Me._fraDefineInput_3.Controls.Add(Me._lblInputMAXUnit_3)
		Me._fraDefineInput_3.Controls.Add(Me._cmdSpeedSensorConf_3)
		Me._fraDefineInput_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraDefineInput_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraDefineInput.SetIndex(_fraDefineInput_3, CType(3, Short))
		Me._fraDefineInput_3.Location = New System.Drawing.Point(17, 28)
		Me._fraDefineInput_3.Name = "_fraDefineInput_3"
		Me._fraDefineInput_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraDefineInput_3.Size = New System.Drawing.Size(697, 153)
		Me._fraDefineInput_3.TabIndex = 43
		Me._fraDefineInput_3.TabStop = False
		Me._fraDefineInput_3.Text = "Eingang definieren"
		Me._txtDEFAULT_BY_ERROR_3.AcceptsReturn = True
		Me._txtDEFAULT_BY_ERROR_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtDEFAULT_BY_ERROR_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDEFAULT_BY_ERROR_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDEFAULT_BY_ERROR_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDEFAULT_BY_ERROR.SetIndex(_txtDEFAULT_BY_ERROR_3, CType(3, Short))
		Me._txtDEFAULT_BY_ERROR_3.Location = New System.Drawing.Point(184, 96)
		Me._txtDEFAULT_BY_ERROR_3.MaxLength = 0
		Me._txtDEFAULT_BY_ERROR_3.Name = "_txtDEFAULT_BY_ERROR_3"
		Me._txtDEFAULT_BY_ERROR_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtDEFAULT_BY_ERROR_3.Size = New System.Drawing.Size(113, 23)
		Me._txtDEFAULT_BY_ERROR_3.TabIndex = 426
		Me._txtDEFAULT_BY_ERROR_3.Text = "0"
		Me._cmbInputType_3.BackColor = System.Drawing.SystemColors.Window
		Me._cmbInputType_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmbInputType_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cmbInputType_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmbInputType_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbInputType.SetIndex(_cmbInputType_3, CType(3, Short))
		Me._cmbInputType_3.Location = New System.Drawing.Point(184, 16)
		Me._cmbInputType_3.Name = "_cmbInputType_3"
		Me._cmbInputType_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmbInputType_3.Size = New System.Drawing.Size(192, 24)
		Me._cmbInputType_3.TabIndex = 48
		Me._chkConstantValue_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkConstantValue_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkConstantValue_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkConstantValue_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkConstantValue.SetIndex(_chkConstantValue_3, CType(3, Short))
		Me._chkConstantValue_3.Location = New System.Drawing.Point(184, 40)
		Me._chkConstantValue_3.Name = "_chkConstantValue_3"
		Me._chkConstantValue_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkConstantValue_3.Size = New System.Drawing.Size(17, 17)
		Me._chkConstantValue_3.TabIndex = 47
		Me._chkConstantValue_3.UseVisualStyleBackColor = False
		Me._txtTEMP_XX_KONST_3.AcceptsReturn = True
		Me._txtTEMP_XX_KONST_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtTEMP_XX_KONST_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtTEMP_XX_KONST_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtTEMP_XX_KONST_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTEMP_XX_KONST.SetIndex(_txtTEMP_XX_KONST_3, CType(3, Short))
		Me._txtTEMP_XX_KONST_3.Location = New System.Drawing.Point(184, 64)
		Me._txtTEMP_XX_KONST_3.MaxLength = 0
		Me._txtTEMP_XX_KONST_3.Name = "_txtTEMP_XX_KONST_3"
		Me._txtTEMP_XX_KONST_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtTEMP_XX_KONST_3.Size = New System.Drawing.Size(113, 23)
		Me._txtTEMP_XX_KONST_3.TabIndex = 46
		Me._txtTEMP_XX_KONST_3.Text = "20"
		Me._txtTEMP_XX_KONST_3.Visible = False
		Me._txtInputMIN_3.AcceptsReturn = True
		Me._txtInputMIN_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtInputMIN_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtInputMIN_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtInputMIN_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtInputMIN.SetIndex(_txtInputMIN_3, CType(3, Short))
		Me._txtInputMIN_3.Location = New System.Drawing.Point(504, 16)
		Me._txtInputMIN_3.MaxLength = 0
		Me._txtInputMIN_3.Name = "_txtInputMIN_3"
		Me._txtInputMIN_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtInputMIN_3.Size = New System.Drawing.Size(113, 23)
		Me._txtInputMIN_3.TabIndex = 45
		Me._txtInputMIN_3.Text = "0"
		Me._txtInputMAX_3.AcceptsReturn = True
		Me._txtInputMAX_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtInputMAX_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtInputMAX_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtInputMAX_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtInputMAX.SetIndex(_txtInputMAX_3, CType(3, Short))
		Me._txtInputMAX_3.Location = New System.Drawing.Point(504, 40)
		Me._txtInputMAX_3.MaxLength = 0
		Me._txtInputMAX_3.Name = "_txtInputMAX_3"
		Me._txtInputMAX_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtInputMAX_3.Size = New System.Drawing.Size(113, 23)
		Me._txtInputMAX_3.TabIndex = 44
		Me._txtInputMAX_3.Text = "10"
		Me._lblDEFAULT_BY_ERROR_3.BackColor = System.Drawing.SystemColors.Control
		Me._lblDEFAULT_BY_ERROR_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDEFAULT_BY_ERROR_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDEFAULT_BY_ERROR_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDEFAULT_BY_ERROR.SetIndex(_lblDEFAULT_BY_ERROR_3, CType(3, Short))
		Me._lblDEFAULT_BY_ERROR_3.Location = New System.Drawing.Point(8, 96)
		Me._lblDEFAULT_BY_ERROR_3.Name = "_lblDEFAULT_BY_ERROR_3"
		Me._lblDEFAULT_BY_ERROR_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDEFAULT_BY_ERROR_3.Size = New System.Drawing.Size(169, 24)
		Me._lblDEFAULT_BY_ERROR_3.TabIndex = 427
		Me._lblDEFAULT_BY_ERROR_3.Text = "Fehlerwert"
		Me._lblDEFAULT_BY_ERROR_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputType_3.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputType_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputType_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputType_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputType.SetIndex(_lblInputType_3, CType(3, Short))
		Me._lblInputType_3.Location = New System.Drawing.Point(8, 19)
		Me._lblInputType_3.Name = "_lblInputType_3"
		Me._lblInputType_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputType_3.Size = New System.Drawing.Size(169, 20)
		Me._lblInputType_3.TabIndex = 55
		Me._lblInputType_3.Text = "Eingangstyp"
		Me._lblInputType_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblConstantValue_3.BackColor = System.Drawing.SystemColors.Control
		Me._lblConstantValue_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblConstantValue_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblConstantValue_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblConstantValue.SetIndex(_lblConstantValue_3, CType(3, Short))
		Me._lblConstantValue_3.Location = New System.Drawing.Point(8, 40)
		Me._lblConstantValue_3.Name = "_lblConstantValue_3"
		Me._lblConstantValue_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblConstantValue_3.Size = New System.Drawing.Size(169, 25)
		Me._lblConstantValue_3.TabIndex = 54
		Me._lblConstantValue_3.Text = "Konstantwert Ja/Nein"
		Me._lblConstantValue_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblCTEMP_XX_KONST_3.BackColor = System.Drawing.SystemColors.Control
		Me._lblCTEMP_XX_KONST_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblCTEMP_XX_KONST_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblCTEMP_XX_KONST_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblCTEMP_XX_KONST.SetIndex(_lblCTEMP_XX_KONST_3, CType(3, Short))
		Me._lblCTEMP_XX_KONST_3.Location = New System.Drawing.Point(8, 64)
		Me._lblCTEMP_XX_KONST_3.Name = "_lblCTEMP_XX_KONST_3"
		Me._lblCTEMP_XX_KONST_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblCTEMP_XX_KONST_3.Size = New System.Drawing.Size(169, 25)
		Me._lblCTEMP_XX_KONST_3.TabIndex = 53
		Me._lblCTEMP_XX_KONST_3.Text = "Vorgabe konstante Temperatur"
		Me._lblCTEMP_XX_KONST_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputMIN_3.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMIN_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMIN_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMIN_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMIN.SetIndex(_lblInputMIN_3, CType(3, Short))
		Me._lblInputMIN_3.Location = New System.Drawing.Point(328, 16)
		Me._lblInputMIN_3.Name = "_lblInputMIN_3"
		Me._lblInputMIN_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMIN_3.Size = New System.Drawing.Size(169, 24)
		Me._lblInputMIN_3.TabIndex = 52
		Me._lblInputMIN_3.Text = "Wert bei 4mA"
		Me._lblInputMIN_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputMINUnit_3.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMINUnit_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMINUnit_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMINUnit_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMINUnit.SetIndex(_lblInputMINUnit_3, CType(3, Short))
		Me._lblInputMINUnit_3.Location = New System.Drawing.Point(624, 16)
		Me._lblInputMINUnit_3.Name = "_lblInputMINUnit_3"
		Me._lblInputMINUnit_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMINUnit_3.Size = New System.Drawing.Size(65, 24)
		Me._lblInputMINUnit_3.TabIndex = 51
		Me._lblInputMAX_3.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMAX_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMAX_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMAX_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMAX.SetIndex(_lblInputMAX_3, CType(3, Short))
		Me._lblInputMAX_3.Location = New System.Drawing.Point(328, 40)
		Me._lblInputMAX_3.Name = "_lblInputMAX_3"
		Me._lblInputMAX_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMAX_3.Size = New System.Drawing.Size(169, 24)
		Me._lblInputMAX_3.TabIndex = 50
		Me._lblInputMAX_3.Text = "Wert bei 20mA"
		Me._lblInputMAX_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputMAXUnit_3.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMAXUnit_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMAXUnit_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMAXUnit_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMAXUnit.SetIndex(_lblInputMAXUnit_3, CType(3, Short))
		Me._lblInputMAXUnit_3.Location = New System.Drawing.Point(624, 40)
		Me._lblInputMAXUnit_3.Name = "_lblInputMAXUnit_3"
		Me._lblInputMAXUnit_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMAXUnit_3.Size = New System.Drawing.Size(65, 24)
		Me._lblInputMAXUnit_3.TabIndex = 49
		Me._tabSwitchInputs_TabPage4.Controls.Add(Me._fraDefineInput_4)
		Me._tabSwitchInputs_TabPage4.Location = New System.Drawing.Point(4, 58)
		Me._tabSwitchInputs_TabPage4.Name = "_tabSwitchInputs_TabPage4"
		Me._tabSwitchInputs_TabPage4.Size = New System.Drawing.Size(745, 187)
		Me._tabSwitchInputs_TabPage4.TabIndex = 4
		Me._tabSwitchInputs_TabPage4.Text = "Tab 4"
		Me._fraDefineInput_4.BackColor = System.Drawing.SystemColors.Control
		Me._fraDefineInput_4.Controls.Add(Me._txtDEFAULT_BY_ERROR_4)
		Me._fraDefineInput_4.Controls.Add(Me._cmbInputType_4)
		Me._fraDefineInput_4.Controls.Add(Me._chkConstantValue_4)
		Me._fraDefineInput_4.Controls.Add(Me._txtTEMP_XX_KONST_4)
		Me._fraDefineInput_4.Controls.Add(Me._txtInputMIN_4)
		Me._fraDefineInput_4.Controls.Add(Me._txtInputMAX_4)
		Me._fraDefineInput_4.Controls.Add(Me._lblDEFAULT_BY_ERROR_4)
		Me._fraDefineInput_4.Controls.Add(Me._lblInputType_4)
		Me._fraDefineInput_4.Controls.Add(Me._lblConstantValue_4)
		Me._fraDefineInput_4.Controls.Add(Me._lblCTEMP_XX_KONST_4)
		Me._fraDefineInput_4.Controls.Add(Me._lblInputMIN_4)
		Me._fraDefineInput_4.Controls.Add(Me._lblInputMINUnit_4)
		Me._fraDefineInput_4.Controls.Add(Me._lblInputMAX_4)
		Me._fraDefineInput_4.Controls.Add(Me._lblInputMAXUnit_4)
		Me._fraDefineInput_4.Controls.Add(Me._cmdSpeedSensorConf_4)
		Me._fraDefineInput_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraDefineInput_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraDefineInput.SetIndex(_fraDefineInput_4, CType(4, Short))
		Me._fraDefineInput_4.Location = New System.Drawing.Point(15, 32)
		Me._fraDefineInput_4.Name = "_fraDefineInput_4"
		Me._fraDefineInput_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraDefineInput_4.Size = New System.Drawing.Size(697, 153)
		Me._fraDefineInput_4.TabIndex = 56
		Me._fraDefineInput_4.TabStop = False
		Me._fraDefineInput_4.Text = "Eingang definieren"
		Me._txtDEFAULT_BY_ERROR_4.AcceptsReturn = True
		Me._txtDEFAULT_BY_ERROR_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtDEFAULT_BY_ERROR_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDEFAULT_BY_ERROR_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDEFAULT_BY_ERROR_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDEFAULT_BY_ERROR.SetIndex(_txtDEFAULT_BY_ERROR_4, CType(4, Short))
		Me._txtDEFAULT_BY_ERROR_4.Location = New System.Drawing.Point(184, 96)
		Me._txtDEFAULT_BY_ERROR_4.MaxLength = 0
		Me._txtDEFAULT_BY_ERROR_4.Name = "_txtDEFAULT_BY_ERROR_4"
		Me._txtDEFAULT_BY_ERROR_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtDEFAULT_BY_ERROR_4.Size = New System.Drawing.Size(113, 23)
		Me._txtDEFAULT_BY_ERROR_4.TabIndex = 428
		Me._txtDEFAULT_BY_ERROR_4.Text = "0"
		Me._cmbInputType_4.BackColor = System.Drawing.SystemColors.Window
		Me._cmbInputType_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmbInputType_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cmbInputType_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmbInputType_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbInputType.SetIndex(_cmbInputType_4, CType(4, Short))
		Me._cmbInputType_4.Location = New System.Drawing.Point(184, 16)
		Me._cmbInputType_4.Name = "_cmbInputType_4"
		Me._cmbInputType_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmbInputType_4.Size = New System.Drawing.Size(193, 24)
		Me._cmbInputType_4.TabIndex = 61
		Me._chkConstantValue_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkConstantValue_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkConstantValue_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkConstantValue_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkConstantValue.SetIndex(_chkConstantValue_4, CType(4, Short))
		Me._chkConstantValue_4.Location = New System.Drawing.Point(184, 40)
		Me._chkConstantValue_4.Name = "_chkConstantValue_4"
		Me._chkConstantValue_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkConstantValue_4.Size = New System.Drawing.Size(17, 17)
		Me._chkConstantValue_4.TabIndex = 60
		Me._chkConstantValue_4.UseVisualStyleBackColor = False
		Me._txtTEMP_XX_KONST_4.AcceptsReturn = True
		Me._txtTEMP_XX_KONST_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtTEMP_XX_KONST_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtTEMP_XX_KONST_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtTEMP_XX_KONST_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTEMP_XX_KONST.SetIndex(_txtTEMP_XX_KONST_4, CType(4, Short))
		Me._txtTEMP_XX_KONST_4.Location = New System.Drawing.Point(184, 64)
		Me._txtTEMP_XX_KONST_4.MaxLength = 0
		Me._txtTEMP_XX_KONST_4.Name = "_txtTEMP_XX_KONST_4"
		Me._txtTEMP_XX_KONST_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtTEMP_XX_KONST_4.Size = New System.Drawing.Size(113, 23)
		Me._txtTEMP_XX_KONST_4.TabIndex = 59
		Me._txtTEMP_XX_KONST_4.Text = "20"
		Me._txtTEMP_XX_KONST_4.Visible = False
		Me._txtInputMIN_4.AcceptsReturn = True
		Me._txtInputMIN_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtInputMIN_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtInputMIN_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtInputMIN_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtInputMIN.SetIndex(_txtInputMIN_4, CType(4, Short))
		Me._txtInputMIN_4.Location = New System.Drawing.Point(504, 16)
		Me._txtInputMIN_4.MaxLength = 0
		Me._txtInputMIN_4.Name = "_txtInputMIN_4"
		Me._txtInputMIN_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtInputMIN_4.Size = New System.Drawing.Size(113, 23)
		Me._txtInputMIN_4.TabIndex = 58
		Me._txtInputMIN_4.Text = "0"
		Me._txtInputMAX_4.AcceptsReturn = True
		Me._txtInputMAX_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtInputMAX_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtInputMAX_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtInputMAX_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtInputMAX.SetIndex(_txtInputMAX_4, CType(4, Short))
		Me._txtInputMAX_4.Location = New System.Drawing.Point(504, 40)
		Me._txtInputMAX_4.MaxLength = 0
		Me._txtInputMAX_4.Name = "_txtInputMAX_4"
		Me._txtInputMAX_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtInputMAX_4.Size = New System.Drawing.Size(113, 23)
		Me._txtInputMAX_4.TabIndex = 57
		Me._txtInputMAX_4.Text = "10"
		Me._lblDEFAULT_BY_ERROR_4.BackColor = System.Drawing.SystemColors.Control
		Me._lblDEFAULT_BY_ERROR_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDEFAULT_BY_ERROR_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDEFAULT_BY_ERROR_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDEFAULT_BY_ERROR.SetIndex(_lblDEFAULT_BY_ERROR_4, CType(4, Short))
		Me._lblDEFAULT_BY_ERROR_4.Location = New System.Drawing.Point(8, 96)
		Me._lblDEFAULT_BY_ERROR_4.Name = "_lblDEFAULT_BY_ERROR_4"
		Me._lblDEFAULT_BY_ERROR_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDEFAULT_BY_ERROR_4.Size = New System.Drawing.Size(169, 24)
		Me._lblDEFAULT_BY_ERROR_4.TabIndex = 429
		Me._lblDEFAULT_BY_ERROR_4.Text = "Fehlerwert"
		Me._lblDEFAULT_BY_ERROR_4.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputType_4.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputType_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputType_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputType_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputType.SetIndex(_lblInputType_4, CType(4, Short))
		Me._lblInputType_4.Location = New System.Drawing.Point(8, 19)
		Me._lblInputType_4.Name = "_lblInputType_4"
		Me._lblInputType_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputType_4.Size = New System.Drawing.Size(169, 20)
		Me._lblInputType_4.TabIndex = 68
		Me._lblInputType_4.Text = "Eingangstyp"
		Me._lblInputType_4.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblConstantValue_4.BackColor = System.Drawing.SystemColors.Control
		Me._lblConstantValue_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblConstantValue_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblConstantValue_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblConstantValue.SetIndex(_lblConstantValue_4, CType(4, Short))
		Me._lblConstantValue_4.Location = New System.Drawing.Point(8, 40)
		Me._lblConstantValue_4.Name = "_lblConstantValue_4"
		Me._lblConstantValue_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblConstantValue_4.Size = New System.Drawing.Size(169, 25)
		Me._lblConstantValue_4.TabIndex = 67
		Me._lblConstantValue_4.Text = "Konstantwert Ja/Nein"
		Me._lblConstantValue_4.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblCTEMP_XX_KONST_4.BackColor = System.Drawing.SystemColors.Control
		Me._lblCTEMP_XX_KONST_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblCTEMP_XX_KONST_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblCTEMP_XX_KONST_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblCTEMP_XX_KONST.SetIndex(_lblCTEMP_XX_KONST_4, CType(4, Short))
		Me._lblCTEMP_XX_KONST_4.Location = New System.Drawing.Point(8, 64)
		Me._lblCTEMP_XX_KONST_4.Name = "_lblCTEMP_XX_KONST_4"
		Me._lblCTEMP_XX_KONST_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblCTEMP_XX_KONST_4.Size = New System.Drawing.Size(169, 25)
		Me._lblCTEMP_XX_KONST_4.TabIndex = 66
		Me._lblCTEMP_XX_KONST_4.Text = "Vorgabe konstante Temperatur"
		Me._lblCTEMP_XX_KONST_4.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputMIN_4.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMIN_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMIN_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMIN_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMIN.SetIndex(_lblInputMIN_4, CType(4, Short))
		Me._lblInputMIN_4.Location = New System.Drawing.Point(328, 16)
		Me._lblInputMIN_4.Name = "_lblInputMIN_4"
		Me._lblInputMIN_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMIN_4.Size = New System.Drawing.Size(169, 24)
		Me._lblInputMIN_4.TabIndex = 65
		Me._lblInputMIN_4.Text = "Wert bei 4mA"
		Me._lblInputMIN_4.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputMINUnit_4.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMINUnit_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMINUnit_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMINUnit_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMINUnit.SetIndex(_lblInputMINUnit_4, CType(4, Short))
		Me._lblInputMINUnit_4.Location = New System.Drawing.Point(624, 16)
		Me._lblInputMINUnit_4.Name = "_lblInputMINUnit_4"
		Me._lblInputMINUnit_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMINUnit_4.Size = New System.Drawing.Size(65, 24)
		Me._lblInputMINUnit_4.TabIndex = 64
		Me._lblInputMAX_4.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMAX_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMAX_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMAX_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMAX.SetIndex(_lblInputMAX_4, CType(4, Short))
		Me._lblInputMAX_4.Location = New System.Drawing.Point(328, 40)
		Me._lblInputMAX_4.Name = "_lblInputMAX_4"
		Me._lblInputMAX_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMAX_4.Size = New System.Drawing.Size(169, 24)
		Me._lblInputMAX_4.TabIndex = 63
		Me._lblInputMAX_4.Text = "Wert bei 20mA"
		Me._lblInputMAX_4.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblInputMAXUnit_4.BackColor = System.Drawing.SystemColors.Control
		Me._lblInputMAXUnit_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblInputMAXUnit_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblInputMAXUnit_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInputMAXUnit.SetIndex(_lblInputMAXUnit_4, CType(4, Short))
		Me._lblInputMAXUnit_4.Location = New System.Drawing.Point(624, 40)
		Me._lblInputMAXUnit_4.Name = "_lblInputMAXUnit_4"
		Me._lblInputMAXUnit_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblInputMAXUnit_4.Size = New System.Drawing.Size(65, 24)
		Me._lblInputMAXUnit_4.TabIndex = 62
		Me._tabSwitchInputs_TabPage5.Controls.Add(Me._fraDefineInput_5)
		Me._tabSwitchInputs_TabPage5.Location = New System.Drawing.Point(4, 58)
		Me._tabSwitchInputs_TabPage5.Name = "_tabSwitchInputs_TabPage5"
		Me._tabSwitchInputs_TabPage5.Size = New System.Drawing.Size(745, 187)
		Me._tabSwitchInputs_TabPage5.TabIndex = 5
		Me._tabSwitchInputs_TabPage5.Text = "Tab 5"
		Me._fraDefineInput_5.BackColor = System.Drawing.SystemColors.Control
		Me._fraDefineInput_5.Controls.Add(Me._txtDEFAULT_BY_ERROR_5)
		Me._fraDefineInput_5.Controls.Add(Me._cmbInputType_5)
		Me._fraDefineInput_5.Controls.Add(Me._chkConstantValue_5)
		Me._fraDefineInput_5.Controls.Add(Me._txtTEMP_XX_KONST_5)
		Me._fraDefineInput_5.Controls.Add(Me._txtInputMIN_5)
		Me._fraDefineInput_5.Controls.Add(Me._txtInputMAX_5)
		Me._fraDefineInput_5.Controls.Add(Me._lblDEFAULT_BY_ERROR_5)
		Me._fraDefineInput_5.Controls.Add(Me._lblInputType_5)
		Me._fraDefineInput_5.Controls.Add(Me._lblConstantValue_5)
		Me._fraDefineInput_5.Controls.Add(Me._lblCTEMP_XX_KONST_5)
		Me._fraDefineInput_5.Controls.Add(Me._lblInputMIN_5)
		Me._fraDefineInput_5.Controls.Add(Me._lblInputMINUnit_5)
		Me._fraDefineInput_5.Controls.Add(Me._lblInputMAX_5)
		Me._fraDefineInput_5.Controls.Add(Me._lblInputMAXUnit_5)
		Me._fraDefineInput_5.Controls.Add(Me._cmdSpeedSensorConf_5)
		Me._fraDefineInput_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraDefineInput_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraDefineInput.SetIndex(_fraDefineInput_5, CType(5, Short))
		Me._fraDefineInput_5.Location = New System.Drawing.Point(19, 32)
		Me._fraDefineInput_5.Name = "_fraDefineInput_5"
		Me._fraDefineInput_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraDefineInput_5.Size = New System.Drawing.Size(697, 153)
		Me._fraDefineInput_5.TabIndex = 69
		Me._fraDefineInput_5.TabStop = False
		Me._fraDefineInput_5.Text = "Eingang definieren"
		Me._txtDEFAULT_BY_ERROR_5.AcceptsReturn = True
		Me._txtDEFAULT_BY_ERROR_5.BackColor = System.Drawing.SystemColors.Window
		Me._txtDEFAULT_BY_ERROR_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDEFAULT_BY_ERROR_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDEFAULT_BY_ERROR_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDEFAULT_BY_ERROR.SetIndex(_txtDEFAULT_BY_ERROR_5, CType(5, Short))
		Me._txtDEFAULT_BY_ERROR_5.Location = New System.Drawing.Point(184, 96)
		Me._txtDEFAULT_BY_ERROR_5.MaxLength = 0
		Me._txtDEFAULT_BY_ERROR_5.Name = "_txtDEFAULT_BY_ERROR_5"
		Me._txtDEFAULT_BY_ERROR_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtDEFAULT_BY_ERROR_5.Size = New System.Drawing.Size(113, 23)
		Me._txtDEFAULT_BY_ERROR_5.TabIndex = 430
		Me._txtDEFAULT_BY_ERROR_5.Text = "0"
		Me._cmbInputType_5.BackColor = System.Drawing.SystemColors.Window
		Me._cmbInputType_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmbInputType_5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cmbInputType_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmbInputType_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbInputType.SetIndex(_cmbInputType_5, CType(5, Short))
		Me._cmbInputType_5.Location = New System.Drawing.Point(184, 16)
		Me._cmbInputType_5.Name = "_cmbInputType_5"
		Me._cmbInputType_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmbInputType_5.Size = New System.Drawing.Size(193, 24)
		Me._cmbInputType_5.TabIndex = 74
		Me._chkConstantValue_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkConstantValue_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkConstantValue_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkConstantValue_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkConstantValue.SetIndex(_chkConstantValue_5, CType(5, Short))
		Me._chkConstantValue_5.Location = New System.Drawing.Point(184, 40)
		Me._chkConstantValue_5.Name = "_chkConstantValue_5"
		Me._chkConstantValue_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkConstantValue_5.Size = New System.Drawing.Size(17, 17)
		Me._chkConstantValue_5.TabIndex = 73
		Me._chkConstantValue_5.UseVisualStyleBackColor = False
		Me._txtTEMP_XX_KONST_5.AcceptsReturn = True
		Me._txtTEMP_XX_KONST_5.BackColor = System.Drawing.SystemColors.Window
		Me._txtTEMP_XX_KONST_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtTEMP_XX_KONST_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtTEMP_XX_KONST_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTEMP_XX_KONST.SetIndex(_txtTEMP_XX_KONST_5, CType(5, Short))
		Me._txtTEMP_XX_KONST_5.Location = New System.Drawing.Point(184, 64)
		Me._txtTEMP_XX_KONST_5.MaxLength = 0
		Me._txtTEMP_XX_KONST_5.Name = "_txtTEMP_XX_KONST_5"
		Me._txtTEMP_XX_KONST_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtTEMP_XX_KONST_5.Size = New System.Drawing.Size(113, 23)
		Me._txtTEMP_XX_KONST_5.TabIndex = 72
		Me._txtTEMP_XX_KONST_5.Text = "20"
		Me._txtTEMP_XX_KONST_5.Visible = False
		Me._txtInputMIN_5.AcceptsReturn = True
		Me._txtInputMIN_5.BackColor = System.Drawing.SystemColors.Window
		Me._txtInputMIN_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtInputMIN_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtInputMIN_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtInputMIN.SetIndex(_txtInputMIN_5, CType(5, Short))
		Me._txtInputMIN_5.Location = New System.Drawing.Point(504, 16)
		Me._txtInputMIN_5.MaxLength = 0
		Me._txtInputMIN_5.Name = "_txtInputMIN_5"
		Me._txtInputMIN_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtInputMIN_5.Size = New System.Drawing.Size(113, 23)
		Me._txtInputMIN_5.TabIndex = 71
		Me._txtInputMIN_5.Text = "0"
		Me._txtInputMAX_5.AcceptsReturn = True
		Me._txtInputMAX_5.BackColor = System.Drawing.SystemColors.Window
		Me._txtInputMAX_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtInputMAX_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtInputMAX_5.ForeColor = System.Drawing.SystemColors.WindowText
	End Sub
#End Region
End Class
