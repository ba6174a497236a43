Imports Leszynski.Windows.InkControls
Imports Microsoft.Ink
Imports swConstants
Imports swImportState


Partial Public Class SOAPSubjective
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart31()
        '
        'rbOp_4
        '
        Me.rbOp_4.ZTableName = Nothing
        '
        'rbOp_7
        '
        Me.rbOp_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.rbOp_7.Location = New System.Drawing.Point(248, 0)
        Me.rbOp_7.Name = "rbOp_7"
        Me.rbOp_7.Size = New System.Drawing.Size(40, 32)
        Me.rbOp_7.TabIndex = 63
        Me.rbOp_7.Text = "7"
        Me.rbOp_7.UseVisualStyleBackColor = False
        Me.rbOp_7.ZCheckedColor = -1
        Me.rbOp_7.ZColumnName = ""
        Me.rbOp_7.ZControlId = 0
        Me.rbOp_7.ZDatabaseValue = ""
        Me.rbOp_7.ZFamily = 0
        Me.rbOp_7.ZIsKey = False
        Me.rbOp_7.ZSaveValue = ""
        Me.rbOp_7.ZTableName = Nothing
        '
        'rbOp_6
        '
        Me.rbOp_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.rbOp_6.Location = New System.Drawing.Point(216, 0)
        Me.rbOp_6.Name = "rbOp_6"
        Me.rbOp_6.Size = New System.Drawing.Size(32, 32)
        Me.rbOp_6.TabIndex = 62
        Me.rbOp_6.Text = "6"
        Me.rbOp_6.UseVisualStyleBackColor = False
        Me.rbOp_6.ZCheckedColor = -1
        Me.rbOp_6.ZColumnName = ""
        Me.rbOp_6.ZControlId = 0
        Me.rbOp_6.ZDatabaseValue = ""
        Me.rbOp_6.ZFamily = 0
        Me.rbOp_6.ZIsKey = False
        Me.rbOp_6.ZSaveValue = ""
        Me.rbOp_6.ZTableName = Nothing
        '
        'rbOp_5
        '
        Me.rbOp_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.rbOp_5.Location = New System.Drawing.Point(184, 0)
        Me.rbOp_5.Name = "rbOp_5"
        Me.rbOp_5.Size = New System.Drawing.Size(32, 32)
        Me.rbOp_5.TabIndex = 61
        Me.rbOp_5.Text = "5"
        Me.rbOp_5.UseVisualStyleBackColor = False
        Me.rbOp_5.ZCheckedColor = -1
        Me.rbOp_5.ZColumnName = ""
        Me.rbOp_5.ZControlId = 0
        Me.rbOp_5.ZDatabaseValue = ""
        Me.rbOp_5.ZFamily = 0
        Me.rbOp_5.ZIsKey = False
        Me.rbOp_5.ZSaveValue = ""
        Me.rbOp_5.ZTableName = Nothing
        '
        'rbOp_1
        '
        Me.rbOp_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rbOp_1.Location = New System.Drawing.Point(40, 0)
        Me.rbOp_1.Name = "rbOp_1"
        Me.rbOp_1.Size = New System.Drawing.Size(32, 32)
        Me.rbOp_1.TabIndex = 57
        Me.rbOp_1.Text = "1"
        Me.rbOp_1.UseVisualStyleBackColor = False
        Me.rbOp_1.ZCheckedColor = -1
        Me.rbOp_1.ZColumnName = ""
        Me.rbOp_1.ZControlId = 0
        Me.rbOp_1.ZDatabaseValue = ""
        Me.rbOp_1.ZFamily = 0
        Me.rbOp_1.ZIsKey = False
        Me.rbOp_1.ZSaveValue = ""
        Me.rbOp_1.ZTableName = Nothing
        '
        'rbOp_2
        '
        Me.rbOp_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rbOp_2.Location = New System.Drawing.Point(72, 0)
        Me.rbOp_2.Name = "rbOp_2"
        Me.rbOp_2.Size = New System.Drawing.Size(32, 32)
        Me.rbOp_2.TabIndex = 58
        Me.rbOp_2.Text = "2"
        Me.rbOp_2.UseVisualStyleBackColor = False
        Me.rbOp_2.ZCheckedColor = -1
        Me.rbOp_2.ZColumnName = ""
        Me.rbOp_2.ZControlId = 0
        Me.rbOp_2.ZDatabaseValue = ""
        Me.rbOp_2.ZFamily = 0
        Me.rbOp_2.ZIsKey = False
        Me.rbOp_2.ZSaveValue = ""
        Me.rbOp_2.ZTableName = Nothing
        '
        'rbOp_0
        '
        Me.rbOp_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rbOp_0.Location = New System.Drawing.Point(8, 0)
        Me.rbOp_0.Name = "rbOp_0"
        Me.rbOp_0.Size = New System.Drawing.Size(32, 32)
        Me.rbOp_0.TabIndex = 60
        Me.rbOp_0.Text = "0"
        Me.rbOp_0.UseVisualStyleBackColor = False
        Me.rbOp_0.ZCheckedColor = -1
        Me.rbOp_0.ZColumnName = ""
        Me.rbOp_0.ZControlId = 0
        Me.rbOp_0.ZDatabaseValue = ""
        Me.rbOp_0.ZFamily = 1
        Me.rbOp_0.ZIsKey = False
        Me.rbOp_0.ZSaveValue = ""
        Me.rbOp_0.ZTableName = Nothing
        '
        'rbOp_3
        '
        Me.rbOp_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rbOp_3.Location = New System.Drawing.Point(104, 0)
        Me.rbOp_3.Name = "rbOp_3"
        Me.rbOp_3.Size = New System.Drawing.Size(40, 32)
        Me.rbOp_3.TabIndex = 59
        Me.rbOp_3.Text = "3"
        Me.rbOp_3.UseVisualStyleBackColor = False
        Me.rbOp_3.ZCheckedColor = -1
        Me.rbOp_3.ZColumnName = ""
        Me.rbOp_3.ZControlId = 0
        Me.rbOp_3.ZDatabaseValue = ""
        Me.rbOp_3.ZFamily = 0
        Me.rbOp_3.ZIsKey = False
        Me.rbOp_3.ZSaveValue = ""
        Me.rbOp_3.ZTableName = Nothing
        '
        'SwLabel6
        '
        Me.SwLabel6.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel6.Location = New System.Drawing.Point(0, 0)
        Me.SwLabel6.Name = "SwLabel6"
        Me.SwLabel6.Size = New System.Drawing.Size(152, 32)
        Me.SwLabel6.TabIndex = 160
        Me.SwLabel6.Text = "Overall Pain Today:"
        Me.SwLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel6.ZControlId = 0
        '
        'tpNewCondition
        '
        Me.tpNewCondition.Controls.Add(Me.txtNcLast)
        Me.tpNewCondition.Controls.Add(Me.txtOnset)
        Me.tpNewCondition.Controls.Add(Me.SwTextBox4)
        Me.tpNewCondition.Controls.Add(Me.dtpNcLast)
        Me.tpNewCondition.Controls.Add(Me.SwLabel28)
        Me.tpNewCondition.Controls.Add(Me.SwLabel26)
        Me.tpNewCondition.Controls.Add(Me.SwTextBox3)
        Me.tpNewCondition.Controls.Add(Me.SwPanel10)
        Me.tpNewCondition.Controls.Add(Me.SwLabel25)
        Me.tpNewCondition.Controls.Add(Me.SwPanel9)
        Me.tpNewCondition.Controls.Add(Me.SwLabel24)
        Me.tpNewCondition.Controls.Add(Me.SwTextBox2)
        Me.tpNewCondition.Controls.Add(Me.SwLabel23)
        Me.tpNewCondition.Controls.Add(Me.SwTextBox1)
        Me.tpNewCondition.Controls.Add(Me.SwPanel8)
        Me.tpNewCondition.Controls.Add(Me.SwPanel4)
        Me.tpNewCondition.Controls.Add(Me.SwLabel22)
        Me.tpNewCondition.Controls.Add(Me.SwCheckBox4)
        Me.tpNewCondition.Controls.Add(Me.rbStabbing)
        Me.tpNewCondition.Controls.Add(Me.rbDull)
        Me.tpNewCondition.Controls.Add(Me.rbSharp)
        Me.tpNewCondition.Controls.Add(Me.lblQuality)
        Me.tpNewCondition.Controls.Add(Me.txtProvocative)
        Me.tpNewCondition.Controls.Add(Me.txtPalliative)
        Me.tpNewCondition.Controls.Add(Me.lblProvocative)
        Me.tpNewCondition.Controls.Add(Me.lblPallative)
        Me.tpNewCondition.Controls.Add(Me.dtpOnset)
        Me.tpNewCondition.Controls.Add(Me.lblOnset)
        Me.tpNewCondition.Location = New System.Drawing.Point(4, 27)
        Me.tpNewCondition.Name = "tpNewCondition"
        Me.tpNewCondition.Size = New System.Drawing.Size(848, 521)
        Me.tpNewCondition.TabIndex = 2
        Me.tpNewCondition.Text = "New Condition"
        '
        'txtNcLast
        '
        Me.txtNcLast.EnableSpellChecking = False
        Me.txtNcLast.Location = New System.Drawing.Point(504, 416)
        Me.txtNcLast.Name = "txtNcLast"
        Me.txtNcLast.Size = New System.Drawing.Size(160, 24)
        Me.txtNcLast.TabIndex = 156
        Me.txtNcLast.Visible = False
        Me.txtNcLast.Z_Val_FieldReference = Nothing
        Me.txtNcLast.Z_Val_MaskEdit = ""
        Me.txtNcLast.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.NONE
        Me.txtNcLast.Z_Val_Required = False
        Me.txtNcLast.Z_Val_ShowErrorIcon = False
        Me.txtNcLast.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.NONE
        Me.txtNcLast.Z_Val_ValidText = Nothing
        Me.txtNcLast.ZColumnName = "nc_last"
        Me.txtNcLast.ZControlId = 0
        Me.txtNcLast.ZDataType = "Date"
        Me.txtNcLast.ZIsKey = False
        Me.txtNcLast.ZNotesMiscKey = False
        Me.txtNcLast.ZScreenPartId = 0
        Me.txtNcLast.ZTableName = Nothing
        '
        'txtOnset
        '
        Me.txtOnset.EnableSpellChecking = False
        Me.txtOnset.Location = New System.Drawing.Point(496, 8)
        Me.txtOnset.Name = "txtOnset"
        Me.txtOnset.Size = New System.Drawing.Size(160, 24)
        Me.txtOnset.TabIndex = 155
        Me.txtOnset.Visible = False
        Me.txtOnset.Z_Val_FieldReference = Nothing
        Me.txtOnset.Z_Val_MaskEdit = ""
        Me.txtOnset.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.NONE
        Me.txtOnset.Z_Val_Required = False
        Me.txtOnset.Z_Val_ShowErrorIcon = False
        Me.txtOnset.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.NONE
        Me.txtOnset.Z_Val_ValidText = Nothing
        Me.txtOnset.ZColumnName = "onset"
        Me.txtOnset.ZControlId = 0
        Me.txtOnset.ZDataType = "Date"
        Me.txtOnset.ZIsKey = False
        Me.txtOnset.ZNotesMiscKey = False
        Me.txtOnset.ZScreenPartId = 0
        Me.txtOnset.ZTableName = Nothing
        '
        'SwTextBox4
        '
        Me.SwTextBox4.EnableSpellChecking = False
        Me.SwTextBox4.Location = New System.Drawing.Point(104, 448)
        Me.SwTextBox4.MaxLength = 500
        Me.SwTextBox4.Multiline = True
        Me.SwTextBox4.Name = "SwTextBox4"
        Me.SwTextBox4.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SwTextBox4.Size = New System.Drawing.Size(400, 40)
        Me.SwTextBox4.TabIndex = 154
        Me.SwTextBox4.Z_Val_FieldReference = Nothing
        Me.SwTextBox4.Z_Val_MaskEdit = ""
        Me.SwTextBox4.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.NONE
        Me.SwTextBox4.Z_Val_Required = False
        Me.SwTextBox4.Z_Val_ShowErrorIcon = False
        Me.SwTextBox4.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.NONE
        Me.SwTextBox4.Z_Val_ValidText = Nothing
        Me.SwTextBox4.ZColumnName = "notablesymp"
        Me.SwTextBox4.ZControlId = 0
        Me.SwTextBox4.ZDataType = Nothing
        Me.SwTextBox4.ZIsKey = False
        Me.SwTextBox4.ZNotesMiscKey = False
        Me.SwTextBox4.ZScreenPartId = 0
        Me.SwTextBox4.ZTableName = Nothing
        '
        'dtpNcLast
        '
        Me.dtpNcLast.Checked = False
        Me.dtpNcLast.CustomFormat = "No Value"
        Me.dtpNcLast.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpNcLast.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpNcLast.Location = New System.Drawing.Point(104, 416)
        Me.dtpNcLast.MinDate = New Date(1800, 1, 1, 0, 0, 0, 0)
        Me.dtpNcLast.Name = "dtpNcLast"
        Me.dtpNcLast.ShowCheckBox = True
        Me.dtpNcLast.Size = New System.Drawing.Size(400, 24)
        Me.dtpNcLast.TabIndex = 153
        Me.dtpNcLast.Value = New Date(1800, 1, 1, 0, 0, 0, 0)
        Me.dtpNcLast.ZColumnName = ""
        Me.dtpNcLast.ZControlId = 0
        Me.dtpNcLast.ZIsKey = False
        Me.dtpNcLast.ZTableName = Nothing
        '
        'SwLabel28
        '
        Me.SwLabel28.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel28.Location = New System.Drawing.Point(8, 448)
        Me.SwLabel28.Name = "SwLabel28"
        Me.SwLabel28.Size = New System.Drawing.Size(100, 40)
        Me.SwLabel28.TabIndex = 152
        Me.SwLabel28.Text = "Notable Symptoms:"
        Me.SwLabel28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel28.ZControlId = 0
        '
        'SwLabel26
        '
        Me.SwLabel26.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel26.Location = New System.Drawing.Point(8, 416)
        Me.SwLabel26.Name = "SwLabel26"
        Me.SwLabel26.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel26.TabIndex = 150
        Me.SwLabel26.Text = "Last:"
        Me.SwLabel26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel26.ZControlId = 0
        '
        'SwTextBox3
        '
        Me.SwTextBox3.EnableSpellChecking = False
        Me.SwTextBox3.Location = New System.Drawing.Point(104, 368)
        Me.SwTextBox3.MaxLength = 500
        Me.SwTextBox3.Multiline = True
        Me.SwTextBox3.Name = "SwTextBox3"
        Me.SwTextBox3.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SwTextBox3.Size = New System.Drawing.Size(400, 40)
        Me.SwTextBox3.TabIndex = 149
        Me.SwTextBox3.Z_Val_FieldReference = Nothing
        Me.SwTextBox3.Z_Val_MaskEdit = ""
        Me.SwTextBox3.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.NONE
        Me.SwTextBox3.Z_Val_Required = False
        Me.SwTextBox3.Z_Val_ShowErrorIcon = False
        Me.SwTextBox3.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.NONE
        Me.SwTextBox3.Z_Val_ValidText = Nothing
        Me.SwTextBox3.ZColumnName = "timing_other"
        Me.SwTextBox3.ZControlId = 0
        Me.SwTextBox3.ZDataType = Nothing
        Me.SwTextBox3.ZIsKey = False
        Me.SwTextBox3.ZNotesMiscKey = False
        Me.SwTextBox3.ZScreenPartId = 0
        Me.SwTextBox3.ZTableName = Nothing
        '
        'SwPanel10
        '
        Me.SwPanel10.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel10.Controls.Add(Me.SwRadioButton78)
        Me.SwPanel10.Controls.Add(Me.SwRadioButton75)
        Me.SwPanel10.Controls.Add(Me.SwRadioButton76)
        Me.SwPanel10.Controls.Add(Me.SwRadioButton77)
        Me.SwPanel10.Location = New System.Drawing.Point(104, 336)
        Me.SwPanel10.Name = "SwPanel10"
        Me.SwPanel10.Size = New System.Drawing.Size(376, 29)
        Me.SwPanel10.TabIndex = 148
        Me.SwPanel10.ZColumnName = ""
        Me.SwPanel10.ZPanelType = 1
        '
        'SwRadioButton78
        '
        Me.SwRadioButton78.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton78.Location = New System.Drawing.Point(280, -2)
        Me.SwRadioButton78.Name = "SwRadioButton78"
        Me.SwRadioButton78.Size = New System.Drawing.Size(96, 32)
        Me.SwRadioButton78.TabIndex = 36
        Me.SwRadioButton78.Text = "Other"
        Me.SwRadioButton78.UseVisualStyleBackColor = False
        Me.SwRadioButton78.ZCheckedColor = 0
        Me.SwRadioButton78.ZColumnName = "timing"
        Me.SwRadioButton78.ZControlId = 0
        Me.SwRadioButton78.ZDatabaseValue = ""
        Me.SwRadioButton78.ZFamily = 0
        Me.SwRadioButton78.ZIsKey = False
        Me.SwRadioButton78.ZSaveValue = ""
        Me.SwRadioButton78.ZTableName = Nothing
        '
        'SwRadioButton75
        '
        Me.SwRadioButton75.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton75.Location = New System.Drawing.Point(184, -2)
        Me.SwRadioButton75.Name = "SwRadioButton75"
        Me.SwRadioButton75.Size = New System.Drawing.Size(96, 32)
        Me.SwRadioButton75.TabIndex = 35
        Me.SwRadioButton75.Text = "Evening"
        Me.SwRadioButton75.UseVisualStyleBackColor = False
        Me.SwRadioButton75.ZCheckedColor = 0
        Me.SwRadioButton75.ZColumnName = "timing"
        Me.SwRadioButton75.ZControlId = 0
        Me.SwRadioButton75.ZDatabaseValue = ""
        Me.SwRadioButton75.ZFamily = 0
        Me.SwRadioButton75.ZIsKey = False
        Me.SwRadioButton75.ZSaveValue = ""
        Me.SwRadioButton75.ZTableName = Nothing
        '
        'SwRadioButton76
        '
        Me.SwRadioButton76.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton76.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton76.Name = "SwRadioButton76"
        Me.SwRadioButton76.Size = New System.Drawing.Size(88, 32)
        Me.SwRadioButton76.TabIndex = 33
        Me.SwRadioButton76.Text = "Morning"
        Me.SwRadioButton76.UseVisualStyleBackColor = False
        Me.SwRadioButton76.ZCheckedColor = 0
        Me.SwRadioButton76.ZColumnName = "timing"
        Me.SwRadioButton76.ZControlId = 0
        Me.SwRadioButton76.ZDatabaseValue = ""
        Me.SwRadioButton76.ZFamily = 1
        Me.SwRadioButton76.ZIsKey = False
        Me.SwRadioButton76.ZSaveValue = ""
        Me.SwRadioButton76.ZTableName = Nothing
        '
        'SwRadioButton77
        '
        Me.SwRadioButton77.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton77.Location = New System.Drawing.Point(88, 0)
        Me.SwRadioButton77.Name = "SwRadioButton77"
        Me.SwRadioButton77.Size = New System.Drawing.Size(96, 32)
        Me.SwRadioButton77.TabIndex = 34
        Me.SwRadioButton77.Text = "Afternoon"
        Me.SwRadioButton77.UseVisualStyleBackColor = False
        Me.SwRadioButton77.ZCheckedColor = 0
        Me.SwRadioButton77.ZColumnName = "timing"
        Me.SwRadioButton77.ZControlId = 0
        Me.SwRadioButton77.ZDatabaseValue = ""
        Me.SwRadioButton77.ZFamily = 0
        Me.SwRadioButton77.ZIsKey = False
        Me.SwRadioButton77.ZSaveValue = ""
        Me.SwRadioButton77.ZTableName = Nothing
        '
        'SwLabel25
        '
        Me.SwLabel25.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel25.Location = New System.Drawing.Point(8, 336)
        Me.SwLabel25.Name = "SwLabel25"
        Me.SwLabel25.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel25.TabIndex = 147
        Me.SwLabel25.Text = "Timing:"
        Me.SwLabel25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel25.ZControlId = 0
        '
        'SwPanel9
        '
        Me.SwPanel9.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel9.Controls.Add(Me.SwRadioButton74)
        Me.SwPanel9.Controls.Add(Me.SwRadioButton72)
        Me.SwPanel9.Controls.Add(Me.SwRadioButton73)
        Me.SwPanel9.Location = New System.Drawing.Point(104, 304)
        Me.SwPanel9.Name = "SwPanel9"
        Me.SwPanel9.Size = New System.Drawing.Size(280, 29)
        Me.SwPanel9.TabIndex = 146
        Me.SwPanel9.ZColumnName = ""
        Me.SwPanel9.ZPanelType = 1
        '
        'SwRadioButton74
        '
        Me.SwRadioButton74.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton74.Location = New System.Drawing.Point(184, -2)
        Me.SwRadioButton74.Name = "SwRadioButton74"
        Me.SwRadioButton74.Size = New System.Drawing.Size(96, 32)
        Me.SwRadioButton74.TabIndex = 35
        Me.SwRadioButton74.Text = "Severe"
        Me.SwRadioButton74.UseVisualStyleBackColor = False
        Me.SwRadioButton74.ZCheckedColor = 0
        Me.SwRadioButton74.ZColumnName = "severity"
        Me.SwRadioButton74.ZControlId = 0
        Me.SwRadioButton74.ZDatabaseValue = ""
        Me.SwRadioButton74.ZFamily = 0
        Me.SwRadioButton74.ZIsKey = False
        Me.SwRadioButton74.ZSaveValue = ""
        Me.SwRadioButton74.ZTableName = Nothing
        '
        'SwRadioButton72
        '
        Me.SwRadioButton72.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton72.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton72.Name = "SwRadioButton72"
        Me.SwRadioButton72.Size = New System.Drawing.Size(88, 32)
        Me.SwRadioButton72.TabIndex = 33
        Me.SwRadioButton72.Text = "Mild"
        Me.SwRadioButton72.UseVisualStyleBackColor = False
        Me.SwRadioButton72.ZCheckedColor = 0
        Me.SwRadioButton72.ZColumnName = "severity"
        Me.SwRadioButton72.ZControlId = 0
        Me.SwRadioButton72.ZDatabaseValue = ""
        Me.SwRadioButton72.ZFamily = 1
        Me.SwRadioButton72.ZIsKey = False
        Me.SwRadioButton72.ZSaveValue = ""
        Me.SwRadioButton72.ZTableName = Nothing
        '
        'SwRadioButton73
        '
        Me.SwRadioButton73.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton73.Location = New System.Drawing.Point(88, 0)
        Me.SwRadioButton73.Name = "SwRadioButton73"
        Me.SwRadioButton73.Size = New System.Drawing.Size(96, 32)
        Me.SwRadioButton73.TabIndex = 34
        Me.SwRadioButton73.Text = "Moderate"
        Me.SwRadioButton73.UseVisualStyleBackColor = False
        Me.SwRadioButton73.ZCheckedColor = 0
        Me.SwRadioButton73.ZColumnName = "severity"
        Me.SwRadioButton73.ZControlId = 0
        Me.SwRadioButton73.ZDatabaseValue = ""
        Me.SwRadioButton73.ZFamily = 0
        Me.SwRadioButton73.ZIsKey = False
        Me.SwRadioButton73.ZSaveValue = ""
        Me.SwRadioButton73.ZTableName = Nothing
        '
        'SwLabel24
        '
        Me.SwLabel24.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel24.Location = New System.Drawing.Point(8, 304)
        Me.SwLabel24.Name = "SwLabel24"
        Me.SwLabel24.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel24.TabIndex = 145
        Me.SwLabel24.Text = "Severity:"
        Me.SwLabel24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel24.ZControlId = 0
        '
        'SwTextBox2
        '
        Me.SwTextBox2.EnableSpellChecking = False
        Me.SwTextBox2.Location = New System.Drawing.Point(104, 256)
        Me.SwTextBox2.MaxLength = 500
        Me.SwTextBox2.Multiline = True
        Me.SwTextBox2.Name = "SwTextBox2"
        Me.SwTextBox2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SwTextBox2.Size = New System.Drawing.Size(392, 40)
        Me.SwTextBox2.TabIndex = 144
        Me.SwTextBox2.Z_Val_FieldReference = Nothing
        Me.SwTextBox2.Z_Val_MaskEdit = ""
        Me.SwTextBox2.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.NONE
        Me.SwTextBox2.Z_Val_Required = False
        Me.SwTextBox2.Z_Val_ShowErrorIcon = False
        Me.SwTextBox2.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.NONE
        Me.SwTextBox2.Z_Val_ValidText = Nothing
        Me.SwTextBox2.ZColumnName = "sight"
        Me.SwTextBox2.ZControlId = 0
        Me.SwTextBox2.ZDataType = Nothing
        Me.SwTextBox2.ZIsKey = False
        Me.SwTextBox2.ZNotesMiscKey = False
        Me.SwTextBox2.ZScreenPartId = 0
        Me.SwTextBox2.ZTableName = Nothing
        '
        'SwLabel23
        '
        Me.SwLabel23.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel23.Location = New System.Drawing.Point(8, 256)
        Me.SwLabel23.Name = "SwLabel23"
        Me.SwLabel23.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel23.TabIndex = 143
        Me.SwLabel23.Text = "Site:"
        Me.SwLabel23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel23.ZControlId = 0
        '
        'SwTextBox1
        '
        Me.SwTextBox1.EnableSpellChecking = False
        Me.SwTextBox1.Location = New System.Drawing.Point(336, 160)
        Me.SwTextBox1.Name = "SwTextBox1"
        Me.SwTextBox1.Size = New System.Drawing.Size(160, 24)
        Me.SwTextBox1.TabIndex = 142
        Me.SwTextBox1.Z_Val_FieldReference = Nothing
        Me.SwTextBox1.Z_Val_MaskEdit = ""
        Me.SwTextBox1.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.NONE
        Me.SwTextBox1.Z_Val_Required = False
        Me.SwTextBox1.Z_Val_ShowErrorIcon = False
        Me.SwTextBox1.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.NONE
        Me.SwTextBox1.Z_Val_ValidText = Nothing
        Me.SwTextBox1.ZColumnName = "quality_other_loc"
        Me.SwTextBox1.ZControlId = 0
        Me.SwTextBox1.ZDataType = Nothing
        Me.SwTextBox1.ZIsKey = False
        Me.SwTextBox1.ZNotesMiscKey = False
        Me.SwTextBox1.ZScreenPartId = 0
        Me.SwTextBox1.ZTableName = Nothing
        '
        'SwPanel8
        '
        Me.SwPanel8.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel8.Controls.Add(Me.SwRadioButton70)
        Me.SwPanel8.Controls.Add(Me.SwRadioButton71)
        Me.SwPanel8.Controls.Add(Me.SwRadioButton68)
        Me.SwPanel8.Controls.Add(Me.SwRadioButton69)
        Me.SwPanel8.Controls.Add(Me.SwRadioButton64)
        Me.SwPanel8.Controls.Add(Me.SwRadioButton67)
        Me.SwPanel8.Location = New System.Drawing.Point(104, 200)
        Me.SwPanel8.Name = "SwPanel8"
        Me.SwPanel8.Size = New System.Drawing.Size(352, 56)
        Me.SwPanel8.TabIndex = 141
        Me.SwPanel8.ZColumnName = ""
        Me.SwPanel8.ZPanelType = 1
        '
        'SwRadioButton70
        '
        Me.SwRadioButton70.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton70.Location = New System.Drawing.Point(0, 24)
        Me.SwRadioButton70.Name = "SwRadioButton70"
        Me.SwRadioButton70.Size = New System.Drawing.Size(88, 32)
        Me.SwRadioButton70.TabIndex = 37
        Me.SwRadioButton70.Text = "Leg"
        Me.SwRadioButton70.UseVisualStyleBackColor = False
        Me.SwRadioButton70.ZCheckedColor = 0
        Me.SwRadioButton70.ZColumnName = "radiating_where"
        Me.SwRadioButton70.ZControlId = 0
        Me.SwRadioButton70.ZDatabaseValue = ""
        Me.SwRadioButton70.ZFamily = 0
        Me.SwRadioButton70.ZIsKey = False
        Me.SwRadioButton70.ZSaveValue = ""
        Me.SwRadioButton70.ZTableName = Nothing
        '
        'SwRadioButton71
        '
        Me.SwRadioButton71.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton71.Location = New System.Drawing.Point(88, 24)
        Me.SwRadioButton71.Name = "SwRadioButton71"
        Me.SwRadioButton71.Size = New System.Drawing.Size(264, 32)
        Me.SwRadioButton71.TabIndex = 38
        Me.SwRadioButton71.Text = "Knee"
        Me.SwRadioButton71.UseVisualStyleBackColor = False
        Me.SwRadioButton71.ZCheckedColor = 0
        Me.SwRadioButton71.ZColumnName = "radiating_where"
        Me.SwRadioButton71.ZControlId = 0
        Me.SwRadioButton71.ZDatabaseValue = ""
        Me.SwRadioButton71.ZFamily = 0
        Me.SwRadioButton71.ZIsKey = False
        Me.SwRadioButton71.ZSaveValue = ""
        Me.SwRadioButton71.ZTableName = Nothing
        '
        'SwRadioButton68
        '
        Me.SwRadioButton68.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton68.Location = New System.Drawing.Point(176, 0)
        Me.SwRadioButton68.Name = "SwRadioButton68"
        Me.SwRadioButton68.Size = New System.Drawing.Size(96, 32)
        Me.SwRadioButton68.TabIndex = 35
        Me.SwRadioButton68.Text = "Arm"
        Me.SwRadioButton68.UseVisualStyleBackColor = False
        Me.SwRadioButton68.ZCheckedColor = 0
        Me.SwRadioButton68.ZColumnName = "radiating_where"
        Me.SwRadioButton68.ZControlId = 0
        Me.SwRadioButton68.ZDatabaseValue = ""
        Me.SwRadioButton68.ZFamily = 0
        Me.SwRadioButton68.ZIsKey = False
        Me.SwRadioButton68.ZSaveValue = ""
        Me.SwRadioButton68.ZTableName = Nothing
        '
        'SwRadioButton69
        '
        Me.SwRadioButton69.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton69.Location = New System.Drawing.Point(272, 0)
        Me.SwRadioButton69.Name = "SwRadioButton69"
        Me.SwRadioButton69.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton69.TabIndex = 36
        Me.SwRadioButton69.Text = "Fingers"
        Me.SwRadioButton69.UseVisualStyleBackColor = False
        Me.SwRadioButton69.ZCheckedColor = 0
        Me.SwRadioButton69.ZColumnName = "radiating_where"
        Me.SwRadioButton69.ZControlId = 0
        Me.SwRadioButton69.ZDatabaseValue = ""
        Me.SwRadioButton69.ZFamily = 0
        Me.SwRadioButton69.ZIsKey = False
        Me.SwRadioButton69.ZSaveValue = ""
        Me.SwRadioButton69.ZTableName = Nothing
        '
        'SwRadioButton64
        '
        Me.SwRadioButton64.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton64.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton64.Name = "SwRadioButton64"
        Me.SwRadioButton64.Size = New System.Drawing.Size(88, 32)
        Me.SwRadioButton64.TabIndex = 33
        Me.SwRadioButton64.Text = "Neck"
        Me.SwRadioButton64.UseVisualStyleBackColor = False
        Me.SwRadioButton64.ZCheckedColor = 0
        Me.SwRadioButton64.ZColumnName = "radiating_where"
        Me.SwRadioButton64.ZControlId = 0
        Me.SwRadioButton64.ZDatabaseValue = ""
        Me.SwRadioButton64.ZFamily = 1
        Me.SwRadioButton64.ZIsKey = False
        Me.SwRadioButton64.ZSaveValue = ""
        Me.SwRadioButton64.ZTableName = Nothing
        '
        'SwRadioButton67
        '
        Me.SwRadioButton67.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton67.Location = New System.Drawing.Point(88, 0)
        Me.SwRadioButton67.Name = "SwRadioButton67"
        Me.SwRadioButton67.Size = New System.Drawing.Size(88, 32)
        Me.SwRadioButton67.TabIndex = 34
        Me.SwRadioButton67.Text = "Shoulder"
        Me.SwRadioButton67.UseVisualStyleBackColor = False
        Me.SwRadioButton67.ZCheckedColor = 0
        Me.SwRadioButton67.ZColumnName = "radiating_where"
        Me.SwRadioButton67.ZControlId = 0
        Me.SwRadioButton67.ZDatabaseValue = ""
        Me.SwRadioButton67.ZFamily = 0
        Me.SwRadioButton67.ZIsKey = False
        Me.SwRadioButton67.ZSaveValue = ""
        Me.SwRadioButton67.ZTableName = Nothing
        '
        'SwPanel4
        '
        Me.SwPanel4.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel4.Controls.Add(Me.SwRadioButton65)
        Me.SwPanel4.Controls.Add(Me.SwRadioButton66)
        Me.SwPanel4.Location = New System.Drawing.Point(104, 168)
        Me.SwPanel4.Name = "SwPanel4"
        Me.SwPanel4.Size = New System.Drawing.Size(160, 29)
        Me.SwPanel4.TabIndex = 140
        Me.SwPanel4.ZColumnName = ""
        Me.SwPanel4.ZPanelType = 1
        '
        'SwRadioButton65
        '
        Me.SwRadioButton65.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton65.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton65.Name = "SwRadioButton65"
        Me.SwRadioButton65.Size = New System.Drawing.Size(88, 32)
        Me.SwRadioButton65.TabIndex = 33
        Me.SwRadioButton65.Text = "Yes"
        Me.SwRadioButton65.UseVisualStyleBackColor = False
        Me.SwRadioButton65.ZCheckedColor = 0
        Me.SwRadioButton65.ZColumnName = "radiating"
        Me.SwRadioButton65.ZControlId = 0
        Me.SwRadioButton65.ZDatabaseValue = ""
        Me.SwRadioButton65.ZFamily = 1
        Me.SwRadioButton65.ZIsKey = False
        Me.SwRadioButton65.ZSaveValue = ""
        Me.SwRadioButton65.ZTableName = Nothing
        '
        'SwRadioButton66
        '
        Me.SwRadioButton66.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton66.Location = New System.Drawing.Point(88, 0)
        Me.SwRadioButton66.Name = "SwRadioButton66"
        Me.SwRadioButton66.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton66.TabIndex = 34
        Me.SwRadioButton66.Text = "No"
        Me.SwRadioButton66.UseVisualStyleBackColor = False
        Me.SwRadioButton66.ZCheckedColor = 0
        Me.SwRadioButton66.ZColumnName = "radiating"
        Me.SwRadioButton66.ZControlId = 0
        Me.SwRadioButton66.ZDatabaseValue = ""
        Me.SwRadioButton66.ZFamily = 0
        Me.SwRadioButton66.ZIsKey = False
        Me.SwRadioButton66.ZSaveValue = ""
        Me.SwRadioButton66.ZTableName = Nothing
        '
        'SwLabel22
        '
        Me.SwLabel22.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel22.Location = New System.Drawing.Point(8, 168)
        Me.SwLabel22.Name = "SwLabel22"
        Me.SwLabel22.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel22.TabIndex = 11
        Me.SwLabel22.Text = "Radiating:"
        Me.SwLabel22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel22.ZControlId = 0
        '
        'SwCheckBox4
        '
        Me.SwCheckBox4.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox4.Location = New System.Drawing.Point(376, 136)
        Me.SwCheckBox4.Name = "SwCheckBox4"
        Me.SwCheckBox4.Size = New System.Drawing.Size(72, 24)
        Me.SwCheckBox4.TabIndex = 10
        Me.SwCheckBox4.Text = "Other"
        Me.SwCheckBox4.UseVisualStyleBackColor = False
        Me.SwCheckBox4.ZCheckedColor = 0
        Me.SwCheckBox4.ZColumnName = "quality_other"
        Me.SwCheckBox4.ZControlId = 0
        Me.SwCheckBox4.ZDatabaseValue = Nothing
        Me.SwCheckBox4.ZIsKey = False
        Me.SwCheckBox4.ZSaveValue = Nothing
        Me.SwCheckBox4.ZTableName = Nothing
        '
        'rbStabbing
        '
        Me.rbStabbing.BackColor = System.Drawing.Color.Transparent
        Me.rbStabbing.Location = New System.Drawing.Point(280, 136)
        Me.rbStabbing.Name = "rbStabbing"
        Me.rbStabbing.Size = New System.Drawing.Size(88, 24)
        Me.rbStabbing.TabIndex = 9
        Me.rbStabbing.Text = "Stabbing"
        Me.rbStabbing.UseVisualStyleBackColor = False
        Me.rbStabbing.ZCheckedColor = 0
        Me.rbStabbing.ZColumnName = "quality_stabbing"
        Me.rbStabbing.ZControlId = 0
        Me.rbStabbing.ZDatabaseValue = Nothing
        Me.rbStabbing.ZIsKey = False
        Me.rbStabbing.ZSaveValue = Nothing
        Me.rbStabbing.ZTableName = Nothing
        '
        'rbDull
        '
        Me.rbDull.BackColor = System.Drawing.Color.Transparent
        Me.rbDull.Location = New System.Drawing.Point(192, 136)
        Me.rbDull.Name = "rbDull"
        Me.rbDull.Size = New System.Drawing.Size(72, 24)
        Me.rbDull.TabIndex = 8
        Me.rbDull.Text = "Dull"
        Me.rbDull.UseVisualStyleBackColor = False
        Me.rbDull.ZCheckedColor = 0
        Me.rbDull.ZColumnName = "quality_dull"
        Me.rbDull.ZControlId = 0
        Me.rbDull.ZDatabaseValue = Nothing
        Me.rbDull.ZIsKey = False
        Me.rbDull.ZSaveValue = Nothing
        Me.rbDull.ZTableName = Nothing
        '
        'rbSharp
        '
        Me.rbSharp.BackColor = System.Drawing.Color.Transparent
        Me.rbSharp.Location = New System.Drawing.Point(104, 136)
        Me.rbSharp.Name = "rbSharp"
        Me.rbSharp.Size = New System.Drawing.Size(72, 24)
        Me.rbSharp.TabIndex = 7
        Me.rbSharp.Text = "Sharp"
        Me.rbSharp.UseVisualStyleBackColor = False
        Me.rbSharp.ZCheckedColor = 0
        Me.rbSharp.ZColumnName = "quality_sharp"
        Me.rbSharp.ZControlId = 0
        Me.rbSharp.ZDatabaseValue = Nothing
        Me.rbSharp.ZIsKey = False
        Me.rbSharp.ZSaveValue = Nothing
        Me.rbSharp.ZTableName = Nothing
        '
        'lblQuality
        '
        Me.lblQuality.BackColor = System.Drawing.Color.Transparent
        Me.lblQuality.Location = New System.Drawing.Point(8, 136)
        Me.lblQuality.Name = "lblQuality"
        Me.lblQuality.Size = New System.Drawing.Size(100, 23)
        Me.lblQuality.TabIndex = 6
        Me.lblQuality.Text = "Quality:"
        Me.lblQuality.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblQuality.ZControlId = 0
        '
        'txtProvocative
        '
        Me.txtProvocative.EnableSpellChecking = False
        Me.txtProvocative.Location = New System.Drawing.Point(104, 88)
        Me.txtProvocative.MaxLength = 500
        Me.txtProvocative.Multiline = True
        Me.txtProvocative.Name = "txtProvocative"
        Me.txtProvocative.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtProvocative.Size = New System.Drawing.Size(392, 40)
        Me.txtProvocative.TabIndex = 5
        Me.txtProvocative.Z_Val_FieldReference = Nothing
        Me.txtProvocative.Z_Val_MaskEdit = ""
        Me.txtProvocative.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.NONE
        Me.txtProvocative.Z_Val_Required = False
        Me.txtProvocative.Z_Val_ShowErrorIcon = False
        Me.txtProvocative.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.NONE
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
        Me.txtPalliative.EnableSpellChecking = False
        Me.txtPalliative.Location = New System.Drawing.Point(104, 40)
        Me.txtPalliative.MaxLength = 500
        Me.txtPalliative.Multiline = True
        Me.txtPalliative.Name = "txtPalliative"
        Me.txtPalliative.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtPalliative.Size = New System.Drawing.Size(392, 40)
        Me.txtPalliative.TabIndex = 4
        Me.txtPalliative.Z_Val_FieldReference = Nothing
        Me.txtPalliative.Z_Val_MaskEdit = ""
        Me.txtPalliative.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.NONE
        Me.txtPalliative.Z_Val_Required = False
        Me.txtPalliative.Z_Val_ShowErrorIcon = False
        Me.txtPalliative.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.NONE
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
        Me.lblProvocative.Size = New System.Drawing.Size(100, 23)
        Me.lblProvocative.TabIndex = 3
        Me.lblProvocative.Text = "Provocative:"
        Me.lblProvocative.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblProvocative.ZControlId = 0
        '
        'lblPallative
        '
        Me.lblPallative.BackColor = System.Drawing.Color.Transparent
        Me.lblPallative.Location = New System.Drawing.Point(8, 40)
        Me.lblPallative.Name = "lblPallative"
        Me.lblPallative.Size = New System.Drawing.Size(100, 23)
        Me.lblPallative.TabIndex = 2
        Me.lblPallative.Text = "Palliative:"
        Me.lblPallative.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPallative.ZControlId = 0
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
    End Sub

End Class
