Partial Class frmSectionsConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart13()
		Me._chkAOUT_4_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkAOUT_4_5.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
		Me._chkAOUT_4_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkAOUT_4.SetIndex(_chkAOUT_4_5, CType(5, Short))
		Me._chkAOUT_4_5.Location = New System.Drawing.Point(139, 24)
		Me._chkAOUT_4_5.Name = "_chkAOUT_4_5"
		Me._chkAOUT_4_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkAOUT_4_5.Size = New System.Drawing.Size(25, 25)
		Me._chkAOUT_4_5.TabIndex = 305
		Me._chkAOUT_4_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkAOUT_4_5.UseVisualStyleBackColor = False
		Me._chkAOUT_4_4.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkAOUT_4_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkAOUT_4_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkAOUT_4_4.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
		Me._chkAOUT_4_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkAOUT_4.SetIndex(_chkAOUT_4_4, CType(4, Short))
		Me._chkAOUT_4_4.Location = New System.Drawing.Point(112, 24)
		Me._chkAOUT_4_4.Name = "_chkAOUT_4_4"
		Me._chkAOUT_4_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkAOUT_4_4.Size = New System.Drawing.Size(25, 25)
		Me._chkAOUT_4_4.TabIndex = 304
		Me._chkAOUT_4_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkAOUT_4_4.UseVisualStyleBackColor = False
		Me._chkAOUT_4_3.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkAOUT_4_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkAOUT_4_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkAOUT_4_3.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
		Me._chkAOUT_4_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkAOUT_4.SetIndex(_chkAOUT_4_3, CType(3, Short))
		Me._chkAOUT_4_3.Location = New System.Drawing.Point(86, 24)
		Me._chkAOUT_4_3.Name = "_chkAOUT_4_3"
		Me._chkAOUT_4_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkAOUT_4_3.Size = New System.Drawing.Size(25, 25)
		Me._chkAOUT_4_3.TabIndex = 303
		Me._chkAOUT_4_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkAOUT_4_3.UseVisualStyleBackColor = False
		Me._chkAOUT_4_2.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkAOUT_4_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkAOUT_4_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkAOUT_4_2.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
		Me._chkAOUT_4_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkAOUT_4.SetIndex(_chkAOUT_4_2, CType(2, Short))
		Me._chkAOUT_4_2.Location = New System.Drawing.Point(60, 24)
		Me._chkAOUT_4_2.Name = "_chkAOUT_4_2"
		Me._chkAOUT_4_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkAOUT_4_2.Size = New System.Drawing.Size(25, 25)
		Me._chkAOUT_4_2.TabIndex = 302
		Me._chkAOUT_4_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkAOUT_4_2.UseVisualStyleBackColor = False
		Me._chkAOUT_4_1.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkAOUT_4_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkAOUT_4_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkAOUT_4_1.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
		Me._chkAOUT_4_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkAOUT_4.SetIndex(_chkAOUT_4_1, CType(1, Short))
		Me._chkAOUT_4_1.Location = New System.Drawing.Point(34, 24)
		Me._chkAOUT_4_1.Name = "_chkAOUT_4_1"
		Me._chkAOUT_4_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkAOUT_4_1.Size = New System.Drawing.Size(25, 25)
		Me._chkAOUT_4_1.TabIndex = 301
		Me._chkAOUT_4_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkAOUT_4_1.UseVisualStyleBackColor = False
		Me._chkAOUT_4_0.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkAOUT_4_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkAOUT_4_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkAOUT_4_0.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
		Me._chkAOUT_4_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkAOUT_4.SetIndex(_chkAOUT_4_0, CType(0, Short))
		Me._chkAOUT_4_0.Location = New System.Drawing.Point(8, 24)
		Me._chkAOUT_4_0.Name = "_chkAOUT_4_0"
		Me._chkAOUT_4_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkAOUT_4_0.Size = New System.Drawing.Size(25, 25)
		Me._chkAOUT_4_0.TabIndex = 300
		Me._chkAOUT_4_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkAOUT_4_0.UseVisualStyleBackColor = False
		Me._cmdShowAOutParam_3.BackColor = System.Drawing.SystemColors.Control
		Me._cmdShowAOutParam_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdShowAOutParam_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdShowAOutParam_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdShowAOutParam.SetIndex(_cmdShowAOutParam_3, CType(3, Short))
		Me._cmdShowAOutParam_3.Location = New System.Drawing.Point(448, 16)
		Me._cmdShowAOutParam_3.Name = "_cmdShowAOutParam_3"
		Me._cmdShowAOutParam_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdShowAOutParam_3.Size = New System.Drawing.Size(145, 41)
		Me._cmdShowAOutParam_3.TabIndex = 299
		Me._cmdShowAOutParam_3.Text = "Analogausgangsparameter anzeigen"
		Me._cmdShowAOutParam_3.UseVisualStyleBackColor = False
		Me.__tabIO_3_TabPage2.Controls.Add(Me._fraDOutIOSelect_3)
		Me.__tabIO_3_TabPage2.Location = New System.Drawing.Point(4, 19)
		Me.__tabIO_3_TabPage2.Name = "__tabIO_3_TabPage2"
		Me.__tabIO_3_TabPage2.Size = New System.Drawing.Size(609, 76)
		Me.__tabIO_3_TabPage2.TabIndex = 2
		Me.__tabIO_3_TabPage2.Text = "Digitalausgänge"
		Me._fraDOutIOSelect_3.BackColor = System.Drawing.SystemColors.Control
		Me._fraDOutIOSelect_3.Controls.Add(Me._cmdShowDOutParam_3)
		Me._fraDOutIOSelect_3.Controls.Add(Me._chkDOUT_4_0)
		Me._fraDOutIOSelect_3.Controls.Add(Me._chkDOUT_4_1)
		Me._fraDOutIOSelect_3.Controls.Add(Me._chkDOUT_4_2)
		Me._fraDOutIOSelect_3.Controls.Add(Me._chkDOUT_4_3)
		Me._fraDOutIOSelect_3.Controls.Add(Me._chkDOUT_4_4)
		Me._fraDOutIOSelect_3.Controls.Add(Me._chkDOUT_4_5)
		Me._fraDOutIOSelect_3.Controls.Add(Me._chkDOUT_4_6)
		Me._fraDOutIOSelect_3.Controls.Add(Me._chkDOUT_4_7)
		Me._fraDOutIOSelect_3.Controls.Add(Me._chkDOUT_4_8)
		Me._fraDOutIOSelect_3.Controls.Add(Me._chkDOUT_4_9)
		Me._fraDOutIOSelect_3.Controls.Add(Me._chkDOUT_4_10)
		Me._fraDOutIOSelect_3.Controls.Add(Me._chkDOUT_4_11)
		Me._fraDOutIOSelect_3.Controls.Add(Me._chkDOUT_4_12)
		Me._fraDOutIOSelect_3.Controls.Add(Me._chkDOUT_4_13)
		Me._fraDOutIOSelect_3.Controls.Add(Me._chkDOUT_4_14)
		Me._fraDOutIOSelect_3.Controls.Add(Me._chkDOUT_4_15)
		Me._fraDOutIOSelect_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraDOutIOSelect_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraDOutIOSelect.SetIndex(_fraDOutIOSelect_3, CType(3, Short))
		Me._fraDOutIOSelect_3.Location = New System.Drawing.Point(6, 11)
		Me._fraDOutIOSelect_3.Name = "_fraDOutIOSelect_3"
		Me._fraDOutIOSelect_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraDOutIOSelect_3.Size = New System.Drawing.Size(601, 65)
		Me._fraDOutIOSelect_3.TabIndex = 370
		Me._fraDOutIOSelect_3.TabStop = False
		Me._fraDOutIOSelect_3.Text = "I/O -Digitalausgangaktivierung"
		Me._cmdShowDOutParam_3.BackColor = System.Drawing.SystemColors.Control
		Me._cmdShowDOutParam_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdShowDOutParam_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdShowDOutParam_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdShowDOutParam.SetIndex(_cmdShowDOutParam_3, CType(3, Short))
		Me._cmdShowDOutParam_3.Location = New System.Drawing.Point(400, 16)
		Me._cmdShowDOutParam_3.Name = "_cmdShowDOutParam_3"
		Me._cmdShowDOutParam_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdShowDOutParam_3.Size = New System.Drawing.Size(193, 41)
		Me._cmdShowDOutParam_3.TabIndex = 387
		Me._cmdShowDOutParam_3.Text = "Digitalausgangsparameter anzeigen"
		Me._cmdShowDOutParam_3.UseVisualStyleBackColor = False
		Me._chkDOUT_4_0.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkDOUT_4_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkDOUT_4_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOUT_4_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDOUT_4_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDOUT_4.SetIndex(_chkDOUT_4_0, CType(0, Short))
		Me._chkDOUT_4_0.Location = New System.Drawing.Point(8, 24)
		Me._chkDOUT_4_0.Name = "_chkDOUT_4_0"
		Me._chkDOUT_4_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOUT_4_0.Size = New System.Drawing.Size(21, 25)
		Me._chkDOUT_4_0.TabIndex = 386
		Me._chkDOUT_4_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkDOUT_4_0.UseVisualStyleBackColor = False
		Me._chkDOUT_4_1.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkDOUT_4_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkDOUT_4_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOUT_4_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDOUT_4_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDOUT_4.SetIndex(_chkDOUT_4_1, CType(1, Short))
		Me._chkDOUT_4_1.Location = New System.Drawing.Point(32, 24)
		Me._chkDOUT_4_1.Name = "_chkDOUT_4_1"
		Me._chkDOUT_4_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOUT_4_1.Size = New System.Drawing.Size(21, 25)
		Me._chkDOUT_4_1.TabIndex = 385
		Me._chkDOUT_4_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkDOUT_4_1.UseVisualStyleBackColor = False
		Me._chkDOUT_4_2.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkDOUT_4_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkDOUT_4_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOUT_4_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDOUT_4_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDOUT_4.SetIndex(_chkDOUT_4_2, CType(2, Short))
		Me._chkDOUT_4_2.Location = New System.Drawing.Point(56, 24)
		Me._chkDOUT_4_2.Name = "_chkDOUT_4_2"
		Me._chkDOUT_4_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOUT_4_2.Size = New System.Drawing.Size(21, 25)
		Me._chkDOUT_4_2.TabIndex = 384
		Me._chkDOUT_4_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkDOUT_4_2.UseVisualStyleBackColor = False
		Me._chkDOUT_4_3.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkDOUT_4_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkDOUT_4_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOUT_4_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDOUT_4_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDOUT_4.SetIndex(_chkDOUT_4_3, CType(3, Short))
		Me._chkDOUT_4_3.Location = New System.Drawing.Point(80, 24)
		Me._chkDOUT_4_3.Name = "_chkDOUT_4_3"
		Me._chkDOUT_4_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOUT_4_3.Size = New System.Drawing.Size(21, 25)
		Me._chkDOUT_4_3.TabIndex = 383
		Me._chkDOUT_4_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkDOUT_4_3.UseVisualStyleBackColor = False
		Me._chkDOUT_4_4.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkDOUT_4_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkDOUT_4_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOUT_4_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDOUT_4_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDOUT_4.SetIndex(_chkDOUT_4_4, CType(4, Short))
		Me._chkDOUT_4_4.Location = New System.Drawing.Point(104, 24)
		Me._chkDOUT_4_4.Name = "_chkDOUT_4_4"
		Me._chkDOUT_4_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOUT_4_4.Size = New System.Drawing.Size(21, 25)
		Me._chkDOUT_4_4.TabIndex = 382
		Me._chkDOUT_4_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkDOUT_4_4.UseVisualStyleBackColor = False
		Me._chkDOUT_4_5.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkDOUT_4_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkDOUT_4_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOUT_4_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDOUT_4_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDOUT_4.SetIndex(_chkDOUT_4_5, CType(5, Short))
		Me._chkDOUT_4_5.Location = New System.Drawing.Point(128, 24)
		Me._chkDOUT_4_5.Name = "_chkDOUT_4_5"
		Me._chkDOUT_4_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOUT_4_5.Size = New System.Drawing.Size(21, 25)
		Me._chkDOUT_4_5.TabIndex = 381
		Me._chkDOUT_4_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkDOUT_4_5.UseVisualStyleBackColor = False
		Me._chkDOUT_4_6.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkDOUT_4_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkDOUT_4_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOUT_4_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDOUT_4_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDOUT_4.SetIndex(_chkDOUT_4_6, CType(6, Short))
		Me._chkDOUT_4_6.Location = New System.Drawing.Point(152, 24)
		Me._chkDOUT_4_6.Name = "_chkDOUT_4_6"
		Me._chkDOUT_4_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOUT_4_6.Size = New System.Drawing.Size(21, 25)
		Me._chkDOUT_4_6.TabIndex = 380
		Me._chkDOUT_4_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkDOUT_4_6.UseVisualStyleBackColor = False
		Me._chkDOUT_4_7.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkDOUT_4_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkDOUT_4_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOUT_4_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDOUT_4_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDOUT_4.SetIndex(_chkDOUT_4_7, CType(7, Short))
		Me._chkDOUT_4_7.Location = New System.Drawing.Point(176, 24)
		Me._chkDOUT_4_7.Name = "_chkDOUT_4_7"
		Me._chkDOUT_4_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOUT_4_7.Size = New System.Drawing.Size(21, 25)
		Me._chkDOUT_4_7.TabIndex = 379
		Me._chkDOUT_4_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkDOUT_4_7.UseVisualStyleBackColor = False
		Me._chkDOUT_4_8.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkDOUT_4_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkDOUT_4_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOUT_4_8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDOUT_4_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDOUT_4.SetIndex(_chkDOUT_4_8, CType(8, Short))
		Me._chkDOUT_4_8.Location = New System.Drawing.Point(200, 24)
		Me._chkDOUT_4_8.Name = "_chkDOUT_4_8"
		Me._chkDOUT_4_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOUT_4_8.Size = New System.Drawing.Size(21, 25)
		Me._chkDOUT_4_8.TabIndex = 378
		Me._chkDOUT_4_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkDOUT_4_8.UseVisualStyleBackColor = False
		Me._chkDOUT_4_9.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkDOUT_4_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkDOUT_4_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOUT_4_9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDOUT_4_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDOUT_4.SetIndex(_chkDOUT_4_9, CType(9, Short))
		Me._chkDOUT_4_9.Location = New System.Drawing.Point(224, 24)
		Me._chkDOUT_4_9.Name = "_chkDOUT_4_9"
		Me._chkDOUT_4_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOUT_4_9.Size = New System.Drawing.Size(21, 25)
		Me._chkDOUT_4_9.TabIndex = 377
		Me._chkDOUT_4_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkDOUT_4_9.UseVisualStyleBackColor = False
		Me._chkDOUT_4_10.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkDOUT_4_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkDOUT_4_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOUT_4_10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDOUT_4_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDOUT_4.SetIndex(_chkDOUT_4_10, CType(10, Short))
		Me._chkDOUT_4_10.Location = New System.Drawing.Point(248, 24)
		Me._chkDOUT_4_10.Name = "_chkDOUT_4_10"
		Me._chkDOUT_4_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOUT_4_10.Size = New System.Drawing.Size(21, 25)
		Me._chkDOUT_4_10.TabIndex = 376
		Me._chkDOUT_4_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkDOUT_4_10.UseVisualStyleBackColor = False
		Me._chkDOUT_4_11.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkDOUT_4_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkDOUT_4_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOUT_4_11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDOUT_4_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDOUT_4.SetIndex(_chkDOUT_4_11, CType(11, Short))
		Me._chkDOUT_4_11.Location = New System.Drawing.Point(272, 24)
		Me._chkDOUT_4_11.Name = "_chkDOUT_4_11"
		Me._chkDOUT_4_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOUT_4_11.Size = New System.Drawing.Size(21, 25)
		Me._chkDOUT_4_11.TabIndex = 375
		Me._chkDOUT_4_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkDOUT_4_11.UseVisualStyleBackColor = False
		Me._chkDOUT_4_12.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkDOUT_4_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkDOUT_4_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOUT_4_12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDOUT_4_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDOUT_4.SetIndex(_chkDOUT_4_12, CType(12, Short))
		Me._chkDOUT_4_12.Location = New System.Drawing.Point(296, 24)
		Me._chkDOUT_4_12.Name = "_chkDOUT_4_12"
		Me._chkDOUT_4_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOUT_4_12.Size = New System.Drawing.Size(21, 25)
		Me._chkDOUT_4_12.TabIndex = 374
		Me._chkDOUT_4_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkDOUT_4_12.UseVisualStyleBackColor = False
		Me._chkDOUT_4_13.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkDOUT_4_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkDOUT_4_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOUT_4_13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDOUT_4_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDOUT_4.SetIndex(_chkDOUT_4_13, CType(13, Short))
		Me._chkDOUT_4_13.Location = New System.Drawing.Point(320, 24)
		Me._chkDOUT_4_13.Name = "_chkDOUT_4_13"
		Me._chkDOUT_4_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOUT_4_13.Size = New System.Drawing.Size(21, 25)
		Me._chkDOUT_4_13.TabIndex = 373
		Me._chkDOUT_4_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkDOUT_4_13.UseVisualStyleBackColor = False
		Me._chkDOUT_4_14.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkDOUT_4_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkDOUT_4_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOUT_4_14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDOUT_4_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDOUT_4.SetIndex(_chkDOUT_4_14, CType(14, Short))
		Me._chkDOUT_4_14.Location = New System.Drawing.Point(344, 24)
		Me._chkDOUT_4_14.Name = "_chkDOUT_4_14"
		Me._chkDOUT_4_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOUT_4_14.Size = New System.Drawing.Size(21, 25)
		Me._chkDOUT_4_14.TabIndex = 372
		Me._chkDOUT_4_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkDOUT_4_14.UseVisualStyleBackColor = False
		Me._chkDOUT_4_15.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkDOUT_4_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkDOUT_4_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOUT_4_15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDOUT_4_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDOUT_4.SetIndex(_chkDOUT_4_15, CType(15, Short))
		Me._chkDOUT_4_15.Location = New System.Drawing.Point(368, 24)
		Me._chkDOUT_4_15.Name = "_chkDOUT_4_15"
		Me._chkDOUT_4_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOUT_4_15.Size = New System.Drawing.Size(21, 25)
		Me._chkDOUT_4_15.TabIndex = 371
		Me._chkDOUT_4_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkDOUT_4_15.UseVisualStyleBackColor = False
		Me._fraPathSelect_3.BackColor = System.Drawing.SystemColors.MenuBar
		Me._fraPathSelect_3.Controls.Add(Me._chkPATH_4_15)
		Me._fraPathSelect_3.Controls.Add(Me._chkPATH_4_14)
		Me._fraPathSelect_3.Controls.Add(Me._chkPATH_4_13)
		Me._fraPathSelect_3.Controls.Add(Me._chkPATH_4_12)
		Me._fraPathSelect_3.Controls.Add(Me._chkPATH_4_11)
		Me._fraPathSelect_3.Controls.Add(Me._chkPATH_4_10)
		Me._fraPathSelect_3.Controls.Add(Me._chkPATH_4_9)
		Me._fraPathSelect_3.Controls.Add(Me._chkPATH_4_8)
		Me._fraPathSelect_3.Controls.Add(Me._chkPATH_4_7)
		Me._fraPathSelect_3.Controls.Add(Me._chkPATH_4_6)
		Me._fraPathSelect_3.Controls.Add(Me._chkPATH_4_5)
		Me._fraPathSelect_3.Controls.Add(Me._chkPATH_4_4)
		Me._fraPathSelect_3.Controls.Add(Me._chkPATH_4_3)
		Me._fraPathSelect_3.Controls.Add(Me._chkPATH_4_2)
		Me._fraPathSelect_3.Controls.Add(Me._chkPATH_4_1)
		Me._fraPathSelect_3.Controls.Add(Me._chkPATH_4_0)
		Me._fraPathSelect_3.Controls.Add(Me._cmdShowPathParam_3)
		Me._fraPathSelect_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraPathSelect_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraPathSelect.SetIndex(_fraPathSelect_3, CType(3, Short))
		Me._fraPathSelect_3.Location = New System.Drawing.Point(12, 5)
		Me._fraPathSelect_3.Name = "_fraPathSelect_3"
		Me._fraPathSelect_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraPathSelect_3.Size = New System.Drawing.Size(617, 49)
		Me._fraPathSelect_3.TabIndex = 27
		Me._fraPathSelect_3.TabStop = False
		Me._fraPathSelect_3.Text = "Pfadaktivierung"
		Me._chkPATH_4_15.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkPATH_4_15.BackColor = System.Drawing.Color.Silver
		Me._chkPATH_4_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPATH_4_15.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPATH_4_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPATH_4.SetIndex(_chkPATH_4_15, CType(15, Short))
		Me._chkPATH_4_15.Location = New System.Drawing.Point(383, 16)
		Me._chkPATH_4_15.Name = "_chkPATH_4_15"
		Me._chkPATH_4_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPATH_4_15.Size = New System.Drawing.Size(25, 25)
		Me._chkPATH_4_15.TabIndex = 75
		Me._chkPATH_4_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkPATH_4_15.UseVisualStyleBackColor = False
		Me._chkPATH_4_14.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkPATH_4_14.BackColor = System.Drawing.Color.Silver
		Me._chkPATH_4_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPATH_4_14.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPATH_4_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPATH_4.SetIndex(_chkPATH_4_14, CType(14, Short))
		Me._chkPATH_4_14.Location = New System.Drawing.Point(358, 16)
		Me._chkPATH_4_14.Name = "_chkPATH_4_14"
		Me._chkPATH_4_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPATH_4_14.Size = New System.Drawing.Size(25, 25)
		Me._chkPATH_4_14.TabIndex = 74
		Me._chkPATH_4_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkPATH_4_14.UseVisualStyleBackColor = False
		Me._chkPATH_4_13.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkPATH_4_13.BackColor = System.Drawing.Color.Silver
		Me._chkPATH_4_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPATH_4_13.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPATH_4_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPATH_4.SetIndex(_chkPATH_4_13, CType(13, Short))
		Me._chkPATH_4_13.Location = New System.Drawing.Point(333, 16)
		Me._chkPATH_4_13.Name = "_chkPATH_4_13"
		Me._chkPATH_4_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPATH_4_13.Size = New System.Drawing.Size(25, 25)
		Me._chkPATH_4_13.TabIndex = 73
		Me._chkPATH_4_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkPATH_4_13.UseVisualStyleBackColor = False
		Me._chkPATH_4_12.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkPATH_4_12.BackColor = System.Drawing.Color.Silver
		Me._chkPATH_4_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPATH_4_12.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPATH_4_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPATH_4.SetIndex(_chkPATH_4_12, CType(12, Short))
		Me._chkPATH_4_12.Location = New System.Drawing.Point(308, 16)
		Me._chkPATH_4_12.Name = "_chkPATH_4_12"
		Me._chkPATH_4_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPATH_4_12.Size = New System.Drawing.Size(25, 25)
		Me._chkPATH_4_12.TabIndex = 72
		Me._chkPATH_4_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkPATH_4_12.UseVisualStyleBackColor = False
		Me._chkPATH_4_11.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkPATH_4_11.BackColor = System.Drawing.Color.Silver
		Me._chkPATH_4_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPATH_4_11.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPATH_4_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPATH_4.SetIndex(_chkPATH_4_11, CType(11, Short))
		Me._chkPATH_4_11.Location = New System.Drawing.Point(283, 16)
		Me._chkPATH_4_11.Name = "_chkPATH_4_11"
		Me._chkPATH_4_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPATH_4_11.Size = New System.Drawing.Size(25, 25)
		Me._chkPATH_4_11.TabIndex = 71
		Me._chkPATH_4_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkPATH_4_11.UseVisualStyleBackColor = False
		Me._chkPATH_4_10.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkPATH_4_10.BackColor = System.Drawing.Color.Silver
		Me._chkPATH_4_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPATH_4_10.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPATH_4_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPATH_4.SetIndex(_chkPATH_4_10, CType(10, Short))
		Me._chkPATH_4_10.Location = New System.Drawing.Point(258, 16)
		Me._chkPATH_4_10.Name = "_chkPATH_4_10"
		Me._chkPATH_4_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPATH_4_10.Size = New System.Drawing.Size(25, 25)
		Me._chkPATH_4_10.TabIndex = 70
		Me._chkPATH_4_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkPATH_4_10.UseVisualStyleBackColor = False
		Me._chkPATH_4_9.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkPATH_4_9.BackColor = System.Drawing.Color.Silver
		Me._chkPATH_4_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPATH_4_9.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPATH_4_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPATH_4.SetIndex(_chkPATH_4_9, CType(9, Short))
		Me._chkPATH_4_9.Location = New System.Drawing.Point(233, 16)
		Me._chkPATH_4_9.Name = "_chkPATH_4_9"
		Me._chkPATH_4_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPATH_4_9.Size = New System.Drawing.Size(25, 25)
		Me._chkPATH_4_9.TabIndex = 69
		Me._chkPATH_4_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkPATH_4_9.UseVisualStyleBackColor = False
		Me._chkPATH_4_8.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkPATH_4_8.BackColor = System.Drawing.Color.Silver
		Me._chkPATH_4_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPATH_4_8.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPATH_4_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPATH_4.SetIndex(_chkPATH_4_8, CType(8, Short))
		Me._chkPATH_4_8.Location = New System.Drawing.Point(208, 16)
		Me._chkPATH_4_8.Name = "_chkPATH_4_8"
		Me._chkPATH_4_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPATH_4_8.Size = New System.Drawing.Size(25, 25)
		Me._chkPATH_4_8.TabIndex = 68
		Me._chkPATH_4_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkPATH_4_8.UseVisualStyleBackColor = False
		Me._chkPATH_4_7.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkPATH_4_7.BackColor = System.Drawing.Color.Silver
		Me._chkPATH_4_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPATH_4_7.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPATH_4_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPATH_4.SetIndex(_chkPATH_4_7, CType(7, Short))
		Me._chkPATH_4_7.Location = New System.Drawing.Point(183, 16)
		Me._chkPATH_4_7.Name = "_chkPATH_4_7"
		Me._chkPATH_4_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPATH_4_7.Size = New System.Drawing.Size(25, 25)
		Me._chkPATH_4_7.TabIndex = 67
		Me._chkPATH_4_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkPATH_4_7.UseVisualStyleBackColor = False
		Me._chkPATH_4_6.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkPATH_4_6.BackColor = System.Drawing.Color.Silver
		Me._chkPATH_4_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPATH_4_6.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPATH_4_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPATH_4.SetIndex(_chkPATH_4_6, CType(6, Short))
		Me._chkPATH_4_6.Location = New System.Drawing.Point(158, 16)
		Me._chkPATH_4_6.Name = "_chkPATH_4_6"
		Me._chkPATH_4_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPATH_4_6.Size = New System.Drawing.Size(25, 25)
		Me._chkPATH_4_6.TabIndex = 66
		Me._chkPATH_4_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkPATH_4_6.UseVisualStyleBackColor = False
		Me._chkPATH_4_5.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkPATH_4_5.BackColor = System.Drawing.Color.Silver
		Me._chkPATH_4_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPATH_4_5.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPATH_4_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPATH_4.SetIndex(_chkPATH_4_5, CType(5, Short))
		Me._chkPATH_4_5.Location = New System.Drawing.Point(133, 16)
		Me._chkPATH_4_5.Name = "_chkPATH_4_5"
		Me._chkPATH_4_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPATH_4_5.Size = New System.Drawing.Size(25, 25)
		Me._chkPATH_4_5.TabIndex = 65
		Me._chkPATH_4_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkPATH_4_5.UseVisualStyleBackColor = False
		Me._chkPATH_4_4.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkPATH_4_4.BackColor = System.Drawing.Color.Silver
		Me._chkPATH_4_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPATH_4_4.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPATH_4_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPATH_4.SetIndex(_chkPATH_4_4, CType(4, Short))
		Me._chkPATH_4_4.Location = New System.Drawing.Point(108, 16)
		Me._chkPATH_4_4.Name = "_chkPATH_4_4"
		Me._chkPATH_4_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPATH_4_4.Size = New System.Drawing.Size(25, 25)
		Me._chkPATH_4_4.TabIndex = 64
		Me._chkPATH_4_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkPATH_4_4.UseVisualStyleBackColor = False
		Me._chkPATH_4_3.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkPATH_4_3.BackColor = System.Drawing.Color.Silver
		Me._chkPATH_4_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPATH_4_3.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPATH_4_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPATH_4.SetIndex(_chkPATH_4_3, CType(3, Short))
		Me._chkPATH_4_3.Location = New System.Drawing.Point(83, 16)
		Me._chkPATH_4_3.Name = "_chkPATH_4_3"
		Me._chkPATH_4_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPATH_4_3.Size = New System.Drawing.Size(25, 25)
		Me._chkPATH_4_3.TabIndex = 63
		Me._chkPATH_4_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkPATH_4_3.UseVisualStyleBackColor = False
		Me._chkPATH_4_2.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkPATH_4_2.BackColor = System.Drawing.Color.Silver
		Me._chkPATH_4_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPATH_4_2.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPATH_4_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPATH_4.SetIndex(_chkPATH_4_2, CType(2, Short))
		Me._chkPATH_4_2.Location = New System.Drawing.Point(58, 16)
		Me._chkPATH_4_2.Name = "_chkPATH_4_2"
		Me._chkPATH_4_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPATH_4_2.Size = New System.Drawing.Size(25, 25)
		Me._chkPATH_4_2.TabIndex = 62
		Me._chkPATH_4_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkPATH_4_2.UseVisualStyleBackColor = False
		Me._chkPATH_4_1.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkPATH_4_1.BackColor = System.Drawing.Color.Silver
		Me._chkPATH_4_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPATH_4_1.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPATH_4_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPATH_4.SetIndex(_chkPATH_4_1, CType(1, Short))
		Me._chkPATH_4_1.Location = New System.Drawing.Point(33, 16)
		Me._chkPATH_4_1.Name = "_chkPATH_4_1"
		Me._chkPATH_4_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPATH_4_1.Size = New System.Drawing.Size(25, 25)
		Me._chkPATH_4_1.TabIndex = 61
		Me._chkPATH_4_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkPATH_4_1.UseVisualStyleBackColor = False
		Me._chkPATH_4_0.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkPATH_4_0.BackColor = System.Drawing.Color.Silver
		Me._chkPATH_4_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPATH_4_0.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPATH_4_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPATH_4.SetIndex(_chkPATH_4_0, CType(0, Short))
		Me._chkPATH_4_0.Location = New System.Drawing.Point(8, 16)
		Me._chkPATH_4_0.Name = "_chkPATH_4_0"
		Me._chkPATH_4_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPATH_4_0.Size = New System.Drawing.Size(25, 25)
		Me._chkPATH_4_0.TabIndex = 29
		Me._chkPATH_4_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkPATH_4_0.UseVisualStyleBackColor = False
		Me._cmdShowPathParam_3.BackColor = System.Drawing.SystemColors.Control
		Me._cmdShowPathParam_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdShowPathParam_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdShowPathParam_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdShowPathParam.SetIndex(_cmdShowPathParam_3, CType(3, Short))
		Me._cmdShowPathParam_3.Location = New System.Drawing.Point(416, 16)
		Me._cmdShowPathParam_3.Name = "_cmdShowPathParam_3"
		Me._cmdShowPathParam_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdShowPathParam_3.Size = New System.Drawing.Size(193, 25)
		Me._cmdShowPathParam_3.TabIndex = 28
		Me._cmdShowPathParam_3.Text = "Pfadparameter anzeigen"
		Me._cmdShowPathParam_3.UseVisualStyleBackColor = False
		Me._fraGeometry_3.BackColor = System.Drawing.SystemColors.Control
		Me._fraGeometry_3.Controls.Add(Me.CmbDrainTYP4)
		Me._fraGeometry_3.Controls.Add(Me.cmbGeometryTYP4)
		Me._fraGeometry_3.Controls.Add(Me._cmdDefineElevations_3)
		Me._fraGeometry_3.Controls.Add(Me._txtDIAMETER_3)
		Me._fraGeometry_3.Controls.Add(Me._lblSectionTYP_3)
		Me._fraGeometry_3.Controls.Add(Me._lblDIAMETER_3)
		Me._fraGeometry_3.Controls.Add(Me._lblGeometryTYP_3)
		Me._fraGeometry_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraGeometry_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraGeometry.SetIndex(_fraGeometry_3, CType(3, Short))
		Me._fraGeometry_3.Location = New System.Drawing.Point(16, 165)
		Me._fraGeometry_3.Name = "_fraGeometry_3"
		Me._fraGeometry_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraGeometry_3.Size = New System.Drawing.Size(305, 132)
		Me._fraGeometry_3.TabIndex = 581
		Me._fraGeometry_3.TabStop = False
		Me._fraGeometry_3.Text = "Gerinne"
		Me.CmbDrainTYP4.DropDownWidth = 250
		Me.CmbDrainTYP4.FormattingEnabled = True
		Me.CmbDrainTYP4.Items.AddRange(New Object() {"not activated", "open channel", "partially filled and/or filled pipe/compound", "filled pipe/filled compound"})
		Me.CmbDrainTYP4.Location = New System.Drawing.Point(200, 13)
		Me.CmbDrainTYP4.Name = "CmbDrainTYP4"
		Me.CmbDrainTYP4.Size = New System.Drawing.Size(97, 24)
		Me.CmbDrainTYP4.TabIndex = 589
		Me.cmbGeometryTYP4.FormattingEnabled = True
		Me.cmbGeometryTYP4.Items.AddRange(New Object() {"round", "square", "round via spline"})
		Me.cmbGeometryTYP4.Location = New System.Drawing.Point(200, 41)
		Me.cmbGeometryTYP4.Name = "cmbGeometryTYP4"
		Me.cmbGeometryTYP4.Size = New System.Drawing.Size(97, 24)
		Me.cmbGeometryTYP4.TabIndex = 590
		Me._cmdDefineElevations_3.BackColor = System.Drawing.SystemColors.Control
		Me._cmdDefineElevations_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdDefineElevations_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdDefineElevations_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdDefineElevations.SetIndex(_cmdDefineElevations_3, CType(3, Short))
		Me._cmdDefineElevations_3.Location = New System.Drawing.Point(56, 96)
		Me._cmdDefineElevations_3.Name = "_cmdDefineElevations_3"
		Me._cmdDefineElevations_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdDefineElevations_3.Size = New System.Drawing.Size(225, 23)
		Me._cmdDefineElevations_3.TabIndex = 583
		Me._cmdDefineElevations_3.Text = "Stützstellen definieren"
		Me._cmdDefineElevations_3.UseVisualStyleBackColor = False
		Me._txtDIAMETER_3.AcceptsReturn = True
		Me._txtDIAMETER_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtDIAMETER_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtDIAMETER_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtDIAMETER_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDIAMETER.SetIndex(_txtDIAMETER_3, CType(3, Short))
		Me._txtDIAMETER_3.Location = New System.Drawing.Point(200, 72)
		Me._txtDIAMETER_3.MaxLength = 0
		Me._txtDIAMETER_3.Name = "_txtDIAMETER_3"
		Me._txtDIAMETER_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtDIAMETER_3.Size = New System.Drawing.Size(97, 23)
		Me._txtDIAMETER_3.TabIndex = 582
		Me._txtDIAMETER_3.Text = "1.000"
		Me._lblSectionTYP_3.BackColor = System.Drawing.SystemColors.Control
		Me._lblSectionTYP_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSectionTYP_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSectionTYP_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSectionTYP.SetIndex(_lblSectionTYP_3, CType(3, Short))
		Me._lblSectionTYP_3.Location = New System.Drawing.Point(8, 19)
		Me._lblSectionTYP_3.Name = "_lblSectionTYP_3"
		Me._lblSectionTYP_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSectionTYP_3.Size = New System.Drawing.Size(185, 25)
		Me._lblSectionTYP_3.TabIndex = 588
		Me._lblSectionTYP_3.Text = "Gerinnetyp"
		Me._lblSectionTYP_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblDIAMETER_3.BackColor = System.Drawing.SystemColors.Control
		Me._lblDIAMETER_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDIAMETER_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDIAMETER_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDIAMETER.SetIndex(_lblDIAMETER_3, CType(3, Short))
		Me._lblDIAMETER_3.Location = New System.Drawing.Point(8, 72)
		Me._lblDIAMETER_3.Name = "_lblDIAMETER_3"
		Me._lblDIAMETER_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDIAMETER_3.Size = New System.Drawing.Size(185, 24)
		Me._lblDIAMETER_3.TabIndex = 587
		Me._lblDIAMETER_3.Text = "Durchmesser (m)"
		Me._lblDIAMETER_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblGeometryTYP_3.BackColor = System.Drawing.SystemColors.Control
		Me._lblGeometryTYP_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblGeometryTYP_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblGeometryTYP_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblGeometryTYP.SetIndex(_lblGeometryTYP_3, CType(3, Short))
		Me._lblGeometryTYP_3.Location = New System.Drawing.Point(8, 44)
		Me._lblGeometryTYP_3.Name = "_lblGeometryTYP_3"
		Me._lblGeometryTYP_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblGeometryTYP_3.Size = New System.Drawing.Size(185, 25)
		Me._lblGeometryTYP_3.TabIndex = 586
		Me._lblGeometryTYP_3.Text = "Gerinneform"
		Me._lblGeometryTYP_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.MainMenu1.ImageScalingSize = New System.Drawing.Size(20, 20)
		Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuOptionsMain})
		Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
		Me.MainMenu1.Name = "MainMenu1"
		Me.MainMenu1.Size = New System.Drawing.Size(982, 30)
		Me.MainMenu1.TabIndex = 104
		Me.mnuOptionsMain.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuShowUnitParam})
		Me.mnuOptionsMain.Name = "mnuOptionsMain"
		Me.mnuOptionsMain.Size = New System.Drawing.Size(85, 24)
		Me.mnuOptionsMain.Text = "Optionen"
		Me.mnuShowUnitParam.Name = "mnuShowUnitParam"
		Me.mnuShowUnitParam.Size = New System.Drawing.Size(340, 26)
		Me.mnuShowUnitParam.Text = "Geräteorientierte Parameter anzeigen"
	End Sub
#End Region 
End Class
