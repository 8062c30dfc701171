Partial Friend Class frmInputIOConfig
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        '
        '_cmdSpeedSensorConf_9
        '
        Me._cmdSpeedSensorConf_9.Name = "_cmdSpeedSensorConf_9"
        Me._cmdSpeedSensorConf_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdSpeedSensorConf_9.Size = New System.Drawing.Size(193, 49)
        Me._cmdSpeedSensorConf_9.TabIndex = 494
        Me._cmdSpeedSensorConf_9.Text = "Externen Geschwindigkeitssensor konfigureren"
        Me.ToolTip1.SetToolTip(Me._cmdSpeedSensorConf_9, "Click here to change speed sensor settings")
        Me._cmdSpeedSensorConf_9.UseVisualStyleBackColor = False
        Me._cmdSpeedSensorConf_9.Visible = False
        '
        '_cmdSpeedSensorConf_10
        '
        Me._cmdSpeedSensorConf_10.BackColor = System.Drawing.SystemColors.Control
        Me._cmdSpeedSensorConf_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdSpeedSensorConf_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdSpeedSensorConf_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdSpeedSensorConf_10.Location = New System.Drawing.Point(184, 41)
        Me._cmdSpeedSensorConf_10.Name = "_cmdSpeedSensorConf_10"
        Me._cmdSpeedSensorConf_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdSpeedSensorConf_10.Size = New System.Drawing.Size(193, 49)
        Me._cmdSpeedSensorConf_10.TabIndex = 495
        Me._cmdSpeedSensorConf_10.Text = "Externen Geschwindigkeitssensor konfigureren"
        Me.ToolTip1.SetToolTip(Me._cmdSpeedSensorConf_10, "Click here to change speed sensor settings")
        Me._cmdSpeedSensorConf_10.UseVisualStyleBackColor = False
        Me._cmdSpeedSensorConf_10.Visible = False
        '
        '_cmdSpeedSensorConf_11
        '
        Me._cmdSpeedSensorConf_11.BackColor = System.Drawing.SystemColors.Control
        Me._cmdSpeedSensorConf_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdSpeedSensorConf_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdSpeedSensorConf_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdSpeedSensorConf_11.Location = New System.Drawing.Point(184, 41)
        Me._cmdSpeedSensorConf_11.Name = "_cmdSpeedSensorConf_11"
        Me._cmdSpeedSensorConf_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdSpeedSensorConf_11.Size = New System.Drawing.Size(193, 49)
        Me._cmdSpeedSensorConf_11.TabIndex = 496
        Me._cmdSpeedSensorConf_11.Text = "Externen Geschwindigkeitssensor konfigureren"
        Me.ToolTip1.SetToolTip(Me._cmdSpeedSensorConf_11, "Click here to change speed sensor settings")
        Me._cmdSpeedSensorConf_11.UseVisualStyleBackColor = False
        Me._cmdSpeedSensorConf_11.Visible = False
        '
        '_cmdSpeedSensorConf_12
        '
        Me._cmdSpeedSensorConf_12.BackColor = System.Drawing.SystemColors.Control
        Me._cmdSpeedSensorConf_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdSpeedSensorConf_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdSpeedSensorConf_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdSpeedSensorConf_12.Location = New System.Drawing.Point(183, 40)
        Me._cmdSpeedSensorConf_12.Name = "_cmdSpeedSensorConf_12"
        Me._cmdSpeedSensorConf_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdSpeedSensorConf_12.Size = New System.Drawing.Size(193, 49)
        Me._cmdSpeedSensorConf_12.TabIndex = 497
        Me._cmdSpeedSensorConf_12.Text = "Externen Geschwindigkeitssensor konfigureren"
        Me.ToolTip1.SetToolTip(Me._cmdSpeedSensorConf_12, "Click here to change speed sensor settings")
        Me._cmdSpeedSensorConf_12.UseVisualStyleBackColor = False
        Me._cmdSpeedSensorConf_12.Visible = False
        '
        '_cmdSpeedSensorConf_13
        '
        Me._cmdSpeedSensorConf_13.BackColor = System.Drawing.SystemColors.Control
        Me._cmdSpeedSensorConf_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdSpeedSensorConf_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdSpeedSensorConf_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdSpeedSensorConf_13.Location = New System.Drawing.Point(184, 40)
        Me._cmdSpeedSensorConf_13.Name = "_cmdSpeedSensorConf_13"
        Me._cmdSpeedSensorConf_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdSpeedSensorConf_13.Size = New System.Drawing.Size(193, 49)
        Me._cmdSpeedSensorConf_13.TabIndex = 498
        Me._cmdSpeedSensorConf_13.Text = "Externen Geschwindigkeitssensor konfigureren"
        Me.ToolTip1.SetToolTip(Me._cmdSpeedSensorConf_13, "Click here to change speed sensor settings")
        Me._cmdSpeedSensorConf_13.UseVisualStyleBackColor = False
        Me._cmdSpeedSensorConf_13.Visible = False
        '
        '_cmdSpeedSensorConf_14
        '
        Me._cmdSpeedSensorConf_14.BackColor = System.Drawing.SystemColors.Control
        Me._cmdSpeedSensorConf_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdSpeedSensorConf_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdSpeedSensorConf_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdSpeedSensorConf_14.Location = New System.Drawing.Point(183, 40)
        Me._cmdSpeedSensorConf_14.Name = "_cmdSpeedSensorConf_14"
        Me._cmdSpeedSensorConf_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdSpeedSensorConf_14.Size = New System.Drawing.Size(193, 49)
        Me._cmdSpeedSensorConf_14.TabIndex = 499
        Me._cmdSpeedSensorConf_14.Text = "Externen Geschwindigkeitssensor konfigureren"
        Me.ToolTip1.SetToolTip(Me._cmdSpeedSensorConf_14, "Click here to change speed sensor settings")
        Me._cmdSpeedSensorConf_14.UseVisualStyleBackColor = False
        Me._cmdSpeedSensorConf_14.Visible = False
        '
        '_cmdSpeedSensorConf_15
        '
        Me._cmdSpeedSensorConf_15.BackColor = System.Drawing.SystemColors.Control
        Me._cmdSpeedSensorConf_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdSpeedSensorConf_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdSpeedSensorConf_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdSpeedSensorConf_15.Location = New System.Drawing.Point(184, 41)
        Me._cmdSpeedSensorConf_15.Name = "_cmdSpeedSensorConf_15"
        Me._cmdSpeedSensorConf_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdSpeedSensorConf_15.Size = New System.Drawing.Size(193, 49)
        Me._cmdSpeedSensorConf_15.TabIndex = 500
        Me._cmdSpeedSensorConf_15.Text = "Externen Geschwindigkeitssensor konfigureren"
        Me.ToolTip1.SetToolTip(Me._cmdSpeedSensorConf_15, "Click here to change speed sensor settings")
        Me._cmdSpeedSensorConf_15.UseVisualStyleBackColor = False
        Me._cmdSpeedSensorConf_15.Visible = False
        '
        '_cmdSpeedSensorConf_16
        '
        Me._cmdSpeedSensorConf_16.BackColor = System.Drawing.SystemColors.Control
        Me._cmdSpeedSensorConf_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdSpeedSensorConf_16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdSpeedSensorConf_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdSpeedSensorConf_16.Location = New System.Drawing.Point(184, 40)
        Me._cmdSpeedSensorConf_16.Name = "_cmdSpeedSensorConf_16"
        Me._cmdSpeedSensorConf_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdSpeedSensorConf_16.Size = New System.Drawing.Size(193, 49)
        Me._cmdSpeedSensorConf_16.TabIndex = 501
        Me._cmdSpeedSensorConf_16.Text = "Externen Geschwindigkeitssensor konfigureren"
        Me.ToolTip1.SetToolTip(Me._cmdSpeedSensorConf_16, "Click here to change speed sensor settings")
        Me._cmdSpeedSensorConf_16.UseVisualStyleBackColor = False
        Me._cmdSpeedSensorConf_16.Visible = False
        '
        '_cmdSpeedSensorConf_17
        '
        Me._cmdSpeedSensorConf_17.BackColor = System.Drawing.SystemColors.Control
        Me._cmdSpeedSensorConf_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdSpeedSensorConf_17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdSpeedSensorConf_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdSpeedSensorConf_17.Location = New System.Drawing.Point(183, 40)
        Me._cmdSpeedSensorConf_17.Name = "_cmdSpeedSensorConf_17"
        Me._cmdSpeedSensorConf_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdSpeedSensorConf_17.Size = New System.Drawing.Size(193, 49)
        Me._cmdSpeedSensorConf_17.TabIndex = 502
        Me._cmdSpeedSensorConf_17.Text = "Externen Geschwindigkeitssensor konfigureren"
        Me.ToolTip1.SetToolTip(Me._cmdSpeedSensorConf_17, "Click here to change speed sensor settings")
        Me._cmdSpeedSensorConf_17.UseVisualStyleBackColor = False
        Me._cmdSpeedSensorConf_17.Visible = False
        '
        '_cmdSpeedSensorConf_18
        '
        Me._cmdSpeedSensorConf_18.BackColor = System.Drawing.SystemColors.Control
        Me._cmdSpeedSensorConf_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdSpeedSensorConf_18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdSpeedSensorConf_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdSpeedSensorConf_18.Location = New System.Drawing.Point(183, 41)
        Me._cmdSpeedSensorConf_18.Name = "_cmdSpeedSensorConf_18"
        Me._cmdSpeedSensorConf_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdSpeedSensorConf_18.Size = New System.Drawing.Size(193, 49)
        Me._cmdSpeedSensorConf_18.TabIndex = 503
        Me._cmdSpeedSensorConf_18.Text = "Externen Geschwindigkeitssensor konfigureren"
        Me.ToolTip1.SetToolTip(Me._cmdSpeedSensorConf_18, "Click here to change speed sensor settings")
        Me._cmdSpeedSensorConf_18.UseVisualStyleBackColor = False
        Me._cmdSpeedSensorConf_18.Visible = False
        '
        '_cmdSpeedSensorConf_19
        '
        Me._cmdSpeedSensorConf_19.BackColor = System.Drawing.SystemColors.Control
        Me._cmdSpeedSensorConf_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdSpeedSensorConf_19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdSpeedSensorConf_19.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdSpeedSensorConf_19.Location = New System.Drawing.Point(184, 40)
        Me._cmdSpeedSensorConf_19.Name = "_cmdSpeedSensorConf_19"
        Me._cmdSpeedSensorConf_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdSpeedSensorConf_19.Size = New System.Drawing.Size(193, 49)
        Me._cmdSpeedSensorConf_19.TabIndex = 504
        Me._cmdSpeedSensorConf_19.Text = "Externen Geschwindigkeitssensor konfigureren"
        Me.ToolTip1.SetToolTip(Me._cmdSpeedSensorConf_19, "Click here to change speed sensor settings")
        Me._cmdSpeedSensorConf_19.UseVisualStyleBackColor = False
        Me._cmdSpeedSensorConf_19.Visible = False
        '
        '_cmdSpeedSensorConf_20
        '
        Me._cmdSpeedSensorConf_20.BackColor = System.Drawing.SystemColors.Control
        Me._cmdSpeedSensorConf_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdSpeedSensorConf_20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdSpeedSensorConf_20.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdSpeedSensorConf_20.Location = New System.Drawing.Point(184, 40)
        Me._cmdSpeedSensorConf_20.Name = "_cmdSpeedSensorConf_20"
        Me._cmdSpeedSensorConf_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdSpeedSensorConf_20.Size = New System.Drawing.Size(193, 49)
        Me._cmdSpeedSensorConf_20.TabIndex = 505
        Me._cmdSpeedSensorConf_20.Text = "Externen Geschwindigkeitssensor konfigureren"
        Me.ToolTip1.SetToolTip(Me._cmdSpeedSensorConf_20, "Click here to change speed sensor settings")
        Me._cmdSpeedSensorConf_20.UseVisualStyleBackColor = False
        Me._cmdSpeedSensorConf_20.Visible = False
        '
        '_cmdSpeedSensorConf_21
        '
        Me._cmdSpeedSensorConf_21.BackColor = System.Drawing.SystemColors.Control
        Me._cmdSpeedSensorConf_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdSpeedSensorConf_21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdSpeedSensorConf_21.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdSpeedSensorConf_21.Location = New System.Drawing.Point(184, 40)
        Me._cmdSpeedSensorConf_21.Name = "_cmdSpeedSensorConf_21"
        Me._cmdSpeedSensorConf_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdSpeedSensorConf_21.Size = New System.Drawing.Size(193, 49)
        Me._cmdSpeedSensorConf_21.TabIndex = 506
        Me._cmdSpeedSensorConf_21.Text = "Externen Geschwindigkeitssensor konfigureren"
        Me.ToolTip1.SetToolTip(Me._cmdSpeedSensorConf_21, "Click here to change speed sensor settings")
        Me._cmdSpeedSensorConf_21.UseVisualStyleBackColor = False
        Me._cmdSpeedSensorConf_21.Visible = False
        '
        '_cmdSpeedSensorConf_22
        '
        Me._cmdSpeedSensorConf_22.BackColor = System.Drawing.SystemColors.Control
        Me._cmdSpeedSensorConf_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdSpeedSensorConf_22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdSpeedSensorConf_22.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdSpeedSensorConf_22.Location = New System.Drawing.Point(184, 40)
        Me._cmdSpeedSensorConf_22.Name = "_cmdSpeedSensorConf_22"
        Me._cmdSpeedSensorConf_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdSpeedSensorConf_22.Size = New System.Drawing.Size(193, 49)
        Me._cmdSpeedSensorConf_22.TabIndex = 507
        Me._cmdSpeedSensorConf_22.Text = "Externen Geschwindigkeitssensor konfigureren"
        Me.ToolTip1.SetToolTip(Me._cmdSpeedSensorConf_22, "Click here to change speed sensor settings")
        Me._cmdSpeedSensorConf_22.UseVisualStyleBackColor = False
        Me._cmdSpeedSensorConf_22.Visible = False
        '
        '_cmdSpeedSensorConf_23
        '
        Me._cmdSpeedSensorConf_23.BackColor = System.Drawing.SystemColors.Control
        Me._cmdSpeedSensorConf_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdSpeedSensorConf_23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdSpeedSensorConf_23.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdSpeedSensorConf_23.Location = New System.Drawing.Point(183, 41)
        Me._cmdSpeedSensorConf_23.Name = "_cmdSpeedSensorConf_23"
        Me._cmdSpeedSensorConf_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdSpeedSensorConf_23.Size = New System.Drawing.Size(193, 49)
        Me._cmdSpeedSensorConf_23.TabIndex = 508
        Me._cmdSpeedSensorConf_23.Text = "Externen Geschwindigkeitssensor konfigureren"
        Me.ToolTip1.SetToolTip(Me._cmdSpeedSensorConf_23, "Click here to change speed sensor settings")
        Me._cmdSpeedSensorConf_23.UseVisualStyleBackColor = False
        Me._cmdSpeedSensorConf_23.Visible = False
        '
        '_cmdSpeedSensorConf_24
        '
        Me._cmdSpeedSensorConf_24.BackColor = System.Drawing.SystemColors.Control
        Me._cmdSpeedSensorConf_24.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdSpeedSensorConf_24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdSpeedSensorConf_24.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdSpeedSensorConf_24.Location = New System.Drawing.Point(184, 41)
        Me._cmdSpeedSensorConf_24.Name = "_cmdSpeedSensorConf_24"
        Me._cmdSpeedSensorConf_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdSpeedSensorConf_24.Size = New System.Drawing.Size(193, 49)
        Me._cmdSpeedSensorConf_24.TabIndex = 509
        Me._cmdSpeedSensorConf_24.Text = "Externen Geschwindigkeitssensor konfigureren"
        Me.ToolTip1.SetToolTip(Me._cmdSpeedSensorConf_24, "Click here to change speed sensor settings")
        Me._cmdSpeedSensorConf_24.UseVisualStyleBackColor = False
        Me._cmdSpeedSensorConf_24.Visible = False
        '
        '_cmdSpeedSensorConf_25
        '
        Me._cmdSpeedSensorConf_25.BackColor = System.Drawing.SystemColors.Control
        Me._cmdSpeedSensorConf_25.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdSpeedSensorConf_25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdSpeedSensorConf_25.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdSpeedSensorConf_25.Location = New System.Drawing.Point(184, 40)
        Me._cmdSpeedSensorConf_25.Name = "_cmdSpeedSensorConf_25"
        Me._cmdSpeedSensorConf_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdSpeedSensorConf_25.Size = New System.Drawing.Size(193, 49)
        Me._cmdSpeedSensorConf_25.TabIndex = 510
        Me._cmdSpeedSensorConf_25.Text = "Externen Geschwindigkeitssensor konfigureren"
        Me.ToolTip1.SetToolTip(Me._cmdSpeedSensorConf_25, "Click here to change speed sensor settings")
        Me._cmdSpeedSensorConf_25.UseVisualStyleBackColor = False
        Me._cmdSpeedSensorConf_25.Visible = False
        '
        '_cmdSpeedSensorConf_26
        '
        Me._cmdSpeedSensorConf_26.BackColor = System.Drawing.SystemColors.Control
        Me._cmdSpeedSensorConf_26.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdSpeedSensorConf_26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdSpeedSensorConf_26.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdSpeedSensorConf_26.Location = New System.Drawing.Point(184, 40)
        Me._cmdSpeedSensorConf_26.Name = "_cmdSpeedSensorConf_26"
        Me._cmdSpeedSensorConf_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdSpeedSensorConf_26.Size = New System.Drawing.Size(193, 49)
        Me._cmdSpeedSensorConf_26.TabIndex = 511
        Me._cmdSpeedSensorConf_26.Text = "Externen Geschwindigkeitssensor konfigureren"
        Me.ToolTip1.SetToolTip(Me._cmdSpeedSensorConf_26, "Click here to change speed sensor settings")
        Me._cmdSpeedSensorConf_26.UseVisualStyleBackColor = False
        Me._cmdSpeedSensorConf_26.Visible = False
        '
        '_cmdSpeedSensorConf_27
        '
        Me._cmdSpeedSensorConf_27.BackColor = System.Drawing.SystemColors.Control
        Me._cmdSpeedSensorConf_27.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdSpeedSensorConf_27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdSpeedSensorConf_27.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdSpeedSensorConf_27.Location = New System.Drawing.Point(183, 40)
        Me._cmdSpeedSensorConf_27.Name = "_cmdSpeedSensorConf_27"
        Me._cmdSpeedSensorConf_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdSpeedSensorConf_27.Size = New System.Drawing.Size(193, 49)
        Me._cmdSpeedSensorConf_27.TabIndex = 512
        Me._cmdSpeedSensorConf_27.Text = "Externen Geschwindigkeitssensor konfigureren"
        Me.ToolTip1.SetToolTip(Me._cmdSpeedSensorConf_27, "Click here to change speed sensor settings")
        Me._cmdSpeedSensorConf_27.UseVisualStyleBackColor = False
        Me._cmdSpeedSensorConf_27.Visible = False
        '
        '_cmdSpeedSensorConf_28
        '
        Me._cmdSpeedSensorConf_28.BackColor = System.Drawing.SystemColors.Control
        Me._cmdSpeedSensorConf_28.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdSpeedSensorConf_28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdSpeedSensorConf_28.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdSpeedSensorConf_28.Location = New System.Drawing.Point(183, 40)
        Me._cmdSpeedSensorConf_28.Name = "_cmdSpeedSensorConf_28"
        Me._cmdSpeedSensorConf_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdSpeedSensorConf_28.Size = New System.Drawing.Size(193, 49)
        Me._cmdSpeedSensorConf_28.TabIndex = 513
        Me._cmdSpeedSensorConf_28.Text = "Externen Geschwindigkeitssensor konfigureren"
        Me.ToolTip1.SetToolTip(Me._cmdSpeedSensorConf_28, "Click here to change speed sensor settings")
        Me._cmdSpeedSensorConf_28.UseVisualStyleBackColor = False
        Me._cmdSpeedSensorConf_28.Visible = False
        '
        '_cmdSpeedSensorConf_29
        '
        Me._cmdSpeedSensorConf_29.BackColor = System.Drawing.SystemColors.Control
        Me._cmdSpeedSensorConf_29.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdSpeedSensorConf_29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdSpeedSensorConf_29.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdSpeedSensorConf_29.Location = New System.Drawing.Point(184, 41)
        Me._cmdSpeedSensorConf_29.Name = "_cmdSpeedSensorConf_29"
        Me._cmdSpeedSensorConf_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdSpeedSensorConf_29.Size = New System.Drawing.Size(193, 49)
        Me._cmdSpeedSensorConf_29.TabIndex = 514
        Me._cmdSpeedSensorConf_29.Text = "Externen Geschwindigkeitssensor konfigureren"
        Me.ToolTip1.SetToolTip(Me._cmdSpeedSensorConf_29, "Click here to change speed sensor settings")
        Me._cmdSpeedSensorConf_29.UseVisualStyleBackColor = False
        Me._cmdSpeedSensorConf_29.Visible = False
        '
        '_cmdSpeedSensorConf_30
        '
        Me._cmdSpeedSensorConf_30.BackColor = System.Drawing.SystemColors.Control
        Me._cmdSpeedSensorConf_30.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdSpeedSensorConf_30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdSpeedSensorConf_30.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdSpeedSensorConf_30.Location = New System.Drawing.Point(184, 40)
        Me._cmdSpeedSensorConf_30.Name = "_cmdSpeedSensorConf_30"
        Me._cmdSpeedSensorConf_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdSpeedSensorConf_30.Size = New System.Drawing.Size(193, 49)
        Me._cmdSpeedSensorConf_30.TabIndex = 515
        Me._cmdSpeedSensorConf_30.Text = "Externen Geschwindigkeitssensor konfigureren"
        Me.ToolTip1.SetToolTip(Me._cmdSpeedSensorConf_30, "Click here to change speed sensor settings")
        Me._cmdSpeedSensorConf_30.UseVisualStyleBackColor = False
        Me._cmdSpeedSensorConf_30.Visible = False
        '
        '_cmdSpeedSensorConf_31
        '
        Me._cmdSpeedSensorConf_31.BackColor = System.Drawing.SystemColors.Control
        Me._cmdSpeedSensorConf_31.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdSpeedSensorConf_31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdSpeedSensorConf_31.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdSpeedSensorConf_31.Location = New System.Drawing.Point(183, 40)
        Me._cmdSpeedSensorConf_31.Name = "_cmdSpeedSensorConf_31"
        Me._cmdSpeedSensorConf_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdSpeedSensorConf_31.Size = New System.Drawing.Size(193, 49)
        Me._cmdSpeedSensorConf_31.TabIndex = 516
        Me._cmdSpeedSensorConf_31.Text = "Externen Geschwindigkeitssensor konfigureren"
        Me.ToolTip1.SetToolTip(Me._cmdSpeedSensorConf_31, "Click here to change speed sensor settings")
        Me._cmdSpeedSensorConf_31.UseVisualStyleBackColor = False
        Me._cmdSpeedSensorConf_31.Visible = False
        '
        'tabSwitchInputs
        '
        Me.tabSwitchInputs.Controls.Add(Me._tabSwitchInputs_TabPage0)
        Me.tabSwitchInputs.Controls.Add(Me._tabSwitchInputs_TabPage1)
        Me.tabSwitchInputs.Controls.Add(Me._tabSwitchInputs_TabPage2)
        Me.tabSwitchInputs.Controls.Add(Me._tabSwitchInputs_TabPage3)
        Me.tabSwitchInputs.Controls.Add(Me._tabSwitchInputs_TabPage4)
        Me.tabSwitchInputs.Controls.Add(Me._tabSwitchInputs_TabPage5)
        Me.tabSwitchInputs.Controls.Add(Me._tabSwitchInputs_TabPage6)
        Me.tabSwitchInputs.Controls.Add(Me._tabSwitchInputs_TabPage7)
        Me.tabSwitchInputs.Controls.Add(Me._tabSwitchInputs_TabPage8)
        Me.tabSwitchInputs.Controls.Add(Me._tabSwitchInputs_TabPage9)
        Me.tabSwitchInputs.Controls.Add(Me._tabSwitchInputs_TabPage10)
        Me.tabSwitchInputs.Controls.Add(Me._tabSwitchInputs_TabPage11)
        Me.tabSwitchInputs.Controls.Add(Me._tabSwitchInputs_TabPage12)
        Me.tabSwitchInputs.Controls.Add(Me._tabSwitchInputs_TabPage13)
        Me.tabSwitchInputs.Controls.Add(Me._tabSwitchInputs_TabPage14)
        Me.tabSwitchInputs.Controls.Add(Me._tabSwitchInputs_TabPage15)
        Me.tabSwitchInputs.Controls.Add(Me._tabSwitchInputs_TabPage16)
        Me.tabSwitchInputs.Controls.Add(Me._tabSwitchInputs_TabPage17)
        Me.tabSwitchInputs.Controls.Add(Me._tabSwitchInputs_TabPage18)
        Me.tabSwitchInputs.Controls.Add(Me._tabSwitchInputs_TabPage19)
        Me.tabSwitchInputs.Controls.Add(Me._tabSwitchInputs_TabPage20)
        Me.tabSwitchInputs.Controls.Add(Me._tabSwitchInputs_TabPage21)
        Me.tabSwitchInputs.Controls.Add(Me._tabSwitchInputs_TabPage22)
        Me.tabSwitchInputs.Controls.Add(Me._tabSwitchInputs_TabPage23)
        Me.tabSwitchInputs.Controls.Add(Me._tabSwitchInputs_TabPage24)
        Me.tabSwitchInputs.Controls.Add(Me._tabSwitchInputs_TabPage25)
        Me.tabSwitchInputs.Controls.Add(Me._tabSwitchInputs_TabPage26)
        Me.tabSwitchInputs.Controls.Add(Me._tabSwitchInputs_TabPage27)
        Me.tabSwitchInputs.Controls.Add(Me._tabSwitchInputs_TabPage28)
        Me.tabSwitchInputs.Controls.Add(Me._tabSwitchInputs_TabPage29)
        Me.tabSwitchInputs.Controls.Add(Me._tabSwitchInputs_TabPage30)
        Me.tabSwitchInputs.Controls.Add(Me._tabSwitchInputs_TabPage31)
        Me.tabSwitchInputs.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabSwitchInputs.ItemSize = New System.Drawing.Size(42, 18)
        Me.tabSwitchInputs.Location = New System.Drawing.Point(8, 8)
        Me.tabSwitchInputs.Multiline = True
        Me.tabSwitchInputs.Name = "tabSwitchInputs"
        Me.tabSwitchInputs.SelectedIndex = 0
        Me.tabSwitchInputs.Size = New System.Drawing.Size(753, 249)
        Me.tabSwitchInputs.TabIndex = 0
        '
        '_tabSwitchInputs_TabPage0
        '
        Me._tabSwitchInputs_TabPage0.Controls.Add(Me._fraDefineInput_0)
        Me._tabSwitchInputs_TabPage0.Location = New System.Drawing.Point(4, 58)
        Me._tabSwitchInputs_TabPage0.Name = "_tabSwitchInputs_TabPage0"
        Me._tabSwitchInputs_TabPage0.Size = New System.Drawing.Size(745, 187)
        Me._tabSwitchInputs_TabPage0.TabIndex = 0
        Me._tabSwitchInputs_TabPage0.Text = "Tab 0"
        '
        '_fraDefineInput_0
        '
        Me._fraDefineInput_0.BackColor = System.Drawing.SystemColors.Control
        Me._fraDefineInput_0.Controls.Add(Me._txtDEFAULT_BY_ERROR_0)
        Me._fraDefineInput_0.Controls.Add(Me._txtInputMAX_0)
        Me._fraDefineInput_0.Controls.Add(Me._txtInputMIN_0)
        Me._fraDefineInput_0.Controls.Add(Me._txtTEMP_XX_KONST_0)
        Me._fraDefineInput_0.Controls.Add(Me._chkConstantValue_0)
        Me._fraDefineInput_0.Controls.Add(Me._cmbInputType_0)
        Me._fraDefineInput_0.Controls.Add(Me._lblDEFAULT_BY_ERROR_0)
        Me._fraDefineInput_0.Controls.Add(Me._lblInputMAXUnit_0)
        Me._fraDefineInput_0.Controls.Add(Me._lblInputMAX_0)
        Me._fraDefineInput_0.Controls.Add(Me._lblInputMINUnit_0)
        Me._fraDefineInput_0.Controls.Add(Me._lblInputMIN_0)
        Me._fraDefineInput_0.Controls.Add(Me._lblCTEMP_XX_KONST_0)
        Me._fraDefineInput_0.Controls.Add(Me._lblConstantValue_0)
        Me._fraDefineInput_0.Controls.Add(Me._lblInputType_0)
        Me._fraDefineInput_0.Controls.Add(Me._cmdSpeedSensorConf_0)
        Me._fraDefineInput_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fraDefineInput_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraDefineInput.SetIndex(Me._fraDefineInput_0, CType(0, Short))
        Me._fraDefineInput_0.Location = New System.Drawing.Point(3, 31)
        Me._fraDefineInput_0.Name = "_fraDefineInput_0"
        Me._fraDefineInput_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraDefineInput_0.Size = New System.Drawing.Size(721, 153)
        Me._fraDefineInput_0.TabIndex = 4
        Me._fraDefineInput_0.TabStop = False
        Me._fraDefineInput_0.Text = "Eingang definieren"
        '
        '_txtDEFAULT_BY_ERROR_0
        '
        Me._txtDEFAULT_BY_ERROR_0.AcceptsReturn = True
        Me._txtDEFAULT_BY_ERROR_0.BackColor = System.Drawing.SystemColors.Window
        Me._txtDEFAULT_BY_ERROR_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtDEFAULT_BY_ERROR_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtDEFAULT_BY_ERROR_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDEFAULT_BY_ERROR.SetIndex(Me._txtDEFAULT_BY_ERROR_0, CType(0, Short))
        Me._txtDEFAULT_BY_ERROR_0.Location = New System.Drawing.Point(184, 96)
        Me._txtDEFAULT_BY_ERROR_0.MaxLength = 0
        Me._txtDEFAULT_BY_ERROR_0.Name = "_txtDEFAULT_BY_ERROR_0"
        Me._txtDEFAULT_BY_ERROR_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtDEFAULT_BY_ERROR_0.Size = New System.Drawing.Size(113, 23)
        Me._txtDEFAULT_BY_ERROR_0.TabIndex = 420
        Me._txtDEFAULT_BY_ERROR_0.Text = "0"
        '
        '_txtInputMAX_0
        '
        Me._txtInputMAX_0.AcceptsReturn = True
        Me._txtInputMAX_0.BackColor = System.Drawing.SystemColors.Window
        Me._txtInputMAX_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtInputMAX_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtInputMAX_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtInputMAX.SetIndex(Me._txtInputMAX_0, CType(0, Short))
        Me._txtInputMAX_0.Location = New System.Drawing.Point(504, 40)
        Me._txtInputMAX_0.MaxLength = 0
        Me._txtInputMAX_0.Name = "_txtInputMAX_0"
        Me._txtInputMAX_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtInputMAX_0.Size = New System.Drawing.Size(113, 23)
        Me._txtInputMAX_0.TabIndex = 14
        Me._txtInputMAX_0.Text = "10"
        '
        '_txtInputMIN_0
        '
        Me._txtInputMIN_0.AcceptsReturn = True
        Me._txtInputMIN_0.BackColor = System.Drawing.SystemColors.Window
        Me._txtInputMIN_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtInputMIN_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtInputMIN_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtInputMIN.SetIndex(Me._txtInputMIN_0, CType(0, Short))
        Me._txtInputMIN_0.Location = New System.Drawing.Point(504, 16)
        Me._txtInputMIN_0.MaxLength = 0
        Me._txtInputMIN_0.Name = "_txtInputMIN_0"
        Me._txtInputMIN_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtInputMIN_0.Size = New System.Drawing.Size(113, 23)
        Me._txtInputMIN_0.TabIndex = 11
        Me._txtInputMIN_0.Text = "0"
        '
        '_txtTEMP_XX_KONST_0
        '
        Me._txtTEMP_XX_KONST_0.AcceptsReturn = True
        Me._txtTEMP_XX_KONST_0.BackColor = System.Drawing.SystemColors.Window
        Me._txtTEMP_XX_KONST_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtTEMP_XX_KONST_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtTEMP_XX_KONST_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTEMP_XX_KONST.SetIndex(Me._txtTEMP_XX_KONST_0, CType(0, Short))
        Me._txtTEMP_XX_KONST_0.Location = New System.Drawing.Point(184, 64)
        Me._txtTEMP_XX_KONST_0.MaxLength = 0
        Me._txtTEMP_XX_KONST_0.Name = "_txtTEMP_XX_KONST_0"
        Me._txtTEMP_XX_KONST_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtTEMP_XX_KONST_0.Size = New System.Drawing.Size(113, 23)
        Me._txtTEMP_XX_KONST_0.TabIndex = 10
        Me._txtTEMP_XX_KONST_0.Text = "20"
        Me._txtTEMP_XX_KONST_0.Visible = False
        '
        '_chkConstantValue_0
        '
        Me._chkConstantValue_0.BackColor = System.Drawing.SystemColors.Control
        Me._chkConstantValue_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkConstantValue_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkConstantValue_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkConstantValue.SetIndex(Me._chkConstantValue_0, CType(0, Short))
        Me._chkConstantValue_0.Location = New System.Drawing.Point(184, 40)
        Me._chkConstantValue_0.Name = "_chkConstantValue_0"
        Me._chkConstantValue_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkConstantValue_0.Size = New System.Drawing.Size(17, 17)
        Me._chkConstantValue_0.TabIndex = 7
        Me._chkConstantValue_0.UseVisualStyleBackColor = False
        '
        '_cmbInputType_0
        '
        Me._cmbInputType_0.BackColor = System.Drawing.SystemColors.Window
        Me._cmbInputType_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmbInputType_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cmbInputType_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmbInputType_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbInputType.SetIndex(Me._cmbInputType_0, CType(0, Short))
        Me._cmbInputType_0.Location = New System.Drawing.Point(184, 16)
        Me._cmbInputType_0.Name = "_cmbInputType_0"
        Me._cmbInputType_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmbInputType_0.Size = New System.Drawing.Size(180, 24)
        Me._cmbInputType_0.TabIndex = 5
        '
        '_lblDEFAULT_BY_ERROR_0
        '
        Me._lblDEFAULT_BY_ERROR_0.BackColor = System.Drawing.SystemColors.Control
        Me._lblDEFAULT_BY_ERROR_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDEFAULT_BY_ERROR_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDEFAULT_BY_ERROR_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDEFAULT_BY_ERROR.SetIndex(Me._lblDEFAULT_BY_ERROR_0, CType(0, Short))
        Me._lblDEFAULT_BY_ERROR_0.Location = New System.Drawing.Point(8, 96)
        Me._lblDEFAULT_BY_ERROR_0.Name = "_lblDEFAULT_BY_ERROR_0"
        Me._lblDEFAULT_BY_ERROR_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDEFAULT_BY_ERROR_0.Size = New System.Drawing.Size(169, 24)
        Me._lblDEFAULT_BY_ERROR_0.TabIndex = 421
        Me._lblDEFAULT_BY_ERROR_0.Text = "Fehlerwert"
        Me._lblDEFAULT_BY_ERROR_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblInputMAXUnit_0
        '
        Me._lblInputMAXUnit_0.BackColor = System.Drawing.SystemColors.Control
        Me._lblInputMAXUnit_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInputMAXUnit_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblInputMAXUnit_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInputMAXUnit.SetIndex(Me._lblInputMAXUnit_0, CType(0, Short))
        Me._lblInputMAXUnit_0.Location = New System.Drawing.Point(624, 40)
        Me._lblInputMAXUnit_0.Name = "_lblInputMAXUnit_0"
        Me._lblInputMAXUnit_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInputMAXUnit_0.Size = New System.Drawing.Size(65, 24)
        Me._lblInputMAXUnit_0.TabIndex = 16
        '
        '_lblInputMAX_0
        '
        Me._lblInputMAX_0.BackColor = System.Drawing.SystemColors.Control
        Me._lblInputMAX_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInputMAX_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblInputMAX_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInputMAX.SetIndex(Me._lblInputMAX_0, CType(0, Short))
        Me._lblInputMAX_0.Location = New System.Drawing.Point(328, 40)
        Me._lblInputMAX_0.Name = "_lblInputMAX_0"
        Me._lblInputMAX_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInputMAX_0.Size = New System.Drawing.Size(169, 24)
        Me._lblInputMAX_0.TabIndex = 15
        Me._lblInputMAX_0.Text = "Wert bei 20mA"
        Me._lblInputMAX_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblInputMINUnit_0
        '
        Me._lblInputMINUnit_0.BackColor = System.Drawing.SystemColors.Control
        Me._lblInputMINUnit_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInputMINUnit_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblInputMINUnit_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInputMINUnit.SetIndex(Me._lblInputMINUnit_0, CType(0, Short))
        Me._lblInputMINUnit_0.Location = New System.Drawing.Point(624, 16)
        Me._lblInputMINUnit_0.Name = "_lblInputMINUnit_0"
        Me._lblInputMINUnit_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInputMINUnit_0.Size = New System.Drawing.Size(65, 24)
        Me._lblInputMINUnit_0.TabIndex = 13
        '
        '_lblInputMIN_0
        '
        Me._lblInputMIN_0.BackColor = System.Drawing.SystemColors.Control
        Me._lblInputMIN_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInputMIN_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblInputMIN_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInputMIN.SetIndex(Me._lblInputMIN_0, CType(0, Short))
        Me._lblInputMIN_0.Location = New System.Drawing.Point(328, 16)
        Me._lblInputMIN_0.Name = "_lblInputMIN_0"
        Me._lblInputMIN_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInputMIN_0.Size = New System.Drawing.Size(169, 24)
        Me._lblInputMIN_0.TabIndex = 12
        Me._lblInputMIN_0.Text = "Wert bei 4mA"
        Me._lblInputMIN_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblCTEMP_XX_KONST_0
        '
        Me._lblCTEMP_XX_KONST_0.BackColor = System.Drawing.SystemColors.Control
        Me._lblCTEMP_XX_KONST_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblCTEMP_XX_KONST_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCTEMP_XX_KONST_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCTEMP_XX_KONST.SetIndex(Me._lblCTEMP_XX_KONST_0, CType(0, Short))
        Me._lblCTEMP_XX_KONST_0.Location = New System.Drawing.Point(6, 64)
        Me._lblCTEMP_XX_KONST_0.Name = "_lblCTEMP_XX_KONST_0"
        Me._lblCTEMP_XX_KONST_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCTEMP_XX_KONST_0.Size = New System.Drawing.Size(169, 25)
        Me._lblCTEMP_XX_KONST_0.TabIndex = 9
        Me._lblCTEMP_XX_KONST_0.Text = "Vorgabe konstante Temperatur"
        Me._lblCTEMP_XX_KONST_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblConstantValue_0
        '
        Me._lblConstantValue_0.BackColor = System.Drawing.SystemColors.Control
        Me._lblConstantValue_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblConstantValue_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblConstantValue_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblConstantValue.SetIndex(Me._lblConstantValue_0, CType(0, Short))
        Me._lblConstantValue_0.Location = New System.Drawing.Point(8, 40)
        Me._lblConstantValue_0.Name = "_lblConstantValue_0"
        Me._lblConstantValue_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblConstantValue_0.Size = New System.Drawing.Size(169, 25)
        Me._lblConstantValue_0.TabIndex = 8
        Me._lblConstantValue_0.Text = "Konstantwert Ja/Nein"
        Me._lblConstantValue_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblInputType_0
        '
        Me._lblInputType_0.BackColor = System.Drawing.SystemColors.Control
        Me._lblInputType_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInputType_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblInputType_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInputType.SetIndex(Me._lblInputType_0, CType(0, Short))
        Me._lblInputType_0.Location = New System.Drawing.Point(8, 19)
        Me._lblInputType_0.Name = "_lblInputType_0"
        Me._lblInputType_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInputType_0.Size = New System.Drawing.Size(169, 20)
        Me._lblInputType_0.TabIndex = 6
        Me._lblInputType_0.Text = "Eingangstyp"
        Me._lblInputType_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_tabSwitchInputs_TabPage1
        '
        Me._tabSwitchInputs_TabPage1.Controls.Add(Me._fraDefineInput_1)
        Me._tabSwitchInputs_TabPage1.Location = New System.Drawing.Point(4, 58)
        Me._tabSwitchInputs_TabPage1.Name = "_tabSwitchInputs_TabPage1"
        Me._tabSwitchInputs_TabPage1.Size = New System.Drawing.Size(745, 187)
        Me._tabSwitchInputs_TabPage1.TabIndex = 1
        Me._tabSwitchInputs_TabPage1.Text = "Tab 1"
        '
        '_fraDefineInput_1
        '
        Me._fraDefineInput_1.BackColor = System.Drawing.SystemColors.Control
        Me._fraDefineInput_1.Controls.Add(Me._txtDEFAULT_BY_ERROR_1)
        Me._fraDefineInput_1.Controls.Add(Me._cmbInputType_1)
        Me._fraDefineInput_1.Controls.Add(Me._chkConstantValue_1)
        Me._fraDefineInput_1.Controls.Add(Me._txtTEMP_XX_KONST_1)
        Me._fraDefineInput_1.Controls.Add(Me._txtInputMIN_1)
        Me._fraDefineInput_1.Controls.Add(Me._txtInputMAX_1)
        Me._fraDefineInput_1.Controls.Add(Me._lblDEFAULT_BY_ERROR_1)
        Me._fraDefineInput_1.Controls.Add(Me._lblInputType_1)
        Me._fraDefineInput_1.Controls.Add(Me._lblConstantValue_1)
        Me._fraDefineInput_1.Controls.Add(Me._lblCTEMP_XX_KONST_1)
        Me._fraDefineInput_1.Controls.Add(Me._lblInputMIN_1)
        Me._fraDefineInput_1.Controls.Add(Me._lblInputMINUnit_1)
        Me._fraDefineInput_1.Controls.Add(Me._lblInputMAX_1)
        Me._fraDefineInput_1.Controls.Add(Me._lblInputMAXUnit_1)
        Me._fraDefineInput_1.Controls.Add(Me._cmdSpeedSensorConf_1)
        Me._fraDefineInput_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fraDefineInput_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraDefineInput.SetIndex(Me._fraDefineInput_1, CType(1, Short))
        Me._fraDefineInput_1.Location = New System.Drawing.Point(15, 19)
        Me._fraDefineInput_1.Name = "_fraDefineInput_1"
        Me._fraDefineInput_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraDefineInput_1.Size = New System.Drawing.Size(697, 153)
        Me._fraDefineInput_1.TabIndex = 17
        Me._fraDefineInput_1.TabStop = False
        Me._fraDefineInput_1.Text = "Eingang definieren"
        '
        '_txtDEFAULT_BY_ERROR_1
        '
        Me._txtDEFAULT_BY_ERROR_1.AcceptsReturn = True
        Me._txtDEFAULT_BY_ERROR_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtDEFAULT_BY_ERROR_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtDEFAULT_BY_ERROR_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtDEFAULT_BY_ERROR_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDEFAULT_BY_ERROR.SetIndex(Me._txtDEFAULT_BY_ERROR_1, CType(1, Short))
        Me._txtDEFAULT_BY_ERROR_1.Location = New System.Drawing.Point(184, 96)
        Me._txtDEFAULT_BY_ERROR_1.MaxLength = 0
        Me._txtDEFAULT_BY_ERROR_1.Name = "_txtDEFAULT_BY_ERROR_1"
        Me._txtDEFAULT_BY_ERROR_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtDEFAULT_BY_ERROR_1.Size = New System.Drawing.Size(113, 23)
        Me._txtDEFAULT_BY_ERROR_1.TabIndex = 422
        Me._txtDEFAULT_BY_ERROR_1.Text = "0"
        '
        '_cmbInputType_1
        '
        Me._cmbInputType_1.BackColor = System.Drawing.SystemColors.Window
        Me._cmbInputType_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmbInputType_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cmbInputType_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmbInputType_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbInputType.SetIndex(Me._cmbInputType_1, CType(1, Short))
        Me._cmbInputType_1.Location = New System.Drawing.Point(184, 16)
        Me._cmbInputType_1.Name = "_cmbInputType_1"
        Me._cmbInputType_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmbInputType_1.Size = New System.Drawing.Size(192, 24)
        Me._cmbInputType_1.TabIndex = 22
        '
        '_chkConstantValue_1
        '
        Me._chkConstantValue_1.BackColor = System.Drawing.SystemColors.Control
        Me._chkConstantValue_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkConstantValue_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkConstantValue_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkConstantValue.SetIndex(Me._chkConstantValue_1, CType(1, Short))
        Me._chkConstantValue_1.Location = New System.Drawing.Point(184, 40)
        Me._chkConstantValue_1.Name = "_chkConstantValue_1"
        Me._chkConstantValue_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkConstantValue_1.Size = New System.Drawing.Size(17, 17)
        Me._chkConstantValue_1.TabIndex = 21
        Me._chkConstantValue_1.UseVisualStyleBackColor = False
        '
        '_txtTEMP_XX_KONST_1
        '
        Me._txtTEMP_XX_KONST_1.AcceptsReturn = True
        Me._txtTEMP_XX_KONST_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtTEMP_XX_KONST_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtTEMP_XX_KONST_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtTEMP_XX_KONST_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTEMP_XX_KONST.SetIndex(Me._txtTEMP_XX_KONST_1, CType(1, Short))
        Me._txtTEMP_XX_KONST_1.Location = New System.Drawing.Point(184, 64)
        Me._txtTEMP_XX_KONST_1.MaxLength = 0
        Me._txtTEMP_XX_KONST_1.Name = "_txtTEMP_XX_KONST_1"
        Me._txtTEMP_XX_KONST_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtTEMP_XX_KONST_1.Size = New System.Drawing.Size(113, 23)
        Me._txtTEMP_XX_KONST_1.TabIndex = 20
        Me._txtTEMP_XX_KONST_1.Text = "20"
        Me._txtTEMP_XX_KONST_1.Visible = False
        '
        '_txtInputMIN_1
        '
        Me._txtInputMIN_1.AcceptsReturn = True
        Me._txtInputMIN_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtInputMIN_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtInputMIN_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtInputMIN_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtInputMIN.SetIndex(Me._txtInputMIN_1, CType(1, Short))
        Me._txtInputMIN_1.Location = New System.Drawing.Point(504, 16)
        Me._txtInputMIN_1.MaxLength = 0
        Me._txtInputMIN_1.Name = "_txtInputMIN_1"
        Me._txtInputMIN_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtInputMIN_1.Size = New System.Drawing.Size(113, 23)
        Me._txtInputMIN_1.TabIndex = 19
        Me._txtInputMIN_1.Text = "0"
        '
        '_txtInputMAX_1
        '
        Me._txtInputMAX_1.AcceptsReturn = True
        Me._txtInputMAX_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtInputMAX_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtInputMAX_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtInputMAX_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtInputMAX.SetIndex(Me._txtInputMAX_1, CType(1, Short))
        Me._txtInputMAX_1.Location = New System.Drawing.Point(504, 40)
        Me._txtInputMAX_1.MaxLength = 0
        Me._txtInputMAX_1.Name = "_txtInputMAX_1"
        Me._txtInputMAX_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtInputMAX_1.Size = New System.Drawing.Size(113, 23)
        Me._txtInputMAX_1.TabIndex = 18
        Me._txtInputMAX_1.Text = "10"
        '
        '_lblDEFAULT_BY_ERROR_1
        '
        Me._lblDEFAULT_BY_ERROR_1.BackColor = System.Drawing.SystemColors.Control
        Me._lblDEFAULT_BY_ERROR_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDEFAULT_BY_ERROR_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDEFAULT_BY_ERROR_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDEFAULT_BY_ERROR.SetIndex(Me._lblDEFAULT_BY_ERROR_1, CType(1, Short))
        Me._lblDEFAULT_BY_ERROR_1.Location = New System.Drawing.Point(8, 96)
        Me._lblDEFAULT_BY_ERROR_1.Name = "_lblDEFAULT_BY_ERROR_1"
        Me._lblDEFAULT_BY_ERROR_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDEFAULT_BY_ERROR_1.Size = New System.Drawing.Size(169, 24)
        Me._lblDEFAULT_BY_ERROR_1.TabIndex = 423
        Me._lblDEFAULT_BY_ERROR_1.Text = "Fehlerwert"
        Me._lblDEFAULT_BY_ERROR_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblInputType_1
        '
        Me._lblInputType_1.BackColor = System.Drawing.SystemColors.Control
        Me._lblInputType_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInputType_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblInputType_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInputType.SetIndex(Me._lblInputType_1, CType(1, Short))
        Me._lblInputType_1.Location = New System.Drawing.Point(8, 19)
        Me._lblInputType_1.Name = "_lblInputType_1"
        Me._lblInputType_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInputType_1.Size = New System.Drawing.Size(169, 17)
        Me._lblInputType_1.TabIndex = 29
        Me._lblInputType_1.Text = "Eingangstyp"
        Me._lblInputType_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblConstantValue_1
        '
        Me._lblConstantValue_1.BackColor = System.Drawing.SystemColors.Control
        Me._lblConstantValue_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblConstantValue_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblConstantValue_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblConstantValue.SetIndex(Me._lblConstantValue_1, CType(1, Short))
        Me._lblConstantValue_1.Location = New System.Drawing.Point(8, 40)
        Me._lblConstantValue_1.Name = "_lblConstantValue_1"
        Me._lblConstantValue_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblConstantValue_1.Size = New System.Drawing.Size(169, 25)
        Me._lblConstantValue_1.TabIndex = 28
        Me._lblConstantValue_1.Text = "Konstantwert Ja/Nein"
        Me._lblConstantValue_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblCTEMP_XX_KONST_1
        '
        Me._lblCTEMP_XX_KONST_1.BackColor = System.Drawing.SystemColors.Control
        Me._lblCTEMP_XX_KONST_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblCTEMP_XX_KONST_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblCTEMP_XX_KONST_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCTEMP_XX_KONST.SetIndex(Me._lblCTEMP_XX_KONST_1, CType(1, Short))
        Me._lblCTEMP_XX_KONST_1.Location = New System.Drawing.Point(8, 64)
        Me._lblCTEMP_XX_KONST_1.Name = "_lblCTEMP_XX_KONST_1"
        Me._lblCTEMP_XX_KONST_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblCTEMP_XX_KONST_1.Size = New System.Drawing.Size(169, 25)
        Me._lblCTEMP_XX_KONST_1.TabIndex = 27
        Me._lblCTEMP_XX_KONST_1.Text = "Vorgabe konstante Temperatur"
        Me._lblCTEMP_XX_KONST_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblInputMIN_1
        '
        Me._lblInputMIN_1.BackColor = System.Drawing.SystemColors.Control
        Me._lblInputMIN_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInputMIN_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblInputMIN_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInputMIN.SetIndex(Me._lblInputMIN_1, CType(1, Short))
    End Sub

#End Region
End Class
