Imports Melralin.Solutions.swWindowControls
Imports Melralin.Solutions.CycleButton

Partial Public Class SOAPObjective
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart21()

        '
        'SwCycleButton80
        '
        Me.SwCycleButton80.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton80.TabIndex = 365
        Me.SwCycleButton80.Text = "Grade ?"
        Me.SwCycleButton80.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton80.ZColumnName = "cuniforms_r_det"
        Me.SwCycleButton80.ZDatabaseValue = ""
        '
        'SwCycleButton81
        '
        Me.SwCycleButton81.ButtonType = 1
        Me.SwCycleButton81.Location = New System.Drawing.Point(560, 96)
        Me.SwCycleButton81.Name = "SwCycleButton81"
        Me.SwCycleButton81.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton81.TabIndex = 364
        Me.SwCycleButton81.Text = "Grade ?"
        Me.SwCycleButton81.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton81.ZColumnName = "cuniforms_l_det"
        Me.SwCycleButton81.ZDatabaseValue = ""
        '
        'SwCycleButton82
        '
        Me.SwCycleButton82.ButtonType = 1
        Me.SwCycleButton82.Location = New System.Drawing.Point(664, 64)
        Me.SwCycleButton82.Name = "SwCycleButton82"
        Me.SwCycleButton82.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton82.TabIndex = 363
        Me.SwCycleButton82.Text = "Grade ?"
        Me.SwCycleButton82.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton82.ZColumnName = "digits_r_det"
        Me.SwCycleButton82.ZDatabaseValue = ""
        '
        'SwLabel155
        '
        Me.SwLabel155.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel155.Location = New System.Drawing.Point(680, 40)
        Me.SwLabel155.Name = "SwLabel155"
        Me.SwLabel155.Size = New System.Drawing.Size(56, 23)
        Me.SwLabel155.TabIndex = 362
        Me.SwLabel155.Text = "Right"
        Me.SwLabel155.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel155.ZControlId = 0
        '
        'SwLabel156
        '
        Me.SwLabel156.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel156.Location = New System.Drawing.Point(568, 40)
        Me.SwLabel156.Name = "SwLabel156"
        Me.SwLabel156.Size = New System.Drawing.Size(72, 23)
        Me.SwLabel156.TabIndex = 361
        Me.SwLabel156.Text = "Left"
        Me.SwLabel156.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel156.ZControlId = 0
        '
        'SwCycleButton83
        '
        Me.SwCycleButton83.ButtonType = 1
        Me.SwCycleButton83.Location = New System.Drawing.Point(560, 64)
        Me.SwCycleButton83.Name = "SwCycleButton83"
        Me.SwCycleButton83.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton83.TabIndex = 360
        Me.SwCycleButton83.Text = "Grade ?"
        Me.SwCycleButton83.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton83.ZColumnName = "digits_l_det"
        Me.SwCycleButton83.ZDatabaseValue = ""
        '
        'SwCheckBox36
        '
        Me.SwCheckBox36.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox36.Location = New System.Drawing.Point(368, 256)
        Me.SwCheckBox36.Name = "SwCheckBox36"
        Me.SwCheckBox36.Size = New System.Drawing.Size(136, 24)
        Me.SwCheckBox36.TabIndex = 359
        Me.SwCheckBox36.Text = "Achilles Tendon"
        Me.SwCheckBox36.UseVisualStyleBackColor = False
        Me.SwCheckBox36.ZCheckedColor = 0
        Me.SwCheckBox36.ZColumnName = "achilles_r"
        Me.SwCheckBox36.ZControlId = 0
        Me.SwCheckBox36.ZDatabaseValue = ""
        Me.SwCheckBox36.ZIsKey = False
        Me.SwCheckBox36.ZSaveValue = Nothing
        Me.SwCheckBox36.ZTableName = Nothing
        '
        'SwCheckBox37
        '
        Me.SwCheckBox37.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox37.Location = New System.Drawing.Point(368, 232)
        Me.SwCheckBox37.Name = "SwCheckBox37"
        Me.SwCheckBox37.Size = New System.Drawing.Size(128, 24)
        Me.SwCheckBox37.TabIndex = 358
        Me.SwCheckBox37.Text = "Plantar Fascia"
        Me.SwCheckBox37.UseVisualStyleBackColor = False
        Me.SwCheckBox37.ZCheckedColor = 0
        Me.SwCheckBox37.ZColumnName = "plantar_r"
        Me.SwCheckBox37.ZControlId = 0
        Me.SwCheckBox37.ZDatabaseValue = ""
        Me.SwCheckBox37.ZIsKey = False
        Me.SwCheckBox37.ZSaveValue = Nothing
        Me.SwCheckBox37.ZTableName = Nothing
        '
        'SwCheckBox38
        '
        Me.SwCheckBox38.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox38.Location = New System.Drawing.Point(368, 208)
        Me.SwCheckBox38.Name = "SwCheckBox38"
        Me.SwCheckBox38.Size = New System.Drawing.Size(112, 24)
        Me.SwCheckBox38.TabIndex = 357
        Me.SwCheckBox38.Text = "Talus"
        Me.SwCheckBox38.UseVisualStyleBackColor = False
        Me.SwCheckBox38.ZCheckedColor = 0
        Me.SwCheckBox38.ZColumnName = "talus_r"
        Me.SwCheckBox38.ZControlId = 0
        Me.SwCheckBox38.ZDatabaseValue = ""
        Me.SwCheckBox38.ZIsKey = False
        Me.SwCheckBox38.ZSaveValue = Nothing
        Me.SwCheckBox38.ZTableName = Nothing
        '
        'SwCheckBox39
        '
        Me.SwCheckBox39.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox39.Location = New System.Drawing.Point(368, 184)
        Me.SwCheckBox39.Name = "SwCheckBox39"
        Me.SwCheckBox39.Size = New System.Drawing.Size(112, 24)
        Me.SwCheckBox39.TabIndex = 356
        Me.SwCheckBox39.Text = "Cuboid"
        Me.SwCheckBox39.UseVisualStyleBackColor = False
        Me.SwCheckBox39.ZCheckedColor = 0
        Me.SwCheckBox39.ZColumnName = "cuboid_r"
        Me.SwCheckBox39.ZControlId = 0
        Me.SwCheckBox39.ZDatabaseValue = ""
        Me.SwCheckBox39.ZIsKey = False
        Me.SwCheckBox39.ZSaveValue = Nothing
        Me.SwCheckBox39.ZTableName = Nothing
        '
        'SwCheckBox40
        '
        Me.SwCheckBox40.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox40.Location = New System.Drawing.Point(368, 160)
        Me.SwCheckBox40.Name = "SwCheckBox40"
        Me.SwCheckBox40.Size = New System.Drawing.Size(112, 24)
        Me.SwCheckBox40.TabIndex = 355
        Me.SwCheckBox40.Text = "Calcaneous"
        Me.SwCheckBox40.UseVisualStyleBackColor = False
        Me.SwCheckBox40.ZCheckedColor = 0
        Me.SwCheckBox40.ZColumnName = "calcaneous_r"
        Me.SwCheckBox40.ZControlId = 0
        Me.SwCheckBox40.ZDatabaseValue = ""
        Me.SwCheckBox40.ZIsKey = False
        Me.SwCheckBox40.ZSaveValue = Nothing
        Me.SwCheckBox40.ZTableName = Nothing
        '
        'SwPanel81
        '
        Me.SwPanel81.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel81.Controls.Add(Me.SwRadioButton274)
        Me.SwPanel81.Controls.Add(Me.SwRadioButton275)
        Me.SwPanel81.Location = New System.Drawing.Point(368, 128)
        Me.SwPanel81.Name = "SwPanel81"
        Me.SwPanel81.Size = New System.Drawing.Size(168, 24)
        Me.SwPanel81.TabIndex = 354
        Me.SwPanel81.ZColumnName = ""
        Me.SwPanel81.ZPanelType = CType(1, Short)
        '
        'SwRadioButton274
        '
        Me.SwRadioButton274.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton274.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton274.Name = "SwRadioButton274"
        Me.SwRadioButton274.Size = New System.Drawing.Size(88, 24)
        Me.SwRadioButton274.TabIndex = 6
        Me.SwRadioButton274.Text = "Lateral"
        Me.SwRadioButton274.UseVisualStyleBackColor = False
        Me.SwRadioButton274.ZCheckedColor = 0
        Me.SwRadioButton274.ZColumnName = "malleolus_r"
        Me.SwRadioButton274.ZControlId = 0
        Me.SwRadioButton274.ZDatabaseValue = Nothing
        Me.SwRadioButton274.ZFamily = CType(1, Short)
        Me.SwRadioButton274.ZIsKey = False
        Me.SwRadioButton274.ZSaveValue = Nothing
        Me.SwRadioButton274.ZTableName = Nothing
        '
        'SwRadioButton275
        '
        Me.SwRadioButton275.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton275.Location = New System.Drawing.Point(88, 0)
        Me.SwRadioButton275.Name = "SwRadioButton275"
        Me.SwRadioButton275.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton275.TabIndex = 7
        Me.SwRadioButton275.Text = "Medial"
        Me.SwRadioButton275.UseVisualStyleBackColor = False
        Me.SwRadioButton275.ZCheckedColor = 0
        Me.SwRadioButton275.ZColumnName = "malleolus_r"
        Me.SwRadioButton275.ZControlId = 0
        Me.SwRadioButton275.ZDatabaseValue = Nothing
        Me.SwRadioButton275.ZFamily = CType(0, Short)
        Me.SwRadioButton275.ZIsKey = False
        Me.SwRadioButton275.ZSaveValue = Nothing
        Me.SwRadioButton275.ZTableName = Nothing
        '
        'SwCheckBox41
        '
        Me.SwCheckBox41.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox41.Location = New System.Drawing.Point(144, 256)
        Me.SwCheckBox41.Name = "SwCheckBox41"
        Me.SwCheckBox41.Size = New System.Drawing.Size(136, 24)
        Me.SwCheckBox41.TabIndex = 353
        Me.SwCheckBox41.Text = "Achilles Tendon"
        Me.SwCheckBox41.UseVisualStyleBackColor = False
        Me.SwCheckBox41.ZCheckedColor = 0
        Me.SwCheckBox41.ZColumnName = "achilles_l"
        Me.SwCheckBox41.ZControlId = 0
        Me.SwCheckBox41.ZDatabaseValue = ""
        Me.SwCheckBox41.ZIsKey = False
        Me.SwCheckBox41.ZSaveValue = Nothing
        Me.SwCheckBox41.ZTableName = Nothing
        '
        'SwCheckBox42
        '
        Me.SwCheckBox42.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox42.Location = New System.Drawing.Point(144, 232)
        Me.SwCheckBox42.Name = "SwCheckBox42"
        Me.SwCheckBox42.Size = New System.Drawing.Size(128, 24)
        Me.SwCheckBox42.TabIndex = 352
        Me.SwCheckBox42.Text = "Plantar Fascia"
        Me.SwCheckBox42.UseVisualStyleBackColor = False
        Me.SwCheckBox42.ZCheckedColor = 0
        Me.SwCheckBox42.ZColumnName = "plantar_l"
        Me.SwCheckBox42.ZControlId = 0
        Me.SwCheckBox42.ZDatabaseValue = ""
        Me.SwCheckBox42.ZIsKey = False
        Me.SwCheckBox42.ZSaveValue = Nothing
        Me.SwCheckBox42.ZTableName = Nothing
        '
        'SwCheckBox43
        '
        Me.SwCheckBox43.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox43.Location = New System.Drawing.Point(144, 208)
        Me.SwCheckBox43.Name = "SwCheckBox43"
        Me.SwCheckBox43.Size = New System.Drawing.Size(112, 24)
        Me.SwCheckBox43.TabIndex = 351
        Me.SwCheckBox43.Text = "Talus"
        Me.SwCheckBox43.UseVisualStyleBackColor = False
        Me.SwCheckBox43.ZCheckedColor = 0
        Me.SwCheckBox43.ZColumnName = "talus_l"
        Me.SwCheckBox43.ZControlId = 0
        Me.SwCheckBox43.ZDatabaseValue = ""
        Me.SwCheckBox43.ZIsKey = False
        Me.SwCheckBox43.ZSaveValue = Nothing
        Me.SwCheckBox43.ZTableName = Nothing
        '
        'SwCheckBox44
        '
        Me.SwCheckBox44.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox44.Location = New System.Drawing.Point(144, 184)
        Me.SwCheckBox44.Name = "SwCheckBox44"
        Me.SwCheckBox44.Size = New System.Drawing.Size(112, 24)
        Me.SwCheckBox44.TabIndex = 350
        Me.SwCheckBox44.Text = "Cuboid"
        Me.SwCheckBox44.UseVisualStyleBackColor = False
        Me.SwCheckBox44.ZCheckedColor = 0
        Me.SwCheckBox44.ZColumnName = "cuboid_l"
        Me.SwCheckBox44.ZControlId = 0
        Me.SwCheckBox44.ZDatabaseValue = ""
        Me.SwCheckBox44.ZIsKey = False
        Me.SwCheckBox44.ZSaveValue = Nothing
        Me.SwCheckBox44.ZTableName = Nothing
        '
        'SwCheckBox45
        '
        Me.SwCheckBox45.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox45.Location = New System.Drawing.Point(144, 160)
        Me.SwCheckBox45.Name = "SwCheckBox45"
        Me.SwCheckBox45.Size = New System.Drawing.Size(112, 24)
        Me.SwCheckBox45.TabIndex = 349
        Me.SwCheckBox45.Text = "Calcaneous"
        Me.SwCheckBox45.UseVisualStyleBackColor = False
        Me.SwCheckBox45.ZCheckedColor = 0
        Me.SwCheckBox45.ZColumnName = "calcaneous_l"
        Me.SwCheckBox45.ZControlId = 0
        Me.SwCheckBox45.ZDatabaseValue = ""
        Me.SwCheckBox45.ZIsKey = False
        Me.SwCheckBox45.ZSaveValue = Nothing
        Me.SwCheckBox45.ZTableName = Nothing
        '
        'SwPanel82
        '
        Me.SwPanel82.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel82.Controls.Add(Me.SwRadioButton276)
        Me.SwPanel82.Controls.Add(Me.SwRadioButton277)
        Me.SwPanel82.Location = New System.Drawing.Point(144, 128)
        Me.SwPanel82.Name = "SwPanel82"
        Me.SwPanel82.Size = New System.Drawing.Size(168, 24)
        Me.SwPanel82.TabIndex = 348
        Me.SwPanel82.ZColumnName = ""
        Me.SwPanel82.ZPanelType = CType(1, Short)
        '
        'SwRadioButton276
        '
        Me.SwRadioButton276.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton276.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton276.Name = "SwRadioButton276"
        Me.SwRadioButton276.Size = New System.Drawing.Size(88, 24)
        Me.SwRadioButton276.TabIndex = 6
        Me.SwRadioButton276.Text = "Lateral"
        Me.SwRadioButton276.UseVisualStyleBackColor = False
        Me.SwRadioButton276.ZCheckedColor = 0
        Me.SwRadioButton276.ZColumnName = "malleolus_l"
        Me.SwRadioButton276.ZControlId = 0
        Me.SwRadioButton276.ZDatabaseValue = Nothing
        Me.SwRadioButton276.ZFamily = CType(1, Short)
        Me.SwRadioButton276.ZIsKey = False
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
        Me.SwRadioButton277.UseVisualStyleBackColor = False
        Me.SwRadioButton277.ZCheckedColor = 0
        Me.SwRadioButton277.ZColumnName = "malleolus_l"
        Me.SwRadioButton277.ZControlId = 0
        Me.SwRadioButton277.ZDatabaseValue = Nothing
        Me.SwRadioButton277.ZFamily = CType(0, Short)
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
        Me.SwLabel125.ZControlId = 0
        '
        'SwCheckBox47
        '
        Me.SwCheckBox47.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox47.Location = New System.Drawing.Point(448, 96)
        Me.SwCheckBox47.Name = "SwCheckBox47"
        Me.SwCheckBox47.Size = New System.Drawing.Size(40, 24)
        Me.SwCheckBox47.TabIndex = 345
        Me.SwCheckBox47.Text = "3"
        Me.SwCheckBox47.UseVisualStyleBackColor = False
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
        Me.SwCheckBox48.UseVisualStyleBackColor = False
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
        Me.SwCheckBox49.UseVisualStyleBackColor = False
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
        Me.SwCheckBox51.UseVisualStyleBackColor = False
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
        Me.SwCheckBox52.UseVisualStyleBackColor = False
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
        Me.SwCheckBox53.UseVisualStyleBackColor = False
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
        Me.SwLabel126.ZControlId = 0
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
        Me.SwLabel127.ZControlId = 0
        '
        'SwCheckBox54
        '
        Me.SwCheckBox54.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox54.Location = New System.Drawing.Point(528, 64)
        Me.SwCheckBox54.Name = "SwCheckBox54"
        Me.SwCheckBox54.Size = New System.Drawing.Size(40, 24)
        Me.SwCheckBox54.TabIndex = 336
        Me.SwCheckBox54.Text = "5"
        Me.SwCheckBox54.UseVisualStyleBackColor = False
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
        Me.SwCheckBox55.UseVisualStyleBackColor = False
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
        Me.SwCheckBox56.UseVisualStyleBackColor = False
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
        Me.SwCheckBox57.UseVisualStyleBackColor = False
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
        Me.SwCheckBox58.UseVisualStyleBackColor = False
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
        Me.SwCheckBox59.UseVisualStyleBackColor = False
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
        Me.SwCheckBox60.UseVisualStyleBackColor = False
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
        Me.SwCheckBox61.UseVisualStyleBackColor = False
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
        Me.SwCheckBox62.UseVisualStyleBackColor = False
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
        Me.SwCheckBox63.UseVisualStyleBackColor = False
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
        Me.SwLabel128.ZControlId = 0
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
        Me.SwLabel129.ZControlId = 0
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
        Me.SwLabel130.ZControlId = 0
        '
        'SwCheckBox35
        '
        Me.SwCheckBox35.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox35.Location = New System.Drawing.Point(400, 313)
        Me.SwCheckBox35.Name = "SwCheckBox35"
        Me.SwCheckBox35.Size = New System.Drawing.Size(88, 24)
        Me.SwCheckBox35.TabIndex = 323
        Me.SwCheckBox35.Text = "Painful?"
        Me.SwCheckBox35.UseVisualStyleBackColor = False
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
        Me.SwPanel79.Location = New System.Drawing.Point(104, 313)
        Me.SwPanel79.Name = "SwPanel79"
        Me.SwPanel79.Size = New System.Drawing.Size(272, 24)
        Me.SwPanel79.TabIndex = 322
        Me.SwPanel79.ZColumnName = ""
        Me.SwPanel79.ZPanelType = CType(1, Short)
        '
        'SwRadioButton268
        '
        Me.SwRadioButton268.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton268.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton268.Name = "SwRadioButton268"
        Me.SwRadioButton268.Size = New System.Drawing.Size(96, 24)
        Me.SwRadioButton268.TabIndex = 12
        Me.SwRadioButton268.Text = "Increased"
        Me.SwRadioButton268.UseVisualStyleBackColor = False
        Me.SwRadioButton268.ZCheckedColor = 0
        Me.SwRadioButton268.ZColumnName = "romfoot_status"
        Me.SwRadioButton268.ZControlId = 0
        Me.SwRadioButton268.ZDatabaseValue = Nothing
        Me.SwRadioButton268.ZFamily = CType(1, Short)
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
        Me.SwRadioButton269.UseVisualStyleBackColor = False
        Me.SwRadioButton269.ZCheckedColor = 0
        Me.SwRadioButton269.ZColumnName = "romfoot_status"
        Me.SwRadioButton269.ZControlId = 0
        Me.SwRadioButton269.ZDatabaseValue = Nothing
        Me.SwRadioButton269.ZFamily = CType(0, Short)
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
        Me.SwRadioButton270.UseVisualStyleBackColor = False
        Me.SwRadioButton270.ZCheckedColor = 0
        Me.SwRadioButton270.ZColumnName = "romfoot_status"
        Me.SwRadioButton270.ZControlId = 0
        Me.SwRadioButton270.ZDatabaseValue = Nothing
        Me.SwRadioButton270.ZFamily = CType(0, Short)
        Me.SwRadioButton270.ZIsKey = False
        Me.SwRadioButton270.ZSaveValue = Nothing
        Me.SwRadioButton270.ZTableName = Nothing
        '
        'SwLabel122
        '
        Me.SwLabel122.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel122.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel122.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel122.Location = New System.Drawing.Point(8, 313)
        Me.SwLabel122.Name = "SwLabel122"
        Me.SwLabel122.Size = New System.Drawing.Size(80, 24)
        Me.SwLabel122.TabIndex = 321
        Me.SwLabel122.Text = "ROM:"
        Me.SwLabel122.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel122.ZControlId = 0
        '
        'SwPanel80
        '
        Me.SwPanel80.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel80.Controls.Add(Me.SwRadioButton287)
        Me.SwPanel80.Controls.Add(Me.SwRadioButton271)
        Me.SwPanel80.Controls.Add(Me.SwRadioButton272)
        Me.SwPanel80.Controls.Add(Me.SwRadioButton273)
        Me.SwPanel80.Location = New System.Drawing.Point(104, 345)
        Me.SwPanel80.Name = "SwPanel80"
        Me.SwPanel80.Size = New System.Drawing.Size(384, 24)
        Me.SwPanel80.TabIndex = 319
        Me.SwPanel80.ZColumnName = ""
        Me.SwPanel80.ZPanelType = CType(1, Short)
        '
        'SwRadioButton287
        '
        Me.SwRadioButton287.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton287.Location = New System.Drawing.Point(296, 0)
        Me.SwRadioButton287.Name = "SwRadioButton287"
        Me.SwRadioButton287.Size = New System.Drawing.Size(88, 24)
        Me.SwRadioButton287.TabIndex = 15
        Me.SwRadioButton287.Text = "Resolved"
        Me.SwRadioButton287.UseVisualStyleBackColor = False
        Me.SwRadioButton287.ZCheckedColor = 0
        Me.SwRadioButton287.ZColumnName = "swellfoot_status"
        Me.SwRadioButton287.ZControlId = 0
        Me.SwRadioButton287.ZDatabaseValue = Nothing
        Me.SwRadioButton287.ZFamily = CType(0, Short)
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
        Me.SwRadioButton271.UseVisualStyleBackColor = False
        Me.SwRadioButton271.ZCheckedColor = 0
        Me.SwRadioButton271.ZColumnName = "swellfoot_status"
        Me.SwRadioButton271.ZControlId = 0
        Me.SwRadioButton271.ZDatabaseValue = Nothing
        Me.SwRadioButton271.ZFamily = CType(1, Short)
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
        Me.SwRadioButton272.UseVisualStyleBackColor = False
        Me.SwRadioButton272.ZCheckedColor = 0
        Me.SwRadioButton272.ZColumnName = "swellfoot_status"
        Me.SwRadioButton272.ZControlId = 0
        Me.SwRadioButton272.ZDatabaseValue = Nothing
        Me.SwRadioButton272.ZFamily = CType(0, Short)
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
        Me.SwRadioButton273.UseVisualStyleBackColor = False
        Me.SwRadioButton273.ZCheckedColor = 0
        Me.SwRadioButton273.ZColumnName = "swellfoot_status"
        Me.SwRadioButton273.ZControlId = 0
        Me.SwRadioButton273.ZDatabaseValue = Nothing
        Me.SwRadioButton273.ZFamily = CType(0, Short)
        Me.SwRadioButton273.ZIsKey = False
        Me.SwRadioButton273.ZSaveValue = Nothing
        Me.SwRadioButton273.ZTableName = Nothing
        '
        'SwLabel123
        '
        Me.SwLabel123.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel123.Location = New System.Drawing.Point(24, 378)
        Me.SwLabel123.Name = "SwLabel123"
        Me.SwLabel123.Size = New System.Drawing.Size(56, 23)
        Me.SwLabel123.TabIndex = 318
        Me.SwLabel123.Text = "Notes:"
        Me.SwLabel123.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel123.ZControlId = 0
        '
        'SwLabel124
        '
        Me.SwLabel124.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel124.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel124.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel124.Location = New System.Drawing.Point(8, 345)
        Me.SwLabel124.Name = "SwLabel124"
        Me.SwLabel124.Size = New System.Drawing.Size(80, 23)
        Me.SwLabel124.TabIndex = 317
        Me.SwLabel124.Text = "Swelling:"
    End Sub

End Class
