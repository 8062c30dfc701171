Partial Class frmDOutConfig
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        Me.Label6.Text = "Pulse Length (ms)"
        Me._txtDOutMAXFREQ_5.AcceptsReturn = True
        Me._txtDOutMAXFREQ_5.BackColor = System.Drawing.SystemColors.Window
        Me._txtDOutMAXFREQ_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtDOutMAXFREQ_5.Enabled = False
        Me._txtDOutMAXFREQ_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtDOutMAXFREQ_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDOutMAXFREQ.SetIndex(Me._txtDOutMAXFREQ_5, CType(5, Short))
        Me._txtDOutMAXFREQ_5.Location = New System.Drawing.Point(264, 168)
        Me._txtDOutMAXFREQ_5.MaxLength = 0
        Me._txtDOutMAXFREQ_5.Name = "_txtDOutMAXFREQ_5"
        Me._txtDOutMAXFREQ_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtDOutMAXFREQ_5.Size = New System.Drawing.Size(199, 23)
        Me._txtDOutMAXFREQ_5.TabIndex = 201
        Me._txtDOutMAXFREQ_5.Text = "25"
        Me._txtDOutMINFREQ_5.AcceptsReturn = True
        Me._txtDOutMINFREQ_5.BackColor = System.Drawing.SystemColors.Window
        Me._txtDOutMINFREQ_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtDOutMINFREQ_5.Enabled = False
        Me._txtDOutMINFREQ_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtDOutMINFREQ_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDOutMINFREQ.SetIndex(_txtDOutMINFREQ_5, CType(5, Short))
        Me._txtDOutMINFREQ_5.Location = New System.Drawing.Point(264, 144)
        Me._txtDOutMINFREQ_5.MaxLength = 0
        Me._txtDOutMINFREQ_5.Name = "_txtDOutMINFREQ_5"
        Me._txtDOutMINFREQ_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtDOutMINFREQ_5.Size = New System.Drawing.Size(199, 23)
        Me._txtDOutMINFREQ_5.TabIndex = 200
        Me._txtDOutMINFREQ_5.Text = "1"
        Me._txtDOutTOT_5.AcceptsReturn = True
        Me._txtDOutTOT_5.BackColor = System.Drawing.SystemColors.Window
        Me._txtDOutTOT_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtDOutTOT_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtDOutTOT_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDOutTOT.SetIndex(_txtDOutTOT_5, CType(5, Short))
        Me._txtDOutTOT_5.Location = New System.Drawing.Point(264, 96)
        Me._txtDOutTOT_5.MaxLength = 0
        Me._txtDOutTOT_5.Name = "_txtDOutTOT_5"
        Me._txtDOutTOT_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtDOutTOT_5.Size = New System.Drawing.Size(199, 23)
        Me._txtDOutTOT_5.TabIndex = 64
        Me._txtDOutTOT_5.Text = "45"
        Me._cmbDOutType_5.BackColor = System.Drawing.SystemColors.Window
        Me._cmbDOutType_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmbDOutType_5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cmbDOutType_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmbDOutType_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbDOutType.SetIndex(_cmbDOutType_5, CType(5, Short))
        Me._cmbDOutType_5.Location = New System.Drawing.Point(264, 24)
        Me._cmbDOutType_5.Name = "_cmbDOutType_5"
        Me._cmbDOutType_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmbDOutType_5.Size = New System.Drawing.Size(199, 24)
        Me._cmbDOutType_5.TabIndex = 63
        Me._txtDOutMAX_5.AcceptsReturn = True
        Me._txtDOutMAX_5.BackColor = System.Drawing.SystemColors.Window
        Me._txtDOutMAX_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtDOutMAX_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtDOutMAX_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDOutMAX.SetIndex(_txtDOutMAX_5, CType(5, Short))
        Me._txtDOutMAX_5.Location = New System.Drawing.Point(264, 72)
        Me._txtDOutMAX_5.MaxLength = 0
        Me._txtDOutMAX_5.Name = "_txtDOutMAX_5"
        Me._txtDOutMAX_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtDOutMAX_5.Size = New System.Drawing.Size(199, 23)
        Me._txtDOutMAX_5.TabIndex = 62
        Me._txtDOutMAX_5.Text = "10"
        Me._txtDOutMIN_5.AcceptsReturn = True
        Me._txtDOutMIN_5.BackColor = System.Drawing.SystemColors.Window
        Me._txtDOutMIN_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtDOutMIN_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtDOutMIN_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDOutMIN.SetIndex(_txtDOutMIN_5, CType(5, Short))
        Me._txtDOutMIN_5.Location = New System.Drawing.Point(264, 48)
        Me._txtDOutMIN_5.MaxLength = 0
        Me._txtDOutMIN_5.Name = "_txtDOutMIN_5"
        Me._txtDOutMIN_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtDOutMIN_5.Size = New System.Drawing.Size(199, 23)
        Me._txtDOutMIN_5.TabIndex = 61
        Me._txtDOutMIN_5.Text = "0"
        Me._chkDOutINV_5.BackColor = System.Drawing.SystemColors.Control
        Me._chkDOutINV_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkDOutINV_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkDOutINV_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkDOutINV.SetIndex(_chkDOutINV_5, CType(5, Short))
        Me._chkDOutINV_5.Location = New System.Drawing.Point(264, 120)
        Me._chkDOutINV_5.Name = "_chkDOutINV_5"
        Me._chkDOutINV_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkDOutINV_5.Size = New System.Drawing.Size(17, 17)
        Me._chkDOutINV_5.TabIndex = 60
        Me._chkDOutINV_5.UseVisualStyleBackColor = False
        Me._lblDOutMAXFREQ_5.BackColor = System.Drawing.SystemColors.Control
        Me._lblDOutMAXFREQ_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDOutMAXFREQ_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDOutMAXFREQ_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDOutMAXFREQ.SetIndex(_lblDOutMAXFREQ_5, CType(5, Short))
        Me._lblDOutMAXFREQ_5.Location = New System.Drawing.Point(8, 168)
        Me._lblDOutMAXFREQ_5.Name = "_lblDOutMAXFREQ_5"
        Me._lblDOutMAXFREQ_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDOutMAXFREQ_5.Size = New System.Drawing.Size(249, 24)
        Me._lblDOutMAXFREQ_5.TabIndex = 203
        Me._lblDOutMAXFREQ_5.Text = "Max - Frequenz"
        Me._lblDOutMAXFREQ_5.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._lblDOutMINFREQ_5.BackColor = System.Drawing.SystemColors.Control
        Me._lblDOutMINFREQ_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDOutMINFREQ_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDOutMINFREQ_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDOutMINFREQ.SetIndex(_lblDOutMINFREQ_5, CType(5, Short))
        Me._lblDOutMINFREQ_5.Location = New System.Drawing.Point(8, 144)
        Me._lblDOutMINFREQ_5.Name = "_lblDOutMINFREQ_5"
        Me._lblDOutMINFREQ_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDOutMINFREQ_5.Size = New System.Drawing.Size(249, 24)
        Me._lblDOutMINFREQ_5.TabIndex = 202
        Me._lblDOutMINFREQ_5.Text = "Min - Frequenz"
        Me._lblDOutMINFREQ_5.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._lblDOutTOT_5.BackColor = System.Drawing.SystemColors.Control
        Me._lblDOutTOT_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDOutTOT_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDOutTOT_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDOutTOT.SetIndex(_lblDOutTOT_5, CType(5, Short))
        Me._lblDOutTOT_5.Location = New System.Drawing.Point(8, 96)
        Me._lblDOutTOT_5.Name = "_lblDOutTOT_5"
        Me._lblDOutTOT_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDOutTOT_5.Size = New System.Drawing.Size(249, 23)
        Me._lblDOutTOT_5.TabIndex = 69
        Me._lblDOutTOT_5.Text = "Zählwert für Typ 2"
        Me._lblDOutTOT_5.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._lblDOutType_5.BackColor = System.Drawing.SystemColors.Control
        Me._lblDOutType_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDOutType_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDOutType_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDOutType.SetIndex(_lblDOutType_5, CType(5, Short))
        Me._lblDOutType_5.Location = New System.Drawing.Point(8, 24)
        Me._lblDOutType_5.Name = "_lblDOutType_5"
        Me._lblDOutType_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDOutType_5.Size = New System.Drawing.Size(249, 17)
        Me._lblDOutType_5.TabIndex = 68
        Me._lblDOutType_5.Text = "Digitalausgangtyp"
        Me._lblDOutType_5.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._lblDOutMAX_5.BackColor = System.Drawing.SystemColors.Control
        Me._lblDOutMAX_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDOutMAX_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDOutMAX_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDOutMAX.SetIndex(_lblDOutMAX_5, CType(5, Short))
        Me._lblDOutMAX_5.Location = New System.Drawing.Point(8, 72)
        Me._lblDOutMAX_5.Name = "_lblDOutMAX_5"
        Me._lblDOutMAX_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDOutMAX_5.Size = New System.Drawing.Size(249, 24)
        Me._lblDOutMAX_5.TabIndex = 67
        Me._lblDOutMAX_5.Text = "Max - Schaltwert in Typeneinheit"
        Me._lblDOutMAX_5.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._lblDOutMIN_5.BackColor = System.Drawing.SystemColors.Control
        Me._lblDOutMIN_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDOutMIN_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDOutMIN_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDOutMIN.SetIndex(_lblDOutMIN_5, CType(5, Short))
        Me._lblDOutMIN_5.Location = New System.Drawing.Point(8, 48)
        Me._lblDOutMIN_5.Name = "_lblDOutMIN_5"
        Me._lblDOutMIN_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDOutMIN_5.Size = New System.Drawing.Size(249, 24)
        Me._lblDOutMIN_5.TabIndex = 66
        Me._lblDOutMIN_5.Text = "Min - Schaltwert in Typeneinheit"
        Me._lblDOutMIN_5.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._lblDOutINV_5.BackColor = System.Drawing.SystemColors.Control
        Me._lblDOutINV_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDOutINV_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDOutINV_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDOutINV.SetIndex(_lblDOutINV_5, CType(5, Short))
        Me._lblDOutINV_5.Location = New System.Drawing.Point(8, 120)
        Me._lblDOutINV_5.Name = "_lblDOutINV_5"
        Me._lblDOutINV_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDOutINV_5.Size = New System.Drawing.Size(249, 21)
        Me._lblDOutINV_5.TabIndex = 65
        Me._lblDOutINV_5.Text = "Ausgang invertiert"
        Me._lblDOutINV_5.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._tabSwitchDOuts_TabPage6.Controls.Add(_fraDOutSettings_6)
        Me._tabSwitchDOuts_TabPage6.Location = New System.Drawing.Point(4, 44)
        Me._tabSwitchDOuts_TabPage6.Name = "_tabSwitchDOuts_TabPage6"
        Me._tabSwitchDOuts_TabPage6.Size = New System.Drawing.Size(592, 246)
        Me._tabSwitchDOuts_TabPage6.TabIndex = 6
        Me._tabSwitchDOuts_TabPage6.Text = "Tab 6"
        Me._fraDOutSettings_6.BackColor = System.Drawing.SystemColors.Control
        Me._fraDOutSettings_6.Controls.Add(Me.cmbDOutPulsLenth6)
        Me._fraDOutSettings_6.Controls.Add(Me.Label7)
        Me._fraDOutSettings_6.Controls.Add(_txtDOutMAXFREQ_6)
        Me._fraDOutSettings_6.Controls.Add(_txtDOutMINFREQ_6)
        Me._fraDOutSettings_6.Controls.Add(_txtDOutTOT_6)
        Me._fraDOutSettings_6.Controls.Add(_cmbDOutType_6)
        Me._fraDOutSettings_6.Controls.Add(_txtDOutMAX_6)
        Me._fraDOutSettings_6.Controls.Add(_txtDOutMIN_6)
        Me._fraDOutSettings_6.Controls.Add(_chkDOutINV_6)
        Me._fraDOutSettings_6.Controls.Add(_lblDOutMAXFREQ_6)
        Me._fraDOutSettings_6.Controls.Add(_lblDOutMINFREQ_6)
        Me._fraDOutSettings_6.Controls.Add(_lblDOutTOT_6)
        Me._fraDOutSettings_6.Controls.Add(_lblDOutType_6)
        Me._fraDOutSettings_6.Controls.Add(_lblDOutMAX_6)
        Me._fraDOutSettings_6.Controls.Add(_lblDOutMIN_6)
        Me._fraDOutSettings_6.Controls.Add(_lblDOutINV_6)
        Me._fraDOutSettings_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fraDOutSettings_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraDOutSettings.SetIndex(_fraDOutSettings_6, CType(6, Short))
        Me._fraDOutSettings_6.Location = New System.Drawing.Point(8, 10)
        Me._fraDOutSettings_6.Name = "_fraDOutSettings_6"
        Me._fraDOutSettings_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraDOutSettings_6.Size = New System.Drawing.Size(473, 228)
        Me._fraDOutSettings_6.TabIndex = 70
        Me._fraDOutSettings_6.TabStop = False
        Me._fraDOutSettings_6.Text = "Digitalausgang definieren"
        '
        'cmbDOutPulsLenth6
        '
        Me.cmbDOutPulsLenth6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDOutPulsLenth6.FormattingEnabled = True
        Me.cmbDOutPulsLenth6.Location = New System.Drawing.Point(264, 193)
        Me.cmbDOutPulsLenth6.Name = "cmbDOutPulsLenth6"
        Me.cmbDOutPulsLenth6.Size = New System.Drawing.Size(199, 24)
        Me.cmbDOutPulsLenth6.TabIndex = 209
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(149, 196)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(134, 16)
        Me.Label7.TabIndex = 208
        Me.Label7.Text = "Pulse Length (ms)"
        '
        '_txtDOutMAXFREQ_6
        '
        Me._txtDOutMAXFREQ_6.AcceptsReturn = True
        Me._txtDOutMAXFREQ_6.BackColor = System.Drawing.SystemColors.Window
        Me._txtDOutMAXFREQ_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtDOutMAXFREQ_6.Enabled = False
        Me._txtDOutMAXFREQ_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtDOutMAXFREQ_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDOutMAXFREQ.SetIndex(Me._txtDOutMAXFREQ_6, CType(6, Short))
        Me._txtDOutMAXFREQ_6.Location = New System.Drawing.Point(264, 168)
        Me._txtDOutMAXFREQ_6.MaxLength = 0
        Me._txtDOutMAXFREQ_6.Name = "_txtDOutMAXFREQ_6"
        Me._txtDOutMAXFREQ_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtDOutMAXFREQ_6.Size = New System.Drawing.Size(199, 23)
        Me._txtDOutMAXFREQ_6.TabIndex = 205
        Me._txtDOutMAXFREQ_6.Text = "25"
        '
        '_txtDOutMINFREQ_6
        '
        Me._txtDOutMINFREQ_6.AcceptsReturn = True
        Me._txtDOutMINFREQ_6.BackColor = System.Drawing.SystemColors.Window
        Me._txtDOutMINFREQ_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtDOutMINFREQ_6.Enabled = False
        Me._txtDOutMINFREQ_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtDOutMINFREQ_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDOutMINFREQ.SetIndex(Me._txtDOutMINFREQ_6, CType(6, Short))
        Me._txtDOutMINFREQ_6.Location = New System.Drawing.Point(264, 144)
        Me._txtDOutMINFREQ_6.MaxLength = 0
        Me._txtDOutMINFREQ_6.Name = "_txtDOutMINFREQ_6"
        Me._txtDOutMINFREQ_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtDOutMINFREQ_6.Size = New System.Drawing.Size(199, 23)
        Me._txtDOutMINFREQ_6.TabIndex = 204
        Me._txtDOutMINFREQ_6.Text = "1"
        '
        '_txtDOutTOT_6
        '
        Me._txtDOutTOT_6.AcceptsReturn = True
        Me._txtDOutTOT_6.BackColor = System.Drawing.SystemColors.Window
        Me._txtDOutTOT_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtDOutTOT_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtDOutTOT_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDOutTOT.SetIndex(Me._txtDOutTOT_6, CType(6, Short))
        Me._txtDOutTOT_6.Location = New System.Drawing.Point(264, 96)
        Me._txtDOutTOT_6.MaxLength = 0
        Me._txtDOutTOT_6.Name = "_txtDOutTOT_6"
        Me._txtDOutTOT_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtDOutTOT_6.Size = New System.Drawing.Size(199, 23)
        Me._txtDOutTOT_6.TabIndex = 75
        Me._txtDOutTOT_6.Text = "45"
        '
        '_cmbDOutType_6
        '
        Me._cmbDOutType_6.BackColor = System.Drawing.SystemColors.Window
        Me._cmbDOutType_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmbDOutType_6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cmbDOutType_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmbDOutType_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbDOutType.SetIndex(Me._cmbDOutType_6, CType(6, Short))
        Me._cmbDOutType_6.Location = New System.Drawing.Point(264, 24)
        Me._cmbDOutType_6.Name = "_cmbDOutType_6"
        Me._cmbDOutType_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmbDOutType_6.Size = New System.Drawing.Size(199, 24)
        Me._cmbDOutType_6.TabIndex = 74
        '
        '_txtDOutMAX_6
        '
        Me._txtDOutMAX_6.AcceptsReturn = True
        Me._txtDOutMAX_6.BackColor = System.Drawing.SystemColors.Window
        Me._txtDOutMAX_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtDOutMAX_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtDOutMAX_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDOutMAX.SetIndex(Me._txtDOutMAX_6, CType(6, Short))
        Me._txtDOutMAX_6.Location = New System.Drawing.Point(264, 72)
        Me._txtDOutMAX_6.MaxLength = 0
        Me._txtDOutMAX_6.Name = "_txtDOutMAX_6"
        Me._txtDOutMAX_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtDOutMAX_6.Size = New System.Drawing.Size(199, 23)
        Me._txtDOutMAX_6.TabIndex = 73
        Me._txtDOutMAX_6.Text = "10"
        '
        '_txtDOutMIN_6
        '
        Me._txtDOutMIN_6.AcceptsReturn = True
        Me._txtDOutMIN_6.BackColor = System.Drawing.SystemColors.Window
        Me._txtDOutMIN_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtDOutMIN_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtDOutMIN_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDOutMIN.SetIndex(Me._txtDOutMIN_6, CType(6, Short))
        Me._txtDOutMIN_6.Location = New System.Drawing.Point(264, 48)
        Me._txtDOutMIN_6.MaxLength = 0
        Me._txtDOutMIN_6.Name = "_txtDOutMIN_6"
        Me._txtDOutMIN_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtDOutMIN_6.Size = New System.Drawing.Size(199, 23)
        Me._txtDOutMIN_6.TabIndex = 72
        Me._txtDOutMIN_6.Text = "0"
        '
        '_chkDOutINV_6
        '
        Me._chkDOutINV_6.BackColor = System.Drawing.SystemColors.Control
        Me._chkDOutINV_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkDOutINV_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkDOutINV_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkDOutINV.SetIndex(Me._chkDOutINV_6, CType(6, Short))
        Me._chkDOutINV_6.Location = New System.Drawing.Point(264, 120)
        Me._chkDOutINV_6.Name = "_chkDOutINV_6"
        Me._chkDOutINV_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkDOutINV_6.Size = New System.Drawing.Size(17, 17)
        Me._chkDOutINV_6.TabIndex = 71
        Me._chkDOutINV_6.UseVisualStyleBackColor = False
        '
        '_lblDOutMAXFREQ_6
        '
        Me._lblDOutMAXFREQ_6.BackColor = System.Drawing.SystemColors.Control
        Me._lblDOutMAXFREQ_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDOutMAXFREQ_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDOutMAXFREQ_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDOutMAXFREQ.SetIndex(Me._lblDOutMAXFREQ_6, CType(6, Short))
        Me._lblDOutMAXFREQ_6.Location = New System.Drawing.Point(8, 168)
        Me._lblDOutMAXFREQ_6.Name = "_lblDOutMAXFREQ_6"
        Me._lblDOutMAXFREQ_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDOutMAXFREQ_6.Size = New System.Drawing.Size(249, 24)
        Me._lblDOutMAXFREQ_6.TabIndex = 207
        Me._lblDOutMAXFREQ_6.Text = "Max - Frequenz"
        Me._lblDOutMAXFREQ_6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblDOutMINFREQ_6
        '
        Me._lblDOutMINFREQ_6.BackColor = System.Drawing.SystemColors.Control
        Me._lblDOutMINFREQ_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDOutMINFREQ_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDOutMINFREQ_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDOutMINFREQ.SetIndex(Me._lblDOutMINFREQ_6, CType(6, Short))
        Me._lblDOutMINFREQ_6.Location = New System.Drawing.Point(8, 144)
        Me._lblDOutMINFREQ_6.Name = "_lblDOutMINFREQ_6"
        Me._lblDOutMINFREQ_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDOutMINFREQ_6.Size = New System.Drawing.Size(249, 24)
        Me._lblDOutMINFREQ_6.TabIndex = 206
        Me._lblDOutMINFREQ_6.Text = "Min - Frequenz"
        Me._lblDOutMINFREQ_6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblDOutTOT_6
        '
        Me._lblDOutTOT_6.BackColor = System.Drawing.SystemColors.Control
        Me._lblDOutTOT_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDOutTOT_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDOutTOT_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDOutTOT.SetIndex(Me._lblDOutTOT_6, CType(6, Short))
        Me._lblDOutTOT_6.Location = New System.Drawing.Point(8, 96)
        Me._lblDOutTOT_6.Name = "_lblDOutTOT_6"
        Me._lblDOutTOT_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDOutTOT_6.Size = New System.Drawing.Size(249, 23)
        Me._lblDOutTOT_6.TabIndex = 80
        Me._lblDOutTOT_6.Text = "Zählwert für Typ 2"
        Me._lblDOutTOT_6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblDOutType_6
        '
        Me._lblDOutType_6.BackColor = System.Drawing.SystemColors.Control
        Me._lblDOutType_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDOutType_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDOutType_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDOutType.SetIndex(Me._lblDOutType_6, CType(6, Short))
        Me._lblDOutType_6.Location = New System.Drawing.Point(8, 24)
        Me._lblDOutType_6.Name = "_lblDOutType_6"
        Me._lblDOutType_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDOutType_6.Size = New System.Drawing.Size(249, 17)
        Me._lblDOutType_6.TabIndex = 79
        Me._lblDOutType_6.Text = "Digitalausgangtyp"
        Me._lblDOutType_6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblDOutMAX_6
        '
        Me._lblDOutMAX_6.BackColor = System.Drawing.SystemColors.Control
        Me._lblDOutMAX_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDOutMAX_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDOutMAX_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDOutMAX.SetIndex(Me._lblDOutMAX_6, CType(6, Short))
        Me._lblDOutMAX_6.Location = New System.Drawing.Point(8, 72)
        Me._lblDOutMAX_6.Name = "_lblDOutMAX_6"
        Me._lblDOutMAX_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDOutMAX_6.Size = New System.Drawing.Size(249, 24)
        Me._lblDOutMAX_6.TabIndex = 78
        Me._lblDOutMAX_6.Text = "Max - Schaltwert in Typeneinheit"
        Me._lblDOutMAX_6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblDOutMIN_6
        '
        Me._lblDOutMIN_6.BackColor = System.Drawing.SystemColors.Control
        Me._lblDOutMIN_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDOutMIN_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDOutMIN_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDOutMIN.SetIndex(Me._lblDOutMIN_6, CType(6, Short))
        Me._lblDOutMIN_6.Location = New System.Drawing.Point(8, 48)
        Me._lblDOutMIN_6.Name = "_lblDOutMIN_6"
        Me._lblDOutMIN_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDOutMIN_6.Size = New System.Drawing.Size(249, 24)
        Me._lblDOutMIN_6.TabIndex = 77
        Me._lblDOutMIN_6.Text = "Min - Schaltwert in Typeneinheit"
        Me._lblDOutMIN_6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblDOutINV_6
        '
        Me._lblDOutINV_6.BackColor = System.Drawing.SystemColors.Control
        Me._lblDOutINV_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDOutINV_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDOutINV_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDOutINV.SetIndex(Me._lblDOutINV_6, CType(6, Short))
        Me._lblDOutINV_6.Location = New System.Drawing.Point(8, 120)
        Me._lblDOutINV_6.Name = "_lblDOutINV_6"
        Me._lblDOutINV_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDOutINV_6.Size = New System.Drawing.Size(249, 21)
        Me._lblDOutINV_6.TabIndex = 76
        Me._lblDOutINV_6.Text = "Ausgang invertiert"
        Me._lblDOutINV_6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_tabSwitchDOuts_TabPage7
        '
        Me._tabSwitchDOuts_TabPage7.Controls.Add(Me._fraDOutSettings_7)
        Me._tabSwitchDOuts_TabPage7.Location = New System.Drawing.Point(4, 44)
        Me._tabSwitchDOuts_TabPage7.Name = "_tabSwitchDOuts_TabPage7"
        Me._tabSwitchDOuts_TabPage7.Size = New System.Drawing.Size(592, 246)
        Me._tabSwitchDOuts_TabPage7.TabIndex = 7
        Me._tabSwitchDOuts_TabPage7.Text = "Tab 7"
        '
        '_fraDOutSettings_7
        '
        Me._fraDOutSettings_7.BackColor = System.Drawing.SystemColors.Control
        Me._fraDOutSettings_7.Controls.Add(Me.cmbDOutPulsLenth7)
        Me._fraDOutSettings_7.Controls.Add(Me.Label8)
        Me._fraDOutSettings_7.Controls.Add(_txtDOutMAXFREQ_7)
        Me._fraDOutSettings_7.Controls.Add(_txtDOutMINFREQ_7)
        Me._fraDOutSettings_7.Controls.Add(_txtDOutTOT_7)
        Me._fraDOutSettings_7.Controls.Add(_cmbDOutType_7)
        Me._fraDOutSettings_7.Controls.Add(_txtDOutMAX_7)
        Me._fraDOutSettings_7.Controls.Add(_txtDOutMIN_7)
        Me._fraDOutSettings_7.Controls.Add(_chkDOutINV_7)
        Me._fraDOutSettings_7.Controls.Add(_lblDOutMAXFREQ_7)
        Me._fraDOutSettings_7.Controls.Add(_lblDOutMINFREQ_7)
        Me._fraDOutSettings_7.Controls.Add(_lblDOutTOT_7)
        Me._fraDOutSettings_7.Controls.Add(_lblDOutType_7)
        Me._fraDOutSettings_7.Controls.Add(_lblDOutMAX_7)
        Me._fraDOutSettings_7.Controls.Add(_lblDOutMIN_7)
        Me._fraDOutSettings_7.Controls.Add(_lblDOutINV_7)
        Me._fraDOutSettings_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fraDOutSettings_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraDOutSettings.SetIndex(Me._fraDOutSettings_7, CType(7, Short))
        Me._fraDOutSettings_7.Location = New System.Drawing.Point(8, 3)
        Me._fraDOutSettings_7.Name = "_fraDOutSettings_7"
        Me._fraDOutSettings_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraDOutSettings_7.Size = New System.Drawing.Size(473, 249)
        Me._fraDOutSettings_7.TabIndex = 81
        Me._fraDOutSettings_7.TabStop = False
        Me._fraDOutSettings_7.Text = "Digitalausgang definieren"
        '
        'cmbDOutPulsLenth7
        '
        Me.cmbDOutPulsLenth7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDOutPulsLenth7.FormattingEnabled = True
        Me.cmbDOutPulsLenth7.Location = New System.Drawing.Point(264, 200)
        Me.cmbDOutPulsLenth7.Name = "cmbDOutPulsLenth7"
        Me.cmbDOutPulsLenth7.Size = New System.Drawing.Size(199, 24)
        Me.cmbDOutPulsLenth7.TabIndex = 213
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(149, 203)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(134, 16)
        Me.Label8.TabIndex = 212
        Me.Label8.Text = "Pulse Length (ms)"
        '
        '_txtDOutMAXFREQ_7
        '
        Me._txtDOutMAXFREQ_7.AcceptsReturn = True
        Me._txtDOutMAXFREQ_7.BackColor = System.Drawing.SystemColors.Window
        Me._txtDOutMAXFREQ_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtDOutMAXFREQ_7.Enabled = False
        Me._txtDOutMAXFREQ_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtDOutMAXFREQ_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDOutMAXFREQ.SetIndex(Me._txtDOutMAXFREQ_7, CType(7, Short))
        Me._txtDOutMAXFREQ_7.Location = New System.Drawing.Point(264, 168)
        Me._txtDOutMAXFREQ_7.MaxLength = 0
        Me._txtDOutMAXFREQ_7.Name = "_txtDOutMAXFREQ_7"
        Me._txtDOutMAXFREQ_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtDOutMAXFREQ_7.Size = New System.Drawing.Size(199, 23)
        Me._txtDOutMAXFREQ_7.TabIndex = 209
        Me._txtDOutMAXFREQ_7.Text = "25"
        '
        '_txtDOutMINFREQ_7
        '
        Me._txtDOutMINFREQ_7.AcceptsReturn = True
        Me._txtDOutMINFREQ_7.BackColor = System.Drawing.SystemColors.Window
        Me._txtDOutMINFREQ_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtDOutMINFREQ_7.Enabled = False
        Me._txtDOutMINFREQ_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtDOutMINFREQ_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDOutMINFREQ.SetIndex(Me._txtDOutMINFREQ_7, CType(7, Short))
        Me._txtDOutMINFREQ_7.Location = New System.Drawing.Point(264, 144)
        Me._txtDOutMINFREQ_7.MaxLength = 0
        Me._txtDOutMINFREQ_7.Name = "_txtDOutMINFREQ_7"
        Me._txtDOutMINFREQ_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtDOutMINFREQ_7.Size = New System.Drawing.Size(199, 23)
        Me._txtDOutMINFREQ_7.TabIndex = 208
        Me._txtDOutMINFREQ_7.Text = "1"
        '
        '_txtDOutTOT_7
        '
        Me._txtDOutTOT_7.AcceptsReturn = True
        Me._txtDOutTOT_7.BackColor = System.Drawing.SystemColors.Window
        Me._txtDOutTOT_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtDOutTOT_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtDOutTOT_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDOutTOT.SetIndex(Me._txtDOutTOT_7, CType(7, Short))
        Me._txtDOutTOT_7.Location = New System.Drawing.Point(264, 96)
        Me._txtDOutTOT_7.MaxLength = 0
        Me._txtDOutTOT_7.Name = "_txtDOutTOT_7"
        Me._txtDOutTOT_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtDOutTOT_7.Size = New System.Drawing.Size(199, 23)
        Me._txtDOutTOT_7.TabIndex = 86
        Me._txtDOutTOT_7.Text = "45"
        '
        '_cmbDOutType_7
        '
        Me._cmbDOutType_7.BackColor = System.Drawing.SystemColors.Window
        Me._cmbDOutType_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmbDOutType_7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cmbDOutType_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmbDOutType_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbDOutType.SetIndex(Me._cmbDOutType_7, CType(7, Short))
        Me._cmbDOutType_7.Location = New System.Drawing.Point(264, 24)
        Me._cmbDOutType_7.Name = "_cmbDOutType_7"
        Me._cmbDOutType_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmbDOutType_7.Size = New System.Drawing.Size(199, 24)
        Me._cmbDOutType_7.TabIndex = 85
        '
        '_txtDOutMAX_7
        '
        Me._txtDOutMAX_7.AcceptsReturn = True
        Me._txtDOutMAX_7.BackColor = System.Drawing.SystemColors.Window
        Me._txtDOutMAX_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtDOutMAX_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtDOutMAX_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDOutMAX.SetIndex(Me._txtDOutMAX_7, CType(7, Short))
        Me._txtDOutMAX_7.Location = New System.Drawing.Point(264, 72)
        Me._txtDOutMAX_7.MaxLength = 0
        Me._txtDOutMAX_7.Name = "_txtDOutMAX_7"
        Me._txtDOutMAX_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtDOutMAX_7.Size = New System.Drawing.Size(199, 23)
        Me._txtDOutMAX_7.TabIndex = 84
        Me._txtDOutMAX_7.Text = "10"
        '
        '_txtDOutMIN_7
        '
        Me._txtDOutMIN_7.AcceptsReturn = True
        Me._txtDOutMIN_7.BackColor = System.Drawing.SystemColors.Window
        Me._txtDOutMIN_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtDOutMIN_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtDOutMIN_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDOutMIN.SetIndex(Me._txtDOutMIN_7, CType(7, Short))
        Me._txtDOutMIN_7.Location = New System.Drawing.Point(264, 48)
        Me._txtDOutMIN_7.MaxLength = 0
        Me._txtDOutMIN_7.Name = "_txtDOutMIN_7"
        Me._txtDOutMIN_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtDOutMIN_7.Size = New System.Drawing.Size(199, 23)
        Me._txtDOutMIN_7.TabIndex = 83
        Me._txtDOutMIN_7.Text = "0"
        '
        '_chkDOutINV_7
        '
        Me._chkDOutINV_7.BackColor = System.Drawing.SystemColors.Control
        Me._chkDOutINV_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkDOutINV_7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkDOutINV_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkDOutINV.SetIndex(Me._chkDOutINV_7, CType(7, Short))
        Me._chkDOutINV_7.Location = New System.Drawing.Point(264, 120)
        Me._chkDOutINV_7.Name = "_chkDOutINV_7"
        Me._chkDOutINV_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkDOutINV_7.Size = New System.Drawing.Size(17, 17)
        Me._chkDOutINV_7.TabIndex = 82
        Me._chkDOutINV_7.UseVisualStyleBackColor = False
        '
        '_lblDOutMAXFREQ_7
        '
        Me._lblDOutMAXFREQ_7.BackColor = System.Drawing.SystemColors.Control
        Me._lblDOutMAXFREQ_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDOutMAXFREQ_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDOutMAXFREQ_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDOutMAXFREQ.SetIndex(Me._lblDOutMAXFREQ_7, CType(7, Short))
        Me._lblDOutMAXFREQ_7.Location = New System.Drawing.Point(8, 168)
        Me._lblDOutMAXFREQ_7.Name = "_lblDOutMAXFREQ_7"
        Me._lblDOutMAXFREQ_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDOutMAXFREQ_7.Size = New System.Drawing.Size(249, 24)
        Me._lblDOutMAXFREQ_7.TabIndex = 211
        Me._lblDOutMAXFREQ_7.Text = "Max - Frequenz"
        Me._lblDOutMAXFREQ_7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblDOutMINFREQ_7
        '
        Me._lblDOutMINFREQ_7.BackColor = System.Drawing.SystemColors.Control
        Me._lblDOutMINFREQ_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDOutMINFREQ_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDOutMINFREQ_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDOutMINFREQ.SetIndex(Me._lblDOutMINFREQ_7, CType(7, Short))
        Me._lblDOutMINFREQ_7.Location = New System.Drawing.Point(8, 144)
        Me._lblDOutMINFREQ_7.Name = "_lblDOutMINFREQ_7"
        Me._lblDOutMINFREQ_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDOutMINFREQ_7.Size = New System.Drawing.Size(249, 24)
        Me._lblDOutMINFREQ_7.TabIndex = 210
        Me._lblDOutMINFREQ_7.Text = "Min - Frequenz"
        Me._lblDOutMINFREQ_7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblDOutTOT_7
        '
        Me._lblDOutTOT_7.BackColor = System.Drawing.SystemColors.Control
        Me._lblDOutTOT_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDOutTOT_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDOutTOT_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDOutTOT.SetIndex(Me._lblDOutTOT_7, CType(7, Short))
        Me._lblDOutTOT_7.Location = New System.Drawing.Point(8, 96)
        Me._lblDOutTOT_7.Name = "_lblDOutTOT_7"
        Me._lblDOutTOT_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDOutTOT_7.Size = New System.Drawing.Size(249, 23)
        Me._lblDOutTOT_7.TabIndex = 91
        Me._lblDOutTOT_7.Text = "Zählwert für Typ 2"
        Me._lblDOutTOT_7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblDOutType_7
        '
        Me._lblDOutType_7.BackColor = System.Drawing.SystemColors.Control
        Me._lblDOutType_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDOutType_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDOutType_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDOutType.SetIndex(Me._lblDOutType_7, CType(7, Short))
        Me._lblDOutType_7.Location = New System.Drawing.Point(8, 24)
        Me._lblDOutType_7.Name = "_lblDOutType_7"
        Me._lblDOutType_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDOutType_7.Size = New System.Drawing.Size(249, 17)
        Me._lblDOutType_7.TabIndex = 90
        Me._lblDOutType_7.Text = "Digitalausgangtyp"
        Me._lblDOutType_7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblDOutMAX_7
        '
        Me._lblDOutMAX_7.BackColor = System.Drawing.SystemColors.Control
        Me._lblDOutMAX_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDOutMAX_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDOutMAX_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDOutMAX.SetIndex(Me._lblDOutMAX_7, CType(7, Short))
        Me._lblDOutMAX_7.Location = New System.Drawing.Point(8, 72)
        Me._lblDOutMAX_7.Name = "_lblDOutMAX_7"
        Me._lblDOutMAX_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDOutMAX_7.Size = New System.Drawing.Size(249, 24)
        Me._lblDOutMAX_7.TabIndex = 89
        Me._lblDOutMAX_7.Text = "Max - Schaltwert in Typeneinheit"
        Me._lblDOutMAX_7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblDOutMIN_7
        '
        Me._lblDOutMIN_7.BackColor = System.Drawing.SystemColors.Control
        Me._lblDOutMIN_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDOutMIN_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDOutMIN_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDOutMIN.SetIndex(Me._lblDOutMIN_7, CType(7, Short))
        Me._lblDOutMIN_7.Location = New System.Drawing.Point(8, 48)
        Me._lblDOutMIN_7.Name = "_lblDOutMIN_7"
        Me._lblDOutMIN_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDOutMIN_7.Size = New System.Drawing.Size(249, 24)
        Me._lblDOutMIN_7.TabIndex = 88
        Me._lblDOutMIN_7.Text = "Min - Schaltwert in Typeneinheit"
        Me._lblDOutMIN_7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblDOutINV_7
        '
        Me._lblDOutINV_7.BackColor = System.Drawing.SystemColors.Control
        Me._lblDOutINV_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDOutINV_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDOutINV_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDOutINV.SetIndex(Me._lblDOutINV_7, CType(7, Short))
        Me._lblDOutINV_7.Location = New System.Drawing.Point(8, 120)
        Me._lblDOutINV_7.Name = "_lblDOutINV_7"
        Me._lblDOutINV_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDOutINV_7.Size = New System.Drawing.Size(249, 21)
        Me._lblDOutINV_7.TabIndex = 87
        Me._lblDOutINV_7.Text = "Ausgang invertiert"
        Me._lblDOutINV_7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_tabSwitchDOuts_TabPage8
        '
        Me._tabSwitchDOuts_TabPage8.Controls.Add(Me._fraDOutSettings_8)
        Me._tabSwitchDOuts_TabPage8.Location = New System.Drawing.Point(4, 44)
        Me._tabSwitchDOuts_TabPage8.Name = "_tabSwitchDOuts_TabPage8"
        Me._tabSwitchDOuts_TabPage8.Size = New System.Drawing.Size(592, 246)
        Me._tabSwitchDOuts_TabPage8.TabIndex = 8
        Me._tabSwitchDOuts_TabPage8.Text = "Tab 8"
        '
        '_fraDOutSettings_8
        '
        Me._fraDOutSettings_8.BackColor = System.Drawing.SystemColors.Control
        Me._fraDOutSettings_8.Controls.Add(Me.cmbDOutPulsLenth8)
        Me._fraDOutSettings_8.Controls.Add(Me.Label9)
        Me._fraDOutSettings_8.Controls.Add(_txtDOutMAXFREQ_8)
        Me._fraDOutSettings_8.Controls.Add(_txtDOutMINFREQ_8)
        Me._fraDOutSettings_8.Controls.Add(_txtDOutTOT_8)
        Me._fraDOutSettings_8.Controls.Add(_cmbDOutType_8)
        Me._fraDOutSettings_8.Controls.Add(_txtDOutMAX_8)
        Me._fraDOutSettings_8.Controls.Add(_txtDOutMIN_8)
        Me._fraDOutSettings_8.Controls.Add(_chkDOutINV_8)
        Me._fraDOutSettings_8.Controls.Add(_lblDOutMAXFREQ_8)
        Me._fraDOutSettings_8.Controls.Add(_lblDOutMINFREQ_8)
        Me._fraDOutSettings_8.Controls.Add(_lblDOutTOT_8)
        Me._fraDOutSettings_8.Controls.Add(_lblDOutType_8)
        Me._fraDOutSettings_8.Controls.Add(_lblDOutMAX_8)
        Me._fraDOutSettings_8.Controls.Add(_lblDOutMIN_8)
        Me._fraDOutSettings_8.Controls.Add(_lblDOutINV_8)
        Me._fraDOutSettings_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fraDOutSettings_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraDOutSettings.SetIndex(Me._fraDOutSettings_8, CType(8, Short))
        Me._fraDOutSettings_8.Location = New System.Drawing.Point(8, 5)
        Me._fraDOutSettings_8.Name = "_fraDOutSettings_8"
        Me._fraDOutSettings_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraDOutSettings_8.Size = New System.Drawing.Size(473, 247)
        Me._fraDOutSettings_8.TabIndex = 92
        Me._fraDOutSettings_8.TabStop = False
        Me._fraDOutSettings_8.Text = "Digitalausgang definieren"
        '
        'cmbDOutPulsLenth8
        '
        Me.cmbDOutPulsLenth8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDOutPulsLenth8.FormattingEnabled = True
        Me.cmbDOutPulsLenth8.Location = New System.Drawing.Point(264, 198)
        Me.cmbDOutPulsLenth8.Name = "cmbDOutPulsLenth8"
        Me.cmbDOutPulsLenth8.Size = New System.Drawing.Size(199, 24)
        Me.cmbDOutPulsLenth8.TabIndex = 217
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(149, 201)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(134, 16)
        Me.Label9.TabIndex = 216
        Me.Label9.Text = "Pulse Length (ms)"
        '
        '_txtDOutMAXFREQ_8
        '
        Me._txtDOutMAXFREQ_8.AcceptsReturn = True
        Me._txtDOutMAXFREQ_8.BackColor = System.Drawing.SystemColors.Window
        Me._txtDOutMAXFREQ_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtDOutMAXFREQ_8.Enabled = False
        Me._txtDOutMAXFREQ_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtDOutMAXFREQ_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDOutMAXFREQ.SetIndex(Me._txtDOutMAXFREQ_8, CType(8, Short))
        Me._txtDOutMAXFREQ_8.Location = New System.Drawing.Point(264, 168)
        Me._txtDOutMAXFREQ_8.MaxLength = 0
        Me._txtDOutMAXFREQ_8.Name = "_txtDOutMAXFREQ_8"
        Me._txtDOutMAXFREQ_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtDOutMAXFREQ_8.Size = New System.Drawing.Size(199, 23)
        Me._txtDOutMAXFREQ_8.TabIndex = 213
        Me._txtDOutMAXFREQ_8.Text = "25"
        '
        '_txtDOutMINFREQ_8
        '
        Me._txtDOutMINFREQ_8.AcceptsReturn = True
        Me._txtDOutMINFREQ_8.BackColor = System.Drawing.SystemColors.Window
        Me._txtDOutMINFREQ_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtDOutMINFREQ_8.Enabled = False
        Me._txtDOutMINFREQ_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtDOutMINFREQ_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDOutMINFREQ.SetIndex(Me._txtDOutMINFREQ_8, CType(8, Short))
        Me._txtDOutMINFREQ_8.Location = New System.Drawing.Point(264, 144)
        Me._txtDOutMINFREQ_8.MaxLength = 0
        Me._txtDOutMINFREQ_8.Name = "_txtDOutMINFREQ_8"
        Me._txtDOutMINFREQ_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtDOutMINFREQ_8.Size = New System.Drawing.Size(199, 23)
        Me._txtDOutMINFREQ_8.TabIndex = 212
        Me._txtDOutMINFREQ_8.Text = "1"
        '
        '_txtDOutTOT_8
        '
        Me._txtDOutTOT_8.AcceptsReturn = True
        Me._txtDOutTOT_8.BackColor = System.Drawing.SystemColors.Window
        Me._txtDOutTOT_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtDOutTOT_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtDOutTOT_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDOutTOT.SetIndex(Me._txtDOutTOT_8, CType(8, Short))
        Me._txtDOutTOT_8.Location = New System.Drawing.Point(264, 96)
        Me._txtDOutTOT_8.MaxLength = 0
        Me._txtDOutTOT_8.Name = "_txtDOutTOT_8"
        Me._txtDOutTOT_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtDOutTOT_8.Size = New System.Drawing.Size(199, 23)
        Me._txtDOutTOT_8.TabIndex = 97
        Me._txtDOutTOT_8.Text = "45"
        '
        '_cmbDOutType_8
        '
        Me._cmbDOutType_8.BackColor = System.Drawing.SystemColors.Window
        Me._cmbDOutType_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmbDOutType_8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cmbDOutType_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmbDOutType_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbDOutType.SetIndex(Me._cmbDOutType_8, CType(8, Short))
        Me._cmbDOutType_8.Location = New System.Drawing.Point(264, 24)
        Me._cmbDOutType_8.Name = "_cmbDOutType_8"
        Me._cmbDOutType_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmbDOutType_8.Size = New System.Drawing.Size(199, 24)
        Me._cmbDOutType_8.TabIndex = 96
        '
        '_txtDOutMAX_8
        '
        Me._txtDOutMAX_8.AcceptsReturn = True
        Me._txtDOutMAX_8.BackColor = System.Drawing.SystemColors.Window
        Me._txtDOutMAX_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtDOutMAX_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtDOutMAX_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDOutMAX.SetIndex(Me._txtDOutMAX_8, CType(8, Short))
        Me._txtDOutMAX_8.Location = New System.Drawing.Point(264, 72)
        Me._txtDOutMAX_8.MaxLength = 0
        Me._txtDOutMAX_8.Name = "_txtDOutMAX_8"
        Me._txtDOutMAX_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtDOutMAX_8.Size = New System.Drawing.Size(199, 23)
        Me._txtDOutMAX_8.TabIndex = 95
        Me._txtDOutMAX_8.Text = "10"
        '
        '_txtDOutMIN_8
        '
        Me._txtDOutMIN_8.AcceptsReturn = True
        Me._txtDOutMIN_8.BackColor = System.Drawing.SystemColors.Window
        Me._txtDOutMIN_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtDOutMIN_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtDOutMIN_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDOutMIN.SetIndex(Me._txtDOutMIN_8, CType(8, Short))
        Me._txtDOutMIN_8.Location = New System.Drawing.Point(264, 48)
        Me._txtDOutMIN_8.MaxLength = 0
        Me._txtDOutMIN_8.Name = "_txtDOutMIN_8"
        Me._txtDOutMIN_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtDOutMIN_8.Size = New System.Drawing.Size(199, 23)
        Me._txtDOutMIN_8.TabIndex = 94
        Me._txtDOutMIN_8.Text = "0"
        '
        '_chkDOutINV_8
        '
        Me._chkDOutINV_8.BackColor = System.Drawing.SystemColors.Control
        Me._chkDOutINV_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkDOutINV_8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkDOutINV_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkDOutINV.SetIndex(Me._chkDOutINV_8, CType(8, Short))
        Me._chkDOutINV_8.Location = New System.Drawing.Point(264, 120)
        Me._chkDOutINV_8.Name = "_chkDOutINV_8"
        Me._chkDOutINV_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkDOutINV_8.Size = New System.Drawing.Size(17, 17)
        Me._chkDOutINV_8.TabIndex = 93
        Me._chkDOutINV_8.UseVisualStyleBackColor = False
        '
        '_lblDOutMAXFREQ_8
        '
        Me._lblDOutMAXFREQ_8.BackColor = System.Drawing.SystemColors.Control
        Me._lblDOutMAXFREQ_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDOutMAXFREQ_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDOutMAXFREQ_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDOutMAXFREQ.SetIndex(Me._lblDOutMAXFREQ_8, CType(8, Short))
        Me._lblDOutMAXFREQ_8.Location = New System.Drawing.Point(8, 168)
        Me._lblDOutMAXFREQ_8.Name = "_lblDOutMAXFREQ_8"
        Me._lblDOutMAXFREQ_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDOutMAXFREQ_8.Size = New System.Drawing.Size(249, 24)
        Me._lblDOutMAXFREQ_8.TabIndex = 215
        Me._lblDOutMAXFREQ_8.Text = "Max - Frequenz"
        Me._lblDOutMAXFREQ_8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblDOutMINFREQ_8
        '
        Me._lblDOutMINFREQ_8.BackColor = System.Drawing.SystemColors.Control
        Me._lblDOutMINFREQ_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDOutMINFREQ_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDOutMINFREQ_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDOutMINFREQ.SetIndex(Me._lblDOutMINFREQ_8, CType(8, Short))
        Me._lblDOutMINFREQ_8.Location = New System.Drawing.Point(8, 144)
        Me._lblDOutMINFREQ_8.Name = "_lblDOutMINFREQ_8"
    End Sub
#End Region
End Class
