Option Strict Off
Option Explicit On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmErrorHandle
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
	Public WithEvents cmdExitApp As System.Windows.Forms.Button
	Public WithEvents cmdExitSub As System.Windows.Forms.Button
	Public WithEvents cmdNext As System.Windows.Forms.Button
	Public WithEvents cmdRepeat As System.Windows.Forms.Button
	Public WithEvents lblNextSteps As System.Windows.Forms.Label
	Public WithEvents lblAddlInfo As System.Windows.Forms.Label
	Public WithEvents lblMessage As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmErrorHandle))
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.cmdExitApp = New System.Windows.Forms.Button
		Me.cmdExitSub = New System.Windows.Forms.Button
		Me.cmdNext = New System.Windows.Forms.Button
		Me.cmdRepeat = New System.Windows.Forms.Button
		Me.lblNextSteps = New System.Windows.Forms.Label
		Me.lblAddlInfo = New System.Windows.Forms.Label
		Me.lblMessage = New System.Windows.Forms.Label
		Me.SuspendLayout()
		Me.ToolTip1.Active = True
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
		Me.Text = "Fehlerbeschreibung"
		Me.ClientSize = New System.Drawing.Size(425, 245)
		Me.Location = New System.Drawing.Point(3, 19)
		Me.ControlBox = False
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.Enabled = True
		Me.KeyPreview = False
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpButton = False
		Me.WindowState = System.Windows.Forms.FormWindowState.Normal
		Me.Name = "frmErrorHandle"
		Me.cmdExitApp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.cmdExitApp.Text = "Programm verlassen"
		Me.cmdExitApp.Size = New System.Drawing.Size(97, 41)
		Me.cmdExitApp.Location = New System.Drawing.Point(320, 192)
		Me.cmdExitApp.TabIndex = 6
		Me.cmdExitApp.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdExitApp.BackColor = System.Drawing.SystemColors.Control
		Me.cmdExitApp.CausesValidation = True
		Me.cmdExitApp.Enabled = True
		Me.cmdExitApp.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdExitApp.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdExitApp.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdExitApp.TabStop = True
		Me.cmdExitApp.Name = "cmdExitApp"
		Me.cmdExitSub.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.cmdExitSub.Text = "Prozedur verlassen"
		Me.cmdExitSub.Size = New System.Drawing.Size(97, 41)
		Me.cmdExitSub.Location = New System.Drawing.Point(216, 192)
		Me.cmdExitSub.TabIndex = 5
		Me.cmdExitSub.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdExitSub.BackColor = System.Drawing.SystemColors.Control
		Me.cmdExitSub.CausesValidation = True
		Me.cmdExitSub.Enabled = True
		Me.cmdExitSub.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdExitSub.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdExitSub.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdExitSub.TabStop = True
		Me.cmdExitSub.Name = "cmdExitSub"
		Me.cmdNext.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.cmdNext.Text = "Zum nächsten Befehl"
		Me.cmdNext.Size = New System.Drawing.Size(97, 41)
		Me.cmdNext.Location = New System.Drawing.Point(112, 192)
		Me.cmdNext.TabIndex = 4
		Me.cmdNext.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdNext.BackColor = System.Drawing.SystemColors.Control
		Me.cmdNext.CausesValidation = True
		Me.cmdNext.Enabled = True
		Me.cmdNext.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdNext.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdNext.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdNext.TabStop = True
		Me.cmdNext.Name = "cmdNext"
		Me.cmdRepeat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.cmdRepeat.Text = "Befehl wiederholen"
		Me.cmdRepeat.Size = New System.Drawing.Size(97, 41)
		Me.cmdRepeat.Location = New System.Drawing.Point(8, 192)
		Me.cmdRepeat.TabIndex = 3
		Me.cmdRepeat.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdRepeat.BackColor = System.Drawing.SystemColors.Control
		Me.cmdRepeat.CausesValidation = True
		Me.cmdRepeat.Enabled = True
		Me.cmdRepeat.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdRepeat.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdRepeat.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdRepeat.TabStop = True
		Me.cmdRepeat.Name = "cmdRepeat"
		Me.lblNextSteps.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.lblNextSteps.Size = New System.Drawing.Size(401, 33)
		Me.lblNextSteps.Location = New System.Drawing.Point(16, 144)
		Me.lblNextSteps.TabIndex = 2
		Me.lblNextSteps.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblNextSteps.BackColor = System.Drawing.SystemColors.Control
		Me.lblNextSteps.Enabled = True
		Me.lblNextSteps.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblNextSteps.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblNextSteps.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblNextSteps.UseMnemonic = True
		Me.lblNextSteps.Visible = True
		Me.lblNextSteps.AutoSize = False
		Me.lblNextSteps.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.lblNextSteps.Name = "lblNextSteps"
		Me.lblAddlInfo.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.lblAddlInfo.Size = New System.Drawing.Size(401, 41)
		Me.lblAddlInfo.Location = New System.Drawing.Point(16, 96)
		Me.lblAddlInfo.TabIndex = 1
		Me.lblAddlInfo.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblAddlInfo.BackColor = System.Drawing.SystemColors.Control
		Me.lblAddlInfo.Enabled = True
		Me.lblAddlInfo.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAddlInfo.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblAddlInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblAddlInfo.UseMnemonic = True
		Me.lblAddlInfo.Visible = True
		Me.lblAddlInfo.AutoSize = False
		Me.lblAddlInfo.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.lblAddlInfo.Name = "lblAddlInfo"
		Me.lblMessage.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.lblMessage.Size = New System.Drawing.Size(401, 65)
		Me.lblMessage.Location = New System.Drawing.Point(16, 24)
		Me.lblMessage.TabIndex = 0
		Me.lblMessage.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMessage.BackColor = System.Drawing.SystemColors.Control
		Me.lblMessage.Enabled = True
		Me.lblMessage.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMessage.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblMessage.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblMessage.UseMnemonic = True
		Me.lblMessage.Visible = True
		Me.lblMessage.AutoSize = False
		Me.lblMessage.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.lblMessage.Name = "lblMessage"
		Me.Controls.Add(cmdExitApp)
		Me.Controls.Add(cmdExitSub)
		Me.Controls.Add(cmdNext)
		Me.Controls.Add(cmdRepeat)
		Me.Controls.Add(lblNextSteps)
		Me.Controls.Add(lblAddlInfo)
		Me.Controls.Add(lblMessage)
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region 
End Class
