<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
    Partial Class frmShowGeometry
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
	Public WithEvents imgRightScale As System.Windows.Forms.PictureBox
	Public WithEvents imgTopScale As System.Windows.Forms.PictureBox
	Public WithEvents imgPlot As System.Windows.Forms.PictureBox
	Public WithEvents _barInfo_Panel1 As System.Windows.Forms.ToolStripStatusLabel
	Public WithEvents barInfo As System.Windows.Forms.StatusStrip
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmShowGeometry))
Me.components = New System.ComponentModel.Container()
Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
Me.imgRightScale = New System.Windows.Forms.PictureBox
Me.imgTopScale = New System.Windows.Forms.PictureBox
Me.imgPlot = New System.Windows.Forms.PictureBox
Me.barInfo = New System.Windows.Forms.StatusStrip
Me._barInfo_Panel1 = New System.Windows.Forms.ToolStripStatusLabel
Me.barInfo.SuspendLayout()
Me.SuspendLayout()
ToolTip1.Active = True
Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
Me.Text = "Gerinneform anzeigen"
Me.ClientSize = New System.Drawing.Size(719, 564)
Me.Location = New System.Drawing.Point(4, 20)
Me.MaximizeBox = False
Me.MinimizeBox = False
Me.ShowInTaskbar = False
Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
Me.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
Me.BackColor = System.Drawing.SystemColors.Control
Me.ControlBox = True
Me.Enabled = True
Me.KeyPreview = False
Me.Cursor = System.Windows.Forms.Cursors.Default
Me.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.HelpButton = False
Me.WindowState = System.Windows.Forms.FormWindowState.Normal
Me.Name = "frmShowGeometry"
Me.imgRightScale.BackColor = System.Drawing.SystemColors.ActiveCaptionText
Me.imgRightScale.Size = New System.Drawing.Size(49, 521)
Me.imgRightScale.Location = New System.Drawing.Point(632, 8)
Me.imgRightScale.TabIndex = 3
Me.imgRightScale.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.imgRightScale.Dock = System.Windows.Forms.DockStyle.None
Me.imgRightScale.CausesValidation = True
Me.imgRightScale.Enabled = True
Me.imgRightScale.ForeColor = System.Drawing.SystemColors.ControlText
Me.imgRightScale.Cursor = System.Windows.Forms.Cursors.Default
Me.imgRightScale.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.imgRightScale.TabStop = True
Me.imgRightScale.Visible = True
Me.imgRightScale.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
Me.imgRightScale.BorderStyle = System.Windows.Forms.BorderStyle.None
Me.imgRightScale.Name = "imgRightScale"
Me.imgTopScale.BackColor = System.Drawing.SystemColors.ActiveCaptionText
Me.imgTopScale.Size = New System.Drawing.Size(617, 33)
Me.imgTopScale.Location = New System.Drawing.Point(16, 8)
Me.imgTopScale.TabIndex = 2
Me.imgTopScale.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.imgTopScale.Dock = System.Windows.Forms.DockStyle.None
Me.imgTopScale.CausesValidation = True
Me.imgTopScale.Enabled = True
Me.imgTopScale.ForeColor = System.Drawing.SystemColors.ControlText
Me.imgTopScale.Cursor = System.Windows.Forms.Cursors.Default
Me.imgTopScale.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.imgTopScale.TabStop = True
Me.imgTopScale.Visible = True
Me.imgTopScale.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
Me.imgTopScale.BorderStyle = System.Windows.Forms.BorderStyle.None
Me.imgTopScale.Name = "imgTopScale"
Me.imgPlot.BackColor = System.Drawing.SystemColors.ActiveCaptionText
Me.imgPlot.Size = New System.Drawing.Size(617, 489)
Me.imgPlot.Location = New System.Drawing.Point(16, 40)
Me.imgPlot.TabIndex = 1
Me.imgPlot.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.imgPlot.Dock = System.Windows.Forms.DockStyle.None
Me.imgPlot.CausesValidation = True
Me.imgPlot.Enabled = True
Me.imgPlot.ForeColor = System.Drawing.SystemColors.ControlText
Me.imgPlot.Cursor = System.Windows.Forms.Cursors.Default
Me.imgPlot.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.imgPlot.TabStop = True
Me.imgPlot.Visible = True
Me.imgPlot.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
Me.imgPlot.BorderStyle = System.Windows.Forms.BorderStyle.None
Me.imgPlot.Name = "imgPlot"
Me.barInfo.Dock = System.Windows.Forms.DockStyle.Bottom
Me.barInfo.Size = New System.Drawing.Size(719, 25)
Me.barInfo.Location = New System.Drawing.Point(0, 539)
Me.barInfo.TabIndex = 0
Me.barInfo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.barInfo.Name = "barInfo"
Me._barInfo_Panel1.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenOuter
Me._barInfo_Panel1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
Me._barInfo_Panel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
Me._barInfo_Panel1.Size = New System.Drawing.Size(134, 25)
Me._barInfo_Panel1.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
Me._barInfo_Panel1.Margin = New System.Windows.Forms.Padding(0)
Me._barInfo_Panel1.AutoSize = False
Me.Controls.Add(imgRightScale)
Me.Controls.Add(imgTopScale)
Me.Controls.Add(imgPlot)
Me.Controls.Add(barInfo)
Me.barInfo.Items.AddRange(New System.Windows.Forms.ToolStripItem(){Me._barInfo_Panel1})
Me.barInfo.ResumeLayout(False)
Me.ResumeLayout(False)
Me.PerformLayout()
End Sub
#End Region 
End Class
