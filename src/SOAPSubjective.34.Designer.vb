Partial Public Class SOAPSubjective
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

    <DebuggerStepThrough()> Private Sub InitializeComponentPart25()
			Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SOAPSubjective))
			'
			'SwRadioButton307
			'
			Me.SwRadioButton307.Name = "SwRadioButton307"
			Me.SwRadioButton307.Size = New System.Drawing.Size(32, 32)
			Me.SwRadioButton307.TabIndex = 60
			Me.SwRadioButton307.Text = "0"
			Me.SwRadioButton307.UseVisualStyleBackColor = False
			Me.SwRadioButton307.ZCheckedColor = -1
			Me.SwRadioButton307.ZColumnName = ""
			Me.SwRadioButton307.ZControlId = 0
			Me.SwRadioButton307.ZDatabaseValue = ""
			Me.SwRadioButton307.ZFamily = 1
			Me.SwRadioButton307.ZIsKey = False
			Me.SwRadioButton307.ZSaveValue = ""
			Me.SwRadioButton307.ZTableName = Nothing
			'
			'SwRadioButton308
			'
			Me.SwRadioButton308.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
			Me.SwRadioButton308.Location = New System.Drawing.Point(104, 0)
			Me.SwRadioButton308.Name = "SwRadioButton308"
			Me.SwRadioButton308.Size = New System.Drawing.Size(40, 32)
			Me.SwRadioButton308.TabIndex = 59
			Me.SwRadioButton308.Text = "3"
			Me.SwRadioButton308.UseVisualStyleBackColor = False
			Me.SwRadioButton308.ZCheckedColor = -1
			Me.SwRadioButton308.ZColumnName = ""
			Me.SwRadioButton308.ZControlId = 0
			Me.SwRadioButton308.ZDatabaseValue = ""
			Me.SwRadioButton308.ZFamily = 0
			Me.SwRadioButton308.ZIsKey = False
			Me.SwRadioButton308.ZSaveValue = ""
			Me.SwRadioButton308.ZTableName = Nothing
			'
			'SwLabel73
			'
			Me.SwLabel73.BackColor = System.Drawing.Color.Transparent
			Me.SwLabel73.Location = New System.Drawing.Point(8, 32)
			Me.SwLabel73.Name = "SwLabel73"
			Me.SwLabel73.Size = New System.Drawing.Size(104, 32)
			Me.SwLabel73.TabIndex = 164
			Me.SwLabel73.Text = "Pain Today:"
			Me.SwLabel73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
			Me.SwLabel73.ZControlId = 0
			'
			'pnlF12
			'
			Me.pnlF12.BackColor = System.Drawing.Color.Transparent
			Me.pnlF12.Controls.Add(Me.SwRadioButton309)
			Me.pnlF12.Controls.Add(Me.SwRadioButton310)
			Me.pnlF12.Controls.Add(Me.SwRadioButton311)
			Me.pnlF12.Location = New System.Drawing.Point(136, 0)
			Me.pnlF12.Name = "pnlF12"
			Me.pnlF12.Size = New System.Drawing.Size(232, 32)
			Me.pnlF12.TabIndex = 143
			Me.pnlF12.ZColumnName = ""
			Me.pnlF12.ZPanelType = 1
			'
			'SwRadioButton309
			'
			Me.SwRadioButton309.BackColor = System.Drawing.Color.Transparent
			Me.SwRadioButton309.Location = New System.Drawing.Point(152, 0)
			Me.SwRadioButton309.Name = "SwRadioButton309"
			Me.SwRadioButton309.Size = New System.Drawing.Size(77, 32)
			Me.SwRadioButton309.TabIndex = 47
			Me.SwRadioButton309.Text = "Worse"
			Me.SwRadioButton309.UseVisualStyleBackColor = False
			Me.SwRadioButton309.ZCheckedColor = 3
			Me.SwRadioButton309.ZColumnName = ""
			Me.SwRadioButton309.ZControlId = 0
			Me.SwRadioButton309.ZDatabaseValue = "Worse"
			Me.SwRadioButton309.ZFamily = 0
			Me.SwRadioButton309.ZIsKey = False
			Me.SwRadioButton309.ZSaveValue = ""
			Me.SwRadioButton309.ZTableName = Nothing
			'
			'SwRadioButton310
			'
			Me.SwRadioButton310.BackColor = System.Drawing.Color.Transparent
			Me.SwRadioButton310.Location = New System.Drawing.Point(72, 0)
			Me.SwRadioButton310.Name = "SwRadioButton310"
			Me.SwRadioButton310.Size = New System.Drawing.Size(80, 32)
			Me.SwRadioButton310.TabIndex = 46
			Me.SwRadioButton310.Text = "Same"
			Me.SwRadioButton310.UseVisualStyleBackColor = False
			Me.SwRadioButton310.ZCheckedColor = 2
			Me.SwRadioButton310.ZColumnName = ""
			Me.SwRadioButton310.ZControlId = 0
			Me.SwRadioButton310.ZDatabaseValue = "Same"
			Me.SwRadioButton310.ZFamily = 0
			Me.SwRadioButton310.ZIsKey = False
			Me.SwRadioButton310.ZSaveValue = ""
			Me.SwRadioButton310.ZTableName = Nothing
			'
			'SwRadioButton311
			'
			Me.SwRadioButton311.BackColor = System.Drawing.Color.Transparent
			Me.SwRadioButton311.Location = New System.Drawing.Point(0, 0)
			Me.SwRadioButton311.Name = "SwRadioButton311"
			Me.SwRadioButton311.Size = New System.Drawing.Size(80, 32)
			Me.SwRadioButton311.TabIndex = 45
			Me.SwRadioButton311.Text = "Better"
			Me.SwRadioButton311.UseVisualStyleBackColor = False
			Me.SwRadioButton311.ZCheckedColor = 1
			Me.SwRadioButton311.ZColumnName = ""
			Me.SwRadioButton311.ZControlId = 0
			Me.SwRadioButton311.ZDatabaseValue = "Better"
			Me.SwRadioButton311.ZFamily = 1
			Me.SwRadioButton311.ZIsKey = False
			Me.SwRadioButton311.ZSaveValue = ""
			Me.SwRadioButton311.ZTableName = Nothing
			'
			'XpComplaint11
			'
			Me.XpComplaint11.Anchor = System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
			Me.XpComplaint11.AnimationRate = 50
			Me.XpComplaint11.BackColor = System.Drawing.Color.Transparent
			Me.XpComplaint11.CaptionCornerType = UIComponents.CornerType.DownRight
			Me.XpComplaint11.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
			Me.XpComplaint11.CaptionGradient.Start = System.Drawing.Color.White
			Me.XpComplaint11.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
			Me.XpComplaint11.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
			Me.XpComplaint11.Controls.Add(Me.ItemLayoutPanel11)
			Me.XpComplaint11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.XpComplaint11.ForeColor = System.Drawing.SystemColors.WindowText
			Me.XpComplaint11.HorzAlignment = System.Drawing.StringAlignment.Near
			Me.XpComplaint11.ImageItems.ImageSet = Nothing
			Me.XpComplaint11.Location = New System.Drawing.Point(8, 1056)
			Me.XpComplaint11.Name = "XpComplaint11"
			Me.XpComplaint11.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
			Me.XpComplaint11.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
			Me.XpComplaint11.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
			Me.XpComplaint11.Size = New System.Drawing.Size(639, 100)
			Me.XpComplaint11.TabIndex = 19
			Me.XpComplaint11.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
			Me.XpComplaint11.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
			Me.XpComplaint11.VertAlignment = System.Drawing.StringAlignment.Center
			'
			'ItemLayoutPanel11
			'
			Me.ItemLayoutPanel11.AutoSize = True
			Me.ItemLayoutPanel11.BackColor = System.Drawing.Color.Transparent
			Me.ItemLayoutPanel11.BackgroundStyle = UIComponents.BackgroundStyle.Flat
			Me.ItemLayoutPanel11.Controls.Add(Me.pbShowDetails11)
			Me.ItemLayoutPanel11.Controls.Add(Me.pbComplaintDetails11)
			Me.ItemLayoutPanel11.Controls.Add(Me.SwLabel19)
			Me.ItemLayoutPanel11.Controls.Add(Me.SwLabel20)
			Me.ItemLayoutPanel11.Controls.Add(Me.pnlP11)
			Me.ItemLayoutPanel11.Controls.Add(Me.SwLabel21)
			Me.ItemLayoutPanel11.Controls.Add(Me.pnlF11)
			Me.ItemLayoutPanel11.Dock = System.Windows.Forms.DockStyle.Fill
			Me.ItemLayoutPanel11.Location = New System.Drawing.Point(2, 35)
			Me.ItemLayoutPanel11.Name = "ItemLayoutPanel11"
			Me.ItemLayoutPanel11.PanelGradient = CType(resources.GetObject("ItemLayoutPanel11.PanelGradient"), UIComponents.GradientColor)
			Me.ItemLayoutPanel11.Size = New System.Drawing.Size(635, 72)
			Me.ItemLayoutPanel11.TabIndex = 145
			'
			'pbShowDetails11
			'
			Me.pbShowDetails11.Location = New System.Drawing.Point(392, 4)
			Me.pbShowDetails11.Name = "pbShowDetails11"
			Me.pbShowDetails11.Size = New System.Drawing.Size(112, 24)
			Me.pbShowDetails11.TabIndex = 170
			Me.pbShowDetails11.Text = "Show Details"
			Me.pbShowDetails11.ZControlId = 0
			'
			'pbComplaintDetails11
			'
			Me.pbComplaintDetails11.Location = New System.Drawing.Point(520, 4)
			Me.pbComplaintDetails11.Name = "pbComplaintDetails11"
			Me.pbComplaintDetails11.Size = New System.Drawing.Size(104, 24)
			Me.pbComplaintDetails11.TabIndex = 168
			Me.pbComplaintDetails11.Text = "Edit Details"
			Me.pbComplaintDetails11.ZControlId = 0
			'
			'SwLabel19
			'
			Me.SwLabel19.BackColor = System.Drawing.Color.Transparent
			Me.SwLabel19.Location = New System.Drawing.Point(8, 0)
			Me.SwLabel19.Name = "SwLabel19"
			Me.SwLabel19.Size = New System.Drawing.Size(72, 32)
			Me.SwLabel19.TabIndex = 167
			Me.SwLabel19.Text = "Feeling:"
			Me.SwLabel19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
			Me.SwLabel19.ZControlId = 0
			'
			'SwLabel20
			'
			Me.SwLabel20.BackColor = System.Drawing.Color.Transparent
			Me.SwLabel20.Location = New System.Drawing.Point(536, 32)
			Me.SwLabel20.Name = "SwLabel20"
			Me.SwLabel20.Size = New System.Drawing.Size(112, 32)
			Me.SwLabel20.TabIndex = 166
			Me.SwLabel20.Text = "(Excruciating)"
			Me.SwLabel20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
			Me.SwLabel20.ZControlId = 0
			'
			'pnlP11
			'
			Me.pnlP11.BackColor = System.Drawing.Color.Transparent
			Me.pnlP11.Controls.Add(Me.SwPanel26)
			Me.pnlP11.Controls.Add(Me.SwPanel30)
			Me.pnlP11.Controls.Add(Me.SwPanel34)
			Me.pnlP11.Controls.Add(Me.SwRadioButton1)
			Me.pnlP11.Controls.Add(Me.SwRadioButton2)
			Me.pnlP11.Controls.Add(Me.SwRadioButton5)
			Me.pnlP11.Controls.Add(Me.SwRadioButton8)
			Me.pnlP11.Controls.Add(Me.SwRadioButton11)
			Me.pnlP11.Controls.Add(Me.SwRadioButton14)
			Me.pnlP11.Controls.Add(Me.SwRadioButton17)
			Me.pnlP11.Controls.Add(Me.SwRadioButton20)
			Me.pnlP11.Controls.Add(Me.SwRadioButton23)
			Me.pnlP11.Controls.Add(Me.SwRadioButton26)
			Me.pnlP11.Controls.Add(Me.SwRadioButton29)
			Me.pnlP11.Location = New System.Drawing.Point(128, 32)
			Me.pnlP11.Name = "pnlP11"
			Me.pnlP11.Size = New System.Drawing.Size(416, 32)
			Me.pnlP11.TabIndex = 165
			Me.pnlP11.ZColumnName = ""
			Me.pnlP11.ZPanelType = 1
			'
			'SwPanel26
			'
			Me.SwPanel26.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
			Me.SwPanel26.Location = New System.Drawing.Point(0, 0)
			Me.SwPanel26.Name = "SwPanel26"
			Me.SwPanel26.Size = New System.Drawing.Size(8, 32)
			Me.SwPanel26.TabIndex = 67
			Me.SwPanel26.ZColumnName = ""
			Me.SwPanel26.ZPanelType = 1
			'
			'SwPanel30
			'
			Me.SwPanel30.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
			Me.SwPanel30.Location = New System.Drawing.Point(144, 0)
			Me.SwPanel30.Name = "SwPanel30"
			Me.SwPanel30.Size = New System.Drawing.Size(8, 32)
			Me.SwPanel30.TabIndex = 169
			Me.SwPanel30.ZColumnName = ""
			Me.SwPanel30.ZPanelType = 1
			'
			'SwPanel34
			'
			Me.SwPanel34.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
			Me.SwPanel34.Location = New System.Drawing.Point(288, 0)
			Me.SwPanel34.Name = "SwPanel34"
			Me.SwPanel34.Size = New System.Drawing.Size(8, 32)
			Me.SwPanel34.TabIndex = 169
			Me.SwPanel34.ZColumnName = ""
			Me.SwPanel34.ZPanelType = 1
			'
			'SwRadioButton1
			'
			Me.SwRadioButton1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
			Me.SwRadioButton1.Location = New System.Drawing.Point(296, 0)
			Me.SwRadioButton1.Name = "SwRadioButton1"
			Me.SwRadioButton1.Size = New System.Drawing.Size(32, 32)
			Me.SwRadioButton1.TabIndex = 64
			Me.SwRadioButton1.Text = "8"
			Me.SwRadioButton1.UseVisualStyleBackColor = False
			Me.SwRadioButton1.ZCheckedColor = -1
			Me.SwRadioButton1.ZColumnName = ""
			Me.SwRadioButton1.ZControlId = 0
			Me.SwRadioButton1.ZDatabaseValue = ""
			Me.SwRadioButton1.ZFamily = 0
			Me.SwRadioButton1.ZIsKey = False
			Me.SwRadioButton1.ZSaveValue = ""
			Me.SwRadioButton1.ZTableName = Nothing
			'
			'SwRadioButton2
			'
			Me.SwRadioButton2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
			Me.SwRadioButton2.Location = New System.Drawing.Point(360, 0)
			Me.SwRadioButton2.Name = "SwRadioButton2"
			Me.SwRadioButton2.Size = New System.Drawing.Size(48, 32)
			Me.SwRadioButton2.TabIndex = 66
			Me.SwRadioButton2.Text = "10"
			Me.SwRadioButton2.UseVisualStyleBackColor = False
			Me.SwRadioButton2.ZCheckedColor = -1
			Me.SwRadioButton2.ZColumnName = ""
			Me.SwRadioButton2.ZControlId = 0
			Me.SwRadioButton2.ZDatabaseValue = ""
			Me.SwRadioButton2.ZFamily = 0
			Me.SwRadioButton2.ZIsKey = False
			Me.SwRadioButton2.ZSaveValue = ""
			Me.SwRadioButton2.ZTableName = Nothing
			'
			'SwRadioButton5
			'
			Me.SwRadioButton5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
			Me.SwRadioButton5.Location = New System.Drawing.Point(328, 0)
			Me.SwRadioButton5.Name = "SwRadioButton5"
			Me.SwRadioButton5.Size = New System.Drawing.Size(32, 32)
			Me.SwRadioButton5.TabIndex = 65
			Me.SwRadioButton5.Text = "9"
			Me.SwRadioButton5.UseVisualStyleBackColor = False
			Me.SwRadioButton5.ZCheckedColor = -1
			Me.SwRadioButton5.ZColumnName = ""
			Me.SwRadioButton5.ZControlId = 0
			Me.SwRadioButton5.ZDatabaseValue = ""
			Me.SwRadioButton5.ZFamily = 0
			Me.SwRadioButton5.ZIsKey = False
			Me.SwRadioButton5.ZSaveValue = ""
			Me.SwRadioButton5.ZTableName = Nothing
			'
			'SwRadioButton8
			'
			Me.SwRadioButton8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
			Me.SwRadioButton8.Location = New System.Drawing.Point(152, 0)
			Me.SwRadioButton8.Name = "SwRadioButton8"
			Me.SwRadioButton8.Size = New System.Drawing.Size(32, 32)
			Me.SwRadioButton8.TabIndex = 60
			Me.SwRadioButton8.Text = "4"
			Me.SwRadioButton8.UseVisualStyleBackColor = False
			Me.SwRadioButton8.ZCheckedColor = -1
			Me.SwRadioButton8.ZColumnName = ""
			Me.SwRadioButton8.ZControlId = 0
			Me.SwRadioButton8.ZDatabaseValue = ""
			Me.SwRadioButton8.ZFamily = 0
			Me.SwRadioButton8.ZIsKey = False
			Me.SwRadioButton8.ZSaveValue = ""
			Me.SwRadioButton8.ZTableName = Nothing
			'
			'SwRadioButton11
			'
			Me.SwRadioButton11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
			Me.SwRadioButton11.Location = New System.Drawing.Point(248, 0)
			Me.SwRadioButton11.Name = "SwRadioButton11"
			Me.SwRadioButton11.Size = New System.Drawing.Size(40, 32)
			Me.SwRadioButton11.TabIndex = 63
			Me.SwRadioButton11.Text = "7"
			Me.SwRadioButton11.UseVisualStyleBackColor = False
			Me.SwRadioButton11.ZCheckedColor = -1
			Me.SwRadioButton11.ZColumnName = ""
			Me.SwRadioButton11.ZControlId = 0
			Me.SwRadioButton11.ZDatabaseValue = ""
			Me.SwRadioButton11.ZFamily = 0
			Me.SwRadioButton11.ZIsKey = False
			Me.SwRadioButton11.ZSaveValue = ""
			Me.SwRadioButton11.ZTableName = Nothing
			'
			'SwRadioButton14
			'
			Me.SwRadioButton14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
			Me.SwRadioButton14.Location = New System.Drawing.Point(216, 0)
			Me.SwRadioButton14.Name = "SwRadioButton14"
			Me.SwRadioButton14.Size = New System.Drawing.Size(32, 32)
			Me.SwRadioButton14.TabIndex = 62
			Me.SwRadioButton14.Text = "6"
			Me.SwRadioButton14.UseVisualStyleBackColor = False
			Me.SwRadioButton14.ZCheckedColor = -1
			Me.SwRadioButton14.ZColumnName = ""
			Me.SwRadioButton14.ZControlId = 0
			Me.SwRadioButton14.ZDatabaseValue = ""
			Me.SwRadioButton14.ZFamily = 0
			Me.SwRadioButton14.ZIsKey = False
			Me.SwRadioButton14.ZSaveValue = ""
			Me.SwRadioButton14.ZTableName = Nothing
			'
			'SwRadioButton17
			'
			Me.SwRadioButton17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
			Me.SwRadioButton17.Location = New System.Drawing.Point(184, 0)
			Me.SwRadioButton17.Name = "SwRadioButton17"
			Me.SwRadioButton17.Size = New System.Drawing.Size(32, 32)
			Me.SwRadioButton17.TabIndex = 61
			Me.SwRadioButton17.Text = "5"
			Me.SwRadioButton17.UseVisualStyleBackColor = False
			Me.SwRadioButton17.ZCheckedColor = -1
			Me.SwRadioButton17.ZColumnName = ""
			Me.SwRadioButton17.ZControlId = 0
			Me.SwRadioButton17.ZDatabaseValue = ""
			Me.SwRadioButton17.ZFamily = 0
			Me.SwRadioButton17.ZIsKey = False
			Me.SwRadioButton17.ZSaveValue = ""
			Me.SwRadioButton17.ZTableName = Nothing
			'
			'SwRadioButton20
			'
			Me.SwRadioButton20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
			Me.SwRadioButton20.Location = New System.Drawing.Point(40, 0)
			Me.SwRadioButton20.Name = "SwRadioButton20"
			Me.SwRadioButton20.Size = New System.Drawing.Size(32, 32)
			Me.SwRadioButton20.TabIndex = 57
			Me.SwRadioButton20.Text = "1"
			Me.SwRadioButton20.UseVisualStyleBackColor = False
			Me.SwRadioButton20.ZCheckedColor = -1
			Me.SwRadioButton20.ZColumnName = ""
			Me.SwRadioButton20.ZControlId = 0
			Me.SwRadioButton20.ZDatabaseValue = ""
			Me.SwRadioButton20.ZFamily = 0
			Me.SwRadioButton20.ZIsKey = False
			Me.SwRadioButton20.ZSaveValue = ""
			Me.SwRadioButton20.ZTableName = Nothing
			'
			'SwRadioButton23
			'
			Me.SwRadioButton23.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
			Me.SwRadioButton23.Location = New System.Drawing.Point(72, 0)
			Me.SwRadioButton23.Name = "SwRadioButton23"
			Me.SwRadioButton23.Size = New System.Drawing.Size(32, 32)
			Me.SwRadioButton23.TabIndex = 58
			Me.SwRadioButton23.Text = "2"
			Me.SwRadioButton23.UseVisualStyleBackColor = False
			Me.SwRadioButton23.ZCheckedColor = -1
			Me.SwRadioButton23.ZColumnName = ""
			Me.SwRadioButton23.ZControlId = 0
			Me.SwRadioButton23.ZDatabaseValue = ""
			Me.SwRadioButton23.ZFamily = 0
			Me.SwRadioButton23.ZIsKey = False
			Me.SwRadioButton23.ZSaveValue = ""
			Me.SwRadioButton23.ZTableName = Nothing
			'
			'SwRadioButton26
			'
			Me.SwRadioButton26.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
			Me.SwRadioButton26.Location = New System.Drawing.Point(8, 0)
			Me.SwRadioButton26.Name = "SwRadioButton26"
			Me.SwRadioButton26.Size = New System.Drawing.Size(32, 32)
			Me.SwRadioButton26.TabIndex = 60
			Me.SwRadioButton26.Text = "0"
			Me.SwRadioButton26.UseVisualStyleBackColor = False
			Me.SwRadioButton26.ZCheckedColor = -1
			Me.SwRadioButton26.ZColumnName = ""
			Me.SwRadioButton26.ZControlId = 0
			Me.SwRadioButton26.ZDatabaseValue = ""
			Me.SwRadioButton26.ZFamily = 1
			Me.SwRadioButton26.ZIsKey = False
			Me.SwRadioButton26.ZSaveValue = ""
			Me.SwRadioButton26.ZTableName = Nothing
			'
			'SwRadioButton29
			'
			Me.SwRadioButton29.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
			Me.SwRadioButton29.Location = New System.Drawing.Point(104, 0)
			Me.SwRadioButton29.Name = "SwRadioButton29"
			Me.SwRadioButton29.Size = New System.Drawing.Size(40, 32)
			Me.SwRadioButton29.TabIndex = 59
			Me.SwRadioButton29.Text = "3"
			Me.SwRadioButton29.UseVisualStyleBackColor = False
			Me.SwRadioButton29.ZCheckedColor = -1
			Me.SwRadioButton29.ZColumnName = ""
			Me.SwRadioButton29.ZControlId = 0
			Me.SwRadioButton29.ZDatabaseValue = ""
			Me.SwRadioButton29.ZFamily = 0
			Me.SwRadioButton29.ZIsKey = False
			Me.SwRadioButton29.ZSaveValue = ""
			Me.SwRadioButton29.ZTableName = Nothing
			'
			'SwLabel21
			'
			Me.SwLabel21.BackColor = System.Drawing.Color.Transparent
			Me.SwLabel21.Location = New System.Drawing.Point(8, 32)
			Me.SwLabel21.Name = "SwLabel21"
			Me.SwLabel21.Size = New System.Drawing.Size(104, 32)
			Me.SwLabel21.TabIndex = 164
			Me.SwLabel21.Text = "Pain Today:"
			Me.SwLabel21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
			Me.SwLabel21.ZControlId = 0
			'
			'pnlF11
			'
			Me.pnlF11.BackColor = System.Drawing.Color.Transparent
			Me.pnlF11.Controls.Add(Me.SwRadioButton32)
			Me.pnlF11.Controls.Add(Me.SwRadioButton35)
			Me.pnlF11.Controls.Add(Me.SwRadioButton38)
			Me.pnlF11.Location = New System.Drawing.Point(136, 0)
			Me.pnlF11.Name = "pnlF11"
			Me.pnlF11.Size = New System.Drawing.Size(232, 32)
			Me.pnlF11.TabIndex = 143
			Me.pnlF11.ZColumnName = ""
			Me.pnlF11.ZPanelType = 1
			'
			'SwRadioButton32
			'
			Me.SwRadioButton32.BackColor = System.Drawing.Color.Transparent
			Me.SwRadioButton32.Location = New System.Drawing.Point(152, 0)
			Me.SwRadioButton32.Name = "SwRadioButton32"
			Me.SwRadioButton32.Size = New System.Drawing.Size(77, 32)
			Me.SwRadioButton32.TabIndex = 47
			Me.SwRadioButton32.Text = "Worse"
			Me.SwRadioButton32.UseVisualStyleBackColor = False
			Me.SwRadioButton32.ZCheckedColor = 3
			Me.SwRadioButton32.ZColumnName = ""
			Me.SwRadioButton32.ZControlId = 0
			Me.SwRadioButton32.ZDatabaseValue = "Worse"
			Me.SwRadioButton32.ZFamily = 0
			Me.SwRadioButton32.ZIsKey = False
			Me.SwRadioButton32.ZSaveValue = ""
			Me.SwRadioButton32.ZTableName = Nothing
			'
			'SwRadioButton35
			'
			Me.SwRadioButton35.BackColor = System.Drawing.Color.Transparent
			Me.SwRadioButton35.Location = New System.Drawing.Point(72, 0)
			Me.SwRadioButton35.Name = "SwRadioButton35"
			Me.SwRadioButton35.Size = New System.Drawing.Size(80, 32)
			Me.SwRadioButton35.TabIndex = 46
			Me.SwRadioButton35.Text = "Same"
			Me.SwRadioButton35.UseVisualStyleBackColor = False
			Me.SwRadioButton35.ZCheckedColor = 2
			Me.SwRadioButton35.ZColumnName = ""
			Me.SwRadioButton35.ZControlId = 0
			Me.SwRadioButton35.ZDatabaseValue = "Same"
			Me.SwRadioButton35.ZFamily = 0
			Me.SwRadioButton35.ZIsKey = False
			Me.SwRadioButton35.ZSaveValue = ""
			Me.SwRadioButton35.ZTableName = Nothing
			'
			'SwRadioButton38
			'
			Me.SwRadioButton38.BackColor = System.Drawing.Color.Transparent
			Me.SwRadioButton38.Location = New System.Drawing.Point(0, 0)
			Me.SwRadioButton38.Name = "SwRadioButton38"
			Me.SwRadioButton38.Size = New System.Drawing.Size(80, 32)
			Me.SwRadioButton38.TabIndex = 45
			Me.SwRadioButton38.Text = "Better"
			Me.SwRadioButton38.UseVisualStyleBackColor = False
			Me.SwRadioButton38.ZCheckedColor = 1
			Me.SwRadioButton38.ZColumnName = ""
			Me.SwRadioButton38.ZControlId = 0
			Me.SwRadioButton38.ZDatabaseValue = "Better"
			Me.SwRadioButton38.ZFamily = 1
			Me.SwRadioButton38.ZIsKey = False
			Me.SwRadioButton38.ZSaveValue = ""
			Me.SwRadioButton38.ZTableName = Nothing
			'
			'XpComplaint10
			'
			Me.XpComplaint10.Anchor = System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
			Me.XpComplaint10.AnimationRate = 50
			Me.XpComplaint10.BackColor = System.Drawing.Color.Transparent
			Me.XpComplaint10.CaptionCornerType = UIComponents.CornerType.DownRight
			Me.XpComplaint10.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
			Me.XpComplaint10.CaptionGradient.Start = System.Drawing.Color.White
			Me.XpComplaint10.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
			Me.XpComplaint10.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
			Me.XpComplaint10.Controls.Add(Me.ItemLayoutPanel10)
			Me.XpComplaint10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.XpComplaint10.ForeColor = System.Drawing.SystemColors.WindowText
			Me.XpComplaint10.HorzAlignment = System.Drawing.StringAlignment.Near
			Me.XpComplaint10.ImageItems.ImageSet = Nothing
			Me.XpComplaint10.Location = New System.Drawing.Point(8, 952)
			Me.XpComplaint10.Name = "XpComplaint10"
			Me.XpComplaint10.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
			Me.XpComplaint10.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
			Me.XpComplaint10.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
			Me.XpComplaint10.Size = New System.Drawing.Size(639, 100)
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
			Me.ItemLayoutPanel10.Controls.Add(Me.pbShowDetails10)
			Me.ItemLayoutPanel10.Controls.Add(Me.pbComplaintDetails10)
			Me.ItemLayoutPanel10.Controls.Add(Me.SwLabel47)
			Me.ItemLayoutPanel10.Controls.Add(Me.SwLabel48)
			Me.ItemLayoutPanel10.Controls.Add(Me.pnlP10)
			Me.ItemLayoutPanel10.Controls.Add(Me.SwLabel49)
			Me.ItemLayoutPanel10.Controls.Add(Me.pnlF10)
			Me.ItemLayoutPanel10.Dock = System.Windows.Forms.DockStyle.Fill
			Me.ItemLayoutPanel10.Location = New System.Drawing.Point(2, 35)
			Me.ItemLayoutPanel10.Name = "ItemLayoutPanel10"
			Me.ItemLayoutPanel10.PanelGradient = CType(resources.GetObject("ItemLayoutPanel10.PanelGradient"), UIComponents.GradientColor)
			Me.ItemLayoutPanel10.Size = New System.Drawing.Size(635, 72)
			Me.ItemLayoutPanel10.TabIndex = 145
			'
			'pbShowDetails10
			'
			Me.pbShowDetails10.Location = New System.Drawing.Point(392, 4)
			Me.pbShowDetails10.Name = "pbShowDetails10"
			Me.pbShowDetails10.Size = New System.Drawing.Size(112, 24)
			Me.pbShowDetails10.TabIndex = 170
			Me.pbShowDetails10.Text = "Show Details"
			Me.pbShowDetails10.ZControlId = 0
			'
			'pbComplaintDetails10
			'
			Me.pbComplaintDetails10.Location = New System.Drawing.Point(520, 4)
			Me.pbComplaintDetails10.Name = "pbComplaintDetails10"
			Me.pbComplaintDetails10.Size = New System.Drawing.Size(104, 24)
			Me.pbComplaintDetails10.TabIndex = 168
			Me.pbComplaintDetails10.Text = "Edit Details"
			Me.pbComplaintDetails10.ZControlId = 0
			'
			'SwLabel47
			'
			Me.SwLabel47.BackColor = System.Drawing.Color.Transparent
			Me.SwLabel47.Location = New System.Drawing.Point(8, 0)
			Me.SwLabel47.Name = "SwLabel47"
			Me.SwLabel47.Size = New System.Drawing.Size(72, 32)
			Me.SwLabel47.TabIndex = 167
			Me.SwLabel47.Text = "Feeling:"
			Me.SwLabel47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
			Me.SwLabel47.ZControlId = 0
			'
			'SwLabel48
			'
			Me.SwLabel48.BackColor = System.Drawing.Color.Transparent
			Me.SwLabel48.Location = New System.Drawing.Point(536, 32)
			Me.SwLabel48.Name = "SwLabel48"
			Me.SwLabel48.Size = New System.Drawing.Size(112, 32)
			Me.SwLabel48.TabIndex = 166
			Me.SwLabel48.Text = "(Excruciating)"
			Me.SwLabel48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
			Me.SwLabel48.ZControlId = 0
			'
			'pnlP10
			'
			Me.pnlP10.BackColor = System.Drawing.Color.Transparent
			Me.pnlP10.Controls.Add(Me.SwPanel71)
			Me.pnlP10.Controls.Add(Me.SwPanel72)
			Me.pnlP10.Controls.Add(Me.SwPanel73)
			Me.pnlP10.Controls.Add(Me.SwRadioButton214)
			Me.pnlP10.Controls.Add(Me.SwRadioButton215)
			Me.pnlP10.Controls.Add(Me.SwRadioButton216)
			Me.pnlP10.Controls.Add(Me.SwRadioButton217)
			Me.pnlP10.Controls.Add(Me.SwRadioButton218)
			Me.pnlP10.Controls.Add(Me.SwRadioButton219)
			Me.pnlP10.Controls.Add(Me.SwRadioButton220)
			Me.pnlP10.Controls.Add(Me.SwRadioButton221)
			Me.pnlP10.Controls.Add(Me.SwRadioButton222)
			Me.pnlP10.Controls.Add(Me.SwRadioButton223)
			Me.pnlP10.Controls.Add(Me.SwRadioButton224)
			Me.pnlP10.Location = New System.Drawing.Point(128, 32)
			Me.pnlP10.Name = "pnlP10"
			Me.pnlP10.Size = New System.Drawing.Size(416, 32)
			Me.pnlP10.TabIndex = 165
			Me.pnlP10.ZColumnName = ""
			Me.pnlP10.ZPanelType = 1
			'
			'SwPanel71
			'
			Me.SwPanel71.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
			Me.SwPanel71.Location = New System.Drawing.Point(0, 0)
			Me.SwPanel71.Name = "SwPanel71"
			Me.SwPanel71.Size = New System.Drawing.Size(8, 32)
			Me.SwPanel71.TabIndex = 67
			Me.SwPanel71.ZColumnName = ""
			Me.SwPanel71.ZPanelType = 1
			'
			'SwPanel72
			'
			Me.SwPanel72.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
			Me.SwPanel72.Location = New System.Drawing.Point(144, 0)
			Me.SwPanel72.Name = "SwPanel72"
			Me.SwPanel72.Size = New System.Drawing.Size(8, 32)
			Me.SwPanel72.TabIndex = 169
			Me.SwPanel72.ZColumnName = ""
			Me.SwPanel72.ZPanelType = 1
			'
			'SwPanel73
			'
			Me.SwPanel73.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
			Me.SwPanel73.Location = New System.Drawing.Point(288, 0)
			Me.SwPanel73.Name = "SwPanel73"
			Me.SwPanel73.Size = New System.Drawing.Size(8, 32)
			Me.SwPanel73.TabIndex = 169
			Me.SwPanel73.ZColumnName = ""
			Me.SwPanel73.ZPanelType = 1
			'
			'SwRadioButton214
			'
			Me.SwRadioButton214.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
			Me.SwRadioButton214.Location = New System.Drawing.Point(296, 0)
			Me.SwRadioButton214.Name = "SwRadioButton214"
			Me.SwRadioButton214.Size = New System.Drawing.Size(32, 32)
			Me.SwRadioButton214.TabIndex = 64
			Me.SwRadioButton214.Text = "8"
			Me.SwRadioButton214.UseVisualStyleBackColor = False
			Me.SwRadioButton214.ZCheckedColor = -1
			Me.SwRadioButton214.ZColumnName = ""
			Me.SwRadioButton214.ZControlId = 0
			Me.SwRadioButton214.ZDatabaseValue = ""
			Me.SwRadioButton214.ZFamily = 0
			Me.SwRadioButton214.ZIsKey = False
			Me.SwRadioButton214.ZSaveValue = ""
			Me.SwRadioButton214.ZTableName = Nothing
			'
			'SwRadioButton215
			'
			Me.SwRadioButton215.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
			Me.SwRadioButton215.Location = New System.Drawing.Point(360, 0)
			Me.SwRadioButton215.Name = "SwRadioButton215"
			Me.SwRadioButton215.Size = New System.Drawing.Size(48, 32)
			Me.SwRadioButton215.TabIndex = 66
			Me.SwRadioButton215.Text = "10"
			Me.SwRadioButton215.UseVisualStyleBackColor = False
			Me.SwRadioButton215.ZCheckedColor = -1
			Me.SwRadioButton215.ZColumnName = ""
			Me.SwRadioButton215.ZControlId = 0
			Me.SwRadioButton215.ZDatabaseValue = ""
			Me.SwRadioButton215.ZFamily = 0
			Me.SwRadioButton215.ZIsKey = False
			Me.SwRadioButton215.ZSaveValue = ""
			Me.SwRadioButton215.ZTableName = Nothing
			'
			'SwRadioButton216
			'
			Me.SwRadioButton216.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
			Me.SwRadioButton216.Location = New System.Drawing.Point(328, 0)
			Me.SwRadioButton216.Name = "SwRadioButton216"
			Me.SwRadioButton216.Size = New System.Drawing.Size(32, 32)
			Me.SwRadioButton216.TabIndex = 65
			Me.SwRadioButton216.Text = "9"
			Me.SwRadioButton216.UseVisualStyleBackColor = False
			Me.SwRadioButton216.ZCheckedColor = -1
			Me.SwRadioButton216.ZColumnName = ""
			Me.SwRadioButton216.ZControlId = 0
			Me.SwRadioButton216.ZDatabaseValue = ""
			Me.SwRadioButton216.ZFamily = 0
			Me.SwRadioButton216.ZIsKey = False
			Me.SwRadioButton216.ZSaveValue = ""
			Me.SwRadioButton216.ZTableName = Nothing
			'
			'SwRadioButton217
			'
			Me.SwRadioButton217.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
			Me.SwRadioButton217.Location = New System.Drawing.Point(152, 0)
			Me.SwRadioButton217.Name = "SwRadioButton217"
			Me.SwRadioButton217.Size = New System.Drawing.Size(32, 32)
			Me.SwRadioButton217.TabIndex = 60
			Me.SwRadioButton217.Text = "4"
			Me.SwRadioButton217.UseVisualStyleBackColor = False
			Me.SwRadioButton217.ZCheckedColor = -1
			Me.SwRadioButton217.ZColumnName = ""
			Me.SwRadioButton217.ZControlId = 0
			Me.SwRadioButton217.ZDatabaseValue = ""
			Me.SwRadioButton217.ZFamily = 0
			Me.SwRadioButton217.ZIsKey = False
			Me.SwRadioButton217.ZSaveValue = ""
			Me.SwRadioButton217.ZTableName = Nothing
			'
			'SwRadioButton218
			'
			Me.SwRadioButton218.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
			Me.SwRadioButton218.Location = New System.Drawing.Point(248, 0)
			Me.SwRadioButton218.Name = "SwRadioButton218"
			Me.SwRadioButton218.Size = New System.Drawing.Size(40, 32)
			Me.SwRadioButton218.TabIndex = 63
			Me.SwRadioButton218.Text = "7"
			Me.SwRadioButton218.UseVisualStyleBackColor = False
			Me.SwRadioButton218.ZCheckedColor = -1
			Me.SwRadioButton218.ZColumnName = ""
			Me.SwRadioButton218.ZControlId = 0
			Me.SwRadioButton218.ZDatabaseValue = ""
			Me.SwRadioButton218.ZFamily = 0
			Me.SwRadioButton218.ZIsKey = False
			Me.SwRadioButton218.ZSaveValue = ""
			Me.SwRadioButton218.ZTableName = Nothing
			'
			'SwRadioButton219
			'
			Me.SwRadioButton219.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
			Me.SwRadioButton219.Location = New System.Drawing.Point(216, 0)
			Me.SwRadioButton219.Name = "SwRadioButton219"
			Me.SwRadioButton219.Size = New System.Drawing.Size(32, 32)
			Me.SwRadioButton219.TabIndex = 62
			Me.SwRadioButton219.Text = "6"
			Me.SwRadioButton219.UseVisualStyleBackColor = False
			Me.SwRadioButton219.ZCheckedColor = -1
			Me.SwRadioButton219.ZColumnName = ""
			Me.SwRadioButton219.ZControlId = 0
			Me.SwRadioButton219.ZDatabaseValue = ""
			Me.SwRadioButton219.ZFamily = 0
			Me.SwRadioButton219.ZIsKey = False
			Me.SwRadioButton219.ZSaveValue = ""
			Me.SwRadioButton219.ZTableName = Nothing
			'
			'SwRadioButton220
			'
			Me.SwRadioButton220.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
			Me.SwRadioButton220.Location = New System.Drawing.Point(184, 0)
			Me.SwRadioButton220.Name = "SwRadioButton220"
			Me.SwRadioButton220.Size = New System.Drawing.Size(32, 32)
			Me.SwRadioButton220.TabIndex = 61
			Me.SwRadioButton220.Text = "5"
			Me.SwRadioButton220.UseVisualStyleBackColor = False
			Me.SwRadioButton220.ZCheckedColor = -1
			Me.SwRadioButton220.ZColumnName = ""
			Me.SwRadioButton220.ZControlId = 0
			Me.SwRadioButton220.ZDatabaseValue = ""
			Me.SwRadioButton220.ZFamily = 0
			Me.SwRadioButton220.ZIsKey = False
			Me.SwRadioButton220.ZSaveValue = ""
			Me.SwRadioButton220.ZTableName = Nothing
			'
			'SwRadioButton221
			'
			Me.SwRadioButton221.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
			Me.SwRadioButton221.Location = New System.Drawing.Point(40, 0)
			Me.SwRadioButton221.Name = "SwRadioButton221"
			Me.SwRadioButton221.Size = New System.Drawing.Size(32, 32)
			Me.SwRadioButton221.TabIndex = 57
			Me.SwRadioButton221.Text = "1"
			Me.SwRadioButton221.UseVisualStyleBackColor = False
			Me.SwRadioButton221.ZCheckedColor = -1
			Me.SwRadioButton221.ZColumnName = ""
			Me.SwRadioButton221.ZControlId = 0
			Me.SwRadioButton221.ZDatabaseValue = ""
			Me.SwRadioButton221.ZFamily = 0
			Me.SwRadioButton221.ZIsKey = False
			Me.SwRadioButton221.ZSaveValue = ""
			Me.SwRadioButton221.ZTableName = Nothing
			'
			'SwRadioButton222
			'
			Me.SwRadioButton222.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
			Me.SwRadioButton222.Location = New System.Drawing.Point(72, 0)
			Me.SwRadioButton222.Name = "SwRadioButton222"
			Me.SwRadioButton222.Size = New System.Drawing.Size(32, 32)
			Me.SwRadioButton222.TabIndex = 58
			Me.SwRadioButton222.Text = "2"
			Me.SwRadioButton222.UseVisualStyleBackColor = False
			Me.SwRadioButton222.ZCheckedColor = -1
			Me.SwRadioButton222.ZColumnName = ""
			Me.SwRadioButton222.ZControlId = 0
			Me.SwRadioButton222.ZDatabaseValue = ""
			Me.SwRadioButton222.ZFamily = 0
			Me.SwRadioButton222.ZIsKey = False
			Me.SwRadioButton222.ZSaveValue = ""
			Me.SwRadioButton222.ZTableName = Nothing
			'
			'SwRadioButton223
			'
			Me.SwRadioButton223.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
			Me.SwRadioButton223.Location = New System.Drawing.Point(8, 0)
			Me.SwRadioButton223.Name = "SwRadioButton223"
			Me.SwRadioButton223.Size = New System.Drawing.Size(32, 32)
			Me.SwRadioButton223.TabIndex = 60
			Me.SwRadioButton223.Text = "0"
			Me.SwRadioButton223.UseVisualStyleBackColor = False
			Me.SwRadioButton223.ZCheckedColor = -1
			Me.SwRadioButton223.ZColumnName = ""
			Me.SwRadioButton223.ZControlId = 0
			Me.SwRadioButton223.ZDatabaseValue = ""
			Me.SwRadioButton223.ZFamily = 1
			Me.SwRadioButton223.ZIsKey = False
			Me.SwRadioButton223.ZSaveValue = ""
			Me.SwRadioButton223.ZTableName = Nothing
			'
			'SwRadioButton224
			'
			Me.SwRadioButton224.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
			Me.SwRadioButton224.Location = New System.Drawing.Point(104, 0)
			Me.SwRadioButton224.Name = "SwRadioButton224"
	End Sub

End Class
