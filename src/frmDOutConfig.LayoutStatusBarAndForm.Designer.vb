Partial Class frmDOutConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
		Me._chkDOutINV_15.BackColor = System.Drawing.SystemColors.Control
		Me._chkDOutINV_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDOutINV_15.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDOutINV_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDOutINV.SetIndex(_chkDOutINV_15, CType(15, Short))
		Me._chkDOutINV_15.Location = New System.Drawing.Point(264, 120)
		Me._chkDOutINV_15.Name = "_chkDOutINV_15"
		Me._chkDOutINV_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDOutINV_15.Size = New System.Drawing.Size(17, 17)
		Me._chkDOutINV_15.TabIndex = 170
		Me._chkDOutINV_15.UseVisualStyleBackColor = False
		Me._lblDOutMAXFREQ_15.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutMAXFREQ_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutMAXFREQ_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutMAXFREQ_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutMAXFREQ.SetIndex(_lblDOutMAXFREQ_15, CType(15, Short))
		Me._lblDOutMAXFREQ_15.Location = New System.Drawing.Point(8, 168)
		Me._lblDOutMAXFREQ_15.Name = "_lblDOutMAXFREQ_15"
		Me._lblDOutMAXFREQ_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDOutMAXFREQ_15.Size = New System.Drawing.Size(249, 24)
		Me._lblDOutMAXFREQ_15.TabIndex = 243
		Me._lblDOutMAXFREQ_15.Text = "Max - Frequenz"
		Me._lblDOutMAXFREQ_15.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblDOutMINFREQ_15.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutMINFREQ_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutMINFREQ_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutMINFREQ_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutMINFREQ.SetIndex(_lblDOutMINFREQ_15, CType(15, Short))
		Me._lblDOutMINFREQ_15.Location = New System.Drawing.Point(8, 144)
		Me._lblDOutMINFREQ_15.Name = "_lblDOutMINFREQ_15"
		Me._lblDOutMINFREQ_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDOutMINFREQ_15.Size = New System.Drawing.Size(249, 24)
		Me._lblDOutMINFREQ_15.TabIndex = 242
		Me._lblDOutMINFREQ_15.Text = "Min - Frequenz"
		Me._lblDOutMINFREQ_15.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblDOutTOT_15.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutTOT_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutTOT_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutTOT_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutTOT.SetIndex(_lblDOutTOT_15, CType(15, Short))
		Me._lblDOutTOT_15.Location = New System.Drawing.Point(8, 96)
		Me._lblDOutTOT_15.Name = "_lblDOutTOT_15"
		Me._lblDOutTOT_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDOutTOT_15.Size = New System.Drawing.Size(249, 23)
		Me._lblDOutTOT_15.TabIndex = 179
		Me._lblDOutTOT_15.Text = "Zählwert für Typ 2"
		Me._lblDOutTOT_15.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblDOutType_15.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutType_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutType_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutType_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutType.SetIndex(_lblDOutType_15, CType(15, Short))
		Me._lblDOutType_15.Location = New System.Drawing.Point(8, 24)
		Me._lblDOutType_15.Name = "_lblDOutType_15"
		Me._lblDOutType_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDOutType_15.Size = New System.Drawing.Size(249, 17)
		Me._lblDOutType_15.TabIndex = 178
		Me._lblDOutType_15.Text = "Digitalausgangtyp"
		Me._lblDOutType_15.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblDOutMAX_15.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutMAX_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutMAX_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutMAX_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutMAX.SetIndex(_lblDOutMAX_15, CType(15, Short))
		Me._lblDOutMAX_15.Location = New System.Drawing.Point(8, 72)
		Me._lblDOutMAX_15.Name = "_lblDOutMAX_15"
		Me._lblDOutMAX_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDOutMAX_15.Size = New System.Drawing.Size(249, 24)
		Me._lblDOutMAX_15.TabIndex = 177
		Me._lblDOutMAX_15.Text = "Max - Schaltwert in Typeneinheit"
		Me._lblDOutMAX_15.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblDOutMIN_15.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutMIN_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutMIN_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutMIN_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutMIN.SetIndex(_lblDOutMIN_15, CType(15, Short))
		Me._lblDOutMIN_15.Location = New System.Drawing.Point(8, 48)
		Me._lblDOutMIN_15.Name = "_lblDOutMIN_15"
		Me._lblDOutMIN_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDOutMIN_15.Size = New System.Drawing.Size(249, 24)
		Me._lblDOutMIN_15.TabIndex = 176
		Me._lblDOutMIN_15.Text = "Min - Schaltwert in Typeneinheit"
		Me._lblDOutMIN_15.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._lblDOutINV_15.BackColor = System.Drawing.SystemColors.Control
		Me._lblDOutINV_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDOutINV_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblDOutINV_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOutINV.SetIndex(_lblDOutINV_15, CType(15, Short))
		Me._lblDOutINV_15.Location = New System.Drawing.Point(8, 120)
		Me._lblDOutINV_15.Name = "_lblDOutINV_15"
		Me._lblDOutINV_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDOutINV_15.Size = New System.Drawing.Size(249, 21)
		Me._lblDOutINV_15.TabIndex = 175
		Me._lblDOutINV_15.Text = "Ausgang invertiert"
		Me._lblDOutINV_15.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.barInfo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.barInfo.Items.AddRange(New System.Windows.Forms.ToolStripItem(){Me._barInfo_Panel1, Me._barInfo_Panel2})
		Me.barInfo.Location = New System.Drawing.Point(0, 386)
		Me.barInfo.Name = "barInfo"
		Me.barInfo.Size = New System.Drawing.Size(503, 25)
		Me.barInfo.TabIndex = 0
		Me.barInfo.Text = "´´"
		Me._barInfo_Panel1.AutoSize = False
		Me._barInfo_Panel1.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
					Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
					Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
		Me._barInfo_Panel1.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenOuter
		Me._barInfo_Panel1.Margin = New System.Windows.Forms.Padding(0)
		Me._barInfo_Panel1.Name = "_barInfo_Panel1"
		Me._barInfo_Panel1.Size = New System.Drawing.Size(96, 25)
		Me._barInfo_Panel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._barInfo_Panel2.AutoSize = False
		Me._barInfo_Panel2.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
					Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
					Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
		Me._barInfo_Panel2.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenOuter
		Me._barInfo_Panel2.Margin = New System.Windows.Forms.Padding(0)
		Me._barInfo_Panel2.Name = "_barInfo_Panel2"
		Me._barInfo_Panel2.Size = New System.Drawing.Size(96, 25)
		Me._barInfo_Panel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(503, 411)
		Me.Controls.Add(Me.cmdCancel)
		Me.Controls.Add(Me.cmdOK)
		Me.Controls.Add(Me.tabSwitchDOuts)
		Me.Controls.Add(Me.barInfo)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
		Me.Location = New System.Drawing.Point(3, 25)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmDOutConfig"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Sektion / Digitalausgänge definieren"
		Me.tabSwitchDOuts.ResumeLayout(False)
		Me._tabSwitchDOuts_TabPage0.ResumeLayout(False)
		Me._fraDOutSettings_0.ResumeLayout(False)
		Me._fraDOutSettings_0.PerformLayout()
		Me._tabSwitchDOuts_TabPage1.ResumeLayout(False)
		Me._fraDOutSettings_1.ResumeLayout(False)
		Me._fraDOutSettings_1.PerformLayout()
		Me._tabSwitchDOuts_TabPage2.ResumeLayout(False)
		Me._fraDOutSettings_2.ResumeLayout(False)
		Me._fraDOutSettings_2.PerformLayout()
		Me._tabSwitchDOuts_TabPage3.ResumeLayout(False)
		Me._fraDOutSettings_3.ResumeLayout(False)
		Me._fraDOutSettings_3.PerformLayout()
		Me._tabSwitchDOuts_TabPage4.ResumeLayout(False)
		Me._fraDOutSettings_4.ResumeLayout(False)
		Me._fraDOutSettings_4.PerformLayout()
		Me._tabSwitchDOuts_TabPage5.ResumeLayout(False)
		Me._fraDOutSettings_5.ResumeLayout(False)
		Me._fraDOutSettings_5.PerformLayout()
		Me._tabSwitchDOuts_TabPage6.ResumeLayout(False)
		Me._fraDOutSettings_6.ResumeLayout(False)
		Me._fraDOutSettings_6.PerformLayout()
		Me._tabSwitchDOuts_TabPage7.ResumeLayout(False)
		Me._fraDOutSettings_7.ResumeLayout(False)
		Me._fraDOutSettings_7.PerformLayout()
		Me._tabSwitchDOuts_TabPage8.ResumeLayout(False)
		Me._fraDOutSettings_8.ResumeLayout(False)
		Me._fraDOutSettings_8.PerformLayout()
		Me._tabSwitchDOuts_TabPage9.ResumeLayout(False)
		Me._fraDOutSettings_9.ResumeLayout(False)
		Me._fraDOutSettings_9.PerformLayout()
		Me._tabSwitchDOuts_TabPage10.ResumeLayout(False)
		Me._fraDOutSettings_10.ResumeLayout(False)
		Me._fraDOutSettings_10.PerformLayout()
		Me._tabSwitchDOuts_TabPage11.ResumeLayout(False)
		Me._fraDOutSettings_11.ResumeLayout(False)
		Me._fraDOutSettings_11.PerformLayout()
		Me._tabSwitchDOuts_TabPage12.ResumeLayout(False)
		Me._fraDOutSettings_12.ResumeLayout(False)
		Me._fraDOutSettings_12.PerformLayout()
		Me._tabSwitchDOuts_TabPage13.ResumeLayout(False)
		Me._fraDOutSettings_13.ResumeLayout(False)
		Me._fraDOutSettings_13.PerformLayout()
		Me._tabSwitchDOuts_TabPage14.ResumeLayout(False)
		Me._fraDOutSettings_14.ResumeLayout(False)
		Me._fraDOutSettings_14.PerformLayout()
		Me._tabSwitchDOuts_TabPage15.ResumeLayout(False)
		Me._fraDOutSettings_15.ResumeLayout(False)
		Me._fraDOutSettings_15.PerformLayout()
		Me.barInfo.ResumeLayout(False)
		Me.barInfo.PerformLayout()
		CType(Me.chkDOutINV,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.cmbDOutType,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.fraDOutSettings,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.lblDOutINV,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.lblDOutMAX,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.lblDOutMAXFREQ,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.lblDOutMIN,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.lblDOutMINFREQ,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.lblDOutTOT,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.lblDOutType,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtDOutMAX,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtDOutMAXFREQ,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtDOutMIN,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtDOutMINFREQ,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtDOutTOT,System.ComponentModel.ISupportInitialize).EndInit
		Me.ResumeLayout(False)
		Me.PerformLayout
	End Sub
#End Region 
End Class
