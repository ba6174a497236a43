Partial Class SOAPObjective
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'SwRadioButton296
        '
        Me.SwRadioButton296.ZColumnName = "imtthoreg"
        Me.SwRadioButton296.ZControlId = 0
        Me.SwRadioButton296.ZDatabaseValue = Nothing
        Me.SwRadioButton296.ZFamily = 0
        Me.SwRadioButton296.ZIsKey = False
        Me.SwRadioButton296.ZSaveValue = Nothing
        Me.SwRadioButton296.ZTableName = Nothing
        '
        'SwLabel133
        '
        Me.SwLabel133.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel133.Location = New System.Drawing.Point(32, 184)
        Me.SwLabel133.Name = "SwLabel133"
        Me.SwLabel133.Size = New System.Drawing.Size(176, 23)
        Me.SwLabel133.TabIndex = 18
        Me.SwLabel133.Text = "Thoracic Region:"
        Me.SwLabel133.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel133.ZControlId = 0
        '
        'SwPanel84
        '
        Me.SwPanel84.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel84.Controls.Add(Me.SwRadioButton291)
        Me.SwPanel84.Controls.Add(Me.SwRadioButton292)
        Me.SwPanel84.Controls.Add(Me.SwRadioButton293)
        Me.SwPanel84.Location = New System.Drawing.Point(200, 32)
        Me.SwPanel84.Name = "SwPanel84"
        Me.SwPanel84.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel84.TabIndex = 243
        Me.SwPanel84.ZColumnName = ""
        Me.SwPanel84.ZPanelType = 1
        '
        'SwRadioButton291
        '
        Me.SwRadioButton291.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton291.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton291.Name = "SwRadioButton291"
        Me.SwRadioButton291.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton291.TabIndex = 0
        Me.SwRadioButton291.Text = "Left"
        Me.SwRadioButton291.UseVisualStyleBackColor = False
        Me.SwRadioButton291.ZCheckedColor = 0
        Me.SwRadioButton291.ZColumnName = "tenthoreg"
        Me.SwRadioButton291.ZControlId = 0
        Me.SwRadioButton291.ZDatabaseValue = Nothing
        Me.SwRadioButton291.ZFamily = 1
        Me.SwRadioButton291.ZIsKey = False
        Me.SwRadioButton291.ZSaveValue = Nothing
        Me.SwRadioButton291.ZTableName = Nothing
        '
        'SwRadioButton292
        '
        Me.SwRadioButton292.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton292.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton292.Name = "SwRadioButton292"
        Me.SwRadioButton292.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton292.TabIndex = 2
        Me.SwRadioButton292.Text = "Both"
        Me.SwRadioButton292.UseVisualStyleBackColor = False
        Me.SwRadioButton292.ZCheckedColor = 0
        Me.SwRadioButton292.ZColumnName = "tenthoreg"
        Me.SwRadioButton292.ZControlId = 0
        Me.SwRadioButton292.ZDatabaseValue = Nothing
        Me.SwRadioButton292.ZFamily = 0
        Me.SwRadioButton292.ZIsKey = False
        Me.SwRadioButton292.ZSaveValue = Nothing
        Me.SwRadioButton292.ZTableName = Nothing
        '
        'SwRadioButton293
        '
        Me.SwRadioButton293.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton293.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton293.Name = "SwRadioButton293"
        Me.SwRadioButton293.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton293.TabIndex = 1
        Me.SwRadioButton293.Text = "Right"
        Me.SwRadioButton293.UseVisualStyleBackColor = False
        Me.SwRadioButton293.ZCheckedColor = 0
        Me.SwRadioButton293.ZColumnName = "tenthoreg"
        Me.SwRadioButton293.ZControlId = 0
        Me.SwRadioButton293.ZDatabaseValue = Nothing
        Me.SwRadioButton293.ZFamily = 0
        Me.SwRadioButton293.ZIsKey = False
        Me.SwRadioButton293.ZSaveValue = Nothing
        Me.SwRadioButton293.ZTableName = Nothing
        '
        'SwLabel132
        '
        Me.SwLabel132.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel132.Location = New System.Drawing.Point(32, 32)
        Me.SwLabel132.Name = "SwLabel132"
        Me.SwLabel132.Size = New System.Drawing.Size(176, 23)
        Me.SwLabel132.TabIndex = 1
        Me.SwLabel132.Text = "Thoracic Region:"
        Me.SwLabel132.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel132.ZControlId = 0
        '
        'SwCheckBox27
        '
        Me.SwCheckBox27.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox27.Location = New System.Drawing.Point(400, 424)
        Me.SwCheckBox27.Name = "SwCheckBox27"
        Me.SwCheckBox27.Size = New System.Drawing.Size(88, 24)
        Me.SwCheckBox27.TabIndex = 29
        Me.SwCheckBox27.Text = "Painful?"
        Me.SwCheckBox27.UseVisualStyleBackColor = False
        Me.SwCheckBox27.ZCheckedColor = 0
        Me.SwCheckBox27.ZColumnName = "romthopain"
        Me.SwCheckBox27.ZControlId = 0
        Me.SwCheckBox27.ZDatabaseValue = Nothing
        Me.SwCheckBox27.ZIsKey = False
        Me.SwCheckBox27.ZSaveValue = Nothing
        Me.SwCheckBox27.ZTableName = Nothing
        '
        'SwPanel66
        '
        Me.SwPanel66.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel66.Controls.Add(Me.SwRadioButton229)
        Me.SwPanel66.Controls.Add(Me.SwRadioButton230)
        Me.SwPanel66.Controls.Add(Me.SwRadioButton231)
        Me.SwPanel66.Location = New System.Drawing.Point(104, 424)
        Me.SwPanel66.Name = "SwPanel66"
        Me.SwPanel66.Size = New System.Drawing.Size(272, 24)
        Me.SwPanel66.TabIndex = 240
        Me.SwPanel66.ZColumnName = ""
        Me.SwPanel66.ZPanelType = 1
        '
        'SwRadioButton229
        '
        Me.SwRadioButton229.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton229.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton229.Name = "SwRadioButton229"
        Me.SwRadioButton229.Size = New System.Drawing.Size(96, 24)
        Me.SwRadioButton229.TabIndex = 0
        Me.SwRadioButton229.Text = "Increased"
        Me.SwRadioButton229.UseVisualStyleBackColor = False
        Me.SwRadioButton229.ZCheckedColor = 0
        Me.SwRadioButton229.ZColumnName = "romtho_status"
        Me.SwRadioButton229.ZControlId = 0
        Me.SwRadioButton229.ZDatabaseValue = Nothing
        Me.SwRadioButton229.ZFamily = 1
        Me.SwRadioButton229.ZIsKey = False
        Me.SwRadioButton229.ZSaveValue = Nothing
        Me.SwRadioButton229.ZTableName = Nothing
        '
        'SwRadioButton230
        '
        Me.SwRadioButton230.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton230.Location = New System.Drawing.Point(208, 0)
        Me.SwRadioButton230.Name = "SwRadioButton230"
        Me.SwRadioButton230.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton230.TabIndex = 2
        Me.SwRadioButton230.Text = "Same"
        Me.SwRadioButton230.UseVisualStyleBackColor = False
        Me.SwRadioButton230.ZCheckedColor = 0
        Me.SwRadioButton230.ZColumnName = "romtho_status"
        Me.SwRadioButton230.ZControlId = 0
        Me.SwRadioButton230.ZDatabaseValue = Nothing
        Me.SwRadioButton230.ZFamily = 0
        Me.SwRadioButton230.ZIsKey = False
        Me.SwRadioButton230.ZSaveValue = Nothing
        Me.SwRadioButton230.ZTableName = Nothing
        '
        'SwRadioButton231
        '
        Me.SwRadioButton231.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton231.Location = New System.Drawing.Point(96, 0)
        Me.SwRadioButton231.Name = "SwRadioButton231"
        Me.SwRadioButton231.Size = New System.Drawing.Size(112, 24)
        Me.SwRadioButton231.TabIndex = 1
        Me.SwRadioButton231.Text = "Decreased"
        Me.SwRadioButton231.UseVisualStyleBackColor = False
        Me.SwRadioButton231.ZCheckedColor = 0
        Me.SwRadioButton231.ZColumnName = "romtho_status"
        Me.SwRadioButton231.ZControlId = 0
        Me.SwRadioButton231.ZDatabaseValue = Nothing
        Me.SwRadioButton231.ZFamily = 0
        Me.SwRadioButton231.ZIsKey = False
        Me.SwRadioButton231.ZSaveValue = Nothing
        Me.SwRadioButton231.ZTableName = Nothing
        '
        'SwLabel105
        '
        Me.SwLabel105.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel105.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel105.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel105.Location = New System.Drawing.Point(8, 424)
        Me.SwLabel105.Name = "SwLabel105"
        Me.SwLabel105.Size = New System.Drawing.Size(80, 24)
        Me.SwLabel105.TabIndex = 28
        Me.SwLabel105.Text = "ROM:"
        Me.SwLabel105.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel105.ZControlId = 0
        '
        'SwPanel48
        '
        Me.SwPanel48.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel48.Controls.Add(Me.SwRadioButton175)
        Me.SwPanel48.Controls.Add(Me.SwRadioButton176)
        Me.SwPanel48.Controls.Add(Me.SwRadioButton177)
        Me.SwPanel48.Location = New System.Drawing.Point(200, 400)
        Me.SwPanel48.Name = "SwPanel48"
        Me.SwPanel48.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel48.TabIndex = 238
        Me.SwPanel48.ZColumnName = ""
        Me.SwPanel48.ZPanelType = 1
        '
        'SwRadioButton175
        '
        Me.SwRadioButton175.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton175.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton175.Name = "SwRadioButton175"
        Me.SwRadioButton175.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton175.TabIndex = 0
        Me.SwRadioButton175.Text = "Left"
        Me.SwRadioButton175.UseVisualStyleBackColor = False
        Me.SwRadioButton175.ZCheckedColor = 0
        Me.SwRadioButton175.ZColumnName = "mftthorom"
        Me.SwRadioButton175.ZControlId = 0
        Me.SwRadioButton175.ZDatabaseValue = Nothing
        Me.SwRadioButton175.ZFamily = 1
        Me.SwRadioButton175.ZIsKey = False
        Me.SwRadioButton175.ZSaveValue = Nothing
        Me.SwRadioButton175.ZTableName = Nothing
        '
        'SwRadioButton176
        '
        Me.SwRadioButton176.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton176.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton176.Name = "SwRadioButton176"
        Me.SwRadioButton176.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton176.TabIndex = 2
        Me.SwRadioButton176.Text = "Both"
        Me.SwRadioButton176.UseVisualStyleBackColor = False
        Me.SwRadioButton176.ZCheckedColor = 0
        Me.SwRadioButton176.ZColumnName = "mftthorom"
        Me.SwRadioButton176.ZControlId = 0
        Me.SwRadioButton176.ZDatabaseValue = Nothing
        Me.SwRadioButton176.ZFamily = 0
        Me.SwRadioButton176.ZIsKey = False
        Me.SwRadioButton176.ZSaveValue = Nothing
        Me.SwRadioButton176.ZTableName = Nothing
        '
        'SwRadioButton177
        '
        Me.SwRadioButton177.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton177.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton177.Name = "SwRadioButton177"
        Me.SwRadioButton177.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton177.TabIndex = 1
        Me.SwRadioButton177.Text = "Right"
        Me.SwRadioButton177.UseVisualStyleBackColor = False
        Me.SwRadioButton177.ZCheckedColor = 0
        Me.SwRadioButton177.ZColumnName = "mftthorom"
        Me.SwRadioButton177.ZControlId = 0
        Me.SwRadioButton177.ZDatabaseValue = Nothing
        Me.SwRadioButton177.ZFamily = 0
        Me.SwRadioButton177.ZIsKey = False
        Me.SwRadioButton177.ZSaveValue = Nothing
        Me.SwRadioButton177.ZTableName = Nothing
        '
        'SwLabel82
        '
        Me.SwLabel82.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel82.Location = New System.Drawing.Point(32, 400)
        Me.SwLabel82.Name = "SwLabel82"
        Me.SwLabel82.Size = New System.Drawing.Size(128, 23)
        Me.SwLabel82.TabIndex = 27
        Me.SwLabel82.Text = "Rhomboids:"
        Me.SwLabel82.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel82.ZControlId = 0
        '
        'SwPanel49
        '
        Me.SwPanel49.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel49.Controls.Add(Me.SwRadioButton178)
        Me.SwPanel49.Controls.Add(Me.SwRadioButton179)
        Me.SwPanel49.Controls.Add(Me.SwRadioButton180)
        Me.SwPanel49.Location = New System.Drawing.Point(200, 376)
        Me.SwPanel49.Name = "SwPanel49"
        Me.SwPanel49.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel49.TabIndex = 236
        Me.SwPanel49.ZColumnName = ""
        Me.SwPanel49.ZPanelType = 1
        '
        'SwRadioButton178
        '
        Me.SwRadioButton178.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton178.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton178.Name = "SwRadioButton178"
        Me.SwRadioButton178.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton178.TabIndex = 0
        Me.SwRadioButton178.Text = "Left"
        Me.SwRadioButton178.UseVisualStyleBackColor = False
        Me.SwRadioButton178.ZCheckedColor = 0
        Me.SwRadioButton178.ZColumnName = "mfttholev"
        Me.SwRadioButton178.ZControlId = 0
        Me.SwRadioButton178.ZDatabaseValue = Nothing
        Me.SwRadioButton178.ZFamily = 1
        Me.SwRadioButton178.ZIsKey = False
        Me.SwRadioButton178.ZSaveValue = Nothing
        Me.SwRadioButton178.ZTableName = Nothing
        '
        'SwRadioButton179
        '
        Me.SwRadioButton179.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton179.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton179.Name = "SwRadioButton179"
        Me.SwRadioButton179.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton179.TabIndex = 2
        Me.SwRadioButton179.Text = "Both"
        Me.SwRadioButton179.UseVisualStyleBackColor = False
        Me.SwRadioButton179.ZCheckedColor = 0
        Me.SwRadioButton179.ZColumnName = "mfttholev"
        Me.SwRadioButton179.ZControlId = 0
        Me.SwRadioButton179.ZDatabaseValue = Nothing
        Me.SwRadioButton179.ZFamily = 0
        Me.SwRadioButton179.ZIsKey = False
        Me.SwRadioButton179.ZSaveValue = Nothing
        Me.SwRadioButton179.ZTableName = Nothing
        '
        'SwRadioButton180
        '
        Me.SwRadioButton180.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton180.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton180.Name = "SwRadioButton180"
        Me.SwRadioButton180.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton180.TabIndex = 1
        Me.SwRadioButton180.Text = "Right"
        Me.SwRadioButton180.UseVisualStyleBackColor = False
        Me.SwRadioButton180.ZCheckedColor = 0
        Me.SwRadioButton180.ZColumnName = "mfttholev"
        Me.SwRadioButton180.ZControlId = 0
        Me.SwRadioButton180.ZDatabaseValue = Nothing
        Me.SwRadioButton180.ZFamily = 0
        Me.SwRadioButton180.ZIsKey = False
        Me.SwRadioButton180.ZSaveValue = Nothing
        Me.SwRadioButton180.ZTableName = Nothing
        '
        'SwPanel50
        '
        Me.SwPanel50.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel50.Controls.Add(Me.SwRadioButton181)
        Me.SwPanel50.Controls.Add(Me.SwRadioButton182)
        Me.SwPanel50.Controls.Add(Me.SwRadioButton183)
        Me.SwPanel50.Location = New System.Drawing.Point(200, 352)
        Me.SwPanel50.Name = "SwPanel50"
        Me.SwPanel50.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel50.TabIndex = 235
        Me.SwPanel50.ZColumnName = ""
        Me.SwPanel50.ZPanelType = 1
        '
        'SwRadioButton181
        '
        Me.SwRadioButton181.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton181.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton181.Name = "SwRadioButton181"
        Me.SwRadioButton181.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton181.TabIndex = 0
        Me.SwRadioButton181.Text = "Left"
        Me.SwRadioButton181.UseVisualStyleBackColor = False
        Me.SwRadioButton181.ZCheckedColor = 0
        Me.SwRadioButton181.ZColumnName = "mftthotra"
        Me.SwRadioButton181.ZControlId = 0
        Me.SwRadioButton181.ZDatabaseValue = Nothing
        Me.SwRadioButton181.ZFamily = 1
        Me.SwRadioButton181.ZIsKey = False
        Me.SwRadioButton181.ZSaveValue = Nothing
        Me.SwRadioButton181.ZTableName = Nothing
        '
        'SwRadioButton182
        '
        Me.SwRadioButton182.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton182.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton182.Name = "SwRadioButton182"
        Me.SwRadioButton182.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton182.TabIndex = 2
        Me.SwRadioButton182.Text = "Both"
        Me.SwRadioButton182.UseVisualStyleBackColor = False
        Me.SwRadioButton182.ZCheckedColor = 0
        Me.SwRadioButton182.ZColumnName = "mftthotra"
        Me.SwRadioButton182.ZControlId = 0
        Me.SwRadioButton182.ZDatabaseValue = Nothing
        Me.SwRadioButton182.ZFamily = 0
        Me.SwRadioButton182.ZIsKey = False
        Me.SwRadioButton182.ZSaveValue = Nothing
        Me.SwRadioButton182.ZTableName = Nothing
        '
        'SwRadioButton183
        '
        Me.SwRadioButton183.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton183.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton183.Name = "SwRadioButton183"
        Me.SwRadioButton183.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton183.TabIndex = 1
        Me.SwRadioButton183.Text = "Right"
        Me.SwRadioButton183.UseVisualStyleBackColor = False
        Me.SwRadioButton183.ZCheckedColor = 0
        Me.SwRadioButton183.ZColumnName = "mftthotra"
        Me.SwRadioButton183.ZControlId = 0
        Me.SwRadioButton183.ZDatabaseValue = Nothing
        Me.SwRadioButton183.ZFamily = 0
        Me.SwRadioButton183.ZIsKey = False
        Me.SwRadioButton183.ZSaveValue = Nothing
        Me.SwRadioButton183.ZTableName = Nothing
        '
        'SwPanel51
        '
        Me.SwPanel51.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel51.Controls.Add(Me.SwRadioButton184)
        Me.SwPanel51.Controls.Add(Me.SwRadioButton185)
        Me.SwPanel51.Controls.Add(Me.SwRadioButton186)
        Me.SwPanel51.Location = New System.Drawing.Point(200, 328)
        Me.SwPanel51.Name = "SwPanel51"
        Me.SwPanel51.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel51.TabIndex = 234
        Me.SwPanel51.ZColumnName = ""
        Me.SwPanel51.ZPanelType = 1
        '
        'SwRadioButton184
        '
        Me.SwRadioButton184.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton184.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton184.Name = "SwRadioButton184"
        Me.SwRadioButton184.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton184.TabIndex = 0
        Me.SwRadioButton184.Text = "Left"
        Me.SwRadioButton184.UseVisualStyleBackColor = False
        Me.SwRadioButton184.ZCheckedColor = 0
        Me.SwRadioButton184.ZColumnName = "mftthoera"
        Me.SwRadioButton184.ZControlId = 0
        Me.SwRadioButton184.ZDatabaseValue = Nothing
        Me.SwRadioButton184.ZFamily = 1
        Me.SwRadioButton184.ZIsKey = False
        Me.SwRadioButton184.ZSaveValue = Nothing
        Me.SwRadioButton184.ZTableName = Nothing
        '
        'SwRadioButton185
        '
        Me.SwRadioButton185.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton185.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton185.Name = "SwRadioButton185"
        Me.SwRadioButton185.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton185.TabIndex = 2
        Me.SwRadioButton185.Text = "Both"
        Me.SwRadioButton185.UseVisualStyleBackColor = False
        Me.SwRadioButton185.ZCheckedColor = 0
        Me.SwRadioButton185.ZColumnName = "mftthoera"
        Me.SwRadioButton185.ZControlId = 0
        Me.SwRadioButton185.ZDatabaseValue = Nothing
        Me.SwRadioButton185.ZFamily = 0
        Me.SwRadioButton185.ZIsKey = False
        Me.SwRadioButton185.ZSaveValue = Nothing
        Me.SwRadioButton185.ZTableName = Nothing
        '
        'SwRadioButton186
        '
        Me.SwRadioButton186.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton186.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton186.Name = "SwRadioButton186"
        Me.SwRadioButton186.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton186.TabIndex = 1
        Me.SwRadioButton186.Text = "Right"
        Me.SwRadioButton186.UseVisualStyleBackColor = False
        Me.SwRadioButton186.ZCheckedColor = 0
        Me.SwRadioButton186.ZColumnName = "mftthoera"
        Me.SwRadioButton186.ZControlId = 0
        Me.SwRadioButton186.ZDatabaseValue = Nothing
        Me.SwRadioButton186.ZFamily = 0
        Me.SwRadioButton186.ZIsKey = False
        Me.SwRadioButton186.ZSaveValue = Nothing
        Me.SwRadioButton186.ZTableName = Nothing
        '
        'SwLabel83
        '
        Me.SwLabel83.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel83.Location = New System.Drawing.Point(32, 376)
        Me.SwLabel83.Name = "SwLabel83"
        Me.SwLabel83.Size = New System.Drawing.Size(128, 23)
        Me.SwLabel83.TabIndex = 26
        Me.SwLabel83.Text = "Levator:"
        Me.SwLabel83.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel83.ZControlId = 0
        '
        'SwLabel84
        '
        Me.SwLabel84.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel84.Location = New System.Drawing.Point(32, 352)
        Me.SwLabel84.Name = "SwLabel84"
        Me.SwLabel84.Size = New System.Drawing.Size(128, 23)
        Me.SwLabel84.TabIndex = 25
        Me.SwLabel84.Text = "Trapezius:"
        Me.SwLabel84.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel84.ZControlId = 0
        '
        'SwLabel85
        '
        Me.SwLabel85.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel85.Location = New System.Drawing.Point(32, 328)
        Me.SwLabel85.Name = "SwLabel85"
        Me.SwLabel85.Size = New System.Drawing.Size(128, 23)
        Me.SwLabel85.TabIndex = 24
        Me.SwLabel85.Text = "Erector SP:"
        Me.SwLabel85.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel85.ZControlId = 0
        '
        'SwLabel86
        '
        Me.SwLabel86.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel86.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel86.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel86.Location = New System.Drawing.Point(8, 304)
        Me.SwLabel86.Name = "SwLabel86"
        Me.SwLabel86.Size = New System.Drawing.Size(200, 23)
        Me.SwLabel86.TabIndex = 23
        Me.SwLabel86.Text = "Myofascial Trigger Point"
        Me.SwLabel86.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel86.ZControlId = 0
        '
        'SwPanel47
        '
        Me.SwPanel47.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel47.Controls.Add(Me.SwRadioButton172)
        Me.SwPanel47.Controls.Add(Me.SwRadioButton173)
        Me.SwPanel47.Controls.Add(Me.SwRadioButton174)
        Me.SwPanel47.Location = New System.Drawing.Point(200, 280)
        Me.SwPanel47.Name = "SwPanel47"
        Me.SwPanel47.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel47.TabIndex = 229
        Me.SwPanel47.ZColumnName = ""
        Me.SwPanel47.ZPanelType = 1
        '
        'SwRadioButton172
        '
        Me.SwRadioButton172.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton172.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton172.Name = "SwRadioButton172"
        Me.SwRadioButton172.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton172.TabIndex = 0
        Me.SwRadioButton172.Text = "Left"
        Me.SwRadioButton172.UseVisualStyleBackColor = False
        Me.SwRadioButton172.ZCheckedColor = 0
        Me.SwRadioButton172.ZColumnName = "Imtthorom"
        Me.SwRadioButton172.ZControlId = 0
        Me.SwRadioButton172.ZDatabaseValue = Nothing
        Me.SwRadioButton172.ZFamily = 1
        Me.SwRadioButton172.ZIsKey = False
        Me.SwRadioButton172.ZSaveValue = Nothing
        Me.SwRadioButton172.ZTableName = Nothing
        '
        'SwRadioButton173
        '
        Me.SwRadioButton173.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton173.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton173.Name = "SwRadioButton173"
        Me.SwRadioButton173.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton173.TabIndex = 2
        Me.SwRadioButton173.Text = "Both"
        Me.SwRadioButton173.UseVisualStyleBackColor = False
        Me.SwRadioButton173.ZCheckedColor = 0
        Me.SwRadioButton173.ZColumnName = "Imtthorom"
        Me.SwRadioButton173.ZControlId = 0
        Me.SwRadioButton173.ZDatabaseValue = Nothing
        Me.SwRadioButton173.ZFamily = 0
        Me.SwRadioButton173.ZIsKey = False
        Me.SwRadioButton173.ZSaveValue = Nothing
        Me.SwRadioButton173.ZTableName = Nothing
        '
        'SwRadioButton174
        '
        Me.SwRadioButton174.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton174.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton174.Name = "SwRadioButton174"
        Me.SwRadioButton174.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton174.TabIndex = 1
        Me.SwRadioButton174.Text = "Right"
        Me.SwRadioButton174.UseVisualStyleBackColor = False
        Me.SwRadioButton174.ZCheckedColor = 0
        Me.SwRadioButton174.ZColumnName = "Imtthorom"
        Me.SwRadioButton174.ZControlId = 0
        Me.SwRadioButton174.ZDatabaseValue = Nothing
        Me.SwRadioButton174.ZFamily = 0
        Me.SwRadioButton174.ZIsKey = False
        Me.SwRadioButton174.ZSaveValue = Nothing
        Me.SwRadioButton174.ZTableName = Nothing
        '
        'SwLabel81
        '
        Me.SwLabel81.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel81.Location = New System.Drawing.Point(32, 280)
        Me.SwLabel81.Name = "SwLabel81"
        Me.SwLabel81.Size = New System.Drawing.Size(128, 23)
        Me.SwLabel81.TabIndex = 22
        Me.SwLabel81.Text = "Rhomboids:"
        Me.SwLabel81.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel81.ZControlId = 0
        '
        'SwCheckBox7
        '
        Me.SwCheckBox7.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox7.Location = New System.Drawing.Point(368, 136)
        Me.SwCheckBox7.Name = "SwCheckBox7"
        Me.SwCheckBox7.Size = New System.Drawing.Size(56, 24)
        Me.SwCheckBox7.TabIndex = 14
        Me.SwCheckBox7.Text = "T10"
        Me.SwCheckBox7.UseVisualStyleBackColor = False
        Me.SwCheckBox7.ZCheckedColor = 0
        Me.SwCheckBox7.ZColumnName = "Tenthospin_10"
        Me.SwCheckBox7.ZControlId = 0
        Me.SwCheckBox7.ZDatabaseValue = Nothing
        Me.SwCheckBox7.ZIsKey = False
        Me.SwCheckBox7.ZSaveValue = Nothing
        Me.SwCheckBox7.ZTableName = Nothing
        '
        'SwCheckBox21
        '
        Me.SwCheckBox21.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox21.Location = New System.Drawing.Point(480, 136)
        Me.SwCheckBox21.Name = "SwCheckBox21"
        Me.SwCheckBox21.Size = New System.Drawing.Size(56, 24)
        Me.SwCheckBox21.TabIndex = 16
        Me.SwCheckBox21.Text = "T12"
        Me.SwCheckBox21.UseVisualStyleBackColor = False
        Me.SwCheckBox21.ZCheckedColor = 0
        Me.SwCheckBox21.ZColumnName = "Tenthospin_12"
        Me.SwCheckBox21.ZControlId = 0
        Me.SwCheckBox21.ZDatabaseValue = Nothing
        Me.SwCheckBox21.ZIsKey = False
        Me.SwCheckBox21.ZSaveValue = Nothing
        Me.SwCheckBox21.ZTableName = Nothing
        '
        'SwCheckBox22
        '
        Me.SwCheckBox22.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox22.Location = New System.Drawing.Point(312, 136)
        Me.SwCheckBox22.Name = "SwCheckBox22"
        Me.SwCheckBox22.Size = New System.Drawing.Size(48, 24)
        Me.SwCheckBox22.TabIndex = 13
        Me.SwCheckBox22.Text = "T9"
        Me.SwCheckBox22.UseVisualStyleBackColor = False
        Me.SwCheckBox22.ZCheckedColor = 0
        Me.SwCheckBox22.ZColumnName = "Tenthospin_9"
        Me.SwCheckBox22.ZControlId = 0
        Me.SwCheckBox22.ZDatabaseValue = Nothing
        Me.SwCheckBox22.ZIsKey = False
        Me.SwCheckBox22.ZSaveValue = Nothing
        Me.SwCheckBox22.ZTableName = Nothing
        '
        'SwCheckBox23
        '
        Me.SwCheckBox23.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox23.Location = New System.Drawing.Point(256, 136)
        Me.SwCheckBox23.Name = "SwCheckBox23"
        Me.SwCheckBox23.Size = New System.Drawing.Size(48, 24)
        Me.SwCheckBox23.TabIndex = 12
        Me.SwCheckBox23.Text = "T8"
        Me.SwCheckBox23.UseVisualStyleBackColor = False
        Me.SwCheckBox23.ZCheckedColor = 0
        Me.SwCheckBox23.ZColumnName = "Tenthospin_8"
        Me.SwCheckBox23.ZControlId = 0
        Me.SwCheckBox23.ZDatabaseValue = Nothing
        Me.SwCheckBox23.ZIsKey = False
        Me.SwCheckBox23.ZSaveValue = Nothing
        Me.SwCheckBox23.ZTableName = Nothing
        '
        'SwCheckBox24
        '
        Me.SwCheckBox24.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox24.Location = New System.Drawing.Point(200, 136)
        Me.SwCheckBox24.Name = "SwCheckBox24"
        Me.SwCheckBox24.Size = New System.Drawing.Size(48, 24)
        Me.SwCheckBox24.TabIndex = 11
        Me.SwCheckBox24.Text = "T7"
        Me.SwCheckBox24.UseVisualStyleBackColor = False
        Me.SwCheckBox24.ZCheckedColor = 0
        Me.SwCheckBox24.ZColumnName = "Tenthospin_7"
        Me.SwCheckBox24.ZControlId = 0
        Me.SwCheckBox24.ZDatabaseValue = Nothing
        Me.SwCheckBox24.ZIsKey = False
        Me.SwCheckBox24.ZSaveValue = Nothing
        Me.SwCheckBox24.ZTableName = Nothing
        '
        'SwCheckBox25
        '
        Me.SwCheckBox25.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox25.Location = New System.Drawing.Point(424, 136)
        Me.SwCheckBox25.Name = "SwCheckBox25"
        Me.SwCheckBox25.Size = New System.Drawing.Size(56, 24)
        Me.SwCheckBox25.TabIndex = 15
        Me.SwCheckBox25.Text = "T11"
        Me.SwCheckBox25.UseVisualStyleBackColor = False
        Me.SwCheckBox25.ZCheckedColor = 0
        Me.SwCheckBox25.ZColumnName = "Tenthospin_11"
        Me.SwCheckBox25.ZControlId = 0
        Me.SwCheckBox25.ZDatabaseValue = Nothing
        Me.SwCheckBox25.ZIsKey = False
        Me.SwCheckBox25.ZSaveValue = Nothing
        Me.SwCheckBox25.ZTableName = Nothing
        '
        'SwCheckBox8
        '
        Me.SwCheckBox8.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox8.Location = New System.Drawing.Point(368, 112)
        Me.SwCheckBox8.Name = "SwCheckBox8"
        Me.SwCheckBox8.Size = New System.Drawing.Size(48, 24)
        Me.SwCheckBox8.TabIndex = 8
        Me.SwCheckBox8.Text = "T4"
        Me.SwCheckBox8.UseVisualStyleBackColor = False
        Me.SwCheckBox8.ZCheckedColor = 0
        Me.SwCheckBox8.ZColumnName = "Tenthospin_4"
        Me.SwCheckBox8.ZControlId = 0
        Me.SwCheckBox8.ZDatabaseValue = Nothing
        Me.SwCheckBox8.ZIsKey = False
        Me.SwCheckBox8.ZSaveValue = Nothing
        Me.SwCheckBox8.ZTableName = Nothing
        '
        'SwCheckBox9
        '
        Me.SwCheckBox9.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox9.Location = New System.Drawing.Point(480, 112)
        Me.SwCheckBox9.Name = "SwCheckBox9"
        Me.SwCheckBox9.Size = New System.Drawing.Size(48, 24)
        Me.SwCheckBox9.TabIndex = 10
        Me.SwCheckBox9.Text = "T6"
        Me.SwCheckBox9.UseVisualStyleBackColor = False
        Me.SwCheckBox9.ZCheckedColor = 0
        Me.SwCheckBox9.ZColumnName = "Tenthospin_6"
        Me.SwCheckBox9.ZControlId = 0
        Me.SwCheckBox9.ZDatabaseValue = Nothing
        Me.SwCheckBox9.ZIsKey = False
        Me.SwCheckBox9.ZSaveValue = Nothing
        Me.SwCheckBox9.ZTableName = Nothing
        '
        'SwCheckBox17
        '
        Me.SwCheckBox17.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox17.Location = New System.Drawing.Point(312, 112)
        Me.SwCheckBox17.Name = "SwCheckBox17"
        Me.SwCheckBox17.Size = New System.Drawing.Size(48, 24)
        Me.SwCheckBox17.TabIndex = 7
        Me.SwCheckBox17.Text = "T3"
        Me.SwCheckBox17.UseVisualStyleBackColor = False
        Me.SwCheckBox17.ZCheckedColor = 0
        Me.SwCheckBox17.ZColumnName = "Tenthospin_3"
        Me.SwCheckBox17.ZControlId = 0
        Me.SwCheckBox17.ZDatabaseValue = Nothing
        Me.SwCheckBox17.ZIsKey = False
        Me.SwCheckBox17.ZSaveValue = Nothing
        Me.SwCheckBox17.ZTableName = Nothing
        '
        'SwCheckBox18
        '
        Me.SwCheckBox18.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox18.Location = New System.Drawing.Point(256, 112)
        Me.SwCheckBox18.Name = "SwCheckBox18"
        Me.SwCheckBox18.Size = New System.Drawing.Size(48, 24)
        Me.SwCheckBox18.TabIndex = 6
        Me.SwCheckBox18.Text = "T2"
        Me.SwCheckBox18.UseVisualStyleBackColor = False
        Me.SwCheckBox18.ZCheckedColor = 0
        Me.SwCheckBox18.ZColumnName = "Tenthospin_2"
        Me.SwCheckBox18.ZControlId = 0
        Me.SwCheckBox18.ZDatabaseValue = Nothing
        Me.SwCheckBox18.ZIsKey = False
        Me.SwCheckBox18.ZSaveValue = Nothing
        Me.SwCheckBox18.ZTableName = Nothing
        '
        'SwCheckBox19
        '
        Me.SwCheckBox19.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox19.Location = New System.Drawing.Point(200, 112)
        Me.SwCheckBox19.Name = "SwCheckBox19"
        Me.SwCheckBox19.Size = New System.Drawing.Size(48, 24)
        Me.SwCheckBox19.TabIndex = 5
        Me.SwCheckBox19.Text = "T1"
        Me.SwCheckBox19.UseVisualStyleBackColor = False
        Me.SwCheckBox19.ZCheckedColor = 0
        Me.SwCheckBox19.ZColumnName = "Tenthospin_1"
        Me.SwCheckBox19.ZControlId = 0
        Me.SwCheckBox19.ZDatabaseValue = Nothing
        Me.SwCheckBox19.ZIsKey = False
        Me.SwCheckBox19.ZSaveValue = Nothing
        Me.SwCheckBox19.ZTableName = Nothing
        '
        'SwCheckBox20
        '
        Me.SwCheckBox20.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox20.Location = New System.Drawing.Point(424, 112)
        Me.SwCheckBox20.Name = "SwCheckBox20"
        Me.SwCheckBox20.Size = New System.Drawing.Size(48, 24)
        Me.SwCheckBox20.TabIndex = 9
        Me.SwCheckBox20.Text = "T5"
        Me.SwCheckBox20.UseVisualStyleBackColor = False
        Me.SwCheckBox20.ZCheckedColor = 0
        Me.SwCheckBox20.ZColumnName = "Tenthospin_5"
        Me.SwCheckBox20.ZControlId = 0
        Me.SwCheckBox20.ZDatabaseValue = Nothing
        Me.SwCheckBox20.ZIsKey = False
        Me.SwCheckBox20.ZSaveValue = Nothing
        Me.SwCheckBox20.ZTableName = Nothing
        '
        'SwPanel38
        '
        Me.SwPanel38.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel38.Controls.Add(Me.SwRadioButton279)
        Me.SwPanel38.Controls.Add(Me.SwRadioButton145)
        Me.SwPanel38.Controls.Add(Me.SwRadioButton146)
        Me.SwPanel38.Controls.Add(Me.SwRadioButton147)
        Me.SwPanel38.Location = New System.Drawing.Point(104, 448)
        Me.SwPanel38.Name = "SwPanel38"
        Me.SwPanel38.Size = New System.Drawing.Size(376, 24)
        Me.SwPanel38.TabIndex = 207
        Me.SwPanel38.ZColumnName = ""
        Me.SwPanel38.ZPanelType = 1
        '
        'SwRadioButton279
        '
        Me.SwRadioButton279.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton279.Location = New System.Drawing.Point(296, 0)
        Me.SwRadioButton279.Name = "SwRadioButton279"
        Me.SwRadioButton279.Size = New System.Drawing.Size(88, 24)
        Me.SwRadioButton279.TabIndex = 3
        Me.SwRadioButton279.Text = "Resolved"
        Me.SwRadioButton279.UseVisualStyleBackColor = False
        Me.SwRadioButton279.ZCheckedColor = 0
        Me.SwRadioButton279.ZColumnName = "swellthor_status"
        Me.SwRadioButton279.ZControlId = 0
        Me.SwRadioButton279.ZDatabaseValue = ""
        Me.SwRadioButton279.ZFamily = 0
        Me.SwRadioButton279.ZIsKey = False
        Me.SwRadioButton279.ZSaveValue = Nothing
        Me.SwRadioButton279.ZTableName = Nothing
        '
        'SwRadioButton145
        '
        Me.SwRadioButton145.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton145.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton145.Name = "SwRadioButton145"
        Me.SwRadioButton145.Size = New System.Drawing.Size(96, 24)
        Me.SwRadioButton145.TabIndex = 0
        Me.SwRadioButton145.Text = "Increased"
        Me.SwRadioButton145.UseVisualStyleBackColor = False
        Me.SwRadioButton145.ZCheckedColor = 0
        Me.SwRadioButton145.ZColumnName = "swellthor_status"
        Me.SwRadioButton145.ZControlId = 0
        Me.SwRadioButton145.ZDatabaseValue = ""
        Me.SwRadioButton145.ZFamily = 1
        Me.SwRadioButton145.ZIsKey = False
        Me.SwRadioButton145.ZSaveValue = Nothing
        Me.SwRadioButton145.ZTableName = Nothing
        '
        'SwRadioButton146
        '
        Me.SwRadioButton146.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton146.Location = New System.Drawing.Point(208, 0)
        Me.SwRadioButton146.Name = "SwRadioButton146"
        Me.SwRadioButton146.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton146.TabIndex = 2
        Me.SwRadioButton146.Text = "Same"
        Me.SwRadioButton146.UseVisualStyleBackColor = False
        Me.SwRadioButton146.ZCheckedColor = 0
        Me.SwRadioButton146.ZColumnName = "swellthor_status"
        Me.SwRadioButton146.ZControlId = 0
        Me.SwRadioButton146.ZDatabaseValue = ""
        Me.SwRadioButton146.ZFamily = 0
        Me.SwRadioButton146.ZIsKey = False
        Me.SwRadioButton146.ZSaveValue = Nothing
        Me.SwRadioButton146.ZTableName = Nothing
        '
        'SwRadioButton147
        '
        Me.SwRadioButton147.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton147.Location = New System.Drawing.Point(96, 0)
        Me.SwRadioButton147.Name = "SwRadioButton147"
        Me.SwRadioButton147.Size = New System.Drawing.Size(112, 24)
        Me.SwRadioButton147.TabIndex = 1
        Me.SwRadioButton147.Text = "Decreased"
        Me.SwRadioButton147.UseVisualStyleBackColor = False
    End Sub

End Class
