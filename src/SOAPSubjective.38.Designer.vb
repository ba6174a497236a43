Partial Public Class SOAPSubjective
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart30()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SOAPSubjective))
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
        Me.XpComplaint1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpComplaint1.AnimationRate = 50
        Me.XpComplaint1.BackColor = System.Drawing.Color.Transparent
        Me.XpComplaint1.CaptionCornerType = CType(3, UIComponents.CornerType)
        Me.XpComplaint1.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint1.CaptionGradient.Start = System.Drawing.Color.White
        Me.XpComplaint1.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint1.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint1.Controls.Add(Me.ItemLayoutPanel1)
        Me.XpComplaint1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XpComplaint1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpComplaint1.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpComplaint1.ImageItems.ImageSet = Nothing
        Me.XpComplaint1.Location = New System.Drawing.Point(8, 8)
        Me.XpComplaint1.Name = "XpComplaint1"
        Me.XpComplaint1.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint1.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint1.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint1.Size = New System.Drawing.Size(639, 104)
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
        Me.ItemLayoutPanel1.BackgroundStyle = UIComponents.BackgroundStyle.Alpha
        Me.ItemLayoutPanel1.BorderMargin = New System.Drawing.Size(8, 4)
        Me.ItemLayoutPanel1.Controls.Add(Me.pbShowDetails1)
        Me.ItemLayoutPanel1.Controls.Add(Me.pbComplaintDetails1)
        Me.ItemLayoutPanel1.Controls.Add(Me.SwLabel10)
        Me.ItemLayoutPanel1.Controls.Add(Me.SwLabel8)
        Me.ItemLayoutPanel1.Controls.Add(Me.pnlP1)
        Me.ItemLayoutPanel1.Controls.Add(Me.SwLabel9)
        Me.ItemLayoutPanel1.Controls.Add(Me.pnlF1)
        Me.ItemLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemLayoutPanel1.Location = New System.Drawing.Point(2, 35)
        Me.ItemLayoutPanel1.Name = "ItemLayoutPanel1"
        Me.ItemLayoutPanel1.PanelGradient = CType(resources.GetObject("ItemLayoutPanel1.PanelGradient"), UIComponents.GradientColor)
        Me.ItemLayoutPanel1.Size = New System.Drawing.Size(635, 68)
        Me.ItemLayoutPanel1.TabIndex = 144
        '
        'pbShowDetails1
        '
        Me.pbShowDetails1.Location = New System.Drawing.Point(392, 4)
        Me.pbShowDetails1.Name = "pbShowDetails1"
        Me.pbShowDetails1.Size = New System.Drawing.Size(112, 24)
        Me.pbShowDetails1.TabIndex = 169
        Me.pbShowDetails1.Text = "Show Details"
        Me.pbShowDetails1.ZControlId = 0
        '
        'pbComplaintDetails1
        '
        Me.pbComplaintDetails1.Location = New System.Drawing.Point(520, 4)
        Me.pbComplaintDetails1.Name = "pbComplaintDetails1"
        Me.pbComplaintDetails1.Size = New System.Drawing.Size(104, 24)
        Me.pbComplaintDetails1.TabIndex = 168
        Me.pbComplaintDetails1.Text = "Edit Details"
        Me.pbComplaintDetails1.ZControlId = 0
        '
        'SwLabel10
        '
        Me.SwLabel10.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel10.Location = New System.Drawing.Point(8, 0)
        Me.SwLabel10.Name = "SwLabel10"
        Me.SwLabel10.Size = New System.Drawing.Size(72, 32)
        Me.SwLabel10.TabIndex = 167
        Me.SwLabel10.Text = "Feeling:"
        Me.SwLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel10.ZControlId = 0
        '
        'SwLabel8
        '
        Me.SwLabel8.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel8.Location = New System.Drawing.Point(536, 32)
        Me.SwLabel8.Name = "SwLabel8"
        Me.SwLabel8.Size = New System.Drawing.Size(112, 32)
        Me.SwLabel8.TabIndex = 166
        Me.SwLabel8.Text = "(Excruciating)"
        Me.SwLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel8.ZControlId = 0
        '
        'pnlP1
        '
        Me.pnlP1.BackColor = System.Drawing.Color.Transparent
        Me.pnlP1.Controls.Add(Me.SwPanel27)
        Me.pnlP1.Controls.Add(Me.SwPanel28)
        Me.pnlP1.Controls.Add(Me.SwPanel29)
        Me.pnlP1.Controls.Add(Me.SwRadioButton91)
        Me.pnlP1.Controls.Add(Me.SwRadioButton92)
        Me.pnlP1.Controls.Add(Me.SwRadioButton93)
        Me.pnlP1.Controls.Add(Me.SwRadioButton94)
        Me.pnlP1.Controls.Add(Me.SwRadioButton95)
        Me.pnlP1.Controls.Add(Me.SwRadioButton96)
        Me.pnlP1.Controls.Add(Me.SwRadioButton97)
        Me.pnlP1.Controls.Add(Me.SwRadioButton98)
        Me.pnlP1.Controls.Add(Me.SwRadioButton99)
        Me.pnlP1.Controls.Add(Me.SwRadioButton100)
        Me.pnlP1.Controls.Add(Me.SwRadioButton101)
        Me.pnlP1.Location = New System.Drawing.Point(128, 32)
        Me.pnlP1.Name = "pnlP1"
        Me.pnlP1.Size = New System.Drawing.Size(416, 32)
        Me.pnlP1.TabIndex = 165
        Me.pnlP1.ZColumnName = ""
        Me.pnlP1.ZPanelType = 1
        '
        'SwPanel27
        '
        Me.SwPanel27.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwPanel27.Location = New System.Drawing.Point(0, 0)
        Me.SwPanel27.Name = "SwPanel27"
        Me.SwPanel27.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel27.TabIndex = 67
        Me.SwPanel27.ZColumnName = ""
        Me.SwPanel27.ZPanelType = 1
        '
        'SwPanel28
        '
        Me.SwPanel28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwPanel28.Location = New System.Drawing.Point(144, 0)
        Me.SwPanel28.Name = "SwPanel28"
        Me.SwPanel28.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel28.TabIndex = 169
        Me.SwPanel28.ZColumnName = ""
        Me.SwPanel28.ZPanelType = 1
        '
        'SwPanel29
        '
        Me.SwPanel29.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwPanel29.Location = New System.Drawing.Point(288, 0)
        Me.SwPanel29.Name = "SwPanel29"
        Me.SwPanel29.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel29.TabIndex = 169
        Me.SwPanel29.ZColumnName = ""
        Me.SwPanel29.ZPanelType = 1
        '
        'SwRadioButton91
        '
        Me.SwRadioButton91.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton91.Location = New System.Drawing.Point(296, 0)
        Me.SwRadioButton91.Name = "SwRadioButton91"
        Me.SwRadioButton91.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton91.TabIndex = 64
        Me.SwRadioButton91.Text = "8"
        Me.SwRadioButton91.UseVisualStyleBackColor = False
        Me.SwRadioButton91.ZCheckedColor = -1
        Me.SwRadioButton91.ZColumnName = ""
        Me.SwRadioButton91.ZControlId = 0
        Me.SwRadioButton91.ZDatabaseValue = ""
        Me.SwRadioButton91.ZFamily = 0
        Me.SwRadioButton91.ZIsKey = False
        Me.SwRadioButton91.ZSaveValue = ""
        Me.SwRadioButton91.ZTableName = Nothing
        '
        'SwRadioButton92
        '
        Me.SwRadioButton92.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton92.Location = New System.Drawing.Point(360, 0)
        Me.SwRadioButton92.Name = "SwRadioButton92"
        Me.SwRadioButton92.Size = New System.Drawing.Size(48, 32)
        Me.SwRadioButton92.TabIndex = 66
        Me.SwRadioButton92.Text = "10"
        Me.SwRadioButton92.UseVisualStyleBackColor = False
        Me.SwRadioButton92.ZCheckedColor = -1
        Me.SwRadioButton92.ZColumnName = ""
        Me.SwRadioButton92.ZControlId = 0
        Me.SwRadioButton92.ZDatabaseValue = ""
        Me.SwRadioButton92.ZFamily = 0
        Me.SwRadioButton92.ZIsKey = False
        Me.SwRadioButton92.ZSaveValue = ""
        Me.SwRadioButton92.ZTableName = Nothing
        '
        'SwRadioButton93
        '
        Me.SwRadioButton93.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton93.Location = New System.Drawing.Point(328, 0)
        Me.SwRadioButton93.Name = "SwRadioButton93"
        Me.SwRadioButton93.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton93.TabIndex = 65
        Me.SwRadioButton93.Text = "9"
        Me.SwRadioButton93.UseVisualStyleBackColor = False
        Me.SwRadioButton93.ZCheckedColor = -1
        Me.SwRadioButton93.ZColumnName = ""
        Me.SwRadioButton93.ZControlId = 0
        Me.SwRadioButton93.ZDatabaseValue = ""
        Me.SwRadioButton93.ZFamily = 0
        Me.SwRadioButton93.ZIsKey = False
        Me.SwRadioButton93.ZSaveValue = ""
        Me.SwRadioButton93.ZTableName = Nothing
        '
        'SwRadioButton94
        '
        Me.SwRadioButton94.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton94.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton94.Name = "SwRadioButton94"
        Me.SwRadioButton94.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton94.TabIndex = 60
        Me.SwRadioButton94.Text = "4"
        Me.SwRadioButton94.UseVisualStyleBackColor = False
        Me.SwRadioButton94.ZCheckedColor = -1
        Me.SwRadioButton94.ZColumnName = ""
        Me.SwRadioButton94.ZControlId = 0
        Me.SwRadioButton94.ZDatabaseValue = ""
        Me.SwRadioButton94.ZFamily = 0
        Me.SwRadioButton94.ZIsKey = False
        Me.SwRadioButton94.ZSaveValue = ""
        Me.SwRadioButton94.ZTableName = Nothing
        '
        'SwRadioButton95
        '
        Me.SwRadioButton95.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton95.Location = New System.Drawing.Point(248, 0)
        Me.SwRadioButton95.Name = "SwRadioButton95"
        Me.SwRadioButton95.Size = New System.Drawing.Size(40, 32)
        Me.SwRadioButton95.TabIndex = 63
        Me.SwRadioButton95.Text = "7"
        Me.SwRadioButton95.UseVisualStyleBackColor = False
        Me.SwRadioButton95.ZCheckedColor = -1
        Me.SwRadioButton95.ZColumnName = ""
        Me.SwRadioButton95.ZControlId = 0
        Me.SwRadioButton95.ZDatabaseValue = ""
        Me.SwRadioButton95.ZFamily = 0
        Me.SwRadioButton95.ZIsKey = False
        Me.SwRadioButton95.ZSaveValue = ""
        Me.SwRadioButton95.ZTableName = Nothing
        '
        'SwRadioButton96
        '
        Me.SwRadioButton96.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton96.Location = New System.Drawing.Point(216, 0)
        Me.SwRadioButton96.Name = "SwRadioButton96"
        Me.SwRadioButton96.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton96.TabIndex = 62
        Me.SwRadioButton96.Text = "6"
        Me.SwRadioButton96.UseVisualStyleBackColor = False
        Me.SwRadioButton96.ZCheckedColor = -1
        Me.SwRadioButton96.ZColumnName = ""
        Me.SwRadioButton96.ZControlId = 0
        Me.SwRadioButton96.ZDatabaseValue = ""
        Me.SwRadioButton96.ZFamily = 0
        Me.SwRadioButton96.ZIsKey = False
        Me.SwRadioButton96.ZSaveValue = ""
        Me.SwRadioButton96.ZTableName = Nothing
        '
        'SwRadioButton97
        '
        Me.SwRadioButton97.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton97.Location = New System.Drawing.Point(184, 0)
        Me.SwRadioButton97.Name = "SwRadioButton97"
        Me.SwRadioButton97.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton97.TabIndex = 61
        Me.SwRadioButton97.Text = "5"
        Me.SwRadioButton97.UseVisualStyleBackColor = False
        Me.SwRadioButton97.ZCheckedColor = -1
        Me.SwRadioButton97.ZColumnName = ""
        Me.SwRadioButton97.ZControlId = 0
        Me.SwRadioButton97.ZDatabaseValue = ""
        Me.SwRadioButton97.ZFamily = 0
        Me.SwRadioButton97.ZIsKey = False
        Me.SwRadioButton97.ZSaveValue = ""
        Me.SwRadioButton97.ZTableName = Nothing
        '
        'SwRadioButton98
        '
        Me.SwRadioButton98.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton98.Location = New System.Drawing.Point(40, 0)
        Me.SwRadioButton98.Name = "SwRadioButton98"
        Me.SwRadioButton98.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton98.TabIndex = 57
        Me.SwRadioButton98.Text = "1"
        Me.SwRadioButton98.UseVisualStyleBackColor = False
        Me.SwRadioButton98.ZCheckedColor = -1
        Me.SwRadioButton98.ZColumnName = ""
        Me.SwRadioButton98.ZControlId = 0
        Me.SwRadioButton98.ZDatabaseValue = ""
        Me.SwRadioButton98.ZFamily = 0
        Me.SwRadioButton98.ZIsKey = False
        Me.SwRadioButton98.ZSaveValue = ""
        Me.SwRadioButton98.ZTableName = Nothing
        '
        'SwRadioButton99
        '
        Me.SwRadioButton99.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton99.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton99.Name = "SwRadioButton99"
        Me.SwRadioButton99.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton99.TabIndex = 58
        Me.SwRadioButton99.Text = "2"
        Me.SwRadioButton99.UseVisualStyleBackColor = False
        Me.SwRadioButton99.ZCheckedColor = -1
        Me.SwRadioButton99.ZColumnName = ""
        Me.SwRadioButton99.ZControlId = 0
        Me.SwRadioButton99.ZDatabaseValue = ""
        Me.SwRadioButton99.ZFamily = 0
        Me.SwRadioButton99.ZIsKey = False
        Me.SwRadioButton99.ZSaveValue = ""
        Me.SwRadioButton99.ZTableName = Nothing
        '
        'SwRadioButton100
        '
        Me.SwRadioButton100.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton100.Location = New System.Drawing.Point(8, 0)
        Me.SwRadioButton100.Name = "SwRadioButton100"
        Me.SwRadioButton100.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton100.TabIndex = 60
        Me.SwRadioButton100.Text = "0"
        Me.SwRadioButton100.UseVisualStyleBackColor = False
        Me.SwRadioButton100.ZCheckedColor = -1
        Me.SwRadioButton100.ZColumnName = ""
        Me.SwRadioButton100.ZControlId = 0
        Me.SwRadioButton100.ZDatabaseValue = ""
        Me.SwRadioButton100.ZFamily = 1
        Me.SwRadioButton100.ZIsKey = False
        Me.SwRadioButton100.ZSaveValue = ""
        Me.SwRadioButton100.ZTableName = Nothing
        '
        'SwRadioButton101
        '
        Me.SwRadioButton101.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton101.Location = New System.Drawing.Point(104, 0)
        Me.SwRadioButton101.Name = "SwRadioButton101"
        Me.SwRadioButton101.Size = New System.Drawing.Size(40, 32)
        Me.SwRadioButton101.TabIndex = 59
        Me.SwRadioButton101.Text = "3"
        Me.SwRadioButton101.UseVisualStyleBackColor = False
        Me.SwRadioButton101.ZCheckedColor = -1
        Me.SwRadioButton101.ZColumnName = ""
        Me.SwRadioButton101.ZControlId = 0
        Me.SwRadioButton101.ZDatabaseValue = ""
        Me.SwRadioButton101.ZFamily = 0
        Me.SwRadioButton101.ZIsKey = False
        Me.SwRadioButton101.ZSaveValue = ""
        Me.SwRadioButton101.ZTableName = Nothing
        '
        'SwLabel9
        '
        Me.SwLabel9.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel9.Location = New System.Drawing.Point(8, 32)
        Me.SwLabel9.Name = "SwLabel9"
        Me.SwLabel9.Size = New System.Drawing.Size(104, 32)
        Me.SwLabel9.TabIndex = 164
        Me.SwLabel9.Text = "Pain Today:"
        Me.SwLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel9.ZControlId = 0
        '
        'pnlF1
        '
        Me.pnlF1.BackColor = System.Drawing.Color.Transparent
        Me.pnlF1.Controls.Add(Me.SwRadioButton88)
        Me.pnlF1.Controls.Add(Me.SwRadioButton89)
        Me.pnlF1.Controls.Add(Me.SwRadioButton90)
        Me.pnlF1.Location = New System.Drawing.Point(136, 0)
        Me.pnlF1.Name = "pnlF1"
        Me.pnlF1.Size = New System.Drawing.Size(232, 32)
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
        'pbCopyComplaints
        '
        Me.pbCopyComplaints.Location = New System.Drawing.Point(680, 248)
        Me.pbCopyComplaints.Name = "pbCopyComplaints"
        Me.pbCopyComplaints.Size = New System.Drawing.Size(96, 88)
        Me.pbCopyComplaints.TabIndex = 174
        Me.pbCopyComplaints.Text = "Copy complaints from other visit"
        Me.pbCopyComplaints.ZControlId = 0
        '
        'SwLabel7
        '
        Me.SwLabel7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SwLabel7.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel7.Location = New System.Drawing.Point(8, 440)
        Me.SwLabel7.Name = "SwLabel7"
        Me.SwLabel7.Size = New System.Drawing.Size(88, 23)
        Me.SwLabel7.TabIndex = 171
        Me.SwLabel7.Text = "Comments:"
        Me.SwLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel7.ZControlId = 0
        '
        'SwPanel15
        '
        Me.SwPanel15.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel15.Controls.Add(Me.SwLabel3)
        Me.SwPanel15.Controls.Add(Me.SwPanel16)
        Me.SwPanel15.Controls.Add(Me.SwLabel4)
        Me.SwPanel15.Dock = System.Windows.Forms.DockStyle.Top
        Me.SwPanel15.Location = New System.Drawing.Point(0, 32)
        Me.SwPanel15.Name = "SwPanel15"
        Me.SwPanel15.Size = New System.Drawing.Size(848, 32)
        Me.SwPanel15.TabIndex = 170
        Me.SwPanel15.ZColumnName = ""
        Me.SwPanel15.ZPanelType = 1
        '
        'SwLabel3
        '
        Me.SwLabel3.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel3.Location = New System.Drawing.Point(560, 0)
        Me.SwLabel3.Name = "SwLabel3"
        Me.SwLabel3.Size = New System.Drawing.Size(104, 32)
        Me.SwLabel3.TabIndex = 163
        Me.SwLabel3.Text = "(Excellent)"
        Me.SwLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel3.ZControlId = 0
        '
        'SwPanel16
        '
        Me.SwPanel16.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel16.Controls.Add(Me.SwPanel17)
        Me.SwPanel16.Controls.Add(Me.SwPanel18)
        Me.SwPanel16.Controls.Add(Me.SwPanel19)
        Me.SwPanel16.Controls.Add(Me.rbOh_8)
        Me.SwPanel16.Controls.Add(Me.rbOh_10)
        Me.SwPanel16.Controls.Add(Me.rbOh_9)
        Me.SwPanel16.Controls.Add(Me.rbOh_6)
        Me.SwPanel16.Controls.Add(Me.rbOh_5)
        Me.SwPanel16.Controls.Add(Me.rbOh_4)
        Me.SwPanel16.Controls.Add(Me.rbOh_7)
        Me.SwPanel16.Controls.Add(Me.rbOh_2)
        Me.SwPanel16.Controls.Add(Me.rbOh_3)
        Me.SwPanel16.Controls.Add(Me.rbOh_1)
        Me.SwPanel16.Location = New System.Drawing.Point(152, 0)
        Me.SwPanel16.Name = "SwPanel16"
        Me.SwPanel16.Size = New System.Drawing.Size(416, 32)
        Me.SwPanel16.TabIndex = 162
        Me.SwPanel16.ZColumnName = ""
        Me.SwPanel16.ZPanelType = 1
        '
        'SwPanel17
        '
        Me.SwPanel17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwPanel17.Location = New System.Drawing.Point(0, 0)
        Me.SwPanel17.Name = "SwPanel17"
        Me.SwPanel17.Size = New System.Drawing.Size(40, 32)
        Me.SwPanel17.TabIndex = 172
        Me.SwPanel17.ZColumnName = ""
        Me.SwPanel17.ZPanelType = 1
        '
        'SwPanel18
        '
        Me.SwPanel18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwPanel18.Location = New System.Drawing.Point(144, 0)
        Me.SwPanel18.Name = "SwPanel18"
        Me.SwPanel18.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel18.TabIndex = 171
        Me.SwPanel18.ZColumnName = ""
        Me.SwPanel18.ZPanelType = 1
        '
        'SwPanel19
        '
        Me.SwPanel19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwPanel19.Location = New System.Drawing.Point(288, 0)
        Me.SwPanel19.Name = "SwPanel19"
        Me.SwPanel19.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel19.TabIndex = 170
        Me.SwPanel19.ZColumnName = ""
        Me.SwPanel19.ZPanelType = 1
        '
        'rbOh_8
        '
        Me.rbOh_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rbOh_8.Location = New System.Drawing.Point(296, 0)
        Me.rbOh_8.Name = "rbOh_8"
        Me.rbOh_8.Size = New System.Drawing.Size(32, 32)
        Me.rbOh_8.TabIndex = 64
        Me.rbOh_8.Text = "8"
        Me.rbOh_8.UseVisualStyleBackColor = False
        Me.rbOh_8.ZCheckedColor = -1
        Me.rbOh_8.ZColumnName = ""
        Me.rbOh_8.ZControlId = 0
        Me.rbOh_8.ZDatabaseValue = ""
        Me.rbOh_8.ZFamily = 0
        Me.rbOh_8.ZIsKey = False
        Me.rbOh_8.ZSaveValue = ""
        Me.rbOh_8.ZTableName = Nothing
        '
        'rbOh_10
        '
        Me.rbOh_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rbOh_10.Location = New System.Drawing.Point(360, 0)
        Me.rbOh_10.Name = "rbOh_10"
        Me.rbOh_10.Size = New System.Drawing.Size(48, 32)
        Me.rbOh_10.TabIndex = 66
        Me.rbOh_10.Text = "10"
        Me.rbOh_10.UseVisualStyleBackColor = False
        Me.rbOh_10.ZCheckedColor = -1
        Me.rbOh_10.ZColumnName = ""
        Me.rbOh_10.ZControlId = 0
        Me.rbOh_10.ZDatabaseValue = ""
        Me.rbOh_10.ZFamily = 0
        Me.rbOh_10.ZIsKey = False
        Me.rbOh_10.ZSaveValue = ""
        Me.rbOh_10.ZTableName = Nothing
        '
        'rbOh_9
        '
        Me.rbOh_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rbOh_9.Location = New System.Drawing.Point(328, 0)
        Me.rbOh_9.Name = "rbOh_9"
        Me.rbOh_9.Size = New System.Drawing.Size(32, 32)
        Me.rbOh_9.TabIndex = 65
        Me.rbOh_9.Text = "9"
        Me.rbOh_9.UseVisualStyleBackColor = False
        Me.rbOh_9.ZCheckedColor = -1
        Me.rbOh_9.ZColumnName = ""
        Me.rbOh_9.ZControlId = 0
        Me.rbOh_9.ZDatabaseValue = ""
        Me.rbOh_9.ZFamily = 0
        Me.rbOh_9.ZIsKey = False
        Me.rbOh_9.ZSaveValue = ""
        Me.rbOh_9.ZTableName = Nothing
        '
        'rbOh_6
        '
        Me.rbOh_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.rbOh_6.Location = New System.Drawing.Point(216, 0)
        Me.rbOh_6.Name = "rbOh_6"
        Me.rbOh_6.Size = New System.Drawing.Size(32, 32)
        Me.rbOh_6.TabIndex = 62
        Me.rbOh_6.Text = "6"
        Me.rbOh_6.UseVisualStyleBackColor = False
        Me.rbOh_6.ZCheckedColor = -1
        Me.rbOh_6.ZColumnName = ""
        Me.rbOh_6.ZControlId = 0
        Me.rbOh_6.ZDatabaseValue = ""
        Me.rbOh_6.ZFamily = 0
        Me.rbOh_6.ZIsKey = False
        Me.rbOh_6.ZSaveValue = ""
        Me.rbOh_6.ZTableName = Nothing
        '
        'rbOh_5
        '
        Me.rbOh_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.rbOh_5.Location = New System.Drawing.Point(184, 0)
        Me.rbOh_5.Name = "rbOh_5"
        Me.rbOh_5.Size = New System.Drawing.Size(32, 32)
        Me.rbOh_5.TabIndex = 61
        Me.rbOh_5.Text = "5"
        Me.rbOh_5.UseVisualStyleBackColor = False
        Me.rbOh_5.ZCheckedColor = -1
        Me.rbOh_5.ZColumnName = ""
        Me.rbOh_5.ZControlId = 0
        Me.rbOh_5.ZDatabaseValue = ""
        Me.rbOh_5.ZFamily = 0
        Me.rbOh_5.ZIsKey = False
        Me.rbOh_5.ZSaveValue = ""
        Me.rbOh_5.ZTableName = Nothing
        '
        'rbOh_4
        '
        Me.rbOh_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.rbOh_4.Location = New System.Drawing.Point(152, 0)
        Me.rbOh_4.Name = "rbOh_4"
        Me.rbOh_4.Size = New System.Drawing.Size(32, 32)
        Me.rbOh_4.TabIndex = 60
        Me.rbOh_4.Text = "4"
        Me.rbOh_4.UseVisualStyleBackColor = False
        Me.rbOh_4.ZCheckedColor = -1
        Me.rbOh_4.ZColumnName = ""
        Me.rbOh_4.ZControlId = 0
        Me.rbOh_4.ZDatabaseValue = ""
        Me.rbOh_4.ZFamily = 0
        Me.rbOh_4.ZIsKey = False
        Me.rbOh_4.ZSaveValue = ""
        Me.rbOh_4.ZTableName = Nothing
        '
        'rbOh_7
        '
        Me.rbOh_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.rbOh_7.Location = New System.Drawing.Point(248, 0)
        Me.rbOh_7.Name = "rbOh_7"
        Me.rbOh_7.Size = New System.Drawing.Size(40, 32)
        Me.rbOh_7.TabIndex = 63
        Me.rbOh_7.Text = "7"
        Me.rbOh_7.UseVisualStyleBackColor = False
        Me.rbOh_7.ZCheckedColor = -1
        Me.rbOh_7.ZColumnName = ""
        Me.rbOh_7.ZControlId = 0
        Me.rbOh_7.ZDatabaseValue = ""
        Me.rbOh_7.ZFamily = 0
        Me.rbOh_7.ZIsKey = False
        Me.rbOh_7.ZSaveValue = ""
        Me.rbOh_7.ZTableName = Nothing
        '
        'rbOh_2
        '
        Me.rbOh_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rbOh_2.Location = New System.Drawing.Point(72, 0)
        Me.rbOh_2.Name = "rbOh_2"
        Me.rbOh_2.Size = New System.Drawing.Size(32, 32)
        Me.rbOh_2.TabIndex = 58
        Me.rbOh_2.Text = "2"
        Me.rbOh_2.UseVisualStyleBackColor = False
        Me.rbOh_2.ZCheckedColor = -1
        Me.rbOh_2.ZColumnName = ""
        Me.rbOh_2.ZControlId = 0
        Me.rbOh_2.ZDatabaseValue = ""
        Me.rbOh_2.ZFamily = 0
        Me.rbOh_2.ZIsKey = False
        Me.rbOh_2.ZSaveValue = ""
        Me.rbOh_2.ZTableName = Nothing
        '
        'rbOh_3
        '
        Me.rbOh_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rbOh_3.Location = New System.Drawing.Point(104, 0)
        Me.rbOh_3.Name = "rbOh_3"
        Me.rbOh_3.Size = New System.Drawing.Size(40, 32)
        Me.rbOh_3.TabIndex = 59
        Me.rbOh_3.Text = "3"
        Me.rbOh_3.UseVisualStyleBackColor = False
        Me.rbOh_3.ZCheckedColor = -1
        Me.rbOh_3.ZColumnName = ""
        Me.rbOh_3.ZControlId = 0
        Me.rbOh_3.ZDatabaseValue = ""
        Me.rbOh_3.ZFamily = 0
        Me.rbOh_3.ZIsKey = False
        Me.rbOh_3.ZSaveValue = ""
        Me.rbOh_3.ZTableName = Nothing
        '
        'rbOh_1
        '
        Me.rbOh_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rbOh_1.Location = New System.Drawing.Point(40, 0)
        Me.rbOh_1.Name = "rbOh_1"
        Me.rbOh_1.Size = New System.Drawing.Size(32, 32)
        Me.rbOh_1.TabIndex = 57
        Me.rbOh_1.Text = "1"
        Me.rbOh_1.UseVisualStyleBackColor = False
        Me.rbOh_1.ZCheckedColor = -1
        Me.rbOh_1.ZColumnName = ""
        Me.rbOh_1.ZControlId = 0
        Me.rbOh_1.ZDatabaseValue = ""
        Me.rbOh_1.ZFamily = 1
        Me.rbOh_1.ZIsKey = False
        Me.rbOh_1.ZSaveValue = ""
        Me.rbOh_1.ZTableName = Nothing
        '
        'SwLabel4
        '
        Me.SwLabel4.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel4.Location = New System.Drawing.Point(0, 0)
        Me.SwLabel4.Name = "SwLabel4"
        Me.SwLabel4.Size = New System.Drawing.Size(160, 32)
        Me.SwLabel4.TabIndex = 160
        Me.SwLabel4.Text = "Overall Health Today:"
        Me.SwLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel4.ZControlId = 0
        '
        'SwPanel20
        '
        Me.SwPanel20.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel20.Controls.Add(Me.SwLabel5)
        Me.SwPanel20.Controls.Add(Me.SwPanel21)
        Me.SwPanel20.Controls.Add(Me.SwLabel6)
        Me.SwPanel20.Dock = System.Windows.Forms.DockStyle.Top
        Me.SwPanel20.Location = New System.Drawing.Point(0, 0)
        Me.SwPanel20.Name = "SwPanel20"
        Me.SwPanel20.Size = New System.Drawing.Size(848, 32)
        Me.SwPanel20.TabIndex = 169
        Me.SwPanel20.ZColumnName = ""
        Me.SwPanel20.ZPanelType = 1
        '
        'SwLabel5
        '
        Me.SwLabel5.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel5.Location = New System.Drawing.Point(560, 0)
        Me.SwLabel5.Name = "SwLabel5"
        Me.SwLabel5.Size = New System.Drawing.Size(104, 32)
        Me.SwLabel5.TabIndex = 163
        Me.SwLabel5.Text = "(Excruciating)"
        Me.SwLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel5.ZControlId = 0
        '
        'SwPanel21
        '
        Me.SwPanel21.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel21.Controls.Add(Me.SwPanel22)
        Me.SwPanel21.Controls.Add(Me.SwPanel23)
        Me.SwPanel21.Controls.Add(Me.SwPanel24)
        Me.SwPanel21.Controls.Add(Me.rbOp_8)
        Me.SwPanel21.Controls.Add(Me.rbOp_10)
        Me.SwPanel21.Controls.Add(Me.rbOp_9)
        Me.SwPanel21.Controls.Add(Me.rbOp_4)
        Me.SwPanel21.Controls.Add(Me.rbOp_7)
        Me.SwPanel21.Controls.Add(Me.rbOp_6)
        Me.SwPanel21.Controls.Add(Me.rbOp_5)
        Me.SwPanel21.Controls.Add(Me.rbOp_1)
        Me.SwPanel21.Controls.Add(Me.rbOp_2)
        Me.SwPanel21.Controls.Add(Me.rbOp_0)
        Me.SwPanel21.Controls.Add(Me.rbOp_3)
        Me.SwPanel21.Location = New System.Drawing.Point(152, 0)
        Me.SwPanel21.Name = "SwPanel21"
        Me.SwPanel21.Size = New System.Drawing.Size(416, 32)
        Me.SwPanel21.TabIndex = 162
        Me.SwPanel21.ZColumnName = ""
        Me.SwPanel21.ZPanelType = 1
        '
        'SwPanel22
        '
        Me.SwPanel22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwPanel22.Location = New System.Drawing.Point(0, 0)
        Me.SwPanel22.Name = "SwPanel22"
        Me.SwPanel22.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel22.TabIndex = 67
        Me.SwPanel22.ZColumnName = ""
        Me.SwPanel22.ZPanelType = 1
        '
        'SwPanel23
        '
        Me.SwPanel23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwPanel23.Location = New System.Drawing.Point(144, 0)
        Me.SwPanel23.Name = "SwPanel23"
        Me.SwPanel23.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel23.TabIndex = 169
        Me.SwPanel23.ZColumnName = ""
        Me.SwPanel23.ZPanelType = 1
        '
        'SwPanel24
        '
        Me.SwPanel24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwPanel24.Location = New System.Drawing.Point(288, 0)
        Me.SwPanel24.Name = "SwPanel24"
        Me.SwPanel24.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel24.TabIndex = 169
        Me.SwPanel24.ZColumnName = ""
        Me.SwPanel24.ZPanelType = 1
        '
        'rbOp_8
        '
        Me.rbOp_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rbOp_8.Location = New System.Drawing.Point(296, 0)
        Me.rbOp_8.Name = "rbOp_8"
        Me.rbOp_8.Size = New System.Drawing.Size(32, 32)
        Me.rbOp_8.TabIndex = 64
        Me.rbOp_8.Text = "8"
        Me.rbOp_8.UseVisualStyleBackColor = False
        Me.rbOp_8.ZCheckedColor = -1
        Me.rbOp_8.ZColumnName = ""
        Me.rbOp_8.ZControlId = 0
        Me.rbOp_8.ZDatabaseValue = ""
        Me.rbOp_8.ZFamily = 0
        Me.rbOp_8.ZIsKey = False
        Me.rbOp_8.ZSaveValue = ""
        Me.rbOp_8.ZTableName = Nothing
        '
        'rbOp_10
        '
        Me.rbOp_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rbOp_10.Location = New System.Drawing.Point(360, 0)
        Me.rbOp_10.Name = "rbOp_10"
        Me.rbOp_10.Size = New System.Drawing.Size(48, 32)
        Me.rbOp_10.TabIndex = 66
        Me.rbOp_10.Text = "10"
        Me.rbOp_10.UseVisualStyleBackColor = False
        Me.rbOp_10.ZCheckedColor = -1
        Me.rbOp_10.ZColumnName = ""
        Me.rbOp_10.ZControlId = 0
        Me.rbOp_10.ZDatabaseValue = ""
        Me.rbOp_10.ZFamily = 0
        Me.rbOp_10.ZIsKey = False
        Me.rbOp_10.ZSaveValue = ""
        Me.rbOp_10.ZTableName = Nothing
        '
        'rbOp_9
        '
        Me.rbOp_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rbOp_9.Location = New System.Drawing.Point(328, 0)
        Me.rbOp_9.Name = "rbOp_9"
        Me.rbOp_9.Size = New System.Drawing.Size(32, 32)
        Me.rbOp_9.TabIndex = 65
        Me.rbOp_9.Text = "9"
        Me.rbOp_9.UseVisualStyleBackColor = False
        Me.rbOp_9.ZCheckedColor = -1
        Me.rbOp_9.ZColumnName = ""
        Me.rbOp_9.ZControlId = 0
        Me.rbOp_9.ZDatabaseValue = ""
        Me.rbOp_9.ZFamily = 0
        Me.rbOp_9.ZIsKey = False
        Me.rbOp_9.ZSaveValue = ""
        Me.rbOp_9.ZTableName = Nothing
        '
        'rbOp_4
        '
        Me.rbOp_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.rbOp_4.Location = New System.Drawing.Point(152, 0)
        Me.rbOp_4.Name = "rbOp_4"
        Me.rbOp_4.Size = New System.Drawing.Size(32, 32)
        Me.rbOp_4.TabIndex = 60
        Me.rbOp_4.Text = "4"
        Me.rbOp_4.UseVisualStyleBackColor = False
        Me.rbOp_4.ZCheckedColor = -1
        Me.rbOp_4.ZColumnName = ""
        Me.rbOp_4.ZControlId = 0
        Me.rbOp_4.ZDatabaseValue = ""
        Me.rbOp_4.ZFamily = 0
        Me.rbOp_4.ZIsKey = False
        Me.rbOp_4.ZSaveValue = ""
    End Sub

End Class
