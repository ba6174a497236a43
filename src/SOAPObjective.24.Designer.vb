Partial Public Class SOAPObjective
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart19()

        '
        'SwRadioButton315
        '
        Me.SwRadioButton315.ZSaveValue = Nothing
        Me.SwRadioButton315.ZTableName = Nothing
        '
        'SwRadioButton316
        '
        Me.SwRadioButton316.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton316.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton316.Name = "SwRadioButton316"
        Me.SwRadioButton316.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton316.TabIndex = 14
        Me.SwRadioButton316.Text = "Both"
        Me.SwRadioButton316.UseVisualStyleBackColor = False
        Me.SwRadioButton316.ZCheckedColor = 0
        Me.SwRadioButton316.ZColumnName = "tenwrilat"
        Me.SwRadioButton316.ZControlId = 0
        Me.SwRadioButton316.ZDatabaseValue = Nothing
        Me.SwRadioButton316.ZFamily = 0
        Me.SwRadioButton316.ZIsKey = False
        Me.SwRadioButton316.ZSaveValue = Nothing
        Me.SwRadioButton316.ZTableName = Nothing
        '
        'SwRadioButton317
        '
        Me.SwRadioButton317.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton317.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton317.Name = "SwRadioButton317"
        Me.SwRadioButton317.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton317.TabIndex = 13
        Me.SwRadioButton317.Text = "Right"
        Me.SwRadioButton317.UseVisualStyleBackColor = False
        Me.SwRadioButton317.ZCheckedColor = 0
        Me.SwRadioButton317.ZColumnName = "tenwrilat"
        Me.SwRadioButton317.ZControlId = 0
        Me.SwRadioButton317.ZDatabaseValue = Nothing
        Me.SwRadioButton317.ZFamily = 0
        Me.SwRadioButton317.ZIsKey = False
        Me.SwRadioButton317.ZSaveValue = Nothing
        Me.SwRadioButton317.ZTableName = Nothing
        '
        'SwPanel91
        '
        Me.SwPanel91.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel91.Controls.Add(Me.SwRadioButton312)
        Me.SwPanel91.Controls.Add(Me.SwRadioButton313)
        Me.SwPanel91.Controls.Add(Me.SwRadioButton314)
        Me.SwPanel91.Location = New System.Drawing.Point(200, 191)
        Me.SwPanel91.Name = "SwPanel91"
        Me.SwPanel91.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel91.TabIndex = 347
        Me.SwPanel91.ZColumnName = ""
        Me.SwPanel91.ZPanelType = 1
        '
        'SwRadioButton312
        '
        Me.SwRadioButton312.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton312.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton312.Name = "SwRadioButton312"
        Me.SwRadioButton312.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton312.TabIndex = 12
        Me.SwRadioButton312.Text = "Left"
        Me.SwRadioButton312.UseVisualStyleBackColor = False
        Me.SwRadioButton312.ZCheckedColor = 0
        Me.SwRadioButton312.ZColumnName = "tenwrimed"
        Me.SwRadioButton312.ZControlId = 0
        Me.SwRadioButton312.ZDatabaseValue = Nothing
        Me.SwRadioButton312.ZFamily = 1
        Me.SwRadioButton312.ZIsKey = False
        Me.SwRadioButton312.ZSaveValue = Nothing
        Me.SwRadioButton312.ZTableName = Nothing
        '
        'SwRadioButton313
        '
        Me.SwRadioButton313.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton313.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton313.Name = "SwRadioButton313"
        Me.SwRadioButton313.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton313.TabIndex = 14
        Me.SwRadioButton313.Text = "Both"
        Me.SwRadioButton313.UseVisualStyleBackColor = False
        Me.SwRadioButton313.ZCheckedColor = 0
        Me.SwRadioButton313.ZColumnName = "tenwrimed"
        Me.SwRadioButton313.ZControlId = 0
        Me.SwRadioButton313.ZDatabaseValue = Nothing
        Me.SwRadioButton313.ZFamily = 0
        Me.SwRadioButton313.ZIsKey = False
        Me.SwRadioButton313.ZSaveValue = Nothing
        Me.SwRadioButton313.ZTableName = Nothing
        '
        'SwRadioButton314
        '
        Me.SwRadioButton314.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton314.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton314.Name = "SwRadioButton314"
        Me.SwRadioButton314.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton314.TabIndex = 13
        Me.SwRadioButton314.Text = "Right"
        Me.SwRadioButton314.UseVisualStyleBackColor = False
        Me.SwRadioButton314.ZCheckedColor = 0
        Me.SwRadioButton314.ZColumnName = "tenwrimed"
        Me.SwRadioButton314.ZControlId = 0
        Me.SwRadioButton314.ZDatabaseValue = Nothing
        Me.SwRadioButton314.ZFamily = 0
        Me.SwRadioButton314.ZIsKey = False
        Me.SwRadioButton314.ZSaveValue = Nothing
        Me.SwRadioButton314.ZTableName = Nothing
        '
        'SwPanel90
        '
        Me.SwPanel90.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel90.Controls.Add(Me.SwRadioButton309)
        Me.SwPanel90.Controls.Add(Me.SwRadioButton310)
        Me.SwPanel90.Controls.Add(Me.SwRadioButton311)
        Me.SwPanel90.Location = New System.Drawing.Point(200, 159)
        Me.SwPanel90.Name = "SwPanel90"
        Me.SwPanel90.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel90.TabIndex = 346
        Me.SwPanel90.ZColumnName = ""
        Me.SwPanel90.ZPanelType = 1
        '
        'SwRadioButton309
        '
        Me.SwRadioButton309.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton309.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton309.Name = "SwRadioButton309"
        Me.SwRadioButton309.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton309.TabIndex = 12
        Me.SwRadioButton309.Text = "Left"
        Me.SwRadioButton309.UseVisualStyleBackColor = False
        Me.SwRadioButton309.ZCheckedColor = 0
        Me.SwRadioButton309.ZColumnName = "tenwripos"
        Me.SwRadioButton309.ZControlId = 0
        Me.SwRadioButton309.ZDatabaseValue = Nothing
        Me.SwRadioButton309.ZFamily = 1
        Me.SwRadioButton309.ZIsKey = False
        Me.SwRadioButton309.ZSaveValue = Nothing
        Me.SwRadioButton309.ZTableName = Nothing
        '
        'SwRadioButton310
        '
        Me.SwRadioButton310.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton310.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton310.Name = "SwRadioButton310"
        Me.SwRadioButton310.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton310.TabIndex = 14
        Me.SwRadioButton310.Text = "Both"
        Me.SwRadioButton310.UseVisualStyleBackColor = False
        Me.SwRadioButton310.ZCheckedColor = 0
        Me.SwRadioButton310.ZColumnName = "tenwripos"
        Me.SwRadioButton310.ZControlId = 0
        Me.SwRadioButton310.ZDatabaseValue = Nothing
        Me.SwRadioButton310.ZFamily = 0
        Me.SwRadioButton310.ZIsKey = False
        Me.SwRadioButton310.ZSaveValue = Nothing
        Me.SwRadioButton310.ZTableName = Nothing
        '
        'SwRadioButton311
        '
        Me.SwRadioButton311.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton311.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton311.Name = "SwRadioButton311"
        Me.SwRadioButton311.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton311.TabIndex = 13
        Me.SwRadioButton311.Text = "Right"
        Me.SwRadioButton311.UseVisualStyleBackColor = False
        Me.SwRadioButton311.ZCheckedColor = 0
        Me.SwRadioButton311.ZColumnName = "tenwripos"
        Me.SwRadioButton311.ZControlId = 0
        Me.SwRadioButton311.ZDatabaseValue = Nothing
        Me.SwRadioButton311.ZFamily = 0
        Me.SwRadioButton311.ZIsKey = False
        Me.SwRadioButton311.ZSaveValue = Nothing
        Me.SwRadioButton311.ZTableName = Nothing
        '
        'SwPanel89
        '
        Me.SwPanel89.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel89.Controls.Add(Me.SwRadioButton306)
        Me.SwPanel89.Controls.Add(Me.SwRadioButton307)
        Me.SwPanel89.Controls.Add(Me.SwRadioButton308)
        Me.SwPanel89.Location = New System.Drawing.Point(200, 127)
        Me.SwPanel89.Name = "SwPanel89"
        Me.SwPanel89.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel89.TabIndex = 345
        Me.SwPanel89.ZColumnName = ""
        Me.SwPanel89.ZPanelType = 1
        '
        'SwRadioButton306
        '
        Me.SwRadioButton306.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton306.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton306.Name = "SwRadioButton306"
        Me.SwRadioButton306.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton306.TabIndex = 12
        Me.SwRadioButton306.Text = "Left"
        Me.SwRadioButton306.UseVisualStyleBackColor = False
        Me.SwRadioButton306.ZCheckedColor = 0
        Me.SwRadioButton306.ZColumnName = "tenwriant"
        Me.SwRadioButton306.ZControlId = 0
        Me.SwRadioButton306.ZDatabaseValue = Nothing
        Me.SwRadioButton306.ZFamily = 1
        Me.SwRadioButton306.ZIsKey = False
        Me.SwRadioButton306.ZSaveValue = Nothing
        Me.SwRadioButton306.ZTableName = Nothing
        '
        'SwRadioButton307
        '
        Me.SwRadioButton307.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton307.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton307.Name = "SwRadioButton307"
        Me.SwRadioButton307.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton307.TabIndex = 14
        Me.SwRadioButton307.Text = "Both"
        Me.SwRadioButton307.UseVisualStyleBackColor = False
        Me.SwRadioButton307.ZCheckedColor = 0
        Me.SwRadioButton307.ZColumnName = "tenwriant"
        Me.SwRadioButton307.ZControlId = 0
        Me.SwRadioButton307.ZDatabaseValue = Nothing
        Me.SwRadioButton307.ZFamily = 0
        Me.SwRadioButton307.ZIsKey = False
        Me.SwRadioButton307.ZSaveValue = Nothing
        Me.SwRadioButton307.ZTableName = Nothing
        '
        'SwRadioButton308
        '
        Me.SwRadioButton308.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton308.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton308.Name = "SwRadioButton308"
        Me.SwRadioButton308.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton308.TabIndex = 13
        Me.SwRadioButton308.Text = "Right"
        Me.SwRadioButton308.UseVisualStyleBackColor = False
        Me.SwRadioButton308.ZCheckedColor = 0
        Me.SwRadioButton308.ZColumnName = "tenwriant"
        Me.SwRadioButton308.ZControlId = 0
        Me.SwRadioButton308.ZDatabaseValue = Nothing
        Me.SwRadioButton308.ZFamily = 0
        Me.SwRadioButton308.ZIsKey = False
        Me.SwRadioButton308.ZSaveValue = Nothing
        Me.SwRadioButton308.ZTableName = Nothing
        '
        'SwPanel88
        '
        Me.SwPanel88.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel88.Controls.Add(Me.SwRadioButton303)
        Me.SwPanel88.Controls.Add(Me.SwRadioButton304)
        Me.SwPanel88.Controls.Add(Me.SwRadioButton305)
        Me.SwPanel88.Location = New System.Drawing.Point(200, 95)
        Me.SwPanel88.Name = "SwPanel88"
        Me.SwPanel88.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel88.TabIndex = 344
        Me.SwPanel88.ZColumnName = ""
        Me.SwPanel88.ZPanelType = 1
        '
        'SwRadioButton303
        '
        Me.SwRadioButton303.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton303.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton303.Name = "SwRadioButton303"
        Me.SwRadioButton303.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton303.TabIndex = 12
        Me.SwRadioButton303.Text = "Left"
        Me.SwRadioButton303.UseVisualStyleBackColor = False
        Me.SwRadioButton303.ZCheckedColor = 0
        Me.SwRadioButton303.ZColumnName = "tenwrisca"
        Me.SwRadioButton303.ZControlId = 0
        Me.SwRadioButton303.ZDatabaseValue = Nothing
        Me.SwRadioButton303.ZFamily = 1
        Me.SwRadioButton303.ZIsKey = False
        Me.SwRadioButton303.ZSaveValue = Nothing
        Me.SwRadioButton303.ZTableName = Nothing
        '
        'SwRadioButton304
        '
        Me.SwRadioButton304.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton304.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton304.Name = "SwRadioButton304"
        Me.SwRadioButton304.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton304.TabIndex = 14
        Me.SwRadioButton304.Text = "Both"
        Me.SwRadioButton304.UseVisualStyleBackColor = False
        Me.SwRadioButton304.ZCheckedColor = 0
        Me.SwRadioButton304.ZColumnName = "tenwrisca"
        Me.SwRadioButton304.ZControlId = 0
        Me.SwRadioButton304.ZDatabaseValue = Nothing
        Me.SwRadioButton304.ZFamily = 0
        Me.SwRadioButton304.ZIsKey = False
        Me.SwRadioButton304.ZSaveValue = Nothing
        Me.SwRadioButton304.ZTableName = Nothing
        '
        'SwRadioButton305
        '
        Me.SwRadioButton305.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton305.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton305.Name = "SwRadioButton305"
        Me.SwRadioButton305.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton305.TabIndex = 13
        Me.SwRadioButton305.Text = "Right"
        Me.SwRadioButton305.UseVisualStyleBackColor = False
        Me.SwRadioButton305.ZCheckedColor = 0
        Me.SwRadioButton305.ZColumnName = "tenwrisca"
        Me.SwRadioButton305.ZControlId = 0
        Me.SwRadioButton305.ZDatabaseValue = Nothing
        Me.SwRadioButton305.ZFamily = 0
        Me.SwRadioButton305.ZIsKey = False
        Me.SwRadioButton305.ZSaveValue = Nothing
        Me.SwRadioButton305.ZTableName = Nothing
        '
        'SwLabel137
        '
        Me.SwLabel137.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel137.Location = New System.Drawing.Point(31, 323)
        Me.SwLabel137.Name = "SwLabel137"
        Me.SwLabel137.Size = New System.Drawing.Size(160, 23)
        Me.SwLabel137.TabIndex = 343
        Me.SwLabel137.Text = "Metacarpophal Prox:"
        Me.SwLabel137.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel137.ZControlId = 0
        '
        'SwLabel138
        '
        Me.SwLabel138.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel138.Location = New System.Drawing.Point(32, 95)
        Me.SwLabel138.Name = "SwLabel138"
        Me.SwLabel138.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel138.TabIndex = 342
        Me.SwLabel138.Text = "Scaphoid:"
        Me.SwLabel138.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel138.ZControlId = 0
        '
        'SwLabel139
        '
        Me.SwLabel139.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel139.Location = New System.Drawing.Point(32, 127)
        Me.SwLabel139.Name = "SwLabel139"
        Me.SwLabel139.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel139.TabIndex = 341
        Me.SwLabel139.Text = "Anterior:"
        Me.SwLabel139.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel139.ZControlId = 0
        '
        'SwLabel140
        '
        Me.SwLabel140.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel140.Location = New System.Drawing.Point(32, 159)
        Me.SwLabel140.Name = "SwLabel140"
        Me.SwLabel140.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel140.TabIndex = 340
        Me.SwLabel140.Text = "Posterior:"
        Me.SwLabel140.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel140.ZControlId = 0
        '
        'SwLabel141
        '
        Me.SwLabel141.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel141.Location = New System.Drawing.Point(32, 191)
        Me.SwLabel141.Name = "SwLabel141"
        Me.SwLabel141.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel141.TabIndex = 339
        Me.SwLabel141.Text = "Medial:"
        Me.SwLabel141.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel141.ZControlId = 0
        '
        'SwLabel142
        '
        Me.SwLabel142.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel142.Location = New System.Drawing.Point(32, 223)
        Me.SwLabel142.Name = "SwLabel142"
        Me.SwLabel142.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel142.TabIndex = 338
        Me.SwLabel142.Text = "Lateral:"
        Me.SwLabel142.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel142.ZControlId = 0
        '
        'SwLabel143
        '
        Me.SwLabel143.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel143.Location = New System.Drawing.Point(31, 291)
        Me.SwLabel143.Name = "SwLabel143"
        Me.SwLabel143.Size = New System.Drawing.Size(160, 23)
        Me.SwLabel143.TabIndex = 337
        Me.SwLabel143.Text = "Metacarpophal Distal:"
        Me.SwLabel143.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel143.ZControlId = 0
        '
        'SwLabel144
        '
        Me.SwLabel144.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel144.Location = New System.Drawing.Point(31, 355)
        Me.SwLabel144.Name = "SwLabel144"
        Me.SwLabel144.Size = New System.Drawing.Size(120, 23)
        Me.SwLabel144.TabIndex = 336
        Me.SwLabel144.Text = "Interphalangeal:"
        Me.SwLabel144.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel144.ZControlId = 0
        '
        'SwCycleButton71
        '
        Me.SwCycleButton71.ButtonType = 1
        Me.SwCycleButton71.Location = New System.Drawing.Point(496, 64)
        Me.SwCycleButton71.Name = "SwCycleButton71"
        Me.SwCycleButton71.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton71.TabIndex = 335
        Me.SwCycleButton71.Text = "Grade ?"
        Me.SwCycleButton71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton71.ZColumnName = "tenwrinav_det"
        Me.SwCycleButton71.ZDatabaseValue = ""
        '
        'SwCycleButton73
        '
        Me.SwCycleButton73.ButtonType = 1
        Me.SwCycleButton73.Location = New System.Drawing.Point(496, 32)
        Me.SwCycleButton73.Name = "SwCycleButton73"
        Me.SwCycleButton73.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton73.TabIndex = 331
        Me.SwCycleButton73.Text = "Grade ?"
        Me.SwCycleButton73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton73.ZColumnName = "tenwrisnu_det"
        Me.SwCycleButton73.ZDatabaseValue = ""
        '
        'SwCheckBox32
        '
        Me.SwCheckBox32.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox32.Location = New System.Drawing.Point(408, 389)
        Me.SwCheckBox32.Name = "SwCheckBox32"
        Me.SwCheckBox32.Size = New System.Drawing.Size(88, 24)
        Me.SwCheckBox32.TabIndex = 302
        Me.SwCheckBox32.Text = "Painful?"
        Me.SwCheckBox32.UseVisualStyleBackColor = False
        Me.SwCheckBox32.ZCheckedColor = 0
        Me.SwCheckBox32.ZColumnName = "romwripain"
        Me.SwCheckBox32.ZControlId = 0
        Me.SwCheckBox32.ZDatabaseValue = Nothing
        Me.SwCheckBox32.ZIsKey = False
        Me.SwCheckBox32.ZSaveValue = Nothing
        Me.SwCheckBox32.ZTableName = Nothing
        '
        'SwPanel76
        '
        Me.SwPanel76.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel76.Controls.Add(Me.SwRadioButton259)
        Me.SwPanel76.Controls.Add(Me.SwRadioButton260)
        Me.SwPanel76.Controls.Add(Me.SwRadioButton261)
        Me.SwPanel76.Location = New System.Drawing.Point(112, 389)
        Me.SwPanel76.Name = "SwPanel76"
        Me.SwPanel76.Size = New System.Drawing.Size(272, 24)
        Me.SwPanel76.TabIndex = 301
        Me.SwPanel76.ZColumnName = ""
        Me.SwPanel76.ZPanelType = 1
        '
        'SwRadioButton259
        '
        Me.SwRadioButton259.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton259.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton259.Name = "SwRadioButton259"
        Me.SwRadioButton259.Size = New System.Drawing.Size(96, 24)
        Me.SwRadioButton259.TabIndex = 12
        Me.SwRadioButton259.Text = "Increased"
        Me.SwRadioButton259.UseVisualStyleBackColor = False
        Me.SwRadioButton259.ZCheckedColor = 0
        Me.SwRadioButton259.ZColumnName = "romwri_status"
        Me.SwRadioButton259.ZControlId = 0
        Me.SwRadioButton259.ZDatabaseValue = Nothing
        Me.SwRadioButton259.ZFamily = 1
        Me.SwRadioButton259.ZIsKey = False
        Me.SwRadioButton259.ZSaveValue = Nothing
        Me.SwRadioButton259.ZTableName = Nothing
        '
        'SwRadioButton260
        '
        Me.SwRadioButton260.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton260.Location = New System.Drawing.Point(208, 0)
        Me.SwRadioButton260.Name = "SwRadioButton260"
        Me.SwRadioButton260.Size = New System.Drawing.Size(68, 24)
        Me.SwRadioButton260.TabIndex = 14
        Me.SwRadioButton260.Text = "Same"
        Me.SwRadioButton260.UseVisualStyleBackColor = False
        Me.SwRadioButton260.ZCheckedColor = 0
        Me.SwRadioButton260.ZColumnName = "romwri_status"
        Me.SwRadioButton260.ZControlId = 0
        Me.SwRadioButton260.ZDatabaseValue = Nothing
        Me.SwRadioButton260.ZFamily = 0
        Me.SwRadioButton260.ZIsKey = False
        Me.SwRadioButton260.ZSaveValue = Nothing
        Me.SwRadioButton260.ZTableName = Nothing
        '
        'SwRadioButton261
        '
        Me.SwRadioButton261.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton261.Location = New System.Drawing.Point(96, 0)
        Me.SwRadioButton261.Name = "SwRadioButton261"
        Me.SwRadioButton261.Size = New System.Drawing.Size(112, 24)
        Me.SwRadioButton261.TabIndex = 13
        Me.SwRadioButton261.Text = "Decreased"
        Me.SwRadioButton261.UseVisualStyleBackColor = False
        Me.SwRadioButton261.ZCheckedColor = 0
        Me.SwRadioButton261.ZColumnName = "romwri_status"
        Me.SwRadioButton261.ZControlId = 0
        Me.SwRadioButton261.ZDatabaseValue = Nothing
        Me.SwRadioButton261.ZFamily = 0
        Me.SwRadioButton261.ZIsKey = False
        Me.SwRadioButton261.ZSaveValue = Nothing
        Me.SwRadioButton261.ZTableName = Nothing
        '
        'SwLabel119
        '
        Me.SwLabel119.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel119.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel119.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel119.Location = New System.Drawing.Point(16, 389)
        Me.SwLabel119.Name = "SwLabel119"
        Me.SwLabel119.Size = New System.Drawing.Size(80, 24)
        Me.SwLabel119.TabIndex = 300
        Me.SwLabel119.Text = "ROM:"
        Me.SwLabel119.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel119.ZControlId = 0
        '
        'SwPanel41
        '
        Me.SwPanel41.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel41.Controls.Add(Me.SwRadioButton285)
        Me.SwPanel41.Controls.Add(Me.SwRadioButton154)
        Me.SwPanel41.Controls.Add(Me.SwRadioButton155)
        Me.SwPanel41.Controls.Add(Me.SwRadioButton156)
        Me.SwPanel41.Location = New System.Drawing.Point(112, 421)
        Me.SwPanel41.Name = "SwPanel41"
        Me.SwPanel41.Size = New System.Drawing.Size(384, 24)
        Me.SwPanel41.TabIndex = 207
        Me.SwPanel41.ZColumnName = ""
        Me.SwPanel41.ZPanelType = 1
        '
        'SwRadioButton285
        '
        Me.SwRadioButton285.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton285.Location = New System.Drawing.Point(296, 0)
        Me.SwRadioButton285.Name = "SwRadioButton285"
        Me.SwRadioButton285.Size = New System.Drawing.Size(88, 24)
        Me.SwRadioButton285.TabIndex = 15
        Me.SwRadioButton285.Text = "Resolved"
        Me.SwRadioButton285.UseVisualStyleBackColor = False
        Me.SwRadioButton285.ZCheckedColor = 0
        Me.SwRadioButton285.ZColumnName = "swellwri_status"
        Me.SwRadioButton285.ZControlId = 0
        Me.SwRadioButton285.ZDatabaseValue = Nothing
        Me.SwRadioButton285.ZFamily = 0
        Me.SwRadioButton285.ZIsKey = False
        Me.SwRadioButton285.ZSaveValue = Nothing
        Me.SwRadioButton285.ZTableName = Nothing
        '
        'SwRadioButton154
        '
        Me.SwRadioButton154.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton154.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton154.Name = "SwRadioButton154"
        Me.SwRadioButton154.Size = New System.Drawing.Size(96, 24)
        Me.SwRadioButton154.TabIndex = 12
        Me.SwRadioButton154.Text = "Increased"
        Me.SwRadioButton154.UseVisualStyleBackColor = False
        Me.SwRadioButton154.ZCheckedColor = 0
        Me.SwRadioButton154.ZColumnName = "swellwri_status"
        Me.SwRadioButton154.ZControlId = 0
        Me.SwRadioButton154.ZDatabaseValue = Nothing
        Me.SwRadioButton154.ZFamily = 1
        Me.SwRadioButton154.ZIsKey = False
        Me.SwRadioButton154.ZSaveValue = Nothing
        Me.SwRadioButton154.ZTableName = Nothing
        '
        'SwRadioButton155
        '
        Me.SwRadioButton155.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton155.Location = New System.Drawing.Point(208, 0)
        Me.SwRadioButton155.Name = "SwRadioButton155"
        Me.SwRadioButton155.Size = New System.Drawing.Size(68, 24)
        Me.SwRadioButton155.TabIndex = 14
        Me.SwRadioButton155.Text = "Same"
        Me.SwRadioButton155.UseVisualStyleBackColor = False
        Me.SwRadioButton155.ZCheckedColor = 0
        Me.SwRadioButton155.ZColumnName = "swellwri_status"
        Me.SwRadioButton155.ZControlId = 0
        Me.SwRadioButton155.ZDatabaseValue = Nothing
        Me.SwRadioButton155.ZFamily = 0
        Me.SwRadioButton155.ZIsKey = False
        Me.SwRadioButton155.ZSaveValue = Nothing
        Me.SwRadioButton155.ZTableName = Nothing
        '
        'SwRadioButton156
        '
        Me.SwRadioButton156.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton156.Location = New System.Drawing.Point(96, 0)
        Me.SwRadioButton156.Name = "SwRadioButton156"
        Me.SwRadioButton156.Size = New System.Drawing.Size(112, 24)
        Me.SwRadioButton156.TabIndex = 13
        Me.SwRadioButton156.Text = "Decreased"
        Me.SwRadioButton156.UseVisualStyleBackColor = False
        Me.SwRadioButton156.ZCheckedColor = 0
        Me.SwRadioButton156.ZColumnName = "swellwri_status"
        Me.SwRadioButton156.ZControlId = 0
        Me.SwRadioButton156.ZDatabaseValue = Nothing
        Me.SwRadioButton156.ZFamily = 0
        Me.SwRadioButton156.ZIsKey = False
        Me.SwRadioButton156.ZSaveValue = Nothing
        Me.SwRadioButton156.ZTableName = Nothing
        '
        'SwLabel71
        '
        Me.SwLabel71.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel71.Location = New System.Drawing.Point(32, 453)
        Me.SwLabel71.Name = "SwLabel71"
        Me.SwLabel71.Size = New System.Drawing.Size(56, 23)
        Me.SwLabel71.TabIndex = 206
        Me.SwLabel71.Text = "Notes:"
        Me.SwLabel71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel71.ZControlId = 0
        '
        'SwLabel72
        '
        Me.SwLabel72.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel72.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel72.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel72.Location = New System.Drawing.Point(16, 421)
        Me.SwLabel72.Name = "SwLabel72"
        Me.SwLabel72.Size = New System.Drawing.Size(80, 23)
        Me.SwLabel72.TabIndex = 205
        Me.SwLabel72.Text = "Swelling:"
        Me.SwLabel72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel72.ZControlId = 0
        '
        'SwPanel29
        '
        Me.SwPanel29.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel29.Controls.Add(Me.SwRadioButton130)
        Me.SwPanel29.Controls.Add(Me.SwRadioButton131)
        Me.SwPanel29.Controls.Add(Me.SwRadioButton132)
        Me.SwPanel29.Location = New System.Drawing.Point(200, 64)
        Me.SwPanel29.Name = "SwPanel29"
        Me.SwPanel29.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel29.TabIndex = 168
        Me.SwPanel29.ZColumnName = ""
        Me.SwPanel29.ZPanelType = 1
        '
        'SwRadioButton130
        '
        Me.SwRadioButton130.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton130.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton130.Name = "SwRadioButton130"
        Me.SwRadioButton130.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton130.TabIndex = 12
        Me.SwRadioButton130.Text = "Left"
        Me.SwRadioButton130.UseVisualStyleBackColor = False
        Me.SwRadioButton130.ZCheckedColor = 0
        Me.SwRadioButton130.ZColumnName = "tenwrinav"
        Me.SwRadioButton130.ZControlId = 0
        Me.SwRadioButton130.ZDatabaseValue = Nothing
        Me.SwRadioButton130.ZFamily = 1
        Me.SwRadioButton130.ZIsKey = False
        Me.SwRadioButton130.ZSaveValue = Nothing
        Me.SwRadioButton130.ZTableName = Nothing
        '
        'SwRadioButton131
        '
        Me.SwRadioButton131.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton131.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton131.Name = "SwRadioButton131"
        Me.SwRadioButton131.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton131.TabIndex = 14
        Me.SwRadioButton131.Text = "Both"
        Me.SwRadioButton131.UseVisualStyleBackColor = False
        Me.SwRadioButton131.ZCheckedColor = 0
        Me.SwRadioButton131.ZColumnName = "tenwrinav"
        Me.SwRadioButton131.ZControlId = 0
        Me.SwRadioButton131.ZDatabaseValue = Nothing
        Me.SwRadioButton131.ZFamily = 0
        Me.SwRadioButton131.ZIsKey = False
        Me.SwRadioButton131.ZSaveValue = Nothing
        Me.SwRadioButton131.ZTableName = Nothing
        '
        'SwRadioButton132
        '
        Me.SwRadioButton132.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton132.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton132.Name = "SwRadioButton132"
        Me.SwRadioButton132.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton132.TabIndex = 13
        Me.SwRadioButton132.Text = "Right"
        Me.SwRadioButton132.UseVisualStyleBackColor = False
        Me.SwRadioButton132.ZCheckedColor = 0
        Me.SwRadioButton132.ZColumnName = "tenwrinav"
        Me.SwRadioButton132.ZControlId = 0
        Me.SwRadioButton132.ZDatabaseValue = Nothing
        Me.SwRadioButton132.ZFamily = 0
        Me.SwRadioButton132.ZIsKey = False
        Me.SwRadioButton132.ZSaveValue = Nothing
        Me.SwRadioButton132.ZTableName = Nothing
        '
        'SwPanel36
        '
        Me.SwPanel36.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel36.Controls.Add(Me.SwRadioButton139)
        Me.SwPanel36.Controls.Add(Me.SwRadioButton140)
        Me.SwPanel36.Controls.Add(Me.SwRadioButton141)
        Me.SwPanel36.Location = New System.Drawing.Point(200, 32)
        Me.SwPanel36.Name = "SwPanel36"
        Me.SwPanel36.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel36.TabIndex = 165
        Me.SwPanel36.ZColumnName = ""
        Me.SwPanel36.ZPanelType = 1
        '
        'SwRadioButton139
        '
        Me.SwRadioButton139.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton139.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton139.Name = "SwRadioButton139"
        Me.SwRadioButton139.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton139.TabIndex = 12
        Me.SwRadioButton139.Text = "Left"
        Me.SwRadioButton139.UseVisualStyleBackColor = False
        Me.SwRadioButton139.ZCheckedColor = 0
        Me.SwRadioButton139.ZColumnName = "tenwrisnu"
        Me.SwRadioButton139.ZControlId = 0
        Me.SwRadioButton139.ZDatabaseValue = Nothing
        Me.SwRadioButton139.ZFamily = 1
        Me.SwRadioButton139.ZIsKey = False
        Me.SwRadioButton139.ZSaveValue = Nothing
        Me.SwRadioButton139.ZTableName = Nothing
        '
        'SwRadioButton140
        '
        Me.SwRadioButton140.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton140.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton140.Name = "SwRadioButton140"
        Me.SwRadioButton140.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton140.TabIndex = 14
        Me.SwRadioButton140.Text = "Both"
        Me.SwRadioButton140.UseVisualStyleBackColor = False
        Me.SwRadioButton140.ZCheckedColor = 0
        Me.SwRadioButton140.ZColumnName = "tenwrisnu"
        Me.SwRadioButton140.ZControlId = 0
        Me.SwRadioButton140.ZDatabaseValue = Nothing
        Me.SwRadioButton140.ZFamily = 0
        Me.SwRadioButton140.ZIsKey = False
        Me.SwRadioButton140.ZSaveValue = Nothing
        Me.SwRadioButton140.ZTableName = Nothing
        '
        'SwRadioButton141
        '
        Me.SwRadioButton141.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton141.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton141.Name = "SwRadioButton141"
        Me.SwRadioButton141.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton141.TabIndex = 13
        Me.SwRadioButton141.Text = "Right"
        Me.SwRadioButton141.UseVisualStyleBackColor = False
        Me.SwRadioButton141.ZCheckedColor = 0
        Me.SwRadioButton141.ZColumnName = "tenwrisnu"
        Me.SwRadioButton141.ZControlId = 0
        Me.SwRadioButton141.ZDatabaseValue = Nothing
        Me.SwRadioButton141.ZFamily = 0
        Me.SwRadioButton141.ZIsKey = False
        Me.SwRadioButton141.ZSaveValue = Nothing
        Me.SwRadioButton141.ZTableName = Nothing
        '
        'SwLabel66
        '
        Me.SwLabel66.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel66.Location = New System.Drawing.Point(32, 64)
        Me.SwLabel66.Name = "SwLabel66"
        Me.SwLabel66.Size = New System.Drawing.Size(128, 23)
        Me.SwLabel66.TabIndex = 164
        Me.SwLabel66.Text = "Navicular:"
        Me.SwLabel66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel66.ZControlId = 0
        '
        'SwLabel67
        '
        Me.SwLabel67.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel67.Location = New System.Drawing.Point(32, 32)
        Me.SwLabel67.Name = "SwLabel67"
        Me.SwLabel67.Size = New System.Drawing.Size(128, 23)
        Me.SwLabel67.TabIndex = 163
        Me.SwLabel67.Text = "Snuff Box:"
        Me.SwLabel67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel67.ZControlId = 0
        '
        'SwLabel68
        '
        Me.SwLabel68.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel68.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel68.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel68.Location = New System.Drawing.Point(8, 8)
        Me.SwLabel68.Name = "SwLabel68"
        Me.SwLabel68.Size = New System.Drawing.Size(120, 23)
        Me.SwLabel68.TabIndex = 162
        Me.SwLabel68.Text = "Tenderness"
        Me.SwLabel68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel68.ZControlId = 0
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.SwTextBox6)
        Me.TabPage7.Controls.Add(Me.SwCheckBox121)
        Me.TabPage7.Controls.Add(Me.SwCheckBox118)
        Me.TabPage7.Controls.Add(Me.SwCycleButton79)
        Me.TabPage7.Controls.Add(Me.SwCycleButton67)
        Me.TabPage7.Controls.Add(Me.SwCycleButton69)
        Me.TabPage7.Controls.Add(Me.SwCycleButton75)
        Me.TabPage7.Controls.Add(Me.SwCycleButton77)
        Me.TabPage7.Controls.Add(Me.SwCheckBox33)
        Me.TabPage7.Controls.Add(Me.SwPanel77)
        Me.TabPage7.Controls.Add(Me.SwLabel120)
        Me.TabPage7.Controls.Add(Me.SwPanel42)
        Me.TabPage7.Controls.Add(Me.SwLabel73)
        Me.TabPage7.Controls.Add(Me.SwLabel74)
        Me.TabPage7.Controls.Add(Me.SwPanel12)
        Me.TabPage7.Controls.Add(Me.SwLabel26)
        Me.TabPage7.Controls.Add(Me.SwPanel20)
        Me.TabPage7.Controls.Add(Me.SwPanel21)
        Me.TabPage7.Controls.Add(Me.SwPanel22)
        Me.TabPage7.Controls.Add(Me.SwPanel23)
        Me.TabPage7.Controls.Add(Me.SwLabel29)
        Me.TabPage7.Controls.Add(Me.SwLabel31)
        Me.TabPage7.Controls.Add(Me.SwLabel32)
        Me.TabPage7.Controls.Add(Me.SwLabel33)
        Me.TabPage7.Controls.Add(Me.SwLabel34)
        Me.TabPage7.Location = New System.Drawing.Point(4, 27)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(856, 513)
        Me.TabPage7.TabIndex = 9
        Me.TabPage7.Text = "Knee"
        '
        'SwTextBox6
        '
        Me.SwTextBox6.BackColor = System.Drawing.Color.PapayaWhip
        Me.SwTextBox6.EnableSpellChecking = False
        Me.SwTextBox6.Location = New System.Drawing.Point(104, 257)
        Me.SwTextBox6.MaxLength = 2000
        Me.SwTextBox6.Multiline = True
        Me.SwTextBox6.Name = "SwTextBox6"
        Me.SwTextBox6.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SwTextBox6.Size = New System.Drawing.Size(448, 48)
        Me.SwTextBox6.TabIndex = 208
        Me.SwTextBox6.Z_Val_FieldReference = Nothing
        Me.SwTextBox6.Z_Val_MaskEdit = ""
        Me.SwTextBox6.Z_Val_RegExPattern = CType(0, Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes)
        Me.SwTextBox6.Z_Val_Required = False
        Me.SwTextBox6.Z_Val_ShowErrorIcon = False
        Me.SwTextBox6.Z_Val_ValidationMode = CType(0, Melralin.Solutions.swWindowControls.swTextBox.ValidationModes)
        Me.SwTextBox6.Z_Val_ValidText = Nothing
        Me.SwTextBox6.ZColumnName = "swellknear"
        Me.SwTextBox6.ZControlId = 0
        Me.SwTextBox6.ZDataType = Nothing
        Me.SwTextBox6.ZIsKey = False
        Me.SwTextBox6.ZNotesMiscKey = False
        Me.SwTextBox6.ZScreenPartId = 18
        Me.SwTextBox6.ZTableName = Nothing
        '
        'SwCheckBox121
        '
        Me.SwCheckBox121.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox121.ForeColor = System.Drawing.Color.LimeGreen
        Me.SwCheckBox121.Location = New System.Drawing.Point(346, 8)
    End Sub

End Class
