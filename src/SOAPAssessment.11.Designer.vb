Imports melralin.Solutions.swWindowControls
Partial Public Class SOAPAssessment
    Inherits melralin.Solutions.swfrmWfStandard.swfrmWfStandard

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
      Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SOAPAssessment))
      '
      'XpComplaint31
      '
      Me.XpComplaint31.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
      Me.XpComplaint31.Size = New System.Drawing.Size(543, 64)
      Me.XpComplaint31.TabIndex = 30
      Me.XpComplaint31.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
      Me.XpComplaint31.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.XpComplaint31.VertAlignment = System.Drawing.StringAlignment.Center
      '
      'ItemLayoutPanel31
      '
      Me.ItemLayoutPanel31.AutoSize = True
      Me.ItemLayoutPanel31.BackColor = System.Drawing.Color.Transparent
      Me.ItemLayoutPanel31.BackgroundStyle = UIComponents.BackgroundStyle.Normal
      Me.ItemLayoutPanel31.BorderMargin = New System.Drawing.Size(8, 2)
      Me.ItemLayoutPanel31.Controls.Add(Me.SwLabel25)
      Me.ItemLayoutPanel31.Controls.Add(Me.pnlF31)
      Me.ItemLayoutPanel31.Dock = System.Windows.Forms.DockStyle.Fill
      Me.ItemLayoutPanel31.ItemSpacing = 2
      Me.ItemLayoutPanel31.Location = New System.Drawing.Point(2, 35)
      Me.ItemLayoutPanel31.Name = "ItemLayoutPanel31"
      Me.ItemLayoutPanel31.PanelGradient = CType(resources.GetObject("ItemLayoutPanel31.PanelGradient"), UIComponents.GradientColor)
      Me.ItemLayoutPanel31.Size = New System.Drawing.Size(539, 34)
      Me.ItemLayoutPanel31.TabIndex = 145
      '
      'SwLabel25
      '
      Me.SwLabel25.BackColor = System.Drawing.Color.Transparent
      Me.SwLabel25.Location = New System.Drawing.Point(8, 0)
      Me.SwLabel25.Name = "SwLabel25"
      Me.SwLabel25.Size = New System.Drawing.Size(72, 32)
      Me.SwLabel25.TabIndex = 167
      Me.SwLabel25.Text = "Doing:"
      Me.SwLabel25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
      Me.SwLabel25.ZControlId = 0
      '
      'pnlF31
      '
      Me.pnlF31.BackColor = System.Drawing.Color.Transparent
      Me.pnlF31.Controls.Add(Me.SwRadioButton94)
      Me.pnlF31.Controls.Add(Me.SwRadioButton95)
      Me.pnlF31.Controls.Add(Me.SwRadioButton96)
      Me.pnlF31.Location = New System.Drawing.Point(144, 0)
      Me.pnlF31.Name = "pnlF31"
      Me.pnlF31.Size = New System.Drawing.Size(232, 24)
      Me.pnlF31.TabIndex = 143
      Me.pnlF31.ZColumnName = ""
      Me.pnlF31.ZPanelType = 1
      '
      'SwRadioButton94
      '
      Me.SwRadioButton94.BackColor = System.Drawing.Color.Transparent
      Me.SwRadioButton94.Location = New System.Drawing.Point(152, 0)
      Me.SwRadioButton94.Name = "SwRadioButton94"
      Me.SwRadioButton94.Size = New System.Drawing.Size(80, 32)
      Me.SwRadioButton94.TabIndex = 47
      Me.SwRadioButton94.Text = "Worse"
      Me.SwRadioButton94.UseVisualStyleBackColor = False
      Me.SwRadioButton94.ZCheckedColor = 3
      Me.SwRadioButton94.ZColumnName = ""
      Me.SwRadioButton94.ZControlId = 0
      Me.SwRadioButton94.ZDatabaseValue = "Worse"
      Me.SwRadioButton94.ZFamily = 0
      Me.SwRadioButton94.ZIsKey = False
      Me.SwRadioButton94.ZSaveValue = ""
      Me.SwRadioButton94.ZTableName = Nothing
      '
      'SwRadioButton95
      '
      Me.SwRadioButton95.BackColor = System.Drawing.Color.Transparent
      Me.SwRadioButton95.Location = New System.Drawing.Point(72, 0)
      Me.SwRadioButton95.Name = "SwRadioButton95"
      Me.SwRadioButton95.Size = New System.Drawing.Size(80, 32)
      Me.SwRadioButton95.TabIndex = 46
      Me.SwRadioButton95.Text = "Same"
      Me.SwRadioButton95.UseVisualStyleBackColor = False
      Me.SwRadioButton95.ZCheckedColor = 2
      Me.SwRadioButton95.ZColumnName = ""
      Me.SwRadioButton95.ZControlId = 0
      Me.SwRadioButton95.ZDatabaseValue = "Same"
      Me.SwRadioButton95.ZFamily = 0
      Me.SwRadioButton95.ZIsKey = False
      Me.SwRadioButton95.ZSaveValue = ""
      Me.SwRadioButton95.ZTableName = Nothing
      '
      'SwRadioButton96
      '
      Me.SwRadioButton96.BackColor = System.Drawing.Color.Transparent
      Me.SwRadioButton96.Location = New System.Drawing.Point(0, 0)
      Me.SwRadioButton96.Name = "SwRadioButton96"
      Me.SwRadioButton96.Size = New System.Drawing.Size(80, 32)
      Me.SwRadioButton96.TabIndex = 45
      Me.SwRadioButton96.Text = "Better"
      Me.SwRadioButton96.UseVisualStyleBackColor = False
      Me.SwRadioButton96.ZCheckedColor = 1
      Me.SwRadioButton96.ZColumnName = ""
      Me.SwRadioButton96.ZControlId = 0
      Me.SwRadioButton96.ZDatabaseValue = "Better"
      Me.SwRadioButton96.ZFamily = 1
      Me.SwRadioButton96.ZIsKey = False
      Me.SwRadioButton96.ZSaveValue = ""
      Me.SwRadioButton96.ZTableName = Nothing
      '
      'XpComplaint30
      '
      Me.XpComplaint30.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                  Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
      Me.XpComplaint30.AnimationRate = 50
      Me.XpComplaint30.BackColor = System.Drawing.Color.Transparent
      Me.XpComplaint30.CaptionCornerType = UIComponents.CornerType.Top
      Me.XpComplaint30.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
      Me.XpComplaint30.CaptionGradient.Start = System.Drawing.Color.White
      Me.XpComplaint30.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
      Me.XpComplaint30.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.XpComplaint30.Controls.Add(Me.ItemLayoutPanel30)
      Me.XpComplaint30.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.XpComplaint30.ForeColor = System.Drawing.SystemColors.WindowText
      Me.XpComplaint30.HorzAlignment = System.Drawing.StringAlignment.Near
      Me.XpComplaint30.ImageItems.ImageSet = Nothing
      Me.XpComplaint30.Location = New System.Drawing.Point(4, 1902)
      Me.XpComplaint30.Name = "XpComplaint30"
      Me.XpComplaint30.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
      Me.XpComplaint30.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
      Me.XpComplaint30.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
      Me.XpComplaint30.Size = New System.Drawing.Size(543, 64)
      Me.XpComplaint30.TabIndex = 29
      Me.XpComplaint30.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
      Me.XpComplaint30.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.XpComplaint30.VertAlignment = System.Drawing.StringAlignment.Center
      '
      'ItemLayoutPanel30
      '
      Me.ItemLayoutPanel30.AutoSize = True
      Me.ItemLayoutPanel30.BackColor = System.Drawing.Color.Transparent
      Me.ItemLayoutPanel30.BackgroundStyle = UIComponents.BackgroundStyle.Normal
      Me.ItemLayoutPanel30.BorderMargin = New System.Drawing.Size(8, 2)
      Me.ItemLayoutPanel30.Controls.Add(Me.SwLabel24)
      Me.ItemLayoutPanel30.Controls.Add(Me.pnlF30)
      Me.ItemLayoutPanel30.Dock = System.Windows.Forms.DockStyle.Fill
      Me.ItemLayoutPanel30.ItemSpacing = 2
      Me.ItemLayoutPanel30.Location = New System.Drawing.Point(2, 35)
      Me.ItemLayoutPanel30.Name = "ItemLayoutPanel30"
      Me.ItemLayoutPanel30.PanelGradient = CType(resources.GetObject("ItemLayoutPanel30.PanelGradient"), UIComponents.GradientColor)
      Me.ItemLayoutPanel30.Size = New System.Drawing.Size(539, 34)
      Me.ItemLayoutPanel30.TabIndex = 145
      '
      'SwLabel24
      '
      Me.SwLabel24.BackColor = System.Drawing.Color.Transparent
      Me.SwLabel24.Location = New System.Drawing.Point(8, 0)
      Me.SwLabel24.Name = "SwLabel24"
      Me.SwLabel24.Size = New System.Drawing.Size(72, 32)
      Me.SwLabel24.TabIndex = 167
      Me.SwLabel24.Text = "Doing:"
      Me.SwLabel24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
      Me.SwLabel24.ZControlId = 0
      '
      'pnlF30
      '
      Me.pnlF30.BackColor = System.Drawing.Color.Transparent
      Me.pnlF30.Controls.Add(Me.SwRadioButton91)
      Me.pnlF30.Controls.Add(Me.SwRadioButton92)
      Me.pnlF30.Controls.Add(Me.SwRadioButton93)
      Me.pnlF30.Location = New System.Drawing.Point(144, 0)
      Me.pnlF30.Name = "pnlF30"
      Me.pnlF30.Size = New System.Drawing.Size(232, 24)
      Me.pnlF30.TabIndex = 143
      Me.pnlF30.ZColumnName = ""
      Me.pnlF30.ZPanelType = 1
      '
      'SwRadioButton91
      '
      Me.SwRadioButton91.BackColor = System.Drawing.Color.Transparent
      Me.SwRadioButton91.Location = New System.Drawing.Point(152, 0)
      Me.SwRadioButton91.Name = "SwRadioButton91"
      Me.SwRadioButton91.Size = New System.Drawing.Size(80, 32)
      Me.SwRadioButton91.TabIndex = 47
      Me.SwRadioButton91.Text = "Worse"
      Me.SwRadioButton91.UseVisualStyleBackColor = False
      Me.SwRadioButton91.ZCheckedColor = 3
      Me.SwRadioButton91.ZColumnName = ""
      Me.SwRadioButton91.ZControlId = 0
      Me.SwRadioButton91.ZDatabaseValue = "Worse"
      Me.SwRadioButton91.ZFamily = 0
      Me.SwRadioButton91.ZIsKey = False
      Me.SwRadioButton91.ZSaveValue = ""
      Me.SwRadioButton91.ZTableName = Nothing
      '
      'SwRadioButton92
      '
      Me.SwRadioButton92.BackColor = System.Drawing.Color.Transparent
      Me.SwRadioButton92.Location = New System.Drawing.Point(72, 0)
      Me.SwRadioButton92.Name = "SwRadioButton92"
      Me.SwRadioButton92.Size = New System.Drawing.Size(80, 32)
      Me.SwRadioButton92.TabIndex = 46
      Me.SwRadioButton92.Text = "Same"
      Me.SwRadioButton92.UseVisualStyleBackColor = False
      Me.SwRadioButton92.ZCheckedColor = 2
      Me.SwRadioButton92.ZColumnName = ""
      Me.SwRadioButton92.ZControlId = 0
      Me.SwRadioButton92.ZDatabaseValue = "Same"
      Me.SwRadioButton92.ZFamily = 0
      Me.SwRadioButton92.ZIsKey = False
      Me.SwRadioButton92.ZSaveValue = ""
      Me.SwRadioButton92.ZTableName = Nothing
      '
      'SwRadioButton93
      '
      Me.SwRadioButton93.BackColor = System.Drawing.Color.Transparent
      Me.SwRadioButton93.Location = New System.Drawing.Point(0, 0)
      Me.SwRadioButton93.Name = "SwRadioButton93"
      Me.SwRadioButton93.Size = New System.Drawing.Size(80, 32)
      Me.SwRadioButton93.TabIndex = 45
      Me.SwRadioButton93.Text = "Better"
      Me.SwRadioButton93.UseVisualStyleBackColor = False
      Me.SwRadioButton93.ZCheckedColor = 1
      Me.SwRadioButton93.ZColumnName = ""
      Me.SwRadioButton93.ZControlId = 0
      Me.SwRadioButton93.ZDatabaseValue = "Better"
      Me.SwRadioButton93.ZFamily = 1
      Me.SwRadioButton93.ZIsKey = False
      Me.SwRadioButton93.ZSaveValue = ""
      Me.SwRadioButton93.ZTableName = Nothing
      '
      'XpComplaint29
      '
      Me.XpComplaint29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                  Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
      Me.XpComplaint29.AnimationRate = 50
      Me.XpComplaint29.BackColor = System.Drawing.Color.Transparent
      Me.XpComplaint29.CaptionCornerType = UIComponents.CornerType.Top
      Me.XpComplaint29.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
      Me.XpComplaint29.CaptionGradient.Start = System.Drawing.Color.White
      Me.XpComplaint29.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
      Me.XpComplaint29.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.XpComplaint29.Controls.Add(Me.ItemLayoutPanel29)
      Me.XpComplaint29.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.XpComplaint29.ForeColor = System.Drawing.SystemColors.WindowText
      Me.XpComplaint29.HorzAlignment = System.Drawing.StringAlignment.Near
      Me.XpComplaint29.ImageItems.ImageSet = Nothing
      Me.XpComplaint29.Location = New System.Drawing.Point(4, 1836)
      Me.XpComplaint29.Name = "XpComplaint29"
      Me.XpComplaint29.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
      Me.XpComplaint29.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
      Me.XpComplaint29.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
      Me.XpComplaint29.Size = New System.Drawing.Size(543, 64)
      Me.XpComplaint29.TabIndex = 28
      Me.XpComplaint29.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
      Me.XpComplaint29.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.XpComplaint29.VertAlignment = System.Drawing.StringAlignment.Center
      '
      'ItemLayoutPanel29
      '
      Me.ItemLayoutPanel29.AutoSize = True
      Me.ItemLayoutPanel29.BackColor = System.Drawing.Color.Transparent
      Me.ItemLayoutPanel29.BackgroundStyle = UIComponents.BackgroundStyle.Normal
      Me.ItemLayoutPanel29.BorderMargin = New System.Drawing.Size(8, 2)
      Me.ItemLayoutPanel29.Controls.Add(Me.SwLabel23)
      Me.ItemLayoutPanel29.Controls.Add(Me.pnlF29)
      Me.ItemLayoutPanel29.Dock = System.Windows.Forms.DockStyle.Fill
      Me.ItemLayoutPanel29.ItemSpacing = 2
      Me.ItemLayoutPanel29.Location = New System.Drawing.Point(2, 35)
      Me.ItemLayoutPanel29.Name = "ItemLayoutPanel29"
      Me.ItemLayoutPanel29.PanelGradient = CType(resources.GetObject("ItemLayoutPanel29.PanelGradient"), UIComponents.GradientColor)
      Me.ItemLayoutPanel29.Size = New System.Drawing.Size(539, 34)
      Me.ItemLayoutPanel29.TabIndex = 145
      '
      'SwLabel23
      '
      Me.SwLabel23.BackColor = System.Drawing.Color.Transparent
      Me.SwLabel23.Location = New System.Drawing.Point(8, 0)
      Me.SwLabel23.Name = "SwLabel23"
      Me.SwLabel23.Size = New System.Drawing.Size(72, 32)
      Me.SwLabel23.TabIndex = 167
      Me.SwLabel23.Text = "Doing:"
      Me.SwLabel23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
      Me.SwLabel23.ZControlId = 0
      '
      'pnlF29
      '
      Me.pnlF29.BackColor = System.Drawing.Color.Transparent
      Me.pnlF29.Controls.Add(Me.SwRadioButton85)
      Me.pnlF29.Controls.Add(Me.SwRadioButton86)
      Me.pnlF29.Controls.Add(Me.SwRadioButton87)
      Me.pnlF29.Location = New System.Drawing.Point(144, 0)
      Me.pnlF29.Name = "pnlF29"
      Me.pnlF29.Size = New System.Drawing.Size(232, 24)
      Me.pnlF29.TabIndex = 143
      Me.pnlF29.ZColumnName = ""
      Me.pnlF29.ZPanelType = 1
      '
      'SwRadioButton85
      '
      Me.SwRadioButton85.BackColor = System.Drawing.Color.Transparent
      Me.SwRadioButton85.Location = New System.Drawing.Point(152, 0)
      Me.SwRadioButton85.Name = "SwRadioButton85"
      Me.SwRadioButton85.Size = New System.Drawing.Size(80, 32)
      Me.SwRadioButton85.TabIndex = 47
      Me.SwRadioButton85.Text = "Worse"
      Me.SwRadioButton85.UseVisualStyleBackColor = False
      Me.SwRadioButton85.ZCheckedColor = 3
      Me.SwRadioButton85.ZColumnName = ""
      Me.SwRadioButton85.ZControlId = 0
      Me.SwRadioButton85.ZDatabaseValue = "Worse"
      Me.SwRadioButton85.ZFamily = 0
      Me.SwRadioButton85.ZIsKey = False
      Me.SwRadioButton85.ZSaveValue = ""
      Me.SwRadioButton85.ZTableName = Nothing
      '
      'SwRadioButton86
      '
      Me.SwRadioButton86.BackColor = System.Drawing.Color.Transparent
      Me.SwRadioButton86.Location = New System.Drawing.Point(72, 0)
      Me.SwRadioButton86.Name = "SwRadioButton86"
      Me.SwRadioButton86.Size = New System.Drawing.Size(80, 32)
      Me.SwRadioButton86.TabIndex = 46
      Me.SwRadioButton86.Text = "Same"
      Me.SwRadioButton86.UseVisualStyleBackColor = False
      Me.SwRadioButton86.ZCheckedColor = 2
      Me.SwRadioButton86.ZColumnName = ""
      Me.SwRadioButton86.ZControlId = 0
      Me.SwRadioButton86.ZDatabaseValue = "Same"
      Me.SwRadioButton86.ZFamily = 0
      Me.SwRadioButton86.ZIsKey = False
      Me.SwRadioButton86.ZSaveValue = ""
      Me.SwRadioButton86.ZTableName = Nothing
      '
      'SwRadioButton87
      '
      Me.SwRadioButton87.BackColor = System.Drawing.Color.Transparent
      Me.SwRadioButton87.Location = New System.Drawing.Point(0, 0)
      Me.SwRadioButton87.Name = "SwRadioButton87"
      Me.SwRadioButton87.Size = New System.Drawing.Size(80, 32)
      Me.SwRadioButton87.TabIndex = 45
      Me.SwRadioButton87.Text = "Better"
      Me.SwRadioButton87.UseVisualStyleBackColor = False
      Me.SwRadioButton87.ZCheckedColor = 1
      Me.SwRadioButton87.ZColumnName = ""
      Me.SwRadioButton87.ZControlId = 0
      Me.SwRadioButton87.ZDatabaseValue = "Better"
      Me.SwRadioButton87.ZFamily = 1
      Me.SwRadioButton87.ZIsKey = False
      Me.SwRadioButton87.ZSaveValue = ""
      Me.SwRadioButton87.ZTableName = Nothing
      '
      'XpComplaint28
      '
      Me.XpComplaint28.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                  Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
      Me.XpComplaint28.AnimationRate = 50
      Me.XpComplaint28.BackColor = System.Drawing.Color.Transparent
      Me.XpComplaint28.CaptionCornerType = UIComponents.CornerType.Top
      Me.XpComplaint28.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
      Me.XpComplaint28.CaptionGradient.Start = System.Drawing.Color.White
      Me.XpComplaint28.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
      Me.XpComplaint28.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.XpComplaint28.Controls.Add(Me.ItemLayoutPanel28)
      Me.XpComplaint28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.XpComplaint28.ForeColor = System.Drawing.SystemColors.WindowText
      Me.XpComplaint28.HorzAlignment = System.Drawing.StringAlignment.Near
      Me.XpComplaint28.ImageItems.ImageSet = Nothing
      Me.XpComplaint28.Location = New System.Drawing.Point(4, 1770)
      Me.XpComplaint28.Name = "XpComplaint28"
      Me.XpComplaint28.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
      Me.XpComplaint28.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
      Me.XpComplaint28.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
      Me.XpComplaint28.Size = New System.Drawing.Size(543, 64)
      Me.XpComplaint28.TabIndex = 27
      Me.XpComplaint28.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
      Me.XpComplaint28.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.XpComplaint28.VertAlignment = System.Drawing.StringAlignment.Center
      '
      'ItemLayoutPanel28
      '
      Me.ItemLayoutPanel28.AutoSize = True
      Me.ItemLayoutPanel28.BackColor = System.Drawing.Color.Transparent
      Me.ItemLayoutPanel28.BackgroundStyle = UIComponents.BackgroundStyle.Normal
      Me.ItemLayoutPanel28.BorderMargin = New System.Drawing.Size(8, 2)
      Me.ItemLayoutPanel28.Controls.Add(Me.SwLabel22)
      Me.ItemLayoutPanel28.Controls.Add(Me.pnlF28)
      Me.ItemLayoutPanel28.Dock = System.Windows.Forms.DockStyle.Fill
      Me.ItemLayoutPanel28.ItemSpacing = 2
      Me.ItemLayoutPanel28.Location = New System.Drawing.Point(2, 35)
      Me.ItemLayoutPanel28.Name = "ItemLayoutPanel28"
      Me.ItemLayoutPanel28.PanelGradient = CType(resources.GetObject("ItemLayoutPanel28.PanelGradient"), UIComponents.GradientColor)
      Me.ItemLayoutPanel28.Size = New System.Drawing.Size(539, 34)
      Me.ItemLayoutPanel28.TabIndex = 145
      '
      'SwLabel22
      '
      Me.SwLabel22.BackColor = System.Drawing.Color.Transparent
      Me.SwLabel22.Location = New System.Drawing.Point(8, 0)
      Me.SwLabel22.Name = "SwLabel22"
      Me.SwLabel22.Size = New System.Drawing.Size(72, 32)
      Me.SwLabel22.TabIndex = 167
      Me.SwLabel22.Text = "Doing:"
      Me.SwLabel22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
      Me.SwLabel22.ZControlId = 0
      '
      'pnlF28
      '
      Me.pnlF28.BackColor = System.Drawing.Color.Transparent
      Me.pnlF28.Controls.Add(Me.SwRadioButton82)
      Me.pnlF28.Controls.Add(Me.SwRadioButton83)
      Me.pnlF28.Controls.Add(Me.SwRadioButton84)
      Me.pnlF28.Location = New System.Drawing.Point(144, 0)
      Me.pnlF28.Name = "pnlF28"
      Me.pnlF28.Size = New System.Drawing.Size(232, 24)
      Me.pnlF28.TabIndex = 143
      Me.pnlF28.ZColumnName = ""
      Me.pnlF28.ZPanelType = 1
      '
      'SwRadioButton82
      '
      Me.SwRadioButton82.BackColor = System.Drawing.Color.Transparent
      Me.SwRadioButton82.Location = New System.Drawing.Point(152, 0)
      Me.SwRadioButton82.Name = "SwRadioButton82"
      Me.SwRadioButton82.Size = New System.Drawing.Size(80, 32)
      Me.SwRadioButton82.TabIndex = 47
      Me.SwRadioButton82.Text = "Worse"
      Me.SwRadioButton82.UseVisualStyleBackColor = False
      Me.SwRadioButton82.ZCheckedColor = 3
      Me.SwRadioButton82.ZColumnName = ""
      Me.SwRadioButton82.ZControlId = 0
      Me.SwRadioButton82.ZDatabaseValue = "Worse"
      Me.SwRadioButton82.ZFamily = 0
      Me.SwRadioButton82.ZIsKey = False
      Me.SwRadioButton82.ZSaveValue = ""
      Me.SwRadioButton82.ZTableName = Nothing
      '
      'SwRadioButton83
      '
      Me.SwRadioButton83.BackColor = System.Drawing.Color.Transparent
      Me.SwRadioButton83.Location = New System.Drawing.Point(72, 0)
      Me.SwRadioButton83.Name = "SwRadioButton83"
      Me.SwRadioButton83.Size = New System.Drawing.Size(80, 32)
      Me.SwRadioButton83.TabIndex = 46
      Me.SwRadioButton83.Text = "Same"
      Me.SwRadioButton83.UseVisualStyleBackColor = False
      Me.SwRadioButton83.ZCheckedColor = 2
      Me.SwRadioButton83.ZColumnName = ""
      Me.SwRadioButton83.ZControlId = 0
      Me.SwRadioButton83.ZDatabaseValue = "Same"
      Me.SwRadioButton83.ZFamily = 0
      Me.SwRadioButton83.ZIsKey = False
      Me.SwRadioButton83.ZSaveValue = ""
      Me.SwRadioButton83.ZTableName = Nothing
      '
      'SwRadioButton84
      '
      Me.SwRadioButton84.BackColor = System.Drawing.Color.Transparent
      Me.SwRadioButton84.Location = New System.Drawing.Point(0, 0)
      Me.SwRadioButton84.Name = "SwRadioButton84"
      Me.SwRadioButton84.Size = New System.Drawing.Size(80, 32)
      Me.SwRadioButton84.TabIndex = 45
      Me.SwRadioButton84.Text = "Better"
      Me.SwRadioButton84.UseVisualStyleBackColor = False
      Me.SwRadioButton84.ZCheckedColor = 1
      Me.SwRadioButton84.ZColumnName = ""
      Me.SwRadioButton84.ZControlId = 0
      Me.SwRadioButton84.ZDatabaseValue = "Better"
      Me.SwRadioButton84.ZFamily = 1
      Me.SwRadioButton84.ZIsKey = False
      Me.SwRadioButton84.ZSaveValue = ""
      Me.SwRadioButton84.ZTableName = Nothing
      '
      'XpComplaint27
      '
      Me.XpComplaint27.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                  Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
      Me.XpComplaint27.AnimationRate = 50
      Me.XpComplaint27.BackColor = System.Drawing.Color.Transparent
      Me.XpComplaint27.CaptionCornerType = UIComponents.CornerType.Top
      Me.XpComplaint27.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
      Me.XpComplaint27.CaptionGradient.Start = System.Drawing.Color.White
      Me.XpComplaint27.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
      Me.XpComplaint27.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.XpComplaint27.Controls.Add(Me.ItemLayoutPanel27)
      Me.XpComplaint27.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.XpComplaint27.ForeColor = System.Drawing.SystemColors.WindowText
      Me.XpComplaint27.HorzAlignment = System.Drawing.StringAlignment.Near
      Me.XpComplaint27.ImageItems.ImageSet = Nothing
      Me.XpComplaint27.Location = New System.Drawing.Point(4, 1704)
      Me.XpComplaint27.Name = "XpComplaint27"
      Me.XpComplaint27.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
      Me.XpComplaint27.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
      Me.XpComplaint27.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
      Me.XpComplaint27.Size = New System.Drawing.Size(543, 64)
      Me.XpComplaint27.TabIndex = 26
      Me.XpComplaint27.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
      Me.XpComplaint27.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.XpComplaint27.VertAlignment = System.Drawing.StringAlignment.Center
      '
      'ItemLayoutPanel27
      '
      Me.ItemLayoutPanel27.AutoSize = True
      Me.ItemLayoutPanel27.BackColor = System.Drawing.Color.Transparent
      Me.ItemLayoutPanel27.BackgroundStyle = UIComponents.BackgroundStyle.Normal
      Me.ItemLayoutPanel27.BorderMargin = New System.Drawing.Size(8, 2)
      Me.ItemLayoutPanel27.Controls.Add(Me.SwLabel21)
      Me.ItemLayoutPanel27.Controls.Add(Me.pnlF27)
      Me.ItemLayoutPanel27.Dock = System.Windows.Forms.DockStyle.Fill
      Me.ItemLayoutPanel27.ItemSpacing = 2
      Me.ItemLayoutPanel27.Location = New System.Drawing.Point(2, 35)
      Me.ItemLayoutPanel27.Name = "ItemLayoutPanel27"
      Me.ItemLayoutPanel27.PanelGradient = CType(resources.GetObject("ItemLayoutPanel27.PanelGradient"), UIComponents.GradientColor)
      Me.ItemLayoutPanel27.Size = New System.Drawing.Size(539, 34)
      Me.ItemLayoutPanel27.TabIndex = 145
      '
      'SwLabel21
      '
      Me.SwLabel21.BackColor = System.Drawing.Color.Transparent
      Me.SwLabel21.Location = New System.Drawing.Point(8, 0)
      Me.SwLabel21.Name = "SwLabel21"
      Me.SwLabel21.Size = New System.Drawing.Size(72, 32)
      Me.SwLabel21.TabIndex = 167
      Me.SwLabel21.Text = "Doing:"
      Me.SwLabel21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
      Me.SwLabel21.ZControlId = 0
      '
      'pnlF27
      '
      Me.pnlF27.BackColor = System.Drawing.Color.Transparent
      Me.pnlF27.Controls.Add(Me.SwRadioButton79)
      Me.pnlF27.Controls.Add(Me.SwRadioButton80)
      Me.pnlF27.Controls.Add(Me.SwRadioButton81)
      Me.pnlF27.Location = New System.Drawing.Point(144, 0)
      Me.pnlF27.Name = "pnlF27"
      Me.pnlF27.Size = New System.Drawing.Size(232, 24)
      Me.pnlF27.TabIndex = 143
      Me.pnlF27.ZColumnName = ""
      Me.pnlF27.ZPanelType = 1
      '
      'SwRadioButton79
      '
      Me.SwRadioButton79.BackColor = System.Drawing.Color.Transparent
      Me.SwRadioButton79.Location = New System.Drawing.Point(152, 0)
      Me.SwRadioButton79.Name = "SwRadioButton79"
      Me.SwRadioButton79.Size = New System.Drawing.Size(80, 32)
      Me.SwRadioButton79.TabIndex = 47
      Me.SwRadioButton79.Text = "Worse"
      Me.SwRadioButton79.UseVisualStyleBackColor = False
      Me.SwRadioButton79.ZCheckedColor = 3
      Me.SwRadioButton79.ZColumnName = ""
      Me.SwRadioButton79.ZControlId = 0
      Me.SwRadioButton79.ZDatabaseValue = "Worse"
      Me.SwRadioButton79.ZFamily = 0
      Me.SwRadioButton79.ZIsKey = False
      Me.SwRadioButton79.ZSaveValue = ""
      Me.SwRadioButton79.ZTableName = Nothing
      '
      'SwRadioButton80
      '
      Me.SwRadioButton80.BackColor = System.Drawing.Color.Transparent
      Me.SwRadioButton80.Location = New System.Drawing.Point(72, 0)
      Me.SwRadioButton80.Name = "SwRadioButton80"
      Me.SwRadioButton80.Size = New System.Drawing.Size(80, 32)
      Me.SwRadioButton80.TabIndex = 46
      Me.SwRadioButton80.Text = "Same"
      Me.SwRadioButton80.UseVisualStyleBackColor = False
      Me.SwRadioButton80.ZCheckedColor = 2
      Me.SwRadioButton80.ZColumnName = ""
      Me.SwRadioButton80.ZControlId = 0
      Me.SwRadioButton80.ZDatabaseValue = "Same"
      Me.SwRadioButton80.ZFamily = 0
      Me.SwRadioButton80.ZIsKey = False
      Me.SwRadioButton80.ZSaveValue = ""
      Me.SwRadioButton80.ZTableName = Nothing
      '
      'SwRadioButton81
      '
      Me.SwRadioButton81.BackColor = System.Drawing.Color.Transparent
      Me.SwRadioButton81.Location = New System.Drawing.Point(0, 0)
      Me.SwRadioButton81.Name = "SwRadioButton81"
      Me.SwRadioButton81.Size = New System.Drawing.Size(80, 32)
      Me.SwRadioButton81.TabIndex = 45
      Me.SwRadioButton81.Text = "Better"
      Me.SwRadioButton81.UseVisualStyleBackColor = False
      Me.SwRadioButton81.ZCheckedColor = 1
      Me.SwRadioButton81.ZColumnName = ""
      Me.SwRadioButton81.ZControlId = 0
      Me.SwRadioButton81.ZDatabaseValue = "Better"
      Me.SwRadioButton81.ZFamily = 1
      Me.SwRadioButton81.ZIsKey = False
      Me.SwRadioButton81.ZSaveValue = ""
      Me.SwRadioButton81.ZTableName = Nothing
      '
      'XpComplaint26
      '
      Me.XpComplaint26.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                  Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
      Me.XpComplaint26.AnimationRate = 50
      Me.XpComplaint26.BackColor = System.Drawing.Color.Transparent
      Me.XpComplaint26.CaptionCornerType = UIComponents.CornerType.Top
      Me.XpComplaint26.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
      Me.XpComplaint26.CaptionGradient.Start = System.Drawing.Color.White
      Me.XpComplaint26.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
      Me.XpComplaint26.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.XpComplaint26.Controls.Add(Me.ItemLayoutPanel26)
      Me.XpComplaint26.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.XpComplaint26.ForeColor = System.Drawing.SystemColors.WindowText
      Me.XpComplaint26.HorzAlignment = System.Drawing.StringAlignment.Near
      Me.XpComplaint26.ImageItems.ImageSet = Nothing
      Me.XpComplaint26.Location = New System.Drawing.Point(4, 1638)
      Me.XpComplaint26.Name = "XpComplaint26"
      Me.XpComplaint26.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
      Me.XpComplaint26.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
      Me.XpComplaint26.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
      Me.XpComplaint26.Size = New System.Drawing.Size(543, 64)
      Me.XpComplaint26.TabIndex = 25
      Me.XpComplaint26.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
      Me.XpComplaint26.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.XpComplaint26.VertAlignment = System.Drawing.StringAlignment.Center
      '
      'ItemLayoutPanel26
      '
      Me.ItemLayoutPanel26.AutoSize = True
      Me.ItemLayoutPanel26.BackColor = System.Drawing.Color.Transparent
      Me.ItemLayoutPanel26.BackgroundStyle = UIComponents.BackgroundStyle.Normal
      Me.ItemLayoutPanel26.BorderMargin = New System.Drawing.Size(8, 2)
      Me.ItemLayoutPanel26.Controls.Add(Me.SwLabel20)
      Me.ItemLayoutPanel26.Controls.Add(Me.pnlF26)
      Me.ItemLayoutPanel26.Dock = System.Windows.Forms.DockStyle.Fill
      Me.ItemLayoutPanel26.ItemSpacing = 2
      Me.ItemLayoutPanel26.Location = New System.Drawing.Point(2, 35)
      Me.ItemLayoutPanel26.Name = "ItemLayoutPanel26"
      Me.ItemLayoutPanel26.PanelGradient = CType(resources.GetObject("ItemLayoutPanel26.PanelGradient"), UIComponents.GradientColor)
      Me.ItemLayoutPanel26.Size = New System.Drawing.Size(539, 34)
      Me.ItemLayoutPanel26.TabIndex = 145
      '
      'SwLabel20
      '
      Me.SwLabel20.BackColor = System.Drawing.Color.Transparent
      Me.SwLabel20.Location = New System.Drawing.Point(8, 0)
      Me.SwLabel20.Name = "SwLabel20"
      Me.SwLabel20.Size = New System.Drawing.Size(72, 32)
      Me.SwLabel20.TabIndex = 167
      Me.SwLabel20.Text = "Doing:"
      Me.SwLabel20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
      Me.SwLabel20.ZControlId = 0
      '
      'pnlF26
      '
      Me.pnlF26.BackColor = System.Drawing.Color.Transparent
      Me.pnlF26.Controls.Add(Me.SwRadioButton76)
      Me.pnlF26.Controls.Add(Me.SwRadioButton77)
      Me.pnlF26.Controls.Add(Me.SwRadioButton78)
      Me.pnlF26.Location = New System.Drawing.Point(144, 0)
      Me.pnlF26.Name = "pnlF26"
      Me.pnlF26.Size = New System.Drawing.Size(232, 24)
      Me.pnlF26.TabIndex = 143
      Me.pnlF26.ZColumnName = ""
      Me.pnlF26.ZPanelType = 1
      '
      'SwRadioButton76
      '
      Me.SwRadioButton76.BackColor = System.Drawing.Color.Transparent
      Me.SwRadioButton76.Location = New System.Drawing.Point(152, 0)
      Me.SwRadioButton76.Name = "SwRadioButton76"
      Me.SwRadioButton76.Size = New System.Drawing.Size(80, 32)
      Me.SwRadioButton76.TabIndex = 47
      Me.SwRadioButton76.Text = "Worse"
      Me.SwRadioButton76.UseVisualStyleBackColor = False
      Me.SwRadioButton76.ZCheckedColor = 3
      Me.SwRadioButton76.ZColumnName = ""
      Me.SwRadioButton76.ZControlId = 0
      Me.SwRadioButton76.ZDatabaseValue = "Worse"
      Me.SwRadioButton76.ZFamily = 0
      Me.SwRadioButton76.ZIsKey = False
      Me.SwRadioButton76.ZSaveValue = ""
      Me.SwRadioButton76.ZTableName = Nothing
      '
      'SwRadioButton77
      '
      Me.SwRadioButton77.BackColor = System.Drawing.Color.Transparent
      Me.SwRadioButton77.Location = New System.Drawing.Point(72, 0)
      Me.SwRadioButton77.Name = "SwRadioButton77"
      Me.SwRadioButton77.Size = New System.Drawing.Size(80, 32)
      Me.SwRadioButton77.TabIndex = 46
      Me.SwRadioButton77.Text = "Same"
      Me.SwRadioButton77.UseVisualStyleBackColor = False
      Me.SwRadioButton77.ZCheckedColor = 2
      Me.SwRadioButton77.ZColumnName = ""
      Me.SwRadioButton77.ZControlId = 0
      Me.SwRadioButton77.ZDatabaseValue = "Same"
      Me.SwRadioButton77.ZFamily = 0
      Me.SwRadioButton77.ZIsKey = False
      Me.SwRadioButton77.ZSaveValue = ""
      Me.SwRadioButton77.ZTableName = Nothing
      '
      'SwRadioButton78
      '
      Me.SwRadioButton78.BackColor = System.Drawing.Color.Transparent
      Me.SwRadioButton78.Location = New System.Drawing.Point(0, 0)
      Me.SwRadioButton78.Name = "SwRadioButton78"
      Me.SwRadioButton78.Size = New System.Drawing.Size(80, 32)
      Me.SwRadioButton78.TabIndex = 45
      Me.SwRadioButton78.Text = "Better"
      Me.SwRadioButton78.UseVisualStyleBackColor = False
      Me.SwRadioButton78.ZCheckedColor = 1
      Me.SwRadioButton78.ZColumnName = ""
      Me.SwRadioButton78.ZControlId = 0
      Me.SwRadioButton78.ZDatabaseValue = "Better"
      Me.SwRadioButton78.ZFamily = 1
      Me.SwRadioButton78.ZIsKey = False
      Me.SwRadioButton78.ZSaveValue = ""
      Me.SwRadioButton78.ZTableName = Nothing
      '
      'XpComplaint25
      '
      Me.XpComplaint25.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                  Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
      Me.XpComplaint25.AnimationRate = 50
      Me.XpComplaint25.BackColor = System.Drawing.Color.Transparent
      Me.XpComplaint25.CaptionCornerType = UIComponents.CornerType.Top
      Me.XpComplaint25.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
      Me.XpComplaint25.CaptionGradient.Start = System.Drawing.Color.White
      Me.XpComplaint25.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
      Me.XpComplaint25.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.XpComplaint25.Controls.Add(Me.ItemLayoutPanel25)
      Me.XpComplaint25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.XpComplaint25.ForeColor = System.Drawing.SystemColors.WindowText
      Me.XpComplaint25.HorzAlignment = System.Drawing.StringAlignment.Near
      Me.XpComplaint25.ImageItems.ImageSet = Nothing
      Me.XpComplaint25.Location = New System.Drawing.Point(4, 1572)
      Me.XpComplaint25.Name = "XpComplaint25"
      Me.XpComplaint25.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
      Me.XpComplaint25.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
      Me.XpComplaint25.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
      Me.XpComplaint25.Size = New System.Drawing.Size(543, 64)
      Me.XpComplaint25.TabIndex = 20
      Me.XpComplaint25.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
      Me.XpComplaint25.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.XpComplaint25.VertAlignment = System.Drawing.StringAlignment.Center
      '
      'ItemLayoutPanel25
      '
      Me.ItemLayoutPanel25.AutoSize = True
      Me.ItemLayoutPanel25.BackColor = System.Drawing.Color.Transparent
      Me.ItemLayoutPanel25.BackgroundStyle = UIComponents.BackgroundStyle.Normal
      Me.ItemLayoutPanel25.BorderMargin = New System.Drawing.Size(8, 2)
      Me.ItemLayoutPanel25.Controls.Add(Me.SwLabel19)
      Me.ItemLayoutPanel25.Controls.Add(Me.pnlF25)
      Me.ItemLayoutPanel25.Dock = System.Windows.Forms.DockStyle.Fill
      Me.ItemLayoutPanel25.ItemSpacing = 2
      Me.ItemLayoutPanel25.Location = New System.Drawing.Point(2, 35)
      Me.ItemLayoutPanel25.Name = "ItemLayoutPanel25"
      Me.ItemLayoutPanel25.PanelGradient = CType(resources.GetObject("ItemLayoutPanel25.PanelGradient"), UIComponents.GradientColor)
      Me.ItemLayoutPanel25.Size = New System.Drawing.Size(539, 34)
      Me.ItemLayoutPanel25.TabIndex = 145
      '
      'SwLabel19
      '
      Me.SwLabel19.BackColor = System.Drawing.Color.Transparent
      Me.SwLabel19.Location = New System.Drawing.Point(8, 0)
      Me.SwLabel19.Name = "SwLabel19"
      Me.SwLabel19.Size = New System.Drawing.Size(72, 32)
      Me.SwLabel19.TabIndex = 167
      Me.SwLabel19.Text = "Doing:"
      Me.SwLabel19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
      Me.SwLabel19.ZControlId = 0
      '
      'pnlF25
      '
      Me.pnlF25.BackColor = System.Drawing.Color.Transparent
      Me.pnlF25.Controls.Add(Me.SwRadioButton73)
      Me.pnlF25.Controls.Add(Me.SwRadioButton74)
      Me.pnlF25.Controls.Add(Me.SwRadioButton75)
      Me.pnlF25.Location = New System.Drawing.Point(144, 0)
      Me.pnlF25.Name = "pnlF25"
      Me.pnlF25.Size = New System.Drawing.Size(232, 24)
      Me.pnlF25.TabIndex = 143
      Me.pnlF25.ZColumnName = ""
      Me.pnlF25.ZPanelType = 1
      '
      'SwRadioButton73
      '
      Me.SwRadioButton73.BackColor = System.Drawing.Color.Transparent
      Me.SwRadioButton73.Location = New System.Drawing.Point(152, 0)
      Me.SwRadioButton73.Name = "SwRadioButton73"
      Me.SwRadioButton73.Size = New System.Drawing.Size(80, 32)
      Me.SwRadioButton73.TabIndex = 47
      Me.SwRadioButton73.Text = "Worse"
      Me.SwRadioButton73.UseVisualStyleBackColor = False
      Me.SwRadioButton73.ZCheckedColor = 3
      Me.SwRadioButton73.ZColumnName = ""
      Me.SwRadioButton73.ZControlId = 0
      Me.SwRadioButton73.ZDatabaseValue = "Worse"
      Me.SwRadioButton73.ZFamily = 0
      Me.SwRadioButton73.ZIsKey = False
      Me.SwRadioButton73.ZSaveValue = ""
      Me.SwRadioButton73.ZTableName = Nothing
      '
      'SwRadioButton74
      '
      Me.SwRadioButton74.BackColor = System.Drawing.Color.Transparent
      Me.SwRadioButton74.Location = New System.Drawing.Point(72, 0)
      Me.SwRadioButton74.Name = "SwRadioButton74"
      Me.SwRadioButton74.Size = New System.Drawing.Size(80, 32)
      Me.SwRadioButton74.TabIndex = 46
      Me.SwRadioButton74.Text = "Same"
      Me.SwRadioButton74.UseVisualStyleBackColor = False
      Me.SwRadioButton74.ZCheckedColor = 2
      Me.SwRadioButton74.ZColumnName = ""
      Me.SwRadioButton74.ZControlId = 0
      Me.SwRadioButton74.ZDatabaseValue = "Same"
      Me.SwRadioButton74.ZFamily = 0
      Me.SwRadioButton74.ZIsKey = False
      Me.SwRadioButton74.ZSaveValue = ""
      Me.SwRadioButton74.ZTableName = Nothing
      '
      'SwRadioButton75
      '
      Me.SwRadioButton75.BackColor = System.Drawing.Color.Transparent
    End Sub

End Class
