Partial Friend Class frmInputIOConfig
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
        Me._txtDEFAULT_BY_ERROR_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtDEFAULT_BY_ERROR_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDEFAULT_BY_ERROR.SetIndex(Me._txtDEFAULT_BY_ERROR_9, CType(9, Short))
        Me._txtDEFAULT_BY_ERROR_9.Location = New System.Drawing.Point(184, 96)
        Me._txtDEFAULT_BY_ERROR_9.MaxLength = 0
        Me._txtDEFAULT_BY_ERROR_9.Name = "_txtDEFAULT_BY_ERROR_9"
        Me._txtDEFAULT_BY_ERROR_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtDEFAULT_BY_ERROR_9.Size = New System.Drawing.Size(113, 23)
        Me._txtDEFAULT_BY_ERROR_9.TabIndex = 438
        Me._txtDEFAULT_BY_ERROR_9.Text = "0"
        '
        '_cmbInputType_9
        '
        Me._cmbInputType_9.BackColor = System.Drawing.SystemColors.Window
        Me._cmbInputType_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmbInputType_9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cmbInputType_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmbInputType_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbInputType.SetIndex(Me._cmbInputType_9, CType(9, Short))
        Me._cmbInputType_9.Location = New System.Drawing.Point(184, 16)
        Me._cmbInputType_9.Name = "_cmbInputType_9"
        Me._cmbInputType_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmbInputType_9.Size = New System.Drawing.Size(192, 24)
        Me._cmbInputType_9.TabIndex = 126
        '
        '_chkConstantValue_9
        '
        Me._chkConstantValue_9.BackColor = System.Drawing.SystemColors.Control
        Me._chkConstantValue_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkConstantValue_9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkConstantValue_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkConstantValue.SetIndex(Me._chkConstantValue_9, CType(9, Short))
        Me._chkConstantValue_9.Location = New System.Drawing.Point(184, 40)
        Me._chkConstantValue_9.Name = "_chkConstantValue_9"
        Me._chkConstantValue_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkConstantValue_9.Size = New System.Drawing.Size(17, 17)
        Me._chkConstantValue_9.TabIndex = 125
        Me._chkConstantValue_9.UseVisualStyleBackColor = False
        '
        '_txtTEMP_XX_KONST_9
        '
        Me._txtTEMP_XX_KONST_9.AcceptsReturn = True
        Me._txtTEMP_XX_KONST_9.BackColor = System.Drawing.SystemColors.Window
        Me._txtTEMP_XX_KONST_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtTEMP_XX_KONST_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtTEMP_XX_KONST_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTEMP_XX_KONST.SetIndex(Me._txtTEMP_XX_KONST_9, CType(9, Short))
        Me._txtTEMP_XX_KONST_9.Location = New System.Drawing.Point(184, 64)
        Me._txtTEMP_XX_KONST_9.MaxLength = 0
        Me._txtTEMP_XX_KONST_9.Name = "_txtTEMP_XX_KONST_9"
        Me._txtTEMP_XX_KONST_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtTEMP_XX_KONST_9.Size = New System.Drawing.Size(113, 23)
        Me._txtTEMP_XX_KONST_9.TabIndex = 124
        Me._txtTEMP_XX_KONST_9.Text = "20"
        '
        '_txtInputMIN_9
        '
        Me._txtInputMIN_9.AcceptsReturn = True
        Me._txtInputMIN_9.BackColor = System.Drawing.SystemColors.Window
        Me._txtInputMIN_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtInputMIN_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtInputMIN_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtInputMIN.SetIndex(Me._txtInputMIN_9, CType(9, Short))
        Me._txtInputMIN_9.Location = New System.Drawing.Point(504, 16)
        Me._txtInputMIN_9.MaxLength = 0
        Me._txtInputMIN_9.Name = "_txtInputMIN_9"
        Me._txtInputMIN_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtInputMIN_9.Size = New System.Drawing.Size(113, 23)
        Me._txtInputMIN_9.TabIndex = 123
        Me._txtInputMIN_9.Text = "0"
        '
        '_txtInputMAX_9
        '
        Me._txtInputMAX_9.AcceptsReturn = True
        Me._txtInputMAX_9.BackColor = System.Drawing.SystemColors.Window
        Me._txtInputMAX_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtInputMAX_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtInputMAX_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtInputMAX.SetIndex(Me._txtInputMAX_9, CType(9, Short))
        Me._txtInputMAX_9.Location = New System.Drawing.Point(504, 40)
        Me._txtInputMAX_9.MaxLength = 0
        Me._txtInputMAX_9.Name = "_txtInputMAX_9"
        Me._txtInputMAX_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtInputMAX_9.Size = New System.Drawing.Size(113, 23)
        Me._txtInputMAX_9.TabIndex = 122
        Me._txtInputMAX_9.Text = "10"
        '
        '_lblDEFAULT_BY_ERROR_9
        '
        Me._lblDEFAULT_BY_ERROR_9.BackColor = System.Drawing.SystemColors.Control
        Me._lblDEFAULT_BY_ERROR_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDEFAULT_BY_ERROR_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDEFAULT_BY_ERROR_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDEFAULT_BY_ERROR.SetIndex(Me._lblDEFAULT_BY_ERROR_9, CType(9, Short))
        Me._lblDEFAULT_BY_ERROR_9.Location = New System.Drawing.Point(8, 96)
        Me._lblDEFAULT_BY_ERROR_9.Name = "_lblDEFAULT_BY_ERROR_9"
        Me._lblDEFAULT_BY_ERROR_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDEFAULT_BY_ERROR_9.Size = New System.Drawing.Size(169, 24)
        Me._lblDEFAULT_BY_ERROR_9.TabIndex = 439
        Me._lblDEFAULT_BY_ERROR_9.Text = "Fehlerwert"
        Me._lblDEFAULT_BY_ERROR_9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblInputType_9
        '
        Me._lblInputType_9.BackColor = System.Drawing.SystemColors.Control
        Me._lblInputType_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInputType_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblInputType_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInputType.SetIndex(Me._lblInputType_9, CType(9, Short))
        Me._lblInputType_9.Location = New System.Drawing.Point(8, 19)
        Me._lblInputType_9.Name = "_lblInputType_9"
        Me._lblInputType_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInputType_9.Size = New System.Drawing.Size(169, 20)
        Me._lblInputType_9.TabIndex = 133
        Me._lblInputType_9.Text = "Eingangstyp"
        Me._lblInputType_9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblConstantValue_9
        '
        Me._lblConstantValue_9.BackColor = System.Drawing.SystemColors.Control
        Me._lblConstantValue_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblConstantValue_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblConstantValue_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblConstantValue.SetIndex(Me._lblConstantValue_9, CType(9, Short))
        Me._lblConstantValue_9.Location = New System.Drawing.Point(8, 40)
        Me._lblConstantValue_9.Name = "_lblConstantValue_9"
        Me._lblConstantValue_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblConstantValue_9.Size = New System.Drawing.Size(169, 25)
        Me._lblConstantValue_9.TabIndex = 132
        Me._lblConstantValue_9.Text = "Konstantwert Ja/Nein"
        Me._lblConstantValue_9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblCTEMP_XX_KONST_9
        '
        Me._lblCTEMP_XX_KONST_9.BackColor = System.Drawing.SystemColors.Control
        Me._lblCTEMP_XX_KONST_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblCTEMP_XX_KONST_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCTEMP_XX_KONST_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCTEMP_XX_KONST.SetIndex(Me._lblCTEMP_XX_KONST_9, CType(9, Short))
        Me._lblCTEMP_XX_KONST_9.Location = New System.Drawing.Point(8, 64)
        Me._lblCTEMP_XX_KONST_9.Name = "_lblCTEMP_XX_KONST_9"
        Me._lblCTEMP_XX_KONST_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCTEMP_XX_KONST_9.Size = New System.Drawing.Size(169, 25)
        Me._lblCTEMP_XX_KONST_9.TabIndex = 131
        Me._lblCTEMP_XX_KONST_9.Text = "Vorgabe konstante Temperatur"
        Me._lblCTEMP_XX_KONST_9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblInputMIN_9
        '
        Me._lblInputMIN_9.BackColor = System.Drawing.SystemColors.Control
        Me._lblInputMIN_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInputMIN_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblInputMIN_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInputMIN.SetIndex(Me._lblInputMIN_9, CType(9, Short))
        Me._lblInputMIN_9.Location = New System.Drawing.Point(328, 16)
        Me._lblInputMIN_9.Name = "_lblInputMIN_9"
        Me._lblInputMIN_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInputMIN_9.Size = New System.Drawing.Size(169, 24)
        Me._lblInputMIN_9.TabIndex = 130
        Me._lblInputMIN_9.Text = "Wert bei 4mA"
        Me._lblInputMIN_9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblInputMINUnit_9
        '
        Me._lblInputMINUnit_9.BackColor = System.Drawing.SystemColors.Control
        Me._lblInputMINUnit_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInputMINUnit_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblInputMINUnit_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInputMINUnit.SetIndex(Me._lblInputMINUnit_9, CType(9, Short))
        Me._lblInputMINUnit_9.Location = New System.Drawing.Point(624, 16)
        Me._lblInputMINUnit_9.Name = "_lblInputMINUnit_9"
        Me._lblInputMINUnit_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInputMINUnit_9.Size = New System.Drawing.Size(65, 24)
        Me._lblInputMINUnit_9.TabIndex = 129
        '
        '_lblInputMAX_9
        '
        Me._lblInputMAX_9.BackColor = System.Drawing.SystemColors.Control
        Me._lblInputMAX_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInputMAX_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblInputMAX_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInputMAX.SetIndex(Me._lblInputMAX_9, CType(9, Short))
        Me._lblInputMAX_9.Location = New System.Drawing.Point(328, 40)
        Me._lblInputMAX_9.Name = "_lblInputMAX_9"
        Me._lblInputMAX_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInputMAX_9.Size = New System.Drawing.Size(169, 24)
        Me._lblInputMAX_9.TabIndex = 128
        Me._lblInputMAX_9.Text = "Wert bei 20mA"
        Me._lblInputMAX_9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblInputMAXUnit_9
        '
        Me._lblInputMAXUnit_9.BackColor = System.Drawing.SystemColors.Control
        Me._lblInputMAXUnit_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInputMAXUnit_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblInputMAXUnit_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInputMAXUnit.SetIndex(Me._lblInputMAXUnit_9, CType(9, Short))
        Me._lblInputMAXUnit_9.Location = New System.Drawing.Point(624, 40)
        Me._lblInputMAXUnit_9.Name = "_lblInputMAXUnit_9"
        Me._lblInputMAXUnit_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInputMAXUnit_9.Size = New System.Drawing.Size(65, 24)
        Me._lblInputMAXUnit_9.TabIndex = 127
        '
        '_tabSwitchInputs_TabPage10
        '
        Me._tabSwitchInputs_TabPage10.Controls.Add(Me._fraDefineInput_10)
        Me._tabSwitchInputs_TabPage10.Location = New System.Drawing.Point(4, 58)
        Me._tabSwitchInputs_TabPage10.Name = "_tabSwitchInputs_TabPage10"
        Me._tabSwitchInputs_TabPage10.Size = New System.Drawing.Size(745, 187)
        Me._tabSwitchInputs_TabPage10.TabIndex = 10
        Me._tabSwitchInputs_TabPage10.Text = "Tab 10"
        '
        '_fraDefineInput_10
        '
        Me._fraDefineInput_10.BackColor = System.Drawing.SystemColors.Control
        Me._fraDefineInput_10.Controls.Add(Me._txtDEFAULT_BY_ERROR_10)
        Me._fraDefineInput_10.Controls.Add(Me._cmbInputType_10)
        Me._fraDefineInput_10.Controls.Add(Me._chkConstantValue_10)
        Me._fraDefineInput_10.Controls.Add(Me._txtTEMP_XX_KONST_10)
        Me._fraDefineInput_10.Controls.Add(Me._txtInputMIN_10)
        Me._fraDefineInput_10.Controls.Add(Me._txtInputMAX_10)
        Me._fraDefineInput_10.Controls.Add(Me._lblDEFAULT_BY_ERROR_10)
        Me._fraDefineInput_10.Controls.Add(Me._lblInputType_10)
        Me._fraDefineInput_10.Controls.Add(Me._lblConstantValue_10)
        Me._fraDefineInput_10.Controls.Add(Me._lblCTEMP_XX_KONST_10)
        Me._fraDefineInput_10.Controls.Add(Me._lblInputMIN_10)
        Me._fraDefineInput_10.Controls.Add(Me._lblInputMINUnit_10)
        Me._fraDefineInput_10.Controls.Add(Me._lblInputMAX_10)
        Me._fraDefineInput_10.Controls.Add(Me._lblInputMAXUnit_10)
        Me._fraDefineInput_10.Controls.Add(Me._cmdSpeedSensorConf_10)
        Me._fraDefineInput_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fraDefineInput_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraDefineInput.SetIndex(Me._fraDefineInput_10, CType(10, Short))
        Me._fraDefineInput_10.Location = New System.Drawing.Point(12, 24)
        Me._fraDefineInput_10.Name = "_fraDefineInput_10"
        Me._fraDefineInput_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraDefineInput_10.Size = New System.Drawing.Size(697, 153)
        Me._fraDefineInput_10.TabIndex = 134
        Me._fraDefineInput_10.TabStop = False
        Me._fraDefineInput_10.Text = "Eingang definieren"
        '
        '_txtDEFAULT_BY_ERROR_10
        '
        Me._txtDEFAULT_BY_ERROR_10.AcceptsReturn = True
        Me._txtDEFAULT_BY_ERROR_10.BackColor = System.Drawing.SystemColors.Window
        Me._txtDEFAULT_BY_ERROR_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtDEFAULT_BY_ERROR_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtDEFAULT_BY_ERROR_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDEFAULT_BY_ERROR.SetIndex(Me._txtDEFAULT_BY_ERROR_10, CType(10, Short))
        Me._txtDEFAULT_BY_ERROR_10.Location = New System.Drawing.Point(184, 96)
        Me._txtDEFAULT_BY_ERROR_10.MaxLength = 0
        Me._txtDEFAULT_BY_ERROR_10.Name = "_txtDEFAULT_BY_ERROR_10"
        Me._txtDEFAULT_BY_ERROR_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtDEFAULT_BY_ERROR_10.Size = New System.Drawing.Size(113, 23)
        Me._txtDEFAULT_BY_ERROR_10.TabIndex = 440
        Me._txtDEFAULT_BY_ERROR_10.Text = "0"
        '
        '_cmbInputType_10
        '
        Me._cmbInputType_10.BackColor = System.Drawing.SystemColors.Window
        Me._cmbInputType_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmbInputType_10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cmbInputType_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmbInputType_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbInputType.SetIndex(Me._cmbInputType_10, CType(10, Short))
        Me._cmbInputType_10.Location = New System.Drawing.Point(184, 16)
        Me._cmbInputType_10.Name = "_cmbInputType_10"
        Me._cmbInputType_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmbInputType_10.Size = New System.Drawing.Size(193, 24)
        Me._cmbInputType_10.TabIndex = 139
        '
        '_chkConstantValue_10
        '
        Me._chkConstantValue_10.BackColor = System.Drawing.SystemColors.Control
        Me._chkConstantValue_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkConstantValue_10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkConstantValue_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkConstantValue.SetIndex(Me._chkConstantValue_10, CType(10, Short))
        Me._chkConstantValue_10.Location = New System.Drawing.Point(184, 40)
        Me._chkConstantValue_10.Name = "_chkConstantValue_10"
        Me._chkConstantValue_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkConstantValue_10.Size = New System.Drawing.Size(17, 17)
        Me._chkConstantValue_10.TabIndex = 138
        Me._chkConstantValue_10.UseVisualStyleBackColor = False
        '
        '_txtTEMP_XX_KONST_10
        '
        Me._txtTEMP_XX_KONST_10.AcceptsReturn = True
        Me._txtTEMP_XX_KONST_10.BackColor = System.Drawing.SystemColors.Window
        Me._txtTEMP_XX_KONST_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtTEMP_XX_KONST_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtTEMP_XX_KONST_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTEMP_XX_KONST.SetIndex(Me._txtTEMP_XX_KONST_10, CType(10, Short))
        Me._txtTEMP_XX_KONST_10.Location = New System.Drawing.Point(184, 64)
        Me._txtTEMP_XX_KONST_10.MaxLength = 0
        Me._txtTEMP_XX_KONST_10.Name = "_txtTEMP_XX_KONST_10"
        Me._txtTEMP_XX_KONST_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtTEMP_XX_KONST_10.Size = New System.Drawing.Size(113, 23)
        Me._txtTEMP_XX_KONST_10.TabIndex = 137
        Me._txtTEMP_XX_KONST_10.Text = "20"
        '
        '_txtInputMIN_10
        '
        Me._txtInputMIN_10.AcceptsReturn = True
        Me._txtInputMIN_10.BackColor = System.Drawing.SystemColors.Window
        Me._txtInputMIN_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtInputMIN_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtInputMIN_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtInputMIN.SetIndex(Me._txtInputMIN_10, CType(10, Short))
        Me._txtInputMIN_10.Location = New System.Drawing.Point(504, 16)
        Me._txtInputMIN_10.MaxLength = 0
        Me._txtInputMIN_10.Name = "_txtInputMIN_10"
        Me._txtInputMIN_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtInputMIN_10.Size = New System.Drawing.Size(113, 23)
        Me._txtInputMIN_10.TabIndex = 136
        Me._txtInputMIN_10.Text = "0"
        '
        '_txtInputMAX_10
        '
        Me._txtInputMAX_10.AcceptsReturn = True
        Me._txtInputMAX_10.BackColor = System.Drawing.SystemColors.Window
        Me._txtInputMAX_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtInputMAX_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtInputMAX_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtInputMAX.SetIndex(Me._txtInputMAX_10, CType(10, Short))
        Me._txtInputMAX_10.Location = New System.Drawing.Point(504, 40)
        Me._txtInputMAX_10.MaxLength = 0
        Me._txtInputMAX_10.Name = "_txtInputMAX_10"
        Me._txtInputMAX_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtInputMAX_10.Size = New System.Drawing.Size(113, 23)
        Me._txtInputMAX_10.TabIndex = 135
        Me._txtInputMAX_10.Text = "10"
        '
        '_lblDEFAULT_BY_ERROR_10
        '
        Me._lblDEFAULT_BY_ERROR_10.BackColor = System.Drawing.SystemColors.Control
        Me._lblDEFAULT_BY_ERROR_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDEFAULT_BY_ERROR_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDEFAULT_BY_ERROR_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDEFAULT_BY_ERROR.SetIndex(Me._lblDEFAULT_BY_ERROR_10, CType(10, Short))
        Me._lblDEFAULT_BY_ERROR_10.Location = New System.Drawing.Point(8, 96)
        Me._lblDEFAULT_BY_ERROR_10.Name = "_lblDEFAULT_BY_ERROR_10"
        Me._lblDEFAULT_BY_ERROR_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDEFAULT_BY_ERROR_10.Size = New System.Drawing.Size(169, 24)
        Me._lblDEFAULT_BY_ERROR_10.TabIndex = 441
        Me._lblDEFAULT_BY_ERROR_10.Text = "Fehlerwert"
        Me._lblDEFAULT_BY_ERROR_10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblInputType_10
        '
        Me._lblInputType_10.BackColor = System.Drawing.SystemColors.Control
        Me._lblInputType_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInputType_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblInputType_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInputType.SetIndex(Me._lblInputType_10, CType(10, Short))
        Me._lblInputType_10.Location = New System.Drawing.Point(8, 19)
        Me._lblInputType_10.Name = "_lblInputType_10"
        Me._lblInputType_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInputType_10.Size = New System.Drawing.Size(169, 20)
        Me._lblInputType_10.TabIndex = 146
        Me._lblInputType_10.Text = "Eingangstyp"
        Me._lblInputType_10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblConstantValue_10
        '
        Me._lblConstantValue_10.BackColor = System.Drawing.SystemColors.Control
        Me._lblConstantValue_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblConstantValue_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblConstantValue_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblConstantValue.SetIndex(Me._lblConstantValue_10, CType(10, Short))
        Me._lblConstantValue_10.Location = New System.Drawing.Point(8, 40)
        Me._lblConstantValue_10.Name = "_lblConstantValue_10"
        Me._lblConstantValue_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblConstantValue_10.Size = New System.Drawing.Size(169, 25)
        Me._lblConstantValue_10.TabIndex = 145
        Me._lblConstantValue_10.Text = "Konstantwert Ja/Nein"
        Me._lblConstantValue_10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblCTEMP_XX_KONST_10
        '
        Me._lblCTEMP_XX_KONST_10.BackColor = System.Drawing.SystemColors.Control
        Me._lblCTEMP_XX_KONST_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblCTEMP_XX_KONST_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCTEMP_XX_KONST_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCTEMP_XX_KONST.SetIndex(Me._lblCTEMP_XX_KONST_10, CType(10, Short))
        Me._lblCTEMP_XX_KONST_10.Location = New System.Drawing.Point(8, 64)
        Me._lblCTEMP_XX_KONST_10.Name = "_lblCTEMP_XX_KONST_10"
        Me._lblCTEMP_XX_KONST_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCTEMP_XX_KONST_10.Size = New System.Drawing.Size(169, 25)
        Me._lblCTEMP_XX_KONST_10.TabIndex = 144
        Me._lblCTEMP_XX_KONST_10.Text = "Vorgabe konstante Temperatur"
        Me._lblCTEMP_XX_KONST_10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblInputMIN_10
        '
        Me._lblInputMIN_10.BackColor = System.Drawing.SystemColors.Control
        Me._lblInputMIN_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInputMIN_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblInputMIN_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInputMIN.SetIndex(Me._lblInputMIN_10, CType(10, Short))
        Me._lblInputMIN_10.Location = New System.Drawing.Point(328, 16)
        Me._lblInputMIN_10.Name = "_lblInputMIN_10"
        Me._lblInputMIN_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInputMIN_10.Size = New System.Drawing.Size(169, 24)
        Me._lblInputMIN_10.TabIndex = 143
        Me._lblInputMIN_10.Text = "Wert bei 4mA"
        Me._lblInputMIN_10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblInputMINUnit_10
        '
        Me._lblInputMINUnit_10.BackColor = System.Drawing.SystemColors.Control
        Me._lblInputMINUnit_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInputMINUnit_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblInputMINUnit_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInputMINUnit.SetIndex(Me._lblInputMINUnit_10, CType(10, Short))
        Me._lblInputMINUnit_10.Location = New System.Drawing.Point(624, 16)
        Me._lblInputMINUnit_10.Name = "_lblInputMINUnit_10"
        Me._lblInputMINUnit_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInputMINUnit_10.Size = New System.Drawing.Size(65, 24)
        Me._lblInputMINUnit_10.TabIndex = 142
        '
        '_lblInputMAX_10
        '
        Me._lblInputMAX_10.BackColor = System.Drawing.SystemColors.Control
        Me._lblInputMAX_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInputMAX_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblInputMAX_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInputMAX.SetIndex(Me._lblInputMAX_10, CType(10, Short))
        Me._lblInputMAX_10.Location = New System.Drawing.Point(328, 40)
        Me._lblInputMAX_10.Name = "_lblInputMAX_10"
        Me._lblInputMAX_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInputMAX_10.Size = New System.Drawing.Size(169, 24)
        Me._lblInputMAX_10.TabIndex = 141
        Me._lblInputMAX_10.Text = "Wert bei 20mA"
        Me._lblInputMAX_10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblInputMAXUnit_10
        '
        Me._lblInputMAXUnit_10.BackColor = System.Drawing.SystemColors.Control
        Me._lblInputMAXUnit_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInputMAXUnit_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblInputMAXUnit_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInputMAXUnit.SetIndex(Me._lblInputMAXUnit_10, CType(10, Short))
        Me._lblInputMAXUnit_10.Location = New System.Drawing.Point(624, 40)
        Me._lblInputMAXUnit_10.Name = "_lblInputMAXUnit_10"
        Me._lblInputMAXUnit_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInputMAXUnit_10.Size = New System.Drawing.Size(65, 24)
        Me._lblInputMAXUnit_10.TabIndex = 140
        '
        '_tabSwitchInputs_TabPage11
        '
        Me._tabSwitchInputs_TabPage11.Controls.Add(Me._fraDefineInput_11)
        Me._tabSwitchInputs_TabPage11.Location = New System.Drawing.Point(4, 58)
        Me._tabSwitchInputs_TabPage11.Name = "_tabSwitchInputs_TabPage11"
        Me._tabSwitchInputs_TabPage11.Size = New System.Drawing.Size(745, 187)
        Me._tabSwitchInputs_TabPage11.TabIndex = 11
        Me._tabSwitchInputs_TabPage11.Text = "Tab 11"
        '
        '_fraDefineInput_11
        '
        Me._fraDefineInput_11.BackColor = System.Drawing.SystemColors.Control
        Me._fraDefineInput_11.Controls.Add(Me._txtDEFAULT_BY_ERROR_11)
        Me._fraDefineInput_11.Controls.Add(Me._cmbInputType_11)
        Me._fraDefineInput_11.Controls.Add(Me._chkConstantValue_11)
        Me._fraDefineInput_11.Controls.Add(Me._txtTEMP_XX_KONST_11)
        Me._fraDefineInput_11.Controls.Add(Me._txtInputMIN_11)
        Me._fraDefineInput_11.Controls.Add(Me._txtInputMAX_11)
        Me._fraDefineInput_11.Controls.Add(Me._lblDEFAULT_BY_ERROR_11)
        Me._fraDefineInput_11.Controls.Add(Me._lblInputType_11)
        Me._fraDefineInput_11.Controls.Add(Me._lblConstantValue_11)
        Me._fraDefineInput_11.Controls.Add(Me._lblCTEMP_XX_KONST_11)
        Me._fraDefineInput_11.Controls.Add(Me._lblInputMIN_11)
        Me._fraDefineInput_11.Controls.Add(Me._lblInputMINUnit_11)
        Me._fraDefineInput_11.Controls.Add(Me._lblInputMAX_11)
        Me._fraDefineInput_11.Controls.Add(Me._lblInputMAXUnit_11)
        Me._fraDefineInput_11.Controls.Add(Me._cmdSpeedSensorConf_11)
        Me._fraDefineInput_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fraDefineInput_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraDefineInput.SetIndex(Me._fraDefineInput_11, CType(11, Short))
        Me._fraDefineInput_11.Location = New System.Drawing.Point(3, 26)
        Me._fraDefineInput_11.Name = "_fraDefineInput_11"
        Me._fraDefineInput_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraDefineInput_11.Size = New System.Drawing.Size(697, 153)
        Me._fraDefineInput_11.TabIndex = 147
        Me._fraDefineInput_11.TabStop = False
        Me._fraDefineInput_11.Text = "Eingang definieren"
        '
        '_txtDEFAULT_BY_ERROR_11
        '
        Me._txtDEFAULT_BY_ERROR_11.AcceptsReturn = True
        Me._txtDEFAULT_BY_ERROR_11.BackColor = System.Drawing.SystemColors.Window
        Me._txtDEFAULT_BY_ERROR_11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtDEFAULT_BY_ERROR_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtDEFAULT_BY_ERROR_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDEFAULT_BY_ERROR.SetIndex(Me._txtDEFAULT_BY_ERROR_11, CType(11, Short))
        Me._txtDEFAULT_BY_ERROR_11.Location = New System.Drawing.Point(184, 96)
        Me._txtDEFAULT_BY_ERROR_11.MaxLength = 0
        Me._txtDEFAULT_BY_ERROR_11.Name = "_txtDEFAULT_BY_ERROR_11"
        Me._txtDEFAULT_BY_ERROR_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtDEFAULT_BY_ERROR_11.Size = New System.Drawing.Size(113, 23)
        Me._txtDEFAULT_BY_ERROR_11.TabIndex = 442
        Me._txtDEFAULT_BY_ERROR_11.Text = "0"
        '
        '_cmbInputType_11
        '
        Me._cmbInputType_11.BackColor = System.Drawing.SystemColors.Window
        Me._cmbInputType_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmbInputType_11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cmbInputType_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmbInputType_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbInputType.SetIndex(Me._cmbInputType_11, CType(11, Short))
        Me._cmbInputType_11.Location = New System.Drawing.Point(184, 16)
        Me._cmbInputType_11.Name = "_cmbInputType_11"
        Me._cmbInputType_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmbInputType_11.Size = New System.Drawing.Size(193, 24)
        Me._cmbInputType_11.TabIndex = 152
        '
        '_chkConstantValue_11
        '
        Me._chkConstantValue_11.BackColor = System.Drawing.SystemColors.Control
        Me._chkConstantValue_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkConstantValue_11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkConstantValue_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkConstantValue.SetIndex(Me._chkConstantValue_11, CType(11, Short))
        Me._chkConstantValue_11.Location = New System.Drawing.Point(184, 40)
        Me._chkConstantValue_11.Name = "_chkConstantValue_11"
        Me._chkConstantValue_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkConstantValue_11.Size = New System.Drawing.Size(17, 17)
        Me._chkConstantValue_11.TabIndex = 151
        Me._chkConstantValue_11.UseVisualStyleBackColor = False
        '
        '_txtTEMP_XX_KONST_11
        '
        Me._txtTEMP_XX_KONST_11.AcceptsReturn = True
        Me._txtTEMP_XX_KONST_11.BackColor = System.Drawing.SystemColors.Window
        Me._txtTEMP_XX_KONST_11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtTEMP_XX_KONST_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtTEMP_XX_KONST_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTEMP_XX_KONST.SetIndex(Me._txtTEMP_XX_KONST_11, CType(11, Short))
        Me._txtTEMP_XX_KONST_11.Location = New System.Drawing.Point(184, 64)
        Me._txtTEMP_XX_KONST_11.MaxLength = 0
        Me._txtTEMP_XX_KONST_11.Name = "_txtTEMP_XX_KONST_11"
        Me._txtTEMP_XX_KONST_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtTEMP_XX_KONST_11.Size = New System.Drawing.Size(113, 23)
        Me._txtTEMP_XX_KONST_11.TabIndex = 150
        Me._txtTEMP_XX_KONST_11.Text = "20"
        '
        '_txtInputMIN_11
        '
        Me._txtInputMIN_11.AcceptsReturn = True
        Me._txtInputMIN_11.BackColor = System.Drawing.SystemColors.Window
        Me._txtInputMIN_11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtInputMIN_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtInputMIN_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtInputMIN.SetIndex(Me._txtInputMIN_11, CType(11, Short))
        Me._txtInputMIN_11.Location = New System.Drawing.Point(504, 16)
        Me._txtInputMIN_11.MaxLength = 0
        Me._txtInputMIN_11.Name = "_txtInputMIN_11"
        Me._txtInputMIN_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtInputMIN_11.Size = New System.Drawing.Size(113, 23)
        Me._txtInputMIN_11.TabIndex = 149
        Me._txtInputMIN_11.Text = "0"
        '
        '_txtInputMAX_11
        '
        Me._txtInputMAX_11.AcceptsReturn = True
        Me._txtInputMAX_11.BackColor = System.Drawing.SystemColors.Window
        Me._txtInputMAX_11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtInputMAX_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtInputMAX_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtInputMAX.SetIndex(Me._txtInputMAX_11, CType(11, Short))
        Me._txtInputMAX_11.Location = New System.Drawing.Point(504, 40)
        Me._txtInputMAX_11.MaxLength = 0
        Me._txtInputMAX_11.Name = "_txtInputMAX_11"
        Me._txtInputMAX_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtInputMAX_11.Size = New System.Drawing.Size(113, 23)
        Me._txtInputMAX_11.TabIndex = 148
        Me._txtInputMAX_11.Text = "10"
        '
        '_lblDEFAULT_BY_ERROR_11
        '
        Me._lblDEFAULT_BY_ERROR_11.BackColor = System.Drawing.SystemColors.Control
        Me._lblDEFAULT_BY_ERROR_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDEFAULT_BY_ERROR_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDEFAULT_BY_ERROR_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDEFAULT_BY_ERROR.SetIndex(Me._lblDEFAULT_BY_ERROR_11, CType(11, Short))
        Me._lblDEFAULT_BY_ERROR_11.Location = New System.Drawing.Point(8, 96)
        Me._lblDEFAULT_BY_ERROR_11.Name = "_lblDEFAULT_BY_ERROR_11"
        Me._lblDEFAULT_BY_ERROR_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDEFAULT_BY_ERROR_11.Size = New System.Drawing.Size(169, 24)
        Me._lblDEFAULT_BY_ERROR_11.TabIndex = 443
        Me._lblDEFAULT_BY_ERROR_11.Text = "Fehlerwert"
        Me._lblDEFAULT_BY_ERROR_11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblInputType_11
        '
        Me._lblInputType_11.BackColor = System.Drawing.SystemColors.Control
        Me._lblInputType_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInputType_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblInputType_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInputType.SetIndex(Me._lblInputType_11, CType(11, Short))
        Me._lblInputType_11.Location = New System.Drawing.Point(8, 19)
        Me._lblInputType_11.Name = "_lblInputType_11"
        Me._lblInputType_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInputType_11.Size = New System.Drawing.Size(169, 20)
        Me._lblInputType_11.TabIndex = 159
        Me._lblInputType_11.Text = "Eingangstyp"
        Me._lblInputType_11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblConstantValue_11
        '
        Me._lblConstantValue_11.BackColor = System.Drawing.SystemColors.Control
        Me._lblConstantValue_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblConstantValue_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblConstantValue_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblConstantValue.SetIndex(Me._lblConstantValue_11, CType(11, Short))
        Me._lblConstantValue_11.Location = New System.Drawing.Point(8, 40)
        Me._lblConstantValue_11.Name = "_lblConstantValue_11"
        Me._lblConstantValue_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblConstantValue_11.Size = New System.Drawing.Size(169, 25)
        Me._lblConstantValue_11.TabIndex = 158
        Me._lblConstantValue_11.Text = "Konstantwert Ja/Nein"
        Me._lblConstantValue_11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblCTEMP_XX_KONST_11
        '
        Me._lblCTEMP_XX_KONST_11.BackColor = System.Drawing.SystemColors.Control
        Me._lblCTEMP_XX_KONST_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblCTEMP_XX_KONST_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCTEMP_XX_KONST_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCTEMP_XX_KONST.SetIndex(Me._lblCTEMP_XX_KONST_11, CType(11, Short))
        Me._lblCTEMP_XX_KONST_11.Location = New System.Drawing.Point(8, 64)
        Me._lblCTEMP_XX_KONST_11.Name = "_lblCTEMP_XX_KONST_11"
        Me._lblCTEMP_XX_KONST_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCTEMP_XX_KONST_11.Size = New System.Drawing.Size(169, 25)
        Me._lblCTEMP_XX_KONST_11.TabIndex = 157
        Me._lblCTEMP_XX_KONST_11.Text = "Vorgabe konstante Temperatur"
        Me._lblCTEMP_XX_KONST_11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblInputMIN_11
        '
        Me._lblInputMIN_11.BackColor = System.Drawing.SystemColors.Control
        Me._lblInputMIN_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInputMIN_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblInputMIN_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInputMIN.SetIndex(Me._lblInputMIN_11, CType(11, Short))
        Me._lblInputMIN_11.Location = New System.Drawing.Point(328, 16)
        Me._lblInputMIN_11.Name = "_lblInputMIN_11"
        Me._lblInputMIN_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInputMIN_11.Size = New System.Drawing.Size(169, 24)
        Me._lblInputMIN_11.TabIndex = 156
        Me._lblInputMIN_11.Text = "Wert bei 4mA"
        Me._lblInputMIN_11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblInputMINUnit_11
        '
        Me._lblInputMINUnit_11.BackColor = System.Drawing.SystemColors.Control
        Me._lblInputMINUnit_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInputMINUnit_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblInputMINUnit_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInputMINUnit.SetIndex(Me._lblInputMINUnit_11, CType(11, Short))
        Me._lblInputMINUnit_11.Location = New System.Drawing.Point(624, 16)
        Me._lblInputMINUnit_11.Name = "_lblInputMINUnit_11"
        Me._lblInputMINUnit_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInputMINUnit_11.Size = New System.Drawing.Size(65, 24)
        Me._lblInputMINUnit_11.TabIndex = 155
        '
        '_lblInputMAX_11
        '
        Me._lblInputMAX_11.BackColor = System.Drawing.SystemColors.Control
        Me._lblInputMAX_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInputMAX_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblInputMAX_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInputMAX.SetIndex(Me._lblInputMAX_11, CType(11, Short))
        Me._lblInputMAX_11.Location = New System.Drawing.Point(328, 40)
        Me._lblInputMAX_11.Name = "_lblInputMAX_11"
        Me._lblInputMAX_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInputMAX_11.Size = New System.Drawing.Size(169, 24)
        Me._lblInputMAX_11.TabIndex = 154
        Me._lblInputMAX_11.Text = "Wert bei 20mA"
        Me._lblInputMAX_11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblInputMAXUnit_11
        '
        Me._lblInputMAXUnit_11.BackColor = System.Drawing.SystemColors.Control
        Me._lblInputMAXUnit_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInputMAXUnit_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblInputMAXUnit_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInputMAXUnit.SetIndex(Me._lblInputMAXUnit_11, CType(11, Short))
        Me._lblInputMAXUnit_11.Location = New System.Drawing.Point(624, 40)
        Me._lblInputMAXUnit_11.Name = "_lblInputMAXUnit_11"
        Me._lblInputMAXUnit_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInputMAXUnit_11.Size = New System.Drawing.Size(65, 24)
        Me._lblInputMAXUnit_11.TabIndex = 153
        '
        '_tabSwitchInputs_TabPage12
        '
        Me._tabSwitchInputs_TabPage12.Controls.Add(Me._fraDefineInput_12)
        Me._tabSwitchInputs_TabPage12.Location = New System.Drawing.Point(4, 58)
        Me._tabSwitchInputs_TabPage12.Name = "_tabSwitchInputs_TabPage12"
        Me._tabSwitchInputs_TabPage12.Size = New System.Drawing.Size(745, 187)
        Me._tabSwitchInputs_TabPage12.TabIndex = 12
        Me._tabSwitchInputs_TabPage12.Text = "Tab 12"
        '
        '_fraDefineInput_12
        '
        Me._fraDefineInput_12.BackColor = System.Drawing.SystemColors.Control
        Me._fraDefineInput_12.Controls.Add(Me._txtDEFAULT_BY_ERROR_12)
        Me._fraDefineInput_12.Controls.Add(Me._cmbInputType_12)
        Me._fraDefineInput_12.Controls.Add(Me._chkConstantValue_12)
        Me._fraDefineInput_12.Controls.Add(Me._txtTEMP_XX_KONST_12)
        Me._fraDefineInput_12.Controls.Add(Me._txtInputMIN_12)
        Me._fraDefineInput_12.Controls.Add(Me._txtInputMAX_12)
        Me._fraDefineInput_12.Controls.Add(Me._lblDEFAULT_BY_ERROR_12)
        Me._fraDefineInput_12.Controls.Add(Me._lblInputType_12)
        Me._fraDefineInput_12.Controls.Add(Me._lblConstantValue_12)
        Me._fraDefineInput_12.Controls.Add(Me._lblCTEMP_XX_KONST_12)
        Me._fraDefineInput_12.Controls.Add(Me._lblInputMIN_12)
        Me._fraDefineInput_12.Controls.Add(Me._lblInputMINUnit_12)
        Me._fraDefineInput_12.Controls.Add(Me._lblInputMAX_12)
        Me._fraDefineInput_12.Controls.Add(Me._lblInputMAXUnit_12)
        Me._fraDefineInput_12.Controls.Add(Me._cmdSpeedSensorConf_12)
        Me._fraDefineInput_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fraDefineInput_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraDefineInput.SetIndex(Me._fraDefineInput_12, CType(12, Short))
        Me._fraDefineInput_12.Location = New System.Drawing.Point(13, 20)
        Me._fraDefineInput_12.Name = "_fraDefineInput_12"
        Me._fraDefineInput_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraDefineInput_12.Size = New System.Drawing.Size(697, 153)
        Me._fraDefineInput_12.TabIndex = 160
        Me._fraDefineInput_12.TabStop = False
        Me._fraDefineInput_12.Text = "Eingang definieren"
        '
        '_txtDEFAULT_BY_ERROR_12
        '
        Me._txtDEFAULT_BY_ERROR_12.AcceptsReturn = True
        Me._txtDEFAULT_BY_ERROR_12.BackColor = System.Drawing.SystemColors.Window
        Me._txtDEFAULT_BY_ERROR_12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtDEFAULT_BY_ERROR_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtDEFAULT_BY_ERROR_12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDEFAULT_BY_ERROR.SetIndex(Me._txtDEFAULT_BY_ERROR_12, CType(12, Short))
        Me._txtDEFAULT_BY_ERROR_12.Location = New System.Drawing.Point(184, 96)
        Me._txtDEFAULT_BY_ERROR_12.MaxLength = 0
        Me._txtDEFAULT_BY_ERROR_12.Name = "_txtDEFAULT_BY_ERROR_12"
        Me._txtDEFAULT_BY_ERROR_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtDEFAULT_BY_ERROR_12.Size = New System.Drawing.Size(113, 23)
        Me._txtDEFAULT_BY_ERROR_12.TabIndex = 444
        Me._txtDEFAULT_BY_ERROR_12.Text = "0"
        '
        '_cmbInputType_12
        '
        Me._cmbInputType_12.BackColor = System.Drawing.SystemColors.Window
        Me._cmbInputType_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmbInputType_12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cmbInputType_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmbInputType_12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbInputType.SetIndex(Me._cmbInputType_12, CType(12, Short))
        Me._cmbInputType_12.Location = New System.Drawing.Point(184, 16)
        Me._cmbInputType_12.Name = "_cmbInputType_12"
        Me._cmbInputType_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmbInputType_12.Size = New System.Drawing.Size(192, 24)
        Me._cmbInputType_12.TabIndex = 165
        '
        '_chkConstantValue_12
        '
        Me._chkConstantValue_12.BackColor = System.Drawing.SystemColors.Control
        Me._chkConstantValue_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkConstantValue_12.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkConstantValue_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkConstantValue.SetIndex(Me._chkConstantValue_12, CType(12, Short))
        Me._chkConstantValue_12.Location = New System.Drawing.Point(184, 40)
        Me._chkConstantValue_12.Name = "_chkConstantValue_12"
        Me._chkConstantValue_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkConstantValue_12.Size = New System.Drawing.Size(17, 17)
        Me._chkConstantValue_12.TabIndex = 164
        Me._chkConstantValue_12.UseVisualStyleBackColor = False
        '
        '_txtTEMP_XX_KONST_12
        '
        Me._txtTEMP_XX_KONST_12.AcceptsReturn = True
        Me._txtTEMP_XX_KONST_12.BackColor = System.Drawing.SystemColors.Window
        Me._txtTEMP_XX_KONST_12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtTEMP_XX_KONST_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtTEMP_XX_KONST_12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTEMP_XX_KONST.SetIndex(Me._txtTEMP_XX_KONST_12, CType(12, Short))
        Me._txtTEMP_XX_KONST_12.Location = New System.Drawing.Point(184, 64)
        Me._txtTEMP_XX_KONST_12.MaxLength = 0
        Me._txtTEMP_XX_KONST_12.Name = "_txtTEMP_XX_KONST_12"
        Me._txtTEMP_XX_KONST_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtTEMP_XX_KONST_12.Size = New System.Drawing.Size(113, 23)
        Me._txtTEMP_XX_KONST_12.TabIndex = 163
        Me._txtTEMP_XX_KONST_12.Text = "20"
        '
        '_txtInputMIN_12
        '
        Me._txtInputMIN_12.AcceptsReturn = True
        Me._txtInputMIN_12.BackColor = System.Drawing.SystemColors.Window
        Me._txtInputMIN_12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtInputMIN_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtInputMIN_12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtInputMIN.SetIndex(Me._txtInputMIN_12, CType(12, Short))
        Me._txtInputMIN_12.Location = New System.Drawing.Point(504, 16)
        Me._txtInputMIN_12.MaxLength = 0
        Me._txtInputMIN_12.Name = "_txtInputMIN_12"
        Me._txtInputMIN_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtInputMIN_12.Size = New System.Drawing.Size(113, 23)
        Me._txtInputMIN_12.TabIndex = 162
        Me._txtInputMIN_12.Text = "0"
        '
        '_txtInputMAX_12
        '
        Me._txtInputMAX_12.AcceptsReturn = True
        Me._txtInputMAX_12.BackColor = System.Drawing.SystemColors.Window
        Me._txtInputMAX_12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtInputMAX_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtInputMAX_12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtInputMAX.SetIndex(Me._txtInputMAX_12, CType(12, Short))
        Me._txtInputMAX_12.Location = New System.Drawing.Point(504, 40)
        Me._txtInputMAX_12.MaxLength = 0
        Me._txtInputMAX_12.Name = "_txtInputMAX_12"
        Me._txtInputMAX_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtInputMAX_12.Size = New System.Drawing.Size(113, 23)
        Me._txtInputMAX_12.TabIndex = 161
        Me._txtInputMAX_12.Text = "10"
        '
        '_lblDEFAULT_BY_ERROR_12
        '
        Me._lblDEFAULT_BY_ERROR_12.BackColor = System.Drawing.SystemColors.Control
        Me._lblDEFAULT_BY_ERROR_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDEFAULT_BY_ERROR_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDEFAULT_BY_ERROR_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDEFAULT_BY_ERROR.SetIndex(Me._lblDEFAULT_BY_ERROR_12, CType(12, Short))
        Me._lblDEFAULT_BY_ERROR_12.Location = New System.Drawing.Point(8, 96)
        Me._lblDEFAULT_BY_ERROR_12.Name = "_lblDEFAULT_BY_ERROR_12"
        Me._lblDEFAULT_BY_ERROR_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDEFAULT_BY_ERROR_12.Size = New System.Drawing.Size(169, 24)
        Me._lblDEFAULT_BY_ERROR_12.TabIndex = 445
        Me._lblDEFAULT_BY_ERROR_12.Text = "Fehlerwert"
        Me._lblDEFAULT_BY_ERROR_12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblInputType_12
        '
        Me._lblInputType_12.BackColor = System.Drawing.SystemColors.Control
        Me._lblInputType_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInputType_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblInputType_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInputType.SetIndex(Me._lblInputType_12, CType(12, Short))
        Me._lblInputType_12.Location = New System.Drawing.Point(8, 19)
        Me._lblInputType_12.Name = "_lblInputType_12"
        Me._lblInputType_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInputType_12.Size = New System.Drawing.Size(169, 20)
        Me._lblInputType_12.TabIndex = 172
        Me._lblInputType_12.Text = "Eingangstyp"
        Me._lblInputType_12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblConstantValue_12
        '
        Me._lblConstantValue_12.BackColor = System.Drawing.SystemColors.Control
        Me._lblConstantValue_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblConstantValue_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblConstantValue_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblConstantValue.SetIndex(Me._lblConstantValue_12, CType(12, Short))
        Me._lblConstantValue_12.Location = New System.Drawing.Point(8, 40)
        Me._lblConstantValue_12.Name = "_lblConstantValue_12"
        Me._lblConstantValue_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblConstantValue_12.Size = New System.Drawing.Size(169, 25)
        Me._lblConstantValue_12.TabIndex = 171
        Me._lblConstantValue_12.Text = "Konstantwert Ja/Nein"
        Me._lblConstantValue_12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblCTEMP_XX_KONST_12
        '
        Me._lblCTEMP_XX_KONST_12.BackColor = System.Drawing.SystemColors.Control
        Me._lblCTEMP_XX_KONST_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblCTEMP_XX_KONST_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCTEMP_XX_KONST_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCTEMP_XX_KONST.SetIndex(Me._lblCTEMP_XX_KONST_12, CType(12, Short))
        Me._lblCTEMP_XX_KONST_12.Location = New System.Drawing.Point(8, 64)
        Me._lblCTEMP_XX_KONST_12.Name = "_lblCTEMP_XX_KONST_12"
        Me._lblCTEMP_XX_KONST_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCTEMP_XX_KONST_12.Size = New System.Drawing.Size(169, 25)
        Me._lblCTEMP_XX_KONST_12.TabIndex = 170
        Me._lblCTEMP_XX_KONST_12.Text = "Vorgabe konstante Temperatur"
        Me._lblCTEMP_XX_KONST_12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblInputMIN_12
        '
        Me._lblInputMIN_12.BackColor = System.Drawing.SystemColors.Control
        Me._lblInputMIN_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInputMIN_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblInputMIN_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInputMIN.SetIndex(Me._lblInputMIN_12, CType(12, Short))
        Me._lblInputMIN_12.Location = New System.Drawing.Point(328, 16)
        Me._lblInputMIN_12.Name = "_lblInputMIN_12"
        Me._lblInputMIN_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInputMIN_12.Size = New System.Drawing.Size(169, 24)
        Me._lblInputMIN_12.TabIndex = 169
        Me._lblInputMIN_12.Text = "Wert bei 4mA"
        Me._lblInputMIN_12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblInputMINUnit_12
        '
        Me._lblInputMINUnit_12.BackColor = System.Drawing.SystemColors.Control
    End Sub
#End Region
End Class
