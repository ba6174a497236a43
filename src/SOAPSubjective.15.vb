Option Explicit On 

Imports Melralin.Solutions.swfrmWfStandard
Imports Melralin.Solutions.swWindowControls
Imports Melralin.Solutions.swfrmStandard
Imports Melralin.Solutions.swfrmStandardSave

Partial Public Class SOAPSubjective
    Inherits swfrmWfStandard.swfrmWfStandard

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart26()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SOAPSubjective))
        Dim r As System.Drawing.Point
        Dim siz As System.Drawing.Size
        '
        'SwRadioButton224
        '
        SwRadioButton224.Size = New System.Drawing.Size(40, 32)
        SwRadioButton224.TabIndex = 59
        SwRadioButton224.Text = "3"
        SwRadioButton224.UseVisualStyleBackColor = False
        SwRadioButton224.ZCheckedColor = -1
        SwRadioButton224.ZColumnName = ""
        SwRadioButton224.ZControlId = 0
        SwRadioButton224.ZDatabaseValue = ""
        SwRadioButton224.ZFamily = 0
        SwRadioButton224.ZIsKey = False
        SwRadioButton224.ZSaveValue = ""
        SwRadioButton224.ZTableName = Nothing
        '
        'SwLabel49
        '
        SwLabel49.BackColor = System.Drawing.Color.Transparent
        r = New System.Drawing.Point(8, 32)
        SwLabel49.Location = r
        SwLabel49.Name = "SwLabel49"
        SwLabel49.Size = New System.Drawing.Size(104, 32)
        SwLabel49.TabIndex = 164
        SwLabel49.Text = "Pain Today:"
        SwLabel49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        SwLabel49.ZControlId = 0
        '
        'pnlF10
        '
        pnlF10.BackColor = System.Drawing.Color.Transparent
        pnlF10.Controls.Add(SwRadioButton225)
        pnlF10.Controls.Add(SwRadioButton226)
        pnlF10.Controls.Add(SwRadioButton227)
        r = New System.Drawing.Point(136, 0)
        pnlF10.Location = r
        pnlF10.Name = "pnlF10"
        pnlF10.Size = New System.Drawing.Size(232, 32)
        pnlF10.TabIndex = 143
        pnlF10.ZColumnName = ""
        pnlF10.ZPanelType = 1
        '
        'SwRadioButton225
        '
        SwRadioButton225.BackColor = System.Drawing.Color.Transparent
        r = New System.Drawing.Point(152, 0)
        SwRadioButton225.Location = r
        SwRadioButton225.Name = "SwRadioButton225"
        SwRadioButton225.Size = New System.Drawing.Size(80, 32)
        SwRadioButton225.TabIndex = 47
        SwRadioButton225.Text = "Worse"
        SwRadioButton225.UseVisualStyleBackColor = False
        SwRadioButton225.ZCheckedColor = 3
        SwRadioButton225.ZColumnName = ""
        SwRadioButton225.ZControlId = 0
        SwRadioButton225.ZDatabaseValue = "Worse"
        SwRadioButton225.ZFamily = 0
        SwRadioButton225.ZIsKey = False
        SwRadioButton225.ZSaveValue = ""
        SwRadioButton225.ZTableName = Nothing
        '
        'SwRadioButton226
        '
        SwRadioButton226.BackColor = System.Drawing.Color.Transparent
        r = New System.Drawing.Point(72, 0)
        SwRadioButton226.Location = r
        SwRadioButton226.Name = "SwRadioButton226"
        SwRadioButton226.Size = New System.Drawing.Size(80, 32)
        SwRadioButton226.TabIndex = 46
        SwRadioButton226.Text = "Same"
        SwRadioButton226.UseVisualStyleBackColor = False
        SwRadioButton226.ZCheckedColor = 2
        SwRadioButton226.ZColumnName = ""
        SwRadioButton226.ZControlId = 0
        SwRadioButton226.ZDatabaseValue = "Same"
        SwRadioButton226.ZFamily = 0
        SwRadioButton226.ZIsKey = False
        SwRadioButton226.ZSaveValue = ""
        SwRadioButton226.ZTableName = Nothing
        '
        'SwRadioButton227
        '
        SwRadioButton227.BackColor = System.Drawing.Color.Transparent
        r = New System.Drawing.Point(0, 0)
        SwRadioButton227.Location = r
        SwRadioButton227.Name = "SwRadioButton227"
        SwRadioButton227.Size = New System.Drawing.Size(80, 32)
        SwRadioButton227.TabIndex = 45
        SwRadioButton227.Text = "Better"
        SwRadioButton227.UseVisualStyleBackColor = False
        SwRadioButton227.ZCheckedColor = 1
        SwRadioButton227.ZColumnName = ""
        SwRadioButton227.ZControlId = 0
        SwRadioButton227.ZDatabaseValue = "Better"
        SwRadioButton227.ZFamily = 1
        SwRadioButton227.ZIsKey = False
        SwRadioButton227.ZSaveValue = ""
        SwRadioButton227.ZTableName = Nothing
        '
        'XpComplaint9
        '
        XpComplaint9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        XpComplaint9.AnimationRate = 50
        XpComplaint9.BackColor = System.Drawing.Color.Transparent
        XpComplaint9.CaptionCornerType = UIComponents.CornerType.Top
        XpComplaint9.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
        XpComplaint9.CaptionGradient.Start = System.Drawing.Color.White
        XpComplaint9.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        XpComplaint9.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        XpComplaint9.Controls.Add(Me.ItemLayoutPanel9)
        XpComplaint9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        XpComplaint9.ForeColor = System.Drawing.SystemColors.WindowText
        XpComplaint9.HorzAlignment = System.Drawing.StringAlignment.Near
        XpComplaint9.ImageItems.ImageSet = Nothing
        r = New System.Drawing.Point(8, 848)
        XpComplaint9.Location = r
        XpComplaint9.Name = "XpComplaint9"
        XpComplaint9.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        XpComplaint9.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        XpComplaint9.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        XpComplaint9.Size = New System.Drawing.Size(639, 100)
        XpComplaint9.TabIndex = 8
        XpComplaint9.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        XpComplaint9.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        XpComplaint9.VertAlignment = System.Drawing.StringAlignment.Center
        '
        'ItemLayoutPanel9
        '
        ItemLayoutPanel9.AutoSize = True
        ItemLayoutPanel9.BackColor = System.Drawing.Color.Transparent
        ItemLayoutPanel9.BackgroundStyle = UIComponents.BackgroundStyle.Normal
        ItemLayoutPanel9.Controls.Add(pbShowDetails9)
        ItemLayoutPanel9.Controls.Add(pbComplaintDetails9)
        ItemLayoutPanel9.Controls.Add(SwLabel44)
        ItemLayoutPanel9.Controls.Add(SwLabel45)
        ItemLayoutPanel9.Controls.Add(pnlP9)
        ItemLayoutPanel9.Controls.Add(SwLabel46)
        ItemLayoutPanel9.Controls.Add(pnlF9)
        ItemLayoutPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        r = New System.Drawing.Point(2, 35)
        ItemLayoutPanel9.Location = r
        ItemLayoutPanel9.Name = "ItemLayoutPanel9"
        ItemLayoutPanel9.PanelGradient = CType(resources.GetObject("ItemLayoutPanel9.PanelGradient"), UIComponents.GradientColor)
        ItemLayoutPanel9.Size = New System.Drawing.Size(635, 72)
        ItemLayoutPanel9.TabIndex = 145
        '
        'pbShowDetails9
        '
        r = New System.Drawing.Point(392, 4)
        pbShowDetails9.Location = r
        pbShowDetails9.Name = "pbShowDetails9"
        pbShowDetails9.Size = New System.Drawing.Size(112, 24)
        pbShowDetails9.TabIndex = 170
        pbShowDetails9.Text = "Show Details"
        pbShowDetails9.ZControlId = 0
        '
        'pbComplaintDetails9
        '
        r = New System.Drawing.Point(520, 4)
        pbComplaintDetails9.Location = r
        pbComplaintDetails9.Name = "pbComplaintDetails9"
        pbComplaintDetails9.Size = New System.Drawing.Size(104, 24)
        pbComplaintDetails9.TabIndex = 168
        pbComplaintDetails9.Text = "Edit Details"
        pbComplaintDetails9.ZControlId = 0
        '
        'SwLabel44
        '
        SwLabel44.BackColor = System.Drawing.Color.Transparent
        r = New System.Drawing.Point(8, 0)
        SwLabel44.Location = r
        SwLabel44.Name = "SwLabel44"
        SwLabel44.Size = New System.Drawing.Size(72, 32)
        SwLabel44.TabIndex = 167
        SwLabel44.Text = "Feeling:"
        SwLabel44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        SwLabel44.ZControlId = 0
        '
        'SwLabel45
        '
        SwLabel45.BackColor = System.Drawing.Color.Transparent
        r = New System.Drawing.Point(536, 32)
        SwLabel45.Location = r
        SwLabel45.Name = "SwLabel45"
        SwLabel45.Size = New System.Drawing.Size(112, 32)
        SwLabel45.TabIndex = 166
        SwLabel45.Text = "(Excruciating)"
        SwLabel45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        SwLabel45.ZControlId = 0
        '
        'pnlP9
        '
        pnlP9.BackColor = System.Drawing.Color.Transparent
        pnlP9.Controls.Add(SwPanel66)
        pnlP9.Controls.Add(SwPanel67)
        pnlP9.Controls.Add(SwPanel68)
        pnlP9.Controls.Add(SwRadioButton200)
        pnlP9.Controls.Add(SwRadioButton201)
        pnlP9.Controls.Add(SwRadioButton202)
        pnlP9.Controls.Add(SwRadioButton203)
        pnlP9.Controls.Add(SwRadioButton204)
        pnlP9.Controls.Add(SwRadioButton205)
        pnlP9.Controls.Add(SwRadioButton206)
        pnlP9.Controls.Add(SwRadioButton207)
        pnlP9.Controls.Add(SwRadioButton208)
        pnlP9.Controls.Add(SwRadioButton209)
        pnlP9.Controls.Add(SwRadioButton210)
        r = New System.Drawing.Point(128, 32)
        pnlP9.Location = r
        pnlP9.Name = "pnlP9"
        pnlP9.Size = New System.Drawing.Size(416, 32)
        pnlP9.TabIndex = 165
        pnlP9.ZColumnName = ""
        pnlP9.ZPanelType = 1
        '
        'SwPanel66
        '
        SwPanel66.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        r = New System.Drawing.Point(0, 0)
        SwPanel66.Location = r
        SwPanel66.Name = "SwPanel66"
        SwPanel66.Size = New System.Drawing.Size(8, 32)
        SwPanel66.TabIndex = 67
        SwPanel66.ZColumnName = ""
        SwPanel66.ZPanelType = 1
        '
        'SwPanel67
        '
        SwPanel67.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        r = New System.Drawing.Point(144, 0)
        SwPanel67.Location = r
        SwPanel67.Name = "SwPanel67"
        SwPanel67.Size = New System.Drawing.Size(8, 32)
        SwPanel67.TabIndex = 169
        SwPanel67.ZColumnName = ""
        SwPanel67.ZPanelType = 1
        '
        'SwPanel68
        '
        SwPanel68.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        r = New System.Drawing.Point(288, 0)
        SwPanel68.Location = r
        SwPanel68.Name = "SwPanel68"
        SwPanel68.Size = New System.Drawing.Size(8, 32)
        SwPanel68.TabIndex = 169
        SwPanel68.ZColumnName = ""
        SwPanel68.ZPanelType = 1
        '
        'SwRadioButton200
        '
        SwRadioButton200.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        r = New System.Drawing.Point(296, 0)
        SwRadioButton200.Location = r
        SwRadioButton200.Name = "SwRadioButton200"
        SwRadioButton200.Size = New System.Drawing.Size(32, 32)
        SwRadioButton200.TabIndex = 64
        SwRadioButton200.Text = "8"
        SwRadioButton200.UseVisualStyleBackColor = False
        SwRadioButton200.ZCheckedColor = -1
        SwRadioButton200.ZColumnName = ""
        SwRadioButton200.ZControlId = 0
        SwRadioButton200.ZDatabaseValue = ""
        SwRadioButton200.ZFamily = 0
        SwRadioButton200.ZIsKey = False
        SwRadioButton200.ZSaveValue = ""
        SwRadioButton200.ZTableName = Nothing
        '
        'SwRadioButton201
        '
        SwRadioButton201.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        r = New System.Drawing.Point(360, 0)
        SwRadioButton201.Location = r
        SwRadioButton201.Name = "SwRadioButton201"
        SwRadioButton201.Size = New System.Drawing.Size(48, 32)
        SwRadioButton201.TabIndex = 66
        SwRadioButton201.Text = "10"
        SwRadioButton201.UseVisualStyleBackColor = False
        SwRadioButton201.ZCheckedColor = -1
        SwRadioButton201.ZColumnName = ""
        SwRadioButton201.ZControlId = 0
        SwRadioButton201.ZDatabaseValue = ""
        SwRadioButton201.ZFamily = 0
        SwRadioButton201.ZIsKey = False
        SwRadioButton201.ZSaveValue = ""
        SwRadioButton201.ZTableName = Nothing
        '
        'SwRadioButton202
        '
        SwRadioButton202.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        r = New System.Drawing.Point(328, 0)
        SwRadioButton202.Location = r
        SwRadioButton202.Name = "SwRadioButton202"
        SwRadioButton202.Size = New System.Drawing.Size(32, 32)
        SwRadioButton202.TabIndex = 65
        SwRadioButton202.Text = "9"
        SwRadioButton202.UseVisualStyleBackColor = False
        SwRadioButton202.ZCheckedColor = -1
        SwRadioButton202.ZColumnName = ""
        SwRadioButton202.ZControlId = 0
        SwRadioButton202.ZDatabaseValue = ""
        SwRadioButton202.ZFamily = 0
        SwRadioButton202.ZIsKey = False
        SwRadioButton202.ZSaveValue = ""
        SwRadioButton202.ZTableName = Nothing
        '
        'SwRadioButton203
        '
        SwRadioButton203.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        r = New System.Drawing.Point(152, 0)
        SwRadioButton203.Location = r
        SwRadioButton203.Name = "SwRadioButton203"
        SwRadioButton203.Size = New System.Drawing.Size(32, 32)
        SwRadioButton203.TabIndex = 60
        SwRadioButton203.Text = "4"
        SwRadioButton203.UseVisualStyleBackColor = False
        SwRadioButton203.ZCheckedColor = -1
        SwRadioButton203.ZColumnName = ""
        SwRadioButton203.ZControlId = 0
        SwRadioButton203.ZDatabaseValue = ""
        SwRadioButton203.ZFamily = 0
        SwRadioButton203.ZIsKey = False
        SwRadioButton203.ZSaveValue = ""
        SwRadioButton203.ZTableName = Nothing
        '
        'SwRadioButton204
        '
        SwRadioButton204.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        r = New System.Drawing.Point(248, 0)
        SwRadioButton204.Location = r
        SwRadioButton204.Name = "SwRadioButton204"
        SwRadioButton204.Size = New System.Drawing.Size(40, 32)
        SwRadioButton204.TabIndex = 63
        SwRadioButton204.Text = "7"
        SwRadioButton204.UseVisualStyleBackColor = False
        SwRadioButton204.ZCheckedColor = -1
        SwRadioButton204.ZColumnName = ""
        SwRadioButton204.ZControlId = 0
        SwRadioButton204.ZDatabaseValue = ""
        SwRadioButton204.ZFamily = 0
        SwRadioButton204.ZIsKey = False
        SwRadioButton204.ZSaveValue = ""
        SwRadioButton204.ZTableName = Nothing
        '
        'SwRadioButton205
        '
        SwRadioButton205.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        r = New System.Drawing.Point(216, 0)
        SwRadioButton205.Location = r
        SwRadioButton205.Name = "SwRadioButton205"
        SwRadioButton205.Size = New System.Drawing.Size(32, 32)
        SwRadioButton205.TabIndex = 62
        SwRadioButton205.Text = "6"
        SwRadioButton205.UseVisualStyleBackColor = False
        SwRadioButton205.ZCheckedColor = -1
        SwRadioButton205.ZColumnName = ""
        SwRadioButton205.ZControlId = 0
        SwRadioButton205.ZDatabaseValue = ""
        SwRadioButton205.ZFamily = 0
        SwRadioButton205.ZIsKey = False
        SwRadioButton205.ZSaveValue = ""
        SwRadioButton205.ZTableName = Nothing
        '
        'SwRadioButton206
        '
        SwRadioButton206.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        r = New System.Drawing.Point(184, 0)
        SwRadioButton206.Location = r
        SwRadioButton206.Name = "SwRadioButton206"
        SwRadioButton206.Size = New System.Drawing.Size(32, 32)
        SwRadioButton206.TabIndex = 61
        SwRadioButton206.Text = "5"
        SwRadioButton206.UseVisualStyleBackColor = False
        SwRadioButton206.ZCheckedColor = -1
        SwRadioButton206.ZColumnName = ""
        SwRadioButton206.ZControlId = 0
        SwRadioButton206.ZDatabaseValue = ""
        SwRadioButton206.ZFamily = 0
        SwRadioButton206.ZIsKey = False
        SwRadioButton206.ZSaveValue = ""
        SwRadioButton206.ZTableName = Nothing
        '
        'SwRadioButton207
        '
        SwRadioButton207.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        r = New System.Drawing.Point(40, 0)
        SwRadioButton207.Location = r
        SwRadioButton207.Name = "SwRadioButton207"
        SwRadioButton207.Size = New System.Drawing.Size(32, 32)
        SwRadioButton207.TabIndex = 57
        SwRadioButton207.Text = "1"
        SwRadioButton207.UseVisualStyleBackColor = False
        SwRadioButton207.ZCheckedColor = -1
        SwRadioButton207.ZColumnName = ""
        SwRadioButton207.ZControlId = 0
        SwRadioButton207.ZDatabaseValue = ""
        SwRadioButton207.ZFamily = 0
        SwRadioButton207.ZIsKey = False
        SwRadioButton207.ZSaveValue = ""
        SwRadioButton207.ZTableName = Nothing
        '
        'SwRadioButton208
        '
        SwRadioButton208.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        r = New System.Drawing.Point(72, 0)
        SwRadioButton208.Location = r
        SwRadioButton208.Name = "SwRadioButton208"
        SwRadioButton208.Size = New System.Drawing.Size(32, 32)
        SwRadioButton208.TabIndex = 58
        SwRadioButton208.Text = "2"
        SwRadioButton208.UseVisualStyleBackColor = False
        SwRadioButton208.ZCheckedColor = -1
        SwRadioButton208.ZColumnName = ""
        SwRadioButton208.ZControlId = 0
        SwRadioButton208.ZDatabaseValue = ""
        SwRadioButton208.ZFamily = 0
        SwRadioButton208.ZIsKey = False
        SwRadioButton208.ZSaveValue = ""
        SwRadioButton208.ZTableName = Nothing
        '
        'SwRadioButton209
        '
        SwRadioButton209.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        r = New System.Drawing.Point(8, 0)
        SwRadioButton209.Location = r
        SwRadioButton209.Name = "SwRadioButton209"
        SwRadioButton209.Size = New System.Drawing.Size(32, 32)
        SwRadioButton209.TabIndex = 60
        SwRadioButton209.Text = "0"
        SwRadioButton209.UseVisualStyleBackColor = False
        SwRadioButton209.ZCheckedColor = -1
        SwRadioButton209.ZColumnName = ""
        SwRadioButton209.ZControlId = 0
        SwRadioButton209.ZDatabaseValue = ""
        SwRadioButton209.ZFamily = 1
        SwRadioButton209.ZIsKey = False
        SwRadioButton209.ZSaveValue = ""
        SwRadioButton209.ZTableName = Nothing
        '
        'SwRadioButton210
        '
        SwRadioButton210.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        r = New System.Drawing.Point(104, 0)
        SwRadioButton210.Location = r
        SwRadioButton210.Name = "SwRadioButton210"
        SwRadioButton210.Size = New System.Drawing.Size(40, 32)
        SwRadioButton210.TabIndex = 59
        SwRadioButton210.Text = "3"
        SwRadioButton210.UseVisualStyleBackColor = False
        SwRadioButton210.ZCheckedColor = -1
        SwRadioButton210.ZColumnName = ""
        SwRadioButton210.ZControlId = 0
        SwRadioButton210.ZDatabaseValue = ""
        SwRadioButton210.ZFamily = 0
        SwRadioButton210.ZIsKey = False
        SwRadioButton210.ZSaveValue = ""
        SwRadioButton210.ZTableName = Nothing
        '
        'SwLabel46
        '
        SwLabel46.BackColor = System.Drawing.Color.Transparent
        r = New System.Drawing.Point(8, 32)
        SwLabel46.Location = r
        SwLabel46.Name = "SwLabel46"
        SwLabel46.Size = New System.Drawing.Size(104, 32)
        SwLabel46.TabIndex = 164
        SwLabel46.Text = "Pain Today:"
        SwLabel46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        SwLabel46.ZControlId = 0
        '
        'pnlF9
        '
        pnlF9.BackColor = System.Drawing.Color.Transparent
        pnlF9.Controls.Add(SwRadioButton211)
        pnlF9.Controls.Add(SwRadioButton212)
        pnlF9.Controls.Add(SwRadioButton213)
        r = New System.Drawing.Point(136, 0)
        pnlF9.Location = r
        pnlF9.Name = "pnlF9"
        pnlF9.Size = New System.Drawing.Size(232, 32)
        pnlF9.TabIndex = 143
        pnlF9.ZColumnName = ""
        pnlF9.ZPanelType = 1
        '
        'SwRadioButton211
        '
        SwRadioButton211.BackColor = System.Drawing.Color.Transparent
        r = New System.Drawing.Point(152, 0)
        SwRadioButton211.Location = r
        SwRadioButton211.Name = "SwRadioButton211"
        SwRadioButton211.Size = New System.Drawing.Size(80, 32)
        SwRadioButton211.TabIndex = 47
        SwRadioButton211.Text = "Worse"
        SwRadioButton211.UseVisualStyleBackColor = False
        SwRadioButton211.ZCheckedColor = 3
        SwRadioButton211.ZColumnName = ""
        SwRadioButton211.ZControlId = 0
        SwRadioButton211.ZDatabaseValue = "Worse"
        SwRadioButton211.ZFamily = 0
        SwRadioButton211.ZIsKey = False
        SwRadioButton211.ZSaveValue = ""
        SwRadioButton211.ZTableName = Nothing
        '
        'SwRadioButton212
        '
        SwRadioButton212.BackColor = System.Drawing.Color.Transparent
        r = New System.Drawing.Point(72, 0)
        SwRadioButton212.Location = r
        SwRadioButton212.Name = "SwRadioButton212"
        SwRadioButton212.Size = New System.Drawing.Size(80, 32)
        SwRadioButton212.TabIndex = 46
        SwRadioButton212.Text = "Same"
        SwRadioButton212.UseVisualStyleBackColor = False
        SwRadioButton212.ZCheckedColor = 2
        SwRadioButton212.ZColumnName = ""
        SwRadioButton212.ZControlId = 0
        SwRadioButton212.ZDatabaseValue = "Same"
        SwRadioButton212.ZFamily = 0
        SwRadioButton212.ZIsKey = False
        SwRadioButton212.ZSaveValue = ""
        SwRadioButton212.ZTableName = Nothing
        '
        'SwRadioButton213
        '
        SwRadioButton213.BackColor = System.Drawing.Color.Transparent
        r = New System.Drawing.Point(0, 0)
        SwRadioButton213.Location = r
        SwRadioButton213.Name = "SwRadioButton213"
        SwRadioButton213.Size = New System.Drawing.Size(80, 32)
        SwRadioButton213.TabIndex = 45
        SwRadioButton213.Text = "Better"
        SwRadioButton213.UseVisualStyleBackColor = False
        SwRadioButton213.ZCheckedColor = 1
        SwRadioButton213.ZColumnName = ""
        SwRadioButton213.ZControlId = 0
        SwRadioButton213.ZDatabaseValue = "Better"
        SwRadioButton213.ZFamily = 1
        SwRadioButton213.ZIsKey = False
        SwRadioButton213.ZSaveValue = ""
        SwRadioButton213.ZTableName = Nothing
        '
        'XpComplaint8
        '
        XpComplaint8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        XpComplaint8.AnimationRate = 50
        XpComplaint8.BackColor = System.Drawing.Color.Transparent
        XpComplaint8.CaptionCornerType = UIComponents.CornerType.Top
        XpComplaint8.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
        XpComplaint8.CaptionGradient.Start = System.Drawing.Color.White
        XpComplaint8.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        XpComplaint8.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        XpComplaint8.Controls.Add(Me.ItemLayoutPanel8)
        XpComplaint8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        XpComplaint8.ForeColor = System.Drawing.SystemColors.WindowText
        XpComplaint8.HorzAlignment = System.Drawing.StringAlignment.Near
        XpComplaint8.ImageItems.ImageSet = Nothing
        r = New System.Drawing.Point(8, 744)
        XpComplaint8.Location = r
        XpComplaint8.Name = "XpComplaint8"
        XpComplaint8.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        XpComplaint8.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        XpComplaint8.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        XpComplaint8.Size = New System.Drawing.Size(639, 100)
        XpComplaint8.TabIndex = 7
        XpComplaint8.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        XpComplaint8.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        XpComplaint8.VertAlignment = System.Drawing.StringAlignment.Center
        '
        'ItemLayoutPanel8
        '
        ItemLayoutPanel8.AutoSize = True
        ItemLayoutPanel8.BackColor = System.Drawing.Color.Transparent
        ItemLayoutPanel8.BackgroundStyle = UIComponents.BackgroundStyle.Normal
        ItemLayoutPanel8.Controls.Add(pbShowDetails8)
        ItemLayoutPanel8.Controls.Add(pbComplaintDetails8)
        ItemLayoutPanel8.Controls.Add(SwLabel41)
        ItemLayoutPanel8.Controls.Add(SwLabel42)
        ItemLayoutPanel8.Controls.Add(pnlP8)
        ItemLayoutPanel8.Controls.Add(SwLabel43)
        ItemLayoutPanel8.Controls.Add(pnlF8)
        ItemLayoutPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        r = New System.Drawing.Point(2, 35)
        ItemLayoutPanel8.Location = r
        ItemLayoutPanel8.Name = "ItemLayoutPanel8"
        ItemLayoutPanel8.PanelGradient = CType(resources.GetObject("ItemLayoutPanel8.PanelGradient"), UIComponents.GradientColor)
        ItemLayoutPanel8.Size = New System.Drawing.Size(635, 72)
        ItemLayoutPanel8.TabIndex = 145
        '
        'pbShowDetails8
        '
        r = New System.Drawing.Point(392, 4)
        pbShowDetails8.Location = r
        pbShowDetails8.Name = "pbShowDetails8"
        pbShowDetails8.Size = New System.Drawing.Size(112, 24)
        pbShowDetails8.TabIndex = 170
        pbShowDetails8.Text = "Show Details"
        pbShowDetails8.ZControlId = 0
        '
        'pbComplaintDetails8
        '
        r = New System.Drawing.Point(520, 4)
        pbComplaintDetails8.Location = r
        pbComplaintDetails8.Name = "pbComplaintDetails8"
        pbComplaintDetails8.Size = New System.Drawing.Size(104, 24)
        pbComplaintDetails8.TabIndex = 168
        pbComplaintDetails8.Text = "Edit Details"
        pbComplaintDetails8.ZControlId = 0
        '
        'SwLabel41
        '
        SwLabel41.BackColor = System.Drawing.Color.Transparent
        r = New System.Drawing.Point(8, 0)
        SwLabel41.Location = r
        SwLabel41.Name = "SwLabel41"
        SwLabel41.Size = New System.Drawing.Size(72, 32)
        SwLabel41.TabIndex = 167
        SwLabel41.Text = "Feeling:"
        SwLabel41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        SwLabel41.ZControlId = 0
        '
        'SwLabel42
        '
        SwLabel42.BackColor = System.Drawing.Color.Transparent
        r = New System.Drawing.Point(536, 32)
        SwLabel42.Location = r
        SwLabel42.Name = "SwLabel42"
        SwLabel42.Size = New System.Drawing.Size(112, 32)
        SwLabel42.TabIndex = 166
        SwLabel42.Text = "(Excruciating)"
        SwLabel42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        SwLabel42.ZControlId = 0
        '
        'pnlP8
        '
        pnlP8.BackColor = System.Drawing.Color.Transparent
        pnlP8.Controls.Add(SwPanel61)
        pnlP8.Controls.Add(SwPanel62)
        pnlP8.Controls.Add(SwPanel63)
        pnlP8.Controls.Add(SwRadioButton186)
        pnlP8.Controls.Add(SwRadioButton187)
        pnlP8.Controls.Add(SwRadioButton188)
        pnlP8.Controls.Add(SwRadioButton189)
        pnlP8.Controls.Add(SwRadioButton190)
        pnlP8.Controls.Add(SwRadioButton191)
        pnlP8.Controls.Add(SwRadioButton192)
        pnlP8.Controls.Add(SwRadioButton193)
        pnlP8.Controls.Add(SwRadioButton194)
        pnlP8.Controls.Add(SwRadioButton195)
        pnlP8.Controls.Add(SwRadioButton196)
        r = New System.Drawing.Point(128, 32)
        pnlP8.Location = r
        pnlP8.Name = "pnlP8"
        pnlP8.Size = New System.Drawing.Size(416, 32)
        pnlP8.TabIndex = 165
        pnlP8.ZColumnName = ""
        pnlP8.ZPanelType = 1
        '
        'SwPanel61
        '
        SwPanel61.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        r = New System.Drawing.Point(0, 0)
        SwPanel61.Location = r
        SwPanel61.Name = "SwPanel61"
        SwPanel61.Size = New System.Drawing.Size(8, 32)
        SwPanel61.TabIndex = 67
        SwPanel61.ZColumnName = ""
        SwPanel61.ZPanelType = 1
        '
        'SwPanel62
        '
        SwPanel62.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        r = New System.Drawing.Point(144, 0)
        SwPanel62.Location = r
        SwPanel62.Name = "SwPanel62"
        SwPanel62.Size = New System.Drawing.Size(8, 32)
        SwPanel62.TabIndex = 169
        SwPanel62.ZColumnName = ""
        SwPanel62.ZPanelType = 1
        '
        'SwPanel63
        '
        SwPanel63.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        r = New System.Drawing.Point(288, 0)
        SwPanel63.Location = r
        SwPanel63.Name = "SwPanel63"
        SwPanel63.Size = New System.Drawing.Size(8, 32)
        SwPanel63.TabIndex = 169
        SwPanel63.ZColumnName = ""
        SwPanel63.ZPanelType = 1
        '
        'SwRadioButton186
        '
        SwRadioButton186.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        r = New System.Drawing.Point(296, 0)
        SwRadioButton186.Location = r
        SwRadioButton186.Name = "SwRadioButton186"
        SwRadioButton186.Size = New System.Drawing.Size(32, 32)
        SwRadioButton186.TabIndex = 64
        SwRadioButton186.Text = "8"
        SwRadioButton186.UseVisualStyleBackColor = False
        SwRadioButton186.ZCheckedColor = -1
        SwRadioButton186.ZColumnName = ""
        SwRadioButton186.ZControlId = 0
        SwRadioButton186.ZDatabaseValue = ""
        SwRadioButton186.ZFamily = 0
        SwRadioButton186.ZIsKey = False
        SwRadioButton186.ZSaveValue = ""
        SwRadioButton186.ZTableName = Nothing
        '
        'SwRadioButton187
        '
        SwRadioButton187.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        r = New System.Drawing.Point(360, 0)
        SwRadioButton187.Location = r
        SwRadioButton187.Name = "SwRadioButton187"
        SwRadioButton187.Size = New System.Drawing.Size(48, 32)
        SwRadioButton187.TabIndex = 66
        SwRadioButton187.Text = "10"
        SwRadioButton187.UseVisualStyleBackColor = False
        SwRadioButton187.ZCheckedColor = -1
        SwRadioButton187.ZColumnName = ""
        SwRadioButton187.ZControlId = 0
        SwRadioButton187.ZDatabaseValue = ""
        SwRadioButton187.ZFamily = 0
        SwRadioButton187.ZIsKey = False
        SwRadioButton187.ZSaveValue = ""
        SwRadioButton187.ZTableName = Nothing
        '
        'SwRadioButton188
        '
        SwRadioButton188.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        r = New System.Drawing.Point(328, 0)
        SwRadioButton188.Location = r
        SwRadioButton188.Name = "SwRadioButton188"
        SwRadioButton188.Size = New System.Drawing.Size(32, 32)
        SwRadioButton188.TabIndex = 65
        SwRadioButton188.Text = "9"
        SwRadioButton188.UseVisualStyleBackColor = False
        SwRadioButton188.ZCheckedColor = -1
        SwRadioButton188.ZColumnName = ""
        SwRadioButton188.ZControlId = 0
        SwRadioButton188.ZDatabaseValue = ""
        SwRadioButton188.ZFamily = 0
        SwRadioButton188.ZIsKey = False
        SwRadioButton188.ZSaveValue = ""
        SwRadioButton188.ZTableName = Nothing
        '
        'SwRadioButton189
        '
        SwRadioButton189.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        r = New System.Drawing.Point(152, 0)
        SwRadioButton189.Location = r
        SwRadioButton189.Name = "SwRadioButton189"
        SwRadioButton189.Size = New System.Drawing.Size(32, 32)
        SwRadioButton189.TabIndex = 60
        SwRadioButton189.Text = "4"
        SwRadioButton189.UseVisualStyleBackColor = False
        SwRadioButton189.ZCheckedColor = -1
        SwRadioButton189.ZColumnName = ""
        SwRadioButton189.ZControlId = 0
        SwRadioButton189.ZDatabaseValue = ""
        SwRadioButton189.ZFamily = 0
        SwRadioButton189.ZIsKey = False
        SwRadioButton189.ZSaveValue = ""
        SwRadioButton189.ZTableName = Nothing
        '
        'SwRadioButton190
        '
        SwRadioButton190.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        r = New System.Drawing.Point(248, 0)
        SwRadioButton190.Location = r
        SwRadioButton190.Name = "SwRadioButton190"
        SwRadioButton190.Size = New System.Drawing.Size(40, 32)
        SwRadioButton190.TabIndex = 63
        SwRadioButton190.Text = "7"
        SwRadioButton190.UseVisualStyleBackColor = False
        SwRadioButton190.ZCheckedColor = -1
        SwRadioButton190.ZColumnName = ""
        SwRadioButton190.ZControlId = 0
        SwRadioButton190.ZDatabaseValue = ""
        SwRadioButton190.ZFamily = 0
        SwRadioButton190.ZIsKey = False
        SwRadioButton190.ZSaveValue = ""
        SwRadioButton190.ZTableName = Nothing
        '
        'SwRadioButton191
        '
        SwRadioButton191.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        r = New System.Drawing.Point(216, 0)
        SwRadioButton191.Location = r
        SwRadioButton191.Name = "SwRadioButton191"
        SwRadioButton191.Size = New System.Drawing.Size(32, 32)
        SwRadioButton191.TabIndex = 62
        SwRadioButton191.Text = "6"
        SwRadioButton191.UseVisualStyleBackColor = False
        SwRadioButton191.ZCheckedColor = -1
        SwRadioButton191.ZColumnName = ""
        SwRadioButton191.ZControlId = 0
        SwRadioButton191.ZDatabaseValue = ""
        SwRadioButton191.ZFamily = 0
        SwRadioButton191.ZIsKey = False
        SwRadioButton191.ZSaveValue = ""
        SwRadioButton191.ZTableName = Nothing
        '
        'SwRadioButton192
        '
        SwRadioButton192.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        r = New System.Drawing.Point(184, 0)
        SwRadioButton192.Location = r
        SwRadioButton192.Name = "SwRadioButton192"
        SwRadioButton192.Size = New System.Drawing.Size(32, 32)
        SwRadioButton192.TabIndex = 61
        SwRadioButton192.Text = "5"
        SwRadioButton192.UseVisualStyleBackColor = False
        SwRadioButton192.ZCheckedColor = -1
        SwRadioButton192.ZColumnName = ""
        SwRadioButton192.ZControlId = 0
        SwRadioButton192.ZDatabaseValue = ""
        SwRadioButton192.ZFamily = 0
        SwRadioButton192.ZIsKey = False
        SwRadioButton192.ZSaveValue = ""
        SwRadioButton192.ZTableName = Nothing
        '
        'SwRadioButton193
        '
        SwRadioButton193.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        r = New System.Drawing.Point(40, 0)
        SwRadioButton193.Location = r
        SwRadioButton193.Name = "SwRadioButton193"
        SwRadioButton193.Size = New System.Drawing.Size(32, 32)
        SwRadioButton193.TabIndex = 57
        SwRadioButton193.Text = "1"
        SwRadioButton193.UseVisualStyleBackColor = False
        SwRadioButton193.ZCheckedColor = -1
        SwRadioButton193.ZColumnName = ""
        SwRadioButton193.ZControlId = 0
        SwRadioButton193.ZDatabaseValue = ""
        SwRadioButton193.ZFamily = 0
        SwRadioButton193.ZIsKey = False
        SwRadioButton193.ZSaveValue = ""
        SwRadioButton193.ZTableName = Nothing
        '
        'SwRadioButton194
        '
        SwRadioButton194.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        r = New System.Drawing.Point(72, 0)
        SwRadioButton194.Location = r
        SwRadioButton194.Name = "SwRadioButton194"
        SwRadioButton194.Size = New System.Drawing.Size(32, 32)
        SwRadioButton194.TabIndex = 58
        SwRadioButton194.Text = "2"
        SwRadioButton194.UseVisualStyleBackColor = False
        SwRadioButton194.ZCheckedColor = -1
        SwRadioButton194.ZColumnName = ""
        SwRadioButton194.ZControlId = 0
        SwRadioButton194.ZDatabaseValue = ""
        SwRadioButton194.ZFamily = 0
        SwRadioButton194.ZIsKey = False
        SwRadioButton194.ZSaveValue = ""
        SwRadioButton194.ZTableName = Nothing
        '
        'SwRadioButton195
        '
        SwRadioButton195.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        r = New System.Drawing.Point(8, 0)
        SwRadioButton195.Location = r
        SwRadioButton195.Name = "SwRadioButton195"
        SwRadioButton195.Size = New System.Drawing.Size(32, 32)
        SwRadioButton195.TabIndex = 60
        SwRadioButton195.Text = "0"
        SwRadioButton195.UseVisualStyleBackColor = False
        SwRadioButton195.ZCheckedColor = -1
        SwRadioButton195.ZColumnName = ""
        SwRadioButton195.ZControlId = 0
        SwRadioButton195.ZDatabaseValue = ""
        SwRadioButton195.ZFamily = 1
        SwRadioButton195.ZIsKey = False
        SwRadioButton195.ZSaveValue = ""
        SwRadioButton195.ZTableName = Nothing
        '
        'SwRadioButton196
        '
        SwRadioButton196.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        r = New System.Drawing.Point(104, 0)
        SwRadioButton196.Location = r
        SwRadioButton196.Name = "SwRadioButton196"
        SwRadioButton196.Size = New System.Drawing.Size(40, 32)
        SwRadioButton196.TabIndex = 59
        SwRadioButton196.Text = "3"
        SwRadioButton196.UseVisualStyleBackColor = False
        SwRadioButton196.ZCheckedColor = -1
        SwRadioButton196.ZColumnName = ""
        SwRadioButton196.ZControlId = 0
        SwRadioButton196.ZDatabaseValue = ""
        SwRadioButton196.ZFamily = 0
        SwRadioButton196.ZIsKey = False
        SwRadioButton196.ZSaveValue = ""
        SwRadioButton196.ZTableName = Nothing
        '
        'SwLabel43
        '
        SwLabel43.BackColor = System.Drawing.Color.Transparent
        r = New System.Drawing.Point(8, 32)
        SwLabel43.Location = r
        SwLabel43.Name = "SwLabel43"
    End Sub

End Class
