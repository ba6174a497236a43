Partial Public Class SOAPAssessment
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

#Region "Windows Form Designer generated code"

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SOAPAssessment))
        '
        'SwRadioButton147
        '
        Me.SwRadioButton147.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton147.Name = "SwRadioButton147"
        Me.SwRadioButton147.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton147.TabIndex = 45
        Me.SwRadioButton147.Text = "Better"
        Me.SwRadioButton147.UseVisualStyleBackColor = False
        Me.SwRadioButton147.ZCheckedColor = CType(1, Short)
        Me.SwRadioButton147.ZColumnName = ""
        Me.SwRadioButton147.ZControlId = CType(0, Long)
        Me.SwRadioButton147.ZDatabaseValue = "Better"
        Me.SwRadioButton147.ZFamily = CType(1, Short)
        Me.SwRadioButton147.ZIsKey = False
        Me.SwRadioButton147.ZSaveValue = ""
        Me.SwRadioButton147.ZTableName = Nothing
        '
        'XpComplaint44
        '
        Me.XpComplaint44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpComplaint44.AnimationRate = 50
        Me.XpComplaint44.BackColor = System.Drawing.Color.Transparent
        Me.XpComplaint44.CaptionCornerType = CType(3, UIComponents.CornerType)
        Me.XpComplaint44.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint44.CaptionGradient.Start = System.Drawing.Color.White
        Me.XpComplaint44.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint44.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint44.Controls.Add(Me.ItemLayoutPanel44)
        Me.XpComplaint44.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XpComplaint44.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpComplaint44.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpComplaint44.ImageItems.ImageSet = Nothing
        Me.XpComplaint44.Location = New System.Drawing.Point(4, 2826)
        Me.XpComplaint44.Name = "XpComplaint44"
        Me.XpComplaint44.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint44.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint44.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint44.Size = New System.Drawing.Size(543, 64)
        Me.XpComplaint44.TabIndex = 43
        Me.XpComplaint44.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.XpComplaint44.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint44.VertAlignment = System.Drawing.StringAlignment.Center
        '
        'ItemLayoutPanel44
        '
        Me.ItemLayoutPanel44.AutoSize = True
        Me.ItemLayoutPanel44.BackColor = System.Drawing.Color.Transparent
        Me.ItemLayoutPanel44.BackgroundStyle = CType(0, UIComponents.BackgroundStyle)
        Me.ItemLayoutPanel44.BorderMargin = New System.Drawing.Size(8, 2)
        Me.ItemLayoutPanel44.Controls.Add(Me.SwLabel38)
        Me.ItemLayoutPanel44.Controls.Add(Me.pnlF44)
        Me.ItemLayoutPanel44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemLayoutPanel44.ItemSpacing = 2
        Me.ItemLayoutPanel44.Location = New System.Drawing.Point(2, 35)
        Me.ItemLayoutPanel44.Name = "ItemLayoutPanel44"
        Me.ItemLayoutPanel44.PanelGradient = CType(resources.GetObject("ItemLayoutPanel44.PanelGradient"), UIComponents.GradientColor)
        Me.ItemLayoutPanel44.Size = New System.Drawing.Size(539, 34)
        Me.ItemLayoutPanel44.TabIndex = 145
        '
        'SwLabel38
        '
        Me.SwLabel38.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel38.Location = New System.Drawing.Point(8, 0)
        Me.SwLabel38.Name = "SwLabel38"
        Me.SwLabel38.Size = New System.Drawing.Size(72, 32)
        Me.SwLabel38.TabIndex = 167
        Me.SwLabel38.Text = "Doing:"
        Me.SwLabel38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel38.ZControlId = CType(0, Long)
        '
        'pnlF44
        '
        Me.pnlF44.BackColor = System.Drawing.Color.Transparent
        Me.pnlF44.Controls.Add(Me.SwRadioButton139)
        Me.pnlF44.Controls.Add(Me.SwRadioButton140)
        Me.pnlF44.Controls.Add(Me.SwRadioButton144)
        Me.pnlF44.Location = New System.Drawing.Point(144, 0)
        Me.pnlF44.Name = "pnlF44"
        Me.pnlF44.Size = New System.Drawing.Size(274, 24)
        Me.pnlF44.TabIndex = 143
        Me.pnlF44.ZColumnName = ""
        Me.pnlF44.ZPanelType = 1
        '
        'SwRadioButton139
        '
        Me.SwRadioButton139.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton139.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton139.Name = "SwRadioButton139"
        Me.SwRadioButton139.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton139.TabIndex = 47
        Me.SwRadioButton139.Text = "Worse"
        Me.SwRadioButton139.UseVisualStyleBackColor = False
        Me.SwRadioButton139.ZCheckedColor = CType(3, Short)
        Me.SwRadioButton139.ZColumnName = ""
        Me.SwRadioButton139.ZControlId = CType(0, Long)
        Me.SwRadioButton139.ZDatabaseValue = "Worse"
        Me.SwRadioButton139.ZFamily = CType(0, Short)
        Me.SwRadioButton139.ZIsKey = False
        Me.SwRadioButton139.ZSaveValue = ""
        Me.SwRadioButton139.ZTableName = Nothing
        '
        'SwRadioButton140
        '
        Me.SwRadioButton140.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton140.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton140.Name = "SwRadioButton140"
        Me.SwRadioButton140.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton140.TabIndex = 46
        Me.SwRadioButton140.Text = "Same"
        Me.SwRadioButton140.UseVisualStyleBackColor = False
        Me.SwRadioButton140.ZCheckedColor = CType(2, Short)
        Me.SwRadioButton140.ZColumnName = ""
        Me.SwRadioButton140.ZControlId = CType(0, Long)
        Me.SwRadioButton140.ZDatabaseValue = "Same"
        Me.SwRadioButton140.ZFamily = CType(0, Short)
        Me.SwRadioButton140.ZIsKey = False
        Me.SwRadioButton140.ZSaveValue = ""
        Me.SwRadioButton140.ZTableName = Nothing
        '
        'SwRadioButton144
        '
        Me.SwRadioButton144.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton144.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton144.Name = "SwRadioButton144"
        Me.SwRadioButton144.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton144.TabIndex = 45
        Me.SwRadioButton144.Text = "Better"
        Me.SwRadioButton144.UseVisualStyleBackColor = False
        Me.SwRadioButton144.ZCheckedColor = CType(1, Short)
        Me.SwRadioButton144.ZColumnName = ""
        Me.SwRadioButton144.ZControlId = CType(0, Long)
        Me.SwRadioButton144.ZDatabaseValue = "Better"
        Me.SwRadioButton144.ZFamily = CType(1, Short)
        Me.SwRadioButton144.ZIsKey = False
        Me.SwRadioButton144.ZSaveValue = ""
        Me.SwRadioButton144.ZTableName = Nothing
        '
        'XpComplaint43
        '
        Me.XpComplaint43.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpComplaint43.AnimationRate = 50
        Me.XpComplaint43.BackColor = System.Drawing.Color.Transparent
        Me.XpComplaint43.CaptionCornerType = CType(3, UIComponents.CornerType)
        Me.XpComplaint43.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint43.CaptionGradient.Start = System.Drawing.Color.White
        Me.XpComplaint43.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint43.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint43.Controls.Add(Me.ItemLayoutPanel43)
        Me.XpComplaint43.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XpComplaint43.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpComplaint43.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpComplaint43.ImageItems.ImageSet = Nothing
        Me.XpComplaint43.Location = New System.Drawing.Point(4, 2760)
        Me.XpComplaint43.Name = "XpComplaint43"
        Me.XpComplaint43.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint43.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint43.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint43.Size = New System.Drawing.Size(543, 64)
        Me.XpComplaint43.TabIndex = 42
        Me.XpComplaint43.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.XpComplaint43.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint43.VertAlignment = System.Drawing.StringAlignment.Center
        '
        'ItemLayoutPanel43
        '
        Me.ItemLayoutPanel43.AutoSize = True
        Me.ItemLayoutPanel43.BackColor = System.Drawing.Color.Transparent
        Me.ItemLayoutPanel43.BackgroundStyle = CType(0, UIComponents.BackgroundStyle)
        Me.ItemLayoutPanel43.BorderMargin = New System.Drawing.Size(8, 2)
        Me.ItemLayoutPanel43.Controls.Add(Me.SwLabel37)
        Me.ItemLayoutPanel43.Controls.Add(Me.pnlF43)
        Me.ItemLayoutPanel43.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemLayoutPanel43.ItemSpacing = 2
        Me.ItemLayoutPanel43.Location = New System.Drawing.Point(2, 35)
        Me.ItemLayoutPanel43.Name = "ItemLayoutPanel43"
        Me.ItemLayoutPanel43.PanelGradient = CType(resources.GetObject("ItemLayoutPanel43.PanelGradient"), UIComponents.GradientColor)
        Me.ItemLayoutPanel43.Size = New System.Drawing.Size(539, 34)
        Me.ItemLayoutPanel43.TabIndex = 145
        '
        'SwLabel37
        '
        Me.SwLabel37.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel37.Location = New System.Drawing.Point(8, 0)
        Me.SwLabel37.Name = "SwLabel37"
        Me.SwLabel37.Size = New System.Drawing.Size(72, 32)
        Me.SwLabel37.TabIndex = 167
        Me.SwLabel37.Text = "Doing:"
        Me.SwLabel37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel37.ZControlId = CType(0, Long)
        '
        'pnlF43
        '
        Me.pnlF43.BackColor = System.Drawing.Color.Transparent
        Me.pnlF43.Controls.Add(Me.SwRadioButton136)
        Me.pnlF43.Controls.Add(Me.SwRadioButton137)
        Me.pnlF43.Controls.Add(Me.SwRadioButton138)
        Me.pnlF43.Location = New System.Drawing.Point(144, 0)
        Me.pnlF43.Name = "pnlF43"
        Me.pnlF43.Size = New System.Drawing.Size(274, 24)
        Me.pnlF43.TabIndex = 143
        Me.pnlF43.ZColumnName = ""
        Me.pnlF43.ZPanelType = 1
        '
        'SwRadioButton136
        '
        Me.SwRadioButton136.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton136.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton136.Name = "SwRadioButton136"
        Me.SwRadioButton136.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton136.TabIndex = 47
        Me.SwRadioButton136.Text = "Worse"
        Me.SwRadioButton136.UseVisualStyleBackColor = False
        Me.SwRadioButton136.ZCheckedColor = CType(3, Short)
        Me.SwRadioButton136.ZColumnName = ""
        Me.SwRadioButton136.ZControlId = CType(0, Long)
        Me.SwRadioButton136.ZDatabaseValue = "Worse"
        Me.SwRadioButton136.ZFamily = CType(0, Short)
        Me.SwRadioButton136.ZIsKey = False
        Me.SwRadioButton136.ZSaveValue = ""
        Me.SwRadioButton136.ZTableName = Nothing
        '
        'SwRadioButton137
        '
        Me.SwRadioButton137.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton137.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton137.Name = "SwRadioButton137"
        Me.SwRadioButton137.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton137.TabIndex = 46
        Me.SwRadioButton137.Text = "Same"
        Me.SwRadioButton137.UseVisualStyleBackColor = False
        Me.SwRadioButton137.ZCheckedColor = CType(2, Short)
        Me.SwRadioButton137.ZColumnName = ""
        Me.SwRadioButton137.ZControlId = CType(0, Long)
        Me.SwRadioButton137.ZDatabaseValue = "Same"
        Me.SwRadioButton137.ZFamily = CType(0, Short)
        Me.SwRadioButton137.ZIsKey = False
        Me.SwRadioButton137.ZSaveValue = ""
        Me.SwRadioButton137.ZTableName = Nothing
        '
        'SwRadioButton138
        '
        Me.SwRadioButton138.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton138.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton138.Name = "SwRadioButton138"
        Me.SwRadioButton138.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton138.TabIndex = 45
        Me.SwRadioButton138.Text = "Better"
        Me.SwRadioButton138.UseVisualStyleBackColor = False
        Me.SwRadioButton138.ZCheckedColor = CType(1, Short)
        Me.SwRadioButton138.ZColumnName = ""
        Me.SwRadioButton138.ZControlId = CType(0, Long)
        Me.SwRadioButton138.ZDatabaseValue = "Better"
        Me.SwRadioButton138.ZFamily = CType(1, Short)
        Me.SwRadioButton138.ZIsKey = False
        Me.SwRadioButton138.ZSaveValue = ""
        Me.SwRadioButton138.ZTableName = Nothing
        '
        'XpComplaint42
        '
        Me.XpComplaint42.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpComplaint42.AnimationRate = 50
        Me.XpComplaint42.BackColor = System.Drawing.Color.Transparent
        Me.XpComplaint42.CaptionCornerType = CType(3, UIComponents.CornerType)
        Me.XpComplaint42.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint42.CaptionGradient.Start = System.Drawing.Color.White
        Me.XpComplaint42.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint42.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint42.Controls.Add(Me.ItemLayoutPanel42)
        Me.XpComplaint42.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XpComplaint42.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpComplaint42.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpComplaint42.ImageItems.ImageSet = Nothing
        Me.XpComplaint42.Location = New System.Drawing.Point(4, 2694)
        Me.XpComplaint42.Name = "XpComplaint42"
        Me.XpComplaint42.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint42.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint42.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint42.Size = New System.Drawing.Size(543, 64)
        Me.XpComplaint42.TabIndex = 41
        Me.XpComplaint42.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.XpComplaint42.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint42.VertAlignment = System.Drawing.StringAlignment.Center
        '
        'ItemLayoutPanel42
        '
        Me.ItemLayoutPanel42.AutoSize = True
        Me.ItemLayoutPanel42.BackColor = System.Drawing.Color.Transparent
        Me.ItemLayoutPanel42.BackgroundStyle = CType(0, UIComponents.BackgroundStyle)
        Me.ItemLayoutPanel42.BorderMargin = New System.Drawing.Size(8, 2)
        Me.ItemLayoutPanel42.Controls.Add(Me.SwLabel36)
        Me.ItemLayoutPanel42.Controls.Add(Me.pnlF42)
        Me.ItemLayoutPanel42.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemLayoutPanel42.ItemSpacing = 2
        Me.ItemLayoutPanel42.Location = New System.Drawing.Point(2, 35)
        Me.ItemLayoutPanel42.Name = "ItemLayoutPanel42"
        Me.ItemLayoutPanel42.PanelGradient = CType(resources.GetObject("ItemLayoutPanel42.PanelGradient"), UIComponents.GradientColor)
        Me.ItemLayoutPanel42.Size = New System.Drawing.Size(539, 34)
        Me.ItemLayoutPanel42.TabIndex = 145
        '
        'SwLabel36
        '
        Me.SwLabel36.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel36.Location = New System.Drawing.Point(8, 0)
        Me.SwLabel36.Name = "SwLabel36"
        Me.SwLabel36.Size = New System.Drawing.Size(72, 32)
        Me.SwLabel36.TabIndex = 167
        Me.SwLabel36.Text = "Doing:"
        Me.SwLabel36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel36.ZControlId = CType(0, Long)
        '
        'pnlF42
        '
        Me.pnlF42.BackColor = System.Drawing.Color.Transparent
        Me.pnlF42.Controls.Add(Me.SwRadioButton133)
        Me.pnlF42.Controls.Add(Me.SwRadioButton134)
        Me.pnlF42.Controls.Add(Me.SwRadioButton135)
        Me.pnlF42.Location = New System.Drawing.Point(144, 0)
        Me.pnlF42.Name = "pnlF42"
        Me.pnlF42.Size = New System.Drawing.Size(274, 24)
        Me.pnlF42.TabIndex = 143
        Me.pnlF42.ZColumnName = ""
        Me.pnlF42.ZPanelType = 1
        '
        'SwRadioButton133
        '
        Me.SwRadioButton133.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton133.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton133.Name = "SwRadioButton133"
        Me.SwRadioButton133.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton133.TabIndex = 47
        Me.SwRadioButton133.Text = "Worse"
        Me.SwRadioButton133.UseVisualStyleBackColor = False
        Me.SwRadioButton133.ZCheckedColor = CType(3, Short)
        Me.SwRadioButton133.ZColumnName = ""
        Me.SwRadioButton133.ZControlId = CType(0, Long)
        Me.SwRadioButton133.ZDatabaseValue = "Worse"
        Me.SwRadioButton133.ZFamily = CType(0, Short)
        Me.SwRadioButton133.ZIsKey = False
        Me.SwRadioButton133.ZSaveValue = ""
        Me.SwRadioButton133.ZTableName = Nothing
        '
        'SwRadioButton134
        '
        Me.SwRadioButton134.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton134.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton134.Name = "SwRadioButton134"
        Me.SwRadioButton134.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton134.TabIndex = 46
        Me.SwRadioButton134.Text = "Same"
        Me.SwRadioButton134.UseVisualStyleBackColor = False
        Me.SwRadioButton134.ZCheckedColor = CType(2, Short)
        Me.SwRadioButton134.ZColumnName = ""
        Me.SwRadioButton134.ZControlId = CType(0, Long)
        Me.SwRadioButton134.ZDatabaseValue = "Same"
        Me.SwRadioButton134.ZFamily = CType(0, Short)
        Me.SwRadioButton134.ZIsKey = False
        Me.SwRadioButton134.ZSaveValue = ""
        Me.SwRadioButton134.ZTableName = Nothing
        '
        'SwRadioButton135
        '
        Me.SwRadioButton135.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton135.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton135.Name = "SwRadioButton135"
        Me.SwRadioButton135.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton135.TabIndex = 45
        Me.SwRadioButton135.Text = "Better"
        Me.SwRadioButton135.UseVisualStyleBackColor = False
        Me.SwRadioButton135.ZCheckedColor = CType(1, Short)
        Me.SwRadioButton135.ZColumnName = ""
        Me.SwRadioButton135.ZControlId = CType(0, Long)
        Me.SwRadioButton135.ZDatabaseValue = "Better"
        Me.SwRadioButton135.ZFamily = CType(1, Short)
        Me.SwRadioButton135.ZIsKey = False
        Me.SwRadioButton135.ZSaveValue = ""
        Me.SwRadioButton135.ZTableName = Nothing
        '
        'XpComplaint41
        '
        Me.XpComplaint41.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpComplaint41.AnimationRate = 50
        Me.XpComplaint41.BackColor = System.Drawing.Color.Transparent
        Me.XpComplaint41.CaptionCornerType = CType(3, UIComponents.CornerType)
        Me.XpComplaint41.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint41.CaptionGradient.Start = System.Drawing.Color.White
        Me.XpComplaint41.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint41.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint41.Controls.Add(Me.ItemLayoutPanel41)
        Me.XpComplaint41.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XpComplaint41.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpComplaint41.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpComplaint41.ImageItems.ImageSet = Nothing
        Me.XpComplaint41.Location = New System.Drawing.Point(4, 2628)
        Me.XpComplaint41.Name = "XpComplaint41"
        Me.XpComplaint41.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint41.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint41.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint41.Size = New System.Drawing.Size(543, 64)
        Me.XpComplaint41.TabIndex = 40
        Me.XpComplaint41.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.XpComplaint41.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint41.VertAlignment = System.Drawing.StringAlignment.Center
        '
        'ItemLayoutPanel41
        '
        Me.ItemLayoutPanel41.AutoSize = True
        Me.ItemLayoutPanel41.BackColor = System.Drawing.Color.Transparent
        Me.ItemLayoutPanel41.BackgroundStyle = CType(0, UIComponents.BackgroundStyle)
        Me.ItemLayoutPanel41.BorderMargin = New System.Drawing.Size(8, 2)
        Me.ItemLayoutPanel41.Controls.Add(Me.SwLabel35)
        Me.ItemLayoutPanel41.Controls.Add(Me.pnlF41)
        Me.ItemLayoutPanel41.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemLayoutPanel41.ItemSpacing = 2
        Me.ItemLayoutPanel41.Location = New System.Drawing.Point(2, 35)
        Me.ItemLayoutPanel41.Name = "ItemLayoutPanel41"
        Me.ItemLayoutPanel41.PanelGradient = CType(resources.GetObject("ItemLayoutPanel41.PanelGradient"), UIComponents.GradientColor)
        Me.ItemLayoutPanel41.Size = New System.Drawing.Size(539, 34)
        Me.ItemLayoutPanel41.TabIndex = 145
        '
        'SwLabel35
        '
        Me.SwLabel35.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel35.Location = New System.Drawing.Point(8, 0)
        Me.SwLabel35.Name = "SwLabel35"
        Me.SwLabel35.Size = New System.Drawing.Size(72, 32)
        Me.SwLabel35.TabIndex = 167
        Me.SwLabel35.Text = "Doing:"
        Me.SwLabel35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel35.ZControlId = CType(0, Long)
        '
        'pnlF41
        '
        Me.pnlF41.BackColor = System.Drawing.Color.Transparent
        Me.pnlF41.Controls.Add(Me.SwRadioButton130)
        Me.pnlF41.Controls.Add(Me.SwRadioButton131)
        Me.pnlF41.Controls.Add(Me.SwRadioButton132)
        Me.pnlF41.Location = New System.Drawing.Point(144, 0)
        Me.pnlF41.Name = "pnlF41"
        Me.pnlF41.Size = New System.Drawing.Size(274, 24)
        Me.pnlF41.TabIndex = 143
        Me.pnlF41.ZColumnName = ""
        Me.pnlF41.ZPanelType = 1
        '
        'SwRadioButton130
        '
        Me.SwRadioButton130.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton130.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton130.Name = "SwRadioButton130"
        Me.SwRadioButton130.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton130.TabIndex = 47
        Me.SwRadioButton130.Text = "Worse"
        Me.SwRadioButton130.UseVisualStyleBackColor = False
        Me.SwRadioButton130.ZCheckedColor = CType(3, Short)
        Me.SwRadioButton130.ZColumnName = ""
        Me.SwRadioButton130.ZControlId = CType(0, Long)
        Me.SwRadioButton130.ZDatabaseValue = "Worse"
        Me.SwRadioButton130.ZFamily = CType(0, Short)
        Me.SwRadioButton130.ZIsKey = False
        Me.SwRadioButton130.ZSaveValue = ""
        Me.SwRadioButton130.ZTableName = Nothing
        '
        'SwRadioButton131
        '
        Me.SwRadioButton131.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton131.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton131.Name = "SwRadioButton131"
        Me.SwRadioButton131.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton131.TabIndex = 46
        Me.SwRadioButton131.Text = "Same"
        Me.SwRadioButton131.UseVisualStyleBackColor = False
        Me.SwRadioButton131.ZCheckedColor = CType(2, Short)
        Me.SwRadioButton131.ZColumnName = ""
        Me.SwRadioButton131.ZControlId = CType(0, Long)
        Me.SwRadioButton131.ZDatabaseValue = "Same"
        Me.SwRadioButton131.ZFamily = CType(0, Short)
        Me.SwRadioButton131.ZIsKey = False
        Me.SwRadioButton131.ZSaveValue = ""
        Me.SwRadioButton131.ZTableName = Nothing
        '
        'SwRadioButton132
        '
        Me.SwRadioButton132.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton132.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton132.Name = "SwRadioButton132"
        Me.SwRadioButton132.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton132.TabIndex = 45
        Me.SwRadioButton132.Text = "Better"
        Me.SwRadioButton132.UseVisualStyleBackColor = False
        Me.SwRadioButton132.ZCheckedColor = CType(1, Short)
        Me.SwRadioButton132.ZColumnName = ""
        Me.SwRadioButton132.ZControlId = CType(0, Long)
        Me.SwRadioButton132.ZDatabaseValue = "Better"
        Me.SwRadioButton132.ZFamily = CType(1, Short)
        Me.SwRadioButton132.ZIsKey = False
        Me.SwRadioButton132.ZSaveValue = ""
        Me.SwRadioButton132.ZTableName = Nothing
        '
        'XpComplaint40
        '
        Me.XpComplaint40.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpComplaint40.AnimationRate = 50
        Me.XpComplaint40.BackColor = System.Drawing.Color.Transparent
        Me.XpComplaint40.CaptionCornerType = CType(3, UIComponents.CornerType)
        Me.XpComplaint40.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint40.CaptionGradient.Start = System.Drawing.Color.White
        Me.XpComplaint40.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint40.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint40.Controls.Add(Me.ItemLayoutPanel40)
        Me.XpComplaint40.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XpComplaint40.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpComplaint40.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpComplaint40.ImageItems.ImageSet = Nothing
        Me.XpComplaint40.Location = New System.Drawing.Point(4, 2562)
        Me.XpComplaint40.Name = "XpComplaint40"
        Me.XpComplaint40.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint40.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint40.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint40.Size = New System.Drawing.Size(543, 64)
        Me.XpComplaint40.TabIndex = 39
        Me.XpComplaint40.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.XpComplaint40.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint40.VertAlignment = System.Drawing.StringAlignment.Center
        '
        'ItemLayoutPanel40
        '
        Me.ItemLayoutPanel40.AutoSize = True
        Me.ItemLayoutPanel40.BackColor = System.Drawing.Color.Transparent
        Me.ItemLayoutPanel40.BackgroundStyle = CType(0, UIComponents.BackgroundStyle)
        Me.ItemLayoutPanel40.BorderMargin = New System.Drawing.Size(8, 2)
        Me.ItemLayoutPanel40.Controls.Add(Me.SwLabel34)
        Me.ItemLayoutPanel40.Controls.Add(Me.pnlF40)
        Me.ItemLayoutPanel40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemLayoutPanel40.ItemSpacing = 2
        Me.ItemLayoutPanel40.Location = New System.Drawing.Point(2, 35)
        Me.ItemLayoutPanel40.Name = "ItemLayoutPanel40"
        Me.ItemLayoutPanel40.PanelGradient = CType(resources.GetObject("ItemLayoutPanel40.PanelGradient"), UIComponents.GradientColor)
        Me.ItemLayoutPanel40.Size = New System.Drawing.Size(539, 34)
        Me.ItemLayoutPanel40.TabIndex = 145
        '
        'SwLabel34
        '
        Me.SwLabel34.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel34.Location = New System.Drawing.Point(8, 0)
        Me.SwLabel34.Name = "SwLabel34"
        Me.SwLabel34.Size = New System.Drawing.Size(72, 32)
        Me.SwLabel34.TabIndex = 167
        Me.SwLabel34.Text = "Doing:"
        Me.SwLabel34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel34.ZControlId = CType(0, Long)
        '
        'pnlF40
        '
        Me.pnlF40.BackColor = System.Drawing.Color.Transparent
        Me.pnlF40.Controls.Add(Me.SwRadioButton124)
        Me.pnlF40.Controls.Add(Me.SwRadioButton125)
        Me.pnlF40.Controls.Add(Me.SwRadioButton126)
        Me.pnlF40.Location = New System.Drawing.Point(144, 0)
        Me.pnlF40.Name = "pnlF40"
        Me.pnlF40.Size = New System.Drawing.Size(274, 24)
        Me.pnlF40.TabIndex = 143
        Me.pnlF40.ZColumnName = ""
        Me.pnlF40.ZPanelType = 1
        '
        'SwRadioButton124
        '
        Me.SwRadioButton124.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton124.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton124.Name = "SwRadioButton124"
        Me.SwRadioButton124.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton124.TabIndex = 47
        Me.SwRadioButton124.Text = "Worse"
        Me.SwRadioButton124.UseVisualStyleBackColor = False
        Me.SwRadioButton124.ZCheckedColor = CType(3, Short)
        Me.SwRadioButton124.ZColumnName = ""
        Me.SwRadioButton124.ZControlId = CType(0, Long)
        Me.SwRadioButton124.ZDatabaseValue = "Worse"
        Me.SwRadioButton124.ZFamily = CType(0, Short)
        Me.SwRadioButton124.ZIsKey = False
        Me.SwRadioButton124.ZSaveValue = ""
        Me.SwRadioButton124.ZTableName = Nothing
        '
        'SwRadioButton125
        '
        Me.SwRadioButton125.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton125.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton125.Name = "SwRadioButton125"
        Me.SwRadioButton125.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton125.TabIndex = 46
        Me.SwRadioButton125.Text = "Same"
        Me.SwRadioButton125.UseVisualStyleBackColor = False
        Me.SwRadioButton125.ZCheckedColor = CType(2, Short)
        Me.SwRadioButton125.ZColumnName = ""
        Me.SwRadioButton125.ZControlId = CType(0, Long)
        Me.SwRadioButton125.ZDatabaseValue = "Same"
        Me.SwRadioButton125.ZFamily = CType(0, Short)
        Me.SwRadioButton125.ZIsKey = False
        Me.SwRadioButton125.ZSaveValue = ""
        Me.SwRadioButton125.ZTableName = Nothing
        '
        'SwRadioButton126
        '
        Me.SwRadioButton126.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton126.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton126.Name = "SwRadioButton126"
        Me.SwRadioButton126.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton126.TabIndex = 45
        Me.SwRadioButton126.Text = "Better"
        Me.SwRadioButton126.UseVisualStyleBackColor = False
        Me.SwRadioButton126.ZCheckedColor = CType(1, Short)
        Me.SwRadioButton126.ZColumnName = ""
        Me.SwRadioButton126.ZControlId = CType(0, Long)
        Me.SwRadioButton126.ZDatabaseValue = "Better"
        Me.SwRadioButton126.ZFamily = CType(1, Short)
        Me.SwRadioButton126.ZIsKey = False
        Me.SwRadioButton126.ZSaveValue = ""
        Me.SwRadioButton126.ZTableName = Nothing
        '
        'XpComplaint39
        '
        Me.XpComplaint39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpComplaint39.AnimationRate = 50
        Me.XpComplaint39.BackColor = System.Drawing.Color.Transparent
        Me.XpComplaint39.CaptionCornerType = CType(3, UIComponents.CornerType)
        Me.XpComplaint39.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint39.CaptionGradient.Start = System.Drawing.Color.White
        Me.XpComplaint39.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint39.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint39.Controls.Add(Me.ItemLayoutPanel39)
        Me.XpComplaint39.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XpComplaint39.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpComplaint39.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpComplaint39.ImageItems.ImageSet = Nothing
        Me.XpComplaint39.Location = New System.Drawing.Point(4, 2496)
        Me.XpComplaint39.Name = "XpComplaint39"
        Me.XpComplaint39.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint39.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint39.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint39.Size = New System.Drawing.Size(543, 64)
        Me.XpComplaint39.TabIndex = 38
        Me.XpComplaint39.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.XpComplaint39.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint39.VertAlignment = System.Drawing.StringAlignment.Center
        '
        'ItemLayoutPanel39
        '
        Me.ItemLayoutPanel39.AutoSize = True
        Me.ItemLayoutPanel39.BackColor = System.Drawing.Color.Transparent
        Me.ItemLayoutPanel39.BackgroundStyle = CType(0, UIComponents.BackgroundStyle)
        Me.ItemLayoutPanel39.BorderMargin = New System.Drawing.Size(8, 2)
        Me.ItemLayoutPanel39.Controls.Add(Me.SwLabel33)
        Me.ItemLayoutPanel39.Controls.Add(Me.pnlF39)
        Me.ItemLayoutPanel39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemLayoutPanel39.ItemSpacing = 2
        Me.ItemLayoutPanel39.Location = New System.Drawing.Point(2, 35)
        Me.ItemLayoutPanel39.Name = "ItemLayoutPanel39"
        Me.ItemLayoutPanel39.PanelGradient = CType(resources.GetObject("ItemLayoutPanel39.PanelGradient"), UIComponents.GradientColor)
        Me.ItemLayoutPanel39.Size = New System.Drawing.Size(539, 34)
        Me.ItemLayoutPanel39.TabIndex = 145
        '
        'SwLabel33
        '
        Me.SwLabel33.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel33.Location = New System.Drawing.Point(8, 0)
        Me.SwLabel33.Name = "SwLabel33"
        Me.SwLabel33.Size = New System.Drawing.Size(72, 32)
        Me.SwLabel33.TabIndex = 167
        Me.SwLabel33.Text = "Doing:"
        Me.SwLabel33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel33.ZControlId = CType(0, Long)
        '
        'pnlF39
        '
        Me.pnlF39.BackColor = System.Drawing.Color.Transparent
        Me.pnlF39.Controls.Add(Me.SwRadioButton121)
        Me.pnlF39.Controls.Add(Me.SwRadioButton122)
        Me.pnlF39.Controls.Add(Me.SwRadioButton123)
        Me.pnlF39.Location = New System.Drawing.Point(144, 0)
        Me.pnlF39.Name = "pnlF39"
        Me.pnlF39.Size = New System.Drawing.Size(274, 24)
        Me.pnlF39.TabIndex = 143
        Me.pnlF39.ZColumnName = ""
        Me.pnlF39.ZPanelType = 1
        '
        'SwRadioButton121
        '
        Me.SwRadioButton121.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton121.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton121.Name = "SwRadioButton121"
        Me.SwRadioButton121.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton121.TabIndex = 47
        Me.SwRadioButton121.Text = "Worse"
        Me.SwRadioButton121.UseVisualStyleBackColor = False
        Me.SwRadioButton121.ZCheckedColor = CType(3, Short)
        Me.SwRadioButton121.ZColumnName = ""
        Me.SwRadioButton121.ZControlId = CType(0, Long)
        Me.SwRadioButton121.ZDatabaseValue = "Worse"
        Me.SwRadioButton121.ZFamily = CType(0, Short)
        Me.SwRadioButton121.ZIsKey = False
        Me.SwRadioButton121.ZSaveValue = ""
        Me.SwRadioButton121.ZTableName = Nothing
        '
        'SwRadioButton122
        '
        Me.SwRadioButton122.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton122.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton122.Name = "SwRadioButton122"
        Me.SwRadioButton122.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton122.TabIndex = 46
        Me.SwRadioButton122.Text = "Same"
        Me.SwRadioButton122.UseVisualStyleBackColor = False
        Me.SwRadioButton122.ZCheckedColor = CType(2, Short)
        Me.SwRadioButton122.ZColumnName = ""
        Me.SwRadioButton122.ZControlId = CType(0, Long)
        Me.SwRadioButton122.ZDatabaseValue = "Same"
        Me.SwRadioButton122.ZFamily = CType(0, Short)
        Me.SwRadioButton122.ZIsKey = False
        Me.SwRadioButton122.ZSaveValue = ""
        Me.SwRadioButton122.ZTableName = Nothing
        '
        'SwRadioButton123
        '
        Me.SwRadioButton123.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton123.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton123.Name = "SwRadioButton123"
        Me.SwRadioButton123.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton123.TabIndex = 45
        Me.SwRadioButton123.Text = "Better"
        Me.SwRadioButton123.UseVisualStyleBackColor = False
        Me.SwRadioButton123.ZCheckedColor = CType(1, Short)
        Me.SwRadioButton123.ZColumnName = ""
        Me.SwRadioButton123.ZControlId = CType(0, Long)
        Me.SwRadioButton123.ZDatabaseValue = "Better"
        Me.SwRadioButton123.ZFamily = CType(1, Short)
        Me.SwRadioButton123.ZIsKey = False
        Me.SwRadioButton123.ZSaveValue = ""
        Me.SwRadioButton123.ZTableName = Nothing
        '
        'XpComplaint38
        '
        Me.XpComplaint38.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpComplaint38.AnimationRate = 50
        Me.XpComplaint38.BackColor = System.Drawing.Color.Transparent
        Me.XpComplaint38.CaptionCornerType = CType(3, UIComponents.CornerType)
        Me.XpComplaint38.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint38.CaptionGradient.Start = System.Drawing.Color.White
        Me.XpComplaint38.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint38.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint38.Controls.Add(Me.ItemLayoutPanel38)
        Me.XpComplaint38.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XpComplaint38.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpComplaint38.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpComplaint38.ImageItems.ImageSet = Nothing
        Me.XpComplaint38.Location = New System.Drawing.Point(4, 2430)
        Me.XpComplaint38.Name = "XpComplaint38"
        Me.XpComplaint38.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint38.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint38.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint38.Size = New System.Drawing.Size(543, 64)
        Me.XpComplaint38.TabIndex = 37
        Me.XpComplaint38.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.XpComplaint38.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint38.VertAlignment = System.Drawing.StringAlignment.Center
        '
        'ItemLayoutPanel38
        '
        Me.ItemLayoutPanel38.AutoSize = True
        Me.ItemLayoutPanel38.BackColor = System.Drawing.Color.Transparent
        Me.ItemLayoutPanel38.BackgroundStyle = CType(0, UIComponents.BackgroundStyle)
        Me.ItemLayoutPanel38.BorderMargin = New System.Drawing.Size(8, 2)
        Me.ItemLayoutPanel38.Controls.Add(Me.SwLabel32)
        Me.ItemLayoutPanel38.Controls.Add(Me.pnlF38)
        Me.ItemLayoutPanel38.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemLayoutPanel38.ItemSpacing = 2
        Me.ItemLayoutPanel38.Location = New System.Drawing.Point(2, 35)
        Me.ItemLayoutPanel38.Name = "ItemLayoutPanel38"
        Me.ItemLayoutPanel38.PanelGradient = CType(resources.GetObject("ItemLayoutPanel38.PanelGradient"), UIComponents.GradientColor)
        Me.ItemLayoutPanel38.Size = New System.Drawing.Size(539, 34)
        Me.ItemLayoutPanel38.TabIndex = 145
        '
        'SwLabel32
        '
        Me.SwLabel32.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel32.Location = New System.Drawing.Point(8, 0)
        Me.SwLabel32.Name = "SwLabel32"
        Me.SwLabel32.Size = New System.Drawing.Size(72, 32)
        Me.SwLabel32.TabIndex = 167
        Me.SwLabel32.Text = "Doing:"
        Me.SwLabel32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel32.ZControlId = CType(0, Long)
        '
        'pnlF38
        '
        Me.pnlF38.BackColor = System.Drawing.Color.Transparent
        Me.pnlF38.Controls.Add(Me.SwRadioButton118)
        Me.pnlF38.Controls.Add(Me.SwRadioButton119)

    End Sub

#End Region

End Class
