Imports Melralin.Solutions.swWindowControls
Imports Melralin.Solutions.SharedSOAP
Imports Melralin.Solutions.swfrmBase
Imports Melralin.Solutions.ReportEngine
Imports Melralin.Solutions.swAdditionalDetails

Partial Public Class SOAPAssessment : Inherits Global.Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart10()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SOAPAssessment))
        '
        'SwRadioButton157
        '
        Me.SwRadioButton157.Name = "SwRadioButton157"
        Me.SwRadioButton157.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton157.TabIndex = 45
        Me.SwRadioButton157.Text = "Better"
        Me.SwRadioButton157.UseVisualStyleBackColor = False
        Me.SwRadioButton157.ZCheckedColor = 1
        Me.SwRadioButton157.ZColumnName = ""
        Me.SwRadioButton157.ZControlId = 0
        Me.SwRadioButton157.ZDatabaseValue = "Better"
        Me.SwRadioButton157.ZFamily = 1
        Me.SwRadioButton157.ZIsKey = False
        Me.SwRadioButton157.ZSaveValue = ""
        Me.SwRadioButton157.ZTableName = Nothing
        '
        'XpComplaint4
        '
        Me.XpComplaint4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpComplaint4.AnimationRate = 50
        Me.XpComplaint4.BackColor = System.Drawing.Color.Transparent
        Me.XpComplaint4.CaptionCornerType = UIComponents.CornerType.BottomRight
        Me.XpComplaint4.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint4.CaptionGradient.Start = System.Drawing.Color.White
        Me.XpComplaint4.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint4.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint4.Controls.Add(Me.ItemLayoutPanel4)
        Me.XpComplaint4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XpComplaint4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpComplaint4.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpComplaint4.ImageItems.ImageSet = Nothing
        Me.XpComplaint4.Location = New System.Drawing.Point(4, 194)
        Me.XpComplaint4.Name = "XpComplaint4"
        Me.XpComplaint4.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint4.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint4.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint4.Size = New System.Drawing.Size(543, 64)
        Me.XpComplaint4.TabIndex = 3
        Me.XpComplaint4.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.XpComplaint4.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint4.VertAlignment = System.Drawing.StringAlignment.Center
        '
        'ItemLayoutPanel4
        '
        Me.ItemLayoutPanel4.AutoSize = True
        Me.ItemLayoutPanel4.BackColor = System.Drawing.Color.Transparent
        Me.ItemLayoutPanel4.BackgroundStyle = UIComponents.BackgroundStyle.Normal
        Me.ItemLayoutPanel4.BorderMargin = New System.Drawing.Size(8, 2)
        Me.ItemLayoutPanel4.Controls.Add(Me.lblDoing4)
        Me.ItemLayoutPanel4.Controls.Add(Me.pnlF4)
        Me.ItemLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemLayoutPanel4.ItemSpacing = 2
        Me.ItemLayoutPanel4.Location = New System.Drawing.Point(2, 35)
        Me.ItemLayoutPanel4.Name = "ItemLayoutPanel4"
        Me.ItemLayoutPanel4.PanelGradient = CType(resources.GetObject("ItemLayoutPanel4.PanelGradient"), UIComponents.GradientColor)
        Me.ItemLayoutPanel4.Size = New System.Drawing.Size(539, 34)
        Me.ItemLayoutPanel4.TabIndex = 145
        '
        'lblDoing4
        '
        Me.lblDoing4.BackColor = System.Drawing.Color.Transparent
        Me.lblDoing4.Location = New System.Drawing.Point(8, 0)
        Me.lblDoing4.Name = "lblDoing4"
        Me.lblDoing4.Size = New System.Drawing.Size(72, 32)
        Me.lblDoing4.TabIndex = 167
        Me.lblDoing4.Text = "Doing:"
        Me.lblDoing4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblDoing4.ZControlId = 0
        '
        'pnlF4
        '
        Me.pnlF4.BackColor = System.Drawing.Color.Transparent
        Me.pnlF4.Controls.Add(Me.SwRadioButton141)
        Me.pnlF4.Controls.Add(Me.SwRadioButton142)
        Me.pnlF4.Controls.Add(Me.SwRadioButton143)
        Me.pnlF4.Location = New System.Drawing.Point(144, 0)
        Me.pnlF4.Name = "pnlF4"
        Me.pnlF4.Size = New System.Drawing.Size(232, 24)
        Me.pnlF4.TabIndex = 143
        Me.pnlF4.ZColumnName = ""
        Me.pnlF4.ZPanelType = 1
        '
        'SwRadioButton141
        '
        Me.SwRadioButton141.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton141.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton141.Name = "SwRadioButton141"
        Me.SwRadioButton141.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton141.TabIndex = 47
        Me.SwRadioButton141.Text = "Worse"
        Me.SwRadioButton141.UseVisualStyleBackColor = False
        Me.SwRadioButton141.ZCheckedColor = 3
        Me.SwRadioButton141.ZColumnName = ""
        Me.SwRadioButton141.ZControlId = 0
        Me.SwRadioButton141.ZDatabaseValue = "Worse"
        Me.SwRadioButton141.ZFamily = 0
        Me.SwRadioButton141.ZIsKey = False
        Me.SwRadioButton141.ZSaveValue = ""
        Me.SwRadioButton141.ZTableName = Nothing
        '
        'SwRadioButton142
        '
        Me.SwRadioButton142.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton142.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton142.Name = "SwRadioButton142"
        Me.SwRadioButton142.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton142.TabIndex = 46
        Me.SwRadioButton142.Text = "Same"
        Me.SwRadioButton142.UseVisualStyleBackColor = False
        Me.SwRadioButton142.ZCheckedColor = 2
        Me.SwRadioButton142.ZColumnName = ""
        Me.SwRadioButton142.ZControlId = 0
        Me.SwRadioButton142.ZDatabaseValue = "Same"
        Me.SwRadioButton142.ZFamily = 0
        Me.SwRadioButton142.ZIsKey = False
        Me.SwRadioButton142.ZSaveValue = ""
        Me.SwRadioButton142.ZTableName = Nothing
        '
        'SwRadioButton143
        '
        Me.SwRadioButton143.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton143.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton143.Name = "SwRadioButton143"
        Me.SwRadioButton143.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton143.TabIndex = 45
        Me.SwRadioButton143.Text = "Better"
        Me.SwRadioButton143.UseVisualStyleBackColor = False
        Me.SwRadioButton143.ZCheckedColor = 1
        Me.SwRadioButton143.ZColumnName = ""
        Me.SwRadioButton143.ZControlId = 0
        Me.SwRadioButton143.ZDatabaseValue = "Better"
        Me.SwRadioButton143.ZFamily = 1
        Me.SwRadioButton143.ZIsKey = False
        Me.SwRadioButton143.ZSaveValue = ""
        Me.SwRadioButton143.ZTableName = Nothing
        '
        'XpComplaint3
        '
        Me.XpComplaint3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpComplaint3.AnimationRate = 50
        Me.XpComplaint3.BackColor = System.Drawing.Color.Transparent
        Me.XpComplaint3.CaptionCornerType = UIComponents.CornerType.BottomRight
        Me.XpComplaint3.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint3.CaptionGradient.Start = System.Drawing.Color.White
        Me.XpComplaint3.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint3.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint3.Controls.Add(Me.ItemLayoutPanel3)
        Me.XpComplaint3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XpComplaint3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpComplaint3.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpComplaint3.ImageItems.ImageSet = Nothing
        Me.XpComplaint3.Location = New System.Drawing.Point(4, 130)
        Me.XpComplaint3.Name = "XpComplaint3"
        Me.XpComplaint3.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint3.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint3.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint3.Size = New System.Drawing.Size(543, 62)
        Me.XpComplaint3.TabIndex = 2
        Me.XpComplaint3.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.XpComplaint3.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint3.VertAlignment = System.Drawing.StringAlignment.Center
        '
        'ItemLayoutPanel3
        '
        Me.ItemLayoutPanel3.AutoSize = True
        Me.ItemLayoutPanel3.BackColor = System.Drawing.Color.Transparent
        Me.ItemLayoutPanel3.BackgroundStyle = UIComponents.BackgroundStyle.Normal
        Me.ItemLayoutPanel3.BorderMargin = New System.Drawing.Size(8, 2)
        Me.ItemLayoutPanel3.Controls.Add(Me.lblDoing3)
        Me.ItemLayoutPanel3.Controls.Add(Me.pnlF3)
        Me.ItemLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemLayoutPanel3.ItemSpacing = 2
        Me.ItemLayoutPanel3.Location = New System.Drawing.Point(2, 35)
        Me.ItemLayoutPanel3.Name = "ItemLayoutPanel3"
        Me.ItemLayoutPanel3.PanelGradient = CType(resources.GetObject("ItemLayoutPanel3.PanelGradient"), UIComponents.GradientColor)
        Me.ItemLayoutPanel3.Size = New System.Drawing.Size(539, 34)
        Me.ItemLayoutPanel3.TabIndex = 145
        '
        'lblDoing3
        '
        Me.lblDoing3.BackColor = System.Drawing.Color.Transparent
        Me.lblDoing3.Location = New System.Drawing.Point(8, 0)
        Me.lblDoing3.Name = "lblDoing3"
        Me.lblDoing3.Size = New System.Drawing.Size(72, 32)
        Me.lblDoing3.TabIndex = 167
        Me.lblDoing3.Text = "Doing:"
        Me.lblDoing3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblDoing3.ZControlId = 0
        '
        'pnlF3
        '
        Me.pnlF3.BackColor = System.Drawing.Color.Transparent
        Me.pnlF3.Controls.Add(Me.SwRadioButton127)
        Me.pnlF3.Controls.Add(Me.SwRadioButton128)
        Me.pnlF3.Controls.Add(Me.SwRadioButton129)
        Me.pnlF3.Location = New System.Drawing.Point(144, 0)
        Me.pnlF3.Name = "pnlF3"
        Me.pnlF3.Size = New System.Drawing.Size(232, 24)
        Me.pnlF3.TabIndex = 143
        Me.pnlF3.ZColumnName = ""
        Me.pnlF3.ZPanelType = 1
        '
        'SwRadioButton127
        '
        Me.SwRadioButton127.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton127.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton127.Name = "SwRadioButton127"
        Me.SwRadioButton127.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton127.TabIndex = 47
        Me.SwRadioButton127.Text = "Worse"
        Me.SwRadioButton127.UseVisualStyleBackColor = False
        Me.SwRadioButton127.ZCheckedColor = 3
        Me.SwRadioButton127.ZColumnName = ""
        Me.SwRadioButton127.ZControlId = 0
        Me.SwRadioButton127.ZDatabaseValue = "Worse"
        Me.SwRadioButton127.ZFamily = 0
        Me.SwRadioButton127.ZIsKey = False
        Me.SwRadioButton127.ZSaveValue = ""
        Me.SwRadioButton127.ZTableName = Nothing
        '
        'SwRadioButton128
        '
        Me.SwRadioButton128.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton128.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton128.Name = "SwRadioButton128"
        Me.SwRadioButton128.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton128.TabIndex = 46
        Me.SwRadioButton128.Text = "Same"
        Me.SwRadioButton128.UseVisualStyleBackColor = False
        Me.SwRadioButton128.ZCheckedColor = 2
        Me.SwRadioButton128.ZColumnName = ""
        Me.SwRadioButton128.ZControlId = 0
        Me.SwRadioButton128.ZDatabaseValue = "Same"
        Me.SwRadioButton128.ZFamily = 0
        Me.SwRadioButton128.ZIsKey = False
        Me.SwRadioButton128.ZSaveValue = ""
        Me.SwRadioButton128.ZTableName = Nothing
        '
        'SwRadioButton129
        '
        Me.SwRadioButton129.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton129.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton129.Name = "SwRadioButton129"
        Me.SwRadioButton129.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton129.TabIndex = 45
        Me.SwRadioButton129.Text = "Better"
        Me.SwRadioButton129.UseVisualStyleBackColor = False
        Me.SwRadioButton129.ZCheckedColor = 1
        Me.SwRadioButton129.ZColumnName = ""
        Me.SwRadioButton129.ZControlId = 0
        Me.SwRadioButton129.ZDatabaseValue = "Better"
        Me.SwRadioButton129.ZFamily = 1
        Me.SwRadioButton129.ZIsKey = False
        Me.SwRadioButton129.ZSaveValue = ""
        Me.SwRadioButton129.ZTableName = Nothing
        '
        'XpComplaint2
        '
        Me.XpComplaint2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpComplaint2.AnimationRate = 50
        Me.XpComplaint2.BackColor = System.Drawing.Color.Transparent
        Me.XpComplaint2.CaptionCornerType = UIComponents.CornerType.BottomRight
        Me.XpComplaint2.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint2.CaptionGradient.Start = System.Drawing.Color.White
        Me.XpComplaint2.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint2.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint2.Controls.Add(Me.ItemLayoutPanel2)
        Me.XpComplaint2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XpComplaint2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpComplaint2.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpComplaint2.ImageItems.ImageSet = Nothing
        Me.XpComplaint2.Location = New System.Drawing.Point(4, 66)
        Me.XpComplaint2.Name = "XpComplaint2"
        Me.XpComplaint2.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint2.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint2.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint2.Size = New System.Drawing.Size(543, 62)
        Me.XpComplaint2.Spacing = New System.Drawing.Point(4, 4)
        Me.XpComplaint2.TabIndex = 1
        Me.XpComplaint2.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.XpComplaint2.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint2.VertAlignment = System.Drawing.StringAlignment.Center
        '
        'ItemLayoutPanel2
        '
        Me.ItemLayoutPanel2.AutoSize = True
        Me.ItemLayoutPanel2.BackColor = System.Drawing.Color.Transparent
        Me.ItemLayoutPanel2.BackgroundStyle = UIComponents.BackgroundStyle.Normal
        Me.ItemLayoutPanel2.BorderMargin = New System.Drawing.Size(8, 2)
        Me.ItemLayoutPanel2.Controls.Add(Me.lblDoing2)
        Me.ItemLayoutPanel2.Controls.Add(Me.pnlF2)
        Me.ItemLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemLayoutPanel2.ItemSpacing = 2
        Me.ItemLayoutPanel2.Location = New System.Drawing.Point(2, 35)
        Me.ItemLayoutPanel2.Name = "ItemLayoutPanel2"
        Me.ItemLayoutPanel2.PanelGradient = CType(resources.GetObject("ItemLayoutPanel2.PanelGradient"), UIComponents.GradientColor)
        Me.ItemLayoutPanel2.Size = New System.Drawing.Size(539, 34)
        Me.ItemLayoutPanel2.TabIndex = 145
        '
        'lblDoing2
        '
        Me.lblDoing2.BackColor = System.Drawing.Color.Transparent
        Me.lblDoing2.Location = New System.Drawing.Point(8, 0)
        Me.lblDoing2.Name = "lblDoing2"
        Me.lblDoing2.Size = New System.Drawing.Size(72, 32)
        Me.lblDoing2.TabIndex = 167
        Me.lblDoing2.Text = "Doing:"
        Me.lblDoing2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblDoing2.ZControlId = 0
        '
        'pnlF2
        '
        Me.pnlF2.BackColor = System.Drawing.Color.Transparent
        Me.pnlF2.Controls.Add(Me.SwRadioButton113)
        Me.pnlF2.Controls.Add(Me.SwRadioButton114)
        Me.pnlF2.Controls.Add(Me.SwRadioButton115)
        Me.pnlF2.Location = New System.Drawing.Point(144, 0)
        Me.pnlF2.Name = "pnlF2"
        Me.pnlF2.Size = New System.Drawing.Size(232, 24)
        Me.pnlF2.TabIndex = 143
        Me.pnlF2.ZColumnName = ""
        Me.pnlF2.ZPanelType = 1
        '
        'SwRadioButton113
        '
        Me.SwRadioButton113.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton113.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton113.Name = "SwRadioButton113"
        Me.SwRadioButton113.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton113.TabIndex = 47
        Me.SwRadioButton113.Text = "Worse"
        Me.SwRadioButton113.UseVisualStyleBackColor = False
        Me.SwRadioButton113.ZCheckedColor = 3
        Me.SwRadioButton113.ZColumnName = ""
        Me.SwRadioButton113.ZControlId = 0
        Me.SwRadioButton113.ZDatabaseValue = "Worse"
        Me.SwRadioButton113.ZFamily = 0
        Me.SwRadioButton113.ZIsKey = False
        Me.SwRadioButton113.ZSaveValue = ""
        Me.SwRadioButton113.ZTableName = Nothing
        '
        'SwRadioButton114
        '
        Me.SwRadioButton114.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton114.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton114.Name = "SwRadioButton114"
        Me.SwRadioButton114.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton114.TabIndex = 46
        Me.SwRadioButton114.Text = "Same"
        Me.SwRadioButton114.UseVisualStyleBackColor = False
        Me.SwRadioButton114.ZCheckedColor = 2
        Me.SwRadioButton114.ZColumnName = ""
        Me.SwRadioButton114.ZControlId = 0
        Me.SwRadioButton114.ZDatabaseValue = "Same"
        Me.SwRadioButton114.ZFamily = 0
        Me.SwRadioButton114.ZIsKey = False
        Me.SwRadioButton114.ZSaveValue = ""
        Me.SwRadioButton114.ZTableName = Nothing
        '
        'SwRadioButton115
        '
        Me.SwRadioButton115.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton115.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton115.Name = "SwRadioButton115"
        Me.SwRadioButton115.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton115.TabIndex = 45
        Me.SwRadioButton115.Text = "Better"
        Me.SwRadioButton115.UseVisualStyleBackColor = False
        Me.SwRadioButton115.ZCheckedColor = 1
        Me.SwRadioButton115.ZColumnName = ""
        Me.SwRadioButton115.ZControlId = 0
        Me.SwRadioButton115.ZDatabaseValue = "Better"
        Me.SwRadioButton115.ZFamily = 1
        Me.SwRadioButton115.ZIsKey = False
        Me.SwRadioButton115.ZSaveValue = ""
        Me.SwRadioButton115.ZTableName = Nothing
        '
        'XpComplaint1
        '
        Me.XpComplaint1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpComplaint1.AnimationRate = 50
        Me.XpComplaint1.BackColor = System.Drawing.Color.Transparent
        Me.XpComplaint1.CaptionCornerType = UIComponents.CornerType.BottomRight
        Me.XpComplaint1.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint1.CaptionGradient.Start = System.Drawing.Color.White
        Me.XpComplaint1.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint1.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint1.Controls.Add(Me.ItemLayoutPanel1)
        Me.XpComplaint1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XpComplaint1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpComplaint1.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpComplaint1.ImageItems.ImageSet = Nothing
        Me.XpComplaint1.Location = New System.Drawing.Point(4, 4)
        Me.XpComplaint1.Name = "XpComplaint1"
        Me.XpComplaint1.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint1.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint1.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint1.Size = New System.Drawing.Size(543, 60)
        Me.XpComplaint1.Spacing = New System.Drawing.Point(4, 4)
        Me.XpComplaint1.TabIndex = 0
        Me.XpComplaint1.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.XpComplaint1.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint1.VertAlignment = System.Drawing.StringAlignment.Center
        '
        'ItemLayoutPanel1
        '
        Me.ItemLayoutPanel1.AutoSize = True
        Me.ItemLayoutPanel1.BackColor = System.Drawing.Color.Transparent
        Me.ItemLayoutPanel1.BackgroundStyle = UIComponents.BackgroundStyle.Normal
        Me.ItemLayoutPanel1.BorderMargin = New System.Drawing.Size(8, 2)
        Me.ItemLayoutPanel1.Controls.Add(Me.lblDoing1)
        Me.ItemLayoutPanel1.Controls.Add(Me.pnlF1)
        Me.ItemLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemLayoutPanel1.ItemSpacing = 2
        Me.ItemLayoutPanel1.Location = New System.Drawing.Point(2, 35)
        Me.ItemLayoutPanel1.Name = "ItemLayoutPanel1"
        Me.ItemLayoutPanel1.PanelGradient = CType(resources.GetObject("ItemLayoutPanel1.PanelGradient"), UIComponents.GradientColor)
        Me.ItemLayoutPanel1.Size = New System.Drawing.Size(539, 34)
        Me.ItemLayoutPanel1.TabIndex = 144
        '
        'lblDoing1
        '
        Me.lblDoing1.BackColor = System.Drawing.Color.Transparent
        Me.lblDoing1.Location = New System.Drawing.Point(8, 0)
        Me.lblDoing1.Name = "lblDoing1"
        Me.lblDoing1.Size = New System.Drawing.Size(72, 32)
        Me.lblDoing1.TabIndex = 167
        Me.lblDoing1.Text = "Doing:"
        Me.lblDoing1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblDoing1.ZControlId = 0
        '
        'pnlF1
        '
        Me.pnlF1.BackColor = System.Drawing.Color.Transparent
        Me.pnlF1.Controls.Add(Me.SwRadioButton88)
        Me.pnlF1.Controls.Add(Me.SwRadioButton89)
        Me.pnlF1.Controls.Add(Me.SwRadioButton90)
        Me.pnlF1.Location = New System.Drawing.Point(144, 0)
        Me.pnlF1.Name = "pnlF1"
        Me.pnlF1.Size = New System.Drawing.Size(232, 24)
        Me.pnlF1.TabIndex = 143
        Me.pnlF1.ZColumnName = ""
        Me.pnlF1.ZPanelType = 1
        '
        'SwRadioButton88
        '
        Me.SwRadioButton88.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton88.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton88.Name = "SwRadioButton88"
        Me.SwRadioButton88.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton88.TabIndex = 47
        Me.SwRadioButton88.Text = "Worse"
        Me.SwRadioButton88.UseVisualStyleBackColor = False
        Me.SwRadioButton88.ZCheckedColor = 3
        Me.SwRadioButton88.ZColumnName = ""
        Me.SwRadioButton88.ZControlId = 0
        Me.SwRadioButton88.ZDatabaseValue = "Worse"
        Me.SwRadioButton88.ZFamily = 0
        Me.SwRadioButton88.ZIsKey = False
        Me.SwRadioButton88.ZSaveValue = ""
        Me.SwRadioButton88.ZTableName = Nothing
        '
        'SwRadioButton89
        '
        Me.SwRadioButton89.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton89.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton89.Name = "SwRadioButton89"
        Me.SwRadioButton89.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton89.TabIndex = 46
        Me.SwRadioButton89.Text = "Same"
        Me.SwRadioButton89.UseVisualStyleBackColor = False
        Me.SwRadioButton89.ZCheckedColor = 2
        Me.SwRadioButton89.ZColumnName = ""
        Me.SwRadioButton89.ZControlId = 0
        Me.SwRadioButton89.ZDatabaseValue = "Same"
        Me.SwRadioButton89.ZFamily = 0
        Me.SwRadioButton89.ZIsKey = False
        Me.SwRadioButton89.ZSaveValue = ""
        Me.SwRadioButton89.ZTableName = Nothing
        '
        'SwRadioButton90
        '
        Me.SwRadioButton90.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton90.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton90.Name = "SwRadioButton90"
        Me.SwRadioButton90.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton90.TabIndex = 45
        Me.SwRadioButton90.Text = "Better"
        Me.SwRadioButton90.UseVisualStyleBackColor = False
        Me.SwRadioButton90.ZCheckedColor = 1
        Me.SwRadioButton90.ZColumnName = ""
        Me.SwRadioButton90.ZControlId = 0
        Me.SwRadioButton90.ZDatabaseValue = "Better"
        Me.SwRadioButton90.ZFamily = 1
        Me.SwRadioButton90.ZIsKey = False
        Me.SwRadioButton90.ZSaveValue = ""
        Me.SwRadioButton90.ZTableName = Nothing
        '
        'SOAPAssessment
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 17)
        Me.ClientSize = New System.Drawing.Size(752, 552)
        Me.Controls.Add(Me.SwTextBox4)
        Me.Controls.Add(Me.XpPGAssessment)
        Me.Controls.Add(Me.lblFoot)
        Me.Controls.Add(Me.lblKnee)
        Me.Controls.Add(Me.pnlFoot)
        Me.Controls.Add(Me.pnlKnee)
        Me.Controls.Add(Me.lblWrist)
        Me.Controls.Add(Me.lblElbow)
        Me.Controls.Add(Me.lblShoulder)
        Me.Controls.Add(Me.pnlWrist)
        Me.Controls.Add(Me.pnlElbow)
        Me.Controls.Add(Me.pnlShoulder)
        Me.Controls.Add(Me.SwTextBox2)
        Me.Controls.Add(Me.SwPanel1)
        Me.Controls.Add(Me.lblPelvis)
        Me.Controls.Add(Me.lblSacrum)
        Me.Controls.Add(Me.lblLumbar)
        Me.Controls.Add(Me.lblThoracic)
        Me.Controls.Add(Me.pnlPelvis)
        Me.Controls.Add(Me.pnlSacrum)
        Me.Controls.Add(Me.pnlLumbar)
        Me.Controls.Add(Me.pnlThoracic)
        Me.Controls.Add(Me.pnlCervical)
        Me.Controls.Add(Me.lblCervical)
        Me.Controls.Add(Me.SwLabel4)
        Me.Controls.Add(Me.SwLabel3)
        Me.Controls.Add(Me.SwLabel2)
        Me.Controls.Add(Me.SwLabel1)
        Me.Controls.Add(Me.SwCheckBox31)
        Me.Controls.Add(Me.SwTextBox3)
        Me.Name = "SOAPAssessment"
        Me.Text = "Assessment"
        Me.ZScreenId = 72
        Me.ZTableName = "soap"
        Me.Controls.SetChildIndex(Me.SwTextBox3, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBox31, 0)
        Me.Controls.SetChildIndex(Me.SwLabel1, 0)
        Me.Controls.SetChildIndex(Me.SwLabel2, 0)
        Me.Controls.SetChildIndex(Me.SwLabel3, 0)
        Me.Controls.SetChildIndex(Me.SwLabel4, 0)
        Me.Controls.SetChildIndex(Me.lblCervical, 0)
        Me.Controls.SetChildIndex(Me.pnlCervical, 0)
        Me.Controls.SetChildIndex(Me.pnlThoracic, 0)
        Me.Controls.SetChildIndex(Me.pnlLumbar, 0)
        Me.Controls.SetChildIndex(Me.pnlSacrum, 0)
        Me.Controls.SetChildIndex(Me.pnlPelvis, 0)
        Me.Controls.SetChildIndex(Me.lblThoracic, 0)
        Me.Controls.SetChildIndex(Me.lblLumbar, 0)
        Me.Controls.SetChildIndex(Me.lblSacrum, 0)
        Me.Controls.SetChildIndex(Me.lblPelvis, 0)
        Me.Controls.SetChildIndex(Me.SwPanel1, 0)
        Me.Controls.SetChildIndex(Me.SwTextBox2, 0)
        Me.Controls.SetChildIndex(Me.pnlShoulder, 0)
        Me.Controls.SetChildIndex(Me.pnlElbow, 0)
        Me.Controls.SetChildIndex(Me.pnlWrist, 0)
        Me.Controls.SetChildIndex(Me.lblShoulder, 0)
        Me.Controls.SetChildIndex(Me.lblElbow, 0)
        Me.Controls.SetChildIndex(Me.lblWrist, 0)
        Me.Controls.SetChildIndex(Me.pnlKnee, 0)
        Me.Controls.SetChildIndex(Me.pnlFoot, 0)
        Me.Controls.SetChildIndex(Me.lblKnee, 0)
        Me.Controls.SetChildIndex(Me.lblFoot, 0)
        Me.Controls.SetChildIndex(Me.XpPGAssessment, 0)
        Me.Controls.SetChildIndex(Me.SwTextBox4, 0)
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.pnlPelvis.ResumeLayout(False)
        Me.pnlSacrum.ResumeLayout(False)
        Me.pnlLumbar.ResumeLayout(False)
        Me.pnlThoracic.ResumeLayout(False)
        Me.pnlCervical.ResumeLayout(False)
        Me.SwPanel1.ResumeLayout(False)
        Me.pnlWrist.ResumeLayout(False)
        Me.pnlElbow.ResumeLayout(False)
        Me.pnlShoulder.ResumeLayout(False)
        Me.pnlFoot.ResumeLayout(False)
        Me.pnlKnee.ResumeLayout(False)
        CType(Me.XpPGAssessment, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XpPGAssessment.ResumeLayout(False)
        Me.XpComplaint50.ResumeLayout(False)
        CType(Me.ItemLayoutPanel50, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ItemLayoutPanel50.ResumeLayout(False)
        Me.pnlF50.ResumeLayout(False)
        Me.XpComplaint49.ResumeLayout(False)
        CType(Me.ItemLayoutPanel49, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ItemLayoutPanel49.ResumeLayout(False)
        Me.pnlF49.ResumeLayout(False)

    End Sub


#End Region

End Class
