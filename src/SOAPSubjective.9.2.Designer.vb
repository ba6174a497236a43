Partial Public Class SOAPSubjective
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(SOAPSubjective))
        '
        'SwRadioButton160
        '
        Me.SwRadioButton160.ZCheckedColor = -1
        Me.SwRadioButton160.ZColumnName = ""
        Me.SwRadioButton160.ZControlId = 0
        Me.SwRadioButton160.ZDatabaseValue = ""
        Me.SwRadioButton160.ZFamily = 0
        Me.SwRadioButton160.ZIsKey = False
        Me.SwRadioButton160.ZSaveValue = ""
        Me.SwRadioButton160.ZTableName = Nothing
        '
        'SwRadioButton161
        '
        Me.SwRadioButton161.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton161.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton161.Name = "SwRadioButton161"
        Me.SwRadioButton161.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton161.TabIndex = 60
        Me.SwRadioButton161.Text = "4"
        Me.SwRadioButton161.ZCheckedColor = -1
        Me.SwRadioButton161.ZColumnName = ""
        Me.SwRadioButton161.ZControlId = 0
        Me.SwRadioButton161.ZDatabaseValue = ""
        Me.SwRadioButton161.ZFamily = 0
        Me.SwRadioButton161.ZIsKey = False
        Me.SwRadioButton161.ZSaveValue = ""
        Me.SwRadioButton161.ZTableName = Nothing
        '
        'SwRadioButton162
        '
        Me.SwRadioButton162.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton162.Location = New System.Drawing.Point(248, 0)
        Me.SwRadioButton162.Name = "SwRadioButton162"
        Me.SwRadioButton162.Size = New System.Drawing.Size(40, 32)
        Me.SwRadioButton162.TabIndex = 63
        Me.SwRadioButton162.Text = "7"
        Me.SwRadioButton162.ZCheckedColor = -1
        Me.SwRadioButton162.ZColumnName = ""
        Me.SwRadioButton162.ZControlId = 0
        Me.SwRadioButton162.ZDatabaseValue = ""
        Me.SwRadioButton162.ZFamily = 0
        Me.SwRadioButton162.ZIsKey = False
        Me.SwRadioButton162.ZSaveValue = ""
        Me.SwRadioButton162.ZTableName = Nothing
        '
        'SwRadioButton163
        '
        Me.SwRadioButton163.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton163.Location = New System.Drawing.Point(216, 0)
        Me.SwRadioButton163.Name = "SwRadioButton163"
        Me.SwRadioButton163.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton163.TabIndex = 62
        Me.SwRadioButton163.Text = "6"
        Me.SwRadioButton163.ZCheckedColor = -1
        Me.SwRadioButton163.ZColumnName = ""
        Me.SwRadioButton163.ZControlId = 0
        Me.SwRadioButton163.ZDatabaseValue = ""
        Me.SwRadioButton163.ZFamily = 0
        Me.SwRadioButton163.ZIsKey = False
        Me.SwRadioButton163.ZSaveValue = ""
        Me.SwRadioButton163.ZTableName = Nothing
        '
        'SwRadioButton164
        '
        Me.SwRadioButton164.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton164.Location = New System.Drawing.Point(184, 0)
        Me.SwRadioButton164.Name = "SwRadioButton164"
        Me.SwRadioButton164.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton164.TabIndex = 61
        Me.SwRadioButton164.Text = "5"
        Me.SwRadioButton164.ZCheckedColor = -1
        Me.SwRadioButton164.ZColumnName = ""
        Me.SwRadioButton164.ZControlId = 0
        Me.SwRadioButton164.ZDatabaseValue = ""
        Me.SwRadioButton164.ZFamily = 0
        Me.SwRadioButton164.ZIsKey = False
        Me.SwRadioButton164.ZSaveValue = ""
        Me.SwRadioButton164.ZTableName = Nothing
        '
        'SwRadioButton165
        '
        Me.SwRadioButton165.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton165.Location = New System.Drawing.Point(40, 0)
        Me.SwRadioButton165.Name = "SwRadioButton165"
        Me.SwRadioButton165.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton165.TabIndex = 57
        Me.SwRadioButton165.Text = "1"
        Me.SwRadioButton165.ZCheckedColor = -1
        Me.SwRadioButton165.ZColumnName = ""
        Me.SwRadioButton165.ZControlId = 0
        Me.SwRadioButton165.ZDatabaseValue = ""
        Me.SwRadioButton165.ZFamily = 0
        Me.SwRadioButton165.ZIsKey = False
        Me.SwRadioButton165.ZSaveValue = ""
        Me.SwRadioButton165.ZTableName = Nothing
        '
        'SwRadioButton166
        '
        Me.SwRadioButton166.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton166.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton166.Name = "SwRadioButton166"
        Me.SwRadioButton166.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton166.TabIndex = 58
        Me.SwRadioButton166.Text = "2"
        Me.SwRadioButton166.ZCheckedColor = -1
        Me.SwRadioButton166.ZColumnName = ""
        Me.SwRadioButton166.ZControlId = 0
        Me.SwRadioButton166.ZDatabaseValue = ""
        Me.SwRadioButton166.ZFamily = 0
        Me.SwRadioButton166.ZIsKey = False
        Me.SwRadioButton166.ZSaveValue = ""
        Me.SwRadioButton166.ZTableName = Nothing
        '
        'SwRadioButton167
        '
        Me.SwRadioButton167.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton167.Location = New System.Drawing.Point(8, 0)
        Me.SwRadioButton167.Name = "SwRadioButton167"
        Me.SwRadioButton167.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton167.TabIndex = 60
        Me.SwRadioButton167.Text = "0"
        Me.SwRadioButton167.ZCheckedColor = -1
        Me.SwRadioButton167.ZColumnName = ""
        Me.SwRadioButton167.ZControlId = 0
        Me.SwRadioButton167.ZDatabaseValue = ""
        Me.SwRadioButton167.ZFamily = 1
        Me.SwRadioButton167.ZIsKey = False
        Me.SwRadioButton167.ZSaveValue = ""
        Me.SwRadioButton167.ZTableName = Nothing
        '
        'SwRadioButton168
        '
        Me.SwRadioButton168.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton168.Location = New System.Drawing.Point(104, 0)
        Me.SwRadioButton168.Name = "SwRadioButton168"
        Me.SwRadioButton168.Size = New System.Drawing.Size(40, 32)
        Me.SwRadioButton168.TabIndex = 59
        Me.SwRadioButton168.Text = "3"
        Me.SwRadioButton168.ZCheckedColor = -1
        Me.SwRadioButton168.ZColumnName = ""
        Me.SwRadioButton168.ZControlId = 0
        Me.SwRadioButton168.ZDatabaseValue = ""
        Me.SwRadioButton168.ZFamily = 0
        Me.SwRadioButton168.ZIsKey = False
        Me.SwRadioButton168.ZSaveValue = ""
        Me.SwRadioButton168.ZTableName = Nothing
        '
        'SwLabel37
        '
        Me.SwLabel37.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel37.Location = New System.Drawing.Point(8, 32)
        Me.SwLabel37.Name = "SwLabel37"
        Me.SwLabel37.Size = New System.Drawing.Size(104, 32)
        Me.SwLabel37.TabIndex = 164
        Me.SwLabel37.Text = "Pain Today:"
        Me.SwLabel37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlF6
        '
        Me.pnlF6.BackColor = System.Drawing.Color.Transparent
        Me.pnlF6.Controls.Add(Me.SwRadioButton169)
        Me.pnlF6.Controls.Add(Me.SwRadioButton170)
        Me.pnlF6.Controls.Add(Me.SwRadioButton171)
        Me.pnlF6.Location = New System.Drawing.Point(136, 0)
        Me.pnlF6.Name = "pnlF6"
        Me.pnlF6.Size = New System.Drawing.Size(232, 32)
        Me.pnlF6.TabIndex = 143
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
        Me.XpComplaint5.CaptionCornerType = UIComponents.CornerType.Rectangular
        Me.XpComplaint5.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint5.CaptionGradient.Start = System.Drawing.Color.White
        Me.XpComplaint5.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint5.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint5.Controls.Add(Me.ItemLayoutPanel5)
        Me.XpComplaint5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XpComplaint5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpComplaint5.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpComplaint5.ImageItems.ImageSet = Nothing
        Me.XpComplaint5.Location = New System.Drawing.Point(8, 432)
        Me.XpComplaint5.Name = "XpComplaint5"
        Me.XpComplaint5.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint5.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint5.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint5.Size = New System.Drawing.Size(639, 100)
        Me.XpComplaint5.TabIndex = 4
        Me.XpComplaint5.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.XpComplaint5.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint5.VertAlignment = System.Drawing.StringAlignment.Center
        '
        'ItemLayoutPanel5
        '
        Me.ItemLayoutPanel5.AutoSize = True
        Me.ItemLayoutPanel5.BackColor = System.Drawing.Color.Transparent
        Me.ItemLayoutPanel5.BackgroundStyle = UIComponents.BackgroundStyle.Office2000
        Me.ItemLayoutPanel5.Controls.Add(Me.pbShowDetails5)
        Me.ItemLayoutPanel5.Controls.Add(Me.pbComplaintDetails5)
        Me.ItemLayoutPanel5.Controls.Add(Me.SwLabel32)
        Me.ItemLayoutPanel5.Controls.Add(Me.SwLabel33)
        Me.ItemLayoutPanel5.Controls.Add(Me.pnlP5)
        Me.ItemLayoutPanel5.Controls.Add(Me.SwLabel34)
        Me.ItemLayoutPanel5.Controls.Add(Me.pnlF5)
        Me.ItemLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemLayoutPanel5.Location = New System.Drawing.Point(2, 35)
        Me.ItemLayoutPanel5.Name = "ItemLayoutPanel5"
        Me.ItemLayoutPanel5.PanelGradient = CType(resources.GetObject("ItemLayoutPanel5.PanelGradient"), UIComponents.GradientColor)
        Me.ItemLayoutPanel5.Size = New System.Drawing.Size(635, 72)
        Me.ItemLayoutPanel5.TabIndex = 145
        '
        'pbShowDetails5
        '
        Me.pbShowDetails5.Location = New System.Drawing.Point(392, 4)
        Me.pbShowDetails5.Name = "pbShowDetails5"
        Me.pbShowDetails5.Size = New System.Drawing.Size(112, 24)
        Me.pbShowDetails5.TabIndex = 171
        Me.pbShowDetails5.Text = "Show Details"
        '
        'pbComplaintDetails5
        '
        Me.pbComplaintDetails5.Location = New System.Drawing.Point(520, 4)
        Me.pbComplaintDetails5.Name = "pbComplaintDetails5"
        Me.pbComplaintDetails5.Size = New System.Drawing.Size(104, 24)
        Me.pbComplaintDetails5.TabIndex = 168
        Me.pbComplaintDetails5.Text = "Edit Details"
        '
        'SwLabel32
        '
        Me.SwLabel32.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel32.Location = New System.Drawing.Point(8, 0)
        Me.SwLabel32.Name = "SwLabel32"
        Me.SwLabel32.Size = New System.Drawing.Size(72, 32)
        Me.SwLabel32.TabIndex = 167
        Me.SwLabel32.Text = "Feeling:"
        Me.SwLabel32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SwLabel33
        '
        Me.SwLabel33.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel33.Location = New System.Drawing.Point(536, 32)
        Me.SwLabel33.Name = "SwLabel33"
        Me.SwLabel33.Size = New System.Drawing.Size(112, 32)
        Me.SwLabel33.TabIndex = 166
        Me.SwLabel33.Text = "(Excruciating)"
        Me.SwLabel33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlP5
        '
        Me.pnlP5.BackColor = System.Drawing.Color.Transparent
        Me.pnlP5.Controls.Add(Me.SwPanel46)
        Me.pnlP5.Controls.Add(Me.SwPanel47)
        Me.pnlP5.Controls.Add(Me.SwPanel48)
        Me.pnlP5.Controls.Add(Me.SwRadioButton144)
        Me.pnlP5.Controls.Add(Me.SwRadioButton145)
        Me.pnlP5.Controls.Add(Me.SwRadioButton146)
        Me.pnlP5.Controls.Add(Me.SwRadioButton147)
        Me.pnlP5.Controls.Add(Me.SwRadioButton148)
        Me.pnlP5.Controls.Add(Me.SwRadioButton149)
        Me.pnlP5.Controls.Add(Me.SwRadioButton150)
        Me.pnlP5.Controls.Add(Me.SwRadioButton151)
        Me.pnlP5.Controls.Add(Me.SwRadioButton152)
        Me.pnlP5.Controls.Add(Me.SwRadioButton153)
        Me.pnlP5.Controls.Add(Me.SwRadioButton154)
        Me.pnlP5.Location = New System.Drawing.Point(128, 32)
        Me.pnlP5.Name = "pnlP5"
        Me.pnlP5.Size = New System.Drawing.Size(416, 32)
        Me.pnlP5.TabIndex = 165
        Me.pnlP5.ZPanelType = 1
        '
        'SwPanel46
        '
        Me.SwPanel46.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwPanel46.Location = New System.Drawing.Point(0, 0)
        Me.SwPanel46.Name = "SwPanel46"
        Me.SwPanel46.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel46.TabIndex = 67
        Me.SwPanel46.ZPanelType = 1
        '
        'SwPanel47
        '
        Me.SwPanel47.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwPanel47.Location = New System.Drawing.Point(144, 0)
        Me.SwPanel47.Name = "SwPanel47"
        Me.SwPanel47.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel47.TabIndex = 169
        Me.SwPanel47.ZPanelType = 1
        '
        'SwPanel48
        '
        Me.SwPanel48.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwPanel48.Location = New System.Drawing.Point(288, 0)
        Me.SwPanel48.Name = "SwPanel48"
        Me.SwPanel48.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel48.TabIndex = 169
        Me.SwPanel48.ZPanelType = 1
        '
        'SwRadioButton144
        '
        Me.SwRadioButton144.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton144.Location = New System.Drawing.Point(296, 0)
        Me.SwRadioButton144.Name = "SwRadioButton144"
        Me.SwRadioButton144.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton144.TabIndex = 64
        Me.SwRadioButton144.Text = "8"
        Me.SwRadioButton144.ZCheckedColor = -1
        Me.SwRadioButton144.ZColumnName = ""
        Me.SwRadioButton144.ZControlId = 0
        Me.SwRadioButton144.ZDatabaseValue = ""
        Me.SwRadioButton144.ZFamily = 0
        Me.SwRadioButton144.ZIsKey = False
        Me.SwRadioButton144.ZSaveValue = ""
        Me.SwRadioButton144.ZTableName = Nothing
        '
        'SwRadioButton145
        '
        Me.SwRadioButton145.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton145.Location = New System.Drawing.Point(360, 0)
        Me.SwRadioButton145.Name = "SwRadioButton145"
        Me.SwRadioButton145.Size = New System.Drawing.Size(48, 32)
        Me.SwRadioButton145.TabIndex = 66
        Me.SwRadioButton145.Text = "10"
        Me.SwRadioButton145.ZCheckedColor = -1
        Me.SwRadioButton145.ZColumnName = ""
        Me.SwRadioButton145.ZControlId = 0
        Me.SwRadioButton145.ZDatabaseValue = ""
        Me.SwRadioButton145.ZFamily = 0
        Me.SwRadioButton145.ZIsKey = False
        Me.SwRadioButton145.ZSaveValue = ""
        Me.SwRadioButton145.ZTableName = Nothing
        '
        'SwRadioButton146
        '
        Me.SwRadioButton146.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton146.Location = New System.Drawing.Point(328, 0)
        Me.SwRadioButton146.Name = "SwRadioButton146"
        Me.SwRadioButton146.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton146.TabIndex = 65
        Me.SwRadioButton146.Text = "9"
        Me.SwRadioButton146.ZCheckedColor = -1
        Me.SwRadioButton146.ZColumnName = ""
        Me.SwRadioButton146.ZControlId = 0
        Me.SwRadioButton146.ZDatabaseValue = ""
        Me.SwRadioButton146.ZFamily = 0
        Me.SwRadioButton146.ZIsKey = False
        Me.SwRadioButton146.ZSaveValue = ""
        Me.SwRadioButton146.ZTableName = Nothing
        '
        'SwRadioButton147
        '
        Me.SwRadioButton147.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton147.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton147.Name = "SwRadioButton147"
        Me.SwRadioButton147.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton147.TabIndex = 60
        Me.SwRadioButton147.Text = "4"
        Me.SwRadioButton147.ZCheckedColor = -1
        Me.SwRadioButton147.ZColumnName = ""
        Me.SwRadioButton147.ZControlId = 0
        Me.SwRadioButton147.ZDatabaseValue = ""
        Me.SwRadioButton147.ZFamily = 0
        Me.SwRadioButton147.ZIsKey = False
        Me.SwRadioButton147.ZSaveValue = ""
        Me.SwRadioButton147.ZTableName = Nothing
        '
        'SwRadioButton148
        '
        Me.SwRadioButton148.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton148.Location = New System.Drawing.Point(248, 0)
        Me.SwRadioButton148.Name = "SwRadioButton148"
        Me.SwRadioButton148.Size = New System.Drawing.Size(40, 32)
        Me.SwRadioButton148.TabIndex = 63
        Me.SwRadioButton148.Text = "7"
        Me.SwRadioButton148.ZCheckedColor = -1
        Me.SwRadioButton148.ZColumnName = ""
        Me.SwRadioButton148.ZControlId = 0
        Me.SwRadioButton148.ZDatabaseValue = ""
        Me.SwRadioButton148.ZFamily = 0
        Me.SwRadioButton148.ZIsKey = False
        Me.SwRadioButton148.ZSaveValue = ""
        Me.SwRadioButton148.ZTableName = Nothing
        '
        'SwRadioButton149
        '
        Me.SwRadioButton149.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton149.Location = New System.Drawing.Point(216, 0)
        Me.SwRadioButton149.Name = "SwRadioButton149"
        Me.SwRadioButton149.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton149.TabIndex = 62
        Me.SwRadioButton149.Text = "6"
        Me.SwRadioButton149.ZCheckedColor = -1
        Me.SwRadioButton149.ZColumnName = ""
        Me.SwRadioButton149.ZControlId = 0
        Me.SwRadioButton149.ZDatabaseValue = ""
        Me.SwRadioButton149.ZFamily = 0
        Me.SwRadioButton149.ZIsKey = False
        Me.SwRadioButton149.ZSaveValue = ""
        Me.SwRadioButton149.ZTableName = Nothing
        '
        'SwRadioButton150
        '
        Me.SwRadioButton150.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton150.Location = New System.Drawing.Point(184, 0)
        Me.SwRadioButton150.Name = "SwRadioButton150"
        Me.SwRadioButton150.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton150.TabIndex = 61
        Me.SwRadioButton150.Text = "5"
        Me.SwRadioButton150.ZCheckedColor = -1
        Me.SwRadioButton150.ZColumnName = ""
        Me.SwRadioButton150.ZControlId = 0
        Me.SwRadioButton150.ZDatabaseValue = ""
        Me.SwRadioButton150.ZFamily = 0
        Me.SwRadioButton150.ZIsKey = False
        Me.SwRadioButton150.ZSaveValue = ""
        Me.SwRadioButton150.ZTableName = Nothing
        '
        'SwRadioButton151
        '
        Me.SwRadioButton151.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton151.Location = New System.Drawing.Point(40, 0)
        Me.SwRadioButton151.Name = "SwRadioButton151"
        Me.SwRadioButton151.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton151.TabIndex = 57
        Me.SwRadioButton151.Text = "1"
        Me.SwRadioButton151.ZCheckedColor = -1
        Me.SwRadioButton151.ZColumnName = ""
        Me.SwRadioButton151.ZControlId = 0
        Me.SwRadioButton151.ZDatabaseValue = ""
        Me.SwRadioButton151.ZFamily = 0
        Me.SwRadioButton151.ZIsKey = False
        Me.SwRadioButton151.ZSaveValue = ""
        Me.SwRadioButton151.ZTableName = Nothing
        '
        'SwRadioButton152
        '
        Me.SwRadioButton152.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton152.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton152.Name = "SwRadioButton152"
        Me.SwRadioButton152.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton152.TabIndex = 58
        Me.SwRadioButton152.Text = "2"
        Me.SwRadioButton152.ZCheckedColor = -1
        Me.SwRadioButton152.ZColumnName = ""
        Me.SwRadioButton152.ZControlId = 0
        Me.SwRadioButton152.ZDatabaseValue = ""
        Me.SwRadioButton152.ZFamily = 0
        Me.SwRadioButton152.ZIsKey = False
        Me.SwRadioButton152.ZSaveValue = ""
        Me.SwRadioButton152.ZTableName = Nothing
        '
        'SwRadioButton153
        '
        Me.SwRadioButton153.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton153.Location = New System.Drawing.Point(8, 0)
        Me.SwRadioButton153.Name = "SwRadioButton153"
        Me.SwRadioButton153.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton153.TabIndex = 60
        Me.SwRadioButton153.Text = "0"
        Me.SwRadioButton153.ZCheckedColor = -1
        Me.SwRadioButton153.ZColumnName = ""
        Me.SwRadioButton153.ZControlId = 0
        Me.SwRadioButton153.ZDatabaseValue = ""
        Me.SwRadioButton153.ZFamily = 1
        Me.SwRadioButton153.ZIsKey = False
        Me.SwRadioButton153.ZSaveValue = ""
        Me.SwRadioButton153.ZTableName = Nothing
        '
        'SwRadioButton154
        '
        Me.SwRadioButton154.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton154.Location = New System.Drawing.Point(104, 0)
        Me.SwRadioButton154.Name = "SwRadioButton154"
        Me.SwRadioButton154.Size = New System.Drawing.Size(40, 32)
        Me.SwRadioButton154.TabIndex = 59
        Me.SwRadioButton154.Text = "3"
        Me.SwRadioButton154.ZCheckedColor = -1
        Me.SwRadioButton154.ZColumnName = ""
        Me.SwRadioButton154.ZControlId = 0
        Me.SwRadioButton154.ZDatabaseValue = ""
        Me.SwRadioButton154.ZFamily = 0
        Me.SwRadioButton154.ZIsKey = False
        Me.SwRadioButton154.ZSaveValue = ""
        Me.SwRadioButton154.ZTableName = Nothing
        '
        'SwLabel34
        '
        Me.SwLabel34.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel34.Location = New System.Drawing.Point(8, 32)
        Me.SwLabel34.Name = "SwLabel34"
        Me.SwLabel34.Size = New System.Drawing.Size(104, 32)
        Me.SwLabel34.TabIndex = 164
        Me.SwLabel34.Text = "Pain Today:"
        Me.SwLabel34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlF5
        '
        Me.pnlF5.BackColor = System.Drawing.Color.Transparent
        Me.pnlF5.Controls.Add(Me.SwRadioButton155)
        Me.pnlF5.Controls.Add(Me.SwRadioButton156)
        Me.pnlF5.Controls.Add(Me.SwRadioButton157)
        Me.pnlF5.Location = New System.Drawing.Point(136, 0)
        Me.pnlF5.Name = "pnlF5"
        Me.pnlF5.Size = New System.Drawing.Size(232, 32)
        Me.pnlF5.TabIndex = 143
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
        Me.SwRadioButton157.Name = "SwRadioButton157"
        Me.SwRadioButton157.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton157.TabIndex = 45
        Me.SwRadioButton157.Text = "Better"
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
        Me.XpComplaint4.CaptionCornerType = UIComponents.CornerType.Rectangular
        Me.XpComplaint4.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint4.CaptionGradient.Start = System.Drawing.Color.White
        Me.XpComplaint4.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint4.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint4.Controls.Add(Me.ItemLayoutPanel4)
        Me.XpComplaint4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XpComplaint4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpComplaint4.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpComplaint4.ImageItems.ImageSet = Nothing
        Me.XpComplaint4.Location = New System.Drawing.Point(8, 328)
        Me.XpComplaint4.Name = "XpComplaint4"
        Me.XpComplaint4.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint4.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint4.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint4.Size = New System.Drawing.Size(639, 100)
        Me.XpComplaint4.TabIndex = 3
        Me.XpComplaint4.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.XpComplaint4.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint4.VertAlignment = System.Drawing.StringAlignment.Center
        '
        'ItemLayoutPanel4
        '
        Me.ItemLayoutPanel4.AutoSize = True
        Me.ItemLayoutPanel4.BackColor = System.Drawing.Color.Transparent
        Me.ItemLayoutPanel4.BackgroundStyle = UIComponents.BackgroundStyle.Office2000
        Me.ItemLayoutPanel4.Controls.Add(Me.pbShowDetails4)
        Me.ItemLayoutPanel4.Controls.Add(Me.pbComplaintDetails4)
        Me.ItemLayoutPanel4.Controls.Add(Me.SwLabel29)
        Me.ItemLayoutPanel4.Controls.Add(Me.SwLabel30)
        Me.ItemLayoutPanel4.Controls.Add(Me.pnlP4)
        Me.ItemLayoutPanel4.Controls.Add(Me.SwLabel31)
        Me.ItemLayoutPanel4.Controls.Add(Me.pnlF4)
        Me.ItemLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemLayoutPanel4.Location = New System.Drawing.Point(2, 35)
        Me.ItemLayoutPanel4.Name = "ItemLayoutPanel4"
        Me.ItemLayoutPanel4.PanelGradient = CType(resources.GetObject("ItemLayoutPanel4.PanelGradient"), UIComponents.GradientColor)
        Me.ItemLayoutPanel4.Size = New System.Drawing.Size(635, 72)
        Me.ItemLayoutPanel4.TabIndex = 145
        '
        'pbShowDetails4
        '
        Me.pbShowDetails4.Location = New System.Drawing.Point(392, 4)
        Me.pbShowDetails4.Name = "pbShowDetails4"
        Me.pbShowDetails4.Size = New System.Drawing.Size(112, 24)
        Me.pbShowDetails4.TabIndex = 170
        Me.pbShowDetails4.Text = "Show Details"
        '
        'pbComplaintDetails4
        '
        Me.pbComplaintDetails4.Location = New System.Drawing.Point(520, 4)
        Me.pbComplaintDetails4.Name = "pbComplaintDetails4"
        Me.pbComplaintDetails4.Size = New System.Drawing.Size(104, 24)
        Me.pbComplaintDetails4.TabIndex = 168
        Me.pbComplaintDetails4.Text = "Edit Details"
        '
        'SwLabel29
        '
        Me.SwLabel29.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel29.Location = New System.Drawing.Point(8, 0)
        Me.SwLabel29.Name = "SwLabel29"
        Me.SwLabel29.Size = New System.Drawing.Size(72, 32)
        Me.SwLabel29.TabIndex = 167
        Me.SwLabel29.Text = "Feeling:"
        Me.SwLabel29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SwLabel30
        '
        Me.SwLabel30.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel30.Location = New System.Drawing.Point(536, 32)
        Me.SwLabel30.Name = "SwLabel30"
        Me.SwLabel30.Size = New System.Drawing.Size(112, 32)
        Me.SwLabel30.TabIndex = 166
        Me.SwLabel30.Text = "(Excruciating)"
        Me.SwLabel30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlP4
        '
        Me.pnlP4.BackColor = System.Drawing.Color.Transparent
        Me.pnlP4.Controls.Add(Me.SwPanel41)
        Me.pnlP4.Controls.Add(Me.SwPanel42)
        Me.pnlP4.Controls.Add(Me.SwPanel43)
        Me.pnlP4.Controls.Add(Me.SwRadioButton130)
        Me.pnlP4.Controls.Add(Me.SwRadioButton131)
        Me.pnlP4.Controls.Add(Me.SwRadioButton132)
        Me.pnlP4.Controls.Add(Me.SwRadioButton133)
        Me.pnlP4.Controls.Add(Me.SwRadioButton134)
        Me.pnlP4.Controls.Add(Me.SwRadioButton135)
        Me.pnlP4.Controls.Add(Me.SwRadioButton136)
        Me.pnlP4.Controls.Add(Me.SwRadioButton137)
        Me.pnlP4.Controls.Add(Me.SwRadioButton138)
        Me.pnlP4.Controls.Add(Me.SwRadioButton139)
        Me.pnlP4.Controls.Add(Me.SwRadioButton140)
        Me.pnlP4.Location = New System.Drawing.Point(128, 32)
        Me.pnlP4.Name = "pnlP4"
        Me.pnlP4.Size = New System.Drawing.Size(416, 32)
        Me.pnlP4.TabIndex = 165
        Me.pnlP4.ZPanelType = 1
        '
        'SwPanel41
        '
        Me.SwPanel41.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwPanel41.Location = New System.Drawing.Point(0, 0)
        Me.SwPanel41.Name = "SwPanel41"
        Me.SwPanel41.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel41.TabIndex = 67
        Me.SwPanel41.ZPanelType = 1
        '
        'SwPanel42
        '
        Me.SwPanel42.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwPanel42.Location = New System.Drawing.Point(144, 0)
        Me.SwPanel42.Name = "SwPanel42"
        Me.SwPanel42.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel42.TabIndex = 169
        Me.SwPanel42.ZPanelType = 1
        '
        'SwPanel43
        '
        Me.SwPanel43.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwPanel43.Location = New System.Drawing.Point(288, 0)
        Me.SwPanel43.Name = "SwPanel43"
        Me.SwPanel43.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel43.TabIndex = 169
        Me.SwPanel43.ZPanelType = 1
        '
        'SwRadioButton130
        '
        Me.SwRadioButton130.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton130.Location = New System.Drawing.Point(296, 0)
        Me.SwRadioButton130.Name = "SwRadioButton130"
        Me.SwRadioButton130.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton130.TabIndex = 64
        Me.SwRadioButton130.Text = "8"
        Me.SwRadioButton130.ZCheckedColor = -1
        Me.SwRadioButton130.ZColumnName = ""
        Me.SwRadioButton130.ZControlId = 0
        Me.SwRadioButton130.ZDatabaseValue = ""
        Me.SwRadioButton130.ZFamily = 0
        Me.SwRadioButton130.ZIsKey = False
        Me.SwRadioButton130.ZSaveValue = ""
        Me.SwRadioButton130.ZTableName = Nothing
        '
        'SwRadioButton131
        '
        Me.SwRadioButton131.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton131.Location = New System.Drawing.Point(360, 0)
        Me.SwRadioButton131.Name = "SwRadioButton131"
        Me.SwRadioButton131.Size = New System.Drawing.Size(48, 32)
        Me.SwRadioButton131.TabIndex = 66
        Me.SwRadioButton131.Text = "10"
        Me.SwRadioButton131.ZCheckedColor = -1
        Me.SwRadioButton131.ZColumnName = ""
        Me.SwRadioButton131.ZControlId = 0
        Me.SwRadioButton131.ZDatabaseValue = ""
        Me.SwRadioButton131.ZFamily = 0
        Me.SwRadioButton131.ZIsKey = False
        Me.SwRadioButton131.ZSaveValue = ""
        Me.SwRadioButton131.ZTableName = Nothing
        '
        'SwRadioButton132
        '
        Me.SwRadioButton132.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton132.Location = New System.Drawing.Point(328, 0)
        Me.SwRadioButton132.Name = "SwRadioButton132"
        Me.SwRadioButton132.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton132.TabIndex = 65
        Me.SwRadioButton132.Text = "9"
        Me.SwRadioButton132.ZCheckedColor = -1
        Me.SwRadioButton132.ZColumnName = ""
        Me.SwRadioButton132.ZControlId = 0
        Me.SwRadioButton132.ZDatabaseValue = ""
        Me.SwRadioButton132.ZFamily = 0
        Me.SwRadioButton132.ZIsKey = False
        Me.SwRadioButton132.ZSaveValue = ""
        Me.SwRadioButton132.ZTableName = Nothing
        '
        'SwRadioButton133
        '
        Me.SwRadioButton133.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton133.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton133.Name = "SwRadioButton133"
        Me.SwRadioButton133.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton133.TabIndex = 60
        Me.SwRadioButton133.Text = "4"
        Me.SwRadioButton133.ZCheckedColor = -1
        Me.SwRadioButton133.ZColumnName = ""
        Me.SwRadioButton133.ZControlId = 0
        Me.SwRadioButton133.ZDatabaseValue = ""
        Me.SwRadioButton133.ZFamily = 0
        Me.SwRadioButton133.ZIsKey = False
        Me.SwRadioButton133.ZSaveValue = ""
        Me.SwRadioButton133.ZTableName = Nothing
        '
        'SwRadioButton134
        '
        Me.SwRadioButton134.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton134.Location = New System.Drawing.Point(248, 0)
        Me.SwRadioButton134.Name = "SwRadioButton134"
        Me.SwRadioButton134.Size = New System.Drawing.Size(40, 32)
        Me.SwRadioButton134.TabIndex = 63
        Me.SwRadioButton134.Text = "7"
        Me.SwRadioButton134.ZCheckedColor = -1
        Me.SwRadioButton134.ZColumnName = ""
        Me.SwRadioButton134.ZControlId = 0
        Me.SwRadioButton134.ZDatabaseValue = ""
        Me.SwRadioButton134.ZFamily = 0
        Me.SwRadioButton134.ZIsKey = False
        Me.SwRadioButton134.ZSaveValue = ""
        Me.SwRadioButton134.ZTableName = Nothing
        '
        'SwRadioButton135
        '
        Me.SwRadioButton135.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton135.Location = New System.Drawing.Point(216, 0)
        Me.SwRadioButton135.Name = "SwRadioButton135"
        Me.SwRadioButton135.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton135.TabIndex = 62
        Me.SwRadioButton135.Text = "6"
        Me.SwRadioButton135.ZCheckedColor = -1
        Me.SwRadioButton135.ZColumnName = ""
        Me.SwRadioButton135.ZControlId = 0
        Me.SwRadioButton135.ZDatabaseValue = ""
        Me.SwRadioButton135.ZFamily = 0
        Me.SwRadioButton135.ZIsKey = False
        Me.SwRadioButton135.ZSaveValue = ""
        Me.SwRadioButton135.ZTableName = Nothing
        '
        'SwRadioButton136
        '
        Me.SwRadioButton136.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton136.Location = New System.Drawing.Point(184, 0)
        Me.SwRadioButton136.Name = "SwRadioButton136"
        Me.SwRadioButton136.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton136.TabIndex = 61
        Me.SwRadioButton136.Text = "5"
        Me.SwRadioButton136.ZCheckedColor = -1
        Me.SwRadioButton136.ZColumnName = ""
        Me.SwRadioButton136.ZControlId = 0
        Me.SwRadioButton136.ZDatabaseValue = ""
        Me.SwRadioButton136.ZFamily = 0
        Me.SwRadioButton136.ZIsKey = False
        Me.SwRadioButton136.ZSaveValue = ""
        Me.SwRadioButton136.ZTableName = Nothing
        '
        'SwRadioButton137
        '
        Me.SwRadioButton137.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton137.Location = New System.Drawing.Point(40, 0)
        Me.SwRadioButton137.Name = "SwRadioButton137"
        Me.SwRadioButton137.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton137.TabIndex = 57
        Me.SwRadioButton137.Text = "1"
        Me.SwRadioButton137.ZCheckedColor = -1
        Me.SwRadioButton137.ZColumnName = ""
        Me.SwRadioButton137.ZControlId = 0
        Me.SwRadioButton137.ZDatabaseValue = ""
        Me.SwRadioButton137.ZFamily = 0
        Me.SwRadioButton137.ZIsKey = False
        Me.SwRadioButton137.ZSaveValue = ""
        Me.SwRadioButton137.ZTableName = Nothing
        '
        'SwRadioButton138
        '
        Me.SwRadioButton138.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    End Sub

End Class
