Partial Public Class SOAPObjective
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart18()
        Me.SwLabel23.Text = "Olecranon:"
        Me.SwLabel23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel23.ZControlId = 0
        Me.SwLabel24.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel24.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel24.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel24.Location = New System.Drawing.Point(8, 8)
        Me.SwLabel24.Name = "SwLabel24"
        Me.SwLabel24.Size = New System.Drawing.Size(120, 23)
        Me.SwLabel24.TabIndex = 148
        Me.SwLabel24.Text = "Tenderness"
        Me.SwLabel24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel24.ZControlId = 0
        Me.TabPage5.Controls.Add(Me.SwTextBox5)
        Me.TabPage5.Controls.Add(Me.SwCheckBox117)
        Me.TabPage5.Controls.Add(Me.SwCheckBox122)
        Me.TabPage5.Controls.Add(Me.SwCycleButton54)
        Me.TabPage5.Controls.Add(Me.SwCycleButton56)
        Me.TabPage5.Controls.Add(Me.SwCycleButton46)
        Me.TabPage5.Controls.Add(Me.SwCycleButton48)
        Me.TabPage5.Controls.Add(Me.SwCycleButton50)
        Me.TabPage5.Controls.Add(Me.SwLabel147)
        Me.TabPage5.Controls.Add(Me.SwLabel148)
        Me.TabPage5.Controls.Add(Me.SwCycleButton52)
        Me.TabPage5.Controls.Add(Me.SwCycleButton44)
        Me.TabPage5.Controls.Add(Me.SwCycleButton42)
        Me.TabPage5.Controls.Add(Me.SwCycleButton40)
        Me.TabPage5.Controls.Add(Me.SwCycleButton38)
        Me.TabPage5.Controls.Add(Me.SwCycleButton36)
        Me.TabPage5.Controls.Add(Me.SwCheckBox77)
        Me.TabPage5.Controls.Add(Me.SwCheckBox78)
        Me.TabPage5.Controls.Add(Me.SwCheckBox79)
        Me.TabPage5.Controls.Add(Me.SwCheckBox80)
        Me.TabPage5.Controls.Add(Me.SwCheckBox81)
        Me.TabPage5.Controls.Add(Me.SwCheckBox82)
        Me.TabPage5.Controls.Add(Me.SwCheckBox83)
        Me.TabPage5.Controls.Add(Me.SwCheckBox84)
        Me.TabPage5.Controls.Add(Me.SwCheckBox85)
        Me.TabPage5.Controls.Add(Me.SwCheckBox86)
        Me.TabPage5.Controls.Add(Me.SwCheckBox87)
        Me.TabPage5.Controls.Add(Me.SwCheckBox88)
        Me.TabPage5.Controls.Add(Me.SwCheckBox89)
        Me.TabPage5.Controls.Add(Me.SwCheckBox90)
        Me.TabPage5.Controls.Add(Me.SwCheckBox91)
        Me.TabPage5.Controls.Add(Me.SwCheckBox46)
        Me.TabPage5.Controls.Add(Me.SwCheckBox50)
        Me.TabPage5.Controls.Add(Me.SwCheckBox64)
        Me.TabPage5.Controls.Add(Me.SwCheckBox65)
        Me.TabPage5.Controls.Add(Me.SwCheckBox66)
        Me.TabPage5.Controls.Add(Me.SwCheckBox67)
        Me.TabPage5.Controls.Add(Me.SwCheckBox68)
        Me.TabPage5.Controls.Add(Me.SwCheckBox69)
        Me.TabPage5.Controls.Add(Me.SwCheckBox70)
        Me.TabPage5.Controls.Add(Me.SwCheckBox71)
        Me.TabPage5.Controls.Add(Me.SwCheckBox72)
        Me.TabPage5.Controls.Add(Me.SwCheckBox73)
        Me.TabPage5.Controls.Add(Me.SwCheckBox74)
        Me.TabPage5.Controls.Add(Me.SwCheckBox75)
        Me.TabPage5.Controls.Add(Me.SwCheckBox76)
        Me.TabPage5.Controls.Add(Me.SwLabel145)
        Me.TabPage5.Controls.Add(Me.SwLabel146)
        Me.TabPage5.Controls.Add(Me.SwPanel92)
        Me.TabPage5.Controls.Add(Me.SwPanel91)
        Me.TabPage5.Controls.Add(Me.SwPanel90)
        Me.TabPage5.Controls.Add(Me.SwPanel89)
        Me.TabPage5.Controls.Add(Me.SwPanel88)
        Me.TabPage5.Controls.Add(Me.SwLabel137)
        Me.TabPage5.Controls.Add(Me.SwLabel138)
        Me.TabPage5.Controls.Add(Me.SwLabel139)
        Me.TabPage5.Controls.Add(Me.SwLabel140)
        Me.TabPage5.Controls.Add(Me.SwLabel141)
        Me.TabPage5.Controls.Add(Me.SwLabel142)
        Me.TabPage5.Controls.Add(Me.SwLabel143)
        Me.TabPage5.Controls.Add(Me.SwLabel144)
        Me.TabPage5.Controls.Add(Me.SwCycleButton71)
        Me.TabPage5.Controls.Add(Me.SwCycleButton73)
        Me.TabPage5.Controls.Add(Me.SwCheckBox32)
        Me.TabPage5.Controls.Add(Me.SwPanel76)
        Me.TabPage5.Controls.Add(Me.SwLabel119)
        Me.TabPage5.Controls.Add(Me.SwPanel41)
        Me.TabPage5.Controls.Add(Me.SwLabel71)
        Me.TabPage5.Controls.Add(Me.SwLabel72)
        Me.TabPage5.Controls.Add(Me.SwPanel29)
        Me.TabPage5.Controls.Add(Me.SwPanel36)
        Me.TabPage5.Controls.Add(Me.SwLabel66)
        Me.TabPage5.Controls.Add(Me.SwLabel67)
        Me.TabPage5.Controls.Add(Me.SwLabel68)
        Me.TabPage5.Location = New System.Drawing.Point(4, 27)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(856, 513)
        Me.TabPage5.TabIndex = 8
        Me.TabPage5.Text = "Wrist"
        Me.SwTextBox5.BackColor = System.Drawing.Color.PapayaWhip
        Me.SwTextBox5.EnableSpellChecking = False
        Me.SwTextBox5.Location = New System.Drawing.Point(112, 453)
        Me.SwTextBox5.MaxLength = 2000
        Me.SwTextBox5.Multiline = True
        Me.SwTextBox5.Name = "SwTextBox5"
        Me.SwTextBox5.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SwTextBox5.Size = New System.Drawing.Size(472, 48)
        Me.SwTextBox5.TabIndex = 208
        Me.SwTextBox5.Z_Val_FieldReference = Nothing
        Me.SwTextBox5.Z_Val_MaskEdit = ""
        Me.SwTextBox5.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.Unspecified
        Me.SwTextBox5.Z_Val_Required = False
        Me.SwTextBox5.Z_Val_ShowErrorIcon = False
        Me.SwTextBox5.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.NoValidation
        Me.SwTextBox5.Z_Val_ValidText = Nothing
        Me.SwTextBox5.ZColumnName = "swellwriar"
        Me.SwTextBox5.ZControlId = 0
        Me.SwTextBox5.ZDataType = Nothing
        Me.SwTextBox5.ZIsKey = False
        Me.SwTextBox5.ZNotesMiscKey = False
        Me.SwTextBox5.ZScreenPartId = 17
        Me.SwTextBox5.ZTableName = Nothing
        Me.SwCheckBox117.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox117.ForeColor = System.Drawing.Color.LimeGreen
        Me.SwCheckBox117.Location = New System.Drawing.Point(344, 8)
        Me.SwCheckBox117.Name = "SwCheckBox117"
        Me.SwCheckBox117.Size = New System.Drawing.Size(112, 24)
        Me.SwCheckBox117.TabIndex = 395
        Me.SwCheckBox117.Text = "WNL Right"
        Me.SwCheckBox117.UseVisualStyleBackColor = False
        Me.SwCheckBox117.ZCheckedColor = 0
        Me.SwCheckBox117.ZColumnName = "tenwriwnl_r"
        Me.SwCheckBox117.ZControlId = 0
        Me.SwCheckBox117.ZDatabaseValue = Nothing
        Me.SwCheckBox117.ZIsKey = False
        Me.SwCheckBox117.ZSaveValue = "Y"
        Me.SwCheckBox117.ZTableName = Nothing
        Me.SwCheckBox122.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox122.ForeColor = System.Drawing.Color.LimeGreen
        Me.SwCheckBox122.Location = New System.Drawing.Point(198, 8)
        Me.SwCheckBox122.Name = "SwCheckBox122"
        Me.SwCheckBox122.Size = New System.Drawing.Size(127, 24)
        Me.SwCheckBox122.TabIndex = 394
        Me.SwCheckBox122.Text = "WNL Left"
        Me.SwCheckBox122.UseVisualStyleBackColor = False
        Me.SwCheckBox122.ZCheckedColor = 0
        Me.SwCheckBox122.ZColumnName = "tenwriwnl_l"
        Me.SwCheckBox122.ZControlId = 0
        Me.SwCheckBox122.ZDatabaseValue = Nothing
        Me.SwCheckBox122.ZIsKey = False
        Me.SwCheckBox122.ZSaveValue = "Y"
        Me.SwCheckBox122.ZTableName = Nothing
        Me.SwCycleButton54.ButtonType = CycleButton.swCycleButton.ButtonTypes.ListButton
        Me.SwCycleButton54.Location = New System.Drawing.Point(753, 355)
        Me.SwCycleButton54.Name = "SwCycleButton54"
        Me.SwCycleButton54.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton54.TabIndex = 393
        Me.SwCycleButton54.Text = "Grade ?"
        Me.SwCycleButton54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton54.ZColumnName = "tenwriint_phal_Rdet"
        Me.SwCycleButton54.ZDatabaseValue = ""
        Me.SwCycleButton56.ButtonType = CycleButton.swCycleButton.ButtonTypes.ListButton
        Me.SwCycleButton56.Location = New System.Drawing.Point(649, 355)
        Me.SwCycleButton56.Name = "SwCycleButton56"
        Me.SwCycleButton56.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton56.TabIndex = 392
        Me.SwCycleButton56.Text = "Grade ?"
        Me.SwCycleButton56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton56.ZColumnName = "tenwriint_phal_Ldet"
        Me.SwCycleButton56.ZDatabaseValue = ""
        Me.SwCycleButton46.ButtonType = CycleButton.swCycleButton.ButtonTypes.ListButton
        Me.SwCycleButton46.Location = New System.Drawing.Point(753, 323)
        Me.SwCycleButton46.Name = "SwCycleButton46"
        Me.SwCycleButton46.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton46.TabIndex = 391
        Me.SwCycleButton46.Text = "Grade ?"
        Me.SwCycleButton46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton46.ZColumnName = "tenwrimet_prox_Rdet"
        Me.SwCycleButton46.ZDatabaseValue = ""
        Me.SwCycleButton48.ButtonType = CycleButton.swCycleButton.ButtonTypes.ListButton
        Me.SwCycleButton48.Location = New System.Drawing.Point(649, 323)
        Me.SwCycleButton48.Name = "SwCycleButton48"
        Me.SwCycleButton48.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton48.TabIndex = 390
        Me.SwCycleButton48.Text = "Grade ?"
        Me.SwCycleButton48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton48.ZColumnName = "tenwrimet_prox_Ldet"
        Me.SwCycleButton48.ZDatabaseValue = ""
        Me.SwCycleButton50.ButtonType = CycleButton.swCycleButton.ButtonTypes.ListButton
        Me.SwCycleButton50.Location = New System.Drawing.Point(753, 291)
        Me.SwCycleButton50.Name = "SwCycleButton50"
        Me.SwCycleButton50.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton50.TabIndex = 389
        Me.SwCycleButton50.Text = "Grade ?"
        Me.SwCycleButton50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton50.ZColumnName = "tenwrimet_distal_Rdet"
        Me.SwCycleButton50.ZDatabaseValue = ""
        Me.SwLabel147.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel147.Location = New System.Drawing.Point(769, 267)
        Me.SwLabel147.Name = "SwLabel147"
        Me.SwLabel147.Size = New System.Drawing.Size(56, 23)
        Me.SwLabel147.TabIndex = 388
        Me.SwLabel147.Text = "Right"
        Me.SwLabel147.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel147.ZControlId = 0
        Me.SwLabel148.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel148.Location = New System.Drawing.Point(657, 267)
        Me.SwLabel148.Name = "SwLabel148"
        Me.SwLabel148.Size = New System.Drawing.Size(72, 23)
        Me.SwLabel148.TabIndex = 387
        Me.SwLabel148.Text = "Left"
        Me.SwLabel148.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel148.ZControlId = 0
        Me.SwCycleButton52.ButtonType = CycleButton.swCycleButton.ButtonTypes.ListButton
        Me.SwCycleButton52.Location = New System.Drawing.Point(649, 291)
        Me.SwCycleButton52.Name = "SwCycleButton52"
        Me.SwCycleButton52.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton52.TabIndex = 386
        Me.SwCycleButton52.Text = "Grade ?"
        Me.SwCycleButton52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton52.ZColumnName = "tenwrimet_distal_Ldet"
        Me.SwCycleButton52.ZDatabaseValue = ""
        Me.SwCycleButton44.ButtonType = CycleButton.swCycleButton.ButtonTypes.ListButton
        Me.SwCycleButton44.Location = New System.Drawing.Point(496, 224)
        Me.SwCycleButton44.Name = "SwCycleButton44"
        Me.SwCycleButton44.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton44.TabIndex = 385
        Me.SwCycleButton44.Text = "Grade ?"
        Me.SwCycleButton44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton44.ZColumnName = "tenwrilat_det"
        Me.SwCycleButton44.ZDatabaseValue = ""
        Me.SwCycleButton42.ButtonType = CycleButton.swCycleButton.ButtonTypes.ListButton
        Me.SwCycleButton42.Location = New System.Drawing.Point(496, 192)
        Me.SwCycleButton42.Name = "SwCycleButton42"
        Me.SwCycleButton42.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton42.TabIndex = 384
        Me.SwCycleButton42.Text = "Grade ?"
        Me.SwCycleButton42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton42.ZColumnName = "tenwrimed_det"
        Me.SwCycleButton42.ZDatabaseValue = ""
        Me.SwCycleButton40.ButtonType = CycleButton.swCycleButton.ButtonTypes.ListButton
        Me.SwCycleButton40.Location = New System.Drawing.Point(496, 160)
        Me.SwCycleButton40.Name = "SwCycleButton40"
        Me.SwCycleButton40.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton40.TabIndex = 383
        Me.SwCycleButton40.Text = "Grade ?"
        Me.SwCycleButton40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton40.ZColumnName = "tenwripos_det"
        Me.SwCycleButton40.ZDatabaseValue = ""
        Me.SwCycleButton38.ButtonType = CycleButton.swCycleButton.ButtonTypes.ListButton
        Me.SwCycleButton38.Location = New System.Drawing.Point(496, 128)
        Me.SwCycleButton38.Name = "SwCycleButton38"
        Me.SwCycleButton38.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton38.TabIndex = 382
        Me.SwCycleButton38.Text = "Grade ?"
        Me.SwCycleButton38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton38.ZColumnName = "tenwriant_det"
        Me.SwCycleButton38.ZDatabaseValue = ""
        Me.SwCycleButton36.ButtonType = CycleButton.swCycleButton.ButtonTypes.ListButton
        Me.SwCycleButton36.Location = New System.Drawing.Point(496, 96)
        Me.SwCycleButton36.Name = "SwCycleButton36"
        Me.SwCycleButton36.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton36.TabIndex = 381
        Me.SwCycleButton36.Text = "Grade ?"
        Me.SwCycleButton36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton36.ZColumnName = "tenwrisca_det"
        Me.SwCycleButton36.ZDatabaseValue = ""
        Me.SwCheckBox77.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox77.Location = New System.Drawing.Point(580, 322)
        Me.SwCheckBox77.Name = "SwCheckBox77"
        Me.SwCheckBox77.Size = New System.Drawing.Size(34, 24)
        Me.SwCheckBox77.TabIndex = 380
        Me.SwCheckBox77.Text = "5"
        Me.SwCheckBox77.UseVisualStyleBackColor = False
        Me.SwCheckBox77.ZCheckedColor = 0
        Me.SwCheckBox77.ZColumnName = "tenwrimet_prox_R5"
        Me.SwCheckBox77.ZControlId = 0
        Me.SwCheckBox77.ZDatabaseValue = Nothing
        Me.SwCheckBox77.ZIsKey = False
        Me.SwCheckBox77.ZSaveValue = Nothing
        Me.SwCheckBox77.ZTableName = Nothing
        Me.SwCheckBox78.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox78.Location = New System.Drawing.Point(541, 323)
        Me.SwCheckBox78.Name = "SwCheckBox78"
        Me.SwCheckBox78.Size = New System.Drawing.Size(34, 24)
        Me.SwCheckBox78.TabIndex = 379
        Me.SwCheckBox78.Text = "4"
        Me.SwCheckBox78.UseVisualStyleBackColor = False
        Me.SwCheckBox78.ZCheckedColor = 0
        Me.SwCheckBox78.ZColumnName = "tenwrimet_prox_R4"
        Me.SwCheckBox78.ZControlId = 0
        Me.SwCheckBox78.ZDatabaseValue = Nothing
        Me.SwCheckBox78.ZIsKey = False
        Me.SwCheckBox78.ZSaveValue = Nothing
        Me.SwCheckBox78.ZTableName = Nothing
        Me.SwCheckBox79.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox79.Location = New System.Drawing.Point(502, 323)
        Me.SwCheckBox79.Name = "SwCheckBox79"
        Me.SwCheckBox79.Size = New System.Drawing.Size(34, 24)
        Me.SwCheckBox79.TabIndex = 378
        Me.SwCheckBox79.Text = "3"
        Me.SwCheckBox79.UseVisualStyleBackColor = False
        Me.SwCheckBox79.ZCheckedColor = 0
        Me.SwCheckBox79.ZColumnName = "tenwrimet_prox_R3"
        Me.SwCheckBox79.ZControlId = 0
        Me.SwCheckBox79.ZDatabaseValue = Nothing
        Me.SwCheckBox79.ZIsKey = False
        Me.SwCheckBox79.ZSaveValue = Nothing
        Me.SwCheckBox79.ZTableName = Nothing
        Me.SwCheckBox80.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox80.Location = New System.Drawing.Point(462, 323)
        Me.SwCheckBox80.Name = "SwCheckBox80"
        Me.SwCheckBox80.Size = New System.Drawing.Size(34, 24)
        Me.SwCheckBox80.TabIndex = 377
        Me.SwCheckBox80.Text = "2"
        Me.SwCheckBox80.UseVisualStyleBackColor = False
        Me.SwCheckBox80.ZCheckedColor = 0
        Me.SwCheckBox80.ZColumnName = "tenwrimet_prox_R2"
        Me.SwCheckBox80.ZControlId = 0
        Me.SwCheckBox80.ZDatabaseValue = Nothing
        Me.SwCheckBox80.ZIsKey = False
        Me.SwCheckBox80.ZSaveValue = Nothing
        Me.SwCheckBox80.ZTableName = Nothing
        Me.SwCheckBox81.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox81.Location = New System.Drawing.Point(422, 323)
        Me.SwCheckBox81.Name = "SwCheckBox81"
        Me.SwCheckBox81.Size = New System.Drawing.Size(34, 24)
        Me.SwCheckBox81.TabIndex = 376
        Me.SwCheckBox81.Text = "1"
        Me.SwCheckBox81.UseVisualStyleBackColor = False
        Me.SwCheckBox81.ZCheckedColor = 0
        Me.SwCheckBox81.ZColumnName = "tenwrimet_prox_R1"
        Me.SwCheckBox81.ZControlId = 0
        Me.SwCheckBox81.ZDatabaseValue = Nothing
        Me.SwCheckBox81.ZIsKey = False
        Me.SwCheckBox81.ZSaveValue = Nothing
        Me.SwCheckBox81.ZTableName = Nothing
        Me.SwCheckBox82.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox82.Location = New System.Drawing.Point(580, 355)
        Me.SwCheckBox82.Name = "SwCheckBox82"
        Me.SwCheckBox82.Size = New System.Drawing.Size(34, 24)
        Me.SwCheckBox82.TabIndex = 375
        Me.SwCheckBox82.Text = "5"
        Me.SwCheckBox82.UseVisualStyleBackColor = False
        Me.SwCheckBox82.ZCheckedColor = 0
        Me.SwCheckBox82.ZColumnName = "tenwriint_phal_R5"
        Me.SwCheckBox82.ZControlId = 0
        Me.SwCheckBox82.ZDatabaseValue = Nothing
        Me.SwCheckBox82.ZIsKey = False
        Me.SwCheckBox82.ZSaveValue = Nothing
        Me.SwCheckBox82.ZTableName = Nothing
        Me.SwCheckBox83.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox83.Location = New System.Drawing.Point(541, 355)
        Me.SwCheckBox83.Name = "SwCheckBox83"
        Me.SwCheckBox83.Size = New System.Drawing.Size(34, 24)
        Me.SwCheckBox83.TabIndex = 374
        Me.SwCheckBox83.Text = "4"
        Me.SwCheckBox83.UseVisualStyleBackColor = False
        Me.SwCheckBox83.ZCheckedColor = 0
        Me.SwCheckBox83.ZColumnName = "tenwriint_phal_R4"
        Me.SwCheckBox83.ZControlId = 0
        Me.SwCheckBox83.ZDatabaseValue = Nothing
        Me.SwCheckBox83.ZIsKey = False
        Me.SwCheckBox83.ZSaveValue = Nothing
        Me.SwCheckBox83.ZTableName = Nothing
        Me.SwCheckBox84.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox84.Location = New System.Drawing.Point(502, 355)
        Me.SwCheckBox84.Name = "SwCheckBox84"
        Me.SwCheckBox84.Size = New System.Drawing.Size(34, 24)
        Me.SwCheckBox84.TabIndex = 373
        Me.SwCheckBox84.Text = "3"
        Me.SwCheckBox84.UseVisualStyleBackColor = False
        Me.SwCheckBox84.ZCheckedColor = 0
        Me.SwCheckBox84.ZColumnName = "tenwriint_phal_R3"
        Me.SwCheckBox84.ZControlId = 0
        Me.SwCheckBox84.ZDatabaseValue = Nothing
        Me.SwCheckBox84.ZIsKey = False
        Me.SwCheckBox84.ZSaveValue = Nothing
        Me.SwCheckBox84.ZTableName = Nothing
        Me.SwCheckBox85.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox85.Location = New System.Drawing.Point(462, 355)
        Me.SwCheckBox85.Name = "SwCheckBox85"
        Me.SwCheckBox85.Size = New System.Drawing.Size(34, 24)
        Me.SwCheckBox85.TabIndex = 372
        Me.SwCheckBox85.Text = "2"
        Me.SwCheckBox85.UseVisualStyleBackColor = False
        Me.SwCheckBox85.ZCheckedColor = 0
        Me.SwCheckBox85.ZColumnName = "tenwriint_phal_R2"
        Me.SwCheckBox85.ZControlId = 0
        Me.SwCheckBox85.ZDatabaseValue = Nothing
        Me.SwCheckBox85.ZIsKey = False
        Me.SwCheckBox85.ZSaveValue = Nothing
        Me.SwCheckBox85.ZTableName = Nothing
        Me.SwCheckBox86.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox86.Location = New System.Drawing.Point(422, 355)
        Me.SwCheckBox86.Name = "SwCheckBox86"
        Me.SwCheckBox86.Size = New System.Drawing.Size(34, 24)
        Me.SwCheckBox86.TabIndex = 371
        Me.SwCheckBox86.Text = "1"
        Me.SwCheckBox86.UseVisualStyleBackColor = False
        Me.SwCheckBox86.ZCheckedColor = 0
        Me.SwCheckBox86.ZColumnName = "tenwriint_phal_R1"
        Me.SwCheckBox86.ZControlId = 0
        Me.SwCheckBox86.ZDatabaseValue = Nothing
        Me.SwCheckBox86.ZIsKey = False
        Me.SwCheckBox86.ZSaveValue = Nothing
        Me.SwCheckBox86.ZTableName = Nothing
        Me.SwCheckBox87.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox87.Location = New System.Drawing.Point(580, 290)
        Me.SwCheckBox87.Name = "SwCheckBox87"
        Me.SwCheckBox87.Size = New System.Drawing.Size(34, 24)
        Me.SwCheckBox87.TabIndex = 370
        Me.SwCheckBox87.Text = "5"
        Me.SwCheckBox87.UseVisualStyleBackColor = False
        Me.SwCheckBox87.ZCheckedColor = 0
        Me.SwCheckBox87.ZColumnName = "tenwrimet_distal_R5"
        Me.SwCheckBox87.ZControlId = 0
        Me.SwCheckBox87.ZDatabaseValue = Nothing
        Me.SwCheckBox87.ZIsKey = False
        Me.SwCheckBox87.ZSaveValue = Nothing
        Me.SwCheckBox87.ZTableName = Nothing
        Me.SwCheckBox88.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox88.Location = New System.Drawing.Point(541, 291)
        Me.SwCheckBox88.Name = "SwCheckBox88"
        Me.SwCheckBox88.Size = New System.Drawing.Size(34, 24)
        Me.SwCheckBox88.TabIndex = 369
        Me.SwCheckBox88.Text = "4"
        Me.SwCheckBox88.UseVisualStyleBackColor = False
        Me.SwCheckBox88.ZCheckedColor = 0
        Me.SwCheckBox88.ZColumnName = "tenwrimet_distal_R4"
        Me.SwCheckBox88.ZControlId = 0
        Me.SwCheckBox88.ZDatabaseValue = Nothing
        Me.SwCheckBox88.ZIsKey = False
        Me.SwCheckBox88.ZSaveValue = Nothing
        Me.SwCheckBox88.ZTableName = Nothing
        Me.SwCheckBox89.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox89.Location = New System.Drawing.Point(502, 291)
        Me.SwCheckBox89.Name = "SwCheckBox89"
        Me.SwCheckBox89.Size = New System.Drawing.Size(34, 24)
        Me.SwCheckBox89.TabIndex = 368
        Me.SwCheckBox89.Text = "3"
        Me.SwCheckBox89.UseVisualStyleBackColor = False
        Me.SwCheckBox89.ZCheckedColor = 0
        Me.SwCheckBox89.ZColumnName = "tenwrimet_distal_R3"
        Me.SwCheckBox89.ZControlId = 0
        Me.SwCheckBox89.ZDatabaseValue = Nothing
        Me.SwCheckBox89.ZIsKey = False
        Me.SwCheckBox89.ZSaveValue = Nothing
        Me.SwCheckBox89.ZTableName = Nothing
        Me.SwCheckBox90.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox90.Location = New System.Drawing.Point(462, 291)
        Me.SwCheckBox90.Name = "SwCheckBox90"
        Me.SwCheckBox90.Size = New System.Drawing.Size(34, 24)
        Me.SwCheckBox90.TabIndex = 367
        Me.SwCheckBox90.Text = "2"
        Me.SwCheckBox90.UseVisualStyleBackColor = False
        Me.SwCheckBox90.ZCheckedColor = 0
        Me.SwCheckBox90.ZColumnName = "tenwrimet_distal_R2"
        Me.SwCheckBox90.ZControlId = 0
        Me.SwCheckBox90.ZDatabaseValue = Nothing
        Me.SwCheckBox90.ZIsKey = False
        Me.SwCheckBox90.ZSaveValue = Nothing
        Me.SwCheckBox90.ZTableName = Nothing
        Me.SwCheckBox91.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox91.Location = New System.Drawing.Point(422, 291)
        Me.SwCheckBox91.Name = "SwCheckBox91"
        Me.SwCheckBox91.Size = New System.Drawing.Size(34, 24)
        Me.SwCheckBox91.TabIndex = 366
        Me.SwCheckBox91.Text = "1"
        Me.SwCheckBox91.UseVisualStyleBackColor = False
        Me.SwCheckBox91.ZCheckedColor = 0
        Me.SwCheckBox91.ZColumnName = "tenwrimet_distal_R1"
        Me.SwCheckBox91.ZControlId = 0
        Me.SwCheckBox91.ZDatabaseValue = Nothing
        Me.SwCheckBox91.ZIsKey = False
        Me.SwCheckBox91.ZSaveValue = Nothing
        Me.SwCheckBox91.ZTableName = Nothing
        Me.SwCheckBox46.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox46.Location = New System.Drawing.Point(360, 323)
        Me.SwCheckBox46.Name = "SwCheckBox46"
        Me.SwCheckBox46.Size = New System.Drawing.Size(34, 24)
        Me.SwCheckBox46.TabIndex = 365
        Me.SwCheckBox46.Text = "5"
        Me.SwCheckBox46.UseVisualStyleBackColor = False
        Me.SwCheckBox46.ZCheckedColor = 0
        Me.SwCheckBox46.ZColumnName = "tenwrimet_prox_L5"
        Me.SwCheckBox46.ZControlId = 0
        Me.SwCheckBox46.ZDatabaseValue = Nothing
        Me.SwCheckBox46.ZIsKey = False
        Me.SwCheckBox46.ZSaveValue = Nothing
        Me.SwCheckBox46.ZTableName = Nothing
        Me.SwCheckBox50.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox50.Location = New System.Drawing.Point(320, 322)
        Me.SwCheckBox50.Name = "SwCheckBox50"
        Me.SwCheckBox50.Size = New System.Drawing.Size(34, 24)
        Me.SwCheckBox50.TabIndex = 364
        Me.SwCheckBox50.Text = "4"
        Me.SwCheckBox50.UseVisualStyleBackColor = False
        Me.SwCheckBox50.ZCheckedColor = 0
        Me.SwCheckBox50.ZColumnName = "tenwrimet_prox_L4"
        Me.SwCheckBox50.ZControlId = 0
        Me.SwCheckBox50.ZDatabaseValue = Nothing
        Me.SwCheckBox50.ZIsKey = False
        Me.SwCheckBox50.ZSaveValue = Nothing
        Me.SwCheckBox50.ZTableName = Nothing
        Me.SwCheckBox64.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox64.Location = New System.Drawing.Point(280, 323)
        Me.SwCheckBox64.Name = "SwCheckBox64"
        Me.SwCheckBox64.Size = New System.Drawing.Size(34, 24)
        Me.SwCheckBox64.TabIndex = 363
        Me.SwCheckBox64.Text = "3"
        Me.SwCheckBox64.UseVisualStyleBackColor = False
        Me.SwCheckBox64.ZCheckedColor = 0
        Me.SwCheckBox64.ZColumnName = "tenwrimet_prox_L3"
        Me.SwCheckBox64.ZControlId = 0
        Me.SwCheckBox64.ZDatabaseValue = Nothing
        Me.SwCheckBox64.ZIsKey = False
        Me.SwCheckBox64.ZSaveValue = Nothing
        Me.SwCheckBox64.ZTableName = Nothing
        Me.SwCheckBox65.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox65.Location = New System.Drawing.Point(240, 322)
        Me.SwCheckBox65.Name = "SwCheckBox65"
        Me.SwCheckBox65.Size = New System.Drawing.Size(34, 24)
        Me.SwCheckBox65.TabIndex = 362
        Me.SwCheckBox65.Text = "2"
        Me.SwCheckBox65.UseVisualStyleBackColor = False
        Me.SwCheckBox65.ZCheckedColor = 0
        Me.SwCheckBox65.ZColumnName = "tenwrimet_prox_L2"
        Me.SwCheckBox65.ZControlId = 0
        Me.SwCheckBox65.ZDatabaseValue = Nothing
        Me.SwCheckBox65.ZIsKey = False
        Me.SwCheckBox65.ZSaveValue = Nothing
        Me.SwCheckBox65.ZTableName = Nothing
        Me.SwCheckBox66.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox66.Location = New System.Drawing.Point(198, 323)
        Me.SwCheckBox66.Name = "SwCheckBox66"
        Me.SwCheckBox66.Size = New System.Drawing.Size(34, 24)
        Me.SwCheckBox66.TabIndex = 361
        Me.SwCheckBox66.Text = "1"
        Me.SwCheckBox66.UseVisualStyleBackColor = False
        Me.SwCheckBox66.ZCheckedColor = 0
        Me.SwCheckBox66.ZColumnName = "tenwrimet_prox_L1"
        Me.SwCheckBox66.ZControlId = 0
        Me.SwCheckBox66.ZDatabaseValue = Nothing
        Me.SwCheckBox66.ZIsKey = False
        Me.SwCheckBox66.ZSaveValue = Nothing
        Me.SwCheckBox66.ZTableName = Nothing
        Me.SwCheckBox67.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox67.Location = New System.Drawing.Point(360, 355)
        Me.SwCheckBox67.Name = "SwCheckBox67"
        Me.SwCheckBox67.Size = New System.Drawing.Size(34, 24)
        Me.SwCheckBox67.TabIndex = 360
        Me.SwCheckBox67.Text = "5"
        Me.SwCheckBox67.UseVisualStyleBackColor = False
        Me.SwCheckBox67.ZCheckedColor = 0
        Me.SwCheckBox67.ZColumnName = "tenwriint_phal_L5"
        Me.SwCheckBox67.ZControlId = 0
        Me.SwCheckBox67.ZDatabaseValue = Nothing
        Me.SwCheckBox67.ZIsKey = False
        Me.SwCheckBox67.ZSaveValue = Nothing
        Me.SwCheckBox67.ZTableName = Nothing
        Me.SwCheckBox68.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox68.Location = New System.Drawing.Point(320, 354)
        Me.SwCheckBox68.Name = "SwCheckBox68"
        Me.SwCheckBox68.Size = New System.Drawing.Size(34, 24)
        Me.SwCheckBox68.TabIndex = 359
        Me.SwCheckBox68.Text = "4"
        Me.SwCheckBox68.UseVisualStyleBackColor = False
        Me.SwCheckBox68.ZCheckedColor = 0
        Me.SwCheckBox68.ZColumnName = "tenwriint_phal_L4"
        Me.SwCheckBox68.ZControlId = 0
        Me.SwCheckBox68.ZDatabaseValue = Nothing
        Me.SwCheckBox68.ZIsKey = False
        Me.SwCheckBox68.ZSaveValue = Nothing
        Me.SwCheckBox68.ZTableName = Nothing
        Me.SwCheckBox69.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox69.Location = New System.Drawing.Point(280, 355)
        Me.SwCheckBox69.Name = "SwCheckBox69"
        Me.SwCheckBox69.Size = New System.Drawing.Size(34, 24)
        Me.SwCheckBox69.TabIndex = 358
        Me.SwCheckBox69.Text = "3"
        Me.SwCheckBox69.UseVisualStyleBackColor = False
        Me.SwCheckBox69.ZCheckedColor = 0
        Me.SwCheckBox69.ZColumnName = "tenwriint_phal_L3"
        Me.SwCheckBox69.ZControlId = 0
        Me.SwCheckBox69.ZDatabaseValue = Nothing
        Me.SwCheckBox69.ZIsKey = False
        Me.SwCheckBox69.ZSaveValue = Nothing
        Me.SwCheckBox69.ZTableName = Nothing
        Me.SwCheckBox70.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox70.Location = New System.Drawing.Point(240, 354)
        Me.SwCheckBox70.Name = "SwCheckBox70"
        Me.SwCheckBox70.Size = New System.Drawing.Size(34, 24)
        Me.SwCheckBox70.TabIndex = 357
        Me.SwCheckBox70.Text = "2"
        Me.SwCheckBox70.UseVisualStyleBackColor = False
        Me.SwCheckBox70.ZCheckedColor = 0
        Me.SwCheckBox70.ZColumnName = "tenwriint_phal_L2"
        Me.SwCheckBox70.ZControlId = 0
        Me.SwCheckBox70.ZDatabaseValue = Nothing
        Me.SwCheckBox70.ZIsKey = False
        Me.SwCheckBox70.ZSaveValue = Nothing
        Me.SwCheckBox70.ZTableName = Nothing
        Me.SwCheckBox71.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox71.Location = New System.Drawing.Point(198, 355)
        Me.SwCheckBox71.Name = "SwCheckBox71"
        Me.SwCheckBox71.Size = New System.Drawing.Size(34, 24)
        Me.SwCheckBox71.TabIndex = 356
        Me.SwCheckBox71.Text = "1"
        Me.SwCheckBox71.UseVisualStyleBackColor = False
        Me.SwCheckBox71.ZCheckedColor = 0
        Me.SwCheckBox71.ZColumnName = "tenwriint_phal_L1"
        Me.SwCheckBox71.ZControlId = 0
        Me.SwCheckBox71.ZDatabaseValue = Nothing
        Me.SwCheckBox71.ZIsKey = False
        Me.SwCheckBox71.ZSaveValue = Nothing
        Me.SwCheckBox71.ZTableName = Nothing
        Me.SwCheckBox72.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox72.Location = New System.Drawing.Point(360, 291)
        Me.SwCheckBox72.Name = "SwCheckBox72"
        Me.SwCheckBox72.Size = New System.Drawing.Size(34, 24)
        Me.SwCheckBox72.TabIndex = 355
        Me.SwCheckBox72.Text = "5"
        Me.SwCheckBox72.UseVisualStyleBackColor = False
        Me.SwCheckBox72.ZCheckedColor = 0
        Me.SwCheckBox72.ZColumnName = "tenwrimet_distal_L5"
        Me.SwCheckBox72.ZControlId = 0
        Me.SwCheckBox72.ZDatabaseValue = Nothing
        Me.SwCheckBox72.ZIsKey = False
        Me.SwCheckBox72.ZSaveValue = Nothing
        Me.SwCheckBox72.ZTableName = Nothing
        Me.SwCheckBox73.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox73.Location = New System.Drawing.Point(320, 290)
        Me.SwCheckBox73.Name = "SwCheckBox73"
        Me.SwCheckBox73.Size = New System.Drawing.Size(34, 24)
        Me.SwCheckBox73.TabIndex = 354
        Me.SwCheckBox73.Text = "4"
        Me.SwCheckBox73.UseVisualStyleBackColor = False
        Me.SwCheckBox73.ZCheckedColor = 0
        Me.SwCheckBox73.ZColumnName = "tenwrimet_distal_L4"
        Me.SwCheckBox73.ZControlId = 0
        Me.SwCheckBox73.ZDatabaseValue = Nothing
        Me.SwCheckBox73.ZIsKey = False
        Me.SwCheckBox73.ZSaveValue = Nothing
        Me.SwCheckBox73.ZTableName = Nothing
        Me.SwCheckBox74.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox74.Location = New System.Drawing.Point(280, 291)
        Me.SwCheckBox74.Name = "SwCheckBox74"
        Me.SwCheckBox74.Size = New System.Drawing.Size(34, 24)
        Me.SwCheckBox74.TabIndex = 353
        Me.SwCheckBox74.Text = "3"
        Me.SwCheckBox74.UseVisualStyleBackColor = False
        Me.SwCheckBox74.ZCheckedColor = 0
        Me.SwCheckBox74.ZColumnName = "tenwrimet_distal_L3"
        Me.SwCheckBox74.ZControlId = 0
        Me.SwCheckBox74.ZDatabaseValue = Nothing
        Me.SwCheckBox74.ZIsKey = False
        Me.SwCheckBox74.ZSaveValue = Nothing
        Me.SwCheckBox74.ZTableName = Nothing
        Me.SwCheckBox75.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox75.Location = New System.Drawing.Point(240, 290)
        Me.SwCheckBox75.Name = "SwCheckBox75"
        Me.SwCheckBox75.Size = New System.Drawing.Size(34, 24)
        Me.SwCheckBox75.TabIndex = 352
        Me.SwCheckBox75.Text = "2"
        Me.SwCheckBox75.UseVisualStyleBackColor = False
        Me.SwCheckBox75.ZCheckedColor = 0
        Me.SwCheckBox75.ZColumnName = "tenwrimet_distal_L2"
        Me.SwCheckBox75.ZControlId = 0
        Me.SwCheckBox75.ZDatabaseValue = Nothing
        Me.SwCheckBox75.ZIsKey = False
        Me.SwCheckBox75.ZSaveValue = Nothing
        Me.SwCheckBox75.ZTableName = Nothing
        Me.SwCheckBox76.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox76.Location = New System.Drawing.Point(198, 291)
        Me.SwCheckBox76.Name = "SwCheckBox76"
        Me.SwCheckBox76.Size = New System.Drawing.Size(34, 24)
        Me.SwCheckBox76.TabIndex = 351
        Me.SwCheckBox76.Text = "1"
        Me.SwCheckBox76.UseVisualStyleBackColor = False
        Me.SwCheckBox76.ZCheckedColor = 0
        Me.SwCheckBox76.ZColumnName = "tenwrimet_distal_L1"
        Me.SwCheckBox76.ZControlId = 0
        Me.SwCheckBox76.ZDatabaseValue = Nothing
        Me.SwCheckBox76.ZIsKey = False
        Me.SwCheckBox76.ZSaveValue = Nothing
        Me.SwCheckBox76.ZTableName = Nothing
        Me.SwLabel145.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel145.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel145.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel145.Location = New System.Drawing.Point(420, 261)
        Me.SwLabel145.Name = "SwLabel145"
        Me.SwLabel145.Size = New System.Drawing.Size(56, 23)
        Me.SwLabel145.TabIndex = 350
        Me.SwLabel145.Text = "Right"
        Me.SwLabel145.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel145.ZControlId = 0
        Me.SwLabel146.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel146.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel146.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel146.Location = New System.Drawing.Point(197, 261)
        Me.SwLabel146.Name = "SwLabel146"
        Me.SwLabel146.Size = New System.Drawing.Size(56, 23)
        Me.SwLabel146.TabIndex = 349
        Me.SwLabel146.Text = "Left"
        Me.SwLabel146.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel146.ZControlId = 0
        Me.SwPanel92.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel92.Controls.Add(Me.SwRadioButton315)
        Me.SwPanel92.Controls.Add(Me.SwRadioButton316)
        Me.SwPanel92.Controls.Add(Me.SwRadioButton317)
        Me.SwPanel92.Location = New System.Drawing.Point(200, 223)
        Me.SwPanel92.Name = "SwPanel92"
        Me.SwPanel92.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel92.TabIndex = 348
        Me.SwPanel92.ZColumnName = ""
        Me.SwPanel92.ZPanelType = melralin.ZPanelTypes.Unspecified
        Me.SwRadioButton315.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton315.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton315.Name = "SwRadioButton315"
        Me.SwRadioButton315.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton315.TabIndex = 12
        Me.SwRadioButton315.Text = "Left"
        Me.SwRadioButton315.UseVisualStyleBackColor = False
        Me.SwRadioButton315.ZCheckedColor = 0
        Me.SwRadioButton315.ZColumnName = "tenwrilat"
        Me.SwRadioButton315.ZControlId = 0
        Me.SwRadioButton315.ZDatabaseValue = Nothing
        Me.SwRadioButton315.ZFamily = 1
        Me.SwRadioButton315.ZIsKey = False

    End Sub

End Class
