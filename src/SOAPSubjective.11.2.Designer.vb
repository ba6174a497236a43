Option Strict Off
Option Explicit On

Partial Public Class SOAPSubjective
	Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard
	
	<System.Diagnostics.DebuggerStepThrough()>  _
	Private Sub InitializeComponentPart10()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(SOAPSubjective))
		'
		'lblQuality
		'
        Me.lblQuality.Location = New System.Drawing.Point(8, 136)
        Me.lblQuality.Name = "lblQuality"
        Me.lblQuality.TabIndex = 6
        Me.lblQuality.Text = "Quality:"
        Me.lblQuality.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtProvocative
        '
        Me.txtProvocative.Location = New System.Drawing.Point(104, 88)
        Me.txtProvocative.MaxLength = 500
        Me.txtProvocative.Multiline = True
        Me.txtProvocative.Name = "txtProvocative"
        Me.txtProvocative.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtProvocative.Size = New System.Drawing.Size(392, 40)
        Me.txtProvocative.TabIndex = 5
        Me.txtProvocative.Text = ""
        Me.txtProvocative.Z_Val_FieldReference = Nothing
        Me.txtProvocative.Z_Val_MaskEdit = ""
        Me.txtProvocative.Z_Val_RegExPattern = CType(0, Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes)
        Me.txtProvocative.Z_Val_Required = False
        Me.txtProvocative.Z_Val_ShowErrorIcon = False
        Me.txtProvocative.Z_Val_ValidationMode = CType(0, Melralin.Solutions.swWindowControls.swTextBox.ValidationModes)
        Me.txtProvocative.Z_Val_ValidText = Nothing
        Me.txtProvocative.ZColumnName = "provocative"
        Me.txtProvocative.ZControlId = 0
        Me.txtProvocative.ZDataType = Nothing
        Me.txtProvocative.ZIsKey = False
        Me.txtProvocative.ZNotesMiscKey = False
        Me.txtProvocative.ZScreenPartId = 0
        Me.txtProvocative.ZTableName = Nothing
		'
		'txtPalliative
		'
        Me.txtPalliative.Location = New System.Drawing.Point(104, 40)
        Me.txtPalliative.MaxLength = 500
        Me.txtPalliative.Multiline = True
        Me.txtPalliative.Name = "txtPalliative"
        Me.txtPalliative.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtPalliative.Size = New System.Drawing.Size(392, 40)
        Me.txtPalliative.TabIndex = 4
        Me.txtPalliative.Text = ""
        Me.txtPalliative.Z_Val_FieldReference = Nothing
        Me.txtPalliative.Z_Val_MaskEdit = ""
        Me.txtPalliative.Z_Val_RegExPattern = CType(0, Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes)
        Me.txtPalliative.Z_Val_Required = False
        Me.txtPalliative.Z_Val_ShowErrorIcon = False
        Me.txtPalliative.Z_Val_ValidationMode = CType(0, Melralin.Solutions.swWindowControls.swTextBox.ValidationModes)
        Me.txtPalliative.Z_Val_ValidText = Nothing
        Me.txtPalliative.ZColumnName = "palliative"
        Me.txtPalliative.ZControlId = 0
        Me.txtPalliative.ZDataType = Nothing
        Me.txtPalliative.ZIsKey = False
        Me.txtPalliative.ZNotesMiscKey = False
        Me.txtPalliative.ZScreenPartId = 0
        Me.txtPalliative.ZTableName = Nothing
		'
		'lblProvocative
		'
		Me.lblProvocative.BackColor = System.Drawing.Color.Transparent
		Me.lblProvocative.Location = New System.Drawing.Point(8, 88)
		Me.lblProvocative.Name = "lblProvocative"
		Me.lblProvocative.TabIndex = 3
		Me.lblProvocative.Text = "Provocative:"
		Me.lblProvocative.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'lblPallative
		'
		Me.lblPallative.BackColor = System.Drawing.Color.Transparent
		Me.lblPallative.Location = New System.Drawing.Point(8, 40)
		Me.lblPallative.Name = "lblPallative"
		Me.lblPallative.TabIndex = 2
		Me.lblPallative.Text = "Palliative:"
		Me.lblPallative.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'dtpOnset
		'
		Me.dtpOnset.Checked = False
		Me.dtpOnset.CustomFormat = "No Value"
		Me.dtpOnset.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.dtpOnset.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpOnset.Location = New System.Drawing.Point(104, 8)
        Me.dtpOnset.MinDate = New Date(1800, 1, 1, 0, 0, 0, 0)
        Me.dtpOnset.Name = "dtpOnset"
        Me.dtpOnset.ShowCheckBox = True
        Me.dtpOnset.Size = New System.Drawing.Size(392, 24)
        Me.dtpOnset.TabIndex = 1
        Me.dtpOnset.Value = New Date(1800, 1, 1, 0, 0, 0, 0)
        Me.dtpOnset.ZColumnName = ""
        Me.dtpOnset.ZControlId = 0
        Me.dtpOnset.ZIsKey = False
        Me.dtpOnset.ZTableName = Nothing
		'
		'lblOnset
		'
		Me.lblOnset.Location = New System.Drawing.Point(8, 8)
		Me.lblOnset.Name = "lblOnset"
		Me.lblOnset.Size = New System.Drawing.Size(64, 23)
		Me.lblOnset.TabIndex = 0
		Me.lblOnset.Text = "Onset:"
        '
        'tpNewCondition2
        '
        Me.tpNewCondition2.Location = New System.Drawing.Point(4, 27)
        Me.tpNewCondition2.Name = "tpNewCondition2"
        Me.tpNewCondition2.Size = New System.Drawing.Size(848, 521)
        Me.tpNewCondition2.TabIndex = 3
        Me.tpNewCondition2.Text = "New Condition"
		'
		'ImageList1
		'
		Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
		Me.ImageList1.ImageSize = New System.Drawing.Size(26, 26)
		Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
		Me.ImageList1.TransparentColor = System.Drawing.Color.Black

		'
		'SOAPSubjective
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(7, 17)
		Me.ClientSize = New System.Drawing.Size(856, 552)
		Me.Controls.Add(Me.TabControl1)
		Me.Name = "SOAPSubjective"
		Me.Text = "Subjective"
		Me.ZScreenId = 70
		Me.ZTableName = "soap"
		Me.Controls.SetChildIndex(Me.TabControl1, 0)
		CType(Me.myDataset,System.ComponentModel.ISupportInitialize).EndInit
		Me.Panel8.ResumeLayout(false)
		Me.Panel7.ResumeLayout(false)
		Me.Panel6.ResumeLayout(false)
		Me.Panel5.ResumeLayout(false)
		Me.Panel4.ResumeLayout(false)
		Me.Panel3.ResumeLayout(false)
		Me.Panel2.ResumeLayout(false)
		Me.Panel1.ResumeLayout(false)
		Me.Panel15.ResumeLayout(false)
		Me.Panel14.ResumeLayout(false)
		Me.Panel13.ResumeLayout(false)
		Me.Panel12.ResumeLayout(false)
		Me.Panel11.ResumeLayout(false)
		Me.Panel10.ResumeLayout(false)
		Me.Panel9.ResumeLayout(false)
		Me.TabControl1.ResumeLayout(false)
        Me.tpSubjective.ResumeLayout(false)
		Me.SwPanel6.ResumeLayout(false)
		Me.SwPanel7.ResumeLayout(false)
		Me.pnlComments.ResumeLayout(false)
		Me.pnlOptions1.ResumeLayout(false)
		Me.pnlOptions2.ResumeLayout(false)
		Me.SwPanel2.ResumeLayout(false)
		Me.SwPanel1.ResumeLayout(false)
		Me.pnlOverallPain.ResumeLayout(false)
        Me.tpNewSubjective.ResumeLayout(false)
		CType(Me.XpPanelGroup1,System.ComponentModel.ISupportInitialize).EndInit
		Me.XpPanelGroup1.ResumeLayout(false)
		Me.XpComplaint10.ResumeLayout(false)
		CType(Me.ItemLayoutPanel10,System.ComponentModel.ISupportInitialize).EndInit
		Me.ItemLayoutPanel10.ResumeLayout(false)
		Me.pnlP10.ResumeLayout(false)
		Me.pnlF10.ResumeLayout(false)
		Me.XpComplaint9.ResumeLayout(false)
		CType(Me.ItemLayoutPanel9,System.ComponentModel.ISupportInitialize).EndInit
		Me.ItemLayoutPanel9.ResumeLayout(false)
		Me.pnlP9.ResumeLayout(false)
		Me.pnlF9.ResumeLayout(false)
		Me.XpComplaint8.ResumeLayout(false)
		CType(Me.ItemLayoutPanel8,System.ComponentModel.ISupportInitialize).EndInit
		Me.ItemLayoutPanel8.ResumeLayout(false)
		Me.pnlP8.ResumeLayout(false)
		Me.pnlF8.ResumeLayout(false)
		Me.XpComplaint7.ResumeLayout(false)
		CType(Me.ItemLayoutPanel7,System.ComponentModel.ISupportInitialize).EndInit
		Me.ItemLayoutPanel7.ResumeLayout(false)
		Me.pnlP7.ResumeLayout(false)
		Me.pnlF7.ResumeLayout(false)
		Me.XpComplaint6.ResumeLayout(false)
		CType(Me.ItemLayoutPanel6,System.ComponentModel.ISupportInitialize).EndInit
		Me.ItemLayoutPanel6.ResumeLayout(false)
		Me.pnlP6.ResumeLayout(false)
		Me.pnlF6.ResumeLayout(false)
		Me.XpComplaint5.ResumeLayout(false)
		CType(Me.ItemLayoutPanel5,System.ComponentModel.ISupportInitialize).EndInit
		Me.ItemLayoutPanel5.ResumeLayout(false)
		Me.pnlP5.ResumeLayout(false)
		Me.pnlF5.ResumeLayout(false)
		Me.XpComplaint4.ResumeLayout(false)
		CType(Me.ItemLayoutPanel4,System.ComponentModel.ISupportInitialize).EndInit
		Me.ItemLayoutPanel4.ResumeLayout(false)
		Me.pnlP4.ResumeLayout(false)
		Me.pnlF4.ResumeLayout(false)
		Me.XpComplaint3.ResumeLayout(false)
		CType(Me.ItemLayoutPanel3,System.ComponentModel.ISupportInitialize).EndInit
		Me.ItemLayoutPanel3.ResumeLayout(false)
		Me.pnlP3.ResumeLayout(false)
		Me.pnlF3.ResumeLayout(false)
		Me.XpComplaint2.ResumeLayout(false)
		CType(Me.ItemLayoutPanel2,System.ComponentModel.ISupportInitialize).EndInit
		Me.ItemLayoutPanel2.ResumeLayout(false)
		Me.pnlP2.ResumeLayout(false)
		Me.pnlF2.ResumeLayout(false)
		Me.XpComplaint1.ResumeLayout(false)
		CType(Me.ItemLayoutPanel1,System.ComponentModel.ISupportInitialize).EndInit
		Me.ItemLayoutPanel1.ResumeLayout(false)
		Me.pnlP1.ResumeLayout(false)
		Me.pnlF1.ResumeLayout(false)
		Me.SwPanel15.ResumeLayout(false)
		Me.SwPanel16.ResumeLayout(false)
		Me.SwPanel20.ResumeLayout(false)
		Me.SwPanel21.ResumeLayout(false)
        Me.tpNewCondition.ResumeLayout(false)
		Me.SwPanel10.ResumeLayout(false)
		Me.SwPanel9.ResumeLayout(false)
		Me.SwPanel8.ResumeLayout(false)
		Me.SwPanel4.ResumeLayout(false)
		Me.ResumeLayout(false)

	End Sub
End Class
