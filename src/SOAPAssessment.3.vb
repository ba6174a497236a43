Partial Public Class SOAPAssessment
   Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
   Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SOAPAssessment))
   '
   'pnlF18
   '
   Me.pnlF18.Location = New System.Drawing.Point(144, 0)
   Me.pnlF18.Name = "pnlF18"
   Me.pnlF18.Size = New System.Drawing.Size(232, 24)
   Me.pnlF18.TabIndex = 143
   Me.pnlF18.ZColumnName = ""
   Me.pnlF18.ZPanelType = 1
   '
   'SwRadioButton52
   '
   Me.SwRadioButton52.BackColor = System.Drawing.Color.Transparent
   Me.SwRadioButton52.Location = New System.Drawing.Point(152, 0)
   Me.SwRadioButton52.Name = "SwRadioButton52"
   Me.SwRadioButton52.Size = New System.Drawing.Size(80, 32)
   Me.SwRadioButton52.TabIndex = 47
   Me.SwRadioButton52.Text = "Worse"
   Me.SwRadioButton52.UseVisualStyleBackColor = false
   Me.SwRadioButton52.ZCheckedColor = 3
   Me.SwRadioButton52.ZColumnName = ""
   Me.SwRadioButton52.ZControlId = 0
   Me.SwRadioButton52.ZDatabaseValue = "Worse"
   Me.SwRadioButton52.ZFamily = 0
   Me.SwRadioButton52.ZIsKey = false
   Me.SwRadioButton52.ZSaveValue = ""
   Me.SwRadioButton52.ZTableName = Nothing
   '
   'SwRadioButton53
   '
   Me.SwRadioButton53.BackColor = System.Drawing.Color.Transparent
   Me.SwRadioButton53.Location = New System.Drawing.Point(72, 0)
   Me.SwRadioButton53.Name = "SwRadioButton53"
   Me.SwRadioButton53.Size = New System.Drawing.Size(80, 32)
   Me.SwRadioButton53.TabIndex = 46
   Me.SwRadioButton53.Text = "Same"
   Me.SwRadioButton53.UseVisualStyleBackColor = false
   Me.SwRadioButton53.ZCheckedColor = 2
   Me.SwRadioButton53.ZColumnName = ""
   Me.SwRadioButton53.ZControlId = 0
   Me.SwRadioButton53.ZDatabaseValue = "Same"
   Me.SwRadioButton53.ZFamily = 0
   Me.SwRadioButton53.ZIsKey = false
   Me.SwRadioButton53.ZSaveValue = ""
   Me.SwRadioButton53.ZTableName = Nothing
   '
   'SwRadioButton54
   '
   Me.SwRadioButton54.BackColor = System.Drawing.Color.Transparent
   Me.SwRadioButton54.Location = New System.Drawing.Point(0, 0)
   Me.SwRadioButton54.Name = "SwRadioButton54"
   Me.SwRadioButton54.Size = New System.Drawing.Size(80, 32)
   Me.SwRadioButton54.TabIndex = 45
   Me.SwRadioButton54.Text = "Better"
   Me.SwRadioButton54.UseVisualStyleBackColor = false
   Me.SwRadioButton54.ZCheckedColor = 1
   Me.SwRadioButton54.ZColumnName = ""
   Me.SwRadioButton54.ZControlId = 0
   Me.SwRadioButton54.ZDatabaseValue = "Better"
   Me.SwRadioButton54.ZFamily = 1
   Me.SwRadioButton54.ZIsKey = false
   Me.SwRadioButton54.ZSaveValue = ""
   Me.SwRadioButton54.ZTableName = Nothing
   '
   'XpComplaint17
   '
   Me.XpComplaint17.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
   Me.XpComplaint17.AnimationRate = 50
   Me.XpComplaint17.BackColor = System.Drawing.Color.Transparent
   Me.XpComplaint17.CaptionCornerType = UIComponents.CornerType.Rounded
   Me.XpComplaint17.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200,Byte),Integer), CType(CType(213,Byte),Integer), CType(CType(247,Byte),Integer))
   Me.XpComplaint17.CaptionGradient.Start = System.Drawing.Color.White
   Me.XpComplaint17.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
   Me.XpComplaint17.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer))
   Me.XpComplaint17.Controls.Add(Me.ItemLayoutPanel17)
   Me.XpComplaint17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
   Me.XpComplaint17.ForeColor = System.Drawing.SystemColors.WindowText
   Me.XpComplaint17.HorzAlignment = System.Drawing.StringAlignment.Near
   Me.XpComplaint17.ImageItems.ImageSet = Nothing
   Me.XpComplaint17.Location = New System.Drawing.Point(4, 1052)
   Me.XpComplaint17.Name = "XpComplaint17"
   Me.XpComplaint17.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214,Byte),Integer), CType(CType(223,Byte),Integer), CType(CType(247,Byte),Integer))
   Me.XpComplaint17.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214,Byte),Integer), CType(CType(223,Byte),Integer), CType(CType(247,Byte),Integer))
   Me.XpComplaint17.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
   Me.XpComplaint17.Size = New System.Drawing.Size(543, 64)
   Me.XpComplaint17.TabIndex = 13
   Me.XpComplaint17.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33,Byte),Integer), CType(CType(93,Byte),Integer), CType(CType(198,Byte),Integer))
   Me.XpComplaint17.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66,Byte),Integer), CType(CType(142,Byte),Integer), CType(CType(255,Byte),Integer))
   Me.XpComplaint17.VertAlignment = System.Drawing.StringAlignment.Center
   '
   'ItemLayoutPanel17
   '
   Me.ItemLayoutPanel17.AutoSize = true
   Me.ItemLayoutPanel17.BackColor = System.Drawing.Color.Transparent
   Me.ItemLayoutPanel17.BackgroundStyle = UIComponents.BackgroundStyle.Color
   Me.ItemLayoutPanel17.BorderMargin = New System.Drawing.Size(8, 2)
   Me.ItemLayoutPanel17.Controls.Add(Me.SwLabel11)
   Me.ItemLayoutPanel17.Controls.Add(Me.pnlF17)
   Me.ItemLayoutPanel17.Dock = System.Windows.Forms.DockStyle.Fill
   Me.ItemLayoutPanel17.ItemSpacing = 2
   Me.ItemLayoutPanel17.Location = New System.Drawing.Point(2, 35)
   Me.ItemLayoutPanel17.Name = "ItemLayoutPanel17"
   Me.ItemLayoutPanel17.PanelGradient = CType(resources.GetObject("ItemLayoutPanel17.PanelGradient"),UIComponents.GradientColor)
   Me.ItemLayoutPanel17.Size = New System.Drawing.Size(539, 34)
   Me.ItemLayoutPanel17.TabIndex = 145
   '
   'SwLabel11
   '
   Me.SwLabel11.BackColor = System.Drawing.Color.Transparent
   Me.SwLabel11.Location = New System.Drawing.Point(8, 0)
   Me.SwLabel11.Name = "SwLabel11"
   Me.SwLabel11.Size = New System.Drawing.Size(72, 32)
   Me.SwLabel11.TabIndex = 167
   Me.SwLabel11.Text = "Doing:"
   Me.SwLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
   Me.SwLabel11.ZControlId = 0
   '
   'pnlF17
   '
   Me.pnlF17.BackColor = System.Drawing.Color.Transparent
   Me.pnlF17.Controls.Add(Me.SwRadioButton49)
   Me.pnlF17.Controls.Add(Me.SwRadioButton50)
   Me.pnlF17.Controls.Add(Me.SwRadioButton51)
   Me.pnlF17.Location = New System.Drawing.Point(144, 0)
   Me.pnlF17.Name = "pnlF17"
   Me.pnlF17.Size = New System.Drawing.Size(232, 24)
   Me.pnlF17.TabIndex = 143
   Me.pnlF17.ZColumnName = ""
   Me.pnlF17.ZPanelType = 1
   '
   'SwRadioButton49
   '
   Me.SwRadioButton49.BackColor = System.Drawing.Color.Transparent
   Me.SwRadioButton49.Location = New System.Drawing.Point(152, 0)
   Me.SwRadioButton49.Name = "SwRadioButton49"
   Me.SwRadioButton49.Size = New System.Drawing.Size(80, 32)
   Me.SwRadioButton49.TabIndex = 47
   Me.SwRadioButton49.Text = "Worse"
   Me.SwRadioButton49.UseVisualStyleBackColor = false
   Me.SwRadioButton49.ZCheckedColor = 3
   Me.SwRadioButton49.ZColumnName = ""
   Me.SwRadioButton49.ZControlId = 0
   Me.SwRadioButton49.ZDatabaseValue = "Worse"
   Me.SwRadioButton49.ZFamily = 0
   Me.SwRadioButton49.ZIsKey = false
   Me.SwRadioButton49.ZSaveValue = ""
   Me.SwRadioButton49.ZTableName = Nothing
   '
   'SwRadioButton50
   '
   Me.SwRadioButton50.BackColor = System.Drawing.Color.Transparent
   Me.SwRadioButton50.Location = New System.Drawing.Point(72, 0)
   Me.SwRadioButton50.Name = "SwRadioButton50"
   Me.SwRadioButton50.Size = New System.Drawing.Size(80, 32)
   Me.SwRadioButton50.TabIndex = 46
   Me.SwRadioButton50.Text = "Same"
   Me.SwRadioButton50.UseVisualStyleBackColor = false
   Me.SwRadioButton50.ZCheckedColor = 2
   Me.SwRadioButton50.ZColumnName = ""
   Me.SwRadioButton50.ZControlId = 0
   Me.SwRadioButton50.ZDatabaseValue = "Same"
   Me.SwRadioButton50.ZFamily = 0
   Me.SwRadioButton50.ZIsKey = false
   Me.SwRadioButton50.ZSaveValue = ""
   Me.SwRadioButton50.ZTableName = Nothing
   '
   'SwRadioButton51
   '
   Me.SwRadioButton51.BackColor = System.Drawing.Color.Transparent
   Me.SwRadioButton51.Location = New System.Drawing.Point(0, 0)
   Me.SwRadioButton51.Name = "SwRadioButton51"
   Me.SwRadioButton51.Size = New System.Drawing.Size(80, 32)
   Me.SwRadioButton51.TabIndex = 45
   Me.SwRadioButton51.Text = "Better"
   Me.SwRadioButton51.UseVisualStyleBackColor = false
   Me.SwRadioButton51.ZCheckedColor = 1
   Me.SwRadioButton51.ZColumnName = ""
   Me.SwRadioButton51.ZControlId = 0
   Me.SwRadioButton51.ZDatabaseValue = "Better"
   Me.SwRadioButton51.ZFamily = 1
   Me.SwRadioButton51.ZIsKey = false
   Me.SwRadioButton51.ZSaveValue = ""
   Me.SwRadioButton51.ZTableName = Nothing
   '
   'XpComplaint16
   '
   Me.XpComplaint16.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
   Me.XpComplaint16.AnimationRate = 50
   Me.XpComplaint16.BackColor = System.Drawing.Color.Transparent
   Me.XpComplaint16.CaptionCornerType = UIComponents.CornerType.Rounded
   Me.XpComplaint16.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200,Byte),Integer), CType(CType(213,Byte),Integer), CType(CType(247,Byte),Integer))
   Me.XpComplaint16.CaptionGradient.Start = System.Drawing.Color.White
   Me.XpComplaint16.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
   Me.XpComplaint16.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer))
   Me.XpComplaint16.Controls.Add(Me.ItemLayoutPanel16)
   Me.XpComplaint16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
   Me.XpComplaint16.ForeColor = System.Drawing.SystemColors.WindowText
   Me.XpComplaint16.HorzAlignment = System.Drawing.StringAlignment.Near
   Me.XpComplaint16.ImageItems.ImageSet = Nothing
   Me.XpComplaint16.Location = New System.Drawing.Point(4, 986)
   Me.XpComplaint16.Name = "XpComplaint16"
   Me.XpComplaint16.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214,Byte),Integer), CType(CType(223,Byte),Integer), CType(CType(247,Byte),Integer))
   Me.XpComplaint16.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214,Byte),Integer), CType(CType(223,Byte),Integer), CType(CType(247,Byte),Integer))
   Me.XpComplaint16.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
   Me.XpComplaint16.Size = New System.Drawing.Size(543, 64)
   Me.XpComplaint16.TabIndex = 14
   Me.XpComplaint16.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33,Byte),Integer), CType(CType(93,Byte),Integer), CType(CType(198,Byte),Integer))
   Me.XpComplaint16.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66,Byte),Integer), CType(CType(142,Byte),Integer), CType(CType(255,Byte),Integer))
   Me.XpComplaint16.VertAlignment = System.Drawing.StringAlignment.Center
   '
   'ItemLayoutPanel16
   '
   Me.ItemLayoutPanel16.AutoSize = true
   Me.ItemLayoutPanel16.BackColor = System.Drawing.Color.Transparent
   Me.ItemLayoutPanel16.BackgroundStyle = UIComponents.BackgroundStyle.Color
   Me.ItemLayoutPanel16.BorderMargin = New System.Drawing.Size(8, 2)
   Me.ItemLayoutPanel16.Controls.Add(Me.SwLabel10)
   Me.ItemLayoutPanel16.Controls.Add(Me.pnlF16)
   Me.ItemLayoutPanel16.Dock = System.Windows.Forms.DockStyle.Fill
   Me.ItemLayoutPanel16.ItemSpacing = 2
   Me.ItemLayoutPanel16.Location = New System.Drawing.Point(2, 35)
   Me.ItemLayoutPanel16.Name = "ItemLayoutPanel16"
   Me.ItemLayoutPanel16.PanelGradient = CType(resources.GetObject("ItemLayoutPanel16.PanelGradient"),UIComponents.GradientColor)
   Me.ItemLayoutPanel16.Size = New System.Drawing.Size(539, 34)
   Me.ItemLayoutPanel16.TabIndex = 145
   '
   'SwLabel10
   '
   Me.SwLabel10.BackColor = System.Drawing.Color.Transparent
   Me.SwLabel10.Location = New System.Drawing.Point(8, 0)
   Me.SwLabel10.Name = "SwLabel10"
   Me.SwLabel10.Size = New System.Drawing.Size(72, 32)
   Me.SwLabel10.TabIndex = 167
   Me.SwLabel10.Text = "Doing:"
   Me.SwLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
   Me.SwLabel10.ZControlId = 0
   '
   'pnlF16
   '
   Me.pnlF16.BackColor = System.Drawing.Color.Transparent
   Me.pnlF16.Controls.Add(Me.SwRadioButton46)
   Me.pnlF16.Controls.Add(Me.SwRadioButton47)
   Me.pnlF16.Controls.Add(Me.SwRadioButton48)
   Me.pnlF16.Location = New System.Drawing.Point(144, 0)
   Me.pnlF16.Name = "pnlF16"
   Me.pnlF16.Size = New System.Drawing.Size(232, 24)
   Me.pnlF16.TabIndex = 143
   Me.pnlF16.ZColumnName = ""
   Me.pnlF16.ZPanelType = 1
   '
   'SwRadioButton46
   '
   Me.SwRadioButton46.BackColor = System.Drawing.Color.Transparent
   Me.SwRadioButton46.Location = New System.Drawing.Point(152, 0)
   Me.SwRadioButton46.Name = "SwRadioButton46"
   Me.SwRadioButton46.Size = New System.Drawing.Size(80, 32)
   Me.SwRadioButton46.TabIndex = 47
   Me.SwRadioButton46.Text = "Worse"
   Me.SwRadioButton46.UseVisualStyleBackColor = false
   Me.SwRadioButton46.ZCheckedColor = 3
   Me.SwRadioButton46.ZColumnName = ""
   Me.SwRadioButton46.ZControlId = 0
   Me.SwRadioButton46.ZDatabaseValue = "Worse"
   Me.SwRadioButton46.ZFamily = 0
   Me.SwRadioButton46.ZIsKey = false
   Me.SwRadioButton46.ZSaveValue = ""
   Me.SwRadioButton46.ZTableName = Nothing
   '
   'SwRadioButton47
   '
   Me.SwRadioButton47.BackColor = System.Drawing.Color.Transparent
   Me.SwRadioButton47.Location = New System.Drawing.Point(72, 0)
   Me.SwRadioButton47.Name = "SwRadioButton47"
   Me.SwRadioButton47.Size = New System.Drawing.Size(80, 32)
   Me.SwRadioButton47.TabIndex = 46
   Me.SwRadioButton47.Text = "Same"
   Me.SwRadioButton47.UseVisualStyleBackColor = false
   Me.SwRadioButton47.ZCheckedColor = 2
   Me.SwRadioButton47.ZColumnName = ""
   Me.SwRadioButton47.ZControlId = 0
   Me.SwRadioButton47.ZDatabaseValue = "Same"
   Me.SwRadioButton47.ZFamily = 0
   Me.SwRadioButton47.ZIsKey = false
   Me.SwRadioButton47.ZSaveValue = ""
   Me.SwRadioButton47.ZTableName = Nothing
   '
   'SwRadioButton48
   '
   Me.SwRadioButton48.BackColor = System.Drawing.Color.Transparent
   Me.SwRadioButton48.Location = New System.Drawing.Point(0, 0)
   Me.SwRadioButton48.Name = "SwRadioButton48"
   Me.SwRadioButton48.Size = New System.Drawing.Size(80, 32)
   Me.SwRadioButton48.TabIndex = 45
   Me.SwRadioButton48.Text = "Better"
   Me.SwRadioButton48.UseVisualStyleBackColor = false
   Me.SwRadioButton48.ZCheckedColor = 1
   Me.SwRadioButton48.ZColumnName = ""
   Me.SwRadioButton48.ZControlId = 0
   Me.SwRadioButton48.ZDatabaseValue = "Better"
   Me.SwRadioButton48.ZFamily = 1
   Me.SwRadioButton48.ZIsKey = false
   Me.SwRadioButton48.ZSaveValue = ""
   Me.SwRadioButton48.ZTableName = Nothing
   '
   'XpComplaint15
   '
   Me.XpComplaint15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
   Me.XpComplaint15.AnimationRate = 50
   Me.XpComplaint15.BackColor = System.Drawing.Color.Transparent
   Me.XpComplaint15.CaptionCornerType = UIComponents.CornerType.Rounded
   Me.XpComplaint15.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200,Byte),Integer), CType(CType(213,Byte),Integer), CType(CType(247,Byte),Integer))
   Me.XpComplaint15.CaptionGradient.Start = System.Drawing.Color.White
   Me.XpComplaint15.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
   Me.XpComplaint15.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer))
   Me.XpComplaint15.Controls.Add(Me.ItemLayoutPanel15)
   Me.XpComplaint15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
   Me.XpComplaint15.ForeColor = System.Drawing.SystemColors.WindowText
   Me.XpComplaint15.HorzAlignment = System.Drawing.StringAlignment.Near
   Me.XpComplaint15.ImageItems.ImageSet = Nothing
   Me.XpComplaint15.Location = New System.Drawing.Point(4, 920)
   Me.XpComplaint15.Name = "XpComplaint15"
   Me.XpComplaint15.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214,Byte),Integer), CType(CType(223,Byte),Integer), CType(CType(247,Byte),Integer))
   Me.XpComplaint15.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214,Byte),Integer), CType(CType(223,Byte),Integer), CType(CType(247,Byte),Integer))
   Me.XpComplaint15.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
   Me.XpComplaint15.Size = New System.Drawing.Size(543, 64)
   Me.XpComplaint15.TabIndex = 15
   Me.XpComplaint15.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33,Byte),Integer), CType(CType(93,Byte),Integer), CType(CType(198,Byte),Integer))
   Me.XpComplaint15.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66,Byte),Integer), CType(CType(142,Byte),Integer), CType(CType(255,Byte),Integer))
   Me.XpComplaint15.VertAlignment = System.Drawing.StringAlignment.Center
   '
   'ItemLayoutPanel15
   '
   Me.ItemLayoutPanel15.AutoSize = true
   Me.ItemLayoutPanel15.BackColor = System.Drawing.Color.Transparent
   Me.ItemLayoutPanel15.BackgroundStyle = UIComponents.BackgroundStyle.Color
   Me.ItemLayoutPanel15.BorderMargin = New System.Drawing.Size(8, 2)
   Me.ItemLayoutPanel15.Controls.Add(Me.SwLabel9)
   Me.ItemLayoutPanel15.Controls.Add(Me.pnlF15)
   Me.ItemLayoutPanel15.Dock = System.Windows.Forms.DockStyle.Fill
   Me.ItemLayoutPanel15.ItemSpacing = 2
   Me.ItemLayoutPanel15.Location = New System.Drawing.Point(2, 35)
   Me.ItemLayoutPanel15.Name = "ItemLayoutPanel15"
   Me.ItemLayoutPanel15.PanelGradient = CType(resources.GetObject("ItemLayoutPanel15.PanelGradient"),UIComponents.GradientColor)
   Me.ItemLayoutPanel15.Size = New System.Drawing.Size(539, 34)
   Me.ItemLayoutPanel15.TabIndex = 145
   '
   'SwLabel9
   '
   Me.SwLabel9.BackColor = System.Drawing.Color.Transparent
   Me.SwLabel9.Location = New System.Drawing.Point(8, 0)
   Me.SwLabel9.Name = "SwLabel9"
   Me.SwLabel9.Size = New System.Drawing.Size(72, 32)
   Me.SwLabel9.TabIndex = 167
   Me.SwLabel9.Text = "Doing:"
   Me.SwLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
   Me.SwLabel9.ZControlId = 0
   '
   'pnlF15
   '
   Me.pnlF15.BackColor = System.Drawing.Color.Transparent
   Me.pnlF15.Controls.Add(Me.SwRadioButton28)
   Me.pnlF15.Controls.Add(Me.SwRadioButton44)
   Me.pnlF15.Controls.Add(Me.SwRadioButton45)
   Me.pnlF15.Location = New System.Drawing.Point(144, 0)
   Me.pnlF15.Name = "pnlF15"
   Me.pnlF15.Size = New System.Drawing.Size(232, 24)
   Me.pnlF15.TabIndex = 143
   Me.pnlF15.ZColumnName = ""
   Me.pnlF15.ZPanelType = 1
   '
   'SwRadioButton28
   '
   Me.SwRadioButton28.BackColor = System.Drawing.Color.Transparent
   Me.SwRadioButton28.Location = New System.Drawing.Point(152, 0)
   Me.SwRadioButton28.Name = "SwRadioButton28"
   Me.SwRadioButton28.Size = New System.Drawing.Size(80, 32)
   Me.SwRadioButton28.TabIndex = 47
   Me.SwRadioButton28.Text = "Worse"
   Me.SwRadioButton28.UseVisualStyleBackColor = false
   Me.SwRadioButton28.ZCheckedColor = 3
   Me.SwRadioButton28.ZColumnName = ""
   Me.SwRadioButton28.ZControlId = 0
   Me.SwRadioButton28.ZDatabaseValue = "Worse"
   Me.SwRadioButton28.ZFamily = 0
   Me.SwRadioButton28.ZIsKey = false
   Me.SwRadioButton28.ZSaveValue = ""
   Me.SwRadioButton28.ZTableName = Nothing
   '
   'SwRadioButton44
   '
   Me.SwRadioButton44.BackColor = System.Drawing.Color.Transparent
   Me.SwRadioButton44.Location = New System.Drawing.Point(72, 0)
   Me.SwRadioButton44.Name = "SwRadioButton44"
   Me.SwRadioButton44.Size = New System.Drawing.Size(80, 32)
   Me.SwRadioButton44.TabIndex = 46
   Me.SwRadioButton44.Text = "Same"
   Me.SwRadioButton44.UseVisualStyleBackColor = false
   Me.SwRadioButton44.ZCheckedColor = 2
   Me.SwRadioButton44.ZColumnName = ""
   Me.SwRadioButton44.ZControlId = 0
   Me.SwRadioButton44.ZDatabaseValue = "Same"
   Me.SwRadioButton44.ZFamily = 0
   Me.SwRadioButton44.ZIsKey = false
   Me.SwRadioButton44.ZSaveValue = ""
   Me.SwRadioButton44.ZTableName = Nothing
   '
   'SwRadioButton45
   '
   Me.SwRadioButton45.BackColor = System.Drawing.Color.Transparent
   Me.SwRadioButton45.Location = New System.Drawing.Point(0, 0)
   Me.SwRadioButton45.Name = "SwRadioButton45"
   Me.SwRadioButton45.Size = New System.Drawing.Size(80, 32)
   Me.SwRadioButton45.TabIndex = 45
   Me.SwRadioButton45.Text = "Better"
   Me.SwRadioButton45.UseVisualStyleBackColor = false
   Me.SwRadioButton45.ZCheckedColor = 1
   Me.SwRadioButton45.ZColumnName = ""
   Me.SwRadioButton45.ZControlId = 0
   Me.SwRadioButton45.ZDatabaseValue = "Better"
   Me.SwRadioButton45.ZFamily = 1
   Me.SwRadioButton45.ZIsKey = false
   Me.SwRadioButton45.ZSaveValue = ""
   Me.SwRadioButton45.ZTableName = Nothing
   '
   'XpComplaint14
   '
   Me.XpComplaint14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
   Me.XpComplaint14.AnimationRate = 50
   Me.XpComplaint14.BackColor = System.Drawing.Color.Transparent
   Me.XpComplaint14.CaptionCornerType = UIComponents.CornerType.Rounded
   Me.XpComplaint14.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200,Byte),Integer), CType(CType(213,Byte),Integer), CType(CType(247,Byte),Integer))
   Me.XpComplaint14.CaptionGradient.Start = System.Drawing.Color.White
   Me.XpComplaint14.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
   Me.XpComplaint14.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer))
   Me.XpComplaint14.Controls.Add(Me.ItemLayoutPanel14)
   Me.XpComplaint14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
   Me.XpComplaint14.ForeColor = System.Drawing.SystemColors.WindowText
   Me.XpComplaint14.HorzAlignment = System.Drawing.StringAlignment.Near
   Me.XpComplaint14.ImageItems.ImageSet = Nothing
   Me.XpComplaint14.Location = New System.Drawing.Point(4, 854)
   Me.XpComplaint14.Name = "XpComplaint14"
   Me.XpComplaint14.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214,Byte),Integer), CType(CType(223,Byte),Integer), CType(CType(247,Byte),Integer))
   Me.XpComplaint14.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214,Byte),Integer), CType(CType(223,Byte),Integer), CType(CType(247,Byte),Integer))
   Me.XpComplaint14.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
   Me.XpComplaint14.Size = New System.Drawing.Size(543, 64)
   Me.XpComplaint14.TabIndex = 16
   Me.XpComplaint14.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33,Byte),Integer), CType(CType(93,Byte),Integer), CType(CType(198,Byte),Integer))
   Me.XpComplaint14.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66,Byte),Integer), CType(CType(142,Byte),Integer), CType(CType(255,Byte),Integer))
   Me.XpComplaint14.VertAlignment = System.Drawing.StringAlignment.Center
   '
   'ItemLayoutPanel14
   '
   Me.ItemLayoutPanel14.AutoSize = true
   Me.ItemLayoutPanel14.BackColor = System.Drawing.Color.Transparent
   Me.ItemLayoutPanel14.BackgroundStyle = UIComponents.BackgroundStyle.Color
   Me.ItemLayoutPanel14.BorderMargin = New System.Drawing.Size(8, 2)
   Me.ItemLayoutPanel14.Controls.Add(Me.SwLabel8)
   Me.ItemLayoutPanel14.Controls.Add(Me.pnlF14)
   Me.ItemLayoutPanel14.Dock = System.Windows.Forms.DockStyle.Fill
   Me.ItemLayoutPanel14.ItemSpacing = 2
   Me.ItemLayoutPanel14.Location = New System.Drawing.Point(2, 35)
   Me.ItemLayoutPanel14.Name = "ItemLayoutPanel14"
   Me.ItemLayoutPanel14.PanelGradient = CType(resources.GetObject("ItemLayoutPanel14.PanelGradient"),UIComponents.GradientColor)
   Me.ItemLayoutPanel14.Size = New System.Drawing.Size(539, 34)
   Me.ItemLayoutPanel14.TabIndex = 145
   '
   'SwLabel8
   '
   Me.SwLabel8.BackColor = System.Drawing.Color.Transparent
   Me.SwLabel8.Location = New System.Drawing.Point(8, 0)
   Me.SwLabel8.Name = "SwLabel8"
   Me.SwLabel8.Size = New System.Drawing.Size(72, 32)
   Me.SwLabel8.TabIndex = 167
   Me.SwLabel8.Text = "Doing:"
   Me.SwLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
   Me.SwLabel8.ZControlId = 0
   '
   'pnlF14
   '
   Me.pnlF14.BackColor = System.Drawing.Color.Transparent
   Me.pnlF14.Controls.Add(Me.SwRadioButton25)
   Me.pnlF14.Controls.Add(Me.SwRadioButton26)
   Me.pnlF14.Controls.Add(Me.SwRadioButton27)
   Me.pnlF14.Location = New System.Drawing.Point(144, 0)
   Me.pnlF14.Name = "pnlF14"
   Me.pnlF14.Size = New System.Drawing.Size(232, 24)
   Me.pnlF14.TabIndex = 143
   Me.pnlF14.ZColumnName = ""
   Me.pnlF14.ZPanelType = 1
   '
   'SwRadioButton25
   '
   Me.SwRadioButton25.BackColor = System.Drawing.Color.Transparent
   Me.SwRadioButton25.Location = New System.Drawing.Point(152, 0)
   Me.SwRadioButton25.Name = "SwRadioButton25"
   Me.SwRadioButton25.Size = New System.Drawing.Size(80, 32)
   Me.SwRadioButton25.TabIndex = 47
   Me.SwRadioButton25.Text = "Worse"
   Me.SwRadioButton25.UseVisualStyleBackColor = false
   Me.SwRadioButton25.ZCheckedColor = 3
   Me.SwRadioButton25.ZColumnName = ""
   Me.SwRadioButton25.ZControlId = 0
   Me.SwRadioButton25.ZDatabaseValue = "Worse"
   Me.SwRadioButton25.ZFamily = 0
   Me.SwRadioButton25.ZIsKey = false
   Me.SwRadioButton25.ZSaveValue = ""
   Me.SwRadioButton25.ZTableName = Nothing
   '
   'SwRadioButton26
   '
   Me.SwRadioButton26.BackColor = System.Drawing.Color.Transparent
   Me.SwRadioButton26.Location = New System.Drawing.Point(72, 0)
   Me.SwRadioButton26.Name = "SwRadioButton26"
   Me.SwRadioButton26.Size = New System.Drawing.Size(80, 32)
   Me.SwRadioButton26.TabIndex = 46
   Me.SwRadioButton26.Text = "Same"
   Me.SwRadioButton26.UseVisualStyleBackColor = false
   Me.SwRadioButton26.ZCheckedColor = 2
   Me.SwRadioButton26.ZColumnName = ""
   Me.SwRadioButton26.ZControlId = 0
   Me.SwRadioButton26.ZDatabaseValue = "Same"
   Me.SwRadioButton26.ZFamily = 0
   Me.SwRadioButton26.ZIsKey = false
   Me.SwRadioButton26.ZSaveValue = ""
   Me.SwRadioButton26.ZTableName = Nothing
   '
   'SwRadioButton27
   '
   Me.SwRadioButton27.BackColor = System.Drawing.Color.Transparent
   Me.SwRadioButton27.Location = New System.Drawing.Point(0, 0)
   Me.SwRadioButton27.Name = "SwRadioButton27"
   Me.SwRadioButton27.Size = New System.Drawing.Size(80, 32)
   Me.SwRadioButton27.TabIndex = 45
   Me.SwRadioButton27.Text = "Better"
   Me.SwRadioButton27.UseVisualStyleBackColor = false
   Me.SwRadioButton27.ZCheckedColor = 1
   Me.SwRadioButton27.ZColumnName = ""
   Me.SwRadioButton27.ZControlId = 0
   Me.SwRadioButton27.ZDatabaseValue = "Better"
   Me.SwRadioButton27.ZFamily = 1
   Me.SwRadioButton27.ZIsKey = false
   Me.SwRadioButton27.ZSaveValue = ""
   Me.SwRadioButton27.ZTableName = Nothing
   '
   'XpComplaint13
   '
   Me.XpComplaint13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
   Me.XpComplaint13.AnimationRate = 50
   Me.XpComplaint13.BackColor = System.Drawing.Color.Transparent
   Me.XpComplaint13.CaptionCornerType = UIComponents.CornerType.Rounded
   Me.XpComplaint13.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200,Byte),Integer), CType(CType(213,Byte),Integer), CType(CType(247,Byte),Integer))
   Me.XpComplaint13.CaptionGradient.Start = System.Drawing.Color.White
   Me.XpComplaint13.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
   Me.XpComplaint13.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer))
   Me.XpComplaint13.Controls.Add(Me.ItemLayoutPanel13)
   Me.XpComplaint13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
   Me.XpComplaint13.ForeColor = System.Drawing.SystemColors.WindowText
   Me.XpComplaint13.HorzAlignment = System.Drawing.StringAlignment.Near
   Me.XpComplaint13.ImageItems.ImageSet = Nothing
   Me.XpComplaint13.Location = New System.Drawing.Point(4, 788)
   Me.XpComplaint13.Name = "XpComplaint13"
   Me.XpComplaint13.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214,Byte),Integer), CType(CType(223,Byte),Integer), CType(CType(247,Byte),Integer))
   Me.XpComplaint13.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214,Byte),Integer), CType(CType(223,Byte),Integer), CType(CType(247,Byte),Integer))
   Me.XpComplaint13.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
   Me.XpComplaint13.Size = New System.Drawing.Size(543, 64)
   Me.XpComplaint13.TabIndex = 17
   Me.XpComplaint13.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33,Byte),Integer), CType(CType(93,Byte),Integer), CType(CType(198,Byte),Integer))
   Me.XpComplaint13.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66,Byte),Integer), CType(CType(142,Byte),Integer), CType(CType(255,Byte),Integer))
   Me.XpComplaint13.VertAlignment = System.Drawing.StringAlignment.Center
   '
   'ItemLayoutPanel13
   '
   Me.ItemLayoutPanel13.AutoSize = true
   Me.ItemLayoutPanel13.BackColor = System.Drawing.Color.Transparent
   Me.ItemLayoutPanel13.BackgroundStyle = UIComponents.BackgroundStyle.Color
   Me.ItemLayoutPanel13.BorderMargin = New System.Drawing.Size(8, 2)
   Me.ItemLayoutPanel13.Controls.Add(Me.SwLabel7)
   Me.ItemLayoutPanel13.Controls.Add(Me.pnlF13)
   Me.ItemLayoutPanel13.Dock = System.Windows.Forms.DockStyle.Fill
   Me.ItemLayoutPanel13.ItemSpacing = 2
   Me.ItemLayoutPanel13.Location = New System.Drawing.Point(2, 35)
   Me.ItemLayoutPanel13.Name = "ItemLayoutPanel13"
   Me.ItemLayoutPanel13.PanelGradient = CType(resources.GetObject("ItemLayoutPanel13.PanelGradient"),UIComponents.GradientColor)
   Me.ItemLayoutPanel13.Size = New System.Drawing.Size(539, 34)
   Me.ItemLayoutPanel13.TabIndex = 145
   '
   'SwLabel7
   '
   Me.SwLabel7.BackColor = System.Drawing.Color.Transparent
   Me.SwLabel7.Location = New System.Drawing.Point(8, 0)
   Me.SwLabel7.Name = "SwLabel7"
   Me.SwLabel7.Size = New System.Drawing.Size(72, 32)
   Me.SwLabel7.TabIndex = 167
   Me.SwLabel7.Text = "Doing:"
   Me.SwLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
   Me.SwLabel7.ZControlId = 0
   '
   'pnlF13
   '
   Me.pnlF13.BackColor = System.Drawing.Color.Transparent
   Me.pnlF13.Controls.Add(Me.SwRadioButton22)
   Me.pnlF13.Controls.Add(Me.SwRadioButton23)
   Me.pnlF13.Controls.Add(Me.SwRadioButton24)
   Me.pnlF13.Location = New System.Drawing.Point(144, 0)
   Me.pnlF13.Name = "pnlF13"
   Me.pnlF13.Size = New System.Drawing.Size(232, 24)
   Me.pnlF13.TabIndex = 143
   Me.pnlF13.ZColumnName = ""
   Me.pnlF13.ZPanelType = 1
   '
   'SwRadioButton22
   '
   Me.SwRadioButton22.BackColor = System.Drawing.Color.Transparent
   Me.SwRadioButton22.Location = New System.Drawing.Point(152, 0)
   Me.SwRadioButton22.Name = "SwRadioButton22"
   Me.SwRadioButton22.Size = New System.Drawing.Size(80, 32)
   Me.SwRadioButton22.TabIndex = 47
   Me.SwRadioButton22.Text = "Worse"
   Me.SwRadioButton22.UseVisualStyleBackColor = false
   Me.SwRadioButton22.ZCheckedColor = 3
   Me.SwRadioButton22.ZColumnName = ""
   Me.SwRadioButton22.ZControlId = 0
   Me.SwRadioButton22.ZDatabaseValue = "Worse"
   Me.SwRadioButton22.ZFamily = 0
   Me.SwRadioButton22.ZIsKey = false
   Me.SwRadioButton22.ZSaveValue = ""
   Me.SwRadioButton22.ZTableName = Nothing
   '
   'SwRadioButton23
   '
   Me.SwRadioButton23.BackColor = System.Drawing.Color.Transparent
   Me.SwRadioButton23.Location = New System.Drawing.Point(72, 0)
   Me.SwRadioButton23.Name = "SwRadioButton23"
   Me.SwRadioButton23.Size = New System.Drawing.Size(80, 32)
   Me.SwRadioButton23.TabIndex = 46
   Me.SwRadioButton23.Text = "Same"
   Me.SwRadioButton23.UseVisualStyleBackColor = false
   Me.SwRadioButton23.ZCheckedColor = 2
   Me.SwRadioButton23.ZColumnName = ""
   Me.SwRadioButton23.ZControlId = 0
   Me.SwRadioButton23.ZDatabaseValue = "Same"
   Me.SwRadioButton23.ZFamily = 0
   Me.SwRadioButton23.ZIsKey = false
   Me.SwRadioButton23.ZSaveValue = ""
   Me.SwRadioButton23.ZTableName = Nothing
   '
   'SwRadioButton24
   '
   Me.SwRadioButton24.BackColor = System.Drawing.Color.Transparent
   Me.SwRadioButton24.Location = New System.Drawing.Point(0, 0)
   Me.SwRadioButton24.Name = "SwRadioButton24"
   Me.SwRadioButton24.Size = New System.Drawing.Size(80, 32)
   Me.SwRadioButton24.TabIndex = 45
   Me.SwRadioButton24.Text = "Better"
   Me.SwRadioButton24.UseVisualStyleBackColor = false
   Me.SwRadioButton24.ZCheckedColor = 1
   Me.SwRadioButton24.ZColumnName = ""
   Me.SwRadioButton24.ZControlId = 0
   Me.SwRadioButton24.ZDatabaseValue = "Better"
   Me.SwRadioButton24.ZFamily = 1
   Me.SwRadioButton24.ZIsKey = false
   Me.SwRadioButton24.ZSaveValue = ""
   Me.SwRadioButton24.ZTableName = Nothing
   '
   'XpComplaint12
   '
   Me.XpComplaint12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
   Me.XpComplaint12.AnimationRate = 50
   Me.XpComplaint12.BackColor = System.Drawing.Color.Transparent
   Me.XpComplaint12.CaptionCornerType = UIComponents.CornerType.Rounded
   Me.XpComplaint12.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200,Byte),Integer), CType(CType(213,Byte),Integer), CType(CType(247,Byte),Integer))
   Me.XpComplaint12.CaptionGradient.Start = System.Drawing.Color.White
   Me.XpComplaint12.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
   Me.XpComplaint12.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer))
   Me.XpComplaint12.Controls.Add(Me.ItemLayoutPanel12)
   Me.XpComplaint12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
   Me.XpComplaint12.ForeColor = System.Drawing.SystemColors.WindowText
   Me.XpComplaint12.HorzAlignment = System.Drawing.StringAlignment.Near
   Me.XpComplaint12.ImageItems.ImageSet = Nothing
   Me.XpComplaint12.Location = New System.Drawing.Point(4, 722)
   Me.XpComplaint12.Name = "XpComplaint12"
   Me.XpComplaint12.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214,Byte),Integer), CType(CType(223,Byte),Integer), CType(CType(247,Byte),Integer))
   Me.XpComplaint12.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214,Byte),Integer), CType(CType(223,Byte),Integer), CType(CType(247,Byte),Integer))
   Me.XpComplaint12.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
   Me.XpComplaint12.Size = New System.Drawing.Size(543, 64)
   Me.XpComplaint12.TabIndex = 18
   Me.XpComplaint12.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33,Byte),Integer), CType(CType(93,Byte),Integer), CType(CType(198,Byte),Integer))
   Me.XpComplaint12.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66,Byte),Integer), CType(CType(142,Byte),Integer), CType(CType(255,Byte),Integer))
   Me.XpComplaint12.VertAlignment = System.Drawing.StringAlignment.Center
   '
   'ItemLayoutPanel12
   '
   Me.ItemLayoutPanel12.AutoSize = true
   Me.ItemLayoutPanel12.BackColor = System.Drawing.Color.Transparent
   Me.ItemLayoutPanel12.BackgroundStyle = UIComponents.BackgroundStyle.Color
   Me.ItemLayoutPanel12.BorderMargin = New System.Drawing.Size(8, 2)
   Me.ItemLayoutPanel12.Controls.Add(Me.SwLabel6)
   Me.ItemLayoutPanel12.Controls.Add(Me.pnlF12)
   Me.ItemLayoutPanel12.Dock = System.Windows.Forms.DockStyle.Fill
   Me.ItemLayoutPanel12.ItemSpacing = 2
   Me.ItemLayoutPanel12.Location = New System.Drawing.Point(2, 35)
   Me.ItemLayoutPanel12.Name = "ItemLayoutPanel12"
   Me.ItemLayoutPanel12.PanelGradient = CType(resources.GetObject("ItemLayoutPanel12.PanelGradient"),UIComponents.GradientColor)
   Me.ItemLayoutPanel12.Size = New System.Drawing.Size(539, 34)
   Me.ItemLayoutPanel12.TabIndex = 145
   '
   'SwLabel6
   '
   Me.SwLabel6.BackColor = System.Drawing.Color.Transparent
   Me.SwLabel6.Location = New System.Drawing.Point(8, 0)
   Me.SwLabel6.Name = "SwLabel6"
   Me.SwLabel6.Size = New System.Drawing.Size(72, 32)
   Me.SwLabel6.TabIndex = 167
   Me.SwLabel6.Text = "Doing:"
   Me.SwLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
   Me.SwLabel6.ZControlId = 0
   '
   'pnlF12
   '
   Me.pnlF12.BackColor = System.Drawing.Color.Transparent
   Me.pnlF12.Controls.Add(Me.SwRadioButton19)
   Me.pnlF12.Controls.Add(Me.SwRadioButton20)
   Me.pnlF12.Controls.Add(Me.SwRadioButton21)
   Me.pnlF12.Location = New System.Drawing.Point(144, 0)
   Me.pnlF12.Name = "pnlF12"
   Me.pnlF12.Size = New System.Drawing.Size(232, 24)
   Me.pnlF12.TabIndex = 143
   Me.pnlF12.ZColumnName = ""
   Me.pnlF12.ZPanelType = 1
   '
   'SwRadioButton19
   '
   Me.SwRadioButton19.BackColor = System.Drawing.Color.Transparent
   Me.SwRadioButton19.Location = New System.Drawing.Point(152, 0)
   Me.SwRadioButton19.Name = "SwRadioButton19"
   Me.SwRadioButton19.Size = New System.Drawing.Size(80, 32)
   Me.SwRadioButton19.TabIndex = 47
   Me.SwRadioButton19.Text = "Worse"
   Me.SwRadioButton19.UseVisualStyleBackColor = false
   Me.SwRadioButton19.ZCheckedColor = 3
   Me.SwRadioButton19.ZColumnName = ""
   Me.SwRadioButton19.ZControlId = 0
   Me.SwRadioButton19.ZDatabaseValue = "Worse"
   Me.SwRadioButton19.ZFamily = 0
   Me.SwRadioButton19.ZIsKey = false
   Me.SwRadioButton19.ZSaveValue = ""
   Me.SwRadioButton19.ZTableName = Nothing
   '
   'SwRadioButton20
   '
   Me.SwRadioButton20.BackColor = System.Drawing.Color.Transparent
   Me.SwRadioButton20.Location = New System.Drawing.Point(72, 0)
   Me.SwRadioButton20.Name = "SwRadioButton20"
   Me.SwRadioButton20.Size = New System.Drawing.Size(80, 32)
   Me.SwRadioButton20.TabIndex = 46
   Me.SwRadioButton20.Text = "Same"
   Me.SwRadioButton20.UseVisualStyleBackColor = false
   Me.SwRadioButton20.ZCheckedColor = 2
   Me.SwRadioButton20.ZColumnName = ""
   Me.SwRadioButton20.ZControlId = 0
   Me.SwRadioButton20.ZDatabaseValue = "Same"
   Me.SwRadioButton20.ZFamily = 0
   Me.SwRadioButton20.ZIsKey = false
   Me.SwRadioButton20.ZSaveValue = ""
   Me.SwRadioButton20.ZTableName = Nothing
   '
   'SwRadioButton21
   '
   Me.SwRadioButton21.BackColor = System.Drawing.Color.Transparent
   Me.SwRadioButton21.Location = New System.Drawing.Point(0, 0)
   Me.SwRadioButton21.Name = "SwRadioButton21"
   Me.SwRadioButton21.Size = New System.Drawing.Size(80, 32)
   Me.SwRadioButton21.TabIndex = 45
   Me.SwRadioButton21.Text = "Better"
   Me.SwRadioButton21.UseVisualStyleBackColor = false
   Me.SwRadioButton21.ZCheckedColor = 1
   Me.SwRadioButton21.ZColumnName = ""
   Me.SwRadioButton21.ZControlId = 0
   Me.SwRadioButton21.ZDatabaseValue = "Better"
   Me.SwRadioButton21.ZFamily = 1
   Me.SwRadioButton21.ZIsKey = false
   Me.SwRadioButton21.ZSaveValue = ""
   Me.SwRadioButton21.ZTableName = Nothing
   '
   'XpComplaint11
   '
   Me.XpComplaint11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
   Me.XpComplaint11.AnimationRate = 50
   Me.XpComplaint11.BackColor = System.Drawing.Color.Transparent
   Me.XpComplaint11.CaptionCornerType = UIComponents.CornerType.Rounded
   Me.XpComplaint11.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200,Byte),Integer), CType(CType(213,Byte),Integer), CType(CType(247,Byte),Integer))
   Me.XpComplaint11.CaptionGradient.Start = System.Drawing.Color.White
   Me.XpComplaint11.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
   Me.XpComplaint11.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer))
   Me.XpComplaint11.Controls.Add(Me.ItemLayoutPanel11)
   Me.XpComplaint11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
   Me.XpComplaint11.ForeColor = System.Drawing.SystemColors.WindowText
   Me.XpComplaint11.HorzAlignment = System.Drawing.StringAlignment.Near
   Me.XpComplaint11.ImageItems.ImageSet = Nothing
   Me.XpComplaint11.Location = New System.Drawing.Point(4, 656)
   Me.XpComplaint11.Name = "XpComplaint11"
   Me.XpComplaint11.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214,Byte),Integer), CType(CType(223,Byte),Integer), CType(CType(247,Byte),Integer))
   Me.XpComplaint11.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214,Byte),Integer), CType(CType(223,Byte),Integer), CType(CType(247,Byte),Integer))
   Me.XpComplaint11.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
   Me.XpComplaint11.Size = New System.Drawing.Size(543, 64)
   Me.XpComplaint11.TabIndex = 19
   Me.XpComplaint11.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33,Byte),Integer), CType(CType(93,Byte),Integer), CType(CType(198,Byte),Integer))
   End Sub

End Class
