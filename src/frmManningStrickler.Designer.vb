<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmManningStrickler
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
	Public WithEvents txtManningFACTOR_N As System.Windows.Forms.TextBox
	Public WithEvents txtManningFACTOR_S As System.Windows.Forms.TextBox
	Public WithEvents lblManningFACTOR_N As System.Windows.Forms.Label
	Public WithEvents lblManningFACTOR_S As System.Windows.Forms.Label
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmManningStrickler))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.txtManningFACTOR_N = New System.Windows.Forms.TextBox()
        Me.txtManningFACTOR_S = New System.Windows.Forms.TextBox()
        Me.lblManningFACTOR_N = New System.Windows.Forms.Label()
        Me.lblManningFACTOR_S = New System.Windows.Forms.Label()
        Me.barInfo = New System.Windows.Forms.StatusStrip()
        Me._barInfo_Panel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me._barInfo_Panel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Frame1.SuspendLayout()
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
        Me.cmdOK.Location = New System.Drawing.Point(9, 88)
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
        Me.cmdCancel.Location = New System.Drawing.Point(260, 88)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCancel.Size = New System.Drawing.Size(110, 71)
        Me.cmdCancel.TabIndex = 0
        Me.cmdCancel.Text = "Abbrechen"
        Me.cmdCancel.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.cmdCancel, "Änderungen verwerfen und Fenster schließen")
        Me.cmdCancel.UseVisualStyleBackColor = False
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.txtManningFACTOR_N)
        Me.Frame1.Controls.Add(Me.txtManningFACTOR_S)
        Me.Frame1.Controls.Add(Me.lblManningFACTOR_N)
        Me.Frame1.Controls.Add(Me.lblManningFACTOR_S)
        Me.Frame1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(9, 0)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(361, 81)
        Me.Frame1.TabIndex = 2
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "Abflussgleichung Manning Strickler"
        '
        'txtManningFACTOR_N
        '
        Me.txtManningFACTOR_N.AcceptsReturn = True
        Me.txtManningFACTOR_N.BackColor = System.Drawing.SystemColors.Window
        Me.txtManningFACTOR_N.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtManningFACTOR_N.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtManningFACTOR_N.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtManningFACTOR_N.Location = New System.Drawing.Point(208, 16)
        Me.txtManningFACTOR_N.MaxLength = 0
        Me.txtManningFACTOR_N.Name = "txtManningFACTOR_N"
        Me.txtManningFACTOR_N.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtManningFACTOR_N.Size = New System.Drawing.Size(97, 23)
        Me.txtManningFACTOR_N.TabIndex = 4
        Me.txtManningFACTOR_N.Text = "22"
        '
        'txtManningFACTOR_S
        '
        Me.txtManningFACTOR_S.AcceptsReturn = True
        Me.txtManningFACTOR_S.BackColor = System.Drawing.SystemColors.Window
        Me.txtManningFACTOR_S.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtManningFACTOR_S.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtManningFACTOR_S.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtManningFACTOR_S.Location = New System.Drawing.Point(208, 40)
        Me.txtManningFACTOR_S.MaxLength = 0
        Me.txtManningFACTOR_S.Name = "txtManningFACTOR_S"
        Me.txtManningFACTOR_S.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtManningFACTOR_S.Size = New System.Drawing.Size(97, 23)
        Me.txtManningFACTOR_S.TabIndex = 3
        Me.txtManningFACTOR_S.Text = "0.01"
        '
        'lblManningFACTOR_N
        '
        Me.lblManningFACTOR_N.BackColor = System.Drawing.SystemColors.Control
        Me.lblManningFACTOR_N.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblManningFACTOR_N.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblManningFACTOR_N.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblManningFACTOR_N.Location = New System.Drawing.Point(16, 16)
        Me.lblManningFACTOR_N.Name = "lblManningFACTOR_N"
        Me.lblManningFACTOR_N.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblManningFACTOR_N.Size = New System.Drawing.Size(185, 24)
        Me.lblManningFACTOR_N.TabIndex = 6
        Me.lblManningFACTOR_N.Text = "Rauhigkeitskoeffizient"
        Me.lblManningFACTOR_N.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblManningFACTOR_S
        '
        Me.lblManningFACTOR_S.BackColor = System.Drawing.SystemColors.Control
        Me.lblManningFACTOR_S.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblManningFACTOR_S.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblManningFACTOR_S.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblManningFACTOR_S.Location = New System.Drawing.Point(16, 40)
        Me.lblManningFACTOR_S.Name = "lblManningFACTOR_S"
        Me.lblManningFACTOR_S.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblManningFACTOR_S.Size = New System.Drawing.Size(185, 24)
        Me.lblManningFACTOR_S.TabIndex = 5
        Me.lblManningFACTOR_S.Text = "Energiegefälle"
        Me.lblManningFACTOR_S.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'barInfo
        '
        Me.barInfo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.barInfo.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me._barInfo_Panel1, Me._barInfo_Panel2})
        Me.barInfo.Location = New System.Drawing.Point(0, 162)
        Me.barInfo.Name = "barInfo"
        Me.barInfo.Size = New System.Drawing.Size(382, 25)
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
        'frmManningStrickler
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(382, 187)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.barInfo)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Location = New System.Drawing.Point(3, 19)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmManningStrickler"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Manning-Strickler"
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        Me.barInfo.ResumeLayout(False)
        Me.barInfo.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region
End Class
