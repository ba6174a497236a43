Partial Public Class SOAPObjective
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        Me.SwRadioButton397.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton397.TabIndex = 14
        Me.SwRadioButton397.Text = "Both"
        Me.SwRadioButton397.UseVisualStyleBackColor = False
        Me.SwRadioButton397.ZCheckedColor = 0
        Me.SwRadioButton397.ZColumnName = "tenhiptib"
        Me.SwRadioButton397.ZControlId = 0
        Me.SwRadioButton397.ZDatabaseValue = Nothing
        Me.SwRadioButton397.ZFamily = 0
        Me.SwRadioButton397.ZIsKey = False
        Me.SwRadioButton397.ZSaveValue = Nothing
        Me.SwRadioButton397.ZTableName = Nothing
        Me.SwRadioButton398.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton398.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton398.Name = "SwRadioButton398"
        Me.SwRadioButton398.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton398.TabIndex = 13
        Me.SwRadioButton398.Text = "Right"
        Me.SwRadioButton398.UseVisualStyleBackColor = False
        Me.SwRadioButton398.ZCheckedColor = 0
        Me.SwRadioButton398.ZColumnName = "tenhiptib"
        Me.SwRadioButton398.ZControlId = 0
        Me.SwRadioButton398.ZDatabaseValue = Nothing
        Me.SwRadioButton398.ZFamily = 0
        Me.SwRadioButton398.ZIsKey = False
        Me.SwRadioButton398.ZSaveValue = Nothing
        Me.SwRadioButton398.ZTableName = Nothing
        Me.SwLabel180.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel180.Location = New System.Drawing.Point(32, 104)
        Me.SwLabel180.Name = "SwLabel180"
        Me.SwLabel180.Size = New System.Drawing.Size(128, 23)
        Me.SwLabel180.TabIndex = 368
        Me.SwLabel180.Text = "Illio-tibial Band:"
        Me.SwLabel180.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel180.ZControlId = 0
        Me.SwPanel120.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel120.Controls.Add(Me.SwRadioButton399)
        Me.SwPanel120.Controls.Add(Me.SwRadioButton400)
        Me.SwPanel120.Controls.Add(Me.SwRadioButton401)
        Me.SwPanel120.Location = New System.Drawing.Point(200, 80)
        Me.SwPanel120.Name = "SwPanel120"
        Me.SwPanel120.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel120.TabIndex = 367
        Me.SwPanel120.ZColumnName = ""
        Me.SwPanel120.ZPanelType = 1
        Me.SwRadioButton399.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton399.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton399.Name = "SwRadioButton399"
        Me.SwRadioButton399.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton399.TabIndex = 12
        Me.SwRadioButton399.Text = "Left"
        Me.SwRadioButton399.UseVisualStyleBackColor = False
        Me.SwRadioButton399.ZCheckedColor = 0
        Me.SwRadioButton399.ZColumnName = "tenhiptro"
        Me.SwRadioButton399.ZControlId = 0
        Me.SwRadioButton399.ZDatabaseValue = Nothing
        Me.SwRadioButton399.ZFamily = 1
        Me.SwRadioButton399.ZIsKey = False
        Me.SwRadioButton399.ZSaveValue = Nothing
        Me.SwRadioButton399.ZTableName = Nothing
        Me.SwRadioButton400.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton400.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton400.Name = "SwRadioButton400"
        Me.SwRadioButton400.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton400.TabIndex = 14
        Me.SwRadioButton400.Text = "Both"
        Me.SwRadioButton400.UseVisualStyleBackColor = False
        Me.SwRadioButton400.ZCheckedColor = 0
        Me.SwRadioButton400.ZColumnName = "tenhiptro"
        Me.SwRadioButton400.ZControlId = 0
        Me.SwRadioButton400.ZDatabaseValue = Nothing
        Me.SwRadioButton400.ZFamily = 0
        Me.SwRadioButton400.ZIsKey = False
        Me.SwRadioButton400.ZSaveValue = Nothing
        Me.SwRadioButton400.ZTableName = Nothing
        Me.SwRadioButton401.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton401.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton401.Name = "SwRadioButton401"
        Me.SwRadioButton401.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton401.TabIndex = 13
        Me.SwRadioButton401.Text = "Right"
        Me.SwRadioButton401.UseVisualStyleBackColor = False
        Me.SwRadioButton401.ZCheckedColor = 0
        Me.SwRadioButton401.ZColumnName = "tenhiptro"
        Me.SwRadioButton401.ZControlId = 0
        Me.SwRadioButton401.ZDatabaseValue = Nothing
        Me.SwRadioButton401.ZFamily = 0
        Me.SwRadioButton401.ZIsKey = False
        Me.SwRadioButton401.ZSaveValue = Nothing
        Me.SwRadioButton401.ZTableName = Nothing
        Me.SwLabel181.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel181.Location = New System.Drawing.Point(32, 80)
        Me.SwLabel181.Name = "SwLabel181"
        Me.SwLabel181.Size = New System.Drawing.Size(144, 23)
        Me.SwLabel181.TabIndex = 366
        Me.SwLabel181.Text = "Greater Trochanter:"
        Me.SwLabel181.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel181.ZControlId = 0
        Me.SwPanel121.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel121.Controls.Add(Me.SwRadioButton402)
        Me.SwPanel121.Controls.Add(Me.SwRadioButton403)
        Me.SwPanel121.Controls.Add(Me.SwRadioButton404)
        Me.SwPanel121.Controls.Add(Me.SwRadioButton405)
        Me.SwPanel121.Location = New System.Drawing.Point(104, 445)
        Me.SwPanel121.Name = "SwPanel121"
        Me.SwPanel121.Size = New System.Drawing.Size(384, 32)
        Me.SwPanel121.TabIndex = 364
        Me.SwPanel121.ZColumnName = ""
        Me.SwPanel121.ZPanelType = 1
        Me.SwRadioButton402.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton402.Location = New System.Drawing.Point(296, 0)
        Me.SwRadioButton402.Name = "SwRadioButton402"
        Me.SwRadioButton402.Size = New System.Drawing.Size(88, 24)
        Me.SwRadioButton402.TabIndex = 15
        Me.SwRadioButton402.Text = "Resolved"
        Me.SwRadioButton402.UseVisualStyleBackColor = False
        Me.SwRadioButton402.ZCheckedColor = 0
        Me.SwRadioButton402.ZColumnName = "swellhip_status"
        Me.SwRadioButton402.ZControlId = 0
        Me.SwRadioButton402.ZDatabaseValue = Nothing
        Me.SwRadioButton402.ZFamily = 0
        Me.SwRadioButton402.ZIsKey = False
        Me.SwRadioButton402.ZSaveValue = Nothing
        Me.SwRadioButton402.ZTableName = Nothing
        Me.SwRadioButton403.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton403.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton403.Name = "SwRadioButton403"
        Me.SwRadioButton403.Size = New System.Drawing.Size(96, 24)
        Me.SwRadioButton403.TabIndex = 12
        Me.SwRadioButton403.Text = "Increased"
        Me.SwRadioButton403.UseVisualStyleBackColor = False
        Me.SwRadioButton403.ZCheckedColor = 0
        Me.SwRadioButton403.ZColumnName = "swellhip_status"
        Me.SwRadioButton403.ZControlId = 0
        Me.SwRadioButton403.ZDatabaseValue = Nothing
        Me.SwRadioButton403.ZFamily = 1
        Me.SwRadioButton403.ZIsKey = False
        Me.SwRadioButton403.ZSaveValue = Nothing
        Me.SwRadioButton403.ZTableName = Nothing
        Me.SwRadioButton404.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton404.Location = New System.Drawing.Point(208, 0)
        Me.SwRadioButton404.Name = "SwRadioButton404"
        Me.SwRadioButton404.Size = New System.Drawing.Size(76, 24)
        Me.SwRadioButton404.TabIndex = 14
        Me.SwRadioButton404.Text = "Same"
        Me.SwRadioButton404.UseVisualStyleBackColor = False
        Me.SwRadioButton404.ZCheckedColor = 0
        Me.SwRadioButton404.ZColumnName = "swellhip_status"
        Me.SwRadioButton404.ZControlId = 0
        Me.SwRadioButton404.ZDatabaseValue = Nothing
        Me.SwRadioButton404.ZFamily = 0
        Me.SwRadioButton404.ZIsKey = False
        Me.SwRadioButton404.ZSaveValue = Nothing
        Me.SwRadioButton404.ZTableName = Nothing
        Me.SwRadioButton405.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton405.Location = New System.Drawing.Point(96, 0)
        Me.SwRadioButton405.Name = "SwRadioButton405"
        Me.SwRadioButton405.Size = New System.Drawing.Size(112, 24)
        Me.SwRadioButton405.TabIndex = 13
        Me.SwRadioButton405.Text = "Decreased"
        Me.SwRadioButton405.UseVisualStyleBackColor = False
        Me.SwRadioButton405.ZCheckedColor = 0
        Me.SwRadioButton405.ZColumnName = "swellhip_status"
        Me.SwRadioButton405.ZControlId = 0
        Me.SwRadioButton405.ZDatabaseValue = Nothing
        Me.SwRadioButton405.ZFamily = 0
        Me.SwRadioButton405.ZIsKey = False
        Me.SwRadioButton405.ZSaveValue = Nothing
        Me.SwRadioButton405.ZTableName = Nothing
        Me.SwLabel182.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel182.Location = New System.Drawing.Point(32, 469)
        Me.SwLabel182.Name = "SwLabel182"
        Me.SwLabel182.Size = New System.Drawing.Size(56, 23)
        Me.SwLabel182.TabIndex = 363
        Me.SwLabel182.Text = "Notes:"
        Me.SwLabel182.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel182.ZControlId = 0
        Me.SwLabel183.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel183.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel183.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel183.Location = New System.Drawing.Point(8, 437)
        Me.SwLabel183.Name = "SwLabel183"
        Me.SwLabel183.Size = New System.Drawing.Size(80, 32)
        Me.SwLabel183.TabIndex = 362
        Me.SwLabel183.Text = "Swelling:"
        Me.SwLabel183.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel183.ZControlId = 0
        Me.SwPanel122.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel122.Controls.Add(Me.SwRadioButton406)
        Me.SwPanel122.Controls.Add(Me.SwRadioButton407)
        Me.SwPanel122.Controls.Add(Me.SwRadioButton408)
        Me.SwPanel122.Location = New System.Drawing.Point(200, 203)
        Me.SwPanel122.Name = "SwPanel122"
        Me.SwPanel122.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel122.TabIndex = 361
        Me.SwPanel122.ZColumnName = ""
        Me.SwPanel122.ZPanelType = 1
        Me.SwRadioButton406.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton406.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton406.Name = "SwRadioButton406"
        Me.SwRadioButton406.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton406.TabIndex = 12
        Me.SwRadioButton406.Text = "Left"
        Me.SwRadioButton406.UseVisualStyleBackColor = False
        Me.SwRadioButton406.ZCheckedColor = 0
        Me.SwRadioButton406.ZColumnName = "imthiptib"
        Me.SwRadioButton406.ZControlId = 0
        Me.SwRadioButton406.ZDatabaseValue = Nothing
        Me.SwRadioButton406.ZFamily = 1
        Me.SwRadioButton406.ZIsKey = False
        Me.SwRadioButton406.ZSaveValue = Nothing
        Me.SwRadioButton406.ZTableName = Nothing
        Me.SwRadioButton407.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton407.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton407.Name = "SwRadioButton407"
        Me.SwRadioButton407.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton407.TabIndex = 14
        Me.SwRadioButton407.Text = "Both"
        Me.SwRadioButton407.UseVisualStyleBackColor = False
        Me.SwRadioButton407.ZCheckedColor = 0
        Me.SwRadioButton407.ZColumnName = "imthiptib"
        Me.SwRadioButton407.ZControlId = 0
        Me.SwRadioButton407.ZDatabaseValue = Nothing
        Me.SwRadioButton407.ZFamily = 0
        Me.SwRadioButton407.ZIsKey = False
        Me.SwRadioButton407.ZSaveValue = Nothing
        Me.SwRadioButton407.ZTableName = Nothing
        Me.SwRadioButton408.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton408.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton408.Name = "SwRadioButton408"
        Me.SwRadioButton408.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton408.TabIndex = 13
        Me.SwRadioButton408.Text = "Right"
        Me.SwRadioButton408.UseVisualStyleBackColor = False
        Me.SwRadioButton408.ZCheckedColor = 0
        Me.SwRadioButton408.ZColumnName = "imthiptib"
        Me.SwRadioButton408.ZControlId = 0
        Me.SwRadioButton408.ZDatabaseValue = Nothing
        Me.SwRadioButton408.ZFamily = 0
        Me.SwRadioButton408.ZIsKey = False
        Me.SwRadioButton408.ZSaveValue = Nothing
        Me.SwRadioButton408.ZTableName = Nothing
        Me.SwPanel123.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel123.Controls.Add(Me.SwRadioButton409)
        Me.SwPanel123.Controls.Add(Me.SwRadioButton410)
        Me.SwPanel123.Controls.Add(Me.SwRadioButton411)
        Me.SwPanel123.Location = New System.Drawing.Point(200, 179)
        Me.SwPanel123.Name = "SwPanel123"
        Me.SwPanel123.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel123.TabIndex = 360
        Me.SwPanel123.ZColumnName = ""
        Me.SwPanel123.ZPanelType = 1
        Me.SwRadioButton409.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton409.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton409.Name = "SwRadioButton409"
        Me.SwRadioButton409.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton409.TabIndex = 12
        Me.SwRadioButton409.Text = "Left"
        Me.SwRadioButton409.UseVisualStyleBackColor = False
        Me.SwRadioButton409.ZCheckedColor = 0
        Me.SwRadioButton409.ZColumnName = "imthipglu"
        Me.SwRadioButton409.ZControlId = 0
        Me.SwRadioButton409.ZDatabaseValue = Nothing
        Me.SwRadioButton409.ZFamily = 1
        Me.SwRadioButton409.ZIsKey = False
        Me.SwRadioButton409.ZSaveValue = Nothing
        Me.SwRadioButton409.ZTableName = Nothing
        Me.SwRadioButton410.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton410.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton410.Name = "SwRadioButton410"
        Me.SwRadioButton410.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton410.TabIndex = 14
        Me.SwRadioButton410.Text = "Both"
        Me.SwRadioButton410.UseVisualStyleBackColor = False
        Me.SwRadioButton410.ZCheckedColor = 0
        Me.SwRadioButton410.ZColumnName = "imthipglu"
        Me.SwRadioButton410.ZControlId = 0
        Me.SwRadioButton410.ZDatabaseValue = Nothing
        Me.SwRadioButton410.ZFamily = 0
        Me.SwRadioButton410.ZIsKey = False
        Me.SwRadioButton410.ZSaveValue = Nothing
        Me.SwRadioButton410.ZTableName = Nothing
        Me.SwRadioButton411.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton411.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton411.Name = "SwRadioButton411"
        Me.SwRadioButton411.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton411.TabIndex = 13
        Me.SwRadioButton411.Text = "Right"
        Me.SwRadioButton411.UseVisualStyleBackColor = False
        Me.SwRadioButton411.ZCheckedColor = 0
        Me.SwRadioButton411.ZColumnName = "imthipglu"
        Me.SwRadioButton411.ZControlId = 0
        Me.SwRadioButton411.ZDatabaseValue = Nothing
        Me.SwRadioButton411.ZFamily = 0
        Me.SwRadioButton411.ZIsKey = False
        Me.SwRadioButton411.ZSaveValue = Nothing
        Me.SwRadioButton411.ZTableName = Nothing
        Me.SwPanel124.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel124.Controls.Add(Me.SwRadioButton412)
        Me.SwPanel124.Controls.Add(Me.SwRadioButton413)
        Me.SwPanel124.Controls.Add(Me.SwRadioButton414)
        Me.SwPanel124.Location = New System.Drawing.Point(200, 228)
        Me.SwPanel124.Name = "SwPanel124"
        Me.SwPanel124.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel124.TabIndex = 359
        Me.SwPanel124.ZColumnName = ""
        Me.SwPanel124.ZPanelType = 1
        Me.SwRadioButton412.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton412.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton412.Name = "SwRadioButton412"
        Me.SwRadioButton412.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton412.TabIndex = 12
        Me.SwRadioButton412.Text = "Left"
        Me.SwRadioButton412.UseVisualStyleBackColor = False
        Me.SwRadioButton412.ZCheckedColor = 0
        Me.SwRadioButton412.ZColumnName = "imthipham"
        Me.SwRadioButton412.ZControlId = 0
        Me.SwRadioButton412.ZDatabaseValue = Nothing
        Me.SwRadioButton412.ZFamily = 1
        Me.SwRadioButton412.ZIsKey = False
        Me.SwRadioButton412.ZSaveValue = Nothing
        Me.SwRadioButton412.ZTableName = Nothing
        Me.SwRadioButton413.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton413.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton413.Name = "SwRadioButton413"
        Me.SwRadioButton413.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton413.TabIndex = 14
        Me.SwRadioButton413.Text = "Both"
        Me.SwRadioButton413.UseVisualStyleBackColor = False
        Me.SwRadioButton413.ZCheckedColor = 0
        Me.SwRadioButton413.ZColumnName = "imthipham"
        Me.SwRadioButton413.ZControlId = 0
        Me.SwRadioButton413.ZDatabaseValue = Nothing
        Me.SwRadioButton413.ZFamily = 0
        Me.SwRadioButton413.ZIsKey = False
        Me.SwRadioButton413.ZSaveValue = Nothing
        Me.SwRadioButton413.ZTableName = Nothing
        Me.SwRadioButton414.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton414.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton414.Name = "SwRadioButton414"
        Me.SwRadioButton414.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton414.TabIndex = 13
        Me.SwRadioButton414.Text = "Right"
        Me.SwRadioButton414.UseVisualStyleBackColor = False
        Me.SwRadioButton414.ZCheckedColor = 0
        Me.SwRadioButton414.ZColumnName = "imthipham"
        Me.SwRadioButton414.ZControlId = 0
        Me.SwRadioButton414.ZDatabaseValue = Nothing
        Me.SwRadioButton414.ZFamily = 0
        Me.SwRadioButton414.ZIsKey = False
        Me.SwRadioButton414.ZSaveValue = Nothing
        Me.SwRadioButton414.ZTableName = Nothing
        Me.SwPanel125.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel125.Controls.Add(Me.SwRadioButton415)
        Me.SwPanel125.Controls.Add(Me.SwRadioButton416)
        Me.SwPanel125.Controls.Add(Me.SwRadioButton417)
        Me.SwPanel125.Location = New System.Drawing.Point(200, 56)
        Me.SwPanel125.Name = "SwPanel125"
        Me.SwPanel125.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel125.TabIndex = 358
        Me.SwPanel125.ZColumnName = ""
        Me.SwPanel125.ZPanelType = 1
        Me.SwRadioButton415.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton415.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton415.Name = "SwRadioButton415"
        Me.SwRadioButton415.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton415.TabIndex = 12
        Me.SwRadioButton415.Text = "Left"
        Me.SwRadioButton415.UseVisualStyleBackColor = False
        Me.SwRadioButton415.ZCheckedColor = 0
        Me.SwRadioButton415.ZColumnName = "tenhippsoas"
        Me.SwRadioButton415.ZControlId = 0
        Me.SwRadioButton415.ZDatabaseValue = Nothing
        Me.SwRadioButton415.ZFamily = 1
        Me.SwRadioButton415.ZIsKey = False
        Me.SwRadioButton415.ZSaveValue = Nothing
        Me.SwRadioButton415.ZTableName = Nothing
        Me.SwRadioButton416.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton416.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton416.Name = "SwRadioButton416"
        Me.SwRadioButton416.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton416.TabIndex = 14
        Me.SwRadioButton416.Text = "Both"
        Me.SwRadioButton416.UseVisualStyleBackColor = False
        Me.SwRadioButton416.ZCheckedColor = 0
        Me.SwRadioButton416.ZColumnName = "tenhippsoas"
        Me.SwRadioButton416.ZControlId = 0
        Me.SwRadioButton416.ZDatabaseValue = Nothing
        Me.SwRadioButton416.ZFamily = 0
        Me.SwRadioButton416.ZIsKey = False
        Me.SwRadioButton416.ZSaveValue = Nothing
        Me.SwRadioButton416.ZTableName = Nothing
        Me.SwRadioButton417.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton417.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton417.Name = "SwRadioButton417"
        Me.SwRadioButton417.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton417.TabIndex = 13
        Me.SwRadioButton417.Text = "Right"
        Me.SwRadioButton417.UseVisualStyleBackColor = False
        Me.SwRadioButton417.ZCheckedColor = 0
        Me.SwRadioButton417.ZColumnName = "tenhippsoas"
        Me.SwRadioButton417.ZControlId = 0
        Me.SwRadioButton417.ZDatabaseValue = Nothing
        Me.SwRadioButton417.ZFamily = 0
        Me.SwRadioButton417.ZIsKey = False
        Me.SwRadioButton417.ZSaveValue = Nothing
        Me.SwRadioButton417.ZTableName = Nothing
        Me.SwPanel126.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel126.Controls.Add(Me.SwRadioButton418)
        Me.SwPanel126.Controls.Add(Me.SwRadioButton419)
        Me.SwPanel126.Controls.Add(Me.SwRadioButton420)
        Me.SwPanel126.Location = New System.Drawing.Point(200, 32)
        Me.SwPanel126.Name = "SwPanel126"
        Me.SwPanel126.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel126.TabIndex = 357
        Me.SwPanel126.ZColumnName = ""
        Me.SwPanel126.ZPanelType = 1
        Me.SwRadioButton418.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton418.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton418.Name = "SwRadioButton418"
        Me.SwRadioButton418.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton418.TabIndex = 12
        Me.SwRadioButton418.Text = "Left"
        Me.SwRadioButton418.UseVisualStyleBackColor = False
        Me.SwRadioButton418.ZCheckedColor = 0
        Me.SwRadioButton418.ZColumnName = "tenhiping"
        Me.SwRadioButton418.ZControlId = 0
        Me.SwRadioButton418.ZDatabaseValue = Nothing
        Me.SwRadioButton418.ZFamily = 1
        Me.SwRadioButton418.ZIsKey = False
        Me.SwRadioButton418.ZSaveValue = Nothing
        Me.SwRadioButton418.ZTableName = Nothing
        Me.SwRadioButton419.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton419.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton419.Name = "SwRadioButton419"
        Me.SwRadioButton419.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton419.TabIndex = 14
        Me.SwRadioButton419.Text = "Both"
        Me.SwRadioButton419.UseVisualStyleBackColor = False
        Me.SwRadioButton419.ZCheckedColor = 0
        Me.SwRadioButton419.ZColumnName = "tenhiping"
        Me.SwRadioButton419.ZControlId = 0
        Me.SwRadioButton419.ZDatabaseValue = Nothing
        Me.SwRadioButton419.ZFamily = 0
        Me.SwRadioButton419.ZIsKey = False
        Me.SwRadioButton419.ZSaveValue = Nothing
        Me.SwRadioButton419.ZTableName = Nothing
        Me.SwRadioButton420.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton420.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton420.Name = "SwRadioButton420"
        Me.SwRadioButton420.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton420.TabIndex = 13
        Me.SwRadioButton420.Text = "Right"
        Me.SwRadioButton420.UseVisualStyleBackColor = False
        Me.SwRadioButton420.ZCheckedColor = 0
        Me.SwRadioButton420.ZColumnName = "tenhiping"
        Me.SwRadioButton420.ZControlId = 0
        Me.SwRadioButton420.ZDatabaseValue = Nothing
        Me.SwRadioButton420.ZFamily = 0
        Me.SwRadioButton420.ZIsKey = False
        Me.SwRadioButton420.ZSaveValue = Nothing
        Me.SwRadioButton420.ZTableName = Nothing
        Me.SwLabel184.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel184.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel184.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel184.Location = New System.Drawing.Point(8, 306)
        Me.SwLabel184.Name = "SwLabel184"
        Me.SwLabel184.Size = New System.Drawing.Size(200, 24)
        Me.SwLabel184.TabIndex = 356
        Me.SwLabel184.Text = "Myofascial Trigger Point"
        Me.SwLabel184.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel184.ZControlId = 0
        Me.SwLabel185.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel185.Location = New System.Drawing.Point(32, 203)
        Me.SwLabel185.Name = "SwLabel185"
        Me.SwLabel185.Size = New System.Drawing.Size(128, 23)
        Me.SwLabel185.TabIndex = 355
        Me.SwLabel185.Text = "Illio-tibial Band:"
        Me.SwLabel185.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel185.ZControlId = 0
        Me.SwLabel186.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel186.Location = New System.Drawing.Point(32, 179)
        Me.SwLabel186.Name = "SwLabel186"
        Me.SwLabel186.Size = New System.Drawing.Size(128, 23)
        Me.SwLabel186.TabIndex = 354
        Me.SwLabel186.Text = "Gluteus:"
        Me.SwLabel186.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel186.ZControlId = 0
        Me.SwLabel187.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel187.Location = New System.Drawing.Point(32, 228)
        Me.SwLabel187.Name = "SwLabel187"
        Me.SwLabel187.Size = New System.Drawing.Size(128, 23)
        Me.SwLabel187.TabIndex = 353
        Me.SwLabel187.Text = "Hamstrings:"
        Me.SwLabel187.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel187.ZControlId = 0
        Me.SwLabel188.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel188.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel188.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel188.Location = New System.Drawing.Point(8, 152)
        Me.SwLabel188.Name = "SwLabel188"
        Me.SwLabel188.Size = New System.Drawing.Size(200, 24)
        Me.SwLabel188.TabIndex = 352
        Me.SwLabel188.Text = "Increased Muscle Tone"
        Me.SwLabel188.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel188.ZControlId = 0
        Me.SwLabel189.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel189.Location = New System.Drawing.Point(32, 56)
        Me.SwLabel189.Name = "SwLabel189"
        Me.SwLabel189.Size = New System.Drawing.Size(128, 23)
        Me.SwLabel189.TabIndex = 351
        Me.SwLabel189.Text = "Illiopsoas:"
        Me.SwLabel189.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel189.ZControlId = 0
        Me.SwLabel190.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel190.Location = New System.Drawing.Point(32, 32)
        Me.SwLabel190.Name = "SwLabel190"
        Me.SwLabel190.Size = New System.Drawing.Size(176, 23)
        Me.SwLabel190.TabIndex = 350
        Me.SwLabel190.Text = "Inguinal Area:"
        Me.SwLabel190.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel190.ZControlId = 0
        Me.SwLabel191.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel191.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel191.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel191.Location = New System.Drawing.Point(8, 8)
        Me.SwLabel191.Name = "SwLabel191"
        Me.SwLabel191.Size = New System.Drawing.Size(120, 23)
        Me.SwLabel191.TabIndex = 349
        Me.SwLabel191.Text = "Tenderness"
        Me.SwLabel191.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel191.ZControlId = 0
        Me.TabPage2.Controls.Add(Me.TabControl2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 27)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(856, 513)
        Me.TabPage2.TabIndex = 6
        Me.TabPage2.Text = "Shoulder"
        Me.TabControl2.Controls.Add(Me.TabPage12)
        Me.TabControl2.Controls.Add(Me.TabPage13)
        Me.TabControl2.Controls.Add(Me.TabPage14)
        Me.TabControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl2.DrawMode = System.Windows.Forms.TabDrawMode.OwnerDrawFixed
        Me.TabControl2.Location = New System.Drawing.Point(0, 0)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(856, 513)
        Me.TabControl2.TabIndex = 344
        Me.TabPage12.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage12.Controls.Add(Me.SwTextBox1)
        Me.TabPage12.Controls.Add(Me.SwCheckBox116)
        Me.TabPage12.Controls.Add(Me.SwCheckBox126)
        Me.TabPage12.Controls.Add(Me.SwLabel40)
        Me.TabPage12.Controls.Add(Me.SwCycleButton53)
        Me.TabPage12.Controls.Add(Me.SwLabel55)
        Me.TabPage12.Controls.Add(Me.SwCycleButton55)
        Me.TabPage12.Controls.Add(Me.SwLabel54)
        Me.TabPage12.Controls.Add(Me.SwCycleButton57)
        Me.TabPage12.Controls.Add(Me.SwLabel53)
        Me.TabPage12.Controls.Add(Me.SwCycleButton45)
        Me.TabPage12.Controls.Add(Me.SwLabel52)
        Me.TabPage12.Controls.Add(Me.SwCycleButton47)
        Me.TabPage12.Controls.Add(Me.SwLabel51)
        Me.TabPage12.Controls.Add(Me.SwCycleButton49)
        Me.TabPage12.Controls.Add(Me.SwLabel50)
        Me.TabPage12.Controls.Add(Me.SwCycleButton51)
        Me.TabPage12.Controls.Add(Me.SwLabel49)
        Me.TabPage12.Controls.Add(Me.SwCycleButton33)
        Me.TabPage12.Controls.Add(Me.Panel9)
        Me.TabPage12.Controls.Add(Me.SwCycleButton35)
        Me.TabPage12.Controls.Add(Me.Panel21)
        Me.TabPage12.Controls.Add(Me.SwCycleButton41)
        Me.TabPage12.Controls.Add(Me.SwLabel41)
        Me.TabPage12.Controls.Add(Me.SwCycleButton43)
        Me.TabPage12.Controls.Add(Me.Panel7)
        Me.TabPage12.Controls.Add(Me.SwCheckBox30)
        Me.TabPage12.Controls.Add(Me.Panel6)
        Me.TabPage12.Controls.Add(Me.SwPanel74)
        Me.TabPage12.Controls.Add(Me.SwLabel38)
        Me.TabPage12.Controls.Add(Me.SwLabel117)
        Me.TabPage12.Controls.Add(Me.Panel5)
        Me.TabPage12.Controls.Add(Me.SwPanel19)
        Me.TabPage12.Controls.Add(Me.SwPanel37)
        Me.TabPage12.Controls.Add(Me.Panel3)
        Me.TabPage12.Controls.Add(Me.SwLabel15)
        Me.TabPage12.Controls.Add(Me.Panel2)
        Me.TabPage12.Controls.Add(Me.SwLabel14)
        Me.TabPage12.Controls.Add(Me.Panel1)
        Me.TabPage12.Controls.Add(Me.Panel20)
        Me.TabPage12.Controls.Add(Me.SwLabel35)
        Me.TabPage12.Controls.Add(Me.Panel8)
        Me.TabPage12.Controls.Add(Me.SwLabel30)
        Me.TabPage12.Location = New System.Drawing.Point(4, 27)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage12.Size = New System.Drawing.Size(848, 482)
        Me.TabPage12.TabIndex = 0
        Me.TabPage12.Text = "Tenderness"
        Me.SwTextBox1.BackColor = System.Drawing.Color.PapayaWhip
        Me.SwTextBox1.EnableSpellChecking = False
        Me.SwTextBox1.Location = New System.Drawing.Point(102, 427)
        Me.SwTextBox1.MaxLength = 2000
        Me.SwTextBox1.Multiline = True
        Me.SwTextBox1.Name = "SwTextBox1"
        Me.SwTextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SwTextBox1.Size = New System.Drawing.Size(424, 48)
        Me.SwTextBox1.TabIndex = 204
        Me.SwTextBox1.Z_Val_FieldReference = Nothing
        Me.SwTextBox1.Z_Val_MaskEdit = ""
        Me.SwTextBox1.Z_Val_RegExPattern = CType(0, Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes)
        Me.SwTextBox1.Z_Val_Required = False
        Me.SwTextBox1.Z_Val_ShowErrorIcon = False
        Me.SwTextBox1.Z_Val_ValidationMode = CType(0, Melralin.Solutions.swWindowControls.swTextBox.ValidationModes)
        Me.SwTextBox1.Z_Val_ValidText = Nothing
        Me.SwTextBox1.ZColumnName = "swellshoar"
        Me.SwTextBox1.ZControlId = 0
        Me.SwTextBox1.ZDataType = Nothing
        Me.SwTextBox1.ZIsKey = False
        Me.SwTextBox1.ZNotesMiscKey = False
        Me.SwTextBox1.ZScreenPartId = 13
        Me.SwTextBox1.ZTableName = Nothing
        Me.SwCheckBox116.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox116.ForeColor = System.Drawing.Color.LimeGreen
        Me.SwCheckBox116.Location = New System.Drawing.Point(344, 4)
        Me.SwCheckBox116.Name = "SwCheckBox116"
        Me.SwCheckBox116.Size = New System.Drawing.Size(112, 24)
        Me.SwCheckBox116.TabIndex = 399
        Me.SwCheckBox116.Text = "WNL Right"
        Me.SwCheckBox116.UseVisualStyleBackColor = False
        Me.SwCheckBox116.ZCheckedColor = 0
        Me.SwCheckBox116.ZColumnName = "tenshownl_r"
        Me.SwCheckBox116.ZControlId = 0
        Me.SwCheckBox116.ZDatabaseValue = Nothing
        Me.SwCheckBox116.ZIsKey = False
        Me.SwCheckBox116.ZSaveValue = "Y"
        Me.SwCheckBox116.ZTableName = Nothing
        Me.SwCheckBox126.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox126.ForeColor = System.Drawing.Color.LimeGreen
        Me.SwCheckBox126.Location = New System.Drawing.Point(198, 4)
        Me.SwCheckBox126.Name = "SwCheckBox126"
        Me.SwCheckBox126.Size = New System.Drawing.Size(127, 24)
        Me.SwCheckBox126.TabIndex = 398
        Me.SwCheckBox126.Text = "WNL Left"
        Me.SwCheckBox126.UseVisualStyleBackColor = False
        Me.SwCheckBox126.ZCheckedColor = 0
        Me.SwCheckBox126.ZColumnName = "tenshownl_l"
        Me.SwCheckBox126.ZControlId = 0
        Me.SwCheckBox126.ZDatabaseValue = Nothing
        Me.SwCheckBox126.ZIsKey = False
        Me.SwCheckBox126.ZSaveValue = "Y"
        Me.SwCheckBox126.ZTableName = Nothing
        Me.SwLabel40.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel40.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel40.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel40.Location = New System.Drawing.Point(6, 3)
        Me.SwLabel40.Name = "SwLabel40"
        Me.SwLabel40.Size = New System.Drawing.Size(100, 24)
        Me.SwLabel40.TabIndex = 48
        Me.SwLabel40.Text = "Tenderness:"
        Me.SwLabel40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel40.ZControlId = 0
        Me.SwCycleButton53.ButtonType = 1
        Me.SwCycleButton53.Location = New System.Drawing.Point(438, 347)
        Me.SwCycleButton53.Name = "SwCycleButton53"
        Me.SwCycleButton53.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton53.TabIndex = 343
        Me.SwCycleButton53.Text = "Grade ?"
        Me.SwCycleButton53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton53.ZColumnName = "tenshobig_det"
        Me.SwCycleButton53.ZDatabaseValue = ""
        Me.SwLabel55.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel55.Location = New System.Drawing.Point(30, 27)
        Me.SwLabel55.Name = "SwLabel55"
        Me.SwLabel55.Size = New System.Drawing.Size(136, 23)
        Me.SwLabel55.TabIndex = 54
        Me.SwLabel55.Text = "Teres Major:"
        Me.SwLabel55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel55.ZControlId = 0
        Me.SwCycleButton55.ButtonType = 1
        Me.SwCycleButton55.Location = New System.Drawing.Point(438, 315)
        Me.SwCycleButton55.Name = "SwCycleButton55"
        Me.SwCycleButton55.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton55.TabIndex = 341
        Me.SwCycleButton55.Text = "Grade ?"
        Me.SwCycleButton55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton55.ZColumnName = "tenshobur_det"
        Me.SwCycleButton55.ZDatabaseValue = ""
        Me.SwLabel54.BackColor = System.Drawing.Color.Transparent
    End Sub

End Class
