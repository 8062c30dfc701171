<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmIndividualCurve
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents cmdCancel As System.Windows.Forms.Button
	Public WithEvents cmdOK As System.Windows.Forms.Button
	Public WithEvents lstElevations As System.Windows.Forms.ListBox
	Public WithEvents cmdAddElevation As System.Windows.Forms.Button
	Public WithEvents cmdRemoveElevation As System.Windows.Forms.Button
	Public WithEvents txtElevationLEVEL As System.Windows.Forms.TextBox
	Public WithEvents txtElevationDISTANCE As System.Windows.Forms.TextBox
	Public WithEvents cmdSaveElevation As System.Windows.Forms.Button
	Public WithEvents lblElevCount As System.Windows.Forms.Label
	Public WithEvents lblElevation As System.Windows.Forms.Label
	Public WithEvents lblWidth As System.Windows.Forms.Label
	Public WithEvents fraElevation As System.Windows.Forms.GroupBox
	Public WithEvents _barInfo_Panel1 As System.Windows.Forms.ToolStripStatusLabel
	Public WithEvents _barInfo_Panel2 As System.Windows.Forms.ToolStripStatusLabel
	Public WithEvents barInfo As System.Windows.Forms.StatusStrip
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmIndividualCurve))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.cmdOK = New System.Windows.Forms.Button
        Me.fraElevation = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.lstElevations = New System.Windows.Forms.ListBox
        Me.cmdAddElevation = New System.Windows.Forms.Button
        Me.cmdRemoveElevation = New System.Windows.Forms.Button
        Me.txtElevationLEVEL = New System.Windows.Forms.TextBox
        Me.txtElevationDISTANCE = New System.Windows.Forms.TextBox
        Me.cmdSaveElevation = New System.Windows.Forms.Button
        Me.lblElevCount = New System.Windows.Forms.Label
        Me.lblElevation = New System.Windows.Forms.Label
        Me.lblWidth = New System.Windows.Forms.Label
        Me.barInfo = New System.Windows.Forms.StatusStrip
        Me._barInfo_Panel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me._barInfo_Panel2 = New System.Windows.Forms.ToolStripStatusLabel
        Me.fraElevation.SuspendLayout()
        Me.barInfo.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdCancel
        '
        Me.cmdCancel.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCancel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCancel.Image = CType(resources.GetObject("cmdCancel.Image"), System.Drawing.Image)
        Me.cmdCancel.Location = New System.Drawing.Point(323, 248)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCancel.Size = New System.Drawing.Size(110, 71)
        Me.cmdCancel.TabIndex = 7
        Me.cmdCancel.Text = "Abbrechen"
        Me.cmdCancel.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.cmdCancel, "Änderungen verwerfen und Fenster schließen")
        Me.cmdCancel.UseVisualStyleBackColor = False
        '
        'cmdOK
        '
        Me.cmdOK.BackColor = System.Drawing.SystemColors.Control
        Me.cmdOK.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOK.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOK.Image = CType(resources.GetObject("cmdOK.Image"), System.Drawing.Image)
        Me.cmdOK.Location = New System.Drawing.Point(8, 248)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOK.Size = New System.Drawing.Size(110, 71)
        Me.cmdOK.TabIndex = 6
        Me.cmdOK.Text = "OK"
        Me.cmdOK.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.cmdOK, "Änderungen speichern und Fenster schließen")
        Me.cmdOK.UseVisualStyleBackColor = False
        '
        'fraElevation
        '
        Me.fraElevation.BackColor = System.Drawing.SystemColors.Control
        Me.fraElevation.Controls.Add(Me.Label1)
        Me.fraElevation.Controls.Add(Me.lstElevations)
        Me.fraElevation.Controls.Add(Me.cmdAddElevation)
        Me.fraElevation.Controls.Add(Me.cmdRemoveElevation)
        Me.fraElevation.Controls.Add(Me.txtElevationLEVEL)
        Me.fraElevation.Controls.Add(Me.txtElevationDISTANCE)
        Me.fraElevation.Controls.Add(Me.cmdSaveElevation)
        Me.fraElevation.Controls.Add(Me.lblElevCount)
        Me.fraElevation.Controls.Add(Me.lblElevation)
        Me.fraElevation.Controls.Add(Me.lblWidth)
        Me.fraElevation.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraElevation.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraElevation.Location = New System.Drawing.Point(0, 0)
        Me.fraElevation.Name = "fraElevation"
        Me.fraElevation.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraElevation.Size = New System.Drawing.Size(441, 241)
        Me.fraElevation.TabIndex = 8
        Me.fraElevation.TabStop = False
        Me.fraElevation.Text = "Eigene Abflusskurve definieren- Stützstellenparameter"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(293, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(137, 52)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "Beginnend mit L1 aufsteigende Pegel eintragen."
        '
        'lstElevations
        '
        Me.lstElevations.BackColor = System.Drawing.SystemColors.Window
        Me.lstElevations.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstElevations.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstElevations.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstElevations.ItemHeight = 16
        Me.lstElevations.Location = New System.Drawing.Point(8, 48)
        Me.lstElevations.Name = "lstElevations"
        Me.lstElevations.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstElevations.Size = New System.Drawing.Size(281, 180)
        Me.lstElevations.TabIndex = 2
        '
        'cmdAddElevation
        '
        Me.cmdAddElevation.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAddElevation.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAddElevation.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAddElevation.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdAddElevation.Location = New System.Drawing.Point(120, 16)
        Me.cmdAddElevation.Name = "cmdAddElevation"
        Me.cmdAddElevation.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAddElevation.Size = New System.Drawing.Size(81, 25)
        Me.cmdAddElevation.TabIndex = 0
        Me.cmdAddElevation.Text = "Hizufügen"
        Me.cmdAddElevation.UseVisualStyleBackColor = False
        '
        'cmdRemoveElevation
        '
        Me.cmdRemoveElevation.BackColor = System.Drawing.SystemColors.Control
        Me.cmdRemoveElevation.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRemoveElevation.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRemoveElevation.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRemoveElevation.Location = New System.Drawing.Point(208, 16)
        Me.cmdRemoveElevation.Name = "cmdRemoveElevation"
        Me.cmdRemoveElevation.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRemoveElevation.Size = New System.Drawing.Size(81, 25)
        Me.cmdRemoveElevation.TabIndex = 1
        Me.cmdRemoveElevation.Text = "Entfernen"
        Me.cmdRemoveElevation.UseVisualStyleBackColor = False
        '
        'txtElevationLEVEL
        '
        Me.txtElevationLEVEL.AcceptsReturn = True
        Me.txtElevationLEVEL.BackColor = System.Drawing.SystemColors.Window
        Me.txtElevationLEVEL.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtElevationLEVEL.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtElevationLEVEL.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtElevationLEVEL.Location = New System.Drawing.Point(296, 88)
        Me.txtElevationLEVEL.MaxLength = 0
        Me.txtElevationLEVEL.Name = "txtElevationLEVEL"
        Me.txtElevationLEVEL.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtElevationLEVEL.Size = New System.Drawing.Size(137, 23)
        Me.txtElevationLEVEL.TabIndex = 3
        '
        'txtElevationDISTANCE
        '
        Me.txtElevationDISTANCE.AcceptsReturn = True
        Me.txtElevationDISTANCE.BackColor = System.Drawing.SystemColors.Window
        Me.txtElevationDISTANCE.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtElevationDISTANCE.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtElevationDISTANCE.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtElevationDISTANCE.Location = New System.Drawing.Point(296, 128)
        Me.txtElevationDISTANCE.MaxLength = 0
        Me.txtElevationDISTANCE.Name = "txtElevationDISTANCE"
        Me.txtElevationDISTANCE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtElevationDISTANCE.Size = New System.Drawing.Size(137, 23)
        Me.txtElevationDISTANCE.TabIndex = 4
        '
        'cmdSaveElevation
        '
        Me.cmdSaveElevation.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSaveElevation.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSaveElevation.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSaveElevation.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSaveElevation.Location = New System.Drawing.Point(296, 152)
        Me.cmdSaveElevation.Name = "cmdSaveElevation"
        Me.cmdSaveElevation.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSaveElevation.Size = New System.Drawing.Size(137, 49)
        Me.cmdSaveElevation.TabIndex = 5
        Me.cmdSaveElevation.Text = "Aktuelle Stützstellenwerte speichern"
        Me.cmdSaveElevation.UseVisualStyleBackColor = False
        '
        'lblElevCount
        '
        Me.lblElevCount.BackColor = System.Drawing.SystemColors.Control
        Me.lblElevCount.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblElevCount.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElevCount.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblElevCount.Location = New System.Drawing.Point(16, 16)
        Me.lblElevCount.Name = "lblElevCount"
        Me.lblElevCount.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblElevCount.Size = New System.Drawing.Size(105, 17)
        Me.lblElevCount.TabIndex = 11
        '
        'lblElevation
        '
        Me.lblElevation.BackColor = System.Drawing.SystemColors.Control
        Me.lblElevation.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblElevation.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElevation.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblElevation.Location = New System.Drawing.Point(296, 72)
        Me.lblElevation.Name = "lblElevation"
        Me.lblElevation.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblElevation.Size = New System.Drawing.Size(137, 17)
        Me.lblElevation.TabIndex = 10
        Me.lblElevation.Text = "Pegel in Meter"
        '
        'lblWidth
        '
        Me.lblWidth.BackColor = System.Drawing.SystemColors.Control
        Me.lblWidth.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWidth.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblWidth.Location = New System.Drawing.Point(296, 112)
        Me.lblWidth.Name = "lblWidth"
        Me.lblWidth.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblWidth.Size = New System.Drawing.Size(137, 17)
        Me.lblWidth.TabIndex = 9
        Me.lblWidth.Text = "Durchfluss in m3/s"
        '
        'barInfo
        '
        Me.barInfo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.barInfo.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me._barInfo_Panel1, Me._barInfo_Panel2})
        Me.barInfo.Location = New System.Drawing.Point(0, 326)
        Me.barInfo.Name = "barInfo"
        Me.barInfo.Size = New System.Drawing.Size(447, 25)
        Me.barInfo.TabIndex = 12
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
        Me._barInfo_Panel1.Size = New System.Drawing.Size(134, 25)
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
        'frmIndividualCurve
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(447, 351)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.fraElevation)
        Me.Controls.Add(Me.barInfo)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Location = New System.Drawing.Point(377, 252)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmIndividualCurve"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Eigene Abflusskurve definieren"
        Me.fraElevation.ResumeLayout(False)
        Me.fraElevation.PerformLayout()
        Me.barInfo.ResumeLayout(False)
        Me.barInfo.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents Label1 As System.Windows.Forms.Label
#End Region
End Class
