Partial Class SOAPObjective
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        '
        'SwRadioButton227
        '
        Me.SwRadioButton227.UseVisualStyleBackColor = False
        Me.SwRadioButton227.ZCheckedColor = Nothing
        Me.SwRadioButton227.ZColumnName = "tensactuberous"
        Me.SwRadioButton227.ZControlId = Nothing
        Me.SwRadioButton227.ZDatabaseValue = Nothing
        Me.SwRadioButton227.ZFamily = Nothing
        Me.SwRadioButton227.ZIsKey = False
        Me.SwRadioButton227.ZSaveValue = Nothing
        Me.SwRadioButton227.ZTableName = Nothing
        '
        'SwRadioButton228
        '
        Me.SwRadioButton228.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton228.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton228.Name = "SwRadioButton228"
        Me.SwRadioButton228.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton228.TabIndex = 13
        Me.SwRadioButton228.Text = "Right"
        Me.SwRadioButton228.UseVisualStyleBackColor = False
        Me.SwRadioButton228.ZCheckedColor = Nothing
        Me.SwRadioButton228.ZColumnName = "tensactuberous"
        Me.SwRadioButton228.ZControlId = Nothing
        Me.SwRadioButton228.ZDatabaseValue = Nothing
        Me.SwRadioButton228.ZFamily = Nothing
        Me.SwRadioButton228.ZIsKey = False
        Me.SwRadioButton228.ZSaveValue = Nothing
        Me.SwRadioButton228.ZTableName = Nothing
        '
        'SwLabel101
        '
        Me.SwLabel101.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel101.Location = New System.Drawing.Point(32, 104)
        Me.SwLabel101.Name = "SwLabel101"
        Me.SwLabel101.Size = New System.Drawing.Size(128, 23)
        Me.SwLabel101.TabIndex = 257
        Me.SwLabel101.Text = "Sacral Tuberous:"
        Me.SwLabel101.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel101.ZControlId = Nothing
        '
        'SwPanel52
        '
        Me.SwPanel52.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel52.Controls.Add(Me.SwRadioButton187)
        Me.SwPanel52.Controls.Add(Me.SwRadioButton188)
        Me.SwPanel52.Controls.Add(Me.SwRadioButton189)
        Me.SwPanel52.Location = New System.Drawing.Point(200, 80)
        Me.SwPanel52.Name = "SwPanel52"
        Me.SwPanel52.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel52.TabIndex = 256
        Me.SwPanel52.ZColumnName = ""
        Me.SwPanel52.ZPanelType = 1
        '
        'SwRadioButton187
        '
        Me.SwRadioButton187.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton187.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton187.Name = "SwRadioButton187"
        Me.SwRadioButton187.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton187.TabIndex = 12
        Me.SwRadioButton187.Text = "Left"
        Me.SwRadioButton187.UseVisualStyleBackColor = False
        Me.SwRadioButton187.ZCheckedColor = Nothing
        Me.SwRadioButton187.ZColumnName = "tensaccoc"
        Me.SwRadioButton187.ZControlId = Nothing
        Me.SwRadioButton187.ZDatabaseValue = Nothing
        Me.SwRadioButton187.ZFamily = 1
        Me.SwRadioButton187.ZIsKey = False
        Me.SwRadioButton187.ZSaveValue = Nothing
        Me.SwRadioButton187.ZTableName = Nothing
        '
        'SwRadioButton188
        '
        Me.SwRadioButton188.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton188.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton188.Name = "SwRadioButton188"
        Me.SwRadioButton188.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton188.TabIndex = 14
        Me.SwRadioButton188.Text = "Both"
        Me.SwRadioButton188.UseVisualStyleBackColor = False
        Me.SwRadioButton188.ZCheckedColor = Nothing
        Me.SwRadioButton188.ZColumnName = "tensaccoc"
        Me.SwRadioButton188.ZControlId = Nothing
        Me.SwRadioButton188.ZDatabaseValue = Nothing
        Me.SwRadioButton188.ZFamily = Nothing
        Me.SwRadioButton188.ZIsKey = False
        Me.SwRadioButton188.ZSaveValue = Nothing
        Me.SwRadioButton188.ZTableName = Nothing
        '
        'SwRadioButton189
        '
        Me.SwRadioButton189.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton189.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton189.Name = "SwRadioButton189"
        Me.SwRadioButton189.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton189.TabIndex = 13
        Me.SwRadioButton189.Text = "Right"
        Me.SwRadioButton189.UseVisualStyleBackColor = False
        Me.SwRadioButton189.ZCheckedColor = Nothing
        Me.SwRadioButton189.ZColumnName = "tensaccoc"
        Me.SwRadioButton189.ZControlId = Nothing
        Me.SwRadioButton189.ZDatabaseValue = Nothing
        Me.SwRadioButton189.ZFamily = Nothing
        Me.SwRadioButton189.ZIsKey = False
        Me.SwRadioButton189.ZSaveValue = Nothing
        Me.SwRadioButton189.ZTableName = Nothing
        '
        'SwLabel87
        '
        Me.SwLabel87.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel87.Location = New System.Drawing.Point(32, 80)
        Me.SwLabel87.Name = "SwLabel87"
        Me.SwLabel87.Size = New System.Drawing.Size(88, 23)
        Me.SwLabel87.TabIndex = 255
        Me.SwLabel87.Text = "Coccyx:"
        Me.SwLabel87.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel87.ZControlId = Nothing
        '
        'SwPanel53
        '
        Me.SwPanel53.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel53.Controls.Add(Me.SwRadioButton281)
        Me.SwPanel53.Controls.Add(Me.SwRadioButton190)
        Me.SwPanel53.Controls.Add(Me.SwRadioButton191)
        Me.SwPanel53.Controls.Add(Me.SwRadioButton192)
        Me.SwPanel53.Location = New System.Drawing.Point(104, 376)
        Me.SwPanel53.Name = "SwPanel53"
        Me.SwPanel53.Size = New System.Drawing.Size(384, 32)
        Me.SwPanel53.TabIndex = 246
        Me.SwPanel53.ZColumnName = ""
        Me.SwPanel53.ZPanelType = 1
        '
        'SwRadioButton281
        '
        Me.SwRadioButton281.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton281.Location = New System.Drawing.Point(296, 0)
        Me.SwRadioButton281.Name = "SwRadioButton281"
        Me.SwRadioButton281.Size = New System.Drawing.Size(88, 24)
        Me.SwRadioButton281.TabIndex = 15
        Me.SwRadioButton281.Text = "Resolved"
        Me.SwRadioButton281.UseVisualStyleBackColor = False
        Me.SwRadioButton281.ZCheckedColor = Nothing
        Me.SwRadioButton281.ZColumnName = "swellsac_status"
        Me.SwRadioButton281.ZControlId = Nothing
        Me.SwRadioButton281.ZDatabaseValue = Nothing
        Me.SwRadioButton281.ZFamily = Nothing
        Me.SwRadioButton281.ZIsKey = False
        Me.SwRadioButton281.ZSaveValue = Nothing
        Me.SwRadioButton281.ZTableName = Nothing
        '
        'SwRadioButton190
        '
        Me.SwRadioButton190.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton190.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton190.Name = "SwRadioButton190"
        Me.SwRadioButton190.Size = New System.Drawing.Size(96, 24)
        Me.SwRadioButton190.TabIndex = 12
        Me.SwRadioButton190.Text = "Increased"
        Me.SwRadioButton190.UseVisualStyleBackColor = False
        Me.SwRadioButton190.ZCheckedColor = Nothing
        Me.SwRadioButton190.ZColumnName = "swellsac_status"
        Me.SwRadioButton190.ZControlId = Nothing
        Me.SwRadioButton190.ZDatabaseValue = Nothing
        Me.SwRadioButton190.ZFamily = 1
        Me.SwRadioButton190.ZIsKey = False
        Me.SwRadioButton190.ZSaveValue = Nothing
        Me.SwRadioButton190.ZTableName = Nothing
        '
        'SwRadioButton191
        '
        Me.SwRadioButton191.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton191.Location = New System.Drawing.Point(208, 0)
        Me.SwRadioButton191.Name = "SwRadioButton191"
        Me.SwRadioButton191.Size = New System.Drawing.Size(76, 24)
        Me.SwRadioButton191.TabIndex = 14
        Me.SwRadioButton191.Text = "Same"
        Me.SwRadioButton191.UseVisualStyleBackColor = False
        Me.SwRadioButton191.ZCheckedColor = Nothing
        Me.SwRadioButton191.ZColumnName = "swellsac_status"
        Me.SwRadioButton191.ZControlId = Nothing
        Me.SwRadioButton191.ZDatabaseValue = Nothing
        Me.SwRadioButton191.ZFamily = Nothing
        Me.SwRadioButton191.ZIsKey = False
        Me.SwRadioButton191.ZSaveValue = Nothing
        Me.SwRadioButton191.ZTableName = Nothing
        '
        'SwRadioButton192
        '
        Me.SwRadioButton192.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton192.Location = New System.Drawing.Point(96, 0)
        Me.SwRadioButton192.Name = "SwRadioButton192"
        Me.SwRadioButton192.Size = New System.Drawing.Size(112, 24)
        Me.SwRadioButton192.TabIndex = 13
        Me.SwRadioButton192.Text = "Decreased"
        Me.SwRadioButton192.UseVisualStyleBackColor = False
        Me.SwRadioButton192.ZCheckedColor = Nothing
        Me.SwRadioButton192.ZColumnName = "swellsac_status"
        Me.SwRadioButton192.ZControlId = Nothing
        Me.SwRadioButton192.ZDatabaseValue = Nothing
        Me.SwRadioButton192.ZFamily = Nothing
        Me.SwRadioButton192.ZIsKey = False
        Me.SwRadioButton192.ZSaveValue = Nothing
        Me.SwRadioButton192.ZTableName = Nothing
        '
        'SwLabel88
        '
        Me.SwLabel88.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel88.Location = New System.Drawing.Point(32, 400)
        Me.SwLabel88.Name = "SwLabel88"
        Me.SwLabel88.Size = New System.Drawing.Size(56, 23)
        Me.SwLabel88.TabIndex = 245
        Me.SwLabel88.Text = "Notes:"
        Me.SwLabel88.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel88.ZControlId = Nothing
        '
        'SwLabel89
        '
        Me.SwLabel89.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel89.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel89.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel89.Location = New System.Drawing.Point(8, 368)
        Me.SwLabel89.Name = "SwLabel89"
        Me.SwLabel89.Size = New System.Drawing.Size(80, 32)
        Me.SwLabel89.TabIndex = 244
        Me.SwLabel89.Text = "Swelling:"
        Me.SwLabel89.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel89.ZControlId = Nothing
        '
        'SwPanel60
        '
        Me.SwPanel60.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel60.Controls.Add(Me.SwRadioButton211)
        Me.SwPanel60.Controls.Add(Me.SwRadioButton212)
        Me.SwPanel60.Controls.Add(Me.SwRadioButton213)
        Me.SwPanel60.Location = New System.Drawing.Point(200, 208)
        Me.SwPanel60.Name = "SwPanel60"
        Me.SwPanel60.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel60.TabIndex = 237
        Me.SwPanel60.ZColumnName = ""
        Me.SwPanel60.ZPanelType = 1
        '
        'SwRadioButton211
        '
        Me.SwRadioButton211.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton211.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton211.Name = "SwRadioButton211"
        Me.SwRadioButton211.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton211.TabIndex = 12
        Me.SwRadioButton211.Text = "Left"
        Me.SwRadioButton211.UseVisualStyleBackColor = False
        Me.SwRadioButton211.ZCheckedColor = Nothing
        Me.SwRadioButton211.ZColumnName = "imtsactuberous"
        Me.SwRadioButton211.ZControlId = Nothing
        Me.SwRadioButton211.ZDatabaseValue = Nothing
        Me.SwRadioButton211.ZFamily = 1
        Me.SwRadioButton211.ZIsKey = False
        Me.SwRadioButton211.ZSaveValue = Nothing
        Me.SwRadioButton211.ZTableName = Nothing
        '
        'SwRadioButton212
        '
        Me.SwRadioButton212.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton212.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton212.Name = "SwRadioButton212"
        Me.SwRadioButton212.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton212.TabIndex = 14
        Me.SwRadioButton212.Text = "Both"
        Me.SwRadioButton212.UseVisualStyleBackColor = False
        Me.SwRadioButton212.ZCheckedColor = Nothing
        Me.SwRadioButton212.ZColumnName = "imtsactuberous"
        Me.SwRadioButton212.ZControlId = Nothing
        Me.SwRadioButton212.ZDatabaseValue = Nothing
        Me.SwRadioButton212.ZFamily = Nothing
        Me.SwRadioButton212.ZIsKey = False
        Me.SwRadioButton212.ZSaveValue = Nothing
        Me.SwRadioButton212.ZTableName = Nothing
        '
        'SwRadioButton213
        '
        Me.SwRadioButton213.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton213.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton213.Name = "SwRadioButton213"
        Me.SwRadioButton213.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton213.TabIndex = 13
        Me.SwRadioButton213.Text = "Right"
        Me.SwRadioButton213.UseVisualStyleBackColor = False
        Me.SwRadioButton213.ZCheckedColor = Nothing
        Me.SwRadioButton213.ZColumnName = "imtsactuberous"
        Me.SwRadioButton213.ZControlId = Nothing
        Me.SwRadioButton213.ZDatabaseValue = Nothing
        Me.SwRadioButton213.ZFamily = Nothing
        Me.SwRadioButton213.ZIsKey = False
        Me.SwRadioButton213.ZSaveValue = Nothing
        Me.SwRadioButton213.ZTableName = Nothing
        '
        'SwPanel61
        '
        Me.SwPanel61.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel61.Controls.Add(Me.SwRadioButton214)
        Me.SwPanel61.Controls.Add(Me.SwRadioButton215)
        Me.SwPanel61.Controls.Add(Me.SwRadioButton216)
        Me.SwPanel61.Location = New System.Drawing.Point(200, 184)
        Me.SwPanel61.Name = "SwPanel61"
        Me.SwPanel61.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel61.TabIndex = 236
        Me.SwPanel61.ZColumnName = ""
        Me.SwPanel61.ZPanelType = 1
        '
        'SwRadioButton214
        '
        Me.SwRadioButton214.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton214.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton214.Name = "SwRadioButton214"
        Me.SwRadioButton214.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton214.TabIndex = 12
        Me.SwRadioButton214.Text = "Left"
        Me.SwRadioButton214.UseVisualStyleBackColor = False
        Me.SwRadioButton214.ZCheckedColor = Nothing
        Me.SwRadioButton214.ZColumnName = "imtsacper"
        Me.SwRadioButton214.ZControlId = Nothing
        Me.SwRadioButton214.ZDatabaseValue = Nothing
        Me.SwRadioButton214.ZFamily = 1
        Me.SwRadioButton214.ZIsKey = False
        Me.SwRadioButton214.ZSaveValue = Nothing
        Me.SwRadioButton214.ZTableName = Nothing
        '
        'SwRadioButton215
        '
        Me.SwRadioButton215.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton215.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton215.Name = "SwRadioButton215"
        Me.SwRadioButton215.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton215.TabIndex = 14
        Me.SwRadioButton215.Text = "Both"
        Me.SwRadioButton215.UseVisualStyleBackColor = False
        Me.SwRadioButton215.ZCheckedColor = Nothing
        Me.SwRadioButton215.ZColumnName = "imtsacper"
        Me.SwRadioButton215.ZControlId = Nothing
        Me.SwRadioButton215.ZDatabaseValue = Nothing
        Me.SwRadioButton215.ZFamily = Nothing
        Me.SwRadioButton215.ZIsKey = False
        Me.SwRadioButton215.ZSaveValue = Nothing
        Me.SwRadioButton215.ZTableName = Nothing
        '
        'SwRadioButton216
        '
        Me.SwRadioButton216.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton216.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton216.Name = "SwRadioButton216"
        Me.SwRadioButton216.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton216.TabIndex = 13
        Me.SwRadioButton216.Text = "Right"
        Me.SwRadioButton216.UseVisualStyleBackColor = False
        Me.SwRadioButton216.ZCheckedColor = Nothing
        Me.SwRadioButton216.ZColumnName = "imtsacper"
        Me.SwRadioButton216.ZControlId = Nothing
        Me.SwRadioButton216.ZDatabaseValue = Nothing
        Me.SwRadioButton216.ZFamily = Nothing
        Me.SwRadioButton216.ZIsKey = False
        Me.SwRadioButton216.ZSaveValue = Nothing
        Me.SwRadioButton216.ZTableName = Nothing
        '
        'SwPanel62
        '
        Me.SwPanel62.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel62.Controls.Add(Me.SwRadioButton217)
        Me.SwPanel62.Controls.Add(Me.SwRadioButton218)
        Me.SwPanel62.Controls.Add(Me.SwRadioButton219)
        Me.SwPanel62.Location = New System.Drawing.Point(200, 160)
        Me.SwPanel62.Name = "SwPanel62"
        Me.SwPanel62.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel62.TabIndex = 235
        Me.SwPanel62.ZColumnName = ""
        Me.SwPanel62.ZPanelType = 1
        '
        'SwRadioButton217
        '
        Me.SwRadioButton217.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton217.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton217.Name = "SwRadioButton217"
        Me.SwRadioButton217.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton217.TabIndex = 12
        Me.SwRadioButton217.Text = "Left"
        Me.SwRadioButton217.UseVisualStyleBackColor = False
        Me.SwRadioButton217.ZCheckedColor = Nothing
        Me.SwRadioButton217.ZColumnName = "imtsacglu"
        Me.SwRadioButton217.ZControlId = Nothing
        Me.SwRadioButton217.ZDatabaseValue = Nothing
        Me.SwRadioButton217.ZFamily = 1
        Me.SwRadioButton217.ZIsKey = False
        Me.SwRadioButton217.ZSaveValue = Nothing
        Me.SwRadioButton217.ZTableName = Nothing
        '
        'SwRadioButton218
        '
        Me.SwRadioButton218.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton218.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton218.Name = "SwRadioButton218"
        Me.SwRadioButton218.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton218.TabIndex = 14
        Me.SwRadioButton218.Text = "Both"
        Me.SwRadioButton218.UseVisualStyleBackColor = False
        Me.SwRadioButton218.ZCheckedColor = Nothing
        Me.SwRadioButton218.ZColumnName = "imtsacglu"
        Me.SwRadioButton218.ZControlId = Nothing
        Me.SwRadioButton218.ZDatabaseValue = Nothing
        Me.SwRadioButton218.ZFamily = Nothing
        Me.SwRadioButton218.ZIsKey = False
        Me.SwRadioButton218.ZSaveValue = Nothing
        Me.SwRadioButton218.ZTableName = Nothing
        '
        'SwRadioButton219
        '
        Me.SwRadioButton219.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton219.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton219.Name = "SwRadioButton219"
        Me.SwRadioButton219.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton219.TabIndex = 13
        Me.SwRadioButton219.Text = "Right"
        Me.SwRadioButton219.UseVisualStyleBackColor = False
        Me.SwRadioButton219.ZCheckedColor = Nothing
        Me.SwRadioButton219.ZColumnName = "imtsacglu"
        Me.SwRadioButton219.ZControlId = Nothing
        Me.SwRadioButton219.ZDatabaseValue = Nothing
        Me.SwRadioButton219.ZFamily = Nothing
        Me.SwRadioButton219.ZIsKey = False
        Me.SwRadioButton219.ZSaveValue = Nothing
        Me.SwRadioButton219.ZTableName = Nothing
        '
        'SwPanel63
        '
        Me.SwPanel63.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel63.Controls.Add(Me.SwRadioButton220)
        Me.SwPanel63.Controls.Add(Me.SwRadioButton221)
        Me.SwPanel63.Controls.Add(Me.SwRadioButton222)
        Me.SwPanel63.Location = New System.Drawing.Point(200, 56)
        Me.SwPanel63.Name = "SwPanel63"
        Me.SwPanel63.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel63.TabIndex = 234
        Me.SwPanel63.ZColumnName = ""
        Me.SwPanel63.ZPanelType = 1
        '
        'SwRadioButton220
        '
        Me.SwRadioButton220.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton220.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton220.Name = "SwRadioButton220"
        Me.SwRadioButton220.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton220.TabIndex = 12
        Me.SwRadioButton220.Text = "Left"
        Me.SwRadioButton220.UseVisualStyleBackColor = False
        Me.SwRadioButton220.ZCheckedColor = Nothing
        Me.SwRadioButton220.ZColumnName = "tensacill"
        Me.SwRadioButton220.ZControlId = Nothing
        Me.SwRadioButton220.ZDatabaseValue = Nothing
        Me.SwRadioButton220.ZFamily = 1
        Me.SwRadioButton220.ZIsKey = False
        Me.SwRadioButton220.ZSaveValue = Nothing
        Me.SwRadioButton220.ZTableName = Nothing
        '
        'SwRadioButton221
        '
        Me.SwRadioButton221.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton221.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton221.Name = "SwRadioButton221"
        Me.SwRadioButton221.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton221.TabIndex = 14
        Me.SwRadioButton221.Text = "Both"
        Me.SwRadioButton221.UseVisualStyleBackColor = False
        Me.SwRadioButton221.ZCheckedColor = Nothing
        Me.SwRadioButton221.ZColumnName = "tensacill"
        Me.SwRadioButton221.ZControlId = Nothing
        Me.SwRadioButton221.ZDatabaseValue = Nothing
        Me.SwRadioButton221.ZFamily = Nothing
        Me.SwRadioButton221.ZIsKey = False
        Me.SwRadioButton221.ZSaveValue = Nothing
        Me.SwRadioButton221.ZTableName = Nothing
        '
        'SwRadioButton222
        '
        Me.SwRadioButton222.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton222.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton222.Name = "SwRadioButton222"
        Me.SwRadioButton222.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton222.TabIndex = 13
        Me.SwRadioButton222.Text = "Right"
        Me.SwRadioButton222.UseVisualStyleBackColor = False
        Me.SwRadioButton222.ZCheckedColor = Nothing
        Me.SwRadioButton222.ZColumnName = "tensacill"
        Me.SwRadioButton222.ZControlId = Nothing
        Me.SwRadioButton222.ZDatabaseValue = Nothing
        Me.SwRadioButton222.ZFamily = Nothing
        Me.SwRadioButton222.ZIsKey = False
        Me.SwRadioButton222.ZSaveValue = Nothing
        Me.SwRadioButton222.ZTableName = Nothing
        '
        'SwPanel64
        '
        Me.SwPanel64.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel64.Controls.Add(Me.SwRadioButton223)
        Me.SwPanel64.Controls.Add(Me.SwRadioButton224)
        Me.SwPanel64.Controls.Add(Me.SwRadioButton225)
        Me.SwPanel64.Location = New System.Drawing.Point(200, 32)
        Me.SwPanel64.Name = "SwPanel64"
        Me.SwPanel64.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel64.TabIndex = 233
        Me.SwPanel64.ZColumnName = ""
        Me.SwPanel64.ZPanelType = 1
        '
        'SwRadioButton223
        '
        Me.SwRadioButton223.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton223.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton223.Name = "SwRadioButton223"
        Me.SwRadioButton223.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton223.TabIndex = 12
        Me.SwRadioButton223.Text = "Left"
        Me.SwRadioButton223.UseVisualStyleBackColor = False
        Me.SwRadioButton223.ZCheckedColor = Nothing
        Me.SwRadioButton223.ZColumnName = "tensactub"
        Me.SwRadioButton223.ZControlId = Nothing
        Me.SwRadioButton223.ZDatabaseValue = Nothing
        Me.SwRadioButton223.ZFamily = 1
        Me.SwRadioButton223.ZIsKey = False
        Me.SwRadioButton223.ZSaveValue = Nothing
        Me.SwRadioButton223.ZTableName = Nothing
        '
        'SwRadioButton224
        '
        Me.SwRadioButton224.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton224.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton224.Name = "SwRadioButton224"
        Me.SwRadioButton224.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton224.TabIndex = 14
        Me.SwRadioButton224.Text = "Both"
        Me.SwRadioButton224.UseVisualStyleBackColor = False
        Me.SwRadioButton224.ZCheckedColor = Nothing
        Me.SwRadioButton224.ZColumnName = "tensactub"
        Me.SwRadioButton224.ZControlId = Nothing
        Me.SwRadioButton224.ZDatabaseValue = Nothing
        Me.SwRadioButton224.ZFamily = Nothing
        Me.SwRadioButton224.ZIsKey = False
        Me.SwRadioButton224.ZSaveValue = Nothing
        Me.SwRadioButton224.ZTableName = Nothing
        '
        'SwRadioButton225
        '
        Me.SwRadioButton225.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton225.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton225.Name = "SwRadioButton225"
        Me.SwRadioButton225.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton225.TabIndex = 13
        Me.SwRadioButton225.Text = "Right"
        Me.SwRadioButton225.UseVisualStyleBackColor = False
        Me.SwRadioButton225.ZCheckedColor = Nothing
        Me.SwRadioButton225.ZColumnName = "tensactub"
        Me.SwRadioButton225.ZControlId = Nothing
        Me.SwRadioButton225.ZDatabaseValue = Nothing
        Me.SwRadioButton225.ZFamily = Nothing
        Me.SwRadioButton225.ZIsKey = False
        Me.SwRadioButton225.ZSaveValue = Nothing
        Me.SwRadioButton225.ZTableName = Nothing
        '
        'SwLabel95
        '
        Me.SwLabel95.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel95.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel95.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel95.Location = New System.Drawing.Point(8, 240)
        Me.SwLabel95.Name = "SwLabel95"
        Me.SwLabel95.Size = New System.Drawing.Size(200, 24)
        Me.SwLabel95.TabIndex = 227
        Me.SwLabel95.Text = "Myofascial Trigger Point"
        Me.SwLabel95.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel95.ZControlId = Nothing
        '
        'SwLabel97
        '
        Me.SwLabel97.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel97.Location = New System.Drawing.Point(32, 208)
        Me.SwLabel97.Name = "SwLabel97"
        Me.SwLabel97.Size = New System.Drawing.Size(128, 23)
        Me.SwLabel97.TabIndex = 225
        Me.SwLabel97.Text = "Sacral Tuberous:"
        Me.SwLabel97.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel97.ZControlId = Nothing
        '
        'SwLabel98
        '
        Me.SwLabel98.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel98.Location = New System.Drawing.Point(32, 184)
        Me.SwLabel98.Name = "SwLabel98"
        Me.SwLabel98.Size = New System.Drawing.Size(128, 23)
        Me.SwLabel98.TabIndex = 224
        Me.SwLabel98.Text = "Piriformis:"
        Me.SwLabel98.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel98.ZControlId = Nothing
        '
        'SwLabel99
        '
        Me.SwLabel99.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel99.Location = New System.Drawing.Point(32, 160)
        Me.SwLabel99.Name = "SwLabel99"
        Me.SwLabel99.Size = New System.Drawing.Size(128, 23)
        Me.SwLabel99.TabIndex = 223
        Me.SwLabel99.Text = "Gluteus:"
        Me.SwLabel99.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel99.ZControlId = Nothing
        '
        'SwLabel100
        '
        Me.SwLabel100.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel100.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel100.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel100.Location = New System.Drawing.Point(8, 136)
        Me.SwLabel100.Name = "SwLabel100"
        Me.SwLabel100.Size = New System.Drawing.Size(200, 24)
        Me.SwLabel100.TabIndex = 222
        Me.SwLabel100.Text = "Increased Muscle Tone"
        Me.SwLabel100.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel100.ZControlId = Nothing
        '
        'SwLabel102
        '
        Me.SwLabel102.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel102.Location = New System.Drawing.Point(32, 56)
        Me.SwLabel102.Name = "SwLabel102"
        Me.SwLabel102.Size = New System.Drawing.Size(128, 23)
        Me.SwLabel102.TabIndex = 220
        Me.SwLabel102.Text = "Sacroiliac:"
        Me.SwLabel102.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel102.ZControlId = Nothing
        '
        'SwLabel103
        '
        Me.SwLabel103.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel103.Location = New System.Drawing.Point(32, 32)
        Me.SwLabel103.Name = "SwLabel103"
        Me.SwLabel103.Size = New System.Drawing.Size(176, 23)
        Me.SwLabel103.TabIndex = 219
        Me.SwLabel103.Text = "Sacro Tubercle:"
        Me.SwLabel103.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel103.ZControlId = Nothing
        '
        'SwLabel104
        '
        Me.SwLabel104.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel104.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel104.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel104.Location = New System.Drawing.Point(8, 8)
        Me.SwLabel104.Name = "SwLabel104"
        Me.SwLabel104.Size = New System.Drawing.Size(120, 23)
        Me.SwLabel104.TabIndex = 218
        Me.SwLabel104.Text = "Tenderness"
        Me.SwLabel104.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel104.ZControlId = Nothing
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.SwTextBox9)
        Me.TabPage9.Controls.Add(Me.SwCheckBox107)
        Me.TabPage9.Controls.Add(Me.SwCheckBox108)
        Me.TabPage9.Controls.Add(Me.SwCheckBox109)
        Me.TabPage9.Controls.Add(Me.SwCycleButton28)
        Me.TabPage9.Controls.Add(Me.SwCycleButton30)
        Me.TabPage9.Controls.Add(Me.SwCycleButton24)
        Me.TabPage9.Controls.Add(Me.SwCycleButton26)
        Me.TabPage9.Controls.Add(Me.SwCycleButton37)
        Me.TabPage9.Controls.Add(Me.SwCycleButton39)
        Me.TabPage9.Controls.Add(Me.SwCheckBox29)
        Me.TabPage9.Controls.Add(Me.SwPanel73)
        Me.TabPage9.Controls.Add(Me.SwLabel115)
        Me.TabPage9.Controls.Add(Me.SwPanel58)
        Me.TabPage9.Controls.Add(Me.SwPanel59)
        Me.TabPage9.Controls.Add(Me.SwLabel94)
        Me.TabPage9.Controls.Add(Me.SwLabel96)
        Me.TabPage9.Controls.Add(Me.SwPanel67)
        Me.TabPage9.Controls.Add(Me.SwLabel106)
        Me.TabPage9.Controls.Add(Me.SwPanel68)
        Me.TabPage9.Controls.Add(Me.SwLabel107)
        Me.TabPage9.Controls.Add(Me.SwLabel108)
        Me.TabPage9.Controls.Add(Me.SwPanel70)
        Me.TabPage9.Controls.Add(Me.SwPanel71)
        Me.TabPage9.Controls.Add(Me.SwPanel72)
        Me.TabPage9.Controls.Add(Me.SwLabel109)
        Me.TabPage9.Controls.Add(Me.SwLabel111)
        Me.TabPage9.Controls.Add(Me.SwLabel112)
        Me.TabPage9.Controls.Add(Me.SwLabel113)
        Me.TabPage9.Controls.Add(Me.SwLabel114)
        Me.TabPage9.Controls.Add(Me.SwLabel116)
        Me.TabPage9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage9.Location = New System.Drawing.Point(4, 27)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(856, 513)
        Me.TabPage9.TabIndex = 4
        Me.TabPage9.Text = "Pelvis"
        '
        'SwTextBox9
        '
        Me.SwTextBox9.BackColor = System.Drawing.Color.PapayaWhip
        Me.SwTextBox9.EnableSpellChecking = False
        Me.SwTextBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwTextBox9.Location = New System.Drawing.Point(112, 336)
        Me.SwTextBox9.MaxLength = 2000
        Me.SwTextBox9.Multiline = True
        Me.SwTextBox9.Name = "SwTextBox9"
        Me.SwTextBox9.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SwTextBox9.Size = New System.Drawing.Size(456, 48)
        Me.SwTextBox9.TabIndex = 281
        Me.SwTextBox9.Z_Val_FieldReference = Nothing
        Me.SwTextBox9.Z_Val_MaskEdit = ""
        Me.SwTextBox9.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox9.Z_Val_Required = False
        Me.SwTextBox9.Z_Val_ShowErrorIcon = False
        Me.SwTextBox9.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.xNone
        Me.SwTextBox9.Z_Val_ValidText = Nothing
        Me.SwTextBox9.ZColumnName = "swellpelar"
        Me.SwTextBox9.ZControlId = Nothing
        Me.SwTextBox9.ZDataType = Nothing
        Me.SwTextBox9.ZIsKey = False
        Me.SwTextBox9.ZNotesMiscKey = False
        Me.SwTextBox9.ZScreenPartId = 25
        Me.SwTextBox9.ZTableName = Nothing
        '
        'SwCheckBox107
        '
        Me.SwCheckBox107.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox107.ForeColor = System.Drawing.Color.LimeGreen
        Me.SwCheckBox107.Location = New System.Drawing.Point(200, 185)
        Me.SwCheckBox107.Name = "SwCheckBox107"
        Me.SwCheckBox107.Size = New System.Drawing.Size(188, 24)
        Me.SwCheckBox107.TabIndex = 352
        Me.SwCheckBox107.Text = "Within Normal Limits"
        Me.SwCheckBox107.UseVisualStyleBackColor = False
        Me.SwCheckBox107.ZCheckedColor = Nothing
        Me.SwCheckBox107.ZColumnName = "mftpelwnl"
        Me.SwCheckBox107.ZControlId = Nothing
        Me.SwCheckBox107.ZDatabaseValue = Nothing
        Me.SwCheckBox107.ZIsKey = False
        Me.SwCheckBox107.ZSaveValue = "Y"
        Me.SwCheckBox107.ZTableName = Nothing
        '
        'SwCheckBox108
        '
        Me.SwCheckBox108.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox108.ForeColor = System.Drawing.Color.LimeGreen
        Me.SwCheckBox108.Location = New System.Drawing.Point(200, 97)
        Me.SwCheckBox108.Name = "SwCheckBox108"
        Me.SwCheckBox108.Size = New System.Drawing.Size(188, 24)
        Me.SwCheckBox108.TabIndex = 351
        Me.SwCheckBox108.Text = "Within Normal Limits"
        Me.SwCheckBox108.UseVisualStyleBackColor = False
        Me.SwCheckBox108.ZCheckedColor = Nothing
        Me.SwCheckBox108.ZColumnName = "imtpelwnl"
        Me.SwCheckBox108.ZControlId = Nothing
        Me.SwCheckBox108.ZDatabaseValue = Nothing
        Me.SwCheckBox108.ZIsKey = False
        Me.SwCheckBox108.ZSaveValue = "Y"
        Me.SwCheckBox108.ZTableName = Nothing
        '
        'SwCheckBox109
        '
        Me.SwCheckBox109.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox109.ForeColor = System.Drawing.Color.LimeGreen
        Me.SwCheckBox109.Location = New System.Drawing.Point(200, 8)
        Me.SwCheckBox109.Name = "SwCheckBox109"
        Me.SwCheckBox109.Size = New System.Drawing.Size(188, 24)
        Me.SwCheckBox109.TabIndex = 350
        Me.SwCheckBox109.Text = "Within Normal Limits"
        Me.SwCheckBox109.UseVisualStyleBackColor = False
        Me.SwCheckBox109.ZCheckedColor = Nothing
        Me.SwCheckBox109.ZColumnName = "tenpelwnl"
        Me.SwCheckBox109.ZControlId = Nothing
        Me.SwCheckBox109.ZDatabaseValue = Nothing
        Me.SwCheckBox109.ZIsKey = False
        Me.SwCheckBox109.ZSaveValue = "Y"
        Me.SwCheckBox109.ZTableName = Nothing
        '
        'SwCycleButton28
        '
        Me.SwCycleButton28.ButtonType = CType(2, Long)
        Me.SwCycleButton28.Location = New System.Drawing.Point(480, 240)
        Me.SwCycleButton28.Name = "SwCycleButton28"
        Me.SwCycleButton28.Size = New System.Drawing.Size(170, 23)
        Me.SwCycleButton28.TabIndex = 349
        Me.SwCycleButton28.Text = "Severity?"
        Me.SwCycleButton28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton28.ZColumnName = "mftpelill_det"
        Me.SwCycleButton28.ZDatabaseValue = ""
        '
        'SwCycleButton30
        '
        Me.SwCycleButton30.ButtonType = CType(2, Long)
        Me.SwCycleButton30.Location = New System.Drawing.Point(480, 208)
        Me.SwCycleButton30.Name = "SwCycleButton30"
        Me.SwCycleButton30.Size = New System.Drawing.Size(170, 23)
        Me.SwCycleButton30.TabIndex = 348
        Me.SwCycleButton30.Text = "Severity?"
        Me.SwCycleButton30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton30.ZColumnName = "mftpelglu_det"
        Me.SwCycleButton30.ZDatabaseValue = ""
        '
        'SwCycleButton24
        '
        Me.SwCycleButton24.ButtonType = CType(2, Long)
        Me.SwCycleButton24.Location = New System.Drawing.Point(480, 152)
        Me.SwCycleButton24.Name = "SwCycleButton24"
        Me.SwCycleButton24.Size = New System.Drawing.Size(170, 23)
        Me.SwCycleButton24.TabIndex = 347
        Me.SwCycleButton24.Text = "Severity?"
        Me.SwCycleButton24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton24.ZColumnName = "imtpelill_det"
        Me.SwCycleButton24.ZDatabaseValue = ""
        '
        'SwCycleButton26
        '
        Me.SwCycleButton26.ButtonType = CType(2, Long)
        Me.SwCycleButton26.Location = New System.Drawing.Point(480, 120)
        Me.SwCycleButton26.Name = "SwCycleButton26"
        Me.SwCycleButton26.Size = New System.Drawing.Size(170, 23)
        Me.SwCycleButton26.TabIndex = 346
        Me.SwCycleButton26.Text = "Severity?"
        Me.SwCycleButton26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton26.ZColumnName = "imtpelglu_det"
        Me.SwCycleButton26.ZDatabaseValue = ""
        '
        'SwCycleButton37
        '
        Me.SwCycleButton37.ButtonType = CType(1, Long)
        Me.SwCycleButton37.Location = New System.Drawing.Point(480, 64)
        Me.SwCycleButton37.Name = "SwCycleButton37"
        Me.SwCycleButton37.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton37.TabIndex = 325
        Me.SwCycleButton37.Text = "Grade ?"
        Me.SwCycleButton37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton37.ZColumnName = "tenpelill_det"
        Me.SwCycleButton37.ZDatabaseValue = ""
        '
        'SwCycleButton39
        '
        Me.SwCycleButton39.ButtonType = CType(1, Long)
        Me.SwCycleButton39.Location = New System.Drawing.Point(480, 32)
        Me.SwCycleButton39.Name = "SwCycleButton39"
        Me.SwCycleButton39.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton39.TabIndex = 321
        Me.SwCycleButton39.Text = "Grade ?"
        Me.SwCycleButton39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton39.ZColumnName = "tenpelsac_det"
        Me.SwCycleButton39.ZDatabaseValue = ""
        '
        'SwCheckBox29
        '
        Me.SwCheckBox29.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox29.Location = New System.Drawing.Point(400, 272)
    End Sub
End Class
