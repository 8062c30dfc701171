Partial Class frmSectionsConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart7()
		Me._chkINP_2_24.Location = New System.Drawing.Point(215, 40)
		Me._chkINP_2_24.Name = "_chkINP_2_24"
		Me._chkINP_2_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_2_24.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_2_24.TabIndex = 148
		Me._chkINP_2_24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_2_24.UseVisualStyleBackColor = False
		Me._chkINP_2_25.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_2_25.BackColor = System.Drawing.Color.Silver
		Me._chkINP_2_25.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_2_25.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_2_25.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_2.SetIndex(Me._chkINP_2_25, CType(25, Short))
		Me._chkINP_2_25.Location = New System.Drawing.Point(241, 40)
		Me._chkINP_2_25.Name = "_chkINP_2_25"
		Me._chkINP_2_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_2_25.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_2_25.TabIndex = 147
		Me._chkINP_2_25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_2_25.UseVisualStyleBackColor = False
		Me._chkINP_2_26.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_2_26.BackColor = System.Drawing.Color.Silver
		Me._chkINP_2_26.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_2_26.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_2_26.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_2.SetIndex(Me._chkINP_2_26, CType(26, Short))
		Me._chkINP_2_26.Location = New System.Drawing.Point(267, 40)
		Me._chkINP_2_26.Name = "_chkINP_2_26"
		Me._chkINP_2_26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_2_26.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_2_26.TabIndex = 146
		Me._chkINP_2_26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_2_26.UseVisualStyleBackColor = False
		Me._chkINP_2_27.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_2_27.BackColor = System.Drawing.Color.Silver
		Me._chkINP_2_27.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_2_27.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_2_27.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_2.SetIndex(Me._chkINP_2_27, CType(27, Short))
		Me._chkINP_2_27.Location = New System.Drawing.Point(293, 40)
		Me._chkINP_2_27.Name = "_chkINP_2_27"
		Me._chkINP_2_27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_2_27.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_2_27.TabIndex = 145
		Me._chkINP_2_27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_2_27.UseVisualStyleBackColor = False
		Me._chkINP_2_28.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_2_28.BackColor = System.Drawing.Color.Silver
		Me._chkINP_2_28.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_2_28.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_2_28.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_2.SetIndex(Me._chkINP_2_28, CType(28, Short))
		Me._chkINP_2_28.Location = New System.Drawing.Point(319, 40)
		Me._chkINP_2_28.Name = "_chkINP_2_28"
		Me._chkINP_2_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_2_28.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_2_28.TabIndex = 144
		Me._chkINP_2_28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_2_28.UseVisualStyleBackColor = False
		Me._chkINP_2_29.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_2_29.BackColor = System.Drawing.Color.Silver
		Me._chkINP_2_29.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_2_29.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_2_29.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_2.SetIndex(Me._chkINP_2_29, CType(29, Short))
		Me._chkINP_2_29.Location = New System.Drawing.Point(345, 40)
		Me._chkINP_2_29.Name = "_chkINP_2_29"
		Me._chkINP_2_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_2_29.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_2_29.TabIndex = 143
		Me._chkINP_2_29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_2_29.UseVisualStyleBackColor = False
		Me._chkINP_2_30.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_2_30.BackColor = System.Drawing.Color.Silver
		Me._chkINP_2_30.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_2_30.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_2_30.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_2.SetIndex(Me._chkINP_2_30, CType(30, Short))
		Me._chkINP_2_30.Location = New System.Drawing.Point(371, 40)
		Me._chkINP_2_30.Name = "_chkINP_2_30"
		Me._chkINP_2_30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_2_30.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_2_30.TabIndex = 142
		Me._chkINP_2_30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_2_30.UseVisualStyleBackColor = False
		Me._chkINP_2_31.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_2_31.BackColor = System.Drawing.Color.Silver
		Me._chkINP_2_31.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_2_31.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_2_31.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_2.SetIndex(Me._chkINP_2_31, CType(31, Short))
		Me._chkINP_2_31.Location = New System.Drawing.Point(397, 40)
		Me._chkINP_2_31.Name = "_chkINP_2_31"
		Me._chkINP_2_31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_2_31.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_2_31.TabIndex = 141
		Me._chkINP_2_31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_2_31.UseVisualStyleBackColor = False
		Me.__tabIO_1_TabPage1.Controls.Add(Me._fraAOutIOSelect_1)
		Me.__tabIO_1_TabPage1.Location = New System.Drawing.Point(4, 19)
		Me.__tabIO_1_TabPage1.Name = "__tabIO_1_TabPage1"
		Me.__tabIO_1_TabPage1.Size = New System.Drawing.Size(399, 86)
		Me.__tabIO_1_TabPage1.TabIndex = 1
		Me.__tabIO_1_TabPage1.Text = "Analogausgänge"
		Me._fraAOutIOSelect_1.BackColor = System.Drawing.SystemColors.Control
		Me._fraAOutIOSelect_1.Controls.Add(Me._chkAOUT_2_15)
		Me._fraAOutIOSelect_1.Controls.Add(Me._chkAOUT_2_14)
		Me._fraAOutIOSelect_1.Controls.Add(Me._chkAOUT_2_13)
		Me._fraAOutIOSelect_1.Controls.Add(Me._chkAOUT_2_12)
		Me._fraAOutIOSelect_1.Controls.Add(Me._chkAOUT_2_11)
		Me._fraAOutIOSelect_1.Controls.Add(Me._chkAOUT_2_10)
		Me._fraAOutIOSelect_1.Controls.Add(Me._chkAOUT_2_9)
		Me._fraAOutIOSelect_1.Controls.Add(Me._chkAOUT_2_8)
		Me._fraAOutIOSelect_1.Controls.Add(Me._chkAOUT_2_7)
		Me._fraAOutIOSelect_1.Controls.Add(Me._chkAOUT_2_6)
		Me._fraAOutIOSelect_1.Controls.Add(Me._chkAOUT_2_5)
		Me._fraAOutIOSelect_1.Controls.Add(Me._chkAOUT_2_4)
		Me._fraAOutIOSelect_1.Controls.Add(Me._chkAOUT_2_3)
		Me._fraAOutIOSelect_1.Controls.Add(Me._chkAOUT_2_2)
		Me._fraAOutIOSelect_1.Controls.Add(Me._chkAOUT_2_1)
		Me._fraAOutIOSelect_1.Controls.Add(Me._chkAOUT_2_0)
		Me._fraAOutIOSelect_1.Controls.Add(Me._cmdShowAOutParam_1)
		Me._fraAOutIOSelect_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraAOutIOSelect_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraAOutIOSelect.SetIndex(Me._fraAOutIOSelect_1, CType(1, Short))
		Me._fraAOutIOSelect_1.Location = New System.Drawing.Point(8, 11)
		Me._fraAOutIOSelect_1.Name = "_fraAOutIOSelect_1"
		Me._fraAOutIOSelect_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraAOutIOSelect_1.Size = New System.Drawing.Size(381, 65)
		Me._fraAOutIOSelect_1.TabIndex = 262
		Me._fraAOutIOSelect_1.TabStop = False
		Me._fraAOutIOSelect_1.Text = "I/O - Analogausgangaktivierung"
		Me._chkAOUT_2_15.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkAOUT_2_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkAOUT_2_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkAOUT_2_15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkAOUT_2_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkAOUT_2.SetIndex(Me._chkAOUT_2_15, CType(15, Short))
		Me._chkAOUT_2_15.Location = New System.Drawing.Point(368, 24)
		Me._chkAOUT_2_15.Name = "_chkAOUT_2_15"
		Me._chkAOUT_2_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkAOUT_2_15.Size = New System.Drawing.Size(21, 25)
		Me._chkAOUT_2_15.TabIndex = 279
		Me._chkAOUT_2_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkAOUT_2_15.UseVisualStyleBackColor = False
		Me._chkAOUT_2_14.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkAOUT_2_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkAOUT_2_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkAOUT_2_14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkAOUT_2_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkAOUT_2.SetIndex(Me._chkAOUT_2_14, CType(14, Short))
		Me._chkAOUT_2_14.Location = New System.Drawing.Point(344, 24)
		Me._chkAOUT_2_14.Name = "_chkAOUT_2_14"
		Me._chkAOUT_2_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkAOUT_2_14.Size = New System.Drawing.Size(21, 25)
		Me._chkAOUT_2_14.TabIndex = 278
		Me._chkAOUT_2_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkAOUT_2_14.UseVisualStyleBackColor = False
		Me._chkAOUT_2_13.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkAOUT_2_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkAOUT_2_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkAOUT_2_13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkAOUT_2_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkAOUT_2.SetIndex(Me._chkAOUT_2_13, CType(13, Short))
		Me._chkAOUT_2_13.Location = New System.Drawing.Point(320, 24)
		Me._chkAOUT_2_13.Name = "_chkAOUT_2_13"
		Me._chkAOUT_2_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkAOUT_2_13.Size = New System.Drawing.Size(21, 25)
		Me._chkAOUT_2_13.TabIndex = 277
		Me._chkAOUT_2_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkAOUT_2_13.UseVisualStyleBackColor = False
		Me._chkAOUT_2_12.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkAOUT_2_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkAOUT_2_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkAOUT_2_12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkAOUT_2_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkAOUT_2.SetIndex(Me._chkAOUT_2_12, CType(12, Short))
		Me._chkAOUT_2_12.Location = New System.Drawing.Point(296, 24)
		Me._chkAOUT_2_12.Name = "_chkAOUT_2_12"
		Me._chkAOUT_2_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkAOUT_2_12.Size = New System.Drawing.Size(21, 25)
		Me._chkAOUT_2_12.TabIndex = 276
		Me._chkAOUT_2_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkAOUT_2_12.UseVisualStyleBackColor = False
		Me._chkAOUT_2_11.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkAOUT_2_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkAOUT_2_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkAOUT_2_11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkAOUT_2_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkAOUT_2.SetIndex(Me._chkAOUT_2_11, CType(11, Short))
		Me._chkAOUT_2_11.Location = New System.Drawing.Point(272, 24)
		Me._chkAOUT_2_11.Name = "_chkAOUT_2_11"
		Me._chkAOUT_2_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkAOUT_2_11.Size = New System.Drawing.Size(21, 25)
		Me._chkAOUT_2_11.TabIndex = 275
		Me._chkAOUT_2_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkAOUT_2_11.UseVisualStyleBackColor = False
		Me._chkAOUT_2_10.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkAOUT_2_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkAOUT_2_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkAOUT_2_10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkAOUT_2_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkAOUT_2.SetIndex(Me._chkAOUT_2_10, CType(10, Short))
		Me._chkAOUT_2_10.Location = New System.Drawing.Point(248, 24)
		Me._chkAOUT_2_10.Name = "_chkAOUT_2_10"
		Me._chkAOUT_2_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkAOUT_2_10.Size = New System.Drawing.Size(21, 25)
		Me._chkAOUT_2_10.TabIndex = 274
		Me._chkAOUT_2_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkAOUT_2_10.UseVisualStyleBackColor = False
		Me._chkAOUT_2_9.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkAOUT_2_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkAOUT_2_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkAOUT_2_9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkAOUT_2_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkAOUT_2.SetIndex(Me._chkAOUT_2_9, CType(9, Short))
		Me._chkAOUT_2_9.Location = New System.Drawing.Point(224, 24)
		Me._chkAOUT_2_9.Name = "_chkAOUT_2_9"
		Me._chkAOUT_2_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkAOUT_2_9.Size = New System.Drawing.Size(21, 25)
		Me._chkAOUT_2_9.TabIndex = 273
		Me._chkAOUT_2_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkAOUT_2_9.UseVisualStyleBackColor = False
		Me._chkAOUT_2_8.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkAOUT_2_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkAOUT_2_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkAOUT_2_8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkAOUT_2_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkAOUT_2.SetIndex(Me._chkAOUT_2_8, CType(8, Short))
		Me._chkAOUT_2_8.Location = New System.Drawing.Point(200, 24)
		Me._chkAOUT_2_8.Name = "_chkAOUT_2_8"
		Me._chkAOUT_2_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkAOUT_2_8.Size = New System.Drawing.Size(21, 25)
		Me._chkAOUT_2_8.TabIndex = 272
		Me._chkAOUT_2_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkAOUT_2_8.UseVisualStyleBackColor = False
		Me._chkAOUT_2_7.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkAOUT_2_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkAOUT_2_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkAOUT_2_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkAOUT_2_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkAOUT_2.SetIndex(Me._chkAOUT_2_7, CType(7, Short))
		Me._chkAOUT_2_7.Location = New System.Drawing.Point(176, 24)
		Me._chkAOUT_2_7.Name = "_chkAOUT_2_7"
		Me._chkAOUT_2_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkAOUT_2_7.Size = New System.Drawing.Size(21, 25)
		Me._chkAOUT_2_7.TabIndex = 271
		Me._chkAOUT_2_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkAOUT_2_7.UseVisualStyleBackColor = False
		Me._chkAOUT_2_6.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkAOUT_2_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkAOUT_2_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkAOUT_2_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkAOUT_2_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkAOUT_2.SetIndex(Me._chkAOUT_2_6, CType(6, Short))
		Me._chkAOUT_2_6.Location = New System.Drawing.Point(152, 24)
		Me._chkAOUT_2_6.Name = "_chkAOUT_2_6"
		Me._chkAOUT_2_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkAOUT_2_6.Size = New System.Drawing.Size(21, 25)
		Me._chkAOUT_2_6.TabIndex = 270
		Me._chkAOUT_2_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkAOUT_2_6.UseVisualStyleBackColor = False
		Me._chkAOUT_2_5.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkAOUT_2_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkAOUT_2_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkAOUT_2_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkAOUT_2_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkAOUT_2.SetIndex(Me._chkAOUT_2_5, CType(5, Short))
		Me._chkAOUT_2_5.Location = New System.Drawing.Point(128, 24)
		Me._chkAOUT_2_5.Name = "_chkAOUT_2_5"
		Me._chkAOUT_2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkAOUT_2_5.Size = New System.Drawing.Size(21, 25)
		Me._chkAOUT_2_5.TabIndex = 269
		Me._chkAOUT_2_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkAOUT_2_5.UseVisualStyleBackColor = False
		Me._chkAOUT_2_4.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkAOUT_2_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkAOUT_2_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkAOUT_2_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkAOUT_2_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkAOUT_2.SetIndex(Me._chkAOUT_2_4, CType(4, Short))
		Me._chkAOUT_2_4.Location = New System.Drawing.Point(104, 24)
		Me._chkAOUT_2_4.Name = "_chkAOUT_2_4"
		Me._chkAOUT_2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkAOUT_2_4.Size = New System.Drawing.Size(21, 25)
		Me._chkAOUT_2_4.TabIndex = 268
		Me._chkAOUT_2_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkAOUT_2_4.UseVisualStyleBackColor = False
		Me._chkAOUT_2_3.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkAOUT_2_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkAOUT_2_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkAOUT_2_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkAOUT_2_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkAOUT_2.SetIndex(Me._chkAOUT_2_3, CType(3, Short))
		Me._chkAOUT_2_3.Location = New System.Drawing.Point(80, 24)
		Me._chkAOUT_2_3.Name = "_chkAOUT_2_3"
		Me._chkAOUT_2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkAOUT_2_3.Size = New System.Drawing.Size(21, 25)
		Me._chkAOUT_2_3.TabIndex = 267
		Me._chkAOUT_2_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkAOUT_2_3.UseVisualStyleBackColor = False
		Me._chkAOUT_2_2.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkAOUT_2_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkAOUT_2_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkAOUT_2_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkAOUT_2_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkAOUT_2.SetIndex(Me._chkAOUT_2_2, CType(2, Short))
		Me._chkAOUT_2_2.Location = New System.Drawing.Point(56, 24)
		Me._chkAOUT_2_2.Name = "_chkAOUT_2_2"
		Me._chkAOUT_2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkAOUT_2_2.Size = New System.Drawing.Size(21, 25)
		Me._chkAOUT_2_2.TabIndex = 266
		Me._chkAOUT_2_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkAOUT_2_2.UseVisualStyleBackColor = False
		Me._chkAOUT_2_1.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkAOUT_2_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkAOUT_2_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkAOUT_2_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkAOUT_2_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkAOUT_2.SetIndex(Me._chkAOUT_2_1, CType(1, Short))
		Me._chkAOUT_2_1.Location = New System.Drawing.Point(32, 24)
		Me._chkAOUT_2_1.Name = "_chkAOUT_2_1"
		Me._chkAOUT_2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkAOUT_2_1.Size = New System.Drawing.Size(21, 25)
		Me._chkAOUT_2_1.TabIndex = 265
		Me._chkAOUT_2_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkAOUT_2_1.UseVisualStyleBackColor = False
		Me._chkAOUT_2_0.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkAOUT_2_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkAOUT_2_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkAOUT_2_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkAOUT_2_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkAOUT_2.SetIndex(Me._chkAOUT_2_0, CType(0, Short))
		Me._chkAOUT_2_0.Location = New System.Drawing.Point(8, 24)
		Me._chkAOUT_2_0.Name = "_chkAOUT_2_0"
		Me._chkAOUT_2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkAOUT_2_0.Size = New System.Drawing.Size(21, 25)
		Me._chkAOUT_2_0.TabIndex = 264
		Me._chkAOUT_2_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkAOUT_2_0.UseVisualStyleBackColor = False
		Me._cmdShowAOutParam_1.BackColor = System.Drawing.SystemColors.Control
		Me._cmdShowAOutParam_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdShowAOutParam_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdShowAOutParam_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdShowAOutParam.SetIndex(Me._cmdShowAOutParam_1, CType(1, Short))
		Me._cmdShowAOutParam_1.Location = New System.Drawing.Point(180, 16)
		Me._cmdShowAOutParam_1.Name = "_cmdShowAOutParam_1"
		Me._cmdShowAOutParam_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdShowAOutParam_1.Size = New System.Drawing.Size(193, 41)
		Me._cmdShowAOutParam_1.TabIndex = 263
		Me._cmdShowAOutParam_1.Text = "Analogausgangsparameter anzeigen"
		Me._cmdShowAOutParam_1.UseVisualStyleBackColor = False
		Me.__tabIO_1_TabPage2.Controls.Add(Me._fraDOutIOSelect_1)
		Me.__tabIO_1_TabPage2.Location = New System.Drawing.Point(4, 19)
		Me.__tabIO_1_TabPage2.Name = "__tabIO_1_TabPage2"
		Me.__tabIO_1_TabPage2.Size = New System.Drawing.Size(399, 86)
		Me.__tabIO_1_TabPage2.TabIndex = 2
		Me.__tabIO_1_TabPage2.Text = "Digitalausgänge"
		Me._fraDOutIOSelect_1.BackColor = System.Drawing.SystemColors.Control
		Me._fraDOutIOSelect_1.Controls.Add(Me._cmdShowDOutParam_1)
		Me._fraDOutIOSelect_1.Controls.Add(Me._chkDOUT_2_0)
		Me._fraDOutIOSelect_1.Controls.Add(Me._chkDOUT_2_1)
		Me._fraDOutIOSelect_1.Controls.Add(Me._chkDOUT_2_2)
		Me._fraDOutIOSelect_1.Controls.Add(Me._chkDOUT_2_3)
		Me._fraDOutIOSelect_1.Controls.Add(Me._chkDOUT_2_4)
		Me._fraDOutIOSelect_1.Controls.Add(Me._chkDOUT_2_5)
		Me._fraDOutIOSelect_1.Controls.Add(Me._chkDOUT_2_6)
		Me._fraDOutIOSelect_1.Controls.Add(Me._chkDOUT_2_7)
		Me._fraDOutIOSelect_1.Controls.Add(Me._chkDOUT_2_8)
		Me._fraDOutIOSelect_1.Controls.Add(Me._chkDOUT_2_9)
		Me._fraDOutIOSelect_1.Controls.Add(Me._chkDOUT_2_10)
		Me._fraDOutIOSelect_1.Controls.Add(Me._chkDOUT_2_11)
		Me._fraDOutIOSelect_1.Controls.Add(Me._chkDOUT_2_12)
		Me._fraDOutIOSelect_1.Controls.Add(Me._chkDOUT_2_13)
		Me._fraDOutIOSelect_1.Controls.Add(Me._chkDOUT_2_14)
		Me._fraDOutIOSelect_1.Controls.Add(Me._chkDOUT_2_15)
		Me._fraDOutIOSelect_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraDOutIOSelect_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraDOutIOSelect.SetIndex(Me._fraDOutIOSelect_1, CType(1, Short))
		Me._fraDOutIOSelect_1.Location = New System.Drawing.Point(8, 11)
		Me._fraDOutIOSelect_1.Name = "_fraDOutIOSelect_1"
		Me._fraDOutIOSelect_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraDOutIOSelect_1.Size = New System.Drawing.Size(381, 65)
		Me._fraDOutIOSelect_1.TabIndex = 334
		Me._fraDOutIOSelect_1.TabStop = False
		Me._fraDOutIOSelect_1.Text = "I/O -Digitalausgangaktivierung"
		Me._cmdShowDOutParam_1.BackColor = System.Drawing.SystemColors.Control
		Me._cmdShowDOutParam_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdShowDOutParam_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdShowDOutParam_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdShowDOutParam.SetIndex(Me._cmdShowDOutParam_1, CType(1, Short))
		Me._cmdShowDOutParam_1.Location = New System.Drawing.Point(180, 16)
		Me._cmdShowDOutParam_1.Name = "_cmdShowDOutParam_1"
		Me._cmdShowDOutParam_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdShowDOutParam_1.Size = New System.Drawing.Size(155, 41)
		Me._cmdShowDOutParam_1.TabIndex = 351
		Me._cmdShowDOutParam_1.Text = "Digitalausgangsparameter anzeigen"
		Me._cmdShowDOutParam_1.UseVisualStyleBackColor = False
		Me._chkDOUT_2_0.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkDOUT_2_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkDOUT_2_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOUT_2_0.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
		Me._chkDOUT_2_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDOUT_2.SetIndex(Me._chkDOUT_2_0, CType(0, Short))
		Me._chkDOUT_2_0.Location = New System.Drawing.Point(8, 24)
		Me._chkDOUT_2_0.Name = "_chkDOUT_2_0"
		Me._chkDOUT_2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOUT_2_0.Size = New System.Drawing.Size(25, 25)
		Me._chkDOUT_2_0.TabIndex = 350
		Me._chkDOUT_2_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkDOUT_2_0.UseVisualStyleBackColor = False
		Me._chkDOUT_2_1.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkDOUT_2_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkDOUT_2_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOUT_2_1.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
		Me._chkDOUT_2_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDOUT_2.SetIndex(Me._chkDOUT_2_1, CType(1, Short))
		Me._chkDOUT_2_1.Location = New System.Drawing.Point(34, 24)
		Me._chkDOUT_2_1.Name = "_chkDOUT_2_1"
		Me._chkDOUT_2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOUT_2_1.Size = New System.Drawing.Size(25, 25)
		Me._chkDOUT_2_1.TabIndex = 349
		Me._chkDOUT_2_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkDOUT_2_1.UseVisualStyleBackColor = False
		Me._chkDOUT_2_2.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkDOUT_2_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkDOUT_2_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOUT_2_2.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
		Me._chkDOUT_2_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDOUT_2.SetIndex(Me._chkDOUT_2_2, CType(2, Short))
		Me._chkDOUT_2_2.Location = New System.Drawing.Point(60, 24)
		Me._chkDOUT_2_2.Name = "_chkDOUT_2_2"
		Me._chkDOUT_2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOUT_2_2.Size = New System.Drawing.Size(25, 25)
		Me._chkDOUT_2_2.TabIndex = 348
		Me._chkDOUT_2_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkDOUT_2_2.UseVisualStyleBackColor = False
		Me._chkDOUT_2_3.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkDOUT_2_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkDOUT_2_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOUT_2_3.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
		Me._chkDOUT_2_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDOUT_2.SetIndex(Me._chkDOUT_2_3, CType(3, Short))
		Me._chkDOUT_2_3.Location = New System.Drawing.Point(86, 24)
		Me._chkDOUT_2_3.Name = "_chkDOUT_2_3"
		Me._chkDOUT_2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOUT_2_3.Size = New System.Drawing.Size(25, 25)
		Me._chkDOUT_2_3.TabIndex = 347
		Me._chkDOUT_2_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkDOUT_2_3.UseVisualStyleBackColor = False
		Me._chkDOUT_2_4.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkDOUT_2_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkDOUT_2_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOUT_2_4.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
		Me._chkDOUT_2_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDOUT_2.SetIndex(Me._chkDOUT_2_4, CType(4, Short))
		Me._chkDOUT_2_4.Location = New System.Drawing.Point(112, 24)
		Me._chkDOUT_2_4.Name = "_chkDOUT_2_4"
		Me._chkDOUT_2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOUT_2_4.Size = New System.Drawing.Size(25, 25)
		Me._chkDOUT_2_4.TabIndex = 346
		Me._chkDOUT_2_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkDOUT_2_4.UseVisualStyleBackColor = False
		Me._chkDOUT_2_5.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkDOUT_2_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkDOUT_2_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOUT_2_5.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
		Me._chkDOUT_2_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDOUT_2.SetIndex(Me._chkDOUT_2_5, CType(5, Short))
		Me._chkDOUT_2_5.Location = New System.Drawing.Point(138, 24)
		Me._chkDOUT_2_5.Name = "_chkDOUT_2_5"
		Me._chkDOUT_2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOUT_2_5.Size = New System.Drawing.Size(25, 25)
		Me._chkDOUT_2_5.TabIndex = 345
		Me._chkDOUT_2_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkDOUT_2_5.UseVisualStyleBackColor = False
		Me._chkDOUT_2_6.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkDOUT_2_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkDOUT_2_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOUT_2_6.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
		Me._chkDOUT_2_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDOUT_2.SetIndex(Me._chkDOUT_2_6, CType(6, Short))
		Me._chkDOUT_2_6.Location = New System.Drawing.Point(165, 24)
		Me._chkDOUT_2_6.Name = "_chkDOUT_2_6"
		Me._chkDOUT_2_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOUT_2_6.Size = New System.Drawing.Size(25, 25)
		Me._chkDOUT_2_6.TabIndex = 344
		Me._chkDOUT_2_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkDOUT_2_6.UseVisualStyleBackColor = False
		Me._chkDOUT_2_7.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkDOUT_2_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkDOUT_2_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOUT_2_7.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
		Me._chkDOUT_2_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDOUT_2.SetIndex(Me._chkDOUT_2_7, CType(7, Short))
		Me._chkDOUT_2_7.Location = New System.Drawing.Point(192, 24)
		Me._chkDOUT_2_7.Name = "_chkDOUT_2_7"
		Me._chkDOUT_2_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOUT_2_7.Size = New System.Drawing.Size(25, 25)
		Me._chkDOUT_2_7.TabIndex = 343
		Me._chkDOUT_2_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkDOUT_2_7.UseVisualStyleBackColor = False
		Me._chkDOUT_2_8.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkDOUT_2_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkDOUT_2_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOUT_2_8.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
		Me._chkDOUT_2_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDOUT_2.SetIndex(Me._chkDOUT_2_8, CType(8, Short))
		Me._chkDOUT_2_8.Location = New System.Drawing.Point(218, 24)
		Me._chkDOUT_2_8.Name = "_chkDOUT_2_8"
		Me._chkDOUT_2_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOUT_2_8.Size = New System.Drawing.Size(25, 25)
		Me._chkDOUT_2_8.TabIndex = 342
		Me._chkDOUT_2_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkDOUT_2_8.UseVisualStyleBackColor = False
		Me._chkDOUT_2_9.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkDOUT_2_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkDOUT_2_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOUT_2_9.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
		Me._chkDOUT_2_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDOUT_2.SetIndex(Me._chkDOUT_2_9, CType(9, Short))
		Me._chkDOUT_2_9.Location = New System.Drawing.Point(246, 24)
		Me._chkDOUT_2_9.Name = "_chkDOUT_2_9"
		Me._chkDOUT_2_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOUT_2_9.Size = New System.Drawing.Size(25, 25)
		Me._chkDOUT_2_9.TabIndex = 341
		Me._chkDOUT_2_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkDOUT_2_9.UseVisualStyleBackColor = False
		Me._chkDOUT_2_10.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkDOUT_2_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkDOUT_2_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOUT_2_10.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
		Me._chkDOUT_2_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDOUT_2.SetIndex(Me._chkDOUT_2_10, CType(10, Short))
		Me._chkDOUT_2_10.Location = New System.Drawing.Point(273, 24)
		Me._chkDOUT_2_10.Name = "_chkDOUT_2_10"
		Me._chkDOUT_2_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOUT_2_10.Size = New System.Drawing.Size(25, 25)
		Me._chkDOUT_2_10.TabIndex = 340
		Me._chkDOUT_2_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkDOUT_2_10.UseVisualStyleBackColor = False
		Me._chkDOUT_2_11.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkDOUT_2_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkDOUT_2_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOUT_2_11.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
		Me._chkDOUT_2_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDOUT_2.SetIndex(Me._chkDOUT_2_11, CType(11, Short))
		Me._chkDOUT_2_11.Location = New System.Drawing.Point(299, 24)
		Me._chkDOUT_2_11.Name = "_chkDOUT_2_11"
		Me._chkDOUT_2_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOUT_2_11.Size = New System.Drawing.Size(25, 25)
		Me._chkDOUT_2_11.TabIndex = 339
		Me._chkDOUT_2_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkDOUT_2_11.UseVisualStyleBackColor = False
		Me._chkDOUT_2_12.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkDOUT_2_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkDOUT_2_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOUT_2_12.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
		Me._chkDOUT_2_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDOUT_2.SetIndex(Me._chkDOUT_2_12, CType(12, Short))
		Me._chkDOUT_2_12.Location = New System.Drawing.Point(325, 24)
		Me._chkDOUT_2_12.Name = "_chkDOUT_2_12"
		Me._chkDOUT_2_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOUT_2_12.Size = New System.Drawing.Size(25, 25)
		Me._chkDOUT_2_12.TabIndex = 338
		Me._chkDOUT_2_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkDOUT_2_12.UseVisualStyleBackColor = False
		Me._chkDOUT_2_13.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkDOUT_2_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkDOUT_2_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOUT_2_13.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
		Me._chkDOUT_2_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDOUT_2.SetIndex(Me._chkDOUT_2_13, CType(13, Short))
		Me._chkDOUT_2_13.Location = New System.Drawing.Point(350, 24)
		Me._chkDOUT_2_13.Name = "_chkDOUT_2_13"
		Me._chkDOUT_2_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOUT_2_13.Size = New System.Drawing.Size(25, 25)
		Me._chkDOUT_2_13.TabIndex = 337
		Me._chkDOUT_2_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkDOUT_2_13.UseVisualStyleBackColor = False
		Me._chkDOUT_2_14.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkDOUT_2_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkDOUT_2_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOUT_2_14.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
		Me._chkDOUT_2_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDOUT_2.SetIndex(Me._chkDOUT_2_14, CType(14, Short))
		Me._chkDOUT_2_14.Location = New System.Drawing.Point(376, 24)
		Me._chkDOUT_2_14.Name = "_chkDOUT_2_14"
		Me._chkDOUT_2_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOUT_2_14.Size = New System.Drawing.Size(25, 25)
		Me._chkDOUT_2_14.TabIndex = 336
		Me._chkDOUT_2_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkDOUT_2_14.UseVisualStyleBackColor = False
		Me._chkDOUT_2_15.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkDOUT_2_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkDOUT_2_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOUT_2_15.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
		Me._chkDOUT_2_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDOUT_2.SetIndex(Me._chkDOUT_2_15, CType(15, Short))
		Me._chkDOUT_2_15.Location = New System.Drawing.Point(403, 24)
		Me._chkDOUT_2_15.Name = "_chkDOUT_2_15"
		Me._chkDOUT_2_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOUT_2_15.Size = New System.Drawing.Size(25, 25)
		Me._chkDOUT_2_15.TabIndex = 335
		Me._chkDOUT_2_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkDOUT_2_15.UseVisualStyleBackColor = False
		Me._fraPathSelect_1.BackColor = System.Drawing.SystemColors.MenuBar
		Me._fraPathSelect_1.Controls.Add(Me._chkPATH_2_15)
		Me._fraPathSelect_1.Controls.Add(Me._chkPATH_2_14)
		Me._fraPathSelect_1.Controls.Add(Me._chkPATH_2_13)
		Me._fraPathSelect_1.Controls.Add(Me._chkPATH_2_12)
		Me._fraPathSelect_1.Controls.Add(Me._chkPATH_2_11)
		Me._fraPathSelect_1.Controls.Add(Me._chkPATH_2_10)
		Me._fraPathSelect_1.Controls.Add(Me._chkPATH_2_9)
		Me._fraPathSelect_1.Controls.Add(Me._chkPATH_2_8)
		Me._fraPathSelect_1.Controls.Add(Me._chkPATH_2_7)
		Me._fraPathSelect_1.Controls.Add(Me._chkPATH_2_6)
		Me._fraPathSelect_1.Controls.Add(Me._chkPATH_2_5)
		Me._fraPathSelect_1.Controls.Add(Me._chkPATH_2_4)
		Me._fraPathSelect_1.Controls.Add(Me._chkPATH_2_3)
		Me._fraPathSelect_1.Controls.Add(Me._chkPATH_2_2)
		Me._fraPathSelect_1.Controls.Add(Me._chkPATH_2_1)
		Me._fraPathSelect_1.Controls.Add(Me._chkPATH_2_0)
		Me._fraPathSelect_1.Controls.Add(Me._cmdShowPathParam_1)
		Me._fraPathSelect_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraPathSelect_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraPathSelect.SetIndex(Me._fraPathSelect_1, CType(1, Short))
		Me._fraPathSelect_1.Location = New System.Drawing.Point(12, 5)
		Me._fraPathSelect_1.Name = "_fraPathSelect_1"
		Me._fraPathSelect_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraPathSelect_1.Size = New System.Drawing.Size(617, 49)
		Me._fraPathSelect_1.TabIndex = 21
		Me._fraPathSelect_1.TabStop = False
		Me._fraPathSelect_1.Text = "Pfadaktivierung"
		Me._chkPATH_2_15.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkPATH_2_15.BackColor = System.Drawing.Color.Silver
		Me._chkPATH_2_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPATH_2_15.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPATH_2_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPATH_2.SetIndex(Me._chkPATH_2_15, CType(15, Short))
		Me._chkPATH_2_15.Location = New System.Drawing.Point(388, 16)
		Me._chkPATH_2_15.Name = "_chkPATH_2_15"
		Me._chkPATH_2_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPATH_2_15.Size = New System.Drawing.Size(25, 25)
		Me._chkPATH_2_15.TabIndex = 45
		Me._chkPATH_2_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkPATH_2_15.UseVisualStyleBackColor = False
		Me._chkPATH_2_14.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkPATH_2_14.BackColor = System.Drawing.Color.Silver
		Me._chkPATH_2_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPATH_2_14.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPATH_2_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPATH_2.SetIndex(Me._chkPATH_2_14, CType(14, Short))
		Me._chkPATH_2_14.Location = New System.Drawing.Point(362, 16)
		Me._chkPATH_2_14.Name = "_chkPATH_2_14"
		Me._chkPATH_2_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPATH_2_14.Size = New System.Drawing.Size(25, 25)
		Me._chkPATH_2_14.TabIndex = 44
		Me._chkPATH_2_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkPATH_2_14.UseVisualStyleBackColor = False
		Me._chkPATH_2_13.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkPATH_2_13.BackColor = System.Drawing.Color.Silver
		Me._chkPATH_2_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPATH_2_13.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPATH_2_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPATH_2.SetIndex(Me._chkPATH_2_13, CType(13, Short))
		Me._chkPATH_2_13.Location = New System.Drawing.Point(336, 16)
		Me._chkPATH_2_13.Name = "_chkPATH_2_13"
		Me._chkPATH_2_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPATH_2_13.Size = New System.Drawing.Size(25, 25)
		Me._chkPATH_2_13.TabIndex = 43
		Me._chkPATH_2_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkPATH_2_13.UseVisualStyleBackColor = False
		Me._chkPATH_2_12.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkPATH_2_12.BackColor = System.Drawing.Color.Silver
		Me._chkPATH_2_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPATH_2_12.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPATH_2_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPATH_2.SetIndex(Me._chkPATH_2_12, CType(12, Short))
		Me._chkPATH_2_12.Location = New System.Drawing.Point(310, 16)
		Me._chkPATH_2_12.Name = "_chkPATH_2_12"
		Me._chkPATH_2_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPATH_2_12.Size = New System.Drawing.Size(25, 25)
		Me._chkPATH_2_12.TabIndex = 42
		Me._chkPATH_2_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkPATH_2_12.UseVisualStyleBackColor = False
		Me._chkPATH_2_11.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkPATH_2_11.BackColor = System.Drawing.Color.Silver
		Me._chkPATH_2_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPATH_2_11.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPATH_2_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPATH_2.SetIndex(Me._chkPATH_2_11, CType(11, Short))
		Me._chkPATH_2_11.Location = New System.Drawing.Point(284, 16)
		Me._chkPATH_2_11.Name = "_chkPATH_2_11"
		Me._chkPATH_2_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPATH_2_11.Size = New System.Drawing.Size(25, 25)
		Me._chkPATH_2_11.TabIndex = 41
		Me._chkPATH_2_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkPATH_2_11.UseVisualStyleBackColor = False
		Me._chkPATH_2_10.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkPATH_2_10.BackColor = System.Drawing.Color.Silver
		Me._chkPATH_2_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPATH_2_10.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPATH_2_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPATH_2.SetIndex(Me._chkPATH_2_10, CType(10, Short))
		Me._chkPATH_2_10.Location = New System.Drawing.Point(258, 16)
		Me._chkPATH_2_10.Name = "_chkPATH_2_10"
		Me._chkPATH_2_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPATH_2_10.Size = New System.Drawing.Size(25, 25)
		Me._chkPATH_2_10.TabIndex = 40
		Me._chkPATH_2_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkPATH_2_10.UseVisualStyleBackColor = False
		Me._chkPATH_2_9.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkPATH_2_9.BackColor = System.Drawing.Color.Silver
		Me._chkPATH_2_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPATH_2_9.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPATH_2_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPATH_2.SetIndex(Me._chkPATH_2_9, CType(9, Short))
		Me._chkPATH_2_9.Location = New System.Drawing.Point(232, 16)
		Me._chkPATH_2_9.Name = "_chkPATH_2_9"
		Me._chkPATH_2_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPATH_2_9.Size = New System.Drawing.Size(25, 25)
		Me._chkPATH_2_9.TabIndex = 39
		Me._chkPATH_2_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkPATH_2_9.UseVisualStyleBackColor = False
		Me._chkPATH_2_8.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkPATH_2_8.BackColor = System.Drawing.Color.Silver
		Me._chkPATH_2_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPATH_2_8.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPATH_2_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPATH_2.SetIndex(Me._chkPATH_2_8, CType(8, Short))
		Me._chkPATH_2_8.Location = New System.Drawing.Point(207, 16)
		Me._chkPATH_2_8.Name = "_chkPATH_2_8"
		Me._chkPATH_2_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPATH_2_8.Size = New System.Drawing.Size(25, 25)
		Me._chkPATH_2_8.TabIndex = 38
		Me._chkPATH_2_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkPATH_2_8.UseVisualStyleBackColor = False
		Me._chkPATH_2_7.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkPATH_2_7.BackColor = System.Drawing.Color.Silver
		Me._chkPATH_2_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPATH_2_7.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPATH_2_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPATH_2.SetIndex(Me._chkPATH_2_7, CType(7, Short))
		Me._chkPATH_2_7.Location = New System.Drawing.Point(181, 16)
		Me._chkPATH_2_7.Name = "_chkPATH_2_7"
		Me._chkPATH_2_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPATH_2_7.Size = New System.Drawing.Size(25, 25)
		Me._chkPATH_2_7.TabIndex = 37
		Me._chkPATH_2_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkPATH_2_7.UseVisualStyleBackColor = False
	End Sub
#End Region 
End Class
