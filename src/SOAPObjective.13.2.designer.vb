Imports Melralin.Solutions.swGlobals
Imports Melralin.Solutions.swfrmBase.Forms
Imports Melralin.Solutions.swWindowControls
Imports Melralin.Solutions.CycleButton
Imports BalloonWindow

Partial Public Class SOAPObjective
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart13()
        '
        'SwRadioButton276
        '
        Me.SwRadioButton276.ZSaveValue = Nothing
        Me.SwRadioButton276.ZTableName = Nothing
        '
        'SwRadioButton277
        '
        Me.SwRadioButton277.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton277.Location = New System.Drawing.Point(88, 0)
        Me.SwRadioButton277.Name = "SwRadioButton277"
        Me.SwRadioButton277.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton277.TabIndex = 7
        Me.SwRadioButton277.Text = "Medial"
        Me.SwRadioButton277.ZCheckedColor = 0
        Me.SwRadioButton277.ZColumnName = "malleolus_l"
        Me.SwRadioButton277.ZControlId = 0
        Me.SwRadioButton277.ZDatabaseValue = Nothing
        Me.SwRadioButton277.ZFamily = 0
        Me.SwRadioButton277.ZIsKey = False
        Me.SwRadioButton277.ZSaveValue = Nothing
        Me.SwRadioButton277.ZTableName = Nothing
        '
        'SwLabel125
        '
        Me.SwLabel125.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel125.Location = New System.Drawing.Point(24, 128)
        Me.SwLabel125.Name = "SwLabel125"
        Me.SwLabel125.Size = New System.Drawing.Size(104, 23)
        Me.SwLabel125.TabIndex = 347
        Me.SwLabel125.Text = "Malleolus:"
        Me.SwLabel125.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SwCheckBox47
        '
        Me.SwCheckBox47.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox47.Location = New System.Drawing.Point(448, 96)
        Me.SwCheckBox47.Name = "SwCheckBox47"
        Me.SwCheckBox47.Size = New System.Drawing.Size(40, 24)
        Me.SwCheckBox47.TabIndex = 345
        Me.SwCheckBox47.Text = "3"
        Me.SwCheckBox47.ZCheckedColor = 0
        Me.SwCheckBox47.ZColumnName = "cuniforms_3_r"
        Me.SwCheckBox47.ZControlId = 0
        Me.SwCheckBox47.ZDatabaseValue = ""
        Me.SwCheckBox47.ZIsKey = False
        Me.SwCheckBox47.ZSaveValue = Nothing
        Me.SwCheckBox47.ZTableName = Nothing
        '
        'SwCheckBox48
        '
        Me.SwCheckBox48.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox48.Location = New System.Drawing.Point(408, 96)
        Me.SwCheckBox48.Name = "SwCheckBox48"
        Me.SwCheckBox48.Size = New System.Drawing.Size(40, 24)
        Me.SwCheckBox48.TabIndex = 344
        Me.SwCheckBox48.Text = "2"
        Me.SwCheckBox48.ZCheckedColor = 0
        Me.SwCheckBox48.ZColumnName = "cuniforms_2_r"
        Me.SwCheckBox48.ZControlId = 0
        Me.SwCheckBox48.ZDatabaseValue = ""
        Me.SwCheckBox48.ZIsKey = False
        Me.SwCheckBox48.ZSaveValue = Nothing
        Me.SwCheckBox48.ZTableName = Nothing
        '
        'SwCheckBox49
        '
        Me.SwCheckBox49.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox49.Location = New System.Drawing.Point(368, 96)
        Me.SwCheckBox49.Name = "SwCheckBox49"
        Me.SwCheckBox49.Size = New System.Drawing.Size(40, 24)
        Me.SwCheckBox49.TabIndex = 343
        Me.SwCheckBox49.Text = "1"
        Me.SwCheckBox49.ZCheckedColor = 0
        Me.SwCheckBox49.ZColumnName = "cuniforms_1_r"
        Me.SwCheckBox49.ZControlId = 0
        Me.SwCheckBox49.ZDatabaseValue = ""
        Me.SwCheckBox49.ZIsKey = False
        Me.SwCheckBox49.ZSaveValue = Nothing
        Me.SwCheckBox49.ZTableName = Nothing
        '
        'SwCheckBox51
        '
        Me.SwCheckBox51.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox51.Location = New System.Drawing.Point(224, 96)
        Me.SwCheckBox51.Name = "SwCheckBox51"
        Me.SwCheckBox51.Size = New System.Drawing.Size(40, 24)
        Me.SwCheckBox51.TabIndex = 341
        Me.SwCheckBox51.Text = "3"
        Me.SwCheckBox51.ZCheckedColor = 0
        Me.SwCheckBox51.ZColumnName = "cuniforms_3_l"
        Me.SwCheckBox51.ZControlId = 0
        Me.SwCheckBox51.ZDatabaseValue = ""
        Me.SwCheckBox51.ZIsKey = False
        Me.SwCheckBox51.ZSaveValue = Nothing
        Me.SwCheckBox51.ZTableName = Nothing
        '
        'SwCheckBox52
        '
        Me.SwCheckBox52.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox52.Location = New System.Drawing.Point(184, 96)
        Me.SwCheckBox52.Name = "SwCheckBox52"
        Me.SwCheckBox52.Size = New System.Drawing.Size(40, 24)
        Me.SwCheckBox52.TabIndex = 340
        Me.SwCheckBox52.Text = "2"
        Me.SwCheckBox52.ZCheckedColor = 0
        Me.SwCheckBox52.ZColumnName = "cuniforms_2_l"
        Me.SwCheckBox52.ZControlId = 0
        Me.SwCheckBox52.ZDatabaseValue = ""
        Me.SwCheckBox52.ZIsKey = False
        Me.SwCheckBox52.ZSaveValue = Nothing
        Me.SwCheckBox52.ZTableName = Nothing
        '
        'SwCheckBox53
        '
        Me.SwCheckBox53.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox53.Location = New System.Drawing.Point(144, 96)
        Me.SwCheckBox53.Name = "SwCheckBox53"
        Me.SwCheckBox53.Size = New System.Drawing.Size(40, 24)
        Me.SwCheckBox53.TabIndex = 339
        Me.SwCheckBox53.Text = "1"
        Me.SwCheckBox53.ZCheckedColor = 0
        Me.SwCheckBox53.ZColumnName = "cuniforms_1_l"
        Me.SwCheckBox53.ZControlId = 0
        Me.SwCheckBox53.ZDatabaseValue = ""
        Me.SwCheckBox53.ZIsKey = False
        Me.SwCheckBox53.ZSaveValue = Nothing
        Me.SwCheckBox53.ZTableName = Nothing
        '
        'SwLabel126
        '
        Me.SwLabel126.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel126.Location = New System.Drawing.Point(24, 96)
        Me.SwLabel126.Name = "SwLabel126"
        Me.SwLabel126.Size = New System.Drawing.Size(112, 23)
        Me.SwLabel126.TabIndex = 338
        Me.SwLabel126.Text = "Cuniforms:"
        Me.SwLabel126.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SwLabel127
        '
        Me.SwLabel127.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel127.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel127.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel127.Location = New System.Drawing.Point(8, 32)
        Me.SwLabel127.Name = "SwLabel127"
        Me.SwLabel127.Size = New System.Drawing.Size(128, 23)
        Me.SwLabel127.TabIndex = 337
        Me.SwLabel127.Text = "Tenderness"
        Me.SwLabel127.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SwCheckBox54
        '
        Me.SwCheckBox54.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox54.Location = New System.Drawing.Point(528, 64)
        Me.SwCheckBox54.Name = "SwCheckBox54"
        Me.SwCheckBox54.Size = New System.Drawing.Size(40, 24)
        Me.SwCheckBox54.TabIndex = 336
        Me.SwCheckBox54.Text = "5"
        Me.SwCheckBox54.ZCheckedColor = 0
        Me.SwCheckBox54.ZColumnName = "digits_5_r"
        Me.SwCheckBox54.ZControlId = 0
        Me.SwCheckBox54.ZDatabaseValue = ""
        Me.SwCheckBox54.ZIsKey = False
        Me.SwCheckBox54.ZSaveValue = Nothing
        Me.SwCheckBox54.ZTableName = Nothing
        '
        'SwCheckBox55
        '
        Me.SwCheckBox55.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox55.Location = New System.Drawing.Point(488, 64)
        Me.SwCheckBox55.Name = "SwCheckBox55"
        Me.SwCheckBox55.Size = New System.Drawing.Size(40, 24)
        Me.SwCheckBox55.TabIndex = 335
        Me.SwCheckBox55.Text = "4"
        Me.SwCheckBox55.ZCheckedColor = 0
        Me.SwCheckBox55.ZColumnName = "digits_4_r"
        Me.SwCheckBox55.ZControlId = 0
        Me.SwCheckBox55.ZDatabaseValue = ""
        Me.SwCheckBox55.ZIsKey = False
        Me.SwCheckBox55.ZSaveValue = Nothing
        Me.SwCheckBox55.ZTableName = Nothing
        '
        'SwCheckBox56
        '
        Me.SwCheckBox56.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox56.Location = New System.Drawing.Point(448, 64)
        Me.SwCheckBox56.Name = "SwCheckBox56"
        Me.SwCheckBox56.Size = New System.Drawing.Size(40, 24)
        Me.SwCheckBox56.TabIndex = 334
        Me.SwCheckBox56.Text = "3"
        Me.SwCheckBox56.ZCheckedColor = 0
        Me.SwCheckBox56.ZColumnName = "digits_3_r"
        Me.SwCheckBox56.ZControlId = 0
        Me.SwCheckBox56.ZDatabaseValue = ""
        Me.SwCheckBox56.ZIsKey = False
        Me.SwCheckBox56.ZSaveValue = Nothing
        Me.SwCheckBox56.ZTableName = Nothing
        '
        'SwCheckBox57
        '
        Me.SwCheckBox57.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox57.Location = New System.Drawing.Point(408, 64)
        Me.SwCheckBox57.Name = "SwCheckBox57"
        Me.SwCheckBox57.Size = New System.Drawing.Size(40, 24)
        Me.SwCheckBox57.TabIndex = 333
        Me.SwCheckBox57.Text = "2"
        Me.SwCheckBox57.ZCheckedColor = 0
        Me.SwCheckBox57.ZColumnName = "digits_2_r"
        Me.SwCheckBox57.ZControlId = 0
        Me.SwCheckBox57.ZDatabaseValue = ""
        Me.SwCheckBox57.ZIsKey = False
        Me.SwCheckBox57.ZSaveValue = Nothing
        Me.SwCheckBox57.ZTableName = Nothing
        '
        'SwCheckBox58
        '
        Me.SwCheckBox58.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox58.Location = New System.Drawing.Point(368, 64)
        Me.SwCheckBox58.Name = "SwCheckBox58"
        Me.SwCheckBox58.Size = New System.Drawing.Size(40, 24)
        Me.SwCheckBox58.TabIndex = 332
        Me.SwCheckBox58.Text = "1"
        Me.SwCheckBox58.ZCheckedColor = 0
        Me.SwCheckBox58.ZColumnName = "digits_1_r"
        Me.SwCheckBox58.ZControlId = 0
        Me.SwCheckBox58.ZDatabaseValue = ""
        Me.SwCheckBox58.ZIsKey = False
        Me.SwCheckBox58.ZSaveValue = Nothing
        Me.SwCheckBox58.ZTableName = Nothing
        '
        'SwCheckBox59
        '
        Me.SwCheckBox59.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox59.Location = New System.Drawing.Point(304, 64)
        Me.SwCheckBox59.Name = "SwCheckBox59"
        Me.SwCheckBox59.Size = New System.Drawing.Size(40, 24)
        Me.SwCheckBox59.TabIndex = 331
        Me.SwCheckBox59.Text = "5"
        Me.SwCheckBox59.ZCheckedColor = 0
        Me.SwCheckBox59.ZColumnName = "digits_5_l"
        Me.SwCheckBox59.ZControlId = 0
        Me.SwCheckBox59.ZDatabaseValue = ""
        Me.SwCheckBox59.ZIsKey = False
        Me.SwCheckBox59.ZSaveValue = Nothing
        Me.SwCheckBox59.ZTableName = Nothing
        '
        'SwCheckBox60
        '
        Me.SwCheckBox60.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox60.Location = New System.Drawing.Point(264, 64)
        Me.SwCheckBox60.Name = "SwCheckBox60"
        Me.SwCheckBox60.Size = New System.Drawing.Size(40, 24)
        Me.SwCheckBox60.TabIndex = 330
        Me.SwCheckBox60.Text = "4"
        Me.SwCheckBox60.ZCheckedColor = 0
        Me.SwCheckBox60.ZColumnName = "digits_4_l"
        Me.SwCheckBox60.ZControlId = 0
        Me.SwCheckBox60.ZDatabaseValue = ""
        Me.SwCheckBox60.ZIsKey = False
        Me.SwCheckBox60.ZSaveValue = Nothing
        Me.SwCheckBox60.ZTableName = Nothing
        '
        'SwCheckBox61
        '
        Me.SwCheckBox61.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox61.Location = New System.Drawing.Point(224, 64)
        Me.SwCheckBox61.Name = "SwCheckBox61"
        Me.SwCheckBox61.Size = New System.Drawing.Size(40, 24)
        Me.SwCheckBox61.TabIndex = 329
        Me.SwCheckBox61.Text = "3"
        Me.SwCheckBox61.ZCheckedColor = 0
        Me.SwCheckBox61.ZColumnName = "digits_3_l"
        Me.SwCheckBox61.ZControlId = 0
        Me.SwCheckBox61.ZDatabaseValue = ""
        Me.SwCheckBox61.ZIsKey = False
        Me.SwCheckBox61.ZSaveValue = Nothing
        Me.SwCheckBox61.ZTableName = Nothing
        '
        'SwCheckBox62
        '
        Me.SwCheckBox62.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox62.Location = New System.Drawing.Point(184, 64)
        Me.SwCheckBox62.Name = "SwCheckBox62"
        Me.SwCheckBox62.Size = New System.Drawing.Size(40, 24)
        Me.SwCheckBox62.TabIndex = 328
        Me.SwCheckBox62.Text = "2"
        Me.SwCheckBox62.ZCheckedColor = 0
        Me.SwCheckBox62.ZColumnName = "digits_2_l"
        Me.SwCheckBox62.ZControlId = 0
        Me.SwCheckBox62.ZDatabaseValue = ""
        Me.SwCheckBox62.ZIsKey = False
        Me.SwCheckBox62.ZSaveValue = Nothing
        Me.SwCheckBox62.ZTableName = Nothing
        '
        'SwCheckBox63
        '
        Me.SwCheckBox63.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox63.Location = New System.Drawing.Point(144, 64)
        Me.SwCheckBox63.Name = "SwCheckBox63"
        Me.SwCheckBox63.Size = New System.Drawing.Size(40, 24)
        Me.SwCheckBox63.TabIndex = 327
        Me.SwCheckBox63.Text = "1"
        Me.SwCheckBox63.ZCheckedColor = 0
        Me.SwCheckBox63.ZColumnName = "digits_1_l"
        Me.SwCheckBox63.ZControlId = 0
        Me.SwCheckBox63.ZDatabaseValue = ""
        Me.SwCheckBox63.ZIsKey = False
        Me.SwCheckBox63.ZSaveValue = Nothing
        Me.SwCheckBox63.ZTableName = Nothing
        '
        'SwLabel128
        '
        Me.SwLabel128.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel128.Location = New System.Drawing.Point(24, 64)
        Me.SwLabel128.Name = "SwLabel128"
        Me.SwLabel128.Size = New System.Drawing.Size(112, 23)
        Me.SwLabel128.TabIndex = 326
        Me.SwLabel128.Text = "Digits:"
        Me.SwLabel128.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SwLabel129
        '
        Me.SwLabel129.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel129.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel129.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel129.Location = New System.Drawing.Point(368, 8)
        Me.SwLabel129.Name = "SwLabel129"
        Me.SwLabel129.Size = New System.Drawing.Size(56, 23)
        Me.SwLabel129.TabIndex = 325
        Me.SwLabel129.Text = "Right"
        Me.SwLabel129.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SwLabel130
        '
        Me.SwLabel130.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel130.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel130.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel130.Location = New System.Drawing.Point(144, 8)
        Me.SwLabel130.Name = "SwLabel130"
        Me.SwLabel130.Size = New System.Drawing.Size(56, 23)
        Me.SwLabel130.TabIndex = 324
        Me.SwLabel130.Text = "Left"
        Me.SwLabel130.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SwCheckBox35
        '
        Me.SwCheckBox35.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox35.Location = New System.Drawing.Point(400, 296)
        Me.SwCheckBox35.Name = "SwCheckBox35"
        Me.SwCheckBox35.Size = New System.Drawing.Size(88, 24)
        Me.SwCheckBox35.TabIndex = 323
        Me.SwCheckBox35.Text = "Painful?"
        Me.SwCheckBox35.ZCheckedColor = 0
        Me.SwCheckBox35.ZColumnName = "romfootpain"
        Me.SwCheckBox35.ZControlId = 0
        Me.SwCheckBox35.ZDatabaseValue = Nothing
        Me.SwCheckBox35.ZIsKey = False
        Me.SwCheckBox35.ZSaveValue = Nothing
        Me.SwCheckBox35.ZTableName = Nothing
        '
        'SwPanel79
        '
        Me.SwPanel79.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel79.Controls.Add(Me.SwRadioButton268)
        Me.SwPanel79.Controls.Add(Me.SwRadioButton269)
        Me.SwPanel79.Controls.Add(Me.SwRadioButton270)
        Me.SwPanel79.Location = New System.Drawing.Point(104, 296)
        Me.SwPanel79.Name = "SwPanel79"
        Me.SwPanel79.Size = New System.Drawing.Size(272, 24)
        Me.SwPanel79.TabIndex = 322
        Me.SwPanel79.ZPanelType = 1
        '
        'SwRadioButton268
        '
        Me.SwRadioButton268.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton268.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton268.Name = "SwRadioButton268"
        Me.SwRadioButton268.Size = New System.Drawing.Size(96, 24)
        Me.SwRadioButton268.TabIndex = 12
        Me.SwRadioButton268.Text = "Increased"
        Me.SwRadioButton268.ZCheckedColor = 0
        Me.SwRadioButton268.ZColumnName = "romfoot_status"
        Me.SwRadioButton268.ZControlId = 0
        Me.SwRadioButton268.ZDatabaseValue = Nothing
        Me.SwRadioButton268.ZFamily = 1
        Me.SwRadioButton268.ZIsKey = False
        Me.SwRadioButton268.ZSaveValue = Nothing
        Me.SwRadioButton268.ZTableName = Nothing
        '
        'SwRadioButton269
        '
        Me.SwRadioButton269.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton269.Location = New System.Drawing.Point(208, 0)
        Me.SwRadioButton269.Name = "SwRadioButton269"
        Me.SwRadioButton269.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton269.TabIndex = 14
        Me.SwRadioButton269.Text = "Same"
        Me.SwRadioButton269.ZCheckedColor = 0
        Me.SwRadioButton269.ZColumnName = "romfoot_status"
        Me.SwRadioButton269.ZControlId = 0
        Me.SwRadioButton269.ZDatabaseValue = Nothing
        Me.SwRadioButton269.ZFamily = 0
        Me.SwRadioButton269.ZIsKey = False
        Me.SwRadioButton269.ZSaveValue = Nothing
        Me.SwRadioButton269.ZTableName = Nothing
        '
        'SwRadioButton270
        '
        Me.SwRadioButton270.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton270.Location = New System.Drawing.Point(96, 0)
        Me.SwRadioButton270.Name = "SwRadioButton270"
        Me.SwRadioButton270.Size = New System.Drawing.Size(112, 24)
        Me.SwRadioButton270.TabIndex = 13
        Me.SwRadioButton270.Text = "Decreased"
        Me.SwRadioButton270.ZCheckedColor = 0
        Me.SwRadioButton270.ZColumnName = "romfoot_status"
        Me.SwRadioButton270.ZControlId = 0
        Me.SwRadioButton270.ZDatabaseValue = Nothing
        Me.SwRadioButton270.ZFamily = 0
        Me.SwRadioButton270.ZIsKey = False
        Me.SwRadioButton270.ZSaveValue = Nothing
        Me.SwRadioButton270.ZTableName = Nothing
        '
        'SwLabel122
        '
        Me.SwLabel122.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel122.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel122.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel122.Location = New System.Drawing.Point(8, 296)
        Me.SwLabel122.Name = "SwLabel122"
        Me.SwLabel122.Size = New System.Drawing.Size(80, 24)
        Me.SwLabel122.TabIndex = 321
        Me.SwLabel122.Text = "ROM:"
        Me.SwLabel122.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SwTextBox10
        '
        Me.SwTextBox10.BackColor = System.Drawing.Color.PapayaWhip
        Me.SwTextBox10.Location = New System.Drawing.Point(104, 352)
        Me.SwTextBox10.Multiline = True
        Me.SwTextBox10.Name = "SwTextBox10"
        Me.SwTextBox10.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SwTextBox10.Size = New System.Drawing.Size(416, 48)
        Me.SwTextBox10.TabIndex = 320
        Me.SwTextBox10.Text = ""
        Me.SwTextBox10.Z_Val_FieldReference = Nothing
        Me.SwTextBox10.Z_Val_MaskEdit = ""
        Me.SwTextBox10.Z_Val_RegExPattern = CType(0, swWindowControls.swTextBox.RegularExpressionModes)
        Me.SwTextBox10.Z_Val_Required = False
        Me.SwTextBox10.Z_Val_ShowErrorIcon = False
        Me.SwTextBox10.Z_Val_ValidationMode = CType(0, swWindowControls.swTextBox.ValidationModes)
        Me.SwTextBox10.Z_Val_ValidText = Nothing
        Me.SwTextBox10.ZColumnName = "swellfoot"
        Me.SwTextBox10.ZControlId = 0
        Me.SwTextBox10.ZDataType = Nothing
        Me.SwTextBox10.ZIsKey = False
        Me.SwTextBox10.ZNotesMiscKey = False
        Me.SwTextBox10.ZScreenPartId = 26
        Me.SwTextBox10.ZTableName = Nothing
        '
        'SwPanel80
        '
        Me.SwPanel80.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel80.Controls.Add(Me.SwRadioButton287)
        Me.SwPanel80.Controls.Add(Me.SwRadioButton271)
        Me.SwPanel80.Controls.Add(Me.SwRadioButton272)
        Me.SwPanel80.Controls.Add(Me.SwRadioButton273)
        Me.SwPanel80.Location = New System.Drawing.Point(104, 328)
        Me.SwPanel80.Name = "SwPanel80"
        Me.SwPanel80.Size = New System.Drawing.Size(384, 24)
        Me.SwPanel80.TabIndex = 319
        Me.SwPanel80.ZPanelType = 1
        '
        'SwRadioButton287
        '
        Me.SwRadioButton287.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton287.Location = New System.Drawing.Point(296, 0)
        Me.SwRadioButton287.Name = "SwRadioButton287"
        Me.SwRadioButton287.Size = New System.Drawing.Size(88, 24)
        Me.SwRadioButton287.TabIndex = 15
        Me.SwRadioButton287.Text = "Resolved"
        Me.SwRadioButton287.ZCheckedColor = 0
        Me.SwRadioButton287.ZColumnName = "swellfoot_status"
        Me.SwRadioButton287.ZControlId = 0
        Me.SwRadioButton287.ZDatabaseValue = Nothing
        Me.SwRadioButton287.ZFamily = 0
        Me.SwRadioButton287.ZIsKey = False
        Me.SwRadioButton287.ZSaveValue = Nothing
        Me.SwRadioButton287.ZTableName = Nothing
        '
        'SwRadioButton271
        '
        Me.SwRadioButton271.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton271.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton271.Name = "SwRadioButton271"
        Me.SwRadioButton271.Size = New System.Drawing.Size(96, 24)
        Me.SwRadioButton271.TabIndex = 12
        Me.SwRadioButton271.Text = "Increased"
        Me.SwRadioButton271.ZCheckedColor = 0
        Me.SwRadioButton271.ZColumnName = "swellfoot_status"
        Me.SwRadioButton271.ZControlId = 0
        Me.SwRadioButton271.ZDatabaseValue = Nothing
        Me.SwRadioButton271.ZFamily = 1
        Me.SwRadioButton271.ZIsKey = False
        Me.SwRadioButton271.ZSaveValue = Nothing
        Me.SwRadioButton271.ZTableName = Nothing
        '
        'SwRadioButton272
        '
        Me.SwRadioButton272.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton272.Location = New System.Drawing.Point(208, 0)
        Me.SwRadioButton272.Name = "SwRadioButton272"
        Me.SwRadioButton272.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton272.TabIndex = 14
        Me.SwRadioButton272.Text = "Same"
        Me.SwRadioButton272.ZCheckedColor = 0
        Me.SwRadioButton272.ZColumnName = "swellfoot_status"
        Me.SwRadioButton272.ZControlId = 0
        Me.SwRadioButton272.ZDatabaseValue = Nothing
        Me.SwRadioButton272.ZFamily = 0
        Me.SwRadioButton272.ZIsKey = False
        Me.SwRadioButton272.ZSaveValue = Nothing
        Me.SwRadioButton272.ZTableName = Nothing
        '
        'SwRadioButton273
        '
        Me.SwRadioButton273.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton273.Location = New System.Drawing.Point(96, 0)
        Me.SwRadioButton273.Name = "SwRadioButton273"
        Me.SwRadioButton273.Size = New System.Drawing.Size(112, 24)
        Me.SwRadioButton273.TabIndex = 13
        Me.SwRadioButton273.Text = "Decreased"
        Me.SwRadioButton273.ZCheckedColor = 0
        Me.SwRadioButton273.ZColumnName = "swellfoot_status"
        Me.SwRadioButton273.ZControlId = 0
        Me.SwRadioButton273.ZDatabaseValue = Nothing
        Me.SwRadioButton273.ZFamily = 0
        Me.SwRadioButton273.ZIsKey = False
        Me.SwRadioButton273.ZSaveValue = Nothing
        Me.SwRadioButton273.ZTableName = Nothing
        '
        'SwLabel123
        '
        Me.SwLabel123.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel123.Location = New System.Drawing.Point(24, 352)
        Me.SwLabel123.Name = "SwLabel123"
        Me.SwLabel123.Size = New System.Drawing.Size(56, 23)
        Me.SwLabel123.TabIndex = 318
        Me.SwLabel123.Text = "Notes:"
        Me.SwLabel123.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SwLabel124
        '
        Me.SwLabel124.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel124.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel124.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel124.Location = New System.Drawing.Point(8, 328)
        Me.SwLabel124.Name = "SwLabel124"
        Me.SwLabel124.Size = New System.Drawing.Size(80, 23)
        Me.SwLabel124.TabIndex = 317
        Me.SwLabel124.Text = "Swelling:"
        Me.SwLabel124.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage11
        '
        Me.TabPage11.Controls.Add(Me.SwTextBox11)
        Me.TabPage11.Controls.Add(Me.SwLabel136)
        Me.TabPage11.Controls.Add(Me.fgSubluxation)
        Me.TabPage11.Location = New System.Drawing.Point(4, 27)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Size = New System.Drawing.Size(856, 513)
        Me.TabPage11.TabIndex = 10
        Me.TabPage11.Text = "Subluxation"
        '
        'SwTextBox11
        '
        Me.SwTextBox11.BackColor = System.Drawing.Color.PapayaWhip
        Me.SwTextBox11.Location = New System.Drawing.Point(88, 448)
        Me.SwTextBox11.MaxLength = 1000
        Me.SwTextBox11.Multiline = True
        Me.SwTextBox11.Name = "SwTextBox11"
        Me.SwTextBox11.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SwTextBox11.Size = New System.Drawing.Size(416, 56)
        Me.SwTextBox11.TabIndex = 30
        Me.SwTextBox11.Text = ""
        Me.SwTextBox11.Z_Val_FieldReference = Nothing
        Me.SwTextBox11.Z_Val_MaskEdit = ""
        Me.SwTextBox11.Z_Val_RegExPattern = CType(0, swWindowControls.swTextBox.RegularExpressionModes)
        Me.SwTextBox11.Z_Val_Required = False
        Me.SwTextBox11.Z_Val_ShowErrorIcon = False
        Me.SwTextBox11.Z_Val_ValidationMode = CType(0, swWindowControls.swTextBox.ValidationModes)
        Me.SwTextBox11.Z_Val_ValidText = Nothing
        Me.SwTextBox11.ZColumnName = "sublux_notes"
        Me.SwTextBox11.ZControlId = 0
        Me.SwTextBox11.ZDataType = Nothing
        Me.SwTextBox11.ZIsKey = False
        Me.SwTextBox11.ZNotesMiscKey = False
        Me.SwTextBox11.ZScreenPartId = 55
        Me.SwTextBox11.ZTableName = Nothing
        '
        'SwLabel136
        '
        Me.SwLabel136.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel136.Location = New System.Drawing.Point(8, 448)
        Me.SwLabel136.Name = "SwLabel136"
        Me.SwLabel136.Size = New System.Drawing.Size(56, 23)
        Me.SwLabel136.TabIndex = 29
        Me.SwLabel136.Text = "Notes:"
        Me.SwLabel136.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'fgSubluxation
        '
        Me.fgSubluxation.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.fgSubluxation.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.fgSubluxation.BackColor = System.Drawing.SystemColors.Window
        Me.fgSubluxation.ColumnInfo = "5,0,0,0,0,115,Columns:0{Width:0;Name:""colLeft"";Caption:""Id"";DataType:System.Int32" & ";TextAlign:RightCenter;ImageAlign:CenterCenter;}"+Global.Microsoft.VisualBasic.ChrW(9)+"1{Width:119;Nam" & _
        "e:""colArea"";Caption:""Area"";AllowEditing:False;}"+Global.Microsoft.VisualBasic.ChrW(9)+"2{Width:224;Name:""colTo"";Caption:""Notes"";TextAlignFixed:Le" & _
        "ftCenter;}"+Global.Microsoft.VisualBasic.ChrW(9)+"3{Visible:False;}"+Global.Microsoft.VisualBasic.ChrW(9)+"4{Visib" & _
        "le:False;}"+Global.Microsoft.VisualBasic.ChrW(9)+""
        Me.fgSubluxation.ExtendLastCol = True
        Me.fgSubluxation.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fgSubluxation.ForeColor = System.Drawing.SystemColors.WindowText
        Me.fgSubluxation.Location = New System.Drawing.Point(8, 8)
        Me.fgSubluxation.Name = "fgSubluxation"
        Me.fgSubluxation.Rows.Count = 1
        Me.fgSubluxation.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.fgSubluxation.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.ListBox
        Me.fgSubluxation.Size = New System.Drawing.Size(496, 432)
        Me.fgSubluxation.Styles = New C1.Win.C1FlexGrid.CellStyleCollection("Normal{Font:Microsoft Sans Serif, 12pt;}"+Global.Microsoft.VisualBasic.ChrW(9)+"Fixed{BackColor:Control;" & _
        "ForeColor:ControlText;Border:Flat,1,ControlDark,Both;}"+Global.Microsoft.VisualBasic.ChrW(9)+"Highlight{BackColor:High" & _
        "light;ForeColor:HighlightText;}"+Global.Microsoft.VisualBasic.ChrW(9)+"Search{BackColor:Highlight;ForeColor:HighlightTex" & _
        "t;}"+Global.Microsoft.VisualBasic.ChrW(9)+"Frozen{BackColor:Beige;}"+Global.Microsoft.VisualBasic.ChrW(9)+"EmptyArea{BackCol" & _
        "or:AppWorkspace;Border:Flat,1,ControlDarkDark,Both;}"+Global.Microsoft.VisualBasic.ChrW(9)+"GrandTotal{BackColor:Black;" & _
        "ForeColor:White;}"+Global.Microsoft.VisualBasic.ChrW(9)+"Subtotal0{BackColor:ControlDarkDark;ForeColor:White;}"+Global.Microsoft.VisualBasic.ChrW(9)+"Subtotal1{Back" & _
        "Color:ControlDarkDark;ForeColor:White;}"+Global.Microsoft.VisualBasic.ChrW(9)+"Subtotal2{BackColor:ControlDarkDark;For" & _
        "eColor:White;}"+Global.Microsoft.VisualBasic.ChrW(9)+"Subtotal3{BackColor:ControlDarkDark;ForeColor:White;}"+Global.Microsoft.VisualBasic.ChrW(9)+"Subto" & _
        "tal4{BackColor:ControlDarkDark;ForeColor:White;}"+Global.Microsoft.VisualBasic.ChrW(9)+"Subtotal5{BackColor:ControlDark" & _
        "Dark;ForeColor:White;}"+Global.Microsoft.VisualBasic.ChrW(9)+"")
        Me.fgSubluxation.TabIndex = 4
        '
        'SwCycleButton2
        '
        Me.SwCycleButton2.ButtonType = 2
        Me.SwCycleButton2.Location = New System.Drawing.Point(536, 176)
        Me.SwCycleButton2.Name = "SwCycleButton2"
        Me.SwCycleButton2.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton2.TabIndex = 320
        Me.SwCycleButton2.Text = "Severity?"
        Me.SwCycleButton2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton2.ZColumnName = "imtcertrpz_det"
        Me.SwCycleButton2.ZDatabaseValue = ""
        '
        'SwCycleButton4
        '
        Me.SwCycleButton4.ButtonType = 2
        Me.SwCycleButton4.Location = New System.Drawing.Point(536, 200)
        Me.SwCycleButton4.Name = "SwCycleButton4"
        Me.SwCycleButton4.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton4.TabIndex = 321
        Me.SwCycleButton4.Text = "Severity?"
        Me.SwCycleButton4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton4.ZColumnName = "imtcerscal_det"
        Me.SwCycleButton4.ZDatabaseValue = ""
        '
        'SwCycleButton6
        '
        Me.SwCycleButton6.ButtonType = 2
        Me.SwCycleButton6.Location = New System.Drawing.Point(536, 224)
        Me.SwCycleButton6.Name = "SwCycleButton6"
        Me.SwCycleButton6.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton6.TabIndex = 322
        Me.SwCycleButton6.Text = "Severity?"
        Me.SwCycleButton6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton6.ZColumnName = "imtcerscm_det"
        Me.SwCycleButton6.ZDatabaseValue = ""
        '
        'SwCycleButton84
        '
        Me.SwCycleButton84.ButtonType = 2
        Me.SwCycleButton84.Location = New System.Drawing.Point(536, 248)
        Me.SwCycleButton84.Name = "SwCycleButton84"
        Me.SwCycleButton84.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton84.TabIndex = 323
        Me.SwCycleButton84.Text = "Severity?"
        Me.SwCycleButton84.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton84.ZColumnName = "imtcersub_det"
        Me.SwCycleButton84.ZDatabaseValue = ""
        '
        'SwCycleButton85
        '
        Me.SwCycleButton85.ButtonType = 2
        Me.SwCycleButton85.Location = New System.Drawing.Point(536, 392)
        Me.SwCycleButton85.Name = "SwCycleButton85"
        Me.SwCycleButton85.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton85.TabIndex = 328
        Me.SwCycleButton85.Text = "Severity?"
        Me.SwCycleButton85.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton85.ZColumnName = "mftcerlev_det"
        Me.SwCycleButton85.ZDatabaseValue = ""
        '
        'SwCycleButton86
        '
        Me.SwCycleButton86.ButtonType = 2
        Me.SwCycleButton86.Location = New System.Drawing.Point(536, 368)
        Me.SwCycleButton86.Name = "SwCycleButton86"
        Me.SwCycleButton86.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton86.TabIndex = 327
        Me.SwCycleButton86.Text = "Severity?"
        Me.SwCycleButton86.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton86.ZColumnName = "mftcersub_det"
        Me.SwCycleButton86.ZDatabaseValue = ""
        '
        'SwCycleButton87
        '
        Me.SwCycleButton87.ButtonType = 2
        Me.SwCycleButton87.Location = New System.Drawing.Point(536, 344)
        Me.SwCycleButton87.Name = "SwCycleButton87"
        Me.SwCycleButton87.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton87.TabIndex = 326
        Me.SwCycleButton87.Text = "Severity?"
        Me.SwCycleButton87.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton87.ZColumnName = "mftcerscm_det"
        Me.SwCycleButton87.ZDatabaseValue = ""
        '
        'SwCycleButton88
        '
        Me.SwCycleButton88.ButtonType = 2
        Me.SwCycleButton88.Location = New System.Drawing.Point(536, 320)
        Me.SwCycleButton88.Name = "SwCycleButton88"
        Me.SwCycleButton88.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton88.TabIndex = 325
        Me.SwCycleButton88.Text = "Severity?"
        Me.SwCycleButton88.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton88.ZColumnName = "mftcerscal_det"
        Me.SwCycleButton88.ZDatabaseValue = ""
        '
        'SwCycleButton89
        '
        Me.SwCycleButton89.ButtonType = 2
        Me.SwCycleButton89.Location = New System.Drawing.Point(536, 296)
        Me.SwCycleButton89.Name = "SwCycleButton89"
        Me.SwCycleButton89.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton89.TabIndex = 324
        Me.SwCycleButton89.Text = "Severity?"
        Me.SwCycleButton89.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton89.ZColumnName = "mftcertrp_det"
        Me.SwCycleButton89.ZDatabaseValue = ""
        '
        'SwCycleButton8
        '
        Me.SwCycleButton8.ButtonType = 2
        Me.SwCycleButton8.Location = New System.Drawing.Point(544, 280)
        Me.SwCycleButton8.Name = "SwCycleButton8"
        Me.SwCycleButton8.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton8.TabIndex = 334
        Me.SwCycleButton8.Text = "Severity?"
        Me.SwCycleButton8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton8.ZColumnName = "Imtthorom_det"
        Me.SwCycleButton8.ZDatabaseValue = ""
        '
        'SwCycleButton10
        '
        Me.SwCycleButton10.ButtonType = 2
        Me.SwCycleButton10.Location = New System.Drawing.Point(544, 256)
        Me.SwCycleButton10.Name = "SwCycleButton10"
        Me.SwCycleButton10.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton10.TabIndex = 333
        Me.SwCycleButton10.Text = "Severity?"
        Me.SwCycleButton10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton10.ZColumnName = "Imttholev_det"
        Me.SwCycleButton10.ZDatabaseValue = ""
        '
        'SwCycleButton12
        '
        Me.SwCycleButton12.ButtonType = 2
        Me.SwCycleButton12.Location = New System.Drawing.Point(544, 232)
        Me.SwCycleButton12.Name = "SwCycleButton12"
        Me.SwCycleButton12.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton12.TabIndex = 332
        Me.SwCycleButton12.Text = "Severity?"
        Me.SwCycleButton12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton12.ZColumnName = "Imtthotra_det"
        Me.SwCycleButton12.ZDatabaseValue = ""
        '
        'SwCycleButton14
        '
        Me.SwCycleButton14.ButtonType = 2
        Me.SwCycleButton14.Location = New System.Drawing.Point(544, 208)
        Me.SwCycleButton14.Name = "SwCycleButton14"
        Me.SwCycleButton14.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton14.TabIndex = 331
        Me.SwCycleButton14.Text = "Severity?"
        Me.SwCycleButton14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton14.ZColumnName = "Imtthoera_det"
        Me.SwCycleButton14.ZDatabaseValue = ""
        '
        'SwCycleButton90
        '
        Me.SwCycleButton90.ButtonType = 2
        Me.SwCycleButton90.Location = New System.Drawing.Point(544, 184)
        Me.SwCycleButton90.Name = "SwCycleButton90"
        Me.SwCycleButton90.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton90.TabIndex = 330
        Me.SwCycleButton90.Text = "Severity?"
        Me.SwCycleButton90.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton90.ZColumnName = "imtthoreg_det"
        Me.SwCycleButton90.ZDatabaseValue = ""
        '
        'SwCycleButton92
        '
        Me.SwCycleButton92.ButtonType = 2
        Me.SwCycleButton92.Location = New System.Drawing.Point(544, 400)
        Me.SwCycleButton92.Name = "SwCycleButton92"
        Me.SwCycleButton92.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton92.TabIndex = 338
        Me.SwCycleButton92.Text = "Severity?"
        Me.SwCycleButton92.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton92.ZColumnName = "mftthorom_det"
        Me.SwCycleButton92.ZDatabaseValue = ""
        '
        'SwCycleButton93
        '
        Me.SwCycleButton93.ButtonType = 2
        Me.SwCycleButton93.Location = New System.Drawing.Point(544, 376)
        Me.SwCycleButton93.Name = "SwCycleButton93"
        Me.SwCycleButton93.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton93.TabIndex = 337
        Me.SwCycleButton93.Text = "Severity?"
        Me.SwCycleButton93.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton93.ZColumnName = "mfttholev_det"
        Me.SwCycleButton93.ZDatabaseValue = ""
        '
        'SwCycleButton94
        '
        Me.SwCycleButton94.ButtonType = 2
        Me.SwCycleButton94.Location = New System.Drawing.Point(544, 352)
        Me.SwCycleButton94.Name = "SwCycleButton94"
        Me.SwCycleButton94.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton94.TabIndex = 336
        Me.SwCycleButton94.Text = "Severity?"
        Me.SwCycleButton94.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton94.ZColumnName = "mftthotra_det"
        Me.SwCycleButton94.ZDatabaseValue = ""
        '
        'SwCycleButton95
        '
        Me.SwCycleButton95.ButtonType = 2
        Me.SwCycleButton95.Location = New System.Drawing.Point(544, 328)
        Me.SwCycleButton95.Name = "SwCycleButton95"
        Me.SwCycleButton95.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton95.TabIndex = 335
        Me.SwCycleButton95.Text = "Severity?"
        Me.SwCycleButton95.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton95.ZColumnName = "mftthoera_det"
        Me.SwCycleButton95.ZDatabaseValue = ""
        '
        'SwCycleButton91
        '
        Me.SwCycleButton91.ButtonType = 2
        Me.SwCycleButton91.Location = New System.Drawing.Point(536, 240)
        Me.SwCycleButton91.Name = "SwCycleButton91"
        Me.SwCycleButton91.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton91.TabIndex = 342
        Me.SwCycleButton91.Text = "Severity?"
        Me.SwCycleButton91.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton91.ZColumnName = "imtlumill_det"
        Me.SwCycleButton91.ZDatabaseValue = ""
        '
        'SwCycleButton96
        '
        Me.SwCycleButton96.ButtonType = 2
        Me.SwCycleButton96.Location = New System.Drawing.Point(536, 216)
        Me.SwCycleButton96.Name = "SwCycleButton96"
        Me.SwCycleButton96.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton96.TabIndex = 341
        Me.SwCycleButton96.Text = "Severity?"
        Me.SwCycleButton96.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton96.ZColumnName = "imtlumqua_det"
        Me.SwCycleButton96.ZDatabaseValue = ""
        '
        'SwCycleButton97
        '
        Me.SwCycleButton97.ButtonType = 2
        Me.SwCycleButton97.Location = New System.Drawing.Point(536, 192)
    End Sub

End Class
