''' -----------------------------------------------------------------------------
''' Project	 : SOAP
''' Class	 : SOAPSubjective
''' 
''' -----------------------------------------------------------------------------
''' <summary>
''' Summary of SOAPSubjective.
''' </summary>
Partial Class SOAPSubjective
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

    <DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(SOAPSubjective))
        Me.pnlP8.Controls.Add(Me.SwRadioButton191)
        Me.pnlP8.Controls.Add(Me.SwRadioButton192)
        Me.pnlP8.Controls.Add(Me.SwRadioButton193)
        Me.pnlP8.Controls.Add(Me.SwRadioButton194)
        Me.pnlP8.Controls.Add(Me.SwRadioButton195)
        Me.pnlP8.Controls.Add(Me.SwRadioButton196)
        Me.pnlP8.Location = New System.Drawing.Point(128, 32)
        Me.pnlP8.Name = "pnlP8"
        Me.pnlP8.Size = New System.Drawing.Size(416, 32)
        Me.pnlP8.TabIndex = 165
        Me.pnlP8.ZPanelType = 1
        Me.SwPanel61.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwPanel61.Location = New System.Drawing.Point(0, 0)
        Me.SwPanel61.Name = "SwPanel61"
        Me.SwPanel61.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel61.TabIndex = 67
        Me.SwPanel61.ZPanelType = 1
        Me.SwPanel62.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwPanel62.Location = New System.Drawing.Point(144, 0)
        Me.SwPanel62.Name = "SwPanel62"
        Me.SwPanel62.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel62.TabIndex = 169
        Me.SwPanel62.ZPanelType = 1
        Me.SwPanel63.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwPanel63.Location = New System.Drawing.Point(288, 0)
        Me.SwPanel63.Name = "SwPanel63"
        Me.SwPanel63.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel63.TabIndex = 169
        Me.SwPanel63.ZPanelType = 1
        Me.SwRadioButton186.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton186.Location = New System.Drawing.Point(296, 0)
        Me.SwRadioButton186.Name = "SwRadioButton186"
        Me.SwRadioButton186.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton186.TabIndex = 64
        Me.SwRadioButton186.Text = "8"
        Me.SwRadioButton186.ZCheckedColor = -1
        Me.SwRadioButton186.ZColumnName = ""
        Me.SwRadioButton186.ZControlId = 0
        Me.SwRadioButton186.ZDatabaseValue = ""
        Me.SwRadioButton186.ZFamily = 0
        Me.SwRadioButton186.ZIsKey = False
        Me.SwRadioButton186.ZSaveValue = ""
        Me.SwRadioButton186.ZTableName = Nothing
        Me.SwRadioButton187.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton187.Location = New System.Drawing.Point(360, 0)
        Me.SwRadioButton187.Name = "SwRadioButton187"
        Me.SwRadioButton187.Size = New System.Drawing.Size(48, 32)
        Me.SwRadioButton187.TabIndex = 66
        Me.SwRadioButton187.Text = "10"
        Me.SwRadioButton187.ZCheckedColor = -1
        Me.SwRadioButton187.ZColumnName = ""
        Me.SwRadioButton187.ZControlId = 0
        Me.SwRadioButton187.ZDatabaseValue = ""
        Me.SwRadioButton187.ZFamily = 0
        Me.SwRadioButton187.ZIsKey = False
        Me.SwRadioButton187.ZSaveValue = ""
        Me.SwRadioButton187.ZTableName = Nothing
        Me.SwRadioButton188.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton188.Location = New System.Drawing.Point(328, 0)
        Me.SwRadioButton188.Name = "SwRadioButton188"
        Me.SwRadioButton188.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton188.TabIndex = 65
        Me.SwRadioButton188.Text = "9"
        Me.SwRadioButton188.ZCheckedColor = -1
        Me.SwRadioButton188.ZColumnName = ""
        Me.SwRadioButton188.ZControlId = 0
        Me.SwRadioButton188.ZDatabaseValue = ""
        Me.SwRadioButton188.ZFamily = 0
        Me.SwRadioButton188.ZIsKey = False
        Me.SwRadioButton188.ZSaveValue = ""
        Me.SwRadioButton188.ZTableName = Nothing
        Me.SwRadioButton189.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton189.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton189.Name = "SwRadioButton189"
        Me.SwRadioButton189.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton189.TabIndex = 60
        Me.SwRadioButton189.Text = "4"
        Me.SwRadioButton189.ZCheckedColor = -1
        Me.SwRadioButton189.ZColumnName = ""
        Me.SwRadioButton189.ZControlId = 0
        Me.SwRadioButton189.ZDatabaseValue = ""
        Me.SwRadioButton189.ZFamily = 0
        Me.SwRadioButton189.ZIsKey = False
        Me.SwRadioButton189.ZSaveValue = ""
        Me.SwRadioButton189.ZTableName = Nothing
        Me.SwRadioButton190.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton190.Location = New System.Drawing.Point(248, 0)
        Me.SwRadioButton190.Name = "SwRadioButton190"
        Me.SwRadioButton190.Size = New System.Drawing.Size(40, 32)
        Me.SwRadioButton190.TabIndex = 63
        Me.SwRadioButton190.Text = "7"
        Me.SwRadioButton190.ZCheckedColor = -1
        Me.SwRadioButton190.ZColumnName = ""
        Me.SwRadioButton190.ZControlId = 0
        Me.SwRadioButton190.ZDatabaseValue = ""
        Me.SwRadioButton190.ZFamily = 0
        Me.SwRadioButton190.ZIsKey = False
        Me.SwRadioButton190.ZSaveValue = ""
        Me.SwRadioButton190.ZTableName = Nothing
        Me.SwRadioButton191.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton191.Location = New System.Drawing.Point(216, 0)
        Me.SwRadioButton191.Name = "SwRadioButton191"
        Me.SwRadioButton191.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton191.TabIndex = 62
        Me.SwRadioButton191.Text = "6"
        Me.SwRadioButton191.ZCheckedColor = -1
        Me.SwRadioButton191.ZColumnName = ""
        Me.SwRadioButton191.ZControlId = 0
        Me.SwRadioButton191.ZDatabaseValue = ""
        Me.SwRadioButton191.ZFamily = 0
        Me.SwRadioButton191.ZIsKey = False
        Me.SwRadioButton191.ZSaveValue = ""
        Me.SwRadioButton191.ZTableName = Nothing
        Me.SwRadioButton192.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton192.Location = New System.Drawing.Point(184, 0)
        Me.SwRadioButton192.Name = "SwRadioButton192"
        Me.SwRadioButton192.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton192.TabIndex = 61
        Me.SwRadioButton192.Text = "5"
        Me.SwRadioButton192.ZCheckedColor = -1
        Me.SwRadioButton192.ZColumnName = ""
        Me.SwRadioButton192.ZControlId = 0
        Me.SwRadioButton192.ZDatabaseValue = ""
        Me.SwRadioButton192.ZFamily = 0
        Me.SwRadioButton192.ZIsKey = False
        Me.SwRadioButton192.ZSaveValue = ""
        Me.SwRadioButton192.ZTableName = Nothing
        Me.SwRadioButton193.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton193.Location = New System.Drawing.Point(40, 0)
        Me.SwRadioButton193.Name = "SwRadioButton193"
        Me.SwRadioButton193.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton193.TabIndex = 57
        Me.SwRadioButton193.Text = "1"
        Me.SwRadioButton193.ZCheckedColor = -1
        Me.SwRadioButton193.ZColumnName = ""
        Me.SwRadioButton193.ZControlId = 0
        Me.SwRadioButton193.ZDatabaseValue = ""
        Me.SwRadioButton193.ZFamily = 0
        Me.SwRadioButton193.ZIsKey = False
        Me.SwRadioButton193.ZSaveValue = ""
        Me.SwRadioButton193.ZTableName = Nothing
        Me.SwRadioButton194.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton194.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton194.Name = "SwRadioButton194"
        Me.SwRadioButton194.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton194.TabIndex = 58
        Me.SwRadioButton194.Text = "2"
        Me.SwRadioButton194.ZCheckedColor = -1
        Me.SwRadioButton194.ZColumnName = ""
        Me.SwRadioButton194.ZControlId = 0
        Me.SwRadioButton194.ZDatabaseValue = ""
        Me.SwRadioButton194.ZFamily = 0
        Me.SwRadioButton194.ZIsKey = False
        Me.SwRadioButton194.ZSaveValue = ""
        Me.SwRadioButton194.ZTableName = Nothing
        Me.SwRadioButton195.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton195.Location = New System.Drawing.Point(8, 0)
        Me.SwRadioButton195.Name = "SwRadioButton195"
        Me.SwRadioButton195.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton195.TabIndex = 60
        Me.SwRadioButton195.Text = "0"
        Me.SwRadioButton195.ZCheckedColor = -1
        Me.SwRadioButton195.ZColumnName = ""
        Me.SwRadioButton195.ZControlId = 0
        Me.SwRadioButton195.ZDatabaseValue = ""
        Me.SwRadioButton195.ZFamily = 1
        Me.SwRadioButton195.ZIsKey = False
        Me.SwRadioButton195.ZSaveValue = ""
        Me.SwRadioButton195.ZTableName = Nothing
        Me.SwRadioButton196.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton196.Location = New System.Drawing.Point(104, 0)
        Me.SwRadioButton196.Name = "SwRadioButton196"
        Me.SwRadioButton196.Size = New System.Drawing.Size(40, 32)
        Me.SwRadioButton196.TabIndex = 59
        Me.SwRadioButton196.Text = "3"
        Me.SwRadioButton196.ZCheckedColor = -1
        Me.SwRadioButton196.ZColumnName = ""
        Me.SwRadioButton196.ZControlId = 0
        Me.SwRadioButton196.ZDatabaseValue = ""
        Me.SwRadioButton196.ZFamily = 0
        Me.SwRadioButton196.ZIsKey = False
        Me.SwRadioButton196.ZSaveValue = ""
        Me.SwRadioButton196.ZTableName = Nothing
        Me.SwLabel43.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel43.Location = New System.Drawing.Point(8, 32)
        Me.SwLabel43.Name = "SwLabel43"
        Me.SwLabel43.Size = New System.Drawing.Size(104, 32)
        Me.SwLabel43.TabIndex = 164
        Me.SwLabel43.Text = "Pain Today:"
        Me.SwLabel43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlF8.BackColor = System.Drawing.Color.Transparent
        Me.pnlF8.Controls.Add(Me.SwRadioButton197)
        Me.pnlF8.Controls.Add(Me.SwRadioButton198)
        Me.pnlF8.Controls.Add(Me.SwRadioButton199)
        Me.pnlF8.Location = New System.Drawing.Point(136, 0)
        Me.pnlF8.Name = "pnlF8"
        Me.pnlF8.Size = New System.Drawing.Size(232, 32)
        Me.pnlF8.TabIndex = 143
        Me.pnlF8.ZPanelType = 1
        Me.SwRadioButton197.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton197.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton197.Name = "SwRadioButton197"
        Me.SwRadioButton197.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton197.TabIndex = 47
        Me.SwRadioButton197.Text = "Worse"
        Me.SwRadioButton197.ZCheckedColor = 3
        Me.SwRadioButton197.ZColumnName = ""
        Me.SwRadioButton197.ZControlId = 0
        Me.SwRadioButton197.ZDatabaseValue = "Worse"
        Me.SwRadioButton197.ZFamily = 0
        Me.SwRadioButton197.ZIsKey = False
        Me.SwRadioButton197.ZSaveValue = ""
        Me.SwRadioButton197.ZTableName = Nothing
        Me.SwRadioButton198.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton198.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton198.Name = "SwRadioButton198"
        Me.SwRadioButton198.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton198.TabIndex = 46
        Me.SwRadioButton198.Text = "Same"
        Me.SwRadioButton198.ZCheckedColor = 2
        Me.SwRadioButton198.ZColumnName = ""
        Me.SwRadioButton198.ZControlId = 0
        Me.SwRadioButton198.ZDatabaseValue = "Same"
        Me.SwRadioButton198.ZFamily = 0
        Me.SwRadioButton198.ZIsKey = False
        Me.SwRadioButton198.ZSaveValue = ""
        Me.SwRadioButton198.ZTableName = Nothing
        Me.SwRadioButton199.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton199.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton199.Name = "SwRadioButton199"
        Me.SwRadioButton199.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton199.TabIndex = 45
        Me.SwRadioButton199.Text = "Better"
        Me.SwRadioButton199.ZCheckedColor = 1
        Me.SwRadioButton199.ZColumnName = ""
        Me.SwRadioButton199.ZControlId = 0
        Me.SwRadioButton199.ZDatabaseValue = "Better"
        Me.SwRadioButton199.ZFamily = 1
        Me.SwRadioButton199.ZIsKey = False
        Me.SwRadioButton199.ZSaveValue = ""
        Me.SwRadioButton199.ZTableName = Nothing
        Me.XpComplaint7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpComplaint7.AnimationRate = 50
        Me.XpComplaint7.BackColor = System.Drawing.Color.Transparent
        Me.XpComplaint7.CaptionCornerType = 3
        Me.XpComplaint7.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint7.CaptionGradient.Start = System.Drawing.Color.White
        Me.XpComplaint7.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint7.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint7.Controls.Add(Me.ItemLayoutPanel7)
        Me.XpComplaint7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XpComplaint7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpComplaint7.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpComplaint7.ImageItems.ImageSet = Nothing
        Me.XpComplaint7.Location = New System.Drawing.Point(8, 640)
        Me.XpComplaint7.Name = "XpComplaint7"
        Me.XpComplaint7.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint7.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint7.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint7.Size = New System.Drawing.Size(639, 100)
        Me.XpComplaint7.TabIndex = 6
        Me.XpComplaint7.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.XpComplaint7.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint7.VertAlignment = System.Drawing.StringAlignment.Center
        Me.ItemLayoutPanel7.AutoSize = True
        Me.ItemLayoutPanel7.BackColor = System.Drawing.Color.Transparent
        Me.ItemLayoutPanel7.BackgroundStyle = UIComponents.BackgroundStyle.Normal
        Me.ItemLayoutPanel7.Controls.Add(Me.pbShowDetails7)
        Me.ItemLayoutPanel7.Controls.Add(Me.pbComplaintDetails7)
        Me.ItemLayoutPanel7.Controls.Add(Me.SwLabel38)
        Me.ItemLayoutPanel7.Controls.Add(Me.SwLabel39)
        Me.ItemLayoutPanel7.Controls.Add(Me.pnlP7)
        Me.ItemLayoutPanel7.Controls.Add(Me.SwLabel40)
        Me.ItemLayoutPanel7.Controls.Add(Me.pnlF7)
        Me.ItemLayoutPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemLayoutPanel7.Location = New System.Drawing.Point(2, 35)
        Me.ItemLayoutPanel7.Name = "ItemLayoutPanel7"
        Me.ItemLayoutPanel7.PanelGradient = CType(resources.GetObject("ItemLayoutPanel7.PanelGradient"), UIComponents.GradientColor)
        Me.ItemLayoutPanel7.Size = New System.Drawing.Size(635, 72)
        Me.ItemLayoutPanel7.TabIndex = 145
        Me.pbShowDetails7.Location = New System.Drawing.Point(392, 4)
        Me.pbShowDetails7.Name = "pbShowDetails7"
        Me.pbShowDetails7.Size = New System.Drawing.Size(112, 24)
        Me.pbShowDetails7.TabIndex = 170
        Me.pbShowDetails7.Text = "Show Details"
        Me.pbComplaintDetails7.Location = New System.Drawing.Point(520, 4)
        Me.pbComplaintDetails7.Name = "pbComplaintDetails7"
        Me.pbComplaintDetails7.Size = New System.Drawing.Size(104, 24)
        Me.pbComplaintDetails7.TabIndex = 168
        Me.pbComplaintDetails7.Text = "Edit Details"
        Me.SwLabel38.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel38.Location = New System.Drawing.Point(8, 0)
        Me.SwLabel38.Name = "SwLabel38"
        Me.SwLabel38.Size = New System.Drawing.Size(72, 32)
        Me.SwLabel38.TabIndex = 167
        Me.SwLabel38.Text = "Feeling:"
        Me.SwLabel38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel39.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel39.Location = New System.Drawing.Point(536, 32)
        Me.SwLabel39.Name = "SwLabel39"
        Me.SwLabel39.Size = New System.Drawing.Size(112, 32)
        Me.SwLabel39.TabIndex = 166
        Me.SwLabel39.Text = "(Excruciating)"
        Me.SwLabel39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlP7.BackColor = System.Drawing.Color.Transparent
        Me.pnlP7.Controls.Add(Me.SwPanel56)
        Me.pnlP7.Controls.Add(Me.SwPanel57)
        Me.pnlP7.Controls.Add(Me.SwPanel58)
        Me.pnlP7.Controls.Add(Me.SwRadioButton172)
        Me.pnlP7.Controls.Add(Me.SwRadioButton173)
        Me.pnlP7.Controls.Add(Me.SwRadioButton174)
        Me.pnlP7.Controls.Add(Me.SwRadioButton175)
        Me.pnlP7.Controls.Add(Me.SwRadioButton176)
        Me.pnlP7.Controls.Add(Me.SwRadioButton177)
        Me.pnlP7.Controls.Add(Me.SwRadioButton178)
        Me.pnlP7.Controls.Add(Me.SwRadioButton179)
        Me.pnlP7.Controls.Add(Me.SwRadioButton180)
        Me.pnlP7.Controls.Add(Me.SwRadioButton181)
        Me.pnlP7.Controls.Add(Me.SwRadioButton182)
        Me.pnlP7.Location = New System.Drawing.Point(128, 32)
        Me.pnlP7.Name = "pnlP7"
        Me.pnlP7.Size = New System.Drawing.Size(416, 32)
        Me.pnlP7.TabIndex = 165
        Me.pnlP7.ZPanelType = 1
        Me.SwPanel56.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwPanel56.Location = New System.Drawing.Point(0, 0)
        Me.SwPanel56.Name = "SwPanel56"
        Me.SwPanel56.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel56.TabIndex = 67
        Me.SwPanel56.ZPanelType = 1
        Me.SwPanel57.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwPanel57.Location = New System.Drawing.Point(144, 0)
        Me.SwPanel57.Name = "SwPanel57"
        Me.SwPanel57.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel57.TabIndex = 169
        Me.SwPanel57.ZPanelType = 1
        Me.SwPanel58.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwPanel58.Location = New System.Drawing.Point(288, 0)
        Me.SwPanel58.Name = "SwPanel58"
        Me.SwPanel58.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel58.TabIndex = 169
        Me.SwPanel58.ZPanelType = 1
        Me.SwRadioButton172.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton172.Location = New System.Drawing.Point(296, 0)
        Me.SwRadioButton172.Name = "SwRadioButton172"
        Me.SwRadioButton172.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton172.TabIndex = 64
        Me.SwRadioButton172.Text = "8"
        Me.SwRadioButton172.ZCheckedColor = -1
        Me.SwRadioButton172.ZColumnName = ""
        Me.SwRadioButton172.ZControlId = 0
        Me.SwRadioButton172.ZDatabaseValue = ""
        Me.SwRadioButton172.ZFamily = 0
        Me.SwRadioButton172.ZIsKey = False
        Me.SwRadioButton172.ZSaveValue = ""
        Me.SwRadioButton172.ZTableName = Nothing
        Me.SwRadioButton173.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton173.Location = New System.Drawing.Point(360, 0)
        Me.SwRadioButton173.Name = "SwRadioButton173"
        Me.SwRadioButton173.Size = New System.Drawing.Size(48, 32)
        Me.SwRadioButton173.TabIndex = 66
        Me.SwRadioButton173.Text = "10"
        Me.SwRadioButton173.ZCheckedColor = -1
        Me.SwRadioButton173.ZColumnName = ""
        Me.SwRadioButton173.ZControlId = 0
        Me.SwRadioButton173.ZDatabaseValue = ""
        Me.SwRadioButton173.ZFamily = 0
        Me.SwRadioButton173.ZIsKey = False
        Me.SwRadioButton173.ZSaveValue = ""
        Me.SwRadioButton173.ZTableName = Nothing
        Me.SwRadioButton174.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton174.Location = New System.Drawing.Point(328, 0)
        Me.SwRadioButton174.Name = "SwRadioButton174"
        Me.SwRadioButton174.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton174.TabIndex = 65
        Me.SwRadioButton174.Text = "9"
        Me.SwRadioButton174.ZCheckedColor = -1
        Me.SwRadioButton174.ZColumnName = ""
        Me.SwRadioButton174.ZControlId = 0
        Me.SwRadioButton174.ZDatabaseValue = ""
        Me.SwRadioButton174.ZFamily = 0
        Me.SwRadioButton174.ZIsKey = False
        Me.SwRadioButton174.ZSaveValue = ""
        Me.SwRadioButton174.ZTableName = Nothing
        Me.SwRadioButton175.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton175.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton175.Name = "SwRadioButton175"
        Me.SwRadioButton175.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton175.TabIndex = 60
        Me.SwRadioButton175.Text = "4"
        Me.SwRadioButton175.ZCheckedColor = -1
        Me.SwRadioButton175.ZColumnName = ""
        Me.SwRadioButton175.ZControlId = 0
        Me.SwRadioButton175.ZDatabaseValue = ""
        Me.SwRadioButton175.ZFamily = 0
        Me.SwRadioButton175.ZIsKey = False
        Me.SwRadioButton175.ZSaveValue = ""
        Me.SwRadioButton175.ZTableName = Nothing
        Me.SwRadioButton176.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton176.Location = New System.Drawing.Point(248, 0)
        Me.SwRadioButton176.Name = "SwRadioButton176"
        Me.SwRadioButton176.Size = New System.Drawing.Size(40, 32)
        Me.SwRadioButton176.TabIndex = 63
        Me.SwRadioButton176.Text = "7"
        Me.SwRadioButton176.ZCheckedColor = -1
        Me.SwRadioButton176.ZColumnName = ""
        Me.SwRadioButton176.ZControlId = 0
        Me.SwRadioButton176.ZDatabaseValue = ""
        Me.SwRadioButton176.ZFamily = 0
        Me.SwRadioButton176.ZIsKey = False
        Me.SwRadioButton176.ZSaveValue = ""
        Me.SwRadioButton176.ZTableName = Nothing
        Me.SwRadioButton177.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton177.Location = New System.Drawing.Point(216, 0)
        Me.SwRadioButton177.Name = "SwRadioButton177"
        Me.SwRadioButton177.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton177.TabIndex = 62
        Me.SwRadioButton177.Text = "6"
        Me.SwRadioButton177.ZCheckedColor = -1
        Me.SwRadioButton177.ZColumnName = ""
        Me.SwRadioButton177.ZControlId = 0
        Me.SwRadioButton177.ZDatabaseValue = ""
        Me.SwRadioButton177.ZFamily = 0
        Me.SwRadioButton177.ZIsKey = False
        Me.SwRadioButton177.ZSaveValue = ""
        Me.SwRadioButton177.ZTableName = Nothing
        Me.SwRadioButton178.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton178.Location = New System.Drawing.Point(184, 0)
        Me.SwRadioButton178.Name = "SwRadioButton178"
        Me.SwRadioButton178.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton178.TabIndex = 61
        Me.SwRadioButton178.Text = "5"
        Me.SwRadioButton178.ZCheckedColor = -1
        Me.SwRadioButton178.ZColumnName = ""
        Me.SwRadioButton178.ZControlId = 0
        Me.SwRadioButton178.ZDatabaseValue = ""
        Me.SwRadioButton178.ZFamily = 0
        Me.SwRadioButton178.ZIsKey = False
        Me.SwRadioButton178.ZSaveValue = ""
        Me.SwRadioButton178.ZTableName = Nothing
        Me.SwRadioButton179.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton179.Location = New System.Drawing.Point(40, 0)
        Me.SwRadioButton179.Name = "SwRadioButton179"
        Me.SwRadioButton179.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton179.TabIndex = 57
        Me.SwRadioButton179.Text = "1"
        Me.SwRadioButton179.ZCheckedColor = -1
        Me.SwRadioButton179.ZColumnName = ""
        Me.SwRadioButton179.ZControlId = 0
        Me.SwRadioButton179.ZDatabaseValue = ""
        Me.SwRadioButton179.ZFamily = 0
        Me.SwRadioButton179.ZIsKey = False
        Me.SwRadioButton179.ZSaveValue = ""
        Me.SwRadioButton179.ZTableName = Nothing
        Me.SwRadioButton180.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton180.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton180.Name = "SwRadioButton180"
        Me.SwRadioButton180.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton180.TabIndex = 58
        Me.SwRadioButton180.Text = "2"
        Me.SwRadioButton180.ZCheckedColor = -1
        Me.SwRadioButton180.ZColumnName = ""
        Me.SwRadioButton180.ZControlId = 0
        Me.SwRadioButton180.ZDatabaseValue = ""
        Me.SwRadioButton180.ZFamily = 0
        Me.SwRadioButton180.ZIsKey = False
        Me.SwRadioButton180.ZSaveValue = ""
        Me.SwRadioButton180.ZTableName = Nothing
        Me.SwRadioButton181.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton181.Location = New System.Drawing.Point(8, 0)
        Me.SwRadioButton181.Name = "SwRadioButton181"
        Me.SwRadioButton181.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton181.TabIndex = 60
        Me.SwRadioButton181.Text = "0"
        Me.SwRadioButton181.ZCheckedColor = -1
        Me.SwRadioButton181.ZColumnName = ""
        Me.SwRadioButton181.ZControlId = 0
        Me.SwRadioButton181.ZDatabaseValue = ""
        Me.SwRadioButton181.ZFamily = 1
        Me.SwRadioButton181.ZIsKey = False
        Me.SwRadioButton181.ZSaveValue = ""
        Me.SwRadioButton181.ZTableName = Nothing
        Me.SwRadioButton182.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton182.Location = New System.Drawing.Point(104, 0)
        Me.SwRadioButton182.Name = "SwRadioButton182"
        Me.SwRadioButton182.Size = New System.Drawing.Size(40, 32)
        Me.SwRadioButton182.TabIndex = 59
        Me.SwRadioButton182.Text = "3"
        Me.SwRadioButton182.ZCheckedColor = -1
        Me.SwRadioButton182.ZColumnName = ""
        Me.SwRadioButton182.ZControlId = 0
        Me.SwRadioButton182.ZDatabaseValue = ""
        Me.SwRadioButton182.ZFamily = 0
        Me.SwRadioButton182.ZIsKey = False
        Me.SwRadioButton182.ZSaveValue = ""
        Me.SwRadioButton182.ZTableName = Nothing
        Me.SwLabel40.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel40.Location = New System.Drawing.Point(8, 32)
        Me.SwLabel40.Name = "SwLabel40"
        Me.SwLabel40.Size = New System.Drawing.Size(104, 32)
        Me.SwLabel40.TabIndex = 164
        Me.SwLabel40.Text = "Pain Today:"
        Me.SwLabel40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlF7.BackColor = System.Drawing.Color.Transparent
        Me.pnlF7.Controls.Add(Me.SwRadioButton183)
        Me.pnlF7.Controls.Add(Me.SwRadioButton184)
        Me.pnlF7.Controls.Add(Me.SwRadioButton185)
        Me.pnlF7.Location = New System.Drawing.Point(136, 0)
        Me.pnlF7.Name = "pnlF7"
        Me.pnlF7.Size = New System.Drawing.Size(232, 32)
        Me.pnlF7.TabIndex = 143
        Me.pnlF7.ZPanelType = 1
        Me.SwRadioButton183.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton183.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton183.Name = "SwRadioButton183"
        Me.SwRadioButton183.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton183.TabIndex = 47
        Me.SwRadioButton183.Text = "Worse"
        Me.SwRadioButton183.ZCheckedColor = 3
        Me.SwRadioButton183.ZColumnName = ""
        Me.SwRadioButton183.ZControlId = 0
        Me.SwRadioButton183.ZDatabaseValue = "Worse"
        Me.SwRadioButton183.ZFamily = 0
        Me.SwRadioButton183.ZIsKey = False
        Me.SwRadioButton183.ZSaveValue = ""
        Me.SwRadioButton183.ZTableName = Nothing
        Me.SwRadioButton184.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton184.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton184.Name = "SwRadioButton184"
        Me.SwRadioButton184.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton184.TabIndex = 46
        Me.SwRadioButton184.Text = "Same"
        Me.SwRadioButton184.ZCheckedColor = 2
        Me.SwRadioButton184.ZColumnName = ""
        Me.SwRadioButton184.ZControlId = 0
        Me.SwRadioButton184.ZDatabaseValue = "Same"
        Me.SwRadioButton184.ZFamily = 0
        Me.SwRadioButton184.ZIsKey = False
        Me.SwRadioButton184.ZSaveValue = ""
        Me.SwRadioButton184.ZTableName = Nothing
        Me.SwRadioButton185.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton185.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton185.Name = "SwRadioButton185"
        Me.SwRadioButton185.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton185.TabIndex = 45
        Me.SwRadioButton185.Text = "Better"
        Me.SwRadioButton185.ZCheckedColor = 1
        Me.SwRadioButton185.ZColumnName = ""
        Me.SwRadioButton185.ZControlId = 0
        Me.SwRadioButton185.ZDatabaseValue = "Better"
        Me.SwRadioButton185.ZFamily = 1
        Me.SwRadioButton185.ZIsKey = False
        Me.SwRadioButton185.ZSaveValue = ""
        Me.SwRadioButton185.ZTableName = Nothing
        Me.XpComplaint6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpComplaint6.AnimationRate = 50
        Me.XpComplaint6.BackColor = System.Drawing.Color.Transparent
        Me.XpComplaint6.CaptionCornerType = 3
        Me.XpComplaint6.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint6.CaptionGradient.Start = System.Drawing.Color.White
        Me.XpComplaint6.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint6.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint6.Controls.Add(Me.ItemLayoutPanel6)
        Me.XpComplaint6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XpComplaint6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpComplaint6.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpComplaint6.ImageItems.ImageSet = Nothing
        Me.XpComplaint6.Location = New System.Drawing.Point(8, 536)
        Me.XpComplaint6.Name = "XpComplaint6"
        Me.XpComplaint6.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint6.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint6.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint6.Size = New System.Drawing.Size(639, 100)
        Me.XpComplaint6.TabIndex = 5
        Me.XpComplaint6.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.XpComplaint6.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint6.VertAlignment = System.Drawing.StringAlignment.Center
        Me.ItemLayoutPanel6.AutoSize = True
        Me.ItemLayoutPanel6.BackColor = System.Drawing.Color.Transparent
        Me.ItemLayoutPanel6.BackgroundStyle = UIComponents.BackgroundStyle.Normal
        Me.ItemLayoutPanel6.Controls.Add(Me.pbShowDetails6)
        Me.ItemLayoutPanel6.Controls.Add(Me.pbComplaintDetails6)
        Me.ItemLayoutPanel6.Controls.Add(Me.SwLabel35)
        Me.ItemLayoutPanel6.Controls.Add(Me.SwLabel36)
        Me.ItemLayoutPanel6.Controls.Add(Me.pnlP6)
        Me.ItemLayoutPanel6.Controls.Add(Me.SwLabel37)
        Me.ItemLayoutPanel6.Controls.Add(Me.pnlF6)
        Me.ItemLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemLayoutPanel6.Location = New System.Drawing.Point(2, 35)
        Me.ItemLayoutPanel6.Name = "ItemLayoutPanel6"
        Me.ItemLayoutPanel6.PanelGradient = CType(resources.GetObject("ItemLayoutPanel6.PanelGradient"), UIComponents.GradientColor)
        Me.ItemLayoutPanel6.Size = New System.Drawing.Size(635, 72)
        Me.ItemLayoutPanel6.TabIndex = 145
        Me.pbShowDetails6.Location = New System.Drawing.Point(392, 4)
        Me.pbShowDetails6.Name = "pbShowDetails6"
        Me.pbShowDetails6.Size = New System.Drawing.Size(112, 24)
        Me.pbShowDetails6.TabIndex = 170
        Me.pbShowDetails6.Text = "Show Details"
        Me.pbComplaintDetails6.Location = New System.Drawing.Point(520, 4)
        Me.pbComplaintDetails6.Name = "pbComplaintDetails6"
        Me.pbComplaintDetails6.Size = New System.Drawing.Size(104, 24)
        Me.pbComplaintDetails6.TabIndex = 168
        Me.pbComplaintDetails6.Text = "Edit Details"
        Me.SwLabel35.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel35.Location = New System.Drawing.Point(8, 0)
        Me.SwLabel35.Name = "SwLabel35"
        Me.SwLabel35.Size = New System.Drawing.Size(72, 32)
        Me.SwLabel35.TabIndex = 167
        Me.SwLabel35.Text = "Feeling:"
        Me.SwLabel35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel36.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel36.Location = New System.Drawing.Point(536, 32)
        Me.SwLabel36.Name = "SwLabel36"
        Me.SwLabel36.Size = New System.Drawing.Size(112, 32)
        Me.SwLabel36.TabIndex = 166
        Me.SwLabel36.Text = "(Excruciating)"
        Me.SwLabel36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlP6.BackColor = System.Drawing.Color.Transparent
        Me.pnlP6.Controls.Add(Me.SwPanel51)
        Me.pnlP6.Controls.Add(Me.SwPanel52)
        Me.pnlP6.Controls.Add(Me.SwPanel53)
        Me.pnlP6.Controls.Add(Me.SwRadioButton158)
        Me.pnlP6.Controls.Add(Me.SwRadioButton159)
        Me.pnlP6.Controls.Add(Me.SwRadioButton160)
        Me.pnlP6.Controls.Add(Me.SwRadioButton161)
        Me.pnlP6.Controls.Add(Me.SwRadioButton162)
        Me.pnlP6.Controls.Add(Me.SwRadioButton163)
        Me.pnlP6.Controls.Add(Me.SwRadioButton164)
        Me.pnlP6.Controls.Add(Me.SwRadioButton165)
        Me.pnlP6.Controls.Add(Me.SwRadioButton166)
        Me.pnlP6.Controls.Add(Me.SwRadioButton167)
        Me.pnlP6.Controls.Add(Me.SwRadioButton168)
        Me.pnlP6.Location = New System.Drawing.Point(128, 32)
        Me.pnlP6.Name = "pnlP6"
        Me.pnlP6.Size = New System.Drawing.Size(416, 32)
        Me.pnlP6.TabIndex = 165
        Me.pnlP6.ZPanelType = 1
        Me.SwPanel51.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwPanel51.Location = New System.Drawing.Point(0, 0)
        Me.SwPanel51.Name = "SwPanel51"
        Me.SwPanel51.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel51.TabIndex = 67
        Me.SwPanel51.ZPanelType = 1
        Me.SwPanel52.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwPanel52.Location = New System.Drawing.Point(144, 0)
        Me.SwPanel52.Name = "SwPanel52"
        Me.SwPanel52.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel52.TabIndex = 169
        Me.SwPanel52.ZPanelType = 1
        Me.SwPanel53.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwPanel53.Location = New System.Drawing.Point(288, 0)
        Me.SwPanel53.Name = "SwPanel53"
        Me.SwPanel53.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel53.TabIndex = 169
        Me.SwPanel53.ZPanelType = 1
        Me.SwRadioButton158.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton158.Location = New System.Drawing.Point(296, 0)
        Me.SwRadioButton158.Name = "SwRadioButton158"
        Me.SwRadioButton158.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton158.TabIndex = 64
        Me.SwRadioButton158.Text = "8"
        Me.SwRadioButton158.ZCheckedColor = -1
        Me.SwRadioButton158.ZColumnName = ""
        Me.SwRadioButton158.ZControlId = 0
        Me.SwRadioButton158.ZDatabaseValue = ""
        Me.SwRadioButton158.ZFamily = 0
        Me.SwRadioButton158.ZIsKey = False
        Me.SwRadioButton158.ZSaveValue = ""
        Me.SwRadioButton158.ZTableName = Nothing
        Me.SwRadioButton159.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton159.Location = New System.Drawing.Point(360, 0)
        Me.SwRadioButton159.Name = "SwRadioButton159"
        Me.SwRadioButton159.Size = New System.Drawing.Size(48, 32)
        Me.SwRadioButton159.TabIndex = 66
        Me.SwRadioButton159.Text = "10"
        Me.SwRadioButton159.ZCheckedColor = -1
        Me.SwRadioButton159.ZColumnName = ""
        Me.SwRadioButton159.ZControlId = 0
        Me.SwRadioButton159.ZDatabaseValue = ""
        Me.SwRadioButton159.ZFamily = 0
        Me.SwRadioButton159.ZIsKey = False
        Me.SwRadioButton159.ZSaveValue = ""
        Me.SwRadioButton159.ZTableName = Nothing
        Me.SwRadioButton160.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton160.Location = New System.Drawing.Point(328, 0)
        Me.SwRadioButton160.Name = "SwRadioButton160"
        Me.SwRadioButton160.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton160.TabIndex = 65
        Me.SwRadioButton160.Text = "9"
    End Sub
End Class
