Partial Class SOAPAssessment
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SOAPAssessment))
        Me.pnlF38.Controls.Add(Me.SwRadioButton120)
        Me.pnlF38.Location = New System.Drawing.Point(144, 0)
        Me.pnlF38.Name = "pnlF38"
        Me.pnlF38.Size = New System.Drawing.Size(274, 24)
        Me.pnlF38.TabIndex = 143
        Me.pnlF38.ZColumnName = ""
        Me.pnlF38.ZPanelType = 1
        '
        'SwRadioButton118
        '
        Me.SwRadioButton118.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton118.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton118.Name = "SwRadioButton118"
        Me.SwRadioButton118.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton118.TabIndex = 47
        Me.SwRadioButton118.Text = "Worse"
        Me.SwRadioButton118.UseVisualStyleBackColor = False
        Me.SwRadioButton118.ZCheckedColor = 3
        Me.SwRadioButton118.ZColumnName = ""
        Me.SwRadioButton118.ZControlId = 0
        Me.SwRadioButton118.ZDatabaseValue = "Worse"
        Me.SwRadioButton118.ZFamily = 0
        Me.SwRadioButton118.ZIsKey = False
        Me.SwRadioButton118.ZSaveValue = ""
        Me.SwRadioButton118.ZTableName = Nothing
        '
        'SwRadioButton119
        '
        Me.SwRadioButton119.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton119.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton119.Name = "SwRadioButton119"
        Me.SwRadioButton119.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton119.TabIndex = 46
        Me.SwRadioButton119.Text = "Same"
        Me.SwRadioButton119.UseVisualStyleBackColor = False
        Me.SwRadioButton119.ZCheckedColor = 2
        Me.SwRadioButton119.ZColumnName = ""
        Me.SwRadioButton119.ZControlId = 0
        Me.SwRadioButton119.ZDatabaseValue = "Same"
        Me.SwRadioButton119.ZFamily = 0
        Me.SwRadioButton119.ZIsKey = False
        Me.SwRadioButton119.ZSaveValue = ""
        Me.SwRadioButton119.ZTableName = Nothing
        '
        'SwRadioButton120
        '
        Me.SwRadioButton120.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton120.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton120.Name = "SwRadioButton120"
        Me.SwRadioButton120.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton120.TabIndex = 45
        Me.SwRadioButton120.Text = "Better"
        Me.SwRadioButton120.UseVisualStyleBackColor = False
        Me.SwRadioButton120.ZCheckedColor = 1
        Me.SwRadioButton120.ZColumnName = ""
        Me.SwRadioButton120.ZControlId = 0
        Me.SwRadioButton120.ZDatabaseValue = "Better"
        Me.SwRadioButton120.ZFamily = 1
        Me.SwRadioButton120.ZIsKey = False
        Me.SwRadioButton120.ZSaveValue = ""
        Me.SwRadioButton120.ZTableName = Nothing
        '
        'XpComplaint37
        '
        Me.XpComplaint37.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpComplaint37.AnimationRate = 50
        Me.XpComplaint37.BackColor = System.Drawing.Color.Transparent
        Me.XpComplaint37.CaptionCornerType = UIComponents.CornerType.TopLeft
        Me.XpComplaint37.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint37.CaptionGradient.Start = System.Drawing.Color.White
        Me.XpComplaint37.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint37.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint37.Controls.Add(Me.ItemLayoutPanel37)
        Me.XpComplaint37.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XpComplaint37.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpComplaint37.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpComplaint37.ImageItems.ImageSet = Nothing
        Me.XpComplaint37.Location = New System.Drawing.Point(4, 2364)
        Me.XpComplaint37.Name = "XpComplaint37"
        Me.XpComplaint37.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint37.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint37.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint37.Size = New System.Drawing.Size(543, 64)
        Me.XpComplaint37.TabIndex = 36
        Me.XpComplaint37.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.XpComplaint37.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint37.VertAlignment = System.Drawing.StringAlignment.Center
        '
        'ItemLayoutPanel37
        '
        Me.ItemLayoutPanel37.AutoSize = True
        Me.ItemLayoutPanel37.BackColor = System.Drawing.Color.Transparent
        Me.ItemLayoutPanel37.BackgroundStyle = UIComponents.BackgroundStyle.Transparent
        Me.ItemLayoutPanel37.BorderMargin = New System.Drawing.Size(8, 2)
        Me.ItemLayoutPanel37.Controls.Add(Me.SwLabel31)
        Me.ItemLayoutPanel37.Controls.Add(Me.pnlF37)
        Me.ItemLayoutPanel37.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemLayoutPanel37.ItemSpacing = 2
        Me.ItemLayoutPanel37.Location = New System.Drawing.Point(2, 35)
        Me.ItemLayoutPanel37.Name = "ItemLayoutPanel37"
        Me.ItemLayoutPanel37.PanelGradient = CType(resources.GetObject("ItemLayoutPanel37.PanelGradient"), UIComponents.GradientColor)
        Me.ItemLayoutPanel37.Size = New System.Drawing.Size(539, 34)
        Me.ItemLayoutPanel37.TabIndex = 145
        '
        'SwLabel31
        '
        Me.SwLabel31.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel31.Location = New System.Drawing.Point(8, 0)
        Me.SwLabel31.Name = "SwLabel31"
        Me.SwLabel31.Size = New System.Drawing.Size(72, 32)
        Me.SwLabel31.TabIndex = 167
        Me.SwLabel31.Text = "Doing:"
        Me.SwLabel31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel31.ZControlId = 0
        '
        'pnlF37
        '
        Me.pnlF37.BackColor = System.Drawing.Color.Transparent
        Me.pnlF37.Controls.Add(Me.SwRadioButton112)
        Me.pnlF37.Controls.Add(Me.SwRadioButton116)
        Me.pnlF37.Controls.Add(Me.SwRadioButton117)
        Me.pnlF37.Location = New System.Drawing.Point(144, 0)
        Me.pnlF37.Name = "pnlF37"
        Me.pnlF37.Size = New System.Drawing.Size(274, 24)
        Me.pnlF37.TabIndex = 143
        Me.pnlF37.ZColumnName = ""
        Me.pnlF37.ZPanelType = 1
        '
        'SwRadioButton112
        '
        Me.SwRadioButton112.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton112.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton112.Name = "SwRadioButton112"
        Me.SwRadioButton112.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton112.TabIndex = 47
        Me.SwRadioButton112.Text = "Worse"
        Me.SwRadioButton112.UseVisualStyleBackColor = False
        Me.SwRadioButton112.ZCheckedColor = 3
        Me.SwRadioButton112.ZColumnName = ""
        Me.SwRadioButton112.ZControlId = 0
        Me.SwRadioButton112.ZDatabaseValue = "Worse"
        Me.SwRadioButton112.ZFamily = 0
        Me.SwRadioButton112.ZIsKey = False
        Me.SwRadioButton112.ZSaveValue = ""
        Me.SwRadioButton112.ZTableName = Nothing
        '
        'SwRadioButton116
        '
        Me.SwRadioButton116.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton116.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton116.Name = "SwRadioButton116"
        Me.SwRadioButton116.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton116.TabIndex = 46
        Me.SwRadioButton116.Text = "Same"
        Me.SwRadioButton116.UseVisualStyleBackColor = False
        Me.SwRadioButton116.ZCheckedColor = 2
        Me.SwRadioButton116.ZColumnName = ""
        Me.SwRadioButton116.ZControlId = 0
        Me.SwRadioButton116.ZDatabaseValue = "Same"
        Me.SwRadioButton116.ZFamily = 0
        Me.SwRadioButton116.ZIsKey = False
        Me.SwRadioButton116.ZSaveValue = ""
        Me.SwRadioButton116.ZTableName = Nothing
        '
        'SwRadioButton117
        '
        Me.SwRadioButton117.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton117.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton117.Name = "SwRadioButton117"
        Me.SwRadioButton117.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton117.TabIndex = 45
        Me.SwRadioButton117.Text = "Better"
        Me.SwRadioButton117.UseVisualStyleBackColor = False
        Me.SwRadioButton117.ZCheckedColor = 1
        Me.SwRadioButton117.ZColumnName = ""
        Me.SwRadioButton117.ZControlId = 0
        Me.SwRadioButton117.ZDatabaseValue = "Better"
        Me.SwRadioButton117.ZFamily = 1
        Me.SwRadioButton117.ZIsKey = False
        Me.SwRadioButton117.ZSaveValue = ""
        Me.SwRadioButton117.ZTableName = Nothing
        '
        'XpComplaint36
        '
        Me.XpComplaint36.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpComplaint36.AnimationRate = 50
        Me.XpComplaint36.BackColor = System.Drawing.Color.Transparent
        Me.XpComplaint36.CaptionCornerType = UIComponents.CornerType.TopLeft
        Me.XpComplaint36.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint36.CaptionGradient.Start = System.Drawing.Color.White
        Me.XpComplaint36.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint36.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint36.Controls.Add(Me.ItemLayoutPanel36)
        Me.XpComplaint36.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XpComplaint36.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpComplaint36.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpComplaint36.ImageItems.ImageSet = Nothing
        Me.XpComplaint36.Location = New System.Drawing.Point(4, 2298)
        Me.XpComplaint36.Name = "XpComplaint36"
        Me.XpComplaint36.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint36.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint36.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint36.Size = New System.Drawing.Size(543, 64)
        Me.XpComplaint36.TabIndex = 35
        Me.XpComplaint36.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.XpComplaint36.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint36.VertAlignment = System.Drawing.StringAlignment.Center
        '
        'ItemLayoutPanel36
        '
        Me.ItemLayoutPanel36.AutoSize = True
        Me.ItemLayoutPanel36.BackColor = System.Drawing.Color.Transparent
        Me.ItemLayoutPanel36.BackgroundStyle = UIComponents.BackgroundStyle.Transparent
        Me.ItemLayoutPanel36.BorderMargin = New System.Drawing.Size(8, 2)
        Me.ItemLayoutPanel36.Controls.Add(Me.SwLabel30)
        Me.ItemLayoutPanel36.Controls.Add(Me.pnlF36)
        Me.ItemLayoutPanel36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemLayoutPanel36.ItemSpacing = 2
        Me.ItemLayoutPanel36.Location = New System.Drawing.Point(2, 35)
        Me.ItemLayoutPanel36.Name = "ItemLayoutPanel36"
        Me.ItemLayoutPanel36.PanelGradient = CType(resources.GetObject("ItemLayoutPanel36.PanelGradient"), UIComponents.GradientColor)
        Me.ItemLayoutPanel36.Size = New System.Drawing.Size(539, 34)
        Me.ItemLayoutPanel36.TabIndex = 145
        '
        'SwLabel30
        '
        Me.SwLabel30.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel30.Location = New System.Drawing.Point(8, 0)
        Me.SwLabel30.Name = "SwLabel30"
        Me.SwLabel30.Size = New System.Drawing.Size(72, 32)
        Me.SwLabel30.TabIndex = 167
        Me.SwLabel30.Text = "Doing:"
        Me.SwLabel30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel30.ZControlId = 0
        '
        'pnlF36
        '
        Me.pnlF36.BackColor = System.Drawing.Color.Transparent
        Me.pnlF36.Controls.Add(Me.SwRadioButton109)
        Me.pnlF36.Controls.Add(Me.SwRadioButton110)
        Me.pnlF36.Controls.Add(Me.SwRadioButton111)
        Me.pnlF36.Location = New System.Drawing.Point(144, 0)
        Me.pnlF36.Name = "pnlF36"
        Me.pnlF36.Size = New System.Drawing.Size(274, 24)
        Me.pnlF36.TabIndex = 143
        Me.pnlF36.ZColumnName = ""
        Me.pnlF36.ZPanelType = 1
        '
        'SwRadioButton109
        '
        Me.SwRadioButton109.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton109.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton109.Name = "SwRadioButton109"
        Me.SwRadioButton109.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton109.TabIndex = 47
        Me.SwRadioButton109.Text = "Worse"
        Me.SwRadioButton109.UseVisualStyleBackColor = False
        Me.SwRadioButton109.ZCheckedColor = 3
        Me.SwRadioButton109.ZColumnName = ""
        Me.SwRadioButton109.ZControlId = 0
        Me.SwRadioButton109.ZDatabaseValue = "Worse"
        Me.SwRadioButton109.ZFamily = 0
        Me.SwRadioButton109.ZIsKey = False
        Me.SwRadioButton109.ZSaveValue = ""
        Me.SwRadioButton109.ZTableName = Nothing
        '
        'SwRadioButton110
        '
        Me.SwRadioButton110.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton110.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton110.Name = "SwRadioButton110"
        Me.SwRadioButton110.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton110.TabIndex = 46
        Me.SwRadioButton110.Text = "Same"
        Me.SwRadioButton110.UseVisualStyleBackColor = False
        Me.SwRadioButton110.ZCheckedColor = 2
        Me.SwRadioButton110.ZColumnName = ""
        Me.SwRadioButton110.ZControlId = 0
        Me.SwRadioButton110.ZDatabaseValue = "Same"
        Me.SwRadioButton110.ZFamily = 0
        Me.SwRadioButton110.ZIsKey = False
        Me.SwRadioButton110.ZSaveValue = ""
        Me.SwRadioButton110.ZTableName = Nothing
        '
        'SwRadioButton111
        '
        Me.SwRadioButton111.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton111.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton111.Name = "SwRadioButton111"
        Me.SwRadioButton111.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton111.TabIndex = 45
        Me.SwRadioButton111.Text = "Better"
        Me.SwRadioButton111.UseVisualStyleBackColor = False
        Me.SwRadioButton111.ZCheckedColor = 1
        Me.SwRadioButton111.ZColumnName = ""
        Me.SwRadioButton111.ZControlId = 0
        Me.SwRadioButton111.ZDatabaseValue = "Better"
        Me.SwRadioButton111.ZFamily = 1
        Me.SwRadioButton111.ZIsKey = False
        Me.SwRadioButton111.ZSaveValue = ""
        Me.SwRadioButton111.ZTableName = Nothing
        '
        'XpComplaint35
        '
        Me.XpComplaint35.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpComplaint35.AnimationRate = 50
        Me.XpComplaint35.BackColor = System.Drawing.Color.Transparent
        Me.XpComplaint35.CaptionCornerType = UIComponents.CornerType.TopLeft
        Me.XpComplaint35.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint35.CaptionGradient.Start = System.Drawing.Color.White
        Me.XpComplaint35.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint35.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint35.Controls.Add(Me.ItemLayoutPanel35)
        Me.XpComplaint35.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XpComplaint35.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpComplaint35.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpComplaint35.ImageItems.ImageSet = Nothing
        Me.XpComplaint35.Location = New System.Drawing.Point(4, 2232)
        Me.XpComplaint35.Name = "XpComplaint35"
        Me.XpComplaint35.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint35.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint35.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint35.Size = New System.Drawing.Size(543, 64)
        Me.XpComplaint35.TabIndex = 34
        Me.XpComplaint35.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.XpComplaint35.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint35.VertAlignment = System.Drawing.StringAlignment.Center
        '
        'ItemLayoutPanel35
        '
        Me.ItemLayoutPanel35.AutoSize = True
        Me.ItemLayoutPanel35.BackColor = System.Drawing.Color.Transparent
        Me.ItemLayoutPanel35.BackgroundStyle = UIComponents.BackgroundStyle.Transparent
        Me.ItemLayoutPanel35.BorderMargin = New System.Drawing.Size(8, 2)
        Me.ItemLayoutPanel35.Controls.Add(Me.SwLabel29)
        Me.ItemLayoutPanel35.Controls.Add(Me.pnlF35)
        Me.ItemLayoutPanel35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemLayoutPanel35.ItemSpacing = 2
        Me.ItemLayoutPanel35.Location = New System.Drawing.Point(2, 35)
        Me.ItemLayoutPanel35.Name = "ItemLayoutPanel35"
        Me.ItemLayoutPanel35.PanelGradient = CType(resources.GetObject("ItemLayoutPanel35.PanelGradient"), UIComponents.GradientColor)
        Me.ItemLayoutPanel35.Size = New System.Drawing.Size(539, 34)
        Me.ItemLayoutPanel35.TabIndex = 145
        '
        'SwLabel29
        '
        Me.SwLabel29.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel29.Location = New System.Drawing.Point(8, 0)
        Me.SwLabel29.Name = "SwLabel29"
        Me.SwLabel29.Size = New System.Drawing.Size(72, 32)
        Me.SwLabel29.TabIndex = 167
        Me.SwLabel29.Text = "Doing:"
        Me.SwLabel29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel29.ZControlId = 0
        '
        'pnlF35
        '
        Me.pnlF35.BackColor = System.Drawing.Color.Transparent
        Me.pnlF35.Controls.Add(Me.SwRadioButton106)
        Me.pnlF35.Controls.Add(Me.SwRadioButton107)
        Me.pnlF35.Controls.Add(Me.SwRadioButton108)
        Me.pnlF35.Location = New System.Drawing.Point(144, 0)
        Me.pnlF35.Name = "pnlF35"
        Me.pnlF35.Size = New System.Drawing.Size(274, 24)
        Me.pnlF35.TabIndex = 143
        Me.pnlF35.ZColumnName = ""
        Me.pnlF35.ZPanelType = 1
        '
        'SwRadioButton106
        '
        Me.SwRadioButton106.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton106.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton106.Name = "SwRadioButton106"
        Me.SwRadioButton106.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton106.TabIndex = 47
        Me.SwRadioButton106.Text = "Worse"
        Me.SwRadioButton106.UseVisualStyleBackColor = False
        Me.SwRadioButton106.ZCheckedColor = 3
        Me.SwRadioButton106.ZColumnName = ""
        Me.SwRadioButton106.ZControlId = 0
        Me.SwRadioButton106.ZDatabaseValue = "Worse"
        Me.SwRadioButton106.ZFamily = 0
        Me.SwRadioButton106.ZIsKey = False
        Me.SwRadioButton106.ZSaveValue = ""
        Me.SwRadioButton106.ZTableName = Nothing
        '
        'SwRadioButton107
        '
        Me.SwRadioButton107.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton107.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton107.Name = "SwRadioButton107"
        Me.SwRadioButton107.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton107.TabIndex = 46
        Me.SwRadioButton107.Text = "Same"
        Me.SwRadioButton107.UseVisualStyleBackColor = False
        Me.SwRadioButton107.ZCheckedColor = 2
        Me.SwRadioButton107.ZColumnName = ""
        Me.SwRadioButton107.ZControlId = 0
        Me.SwRadioButton107.ZDatabaseValue = "Same"
        Me.SwRadioButton107.ZFamily = 0
        Me.SwRadioButton107.ZIsKey = False
        Me.SwRadioButton107.ZSaveValue = ""
        Me.SwRadioButton107.ZTableName = Nothing
        '
        'SwRadioButton108
        '
        Me.SwRadioButton108.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton108.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton108.Name = "SwRadioButton108"
        Me.SwRadioButton108.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton108.TabIndex = 45
        Me.SwRadioButton108.Text = "Better"
        Me.SwRadioButton108.UseVisualStyleBackColor = False
        Me.SwRadioButton108.ZCheckedColor = 1
        Me.SwRadioButton108.ZColumnName = ""
        Me.SwRadioButton108.ZControlId = 0
        Me.SwRadioButton108.ZDatabaseValue = "Better"
        Me.SwRadioButton108.ZFamily = 1
        Me.SwRadioButton108.ZIsKey = False
        Me.SwRadioButton108.ZSaveValue = ""
        Me.SwRadioButton108.ZTableName = Nothing
        '
        'XpComplaint34
        '
        Me.XpComplaint34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpComplaint34.AnimationRate = 50
        Me.XpComplaint34.BackColor = System.Drawing.Color.Transparent
        Me.XpComplaint34.CaptionCornerType = UIComponents.CornerType.TopLeft
        Me.XpComplaint34.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint34.CaptionGradient.Start = System.Drawing.Color.White
        Me.XpComplaint34.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint34.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint34.Controls.Add(Me.ItemLayoutPanel34)
        Me.XpComplaint34.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XpComplaint34.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpComplaint34.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpComplaint34.ImageItems.ImageSet = Nothing
        Me.XpComplaint34.Location = New System.Drawing.Point(4, 2166)
        Me.XpComplaint34.Name = "XpComplaint34"
        Me.XpComplaint34.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint34.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint34.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint34.Size = New System.Drawing.Size(543, 64)
        Me.XpComplaint34.TabIndex = 33
        Me.XpComplaint34.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.XpComplaint34.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint34.VertAlignment = System.Drawing.StringAlignment.Center
        '
        'ItemLayoutPanel34
        '
        Me.ItemLayoutPanel34.AutoSize = True
        Me.ItemLayoutPanel34.BackColor = System.Drawing.Color.Transparent
        Me.ItemLayoutPanel34.BackgroundStyle = UIComponents.BackgroundStyle.Transparent
        Me.ItemLayoutPanel34.BorderMargin = New System.Drawing.Size(8, 2)
        Me.ItemLayoutPanel34.Controls.Add(Me.SwLabel28)
        Me.ItemLayoutPanel34.Controls.Add(Me.pnlF34)
        Me.ItemLayoutPanel34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemLayoutPanel34.ItemSpacing = 2
        Me.ItemLayoutPanel34.Location = New System.Drawing.Point(2, 35)
        Me.ItemLayoutPanel34.Name = "ItemLayoutPanel34"
        Me.ItemLayoutPanel34.PanelGradient = CType(resources.GetObject("ItemLayoutPanel34.PanelGradient"), UIComponents.GradientColor)
        Me.ItemLayoutPanel34.Size = New System.Drawing.Size(539, 34)
        Me.ItemLayoutPanel34.TabIndex = 145
        '
        'SwLabel28
        '
        Me.SwLabel28.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel28.Location = New System.Drawing.Point(8, 0)
        Me.SwLabel28.Name = "SwLabel28"
        Me.SwLabel28.Size = New System.Drawing.Size(72, 32)
        Me.SwLabel28.TabIndex = 167
        Me.SwLabel28.Text = "Doing:"
        Me.SwLabel28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel28.ZControlId = 0
        '
        'pnlF34
        '
        Me.pnlF34.BackColor = System.Drawing.Color.Transparent
        Me.pnlF34.Controls.Add(Me.SwRadioButton103)
        Me.pnlF34.Controls.Add(Me.SwRadioButton104)
        Me.pnlF34.Controls.Add(Me.SwRadioButton105)
        Me.pnlF34.Location = New System.Drawing.Point(144, 0)
        Me.pnlF34.Name = "pnlF34"
        Me.pnlF34.Size = New System.Drawing.Size(274, 24)
        Me.pnlF34.TabIndex = 143
        Me.pnlF34.ZColumnName = ""
        Me.pnlF34.ZPanelType = 1
        '
        'SwRadioButton103
        '
        Me.SwRadioButton103.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton103.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton103.Name = "SwRadioButton103"
        Me.SwRadioButton103.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton103.TabIndex = 47
        Me.SwRadioButton103.Text = "Worse"
        Me.SwRadioButton103.UseVisualStyleBackColor = False
        Me.SwRadioButton103.ZCheckedColor = 3
        Me.SwRadioButton103.ZColumnName = ""
        Me.SwRadioButton103.ZControlId = 0
        Me.SwRadioButton103.ZDatabaseValue = "Worse"
        Me.SwRadioButton103.ZFamily = 0
        Me.SwRadioButton103.ZIsKey = False
        Me.SwRadioButton103.ZSaveValue = ""
        Me.SwRadioButton103.ZTableName = Nothing
        '
        'SwRadioButton104
        '
        Me.SwRadioButton104.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton104.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton104.Name = "SwRadioButton104"
        Me.SwRadioButton104.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton104.TabIndex = 46
        Me.SwRadioButton104.Text = "Same"
        Me.SwRadioButton104.UseVisualStyleBackColor = False
        Me.SwRadioButton104.ZCheckedColor = 2
        Me.SwRadioButton104.ZColumnName = ""
        Me.SwRadioButton104.ZControlId = 0
        Me.SwRadioButton104.ZDatabaseValue = "Same"
        Me.SwRadioButton104.ZFamily = 0
        Me.SwRadioButton104.ZIsKey = False
        Me.SwRadioButton104.ZSaveValue = ""
        Me.SwRadioButton104.ZTableName = Nothing
        '
        'SwRadioButton105
        '
        Me.SwRadioButton105.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton105.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton105.Name = "SwRadioButton105"
        Me.SwRadioButton105.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton105.TabIndex = 45
        Me.SwRadioButton105.Text = "Better"
        Me.SwRadioButton105.UseVisualStyleBackColor = False
        Me.SwRadioButton105.ZCheckedColor = 1
        Me.SwRadioButton105.ZColumnName = ""
        Me.SwRadioButton105.ZControlId = 0
        Me.SwRadioButton105.ZDatabaseValue = "Better"
        Me.SwRadioButton105.ZFamily = 1
        Me.SwRadioButton105.ZIsKey = False
        Me.SwRadioButton105.ZSaveValue = ""
        Me.SwRadioButton105.ZTableName = Nothing
        '
        'XpComplaint33
        '
        Me.XpComplaint33.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpComplaint33.AnimationRate = 50
        Me.XpComplaint33.BackColor = System.Drawing.Color.Transparent
        Me.XpComplaint33.CaptionCornerType = UIComponents.CornerType.TopLeft
        Me.XpComplaint33.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint33.CaptionGradient.Start = System.Drawing.Color.White
        Me.XpComplaint33.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint33.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint33.Controls.Add(Me.ItemLayoutPanel33)
        Me.XpComplaint33.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XpComplaint33.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpComplaint33.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpComplaint33.ImageItems.ImageSet = Nothing
        Me.XpComplaint33.Location = New System.Drawing.Point(4, 2100)
        Me.XpComplaint33.Name = "XpComplaint33"
        Me.XpComplaint33.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint33.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint33.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint33.Size = New System.Drawing.Size(543, 64)
        Me.XpComplaint33.TabIndex = 32
        Me.XpComplaint33.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.XpComplaint33.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint33.VertAlignment = System.Drawing.StringAlignment.Center
        '
        'ItemLayoutPanel33
        '
        Me.ItemLayoutPanel33.AutoSize = True
        Me.ItemLayoutPanel33.BackColor = System.Drawing.Color.Transparent
        Me.ItemLayoutPanel33.BackgroundStyle = UIComponents.BackgroundStyle.Transparent
        Me.ItemLayoutPanel33.BorderMargin = New System.Drawing.Size(8, 2)
        Me.ItemLayoutPanel33.Controls.Add(Me.SwLabel27)
        Me.ItemLayoutPanel33.Controls.Add(Me.pnlF33)
        Me.ItemLayoutPanel33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemLayoutPanel33.ItemSpacing = 2
        Me.ItemLayoutPanel33.Location = New System.Drawing.Point(2, 35)
        Me.ItemLayoutPanel33.Name = "ItemLayoutPanel33"
        Me.ItemLayoutPanel33.PanelGradient = CType(resources.GetObject("ItemLayoutPanel33.PanelGradient"), UIComponents.GradientColor)
        Me.ItemLayoutPanel33.Size = New System.Drawing.Size(539, 34)
        Me.ItemLayoutPanel33.TabIndex = 145
        '
        'SwLabel27
        '
        Me.SwLabel27.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel27.Location = New System.Drawing.Point(8, 0)
        Me.SwLabel27.Name = "SwLabel27"
        Me.SwLabel27.Size = New System.Drawing.Size(72, 32)
        Me.SwLabel27.TabIndex = 167
        Me.SwLabel27.Text = "Doing:"
        Me.SwLabel27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel27.ZControlId = 0
        '
        'pnlF33
        '
        Me.pnlF33.BackColor = System.Drawing.Color.Transparent
        Me.pnlF33.Controls.Add(Me.SwRadioButton100)
        Me.pnlF33.Controls.Add(Me.SwRadioButton101)
        Me.pnlF33.Controls.Add(Me.SwRadioButton102)
        Me.pnlF33.Location = New System.Drawing.Point(144, 0)
        Me.pnlF33.Name = "pnlF33"
        Me.pnlF33.Size = New System.Drawing.Size(232, 24)
        Me.pnlF33.TabIndex = 143
        Me.pnlF33.ZColumnName = ""
        Me.pnlF33.ZPanelType = 1
        '
        'SwRadioButton100
        '
        Me.SwRadioButton100.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton100.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton100.Name = "SwRadioButton100"
        Me.SwRadioButton100.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton100.TabIndex = 47
        Me.SwRadioButton100.Text = "Worse"
        Me.SwRadioButton100.UseVisualStyleBackColor = False
        Me.SwRadioButton100.ZCheckedColor = 3
        Me.SwRadioButton100.ZColumnName = ""
        Me.SwRadioButton100.ZControlId = 0
        Me.SwRadioButton100.ZDatabaseValue = "Worse"
        Me.SwRadioButton100.ZFamily = 0
        Me.SwRadioButton100.ZIsKey = False
        Me.SwRadioButton100.ZSaveValue = ""
        Me.SwRadioButton100.ZTableName = Nothing
        '
        'SwRadioButton101
        '
        Me.SwRadioButton101.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton101.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton101.Name = "SwRadioButton101"
        Me.SwRadioButton101.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton101.TabIndex = 46
        Me.SwRadioButton101.Text = "Same"
        Me.SwRadioButton101.UseVisualStyleBackColor = False
        Me.SwRadioButton101.ZCheckedColor = 2
        Me.SwRadioButton101.ZColumnName = ""
        Me.SwRadioButton101.ZControlId = 0
        Me.SwRadioButton101.ZDatabaseValue = "Same"
        Me.SwRadioButton101.ZFamily = 0
        Me.SwRadioButton101.ZIsKey = False
        Me.SwRadioButton101.ZSaveValue = ""
        Me.SwRadioButton101.ZTableName = Nothing
        '
        'SwRadioButton102
        '
        Me.SwRadioButton102.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton102.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton102.Name = "SwRadioButton102"
        Me.SwRadioButton102.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton102.TabIndex = 45
        Me.SwRadioButton102.Text = "Better"
        Me.SwRadioButton102.UseVisualStyleBackColor = False
        Me.SwRadioButton102.ZCheckedColor = 1
        Me.SwRadioButton102.ZColumnName = ""
        Me.SwRadioButton102.ZControlId = 0
        Me.SwRadioButton102.ZDatabaseValue = "Better"
        Me.SwRadioButton102.ZFamily = 1
        Me.SwRadioButton102.ZIsKey = False
        Me.SwRadioButton102.ZSaveValue = ""
        Me.SwRadioButton102.ZTableName = Nothing
        '
        'XpComplaint32
        '
        Me.XpComplaint32.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpComplaint32.AnimationRate = 50
        Me.XpComplaint32.BackColor = System.Drawing.Color.Transparent
        Me.XpComplaint32.CaptionCornerType = UIComponents.CornerType.TopLeft
        Me.XpComplaint32.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint32.CaptionGradient.Start = System.Drawing.Color.White
        Me.XpComplaint32.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint32.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint32.Controls.Add(Me.ItemLayoutPanel32)
        Me.XpComplaint32.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XpComplaint32.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpComplaint32.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpComplaint32.ImageItems.ImageSet = Nothing
        Me.XpComplaint32.Location = New System.Drawing.Point(4, 2034)
        Me.XpComplaint32.Name = "XpComplaint32"
        Me.XpComplaint32.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint32.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint32.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint32.Size = New System.Drawing.Size(543, 64)
        Me.XpComplaint32.TabIndex = 31
        Me.XpComplaint32.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.XpComplaint32.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint32.VertAlignment = System.Drawing.StringAlignment.Center
        '
        'ItemLayoutPanel32
        '
        Me.ItemLayoutPanel32.AutoSize = True
        Me.ItemLayoutPanel32.BackColor = System.Drawing.Color.Transparent
        Me.ItemLayoutPanel32.BackgroundStyle = UIComponents.BackgroundStyle.Transparent
        Me.ItemLayoutPanel32.BorderMargin = New System.Drawing.Size(8, 2)
        Me.ItemLayoutPanel32.Controls.Add(Me.SwLabel26)
        Me.ItemLayoutPanel32.Controls.Add(Me.pnlF32)
        Me.ItemLayoutPanel32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemLayoutPanel32.ItemSpacing = 2
        Me.ItemLayoutPanel32.Location = New System.Drawing.Point(2, 35)
        Me.ItemLayoutPanel32.Name = "ItemLayoutPanel32"
        Me.ItemLayoutPanel32.PanelGradient = CType(resources.GetObject("ItemLayoutPanel32.PanelGradient"), UIComponents.GradientColor)
        Me.ItemLayoutPanel32.Size = New System.Drawing.Size(539, 34)
        Me.ItemLayoutPanel32.TabIndex = 145
        '
        'SwLabel26
        '
        Me.SwLabel26.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel26.Location = New System.Drawing.Point(8, 0)
        Me.SwLabel26.Name = "SwLabel26"
        Me.SwLabel26.Size = New System.Drawing.Size(72, 32)
        Me.SwLabel26.TabIndex = 167
        Me.SwLabel26.Text = "Doing:"
        Me.SwLabel26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel26.ZControlId = 0
        '
        'pnlF32
        '
        Me.pnlF32.BackColor = System.Drawing.Color.Transparent
        Me.pnlF32.Controls.Add(Me.SwRadioButton97)
        Me.pnlF32.Controls.Add(Me.SwRadioButton98)
        Me.pnlF32.Controls.Add(Me.SwRadioButton99)
        Me.pnlF32.Location = New System.Drawing.Point(144, 0)
        Me.pnlF32.Name = "pnlF32"
        Me.pnlF32.Size = New System.Drawing.Size(232, 24)
        Me.pnlF32.TabIndex = 143
        Me.pnlF32.ZColumnName = ""
        Me.pnlF32.ZPanelType = 1
        '
        'SwRadioButton97
        '
        Me.SwRadioButton97.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton97.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton97.Name = "SwRadioButton97"
        Me.SwRadioButton97.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton97.TabIndex = 47
        Me.SwRadioButton97.Text = "Worse"
        Me.SwRadioButton97.UseVisualStyleBackColor = False
        Me.SwRadioButton97.ZCheckedColor = 3
        Me.SwRadioButton97.ZColumnName = ""
        Me.SwRadioButton97.ZControlId = 0
        Me.SwRadioButton97.ZDatabaseValue = "Worse"
        Me.SwRadioButton97.ZFamily = 0
        Me.SwRadioButton97.ZIsKey = False
        Me.SwRadioButton97.ZSaveValue = ""
        Me.SwRadioButton97.ZTableName = Nothing
        '
        'SwRadioButton98
        '
        Me.SwRadioButton98.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton98.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton98.Name = "SwRadioButton98"
        Me.SwRadioButton98.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton98.TabIndex = 46
        Me.SwRadioButton98.Text = "Same"
        Me.SwRadioButton98.UseVisualStyleBackColor = False
        Me.SwRadioButton98.ZCheckedColor = 2
        Me.SwRadioButton98.ZColumnName = ""
        Me.SwRadioButton98.ZControlId = 0
        Me.SwRadioButton98.ZDatabaseValue = "Same"
        Me.SwRadioButton98.ZFamily = 0
        Me.SwRadioButton98.ZIsKey = False
        Me.SwRadioButton98.ZSaveValue = ""
        Me.SwRadioButton98.ZTableName = Nothing
        '
        'SwRadioButton99
        '
        Me.SwRadioButton99.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton99.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton99.Name = "SwRadioButton99"
        Me.SwRadioButton99.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton99.TabIndex = 45
        Me.SwRadioButton99.Text = "Better"
        Me.SwRadioButton99.UseVisualStyleBackColor = False
        Me.SwRadioButton99.ZCheckedColor = 1
        Me.SwRadioButton99.ZColumnName = ""
        Me.SwRadioButton99.ZControlId = 0
        Me.SwRadioButton99.ZDatabaseValue = "Better"
        Me.SwRadioButton99.ZFamily = 1
        Me.SwRadioButton99.ZIsKey = False
        Me.SwRadioButton99.ZSaveValue = ""
        Me.SwRadioButton99.ZTableName = Nothing
        '
        'XpComplaint31
        '
        Me.XpComplaint31.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpComplaint31.AnimationRate = 50
        Me.XpComplaint31.BackColor = System.Drawing.Color.Transparent
        Me.XpComplaint31.CaptionCornerType = UIComponents.CornerType.TopLeft
        Me.XpComplaint31.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint31.CaptionGradient.Start = System.Drawing.Color.White
        Me.XpComplaint31.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint31.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint31.Controls.Add(Me.ItemLayoutPanel31)
        Me.XpComplaint31.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XpComplaint31.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpComplaint31.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpComplaint31.ImageItems.ImageSet = Nothing
        Me.XpComplaint31.Location = New System.Drawing.Point(4, 1968)
        Me.XpComplaint31.Name = "XpComplaint31"
        Me.XpComplaint31.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint31.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
    End Sub
End Class
