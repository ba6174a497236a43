Partial Public Class SOAPSubjective
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(SOAPSubjective))
        '
        'XpComplaint10
        '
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
        Me.ItemLayoutPanel10.BackgroundStyle = UIComponents.BackgroundStyle.None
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
        '
        'pbComplaintDetails10
        '
        Me.pbComplaintDetails10.Location = New System.Drawing.Point(520, 4)
        Me.pbComplaintDetails10.Name = "pbComplaintDetails10"
        Me.pbComplaintDetails10.Size = New System.Drawing.Size(104, 24)
        Me.pbComplaintDetails10.TabIndex = 168
        Me.pbComplaintDetails10.Text = "Edit Details"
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
        Me.pnlP10.ZPanelType = 1
        '
        'SwPanel71
        '
        Me.SwPanel71.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwPanel71.Location = New System.Drawing.Point(0, 0)
        Me.SwPanel71.Name = "SwPanel71"
        Me.SwPanel71.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel71.TabIndex = 67
        Me.SwPanel71.ZPanelType = 1
        '
        'SwPanel72
        '
        Me.SwPanel72.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwPanel72.Location = New System.Drawing.Point(144, 0)
        Me.SwPanel72.Name = "SwPanel72"
        Me.SwPanel72.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel72.TabIndex = 169
        Me.SwPanel72.ZPanelType = 1
        '
        'SwPanel73
        '
        Me.SwPanel73.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwPanel73.Location = New System.Drawing.Point(288, 0)
        Me.SwPanel73.Name = "SwPanel73"
        Me.SwPanel73.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel73.TabIndex = 169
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
        Me.SwRadioButton224.Size = New System.Drawing.Size(40, 32)
        Me.SwRadioButton224.TabIndex = 59
        Me.SwRadioButton224.Text = "3"
        Me.SwRadioButton224.ZCheckedColor = -1
        Me.SwRadioButton224.ZColumnName = ""
        Me.SwRadioButton224.ZControlId = 0
        Me.SwRadioButton224.ZDatabaseValue = ""
        Me.SwRadioButton224.ZFamily = 0
        Me.SwRadioButton224.ZIsKey = False
        Me.SwRadioButton224.ZSaveValue = ""
        Me.SwRadioButton224.ZTableName = Nothing
        '
        'SwLabel49
        '
        Me.SwLabel49.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel49.Location = New System.Drawing.Point(8, 32)
        Me.SwLabel49.Name = "SwLabel49"
        Me.SwLabel49.Size = New System.Drawing.Size(104, 32)
        Me.SwLabel49.TabIndex = 164
        Me.SwLabel49.Text = "Pain Today:"
        Me.SwLabel49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlF10
        '
        Me.pnlF10.BackColor = System.Drawing.Color.Transparent
        Me.pnlF10.Controls.Add(Me.SwRadioButton225)
        Me.pnlF10.Controls.Add(Me.SwRadioButton226)
        Me.pnlF10.Controls.Add(Me.SwRadioButton227)
        Me.pnlF10.Location = New System.Drawing.Point(136, 0)
        Me.pnlF10.Name = "pnlF10"
        Me.pnlF10.Size = New System.Drawing.Size(232, 32)
        Me.pnlF10.TabIndex = 143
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
        Me.XpComplaint9.CaptionCornerType = UIComponents.CornerType.Top
        Me.XpComplaint9.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint9.CaptionGradient.Start = System.Drawing.Color.White
        Me.XpComplaint9.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint9.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint9.Controls.Add(Me.ItemLayoutPanel9)
        Me.XpComplaint9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XpComplaint9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpComplaint9.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpComplaint9.ImageItems.ImageSet = Nothing
        Me.XpComplaint9.Location = New System.Drawing.Point(8, 848)
        Me.XpComplaint9.Name = "XpComplaint9"
        Me.XpComplaint9.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint9.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint9.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint9.Size = New System.Drawing.Size(639, 100)
        Me.XpComplaint9.TabIndex = 8
        Me.XpComplaint9.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.XpComplaint9.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint9.VertAlignment = System.Drawing.StringAlignment.Center
        '
        'ItemLayoutPanel9
        '
        Me.ItemLayoutPanel9.AutoSize = True
        Me.ItemLayoutPanel9.BackColor = System.Drawing.Color.Transparent
        Me.ItemLayoutPanel9.BackgroundStyle = UIComponents.BackgroundStyle.None
        Me.ItemLayoutPanel9.Controls.Add(Me.pbShowDetails9)
        Me.ItemLayoutPanel9.Controls.Add(Me.pbComplaintDetails9)
        Me.ItemLayoutPanel9.Controls.Add(Me.SwLabel44)
        Me.ItemLayoutPanel9.Controls.Add(Me.SwLabel45)
        Me.ItemLayoutPanel9.Controls.Add(Me.pnlP9)
        Me.ItemLayoutPanel9.Controls.Add(Me.SwLabel46)
        Me.ItemLayoutPanel9.Controls.Add(Me.pnlF9)
        Me.ItemLayoutPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemLayoutPanel9.Location = New System.Drawing.Point(2, 35)
        Me.ItemLayoutPanel9.Name = "ItemLayoutPanel9"
        Me.ItemLayoutPanel9.PanelGradient = CType(resources.GetObject("ItemLayoutPanel9.PanelGradient"), UIComponents.GradientColor)
        Me.ItemLayoutPanel9.Size = New System.Drawing.Size(635, 72)
        Me.ItemLayoutPanel9.TabIndex = 145
        '
        'pbShowDetails9
        '
        Me.pbShowDetails9.Location = New System.Drawing.Point(392, 4)
        Me.pbShowDetails9.Name = "pbShowDetails9"
        Me.pbShowDetails9.Size = New System.Drawing.Size(112, 24)
        Me.pbShowDetails9.TabIndex = 170
        Me.pbShowDetails9.Text = "Show Details"
        '
        'pbComplaintDetails9
        '
        Me.pbComplaintDetails9.Location = New System.Drawing.Point(520, 4)
        Me.pbComplaintDetails9.Name = "pbComplaintDetails9"
        Me.pbComplaintDetails9.Size = New System.Drawing.Size(104, 24)
        Me.pbComplaintDetails9.TabIndex = 168
        Me.pbComplaintDetails9.Text = "Edit Details"
        '
        'SwLabel44
        '
        Me.SwLabel44.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel44.Location = New System.Drawing.Point(8, 0)
        Me.SwLabel44.Name = "SwLabel44"
        Me.SwLabel44.Size = New System.Drawing.Size(72, 32)
        Me.SwLabel44.TabIndex = 167
        Me.SwLabel44.Text = "Feeling:"
        Me.SwLabel44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SwLabel45
        '
        Me.SwLabel45.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel45.Location = New System.Drawing.Point(536, 32)
        Me.SwLabel45.Name = "SwLabel45"
        Me.SwLabel45.Size = New System.Drawing.Size(112, 32)
        Me.SwLabel45.TabIndex = 166
        Me.SwLabel45.Text = "(Excruciating)"
        Me.SwLabel45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlP9
        '
        Me.pnlP9.BackColor = System.Drawing.Color.Transparent
        Me.pnlP9.Controls.Add(Me.SwPanel66)
        Me.pnlP9.Controls.Add(Me.SwPanel67)
        Me.pnlP9.Controls.Add(Me.SwPanel68)
        Me.pnlP9.Controls.Add(Me.SwRadioButton200)
        Me.pnlP9.Controls.Add(Me.SwRadioButton201)
        Me.pnlP9.Controls.Add(Me.SwRadioButton202)
        Me.pnlP9.Controls.Add(Me.SwRadioButton203)
        Me.pnlP9.Controls.Add(Me.SwRadioButton204)
        Me.pnlP9.Controls.Add(Me.SwRadioButton205)
        Me.pnlP9.Controls.Add(Me.SwRadioButton206)
        Me.pnlP9.Controls.Add(Me.SwRadioButton207)
        Me.pnlP9.Controls.Add(Me.SwRadioButton208)
        Me.pnlP9.Controls.Add(Me.SwRadioButton209)
        Me.pnlP9.Controls.Add(Me.SwRadioButton210)
        Me.pnlP9.Location = New System.Drawing.Point(128, 32)
        Me.pnlP9.Name = "pnlP9"
        Me.pnlP9.Size = New System.Drawing.Size(416, 32)
        Me.pnlP9.TabIndex = 165
        Me.pnlP9.ZPanelType = 1
        '
        'SwPanel66
        '
        Me.SwPanel66.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwPanel66.Location = New System.Drawing.Point(0, 0)
        Me.SwPanel66.Name = "SwPanel66"
        Me.SwPanel66.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel66.TabIndex = 67
        Me.SwPanel66.ZPanelType = 1
        '
        'SwPanel67
        '
        Me.SwPanel67.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwPanel67.Location = New System.Drawing.Point(144, 0)
        Me.SwPanel67.Name = "SwPanel67"
        Me.SwPanel67.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel67.TabIndex = 169
        Me.SwPanel67.ZPanelType = 1
        '
        'SwPanel68
        '
        Me.SwPanel68.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwPanel68.Location = New System.Drawing.Point(288, 0)
        Me.SwPanel68.Name = "SwPanel68"
        Me.SwPanel68.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel68.TabIndex = 169
        Me.SwPanel68.ZPanelType = 1
        '
        'SwRadioButton200
        '
        Me.SwRadioButton200.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton200.Location = New System.Drawing.Point(296, 0)
        Me.SwRadioButton200.Name = "SwRadioButton200"
        Me.SwRadioButton200.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton200.TabIndex = 64
        Me.SwRadioButton200.Text = "8"
        Me.SwRadioButton200.ZCheckedColor = -1
        Me.SwRadioButton200.ZColumnName = ""
        Me.SwRadioButton200.ZControlId = 0
        Me.SwRadioButton200.ZDatabaseValue = ""
        Me.SwRadioButton200.ZFamily = 0
        Me.SwRadioButton200.ZIsKey = False
        Me.SwRadioButton200.ZSaveValue = ""
        Me.SwRadioButton200.ZTableName = Nothing
        '
        'SwRadioButton201
        '
        Me.SwRadioButton201.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton201.Location = New System.Drawing.Point(360, 0)
        Me.SwRadioButton201.Name = "SwRadioButton201"
        Me.SwRadioButton201.Size = New System.Drawing.Size(48, 32)
        Me.SwRadioButton201.TabIndex = 66
        Me.SwRadioButton201.Text = "10"
        Me.SwRadioButton201.ZCheckedColor = -1
        Me.SwRadioButton201.ZColumnName = ""
        Me.SwRadioButton201.ZControlId = 0
        Me.SwRadioButton201.ZDatabaseValue = ""
        Me.SwRadioButton201.ZFamily = 0
        Me.SwRadioButton201.ZIsKey = False
        Me.SwRadioButton201.ZSaveValue = ""
        Me.SwRadioButton201.ZTableName = Nothing
        '
        'SwRadioButton202
        '
        Me.SwRadioButton202.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton202.Location = New System.Drawing.Point(328, 0)
        Me.SwRadioButton202.Name = "SwRadioButton202"
        Me.SwRadioButton202.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton202.TabIndex = 65
        Me.SwRadioButton202.Text = "9"
        Me.SwRadioButton202.ZCheckedColor = -1
        Me.SwRadioButton202.ZColumnName = ""
        Me.SwRadioButton202.ZControlId = 0
        Me.SwRadioButton202.ZDatabaseValue = ""
        Me.SwRadioButton202.ZFamily = 0
        Me.SwRadioButton202.ZIsKey = False
        Me.SwRadioButton202.ZSaveValue = ""
        Me.SwRadioButton202.ZTableName = Nothing
        '
        'SwRadioButton203
        '
        Me.SwRadioButton203.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton203.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton203.Name = "SwRadioButton203"
        Me.SwRadioButton203.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton203.TabIndex = 60
        Me.SwRadioButton203.Text = "4"
        Me.SwRadioButton203.ZCheckedColor = -1
        Me.SwRadioButton203.ZColumnName = ""
        Me.SwRadioButton203.ZControlId = 0
        Me.SwRadioButton203.ZDatabaseValue = ""
        Me.SwRadioButton203.ZFamily = 0
        Me.SwRadioButton203.ZIsKey = False
        Me.SwRadioButton203.ZSaveValue = ""
        Me.SwRadioButton203.ZTableName = Nothing
        '
        'SwRadioButton204
        '
        Me.SwRadioButton204.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton204.Location = New System.Drawing.Point(248, 0)
        Me.SwRadioButton204.Name = "SwRadioButton204"
        Me.SwRadioButton204.Size = New System.Drawing.Size(40, 32)
        Me.SwRadioButton204.TabIndex = 63
        Me.SwRadioButton204.Text = "7"
        Me.SwRadioButton204.ZCheckedColor = -1
        Me.SwRadioButton204.ZColumnName = ""
        Me.SwRadioButton204.ZControlId = 0
        Me.SwRadioButton204.ZDatabaseValue = ""
        Me.SwRadioButton204.ZFamily = 0
        Me.SwRadioButton204.ZIsKey = False
        Me.SwRadioButton204.ZSaveValue = ""
        Me.SwRadioButton204.ZTableName = Nothing
        '
        'SwRadioButton205
        '
        Me.SwRadioButton205.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton205.Location = New System.Drawing.Point(216, 0)
        Me.SwRadioButton205.Name = "SwRadioButton205"
        Me.SwRadioButton205.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton205.TabIndex = 62
        Me.SwRadioButton205.Text = "6"
        Me.SwRadioButton205.ZCheckedColor = -1
        Me.SwRadioButton205.ZColumnName = ""
        Me.SwRadioButton205.ZControlId = 0
        Me.SwRadioButton205.ZDatabaseValue = ""
        Me.SwRadioButton205.ZFamily = 0
        Me.SwRadioButton205.ZIsKey = False
        Me.SwRadioButton205.ZSaveValue = ""
        Me.SwRadioButton205.ZTableName = Nothing
        '
        'SwRadioButton206
        '
        Me.SwRadioButton206.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton206.Location = New System.Drawing.Point(184, 0)
        Me.SwRadioButton206.Name = "SwRadioButton206"
        Me.SwRadioButton206.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton206.TabIndex = 61
        Me.SwRadioButton206.Text = "5"
        Me.SwRadioButton206.ZCheckedColor = -1
        Me.SwRadioButton206.ZColumnName = ""
        Me.SwRadioButton206.ZControlId = 0
        Me.SwRadioButton206.ZDatabaseValue = ""
        Me.SwRadioButton206.ZFamily = 0
        Me.SwRadioButton206.ZIsKey = False
        Me.SwRadioButton206.ZSaveValue = ""
        Me.SwRadioButton206.ZTableName = Nothing
        '
        'SwRadioButton207
        '
        Me.SwRadioButton207.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton207.Location = New System.Drawing.Point(40, 0)
        Me.SwRadioButton207.Name = "SwRadioButton207"
        Me.SwRadioButton207.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton207.TabIndex = 57
        Me.SwRadioButton207.Text = "1"
        Me.SwRadioButton207.ZCheckedColor = -1
        Me.SwRadioButton207.ZColumnName = ""
        Me.SwRadioButton207.ZControlId = 0
        Me.SwRadioButton207.ZDatabaseValue = ""
        Me.SwRadioButton207.ZFamily = 0
        Me.SwRadioButton207.ZIsKey = False
        Me.SwRadioButton207.ZSaveValue = ""
        Me.SwRadioButton207.ZTableName = Nothing
        '
        'SwRadioButton208
        '
        Me.SwRadioButton208.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton208.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton208.Name = "SwRadioButton208"
        Me.SwRadioButton208.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton208.TabIndex = 58
        Me.SwRadioButton208.Text = "2"
        Me.SwRadioButton208.ZCheckedColor = -1
        Me.SwRadioButton208.ZColumnName = ""
        Me.SwRadioButton208.ZControlId = 0
        Me.SwRadioButton208.ZDatabaseValue = ""
        Me.SwRadioButton208.ZFamily = 0
        Me.SwRadioButton208.ZIsKey = False
        Me.SwRadioButton208.ZSaveValue = ""
        Me.SwRadioButton208.ZTableName = Nothing
        '
        'SwRadioButton209
        '
        Me.SwRadioButton209.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton209.Location = New System.Drawing.Point(8, 0)
        Me.SwRadioButton209.Name = "SwRadioButton209"
        Me.SwRadioButton209.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton209.TabIndex = 60
        Me.SwRadioButton209.Text = "0"
        Me.SwRadioButton209.ZCheckedColor = -1
        Me.SwRadioButton209.ZColumnName = ""
        Me.SwRadioButton209.ZControlId = 0
        Me.SwRadioButton209.ZDatabaseValue = ""
        Me.SwRadioButton209.ZFamily = 1
        Me.SwRadioButton209.ZIsKey = False
        Me.SwRadioButton209.ZSaveValue = ""
        Me.SwRadioButton209.ZTableName = Nothing
        '
        'SwRadioButton210
        '
        Me.SwRadioButton210.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton210.Location = New System.Drawing.Point(104, 0)
        Me.SwRadioButton210.Name = "SwRadioButton210"
        Me.SwRadioButton210.Size = New System.Drawing.Size(40, 32)
        Me.SwRadioButton210.TabIndex = 59
        Me.SwRadioButton210.Text = "3"
        Me.SwRadioButton210.ZCheckedColor = -1
        Me.SwRadioButton210.ZColumnName = ""
        Me.SwRadioButton210.ZControlId = 0
        Me.SwRadioButton210.ZDatabaseValue = ""
        Me.SwRadioButton210.ZFamily = 0
        Me.SwRadioButton210.ZIsKey = False
        Me.SwRadioButton210.ZSaveValue = ""
        Me.SwRadioButton210.ZTableName = Nothing
        '
        'SwLabel46
        '
        Me.SwLabel46.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel46.Location = New System.Drawing.Point(8, 32)
        Me.SwLabel46.Name = "SwLabel46"
        Me.SwLabel46.Size = New System.Drawing.Size(104, 32)
        Me.SwLabel46.TabIndex = 164
        Me.SwLabel46.Text = "Pain Today:"
        Me.SwLabel46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlF9
        '
        Me.pnlF9.BackColor = System.Drawing.Color.Transparent
        Me.pnlF9.Controls.Add(Me.SwRadioButton211)
        Me.pnlF9.Controls.Add(Me.SwRadioButton212)
        Me.pnlF9.Controls.Add(Me.SwRadioButton213)
        Me.pnlF9.Location = New System.Drawing.Point(136, 0)
        Me.pnlF9.Name = "pnlF9"
        Me.pnlF9.Size = New System.Drawing.Size(232, 32)
        Me.pnlF9.TabIndex = 143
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
        Me.XpComplaint8.CaptionCornerType = UIComponents.CornerType.Top
        Me.XpComplaint8.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint8.CaptionGradient.Start = System.Drawing.Color.White
        Me.XpComplaint8.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint8.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint8.Controls.Add(Me.ItemLayoutPanel8)
        Me.XpComplaint8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XpComplaint8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpComplaint8.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpComplaint8.ImageItems.ImageSet = Nothing
        Me.XpComplaint8.Location = New System.Drawing.Point(8, 744)
        Me.XpComplaint8.Name = "XpComplaint8"
        Me.XpComplaint8.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint8.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint8.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint8.Size = New System.Drawing.Size(639, 100)
        Me.XpComplaint8.TabIndex = 7
        Me.XpComplaint8.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.XpComplaint8.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint8.VertAlignment = System.Drawing.StringAlignment.Center
        '
        'ItemLayoutPanel8
        '
        Me.ItemLayoutPanel8.AutoSize = True
        Me.ItemLayoutPanel8.BackColor = System.Drawing.Color.Transparent
        Me.ItemLayoutPanel8.BackgroundStyle = UIComponents.BackgroundStyle.None
        Me.ItemLayoutPanel8.Controls.Add(Me.pbShowDetails8)
        Me.ItemLayoutPanel8.Controls.Add(Me.pbComplaintDetails8)
        Me.ItemLayoutPanel8.Controls.Add(Me.SwLabel41)
        Me.ItemLayoutPanel8.Controls.Add(Me.SwLabel42)
        Me.ItemLayoutPanel8.Controls.Add(Me.pnlP8)
        Me.ItemLayoutPanel8.Controls.Add(Me.SwLabel43)
        Me.ItemLayoutPanel8.Controls.Add(Me.pnlF8)
        Me.ItemLayoutPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemLayoutPanel8.Location = New System.Drawing.Point(2, 35)
        Me.ItemLayoutPanel8.Name = "ItemLayoutPanel8"
        Me.ItemLayoutPanel8.PanelGradient = CType(resources.GetObject("ItemLayoutPanel8.PanelGradient"), UIComponents.GradientColor)
        Me.ItemLayoutPanel8.Size = New System.Drawing.Size(635, 72)
        Me.ItemLayoutPanel8.TabIndex = 145
        '
        'pbShowDetails8
        '
        Me.pbShowDetails8.Location = New System.Drawing.Point(392, 4)
        Me.pbShowDetails8.Name = "pbShowDetails8"
        Me.pbShowDetails8.Size = New System.Drawing.Size(112, 24)
        Me.pbShowDetails8.TabIndex = 170
        Me.pbShowDetails8.Text = "Show Details"
        '
        'pbComplaintDetails8
        '
        Me.pbComplaintDetails8.Location = New System.Drawing.Point(520, 4)
        Me.pbComplaintDetails8.Name = "pbComplaintDetails8"
        Me.pbComplaintDetails8.Size = New System.Drawing.Size(104, 24)
        Me.pbComplaintDetails8.TabIndex = 168
        Me.pbComplaintDetails8.Text = "Edit Details"
        '
        'SwLabel41
        '
        Me.SwLabel41.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel41.Location = New System.Drawing.Point(8, 0)
        Me.SwLabel41.Name = "SwLabel41"
        Me.SwLabel41.Size = New System.Drawing.Size(72, 32)
        Me.SwLabel41.TabIndex = 167
        Me.SwLabel41.Text = "Feeling:"
        Me.SwLabel41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SwLabel42
        '
        Me.SwLabel42.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel42.Location = New System.Drawing.Point(536, 32)
        Me.SwLabel42.Name = "SwLabel42"
        Me.SwLabel42.Size = New System.Drawing.Size(112, 32)
        Me.SwLabel42.TabIndex = 166
        Me.SwLabel42.Text = "(Excruciating)"
        Me.SwLabel42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlP8
        '
        Me.pnlP8.BackColor = System.Drawing.Color.Transparent
        Me.pnlP8.Controls.Add(Me.SwPanel61)
        Me.pnlP8.Controls.Add(Me.SwPanel62)
        Me.pnlP8.Controls.Add(Me.SwPanel63)
        Me.pnlP8.Controls.Add(Me.SwRadioButton186)
        Me.pnlP8.Controls.Add(Me.SwRadioButton187)
        Me.pnlP8.Controls.Add(Me.SwRadioButton188)
        Me.pnlP8.Controls.Add(Me.SwRadioButton189)
        Me.pnlP8.Controls.Add(Me.SwRadioButton190)
    End Sub

End Class
