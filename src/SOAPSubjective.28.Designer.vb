Partial Public Class SOAPSubjective
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SOAPSubjective))
        '
        'SwRadioButton509
        '
        Me.SwRadioButton509.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton509.Location = New System.Drawing.Point(360, 0)
        Me.SwRadioButton509.Name = "SwRadioButton509"
        Me.SwRadioButton509.Size = New System.Drawing.Size(48, 32)
        Me.SwRadioButton509.TabIndex = 66
        Me.SwRadioButton509.Text = "10"
        Me.SwRadioButton509.UseVisualStyleBackColor = False
        Me.SwRadioButton509.ZCheckedColor = CType(-1, Long)
        Me.SwRadioButton509.ZColumnName = ""
        Me.SwRadioButton509.ZControlId = CType(0, Long)
        Me.SwRadioButton509.ZDatabaseValue = ""
        Me.SwRadioButton509.ZFamily = CType(0, Short)
        Me.SwRadioButton509.ZIsKey = False
        Me.SwRadioButton509.ZSaveValue = ""
        Me.SwRadioButton509.ZTableName = Nothing
        '
        'SwRadioButton510
        '
        Me.SwRadioButton510.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton510.Location = New System.Drawing.Point(328, 0)
        Me.SwRadioButton510.Name = "SwRadioButton510"
        Me.SwRadioButton510.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton510.TabIndex = 65
        Me.SwRadioButton510.Text = "9"
        Me.SwRadioButton510.UseVisualStyleBackColor = False
        Me.SwRadioButton510.ZCheckedColor = CType(-1, Long)
        Me.SwRadioButton510.ZColumnName = ""
        Me.SwRadioButton510.ZControlId = CType(0, Long)
        Me.SwRadioButton510.ZDatabaseValue = ""
        Me.SwRadioButton510.ZFamily = CType(0, Short)
        Me.SwRadioButton510.ZIsKey = False
        Me.SwRadioButton510.ZSaveValue = ""
        Me.SwRadioButton510.ZTableName = Nothing
        '
        'SwRadioButton511
        '
        Me.SwRadioButton511.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton511.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton511.Name = "SwRadioButton511"
        Me.SwRadioButton511.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton511.TabIndex = 60
        Me.SwRadioButton511.Text = "4"
        Me.SwRadioButton511.UseVisualStyleBackColor = False
        Me.SwRadioButton511.ZCheckedColor = CType(-1, Long)
        Me.SwRadioButton511.ZColumnName = ""
        Me.SwRadioButton511.ZControlId = CType(0, Long)
        Me.SwRadioButton511.ZDatabaseValue = ""
        Me.SwRadioButton511.ZFamily = CType(0, Short)
        Me.SwRadioButton511.ZIsKey = False
        Me.SwRadioButton511.ZSaveValue = ""
        Me.SwRadioButton511.ZTableName = Nothing
        '
        'SwRadioButton512
        '
        Me.SwRadioButton512.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton512.Location = New System.Drawing.Point(248, 0)
        Me.SwRadioButton512.Name = "SwRadioButton512"
        Me.SwRadioButton512.Size = New System.Drawing.Size(40, 32)
        Me.SwRadioButton512.TabIndex = 63
        Me.SwRadioButton512.Text = "7"
        Me.SwRadioButton512.UseVisualStyleBackColor = False
        Me.SwRadioButton512.ZCheckedColor = CType(-1, Long)
        Me.SwRadioButton512.ZColumnName = ""
        Me.SwRadioButton512.ZControlId = CType(0, Long)
        Me.SwRadioButton512.ZDatabaseValue = ""
        Me.SwRadioButton512.ZFamily = CType(0, Short)
        Me.SwRadioButton512.ZIsKey = False
        Me.SwRadioButton512.ZSaveValue = ""
        Me.SwRadioButton512.ZTableName = Nothing
        '
        'SwRadioButton513
        '
        Me.SwRadioButton513.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton513.Location = New System.Drawing.Point(216, 0)
        Me.SwRadioButton513.Name = "SwRadioButton513"
        Me.SwRadioButton513.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton513.TabIndex = 62
        Me.SwRadioButton513.Text = "6"
        Me.SwRadioButton513.UseVisualStyleBackColor = False
        Me.SwRadioButton513.ZCheckedColor = CType(-1, Long)
        Me.SwRadioButton513.ZColumnName = ""
        Me.SwRadioButton513.ZControlId = CType(0, Long)
        Me.SwRadioButton513.ZDatabaseValue = ""
        Me.SwRadioButton513.ZFamily = CType(0, Short)
        Me.SwRadioButton513.ZIsKey = False
        Me.SwRadioButton513.ZSaveValue = ""
        Me.SwRadioButton513.ZTableName = Nothing
        '
        'SwRadioButton514
        '
        Me.SwRadioButton514.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton514.Location = New System.Drawing.Point(184, 0)
        Me.SwRadioButton514.Name = "SwRadioButton514"
        Me.SwRadioButton514.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton514.TabIndex = 61
        Me.SwRadioButton514.Text = "5"
        Me.SwRadioButton514.UseVisualStyleBackColor = False
        Me.SwRadioButton514.ZCheckedColor = CType(-1, Long)
        Me.SwRadioButton514.ZColumnName = ""
        Me.SwRadioButton514.ZControlId = CType(0, Long)
        Me.SwRadioButton514.ZDatabaseValue = ""
        Me.SwRadioButton514.ZFamily = CType(0, Short)
        Me.SwRadioButton514.ZIsKey = False
        Me.SwRadioButton514.ZSaveValue = ""
        Me.SwRadioButton514.ZTableName = Nothing
        '
        'SwRadioButton515
        '
        Me.SwRadioButton515.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton515.Location = New System.Drawing.Point(40, 0)
        Me.SwRadioButton515.Name = "SwRadioButton515"
        Me.SwRadioButton515.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton515.TabIndex = 57
        Me.SwRadioButton515.Text = "1"
        Me.SwRadioButton515.UseVisualStyleBackColor = False
        Me.SwRadioButton515.ZCheckedColor = CType(-1, Long)
        Me.SwRadioButton515.ZColumnName = ""
        Me.SwRadioButton515.ZControlId = CType(0, Long)
        Me.SwRadioButton515.ZDatabaseValue = ""
        Me.SwRadioButton515.ZFamily = CType(0, Short)
        Me.SwRadioButton515.ZIsKey = False
        Me.SwRadioButton515.ZSaveValue = ""
        Me.SwRadioButton515.ZTableName = Nothing
        '
        'SwRadioButton516
        '
        Me.SwRadioButton516.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton516.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton516.Name = "SwRadioButton516"
        Me.SwRadioButton516.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton516.TabIndex = 58
        Me.SwRadioButton516.Text = "2"
        Me.SwRadioButton516.UseVisualStyleBackColor = False
        Me.SwRadioButton516.ZCheckedColor = CType(-1, Long)
        Me.SwRadioButton516.ZColumnName = ""
        Me.SwRadioButton516.ZControlId = CType(0, Long)
        Me.SwRadioButton516.ZDatabaseValue = ""
        Me.SwRadioButton516.ZFamily = CType(0, Short)
        Me.SwRadioButton516.ZIsKey = False
        Me.SwRadioButton516.ZSaveValue = ""
        Me.SwRadioButton516.ZTableName = Nothing
        '
        'SwRadioButton517
        '
        Me.SwRadioButton517.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton517.Location = New System.Drawing.Point(8, 0)
        Me.SwRadioButton517.Name = "SwRadioButton517"
        Me.SwRadioButton517.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton517.TabIndex = 60
        Me.SwRadioButton517.Text = "0"
        Me.SwRadioButton517.UseVisualStyleBackColor = False
        Me.SwRadioButton517.ZCheckedColor = CType(-1, Long)
        Me.SwRadioButton517.ZColumnName = ""
        Me.SwRadioButton517.ZControlId = CType(0, Long)
        Me.SwRadioButton517.ZDatabaseValue = ""
        Me.SwRadioButton517.ZFamily = CType(1, Short)
        Me.SwRadioButton517.ZIsKey = False
        Me.SwRadioButton517.ZSaveValue = ""
        Me.SwRadioButton517.ZTableName = Nothing
        '
        'SwRadioButton518
        '
        Me.SwRadioButton518.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton518.Location = New System.Drawing.Point(104, 0)
        Me.SwRadioButton518.Name = "SwRadioButton518"
        Me.SwRadioButton518.Size = New System.Drawing.Size(40, 32)
        Me.SwRadioButton518.TabIndex = 59
        Me.SwRadioButton518.Text = "3"
        Me.SwRadioButton518.UseVisualStyleBackColor = False
        Me.SwRadioButton518.ZCheckedColor = CType(-1, Long)
        Me.SwRadioButton518.ZColumnName = ""
        Me.SwRadioButton518.ZControlId = CType(0, Long)
        Me.SwRadioButton518.ZDatabaseValue = ""
        Me.SwRadioButton518.ZFamily = CType(0, Short)
        Me.SwRadioButton518.ZIsKey = False
        Me.SwRadioButton518.ZSaveValue = ""
        Me.SwRadioButton518.ZTableName = Nothing
        '
        'SwLabel118
        '
        Me.SwLabel118.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel118.Location = New System.Drawing.Point(8, 32)
        Me.SwLabel118.Name = "SwLabel118"
        Me.SwLabel118.Size = New System.Drawing.Size(104, 32)
        Me.SwLabel118.TabIndex = 164
        Me.SwLabel118.Text = "Pain Today:"
        Me.SwLabel118.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel118.ZControlId = CType(0, Long)
        '
        'pnlF34
        '
        Me.pnlF34.BackColor = System.Drawing.Color.Transparent
        Me.pnlF34.Controls.Add(Me.SwRadioButton519)
        Me.pnlF34.Controls.Add(Me.SwRadioButton520)
        Me.pnlF34.Controls.Add(Me.SwRadioButton521)
        Me.pnlF34.Location = New System.Drawing.Point(136, 0)
        Me.pnlF34.Name = "pnlF34"
        Me.pnlF34.Size = New System.Drawing.Size(232, 32)
        Me.pnlF34.TabIndex = 143
        Me.pnlF34.ZColumnName = ""
        Me.pnlF34.ZPanelType = CType(1, Short)
        '
        'SwRadioButton519
        '
        Me.SwRadioButton519.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton519.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton519.Name = "SwRadioButton519"
        Me.SwRadioButton519.Size = New System.Drawing.Size(77, 32)
        Me.SwRadioButton519.TabIndex = 47
        Me.SwRadioButton519.Text = "Worse"
        Me.SwRadioButton519.UseVisualStyleBackColor = False
        Me.SwRadioButton519.ZCheckedColor = CType(3, Long)
        Me.SwRadioButton519.ZColumnName = ""
        Me.SwRadioButton519.ZControlId = CType(0, Long)
        Me.SwRadioButton519.ZDatabaseValue = "Worse"
        Me.SwRadioButton519.ZFamily = CType(0, Short)
        Me.SwRadioButton519.ZIsKey = False
        Me.SwRadioButton519.ZSaveValue = ""
        Me.SwRadioButton519.ZTableName = Nothing
        '
        'SwRadioButton520
        '
        Me.SwRadioButton520.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton520.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton520.Name = "SwRadioButton520"
        Me.SwRadioButton520.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton520.TabIndex = 46
        Me.SwRadioButton520.Text = "Same"
        Me.SwRadioButton520.UseVisualStyleBackColor = False
        Me.SwRadioButton520.ZCheckedColor = CType(2, Long)
        Me.SwRadioButton520.ZColumnName = ""
        Me.SwRadioButton520.ZControlId = CType(0, Long)
        Me.SwRadioButton520.ZDatabaseValue = "Same"
        Me.SwRadioButton520.ZFamily = CType(0, Short)
        Me.SwRadioButton520.ZIsKey = False
        Me.SwRadioButton520.ZSaveValue = ""
        Me.SwRadioButton520.ZTableName = Nothing
        '
        'SwRadioButton521
        '
        Me.SwRadioButton521.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton521.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton521.Name = "SwRadioButton521"
        Me.SwRadioButton521.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton521.TabIndex = 45
        Me.SwRadioButton521.Text = "Better"
        Me.SwRadioButton521.UseVisualStyleBackColor = False
        Me.SwRadioButton521.ZCheckedColor = CType(1, Long)
        Me.SwRadioButton521.ZColumnName = ""
        Me.SwRadioButton521.ZControlId = CType(0, Long)
        Me.SwRadioButton521.ZDatabaseValue = "Better"
        Me.SwRadioButton521.ZFamily = CType(1, Short)
        Me.SwRadioButton521.ZIsKey = False
        Me.SwRadioButton521.ZSaveValue = ""
        Me.SwRadioButton521.ZTableName = Nothing
        '
        'XpComplaint33
        '
        Me.XpComplaint33.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpComplaint33.AnimationRate = 50
        Me.XpComplaint33.BackColor = System.Drawing.Color.Transparent
        Me.XpComplaint33.CaptionCornerType = UIComponents.CornerType.Top
        Me.XpComplaint33.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint33.CaptionGradient.Start = System.Drawing.Color.White
        Me.XpComplaint33.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint33.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint33.Controls.Add(Me.ItemLayoutPanel33)
        Me.XpComplaint33.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XpComplaint33.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpComplaint33.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpComplaint33.ImageItems.ImageSet = Nothing
        Me.XpComplaint33.Location = New System.Drawing.Point(8, 3352)
        Me.XpComplaint33.Name = "XpComplaint33"
        Me.XpComplaint33.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint33.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint33.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint33.Size = New System.Drawing.Size(639, 100)
        Me.XpComplaint33.TabIndex = 32
        Me.XpComplaint33.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.XpComplaint33.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint33.VertAlignment = System.Drawing.StringAlignment.Center
        '
        'ItemLayoutPanel33
        '
        Me.ItemLayoutPanel33.AutoSize = True
        Me.ItemLayoutPanel33.BackColor = System.Drawing.Color.Transparent
        Me.ItemLayoutPanel33.BackgroundStyle = UIComponents.BackgroundStyle.[Default]
        Me.ItemLayoutPanel33.Controls.Add(Me.pbShowDetails33)
        Me.ItemLayoutPanel33.Controls.Add(Me.pbComplaintDetails33)
        Me.ItemLayoutPanel33.Controls.Add(Me.SwLabel113)
        Me.ItemLayoutPanel33.Controls.Add(Me.SwLabel114)
        Me.ItemLayoutPanel33.Controls.Add(Me.pnlP33)
        Me.ItemLayoutPanel33.Controls.Add(Me.SwLabel115)
        Me.ItemLayoutPanel33.Controls.Add(Me.pnlF33)
        Me.ItemLayoutPanel33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemLayoutPanel33.Location = New System.Drawing.Point(2, 35)
        Me.ItemLayoutPanel33.Name = "ItemLayoutPanel33"
        Me.ItemLayoutPanel33.PanelGradient = CType(resources.GetObject("ItemLayoutPanel33.PanelGradient"), UIComponents.GradientColor)
        Me.ItemLayoutPanel33.Size = New System.Drawing.Size(635, 72)
        Me.ItemLayoutPanel33.TabIndex = 145
        '
        'pbShowDetails33
        '
        Me.pbShowDetails33.Location = New System.Drawing.Point(392, 5)
        Me.pbShowDetails33.Name = "pbShowDetails33"
        Me.pbShowDetails33.Size = New System.Drawing.Size(112, 24)
        Me.pbShowDetails33.TabIndex = 170
        Me.pbShowDetails33.Text = "Show Details"
        Me.pbShowDetails33.ZControlId = CType(0, Long)
        '
        'pbComplaintDetails33
        '
        Me.pbComplaintDetails33.Location = New System.Drawing.Point(520, 4)
        Me.pbComplaintDetails33.Name = "pbComplaintDetails33"
        Me.pbComplaintDetails33.Size = New System.Drawing.Size(104, 24)
        Me.pbComplaintDetails33.TabIndex = 168
        Me.pbComplaintDetails33.Text = "Edit Details"
        Me.pbComplaintDetails33.ZControlId = CType(0, Long)
        '
        'SwLabel113
        '
        Me.SwLabel113.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel113.Location = New System.Drawing.Point(8, 0)
        Me.SwLabel113.Name = "SwLabel113"
        Me.SwLabel113.Size = New System.Drawing.Size(72, 32)
        Me.SwLabel113.TabIndex = 167
        Me.SwLabel113.Text = "Feeling:"
        Me.SwLabel113.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel113.ZControlId = CType(0, Long)
        '
        'SwLabel114
        '
        Me.SwLabel114.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel114.Location = New System.Drawing.Point(536, 32)
        Me.SwLabel114.Name = "SwLabel114"
        Me.SwLabel114.Size = New System.Drawing.Size(112, 32)
        Me.SwLabel114.TabIndex = 166
        Me.SwLabel114.Text = "(Excruciating)"
        Me.SwLabel114.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel114.ZControlId = CType(0, Long)
        '
        'pnlP33
        '
        Me.pnlP33.BackColor = System.Drawing.Color.Transparent
        Me.pnlP33.Controls.Add(Me.SwPanel110)
        Me.pnlP33.Controls.Add(Me.SwPanel114)
        Me.pnlP33.Controls.Add(Me.SwPanel115)
        Me.pnlP33.Controls.Add(Me.SwRadioButton494)
        Me.pnlP33.Controls.Add(Me.SwRadioButton495)
        Me.pnlP33.Controls.Add(Me.SwRadioButton496)
        Me.pnlP33.Controls.Add(Me.SwRadioButton497)
        Me.pnlP33.Controls.Add(Me.SwRadioButton498)
        Me.pnlP33.Controls.Add(Me.SwRadioButton499)
        Me.pnlP33.Controls.Add(Me.SwRadioButton500)
        Me.pnlP33.Controls.Add(Me.SwRadioButton501)
        Me.pnlP33.Controls.Add(Me.SwRadioButton502)
        Me.pnlP33.Controls.Add(Me.SwRadioButton503)
        Me.pnlP33.Controls.Add(Me.SwRadioButton504)
        Me.pnlP33.Location = New System.Drawing.Point(128, 32)
        Me.pnlP33.Name = "pnlP33"
        Me.pnlP33.Size = New System.Drawing.Size(416, 32)
        Me.pnlP33.TabIndex = 165
        Me.pnlP33.ZColumnName = ""
        Me.pnlP33.ZPanelType = CType(1, Short)
        '
        'SwPanel110
        '
        Me.SwPanel110.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwPanel110.Location = New System.Drawing.Point(0, 0)
        Me.SwPanel110.Name = "SwPanel110"
        Me.SwPanel110.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel110.TabIndex = 67
        Me.SwPanel110.ZColumnName = ""
        Me.SwPanel110.ZPanelType = CType(1, Short)
        '
        'SwPanel114
        '
        Me.SwPanel114.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwPanel114.Location = New System.Drawing.Point(144, 0)
        Me.SwPanel114.Name = "SwPanel114"
        Me.SwPanel114.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel114.TabIndex = 169
        Me.SwPanel114.ZColumnName = ""
        Me.SwPanel114.ZPanelType = CType(1, Short)
        '
        'SwPanel115
        '
        Me.SwPanel115.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwPanel115.Location = New System.Drawing.Point(288, 0)
        Me.SwPanel115.Name = "SwPanel115"
        Me.SwPanel115.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel115.TabIndex = 169
        Me.SwPanel115.ZColumnName = ""
        Me.SwPanel115.ZPanelType = CType(1, Short)
        '
        'SwRadioButton494
        '
        Me.SwRadioButton494.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton494.Location = New System.Drawing.Point(296, 0)
        Me.SwRadioButton494.Name = "SwRadioButton494"
        Me.SwRadioButton494.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton494.TabIndex = 64
        Me.SwRadioButton494.Text = "8"
        Me.SwRadioButton494.UseVisualStyleBackColor = False
        Me.SwRadioButton494.ZCheckedColor = CType(-1, Long)
        Me.SwRadioButton494.ZColumnName = ""
        Me.SwRadioButton494.ZControlId = CType(0, Long)
        Me.SwRadioButton494.ZDatabaseValue = ""
        Me.SwRadioButton494.ZFamily = CType(0, Short)
        Me.SwRadioButton494.ZIsKey = False
        Me.SwRadioButton494.ZSaveValue = ""
        Me.SwRadioButton494.ZTableName = Nothing
        '
        'SwRadioButton495
        '
        Me.SwRadioButton495.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton495.Location = New System.Drawing.Point(360, 0)
        Me.SwRadioButton495.Name = "SwRadioButton495"
        Me.SwRadioButton495.Size = New System.Drawing.Size(48, 32)
        Me.SwRadioButton495.TabIndex = 66
        Me.SwRadioButton495.Text = "10"
        Me.SwRadioButton495.UseVisualStyleBackColor = False
        Me.SwRadioButton495.ZCheckedColor = CType(-1, Long)
        Me.SwRadioButton495.ZColumnName = ""
        Me.SwRadioButton495.ZControlId = CType(0, Long)
        Me.SwRadioButton495.ZDatabaseValue = ""
        Me.SwRadioButton495.ZFamily = CType(0, Short)
        Me.SwRadioButton495.ZIsKey = False
        Me.SwRadioButton495.ZSaveValue = ""
        Me.SwRadioButton495.ZTableName = Nothing
        '
        'SwRadioButton496
        '
        Me.SwRadioButton496.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton496.Location = New System.Drawing.Point(328, 0)
        Me.SwRadioButton496.Name = "SwRadioButton496"
        Me.SwRadioButton496.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton496.TabIndex = 65
        Me.SwRadioButton496.Text = "9"
        Me.SwRadioButton496.UseVisualStyleBackColor = False
        Me.SwRadioButton496.ZCheckedColor = CType(-1, Long)
        Me.SwRadioButton496.ZColumnName = ""
        Me.SwRadioButton496.ZControlId = CType(0, Long)
        Me.SwRadioButton496.ZDatabaseValue = ""
        Me.SwRadioButton496.ZFamily = CType(0, Short)
        Me.SwRadioButton496.ZIsKey = False
        Me.SwRadioButton496.ZSaveValue = ""
        Me.SwRadioButton496.ZTableName = Nothing
        '
        'SwRadioButton497
        '
        Me.SwRadioButton497.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton497.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton497.Name = "SwRadioButton497"
        Me.SwRadioButton497.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton497.TabIndex = 60
        Me.SwRadioButton497.Text = "4"
        Me.SwRadioButton497.UseVisualStyleBackColor = False
        Me.SwRadioButton497.ZCheckedColor = CType(-1, Long)
        Me.SwRadioButton497.ZColumnName = ""
        Me.SwRadioButton497.ZControlId = CType(0, Long)
        Me.SwRadioButton497.ZDatabaseValue = ""
        Me.SwRadioButton497.ZFamily = CType(0, Short)
        Me.SwRadioButton497.ZIsKey = False
        Me.SwRadioButton497.ZSaveValue = ""
        Me.SwRadioButton497.ZTableName = Nothing
        '
        'SwRadioButton498
        '
        Me.SwRadioButton498.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton498.Location = New System.Drawing.Point(248, 0)
        Me.SwRadioButton498.Name = "SwRadioButton498"
        Me.SwRadioButton498.Size = New System.Drawing.Size(40, 32)
        Me.SwRadioButton498.TabIndex = 63
        Me.SwRadioButton498.Text = "7"
        Me.SwRadioButton498.UseVisualStyleBackColor = False
        Me.SwRadioButton498.ZCheckedColor = CType(-1, Long)
        Me.SwRadioButton498.ZColumnName = ""
        Me.SwRadioButton498.ZControlId = CType(0, Long)
        Me.SwRadioButton498.ZDatabaseValue = ""
        Me.SwRadioButton498.ZFamily = CType(0, Short)
        Me.SwRadioButton498.ZIsKey = False
        Me.SwRadioButton498.ZSaveValue = ""
        Me.SwRadioButton498.ZTableName = Nothing
        '
        'SwRadioButton499
        '
        Me.SwRadioButton499.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton499.Location = New System.Drawing.Point(216, 0)
        Me.SwRadioButton499.Name = "SwRadioButton499"
        Me.SwRadioButton499.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton499.TabIndex = 62
        Me.SwRadioButton499.Text = "6"
        Me.SwRadioButton499.UseVisualStyleBackColor = False
        Me.SwRadioButton499.ZCheckedColor = CType(-1, Long)
        Me.SwRadioButton499.ZColumnName = ""
        Me.SwRadioButton499.ZControlId = CType(0, Long)
        Me.SwRadioButton499.ZDatabaseValue = ""
        Me.SwRadioButton499.ZFamily = CType(0, Short)
        Me.SwRadioButton499.ZIsKey = False
        Me.SwRadioButton499.ZSaveValue = ""
        Me.SwRadioButton499.ZTableName = Nothing
        '
        'SwRadioButton500
        '
        Me.SwRadioButton500.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton500.Location = New System.Drawing.Point(184, 0)
        Me.SwRadioButton500.Name = "SwRadioButton500"
        Me.SwRadioButton500.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton500.TabIndex = 61
        Me.SwRadioButton500.Text = "5"
        Me.SwRadioButton500.UseVisualStyleBackColor = False
        Me.SwRadioButton500.ZCheckedColor = CType(-1, Long)
        Me.SwRadioButton500.ZColumnName = ""
        Me.SwRadioButton500.ZControlId = CType(0, Long)
        Me.SwRadioButton500.ZDatabaseValue = ""
        Me.SwRadioButton500.ZFamily = CType(0, Short)
        Me.SwRadioButton500.ZIsKey = False
        Me.SwRadioButton500.ZSaveValue = ""
        Me.SwRadioButton500.ZTableName = Nothing
        '
        'SwRadioButton501
        '
        Me.SwRadioButton501.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton501.Location = New System.Drawing.Point(40, 0)
        Me.SwRadioButton501.Name = "SwRadioButton501"
        Me.SwRadioButton501.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton501.TabIndex = 57
        Me.SwRadioButton501.Text = "1"
        Me.SwRadioButton501.UseVisualStyleBackColor = False
        Me.SwRadioButton501.ZCheckedColor = CType(-1, Long)
        Me.SwRadioButton501.ZColumnName = ""
        Me.SwRadioButton501.ZControlId = CType(0, Long)
        Me.SwRadioButton501.ZDatabaseValue = ""
        Me.SwRadioButton501.ZFamily = CType(0, Short)
        Me.SwRadioButton501.ZIsKey = False
        Me.SwRadioButton501.ZSaveValue = ""
        Me.SwRadioButton501.ZTableName = Nothing
        '
        'SwRadioButton502
        '
        Me.SwRadioButton502.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton502.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton502.Name = "SwRadioButton502"
        Me.SwRadioButton502.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton502.TabIndex = 58
        Me.SwRadioButton502.Text = "2"
        Me.SwRadioButton502.UseVisualStyleBackColor = False
        Me.SwRadioButton502.ZCheckedColor = CType(-1, Long)
        Me.SwRadioButton502.ZColumnName = ""
        Me.SwRadioButton502.ZControlId = CType(0, Long)
        Me.SwRadioButton502.ZDatabaseValue = ""
        Me.SwRadioButton502.ZFamily = CType(0, Short)
        Me.SwRadioButton502.ZIsKey = False
        Me.SwRadioButton502.ZSaveValue = ""
        Me.SwRadioButton502.ZTableName = Nothing
        '
        'SwRadioButton503
        '
        Me.SwRadioButton503.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton503.Location = New System.Drawing.Point(8, 0)
        Me.SwRadioButton503.Name = "SwRadioButton503"
        Me.SwRadioButton503.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton503.TabIndex = 60
        Me.SwRadioButton503.Text = "0"
        Me.SwRadioButton503.UseVisualStyleBackColor = False
        Me.SwRadioButton503.ZCheckedColor = CType(-1, Long)
        Me.SwRadioButton503.ZColumnName = ""
        Me.SwRadioButton503.ZControlId = CType(0, Long)
        Me.SwRadioButton503.ZDatabaseValue = ""
        Me.SwRadioButton503.ZFamily = CType(1, Short)
        Me.SwRadioButton503.ZIsKey = False
        Me.SwRadioButton503.ZSaveValue = ""
        Me.SwRadioButton503.ZTableName = Nothing
        '
        'SwRadioButton504
        '
        Me.SwRadioButton504.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton504.Location = New System.Drawing.Point(104, 0)
        Me.SwRadioButton504.Name = "SwRadioButton504"
        Me.SwRadioButton504.Size = New System.Drawing.Size(40, 32)
        Me.SwRadioButton504.TabIndex = 59
        Me.SwRadioButton504.Text = "3"
        Me.SwRadioButton504.UseVisualStyleBackColor = False
        Me.SwRadioButton504.ZCheckedColor = CType(-1, Long)
        Me.SwRadioButton504.ZColumnName = ""
        Me.SwRadioButton504.ZControlId = CType(0, Long)
        Me.SwRadioButton504.ZDatabaseValue = ""
        Me.SwRadioButton504.ZFamily = CType(0, Short)
        Me.SwRadioButton504.ZIsKey = False
        Me.SwRadioButton504.ZSaveValue = ""
        Me.SwRadioButton504.ZTableName = Nothing
        '
        'SwLabel115
        '
        Me.SwLabel115.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel115.Location = New System.Drawing.Point(8, 32)
        Me.SwLabel115.Name = "SwLabel115"
        Me.SwLabel115.Size = New System.Drawing.Size(104, 32)
        Me.SwLabel115.TabIndex = 164
        Me.SwLabel115.Text = "Pain Today:"
        Me.SwLabel115.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel115.ZControlId = CType(0, Long)
        '
        'pnlF33
        '
        Me.pnlF33.BackColor = System.Drawing.Color.Transparent
        Me.pnlF33.Controls.Add(Me.SwRadioButton505)
        Me.pnlF33.Controls.Add(Me.SwRadioButton506)
        Me.pnlF33.Controls.Add(Me.SwRadioButton507)
        Me.pnlF33.Location = New System.Drawing.Point(136, 0)
        Me.pnlF33.Name = "pnlF33"
        Me.pnlF33.Size = New System.Drawing.Size(232, 32)
        Me.pnlF33.TabIndex = 143
        Me.pnlF33.ZColumnName = ""
        Me.pnlF33.ZPanelType = CType(1, Short)
        '
        'SwRadioButton505
        '
        Me.SwRadioButton505.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton505.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton505.Name = "SwRadioButton505"
        Me.SwRadioButton505.Size = New System.Drawing.Size(77, 32)
        Me.SwRadioButton505.TabIndex = 47
        Me.SwRadioButton505.Text = "Worse"
        Me.SwRadioButton505.UseVisualStyleBackColor = False
        Me.SwRadioButton505.ZCheckedColor = CType(3, Long)
        Me.SwRadioButton505.ZColumnName = ""
        Me.SwRadioButton505.ZControlId = CType(0, Long)
        Me.SwRadioButton505.ZDatabaseValue = "Worse"
        Me.SwRadioButton505.ZFamily = CType(0, Short)
        Me.SwRadioButton505.ZIsKey = False
        Me.SwRadioButton505.ZSaveValue = ""
        Me.SwRadioButton505.ZTableName = Nothing
        '
        'SwRadioButton506
        '
        Me.SwRadioButton506.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton506.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton506.Name = "SwRadioButton506"
        Me.SwRadioButton506.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton506.TabIndex = 46
        Me.SwRadioButton506.Text = "Same"
        Me.SwRadioButton506.UseVisualStyleBackColor = False
        Me.SwRadioButton506.ZCheckedColor = CType(2, Long)
        Me.SwRadioButton506.ZColumnName = ""
        Me.SwRadioButton506.ZControlId = CType(0, Long)
        Me.SwRadioButton506.ZDatabaseValue = "Same"
        Me.SwRadioButton506.ZFamily = CType(0, Short)
        Me.SwRadioButton506.ZIsKey = False
        Me.SwRadioButton506.ZSaveValue = ""
        Me.SwRadioButton506.ZTableName = Nothing
        '
        'SwRadioButton507
        '
        Me.SwRadioButton507.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton507.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton507.Name = "SwRadioButton507"
        Me.SwRadioButton507.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton507.TabIndex = 45
        Me.SwRadioButton507.Text = "Better"
        Me.SwRadioButton507.UseVisualStyleBackColor = False
        Me.SwRadioButton507.ZCheckedColor = CType(1, Long)
        Me.SwRadioButton507.ZColumnName = ""
        Me.SwRadioButton507.ZControlId = CType(0, Long)
        Me.SwRadioButton507.ZDatabaseValue = "Better"
        Me.SwRadioButton507.ZFamily = CType(1, Short)
        Me.SwRadioButton507.ZIsKey = False
        Me.SwRadioButton507.ZSaveValue = ""
        Me.SwRadioButton507.ZTableName = Nothing
        '
        'XpComplaint32
        '
        Me.XpComplaint32.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpComplaint32.AnimationRate = 50
        Me.XpComplaint32.BackColor = System.Drawing.Color.Transparent
        Me.XpComplaint32.CaptionCornerType = UIComponents.CornerType.Top
        Me.XpComplaint32.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint32.CaptionGradient.Start = System.Drawing.Color.White
        Me.XpComplaint32.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint32.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint32.Controls.Add(Me.ItemLayoutPanel32)
        Me.XpComplaint32.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XpComplaint32.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpComplaint32.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpComplaint32.ImageItems.ImageSet = Nothing
        Me.XpComplaint32.Location = New System.Drawing.Point(8, 3248)
        Me.XpComplaint32.Name = "XpComplaint32"
        Me.XpComplaint32.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint32.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint32.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint32.Size = New System.Drawing.Size(639, 100)
        Me.XpComplaint32.TabIndex = 31
        Me.XpComplaint32.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.XpComplaint32.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint32.VertAlignment = System.Drawing.StringAlignment.Center
        '
        'ItemLayoutPanel32
        '
        Me.ItemLayoutPanel32.AutoSize = True
        Me.ItemLayoutPanel32.BackColor = System.Drawing.Color.Transparent
        Me.ItemLayoutPanel32.BackgroundStyle = UIComponents.BackgroundStyle.[Default]
        Me.ItemLayoutPanel32.Controls.Add(Me.pbShowDetails32)
        Me.ItemLayoutPanel32.Controls.Add(Me.pbComplaintDetails32)
        Me.ItemLayoutPanel32.Controls.Add(Me.SwLabel110)
        Me.ItemLayoutPanel32.Controls.Add(Me.SwLabel111)
        Me.ItemLayoutPanel32.Controls.Add(Me.pnlP32)
        Me.ItemLayoutPanel32.Controls.Add(Me.SwLabel112)
        Me.ItemLayoutPanel32.Controls.Add(Me.pnlF32)
        Me.ItemLayoutPanel32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemLayoutPanel32.Location = New System.Drawing.Point(2, 35)
        Me.ItemLayoutPanel32.Name = "ItemLayoutPanel32"
        Me.ItemLayoutPanel32.PanelGradient = CType(resources.GetObject("ItemLayoutPanel32.PanelGradient"), UIComponents.GradientColor)
        Me.ItemLayoutPanel32.Size = New System.Drawing.Size(635, 72)
        Me.ItemLayoutPanel32.TabIndex = 145
        '
        'pbShowDetails32
        '
        Me.pbShowDetails32.Location = New System.Drawing.Point(392, 5)
        Me.pbShowDetails32.Name = "pbShowDetails32"
        Me.pbShowDetails32.Size = New System.Drawing.Size(112, 24)
        Me.pbShowDetails32.TabIndex = 170
        Me.pbShowDetails32.Text = "Show Details"
        Me.pbShowDetails32.ZControlId = CType(0, Long)
        '
        'pbComplaintDetails32
        '
        Me.pbComplaintDetails32.Location = New System.Drawing.Point(520, 4)
        Me.pbComplaintDetails32.Name = "pbComplaintDetails32"
        Me.pbComplaintDetails32.Size = New System.Drawing.Size(104, 24)
        Me.pbComplaintDetails32.TabIndex = 168
        Me.pbComplaintDetails32.Text = "Edit Details"
        Me.pbComplaintDetails32.ZControlId = CType(0, Long)
        '
        'SwLabel110
        '
        Me.SwLabel110.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel110.Location = New System.Drawing.Point(8, 0)
        Me.SwLabel110.Name = "SwLabel110"
        Me.SwLabel110.Size = New System.Drawing.Size(72, 32)
        Me.SwLabel110.TabIndex = 167
        Me.SwLabel110.Text = "Feeling:"
        Me.SwLabel110.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel110.ZControlId = CType(0, Long)
        '
        'SwLabel111
        '
        Me.SwLabel111.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel111.Location = New System.Drawing.Point(536, 32)
        Me.SwLabel111.Name = "SwLabel111"
        Me.SwLabel111.Size = New System.Drawing.Size(112, 32)
        Me.SwLabel111.TabIndex = 166
        Me.SwLabel111.Text = "(Excruciating)"
        Me.SwLabel111.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel111.ZControlId = CType(0, Long)
        '
        'pnlP32
        '
        Me.pnlP32.BackColor = System.Drawing.Color.Transparent
        Me.pnlP32.Controls.Add(Me.SwPanel104)
        Me.pnlP32.Controls.Add(Me.SwPanel105)
        Me.pnlP32.Controls.Add(Me.SwPanel109)
        Me.pnlP32.Controls.Add(Me.SwRadioButton480)
        Me.pnlP32.Controls.Add(Me.SwRadioButton481)
        Me.pnlP32.Controls.Add(Me.SwRadioButton482)
        Me.pnlP32.Controls.Add(Me.SwRadioButton483)
        Me.pnlP32.Controls.Add(Me.SwRadioButton484)
        Me.pnlP32.Controls.Add(Me.SwRadioButton485)
        Me.pnlP32.Controls.Add(Me.SwRadioButton486)
        Me.pnlP32.Controls.Add(Me.SwRadioButton487)
        Me.pnlP32.Controls.Add(Me.SwRadioButton488)
        Me.pnlP32.Controls.Add(Me.SwRadioButton489)
        Me.pnlP32.Controls.Add(Me.SwRadioButton490)
        Me.pnlP32.Location = New System.Drawing.Point(128, 32)
        Me.pnlP32.Name = "pnlP32"
        Me.pnlP32.Size = New System.Drawing.Size(416, 32)
        Me.pnlP32.TabIndex = 165
        Me.pnlP32.ZColumnName = ""
        Me.pnlP32.ZPanelType = CType(1, Short)
        '
        'SwPanel104
        '
        Me.SwPanel104.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwPanel104.Location = New System.Drawing.Point(0, 0)
        Me.SwPanel104.Name = "SwPanel104"
        Me.SwPanel104.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel104.TabIndex = 67
        Me.SwPanel104.ZColumnName = ""
        Me.SwPanel104.ZPanelType = CType(1, Short)
        '
        'SwPanel105
        '
        Me.SwPanel105.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwPanel105.Location = New System.Drawing.Point(144, 0)
        Me.SwPanel105.Name = "SwPanel105"
        Me.SwPanel105.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel105.TabIndex = 169
        Me.SwPanel105.ZColumnName = ""
        Me.SwPanel105.ZPanelType = CType(1, Short)
        '
        'SwPanel109
        '
        Me.SwPanel109.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwPanel109.Location = New System.Drawing.Point(288, 0)
        Me.SwPanel109.Name = "SwPanel109"
        Me.SwPanel109.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel109.TabIndex = 169
        Me.SwPanel109.ZColumnName = ""
        Me.SwPanel109.ZPanelType = CType(1, Short)
        '
        'SwRadioButton480
        '
        Me.SwRadioButton480.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton480.Location = New System.Drawing.Point(296, 0)
        Me.SwRadioButton480.Name = "SwRadioButton480"
        Me.SwRadioButton480.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton480.TabIndex = 64
        Me.SwRadioButton480.Text = "8"
        Me.SwRadioButton480.UseVisualStyleBackColor = False
        Me.SwRadioButton480.ZCheckedColor = CType(-1, Long)
        Me.SwRadioButton480.ZColumnName = ""
        Me.SwRadioButton480.ZControlId = CType(0, Long)
        Me.SwRadioButton480.ZDatabaseValue = ""
        Me.SwRadioButton480.ZFamily = CType(0, Short)
        Me.SwRadioButton480.ZIsKey = False
        Me.SwRadioButton480.ZSaveValue = ""
        Me.SwRadioButton480.ZTableName = Nothing
        '
        'SwRadioButton481
        '
        Me.SwRadioButton481.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton481.Location = New System.Drawing.Point(360, 0)
        Me.SwRadioButton481.Name = "SwRadioButton481"
        Me.SwRadioButton481.Size = New System.Drawing.Size(48, 32)
        Me.SwRadioButton481.TabIndex = 66
        Me.SwRadioButton481.Text = "10"
        Me.SwRadioButton481.UseVisualStyleBackColor = False
        Me.SwRadioButton481.ZCheckedColor = CType(-1, Long)
    End Sub
End Class
