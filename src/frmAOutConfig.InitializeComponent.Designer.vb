Partial Class frmAOutConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAOutConfig))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.cmdCancel = New System.Windows.Forms.Button
		Me.cmdOK = New System.Windows.Forms.Button
		Me.tabSwitchAOuts = New System.Windows.Forms.TabControl
		Me._tabSwitchAOuts_TabPage0 = New System.Windows.Forms.TabPage
		Me._fraAOutSettings_0 = New System.Windows.Forms.GroupBox
		Me._txtAOutMIN_0 = New System.Windows.Forms.TextBox
		Me._txtAOutMAX_0 = New System.Windows.Forms.TextBox
		Me._cmbAOutType_0 = New System.Windows.Forms.ComboBox
		Me._txtAOutERR_0 = New System.Windows.Forms.TextBox
		Me._lblAOutMIN_0 = New System.Windows.Forms.Label
		Me._lblAOutMAX_0 = New System.Windows.Forms.Label
		Me._lblAOutType_0 = New System.Windows.Forms.Label
		Me._lblAOutERR_0 = New System.Windows.Forms.Label
		Me._tabSwitchAOuts_TabPage1 = New System.Windows.Forms.TabPage
		Me._fraAOutSettings_1 = New System.Windows.Forms.GroupBox
		Me._txtAOutMIN_1 = New System.Windows.Forms.TextBox
		Me._txtAOutMAX_1 = New System.Windows.Forms.TextBox
		Me._cmbAOutType_1 = New System.Windows.Forms.ComboBox
		Me._txtAOutERR_1 = New System.Windows.Forms.TextBox
		Me._lblAOutMIN_1 = New System.Windows.Forms.Label
		Me._lblAOutMAX_1 = New System.Windows.Forms.Label
		Me._lblAOutType_1 = New System.Windows.Forms.Label
		Me._lblAOutERR_1 = New System.Windows.Forms.Label
		Me._tabSwitchAOuts_TabPage2 = New System.Windows.Forms.TabPage
		Me._fraAOutSettings_2 = New System.Windows.Forms.GroupBox
		Me._txtAOutMIN_2 = New System.Windows.Forms.TextBox
		Me._txtAOutMAX_2 = New System.Windows.Forms.TextBox
		Me._cmbAOutType_2 = New System.Windows.Forms.ComboBox
		Me._txtAOutERR_2 = New System.Windows.Forms.TextBox
		Me._lblAOutMIN_2 = New System.Windows.Forms.Label
		Me._lblAOutMAX_2 = New System.Windows.Forms.Label
		Me._lblAOutType_2 = New System.Windows.Forms.Label
		Me._lblAOutERR_2 = New System.Windows.Forms.Label
		Me._tabSwitchAOuts_TabPage3 = New System.Windows.Forms.TabPage
		Me._fraAOutSettings_3 = New System.Windows.Forms.GroupBox
		Me._txtAOutMIN_3 = New System.Windows.Forms.TextBox
		Me._txtAOutMAX_3 = New System.Windows.Forms.TextBox
		Me._cmbAOutType_3 = New System.Windows.Forms.ComboBox
		Me._txtAOutERR_3 = New System.Windows.Forms.TextBox
		Me._lblAOutMIN_3 = New System.Windows.Forms.Label
		Me._lblAOutMAX_3 = New System.Windows.Forms.Label
		Me._lblAOutType_3 = New System.Windows.Forms.Label
		Me._lblAOutERR_3 = New System.Windows.Forms.Label
		Me._tabSwitchAOuts_TabPage4 = New System.Windows.Forms.TabPage
		Me._fraAOutSettings_4 = New System.Windows.Forms.GroupBox
		Me._txtAOutMIN_4 = New System.Windows.Forms.TextBox
		Me._txtAOutMAX_4 = New System.Windows.Forms.TextBox
		Me._cmbAOutType_4 = New System.Windows.Forms.ComboBox
		Me._txtAOutERR_4 = New System.Windows.Forms.TextBox
		Me._lblAOutMIN_4 = New System.Windows.Forms.Label
		Me._lblAOutMAX_4 = New System.Windows.Forms.Label
		Me._lblAOutType_4 = New System.Windows.Forms.Label
		Me._lblAOutERR_4 = New System.Windows.Forms.Label
		Me._tabSwitchAOuts_TabPage5 = New System.Windows.Forms.TabPage
		Me._fraAOutSettings_5 = New System.Windows.Forms.GroupBox
		Me._txtAOutMIN_5 = New System.Windows.Forms.TextBox
		Me._txtAOutMAX_5 = New System.Windows.Forms.TextBox
		Me._cmbAOutType_5 = New System.Windows.Forms.ComboBox
		Me._txtAOutERR_5 = New System.Windows.Forms.TextBox
		Me._lblAOutMIN_5 = New System.Windows.Forms.Label
		Me._lblAOutMAX_5 = New System.Windows.Forms.Label
		Me._lblAOutType_5 = New System.Windows.Forms.Label
		Me._lblAOutERR_5 = New System.Windows.Forms.Label
		Me._tabSwitchAOuts_TabPage6 = New System.Windows.Forms.TabPage
		Me._fraAOutSettings_6 = New System.Windows.Forms.GroupBox
		Me._txtAOutMIN_6 = New System.Windows.Forms.TextBox
		Me._txtAOutMAX_6 = New System.Windows.Forms.TextBox
		Me._cmbAOutType_6 = New System.Windows.Forms.ComboBox
		Me._txtAOutERR_6 = New System.Windows.Forms.TextBox
		Me._lblAOutMIN_6 = New System.Windows.Forms.Label
		Me._lblAOutMAX_6 = New System.Windows.Forms.Label
		Me._lblAOutType_6 = New System.Windows.Forms.Label
		Me._lblAOutERR_6 = New System.Windows.Forms.Label
		Me._tabSwitchAOuts_TabPage7 = New System.Windows.Forms.TabPage
		Me._fraAOutSettings_7 = New System.Windows.Forms.GroupBox
		Me._txtAOutMIN_7 = New System.Windows.Forms.TextBox
		Me._txtAOutMAX_7 = New System.Windows.Forms.TextBox
		Me._cmbAOutType_7 = New System.Windows.Forms.ComboBox
		Me._txtAOutERR_7 = New System.Windows.Forms.TextBox
		Me._lblAOutMIN_7 = New System.Windows.Forms.Label
		Me._lblAOutMAX_7 = New System.Windows.Forms.Label
		Me._lblAOutType_7 = New System.Windows.Forms.Label
		Me._lblAOutERR_7 = New System.Windows.Forms.Label
		Me._tabSwitchAOuts_TabPage8 = New System.Windows.Forms.TabPage
		Me._fraAOutSettings_8 = New System.Windows.Forms.GroupBox
		Me._txtAOutERR_8 = New System.Windows.Forms.TextBox
		Me._cmbAOutType_8 = New System.Windows.Forms.ComboBox
		Me._txtAOutMAX_8 = New System.Windows.Forms.TextBox
		Me._txtAOutMIN_8 = New System.Windows.Forms.TextBox
		Me._lblAOutERR_8 = New System.Windows.Forms.Label
		Me._lblAOutType_8 = New System.Windows.Forms.Label
		Me._lblAOutMAX_8 = New System.Windows.Forms.Label
		Me._lblAOutMIN_8 = New System.Windows.Forms.Label
		Me._tabSwitchAOuts_TabPage9 = New System.Windows.Forms.TabPage
		Me._fraAOutSettings_9 = New System.Windows.Forms.GroupBox
		Me._txtAOutERR_9 = New System.Windows.Forms.TextBox
		Me._cmbAOutType_9 = New System.Windows.Forms.ComboBox
		Me._txtAOutMAX_9 = New System.Windows.Forms.TextBox
		Me._txtAOutMIN_9 = New System.Windows.Forms.TextBox
		Me._lblAOutERR_9 = New System.Windows.Forms.Label
		Me._lblAOutType_9 = New System.Windows.Forms.Label
		Me._lblAOutMAX_9 = New System.Windows.Forms.Label
		Me._lblAOutMIN_9 = New System.Windows.Forms.Label
		Me._tabSwitchAOuts_TabPage10 = New System.Windows.Forms.TabPage
		Me._fraAOutSettings_10 = New System.Windows.Forms.GroupBox
		Me._txtAOutERR_10 = New System.Windows.Forms.TextBox
		Me._cmbAOutType_10 = New System.Windows.Forms.ComboBox
		Me._txtAOutMAX_10 = New System.Windows.Forms.TextBox
		Me._txtAOutMIN_10 = New System.Windows.Forms.TextBox
		Me._lblAOutERR_10 = New System.Windows.Forms.Label
		Me._lblAOutType_10 = New System.Windows.Forms.Label
		Me._lblAOutMAX_10 = New System.Windows.Forms.Label
		Me._lblAOutMIN_10 = New System.Windows.Forms.Label
		Me._tabSwitchAOuts_TabPage11 = New System.Windows.Forms.TabPage
		Me._fraAOutSettings_11 = New System.Windows.Forms.GroupBox
		Me._txtAOutERR_11 = New System.Windows.Forms.TextBox
		Me._cmbAOutType_11 = New System.Windows.Forms.ComboBox
		Me._txtAOutMAX_11 = New System.Windows.Forms.TextBox
		Me._txtAOutMIN_11 = New System.Windows.Forms.TextBox
		Me._lblAOutERR_11 = New System.Windows.Forms.Label
		Me._lblAOutType_11 = New System.Windows.Forms.Label
		Me._lblAOutMAX_11 = New System.Windows.Forms.Label
		Me._lblAOutMIN_11 = New System.Windows.Forms.Label
		Me._tabSwitchAOuts_TabPage12 = New System.Windows.Forms.TabPage
		Me._fraAOutSettings_12 = New System.Windows.Forms.GroupBox
		Me._txtAOutERR_12 = New System.Windows.Forms.TextBox
		Me._cmbAOutType_12 = New System.Windows.Forms.ComboBox
		Me._txtAOutMAX_12 = New System.Windows.Forms.TextBox
		Me._txtAOutMIN_12 = New System.Windows.Forms.TextBox
		Me._lblAOutERR_12 = New System.Windows.Forms.Label
		Me._lblAOutType_12 = New System.Windows.Forms.Label
		Me._lblAOutMAX_12 = New System.Windows.Forms.Label
		Me._lblAOutMIN_12 = New System.Windows.Forms.Label
		Me._tabSwitchAOuts_TabPage13 = New System.Windows.Forms.TabPage
		Me._fraAOutSettings_13 = New System.Windows.Forms.GroupBox
		Me._txtAOutERR_13 = New System.Windows.Forms.TextBox
		Me._cmbAOutType_13 = New System.Windows.Forms.ComboBox
		Me._txtAOutMAX_13 = New System.Windows.Forms.TextBox
		Me._txtAOutMIN_13 = New System.Windows.Forms.TextBox
		Me._lblAOutERR_13 = New System.Windows.Forms.Label
		Me._lblAOutType_13 = New System.Windows.Forms.Label
		Me._lblAOutMAX_13 = New System.Windows.Forms.Label
		Me._lblAOutMIN_13 = New System.Windows.Forms.Label
		Me._tabSwitchAOuts_TabPage14 = New System.Windows.Forms.TabPage
		Me._fraAOutSettings_14 = New System.Windows.Forms.GroupBox
		Me._txtAOutERR_14 = New System.Windows.Forms.TextBox
		Me._cmbAOutType_14 = New System.Windows.Forms.ComboBox
		Me._txtAOutMAX_14 = New System.Windows.Forms.TextBox
		Me._txtAOutMIN_14 = New System.Windows.Forms.TextBox
		Me._lblAOutERR_14 = New System.Windows.Forms.Label
		Me._lblAOutType_14 = New System.Windows.Forms.Label
		Me._lblAOutMAX_14 = New System.Windows.Forms.Label
		Me._lblAOutMIN_14 = New System.Windows.Forms.Label
		Me._tabSwitchAOuts_TabPage15 = New System.Windows.Forms.TabPage
		Me._fraAOutSettings_15 = New System.Windows.Forms.GroupBox
		Me._txtAOutERR_15 = New System.Windows.Forms.TextBox
		Me._cmbAOutType_15 = New System.Windows.Forms.ComboBox
		Me._txtAOutMAX_15 = New System.Windows.Forms.TextBox
		Me._txtAOutMIN_15 = New System.Windows.Forms.TextBox
		Me._lblAOutERR_15 = New System.Windows.Forms.Label
		Me._lblAOutType_15 = New System.Windows.Forms.Label
		Me._lblAOutMAX_15 = New System.Windows.Forms.Label
		Me._lblAOutMIN_15 = New System.Windows.Forms.Label
		Me.barInfo = New System.Windows.Forms.StatusStrip
		Me._barInfo_Panel1 = New System.Windows.Forms.ToolStripStatusLabel
		Me._barInfo_Panel2 = New System.Windows.Forms.ToolStripStatusLabel
		Me.cmbAOutType = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.fraAOutSettings = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
		Me.lblAOutERR = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.lblAOutMAX = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.lblAOutMIN = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.lblAOutType = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.txtAOutERR = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txtAOutMAX = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txtAOutMIN = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.tabSwitchAOuts.SuspendLayout()
		Me._tabSwitchAOuts_TabPage0.SuspendLayout()
		Me._fraAOutSettings_0.SuspendLayout()
		Me._tabSwitchAOuts_TabPage1.SuspendLayout()
		Me._fraAOutSettings_1.SuspendLayout()
		Me._tabSwitchAOuts_TabPage2.SuspendLayout()
		Me._fraAOutSettings_2.SuspendLayout()
		Me._tabSwitchAOuts_TabPage3.SuspendLayout()
		Me._fraAOutSettings_3.SuspendLayout()
		Me._tabSwitchAOuts_TabPage4.SuspendLayout()
		Me._fraAOutSettings_4.SuspendLayout()
		Me._tabSwitchAOuts_TabPage5.SuspendLayout()
		Me._fraAOutSettings_5.SuspendLayout()
		Me._tabSwitchAOuts_TabPage6.SuspendLayout()
		Me._fraAOutSettings_6.SuspendLayout()
		Me._tabSwitchAOuts_TabPage7.SuspendLayout()
		Me._fraAOutSettings_7.SuspendLayout()
		Me._tabSwitchAOuts_TabPage8.SuspendLayout()
		Me._fraAOutSettings_8.SuspendLayout()
		Me._tabSwitchAOuts_TabPage9.SuspendLayout()
		Me._fraAOutSettings_9.SuspendLayout()
		Me._tabSwitchAOuts_TabPage10.SuspendLayout()
		Me._fraAOutSettings_10.SuspendLayout()
		Me._tabSwitchAOuts_TabPage11.SuspendLayout()
		Me._fraAOutSettings_11.SuspendLayout()
		Me._tabSwitchAOuts_TabPage12.SuspendLayout()
		Me._fraAOutSettings_12.SuspendLayout()
		Me._tabSwitchAOuts_TabPage13.SuspendLayout()
		Me._fraAOutSettings_13.SuspendLayout()
		Me._tabSwitchAOuts_TabPage14.SuspendLayout()
		Me._fraAOutSettings_14.SuspendLayout()
		Me._tabSwitchAOuts_TabPage15.SuspendLayout()
		Me._fraAOutSettings_15.SuspendLayout()
		Me.barInfo.SuspendLayout()
		CType(Me.cmbAOutType, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fraAOutSettings, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblAOutERR, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblAOutMAX, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblAOutMIN, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblAOutType, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtAOutERR, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtAOutMAX, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtAOutMIN, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'cmdCancel
		'
		Me.cmdCancel.BackColor = System.Drawing.SystemColors.Control
		Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdCancel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdCancel.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCancel.Image = CType(resources.GetObject("cmdCancel.Image"), System.Drawing.Image)
		Me.cmdCancel.Location = New System.Drawing.Point(389, 250)
		Me.cmdCancel.Name = "cmdCancel"
		Me.cmdCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdCancel.Size = New System.Drawing.Size(110, 71)
		Me.cmdCancel.TabIndex = 3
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
		Me.cmdOK.Location = New System.Drawing.Point(4, 250)
		Me.cmdOK.Name = "cmdOK"
		Me.cmdOK.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdOK.Size = New System.Drawing.Size(110, 71)
		Me.cmdOK.TabIndex = 2
		Me.cmdOK.Text = "OK"
		Me.cmdOK.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		Me.ToolTip1.SetToolTip(Me.cmdOK, "Änderungen speichern und Fenster schließen")
		Me.cmdOK.UseVisualStyleBackColor = False
		'
		'tabSwitchAOuts
		'
		Me.tabSwitchAOuts.Controls.Add(Me._tabSwitchAOuts_TabPage0)
		Me.tabSwitchAOuts.Controls.Add(Me._tabSwitchAOuts_TabPage1)
		Me.tabSwitchAOuts.Controls.Add(Me._tabSwitchAOuts_TabPage2)
		Me.tabSwitchAOuts.Controls.Add(Me._tabSwitchAOuts_TabPage3)
		Me.tabSwitchAOuts.Controls.Add(Me._tabSwitchAOuts_TabPage4)
		Me.tabSwitchAOuts.Controls.Add(Me._tabSwitchAOuts_TabPage5)
		Me.tabSwitchAOuts.Controls.Add(Me._tabSwitchAOuts_TabPage6)
		Me.tabSwitchAOuts.Controls.Add(Me._tabSwitchAOuts_TabPage7)
		Me.tabSwitchAOuts.Controls.Add(Me._tabSwitchAOuts_TabPage8)
		Me.tabSwitchAOuts.Controls.Add(Me._tabSwitchAOuts_TabPage9)
		Me.tabSwitchAOuts.Controls.Add(Me._tabSwitchAOuts_TabPage10)
		Me.tabSwitchAOuts.Controls.Add(Me._tabSwitchAOuts_TabPage11)
		Me.tabSwitchAOuts.Controls.Add(Me._tabSwitchAOuts_TabPage12)
		Me.tabSwitchAOuts.Controls.Add(Me._tabSwitchAOuts_TabPage13)
		Me.tabSwitchAOuts.Controls.Add(Me._tabSwitchAOuts_TabPage14)
		Me.tabSwitchAOuts.Controls.Add(Me._tabSwitchAOuts_TabPage15)
		Me.tabSwitchAOuts.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.tabSwitchAOuts.ItemSize = New System.Drawing.Size(42, 25)
		Me.tabSwitchAOuts.Location = New System.Drawing.Point(0, 0)
		Me.tabSwitchAOuts.Multiline = True
		Me.tabSwitchAOuts.Name = "tabSwitchAOuts"
		Me.tabSwitchAOuts.SelectedIndex = 0
		Me.tabSwitchAOuts.Size = New System.Drawing.Size(503, 247)
		Me.tabSwitchAOuts.TabIndex = 1
		'
		'_tabSwitchAOuts_TabPage0
		'
		Me._tabSwitchAOuts_TabPage0.Controls.Add(Me._fraAOutSettings_0)
		Me._tabSwitchAOuts_TabPage0.Location = New System.Drawing.Point(4, 54)
		Me._tabSwitchAOuts_TabPage0.Name = "_tabSwitchAOuts_TabPage0"
		Me._tabSwitchAOuts_TabPage0.Size = New System.Drawing.Size(495, 189)
		Me._tabSwitchAOuts_TabPage0.TabIndex = 0
		Me._tabSwitchAOuts_TabPage0.Text = "Ausg. 1"
		'
		'_fraAOutSettings_0
		'
		Me._fraAOutSettings_0.BackColor = System.Drawing.SystemColors.Control
		Me._fraAOutSettings_0.Controls.Add(Me._txtAOutMIN_0)
		Me._fraAOutSettings_0.Controls.Add(Me._txtAOutMAX_0)
		Me._fraAOutSettings_0.Controls.Add(Me._cmbAOutType_0)
		Me._fraAOutSettings_0.Controls.Add(Me._txtAOutERR_0)
		Me._fraAOutSettings_0.Controls.Add(Me._lblAOutMIN_0)
		Me._fraAOutSettings_0.Controls.Add(Me._lblAOutMAX_0)
		Me._fraAOutSettings_0.Controls.Add(Me._lblAOutType_0)
		Me._fraAOutSettings_0.Controls.Add(Me._lblAOutERR_0)
		Me._fraAOutSettings_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraAOutSettings_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraAOutSettings.SetIndex(Me._fraAOutSettings_0, CType(0, Short))
		Me._fraAOutSettings_0.Location = New System.Drawing.Point(8, 16)
		Me._fraAOutSettings_0.Name = "_fraAOutSettings_0"
		Me._fraAOutSettings_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraAOutSettings_0.Size = New System.Drawing.Size(473, 129)
		Me._fraAOutSettings_0.TabIndex = 4
		Me._fraAOutSettings_0.TabStop = False
		Me._fraAOutSettings_0.Text = "Analogausgang definieren"
		'
		'_txtAOutMIN_0
		'
		Me._txtAOutMIN_0.AcceptsReturn = True
		Me._txtAOutMIN_0.BackColor = System.Drawing.SystemColors.Window
		Me._txtAOutMIN_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAOutMIN_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAOutMIN_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAOutMIN.SetIndex(Me._txtAOutMIN_0, CType(0, Short))
		Me._txtAOutMIN_0.Location = New System.Drawing.Point(184, 48)
		Me._txtAOutMIN_0.MaxLength = 0
		Me._txtAOutMIN_0.Name = "_txtAOutMIN_0"
		Me._txtAOutMIN_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAOutMIN_0.Size = New System.Drawing.Size(167, 23)
		Me._txtAOutMIN_0.TabIndex = 10
		Me._txtAOutMIN_0.Text = "0"
		'
		'_txtAOutMAX_0
		'
		Me._txtAOutMAX_0.AcceptsReturn = True
		Me._txtAOutMAX_0.BackColor = System.Drawing.SystemColors.Window
		Me._txtAOutMAX_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAOutMAX_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAOutMAX_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAOutMAX.SetIndex(Me._txtAOutMAX_0, CType(0, Short))
		Me._txtAOutMAX_0.Location = New System.Drawing.Point(184, 72)
		Me._txtAOutMAX_0.MaxLength = 0
		Me._txtAOutMAX_0.Name = "_txtAOutMAX_0"
		Me._txtAOutMAX_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAOutMAX_0.Size = New System.Drawing.Size(167, 23)
		Me._txtAOutMAX_0.TabIndex = 9
		Me._txtAOutMAX_0.Text = "10"
		'
		'_cmbAOutType_0
		'
		Me._cmbAOutType_0.BackColor = System.Drawing.SystemColors.Window
		Me._cmbAOutType_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmbAOutType_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cmbAOutType_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmbAOutType_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbAOutType.SetIndex(Me._cmbAOutType_0, CType(0, Short))
		Me._cmbAOutType_0.Location = New System.Drawing.Point(184, 24)
		Me._cmbAOutType_0.Name = "_cmbAOutType_0"
		Me._cmbAOutType_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmbAOutType_0.Size = New System.Drawing.Size(167, 24)
		Me._cmbAOutType_0.TabIndex = 7
		'
		'_txtAOutERR_0
		'
		Me._txtAOutERR_0.AcceptsReturn = True
		Me._txtAOutERR_0.BackColor = System.Drawing.SystemColors.Window
		Me._txtAOutERR_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAOutERR_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAOutERR_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAOutERR.SetIndex(Me._txtAOutERR_0, CType(0, Short))
		Me._txtAOutERR_0.Location = New System.Drawing.Point(184, 96)
		Me._txtAOutERR_0.MaxLength = 0
		Me._txtAOutERR_0.Name = "_txtAOutERR_0"
		Me._txtAOutERR_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAOutERR_0.Size = New System.Drawing.Size(167, 23)
		Me._txtAOutERR_0.TabIndex = 5
		Me._txtAOutERR_0.Text = "45"
		'
		'_lblAOutMIN_0
		'
		Me._lblAOutMIN_0.BackColor = System.Drawing.SystemColors.Control
		Me._lblAOutMIN_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAOutMIN_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAOutMIN_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAOutMIN.SetIndex(Me._lblAOutMIN_0, CType(0, Short))
		Me._lblAOutMIN_0.Location = New System.Drawing.Point(8, 48)
		Me._lblAOutMIN_0.Name = "_lblAOutMIN_0"
		Me._lblAOutMIN_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAOutMIN_0.Size = New System.Drawing.Size(169, 24)
		Me._lblAOutMIN_0.TabIndex = 12
		Me._lblAOutMIN_0.Text = "Wert bei 4mA"
		Me._lblAOutMIN_0.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblAOutMAX_0
		'
		Me._lblAOutMAX_0.BackColor = System.Drawing.SystemColors.Control
		Me._lblAOutMAX_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAOutMAX_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAOutMAX_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAOutMAX.SetIndex(Me._lblAOutMAX_0, CType(0, Short))
		Me._lblAOutMAX_0.Location = New System.Drawing.Point(8, 72)
		Me._lblAOutMAX_0.Name = "_lblAOutMAX_0"
		Me._lblAOutMAX_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAOutMAX_0.Size = New System.Drawing.Size(169, 24)
		Me._lblAOutMAX_0.TabIndex = 11
		Me._lblAOutMAX_0.Text = "Wert bei 20mA"
		Me._lblAOutMAX_0.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblAOutType_0
		'
		Me._lblAOutType_0.BackColor = System.Drawing.SystemColors.Control
		Me._lblAOutType_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAOutType_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAOutType_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAOutType.SetIndex(Me._lblAOutType_0, CType(0, Short))
		Me._lblAOutType_0.Location = New System.Drawing.Point(8, 24)
		Me._lblAOutType_0.Name = "_lblAOutType_0"
		Me._lblAOutType_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAOutType_0.Size = New System.Drawing.Size(169, 17)
		Me._lblAOutType_0.TabIndex = 8
		Me._lblAOutType_0.Text = "Analogausgangtyp"
		Me._lblAOutType_0.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblAOutERR_0
		'
		Me._lblAOutERR_0.BackColor = System.Drawing.SystemColors.Control
		Me._lblAOutERR_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAOutERR_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAOutERR_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAOutERR.SetIndex(Me._lblAOutERR_0, CType(0, Short))
		Me._lblAOutERR_0.Location = New System.Drawing.Point(8, 96)
		Me._lblAOutERR_0.Name = "_lblAOutERR_0"
		Me._lblAOutERR_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAOutERR_0.Size = New System.Drawing.Size(169, 23)
		Me._lblAOutERR_0.TabIndex = 6
		Me._lblAOutERR_0.Text = "Fehlerstrom in mA"
		Me._lblAOutERR_0.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_tabSwitchAOuts_TabPage1
		'
		Me._tabSwitchAOuts_TabPage1.Controls.Add(Me._fraAOutSettings_1)
		Me._tabSwitchAOuts_TabPage1.Location = New System.Drawing.Point(4, 54)
		Me._tabSwitchAOuts_TabPage1.Name = "_tabSwitchAOuts_TabPage1"
		Me._tabSwitchAOuts_TabPage1.Size = New System.Drawing.Size(495, 189)
		Me._tabSwitchAOuts_TabPage1.TabIndex = 1
		Me._tabSwitchAOuts_TabPage1.Text = "Path 2"
		'
		'_fraAOutSettings_1
		'
		Me._fraAOutSettings_1.BackColor = System.Drawing.SystemColors.Control
		Me._fraAOutSettings_1.Controls.Add(Me._txtAOutMIN_1)
		Me._fraAOutSettings_1.Controls.Add(Me._txtAOutMAX_1)
		Me._fraAOutSettings_1.Controls.Add(Me._cmbAOutType_1)
		Me._fraAOutSettings_1.Controls.Add(Me._txtAOutERR_1)
		Me._fraAOutSettings_1.Controls.Add(Me._lblAOutMIN_1)
		Me._fraAOutSettings_1.Controls.Add(Me._lblAOutMAX_1)
		Me._fraAOutSettings_1.Controls.Add(Me._lblAOutType_1)
		Me._fraAOutSettings_1.Controls.Add(Me._lblAOutERR_1)
		Me._fraAOutSettings_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraAOutSettings_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraAOutSettings.SetIndex(Me._fraAOutSettings_1, CType(1, Short))
		Me._fraAOutSettings_1.Location = New System.Drawing.Point(8, 48)
		Me._fraAOutSettings_1.Name = "_fraAOutSettings_1"
		Me._fraAOutSettings_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraAOutSettings_1.Size = New System.Drawing.Size(473, 129)
		Me._fraAOutSettings_1.TabIndex = 139
		Me._fraAOutSettings_1.TabStop = False
		Me._fraAOutSettings_1.Text = "Analogausgang definieren"
		'
		'_txtAOutMIN_1
		'
		Me._txtAOutMIN_1.AcceptsReturn = True
		Me._txtAOutMIN_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtAOutMIN_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAOutMIN_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAOutMIN_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAOutMIN.SetIndex(Me._txtAOutMIN_1, CType(1, Short))
		Me._txtAOutMIN_1.Location = New System.Drawing.Point(184, 48)
		Me._txtAOutMIN_1.MaxLength = 0
		Me._txtAOutMIN_1.Name = "_txtAOutMIN_1"
		Me._txtAOutMIN_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAOutMIN_1.Size = New System.Drawing.Size(167, 23)
		Me._txtAOutMIN_1.TabIndex = 143
		Me._txtAOutMIN_1.Text = "0"
		'
		'_txtAOutMAX_1
		'
		Me._txtAOutMAX_1.AcceptsReturn = True
		Me._txtAOutMAX_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtAOutMAX_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAOutMAX_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAOutMAX_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAOutMAX.SetIndex(Me._txtAOutMAX_1, CType(1, Short))
		Me._txtAOutMAX_1.Location = New System.Drawing.Point(184, 72)
		Me._txtAOutMAX_1.MaxLength = 0
		Me._txtAOutMAX_1.Name = "_txtAOutMAX_1"
		Me._txtAOutMAX_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAOutMAX_1.Size = New System.Drawing.Size(167, 23)
		Me._txtAOutMAX_1.TabIndex = 142
		Me._txtAOutMAX_1.Text = "10"
		'
		'_cmbAOutType_1
		'
		Me._cmbAOutType_1.BackColor = System.Drawing.SystemColors.Window
		Me._cmbAOutType_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmbAOutType_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cmbAOutType_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmbAOutType_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbAOutType.SetIndex(Me._cmbAOutType_1, CType(1, Short))
		Me._cmbAOutType_1.Location = New System.Drawing.Point(184, 24)
		Me._cmbAOutType_1.Name = "_cmbAOutType_1"
		Me._cmbAOutType_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmbAOutType_1.Size = New System.Drawing.Size(167, 24)
		Me._cmbAOutType_1.TabIndex = 141
		'
		'_txtAOutERR_1
		'
		Me._txtAOutERR_1.AcceptsReturn = True
		Me._txtAOutERR_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtAOutERR_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAOutERR_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAOutERR_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAOutERR.SetIndex(Me._txtAOutERR_1, CType(1, Short))
		Me._txtAOutERR_1.Location = New System.Drawing.Point(184, 96)
		Me._txtAOutERR_1.MaxLength = 0
		Me._txtAOutERR_1.Name = "_txtAOutERR_1"
		Me._txtAOutERR_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAOutERR_1.Size = New System.Drawing.Size(167, 23)
		Me._txtAOutERR_1.TabIndex = 140
		Me._txtAOutERR_1.Text = "45"
		'
		'_lblAOutMIN_1
		'
		Me._lblAOutMIN_1.BackColor = System.Drawing.SystemColors.Control
		Me._lblAOutMIN_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAOutMIN_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAOutMIN_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAOutMIN.SetIndex(Me._lblAOutMIN_1, CType(1, Short))
		Me._lblAOutMIN_1.Location = New System.Drawing.Point(8, 48)
		Me._lblAOutMIN_1.Name = "_lblAOutMIN_1"
		Me._lblAOutMIN_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAOutMIN_1.Size = New System.Drawing.Size(169, 24)
		Me._lblAOutMIN_1.TabIndex = 147
		Me._lblAOutMIN_1.Text = "Wert bei 4mA"
		Me._lblAOutMIN_1.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblAOutMAX_1
		'
		Me._lblAOutMAX_1.BackColor = System.Drawing.SystemColors.Control
		Me._lblAOutMAX_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAOutMAX_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAOutMAX_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAOutMAX.SetIndex(Me._lblAOutMAX_1, CType(1, Short))
		Me._lblAOutMAX_1.Location = New System.Drawing.Point(8, 72)
		Me._lblAOutMAX_1.Name = "_lblAOutMAX_1"
		Me._lblAOutMAX_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAOutMAX_1.Size = New System.Drawing.Size(169, 24)
		Me._lblAOutMAX_1.TabIndex = 146
		Me._lblAOutMAX_1.Text = "Wert bei 20mA"
		Me._lblAOutMAX_1.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblAOutType_1
		'
		Me._lblAOutType_1.BackColor = System.Drawing.SystemColors.Control
		Me._lblAOutType_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAOutType_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAOutType_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAOutType.SetIndex(Me._lblAOutType_1, CType(1, Short))
		Me._lblAOutType_1.Location = New System.Drawing.Point(8, 24)
		Me._lblAOutType_1.Name = "_lblAOutType_1"
		Me._lblAOutType_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAOutType_1.Size = New System.Drawing.Size(169, 17)
		Me._lblAOutType_1.TabIndex = 145
		Me._lblAOutType_1.Text = "Analogausgangtyp"
		Me._lblAOutType_1.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblAOutERR_1
		'
		Me._lblAOutERR_1.BackColor = System.Drawing.SystemColors.Control
		Me._lblAOutERR_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAOutERR_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAOutERR_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAOutERR.SetIndex(Me._lblAOutERR_1, CType(1, Short))
		Me._lblAOutERR_1.Location = New System.Drawing.Point(8, 96)
		Me._lblAOutERR_1.Name = "_lblAOutERR_1"
		Me._lblAOutERR_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAOutERR_1.Size = New System.Drawing.Size(169, 23)
		Me._lblAOutERR_1.TabIndex = 144
		Me._lblAOutERR_1.Text = "Fehlerstrom in Prozent"
		Me._lblAOutERR_1.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_tabSwitchAOuts_TabPage2
		'
		Me._tabSwitchAOuts_TabPage2.Controls.Add(Me._fraAOutSettings_2)
		Me._tabSwitchAOuts_TabPage2.Location = New System.Drawing.Point(4, 54)
		Me._tabSwitchAOuts_TabPage2.Name = "_tabSwitchAOuts_TabPage2"
		Me._tabSwitchAOuts_TabPage2.Size = New System.Drawing.Size(495, 189)
		Me._tabSwitchAOuts_TabPage2.TabIndex = 2
		Me._tabSwitchAOuts_TabPage2.Text = "Tab 2"
		'
		'_fraAOutSettings_2
		'
		Me._fraAOutSettings_2.BackColor = System.Drawing.SystemColors.Control
		Me._fraAOutSettings_2.Controls.Add(Me._txtAOutMIN_2)
		Me._fraAOutSettings_2.Controls.Add(Me._txtAOutMAX_2)
		Me._fraAOutSettings_2.Controls.Add(Me._cmbAOutType_2)
		Me._fraAOutSettings_2.Controls.Add(Me._txtAOutERR_2)
		Me._fraAOutSettings_2.Controls.Add(Me._lblAOutMIN_2)
		Me._fraAOutSettings_2.Controls.Add(Me._lblAOutMAX_2)
		Me._fraAOutSettings_2.Controls.Add(Me._lblAOutType_2)
		Me._fraAOutSettings_2.Controls.Add(Me._lblAOutERR_2)
		Me._fraAOutSettings_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraAOutSettings_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraAOutSettings.SetIndex(Me._fraAOutSettings_2, CType(2, Short))
		Me._fraAOutSettings_2.Location = New System.Drawing.Point(8, 48)
		Me._fraAOutSettings_2.Name = "_fraAOutSettings_2"
		Me._fraAOutSettings_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraAOutSettings_2.Size = New System.Drawing.Size(473, 129)
		Me._fraAOutSettings_2.TabIndex = 130
		Me._fraAOutSettings_2.TabStop = False
		Me._fraAOutSettings_2.Text = "Analogausgang definieren"
		'
		'_txtAOutMIN_2
		'
		Me._txtAOutMIN_2.AcceptsReturn = True
		Me._txtAOutMIN_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtAOutMIN_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAOutMIN_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAOutMIN_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAOutMIN.SetIndex(Me._txtAOutMIN_2, CType(2, Short))
		Me._txtAOutMIN_2.Location = New System.Drawing.Point(184, 48)
		Me._txtAOutMIN_2.MaxLength = 0
		Me._txtAOutMIN_2.Name = "_txtAOutMIN_2"
		Me._txtAOutMIN_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAOutMIN_2.Size = New System.Drawing.Size(167, 23)
		Me._txtAOutMIN_2.TabIndex = 134
		Me._txtAOutMIN_2.Text = "0"
		'
		'_txtAOutMAX_2
		'
		Me._txtAOutMAX_2.AcceptsReturn = True
		Me._txtAOutMAX_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtAOutMAX_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAOutMAX_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAOutMAX_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAOutMAX.SetIndex(Me._txtAOutMAX_2, CType(2, Short))
		Me._txtAOutMAX_2.Location = New System.Drawing.Point(184, 72)
		Me._txtAOutMAX_2.MaxLength = 0
		Me._txtAOutMAX_2.Name = "_txtAOutMAX_2"
		Me._txtAOutMAX_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAOutMAX_2.Size = New System.Drawing.Size(167, 23)
		Me._txtAOutMAX_2.TabIndex = 133
		Me._txtAOutMAX_2.Text = "10"
		'
		'_cmbAOutType_2
		'
		Me._cmbAOutType_2.BackColor = System.Drawing.SystemColors.Window
		Me._cmbAOutType_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmbAOutType_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cmbAOutType_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmbAOutType_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbAOutType.SetIndex(Me._cmbAOutType_2, CType(2, Short))
		Me._cmbAOutType_2.Location = New System.Drawing.Point(184, 24)
		Me._cmbAOutType_2.Name = "_cmbAOutType_2"
		Me._cmbAOutType_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmbAOutType_2.Size = New System.Drawing.Size(167, 24)
		Me._cmbAOutType_2.TabIndex = 132
		'
		'_txtAOutERR_2
		'
		Me._txtAOutERR_2.AcceptsReturn = True
		Me._txtAOutERR_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtAOutERR_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAOutERR_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAOutERR_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAOutERR.SetIndex(Me._txtAOutERR_2, CType(2, Short))
		Me._txtAOutERR_2.Location = New System.Drawing.Point(184, 96)
		Me._txtAOutERR_2.MaxLength = 0
		Me._txtAOutERR_2.Name = "_txtAOutERR_2"
		Me._txtAOutERR_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAOutERR_2.Size = New System.Drawing.Size(167, 23)
		Me._txtAOutERR_2.TabIndex = 131
		Me._txtAOutERR_2.Text = "45"
		'
		'_lblAOutMIN_2
		'
		Me._lblAOutMIN_2.BackColor = System.Drawing.SystemColors.Control
		Me._lblAOutMIN_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAOutMIN_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAOutMIN_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAOutMIN.SetIndex(Me._lblAOutMIN_2, CType(2, Short))
		Me._lblAOutMIN_2.Location = New System.Drawing.Point(8, 48)
		Me._lblAOutMIN_2.Name = "_lblAOutMIN_2"
		Me._lblAOutMIN_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAOutMIN_2.Size = New System.Drawing.Size(169, 24)
		Me._lblAOutMIN_2.TabIndex = 138
		Me._lblAOutMIN_2.Text = "Wert bei 4mA"
		Me._lblAOutMIN_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblAOutMAX_2
		'
		Me._lblAOutMAX_2.BackColor = System.Drawing.SystemColors.Control
		Me._lblAOutMAX_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAOutMAX_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAOutMAX_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAOutMAX.SetIndex(Me._lblAOutMAX_2, CType(2, Short))
		Me._lblAOutMAX_2.Location = New System.Drawing.Point(8, 72)
		Me._lblAOutMAX_2.Name = "_lblAOutMAX_2"
		Me._lblAOutMAX_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAOutMAX_2.Size = New System.Drawing.Size(169, 24)
		Me._lblAOutMAX_2.TabIndex = 137
		Me._lblAOutMAX_2.Text = "Wert bei 20mA"
		Me._lblAOutMAX_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblAOutType_2
		'
		Me._lblAOutType_2.BackColor = System.Drawing.SystemColors.Control
		Me._lblAOutType_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAOutType_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAOutType_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAOutType.SetIndex(Me._lblAOutType_2, CType(2, Short))
		Me._lblAOutType_2.Location = New System.Drawing.Point(8, 24)
		Me._lblAOutType_2.Name = "_lblAOutType_2"
		Me._lblAOutType_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAOutType_2.Size = New System.Drawing.Size(169, 17)
		Me._lblAOutType_2.TabIndex = 136
		Me._lblAOutType_2.Text = "Analogausgangtyp"
		Me._lblAOutType_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblAOutERR_2
		'
		Me._lblAOutERR_2.BackColor = System.Drawing.SystemColors.Control
		Me._lblAOutERR_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAOutERR_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAOutERR_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAOutERR.SetIndex(Me._lblAOutERR_2, CType(2, Short))
		Me._lblAOutERR_2.Location = New System.Drawing.Point(8, 96)
		Me._lblAOutERR_2.Name = "_lblAOutERR_2"
		Me._lblAOutERR_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAOutERR_2.Size = New System.Drawing.Size(169, 23)
		Me._lblAOutERR_2.TabIndex = 135
		Me._lblAOutERR_2.Text = "Fehlerstrom in Prozent"
		Me._lblAOutERR_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_tabSwitchAOuts_TabPage3
		'
		Me._tabSwitchAOuts_TabPage3.Controls.Add(Me._fraAOutSettings_3)
		Me._tabSwitchAOuts_TabPage3.Location = New System.Drawing.Point(4, 54)
		Me._tabSwitchAOuts_TabPage3.Name = "_tabSwitchAOuts_TabPage3"
		Me._tabSwitchAOuts_TabPage3.Size = New System.Drawing.Size(495, 189)
		Me._tabSwitchAOuts_TabPage3.TabIndex = 3
		Me._tabSwitchAOuts_TabPage3.Text = "Tab 3"
		'
		'_fraAOutSettings_3
		'
		Me._fraAOutSettings_3.BackColor = System.Drawing.SystemColors.Control
		Me._fraAOutSettings_3.Controls.Add(Me._txtAOutMIN_3)
		Me._fraAOutSettings_3.Controls.Add(Me._txtAOutMAX_3)
		Me._fraAOutSettings_3.Controls.Add(Me._cmbAOutType_3)
		Me._fraAOutSettings_3.Controls.Add(Me._txtAOutERR_3)
		Me._fraAOutSettings_3.Controls.Add(Me._lblAOutMIN_3)
		Me._fraAOutSettings_3.Controls.Add(Me._lblAOutMAX_3)
		Me._fraAOutSettings_3.Controls.Add(Me._lblAOutType_3)
		Me._fraAOutSettings_3.Controls.Add(Me._lblAOutERR_3)
		Me._fraAOutSettings_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraAOutSettings_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraAOutSettings.SetIndex(Me._fraAOutSettings_3, CType(3, Short))
		Me._fraAOutSettings_3.Location = New System.Drawing.Point(8, 48)
		Me._fraAOutSettings_3.Name = "_fraAOutSettings_3"
		Me._fraAOutSettings_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraAOutSettings_3.Size = New System.Drawing.Size(473, 129)
		Me._fraAOutSettings_3.TabIndex = 121
		Me._fraAOutSettings_3.TabStop = False
		Me._fraAOutSettings_3.Text = "Analogausgang definieren"
		'
		'_txtAOutMIN_3
		'
		Me._txtAOutMIN_3.AcceptsReturn = True
		Me._txtAOutMIN_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtAOutMIN_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAOutMIN_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAOutMIN_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAOutMIN.SetIndex(Me._txtAOutMIN_3, CType(3, Short))
		Me._txtAOutMIN_3.Location = New System.Drawing.Point(184, 48)
		Me._txtAOutMIN_3.MaxLength = 0
		Me._txtAOutMIN_3.Name = "_txtAOutMIN_3"
		Me._txtAOutMIN_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAOutMIN_3.Size = New System.Drawing.Size(167, 23)
		Me._txtAOutMIN_3.TabIndex = 125
		Me._txtAOutMIN_3.Text = "0"
		'
		'_txtAOutMAX_3
		'
		Me._txtAOutMAX_3.AcceptsReturn = True
		Me._txtAOutMAX_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtAOutMAX_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAOutMAX_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAOutMAX_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAOutMAX.SetIndex(Me._txtAOutMAX_3, CType(3, Short))
		Me._txtAOutMAX_3.Location = New System.Drawing.Point(184, 72)
		Me._txtAOutMAX_3.MaxLength = 0
		Me._txtAOutMAX_3.Name = "_txtAOutMAX_3"
		Me._txtAOutMAX_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAOutMAX_3.Size = New System.Drawing.Size(167, 23)
		Me._txtAOutMAX_3.TabIndex = 124
		Me._txtAOutMAX_3.Text = "10"
		'
		'_cmbAOutType_3
		'
		Me._cmbAOutType_3.BackColor = System.Drawing.SystemColors.Window
		Me._cmbAOutType_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmbAOutType_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cmbAOutType_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmbAOutType_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbAOutType.SetIndex(Me._cmbAOutType_3, CType(3, Short))
		Me._cmbAOutType_3.Location = New System.Drawing.Point(184, 24)
		Me._cmbAOutType_3.Name = "_cmbAOutType_3"
		Me._cmbAOutType_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmbAOutType_3.Size = New System.Drawing.Size(167, 24)
		Me._cmbAOutType_3.TabIndex = 123
		'
		'_txtAOutERR_3
		'
		Me._txtAOutERR_3.AcceptsReturn = True
		Me._txtAOutERR_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtAOutERR_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAOutERR_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAOutERR_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAOutERR.SetIndex(Me._txtAOutERR_3, CType(3, Short))
		Me._txtAOutERR_3.Location = New System.Drawing.Point(184, 96)
		Me._txtAOutERR_3.MaxLength = 0
		Me._txtAOutERR_3.Name = "_txtAOutERR_3"
		Me._txtAOutERR_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAOutERR_3.Size = New System.Drawing.Size(167, 23)
		Me._txtAOutERR_3.TabIndex = 122
		Me._txtAOutERR_3.Text = "45"
		'
		'_lblAOutMIN_3
		'
		Me._lblAOutMIN_3.BackColor = System.Drawing.SystemColors.Control
		Me._lblAOutMIN_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAOutMIN_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAOutMIN_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAOutMIN.SetIndex(Me._lblAOutMIN_3, CType(3, Short))
		Me._lblAOutMIN_3.Location = New System.Drawing.Point(8, 48)
		Me._lblAOutMIN_3.Name = "_lblAOutMIN_3"
		Me._lblAOutMIN_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAOutMIN_3.Size = New System.Drawing.Size(169, 24)
		Me._lblAOutMIN_3.TabIndex = 129
		Me._lblAOutMIN_3.Text = "Wert bei 4mA"
		Me._lblAOutMIN_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblAOutMAX_3
		'
		Me._lblAOutMAX_3.BackColor = System.Drawing.SystemColors.Control
		Me._lblAOutMAX_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAOutMAX_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAOutMAX_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAOutMAX.SetIndex(Me._lblAOutMAX_3, CType(3, Short))
		Me._lblAOutMAX_3.Location = New System.Drawing.Point(8, 72)
		Me._lblAOutMAX_3.Name = "_lblAOutMAX_3"
		Me._lblAOutMAX_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAOutMAX_3.Size = New System.Drawing.Size(169, 24)
		Me._lblAOutMAX_3.TabIndex = 128
		Me._lblAOutMAX_3.Text = "Wert bei 20mA"
		Me._lblAOutMAX_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblAOutType_3
		'
		Me._lblAOutType_3.BackColor = System.Drawing.SystemColors.Control
		Me._lblAOutType_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAOutType_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAOutType_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAOutType.SetIndex(Me._lblAOutType_3, CType(3, Short))
		Me._lblAOutType_3.Location = New System.Drawing.Point(8, 24)
		Me._lblAOutType_3.Name = "_lblAOutType_3"
		Me._lblAOutType_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAOutType_3.Size = New System.Drawing.Size(169, 17)
		Me._lblAOutType_3.TabIndex = 127
		Me._lblAOutType_3.Text = "Analogausgangtyp"
		Me._lblAOutType_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblAOutERR_3
		'
		Me._lblAOutERR_3.BackColor = System.Drawing.SystemColors.Control
		Me._lblAOutERR_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAOutERR_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAOutERR_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAOutERR.SetIndex(Me._lblAOutERR_3, CType(3, Short))
		Me._lblAOutERR_3.Location = New System.Drawing.Point(8, 96)
		Me._lblAOutERR_3.Name = "_lblAOutERR_3"
		Me._lblAOutERR_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAOutERR_3.Size = New System.Drawing.Size(169, 23)
		Me._lblAOutERR_3.TabIndex = 126
		Me._lblAOutERR_3.Text = "Fehlerstrom in Prozent"
		Me._lblAOutERR_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_tabSwitchAOuts_TabPage4
		'
		Me._tabSwitchAOuts_TabPage4.Controls.Add(Me._fraAOutSettings_4)
		Me._tabSwitchAOuts_TabPage4.Location = New System.Drawing.Point(4, 54)
		Me._tabSwitchAOuts_TabPage4.Name = "_tabSwitchAOuts_TabPage4"
		Me._tabSwitchAOuts_TabPage4.Size = New System.Drawing.Size(495, 189)
		Me._tabSwitchAOuts_TabPage4.TabIndex = 4
		Me._tabSwitchAOuts_TabPage4.Text = "Tab 4"
		'
		'_fraAOutSettings_4
		'
		Me._fraAOutSettings_4.BackColor = System.Drawing.SystemColors.Control
		Me._fraAOutSettings_4.Controls.Add(Me._txtAOutMIN_4)
		Me._fraAOutSettings_4.Controls.Add(Me._txtAOutMAX_4)
		Me._fraAOutSettings_4.Controls.Add(Me._cmbAOutType_4)
		Me._fraAOutSettings_4.Controls.Add(Me._txtAOutERR_4)
		Me._fraAOutSettings_4.Controls.Add(Me._lblAOutMIN_4)
		Me._fraAOutSettings_4.Controls.Add(Me._lblAOutMAX_4)
		Me._fraAOutSettings_4.Controls.Add(Me._lblAOutType_4)
		Me._fraAOutSettings_4.Controls.Add(Me._lblAOutERR_4)
		Me._fraAOutSettings_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraAOutSettings_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraAOutSettings.SetIndex(Me._fraAOutSettings_4, CType(4, Short))
		Me._fraAOutSettings_4.Location = New System.Drawing.Point(8, 48)
		Me._fraAOutSettings_4.Name = "_fraAOutSettings_4"
		Me._fraAOutSettings_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraAOutSettings_4.Size = New System.Drawing.Size(473, 129)
		Me._fraAOutSettings_4.TabIndex = 112
		Me._fraAOutSettings_4.TabStop = False
		Me._fraAOutSettings_4.Text = "Analogausgang definieren"
		'
		'_txtAOutMIN_4
		'
		Me._txtAOutMIN_4.AcceptsReturn = True
		Me._txtAOutMIN_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtAOutMIN_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAOutMIN_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAOutMIN_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAOutMIN.SetIndex(Me._txtAOutMIN_4, CType(4, Short))
		Me._txtAOutMIN_4.Location = New System.Drawing.Point(184, 48)
		Me._txtAOutMIN_4.MaxLength = 0
		Me._txtAOutMIN_4.Name = "_txtAOutMIN_4"
		Me._txtAOutMIN_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAOutMIN_4.Size = New System.Drawing.Size(167, 23)
		Me._txtAOutMIN_4.TabIndex = 116
		Me._txtAOutMIN_4.Text = "0"
		'
		'_txtAOutMAX_4
		'
		Me._txtAOutMAX_4.AcceptsReturn = True
		Me._txtAOutMAX_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtAOutMAX_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAOutMAX_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAOutMAX_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAOutMAX.SetIndex(Me._txtAOutMAX_4, CType(4, Short))
		Me._txtAOutMAX_4.Location = New System.Drawing.Point(184, 72)
		Me._txtAOutMAX_4.MaxLength = 0
		Me._txtAOutMAX_4.Name = "_txtAOutMAX_4"
		Me._txtAOutMAX_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAOutMAX_4.Size = New System.Drawing.Size(167, 23)
		Me._txtAOutMAX_4.TabIndex = 115
		Me._txtAOutMAX_4.Text = "10"
		'
		'_cmbAOutType_4
		'
		Me._cmbAOutType_4.BackColor = System.Drawing.SystemColors.Window
		Me._cmbAOutType_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmbAOutType_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cmbAOutType_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmbAOutType_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbAOutType.SetIndex(Me._cmbAOutType_4, CType(4, Short))
		Me._cmbAOutType_4.Location = New System.Drawing.Point(184, 24)
		Me._cmbAOutType_4.Name = "_cmbAOutType_4"
		Me._cmbAOutType_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmbAOutType_4.Size = New System.Drawing.Size(167, 24)
		Me._cmbAOutType_4.TabIndex = 114
		'
		'_txtAOutERR_4
		'
		Me._txtAOutERR_4.AcceptsReturn = True
		Me._txtAOutERR_4.BackColor = System.Drawing.SystemColors.Window
		Me._txtAOutERR_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAOutERR_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAOutERR_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAOutERR.SetIndex(Me._txtAOutERR_4, CType(4, Short))
		Me._txtAOutERR_4.Location = New System.Drawing.Point(184, 96)
		Me._txtAOutERR_4.MaxLength = 0
		Me._txtAOutERR_4.Name = "_txtAOutERR_4"
		Me._txtAOutERR_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAOutERR_4.Size = New System.Drawing.Size(167, 23)
		Me._txtAOutERR_4.TabIndex = 113
		Me._txtAOutERR_4.Text = "45"
		'
		'_lblAOutMIN_4
		'
		Me._lblAOutMIN_4.BackColor = System.Drawing.SystemColors.Control
		Me._lblAOutMIN_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAOutMIN_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAOutMIN_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAOutMIN.SetIndex(Me._lblAOutMIN_4, CType(4, Short))
		Me._lblAOutMIN_4.Location = New System.Drawing.Point(8, 48)
		Me._lblAOutMIN_4.Name = "_lblAOutMIN_4"
		Me._lblAOutMIN_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAOutMIN_4.Size = New System.Drawing.Size(169, 24)
		Me._lblAOutMIN_4.TabIndex = 120
		Me._lblAOutMIN_4.Text = "Wert bei 4mA"
		Me._lblAOutMIN_4.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblAOutMAX_4
		'
		Me._lblAOutMAX_4.BackColor = System.Drawing.SystemColors.Control
		Me._lblAOutMAX_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAOutMAX_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAOutMAX_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAOutMAX.SetIndex(Me._lblAOutMAX_4, CType(4, Short))
		Me._lblAOutMAX_4.Location = New System.Drawing.Point(8, 72)
		Me._lblAOutMAX_4.Name = "_lblAOutMAX_4"
		Me._lblAOutMAX_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAOutMAX_4.Size = New System.Drawing.Size(169, 24)
		Me._lblAOutMAX_4.TabIndex = 119
		Me._lblAOutMAX_4.Text = "Wert bei 20mA"
		Me._lblAOutMAX_4.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblAOutType_4
		'
		Me._lblAOutType_4.BackColor = System.Drawing.SystemColors.Control
		Me._lblAOutType_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAOutType_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAOutType_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAOutType.SetIndex(Me._lblAOutType_4, CType(4, Short))
		Me._lblAOutType_4.Location = New System.Drawing.Point(8, 24)
		Me._lblAOutType_4.Name = "_lblAOutType_4"
		Me._lblAOutType_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAOutType_4.Size = New System.Drawing.Size(169, 17)
		Me._lblAOutType_4.TabIndex = 118
		Me._lblAOutType_4.Text = "Analogausgangtyp"
		Me._lblAOutType_4.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblAOutERR_4
		'
		Me._lblAOutERR_4.BackColor = System.Drawing.SystemColors.Control
		Me._lblAOutERR_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAOutERR_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAOutERR_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAOutERR.SetIndex(Me._lblAOutERR_4, CType(4, Short))
		Me._lblAOutERR_4.Location = New System.Drawing.Point(8, 96)
		Me._lblAOutERR_4.Name = "_lblAOutERR_4"
		Me._lblAOutERR_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAOutERR_4.Size = New System.Drawing.Size(169, 23)
		Me._lblAOutERR_4.TabIndex = 117
		Me._lblAOutERR_4.Text = "Fehlerstrom in Prozent"
		Me._lblAOutERR_4.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_tabSwitchAOuts_TabPage5
		'
		Me._tabSwitchAOuts_TabPage5.Controls.Add(Me._fraAOutSettings_5)
		Me._tabSwitchAOuts_TabPage5.Location = New System.Drawing.Point(4, 54)
		Me._tabSwitchAOuts_TabPage5.Name = "_tabSwitchAOuts_TabPage5"
		Me._tabSwitchAOuts_TabPage5.Size = New System.Drawing.Size(495, 189)
		Me._tabSwitchAOuts_TabPage5.TabIndex = 5
		Me._tabSwitchAOuts_TabPage5.Text = "Tab 5"
		'
		'_fraAOutSettings_5
		'
		Me._fraAOutSettings_5.BackColor = System.Drawing.SystemColors.Control
		Me._fraAOutSettings_5.Controls.Add(Me._txtAOutMIN_5)
		Me._fraAOutSettings_5.Controls.Add(Me._txtAOutMAX_5)
		Me._fraAOutSettings_5.Controls.Add(Me._cmbAOutType_5)
		Me._fraAOutSettings_5.Controls.Add(Me._txtAOutERR_5)
		Me._fraAOutSettings_5.Controls.Add(Me._lblAOutMIN_5)
		Me._fraAOutSettings_5.Controls.Add(Me._lblAOutMAX_5)
		Me._fraAOutSettings_5.Controls.Add(Me._lblAOutType_5)
		Me._fraAOutSettings_5.Controls.Add(Me._lblAOutERR_5)
		Me._fraAOutSettings_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraAOutSettings_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraAOutSettings.SetIndex(Me._fraAOutSettings_5, CType(5, Short))
		Me._fraAOutSettings_5.Location = New System.Drawing.Point(8, 48)
		Me._fraAOutSettings_5.Name = "_fraAOutSettings_5"
		Me._fraAOutSettings_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraAOutSettings_5.Size = New System.Drawing.Size(473, 129)
		Me._fraAOutSettings_5.TabIndex = 103
		Me._fraAOutSettings_5.TabStop = False
		Me._fraAOutSettings_5.Text = "Analogausgang definieren"
		'
		'_txtAOutMIN_5
		'
		Me._txtAOutMIN_5.AcceptsReturn = True
		Me._txtAOutMIN_5.BackColor = System.Drawing.SystemColors.Window
		Me._txtAOutMIN_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAOutMIN_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAOutMIN_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAOutMIN.SetIndex(Me._txtAOutMIN_5, CType(5, Short))
		Me._txtAOutMIN_5.Location = New System.Drawing.Point(184, 48)
		Me._txtAOutMIN_5.MaxLength = 0
		Me._txtAOutMIN_5.Name = "_txtAOutMIN_5"
		Me._txtAOutMIN_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAOutMIN_5.Size = New System.Drawing.Size(167, 23)
		Me._txtAOutMIN_5.TabIndex = 107
		Me._txtAOutMIN_5.Text = "0"
		'
		'_txtAOutMAX_5
		'
		Me._txtAOutMAX_5.AcceptsReturn = True
		Me._txtAOutMAX_5.BackColor = System.Drawing.SystemColors.Window
		Me._txtAOutMAX_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAOutMAX_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAOutMAX_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAOutMAX.SetIndex(Me._txtAOutMAX_5, CType(5, Short))
		Me._txtAOutMAX_5.Location = New System.Drawing.Point(184, 72)
		Me._txtAOutMAX_5.MaxLength = 0
		Me._txtAOutMAX_5.Name = "_txtAOutMAX_5"
		Me._txtAOutMAX_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAOutMAX_5.Size = New System.Drawing.Size(167, 23)
		Me._txtAOutMAX_5.TabIndex = 106
		Me._txtAOutMAX_5.Text = "10"
		'
		'_cmbAOutType_5
		'
		Me._cmbAOutType_5.BackColor = System.Drawing.SystemColors.Window
		Me._cmbAOutType_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmbAOutType_5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cmbAOutType_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmbAOutType_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbAOutType.SetIndex(Me._cmbAOutType_5, CType(5, Short))
		Me._cmbAOutType_5.Location = New System.Drawing.Point(184, 24)
		Me._cmbAOutType_5.Name = "_cmbAOutType_5"
		Me._cmbAOutType_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmbAOutType_5.Size = New System.Drawing.Size(167, 24)
		Me._cmbAOutType_5.TabIndex = 105
		'
		'_txtAOutERR_5
		'
		Me._txtAOutERR_5.AcceptsReturn = True
		Me._txtAOutERR_5.BackColor = System.Drawing.SystemColors.Window
		Me._txtAOutERR_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAOutERR_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAOutERR_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAOutERR.SetIndex(Me._txtAOutERR_5, CType(5, Short))
		Me._txtAOutERR_5.Location = New System.Drawing.Point(184, 96)
		Me._txtAOutERR_5.MaxLength = 0
		Me._txtAOutERR_5.Name = "_txtAOutERR_5"
		Me._txtAOutERR_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAOutERR_5.Size = New System.Drawing.Size(167, 23)
		Me._txtAOutERR_5.TabIndex = 104
		Me._txtAOutERR_5.Text = "45"
		'
		'_lblAOutMIN_5
		'
		Me._lblAOutMIN_5.BackColor = System.Drawing.SystemColors.Control
		Me._lblAOutMIN_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAOutMIN_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAOutMIN_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAOutMIN.SetIndex(Me._lblAOutMIN_5, CType(5, Short))
		Me._lblAOutMIN_5.Location = New System.Drawing.Point(8, 48)
		Me._lblAOutMIN_5.Name = "_lblAOutMIN_5"
		Me._lblAOutMIN_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAOutMIN_5.Size = New System.Drawing.Size(169, 24)
		Me._lblAOutMIN_5.TabIndex = 111
		Me._lblAOutMIN_5.Text = "Wert bei 4mA"
		Me._lblAOutMIN_5.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblAOutMAX_5
		'
		Me._lblAOutMAX_5.BackColor = System.Drawing.SystemColors.Control
		Me._lblAOutMAX_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAOutMAX_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAOutMAX_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAOutMAX.SetIndex(Me._lblAOutMAX_5, CType(5, Short))
		Me._lblAOutMAX_5.Location = New System.Drawing.Point(8, 72)
		Me._lblAOutMAX_5.Name = "_lblAOutMAX_5"
		Me._lblAOutMAX_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAOutMAX_5.Size = New System.Drawing.Size(169, 24)
		Me._lblAOutMAX_5.TabIndex = 110
		Me._lblAOutMAX_5.Text = "Wert bei 20mA"
		Me._lblAOutMAX_5.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblAOutType_5
		'
		Me._lblAOutType_5.BackColor = System.Drawing.SystemColors.Control
		Me._lblAOutType_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAOutType_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAOutType_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAOutType.SetIndex(Me._lblAOutType_5, CType(5, Short))
		Me._lblAOutType_5.Location = New System.Drawing.Point(8, 24)
		Me._lblAOutType_5.Name = "_lblAOutType_5"
		Me._lblAOutType_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAOutType_5.Size = New System.Drawing.Size(169, 17)
		Me._lblAOutType_5.TabIndex = 109
		Me._lblAOutType_5.Text = "Analogausgangtyp"
		Me._lblAOutType_5.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblAOutERR_5
		'
		Me._lblAOutERR_5.BackColor = System.Drawing.SystemColors.Control
		Me._lblAOutERR_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAOutERR_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAOutERR_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAOutERR.SetIndex(Me._lblAOutERR_5, CType(5, Short))
		Me._lblAOutERR_5.Location = New System.Drawing.Point(8, 96)
		Me._lblAOutERR_5.Name = "_lblAOutERR_5"
		Me._lblAOutERR_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAOutERR_5.Size = New System.Drawing.Size(169, 23)
		Me._lblAOutERR_5.TabIndex = 108
		Me._lblAOutERR_5.Text = "Fehlerstrom in Prozent"
		Me._lblAOutERR_5.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_tabSwitchAOuts_TabPage6
		'
		Me._tabSwitchAOuts_TabPage6.Controls.Add(Me._fraAOutSettings_6)
		Me._tabSwitchAOuts_TabPage6.Location = New System.Drawing.Point(4, 54)
		Me._tabSwitchAOuts_TabPage6.Name = "_tabSwitchAOuts_TabPage6"
		Me._tabSwitchAOuts_TabPage6.Size = New System.Drawing.Size(495, 189)
		Me._tabSwitchAOuts_TabPage6.TabIndex = 6
		Me._tabSwitchAOuts_TabPage6.Text = "Tab 6"
		'
		'_fraAOutSettings_6
		'
		Me._fraAOutSettings_6.BackColor = System.Drawing.SystemColors.Control
		Me._fraAOutSettings_6.Controls.Add(Me._txtAOutMIN_6)
		Me._fraAOutSettings_6.Controls.Add(Me._txtAOutMAX_6)
		Me._fraAOutSettings_6.Controls.Add(Me._cmbAOutType_6)
		Me._fraAOutSettings_6.Controls.Add(Me._txtAOutERR_6)
		Me._fraAOutSettings_6.Controls.Add(Me._lblAOutMIN_6)
		Me._fraAOutSettings_6.Controls.Add(Me._lblAOutMAX_6)
		Me._fraAOutSettings_6.Controls.Add(Me._lblAOutType_6)
		Me._fraAOutSettings_6.Controls.Add(Me._lblAOutERR_6)
		Me._fraAOutSettings_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraAOutSettings_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraAOutSettings.SetIndex(Me._fraAOutSettings_6, CType(6, Short))
		Me._fraAOutSettings_6.Location = New System.Drawing.Point(8, 48)
		Me._fraAOutSettings_6.Name = "_fraAOutSettings_6"
		Me._fraAOutSettings_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraAOutSettings_6.Size = New System.Drawing.Size(473, 129)
		Me._fraAOutSettings_6.TabIndex = 94
		Me._fraAOutSettings_6.TabStop = False
		Me._fraAOutSettings_6.Text = "Analogausgang definieren"
		'
		'_txtAOutMIN_6
		'
		Me._txtAOutMIN_6.AcceptsReturn = True
		Me._txtAOutMIN_6.BackColor = System.Drawing.SystemColors.Window
		Me._txtAOutMIN_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAOutMIN_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAOutMIN_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAOutMIN.SetIndex(Me._txtAOutMIN_6, CType(6, Short))
		Me._txtAOutMIN_6.Location = New System.Drawing.Point(184, 48)
		Me._txtAOutMIN_6.MaxLength = 0
		Me._txtAOutMIN_6.Name = "_txtAOutMIN_6"
		Me._txtAOutMIN_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAOutMIN_6.Size = New System.Drawing.Size(167, 23)
		Me._txtAOutMIN_6.TabIndex = 98
		Me._txtAOutMIN_6.Text = "0"
		'
		'_txtAOutMAX_6
		'
		Me._txtAOutMAX_6.AcceptsReturn = True
		Me._txtAOutMAX_6.BackColor = System.Drawing.SystemColors.Window
		Me._txtAOutMAX_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAOutMAX_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAOutMAX_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAOutMAX.SetIndex(Me._txtAOutMAX_6, CType(6, Short))
		Me._txtAOutMAX_6.Location = New System.Drawing.Point(184, 72)
		Me._txtAOutMAX_6.MaxLength = 0
		Me._txtAOutMAX_6.Name = "_txtAOutMAX_6"
		Me._txtAOutMAX_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAOutMAX_6.Size = New System.Drawing.Size(167, 23)
		Me._txtAOutMAX_6.TabIndex = 97
		Me._txtAOutMAX_6.Text = "10"
		'
		'_cmbAOutType_6
		'
		Me._cmbAOutType_6.BackColor = System.Drawing.SystemColors.Window
		Me._cmbAOutType_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmbAOutType_6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cmbAOutType_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmbAOutType_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbAOutType.SetIndex(Me._cmbAOutType_6, CType(6, Short))
		Me._cmbAOutType_6.Location = New System.Drawing.Point(184, 24)
		Me._cmbAOutType_6.Name = "_cmbAOutType_6"
		Me._cmbAOutType_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmbAOutType_6.Size = New System.Drawing.Size(167, 24)
		Me._cmbAOutType_6.TabIndex = 96
		'
		'_txtAOutERR_6
		'
		Me._txtAOutERR_6.AcceptsReturn = True
		Me._txtAOutERR_6.BackColor = System.Drawing.SystemColors.Window
		Me._txtAOutERR_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAOutERR_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAOutERR_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAOutERR.SetIndex(Me._txtAOutERR_6, CType(6, Short))
		Me._txtAOutERR_6.Location = New System.Drawing.Point(184, 96)
		Me._txtAOutERR_6.MaxLength = 0
		Me._txtAOutERR_6.Name = "_txtAOutERR_6"
		Me._txtAOutERR_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAOutERR_6.Size = New System.Drawing.Size(167, 23)
		Me._txtAOutERR_6.TabIndex = 95
		Me._txtAOutERR_6.Text = "45"
		'
		'_lblAOutMIN_6
		'
		Me._lblAOutMIN_6.BackColor = System.Drawing.SystemColors.Control
		Me._lblAOutMIN_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAOutMIN_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAOutMIN_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAOutMIN.SetIndex(Me._lblAOutMIN_6, CType(6, Short))
		Me._lblAOutMIN_6.Location = New System.Drawing.Point(8, 48)
		Me._lblAOutMIN_6.Name = "_lblAOutMIN_6"
		Me._lblAOutMIN_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAOutMIN_6.Size = New System.Drawing.Size(169, 24)
		Me._lblAOutMIN_6.TabIndex = 102
		Me._lblAOutMIN_6.Text = "Wert bei 4mA"
		Me._lblAOutMIN_6.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblAOutMAX_6
		'
		Me._lblAOutMAX_6.BackColor = System.Drawing.SystemColors.Control
		Me._lblAOutMAX_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAOutMAX_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAOutMAX_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAOutMAX.SetIndex(Me._lblAOutMAX_6, CType(6, Short))
		Me._lblAOutMAX_6.Location = New System.Drawing.Point(8, 72)
		Me._lblAOutMAX_6.Name = "_lblAOutMAX_6"
		Me._lblAOutMAX_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAOutMAX_6.Size = New System.Drawing.Size(169, 24)
		Me._lblAOutMAX_6.TabIndex = 101
		Me._lblAOutMAX_6.Text = "Wert bei 20mA"
		Me._lblAOutMAX_6.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblAOutType_6
		'
		Me._lblAOutType_6.BackColor = System.Drawing.SystemColors.Control
		Me._lblAOutType_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAOutType_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAOutType_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAOutType.SetIndex(Me._lblAOutType_6, CType(6, Short))
		Me._lblAOutType_6.Location = New System.Drawing.Point(8, 24)
		Me._lblAOutType_6.Name = "_lblAOutType_6"
		Me._lblAOutType_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAOutType_6.Size = New System.Drawing.Size(169, 17)
		Me._lblAOutType_6.TabIndex = 100
		Me._lblAOutType_6.Text = "Analogausgangtyp"
		Me._lblAOutType_6.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblAOutERR_6
		'
		Me._lblAOutERR_6.BackColor = System.Drawing.SystemColors.Control
		Me._lblAOutERR_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAOutERR_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAOutERR_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAOutERR.SetIndex(Me._lblAOutERR_6, CType(6, Short))
		Me._lblAOutERR_6.Location = New System.Drawing.Point(8, 96)
		Me._lblAOutERR_6.Name = "_lblAOutERR_6"
		Me._lblAOutERR_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAOutERR_6.Size = New System.Drawing.Size(169, 23)
		Me._lblAOutERR_6.TabIndex = 99
		Me._lblAOutERR_6.Text = "Fehlerstrom in Prozent"
		Me._lblAOutERR_6.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_tabSwitchAOuts_TabPage7
		'
		Me._tabSwitchAOuts_TabPage7.Controls.Add(Me._fraAOutSettings_7)
		Me._tabSwitchAOuts_TabPage7.Location = New System.Drawing.Point(4, 54)
		Me._tabSwitchAOuts_TabPage7.Name = "_tabSwitchAOuts_TabPage7"
		Me._tabSwitchAOuts_TabPage7.Size = New System.Drawing.Size(495, 189)
		Me._tabSwitchAOuts_TabPage7.TabIndex = 7
		Me._tabSwitchAOuts_TabPage7.Text = "Tab 7"
		'
		'_fraAOutSettings_7
		'
		Me._fraAOutSettings_7.BackColor = System.Drawing.SystemColors.Control
		Me._fraAOutSettings_7.Controls.Add(Me._txtAOutMIN_7)
		Me._fraAOutSettings_7.Controls.Add(Me._txtAOutMAX_7)
		Me._fraAOutSettings_7.Controls.Add(Me._cmbAOutType_7)
		Me._fraAOutSettings_7.Controls.Add(Me._txtAOutERR_7)
		Me._fraAOutSettings_7.Controls.Add(Me._lblAOutMIN_7)
		Me._fraAOutSettings_7.Controls.Add(Me._lblAOutMAX_7)
		Me._fraAOutSettings_7.Controls.Add(Me._lblAOutType_7)
		Me._fraAOutSettings_7.Controls.Add(Me._lblAOutERR_7)
		Me._fraAOutSettings_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraAOutSettings_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraAOutSettings.SetIndex(Me._fraAOutSettings_7, CType(7, Short))
		Me._fraAOutSettings_7.Location = New System.Drawing.Point(8, 48)
		Me._fraAOutSettings_7.Name = "_fraAOutSettings_7"
		Me._fraAOutSettings_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraAOutSettings_7.Size = New System.Drawing.Size(473, 129)
		Me._fraAOutSettings_7.TabIndex = 85
		Me._fraAOutSettings_7.TabStop = False
		Me._fraAOutSettings_7.Text = "Analogausgang definieren"
		'
		'_txtAOutMIN_7
		'
		Me._txtAOutMIN_7.AcceptsReturn = True
		Me._txtAOutMIN_7.BackColor = System.Drawing.SystemColors.Window
		Me._txtAOutMIN_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAOutMIN_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAOutMIN_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAOutMIN.SetIndex(Me._txtAOutMIN_7, CType(7, Short))
		Me._txtAOutMIN_7.Location = New System.Drawing.Point(184, 48)
		Me._txtAOutMIN_7.MaxLength = 0
		Me._txtAOutMIN_7.Name = "_txtAOutMIN_7"
		Me._txtAOutMIN_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAOutMIN_7.Size = New System.Drawing.Size(167, 23)
		Me._txtAOutMIN_7.TabIndex = 89
		Me._txtAOutMIN_7.Text = "0"
		'
		'_txtAOutMAX_7
		'
		Me._txtAOutMAX_7.AcceptsReturn = True
		Me._txtAOutMAX_7.BackColor = System.Drawing.SystemColors.Window
		Me._txtAOutMAX_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAOutMAX_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAOutMAX_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAOutMAX.SetIndex(Me._txtAOutMAX_7, CType(7, Short))
		Me._txtAOutMAX_7.Location = New System.Drawing.Point(184, 72)
		Me._txtAOutMAX_7.MaxLength = 0
		Me._txtAOutMAX_7.Name = "_txtAOutMAX_7"
		Me._txtAOutMAX_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAOutMAX_7.Size = New System.Drawing.Size(167, 23)
		Me._txtAOutMAX_7.TabIndex = 88
		Me._txtAOutMAX_7.Text = "10"
		'
		'_cmbAOutType_7
		'
		Me._cmbAOutType_7.BackColor = System.Drawing.SystemColors.Window
		Me._cmbAOutType_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmbAOutType_7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cmbAOutType_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmbAOutType_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbAOutType.SetIndex(Me._cmbAOutType_7, CType(7, Short))
		Me._cmbAOutType_7.Location = New System.Drawing.Point(184, 24)
		Me._cmbAOutType_7.Name = "_cmbAOutType_7"
		Me._cmbAOutType_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmbAOutType_7.Size = New System.Drawing.Size(167, 24)
		Me._cmbAOutType_7.TabIndex = 87
		'
		'_txtAOutERR_7
		'
		Me._txtAOutERR_7.AcceptsReturn = True
		Me._txtAOutERR_7.BackColor = System.Drawing.SystemColors.Window
		Me._txtAOutERR_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAOutERR_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAOutERR_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAOutERR.SetIndex(Me._txtAOutERR_7, CType(7, Short))
		Me._txtAOutERR_7.Location = New System.Drawing.Point(184, 96)
		Me._txtAOutERR_7.MaxLength = 0
		Me._txtAOutERR_7.Name = "_txtAOutERR_7"
		Me._txtAOutERR_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAOutERR_7.Size = New System.Drawing.Size(167, 23)
		Me._txtAOutERR_7.TabIndex = 86
		Me._txtAOutERR_7.Text = "45"
		'
		'_lblAOutMIN_7
		'
		Me._lblAOutMIN_7.BackColor = System.Drawing.SystemColors.Control
		Me._lblAOutMIN_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAOutMIN_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAOutMIN_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAOutMIN.SetIndex(Me._lblAOutMIN_7, CType(7, Short))
		Me._lblAOutMIN_7.Location = New System.Drawing.Point(8, 48)
		Me._lblAOutMIN_7.Name = "_lblAOutMIN_7"
		Me._lblAOutMIN_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAOutMIN_7.Size = New System.Drawing.Size(169, 24)
		Me._lblAOutMIN_7.TabIndex = 93
		Me._lblAOutMIN_7.Text = "Wert bei 4mA"
		Me._lblAOutMIN_7.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblAOutMAX_7
		'
		Me._lblAOutMAX_7.BackColor = System.Drawing.SystemColors.Control
		Me._lblAOutMAX_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAOutMAX_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAOutMAX_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAOutMAX.SetIndex(Me._lblAOutMAX_7, CType(7, Short))
		Me._lblAOutMAX_7.Location = New System.Drawing.Point(8, 72)
		Me._lblAOutMAX_7.Name = "_lblAOutMAX_7"
		Me._lblAOutMAX_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAOutMAX_7.Size = New System.Drawing.Size(169, 24)
		Me._lblAOutMAX_7.TabIndex = 92
		Me._lblAOutMAX_7.Text = "Wert bei 20mA"
		Me._lblAOutMAX_7.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblAOutType_7
		'
		Me._lblAOutType_7.BackColor = System.Drawing.SystemColors.Control
		Me._lblAOutType_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAOutType_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAOutType_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAOutType.SetIndex(Me._lblAOutType_7, CType(7, Short))
		Me._lblAOutType_7.Location = New System.Drawing.Point(8, 24)
		Me._lblAOutType_7.Name = "_lblAOutType_7"
		Me._lblAOutType_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAOutType_7.Size = New System.Drawing.Size(169, 17)
		Me._lblAOutType_7.TabIndex = 91
		Me._lblAOutType_7.Text = "Analogausgangtyp"
		Me._lblAOutType_7.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblAOutERR_7
		'
		Me._lblAOutERR_7.BackColor = System.Drawing.SystemColors.Control
		Me._lblAOutERR_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAOutERR_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAOutERR_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAOutERR.SetIndex(Me._lblAOutERR_7, CType(7, Short))
		Me._lblAOutERR_7.Location = New System.Drawing.Point(8, 96)
		Me._lblAOutERR_7.Name = "_lblAOutERR_7"
		Me._lblAOutERR_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAOutERR_7.Size = New System.Drawing.Size(169, 23)
		Me._lblAOutERR_7.TabIndex = 90
		Me._lblAOutERR_7.Text = "Fehlerstrom in Prozent"
		Me._lblAOutERR_7.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_tabSwitchAOuts_TabPage8
		'
		Me._tabSwitchAOuts_TabPage8.Controls.Add(Me._fraAOutSettings_8)
		Me._tabSwitchAOuts_TabPage8.Location = New System.Drawing.Point(4, 54)
		Me._tabSwitchAOuts_TabPage8.Name = "_tabSwitchAOuts_TabPage8"
		Me._tabSwitchAOuts_TabPage8.Size = New System.Drawing.Size(495, 189)
		Me._tabSwitchAOuts_TabPage8.TabIndex = 8
		Me._tabSwitchAOuts_TabPage8.Text = "Tab 8"
		'
		'_fraAOutSettings_8
		'
		Me._fraAOutSettings_8.BackColor = System.Drawing.SystemColors.Control
		Me._fraAOutSettings_8.Controls.Add(Me._txtAOutERR_8)
		Me._fraAOutSettings_8.Controls.Add(Me._cmbAOutType_8)
		Me._fraAOutSettings_8.Controls.Add(Me._txtAOutMAX_8)
		Me._fraAOutSettings_8.Controls.Add(Me._txtAOutMIN_8)
		Me._fraAOutSettings_8.Controls.Add(Me._lblAOutERR_8)
		Me._fraAOutSettings_8.Controls.Add(Me._lblAOutType_8)
		Me._fraAOutSettings_8.Controls.Add(Me._lblAOutMAX_8)
		Me._fraAOutSettings_8.Controls.Add(Me._lblAOutMIN_8)
		Me._fraAOutSettings_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraAOutSettings_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraAOutSettings.SetIndex(Me._fraAOutSettings_8, CType(8, Short))
		Me._fraAOutSettings_8.Location = New System.Drawing.Point(8, 48)
		Me._fraAOutSettings_8.Name = "_fraAOutSettings_8"
		Me._fraAOutSettings_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraAOutSettings_8.Size = New System.Drawing.Size(473, 129)
		Me._fraAOutSettings_8.TabIndex = 13
		Me._fraAOutSettings_8.TabStop = False
		Me._fraAOutSettings_8.Text = "Analogausgang definieren"
		'
		'_txtAOutERR_8
		'
		Me._txtAOutERR_8.AcceptsReturn = True
		Me._txtAOutERR_8.BackColor = System.Drawing.SystemColors.Window
		Me._txtAOutERR_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAOutERR_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAOutERR_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAOutERR.SetIndex(Me._txtAOutERR_8, CType(8, Short))
		Me._txtAOutERR_8.Location = New System.Drawing.Point(184, 96)
		Me._txtAOutERR_8.MaxLength = 0
		Me._txtAOutERR_8.Name = "_txtAOutERR_8"
		Me._txtAOutERR_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAOutERR_8.Size = New System.Drawing.Size(167, 23)
		Me._txtAOutERR_8.TabIndex = 17
		Me._txtAOutERR_8.Text = "45"
		'
		'_cmbAOutType_8
		'
		Me._cmbAOutType_8.BackColor = System.Drawing.SystemColors.Window
		Me._cmbAOutType_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmbAOutType_8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cmbAOutType_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmbAOutType_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbAOutType.SetIndex(Me._cmbAOutType_8, CType(8, Short))
		Me._cmbAOutType_8.Location = New System.Drawing.Point(184, 24)
		Me._cmbAOutType_8.Name = "_cmbAOutType_8"
		Me._cmbAOutType_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmbAOutType_8.Size = New System.Drawing.Size(167, 24)
		Me._cmbAOutType_8.TabIndex = 16
		'
		'_txtAOutMAX_8
		'
		Me._txtAOutMAX_8.AcceptsReturn = True
		Me._txtAOutMAX_8.BackColor = System.Drawing.SystemColors.Window
		Me._txtAOutMAX_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAOutMAX_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAOutMAX_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAOutMAX.SetIndex(Me._txtAOutMAX_8, CType(8, Short))
		Me._txtAOutMAX_8.Location = New System.Drawing.Point(184, 72)
		Me._txtAOutMAX_8.MaxLength = 0
		Me._txtAOutMAX_8.Name = "_txtAOutMAX_8"
		Me._txtAOutMAX_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAOutMAX_8.Size = New System.Drawing.Size(167, 23)
		Me._txtAOutMAX_8.TabIndex = 15
		Me._txtAOutMAX_8.Text = "10"
		'
		'_txtAOutMIN_8
		'
		Me._txtAOutMIN_8.AcceptsReturn = True
		Me._txtAOutMIN_8.BackColor = System.Drawing.SystemColors.Window
		Me._txtAOutMIN_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAOutMIN_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAOutMIN_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAOutMIN.SetIndex(Me._txtAOutMIN_8, CType(8, Short))
		Me._txtAOutMIN_8.Location = New System.Drawing.Point(184, 48)
		Me._txtAOutMIN_8.MaxLength = 0
		Me._txtAOutMIN_8.Name = "_txtAOutMIN_8"
		Me._txtAOutMIN_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAOutMIN_8.Size = New System.Drawing.Size(167, 23)
		Me._txtAOutMIN_8.TabIndex = 14
		Me._txtAOutMIN_8.Text = "0"
		'
		'_lblAOutERR_8
		'
		Me._lblAOutERR_8.BackColor = System.Drawing.SystemColors.Control
		Me._lblAOutERR_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAOutERR_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAOutERR_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAOutERR.SetIndex(Me._lblAOutERR_8, CType(8, Short))
		Me._lblAOutERR_8.Location = New System.Drawing.Point(8, 96)
		Me._lblAOutERR_8.Name = "_lblAOutERR_8"
		Me._lblAOutERR_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAOutERR_8.Size = New System.Drawing.Size(169, 23)
		Me._lblAOutERR_8.TabIndex = 21
		Me._lblAOutERR_8.Text = "Fehlerstrom in Prozent"
		Me._lblAOutERR_8.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblAOutType_8
		'
		Me._lblAOutType_8.BackColor = System.Drawing.SystemColors.Control
		Me._lblAOutType_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAOutType_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAOutType_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAOutType.SetIndex(Me._lblAOutType_8, CType(8, Short))
		Me._lblAOutType_8.Location = New System.Drawing.Point(8, 24)
		Me._lblAOutType_8.Name = "_lblAOutType_8"
		Me._lblAOutType_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAOutType_8.Size = New System.Drawing.Size(169, 17)
		Me._lblAOutType_8.TabIndex = 20
		Me._lblAOutType_8.Text = "Analogausgangtyp"
		Me._lblAOutType_8.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblAOutMAX_8
		'
		Me._lblAOutMAX_8.BackColor = System.Drawing.SystemColors.Control
		Me._lblAOutMAX_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAOutMAX_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAOutMAX_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAOutMAX.SetIndex(Me._lblAOutMAX_8, CType(8, Short))
		Me._lblAOutMAX_8.Location = New System.Drawing.Point(8, 72)
		Me._lblAOutMAX_8.Name = "_lblAOutMAX_8"
		Me._lblAOutMAX_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAOutMAX_8.Size = New System.Drawing.Size(169, 24)
		Me._lblAOutMAX_8.TabIndex = 19
		Me._lblAOutMAX_8.Text = "Wert bei 20mA"
		Me._lblAOutMAX_8.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblAOutMIN_8
		'
		Me._lblAOutMIN_8.BackColor = System.Drawing.SystemColors.Control
		Me._lblAOutMIN_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAOutMIN_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAOutMIN_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAOutMIN.SetIndex(Me._lblAOutMIN_8, CType(8, Short))
		Me._lblAOutMIN_8.Location = New System.Drawing.Point(8, 48)
		Me._lblAOutMIN_8.Name = "_lblAOutMIN_8"
		Me._lblAOutMIN_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAOutMIN_8.Size = New System.Drawing.Size(169, 24)
		Me._lblAOutMIN_8.TabIndex = 18
		Me._lblAOutMIN_8.Text = "Wert bei 4mA"
		Me._lblAOutMIN_8.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_tabSwitchAOuts_TabPage9
		'
		Me._tabSwitchAOuts_TabPage9.Controls.Add(Me._fraAOutSettings_9)
		Me._tabSwitchAOuts_TabPage9.Location = New System.Drawing.Point(4, 54)
		Me._tabSwitchAOuts_TabPage9.Name = "_tabSwitchAOuts_TabPage9"
		Me._tabSwitchAOuts_TabPage9.Size = New System.Drawing.Size(495, 189)
		Me._tabSwitchAOuts_TabPage9.TabIndex = 9
		Me._tabSwitchAOuts_TabPage9.Text = "Tab 9"
		'
		'_fraAOutSettings_9
		'
		Me._fraAOutSettings_9.BackColor = System.Drawing.SystemColors.Control
		Me._fraAOutSettings_9.Controls.Add(Me._txtAOutERR_9)
		Me._fraAOutSettings_9.Controls.Add(Me._cmbAOutType_9)
		Me._fraAOutSettings_9.Controls.Add(Me._txtAOutMAX_9)
		Me._fraAOutSettings_9.Controls.Add(Me._txtAOutMIN_9)
		Me._fraAOutSettings_9.Controls.Add(Me._lblAOutERR_9)
		Me._fraAOutSettings_9.Controls.Add(Me._lblAOutType_9)
		Me._fraAOutSettings_9.Controls.Add(Me._lblAOutMAX_9)
		Me._fraAOutSettings_9.Controls.Add(Me._lblAOutMIN_9)
		Me._fraAOutSettings_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraAOutSettings_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraAOutSettings.SetIndex(Me._fraAOutSettings_9, CType(9, Short))
		Me._fraAOutSettings_9.Location = New System.Drawing.Point(8, 48)
		Me._fraAOutSettings_9.Name = "_fraAOutSettings_9"
		Me._fraAOutSettings_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraAOutSettings_9.Size = New System.Drawing.Size(473, 129)
		Me._fraAOutSettings_9.TabIndex = 22
		Me._fraAOutSettings_9.TabStop = False
		Me._fraAOutSettings_9.Text = "Analogausgang definieren"
		'
		'_txtAOutERR_9
		'
		Me._txtAOutERR_9.AcceptsReturn = True
		Me._txtAOutERR_9.BackColor = System.Drawing.SystemColors.Window
		Me._txtAOutERR_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAOutERR_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAOutERR_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAOutERR.SetIndex(Me._txtAOutERR_9, CType(9, Short))
		Me._txtAOutERR_9.Location = New System.Drawing.Point(184, 96)
		Me._txtAOutERR_9.MaxLength = 0
		Me._txtAOutERR_9.Name = "_txtAOutERR_9"
		Me._txtAOutERR_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAOutERR_9.Size = New System.Drawing.Size(167, 23)
		Me._txtAOutERR_9.TabIndex = 26
		Me._txtAOutERR_9.Text = "45"
		'
		'_cmbAOutType_9
		'
		Me._cmbAOutType_9.BackColor = System.Drawing.SystemColors.Window
		Me._cmbAOutType_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmbAOutType_9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cmbAOutType_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmbAOutType_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbAOutType.SetIndex(Me._cmbAOutType_9, CType(9, Short))
		Me._cmbAOutType_9.Location = New System.Drawing.Point(184, 24)
		Me._cmbAOutType_9.Name = "_cmbAOutType_9"
		Me._cmbAOutType_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmbAOutType_9.Size = New System.Drawing.Size(167, 24)
		Me._cmbAOutType_9.TabIndex = 25
		'
		'_txtAOutMAX_9
		'
		Me._txtAOutMAX_9.AcceptsReturn = True
		Me._txtAOutMAX_9.BackColor = System.Drawing.SystemColors.Window
		Me._txtAOutMAX_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAOutMAX_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAOutMAX_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAOutMAX.SetIndex(Me._txtAOutMAX_9, CType(9, Short))
		Me._txtAOutMAX_9.Location = New System.Drawing.Point(184, 72)
		Me._txtAOutMAX_9.MaxLength = 0
		Me._txtAOutMAX_9.Name = "_txtAOutMAX_9"
		Me._txtAOutMAX_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAOutMAX_9.Size = New System.Drawing.Size(167, 23)
		Me._txtAOutMAX_9.TabIndex = 24
		Me._txtAOutMAX_9.Text = "10"
		'
		'_txtAOutMIN_9
		'
		Me._txtAOutMIN_9.AcceptsReturn = True
		Me._txtAOutMIN_9.BackColor = System.Drawing.SystemColors.Window
		Me._txtAOutMIN_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAOutMIN_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAOutMIN_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAOutMIN.SetIndex(Me._txtAOutMIN_9, CType(9, Short))
		Me._txtAOutMIN_9.Location = New System.Drawing.Point(184, 48)
		Me._txtAOutMIN_9.MaxLength = 0
		Me._txtAOutMIN_9.Name = "_txtAOutMIN_9"
		Me._txtAOutMIN_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAOutMIN_9.Size = New System.Drawing.Size(167, 23)
		Me._txtAOutMIN_9.TabIndex = 23
		Me._txtAOutMIN_9.Text = "0"
		'
		'_lblAOutERR_9
		'
		Me._lblAOutERR_9.BackColor = System.Drawing.SystemColors.Control
		Me._lblAOutERR_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAOutERR_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAOutERR_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAOutERR.SetIndex(Me._lblAOutERR_9, CType(9, Short))
		Me._lblAOutERR_9.Location = New System.Drawing.Point(8, 96)
		Me._lblAOutERR_9.Name = "_lblAOutERR_9"
		Me._lblAOutERR_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAOutERR_9.Size = New System.Drawing.Size(169, 23)
		Me._lblAOutERR_9.TabIndex = 30
		Me._lblAOutERR_9.Text = "Fehlerstrom in Prozent"
		Me._lblAOutERR_9.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblAOutType_9
		'
		Me._lblAOutType_9.BackColor = System.Drawing.SystemColors.Control
		Me._lblAOutType_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAOutType_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAOutType_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAOutType.SetIndex(Me._lblAOutType_9, CType(9, Short))
		Me._lblAOutType_9.Location = New System.Drawing.Point(8, 24)
		Me._lblAOutType_9.Name = "_lblAOutType_9"
		Me._lblAOutType_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAOutType_9.Size = New System.Drawing.Size(169, 17)
		Me._lblAOutType_9.TabIndex = 29
		Me._lblAOutType_9.Text = "Analogausgangtyp"
		Me._lblAOutType_9.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblAOutMAX_9
		'
		Me._lblAOutMAX_9.BackColor = System.Drawing.SystemColors.Control
		Me._lblAOutMAX_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAOutMAX_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAOutMAX_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAOutMAX.SetIndex(Me._lblAOutMAX_9, CType(9, Short))
		Me._lblAOutMAX_9.Location = New System.Drawing.Point(8, 72)
		Me._lblAOutMAX_9.Name = "_lblAOutMAX_9"
		Me._lblAOutMAX_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAOutMAX_9.Size = New System.Drawing.Size(169, 24)
		Me._lblAOutMAX_9.TabIndex = 28
		Me._lblAOutMAX_9.Text = "Wert bei 20mA"
		Me._lblAOutMAX_9.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblAOutMIN_9
		'
		Me._lblAOutMIN_9.BackColor = System.Drawing.SystemColors.Control
		Me._lblAOutMIN_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAOutMIN_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAOutMIN_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAOutMIN.SetIndex(Me._lblAOutMIN_9, CType(9, Short))
		Me._lblAOutMIN_9.Location = New System.Drawing.Point(8, 48)
		Me._lblAOutMIN_9.Name = "_lblAOutMIN_9"
		Me._lblAOutMIN_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAOutMIN_9.Size = New System.Drawing.Size(169, 24)
		Me._lblAOutMIN_9.TabIndex = 27
		Me._lblAOutMIN_9.Text = "Wert bei 4mA"
		Me._lblAOutMIN_9.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_tabSwitchAOuts_TabPage10
		'
		Me._tabSwitchAOuts_TabPage10.Controls.Add(Me._fraAOutSettings_10)
		Me._tabSwitchAOuts_TabPage10.Location = New System.Drawing.Point(4, 54)
		Me._tabSwitchAOuts_TabPage10.Name = "_tabSwitchAOuts_TabPage10"
		Me._tabSwitchAOuts_TabPage10.Size = New System.Drawing.Size(495, 189)
		Me._tabSwitchAOuts_TabPage10.TabIndex = 10
		Me._tabSwitchAOuts_TabPage10.Text = "Tab 10"
		'
		'_fraAOutSettings_10
		'
		Me._fraAOutSettings_10.BackColor = System.Drawing.SystemColors.Control
		Me._fraAOutSettings_10.Controls.Add(Me._txtAOutERR_10)
		Me._fraAOutSettings_10.Controls.Add(Me._cmbAOutType_10)
		Me._fraAOutSettings_10.Controls.Add(Me._txtAOutMAX_10)
		Me._fraAOutSettings_10.Controls.Add(Me._txtAOutMIN_10)
		Me._fraAOutSettings_10.Controls.Add(Me._lblAOutERR_10)
		Me._fraAOutSettings_10.Controls.Add(Me._lblAOutType_10)
		Me._fraAOutSettings_10.Controls.Add(Me._lblAOutMAX_10)
		Me._fraAOutSettings_10.Controls.Add(Me._lblAOutMIN_10)
		Me._fraAOutSettings_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraAOutSettings_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraAOutSettings.SetIndex(Me._fraAOutSettings_10, CType(10, Short))
		Me._fraAOutSettings_10.Location = New System.Drawing.Point(8, 48)
		Me._fraAOutSettings_10.Name = "_fraAOutSettings_10"
		Me._fraAOutSettings_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraAOutSettings_10.Size = New System.Drawing.Size(473, 129)
		Me._fraAOutSettings_10.TabIndex = 31
		Me._fraAOutSettings_10.TabStop = False
		Me._fraAOutSettings_10.Text = "Analogausgang definieren"
		'
		'_txtAOutERR_10
		'
		Me._txtAOutERR_10.AcceptsReturn = True
		Me._txtAOutERR_10.BackColor = System.Drawing.SystemColors.Window
		Me._txtAOutERR_10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAOutERR_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAOutERR_10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAOutERR.SetIndex(Me._txtAOutERR_10, CType(10, Short))
		Me._txtAOutERR_10.Location = New System.Drawing.Point(184, 96)
		Me._txtAOutERR_10.MaxLength = 0
		Me._txtAOutERR_10.Name = "_txtAOutERR_10"
		Me._txtAOutERR_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAOutERR_10.Size = New System.Drawing.Size(167, 23)
		Me._txtAOutERR_10.TabIndex = 35
		Me._txtAOutERR_10.Text = "45"
		'
		'_cmbAOutType_10
		'
		Me._cmbAOutType_10.BackColor = System.Drawing.SystemColors.Window
		Me._cmbAOutType_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmbAOutType_10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cmbAOutType_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmbAOutType_10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbAOutType.SetIndex(Me._cmbAOutType_10, CType(10, Short))
		Me._cmbAOutType_10.Location = New System.Drawing.Point(184, 24)
		Me._cmbAOutType_10.Name = "_cmbAOutType_10"
		Me._cmbAOutType_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmbAOutType_10.Size = New System.Drawing.Size(167, 24)
		Me._cmbAOutType_10.TabIndex = 34
		'
		'_txtAOutMAX_10
		'
		Me._txtAOutMAX_10.AcceptsReturn = True
		Me._txtAOutMAX_10.BackColor = System.Drawing.SystemColors.Window
		Me._txtAOutMAX_10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAOutMAX_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAOutMAX_10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAOutMAX.SetIndex(Me._txtAOutMAX_10, CType(10, Short))
		Me._txtAOutMAX_10.Location = New System.Drawing.Point(184, 72)
		Me._txtAOutMAX_10.MaxLength = 0
		Me._txtAOutMAX_10.Name = "_txtAOutMAX_10"
		Me._txtAOutMAX_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAOutMAX_10.Size = New System.Drawing.Size(167, 23)
		Me._txtAOutMAX_10.TabIndex = 33
		Me._txtAOutMAX_10.Text = "10"
		'
		'_txtAOutMIN_10
		'
		Me._txtAOutMIN_10.AcceptsReturn = True
		Me._txtAOutMIN_10.BackColor = System.Drawing.SystemColors.Window
		Me._txtAOutMIN_10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAOutMIN_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAOutMIN_10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAOutMIN.SetIndex(Me._txtAOutMIN_10, CType(10, Short))
		Me._txtAOutMIN_10.Location = New System.Drawing.Point(184, 48)
		Me._txtAOutMIN_10.MaxLength = 0
		Me._txtAOutMIN_10.Name = "_txtAOutMIN_10"
		Me._txtAOutMIN_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAOutMIN_10.Size = New System.Drawing.Size(167, 23)
		Me._txtAOutMIN_10.TabIndex = 32
		Me._txtAOutMIN_10.Text = "0"
		'
		'_lblAOutERR_10
		'
		Me._lblAOutERR_10.BackColor = System.Drawing.SystemColors.Control
		Me._lblAOutERR_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAOutERR_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAOutERR_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAOutERR.SetIndex(Me._lblAOutERR_10, CType(10, Short))
		Me._lblAOutERR_10.Location = New System.Drawing.Point(8, 96)
		Me._lblAOutERR_10.Name = "_lblAOutERR_10"
		Me._lblAOutERR_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAOutERR_10.Size = New System.Drawing.Size(169, 23)
		Me._lblAOutERR_10.TabIndex = 39
		Me._lblAOutERR_10.Text = "Fehlerstrom in Prozent"
		Me._lblAOutERR_10.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblAOutType_10
		'
		Me._lblAOutType_10.BackColor = System.Drawing.SystemColors.Control
		Me._lblAOutType_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAOutType_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAOutType_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAOutType.SetIndex(Me._lblAOutType_10, CType(10, Short))
		Me._lblAOutType_10.Location = New System.Drawing.Point(8, 24)
		Me._lblAOutType_10.Name = "_lblAOutType_10"
		Me._lblAOutType_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAOutType_10.Size = New System.Drawing.Size(169, 17)
		Me._lblAOutType_10.TabIndex = 38
		Me._lblAOutType_10.Text = "Analogausgangtyp"
		Me._lblAOutType_10.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblAOutMAX_10
		'
		Me._lblAOutMAX_10.BackColor = System.Drawing.SystemColors.Control
		Me._lblAOutMAX_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAOutMAX_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAOutMAX_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAOutMAX.SetIndex(Me._lblAOutMAX_10, CType(10, Short))
		Me._lblAOutMAX_10.Location = New System.Drawing.Point(8, 72)
		Me._lblAOutMAX_10.Name = "_lblAOutMAX_10"
		Me._lblAOutMAX_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAOutMAX_10.Size = New System.Drawing.Size(169, 24)
		Me._lblAOutMAX_10.TabIndex = 37
		Me._lblAOutMAX_10.Text = "Wert bei 20mA"
		Me._lblAOutMAX_10.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblAOutMIN_10
		'
		Me._lblAOutMIN_10.BackColor = System.Drawing.SystemColors.Control
		Me._lblAOutMIN_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAOutMIN_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAOutMIN_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAOutMIN.SetIndex(Me._lblAOutMIN_10, CType(10, Short))
		Me._lblAOutMIN_10.Location = New System.Drawing.Point(8, 48)
		Me._lblAOutMIN_10.Name = "_lblAOutMIN_10"
		Me._lblAOutMIN_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAOutMIN_10.Size = New System.Drawing.Size(169, 24)
		Me._lblAOutMIN_10.TabIndex = 36
		Me._lblAOutMIN_10.Text = "Wert bei 4mA"
		Me._lblAOutMIN_10.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_tabSwitchAOuts_TabPage11
		'
		Me._tabSwitchAOuts_TabPage11.Controls.Add(Me._fraAOutSettings_11)
		Me._tabSwitchAOuts_TabPage11.Location = New System.Drawing.Point(4, 54)
		Me._tabSwitchAOuts_TabPage11.Name = "_tabSwitchAOuts_TabPage11"
		Me._tabSwitchAOuts_TabPage11.Size = New System.Drawing.Size(495, 189)
		Me._tabSwitchAOuts_TabPage11.TabIndex = 11
		Me._tabSwitchAOuts_TabPage11.Text = "Tab 11"
		'
		'_fraAOutSettings_11
		'
		Me._fraAOutSettings_11.BackColor = System.Drawing.SystemColors.Control
		Me._fraAOutSettings_11.Controls.Add(Me._txtAOutERR_11)
		Me._fraAOutSettings_11.Controls.Add(Me._cmbAOutType_11)
		Me._fraAOutSettings_11.Controls.Add(Me._txtAOutMAX_11)
		Me._fraAOutSettings_11.Controls.Add(Me._txtAOutMIN_11)
		Me._fraAOutSettings_11.Controls.Add(Me._lblAOutERR_11)
		Me._fraAOutSettings_11.Controls.Add(Me._lblAOutType_11)
		Me._fraAOutSettings_11.Controls.Add(Me._lblAOutMAX_11)
		Me._fraAOutSettings_11.Controls.Add(Me._lblAOutMIN_11)
		Me._fraAOutSettings_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraAOutSettings_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraAOutSettings.SetIndex(Me._fraAOutSettings_11, CType(11, Short))
		Me._fraAOutSettings_11.Location = New System.Drawing.Point(8, 48)
		Me._fraAOutSettings_11.Name = "_fraAOutSettings_11"
		Me._fraAOutSettings_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraAOutSettings_11.Size = New System.Drawing.Size(473, 129)
		Me._fraAOutSettings_11.TabIndex = 40
		Me._fraAOutSettings_11.TabStop = False
		Me._fraAOutSettings_11.Text = "Analogausgang definieren"
		'
		'_txtAOutERR_11
		'
		Me._txtAOutERR_11.AcceptsReturn = True
		Me._txtAOutERR_11.BackColor = System.Drawing.SystemColors.Window
		Me._txtAOutERR_11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAOutERR_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAOutERR_11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAOutERR.SetIndex(Me._txtAOutERR_11, CType(11, Short))
		Me._txtAOutERR_11.Location = New System.Drawing.Point(184, 96)
		Me._txtAOutERR_11.MaxLength = 0
		Me._txtAOutERR_11.Name = "_txtAOutERR_11"
		Me._txtAOutERR_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAOutERR_11.Size = New System.Drawing.Size(167, 23)
		Me._txtAOutERR_11.TabIndex = 44
		Me._txtAOutERR_11.Text = "45"
		'
		'_cmbAOutType_11
		'
		Me._cmbAOutType_11.BackColor = System.Drawing.SystemColors.Window
		Me._cmbAOutType_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmbAOutType_11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cmbAOutType_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmbAOutType_11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbAOutType.SetIndex(Me._cmbAOutType_11, CType(11, Short))
		Me._cmbAOutType_11.Location = New System.Drawing.Point(184, 24)
		Me._cmbAOutType_11.Name = "_cmbAOutType_11"
		Me._cmbAOutType_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmbAOutType_11.Size = New System.Drawing.Size(167, 24)
		Me._cmbAOutType_11.TabIndex = 43
		'
		'_txtAOutMAX_11
		'
		Me._txtAOutMAX_11.AcceptsReturn = True
		Me._txtAOutMAX_11.BackColor = System.Drawing.SystemColors.Window
		Me._txtAOutMAX_11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAOutMAX_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAOutMAX_11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAOutMAX.SetIndex(Me._txtAOutMAX_11, CType(11, Short))
		Me._txtAOutMAX_11.Location = New System.Drawing.Point(184, 72)
		Me._txtAOutMAX_11.MaxLength = 0
		Me._txtAOutMAX_11.Name = "_txtAOutMAX_11"
		Me._txtAOutMAX_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAOutMAX_11.Size = New System.Drawing.Size(167, 23)
		Me._txtAOutMAX_11.TabIndex = 42
		Me._txtAOutMAX_11.Text = "10"
		'
		'_txtAOutMIN_11
		'
		Me._txtAOutMIN_11.AcceptsReturn = True
		Me._txtAOutMIN_11.BackColor = System.Drawing.SystemColors.Window
		Me._txtAOutMIN_11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAOutMIN_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAOutMIN_11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAOutMIN.SetIndex(Me._txtAOutMIN_11, CType(11, Short))
		Me._txtAOutMIN_11.Location = New System.Drawing.Point(184, 48)
		Me._txtAOutMIN_11.MaxLength = 0
		Me._txtAOutMIN_11.Name = "_txtAOutMIN_11"
		Me._txtAOutMIN_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAOutMIN_11.Size = New System.Drawing.Size(167, 23)
		Me._txtAOutMIN_11.TabIndex = 41
		Me._txtAOutMIN_11.Text = "0"
		'
		'_lblAOutERR_11
		'
		Me._lblAOutERR_11.BackColor = System.Drawing.SystemColors.Control
		Me._lblAOutERR_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAOutERR_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAOutERR_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAOutERR.SetIndex(Me._lblAOutERR_11, CType(11, Short))
		Me._lblAOutERR_11.Location = New System.Drawing.Point(8, 96)
		Me._lblAOutERR_11.Name = "_lblAOutERR_11"
		Me._lblAOutERR_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAOutERR_11.Size = New System.Drawing.Size(169, 23)
		Me._lblAOutERR_11.TabIndex = 48
		Me._lblAOutERR_11.Text = "Fehlerstrom in Prozent"
		Me._lblAOutERR_11.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblAOutType_11
		'
		Me._lblAOutType_11.BackColor = System.Drawing.SystemColors.Control
		Me._lblAOutType_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAOutType_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAOutType_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAOutType.SetIndex(Me._lblAOutType_11, CType(11, Short))
		Me._lblAOutType_11.Location = New System.Drawing.Point(8, 24)
		Me._lblAOutType_11.Name = "_lblAOutType_11"
		Me._lblAOutType_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAOutType_11.Size = New System.Drawing.Size(169, 17)
		Me._lblAOutType_11.TabIndex = 47
		Me._lblAOutType_11.Text = "Analogausgangtyp"
		Me._lblAOutType_11.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblAOutMAX_11
		'
		Me._lblAOutMAX_11.BackColor = System.Drawing.SystemColors.Control
		Me._lblAOutMAX_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAOutMAX_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAOutMAX_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAOutMAX.SetIndex(Me._lblAOutMAX_11, CType(11, Short))
		Me._lblAOutMAX_11.Location = New System.Drawing.Point(8, 72)
		Me._lblAOutMAX_11.Name = "_lblAOutMAX_11"
		Me._lblAOutMAX_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAOutMAX_11.Size = New System.Drawing.Size(169, 24)
		Me._lblAOutMAX_11.TabIndex = 46
		Me._lblAOutMAX_11.Text = "Wert bei 20mA"
		Me._lblAOutMAX_11.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblAOutMIN_11
		'
		Me._lblAOutMIN_11.BackColor = System.Drawing.SystemColors.Control
		Me._lblAOutMIN_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAOutMIN_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAOutMIN_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAOutMIN.SetIndex(Me._lblAOutMIN_11, CType(11, Short))
		Me._lblAOutMIN_11.Location = New System.Drawing.Point(8, 48)
		Me._lblAOutMIN_11.Name = "_lblAOutMIN_11"
		Me._lblAOutMIN_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAOutMIN_11.Size = New System.Drawing.Size(169, 24)
		Me._lblAOutMIN_11.TabIndex = 45
		Me._lblAOutMIN_11.Text = "Wert bei 4mA"
		Me._lblAOutMIN_11.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_tabSwitchAOuts_TabPage12
		'
		Me._tabSwitchAOuts_TabPage12.Controls.Add(Me._fraAOutSettings_12)
		Me._tabSwitchAOuts_TabPage12.Location = New System.Drawing.Point(4, 54)
		Me._tabSwitchAOuts_TabPage12.Name = "_tabSwitchAOuts_TabPage12"
		Me._tabSwitchAOuts_TabPage12.Size = New System.Drawing.Size(495, 189)
		Me._tabSwitchAOuts_TabPage12.TabIndex = 12
		Me._tabSwitchAOuts_TabPage12.Text = "Tab 12"
		'
		'_fraAOutSettings_12
		'
		Me._fraAOutSettings_12.BackColor = System.Drawing.SystemColors.Control
		Me._fraAOutSettings_12.Controls.Add(Me._txtAOutERR_12)
		Me._fraAOutSettings_12.Controls.Add(Me._cmbAOutType_12)
		Me._fraAOutSettings_12.Controls.Add(Me._txtAOutMAX_12)
		Me._fraAOutSettings_12.Controls.Add(Me._txtAOutMIN_12)
		Me._fraAOutSettings_12.Controls.Add(Me._lblAOutERR_12)
		Me._fraAOutSettings_12.Controls.Add(Me._lblAOutType_12)
		Me._fraAOutSettings_12.Controls.Add(Me._lblAOutMAX_12)
		Me._fraAOutSettings_12.Controls.Add(Me._lblAOutMIN_12)
		Me._fraAOutSettings_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraAOutSettings_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraAOutSettings.SetIndex(Me._fraAOutSettings_12, CType(12, Short))
		Me._fraAOutSettings_12.Location = New System.Drawing.Point(8, 48)
		Me._fraAOutSettings_12.Name = "_fraAOutSettings_12"
		Me._fraAOutSettings_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraAOutSettings_12.Size = New System.Drawing.Size(473, 129)
		Me._fraAOutSettings_12.TabIndex = 49
		Me._fraAOutSettings_12.TabStop = False
		Me._fraAOutSettings_12.Text = "Analogausgang definieren"
		'
		'_txtAOutERR_12
		'
		Me._txtAOutERR_12.AcceptsReturn = True
		Me._txtAOutERR_12.BackColor = System.Drawing.SystemColors.Window
		Me._txtAOutERR_12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAOutERR_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAOutERR_12.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAOutERR.SetIndex(Me._txtAOutERR_12, CType(12, Short))
		Me._txtAOutERR_12.Location = New System.Drawing.Point(184, 96)
		Me._txtAOutERR_12.MaxLength = 0
		Me._txtAOutERR_12.Name = "_txtAOutERR_12"
		Me._txtAOutERR_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAOutERR_12.Size = New System.Drawing.Size(167, 23)
		Me._txtAOutERR_12.TabIndex = 53
		Me._txtAOutERR_12.Text = "45"
		'
		'_cmbAOutType_12
		'
		Me._cmbAOutType_12.BackColor = System.Drawing.SystemColors.Window
		Me._cmbAOutType_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmbAOutType_12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cmbAOutType_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmbAOutType_12.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbAOutType.SetIndex(Me._cmbAOutType_12, CType(12, Short))
		Me._cmbAOutType_12.Location = New System.Drawing.Point(184, 24)
		Me._cmbAOutType_12.Name = "_cmbAOutType_12"
		Me._cmbAOutType_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmbAOutType_12.Size = New System.Drawing.Size(167, 24)
		Me._cmbAOutType_12.TabIndex = 52
		'
		'_txtAOutMAX_12
		'
		Me._txtAOutMAX_12.AcceptsReturn = True
		Me._txtAOutMAX_12.BackColor = System.Drawing.SystemColors.Window
		Me._txtAOutMAX_12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAOutMAX_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAOutMAX_12.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAOutMAX.SetIndex(Me._txtAOutMAX_12, CType(12, Short))
		Me._txtAOutMAX_12.Location = New System.Drawing.Point(184, 72)
		Me._txtAOutMAX_12.MaxLength = 0
		Me._txtAOutMAX_12.Name = "_txtAOutMAX_12"
		Me._txtAOutMAX_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAOutMAX_12.Size = New System.Drawing.Size(167, 23)
		Me._txtAOutMAX_12.TabIndex = 51
		Me._txtAOutMAX_12.Text = "10"
		'
		'_txtAOutMIN_12
		'
		Me._txtAOutMIN_12.AcceptsReturn = True
		Me._txtAOutMIN_12.BackColor = System.Drawing.SystemColors.Window
		Me._txtAOutMIN_12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAOutMIN_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAOutMIN_12.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAOutMIN.SetIndex(Me._txtAOutMIN_12, CType(12, Short))
		Me._txtAOutMIN_12.Location = New System.Drawing.Point(184, 48)
		Me._txtAOutMIN_12.MaxLength = 0
		Me._txtAOutMIN_12.Name = "_txtAOutMIN_12"
		Me._txtAOutMIN_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAOutMIN_12.Size = New System.Drawing.Size(167, 23)
		Me._txtAOutMIN_12.TabIndex = 50
		Me._txtAOutMIN_12.Text = "0"
		'
		'_lblAOutERR_12
		'
		Me._lblAOutERR_12.BackColor = System.Drawing.SystemColors.Control
		Me._lblAOutERR_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAOutERR_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAOutERR_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAOutERR.SetIndex(Me._lblAOutERR_12, CType(12, Short))
		Me._lblAOutERR_12.Location = New System.Drawing.Point(8, 96)
		Me._lblAOutERR_12.Name = "_lblAOutERR_12"
		Me._lblAOutERR_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAOutERR_12.Size = New System.Drawing.Size(169, 23)
		Me._lblAOutERR_12.TabIndex = 57
		Me._lblAOutERR_12.Text = "Fehlerstrom in Prozent"
		Me._lblAOutERR_12.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblAOutType_12
		'
		Me._lblAOutType_12.BackColor = System.Drawing.SystemColors.Control
		Me._lblAOutType_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAOutType_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAOutType_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAOutType.SetIndex(Me._lblAOutType_12, CType(12, Short))
		Me._lblAOutType_12.Location = New System.Drawing.Point(8, 24)
		Me._lblAOutType_12.Name = "_lblAOutType_12"
		Me._lblAOutType_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAOutType_12.Size = New System.Drawing.Size(169, 17)
		Me._lblAOutType_12.TabIndex = 56
		Me._lblAOutType_12.Text = "Analogausgangtyp"
		Me._lblAOutType_12.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblAOutMAX_12
		'
		Me._lblAOutMAX_12.BackColor = System.Drawing.SystemColors.Control
		Me._lblAOutMAX_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAOutMAX_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAOutMAX_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAOutMAX.SetIndex(Me._lblAOutMAX_12, CType(12, Short))
		Me._lblAOutMAX_12.Location = New System.Drawing.Point(8, 72)
		Me._lblAOutMAX_12.Name = "_lblAOutMAX_12"
		Me._lblAOutMAX_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAOutMAX_12.Size = New System.Drawing.Size(169, 24)
		Me._lblAOutMAX_12.TabIndex = 55
		Me._lblAOutMAX_12.Text = "Wert bei 20mA"
		Me._lblAOutMAX_12.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblAOutMIN_12
		'
		Me._lblAOutMIN_12.BackColor = System.Drawing.SystemColors.Control
		Me._lblAOutMIN_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAOutMIN_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAOutMIN_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAOutMIN.SetIndex(Me._lblAOutMIN_12, CType(12, Short))
		Me._lblAOutMIN_12.Location = New System.Drawing.Point(8, 48)
		Me._lblAOutMIN_12.Name = "_lblAOutMIN_12"
		Me._lblAOutMIN_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAOutMIN_12.Size = New System.Drawing.Size(169, 24)
		Me._lblAOutMIN_12.TabIndex = 54
		Me._lblAOutMIN_12.Text = "Wert bei 4mA"
		Me._lblAOutMIN_12.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_tabSwitchAOuts_TabPage13
		'
		Me._tabSwitchAOuts_TabPage13.Controls.Add(Me._fraAOutSettings_13)
		Me._tabSwitchAOuts_TabPage13.Location = New System.Drawing.Point(4, 54)
		Me._tabSwitchAOuts_TabPage13.Name = "_tabSwitchAOuts_TabPage13"
		Me._tabSwitchAOuts_TabPage13.Size = New System.Drawing.Size(495, 189)
		Me._tabSwitchAOuts_TabPage13.TabIndex = 13
		Me._tabSwitchAOuts_TabPage13.Text = "Tab 13"
		'
		'_fraAOutSettings_13
		'
		Me._fraAOutSettings_13.BackColor = System.Drawing.SystemColors.Control
		Me._fraAOutSettings_13.Controls.Add(Me._txtAOutERR_13)
		Me._fraAOutSettings_13.Controls.Add(Me._cmbAOutType_13)
		Me._fraAOutSettings_13.Controls.Add(Me._txtAOutMAX_13)
		Me._fraAOutSettings_13.Controls.Add(Me._txtAOutMIN_13)
		Me._fraAOutSettings_13.Controls.Add(Me._lblAOutERR_13)
		Me._fraAOutSettings_13.Controls.Add(Me._lblAOutType_13)
		Me._fraAOutSettings_13.Controls.Add(Me._lblAOutMAX_13)
		Me._fraAOutSettings_13.Controls.Add(Me._lblAOutMIN_13)
		Me._fraAOutSettings_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraAOutSettings_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraAOutSettings.SetIndex(Me._fraAOutSettings_13, CType(13, Short))
		Me._fraAOutSettings_13.Location = New System.Drawing.Point(8, 48)
		Me._fraAOutSettings_13.Name = "_fraAOutSettings_13"
		Me._fraAOutSettings_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraAOutSettings_13.Size = New System.Drawing.Size(473, 129)
		Me._fraAOutSettings_13.TabIndex = 58
		Me._fraAOutSettings_13.TabStop = False
		Me._fraAOutSettings_13.Text = "Analogausgang definieren"
		'
		'_txtAOutERR_13
		'
		Me._txtAOutERR_13.AcceptsReturn = True
		Me._txtAOutERR_13.BackColor = System.Drawing.SystemColors.Window
		Me._txtAOutERR_13.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAOutERR_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAOutERR_13.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAOutERR.SetIndex(Me._txtAOutERR_13, CType(13, Short))
		Me._txtAOutERR_13.Location = New System.Drawing.Point(184, 96)
		Me._txtAOutERR_13.MaxLength = 0
		Me._txtAOutERR_13.Name = "_txtAOutERR_13"
		Me._txtAOutERR_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAOutERR_13.Size = New System.Drawing.Size(167, 23)
		Me._txtAOutERR_13.TabIndex = 62
		Me._txtAOutERR_13.Text = "45"
		'
		'_cmbAOutType_13
		'
		Me._cmbAOutType_13.BackColor = System.Drawing.SystemColors.Window
		Me._cmbAOutType_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmbAOutType_13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cmbAOutType_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmbAOutType_13.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbAOutType.SetIndex(Me._cmbAOutType_13, CType(13, Short))
		Me._cmbAOutType_13.Location = New System.Drawing.Point(184, 24)
		Me._cmbAOutType_13.Name = "_cmbAOutType_13"
		Me._cmbAOutType_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmbAOutType_13.Size = New System.Drawing.Size(167, 24)
		Me._cmbAOutType_13.TabIndex = 61
		'
		'_txtAOutMAX_13
		'
		Me._txtAOutMAX_13.AcceptsReturn = True
		Me._txtAOutMAX_13.BackColor = System.Drawing.SystemColors.Window
		Me._txtAOutMAX_13.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAOutMAX_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAOutMAX_13.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAOutMAX.SetIndex(Me._txtAOutMAX_13, CType(13, Short))
		Me._txtAOutMAX_13.Location = New System.Drawing.Point(184, 72)
		Me._txtAOutMAX_13.MaxLength = 0
		Me._txtAOutMAX_13.Name = "_txtAOutMAX_13"
		Me._txtAOutMAX_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAOutMAX_13.Size = New System.Drawing.Size(167, 23)
		Me._txtAOutMAX_13.TabIndex = 60
		Me._txtAOutMAX_13.Text = "10"
		'
		'_txtAOutMIN_13
		'
		Me._txtAOutMIN_13.AcceptsReturn = True
		Me._txtAOutMIN_13.BackColor = System.Drawing.SystemColors.Window
		Me._txtAOutMIN_13.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAOutMIN_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAOutMIN_13.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAOutMIN.SetIndex(Me._txtAOutMIN_13, CType(13, Short))
		Me._txtAOutMIN_13.Location = New System.Drawing.Point(184, 48)
		Me._txtAOutMIN_13.MaxLength = 0
		Me._txtAOutMIN_13.Name = "_txtAOutMIN_13"
		Me._txtAOutMIN_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAOutMIN_13.Size = New System.Drawing.Size(167, 23)
		Me._txtAOutMIN_13.TabIndex = 59
		Me._txtAOutMIN_13.Text = "0"
		'
		'_lblAOutERR_13
		'
		Me._lblAOutERR_13.BackColor = System.Drawing.SystemColors.Control
		Me._lblAOutERR_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAOutERR_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAOutERR_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAOutERR.SetIndex(Me._lblAOutERR_13, CType(13, Short))
		Me._lblAOutERR_13.Location = New System.Drawing.Point(8, 96)
		Me._lblAOutERR_13.Name = "_lblAOutERR_13"
		Me._lblAOutERR_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAOutERR_13.Size = New System.Drawing.Size(169, 23)
		Me._lblAOutERR_13.TabIndex = 66
		Me._lblAOutERR_13.Text = "Fehlerstrom in Prozent"
		Me._lblAOutERR_13.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblAOutType_13
		'
		Me._lblAOutType_13.BackColor = System.Drawing.SystemColors.Control
		Me._lblAOutType_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAOutType_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAOutType_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAOutType.SetIndex(Me._lblAOutType_13, CType(13, Short))
		Me._lblAOutType_13.Location = New System.Drawing.Point(8, 24)
		Me._lblAOutType_13.Name = "_lblAOutType_13"
		Me._lblAOutType_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAOutType_13.Size = New System.Drawing.Size(169, 17)
		Me._lblAOutType_13.TabIndex = 65
		Me._lblAOutType_13.Text = "Analogausgangtyp"
		Me._lblAOutType_13.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblAOutMAX_13
		'
		Me._lblAOutMAX_13.BackColor = System.Drawing.SystemColors.Control
		Me._lblAOutMAX_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAOutMAX_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAOutMAX_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAOutMAX.SetIndex(Me._lblAOutMAX_13, CType(13, Short))
		Me._lblAOutMAX_13.Location = New System.Drawing.Point(8, 72)
		Me._lblAOutMAX_13.Name = "_lblAOutMAX_13"
		Me._lblAOutMAX_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAOutMAX_13.Size = New System.Drawing.Size(169, 24)
		Me._lblAOutMAX_13.TabIndex = 64
		Me._lblAOutMAX_13.Text = "Wert bei 20mA"
		Me._lblAOutMAX_13.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblAOutMIN_13
		'
		Me._lblAOutMIN_13.BackColor = System.Drawing.SystemColors.Control
		Me._lblAOutMIN_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAOutMIN_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAOutMIN_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAOutMIN.SetIndex(Me._lblAOutMIN_13, CType(13, Short))
		Me._lblAOutMIN_13.Location = New System.Drawing.Point(8, 48)
		Me._lblAOutMIN_13.Name = "_lblAOutMIN_13"
		Me._lblAOutMIN_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAOutMIN_13.Size = New System.Drawing.Size(169, 24)
		Me._lblAOutMIN_13.TabIndex = 63
		Me._lblAOutMIN_13.Text = "Wert bei 4mA"
		Me._lblAOutMIN_13.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_tabSwitchAOuts_TabPage14
		'
		Me._tabSwitchAOuts_TabPage14.Controls.Add(Me._fraAOutSettings_14)
		Me._tabSwitchAOuts_TabPage14.Location = New System.Drawing.Point(4, 54)
		Me._tabSwitchAOuts_TabPage14.Name = "_tabSwitchAOuts_TabPage14"
		Me._tabSwitchAOuts_TabPage14.Size = New System.Drawing.Size(495, 189)
		Me._tabSwitchAOuts_TabPage14.TabIndex = 14
		Me._tabSwitchAOuts_TabPage14.Text = "Tab 14"
		'
		'_fraAOutSettings_14
		'
		Me._fraAOutSettings_14.BackColor = System.Drawing.SystemColors.Control
		Me._fraAOutSettings_14.Controls.Add(Me._txtAOutERR_14)
		Me._fraAOutSettings_14.Controls.Add(Me._cmbAOutType_14)
		Me._fraAOutSettings_14.Controls.Add(Me._txtAOutMAX_14)
		Me._fraAOutSettings_14.Controls.Add(Me._txtAOutMIN_14)
		Me._fraAOutSettings_14.Controls.Add(Me._lblAOutERR_14)
		Me._fraAOutSettings_14.Controls.Add(Me._lblAOutType_14)
		Me._fraAOutSettings_14.Controls.Add(Me._lblAOutMAX_14)
		Me._fraAOutSettings_14.Controls.Add(Me._lblAOutMIN_14)
		Me._fraAOutSettings_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraAOutSettings_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraAOutSettings.SetIndex(Me._fraAOutSettings_14, CType(14, Short))
		Me._fraAOutSettings_14.Location = New System.Drawing.Point(8, 48)
		Me._fraAOutSettings_14.Name = "_fraAOutSettings_14"
		Me._fraAOutSettings_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraAOutSettings_14.Size = New System.Drawing.Size(473, 129)
		Me._fraAOutSettings_14.TabIndex = 67
		Me._fraAOutSettings_14.TabStop = False
		Me._fraAOutSettings_14.Text = "Analogausgang definieren"
		'
		'_txtAOutERR_14
		'
		Me._txtAOutERR_14.AcceptsReturn = True
		Me._txtAOutERR_14.BackColor = System.Drawing.SystemColors.Window
		Me._txtAOutERR_14.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAOutERR_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAOutERR_14.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAOutERR.SetIndex(Me._txtAOutERR_14, CType(14, Short))
		Me._txtAOutERR_14.Location = New System.Drawing.Point(184, 96)
		Me._txtAOutERR_14.MaxLength = 0
		Me._txtAOutERR_14.Name = "_txtAOutERR_14"
		Me._txtAOutERR_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAOutERR_14.Size = New System.Drawing.Size(167, 23)
		Me._txtAOutERR_14.TabIndex = 71
		Me._txtAOutERR_14.Text = "45"
		'
		'_cmbAOutType_14
		'
		Me._cmbAOutType_14.BackColor = System.Drawing.SystemColors.Window
		Me._cmbAOutType_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmbAOutType_14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cmbAOutType_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmbAOutType_14.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbAOutType.SetIndex(Me._cmbAOutType_14, CType(14, Short))
		Me._cmbAOutType_14.Location = New System.Drawing.Point(184, 24)
		Me._cmbAOutType_14.Name = "_cmbAOutType_14"
		Me._cmbAOutType_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmbAOutType_14.Size = New System.Drawing.Size(167, 24)
		Me._cmbAOutType_14.TabIndex = 70
		'
		'_txtAOutMAX_14
		'
		Me._txtAOutMAX_14.AcceptsReturn = True
		Me._txtAOutMAX_14.BackColor = System.Drawing.SystemColors.Window
		Me._txtAOutMAX_14.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAOutMAX_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAOutMAX_14.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAOutMAX.SetIndex(Me._txtAOutMAX_14, CType(14, Short))
		Me._txtAOutMAX_14.Location = New System.Drawing.Point(184, 72)
		Me._txtAOutMAX_14.MaxLength = 0
		Me._txtAOutMAX_14.Name = "_txtAOutMAX_14"
		Me._txtAOutMAX_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAOutMAX_14.Size = New System.Drawing.Size(167, 23)
		Me._txtAOutMAX_14.TabIndex = 69
		Me._txtAOutMAX_14.Text = "10"
		'
		'_txtAOutMIN_14
		'
		Me._txtAOutMIN_14.AcceptsReturn = True
		Me._txtAOutMIN_14.BackColor = System.Drawing.SystemColors.Window
		Me._txtAOutMIN_14.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAOutMIN_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAOutMIN_14.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAOutMIN.SetIndex(Me._txtAOutMIN_14, CType(14, Short))
		Me._txtAOutMIN_14.Location = New System.Drawing.Point(184, 48)
		Me._txtAOutMIN_14.MaxLength = 0
		Me._txtAOutMIN_14.Name = "_txtAOutMIN_14"
		Me._txtAOutMIN_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAOutMIN_14.Size = New System.Drawing.Size(167, 23)
		Me._txtAOutMIN_14.TabIndex = 68
		Me._txtAOutMIN_14.Text = "0"
		'
		'_lblAOutERR_14
		'
		Me._lblAOutERR_14.BackColor = System.Drawing.SystemColors.Control
		Me._lblAOutERR_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAOutERR_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAOutERR_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAOutERR.SetIndex(Me._lblAOutERR_14, CType(14, Short))
		Me._lblAOutERR_14.Location = New System.Drawing.Point(8, 96)
		Me._lblAOutERR_14.Name = "_lblAOutERR_14"
		Me._lblAOutERR_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAOutERR_14.Size = New System.Drawing.Size(169, 23)
		Me._lblAOutERR_14.TabIndex = 75
		Me._lblAOutERR_14.Text = "Fehlerstrom in Prozent"
		Me._lblAOutERR_14.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblAOutType_14
		'
		Me._lblAOutType_14.BackColor = System.Drawing.SystemColors.Control
		Me._lblAOutType_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAOutType_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAOutType_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAOutType.SetIndex(Me._lblAOutType_14, CType(14, Short))
		Me._lblAOutType_14.Location = New System.Drawing.Point(8, 24)
		Me._lblAOutType_14.Name = "_lblAOutType_14"
		Me._lblAOutType_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAOutType_14.Size = New System.Drawing.Size(169, 17)
		Me._lblAOutType_14.TabIndex = 74
		Me._lblAOutType_14.Text = "Analogausgangtyp"
		Me._lblAOutType_14.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblAOutMAX_14
		'
		Me._lblAOutMAX_14.BackColor = System.Drawing.SystemColors.Control
		Me._lblAOutMAX_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAOutMAX_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAOutMAX_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAOutMAX.SetIndex(Me._lblAOutMAX_14, CType(14, Short))
		Me._lblAOutMAX_14.Location = New System.Drawing.Point(8, 72)
		Me._lblAOutMAX_14.Name = "_lblAOutMAX_14"
		Me._lblAOutMAX_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAOutMAX_14.Size = New System.Drawing.Size(169, 24)
		Me._lblAOutMAX_14.TabIndex = 73
		Me._lblAOutMAX_14.Text = "Wert bei 20mA"
		Me._lblAOutMAX_14.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblAOutMIN_14
		'
		Me._lblAOutMIN_14.BackColor = System.Drawing.SystemColors.Control
		Me._lblAOutMIN_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAOutMIN_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAOutMIN_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAOutMIN.SetIndex(Me._lblAOutMIN_14, CType(14, Short))
		Me._lblAOutMIN_14.Location = New System.Drawing.Point(8, 48)
		Me._lblAOutMIN_14.Name = "_lblAOutMIN_14"
		Me._lblAOutMIN_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAOutMIN_14.Size = New System.Drawing.Size(169, 24)
		Me._lblAOutMIN_14.TabIndex = 72
		Me._lblAOutMIN_14.Text = "Wert bei 4mA"
		Me._lblAOutMIN_14.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_tabSwitchAOuts_TabPage15
		'
		Me._tabSwitchAOuts_TabPage15.Controls.Add(Me._fraAOutSettings_15)
		Me._tabSwitchAOuts_TabPage15.Location = New System.Drawing.Point(4, 54)
		Me._tabSwitchAOuts_TabPage15.Name = "_tabSwitchAOuts_TabPage15"
		Me._tabSwitchAOuts_TabPage15.Size = New System.Drawing.Size(495, 189)
		Me._tabSwitchAOuts_TabPage15.TabIndex = 15
		Me._tabSwitchAOuts_TabPage15.Text = "Ausg 15"
		'
		'_fraAOutSettings_15
		'
		Me._fraAOutSettings_15.BackColor = System.Drawing.SystemColors.Control
		Me._fraAOutSettings_15.Controls.Add(Me._txtAOutERR_15)
		Me._fraAOutSettings_15.Controls.Add(Me._cmbAOutType_15)
		Me._fraAOutSettings_15.Controls.Add(Me._txtAOutMAX_15)
		Me._fraAOutSettings_15.Controls.Add(Me._txtAOutMIN_15)
		Me._fraAOutSettings_15.Controls.Add(Me._lblAOutERR_15)
		Me._fraAOutSettings_15.Controls.Add(Me._lblAOutType_15)
		Me._fraAOutSettings_15.Controls.Add(Me._lblAOutMAX_15)
		Me._fraAOutSettings_15.Controls.Add(Me._lblAOutMIN_15)
		Me._fraAOutSettings_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraAOutSettings_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraAOutSettings.SetIndex(Me._fraAOutSettings_15, CType(15, Short))
		Me._fraAOutSettings_15.Location = New System.Drawing.Point(8, 48)
		Me._fraAOutSettings_15.Name = "_fraAOutSettings_15"
		Me._fraAOutSettings_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraAOutSettings_15.Size = New System.Drawing.Size(473, 129)
		Me._fraAOutSettings_15.TabIndex = 76
		Me._fraAOutSettings_15.TabStop = False
		Me._fraAOutSettings_15.Text = "Analogausgang definieren"
		'
		'_txtAOutERR_15
		'
		Me._txtAOutERR_15.AcceptsReturn = True
		Me._txtAOutERR_15.BackColor = System.Drawing.SystemColors.Window
		Me._txtAOutERR_15.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAOutERR_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAOutERR_15.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAOutERR.SetIndex(Me._txtAOutERR_15, CType(15, Short))
		Me._txtAOutERR_15.Location = New System.Drawing.Point(184, 96)
		Me._txtAOutERR_15.MaxLength = 0
		Me._txtAOutERR_15.Name = "_txtAOutERR_15"
		Me._txtAOutERR_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAOutERR_15.Size = New System.Drawing.Size(167, 23)
		Me._txtAOutERR_15.TabIndex = 80
		Me._txtAOutERR_15.Text = "45"
		'
		'_cmbAOutType_15
		'
		Me._cmbAOutType_15.BackColor = System.Drawing.SystemColors.Window
		Me._cmbAOutType_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmbAOutType_15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cmbAOutType_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmbAOutType_15.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbAOutType.SetIndex(Me._cmbAOutType_15, CType(15, Short))
		Me._cmbAOutType_15.Location = New System.Drawing.Point(184, 24)
		Me._cmbAOutType_15.Name = "_cmbAOutType_15"
		Me._cmbAOutType_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmbAOutType_15.Size = New System.Drawing.Size(167, 24)
		Me._cmbAOutType_15.TabIndex = 79
		'
		'_txtAOutMAX_15
		'
		Me._txtAOutMAX_15.AcceptsReturn = True
		Me._txtAOutMAX_15.BackColor = System.Drawing.SystemColors.Window
		Me._txtAOutMAX_15.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAOutMAX_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAOutMAX_15.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAOutMAX.SetIndex(Me._txtAOutMAX_15, CType(15, Short))
		Me._txtAOutMAX_15.Location = New System.Drawing.Point(184, 72)
		Me._txtAOutMAX_15.MaxLength = 0
		Me._txtAOutMAX_15.Name = "_txtAOutMAX_15"
		Me._txtAOutMAX_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAOutMAX_15.Size = New System.Drawing.Size(167, 23)
		Me._txtAOutMAX_15.TabIndex = 78
		Me._txtAOutMAX_15.Text = "10"
		'
		'_txtAOutMIN_15
		'
		Me._txtAOutMIN_15.AcceptsReturn = True
		Me._txtAOutMIN_15.BackColor = System.Drawing.SystemColors.Window
		Me._txtAOutMIN_15.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAOutMIN_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtAOutMIN_15.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAOutMIN.SetIndex(Me._txtAOutMIN_15, CType(15, Short))
		Me._txtAOutMIN_15.Location = New System.Drawing.Point(184, 48)
		Me._txtAOutMIN_15.MaxLength = 0
		Me._txtAOutMIN_15.Name = "_txtAOutMIN_15"
		Me._txtAOutMIN_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtAOutMIN_15.Size = New System.Drawing.Size(167, 23)
		Me._txtAOutMIN_15.TabIndex = 77
		Me._txtAOutMIN_15.Text = "0"
		'
		'_lblAOutERR_15
		'
		Me._lblAOutERR_15.BackColor = System.Drawing.SystemColors.Control
		Me._lblAOutERR_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAOutERR_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAOutERR_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAOutERR.SetIndex(Me._lblAOutERR_15, CType(15, Short))
		Me._lblAOutERR_15.Location = New System.Drawing.Point(8, 96)
		Me._lblAOutERR_15.Name = "_lblAOutERR_15"
		Me._lblAOutERR_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAOutERR_15.Size = New System.Drawing.Size(169, 23)
		Me._lblAOutERR_15.TabIndex = 84
		Me._lblAOutERR_15.Text = "Fehlerstrom in Prozent"
		Me._lblAOutERR_15.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblAOutType_15
		'
		Me._lblAOutType_15.BackColor = System.Drawing.SystemColors.Control
		Me._lblAOutType_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAOutType_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAOutType_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAOutType.SetIndex(Me._lblAOutType_15, CType(15, Short))
		Me._lblAOutType_15.Location = New System.Drawing.Point(8, 24)
		Me._lblAOutType_15.Name = "_lblAOutType_15"
		Me._lblAOutType_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAOutType_15.Size = New System.Drawing.Size(169, 17)
		Me._lblAOutType_15.TabIndex = 83
		Me._lblAOutType_15.Text = "Analogausgangtyp"
		Me._lblAOutType_15.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblAOutMAX_15
		'
		Me._lblAOutMAX_15.BackColor = System.Drawing.SystemColors.Control
		Me._lblAOutMAX_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAOutMAX_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAOutMAX_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAOutMAX.SetIndex(Me._lblAOutMAX_15, CType(15, Short))
		Me._lblAOutMAX_15.Location = New System.Drawing.Point(8, 72)
		Me._lblAOutMAX_15.Name = "_lblAOutMAX_15"
		Me._lblAOutMAX_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAOutMAX_15.Size = New System.Drawing.Size(169, 24)
		Me._lblAOutMAX_15.TabIndex = 82
		Me._lblAOutMAX_15.Text = "Wert bei 20mA"
		Me._lblAOutMAX_15.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblAOutMIN_15
		'
		Me._lblAOutMIN_15.BackColor = System.Drawing.SystemColors.Control
		Me._lblAOutMIN_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAOutMIN_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAOutMIN_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAOutMIN.SetIndex(Me._lblAOutMIN_15, CType(15, Short))
		Me._lblAOutMIN_15.Location = New System.Drawing.Point(8, 48)
		Me._lblAOutMIN_15.Name = "_lblAOutMIN_15"
		Me._lblAOutMIN_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAOutMIN_15.Size = New System.Drawing.Size(169, 24)
		Me._lblAOutMIN_15.TabIndex = 81
		Me._lblAOutMIN_15.Text = "Wert bei 4mA"
		Me._lblAOutMIN_15.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'barInfo
		'
		Me.barInfo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.barInfo.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me._barInfo_Panel1, Me._barInfo_Panel2})
		Me.barInfo.Location = New System.Drawing.Point(0, 334)
		Me.barInfo.Name = "barInfo"
		Me.barInfo.Size = New System.Drawing.Size(508, 25)
		Me.barInfo.TabIndex = 0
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
		'frmAOutConfig
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(508, 359)
		Me.Controls.Add(Me.cmdCancel)
		Me.Controls.Add(Me.cmdOK)
		Me.Controls.Add(Me.tabSwitchAOuts)
		Me.Controls.Add(Me.barInfo)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
		Me.Location = New System.Drawing.Point(3, 25)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmAOutConfig"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Sektion / Analogausgänge definieren"
		Me.tabSwitchAOuts.ResumeLayout(False)
		Me._tabSwitchAOuts_TabPage0.ResumeLayout(False)
		Me._fraAOutSettings_0.ResumeLayout(False)
		Me._fraAOutSettings_0.PerformLayout()
		Me._tabSwitchAOuts_TabPage1.ResumeLayout(False)
		Me._fraAOutSettings_1.ResumeLayout(False)
		Me._fraAOutSettings_1.PerformLayout()
		Me._tabSwitchAOuts_TabPage2.ResumeLayout(False)
		Me._fraAOutSettings_2.ResumeLayout(False)
		Me._fraAOutSettings_2.PerformLayout()
		Me._tabSwitchAOuts_TabPage3.ResumeLayout(False)
		Me._fraAOutSettings_3.ResumeLayout(False)
		Me._fraAOutSettings_3.PerformLayout()
		Me._tabSwitchAOuts_TabPage4.ResumeLayout(False)
		Me._fraAOutSettings_4.ResumeLayout(False)
		Me._fraAOutSettings_4.PerformLayout()
		Me._tabSwitchAOuts_TabPage5.ResumeLayout(False)
		Me._fraAOutSettings_5.ResumeLayout(False)
		Me._fraAOutSettings_5.PerformLayout()
		Me._tabSwitchAOuts_TabPage6.ResumeLayout(False)
		Me._fraAOutSettings_6.ResumeLayout(False)
		Me._fraAOutSettings_6.PerformLayout()
		Me._tabSwitchAOuts_TabPage7.ResumeLayout(False)
		Me._fraAOutSettings_7.ResumeLayout(False)
		Me._fraAOutSettings_7.PerformLayout()
		Me._tabSwitchAOuts_TabPage8.ResumeLayout(False)
		Me._fraAOutSettings_8.ResumeLayout(False)
		Me._fraAOutSettings_8.PerformLayout()
		Me._tabSwitchAOuts_TabPage9.ResumeLayout(False)
		Me._fraAOutSettings_9.ResumeLayout(False)
		Me._fraAOutSettings_9.PerformLayout()
		Me._tabSwitchAOuts_TabPage10.ResumeLayout(False)
		Me._fraAOutSettings_10.ResumeLayout(False)
		Me._fraAOutSettings_10.PerformLayout()
		Me._tabSwitchAOuts_TabPage11.ResumeLayout(False)
		Me._fraAOutSettings_11.ResumeLayout(False)
		Me._fraAOutSettings_11.PerformLayout()
		Me._tabSwitchAOuts_TabPage12.ResumeLayout(False)
		Me._fraAOutSettings_12.ResumeLayout(False)
		Me._fraAOutSettings_12.PerformLayout()
		Me._tabSwitchAOuts_TabPage13.ResumeLayout(False)
		Me._fraAOutSettings_13.ResumeLayout(False)
		Me._fraAOutSettings_13.PerformLayout()
		Me._tabSwitchAOuts_TabPage14.ResumeLayout(False)
		Me._fraAOutSettings_14.ResumeLayout(False)
		Me._fraAOutSettings_14.PerformLayout()
		Me._tabSwitchAOuts_TabPage15.ResumeLayout(False)
		Me._fraAOutSettings_15.ResumeLayout(False)
		Me._fraAOutSettings_15.PerformLayout()
		Me.barInfo.ResumeLayout(False)
		Me.barInfo.PerformLayout()
		CType(Me.cmbAOutType, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.fraAOutSettings, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblAOutERR, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblAOutMAX, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblAOutMIN, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblAOutType, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtAOutERR, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtAOutMAX, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtAOutMIN, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region 
End Class
