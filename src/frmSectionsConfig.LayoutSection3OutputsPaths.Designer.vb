Partial Class frmSectionsConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart10()
		Me._chkINP_3_31.BackColor = System.Drawing.Color.Silver
		Me._chkINP_3_31.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_3_31.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_3_31.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_3.SetIndex(_chkINP_3_31, CType(31, Short))
		Me._chkINP_3_31.Location = New System.Drawing.Point(397, 40)
		Me._chkINP_3_31.Name = "_chkINP_3_31"
		Me._chkINP_3_31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_3_31.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_3_31.TabIndex = 176
		Me._chkINP_3_31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_3_31.UseVisualStyleBackColor = False
		Me.__tabIO_2_TabPage1.Controls.Add(Me._fraAOutIOSelect_2)
		Me.__tabIO_2_TabPage1.Location = New System.Drawing.Point(4, 19)
		Me.__tabIO_2_TabPage1.Name = "__tabIO_2_TabPage1"
		Me.__tabIO_2_TabPage1.Size = New System.Drawing.Size(609, 76)
		Me.__tabIO_2_TabPage1.TabIndex = 1
		Me.__tabIO_2_TabPage1.Text = "Analogausgänge"
		Me._fraAOutIOSelect_2.BackColor = System.Drawing.SystemColors.Control
		Me._fraAOutIOSelect_2.Controls.Add(Me._cmdShowAOutParam_2)
		Me._fraAOutIOSelect_2.Controls.Add(Me._chkAOUT_3_0)
		Me._fraAOutIOSelect_2.Controls.Add(Me._chkAOUT_3_1)
		Me._fraAOutIOSelect_2.Controls.Add(Me._chkAOUT_3_2)
		Me._fraAOutIOSelect_2.Controls.Add(Me._chkAOUT_3_3)
		Me._fraAOutIOSelect_2.Controls.Add(Me._chkAOUT_3_4)
		Me._fraAOutIOSelect_2.Controls.Add(Me._chkAOUT_3_5)
		Me._fraAOutIOSelect_2.Controls.Add(Me._chkAOUT_3_6)
		Me._fraAOutIOSelect_2.Controls.Add(Me._chkAOUT_3_7)
		Me._fraAOutIOSelect_2.Controls.Add(Me._chkAOUT_3_8)
		Me._fraAOutIOSelect_2.Controls.Add(Me._chkAOUT_3_9)
		Me._fraAOutIOSelect_2.Controls.Add(Me._chkAOUT_3_10)
		Me._fraAOutIOSelect_2.Controls.Add(Me._chkAOUT_3_11)
		Me._fraAOutIOSelect_2.Controls.Add(Me._chkAOUT_3_12)
		Me._fraAOutIOSelect_2.Controls.Add(Me._chkAOUT_3_13)
		Me._fraAOutIOSelect_2.Controls.Add(Me._chkAOUT_3_14)
		Me._fraAOutIOSelect_2.Controls.Add(Me._chkAOUT_3_15)
		Me._fraAOutIOSelect_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraAOutIOSelect_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraAOutIOSelect.SetIndex(_fraAOutIOSelect_2, CType(2, Short))
		Me._fraAOutIOSelect_2.Location = New System.Drawing.Point(6, 8)
		Me._fraAOutIOSelect_2.Name = "_fraAOutIOSelect_2"
		Me._fraAOutIOSelect_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraAOutIOSelect_2.Size = New System.Drawing.Size(601, 65)
		Me._fraAOutIOSelect_2.TabIndex = 280
		Me._fraAOutIOSelect_2.TabStop = False
		Me._fraAOutIOSelect_2.Text = "I/O - Analogausgangaktivierung"
		Me._cmdShowAOutParam_2.BackColor = System.Drawing.SystemColors.Control
		Me._cmdShowAOutParam_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdShowAOutParam_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdShowAOutParam_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdShowAOutParam.SetIndex(_cmdShowAOutParam_2, CType(2, Short))
		Me._cmdShowAOutParam_2.Location = New System.Drawing.Point(400, 16)
		Me._cmdShowAOutParam_2.Name = "_cmdShowAOutParam_2"
		Me._cmdShowAOutParam_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdShowAOutParam_2.Size = New System.Drawing.Size(193, 41)
		Me._cmdShowAOutParam_2.TabIndex = 297
		Me._cmdShowAOutParam_2.Text = "Analogausgangsparameter anzeigen"
		Me._cmdShowAOutParam_2.UseVisualStyleBackColor = False
		Me._chkAOUT_3_0.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkAOUT_3_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkAOUT_3_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkAOUT_3_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkAOUT_3_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkAOUT_3.SetIndex(_chkAOUT_3_0, CType(0, Short))
		Me._chkAOUT_3_0.Location = New System.Drawing.Point(8, 24)
		Me._chkAOUT_3_0.Name = "_chkAOUT_3_0"
		Me._chkAOUT_3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkAOUT_3_0.Size = New System.Drawing.Size(21, 25)
		Me._chkAOUT_3_0.TabIndex = 296
		Me._chkAOUT_3_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkAOUT_3_0.UseVisualStyleBackColor = False
		Me._chkAOUT_3_1.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkAOUT_3_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkAOUT_3_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkAOUT_3_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkAOUT_3_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkAOUT_3.SetIndex(_chkAOUT_3_1, CType(1, Short))
		Me._chkAOUT_3_1.Location = New System.Drawing.Point(32, 24)
		Me._chkAOUT_3_1.Name = "_chkAOUT_3_1"
		Me._chkAOUT_3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkAOUT_3_1.Size = New System.Drawing.Size(21, 25)
		Me._chkAOUT_3_1.TabIndex = 295
		Me._chkAOUT_3_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkAOUT_3_1.UseVisualStyleBackColor = False
		Me._chkAOUT_3_2.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkAOUT_3_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkAOUT_3_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkAOUT_3_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkAOUT_3_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkAOUT_3.SetIndex(_chkAOUT_3_2, CType(2, Short))
		Me._chkAOUT_3_2.Location = New System.Drawing.Point(56, 24)
		Me._chkAOUT_3_2.Name = "_chkAOUT_3_2"
		Me._chkAOUT_3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkAOUT_3_2.Size = New System.Drawing.Size(21, 25)
		Me._chkAOUT_3_2.TabIndex = 294
		Me._chkAOUT_3_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkAOUT_3_2.UseVisualStyleBackColor = False
		Me._chkAOUT_3_3.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkAOUT_3_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkAOUT_3_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkAOUT_3_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkAOUT_3_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkAOUT_3.SetIndex(_chkAOUT_3_3, CType(3, Short))
		Me._chkAOUT_3_3.Location = New System.Drawing.Point(80, 24)
		Me._chkAOUT_3_3.Name = "_chkAOUT_3_3"
		Me._chkAOUT_3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkAOUT_3_3.Size = New System.Drawing.Size(21, 25)
		Me._chkAOUT_3_3.TabIndex = 293
		Me._chkAOUT_3_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkAOUT_3_3.UseVisualStyleBackColor = False
		Me._chkAOUT_3_4.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkAOUT_3_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkAOUT_3_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkAOUT_3_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkAOUT_3_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkAOUT_3.SetIndex(_chkAOUT_3_4, CType(4, Short))
		Me._chkAOUT_3_4.Location = New System.Drawing.Point(104, 24)
		Me._chkAOUT_3_4.Name = "_chkAOUT_3_4"
		Me._chkAOUT_3_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkAOUT_3_4.Size = New System.Drawing.Size(21, 25)
		Me._chkAOUT_3_4.TabIndex = 292
		Me._chkAOUT_3_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkAOUT_3_4.UseVisualStyleBackColor = False
		Me._chkAOUT_3_5.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkAOUT_3_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkAOUT_3_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkAOUT_3_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkAOUT_3_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkAOUT_3.SetIndex(_chkAOUT_3_5, CType(5, Short))
		Me._chkAOUT_3_5.Location = New System.Drawing.Point(128, 24)
		Me._chkAOUT_3_5.Name = "_chkAOUT_3_5"
		Me._chkAOUT_3_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkAOUT_3_5.Size = New System.Drawing.Size(21, 25)
		Me._chkAOUT_3_5.TabIndex = 291
		Me._chkAOUT_3_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkAOUT_3_5.UseVisualStyleBackColor = False
		Me._chkAOUT_3_6.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkAOUT_3_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkAOUT_3_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkAOUT_3_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkAOUT_3_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkAOUT_3.SetIndex(_chkAOUT_3_6, CType(6, Short))
		Me._chkAOUT_3_6.Location = New System.Drawing.Point(152, 24)
		Me._chkAOUT_3_6.Name = "_chkAOUT_3_6"
		Me._chkAOUT_3_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkAOUT_3_6.Size = New System.Drawing.Size(21, 25)
		Me._chkAOUT_3_6.TabIndex = 290
		Me._chkAOUT_3_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkAOUT_3_6.UseVisualStyleBackColor = False
		Me._chkAOUT_3_7.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkAOUT_3_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkAOUT_3_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkAOUT_3_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkAOUT_3_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkAOUT_3.SetIndex(_chkAOUT_3_7, CType(7, Short))
		Me._chkAOUT_3_7.Location = New System.Drawing.Point(176, 24)
		Me._chkAOUT_3_7.Name = "_chkAOUT_3_7"
		Me._chkAOUT_3_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkAOUT_3_7.Size = New System.Drawing.Size(21, 25)
		Me._chkAOUT_3_7.TabIndex = 289
		Me._chkAOUT_3_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkAOUT_3_7.UseVisualStyleBackColor = False
		Me._chkAOUT_3_8.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkAOUT_3_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkAOUT_3_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkAOUT_3_8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkAOUT_3_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkAOUT_3.SetIndex(_chkAOUT_3_8, CType(8, Short))
		Me._chkAOUT_3_8.Location = New System.Drawing.Point(200, 24)
		Me._chkAOUT_3_8.Name = "_chkAOUT_3_8"
		Me._chkAOUT_3_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkAOUT_3_8.Size = New System.Drawing.Size(21, 25)
		Me._chkAOUT_3_8.TabIndex = 288
		Me._chkAOUT_3_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkAOUT_3_8.UseVisualStyleBackColor = False
		Me._chkAOUT_3_9.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkAOUT_3_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkAOUT_3_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkAOUT_3_9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkAOUT_3_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkAOUT_3.SetIndex(_chkAOUT_3_9, CType(9, Short))
		Me._chkAOUT_3_9.Location = New System.Drawing.Point(224, 24)
		Me._chkAOUT_3_9.Name = "_chkAOUT_3_9"
		Me._chkAOUT_3_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkAOUT_3_9.Size = New System.Drawing.Size(21, 25)
		Me._chkAOUT_3_9.TabIndex = 287
		Me._chkAOUT_3_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkAOUT_3_9.UseVisualStyleBackColor = False
		Me._chkAOUT_3_10.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkAOUT_3_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkAOUT_3_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkAOUT_3_10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkAOUT_3_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkAOUT_3.SetIndex(_chkAOUT_3_10, CType(10, Short))
		Me._chkAOUT_3_10.Location = New System.Drawing.Point(248, 24)
		Me._chkAOUT_3_10.Name = "_chkAOUT_3_10"
		Me._chkAOUT_3_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkAOUT_3_10.Size = New System.Drawing.Size(21, 25)
		Me._chkAOUT_3_10.TabIndex = 286
		Me._chkAOUT_3_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkAOUT_3_10.UseVisualStyleBackColor = False
		Me._chkAOUT_3_11.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkAOUT_3_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkAOUT_3_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkAOUT_3_11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkAOUT_3_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkAOUT_3.SetIndex(_chkAOUT_3_11, CType(11, Short))
		Me._chkAOUT_3_11.Location = New System.Drawing.Point(272, 24)
		Me._chkAOUT_3_11.Name = "_chkAOUT_3_11"
		Me._chkAOUT_3_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkAOUT_3_11.Size = New System.Drawing.Size(21, 25)
		Me._chkAOUT_3_11.TabIndex = 285
		Me._chkAOUT_3_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkAOUT_3_11.UseVisualStyleBackColor = False
		Me._chkAOUT_3_12.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkAOUT_3_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkAOUT_3_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkAOUT_3_12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkAOUT_3_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkAOUT_3.SetIndex(_chkAOUT_3_12, CType(12, Short))
		Me._chkAOUT_3_12.Location = New System.Drawing.Point(296, 24)
		Me._chkAOUT_3_12.Name = "_chkAOUT_3_12"
		Me._chkAOUT_3_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkAOUT_3_12.Size = New System.Drawing.Size(21, 25)
		Me._chkAOUT_3_12.TabIndex = 284
		Me._chkAOUT_3_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkAOUT_3_12.UseVisualStyleBackColor = False
		Me._chkAOUT_3_13.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkAOUT_3_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkAOUT_3_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkAOUT_3_13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkAOUT_3_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkAOUT_3.SetIndex(_chkAOUT_3_13, CType(13, Short))
		Me._chkAOUT_3_13.Location = New System.Drawing.Point(320, 24)
		Me._chkAOUT_3_13.Name = "_chkAOUT_3_13"
		Me._chkAOUT_3_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkAOUT_3_13.Size = New System.Drawing.Size(21, 25)
		Me._chkAOUT_3_13.TabIndex = 283
		Me._chkAOUT_3_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkAOUT_3_13.UseVisualStyleBackColor = False
		Me._chkAOUT_3_14.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkAOUT_3_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkAOUT_3_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkAOUT_3_14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkAOUT_3_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkAOUT_3.SetIndex(_chkAOUT_3_14, CType(14, Short))
		Me._chkAOUT_3_14.Location = New System.Drawing.Point(344, 24)
		Me._chkAOUT_3_14.Name = "_chkAOUT_3_14"
		Me._chkAOUT_3_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkAOUT_3_14.Size = New System.Drawing.Size(21, 25)
		Me._chkAOUT_3_14.TabIndex = 282
		Me._chkAOUT_3_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkAOUT_3_14.UseVisualStyleBackColor = False
		Me._chkAOUT_3_15.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkAOUT_3_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkAOUT_3_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkAOUT_3_15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkAOUT_3_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkAOUT_3.SetIndex(_chkAOUT_3_15, CType(15, Short))
		Me._chkAOUT_3_15.Location = New System.Drawing.Point(368, 24)
		Me._chkAOUT_3_15.Name = "_chkAOUT_3_15"
		Me._chkAOUT_3_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkAOUT_3_15.Size = New System.Drawing.Size(21, 25)
		Me._chkAOUT_3_15.TabIndex = 281
		Me._chkAOUT_3_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkAOUT_3_15.UseVisualStyleBackColor = False
		Me.__tabIO_2_TabPage2.Controls.Add(Me._fraDOutIOSelect_2)
		Me.__tabIO_2_TabPage2.Location = New System.Drawing.Point(4, 19)
		Me.__tabIO_2_TabPage2.Name = "__tabIO_2_TabPage2"
		Me.__tabIO_2_TabPage2.Size = New System.Drawing.Size(609, 76)
		Me.__tabIO_2_TabPage2.TabIndex = 2
		Me.__tabIO_2_TabPage2.Text = "Digitalausgänge"
		Me._fraDOutIOSelect_2.BackColor = System.Drawing.SystemColors.Control
		Me._fraDOutIOSelect_2.Controls.Add(Me._chkDOUT_3_15)
		Me._fraDOutIOSelect_2.Controls.Add(Me._chkDOUT_3_14)
		Me._fraDOutIOSelect_2.Controls.Add(Me._chkDOUT_3_13)
		Me._fraDOutIOSelect_2.Controls.Add(Me._chkDOUT_3_12)
		Me._fraDOutIOSelect_2.Controls.Add(Me._chkDOUT_3_11)
		Me._fraDOutIOSelect_2.Controls.Add(Me._chkDOUT_3_10)
		Me._fraDOutIOSelect_2.Controls.Add(Me._chkDOUT_3_9)
		Me._fraDOutIOSelect_2.Controls.Add(Me._chkDOUT_3_8)
		Me._fraDOutIOSelect_2.Controls.Add(Me._chkDOUT_3_7)
		Me._fraDOutIOSelect_2.Controls.Add(Me._chkDOUT_3_6)
		Me._fraDOutIOSelect_2.Controls.Add(Me._chkDOUT_3_5)
		Me._fraDOutIOSelect_2.Controls.Add(Me._chkDOUT_3_4)
		Me._fraDOutIOSelect_2.Controls.Add(Me._chkDOUT_3_3)
		Me._fraDOutIOSelect_2.Controls.Add(Me._chkDOUT_3_2)
		Me._fraDOutIOSelect_2.Controls.Add(Me._chkDOUT_3_1)
		Me._fraDOutIOSelect_2.Controls.Add(Me._chkDOUT_3_0)
		Me._fraDOutIOSelect_2.Controls.Add(Me._cmdShowDOutParam_2)
		Me._fraDOutIOSelect_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraDOutIOSelect_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraDOutIOSelect.SetIndex(_fraDOutIOSelect_2, CType(2, Short))
		Me._fraDOutIOSelect_2.Location = New System.Drawing.Point(10, 8)
		Me._fraDOutIOSelect_2.Name = "_fraDOutIOSelect_2"
		Me._fraDOutIOSelect_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraDOutIOSelect_2.Size = New System.Drawing.Size(601, 65)
		Me._fraDOutIOSelect_2.TabIndex = 352
		Me._fraDOutIOSelect_2.TabStop = False
		Me._fraDOutIOSelect_2.Text = "I/O -Digitalausgangaktivierung"
		Me._chkDOUT_3_15.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkDOUT_3_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkDOUT_3_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOUT_3_15.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
		Me._chkDOUT_3_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDOUT_3.SetIndex(_chkDOUT_3_15, CType(15, Short))
		Me._chkDOUT_3_15.Location = New System.Drawing.Point(405, 24)
		Me._chkDOUT_3_15.Name = "_chkDOUT_3_15"
		Me._chkDOUT_3_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOUT_3_15.Size = New System.Drawing.Size(25, 25)
		Me._chkDOUT_3_15.TabIndex = 369
		Me._chkDOUT_3_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkDOUT_3_15.UseVisualStyleBackColor = False
		Me._chkDOUT_3_14.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkDOUT_3_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkDOUT_3_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOUT_3_14.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
		Me._chkDOUT_3_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDOUT_3.SetIndex(_chkDOUT_3_14, CType(14, Short))
		Me._chkDOUT_3_14.Location = New System.Drawing.Point(378, 24)
		Me._chkDOUT_3_14.Name = "_chkDOUT_3_14"
		Me._chkDOUT_3_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOUT_3_14.Size = New System.Drawing.Size(25, 25)
		Me._chkDOUT_3_14.TabIndex = 368
		Me._chkDOUT_3_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkDOUT_3_14.UseVisualStyleBackColor = False
		Me._chkDOUT_3_13.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkDOUT_3_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkDOUT_3_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOUT_3_13.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
		Me._chkDOUT_3_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDOUT_3.SetIndex(_chkDOUT_3_13, CType(13, Short))
		Me._chkDOUT_3_13.Location = New System.Drawing.Point(352, 24)
		Me._chkDOUT_3_13.Name = "_chkDOUT_3_13"
		Me._chkDOUT_3_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOUT_3_13.Size = New System.Drawing.Size(25, 25)
		Me._chkDOUT_3_13.TabIndex = 367
		Me._chkDOUT_3_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkDOUT_3_13.UseVisualStyleBackColor = False
		Me._chkDOUT_3_12.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkDOUT_3_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkDOUT_3_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOUT_3_12.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
		Me._chkDOUT_3_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDOUT_3.SetIndex(_chkDOUT_3_12, CType(12, Short))
		Me._chkDOUT_3_12.Location = New System.Drawing.Point(326, 24)
		Me._chkDOUT_3_12.Name = "_chkDOUT_3_12"
		Me._chkDOUT_3_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOUT_3_12.Size = New System.Drawing.Size(25, 25)
		Me._chkDOUT_3_12.TabIndex = 366
		Me._chkDOUT_3_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkDOUT_3_12.UseVisualStyleBackColor = False
		Me._chkDOUT_3_11.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkDOUT_3_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkDOUT_3_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOUT_3_11.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
		Me._chkDOUT_3_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDOUT_3.SetIndex(_chkDOUT_3_11, CType(11, Short))
		Me._chkDOUT_3_11.Location = New System.Drawing.Point(300, 24)
		Me._chkDOUT_3_11.Name = "_chkDOUT_3_11"
		Me._chkDOUT_3_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOUT_3_11.Size = New System.Drawing.Size(25, 25)
		Me._chkDOUT_3_11.TabIndex = 365
		Me._chkDOUT_3_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkDOUT_3_11.UseVisualStyleBackColor = False
		Me._chkDOUT_3_10.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkDOUT_3_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkDOUT_3_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOUT_3_10.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
		Me._chkDOUT_3_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDOUT_3.SetIndex(_chkDOUT_3_10, CType(10, Short))
		Me._chkDOUT_3_10.Location = New System.Drawing.Point(274, 24)
		Me._chkDOUT_3_10.Name = "_chkDOUT_3_10"
		Me._chkDOUT_3_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOUT_3_10.Size = New System.Drawing.Size(25, 25)
		Me._chkDOUT_3_10.TabIndex = 364
		Me._chkDOUT_3_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkDOUT_3_10.UseVisualStyleBackColor = False
		Me._chkDOUT_3_9.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkDOUT_3_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkDOUT_3_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOUT_3_9.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
		Me._chkDOUT_3_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDOUT_3.SetIndex(_chkDOUT_3_9, CType(9, Short))
		Me._chkDOUT_3_9.Location = New System.Drawing.Point(247, 24)
		Me._chkDOUT_3_9.Name = "_chkDOUT_3_9"
		Me._chkDOUT_3_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOUT_3_9.Size = New System.Drawing.Size(25, 25)
		Me._chkDOUT_3_9.TabIndex = 363
		Me._chkDOUT_3_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkDOUT_3_9.UseVisualStyleBackColor = False
		Me._chkDOUT_3_8.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkDOUT_3_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkDOUT_3_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOUT_3_8.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
		Me._chkDOUT_3_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDOUT_3.SetIndex(_chkDOUT_3_8, CType(8, Short))
		Me._chkDOUT_3_8.Location = New System.Drawing.Point(220, 24)
		Me._chkDOUT_3_8.Name = "_chkDOUT_3_8"
		Me._chkDOUT_3_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOUT_3_8.Size = New System.Drawing.Size(25, 25)
		Me._chkDOUT_3_8.TabIndex = 362
		Me._chkDOUT_3_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkDOUT_3_8.UseVisualStyleBackColor = False
		Me._chkDOUT_3_7.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkDOUT_3_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkDOUT_3_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOUT_3_7.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
		Me._chkDOUT_3_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDOUT_3.SetIndex(_chkDOUT_3_7, CType(7, Short))
		Me._chkDOUT_3_7.Location = New System.Drawing.Point(193, 24)
		Me._chkDOUT_3_7.Name = "_chkDOUT_3_7"
		Me._chkDOUT_3_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOUT_3_7.Size = New System.Drawing.Size(25, 25)
		Me._chkDOUT_3_7.TabIndex = 361
		Me._chkDOUT_3_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkDOUT_3_7.UseVisualStyleBackColor = False
		Me._chkDOUT_3_6.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkDOUT_3_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkDOUT_3_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOUT_3_6.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
		Me._chkDOUT_3_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDOUT_3.SetIndex(_chkDOUT_3_6, CType(6, Short))
		Me._chkDOUT_3_6.Location = New System.Drawing.Point(166, 24)
		Me._chkDOUT_3_6.Name = "_chkDOUT_3_6"
		Me._chkDOUT_3_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOUT_3_6.Size = New System.Drawing.Size(25, 25)
		Me._chkDOUT_3_6.TabIndex = 360
		Me._chkDOUT_3_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkDOUT_3_6.UseVisualStyleBackColor = False
		Me._chkDOUT_3_5.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkDOUT_3_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkDOUT_3_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOUT_3_5.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
		Me._chkDOUT_3_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDOUT_3.SetIndex(_chkDOUT_3_5, CType(5, Short))
		Me._chkDOUT_3_5.Location = New System.Drawing.Point(139, 24)
		Me._chkDOUT_3_5.Name = "_chkDOUT_3_5"
		Me._chkDOUT_3_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOUT_3_5.Size = New System.Drawing.Size(25, 25)
		Me._chkDOUT_3_5.TabIndex = 359
		Me._chkDOUT_3_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkDOUT_3_5.UseVisualStyleBackColor = False
		Me._chkDOUT_3_4.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkDOUT_3_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkDOUT_3_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOUT_3_4.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
		Me._chkDOUT_3_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDOUT_3.SetIndex(_chkDOUT_3_4, CType(4, Short))
		Me._chkDOUT_3_4.Location = New System.Drawing.Point(112, 24)
		Me._chkDOUT_3_4.Name = "_chkDOUT_3_4"
		Me._chkDOUT_3_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOUT_3_4.Size = New System.Drawing.Size(25, 25)
		Me._chkDOUT_3_4.TabIndex = 358
		Me._chkDOUT_3_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkDOUT_3_4.UseVisualStyleBackColor = False
		Me._chkDOUT_3_3.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkDOUT_3_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkDOUT_3_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOUT_3_3.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
		Me._chkDOUT_3_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDOUT_3.SetIndex(_chkDOUT_3_3, CType(3, Short))
		Me._chkDOUT_3_3.Location = New System.Drawing.Point(86, 24)
		Me._chkDOUT_3_3.Name = "_chkDOUT_3_3"
		Me._chkDOUT_3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOUT_3_3.Size = New System.Drawing.Size(25, 25)
		Me._chkDOUT_3_3.TabIndex = 357
		Me._chkDOUT_3_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkDOUT_3_3.UseVisualStyleBackColor = False
		Me._chkDOUT_3_2.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkDOUT_3_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkDOUT_3_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOUT_3_2.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
		Me._chkDOUT_3_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDOUT_3.SetIndex(_chkDOUT_3_2, CType(2, Short))
		Me._chkDOUT_3_2.Location = New System.Drawing.Point(60, 24)
		Me._chkDOUT_3_2.Name = "_chkDOUT_3_2"
		Me._chkDOUT_3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOUT_3_2.Size = New System.Drawing.Size(25, 25)
		Me._chkDOUT_3_2.TabIndex = 356
		Me._chkDOUT_3_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkDOUT_3_2.UseVisualStyleBackColor = False
		Me._chkDOUT_3_1.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkDOUT_3_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkDOUT_3_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOUT_3_1.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
		Me._chkDOUT_3_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDOUT_3.SetIndex(_chkDOUT_3_1, CType(1, Short))
		Me._chkDOUT_3_1.Location = New System.Drawing.Point(34, 24)
		Me._chkDOUT_3_1.Name = "_chkDOUT_3_1"
		Me._chkDOUT_3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOUT_3_1.Size = New System.Drawing.Size(25, 25)
		Me._chkDOUT_3_1.TabIndex = 355
		Me._chkDOUT_3_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkDOUT_3_1.UseVisualStyleBackColor = False
		Me._chkDOUT_3_0.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkDOUT_3_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkDOUT_3_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOUT_3_0.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
		Me._chkDOUT_3_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDOUT_3.SetIndex(_chkDOUT_3_0, CType(0, Short))
		Me._chkDOUT_3_0.Location = New System.Drawing.Point(8, 24)
		Me._chkDOUT_3_0.Name = "_chkDOUT_3_0"
		Me._chkDOUT_3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOUT_3_0.Size = New System.Drawing.Size(25, 25)
		Me._chkDOUT_3_0.TabIndex = 354
		Me._chkDOUT_3_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkDOUT_3_0.UseVisualStyleBackColor = False
		Me._cmdShowDOutParam_2.BackColor = System.Drawing.SystemColors.Control
		Me._cmdShowDOutParam_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdShowDOutParam_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdShowDOutParam_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdShowDOutParam.SetIndex(_cmdShowDOutParam_2, CType(2, Short))
		Me._cmdShowDOutParam_2.Location = New System.Drawing.Point(436, 16)
		Me._cmdShowDOutParam_2.Name = "_cmdShowDOutParam_2"
		Me._cmdShowDOutParam_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdShowDOutParam_2.Size = New System.Drawing.Size(157, 41)
		Me._cmdShowDOutParam_2.TabIndex = 353
		Me._cmdShowDOutParam_2.Text = "Digitalausgangsparameter anzeigen"
		Me._cmdShowDOutParam_2.UseVisualStyleBackColor = False
		Me._fraPathSelect_2.BackColor = System.Drawing.SystemColors.MenuBar
		Me._fraPathSelect_2.Controls.Add(Me._chkPATH_3_15)
		Me._fraPathSelect_2.Controls.Add(Me._chkPATH_3_14)
		Me._fraPathSelect_2.Controls.Add(Me._chkPATH_3_13)
		Me._fraPathSelect_2.Controls.Add(Me._chkPATH_3_12)
		Me._fraPathSelect_2.Controls.Add(Me._chkPATH_3_11)
		Me._fraPathSelect_2.Controls.Add(Me._chkPATH_3_10)
		Me._fraPathSelect_2.Controls.Add(Me._chkPATH_3_9)
		Me._fraPathSelect_2.Controls.Add(Me._chkPATH_3_8)
		Me._fraPathSelect_2.Controls.Add(Me._chkPATH_3_7)
		Me._fraPathSelect_2.Controls.Add(Me._chkPATH_3_6)
		Me._fraPathSelect_2.Controls.Add(Me._chkPATH_3_5)
		Me._fraPathSelect_2.Controls.Add(Me._chkPATH_3_4)
		Me._fraPathSelect_2.Controls.Add(Me._chkPATH_3_3)
		Me._fraPathSelect_2.Controls.Add(Me._chkPATH_3_2)
		Me._fraPathSelect_2.Controls.Add(Me._chkPATH_3_1)
		Me._fraPathSelect_2.Controls.Add(Me._chkPATH_3_0)
		Me._fraPathSelect_2.Controls.Add(Me._cmdShowPathParam_2)
		Me._fraPathSelect_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraPathSelect_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraPathSelect.SetIndex(_fraPathSelect_2, CType(2, Short))
		Me._fraPathSelect_2.Location = New System.Drawing.Point(12, 5)
		Me._fraPathSelect_2.Name = "_fraPathSelect_2"
		Me._fraPathSelect_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraPathSelect_2.Size = New System.Drawing.Size(617, 49)
		Me._fraPathSelect_2.TabIndex = 24
		Me._fraPathSelect_2.TabStop = False
		Me._fraPathSelect_2.Text = "Pfadaktivierung"
		Me._chkPATH_3_15.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkPATH_3_15.BackColor = System.Drawing.Color.Silver
		Me._chkPATH_3_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPATH_3_15.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPATH_3_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPATH_3.SetIndex(_chkPATH_3_15, CType(15, Short))
		Me._chkPATH_3_15.Location = New System.Drawing.Point(383, 16)
		Me._chkPATH_3_15.Name = "_chkPATH_3_15"
		Me._chkPATH_3_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPATH_3_15.Size = New System.Drawing.Size(25, 25)
		Me._chkPATH_3_15.TabIndex = 60
		Me._chkPATH_3_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkPATH_3_15.UseVisualStyleBackColor = False
		Me._chkPATH_3_14.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkPATH_3_14.BackColor = System.Drawing.Color.Silver
		Me._chkPATH_3_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPATH_3_14.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPATH_3_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPATH_3.SetIndex(_chkPATH_3_14, CType(14, Short))
		Me._chkPATH_3_14.Location = New System.Drawing.Point(358, 16)
		Me._chkPATH_3_14.Name = "_chkPATH_3_14"
		Me._chkPATH_3_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPATH_3_14.Size = New System.Drawing.Size(25, 25)
		Me._chkPATH_3_14.TabIndex = 59
		Me._chkPATH_3_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkPATH_3_14.UseVisualStyleBackColor = False
		Me._chkPATH_3_13.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkPATH_3_13.BackColor = System.Drawing.Color.Silver
		Me._chkPATH_3_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPATH_3_13.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPATH_3_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPATH_3.SetIndex(_chkPATH_3_13, CType(13, Short))
		Me._chkPATH_3_13.Location = New System.Drawing.Point(333, 16)
		Me._chkPATH_3_13.Name = "_chkPATH_3_13"
		Me._chkPATH_3_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPATH_3_13.Size = New System.Drawing.Size(25, 25)
		Me._chkPATH_3_13.TabIndex = 58
		Me._chkPATH_3_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkPATH_3_13.UseVisualStyleBackColor = False
		Me._chkPATH_3_12.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkPATH_3_12.BackColor = System.Drawing.Color.Silver
		Me._chkPATH_3_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPATH_3_12.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPATH_3_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPATH_3.SetIndex(_chkPATH_3_12, CType(12, Short))
		Me._chkPATH_3_12.Location = New System.Drawing.Point(308, 16)
		Me._chkPATH_3_12.Name = "_chkPATH_3_12"
		Me._chkPATH_3_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPATH_3_12.Size = New System.Drawing.Size(25, 25)
		Me._chkPATH_3_12.TabIndex = 57
		Me._chkPATH_3_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkPATH_3_12.UseVisualStyleBackColor = False
		Me._chkPATH_3_11.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkPATH_3_11.BackColor = System.Drawing.Color.Silver
		Me._chkPATH_3_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPATH_3_11.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPATH_3_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPATH_3.SetIndex(_chkPATH_3_11, CType(11, Short))
		Me._chkPATH_3_11.Location = New System.Drawing.Point(283, 16)
		Me._chkPATH_3_11.Name = "_chkPATH_3_11"
		Me._chkPATH_3_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPATH_3_11.Size = New System.Drawing.Size(25, 25)
		Me._chkPATH_3_11.TabIndex = 56
		Me._chkPATH_3_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkPATH_3_11.UseVisualStyleBackColor = False
		Me._chkPATH_3_10.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkPATH_3_10.BackColor = System.Drawing.Color.Silver
		Me._chkPATH_3_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPATH_3_10.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPATH_3_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPATH_3.SetIndex(_chkPATH_3_10, CType(10, Short))
		Me._chkPATH_3_10.Location = New System.Drawing.Point(258, 16)
		Me._chkPATH_3_10.Name = "_chkPATH_3_10"
		Me._chkPATH_3_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPATH_3_10.Size = New System.Drawing.Size(25, 25)
		Me._chkPATH_3_10.TabIndex = 55
		Me._chkPATH_3_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkPATH_3_10.UseVisualStyleBackColor = False
		Me._chkPATH_3_9.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkPATH_3_9.BackColor = System.Drawing.Color.Silver
		Me._chkPATH_3_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPATH_3_9.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPATH_3_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPATH_3.SetIndex(_chkPATH_3_9, CType(9, Short))
		Me._chkPATH_3_9.Location = New System.Drawing.Point(233, 16)
		Me._chkPATH_3_9.Name = "_chkPATH_3_9"
		Me._chkPATH_3_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPATH_3_9.Size = New System.Drawing.Size(25, 25)
		Me._chkPATH_3_9.TabIndex = 54
		Me._chkPATH_3_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkPATH_3_9.UseVisualStyleBackColor = False
		Me._chkPATH_3_8.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkPATH_3_8.BackColor = System.Drawing.Color.Silver
		Me._chkPATH_3_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPATH_3_8.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPATH_3_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPATH_3.SetIndex(_chkPATH_3_8, CType(8, Short))
		Me._chkPATH_3_8.Location = New System.Drawing.Point(208, 16)
		Me._chkPATH_3_8.Name = "_chkPATH_3_8"
		Me._chkPATH_3_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPATH_3_8.Size = New System.Drawing.Size(25, 25)
		Me._chkPATH_3_8.TabIndex = 53
		Me._chkPATH_3_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkPATH_3_8.UseVisualStyleBackColor = False
		Me._chkPATH_3_7.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkPATH_3_7.BackColor = System.Drawing.Color.Silver
		Me._chkPATH_3_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPATH_3_7.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPATH_3_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPATH_3.SetIndex(_chkPATH_3_7, CType(7, Short))
		Me._chkPATH_3_7.Location = New System.Drawing.Point(183, 16)
		Me._chkPATH_3_7.Name = "_chkPATH_3_7"
		Me._chkPATH_3_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPATH_3_7.Size = New System.Drawing.Size(25, 25)
		Me._chkPATH_3_7.TabIndex = 52
		Me._chkPATH_3_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkPATH_3_7.UseVisualStyleBackColor = False
		Me._chkPATH_3_6.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkPATH_3_6.BackColor = System.Drawing.Color.Silver
		Me._chkPATH_3_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPATH_3_6.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPATH_3_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPATH_3.SetIndex(_chkPATH_3_6, CType(6, Short))
		Me._chkPATH_3_6.Location = New System.Drawing.Point(158, 16)
		Me._chkPATH_3_6.Name = "_chkPATH_3_6"
		Me._chkPATH_3_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPATH_3_6.Size = New System.Drawing.Size(25, 25)
		Me._chkPATH_3_6.TabIndex = 51
		Me._chkPATH_3_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkPATH_3_6.UseVisualStyleBackColor = False
		Me._chkPATH_3_5.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkPATH_3_5.BackColor = System.Drawing.Color.Silver
		Me._chkPATH_3_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPATH_3_5.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPATH_3_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPATH_3.SetIndex(_chkPATH_3_5, CType(5, Short))
		Me._chkPATH_3_5.Location = New System.Drawing.Point(133, 16)
		Me._chkPATH_3_5.Name = "_chkPATH_3_5"
		Me._chkPATH_3_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPATH_3_5.Size = New System.Drawing.Size(25, 25)
		Me._chkPATH_3_5.TabIndex = 50
		Me._chkPATH_3_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkPATH_3_5.UseVisualStyleBackColor = False
		Me._chkPATH_3_4.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkPATH_3_4.BackColor = System.Drawing.Color.Silver
		Me._chkPATH_3_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPATH_3_4.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPATH_3_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPATH_3.SetIndex(_chkPATH_3_4, CType(4, Short))
		Me._chkPATH_3_4.Location = New System.Drawing.Point(108, 16)
		Me._chkPATH_3_4.Name = "_chkPATH_3_4"
		Me._chkPATH_3_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPATH_3_4.Size = New System.Drawing.Size(25, 25)
		Me._chkPATH_3_4.TabIndex = 49
		Me._chkPATH_3_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkPATH_3_4.UseVisualStyleBackColor = False
		Me._chkPATH_3_3.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkPATH_3_3.BackColor = System.Drawing.Color.Silver
		Me._chkPATH_3_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPATH_3_3.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPATH_3_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPATH_3.SetIndex(_chkPATH_3_3, CType(3, Short))
		Me._chkPATH_3_3.Location = New System.Drawing.Point(83, 16)
		Me._chkPATH_3_3.Name = "_chkPATH_3_3"
		Me._chkPATH_3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPATH_3_3.Size = New System.Drawing.Size(25, 25)
		Me._chkPATH_3_3.TabIndex = 48
		Me._chkPATH_3_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkPATH_3_3.UseVisualStyleBackColor = False
		Me._chkPATH_3_2.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkPATH_3_2.BackColor = System.Drawing.Color.Silver
		Me._chkPATH_3_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPATH_3_2.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPATH_3_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPATH_3.SetIndex(_chkPATH_3_2, CType(2, Short))
		Me._chkPATH_3_2.Location = New System.Drawing.Point(58, 16)
		Me._chkPATH_3_2.Name = "_chkPATH_3_2"
		Me._chkPATH_3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPATH_3_2.Size = New System.Drawing.Size(25, 25)
		Me._chkPATH_3_2.TabIndex = 47
		Me._chkPATH_3_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkPATH_3_2.UseVisualStyleBackColor = False
		Me._chkPATH_3_1.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkPATH_3_1.BackColor = System.Drawing.Color.Silver
		Me._chkPATH_3_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPATH_3_1.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPATH_3_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPATH_3.SetIndex(_chkPATH_3_1, CType(1, Short))
		Me._chkPATH_3_1.Location = New System.Drawing.Point(33, 16)
		Me._chkPATH_3_1.Name = "_chkPATH_3_1"
		Me._chkPATH_3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPATH_3_1.Size = New System.Drawing.Size(25, 25)
		Me._chkPATH_3_1.TabIndex = 46
		Me._chkPATH_3_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkPATH_3_1.UseVisualStyleBackColor = False
		Me._chkPATH_3_0.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkPATH_3_0.BackColor = System.Drawing.Color.Silver
		Me._chkPATH_3_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPATH_3_0.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPATH_3_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPATH_3.SetIndex(_chkPATH_3_0, CType(0, Short))
	End Sub
#End Region
End Class
