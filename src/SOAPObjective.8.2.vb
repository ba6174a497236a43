#Region "Imports"
Imports Melralin.Solutions.CycleButton
Imports C1.C1Preview
Imports C1.Win.C1Command
Imports Melralin.Solutions.swWindowControls
Imports Melralin.Solutions.GroupBox
Imports Melralin.Solutions.BalloonWindow.Views
Imports Melralin.Solutions.XPPanel
Imports Melralin.Solutions.swfrmStandardSave

Imports Melralin.Solutions.chirowrite.General.ChiroFunctions
Imports Melralin.Solutions.swfunctions
Imports Melralin.Solutions.swConstants
Imports Melralin.Solutions.swglobals.swGlobals

#End Region

Partial Public Class SOAPObjective
	Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart9()
           ' 
           ' SwLabel114
           ' 
           SwLabel114.Location = New System.Drawing.Point(32, 32)
           SwLabel114.Name = "SwLabel114"
           SwLabel114.Size = New System.Drawing.Size(128, 23)
           SwLabel114.TabIndex = 267
           SwLabel114.Text = "Sacroiliac:"
           SwLabel114.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
           ' 
           ' SwLabel116
           ' 
           SwLabel116.BackColor = System.Drawing.Color.Transparent
           SwLabel116.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           SwLabel116.ForeColor = System.Drawing.Color.RoyalBlue
           SwLabel116.Location = New System.Drawing.Point(8, 8)
           SwLabel116.Name = "SwLabel116"
           SwLabel116.Size = New System.Drawing.Size(120, 23)
           SwLabel116.TabIndex = 265
           SwLabel116.Text = "Tenderness"
           SwLabel116.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
           ' 
           ' TabPage2
           ' 
           TabPage2.Controls.Add(SwCycleButton53)
           TabPage2.Controls.Add(SwCycleButton55)
           TabPage2.Controls.Add(SwCycleButton57)
           TabPage2.Controls.Add(SwCycleButton45)
           TabPage2.Controls.Add(SwCycleButton47)
           TabPage2.Controls.Add(SwCycleButton49)
           TabPage2.Controls.Add(SwCycleButton51)
           TabPage2.Controls.Add(SwCycleButton33)
           TabPage2.Controls.Add(SwCycleButton35)
           TabPage2.Controls.Add(SwCycleButton41)
           TabPage2.Controls.Add(SwCycleButton43)
           TabPage2.Controls.Add(SwCheckBox30)
           TabPage2.Controls.Add(SwPanel74)
           TabPage2.Controls.Add(SwLabel117)
           TabPage2.Controls.Add(SwTextBox1)
           TabPage2.Controls.Add(SwPanel37)
           TabPage2.Controls.Add(SwLabel15)
           TabPage2.Controls.Add(SwLabel14)
           TabPage2.Controls.Add(Panel20)
           TabPage2.Controls.Add(Panel8)
           TabPage2.Controls.Add(SwLabel30)
           TabPage2.Controls.Add(SwLabel35)
           TabPage2.Controls.Add(Panel1)
           TabPage2.Controls.Add(Panel2)
           TabPage2.Controls.Add(Panel3)
           TabPage2.Controls.Add(SwPanel19)
           TabPage2.Controls.Add(Panel5)
           TabPage2.Controls.Add(SwLabel38)
           TabPage2.Controls.Add(SwLabel40)
           TabPage2.Controls.Add(Panel6)
           TabPage2.Controls.Add(Panel7)
           TabPage2.Controls.Add(SwLabel41)
           TabPage2.Controls.Add(Panel21)
           TabPage2.Controls.Add(Panel9)
           TabPage2.Controls.Add(SwLabel49)
           TabPage2.Controls.Add(SwLabel50)
           TabPage2.Controls.Add(SwLabel51)
           TabPage2.Controls.Add(SwLabel52)
           TabPage2.Controls.Add(SwLabel53)
           TabPage2.Controls.Add(SwLabel54)
           TabPage2.Controls.Add(SwLabel55)
           TabPage2.Location = New System.Drawing.Point(4, 27)
           TabPage2.Name = "TabPage2"
           TabPage2.Size = New System.Drawing.Size(856, 513)
           TabPage2.TabIndex = 5
           TabPage2.Text = "Shoulder"
           ' 
           ' SwCycleButton53
           ' 
           SwCycleButton53.ButtonType = swCycleButton.ButtonTypeEnum.GradeButton
           SwCycleButton53.Location = New System.Drawing.Point(440, 352)
           SwCycleButton53.Name = "SwCycleButton53"
           SwCycleButton53.Size = New System.Drawing.Size(88, 23)
           SwCycleButton53.TabIndex = 343
           SwCycleButton53.Text = "Grade ?"
           SwCycleButton53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
           SwCycleButton53.ZColumnName = "tenshobig_det"
           SwCycleButton53.ZDatabaseValue = ""
           ' 
           ' SwCycleButton55
           ' 
           SwCycleButton55.ButtonType = swCycleButton.ButtonTypeEnum.GradeButton
           SwCycleButton55.Location = New System.Drawing.Point(440, 320)
           SwCycleButton55.Name = "SwCycleButton55"
           SwCycleButton55.Size = New System.Drawing.Size(88, 23)
           SwCycleButton55.TabIndex = 341
           SwCycleButton55.Text = "Grade ?"
           SwCycleButton55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
           SwCycleButton55.ZColumnName = "tenshobur_det"
           SwCycleButton55.ZDatabaseValue = ""
           ' 
           ' SwCycleButton57
           ' 
           SwCycleButton57.ButtonType = swCycleButton.ButtonTypeEnum.GradeButton
           SwCycleButton57.Location = New System.Drawing.Point(440, 288)
           SwCycleButton57.Name = "SwCycleButton57"
           SwCycleButton57.Size = New System.Drawing.Size(88, 23)
           SwCycleButton57.TabIndex = 339
           SwCycleButton57.Text = "Grade ?"
           SwCycleButton57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
           SwCycleButton57.ZColumnName = "tenshocor_det"
           SwCycleButton57.ZDatabaseValue = ""
           ' 
           ' SwCycleButton45
           ' 
           SwCycleButton45.ButtonType = swCycleButton.ButtonTypeEnum.GradeButton
           SwCycleButton45.Location = New System.Drawing.Point(440, 256)
           SwCycleButton45.Name = "SwCycleButton45"
           SwCycleButton45.Size = New System.Drawing.Size(88, 23)
           SwCycleButton45.TabIndex = 337
           SwCycleButton45.Text = "Grade ?"
           SwCycleButton45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
           SwCycleButton45.ZColumnName = "tenshoacr_det"
           SwCycleButton45.ZDatabaseValue = ""
           ' 
           ' SwCycleButton47
           ' 
           SwCycleButton47.ButtonType = swCycleButton.ButtonTypeEnum.GradeButton
           SwCycleButton47.Location = New System.Drawing.Point(440, 224)
           SwCycleButton47.Name = "SwCycleButton47"
           SwCycleButton47.Size = New System.Drawing.Size(88, 23)
           SwCycleButton47.TabIndex = 335
           SwCycleButton47.Text = "Grade ?"
           SwCycleButton47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
           SwCycleButton47.ZColumnName = "tenshobic_det"
           SwCycleButton47.ZDatabaseValue = ""
           ' 
           ' SwCycleButton49
           ' 
           SwCycleButton49.ButtonType = swCycleButton.ButtonTypeEnum.GradeButton
           SwCycleButton49.Location = New System.Drawing.Point(440, 192)
           SwCycleButton49.Name = "SwCycleButton49"
           SwCycleButton49.Size = New System.Drawing.Size(88, 23)
           SwCycleButton49.TabIndex = 333
           SwCycleButton49.Text = "Grade ?"
           SwCycleButton49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
           SwCycleButton49.ZColumnName = "tenshoacj_det"
           SwCycleButton49.ZDatabaseValue = ""
           ' 
           ' SwCycleButton51
           ' 
           SwCycleButton51.ButtonType = swCycleButton.ButtonTypeEnum.GradeButton
           SwCycleButton51.Location = New System.Drawing.Point(440, 160)
           SwCycleButton51.Name = "SwCycleButton51"
           SwCycleButton51.Size = New System.Drawing.Size(88, 23)
           SwCycleButton51.TabIndex = 331
           SwCycleButton51.Text = "Grade ?"
           SwCycleButton51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
           SwCycleButton51.ZColumnName = "tenshodel_det"
           SwCycleButton51.ZDatabaseValue = ""
           ' 
           ' SwCycleButton33
           ' 
           SwCycleButton33.ButtonType = swCycleButton.ButtonTypeEnum.GradeButton
           SwCycleButton33.Location = New System.Drawing.Point(440, 128)
           SwCycleButton33.Name = "SwCycleButton33"
           SwCycleButton33.Size = New System.Drawing.Size(88, 23)
           SwCycleButton33.TabIndex = 329
           SwCycleButton33.Text = "Grade ?"
           SwCycleButton33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
           SwCycleButton33.ZColumnName = "tenshoinf_det"
           SwCycleButton33.ZDatabaseValue = ""
           ' 
           ' SwCycleButton35
           ' 
           SwCycleButton35.ButtonType = swCycleButton.ButtonTypeEnum.GradeButton
           SwCycleButton35.Location = New System.Drawing.Point(440, 96)
           SwCycleButton35.Name = "SwCycleButton35"
           SwCycleButton35.Size = New System.Drawing.Size(88, 23)
           SwCycleButton35.TabIndex = 327
           SwCycleButton35.Text = "Grade ?"
           SwCycleButton35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
           SwCycleButton35.ZColumnName = "tenshosup_det"
           SwCycleButton35.ZDatabaseValue = ""
           ' 
           ' SwCycleButton41
           ' 
           SwCycleButton41.ButtonType = swCycleButton.ButtonTypeEnum.GradeButton
           SwCycleButton41.Location = New System.Drawing.Point(440, 64)
           SwCycleButton41.Name = "SwCycleButton41"
           SwCycleButton41.Size = New System.Drawing.Size(88, 23)
           SwCycleButton41.TabIndex = 325
           SwCycleButton41.Text = "Grade ?"
           SwCycleButton41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
           SwCycleButton41.ZColumnName = "tenshotrm_det"
           SwCycleButton41.ZDatabaseValue = ""
           ' 
           ' SwCycleButton43
           ' 
           SwCycleButton43.ButtonType = swCycleButton.ButtonTypeEnum.GradeButton
           SwCycleButton43.Location = New System.Drawing.Point(440, 32)
           SwCycleButton43.Name = "SwCycleButton43"
           SwCycleButton43.Size = New System.Drawing.Size(88, 23)
           SwCycleButton43.TabIndex = 321
           SwCycleButton43.Text = "Grade ?"
           SwCycleButton43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
           SwCycleButton43.ZColumnName = "tenshoter_det"
           SwCycleButton43.ZDatabaseValue = ""
           ' 
           ' SwCheckBox30
           ' 
           SwCheckBox30.BackColor = System.Drawing.Color.Transparent
           SwCheckBox30.Location = New System.Drawing.Point(400, 384)
           SwCheckBox30.Name = "SwCheckBox30"
           SwCheckBox30.Size = New System.Drawing.Size(88, 24)
           SwCheckBox30.TabIndex = 296
           SwCheckBox30.Text = "Painful?"
           SwCheckBox30.ZCheckedColor = 0
           SwCheckBox30.ZColumnName = "romshopain"
           SwCheckBox30.ZControlId = 0
           SwCheckBox30.ZDatabaseValue = Nothing
           SwCheckBox30.ZIsKey = False
           SwCheckBox30.ZSaveValue = Nothing
           SwCheckBox30.ZTableName = Nothing
           ' 
           ' SwPanel74
           ' 
           SwPanel74.BackColor = System.Drawing.Color.Transparent
           SwPanel74.Controls.Add(SwRadioButton253)
           SwPanel74.Controls.Add(SwRadioButton254)
           SwPanel74.Controls.Add(SwRadioButton255)
           SwPanel74.Location = New System.Drawing.Point(104, 384)
           SwPanel74.Name = "SwPanel74"
           SwPanel74.Size = New System.Drawing.Size(272, 24)
           SwPanel74.TabIndex = 295
           SwPanel74.ZPanelType = swPanel.PanelType.RadioButtonPanel
           ' 
           ' SwRadioButton253
           ' 
           SwRadioButton253.BackColor = System.Drawing.Color.Transparent
           SwRadioButton253.Location = New System.Drawing.Point(0, 0)
           SwRadioButton253.Name = "SwRadioButton253"
           SwRadioButton253.Size = New System.Drawing.Size(96, 24)
           SwRadioButton253.TabIndex = 12
           SwRadioButton253.Text = "Increased"
           SwRadioButton253.ZCheckedColor = 0
           SwRadioButton253.ZColumnName = "romsho_status"
           SwRadioButton253.ZControlId = 0
           SwRadioButton253.ZDatabaseValue = Nothing
           SwRadioButton253.ZFamily = 1
           SwRadioButton253.ZIsKey = False
           SwRadioButton253.ZSaveValue = Nothing
           SwRadioButton253.ZTableName = Nothing
           ' 
           ' SwRadioButton254
           ' 
           SwRadioButton254.BackColor = System.Drawing.Color.Transparent
           SwRadioButton254.Location = New System.Drawing.Point(208, 0)
           SwRadioButton254.Name = "SwRadioButton254"
           SwRadioButton254.Size = New System.Drawing.Size(64, 24)
           SwRadioButton254.TabIndex = 14
           SwRadioButton254.Text = "Same"
           SwRadioButton254.ZCheckedColor = 0
           SwRadioButton254.ZColumnName = "romsho_status"
           SwRadioButton254.ZControlId = 0
           SwRadioButton254.ZDatabaseValue = Nothing
           SwRadioButton254.ZFamily = 0
           SwRadioButton254.ZIsKey = False
           SwRadioButton254.ZSaveValue = Nothing
           SwRadioButton254.ZTableName = Nothing
           ' 
           ' SwRadioButton255
           ' 
           SwRadioButton255.BackColor = System.Drawing.Color.Transparent
           SwRadioButton255.Location = New System.Drawing.Point(96, 0)
           SwRadioButton255.Name = "SwRadioButton255"
           SwRadioButton255.Size = New System.Drawing.Size(112, 24)
           SwRadioButton255.TabIndex = 13
           SwRadioButton255.Text = "Decreased"
           SwRadioButton255.ZCheckedColor = 0
           SwRadioButton255.ZColumnName = "romsho_status"
           SwRadioButton255.ZControlId = 0
           SwRadioButton255.ZDatabaseValue = Nothing
           SwRadioButton255.ZFamily = 0
           SwRadioButton255.ZIsKey = False
           SwRadioButton255.ZSaveValue = Nothing
           SwRadioButton255.ZTableName = Nothing
           ' 
           ' SwLabel117
           ' 
           SwLabel117.BackColor = System.Drawing.Color.Transparent
           SwLabel117.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           SwLabel117.ForeColor = System.Drawing.Color.RoyalBlue
           SwLabel117.Location = New System.Drawing.Point(8, 384)
           SwLabel117.Name = "SwLabel117"
           SwLabel117.Size = New System.Drawing.Size(80, 24)
           SwLabel117.TabIndex = 294
           SwLabel117.Text = "ROM:"
           SwLabel117.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
           ' 
           ' SwTextBox1
           ' 
           SwTextBox1.BackColor = System.Drawing.Color.PapayaWhip
           SwTextBox1.Location = New System.Drawing.Point(104, 432)
           SwTextBox1.Multiline = True
           SwTextBox1.Name = "SwTextBox1"
           SwTextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
           SwTextBox1.Size = New System.Drawing.Size(416, 48)
           SwTextBox1.TabIndex = 204
           SwTextBox1.Text = ""
           SwTextBox1.Z_Val_FieldReference = Nothing
           SwTextBox1.Z_Val_MaskEdit = ""
           SwTextBox1.Z_Val_RegExPattern = swTextBox.RegularExpressionModes.None
           SwTextBox1.Z_Val_Required = False
           SwTextBox1.Z_Val_ShowErrorIcon = False
           SwTextBox1.Z_Val_ValidationMode = swTextBox.ValidationModes.None
           SwTextBox1.Z_Val_ValidText = Nothing
           SwTextBox1.ZColumnName = "swellshoar"
           SwTextBox1.ZControlId = 0
           SwTextBox1.ZDataType = Nothing
           SwTextBox1.ZIsKey = False
           SwTextBox1.ZNotesMiscKey = False
           SwTextBox1.ZScreenPartId = 13
           SwTextBox1.ZTableName = Nothing
           ' 
           ' SwPanel37
           ' 
           SwPanel37.BackColor = System.Drawing.Color.Transparent
           SwPanel37.Controls.Add(SwRadioButton283)
           SwPanel37.Controls.Add(SwRadioButton142)
           SwPanel37.Controls.Add(SwRadioButton143)
           SwPanel37.Controls.Add(SwRadioButton144)
           SwPanel37.Location = New System.Drawing.Point(104, 408)
           SwPanel37.Name = "SwPanel37"
           SwPanel37.Size = New System.Drawing.Size(384, 24)
           SwPanel37.TabIndex = 203
           SwPanel37.ZPanelType = swPanel.PanelType.RadioButtonPanel
           ' 
           ' SwRadioButton283
           ' 
           SwRadioButton283.BackColor = System.Drawing.Color.Transparent
           SwRadioButton283.Location = New System.Drawing.Point(296, 0)
           SwRadioButton283.Name = "SwRadioButton283"
           SwRadioButton283.Size = New System.Drawing.Size(88, 24)
           SwRadioButton283.TabIndex = 15
           SwRadioButton283.Text = "Resolved"
           SwRadioButton283.ZCheckedColor = 0
           SwRadioButton283.ZColumnName = "swellsho_status"
           SwRadioButton283.ZControlId = 0
           SwRadioButton283.ZDatabaseValue = Nothing
           SwRadioButton283.ZFamily = 0
           SwRadioButton283.ZIsKey = False
           SwRadioButton283.ZSaveValue = Nothing
           SwRadioButton283.ZTableName = Nothing
           ' 
           ' SwRadioButton142
           ' 
           SwRadioButton142.BackColor = System.Drawing.Color.Transparent
           SwRadioButton142.Location = New System.Drawing.Point(0, 0)
           SwRadioButton142.Name = "SwRadioButton142"
           SwRadioButton142.Size = New System.Drawing.Size(96, 24)
           SwRadioButton142.TabIndex = 12
           SwRadioButton142.Text = "Increased"
           SwRadioButton142.ZCheckedColor = 0
           SwRadioButton142.ZColumnName = "swellsho_status"
           SwRadioButton142.ZControlId = 0
           SwRadioButton142.ZDatabaseValue = Nothing
           SwRadioButton142.ZFamily = 1
           SwRadioButton142.ZIsKey = False
           SwRadioButton142.ZSaveValue = Nothing
           SwRadioButton142.ZTableName = Nothing
           ' 
           ' SwRadioButton143
           ' 
           SwRadioButton143.BackColor = System.Drawing.Color.Transparent
           SwRadioButton143.Location = New System.Drawing.Point(208, 0)
           SwRadioButton143.Name = "SwRadioButton143"
           SwRadioButton143.Size = New System.Drawing.Size(64, 24)
           SwRadioButton143.TabIndex = 14
           SwRadioButton143.Text = "Same"
           SwRadioButton143.ZCheckedColor = 0
           SwRadioButton143.ZColumnName = "swellsho_status"
           SwRadioButton143.ZControlId = 0
           SwRadioButton143.ZDatabaseValue = Nothing
           SwRadioButton143.ZFamily = 0
           SwRadioButton143.ZIsKey = False
           SwRadioButton143.ZSaveValue = Nothing
           SwRadioButton143.ZTableName = Nothing
           ' 
           ' SwRadioButton144
           ' 
           SwRadioButton144.BackColor = System.Drawing.Color.Transparent
           SwRadioButton144.Location = New System.Drawing.Point(96, 0)
           SwRadioButton144.Name = "SwRadioButton144"
           SwRadioButton144.Size = New System.Drawing.Size(112, 24)
           SwRadioButton144.TabIndex = 13
           SwRadioButton144.Text = "Decreased"
           SwRadioButton144.ZCheckedColor = 0
           SwRadioButton144.ZColumnName = "swellsho_status"
           SwRadioButton144.ZControlId = 0
           SwRadioButton144.ZDatabaseValue = Nothing
           SwRadioButton144.ZFamily = 0
           SwRadioButton144.ZIsKey = False
           SwRadioButton144.ZSaveValue = Nothing
           SwRadioButton144.ZTableName = Nothing
           ' 
           ' SwLabel15
           ' 
           SwLabel15.BackColor = System.Drawing.Color.Transparent
           SwLabel15.Location = New System.Drawing.Point(24, 432)
           SwLabel15.Name = "SwLabel15"
           SwLabel15.Size = New System.Drawing.Size(56, 23)
           SwLabel15.TabIndex = 202
           SwLabel15.Text = "Notes:"
           SwLabel15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
           ' 
           ' SwLabel14
           ' 
           SwLabel14.BackColor = System.Drawing.Color.Transparent
           SwLabel14.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           SwLabel14.ForeColor = System.Drawing.Color.RoyalBlue
           SwLabel14.Location = New System.Drawing.Point(8, 408)
           SwLabel14.Name = "SwLabel14"
           SwLabel14.Size = New System.Drawing.Size(80, 23)
           SwLabel14.TabIndex = 74
           SwLabel14.Text = "Swelling:"
           SwLabel14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
           ' 
           ' Panel20
           ' 
           Panel20.BackColor = System.Drawing.Color.Transparent
           Panel20.Controls.Add(SwRadioButton58)
           Panel20.Controls.Add(SwRadioButton59)
           Panel20.Controls.Add(SwRadioButton60)
           Panel20.Location = New System.Drawing.Point(200, 288)
           Panel20.Name = "Panel20"
           Panel20.Size = New System.Drawing.Size(224, 24)
           Panel20.TabIndex = 71
           Panel20.ZPanelType = swPanel.PanelType.RadioButtonPanel
           ' 
           ' SwRadioButton58
           ' 
           SwRadioButton58.BackColor = System.Drawing.Color.Transparent
           SwRadioButton58.Location = New System.Drawing.Point(0, 0)
           SwRadioButton58.Name = "SwRadioButton58"
           SwRadioButton58.Size = New System.Drawing.Size(80, 24)
           SwRadioButton58.TabIndex = 12
           SwRadioButton58.Text = "Left"
           SwRadioButton58.ZCheckedColor = 0
           SwRadioButton58.ZColumnName = "tenshocor"
           SwRadioButton58.ZControlId = 0
           SwRadioButton58.ZDatabaseValue = Nothing
           SwRadioButton58.ZFamily = 1
           SwRadioButton58.ZIsKey = False
           SwRadioButton58.ZSaveValue = Nothing
           SwRadioButton58.ZTableName = Nothing
           ' 
           ' SwRadioButton59
           ' 
           SwRadioButton59.BackColor = System.Drawing.Color.Transparent
           SwRadioButton59.Location = New System.Drawing.Point(160, 0)
           SwRadioButton59.Name = "SwRadioButton59"
           SwRadioButton59.Size = New System.Drawing.Size(64, 24)
           SwRadioButton59.TabIndex = 14
           SwRadioButton59.Text = "Both"
           SwRadioButton59.ZCheckedColor = 0
           SwRadioButton59.ZColumnName = "tenshocor"
           SwRadioButton59.ZControlId = 0
           SwRadioButton59.ZDatabaseValue = Nothing
           SwRadioButton59.ZFamily = 0
           SwRadioButton59.ZIsKey = False
           SwRadioButton59.ZSaveValue = Nothing
           SwRadioButton59.ZTableName = Nothing
           ' 
           ' SwRadioButton60
           ' 
           SwRadioButton60.BackColor = System.Drawing.Color.Transparent
           SwRadioButton60.Location = New System.Drawing.Point(80, 0)
           SwRadioButton60.Name = "SwRadioButton60"
           SwRadioButton60.Size = New System.Drawing.Size(80, 24)
           SwRadioButton60.TabIndex = 13
           SwRadioButton60.Text = "Right"
           SwRadioButton60.ZCheckedColor = 0
           SwRadioButton60.ZColumnName = "tenshocor"
           SwRadioButton60.ZControlId = 0
           SwRadioButton60.ZDatabaseValue = Nothing
           SwRadioButton60.ZFamily = 0
           SwRadioButton60.ZIsKey = False
           SwRadioButton60.ZSaveValue = Nothing
           SwRadioButton60.ZTableName = Nothing
           ' 
           ' Panel8
           ' 
           Panel8.BackColor = System.Drawing.Color.Transparent
           Panel8.Controls.Add(SwRadioButton73)
           Panel8.Controls.Add(SwRadioButton74)
           Panel8.Controls.Add(SwRadioButton75)
           Panel8.Location = New System.Drawing.Point(200, 320)
           Panel8.Name = "Panel8"
           Panel8.Size = New System.Drawing.Size(224, 24)
           Panel8.TabIndex = 68
           Panel8.ZPanelType = swPanel.PanelType.RadioButtonPanel
           ' 
           ' SwRadioButton73
           ' 
           SwRadioButton73.BackColor = System.Drawing.Color.Transparent
           SwRadioButton73.Location = New System.Drawing.Point(0, 0)
           SwRadioButton73.Name = "SwRadioButton73"
           SwRadioButton73.Size = New System.Drawing.Size(80, 24)
           SwRadioButton73.TabIndex = 12
           SwRadioButton73.Text = "Left"
           SwRadioButton73.ZCheckedColor = 0
           SwRadioButton73.ZColumnName = "tenshobur"
           SwRadioButton73.ZControlId = 0
           SwRadioButton73.ZDatabaseValue = Nothing
           SwRadioButton73.ZFamily = 1
           SwRadioButton73.ZIsKey = False
           SwRadioButton73.ZSaveValue = Nothing
           SwRadioButton73.ZTableName = Nothing
           ' 
           ' SwRadioButton74
           ' 
           SwRadioButton74.BackColor = System.Drawing.Color.Transparent
           SwRadioButton74.Location = New System.Drawing.Point(160, 0)
           SwRadioButton74.Name = "SwRadioButton74"
           SwRadioButton74.Size = New System.Drawing.Size(64, 24)
           SwRadioButton74.TabIndex = 14
           SwRadioButton74.Text = "Both"
           SwRadioButton74.ZCheckedColor = 0
           SwRadioButton74.ZColumnName = "tenshobur"
           SwRadioButton74.ZControlId = 0
           SwRadioButton74.ZDatabaseValue = Nothing
           SwRadioButton74.ZFamily = 0
           SwRadioButton74.ZIsKey = False
           SwRadioButton74.ZSaveValue = Nothing
           SwRadioButton74.ZTableName = Nothing
           ' 
           ' SwRadioButton75
           ' 
           SwRadioButton75.BackColor = System.Drawing.Color.Transparent
           SwRadioButton75.Location = New System.Drawing.Point(80, 0)
           SwRadioButton75.Name = "SwRadioButton75"
           SwRadioButton75.Size = New System.Drawing.Size(80, 24)
           SwRadioButton75.TabIndex = 13
           SwRadioButton75.Text = "Right"
           SwRadioButton75.ZCheckedColor = 0
           SwRadioButton75.ZColumnName = "tenshobur"
           SwRadioButton75.ZControlId = 0
           SwRadioButton75.ZDatabaseValue = Nothing
           SwRadioButton75.ZFamily = 0
           SwRadioButton75.ZIsKey = False
           SwRadioButton75.ZSaveValue = Nothing
           SwRadioButton75.ZTableName = Nothing
           ' 
           ' SwLabel30
           ' 
           SwLabel30.BackColor = System.Drawing.Color.Transparent
           SwLabel30.Location = New System.Drawing.Point(32, 320)
           SwLabel30.Name = "SwLabel30"
           SwLabel30.Size = New System.Drawing.Size(128, 23)
           SwLabel30.TabIndex = 59
           SwLabel30.Text = "Bursa:"
           SwLabel30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
           ' 
           ' SwLabel35
           ' 
           SwLabel35.BackColor = System.Drawing.Color.Transparent
           SwLabel35.Location = New System.Drawing.Point(32, 256)
           SwLabel35.Name = "SwLabel35"
           SwLabel35.Size = New System.Drawing.Size(136, 23)
           SwLabel35.TabIndex = 60
           SwLabel35.Text = "Acromial Process:"
           SwLabel35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
           ' 
           ' Panel1
           ' 
           Panel1.BackColor = System.Drawing.Color.Transparent
           Panel1.Controls.Add(SwRadioButton76)
           Panel1.Controls.Add(SwRadioButton77)
           Panel1.Controls.Add(SwRadioButton78)
           Panel1.Location = New System.Drawing.Point(200, 32)
           Panel1.Name = "Panel1"
           Panel1.Size = New System.Drawing.Size(224, 24)
           Panel1.TabIndex = 61
           Panel1.ZPanelType = swPanel.PanelType.RadioButtonPanel
           ' 
           ' SwRadioButton76
           ' 
           SwRadioButton76.BackColor = System.Drawing.Color.Transparent
           SwRadioButton76.Location = New System.Drawing.Point(0, 0)
           SwRadioButton76.Name = "SwRadioButton76"
           SwRadioButton76.Size = New System.Drawing.Size(80, 24)
           SwRadioButton76.TabIndex = 12
           SwRadioButton76.Text = "Left"
           SwRadioButton76.ZCheckedColor = 0
           SwRadioButton76.ZColumnName = "tenshoter"
           SwRadioButton76.ZControlId = 0
           SwRadioButton76.ZDatabaseValue = Nothing
           SwRadioButton76.ZFamily = 1
           SwRadioButton76.ZIsKey = False
           SwRadioButton76.ZSaveValue = Nothing
           SwRadioButton76.ZTableName = Nothing
           ' 
           ' SwRadioButton77
           ' 
           SwRadioButton77.BackColor = System.Drawing.Color.Transparent
           SwRadioButton77.Location = New System.Drawing.Point(160, 0)
           SwRadioButton77.Name = "SwRadioButton77"
           SwRadioButton77.Size = New System.Drawing.Size(64, 24)
           SwRadioButton77.TabIndex = 14
           SwRadioButton77.Text = "Both"
           SwRadioButton77.ZCheckedColor = 0
           SwRadioButton77.ZColumnName = "tenshoter"
           SwRadioButton77.ZControlId = 0
           SwRadioButton77.ZDatabaseValue = Nothing
           SwRadioButton77.ZFamily = 0
           SwRadioButton77.ZIsKey = False
           SwRadioButton77.ZSaveValue = Nothing
           SwRadioButton77.ZTableName = Nothing
           ' 
           ' SwRadioButton78
           ' 
           SwRadioButton78.BackColor = System.Drawing.Color.Transparent
           SwRadioButton78.Location = New System.Drawing.Point(80, 0)
           SwRadioButton78.Name = "SwRadioButton78"
           SwRadioButton78.Size = New System.Drawing.Size(80, 24)
           SwRadioButton78.TabIndex = 13
           SwRadioButton78.Text = "Right"
           SwRadioButton78.ZCheckedColor = 0
           SwRadioButton78.ZColumnName = "tenshoter"
           SwRadioButton78.ZControlId = 0
           SwRadioButton78.ZDatabaseValue = Nothing
           SwRadioButton78.ZFamily = 0
           SwRadioButton78.ZIsKey = False
           SwRadioButton78.ZSaveValue = Nothing
           SwRadioButton78.ZTableName = Nothing
           ' 
           ' Panel2
           ' 
           Panel2.BackColor = System.Drawing.Color.Transparent
           Panel2.Controls.Add(SwRadioButton79)
           Panel2.Controls.Add(SwRadioButton80)
           Panel2.Controls.Add(SwRadioButton81)
           Panel2.Location = New System.Drawing.Point(200, 96)
           Panel2.Name = "Panel2"
           Panel2.Size = New System.Drawing.Size(224, 24)
           Panel2.TabIndex = 62
           Panel2.ZPanelType = swPanel.PanelType.RadioButtonPanel
           ' 
           ' SwRadioButton79
           ' 
           SwRadioButton79.BackColor = System.Drawing.Color.Transparent
           SwRadioButton79.Location = New System.Drawing.Point(0, 0)
           SwRadioButton79.Name = "SwRadioButton79"
           SwRadioButton79.Size = New System.Drawing.Size(80, 24)
           SwRadioButton79.TabIndex = 12
           SwRadioButton79.Text = "Left"
           SwRadioButton79.ZCheckedColor = 0
           SwRadioButton79.ZColumnName = "tenshosup"
           SwRadioButton79.ZControlId = 0
           SwRadioButton79.ZDatabaseValue = Nothing
           SwRadioButton79.ZFamily = 1
           SwRadioButton79.ZIsKey = False
           SwRadioButton79.ZSaveValue = Nothing
           SwRadioButton79.ZTableName = Nothing
           ' 
           ' SwRadioButton80
           ' 
           SwRadioButton80.BackColor = System.Drawing.Color.Transparent
           SwRadioButton80.Location = New System.Drawing.Point(160, 0)
           SwRadioButton80.Name = "SwRadioButton80"
           SwRadioButton80.Size = New System.Drawing.Size(64, 24)
           SwRadioButton80.TabIndex = 14
           SwRadioButton80.Text = "Both"
           SwRadioButton80.ZCheckedColor = 0
           SwRadioButton80.ZColumnName = "tenshosup"
           SwRadioButton80.ZControlId = 0
           SwRadioButton80.ZDatabaseValue = Nothing
           SwRadioButton80.ZFamily = 0
           SwRadioButton80.ZIsKey = False
           SwRadioButton80.ZSaveValue = Nothing
           SwRadioButton80.ZTableName = Nothing
           ' 
           ' SwRadioButton81
           ' 
           SwRadioButton81.BackColor = System.Drawing.Color.Transparent
           SwRadioButton81.Location = New System.Drawing.Point(80, 0)
           SwRadioButton81.Name = "SwRadioButton81"
           SwRadioButton81.Size = New System.Drawing.Size(80, 24)
           SwRadioButton81.TabIndex = 13
           SwRadioButton81.Text = "Right"
           SwRadioButton81.ZCheckedColor = 0
           SwRadioButton81.ZColumnName = "tenshosup"
           SwRadioButton81.ZControlId = 0
           SwRadioButton81.ZDatabaseValue = Nothing
           SwRadioButton81.ZFamily = 0
           SwRadioButton81.ZIsKey = False
           SwRadioButton81.ZSaveValue = Nothing
           SwRadioButton81.ZTableName = Nothing
           ' 
           ' Panel3
           ' 
           Panel3.BackColor = System.Drawing.Color.Transparent
           Panel3.Controls.Add(SwRadioButton88)
           Panel3.Controls.Add(SwRadioButton89)
           Panel3.Controls.Add(SwRadioButton90)
           Panel3.Location = New System.Drawing.Point(200, 128)
           Panel3.Name = "Panel3"
           Panel3.Size = New System.Drawing.Size(224, 24)
           Panel3.TabIndex = 63
           Panel3.ZPanelType = swPanel.PanelType.RadioButtonPanel
           ' 
           ' SwRadioButton88
           ' 
           SwRadioButton88.BackColor = System.Drawing.Color.Transparent
           SwRadioButton88.Location = New System.Drawing.Point(0, 0)
           SwRadioButton88.Name = "SwRadioButton88"
           SwRadioButton88.Size = New System.Drawing.Size(80, 24)
           SwRadioButton88.TabIndex = 12
           SwRadioButton88.Text = "Left"
           SwRadioButton88.ZCheckedColor = 0
           SwRadioButton88.ZColumnName = "tenshoinf"
           SwRadioButton88.ZControlId = 0
           SwRadioButton88.ZDatabaseValue = Nothing
           SwRadioButton88.ZFamily = 1
           SwRadioButton88.ZIsKey = False
           SwRadioButton88.ZSaveValue = Nothing
           SwRadioButton88.ZTableName = Nothing
           ' 
           ' SwRadioButton89
           ' 
           SwRadioButton89.BackColor = System.Drawing.Color.Transparent
           SwRadioButton89.Location = New System.Drawing.Point(160, 0)
           SwRadioButton89.Name = "SwRadioButton89"
           SwRadioButton89.Size = New System.Drawing.Size(64, 24)
           SwRadioButton89.TabIndex = 14
           SwRadioButton89.Text = "Both"
           SwRadioButton89.ZCheckedColor = 0
           SwRadioButton89.ZColumnName = "tenshoinf"
           SwRadioButton89.ZControlId = 0
           SwRadioButton89.ZDatabaseValue = Nothing
           SwRadioButton89.ZFamily = 0
           SwRadioButton89.ZIsKey = False
           SwRadioButton89.ZSaveValue = Nothing
           SwRadioButton89.ZTableName = Nothing
           ' 
           ' SwRadioButton90
           ' 
           SwRadioButton90.BackColor = System.Drawing.Color.Transparent
           SwRadioButton90.Location = New System.Drawing.Point(80, 0)
           SwRadioButton90.Name = "SwRadioButton90"
           SwRadioButton90.Size = New System.Drawing.Size(80, 24)
           SwRadioButton90.TabIndex = 13
           SwRadioButton90.Text = "Right"
           SwRadioButton90.ZCheckedColor = 0
           SwRadioButton90.ZColumnName = "tenshoinf"
           SwRadioButton90.ZControlId = 0
           SwRadioButton90.ZDatabaseValue = Nothing
           SwRadioButton90.ZFamily = 0
           SwRadioButton90.ZIsKey = False
           SwRadioButton90.ZSaveValue = Nothing
           SwRadioButton90.ZTableName = Nothing
           ' 
           ' SwPanel19
           ' 
           SwPanel19.BackColor = System.Drawing.Color.Transparent
           SwPanel19.Controls.Add(SwRadioButton97)
           SwPanel19.Controls.Add(SwRadioButton98)
           SwPanel19.Controls.Add(SwRadioButton99)
           SwPanel19.Location = New System.Drawing.Point(200, 224)
           SwPanel19.Name = "SwPanel19"
           SwPanel19.Size = New System.Drawing.Size(224, 24)
           SwPanel19.TabIndex = 66
           SwPanel19.ZPanelType = swPanel.PanelType.RadioButtonPanel
           ' 
           ' SwRadioButton97
           ' 
           SwRadioButton97.BackColor = System.Drawing.Color.Transparent
           SwRadioButton97.Location = New System.Drawing.Point(0, 0)
           SwRadioButton97.Name = "SwRadioButton97"
           SwRadioButton97.Size = New System.Drawing.Size(80, 24)
           SwRadioButton97.TabIndex = 12
           SwRadioButton97.Text = "Left"
           SwRadioButton97.ZCheckedColor = 0
           SwRadioButton97.ZColumnName = "tenshobic"
           SwRadioButton97.ZControlId = 0
           SwRadioButton97.ZDatabaseValue = Nothing
           SwRadioButton97.ZFamily = 1
           SwRadioButton97.ZIsKey = False
           SwRadioButton97.ZSaveValue = Nothing
           SwRadioButton97.ZTableName = Nothing
           ' 
           ' SwRadioButton98
           ' 
           SwRadioButton98.BackColor = System.Drawing.Color.Transparent
           SwRadioButton98.Location = New System.Drawing.Point(160, 0)
           SwRadioButton98.Name = "SwRadioButton98"
           SwRadioButton98.Size = New System.Drawing.Size(64, 24)
           SwRadioButton98.TabIndex = 14
           SwRadioButton98.Text = "Both"
           SwRadioButton98.ZCheckedColor = 0
           SwRadioButton98.ZColumnName = "tenshobic"
           SwRadioButton98.ZControlId = 0
           SwRadioButton98.ZDatabaseValue = Nothing
           SwRadioButton98.ZFamily = 0
           SwRadioButton98.ZIsKey = False
           SwRadioButton98.ZSaveValue = Nothing
           SwRadioButton98.ZTableName = Nothing
           ' 
           ' SwRadioButton99
           ' 
           SwRadioButton99.BackColor = System.Drawing.Color.Transparent
           SwRadioButton99.Location = New System.Drawing.Point(80, 0)
           SwRadioButton99.Name = "SwRadioButton99"
           SwRadioButton99.Size = New System.Drawing.Size(80, 24)
           SwRadioButton99.TabIndex = 13
           SwRadioButton99.Text = "Right"
           SwRadioButton99.ZCheckedColor = 0
           SwRadioButton99.ZColumnName = "tenshobic"
           SwRadioButton99.ZControlId = 0
           SwRadioButton99.ZDatabaseValue = Nothing
           SwRadioButton99.ZFamily = 0
           SwRadioButton99.ZIsKey = False
           SwRadioButton99.ZSaveValue = Nothing
           SwRadioButton99.ZTableName = Nothing
           ' 
           ' Panel5
           ' 
           Panel5.BackColor = System.Drawing.Color.Transparent
           Panel5.Controls.Add(SwRadioButton106)
           Panel5.Controls.Add(SwRadioButton107)
           Panel5.Controls.Add(SwRadioButton108)
           Panel5.Location = New System.Drawing.Point(200, 192)
           Panel5.Name = "Panel5"
           Panel5.Size = New System.Drawing.Size(224, 24)
           Panel5.TabIndex = 65
           Panel5.ZPanelType = swPanel.PanelType.RadioButtonPanel
           ' 
           ' SwRadioButton106
           ' 
           SwRadioButton106.BackColor = System.Drawing.Color.Transparent
           SwRadioButton106.Location = New System.Drawing.Point(0, 0)
           SwRadioButton106.Name = "SwRadioButton106"
           SwRadioButton106.Size = New System.Drawing.Size(80, 24)
           SwRadioButton106.TabIndex = 12
           SwRadioButton106.Text = "Left"
           SwRadioButton106.ZCheckedColor = 0
           SwRadioButton106.ZColumnName = "tenshoacj"
           SwRadioButton106.ZControlId = 0
           SwRadioButton106.ZDatabaseValue = Nothing
           SwRadioButton106.ZFamily = 1
           SwRadioButton106.ZIsKey = False
           SwRadioButton106.ZSaveValue = Nothing
           SwRadioButton106.ZTableName = Nothing
           ' 
           ' SwRadioButton107
           ' 
           SwRadioButton107.BackColor = System.Drawing.Color.Transparent
           SwRadioButton107.Location = New System.Drawing.Point(160, 0)
           SwRadioButton107.Name = "SwRadioButton107"
           SwRadioButton107.Size = New System.Drawing.Size(64, 24)
           SwRadioButton107.TabIndex = 14
           SwRadioButton107.Text = "Both"
           SwRadioButton107.ZCheckedColor = 0
           SwRadioButton107.ZColumnName = "tenshoacj"
           SwRadioButton107.ZControlId = 0
           SwRadioButton107.ZDatabaseValue = Nothing
           SwRadioButton107.ZFamily = 0
           SwRadioButton107.ZIsKey = False
           SwRadioButton107.ZSaveValue = Nothing
           SwRadioButton107.ZTableName = Nothing
       End Sub

End Class
