Imports Melralin.Solutions.swWindowControls
Imports C1.Win.C1FlexGrid
Imports Melralin.Solutions.swGlobals
Imports System.ComponentModel
Imports Melralin.Solutions.swfrmWfStandard
Imports Leszynski.Windows.inkToolbarDPE

Partial Public Class SOAPObjective
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

    'NOTE: The following procedure is required by the Windows Form Designer
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart22()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SOAPObjective))
        CType(Me.SwLabel124, System.Windows.Forms.Label).TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel124.ZControlId = 0
        Me.TabPage11.Controls.Add(Me.SwTextBox11)
        Me.TabPage11.Controls.Add(Me.SwLabel136)
        Me.TabPage11.Controls.Add(Me.fgSubluxation)
        Me.TabPage11.Location = New System.Drawing.Point(4, 27)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Size = New System.Drawing.Size(856, 513)
        Me.TabPage11.TabIndex = 11
        Me.TabPage11.Text = "Subluxation"
        CType(Me.SwTextBox11, System.Windows.Forms.TextBox).BackColor = System.Drawing.Color.PapayaWhip
        Me.SwTextBox11.EnableSpellChecking = False
        Me.SwTextBox11.Location = New System.Drawing.Point(88, 448)
        CType(Me.SwTextBox11, System.Windows.Forms.TextBox).MaxLength = 1000
        CType(Me.SwTextBox11, System.Windows.Forms.TextBox).Multiline = True
        Me.SwTextBox11.Name = "SwTextBox11"
        CType(Me.SwTextBox11, System.Windows.Forms.TextBox).ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SwTextBox11.Size = New System.Drawing.Size(416, 56)
        Me.SwTextBox11.TabIndex = 30
        Me.SwTextBox11.Z_Val_FieldReference = Nothing
        Me.SwTextBox11.Z_Val_MaskEdit = ""
        Me.SwTextBox11.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox11.Z_Val_Required = False
        Me.SwTextBox11.Z_Val_ShowErrorIcon = False
        Me.SwTextBox11.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox11.Z_Val_ValidText = Nothing
        Me.SwTextBox11.ZColumnName = "sublux_notes"
        Me.SwTextBox11.ZControlId = 0
        Me.SwTextBox11.ZDataType = Nothing
        Me.SwTextBox11.ZIsKey = False
        Me.SwTextBox11.ZNotesMiscKey = False
        Me.SwTextBox11.ZScreenPartId = 55
        Me.SwTextBox11.ZTableName = Nothing
        Me.SwLabel136.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel136.Location = New System.Drawing.Point(8, 448)
        Me.SwLabel136.Name = "SwLabel136"
        Me.SwLabel136.Size = New System.Drawing.Size(56, 23)
        Me.SwLabel136.TabIndex = 29
        CType(Me.SwLabel136, System.Windows.Forms.Label).Text = "Notes:"
        CType(Me.SwLabel136, System.Windows.Forms.Label).TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel136.ZControlId = 0
        Me.fgSubluxation.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.fgSubluxation.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.fgSubluxation.ColumnInfo = resources.GetString("fgSubluxation.ColumnInfo")
        Me.fgSubluxation.ExtendLastCol = True
        Me.fgSubluxation.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fgSubluxation.Location = New System.Drawing.Point(8, 9)
        Me.fgSubluxation.Name = "fgSubluxation"
        Me.fgSubluxation.Rows.Count = 1
        Me.fgSubluxation.Rows.DefaultSize = 25
        Me.fgSubluxation.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.fgSubluxation.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.ListBox
        Me.fgSubluxation.Size = New System.Drawing.Size(496, 432)
        Me.fgSubluxation.StyleInfo = resources.GetString("fgSubluxation.StyleInfo")
        Me.fgSubluxation.TabIndex = 4
        Me.TabPage16.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage16.Controls.Add(Me.SwLabel195)
        Me.TabPage16.Controls.Add(Me.txtFixationNotes)
        Me.TabPage16.Controls.Add(Me.fgFixation)
        Me.TabPage16.Location = New System.Drawing.Point(4, 27)
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage16.Size = New System.Drawing.Size(856, 513)
        Me.TabPage16.TabIndex = 12
        Me.TabPage16.Text = "Fixation"
        Me.SwLabel195.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel195.Location = New System.Drawing.Point(8, 448)
        Me.SwLabel195.Name = "SwLabel195"
        Me.SwLabel195.Size = New System.Drawing.Size(56, 23)
        Me.SwLabel195.TabIndex = 33
        CType(Me.SwLabel195, System.Windows.Forms.Label).Text = "Notes:"
        CType(Me.SwLabel195, System.Windows.Forms.Label).TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel195.ZControlId = 0
        CType(Me.txtFixationNotes, System.Windows.Forms.TextBox).BackColor = System.Drawing.Color.PapayaWhip
        Me.txtFixationNotes.EnableSpellChecking = False
        Me.txtFixationNotes.Location = New System.Drawing.Point(88, 448)
        CType(Me.txtFixationNotes, System.Windows.Forms.TextBox).MaxLength = 1000
        CType(Me.txtFixationNotes, System.Windows.Forms.TextBox).Multiline = True
        Me.txtFixationNotes.Name = "txtFixationNotes"
        CType(Me.txtFixationNotes, System.Windows.Forms.TextBox).ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtFixationNotes.Size = New System.Drawing.Size(416, 56)
        Me.txtFixationNotes.TabIndex = 32
        Me.txtFixationNotes.Z_Val_FieldReference = Nothing
        Me.txtFixationNotes.Z_Val_MaskEdit = ""
        Me.txtFixationNotes.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtFixationNotes.Z_Val_Required = False
        Me.txtFixationNotes.Z_Val_ShowErrorIcon = False
        Me.txtFixationNotes.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtFixationNotes.Z_Val_ValidText = Nothing
        Me.txtFixationNotes.ZColumnName = "fixation_notes"
        Me.txtFixationNotes.ZControlId = 0
        Me.txtFixationNotes.ZDataType = Nothing
        Me.txtFixationNotes.ZIsKey = False
        Me.txtFixationNotes.ZNotesMiscKey = False
        Me.txtFixationNotes.ZScreenPartId = 55
        Me.txtFixationNotes.ZTableName = Nothing
        Me.fgFixation.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.fgFixation.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.fgFixation.ColumnInfo = resources.GetString("fgFixation.ColumnInfo")
        Me.fgFixation.ExtendLastCol = True
        Me.fgFixation.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fgFixation.Location = New System.Drawing.Point(8, 9)
        Me.fgFixation.Name = "fgFixation"
        Me.fgFixation.Rows.Count = 1
        Me.fgFixation.Rows.DefaultSize = 25
        Me.fgFixation.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.fgFixation.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.ListBox
        Me.fgFixation.Size = New System.Drawing.Size(496, 432)
        Me.fgFixation.StyleInfo = resources.GetString("fgFixation.StyleInfo")
        Me.fgFixation.TabIndex = 31
        '
        'SOAPObjective
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 17)
        Me.ClientSize = New System.Drawing.Size(864, 544)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "SOAPObjective"
        Me.Text = "Objective"
        Me.ZScreenId = 71
        Me.ZTableName = "soap"
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.SwPanel83.ResumeLayout(False)
        Me.SwPanel78.ResumeLayout(False)
        Me.SwPanel2.ResumeLayout(False)
        Me.SwPanel43.ResumeLayout(False)
        Me.SwPanel11.ResumeLayout(False)
        Me.SwPanel10.ResumeLayout(False)
        Me.SwPanel9.ResumeLayout(False)
        Me.SwPanel6.ResumeLayout(False)
        Me.SwPanel7.ResumeLayout(False)
        Me.SwPanel8.ResumeLayout(False)
        Me.SwPanel3.ResumeLayout(False)
        Me.SwPanel4.ResumeLayout(False)
        Me.SwPanel5.ResumeLayout(False)
        Me.SwPanel1.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.SwPanel85.ResumeLayout(False)
        Me.SwPanel84.ResumeLayout(False)
        Me.SwPanel66.ResumeLayout(False)
        Me.SwPanel48.ResumeLayout(False)
        Me.SwPanel49.ResumeLayout(False)
        Me.SwPanel50.ResumeLayout(False)
        Me.SwPanel51.ResumeLayout(False)
        Me.SwPanel47.ResumeLayout(False)
        Me.SwPanel38.ResumeLayout(False)
        Me.SwPanel24.ResumeLayout(False)
        Me.SwPanel25.ResumeLayout(False)
        Me.SwPanel26.ResumeLayout(False)
        Me.SwPanel32.ResumeLayout(False)
        Me.SwPanel35.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.SwPanel87.ResumeLayout(False)
        Me.SwPanel86.ResumeLayout(False)
        Me.SwPanel57.ResumeLayout(False)
        Me.SwPanel46.ResumeLayout(False)
        Me.SwPanel45.ResumeLayout(False)
        Me.SwPanel44.ResumeLayout(False)
        Me.SwPanel40.ResumeLayout(False)
        Me.SwPanel27.ResumeLayout(False)
        Me.SwPanel28.ResumeLayout(False)
        Me.SwPanel30.ResumeLayout(False)
        Me.SwPanel31.ResumeLayout(False)
        Me.SwPanel33.ResumeLayout(False)
        Me.SwPanel34.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.SwPanel54.ResumeLayout(False)
        Me.SwPanel69.ResumeLayout(False)
        Me.SwPanel55.ResumeLayout(False)
        Me.SwPanel56.ResumeLayout(False)
        Me.SwPanel65.ResumeLayout(False)
        Me.SwPanel52.ResumeLayout(False)
        Me.SwPanel53.ResumeLayout(False)
        Me.SwPanel60.ResumeLayout(False)
        Me.SwPanel61.ResumeLayout(False)
        Me.SwPanel62.ResumeLayout(False)
        Me.SwPanel63.ResumeLayout(False)
        Me.SwPanel64.ResumeLayout(False)
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        Me.SwPanel73.ResumeLayout(False)
        Me.SwPanel58.ResumeLayout(False)
        Me.SwPanel59.ResumeLayout(False)
        Me.SwPanel67.ResumeLayout(False)
        Me.SwPanel68.ResumeLayout(False)
        Me.SwPanel70.ResumeLayout(False)
        Me.SwPanel71.ResumeLayout(False)
        Me.SwPanel72.ResumeLayout(False)
        Me.TabPage15.ResumeLayout(False)
        Me.TabPage15.PerformLayout()
        Me.SwPanel129.ResumeLayout(False)
        Me.SwPanel128.ResumeLayout(False)
        Me.SwPanel127.ResumeLayout(False)
        Me.SwPanel116.ResumeLayout(False)
        Me.SwPanel115.ResumeLayout(False)
        Me.SwPanel117.ResumeLayout(False)
        Me.SwPanel118.ResumeLayout(False)
        Me.SwPanel119.ResumeLayout(False)
        Me.SwPanel120.ResumeLayout(False)
        Me.SwPanel121.ResumeLayout(False)
        Me.SwPanel122.ResumeLayout(False)
        Me.SwPanel123.ResumeLayout(False)
        Me.SwPanel124.ResumeLayout(False)
        Me.SwPanel125.ResumeLayout(False)
        Me.SwPanel126.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage12.ResumeLayout(False)
        Me.TabPage12.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel21.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.SwPanel74.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.SwPanel19.ResumeLayout(False)
        Me.SwPanel37.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel20.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.TabPage13.ResumeLayout(False)
        Me.SwPanel95.ResumeLayout(False)
        Me.SwPanel96.ResumeLayout(False)
        Me.SwPanel98.ResumeLayout(False)
        Me.SwPanel99.ResumeLayout(False)
        Me.SwPanel100.ResumeLayout(False)
        Me.SwPanel101.ResumeLayout(False)
        Me.SwPanel102.ResumeLayout(False)
        Me.SwPanel103.ResumeLayout(False)
        Me.SwPanel104.ResumeLayout(False)
        Me.SwPanel105.ResumeLayout(False)
        Me.TabPage14.ResumeLayout(False)
        Me.SwPanel97.ResumeLayout(False)
        Me.SwPanel106.ResumeLayout(False)
        Me.SwPanel107.ResumeLayout(False)
        Me.SwPanel108.ResumeLayout(False)
        Me.SwPanel109.ResumeLayout(False)
        Me.SwPanel110.ResumeLayout(False)
        Me.SwPanel111.ResumeLayout(False)
        Me.SwPanel112.ResumeLayout(False)
        Me.SwPanel113.ResumeLayout(False)
        Me.SwPanel114.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.SwPanel93.ResumeLayout(False)
        Me.SwPanel94.ResumeLayout(False)
        Me.SwPanel75.ResumeLayout(False)
        Me.SwPanel39.ResumeLayout(False)
        Me.SwPanel13.ResumeLayout(False)
        Me.SwPanel14.ResumeLayout(False)
        Me.SwPanel15.ResumeLayout(False)
        Me.SwPanel16.ResumeLayout(False)
        Me.SwPanel17.ResumeLayout(False)
        Me.SwPanel18.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.SwPanel92.ResumeLayout(False)
        Me.SwPanel91.ResumeLayout(False)
        Me.SwPanel90.ResumeLayout(False)
        Me.SwPanel89.ResumeLayout(False)
        Me.SwPanel88.ResumeLayout(False)
        Me.SwPanel76.ResumeLayout(False)
        Me.SwPanel41.ResumeLayout(False)
        Me.SwPanel29.ResumeLayout(False)
        Me.SwPanel36.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.SwPanel77.ResumeLayout(False)
        Me.SwPanel42.ResumeLayout(False)
        Me.SwPanel12.ResumeLayout(False)
        Me.SwPanel20.ResumeLayout(False)
        Me.SwPanel21.ResumeLayout(False)
        Me.SwPanel22.ResumeLayout(False)
        Me.SwPanel23.ResumeLayout(False)
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage10.PerformLayout()
        Me.SwPanel81.ResumeLayout(False)
        Me.SwPanel82.ResumeLayout(False)
        Me.SwPanel79.ResumeLayout(False)
        Me.SwPanel80.ResumeLayout(False)
        Me.TabPage11.ResumeLayout(False)
        Me.TabPage11.PerformLayout()
        CType(Me.fgSubluxation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage16.ResumeLayout(False)
        Me.TabPage16.PerformLayout()
        CType(Me.fgFixation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
