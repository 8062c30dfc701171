<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUNITParam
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
	Public WithEvents txtOPTIONS As System.Windows.Forms.TextBox
	Public WithEvents lblOptionsWRITETRENDS As System.Windows.Forms.Label
	Public WithEvents fraUNITParam As System.Windows.Forms.GroupBox
	Public WithEvents cmdOK As System.Windows.Forms.Button
	Public WithEvents cmdCancel As System.Windows.Forms.Button
	Public WithEvents _barInfo_Panel1 As System.Windows.Forms.ToolStripStatusLabel
	Public WithEvents _barInfo_Panel2 As System.Windows.Forms.ToolStripStatusLabel
	Public WithEvents barInfo As System.Windows.Forms.StatusStrip
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmUNITParam))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.cmdOK = New System.Windows.Forms.Button
		Me.cmdCancel = New System.Windows.Forms.Button
		Me.fraUNITParam = New System.Windows.Forms.GroupBox
		Me.txtOPTIONS = New System.Windows.Forms.TextBox
		Me.lblOptionsWRITETRENDS = New System.Windows.Forms.Label
		Me.barInfo = New System.Windows.Forms.StatusStrip
		Me._barInfo_Panel1 = New System.Windows.Forms.ToolStripStatusLabel
		Me._barInfo_Panel2 = New System.Windows.Forms.ToolStripStatusLabel
		Me.fraUNITParam.SuspendLayout()
		Me.barInfo.SuspendLayout()
		Me.SuspendLayout()
		'
		'cmdOK
		'
		Me.cmdOK.BackColor = System.Drawing.SystemColors.Control
		Me.cmdOK.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdOK.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdOK.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdOK.Image = CType(resources.GetObject("cmdOK.Image"), System.Drawing.Image)
		Me.cmdOK.Location = New System.Drawing.Point(16, 290)
		Me.cmdOK.Name = "cmdOK"
		Me.cmdOK.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdOK.Size = New System.Drawing.Size(110, 71)
		Me.cmdOK.TabIndex = 1
		Me.cmdOK.Text = "OK"
		Me.cmdOK.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		Me.ToolTip1.SetToolTip(Me.cmdOK, "Änderungen speichern und Fenster schließen")
		Me.cmdOK.UseVisualStyleBackColor = False
		'
		'cmdCancel
		'
		Me.cmdCancel.BackColor = System.Drawing.SystemColors.Control
		Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdCancel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdCancel.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCancel.Image = CType(resources.GetObject("cmdCancel.Image"), System.Drawing.Image)
		Me.cmdCancel.Location = New System.Drawing.Point(291, 290)
		Me.cmdCancel.Name = "cmdCancel"
		Me.cmdCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdCancel.Size = New System.Drawing.Size(110, 71)
		Me.cmdCancel.TabIndex = 0
		Me.cmdCancel.Text = "Abbrechen"
		Me.cmdCancel.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		Me.ToolTip1.SetToolTip(Me.cmdCancel, "Änderungen verwerfen und Fenster schließen")
		Me.cmdCancel.UseVisualStyleBackColor = False
		'
		'fraUNITParam
		'
		Me.fraUNITParam.BackColor = System.Drawing.SystemColors.Control
		Me.fraUNITParam.Controls.Add(Me.txtOPTIONS)
		Me.fraUNITParam.Controls.Add(Me.lblOptionsWRITETRENDS)
		Me.fraUNITParam.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraUNITParam.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraUNITParam.Location = New System.Drawing.Point(8, 0)
		Me.fraUNITParam.Name = "fraUNITParam"
		Me.fraUNITParam.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraUNITParam.Size = New System.Drawing.Size(401, 289)
		Me.fraUNITParam.TabIndex = 3
		Me.fraUNITParam.TabStop = False
		Me.fraUNITParam.Text = "Geräteparameter (OPTIONS)"
		'
		'txtOPTIONS
		'
		Me.txtOPTIONS.AcceptsReturn = True
		Me.txtOPTIONS.BackColor = System.Drawing.SystemColors.Window
		Me.txtOPTIONS.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtOPTIONS.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtOPTIONS.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtOPTIONS.Location = New System.Drawing.Point(8, 56)
		Me.txtOPTIONS.MaxLength = 0
		Me.txtOPTIONS.Multiline = True
		Me.txtOPTIONS.Name = "txtOPTIONS"
		Me.txtOPTIONS.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtOPTIONS.Size = New System.Drawing.Size(385, 217)
		Me.txtOPTIONS.TabIndex = 5
		'
		'lblOptionsWRITETRENDS
		'
		Me.lblOptionsWRITETRENDS.BackColor = System.Drawing.SystemColors.Control
		Me.lblOptionsWRITETRENDS.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblOptionsWRITETRENDS.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblOptionsWRITETRENDS.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblOptionsWRITETRENDS.Location = New System.Drawing.Point(8, 24)
		Me.lblOptionsWRITETRENDS.Name = "lblOptionsWRITETRENDS"
		Me.lblOptionsWRITETRENDS.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblOptionsWRITETRENDS.Size = New System.Drawing.Size(385, 31)
		Me.lblOptionsWRITETRENDS.TabIndex = 4
		Me.lblOptionsWRITETRENDS.Text = "Aufzeichnen der Trendwerte"
		Me.lblOptionsWRITETRENDS.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'barInfo
		'
		Me.barInfo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.barInfo.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me._barInfo_Panel1, Me._barInfo_Panel2})
		Me.barInfo.Location = New System.Drawing.Point(0, 368)
		Me.barInfo.Name = "barInfo"
		Me.barInfo.Size = New System.Drawing.Size(418, 25)
		Me.barInfo.TabIndex = 2
		Me.barInfo.Text = "´´"
		'
		'_barInfo_Panel1
		'
		Me._barInfo_Panel1.AutoSize = False
		Me._barInfo_Panel1.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
		Me._barInfo_Panel1.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenOuter
		Me._barInfo_Panel1.Margin = New System.Windows.Forms.Padding(0)
		Me._barInfo_Panel1.Name = "_barInfo_Panel1"
		Me._barInfo_Panel1.Size = New System.Drawing.Size(96, 25)
		Me._barInfo_Panel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'_barInfo_Panel2
		'
		Me._barInfo_Panel2.AutoSize = False
		Me._barInfo_Panel2.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
		Me._barInfo_Panel2.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenOuter
		Me._barInfo_Panel2.Margin = New System.Windows.Forms.Padding(0)
		Me._barInfo_Panel2.Name = "_barInfo_Panel2"
		Me._barInfo_Panel2.Size = New System.Drawing.Size(96, 25)
		Me._barInfo_Panel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'frmUNITParam
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(418, 393)
		Me.Controls.Add(Me.fraUNITParam)
		Me.Controls.Add(Me.cmdOK)
		Me.Controls.Add(Me.cmdCancel)
		Me.Controls.Add(Me.barInfo)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
		Me.Location = New System.Drawing.Point(3, 25)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmUNITParam"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Gerät / Geräteparameter"
		Me.fraUNITParam.ResumeLayout(False)
		Me.fraUNITParam.PerformLayout()
		Me.barInfo.ResumeLayout(False)
		Me.barInfo.PerformLayout()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region 
End Class
