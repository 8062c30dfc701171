Partial Friend Class frmDOutConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
		Me._lblDOutTOT_1.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutTOT_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutTOT_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutTOT_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutTOT.SetIndex(_lblDOutTOT_1, CType(1, Short))
		Me._lblDOutTOT_1.Location = New System.Drawing.Point(8, 96)
		Me._lblDOutTOT_1.Name = "_lblDOutTOT_1"
		Me._lblDOutTOT_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDOutTOT_1.Size = New System.Drawing.Size(249, 23)
		Me._lblDOutTOT_1.TabIndex = 25
		Me._lblDOutTOT_1.Text = "Zählwert für Typ 2"
		Me._lblDOutTOT_1.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblDOutType_1.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutType_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutType_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutType_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutType.SetIndex(_lblDOutType_1, CType(1, Short))
		Me._lblDOutType_1.Location = New System.Drawing.Point(8, 24)
		Me._lblDOutType_1.Name = "_lblDOutType_1"
		Me._lblDOutType_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDOutType_1.Size = New System.Drawing.Size(249, 17)
		Me._lblDOutType_1.TabIndex = 24
		Me._lblDOutType_1.Text = "Digitalausgangtyp"
		Me._lblDOutType_1.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblDOutMAX_1.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutMAX_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutMAX_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutMAX_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutMAX.SetIndex(_lblDOutMAX_1, CType(1, Short))
		Me._lblDOutMAX_1.Location = New System.Drawing.Point(8, 72)
		Me._lblDOutMAX_1.Name = "_lblDOutMAX_1"
		Me._lblDOutMAX_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDOutMAX_1.Size = New System.Drawing.Size(249, 24)
		Me._lblDOutMAX_1.TabIndex = 23
		Me._lblDOutMAX_1.Text = "Max - Schaltwert in Typeneinheit"
		Me._lblDOutMAX_1.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblDOutMIN_1.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutMIN_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutMIN_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutMIN_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutMIN.SetIndex(_lblDOutMIN_1, CType(1, Short))
		Me._lblDOutMIN_1.Location = New System.Drawing.Point(8, 48)
		Me._lblDOutMIN_1.Name = "_lblDOutMIN_1"
		Me._lblDOutMIN_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDOutMIN_1.Size = New System.Drawing.Size(249, 24)
		Me._lblDOutMIN_1.TabIndex = 22
		Me._lblDOutMIN_1.Text = "Min - Schaltwert in Typeneinheit"
		Me._lblDOutMIN_1.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblDOutINV_1.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutINV_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutINV_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutINV_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutINV.SetIndex(_lblDOutINV_1, CType(1, Short))
		Me._lblDOutINV_1.Location = New System.Drawing.Point(8, 120)
		Me._lblDOutINV_1.Name = "_lblDOutINV_1"
		Me._lblDOutINV_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDOutINV_1.Size = New System.Drawing.Size(249, 21)
		Me._lblDOutINV_1.TabIndex = 21
		Me._lblDOutINV_1.Text = "Ausgang invertiert"
		Me._lblDOutINV_1.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._tabSwitchDOuts_TabPage2.Controls.Add(_fraDOutSettings_2)
		Me._tabSwitchDOuts_TabPage2.Location = New System.Drawing.Point(4, 44)
		Me._tabSwitchDOuts_TabPage2.Name = "_tabSwitchDOuts_TabPage2"
		Me._tabSwitchDOuts_TabPage2.Size = New System.Drawing.Size(592, 246)
		Me._tabSwitchDOuts_TabPage2.TabIndex = 2
		Me._tabSwitchDOuts_TabPage2.Text = "Tab 2"
		Me._fraDOutSettings_2.BackColor = System.Drawing.SystemColors.Control
		Me._fraDOutSettings_2.Controls.Add(cmbDOutPulsLenth2)
		Me._fraDOutSettings_2.Controls.Add(Label3)
		Me._fraDOutSettings_2.Controls.Add(_txtDOutMAXFREQ_2)
		Me._fraDOutSettings_2.Controls.Add(_txtDOutMINFREQ_2)
		Me._fraDOutSettings_2.Controls.Add(_txtDOutTOT_2)
		Me._fraDOutSettings_2.Controls.Add(_cmbDOutType_2)
		Me._fraDOutSettings_2.Controls.Add(_txtDOutMAX_2)
		Me._fraDOutSettings_2.Controls.Add(_txtDOutMIN_2)
		Me._fraDOutSettings_2.Controls.Add(_chkDOutINV_2)
		Me._fraDOutSettings_2.Controls.Add(_lblDOutMAXFREQ_2)
		Me._fraDOutSettings_2.Controls.Add(_lblDOutMINFREQ_2)
		Me._fraDOutSettings_2.Controls.Add(_lblDOutTOT_2)
		Me._fraDOutSettings_2.Controls.Add(_lblDOutType_2)
		Me._fraDOutSettings_2.Controls.Add(_lblDOutMAX_2)
		Me._fraDOutSettings_2.Controls.Add(_lblDOutMIN_2)
		Me._fraDOutSettings_2.Controls.Add(_lblDOutINV_2)
		Me._fraDOutSettings_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraDOutSettings_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraDOutSettings.SetIndex(_fraDOutSettings_2, CType(2, Short))
		Me._fraDOutSettings_2.Location = New System.Drawing.Point(8, 9)
		Me._fraDOutSettings_2.Name = "_fraDOutSettings_2"
		Me._fraDOutSettings_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraDOutSettings_2.Size = New System.Drawing.Size(473, 234)
		Me._fraDOutSettings_2.TabIndex = 26
		Me._fraDOutSettings_2.TabStop = False
		Me._fraDOutSettings_2.Text = "Digitalausgang definieren"
		Me.cmbDOutPulsLenth2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbDOutPulsLenth2.FormattingEnabled = True
		Me.cmbDOutPulsLenth2.Location = New System.Drawing.Point(264, 198)
		Me.cmbDOutPulsLenth2.Name = "cmbDOutPulsLenth2"
		Me.cmbDOutPulsLenth2.Size = New System.Drawing.Size(199, 24)
		Me.cmbDOutPulsLenth2.TabIndex = 193
		Me.Label3.AutoSize = True
		Me.Label3.Location = New System.Drawing.Point(148, 201)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(134, 16)
		Me.Label3.TabIndex = 192
		Me.Label3.Text = "Pulse Length (ms)"
		Me._txtDOutMAXFREQ_2.AcceptsReturn = True
		Me._txtDOutMAXFREQ_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtDOutMAXFREQ_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDOutMAXFREQ_2.Enabled = False
		Me._txtDOutMAXFREQ_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDOutMAXFREQ_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDOutMAXFREQ.SetIndex(_txtDOutMAXFREQ_2, CType(2, Short))
		Me._txtDOutMAXFREQ_2.Location = New System.Drawing.Point(264, 168)
		Me._txtDOutMAXFREQ_2.MaxLength = 0
		Me._txtDOutMAXFREQ_2.Name = "_txtDOutMAXFREQ_2"
		Me._txtDOutMAXFREQ_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtDOutMAXFREQ_2.Size = New System.Drawing.Size(199, 23)
		Me._txtDOutMAXFREQ_2.TabIndex = 189
		Me._txtDOutMAXFREQ_2.Text = "25"
		Me._txtDOutMINFREQ_2.AcceptsReturn = True
		Me._txtDOutMINFREQ_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtDOutMINFREQ_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDOutMINFREQ_2.Enabled = False
		Me._txtDOutMINFREQ_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDOutMINFREQ_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDOutMINFREQ.SetIndex(_txtDOutMINFREQ_2, CType(2, Short))
		Me._txtDOutMINFREQ_2.Location = New System.Drawing.Point(264, 144)
		Me._txtDOutMINFREQ_2.MaxLength = 0
		Me._txtDOutMINFREQ_2.Name = "_txtDOutMINFREQ_2"
		Me._txtDOutMINFREQ_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtDOutMINFREQ_2.Size = New System.Drawing.Size(199, 23)
		Me._txtDOutMINFREQ_2.TabIndex = 188
		Me._txtDOutMINFREQ_2.Text = "1"
		Me._txtDOutTOT_2.AcceptsReturn = True
		Me._txtDOutTOT_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtDOutTOT_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDOutTOT_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDOutTOT_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDOutTOT.SetIndex(_txtDOutTOT_2, CType(2, Short))
		Me._txtDOutTOT_2.Location = New System.Drawing.Point(264, 96)
		Me._txtDOutTOT_2.MaxLength = 0
		Me._txtDOutTOT_2.Name = "_txtDOutTOT_2"
		Me._txtDOutTOT_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtDOutTOT_2.Size = New System.Drawing.Size(199, 23)
		Me._txtDOutTOT_2.TabIndex = 31
		Me._txtDOutTOT_2.Text = "45"
		Me._cmbDOutType_2.BackColor = System.Drawing.SystemColors.Window
		Me._cmbDOutType_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmbDOutType_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cmbDOutType_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmbDOutType_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbDOutType.SetIndex(_cmbDOutType_2, CType(2, Short))
		Me._cmbDOutType_2.Location = New System.Drawing.Point(264, 24)
		Me._cmbDOutType_2.Name = "_cmbDOutType_2"
		Me._cmbDOutType_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmbDOutType_2.Size = New System.Drawing.Size(199, 24)
		Me._cmbDOutType_2.TabIndex = 30
		Me._txtDOutMAX_2.AcceptsReturn = True
		Me._txtDOutMAX_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtDOutMAX_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDOutMAX_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDOutMAX_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDOutMAX.SetIndex(_txtDOutMAX_2, CType(2, Short))
		Me._txtDOutMAX_2.Location = New System.Drawing.Point(264, 72)
		Me._txtDOutMAX_2.MaxLength = 0
		Me._txtDOutMAX_2.Name = "_txtDOutMAX_2"
		Me._txtDOutMAX_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtDOutMAX_2.Size = New System.Drawing.Size(199, 23)
		Me._txtDOutMAX_2.TabIndex = 29
		Me._txtDOutMAX_2.Text = "10"
		Me._txtDOutMIN_2.AcceptsReturn = True
		Me._txtDOutMIN_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtDOutMIN_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDOutMIN_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDOutMIN_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDOutMIN.SetIndex(_txtDOutMIN_2, CType(2, Short))
		Me._txtDOutMIN_2.Location = New System.Drawing.Point(264, 48)
		Me._txtDOutMIN_2.MaxLength = 0
		Me._txtDOutMIN_2.Name = "_txtDOutMIN_2"
		Me._txtDOutMIN_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtDOutMIN_2.Size = New System.Drawing.Size(199, 23)
		Me._txtDOutMIN_2.TabIndex = 28
		Me._txtDOutMIN_2.Text = "0"
		Me._chkDOutINV_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkDOutINV_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOutINV_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDOutINV_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDOutINV.SetIndex(_chkDOutINV_2, CType(2, Short))
		Me._chkDOutINV_2.Location = New System.Drawing.Point(264, 120)
		Me._chkDOutINV_2.Name = "_chkDOutINV_2"
		Me._chkDOutINV_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOutINV_2.Size = New System.Drawing.Size(17, 17)
		Me._chkDOutINV_2.TabIndex = 27
		Me._chkDOutINV_2.UseVisualStyleBackColor = False
		Me._lblDOutMAXFREQ_2.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutMAXFREQ_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutMAXFREQ_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutMAXFREQ_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutMAXFREQ.SetIndex(_lblDOutMAXFREQ_2, CType(2, Short))
		Me._lblDOutMAXFREQ_2.Location = New System.Drawing.Point(8, 168)
		Me._lblDOutMAXFREQ_2.Name = "_lblDOutMAXFREQ_2"
		Me._lblDOutMAXFREQ_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDOutMAXFREQ_2.Size = New System.Drawing.Size(249, 24)
		Me._lblDOutMAXFREQ_2.TabIndex = 191
		Me._lblDOutMAXFREQ_2.Text = "Max - Frequenz"
		Me._lblDOutMAXFREQ_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblDOutMINFREQ_2.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutMINFREQ_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutMINFREQ_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutMINFREQ_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutMINFREQ.SetIndex(_lblDOutMINFREQ_2, CType(2, Short))
		Me._lblDOutMINFREQ_2.Location = New System.Drawing.Point(8, 144)
		Me._lblDOutMINFREQ_2.Name = "_lblDOutMINFREQ_2"
		Me._lblDOutMINFREQ_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDOutMINFREQ_2.Size = New System.Drawing.Size(249, 24)
		Me._lblDOutMINFREQ_2.TabIndex = 190
		Me._lblDOutMINFREQ_2.Text = "Min - Frequenz"
		Me._lblDOutMINFREQ_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblDOutTOT_2.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutTOT_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutTOT_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutTOT_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutTOT.SetIndex(_lblDOutTOT_2, CType(2, Short))
		Me._lblDOutTOT_2.Location = New System.Drawing.Point(8, 96)
		Me._lblDOutTOT_2.Name = "_lblDOutTOT_2"
		Me._lblDOutTOT_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDOutTOT_2.Size = New System.Drawing.Size(249, 23)
		Me._lblDOutTOT_2.TabIndex = 36
		Me._lblDOutTOT_2.Text = "Zählwert für Typ 2"
		Me._lblDOutTOT_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblDOutType_2.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutType_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutType_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutType_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutType.SetIndex(_lblDOutType_2, CType(2, Short))
		Me._lblDOutType_2.Location = New System.Drawing.Point(8, 24)
		Me._lblDOutType_2.Name = "_lblDOutType_2"
		Me._lblDOutType_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDOutType_2.Size = New System.Drawing.Size(249, 17)
		Me._lblDOutType_2.TabIndex = 35
		Me._lblDOutType_2.Text = "Digitalausgangtyp"
		Me._lblDOutType_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblDOutMAX_2.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutMAX_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutMAX_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutMAX_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutMAX.SetIndex(_lblDOutMAX_2, CType(2, Short))
		Me._lblDOutMAX_2.Location = New System.Drawing.Point(8, 72)
		Me._lblDOutMAX_2.Name = "_lblDOutMAX_2"
		Me._lblDOutMAX_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDOutMAX_2.Size = New System.Drawing.Size(249, 24)
		Me._lblDOutMAX_2.TabIndex = 34
		Me._lblDOutMAX_2.Text = "Max - Schaltwert in Typeneinheit"
		Me._lblDOutMAX_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblDOutMIN_2.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutMIN_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutMIN_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutMIN_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutMIN.SetIndex(_lblDOutMIN_2, CType(2, Short))
		Me._lblDOutMIN_2.Location = New System.Drawing.Point(8, 48)
		Me._lblDOutMIN_2.Name = "_lblDOutMIN_2"
		Me._lblDOutMIN_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDOutMIN_2.Size = New System.Drawing.Size(249, 24)
		Me._lblDOutMIN_2.TabIndex = 33
		Me._lblDOutMIN_2.Text = "Min - Schaltwert in Typeneinheit"
		Me._lblDOutMIN_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblDOutINV_2.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutINV_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutINV_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutINV_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutINV.SetIndex(_lblDOutINV_2, CType(2, Short))
		Me._lblDOutINV_2.Location = New System.Drawing.Point(8, 120)
		Me._lblDOutINV_2.Name = "_lblDOutINV_2"
		Me._lblDOutINV_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDOutINV_2.Size = New System.Drawing.Size(249, 21)
		Me._lblDOutINV_2.TabIndex = 32
		Me._lblDOutINV_2.Text = "Ausgang invertiert"
		Me._lblDOutINV_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._tabSwitchDOuts_TabPage3.Controls.Add(_fraDOutSettings_3)
		Me._tabSwitchDOuts_TabPage3.Location = New System.Drawing.Point(4, 44)
		Me._tabSwitchDOuts_TabPage3.Name = "_tabSwitchDOuts_TabPage3"
		Me._tabSwitchDOuts_TabPage3.Size = New System.Drawing.Size(592, 246)
		Me._tabSwitchDOuts_TabPage3.TabIndex = 3
		Me._tabSwitchDOuts_TabPage3.Text = "Tab 3"
		Me._fraDOutSettings_3.BackColor = System.Drawing.SystemColors.Control
		Me._fraDOutSettings_3.Controls.Add(cmbDOutPulsLenth3)
		Me._fraDOutSettings_3.Controls.Add(Label4)
		Me._fraDOutSettings_3.Controls.Add(_txtDOutMAXFREQ_3)
		Me._fraDOutSettings_3.Controls.Add(_txtDOutMINFREQ_3)
		Me._fraDOutSettings_3.Controls.Add(_txtDOutTOT_3)
		Me._fraDOutSettings_3.Controls.Add(_cmbDOutType_3)
		Me._fraDOutSettings_3.Controls.Add(_txtDOutMAX_3)
		Me._fraDOutSettings_3.Controls.Add(_txtDOutMIN_3)
		Me._fraDOutSettings_3.Controls.Add(_chkDOutINV_3)
		Me._fraDOutSettings_3.Controls.Add(_lblDOutMAXFREQ_3)
		Me._fraDOutSettings_3.Controls.Add(_lblDOutMINFREQ_3)
		Me._fraDOutSettings_3.Controls.Add(_lblDOutTOT_3)
		Me._fraDOutSettings_3.Controls.Add(_lblDOutType_3)
		Me._fraDOutSettings_3.Controls.Add(_lblDOutMAX_3)
		Me._fraDOutSettings_3.Controls.Add(_lblDOutMIN_3)
		Me._fraDOutSettings_3.Controls.Add(_lblDOutINV_3)
		Me._fraDOutSettings_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraDOutSettings_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraDOutSettings.SetIndex(_fraDOutSettings_3, CType(3, Short))
		Me._fraDOutSettings_3.Location = New System.Drawing.Point(8, 3)
		Me._fraDOutSettings_3.Name = "_fraDOutSettings_3"
		Me._fraDOutSettings_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraDOutSettings_3.Size = New System.Drawing.Size(473, 249)
		Me._fraDOutSettings_3.TabIndex = 37
		Me._fraDOutSettings_3.TabStop = False
		Me._fraDOutSettings_3.Text = "Digitalausgang definieren"
		Me.cmbDOutPulsLenth3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbDOutPulsLenth3.FormattingEnabled = True
		Me.cmbDOutPulsLenth3.Location = New System.Drawing.Point(264, 193)
		Me.cmbDOutPulsLenth3.Name = "cmbDOutPulsLenth3"
		Me.cmbDOutPulsLenth3.Size = New System.Drawing.Size(199, 24)
		Me.cmbDOutPulsLenth3.TabIndex = 197
		Me.Label4.AutoSize = True
		Me.Label4.Location = New System.Drawing.Point(148, 196)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(134, 16)
		Me.Label4.TabIndex = 196
		Me.Label4.Text = "Pulse Length (ms)"
		Me._txtDOutMAXFREQ_3.AcceptsReturn = True
		Me._txtDOutMAXFREQ_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtDOutMAXFREQ_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDOutMAXFREQ_3.Enabled = False
		Me._txtDOutMAXFREQ_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDOutMAXFREQ_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDOutMAXFREQ.SetIndex(_txtDOutMAXFREQ_3, CType(3, Short))
		Me._txtDOutMAXFREQ_3.Location = New System.Drawing.Point(264, 168)
		Me._txtDOutMAXFREQ_3.MaxLength = 0
		Me._txtDOutMAXFREQ_3.Name = "_txtDOutMAXFREQ_3"
		Me._txtDOutMAXFREQ_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtDOutMAXFREQ_3.Size = New System.Drawing.Size(199, 23)
		Me._txtDOutMAXFREQ_3.TabIndex = 193
		Me._txtDOutMAXFREQ_3.Text = "25"
		Me._txtDOutMINFREQ_3.AcceptsReturn = True
		Me._txtDOutMINFREQ_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtDOutMINFREQ_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDOutMINFREQ_3.Enabled = False
		Me._txtDOutMINFREQ_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDOutMINFREQ_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDOutMINFREQ.SetIndex(_txtDOutMINFREQ_3, CType(3, Short))
		Me._txtDOutMINFREQ_3.Location = New System.Drawing.Point(264, 144)
		Me._txtDOutMINFREQ_3.MaxLength = 0
		Me._txtDOutMINFREQ_3.Name = "_txtDOutMINFREQ_3"
		Me._txtDOutMINFREQ_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtDOutMINFREQ_3.Size = New System.Drawing.Size(199, 23)
		Me._txtDOutMINFREQ_3.TabIndex = 192
		Me._txtDOutMINFREQ_3.Text = "1"
		Me._txtDOutTOT_3.AcceptsReturn = True
		Me._txtDOutTOT_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtDOutTOT_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDOutTOT_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDOutTOT_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDOutTOT.SetIndex(_txtDOutTOT_3, CType(3, Short))
		Me._txtDOutTOT_3.Location = New System.Drawing.Point(264, 96)
		Me._txtDOutTOT_3.MaxLength = 0
		Me._txtDOutTOT_3.Name = "_txtDOutTOT_3"
		Me._txtDOutTOT_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtDOutTOT_3.Size = New System.Drawing.Size(199, 23)
		Me._txtDOutTOT_3.TabIndex = 42
		Me._txtDOutTOT_3.Text = "45"
		Me._cmbDOutType_3.BackColor = System.Drawing.SystemColors.Window
		Me._cmbDOutType_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmbDOutType_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cmbDOutType_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmbDOutType_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbDOutType.SetIndex(_cmbDOutType_3, CType(3, Short))
		Me._cmbDOutType_3.Location = New System.Drawing.Point(264, 24)
		Me._cmbDOutType_3.Name = "_cmbDOutType_3"
		Me._cmbDOutType_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmbDOutType_3.Size = New System.Drawing.Size(199, 24)
		Me._cmbDOutType_3.TabIndex = 41
		Me._txtDOutMAX_3.AcceptsReturn = True
		Me._txtDOutMAX_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtDOutMAX_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDOutMAX_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDOutMAX_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDOutMAX.SetIndex(_txtDOutMAX_3, CType(3, Short))
		Me._txtDOutMAX_3.Location = New System.Drawing.Point(264, 72)
		Me._txtDOutMAX_3.MaxLength = 0
		Me._txtDOutMAX_3.Name = "_txtDOutMAX_3"
		Me._txtDOutMAX_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtDOutMAX_3.Size = New System.Drawing.Size(199, 23)
		Me._txtDOutMAX_3.TabIndex = 40
		Me._txtDOutMAX_3.Text = "10"
		Me._txtDOutMIN_3.AcceptsReturn = True
		Me._txtDOutMIN_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtDOutMIN_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDOutMIN_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDOutMIN_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDOutMIN.SetIndex(_txtDOutMIN_3, CType(3, Short))
		Me._txtDOutMIN_3.Location = New System.Drawing.Point(264, 48)
		Me._txtDOutMIN_3.MaxLength = 0
		Me._txtDOutMIN_3.Name = "_txtDOutMIN_3"
		Me._txtDOutMIN_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtDOutMIN_3.Size = New System.Drawing.Size(199, 23)
		Me._txtDOutMIN_3.TabIndex = 39
		Me._txtDOutMIN_3.Text = "0"
		Me._chkDOutINV_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkDOutINV_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOutINV_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDOutINV_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDOutINV.SetIndex(_chkDOutINV_3, CType(3, Short))
		Me._chkDOutINV_3.Location = New System.Drawing.Point(264, 120)
		Me._chkDOutINV_3.Name = "_chkDOutINV_3"
		Me._chkDOutINV_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOutINV_3.Size = New System.Drawing.Size(17, 17)
		Me._chkDOutINV_3.TabIndex = 38
		Me._chkDOutINV_3.UseVisualStyleBackColor = False
		Me._lblDOutMAXFREQ_3.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutMAXFREQ_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutMAXFREQ_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutMAXFREQ_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutMAXFREQ.SetIndex(_lblDOutMAXFREQ_3, CType(3, Short))
		Me._lblDOutMAXFREQ_3.Location = New System.Drawing.Point(8, 168)
		Me._lblDOutMAXFREQ_3.Name = "_lblDOutMAXFREQ_3"
		Me._lblDOutMAXFREQ_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDOutMAXFREQ_3.Size = New System.Drawing.Size(249, 24)
		Me._lblDOutMAXFREQ_3.TabIndex = 195
		Me._lblDOutMAXFREQ_3.Text = "Max - Frequenz"
		Me._lblDOutMAXFREQ_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblDOutMINFREQ_3.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutMINFREQ_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutMINFREQ_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutMINFREQ_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutMINFREQ.SetIndex(_lblDOutMINFREQ_3, CType(3, Short))
		Me._lblDOutMINFREQ_3.Location = New System.Drawing.Point(8, 144)
		Me._lblDOutMINFREQ_3.Name = "_lblDOutMINFREQ_3"
		Me._lblDOutMINFREQ_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDOutMINFREQ_3.Size = New System.Drawing.Size(249, 24)
		Me._lblDOutMINFREQ_3.TabIndex = 194
		Me._lblDOutMINFREQ_3.Text = "Min - Frequenz"
		Me._lblDOutMINFREQ_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblDOutTOT_3.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutTOT_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutTOT_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutTOT_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutTOT.SetIndex(_lblDOutTOT_3, CType(3, Short))
		Me._lblDOutTOT_3.Location = New System.Drawing.Point(8, 96)
		Me._lblDOutTOT_3.Name = "_lblDOutTOT_3"
		Me._lblDOutTOT_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDOutTOT_3.Size = New System.Drawing.Size(249, 23)
		Me._lblDOutTOT_3.TabIndex = 47
		Me._lblDOutTOT_3.Text = "Zählwert für Typ 2"
		Me._lblDOutTOT_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblDOutType_3.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutType_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutType_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutType_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutType.SetIndex(_lblDOutType_3, CType(3, Short))
		Me._lblDOutType_3.Location = New System.Drawing.Point(8, 24)
		Me._lblDOutType_3.Name = "_lblDOutType_3"
		Me._lblDOutType_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDOutType_3.Size = New System.Drawing.Size(249, 17)
		Me._lblDOutType_3.TabIndex = 46
		Me._lblDOutType_3.Text = "Digitalausgangtyp"
		Me._lblDOutType_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblDOutMAX_3.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutMAX_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutMAX_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutMAX_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutMAX.SetIndex(_lblDOutMAX_3, CType(3, Short))
		Me._lblDOutMAX_3.Location = New System.Drawing.Point(8, 72)
		Me._lblDOutMAX_3.Name = "_lblDOutMAX_3"
		Me._lblDOutMAX_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDOutMAX_3.Size = New System.Drawing.Size(249, 24)
		Me._lblDOutMAX_3.TabIndex = 45
		Me._lblDOutMAX_3.Text = "Max - Schaltwert in Typeneinheit"
		Me._lblDOutMAX_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblDOutMIN_3.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutMIN_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutMIN_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutMIN_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutMIN.SetIndex(_lblDOutMIN_3, CType(3, Short))
		Me._lblDOutMIN_3.Location = New System.Drawing.Point(8, 48)
		Me._lblDOutMIN_3.Name = "_lblDOutMIN_3"
		Me._lblDOutMIN_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDOutMIN_3.Size = New System.Drawing.Size(249, 24)
		Me._lblDOutMIN_3.TabIndex = 44
		Me._lblDOutMIN_3.Text = "Min - Schaltwert in Typeneinheit"
		Me._lblDOutMIN_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblDOutINV_3.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutINV_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutINV_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutINV_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutINV.SetIndex(_lblDOutINV_3, CType(3, Short))
		Me._lblDOutINV_3.Location = New System.Drawing.Point(8, 120)
		Me._lblDOutINV_3.Name = "_lblDOutINV_3"
		Me._lblDOutINV_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDOutINV_3.Size = New System.Drawing.Size(249, 21)
		Me._lblDOutINV_3.TabIndex = 43
		Me._lblDOutINV_3.Text = "Ausgang invertiert"
		Me._lblDOutINV_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._tabSwitchDOuts_TabPage4.Controls.Add(_fraDOutSettings_4)
		Me._tabSwitchDOuts_TabPage4.Location = New System.Drawing.Point(4, 44)
		Me._tabSwitchDOuts_TabPage4.Name = "_tabSwitchDOuts_TabPage4"
		Me._tabSwitchDOuts_TabPage4.Size = New System.Drawing.Size(592, 246)
		Me._tabSwitchDOuts_TabPage4.TabIndex = 4
		Me._tabSwitchDOuts_TabPage4.Text = "Tab 4"
		Me._fraDOutSettings_4.BackColor = System.Drawing.SystemColors.Control
		Me._fraDOutSettings_4.Controls.Add(cmbDOutPulsLenth4)
		Me._fraDOutSettings_4.Controls.Add(Label5)
		Me._fraDOutSettings_4.Controls.Add(_txtDOutMAXFREQ_4)
		Me._fraDOutSettings_4.Controls.Add(_txtDOutMINFREQ_4)
		Me._fraDOutSettings_4.Controls.Add(_txtDOutTOT_4)
		Me._fraDOutSettings_4.Controls.Add(_cmbDOutType_4)
		Me._fraDOutSettings_4.Controls.Add(_txtDOutMAX_4)
		Me._fraDOutSettings_4.Controls.Add(_txtDOutMIN_4)
		Me._fraDOutSettings_4.Controls.Add(_chkDOutINV_4)
		Me._fraDOutSettings_4.Controls.Add(_lblDOutMAXFREQ_4)
		Me._fraDOutSettings_4.Controls.Add(_lblDOutMINFREQ_4)
		Me._fraDOutSettings_4.Controls.Add(_lblDOutTOT_4)
		Me._fraDOutSettings_4.Controls.Add(_lblDOutType_4)
		Me._fraDOutSettings_4.Controls.Add(_lblDOutMAX_4)
		Me._fraDOutSettings_4.Controls.Add(_lblDOutMIN_4)
		Me._fraDOutSettings_4.Controls.Add(_lblDOutINV_4)
		Me._fraDOutSettings_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraDOutSettings_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraDOutSettings.SetIndex(_fraDOutSettings_4, CType(4, Short))
		Me._fraDOutSettings_4.Location = New System.Drawing.Point(8, 15)
		Me._fraDOutSettings_4.Name = "_fraDOutSettings_4"
		Me._fraDOutSettings_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraDOutSettings_4.Size = New System.Drawing.Size(473, 237)
		Me._fraDOutSettings_4.TabIndex = 48
		Me._fraDOutSettings_4.TabStop = False
		Me._fraDOutSettings_4.Text = "Digitalausgang definieren"
		Me.cmbDOutPulsLenth4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbDOutPulsLenth4.FormattingEnabled = True
		Me.cmbDOutPulsLenth4.Location = New System.Drawing.Point(264, 196)
		Me.cmbDOutPulsLenth4.Name = "cmbDOutPulsLenth4"
		Me.cmbDOutPulsLenth4.Size = New System.Drawing.Size(199, 24)
		Me.cmbDOutPulsLenth4.TabIndex = 201
		Me.Label5.AutoSize = True
		Me.Label5.Location = New System.Drawing.Point(149, 199)
		Me.Label5.Name = "Label5"
		Me.Label5.Size = New System.Drawing.Size(134, 16)
		Me.Label5.TabIndex = 200
		Me.Label5.Text = "Pulse Length (ms)"
		Me._txtDOutMAXFREQ_4.AcceptsReturn = True
		Me._txtDOutMAXFREQ_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtDOutMAXFREQ_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDOutMAXFREQ_4.Enabled = False
		Me._txtDOutMAXFREQ_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDOutMAXFREQ_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDOutMAXFREQ.SetIndex(_txtDOutMAXFREQ_4, CType(4, Short))
		Me._txtDOutMAXFREQ_4.Location = New System.Drawing.Point(264, 168)
		Me._txtDOutMAXFREQ_4.MaxLength = 0
		Me._txtDOutMAXFREQ_4.Name = "_txtDOutMAXFREQ_4"
		Me._txtDOutMAXFREQ_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtDOutMAXFREQ_4.Size = New System.Drawing.Size(199, 23)
		Me._txtDOutMAXFREQ_4.TabIndex = 197
		Me._txtDOutMAXFREQ_4.Text = "25"
		Me._txtDOutMINFREQ_4.AcceptsReturn = True
		Me._txtDOutMINFREQ_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtDOutMINFREQ_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDOutMINFREQ_4.Enabled = False
		Me._txtDOutMINFREQ_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDOutMINFREQ_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDOutMINFREQ.SetIndex(_txtDOutMINFREQ_4, CType(4, Short))
		Me._txtDOutMINFREQ_4.Location = New System.Drawing.Point(264, 144)
		Me._txtDOutMINFREQ_4.MaxLength = 0
		Me._txtDOutMINFREQ_4.Name = "_txtDOutMINFREQ_4"
		Me._txtDOutMINFREQ_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtDOutMINFREQ_4.Size = New System.Drawing.Size(199, 23)
		Me._txtDOutMINFREQ_4.TabIndex = 196
		Me._txtDOutMINFREQ_4.Text = "1"
		Me._txtDOutTOT_4.AcceptsReturn = True
		Me._txtDOutTOT_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtDOutTOT_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDOutTOT_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDOutTOT_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDOutTOT.SetIndex(_txtDOutTOT_4, CType(4, Short))
		Me._txtDOutTOT_4.Location = New System.Drawing.Point(264, 96)
		Me._txtDOutTOT_4.MaxLength = 0
		Me._txtDOutTOT_4.Name = "_txtDOutTOT_4"
		Me._txtDOutTOT_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtDOutTOT_4.Size = New System.Drawing.Size(199, 23)
		Me._txtDOutTOT_4.TabIndex = 53
		Me._txtDOutTOT_4.Text = "45"
		Me._cmbDOutType_4.BackColor = System.Drawing.SystemColors.Window
		Me._cmbDOutType_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmbDOutType_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cmbDOutType_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmbDOutType_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbDOutType.SetIndex(_cmbDOutType_4, CType(4, Short))
		Me._cmbDOutType_4.Location = New System.Drawing.Point(264, 24)
		Me._cmbDOutType_4.Name = "_cmbDOutType_4"
		Me._cmbDOutType_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmbDOutType_4.Size = New System.Drawing.Size(199, 24)
		Me._cmbDOutType_4.TabIndex = 52
		Me._txtDOutMAX_4.AcceptsReturn = True
		Me._txtDOutMAX_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtDOutMAX_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDOutMAX_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDOutMAX_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDOutMAX.SetIndex(_txtDOutMAX_4, CType(4, Short))
		Me._txtDOutMAX_4.Location = New System.Drawing.Point(264, 72)
		Me._txtDOutMAX_4.MaxLength = 0
		Me._txtDOutMAX_4.Name = "_txtDOutMAX_4"
		Me._txtDOutMAX_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtDOutMAX_4.Size = New System.Drawing.Size(199, 23)
		Me._txtDOutMAX_4.TabIndex = 51
		Me._txtDOutMAX_4.Text = "10"
		Me._txtDOutMIN_4.AcceptsReturn = True
		Me._txtDOutMIN_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtDOutMIN_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDOutMIN_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDOutMIN_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDOutMIN.SetIndex(_txtDOutMIN_4, CType(4, Short))
		Me._txtDOutMIN_4.Location = New System.Drawing.Point(264, 48)
		Me._txtDOutMIN_4.MaxLength = 0
		Me._txtDOutMIN_4.Name = "_txtDOutMIN_4"
		Me._txtDOutMIN_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtDOutMIN_4.Size = New System.Drawing.Size(199, 23)
		Me._txtDOutMIN_4.TabIndex = 50
		Me._txtDOutMIN_4.Text = "0"
		Me._chkDOutINV_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkDOutINV_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOutINV_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDOutINV_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDOutINV.SetIndex(_chkDOutINV_4, CType(4, Short))
		Me._chkDOutINV_4.Location = New System.Drawing.Point(264, 120)
		Me._chkDOutINV_4.Name = "_chkDOutINV_4"
		Me._chkDOutINV_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOutINV_4.Size = New System.Drawing.Size(17, 17)
		Me._chkDOutINV_4.TabIndex = 49
		Me._chkDOutINV_4.UseVisualStyleBackColor = False
		Me._lblDOutMAXFREQ_4.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutMAXFREQ_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutMAXFREQ_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutMAXFREQ_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutMAXFREQ.SetIndex(_lblDOutMAXFREQ_4, CType(4, Short))
		Me._lblDOutMAXFREQ_4.Location = New System.Drawing.Point(8, 168)
		Me._lblDOutMAXFREQ_4.Name = "_lblDOutMAXFREQ_4"
		Me._lblDOutMAXFREQ_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDOutMAXFREQ_4.Size = New System.Drawing.Size(249, 24)
		Me._lblDOutMAXFREQ_4.TabIndex = 199
		Me._lblDOutMAXFREQ_4.Text = "Max - Frequenz"
		Me._lblDOutMAXFREQ_4.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblDOutMINFREQ_4.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutMINFREQ_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutMINFREQ_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutMINFREQ_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutMINFREQ.SetIndex(_lblDOutMINFREQ_4, CType(4, Short))
		Me._lblDOutMINFREQ_4.Location = New System.Drawing.Point(8, 144)
		Me._lblDOutMINFREQ_4.Name = "_lblDOutMINFREQ_4"
		Me._lblDOutMINFREQ_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDOutMINFREQ_4.Size = New System.Drawing.Size(249, 24)
		Me._lblDOutMINFREQ_4.TabIndex = 198
		Me._lblDOutMINFREQ_4.Text = "Min - Frequenz"
		Me._lblDOutMINFREQ_4.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblDOutTOT_4.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutTOT_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutTOT_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutTOT_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutTOT.SetIndex(_lblDOutTOT_4, CType(4, Short))
		Me._lblDOutTOT_4.Location = New System.Drawing.Point(8, 96)
		Me._lblDOutTOT_4.Name = "_lblDOutTOT_4"
		Me._lblDOutTOT_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDOutTOT_4.Size = New System.Drawing.Size(249, 23)
		Me._lblDOutTOT_4.TabIndex = 58
		Me._lblDOutTOT_4.Text = "Zählwert für Typ 2"
		Me._lblDOutTOT_4.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblDOutType_4.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutType_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutType_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutType_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutType.SetIndex(_lblDOutType_4, CType(4, Short))
		Me._lblDOutType_4.Location = New System.Drawing.Point(8, 24)
		Me._lblDOutType_4.Name = "_lblDOutType_4"
		Me._lblDOutType_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDOutType_4.Size = New System.Drawing.Size(249, 17)
		Me._lblDOutType_4.TabIndex = 57
		Me._lblDOutType_4.Text = "Digitalausgangtyp"
		Me._lblDOutType_4.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblDOutMAX_4.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutMAX_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutMAX_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutMAX_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutMAX.SetIndex(_lblDOutMAX_4, CType(4, Short))
		Me._lblDOutMAX_4.Location = New System.Drawing.Point(8, 72)
		Me._lblDOutMAX_4.Name = "_lblDOutMAX_4"
		Me._lblDOutMAX_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDOutMAX_4.Size = New System.Drawing.Size(249, 24)
		Me._lblDOutMAX_4.TabIndex = 56
		Me._lblDOutMAX_4.Text = "Max - Schaltwert in Typeneinheit"
		Me._lblDOutMAX_4.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblDOutMIN_4.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutMIN_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutMIN_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutMIN_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutMIN.SetIndex(_lblDOutMIN_4, CType(4, Short))
		Me._lblDOutMIN_4.Location = New System.Drawing.Point(8, 48)
		Me._lblDOutMIN_4.Name = "_lblDOutMIN_4"
		Me._lblDOutMIN_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDOutMIN_4.Size = New System.Drawing.Size(249, 24)
		Me._lblDOutMIN_4.TabIndex = 55
		Me._lblDOutMIN_4.Text = "Min - Schaltwert in Typeneinheit"
		Me._lblDOutMIN_4.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblDOutINV_4.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutINV_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutINV_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutINV_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutINV.SetIndex(_lblDOutINV_4, CType(4, Short))
		Me._lblDOutINV_4.Location = New System.Drawing.Point(8, 120)
		Me._lblDOutINV_4.Name = "_lblDOutINV_4"
		Me._lblDOutINV_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDOutINV_4.Size = New System.Drawing.Size(249, 21)
		Me._lblDOutINV_4.TabIndex = 54
		Me._lblDOutINV_4.Text = "Ausgang invertiert"
		Me._lblDOutINV_4.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._tabSwitchDOuts_TabPage5.Controls.Add(_fraDOutSettings_5)
		Me._tabSwitchDOuts_TabPage5.Location = New System.Drawing.Point(4, 44)
		Me._tabSwitchDOuts_TabPage5.Name = "_tabSwitchDOuts_TabPage5"
		Me._tabSwitchDOuts_TabPage5.Size = New System.Drawing.Size(592, 246)
		Me._tabSwitchDOuts_TabPage5.TabIndex = 5
		Me._tabSwitchDOuts_TabPage5.Text = "Tab 5"
		Me._fraDOutSettings_5.BackColor = System.Drawing.SystemColors.Control
		Me._fraDOutSettings_5.Controls.Add(cmbDOutPulsLenth5)
		Me._fraDOutSettings_5.Controls.Add(Label6)
		Me._fraDOutSettings_5.Controls.Add(_txtDOutMAXFREQ_5)
		Me._fraDOutSettings_5.Controls.Add(_txtDOutMINFREQ_5)
		Me._fraDOutSettings_5.Controls.Add(_txtDOutTOT_5)
		Me._fraDOutSettings_5.Controls.Add(_cmbDOutType_5)
		Me._fraDOutSettings_5.Controls.Add(_txtDOutMAX_5)
		Me._fraDOutSettings_5.Controls.Add(_txtDOutMIN_5)
		Me._fraDOutSettings_5.Controls.Add(_chkDOutINV_5)
		Me._fraDOutSettings_5.Controls.Add(_lblDOutMAXFREQ_5)
		Me._fraDOutSettings_5.Controls.Add(_lblDOutMINFREQ_5)
		Me._fraDOutSettings_5.Controls.Add(_lblDOutTOT_5)
		Me._fraDOutSettings_5.Controls.Add(_lblDOutType_5)
		Me._fraDOutSettings_5.Controls.Add(_lblDOutMAX_5)
		Me._fraDOutSettings_5.Controls.Add(_lblDOutMIN_5)
		Me._fraDOutSettings_5.Controls.Add(_lblDOutINV_5)
		Me._fraDOutSettings_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraDOutSettings_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraDOutSettings.SetIndex(_fraDOutSettings_5, CType(5, Short))
		Me._fraDOutSettings_5.Location = New System.Drawing.Point(8, 5)
		Me._fraDOutSettings_5.Name = "_fraDOutSettings_5"
		Me._fraDOutSettings_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraDOutSettings_5.Size = New System.Drawing.Size(473, 236)
		Me._fraDOutSettings_5.TabIndex = 59
		Me._fraDOutSettings_5.TabStop = False
		Me._fraDOutSettings_5.Text = "Digitalausgang definieren"
		Me.cmbDOutPulsLenth5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbDOutPulsLenth5.FormattingEnabled = True
		Me.cmbDOutPulsLenth5.Location = New System.Drawing.Point(263, 198)
		Me.cmbDOutPulsLenth5.Name = "cmbDOutPulsLenth5"
		Me.cmbDOutPulsLenth5.Size = New System.Drawing.Size(200, 24)
		Me.cmbDOutPulsLenth5.TabIndex = 205
		Me.Label6.AutoSize = True
		Me.Label6.Location = New System.Drawing.Point(148, 206)
		Me.Label6.Name = "Label6"
		Me.Label6.Size = New System.Drawing.Size(134, 16)
		Me.Label6.TabIndex = 204
	End Sub
#End Region 
End Class
