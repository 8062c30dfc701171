Imports Microsoft.VisualBasic.Compatibility
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPathAdvancedConfig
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
	Public WithEvents txtPathMaxGain As System.Windows.Forms.TextBox
	Public WithEvents chkPathCutOffFilter As System.Windows.Forms.CheckBox
	Public WithEvents txtPathCutOffAfterTrigger As System.Windows.Forms.TextBox
	Public WithEvents txtPathCutOffBeforeTrigger As System.Windows.Forms.TextBox
	Public WithEvents txtPathCutOffTrigger As System.Windows.Forms.TextBox
	Public WithEvents chkPathActivateCutOff As System.Windows.Forms.CheckBox
	Public WithEvents cmbPathADC As System.Windows.Forms.ComboBox
	Public WithEvents cmbPathSAMPLES As System.Windows.Forms.ComboBox
	Public WithEvents txtPathCALFACTOR As System.Windows.Forms.TextBox
	Public WithEvents chkPathAUTOWINDOW As System.Windows.Forms.CheckBox
	Public WithEvents txtPathCQMIN As System.Windows.Forms.TextBox
	Public WithEvents txtPathSIGNAL_MAX As System.Windows.Forms.TextBox
	Public WithEvents chkPathAGC As System.Windows.Forms.CheckBox
	Public WithEvents txtPathFILTER_HIGH As System.Windows.Forms.TextBox
	Public WithEvents txtPathFILTER_LOW As System.Windows.Forms.TextBox
	Public WithEvents txtPathFREQUENCY As System.Windows.Forms.TextBox
	Public WithEvents txtPathSIGNAL As System.Windows.Forms.TextBox
	Public WithEvents txtPathGAIN As System.Windows.Forms.TextBox
	Public WithEvents txtPathDELAY_US As System.Windows.Forms.TextBox
	Public WithEvents txtPathSIGNAL_MIN As System.Windows.Forms.TextBox
	Public WithEvents lblPathMaxGain As System.Windows.Forms.Label
	Public WithEvents lblPathCutOffFilter As System.Windows.Forms.Label
	Public WithEvents lblPathCutOffAfterTrigger As System.Windows.Forms.Label
	Public WithEvents lblPathCutOffBeforeTrigger As System.Windows.Forms.Label
	Public WithEvents lblPathCutOffTrigger As System.Windows.Forms.Label
	Public WithEvents lblPathActivateCutOff As System.Windows.Forms.Label
	Public WithEvents lblPathCALFACTOR As System.Windows.Forms.Label
	Public WithEvents lblPathAUTOWINDOW As System.Windows.Forms.Label
	Public WithEvents lblPathADC As System.Windows.Forms.Label
	Public WithEvents lblPathSAMPLES As System.Windows.Forms.Label
	Public WithEvents lblPathCBMIN As System.Windows.Forms.Label
	Public WithEvents lblPathSIGNAL_MAX As System.Windows.Forms.Label
	Public WithEvents lblPathAGC As System.Windows.Forms.Label
	Public WithEvents lblPathFILTER_HIGH As System.Windows.Forms.Label
	Public WithEvents lblPathFILTER_HIGHUnit As System.Windows.Forms.Label
	Public WithEvents lblPathFILTER_LOW As System.Windows.Forms.Label
	Public WithEvents lblPathFILTER_LOWUnit As System.Windows.Forms.Label
	Public WithEvents lblPathFREQUENCY As System.Windows.Forms.Label
	Public WithEvents lblPathFREQUENCYUnit As System.Windows.Forms.Label
	Public WithEvents lblPathSIGNAL As System.Windows.Forms.Label
	Public WithEvents lblPathGAIN As System.Windows.Forms.Label
	Public WithEvents lblPathDELAY_USUnit As System.Windows.Forms.Label
	Public WithEvents lblPathSIGNAL_MIN As System.Windows.Forms.Label
	Public WithEvents lblPathDELAY_US As System.Windows.Forms.Label
    Public WithEvents fraPathExpertConfig As System.Windows.Forms.GroupBox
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPathAdvancedConfig))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.fraPathExpertConfig = New System.Windows.Forms.GroupBox()
        Me.cmbPathSIGNAL = New System.Windows.Forms.ComboBox()
        Me.txtPathMaxGain = New System.Windows.Forms.TextBox()
        Me.chkPathCutOffFilter = New System.Windows.Forms.CheckBox()
        Me.txtPathCutOffAfterTrigger = New System.Windows.Forms.TextBox()
        Me.txtPathCutOffBeforeTrigger = New System.Windows.Forms.TextBox()
        Me.txtPathCutOffTrigger = New System.Windows.Forms.TextBox()
        Me.chkPathActivateCutOff = New System.Windows.Forms.CheckBox()
        Me.cmbPathADC = New System.Windows.Forms.ComboBox()
        Me.cmbPathSAMPLES = New System.Windows.Forms.ComboBox()
        Me.txtPathCALFACTOR = New System.Windows.Forms.TextBox()
        Me.chkPathAUTOWINDOW = New System.Windows.Forms.CheckBox()
        Me.txtPathCQMIN = New System.Windows.Forms.TextBox()
        Me.txtPathSIGNAL_MAX = New System.Windows.Forms.TextBox()
        Me.chkPathAGC = New System.Windows.Forms.CheckBox()
        Me.txtPathFILTER_HIGH = New System.Windows.Forms.TextBox()
        Me.txtPathFILTER_LOW = New System.Windows.Forms.TextBox()
        Me.txtPathFREQUENCY = New System.Windows.Forms.TextBox()
        Me.txtPathSIGNAL = New System.Windows.Forms.TextBox()
        Me.txtPathGAIN = New System.Windows.Forms.TextBox()
        Me.txtPathDELAY_US = New System.Windows.Forms.TextBox()
        Me.txtPathSIGNAL_MIN = New System.Windows.Forms.TextBox()
        Me.lblPathMaxGain = New System.Windows.Forms.Label()
        Me.lblPathCutOffFilter = New System.Windows.Forms.Label()
        Me.lblPathCutOffAfterTrigger = New System.Windows.Forms.Label()
        Me.lblPathCutOffBeforeTrigger = New System.Windows.Forms.Label()
        Me.lblPathCutOffTrigger = New System.Windows.Forms.Label()
        Me.lblPathActivateCutOff = New System.Windows.Forms.Label()
        Me.lblPathCALFACTOR = New System.Windows.Forms.Label()
        Me.lblPathAUTOWINDOW = New System.Windows.Forms.Label()
        Me.lblPathADC = New System.Windows.Forms.Label()
        Me.lblPathSAMPLES = New System.Windows.Forms.Label()
        Me.lblPathCBMIN = New System.Windows.Forms.Label()
        Me.lblPathSIGNAL_MAX = New System.Windows.Forms.Label()
        Me.lblPathAGC = New System.Windows.Forms.Label()
        Me.lblPathFILTER_HIGH = New System.Windows.Forms.Label()
        Me.lblPathFILTER_HIGHUnit = New System.Windows.Forms.Label()
        Me.lblPathFILTER_LOW = New System.Windows.Forms.Label()
        Me.lblPathFILTER_LOWUnit = New System.Windows.Forms.Label()
        Me.lblPathFREQUENCY = New System.Windows.Forms.Label()
        Me.lblPathFREQUENCYUnit = New System.Windows.Forms.Label()
        Me.lblPathSIGNAL = New System.Windows.Forms.Label()
        Me.lblPathGAIN = New System.Windows.Forms.Label()
        Me.lblPathDELAY_USUnit = New System.Windows.Forms.Label()
        Me.lblPathSIGNAL_MIN = New System.Windows.Forms.Label()
        Me.lblPathDELAY_US = New System.Windows.Forms.Label()
        Me.barInfo = New System.Windows.Forms.StatusStrip()
        Me._barInfo_Panel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me._barInfo_Panel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.copyPathSettings = New System.Windows.Forms.Button()
        Me.fraPathExpertConfig.SuspendLayout()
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
        Me.cmdOK.Location = New System.Drawing.Point(8, 552)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOK.Size = New System.Drawing.Size(110, 71)
        Me.cmdOK.TabIndex = 2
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
        Me.cmdCancel.Location = New System.Drawing.Point(275, 552)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCancel.Size = New System.Drawing.Size(110, 71)
        Me.cmdCancel.TabIndex = 1
        Me.cmdCancel.Text = "Abbrechen"
        Me.cmdCancel.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.cmdCancel, "Änderungen verwerfen und Fenster schließen")
        Me.cmdCancel.UseVisualStyleBackColor = False
        '
        'fraPathExpertConfig
        '
        Me.fraPathExpertConfig.BackColor = System.Drawing.SystemColors.Control
        Me.fraPathExpertConfig.Controls.Add(Me.cmbPathSIGNAL)
        Me.fraPathExpertConfig.Controls.Add(Me.txtPathMaxGain)
        Me.fraPathExpertConfig.Controls.Add(Me.chkPathCutOffFilter)
        Me.fraPathExpertConfig.Controls.Add(Me.txtPathCutOffAfterTrigger)
        Me.fraPathExpertConfig.Controls.Add(Me.txtPathCutOffBeforeTrigger)
        Me.fraPathExpertConfig.Controls.Add(Me.txtPathCutOffTrigger)
        Me.fraPathExpertConfig.Controls.Add(Me.chkPathActivateCutOff)
        Me.fraPathExpertConfig.Controls.Add(Me.cmbPathADC)
        Me.fraPathExpertConfig.Controls.Add(Me.cmbPathSAMPLES)
        Me.fraPathExpertConfig.Controls.Add(Me.txtPathCALFACTOR)
        Me.fraPathExpertConfig.Controls.Add(Me.chkPathAUTOWINDOW)
        Me.fraPathExpertConfig.Controls.Add(Me.txtPathCQMIN)
        Me.fraPathExpertConfig.Controls.Add(Me.txtPathSIGNAL_MAX)
        Me.fraPathExpertConfig.Controls.Add(Me.chkPathAGC)
        Me.fraPathExpertConfig.Controls.Add(Me.txtPathFILTER_HIGH)
        Me.fraPathExpertConfig.Controls.Add(Me.txtPathFILTER_LOW)
        Me.fraPathExpertConfig.Controls.Add(Me.txtPathFREQUENCY)
        Me.fraPathExpertConfig.Controls.Add(Me.txtPathSIGNAL)
        Me.fraPathExpertConfig.Controls.Add(Me.txtPathGAIN)
        Me.fraPathExpertConfig.Controls.Add(Me.txtPathDELAY_US)
        Me.fraPathExpertConfig.Controls.Add(Me.txtPathSIGNAL_MIN)
        Me.fraPathExpertConfig.Controls.Add(Me.lblPathMaxGain)
        Me.fraPathExpertConfig.Controls.Add(Me.lblPathCutOffFilter)
        Me.fraPathExpertConfig.Controls.Add(Me.lblPathCutOffAfterTrigger)
        Me.fraPathExpertConfig.Controls.Add(Me.lblPathCutOffBeforeTrigger)
        Me.fraPathExpertConfig.Controls.Add(Me.lblPathCutOffTrigger)
        Me.fraPathExpertConfig.Controls.Add(Me.lblPathActivateCutOff)
        Me.fraPathExpertConfig.Controls.Add(Me.lblPathCALFACTOR)
        Me.fraPathExpertConfig.Controls.Add(Me.lblPathAUTOWINDOW)
        Me.fraPathExpertConfig.Controls.Add(Me.lblPathADC)
        Me.fraPathExpertConfig.Controls.Add(Me.lblPathSAMPLES)
        Me.fraPathExpertConfig.Controls.Add(Me.lblPathCBMIN)
        Me.fraPathExpertConfig.Controls.Add(Me.lblPathSIGNAL_MAX)
        Me.fraPathExpertConfig.Controls.Add(Me.lblPathAGC)
        Me.fraPathExpertConfig.Controls.Add(Me.lblPathFILTER_HIGH)
        Me.fraPathExpertConfig.Controls.Add(Me.lblPathFILTER_HIGHUnit)
        Me.fraPathExpertConfig.Controls.Add(Me.lblPathFILTER_LOW)
        Me.fraPathExpertConfig.Controls.Add(Me.lblPathFILTER_LOWUnit)
        Me.fraPathExpertConfig.Controls.Add(Me.lblPathFREQUENCY)
        Me.fraPathExpertConfig.Controls.Add(Me.lblPathFREQUENCYUnit)
        Me.fraPathExpertConfig.Controls.Add(Me.lblPathSIGNAL)
        Me.fraPathExpertConfig.Controls.Add(Me.lblPathGAIN)
        Me.fraPathExpertConfig.Controls.Add(Me.lblPathDELAY_USUnit)
        Me.fraPathExpertConfig.Controls.Add(Me.lblPathSIGNAL_MIN)
        Me.fraPathExpertConfig.Controls.Add(Me.lblPathDELAY_US)
        Me.fraPathExpertConfig.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraPathExpertConfig.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraPathExpertConfig.Location = New System.Drawing.Point(8, 0)
        Me.fraPathExpertConfig.Name = "fraPathExpertConfig"
        Me.fraPathExpertConfig.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraPathExpertConfig.Size = New System.Drawing.Size(377, 545)
        Me.fraPathExpertConfig.TabIndex = 3
        Me.fraPathExpertConfig.TabStop = False
        Me.fraPathExpertConfig.Text = "Pfad definieren / Experteneinstellungen"
        '
        'cmbPathSIGNAL
        '
        Me.cmbPathSIGNAL.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPathSIGNAL.FormattingEnabled = True
        Me.cmbPathSIGNAL.Items.AddRange(New Object() {"Burst 9+9", "4 Burst", "Barker 5", "Barker 7", "Barker 8", "Barker 11", "Barker 15"})
        Me.cmbPathSIGNAL.Location = New System.Drawing.Point(184, 72)
        Me.cmbPathSIGNAL.Name = "cmbPathSIGNAL"
        Me.cmbPathSIGNAL.Size = New System.Drawing.Size(113, 24)
        Me.cmbPathSIGNAL.TabIndex = 48
        '
        'txtPathMaxGain
        '
        Me.txtPathMaxGain.AcceptsReturn = True
        Me.txtPathMaxGain.BackColor = System.Drawing.SystemColors.Window
        Me.txtPathMaxGain.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPathMaxGain.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPathMaxGain.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPathMaxGain.Location = New System.Drawing.Point(184, 315)
        Me.txtPathMaxGain.MaxLength = 0
        Me.txtPathMaxGain.Name = "txtPathMaxGain"
        Me.txtPathMaxGain.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPathMaxGain.Size = New System.Drawing.Size(113, 23)
        Me.txtPathMaxGain.TabIndex = 46
        Me.txtPathMaxGain.Text = "200"
        '
        'chkPathCutOffFilter
        '
        Me.chkPathCutOffFilter.BackColor = System.Drawing.SystemColors.Control
        Me.chkPathCutOffFilter.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkPathCutOffFilter.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPathCutOffFilter.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkPathCutOffFilter.Location = New System.Drawing.Point(184, 520)
        Me.chkPathCutOffFilter.Name = "chkPathCutOffFilter"
        Me.chkPathCutOffFilter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkPathCutOffFilter.Size = New System.Drawing.Size(17, 17)
        Me.chkPathCutOffFilter.TabIndex = 44
        Me.chkPathCutOffFilter.UseVisualStyleBackColor = False
        '
        'txtPathCutOffAfterTrigger
        '
        Me.txtPathCutOffAfterTrigger.AcceptsReturn = True
        Me.txtPathCutOffAfterTrigger.BackColor = System.Drawing.SystemColors.Window
        Me.txtPathCutOffAfterTrigger.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPathCutOffAfterTrigger.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPathCutOffAfterTrigger.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPathCutOffAfterTrigger.Location = New System.Drawing.Point(184, 496)
        Me.txtPathCutOffAfterTrigger.MaxLength = 0
        Me.txtPathCutOffAfterTrigger.Name = "txtPathCutOffAfterTrigger"
        Me.txtPathCutOffAfterTrigger.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPathCutOffAfterTrigger.Size = New System.Drawing.Size(113, 23)
        Me.txtPathCutOffAfterTrigger.TabIndex = 42
        Me.txtPathCutOffAfterTrigger.Text = "160"
        '
        'txtPathCutOffBeforeTrigger
        '
        Me.txtPathCutOffBeforeTrigger.AcceptsReturn = True
        Me.txtPathCutOffBeforeTrigger.BackColor = System.Drawing.SystemColors.Window
        Me.txtPathCutOffBeforeTrigger.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPathCutOffBeforeTrigger.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPathCutOffBeforeTrigger.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPathCutOffBeforeTrigger.Location = New System.Drawing.Point(184, 472)
        Me.txtPathCutOffBeforeTrigger.MaxLength = 0
        Me.txtPathCutOffBeforeTrigger.Name = "txtPathCutOffBeforeTrigger"
        Me.txtPathCutOffBeforeTrigger.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPathCutOffBeforeTrigger.Size = New System.Drawing.Size(113, 23)
        Me.txtPathCutOffBeforeTrigger.TabIndex = 40
        Me.txtPathCutOffBeforeTrigger.Text = "50"
        '
        'txtPathCutOffTrigger
        '
        Me.txtPathCutOffTrigger.AcceptsReturn = True
        Me.txtPathCutOffTrigger.BackColor = System.Drawing.SystemColors.Window
        Me.txtPathCutOffTrigger.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPathCutOffTrigger.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPathCutOffTrigger.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPathCutOffTrigger.Location = New System.Drawing.Point(184, 448)
        Me.txtPathCutOffTrigger.MaxLength = 0
        Me.txtPathCutOffTrigger.Name = "txtPathCutOffTrigger"
        Me.txtPathCutOffTrigger.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPathCutOffTrigger.Size = New System.Drawing.Size(113, 23)
        Me.txtPathCutOffTrigger.TabIndex = 38
        Me.txtPathCutOffTrigger.Text = "50"
        '
        'chkPathActivateCutOff
        '
        Me.chkPathActivateCutOff.BackColor = System.Drawing.SystemColors.Control
        Me.chkPathActivateCutOff.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkPathActivateCutOff.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPathActivateCutOff.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkPathActivateCutOff.Location = New System.Drawing.Point(184, 424)
        Me.chkPathActivateCutOff.Name = "chkPathActivateCutOff"
        Me.chkPathActivateCutOff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkPathActivateCutOff.Size = New System.Drawing.Size(17, 17)
        Me.chkPathActivateCutOff.TabIndex = 36
        Me.chkPathActivateCutOff.UseVisualStyleBackColor = False
        '
        'cmbPathADC
        '
        Me.cmbPathADC.BackColor = System.Drawing.SystemColors.Window
        Me.cmbPathADC.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbPathADC.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPathADC.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbPathADC.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbPathADC.Location = New System.Drawing.Point(184, 128)
        Me.cmbPathADC.Name = "cmbPathADC"
        Me.cmbPathADC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbPathADC.Size = New System.Drawing.Size(113, 24)
        Me.cmbPathADC.TabIndex = 35
        '
        'cmbPathSAMPLES
        '
        Me.cmbPathSAMPLES.BackColor = System.Drawing.SystemColors.Window
        Me.cmbPathSAMPLES.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbPathSAMPLES.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPathSAMPLES.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbPathSAMPLES.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbPathSAMPLES.Items.AddRange(New Object() {"1024", "2048", "4096"})
        Me.cmbPathSAMPLES.Location = New System.Drawing.Point(184, 392)
        Me.cmbPathSAMPLES.Name = "cmbPathSAMPLES"
        Me.cmbPathSAMPLES.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbPathSAMPLES.Size = New System.Drawing.Size(113, 24)
        Me.cmbPathSAMPLES.TabIndex = 34
        '
        'txtPathCALFACTOR
        '
        Me.txtPathCALFACTOR.AcceptsReturn = True
        Me.txtPathCALFACTOR.BackColor = System.Drawing.SystemColors.Window
        Me.txtPathCALFACTOR.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPathCALFACTOR.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPathCALFACTOR.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPathCALFACTOR.Location = New System.Drawing.Point(184, 368)
        Me.txtPathCALFACTOR.MaxLength = 0
        Me.txtPathCALFACTOR.Name = "txtPathCALFACTOR"
        Me.txtPathCALFACTOR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPathCALFACTOR.Size = New System.Drawing.Size(113, 23)
        Me.txtPathCALFACTOR.TabIndex = 32
        Me.txtPathCALFACTOR.Text = "1"
        '
        'chkPathAUTOWINDOW
        '
        Me.chkPathAUTOWINDOW.BackColor = System.Drawing.SystemColors.Control
        Me.chkPathAUTOWINDOW.Checked = True
        Me.chkPathAUTOWINDOW.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkPathAUTOWINDOW.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkPathAUTOWINDOW.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPathAUTOWINDOW.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkPathAUTOWINDOW.Location = New System.Drawing.Point(184, 24)
        Me.chkPathAUTOWINDOW.Name = "chkPathAUTOWINDOW"
        Me.chkPathAUTOWINDOW.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkPathAUTOWINDOW.Size = New System.Drawing.Size(17, 17)
        Me.chkPathAUTOWINDOW.TabIndex = 30
        Me.chkPathAUTOWINDOW.UseVisualStyleBackColor = False
        '
        'txtPathCQMIN
        '
        Me.txtPathCQMIN.AcceptsReturn = True
        Me.txtPathCQMIN.BackColor = System.Drawing.SystemColors.Window
        Me.txtPathCQMIN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPathCQMIN.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPathCQMIN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPathCQMIN.Location = New System.Drawing.Point(184, 339)
        Me.txtPathCQMIN.MaxLength = 0
        Me.txtPathCQMIN.Name = "txtPathCQMIN"
        Me.txtPathCQMIN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPathCQMIN.Size = New System.Drawing.Size(113, 23)
        Me.txtPathCQMIN.TabIndex = 26
        Me.txtPathCQMIN.Text = "80"
        '
        'txtPathSIGNAL_MAX
        '
        Me.txtPathSIGNAL_MAX.AcceptsReturn = True
        Me.txtPathSIGNAL_MAX.BackColor = System.Drawing.SystemColors.Window
        Me.txtPathSIGNAL_MAX.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPathSIGNAL_MAX.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPathSIGNAL_MAX.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPathSIGNAL_MAX.Location = New System.Drawing.Point(184, 267)
        Me.txtPathSIGNAL_MAX.MaxLength = 0
        Me.txtPathSIGNAL_MAX.Name = "txtPathSIGNAL_MAX"
        Me.txtPathSIGNAL_MAX.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPathSIGNAL_MAX.Size = New System.Drawing.Size(113, 23)
        Me.txtPathSIGNAL_MAX.TabIndex = 24
        Me.txtPathSIGNAL_MAX.Text = "1800"
        '
        'chkPathAGC
        '
        Me.chkPathAGC.BackColor = System.Drawing.SystemColors.Control
        Me.chkPathAGC.Checked = True
        Me.chkPathAGC.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkPathAGC.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkPathAGC.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPathAGC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkPathAGC.Location = New System.Drawing.Point(184, 211)
        Me.chkPathAGC.Name = "chkPathAGC"
        Me.chkPathAGC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkPathAGC.Size = New System.Drawing.Size(17, 17)
        Me.chkPathAGC.TabIndex = 22
        Me.chkPathAGC.UseVisualStyleBackColor = False
        '
        'txtPathFILTER_HIGH
        '
        Me.txtPathFILTER_HIGH.AcceptsReturn = True
        Me.txtPathFILTER_HIGH.BackColor = System.Drawing.SystemColors.Window
        Me.txtPathFILTER_HIGH.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPathFILTER_HIGH.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPathFILTER_HIGH.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPathFILTER_HIGH.Location = New System.Drawing.Point(184, 184)
        Me.txtPathFILTER_HIGH.MaxLength = 0
        Me.txtPathFILTER_HIGH.Name = "txtPathFILTER_HIGH"
        Me.txtPathFILTER_HIGH.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPathFILTER_HIGH.Size = New System.Drawing.Size(113, 23)
        Me.txtPathFILTER_HIGH.TabIndex = 19
        Me.txtPathFILTER_HIGH.Text = "1200000"
        '
        'txtPathFILTER_LOW
        '
        Me.txtPathFILTER_LOW.AcceptsReturn = True
        Me.txtPathFILTER_LOW.BackColor = System.Drawing.SystemColors.Window
        Me.txtPathFILTER_LOW.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPathFILTER_LOW.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPathFILTER_LOW.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPathFILTER_LOW.Location = New System.Drawing.Point(184, 155)
        Me.txtPathFILTER_LOW.MaxLength = 0
        Me.txtPathFILTER_LOW.Name = "txtPathFILTER_LOW"
        Me.txtPathFILTER_LOW.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPathFILTER_LOW.Size = New System.Drawing.Size(113, 23)
        Me.txtPathFILTER_LOW.TabIndex = 16
        Me.txtPathFILTER_LOW.Text = "20000"
        '
        'txtPathFREQUENCY
        '
        Me.txtPathFREQUENCY.AcceptsReturn = True
        Me.txtPathFREQUENCY.BackColor = System.Drawing.SystemColors.Window
        Me.txtPathFREQUENCY.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPathFREQUENCY.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPathFREQUENCY.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPathFREQUENCY.Location = New System.Drawing.Point(184, 99)
        Me.txtPathFREQUENCY.MaxLength = 0
        Me.txtPathFREQUENCY.Name = "txtPathFREQUENCY"
        Me.txtPathFREQUENCY.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPathFREQUENCY.Size = New System.Drawing.Size(113, 23)
        Me.txtPathFREQUENCY.TabIndex = 13
        Me.txtPathFREQUENCY.Text = "500000"
        '
        'txtPathSIGNAL
        '
        Me.txtPathSIGNAL.AcceptsReturn = True
        Me.txtPathSIGNAL.BackColor = System.Drawing.SystemColors.Window
        Me.txtPathSIGNAL.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPathSIGNAL.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPathSIGNAL.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPathSIGNAL.Location = New System.Drawing.Point(184, 75)
        Me.txtPathSIGNAL.MaxLength = 6
        Me.txtPathSIGNAL.Name = "txtPathSIGNAL"
        Me.txtPathSIGNAL.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPathSIGNAL.Size = New System.Drawing.Size(113, 23)
        Me.txtPathSIGNAL.TabIndex = 11
        Me.txtPathSIGNAL.Text = "322000"
        Me.txtPathSIGNAL.Visible = False
        '
        'txtPathGAIN
        '
        Me.txtPathGAIN.AcceptsReturn = True
        Me.txtPathGAIN.BackColor = System.Drawing.SystemColors.Window
        Me.txtPathGAIN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPathGAIN.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPathGAIN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPathGAIN.Location = New System.Drawing.Point(184, 291)
        Me.txtPathGAIN.MaxLength = 0
        Me.txtPathGAIN.Name = "txtPathGAIN"
        Me.txtPathGAIN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPathGAIN.Size = New System.Drawing.Size(113, 23)
        Me.txtPathGAIN.TabIndex = 9
        Me.txtPathGAIN.Text = "90"
        '
        'txtPathDELAY_US
        '
        Me.txtPathDELAY_US.AcceptsReturn = True
        Me.txtPathDELAY_US.BackColor = System.Drawing.SystemColors.Window
        Me.txtPathDELAY_US.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPathDELAY_US.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPathDELAY_US.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPathDELAY_US.Location = New System.Drawing.Point(184, 43)
        Me.txtPathDELAY_US.MaxLength = 0
        Me.txtPathDELAY_US.Name = "txtPathDELAY_US"
        Me.txtPathDELAY_US.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPathDELAY_US.Size = New System.Drawing.Size(113, 23)
        Me.txtPathDELAY_US.TabIndex = 7
        Me.txtPathDELAY_US.Text = "4"
        '
        'txtPathSIGNAL_MIN
        '
        Me.txtPathSIGNAL_MIN.AcceptsReturn = True
        Me.txtPathSIGNAL_MIN.BackColor = System.Drawing.SystemColors.Window
        Me.txtPathSIGNAL_MIN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPathSIGNAL_MIN.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPathSIGNAL_MIN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPathSIGNAL_MIN.Location = New System.Drawing.Point(184, 243)
        Me.txtPathSIGNAL_MIN.MaxLength = 0
        Me.txtPathSIGNAL_MIN.Name = "txtPathSIGNAL_MIN"
        Me.txtPathSIGNAL_MIN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPathSIGNAL_MIN.Size = New System.Drawing.Size(113, 23)
        Me.txtPathSIGNAL_MIN.TabIndex = 5
        Me.txtPathSIGNAL_MIN.Text = "1600"
        '
        'lblPathMaxGain
        '
        Me.lblPathMaxGain.BackColor = System.Drawing.SystemColors.Control
        Me.lblPathMaxGain.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPathMaxGain.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPathMaxGain.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathMaxGain.Location = New System.Drawing.Point(8, 315)
        Me.lblPathMaxGain.Name = "lblPathMaxGain"
        Me.lblPathMaxGain.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPathMaxGain.Size = New System.Drawing.Size(169, 22)
        Me.lblPathMaxGain.TabIndex = 47
        Me.lblPathMaxGain.Text = "Maximale Verstärkung"
        Me.lblPathMaxGain.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblPathCutOffFilter
        '
        Me.lblPathCutOffFilter.BackColor = System.Drawing.SystemColors.Control
        Me.lblPathCutOffFilter.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPathCutOffFilter.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPathCutOffFilter.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathCutOffFilter.Location = New System.Drawing.Point(8, 520)
        Me.lblPathCutOffFilter.Name = "lblPathCutOffFilter"
        Me.lblPathCutOffFilter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPathCutOffFilter.Size = New System.Drawing.Size(169, 23)
        Me.lblPathCutOffFilter.TabIndex = 45
        Me.lblPathCutOffFilter.Text = "CutOff Filter"
        Me.lblPathCutOffFilter.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblPathCutOffAfterTrigger
        '
        Me.lblPathCutOffAfterTrigger.BackColor = System.Drawing.SystemColors.Control
        Me.lblPathCutOffAfterTrigger.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPathCutOffAfterTrigger.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPathCutOffAfterTrigger.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathCutOffAfterTrigger.Location = New System.Drawing.Point(8, 496)
        Me.lblPathCutOffAfterTrigger.Name = "lblPathCutOffAfterTrigger"
        Me.lblPathCutOffAfterTrigger.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPathCutOffAfterTrigger.Size = New System.Drawing.Size(169, 23)
        Me.lblPathCutOffAfterTrigger.TabIndex = 43
        Me.lblPathCutOffAfterTrigger.Text = "CutOff Samples nachher"
        Me.lblPathCutOffAfterTrigger.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblPathCutOffBeforeTrigger
        '
        Me.lblPathCutOffBeforeTrigger.BackColor = System.Drawing.SystemColors.Control
        Me.lblPathCutOffBeforeTrigger.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPathCutOffBeforeTrigger.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPathCutOffBeforeTrigger.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathCutOffBeforeTrigger.Location = New System.Drawing.Point(8, 472)
        Me.lblPathCutOffBeforeTrigger.Name = "lblPathCutOffBeforeTrigger"
        Me.lblPathCutOffBeforeTrigger.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPathCutOffBeforeTrigger.Size = New System.Drawing.Size(169, 23)
        Me.lblPathCutOffBeforeTrigger.TabIndex = 41
        Me.lblPathCutOffBeforeTrigger.Text = "CutOff Samples vorher"
        Me.lblPathCutOffBeforeTrigger.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblPathCutOffTrigger
        '
        Me.lblPathCutOffTrigger.BackColor = System.Drawing.SystemColors.Control
        Me.lblPathCutOffTrigger.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPathCutOffTrigger.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPathCutOffTrigger.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathCutOffTrigger.Location = New System.Drawing.Point(8, 448)
        Me.lblPathCutOffTrigger.Name = "lblPathCutOffTrigger"
        Me.lblPathCutOffTrigger.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPathCutOffTrigger.Size = New System.Drawing.Size(169, 23)
        Me.lblPathCutOffTrigger.TabIndex = 39
        Me.lblPathCutOffTrigger.Text = "CutOff Auslöseschwelle"
        Me.lblPathCutOffTrigger.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblPathActivateCutOff
        '
        Me.lblPathActivateCutOff.BackColor = System.Drawing.SystemColors.Control
        Me.lblPathActivateCutOff.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPathActivateCutOff.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPathActivateCutOff.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathActivateCutOff.Location = New System.Drawing.Point(8, 424)
        Me.lblPathActivateCutOff.Name = "lblPathActivateCutOff"
        Me.lblPathActivateCutOff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPathActivateCutOff.Size = New System.Drawing.Size(169, 23)
        Me.lblPathActivateCutOff.TabIndex = 37
        Me.lblPathActivateCutOff.Text = "CutOff aktivieren"
        Me.lblPathActivateCutOff.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblPathCALFACTOR
        '
        Me.lblPathCALFACTOR.BackColor = System.Drawing.SystemColors.Control
        Me.lblPathCALFACTOR.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPathCALFACTOR.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPathCALFACTOR.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathCALFACTOR.Location = New System.Drawing.Point(8, 368)
        Me.lblPathCALFACTOR.Name = "lblPathCALFACTOR"
        Me.lblPathCALFACTOR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPathCALFACTOR.Size = New System.Drawing.Size(169, 20)
        Me.lblPathCALFACTOR.TabIndex = 33
        Me.lblPathCALFACTOR.Text = "Calfactor"
        Me.lblPathCALFACTOR.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblPathAUTOWINDOW
        '
        Me.lblPathAUTOWINDOW.BackColor = System.Drawing.SystemColors.Control
        Me.lblPathAUTOWINDOW.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPathAUTOWINDOW.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPathAUTOWINDOW.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathAUTOWINDOW.Location = New System.Drawing.Point(8, 24)
        Me.lblPathAUTOWINDOW.Name = "lblPathAUTOWINDOW"
        Me.lblPathAUTOWINDOW.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPathAUTOWINDOW.Size = New System.Drawing.Size(169, 15)
        Me.lblPathAUTOWINDOW.TabIndex = 31
        Me.lblPathAUTOWINDOW.Text = "Autowindow"
        Me.lblPathAUTOWINDOW.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblPathADC
        '
        Me.lblPathADC.BackColor = System.Drawing.SystemColors.Control
        Me.lblPathADC.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPathADC.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPathADC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathADC.Location = New System.Drawing.Point(8, 131)
        Me.lblPathADC.Name = "lblPathADC"
        Me.lblPathADC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPathADC.Size = New System.Drawing.Size(169, 20)
        Me.lblPathADC.TabIndex = 29
        Me.lblPathADC.Text = "ADC"
        Me.lblPathADC.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblPathSAMPLES
        '
        Me.lblPathSAMPLES.BackColor = System.Drawing.SystemColors.Control
        Me.lblPathSAMPLES.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPathSAMPLES.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPathSAMPLES.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathSAMPLES.Location = New System.Drawing.Point(8, 392)
        Me.lblPathSAMPLES.Name = "lblPathSAMPLES"
        Me.lblPathSAMPLES.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPathSAMPLES.Size = New System.Drawing.Size(169, 23)
        Me.lblPathSAMPLES.TabIndex = 28
        Me.lblPathSAMPLES.Text = "Samplerate"
        Me.lblPathSAMPLES.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblPathCBMIN
        '
        Me.lblPathCBMIN.BackColor = System.Drawing.SystemColors.Control
        Me.lblPathCBMIN.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPathCBMIN.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPathCBMIN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathCBMIN.Location = New System.Drawing.Point(8, 339)
        Me.lblPathCBMIN.Name = "lblPathCBMIN"
        Me.lblPathCBMIN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPathCBMIN.Size = New System.Drawing.Size(169, 20)
        Me.lblPathCBMIN.TabIndex = 27
        Me.lblPathCBMIN.Text = "Korrelationsqualität"
        Me.lblPathCBMIN.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblPathSIGNAL_MAX
        '
        Me.lblPathSIGNAL_MAX.BackColor = System.Drawing.SystemColors.Control
        Me.lblPathSIGNAL_MAX.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPathSIGNAL_MAX.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPathSIGNAL_MAX.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathSIGNAL_MAX.Location = New System.Drawing.Point(8, 267)
        Me.lblPathSIGNAL_MAX.Name = "lblPathSIGNAL_MAX"
        Me.lblPathSIGNAL_MAX.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPathSIGNAL_MAX.Size = New System.Drawing.Size(169, 20)
        Me.lblPathSIGNAL_MAX.TabIndex = 25
        Me.lblPathSIGNAL_MAX.Text = "Signal Max."
        Me.lblPathSIGNAL_MAX.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblPathAGC
        '
        Me.lblPathAGC.BackColor = System.Drawing.SystemColors.Control
        Me.lblPathAGC.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPathAGC.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPathAGC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathAGC.Location = New System.Drawing.Point(8, 211)
        Me.lblPathAGC.Name = "lblPathAGC"
        Me.lblPathAGC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPathAGC.Size = New System.Drawing.Size(169, 31)
        Me.lblPathAGC.TabIndex = 23
        Me.lblPathAGC.Text = "automatische Verstärkung (AGC)"
        Me.lblPathAGC.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblPathFILTER_HIGH
        '
        Me.lblPathFILTER_HIGH.BackColor = System.Drawing.SystemColors.Control
        Me.lblPathFILTER_HIGH.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPathFILTER_HIGH.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPathFILTER_HIGH.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathFILTER_HIGH.Location = New System.Drawing.Point(8, 190)
        Me.lblPathFILTER_HIGH.Name = "lblPathFILTER_HIGH"
        Me.lblPathFILTER_HIGH.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPathFILTER_HIGH.Size = New System.Drawing.Size(169, 20)
        Me.lblPathFILTER_HIGH.TabIndex = 21
        Me.lblPathFILTER_HIGH.Text = "obere Filterfrequenz"
        Me.lblPathFILTER_HIGH.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblPathFILTER_HIGHUnit
        '
        Me.lblPathFILTER_HIGHUnit.BackColor = System.Drawing.SystemColors.Control
        Me.lblPathFILTER_HIGHUnit.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPathFILTER_HIGHUnit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPathFILTER_HIGHUnit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathFILTER_HIGHUnit.Location = New System.Drawing.Point(304, 187)
        Me.lblPathFILTER_HIGHUnit.Name = "lblPathFILTER_HIGHUnit"
        Me.lblPathFILTER_HIGHUnit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPathFILTER_HIGHUnit.Size = New System.Drawing.Size(49, 24)
        Me.lblPathFILTER_HIGHUnit.TabIndex = 20
        Me.lblPathFILTER_HIGHUnit.Text = "Hz"
        '
        'lblPathFILTER_LOW
        '
        Me.lblPathFILTER_LOW.BackColor = System.Drawing.SystemColors.Control
        Me.lblPathFILTER_LOW.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPathFILTER_LOW.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPathFILTER_LOW.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathFILTER_LOW.Location = New System.Drawing.Point(8, 158)
        Me.lblPathFILTER_LOW.Name = "lblPathFILTER_LOW"
        Me.lblPathFILTER_LOW.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPathFILTER_LOW.Size = New System.Drawing.Size(169, 20)
        Me.lblPathFILTER_LOW.TabIndex = 18
        Me.lblPathFILTER_LOW.Text = "untere Filterfrequenz"
        Me.lblPathFILTER_LOW.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblPathFILTER_LOWUnit
        '
        Me.lblPathFILTER_LOWUnit.BackColor = System.Drawing.SystemColors.Control
        Me.lblPathFILTER_LOWUnit.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPathFILTER_LOWUnit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPathFILTER_LOWUnit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathFILTER_LOWUnit.Location = New System.Drawing.Point(304, 155)
        Me.lblPathFILTER_LOWUnit.Name = "lblPathFILTER_LOWUnit"
        Me.lblPathFILTER_LOWUnit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPathFILTER_LOWUnit.Size = New System.Drawing.Size(49, 24)
        Me.lblPathFILTER_LOWUnit.TabIndex = 17
        Me.lblPathFILTER_LOWUnit.Text = "Hz"
        '
        'lblPathFREQUENCY
        '
        Me.lblPathFREQUENCY.BackColor = System.Drawing.SystemColors.Control
        Me.lblPathFREQUENCY.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPathFREQUENCY.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPathFREQUENCY.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathFREQUENCY.Location = New System.Drawing.Point(8, 96)
        Me.lblPathFREQUENCY.Name = "lblPathFREQUENCY"
        Me.lblPathFREQUENCY.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPathFREQUENCY.Size = New System.Drawing.Size(169, 20)
        Me.lblPathFREQUENCY.TabIndex = 15
        Me.lblPathFREQUENCY.Text = "Sendefrequenz"
        Me.lblPathFREQUENCY.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblPathFREQUENCYUnit
        '
        Me.lblPathFREQUENCYUnit.BackColor = System.Drawing.SystemColors.Control
        Me.lblPathFREQUENCYUnit.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPathFREQUENCYUnit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPathFREQUENCYUnit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathFREQUENCYUnit.Location = New System.Drawing.Point(304, 99)
        Me.lblPathFREQUENCYUnit.Name = "lblPathFREQUENCYUnit"
        Me.lblPathFREQUENCYUnit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPathFREQUENCYUnit.Size = New System.Drawing.Size(49, 24)
        Me.lblPathFREQUENCYUnit.TabIndex = 14
        Me.lblPathFREQUENCYUnit.Text = "Hz"
        '
        'lblPathSIGNAL
        '
        Me.lblPathSIGNAL.BackColor = System.Drawing.SystemColors.Control
        Me.lblPathSIGNAL.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPathSIGNAL.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPathSIGNAL.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathSIGNAL.Location = New System.Drawing.Point(8, 78)
        Me.lblPathSIGNAL.Name = "lblPathSIGNAL"
        Me.lblPathSIGNAL.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPathSIGNAL.Size = New System.Drawing.Size(169, 20)
        Me.lblPathSIGNAL.TabIndex = 12
        Me.lblPathSIGNAL.Text = "Signalsequenz"
        Me.lblPathSIGNAL.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblPathGAIN
        '
        Me.lblPathGAIN.BackColor = System.Drawing.SystemColors.Control
        Me.lblPathGAIN.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPathGAIN.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPathGAIN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathGAIN.Location = New System.Drawing.Point(8, 291)
        Me.lblPathGAIN.Name = "lblPathGAIN"
        Me.lblPathGAIN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPathGAIN.Size = New System.Drawing.Size(169, 22)
        Me.lblPathGAIN.TabIndex = 10
        Me.lblPathGAIN.Text = "Verstärkung (Gain)"
        Me.lblPathGAIN.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblPathDELAY_USUnit
        '
        Me.lblPathDELAY_USUnit.BackColor = System.Drawing.SystemColors.Control
        Me.lblPathDELAY_USUnit.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPathDELAY_USUnit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPathDELAY_USUnit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathDELAY_USUnit.Location = New System.Drawing.Point(304, 43)
        Me.lblPathDELAY_USUnit.Name = "lblPathDELAY_USUnit"
        Me.lblPathDELAY_USUnit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPathDELAY_USUnit.Size = New System.Drawing.Size(49, 24)
        Me.lblPathDELAY_USUnit.TabIndex = 8
        Me.lblPathDELAY_USUnit.Text = "µsek"
        '
        'lblPathSIGNAL_MIN
        '
        Me.lblPathSIGNAL_MIN.BackColor = System.Drawing.SystemColors.Control
        Me.lblPathSIGNAL_MIN.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPathSIGNAL_MIN.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPathSIGNAL_MIN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathSIGNAL_MIN.Location = New System.Drawing.Point(8, 240)
        Me.lblPathSIGNAL_MIN.Name = "lblPathSIGNAL_MIN"
        Me.lblPathSIGNAL_MIN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPathSIGNAL_MIN.Size = New System.Drawing.Size(169, 21)
        Me.lblPathSIGNAL_MIN.TabIndex = 6
        Me.lblPathSIGNAL_MIN.Text = "Signal Min."
        Me.lblPathSIGNAL_MIN.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblPathDELAY_US
        '
        Me.lblPathDELAY_US.BackColor = System.Drawing.SystemColors.Control
        Me.lblPathDELAY_US.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPathDELAY_US.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPathDELAY_US.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPathDELAY_US.Location = New System.Drawing.Point(8, 46)
        Me.lblPathDELAY_US.Name = "lblPathDELAY_US"
        Me.lblPathDELAY_US.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPathDELAY_US.Size = New System.Drawing.Size(169, 20)
        Me.lblPathDELAY_US.TabIndex = 4
        Me.lblPathDELAY_US.Text = "Sensordelay"
        Me.lblPathDELAY_US.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'barInfo
        '
        Me.barInfo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.barInfo.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me._barInfo_Panel1, Me._barInfo_Panel2})
        Me.barInfo.Location = New System.Drawing.Point(0, 630)
        Me.barInfo.Name = "barInfo"
        Me.barInfo.Size = New System.Drawing.Size(394, 25)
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
        Me._barInfo_Panel2.BorderSides = CType(((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.None), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me._barInfo_Panel2.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenOuter
        Me._barInfo_Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me._barInfo_Panel2.Name = "_barInfo_Panel2"
        Me._barInfo_Panel2.Size = New System.Drawing.Size(96, 25)
        Me._barInfo_Panel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'copyPathSettings
        '
        Me.copyPathSettings.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.copyPathSettings.Location = New System.Drawing.Point(124, 552)
        Me.copyPathSettings.Name = "copyPathSettings"
        Me.copyPathSettings.Size = New System.Drawing.Size(145, 71)
        Me.copyPathSettings.TabIndex = 22
        Me.copyPathSettings.Text = "Copy settings to all other paths"
        Me.copyPathSettings.UseVisualStyleBackColor = False
        '
        'frmPathAdvancedConfig
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(394, 655)
        Me.Controls.Add(Me.copyPathSettings)
        Me.Controls.Add(Me.fraPathExpertConfig)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.barInfo)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Location = New System.Drawing.Point(3, 25)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPathAdvancedConfig"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sektion / Pfade definieren / Experteneinstellungen"
        Me.fraPathExpertConfig.ResumeLayout(False)
        Me.fraPathExpertConfig.PerformLayout()
        Me.barInfo.ResumeLayout(False)
        Me.barInfo.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmbPathSIGNAL As System.Windows.Forms.ComboBox
    Public WithEvents copyPathSettings As System.Windows.Forms.Button
#End Region
End Class
