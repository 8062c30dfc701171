<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAppSettings
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    Public WithEvents chkAppCheckLimits As System.Windows.Forms.CheckBox
    Public WithEvents lblAppSetCHeckLimits As System.Windows.Forms.Label
    Public WithEvents fraAppSettings As System.Windows.Forms.GroupBox
    Public WithEvents cmdOK As System.Windows.Forms.Button
    Public WithEvents cmdCancel As System.Windows.Forms.Button
    Public WithEvents _barInfo_Panel1 As System.Windows.Forms.ToolStripStatusLabel
    Public WithEvents _barInfo_Panel2 As System.Windows.Forms.ToolStripStatusLabel
    Public WithEvents barInfo As System.Windows.Forms.StatusStrip
    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAppSettings))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.fraAppSettings = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.chkAppCheckLimits = New System.Windows.Forms.CheckBox()
        Me.lblAppSetCHeckLimits = New System.Windows.Forms.Label()
        Me.barInfo = New System.Windows.Forms.StatusStrip()
        Me._barInfo_Panel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me._barInfo_Panel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.fraAppSettings.SuspendLayout()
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
        Me.cmdOK.Location = New System.Drawing.Point(8, 144)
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
        Me.cmdCancel.Location = New System.Drawing.Point(291, 144)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCancel.Size = New System.Drawing.Size(110, 71)
        Me.cmdCancel.TabIndex = 0
        Me.cmdCancel.Text = "Abbrechen"
        Me.cmdCancel.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.cmdCancel, "Änderungen verwerfen und Fenster schließen")
        Me.cmdCancel.UseVisualStyleBackColor = False
        '
        'fraAppSettings
        '
        Me.fraAppSettings.BackColor = System.Drawing.SystemColors.Control
        Me.fraAppSettings.Controls.Add(Me.Label1)
        Me.fraAppSettings.Controls.Add(Me.chkAppCheckLimits)
        Me.fraAppSettings.Controls.Add(Me.lblAppSetCHeckLimits)
        Me.fraAppSettings.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraAppSettings.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraAppSettings.Location = New System.Drawing.Point(8, 0)
        Me.fraAppSettings.Name = "fraAppSettings"
        Me.fraAppSettings.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraAppSettings.Size = New System.Drawing.Size(393, 137)
        Me.fraAppSettings.TabIndex = 3
        Me.fraAppSettings.TabStop = False
        Me.fraAppSettings.Text = "Programmeinstellungen"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(16, 47)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(209, 31)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Programmversion: 1.4"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'chkAppCheckLimits
        '
        Me.chkAppCheckLimits.BackColor = System.Drawing.SystemColors.Control
        Me.chkAppCheckLimits.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkAppCheckLimits.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAppCheckLimits.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkAppCheckLimits.Location = New System.Drawing.Point(240, 16)
        Me.chkAppCheckLimits.Name = "chkAppCheckLimits"
        Me.chkAppCheckLimits.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkAppCheckLimits.Size = New System.Drawing.Size(17, 17)
        Me.chkAppCheckLimits.TabIndex = 5
        Me.chkAppCheckLimits.UseVisualStyleBackColor = False
        '
        'lblAppSetCHeckLimits
        '
        Me.lblAppSetCHeckLimits.BackColor = System.Drawing.SystemColors.Control
        Me.lblAppSetCHeckLimits.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAppSetCHeckLimits.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAppSetCHeckLimits.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAppSetCHeckLimits.Location = New System.Drawing.Point(16, 16)
        Me.lblAppSetCHeckLimits.Name = "lblAppSetCHeckLimits"
        Me.lblAppSetCHeckLimits.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAppSetCHeckLimits.Size = New System.Drawing.Size(209, 31)
        Me.lblAppSetCHeckLimits.TabIndex = 4
        Me.lblAppSetCHeckLimits.Text = "Limits bei Werteeingabe überprüfen"
        Me.lblAppSetCHeckLimits.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'barInfo
        '
        Me.barInfo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.barInfo.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me._barInfo_Panel1, Me._barInfo_Panel2})
        Me.barInfo.Location = New System.Drawing.Point(0, 228)
        Me.barInfo.Name = "barInfo"
        Me.barInfo.Size = New System.Drawing.Size(412, 25)
        Me.barInfo.TabIndex = 2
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
        'frmAppSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(412, 253)
        Me.Controls.Add(Me.fraAppSettings)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.barInfo)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Location = New System.Drawing.Point(3, 25)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAppSettings"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Programmeinstellungen"
        Me.fraAppSettings.ResumeLayout(False)
        Me.barInfo.ResumeLayout(False)
        Me.barInfo.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents Label1 As System.Windows.Forms.Label
End Class
