
Partial Public Class SOAPSubjective
    Inherits Global.Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart19()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SOAPSubjective))
    '
    'SwRadioButton358
    '
    SwRadioButton358.ZControlId = 0
    SwRadioButton358.ZDatabaseValue = ""
    SwRadioButton358.ZFamily = 0
    SwRadioButton358.ZIsKey = False
    SwRadioButton358.ZSaveValue = ""
    SwRadioButton358.ZTableName = Nothing
    '
    'SwRadioButton359
    '
    Me.SwRadioButton359.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
    Me.SwRadioButton359.Location = New System.Drawing.Point(216, 0)
    Me.SwRadioButton359.Name = "SwRadioButton359"
    Me.SwRadioButton359.Size = New System.Drawing.Size(32, 32)
    Me.SwRadioButton359.TabIndex = 62
    Me.SwRadioButton359.Text = "6"
    Me.SwRadioButton359.UseVisualStyleBackColor = False
    SwRadioButton359.ZCheckedColor = Global.Melralin.Solutions.swWindowControls.swRadioButton.CheckedColors.Black
    SwRadioButton359.ZColumnName = ""
    SwRadioButton359.ZControlId = 0
    SwRadioButton359.ZDatabaseValue = ""
    SwRadioButton359.ZFamily = 0
    SwRadioButton359.ZIsKey = False
    SwRadioButton359.ZSaveValue = ""
    SwRadioButton359.ZTableName = Nothing
    '
    'SwRadioButton360
    '
    Me.SwRadioButton360.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
    Me.SwRadioButton360.Location = New System.Drawing.Point(184, 0)
    Me.SwRadioButton360.Name = "SwRadioButton360"
    Me.SwRadioButton360.Size = New System.Drawing.Size(32, 32)
    Me.SwRadioButton360.TabIndex = 61
    Me.SwRadioButton360.Text = "5"
    Me.SwRadioButton360.UseVisualStyleBackColor = False
    SwRadioButton360.ZCheckedColor = Global.Melralin.Solutions.swWindowControls.swRadioButton.CheckedColors.Black
    SwRadioButton360.ZColumnName = ""
    SwRadioButton360.ZControlId = 0
    SwRadioButton360.ZDatabaseValue = ""
    SwRadioButton360.ZFamily = 0
    SwRadioButton360.ZIsKey = False
    SwRadioButton360.ZSaveValue = ""
    SwRadioButton360.ZTableName = Nothing
    '
    'SwRadioButton361
    '
    Me.SwRadioButton361.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.SwRadioButton361.Location = New System.Drawing.Point(40, 0)
    Me.SwRadioButton361.Name = "SwRadioButton361"
    Me.SwRadioButton361.Size = New System.Drawing.Size(32, 32)
    Me.SwRadioButton361.TabIndex = 57
    Me.SwRadioButton361.Text = "1"
    Me.SwRadioButton361.UseVisualStyleBackColor = False
    SwRadioButton361.ZCheckedColor = Global.Melralin.Solutions.swWindowControls.swRadioButton.CheckedColors.Black
    SwRadioButton361.ZColumnName = ""
    SwRadioButton361.ZControlId = 0
    SwRadioButton361.ZDatabaseValue = ""
    SwRadioButton361.ZFamily = 0
    SwRadioButton361.ZIsKey = False
    SwRadioButton361.ZSaveValue = ""
    SwRadioButton361.ZTableName = Nothing
    '
    'SwRadioButton362
    '
    Me.SwRadioButton362.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.SwRadioButton362.Location = New System.Drawing.Point(72, 0)
    Me.SwRadioButton362.Name = "SwRadioButton362"
    Me.SwRadioButton362.Size = New System.Drawing.Size(32, 32)
    Me.SwRadioButton362.TabIndex = 58
    Me.SwRadioButton362.Text = "2"
    Me.SwRadioButton362.UseVisualStyleBackColor = False
    SwRadioButton362.ZCheckedColor = Global.Melralin.Solutions.swWindowControls.swRadioButton.CheckedColors.Black
    SwRadioButton362.ZColumnName = ""
    SwRadioButton362.ZControlId = 0
    SwRadioButton362.ZDatabaseValue = ""
    SwRadioButton362.ZFamily = 0
    SwRadioButton362.ZIsKey = False
    SwRadioButton362.ZSaveValue = ""
    SwRadioButton362.ZTableName = Nothing
    '
    'SwRadioButton363
    '
    Me.SwRadioButton363.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.SwRadioButton363.Location = New System.Drawing.Point(8, 0)
    Me.SwRadioButton363.Name = "SwRadioButton363"
    Me.SwRadioButton363.Size = New System.Drawing.Size(32, 32)
    Me.SwRadioButton363.TabIndex = 60
    Me.SwRadioButton363.Text = "0"
    Me.SwRadioButton363.UseVisualStyleBackColor = False
    SwRadioButton363.ZCheckedColor = Global.Melralin.Solutions.swWindowControls.swRadioButton.CheckedColors.Black
    SwRadioButton363.ZColumnName = ""
    SwRadioButton363.ZControlId = 0
    SwRadioButton363.ZDatabaseValue = ""
    SwRadioButton363.ZFamily = 1
    SwRadioButton363.ZIsKey = False
    SwRadioButton363.ZSaveValue = ""
    SwRadioButton363.ZTableName = Nothing
    '
    'SwRadioButton364
    '
    Me.SwRadioButton364.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.SwRadioButton364.Location = New System.Drawing.Point(104, 0)
    Me.SwRadioButton364.Name = "SwRadioButton364"
    Me.SwRadioButton364.Size = New System.Drawing.Size(40, 32)
    Me.SwRadioButton364.TabIndex = 59
    Me.SwRadioButton364.Text = "3"
    Me.SwRadioButton364.UseVisualStyleBackColor = False
    SwRadioButton364.ZCheckedColor = Global.Melralin.Solutions.swWindowControls.swRadioButton.CheckedColors.Black
    SwRadioButton364.ZColumnName = ""
    SwRadioButton364.ZControlId = 0
    SwRadioButton364.ZDatabaseValue = ""
    SwRadioButton364.ZFamily = 0
    SwRadioButton364.ZIsKey = False
    SwRadioButton364.ZSaveValue = ""
    SwRadioButton364.ZTableName = Nothing
    '
    'SwLabel85
    '
    Me.SwLabel85.BackColor = System.Drawing.Color.Transparent
    Me.SwLabel85.Location = New System.Drawing.Point(8, 32)
    Me.SwLabel85.Name = "SwLabel85"
    Me.SwLabel85.Size = New System.Drawing.Size(104, 32)
    Me.SwLabel85.TabIndex = 164
    Me.SwLabel85.Text = "Pain Today:"
    Me.SwLabel85.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    SwLabel85.ZControlId = 0
    '
    'pnlF24
    '
    Me.pnlF24.BackColor = System.Drawing.Color.Transparent
    Me.pnlF24.Controls.Add(Me.SwRadioButton365)
    Me.pnlF24.Controls.Add(Me.SwRadioButton366)
    Me.pnlF24.Controls.Add(Me.SwRadioButton367)
    Me.pnlF24.Location = New System.Drawing.Point(136, 0)
    Me.pnlF24.Name = "pnlF24"
    Me.pnlF24.Size = New System.Drawing.Size(232, 32)
    Me.pnlF24.TabIndex = 143
    pnlF24.ZColumnName = ""
    pnlF24.ZPanelType = 1
    '
    'SwRadioButton365
    '
    Me.SwRadioButton365.BackColor = System.Drawing.Color.Transparent
    Me.SwRadioButton365.Location = New System.Drawing.Point(152, 0)
    Me.SwRadioButton365.Name = "SwRadioButton365"
    Me.SwRadioButton365.Size = New System.Drawing.Size(77, 32)
    Me.SwRadioButton365.TabIndex = 47
    Me.SwRadioButton365.Text = "Worse"
    Me.SwRadioButton365.UseVisualStyleBackColor = False
    SwRadioButton365.ZCheckedColor = Global.Melralin.Solutions.swWindowControls.swRadioButton.CheckedColors.Red
    SwRadioButton365.ZColumnName = ""
    SwRadioButton365.ZControlId = 0
    SwRadioButton365.ZDatabaseValue = "Worse"
    SwRadioButton365.ZFamily = 0
    SwRadioButton365.ZIsKey = False
    SwRadioButton365.ZSaveValue = ""
    SwRadioButton365.ZTableName = Nothing
    '
    'SwRadioButton366
    '
    Me.SwRadioButton366.BackColor = System.Drawing.Color.Transparent
    Me.SwRadioButton366.Location = New System.Drawing.Point(72, 0)
    Me.SwRadioButton366.Name = "SwRadioButton366"
    Me.SwRadioButton366.Size = New System.Drawing.Size(80, 32)
    Me.SwRadioButton366.TabIndex = 46
    Me.SwRadioButton366.Text = "Same"
    Me.SwRadioButton366.UseVisualStyleBackColor = False
    SwRadioButton366.ZCheckedColor = Global.Melralin.Solutions.swWindowControls.swRadioButton.CheckedColors.Yellow
    SwRadioButton366.ZColumnName = ""
    SwRadioButton366.ZControlId = 0
    SwRadioButton366.ZDatabaseValue = "Same"
    SwRadioButton366.ZFamily = 0
    SwRadioButton366.ZIsKey = False
    SwRadioButton366.ZSaveValue = ""
    SwRadioButton366.ZTableName = Nothing
    '
    'SwRadioButton367
    '
    Me.SwRadioButton367.BackColor = System.Drawing.Color.Transparent
    Me.SwRadioButton367.Location = New System.Drawing.Point(0, 0)
    Me.SwRadioButton367.Name = "SwRadioButton367"
    Me.SwRadioButton367.Size = New System.Drawing.Size(80, 32)
    Me.SwRadioButton367.TabIndex = 45
    Me.SwRadioButton367.Text = "Better"
    Me.SwRadioButton367.UseVisualStyleBackColor = False
    SwRadioButton367.ZCheckedColor = Global.Melralin.Solutions.swWindowControls.swRadioButton.CheckedColors.Green
    SwRadioButton367.ZColumnName = ""
    SwRadioButton367.ZControlId = 0
    SwRadioButton367.ZDatabaseValue = "Better"
    SwRadioButton367.ZFamily = 1
    SwRadioButton367.ZIsKey = False
    SwRadioButton367.ZSaveValue = ""
    SwRadioButton367.ZTableName = Nothing
    '
    'XpComplaint23
    '
    Me.XpComplaint23.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.XpComplaint23.AnimationRate = 50
    Me.XpComplaint23.BackColor = System.Drawing.Color.Transparent
    Me.XpComplaint23.CaptionCornerType = CType((UIComponents.CornerType.TopLeft Or UIComponents.CornerType.TopRight), UIComponents.CornerType)
    Me.XpComplaint23.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
    Me.XpComplaint23.CaptionGradient.Start = System.Drawing.Color.White
    Me.XpComplaint23.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
    Me.XpComplaint23.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.XpComplaint23.Controls.Add(Me.ItemLayoutPanel24)
    Me.XpComplaint23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.XpComplaint23.ForeColor = System.Drawing.SystemColors.WindowText
    Me.XpComplaint23.HorzAlignment = System.Drawing.StringAlignment.Near
    Me.XpComplaint23.ImageItems.ImageSet = Nothing
    Me.XpComplaint23.Location = New System.Drawing.Point(8, 2312)
    Me.XpComplaint23.Name = "XpComplaint23"
    Me.XpComplaint23.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
    Me.XpComplaint23.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
    Me.XpComplaint23.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
    Me.XpComplaint23.Size = New System.Drawing.Size(639, 100)
    Me.XpComplaint23.TabIndex = 21
    Me.XpComplaint23.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
    Me.XpComplaint23.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.XpComplaint23.VertAlignment = System.Drawing.StringAlignment.Center
    '
    'ItemLayoutPanel24
    '
    Me.ItemLayoutPanel24.AutoSize = True
    Me.ItemLayoutPanel24.BackColor = System.Drawing.Color.Transparent
    Me.ItemLayoutPanel24.BackgroundStyle = UIComponents.BackgroundStyle.Panel
    Me.ItemLayoutPanel24.Controls.Add(Me.pbShowDetails23)
    Me.ItemLayoutPanel24.Controls.Add(Me.pbComplaintDetails23)
    Me.ItemLayoutPanel24.Controls.Add(Me.SwLabel86)
    Me.ItemLayoutPanel24.Controls.Add(Me.SwLabel87)
    Me.ItemLayoutPanel24.Controls.Add(Me.pnlP23)
    Me.ItemLayoutPanel24.Controls.Add(Me.SwLabel88)
    Me.ItemLayoutPanel24.Controls.Add(Me.pnlF23)
    Me.ItemLayoutPanel24.Dock = System.Windows.Forms.DockStyle.Fill
    Me.ItemLayoutPanel24.Location = New System.Drawing.Point(2, 35)
    Me.ItemLayoutPanel24.Name = "ItemLayoutPanel24"
    Me.ItemLayoutPanel24.PanelGradient = CType(resources.GetObject("ItemLayoutPanel24.PanelGradient"), UIComponents.GradientColor)
    Me.ItemLayoutPanel24.Size = New System.Drawing.Size(635, 72)
    Me.ItemLayoutPanel24.TabIndex = 145
    '
    'pbShowDetails23
    '
    Me.pbShowDetails23.Location = New System.Drawing.Point(392, 4)
    Me.pbShowDetails23.Name = "pbShowDetails23"
    Me.pbShowDetails23.Size = New System.Drawing.Size(112, 24)
    Me.pbShowDetails23.TabIndex = 170
    Me.pbShowDetails23.Text = "Show Details"
    pbShowDetails23.ZControlId = 0
    '
    'pbComplaintDetails23
    '
    Me.pbComplaintDetails23.Location = New System.Drawing.Point(520, 4)
    Me.pbComplaintDetails23.Name = "pbComplaintDetails23"
    Me.pbComplaintDetails23.Size = New System.Drawing.Size(104, 24)
    Me.pbComplaintDetails23.TabIndex = 168
    Me.pbComplaintDetails23.Text = "Edit Details"
    pbComplaintDetails23.ZControlId = 0
    '
    'SwLabel86
    '
    Me.SwLabel86.BackColor = System.Drawing.Color.Transparent
    Me.SwLabel86.Location = New System.Drawing.Point(8, 0)
    Me.SwLabel86.Name = "SwLabel86"
    Me.SwLabel86.Size = New System.Drawing.Size(72, 32)
    Me.SwLabel86.TabIndex = 167
    Me.SwLabel86.Text = "Feeling:"
    Me.SwLabel86.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    SwLabel86.ZControlId = 0
    '
    'SwLabel87
    '
    Me.SwLabel87.BackColor = System.Drawing.Color.Transparent
    Me.SwLabel87.Location = New System.Drawing.Point(536, 32)
    Me.SwLabel87.Name = "SwLabel87"
    Me.SwLabel87.Size = New System.Drawing.Size(112, 32)
    Me.SwLabel87.TabIndex = 166
    Me.SwLabel87.Text = "(Excruciating)"
    Me.SwLabel87.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    SwLabel87.ZControlId = 0
    '
    'pnlP23
    '
    Me.pnlP23.BackColor = System.Drawing.Color.Transparent
    Me.pnlP23.Controls.Add(Me.SwPanel121)
    Me.pnlP23.Controls.Add(Me.SwPanel122)
    Me.pnlP23.Controls.Add(Me.SwPanel123)
    Me.pnlP23.Controls.Add(Me.SwRadioButton368)
    Me.pnlP23.Controls.Add(Me.SwRadioButton369)
    Me.pnlP23.Controls.Add(Me.SwRadioButton370)
    Me.pnlP23.Controls.Add(Me.SwRadioButton371)
    Me.pnlP23.Controls.Add(Me.SwRadioButton372)
    Me.pnlP23.Controls.Add(Me.SwRadioButton373)
    Me.pnlP23.Controls.Add(Me.SwRadioButton374)
    Me.pnlP23.Controls.Add(Me.SwRadioButton375)
    Me.pnlP23.Controls.Add(Me.SwRadioButton376)
    Me.pnlP23.Controls.Add(Me.SwRadioButton377)
    Me.pnlP23.Controls.Add(Me.SwRadioButton378)
    Me.pnlP23.Location = New System.Drawing.Point(128, 32)
    Me.pnlP23.Name = "pnlP23"
    Me.pnlP23.Size = New System.Drawing.Size(416, 32)
    Me.pnlP23.TabIndex = 165
    pnlP23.ZColumnName = ""
    pnlP23.ZPanelType = 1
    '
    'SwPanel121
    '
    Me.SwPanel121.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.SwPanel121.Location = New System.Drawing.Point(0, 0)
    Me.SwPanel121.Name = "SwPanel121"
    Me.SwPanel121.Size = New System.Drawing.Size(8, 32)
    Me.SwPanel121.TabIndex = 67
    SwPanel121.ZColumnName = ""
    SwPanel121.ZPanelType = 1
    '
    'SwPanel122
    '
    Me.SwPanel122.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
    Me.SwPanel122.Location = New System.Drawing.Point(144, 0)
    Me.SwPanel122.Name = "SwPanel122"
    Me.SwPanel122.Size = New System.Drawing.Size(8, 32)
    Me.SwPanel122.TabIndex = 169
    SwPanel122.ZColumnName = ""
    SwPanel122.ZPanelType = 1
    '
    'SwPanel123
    '
    Me.SwPanel123.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.SwPanel123.Location = New System.Drawing.Point(288, 0)
    Me.SwPanel123.Name = "SwPanel123"
    Me.SwPanel123.Size = New System.Drawing.Size(8, 32)
    Me.SwPanel123.TabIndex = 169
    SwPanel123.ZColumnName = ""
    SwPanel123.ZPanelType = 1
    '
    'SwRadioButton368
    '
    Me.SwRadioButton368.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.SwRadioButton368.Location = New System.Drawing.Point(296, 0)
    Me.SwRadioButton368.Name = "SwRadioButton368"
    Me.SwRadioButton368.Size = New System.Drawing.Size(32, 32)
    Me.SwRadioButton368.TabIndex = 64
    Me.SwRadioButton368.Text = "8"
    Me.SwRadioButton368.UseVisualStyleBackColor = False
    SwRadioButton368.ZCheckedColor = Global.Melralin.Solutions.swWindowControls.swRadioButton.CheckedColors.Black
    SwRadioButton368.ZColumnName = ""
    SwRadioButton368.ZControlId = 0
    SwRadioButton368.ZDatabaseValue = ""
    SwRadioButton368.ZFamily = 0
    SwRadioButton368.ZIsKey = False
    SwRadioButton368.ZSaveValue = ""
    SwRadioButton368.ZTableName = Nothing
    '
    'SwRadioButton369
    '
    Me.SwRadioButton369.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.SwRadioButton369.Location = New System.Drawing.Point(360, 0)
    Me.SwRadioButton369.Name = "SwRadioButton369"
    Me.SwRadioButton369.Size = New System.Drawing.Size(48, 32)
    Me.SwRadioButton369.TabIndex = 66
    Me.SwRadioButton369.Text = "10"
    Me.SwRadioButton369.UseVisualStyleBackColor = False
    SwRadioButton369.ZCheckedColor = Global.Melralin.Solutions.swWindowControls.swRadioButton.CheckedColors.Black
    SwRadioButton369.ZColumnName = ""
    SwRadioButton369.ZControlId = 0
    SwRadioButton369.ZDatabaseValue = ""
    SwRadioButton369.ZFamily = 0
    SwRadioButton369.ZIsKey = False
    SwRadioButton369.ZSaveValue = ""
    SwRadioButton369.ZTableName = Nothing
    '
    'SwRadioButton370
    '
    Me.SwRadioButton370.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.SwRadioButton370.Location = New System.Drawing.Point(328, 0)
    Me.SwRadioButton370.Name = "SwRadioButton370"
    Me.SwRadioButton370.Size = New System.Drawing.Size(32, 32)
    Me.SwRadioButton370.TabIndex = 65
    Me.SwRadioButton370.Text = "9"
    Me.SwRadioButton370.UseVisualStyleBackColor = False
    SwRadioButton370.ZCheckedColor = Global.Melralin.Solutions.swWindowControls.swRadioButton.CheckedColors.Black
    SwRadioButton370.ZColumnName = ""
    SwRadioButton370.ZControlId = 0
    SwRadioButton370.ZDatabaseValue = ""
    SwRadioButton370.ZFamily = 0
    SwRadioButton370.ZIsKey = False
    SwRadioButton370.ZSaveValue = ""
    SwRadioButton370.ZTableName = Nothing
    '
    'SwRadioButton371
    '
    Me.SwRadioButton371.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
    Me.SwRadioButton371.Location = New System.Drawing.Point(152, 0)
    Me.SwRadioButton371.Name = "SwRadioButton371"
    Me.SwRadioButton371.Size = New System.Drawing.Size(32, 32)
    Me.SwRadioButton371.TabIndex = 60
    Me.SwRadioButton371.Text = "4"
    Me.SwRadioButton371.UseVisualStyleBackColor = False
    SwRadioButton371.ZCheckedColor = Global.Melralin.Solutions.swWindowControls.swRadioButton.CheckedColors.Black
    SwRadioButton371.ZColumnName = ""
    SwRadioButton371.ZControlId = 0
    SwRadioButton371.ZDatabaseValue = ""
    SwRadioButton371.ZFamily = 0
    SwRadioButton371.ZIsKey = False
    SwRadioButton371.ZSaveValue = ""
    SwRadioButton371.ZTableName = Nothing
    '
    'SwRadioButton372
    '
    Me.SwRadioButton372.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
    Me.SwRadioButton372.Location = New System.Drawing.Point(248, 0)
    Me.SwRadioButton372.Name = "SwRadioButton372"
    Me.SwRadioButton372.Size = New System.Drawing.Size(40, 32)
    Me.SwRadioButton372.TabIndex = 63
    Me.SwRadioButton372.Text = "7"
    Me.SwRadioButton372.UseVisualStyleBackColor = False
    SwRadioButton372.ZCheckedColor = Global.Melralin.Solutions.swWindowControls.swRadioButton.CheckedColors.Black
    SwRadioButton372.ZColumnName = ""
    SwRadioButton372.ZControlId = 0
    SwRadioButton372.ZDatabaseValue = ""
    SwRadioButton372.ZFamily = 0
    SwRadioButton372.ZIsKey = False
    SwRadioButton372.ZSaveValue = ""
    SwRadioButton372.ZTableName = Nothing
    '
    'SwRadioButton373
    '
    Me.SwRadioButton373.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
    Me.SwRadioButton373.Location = New System.Drawing.Point(216, 0)
    Me.SwRadioButton373.Name = "SwRadioButton373"
    Me.SwRadioButton373.Size = New System.Drawing.Size(32, 32)
    Me.SwRadioButton373.TabIndex = 62
    Me.SwRadioButton373.Text = "6"
    Me.SwRadioButton373.UseVisualStyleBackColor = False
    SwRadioButton373.ZCheckedColor = Global.Melralin.Solutions.swWindowControls.swRadioButton.CheckedColors.Black
    SwRadioButton373.ZColumnName = ""
    SwRadioButton373.ZControlId = 0
    SwRadioButton373.ZDatabaseValue = ""
    SwRadioButton373.ZFamily = 0
    SwRadioButton373.ZIsKey = False
    SwRadioButton373.ZSaveValue = ""
    SwRadioButton373.ZTableName = Nothing
    '
    'SwRadioButton374
    '
    Me.SwRadioButton374.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
    Me.SwRadioButton374.Location = New System.Drawing.Point(184, 0)
    Me.SwRadioButton374.Name = "SwRadioButton374"
    Me.SwRadioButton374.Size = New System.Drawing.Size(32, 32)
    Me.SwRadioButton374.TabIndex = 61
    Me.SwRadioButton374.Text = "5"
    Me.SwRadioButton374.UseVisualStyleBackColor = False
    SwRadioButton374.ZCheckedColor = Global.Melralin.Solutions.swWindowControls.swRadioButton.CheckedColors.Black
    SwRadioButton374.ZColumnName = ""
    SwRadioButton374.ZControlId = 0
    SwRadioButton374.ZDatabaseValue = ""
    SwRadioButton374.ZFamily = 0
    SwRadioButton374.ZIsKey = False
    SwRadioButton374.ZSaveValue = ""
    SwRadioButton374.ZTableName = Nothing
    '
    'SwRadioButton375
    '
    Me.SwRadioButton375.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.SwRadioButton375.Location = New System.Drawing.Point(40, 0)
    Me.SwRadioButton375.Name = "SwRadioButton375"
    Me.SwRadioButton375.Size = New System.Drawing.Size(32, 32)
    Me.SwRadioButton375.TabIndex = 57
    Me.SwRadioButton375.Text = "1"
    Me.SwRadioButton375.UseVisualStyleBackColor = False
    SwRadioButton375.ZCheckedColor = Global.Melralin.Solutions.swWindowControls.swRadioButton.CheckedColors.Black
    SwRadioButton375.ZColumnName = ""
    SwRadioButton375.ZControlId = 0
    SwRadioButton375.ZDatabaseValue = ""
    SwRadioButton375.ZFamily = 0
    SwRadioButton375.ZIsKey = False
    SwRadioButton375.ZSaveValue = ""
    SwRadioButton375.ZTableName = Nothing
    '
    'SwRadioButton376
    '
    Me.SwRadioButton376.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.SwRadioButton376.Location = New System.Drawing.Point(72, 0)
    Me.SwRadioButton376.Name = "SwRadioButton376"
    Me.SwRadioButton376.Size = New System.Drawing.Size(32, 32)
    Me.SwRadioButton376.TabIndex = 58
    Me.SwRadioButton376.Text = "2"
    Me.SwRadioButton376.UseVisualStyleBackColor = False
    SwRadioButton376.ZCheckedColor = Global.Melralin.Solutions.swWindowControls.swRadioButton.CheckedColors.Black
    SwRadioButton376.ZColumnName = ""
    SwRadioButton376.ZControlId = 0
    SwRadioButton376.ZDatabaseValue = ""
    SwRadioButton376.ZFamily = 0
    SwRadioButton376.ZIsKey = False
    SwRadioButton376.ZSaveValue = ""
    SwRadioButton376.ZTableName = Nothing
    '
    'SwRadioButton377
    '
    Me.SwRadioButton377.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.SwRadioButton377.Location = New System.Drawing.Point(8, 0)
    Me.SwRadioButton377.Name = "SwRadioButton377"
    Me.SwRadioButton377.Size = New System.Drawing.Size(32, 32)
    Me.SwRadioButton377.TabIndex = 60
    Me.SwRadioButton377.Text = "0"
    Me.SwRadioButton377.UseVisualStyleBackColor = False
    SwRadioButton377.ZCheckedColor = Global.Melralin.Solutions.swWindowControls.swRadioButton.CheckedColors.Black
    SwRadioButton377.ZColumnName = ""
    SwRadioButton377.ZControlId = 0
    SwRadioButton377.ZDatabaseValue = ""
    SwRadioButton377.ZFamily = 1
    SwRadioButton377.ZIsKey = False
    SwRadioButton377.ZSaveValue = ""
    SwRadioButton377.ZTableName = Nothing
    '
    'SwRadioButton378
    '
    Me.SwRadioButton378.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.SwRadioButton378.Location = New System.Drawing.Point(104, 0)
    Me.SwRadioButton378.Name = "SwRadioButton378"
    Me.SwRadioButton378.Size = New System.Drawing.Size(40, 32)
    Me.SwRadioButton378.TabIndex = 59
    Me.SwRadioButton378.Text = "3"
    Me.SwRadioButton378.UseVisualStyleBackColor = False
    SwRadioButton378.ZCheckedColor = Global.Melralin.Solutions.swWindowControls.swRadioButton.CheckedColors.Black
    SwRadioButton378.ZColumnName = ""
    SwRadioButton378.ZControlId = 0
    SwRadioButton378.ZDatabaseValue = ""
    SwRadioButton378.ZFamily = 0
    SwRadioButton378.ZIsKey = False
    SwRadioButton378.ZSaveValue = ""
    SwRadioButton378.ZTableName = Nothing
    '
    'SwLabel88
    '
    Me.SwLabel88.BackColor = System.Drawing.Color.Transparent
    Me.SwLabel88.Location = New System.Drawing.Point(8, 32)
    Me.SwLabel88.Name = "SwLabel88"
    Me.SwLabel88.Size = New System.Drawing.Size(104, 32)
    Me.SwLabel88.TabIndex = 164
    Me.SwLabel88.Text = "Pain Today:"
    Me.SwLabel88.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    SwLabel88.ZControlId = 0
    '
    'pnlF23
    '
    Me.pnlF23.BackColor = System.Drawing.Color.Transparent
    Me.pnlF23.Controls.Add(Me.SwRadioButton379)
    Me.pnlF23.Controls.Add(Me.SwRadioButton380)
    Me.pnlF23.Controls.Add(Me.SwRadioButton381)
    Me.pnlF23.Location = New System.Drawing.Point(136, 0)
    Me.pnlF23.Name = "pnlF23"
    Me.pnlF23.Size = New System.Drawing.Size(232, 32)
    Me.pnlF23.TabIndex = 143
    pnlF23.ZColumnName = ""
    pnlF23.ZPanelType = 1
    '
    'SwRadioButton379
    '
    Me.SwRadioButton379.BackColor = System.Drawing.Color.Transparent
    Me.SwRadioButton379.Location = New System.Drawing.Point(152, 0)
    Me.SwRadioButton379.Name = "SwRadioButton379"
    Me.SwRadioButton379.Size = New System.Drawing.Size(77, 32)
    Me.SwRadioButton379.TabIndex = 47
    Me.SwRadioButton379.Text = "Worse"
    Me.SwRadioButton379.UseVisualStyleBackColor = False
    SwRadioButton379.ZCheckedColor = Global.Melralin.Solutions.swWindowControls.swRadioButton.CheckedColors.Red
    SwRadioButton379.ZColumnName = ""
    SwRadioButton379.ZControlId = 0
    SwRadioButton379.ZDatabaseValue = "Worse"
    SwRadioButton379.ZFamily = 0
    SwRadioButton379.ZIsKey = False
    SwRadioButton379.ZSaveValue = ""
    SwRadioButton379.ZTableName = Nothing
    '
    'SwRadioButton380
    '
    Me.SwRadioButton380.BackColor = System.Drawing.Color.Transparent
    Me.SwRadioButton380.Location = New System.Drawing.Point(72, 0)
    Me.SwRadioButton380.Name = "SwRadioButton380"
    Me.SwRadioButton380.Size = New System.Drawing.Size(80, 32)
    Me.SwRadioButton380.TabIndex = 46
    Me.SwRadioButton380.Text = "Same"
    Me.SwRadioButton380.UseVisualStyleBackColor = False
    SwRadioButton380.ZCheckedColor = Global.Melralin.Solutions.swWindowControls.swRadioButton.CheckedColors.Yellow
    SwRadioButton380.ZColumnName = ""
    SwRadioButton380.ZControlId = 0
    SwRadioButton380.ZDatabaseValue = "Same"
    SwRadioButton380.ZFamily = 0
    SwRadioButton380.ZIsKey = False
    SwRadioButton380.ZSaveValue = ""
    SwRadioButton380.ZTableName = Nothing
    '
    'SwRadioButton381
    '
    Me.SwRadioButton381.BackColor = System.Drawing.Color.Transparent
    Me.SwRadioButton381.Location = New System.Drawing.Point(0, 0)
    Me.SwRadioButton381.Name = "SwRadioButton381"
    Me.SwRadioButton381.Size = New System.Drawing.Size(80, 32)
    Me.SwRadioButton381.TabIndex = 45
    Me.SwRadioButton381.Text = "Better"
    Me.SwRadioButton381.UseVisualStyleBackColor = False
    SwRadioButton381.ZCheckedColor = Global.Melralin.Solutions.swWindowControls.swRadioButton.CheckedColors.Green
    SwRadioButton381.ZColumnName = ""
    SwRadioButton381.ZControlId = 0
    SwRadioButton381.ZDatabaseValue = "Better"
    SwRadioButton381.ZFamily = 1
    SwRadioButton381.ZIsKey = False
    SwRadioButton381.ZSaveValue = ""
    SwRadioButton381.ZTableName = Nothing
    '
    'XpComplaint22
    '
    Me.XpComplaint22.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.XpComplaint22.AnimationRate = 50
    Me.XpComplaint22.BackColor = System.Drawing.Color.Transparent
    Me.XpComplaint22.CaptionCornerType = CType((UIComponents.CornerType.TopLeft Or UIComponents.CornerType.TopRight), UIComponents.CornerType)
    Me.XpComplaint22.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
    Me.XpComplaint22.CaptionGradient.Start = System.Drawing.Color.White
    Me.XpComplaint22.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
    Me.XpComplaint22.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.XpComplaint22.Controls.Add(Me.ItemLayoutPanel25)
    Me.XpComplaint22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.XpComplaint22.ForeColor = System.Drawing.SystemColors.WindowText
    Me.XpComplaint22.HorzAlignment = System.Drawing.StringAlignment.Near
    Me.XpComplaint22.ImageItems.ImageSet = Nothing
    Me.XpComplaint22.Location = New System.Drawing.Point(8, 2208)
    Me.XpComplaint22.Name = "XpComplaint22"
    Me.XpComplaint22.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
    Me.XpComplaint22.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
    Me.XpComplaint22.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
    Me.XpComplaint22.Size = New System.Drawing.Size(639, 100)
    Me.XpComplaint22.TabIndex = 20
    Me.XpComplaint22.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
    Me.XpComplaint22.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.XpComplaint22.VertAlignment = System.Drawing.StringAlignment.Center
    '
    'ItemLayoutPanel25
    '
    Me.ItemLayoutPanel25.AutoSize = True
    Me.ItemLayoutPanel25.BackColor = System.Drawing.Color.Transparent
    Me.ItemLayoutPanel25.BackgroundStyle = UIComponents.BackgroundStyle.Panel
    Me.ItemLayoutPanel25.Controls.Add(Me.pbShowDetails22)
    Me.ItemLayoutPanel25.Controls.Add(Me.pbComplaintDetails22)
    Me.ItemLayoutPanel25.Controls.Add(Me.SwLabel89)
    Me.ItemLayoutPanel25.Controls.Add(Me.SwLabel90)
    Me.ItemLayoutPanel25.Controls.Add(Me.pnlP22)
    Me.ItemLayoutPanel25.Controls.Add(Me.SwLabel91)
    Me.ItemLayoutPanel25.Controls.Add(Me.pnlF22)
    Me.ItemLayoutPanel25.Dock = System.Windows.Forms.DockStyle.Fill
    Me.ItemLayoutPanel25.Location = New System.Drawing.Point(2, 35)
    Me.ItemLayoutPanel25.Name = "ItemLayoutPanel25"
    Me.ItemLayoutPanel25.PanelGradient = CType(resources.GetObject("ItemLayoutPanel25.PanelGradient"), UIComponents.GradientColor)
    Me.ItemLayoutPanel25.Size = New System.Drawing.Size(635, 72)
    Me.ItemLayoutPanel25.TabIndex = 145
    '
    'pbShowDetails22
    '
    Me.pbShowDetails22.Location = New System.Drawing.Point(392, 4)
    Me.pbShowDetails22.Name = "pbShowDetails22"
    Me.pbShowDetails22.Size = New System.Drawing.Size(112, 24)
    Me.pbShowDetails22.TabIndex = 171
    Me.pbShowDetails22.Text = "Show Details"
    pbShowDetails22.ZControlId = 0
    '
    'pbComplaintDetails22
    '
    Me.pbComplaintDetails22.Location = New System.Drawing.Point(520, 4)
    Me.pbComplaintDetails22.Name = "pbComplaintDetails22"
    Me.pbComplaintDetails22.Size = New System.Drawing.Size(104, 24)
    Me.pbComplaintDetails22.TabIndex = 168
    Me.pbComplaintDetails22.Text = "Edit Details"
    pbComplaintDetails22.ZControlId = 0
    '
    'SwLabel89
    '
    Me.SwLabel89.BackColor = System.Drawing.Color.Transparent
    Me.SwLabel89.Location = New System.Drawing.Point(8, 0)
    Me.SwLabel89.Name = "SwLabel89"
    Me.SwLabel89.Size = New System.Drawing.Size(72, 32)
    Me.SwLabel89.TabIndex = 167
    Me.SwLabel89.Text = "Feeling:"
    Me.SwLabel89.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    SwLabel89.ZControlId = 0
    '
    'SwLabel90
    '
    Me.SwLabel90.BackColor = System.Drawing.Color.Transparent
    Me.SwLabel90.Location = New System.Drawing.Point(536, 32)
    Me.SwLabel90.Name = "SwLabel90"
    Me.SwLabel90.Size = New System.Drawing.Size(112, 32)
    Me.SwLabel90.TabIndex = 166
    Me.SwLabel90.Text = "(Excruciating)"
    Me.SwLabel90.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    SwLabel90.ZControlId = 0
    '
    'pnlP22
    '
    Me.pnlP22.BackColor = System.Drawing.Color.Transparent
    Me.pnlP22.Controls.Add(Me.SwPanel126)
    Me.pnlP22.Controls.Add(Me.SwPanel127)
    Me.pnlP22.Controls.Add(Me.SwPanel128)
    Me.pnlP22.Controls.Add(Me.SwRadioButton382)
    Me.pnlP22.Controls.Add(Me.SwRadioButton383)
    Me.pnlP22.Controls.Add(Me.SwRadioButton384)
    Me.pnlP22.Controls.Add(Me.SwRadioButton385)
    Me.pnlP22.Controls.Add(Me.SwRadioButton386)
    Me.pnlP22.Controls.Add(Me.SwRadioButton387)
    Me.pnlP22.Controls.Add(Me.SwRadioButton388)
    Me.pnlP22.Controls.Add(Me.SwRadioButton389)
    Me.pnlP22.Controls.Add(Me.SwRadioButton390)
    Me.pnlP22.Controls.Add(Me.SwRadioButton391)
    Me.pnlP22.Controls.Add(Me.SwRadioButton392)
    Me.pnlP22.Location = New System.Drawing.Point(128, 32)
    Me.pnlP22.Name = "pnlP22"
    Me.pnlP22.Size = New System.Drawing.Size(416, 32)
    Me.pnlP22.TabIndex = 165
    pnlP22.ZColumnName = ""
    pnlP22.ZPanelType = 1
    '
    'SwPanel126
    '
    Me.SwPanel126.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.SwPanel126.Location = New System.Drawing.Point(0, 0)
    Me.SwPanel126.Name = "SwPanel126"
    Me.SwPanel126.Size = New System.Drawing.Size(8, 32)
    Me.SwPanel126.TabIndex = 67
    SwPanel126.ZColumnName = ""
    SwPanel126.ZPanelType = 1
    '
    'SwPanel127
    '
    Me.SwPanel127.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
    Me.SwPanel127.Location = New System.Drawing.Point(144, 0)
    Me.SwPanel127.Name = "SwPanel127"
    Me.SwPanel127.Size = New System.Drawing.Size(8, 32)
    Me.SwPanel127.TabIndex = 169
    SwPanel127.ZColumnName = ""
    SwPanel127.ZPanelType = 1
    '
    'SwPanel128
    '
    Me.SwPanel128.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.SwPanel128.Location = New System.Drawing.Point(288, 0)
    Me.SwPanel128.Name = "SwPanel128"
    Me.SwPanel128.Size = New System.Drawing.Size(8, 32)
    Me.SwPanel128.TabIndex = 169
    SwPanel128.ZColumnName = ""
    SwPanel128.ZPanelType = 1
    '
    'SwRadioButton382
    '
    Me.SwRadioButton382.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.SwRadioButton382.Location = New System.Drawing.Point(296, 0)
    Me.SwRadioButton382.Name = "SwRadioButton382"
    Me.SwRadioButton382.Size = New System.Drawing.Size(32, 32)
    Me.SwRadioButton382.TabIndex = 64
    Me.SwRadioButton382.Text = "8"
    Me.SwRadioButton382.UseVisualStyleBackColor = False
    SwRadioButton382.ZCheckedColor = Global.Melralin.Solutions.swWindowControls.swRadioButton.CheckedColors.Black
    SwRadioButton382.ZColumnName = ""
    SwRadioButton382.ZControlId = 0
    SwRadioButton382.ZDatabaseValue = ""
    SwRadioButton382.ZFamily = 0
    SwRadioButton382.ZIsKey = False
    SwRadioButton382.ZSaveValue = ""
    SwRadioButton382.ZTableName = Nothing
    '
    'SwRadioButton383
    '
    Me.SwRadioButton383.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.SwRadioButton383.Location = New System.Drawing.Point(360, 0)
    Me.SwRadioButton383.Name = "SwRadioButton383"
    Me.SwRadioButton383.Size = New System.Drawing.Size(48, 32)
    Me.SwRadioButton383.TabIndex = 66
    Me.SwRadioButton383.Text = "10"
    Me.SwRadioButton383.UseVisualStyleBackColor = False
    SwRadioButton383.ZCheckedColor = Global.Melralin.Solutions.swWindowControls.swRadioButton.CheckedColors.Black
    SwRadioButton383.ZColumnName = ""
    SwRadioButton383.ZControlId = 0
    SwRadioButton383.ZDatabaseValue = ""
    SwRadioButton383.ZFamily = 0
    SwRadioButton383.ZIsKey = False
    SwRadioButton383.ZSaveValue = ""
    SwRadioButton383.ZTableName = Nothing
    '
    'SwRadioButton384
    '
    Me.SwRadioButton384.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.SwRadioButton384.Location = New System.Drawing.Point(328, 0)
    Me.SwRadioButton384.Name = "SwRadioButton384"
    Me.SwRadioButton384.Size = New System.Drawing.Size(32, 32)
    Me.SwRadioButton384.TabIndex = 65
    Me.SwRadioButton384.Text = "9"
    Me.SwRadioButton384.UseVisualStyleBackColor = False
    SwRadioButton384.ZCheckedColor = Global.Melralin.Solutions.swWindowControls.swRadioButton.CheckedColors.Black
    SwRadioButton384.ZColumnName = ""
    SwRadioButton384.ZControlId = 0
    SwRadioButton384.ZDatabaseValue = ""
    SwRadioButton384.ZFamily = 0
    SwRadioButton384.ZIsKey = False
    SwRadioButton384.ZSaveValue = ""
    SwRadioButton384.ZTableName = Nothing
    '
    'SwRadioButton385
    '
    Me.SwRadioButton385.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
    Me.SwRadioButton385.Location = New System.Drawing.Point(152, 0)
    Me.SwRadioButton385.Name = "SwRadioButton385"
    Me.SwRadioButton385.Size = New System.Drawing.Size(32, 32)
    Me.SwRadioButton385.TabIndex = 60
    Me.SwRadioButton385.Text = "4"
    Me.SwRadioButton385.UseVisualStyleBackColor = False
    SwRadioButton385.ZCheckedColor = Global.Melralin.Solutions.swWindowControls.swRadioButton.CheckedColors.Black
    SwRadioButton385.ZColumnName = ""
    SwRadioButton385.ZControlId = 0
    SwRadioButton385.ZDatabaseValue = ""
    SwRadioButton385.ZFamily = 0
    SwRadioButton385.ZIsKey = False
    SwRadioButton385.ZSaveValue = ""
    SwRadioButton385.ZTableName = Nothing
    '
    'SwRadioButton386
    '
    Me.SwRadioButton386.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
    Me.SwRadioButton386.Location = New System.Drawing.Point(248, 0)
    Me.SwRadioButton386.Name = "SwRadioButton386"
    Me.SwRadioButton386.Size = New System.Drawing.Size(40, 32)
    Me.SwRadioButton386.TabIndex = 63
    Me.SwRadioButton386.Text = "7"
    Me.SwRadioButton386.UseVisualStyleBackColor = False
    SwRadioButton386.ZCheckedColor = Global.Melralin.Solutions.swWindowControls.swRadioButton.CheckedColors.Black
    SwRadioButton386.ZColumnName = ""
    SwRadioButton386.ZControlId = 0
    SwRadioButton386.ZDatabaseValue = ""
    SwRadioButton386.ZFamily = 0
    SwRadioButton386.ZIsKey = False
    SwRadioButton386.ZSaveValue = ""
    SwRadioButton386.ZTableName = Nothing
    '
    'SwRadioButton387
    '
    Me.SwRadioButton387.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
    Me.SwRadioButton387.Location = New System.Drawing.Point(216, 0)
    Me.SwRadioButton387.Name = "SwRadioButton387"
    Me.SwRadioButton387.Size = New System.Drawing.Size(32, 32)
    Me.SwRadioButton387.TabIndex = 62
End Sub

End Class
