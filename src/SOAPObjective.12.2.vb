Partial Public Class SOAPObjective : Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

#Region "Designer Code"
 <DebuggerStepThrough()> _
Private Sub InitializeComponentPart14()
	'
	'SwCycleButton97
	'
	Me.SwCycleButton97.Name = "SwCycleButton97"
	Me.SwCycleButton97.Size = New System.Drawing.Size(88, 23)
	Me.SwCycleButton97.TabIndex = 340
	Me.SwCycleButton97.Text = "Severity?"
	Me.SwCycleButton97.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
	Me.SwCycleButton97.ZColumnName = "imtlumerec_det"
	Me.SwCycleButton97.ZDatabaseValue = ""
	'
	'SwCycleButton98
	'
	Me.SwCycleButton98.ButtonType = 2
	Me.SwCycleButton98.Location = New System.Drawing.Point(536, 168)
	Me.SwCycleButton98.Name = "SwCycleButton98"
	Me.SwCycleButton98.Size = New System.Drawing.Size(88, 23)
	Me.SwCycleButton98.TabIndex = 339
	Me.SwCycleButton98.Text = "Severity?"
	Me.SwCycleButton98.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
	Me.SwCycleButton98.ZColumnName = "imtlumreg_det"
	Me.SwCycleButton98.ZDatabaseValue = ""
	'
	'SwCycleButton99
	'
	Me.SwCycleButton99.ButtonType = 2
	Me.SwCycleButton99.Location = New System.Drawing.Point(536, 360)
	Me.SwCycleButton99.Name = "SwCycleButton99"
	Me.SwCycleButton99.Size = New System.Drawing.Size(88, 23)
	Me.SwCycleButton99.TabIndex = 346
	Me.SwCycleButton99.Text = "Severity?"
	Me.SwCycleButton99.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
	Me.SwCycleButton99.ZColumnName = "mftlumlon_det"
	Me.SwCycleButton99.ZDatabaseValue = ""
	'
	'SwCycleButton100
	'
	Me.SwCycleButton100.ButtonType = 2
	Me.SwCycleButton100.Location = New System.Drawing.Point(536, 336)
	Me.SwCycleButton100.Name = "SwCycleButton100"
	Me.SwCycleButton100.Size = New System.Drawing.Size(88, 23)
	Me.SwCycleButton100.TabIndex = 345
	Me.SwCycleButton100.Text = "Severity?"
	Me.SwCycleButton100.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
	Me.SwCycleButton100.ZColumnName = "mftlumill_det"
	Me.SwCycleButton100.ZDatabaseValue = ""
	'
	'SwCycleButton101
	'
	Me.SwCycleButton101.ButtonType = 2
	Me.SwCycleButton101.Location = New System.Drawing.Point(536, 312)
	Me.SwCycleButton101.Name = "SwCycleButton101"
	Me.SwCycleButton101.Size = New System.Drawing.Size(88, 23)
	Me.SwCycleButton101.TabIndex = 344
	Me.SwCycleButton101.Text = "Severity?"
	Me.SwCycleButton101.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
	Me.SwCycleButton101.ZColumnName = "mftlumqua_det"
	Me.SwCycleButton101.ZDatabaseValue = ""
	'
	'SwCycleButton102
	'
	Me.SwCycleButton102.ButtonType = 2
	Me.SwCycleButton102.Location = New System.Drawing.Point(536, 288)
	Me.SwCycleButton102.Name = "SwCycleButton102"
	Me.SwCycleButton102.Size = New System.Drawing.Size(88, 23)
	Me.SwCycleButton102.TabIndex = 343
	Me.SwCycleButton102.Text = "Severity?"
	Me.SwCycleButton102.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
	Me.SwCycleButton102.ZColumnName = "mftlumerec_det"
	Me.SwCycleButton102.ZDatabaseValue = ""
	'
	'SwCycleButton18
	'
	Me.SwCycleButton18.ButtonType = 2
	Me.SwCycleButton18.Location = New System.Drawing.Point(480, 208)
	Me.SwCycleButton18.Name = "SwCycleButton18"
	Me.SwCycleButton18.Size = New System.Drawing.Size(88, 23)
	Me.SwCycleButton18.TabIndex = 345
	Me.SwCycleButton18.Text = "Severity?"
	Me.SwCycleButton18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
	Me.SwCycleButton18.ZColumnName = "imtsactuberous_det"
	Me.SwCycleButton18.ZDatabaseValue = ""
	'
	'SwCycleButton20
	'
	Me.SwCycleButton20.ButtonType = 2
	Me.SwCycleButton20.Location = New System.Drawing.Point(480, 184)
	Me.SwCycleButton20.Name = "SwCycleButton20"
	Me.SwCycleButton20.Size = New System.Drawing.Size(88, 23)
	Me.SwCycleButton20.TabIndex = 344
	Me.SwCycleButton20.Text = "Severity?"
	Me.SwCycleButton20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
	Me.SwCycleButton20.ZColumnName = "imtsacper_det"
	Me.SwCycleButton20.ZDatabaseValue = ""
	'
	'SwCycleButton22
	'
	Me.SwCycleButton22.ButtonType = 2
	Me.SwCycleButton22.Location = New System.Drawing.Point(480, 160)
	Me.SwCycleButton22.Name = "SwCycleButton22"
	Me.SwCycleButton22.Size = New System.Drawing.Size(88, 23)
	Me.SwCycleButton22.TabIndex = 343
	Me.SwCycleButton22.Text = "Severity?"
	Me.SwCycleButton22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
	Me.SwCycleButton22.ZColumnName = "imtsacglu_det"
	Me.SwCycleButton22.ZDatabaseValue = ""
	'
	'SwCycleButton16
	'
	Me.SwCycleButton16.ButtonType = 2
	Me.SwCycleButton16.Location = New System.Drawing.Point(480, 312)
	Me.SwCycleButton16.Name = "SwCycleButton16"
	Me.SwCycleButton16.Size = New System.Drawing.Size(88, 23)
	Me.SwCycleButton16.TabIndex = 348
	Me.SwCycleButton16.Text = "Severity?"
	Me.SwCycleButton16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
	Me.SwCycleButton16.ZColumnName = "mftsactuberous_det"
	Me.SwCycleButton16.ZDatabaseValue = ""
	'
	'SwCycleButton103
	'
	Me.SwCycleButton103.ButtonType = 2
	Me.SwCycleButton103.Location = New System.Drawing.Point(480, 288)
	Me.SwCycleButton103.Name = "SwCycleButton103"
	Me.SwCycleButton103.Size = New System.Drawing.Size(88, 23)
	Me.SwCycleButton103.TabIndex = 347
	Me.SwCycleButton103.Text = "Severity?"
	Me.SwCycleButton103.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
	Me.SwCycleButton103.ZColumnName = "mftsacper_det"
	Me.SwCycleButton103.ZDatabaseValue = ""
	'
	'SwCycleButton104
	'
	Me.SwCycleButton104.ButtonType = 2
	Me.SwCycleButton104.Location = New System.Drawing.Point(480, 264)
	Me.SwCycleButton104.Name = "SwCycleButton104"
	Me.SwCycleButton104.Size = New System.Drawing.Size(88, 23)
	Me.SwCycleButton104.TabIndex = 346
	Me.SwCycleButton104.Text = "Severity?"
	Me.SwCycleButton104.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
	Me.SwCycleButton104.ZColumnName = "mftsacglu_det"
	Me.SwCycleButton104.ZDatabaseValue = ""
	'
	'SwCycleButton24
	'
	Me.SwCycleButton24.ButtonType = 2
	Me.SwCycleButton24.Location = New System.Drawing.Point(480, 152)
	Me.SwCycleButton24.Name = "SwCycleButton24"
	Me.SwCycleButton24.Size = New System.Drawing.Size(88, 23)
	Me.SwCycleButton24.TabIndex = 347
	Me.SwCycleButton24.Text = "Severity?"
	Me.SwCycleButton24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
	Me.SwCycleButton24.ZColumnName = "imtpelill_det"
	Me.SwCycleButton24.ZDatabaseValue = ""
	'
	'SwCycleButton26
	'
	Me.SwCycleButton26.ButtonType = 2
	Me.SwCycleButton26.Location = New System.Drawing.Point(480, 120)
	Me.SwCycleButton26.Name = "SwCycleButton26"
	Me.SwCycleButton26.Size = New System.Drawing.Size(88, 23)
	Me.SwCycleButton26.TabIndex = 346
	Me.SwCycleButton26.Text = "Severity?"
	Me.SwCycleButton26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
	Me.SwCycleButton26.ZColumnName = "imtpelglu_det"
	Me.SwCycleButton26.ZDatabaseValue = ""
	'
	'SwCycleButton28
	'
	Me.SwCycleButton28.ButtonType = 2
	Me.SwCycleButton28.Location = New System.Drawing.Point(480, 240)
	Me.SwCycleButton28.Name = "SwCycleButton28"
	Me.SwCycleButton28.Size = New System.Drawing.Size(88, 23)
	Me.SwCycleButton28.TabIndex = 349
	Me.SwCycleButton28.Text = "Severity?"
	Me.SwCycleButton28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
	Me.SwCycleButton28.ZColumnName = "mftpelill_det"
	Me.SwCycleButton28.ZDatabaseValue = ""
	'
	'SwCycleButton30
	'
	Me.SwCycleButton30.ButtonType = 2
	Me.SwCycleButton30.Location = New System.Drawing.Point(480, 208)
	Me.SwCycleButton30.Name = "SwCycleButton30"
	Me.SwCycleButton30.Size = New System.Drawing.Size(88, 23)
	Me.SwCycleButton30.TabIndex = 348
	Me.SwCycleButton30.Text = "Severity?"
	Me.SwCycleButton30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
	Me.SwCycleButton30.ZColumnName = "mftpelglu_det"
	Me.SwCycleButton30.ZDatabaseValue = ""
	'
	'SwCycleButton32
	'
	Me.SwCycleButton32.ButtonType = 2
	Me.SwCycleButton32.Location = New System.Drawing.Point(448, 216)
	Me.SwCycleButton32.Name = "SwCycleButton32"
	Me.SwCycleButton32.Size = New System.Drawing.Size(88, 23)
	Me.SwCycleButton32.TabIndex = 351
	Me.SwCycleButton32.Text = "Severity?"
	Me.SwCycleButton32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
	Me.SwCycleButton32.ZColumnName = "imtelbflxm_det"
	Me.SwCycleButton32.ZDatabaseValue = ""
	'
	'SwCycleButton34
	'
	Me.SwCycleButton34.ButtonType = 2
	Me.SwCycleButton34.Location = New System.Drawing.Point(448, 184)
	Me.SwCycleButton34.Name = "SwCycleButton34"
	Me.SwCycleButton34.Size = New System.Drawing.Size(88, 23)
	Me.SwCycleButton34.TabIndex = 350
	Me.SwCycleButton34.Text = "Severity?"
	Me.SwCycleButton34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
	Me.SwCycleButton34.ZColumnName = "imtelbextm_det"
	Me.SwCycleButton34.ZDatabaseValue = ""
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
	Me.SwPanel69.ResumeLayout(False)
	Me.SwPanel54.ResumeLayout(False)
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
	Me.SwPanel73.ResumeLayout(False)
	Me.SwPanel58.ResumeLayout(False)
	Me.SwPanel59.ResumeLayout(False)
	Me.SwPanel67.ResumeLayout(False)
	Me.SwPanel68.ResumeLayout(False)
	Me.SwPanel70.ResumeLayout(False)
	Me.SwPanel71.ResumeLayout(False)
	Me.SwPanel72.ResumeLayout(False)
	Me.TabPage2.ResumeLayout(False)
	Me.SwPanel74.ResumeLayout(False)
	Me.SwPanel37.ResumeLayout(False)
	Me.Panel20.ResumeLayout(False)
	Me.Panel8.ResumeLayout(False)
	Me.Panel1.ResumeLayout(False)
	Me.Panel2.ResumeLayout(False)
	Me.Panel3.ResumeLayout(False)
	Me.SwPanel19.ResumeLayout(False)
	Me.Panel5.ResumeLayout(False)
	Me.Panel6.ResumeLayout(False)
	Me.Panel7.ResumeLayout(False)
	Me.Panel21.ResumeLayout(False)
	Me.Panel9.ResumeLayout(False)
	Me.TabPage4.ResumeLayout(False)
	Me.SwPanel75.ResumeLayout(False)
	Me.SwPanel39.ResumeLayout(False)
	Me.SwPanel13.ResumeLayout(False)
	Me.SwPanel14.ResumeLayout(False)
	Me.SwPanel15.ResumeLayout(False)
	Me.SwPanel16.ResumeLayout(False)
	Me.SwPanel17.ResumeLayout(False)
	Me.SwPanel18.ResumeLayout(False)
	Me.TabPage5.ResumeLayout(False)
	Me.SwPanel76.ResumeLayout(False)
	Me.SwPanel41.ResumeLayout(False)
	Me.SwPanel29.ResumeLayout(False)
	Me.SwPanel36.ResumeLayout(False)
	Me.TabPage7.ResumeLayout(False)
	Me.SwPanel77.ResumeLayout(False)
	Me.SwPanel42.ResumeLayout(False)
	Me.SwPanel12.ResumeLayout(False)
	Me.SwPanel20.ResumeLayout(False)
	Me.SwPanel21.ResumeLayout(False)
	Me.SwPanel22.ResumeLayout(False)
	Me.SwPanel23.ResumeLayout(False)
	Me.TabPage10.ResumeLayout(False)
	Me.SwPanel81.ResumeLayout(False)
	Me.SwPanel82.ResumeLayout(False)
	Me.SwPanel79.ResumeLayout(False)
	Me.SwPanel80.ResumeLayout(False)
	Me.TabPage11.ResumeLayout(False)
	CType(Me.fgSubluxation, System.ComponentModel.ISupportInitialize).EndInit()
	Me.ResumeLayout(False)

End Sub

#End Region

End Class
