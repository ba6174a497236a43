Partial Public Class SOAPAssessment
    Inherits melralin.solutions.swfrmWfStandard.swfrmWfStandard


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SOAPAssessment))
        Me.SwRadioButton15.ZSaveValue = ""
        Me.SwRadioButton15.ZTableName = Nothing
        Me.XpPGAssessment.AutoScroll = True
        Me.XpPGAssessment.BackColor = System.Drawing.Color.Transparent
        Me.XpPGAssessment.BorderMargin = New System.Drawing.Size(4, 4)
        Me.XpPGAssessment.Controls.Add(Me.XpComplaint50)
        Me.XpPGAssessment.Controls.Add(Me.XpComplaint49)
        Me.XpPGAssessment.Controls.Add(Me.XpComplaint48)
        Me.XpPGAssessment.Controls.Add(Me.XpComplaint47)
        Me.XpPGAssessment.Controls.Add(Me.XpComplaint46)
        Me.XpPGAssessment.Controls.Add(Me.XpComplaint45)
        Me.XpPGAssessment.Controls.Add(Me.XpComplaint44)
        Me.XpPGAssessment.Controls.Add(Me.XpComplaint43)
        Me.XpPGAssessment.Controls.Add(Me.XpComplaint42)
        Me.XpPGAssessment.Controls.Add(Me.XpComplaint41)
        Me.XpPGAssessment.Controls.Add(Me.XpComplaint40)
        Me.XpPGAssessment.Controls.Add(Me.XpComplaint39)
        Me.XpPGAssessment.Controls.Add(Me.XpComplaint38)
        Me.XpPGAssessment.Controls.Add(Me.XpComplaint37)
        Me.XpPGAssessment.Controls.Add(Me.XpComplaint36)
        Me.XpPGAssessment.Controls.Add(Me.XpComplaint35)
        Me.XpPGAssessment.Controls.Add(Me.XpComplaint34)
        Me.XpPGAssessment.Controls.Add(Me.XpComplaint33)
        Me.XpPGAssessment.Controls.Add(Me.XpComplaint32)
        Me.XpPGAssessment.Controls.Add(Me.XpComplaint31)
        Me.XpPGAssessment.Controls.Add(Me.XpComplaint30)
        Me.XpPGAssessment.Controls.Add(Me.XpComplaint29)
        Me.XpPGAssessment.Controls.Add(Me.XpComplaint28)
        Me.XpPGAssessment.Controls.Add(Me.XpComplaint27)
        Me.XpPGAssessment.Controls.Add(Me.XpComplaint26)
        Me.XpPGAssessment.Controls.Add(Me.XpComplaint25)
        Me.XpPGAssessment.Controls.Add(Me.XpComplaint24)
        Me.XpPGAssessment.Controls.Add(Me.XpComplaint23)
        Me.XpPGAssessment.Controls.Add(Me.XpComplaint22)
        Me.XpPGAssessment.Controls.Add(Me.XpComplaint21)
        Me.XpPGAssessment.Controls.Add(Me.XpComplaint20)
        Me.XpPGAssessment.Controls.Add(Me.XpComplaint19)
        Me.XpPGAssessment.Controls.Add(Me.XpComplaint18)
        Me.XpPGAssessment.Controls.Add(Me.XpComplaint17)
        Me.XpPGAssessment.Controls.Add(Me.XpComplaint16)
        Me.XpPGAssessment.Controls.Add(Me.XpComplaint15)
        Me.XpPGAssessment.Controls.Add(Me.XpComplaint14)
        Me.XpPGAssessment.Controls.Add(Me.XpComplaint13)
        Me.XpPGAssessment.Controls.Add(Me.XpComplaint12)
        Me.XpPGAssessment.Controls.Add(Me.XpComplaint11)
        Me.XpPGAssessment.Controls.Add(Me.XpComplaint10)
        Me.XpPGAssessment.Controls.Add(Me.XpComplaint9)
        Me.XpPGAssessment.Controls.Add(Me.XpComplaint8)
        Me.XpPGAssessment.Controls.Add(Me.XpComplaint7)
        Me.XpPGAssessment.Controls.Add(Me.XpComplaint6)
        Me.XpPGAssessment.Controls.Add(Me.XpComplaint5)
        Me.XpPGAssessment.Controls.Add(Me.XpComplaint4)
        Me.XpPGAssessment.Controls.Add(Me.XpComplaint3)
        Me.XpPGAssessment.Controls.Add(Me.XpComplaint2)
        Me.XpPGAssessment.Controls.Add(Me.XpComplaint1)
        Me.XpPGAssessment.Location = New System.Drawing.Point(0, 72)
        Me.XpPGAssessment.Name = "XpPGAssessment"
        Me.XpPGAssessment.PanelGradient = CType(resources.GetObject("XpPGAssessment.PanelGradient"), UIComponents.GradientColor)
        Me.XpPGAssessment.PanelSpacing = 2
        Me.XpPGAssessment.Size = New System.Drawing.Size(568, 248)
        Me.XpPGAssessment.TabIndex = 181
        '
        'XpComplaint50
        '
        Me.XpComplaint50.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpComplaint50.AnimationRate = 50
        Me.XpComplaint50.BackColor = System.Drawing.Color.Transparent
        Me.XpComplaint50.CaptionCornerType = UIComponents.CornerType.Top
        Me.XpComplaint50.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint50.CaptionGradient.Start = System.Drawing.Color.White
        Me.XpComplaint50.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint50.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint50.Controls.Add(Me.ItemLayoutPanel50)
        Me.XpComplaint50.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XpComplaint50.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpComplaint50.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpComplaint50.ImageItems.ImageSet = Nothing
        Me.XpComplaint50.Location = New System.Drawing.Point(4, 3222)
        Me.XpComplaint50.Name = "XpComplaint50"
        Me.XpComplaint50.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint50.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint50.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint50.Size = New System.Drawing.Size(543, 64)
        Me.XpComplaint50.TabIndex = 49
        Me.XpComplaint50.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.XpComplaint50.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint50.VertAlignment = System.Drawing.StringAlignment.Center
        '
        'ItemLayoutPanel50
        '
        Me.ItemLayoutPanel50.AutoSize = True
        Me.ItemLayoutPanel50.BackColor = System.Drawing.Color.Transparent
        Me.ItemLayoutPanel50.BackgroundStyle = UIComponents.BackgroundStyle.HorizontalCaption
        Me.ItemLayoutPanel50.BorderMargin = New System.Drawing.Size(8, 2)
        Me.ItemLayoutPanel50.Controls.Add(Me.SwLabel44)
        Me.ItemLayoutPanel50.Controls.Add(Me.pnlF50)
        Me.ItemLayoutPanel50.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemLayoutPanel50.ItemSpacing = 2
        Me.ItemLayoutPanel50.Location = New System.Drawing.Point(2, 35)
        Me.ItemLayoutPanel50.Name = "ItemLayoutPanel50"
        Me.ItemLayoutPanel50.PanelGradient = CType(resources.GetObject("ItemLayoutPanel50.PanelGradient"), UIComponents.GradientColor)
        Me.ItemLayoutPanel50.Size = New System.Drawing.Size(539, 34)
        Me.ItemLayoutPanel50.TabIndex = 145
        '
        'SwLabel44
        '
        Me.SwLabel44.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel44.Location = New System.Drawing.Point(8, 0)
        Me.SwLabel44.Name = "SwLabel44"
        Me.SwLabel44.Size = New System.Drawing.Size(72, 32)
        Me.SwLabel44.TabIndex = 167
        Me.SwLabel44.Text = "Doing:"
        Me.SwLabel44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel44.ZControlId = 0
        '
        'pnlF50
        '
        Me.pnlF50.BackColor = System.Drawing.Color.Transparent
        Me.pnlF50.Controls.Add(Me.SwRadioButton163)
        Me.pnlF50.Controls.Add(Me.SwRadioButton164)
        Me.pnlF50.Controls.Add(Me.SwRadioButton165)
        Me.pnlF50.Location = New System.Drawing.Point(144, 0)
        Me.pnlF50.Name = "pnlF50"
        Me.pnlF50.Size = New System.Drawing.Size(274, 24)
        Me.pnlF50.TabIndex = 143
        Me.pnlF50.ZColumnName = ""
        Me.pnlF50.ZPanelType = 1
        '
        'SwRadioButton163
        '
        Me.SwRadioButton163.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton163.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton163.Name = "SwRadioButton163"
        Me.SwRadioButton163.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton163.TabIndex = 47
        Me.SwRadioButton163.Text = "Worse"
        Me.SwRadioButton163.UseVisualStyleBackColor = False
        Me.SwRadioButton163.ZCheckedColor = 3
        Me.SwRadioButton163.ZColumnName = ""
        Me.SwRadioButton163.ZControlId = 0
        Me.SwRadioButton163.ZDatabaseValue = "Worse"
        Me.SwRadioButton163.ZFamily = 0
        Me.SwRadioButton163.ZIsKey = False
        Me.SwRadioButton163.ZSaveValue = ""
        Me.SwRadioButton163.ZTableName = Nothing
        '
        'SwRadioButton164
        '
        Me.SwRadioButton164.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton164.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton164.Name = "SwRadioButton164"
        Me.SwRadioButton164.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton164.TabIndex = 46
        Me.SwRadioButton164.Text = "Same"
        Me.SwRadioButton164.UseVisualStyleBackColor = False
        Me.SwRadioButton164.ZCheckedColor = 2
        Me.SwRadioButton164.ZColumnName = ""
        Me.SwRadioButton164.ZControlId = 0
        Me.SwRadioButton164.ZDatabaseValue = "Same"
        Me.SwRadioButton164.ZFamily = 0
        Me.SwRadioButton164.ZIsKey = False
        Me.SwRadioButton164.ZSaveValue = ""
        Me.SwRadioButton164.ZTableName = Nothing
        '
        'SwRadioButton165
        '
        Me.SwRadioButton165.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton165.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton165.Name = "SwRadioButton165"
        Me.SwRadioButton165.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton165.TabIndex = 45
        Me.SwRadioButton165.Text = "Better"
        Me.SwRadioButton165.UseVisualStyleBackColor = False
        Me.SwRadioButton165.ZCheckedColor = 1
        Me.SwRadioButton165.ZColumnName = ""
        Me.SwRadioButton165.ZControlId = 0
        Me.SwRadioButton165.ZDatabaseValue = "Better"
        Me.SwRadioButton165.ZFamily = 1
        Me.SwRadioButton165.ZIsKey = False
        Me.SwRadioButton165.ZSaveValue = ""
        Me.SwRadioButton165.ZTableName = Nothing
        '
        'XpComplaint49
        '
        Me.XpComplaint49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpComplaint49.AnimationRate = 50
        Me.XpComplaint49.BackColor = System.Drawing.Color.Transparent
        Me.XpComplaint49.CaptionCornerType = UIComponents.CornerType.Top
        Me.XpComplaint49.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint49.CaptionGradient.Start = System.Drawing.Color.White
        Me.XpComplaint49.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint49.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint49.Controls.Add(Me.ItemLayoutPanel49)
        Me.XpComplaint49.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XpComplaint49.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpComplaint49.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpComplaint49.ImageItems.ImageSet = Nothing
        Me.XpComplaint49.Location = New System.Drawing.Point(4, 3156)
        Me.XpComplaint49.Name = "XpComplaint49"
        Me.XpComplaint49.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint49.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint49.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint49.Size = New System.Drawing.Size(543, 64)
        Me.XpComplaint49.TabIndex = 48
        Me.XpComplaint49.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.XpComplaint49.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint49.VertAlignment = System.Drawing.StringAlignment.Center
        '
        'ItemLayoutPanel49
        '
        Me.ItemLayoutPanel49.AutoSize = True
        Me.ItemLayoutPanel49.BackColor = System.Drawing.Color.Transparent
        Me.ItemLayoutPanel49.BackgroundStyle = UIComponents.BackgroundStyle.HorizontalCaption
        Me.ItemLayoutPanel49.BorderMargin = New System.Drawing.Size(8, 2)
        Me.ItemLayoutPanel49.Controls.Add(Me.SwLabel43)
        Me.ItemLayoutPanel49.Controls.Add(Me.pnlF49)
        Me.ItemLayoutPanel49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemLayoutPanel49.ItemSpacing = 2
        Me.ItemLayoutPanel49.Location = New System.Drawing.Point(2, 35)
        Me.ItemLayoutPanel49.Name = "ItemLayoutPanel49"
        Me.ItemLayoutPanel49.PanelGradient = CType(resources.GetObject("ItemLayoutPanel49.PanelGradient"), UIComponents.GradientColor)
        Me.ItemLayoutPanel49.Size = New System.Drawing.Size(539, 34)
        Me.ItemLayoutPanel49.TabIndex = 145
        '
        'SwLabel43
        '
        Me.SwLabel43.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel43.Location = New System.Drawing.Point(8, 0)
        Me.SwLabel43.Name = "SwLabel43"
        Me.SwLabel43.Size = New System.Drawing.Size(72, 32)
        Me.SwLabel43.TabIndex = 167
        Me.SwLabel43.Text = "Doing:"
        Me.SwLabel43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel43.ZControlId = 0
        '
        'pnlF49
        '
        Me.pnlF49.BackColor = System.Drawing.Color.Transparent
        Me.pnlF49.Controls.Add(Me.SwRadioButton160)
        Me.pnlF49.Controls.Add(Me.SwRadioButton161)
        Me.pnlF49.Controls.Add(Me.SwRadioButton162)
        Me.pnlF49.Location = New System.Drawing.Point(144, 0)
        Me.pnlF49.Name = "pnlF49"
        Me.pnlF49.Size = New System.Drawing.Size(274, 24)
        Me.pnlF49.TabIndex = 143
        Me.pnlF49.ZColumnName = ""
        Me.pnlF49.ZPanelType = 1
        '
        'SwRadioButton160
        '
        Me.SwRadioButton160.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton160.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton160.Name = "SwRadioButton160"
        Me.SwRadioButton160.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton160.TabIndex = 47
        Me.SwRadioButton160.Text = "Worse"
        Me.SwRadioButton160.UseVisualStyleBackColor = False
        Me.SwRadioButton160.ZCheckedColor = 3
        Me.SwRadioButton160.ZColumnName = ""
        Me.SwRadioButton160.ZControlId = 0
        Me.SwRadioButton160.ZDatabaseValue = "Worse"
        Me.SwRadioButton160.ZFamily = 0
        Me.SwRadioButton160.ZIsKey = False
        Me.SwRadioButton160.ZSaveValue = ""
        Me.SwRadioButton160.ZTableName = Nothing
        '
        'SwRadioButton161
        '
        Me.SwRadioButton161.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton161.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton161.Name = "SwRadioButton161"
        Me.SwRadioButton161.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton161.TabIndex = 46
        Me.SwRadioButton161.Text = "Same"
        Me.SwRadioButton161.UseVisualStyleBackColor = False
        Me.SwRadioButton161.ZCheckedColor = 2
        Me.SwRadioButton161.ZColumnName = ""
        Me.SwRadioButton161.ZControlId = 0
        Me.SwRadioButton161.ZDatabaseValue = "Same"
        Me.SwRadioButton161.ZFamily = 0
        Me.SwRadioButton161.ZIsKey = False
        Me.SwRadioButton161.ZSaveValue = ""
        Me.SwRadioButton161.ZTableName = Nothing
        '
        'SwRadioButton162
        '
        Me.SwRadioButton162.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton162.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton162.Name = "SwRadioButton162"
        Me.SwRadioButton162.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton162.TabIndex = 45
        Me.SwRadioButton162.Text = "Better"
        Me.SwRadioButton162.UseVisualStyleBackColor = False
        Me.SwRadioButton162.ZCheckedColor = 1
        Me.SwRadioButton162.ZColumnName = ""
        Me.SwRadioButton162.ZControlId = 0
        Me.SwRadioButton162.ZDatabaseValue = "Better"
        Me.SwRadioButton162.ZFamily = 1
        Me.SwRadioButton162.ZIsKey = False
        Me.SwRadioButton162.ZSaveValue = ""
        Me.SwRadioButton162.ZTableName = Nothing
        '
        'XpComplaint48
        '
        Me.XpComplaint48.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpComplaint48.AnimationRate = 50
        Me.XpComplaint48.BackColor = System.Drawing.Color.Transparent
        Me.XpComplaint48.CaptionCornerType = UIComponents.CornerType.Top
        Me.XpComplaint48.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint48.CaptionGradient.Start = System.Drawing.Color.White
        Me.XpComplaint48.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint48.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint48.Controls.Add(Me.ItemLayoutPanel48)
        Me.XpComplaint48.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XpComplaint48.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpComplaint48.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpComplaint48.ImageItems.ImageSet = Nothing
        Me.XpComplaint48.Location = New System.Drawing.Point(4, 3090)
        Me.XpComplaint48.Name = "XpComplaint48"
        Me.XpComplaint48.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint48.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint48.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint48.Size = New System.Drawing.Size(543, 64)
        Me.XpComplaint48.TabIndex = 47
        Me.XpComplaint48.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.XpComplaint48.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint48.VertAlignment = System.Drawing.StringAlignment.Center
        '
        'ItemLayoutPanel48
        '
        Me.ItemLayoutPanel48.AutoSize = True
        Me.ItemLayoutPanel48.BackColor = System.Drawing.Color.Transparent
        Me.ItemLayoutPanel48.BackgroundStyle = UIComponents.BackgroundStyle.HorizontalCaption
        Me.ItemLayoutPanel48.BorderMargin = New System.Drawing.Size(8, 2)
        Me.ItemLayoutPanel48.Controls.Add(Me.SwLabel42)
        Me.ItemLayoutPanel48.Controls.Add(Me.pnlF48)
        Me.ItemLayoutPanel48.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemLayoutPanel48.ItemSpacing = 2
        Me.ItemLayoutPanel48.Location = New System.Drawing.Point(2, 35)
        Me.ItemLayoutPanel48.Name = "ItemLayoutPanel48"
        Me.ItemLayoutPanel48.PanelGradient = CType(resources.GetObject("ItemLayoutPanel48.PanelGradient"), UIComponents.GradientColor)
        Me.ItemLayoutPanel48.Size = New System.Drawing.Size(539, 34)
        Me.ItemLayoutPanel48.TabIndex = 145
        '
        'SwLabel42
        '
        Me.SwLabel42.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel42.Location = New System.Drawing.Point(8, 0)
        Me.SwLabel42.Name = "SwLabel42"
        Me.SwLabel42.Size = New System.Drawing.Size(72, 32)
        Me.SwLabel42.TabIndex = 167
        Me.SwLabel42.Text = "Doing:"
        Me.SwLabel42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel42.ZControlId = 0
        '
        'pnlF48
        '
        Me.pnlF48.BackColor = System.Drawing.Color.Transparent
        Me.pnlF48.Controls.Add(Me.SwRadioButton154)
        Me.pnlF48.Controls.Add(Me.SwRadioButton158)
        Me.pnlF48.Controls.Add(Me.SwRadioButton159)
        Me.pnlF48.Location = New System.Drawing.Point(144, 0)
        Me.pnlF48.Name = "pnlF48"
        Me.pnlF48.Size = New System.Drawing.Size(274, 24)
        Me.pnlF48.TabIndex = 143
        Me.pnlF48.ZColumnName = ""
        Me.pnlF48.ZPanelType = 1
        '
        'SwRadioButton154
        '
        Me.SwRadioButton154.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton154.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton154.Name = "SwRadioButton154"
        Me.SwRadioButton154.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton154.TabIndex = 47
        Me.SwRadioButton154.Text = "Worse"
        Me.SwRadioButton154.UseVisualStyleBackColor = False
        Me.SwRadioButton154.ZCheckedColor = 3
        Me.SwRadioButton154.ZColumnName = ""
        Me.SwRadioButton154.ZControlId = 0
        Me.SwRadioButton154.ZDatabaseValue = "Worse"
        Me.SwRadioButton154.ZFamily = 0
        Me.SwRadioButton154.ZIsKey = False
        Me.SwRadioButton154.ZSaveValue = ""
        Me.SwRadioButton154.ZTableName = Nothing
        '
        'SwRadioButton158
        '
        Me.SwRadioButton158.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton158.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton158.Name = "SwRadioButton158"
        Me.SwRadioButton158.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton158.TabIndex = 46
        Me.SwRadioButton158.Text = "Same"
        Me.SwRadioButton158.UseVisualStyleBackColor = False
        Me.SwRadioButton158.ZCheckedColor = 2
        Me.SwRadioButton158.ZColumnName = ""
        Me.SwRadioButton158.ZControlId = 0
        Me.SwRadioButton158.ZDatabaseValue = "Same"
        Me.SwRadioButton158.ZFamily = 0
        Me.SwRadioButton158.ZIsKey = False
        Me.SwRadioButton158.ZSaveValue = ""
        Me.SwRadioButton158.ZTableName = Nothing
        '
        'SwRadioButton159
        '
        Me.SwRadioButton159.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton159.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton159.Name = "SwRadioButton159"
        Me.SwRadioButton159.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton159.TabIndex = 45
        Me.SwRadioButton159.Text = "Better"
        Me.SwRadioButton159.UseVisualStyleBackColor = False
        Me.SwRadioButton159.ZCheckedColor = 1
        Me.SwRadioButton159.ZColumnName = ""
        Me.SwRadioButton159.ZControlId = 0
        Me.SwRadioButton159.ZDatabaseValue = "Better"
        Me.SwRadioButton159.ZFamily = 1
        Me.SwRadioButton159.ZIsKey = False
        Me.SwRadioButton159.ZSaveValue = ""
        Me.SwRadioButton159.ZTableName = Nothing
        '
        'XpComplaint47
        '
        Me.XpComplaint47.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpComplaint47.AnimationRate = 50
        Me.XpComplaint47.BackColor = System.Drawing.Color.Transparent
        Me.XpComplaint47.CaptionCornerType = UIComponents.CornerType.Top
        Me.XpComplaint47.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint47.CaptionGradient.Start = System.Drawing.Color.White
        Me.XpComplaint47.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint47.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint47.Controls.Add(Me.ItemLayoutPanel47)
        Me.XpComplaint47.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XpComplaint47.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpComplaint47.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpComplaint47.ImageItems.ImageSet = Nothing
        Me.XpComplaint47.Location = New System.Drawing.Point(4, 3024)
        Me.XpComplaint47.Name = "XpComplaint47"
        Me.XpComplaint47.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint47.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint47.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint47.Size = New System.Drawing.Size(543, 64)
        Me.XpComplaint47.TabIndex = 46
        Me.XpComplaint47.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.XpComplaint47.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint47.VertAlignment = System.Drawing.StringAlignment.Center
        '
        'ItemLayoutPanel47
        '
        Me.ItemLayoutPanel47.AutoSize = True
        Me.ItemLayoutPanel47.BackColor = System.Drawing.Color.Transparent
        Me.ItemLayoutPanel47.BackgroundStyle = UIComponents.BackgroundStyle.HorizontalCaption
        Me.ItemLayoutPanel47.BorderMargin = New System.Drawing.Size(8, 2)
        Me.ItemLayoutPanel47.Controls.Add(Me.SwLabel41)
        Me.ItemLayoutPanel47.Controls.Add(Me.pnlF47)
        Me.ItemLayoutPanel47.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemLayoutPanel47.ItemSpacing = 2
        Me.ItemLayoutPanel47.Location = New System.Drawing.Point(2, 35)
        Me.ItemLayoutPanel47.Name = "ItemLayoutPanel47"
        Me.ItemLayoutPanel47.PanelGradient = CType(resources.GetObject("ItemLayoutPanel47.PanelGradient"), UIComponents.GradientColor)
        Me.ItemLayoutPanel47.Size = New System.Drawing.Size(539, 34)
        Me.ItemLayoutPanel47.TabIndex = 145
        '
        'SwLabel41
        '
        Me.SwLabel41.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel41.Location = New System.Drawing.Point(8, 0)
        Me.SwLabel41.Name = "SwLabel41"
        Me.SwLabel41.Size = New System.Drawing.Size(72, 32)
        Me.SwLabel41.TabIndex = 167
        Me.SwLabel41.Text = "Doing:"
        Me.SwLabel41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel41.ZControlId = 0
        '
        'pnlF47
        '
        Me.pnlF47.BackColor = System.Drawing.Color.Transparent
        Me.pnlF47.Controls.Add(Me.SwRadioButton151)
        Me.pnlF47.Controls.Add(Me.SwRadioButton152)
        Me.pnlF47.Controls.Add(Me.SwRadioButton153)
        Me.pnlF47.Location = New System.Drawing.Point(144, 0)
        Me.pnlF47.Name = "pnlF47"
        Me.pnlF47.Size = New System.Drawing.Size(274, 24)
        Me.pnlF47.TabIndex = 143
        Me.pnlF47.ZColumnName = ""
        Me.pnlF47.ZPanelType = 1
        '
        'SwRadioButton151
        '
        Me.SwRadioButton151.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton151.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton151.Name = "SwRadioButton151"
        Me.SwRadioButton151.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton151.TabIndex = 47
        Me.SwRadioButton151.Text = "Worse"
        Me.SwRadioButton151.UseVisualStyleBackColor = False
        Me.SwRadioButton151.ZCheckedColor = 3
        Me.SwRadioButton151.ZColumnName = ""
        Me.SwRadioButton151.ZControlId = 0
        Me.SwRadioButton151.ZDatabaseValue = "Worse"
        Me.SwRadioButton151.ZFamily = 0
        Me.SwRadioButton151.ZIsKey = False
        Me.SwRadioButton151.ZSaveValue = ""
        Me.SwRadioButton151.ZTableName = Nothing
        '
        'SwRadioButton152
        '
        Me.SwRadioButton152.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton152.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton152.Name = "SwRadioButton152"
        Me.SwRadioButton152.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton152.TabIndex = 46
        Me.SwRadioButton152.Text = "Same"
        Me.SwRadioButton152.UseVisualStyleBackColor = False
        Me.SwRadioButton152.ZCheckedColor = 2
        Me.SwRadioButton152.ZColumnName = ""
        Me.SwRadioButton152.ZControlId = 0
        Me.SwRadioButton152.ZDatabaseValue = "Same"
        Me.SwRadioButton152.ZFamily = 0
        Me.SwRadioButton152.ZIsKey = False
        Me.SwRadioButton152.ZSaveValue = ""
        Me.SwRadioButton152.ZTableName = Nothing
        '
        'SwRadioButton153
        '
        Me.SwRadioButton153.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton153.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton153.Name = "SwRadioButton153"
        Me.SwRadioButton153.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton153.TabIndex = 45
        Me.SwRadioButton153.Text = "Better"
        Me.SwRadioButton153.UseVisualStyleBackColor = False
        Me.SwRadioButton153.ZCheckedColor = 1
        Me.SwRadioButton153.ZColumnName = ""
        Me.SwRadioButton153.ZControlId = 0
        Me.SwRadioButton153.ZDatabaseValue = "Better"
        Me.SwRadioButton153.ZFamily = 1
        Me.SwRadioButton153.ZIsKey = False
        Me.SwRadioButton153.ZSaveValue = ""
        Me.SwRadioButton153.ZTableName = Nothing
        '
        'XpComplaint46
        '
        Me.XpComplaint46.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpComplaint46.AnimationRate = 50
        Me.XpComplaint46.BackColor = System.Drawing.Color.Transparent
        Me.XpComplaint46.CaptionCornerType = UIComponents.CornerType.Top
        Me.XpComplaint46.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint46.CaptionGradient.Start = System.Drawing.Color.White
        Me.XpComplaint46.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint46.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint46.Controls.Add(Me.ItemLayoutPanel46)
        Me.XpComplaint46.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XpComplaint46.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpComplaint46.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpComplaint46.ImageItems.ImageSet = Nothing
        Me.XpComplaint46.Location = New System.Drawing.Point(4, 2958)
        Me.XpComplaint46.Name = "XpComplaint46"
        Me.XpComplaint46.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint46.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint46.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint46.Size = New System.Drawing.Size(543, 64)
        Me.XpComplaint46.TabIndex = 45
        Me.XpComplaint46.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.XpComplaint46.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint46.VertAlignment = System.Drawing.StringAlignment.Center
        '
        'ItemLayoutPanel46
        '
        Me.ItemLayoutPanel46.AutoSize = True
        Me.ItemLayoutPanel46.BackColor = System.Drawing.Color.Transparent
        Me.ItemLayoutPanel46.BackgroundStyle = UIComponents.BackgroundStyle.HorizontalCaption
        Me.ItemLayoutPanel46.BorderMargin = New System.Drawing.Size(8, 2)
        Me.ItemLayoutPanel46.Controls.Add(Me.SwLabel40)
        Me.ItemLayoutPanel46.Controls.Add(Me.pnlF46)
        Me.ItemLayoutPanel46.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemLayoutPanel46.ItemSpacing = 2
        Me.ItemLayoutPanel46.Location = New System.Drawing.Point(2, 35)
        Me.ItemLayoutPanel46.Name = "ItemLayoutPanel46"
        Me.ItemLayoutPanel46.PanelGradient = CType(resources.GetObject("ItemLayoutPanel46.PanelGradient"), UIComponents.GradientColor)
        Me.ItemLayoutPanel46.Size = New System.Drawing.Size(539, 34)
        Me.ItemLayoutPanel46.TabIndex = 145
        '
        'SwLabel40
        '
        Me.SwLabel40.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel40.Location = New System.Drawing.Point(8, 0)
        Me.SwLabel40.Name = "SwLabel40"
        Me.SwLabel40.Size = New System.Drawing.Size(72, 32)
        Me.SwLabel40.TabIndex = 167
        Me.SwLabel40.Text = "Doing:"
        Me.SwLabel40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel40.ZControlId = 0
        '
        'pnlF46
        '
        Me.pnlF46.BackColor = System.Drawing.Color.Transparent
        Me.pnlF46.Controls.Add(Me.SwRadioButton148)
        Me.pnlF46.Controls.Add(Me.SwRadioButton149)
        Me.pnlF46.Controls.Add(Me.SwRadioButton150)
        Me.pnlF46.Location = New System.Drawing.Point(144, 0)
        Me.pnlF46.Name = "pnlF46"
        Me.pnlF46.Size = New System.Drawing.Size(274, 24)
        Me.pnlF46.TabIndex = 143
        Me.pnlF46.ZColumnName = ""
        Me.pnlF46.ZPanelType = 1
        '
        'SwRadioButton148
        '
        Me.SwRadioButton148.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton148.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton148.Name = "SwRadioButton148"
        Me.SwRadioButton148.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton148.TabIndex = 47
        Me.SwRadioButton148.Text = "Worse"
        Me.SwRadioButton148.UseVisualStyleBackColor = False
        Me.SwRadioButton148.ZCheckedColor = 3
        Me.SwRadioButton148.ZColumnName = ""
        Me.SwRadioButton148.ZControlId = 0
        Me.SwRadioButton148.ZDatabaseValue = "Worse"
        Me.SwRadioButton148.ZFamily = 0
        Me.SwRadioButton148.ZIsKey = False
        Me.SwRadioButton148.ZSaveValue = ""
        Me.SwRadioButton148.ZTableName = Nothing
        '
        'SwRadioButton149
        '
        Me.SwRadioButton149.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton149.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton149.Name = "SwRadioButton149"
        Me.SwRadioButton149.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton149.TabIndex = 46
        Me.SwRadioButton149.Text = "Same"
        Me.SwRadioButton149.UseVisualStyleBackColor = False
        Me.SwRadioButton149.ZCheckedColor = 2
        Me.SwRadioButton149.ZColumnName = ""
        Me.SwRadioButton149.ZControlId = 0
        Me.SwRadioButton149.ZDatabaseValue = "Same"
        Me.SwRadioButton149.ZFamily = 0
        Me.SwRadioButton149.ZIsKey = False
        Me.SwRadioButton149.ZSaveValue = ""
        Me.SwRadioButton149.ZTableName = Nothing
        '
        'SwRadioButton150
        '
        Me.SwRadioButton150.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton150.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton150.Name = "SwRadioButton150"
        Me.SwRadioButton150.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton150.TabIndex = 45
        Me.SwRadioButton150.Text = "Better"
        Me.SwRadioButton150.UseVisualStyleBackColor = False
        Me.SwRadioButton150.ZCheckedColor = 1
        Me.SwRadioButton150.ZColumnName = ""
        Me.SwRadioButton150.ZControlId = 0
        Me.SwRadioButton150.ZDatabaseValue = "Better"
        Me.SwRadioButton150.ZFamily = 1
        Me.SwRadioButton150.ZIsKey = False
        Me.SwRadioButton150.ZSaveValue = ""
        Me.SwRadioButton150.ZTableName = Nothing
        '
        'XpComplaint45
        '
        Me.XpComplaint45.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpComplaint45.AnimationRate = 50
        Me.XpComplaint45.BackColor = System.Drawing.Color.Transparent
        Me.XpComplaint45.CaptionCornerType = UIComponents.CornerType.Top
        Me.XpComplaint45.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint45.CaptionGradient.Start = System.Drawing.Color.White
        Me.XpComplaint45.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint45.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint45.Controls.Add(Me.ItemLayoutPanel45)
        Me.XpComplaint45.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XpComplaint45.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpComplaint45.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpComplaint45.ImageItems.ImageSet = Nothing
        Me.XpComplaint45.Location = New System.Drawing.Point(4, 2892)
        Me.XpComplaint45.Name = "XpComplaint45"
        Me.XpComplaint45.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint45.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint45.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint45.Size = New System.Drawing.Size(543, 64)
        Me.XpComplaint45.TabIndex = 44
        Me.XpComplaint45.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.XpComplaint45.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint45.VertAlignment = System.Drawing.StringAlignment.Center
        '
        'ItemLayoutPanel45
        '
        Me.ItemLayoutPanel45.AutoSize = True
        Me.ItemLayoutPanel45.BackColor = System.Drawing.Color.Transparent
        Me.ItemLayoutPanel45.BackgroundStyle = UIComponents.BackgroundStyle.HorizontalCaption
        Me.ItemLayoutPanel45.BorderMargin = New System.Drawing.Size(8, 2)
        Me.ItemLayoutPanel45.Controls.Add(Me.SwLabel39)
        Me.ItemLayoutPanel45.Controls.Add(Me.pnlF45)
        Me.ItemLayoutPanel45.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemLayoutPanel45.ItemSpacing = 2
        Me.ItemLayoutPanel45.Location = New System.Drawing.Point(2, 35)
        Me.ItemLayoutPanel45.Name = "ItemLayoutPanel45"
        Me.ItemLayoutPanel45.PanelGradient = CType(resources.GetObject("ItemLayoutPanel45.PanelGradient"), UIComponents.GradientColor)
        Me.ItemLayoutPanel45.Size = New System.Drawing.Size(539, 34)
        Me.ItemLayoutPanel45.TabIndex = 145
        '
        'SwLabel39
        '
        Me.SwLabel39.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel39.Location = New System.Drawing.Point(8, 0)
        Me.SwLabel39.Name = "SwLabel39"
        Me.SwLabel39.Size = New System.Drawing.Size(72, 32)
        Me.SwLabel39.TabIndex = 167
        Me.SwLabel39.Text = "Doing:"
        Me.SwLabel39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel39.ZControlId = 0
        '
        'pnlF45
        '
        Me.pnlF45.BackColor = System.Drawing.Color.Transparent
        Me.pnlF45.Controls.Add(Me.SwRadioButton145)
        Me.pnlF45.Controls.Add(Me.SwRadioButton146)
        Me.pnlF45.Controls.Add(Me.SwRadioButton147)
        Me.pnlF45.Location = New System.Drawing.Point(144, 0)
        Me.pnlF45.Name = "pnlF45"
        Me.pnlF45.Size = New System.Drawing.Size(274, 24)
        Me.pnlF45.TabIndex = 143
        Me.pnlF45.ZColumnName = ""
        Me.pnlF45.ZPanelType = 1
        '
        'SwRadioButton145
        '
        Me.SwRadioButton145.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton145.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton145.Name = "SwRadioButton145"
        Me.SwRadioButton145.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton145.TabIndex = 47
        Me.SwRadioButton145.Text = "Worse"
        Me.SwRadioButton145.UseVisualStyleBackColor = False
        Me.SwRadioButton145.ZCheckedColor = 3
        Me.SwRadioButton145.ZColumnName = ""
        Me.SwRadioButton145.ZControlId = 0
        Me.SwRadioButton145.ZDatabaseValue = "Worse"
        Me.SwRadioButton145.ZFamily = 0
        Me.SwRadioButton145.ZIsKey = False
        Me.SwRadioButton145.ZSaveValue = ""
        Me.SwRadioButton145.ZTableName = Nothing
        '
        'SwRadioButton146
        '
        Me.SwRadioButton146.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton146.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton146.Name = "SwRadioButton146"
        Me.SwRadioButton146.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton146.TabIndex = 46
        Me.SwRadioButton146.Text = "Same"
        Me.SwRadioButton146.UseVisualStyleBackColor = False
        Me.SwRadioButton146.ZCheckedColor = 2
        Me.SwRadioButton146.ZColumnName = ""
        Me.SwRadioButton146.ZControlId = 0
        Me.SwRadioButton146.ZDatabaseValue = "Same"
        Me.SwRadioButton146.ZFamily = 0
        Me.SwRadioButton146.ZIsKey = False
        Me.SwRadioButton146.ZSaveValue = ""
        Me.SwRadioButton146.ZTableName = Nothing
        '
        'SwRadioButton147
        '
        Me.SwRadioButton147.BackColor = System.Drawing.Color.Transparent
    End Sub


End Class
