Partial Public Class SOAPSubjective
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart22()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SOAPSubjective))
        'SwRadioButton235
        '
        Me.SwRadioButton235.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton235.TabIndex = 57
        Me.SwRadioButton235.Text = "1"
        Me.SwRadioButton235.UseVisualStyleBackColor = False
        Me.SwRadioButton235.ZCheckedColor = -1
        Me.SwRadioButton235.ZColumnName = ""
        Me.SwRadioButton235.ZControlId = 0
        Me.SwRadioButton235.ZDatabaseValue = ""
        Me.SwRadioButton235.ZFamily = 0
        Me.SwRadioButton235.ZIsKey = False
        Me.SwRadioButton235.ZSaveValue = ""
        Me.SwRadioButton235.ZTableName = Nothing
        '
        'SwRadioButton236
        '
        Me.SwRadioButton236.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton236.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton236.Name = "SwRadioButton236"
        Me.SwRadioButton236.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton236.TabIndex = 58
        Me.SwRadioButton236.Text = "2"
        Me.SwRadioButton236.UseVisualStyleBackColor = False
        Me.SwRadioButton236.ZCheckedColor = -1
        Me.SwRadioButton236.ZColumnName = ""
        Me.SwRadioButton236.ZControlId = 0
        Me.SwRadioButton236.ZDatabaseValue = ""
        Me.SwRadioButton236.ZFamily = 0
        Me.SwRadioButton236.ZIsKey = False
        Me.SwRadioButton236.ZSaveValue = ""
        Me.SwRadioButton236.ZTableName = Nothing
        '
        'SwRadioButton237
        '
        Me.SwRadioButton237.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton237.Location = New System.Drawing.Point(8, 0)
        Me.SwRadioButton237.Name = "SwRadioButton237"
        Me.SwRadioButton237.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton237.TabIndex = 60
        Me.SwRadioButton237.Text = "0"
        Me.SwRadioButton237.UseVisualStyleBackColor = False
        Me.SwRadioButton237.ZCheckedColor = -1
        Me.SwRadioButton237.ZColumnName = ""
        Me.SwRadioButton237.ZControlId = 0
        Me.SwRadioButton237.ZDatabaseValue = ""
        Me.SwRadioButton237.ZFamily = 1
        Me.SwRadioButton237.ZIsKey = False
        Me.SwRadioButton237.ZSaveValue = ""
        Me.SwRadioButton237.ZTableName = Nothing
        '
        'SwRadioButton238
        '
        Me.SwRadioButton238.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton238.Location = New System.Drawing.Point(104, 0)
        Me.SwRadioButton238.Name = "SwRadioButton238"
        Me.SwRadioButton238.Size = New System.Drawing.Size(40, 32)
        Me.SwRadioButton238.TabIndex = 59
        Me.SwRadioButton238.Text = "3"
        Me.SwRadioButton238.UseVisualStyleBackColor = False
        Me.SwRadioButton238.ZCheckedColor = -1
        Me.SwRadioButton238.ZColumnName = ""
        Me.SwRadioButton238.ZControlId = 0
        Me.SwRadioButton238.ZDatabaseValue = ""
        Me.SwRadioButton238.ZFamily = 0
        Me.SwRadioButton238.ZIsKey = False
        Me.SwRadioButton238.ZSaveValue = ""
        Me.SwRadioButton238.ZTableName = Nothing
        '
        'SwLabel58
        '
        Me.SwLabel58.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel58.Location = New System.Drawing.Point(8, 32)
        Me.SwLabel58.Name = "SwLabel58"
        Me.SwLabel58.Size = New System.Drawing.Size(104, 32)
        Me.SwLabel58.TabIndex = 164
        Me.SwLabel58.Text = "Pain Today:"
        Me.SwLabel58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel58.ZControlId = 0
        '
        'pnlF18
        '
        Me.pnlF18.BackColor = System.Drawing.Color.Transparent
        Me.pnlF18.Controls.Add(Me.SwRadioButton239)
        Me.pnlF18.Controls.Add(Me.SwRadioButton240)
        Me.pnlF18.Controls.Add(Me.SwRadioButton241)
        Me.pnlF18.Location = New System.Drawing.Point(136, 0)
        Me.pnlF18.Name = "pnlF18"
        Me.pnlF18.Size = New System.Drawing.Size(232, 32)
        Me.pnlF18.TabIndex = 143
        Me.pnlF18.ZColumnName = ""
        Me.pnlF18.ZPanelType = 1
        '
        'SwRadioButton239
        '
        Me.SwRadioButton239.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton239.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton239.Name = "SwRadioButton239"
        Me.SwRadioButton239.Size = New System.Drawing.Size(77, 32)
        Me.SwRadioButton239.TabIndex = 47
        Me.SwRadioButton239.Text = "Worse"
        Me.SwRadioButton239.UseVisualStyleBackColor = False
        Me.SwRadioButton239.ZCheckedColor = 3
        Me.SwRadioButton239.ZColumnName = ""
        Me.SwRadioButton239.ZControlId = 0
        Me.SwRadioButton239.ZDatabaseValue = "Worse"
        Me.SwRadioButton239.ZFamily = 0
        Me.SwRadioButton239.ZIsKey = False
        Me.SwRadioButton239.ZSaveValue = ""
        Me.SwRadioButton239.ZTableName = Nothing
        '
        'SwRadioButton240
        '
        Me.SwRadioButton240.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton240.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton240.Name = "SwRadioButton240"
        Me.SwRadioButton240.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton240.TabIndex = 46
        Me.SwRadioButton240.Text = "Same"
        Me.SwRadioButton240.UseVisualStyleBackColor = False
        Me.SwRadioButton240.ZCheckedColor = 2
        Me.SwRadioButton240.ZColumnName = ""
        Me.SwRadioButton240.ZControlId = 0
        Me.SwRadioButton240.ZDatabaseValue = "Same"
        Me.SwRadioButton240.ZFamily = 0
        Me.SwRadioButton240.ZIsKey = False
        Me.SwRadioButton240.ZSaveValue = ""
        Me.SwRadioButton240.ZTableName = Nothing
        '
        'SwRadioButton241
        '
        Me.SwRadioButton241.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton241.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton241.Name = "SwRadioButton241"
        Me.SwRadioButton241.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton241.TabIndex = 45
        Me.SwRadioButton241.Text = "Better"
        Me.SwRadioButton241.UseVisualStyleBackColor = False
        Me.SwRadioButton241.ZCheckedColor = 1
        Me.SwRadioButton241.ZColumnName = ""
        Me.SwRadioButton241.ZControlId = 0
        Me.SwRadioButton241.ZDatabaseValue = "Better"
        Me.SwRadioButton241.ZFamily = 1
        Me.SwRadioButton241.ZIsKey = False
        Me.SwRadioButton241.ZSaveValue = ""
        Me.SwRadioButton241.ZTableName = Nothing
        '
        'XpComplaint17
        '
        Me.XpComplaint17.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpComplaint17.AnimationRate = 50
        Me.XpComplaint17.BackColor = System.Drawing.Color.Transparent
        Me.XpComplaint17.CaptionCornerType = UIComponents.CornerType.Top
        Me.XpComplaint17.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint17.CaptionGradient.Start = System.Drawing.Color.White
        Me.XpComplaint17.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint17.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint17.Controls.Add(Me.ItemLayoutPanel15)
        Me.XpComplaint17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XpComplaint17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpComplaint17.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpComplaint17.ImageItems.ImageSet = Nothing
        Me.XpComplaint17.Location = New System.Drawing.Point(8, 1688)
        Me.XpComplaint17.Name = "XpComplaint17"
        Me.XpComplaint17.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint17.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint17.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint17.Size = New System.Drawing.Size(639, 100)
        Me.XpComplaint17.TabIndex = 15
        Me.XpComplaint17.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.XpComplaint17.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint17.VertAlignment = System.Drawing.StringAlignment.Center
        '
        'ItemLayoutPanel15
        '
        Me.ItemLayoutPanel15.AutoSize = True
        Me.ItemLayoutPanel15.BackColor = System.Drawing.Color.Transparent
        Me.ItemLayoutPanel15.BackgroundStyle = UIComponents.BackgroundStyle.Clear
        Me.ItemLayoutPanel15.Controls.Add(Me.pbShowDetails17)
        Me.ItemLayoutPanel15.Controls.Add(Me.pbComplaintDetails17)
        Me.ItemLayoutPanel15.Controls.Add(Me.SwLabel59)
        Me.ItemLayoutPanel15.Controls.Add(Me.SwLabel60)
        Me.ItemLayoutPanel15.Controls.Add(Me.pnlP17)
        Me.ItemLayoutPanel15.Controls.Add(Me.SwLabel61)
        Me.ItemLayoutPanel15.Controls.Add(Me.pnlF17)
        Me.ItemLayoutPanel15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemLayoutPanel15.Location = New System.Drawing.Point(2, 35)
        Me.ItemLayoutPanel15.Name = "ItemLayoutPanel15"
        Me.ItemLayoutPanel15.PanelGradient = CType(resources.GetObject("ItemLayoutPanel15.PanelGradient"), UIComponents.GradientColor)
        Me.ItemLayoutPanel15.Size = New System.Drawing.Size(635, 72)
        Me.ItemLayoutPanel15.TabIndex = 145
        '
        'pbShowDetails17
        '
        Me.pbShowDetails17.Location = New System.Drawing.Point(392, 4)
        Me.pbShowDetails17.Name = "pbShowDetails17"
        Me.pbShowDetails17.Size = New System.Drawing.Size(112, 24)
        Me.pbShowDetails17.TabIndex = 170
        Me.pbShowDetails17.Text = "Show Details"
        Me.pbShowDetails17.ZControlId = 0
        '
        'pbComplaintDetails17
        '
        Me.pbComplaintDetails17.Location = New System.Drawing.Point(520, 4)
        Me.pbComplaintDetails17.Name = "pbComplaintDetails17"
        Me.pbComplaintDetails17.Size = New System.Drawing.Size(104, 24)
        Me.pbComplaintDetails17.TabIndex = 168
        Me.pbComplaintDetails17.Text = "Edit Details"
        Me.pbComplaintDetails17.ZControlId = 0
        '
        'SwLabel59
        '
        Me.SwLabel59.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel59.Location = New System.Drawing.Point(8, 0)
        Me.SwLabel59.Name = "SwLabel59"
        Me.SwLabel59.Size = New System.Drawing.Size(72, 32)
        Me.SwLabel59.TabIndex = 167
        Me.SwLabel59.Text = "Feeling:"
        Me.SwLabel59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel59.ZControlId = 0
        '
        'SwLabel60
        '
        Me.SwLabel60.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel60.Location = New System.Drawing.Point(536, 32)
        Me.SwLabel60.Name = "SwLabel60"
        Me.SwLabel60.Size = New System.Drawing.Size(112, 32)
        Me.SwLabel60.TabIndex = 166
        Me.SwLabel60.Text = "(Excruciating)"
        Me.SwLabel60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel60.ZControlId = 0
        '
        'pnlP17
        '
        Me.pnlP17.BackColor = System.Drawing.Color.Transparent
        Me.pnlP17.Controls.Add(Me.SwPanel76)
        Me.pnlP17.Controls.Add(Me.SwPanel77)
        Me.pnlP17.Controls.Add(Me.SwPanel78)
        Me.pnlP17.Controls.Add(Me.SwRadioButton242)
        Me.pnlP17.Controls.Add(Me.SwRadioButton243)
        Me.pnlP17.Controls.Add(Me.SwRadioButton244)
        Me.pnlP17.Controls.Add(Me.SwRadioButton245)
        Me.pnlP17.Controls.Add(Me.SwRadioButton246)
        Me.pnlP17.Controls.Add(Me.SwRadioButton247)
        Me.pnlP17.Controls.Add(Me.SwRadioButton248)
        Me.pnlP17.Controls.Add(Me.SwRadioButton249)
        Me.pnlP17.Controls.Add(Me.SwRadioButton250)
        Me.pnlP17.Controls.Add(Me.SwRadioButton251)
        Me.pnlP17.Controls.Add(Me.SwRadioButton252)
        Me.pnlP17.Location = New System.Drawing.Point(128, 32)
        Me.pnlP17.Name = "pnlP17"
        Me.pnlP17.Size = New System.Drawing.Size(416, 32)
        Me.pnlP17.TabIndex = 165
        Me.pnlP17.ZColumnName = ""
        Me.pnlP17.ZPanelType = 1
        '
        'SwPanel76
        '
        Me.SwPanel76.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwPanel76.Location = New System.Drawing.Point(0, 0)
        Me.SwPanel76.Name = "SwPanel76"
        Me.SwPanel76.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel76.TabIndex = 67
        Me.SwPanel76.ZColumnName = ""
        Me.SwPanel76.ZPanelType = 1
        '
        'SwPanel77
        '
        Me.SwPanel77.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwPanel77.Location = New System.Drawing.Point(144, 0)
        Me.SwPanel77.Name = "SwPanel77"
        Me.SwPanel77.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel77.TabIndex = 169
        Me.SwPanel77.ZColumnName = ""
        Me.SwPanel77.ZPanelType = 1
        '
        'SwPanel78
        '
        Me.SwPanel78.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwPanel78.Location = New System.Drawing.Point(288, 0)
        Me.SwPanel78.Name = "SwPanel78"
        Me.SwPanel78.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel78.TabIndex = 169
        Me.SwPanel78.ZColumnName = ""
        Me.SwPanel78.ZPanelType = 1
        '
        'SwRadioButton242
        '
        Me.SwRadioButton242.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton242.Location = New System.Drawing.Point(296, 0)
        Me.SwRadioButton242.Name = "SwRadioButton242"
        Me.SwRadioButton242.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton242.TabIndex = 64
        Me.SwRadioButton242.Text = "8"
        Me.SwRadioButton242.UseVisualStyleBackColor = False
        Me.SwRadioButton242.ZCheckedColor = -1
        Me.SwRadioButton242.ZColumnName = ""
        Me.SwRadioButton242.ZControlId = 0
        Me.SwRadioButton242.ZDatabaseValue = ""
        Me.SwRadioButton242.ZFamily = 0
        Me.SwRadioButton242.ZIsKey = False
        Me.SwRadioButton242.ZSaveValue = ""
        Me.SwRadioButton242.ZTableName = Nothing
        '
        'SwRadioButton243
        '
        Me.SwRadioButton243.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton243.Location = New System.Drawing.Point(360, 0)
        Me.SwRadioButton243.Name = "SwRadioButton243"
        Me.SwRadioButton243.Size = New System.Drawing.Size(48, 32)
        Me.SwRadioButton243.TabIndex = 66
        Me.SwRadioButton243.Text = "10"
        Me.SwRadioButton243.UseVisualStyleBackColor = False
        Me.SwRadioButton243.ZCheckedColor = -1
        Me.SwRadioButton243.ZColumnName = ""
        Me.SwRadioButton243.ZControlId = 0
        Me.SwRadioButton243.ZDatabaseValue = ""
        Me.SwRadioButton243.ZFamily = 0
        Me.SwRadioButton243.ZIsKey = False
        Me.SwRadioButton243.ZSaveValue = ""
        Me.SwRadioButton243.ZTableName = Nothing
        '
        'SwRadioButton244
        '
        Me.SwRadioButton244.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton244.Location = New System.Drawing.Point(328, 0)
        Me.SwRadioButton244.Name = "SwRadioButton244"
        Me.SwRadioButton244.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton244.TabIndex = 65
        Me.SwRadioButton244.Text = "9"
        Me.SwRadioButton244.UseVisualStyleBackColor = False
        Me.SwRadioButton244.ZCheckedColor = -1
        Me.SwRadioButton244.ZColumnName = ""
        Me.SwRadioButton244.ZControlId = 0
        Me.SwRadioButton244.ZDatabaseValue = ""
        Me.SwRadioButton244.ZFamily = 0
        Me.SwRadioButton244.ZIsKey = False
        Me.SwRadioButton244.ZSaveValue = ""
        Me.SwRadioButton244.ZTableName = Nothing
        '
        'SwRadioButton245
        '
        Me.SwRadioButton245.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton245.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton245.Name = "SwRadioButton245"
        Me.SwRadioButton245.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton245.TabIndex = 60
        Me.SwRadioButton245.Text = "4"
        Me.SwRadioButton245.UseVisualStyleBackColor = False
        Me.SwRadioButton245.ZCheckedColor = -1
        Me.SwRadioButton245.ZColumnName = ""
        Me.SwRadioButton245.ZControlId = 0
        Me.SwRadioButton245.ZDatabaseValue = ""
        Me.SwRadioButton245.ZFamily = 0
        Me.SwRadioButton245.ZIsKey = False
        Me.SwRadioButton245.ZSaveValue = ""
        Me.SwRadioButton245.ZTableName = Nothing
        '
        'SwRadioButton246
        '
        Me.SwRadioButton246.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton246.Location = New System.Drawing.Point(248, 0)
        Me.SwRadioButton246.Name = "SwRadioButton246"
        Me.SwRadioButton246.Size = New System.Drawing.Size(40, 32)
        Me.SwRadioButton246.TabIndex = 63
        Me.SwRadioButton246.Text = "7"
        Me.SwRadioButton246.UseVisualStyleBackColor = False
        Me.SwRadioButton246.ZCheckedColor = -1
        Me.SwRadioButton246.ZColumnName = ""
        Me.SwRadioButton246.ZControlId = 0
        Me.SwRadioButton246.ZDatabaseValue = ""
        Me.SwRadioButton246.ZFamily = 0
        Me.SwRadioButton246.ZIsKey = False
        Me.SwRadioButton246.ZSaveValue = ""
        Me.SwRadioButton246.ZTableName = Nothing
        '
        'SwRadioButton247
        '
        Me.SwRadioButton247.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton247.Location = New System.Drawing.Point(216, 0)
        Me.SwRadioButton247.Name = "SwRadioButton247"
        Me.SwRadioButton247.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton247.TabIndex = 62
        Me.SwRadioButton247.Text = "6"
        Me.SwRadioButton247.UseVisualStyleBackColor = False
        Me.SwRadioButton247.ZCheckedColor = -1
        Me.SwRadioButton247.ZColumnName = ""
        Me.SwRadioButton247.ZControlId = 0
        Me.SwRadioButton247.ZDatabaseValue = ""
        Me.SwRadioButton247.ZFamily = 0
        Me.SwRadioButton247.ZIsKey = False
        Me.SwRadioButton247.ZSaveValue = ""
        Me.SwRadioButton247.ZTableName = Nothing
        '
        'SwRadioButton248
        '
        Me.SwRadioButton248.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton248.Location = New System.Drawing.Point(184, 0)
        Me.SwRadioButton248.Name = "SwRadioButton248"
        Me.SwRadioButton248.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton248.TabIndex = 61
        Me.SwRadioButton248.Text = "5"
        Me.SwRadioButton248.UseVisualStyleBackColor = False
        Me.SwRadioButton248.ZCheckedColor = -1
        Me.SwRadioButton248.ZColumnName = ""
        Me.SwRadioButton248.ZControlId = 0
        Me.SwRadioButton248.ZDatabaseValue = ""
        Me.SwRadioButton248.ZFamily = 0
        Me.SwRadioButton248.ZIsKey = False
        Me.SwRadioButton248.ZSaveValue = ""
        Me.SwRadioButton248.ZTableName = Nothing
        '
        'SwRadioButton249
        '
        Me.SwRadioButton249.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton249.Location = New System.Drawing.Point(40, 0)
        Me.SwRadioButton249.Name = "SwRadioButton249"
        Me.SwRadioButton249.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton249.TabIndex = 57
        Me.SwRadioButton249.Text = "1"
        Me.SwRadioButton249.UseVisualStyleBackColor = False
        Me.SwRadioButton249.ZCheckedColor = -1
        Me.SwRadioButton249.ZColumnName = ""
        Me.SwRadioButton249.ZControlId = 0
        Me.SwRadioButton249.ZDatabaseValue = ""
        Me.SwRadioButton249.ZFamily = 0
        Me.SwRadioButton249.ZIsKey = False
        Me.SwRadioButton249.ZSaveValue = ""
        Me.SwRadioButton249.ZTableName = Nothing
        '
        'SwRadioButton250
        '
        Me.SwRadioButton250.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton250.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton250.Name = "SwRadioButton250"
        Me.SwRadioButton250.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton250.TabIndex = 58
        Me.SwRadioButton250.Text = "2"
        Me.SwRadioButton250.UseVisualStyleBackColor = False
        Me.SwRadioButton250.ZCheckedColor = -1
        Me.SwRadioButton250.ZColumnName = ""
        Me.SwRadioButton250.ZControlId = 0
        Me.SwRadioButton250.ZDatabaseValue = ""
        Me.SwRadioButton250.ZFamily = 0
        Me.SwRadioButton250.ZIsKey = False
        Me.SwRadioButton250.ZSaveValue = ""
        Me.SwRadioButton250.ZTableName = Nothing
        '
        'SwRadioButton251
        '
        Me.SwRadioButton251.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton251.Location = New System.Drawing.Point(8, 0)
        Me.SwRadioButton251.Name = "SwRadioButton251"
        Me.SwRadioButton251.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton251.TabIndex = 60
        Me.SwRadioButton251.Text = "0"
        Me.SwRadioButton251.UseVisualStyleBackColor = False
        Me.SwRadioButton251.ZCheckedColor = -1
        Me.SwRadioButton251.ZColumnName = ""
        Me.SwRadioButton251.ZControlId = 0
        Me.SwRadioButton251.ZDatabaseValue = ""
        Me.SwRadioButton251.ZFamily = 1
        Me.SwRadioButton251.ZIsKey = False
        Me.SwRadioButton251.ZSaveValue = ""
        Me.SwRadioButton251.ZTableName = Nothing
        '
        'SwRadioButton252
        '
        Me.SwRadioButton252.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton252.Location = New System.Drawing.Point(104, 0)
        Me.SwRadioButton252.Name = "SwRadioButton252"
        Me.SwRadioButton252.Size = New System.Drawing.Size(40, 32)
        Me.SwRadioButton252.TabIndex = 59
        Me.SwRadioButton252.Text = "3"
        Me.SwRadioButton252.UseVisualStyleBackColor = False
        Me.SwRadioButton252.ZCheckedColor = -1
        Me.SwRadioButton252.ZColumnName = ""
        Me.SwRadioButton252.ZControlId = 0
        Me.SwRadioButton252.ZDatabaseValue = ""
        Me.SwRadioButton252.ZFamily = 0
        Me.SwRadioButton252.ZIsKey = False
        Me.SwRadioButton252.ZSaveValue = ""
        Me.SwRadioButton252.ZTableName = Nothing
        '
        'SwLabel61
        '
        Me.SwLabel61.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel61.Location = New System.Drawing.Point(8, 32)
        Me.SwLabel61.Name = "SwLabel61"
        Me.SwLabel61.Size = New System.Drawing.Size(104, 32)
        Me.SwLabel61.TabIndex = 164
        Me.SwLabel61.Text = "Pain Today:"
        Me.SwLabel61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel61.ZControlId = 0
        '
        'pnlF17
        '
        Me.pnlF17.BackColor = System.Drawing.Color.Transparent
        Me.pnlF17.Controls.Add(Me.SwRadioButton253)
        Me.pnlF17.Controls.Add(Me.SwRadioButton254)
        Me.pnlF17.Controls.Add(Me.SwRadioButton255)
        Me.pnlF17.Location = New System.Drawing.Point(136, 0)
        Me.pnlF17.Name = "pnlF17"
        Me.pnlF17.Size = New System.Drawing.Size(232, 32)
        Me.pnlF17.TabIndex = 143
        Me.pnlF17.ZColumnName = ""
        Me.pnlF17.ZPanelType = 1
        '
        'SwRadioButton253
        '
        Me.SwRadioButton253.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton253.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton253.Name = "SwRadioButton253"
        Me.SwRadioButton253.Size = New System.Drawing.Size(77, 32)
        Me.SwRadioButton253.TabIndex = 47
        Me.SwRadioButton253.Text = "Worse"
        Me.SwRadioButton253.UseVisualStyleBackColor = False
        Me.SwRadioButton253.ZCheckedColor = 3
        Me.SwRadioButton253.ZColumnName = ""
        Me.SwRadioButton253.ZControlId = 0
        Me.SwRadioButton253.ZDatabaseValue = "Worse"
        Me.SwRadioButton253.ZFamily = 0
        Me.SwRadioButton253.ZIsKey = False
        Me.SwRadioButton253.ZSaveValue = ""
        Me.SwRadioButton253.ZTableName = Nothing
        '
        'SwRadioButton254
        '
        Me.SwRadioButton254.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton254.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton254.Name = "SwRadioButton254"
        Me.SwRadioButton254.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton254.TabIndex = 46
        Me.SwRadioButton254.Text = "Same"
        Me.SwRadioButton254.UseVisualStyleBackColor = False
        Me.SwRadioButton254.ZCheckedColor = 2
        Me.SwRadioButton254.ZColumnName = ""
        Me.SwRadioButton254.ZControlId = 0
        Me.SwRadioButton254.ZDatabaseValue = "Same"
        Me.SwRadioButton254.ZFamily = 0
        Me.SwRadioButton254.ZIsKey = False
        Me.SwRadioButton254.ZSaveValue = ""
        Me.SwRadioButton254.ZTableName = Nothing
        '
        'SwRadioButton255
        '
        Me.SwRadioButton255.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton255.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton255.Name = "SwRadioButton255"
        Me.SwRadioButton255.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton255.TabIndex = 45
        Me.SwRadioButton255.Text = "Better"
        Me.SwRadioButton255.UseVisualStyleBackColor = False
        Me.SwRadioButton255.ZCheckedColor = 1
        Me.SwRadioButton255.ZColumnName = ""
        Me.SwRadioButton255.ZControlId = 0
        Me.SwRadioButton255.ZDatabaseValue = "Better"
        Me.SwRadioButton255.ZFamily = 1
        Me.SwRadioButton255.ZIsKey = False
        Me.SwRadioButton255.ZSaveValue = ""
        Me.SwRadioButton255.ZTableName = Nothing
        '
        'XpComplaint16
        '
        Me.XpComplaint16.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpComplaint16.AnimationRate = 50
        Me.XpComplaint16.BackColor = System.Drawing.Color.Transparent
        Me.XpComplaint16.CaptionCornerType = UIComponents.CornerType.Top
        Me.XpComplaint16.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint16.CaptionGradient.Start = System.Drawing.Color.White
        Me.XpComplaint16.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint16.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint16.Controls.Add(Me.ItemLayoutPanel16)
        Me.XpComplaint16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XpComplaint16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpComplaint16.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpComplaint16.ImageItems.ImageSet = Nothing
        Me.XpComplaint16.Location = New System.Drawing.Point(8, 1584)
        Me.XpComplaint16.Name = "XpComplaint16"
        Me.XpComplaint16.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint16.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint16.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint16.Size = New System.Drawing.Size(639, 100)
        Me.XpComplaint16.TabIndex = 14
        Me.XpComplaint16.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.XpComplaint16.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint16.VertAlignment = System.Drawing.StringAlignment.Center
        '
        'ItemLayoutPanel16
        '
        Me.ItemLayoutPanel16.AutoSize = True
        Me.ItemLayoutPanel16.BackColor = System.Drawing.Color.Transparent
        Me.ItemLayoutPanel16.BackgroundStyle = UIComponents.BackgroundStyle.Clear
        Me.ItemLayoutPanel16.Controls.Add(Me.pbShowDetails16)
        Me.ItemLayoutPanel16.Controls.Add(Me.pbComplaintDetails16)
        Me.ItemLayoutPanel16.Controls.Add(Me.SwLabel62)
        Me.ItemLayoutPanel16.Controls.Add(Me.SwLabel63)
        Me.ItemLayoutPanel16.Controls.Add(Me.pnlP16)
        Me.ItemLayoutPanel16.Controls.Add(Me.SwLabel64)
        Me.ItemLayoutPanel16.Controls.Add(Me.pnlF16)
        Me.ItemLayoutPanel16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemLayoutPanel16.Location = New System.Drawing.Point(2, 35)
        Me.ItemLayoutPanel16.Name = "ItemLayoutPanel16"
        Me.ItemLayoutPanel16.PanelGradient = CType(resources.GetObject("ItemLayoutPanel16.PanelGradient"), UIComponents.GradientColor)
        Me.ItemLayoutPanel16.Size = New System.Drawing.Size(635, 72)
        Me.ItemLayoutPanel16.TabIndex = 145
        '
        'pbShowDetails16
        '
        Me.pbShowDetails16.Location = New System.Drawing.Point(392, 4)
        Me.pbShowDetails16.Name = "pbShowDetails16"
        Me.pbShowDetails16.Size = New System.Drawing.Size(112, 24)
        Me.pbShowDetails16.TabIndex = 171
        Me.pbShowDetails16.Text = "Show Details"
        Me.pbShowDetails16.ZControlId = 0
        '
        'pbComplaintDetails16
        '
        Me.pbComplaintDetails16.Location = New System.Drawing.Point(520, 4)
        Me.pbComplaintDetails16.Name = "pbComplaintDetails16"
        Me.pbComplaintDetails16.Size = New System.Drawing.Size(104, 24)
        Me.pbComplaintDetails16.TabIndex = 168
        Me.pbComplaintDetails16.Text = "Edit Details"
        Me.pbComplaintDetails16.ZControlId = 0
        '
        'SwLabel62
        '
        Me.SwLabel62.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel62.Location = New System.Drawing.Point(8, 0)
        Me.SwLabel62.Name = "SwLabel62"
        Me.SwLabel62.Size = New System.Drawing.Size(72, 32)
        Me.SwLabel62.TabIndex = 167
        Me.SwLabel62.Text = "Feeling:"
        Me.SwLabel62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel62.ZControlId = 0
        '
        'SwLabel63
        '
        Me.SwLabel63.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel63.Location = New System.Drawing.Point(536, 32)
        Me.SwLabel63.Name = "SwLabel63"
        Me.SwLabel63.Size = New System.Drawing.Size(112, 32)
        Me.SwLabel63.TabIndex = 166
        Me.SwLabel63.Text = "(Excruciating)"
        Me.SwLabel63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel63.ZControlId = 0
        '
        'pnlP16
        '
        Me.pnlP16.BackColor = System.Drawing.Color.Transparent
        Me.pnlP16.Controls.Add(Me.SwPanel81)
        Me.pnlP16.Controls.Add(Me.SwPanel82)
        Me.pnlP16.Controls.Add(Me.SwPanel83)
        Me.pnlP16.Controls.Add(Me.SwRadioButton256)
        Me.pnlP16.Controls.Add(Me.SwRadioButton257)
        Me.pnlP16.Controls.Add(Me.SwRadioButton258)
        Me.pnlP16.Controls.Add(Me.SwRadioButton259)
        Me.pnlP16.Controls.Add(Me.SwRadioButton260)
        Me.pnlP16.Controls.Add(Me.SwRadioButton261)
        Me.pnlP16.Controls.Add(Me.SwRadioButton262)
        Me.pnlP16.Controls.Add(Me.SwRadioButton263)
        Me.pnlP16.Controls.Add(Me.SwRadioButton264)
        Me.pnlP16.Controls.Add(Me.SwRadioButton265)
        Me.pnlP16.Controls.Add(Me.SwRadioButton266)
        Me.pnlP16.Location = New System.Drawing.Point(128, 32)
        Me.pnlP16.Name = "pnlP16"
        Me.pnlP16.Size = New System.Drawing.Size(416, 32)
        Me.pnlP16.TabIndex = 165
        Me.pnlP16.ZColumnName = ""
        Me.pnlP16.ZPanelType = 1
        '
        'SwPanel81
        '
        Me.SwPanel81.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwPanel81.Location = New System.Drawing.Point(0, 0)
        Me.SwPanel81.Name = "SwPanel81"
        Me.SwPanel81.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel81.TabIndex = 67
        Me.SwPanel81.ZColumnName = ""
        Me.SwPanel81.ZPanelType = 1
        '
        'SwPanel82
        '
        Me.SwPanel82.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwPanel82.Location = New System.Drawing.Point(144, 0)
        Me.SwPanel82.Name = "SwPanel82"
        Me.SwPanel82.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel82.TabIndex = 169
        Me.SwPanel82.ZColumnName = ""
        Me.SwPanel82.ZPanelType = 1
        '
        'SwPanel83
        '
        Me.SwPanel83.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwPanel83.Location = New System.Drawing.Point(288, 0)
        Me.SwPanel83.Name = "SwPanel83"
        Me.SwPanel83.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel83.TabIndex = 169
        Me.SwPanel83.ZColumnName = ""
        Me.SwPanel83.ZPanelType = 1
        '
        'SwRadioButton256
        '
        Me.SwRadioButton256.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton256.Location = New System.Drawing.Point(296, 0)
        Me.SwRadioButton256.Name = "SwRadioButton256"
        Me.SwRadioButton256.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton256.TabIndex = 64
        Me.SwRadioButton256.Text = "8"
        Me.SwRadioButton256.UseVisualStyleBackColor = False
        Me.SwRadioButton256.ZCheckedColor = -1
        Me.SwRadioButton256.ZColumnName = ""
        Me.SwRadioButton256.ZControlId = 0
        Me.SwRadioButton256.ZDatabaseValue = ""
        Me.SwRadioButton256.ZFamily = 0
        Me.SwRadioButton256.ZIsKey = False
        Me.SwRadioButton256.ZSaveValue = ""
        Me.SwRadioButton256.ZTableName = Nothing
        '
        'SwRadioButton257
        '
        Me.SwRadioButton257.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton257.Location = New System.Drawing.Point(360, 0)
        Me.SwRadioButton257.Name = "SwRadioButton257"
        Me.SwRadioButton257.Size = New System.Drawing.Size(48, 32)
        Me.SwRadioButton257.TabIndex = 66
        Me.SwRadioButton257.Text = "10"
        Me.SwRadioButton257.UseVisualStyleBackColor = False
        Me.SwRadioButton257.ZCheckedColor = -1
        Me.SwRadioButton257.ZColumnName = ""
        Me.SwRadioButton257.ZControlId = 0
        Me.SwRadioButton257.ZDatabaseValue = ""
        Me.SwRadioButton257.ZFamily = 0
        Me.SwRadioButton257.ZIsKey = False
        Me.SwRadioButton257.ZSaveValue = ""
        Me.SwRadioButton257.ZTableName = Nothing
        '
        'SwRadioButton258
        '
        Me.SwRadioButton258.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton258.Location = New System.Drawing.Point(328, 0)
        Me.SwRadioButton258.Name = "SwRadioButton258"
        Me.SwRadioButton258.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton258.TabIndex = 65
        Me.SwRadioButton258.Text = "9"
        Me.SwRadioButton258.UseVisualStyleBackColor = False
        Me.SwRadioButton258.ZCheckedColor = -1
        Me.SwRadioButton258.ZColumnName = ""
        Me.SwRadioButton258.ZControlId = 0
        Me.SwRadioButton258.ZDatabaseValue = ""
        Me.SwRadioButton258.ZFamily = 0
        Me.SwRadioButton258.ZIsKey = False
        Me.SwRadioButton258.ZSaveValue = ""
        Me.SwRadioButton258.ZTableName = Nothing
        '
        'SwRadioButton259
        '
        Me.SwRadioButton259.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton259.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton259.Name = "SwRadioButton259"
        Me.SwRadioButton259.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton259.TabIndex = 60
        Me.SwRadioButton259.Text = "4"
        Me.SwRadioButton259.UseVisualStyleBackColor = False
        Me.SwRadioButton259.ZCheckedColor = -1
        Me.SwRadioButton259.ZColumnName = ""
        Me.SwRadioButton259.ZControlId = 0
        Me.SwRadioButton259.ZDatabaseValue = ""
        Me.SwRadioButton259.ZFamily = 0
        Me.SwRadioButton259.ZIsKey = False
        Me.SwRadioButton259.ZSaveValue = ""
        Me.SwRadioButton259.ZTableName = Nothing
        '
        'SwRadioButton260
        '
        Me.SwRadioButton260.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton260.Location = New System.Drawing.Point(248, 0)
        Me.SwRadioButton260.Name = "SwRadioButton260"
        Me.SwRadioButton260.Size = New System.Drawing.Size(40, 32)
        Me.SwRadioButton260.TabIndex = 63
        Me.SwRadioButton260.Text = "7"
        Me.SwRadioButton260.UseVisualStyleBackColor = False
        Me.SwRadioButton260.ZCheckedColor = -1
        Me.SwRadioButton260.ZColumnName = ""
        Me.SwRadioButton260.ZControlId = 0
        Me.SwRadioButton260.ZDatabaseValue = ""
        Me.SwRadioButton260.ZFamily = 0
        Me.SwRadioButton260.ZIsKey = False
        Me.SwRadioButton260.ZSaveValue = ""
        Me.SwRadioButton260.ZTableName = Nothing
        '
        'SwRadioButton261
        '
        Me.SwRadioButton261.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton261.Location = New System.Drawing.Point(216, 0)
        Me.SwRadioButton261.Name = "SwRadioButton261"
        Me.SwRadioButton261.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton261.TabIndex = 62
        Me.SwRadioButton261.Text = "6"
        Me.SwRadioButton261.UseVisualStyleBackColor = False
        Me.SwRadioButton261.ZCheckedColor = -1
        Me.SwRadioButton261.ZColumnName = ""
        Me.SwRadioButton261.ZControlId = 0
        Me.SwRadioButton261.ZDatabaseValue = ""
        Me.SwRadioButton261.ZFamily = 0
        Me.SwRadioButton261.ZIsKey = False
        Me.SwRadioButton261.ZSaveValue = ""
        Me.SwRadioButton261.ZTableName = Nothing
        '
        'SwRadioButton262
        '
        Me.SwRadioButton262.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton262.Location = New System.Drawing.Point(184, 0)
        Me.SwRadioButton262.Name = "SwRadioButton262"
        Me.SwRadioButton262.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton262.TabIndex = 61
        Me.SwRadioButton262.Text = "5"
        Me.SwRadioButton262.UseVisualStyleBackColor = False
        Me.SwRadioButton262.ZCheckedColor = -1
        Me.SwRadioButton262.ZColumnName = ""
        Me.SwRadioButton262.ZControlId = 0
        Me.SwRadioButton262.ZDatabaseValue = ""
        Me.SwRadioButton262.ZFamily = 0
        Me.SwRadioButton262.ZIsKey = False
        Me.SwRadioButton262.ZSaveValue = ""
        Me.SwRadioButton262.ZTableName = Nothing
        '
        'SwRadioButton263
        '
        Me.SwRadioButton263.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton263.Location = New System.Drawing.Point(40, 0)
        Me.SwRadioButton263.Name = "SwRadioButton263"
        Me.SwRadioButton263.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton263.TabIndex = 57
        Me.SwRadioButton263.Text = "1"
        Me.SwRadioButton263.UseVisualStyleBackColor = False
        Me.SwRadioButton263.ZCheckedColor = -1
        Me.SwRadioButton263.ZColumnName = ""
        Me.SwRadioButton263.ZControlId = 0
        Me.SwRadioButton263.ZDatabaseValue = ""
        Me.SwRadioButton263.ZFamily = 0
        Me.SwRadioButton263.ZIsKey = False
        Me.SwRadioButton263.ZSaveValue = ""
        Me.SwRadioButton263.ZTableName = Nothing
        '
        'SwRadioButton264
        '
        Me.SwRadioButton264.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    End Sub

End Class
