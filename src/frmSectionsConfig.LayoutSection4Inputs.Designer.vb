Partial Class frmSectionsConfig
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart12()
		Me.txtVF_MAX.SetIndex(Me._txtVF_MAX_3, CType(3, Short))
		Me._txtVF_MAX_3.Location = New System.Drawing.Point(200, 112)
		Me._txtVF_MAX_3.MaxLength = 0
		Me._txtVF_MAX_3.Name = "_txtVF_MAX_3"
		Me._txtVF_MAX_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtVF_MAX_3.Size = New System.Drawing.Size(97, 23)
		Me._txtVF_MAX_3.TabIndex = 537
		Me._txtVF_MAX_3.Text = "10"
		Me._txtVSL_MIN_3.AcceptsReturn = True
		Me._txtVSL_MIN_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtVSL_MIN_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtVSL_MIN_3.Font = New System.Drawing.Font("Arial", CType(8.25!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtVSL_MIN_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtVSL_MIN.SetIndex(Me._txtVSL_MIN_3, CType(3, Short))
		Me._txtVSL_MIN_3.Location = New System.Drawing.Point(200, 16)
		Me._txtVSL_MIN_3.MaxLength = 0
		Me._txtVSL_MIN_3.Name = "_txtVSL_MIN_3"
		Me._txtVSL_MIN_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtVSL_MIN_3.Size = New System.Drawing.Size(97, 23)
		Me._txtVSL_MIN_3.TabIndex = 536
		Me._txtVSL_MIN_3.Text = "0"
		Me._txtVSL_MAX_3.AcceptsReturn = True
		Me._txtVSL_MAX_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtVSL_MAX_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtVSL_MAX_3.Font = New System.Drawing.Font("Arial", CType(8.25!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtVSL_MAX_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtVSL_MAX.SetIndex(Me._txtVSL_MAX_3, CType(3, Short))
		Me._txtVSL_MAX_3.Location = New System.Drawing.Point(200, 40)
		Me._txtVSL_MAX_3.MaxLength = 0
		Me._txtVSL_MAX_3.Name = "_txtVSL_MAX_3"
		Me._txtVSL_MAX_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtVSL_MAX_3.Size = New System.Drawing.Size(97, 23)
		Me._txtVSL_MAX_3.TabIndex = 535
		Me._txtVSL_MAX_3.Text = "5000"
		Me._txtSQMIN_3.AcceptsReturn = True
		Me._txtSQMIN_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtSQMIN_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtSQMIN_3.Font = New System.Drawing.Font("Arial", CType(8.25!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtSQMIN_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSQMIN.SetIndex(Me._txtSQMIN_3, CType(3, Short))
		Me._txtSQMIN_3.Location = New System.Drawing.Point(200, 64)
		Me._txtSQMIN_3.MaxLength = 0
		Me._txtSQMIN_3.Name = "_txtSQMIN_3"
		Me._txtSQMIN_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtSQMIN_3.Size = New System.Drawing.Size(97, 23)
		Me._txtSQMIN_3.TabIndex = 534
		Me._txtSQMIN_3.Text = "10"
		Me._lblVF_MIN_3.BackColor = System.Drawing.SystemColors.Control
		Me._lblVF_MIN_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblVF_MIN_3.Font = New System.Drawing.Font("Arial", CType(8.25!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblVF_MIN_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblVF_MIN.SetIndex(Me._lblVF_MIN_3, CType(3, Short))
		Me._lblVF_MIN_3.Location = New System.Drawing.Point(8, 88)
		Me._lblVF_MIN_3.Name = "_lblVF_MIN_3"
		Me._lblVF_MIN_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblVF_MIN_3.Size = New System.Drawing.Size(185, 25)
		Me._lblVF_MIN_3.TabIndex = 604
		Me._lblVF_MIN_3.Text = "min. Fließgeschwindigkeit"
		Me._lblVF_MIN_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblVF_MAX_3.BackColor = System.Drawing.SystemColors.Control
		Me._lblVF_MAX_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblVF_MAX_3.Font = New System.Drawing.Font("Arial", CType(8.25!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblVF_MAX_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblVF_MAX.SetIndex(Me._lblVF_MAX_3, CType(3, Short))
		Me._lblVF_MAX_3.Location = New System.Drawing.Point(8, 112)
		Me._lblVF_MAX_3.Name = "_lblVF_MAX_3"
		Me._lblVF_MAX_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblVF_MAX_3.Size = New System.Drawing.Size(185, 17)
		Me._lblVF_MAX_3.TabIndex = 541
		Me._lblVF_MAX_3.Text = "max. Fließgeschwindigkeit"
		Me._lblVF_MAX_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblVSL_MIN_3.BackColor = System.Drawing.SystemColors.Control
		Me._lblVSL_MIN_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblVSL_MIN_3.Font = New System.Drawing.Font("Arial", CType(8.25!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblVSL_MIN_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblVSL_MIN.SetIndex(Me._lblVSL_MIN_3, CType(3, Short))
		Me._lblVSL_MIN_3.Location = New System.Drawing.Point(8, 16)
		Me._lblVSL_MIN_3.Name = "_lblVSL_MIN_3"
		Me._lblVSL_MIN_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblVSL_MIN_3.Size = New System.Drawing.Size(185, 25)
		Me._lblVSL_MIN_3.TabIndex = 540
		Me._lblVSL_MIN_3.Text = "minimale  Schallgeschwindigkeit"
		Me._lblVSL_MIN_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblVSL_MAX_3.BackColor = System.Drawing.SystemColors.Control
		Me._lblVSL_MAX_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblVSL_MAX_3.Font = New System.Drawing.Font("Arial", CType(8.25!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblVSL_MAX_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblVSL_MAX.SetIndex(Me._lblVSL_MAX_3, CType(3, Short))
		Me._lblVSL_MAX_3.Location = New System.Drawing.Point(8, 40)
		Me._lblVSL_MAX_3.Name = "_lblVSL_MAX_3"
		Me._lblVSL_MAX_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblVSL_MAX_3.Size = New System.Drawing.Size(185, 25)
		Me._lblVSL_MAX_3.TabIndex = 539
		Me._lblVSL_MAX_3.Text = "maximale Schallgeschwindigkeit"
		Me._lblVSL_MAX_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblSQMIN_3.BackColor = System.Drawing.SystemColors.Control
		Me._lblSQMIN_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSQMIN_3.Font = New System.Drawing.Font("Arial", CType(8.25!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSQMIN_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSQMIN.SetIndex(Me._lblSQMIN_3, CType(3, Short))
		Me._lblSQMIN_3.Location = New System.Drawing.Point(8, 64)
		Me._lblSQMIN_3.Name = "_lblSQMIN_3"
		Me._lblSQMIN_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSQMIN_3.Size = New System.Drawing.Size(185, 25)
		Me._lblSQMIN_3.TabIndex = 538
		Me._lblSQMIN_3.Text = "minimale Signalqualität"
		Me._lblSQMIN_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._tabIO_3.Controls.Add(__tabIO_3_TabPage0)
		Me._tabIO_3.Controls.Add(__tabIO_3_TabPage1)
		Me._tabIO_3.Controls.Add(__tabIO_3_TabPage2)
		Me._tabIO_3.Font = New System.Drawing.Font("Arial", CType(8.0!, Single), System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.tabIO.SetIndex(Me._tabIO_3, CType(3, Short))
		Me._tabIO_3.ItemSize = New System.Drawing.Size(42, 15)
		Me._tabIO_3.Location = New System.Drawing.Point(10, 60)
		Me._tabIO_3.Name = "_tabIO_3"
		Me._tabIO_3.SelectedIndex = 0
		Me._tabIO_3.Size = New System.Drawing.Size(617, 99)
		Me._tabIO_3.TabIndex = 209
		Me.__tabIO_3_TabPage0.Controls.Add(_fraInpIOSelect_3)
		Me.__tabIO_3_TabPage0.Location = New System.Drawing.Point(4, 19)
		Me.__tabIO_3_TabPage0.Name = "__tabIO_3_TabPage0"
		Me.__tabIO_3_TabPage0.Size = New System.Drawing.Size(609, 76)
		Me.__tabIO_3_TabPage0.TabIndex = 0
		Me.__tabIO_3_TabPage0.Text = "Eingänge"
		Me._fraInpIOSelect_3.BackColor = System.Drawing.SystemColors.Control
		Me._fraInpIOSelect_3.Controls.Add(_cmdShowInpParam_3)
		Me._fraInpIOSelect_3.Controls.Add(_chkINP_4_0)
		Me._fraInpIOSelect_3.Controls.Add(_chkINP_4_1)
		Me._fraInpIOSelect_3.Controls.Add(_chkINP_4_2)
		Me._fraInpIOSelect_3.Controls.Add(_chkINP_4_3)
		Me._fraInpIOSelect_3.Controls.Add(_chkINP_4_4)
		Me._fraInpIOSelect_3.Controls.Add(_chkINP_4_5)
		Me._fraInpIOSelect_3.Controls.Add(_chkINP_4_6)
		Me._fraInpIOSelect_3.Controls.Add(_chkINP_4_7)
		Me._fraInpIOSelect_3.Controls.Add(_chkINP_4_8)
		Me._fraInpIOSelect_3.Controls.Add(_chkINP_4_9)
		Me._fraInpIOSelect_3.Controls.Add(_chkINP_4_10)
		Me._fraInpIOSelect_3.Controls.Add(_chkINP_4_11)
		Me._fraInpIOSelect_3.Controls.Add(_chkINP_4_12)
		Me._fraInpIOSelect_3.Controls.Add(_chkINP_4_13)
		Me._fraInpIOSelect_3.Controls.Add(_chkINP_4_14)
		Me._fraInpIOSelect_3.Controls.Add(_chkINP_4_15)
		Me._fraInpIOSelect_3.Controls.Add(_chkINP_4_16)
		Me._fraInpIOSelect_3.Controls.Add(_chkINP_4_17)
		Me._fraInpIOSelect_3.Controls.Add(_chkINP_4_18)
		Me._fraInpIOSelect_3.Controls.Add(_chkINP_4_19)
		Me._fraInpIOSelect_3.Controls.Add(_chkINP_4_20)
		Me._fraInpIOSelect_3.Controls.Add(_chkINP_4_21)
		Me._fraInpIOSelect_3.Controls.Add(_chkINP_4_22)
		Me._fraInpIOSelect_3.Controls.Add(_chkINP_4_23)
		Me._fraInpIOSelect_3.Controls.Add(_chkINP_4_24)
		Me._fraInpIOSelect_3.Controls.Add(_chkINP_4_25)
		Me._fraInpIOSelect_3.Controls.Add(_chkINP_4_26)
		Me._fraInpIOSelect_3.Controls.Add(_chkINP_4_27)
		Me._fraInpIOSelect_3.Controls.Add(_chkINP_4_28)
		Me._fraInpIOSelect_3.Controls.Add(_chkINP_4_29)
		Me._fraInpIOSelect_3.Controls.Add(_chkINP_4_30)
		Me._fraInpIOSelect_3.Controls.Add(_chkINP_4_31)
		Me._fraInpIOSelect_3.Font = New System.Drawing.Font("Arial", CType(8.25!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraInpIOSelect_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraInpIOSelect.SetIndex(Me._fraInpIOSelect_3, CType(3, Short))
		Me._fraInpIOSelect_3.Location = New System.Drawing.Point(8, 5)
		Me._fraInpIOSelect_3.Name = "_fraInpIOSelect_3"
		Me._fraInpIOSelect_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraInpIOSelect_3.Size = New System.Drawing.Size(601, 73)
		Me._fraInpIOSelect_3.TabIndex = 210
		Me._fraInpIOSelect_3.TabStop = False
		Me._fraInpIOSelect_3.Text = "I/O - Eingangaktivierung"
		Me._cmdShowInpParam_3.BackColor = System.Drawing.SystemColors.Control
		Me._cmdShowInpParam_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdShowInpParam_3.Font = New System.Drawing.Font("Arial", CType(8.25!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdShowInpParam_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdShowInpParam.SetIndex(Me._cmdShowInpParam_3, CType(3, Short))
		Me._cmdShowInpParam_3.Location = New System.Drawing.Point(444, 16)
		Me._cmdShowInpParam_3.Name = "_cmdShowInpParam_3"
		Me._cmdShowInpParam_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdShowInpParam_3.Size = New System.Drawing.Size(149, 41)
		Me._cmdShowInpParam_3.TabIndex = 243
		Me._cmdShowInpParam_3.Text = "Eingangsparameter anzeigen"
		Me._cmdShowInpParam_3.UseVisualStyleBackColor = False
		Me._chkINP_4_0.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_4_0.BackColor = System.Drawing.Color.Silver
		Me._chkINP_4_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_4_0.Font = New System.Drawing.Font("Arial Narrow", CType(8.25!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_4_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_4.SetIndex(Me._chkINP_4_0, CType(0, Short))
		Me._chkINP_4_0.Location = New System.Drawing.Point(8, 16)
		Me._chkINP_4_0.Name = "_chkINP_4_0"
		Me._chkINP_4_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_4_0.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_4_0.TabIndex = 242
		Me._chkINP_4_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_4_0.UseVisualStyleBackColor = False
		Me._chkINP_4_1.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_4_1.BackColor = System.Drawing.Color.Silver
		Me._chkINP_4_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_4_1.Font = New System.Drawing.Font("Arial Narrow", CType(8.25!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_4_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_4.SetIndex(Me._chkINP_4_1, CType(1, Short))
		Me._chkINP_4_1.Location = New System.Drawing.Point(34, 16)
		Me._chkINP_4_1.Name = "_chkINP_4_1"
		Me._chkINP_4_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_4_1.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_4_1.TabIndex = 241
		Me._chkINP_4_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_4_1.UseVisualStyleBackColor = False
		Me._chkINP_4_2.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_4_2.BackColor = System.Drawing.Color.Silver
		Me._chkINP_4_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_4_2.Font = New System.Drawing.Font("Arial Narrow", CType(8.25!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_4_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_4.SetIndex(Me._chkINP_4_2, CType(2, Short))
		Me._chkINP_4_2.Location = New System.Drawing.Point(60, 16)
		Me._chkINP_4_2.Name = "_chkINP_4_2"
		Me._chkINP_4_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_4_2.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_4_2.TabIndex = 240
		Me._chkINP_4_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_4_2.UseVisualStyleBackColor = False
		Me._chkINP_4_3.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_4_3.BackColor = System.Drawing.Color.Silver
		Me._chkINP_4_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_4_3.Font = New System.Drawing.Font("Arial Narrow", CType(8.25!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_4_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_4.SetIndex(Me._chkINP_4_3, CType(3, Short))
		Me._chkINP_4_3.Location = New System.Drawing.Point(85, 16)
		Me._chkINP_4_3.Name = "_chkINP_4_3"
		Me._chkINP_4_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_4_3.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_4_3.TabIndex = 239
		Me._chkINP_4_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_4_3.UseVisualStyleBackColor = False
		Me._chkINP_4_4.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_4_4.BackColor = System.Drawing.Color.Silver
		Me._chkINP_4_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_4_4.Font = New System.Drawing.Font("Arial Narrow", CType(8.25!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_4_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_4.SetIndex(Me._chkINP_4_4, CType(4, Short))
		Me._chkINP_4_4.Location = New System.Drawing.Point(111, 16)
		Me._chkINP_4_4.Name = "_chkINP_4_4"
		Me._chkINP_4_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_4_4.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_4_4.TabIndex = 238
		Me._chkINP_4_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_4_4.UseVisualStyleBackColor = False
		Me._chkINP_4_5.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_4_5.BackColor = System.Drawing.Color.Silver
		Me._chkINP_4_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_4_5.Font = New System.Drawing.Font("Arial Narrow", CType(8.25!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_4_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_4.SetIndex(Me._chkINP_4_5, CType(5, Short))
		Me._chkINP_4_5.Location = New System.Drawing.Point(137, 16)
		Me._chkINP_4_5.Name = "_chkINP_4_5"
		Me._chkINP_4_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_4_5.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_4_5.TabIndex = 237
		Me._chkINP_4_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_4_5.UseVisualStyleBackColor = False
		Me._chkINP_4_6.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_4_6.BackColor = System.Drawing.Color.Silver
		Me._chkINP_4_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_4_6.Font = New System.Drawing.Font("Arial Narrow", CType(8.25!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_4_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_4.SetIndex(Me._chkINP_4_6, CType(6, Short))
		Me._chkINP_4_6.Location = New System.Drawing.Point(163, 16)
		Me._chkINP_4_6.Name = "_chkINP_4_6"
		Me._chkINP_4_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_4_6.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_4_6.TabIndex = 236
		Me._chkINP_4_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_4_6.UseVisualStyleBackColor = False
		Me._chkINP_4_7.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_4_7.BackColor = System.Drawing.Color.Silver
		Me._chkINP_4_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_4_7.Font = New System.Drawing.Font("Arial Narrow", CType(8.25!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_4_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_4.SetIndex(Me._chkINP_4_7, CType(7, Short))
		Me._chkINP_4_7.Location = New System.Drawing.Point(189, 16)
		Me._chkINP_4_7.Name = "_chkINP_4_7"
		Me._chkINP_4_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_4_7.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_4_7.TabIndex = 235
		Me._chkINP_4_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_4_7.UseVisualStyleBackColor = False
		Me._chkINP_4_8.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_4_8.BackColor = System.Drawing.Color.Silver
		Me._chkINP_4_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_4_8.Font = New System.Drawing.Font("Arial Narrow", CType(8.25!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_4_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_4.SetIndex(Me._chkINP_4_8, CType(8, Short))
		Me._chkINP_4_8.Location = New System.Drawing.Point(215, 16)
		Me._chkINP_4_8.Name = "_chkINP_4_8"
		Me._chkINP_4_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_4_8.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_4_8.TabIndex = 234
		Me._chkINP_4_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_4_8.UseVisualStyleBackColor = False
		Me._chkINP_4_9.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_4_9.BackColor = System.Drawing.Color.Silver
		Me._chkINP_4_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_4_9.Font = New System.Drawing.Font("Arial Narrow", CType(8.25!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_4_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_4.SetIndex(Me._chkINP_4_9, CType(9, Short))
		Me._chkINP_4_9.Location = New System.Drawing.Point(241, 16)
		Me._chkINP_4_9.Name = "_chkINP_4_9"
		Me._chkINP_4_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_4_9.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_4_9.TabIndex = 233
		Me._chkINP_4_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_4_9.UseVisualStyleBackColor = False
		Me._chkINP_4_10.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_4_10.BackColor = System.Drawing.Color.Silver
		Me._chkINP_4_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_4_10.Font = New System.Drawing.Font("Arial Narrow", CType(8.25!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_4_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_4.SetIndex(Me._chkINP_4_10, CType(10, Short))
		Me._chkINP_4_10.Location = New System.Drawing.Point(267, 16)
		Me._chkINP_4_10.Name = "_chkINP_4_10"
		Me._chkINP_4_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_4_10.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_4_10.TabIndex = 232
		Me._chkINP_4_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_4_10.UseVisualStyleBackColor = False
		Me._chkINP_4_11.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_4_11.BackColor = System.Drawing.Color.Silver
		Me._chkINP_4_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_4_11.Font = New System.Drawing.Font("Arial Narrow", CType(8.25!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_4_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_4.SetIndex(Me._chkINP_4_11, CType(11, Short))
		Me._chkINP_4_11.Location = New System.Drawing.Point(293, 16)
		Me._chkINP_4_11.Name = "_chkINP_4_11"
		Me._chkINP_4_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_4_11.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_4_11.TabIndex = 231
		Me._chkINP_4_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_4_11.UseVisualStyleBackColor = False
		Me._chkINP_4_12.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_4_12.BackColor = System.Drawing.Color.Silver
		Me._chkINP_4_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_4_12.Font = New System.Drawing.Font("Arial Narrow", CType(8.25!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_4_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_4.SetIndex(Me._chkINP_4_12, CType(12, Short))
		Me._chkINP_4_12.Location = New System.Drawing.Point(319, 16)
		Me._chkINP_4_12.Name = "_chkINP_4_12"
		Me._chkINP_4_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_4_12.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_4_12.TabIndex = 230
		Me._chkINP_4_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_4_12.UseVisualStyleBackColor = False
		Me._chkINP_4_13.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_4_13.BackColor = System.Drawing.Color.Silver
		Me._chkINP_4_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_4_13.Font = New System.Drawing.Font("Arial Narrow", CType(8.25!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_4_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_4.SetIndex(Me._chkINP_4_13, CType(13, Short))
		Me._chkINP_4_13.Location = New System.Drawing.Point(345, 16)
		Me._chkINP_4_13.Name = "_chkINP_4_13"
		Me._chkINP_4_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_4_13.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_4_13.TabIndex = 229
		Me._chkINP_4_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_4_13.UseVisualStyleBackColor = False
		Me._chkINP_4_14.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_4_14.BackColor = System.Drawing.Color.Silver
		Me._chkINP_4_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_4_14.Font = New System.Drawing.Font("Arial Narrow", CType(8.25!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_4_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_4.SetIndex(Me._chkINP_4_14, CType(14, Short))
		Me._chkINP_4_14.Location = New System.Drawing.Point(371, 16)
		Me._chkINP_4_14.Name = "_chkINP_4_14"
		Me._chkINP_4_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_4_14.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_4_14.TabIndex = 228
		Me._chkINP_4_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_4_14.UseVisualStyleBackColor = False
		Me._chkINP_4_15.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_4_15.BackColor = System.Drawing.Color.Silver
		Me._chkINP_4_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_4_15.Font = New System.Drawing.Font("Arial Narrow", CType(8.25!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_4_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_4.SetIndex(Me._chkINP_4_15, CType(15, Short))
		Me._chkINP_4_15.Location = New System.Drawing.Point(397, 16)
		Me._chkINP_4_15.Name = "_chkINP_4_15"
		Me._chkINP_4_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_4_15.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_4_15.TabIndex = 227
		Me._chkINP_4_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_4_15.UseVisualStyleBackColor = False
		Me._chkINP_4_16.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_4_16.BackColor = System.Drawing.Color.Silver
		Me._chkINP_4_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_4_16.Font = New System.Drawing.Font("Arial Narrow", CType(8.25!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_4_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_4.SetIndex(Me._chkINP_4_16, CType(16, Short))
		Me._chkINP_4_16.Location = New System.Drawing.Point(8, 40)
		Me._chkINP_4_16.Name = "_chkINP_4_16"
		Me._chkINP_4_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_4_16.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_4_16.TabIndex = 226
		Me._chkINP_4_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_4_16.UseVisualStyleBackColor = False
		Me._chkINP_4_17.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_4_17.BackColor = System.Drawing.Color.Silver
		Me._chkINP_4_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_4_17.Font = New System.Drawing.Font("Arial Narrow", CType(8.25!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_4_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_4.SetIndex(Me._chkINP_4_17, CType(17, Short))
		Me._chkINP_4_17.Location = New System.Drawing.Point(34, 40)
		Me._chkINP_4_17.Name = "_chkINP_4_17"
		Me._chkINP_4_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_4_17.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_4_17.TabIndex = 225
		Me._chkINP_4_17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_4_17.UseVisualStyleBackColor = False
		Me._chkINP_4_18.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_4_18.BackColor = System.Drawing.Color.Silver
		Me._chkINP_4_18.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_4_18.Font = New System.Drawing.Font("Arial Narrow", CType(8.25!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_4_18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_4.SetIndex(Me._chkINP_4_18, CType(18, Short))
		Me._chkINP_4_18.Location = New System.Drawing.Point(60, 40)
		Me._chkINP_4_18.Name = "_chkINP_4_18"
		Me._chkINP_4_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_4_18.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_4_18.TabIndex = 224
		Me._chkINP_4_18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_4_18.UseVisualStyleBackColor = False
		Me._chkINP_4_19.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_4_19.BackColor = System.Drawing.Color.Silver
		Me._chkINP_4_19.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_4_19.Font = New System.Drawing.Font("Arial Narrow", CType(8.25!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_4_19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_4.SetIndex(Me._chkINP_4_19, CType(19, Short))
		Me._chkINP_4_19.Location = New System.Drawing.Point(85, 40)
		Me._chkINP_4_19.Name = "_chkINP_4_19"
		Me._chkINP_4_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_4_19.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_4_19.TabIndex = 223
		Me._chkINP_4_19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_4_19.UseVisualStyleBackColor = False
		Me._chkINP_4_20.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_4_20.BackColor = System.Drawing.Color.Silver
		Me._chkINP_4_20.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_4_20.Font = New System.Drawing.Font("Arial Narrow", CType(8.25!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_4_20.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_4.SetIndex(Me._chkINP_4_20, CType(20, Short))
		Me._chkINP_4_20.Location = New System.Drawing.Point(111, 40)
		Me._chkINP_4_20.Name = "_chkINP_4_20"
		Me._chkINP_4_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_4_20.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_4_20.TabIndex = 222
		Me._chkINP_4_20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_4_20.UseVisualStyleBackColor = False
		Me._chkINP_4_21.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_4_21.BackColor = System.Drawing.Color.Silver
		Me._chkINP_4_21.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_4_21.Font = New System.Drawing.Font("Arial Narrow", CType(8.25!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_4_21.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_4.SetIndex(Me._chkINP_4_21, CType(21, Short))
		Me._chkINP_4_21.Location = New System.Drawing.Point(137, 40)
		Me._chkINP_4_21.Name = "_chkINP_4_21"
		Me._chkINP_4_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_4_21.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_4_21.TabIndex = 221
		Me._chkINP_4_21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_4_21.UseVisualStyleBackColor = False
		Me._chkINP_4_22.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_4_22.BackColor = System.Drawing.Color.Silver
		Me._chkINP_4_22.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_4_22.Font = New System.Drawing.Font("Arial Narrow", CType(8.25!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_4_22.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_4.SetIndex(Me._chkINP_4_22, CType(22, Short))
		Me._chkINP_4_22.Location = New System.Drawing.Point(163, 40)
		Me._chkINP_4_22.Name = "_chkINP_4_22"
		Me._chkINP_4_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_4_22.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_4_22.TabIndex = 220
		Me._chkINP_4_22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_4_22.UseVisualStyleBackColor = False
		Me._chkINP_4_23.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_4_23.BackColor = System.Drawing.Color.Silver
		Me._chkINP_4_23.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_4_23.Font = New System.Drawing.Font("Arial Narrow", CType(8.25!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_4_23.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_4.SetIndex(Me._chkINP_4_23, CType(23, Short))
		Me._chkINP_4_23.Location = New System.Drawing.Point(189, 40)
		Me._chkINP_4_23.Name = "_chkINP_4_23"
		Me._chkINP_4_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_4_23.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_4_23.TabIndex = 219
		Me._chkINP_4_23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_4_23.UseVisualStyleBackColor = False
		Me._chkINP_4_24.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_4_24.BackColor = System.Drawing.Color.Silver
		Me._chkINP_4_24.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_4_24.Font = New System.Drawing.Font("Arial Narrow", CType(8.25!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_4_24.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_4.SetIndex(Me._chkINP_4_24, CType(24, Short))
		Me._chkINP_4_24.Location = New System.Drawing.Point(215, 40)
		Me._chkINP_4_24.Name = "_chkINP_4_24"
		Me._chkINP_4_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_4_24.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_4_24.TabIndex = 218
		Me._chkINP_4_24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_4_24.UseVisualStyleBackColor = False
		Me._chkINP_4_25.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_4_25.BackColor = System.Drawing.Color.Silver
		Me._chkINP_4_25.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_4_25.Font = New System.Drawing.Font("Arial Narrow", CType(8.25!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_4_25.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_4.SetIndex(Me._chkINP_4_25, CType(25, Short))
		Me._chkINP_4_25.Location = New System.Drawing.Point(241, 40)
		Me._chkINP_4_25.Name = "_chkINP_4_25"
		Me._chkINP_4_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_4_25.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_4_25.TabIndex = 217
		Me._chkINP_4_25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_4_25.UseVisualStyleBackColor = False
		Me._chkINP_4_26.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_4_26.BackColor = System.Drawing.Color.Silver
		Me._chkINP_4_26.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_4_26.Font = New System.Drawing.Font("Arial Narrow", CType(8.25!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_4_26.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_4.SetIndex(Me._chkINP_4_26, CType(26, Short))
		Me._chkINP_4_26.Location = New System.Drawing.Point(267, 40)
		Me._chkINP_4_26.Name = "_chkINP_4_26"
		Me._chkINP_4_26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_4_26.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_4_26.TabIndex = 216
		Me._chkINP_4_26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_4_26.UseVisualStyleBackColor = False
		Me._chkINP_4_27.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_4_27.BackColor = System.Drawing.Color.Silver
		Me._chkINP_4_27.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_4_27.Font = New System.Drawing.Font("Arial Narrow", CType(8.25!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_4_27.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_4.SetIndex(Me._chkINP_4_27, CType(27, Short))
		Me._chkINP_4_27.Location = New System.Drawing.Point(293, 40)
		Me._chkINP_4_27.Name = "_chkINP_4_27"
		Me._chkINP_4_27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_4_27.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_4_27.TabIndex = 215
		Me._chkINP_4_27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_4_27.UseVisualStyleBackColor = False
		Me._chkINP_4_28.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_4_28.BackColor = System.Drawing.Color.Silver
		Me._chkINP_4_28.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_4_28.Font = New System.Drawing.Font("Arial Narrow", CType(8.25!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_4_28.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_4.SetIndex(Me._chkINP_4_28, CType(28, Short))
		Me._chkINP_4_28.Location = New System.Drawing.Point(319, 40)
		Me._chkINP_4_28.Name = "_chkINP_4_28"
		Me._chkINP_4_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_4_28.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_4_28.TabIndex = 214
		Me._chkINP_4_28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_4_28.UseVisualStyleBackColor = False
		Me._chkINP_4_29.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_4_29.BackColor = System.Drawing.Color.Silver
		Me._chkINP_4_29.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_4_29.Font = New System.Drawing.Font("Arial Narrow", CType(8.25!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_4_29.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_4.SetIndex(Me._chkINP_4_29, CType(29, Short))
		Me._chkINP_4_29.Location = New System.Drawing.Point(345, 40)
		Me._chkINP_4_29.Name = "_chkINP_4_29"
		Me._chkINP_4_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_4_29.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_4_29.TabIndex = 213
		Me._chkINP_4_29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_4_29.UseVisualStyleBackColor = False
		Me._chkINP_4_30.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_4_30.BackColor = System.Drawing.Color.Silver
		Me._chkINP_4_30.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_4_30.Font = New System.Drawing.Font("Arial Narrow", CType(8.25!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_4_30.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_4.SetIndex(Me._chkINP_4_30, CType(30, Short))
		Me._chkINP_4_30.Location = New System.Drawing.Point(371, 40)
		Me._chkINP_4_30.Name = "_chkINP_4_30"
		Me._chkINP_4_30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_4_30.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_4_30.TabIndex = 212
		Me._chkINP_4_30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_4_30.UseVisualStyleBackColor = False
		Me._chkINP_4_31.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_4_31.BackColor = System.Drawing.Color.Silver
		Me._chkINP_4_31.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_4_31.Font = New System.Drawing.Font("Arial Narrow", CType(8.25!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_4_31.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_4.SetIndex(Me._chkINP_4_31, CType(31, Short))
		Me._chkINP_4_31.Location = New System.Drawing.Point(397, 40)
		Me._chkINP_4_31.Name = "_chkINP_4_31"
		Me._chkINP_4_31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_4_31.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_4_31.TabIndex = 211
		Me._chkINP_4_31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_4_31.UseVisualStyleBackColor = False
		Me.__tabIO_3_TabPage1.Controls.Add(_fraAOutIOSelect_3)
		Me.__tabIO_3_TabPage1.Location = New System.Drawing.Point(4, 19)
		Me.__tabIO_3_TabPage1.Name = "__tabIO_3_TabPage1"
		Me.__tabIO_3_TabPage1.Size = New System.Drawing.Size(609, 76)
		Me.__tabIO_3_TabPage1.TabIndex = 1
		Me.__tabIO_3_TabPage1.Text = "Analogausgänge"
		Me._fraAOutIOSelect_3.BackColor = System.Drawing.SystemColors.Control
		Me._fraAOutIOSelect_3.Controls.Add(_chkAOUT_4_15)
		Me._fraAOutIOSelect_3.Controls.Add(_chkAOUT_4_14)
		Me._fraAOutIOSelect_3.Controls.Add(_chkAOUT_4_13)
		Me._fraAOutIOSelect_3.Controls.Add(_chkAOUT_4_12)
		Me._fraAOutIOSelect_3.Controls.Add(_chkAOUT_4_11)
		Me._fraAOutIOSelect_3.Controls.Add(_chkAOUT_4_10)
		Me._fraAOutIOSelect_3.Controls.Add(_chkAOUT_4_9)
		Me._fraAOutIOSelect_3.Controls.Add(_chkAOUT_4_8)
		Me._fraAOutIOSelect_3.Controls.Add(_chkAOUT_4_7)
		Me._fraAOutIOSelect_3.Controls.Add(_chkAOUT_4_6)
		Me._fraAOutIOSelect_3.Controls.Add(_chkAOUT_4_5)
		Me._fraAOutIOSelect_3.Controls.Add(_chkAOUT_4_4)
		Me._fraAOutIOSelect_3.Controls.Add(_chkAOUT_4_3)
		Me._fraAOutIOSelect_3.Controls.Add(_chkAOUT_4_2)
		Me._fraAOutIOSelect_3.Controls.Add(_chkAOUT_4_1)
		Me._fraAOutIOSelect_3.Controls.Add(_chkAOUT_4_0)
		Me._fraAOutIOSelect_3.Controls.Add(_cmdShowAOutParam_3)
		Me._fraAOutIOSelect_3.Font = New System.Drawing.Font("Arial", CType(8.25!, Single), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraAOutIOSelect_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraAOutIOSelect.SetIndex(Me._fraAOutIOSelect_3, CType(3, Short))
		Me._fraAOutIOSelect_3.Location = New System.Drawing.Point(10, 8)
		Me._fraAOutIOSelect_3.Name = "_fraAOutIOSelect_3"
		Me._fraAOutIOSelect_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraAOutIOSelect_3.Size = New System.Drawing.Size(601, 65)
		Me._fraAOutIOSelect_3.TabIndex = 298
		Me._fraAOutIOSelect_3.TabStop = False
		Me._fraAOutIOSelect_3.Text = "I/O - Analogausgangaktivierung"
		Me._chkAOUT_4_15.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkAOUT_4_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkAOUT_4_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkAOUT_4_15.Font = New System.Drawing.Font("Arial Narrow", CType(8.25!, Single), System.Drawing.FontStyle.Bold)
		Me._chkAOUT_4_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkAOUT_4.SetIndex(Me._chkAOUT_4_15, CType(15, Short))
		Me._chkAOUT_4_15.Location = New System.Drawing.Point(414, 24)
		Me._chkAOUT_4_15.Name = "_chkAOUT_4_15"
		Me._chkAOUT_4_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkAOUT_4_15.Size = New System.Drawing.Size(25, 25)
		Me._chkAOUT_4_15.TabIndex = 315
		Me._chkAOUT_4_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkAOUT_4_15.UseVisualStyleBackColor = False
		Me._chkAOUT_4_14.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkAOUT_4_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkAOUT_4_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkAOUT_4_14.Font = New System.Drawing.Font("Arial Narrow", CType(8.25!, Single), System.Drawing.FontStyle.Bold)
		Me._chkAOUT_4_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkAOUT_4.SetIndex(Me._chkAOUT_4_14, CType(14, Short))
		Me._chkAOUT_4_14.Location = New System.Drawing.Point(386, 24)
		Me._chkAOUT_4_14.Name = "_chkAOUT_4_14"
		Me._chkAOUT_4_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkAOUT_4_14.Size = New System.Drawing.Size(25, 25)
		Me._chkAOUT_4_14.TabIndex = 314
		Me._chkAOUT_4_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkAOUT_4_14.UseVisualStyleBackColor = False
		Me._chkAOUT_4_13.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkAOUT_4_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkAOUT_4_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkAOUT_4_13.Font = New System.Drawing.Font("Arial Narrow", CType(8.25!, Single), System.Drawing.FontStyle.Bold)
		Me._chkAOUT_4_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkAOUT_4.SetIndex(Me._chkAOUT_4_13, CType(13, Short))
		Me._chkAOUT_4_13.Location = New System.Drawing.Point(358, 24)
		Me._chkAOUT_4_13.Name = "_chkAOUT_4_13"
		Me._chkAOUT_4_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkAOUT_4_13.Size = New System.Drawing.Size(25, 25)
		Me._chkAOUT_4_13.TabIndex = 313
		Me._chkAOUT_4_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkAOUT_4_13.UseVisualStyleBackColor = False
		Me._chkAOUT_4_12.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkAOUT_4_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkAOUT_4_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkAOUT_4_12.Font = New System.Drawing.Font("Arial Narrow", CType(8.25!, Single), System.Drawing.FontStyle.Bold)
		Me._chkAOUT_4_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkAOUT_4.SetIndex(Me._chkAOUT_4_12, CType(12, Short))
		Me._chkAOUT_4_12.Location = New System.Drawing.Point(329, 24)
		Me._chkAOUT_4_12.Name = "_chkAOUT_4_12"
		Me._chkAOUT_4_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkAOUT_4_12.Size = New System.Drawing.Size(25, 25)
		Me._chkAOUT_4_12.TabIndex = 312
		Me._chkAOUT_4_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkAOUT_4_12.UseVisualStyleBackColor = False
		Me._chkAOUT_4_11.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkAOUT_4_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkAOUT_4_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkAOUT_4_11.Font = New System.Drawing.Font("Arial Narrow", CType(8.25!, Single), System.Drawing.FontStyle.Bold)
		Me._chkAOUT_4_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkAOUT_4.SetIndex(Me._chkAOUT_4_11, CType(11, Short))
		Me._chkAOUT_4_11.Location = New System.Drawing.Point(299, 24)
		Me._chkAOUT_4_11.Name = "_chkAOUT_4_11"
		Me._chkAOUT_4_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkAOUT_4_11.Size = New System.Drawing.Size(25, 25)
		Me._chkAOUT_4_11.TabIndex = 311
		Me._chkAOUT_4_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkAOUT_4_11.UseVisualStyleBackColor = False
		Me._chkAOUT_4_10.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkAOUT_4_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkAOUT_4_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkAOUT_4_10.Font = New System.Drawing.Font("Arial Narrow", CType(8.25!, Single), System.Drawing.FontStyle.Bold)
		Me._chkAOUT_4_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkAOUT_4.SetIndex(Me._chkAOUT_4_10, CType(10, Short))
		Me._chkAOUT_4_10.Location = New System.Drawing.Point(273, 24)
		Me._chkAOUT_4_10.Name = "_chkAOUT_4_10"
		Me._chkAOUT_4_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkAOUT_4_10.Size = New System.Drawing.Size(25, 25)
		Me._chkAOUT_4_10.TabIndex = 310
		Me._chkAOUT_4_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkAOUT_4_10.UseVisualStyleBackColor = False
		Me._chkAOUT_4_9.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkAOUT_4_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkAOUT_4_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkAOUT_4_9.Font = New System.Drawing.Font("Arial Narrow", CType(8.25!, Single), System.Drawing.FontStyle.Bold)
		Me._chkAOUT_4_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkAOUT_4.SetIndex(Me._chkAOUT_4_9, CType(9, Short))
		Me._chkAOUT_4_9.Location = New System.Drawing.Point(247, 24)
		Me._chkAOUT_4_9.Name = "_chkAOUT_4_9"
		Me._chkAOUT_4_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkAOUT_4_9.Size = New System.Drawing.Size(25, 25)
		Me._chkAOUT_4_9.TabIndex = 309
		Me._chkAOUT_4_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkAOUT_4_9.UseVisualStyleBackColor = False
		Me._chkAOUT_4_8.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkAOUT_4_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkAOUT_4_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkAOUT_4_8.Font = New System.Drawing.Font("Arial Narrow", CType(8.25!, Single), System.Drawing.FontStyle.Bold)
		Me._chkAOUT_4_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkAOUT_4.SetIndex(Me._chkAOUT_4_8, CType(8, Short))
		Me._chkAOUT_4_8.Location = New System.Drawing.Point(220, 24)
		Me._chkAOUT_4_8.Name = "_chkAOUT_4_8"
		Me._chkAOUT_4_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkAOUT_4_8.Size = New System.Drawing.Size(25, 25)
		Me._chkAOUT_4_8.TabIndex = 308
		Me._chkAOUT_4_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkAOUT_4_8.UseVisualStyleBackColor = False
		Me._chkAOUT_4_7.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkAOUT_4_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkAOUT_4_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkAOUT_4_7.Font = New System.Drawing.Font("Arial Narrow", CType(8.25!, Single), System.Drawing.FontStyle.Bold)
		Me._chkAOUT_4_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkAOUT_4.SetIndex(Me._chkAOUT_4_7, CType(7, Short))
		Me._chkAOUT_4_7.Location = New System.Drawing.Point(193, 24)
		Me._chkAOUT_4_7.Name = "_chkAOUT_4_7"
		Me._chkAOUT_4_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkAOUT_4_7.Size = New System.Drawing.Size(25, 25)
		Me._chkAOUT_4_7.TabIndex = 307
		Me._chkAOUT_4_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkAOUT_4_7.UseVisualStyleBackColor = False
		Me._chkAOUT_4_6.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkAOUT_4_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkAOUT_4_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkAOUT_4_6.Font = New System.Drawing.Font("Arial Narrow", CType(8.25!, Single), System.Drawing.FontStyle.Bold)
		Me._chkAOUT_4_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkAOUT_4.SetIndex(Me._chkAOUT_4_6, CType(6, Short))
		Me._chkAOUT_4_6.Location = New System.Drawing.Point(166, 24)
		Me._chkAOUT_4_6.Name = "_chkAOUT_4_6"
		Me._chkAOUT_4_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkAOUT_4_6.Size = New System.Drawing.Size(25, 25)
		Me._chkAOUT_4_6.TabIndex = 306
		Me._chkAOUT_4_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkAOUT_4_6.UseVisualStyleBackColor = False
		Me._chkAOUT_4_5.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkAOUT_4_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
	End Sub
#End Region 
End Class
