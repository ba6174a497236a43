Imports Melralin.Solutions.swTypes
Imports C1.Win.C1FlexGrid
Imports Melralin.Solutions.swGlobals
Imports Melralin.Solutions.swClasses
Imports Melralin.Solutions.swWindowControls
Imports System.Drawing.Drawing2D
Imports swAdditionalDetails
Imports UIComponents.CycleButton
Imports UIComponents.XPPanel
Imports Melralin.Solutions.swfrmBase
Imports Melralin.Solutions.swfrmStandard
Imports Melralin.Solutions.swfrmStandardSave
Imports Melralin.Solutions.swfrmWfStandard

Partial Public Class SOAPSubjective
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart18()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SOAPSubjective))
        '
        'SwRadioButton400
        '
        Me.SwRadioButton400.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton400.Location = New System.Drawing.Point(248, 0)
        Me.SwRadioButton400.Name = "SwRadioButton400"
        Me.SwRadioButton400.Size = New System.Drawing.Size(40, 32)
        Me.SwRadioButton400.TabIndex = 63
        Me.SwRadioButton400.Text = "7"
        Me.SwRadioButton400.UseVisualStyleBackColor = False
        Me.SwRadioButton400.ZCheckedColor = CType(-1, Long)
        Me.SwRadioButton400.ZColumnName = ""
        Me.SwRadioButton400.ZControlId = CType(0, Long)
        Me.SwRadioButton400.ZDatabaseValue = ""
        Me.SwRadioButton400.ZFamily = CType(0, Long)
        Me.SwRadioButton400.ZIsKey = False
        Me.SwRadioButton400.ZSaveValue = ""
        Me.SwRadioButton400.ZTableName = Nothing
        '
        'SwRadioButton401
        '
        Me.SwRadioButton401.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton401.Location = New System.Drawing.Point(216, 0)
        Me.SwRadioButton401.Name = "SwRadioButton401"
        Me.SwRadioButton401.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton401.TabIndex = 62
        Me.SwRadioButton401.Text = "6"
        Me.SwRadioButton401.UseVisualStyleBackColor = False
        Me.SwRadioButton401.ZCheckedColor = CType(-1, Long)
        Me.SwRadioButton401.ZColumnName = ""
        Me.SwRadioButton401.ZControlId = CType(0, Long)
        Me.SwRadioButton401.ZDatabaseValue = ""
        Me.SwRadioButton401.ZFamily = CType(0, Long)
        Me.SwRadioButton401.ZIsKey = False
        Me.SwRadioButton401.ZSaveValue = ""
        Me.SwRadioButton401.ZTableName = Nothing
        '
        'SwRadioButton402
        '
        Me.SwRadioButton402.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton402.Location = New System.Drawing.Point(184, 0)
        Me.SwRadioButton402.Name = "SwRadioButton402"
        Me.SwRadioButton402.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton402.TabIndex = 61
        Me.SwRadioButton402.Text = "5"
        Me.SwRadioButton402.UseVisualStyleBackColor = False
        Me.SwRadioButton402.ZCheckedColor = CType(-1, Long)
        Me.SwRadioButton402.ZColumnName = ""
        Me.SwRadioButton402.ZControlId = CType(0, Long)
        Me.SwRadioButton402.ZDatabaseValue = ""
        Me.SwRadioButton402.ZFamily = CType(0, Long)
        Me.SwRadioButton402.ZIsKey = False
        Me.SwRadioButton402.ZSaveValue = ""
        Me.SwRadioButton402.ZTableName = Nothing
        '
        'SwRadioButton403
        '
        Me.SwRadioButton403.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton403.Location = New System.Drawing.Point(40, 0)
        Me.SwRadioButton403.Name = "SwRadioButton403"
        Me.SwRadioButton403.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton403.TabIndex = 57
        Me.SwRadioButton403.Text = "1"
        Me.SwRadioButton403.UseVisualStyleBackColor = False
        Me.SwRadioButton403.ZCheckedColor = CType(-1, Long)
        Me.SwRadioButton403.ZColumnName = ""
        Me.SwRadioButton403.ZControlId = CType(0, Long)
        Me.SwRadioButton403.ZDatabaseValue = ""
        Me.SwRadioButton403.ZFamily = CType(0, Long)
        Me.SwRadioButton403.ZIsKey = False
        Me.SwRadioButton403.ZSaveValue = ""
        Me.SwRadioButton403.ZTableName = Nothing
        '
        'SwRadioButton404
        '
        Me.SwRadioButton404.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton404.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton404.Name = "SwRadioButton404"
        Me.SwRadioButton404.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton404.TabIndex = 58
        Me.SwRadioButton404.Text = "2"
        Me.SwRadioButton404.UseVisualStyleBackColor = False
        Me.SwRadioButton404.ZCheckedColor = CType(-1, Long)
        Me.SwRadioButton404.ZColumnName = ""
        Me.SwRadioButton404.ZControlId = CType(0, Long)
        Me.SwRadioButton404.ZDatabaseValue = ""
        Me.SwRadioButton404.ZFamily = CType(0, Long)
        Me.SwRadioButton404.ZIsKey = False
        Me.SwRadioButton404.ZSaveValue = ""
        Me.SwRadioButton404.ZTableName = Nothing
        '
        'SwRadioButton405
        '
        Me.SwRadioButton405.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton405.Location = New System.Drawing.Point(8, 0)
        Me.SwRadioButton405.Name = "SwRadioButton405"
        Me.SwRadioButton405.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton405.TabIndex = 60
        Me.SwRadioButton405.Text = "0"
        Me.SwRadioButton405.UseVisualStyleBackColor = False
        Me.SwRadioButton405.ZCheckedColor = CType(-1, Long)
        Me.SwRadioButton405.ZColumnName = ""
        Me.SwRadioButton405.ZControlId = CType(0, Long)
        Me.SwRadioButton405.ZDatabaseValue = ""
        Me.SwRadioButton405.ZFamily = CType(1, Long)
        Me.SwRadioButton405.ZIsKey = False
        Me.SwRadioButton405.ZSaveValue = ""
        Me.SwRadioButton405.ZTableName = Nothing
        '
        'SwRadioButton406
        '
        Me.SwRadioButton406.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton406.Location = New System.Drawing.Point(104, 0)
        Me.SwRadioButton406.Name = "SwRadioButton406"
        Me.SwRadioButton406.Size = New System.Drawing.Size(40, 32)
        Me.SwRadioButton406.TabIndex = 59
        Me.SwRadioButton406.Text = "3"
        Me.SwRadioButton406.UseVisualStyleBackColor = False
        Me.SwRadioButton406.ZCheckedColor = CType(-1, Long)
        Me.SwRadioButton406.ZColumnName = ""
        Me.SwRadioButton406.ZControlId = CType(0, Long)
        Me.SwRadioButton406.ZDatabaseValue = ""
        Me.SwRadioButton406.ZFamily = CType(0, Long)
        Me.SwRadioButton406.ZIsKey = False
        Me.SwRadioButton406.ZSaveValue = ""
        Me.SwRadioButton406.ZTableName = Nothing
        '
        'SwLabel94
        '
        Me.SwLabel94.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel94.Location = New System.Drawing.Point(8, 32)
        Me.SwLabel94.Name = "SwLabel94"
        Me.SwLabel94.Size = New System.Drawing.Size(104, 32)
        Me.SwLabel94.TabIndex = 164
        Me.SwLabel94.Text = "Pain Today:"
        Me.SwLabel94.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel94.ZControlId = CType(0, Long)
        '
        'pnlF26
        '
        Me.pnlF26.BackColor = System.Drawing.Color.Transparent
        Me.pnlF26.Controls.Add(Me.SwRadioButton407)
        Me.pnlF26.Controls.Add(Me.SwRadioButton408)
        Me.pnlF26.Controls.Add(Me.SwRadioButton409)
        Me.pnlF26.Location = New System.Drawing.Point(136, 0)
        Me.pnlF26.Name = "pnlF26"
        Me.pnlF26.Size = New System.Drawing.Size(232, 32)
        Me.pnlF26.TabIndex = 143
        Me.pnlF26.ZColumnName = ""
        Me.pnlF26.ZPanelType = CType(1, Long)
        '
        'SwRadioButton407
        '
        Me.SwRadioButton407.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton407.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton407.Name = "SwRadioButton407"
        Me.SwRadioButton407.Size = New System.Drawing.Size(77, 32)
        Me.SwRadioButton407.TabIndex = 47
        Me.SwRadioButton407.Text = "Worse"
        Me.SwRadioButton407.UseVisualStyleBackColor = False
        Me.SwRadioButton407.ZCheckedColor = CType(3, Long)
        Me.SwRadioButton407.ZColumnName = ""
        Me.SwRadioButton407.ZControlId = CType(0, Long)
        Me.SwRadioButton407.ZDatabaseValue = "Worse"
        Me.SwRadioButton407.ZFamily = CType(0, Long)
        Me.SwRadioButton407.ZIsKey = False
        Me.SwRadioButton407.ZSaveValue = ""
        Me.SwRadioButton407.ZTableName = Nothing
        '
        'SwRadioButton408
        '
        Me.SwRadioButton408.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton408.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton408.Name = "SwRadioButton408"
        Me.SwRadioButton408.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton408.TabIndex = 46
        Me.SwRadioButton408.Text = "Same"
        Me.SwRadioButton408.UseVisualStyleBackColor = False
        Me.SwRadioButton408.ZCheckedColor = CType(2, Long)
        Me.SwRadioButton408.ZColumnName = ""
        Me.SwRadioButton408.ZControlId = CType(0, Long)
        Me.SwRadioButton408.ZDatabaseValue = "Same"
        Me.SwRadioButton408.ZFamily = CType(0, Long)
        Me.SwRadioButton408.ZIsKey = False
        Me.SwRadioButton408.ZSaveValue = ""
        Me.SwRadioButton408.ZTableName = Nothing
        '
        'SwRadioButton409
        '
        Me.SwRadioButton409.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton409.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton409.Name = "SwRadioButton409"
        Me.SwRadioButton409.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton409.TabIndex = 45
        Me.SwRadioButton409.Text = "Better"
        Me.SwRadioButton409.UseVisualStyleBackColor = False
        Me.SwRadioButton409.ZCheckedColor = CType(1, Long)
        Me.SwRadioButton409.ZColumnName = ""
        Me.SwRadioButton409.ZControlId = CType(0, Long)
        Me.SwRadioButton409.ZDatabaseValue = "Better"
        Me.SwRadioButton409.ZFamily = CType(1, Long)
        Me.SwRadioButton409.ZIsKey = False
        Me.SwRadioButton409.ZSaveValue = ""
        Me.SwRadioButton409.ZTableName = Nothing
        '
        'XpComplaint25
        '
        Me.XpComplaint25.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpComplaint25.AnimationRate = 50
        Me.XpComplaint25.BackColor = System.Drawing.Color.Transparent
        Me.XpComplaint25.CaptionCornerType = UIComponents.CornerType.Top
        Me.XpComplaint25.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint25.CaptionGradient.Start = System.Drawing.Color.White
        Me.XpComplaint25.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint25.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint25.Controls.Add(Me.ItemLayoutPanel22)
        Me.XpComplaint25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XpComplaint25.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpComplaint25.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpComplaint25.ImageItems.ImageSet = Nothing
        Me.XpComplaint25.Location = New System.Drawing.Point(8, 2520)
        Me.XpComplaint25.Name = "XpComplaint25"
        Me.XpComplaint25.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint25.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint25.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint25.Size = New System.Drawing.Size(639, 100)
        Me.XpComplaint25.TabIndex = 23
        Me.XpComplaint25.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.XpComplaint25.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint25.VertAlignment = System.Drawing.StringAlignment.Center
        '
        'ItemLayoutPanel22
        '
        Me.ItemLayoutPanel22.AutoSize = True
        Me.ItemLayoutPanel22.BackColor = System.Drawing.Color.Transparent
        Me.ItemLayoutPanel22.BackgroundStyle = UIComponents.BackgroundStyle.Tab
        Me.ItemLayoutPanel22.Controls.Add(Me.pbShowDetails25)
        Me.ItemLayoutPanel22.Controls.Add(Me.pbComplaintDetails25)
        Me.ItemLayoutPanel22.Controls.Add(Me.SwLabel80)
        Me.ItemLayoutPanel22.Controls.Add(Me.SwLabel81)
        Me.ItemLayoutPanel22.Controls.Add(Me.pnlP25)
        Me.ItemLayoutPanel22.Controls.Add(Me.SwLabel82)
        Me.ItemLayoutPanel22.Controls.Add(Me.pnlF25)
        Me.ItemLayoutPanel22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemLayoutPanel22.Location = New System.Drawing.Point(2, 35)
        Me.ItemLayoutPanel22.Name = "ItemLayoutPanel22"
        Me.ItemLayoutPanel22.PanelGradient = CType(resources.GetObject("ItemLayoutPanel22.PanelGradient"), UIComponents.GradientColor)
        Me.ItemLayoutPanel22.Size = New System.Drawing.Size(635, 72)
        Me.ItemLayoutPanel22.TabIndex = 145
        '
        'pbShowDetails25
        '
        Me.pbShowDetails25.Location = New System.Drawing.Point(392, 4)
        Me.pbShowDetails25.Name = "pbShowDetails25"
        Me.pbShowDetails25.Size = New System.Drawing.Size(112, 24)
        Me.pbShowDetails25.TabIndex = 170
        Me.pbShowDetails25.Text = "Show Details"
        Me.pbShowDetails25.ZControlId = CType(0, Long)
        '
        'pbComplaintDetails25
        '
        Me.pbComplaintDetails25.Location = New System.Drawing.Point(520, 4)
        Me.pbComplaintDetails25.Name = "pbComplaintDetails25"
        Me.pbComplaintDetails25.Size = New System.Drawing.Size(104, 24)
        Me.pbComplaintDetails25.TabIndex = 168
        Me.pbComplaintDetails25.Text = "Edit Details"
        Me.pbComplaintDetails25.ZControlId = CType(0, Long)
        '
        'SwLabel80
        '
        Me.SwLabel80.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel80.Location = New System.Drawing.Point(8, 0)
        Me.SwLabel80.Name = "SwLabel80"
        Me.SwLabel80.Size = New System.Drawing.Size(72, 32)
        Me.SwLabel80.TabIndex = 167
        Me.SwLabel80.Text = "Feeling:"
        Me.SwLabel80.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel80.ZControlId = CType(0, Long)
        '
        'SwLabel81
        '
        Me.SwLabel81.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel81.Location = New System.Drawing.Point(536, 32)
        Me.SwLabel81.Name = "SwLabel81"
        Me.SwLabel81.Size = New System.Drawing.Size(112, 32)
        Me.SwLabel81.TabIndex = 166
        Me.SwLabel81.Text = "(Excruciating)"
        Me.SwLabel81.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel81.ZControlId = CType(0, Long)
        '
        'pnlP25
        '
        Me.pnlP25.BackColor = System.Drawing.Color.Transparent
        Me.pnlP25.Controls.Add(Me.SwPanel111)
        Me.pnlP25.Controls.Add(Me.SwPanel112)
        Me.pnlP25.Controls.Add(Me.SwPanel113)
        Me.pnlP25.Controls.Add(Me.SwRadioButton340)
        Me.pnlP25.Controls.Add(Me.SwRadioButton341)
        Me.pnlP25.Controls.Add(Me.SwRadioButton342)
        Me.pnlP25.Controls.Add(Me.SwRadioButton343)
        Me.pnlP25.Controls.Add(Me.SwRadioButton344)
        Me.pnlP25.Controls.Add(Me.SwRadioButton345)
        Me.pnlP25.Controls.Add(Me.SwRadioButton346)
        Me.pnlP25.Controls.Add(Me.SwRadioButton347)
        Me.pnlP25.Controls.Add(Me.SwRadioButton348)
        Me.pnlP25.Controls.Add(Me.SwRadioButton349)
        Me.pnlP25.Controls.Add(Me.SwRadioButton350)
        Me.pnlP25.Location = New System.Drawing.Point(128, 32)
        Me.pnlP25.Name = "pnlP25"
        Me.pnlP25.Size = New System.Drawing.Size(416, 32)
        Me.pnlP25.TabIndex = 165
        Me.pnlP25.ZColumnName = ""
        Me.pnlP25.ZPanelType = CType(1, Long)
        '
        'SwPanel111
        '
        Me.SwPanel111.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwPanel111.Location = New System.Drawing.Point(0, 0)
        Me.SwPanel111.Name = "SwPanel111"
        Me.SwPanel111.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel111.TabIndex = 67
        Me.SwPanel111.ZColumnName = ""
        Me.SwPanel111.ZPanelType = CType(1, Long)
        '
        'SwPanel112
        '
        Me.SwPanel112.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwPanel112.Location = New System.Drawing.Point(144, 0)
        Me.SwPanel112.Name = "SwPanel112"
        Me.SwPanel112.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel112.TabIndex = 169
        Me.SwPanel112.ZColumnName = ""
        Me.SwPanel112.ZPanelType = CType(1, Long)
        '
        'SwPanel113
        '
        Me.SwPanel113.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwPanel113.Location = New System.Drawing.Point(288, 0)
        Me.SwPanel113.Name = "SwPanel113"
        Me.SwPanel113.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel113.TabIndex = 169
        Me.SwPanel113.ZColumnName = ""
        Me.SwPanel113.ZPanelType = CType(1, Long)
        '
        'SwRadioButton340
        '
        Me.SwRadioButton340.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton340.Location = New System.Drawing.Point(296, 0)
        Me.SwRadioButton340.Name = "SwRadioButton340"
        Me.SwRadioButton340.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton340.TabIndex = 64
        Me.SwRadioButton340.Text = "8"
        Me.SwRadioButton340.UseVisualStyleBackColor = False
        Me.SwRadioButton340.ZCheckedColor = CType(-1, Long)
        Me.SwRadioButton340.ZColumnName = ""
        Me.SwRadioButton340.ZControlId = CType(0, Long)
        Me.SwRadioButton340.ZDatabaseValue = ""
        Me.SwRadioButton340.ZFamily = CType(0, Long)
        Me.SwRadioButton340.ZIsKey = False
        Me.SwRadioButton340.ZSaveValue = ""
        Me.SwRadioButton340.ZTableName = Nothing
        '
        'SwRadioButton341
        '
        Me.SwRadioButton341.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton341.Location = New System.Drawing.Point(360, 0)
        Me.SwRadioButton341.Name = "SwRadioButton341"
        Me.SwRadioButton341.Size = New System.Drawing.Size(48, 32)
        Me.SwRadioButton341.TabIndex = 66
        Me.SwRadioButton341.Text = "10"
        Me.SwRadioButton341.UseVisualStyleBackColor = False
        Me.SwRadioButton341.ZCheckedColor = CType(-1, Long)
        Me.SwRadioButton341.ZColumnName = ""
        Me.SwRadioButton341.ZControlId = CType(0, Long)
        Me.SwRadioButton341.ZDatabaseValue = ""
        Me.SwRadioButton341.ZFamily = CType(0, Long)
        Me.SwRadioButton341.ZIsKey = False
        Me.SwRadioButton341.ZSaveValue = ""
        Me.SwRadioButton341.ZTableName = Nothing
        '
        'SwRadioButton342
        '
        Me.SwRadioButton342.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton342.Location = New System.Drawing.Point(328, 0)
        Me.SwRadioButton342.Name = "SwRadioButton342"
        Me.SwRadioButton342.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton342.TabIndex = 65
        Me.SwRadioButton342.Text = "9"
        Me.SwRadioButton342.UseVisualStyleBackColor = False
        Me.SwRadioButton342.ZCheckedColor = CType(-1, Long)
        Me.SwRadioButton342.ZColumnName = ""
        Me.SwRadioButton342.ZControlId = CType(0, Long)
        Me.SwRadioButton342.ZDatabaseValue = ""
        Me.SwRadioButton342.ZFamily = CType(0, Long)
        Me.SwRadioButton342.ZIsKey = False
        Me.SwRadioButton342.ZSaveValue = ""
        Me.SwRadioButton342.ZTableName = Nothing
        '
        'SwRadioButton343
        '
        Me.SwRadioButton343.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton343.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton343.Name = "SwRadioButton343"
        Me.SwRadioButton343.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton343.TabIndex = 60
        Me.SwRadioButton343.Text = "4"
        Me.SwRadioButton343.UseVisualStyleBackColor = False
        Me.SwRadioButton343.ZCheckedColor = CType(-1, Long)
        Me.SwRadioButton343.ZColumnName = ""
        Me.SwRadioButton343.ZControlId = CType(0, Long)
        Me.SwRadioButton343.ZDatabaseValue = ""
        Me.SwRadioButton343.ZFamily = CType(0, Long)
        Me.SwRadioButton343.ZIsKey = False
        Me.SwRadioButton343.ZSaveValue = ""
        Me.SwRadioButton343.ZTableName = Nothing
        '
        'SwRadioButton344
        '
        Me.SwRadioButton344.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton344.Location = New System.Drawing.Point(248, 0)
        Me.SwRadioButton344.Name = "SwRadioButton344"
        Me.SwRadioButton344.Size = New System.Drawing.Size(40, 32)
        Me.SwRadioButton344.TabIndex = 63
        Me.SwRadioButton344.Text = "7"
        Me.SwRadioButton344.UseVisualStyleBackColor = False
        Me.SwRadioButton344.ZCheckedColor = CType(-1, Long)
        Me.SwRadioButton344.ZColumnName = ""
        Me.SwRadioButton344.ZControlId = CType(0, Long)
        Me.SwRadioButton344.ZDatabaseValue = ""
        Me.SwRadioButton344.ZFamily = CType(0, Long)
        Me.SwRadioButton344.ZIsKey = False
        Me.SwRadioButton344.ZSaveValue = ""
        Me.SwRadioButton344.ZTableName = Nothing
        '
        'SwRadioButton345
        '
        Me.SwRadioButton345.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton345.Location = New System.Drawing.Point(216, 0)
        Me.SwRadioButton345.Name = "SwRadioButton345"
        Me.SwRadioButton345.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton345.TabIndex = 62
        Me.SwRadioButton345.Text = "6"
        Me.SwRadioButton345.UseVisualStyleBackColor = False
        Me.SwRadioButton345.ZCheckedColor = CType(-1, Long)
        Me.SwRadioButton345.ZColumnName = ""
        Me.SwRadioButton345.ZControlId = CType(0, Long)
        Me.SwRadioButton345.ZDatabaseValue = ""
        Me.SwRadioButton345.ZFamily = CType(0, Long)
        Me.SwRadioButton345.ZIsKey = False
        Me.SwRadioButton345.ZSaveValue = ""
        Me.SwRadioButton345.ZTableName = Nothing
        '
        'SwRadioButton346
        '
        Me.SwRadioButton346.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton346.Location = New System.Drawing.Point(184, 0)
        Me.SwRadioButton346.Name = "SwRadioButton346"
        Me.SwRadioButton346.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton346.TabIndex = 61
        Me.SwRadioButton346.Text = "5"
        Me.SwRadioButton346.UseVisualStyleBackColor = False
        Me.SwRadioButton346.ZCheckedColor = CType(-1, Long)
        Me.SwRadioButton346.ZColumnName = ""
        Me.SwRadioButton346.ZControlId = CType(0, Long)
        Me.SwRadioButton346.ZDatabaseValue = ""
        Me.SwRadioButton346.ZFamily = CType(0, Long)
        Me.SwRadioButton346.ZIsKey = False
        Me.SwRadioButton346.ZSaveValue = ""
        Me.SwRadioButton346.ZTableName = Nothing
        '
        'SwRadioButton347
        '
        Me.SwRadioButton347.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton347.Location = New System.Drawing.Point(40, 0)
        Me.SwRadioButton347.Name = "SwRadioButton347"
        Me.SwRadioButton347.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton347.TabIndex = 57
        Me.SwRadioButton347.Text = "1"
        Me.SwRadioButton347.UseVisualStyleBackColor = False
        Me.SwRadioButton347.ZCheckedColor = CType(-1, Long)
        Me.SwRadioButton347.ZColumnName = ""
        Me.SwRadioButton347.ZControlId = CType(0, Long)
        Me.SwRadioButton347.ZDatabaseValue = ""
        Me.SwRadioButton347.ZFamily = CType(0, Long)
        Me.SwRadioButton347.ZIsKey = False
        Me.SwRadioButton347.ZSaveValue = ""
        Me.SwRadioButton347.ZTableName = Nothing
        '
        'SwRadioButton348
        '
        Me.SwRadioButton348.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton348.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton348.Name = "SwRadioButton348"
        Me.SwRadioButton348.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton348.TabIndex = 58
        Me.SwRadioButton348.Text = "2"
        Me.SwRadioButton348.UseVisualStyleBackColor = False
        Me.SwRadioButton348.ZCheckedColor = CType(-1, Long)
        Me.SwRadioButton348.ZColumnName = ""
        Me.SwRadioButton348.ZControlId = CType(0, Long)
        Me.SwRadioButton348.ZDatabaseValue = ""
        Me.SwRadioButton348.ZFamily = CType(0, Long)
        Me.SwRadioButton348.ZIsKey = False
        Me.SwRadioButton348.ZSaveValue = ""
        Me.SwRadioButton348.ZTableName = Nothing
        '
        'SwRadioButton349
        '
        Me.SwRadioButton349.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton349.Location = New System.Drawing.Point(8, 0)
        Me.SwRadioButton349.Name = "SwRadioButton349"
        Me.SwRadioButton349.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton349.TabIndex = 60
        Me.SwRadioButton349.Text = "0"
        Me.SwRadioButton349.UseVisualStyleBackColor = False
        Me.SwRadioButton349.ZCheckedColor = CType(-1, Long)
        Me.SwRadioButton349.ZColumnName = ""
        Me.SwRadioButton349.ZControlId = CType(0, Long)
        Me.SwRadioButton349.ZDatabaseValue = ""
        Me.SwRadioButton349.ZFamily = CType(1, Long)
        Me.SwRadioButton349.ZIsKey = False
        Me.SwRadioButton349.ZSaveValue = ""
        Me.SwRadioButton349.ZTableName = Nothing
        '
        'SwRadioButton350
        '
        Me.SwRadioButton350.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton350.Location = New System.Drawing.Point(104, 0)
        Me.SwRadioButton350.Name = "SwRadioButton350"
        Me.SwRadioButton350.Size = New System.Drawing.Size(40, 32)
        Me.SwRadioButton350.TabIndex = 59
        Me.SwRadioButton350.Text = "3"
        Me.SwRadioButton350.UseVisualStyleBackColor = False
        Me.SwRadioButton350.ZCheckedColor = CType(-1, Long)
        Me.SwRadioButton350.ZColumnName = ""
        Me.SwRadioButton350.ZControlId = CType(0, Long)
        Me.SwRadioButton350.ZDatabaseValue = ""
        Me.SwRadioButton350.ZFamily = CType(0, Long)
        Me.SwRadioButton350.ZIsKey = False
        Me.SwRadioButton350.ZSaveValue = ""
        Me.SwRadioButton350.ZTableName = Nothing
        '
        'SwLabel82
        '
        Me.SwLabel82.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel82.Location = New System.Drawing.Point(8, 32)
        Me.SwLabel82.Name = "SwLabel82"
        Me.SwLabel82.Size = New System.Drawing.Size(104, 32)
        Me.SwLabel82.TabIndex = 164
        Me.SwLabel82.Text = "Pain Today:"
        Me.SwLabel82.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel82.ZControlId = CType(0, Long)
        '
        'pnlF25
        '
        Me.pnlF25.BackColor = System.Drawing.Color.Transparent
        Me.pnlF25.Controls.Add(Me.SwRadioButton351)
        Me.pnlF25.Controls.Add(Me.SwRadioButton352)
        Me.pnlF25.Controls.Add(Me.SwRadioButton353)
        Me.pnlF25.Location = New System.Drawing.Point(136, 0)
        Me.pnlF25.Name = "pnlF25"
        Me.pnlF25.Size = New System.Drawing.Size(232, 32)
        Me.pnlF25.TabIndex = 143
        Me.pnlF25.ZColumnName = ""
        Me.pnlF25.ZPanelType = CType(1, Long)
        '
        'SwRadioButton351
        '
        Me.SwRadioButton351.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton351.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton351.Name = "SwRadioButton351"
        Me.SwRadioButton351.Size = New System.Drawing.Size(77, 32)
        Me.SwRadioButton351.TabIndex = 47
        Me.SwRadioButton351.Text = "Worse"
        Me.SwRadioButton351.UseVisualStyleBackColor = False
        Me.SwRadioButton351.ZCheckedColor = CType(3, Long)
        Me.SwRadioButton351.ZColumnName = ""
        Me.SwRadioButton351.ZControlId = CType(0, Long)
        Me.SwRadioButton351.ZDatabaseValue = "Worse"
        Me.SwRadioButton351.ZFamily = CType(0, Long)
        Me.SwRadioButton351.ZIsKey = False
        Me.SwRadioButton351.ZSaveValue = ""
        Me.SwRadioButton351.ZTableName = Nothing
        '
        'SwRadioButton352
        '
        Me.SwRadioButton352.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton352.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton352.Name = "SwRadioButton352"
        Me.SwRadioButton352.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton352.TabIndex = 46
        Me.SwRadioButton352.Text = "Same"
        Me.SwRadioButton352.UseVisualStyleBackColor = False
        Me.SwRadioButton352.ZCheckedColor = CType(2, Long)
        Me.SwRadioButton352.ZColumnName = ""
        Me.SwRadioButton352.ZControlId = CType(0, Long)
        Me.SwRadioButton352.ZDatabaseValue = "Same"
        Me.SwRadioButton352.ZFamily = CType(0, Long)
        Me.SwRadioButton352.ZIsKey = False
        Me.SwRadioButton352.ZSaveValue = ""
        Me.SwRadioButton352.ZTableName = Nothing
        '
        'SwRadioButton353
        '
        Me.SwRadioButton353.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton353.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton353.Name = "SwRadioButton353"
        Me.SwRadioButton353.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton353.TabIndex = 45
        Me.SwRadioButton353.Text = "Better"
        Me.SwRadioButton353.UseVisualStyleBackColor = False
        Me.SwRadioButton353.ZCheckedColor = CType(1, Long)
        Me.SwRadioButton353.ZColumnName = ""
        Me.SwRadioButton353.ZControlId = CType(0, Long)
        Me.SwRadioButton353.ZDatabaseValue = "Better"
        Me.SwRadioButton353.ZFamily = CType(1, Long)
        Me.SwRadioButton353.ZIsKey = False
        Me.SwRadioButton353.ZSaveValue = ""
        Me.SwRadioButton353.ZTableName = Nothing
        '
        'XpComplaint24
        '
        Me.XpComplaint24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpComplaint24.AnimationRate = 50
        Me.XpComplaint24.BackColor = System.Drawing.Color.Transparent
        Me.XpComplaint24.CaptionCornerType = UIComponents.CornerType.Top
        Me.XpComplaint24.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint24.CaptionGradient.Start = System.Drawing.Color.White
        Me.XpComplaint24.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint24.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint24.Controls.Add(Me.ItemLayoutPanel23)
        Me.XpComplaint24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XpComplaint24.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpComplaint24.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpComplaint24.ImageItems.ImageSet = Nothing
        Me.XpComplaint24.Location = New System.Drawing.Point(8, 2416)
        Me.XpComplaint24.Name = "XpComplaint24"
        Me.XpComplaint24.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint24.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint24.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint24.Size = New System.Drawing.Size(639, 100)
        Me.XpComplaint24.TabIndex = 22
        Me.XpComplaint24.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.XpComplaint24.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint24.VertAlignment = System.Drawing.StringAlignment.Center
        '
        'ItemLayoutPanel23
        '
        Me.ItemLayoutPanel23.AutoSize = True
        Me.ItemLayoutPanel23.BackColor = System.Drawing.Color.Transparent
        Me.ItemLayoutPanel23.BackgroundStyle = UIComponents.BackgroundStyle.Tab
        Me.ItemLayoutPanel23.Controls.Add(Me.pbShowDetails24)
        Me.ItemLayoutPanel23.Controls.Add(Me.pbComplaintDetails24)
        Me.ItemLayoutPanel23.Controls.Add(Me.SwLabel83)
        Me.ItemLayoutPanel23.Controls.Add(Me.SwLabel84)
        Me.ItemLayoutPanel23.Controls.Add(Me.pnlP24)
        Me.ItemLayoutPanel23.Controls.Add(Me.SwLabel85)
        Me.ItemLayoutPanel23.Controls.Add(Me.pnlF24)
        Me.ItemLayoutPanel23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemLayoutPanel23.Location = New System.Drawing.Point(2, 35)
        Me.ItemLayoutPanel23.Name = "ItemLayoutPanel23"
        Me.ItemLayoutPanel23.PanelGradient = CType(resources.GetObject("ItemLayoutPanel23.PanelGradient"), UIComponents.GradientColor)
        Me.ItemLayoutPanel23.Size = New System.Drawing.Size(635, 72)
        Me.ItemLayoutPanel23.TabIndex = 145
        '
        'pbShowDetails24
        '
        Me.pbShowDetails24.Location = New System.Drawing.Point(392, 4)
        Me.pbShowDetails24.Name = "pbShowDetails24"
        Me.pbShowDetails24.Size = New System.Drawing.Size(112, 24)
        Me.pbShowDetails24.TabIndex = 170
        Me.pbShowDetails24.Text = "Show Details"
        Me.pbShowDetails24.ZControlId = CType(0, Long)
        '
        'pbComplaintDetails24
        '
        Me.pbComplaintDetails24.Location = New System.Drawing.Point(520, 4)
        Me.pbComplaintDetails24.Name = "pbComplaintDetails24"
        Me.pbComplaintDetails24.Size = New System.Drawing.Size(104, 24)
        Me.pbComplaintDetails24.TabIndex = 168
        Me.pbComplaintDetails24.Text = "Edit Details"
        Me.pbComplaintDetails24.ZControlId = CType(0, Long)
        '
        'SwLabel83
        '
        Me.SwLabel83.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel83.Location = New System.Drawing.Point(8, 0)
        Me.SwLabel83.Name = "SwLabel83"
        Me.SwLabel83.Size = New System.Drawing.Size(72, 32)
        Me.SwLabel83.TabIndex = 167
        Me.SwLabel83.Text = "Feeling:"
        Me.SwLabel83.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel83.ZControlId = CType(0, Long)
        '
        'SwLabel84
        '
        Me.SwLabel84.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel84.Location = New System.Drawing.Point(536, 32)
        Me.SwLabel84.Name = "SwLabel84"
        Me.SwLabel84.Size = New System.Drawing.Size(112, 32)
        Me.SwLabel84.TabIndex = 166
        Me.SwLabel84.Text = "(Excruciating)"
        Me.SwLabel84.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel84.ZControlId = CType(0, Long)
        '
        'pnlP24
        '
        Me.pnlP24.BackColor = System.Drawing.Color.Transparent
        Me.pnlP24.Controls.Add(Me.SwPanel116)
        Me.pnlP24.Controls.Add(Me.SwPanel117)
        Me.pnlP24.Controls.Add(Me.SwPanel118)
        Me.pnlP24.Controls.Add(Me.SwRadioButton354)
        Me.pnlP24.Controls.Add(Me.SwRadioButton355)
        Me.pnlP24.Controls.Add(Me.SwRadioButton356)
        Me.pnlP24.Controls.Add(Me.SwRadioButton357)
        Me.pnlP24.Controls.Add(Me.SwRadioButton358)
        Me.pnlP24.Controls.Add(Me.SwRadioButton359)
        Me.pnlP24.Controls.Add(Me.SwRadioButton360)
        Me.pnlP24.Controls.Add(Me.SwRadioButton361)
        Me.pnlP24.Controls.Add(Me.SwRadioButton362)
        Me.pnlP24.Controls.Add(Me.SwRadioButton363)
        Me.pnlP24.Controls.Add(Me.SwRadioButton364)
        Me.pnlP24.Location = New System.Drawing.Point(128, 32)
        Me.pnlP24.Name = "pnlP24"
        Me.pnlP24.Size = New System.Drawing.Size(416, 32)
        Me.pnlP24.TabIndex = 165
        Me.pnlP24.ZColumnName = ""
        Me.pnlP24.ZPanelType = CType(1, Long)
        '
        'SwPanel116
        '
        Me.SwPanel116.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwPanel116.Location = New System.Drawing.Point(0, 0)
        Me.SwPanel116.Name = "SwPanel116"
        Me.SwPanel116.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel116.TabIndex = 67
        Me.SwPanel116.ZColumnName = ""
        Me.SwPanel116.ZPanelType = CType(1, Long)
        '
        'SwPanel117
        '
        Me.SwPanel117.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwPanel117.Location = New System.Drawing.Point(144, 0)
        Me.SwPanel117.Name = "SwPanel117"
        Me.SwPanel117.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel117.TabIndex = 169
        Me.SwPanel117.ZColumnName = ""
        Me.SwPanel117.ZPanelType = CType(1, Long)
        '
        'SwPanel118
        '
        Me.SwPanel118.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwPanel118.Location = New System.Drawing.Point(288, 0)
        Me.SwPanel118.Name = "SwPanel118"
        Me.SwPanel118.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel118.TabIndex = 169
        Me.SwPanel118.ZColumnName = ""
        Me.SwPanel118.ZPanelType = CType(1, Long)
        '
        'SwRadioButton354
        '
        Me.SwRadioButton354.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton354.Location = New System.Drawing.Point(296, 0)
        Me.SwRadioButton354.Name = "SwRadioButton354"
        Me.SwRadioButton354.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton354.TabIndex = 64
        Me.SwRadioButton354.Text = "8"
        Me.SwRadioButton354.UseVisualStyleBackColor = False
        Me.SwRadioButton354.ZCheckedColor = CType(-1, Long)
        Me.SwRadioButton354.ZColumnName = ""
        Me.SwRadioButton354.ZControlId = CType(0, Long)
        Me.SwRadioButton354.ZDatabaseValue = ""
        Me.SwRadioButton354.ZFamily = CType(0, Long)
        Me.SwRadioButton354.ZIsKey = False
        Me.SwRadioButton354.ZSaveValue = ""
        Me.SwRadioButton354.ZTableName = Nothing
        '
        'SwRadioButton355
        '
        Me.SwRadioButton355.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton355.Location = New System.Drawing.Point(360, 0)
        Me.SwRadioButton355.Name = "SwRadioButton355"
        Me.SwRadioButton355.Size = New System.Drawing.Size(48, 32)
        Me.SwRadioButton355.TabIndex = 66
        Me.SwRadioButton355.Text = "10"
        Me.SwRadioButton355.UseVisualStyleBackColor = False
        Me.SwRadioButton355.ZCheckedColor = CType(-1, Long)
        Me.SwRadioButton355.ZColumnName = ""
        Me.SwRadioButton355.ZControlId = CType(0, Long)
        Me.SwRadioButton355.ZDatabaseValue = ""
        Me.SwRadioButton355.ZFamily = CType(0, Long)
        Me.SwRadioButton355.ZIsKey = False
        Me.SwRadioButton355.ZSaveValue = ""
        Me.SwRadioButton355.ZTableName = Nothing
        '
        'SwRadioButton356
        '
        Me.SwRadioButton356.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton356.Location = New System.Drawing.Point(328, 0)
        Me.SwRadioButton356.Name = "SwRadioButton356"
        Me.SwRadioButton356.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton356.TabIndex = 65
        Me.SwRadioButton356.Text = "9"
        Me.SwRadioButton356.UseVisualStyleBackColor = False
        Me.SwRadioButton356.ZCheckedColor = CType(-1, Long)
        Me.SwRadioButton356.ZColumnName = ""
        Me.SwRadioButton356.ZControlId = CType(0, Long)
        Me.SwRadioButton356.ZDatabaseValue = ""
        Me.SwRadioButton356.ZFamily = CType(0, Long)
        Me.SwRadioButton356.ZIsKey = False
        Me.SwRadioButton356.ZSaveValue = ""
        Me.SwRadioButton356.ZTableName = Nothing
        '
        'SwRadioButton357
        '
        Me.SwRadioButton357.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton357.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton357.Name = "SwRadioButton357"
        Me.SwRadioButton357.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton357.TabIndex = 60
        Me.SwRadioButton357.Text = "4"
        Me.SwRadioButton357.UseVisualStyleBackColor = False
        Me.SwRadioButton357.ZCheckedColor = CType(-1, Long)
        Me.SwRadioButton357.ZColumnName = ""
        Me.SwRadioButton357.ZControlId = CType(0, Long)
        Me.SwRadioButton357.ZDatabaseValue = ""
        Me.SwRadioButton357.ZFamily = CType(0, Long)
        Me.SwRadioButton357.ZIsKey = False
        Me.SwRadioButton357.ZSaveValue = ""
        Me.SwRadioButton357.ZTableName = Nothing
        '
        'SwRadioButton358
        '
        Me.SwRadioButton358.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton358.Location = New System.Drawing.Point(248, 0)
        Me.SwRadioButton358.Name = "SwRadioButton358"
        Me.SwRadioButton358.Size = New System.Drawing.Size(40, 32)
        Me.SwRadioButton358.TabIndex = 63
        Me.SwRadioButton358.Text = "7"
        Me.SwRadioButton358.UseVisualStyleBackColor = False
        Me.SwRadioButton358.ZCheckedColor = CType(-1, Long)
        Me.SwRadioButton358.ZColumnName = ""
    End Sub
End Class
