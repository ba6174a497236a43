Partial Public Class SOAPObjective
	Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

#Region " Windows Form Designer generated code "

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart20()
		'
		'SwCheckBox121
		'
		Me.SwCheckBox121.Name = "SwCheckBox121"
		Me.SwCheckBox121.Size = New System.Drawing.Size(112, 24)
		Me.SwCheckBox121.TabIndex = 361
		Me.SwCheckBox121.Text = "WNL Right"
		Me.SwCheckBox121.UseVisualStyleBackColor = False
		Me.SwCheckBox121.ZCheckedColor = 0
		Me.SwCheckBox121.ZColumnName = "tenknewnl_r"
		Me.SwCheckBox121.ZControlId = 0
		Me.SwCheckBox121.ZDatabaseValue = Nothing
		Me.SwCheckBox121.ZIsKey = False
		Me.SwCheckBox121.ZSaveValue = "Y"
		Me.SwCheckBox121.ZTableName = Nothing
		'
		'SwCheckBox118
		'
		Me.SwCheckBox118.BackColor = System.Drawing.Color.Transparent
		Me.SwCheckBox118.ForeColor = System.Drawing.Color.LimeGreen
		Me.SwCheckBox118.Location = New System.Drawing.Point(200, 8)
		Me.SwCheckBox118.Name = "SwCheckBox118"
		Me.SwCheckBox118.Size = New System.Drawing.Size(127, 24)
		Me.SwCheckBox118.TabIndex = 360
		Me.SwCheckBox118.Text = "WNL Left"
		Me.SwCheckBox118.UseVisualStyleBackColor = False
		Me.SwCheckBox118.ZCheckedColor = 0
		Me.SwCheckBox118.ZColumnName = "tenknewnl_l"
		Me.SwCheckBox118.ZControlId = 0
		Me.SwCheckBox118.ZDatabaseValue = Nothing
		Me.SwCheckBox118.ZIsKey = False
		Me.SwCheckBox118.ZSaveValue = "Y"
		Me.SwCheckBox118.ZTableName = Nothing
		'
		'SwCycleButton79
		'
		Me.SwCycleButton79.ButtonType = 1
		Me.SwCycleButton79.Location = New System.Drawing.Point(464, 160)
		Me.SwCycleButton79.Name = "SwCycleButton79"
		Me.SwCycleButton79.Size = New System.Drawing.Size(88, 23)
		Me.SwCycleButton79.TabIndex = 341
		Me.SwCycleButton79.Text = "Grade ?"
		Me.SwCycleButton79.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.SwCycleButton79.ZColumnName = "tenknefib_det"
		Me.SwCycleButton79.ZDatabaseValue = ""
		'
		'SwCycleButton67
		'
		Me.SwCycleButton67.ButtonType = 1
		Me.SwCycleButton67.Location = New System.Drawing.Point(464, 128)
		Me.SwCycleButton67.Name = "SwCycleButton67"
		Me.SwCycleButton67.Size = New System.Drawing.Size(88, 23)
		Me.SwCycleButton67.TabIndex = 339
		Me.SwCycleButton67.Text = "Grade ?"
		Me.SwCycleButton67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.SwCycleButton67.ZColumnName = "tenkneinf_det"
		Me.SwCycleButton67.ZDatabaseValue = ""
		'
		'SwCycleButton69
		'
		Me.SwCycleButton69.ButtonType = 1
		Me.SwCycleButton69.Location = New System.Drawing.Point(464, 96)
		Me.SwCycleButton69.Name = "SwCycleButton69"
		Me.SwCycleButton69.Size = New System.Drawing.Size(88, 23)
		Me.SwCycleButton69.TabIndex = 337
		Me.SwCycleButton69.Text = "Grade ?"
		Me.SwCycleButton69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.SwCycleButton69.ZColumnName = "tenknepop_det"
		Me.SwCycleButton69.ZDatabaseValue = ""
		'
		'SwCycleButton75
		'
		Me.SwCycleButton75.ButtonType = 1
		Me.SwCycleButton75.Location = New System.Drawing.Point(464, 64)
		Me.SwCycleButton75.Name = "SwCycleButton75"
		Me.SwCycleButton75.Size = New System.Drawing.Size(88, 23)
		Me.SwCycleButton75.TabIndex = 335
		Me.SwCycleButton75.Text = "Grade ?"
		Me.SwCycleButton75.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.SwCycleButton75.ZColumnName = "tenknetibt_det"
		Me.SwCycleButton75.ZDatabaseValue = ""
		'
		'SwCycleButton77
		'
		Me.SwCycleButton77.ButtonType = 1
		Me.SwCycleButton77.Location = New System.Drawing.Point(464, 32)
		Me.SwCycleButton77.Name = "SwCycleButton77"
		Me.SwCycleButton77.Size = New System.Drawing.Size(88, 23)
		Me.SwCycleButton77.TabIndex = 331
		Me.SwCycleButton77.Text = "Grade ?"
		Me.SwCycleButton77.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.SwCycleButton77.ZColumnName = "tenknetibf_det"
		Me.SwCycleButton77.ZDatabaseValue = ""
		'
		'SwCheckBox33
		'
		Me.SwCheckBox33.BackColor = System.Drawing.Color.Transparent
		Me.SwCheckBox33.Location = New System.Drawing.Point(400, 192)
		Me.SwCheckBox33.Name = "SwCheckBox33"
		Me.SwCheckBox33.Size = New System.Drawing.Size(88, 24)
		Me.SwCheckBox33.TabIndex = 305
		Me.SwCheckBox33.Text = "Painful?"
		Me.SwCheckBox33.UseVisualStyleBackColor = False
		Me.SwCheckBox33.ZCheckedColor = 0
		Me.SwCheckBox33.ZColumnName = "romknepain"
		Me.SwCheckBox33.ZControlId = 0
		Me.SwCheckBox33.ZDatabaseValue = Nothing
		Me.SwCheckBox33.ZIsKey = False
		Me.SwCheckBox33.ZSaveValue = Nothing
		Me.SwCheckBox33.ZTableName = Nothing
		'
		'SwPanel77
		'
		Me.SwPanel77.BackColor = System.Drawing.Color.Transparent
		Me.SwPanel77.Controls.Add(Me.SwRadioButton262)
		Me.SwPanel77.Controls.Add(Me.SwRadioButton263)
		Me.SwPanel77.Controls.Add(Me.SwRadioButton264)
		Me.SwPanel77.Location = New System.Drawing.Point(104, 192)
		Me.SwPanel77.Name = "SwPanel77"
		Me.SwPanel77.Size = New System.Drawing.Size(272, 24)
		Me.SwPanel77.TabIndex = 304
		Me.SwPanel77.ZColumnName = ""
		Me.SwPanel77.ZPanelType = 1
		'
		'SwRadioButton262
		'
		Me.SwRadioButton262.BackColor = System.Drawing.Color.Transparent
		Me.SwRadioButton262.Location = New System.Drawing.Point(0, 0)
		Me.SwRadioButton262.Name = "SwRadioButton262"
		Me.SwRadioButton262.Size = New System.Drawing.Size(96, 24)
		Me.SwRadioButton262.TabIndex = 12
		Me.SwRadioButton262.Text = "Increased"
		Me.SwRadioButton262.UseVisualStyleBackColor = False
		Me.SwRadioButton262.ZCheckedColor = 0
		Me.SwRadioButton262.ZColumnName = "romkne_status"
		Me.SwRadioButton262.ZControlId = 0
		Me.SwRadioButton262.ZDatabaseValue = Nothing
		Me.SwRadioButton262.ZFamily = 1
		Me.SwRadioButton262.ZIsKey = False
		Me.SwRadioButton262.ZSaveValue = Nothing
		Me.SwRadioButton262.ZTableName = Nothing
		'
		'SwRadioButton263
		'
		Me.SwRadioButton263.BackColor = System.Drawing.Color.Transparent
		Me.SwRadioButton263.Location = New System.Drawing.Point(208, 0)
		Me.SwRadioButton263.Name = "SwRadioButton263"
		Me.SwRadioButton263.Size = New System.Drawing.Size(64, 24)
		Me.SwRadioButton263.TabIndex = 14
		Me.SwRadioButton263.Text = "Same"
		Me.SwRadioButton263.UseVisualStyleBackColor = False
		Me.SwRadioButton263.ZCheckedColor = 0
		Me.SwRadioButton263.ZColumnName = "romkne_status"
		Me.SwRadioButton263.ZControlId = 0
		Me.SwRadioButton263.ZDatabaseValue = Nothing
		Me.SwRadioButton263.ZFamily = 0
		Me.SwRadioButton263.ZIsKey = False
		Me.SwRadioButton263.ZSaveValue = Nothing
		Me.SwRadioButton263.ZTableName = Nothing
		'
		'SwRadioButton264
		'
		Me.SwRadioButton264.BackColor = System.Drawing.Color.Transparent
		Me.SwRadioButton264.Location = New System.Drawing.Point(96, 0)
		Me.SwRadioButton264.Name = "SwRadioButton264"
		Me.SwRadioButton264.Size = New System.Drawing.Size(112, 24)
		Me.SwRadioButton264.TabIndex = 13
		Me.SwRadioButton264.Text = "Decreased"
		Me.SwRadioButton264.UseVisualStyleBackColor = False
		Me.SwRadioButton264.ZCheckedColor = 0
		Me.SwRadioButton264.ZColumnName = "romkne_status"
		Me.SwRadioButton264.ZControlId = 0
		Me.SwRadioButton264.ZDatabaseValue = Nothing
		Me.SwRadioButton264.ZFamily = 0
		Me.SwRadioButton264.ZIsKey = False
		Me.SwRadioButton264.ZSaveValue = Nothing
		Me.SwRadioButton264.ZTableName = Nothing
		'
		'SwLabel120
		'
		Me.SwLabel120.BackColor = System.Drawing.Color.Transparent
		Me.SwLabel120.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SwLabel120.ForeColor = System.Drawing.Color.RoyalBlue
		Me.SwLabel120.Location = New System.Drawing.Point(8, 192)
		Me.SwLabel120.Name = "SwLabel120"
		Me.SwLabel120.Size = New System.Drawing.Size(80, 24)
		Me.SwLabel120.TabIndex = 303
		Me.SwLabel120.Text = "ROM:"
		Me.SwLabel120.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.SwLabel120.ZControlId = 0
		'
		'SwPanel42
		'
		Me.SwPanel42.BackColor = System.Drawing.Color.Transparent
		Me.SwPanel42.Controls.Add(Me.SwRadioButton286)
		Me.SwPanel42.Controls.Add(Me.SwRadioButton157)
		Me.SwPanel42.Controls.Add(Me.SwRadioButton158)
		Me.SwPanel42.Controls.Add(Me.SwRadioButton159)
		Me.SwPanel42.Location = New System.Drawing.Point(104, 224)
		Me.SwPanel42.Name = "SwPanel42"
		Me.SwPanel42.Size = New System.Drawing.Size(384, 24)
		Me.SwPanel42.TabIndex = 207
		Me.SwPanel42.ZColumnName = ""
		Me.SwPanel42.ZPanelType = 1
		'
		'SwRadioButton286
		'
		Me.SwRadioButton286.BackColor = System.Drawing.Color.Transparent
		Me.SwRadioButton286.Location = New System.Drawing.Point(296, 0)
		Me.SwRadioButton286.Name = "SwRadioButton286"
		Me.SwRadioButton286.Size = New System.Drawing.Size(88, 24)
		Me.SwRadioButton286.TabIndex = 15
		Me.SwRadioButton286.Text = "Resolved"
		Me.SwRadioButton286.UseVisualStyleBackColor = False
		Me.SwRadioButton286.ZCheckedColor = 0
		Me.SwRadioButton286.ZColumnName = "swellkne_status"
		Me.SwRadioButton286.ZControlId = 0
		Me.SwRadioButton286.ZDatabaseValue = Nothing
		Me.SwRadioButton286.ZFamily = 0
		Me.SwRadioButton286.ZIsKey = False
		Me.SwRadioButton286.ZSaveValue = Nothing
		Me.SwRadioButton286.ZTableName = Nothing
		'
		'SwRadioButton157
		'
		Me.SwRadioButton157.BackColor = System.Drawing.Color.Transparent
		Me.SwRadioButton157.Location = New System.Drawing.Point(0, 0)
		Me.SwRadioButton157.Name = "SwRadioButton157"
		Me.SwRadioButton157.Size = New System.Drawing.Size(96, 24)
		Me.SwRadioButton157.TabIndex = 12
		Me.SwRadioButton157.Text = "Increased"
		Me.SwRadioButton157.UseVisualStyleBackColor = False
		Me.SwRadioButton157.ZCheckedColor = 0
		Me.SwRadioButton157.ZColumnName = "swellkne_status"
		Me.SwRadioButton157.ZControlId = 0
		Me.SwRadioButton157.ZDatabaseValue = Nothing
		Me.SwRadioButton157.ZFamily = 1
		Me.SwRadioButton157.ZIsKey = False
		Me.SwRadioButton157.ZSaveValue = Nothing
		Me.SwRadioButton157.ZTableName = Nothing
		'
		'SwRadioButton158
		'
		Me.SwRadioButton158.BackColor = System.Drawing.Color.Transparent
		Me.SwRadioButton158.Location = New System.Drawing.Point(208, 0)
		Me.SwRadioButton158.Name = "SwRadioButton158"
		Me.SwRadioButton158.Size = New System.Drawing.Size(64, 24)
		Me.SwRadioButton158.TabIndex = 14
		Me.SwRadioButton158.Text = "Same"
		Me.SwRadioButton158.UseVisualStyleBackColor = False
		Me.SwRadioButton158.ZCheckedColor = 0
		Me.SwRadioButton158.ZColumnName = "swellkne_status"
		Me.SwRadioButton158.ZControlId = 0
		Me.SwRadioButton158.ZDatabaseValue = Nothing
		Me.SwRadioButton158.ZFamily = 0
		Me.SwRadioButton158.ZIsKey = False
		Me.SwRadioButton158.ZSaveValue = Nothing
		Me.SwRadioButton158.ZTableName = Nothing
		'
		'SwRadioButton159
		'
		Me.SwRadioButton159.BackColor = System.Drawing.Color.Transparent
		Me.SwRadioButton159.Location = New System.Drawing.Point(96, 0)
		Me.SwRadioButton159.Name = "SwRadioButton159"
		Me.SwRadioButton159.Size = New System.Drawing.Size(112, 24)
		Me.SwRadioButton159.TabIndex = 13
		Me.SwRadioButton159.Text = "Decreased"
		Me.SwRadioButton159.UseVisualStyleBackColor = False
		Me.SwRadioButton159.ZCheckedColor = 0
		Me.SwRadioButton159.ZColumnName = "swellkne_status"
		Me.SwRadioButton159.ZControlId = 0
		Me.SwRadioButton159.ZDatabaseValue = Nothing
		Me.SwRadioButton159.ZFamily = 0
		Me.SwRadioButton159.ZIsKey = False
		Me.SwRadioButton159.ZSaveValue = Nothing
		Me.SwRadioButton159.ZTableName = Nothing
		'
		'SwLabel73
		'
		Me.SwLabel73.BackColor = System.Drawing.Color.Transparent
		Me.SwLabel73.Location = New System.Drawing.Point(24, 257)
		Me.SwLabel73.Name = "SwLabel73"
		Me.SwLabel73.Size = New System.Drawing.Size(56, 23)
		Me.SwLabel73.TabIndex = 206
		Me.SwLabel73.Text = "Notes:"
		Me.SwLabel73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.SwLabel73.ZControlId = 0
		'
		'SwLabel74
		'
		Me.SwLabel74.BackColor = System.Drawing.Color.Transparent
		Me.SwLabel74.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SwLabel74.ForeColor = System.Drawing.Color.RoyalBlue
		Me.SwLabel74.Location = New System.Drawing.Point(8, 224)
		Me.SwLabel74.Name = "SwLabel74"
		Me.SwLabel74.Size = New System.Drawing.Size(80, 23)
		Me.SwLabel74.TabIndex = 205
		Me.SwLabel74.Text = "Swelling:"
		Me.SwLabel74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.SwLabel74.ZControlId = 0
		'
		'SwPanel12
		'
		Me.SwPanel12.BackColor = System.Drawing.Color.Transparent
		Me.SwPanel12.Controls.Add(Me.SwRadioButton37)
		Me.SwPanel12.Controls.Add(Me.SwRadioButton38)
		Me.SwPanel12.Controls.Add(Me.SwRadioButton39)
		Me.SwPanel12.Location = New System.Drawing.Point(200, 160)
		Me.SwPanel12.Name = "SwPanel12"
		Me.SwPanel12.Size = New System.Drawing.Size(224, 24)
		Me.SwPanel12.TabIndex = 188
		Me.SwPanel12.ZColumnName = ""
		Me.SwPanel12.ZPanelType = 1
		'
		'SwRadioButton37
		'
		Me.SwRadioButton37.BackColor = System.Drawing.Color.Transparent
		Me.SwRadioButton37.Location = New System.Drawing.Point(0, 0)
		Me.SwRadioButton37.Name = "SwRadioButton37"
		Me.SwRadioButton37.Size = New System.Drawing.Size(80, 24)
		Me.SwRadioButton37.TabIndex = 12
		Me.SwRadioButton37.Text = "Left"
		Me.SwRadioButton37.UseVisualStyleBackColor = False
		Me.SwRadioButton37.ZCheckedColor = 0
		Me.SwRadioButton37.ZColumnName = "tenknefib"
		Me.SwRadioButton37.ZControlId = 0
		Me.SwRadioButton37.ZDatabaseValue = Nothing
		Me.SwRadioButton37.ZFamily = 1
		Me.SwRadioButton37.ZIsKey = False
		Me.SwRadioButton37.ZSaveValue = Nothing
		Me.SwRadioButton37.ZTableName = Nothing
		'
		'SwRadioButton38
		'
		Me.SwRadioButton38.BackColor = System.Drawing.Color.Transparent
		Me.SwRadioButton38.Location = New System.Drawing.Point(160, 0)
		Me.SwRadioButton38.Name = "SwRadioButton38"
		Me.SwRadioButton38.Size = New System.Drawing.Size(64, 24)
		Me.SwRadioButton38.TabIndex = 14
		Me.SwRadioButton38.Text = "Both"
		Me.SwRadioButton38.UseVisualStyleBackColor = False
		Me.SwRadioButton38.ZCheckedColor = 0
		Me.SwRadioButton38.ZColumnName = "tenknefib"
		Me.SwRadioButton38.ZControlId = 0
		Me.SwRadioButton38.ZDatabaseValue = Nothing
		Me.SwRadioButton38.ZFamily = 0
		Me.SwRadioButton38.ZIsKey = False
		Me.SwRadioButton38.ZSaveValue = Nothing
		Me.SwRadioButton38.ZTableName = Nothing
		'
		'SwRadioButton39
		'
		Me.SwRadioButton39.BackColor = System.Drawing.Color.Transparent
		Me.SwRadioButton39.Location = New System.Drawing.Point(80, 0)
		Me.SwRadioButton39.Name = "SwRadioButton39"
		Me.SwRadioButton39.Size = New System.Drawing.Size(80, 24)
		Me.SwRadioButton39.TabIndex = 13
		Me.SwRadioButton39.Text = "Right"
		Me.SwRadioButton39.UseVisualStyleBackColor = False
		Me.SwRadioButton39.ZCheckedColor = 0
		Me.SwRadioButton39.ZColumnName = "tenknefib"
		Me.SwRadioButton39.ZControlId = 0
		Me.SwRadioButton39.ZDatabaseValue = Nothing
		Me.SwRadioButton39.ZFamily = 0
		Me.SwRadioButton39.ZIsKey = False
		Me.SwRadioButton39.ZSaveValue = Nothing
		Me.SwRadioButton39.ZTableName = Nothing
		'
		'SwLabel26
		'
		Me.SwLabel26.BackColor = System.Drawing.Color.Transparent
		Me.SwLabel26.Location = New System.Drawing.Point(32, 160)
		Me.SwLabel26.Name = "SwLabel26"
		Me.SwLabel26.Size = New System.Drawing.Size(176, 23)
		Me.SwLabel26.TabIndex = 187
		Me.SwLabel26.Text = "Fibular Head:"
		Me.SwLabel26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.SwLabel26.ZControlId = 0
		'
		'SwPanel20
		'
		Me.SwPanel20.BackColor = System.Drawing.Color.Transparent
		Me.SwPanel20.Controls.Add(Me.SwRadioButton61)
		Me.SwPanel20.Controls.Add(Me.SwRadioButton62)
		Me.SwPanel20.Controls.Add(Me.SwRadioButton63)
		Me.SwPanel20.Location = New System.Drawing.Point(200, 128)
		Me.SwPanel20.Name = "SwPanel20"
		Me.SwPanel20.Size = New System.Drawing.Size(224, 24)
		Me.SwPanel20.TabIndex = 185
		Me.SwPanel20.ZColumnName = ""
		Me.SwPanel20.ZPanelType = 1
		'
		'SwRadioButton61
		'
		Me.SwRadioButton61.BackColor = System.Drawing.Color.Transparent
		Me.SwRadioButton61.Location = New System.Drawing.Point(0, 0)
		Me.SwRadioButton61.Name = "SwRadioButton61"
		Me.SwRadioButton61.Size = New System.Drawing.Size(80, 24)
		Me.SwRadioButton61.TabIndex = 12
		Me.SwRadioButton61.Text = "Left"
		Me.SwRadioButton61.UseVisualStyleBackColor = False
		Me.SwRadioButton61.ZCheckedColor = 0
		Me.SwRadioButton61.ZColumnName = "tenkneinf"
		Me.SwRadioButton61.ZControlId = 0
		Me.SwRadioButton61.ZDatabaseValue = Nothing
		Me.SwRadioButton61.ZFamily = 1
		Me.SwRadioButton61.ZIsKey = False
		Me.SwRadioButton61.ZSaveValue = Nothing
		Me.SwRadioButton61.ZTableName = Nothing
		'
		'SwRadioButton62
		'
		Me.SwRadioButton62.BackColor = System.Drawing.Color.Transparent
		Me.SwRadioButton62.Location = New System.Drawing.Point(160, 0)
		Me.SwRadioButton62.Name = "SwRadioButton62"
		Me.SwRadioButton62.Size = New System.Drawing.Size(64, 24)
		Me.SwRadioButton62.TabIndex = 14
		Me.SwRadioButton62.Text = "Both"
		Me.SwRadioButton62.UseVisualStyleBackColor = False
		Me.SwRadioButton62.ZCheckedColor = 0
		Me.SwRadioButton62.ZColumnName = "tenkneinf"
		Me.SwRadioButton62.ZControlId = 0
		Me.SwRadioButton62.ZDatabaseValue = Nothing
		Me.SwRadioButton62.ZFamily = 0
		Me.SwRadioButton62.ZIsKey = False
		Me.SwRadioButton62.ZSaveValue = Nothing
		Me.SwRadioButton62.ZTableName = Nothing
		'
		'SwRadioButton63
		'
		Me.SwRadioButton63.BackColor = System.Drawing.Color.Transparent
		Me.SwRadioButton63.Location = New System.Drawing.Point(80, 0)
		Me.SwRadioButton63.Name = "SwRadioButton63"
		Me.SwRadioButton63.Size = New System.Drawing.Size(80, 24)
		Me.SwRadioButton63.TabIndex = 13
		Me.SwRadioButton63.Text = "Right"
		Me.SwRadioButton63.UseVisualStyleBackColor = False
		Me.SwRadioButton63.ZCheckedColor = 0
		Me.SwRadioButton63.ZColumnName = "tenkneinf"
		Me.SwRadioButton63.ZControlId = 0
		Me.SwRadioButton63.ZDatabaseValue = Nothing
		Me.SwRadioButton63.ZFamily = 0
		Me.SwRadioButton63.ZIsKey = False
		Me.SwRadioButton63.ZSaveValue = Nothing
		Me.SwRadioButton63.ZTableName = Nothing
		'
		'SwPanel21
		'
		Me.SwPanel21.BackColor = System.Drawing.Color.Transparent
		Me.SwPanel21.Controls.Add(Me.SwRadioButton64)
		Me.SwPanel21.Controls.Add(Me.SwRadioButton65)
		Me.SwPanel21.Controls.Add(Me.SwRadioButton66)
		Me.SwPanel21.Location = New System.Drawing.Point(200, 96)
		Me.SwPanel21.Name = "SwPanel21"
		Me.SwPanel21.Size = New System.Drawing.Size(224, 24)
		Me.SwPanel21.TabIndex = 183
		Me.SwPanel21.ZColumnName = ""
		Me.SwPanel21.ZPanelType = 1
		'
		'SwRadioButton64
		'
		Me.SwRadioButton64.BackColor = System.Drawing.Color.Transparent
		Me.SwRadioButton64.Location = New System.Drawing.Point(0, 0)
		Me.SwRadioButton64.Name = "SwRadioButton64"
		Me.SwRadioButton64.Size = New System.Drawing.Size(80, 24)
		Me.SwRadioButton64.TabIndex = 12
		Me.SwRadioButton64.Text = "Left"
		Me.SwRadioButton64.UseVisualStyleBackColor = False
		Me.SwRadioButton64.ZCheckedColor = 0
		Me.SwRadioButton64.ZColumnName = "tenknepop"
		Me.SwRadioButton64.ZControlId = 0
		Me.SwRadioButton64.ZDatabaseValue = Nothing
		Me.SwRadioButton64.ZFamily = 1
		Me.SwRadioButton64.ZIsKey = False
		Me.SwRadioButton64.ZSaveValue = Nothing
		Me.SwRadioButton64.ZTableName = Nothing
		'
		'SwRadioButton65
		'
		Me.SwRadioButton65.BackColor = System.Drawing.Color.Transparent
		Me.SwRadioButton65.Location = New System.Drawing.Point(160, 0)
		Me.SwRadioButton65.Name = "SwRadioButton65"
		Me.SwRadioButton65.Size = New System.Drawing.Size(64, 24)
		Me.SwRadioButton65.TabIndex = 14
		Me.SwRadioButton65.Text = "Both"
		Me.SwRadioButton65.UseVisualStyleBackColor = False
		Me.SwRadioButton65.ZCheckedColor = 0
		Me.SwRadioButton65.ZColumnName = "tenknepop"
		Me.SwRadioButton65.ZControlId = 0
		Me.SwRadioButton65.ZDatabaseValue = Nothing
		Me.SwRadioButton65.ZFamily = 0
		Me.SwRadioButton65.ZIsKey = False
		Me.SwRadioButton65.ZSaveValue = Nothing
		Me.SwRadioButton65.ZTableName = Nothing
		'
		'SwRadioButton66
		'
		Me.SwRadioButton66.BackColor = System.Drawing.Color.Transparent
		Me.SwRadioButton66.Location = New System.Drawing.Point(80, 0)
		Me.SwRadioButton66.Name = "SwRadioButton66"
		Me.SwRadioButton66.Size = New System.Drawing.Size(80, 24)
		Me.SwRadioButton66.TabIndex = 13
		Me.SwRadioButton66.Text = "Right"
		Me.SwRadioButton66.UseVisualStyleBackColor = False
		Me.SwRadioButton66.ZCheckedColor = 0
		Me.SwRadioButton66.ZColumnName = "tenknepop"
		Me.SwRadioButton66.ZControlId = 0
		Me.SwRadioButton66.ZDatabaseValue = Nothing
		Me.SwRadioButton66.ZFamily = 0
		Me.SwRadioButton66.ZIsKey = False
		Me.SwRadioButton66.ZSaveValue = Nothing
		Me.SwRadioButton66.ZTableName = Nothing
		'
		'SwPanel22
		'
		Me.SwPanel22.BackColor = System.Drawing.Color.Transparent
		Me.SwPanel22.Controls.Add(Me.SwRadioButton67)
		Me.SwPanel22.Controls.Add(Me.SwRadioButton68)
		Me.SwPanel22.Controls.Add(Me.SwRadioButton69)
		Me.SwPanel22.Location = New System.Drawing.Point(200, 64)
		Me.SwPanel22.Name = "SwPanel22"
		Me.SwPanel22.Size = New System.Drawing.Size(224, 24)
		Me.SwPanel22.TabIndex = 181
		Me.SwPanel22.ZColumnName = ""
		Me.SwPanel22.ZPanelType = 1
		'
		'SwRadioButton67
		'
		Me.SwRadioButton67.BackColor = System.Drawing.Color.Transparent
		Me.SwRadioButton67.Location = New System.Drawing.Point(0, 0)
		Me.SwRadioButton67.Name = "SwRadioButton67"
		Me.SwRadioButton67.Size = New System.Drawing.Size(80, 24)
		Me.SwRadioButton67.TabIndex = 12
		Me.SwRadioButton67.Text = "Left"
		Me.SwRadioButton67.UseVisualStyleBackColor = False
		Me.SwRadioButton67.ZCheckedColor = 0
		Me.SwRadioButton67.ZColumnName = "tenknetibt"
		Me.SwRadioButton67.ZControlId = 0
		Me.SwRadioButton67.ZDatabaseValue = Nothing
		Me.SwRadioButton67.ZFamily = 1
		Me.SwRadioButton67.ZIsKey = False
		Me.SwRadioButton67.ZSaveValue = Nothing
		Me.SwRadioButton67.ZTableName = Nothing
		'
		'SwRadioButton68
		'
		Me.SwRadioButton68.BackColor = System.Drawing.Color.Transparent
		Me.SwRadioButton68.Location = New System.Drawing.Point(160, 0)
		Me.SwRadioButton68.Name = "SwRadioButton68"
		Me.SwRadioButton68.Size = New System.Drawing.Size(64, 24)
		Me.SwRadioButton68.TabIndex = 14
		Me.SwRadioButton68.Text = "Both"
		Me.SwRadioButton68.UseVisualStyleBackColor = False
		Me.SwRadioButton68.ZCheckedColor = 0
		Me.SwRadioButton68.ZColumnName = "tenknetibt"
		Me.SwRadioButton68.ZControlId = 0
		Me.SwRadioButton68.ZDatabaseValue = Nothing
		Me.SwRadioButton68.ZFamily = 0
		Me.SwRadioButton68.ZIsKey = False
		Me.SwRadioButton68.ZSaveValue = Nothing
		Me.SwRadioButton68.ZTableName = Nothing
		'
		'SwRadioButton69
		'
		Me.SwRadioButton69.BackColor = System.Drawing.Color.Transparent
		Me.SwRadioButton69.Location = New System.Drawing.Point(80, 0)
		Me.SwRadioButton69.Name = "SwRadioButton69"
		Me.SwRadioButton69.Size = New System.Drawing.Size(80, 24)
		Me.SwRadioButton69.TabIndex = 13
		Me.SwRadioButton69.Text = "Right"
		Me.SwRadioButton69.UseVisualStyleBackColor = False
		Me.SwRadioButton69.ZCheckedColor = 0
		Me.SwRadioButton69.ZColumnName = "tenknetibt"
		Me.SwRadioButton69.ZControlId = 0
		Me.SwRadioButton69.ZDatabaseValue = Nothing
		Me.SwRadioButton69.ZFamily = 0
		Me.SwRadioButton69.ZIsKey = False
		Me.SwRadioButton69.ZSaveValue = Nothing
		Me.SwRadioButton69.ZTableName = Nothing
		'
		'SwPanel23
		'
		Me.SwPanel23.BackColor = System.Drawing.Color.Transparent
		Me.SwPanel23.Controls.Add(Me.SwRadioButton70)
		Me.SwPanel23.Controls.Add(Me.SwRadioButton71)
		Me.SwPanel23.Controls.Add(Me.SwRadioButton72)
		Me.SwPanel23.Location = New System.Drawing.Point(200, 32)
		Me.SwPanel23.Name = "SwPanel23"
		Me.SwPanel23.Size = New System.Drawing.Size(224, 24)
		Me.SwPanel23.TabIndex = 178
		Me.SwPanel23.ZColumnName = ""
		Me.SwPanel23.ZPanelType = 1
		'
		'SwRadioButton70
		'
		Me.SwRadioButton70.BackColor = System.Drawing.Color.Transparent
		Me.SwRadioButton70.Location = New System.Drawing.Point(0, 0)
		Me.SwRadioButton70.Name = "SwRadioButton70"
		Me.SwRadioButton70.Size = New System.Drawing.Size(80, 24)
		Me.SwRadioButton70.TabIndex = 12
		Me.SwRadioButton70.Text = "Left"
		Me.SwRadioButton70.UseVisualStyleBackColor = False
		Me.SwRadioButton70.ZCheckedColor = 0
		Me.SwRadioButton70.ZColumnName = "tenknetibf"
		Me.SwRadioButton70.ZControlId = 0
		Me.SwRadioButton70.ZDatabaseValue = Nothing
		Me.SwRadioButton70.ZFamily = 1
		Me.SwRadioButton70.ZIsKey = False
		Me.SwRadioButton70.ZSaveValue = Nothing
		Me.SwRadioButton70.ZTableName = Nothing
		'
		'SwRadioButton71
		'
		Me.SwRadioButton71.BackColor = System.Drawing.Color.Transparent
		Me.SwRadioButton71.Location = New System.Drawing.Point(160, 0)
		Me.SwRadioButton71.Name = "SwRadioButton71"
		Me.SwRadioButton71.Size = New System.Drawing.Size(64, 24)
		Me.SwRadioButton71.TabIndex = 14
		Me.SwRadioButton71.Text = "Both"
		Me.SwRadioButton71.UseVisualStyleBackColor = False
		Me.SwRadioButton71.ZCheckedColor = 0
		Me.SwRadioButton71.ZColumnName = "tenknetibf"
		Me.SwRadioButton71.ZControlId = 0
		Me.SwRadioButton71.ZDatabaseValue = Nothing
		Me.SwRadioButton71.ZFamily = 0
		Me.SwRadioButton71.ZIsKey = False
		Me.SwRadioButton71.ZSaveValue = Nothing
		Me.SwRadioButton71.ZTableName = Nothing
		'
		'SwRadioButton72
		'
		Me.SwRadioButton72.BackColor = System.Drawing.Color.Transparent
		Me.SwRadioButton72.Location = New System.Drawing.Point(80, 0)
		Me.SwRadioButton72.Name = "SwRadioButton72"
		Me.SwRadioButton72.Size = New System.Drawing.Size(80, 24)
		Me.SwRadioButton72.TabIndex = 13
		Me.SwRadioButton72.Text = "Right"
		Me.SwRadioButton72.UseVisualStyleBackColor = False
		Me.SwRadioButton72.ZCheckedColor = 0
		Me.SwRadioButton72.ZColumnName = "tenknetibf"
		Me.SwRadioButton72.ZControlId = 0
		Me.SwRadioButton72.ZDatabaseValue = Nothing
		Me.SwRadioButton72.ZFamily = 0
		Me.SwRadioButton72.ZIsKey = False
		Me.SwRadioButton72.ZSaveValue = Nothing
		Me.SwRadioButton72.ZTableName = Nothing
		'
		'SwLabel29
		'
		Me.SwLabel29.BackColor = System.Drawing.Color.Transparent
		Me.SwLabel29.Location = New System.Drawing.Point(32, 128)
		Me.SwLabel29.Name = "SwLabel29"
		Me.SwLabel29.Size = New System.Drawing.Size(176, 23)
		Me.SwLabel29.TabIndex = 175
		Me.SwLabel29.Text = "Infrapatelar Tendon:"
		Me.SwLabel29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.SwLabel29.ZControlId = 0
		'
		'SwLabel31
		'
		Me.SwLabel31.BackColor = System.Drawing.Color.Transparent
		Me.SwLabel31.Location = New System.Drawing.Point(32, 96)
		Me.SwLabel31.Name = "SwLabel31"
		Me.SwLabel31.Size = New System.Drawing.Size(152, 23)
		Me.SwLabel31.TabIndex = 173
		Me.SwLabel31.Text = "Popliteal Fossa:"
		Me.SwLabel31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.SwLabel31.ZControlId = 0
		'
		'SwLabel32
		'
		Me.SwLabel32.BackColor = System.Drawing.Color.Transparent
		Me.SwLabel32.Location = New System.Drawing.Point(32, 64)
		Me.SwLabel32.Name = "SwLabel32"
		Me.SwLabel32.Size = New System.Drawing.Size(128, 23)
		Me.SwLabel32.TabIndex = 172
		Me.SwLabel32.Text = "Tibial Tuberosity:"
		Me.SwLabel32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.SwLabel32.ZControlId = 0
		'
		'SwLabel33
		'
		Me.SwLabel33.BackColor = System.Drawing.Color.Transparent
		Me.SwLabel33.Location = New System.Drawing.Point(32, 32)
		Me.SwLabel33.Name = "SwLabel33"
		Me.SwLabel33.Size = New System.Drawing.Size(176, 23)
		Me.SwLabel33.TabIndex = 171
		Me.SwLabel33.Text = "Tibiofemoral:"
		Me.SwLabel33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.SwLabel33.ZControlId = 0
		'
		'SwLabel34
		'
		Me.SwLabel34.BackColor = System.Drawing.Color.Transparent
		Me.SwLabel34.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SwLabel34.ForeColor = System.Drawing.Color.RoyalBlue
		Me.SwLabel34.Location = New System.Drawing.Point(8, 8)
		Me.SwLabel34.Name = "SwLabel34"
		Me.SwLabel34.Size = New System.Drawing.Size(120, 23)
		Me.SwLabel34.TabIndex = 170
		Me.SwLabel34.Text = "Tenderness"
		Me.SwLabel34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.SwLabel34.ZControlId = 0
		'
		'TabPage10
		'
		Me.TabPage10.Controls.Add(Me.SwTextBox10)
		Me.TabPage10.Controls.Add(Me.SwCheckBox120)
		Me.TabPage10.Controls.Add(Me.SwCheckBox119)
		Me.TabPage10.Controls.Add(Me.SwCheckBox92)
		Me.TabPage10.Controls.Add(Me.SwCheckBox93)
		Me.TabPage10.Controls.Add(Me.SwCycleButton80)
		Me.TabPage10.Controls.Add(Me.SwCycleButton81)
		Me.TabPage10.Controls.Add(Me.SwCycleButton82)
		Me.TabPage10.Controls.Add(Me.SwLabel155)
		Me.TabPage10.Controls.Add(Me.SwLabel156)
		Me.TabPage10.Controls.Add(Me.SwCycleButton83)
		Me.TabPage10.Controls.Add(Me.SwCheckBox36)
		Me.TabPage10.Controls.Add(Me.SwCheckBox37)
		Me.TabPage10.Controls.Add(Me.SwCheckBox38)
		Me.TabPage10.Controls.Add(Me.SwCheckBox39)
		Me.TabPage10.Controls.Add(Me.SwCheckBox40)
		Me.TabPage10.Controls.Add(Me.SwPanel81)
		Me.TabPage10.Controls.Add(Me.SwCheckBox41)
		Me.TabPage10.Controls.Add(Me.SwCheckBox42)
		Me.TabPage10.Controls.Add(Me.SwCheckBox43)
		Me.TabPage10.Controls.Add(Me.SwCheckBox44)
		Me.TabPage10.Controls.Add(Me.SwCheckBox45)
		Me.TabPage10.Controls.Add(Me.SwPanel82)
		Me.TabPage10.Controls.Add(Me.SwLabel125)
		Me.TabPage10.Controls.Add(Me.SwCheckBox47)
		Me.TabPage10.Controls.Add(Me.SwCheckBox48)
		Me.TabPage10.Controls.Add(Me.SwCheckBox49)
		Me.TabPage10.Controls.Add(Me.SwCheckBox51)
		Me.TabPage10.Controls.Add(Me.SwCheckBox52)
		Me.TabPage10.Controls.Add(Me.SwCheckBox53)
		Me.TabPage10.Controls.Add(Me.SwLabel126)
		Me.TabPage10.Controls.Add(Me.SwLabel127)
		Me.TabPage10.Controls.Add(Me.SwCheckBox54)
		Me.TabPage10.Controls.Add(Me.SwCheckBox55)
		Me.TabPage10.Controls.Add(Me.SwCheckBox56)
		Me.TabPage10.Controls.Add(Me.SwCheckBox57)
		Me.TabPage10.Controls.Add(Me.SwCheckBox58)
		Me.TabPage10.Controls.Add(Me.SwCheckBox59)
		Me.TabPage10.Controls.Add(Me.SwCheckBox60)
		Me.TabPage10.Controls.Add(Me.SwCheckBox61)
		Me.TabPage10.Controls.Add(Me.SwCheckBox62)
		Me.TabPage10.Controls.Add(Me.SwCheckBox63)
		Me.TabPage10.Controls.Add(Me.SwLabel128)
		Me.TabPage10.Controls.Add(Me.SwLabel129)
		Me.TabPage10.Controls.Add(Me.SwLabel130)
		Me.TabPage10.Controls.Add(Me.SwCheckBox35)
		Me.TabPage10.Controls.Add(Me.SwPanel79)
		Me.TabPage10.Controls.Add(Me.SwLabel122)
		Me.TabPage10.Controls.Add(Me.SwPanel80)
		Me.TabPage10.Controls.Add(Me.SwLabel123)
		Me.TabPage10.Controls.Add(Me.SwLabel124)
		Me.TabPage10.Location = New System.Drawing.Point(4, 27)
		Me.TabPage10.Name = "TabPage10"
		Me.TabPage10.Size = New System.Drawing.Size(856, 513)
		Me.TabPage10.TabIndex = 10
		Me.TabPage10.Text = "Foot"
		'
		'SwTextBox10
		'
		Me.SwTextBox10.BackColor = System.Drawing.Color.PapayaWhip
		Me.SwTextBox10.EnableSpellChecking = False
		Me.SwTextBox10.Location = New System.Drawing.Point(104, 378)
		Me.SwTextBox10.MaxLength = 2000
		Me.SwTextBox10.Multiline = True
		Me.SwTextBox10.Name = "SwTextBox10"
		Me.SwTextBox10.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
		Me.SwTextBox10.Size = New System.Drawing.Size(648, 48)
		Me.SwTextBox10.TabIndex = 320
		Me.SwTextBox10.Z_Val_FieldReference = Nothing
		Me.SwTextBox10.Z_Val_MaskEdit = ""
		Me.SwTextBox10.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.[Nothing]
		Me.SwTextBox10.Z_Val_Required = False
		Me.SwTextBox10.Z_Val_ShowErrorIcon = False
		Me.SwTextBox10.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
		Me.SwTextBox10.Z_Val_ValidText = Nothing
		Me.SwTextBox10.ZColumnName = "swellfoot"
		Me.SwTextBox10.ZControlId = 0
		Me.SwTextBox10.ZDataType = Nothing
		Me.SwTextBox10.ZIsKey = False
		Me.SwTextBox10.ZNotesMiscKey = False
		Me.SwTextBox10.ZScreenPartId = 26
		Me.SwTextBox10.ZTableName = Nothing
		'
		'SwCheckBox120
		'
		Me.SwCheckBox120.BackColor = System.Drawing.Color.Transparent
		Me.SwCheckBox120.ForeColor = System.Drawing.Color.LimeGreen
		Me.SwCheckBox120.Location = New System.Drawing.Point(368, 32)
		Me.SwCheckBox120.Name = "SwCheckBox120"
		Me.SwCheckBox120.Size = New System.Drawing.Size(188, 24)
		Me.SwCheckBox120.TabIndex = 418
		Me.SwCheckBox120.Text = "Within Normal Limits"
		Me.SwCheckBox120.UseVisualStyleBackColor = False
		Me.SwCheckBox120.ZCheckedColor = 0
		Me.SwCheckBox120.ZColumnName = "tenfoownl_r"
		Me.SwCheckBox120.ZControlId = 0
		Me.SwCheckBox120.ZDatabaseValue = Nothing
		Me.SwCheckBox120.ZIsKey = False
		Me.SwCheckBox120.ZSaveValue = "Y"
		Me.SwCheckBox120.ZTableName = Nothing
		'
		'SwCheckBox119
		'
		Me.SwCheckBox119.BackColor = System.Drawing.Color.Transparent
		Me.SwCheckBox119.ForeColor = System.Drawing.Color.LimeGreen
		Me.SwCheckBox119.Location = New System.Drawing.Point(144, 32)
		Me.SwCheckBox119.Name = "SwCheckBox119"
		Me.SwCheckBox119.Size = New System.Drawing.Size(188, 24)
		Me.SwCheckBox119.TabIndex = 417
		Me.SwCheckBox119.Text = "Within Normal Limits"
		Me.SwCheckBox119.UseVisualStyleBackColor = False
		Me.SwCheckBox119.ZCheckedColor = 0
		Me.SwCheckBox119.ZColumnName = "tenfoownl_l"
		Me.SwCheckBox119.ZControlId = 0
		Me.SwCheckBox119.ZDatabaseValue = Nothing
		Me.SwCheckBox119.ZIsKey = False
		Me.SwCheckBox119.ZSaveValue = "Y"
		Me.SwCheckBox119.ZTableName = Nothing
		'
		'SwCheckBox92
		'
		Me.SwCheckBox92.BackColor = System.Drawing.Color.Transparent
		Me.SwCheckBox92.Location = New System.Drawing.Point(368, 280)
		Me.SwCheckBox92.Name = "SwCheckBox92"
		Me.SwCheckBox92.Size = New System.Drawing.Size(136, 24)
		Me.SwCheckBox92.TabIndex = 416
		Me.SwCheckBox92.Text = "Navicular"
		Me.SwCheckBox92.UseVisualStyleBackColor = False
		Me.SwCheckBox92.ZCheckedColor = 0
		Me.SwCheckBox92.ZColumnName = "navicular_r"
		Me.SwCheckBox92.ZControlId = 0
		Me.SwCheckBox92.ZDatabaseValue = ""
		Me.SwCheckBox92.ZIsKey = False
		Me.SwCheckBox92.ZSaveValue = Nothing
		Me.SwCheckBox92.ZTableName = Nothing
		'
		'SwCheckBox93
		'
		Me.SwCheckBox93.BackColor = System.Drawing.Color.Transparent
		Me.SwCheckBox93.Location = New System.Drawing.Point(144, 280)
		Me.SwCheckBox93.Name = "SwCheckBox93"
		Me.SwCheckBox93.Size = New System.Drawing.Size(136, 24)
		Me.SwCheckBox93.TabIndex = 415
		Me.SwCheckBox93.Text = "Navicular"
		Me.SwCheckBox93.UseVisualStyleBackColor = False
		Me.SwCheckBox93.ZCheckedColor = 0
		Me.SwCheckBox93.ZColumnName = "navicular_l"
		Me.SwCheckBox93.ZControlId = 0
		Me.SwCheckBox93.ZDatabaseValue = ""
		Me.SwCheckBox93.ZIsKey = False
		Me.SwCheckBox93.ZSaveValue = Nothing
		Me.SwCheckBox93.ZTableName = Nothing
		'
		'SwCycleButton80
		'
		Me.SwCycleButton80.ButtonType = 1
		Me.SwCycleButton80.Location = New System.Drawing.Point(664, 96)
		Me.SwCycleButton80.Name = "SwCycleButton80"
	End Sub

#End Region
End Class
