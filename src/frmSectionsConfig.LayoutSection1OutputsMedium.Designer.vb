Partial Class frmSectionsConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()

		Me._chkINP_1_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_1_13.UseVisualStyleBackColor = False
		Me._chkINP_1_12.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_1_12.BackColor = System.Drawing.Color.Silver
		Me._chkINP_1_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_1_12.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_1_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_1.SetIndex(Me._chkINP_1_12, CType(12, Short))
		Me._chkINP_1_12.Location = New System.Drawing.Point(331, 16)
		Me._chkINP_1_12.Name = "_chkINP_1_12"
		Me._chkINP_1_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_1_12.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_1_12.TabIndex = 118
		Me._chkINP_1_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_1_12.UseVisualStyleBackColor = False
		Me._chkINP_1_11.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_1_11.BackColor = System.Drawing.Color.Silver
		Me._chkINP_1_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_1_11.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_1_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_1.SetIndex(Me._chkINP_1_11, CType(11, Short))
		Me._chkINP_1_11.Location = New System.Drawing.Point(305, 16)
		Me._chkINP_1_11.Name = "_chkINP_1_11"
		Me._chkINP_1_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_1_11.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_1_11.TabIndex = 117
		Me._chkINP_1_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_1_11.UseVisualStyleBackColor = False
		Me._chkINP_1_10.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_1_10.BackColor = System.Drawing.Color.Silver
		Me._chkINP_1_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_1_10.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_1_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_1.SetIndex(Me._chkINP_1_10, CType(10, Short))
		Me._chkINP_1_10.Location = New System.Drawing.Point(279, 16)
		Me._chkINP_1_10.Name = "_chkINP_1_10"
		Me._chkINP_1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_1_10.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_1_10.TabIndex = 116
		Me._chkINP_1_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_1_10.UseVisualStyleBackColor = False
		Me._chkINP_1_9.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_1_9.BackColor = System.Drawing.Color.Silver
		Me._chkINP_1_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_1_9.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_1_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_1.SetIndex(Me._chkINP_1_9, CType(9, Short))
		Me._chkINP_1_9.Location = New System.Drawing.Point(252, 16)
		Me._chkINP_1_9.Name = "_chkINP_1_9"
		Me._chkINP_1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_1_9.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_1_9.TabIndex = 115
		Me._chkINP_1_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_1_9.UseVisualStyleBackColor = False
		Me._chkINP_1_8.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_1_8.BackColor = System.Drawing.Color.Silver
		Me._chkINP_1_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_1_8.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_1_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_1.SetIndex(Me._chkINP_1_8, CType(8, Short))
		Me._chkINP_1_8.Location = New System.Drawing.Point(226, 16)
		Me._chkINP_1_8.Name = "_chkINP_1_8"
		Me._chkINP_1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_1_8.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_1_8.TabIndex = 114
		Me._chkINP_1_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_1_8.UseVisualStyleBackColor = False
		Me._chkINP_1_7.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_1_7.BackColor = System.Drawing.Color.Silver
		Me._chkINP_1_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_1_7.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_1_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_1.SetIndex(Me._chkINP_1_7, CType(7, Short))
		Me._chkINP_1_7.Location = New System.Drawing.Point(200, 16)
		Me._chkINP_1_7.Name = "_chkINP_1_7"
		Me._chkINP_1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_1_7.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_1_7.TabIndex = 113
		Me._chkINP_1_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_1_7.UseVisualStyleBackColor = False
		Me._chkINP_1_6.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_1_6.BackColor = System.Drawing.Color.Silver
		Me._chkINP_1_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_1_6.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_1_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_1.SetIndex(Me._chkINP_1_6, CType(6, Short))
		Me._chkINP_1_6.Location = New System.Drawing.Point(174, 16)
		Me._chkINP_1_6.Name = "_chkINP_1_6"
		Me._chkINP_1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_1_6.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_1_6.TabIndex = 112
		Me._chkINP_1_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_1_6.UseVisualStyleBackColor = False
		Me._chkINP_1_5.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_1_5.BackColor = System.Drawing.Color.Silver
		Me._chkINP_1_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_1_5.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_1_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_1.SetIndex(Me._chkINP_1_5, CType(5, Short))
		Me._chkINP_1_5.Location = New System.Drawing.Point(147, 16)
		Me._chkINP_1_5.Name = "_chkINP_1_5"
		Me._chkINP_1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_1_5.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_1_5.TabIndex = 111
		Me._chkINP_1_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_1_5.UseVisualStyleBackColor = False
		Me._chkINP_1_4.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_1_4.BackColor = System.Drawing.Color.Silver
		Me._chkINP_1_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_1_4.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_1_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_1.SetIndex(Me._chkINP_1_4, CType(4, Short))
		Me._chkINP_1_4.Location = New System.Drawing.Point(121, 16)
		Me._chkINP_1_4.Name = "_chkINP_1_4"
		Me._chkINP_1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_1_4.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_1_4.TabIndex = 110
		Me._chkINP_1_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_1_4.UseVisualStyleBackColor = False
		Me._chkINP_1_3.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_1_3.BackColor = System.Drawing.Color.Silver
		Me._chkINP_1_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_1_3.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_1_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_1.SetIndex(Me._chkINP_1_3, CType(3, Short))
		Me._chkINP_1_3.Location = New System.Drawing.Point(94, 16)
		Me._chkINP_1_3.Name = "_chkINP_1_3"
		Me._chkINP_1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_1_3.Size = New System.Drawing.Size(25, 25)
		Me._chkINP_1_3.TabIndex = 109
		Me._chkINP_1_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_1_3.UseVisualStyleBackColor = False
		Me._chkINP_1_2.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_1_2.BackColor = System.Drawing.Color.Silver
		Me._chkINP_1_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_1_2.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkINP_1_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_1.SetIndex(Me._chkINP_1_2, CType(2, Short))
		Me._chkINP_1_2.Location = New System.Drawing.Point(104, 24)
		Me._chkINP_1_2.Name = "_chkINP_1_2"
		Me._chkINP_1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_1_2.Size = New System.Drawing.Size(45, 25)
		Me._chkINP_1_2.TabIndex = 108
		Me._chkINP_1_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_1_2.UseVisualStyleBackColor = False
		Me._chkINP_1_1.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_1_1.BackColor = System.Drawing.Color.Silver
		Me._chkINP_1_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_1_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
		Me._chkINP_1_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_1.SetIndex(Me._chkINP_1_1, CType(1, Short))
		Me._chkINP_1_1.Location = New System.Drawing.Point(56, 24)
		Me._chkINP_1_1.Name = "_chkINP_1_1"
		Me._chkINP_1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_1_1.Size = New System.Drawing.Size(45, 25)
		Me._chkINP_1_1.TabIndex = 107
		Me._chkINP_1_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_1_1.UseVisualStyleBackColor = False
		Me._chkINP_1_0.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkINP_1_0.BackColor = System.Drawing.Color.Silver
		Me._chkINP_1_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkINP_1_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
		Me._chkINP_1_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkINP_1.SetIndex(Me._chkINP_1_0, CType(0, Short))
		Me._chkINP_1_0.Location = New System.Drawing.Point(8, 24)
		Me._chkINP_1_0.Name = "_chkINP_1_0"
		Me._chkINP_1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkINP_1_0.Size = New System.Drawing.Size(45, 25)
		Me._chkINP_1_0.TabIndex = 106
		Me._chkINP_1_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkINP_1_0.UseVisualStyleBackColor = False
		Me.__tabIO_0_TabPage1.Controls.Add(Me._fraAOutIOSelect_0)
		Me.__tabIO_0_TabPage1.Location = New System.Drawing.Point(4, 19)
		Me.__tabIO_0_TabPage1.Name = "__tabIO_0_TabPage1"
		Me.__tabIO_0_TabPage1.Size = New System.Drawing.Size(399, 84)
		Me.__tabIO_0_TabPage1.TabIndex = 1
		Me.__tabIO_0_TabPage1.Text = "Analogausgänge"
		Me._fraAOutIOSelect_0.BackColor = System.Drawing.SystemColors.Control
		Me._fraAOutIOSelect_0.Controls.Add(Me._cmdShowAOutParam_0)
		Me._fraAOutIOSelect_0.Controls.Add(Me._chkAOUT_1_0)
		Me._fraAOutIOSelect_0.Controls.Add(Me._chkAOUT_1_1)
		Me._fraAOutIOSelect_0.Controls.Add(Me._chkAOUT_1_2)
		Me._fraAOutIOSelect_0.Controls.Add(Me._chkAOUT_1_3)
		Me._fraAOutIOSelect_0.Controls.Add(Me._chkAOUT_1_4)
		Me._fraAOutIOSelect_0.Controls.Add(Me._chkAOUT_1_5)
		Me._fraAOutIOSelect_0.Controls.Add(Me._chkAOUT_1_6)
		Me._fraAOutIOSelect_0.Controls.Add(Me._chkAOUT_1_7)
		Me._fraAOutIOSelect_0.Controls.Add(Me._chkAOUT_1_8)
		Me._fraAOutIOSelect_0.Controls.Add(Me._chkAOUT_1_9)
		Me._fraAOutIOSelect_0.Controls.Add(Me._chkAOUT_1_10)
		Me._fraAOutIOSelect_0.Controls.Add(Me._chkAOUT_1_11)
		Me._fraAOutIOSelect_0.Controls.Add(Me._chkAOUT_1_12)
		Me._fraAOutIOSelect_0.Controls.Add(Me._chkAOUT_1_13)
		Me._fraAOutIOSelect_0.Controls.Add(Me._chkAOUT_1_14)
		Me._fraAOutIOSelect_0.Controls.Add(Me._chkAOUT_1_15)
		Me._fraAOutIOSelect_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraAOutIOSelect_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraAOutIOSelect.SetIndex(Me._fraAOutIOSelect_0, CType(0, Short))
		Me._fraAOutIOSelect_0.Location = New System.Drawing.Point(8, 9)
		Me._fraAOutIOSelect_0.Name = "_fraAOutIOSelect_0"
		Me._fraAOutIOSelect_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraAOutIOSelect_0.Size = New System.Drawing.Size(381, 65)
		Me._fraAOutIOSelect_0.TabIndex = 244
		Me._fraAOutIOSelect_0.TabStop = False
		Me._fraAOutIOSelect_0.Text = "I/O - Analogausgangaktivierung"
		Me._cmdShowAOutParam_0.BackColor = System.Drawing.SystemColors.Control
		Me._cmdShowAOutParam_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdShowAOutParam_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdShowAOutParam_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdShowAOutParam.SetIndex(Me._cmdShowAOutParam_0, CType(0, Short))
		Me._cmdShowAOutParam_0.Location = New System.Drawing.Point(180, 16)
		Me._cmdShowAOutParam_0.Name = "_cmdShowAOutParam_0"
		Me._cmdShowAOutParam_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdShowAOutParam_0.Size = New System.Drawing.Size(193, 41)
		Me._cmdShowAOutParam_0.TabIndex = 261
		Me._cmdShowAOutParam_0.Text = "Analogausgangsparameter anzeigen"
		Me._cmdShowAOutParam_0.UseVisualStyleBackColor = False
		Me._chkAOUT_1_0.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkAOUT_1_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkAOUT_1_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkAOUT_1_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkAOUT_1_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkAOUT_1.SetIndex(Me._chkAOUT_1_0, CType(0, Short))
		Me._chkAOUT_1_0.Location = New System.Drawing.Point(8, 24)
		Me._chkAOUT_1_0.Name = "_chkAOUT_1_0"
		Me._chkAOUT_1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkAOUT_1_0.Size = New System.Drawing.Size(45, 25)
		Me._chkAOUT_1_0.TabIndex = 260
		Me._chkAOUT_1_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkAOUT_1_0.UseVisualStyleBackColor = False
		Me._chkAOUT_1_1.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkAOUT_1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkAOUT_1_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkAOUT_1_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkAOUT_1_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkAOUT_1.SetIndex(Me._chkAOUT_1_1, CType(1, Short))
		Me._chkAOUT_1_1.Location = New System.Drawing.Point(56, 24)
		Me._chkAOUT_1_1.Name = "_chkAOUT_1_1"
		Me._chkAOUT_1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkAOUT_1_1.Size = New System.Drawing.Size(45, 25)
		Me._chkAOUT_1_1.TabIndex = 259
		Me._chkAOUT_1_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkAOUT_1_1.UseVisualStyleBackColor = False
		Me._chkAOUT_1_2.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkAOUT_1_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkAOUT_1_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkAOUT_1_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkAOUT_1_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkAOUT_1.SetIndex(Me._chkAOUT_1_2, CType(2, Short))
		Me._chkAOUT_1_2.Location = New System.Drawing.Point(104, 24)
		Me._chkAOUT_1_2.Name = "_chkAOUT_1_2"
		Me._chkAOUT_1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkAOUT_1_2.Size = New System.Drawing.Size(45, 25)
		Me._chkAOUT_1_2.TabIndex = 258
		Me._chkAOUT_1_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkAOUT_1_2.UseVisualStyleBackColor = False
		Me._chkAOUT_1_3.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkAOUT_1_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkAOUT_1_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkAOUT_1_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkAOUT_1_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkAOUT_1.SetIndex(Me._chkAOUT_1_3, CType(3, Short))
		Me._chkAOUT_1_3.Location = New System.Drawing.Point(104, 24)
		Me._chkAOUT_1_3.Name = "_chkAOUT_1_3"
		Me._chkAOUT_1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkAOUT_1_3.Size = New System.Drawing.Size(45, 25)
		Me._chkAOUT_1_3.TabIndex = 257
		Me._chkAOUT_1_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkAOUT_1_3.UseVisualStyleBackColor = False
		Me._chkAOUT_1_4.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkAOUT_1_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkAOUT_1_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkAOUT_1_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkAOUT_1_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkAOUT_1.SetIndex(Me._chkAOUT_1_4, CType(4, Short))
		Me._chkAOUT_1_4.Location = New System.Drawing.Point(104, 24)
		Me._chkAOUT_1_4.Name = "_chkAOUT_1_4"
		Me._chkAOUT_1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkAOUT_1_4.Size = New System.Drawing.Size(21, 25)
		Me._chkAOUT_1_4.TabIndex = 256
		Me._chkAOUT_1_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkAOUT_1_4.UseVisualStyleBackColor = False
		Me._chkAOUT_1_5.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkAOUT_1_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkAOUT_1_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkAOUT_1_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkAOUT_1_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkAOUT_1.SetIndex(Me._chkAOUT_1_5, CType(5, Short))
		Me._chkAOUT_1_5.Location = New System.Drawing.Point(128, 24)
		Me._chkAOUT_1_5.Name = "_chkAOUT_1_5"
		Me._chkAOUT_1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkAOUT_1_5.Size = New System.Drawing.Size(21, 25)
		Me._chkAOUT_1_5.TabIndex = 255
		Me._chkAOUT_1_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkAOUT_1_5.UseVisualStyleBackColor = False
		Me._chkAOUT_1_6.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkAOUT_1_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkAOUT_1_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkAOUT_1_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkAOUT_1_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkAOUT_1.SetIndex(Me._chkAOUT_1_6, CType(6, Short))
		Me._chkAOUT_1_6.Location = New System.Drawing.Point(152, 24)
		Me._chkAOUT_1_6.Name = "_chkAOUT_1_6"
		Me._chkAOUT_1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkAOUT_1_6.Size = New System.Drawing.Size(21, 25)
		Me._chkAOUT_1_6.TabIndex = 254
		Me._chkAOUT_1_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkAOUT_1_6.UseVisualStyleBackColor = False
		Me._chkAOUT_1_7.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkAOUT_1_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkAOUT_1_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkAOUT_1_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkAOUT_1_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkAOUT_1.SetIndex(Me._chkAOUT_1_7, CType(7, Short))
		Me._chkAOUT_1_7.Location = New System.Drawing.Point(176, 24)
		Me._chkAOUT_1_7.Name = "_chkAOUT_1_7"
		Me._chkAOUT_1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkAOUT_1_7.Size = New System.Drawing.Size(21, 25)
		Me._chkAOUT_1_7.TabIndex = 253
		Me._chkAOUT_1_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkAOUT_1_7.UseVisualStyleBackColor = False
		Me._chkAOUT_1_8.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkAOUT_1_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkAOUT_1_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkAOUT_1_8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkAOUT_1_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkAOUT_1.SetIndex(Me._chkAOUT_1_8, CType(8, Short))
		Me._chkAOUT_1_8.Location = New System.Drawing.Point(200, 24)
		Me._chkAOUT_1_8.Name = "_chkAOUT_1_8"
		Me._chkAOUT_1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkAOUT_1_8.Size = New System.Drawing.Size(21, 25)
		Me._chkAOUT_1_8.TabIndex = 252
		Me._chkAOUT_1_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkAOUT_1_8.UseVisualStyleBackColor = False
		Me._chkAOUT_1_9.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkAOUT_1_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkAOUT_1_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkAOUT_1_9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkAOUT_1_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkAOUT_1.SetIndex(Me._chkAOUT_1_9, CType(9, Short))
		Me._chkAOUT_1_9.Location = New System.Drawing.Point(224, 24)
		Me._chkAOUT_1_9.Name = "_chkAOUT_1_9"
		Me._chkAOUT_1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkAOUT_1_9.Size = New System.Drawing.Size(21, 25)
		Me._chkAOUT_1_9.TabIndex = 251
		Me._chkAOUT_1_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkAOUT_1_9.UseVisualStyleBackColor = False
		Me._chkAOUT_1_10.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkAOUT_1_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkAOUT_1_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkAOUT_1_10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkAOUT_1_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkAOUT_1.SetIndex(Me._chkAOUT_1_10, CType(10, Short))
		Me._chkAOUT_1_10.Location = New System.Drawing.Point(248, 24)
		Me._chkAOUT_1_10.Name = "_chkAOUT_1_10"
		Me._chkAOUT_1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkAOUT_1_10.Size = New System.Drawing.Size(21, 25)
		Me._chkAOUT_1_10.TabIndex = 250
		Me._chkAOUT_1_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkAOUT_1_10.UseVisualStyleBackColor = False
		Me._chkAOUT_1_11.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkAOUT_1_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkAOUT_1_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkAOUT_1_11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkAOUT_1_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkAOUT_1.SetIndex(Me._chkAOUT_1_11, CType(11, Short))
		Me._chkAOUT_1_11.Location = New System.Drawing.Point(272, 24)
		Me._chkAOUT_1_11.Name = "_chkAOUT_1_11"
		Me._chkAOUT_1_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkAOUT_1_11.Size = New System.Drawing.Size(21, 25)
		Me._chkAOUT_1_11.TabIndex = 249
		Me._chkAOUT_1_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkAOUT_1_11.UseVisualStyleBackColor = False
		Me._chkAOUT_1_12.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkAOUT_1_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkAOUT_1_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkAOUT_1_12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkAOUT_1_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkAOUT_1.SetIndex(Me._chkAOUT_1_12, CType(12, Short))
		Me._chkAOUT_1_12.Location = New System.Drawing.Point(296, 24)
		Me._chkAOUT_1_12.Name = "_chkAOUT_1_12"
		Me._chkAOUT_1_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkAOUT_1_12.Size = New System.Drawing.Size(21, 25)
		Me._chkAOUT_1_12.TabIndex = 248
		Me._chkAOUT_1_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkAOUT_1_12.UseVisualStyleBackColor = False
		Me._chkAOUT_1_13.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkAOUT_1_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkAOUT_1_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkAOUT_1_13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkAOUT_1_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkAOUT_1.SetIndex(Me._chkAOUT_1_13, CType(13, Short))
		Me._chkAOUT_1_13.Location = New System.Drawing.Point(320, 24)
		Me._chkAOUT_1_13.Name = "_chkAOUT_1_13"
		Me._chkAOUT_1_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkAOUT_1_13.Size = New System.Drawing.Size(21, 25)
		Me._chkAOUT_1_13.TabIndex = 247
		Me._chkAOUT_1_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkAOUT_1_13.UseVisualStyleBackColor = False
		Me._chkAOUT_1_14.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkAOUT_1_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkAOUT_1_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkAOUT_1_14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkAOUT_1_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkAOUT_1.SetIndex(Me._chkAOUT_1_14, CType(14, Short))
		Me._chkAOUT_1_14.Location = New System.Drawing.Point(344, 24)
		Me._chkAOUT_1_14.Name = "_chkAOUT_1_14"
		Me._chkAOUT_1_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkAOUT_1_14.Size = New System.Drawing.Size(21, 25)
		Me._chkAOUT_1_14.TabIndex = 246
		Me._chkAOUT_1_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkAOUT_1_14.UseVisualStyleBackColor = False
		Me._chkAOUT_1_15.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkAOUT_1_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkAOUT_1_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkAOUT_1_15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkAOUT_1_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkAOUT_1.SetIndex(Me._chkAOUT_1_15, CType(15, Short))
		Me._chkAOUT_1_15.Location = New System.Drawing.Point(368, 24)
		Me._chkAOUT_1_15.Name = "_chkAOUT_1_15"
		Me._chkAOUT_1_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkAOUT_1_15.Size = New System.Drawing.Size(21, 25)
		Me._chkAOUT_1_15.TabIndex = 245
		Me._chkAOUT_1_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkAOUT_1_15.UseVisualStyleBackColor = False
		Me.__tabIO_0_TabPage2.Controls.Add(Me._fraDOutIOSelect_0)
		Me.__tabIO_0_TabPage2.Location = New System.Drawing.Point(4, 19)
		Me.__tabIO_0_TabPage2.Name = "__tabIO_0_TabPage2"
		Me.__tabIO_0_TabPage2.Size = New System.Drawing.Size(399, 84)
		Me.__tabIO_0_TabPage2.TabIndex = 2
		Me.__tabIO_0_TabPage2.Text = "Digitalausgänge"
		Me._fraDOutIOSelect_0.BackColor = System.Drawing.SystemColors.Control
		Me._fraDOutIOSelect_0.Controls.Add(Me._chkDOUT_1_15)
		Me._fraDOutIOSelect_0.Controls.Add(Me._chkDOUT_1_14)
		Me._fraDOutIOSelect_0.Controls.Add(Me._chkDOUT_1_13)
		Me._fraDOutIOSelect_0.Controls.Add(Me._chkDOUT_1_12)
		Me._fraDOutIOSelect_0.Controls.Add(Me._chkDOUT_1_11)
		Me._fraDOutIOSelect_0.Controls.Add(Me._chkDOUT_1_10)
		Me._fraDOutIOSelect_0.Controls.Add(Me._chkDOUT_1_9)
		Me._fraDOutIOSelect_0.Controls.Add(Me._chkDOUT_1_8)
		Me._fraDOutIOSelect_0.Controls.Add(Me._chkDOUT_1_7)
		Me._fraDOutIOSelect_0.Controls.Add(Me._chkDOUT_1_6)
		Me._fraDOutIOSelect_0.Controls.Add(Me._chkDOUT_1_5)
		Me._fraDOutIOSelect_0.Controls.Add(Me._chkDOUT_1_4)
		Me._fraDOutIOSelect_0.Controls.Add(Me._chkDOUT_1_3)
		Me._fraDOutIOSelect_0.Controls.Add(Me._chkDOUT_1_2)
		Me._fraDOutIOSelect_0.Controls.Add(Me._chkDOUT_1_1)
		Me._fraDOutIOSelect_0.Controls.Add(Me._chkDOUT_1_0)
		Me._fraDOutIOSelect_0.Controls.Add(Me._cmdShowDOutParam_0)
		Me._fraDOutIOSelect_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraDOutIOSelect_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraDOutIOSelect.SetIndex(Me._fraDOutIOSelect_0, CType(0, Short))
		Me._fraDOutIOSelect_0.Location = New System.Drawing.Point(8, 9)
		Me._fraDOutIOSelect_0.Name = "_fraDOutIOSelect_0"
		Me._fraDOutIOSelect_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraDOutIOSelect_0.Size = New System.Drawing.Size(381, 65)
		Me._fraDOutIOSelect_0.TabIndex = 316
		Me._fraDOutIOSelect_0.TabStop = False
		Me._fraDOutIOSelect_0.Text = "I/O -Digitalausgangaktivierung"
		Me._chkDOUT_1_15.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkDOUT_1_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkDOUT_1_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOUT_1_15.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
		Me._chkDOUT_1_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDOUT_1.SetIndex(Me._chkDOUT_1_15, CType(15, Short))
		Me._chkDOUT_1_15.Location = New System.Drawing.Point(432, 24)
		Me._chkDOUT_1_15.Name = "_chkDOUT_1_15"
		Me._chkDOUT_1_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOUT_1_15.Size = New System.Drawing.Size(25, 25)
		Me._chkDOUT_1_15.TabIndex = 333
		Me._chkDOUT_1_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkDOUT_1_15.UseVisualStyleBackColor = False
		Me._chkDOUT_1_14.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkDOUT_1_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkDOUT_1_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOUT_1_14.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
		Me._chkDOUT_1_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDOUT_1.SetIndex(Me._chkDOUT_1_14, CType(14, Short))
		Me._chkDOUT_1_14.Location = New System.Drawing.Point(405, 24)
		Me._chkDOUT_1_14.Name = "_chkDOUT_1_14"
		Me._chkDOUT_1_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOUT_1_14.Size = New System.Drawing.Size(25, 25)
		Me._chkDOUT_1_14.TabIndex = 332
		Me._chkDOUT_1_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkDOUT_1_14.UseVisualStyleBackColor = False
		Me._chkDOUT_1_13.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkDOUT_1_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkDOUT_1_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOUT_1_13.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
		Me._chkDOUT_1_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDOUT_1.SetIndex(Me._chkDOUT_1_13, CType(13, Short))
		Me._chkDOUT_1_13.Location = New System.Drawing.Point(379, 24)
		Me._chkDOUT_1_13.Name = "_chkDOUT_1_13"
		Me._chkDOUT_1_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOUT_1_13.Size = New System.Drawing.Size(25, 25)
		Me._chkDOUT_1_13.TabIndex = 331
		Me._chkDOUT_1_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkDOUT_1_13.UseVisualStyleBackColor = False
		Me._chkDOUT_1_12.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkDOUT_1_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkDOUT_1_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOUT_1_12.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
		Me._chkDOUT_1_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDOUT_1.SetIndex(Me._chkDOUT_1_12, CType(12, Short))
		Me._chkDOUT_1_12.Location = New System.Drawing.Point(352, 24)
		Me._chkDOUT_1_12.Name = "_chkDOUT_1_12"
		Me._chkDOUT_1_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOUT_1_12.Size = New System.Drawing.Size(25, 25)
		Me._chkDOUT_1_12.TabIndex = 330
		Me._chkDOUT_1_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkDOUT_1_12.UseVisualStyleBackColor = False
		Me._chkDOUT_1_11.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkDOUT_1_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkDOUT_1_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOUT_1_11.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
		Me._chkDOUT_1_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDOUT_1.SetIndex(Me._chkDOUT_1_11, CType(11, Short))
		Me._chkDOUT_1_11.Location = New System.Drawing.Point(324, 24)
		Me._chkDOUT_1_11.Name = "_chkDOUT_1_11"
		Me._chkDOUT_1_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOUT_1_11.Size = New System.Drawing.Size(25, 25)
		Me._chkDOUT_1_11.TabIndex = 329
		Me._chkDOUT_1_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkDOUT_1_11.UseVisualStyleBackColor = False
		Me._chkDOUT_1_10.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkDOUT_1_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkDOUT_1_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOUT_1_10.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
		Me._chkDOUT_1_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDOUT_1.SetIndex(Me._chkDOUT_1_10, CType(10, Short))
		Me._chkDOUT_1_10.Location = New System.Drawing.Point(298, 24)
		Me._chkDOUT_1_10.Name = "_chkDOUT_1_10"
		Me._chkDOUT_1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOUT_1_10.Size = New System.Drawing.Size(25, 25)
		Me._chkDOUT_1_10.TabIndex = 328
		Me._chkDOUT_1_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkDOUT_1_10.UseVisualStyleBackColor = False
		Me._chkDOUT_1_9.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkDOUT_1_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkDOUT_1_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOUT_1_9.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
		Me._chkDOUT_1_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDOUT_1.SetIndex(Me._chkDOUT_1_9, CType(9, Short))
		Me._chkDOUT_1_9.Location = New System.Drawing.Point(272, 24)
		Me._chkDOUT_1_9.Name = "_chkDOUT_1_9"
		Me._chkDOUT_1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOUT_1_9.Size = New System.Drawing.Size(25, 25)
		Me._chkDOUT_1_9.TabIndex = 327
		Me._chkDOUT_1_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkDOUT_1_9.UseVisualStyleBackColor = False
		Me._chkDOUT_1_8.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkDOUT_1_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkDOUT_1_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOUT_1_8.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
		Me._chkDOUT_1_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDOUT_1.SetIndex(Me._chkDOUT_1_8, CType(8, Short))
		Me._chkDOUT_1_8.Location = New System.Drawing.Point(245, 24)
		Me._chkDOUT_1_8.Name = "_chkDOUT_1_8"
		Me._chkDOUT_1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOUT_1_8.Size = New System.Drawing.Size(25, 25)
		Me._chkDOUT_1_8.TabIndex = 326
		Me._chkDOUT_1_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkDOUT_1_8.UseVisualStyleBackColor = False
		Me._chkDOUT_1_7.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkDOUT_1_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkDOUT_1_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOUT_1_7.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
		Me._chkDOUT_1_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDOUT_1.SetIndex(Me._chkDOUT_1_7, CType(7, Short))
		Me._chkDOUT_1_7.Location = New System.Drawing.Point(219, 24)
		Me._chkDOUT_1_7.Name = "_chkDOUT_1_7"
		Me._chkDOUT_1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOUT_1_7.Size = New System.Drawing.Size(25, 25)
		Me._chkDOUT_1_7.TabIndex = 325
		Me._chkDOUT_1_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkDOUT_1_7.UseVisualStyleBackColor = False
		Me._chkDOUT_1_6.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkDOUT_1_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkDOUT_1_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOUT_1_6.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
		Me._chkDOUT_1_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDOUT_1.SetIndex(Me._chkDOUT_1_6, CType(6, Short))
		Me._chkDOUT_1_6.Location = New System.Drawing.Point(193, 24)
		Me._chkDOUT_1_6.Name = "_chkDOUT_1_6"
		Me._chkDOUT_1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOUT_1_6.Size = New System.Drawing.Size(25, 25)
		Me._chkDOUT_1_6.TabIndex = 324
		Me._chkDOUT_1_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkDOUT_1_6.UseVisualStyleBackColor = False
		Me._chkDOUT_1_5.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkDOUT_1_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkDOUT_1_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOUT_1_5.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
		Me._chkDOUT_1_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDOUT_1.SetIndex(Me._chkDOUT_1_5, CType(5, Short))
		Me._chkDOUT_1_5.Location = New System.Drawing.Point(241, 24)
		Me._chkDOUT_1_5.Name = "_chkDOUT_1_5"
		Me._chkDOUT_1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOUT_1_5.Size = New System.Drawing.Size(25, 25)
		Me._chkDOUT_1_5.TabIndex = 323
		Me._chkDOUT_1_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkDOUT_1_5.UseVisualStyleBackColor = False
		Me._chkDOUT_1_4.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkDOUT_1_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkDOUT_1_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOUT_1_4.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
		Me._chkDOUT_1_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDOUT_1.SetIndex(Me._chkDOUT_1_4, CType(4, Short))
		Me._chkDOUT_1_4.Location = New System.Drawing.Point(215, 24)
		Me._chkDOUT_1_4.Name = "_chkDOUT_1_4"
		Me._chkDOUT_1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOUT_1_4.Size = New System.Drawing.Size(25, 25)
		Me._chkDOUT_1_4.TabIndex = 322
		Me._chkDOUT_1_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkDOUT_1_4.UseVisualStyleBackColor = False
		Me._chkDOUT_1_3.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkDOUT_1_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkDOUT_1_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOUT_1_3.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
		Me._chkDOUT_1_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDOUT_1.SetIndex(Me._chkDOUT_1_3, CType(3, Short))
		Me._chkDOUT_1_3.Location = New System.Drawing.Point(189, 24)
		Me._chkDOUT_1_3.Name = "_chkDOUT_1_3"
		Me._chkDOUT_1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOUT_1_3.Size = New System.Drawing.Size(25, 25)
		Me._chkDOUT_1_3.TabIndex = 321
		Me._chkDOUT_1_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkDOUT_1_3.UseVisualStyleBackColor = False
		Me._chkDOUT_1_2.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkDOUT_1_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkDOUT_1_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOUT_1_2.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
		Me._chkDOUT_1_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDOUT_1.SetIndex(Me._chkDOUT_1_2, CType(2, Short))
		Me._chkDOUT_1_2.Location = New System.Drawing.Point(104, 24)
		Me._chkDOUT_1_2.Name = "_chkDOUT_1_2"
		Me._chkDOUT_1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOUT_1_2.Size = New System.Drawing.Size(45, 25)
		Me._chkDOUT_1_2.TabIndex = 320
		Me._chkDOUT_1_2.Text = "DO2"
		Me._chkDOUT_1_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkDOUT_1_2.UseVisualStyleBackColor = False
		Me._chkDOUT_1_1.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkDOUT_1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkDOUT_1_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOUT_1_1.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
		Me._chkDOUT_1_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDOUT_1.SetIndex(Me._chkDOUT_1_1, CType(1, Short))
		Me._chkDOUT_1_1.Location = New System.Drawing.Point(56, 24)
		Me._chkDOUT_1_1.Name = "_chkDOUT_1_1"
		Me._chkDOUT_1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOUT_1_1.Size = New System.Drawing.Size(45, 25)
		Me._chkDOUT_1_1.TabIndex = 319
		Me._chkDOUT_1_1.Text = "DO1"
		Me._chkDOUT_1_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkDOUT_1_1.UseVisualStyleBackColor = False
		Me._chkDOUT_1_0.Appearance = System.Windows.Forms.Appearance.Button
		Me._chkDOUT_1_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._chkDOUT_1_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOUT_1_0.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
		Me._chkDOUT_1_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDOUT_1.SetIndex(Me._chkDOUT_1_0, CType(0, Short))
		Me._chkDOUT_1_0.Location = New System.Drawing.Point(8, 24)
		Me._chkDOUT_1_0.Name = "_chkDOUT_1_0"
		Me._chkDOUT_1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOUT_1_0.Size = New System.Drawing.Size(45, 25)
		Me._chkDOUT_1_0.TabIndex = 318
		Me._chkDOUT_1_0.Text = "Relais"
		Me._chkDOUT_1_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._chkDOUT_1_0.UseVisualStyleBackColor = False
		Me._cmdShowDOutParam_0.BackColor = System.Drawing.SystemColors.Control
		Me._cmdShowDOutParam_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdShowDOutParam_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdShowDOutParam_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdShowDOutParam.SetIndex(Me._cmdShowDOutParam_0, CType(0, Short))
		Me._cmdShowDOutParam_0.Location = New System.Drawing.Point(180, 16)
		Me._cmdShowDOutParam_0.Name = "_cmdShowDOutParam_0"
		Me._cmdShowDOutParam_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdShowDOutParam_0.Size = New System.Drawing.Size(193, 41)
		Me._cmdShowDOutParam_0.TabIndex = 317
		Me._cmdShowDOutParam_0.Text = "Digitalausgangsparameter anzeigen"
		Me._cmdShowDOutParam_0.UseVisualStyleBackColor = False
		Me._fraMedium_0.BackColor = System.Drawing.SystemColors.Control
		Me._fraMedium_0.Controls.Add(Me.cmbMediumTYP1)
		Me._fraMedium_0.Controls.Add(Me._txtMediumVISC_0)
		Me._fraMedium_0.Controls.Add(Me._txtMediumVSL_0)
		Me._fraMedium_0.Controls.Add(Me._lblSectionVISC_0)
		Me._fraMedium_0.Controls.Add(Me._lblSectionVSL_0)
		Me._fraMedium_0.Controls.Add(Me._lblMediumTYP_0)
		Me._fraMedium_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraMedium_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraMedium.SetIndex(Me._fraMedium_0, CType(0, Short))
		Me._fraMedium_0.Location = New System.Drawing.Point(647, 64)
		Me._fraMedium_0.Name = "_fraMedium_0"
		Me._fraMedium_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraMedium_0.Size = New System.Drawing.Size(305, 89)
		Me._fraMedium_0.TabIndex = 390
		Me._fraMedium_0.TabStop = False
		Me._fraMedium_0.Text = "Definition des Mediums"
		Me.cmbMediumTYP1.FormattingEnabled = True
		Me.cmbMediumTYP1.Items.AddRange(New Object(){"Water", "other media"})
		Me.cmbMediumTYP1.Location = New System.Drawing.Point(200, 16)
		Me.cmbMediumTYP1.Name = "cmbMediumTYP1"
		Me.cmbMediumTYP1.Size = New System.Drawing.Size(97, 24)
		Me.cmbMediumTYP1.TabIndex = 405
		Me._txtMediumVISC_0.AcceptsReturn = True
		Me._txtMediumVISC_0.BackColor = System.Drawing.SystemColors.Window
		Me._txtMediumVISC_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtMediumVISC_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtMediumVISC_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMediumVISC.SetIndex(Me._txtMediumVISC_0, CType(0, Short))
		Me._txtMediumVISC_0.Location = New System.Drawing.Point(200, 64)
		Me._txtMediumVISC_0.MaxLength = 0
		Me._txtMediumVISC_0.Name = "_txtMediumVISC_0"
		Me._txtMediumVISC_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtMediumVISC_0.Size = New System.Drawing.Size(97, 23)
		Me._txtMediumVISC_0.TabIndex = 393
		Me._txtMediumVISC_0.Text = "1"
		Me._txtMediumVSL_0.AcceptsReturn = True
		Me._txtMediumVSL_0.BackColor = System.Drawing.SystemColors.Window
		Me._txtMediumVSL_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtMediumVSL_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtMediumVSL_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMediumVSL.SetIndex(Me._txtMediumVSL_0, CType(0, Short))
		Me._txtMediumVSL_0.Location = New System.Drawing.Point(200, 40)
		Me._txtMediumVSL_0.MaxLength = 0
		Me._txtMediumVSL_0.Name = "_txtMediumVSL_0"
		Me._txtMediumVSL_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtMediumVSL_0.Size = New System.Drawing.Size(97, 23)
		Me._txtMediumVSL_0.TabIndex = 392
		Me._txtMediumVSL_0.Text = "0"
		Me._lblSectionVISC_0.BackColor = System.Drawing.SystemColors.Control
		Me._lblSectionVISC_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSectionVISC_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSectionVISC_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSectionVISC.SetIndex(Me._lblSectionVISC_0, CType(0, Short))
		Me._lblSectionVISC_0.Location = New System.Drawing.Point(8, 64)
		Me._lblSectionVISC_0.Name = "_lblSectionVISC_0"
		Me._lblSectionVISC_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSectionVISC_0.Size = New System.Drawing.Size(185, 17)
		Me._lblSectionVISC_0.TabIndex = 404
		Me._lblSectionVISC_0.Text = "Viskosität des Mediums in mm²/s"
		Me._lblSectionVISC_0.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblSectionVSL_0.BackColor = System.Drawing.SystemColors.Control
		Me._lblSectionVSL_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSectionVSL_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSectionVSL_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSectionVSL.SetIndex(Me._lblSectionVSL_0, CType(0, Short))
		Me._lblSectionVSL_0.Location = New System.Drawing.Point(8, 40)
		Me._lblSectionVSL_0.Name = "_lblSectionVSL_0"
		Me._lblSectionVSL_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSectionVSL_0.Size = New System.Drawing.Size(185, 25)
		Me._lblSectionVSL_0.TabIndex = 403
		Me._lblSectionVSL_0.Text = "Mediumschallgeschwindigkeit in m/s"
		Me._lblSectionVSL_0.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblMediumTYP_0.BackColor = System.Drawing.SystemColors.Control
		Me._lblMediumTYP_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblMediumTYP_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))

	End Sub

#End Region 
End Class
