<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSystemConfig
#Region "Windows Form Designer generated code "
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
	Public CommonDialog1Color As System.Windows.Forms.ColorDialog
	Public WithEvents txtUnitID As System.Windows.Forms.TextBox
	Public WithEvents _cmbSlots_3 As System.Windows.Forms.ComboBox
	Public WithEvents _cmbSlots_2 As System.Windows.Forms.ComboBox
	Public WithEvents _cmbSlots_1 As System.Windows.Forms.ComboBox
	Public WithEvents _cmbSlots_0 As System.Windows.Forms.ComboBox
	Public WithEvents lblDoutInuseCapt As System.Windows.Forms.Label
	Public WithEvents lblAoutInuseCapt As System.Windows.Forms.Label
	Public WithEvents _lblDoutInuse_0 As System.Windows.Forms.Label
	Public WithEvents _lblDoutInuse_1 As System.Windows.Forms.Label
	Public WithEvents _lblDoutInuse_2 As System.Windows.Forms.Label
	Public WithEvents _lblDoutInuse_3 As System.Windows.Forms.Label
	Public WithEvents _lblAoutInuse_0 As System.Windows.Forms.Label
	Public WithEvents _lblAoutInuse_1 As System.Windows.Forms.Label
	Public WithEvents _lblAoutInuse_2 As System.Windows.Forms.Label
	Public WithEvents _lblAoutInuse_3 As System.Windows.Forms.Label
	Public WithEvents lblChannelInuse As System.Windows.Forms.Label
	Public WithEvents lblUnitID As System.Windows.Forms.Label
	Public WithEvents _lblSlotLabel_3 As System.Windows.Forms.Label
	Public WithEvents _lblSlotLabel_2 As System.Windows.Forms.Label
	Public WithEvents _lblSlotLabel_1 As System.Windows.Forms.Label
	Public WithEvents _lblSlotLabel_0 As System.Windows.Forms.Label
	Public WithEvents _lblChannelUse_3 As System.Windows.Forms.Label
	Public WithEvents _lblChannelUse_2 As System.Windows.Forms.Label
	Public WithEvents _lblChannelUse_1 As System.Windows.Forms.Label
	Public WithEvents _lblChannelUse_0 As System.Windows.Forms.Label
	Public WithEvents _lblSlots_3 As System.Windows.Forms.Label
	Public WithEvents _lblSlots_2 As System.Windows.Forms.Label
	Public WithEvents _lblSlots_1 As System.Windows.Forms.Label
	Public WithEvents _lblSlots_0 As System.Windows.Forms.Label
	Public WithEvents fraUnit As System.Windows.Forms.GroupBox
	Public WithEvents fraSections As System.Windows.Forms.GroupBox
	Public WithEvents cmdCancel As System.Windows.Forms.Button
	Public WithEvents cmdShowSection As System.Windows.Forms.Button
	Public WithEvents _barInfo_Panel1 As System.Windows.Forms.ToolStripStatusLabel
	Public WithEvents _barInfo_Panel2 As System.Windows.Forms.ToolStripStatusLabel
	Public WithEvents _barInfo_Panel3 As System.Windows.Forms.ToolStripStatusLabel
	Public WithEvents barInfo As System.Windows.Forms.StatusStrip
	Public WithEvents lblAoutInuse As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents lblChannelUse As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents lblDoutInuse As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents lblSlotLabel As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents mnuParamFileNew As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuParamFileOpen As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuParamFileSave As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuParamFileSaveAs As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuExit As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuFileMain As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuConfigSection As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuConfigMain As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuAppSettings As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuStatistic As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuLanguageMain As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuOptionsMain As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSystemConfig))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.cmdCancel = New System.Windows.Forms.Button()
		Me.cmdShowSection = New System.Windows.Forms.Button()
		Me.CommonDialog1Color = New System.Windows.Forms.ColorDialog()
		Me.fraUnit = New System.Windows.Forms.GroupBox()
		Me.Panel2 = New System.Windows.Forms.Panel()
		Me.PictureBox1 = New System.Windows.Forms.PictureBox()
		Me.noOfUltrasonicPath = New System.Windows.Forms.Label()
		Me.Label4 = New System.Windows.Forms.Label()
		Me.meterTypeComboBox = New System.Windows.Forms.ComboBox()
		Me.Label3 = New System.Windows.Forms.Label()
		Me.lblUnitID = New System.Windows.Forms.Label()
		Me.txtUnitID = New System.Windows.Forms.TextBox()
		Me.lblDoutInuseCapt = New System.Windows.Forms.Label()
		Me.lblAoutInuseCapt = New System.Windows.Forms.Label()
		Me._lblDoutInuse_0 = New System.Windows.Forms.Label()
		Me._lblDoutInuse_1 = New System.Windows.Forms.Label()
		Me._lblDoutInuse_2 = New System.Windows.Forms.Label()
		Me._lblDoutInuse_3 = New System.Windows.Forms.Label()
		Me._lblAoutInuse_0 = New System.Windows.Forms.Label()
		Me._lblAoutInuse_1 = New System.Windows.Forms.Label()
		Me._lblAoutInuse_2 = New System.Windows.Forms.Label()
		Me._lblAoutInuse_3 = New System.Windows.Forms.Label()
		Me.lblChannelInuse = New System.Windows.Forms.Label()
		Me._lblSlotLabel_3 = New System.Windows.Forms.Label()
		Me._lblSlotLabel_2 = New System.Windows.Forms.Label()
		Me._lblSlotLabel_1 = New System.Windows.Forms.Label()
		Me._lblSlotLabel_0 = New System.Windows.Forms.Label()
		Me._lblChannelUse_3 = New System.Windows.Forms.Label()
		Me._lblChannelUse_2 = New System.Windows.Forms.Label()
		Me._lblChannelUse_1 = New System.Windows.Forms.Label()
		Me._lblChannelUse_0 = New System.Windows.Forms.Label()
		Me._lblSlots_3 = New System.Windows.Forms.Label()
		Me._lblSlots_2 = New System.Windows.Forms.Label()
		Me._lblSlots_1 = New System.Windows.Forms.Label()
		Me._lblSlots_0 = New System.Windows.Forms.Label()
		Me._cmbSlots_2 = New System.Windows.Forms.ComboBox()
		Me._cmbSlots_1 = New System.Windows.Forms.ComboBox()
		Me._cmbSlots_0 = New System.Windows.Forms.ComboBox()
		Me._cmbSlots_3 = New System.Windows.Forms.ComboBox()
		Me.fraSections = New System.Windows.Forms.GroupBox()
		Me.upDown1 = New System.Windows.Forms.NumericUpDown()
		Me.barInfo = New System.Windows.Forms.StatusStrip()
		Me._barInfo_Panel1 = New System.Windows.Forms.ToolStripStatusLabel()
		Me._barInfo_Panel2 = New System.Windows.Forms.ToolStripStatusLabel()
		Me._barInfo_Panel3 = New System.Windows.Forms.ToolStripStatusLabel()
		Me.lblAoutInuse = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.lblChannelUse = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.lblDoutInuse = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.lblSlotLabel = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.MainMenu1 = New System.Windows.Forms.MenuStrip()
		Me.mnuFileMain = New System.Windows.Forms.ToolStripMenuItem()
		Me.mnuParamFileNew = New System.Windows.Forms.ToolStripMenuItem()
		Me.mnuParamFileOpen = New System.Windows.Forms.ToolStripMenuItem()
		Me.mnuParamFileSave = New System.Windows.Forms.ToolStripMenuItem()
		Me.mnuParamFileSaveAs = New System.Windows.Forms.ToolStripMenuItem()
		Me.mnuExit = New System.Windows.Forms.ToolStripMenuItem()
		Me.mnuConfigMain = New System.Windows.Forms.ToolStripMenuItem()
		Me.mnuConfigSection = New System.Windows.Forms.ToolStripMenuItem()
		Me.mnuOptionsMain = New System.Windows.Forms.ToolStripMenuItem()
		Me.mnuAppSettings = New System.Windows.Forms.ToolStripMenuItem()
		Me.mnuStatistic = New System.Windows.Forms.ToolStripMenuItem()
		Me.mnuLanguageMain = New System.Windows.Forms.ToolStripMenuItem()
		Me._mnuLanguage_0 = New System.Windows.Forms.ToolStripSeparator()
		Me._mnuLanguage_1 = New System.Windows.Forms.ToolStripMenuItem()
		Me._mnuLanguage_2 = New System.Windows.Forms.ToolStripMenuItem()
		Me.Panel1 = New System.Windows.Forms.Panel()
		Me.deltawaveVER2LEANPanel = New System.Windows.Forms.Panel()
		Me.deltawaveVER2LEANImg = New System.Windows.Forms.PictureBox()
		Me.deltawaveVER2Panel = New System.Windows.Forms.Panel()
		Me.deltawaveVER2Img = New System.Windows.Forms.PictureBox()
		Me.Label5 = New System.Windows.Forms.Label()
		Me.Label2 = New System.Windows.Forms.Label()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.fraUnit.SuspendLayout()
		Me.Panel2.SuspendLayout()
		CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.fraSections.SuspendLayout()
		CType(Me.upDown1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.barInfo.SuspendLayout()
		CType(Me.lblAoutInuse, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblChannelUse, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblDoutInuse, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblSlotLabel, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.MainMenu1.SuspendLayout()
		Me.Panel1.SuspendLayout()
		Me.deltawaveVER2LEANPanel.SuspendLayout()
		CType(Me.deltawaveVER2LEANImg, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.deltawaveVER2Panel.SuspendLayout()
		CType(Me.deltawaveVER2Img, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'cmdCancel
		'
		Me.cmdCancel.BackColor = System.Drawing.SystemColors.Control
		Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdCancel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdCancel.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCancel.Image = CType(resources.GetObject("cmdCancel.Image"), System.Drawing.Image)
		Me.cmdCancel.Location = New System.Drawing.Point(432, 488)
		Me.cmdCancel.Name = "cmdCancel"
		Me.cmdCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdCancel.Size = New System.Drawing.Size(209, 67)
		Me.cmdCancel.TabIndex = 2
		Me.cmdCancel.Text = "Programm Beenden"
		Me.cmdCancel.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		Me.ToolTip1.SetToolTip(Me.cmdCancel, "Progarmm beenden")
		Me.cmdCancel.UseVisualStyleBackColor = False
		'
		'cmdShowSection
		'
		Me.cmdShowSection.BackColor = System.Drawing.SystemColors.Control
		Me.cmdShowSection.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdShowSection.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdShowSection.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdShowSection.Image = CType(resources.GetObject("cmdShowSection.Image"), System.Drawing.Image)
		Me.cmdShowSection.Location = New System.Drawing.Point(24, 488)
		Me.cmdShowSection.Name = "cmdShowSection"
		Me.cmdShowSection.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdShowSection.Size = New System.Drawing.Size(209, 67)
		Me.cmdShowSection.TabIndex = 1
		Me.cmdShowSection.Text = "Zur Sektionenkonfiguartion"
		Me.cmdShowSection.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		Me.ToolTip1.SetToolTip(Me.cmdShowSection, "Hier klicken, um die Sektionkonfiguration anzuzeigen")
		Me.cmdShowSection.UseVisualStyleBackColor = False
		'
		'fraUnit
		'
		Me.fraUnit.BackColor = System.Drawing.SystemColors.Control
		Me.fraUnit.Controls.Add(Me.Panel2)
		Me.fraUnit.Controls.Add(Me.lblDoutInuseCapt)
		Me.fraUnit.Controls.Add(Me.lblAoutInuseCapt)
		Me.fraUnit.Controls.Add(Me._lblDoutInuse_0)
		Me.fraUnit.Controls.Add(Me._lblDoutInuse_1)
		Me.fraUnit.Controls.Add(Me._lblDoutInuse_2)
		Me.fraUnit.Controls.Add(Me._lblDoutInuse_3)
		Me.fraUnit.Controls.Add(Me._lblAoutInuse_0)
		Me.fraUnit.Controls.Add(Me._lblAoutInuse_1)
		Me.fraUnit.Controls.Add(Me._lblAoutInuse_2)
		Me.fraUnit.Controls.Add(Me._lblAoutInuse_3)
		Me.fraUnit.Controls.Add(Me.lblChannelInuse)
		Me.fraUnit.Controls.Add(Me._lblSlotLabel_3)
		Me.fraUnit.Controls.Add(Me._lblSlotLabel_2)
		Me.fraUnit.Controls.Add(Me._lblSlotLabel_1)
		Me.fraUnit.Controls.Add(Me._lblSlotLabel_0)
		Me.fraUnit.Controls.Add(Me._lblChannelUse_3)
		Me.fraUnit.Controls.Add(Me._lblChannelUse_2)
		Me.fraUnit.Controls.Add(Me._lblChannelUse_1)
		Me.fraUnit.Controls.Add(Me._lblChannelUse_0)
		Me.fraUnit.Controls.Add(Me._lblSlots_3)
		Me.fraUnit.Controls.Add(Me._lblSlots_2)
		Me.fraUnit.Controls.Add(Me._lblSlots_1)
		Me.fraUnit.Controls.Add(Me._lblSlots_0)
		Me.fraUnit.Controls.Add(Me._cmbSlots_2)
		Me.fraUnit.Controls.Add(Me._cmbSlots_1)
		Me.fraUnit.Controls.Add(Me._cmbSlots_0)
		Me.fraUnit.Controls.Add(Me._cmbSlots_3)
		Me.fraUnit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraUnit.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraUnit.Location = New System.Drawing.Point(24, 273)
		Me.fraUnit.Name = "fraUnit"
		Me.fraUnit.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraUnit.Size = New System.Drawing.Size(617, 209)
		Me.fraUnit.TabIndex = 6
		Me.fraUnit.TabStop = False
		'
		'Panel2
		'
		Me.Panel2.BackColor = System.Drawing.Color.LightGray
		Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
		Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Panel2.Controls.Add(Me.PictureBox1)
		Me.Panel2.Controls.Add(Me.noOfUltrasonicPath)
		Me.Panel2.Controls.Add(Me.Label4)
		Me.Panel2.Controls.Add(Me.meterTypeComboBox)
		Me.Panel2.Controls.Add(Me.Label3)
		Me.Panel2.Controls.Add(Me.lblUnitID)
		Me.Panel2.Controls.Add(Me.txtUnitID)
		Me.Panel2.Location = New System.Drawing.Point(0, 32)
		Me.Panel2.Name = "Panel2"
		Me.Panel2.Size = New System.Drawing.Size(617, 163)
		Me.Panel2.TabIndex = 51
		'
		'PictureBox1
		'
		Me.PictureBox1.Image = My.Resources.Resources.logo
		Me.PictureBox1.Location = New System.Drawing.Point(401, 13)
		Me.PictureBox1.Name = "PictureBox1"
		Me.PictureBox1.Size = New System.Drawing.Size(209, 123)
		Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.PictureBox1.TabIndex = 51
		Me.PictureBox1.TabStop = False
		'
		'noOfUltrasonicPath
		'
		Me.noOfUltrasonicPath.BackColor = System.Drawing.Color.LightGray
		Me.noOfUltrasonicPath.Cursor = System.Windows.Forms.Cursors.Default
		Me.noOfUltrasonicPath.Font = New System.Drawing.Font("Arial", 11.0!)
		Me.noOfUltrasonicPath.ForeColor = System.Drawing.SystemColors.ControlText
		Me.noOfUltrasonicPath.Location = New System.Drawing.Point(306, 123)
		Me.noOfUltrasonicPath.Name = "noOfUltrasonicPath"
		Me.noOfUltrasonicPath.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.noOfUltrasonicPath.Size = New System.Drawing.Size(80, 23)
		Me.noOfUltrasonicPath.TabIndex = 40
		Me.noOfUltrasonicPath.Text = "4"
		Me.noOfUltrasonicPath.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Label4
		'
		Me.Label4.BackColor = System.Drawing.Color.LightGray
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.Font = New System.Drawing.Font("Arial", 11.0!)
		Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label4.Location = New System.Drawing.Point(17, 123)
		Me.Label4.Name = "Label4"
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.Size = New System.Drawing.Size(233, 23)
		Me.Label4.TabIndex = 39
		Me.Label4.Text = "Number of ultrasonic Path"
		'
		'meterTypeComboBox
		'
		Me.meterTypeComboBox.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.meterTypeComboBox.FormattingEnabled = True
		Me.meterTypeComboBox.Items.AddRange(New Object() {"deltawaveVER2LEAN (2-Path)", "deltawaveVER2 (4-Path)", "deltawaveVER2 (8-Path)"})
		Me.meterTypeComboBox.Location = New System.Drawing.Point(158, 25)
		Me.meterTypeComboBox.Name = "meterTypeComboBox"
		Me.meterTypeComboBox.Size = New System.Drawing.Size(228, 30)
		Me.meterTypeComboBox.TabIndex = 38
		'
		'Label3
		'
		Me.Label3.BackColor = System.Drawing.Color.LightGray
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.Font = New System.Drawing.Font("Arial", 11.0!)
		Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.Location = New System.Drawing.Point(17, 29)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(120, 23)
		Me.Label3.TabIndex = 37
		Me.Label3.Text = "Meter Type"
		'
		'lblUnitID
		'
		Me.lblUnitID.BackColor = System.Drawing.Color.LightGray
		Me.lblUnitID.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblUnitID.Font = New System.Drawing.Font("Arial", 11.0!)
		Me.lblUnitID.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblUnitID.Location = New System.Drawing.Point(17, 77)
		Me.lblUnitID.Name = "lblUnitID"
		Me.lblUnitID.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblUnitID.Size = New System.Drawing.Size(84, 23)
		Me.lblUnitID.TabIndex = 23
		Me.lblUnitID.Text = "Meter ID"
		'
		'txtUnitID
		'
		Me.txtUnitID.AcceptsReturn = True
		Me.txtUnitID.BackColor = System.Drawing.SystemColors.Window
		Me.txtUnitID.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtUnitID.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtUnitID.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtUnitID.Location = New System.Drawing.Point(158, 77)
		Me.txtUnitID.MaxLength = 0
		Me.txtUnitID.Name = "txtUnitID"
		Me.txtUnitID.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtUnitID.Size = New System.Drawing.Size(228, 23)
		Me.txtUnitID.TabIndex = 36
		'
		'lblDoutInuseCapt
		'
		Me.lblDoutInuseCapt.BackColor = System.Drawing.SystemColors.Control
		Me.lblDoutInuseCapt.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblDoutInuseCapt.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDoutInuseCapt.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDoutInuseCapt.Location = New System.Drawing.Point(58, 152)
		Me.lblDoutInuseCapt.Name = "lblDoutInuseCapt"
		Me.lblDoutInuseCapt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblDoutInuseCapt.Size = New System.Drawing.Size(161, 25)
		Me.lblDoutInuseCapt.TabIndex = 35
		Me.lblDoutInuseCapt.Text = "Digitale Ausgangsbelegung"
		Me.lblDoutInuseCapt.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblAoutInuseCapt
		'
		Me.lblAoutInuseCapt.BackColor = System.Drawing.SystemColors.Control
		Me.lblAoutInuseCapt.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblAoutInuseCapt.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblAoutInuseCapt.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAoutInuseCapt.Location = New System.Drawing.Point(58, 120)
		Me.lblAoutInuseCapt.Name = "lblAoutInuseCapt"
		Me.lblAoutInuseCapt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblAoutInuseCapt.Size = New System.Drawing.Size(161, 25)
		Me.lblAoutInuseCapt.TabIndex = 34
		Me.lblAoutInuseCapt.Text = "Analoge Ausgangsbelegung"
		Me.lblAoutInuseCapt.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblDoutInuse_0
		'
		Me._lblDoutInuse_0.BackColor = System.Drawing.SystemColors.ActiveCaptionText
		Me._lblDoutInuse_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lblDoutInuse_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDoutInuse_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDoutInuse_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDoutInuse.SetIndex(Me._lblDoutInuse_0, CType(0, Short))
		Me._lblDoutInuse_0.Location = New System.Drawing.Point(226, 152)
		Me._lblDoutInuse_0.Name = "_lblDoutInuse_0"
		Me._lblDoutInuse_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDoutInuse_0.Size = New System.Drawing.Size(73, 17)
		Me._lblDoutInuse_0.TabIndex = 33
		Me._lblDoutInuse_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_lblDoutInuse_1
		'
		Me._lblDoutInuse_1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
		Me._lblDoutInuse_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lblDoutInuse_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDoutInuse_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDoutInuse_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDoutInuse.SetIndex(Me._lblDoutInuse_1, CType(1, Short))
		Me._lblDoutInuse_1.Location = New System.Drawing.Point(314, 152)
		Me._lblDoutInuse_1.Name = "_lblDoutInuse_1"
		Me._lblDoutInuse_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDoutInuse_1.Size = New System.Drawing.Size(73, 17)
		Me._lblDoutInuse_1.TabIndex = 32
		Me._lblDoutInuse_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_lblDoutInuse_2
		'
		Me._lblDoutInuse_2.BackColor = System.Drawing.SystemColors.ActiveCaptionText
		Me._lblDoutInuse_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lblDoutInuse_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDoutInuse_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDoutInuse_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDoutInuse.SetIndex(Me._lblDoutInuse_2, CType(2, Short))
		Me._lblDoutInuse_2.Location = New System.Drawing.Point(402, 152)
		Me._lblDoutInuse_2.Name = "_lblDoutInuse_2"
		Me._lblDoutInuse_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDoutInuse_2.Size = New System.Drawing.Size(73, 17)
		Me._lblDoutInuse_2.TabIndex = 31
		Me._lblDoutInuse_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_lblDoutInuse_3
		'
		Me._lblDoutInuse_3.BackColor = System.Drawing.SystemColors.ActiveCaptionText
		Me._lblDoutInuse_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lblDoutInuse_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDoutInuse_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDoutInuse_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDoutInuse.SetIndex(Me._lblDoutInuse_3, CType(3, Short))
		Me._lblDoutInuse_3.Location = New System.Drawing.Point(490, 152)
		Me._lblDoutInuse_3.Name = "_lblDoutInuse_3"
		Me._lblDoutInuse_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDoutInuse_3.Size = New System.Drawing.Size(73, 17)
		Me._lblDoutInuse_3.TabIndex = 30
		Me._lblDoutInuse_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._lblDoutInuse_3.Visible = False
		'
		'_lblAoutInuse_0
		'
		Me._lblAoutInuse_0.BackColor = System.Drawing.SystemColors.ActiveCaptionText
		Me._lblAoutInuse_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lblAoutInuse_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAoutInuse_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAoutInuse_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAoutInuse.SetIndex(Me._lblAoutInuse_0, CType(0, Short))
		Me._lblAoutInuse_0.Location = New System.Drawing.Point(226, 120)
		Me._lblAoutInuse_0.Name = "_lblAoutInuse_0"
		Me._lblAoutInuse_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAoutInuse_0.Size = New System.Drawing.Size(73, 17)
		Me._lblAoutInuse_0.TabIndex = 29
		Me._lblAoutInuse_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_lblAoutInuse_1
		'
		Me._lblAoutInuse_1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
		Me._lblAoutInuse_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lblAoutInuse_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAoutInuse_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAoutInuse_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAoutInuse.SetIndex(Me._lblAoutInuse_1, CType(1, Short))
		Me._lblAoutInuse_1.Location = New System.Drawing.Point(314, 120)
		Me._lblAoutInuse_1.Name = "_lblAoutInuse_1"
		Me._lblAoutInuse_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAoutInuse_1.Size = New System.Drawing.Size(73, 17)
		Me._lblAoutInuse_1.TabIndex = 28
		Me._lblAoutInuse_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_lblAoutInuse_2
		'
		Me._lblAoutInuse_2.BackColor = System.Drawing.SystemColors.ActiveCaptionText
		Me._lblAoutInuse_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lblAoutInuse_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAoutInuse_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAoutInuse_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAoutInuse.SetIndex(Me._lblAoutInuse_2, CType(2, Short))
		Me._lblAoutInuse_2.Location = New System.Drawing.Point(402, 120)
		Me._lblAoutInuse_2.Name = "_lblAoutInuse_2"
		Me._lblAoutInuse_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAoutInuse_2.Size = New System.Drawing.Size(73, 17)
		Me._lblAoutInuse_2.TabIndex = 27
		Me._lblAoutInuse_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_lblAoutInuse_3
		'
		Me._lblAoutInuse_3.BackColor = System.Drawing.SystemColors.ActiveCaptionText
		Me._lblAoutInuse_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lblAoutInuse_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAoutInuse_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAoutInuse_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAoutInuse.SetIndex(Me._lblAoutInuse_3, CType(3, Short))
		Me._lblAoutInuse_3.Location = New System.Drawing.Point(490, 120)
		Me._lblAoutInuse_3.Name = "_lblAoutInuse_3"
		Me._lblAoutInuse_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAoutInuse_3.Size = New System.Drawing.Size(73, 17)
		Me._lblAoutInuse_3.TabIndex = 26
		Me._lblAoutInuse_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._lblAoutInuse_3.Visible = False
		'
		'lblChannelInuse
		'
		Me.lblChannelInuse.BackColor = System.Drawing.SystemColors.Control
		Me.lblChannelInuse.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblChannelInuse.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblChannelInuse.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblChannelInuse.Location = New System.Drawing.Point(58, 88)
		Me.lblChannelInuse.Name = "lblChannelInuse"
		Me.lblChannelInuse.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblChannelInuse.Size = New System.Drawing.Size(161, 25)
		Me.lblChannelInuse.TabIndex = 25
		Me.lblChannelInuse.Text = "Pfad oder Eingangsbelegung"
		Me.lblChannelInuse.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_lblSlotLabel_3
		'
		Me._lblSlotLabel_3.BackColor = System.Drawing.SystemColors.Control
		Me._lblSlotLabel_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSlotLabel_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSlotLabel_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSlotLabel.SetIndex(Me._lblSlotLabel_3, CType(3, Short))
		Me._lblSlotLabel_3.Location = New System.Drawing.Point(490, 31)
		Me._lblSlotLabel_3.Name = "_lblSlotLabel_3"
		Me._lblSlotLabel_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSlotLabel_3.Size = New System.Drawing.Size(73, 17)
		Me._lblSlotLabel_3.TabIndex = 22
		Me._lblSlotLabel_3.Text = "Slot 4"
		Me._lblSlotLabel_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._lblSlotLabel_3.Visible = False
		'
		'_lblSlotLabel_2
		'
		Me._lblSlotLabel_2.BackColor = System.Drawing.SystemColors.Control
		Me._lblSlotLabel_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSlotLabel_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSlotLabel_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSlotLabel.SetIndex(Me._lblSlotLabel_2, CType(2, Short))
		Me._lblSlotLabel_2.Location = New System.Drawing.Point(402, 30)
		Me._lblSlotLabel_2.Name = "_lblSlotLabel_2"
		Me._lblSlotLabel_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSlotLabel_2.Size = New System.Drawing.Size(73, 17)
		Me._lblSlotLabel_2.TabIndex = 21
		Me._lblSlotLabel_2.Text = "Slot C"
		Me._lblSlotLabel_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_lblSlotLabel_1
		'
		Me._lblSlotLabel_1.BackColor = System.Drawing.SystemColors.Control
		Me._lblSlotLabel_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSlotLabel_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSlotLabel_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSlotLabel.SetIndex(Me._lblSlotLabel_1, CType(1, Short))
		Me._lblSlotLabel_1.Location = New System.Drawing.Point(314, 30)
		Me._lblSlotLabel_1.Name = "_lblSlotLabel_1"
		Me._lblSlotLabel_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSlotLabel_1.Size = New System.Drawing.Size(73, 17)
		Me._lblSlotLabel_1.TabIndex = 20
		Me._lblSlotLabel_1.Text = "Slot B"
		Me._lblSlotLabel_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_lblSlotLabel_0
		'
		Me._lblSlotLabel_0.BackColor = System.Drawing.SystemColors.Control
		Me._lblSlotLabel_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSlotLabel_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSlotLabel_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSlotLabel.SetIndex(Me._lblSlotLabel_0, CType(0, Short))
		Me._lblSlotLabel_0.Location = New System.Drawing.Point(226, 31)
		Me._lblSlotLabel_0.Name = "_lblSlotLabel_0"
		Me._lblSlotLabel_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSlotLabel_0.Size = New System.Drawing.Size(73, 17)
		Me._lblSlotLabel_0.TabIndex = 19
		Me._lblSlotLabel_0.Text = "Slot A"
		Me._lblSlotLabel_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_lblChannelUse_3
		'
		Me._lblChannelUse_3.BackColor = System.Drawing.SystemColors.ActiveCaptionText
		Me._lblChannelUse_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lblChannelUse_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblChannelUse_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblChannelUse_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblChannelUse.SetIndex(Me._lblChannelUse_3, CType(3, Short))
		Me._lblChannelUse_3.Location = New System.Drawing.Point(490, 88)
		Me._lblChannelUse_3.Name = "_lblChannelUse_3"
		Me._lblChannelUse_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblChannelUse_3.Size = New System.Drawing.Size(73, 17)
		Me._lblChannelUse_3.TabIndex = 18
		Me._lblChannelUse_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._lblChannelUse_3.Visible = False
		'
		'_lblChannelUse_2
		'
		Me._lblChannelUse_2.BackColor = System.Drawing.SystemColors.ActiveCaptionText
		Me._lblChannelUse_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lblChannelUse_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblChannelUse_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblChannelUse_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblChannelUse.SetIndex(Me._lblChannelUse_2, CType(2, Short))
		Me._lblChannelUse_2.Location = New System.Drawing.Point(402, 88)
		Me._lblChannelUse_2.Name = "_lblChannelUse_2"
		Me._lblChannelUse_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblChannelUse_2.Size = New System.Drawing.Size(73, 17)
		Me._lblChannelUse_2.TabIndex = 17
		Me._lblChannelUse_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_lblChannelUse_1
		'
		Me._lblChannelUse_1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
		Me._lblChannelUse_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lblChannelUse_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblChannelUse_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblChannelUse_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblChannelUse.SetIndex(Me._lblChannelUse_1, CType(1, Short))
		Me._lblChannelUse_1.Location = New System.Drawing.Point(314, 88)
		Me._lblChannelUse_1.Name = "_lblChannelUse_1"
		Me._lblChannelUse_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblChannelUse_1.Size = New System.Drawing.Size(73, 17)
		Me._lblChannelUse_1.TabIndex = 16
		Me._lblChannelUse_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_lblChannelUse_0
		'
		Me._lblChannelUse_0.BackColor = System.Drawing.SystemColors.ActiveCaptionText
		Me._lblChannelUse_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lblChannelUse_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblChannelUse_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblChannelUse_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblChannelUse.SetIndex(Me._lblChannelUse_0, CType(0, Short))
		Me._lblChannelUse_0.Location = New System.Drawing.Point(226, 88)
		Me._lblChannelUse_0.Name = "_lblChannelUse_0"
		Me._lblChannelUse_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblChannelUse_0.Size = New System.Drawing.Size(73, 17)
		Me._lblChannelUse_0.TabIndex = 15
		Me._lblChannelUse_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_lblSlots_3
		'
		Me._lblSlots_3.BackColor = System.Drawing.Color.Green
		Me._lblSlots_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lblSlots_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSlots_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSlots_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me._lblSlots_3.Location = New System.Drawing.Point(490, 64)
		Me._lblSlots_3.Name = "_lblSlots_3"
		Me._lblSlots_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSlots_3.Size = New System.Drawing.Size(73, 17)
		Me._lblSlots_3.TabIndex = 14
		Me._lblSlots_3.Text = "frei"
		Me._lblSlots_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._lblSlots_3.Visible = False
		'
		'_lblSlots_2
		'
		Me._lblSlots_2.BackColor = System.Drawing.Color.Green
		Me._lblSlots_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lblSlots_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSlots_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSlots_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me._lblSlots_2.Location = New System.Drawing.Point(402, 64)
		Me._lblSlots_2.Name = "_lblSlots_2"
		Me._lblSlots_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSlots_2.Size = New System.Drawing.Size(73, 17)
		Me._lblSlots_2.TabIndex = 13
		Me._lblSlots_2.Text = "frei"
		Me._lblSlots_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_lblSlots_1
		'
		Me._lblSlots_1.BackColor = System.Drawing.Color.Green
		Me._lblSlots_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lblSlots_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSlots_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSlots_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._lblSlots_1.Location = New System.Drawing.Point(314, 64)
		Me._lblSlots_1.Name = "_lblSlots_1"
		Me._lblSlots_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSlots_1.Size = New System.Drawing.Size(73, 17)
		Me._lblSlots_1.TabIndex = 12
		Me._lblSlots_1.Text = "frei"
		Me._lblSlots_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_lblSlots_0
		'
		Me._lblSlots_0.BackColor = System.Drawing.Color.Green
		Me._lblSlots_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._lblSlots_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSlots_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSlots_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._lblSlots_0.Location = New System.Drawing.Point(226, 64)
		Me._lblSlots_0.Name = "_lblSlots_0"
		Me._lblSlots_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSlots_0.Size = New System.Drawing.Size(73, 17)
		Me._lblSlots_0.TabIndex = 11
		Me._lblSlots_0.Text = "frei"
		Me._lblSlots_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_cmbSlots_2
		'
		Me._cmbSlots_2.BackColor = System.Drawing.SystemColors.Window
		Me._cmbSlots_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmbSlots_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cmbSlots_2.Enabled = False
		Me._cmbSlots_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmbSlots_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me._cmbSlots_2.Items.AddRange(New Object() {"frei", "PFADE", "I/O"})
		Me._cmbSlots_2.Location = New System.Drawing.Point(402, 32)
		Me._cmbSlots_2.Name = "_cmbSlots_2"
		Me._cmbSlots_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmbSlots_2.Size = New System.Drawing.Size(73, 24)
		Me._cmbSlots_2.TabIndex = 9
		Me._cmbSlots_2.Visible = False
		'
		'_cmbSlots_1
		'
		Me._cmbSlots_1.BackColor = System.Drawing.SystemColors.Window
		Me._cmbSlots_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmbSlots_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cmbSlots_1.Enabled = False
		Me._cmbSlots_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmbSlots_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me._cmbSlots_1.Items.AddRange(New Object() {"frei", "PFADE", "I/O"})
		Me._cmbSlots_1.Location = New System.Drawing.Point(314, 32)
		Me._cmbSlots_1.Name = "_cmbSlots_1"
		Me._cmbSlots_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmbSlots_1.Size = New System.Drawing.Size(73, 24)
		Me._cmbSlots_1.TabIndex = 8
		Me._cmbSlots_1.Visible = False
		'
		'_cmbSlots_0
		'
		Me._cmbSlots_0.BackColor = System.Drawing.SystemColors.Window
		Me._cmbSlots_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmbSlots_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cmbSlots_0.Enabled = False
		Me._cmbSlots_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmbSlots_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me._cmbSlots_0.Items.AddRange(New Object() {"frei", "PFADE", "I/O"})
		Me._cmbSlots_0.Location = New System.Drawing.Point(226, 32)
		Me._cmbSlots_0.Name = "_cmbSlots_0"
		Me._cmbSlots_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmbSlots_0.Size = New System.Drawing.Size(73, 24)
		Me._cmbSlots_0.TabIndex = 7
		Me._cmbSlots_0.Visible = False
		'
		'_cmbSlots_3
		'
		Me._cmbSlots_3.BackColor = System.Drawing.SystemColors.Window
		Me._cmbSlots_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmbSlots_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cmbSlots_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmbSlots_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me._cmbSlots_3.Items.AddRange(New Object() {"frei", "PFADE", "I/O"})
		Me._cmbSlots_3.Location = New System.Drawing.Point(490, 32)
		Me._cmbSlots_3.Name = "_cmbSlots_3"
		Me._cmbSlots_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmbSlots_3.Size = New System.Drawing.Size(73, 24)
		Me._cmbSlots_3.TabIndex = 10
		Me._cmbSlots_3.Visible = False
		'
		'fraSections
		'
		Me.fraSections.BackColor = System.Drawing.SystemColors.Control
		Me.fraSections.Controls.Add(Me.upDown1)
		Me.fraSections.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraSections.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSections.Location = New System.Drawing.Point(536, 264)
		Me.fraSections.Name = "fraSections"
		Me.fraSections.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraSections.Size = New System.Drawing.Size(121, 217)
		Me.fraSections.TabIndex = 3
		Me.fraSections.TabStop = False
		Me.fraSections.Text = "S"
		Me.fraSections.Visible = False
		'
		'upDown1
		'
		Me.upDown1.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.upDown1.Location = New System.Drawing.Point(36, 67)
		Me.upDown1.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
		Me.upDown1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
		Me.upDown1.Name = "upDown1"
		Me.upDown1.Size = New System.Drawing.Size(47, 53)
		Me.upDown1.TabIndex = 6
		Me.upDown1.Value = New Decimal(New Integer() {1, 0, 0, 0})
		Me.upDown1.Visible = False
		'
		'barInfo
		'
		Me.barInfo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.barInfo.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me._barInfo_Panel1, Me._barInfo_Panel2, Me._barInfo_Panel3})
		Me.barInfo.Location = New System.Drawing.Point(0, 569)
		Me.barInfo.Name = "barInfo"
		Me.barInfo.Size = New System.Drawing.Size(667, 25)
		Me.barInfo.TabIndex = 0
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
		'_barInfo_Panel3
		'
		Me._barInfo_Panel3.AutoSize = False
		Me._barInfo_Panel3.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
		Me._barInfo_Panel3.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenOuter
		Me._barInfo_Panel3.Margin = New System.Windows.Forms.Padding(0)
		Me._barInfo_Panel3.Name = "_barInfo_Panel3"
		Me._barInfo_Panel3.Size = New System.Drawing.Size(96, 25)
		Me._barInfo_Panel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'lblAoutInuse
		'
		'
		'lblChannelUse
		'
		'
		'lblDoutInuse
		'
		'
		'lblSlotLabel
		'
		'
		'MainMenu1
		'
		Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFileMain, Me.mnuConfigMain, Me.mnuOptionsMain})
		Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
		Me.MainMenu1.Name = "MainMenu1"
		Me.MainMenu1.Size = New System.Drawing.Size(667, 28)
		Me.MainMenu1.TabIndex = 30
		'
		'mnuFileMain
		'
		Me.mnuFileMain.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuParamFileNew, Me.mnuParamFileOpen, Me.mnuParamFileSave, Me.mnuParamFileSaveAs, Me.mnuExit})
		Me.mnuFileMain.Name = "mnuFileMain"
		Me.mnuFileMain.Size = New System.Drawing.Size(57, 24)
		Me.mnuFileMain.Text = "Datei"
		'
		'mnuParamFileNew
		'
		Me.mnuParamFileNew.Name = "mnuParamFileNew"
		Me.mnuParamFileNew.Size = New System.Drawing.Size(297, 24)
		Me.mnuParamFileNew.Text = "Neue Paramterdatei"
		'
		'mnuParamFileOpen
		'
		Me.mnuParamFileOpen.Name = "mnuParamFileOpen"
		Me.mnuParamFileOpen.Size = New System.Drawing.Size(297, 24)
		Me.mnuParamFileOpen.Text = "Parameterdatei öffnen"
		'
		'mnuParamFileSave
		'
		Me.mnuParamFileSave.Name = "mnuParamFileSave"
		Me.mnuParamFileSave.Size = New System.Drawing.Size(297, 24)
		Me.mnuParamFileSave.Text = "Parameterdatei speichern"
		'
		'mnuParamFileSaveAs
		'
		Me.mnuParamFileSaveAs.Name = "mnuParamFileSaveAs"
		Me.mnuParamFileSaveAs.Size = New System.Drawing.Size(297, 24)
		Me.mnuParamFileSaveAs.Text = "Parameterdatei speichern unter ..."
		'
		'mnuExit
		'
		Me.mnuExit.Name = "mnuExit"
		Me.mnuExit.Size = New System.Drawing.Size(297, 24)
		Me.mnuExit.Text = "Beenden"
		'
		'mnuConfigMain
		'
		Me.mnuConfigMain.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuConfigSection})
		Me.mnuConfigMain.Name = "mnuConfigMain"
		Me.mnuConfigMain.Size = New System.Drawing.Size(111, 24)
		Me.mnuConfigMain.Text = "Konfigurieren"
		'
		'mnuConfigSection
		'
		Me.mnuConfigSection.Name = "mnuConfigSection"
		Me.mnuConfigSection.Size = New System.Drawing.Size(143, 24)
		Me.mnuConfigSection.Text = "Sektionen"
		'
		'mnuOptionsMain
		'
		Me.mnuOptionsMain.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuAppSettings, Me.mnuLanguageMain, Me.mnuStatistic})
		Me.mnuOptionsMain.Name = "mnuOptionsMain"
		Me.mnuOptionsMain.Size = New System.Drawing.Size(83, 24)
		Me.mnuOptionsMain.Text = "Optionen"
		'
		'mnuAppSettings
		'
		Me.mnuAppSettings.Name = "mnuAppSettings"
		Me.mnuAppSettings.Size = New System.Drawing.Size(236, 24)
		Me.mnuAppSettings.Text = "Programmeinstellungen"
		'
		'mnuLanguageMain
		'
		Me.mnuLanguageMain.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me._mnuLanguage_0, Me._mnuLanguage_1, Me._mnuLanguage_2})
		Me.mnuLanguageMain.Name = "mnuLanguageMain"
		Me.mnuLanguageMain.Size = New System.Drawing.Size(236, 24)
		Me.mnuLanguageMain.Text = "Sprache"
		'
		'mnuStatistic
		'
		Me.mnuStatistic.Name = "mnuStatistic"
		Me.mnuStatistic.Size = New System.Drawing.Size(236, 24)
		Me.mnuStatistic.Text = "Statistik"
		'
		'_mnuLanguage_0
		'
		Me._mnuLanguage_0.Name = "_mnuLanguage_0"
		Me._mnuLanguage_0.Size = New System.Drawing.Size(149, 6)
		'
		'_mnuLanguage_1
		'
		Me._mnuLanguage_1.Name = "_mnuLanguage_1"
		Me._mnuLanguage_1.Size = New System.Drawing.Size(152, 24)
		Me._mnuLanguage_1.Text = "GERMAN"
		'
		'_mnuLanguage_2
		'
		Me._mnuLanguage_2.Name = "_mnuLanguage_2"
		Me._mnuLanguage_2.Size = New System.Drawing.Size(152, 24)
		Me._mnuLanguage_2.Text = "ENGLISH"
		'
		'Panel1
		'
		Me.Panel1.BackColor = System.Drawing.Color.LightGray
		Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
		Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Panel1.Controls.Add(Me.deltawaveVER2LEANPanel)
		Me.Panel1.Controls.Add(Me.deltawaveVER2Panel)
		Me.Panel1.Controls.Add(Me.Label5)
		Me.Panel1.Controls.Add(Me.Label2)
		Me.Panel1.Controls.Add(Me.Label1)
		Me.Panel1.Location = New System.Drawing.Point(24, 27)
		Me.Panel1.Name = "Panel1"
		Me.Panel1.Size = New System.Drawing.Size(617, 265)
		Me.Panel1.TabIndex = 50
		'
		'deltawaveVER2LEANPanel
		'
		Me.deltawaveVER2LEANPanel.Controls.Add(Me.deltawaveVER2LEANImg)
		Me.deltawaveVER2LEANPanel.Location = New System.Drawing.Point(384, 31)
		Me.deltawaveVER2LEANPanel.Name = "deltawaveVER2LEANPanel"
		Me.deltawaveVER2LEANPanel.Size = New System.Drawing.Size(210, 202)
		Me.deltawaveVER2LEANPanel.TabIndex = 30
		'
		'deltawaveVER2LEANImg
		'
		Me.deltawaveVER2LEANImg.Image = My.Resources.Resources.deltawaveC_F
		Me.deltawaveVER2LEANImg.Location = New System.Drawing.Point(8, 8)
		Me.deltawaveVER2LEANImg.Name = "deltawaveVER2LEANImg"
		Me.deltawaveVER2LEANImg.Size = New System.Drawing.Size(195, 188)
		Me.deltawaveVER2LEANImg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.deltawaveVER2LEANImg.TabIndex = 0
		Me.deltawaveVER2LEANImg.TabStop = False
		'
		'deltawaveVER2Panel
		'
		Me.deltawaveVER2Panel.Controls.Add(Me.deltawaveVER2Img)
		Me.deltawaveVER2Panel.Location = New System.Drawing.Point(35, 31)
		Me.deltawaveVER2Panel.Name = "deltawaveVER2Panel"
		Me.deltawaveVER2Panel.Size = New System.Drawing.Size(210, 202)
		Me.deltawaveVER2Panel.TabIndex = 29
		'
		'deltawaveVER2Img
		'
		Me.deltawaveVER2Img.Image = My.Resources.Resources.Freigestellt_1
		Me.deltawaveVER2Img.Location = New System.Drawing.Point(8, 8)
		Me.deltawaveVER2Img.Name = "deltawaveVER2Img"
		Me.deltawaveVER2Img.Size = New System.Drawing.Size(195, 188)
		Me.deltawaveVER2Img.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.deltawaveVER2Img.TabIndex = 1
		Me.deltawaveVER2Img.TabStop = False
		'
		'Label5
		'
		Me.Label5.BackColor = System.Drawing.Color.LightGray
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.Location = New System.Drawing.Point(32, 3)
		Me.Label5.Name = "Label5"
		Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5.Size = New System.Drawing.Size(545, 25)
		Me.Label5.TabIndex = 28
		Me.Label5.Text = "Please select the hardware type by clicking on the corresponding image"
		Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.Color.LightGray
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Location = New System.Drawing.Point(392, 236)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(180, 25)
		Me.Label2.TabIndex = 27
		Me.Label2.Text = "deltawaveVER2LEAN"
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.Color.LightGray
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Location = New System.Drawing.Point(60, 236)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(148, 25)
		Me.Label1.TabIndex = 26
		Me.Label1.Text = "deltawaveVER2"
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'frmSystemConfig
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(667, 594)
		Me.Controls.Add(Me.Panel1)
		Me.Controls.Add(Me.fraUnit)
		Me.Controls.Add(Me.fraSections)
		Me.Controls.Add(Me.cmdCancel)
		Me.Controls.Add(Me.cmdShowSection)
		Me.Controls.Add(Me.barInfo)
		Me.Controls.Add(Me.MainMenu1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(3, 47)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmSystemConfig"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Systemparameter"
		Me.fraUnit.ResumeLayout(False)
		Me.Panel2.ResumeLayout(False)
		Me.Panel2.PerformLayout()
		CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.fraSections.ResumeLayout(False)
		CType(Me.upDown1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.barInfo.ResumeLayout(False)
		Me.barInfo.PerformLayout()
		CType(Me.lblAoutInuse, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblChannelUse, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblDoutInuse, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblSlotLabel, System.ComponentModel.ISupportInitialize).EndInit()
		Me.MainMenu1.ResumeLayout(False)
		Me.MainMenu1.PerformLayout()
		Me.Panel1.ResumeLayout(False)
		Me.deltawaveVER2LEANPanel.ResumeLayout(False)
		CType(Me.deltawaveVER2LEANImg, System.ComponentModel.ISupportInitialize).EndInit()
		Me.deltawaveVER2Panel.ResumeLayout(False)
		CType(Me.deltawaveVER2Img, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
	Public WithEvents _mnuLanguage_0 As System.Windows.Forms.ToolStripSeparator
	Friend WithEvents _mnuLanguage_1 As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents _mnuLanguage_2 As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents upDown1 As System.Windows.Forms.NumericUpDown
	Friend WithEvents Panel1 As System.Windows.Forms.Panel
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents deltawaveVER2Img As System.Windows.Forms.PictureBox
	Friend WithEvents deltawaveVER2LEANImg As System.Windows.Forms.PictureBox
	Friend WithEvents Panel2 As System.Windows.Forms.Panel
	Friend WithEvents meterTypeComboBox As System.Windows.Forms.ComboBox
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents noOfUltrasonicPath As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label5 As System.Windows.Forms.Label
	Friend WithEvents deltawaveVER2Panel As System.Windows.Forms.Panel
	Friend WithEvents deltawaveVER2LEANPanel As System.Windows.Forms.Panel
	Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
#End Region 
End Class
