Imports System.Drawing.Color
Imports Melralin.Gui
Imports Melralin.Globals
Imports Melralin.Database
Imports Melralin.Reports
Imports Leszynski.Windows.inkToolbar


Partial Public Class SOAPSubjective

	Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart24()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SOAPSubjective))
		'
		'SwRadioButton292
		'
		Me.SwRadioButton292.ZSaveValue = ""
		Me.SwRadioButton292.ZTableName = Nothing
		'
		'SwRadioButton293
		'
		Me.SwRadioButton293.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.SwRadioButton293.Location = New System.Drawing.Point(8, 0)
		Me.SwRadioButton293.Name = "SwRadioButton293"
		Me.SwRadioButton293.Size = New System.Drawing.Size(32, 32)
		Me.SwRadioButton293.TabIndex = 60
		Me.SwRadioButton293.Text = "0"
		Me.SwRadioButton293.UseVisualStyleBackColor = False
		Me.SwRadioButton293.ZCheckedColor = -1
		Me.SwRadioButton293.ZColumnName = ""
		Me.SwRadioButton293.ZControlId = 0
		Me.SwRadioButton293.ZDatabaseValue = ""
		Me.SwRadioButton293.ZFamily = 1
		Me.SwRadioButton293.ZIsKey = False
		Me.SwRadioButton293.ZSaveValue = ""
		Me.SwRadioButton293.ZTableName = Nothing
		'
		'SwRadioButton294
		'
		Me.SwRadioButton294.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.SwRadioButton294.Location = New System.Drawing.Point(104, 0)
		Me.SwRadioButton294.Name = "SwRadioButton294"
		Me.SwRadioButton294.Size = New System.Drawing.Size(40, 32)
		Me.SwRadioButton294.TabIndex = 59
		Me.SwRadioButton294.Text = "3"
		Me.SwRadioButton294.UseVisualStyleBackColor = False
		Me.SwRadioButton294.ZCheckedColor = -1
		Me.SwRadioButton294.ZColumnName = ""
		Me.SwRadioButton294.ZControlId = 0
		Me.SwRadioButton294.ZDatabaseValue = ""
		Me.SwRadioButton294.ZFamily = 0
		Me.SwRadioButton294.ZIsKey = False
		Me.SwRadioButton294.ZSaveValue = ""
		Me.SwRadioButton294.ZTableName = Nothing
		'
		'SwLabel70
		'
		Me.SwLabel70.BackColor = System.Drawing.Color.Transparent
		Me.SwLabel70.Location = New System.Drawing.Point(8, 32)
		Me.SwLabel70.Name = "SwLabel70"
		Me.SwLabel70.Size = New System.Drawing.Size(104, 32)
		Me.SwLabel70.TabIndex = 164
		Me.SwLabel70.Text = "Pain Today:"
		Me.SwLabel70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.SwLabel70.ZControlId = 0
		'
		'pnlF14
		'
		Me.pnlF14.BackColor = System.Drawing.Color.Transparent
		Me.pnlF14.Controls.Add(Me.SwRadioButton295)
		Me.pnlF14.Controls.Add(Me.SwRadioButton296)
		Me.pnlF14.Controls.Add(Me.SwRadioButton297)
		Me.pnlF14.Location = New System.Drawing.Point(136, 0)
		Me.pnlF14.Name = "pnlF14"
		Me.pnlF14.Size = New System.Drawing.Size(232, 32)
		Me.pnlF14.TabIndex = 143
		Me.pnlF14.ZColumnName = ""
		Me.pnlF14.ZPanelType = 1
		'
		'SwRadioButton295
		'
		Me.SwRadioButton295.BackColor = System.Drawing.Color.Transparent
		Me.SwRadioButton295.Location = New System.Drawing.Point(152, 0)
		Me.SwRadioButton295.Name = "SwRadioButton295"
		Me.SwRadioButton295.Size = New System.Drawing.Size(77, 32)
		Me.SwRadioButton295.TabIndex = 47
		Me.SwRadioButton295.Text = "Worse"
		Me.SwRadioButton295.UseVisualStyleBackColor = False
		Me.SwRadioButton295.ZCheckedColor = 3
		Me.SwRadioButton295.ZColumnName = ""
		Me.SwRadioButton295.ZControlId = 0
		Me.SwRadioButton295.ZDatabaseValue = "Worse"
		Me.SwRadioButton295.ZFamily = 0
		Me.SwRadioButton295.ZIsKey = False
		Me.SwRadioButton295.ZSaveValue = ""
		Me.SwRadioButton295.ZTableName = Nothing
		'
		'SwRadioButton296
		'
		Me.SwRadioButton296.BackColor = System.Drawing.Color.Transparent
		Me.SwRadioButton296.Location = New System.Drawing.Point(72, 0)
		Me.SwRadioButton296.Name = "SwRadioButton296"
		Me.SwRadioButton296.Size = New System.Drawing.Size(80, 32)
		Me.SwRadioButton296.TabIndex = 46
		Me.SwRadioButton296.Text = "Same"
		Me.SwRadioButton296.UseVisualStyleBackColor = False
		Me.SwRadioButton296.ZCheckedColor = 2
		Me.SwRadioButton296.ZColumnName = ""
		Me.SwRadioButton296.ZControlId = 0
		Me.SwRadioButton296.ZDatabaseValue = "Same"
		Me.SwRadioButton296.ZFamily = 0
		Me.SwRadioButton296.ZIsKey = False
		Me.SwRadioButton296.ZSaveValue = ""
		Me.SwRadioButton296.ZTableName = Nothing
		'
		'SwRadioButton297
		'
		Me.SwRadioButton297.BackColor = System.Drawing.Color.Transparent
		Me.SwRadioButton297.Location = New System.Drawing.Point(0, 0)
		Me.SwRadioButton297.Name = "SwRadioButton297"
		Me.SwRadioButton297.Size = New System.Drawing.Size(80, 32)
		Me.SwRadioButton297.TabIndex = 45
		Me.SwRadioButton297.Text = "Better"
		Me.SwRadioButton297.UseVisualStyleBackColor = False
		Me.SwRadioButton297.ZCheckedColor = 1
		Me.SwRadioButton297.ZColumnName = ""
		Me.SwRadioButton297.ZControlId = 0
		Me.SwRadioButton297.ZDatabaseValue = "Better"
		Me.SwRadioButton297.ZFamily = 1
		Me.SwRadioButton297.ZIsKey = False
		Me.SwRadioButton297.ZSaveValue = ""
		Me.SwRadioButton297.ZTableName = Nothing
		'
		'XpComplaint13
		'
		Me.XpComplaint13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.XpComplaint13.AnimationRate = 50
		Me.XpComplaint13.BackColor = System.Drawing.Color.Transparent
		Me.XpComplaint13.CaptionCornerType = UIComponents.CornerType.Top
		Me.XpComplaint13.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
		Me.XpComplaint13.CaptionGradient.Start = System.Drawing.Color.White
		Me.XpComplaint13.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
		Me.XpComplaint13.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.XpComplaint13.Controls.Add(Me.ItemLayoutPanel20)
		Me.XpComplaint13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.XpComplaint13.ForeColor = System.Drawing.SystemColors.WindowText
		Me.XpComplaint13.HorzAlignment = System.Drawing.StringAlignment.Near
		Me.XpComplaint13.ImageItems.ImageSet = Nothing
		Me.XpComplaint13.Location = New System.Drawing.Point(8, 1268)
		Me.XpComplaint13.Name = "XpComplaint13"
		Me.XpComplaint13.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
		Me.XpComplaint13.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
		Me.XpComplaint13.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
		Me.XpComplaint13.Size = New System.Drawing.Size(639, 104)
		Me.XpComplaint13.Spacing = New System.Drawing.Point(4, 4)
		Me.XpComplaint13.TabIndex = 10
		Me.XpComplaint13.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
		Me.XpComplaint13.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.XpComplaint13.VertAlignment = System.Drawing.StringAlignment.Center
		'
		'ItemLayoutPanel20
		'
		Me.ItemLayoutPanel20.AutoSize = True
		Me.ItemLayoutPanel20.BackColor = System.Drawing.Color.Transparent
		Me.ItemLayoutPanel20.BackgroundStyle = UIComponents.BackgroundStyle.Default
		Me.ItemLayoutPanel20.BorderMargin = New System.Drawing.Size(8, 4)
		Me.ItemLayoutPanel20.Controls.Add(Me.pbShowDetails13)
		Me.ItemLayoutPanel20.Controls.Add(Me.pbComplaintDetails13)
		Me.ItemLayoutPanel20.Controls.Add(Me.SwLabel74)
		Me.ItemLayoutPanel20.Controls.Add(Me.SwLabel75)
		Me.ItemLayoutPanel20.Controls.Add(Me.pnlP13)
		Me.ItemLayoutPanel20.Controls.Add(Me.SwLabel76)
		Me.ItemLayoutPanel20.Controls.Add(Me.pnlF13)
		Me.ItemLayoutPanel20.Dock = System.Windows.Forms.DockStyle.Fill
		Me.ItemLayoutPanel20.Location = New System.Drawing.Point(2, 35)
		Me.ItemLayoutPanel20.Name = "ItemLayoutPanel20"
		Me.ItemLayoutPanel20.PanelGradient = CType(resources.GetObject("ItemLayoutPanel20.PanelGradient"), UIComponents.GradientColor)
		Me.ItemLayoutPanel20.Size = New System.Drawing.Size(635, 68)
		Me.ItemLayoutPanel20.TabIndex = 144
		'
		'pbShowDetails13
		'
		Me.pbShowDetails13.Location = New System.Drawing.Point(392, 4)
		Me.pbShowDetails13.Name = "pbShowDetails13"
		Me.pbShowDetails13.Size = New System.Drawing.Size(112, 24)
		Me.pbShowDetails13.TabIndex = 169
		Me.pbShowDetails13.Text = "Show Details"
		Me.pbShowDetails13.ZControlId = 0
		'
		'pbComplaintDetails13
		'
		Me.pbComplaintDetails13.Location = New System.Drawing.Point(520, 4)
		Me.pbComplaintDetails13.Name = "pbComplaintDetails13"
		Me.pbComplaintDetails13.Size = New System.Drawing.Size(104, 24)
		Me.pbComplaintDetails13.TabIndex = 168
		Me.pbComplaintDetails13.Text = "Edit Details"
		Me.pbComplaintDetails13.ZControlId = 0
		'
		'SwLabel74
		'
		Me.SwLabel74.BackColor = System.Drawing.Color.Transparent
		Me.SwLabel74.Location = New System.Drawing.Point(8, 0)
		Me.SwLabel74.Name = "SwLabel74"
		Me.SwLabel74.Size = New System.Drawing.Size(72, 32)
		Me.SwLabel74.TabIndex = 167
		Me.SwLabel74.Text = "Feeling:"
		Me.SwLabel74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.SwLabel74.ZControlId = 0
		'
		'SwLabel75
		'
		Me.SwLabel75.BackColor = System.Drawing.Color.Transparent
		Me.SwLabel75.Location = New System.Drawing.Point(536, 32)
		Me.SwLabel75.Name = "SwLabel75"
		Me.SwLabel75.Size = New System.Drawing.Size(112, 32)
		Me.SwLabel75.TabIndex = 166
		Me.SwLabel75.Text = "(Excruciating)"
		Me.SwLabel75.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.SwLabel75.ZControlId = 0
		'
		'pnlP13
		'
		Me.pnlP13.BackColor = System.Drawing.Color.Transparent
		Me.pnlP13.Controls.Add(Me.SwPanel101)
		Me.pnlP13.Controls.Add(Me.SwPanel102)
		Me.pnlP13.Controls.Add(Me.SwPanel103)
		Me.pnlP13.Controls.Add(Me.SwRadioButton312)
		Me.pnlP13.Controls.Add(Me.SwRadioButton313)
		Me.pnlP13.Controls.Add(Me.SwRadioButton314)
		Me.pnlP13.Controls.Add(Me.SwRadioButton315)
		Me.pnlP13.Controls.Add(Me.SwRadioButton316)
		Me.pnlP13.Controls.Add(Me.SwRadioButton317)
		Me.pnlP13.Controls.Add(Me.SwRadioButton318)
		Me.pnlP13.Controls.Add(Me.SwRadioButton319)
		Me.pnlP13.Controls.Add(Me.SwRadioButton320)
		Me.pnlP13.Controls.Add(Me.SwRadioButton321)
		Me.pnlP13.Controls.Add(Me.SwRadioButton322)
		Me.pnlP13.Location = New System.Drawing.Point(128, 32)
		Me.pnlP13.Name = "pnlP13"
		Me.pnlP13.Size = New System.Drawing.Size(416, 32)
		Me.pnlP13.TabIndex = 165
		Me.pnlP13.ZColumnName = ""
		Me.pnlP13.ZPanelType = 1
		'
		'SwPanel101
		'
		Me.SwPanel101.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.SwPanel101.Location = New System.Drawing.Point(0, 0)
		Me.SwPanel101.Name = "SwPanel101"
		Me.SwPanel101.Size = New System.Drawing.Size(8, 32)
		Me.SwPanel101.TabIndex = 67
		Me.SwPanel101.ZColumnName = ""
		Me.SwPanel101.ZPanelType = 1
		'
		'SwPanel102
		'
		Me.SwPanel102.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.SwPanel102.Location = New System.Drawing.Point(144, 0)
		Me.SwPanel102.Name = "SwPanel102"
		Me.SwPanel102.Size = New System.Drawing.Size(8, 32)
		Me.SwPanel102.TabIndex = 169
		Me.SwPanel102.ZColumnName = ""
		Me.SwPanel102.ZPanelType = 1
		'
		'SwPanel103
		'
		Me.SwPanel103.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.SwPanel103.Location = New System.Drawing.Point(288, 0)
		Me.SwPanel103.Name = "SwPanel103"
		Me.SwPanel103.Size = New System.Drawing.Size(8, 32)
		Me.SwPanel103.TabIndex = 169
		Me.SwPanel103.ZColumnName = ""
		Me.SwPanel103.ZPanelType = 1
		'
		'SwRadioButton312
		'
		Me.SwRadioButton312.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.SwRadioButton312.Location = New System.Drawing.Point(296, 0)
		Me.SwRadioButton312.Name = "SwRadioButton312"
		Me.SwRadioButton312.Size = New System.Drawing.Size(32, 32)
		Me.SwRadioButton312.TabIndex = 64
		Me.SwRadioButton312.Text = "8"
		Me.SwRadioButton312.UseVisualStyleBackColor = False
		Me.SwRadioButton312.ZCheckedColor = -1
		Me.SwRadioButton312.ZColumnName = ""
		Me.SwRadioButton312.ZControlId = 0
		Me.SwRadioButton312.ZDatabaseValue = ""
		Me.SwRadioButton312.ZFamily = 0
		Me.SwRadioButton312.ZIsKey = False
		Me.SwRadioButton312.ZSaveValue = ""
		Me.SwRadioButton312.ZTableName = Nothing
		'
		'SwRadioButton313
		'
		Me.SwRadioButton313.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.SwRadioButton313.Location = New System.Drawing.Point(360, 0)
		Me.SwRadioButton313.Name = "SwRadioButton313"
		Me.SwRadioButton313.Size = New System.Drawing.Size(48, 32)
		Me.SwRadioButton313.TabIndex = 66
		Me.SwRadioButton313.Text = "10"
		Me.SwRadioButton313.UseVisualStyleBackColor = False
		Me.SwRadioButton313.ZCheckedColor = -1
		Me.SwRadioButton313.ZColumnName = ""
		Me.SwRadioButton313.ZControlId = 0
		Me.SwRadioButton313.ZDatabaseValue = ""
		Me.SwRadioButton313.ZFamily = 0
		Me.SwRadioButton313.ZIsKey = False
		Me.SwRadioButton313.ZSaveValue = ""
		Me.SwRadioButton313.ZTableName = Nothing
		'
		'SwRadioButton314
		'
		Me.SwRadioButton314.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.SwRadioButton314.Location = New System.Drawing.Point(328, 0)
		Me.SwRadioButton314.Name = "SwRadioButton314"
		Me.SwRadioButton314.Size = New System.Drawing.Size(32, 32)
		Me.SwRadioButton314.TabIndex = 65
		Me.SwRadioButton314.Text = "9"
		Me.SwRadioButton314.UseVisualStyleBackColor = False
		Me.SwRadioButton314.ZCheckedColor = -1
		Me.SwRadioButton314.ZColumnName = ""
		Me.SwRadioButton314.ZControlId = 0
		Me.SwRadioButton314.ZDatabaseValue = ""
		Me.SwRadioButton314.ZFamily = 0
		Me.SwRadioButton314.ZIsKey = False
		Me.SwRadioButton314.ZSaveValue = ""
		Me.SwRadioButton314.ZTableName = Nothing
		'
		'SwRadioButton315
		'
		Me.SwRadioButton315.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.SwRadioButton315.Location = New System.Drawing.Point(152, 0)
		Me.SwRadioButton315.Name = "SwRadioButton315"
		Me.SwRadioButton315.Size = New System.Drawing.Size(32, 32)
		Me.SwRadioButton315.TabIndex = 60
		Me.SwRadioButton315.Text = "4"
		Me.SwRadioButton315.UseVisualStyleBackColor = False
		Me.SwRadioButton315.ZCheckedColor = -1
		Me.SwRadioButton315.ZColumnName = ""
		Me.SwRadioButton315.ZControlId = 0
		Me.SwRadioButton315.ZDatabaseValue = ""
		Me.SwRadioButton315.ZFamily = 0
		Me.SwRadioButton315.ZIsKey = False
		Me.SwRadioButton315.ZSaveValue = ""
		Me.SwRadioButton315.ZTableName = Nothing
		'
		'SwRadioButton316
		'
		Me.SwRadioButton316.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.SwRadioButton316.Location = New System.Drawing.Point(248, 0)
		Me.SwRadioButton316.Name = "SwRadioButton316"
		Me.SwRadioButton316.Size = New System.Drawing.Size(40, 32)
		Me.SwRadioButton316.TabIndex = 63
		Me.SwRadioButton316.Text = "7"
		Me.SwRadioButton316.UseVisualStyleBackColor = False
		Me.SwRadioButton316.ZCheckedColor = -1
		Me.SwRadioButton316.ZColumnName = ""
		Me.SwRadioButton316.ZControlId = 0
		Me.SwRadioButton316.ZDatabaseValue = ""
		Me.SwRadioButton316.ZFamily = 0
		Me.SwRadioButton316.ZIsKey = False
		Me.SwRadioButton316.ZSaveValue = ""
		Me.SwRadioButton316.ZTableName = Nothing
		'
		'SwRadioButton317
		'
		Me.SwRadioButton317.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.SwRadioButton317.Location = New System.Drawing.Point(216, 0)
		Me.SwRadioButton317.Name = "SwRadioButton317"
		Me.SwRadioButton317.Size = New System.Drawing.Size(32, 32)
		Me.SwRadioButton317.TabIndex = 62
		Me.SwRadioButton317.Text = "6"
		Me.SwRadioButton317.UseVisualStyleBackColor = False
		Me.SwRadioButton317.ZCheckedColor = -1
		Me.SwRadioButton317.ZColumnName = ""
		Me.SwRadioButton317.ZControlId = 0
		Me.SwRadioButton317.ZDatabaseValue = ""
		Me.SwRadioButton317.ZFamily = 0
		Me.SwRadioButton317.ZIsKey = False
		Me.SwRadioButton317.ZSaveValue = ""
		Me.SwRadioButton317.ZTableName = Nothing
		'
		'SwRadioButton318
		'
		Me.SwRadioButton318.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.SwRadioButton318.Location = New System.Drawing.Point(184, 0)
		Me.SwRadioButton318.Name = "SwRadioButton318"
		Me.SwRadioButton318.Size = New System.Drawing.Size(32, 32)
		Me.SwRadioButton318.TabIndex = 61
		Me.SwRadioButton318.Text = "5"
		Me.SwRadioButton318.UseVisualStyleBackColor = False
		Me.SwRadioButton318.ZCheckedColor = -1
		Me.SwRadioButton318.ZColumnName = ""
		Me.SwRadioButton318.ZControlId = 0
		Me.SwRadioButton318.ZDatabaseValue = ""
		Me.SwRadioButton318.ZFamily = 0
		Me.SwRadioButton318.ZIsKey = False
		Me.SwRadioButton318.ZSaveValue = ""
		Me.SwRadioButton318.ZTableName = Nothing
		'
		'SwRadioButton319
		'
		Me.SwRadioButton319.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.SwRadioButton319.Location = New System.Drawing.Point(40, 0)
		Me.SwRadioButton319.Name = "SwRadioButton319"
		Me.SwRadioButton319.Size = New System.Drawing.Size(32, 32)
		Me.SwRadioButton319.TabIndex = 57
		Me.SwRadioButton319.Text = "1"
		Me.SwRadioButton319.UseVisualStyleBackColor = False
		Me.SwRadioButton319.ZCheckedColor = -1
		Me.SwRadioButton319.ZColumnName = ""
		Me.SwRadioButton319.ZControlId = 0
		Me.SwRadioButton319.ZDatabaseValue = ""
		Me.SwRadioButton319.ZFamily = 0
		Me.SwRadioButton319.ZIsKey = False
		Me.SwRadioButton319.ZSaveValue = ""
		Me.SwRadioButton319.ZTableName = Nothing
		'
		'SwRadioButton320
		'
		Me.SwRadioButton320.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.SwRadioButton320.Location = New System.Drawing.Point(72, 0)
		Me.SwRadioButton320.Name = "SwRadioButton320"
		Me.SwRadioButton320.Size = New System.Drawing.Size(32, 32)
		Me.SwRadioButton320.TabIndex = 58
		Me.SwRadioButton320.Text = "2"
		Me.SwRadioButton320.UseVisualStyleBackColor = False
		Me.SwRadioButton320.ZCheckedColor = -1
		Me.SwRadioButton320.ZColumnName = ""
		Me.SwRadioButton320.ZControlId = 0
		Me.SwRadioButton320.ZDatabaseValue = ""
		Me.SwRadioButton320.ZFamily = 0
		Me.SwRadioButton320.ZIsKey = False
		Me.SwRadioButton320.ZSaveValue = ""
		Me.SwRadioButton320.ZTableName = Nothing
		'
		'SwRadioButton321
		'
		Me.SwRadioButton321.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.SwRadioButton321.Location = New System.Drawing.Point(8, 0)
		Me.SwRadioButton321.Name = "SwRadioButton321"
		Me.SwRadioButton321.Size = New System.Drawing.Size(32, 32)
		Me.SwRadioButton321.TabIndex = 60
		Me.SwRadioButton321.Text = "0"
		Me.SwRadioButton321.UseVisualStyleBackColor = False
		Me.SwRadioButton321.ZCheckedColor = -1
		Me.SwRadioButton321.ZColumnName = ""
		Me.SwRadioButton321.ZControlId = 0
		Me.SwRadioButton321.ZDatabaseValue = ""
		Me.SwRadioButton321.ZFamily = 1
		Me.SwRadioButton321.ZIsKey = False
		Me.SwRadioButton321.ZSaveValue = ""
		Me.SwRadioButton321.ZTableName = Nothing
		'
		'SwRadioButton322
		'
		Me.SwRadioButton322.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.SwRadioButton322.Location = New System.Drawing.Point(104, 0)
		Me.SwRadioButton322.Name = "SwRadioButton322"
		Me.SwRadioButton322.Size = New System.Drawing.Size(40, 32)
		Me.SwRadioButton322.TabIndex = 59
		Me.SwRadioButton322.Text = "3"
		Me.SwRadioButton322.UseVisualStyleBackColor = False
		Me.SwRadioButton322.ZCheckedColor = -1
		Me.SwRadioButton322.ZColumnName = ""
		Me.SwRadioButton322.ZControlId = 0
		Me.SwRadioButton322.ZDatabaseValue = ""
		Me.SwRadioButton322.ZFamily = 0
		Me.SwRadioButton322.ZIsKey = False
		Me.SwRadioButton322.ZSaveValue = ""
		Me.SwRadioButton322.ZTableName = Nothing
		'
		'SwLabel76
		'
		Me.SwLabel76.BackColor = System.Drawing.Color.Transparent
		Me.SwLabel76.Location = New System.Drawing.Point(8, 32)
		Me.SwLabel76.Name = "SwLabel76"
		Me.SwLabel76.Size = New System.Drawing.Size(104, 32)
		Me.SwLabel76.TabIndex = 164
		Me.SwLabel76.Text = "Pain Today:"
		Me.SwLabel76.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.SwLabel76.ZControlId = 0
		'
		'pnlF13
		'
		Me.pnlF13.BackColor = System.Drawing.Color.Transparent
		Me.pnlF13.Controls.Add(Me.SwRadioButton323)
		Me.pnlF13.Controls.Add(Me.SwRadioButton324)
		Me.pnlF13.Controls.Add(Me.SwRadioButton325)
		Me.pnlF13.Location = New System.Drawing.Point(136, 0)
		Me.pnlF13.Name = "pnlF13"
		Me.pnlF13.Size = New System.Drawing.Size(232, 32)
		Me.pnlF13.TabIndex = 143
		Me.pnlF13.ZColumnName = ""
		Me.pnlF13.ZPanelType = 1
		'
		'SwRadioButton323
		'
		Me.SwRadioButton323.BackColor = System.Drawing.Color.Transparent
		Me.SwRadioButton323.Location = New System.Drawing.Point(152, 0)
		Me.SwRadioButton323.Name = "SwRadioButton323"
		Me.SwRadioButton323.Size = New System.Drawing.Size(77, 32)
		Me.SwRadioButton323.TabIndex = 47
		Me.SwRadioButton323.Text = "Worse"
		Me.SwRadioButton323.UseVisualStyleBackColor = False
		Me.SwRadioButton323.ZCheckedColor = 3
		Me.SwRadioButton323.ZColumnName = ""
		Me.SwRadioButton323.ZControlId = 0
		Me.SwRadioButton323.ZDatabaseValue = "Worse"
		Me.SwRadioButton323.ZFamily = 0
		Me.SwRadioButton323.ZIsKey = False
		Me.SwRadioButton323.ZSaveValue = ""
		Me.SwRadioButton323.ZTableName = Nothing
		'
		'SwRadioButton324
		'
		Me.SwRadioButton324.BackColor = System.Drawing.Color.Transparent
		Me.SwRadioButton324.Location = New System.Drawing.Point(72, 0)
		Me.SwRadioButton324.Name = "SwRadioButton324"
		Me.SwRadioButton324.Size = New System.Drawing.Size(80, 32)
		Me.SwRadioButton324.TabIndex = 46
		Me.SwRadioButton324.Text = "Same"
		Me.SwRadioButton324.UseVisualStyleBackColor = False
		Me.SwRadioButton324.ZCheckedColor = 2
		Me.SwRadioButton324.ZColumnName = ""
		Me.SwRadioButton324.ZControlId = 0
		Me.SwRadioButton324.ZDatabaseValue = "Same"
		Me.SwRadioButton324.ZFamily = 0
		Me.SwRadioButton324.ZIsKey = False
		Me.SwRadioButton324.ZSaveValue = ""
		Me.SwRadioButton324.ZTableName = Nothing
		'
		'SwRadioButton325
		'
		Me.SwRadioButton325.BackColor = System.Drawing.Color.Transparent
		Me.SwRadioButton325.Location = New System.Drawing.Point(0, 0)
		Me.SwRadioButton325.Name = "SwRadioButton325"
		Me.SwRadioButton325.Size = New System.Drawing.Size(80, 32)
		Me.SwRadioButton325.TabIndex = 45
		Me.SwRadioButton325.Text = "Better"
		Me.SwRadioButton325.UseVisualStyleBackColor = False
		Me.SwRadioButton325.ZCheckedColor = 1
		Me.SwRadioButton325.ZColumnName = ""
		Me.SwRadioButton325.ZControlId = 0
		Me.SwRadioButton325.ZDatabaseValue = "Better"
		Me.SwRadioButton325.ZFamily = 1
		Me.SwRadioButton325.ZIsKey = False
		Me.SwRadioButton325.ZSaveValue = ""
		Me.SwRadioButton325.ZTableName = Nothing
		'
		'XpComplaint12
		'
		Me.XpComplaint12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.XpComplaint12.AnimationRate = 50
		Me.XpComplaint12.BackColor = System.Drawing.Color.Transparent
		Me.XpComplaint12.CaptionCornerType = UIComponents.CornerType.Top
		Me.XpComplaint12.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
		Me.XpComplaint12.CaptionGradient.Start = System.Drawing.Color.White
		Me.XpComplaint12.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
		Me.XpComplaint12.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.XpComplaint12.Controls.Add(Me.ItemLayoutPanel19)
		Me.XpComplaint12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.XpComplaint12.ForeColor = System.Drawing.SystemColors.WindowText
		Me.XpComplaint12.HorzAlignment = System.Drawing.StringAlignment.Near
		Me.XpComplaint12.ImageItems.ImageSet = Nothing
		Me.XpComplaint12.Location = New System.Drawing.Point(8, 1160)
		Me.XpComplaint12.Name = "XpComplaint12"
		Me.XpComplaint12.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
		Me.XpComplaint12.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
		Me.XpComplaint12.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
		Me.XpComplaint12.Size = New System.Drawing.Size(639, 104)
		Me.XpComplaint12.Spacing = New System.Drawing.Point(4, 4)
		Me.XpComplaint12.TabIndex = 11
		Me.XpComplaint12.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
		Me.XpComplaint12.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.XpComplaint12.VertAlignment = System.Drawing.StringAlignment.Center
		'
		'ItemLayoutPanel19
		'
		Me.ItemLayoutPanel19.AutoSize = True
		Me.ItemLayoutPanel19.BackColor = System.Drawing.Color.Transparent
		Me.ItemLayoutPanel19.BackgroundStyle = UIComponents.BackgroundStyle.Default
		Me.ItemLayoutPanel19.BorderMargin = New System.Drawing.Size(8, 4)
		Me.ItemLayoutPanel19.Controls.Add(Me.pbShowDetails12)
		Me.ItemLayoutPanel19.Controls.Add(Me.pbComplaintDetails12)
		Me.ItemLayoutPanel19.Controls.Add(Me.SwLabel71)
		Me.ItemLayoutPanel19.Controls.Add(Me.SwLabel72)
		Me.ItemLayoutPanel19.Controls.Add(Me.pnlP12)
		Me.ItemLayoutPanel19.Controls.Add(Me.SwLabel73)
		Me.ItemLayoutPanel19.Controls.Add(Me.pnlF12)
		Me.ItemLayoutPanel19.Dock = System.Windows.Forms.DockStyle.Fill
		Me.ItemLayoutPanel19.Location = New System.Drawing.Point(2, 35)
		Me.ItemLayoutPanel19.Name = "ItemLayoutPanel19"
		Me.ItemLayoutPanel19.PanelGradient = CType(resources.GetObject("ItemLayoutPanel19.PanelGradient"), UIComponents.GradientColor)
		Me.ItemLayoutPanel19.Size = New System.Drawing.Size(635, 68)
		Me.ItemLayoutPanel19.TabIndex = 145
		'
		'pbShowDetails12
		'
		Me.pbShowDetails12.Location = New System.Drawing.Point(392, 4)
		Me.pbShowDetails12.Name = "pbShowDetails12"
		Me.pbShowDetails12.Size = New System.Drawing.Size(112, 24)
		Me.pbShowDetails12.TabIndex = 170
		Me.pbShowDetails12.Text = "Show Details"
		Me.pbShowDetails12.ZControlId = 0
		'
		'pbComplaintDetails12
		'
		Me.pbComplaintDetails12.Location = New System.Drawing.Point(520, 4)
		Me.pbComplaintDetails12.Name = "pbComplaintDetails12"
		Me.pbComplaintDetails12.Size = New System.Drawing.Size(104, 24)
		Me.pbComplaintDetails12.TabIndex = 168
		Me.pbComplaintDetails12.Text = "Edit Details"
		Me.pbComplaintDetails12.ZControlId = 0
		'
		'SwLabel71
		'
		Me.SwLabel71.BackColor = System.Drawing.Color.Transparent
		Me.SwLabel71.Location = New System.Drawing.Point(8, 0)
		Me.SwLabel71.Name = "SwLabel71"
		Me.SwLabel71.Size = New System.Drawing.Size(72, 32)
		Me.SwLabel71.TabIndex = 167
		Me.SwLabel71.Text = "Feeling:"
		Me.SwLabel71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.SwLabel71.ZControlId = 0
		'
		'SwLabel72
		'
		Me.SwLabel72.BackColor = System.Drawing.Color.Transparent
		Me.SwLabel72.Location = New System.Drawing.Point(536, 32)
		Me.SwLabel72.Name = "SwLabel72"
		Me.SwLabel72.Size = New System.Drawing.Size(112, 32)
		Me.SwLabel72.TabIndex = 166
		Me.SwLabel72.Text = "(Excruciating)"
		Me.SwLabel72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.SwLabel72.ZControlId = 0
		'
		'pnlP12
		'
		Me.pnlP12.BackColor = System.Drawing.Color.Transparent
		Me.pnlP12.Controls.Add(Me.SwPanel96)
		Me.pnlP12.Controls.Add(Me.SwPanel97)
		Me.pnlP12.Controls.Add(Me.SwPanel98)
		Me.pnlP12.Controls.Add(Me.SwRadioButton298)
		Me.pnlP12.Controls.Add(Me.SwRadioButton299)
		Me.pnlP12.Controls.Add(Me.SwRadioButton300)
		Me.pnlP12.Controls.Add(Me.SwRadioButton301)
		Me.pnlP12.Controls.Add(Me.SwRadioButton302)
		Me.pnlP12.Controls.Add(Me.SwRadioButton303)
		Me.pnlP12.Controls.Add(Me.SwRadioButton304)
		Me.pnlP12.Controls.Add(Me.SwRadioButton305)
		Me.pnlP12.Controls.Add(Me.SwRadioButton306)
		Me.pnlP12.Controls.Add(Me.SwRadioButton307)
		Me.pnlP12.Controls.Add(Me.SwRadioButton308)
		Me.pnlP12.Location = New System.Drawing.Point(128, 32)
		Me.pnlP12.Name = "pnlP12"
		Me.pnlP12.Size = New System.Drawing.Size(416, 32)
		Me.pnlP12.TabIndex = 165
		Me.pnlP12.ZColumnName = ""
		Me.pnlP12.ZPanelType = 1
		'
		'SwPanel96
		'
		Me.SwPanel96.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.SwPanel96.Location = New System.Drawing.Point(0, 0)
		Me.SwPanel96.Name = "SwPanel96"
		Me.SwPanel96.Size = New System.Drawing.Size(8, 32)
		Me.SwPanel96.TabIndex = 67
		Me.SwPanel96.ZColumnName = ""
		Me.SwPanel96.ZPanelType = 1
		'
		'SwPanel97
		'
		Me.SwPanel97.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.SwPanel97.Location = New System.Drawing.Point(144, 0)
		Me.SwPanel97.Name = "SwPanel97"
		Me.SwPanel97.Size = New System.Drawing.Size(8, 32)
		Me.SwPanel97.TabIndex = 169
		Me.SwPanel97.ZColumnName = ""
		Me.SwPanel97.ZPanelType = 1
		'
		'SwPanel98
		'
		Me.SwPanel98.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.SwPanel98.Location = New System.Drawing.Point(288, 0)
		Me.SwPanel98.Name = "SwPanel98"
		Me.SwPanel98.Size = New System.Drawing.Size(8, 32)
		Me.SwPanel98.TabIndex = 169
		Me.SwPanel98.ZColumnName = ""
		Me.SwPanel98.ZPanelType = 1
		'
		'SwRadioButton298
		'
		Me.SwRadioButton298.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.SwRadioButton298.Location = New System.Drawing.Point(296, 0)
		Me.SwRadioButton298.Name = "SwRadioButton298"
		Me.SwRadioButton298.Size = New System.Drawing.Size(32, 32)
		Me.SwRadioButton298.TabIndex = 64
		Me.SwRadioButton298.Text = "8"
		Me.SwRadioButton298.UseVisualStyleBackColor = False
		Me.SwRadioButton298.ZCheckedColor = -1
		Me.SwRadioButton298.ZColumnName = ""
		Me.SwRadioButton298.ZControlId = 0
		Me.SwRadioButton298.ZDatabaseValue = ""
		Me.SwRadioButton298.ZFamily = 0
		Me.SwRadioButton298.ZIsKey = False
		Me.SwRadioButton298.ZSaveValue = ""
		Me.SwRadioButton298.ZTableName = Nothing
		'
		'SwRadioButton299
		'
		Me.SwRadioButton299.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.SwRadioButton299.Location = New System.Drawing.Point(360, 0)
		Me.SwRadioButton299.Name = "SwRadioButton299"
		Me.SwRadioButton299.Size = New System.Drawing.Size(48, 32)
		Me.SwRadioButton299.TabIndex = 66
		Me.SwRadioButton299.Text = "10"
		Me.SwRadioButton299.UseVisualStyleBackColor = False
		Me.SwRadioButton299.ZCheckedColor = -1
		Me.SwRadioButton299.ZColumnName = ""
		Me.SwRadioButton299.ZControlId = 0
		Me.SwRadioButton299.ZDatabaseValue = ""
		Me.SwRadioButton299.ZFamily = 0
		Me.SwRadioButton299.ZIsKey = False
		Me.SwRadioButton299.ZSaveValue = ""
		Me.SwRadioButton299.ZTableName = Nothing
		'
		'SwRadioButton300
		'
		Me.SwRadioButton300.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.SwRadioButton300.Location = New System.Drawing.Point(328, 0)
		Me.SwRadioButton300.Name = "SwRadioButton300"
		Me.SwRadioButton300.Size = New System.Drawing.Size(32, 32)
		Me.SwRadioButton300.TabIndex = 65
		Me.SwRadioButton300.Text = "9"
		Me.SwRadioButton300.UseVisualStyleBackColor = False
		Me.SwRadioButton300.ZCheckedColor = -1
		Me.SwRadioButton300.ZColumnName = ""
		Me.SwRadioButton300.ZControlId = 0
		Me.SwRadioButton300.ZDatabaseValue = ""
		Me.SwRadioButton300.ZFamily = 0
		Me.SwRadioButton300.ZIsKey = False
		Me.SwRadioButton300.ZSaveValue = ""
		Me.SwRadioButton300.ZTableName = Nothing
		'
		'SwRadioButton301
		'
		Me.SwRadioButton301.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.SwRadioButton301.Location = New System.Drawing.Point(152, 0)
		Me.SwRadioButton301.Name = "SwRadioButton301"
		Me.SwRadioButton301.Size = New System.Drawing.Size(32, 32)
		Me.SwRadioButton301.TabIndex = 60
		Me.SwRadioButton301.Text = "4"
		Me.SwRadioButton301.UseVisualStyleBackColor = False
		Me.SwRadioButton301.ZCheckedColor = -1
		Me.SwRadioButton301.ZColumnName = ""
		Me.SwRadioButton301.ZControlId = 0
		Me.SwRadioButton301.ZDatabaseValue = ""
		Me.SwRadioButton301.ZFamily = 0
		Me.SwRadioButton301.ZIsKey = False
		Me.SwRadioButton301.ZSaveValue = ""
		Me.SwRadioButton301.ZTableName = Nothing
		'
		'SwRadioButton302
		'
		Me.SwRadioButton302.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.SwRadioButton302.Location = New System.Drawing.Point(248, 0)
		Me.SwRadioButton302.Name = "SwRadioButton302"
		Me.SwRadioButton302.Size = New System.Drawing.Size(40, 32)
		Me.SwRadioButton302.TabIndex = 63
		Me.SwRadioButton302.Text = "7"
		Me.SwRadioButton302.UseVisualStyleBackColor = False
		Me.SwRadioButton302.ZCheckedColor = -1
		Me.SwRadioButton302.ZColumnName = ""
		Me.SwRadioButton302.ZControlId = 0
		Me.SwRadioButton302.ZDatabaseValue = ""
		Me.SwRadioButton302.ZFamily = 0
		Me.SwRadioButton302.ZIsKey = False
		Me.SwRadioButton302.ZSaveValue = ""
		Me.SwRadioButton302.ZTableName = Nothing
		'
		'SwRadioButton303
		'
		Me.SwRadioButton303.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.SwRadioButton303.Location = New System.Drawing.Point(216, 0)
		Me.SwRadioButton303.Name = "SwRadioButton303"
		Me.SwRadioButton303.Size = New System.Drawing.Size(32, 32)
		Me.SwRadioButton303.TabIndex = 62
		Me.SwRadioButton303.Text = "6"
		Me.SwRadioButton303.UseVisualStyleBackColor = False
		Me.SwRadioButton303.ZCheckedColor = -1
		Me.SwRadioButton303.ZColumnName = ""
		Me.SwRadioButton303.ZControlId = 0
		Me.SwRadioButton303.ZDatabaseValue = ""
		Me.SwRadioButton303.ZFamily = 0
		Me.SwRadioButton303.ZIsKey = False
		Me.SwRadioButton303.ZSaveValue = ""
		Me.SwRadioButton303.ZTableName = Nothing
		'
		'SwRadioButton304
		'
		Me.SwRadioButton304.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.SwRadioButton304.Location = New System.Drawing.Point(184, 0)
		Me.SwRadioButton304.Name = "SwRadioButton304"
		Me.SwRadioButton304.Size = New System.Drawing.Size(32, 32)
		Me.SwRadioButton304.TabIndex = 61
		Me.SwRadioButton304.Text = "5"
		Me.SwRadioButton304.UseVisualStyleBackColor = False
		Me.SwRadioButton304.ZCheckedColor = -1
		Me.SwRadioButton304.ZColumnName = ""
		Me.SwRadioButton304.ZControlId = 0
		Me.SwRadioButton304.ZDatabaseValue = ""
		Me.SwRadioButton304.ZFamily = 0
		Me.SwRadioButton304.ZIsKey = False
		Me.SwRadioButton304.ZSaveValue = ""
		Me.SwRadioButton304.ZTableName = Nothing
		'
		'SwRadioButton305
		'
		Me.SwRadioButton305.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.SwRadioButton305.Location = New System.Drawing.Point(40, 0)
		Me.SwRadioButton305.Name = "SwRadioButton305"
		Me.SwRadioButton305.Size = New System.Drawing.Size(32, 32)
		Me.SwRadioButton305.TabIndex = 57
		Me.SwRadioButton305.Text = "1"
		Me.SwRadioButton305.UseVisualStyleBackColor = False
		Me.SwRadioButton305.ZCheckedColor = -1
		Me.SwRadioButton305.ZColumnName = ""
		Me.SwRadioButton305.ZControlId = 0
		Me.SwRadioButton305.ZDatabaseValue = ""
		Me.SwRadioButton305.ZFamily = 0
		Me.SwRadioButton305.ZIsKey = False
		Me.SwRadioButton305.ZSaveValue = ""
		Me.SwRadioButton305.ZTableName = Nothing
		'
		'SwRadioButton306
		'
		Me.SwRadioButton306.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.SwRadioButton306.Location = New System.Drawing.Point(72, 0)
		Me.SwRadioButton306.Name = "SwRadioButton306"
		Me.SwRadioButton306.Size = New System.Drawing.Size(32, 32)
		Me.SwRadioButton306.TabIndex = 58
		Me.SwRadioButton306.Text = "2"
		Me.SwRadioButton306.UseVisualStyleBackColor = False
		Me.SwRadioButton306.ZCheckedColor = -1
		Me.SwRadioButton306.ZColumnName = ""
		Me.SwRadioButton306.ZControlId = 0
		Me.SwRadioButton306.ZDatabaseValue = ""
		Me.SwRadioButton306.ZFamily = 0
		Me.SwRadioButton306.ZIsKey = False
		Me.SwRadioButton306.ZSaveValue = ""
		Me.SwRadioButton306.ZTableName = Nothing
		'
		'SwRadioButton307
		'
		Me.SwRadioButton307.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.SwRadioButton307.Location = New System.Drawing.Point(8, 0)
	End Sub
End Class
