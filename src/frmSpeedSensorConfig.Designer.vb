<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmSpeedSensorConfig
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        Try
            If Disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(Disposing)
        End Try
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSpeedSensorConfig))
        Me.fraSpeedSensorConfig = New System.Windows.Forms.GroupBox()
        Me.txtDEADBAND = New System.Windows.Forms.TextBox()
        Me.txtUPPER = New System.Windows.Forms.TextBox()
        Me.txtLOWER = New System.Windows.Forms.TextBox()
        Me.txtInputMIN = New System.Windows.Forms.TextBox()
        Me.txtInputMAX = New System.Windows.Forms.TextBox()
        Me.txtLEVEL = New System.Windows.Forms.TextBox()
        Me.chkFAIL = New System.Windows.Forms.CheckBox()
        Me.lblInfo = New System.Windows.Forms.Label()
        Me.lblDEADBAND = New System.Windows.Forms.Label()
        Me.lblUPPER = New System.Windows.Forms.Label()
        Me.lblLOWER = New System.Windows.Forms.Label()
        Me.lblInputMIN = New System.Windows.Forms.Label()
        Me.lblLEVEL = New System.Windows.Forms.Label()
        Me.lblFAIL = New System.Windows.Forms.Label()
        Me.lblInputMAX = New System.Windows.Forms.Label()
        Me.barInfo = New System.Windows.Forms.StatusStrip()
        Me._barInfo_Panel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me._barInfo_Panel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.fraSpeedSensorConfig.SuspendLayout()
        Me.barInfo.SuspendLayout()
        Me.SuspendLayout()
        '
        'fraSpeedSensorConfig
        '
        Me.fraSpeedSensorConfig.BackColor = System.Drawing.SystemColors.Control
        Me.fraSpeedSensorConfig.Controls.Add(Me.txtDEADBAND)
        Me.fraSpeedSensorConfig.Controls.Add(Me.txtUPPER)
        Me.fraSpeedSensorConfig.Controls.Add(Me.txtLOWER)
        Me.fraSpeedSensorConfig.Controls.Add(Me.txtInputMIN)
        Me.fraSpeedSensorConfig.Controls.Add(Me.txtInputMAX)
        Me.fraSpeedSensorConfig.Controls.Add(Me.txtLEVEL)
        Me.fraSpeedSensorConfig.Controls.Add(Me.chkFAIL)
        Me.fraSpeedSensorConfig.Controls.Add(Me.lblInfo)
        Me.fraSpeedSensorConfig.Controls.Add(Me.lblDEADBAND)
        Me.fraSpeedSensorConfig.Controls.Add(Me.lblUPPER)
        Me.fraSpeedSensorConfig.Controls.Add(Me.lblLOWER)
        Me.fraSpeedSensorConfig.Controls.Add(Me.lblInputMIN)
        Me.fraSpeedSensorConfig.Controls.Add(Me.lblLEVEL)
        Me.fraSpeedSensorConfig.Controls.Add(Me.lblFAIL)
        Me.fraSpeedSensorConfig.Controls.Add(Me.lblInputMAX)
        Me.fraSpeedSensorConfig.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraSpeedSensorConfig.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraSpeedSensorConfig.Location = New System.Drawing.Point(11, 0)
        Me.fraSpeedSensorConfig.Margin = New System.Windows.Forms.Padding(4)
        Me.fraSpeedSensorConfig.Name = "fraSpeedSensorConfig"
        Me.fraSpeedSensorConfig.Padding = New System.Windows.Forms.Padding(4)
        Me.fraSpeedSensorConfig.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraSpeedSensorConfig.Size = New System.Drawing.Size(513, 297)
        Me.fraSpeedSensorConfig.TabIndex = 4
        Me.fraSpeedSensorConfig.TabStop = False
        Me.fraSpeedSensorConfig.Text = "Sektion / Externer Geschwindigkeitssensor"
        '
        'txtDEADBAND
        '
        Me.txtDEADBAND.AcceptsReturn = True
        Me.txtDEADBAND.BackColor = System.Drawing.SystemColors.Window
        Me.txtDEADBAND.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDEADBAND.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDEADBAND.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDEADBAND.Location = New System.Drawing.Point(341, 256)
        Me.txtDEADBAND.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDEADBAND.MaxLength = 0
        Me.txtDEADBAND.Name = "txtDEADBAND"
        Me.txtDEADBAND.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDEADBAND.Size = New System.Drawing.Size(149, 23)
        Me.txtDEADBAND.TabIndex = 16
        Me.txtDEADBAND.Text = "0"
        '
        'txtUPPER
        '
        Me.txtUPPER.AcceptsReturn = True
        Me.txtUPPER.BackColor = System.Drawing.SystemColors.Window
        Me.txtUPPER.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtUPPER.Enabled = False
        Me.txtUPPER.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUPPER.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtUPPER.Location = New System.Drawing.Point(341, 197)
        Me.txtUPPER.Margin = New System.Windows.Forms.Padding(4)
        Me.txtUPPER.MaxLength = 0
        Me.txtUPPER.Name = "txtUPPER"
        Me.txtUPPER.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtUPPER.Size = New System.Drawing.Size(149, 23)
        Me.txtUPPER.TabIndex = 13
        Me.txtUPPER.Text = "0"
        '
        'txtLOWER
        '
        Me.txtLOWER.AcceptsReturn = True
        Me.txtLOWER.BackColor = System.Drawing.SystemColors.Window
        Me.txtLOWER.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtLOWER.Enabled = False
        Me.txtLOWER.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLOWER.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtLOWER.Location = New System.Drawing.Point(341, 226)
        Me.txtLOWER.Margin = New System.Windows.Forms.Padding(4)
        Me.txtLOWER.MaxLength = 0
        Me.txtLOWER.Name = "txtLOWER"
        Me.txtLOWER.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtLOWER.Size = New System.Drawing.Size(149, 23)
        Me.txtLOWER.TabIndex = 12
        Me.txtLOWER.Text = "0"
        '
        'txtInputMIN
        '
        Me.txtInputMIN.AcceptsReturn = True
        Me.txtInputMIN.BackColor = System.Drawing.SystemColors.Window
        Me.txtInputMIN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtInputMIN.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInputMIN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtInputMIN.Location = New System.Drawing.Point(341, 79)
        Me.txtInputMIN.Margin = New System.Windows.Forms.Padding(4)
        Me.txtInputMIN.MaxLength = 0
        Me.txtInputMIN.Name = "txtInputMIN"
        Me.txtInputMIN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtInputMIN.Size = New System.Drawing.Size(149, 23)
        Me.txtInputMIN.TabIndex = 9
        Me.txtInputMIN.Text = "0"
        '
        'txtInputMAX
        '
        Me.txtInputMAX.AcceptsReturn = True
        Me.txtInputMAX.BackColor = System.Drawing.SystemColors.Window
        Me.txtInputMAX.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtInputMAX.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInputMAX.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtInputMAX.Location = New System.Drawing.Point(341, 108)
        Me.txtInputMAX.Margin = New System.Windows.Forms.Padding(4)
        Me.txtInputMAX.MaxLength = 0
        Me.txtInputMAX.Name = "txtInputMAX"
        Me.txtInputMAX.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtInputMAX.Size = New System.Drawing.Size(149, 23)
        Me.txtInputMAX.TabIndex = 8
        Me.txtInputMAX.Text = "0"
        '
        'txtLEVEL
        '
        Me.txtLEVEL.AcceptsReturn = True
        Me.txtLEVEL.BackColor = System.Drawing.SystemColors.Window
        Me.txtLEVEL.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtLEVEL.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLEVEL.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtLEVEL.Location = New System.Drawing.Point(341, 138)
        Me.txtLEVEL.Margin = New System.Windows.Forms.Padding(4)
        Me.txtLEVEL.MaxLength = 0
        Me.txtLEVEL.Name = "txtLEVEL"
        Me.txtLEVEL.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtLEVEL.Size = New System.Drawing.Size(149, 23)
        Me.txtLEVEL.TabIndex = 5
        Me.txtLEVEL.Text = "0"
        '
        'chkFAIL
        '
        Me.chkFAIL.BackColor = System.Drawing.SystemColors.Control
        Me.chkFAIL.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkFAIL.Enabled = False
        Me.chkFAIL.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFAIL.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkFAIL.Location = New System.Drawing.Point(341, 167)
        Me.chkFAIL.Margin = New System.Windows.Forms.Padding(4)
        Me.chkFAIL.Name = "chkFAIL"
        Me.chkFAIL.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkFAIL.Size = New System.Drawing.Size(23, 21)
        Me.chkFAIL.TabIndex = 4
        Me.chkFAIL.UseVisualStyleBackColor = False
        '
        'lblInfo
        '
        Me.lblInfo.BackColor = System.Drawing.SystemColors.Control
        Me.lblInfo.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInfo.Font = New System.Drawing.Font("Arial", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInfo.Location = New System.Drawing.Point(11, 20)
        Me.lblInfo.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInfo.Size = New System.Drawing.Size(492, 59)
        Me.lblInfo.TabIndex = 18
        Me.lblInfo.Text = "Mit dieser Funktion aktivieren Sie Ihren externen Geschwindigkeitssensor, der bei" & _
    " Ausfall der Ultraschallmessung die Durchflussmessung ersetzt. Bitte Handbuch be" & _
    "achten."
        Me.lblInfo.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblDEADBAND
        '
        Me.lblDEADBAND.BackColor = System.Drawing.SystemColors.Control
        Me.lblDEADBAND.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDEADBAND.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDEADBAND.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDEADBAND.Location = New System.Drawing.Point(21, 256)
        Me.lblDEADBAND.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblDEADBAND.Name = "lblDEADBAND"
        Me.lblDEADBAND.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDEADBAND.Size = New System.Drawing.Size(311, 30)
        Me.lblDEADBAND.TabIndex = 17
        Me.lblDEADBAND.Text = "Dead Band [m/s]"
        Me.lblDEADBAND.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblUPPER
        '
        Me.lblUPPER.BackColor = System.Drawing.SystemColors.Control
        Me.lblUPPER.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblUPPER.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUPPER.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblUPPER.Location = New System.Drawing.Point(21, 197)
        Me.lblUPPER.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblUPPER.Name = "lblUPPER"
        Me.lblUPPER.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblUPPER.Size = New System.Drawing.Size(311, 30)
        Me.lblUPPER.TabIndex = 15
        Me.lblUPPER.Text = "Upper [m/s]"
        Me.lblUPPER.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblLOWER
        '
        Me.lblLOWER.BackColor = System.Drawing.SystemColors.Control
        Me.lblLOWER.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblLOWER.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLOWER.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblLOWER.Location = New System.Drawing.Point(21, 226)
        Me.lblLOWER.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblLOWER.Name = "lblLOWER"
        Me.lblLOWER.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLOWER.Size = New System.Drawing.Size(311, 30)
        Me.lblLOWER.TabIndex = 14
        Me.lblLOWER.Text = "Lower [m/s]"
        Me.lblLOWER.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblInputMIN
        '
        Me.lblInputMIN.BackColor = System.Drawing.SystemColors.Control
        Me.lblInputMIN.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInputMIN.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputMIN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInputMIN.Location = New System.Drawing.Point(21, 79)
        Me.lblInputMIN.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblInputMIN.Name = "lblInputMIN"
        Me.lblInputMIN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInputMIN.Size = New System.Drawing.Size(311, 30)
        Me.lblInputMIN.TabIndex = 11
        Me.lblInputMIN.Text = "Geschwindigkeitswert bei 4mA [m/s]"
        Me.lblInputMIN.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblLEVEL
        '
        Me.lblLEVEL.BackColor = System.Drawing.SystemColors.Control
        Me.lblLEVEL.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblLEVEL.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLEVEL.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblLEVEL.Location = New System.Drawing.Point(21, 138)
        Me.lblLEVEL.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblLEVEL.Name = "lblLEVEL"
        Me.lblLEVEL.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLEVEL.Size = New System.Drawing.Size(311, 25)
        Me.lblLEVEL.TabIndex = 7
        Me.lblLEVEL.Text = "Level [m]"
        Me.lblLEVEL.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblFAIL
        '
        Me.lblFAIL.BackColor = System.Drawing.SystemColors.Control
        Me.lblFAIL.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFAIL.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFAIL.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFAIL.Location = New System.Drawing.Point(11, 167)
        Me.lblFAIL.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblFAIL.Name = "lblFAIL"
        Me.lblFAIL.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFAIL.Size = New System.Drawing.Size(321, 18)
        Me.lblFAIL.TabIndex = 6
        Me.lblFAIL.Text = "Fail"
        Me.lblFAIL.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblInputMAX
        '
        Me.lblInputMAX.BackColor = System.Drawing.SystemColors.Control
        Me.lblInputMAX.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInputMAX.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputMAX.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInputMAX.Location = New System.Drawing.Point(21, 108)
        Me.lblInputMAX.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblInputMAX.Name = "lblInputMAX"
        Me.lblInputMAX.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInputMAX.Size = New System.Drawing.Size(311, 30)
        Me.lblInputMAX.TabIndex = 10
        Me.lblInputMAX.Text = "Geschwindigkeitswert bei 20mA [m/s]"
        Me.lblInputMAX.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'barInfo
        '
        Me.barInfo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.barInfo.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.barInfo.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me._barInfo_Panel1, Me._barInfo_Panel2})
        Me.barInfo.Location = New System.Drawing.Point(0, 381)
        Me.barInfo.Name = "barInfo"
        Me.barInfo.Padding = New System.Windows.Forms.Padding(1, 0, 19, 0)
        Me.barInfo.Size = New System.Drawing.Size(533, 25)
        Me.barInfo.TabIndex = 7
        Me.barInfo.Text = "´´"
        '
        '_barInfo_Panel1
        '
        Me._barInfo_Panel1.AutoSize = False
        Me._barInfo_Panel1.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me._barInfo_Panel1.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenOuter
        Me._barInfo_Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me._barInfo_Panel1.Name = "_barInfo_Panel1"
        Me._barInfo_Panel1.Size = New System.Drawing.Size(96, 25)
        Me._barInfo_Panel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_barInfo_Panel2
        '
        Me._barInfo_Panel2.AutoSize = False
        Me._barInfo_Panel2.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me._barInfo_Panel2.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenOuter
        Me._barInfo_Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me._barInfo_Panel2.Name = "_barInfo_Panel2"
        Me._barInfo_Panel2.Size = New System.Drawing.Size(96, 25)
        Me._barInfo_Panel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmdCancel
        '
        Me.cmdCancel.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCancel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCancel.Image = CType(resources.GetObject("cmdCancel.Image"), System.Drawing.Image)
        Me.cmdCancel.Location = New System.Drawing.Point(352, 305)
        Me.cmdCancel.Margin = New System.Windows.Forms.Padding(4)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCancel.Size = New System.Drawing.Size(110, 71)
        Me.cmdCancel.TabIndex = 6
        Me.cmdCancel.Text = "Abbrechen"
        Me.cmdCancel.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdCancel.UseVisualStyleBackColor = False
        '
        'cmdOK
        '
        Me.cmdOK.BackColor = System.Drawing.SystemColors.Control
        Me.cmdOK.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOK.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOK.Image = CType(resources.GetObject("cmdOK.Image"), System.Drawing.Image)
        Me.cmdOK.Location = New System.Drawing.Point(53, 305)
        Me.cmdOK.Margin = New System.Windows.Forms.Padding(4)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOK.Size = New System.Drawing.Size(110, 71)
        Me.cmdOK.TabIndex = 5
        Me.cmdOK.Text = "OK"
        Me.cmdOK.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdOK.UseVisualStyleBackColor = False
        '
        'frmSpeedSensorConfig
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(533, 406)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.fraSpeedSensorConfig)
        Me.Controls.Add(Me.barInfo)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmSpeedSensorConfig"
        Me.Text = "frmSpeedSensorConfig"
        Me.fraSpeedSensorConfig.ResumeLayout(False)
        Me.fraSpeedSensorConfig.PerformLayout()
        Me.barInfo.ResumeLayout(False)
        Me.barInfo.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents cmdCancel As System.Windows.Forms.Button
    Public WithEvents cmdOK As System.Windows.Forms.Button
    Public WithEvents fraSpeedSensorConfig As System.Windows.Forms.GroupBox
    Public WithEvents txtDEADBAND As System.Windows.Forms.TextBox
    Public WithEvents txtUPPER As System.Windows.Forms.TextBox
    Public WithEvents txtLOWER As System.Windows.Forms.TextBox
    Public WithEvents txtInputMIN As System.Windows.Forms.TextBox
    Public WithEvents txtInputMAX As System.Windows.Forms.TextBox
    Public WithEvents txtLEVEL As System.Windows.Forms.TextBox
    Public WithEvents chkFAIL As System.Windows.Forms.CheckBox
    Public WithEvents lblInfo As System.Windows.Forms.Label
    Public WithEvents lblDEADBAND As System.Windows.Forms.Label
    Public WithEvents lblUPPER As System.Windows.Forms.Label
    Public WithEvents lblLOWER As System.Windows.Forms.Label
    Public WithEvents lblInputMIN As System.Windows.Forms.Label
    Public WithEvents lblLEVEL As System.Windows.Forms.Label
    Public WithEvents lblFAIL As System.Windows.Forms.Label
    Public WithEvents lblInputMAX As System.Windows.Forms.Label
    Public WithEvents barInfo As System.Windows.Forms.StatusStrip
    Public WithEvents _barInfo_Panel1 As System.Windows.Forms.ToolStripStatusLabel
    Public WithEvents _barInfo_Panel2 As System.Windows.Forms.ToolStripStatusLabel
#End Region
End Class
