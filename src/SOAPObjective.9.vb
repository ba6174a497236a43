Partial Public Class SOAPObjective
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart10()
        'swCheckBox29
        '
        Me.SwCheckBox29.Name = "SwCheckBox29"
        Me.SwCheckBox29.Size = New System.Drawing.Size(88, 24)
        Me.SwCheckBox29.TabIndex = 293
        Me.SwCheckBox29.Text = "Painful?"
        Me.SwCheckBox29.UseVisualStyleBackColor = False
        Me.SwCheckBox29.ZCheckedColor = 0
        Me.SwCheckBox29.ZColumnName = "rompelpain"
        Me.SwCheckBox29.ZControlId = 0
        Me.SwCheckBox29.ZDatabaseValue = Nothing
        Me.SwCheckBox29.ZIsKey = False
        Me.SwCheckBox29.ZSaveValue = Nothing
        Me.SwCheckBox29.ZTableName = Nothing
        '
        'swPanel73
        '
        Me.SwPanel73.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel73.Controls.Add(Me.SwRadioButton250)
        Me.SwPanel73.Controls.Add(Me.SwRadioButton251)
        Me.SwPanel73.Controls.Add(Me.SwRadioButton252)
        Me.SwPanel73.Location = New System.Drawing.Point(104, 272)
        Me.SwPanel73.Name = "SwPanel73"
        Me.SwPanel73.Size = New System.Drawing.Size(272, 24)
        Me.SwPanel73.TabIndex = 292
        Me.SwPanel73.ZColumnName = ""
        Me.SwPanel73.ZPanelType = 1
        '
        'swRadioButton250
        '
        Me.SwRadioButton250.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton250.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton250.Name = "SwRadioButton250"
        Me.SwRadioButton250.Size = New System.Drawing.Size(96, 24)
        Me.SwRadioButton250.TabIndex = 12
        Me.SwRadioButton250.Text = "Increased"
        Me.SwRadioButton250.UseVisualStyleBackColor = False
        Me.SwRadioButton250.ZCheckedColor = 0
        Me.SwRadioButton250.ZColumnName = "rompel_status"
        Me.SwRadioButton250.ZControlId = 0
        Me.SwRadioButton250.ZDatabaseValue = Nothing
        Me.SwRadioButton250.ZFamily = 1
        Me.SwRadioButton250.ZIsKey = False
        Me.SwRadioButton250.ZSaveValue = Nothing
        Me.SwRadioButton250.ZTableName = Nothing
        '
        'swRadioButton251
        '
        Me.SwRadioButton251.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton251.Location = New System.Drawing.Point(208, 0)
        Me.SwRadioButton251.Name = "SwRadioButton251"
        Me.SwRadioButton251.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton251.TabIndex = 14
        Me.SwRadioButton251.Text = "Same"
        Me.SwRadioButton251.UseVisualStyleBackColor = False
        Me.SwRadioButton251.ZCheckedColor = 0
        Me.SwRadioButton251.ZColumnName = "rompel_status"
        Me.SwRadioButton251.ZControlId = 0
        Me.SwRadioButton251.ZDatabaseValue = Nothing
        Me.SwRadioButton251.ZFamily = 0
        Me.SwRadioButton251.ZIsKey = False
        Me.SwRadioButton251.ZSaveValue = Nothing
        Me.SwRadioButton251.ZTableName = Nothing
        '
        'swRadioButton252
        '
        Me.SwRadioButton252.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton252.Location = New System.Drawing.Point(96, 0)
        Me.SwRadioButton252.Name = "SwRadioButton252"
        Me.SwRadioButton252.Size = New System.Drawing.Size(112, 24)
        Me.SwRadioButton252.TabIndex = 13
        Me.SwRadioButton252.Text = "Decreased"
        Me.SwRadioButton252.UseVisualStyleBackColor = False
        Me.SwRadioButton252.ZCheckedColor = 0
        Me.SwRadioButton252.ZColumnName = "rompel_status"
        Me.SwRadioButton252.ZControlId = 0
        Me.SwRadioButton252.ZDatabaseValue = Nothing
        Me.SwRadioButton252.ZFamily = 0
        Me.SwRadioButton252.ZIsKey = False
        Me.SwRadioButton252.ZSaveValue = Nothing
        Me.SwRadioButton252.ZTableName = Nothing
        '
        'swLabel115
        '
        Me.SwLabel115.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel115.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel115.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel115.Location = New System.Drawing.Point(8, 272)
        Me.SwLabel115.Name = "SwLabel115"
        Me.SwLabel115.Size = New System.Drawing.Size(80, 24)
        Me.SwLabel115.TabIndex = 291
        Me.SwLabel115.Text = "ROM:"
        Me.SwLabel115.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel115.ZControlId = 0
        '
        'swPanel58
        '
        Me.SwPanel58.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel58.Controls.Add(Me.SwRadioButton205)
        Me.SwPanel58.Controls.Add(Me.SwRadioButton206)
        Me.SwPanel58.Controls.Add(Me.SwRadioButton207)
        Me.SwPanel58.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwPanel58.Location = New System.Drawing.Point(200, 240)
        Me.SwPanel58.Name = "SwPanel58"
        Me.SwPanel58.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel58.TabIndex = 290
        Me.SwPanel58.ZColumnName = ""
        Me.SwPanel58.ZPanelType = 1
        '
        'swRadioButton205
        '
        Me.SwRadioButton205.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton205.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton205.Name = "SwRadioButton205"
        Me.SwRadioButton205.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton205.TabIndex = 12
        Me.SwRadioButton205.Text = "Left"
        Me.SwRadioButton205.UseVisualStyleBackColor = False
        Me.SwRadioButton205.ZCheckedColor = 0
        Me.SwRadioButton205.ZColumnName = "mftpelill"
        Me.SwRadioButton205.ZControlId = 0
        Me.SwRadioButton205.ZDatabaseValue = Nothing
        Me.SwRadioButton205.ZFamily = 1
        Me.SwRadioButton205.ZIsKey = False
        Me.SwRadioButton205.ZSaveValue = Nothing
        Me.SwRadioButton205.ZTableName = Nothing
        '
        'swRadioButton206
        '
        Me.SwRadioButton206.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton206.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton206.Name = "SwRadioButton206"
        Me.SwRadioButton206.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton206.TabIndex = 14
        Me.SwRadioButton206.Text = "Both"
        Me.SwRadioButton206.UseVisualStyleBackColor = False
        Me.SwRadioButton206.ZCheckedColor = 0
        Me.SwRadioButton206.ZColumnName = "mftpelill"
        Me.SwRadioButton206.ZControlId = 0
        Me.SwRadioButton206.ZDatabaseValue = Nothing
        Me.SwRadioButton206.ZFamily = 0
        Me.SwRadioButton206.ZIsKey = False
        Me.SwRadioButton206.ZSaveValue = Nothing
        Me.SwRadioButton206.ZTableName = Nothing
        '
        'swRadioButton207
        '
        Me.SwRadioButton207.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton207.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton207.Name = "SwRadioButton207"
        Me.SwRadioButton207.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton207.TabIndex = 13
        Me.SwRadioButton207.Text = "Right"
        Me.SwRadioButton207.UseVisualStyleBackColor = False
        Me.SwRadioButton207.ZCheckedColor = 0
        Me.SwRadioButton207.ZColumnName = "mftpelill"
        Me.SwRadioButton207.ZControlId = 0
        Me.SwRadioButton207.ZDatabaseValue = Nothing
        Me.SwRadioButton207.ZFamily = 0
        Me.SwRadioButton207.ZIsKey = False
        Me.SwRadioButton207.ZSaveValue = Nothing
        Me.SwRadioButton207.ZTableName = Nothing
        '
        'swPanel59
        '
        Me.SwPanel59.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel59.Controls.Add(Me.SwRadioButton208)
        Me.SwPanel59.Controls.Add(Me.SwRadioButton209)
        Me.SwPanel59.Controls.Add(Me.SwRadioButton210)
        Me.SwPanel59.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwPanel59.Location = New System.Drawing.Point(200, 208)
        Me.SwPanel59.Name = "SwPanel59"
        Me.SwPanel59.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel59.TabIndex = 289
        Me.SwPanel59.ZColumnName = ""
        Me.SwPanel59.ZPanelType = 1
        '
        'swRadioButton208
        '
        Me.SwRadioButton208.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton208.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton208.Name = "SwRadioButton208"
        Me.SwRadioButton208.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton208.TabIndex = 12
        Me.SwRadioButton208.Text = "Left"
        Me.SwRadioButton208.UseVisualStyleBackColor = False
        Me.SwRadioButton208.ZCheckedColor = 0
        Me.SwRadioButton208.ZColumnName = "mftpelglu"
        Me.SwRadioButton208.ZControlId = 0
        Me.SwRadioButton208.ZDatabaseValue = Nothing
        Me.SwRadioButton208.ZFamily = 1
        Me.SwRadioButton208.ZIsKey = False
        Me.SwRadioButton208.ZSaveValue = Nothing
        Me.SwRadioButton208.ZTableName = Nothing
        '
        'swRadioButton209
        '
        Me.SwRadioButton209.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton209.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton209.Name = "SwRadioButton209"
        Me.SwRadioButton209.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton209.TabIndex = 14
        Me.SwRadioButton209.Text = "Both"
        Me.SwRadioButton209.UseVisualStyleBackColor = False
        Me.SwRadioButton209.ZCheckedColor = 0
        Me.SwRadioButton209.ZColumnName = "mftpelglu"
        Me.SwRadioButton209.ZControlId = 0
        Me.SwRadioButton209.ZDatabaseValue = Nothing
        Me.SwRadioButton209.ZFamily = 0
        Me.SwRadioButton209.ZIsKey = False
        Me.SwRadioButton209.ZSaveValue = Nothing
        Me.SwRadioButton209.ZTableName = Nothing
        '
        'swRadioButton210
        '
        Me.SwRadioButton210.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton210.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton210.Name = "SwRadioButton210"
        Me.SwRadioButton210.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton210.TabIndex = 13
        Me.SwRadioButton210.Text = "Right"
        Me.SwRadioButton210.UseVisualStyleBackColor = False
        Me.SwRadioButton210.ZCheckedColor = 0
        Me.SwRadioButton210.ZColumnName = "mftpelglu"
        Me.SwRadioButton210.ZControlId = 0
        Me.SwRadioButton210.ZDatabaseValue = Nothing
        Me.SwRadioButton210.ZFamily = 0
        Me.SwRadioButton210.ZIsKey = False
        Me.SwRadioButton210.ZSaveValue = Nothing
        Me.SwRadioButton210.ZTableName = Nothing
        '
        'swLabel94
        '
        Me.SwLabel94.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel94.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel94.Location = New System.Drawing.Point(32, 240)
        Me.SwLabel94.Name = "SwLabel94"
        Me.SwLabel94.Size = New System.Drawing.Size(128, 23)
        Me.SwLabel94.TabIndex = 287
        Me.SwLabel94.Text = "Illiopsoas:"
        Me.SwLabel94.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel94.ZControlId = 0
        '
        'swLabel96
        '
        Me.SwLabel96.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel96.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel96.Location = New System.Drawing.Point(32, 208)
        Me.SwLabel96.Name = "SwLabel96"
        Me.SwLabel96.Size = New System.Drawing.Size(128, 23)
        Me.SwLabel96.TabIndex = 286
        Me.SwLabel96.Text = "Gluteus:"
        Me.SwLabel96.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel96.ZControlId = 0
        '
        'swPanel67
        '
        Me.SwPanel67.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel67.Controls.Add(Me.SwRadioButton232)
        Me.SwPanel67.Controls.Add(Me.SwRadioButton233)
        Me.SwPanel67.Controls.Add(Me.SwRadioButton234)
        Me.SwPanel67.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwPanel67.Location = New System.Drawing.Point(200, 64)
        Me.SwPanel67.Name = "SwPanel67"
        Me.SwPanel67.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel67.TabIndex = 283
        Me.SwPanel67.ZColumnName = ""
        Me.SwPanel67.ZPanelType = 1
        '
        'swRadioButton232
        '
        Me.SwRadioButton232.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton232.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton232.Name = "SwRadioButton232"
        Me.SwRadioButton232.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton232.TabIndex = 12
        Me.SwRadioButton232.Text = "Left"
        Me.SwRadioButton232.UseVisualStyleBackColor = False
        Me.SwRadioButton232.ZCheckedColor = 0
        Me.SwRadioButton232.ZColumnName = "tenpelill"
        Me.SwRadioButton232.ZControlId = 0
        Me.SwRadioButton232.ZDatabaseValue = Nothing
        Me.SwRadioButton232.ZFamily = 1
        Me.SwRadioButton232.ZIsKey = False
        Me.SwRadioButton232.ZSaveValue = Nothing
        Me.SwRadioButton232.ZTableName = Nothing
        '
        'swRadioButton233
        '
        Me.SwRadioButton233.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton233.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton233.Name = "SwRadioButton233"
        Me.SwRadioButton233.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton233.TabIndex = 14
        Me.SwRadioButton233.Text = "Both"
        Me.SwRadioButton233.UseVisualStyleBackColor = False
        Me.SwRadioButton233.ZCheckedColor = 0
        Me.SwRadioButton233.ZColumnName = "tenpelill"
        Me.SwRadioButton233.ZControlId = 0
        Me.SwRadioButton233.ZDatabaseValue = Nothing
        Me.SwRadioButton233.ZFamily = 0
        Me.SwRadioButton233.ZIsKey = False
        Me.SwRadioButton233.ZSaveValue = Nothing
        Me.SwRadioButton233.ZTableName = Nothing
        '
        'swRadioButton234
        '
        Me.SwRadioButton234.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton234.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton234.Name = "SwRadioButton234"
        Me.SwRadioButton234.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton234.TabIndex = 13
        Me.SwRadioButton234.Text = "Right"
        Me.SwRadioButton234.UseVisualStyleBackColor = False
        Me.SwRadioButton234.ZCheckedColor = 0
        Me.SwRadioButton234.ZColumnName = "tenpelill"
        Me.SwRadioButton234.ZControlId = 0
        Me.SwRadioButton234.ZDatabaseValue = Nothing
        Me.SwRadioButton234.ZFamily = 0
        Me.SwRadioButton234.ZIsKey = False
        Me.SwRadioButton234.ZSaveValue = Nothing
        Me.SwRadioButton234.ZTableName = Nothing
        '
        'swLabel106
        '
        Me.SwLabel106.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel106.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel106.Location = New System.Drawing.Point(32, 64)
        Me.SwLabel106.Name = "SwLabel106"
        Me.SwLabel106.Size = New System.Drawing.Size(88, 23)
        Me.SwLabel106.TabIndex = 282
        Me.SwLabel106.Text = "Illiopsoas:"
        Me.SwLabel106.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel106.ZControlId = 0
        '
        'swPanel68
        '
        Me.SwPanel68.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel68.Controls.Add(Me.SwRadioButton282)
        Me.SwPanel68.Controls.Add(Me.SwRadioButton235)
        Me.SwPanel68.Controls.Add(Me.SwRadioButton236)
        Me.SwPanel68.Controls.Add(Me.SwRadioButton237)
        Me.SwPanel68.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwPanel68.Location = New System.Drawing.Point(104, 312)
        Me.SwPanel68.Name = "SwPanel68"
        Me.SwPanel68.Size = New System.Drawing.Size(384, 32)
        Me.SwPanel68.TabIndex = 280
        Me.SwPanel68.ZColumnName = ""
        Me.SwPanel68.ZPanelType = 1
        '
        'swRadioButton282
        '
        Me.SwRadioButton282.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton282.Location = New System.Drawing.Point(296, 0)
        Me.SwRadioButton282.Name = "SwRadioButton282"
        Me.SwRadioButton282.Size = New System.Drawing.Size(88, 24)
        Me.SwRadioButton282.TabIndex = 15
        Me.SwRadioButton282.Text = "Resolved"
        Me.SwRadioButton282.UseVisualStyleBackColor = False
        Me.SwRadioButton282.ZCheckedColor = 0
        Me.SwRadioButton282.ZColumnName = "swellpel_status"
        Me.SwRadioButton282.ZControlId = 0
        Me.SwRadioButton282.ZDatabaseValue = Nothing
        Me.SwRadioButton282.ZFamily = 0
        Me.SwRadioButton282.ZIsKey = False
        Me.SwRadioButton282.ZSaveValue = Nothing
        Me.SwRadioButton282.ZTableName = Nothing
        '
        'swRadioButton235
        '
        Me.SwRadioButton235.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton235.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton235.Name = "SwRadioButton235"
        Me.SwRadioButton235.Size = New System.Drawing.Size(96, 24)
        Me.SwRadioButton235.TabIndex = 12
        Me.SwRadioButton235.Text = "Increased"
        Me.SwRadioButton235.UseVisualStyleBackColor = False
        Me.SwRadioButton235.ZCheckedColor = 0
        Me.SwRadioButton235.ZColumnName = "swellpel_status"
        Me.SwRadioButton235.ZControlId = 0
        Me.SwRadioButton235.ZDatabaseValue = Nothing
        Me.SwRadioButton235.ZFamily = 1
        Me.SwRadioButton235.ZIsKey = False
        Me.SwRadioButton235.ZSaveValue = Nothing
        Me.SwRadioButton235.ZTableName = Nothing
        '
        'swRadioButton236
        '
        Me.SwRadioButton236.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton236.Location = New System.Drawing.Point(208, 0)
        Me.SwRadioButton236.Name = "SwRadioButton236"
        Me.SwRadioButton236.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton236.TabIndex = 14
        Me.SwRadioButton236.Text = "Same"
        Me.SwRadioButton236.UseVisualStyleBackColor = False
        Me.SwRadioButton236.ZCheckedColor = 0
        Me.SwRadioButton236.ZColumnName = "swellpel_status"
        Me.SwRadioButton236.ZControlId = 0
        Me.SwRadioButton236.ZDatabaseValue = Nothing
        Me.SwRadioButton236.ZFamily = 0
        Me.SwRadioButton236.ZIsKey = False
        Me.SwRadioButton236.ZSaveValue = Nothing
        Me.SwRadioButton236.ZTableName = Nothing
        '
        'swRadioButton237
        '
        Me.SwRadioButton237.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton237.Location = New System.Drawing.Point(96, 0)
        Me.SwRadioButton237.Name = "SwRadioButton237"
        Me.SwRadioButton237.Size = New System.Drawing.Size(112, 24)
        Me.SwRadioButton237.TabIndex = 13
        Me.SwRadioButton237.Text = "Decreased"
        Me.SwRadioButton237.UseVisualStyleBackColor = False
        Me.SwRadioButton237.ZCheckedColor = 0
        Me.SwRadioButton237.ZColumnName = "swellpel_status"
        Me.SwRadioButton237.ZControlId = 0
        Me.SwRadioButton237.ZDatabaseValue = Nothing
        Me.SwRadioButton237.ZFamily = 0
        Me.SwRadioButton237.ZIsKey = False
        Me.SwRadioButton237.ZSaveValue = Nothing
        Me.SwRadioButton237.ZTableName = Nothing
        '
        'swLabel107
        '
        Me.SwLabel107.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel107.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel107.Location = New System.Drawing.Point(32, 336)
        Me.SwLabel107.Name = "SwLabel107"
        Me.SwLabel107.Size = New System.Drawing.Size(56, 23)
        Me.SwLabel107.TabIndex = 279
        Me.SwLabel107.Text = "Notes:"
        Me.SwLabel107.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel107.ZControlId = 0
        '
        'swLabel108
        '
        Me.SwLabel108.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel108.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel108.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel108.Location = New System.Drawing.Point(8, 304)
        Me.SwLabel108.Name = "SwLabel108"
        Me.SwLabel108.Size = New System.Drawing.Size(80, 32)
        Me.SwLabel108.TabIndex = 278
        Me.SwLabel108.Text = "Swelling:"
        Me.SwLabel108.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel108.ZControlId = 0
        '
        'swPanel70
        '
        Me.SwPanel70.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel70.Controls.Add(Me.SwRadioButton241)
        Me.SwPanel70.Controls.Add(Me.SwRadioButton242)
        Me.SwPanel70.Controls.Add(Me.SwRadioButton243)
        Me.SwPanel70.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwPanel70.Location = New System.Drawing.Point(200, 152)
        Me.SwPanel70.Name = "SwPanel70"
        Me.SwPanel70.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel70.TabIndex = 276
        Me.SwPanel70.ZColumnName = ""
        Me.SwPanel70.ZPanelType = 1
        '
        'swRadioButton241
        '
        Me.SwRadioButton241.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton241.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton241.Name = "SwRadioButton241"
        Me.SwRadioButton241.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton241.TabIndex = 12
        Me.SwRadioButton241.Text = "Left"
        Me.SwRadioButton241.UseVisualStyleBackColor = False
        Me.SwRadioButton241.ZCheckedColor = 0
        Me.SwRadioButton241.ZColumnName = "imtpelill"
        Me.SwRadioButton241.ZControlId = 0
        Me.SwRadioButton241.ZDatabaseValue = Nothing
        Me.SwRadioButton241.ZFamily = 1
        Me.SwRadioButton241.ZIsKey = False
        Me.SwRadioButton241.ZSaveValue = Nothing
        Me.SwRadioButton241.ZTableName = Nothing
        '
        'swRadioButton242
        '
        Me.SwRadioButton242.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton242.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton242.Name = "SwRadioButton242"
        Me.SwRadioButton242.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton242.TabIndex = 14
        Me.SwRadioButton242.Text = "Both"
        Me.SwRadioButton242.UseVisualStyleBackColor = False
        Me.SwRadioButton242.ZCheckedColor = 0
        Me.SwRadioButton242.ZColumnName = "imtpelill"
        Me.SwRadioButton242.ZControlId = 0
        Me.SwRadioButton242.ZDatabaseValue = Nothing
        Me.SwRadioButton242.ZFamily = 0
        Me.SwRadioButton242.ZIsKey = False
        Me.SwRadioButton242.ZSaveValue = Nothing
        Me.SwRadioButton242.ZTableName = Nothing
        '
        'swRadioButton243
        '
        Me.SwRadioButton243.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton243.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton243.Name = "SwRadioButton243"
        Me.SwRadioButton243.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton243.TabIndex = 13
        Me.SwRadioButton243.Text = "Right"
        Me.SwRadioButton243.UseVisualStyleBackColor = False
        Me.SwRadioButton243.ZCheckedColor = 0
        Me.SwRadioButton243.ZColumnName = "imtpelill"
        Me.SwRadioButton243.ZControlId = 0
        Me.SwRadioButton243.ZDatabaseValue = Nothing
        Me.SwRadioButton243.ZFamily = 0
        Me.SwRadioButton243.ZIsKey = False
        Me.SwRadioButton243.ZSaveValue = Nothing
        Me.SwRadioButton243.ZTableName = Nothing
        '
        'swPanel71
        '
        Me.SwPanel71.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel71.Controls.Add(Me.SwRadioButton244)
        Me.SwPanel71.Controls.Add(Me.SwRadioButton245)
        Me.SwPanel71.Controls.Add(Me.SwRadioButton246)
        Me.SwPanel71.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwPanel71.Location = New System.Drawing.Point(200, 120)
        Me.SwPanel71.Name = "SwPanel71"
        Me.SwPanel71.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel71.TabIndex = 275
        Me.SwPanel71.ZColumnName = ""
        Me.SwPanel71.ZPanelType = 1
        '
        'swRadioButton244
        '
        Me.SwRadioButton244.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton244.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton244.Name = "SwRadioButton244"
        Me.SwRadioButton244.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton244.TabIndex = 12
        Me.SwRadioButton244.Text = "Left"
        Me.SwRadioButton244.UseVisualStyleBackColor = False
        Me.SwRadioButton244.ZCheckedColor = 0
        Me.SwRadioButton244.ZColumnName = "imtpelglu"
        Me.SwRadioButton244.ZControlId = 0
        Me.SwRadioButton244.ZDatabaseValue = Nothing
        Me.SwRadioButton244.ZFamily = 1
        Me.SwRadioButton244.ZIsKey = False
        Me.SwRadioButton244.ZSaveValue = Nothing
        Me.SwRadioButton244.ZTableName = Nothing
        '
        'swRadioButton245
        '
        Me.SwRadioButton245.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton245.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton245.Name = "SwRadioButton245"
        Me.SwRadioButton245.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton245.TabIndex = 14
        Me.SwRadioButton245.Text = "Both"
        Me.SwRadioButton245.UseVisualStyleBackColor = False
        Me.SwRadioButton245.ZCheckedColor = 0
        Me.SwRadioButton245.ZColumnName = "imtpelglu"
        Me.SwRadioButton245.ZControlId = 0
        Me.SwRadioButton245.ZDatabaseValue = Nothing
        Me.SwRadioButton245.ZFamily = 0
        Me.SwRadioButton245.ZIsKey = False
        Me.SwRadioButton245.ZSaveValue = Nothing
        Me.SwRadioButton245.ZTableName = Nothing
        '
        'swRadioButton246
        '
        Me.SwRadioButton246.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton246.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton246.Name = "SwRadioButton246"
        Me.SwRadioButton246.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton246.TabIndex = 13
        Me.SwRadioButton246.Text = "Right"
        Me.SwRadioButton246.UseVisualStyleBackColor = False
        Me.SwRadioButton246.ZCheckedColor = 0
        Me.SwRadioButton246.ZColumnName = "imtpelglu"
        Me.SwRadioButton246.ZControlId = 0
        Me.SwRadioButton246.ZDatabaseValue = Nothing
        Me.SwRadioButton246.ZFamily = 0
        Me.SwRadioButton246.ZIsKey = False
        Me.SwRadioButton246.ZSaveValue = Nothing
        Me.SwRadioButton246.ZTableName = Nothing
        '
        'swPanel72
        '
        Me.SwPanel72.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel72.Controls.Add(Me.SwRadioButton247)
        Me.SwPanel72.Controls.Add(Me.SwRadioButton248)
        Me.SwPanel72.Controls.Add(Me.SwRadioButton249)
        Me.SwPanel72.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwPanel72.Location = New System.Drawing.Point(200, 32)
        Me.SwPanel72.Name = "SwPanel72"
        Me.SwPanel72.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel72.TabIndex = 274
        Me.SwPanel72.ZColumnName = ""
        Me.SwPanel72.ZPanelType = 1
        '
        'swRadioButton247
        '
        Me.SwRadioButton247.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton247.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton247.Name = "SwRadioButton247"
        Me.SwRadioButton247.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton247.TabIndex = 12
        Me.SwRadioButton247.Text = "Left"
        Me.SwRadioButton247.UseVisualStyleBackColor = False
        Me.SwRadioButton247.ZCheckedColor = 0
        Me.SwRadioButton247.ZColumnName = "tenpelsac"
        Me.SwRadioButton247.ZControlId = 0
        Me.SwRadioButton247.ZDatabaseValue = Nothing
        Me.SwRadioButton247.ZFamily = 1
        Me.SwRadioButton247.ZIsKey = False
        Me.SwRadioButton247.ZSaveValue = Nothing
        Me.SwRadioButton247.ZTableName = Nothing
        '
        'swRadioButton248
        '
        Me.SwRadioButton248.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton248.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton248.Name = "SwRadioButton248"
        Me.SwRadioButton248.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton248.TabIndex = 14
        Me.SwRadioButton248.Text = "Both"
        Me.SwRadioButton248.UseVisualStyleBackColor = False
        Me.SwRadioButton248.ZCheckedColor = 0
        Me.SwRadioButton248.ZColumnName = "tenpelsac"
        Me.SwRadioButton248.ZControlId = 0
        Me.SwRadioButton248.ZDatabaseValue = Nothing
        Me.SwRadioButton248.ZFamily = 0
        Me.SwRadioButton248.ZIsKey = False
        Me.SwRadioButton248.ZSaveValue = Nothing
        Me.SwRadioButton248.ZTableName = Nothing
        '
        'swRadioButton249
        '
        Me.SwRadioButton249.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton249.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton249.Name = "SwRadioButton249"
        Me.SwRadioButton249.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton249.TabIndex = 13
        Me.SwRadioButton249.Text = "Right"
        Me.SwRadioButton249.UseVisualStyleBackColor = False
        Me.SwRadioButton249.ZCheckedColor = 0
        Me.SwRadioButton249.ZColumnName = "tenpelsac"
        Me.SwRadioButton249.ZControlId = 0
        Me.SwRadioButton249.ZDatabaseValue = Nothing
        Me.SwRadioButton249.ZFamily = 0
        Me.SwRadioButton249.ZIsKey = False
        Me.SwRadioButton249.ZSaveValue = Nothing
        Me.SwRadioButton249.ZTableName = Nothing
        '
        'swLabel109
        '
        Me.SwLabel109.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel109.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel109.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel109.Location = New System.Drawing.Point(8, 184)
        Me.SwLabel109.Name = "SwLabel109"
        Me.SwLabel109.Size = New System.Drawing.Size(200, 24)
        Me.SwLabel109.TabIndex = 272
        Me.SwLabel109.Text = "Myofascial Trigger Point"
        Me.SwLabel109.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel109.ZControlId = 0
        '
        'swLabel111
        '
        Me.SwLabel111.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel111.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel111.Location = New System.Drawing.Point(32, 152)
        Me.SwLabel111.Name = "SwLabel111"
        Me.SwLabel111.Size = New System.Drawing.Size(128, 23)
        Me.SwLabel111.TabIndex = 270
        Me.SwLabel111.Text = "Illiopsoas:"
        Me.SwLabel111.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel111.ZControlId = 0
        '
        'swLabel112
        '
        Me.SwLabel112.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel112.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel112.Location = New System.Drawing.Point(32, 120)
        Me.SwLabel112.Name = "SwLabel112"
        Me.SwLabel112.Size = New System.Drawing.Size(128, 23)
        Me.SwLabel112.TabIndex = 269
        Me.SwLabel112.Text = "Gluteus:"
        Me.SwLabel112.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel112.ZControlId = 0
        '
        'swLabel113
        '
        Me.SwLabel113.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel113.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel113.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel113.Location = New System.Drawing.Point(8, 96)
        Me.SwLabel113.Name = "SwLabel113"
        Me.SwLabel113.Size = New System.Drawing.Size(200, 24)
        Me.SwLabel113.TabIndex = 268
        Me.SwLabel113.Text = "Increased Muscle Tone"
        Me.SwLabel113.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel113.ZControlId = 0
        '
        'swLabel114
        '
        Me.SwLabel114.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel114.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel114.Location = New System.Drawing.Point(32, 32)
        Me.SwLabel114.Name = "SwLabel114"
        Me.SwLabel114.Size = New System.Drawing.Size(128, 23)
        Me.SwLabel114.TabIndex = 267
        Me.SwLabel114.Text = "Sacroiliac:"
        Me.SwLabel114.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel114.ZControlId = 0
        '
        'swLabel116
        '
        Me.SwLabel116.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel116.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel116.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel116.Location = New System.Drawing.Point(8, 8)
        Me.SwLabel116.Name = "SwLabel116"
        Me.SwLabel116.Size = New System.Drawing.Size(120, 23)
        Me.SwLabel116.TabIndex = 265
        Me.SwLabel116.Text = "Tenderness"
        Me.SwLabel116.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel116.ZControlId = 0
        '
        'TabPage15
        '
        Me.TabPage15.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage15.Controls.Add(Me.SwTextBox12)
        Me.TabPage15.Controls.Add(Me.SwCheckBox110)
        Me.TabPage15.Controls.Add(Me.SwCheckBox111)
        Me.TabPage15.Controls.Add(Me.SwCheckBox112)
        Me.TabPage15.Controls.Add(Me.SwCheckBox131)
        Me.TabPage15.Controls.Add(Me.SwCheckBox132)
        Me.TabPage15.Controls.Add(Me.SwCheckBox133)
        Me.TabPage15.Controls.Add(Me.SwCycleButton128)
        Me.TabPage15.Controls.Add(Me.SwPanel129)
        Me.TabPage15.Controls.Add(Me.SwLabel194)
        Me.TabPage15.Controls.Add(Me.SwCycleButton127)
        Me.TabPage15.Controls.Add(Me.SwPanel128)
        Me.TabPage15.Controls.Add(Me.SwLabel193)
        Me.TabPage15.Controls.Add(Me.SwCycleButton126)
        Me.TabPage15.Controls.Add(Me.SwPanel127)
        Me.TabPage15.Controls.Add(Me.SwLabel192)
        Me.TabPage15.Controls.Add(Me.SwCycleButton116)
        Me.TabPage15.Controls.Add(Me.SwPanel116)
        Me.TabPage15.Controls.Add(Me.SwLabel177)
        Me.TabPage15.Controls.Add(Me.SwCycleButton117)
        Me.TabPage15.Controls.Add(Me.SwCycleButton118)
        Me.TabPage15.Controls.Add(Me.SwCycleButton119)
        Me.TabPage15.Controls.Add(Me.SwCycleButton120)
        Me.TabPage15.Controls.Add(Me.SwCycleButton121)
        Me.TabPage15.Controls.Add(Me.SwCycleButton122)
        Me.TabPage15.Controls.Add(Me.SwCycleButton123)
        Me.TabPage15.Controls.Add(Me.SwCycleButton124)
        Me.TabPage15.Controls.Add(Me.SwCycleButton125)
        Me.TabPage15.Controls.Add(Me.SwCheckBox94)
        Me.TabPage15.Controls.Add(Me.SwPanel115)
        Me.TabPage15.Controls.Add(Me.SwLabel176)
        Me.TabPage15.Controls.Add(Me.SwPanel117)
        Me.TabPage15.Controls.Add(Me.SwPanel118)
        Me.TabPage15.Controls.Add(Me.SwLabel178)
        Me.TabPage15.Controls.Add(Me.SwLabel179)
        Me.TabPage15.Controls.Add(Me.SwPanel119)
        Me.TabPage15.Controls.Add(Me.SwLabel180)
        Me.TabPage15.Controls.Add(Me.SwPanel120)
        Me.TabPage15.Controls.Add(Me.SwLabel181)
        Me.TabPage15.Controls.Add(Me.SwPanel121)
        Me.TabPage15.Controls.Add(Me.SwLabel182)
        Me.TabPage15.Controls.Add(Me.SwLabel183)
        Me.TabPage15.Controls.Add(Me.SwPanel122)
        Me.TabPage15.Controls.Add(Me.SwPanel123)
        Me.TabPage15.Controls.Add(Me.SwPanel124)
        Me.TabPage15.Controls.Add(Me.SwPanel125)
        Me.TabPage15.Controls.Add(Me.SwPanel126)
        Me.TabPage15.Controls.Add(Me.SwLabel184)
        Me.TabPage15.Controls.Add(Me.SwLabel185)
        Me.TabPage15.Controls.Add(Me.SwLabel186)
        Me.TabPage15.Controls.Add(Me.SwLabel187)
        Me.TabPage15.Controls.Add(Me.SwLabel188)
        Me.TabPage15.Controls.Add(Me.SwLabel189)
        Me.TabPage15.Controls.Add(Me.SwLabel190)
        Me.TabPage15.Controls.Add(Me.SwLabel191)
        Me.TabPage15.Location = New System.Drawing.Point(4, 27)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Size = New System.Drawing.Size(856, 513)
        Me.TabPage15.TabIndex = 5
        Me.TabPage15.Text = "Hip"
        '
        'swTextBox12
        '
        Me.SwTextBox12.BackColor = System.Drawing.Color.PapayaWhip
        Me.SwTextBox12.EnableSpellChecking = False
        Me.SwTextBox12.Location = New System.Drawing.Point(104, 469)
        Me.SwTextBox12.MaxLength = 1000
        Me.SwTextBox12.Multiline = True
        Me.SwTextBox12.Name = "SwTextBox12"
        Me.SwTextBox12.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SwTextBox12.Size = New System.Drawing.Size(464, 48)
        Me.SwTextBox12.TabIndex = 365
        Me.SwTextBox12.Z_Val_FieldReference = Nothing
        Me.SwTextBox12.Z_Val_MaskEdit = ""
        Me.SwTextBox12.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox12.Z_Val_Required = False
        Me.SwTextBox12.Z_Val_ShowErrorIcon = False
        Me.SwTextBox12.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox12.Z_Val_ValidText = Nothing
        Me.SwTextBox12.ZColumnName = "swellhipar"
        Me.SwTextBox12.ZControlId = 0
        Me.SwTextBox12.ZDataType = Nothing
        Me.SwTextBox12.ZIsKey = False
        Me.SwTextBox12.ZNotesMiscKey = False
        Me.SwTextBox12.ZScreenPartId = 75
        Me.SwTextBox12.ZTableName = Nothing
        '
        'swCheckBox110
        '
        Me.SwCheckBox110.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox110.ForeColor = System.Drawing.Color.LimeGreen
        Me.SwCheckBox110.Location = New System.Drawing.Point(346, 307)
        Me.SwCheckBox110.Name = "SwCheckBox110"
        Me.SwCheckBox110.Size = New System.Drawing.Size(112, 24)
        Me.SwCheckBox110.TabIndex = 407
        Me.SwCheckBox110.Text = "WNL Right"
    End Sub

#End Region

End Class
