Partial Class frmDOutConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
		Me._fraDOutSettings_12.TabStop = False
		Me._fraDOutSettings_12.Text = "Digitalausgang definieren"
		Me.cmbDOutPulsLenth12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbDOutPulsLenth12.FormattingEnabled = True
        Me.cmbDOutPulsLenth12.Location = New System.Drawing.Point(264, 194)
        Me.cmbDOutPulsLenth12.Name = "cmbDOutPulsLenth12"
        Me.cmbDOutPulsLenth12.Size = New System.Drawing.Size(199, 24)
        Me.cmbDOutPulsLenth12.TabIndex = 233
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(149, 197)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(134, 16)
        Me.Label13.TabIndex = 232
        Me.Label13.Text = "Pulse Length (ms)"
		Me._txtDOutMAXFREQ_12.AcceptsReturn = True
		Me._txtDOutMAXFREQ_12.BackColor = System.Drawing.SystemColors.Window
		Me._txtDOutMAXFREQ_12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDOutMAXFREQ_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDOutMAXFREQ_12.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDOutMAXFREQ.SetIndex(_txtDOutMAXFREQ_12, CType(12, Short))
		Me._txtDOutMAXFREQ_12.Location = New System.Drawing.Point(264, 168)
		Me._txtDOutMAXFREQ_12.MaxLength = 0
		Me._txtDOutMAXFREQ_12.Name = "_txtDOutMAXFREQ_12"
		Me._txtDOutMAXFREQ_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtDOutMAXFREQ_12.Size = New System.Drawing.Size(199, 23)
		Me._txtDOutMAXFREQ_12.TabIndex = 229
		Me._txtDOutMAXFREQ_12.Text = "25"
		Me._txtDOutMINFREQ_12.AcceptsReturn = True
		Me._txtDOutMINFREQ_12.BackColor = System.Drawing.SystemColors.Window
		Me._txtDOutMINFREQ_12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDOutMINFREQ_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDOutMINFREQ_12.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDOutMINFREQ.SetIndex(_txtDOutMINFREQ_12, CType(12, Short))
		Me._txtDOutMINFREQ_12.Location = New System.Drawing.Point(264, 144)
		Me._txtDOutMINFREQ_12.MaxLength = 0
		Me._txtDOutMINFREQ_12.Name = "_txtDOutMINFREQ_12"
		Me._txtDOutMINFREQ_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtDOutMINFREQ_12.Size = New System.Drawing.Size(199, 23)
		Me._txtDOutMINFREQ_12.TabIndex = 228
		Me._txtDOutMINFREQ_12.Text = "1"
		Me._txtDOutTOT_12.AcceptsReturn = True
		Me._txtDOutTOT_12.BackColor = System.Drawing.SystemColors.Window
		Me._txtDOutTOT_12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDOutTOT_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDOutTOT_12.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDOutTOT.SetIndex(_txtDOutTOT_12, CType(12, Short))
		Me._txtDOutTOT_12.Location = New System.Drawing.Point(264, 96)
		Me._txtDOutTOT_12.MaxLength = 0
		Me._txtDOutTOT_12.Name = "_txtDOutTOT_12"
		Me._txtDOutTOT_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtDOutTOT_12.Size = New System.Drawing.Size(199, 23)
		Me._txtDOutTOT_12.TabIndex = 141
		Me._txtDOutTOT_12.Text = "45"
		Me._cmbDOutType_12.BackColor = System.Drawing.SystemColors.Window
		Me._cmbDOutType_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmbDOutType_12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cmbDOutType_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmbDOutType_12.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbDOutType.SetIndex(_cmbDOutType_12, CType(12, Short))
		Me._cmbDOutType_12.Location = New System.Drawing.Point(264, 24)
		Me._cmbDOutType_12.Name = "_cmbDOutType_12"
		Me._cmbDOutType_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmbDOutType_12.Size = New System.Drawing.Size(199, 24)
		Me._cmbDOutType_12.TabIndex = 140
		Me._txtDOutMAX_12.AcceptsReturn = True
		Me._txtDOutMAX_12.BackColor = System.Drawing.SystemColors.Window
		Me._txtDOutMAX_12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDOutMAX_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDOutMAX_12.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDOutMAX.SetIndex(_txtDOutMAX_12, CType(12, Short))
		Me._txtDOutMAX_12.Location = New System.Drawing.Point(264, 72)
		Me._txtDOutMAX_12.MaxLength = 0
		Me._txtDOutMAX_12.Name = "_txtDOutMAX_12"
		Me._txtDOutMAX_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtDOutMAX_12.Size = New System.Drawing.Size(199, 23)
		Me._txtDOutMAX_12.TabIndex = 139
		Me._txtDOutMAX_12.Text = "10"
		Me._txtDOutMIN_12.AcceptsReturn = True
		Me._txtDOutMIN_12.BackColor = System.Drawing.SystemColors.Window
		Me._txtDOutMIN_12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDOutMIN_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDOutMIN_12.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDOutMIN.SetIndex(_txtDOutMIN_12, CType(12, Short))
		Me._txtDOutMIN_12.Location = New System.Drawing.Point(264, 48)
		Me._txtDOutMIN_12.MaxLength = 0
		Me._txtDOutMIN_12.Name = "_txtDOutMIN_12"
		Me._txtDOutMIN_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtDOutMIN_12.Size = New System.Drawing.Size(199, 23)
		Me._txtDOutMIN_12.TabIndex = 138
		Me._txtDOutMIN_12.Text = "0"
		Me._chkDOutINV_12.BackColor = System.Drawing.SystemColors.Control
		Me._chkDOutINV_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOutINV_12.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDOutINV_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDOutINV.SetIndex(_chkDOutINV_12, CType(12, Short))
		Me._chkDOutINV_12.Location = New System.Drawing.Point(264, 120)
		Me._chkDOutINV_12.Name = "_chkDOutINV_12"
		Me._chkDOutINV_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkDOutINV_12.Size = New System.Drawing.Size(17, 17)
		Me._chkDOutINV_12.TabIndex = 137
		Me._chkDOutINV_12.UseVisualStyleBackColor = False
		Me._lblDOutMAXFREQ_12.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutMAXFREQ_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutMAXFREQ_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutMAXFREQ_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutMAXFREQ.SetIndex(_lblDOutMAXFREQ_12, CType(12, Short))
		Me._lblDOutMAXFREQ_12.Location = New System.Drawing.Point(8, 168)
		Me._lblDOutMAXFREQ_12.Name = "_lblDOutMAXFREQ_12"
		Me._lblDOutMAXFREQ_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDOutMAXFREQ_12.Size = New System.Drawing.Size(249, 24)
		Me._lblDOutMAXFREQ_12.TabIndex = 231
		Me._lblDOutMAXFREQ_12.Text = "Max - Frequenz"
		Me._lblDOutMAXFREQ_12.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblDOutMINFREQ_12.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutMINFREQ_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutMINFREQ_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutMINFREQ_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutMINFREQ.SetIndex(_lblDOutMINFREQ_12, CType(12, Short))
		Me._lblDOutMINFREQ_12.Location = New System.Drawing.Point(8, 144)
		Me._lblDOutMINFREQ_12.Name = "_lblDOutMINFREQ_12"
		Me._lblDOutMINFREQ_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDOutMINFREQ_12.Size = New System.Drawing.Size(249, 24)
		Me._lblDOutMINFREQ_12.TabIndex = 230
		Me._lblDOutMINFREQ_12.Text = "Min - Frequenz"
		Me._lblDOutMINFREQ_12.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblDOutTOT_12.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutTOT_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutTOT_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutTOT_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutTOT.SetIndex(_lblDOutTOT_12, CType(12, Short))
		Me._lblDOutTOT_12.Location = New System.Drawing.Point(8, 96)
		Me._lblDOutTOT_12.Name = "_lblDOutTOT_12"
		Me._lblDOutTOT_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDOutTOT_12.Size = New System.Drawing.Size(249, 23)
		Me._lblDOutTOT_12.TabIndex = 146
		Me._lblDOutTOT_12.Text = "Zählwert für Typ 2"
		Me._lblDOutTOT_12.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblDOutType_12.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutType_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutType_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutType_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutType.SetIndex(_lblDOutType_12, CType(12, Short))
		Me._lblDOutType_12.Location = New System.Drawing.Point(8, 24)
		Me._lblDOutType_12.Name = "_lblDOutType_12"
		Me._lblDOutType_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDOutType_12.Size = New System.Drawing.Size(249, 17)
		Me._lblDOutType_12.TabIndex = 145
		Me._lblDOutType_12.Text = "Digitalausgangtyp"
		Me._lblDOutType_12.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblDOutMAX_12.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutMAX_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutMAX_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutMAX_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutMAX.SetIndex(_lblDOutMAX_12, CType(12, Short))
		Me._lblDOutMAX_12.Location = New System.Drawing.Point(8, 72)
		Me._lblDOutMAX_12.Name = "_lblDOutMAX_12"
		Me._lblDOutMAX_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDOutMAX_12.Size = New System.Drawing.Size(249, 24)
		Me._lblDOutMAX_12.TabIndex = 144
		Me._lblDOutMAX_12.Text = "Max - Schaltwert in Typeneinheit"
		Me._lblDOutMAX_12.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblDOutMIN_12.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutMIN_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutMIN_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutMIN_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutMIN.SetIndex(_lblDOutMIN_12, CType(12, Short))
		Me._lblDOutMIN_12.Location = New System.Drawing.Point(8, 48)
		Me._lblDOutMIN_12.Name = "_lblDOutMIN_12"
		Me._lblDOutMIN_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDOutMIN_12.Size = New System.Drawing.Size(249, 24)
		Me._lblDOutMIN_12.TabIndex = 143
		Me._lblDOutMIN_12.Text = "Min - Schaltwert in Typeneinheit"
		Me._lblDOutMIN_12.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblDOutINV_12.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutINV_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutINV_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutINV_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutINV.SetIndex(_lblDOutINV_12, CType(12, Short))
		Me._lblDOutINV_12.Location = New System.Drawing.Point(8, 120)
		Me._lblDOutINV_12.Name = "_lblDOutINV_12"
		Me._lblDOutINV_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDOutINV_12.Size = New System.Drawing.Size(249, 21)
		Me._lblDOutINV_12.TabIndex = 142
		Me._lblDOutINV_12.Text = "Ausgang invertiert"
		Me._lblDOutINV_12.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._tabSwitchDOuts_TabPage13.Controls.Add(Me._fraDOutSettings_13)
		Me._tabSwitchDOuts_TabPage13.Location = New System.Drawing.Point(4, 44)
		Me._tabSwitchDOuts_TabPage13.Name = "_tabSwitchDOuts_TabPage13"
        Me._tabSwitchDOuts_TabPage13.Size = New System.Drawing.Size(592, 246)
		Me._tabSwitchDOuts_TabPage13.TabIndex = 13
		Me._tabSwitchDOuts_TabPage13.Text = "Tab 13"
		Me._fraDOutSettings_13.BackColor = System.Drawing.SystemColors.Control
		Me._fraDOutSettings_13.Controls.Add(Me.cmbDOutPulsLenth13)
		Me._fraDOutSettings_13.Controls.Add(Me.Label14)
		Me._fraDOutSettings_13.Controls.Add(Me._txtDOutMAXFREQ_13)
		Me._fraDOutSettings_13.Controls.Add(Me._txtDOutMINFREQ_13)
		Me._fraDOutSettings_13.Controls.Add(Me._txtDOutTOT_13)
		Me._fraDOutSettings_13.Controls.Add(Me._cmbDOutType_13)
		Me._fraDOutSettings_13.Controls.Add(Me._txtDOutMAX_13)
		Me._fraDOutSettings_13.Controls.Add(Me._txtDOutMIN_13)
		Me._fraDOutSettings_13.Controls.Add(Me._chkDOutINV_13)
		Me._fraDOutSettings_13.Controls.Add(Me._lblDOutMAXFREQ_13)
		Me._fraDOutSettings_13.Controls.Add(Me._lblDOutMINFREQ_13)
		Me._fraDOutSettings_13.Controls.Add(Me._lblDOutTOT_13)
		Me._fraDOutSettings_13.Controls.Add(Me._lblDOutType_13)
		Me._fraDOutSettings_13.Controls.Add(Me._lblDOutMAX_13)
		Me._fraDOutSettings_13.Controls.Add(Me._lblDOutMIN_13)
		Me._fraDOutSettings_13.Controls.Add(Me._lblDOutINV_13)
		Me._fraDOutSettings_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraDOutSettings_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraDOutSettings.SetIndex(_fraDOutSettings_13, CType(13, Short))
		Me._fraDOutSettings_13.Location = New System.Drawing.Point(8, 5)
		Me._fraDOutSettings_13.Name = "_fraDOutSettings_13"
		Me._fraDOutSettings_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraDOutSettings_13.Size = New System.Drawing.Size(473, 247)
		Me._fraDOutSettings_13.TabIndex = 147
		Me._fraDOutSettings_13.TabStop = False
		Me._fraDOutSettings_13.Text = "Digitalausgang definieren"
		Me.cmbDOutPulsLenth13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbDOutPulsLenth13.FormattingEnabled = True
        Me.cmbDOutPulsLenth13.Location = New System.Drawing.Point(264, 195)
        Me.cmbDOutPulsLenth13.Name = "cmbDOutPulsLenth13"
        Me.cmbDOutPulsLenth13.Size = New System.Drawing.Size(199, 24)
        Me.cmbDOutPulsLenth13.TabIndex = 237
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(149, 198)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(134, 16)
        Me.Label14.TabIndex = 236
        Me.Label14.Text = "Pulse Length (ms)"
		Me._txtDOutMAXFREQ_13.AcceptsReturn = True
		Me._txtDOutMAXFREQ_13.BackColor = System.Drawing.SystemColors.Window
		Me._txtDOutMAXFREQ_13.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDOutMAXFREQ_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDOutMAXFREQ_13.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDOutMAXFREQ.SetIndex(_txtDOutMAXFREQ_13, CType(13, Short))
		Me._txtDOutMAXFREQ_13.Location = New System.Drawing.Point(264, 168)
		Me._txtDOutMAXFREQ_13.MaxLength = 0
		Me._txtDOutMAXFREQ_13.Name = "_txtDOutMAXFREQ_13"
		Me._txtDOutMAXFREQ_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtDOutMAXFREQ_13.Size = New System.Drawing.Size(199, 23)
		Me._txtDOutMAXFREQ_13.TabIndex = 233
		Me._txtDOutMAXFREQ_13.Text = "25"
		Me._txtDOutMINFREQ_13.AcceptsReturn = True
		Me._txtDOutMINFREQ_13.BackColor = System.Drawing.SystemColors.Window
		Me._txtDOutMINFREQ_13.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDOutMINFREQ_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDOutMINFREQ_13.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDOutMINFREQ.SetIndex(_txtDOutMINFREQ_13, CType(13, Short))
		Me._txtDOutMINFREQ_13.Location = New System.Drawing.Point(264, 144)
		Me._txtDOutMINFREQ_13.MaxLength = 0
		Me._txtDOutMINFREQ_13.Name = "_txtDOutMINFREQ_13"
		Me._txtDOutMINFREQ_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtDOutMINFREQ_13.Size = New System.Drawing.Size(199, 23)
		Me._txtDOutMINFREQ_13.TabIndex = 232
		Me._txtDOutMINFREQ_13.Text = "1"
		Me._txtDOutTOT_13.AcceptsReturn = True
		Me._txtDOutTOT_13.BackColor = System.Drawing.SystemColors.Window
		Me._txtDOutTOT_13.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDOutTOT_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDOutTOT_13.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDOutTOT.SetIndex(_txtDOutTOT_13, CType(13, Short))
		Me._txtDOutTOT_13.Location = New System.Drawing.Point(264, 96)
		Me._txtDOutTOT_13.MaxLength = 0
		Me._txtDOutTOT_13.Name = "_txtDOutTOT_13"
		Me._txtDOutTOT_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtDOutTOT_13.Size = New System.Drawing.Size(199, 23)
		Me._txtDOutTOT_13.TabIndex = 152
		Me._txtDOutTOT_13.Text = "45"
		Me._cmbDOutType_13.BackColor = System.Drawing.SystemColors.Window
		Me._cmbDOutType_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmbDOutType_13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cmbDOutType_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmbDOutType_13.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbDOutType.SetIndex(_cmbDOutType_13, CType(13, Short))
		Me._cmbDOutType_13.Location = New System.Drawing.Point(264, 24)
		Me._cmbDOutType_13.Name = "_cmbDOutType_13"
		Me._cmbDOutType_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmbDOutType_13.Size = New System.Drawing.Size(199, 24)
		Me._cmbDOutType_13.TabIndex = 151
		Me._txtDOutMAX_13.AcceptsReturn = True
		Me._txtDOutMAX_13.BackColor = System.Drawing.SystemColors.Window
		Me._txtDOutMAX_13.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDOutMAX_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDOutMAX_13.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDOutMAX.SetIndex(_txtDOutMAX_13, CType(13, Short))
		Me._txtDOutMAX_13.Location = New System.Drawing.Point(264, 72)
		Me._txtDOutMAX_13.MaxLength = 0
		Me._txtDOutMAX_13.Name = "_txtDOutMAX_13"
		Me._txtDOutMAX_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtDOutMAX_13.Size = New System.Drawing.Size(199, 23)
		Me._txtDOutMAX_13.TabIndex = 150
		Me._txtDOutMAX_13.Text = "10"
		Me._txtDOutMIN_13.AcceptsReturn = True
		Me._txtDOutMIN_13.BackColor = System.Drawing.SystemColors.Window
		Me._txtDOutMIN_13.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDOutMIN_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDOutMIN_13.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDOutMIN.SetIndex(_txtDOutMIN_13, CType(13, Short))
		Me._txtDOutMIN_13.Location = New System.Drawing.Point(264, 48)
		Me._txtDOutMIN_13.MaxLength = 0
		Me._txtDOutMIN_13.Name = "_txtDOutMIN_13"
		Me._txtDOutMIN_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtDOutMIN_13.Size = New System.Drawing.Size(199, 23)
		Me._txtDOutMIN_13.TabIndex = 149
		Me._txtDOutMIN_13.Text = "0"
		Me._chkDOutINV_13.BackColor = System.Drawing.SystemColors.Control
		Me._chkDOutINV_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOutINV_13.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDOutINV_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDOutINV.SetIndex(_chkDOutINV_13, CType(13, Short))
		Me._chkDOutINV_13.Location = New System.Drawing.Point(264, 120)
		Me._chkDOutINV_13.Name = "_chkDOutINV_13"
		Me._chkDOutINV_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkDOutINV_13.Size = New System.Drawing.Size(17, 17)
		Me._chkDOutINV_13.TabIndex = 148
		Me._chkDOutINV_13.UseVisualStyleBackColor = False
		Me._lblDOutMAXFREQ_13.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutMAXFREQ_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutMAXFREQ_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutMAXFREQ_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutMAXFREQ.SetIndex(_lblDOutMAXFREQ_13, CType(13, Short))
		Me._lblDOutMAXFREQ_13.Location = New System.Drawing.Point(8, 168)
		Me._lblDOutMAXFREQ_13.Name = "_lblDOutMAXFREQ_13"
		Me._lblDOutMAXFREQ_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDOutMAXFREQ_13.Size = New System.Drawing.Size(249, 24)
		Me._lblDOutMAXFREQ_13.TabIndex = 235
		Me._lblDOutMAXFREQ_13.Text = "Max - Frequenz"
		Me._lblDOutMAXFREQ_13.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblDOutMINFREQ_13.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutMINFREQ_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutMINFREQ_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutMINFREQ_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutMINFREQ.SetIndex(_lblDOutMINFREQ_13, CType(13, Short))
		Me._lblDOutMINFREQ_13.Location = New System.Drawing.Point(8, 144)
		Me._lblDOutMINFREQ_13.Name = "_lblDOutMINFREQ_13"
		Me._lblDOutMINFREQ_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDOutMINFREQ_13.Size = New System.Drawing.Size(249, 24)
		Me._lblDOutMINFREQ_13.TabIndex = 234
		Me._lblDOutMINFREQ_13.Text = "Min - Frequenz"
		Me._lblDOutMINFREQ_13.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblDOutTOT_13.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutTOT_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutTOT_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutTOT_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutTOT.SetIndex(_lblDOutTOT_13, CType(13, Short))
		Me._lblDOutTOT_13.Location = New System.Drawing.Point(8, 96)
		Me._lblDOutTOT_13.Name = "_lblDOutTOT_13"
		Me._lblDOutTOT_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDOutTOT_13.Size = New System.Drawing.Size(249, 23)
		Me._lblDOutTOT_13.TabIndex = 157
		Me._lblDOutTOT_13.Text = "Zählwert für Typ 2"
		Me._lblDOutTOT_13.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblDOutType_13.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutType_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutType_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutType_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutType.SetIndex(_lblDOutType_13, CType(13, Short))
		Me._lblDOutType_13.Location = New System.Drawing.Point(8, 24)
		Me._lblDOutType_13.Name = "_lblDOutType_13"
		Me._lblDOutType_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDOutType_13.Size = New System.Drawing.Size(249, 17)
		Me._lblDOutType_13.TabIndex = 156
		Me._lblDOutType_13.Text = "Digitalausgangtyp"
		Me._lblDOutType_13.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblDOutMAX_13.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutMAX_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutMAX_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutMAX_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutMAX.SetIndex(_lblDOutMAX_13, CType(13, Short))
		Me._lblDOutMAX_13.Location = New System.Drawing.Point(8, 72)
		Me._lblDOutMAX_13.Name = "_lblDOutMAX_13"
		Me._lblDOutMAX_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDOutMAX_13.Size = New System.Drawing.Size(249, 24)
		Me._lblDOutMAX_13.TabIndex = 155
		Me._lblDOutMAX_13.Text = "Max - Schaltwert in Typeneinheit"
		Me._lblDOutMAX_13.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblDOutMIN_13.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutMIN_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutMIN_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutMIN_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutMIN.SetIndex(_lblDOutMIN_13, CType(13, Short))
		Me._lblDOutMIN_13.Location = New System.Drawing.Point(8, 48)
		Me._lblDOutMIN_13.Name = "_lblDOutMIN_13"
		Me._lblDOutMIN_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDOutMIN_13.Size = New System.Drawing.Size(249, 24)
		Me._lblDOutMIN_13.TabIndex = 154
		Me._lblDOutMIN_13.Text = "Min - Schaltwert in Typeneinheit"
		Me._lblDOutMIN_13.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblDOutINV_13.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutINV_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutINV_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutINV_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutINV.SetIndex(_lblDOutINV_13, CType(13, Short))
		Me._lblDOutINV_13.Location = New System.Drawing.Point(8, 120)
		Me._lblDOutINV_13.Name = "_lblDOutINV_13"
		Me._lblDOutINV_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDOutINV_13.Size = New System.Drawing.Size(249, 21)
		Me._lblDOutINV_13.TabIndex = 153
		Me._lblDOutINV_13.Text = "Ausgang invertiert"
		Me._lblDOutINV_13.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._tabSwitchDOuts_TabPage14.Controls.Add(Me._fraDOutSettings_14)
		Me._tabSwitchDOuts_TabPage14.Location = New System.Drawing.Point(4, 44)
		Me._tabSwitchDOuts_TabPage14.Name = "_tabSwitchDOuts_TabPage14"
        Me._tabSwitchDOuts_TabPage14.Size = New System.Drawing.Size(592, 246)
		Me._tabSwitchDOuts_TabPage14.TabIndex = 14
		Me._tabSwitchDOuts_TabPage14.Text = "Tab 14"
		Me._fraDOutSettings_14.BackColor = System.Drawing.SystemColors.Control
		Me._fraDOutSettings_14.Controls.Add(Me.cmbDOutPulsLenth14)
		Me._fraDOutSettings_14.Controls.Add(Me.Label15)
		Me._fraDOutSettings_14.Controls.Add(Me._txtDOutMAXFREQ_14)
		Me._fraDOutSettings_14.Controls.Add(Me._txtDOutMINFREQ_14)
		Me._fraDOutSettings_14.Controls.Add(Me._txtDOutTOT_14)
		Me._fraDOutSettings_14.Controls.Add(Me._cmbDOutType_14)
		Me._fraDOutSettings_14.Controls.Add(Me._txtDOutMAX_14)
		Me._fraDOutSettings_14.Controls.Add(Me._txtDOutMIN_14)
		Me._fraDOutSettings_14.Controls.Add(Me._chkDOutINV_14)
		Me._fraDOutSettings_14.Controls.Add(Me._lblDOutMAXFREQ_14)
		Me._fraDOutSettings_14.Controls.Add(Me._lblDOutMINFREQ_14)
		Me._fraDOutSettings_14.Controls.Add(Me._lblDOutTOT_14)
		Me._fraDOutSettings_14.Controls.Add(Me._lblDOutType_14)
		Me._fraDOutSettings_14.Controls.Add(Me._lblDOutMAX_14)
		Me._fraDOutSettings_14.Controls.Add(Me._lblDOutMIN_14)
		Me._fraDOutSettings_14.Controls.Add(Me._lblDOutINV_14)
		Me._fraDOutSettings_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraDOutSettings_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraDOutSettings.SetIndex(_fraDOutSettings_14, CType(14, Short))
		Me._fraDOutSettings_14.Location = New System.Drawing.Point(8, 6)
		Me._fraDOutSettings_14.Name = "_fraDOutSettings_14"
		Me._fraDOutSettings_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraDOutSettings_14.Size = New System.Drawing.Size(576, 300)
		Me._fraDOutSettings_14.TabIndex = 158
		Me._fraDOutSettings_14.TabStop = False
		Me._fraDOutSettings_14.Text = "Digitalausgang definieren"
		Me.cmbDOutPulsLenth14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbDOutPulsLenth14.FormattingEnabled = True
        Me.cmbDOutPulsLenth14.Location = New System.Drawing.Point(264, 195)
        Me.cmbDOutPulsLenth14.Name = "cmbDOutPulsLenth14"
        Me.cmbDOutPulsLenth14.Size = New System.Drawing.Size(199, 24)
        Me.cmbDOutPulsLenth14.TabIndex = 241
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(149, 198)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(134, 16)
        Me.Label15.TabIndex = 240
        Me.Label15.Text = "Pulse Length (ms)"
		Me._txtDOutMAXFREQ_14.AcceptsReturn = True
		Me._txtDOutMAXFREQ_14.BackColor = System.Drawing.SystemColors.Window
		Me._txtDOutMAXFREQ_14.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDOutMAXFREQ_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDOutMAXFREQ_14.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDOutMAXFREQ.SetIndex(_txtDOutMAXFREQ_14, CType(14, Short))
		Me._txtDOutMAXFREQ_14.Location = New System.Drawing.Point(264, 168)
		Me._txtDOutMAXFREQ_14.MaxLength = 0
		Me._txtDOutMAXFREQ_14.Name = "_txtDOutMAXFREQ_14"
		Me._txtDOutMAXFREQ_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtDOutMAXFREQ_14.Size = New System.Drawing.Size(199, 23)
		Me._txtDOutMAXFREQ_14.TabIndex = 237
		Me._txtDOutMAXFREQ_14.Text = "25"
		Me._txtDOutMINFREQ_14.AcceptsReturn = True
		Me._txtDOutMINFREQ_14.BackColor = System.Drawing.SystemColors.Window
		Me._txtDOutMINFREQ_14.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDOutMINFREQ_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDOutMINFREQ_14.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDOutMINFREQ.SetIndex(_txtDOutMINFREQ_14, CType(14, Short))
		Me._txtDOutMINFREQ_14.Location = New System.Drawing.Point(264, 144)
		Me._txtDOutMINFREQ_14.MaxLength = 0
		Me._txtDOutMINFREQ_14.Name = "_txtDOutMINFREQ_14"
		Me._txtDOutMINFREQ_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtDOutMINFREQ_14.Size = New System.Drawing.Size(199, 23)
		Me._txtDOutMINFREQ_14.TabIndex = 236
		Me._txtDOutMINFREQ_14.Text = "1"
		Me._txtDOutTOT_14.AcceptsReturn = True
		Me._txtDOutTOT_14.BackColor = System.Drawing.SystemColors.Window
		Me._txtDOutTOT_14.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDOutTOT_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDOutTOT_14.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDOutTOT.SetIndex(_txtDOutTOT_14, CType(14, Short))
		Me._txtDOutTOT_14.Location = New System.Drawing.Point(264, 96)
		Me._txtDOutTOT_14.MaxLength = 0
		Me._txtDOutTOT_14.Name = "_txtDOutTOT_14"
		Me._txtDOutTOT_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtDOutTOT_14.Size = New System.Drawing.Size(199, 23)
		Me._txtDOutTOT_14.TabIndex = 163
		Me._txtDOutTOT_14.Text = "45"
		Me._cmbDOutType_14.BackColor = System.Drawing.SystemColors.Window
		Me._cmbDOutType_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmbDOutType_14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cmbDOutType_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmbDOutType_14.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbDOutType.SetIndex(_cmbDOutType_14, CType(14, Short))
		Me._cmbDOutType_14.Location = New System.Drawing.Point(264, 24)
		Me._cmbDOutType_14.Name = "_cmbDOutType_14"
		Me._cmbDOutType_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmbDOutType_14.Size = New System.Drawing.Size(199, 24)
		Me._cmbDOutType_14.TabIndex = 162
		Me._txtDOutMAX_14.AcceptsReturn = True
		Me._txtDOutMAX_14.BackColor = System.Drawing.SystemColors.Window
		Me._txtDOutMAX_14.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDOutMAX_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDOutMAX_14.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDOutMAX.SetIndex(_txtDOutMAX_14, CType(14, Short))
		Me._txtDOutMAX_14.Location = New System.Drawing.Point(264, 72)
		Me._txtDOutMAX_14.MaxLength = 0
		Me._txtDOutMAX_14.Name = "_txtDOutMAX_14"
		Me._txtDOutMAX_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtDOutMAX_14.Size = New System.Drawing.Size(199, 23)
		Me._txtDOutMAX_14.TabIndex = 161
		Me._txtDOutMAX_14.Text = "10"
		Me._txtDOutMIN_14.AcceptsReturn = True
		Me._txtDOutMIN_14.BackColor = System.Drawing.SystemColors.Window
		Me._txtDOutMIN_14.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDOutMIN_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDOutMIN_14.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDOutMIN.SetIndex(_txtDOutMIN_14, CType(14, Short))
		Me._txtDOutMIN_14.Location = New System.Drawing.Point(264, 48)
		Me._txtDOutMIN_14.MaxLength = 0
		Me._txtDOutMIN_14.Name = "_txtDOutMIN_14"
		Me._txtDOutMIN_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtDOutMIN_14.Size = New System.Drawing.Size(199, 23)
		Me._txtDOutMIN_14.TabIndex = 160
		Me._txtDOutMIN_14.Text = "0"
		Me._chkDOutINV_14.BackColor = System.Drawing.SystemColors.Control
		Me._chkDOutINV_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOutINV_14.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDOutINV_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDOutINV.SetIndex(_chkDOutINV_14, CType(14, Short))
		Me._chkDOutINV_14.Location = New System.Drawing.Point(264, 120)
		Me._chkDOutINV_14.Name = "_chkDOutINV_14"
		Me._chkDOutINV_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkDOutINV_14.Size = New System.Drawing.Size(17, 17)
		Me._chkDOutINV_14.TabIndex = 159
		Me._chkDOutINV_14.UseVisualStyleBackColor = False
		Me._lblDOutMAXFREQ_14.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutMAXFREQ_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutMAXFREQ_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutMAXFREQ_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutMAXFREQ.SetIndex(_lblDOutMAXFREQ_14, CType(14, Short))
		Me._lblDOutMAXFREQ_14.Location = New System.Drawing.Point(8, 168)
		Me._lblDOutMAXFREQ_14.Name = "_lblDOutMAXFREQ_14"
		Me._lblDOutMAXFREQ_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDOutMAXFREQ_14.Size = New System.Drawing.Size(249, 24)
		Me._lblDOutMAXFREQ_14.TabIndex = 239
		Me._lblDOutMAXFREQ_14.Text = "Max - Frequenz"
		Me._lblDOutMAXFREQ_14.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblDOutMINFREQ_14.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutMINFREQ_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutMINFREQ_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutMINFREQ_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutMINFREQ.SetIndex(_lblDOutMINFREQ_14, CType(14, Short))
		Me._lblDOutMINFREQ_14.Location = New System.Drawing.Point(8, 144)
		Me._lblDOutMINFREQ_14.Name = "_lblDOutMINFREQ_14"
		Me._lblDOutMINFREQ_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDOutMINFREQ_14.Size = New System.Drawing.Size(249, 24)
		Me._lblDOutMINFREQ_14.TabIndex = 238
		Me._lblDOutMINFREQ_14.Text = "Min - Frequenz"
		Me._lblDOutMINFREQ_14.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblDOutTOT_14.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutTOT_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutTOT_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutTOT_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutTOT.SetIndex(_lblDOutTOT_14, CType(14, Short))
		Me._lblDOutTOT_14.Location = New System.Drawing.Point(8, 96)
		Me._lblDOutTOT_14.Name = "_lblDOutTOT_14"
		Me._lblDOutTOT_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDOutTOT_14.Size = New System.Drawing.Size(249, 23)
		Me._lblDOutTOT_14.TabIndex = 168
		Me._lblDOutTOT_14.Text = "Zählwert für Typ 2"
		Me._lblDOutTOT_14.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblDOutType_14.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutType_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutType_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutType_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutType.SetIndex(_lblDOutType_14, CType(14, Short))
		Me._lblDOutType_14.Location = New System.Drawing.Point(8, 24)
		Me._lblDOutType_14.Name = "_lblDOutType_14"
		Me._lblDOutType_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDOutType_14.Size = New System.Drawing.Size(249, 17)
		Me._lblDOutType_14.TabIndex = 167
		Me._lblDOutType_14.Text = "Digitalausgangtyp"
		Me._lblDOutType_14.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblDOutMAX_14.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutMAX_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutMAX_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutMAX_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutMAX.SetIndex(_lblDOutMAX_14, CType(14, Short))
		Me._lblDOutMAX_14.Location = New System.Drawing.Point(8, 72)
		Me._lblDOutMAX_14.Name = "_lblDOutMAX_14"
		Me._lblDOutMAX_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDOutMAX_14.Size = New System.Drawing.Size(249, 24)
		Me._lblDOutMAX_14.TabIndex = 166
		Me._lblDOutMAX_14.Text = "Max - Schaltwert in Typeneinheit"
		Me._lblDOutMAX_14.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblDOutMIN_14.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutMIN_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutMIN_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutMIN_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutMIN.SetIndex(_lblDOutMIN_14, CType(14, Short))
		Me._lblDOutMIN_14.Location = New System.Drawing.Point(8, 48)
		Me._lblDOutMIN_14.Name = "_lblDOutMIN_14"
		Me._lblDOutMIN_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDOutMIN_14.Size = New System.Drawing.Size(249, 24)
		Me._lblDOutMIN_14.TabIndex = 165
		Me._lblDOutMIN_14.Text = "Min - Schaltwert in Typeneinheit"
		Me._lblDOutMIN_14.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblDOutINV_14.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutINV_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutINV_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutINV_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutINV.SetIndex(_lblDOutINV_14, CType(14, Short))
		Me._lblDOutINV_14.Location = New System.Drawing.Point(8, 120)
		Me._lblDOutINV_14.Name = "_lblDOutINV_14"
		Me._lblDOutINV_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDOutINV_14.Size = New System.Drawing.Size(249, 21)
		Me._lblDOutINV_14.TabIndex = 164
		Me._lblDOutINV_14.Text = "Ausgang invertiert"
		Me._lblDOutINV_14.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._tabSwitchDOuts_TabPage15.Controls.Add(Me._fraDOutSettings_15)
		Me._tabSwitchDOuts_TabPage15.Location = New System.Drawing.Point(4, 44)
		Me._tabSwitchDOuts_TabPage15.Name = "_tabSwitchDOuts_TabPage15"
        Me._tabSwitchDOuts_TabPage15.Size = New System.Drawing.Size(592, 246)
		Me._tabSwitchDOuts_TabPage15.TabIndex = 15
		Me._tabSwitchDOuts_TabPage15.Text = "Ausg 15"
		Me._fraDOutSettings_15.BackColor = System.Drawing.SystemColors.Control
		Me._fraDOutSettings_15.Controls.Add(Me.cmbDOutPulsLenth15)
		Me._fraDOutSettings_15.Controls.Add(Me.Label16)
		Me._fraDOutSettings_15.Controls.Add(Me._txtDOutMAXFREQ_15)
		Me._fraDOutSettings_15.Controls.Add(Me._txtDOutMINFREQ_15)
		Me._fraDOutSettings_15.Controls.Add(Me._txtDOutTOT_15)
		Me._fraDOutSettings_15.Controls.Add(Me._cmbDOutType_15)
		Me._fraDOutSettings_15.Controls.Add(Me._txtDOutMAX_15)
		Me._fraDOutSettings_15.Controls.Add(Me._txtDOutMIN_15)
		Me._fraDOutSettings_15.Controls.Add(Me._chkDOutINV_15)
		Me._fraDOutSettings_15.Controls.Add(Me._lblDOutMAXFREQ_15)
		Me._fraDOutSettings_15.Controls.Add(Me._lblDOutMINFREQ_15)
		Me._fraDOutSettings_15.Controls.Add(Me._lblDOutTOT_15)
		Me._fraDOutSettings_15.Controls.Add(Me._lblDOutType_15)
		Me._fraDOutSettings_15.Controls.Add(Me._lblDOutMAX_15)
		Me._fraDOutSettings_15.Controls.Add(Me._lblDOutMIN_15)
		Me._fraDOutSettings_15.Controls.Add(Me._lblDOutINV_15)
		Me._fraDOutSettings_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraDOutSettings_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraDOutSettings.SetIndex(_fraDOutSettings_15, CType(15, Short))
		Me._fraDOutSettings_15.Location = New System.Drawing.Point(8, 13)
		Me._fraDOutSettings_15.Name = "_fraDOutSettings_15"
		Me._fraDOutSettings_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraDOutSettings_15.Size = New System.Drawing.Size(473, 239)
		Me._fraDOutSettings_15.TabIndex = 169
		Me._fraDOutSettings_15.TabStop = False
		Me._fraDOutSettings_15.Text = "Digitalausgang definieren"
		Me.cmbDOutPulsLenth15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbDOutPulsLenth15.FormattingEnabled = True
        Me.cmbDOutPulsLenth15.Location = New System.Drawing.Point(264, 195)
        Me.cmbDOutPulsLenth15.Name = "cmbDOutPulsLenth15"
        Me.cmbDOutPulsLenth15.Size = New System.Drawing.Size(199, 24)
        Me.cmbDOutPulsLenth15.TabIndex = 245
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(148, 198)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(134, 16)
        Me.Label16.TabIndex = 244
        Me.Label16.Text = "Pulse Length (ms)"
		Me._txtDOutMAXFREQ_15.AcceptsReturn = True
		Me._txtDOutMAXFREQ_15.BackColor = System.Drawing.SystemColors.Window
		Me._txtDOutMAXFREQ_15.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDOutMAXFREQ_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDOutMAXFREQ_15.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDOutMAXFREQ.SetIndex(_txtDOutMAXFREQ_15, CType(15, Short))
		Me._txtDOutMAXFREQ_15.Location = New System.Drawing.Point(264, 168)
		Me._txtDOutMAXFREQ_15.MaxLength = 0
		Me._txtDOutMAXFREQ_15.Name = "_txtDOutMAXFREQ_15"
		Me._txtDOutMAXFREQ_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtDOutMAXFREQ_15.Size = New System.Drawing.Size(199, 23)
		Me._txtDOutMAXFREQ_15.TabIndex = 241
		Me._txtDOutMAXFREQ_15.Text = "25"
		Me._txtDOutMINFREQ_15.AcceptsReturn = True
		Me._txtDOutMINFREQ_15.BackColor = System.Drawing.SystemColors.Window
		Me._txtDOutMINFREQ_15.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDOutMINFREQ_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDOutMINFREQ_15.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDOutMINFREQ.SetIndex(_txtDOutMINFREQ_15, CType(15, Short))
		Me._txtDOutMINFREQ_15.Location = New System.Drawing.Point(264, 144)
		Me._txtDOutMINFREQ_15.MaxLength = 0
		Me._txtDOutMINFREQ_15.Name = "_txtDOutMINFREQ_15"
		Me._txtDOutMINFREQ_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtDOutMINFREQ_15.Size = New System.Drawing.Size(199, 23)
		Me._txtDOutMINFREQ_15.TabIndex = 240
		Me._txtDOutMINFREQ_15.Text = "1"
		Me._txtDOutTOT_15.AcceptsReturn = True
		Me._txtDOutTOT_15.BackColor = System.Drawing.SystemColors.Window
		Me._txtDOutTOT_15.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDOutTOT_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDOutTOT_15.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDOutTOT.SetIndex(_txtDOutTOT_15, CType(15, Short))
		Me._txtDOutTOT_15.Location = New System.Drawing.Point(264, 96)
		Me._txtDOutTOT_15.MaxLength = 0
		Me._txtDOutTOT_15.Name = "_txtDOutTOT_15"
		Me._txtDOutTOT_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtDOutTOT_15.Size = New System.Drawing.Size(199, 23)
		Me._txtDOutTOT_15.TabIndex = 174
		Me._txtDOutTOT_15.Text = "45"
		Me._cmbDOutType_15.BackColor = System.Drawing.SystemColors.Window
		Me._cmbDOutType_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmbDOutType_15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cmbDOutType_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmbDOutType_15.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbDOutType.SetIndex(_cmbDOutType_15, CType(15, Short))
		Me._cmbDOutType_15.Location = New System.Drawing.Point(264, 24)
		Me._cmbDOutType_15.Name = "_cmbDOutType_15"
		Me._cmbDOutType_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmbDOutType_15.Size = New System.Drawing.Size(199, 24)
		Me._cmbDOutType_15.TabIndex = 173
		Me._txtDOutMAX_15.AcceptsReturn = True
		Me._txtDOutMAX_15.BackColor = System.Drawing.SystemColors.Window
		Me._txtDOutMAX_15.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDOutMAX_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDOutMAX_15.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDOutMAX.SetIndex(_txtDOutMAX_15, CType(15, Short))
		Me._txtDOutMAX_15.Location = New System.Drawing.Point(264, 72)
		Me._txtDOutMAX_15.MaxLength = 0
		Me._txtDOutMAX_15.Name = "_txtDOutMAX_15"
		Me._txtDOutMAX_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtDOutMAX_15.Size = New System.Drawing.Size(199, 23)
		Me._txtDOutMAX_15.TabIndex = 172
		Me._txtDOutMAX_15.Text = "10"
		Me._txtDOutMIN_15.AcceptsReturn = True
		Me._txtDOutMIN_15.BackColor = System.Drawing.SystemColors.Window
		Me._txtDOutMIN_15.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDOutMIN_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDOutMIN_15.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDOutMIN.SetIndex(_txtDOutMIN_15, CType(15, Short))
		Me._txtDOutMIN_15.Location = New System.Drawing.Point(264, 48)
		Me._txtDOutMIN_15.MaxLength = 0
		Me._txtDOutMIN_15.Name = "_txtDOutMIN_15"
		Me._txtDOutMIN_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtDOutMIN_15.Size = New System.Drawing.Size(199, 23)
		Me._txtDOutMIN_15.TabIndex = 171
		Me._txtDOutMIN_15.Text = "0"
	End Sub
#End Region 
End Class
