Option Strict Off
Option Explicit On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Friend Class frmStatMainForm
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
	Public WithEvents cmdShowWaveData As System.Windows.Forms.Button
    Public WithEvents cmdBrowseData As System.Windows.Forms.Button
    Public WithEvents lstFileList As System.Windows.Forms.ListBox
    Public WithEvents imgWave As System.Windows.Forms.PictureBox
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager
		resources = New System.Resources.ResourceManager(GetType(frmStatMainForm))
		Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.cmdShowWaveData = New System.Windows.Forms.Button
		Me.cmdBrowseData = New System.Windows.Forms.Button
		Me.lstFileList = New System.Windows.Forms.ListBox
		Me.imgWave = New System.Windows.Forms.PictureBox
		Me.SuspendLayout()
		Me.ToolTip1.Active = True
		Me.Text = "Deltawave Statistics Module"
		Me.ClientSize = New System.Drawing.Size(742, 496)
		Me.Location = New System.Drawing.Point(4, 27)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultLocation
		Me.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
		Me.ControlBox = True
		Me.Enabled = True
		Me.KeyPreview = False
		Me.MaximizeBox = True
		Me.MinimizeBox = True
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = True
		Me.HelpButton = False
        Me.WindowState = System.Windows.Forms.FormWindowState.Normal
		Me.Name = "frmStatMainForm"
		Me.cmdShowWaveData.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.cmdShowWaveData.Text = "Show Wave Data"
		Me.cmdShowWaveData.Size = New System.Drawing.Size(73, 41)
		Me.cmdShowWaveData.Location = New System.Drawing.Point(632, 360)
		Me.cmdShowWaveData.TabIndex = 3
		Me.cmdShowWaveData.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdShowWaveData.BackColor = System.Drawing.SystemColors.Control
		Me.cmdShowWaveData.CausesValidation = True
		Me.cmdShowWaveData.Enabled = True
		Me.cmdShowWaveData.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdShowWaveData.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdShowWaveData.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdShowWaveData.TabStop = True
		Me.cmdShowWaveData.Name = "cmdShowWaveData"
		Me.cmdBrowseData.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cmdBrowseData.Text = "Daten durchsuchen"
		Me.cmdBrowseData.Size = New System.Drawing.Size(81, 41)
		Me.cmdBrowseData.Location = New System.Drawing.Point(32, 416)
		Me.cmdBrowseData.TabIndex = 2
		Me.cmdBrowseData.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdBrowseData.BackColor = System.Drawing.SystemColors.Control
		Me.cmdBrowseData.CausesValidation = True
		Me.cmdBrowseData.Enabled = True
		Me.cmdBrowseData.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBrowseData.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdBrowseData.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdBrowseData.TabStop = True
		Me.cmdBrowseData.Name = "cmdBrowseData"
		Me.lstFileList.Size = New System.Drawing.Size(665, 267)
		Me.lstFileList.Location = New System.Drawing.Point(40, 16)
		Me.lstFileList.TabIndex = 0
		Me.lstFileList.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lstFileList.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lstFileList.BackColor = System.Drawing.SystemColors.Window
		Me.lstFileList.CausesValidation = True
		Me.lstFileList.Enabled = True
		Me.lstFileList.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstFileList.IntegralHeight = True
		Me.lstFileList.Cursor = System.Windows.Forms.Cursors.Default
		Me.lstFileList.SelectionMode = System.Windows.Forms.SelectionMode.One
		Me.lstFileList.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lstFileList.Sorted = False
		Me.lstFileList.TabStop = True
		Me.lstFileList.Visible = True
        Me.lstFileList.MultiColumn = False
		Me.lstFileList.Name = "lstFileList"
		Me.imgWave.Size = New System.Drawing.Size(321, 201)
		Me.imgWave.Location = New System.Drawing.Point(264, 272)
		Me.imgWave.Enabled = True
		Me.imgWave.Cursor = System.Windows.Forms.Cursors.Default
		Me.imgWave.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		Me.imgWave.Visible = True
		Me.imgWave.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.imgWave.Name = "imgWave"
        Me.Controls.Add(cmdShowWaveData)
        Me.Controls.Add(cmdBrowseData)
        Me.Controls.Add(lstFileList)
        Me.Controls.Add(imgWave)
		Me.ResumeLayout(False)
        Me.PerformLayout()
	End Sub
#End Region 
End Class
