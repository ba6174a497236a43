Imports System.ComponentModel
Imports System.Drawing.Drawing2D

Imports Leszynski.Windows.inkToolbarDPE

Imports Melralin.Solutions.swWindowControls

Partial Public Class SOAPAssessment
    Inherits Global.Melralin.Solutions.swfrmWfStandard.swfrmWfStandard


#Region " Component Designer generated code "

    <DebuggerStepThrough()> Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SOAPAssessment))
        Me.XpComplaint11.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint11.VertAlignment = System.Drawing.StringAlignment.Center
        Me.ItemLayoutPanel11.AutoSize = True
        Me.ItemLayoutPanel11.BackColor = System.Drawing.Color.Transparent
        Me.ItemLayoutPanel11.BackgroundStyle = UIComponents.BackgroundStyle.Flat
        Me.ItemLayoutPanel11.BorderMargin = New System.Drawing.Size(8, 2)
        Me.ItemLayoutPanel11.Controls.Add(Me.SwLabel5)
        Me.ItemLayoutPanel11.Controls.Add(Me.pnlF11)
        Me.ItemLayoutPanel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemLayoutPanel11.ItemSpacing = 2
        Me.ItemLayoutPanel11.Location = New System.Drawing.Point(2, 35)
        Me.ItemLayoutPanel11.Name = "ItemLayoutPanel11"
        Me.ItemLayoutPanel11.PanelGradient = CType(resources.GetObject("ItemLayoutPanel11.PanelGradient"), UIComponents.GradientColor)
        Me.ItemLayoutPanel11.Size = New System.Drawing.Size(539, 34)
        Me.ItemLayoutPanel11.TabIndex = 145
        '
        'SwLabel5
        '
        Me.SwLabel5.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel5.Location = New System.Drawing.Point(8, 0)
        Me.SwLabel5.Name = "SwLabel5"
        Me.SwLabel5.Size = New System.Drawing.Size(72, 32)
        Me.SwLabel5.TabIndex = 167
        Me.SwLabel5.Text = "Doing:"
        Me.SwLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel5.ZControlId = 0
        '
        'pnlF11
        '
        Me.pnlF11.BackColor = System.Drawing.Color.Transparent
        Me.pnlF11.Controls.Add(Me.SwRadioButton16)
        Me.pnlF11.Controls.Add(Me.SwRadioButton17)
        Me.pnlF11.Controls.Add(Me.SwRadioButton18)
        Me.pnlF11.Location = New System.Drawing.Point(144, 0)
        Me.pnlF11.Name = "pnlF11"
        Me.pnlF11.Size = New System.Drawing.Size(232, 24)
        Me.pnlF11.TabIndex = 143
        Me.pnlF11.ZColumnName = ""
        Me.pnlF11.ZPanelType = 1
        '
        'SwRadioButton16
        '
        Me.SwRadioButton16.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton16.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton16.Name = "SwRadioButton16"
        Me.SwRadioButton16.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton16.TabIndex = 47
        Me.SwRadioButton16.Text = "Worse"
        Me.SwRadioButton16.UseVisualStyleBackColor = False
        Me.SwRadioButton16.ZCheckedColor = 3
        Me.SwRadioButton16.ZColumnName = ""
        Me.SwRadioButton16.ZControlId = 0
        Me.SwRadioButton16.ZDatabaseValue = "Worse"
        Me.SwRadioButton16.ZFamily = 0
        Me.SwRadioButton16.ZIsKey = False
        Me.SwRadioButton16.ZSaveValue = ""
        Me.SwRadioButton16.ZTableName = Nothing
        '
        'SwRadioButton17
        '
        Me.SwRadioButton17.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton17.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton17.Name = "SwRadioButton17"
        Me.SwRadioButton17.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton17.TabIndex = 46
        Me.SwRadioButton17.Text = "Same"
        Me.SwRadioButton17.UseVisualStyleBackColor = False
        Me.SwRadioButton17.ZCheckedColor = 2
        Me.SwRadioButton17.ZColumnName = ""
        Me.SwRadioButton17.ZControlId = 0
        Me.SwRadioButton17.ZDatabaseValue = "Same"
        Me.SwRadioButton17.ZFamily = 0
        Me.SwRadioButton17.ZIsKey = False
        Me.SwRadioButton17.ZSaveValue = ""
        Me.SwRadioButton17.ZTableName = Nothing
        '
        'SwRadioButton18
        '
        Me.SwRadioButton18.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton18.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton18.Name = "SwRadioButton18"
        Me.SwRadioButton18.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton18.TabIndex = 45
        Me.SwRadioButton18.Text = "Better"
        Me.SwRadioButton18.UseVisualStyleBackColor = False
        Me.SwRadioButton18.ZCheckedColor = 1
        Me.SwRadioButton18.ZColumnName = ""
        Me.SwRadioButton18.ZControlId = 0
        Me.SwRadioButton18.ZDatabaseValue = "Better"
        Me.SwRadioButton18.ZFamily = 1
        Me.SwRadioButton18.ZIsKey = False
        Me.SwRadioButton18.ZSaveValue = ""
        Me.SwRadioButton18.ZTableName = Nothing
        '
        'XpComplaint10
        '
        Me.XpComplaint10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpComplaint10.AnimationRate = 50
        Me.XpComplaint10.BackColor = System.Drawing.Color.Transparent
        Me.XpComplaint10.CaptionCornerType = UIComponents.CornerType.Top_Only
        Me.XpComplaint10.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint10.CaptionGradient.Start = System.Drawing.Color.White
        Me.XpComplaint10.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint10.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint10.Controls.Add(Me.ItemLayoutPanel10)
        Me.XpComplaint10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XpComplaint10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpComplaint10.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpComplaint10.ImageItems.ImageSet = Nothing
        Me.XpComplaint10.Location = New System.Drawing.Point(4, 590)
        Me.XpComplaint10.Name = "XpComplaint10"
        Me.XpComplaint10.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint10.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint10.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint10.Size = New System.Drawing.Size(543, 64)
        Me.XpComplaint10.TabIndex = 9
        Me.XpComplaint10.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.XpComplaint10.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint10.VertAlignment = System.Drawing.StringAlignment.Center
        '
        'ItemLayoutPanel10
        '
        Me.ItemLayoutPanel10.AutoSize = True
        Me.ItemLayoutPanel10.BackColor = System.Drawing.Color.Transparent
        Me.ItemLayoutPanel10.BackgroundStyle = UIComponents.BackgroundStyle.Flat
        Me.ItemLayoutPanel10.BorderMargin = New System.Drawing.Size(8, 2)
        Me.ItemLayoutPanel10.Controls.Add(Me.lblDoing10)
        Me.ItemLayoutPanel10.Controls.Add(Me.pnlF10)
        Me.ItemLayoutPanel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemLayoutPanel10.ItemSpacing = 2
        Me.ItemLayoutPanel10.Location = New System.Drawing.Point(2, 35)
        Me.ItemLayoutPanel10.Name = "ItemLayoutPanel10"
        Me.ItemLayoutPanel10.PanelGradient = CType(resources.GetObject("ItemLayoutPanel10.PanelGradient"), UIComponents.GradientColor)
        Me.ItemLayoutPanel10.Size = New System.Drawing.Size(539, 34)
        Me.ItemLayoutPanel10.TabIndex = 145
        '
        'lblDoing10
        '
        Me.lblDoing10.BackColor = System.Drawing.Color.Transparent
        Me.lblDoing10.Location = New System.Drawing.Point(8, 0)
        Me.lblDoing10.Name = "lblDoing10"
        Me.lblDoing10.Size = New System.Drawing.Size(72, 32)
        Me.lblDoing10.TabIndex = 167
        Me.lblDoing10.Text = "Doing:"
        Me.lblDoing10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblDoing10.ZControlId = 0
        '
        'pnlF10
        '
        Me.pnlF10.BackColor = System.Drawing.Color.Transparent
        Me.pnlF10.Controls.Add(Me.SwRadioButton225)
        Me.pnlF10.Controls.Add(Me.SwRadioButton226)
        Me.pnlF10.Controls.Add(Me.SwRadioButton227)
        Me.pnlF10.Location = New System.Drawing.Point(144, 0)
        Me.pnlF10.Name = "pnlF10"
        Me.pnlF10.Size = New System.Drawing.Size(232, 24)
        Me.pnlF10.TabIndex = 143
        Me.pnlF10.ZColumnName = ""
        Me.pnlF10.ZPanelType = 1
        '
        'SwRadioButton225
        '
        Me.SwRadioButton225.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton225.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton225.Name = "SwRadioButton225"
        Me.SwRadioButton225.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton225.TabIndex = 47
        Me.SwRadioButton225.Text = "Worse"
        Me.SwRadioButton225.UseVisualStyleBackColor = False
        Me.SwRadioButton225.ZCheckedColor = 3
        Me.SwRadioButton225.ZColumnName = ""
        Me.SwRadioButton225.ZControlId = 0
        Me.SwRadioButton225.ZDatabaseValue = "Worse"
        Me.SwRadioButton225.ZFamily = 0
        Me.SwRadioButton225.ZIsKey = False
        Me.SwRadioButton225.ZSaveValue = ""
        Me.SwRadioButton225.ZTableName = Nothing
        '
        'SwRadioButton226
        '
        Me.SwRadioButton226.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton226.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton226.Name = "SwRadioButton226"
        Me.SwRadioButton226.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton226.TabIndex = 46
        Me.SwRadioButton226.Text = "Same"
        Me.SwRadioButton226.UseVisualStyleBackColor = False
        Me.SwRadioButton226.ZCheckedColor = 2
        Me.SwRadioButton226.ZColumnName = ""
        Me.SwRadioButton226.ZControlId = 0
        Me.SwRadioButton226.ZDatabaseValue = "Same"
        Me.SwRadioButton226.ZFamily = 0
        Me.SwRadioButton226.ZIsKey = False
        Me.SwRadioButton226.ZSaveValue = ""
        Me.SwRadioButton226.ZTableName = Nothing
        '
        'SwRadioButton227
        '
        Me.SwRadioButton227.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton227.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton227.Name = "SwRadioButton227"
        Me.SwRadioButton227.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton227.TabIndex = 45
        Me.SwRadioButton227.Text = "Better"
        Me.SwRadioButton227.UseVisualStyleBackColor = False
        Me.SwRadioButton227.ZCheckedColor = 1
        Me.SwRadioButton227.ZColumnName = ""
        Me.SwRadioButton227.ZControlId = 0
        Me.SwRadioButton227.ZDatabaseValue = "Better"
        Me.SwRadioButton227.ZFamily = 1
        Me.SwRadioButton227.ZIsKey = False
        Me.SwRadioButton227.ZSaveValue = ""
        Me.SwRadioButton227.ZTableName = Nothing
        '
        'XpComplaint9
        '
        Me.XpComplaint9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpComplaint9.AnimationRate = 50
        Me.XpComplaint9.BackColor = System.Drawing.Color.Transparent
        Me.XpComplaint9.CaptionCornerType = UIComponents.CornerType.Top_Only
        Me.XpComplaint9.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint9.CaptionGradient.Start = System.Drawing.Color.White
        Me.XpComplaint9.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint9.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint9.Controls.Add(Me.ItemLayoutPanel9)
        Me.XpComplaint9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XpComplaint9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpComplaint9.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpComplaint9.ImageItems.ImageSet = Nothing
        Me.XpComplaint9.Location = New System.Drawing.Point(4, 524)
        Me.XpComplaint9.Name = "XpComplaint9"
        Me.XpComplaint9.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint9.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint9.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint9.Size = New System.Drawing.Size(543, 64)
        Me.XpComplaint9.TabIndex = 8
        Me.XpComplaint9.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.XpComplaint9.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint9.VertAlignment = System.Drawing.StringAlignment.Center
        '
        'ItemLayoutPanel9
        '
        Me.ItemLayoutPanel9.AutoSize = True
        Me.ItemLayoutPanel9.BackColor = System.Drawing.Color.Transparent
        Me.ItemLayoutPanel9.BackgroundStyle = UIComponents.BackgroundStyle.Flat
        Me.ItemLayoutPanel9.BorderMargin = New System.Drawing.Size(8, 2)
        Me.ItemLayoutPanel9.Controls.Add(Me.lblDoing9)
        Me.ItemLayoutPanel9.Controls.Add(Me.pnlF9)
        Me.ItemLayoutPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemLayoutPanel9.ItemSpacing = 2
        Me.ItemLayoutPanel9.Location = New System.Drawing.Point(2, 35)
        Me.ItemLayoutPanel9.Name = "ItemLayoutPanel9"
        Me.ItemLayoutPanel9.PanelGradient = CType(resources.GetObject("ItemLayoutPanel9.PanelGradient"), UIComponents.GradientColor)
        Me.ItemLayoutPanel9.Size = New System.Drawing.Size(539, 34)
        Me.ItemLayoutPanel9.TabIndex = 145
        '
        'lblDoing9
        '
        Me.lblDoing9.BackColor = System.Drawing.Color.Transparent
        Me.lblDoing9.Location = New System.Drawing.Point(8, 0)
        Me.lblDoing9.Name = "lblDoing9"
        Me.lblDoing9.Size = New System.Drawing.Size(72, 32)
        Me.lblDoing9.TabIndex = 167
        Me.lblDoing9.Text = "Doing:"
        Me.lblDoing9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblDoing9.ZControlId = 0
        '
        'pnlF9
        '
        Me.pnlF9.BackColor = System.Drawing.Color.Transparent
        Me.pnlF9.Controls.Add(Me.SwRadioButton211)
        Me.pnlF9.Controls.Add(Me.SwRadioButton212)
        Me.pnlF9.Controls.Add(Me.SwRadioButton213)
        Me.pnlF9.Location = New System.Drawing.Point(144, 0)
        Me.pnlF9.Name = "pnlF9"
        Me.pnlF9.Size = New System.Drawing.Size(232, 24)
        Me.pnlF9.TabIndex = 143
        Me.pnlF9.ZColumnName = ""
        Me.pnlF9.ZPanelType = 1
        '
        'SwRadioButton211
        '
        Me.SwRadioButton211.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton211.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton211.Name = "SwRadioButton211"
        Me.SwRadioButton211.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton211.TabIndex = 47
        Me.SwRadioButton211.Text = "Worse"
        Me.SwRadioButton211.UseVisualStyleBackColor = False
        Me.SwRadioButton211.ZCheckedColor = 3
        Me.SwRadioButton211.ZColumnName = ""
        Me.SwRadioButton211.ZControlId = 0
        Me.SwRadioButton211.ZDatabaseValue = "Worse"
        Me.SwRadioButton211.ZFamily = 0
        Me.SwRadioButton211.ZIsKey = False
        Me.SwRadioButton211.ZSaveValue = ""
        Me.SwRadioButton211.ZTableName = Nothing
        '
        'SwRadioButton212
        '
        Me.SwRadioButton212.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton212.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton212.Name = "SwRadioButton212"
        Me.SwRadioButton212.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton212.TabIndex = 46
        Me.SwRadioButton212.Text = "Same"
        Me.SwRadioButton212.UseVisualStyleBackColor = False
        Me.SwRadioButton212.ZCheckedColor = 2
        Me.SwRadioButton212.ZColumnName = ""
        Me.SwRadioButton212.ZControlId = 0
        Me.SwRadioButton212.ZDatabaseValue = "Same"
        Me.SwRadioButton212.ZFamily = 0
        Me.SwRadioButton212.ZIsKey = False
        Me.SwRadioButton212.ZSaveValue = ""
        Me.SwRadioButton212.ZTableName = Nothing
        '
        'SwRadioButton213
        '
        Me.SwRadioButton213.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton213.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton213.Name = "SwRadioButton213"
        Me.SwRadioButton213.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton213.TabIndex = 45
        Me.SwRadioButton213.Text = "Better"
        Me.SwRadioButton213.UseVisualStyleBackColor = False
        Me.SwRadioButton213.ZCheckedColor = 1
        Me.SwRadioButton213.ZColumnName = ""
        Me.SwRadioButton213.ZControlId = 0
        Me.SwRadioButton213.ZDatabaseValue = "Better"
        Me.SwRadioButton213.ZFamily = 1
        Me.SwRadioButton213.ZIsKey = False
        Me.SwRadioButton213.ZSaveValue = ""
        Me.SwRadioButton213.ZTableName = Nothing
        '
        'XpComplaint8
        '
        Me.XpComplaint8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpComplaint8.AnimationRate = 50
        Me.XpComplaint8.BackColor = System.Drawing.Color.Transparent
        Me.XpComplaint8.CaptionCornerType = UIComponents.CornerType.Top_Only
        Me.XpComplaint8.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint8.CaptionGradient.Start = System.Drawing.Color.White
        Me.XpComplaint8.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint8.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint8.Controls.Add(Me.ItemLayoutPanel8)
        Me.XpComplaint8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XpComplaint8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpComplaint8.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpComplaint8.ImageItems.ImageSet = Nothing
        Me.XpComplaint8.Location = New System.Drawing.Point(4, 458)
        Me.XpComplaint8.Name = "XpComplaint8"
        Me.XpComplaint8.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint8.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint8.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint8.Size = New System.Drawing.Size(543, 64)
        Me.XpComplaint8.TabIndex = 7
        Me.XpComplaint8.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.XpComplaint8.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint8.VertAlignment = System.Drawing.StringAlignment.Center
        '
        'ItemLayoutPanel8
        '
        Me.ItemLayoutPanel8.AutoSize = True
        Me.ItemLayoutPanel8.BackColor = System.Drawing.Color.Transparent
        Me.ItemLayoutPanel8.BackgroundStyle = UIComponents.BackgroundStyle.Flat
        Me.ItemLayoutPanel8.BorderMargin = New System.Drawing.Size(8, 2)
        Me.ItemLayoutPanel8.Controls.Add(Me.lblDoing8)
        Me.ItemLayoutPanel8.Controls.Add(Me.pnlF8)
        Me.ItemLayoutPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemLayoutPanel8.ItemSpacing = 2
        Me.ItemLayoutPanel8.Location = New System.Drawing.Point(2, 35)
        Me.ItemLayoutPanel8.Name = "ItemLayoutPanel8"
        Me.ItemLayoutPanel8.PanelGradient = CType(resources.GetObject("ItemLayoutPanel8.PanelGradient"), UIComponents.GradientColor)
        Me.ItemLayoutPanel8.Size = New System.Drawing.Size(539, 34)
        Me.ItemLayoutPanel8.TabIndex = 145
        '
        'lblDoing8
        '
        Me.lblDoing8.BackColor = System.Drawing.Color.Transparent
        Me.lblDoing8.Location = New System.Drawing.Point(8, 0)
        Me.lblDoing8.Name = "lblDoing8"
        Me.lblDoing8.Size = New System.Drawing.Size(72, 32)
        Me.lblDoing8.TabIndex = 167
        Me.lblDoing8.Text = "Doing:"
        Me.lblDoing8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblDoing8.ZControlId = 0
        '
        'pnlF8
        '
        Me.pnlF8.BackColor = System.Drawing.Color.Transparent
        Me.pnlF8.Controls.Add(Me.SwRadioButton197)
        Me.pnlF8.Controls.Add(Me.SwRadioButton198)
        Me.pnlF8.Controls.Add(Me.SwRadioButton199)
        Me.pnlF8.Location = New System.Drawing.Point(144, 0)
        Me.pnlF8.Name = "pnlF8"
        Me.pnlF8.Size = New System.Drawing.Size(232, 24)
        Me.pnlF8.TabIndex = 143
        Me.pnlF8.ZColumnName = ""
        Me.pnlF8.ZPanelType = 1
        '
        'SwRadioButton197
        '
        Me.SwRadioButton197.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton197.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton197.Name = "SwRadioButton197"
        Me.SwRadioButton197.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton197.TabIndex = 47
        Me.SwRadioButton197.Text = "Worse"
        Me.SwRadioButton197.UseVisualStyleBackColor = False
        Me.SwRadioButton197.ZCheckedColor = 3
        Me.SwRadioButton197.ZColumnName = ""
        Me.SwRadioButton197.ZControlId = 0
        Me.SwRadioButton197.ZDatabaseValue = "Worse"
        Me.SwRadioButton197.ZFamily = 0
        Me.SwRadioButton197.ZIsKey = False
        Me.SwRadioButton197.ZSaveValue = ""
        Me.SwRadioButton197.ZTableName = Nothing
        '
        'SwRadioButton198
        '
        Me.SwRadioButton198.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton198.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton198.Name = "SwRadioButton198"
        Me.SwRadioButton198.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton198.TabIndex = 46
        Me.SwRadioButton198.Text = "Same"
        Me.SwRadioButton198.UseVisualStyleBackColor = False
        Me.SwRadioButton198.ZCheckedColor = 2
        Me.SwRadioButton198.ZColumnName = ""
        Me.SwRadioButton198.ZControlId = 0
        Me.SwRadioButton198.ZDatabaseValue = "Same"
        Me.SwRadioButton198.ZFamily = 0
        Me.SwRadioButton198.ZIsKey = False
        Me.SwRadioButton198.ZSaveValue = ""
        Me.SwRadioButton198.ZTableName = Nothing
        '
        'SwRadioButton199
        '
        Me.SwRadioButton199.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton199.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton199.Name = "SwRadioButton199"
        Me.SwRadioButton199.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton199.TabIndex = 45
        Me.SwRadioButton199.Text = "Better"
        Me.SwRadioButton199.UseVisualStyleBackColor = False
        Me.SwRadioButton199.ZCheckedColor = 1
        Me.SwRadioButton199.ZColumnName = ""
        Me.SwRadioButton199.ZControlId = 0
        Me.SwRadioButton199.ZDatabaseValue = "Better"
        Me.SwRadioButton199.ZFamily = 1
        Me.SwRadioButton199.ZIsKey = False
        Me.SwRadioButton199.ZSaveValue = ""
        Me.SwRadioButton199.ZTableName = Nothing
        '
        'XpComplaint7
        '
        Me.XpComplaint7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpComplaint7.AnimationRate = 50
        Me.XpComplaint7.BackColor = System.Drawing.Color.Transparent
        Me.XpComplaint7.CaptionCornerType = UIComponents.CornerType.Top_Only
        Me.XpComplaint7.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint7.CaptionGradient.Start = System.Drawing.Color.White
        Me.XpComplaint7.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint7.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint7.Controls.Add(Me.ItemLayoutPanel7)
        Me.XpComplaint7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XpComplaint7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpComplaint7.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpComplaint7.ImageItems.ImageSet = Nothing
        Me.XpComplaint7.Location = New System.Drawing.Point(4, 392)
        Me.XpComplaint7.Name = "XpComplaint7"
        Me.XpComplaint7.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint7.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint7.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint7.Size = New System.Drawing.Size(543, 64)
        Me.XpComplaint7.TabIndex = 6
        Me.XpComplaint7.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.XpComplaint7.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint7.VertAlignment = System.Drawing.StringAlignment.Center
        '
        'ItemLayoutPanel7
        '
        Me.ItemLayoutPanel7.AutoSize = True
        Me.ItemLayoutPanel7.BackColor = System.Drawing.Color.Transparent
        Me.ItemLayoutPanel7.BackgroundStyle = UIComponents.BackgroundStyle.Flat
        Me.ItemLayoutPanel7.BorderMargin = New System.Drawing.Size(8, 2)
        Me.ItemLayoutPanel7.Controls.Add(Me.lblDoing7)
        Me.ItemLayoutPanel7.Controls.Add(Me.pnlF7)
        Me.ItemLayoutPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemLayoutPanel7.ItemSpacing = 2
        Me.ItemLayoutPanel7.Location = New System.Drawing.Point(2, 35)
        Me.ItemLayoutPanel7.Name = "ItemLayoutPanel7"
        Me.ItemLayoutPanel7.PanelGradient = CType(resources.GetObject("ItemLayoutPanel7.PanelGradient"), UIComponents.GradientColor)
        Me.ItemLayoutPanel7.Size = New System.Drawing.Size(539, 34)
        Me.ItemLayoutPanel7.TabIndex = 145
        '
        'lblDoing7
        '
        Me.lblDoing7.BackColor = System.Drawing.Color.Transparent
        Me.lblDoing7.Location = New System.Drawing.Point(8, 0)
        Me.lblDoing7.Name = "lblDoing7"
        Me.lblDoing7.Size = New System.Drawing.Size(72, 32)
        Me.lblDoing7.TabIndex = 167
        Me.lblDoing7.Text = "Doing:"
        Me.lblDoing7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblDoing7.ZControlId = 0
        '
        'pnlF7
        '
        Me.pnlF7.BackColor = System.Drawing.Color.Transparent
        Me.pnlF7.Controls.Add(Me.SwRadioButton183)
        Me.pnlF7.Controls.Add(Me.SwRadioButton184)
        Me.pnlF7.Controls.Add(Me.SwRadioButton185)
        Me.pnlF7.Location = New System.Drawing.Point(144, 0)
        Me.pnlF7.Name = "pnlF7"
        Me.pnlF7.Size = New System.Drawing.Size(232, 24)
        Me.pnlF7.TabIndex = 143
        Me.pnlF7.ZColumnName = ""
        Me.pnlF7.ZPanelType = 1
        '
        'SwRadioButton183
        '
        Me.SwRadioButton183.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton183.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton183.Name = "SwRadioButton183"
        Me.SwRadioButton183.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton183.TabIndex = 47
        Me.SwRadioButton183.Text = "Worse"
        Me.SwRadioButton183.UseVisualStyleBackColor = False
        Me.SwRadioButton183.ZCheckedColor = 3
        Me.SwRadioButton183.ZColumnName = ""
        Me.SwRadioButton183.ZControlId = 0
        Me.SwRadioButton183.ZDatabaseValue = "Worse"
        Me.SwRadioButton183.ZFamily = 0
        Me.SwRadioButton183.ZIsKey = False
        Me.SwRadioButton183.ZSaveValue = ""
        Me.SwRadioButton183.ZTableName = Nothing
        '
        'SwRadioButton184
        '
        Me.SwRadioButton184.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton184.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton184.Name = "SwRadioButton184"
        Me.SwRadioButton184.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton184.TabIndex = 46
        Me.SwRadioButton184.Text = "Same"
        Me.SwRadioButton184.UseVisualStyleBackColor = False
        Me.SwRadioButton184.ZCheckedColor = 2
        Me.SwRadioButton184.ZColumnName = ""
        Me.SwRadioButton184.ZControlId = 0
        Me.SwRadioButton184.ZDatabaseValue = "Same"
        Me.SwRadioButton184.ZFamily = 0
        Me.SwRadioButton184.ZIsKey = False
        Me.SwRadioButton184.ZSaveValue = ""
        Me.SwRadioButton184.ZTableName = Nothing
        '
        'SwRadioButton185
        '
        Me.SwRadioButton185.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton185.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton185.Name = "SwRadioButton185"
        Me.SwRadioButton185.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton185.TabIndex = 45
        Me.SwRadioButton185.Text = "Better"
        Me.SwRadioButton185.UseVisualStyleBackColor = False
        Me.SwRadioButton185.ZCheckedColor = 1
        Me.SwRadioButton185.ZColumnName = ""
        Me.SwRadioButton185.ZControlId = 0
        Me.SwRadioButton185.ZDatabaseValue = "Better"
        Me.SwRadioButton185.ZFamily = 1
        Me.SwRadioButton185.ZIsKey = False
        Me.SwRadioButton185.ZSaveValue = ""
        Me.SwRadioButton185.ZTableName = Nothing
        '
        'XpComplaint6
        '
        Me.XpComplaint6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpComplaint6.AnimationRate = 50
        Me.XpComplaint6.BackColor = System.Drawing.Color.Transparent
        Me.XpComplaint6.CaptionCornerType = UIComponents.CornerType.Top_Only
        Me.XpComplaint6.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint6.CaptionGradient.Start = System.Drawing.Color.White
        Me.XpComplaint6.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint6.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint6.Controls.Add(Me.ItemLayoutPanel6)
        Me.XpComplaint6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XpComplaint6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpComplaint6.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpComplaint6.ImageItems.ImageSet = Nothing
        Me.XpComplaint6.Location = New System.Drawing.Point(4, 326)
        Me.XpComplaint6.Name = "XpComplaint6"
        Me.XpComplaint6.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint6.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint6.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint6.Size = New System.Drawing.Size(543, 64)
        Me.XpComplaint6.TabIndex = 5
        Me.XpComplaint6.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.XpComplaint6.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint6.VertAlignment = System.Drawing.StringAlignment.Center
        '
        'ItemLayoutPanel6
        '
        Me.ItemLayoutPanel6.AutoSize = True
        Me.ItemLayoutPanel6.BackColor = System.Drawing.Color.Transparent
        Me.ItemLayoutPanel6.BackgroundStyle = UIComponents.BackgroundStyle.Flat
        Me.ItemLayoutPanel6.BorderMargin = New System.Drawing.Size(8, 2)
        Me.ItemLayoutPanel6.Controls.Add(Me.lblDoing6)
        Me.ItemLayoutPanel6.Controls.Add(Me.pnlF6)
        Me.ItemLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemLayoutPanel6.ItemSpacing = 2
        Me.ItemLayoutPanel6.Location = New System.Drawing.Point(2, 35)
        Me.ItemLayoutPanel6.Name = "ItemLayoutPanel6"
        Me.ItemLayoutPanel6.PanelGradient = CType(resources.GetObject("ItemLayoutPanel6.PanelGradient"), UIComponents.GradientColor)
        Me.ItemLayoutPanel6.Size = New System.Drawing.Size(539, 34)
        Me.ItemLayoutPanel6.TabIndex = 145
        '
        'lblDoing6
        '
        Me.lblDoing6.BackColor = System.Drawing.Color.Transparent
        Me.lblDoing6.Location = New System.Drawing.Point(8, 0)
        Me.lblDoing6.Name = "lblDoing6"
        Me.lblDoing6.Size = New System.Drawing.Size(72, 32)
        Me.lblDoing6.TabIndex = 167
        Me.lblDoing6.Text = "Doing:"
        Me.lblDoing6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblDoing6.ZControlId = 0
        '
        'pnlF6
        '
        Me.pnlF6.BackColor = System.Drawing.Color.Transparent
        Me.pnlF6.Controls.Add(Me.SwRadioButton169)
        Me.pnlF6.Controls.Add(Me.SwRadioButton170)
        Me.pnlF6.Controls.Add(Me.SwRadioButton171)
        Me.pnlF6.Location = New System.Drawing.Point(144, 0)
        Me.pnlF6.Name = "pnlF6"
        Me.pnlF6.Size = New System.Drawing.Size(232, 24)
        Me.pnlF6.TabIndex = 143
        Me.pnlF6.ZColumnName = ""
        Me.pnlF6.ZPanelType = 1
        '
        'SwRadioButton169
        '
        Me.SwRadioButton169.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton169.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton169.Name = "SwRadioButton169"
        Me.SwRadioButton169.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton169.TabIndex = 47
        Me.SwRadioButton169.Text = "Worse"
        Me.SwRadioButton169.UseVisualStyleBackColor = False
        Me.SwRadioButton169.ZCheckedColor = 3
        Me.SwRadioButton169.ZColumnName = ""
        Me.SwRadioButton169.ZControlId = 0
        Me.SwRadioButton169.ZDatabaseValue = "Worse"
        Me.SwRadioButton169.ZFamily = 0
        Me.SwRadioButton169.ZIsKey = False
        Me.SwRadioButton169.ZSaveValue = ""
        Me.SwRadioButton169.ZTableName = Nothing
        '
        'SwRadioButton170
        '
        Me.SwRadioButton170.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton170.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton170.Name = "SwRadioButton170"
        Me.SwRadioButton170.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton170.TabIndex = 46
        Me.SwRadioButton170.Text = "Same"
        Me.SwRadioButton170.UseVisualStyleBackColor = False
        Me.SwRadioButton170.ZCheckedColor = 2
        Me.SwRadioButton170.ZColumnName = ""
        Me.SwRadioButton170.ZControlId = 0
        Me.SwRadioButton170.ZDatabaseValue = "Same"
        Me.SwRadioButton170.ZFamily = 0
        Me.SwRadioButton170.ZIsKey = False
        Me.SwRadioButton170.ZSaveValue = ""
        Me.SwRadioButton170.ZTableName = Nothing
        '
        'SwRadioButton171
        '
        Me.SwRadioButton171.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton171.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton171.Name = "SwRadioButton171"
        Me.SwRadioButton171.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton171.TabIndex = 45
        Me.SwRadioButton171.Text = "Better"
        Me.SwRadioButton171.UseVisualStyleBackColor = False
        Me.SwRadioButton171.ZCheckedColor = 1
        Me.SwRadioButton171.ZColumnName = ""
        Me.SwRadioButton171.ZControlId = 0
        Me.SwRadioButton171.ZDatabaseValue = "Better"
        Me.SwRadioButton171.ZFamily = 1
        Me.SwRadioButton171.ZIsKey = False
        Me.SwRadioButton171.ZSaveValue = ""
        Me.SwRadioButton171.ZTableName = Nothing
        '
        'XpComplaint5
        '
        Me.XpComplaint5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpComplaint5.AnimationRate = 50
        Me.XpComplaint5.BackColor = System.Drawing.Color.Transparent
        Me.XpComplaint5.CaptionCornerType = UIComponents.CornerType.Top_Only
        Me.XpComplaint5.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint5.CaptionGradient.Start = System.Drawing.Color.White
        Me.XpComplaint5.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint5.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint5.Controls.Add(Me.ItemLayoutPanel5)
        Me.XpComplaint5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XpComplaint5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpComplaint5.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpComplaint5.ImageItems.ImageSet = Nothing
        Me.XpComplaint5.Location = New System.Drawing.Point(4, 260)
        Me.XpComplaint5.Name = "XpComplaint5"
        Me.XpComplaint5.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint5.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint5.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint5.Size = New System.Drawing.Size(543, 64)
        Me.XpComplaint5.TabIndex = 4
        Me.XpComplaint5.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.XpComplaint5.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint5.VertAlignment = System.Drawing.StringAlignment.Center
        '
        'ItemLayoutPanel5
        '
        Me.ItemLayoutPanel5.AutoSize = True
        Me.ItemLayoutPanel5.BackColor = System.Drawing.Color.Transparent
        Me.ItemLayoutPanel5.BackgroundStyle = UIComponents.BackgroundStyle.Flat
        Me.ItemLayoutPanel5.BorderMargin = New System.Drawing.Size(8, 2)
        Me.ItemLayoutPanel5.Controls.Add(Me.lblDoing5)
        Me.ItemLayoutPanel5.Controls.Add(Me.pnlF5)
        Me.ItemLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemLayoutPanel5.ItemSpacing = 2
        Me.ItemLayoutPanel5.Location = New System.Drawing.Point(2, 35)
        Me.ItemLayoutPanel5.Name = "ItemLayoutPanel5"
        Me.ItemLayoutPanel5.PanelGradient = CType(resources.GetObject("ItemLayoutPanel5.PanelGradient"), UIComponents.GradientColor)
        Me.ItemLayoutPanel5.Size = New System.Drawing.Size(539, 34)
        Me.ItemLayoutPanel5.TabIndex = 145
        '
        'lblDoing5
        '
        Me.lblDoing5.BackColor = System.Drawing.Color.Transparent
        Me.lblDoing5.Location = New System.Drawing.Point(8, 0)
        Me.lblDoing5.Name = "lblDoing5"
        Me.lblDoing5.Size = New System.Drawing.Size(72, 32)
        Me.lblDoing5.TabIndex = 167
        Me.lblDoing5.Text = "Doing:"
        Me.lblDoing5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblDoing5.ZControlId = 0
        '
        'pnlF5
        '
        Me.pnlF5.BackColor = System.Drawing.Color.Transparent
        Me.pnlF5.Controls.Add(Me.SwRadioButton155)
        Me.pnlF5.Controls.Add(Me.SwRadioButton156)
        Me.pnlF5.Controls.Add(Me.SwRadioButton157)
        Me.pnlF5.Location = New System.Drawing.Point(144, 0)
        Me.pnlF5.Name = "pnlF5"
        Me.pnlF5.Size = New System.Drawing.Size(232, 24)
        Me.pnlF5.TabIndex = 143
        Me.pnlF5.ZColumnName = ""
        Me.pnlF5.ZPanelType = 1
        '
        'SwRadioButton155
        '
        Me.SwRadioButton155.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton155.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton155.Name = "SwRadioButton155"
        Me.SwRadioButton155.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton155.TabIndex = 47
        Me.SwRadioButton155.Text = "Worse"
        Me.SwRadioButton155.UseVisualStyleBackColor = False
        Me.SwRadioButton155.ZCheckedColor = 3
        Me.SwRadioButton155.ZColumnName = ""
        Me.SwRadioButton155.ZControlId = 0
        Me.SwRadioButton155.ZDatabaseValue = "Worse"
        Me.SwRadioButton155.ZFamily = 0
        Me.SwRadioButton155.ZIsKey = False
        Me.SwRadioButton155.ZSaveValue = ""
        Me.SwRadioButton155.ZTableName = Nothing
        '
        'SwRadioButton156
        '
        Me.SwRadioButton156.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton156.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton156.Name = "SwRadioButton156"
        Me.SwRadioButton156.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton156.TabIndex = 46
        Me.SwRadioButton156.Text = "Same"
        Me.SwRadioButton156.UseVisualStyleBackColor = False
        Me.SwRadioButton156.ZCheckedColor = 2
        Me.SwRadioButton156.ZColumnName = ""
        Me.SwRadioButton156.ZControlId = 0
        Me.SwRadioButton156.ZDatabaseValue = "Same"
        Me.SwRadioButton156.ZFamily = 0
        Me.SwRadioButton156.ZIsKey = False
        Me.SwRadioButton156.ZSaveValue = ""
        Me.SwRadioButton156.ZTableName = Nothing
        '
        'SwRadioButton157
        '
        Me.SwRadioButton157.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton157.Location = New System.Drawing.Point(0, 0)

    End Sub

#End Region

End Class
