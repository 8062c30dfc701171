Partial Friend Class frmInputIOConfig
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Me._lblInputMINUnit_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInputMINUnit_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblInputMINUnit_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInputMINUnit.SetIndex(Me._lblInputMINUnit_12, CType(12, Short))
        Me._lblInputMINUnit_12.Location = New System.Drawing.Point(624, 16)
        Me._lblInputMINUnit_12.Name = "_lblInputMINUnit_12"
        Me._lblInputMINUnit_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInputMINUnit_12.Size = New System.Drawing.Size(65, 24)
        Me._lblInputMINUnit_12.TabIndex = 168
        '
        '_lblInputMAX_12
        '
        Me._lblInputMAX_12.BackColor = System.Drawing.SystemColors.Control
        Me._lblInputMAX_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInputMAX_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblInputMAX_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInputMAX.SetIndex(Me._lblInputMAX_12, CType(12, Short))
        Me._lblInputMAX_12.Location = New System.Drawing.Point(328, 40)
        Me._lblInputMAX_12.Name = "_lblInputMAX_12"
        Me._lblInputMAX_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInputMAX_12.Size = New System.Drawing.Size(169, 24)
        Me._lblInputMAX_12.TabIndex = 167
        Me._lblInputMAX_12.Text = "Wert bei 20mA"
        Me._lblInputMAX_12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblInputMAXUnit_12
        '
        Me._lblInputMAXUnit_12.BackColor = System.Drawing.SystemColors.Control
        Me._lblInputMAXUnit_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInputMAXUnit_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblInputMAXUnit_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInputMAXUnit.SetIndex(Me._lblInputMAXUnit_12, CType(12, Short))
        Me._lblInputMAXUnit_12.Location = New System.Drawing.Point(624, 40)
        Me._lblInputMAXUnit_12.Name = "_lblInputMAXUnit_12"
        Me._lblInputMAXUnit_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInputMAXUnit_12.Size = New System.Drawing.Size(65, 24)
        Me._lblInputMAXUnit_12.TabIndex = 166
        '
        '_tabSwitchInputs_TabPage13
        '
        Me._tabSwitchInputs_TabPage13.Controls.Add(Me._fraDefineInput_13)
        Me._tabSwitchInputs_TabPage13.Location = New System.Drawing.Point(4, 58)
        Me._tabSwitchInputs_TabPage13.Name = "_tabSwitchInputs_TabPage13"
        Me._tabSwitchInputs_TabPage13.Size = New System.Drawing.Size(745, 187)
        Me._tabSwitchInputs_TabPage13.TabIndex = 13
        Me._tabSwitchInputs_TabPage13.Text = "Tab 13"
        '
        '_fraDefineInput_13
        '
        Me._fraDefineInput_13.BackColor = System.Drawing.SystemColors.Control
        Me._fraDefineInput_13.Controls.Add(Me._txtDEFAULT_BY_ERROR_13)
        Me._fraDefineInput_13.Controls.Add(Me._cmbInputType_13)
        Me._fraDefineInput_13.Controls.Add(Me._chkConstantValue_13)
        Me._fraDefineInput_13.Controls.Add(Me._txtTEMP_XX_KONST_13)
        Me._fraDefineInput_13.Controls.Add(Me._txtInputMIN_13)
        Me._fraDefineInput_13.Controls.Add(Me._txtInputMAX_13)
        Me._fraDefineInput_13.Controls.Add(Me._lblDEFAULT_BY_ERROR_13)
        Me._fraDefineInput_13.Controls.Add(Me._lblInputType_13)
        Me._fraDefineInput_13.Controls.Add(Me._lblConstantValue_13)
        Me._fraDefineInput_13.Controls.Add(Me._lblCTEMP_XX_KONST_13)
        Me._fraDefineInput_13.Controls.Add(Me._lblInputMIN_13)
        Me._fraDefineInput_13.Controls.Add(Me._lblInputMINUnit_13)
        Me._fraDefineInput_13.Controls.Add(Me._lblInputMAX_13)
        Me._fraDefineInput_13.Controls.Add(Me._lblInputMAXUnit_13)
        Me._fraDefineInput_13.Controls.Add(Me._cmdSpeedSensorConf_13)
        Me._fraDefineInput_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fraDefineInput_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraDefineInput.SetIndex(Me._fraDefineInput_13, CType(13, Short))
        Me._fraDefineInput_13.Location = New System.Drawing.Point(3, 24)
        Me._fraDefineInput_13.Name = "_fraDefineInput_13"
        Me._fraDefineInput_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraDefineInput_13.Size = New System.Drawing.Size(697, 153)
        Me._fraDefineInput_13.TabIndex = 173
        Me._fraDefineInput_13.TabStop = False
        Me._fraDefineInput_13.Text = "Eingang definieren"
        '
        '_txtDEFAULT_BY_ERROR_13
        '
        Me._txtDEFAULT_BY_ERROR_13.AcceptsReturn = True
        Me._txtDEFAULT_BY_ERROR_13.BackColor = System.Drawing.SystemColors.Window
        Me._txtDEFAULT_BY_ERROR_13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtDEFAULT_BY_ERROR_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtDEFAULT_BY_ERROR_13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDEFAULT_BY_ERROR.SetIndex(Me._txtDEFAULT_BY_ERROR_13, CType(13, Short))
        Me._txtDEFAULT_BY_ERROR_13.Location = New System.Drawing.Point(184, 96)
        Me._txtDEFAULT_BY_ERROR_13.MaxLength = 0
        Me._txtDEFAULT_BY_ERROR_13.Name = "_txtDEFAULT_BY_ERROR_13"
        Me._txtDEFAULT_BY_ERROR_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtDEFAULT_BY_ERROR_13.Size = New System.Drawing.Size(113, 23)
        Me._txtDEFAULT_BY_ERROR_13.TabIndex = 446
        Me._txtDEFAULT_BY_ERROR_13.Text = "0"
        '
        '_cmbInputType_13
        '
        Me._cmbInputType_13.BackColor = System.Drawing.SystemColors.Window
        Me._cmbInputType_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmbInputType_13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cmbInputType_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmbInputType_13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbInputType.SetIndex(Me._cmbInputType_13, CType(13, Short))
        Me._cmbInputType_13.Location = New System.Drawing.Point(184, 16)
        Me._cmbInputType_13.Name = "_cmbInputType_13"
        Me._cmbInputType_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmbInputType_13.Size = New System.Drawing.Size(193, 24)
        Me._cmbInputType_13.TabIndex = 178
        '
        '_chkConstantValue_13
        '
        Me._chkConstantValue_13.BackColor = System.Drawing.SystemColors.Control
        Me._chkConstantValue_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkConstantValue_13.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkConstantValue_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkConstantValue.SetIndex(Me._chkConstantValue_13, CType(13, Short))
        Me._chkConstantValue_13.Location = New System.Drawing.Point(184, 40)
        Me._chkConstantValue_13.Name = "_chkConstantValue_13"
        Me._chkConstantValue_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkConstantValue_13.Size = New System.Drawing.Size(17, 17)
        Me._chkConstantValue_13.TabIndex = 177
        Me._chkConstantValue_13.UseVisualStyleBackColor = False
        '
        '_txtTEMP_XX_KONST_13
        '
        Me._txtTEMP_XX_KONST_13.AcceptsReturn = True
        Me._txtTEMP_XX_KONST_13.BackColor = System.Drawing.SystemColors.Window
        Me._txtTEMP_XX_KONST_13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtTEMP_XX_KONST_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtTEMP_XX_KONST_13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTEMP_XX_KONST.SetIndex(Me._txtTEMP_XX_KONST_13, CType(13, Short))
        Me._txtTEMP_XX_KONST_13.Location = New System.Drawing.Point(184, 64)
        Me._txtTEMP_XX_KONST_13.MaxLength = 0
        Me._txtTEMP_XX_KONST_13.Name = "_txtTEMP_XX_KONST_13"
        Me._txtTEMP_XX_KONST_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtTEMP_XX_KONST_13.Size = New System.Drawing.Size(113, 23)
        Me._txtTEMP_XX_KONST_13.TabIndex = 176
        Me._txtTEMP_XX_KONST_13.Text = "20"
        '
        '_txtInputMIN_13
        '
        Me._txtInputMIN_13.AcceptsReturn = True
        Me._txtInputMIN_13.BackColor = System.Drawing.SystemColors.Window
        Me._txtInputMIN_13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtInputMIN_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtInputMIN_13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtInputMIN.SetIndex(Me._txtInputMIN_13, CType(13, Short))
        Me._txtInputMIN_13.Location = New System.Drawing.Point(504, 16)
        Me._txtInputMIN_13.MaxLength = 0
        Me._txtInputMIN_13.Name = "_txtInputMIN_13"
        Me._txtInputMIN_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtInputMIN_13.Size = New System.Drawing.Size(113, 23)
        Me._txtInputMIN_13.TabIndex = 175
        Me._txtInputMIN_13.Text = "0"
        '
        '_txtInputMAX_13
        '
        Me._txtInputMAX_13.AcceptsReturn = True
        Me._txtInputMAX_13.BackColor = System.Drawing.SystemColors.Window
        Me._txtInputMAX_13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtInputMAX_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtInputMAX_13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtInputMAX.SetIndex(Me._txtInputMAX_13, CType(13, Short))
        Me._txtInputMAX_13.Location = New System.Drawing.Point(504, 40)
        Me._txtInputMAX_13.MaxLength = 0
        Me._txtInputMAX_13.Name = "_txtInputMAX_13"
        Me._txtInputMAX_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtInputMAX_13.Size = New System.Drawing.Size(113, 23)
        Me._txtInputMAX_13.TabIndex = 174
        Me._txtInputMAX_13.Text = "10"
        '
        '_lblDEFAULT_BY_ERROR_13
        '
        Me._lblDEFAULT_BY_ERROR_13.BackColor = System.Drawing.SystemColors.Control
        Me._lblDEFAULT_BY_ERROR_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDEFAULT_BY_ERROR_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDEFAULT_BY_ERROR_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDEFAULT_BY_ERROR.SetIndex(Me._lblDEFAULT_BY_ERROR_13, CType(13, Short))
        Me._lblDEFAULT_BY_ERROR_13.Location = New System.Drawing.Point(8, 96)
        Me._lblDEFAULT_BY_ERROR_13.Name = "_lblDEFAULT_BY_ERROR_13"
        Me._lblDEFAULT_BY_ERROR_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDEFAULT_BY_ERROR_13.Size = New System.Drawing.Size(169, 24)
        Me._lblDEFAULT_BY_ERROR_13.TabIndex = 447
        Me._lblDEFAULT_BY_ERROR_13.Text = "Fehlerwert"
        Me._lblDEFAULT_BY_ERROR_13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblInputType_13
        '
        Me._lblInputType_13.BackColor = System.Drawing.SystemColors.Control
        Me._lblInputType_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInputType_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblInputType_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInputType.SetIndex(Me._lblInputType_13, CType(13, Short))
        Me._lblInputType_13.Location = New System.Drawing.Point(8, 19)
        Me._lblInputType_13.Name = "_lblInputType_13"
        Me._lblInputType_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInputType_13.Size = New System.Drawing.Size(169, 20)
        Me._lblInputType_13.TabIndex = 185
        Me._lblInputType_13.Text = "Eingangstyp"
        Me._lblInputType_13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblConstantValue_13
        '
        Me._lblConstantValue_13.BackColor = System.Drawing.SystemColors.Control
        Me._lblConstantValue_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblConstantValue_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblConstantValue_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblConstantValue.SetIndex(Me._lblConstantValue_13, CType(13, Short))
        Me._lblConstantValue_13.Location = New System.Drawing.Point(8, 40)
        Me._lblConstantValue_13.Name = "_lblConstantValue_13"
        Me._lblConstantValue_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblConstantValue_13.Size = New System.Drawing.Size(169, 25)
        Me._lblConstantValue_13.TabIndex = 184
        Me._lblConstantValue_13.Text = "Konstantwert Ja/Nein"
        Me._lblConstantValue_13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblCTEMP_XX_KONST_13
        '
        Me._lblCTEMP_XX_KONST_13.BackColor = System.Drawing.SystemColors.Control
        Me._lblCTEMP_XX_KONST_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblCTEMP_XX_KONST_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCTEMP_XX_KONST_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCTEMP_XX_KONST.SetIndex(Me._lblCTEMP_XX_KONST_13, CType(13, Short))
        Me._lblCTEMP_XX_KONST_13.Location = New System.Drawing.Point(8, 64)
        Me._lblCTEMP_XX_KONST_13.Name = "_lblCTEMP_XX_KONST_13"
        Me._lblCTEMP_XX_KONST_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCTEMP_XX_KONST_13.Size = New System.Drawing.Size(169, 25)
        Me._lblCTEMP_XX_KONST_13.TabIndex = 183
        Me._lblCTEMP_XX_KONST_13.Text = "Vorgabe konstante Temperatur"
        Me._lblCTEMP_XX_KONST_13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblInputMIN_13
        '
        Me._lblInputMIN_13.BackColor = System.Drawing.SystemColors.Control
        Me._lblInputMIN_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInputMIN_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblInputMIN_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInputMIN.SetIndex(Me._lblInputMIN_13, CType(13, Short))
        Me._lblInputMIN_13.Location = New System.Drawing.Point(328, 16)
        Me._lblInputMIN_13.Name = "_lblInputMIN_13"
        Me._lblInputMIN_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInputMIN_13.Size = New System.Drawing.Size(169, 24)
        Me._lblInputMIN_13.TabIndex = 182
        Me._lblInputMIN_13.Text = "Wert bei 4mA"
        Me._lblInputMIN_13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblInputMINUnit_13
        '
        Me._lblInputMINUnit_13.BackColor = System.Drawing.SystemColors.Control
        Me._lblInputMINUnit_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInputMINUnit_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblInputMINUnit_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInputMINUnit.SetIndex(Me._lblInputMINUnit_13, CType(13, Short))
        Me._lblInputMINUnit_13.Location = New System.Drawing.Point(624, 16)
        Me._lblInputMINUnit_13.Name = "_lblInputMINUnit_13"
        Me._lblInputMINUnit_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInputMINUnit_13.Size = New System.Drawing.Size(65, 24)
        Me._lblInputMINUnit_13.TabIndex = 181
        '
        '_lblInputMAX_13
        '
        Me._lblInputMAX_13.BackColor = System.Drawing.SystemColors.Control
        Me._lblInputMAX_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInputMAX_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblInputMAX_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInputMAX.SetIndex(Me._lblInputMAX_13, CType(13, Short))
        Me._lblInputMAX_13.Location = New System.Drawing.Point(328, 40)
        Me._lblInputMAX_13.Name = "_lblInputMAX_13"
        Me._lblInputMAX_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInputMAX_13.Size = New System.Drawing.Size(169, 24)
        Me._lblInputMAX_13.TabIndex = 180
        Me._lblInputMAX_13.Text = "Wert bei 20mA"
        Me._lblInputMAX_13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblInputMAXUnit_13
        '
        Me._lblInputMAXUnit_13.BackColor = System.Drawing.SystemColors.Control
        Me._lblInputMAXUnit_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInputMAXUnit_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblInputMAXUnit_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInputMAXUnit.SetIndex(Me._lblInputMAXUnit_13, CType(13, Short))
        Me._lblInputMAXUnit_13.Location = New System.Drawing.Point(624, 40)
        Me._lblInputMAXUnit_13.Name = "_lblInputMAXUnit_13"
        Me._lblInputMAXUnit_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInputMAXUnit_13.Size = New System.Drawing.Size(65, 24)
        Me._lblInputMAXUnit_13.TabIndex = 179
        '
        '_tabSwitchInputs_TabPage14
        '
        Me._tabSwitchInputs_TabPage14.Controls.Add(Me._fraDefineInput_14)
        Me._tabSwitchInputs_TabPage14.Location = New System.Drawing.Point(4, 58)
        Me._tabSwitchInputs_TabPage14.Name = "_tabSwitchInputs_TabPage14"
        Me._tabSwitchInputs_TabPage14.Size = New System.Drawing.Size(745, 187)
        Me._tabSwitchInputs_TabPage14.TabIndex = 14
        Me._tabSwitchInputs_TabPage14.Text = "Tab 14"
        '
        '_fraDefineInput_14
        '
        Me._fraDefineInput_14.BackColor = System.Drawing.SystemColors.Control
        Me._fraDefineInput_14.Controls.Add(Me._txtDEFAULT_BY_ERROR_14)
        Me._fraDefineInput_14.Controls.Add(Me._cmbInputType_14)
        Me._fraDefineInput_14.Controls.Add(Me._chkConstantValue_14)
        Me._fraDefineInput_14.Controls.Add(Me._txtTEMP_XX_KONST_14)
        Me._fraDefineInput_14.Controls.Add(Me._txtInputMIN_14)
        Me._fraDefineInput_14.Controls.Add(Me._txtInputMAX_14)
        Me._fraDefineInput_14.Controls.Add(Me._lblDEFAULT_BY_ERROR_14)
        Me._fraDefineInput_14.Controls.Add(Me._lblInputType_14)
        Me._fraDefineInput_14.Controls.Add(Me._lblConstantValue_14)
        Me._fraDefineInput_14.Controls.Add(Me._lblCTEMP_XX_KONST_14)
        Me._fraDefineInput_14.Controls.Add(Me._lblInputMIN_14)
        Me._fraDefineInput_14.Controls.Add(Me._lblInputMINUnit_14)
        Me._fraDefineInput_14.Controls.Add(Me._lblInputMAX_14)
        Me._fraDefineInput_14.Controls.Add(Me._lblInputMAXUnit_14)
        Me._fraDefineInput_14.Controls.Add(Me._cmdSpeedSensorConf_14)
        Me._fraDefineInput_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fraDefineInput_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraDefineInput.SetIndex(Me._fraDefineInput_14, CType(14, Short))
        Me._fraDefineInput_14.Location = New System.Drawing.Point(3, 25)
        Me._fraDefineInput_14.Name = "_fraDefineInput_14"
        Me._fraDefineInput_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraDefineInput_14.Size = New System.Drawing.Size(697, 153)
        Me._fraDefineInput_14.TabIndex = 186
        Me._fraDefineInput_14.TabStop = False
        Me._fraDefineInput_14.Text = "Eingang definieren"
        '
        '_txtDEFAULT_BY_ERROR_14
        '
        Me._txtDEFAULT_BY_ERROR_14.AcceptsReturn = True
        Me._txtDEFAULT_BY_ERROR_14.BackColor = System.Drawing.SystemColors.Window
        Me._txtDEFAULT_BY_ERROR_14.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtDEFAULT_BY_ERROR_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtDEFAULT_BY_ERROR_14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDEFAULT_BY_ERROR.SetIndex(Me._txtDEFAULT_BY_ERROR_14, CType(14, Short))
        Me._txtDEFAULT_BY_ERROR_14.Location = New System.Drawing.Point(184, 96)
        Me._txtDEFAULT_BY_ERROR_14.MaxLength = 0
        Me._txtDEFAULT_BY_ERROR_14.Name = "_txtDEFAULT_BY_ERROR_14"
        Me._txtDEFAULT_BY_ERROR_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtDEFAULT_BY_ERROR_14.Size = New System.Drawing.Size(113, 23)
        Me._txtDEFAULT_BY_ERROR_14.TabIndex = 448
        Me._txtDEFAULT_BY_ERROR_14.Text = "0"
        '
        '_cmbInputType_14
        '
        Me._cmbInputType_14.BackColor = System.Drawing.SystemColors.Window
        Me._cmbInputType_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmbInputType_14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cmbInputType_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmbInputType_14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbInputType.SetIndex(Me._cmbInputType_14, CType(14, Short))
        Me._cmbInputType_14.Location = New System.Drawing.Point(184, 16)
        Me._cmbInputType_14.Name = "_cmbInputType_14"
        Me._cmbInputType_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmbInputType_14.Size = New System.Drawing.Size(192, 24)
        Me._cmbInputType_14.TabIndex = 191
        '
        '_chkConstantValue_14
        '
        Me._chkConstantValue_14.BackColor = System.Drawing.SystemColors.Control
        Me._chkConstantValue_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkConstantValue_14.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkConstantValue_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkConstantValue.SetIndex(Me._chkConstantValue_14, CType(14, Short))
        Me._chkConstantValue_14.Location = New System.Drawing.Point(184, 40)
        Me._chkConstantValue_14.Name = "_chkConstantValue_14"
        Me._chkConstantValue_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkConstantValue_14.Size = New System.Drawing.Size(17, 17)
        Me._chkConstantValue_14.TabIndex = 190
        Me._chkConstantValue_14.UseVisualStyleBackColor = False
        '
        '_txtTEMP_XX_KONST_14
        '
        Me._txtTEMP_XX_KONST_14.AcceptsReturn = True
        Me._txtTEMP_XX_KONST_14.BackColor = System.Drawing.SystemColors.Window
        Me._txtTEMP_XX_KONST_14.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtTEMP_XX_KONST_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtTEMP_XX_KONST_14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTEMP_XX_KONST.SetIndex(Me._txtTEMP_XX_KONST_14, CType(14, Short))
        Me._txtTEMP_XX_KONST_14.Location = New System.Drawing.Point(184, 64)
        Me._txtTEMP_XX_KONST_14.MaxLength = 0
        Me._txtTEMP_XX_KONST_14.Name = "_txtTEMP_XX_KONST_14"
        Me._txtTEMP_XX_KONST_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtTEMP_XX_KONST_14.Size = New System.Drawing.Size(113, 23)
        Me._txtTEMP_XX_KONST_14.TabIndex = 189
        Me._txtTEMP_XX_KONST_14.Text = "20"
        '
        '_txtInputMIN_14
        '
        Me._txtInputMIN_14.AcceptsReturn = True
        Me._txtInputMIN_14.BackColor = System.Drawing.SystemColors.Window
        Me._txtInputMIN_14.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtInputMIN_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtInputMIN_14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtInputMIN.SetIndex(Me._txtInputMIN_14, CType(14, Short))
        Me._txtInputMIN_14.Location = New System.Drawing.Point(504, 16)
        Me._txtInputMIN_14.MaxLength = 0
        Me._txtInputMIN_14.Name = "_txtInputMIN_14"
        Me._txtInputMIN_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtInputMIN_14.Size = New System.Drawing.Size(113, 23)
        Me._txtInputMIN_14.TabIndex = 188
        Me._txtInputMIN_14.Text = "0"
        '
        '_txtInputMAX_14
        '
        Me._txtInputMAX_14.AcceptsReturn = True
        Me._txtInputMAX_14.BackColor = System.Drawing.SystemColors.Window
        Me._txtInputMAX_14.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtInputMAX_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtInputMAX_14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtInputMAX.SetIndex(Me._txtInputMAX_14, CType(14, Short))
        Me._txtInputMAX_14.Location = New System.Drawing.Point(504, 40)
        Me._txtInputMAX_14.MaxLength = 0
        Me._txtInputMAX_14.Name = "_txtInputMAX_14"
        Me._txtInputMAX_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtInputMAX_14.Size = New System.Drawing.Size(113, 23)
        Me._txtInputMAX_14.TabIndex = 187
        Me._txtInputMAX_14.Text = "10"
        '
        '_lblDEFAULT_BY_ERROR_14
        '
        Me._lblDEFAULT_BY_ERROR_14.BackColor = System.Drawing.SystemColors.Control
        Me._lblDEFAULT_BY_ERROR_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDEFAULT_BY_ERROR_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDEFAULT_BY_ERROR_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDEFAULT_BY_ERROR.SetIndex(Me._lblDEFAULT_BY_ERROR_14, CType(14, Short))
        Me._lblDEFAULT_BY_ERROR_14.Location = New System.Drawing.Point(8, 96)
        Me._lblDEFAULT_BY_ERROR_14.Name = "_lblDEFAULT_BY_ERROR_14"
        Me._lblDEFAULT_BY_ERROR_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDEFAULT_BY_ERROR_14.Size = New System.Drawing.Size(169, 24)
        Me._lblDEFAULT_BY_ERROR_14.TabIndex = 449
        Me._lblDEFAULT_BY_ERROR_14.Text = "Fehlerwert"
        Me._lblDEFAULT_BY_ERROR_14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblInputType_14
        '
        Me._lblInputType_14.BackColor = System.Drawing.SystemColors.Control
        Me._lblInputType_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInputType_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblInputType_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInputType.SetIndex(Me._lblInputType_14, CType(14, Short))
        Me._lblInputType_14.Location = New System.Drawing.Point(8, 19)
        Me._lblInputType_14.Name = "_lblInputType_14"
        Me._lblInputType_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInputType_14.Size = New System.Drawing.Size(169, 20)
        Me._lblInputType_14.TabIndex = 198
        Me._lblInputType_14.Text = "Eingangstyp"
        Me._lblInputType_14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblConstantValue_14
        '
        Me._lblConstantValue_14.BackColor = System.Drawing.SystemColors.Control
        Me._lblConstantValue_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblConstantValue_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblConstantValue_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblConstantValue.SetIndex(Me._lblConstantValue_14, CType(14, Short))
        Me._lblConstantValue_14.Location = New System.Drawing.Point(8, 40)
        Me._lblConstantValue_14.Name = "_lblConstantValue_14"
        Me._lblConstantValue_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblConstantValue_14.Size = New System.Drawing.Size(169, 25)
        Me._lblConstantValue_14.TabIndex = 197
        Me._lblConstantValue_14.Text = "Konstantwert Ja/Nein"
        Me._lblConstantValue_14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblCTEMP_XX_KONST_14
        '
        Me._lblCTEMP_XX_KONST_14.BackColor = System.Drawing.SystemColors.Control
        Me._lblCTEMP_XX_KONST_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblCTEMP_XX_KONST_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCTEMP_XX_KONST_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCTEMP_XX_KONST.SetIndex(Me._lblCTEMP_XX_KONST_14, CType(14, Short))
        Me._lblCTEMP_XX_KONST_14.Location = New System.Drawing.Point(8, 64)
        Me._lblCTEMP_XX_KONST_14.Name = "_lblCTEMP_XX_KONST_14"
        Me._lblCTEMP_XX_KONST_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCTEMP_XX_KONST_14.Size = New System.Drawing.Size(169, 25)
        Me._lblCTEMP_XX_KONST_14.TabIndex = 196
        Me._lblCTEMP_XX_KONST_14.Text = "Vorgabe konstante Temperatur"
        Me._lblCTEMP_XX_KONST_14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblInputMIN_14
        '
        Me._lblInputMIN_14.BackColor = System.Drawing.SystemColors.Control
        Me._lblInputMIN_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInputMIN_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblInputMIN_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInputMIN.SetIndex(Me._lblInputMIN_14, CType(14, Short))
        Me._lblInputMIN_14.Location = New System.Drawing.Point(328, 16)
        Me._lblInputMIN_14.Name = "_lblInputMIN_14"
        Me._lblInputMIN_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInputMIN_14.Size = New System.Drawing.Size(169, 24)
        Me._lblInputMIN_14.TabIndex = 195
        Me._lblInputMIN_14.Text = "Wert bei 4mA"
        Me._lblInputMIN_14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblInputMINUnit_14
        '
        Me._lblInputMINUnit_14.BackColor = System.Drawing.SystemColors.Control
        Me._lblInputMINUnit_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInputMINUnit_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblInputMINUnit_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInputMINUnit.SetIndex(Me._lblInputMINUnit_14, CType(14, Short))
        Me._lblInputMINUnit_14.Location = New System.Drawing.Point(624, 16)
        Me._lblInputMINUnit_14.Name = "_lblInputMINUnit_14"
        Me._lblInputMINUnit_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInputMINUnit_14.Size = New System.Drawing.Size(65, 24)
        Me._lblInputMINUnit_14.TabIndex = 194
        '
        '_lblInputMAX_14
        '
        Me._lblInputMAX_14.BackColor = System.Drawing.SystemColors.Control
        Me._lblInputMAX_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInputMAX_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblInputMAX_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInputMAX.SetIndex(Me._lblInputMAX_14, CType(14, Short))
        Me._lblInputMAX_14.Location = New System.Drawing.Point(328, 40)
        Me._lblInputMAX_14.Name = "_lblInputMAX_14"
        Me._lblInputMAX_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInputMAX_14.Size = New System.Drawing.Size(169, 24)
        Me._lblInputMAX_14.TabIndex = 193
        Me._lblInputMAX_14.Text = "Wert bei 20mA"
        Me._lblInputMAX_14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblInputMAXUnit_14
        '
        Me._lblInputMAXUnit_14.BackColor = System.Drawing.SystemColors.Control
        Me._lblInputMAXUnit_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInputMAXUnit_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblInputMAXUnit_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInputMAXUnit.SetIndex(Me._lblInputMAXUnit_14, CType(14, Short))
        Me._lblInputMAXUnit_14.Location = New System.Drawing.Point(624, 40)
        Me._lblInputMAXUnit_14.Name = "_lblInputMAXUnit_14"
        Me._lblInputMAXUnit_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInputMAXUnit_14.Size = New System.Drawing.Size(65, 24)
        Me._lblInputMAXUnit_14.TabIndex = 192
        '
        '_tabSwitchInputs_TabPage15
        '
        Me._tabSwitchInputs_TabPage15.Controls.Add(Me._fraDefineInput_15)
        Me._tabSwitchInputs_TabPage15.Location = New System.Drawing.Point(4, 58)
        Me._tabSwitchInputs_TabPage15.Name = "_tabSwitchInputs_TabPage15"
        Me._tabSwitchInputs_TabPage15.Size = New System.Drawing.Size(745, 187)
        Me._tabSwitchInputs_TabPage15.TabIndex = 15
        Me._tabSwitchInputs_TabPage15.Text = "Tab 15"
        '
        '_fraDefineInput_15
        '
        Me._fraDefineInput_15.BackColor = System.Drawing.SystemColors.Control
        Me._fraDefineInput_15.Controls.Add(Me._txtDEFAULT_BY_ERROR_15)
        Me._fraDefineInput_15.Controls.Add(Me._cmbInputType_15)
        Me._fraDefineInput_15.Controls.Add(Me._chkConstantValue_15)
        Me._fraDefineInput_15.Controls.Add(Me._txtTEMP_XX_KONST_15)
        Me._fraDefineInput_15.Controls.Add(Me._txtInputMIN_15)
        Me._fraDefineInput_15.Controls.Add(Me._txtInputMAX_15)
        Me._fraDefineInput_15.Controls.Add(Me._lblDEFAULT_BY_ERROR_15)
        Me._fraDefineInput_15.Controls.Add(Me._lblInputType_15)
        Me._fraDefineInput_15.Controls.Add(Me._lblConstantValue_15)
        Me._fraDefineInput_15.Controls.Add(Me._lblCTEMP_XX_KONST_15)
        Me._fraDefineInput_15.Controls.Add(Me._lblInputMIN_15)
        Me._fraDefineInput_15.Controls.Add(Me._lblInputMINUnit_15)
        Me._fraDefineInput_15.Controls.Add(Me._lblInputMAX_15)
        Me._fraDefineInput_15.Controls.Add(Me._lblInputMAXUnit_15)
        Me._fraDefineInput_15.Controls.Add(Me._cmdSpeedSensorConf_15)
        Me._fraDefineInput_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fraDefineInput_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraDefineInput.SetIndex(Me._fraDefineInput_15, CType(15, Short))
        Me._fraDefineInput_15.Location = New System.Drawing.Point(3, 27)
        Me._fraDefineInput_15.Name = "_fraDefineInput_15"
        Me._fraDefineInput_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraDefineInput_15.Size = New System.Drawing.Size(697, 153)
        Me._fraDefineInput_15.TabIndex = 199
        Me._fraDefineInput_15.TabStop = False
        Me._fraDefineInput_15.Text = "Eingang definieren"
        '
        '_txtDEFAULT_BY_ERROR_15
        '
        Me._txtDEFAULT_BY_ERROR_15.AcceptsReturn = True
        Me._txtDEFAULT_BY_ERROR_15.BackColor = System.Drawing.SystemColors.Window
        Me._txtDEFAULT_BY_ERROR_15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtDEFAULT_BY_ERROR_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtDEFAULT_BY_ERROR_15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDEFAULT_BY_ERROR.SetIndex(Me._txtDEFAULT_BY_ERROR_15, CType(15, Short))
        Me._txtDEFAULT_BY_ERROR_15.Location = New System.Drawing.Point(184, 96)
        Me._txtDEFAULT_BY_ERROR_15.MaxLength = 0
        Me._txtDEFAULT_BY_ERROR_15.Name = "_txtDEFAULT_BY_ERROR_15"
        Me._txtDEFAULT_BY_ERROR_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtDEFAULT_BY_ERROR_15.Size = New System.Drawing.Size(113, 23)
        Me._txtDEFAULT_BY_ERROR_15.TabIndex = 450
        Me._txtDEFAULT_BY_ERROR_15.Text = "0"
        '
        '_cmbInputType_15
        '
        Me._cmbInputType_15.BackColor = System.Drawing.SystemColors.Window
        Me._cmbInputType_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmbInputType_15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cmbInputType_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmbInputType_15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbInputType.SetIndex(Me._cmbInputType_15, CType(15, Short))
        Me._cmbInputType_15.Location = New System.Drawing.Point(184, 16)
        Me._cmbInputType_15.Name = "_cmbInputType_15"
        Me._cmbInputType_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmbInputType_15.Size = New System.Drawing.Size(193, 24)
        Me._cmbInputType_15.TabIndex = 204
        '
        '_chkConstantValue_15
        '
        Me._chkConstantValue_15.BackColor = System.Drawing.SystemColors.Control
        Me._chkConstantValue_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkConstantValue_15.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkConstantValue_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkConstantValue.SetIndex(Me._chkConstantValue_15, CType(15, Short))
        Me._chkConstantValue_15.Location = New System.Drawing.Point(184, 40)
        Me._chkConstantValue_15.Name = "_chkConstantValue_15"
        Me._chkConstantValue_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkConstantValue_15.Size = New System.Drawing.Size(17, 17)
        Me._chkConstantValue_15.TabIndex = 203
        Me._chkConstantValue_15.UseVisualStyleBackColor = False
        '
        '_txtTEMP_XX_KONST_15
        '
        Me._txtTEMP_XX_KONST_15.AcceptsReturn = True
        Me._txtTEMP_XX_KONST_15.BackColor = System.Drawing.SystemColors.Window
        Me._txtTEMP_XX_KONST_15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtTEMP_XX_KONST_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtTEMP_XX_KONST_15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTEMP_XX_KONST.SetIndex(Me._txtTEMP_XX_KONST_15, CType(15, Short))
        Me._txtTEMP_XX_KONST_15.Location = New System.Drawing.Point(184, 64)
        Me._txtTEMP_XX_KONST_15.MaxLength = 0
        Me._txtTEMP_XX_KONST_15.Name = "_txtTEMP_XX_KONST_15"
        Me._txtTEMP_XX_KONST_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtTEMP_XX_KONST_15.Size = New System.Drawing.Size(113, 23)
        Me._txtTEMP_XX_KONST_15.TabIndex = 202
        Me._txtTEMP_XX_KONST_15.Text = "20"
        '
        '_txtInputMIN_15
        '
        Me._txtInputMIN_15.AcceptsReturn = True
        Me._txtInputMIN_15.BackColor = System.Drawing.SystemColors.Window
        Me._txtInputMIN_15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtInputMIN_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtInputMIN_15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtInputMIN.SetIndex(Me._txtInputMIN_15, CType(15, Short))
        Me._txtInputMIN_15.Location = New System.Drawing.Point(504, 16)
        Me._txtInputMIN_15.MaxLength = 0
        Me._txtInputMIN_15.Name = "_txtInputMIN_15"
        Me._txtInputMIN_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtInputMIN_15.Size = New System.Drawing.Size(113, 23)
        Me._txtInputMIN_15.TabIndex = 201
        Me._txtInputMIN_15.Text = "0"
        '
        '_txtInputMAX_15
        '
        Me._txtInputMAX_15.AcceptsReturn = True
        Me._txtInputMAX_15.BackColor = System.Drawing.SystemColors.Window
        Me._txtInputMAX_15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtInputMAX_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtInputMAX_15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtInputMAX.SetIndex(Me._txtInputMAX_15, CType(15, Short))
        Me._txtInputMAX_15.Location = New System.Drawing.Point(504, 40)
        Me._txtInputMAX_15.MaxLength = 0
        Me._txtInputMAX_15.Name = "_txtInputMAX_15"
        Me._txtInputMAX_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtInputMAX_15.Size = New System.Drawing.Size(113, 23)
        Me._txtInputMAX_15.TabIndex = 200
        Me._txtInputMAX_15.Text = "10"
        '
        '_lblDEFAULT_BY_ERROR_15
        '
        Me._lblDEFAULT_BY_ERROR_15.BackColor = System.Drawing.SystemColors.Control
        Me._lblDEFAULT_BY_ERROR_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDEFAULT_BY_ERROR_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDEFAULT_BY_ERROR_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDEFAULT_BY_ERROR.SetIndex(Me._lblDEFAULT_BY_ERROR_15, CType(15, Short))
        Me._lblDEFAULT_BY_ERROR_15.Location = New System.Drawing.Point(8, 96)
        Me._lblDEFAULT_BY_ERROR_15.Name = "_lblDEFAULT_BY_ERROR_15"
        Me._lblDEFAULT_BY_ERROR_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDEFAULT_BY_ERROR_15.Size = New System.Drawing.Size(169, 24)
        Me._lblDEFAULT_BY_ERROR_15.TabIndex = 451
        Me._lblDEFAULT_BY_ERROR_15.Text = "Fehlerwert"
        Me._lblDEFAULT_BY_ERROR_15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblInputType_15
        '
        Me._lblInputType_15.BackColor = System.Drawing.SystemColors.Control
        Me._lblInputType_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInputType_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblInputType_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInputType.SetIndex(Me._lblInputType_15, CType(15, Short))
        Me._lblInputType_15.Location = New System.Drawing.Point(8, 19)
        Me._lblInputType_15.Name = "_lblInputType_15"
        Me._lblInputType_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInputType_15.Size = New System.Drawing.Size(169, 20)
        Me._lblInputType_15.TabIndex = 211
        Me._lblInputType_15.Text = "Eingangstyp"
        Me._lblInputType_15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblConstantValue_15
        '
        Me._lblConstantValue_15.BackColor = System.Drawing.SystemColors.Control
        Me._lblConstantValue_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblConstantValue_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblConstantValue_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblConstantValue.SetIndex(Me._lblConstantValue_15, CType(15, Short))
        Me._lblConstantValue_15.Location = New System.Drawing.Point(8, 40)
        Me._lblConstantValue_15.Name = "_lblConstantValue_15"
        Me._lblConstantValue_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblConstantValue_15.Size = New System.Drawing.Size(169, 25)
        Me._lblConstantValue_15.TabIndex = 210
        Me._lblConstantValue_15.Text = "Konstantwert Ja/Nein"
        Me._lblConstantValue_15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblCTEMP_XX_KONST_15
        '
        Me._lblCTEMP_XX_KONST_15.BackColor = System.Drawing.SystemColors.Control
        Me._lblCTEMP_XX_KONST_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblCTEMP_XX_KONST_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCTEMP_XX_KONST_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCTEMP_XX_KONST.SetIndex(Me._lblCTEMP_XX_KONST_15, CType(15, Short))
        Me._lblCTEMP_XX_KONST_15.Location = New System.Drawing.Point(8, 64)
        Me._lblCTEMP_XX_KONST_15.Name = "_lblCTEMP_XX_KONST_15"
        Me._lblCTEMP_XX_KONST_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCTEMP_XX_KONST_15.Size = New System.Drawing.Size(169, 25)
        Me._lblCTEMP_XX_KONST_15.TabIndex = 209
        Me._lblCTEMP_XX_KONST_15.Text = "Vorgabe konstante Temperatur"
        Me._lblCTEMP_XX_KONST_15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblInputMIN_15
        '
        Me._lblInputMIN_15.BackColor = System.Drawing.SystemColors.Control
        Me._lblInputMIN_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInputMIN_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblInputMIN_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInputMIN.SetIndex(Me._lblInputMIN_15, CType(15, Short))
        Me._lblInputMIN_15.Location = New System.Drawing.Point(328, 16)
        Me._lblInputMIN_15.Name = "_lblInputMIN_15"
        Me._lblInputMIN_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInputMIN_15.Size = New System.Drawing.Size(169, 24)
        Me._lblInputMIN_15.TabIndex = 208
        Me._lblInputMIN_15.Text = "Wert bei 4mA"
        Me._lblInputMIN_15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblInputMINUnit_15
        '
        Me._lblInputMINUnit_15.BackColor = System.Drawing.SystemColors.Control
        Me._lblInputMINUnit_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInputMINUnit_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblInputMINUnit_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInputMINUnit.SetIndex(Me._lblInputMINUnit_15, CType(15, Short))
        Me._lblInputMINUnit_15.Location = New System.Drawing.Point(624, 16)
        Me._lblInputMINUnit_15.Name = "_lblInputMINUnit_15"
        Me._lblInputMINUnit_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInputMINUnit_15.Size = New System.Drawing.Size(65, 24)
        Me._lblInputMINUnit_15.TabIndex = 207
        '
        '_lblInputMAX_15
        '
        Me._lblInputMAX_15.BackColor = System.Drawing.SystemColors.Control
        Me._lblInputMAX_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInputMAX_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblInputMAX_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInputMAX.SetIndex(Me._lblInputMAX_15, CType(15, Short))
        Me._lblInputMAX_15.Location = New System.Drawing.Point(328, 40)
        Me._lblInputMAX_15.Name = "_lblInputMAX_15"
        Me._lblInputMAX_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInputMAX_15.Size = New System.Drawing.Size(169, 24)
        Me._lblInputMAX_15.TabIndex = 206
        Me._lblInputMAX_15.Text = "Wert bei 20mA"
        Me._lblInputMAX_15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblInputMAXUnit_15
        '
        Me._lblInputMAXUnit_15.BackColor = System.Drawing.SystemColors.Control
        Me._lblInputMAXUnit_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInputMAXUnit_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblInputMAXUnit_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInputMAXUnit.SetIndex(Me._lblInputMAXUnit_15, CType(15, Short))
        Me._lblInputMAXUnit_15.Location = New System.Drawing.Point(624, 40)
        Me._lblInputMAXUnit_15.Name = "_lblInputMAXUnit_15"
        Me._lblInputMAXUnit_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInputMAXUnit_15.Size = New System.Drawing.Size(65, 24)
        Me._lblInputMAXUnit_15.TabIndex = 205
        '
        '_tabSwitchInputs_TabPage16
        '
        Me._tabSwitchInputs_TabPage16.Controls.Add(Me._fraDefineInput_16)
        Me._tabSwitchInputs_TabPage16.Location = New System.Drawing.Point(4, 58)
        Me._tabSwitchInputs_TabPage16.Name = "_tabSwitchInputs_TabPage16"
        Me._tabSwitchInputs_TabPage16.Size = New System.Drawing.Size(745, 187)
        Me._tabSwitchInputs_TabPage16.TabIndex = 16
        Me._tabSwitchInputs_TabPage16.Text = "Tab 16"
        '
        '_fraDefineInput_16
        '
        Me._fraDefineInput_16.BackColor = System.Drawing.SystemColors.Control
        Me._fraDefineInput_16.Controls.Add(Me._txtDEFAULT_BY_ERROR_16)
        Me._fraDefineInput_16.Controls.Add(Me._cmbInputType_16)
        Me._fraDefineInput_16.Controls.Add(Me._chkConstantValue_16)
        Me._fraDefineInput_16.Controls.Add(Me._txtTEMP_XX_KONST_16)
        Me._fraDefineInput_16.Controls.Add(Me._txtInputMIN_16)
        Me._fraDefineInput_16.Controls.Add(Me._txtInputMAX_16)
        Me._fraDefineInput_16.Controls.Add(Me._lblDEFAULT_BY_ERROR_16)
        Me._fraDefineInput_16.Controls.Add(Me._lblInputType_16)
        Me._fraDefineInput_16.Controls.Add(Me._lblConstantValue_16)
        Me._fraDefineInput_16.Controls.Add(Me._lblCTEMP_XX_KONST_16)
        Me._fraDefineInput_16.Controls.Add(Me._lblInputMIN_16)
        Me._fraDefineInput_16.Controls.Add(Me._lblInputMINUnit_16)
        Me._fraDefineInput_16.Controls.Add(Me._lblInputMAX_16)
        Me._fraDefineInput_16.Controls.Add(Me._lblInputMAXUnit_16)
        Me._fraDefineInput_16.Controls.Add(Me._cmdSpeedSensorConf_16)
        Me._fraDefineInput_16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fraDefineInput_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraDefineInput.SetIndex(Me._fraDefineInput_16, CType(16, Short))
        Me._fraDefineInput_16.Location = New System.Drawing.Point(3, 25)
        Me._fraDefineInput_16.Name = "_fraDefineInput_16"
        Me._fraDefineInput_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraDefineInput_16.Size = New System.Drawing.Size(697, 153)
        Me._fraDefineInput_16.TabIndex = 212
        Me._fraDefineInput_16.TabStop = False
        Me._fraDefineInput_16.Text = "Eingang definieren"
        '
        '_txtDEFAULT_BY_ERROR_16
        '
        Me._txtDEFAULT_BY_ERROR_16.AcceptsReturn = True
        Me._txtDEFAULT_BY_ERROR_16.BackColor = System.Drawing.SystemColors.Window
        Me._txtDEFAULT_BY_ERROR_16.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtDEFAULT_BY_ERROR_16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtDEFAULT_BY_ERROR_16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDEFAULT_BY_ERROR.SetIndex(Me._txtDEFAULT_BY_ERROR_16, CType(16, Short))
        Me._txtDEFAULT_BY_ERROR_16.Location = New System.Drawing.Point(184, 96)
        Me._txtDEFAULT_BY_ERROR_16.MaxLength = 0
        Me._txtDEFAULT_BY_ERROR_16.Name = "_txtDEFAULT_BY_ERROR_16"
        Me._txtDEFAULT_BY_ERROR_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtDEFAULT_BY_ERROR_16.Size = New System.Drawing.Size(113, 23)
        Me._txtDEFAULT_BY_ERROR_16.TabIndex = 452
        Me._txtDEFAULT_BY_ERROR_16.Text = "0"
        '
        '_cmbInputType_16
        '
        Me._cmbInputType_16.BackColor = System.Drawing.SystemColors.Window
        Me._cmbInputType_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmbInputType_16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cmbInputType_16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmbInputType_16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbInputType.SetIndex(Me._cmbInputType_16, CType(16, Short))
        Me._cmbInputType_16.Location = New System.Drawing.Point(184, 16)
        Me._cmbInputType_16.Name = "_cmbInputType_16"
        Me._cmbInputType_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmbInputType_16.Size = New System.Drawing.Size(193, 24)
        Me._cmbInputType_16.TabIndex = 217
        '
        '_chkConstantValue_16
        '
        Me._chkConstantValue_16.BackColor = System.Drawing.SystemColors.Control
        Me._chkConstantValue_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkConstantValue_16.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkConstantValue_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkConstantValue.SetIndex(Me._chkConstantValue_16, CType(16, Short))
        Me._chkConstantValue_16.Location = New System.Drawing.Point(184, 40)
        Me._chkConstantValue_16.Name = "_chkConstantValue_16"
        Me._chkConstantValue_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkConstantValue_16.Size = New System.Drawing.Size(17, 17)
        Me._chkConstantValue_16.TabIndex = 216
        Me._chkConstantValue_16.UseVisualStyleBackColor = False
        '
        '_txtTEMP_XX_KONST_16
        '
        Me._txtTEMP_XX_KONST_16.AcceptsReturn = True
        Me._txtTEMP_XX_KONST_16.BackColor = System.Drawing.SystemColors.Window
        Me._txtTEMP_XX_KONST_16.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtTEMP_XX_KONST_16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtTEMP_XX_KONST_16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTEMP_XX_KONST.SetIndex(Me._txtTEMP_XX_KONST_16, CType(16, Short))
        Me._txtTEMP_XX_KONST_16.Location = New System.Drawing.Point(184, 64)
        Me._txtTEMP_XX_KONST_16.MaxLength = 0
        Me._txtTEMP_XX_KONST_16.Name = "_txtTEMP_XX_KONST_16"
        Me._txtTEMP_XX_KONST_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtTEMP_XX_KONST_16.Size = New System.Drawing.Size(113, 23)
        Me._txtTEMP_XX_KONST_16.TabIndex = 215
        Me._txtTEMP_XX_KONST_16.Text = "20"
        '
        '_txtInputMIN_16
        '
        Me._txtInputMIN_16.AcceptsReturn = True
        Me._txtInputMIN_16.BackColor = System.Drawing.SystemColors.Window
        Me._txtInputMIN_16.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtInputMIN_16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtInputMIN_16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtInputMIN.SetIndex(Me._txtInputMIN_16, CType(16, Short))
        Me._txtInputMIN_16.Location = New System.Drawing.Point(504, 16)
        Me._txtInputMIN_16.MaxLength = 0
        Me._txtInputMIN_16.Name = "_txtInputMIN_16"
        Me._txtInputMIN_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtInputMIN_16.Size = New System.Drawing.Size(113, 23)
        Me._txtInputMIN_16.TabIndex = 214
        Me._txtInputMIN_16.Text = "0"
        '
        '_txtInputMAX_16
        '
        Me._txtInputMAX_16.AcceptsReturn = True
        Me._txtInputMAX_16.BackColor = System.Drawing.SystemColors.Window
        Me._txtInputMAX_16.Cursor = System.Windows.Forms.Cursors.IBeam
    End Sub
End Class
