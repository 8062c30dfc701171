Partial Class frmDOutConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponentPart4()
		Me._lblDOutMINFREQ_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDOutMINFREQ_8.Size = New System.Drawing.Size(249, 24)
		Me._lblDOutMINFREQ_8.TabIndex = 214
		Me._lblDOutMINFREQ_8.Text = "Min - Frequenz"
		Me._lblDOutMINFREQ_8.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblDOutTOT_8.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutTOT_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutTOT_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutTOT_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutTOT.SetIndex(Me._lblDOutTOT_8, CType(8, Short))
		Me._lblDOutTOT_8.Location = New System.Drawing.Point(8, 96)
		Me._lblDOutTOT_8.Name = "_lblDOutTOT_8"
		Me._lblDOutTOT_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDOutTOT_8.Size = New System.Drawing.Size(249, 23)
		Me._lblDOutTOT_8.TabIndex = 102
		Me._lblDOutTOT_8.Text = "Zählwert für Typ 2"
		Me._lblDOutTOT_8.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblDOutType_8.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutType_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutType_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutType_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutType.SetIndex(Me._lblDOutType_8, CType(8, Short))
		Me._lblDOutType_8.Location = New System.Drawing.Point(8, 24)
		Me._lblDOutType_8.Name = "_lblDOutType_8"
		Me._lblDOutType_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDOutType_8.Size = New System.Drawing.Size(249, 17)
		Me._lblDOutType_8.TabIndex = 101
		Me._lblDOutType_8.Text = "Digitalausgangtyp"
		Me._lblDOutType_8.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblDOutMAX_8.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutMAX_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutMAX_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutMAX_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutMAX.SetIndex(Me._lblDOutMAX_8, CType(8, Short))
		Me._lblDOutMAX_8.Location = New System.Drawing.Point(8, 72)
		Me._lblDOutMAX_8.Name = "_lblDOutMAX_8"
		Me._lblDOutMAX_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDOutMAX_8.Size = New System.Drawing.Size(249, 24)
		Me._lblDOutMAX_8.TabIndex = 100
		Me._lblDOutMAX_8.Text = "Max - Schaltwert in Typeneinheit"
		Me._lblDOutMAX_8.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblDOutMIN_8.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutMIN_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutMIN_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutMIN_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutMIN.SetIndex(Me._lblDOutMIN_8, CType(8, Short))
		Me._lblDOutMIN_8.Location = New System.Drawing.Point(8, 48)
		Me._lblDOutMIN_8.Name = "_lblDOutMIN_8"
		Me._lblDOutMIN_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDOutMIN_8.Size = New System.Drawing.Size(249, 24)
		Me._lblDOutMIN_8.TabIndex = 99
		Me._lblDOutMIN_8.Text = "Min - Schaltwert in Typeneinheit"
		Me._lblDOutMIN_8.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblDOutINV_8.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutINV_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutINV_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutINV_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutINV.SetIndex(Me._lblDOutINV_8, CType(8, Short))
		Me._lblDOutINV_8.Location = New System.Drawing.Point(8, 120)
		Me._lblDOutINV_8.Name = "_lblDOutINV_8"
		Me._lblDOutINV_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDOutINV_8.Size = New System.Drawing.Size(249, 21)
		Me._lblDOutINV_8.TabIndex = 98
		Me._lblDOutINV_8.Text = "Ausgang invertiert"
		Me._lblDOutINV_8.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._tabSwitchDOuts_TabPage9.Controls.Add(_fraDOutSettings_9)
		Me._tabSwitchDOuts_TabPage9.Location = New System.Drawing.Point(4, 44)
		Me._tabSwitchDOuts_TabPage9.Name = "_tabSwitchDOuts_TabPage9"
		Me._tabSwitchDOuts_TabPage9.Size = New System.Drawing.Size(592, 246)
		Me._tabSwitchDOuts_TabPage9.TabIndex = 9
		Me._tabSwitchDOuts_TabPage9.Text = "Tab 9"
		Me._fraDOutSettings_9.BackColor = System.Drawing.SystemColors.Control
		Me._fraDOutSettings_9.Controls.Add(cmbDOutPulsLenth9)
		Me._fraDOutSettings_9.Controls.Add(Label10)
		Me._fraDOutSettings_9.Controls.Add(_txtDOutMAXFREQ_9)
		Me._fraDOutSettings_9.Controls.Add(_txtDOutMINFREQ_9)
		Me._fraDOutSettings_9.Controls.Add(_txtDOutTOT_9)
		Me._fraDOutSettings_9.Controls.Add(_cmbDOutType_9)
		Me._fraDOutSettings_9.Controls.Add(_txtDOutMAX_9)
		Me._fraDOutSettings_9.Controls.Add(_txtDOutMIN_9)
		Me._fraDOutSettings_9.Controls.Add(_chkDOutINV_9)
		Me._fraDOutSettings_9.Controls.Add(_lblDOutMAXFREQ_9)
		Me._fraDOutSettings_9.Controls.Add(_lblDOutMINFREQ_9)
		Me._fraDOutSettings_9.Controls.Add(_lblDOutTOT_9)
		Me._fraDOutSettings_9.Controls.Add(_lblDOutType_9)
		Me._fraDOutSettings_9.Controls.Add(_lblDOutMAX_9)
		Me._fraDOutSettings_9.Controls.Add(_lblDOutMIN_9)
		Me._fraDOutSettings_9.Controls.Add(_lblDOutINV_9)
		Me._fraDOutSettings_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraDOutSettings_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraDOutSettings.SetIndex(Me._fraDOutSettings_9, CType(9, Short))
		Me._fraDOutSettings_9.Location = New System.Drawing.Point(8, 7)
		Me._fraDOutSettings_9.Name = "_fraDOutSettings_9"
		Me._fraDOutSettings_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraDOutSettings_9.Size = New System.Drawing.Size(473, 245)
		Me._fraDOutSettings_9.TabIndex = 103
		Me._fraDOutSettings_9.TabStop = False
		Me._fraDOutSettings_9.Text = "Digitalausgang definieren"
		Me.cmbDOutPulsLenth9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbDOutPulsLenth9.FormattingEnabled = True
		Me.cmbDOutPulsLenth9.Location = New System.Drawing.Point(264, 197)
		Me.cmbDOutPulsLenth9.Name = "cmbDOutPulsLenth9"
		Me.cmbDOutPulsLenth9.Size = New System.Drawing.Size(199, 24)
		Me.cmbDOutPulsLenth9.TabIndex = 221
		Label10.AutoSize = True
		Label10.Location = New System.Drawing.Point(149, 200)
		Label10.Name = "Label10"
		Label10.Size = New System.Drawing.Size(134, 16)
		Label10.TabIndex = 220
		Label10.Text = "Pulse Length (ms)"
		Me._txtDOutMAXFREQ_9.AcceptsReturn = True
		Me._txtDOutMAXFREQ_9.BackColor = System.Drawing.SystemColors.Window
		Me._txtDOutMAXFREQ_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDOutMAXFREQ_9.Enabled = False
		Me._txtDOutMAXFREQ_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDOutMAXFREQ_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDOutMAXFREQ.SetIndex(Me._txtDOutMAXFREQ_9, CType(9, Short))
		Me._txtDOutMAXFREQ_9.Location = New System.Drawing.Point(264, 168)
		Me._txtDOutMAXFREQ_9.MaxLength = 0
		Me._txtDOutMAXFREQ_9.Name = "_txtDOutMAXFREQ_9"
		Me._txtDOutMAXFREQ_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtDOutMAXFREQ_9.Size = New System.Drawing.Size(199, 23)
		Me._txtDOutMAXFREQ_9.TabIndex = 217
		Me._txtDOutMAXFREQ_9.Text = "25"
		Me._txtDOutMINFREQ_9.AcceptsReturn = True
		Me._txtDOutMINFREQ_9.BackColor = System.Drawing.SystemColors.Window
		Me._txtDOutMINFREQ_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDOutMINFREQ_9.Enabled = False
		Me._txtDOutMINFREQ_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDOutMINFREQ_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDOutMINFREQ.SetIndex(Me._txtDOutMINFREQ_9, CType(9, Short))
		Me._txtDOutMINFREQ_9.Location = New System.Drawing.Point(264, 144)
		Me._txtDOutMINFREQ_9.MaxLength = 0
		Me._txtDOutMINFREQ_9.Name = "_txtDOutMINFREQ_9"
		Me._txtDOutMINFREQ_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtDOutMINFREQ_9.Size = New System.Drawing.Size(199, 23)
		Me._txtDOutMINFREQ_9.TabIndex = 216
		Me._txtDOutMINFREQ_9.Text = "1"
		Me._txtDOutTOT_9.AcceptsReturn = True
		Me._txtDOutTOT_9.BackColor = System.Drawing.SystemColors.Window
		Me._txtDOutTOT_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDOutTOT_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDOutTOT_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDOutTOT.SetIndex(Me._txtDOutTOT_9, CType(9, Short))
		Me._txtDOutTOT_9.Location = New System.Drawing.Point(264, 96)
		Me._txtDOutTOT_9.MaxLength = 0
		Me._txtDOutTOT_9.Name = "_txtDOutTOT_9"
		Me._txtDOutTOT_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtDOutTOT_9.Size = New System.Drawing.Size(199, 23)
		Me._txtDOutTOT_9.TabIndex = 108
		Me._txtDOutTOT_9.Text = "45"
		Me._cmbDOutType_9.BackColor = System.Drawing.SystemColors.Window
		Me._cmbDOutType_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmbDOutType_9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cmbDOutType_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmbDOutType_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbDOutType.SetIndex(Me._cmbDOutType_9, CType(9, Short))
		Me._cmbDOutType_9.Location = New System.Drawing.Point(264, 24)
		Me._cmbDOutType_9.Name = "_cmbDOutType_9"
		Me._cmbDOutType_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmbDOutType_9.Size = New System.Drawing.Size(199, 24)
		Me._cmbDOutType_9.TabIndex = 107
		Me._txtDOutMAX_9.AcceptsReturn = True
		Me._txtDOutMAX_9.BackColor = System.Drawing.SystemColors.Window
		Me._txtDOutMAX_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDOutMAX_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDOutMAX_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDOutMAX.SetIndex(Me._txtDOutMAX_9, CType(9, Short))
		Me._txtDOutMAX_9.Location = New System.Drawing.Point(264, 72)
		Me._txtDOutMAX_9.MaxLength = 0
		Me._txtDOutMAX_9.Name = "_txtDOutMAX_9"
		Me._txtDOutMAX_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtDOutMAX_9.Size = New System.Drawing.Size(199, 23)
		Me._txtDOutMAX_9.TabIndex = 106
		Me._txtDOutMAX_9.Text = "10"
		Me._txtDOutMIN_9.AcceptsReturn = True
		Me._txtDOutMIN_9.BackColor = System.Drawing.SystemColors.Window
		Me._txtDOutMIN_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDOutMIN_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDOutMIN_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDOutMIN.SetIndex(Me._txtDOutMIN_9, CType(9, Short))
		Me._txtDOutMIN_9.Location = New System.Drawing.Point(264, 48)
		Me._txtDOutMIN_9.MaxLength = 0
		Me._txtDOutMIN_9.Name = "_txtDOutMIN_9"
		Me._txtDOutMIN_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtDOutMIN_9.Size = New System.Drawing.Size(199, 23)
		Me._txtDOutMIN_9.TabIndex = 105
		Me._txtDOutMIN_9.Text = "0"
		Me._chkDOutINV_9.BackColor = System.Drawing.SystemColors.Control
		Me._chkDOutINV_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOutINV_9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDOutINV_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDOutINV.SetIndex(Me._chkDOutINV_9, CType(9, Short))
		Me._chkDOutINV_9.Location = New System.Drawing.Point(264, 120)
		Me._chkDOutINV_9.Name = "_chkDOutINV_9"
		Me._chkDOutINV_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOutINV_9.Size = New System.Drawing.Size(17, 17)
		Me._chkDOutINV_9.TabIndex = 104
		Me._chkDOutINV_9.UseVisualStyleBackColor = False
		Me._lblDOutMAXFREQ_9.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutMAXFREQ_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutMAXFREQ_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutMAXFREQ_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutMAXFREQ.SetIndex(Me._lblDOutMAXFREQ_9, CType(9, Short))
		Me._lblDOutMAXFREQ_9.Location = New System.Drawing.Point(8, 168)
		Me._lblDOutMAXFREQ_9.Name = "_lblDOutMAXFREQ_9"
		Me._lblDOutMAXFREQ_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDOutMAXFREQ_9.Size = New System.Drawing.Size(249, 24)
		Me._lblDOutMAXFREQ_9.TabIndex = 219
		Me._lblDOutMAXFREQ_9.Text = "Max - Frequenz"
		Me._lblDOutMAXFREQ_9.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblDOutMINFREQ_9.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutMINFREQ_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutMINFREQ_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutMINFREQ_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutMINFREQ.SetIndex(Me._lblDOutMINFREQ_9, CType(9, Short))
		Me._lblDOutMINFREQ_9.Location = New System.Drawing.Point(8, 144)
		Me._lblDOutMINFREQ_9.Name = "_lblDOutMINFREQ_9"
		Me._lblDOutMINFREQ_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDOutMINFREQ_9.Size = New System.Drawing.Size(249, 24)
		Me._lblDOutMINFREQ_9.TabIndex = 218
		Me._lblDOutMINFREQ_9.Text = "Min - Frequenz"
		Me._lblDOutMINFREQ_9.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblDOutTOT_9.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutTOT_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutTOT_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutTOT_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutTOT.SetIndex(Me._lblDOutTOT_9, CType(9, Short))
		Me._lblDOutTOT_9.Location = New System.Drawing.Point(8, 96)
		Me._lblDOutTOT_9.Name = "_lblDOutTOT_9"
		Me._lblDOutTOT_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDOutTOT_9.Size = New System.Drawing.Size(249, 23)
		Me._lblDOutTOT_9.TabIndex = 113
		Me._lblDOutTOT_9.Text = "Zählwert für Typ 2"
		Me._lblDOutTOT_9.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblDOutType_9.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutType_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutType_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutType_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutType.SetIndex(Me._lblDOutType_9, CType(9, Short))
		Me._lblDOutType_9.Location = New System.Drawing.Point(8, 24)
		Me._lblDOutType_9.Name = "_lblDOutType_9"
		Me._lblDOutType_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDOutType_9.Size = New System.Drawing.Size(249, 17)
		Me._lblDOutType_9.TabIndex = 112
		Me._lblDOutType_9.Text = "Digitalausgangtyp"
		Me._lblDOutType_9.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblDOutMAX_9.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutMAX_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutMAX_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutMAX_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutMAX.SetIndex(Me._lblDOutMAX_9, CType(9, Short))
		Me._lblDOutMAX_9.Location = New System.Drawing.Point(8, 72)
		Me._lblDOutMAX_9.Name = "_lblDOutMAX_9"
		Me._lblDOutMAX_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDOutMAX_9.Size = New System.Drawing.Size(249, 24)
		Me._lblDOutMAX_9.TabIndex = 111
		Me._lblDOutMAX_9.Text = "Max - Schaltwert in Typeneinheit"
		Me._lblDOutMAX_9.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblDOutMIN_9.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutMIN_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutMIN_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutMIN_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutMIN.SetIndex(Me._lblDOutMIN_9, CType(9, Short))
		Me._lblDOutMIN_9.Location = New System.Drawing.Point(8, 48)
		Me._lblDOutMIN_9.Name = "_lblDOutMIN_9"
		Me._lblDOutMIN_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDOutMIN_9.Size = New System.Drawing.Size(249, 24)
		Me._lblDOutMIN_9.TabIndex = 110
		Me._lblDOutMIN_9.Text = "Min - Schaltwert in Typeneinheit"
		Me._lblDOutMIN_9.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblDOutINV_9.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutINV_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutINV_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutINV_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutINV.SetIndex(Me._lblDOutINV_9, CType(9, Short))
		Me._lblDOutINV_9.Location = New System.Drawing.Point(8, 120)
		Me._lblDOutINV_9.Name = "_lblDOutINV_9"
		Me._lblDOutINV_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDOutINV_9.Size = New System.Drawing.Size(249, 21)
		Me._lblDOutINV_9.TabIndex = 109
		Me._lblDOutINV_9.Text = "Ausgang invertiert"
		Me._lblDOutINV_9.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._tabSwitchDOuts_TabPage10.Controls.Add(_fraDOutSettings_10)
		Me._tabSwitchDOuts_TabPage10.Location = New System.Drawing.Point(4, 44)
		Me._tabSwitchDOuts_TabPage10.Name = "_tabSwitchDOuts_TabPage10"
		Me._tabSwitchDOuts_TabPage10.Size = New System.Drawing.Size(592, 246)
		Me._tabSwitchDOuts_TabPage10.TabIndex = 10
		Me._tabSwitchDOuts_TabPage10.Text = "Tab 10"
		Me._fraDOutSettings_10.BackColor = System.Drawing.SystemColors.Control
		Me._fraDOutSettings_10.Controls.Add(cmbDOutPulsLenth10)
		Me._fraDOutSettings_10.Controls.Add(Label11)
		Me._fraDOutSettings_10.Controls.Add(_txtDOutMAXFREQ_10)
		Me._fraDOutSettings_10.Controls.Add(_txtDOutMINFREQ_10)
		Me._fraDOutSettings_10.Controls.Add(_txtDOutTOT_10)
		Me._fraDOutSettings_10.Controls.Add(_cmbDOutType_10)
		Me._fraDOutSettings_10.Controls.Add(_txtDOutMAX_10)
		Me._fraDOutSettings_10.Controls.Add(_txtDOutMIN_10)
		Me._fraDOutSettings_10.Controls.Add(_chkDOutINV_10)
		Me._fraDOutSettings_10.Controls.Add(_lblDOutMAXFREQ_10)
		Me._fraDOutSettings_10.Controls.Add(_lblDOutMINFREQ_10)
		Me._fraDOutSettings_10.Controls.Add(_lblDOutTOT_10)
		Me._fraDOutSettings_10.Controls.Add(_lblDOutType_10)
		Me._fraDOutSettings_10.Controls.Add(_lblDOutMAX_10)
		Me._fraDOutSettings_10.Controls.Add(_lblDOutMIN_10)
		Me._fraDOutSettings_10.Controls.Add(_lblDOutINV_10)
		Me._fraDOutSettings_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraDOutSettings_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraDOutSettings.SetIndex(Me._fraDOutSettings_10, CType(10, Short))
		Me._fraDOutSettings_10.Location = New System.Drawing.Point(8, 6)
		Me._fraDOutSettings_10.Name = "_fraDOutSettings_10"
		Me._fraDOutSettings_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraDOutSettings_10.Size = New System.Drawing.Size(473, 246)
		Me._fraDOutSettings_10.TabIndex = 114
		Me._fraDOutSettings_10.TabStop = False
		Me._fraDOutSettings_10.Text = "Digitalausgang definieren"
		Me.cmbDOutPulsLenth10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbDOutPulsLenth10.FormattingEnabled = True
		Me.cmbDOutPulsLenth10.Location = New System.Drawing.Point(264, 202)
		Me.cmbDOutPulsLenth10.Name = "cmbDOutPulsLenth10"
		Me.cmbDOutPulsLenth10.Size = New System.Drawing.Size(199, 24)
		Me.cmbDOutPulsLenth10.TabIndex = 225
		Label11.AutoSize = True
		Label11.Location = New System.Drawing.Point(149, 205)
		Label11.Name = "Label11"
		Label11.Size = New System.Drawing.Size(134, 16)
		Label11.TabIndex = 224
		Label11.Text = "Pulse Length (ms)"
		Me._txtDOutMAXFREQ_10.AcceptsReturn = True
		Me._txtDOutMAXFREQ_10.BackColor = System.Drawing.SystemColors.Window
		Me._txtDOutMAXFREQ_10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDOutMAXFREQ_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDOutMAXFREQ_10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDOutMAXFREQ.SetIndex(Me._txtDOutMAXFREQ_10, CType(10, Short))
		Me._txtDOutMAXFREQ_10.Location = New System.Drawing.Point(264, 168)
		Me._txtDOutMAXFREQ_10.MaxLength = 0
		Me._txtDOutMAXFREQ_10.Name = "_txtDOutMAXFREQ_10"
		Me._txtDOutMAXFREQ_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtDOutMAXFREQ_10.Size = New System.Drawing.Size(199, 23)
		Me._txtDOutMAXFREQ_10.TabIndex = 221
		Me._txtDOutMAXFREQ_10.Text = "25"
		Me._txtDOutMINFREQ_10.AcceptsReturn = True
		Me._txtDOutMINFREQ_10.BackColor = System.Drawing.SystemColors.Window
		Me._txtDOutMINFREQ_10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDOutMINFREQ_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDOutMINFREQ_10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDOutMINFREQ.SetIndex(Me._txtDOutMINFREQ_10, CType(10, Short))
		Me._txtDOutMINFREQ_10.Location = New System.Drawing.Point(264, 144)
		Me._txtDOutMINFREQ_10.MaxLength = 0
		Me._txtDOutMINFREQ_10.Name = "_txtDOutMINFREQ_10"
		Me._txtDOutMINFREQ_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtDOutMINFREQ_10.Size = New System.Drawing.Size(199, 23)
		Me._txtDOutMINFREQ_10.TabIndex = 220
		Me._txtDOutMINFREQ_10.Text = "1"
		Me._txtDOutTOT_10.AcceptsReturn = True
		Me._txtDOutTOT_10.BackColor = System.Drawing.SystemColors.Window
		Me._txtDOutTOT_10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDOutTOT_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDOutTOT_10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDOutTOT.SetIndex(Me._txtDOutTOT_10, CType(10, Short))
		Me._txtDOutTOT_10.Location = New System.Drawing.Point(264, 96)
		Me._txtDOutTOT_10.MaxLength = 0
		Me._txtDOutTOT_10.Name = "_txtDOutTOT_10"
		Me._txtDOutTOT_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtDOutTOT_10.Size = New System.Drawing.Size(199, 23)
		Me._txtDOutTOT_10.TabIndex = 119
		Me._txtDOutTOT_10.Text = "45"
		Me._cmbDOutType_10.BackColor = System.Drawing.SystemColors.Window
		Me._cmbDOutType_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmbDOutType_10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cmbDOutType_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmbDOutType_10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbDOutType.SetIndex(Me._cmbDOutType_10, CType(10, Short))
		Me._cmbDOutType_10.Location = New System.Drawing.Point(264, 24)
		Me._cmbDOutType_10.Name = "_cmbDOutType_10"
		Me._cmbDOutType_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmbDOutType_10.Size = New System.Drawing.Size(199, 24)
		Me._cmbDOutType_10.TabIndex = 118
		Me._txtDOutMAX_10.AcceptsReturn = True
		Me._txtDOutMAX_10.BackColor = System.Drawing.SystemColors.Window
		Me._txtDOutMAX_10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDOutMAX_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDOutMAX_10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDOutMAX.SetIndex(Me._txtDOutMAX_10, CType(10, Short))
		Me._txtDOutMAX_10.Location = New System.Drawing.Point(264, 72)
		Me._txtDOutMAX_10.MaxLength = 0
		Me._txtDOutMAX_10.Name = "_txtDOutMAX_10"
		Me._txtDOutMAX_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtDOutMAX_10.Size = New System.Drawing.Size(199, 23)
		Me._txtDOutMAX_10.TabIndex = 117
		Me._txtDOutMAX_10.Text = "10"
		Me._txtDOutMIN_10.AcceptsReturn = True
		Me._txtDOutMIN_10.BackColor = System.Drawing.SystemColors.Window
		Me._txtDOutMIN_10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDOutMIN_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDOutMIN_10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDOutMIN.SetIndex(Me._txtDOutMIN_10, CType(10, Short))
		Me._txtDOutMIN_10.Location = New System.Drawing.Point(264, 48)
		Me._txtDOutMIN_10.MaxLength = 0
		Me._txtDOutMIN_10.Name = "_txtDOutMIN_10"
		Me._txtDOutMIN_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtDOutMIN_10.Size = New System.Drawing.Size(199, 23)
		Me._txtDOutMIN_10.TabIndex = 116
		Me._txtDOutMIN_10.Text = "0"
		Me._chkDOutINV_10.BackColor = System.Drawing.SystemColors.Control
		Me._chkDOutINV_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOutINV_10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDOutINV_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDOutINV.SetIndex(Me._chkDOutINV_10, CType(10, Short))
		Me._chkDOutINV_10.Location = New System.Drawing.Point(264, 120)
		Me._chkDOutINV_10.Name = "_chkDOutINV_10"
		Me._chkDOutINV_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOutINV_10.Size = New System.Drawing.Size(17, 17)
		Me._chkDOutINV_10.TabIndex = 115
		Me._chkDOutINV_10.UseVisualStyleBackColor = False
		Me._lblDOutMAXFREQ_10.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutMAXFREQ_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutMAXFREQ_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutMAXFREQ_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutMAXFREQ.SetIndex(Me._lblDOutMAXFREQ_10, CType(10, Short))
		Me._lblDOutMAXFREQ_10.Location = New System.Drawing.Point(8, 168)
		Me._lblDOutMAXFREQ_10.Name = "_lblDOutMAXFREQ_10"
		Me._lblDOutMAXFREQ_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDOutMAXFREQ_10.Size = New System.Drawing.Size(249, 24)
		Me._lblDOutMAXFREQ_10.TabIndex = 223
		Me._lblDOutMAXFREQ_10.Text = "Max - Frequenz"
		Me._lblDOutMAXFREQ_10.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblDOutMINFREQ_10.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutMINFREQ_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutMINFREQ_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutMINFREQ_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutMINFREQ.SetIndex(Me._lblDOutMINFREQ_10, CType(10, Short))
		Me._lblDOutMINFREQ_10.Location = New System.Drawing.Point(8, 144)
		Me._lblDOutMINFREQ_10.Name = "_lblDOutMINFREQ_10"
		Me._lblDOutMINFREQ_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDOutMINFREQ_10.Size = New System.Drawing.Size(249, 24)
		Me._lblDOutMINFREQ_10.TabIndex = 222
		Me._lblDOutMINFREQ_10.Text = "Min - Frequenz"
		Me._lblDOutMINFREQ_10.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblDOutTOT_10.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutTOT_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutTOT_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutTOT_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutTOT.SetIndex(Me._lblDOutTOT_10, CType(10, Short))
		Me._lblDOutTOT_10.Location = New System.Drawing.Point(8, 96)
		Me._lblDOutTOT_10.Name = "_lblDOutTOT_10"
		Me._lblDOutTOT_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDOutTOT_10.Size = New System.Drawing.Size(249, 23)
		Me._lblDOutTOT_10.TabIndex = 124
		Me._lblDOutTOT_10.Text = "Zählwert für Typ 2"
		Me._lblDOutTOT_10.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblDOutType_10.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutType_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutType_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutType_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutType.SetIndex(Me._lblDOutType_10, CType(10, Short))
		Me._lblDOutType_10.Location = New System.Drawing.Point(8, 24)
		Me._lblDOutType_10.Name = "_lblDOutType_10"
		Me._lblDOutType_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDOutType_10.Size = New System.Drawing.Size(249, 17)
		Me._lblDOutType_10.TabIndex = 123
		Me._lblDOutType_10.Text = "Digitalausgangtyp"
		Me._lblDOutType_10.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblDOutMAX_10.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutMAX_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutMAX_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutMAX_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutMAX.SetIndex(Me._lblDOutMAX_10, CType(10, Short))
		Me._lblDOutMAX_10.Location = New System.Drawing.Point(8, 72)
		Me._lblDOutMAX_10.Name = "_lblDOutMAX_10"
		Me._lblDOutMAX_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDOutMAX_10.Size = New System.Drawing.Size(249, 24)
		Me._lblDOutMAX_10.TabIndex = 122
		Me._lblDOutMAX_10.Text = "Max - Schaltwert in Typeneinheit"
		Me._lblDOutMAX_10.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblDOutMIN_10.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutMIN_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutMIN_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutMIN_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutMIN.SetIndex(Me._lblDOutMIN_10, CType(10, Short))
		Me._lblDOutMIN_10.Location = New System.Drawing.Point(8, 48)
		Me._lblDOutMIN_10.Name = "_lblDOutMIN_10"
		Me._lblDOutMIN_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDOutMIN_10.Size = New System.Drawing.Size(249, 24)
		Me._lblDOutMIN_10.TabIndex = 121
		Me._lblDOutMIN_10.Text = "Min - Schaltwert in Typeneinheit"
		Me._lblDOutMIN_10.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblDOutINV_10.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutINV_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutINV_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutINV_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutINV.SetIndex(Me._lblDOutINV_10, CType(10, Short))
		Me._lblDOutINV_10.Location = New System.Drawing.Point(8, 120)
		Me._lblDOutINV_10.Name = "_lblDOutINV_10"
		Me._lblDOutINV_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDOutINV_10.Size = New System.Drawing.Size(249, 21)
		Me._lblDOutINV_10.TabIndex = 120
		Me._lblDOutINV_10.Text = "Ausgang invertiert"
		Me._lblDOutINV_10.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._tabSwitchDOuts_TabPage11.Controls.Add(_fraDOutSettings_11)
		Me._tabSwitchDOuts_TabPage11.Location = New System.Drawing.Point(4, 44)
		Me._tabSwitchDOuts_TabPage11.Name = "_tabSwitchDOuts_TabPage11"
		Me._tabSwitchDOuts_TabPage11.Size = New System.Drawing.Size(592, 246)
		Me._tabSwitchDOuts_TabPage11.TabIndex = 11
		Me._tabSwitchDOuts_TabPage11.Text = "Tab 11"
		Me._fraDOutSettings_11.BackColor = System.Drawing.SystemColors.Control
		Me._fraDOutSettings_11.Controls.Add(cmbDOutPulsLenth11)
		Me._fraDOutSettings_11.Controls.Add(label)
		Me._fraDOutSettings_11.Controls.Add(_txtDOutMAXFREQ_11)
		Me._fraDOutSettings_11.Controls.Add(_txtDOutMINFREQ_11)
		Me._fraDOutSettings_11.Controls.Add(_txtDOutTOT_11)
		Me._fraDOutSettings_11.Controls.Add(_cmbDOutType_11)
		Me._fraDOutSettings_11.Controls.Add(_txtDOutMAX_11)
		Me._fraDOutSettings_11.Controls.Add(_txtDOutMIN_11)
		Me._fraDOutSettings_11.Controls.Add(_chkDOutINV_11)
		Me._fraDOutSettings_11.Controls.Add(_lblDOutMAXFREQ_11)
		Me._fraDOutSettings_11.Controls.Add(_lblDOutMINFREQ_11)
		Me._fraDOutSettings_11.Controls.Add(_lblDOutTOT_11)
		Me._fraDOutSettings_11.Controls.Add(_lblDOutType_11)
		Me._fraDOutSettings_11.Controls.Add(_lblDOutMAX_11)
		Me._fraDOutSettings_11.Controls.Add(_lblDOutMIN_11)
		Me._fraDOutSettings_11.Controls.Add(_lblDOutINV_11)
		Me._fraDOutSettings_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraDOutSettings_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraDOutSettings.SetIndex(Me._fraDOutSettings_11, CType(11, Short))
		Me._fraDOutSettings_11.Location = New System.Drawing.Point(8, 3)
		Me._fraDOutSettings_11.Name = "_fraDOutSettings_11"
		Me._fraDOutSettings_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraDOutSettings_11.Size = New System.Drawing.Size(473, 249)
		Me._fraDOutSettings_11.TabIndex = 125
		Me._fraDOutSettings_11.TabStop = False
		Me._fraDOutSettings_11.Text = "Digitalausgang definieren"
		Me.cmbDOutPulsLenth11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbDOutPulsLenth11.FormattingEnabled = True
		Me.cmbDOutPulsLenth11.Location = New System.Drawing.Point(264, 197)
		Me.cmbDOutPulsLenth11.Name = "cmbDOutPulsLenth11"
		Me.cmbDOutPulsLenth11.Size = New System.Drawing.Size(199, 24)
		Me.cmbDOutPulsLenth11.TabIndex = 229
		label.AutoSize = True
		label.Location = New System.Drawing.Point(149, 200)
		label.Name = "label"
		label.Size = New System.Drawing.Size(134, 16)
		label.TabIndex = 228
		label.Text = "Pulse Length (ms)"
		Me._txtDOutMAXFREQ_11.AcceptsReturn = True
		Me._txtDOutMAXFREQ_11.BackColor = System.Drawing.SystemColors.Window
		Me._txtDOutMAXFREQ_11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDOutMAXFREQ_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDOutMAXFREQ_11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDOutMAXFREQ.SetIndex(Me._txtDOutMAXFREQ_11, CType(11, Short))
		Me._txtDOutMAXFREQ_11.Location = New System.Drawing.Point(264, 168)
		Me._txtDOutMAXFREQ_11.MaxLength = 0
		Me._txtDOutMAXFREQ_11.Name = "_txtDOutMAXFREQ_11"
		Me._txtDOutMAXFREQ_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtDOutMAXFREQ_11.Size = New System.Drawing.Size(199, 23)
		Me._txtDOutMAXFREQ_11.TabIndex = 225
		Me._txtDOutMAXFREQ_11.Text = "25"
		Me._txtDOutMINFREQ_11.AcceptsReturn = True
		Me._txtDOutMINFREQ_11.BackColor = System.Drawing.SystemColors.Window
		Me._txtDOutMINFREQ_11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDOutMINFREQ_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDOutMINFREQ_11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDOutMINFREQ.SetIndex(Me._txtDOutMINFREQ_11, CType(11, Short))
		Me._txtDOutMINFREQ_11.Location = New System.Drawing.Point(264, 144)
		Me._txtDOutMINFREQ_11.MaxLength = 0
		Me._txtDOutMINFREQ_11.Name = "_txtDOutMINFREQ_11"
		Me._txtDOutMINFREQ_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtDOutMINFREQ_11.Size = New System.Drawing.Size(199, 23)
		Me._txtDOutMINFREQ_11.TabIndex = 224
		Me._txtDOutMINFREQ_11.Text = "1"
		Me._txtDOutTOT_11.AcceptsReturn = True
		Me._txtDOutTOT_11.BackColor = System.Drawing.SystemColors.Window
		Me._txtDOutTOT_11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDOutTOT_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDOutTOT_11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDOutTOT.SetIndex(Me._txtDOutTOT_11, CType(11, Short))
		Me._txtDOutTOT_11.Location = New System.Drawing.Point(264, 96)
		Me._txtDOutTOT_11.MaxLength = 0
		Me._txtDOutTOT_11.Name = "_txtDOutTOT_11"
		Me._txtDOutTOT_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtDOutTOT_11.Size = New System.Drawing.Size(199, 23)
		Me._txtDOutTOT_11.TabIndex = 130
		Me._txtDOutTOT_11.Text = "45"
		Me._cmbDOutType_11.BackColor = System.Drawing.SystemColors.Window
		Me._cmbDOutType_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmbDOutType_11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cmbDOutType_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmbDOutType_11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbDOutType.SetIndex(Me._cmbDOutType_11, CType(11, Short))
		Me._cmbDOutType_11.Location = New System.Drawing.Point(264, 24)
		Me._cmbDOutType_11.Name = "_cmbDOutType_11"
		Me._cmbDOutType_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmbDOutType_11.Size = New System.Drawing.Size(199, 24)
		Me._cmbDOutType_11.TabIndex = 129
		Me._txtDOutMAX_11.AcceptsReturn = True
		Me._txtDOutMAX_11.BackColor = System.Drawing.SystemColors.Window
		Me._txtDOutMAX_11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDOutMAX_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDOutMAX_11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDOutMAX.SetIndex(Me._txtDOutMAX_11, CType(11, Short))
		Me._txtDOutMAX_11.Location = New System.Drawing.Point(264, 72)
		Me._txtDOutMAX_11.MaxLength = 0
		Me._txtDOutMAX_11.Name = "_txtDOutMAX_11"
		Me._txtDOutMAX_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtDOutMAX_11.Size = New System.Drawing.Size(199, 23)
		Me._txtDOutMAX_11.TabIndex = 128
		Me._txtDOutMAX_11.Text = "10"
		Me._txtDOutMIN_11.AcceptsReturn = True
		Me._txtDOutMIN_11.BackColor = System.Drawing.SystemColors.Window
		Me._txtDOutMIN_11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDOutMIN_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDOutMIN_11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDOutMIN.SetIndex(Me._txtDOutMIN_11, CType(11, Short))
		Me._txtDOutMIN_11.Location = New System.Drawing.Point(264, 48)
		Me._txtDOutMIN_11.MaxLength = 0
		Me._txtDOutMIN_11.Name = "_txtDOutMIN_11"
		Me._txtDOutMIN_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtDOutMIN_11.Size = New System.Drawing.Size(199, 23)
		Me._txtDOutMIN_11.TabIndex = 127
		Me._txtDOutMIN_11.Text = "0"
		Me._chkDOutINV_11.BackColor = System.Drawing.SystemColors.Control
		Me._chkDOutINV_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOutINV_11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDOutINV_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDOutINV.SetIndex(Me._chkDOutINV_11, CType(11, Short))
		Me._chkDOutINV_11.Location = New System.Drawing.Point(264, 120)
		Me._chkDOutINV_11.Name = "_chkDOutINV_11"
		Me._chkDOutINV_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOutINV_11.Size = New System.Drawing.Size(17, 17)
		Me._chkDOutINV_11.TabIndex = 126
		Me._chkDOutINV_11.UseVisualStyleBackColor = False
		Me._lblDOutMAXFREQ_11.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutMAXFREQ_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutMAXFREQ_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutMAXFREQ_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutMAXFREQ.SetIndex(Me._lblDOutMAXFREQ_11, CType(11, Short))
		Me._lblDOutMAXFREQ_11.Location = New System.Drawing.Point(8, 168)
		Me._lblDOutMAXFREQ_11.Name = "_lblDOutMAXFREQ_11"
		Me._lblDOutMAXFREQ_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDOutMAXFREQ_11.Size = New System.Drawing.Size(249, 24)
		Me._lblDOutMAXFREQ_11.TabIndex = 227
		Me._lblDOutMAXFREQ_11.Text = "Max - Frequenz"
		Me._lblDOutMAXFREQ_11.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblDOutMINFREQ_11.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutMINFREQ_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutMINFREQ_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutMINFREQ_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutMINFREQ.SetIndex(Me._lblDOutMINFREQ_11, CType(11, Short))
		Me._lblDOutMINFREQ_11.Location = New System.Drawing.Point(8, 144)
		Me._lblDOutMINFREQ_11.Name = "_lblDOutMINFREQ_11"
		Me._lblDOutMINFREQ_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDOutMINFREQ_11.Size = New System.Drawing.Size(249, 24)
		Me._lblDOutMINFREQ_11.TabIndex = 226
		Me._lblDOutMINFREQ_11.Text = "Min - Frequenz"
		Me._lblDOutMINFREQ_11.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblDOutTOT_11.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutTOT_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutTOT_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutTOT_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutTOT.SetIndex(Me._lblDOutTOT_11, CType(11, Short))
		Me._lblDOutTOT_11.Location = New System.Drawing.Point(8, 96)
		Me._lblDOutTOT_11.Name = "_lblDOutTOT_11"
		Me._lblDOutTOT_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDOutTOT_11.Size = New System.Drawing.Size(249, 23)
		Me._lblDOutTOT_11.TabIndex = 135
		Me._lblDOutTOT_11.Text = "Zählwert für Typ 2"
		Me._lblDOutTOT_11.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblDOutType_11.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutType_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutType_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutType_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutType.SetIndex(Me._lblDOutType_11, CType(11, Short))
		Me._lblDOutType_11.Location = New System.Drawing.Point(8, 24)
		Me._lblDOutType_11.Name = "_lblDOutType_11"
		Me._lblDOutType_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDOutType_11.Size = New System.Drawing.Size(249, 17)
		Me._lblDOutType_11.TabIndex = 134
		Me._lblDOutType_11.Text = "Digitalausgangtyp"
		Me._lblDOutType_11.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblDOutMAX_11.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutMAX_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutMAX_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutMAX_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutMAX.SetIndex(Me._lblDOutMAX_11, CType(11, Short))
		Me._lblDOutMAX_11.Location = New System.Drawing.Point(8, 72)
		Me._lblDOutMAX_11.Name = "_lblDOutMAX_11"
		Me._lblDOutMAX_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDOutMAX_11.Size = New System.Drawing.Size(249, 24)
		Me._lblDOutMAX_11.TabIndex = 133
		Me._lblDOutMAX_11.Text = "Max - Schaltwert in Typeneinheit"
		Me._lblDOutMAX_11.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblDOutMIN_11.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutMIN_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutMIN_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutMIN_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutMIN.SetIndex(Me._lblDOutMIN_11, CType(11, Short))
		Me._lblDOutMIN_11.Location = New System.Drawing.Point(8, 48)
		Me._lblDOutMIN_11.Name = "_lblDOutMIN_11"
		Me._lblDOutMIN_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDOutMIN_11.Size = New System.Drawing.Size(249, 24)
		Me._lblDOutMIN_11.TabIndex = 132
		Me._lblDOutMIN_11.Text = "Min - Schaltwert in Typeneinheit"
		Me._lblDOutMIN_11.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblDOutINV_11.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutINV_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutINV_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutINV_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutINV.SetIndex(Me._lblDOutINV_11, CType(11, Short))
		Me._lblDOutINV_11.Location = New System.Drawing.Point(8, 120)
		Me._lblDOutINV_11.Name = "_lblDOutINV_11"
		Me._lblDOutINV_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDOutINV_11.Size = New System.Drawing.Size(249, 21)
		Me._lblDOutINV_11.TabIndex = 131
		Me._lblDOutINV_11.Text = "Ausgang invertiert"
		Me._lblDOutINV_11.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._tabSwitchDOuts_TabPage12.Controls.Add(_fraDOutSettings_12)
		Me._tabSwitchDOuts_TabPage12.Location = New System.Drawing.Point(4, 44)
		Me._tabSwitchDOuts_TabPage12.Name = "_tabSwitchDOuts_TabPage12"
		Me._tabSwitchDOuts_TabPage12.Size = New System.Drawing.Size(592, 246)
		Me._tabSwitchDOuts_TabPage12.TabIndex = 12
		Me._tabSwitchDOuts_TabPage12.Text = "Tab 12"
		Me._fraDOutSettings_12.BackColor = System.Drawing.SystemColors.Control
		Me._fraDOutSettings_12.Controls.Add(cmbDOutPulsLenth12)
		Me._fraDOutSettings_12.Controls.Add(Label13)
		Me._fraDOutSettings_12.Controls.Add(_txtDOutMAXFREQ_12)
		Me._fraDOutSettings_12.Controls.Add(_txtDOutMINFREQ_12)
		Me._fraDOutSettings_12.Controls.Add(_txtDOutTOT_12)
		Me._fraDOutSettings_12.Controls.Add(_cmbDOutType_12)
		Me._fraDOutSettings_12.Controls.Add(_txtDOutMAX_12)
		Me._fraDOutSettings_12.Controls.Add(_txtDOutMIN_12)
		Me._fraDOutSettings_12.Controls.Add(_chkDOutINV_12)
		Me._fraDOutSettings_12.Controls.Add(_lblDOutMAXFREQ_12)
		Me._fraDOutSettings_12.Controls.Add(_lblDOutMINFREQ_12)
		Me._fraDOutSettings_12.Controls.Add(_lblDOutTOT_12)
		Me._fraDOutSettings_12.Controls.Add(_lblDOutType_12)
		Me._fraDOutSettings_12.Controls.Add(_lblDOutMAX_12)
		Me._fraDOutSettings_12.Controls.Add(_lblDOutMIN_12)
		Me._fraDOutSettings_12.Controls.Add(_lblDOutINV_12)
		Me._fraDOutSettings_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraDOutSettings_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraDOutSettings.SetIndex(Me._fraDOutSettings_12, CType(12, Short))
		Me._fraDOutSettings_12.Location = New System.Drawing.Point(8, 9)
		Me._fraDOutSettings_12.Name = "_fraDOutSettings_12"
		Me._fraDOutSettings_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraDOutSettings_12.Size = New System.Drawing.Size(473, 231)
		Me._fraDOutSettings_12.TabIndex = 136
	End Sub
#End Region 
End Class
