Partial Public Class SOAPObjective
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart8()
        Me.SwRadioButton96.ZSaveValue = Nothing
        Me.SwRadioButton96.ZTableName = Nothing
        Me.SwPanel33.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel33.Controls.Add(Me.SwRadioButton100)
        Me.SwPanel33.Controls.Add(Me.SwRadioButton101)
        Me.SwPanel33.Controls.Add(Me.SwRadioButton102)
        Me.SwPanel33.Location = New System.Drawing.Point(200, 80)
        Me.SwPanel33.Name = "SwPanel33"
        Me.SwPanel33.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel33.TabIndex = 170
        Me.SwPanel33.ZColumnName = ""
        Me.SwPanel33.ZPanelType = CType(1, Short)
        Me.SwRadioButton100.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton100.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton100.Name = "SwRadioButton100"
        Me.SwRadioButton100.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton100.TabIndex = 0
        Me.SwRadioButton100.Text = "Left"
        Me.SwRadioButton100.UseVisualStyleBackColor = False
        Me.SwRadioButton100.ZCheckedColor = CType(0, Short)
        Me.SwRadioButton100.ZColumnName = "tenlumqua"
        Me.SwRadioButton100.ZControlId = CType(0, Short)
        Me.SwRadioButton100.ZDatabaseValue = Nothing
        Me.SwRadioButton100.ZFamily = CType(1, Short)
        Me.SwRadioButton100.ZIsKey = False
        Me.SwRadioButton100.ZSaveValue = Nothing
        Me.SwRadioButton100.ZTableName = Nothing
        Me.SwRadioButton101.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton101.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton101.Name = "SwRadioButton101"
        Me.SwRadioButton101.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton101.TabIndex = 2
        Me.SwRadioButton101.Text = "Both"
        Me.SwRadioButton101.UseVisualStyleBackColor = False
        Me.SwRadioButton101.ZCheckedColor = CType(0, Short)
        Me.SwRadioButton101.ZColumnName = "tenlumqua"
        Me.SwRadioButton101.ZControlId = CType(0, Short)
        Me.SwRadioButton101.ZDatabaseValue = Nothing
        Me.SwRadioButton101.ZFamily = CType(0, Short)
        Me.SwRadioButton101.ZIsKey = False
        Me.SwRadioButton101.ZSaveValue = Nothing
        Me.SwRadioButton101.ZTableName = Nothing
        Me.SwRadioButton102.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton102.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton102.Name = "SwRadioButton102"
        Me.SwRadioButton102.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton102.TabIndex = 1
        Me.SwRadioButton102.Text = "Right"
        Me.SwRadioButton102.UseVisualStyleBackColor = False
        Me.SwRadioButton102.ZCheckedColor = CType(0, Short)
        Me.SwRadioButton102.ZColumnName = "tenlumqua"
        Me.SwRadioButton102.ZControlId = CType(0, Short)
        Me.SwRadioButton102.ZDatabaseValue = Nothing
        Me.SwRadioButton102.ZFamily = CType(0, Short)
        Me.SwRadioButton102.ZIsKey = False
        Me.SwRadioButton102.ZSaveValue = Nothing
        Me.SwRadioButton102.ZTableName = Nothing
        Me.SwPanel34.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel34.Controls.Add(Me.SwRadioButton103)
        Me.SwPanel34.Controls.Add(Me.SwRadioButton104)
        Me.SwPanel34.Controls.Add(Me.SwRadioButton105)
        Me.SwPanel34.Location = New System.Drawing.Point(200, 56)
        Me.SwPanel34.Name = "SwPanel34"
        Me.SwPanel34.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel34.TabIndex = 167
        Me.SwPanel34.ZColumnName = ""
        Me.SwPanel34.ZPanelType = CType(1, Short)
        Me.SwRadioButton103.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton103.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton103.Name = "SwRadioButton103"
        Me.SwRadioButton103.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton103.TabIndex = 0
        Me.SwRadioButton103.Text = "Left"
        Me.SwRadioButton103.UseVisualStyleBackColor = False
        Me.SwRadioButton103.ZCheckedColor = CType(0, Short)
        Me.SwRadioButton103.ZColumnName = "tenlumerec"
        Me.SwRadioButton103.ZControlId = CType(0, Short)
        Me.SwRadioButton103.ZDatabaseValue = Nothing
        Me.SwRadioButton103.ZFamily = CType(1, Short)
        Me.SwRadioButton103.ZIsKey = False
        Me.SwRadioButton103.ZSaveValue = Nothing
        Me.SwRadioButton103.ZTableName = Nothing
        Me.SwRadioButton104.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton104.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton104.Name = "SwRadioButton104"
        Me.SwRadioButton104.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton104.TabIndex = 2
        Me.SwRadioButton104.Text = "Both"
        Me.SwRadioButton104.UseVisualStyleBackColor = False
        Me.SwRadioButton104.ZCheckedColor = CType(0, Short)
        Me.SwRadioButton104.ZColumnName = "tenlumerec"
        Me.SwRadioButton104.ZControlId = CType(0, Short)
        Me.SwRadioButton104.ZDatabaseValue = Nothing
        Me.SwRadioButton104.ZFamily = CType(0, Short)
        Me.SwRadioButton104.ZIsKey = False
        Me.SwRadioButton104.ZSaveValue = Nothing
        Me.SwRadioButton104.ZTableName = Nothing
        Me.SwRadioButton105.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton105.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton105.Name = "SwRadioButton105"
        Me.SwRadioButton105.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton105.TabIndex = 1
        Me.SwRadioButton105.Text = "Right"
        Me.SwRadioButton105.UseVisualStyleBackColor = False
        Me.SwRadioButton105.ZCheckedColor = CType(0, Short)
        Me.SwRadioButton105.ZColumnName = "tenlumerec"
        Me.SwRadioButton105.ZControlId = CType(0, Short)
        Me.SwRadioButton105.ZDatabaseValue = Nothing
        Me.SwRadioButton105.ZFamily = CType(0, Short)
        Me.SwRadioButton105.ZIsKey = False
        Me.SwRadioButton105.ZSaveValue = Nothing
        Me.SwRadioButton105.ZTableName = Nothing
        Me.SwLabel36.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel36.Location = New System.Drawing.Point(32, 360)
        Me.SwLabel36.Name = "SwLabel36"
        Me.SwLabel36.Size = New System.Drawing.Size(128, 23)
        Me.SwLabel36.TabIndex = 20
        Me.SwLabel36.Text = "Longissimus:"
        Me.SwLabel36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel36.ZControlId = CType(0, Short)
        Me.SwLabel39.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel39.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel39.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel39.Location = New System.Drawing.Point(8, 264)
        Me.SwLabel39.Name = "SwLabel39"
        Me.SwLabel39.Size = New System.Drawing.Size(200, 23)
        Me.SwLabel39.TabIndex = 16
        Me.SwLabel39.Text = "Myofascial Trigger Point"
        Me.SwLabel39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel39.ZControlId = CType(0, Short)
        Me.SwLabel44.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel44.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel44.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel44.Location = New System.Drawing.Point(8, 144)
        Me.SwLabel44.Name = "SwLabel44"
        Me.SwLabel44.Size = New System.Drawing.Size(200, 23)
        Me.SwLabel44.TabIndex = 11
        Me.SwLabel44.Text = "Increased Muscle Tone"
        Me.SwLabel44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel44.ZControlId = CType(0, Short)
        Me.SwLabel45.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel45.Location = New System.Drawing.Point(32, 112)
        Me.SwLabel45.Name = "SwLabel45"
        Me.SwLabel45.Size = New System.Drawing.Size(128, 23)
        Me.SwLabel45.TabIndex = 4
        Me.SwLabel45.Text = "Spinous:"
        Me.SwLabel45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel45.ZControlId = CType(0, Short)
        Me.SwLabel46.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel46.Location = New System.Drawing.Point(32, 80)
        Me.SwLabel46.Name = "SwLabel46"
        Me.SwLabel46.Size = New System.Drawing.Size(160, 23)
        Me.SwLabel46.TabIndex = 3
        Me.SwLabel46.Text = "Quadratus Lumborum:"
        Me.SwLabel46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel46.ZControlId = CType(0, Short)
        Me.SwLabel47.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel47.Location = New System.Drawing.Point(32, 56)
        Me.SwLabel47.Name = "SwLabel47"
        Me.SwLabel47.Size = New System.Drawing.Size(176, 23)
        Me.SwLabel47.TabIndex = 2
        Me.SwLabel47.Text = "Erector SP:"
        Me.SwLabel47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel47.ZControlId = CType(0, Short)
        Me.SwLabel48.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel48.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel48.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel48.Location = New System.Drawing.Point(8, 8)
        Me.SwLabel48.Name = "SwLabel48"
        Me.SwLabel48.Size = New System.Drawing.Size(120, 23)
        Me.SwLabel48.TabIndex = 0
        Me.SwLabel48.Text = "Tenderness"
        Me.SwLabel48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel48.ZControlId = CType(0, Short)
        Me.SwLabel43.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel43.Location = New System.Drawing.Point(32, 192)
        Me.SwLabel43.Name = "SwLabel43"
        Me.SwLabel43.Size = New System.Drawing.Size(176, 23)
        Me.SwLabel43.TabIndex = 13
        Me.SwLabel43.Text = "Erector SP:"
        Me.SwLabel43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel43.ZControlId = CType(0, Short)
        Me.TabPage8.Controls.Add(Me.SwTextBox8)
        Me.TabPage8.Controls.Add(Me.SwCheckBox104)
        Me.TabPage8.Controls.Add(Me.SwCheckBox105)
        Me.TabPage8.Controls.Add(Me.SwCheckBox106)
        Me.TabPage8.Controls.Add(Me.SwCycleButton16)
        Me.TabPage8.Controls.Add(Me.SwPanel54)
        Me.TabPage8.Controls.Add(Me.SwLabel90)
        Me.TabPage8.Controls.Add(Me.SwCycleButton103)
        Me.TabPage8.Controls.Add(Me.SwCycleButton104)
        Me.TabPage8.Controls.Add(Me.SwCycleButton18)
        Me.TabPage8.Controls.Add(Me.SwCycleButton20)
        Me.TabPage8.Controls.Add(Me.SwCycleButton22)
        Me.TabPage8.Controls.Add(Me.SwCycleButton25)
        Me.TabPage8.Controls.Add(Me.SwCycleButton27)
        Me.TabPage8.Controls.Add(Me.SwCycleButton29)
        Me.TabPage8.Controls.Add(Me.SwCycleButton31)
        Me.TabPage8.Controls.Add(Me.SwCheckBox28)
        Me.TabPage8.Controls.Add(Me.SwPanel69)
        Me.TabPage8.Controls.Add(Me.SwLabel110)
        Me.TabPage8.Controls.Add(Me.SwPanel55)
        Me.TabPage8.Controls.Add(Me.SwPanel56)
        Me.TabPage8.Controls.Add(Me.SwLabel91)
        Me.TabPage8.Controls.Add(Me.SwLabel92)
        Me.TabPage8.Controls.Add(Me.SwPanel65)
        Me.TabPage8.Controls.Add(Me.SwLabel101)
        Me.TabPage8.Controls.Add(Me.SwPanel52)
        Me.TabPage8.Controls.Add(Me.SwLabel87)
        Me.TabPage8.Controls.Add(Me.SwPanel53)
        Me.TabPage8.Controls.Add(Me.SwLabel88)
        Me.TabPage8.Controls.Add(Me.SwLabel89)
        Me.TabPage8.Controls.Add(Me.SwPanel60)
        Me.TabPage8.Controls.Add(Me.SwPanel61)
        Me.TabPage8.Controls.Add(Me.SwPanel62)
        Me.TabPage8.Controls.Add(Me.SwPanel63)
        Me.TabPage8.Controls.Add(Me.SwPanel64)
        Me.TabPage8.Controls.Add(Me.SwLabel95)
        Me.TabPage8.Controls.Add(Me.SwLabel97)
        Me.TabPage8.Controls.Add(Me.SwLabel98)
        Me.TabPage8.Controls.Add(Me.SwLabel99)
        Me.TabPage8.Controls.Add(Me.SwLabel100)
        Me.TabPage8.Controls.Add(Me.SwLabel102)
        Me.TabPage8.Controls.Add(Me.SwLabel103)
        Me.TabPage8.Controls.Add(Me.SwLabel104)
        Me.TabPage8.Location = New System.Drawing.Point(4, 27)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(856, 513)
        Me.TabPage8.TabIndex = 3
        Me.TabPage8.Text = "Sacrum"
        Me.SwTextBox8.BackColor = System.Drawing.Color.PapayaWhip
        Me.SwTextBox8.EnableSpellChecking = False
        Me.SwTextBox8.Location = New System.Drawing.Point(104, 400)
        Me.SwTextBox8.MaxLength = 2000
        Me.SwTextBox8.Multiline = True
        Me.SwTextBox8.Name = "SwTextBox8"
        Me.SwTextBox8.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SwTextBox8.Size = New System.Drawing.Size(464, 48)
        Me.SwTextBox8.TabIndex = 247
        Me.SwTextBox8.Z_Val_FieldReference = Nothing
        Me.SwTextBox8.Z_Val_MaskEdit = ""
        Me.SwTextBox8.Z_Val_RegExPattern = CType(0, Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes)
        Me.SwTextBox8.Z_Val_Required = False
        Me.SwTextBox8.Z_Val_ShowErrorIcon = False
        Me.SwTextBox8.Z_Val_ValidationMode = CType(0, Melralin.Solutions.swWindowControls.swTextBox.ValidationModes)
        Me.SwTextBox8.Z_Val_ValidText = Nothing
        Me.SwTextBox8.ZColumnName = "swellsacar"
        Me.SwTextBox8.ZControlId = CType(0, Short)
        Me.SwTextBox8.ZDataType = Nothing
        Me.SwTextBox8.ZIsKey = False
        Me.SwTextBox8.ZNotesMiscKey = False
        Me.SwTextBox8.ZScreenPartId = 24
        Me.SwTextBox8.ZTableName = Nothing
        Me.SwCheckBox104.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox104.ForeColor = System.Drawing.Color.LimeGreen
        Me.SwCheckBox104.Location = New System.Drawing.Point(200, 241)
        Me.SwCheckBox104.Name = "SwCheckBox104"
        Me.SwCheckBox104.Size = New System.Drawing.Size(188, 24)
        Me.SwCheckBox104.TabIndex = 394
        Me.SwCheckBox104.Text = "Within Normal Limits"
        Me.SwCheckBox104.UseVisualStyleBackColor = False
        Me.SwCheckBox104.ZCheckedColor = CType(0, Short)
        Me.SwCheckBox104.ZColumnName = "mftsacwnl"
        Me.SwCheckBox104.ZControlId = CType(0, Short)
        Me.SwCheckBox104.ZDatabaseValue = Nothing
        Me.SwCheckBox104.ZIsKey = False
        Me.SwCheckBox104.ZSaveValue = "Y"
        Me.SwCheckBox104.ZTableName = Nothing
        Me.SwCheckBox105.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox105.ForeColor = System.Drawing.Color.LimeGreen
        Me.SwCheckBox105.Location = New System.Drawing.Point(200, 137)
        Me.SwCheckBox105.Name = "SwCheckBox105"
        Me.SwCheckBox105.Size = New System.Drawing.Size(188, 24)
        Me.SwCheckBox105.TabIndex = 393
        Me.SwCheckBox105.Text = "Within Normal Limits"
        Me.SwCheckBox105.UseVisualStyleBackColor = False
        Me.SwCheckBox105.ZCheckedColor = CType(0, Short)
        Me.SwCheckBox105.ZColumnName = "imtsacwnl"
        Me.SwCheckBox105.ZControlId = CType(0, Short)
        Me.SwCheckBox105.ZDatabaseValue = Nothing
        Me.SwCheckBox105.ZIsKey = False
        Me.SwCheckBox105.ZSaveValue = "Y"
        Me.SwCheckBox105.ZTableName = Nothing
        Me.SwCheckBox106.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox106.ForeColor = System.Drawing.Color.LimeGreen
        Me.SwCheckBox106.Location = New System.Drawing.Point(200, 8)
        Me.SwCheckBox106.Name = "SwCheckBox106"
        Me.SwCheckBox106.Size = New System.Drawing.Size(188, 24)
        Me.SwCheckBox106.TabIndex = 392
        Me.SwCheckBox106.Text = "Within Normal Limits"
        Me.SwCheckBox106.UseVisualStyleBackColor = False
        Me.SwCheckBox106.ZCheckedColor = CType(0, Short)
        Me.SwCheckBox106.ZColumnName = "tensacwnl"
        Me.SwCheckBox106.ZControlId = CType(0, Short)
        Me.SwCheckBox106.ZDatabaseValue = Nothing
        Me.SwCheckBox106.ZIsKey = False
        Me.SwCheckBox106.ZSaveValue = "Y"
        Me.SwCheckBox106.ZTableName = Nothing
        Me.SwCycleButton16.ButtonType = CType(2, Short)
        Me.SwCycleButton16.Location = New System.Drawing.Point(480, 317)
        Me.SwCycleButton16.Name = "SwCycleButton16"
        Me.SwCycleButton16.Size = New System.Drawing.Size(170, 23)
        Me.SwCycleButton16.TabIndex = 391
        Me.SwCycleButton16.Text = "Severity?"
        Me.SwCycleButton16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton16.ZColumnName = "mftsactuberous_det"
        Me.SwCycleButton16.ZDatabaseValue = ""
        Me.SwPanel54.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel54.Controls.Add(Me.SwRadioButton193)
        Me.SwPanel54.Controls.Add(Me.SwRadioButton194)
        Me.SwPanel54.Controls.Add(Me.SwRadioButton195)
        Me.SwPanel54.Location = New System.Drawing.Point(200, 317)
        Me.SwPanel54.Name = "SwPanel54"
        Me.SwPanel54.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel54.TabIndex = 390
        Me.SwPanel54.ZColumnName = ""
        Me.SwPanel54.ZPanelType = CType(1, Short)
        Me.SwRadioButton193.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton193.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton193.Name = "SwRadioButton193"
        Me.SwRadioButton193.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton193.TabIndex = 12
        Me.SwRadioButton193.Text = "Left"
        Me.SwRadioButton193.UseVisualStyleBackColor = False
        Me.SwRadioButton193.ZCheckedColor = CType(0, Short)
        Me.SwRadioButton193.ZColumnName = "mftsactuberous"
        Me.SwRadioButton193.ZControlId = CType(0, Short)
        Me.SwRadioButton193.ZDatabaseValue = Nothing
        Me.SwRadioButton193.ZFamily = CType(1, Short)
        Me.SwRadioButton193.ZIsKey = False
        Me.SwRadioButton193.ZSaveValue = Nothing
        Me.SwRadioButton193.ZTableName = Nothing
        Me.SwRadioButton194.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton194.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton194.Name = "SwRadioButton194"
        Me.SwRadioButton194.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton194.TabIndex = 14
        Me.SwRadioButton194.Text = "Both"
        Me.SwRadioButton194.UseVisualStyleBackColor = False
        Me.SwRadioButton194.ZCheckedColor = CType(0, Short)
        Me.SwRadioButton194.ZColumnName = "mftsactuberous"
        Me.SwRadioButton194.ZControlId = CType(0, Short)
        Me.SwRadioButton194.ZDatabaseValue = Nothing
        Me.SwRadioButton194.ZFamily = CType(0, Short)
        Me.SwRadioButton194.ZIsKey = False
        Me.SwRadioButton194.ZSaveValue = Nothing
        Me.SwRadioButton194.ZTableName = Nothing
        Me.SwRadioButton195.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton195.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton195.Name = "SwRadioButton195"
        Me.SwRadioButton195.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton195.TabIndex = 13
        Me.SwRadioButton195.Text = "Right"
        Me.SwRadioButton195.UseVisualStyleBackColor = False
        Me.SwRadioButton195.ZCheckedColor = CType(0, Short)
        Me.SwRadioButton195.ZColumnName = "mftsactuberous"
        Me.SwRadioButton195.ZControlId = CType(0, Short)
        Me.SwRadioButton195.ZDatabaseValue = Nothing
        Me.SwRadioButton195.ZFamily = CType(0, Short)
        Me.SwRadioButton195.ZIsKey = False
        Me.SwRadioButton195.ZSaveValue = Nothing
        Me.SwRadioButton195.ZTableName = Nothing
        Me.SwLabel90.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel90.Location = New System.Drawing.Point(32, 317)
        Me.SwLabel90.Name = "SwLabel90"
        Me.SwLabel90.Size = New System.Drawing.Size(128, 23)
        Me.SwLabel90.TabIndex = 389
        Me.SwLabel90.Text = "Sacral Tuberous:"
        Me.SwLabel90.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel90.ZControlId = CType(0, Short)
        Me.SwCycleButton103.ButtonType = CType(2, Short)
        Me.SwCycleButton103.Location = New System.Drawing.Point(480, 288)
        Me.SwCycleButton103.Name = "SwCycleButton103"
        Me.SwCycleButton103.Size = New System.Drawing.Size(170, 23)
        Me.SwCycleButton103.TabIndex = 347
        Me.SwCycleButton103.Text = "Severity?"
        Me.SwCycleButton103.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton103.ZColumnName = "mftsacper_det"
        Me.SwCycleButton103.ZDatabaseValue = ""
        Me.SwCycleButton104.ButtonType = CType(2, Short)
        Me.SwCycleButton104.Location = New System.Drawing.Point(480, 264)
        Me.SwCycleButton104.Name = "SwCycleButton104"
        Me.SwCycleButton104.Size = New System.Drawing.Size(170, 23)
        Me.SwCycleButton104.TabIndex = 346
        Me.SwCycleButton104.Text = "Severity?"
        Me.SwCycleButton104.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton104.ZColumnName = "mftsacglu_det"
        Me.SwCycleButton104.ZDatabaseValue = ""
        Me.SwCycleButton18.ButtonType = CType(2, Short)
        Me.SwCycleButton18.Location = New System.Drawing.Point(480, 208)
        Me.SwCycleButton18.Name = "SwCycleButton18"
        Me.SwCycleButton18.Size = New System.Drawing.Size(170, 23)
        Me.SwCycleButton18.TabIndex = 345
        Me.SwCycleButton18.Text = "Severity?"
        Me.SwCycleButton18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton18.ZColumnName = "imtsactuberous_det"
        Me.SwCycleButton18.ZDatabaseValue = ""
        Me.SwCycleButton20.ButtonType = CType(2, Short)
        Me.SwCycleButton20.Location = New System.Drawing.Point(480, 184)
        Me.SwCycleButton20.Name = "SwCycleButton20"
        Me.SwCycleButton20.Size = New System.Drawing.Size(170, 23)
        Me.SwCycleButton20.TabIndex = 344
        Me.SwCycleButton20.Text = "Severity?"
        Me.SwCycleButton20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton20.ZColumnName = "imtsacper_det"
        Me.SwCycleButton20.ZDatabaseValue = ""
        Me.SwCycleButton22.ButtonType = CType(2, Short)
        Me.SwCycleButton22.Location = New System.Drawing.Point(480, 160)
        Me.SwCycleButton22.Name = "SwCycleButton22"
        Me.SwCycleButton22.Size = New System.Drawing.Size(170, 23)
        Me.SwCycleButton22.TabIndex = 343
        Me.SwCycleButton22.Text = "Severity?"
        Me.SwCycleButton22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton22.ZColumnName = "imtsacglu_det"
        Me.SwCycleButton22.ZDatabaseValue = ""
        Me.SwCycleButton25.ButtonType = CType(1, Short)
        Me.SwCycleButton25.Location = New System.Drawing.Point(480, 104)
        Me.SwCycleButton25.Name = "SwCycleButton25"
        Me.SwCycleButton25.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton25.TabIndex = 329
        Me.SwCycleButton25.Text = "Grade ?"
        Me.SwCycleButton25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton25.ZColumnName = "tensactuberous_det"
        Me.SwCycleButton25.ZDatabaseValue = ""
        Me.SwCycleButton27.ButtonType = CType(1, Short)
        Me.SwCycleButton27.Location = New System.Drawing.Point(480, 80)
        Me.SwCycleButton27.Name = "SwCycleButton27"
        Me.SwCycleButton27.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton27.TabIndex = 327
        Me.SwCycleButton27.Text = "Grade ?"
        Me.SwCycleButton27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton27.ZColumnName = "tensaccoc_det"
        Me.SwCycleButton27.ZDatabaseValue = ""
        Me.SwCycleButton29.ButtonType = CType(1, Short)
        Me.SwCycleButton29.Location = New System.Drawing.Point(480, 56)
        Me.SwCycleButton29.Name = "SwCycleButton29"
        Me.SwCycleButton29.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton29.TabIndex = 325
        Me.SwCycleButton29.Text = "Grade ?"
        Me.SwCycleButton29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton29.ZColumnName = "tensacill_det"
        Me.SwCycleButton29.ZDatabaseValue = ""
        Me.SwCycleButton31.ButtonType = CType(1, Short)
        Me.SwCycleButton31.Location = New System.Drawing.Point(480, 32)
        Me.SwCycleButton31.Name = "SwCycleButton31"
        Me.SwCycleButton31.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton31.TabIndex = 321
        Me.SwCycleButton31.Text = "Grade ?"
        Me.SwCycleButton31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton31.ZColumnName = "tensactub_det"
        Me.SwCycleButton31.ZDatabaseValue = ""
        Me.SwCheckBox28.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox28.Location = New System.Drawing.Point(400, 344)
        Me.SwCheckBox28.Name = "SwCheckBox28"
        Me.SwCheckBox28.Size = New System.Drawing.Size(88, 24)
        Me.SwCheckBox28.TabIndex = 267
        Me.SwCheckBox28.Text = "Painful?"
        Me.SwCheckBox28.UseVisualStyleBackColor = False
        Me.SwCheckBox28.ZCheckedColor = CType(0, Short)
        Me.SwCheckBox28.ZColumnName = "romsacpain"
        Me.SwCheckBox28.ZControlId = CType(0, Short)
        Me.SwCheckBox28.ZDatabaseValue = Nothing
        Me.SwCheckBox28.ZIsKey = False
        Me.SwCheckBox28.ZSaveValue = Nothing
        Me.SwCheckBox28.ZTableName = Nothing
        Me.SwPanel69.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel69.Controls.Add(Me.SwRadioButton238)
        Me.SwPanel69.Controls.Add(Me.SwRadioButton239)
        Me.SwPanel69.Controls.Add(Me.SwRadioButton240)
        Me.SwPanel69.Location = New System.Drawing.Point(104, 344)
        Me.SwPanel69.Name = "SwPanel69"
        Me.SwPanel69.Size = New System.Drawing.Size(272, 24)
        Me.SwPanel69.TabIndex = 266
        Me.SwPanel69.ZColumnName = ""
        Me.SwPanel69.ZPanelType = CType(1, Short)
        Me.SwRadioButton238.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton238.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton238.Name = "SwRadioButton238"
        Me.SwRadioButton238.Size = New System.Drawing.Size(96, 24)
        Me.SwRadioButton238.TabIndex = 12
        Me.SwRadioButton238.Text = "Increased"
        Me.SwRadioButton238.UseVisualStyleBackColor = False
        Me.SwRadioButton238.ZCheckedColor = CType(0, Short)
        Me.SwRadioButton238.ZColumnName = "romsac_status"
        Me.SwRadioButton238.ZControlId = CType(0, Short)
        Me.SwRadioButton238.ZDatabaseValue = Nothing
        Me.SwRadioButton238.ZFamily = CType(1, Short)
        Me.SwRadioButton238.ZIsKey = False
        Me.SwRadioButton238.ZSaveValue = Nothing
        Me.SwRadioButton238.ZTableName = Nothing
        Me.SwRadioButton239.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton239.Location = New System.Drawing.Point(208, 0)
        Me.SwRadioButton239.Name = "SwRadioButton239"
        Me.SwRadioButton239.Size = New System.Drawing.Size(76, 24)
        Me.SwRadioButton239.TabIndex = 14
        Me.SwRadioButton239.Text = "Same"
        Me.SwRadioButton239.UseVisualStyleBackColor = False
        Me.SwRadioButton239.ZCheckedColor = CType(0, Short)
        Me.SwRadioButton239.ZColumnName = "romsac_status"
        Me.SwRadioButton239.ZControlId = CType(0, Short)
        Me.SwRadioButton239.ZDatabaseValue = Nothing
        Me.SwRadioButton239.ZFamily = CType(0, Short)
        Me.SwRadioButton239.ZIsKey = False
        Me.SwRadioButton239.ZSaveValue = Nothing
        Me.SwRadioButton239.ZTableName = Nothing
        Me.SwRadioButton240.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton240.Location = New System.Drawing.Point(96, 0)
        Me.SwRadioButton240.Name = "SwRadioButton240"
        Me.SwRadioButton240.Size = New System.Drawing.Size(112, 24)
        Me.SwRadioButton240.TabIndex = 13
        Me.SwRadioButton240.Text = "Decreased"
        Me.SwRadioButton240.UseVisualStyleBackColor = False
        Me.SwRadioButton240.ZCheckedColor = CType(0, Short)
        Me.SwRadioButton240.ZColumnName = "romsac_status"
        Me.SwRadioButton240.ZControlId = CType(0, Short)
        Me.SwRadioButton240.ZDatabaseValue = Nothing
        Me.SwRadioButton240.ZFamily = CType(0, Short)
        Me.SwRadioButton240.ZIsKey = False
        Me.SwRadioButton240.ZSaveValue = Nothing
        Me.SwRadioButton240.ZTableName = Nothing
        Me.SwLabel110.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel110.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel110.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel110.Location = New System.Drawing.Point(8, 344)
        Me.SwLabel110.Name = "SwLabel110"
        Me.SwLabel110.Size = New System.Drawing.Size(80, 24)
        Me.SwLabel110.TabIndex = 265
        Me.SwLabel110.Text = "ROM:"
        Me.SwLabel110.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel110.ZControlId = CType(0, Short)
        Me.SwPanel55.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel55.Controls.Add(Me.SwRadioButton196)
        Me.SwPanel55.Controls.Add(Me.SwRadioButton197)
        Me.SwPanel55.Controls.Add(Me.SwRadioButton198)
        Me.SwPanel55.Location = New System.Drawing.Point(200, 288)
        Me.SwPanel55.Name = "SwPanel55"
        Me.SwPanel55.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel55.TabIndex = 263
        Me.SwPanel55.ZColumnName = ""
        Me.SwPanel55.ZPanelType = CType(1, Short)
        Me.SwRadioButton196.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton196.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton196.Name = "SwRadioButton196"
        Me.SwRadioButton196.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton196.TabIndex = 12
        Me.SwRadioButton196.Text = "Left"
        Me.SwRadioButton196.UseVisualStyleBackColor = False
        Me.SwRadioButton196.ZCheckedColor = CType(0, Short)
        Me.SwRadioButton196.ZColumnName = "mftsacper"
        Me.SwRadioButton196.ZControlId = CType(0, Short)
        Me.SwRadioButton196.ZDatabaseValue = Nothing
        Me.SwRadioButton196.ZFamily = CType(1, Short)
        Me.SwRadioButton196.ZIsKey = False
        Me.SwRadioButton196.ZSaveValue = Nothing
        Me.SwRadioButton196.ZTableName = Nothing
        Me.SwRadioButton197.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton197.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton197.Name = "SwRadioButton197"
        Me.SwRadioButton197.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton197.TabIndex = 14
        Me.SwRadioButton197.Text = "Both"
        Me.SwRadioButton197.UseVisualStyleBackColor = False
        Me.SwRadioButton197.ZCheckedColor = CType(0, Short)
        Me.SwRadioButton197.ZColumnName = "mftsacper"
        Me.SwRadioButton197.ZControlId = CType(0, Short)
        Me.SwRadioButton197.ZDatabaseValue = Nothing
        Me.SwRadioButton197.ZFamily = CType(0, Short)
        Me.SwRadioButton197.ZIsKey = False
        Me.SwRadioButton197.ZSaveValue = Nothing
        Me.SwRadioButton197.ZTableName = Nothing
        Me.SwRadioButton198.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton198.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton198.Name = "SwRadioButton198"
        Me.SwRadioButton198.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton198.TabIndex = 13
        Me.SwRadioButton198.Text = "Right"
        Me.SwRadioButton198.UseVisualStyleBackColor = False
        Me.SwRadioButton198.ZCheckedColor = CType(0, Short)
        Me.SwRadioButton198.ZColumnName = "mftsacper"
        Me.SwRadioButton198.ZControlId = CType(0, Short)
        Me.SwRadioButton198.ZDatabaseValue = Nothing
        Me.SwRadioButton198.ZFamily = CType(0, Short)
        Me.SwRadioButton198.ZIsKey = False
        Me.SwRadioButton198.ZSaveValue = Nothing
        Me.SwRadioButton198.ZTableName = Nothing
        Me.SwPanel56.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel56.Controls.Add(Me.SwRadioButton199)
        Me.SwPanel56.Controls.Add(Me.SwRadioButton200)
        Me.SwPanel56.Controls.Add(Me.SwRadioButton201)
        Me.SwPanel56.Location = New System.Drawing.Point(200, 264)
        Me.SwPanel56.Name = "SwPanel56"
        Me.SwPanel56.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel56.TabIndex = 262
        Me.SwPanel56.ZColumnName = ""
        Me.SwPanel56.ZPanelType = CType(1, Short)
        Me.SwRadioButton199.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton199.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton199.Name = "SwRadioButton199"
        Me.SwRadioButton199.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton199.TabIndex = 12
        Me.SwRadioButton199.Text = "Left"
        Me.SwRadioButton199.UseVisualStyleBackColor = False
        Me.SwRadioButton199.ZCheckedColor = CType(0, Short)
        Me.SwRadioButton199.ZColumnName = "mftsacglu"
        Me.SwRadioButton199.ZControlId = CType(0, Short)
        Me.SwRadioButton199.ZDatabaseValue = Nothing
        Me.SwRadioButton199.ZFamily = CType(1, Short)
        Me.SwRadioButton199.ZIsKey = False
        Me.SwRadioButton199.ZSaveValue = Nothing
        Me.SwRadioButton199.ZTableName = Nothing
        Me.SwRadioButton200.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton200.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton200.Name = "SwRadioButton200"
        Me.SwRadioButton200.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton200.TabIndex = 14
        Me.SwRadioButton200.Text = "Both"
        Me.SwRadioButton200.UseVisualStyleBackColor = False
        Me.SwRadioButton200.ZCheckedColor = CType(0, Short)
        Me.SwRadioButton200.ZColumnName = "mftsacglu"
        Me.SwRadioButton200.ZControlId = CType(0, Short)
        Me.SwRadioButton200.ZDatabaseValue = Nothing
        Me.SwRadioButton200.ZFamily = CType(0, Short)
        Me.SwRadioButton200.ZIsKey = False
        Me.SwRadioButton200.ZSaveValue = Nothing
        Me.SwRadioButton200.ZTableName = Nothing
        Me.SwRadioButton201.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton201.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton201.Name = "SwRadioButton201"
        Me.SwRadioButton201.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton201.TabIndex = 13
        Me.SwRadioButton201.Text = "Right"
        Me.SwRadioButton201.UseVisualStyleBackColor = False
        Me.SwRadioButton201.ZCheckedColor = CType(0, Short)
        Me.SwRadioButton201.ZColumnName = "mftsacglu"
        Me.SwRadioButton201.ZControlId = CType(0, Short)
        Me.SwRadioButton201.ZDatabaseValue = Nothing
        Me.SwRadioButton201.ZFamily = CType(0, Short)
        Me.SwRadioButton201.ZIsKey = False
        Me.SwRadioButton201.ZSaveValue = Nothing
        Me.SwRadioButton201.ZTableName = Nothing
        Me.SwLabel91.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel91.Location = New System.Drawing.Point(32, 288)
        Me.SwLabel91.Name = "SwLabel91"
        Me.SwLabel91.Size = New System.Drawing.Size(128, 23)
        Me.SwLabel91.TabIndex = 260
        Me.SwLabel91.Text = "Piriformis:"
        Me.SwLabel91.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel91.ZControlId = CType(0, Short)
        Me.SwLabel92.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel92.Location = New System.Drawing.Point(32, 264)
        Me.SwLabel92.Name = "SwLabel92"
        Me.SwLabel92.Size = New System.Drawing.Size(128, 23)
        Me.SwLabel92.TabIndex = 259
        Me.SwLabel92.Text = "Gluteus:"
        Me.SwLabel92.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel92.ZControlId = CType(0, Short)
        Me.SwPanel65.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel65.Controls.Add(Me.SwRadioButton226)
        Me.SwPanel65.Controls.Add(Me.SwRadioButton227)
        Me.SwPanel65.Controls.Add(Me.SwRadioButton228)
        Me.SwPanel65.Location = New System.Drawing.Point(200, 104)
        Me.SwPanel65.Name = "SwPanel65"
        Me.SwPanel65.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel65.TabIndex = 258
        Me.SwPanel65.ZColumnName = ""
        Me.SwPanel65.ZPanelType = CType(1, Short)
        Me.SwRadioButton226.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton226.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton226.Name = "SwRadioButton226"
        Me.SwRadioButton226.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton226.TabIndex = 12
        Me.SwRadioButton226.Text = "Left"
        Me.SwRadioButton226.UseVisualStyleBackColor = False
        Me.SwRadioButton226.ZCheckedColor = CType(0, Short)
        Me.SwRadioButton226.ZColumnName = "tensactuberous"
        Me.SwRadioButton226.ZControlId = CType(0, Short)
        Me.SwRadioButton226.ZDatabaseValue = Nothing
        Me.SwRadioButton226.ZFamily = CType(1, Short)
        Me.SwRadioButton226.ZIsKey = False
        Me.SwRadioButton226.ZSaveValue = Nothing
        Me.SwRadioButton226.ZTableName = Nothing
        Me.SwRadioButton227.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton227.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton227.Name = "SwRadioButton227"
        Me.SwRadioButton227.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton227.TabIndex = 14
        Me.SwRadioButton227.Text = "Both"
    End Sub
End Class
