Partial Public Class SOAPSubjective
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart12()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SOAPSubjective))
        '
        'SwPanel139
        '
        Me.SwPanel139.Name = "SwPanel139"
        Me.SwPanel139.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel139.TabIndex = 169
        Me.SwPanel139.ZColumnName = ""
        Me.SwPanel139.ZPanelType = 1
        '
        'SwRadioButton564
        '
        Me.SwRadioButton564.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton564.Location = New System.Drawing.Point(296, 0)
        Me.SwRadioButton564.Name = "SwRadioButton564"
        Me.SwRadioButton564.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton564.TabIndex = 64
        Me.SwRadioButton564.Text = "8"
        Me.SwRadioButton564.UseVisualStyleBackColor = False
        Me.SwRadioButton564.ZCheckedColor = -1
        Me.SwRadioButton564.ZColumnName = ""
        Me.SwRadioButton564.ZControlId = 0
        Me.SwRadioButton564.ZDatabaseValue = ""
        Me.SwRadioButton564.ZFamily = 0
        Me.SwRadioButton564.ZIsKey = False
        Me.SwRadioButton564.ZSaveValue = ""
        Me.SwRadioButton564.ZTableName = Nothing
        '
        'SwRadioButton565
        '
        Me.SwRadioButton565.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton565.Location = New System.Drawing.Point(360, 0)
        Me.SwRadioButton565.Name = "SwRadioButton565"
        Me.SwRadioButton565.Size = New System.Drawing.Size(48, 32)
        Me.SwRadioButton565.TabIndex = 66
        Me.SwRadioButton565.Text = "10"
        Me.SwRadioButton565.UseVisualStyleBackColor = False
        Me.SwRadioButton565.ZCheckedColor = -1
        Me.SwRadioButton565.ZColumnName = ""
        Me.SwRadioButton565.ZControlId = 0
        Me.SwRadioButton565.ZDatabaseValue = ""
        Me.SwRadioButton565.ZFamily = 0
        Me.SwRadioButton565.ZIsKey = False
        Me.SwRadioButton565.ZSaveValue = ""
        Me.SwRadioButton565.ZTableName = Nothing
        '
        'SwRadioButton566
        '
        Me.SwRadioButton566.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton566.Location = New System.Drawing.Point(328, 0)
        Me.SwRadioButton566.Name = "SwRadioButton566"
        Me.SwRadioButton566.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton566.TabIndex = 65
        Me.SwRadioButton566.Text = "9"
        Me.SwRadioButton566.UseVisualStyleBackColor = False
        Me.SwRadioButton566.ZCheckedColor = -1
        Me.SwRadioButton566.ZColumnName = ""
        Me.SwRadioButton566.ZControlId = 0
        Me.SwRadioButton566.ZDatabaseValue = ""
        Me.SwRadioButton566.ZFamily = 0
        Me.SwRadioButton566.ZIsKey = False
        Me.SwRadioButton566.ZSaveValue = ""
        Me.SwRadioButton566.ZTableName = Nothing
        '
        'SwRadioButton567
        '
        Me.SwRadioButton567.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton567.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton567.Name = "SwRadioButton567"
        Me.SwRadioButton567.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton567.TabIndex = 60
        Me.SwRadioButton567.Text = "4"
        Me.SwRadioButton567.UseVisualStyleBackColor = False
        Me.SwRadioButton567.ZCheckedColor = -1
        Me.SwRadioButton567.ZColumnName = ""
        Me.SwRadioButton567.ZControlId = 0
        Me.SwRadioButton567.ZDatabaseValue = ""
        Me.SwRadioButton567.ZFamily = 0
        Me.SwRadioButton567.ZIsKey = False
        Me.SwRadioButton567.ZSaveValue = ""
        Me.SwRadioButton567.ZTableName = Nothing
        '
        'SwRadioButton568
        '
        Me.SwRadioButton568.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton568.Location = New System.Drawing.Point(248, 0)
        Me.SwRadioButton568.Name = "SwRadioButton568"
        Me.SwRadioButton568.Size = New System.Drawing.Size(40, 32)
        Me.SwRadioButton568.TabIndex = 63
        Me.SwRadioButton568.Text = "7"
        Me.SwRadioButton568.UseVisualStyleBackColor = False
        Me.SwRadioButton568.ZCheckedColor = -1
        Me.SwRadioButton568.ZColumnName = ""
        Me.SwRadioButton568.ZControlId = 0
        Me.SwRadioButton568.ZDatabaseValue = ""
        Me.SwRadioButton568.ZFamily = 0
        Me.SwRadioButton568.ZIsKey = False
        Me.SwRadioButton568.ZSaveValue = ""
        Me.SwRadioButton568.ZTableName = Nothing
        '
        'SwRadioButton569
        '
        Me.SwRadioButton569.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton569.Location = New System.Drawing.Point(216, 0)
        Me.SwRadioButton569.Name = "SwRadioButton569"
        Me.SwRadioButton569.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton569.TabIndex = 62
        Me.SwRadioButton569.Text = "6"
        Me.SwRadioButton569.UseVisualStyleBackColor = False
        Me.SwRadioButton569.ZCheckedColor = -1
        Me.SwRadioButton569.ZColumnName = ""
        Me.SwRadioButton569.ZControlId = 0
        Me.SwRadioButton569.ZDatabaseValue = ""
        Me.SwRadioButton569.ZFamily = 0
        Me.SwRadioButton569.ZIsKey = False
        Me.SwRadioButton569.ZSaveValue = ""
        Me.SwRadioButton569.ZTableName = Nothing
        '
        'SwRadioButton570
        '
        Me.SwRadioButton570.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton570.Location = New System.Drawing.Point(184, 0)
        Me.SwRadioButton570.Name = "SwRadioButton570"
        Me.SwRadioButton570.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton570.TabIndex = 61
        Me.SwRadioButton570.Text = "5"
        Me.SwRadioButton570.UseVisualStyleBackColor = False
        Me.SwRadioButton570.ZCheckedColor = -1
        Me.SwRadioButton570.ZColumnName = ""
        Me.SwRadioButton570.ZControlId = 0
        Me.SwRadioButton570.ZDatabaseValue = ""
        Me.SwRadioButton570.ZFamily = 0
        Me.SwRadioButton570.ZIsKey = False
        Me.SwRadioButton570.ZSaveValue = ""
        Me.SwRadioButton570.ZTableName = Nothing
        '
        'SwRadioButton571
        '
        Me.SwRadioButton571.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton571.Location = New System.Drawing.Point(40, 0)
        Me.SwRadioButton571.Name = "SwRadioButton571"
        Me.SwRadioButton571.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton571.TabIndex = 57
        Me.SwRadioButton571.Text = "1"
        Me.SwRadioButton571.UseVisualStyleBackColor = False
        Me.SwRadioButton571.ZCheckedColor = -1
        Me.SwRadioButton571.ZColumnName = ""
        Me.SwRadioButton571.ZControlId = 0
        Me.SwRadioButton571.ZDatabaseValue = ""
        Me.SwRadioButton571.ZFamily = 0
        Me.SwRadioButton571.ZIsKey = False
        Me.SwRadioButton571.ZSaveValue = ""
        Me.SwRadioButton571.ZTableName = Nothing
        '
        'SwRadioButton572
        '
        Me.SwRadioButton572.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton572.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton572.Name = "SwRadioButton572"
        Me.SwRadioButton572.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton572.TabIndex = 58
        Me.SwRadioButton572.Text = "2"
        Me.SwRadioButton572.UseVisualStyleBackColor = False
        Me.SwRadioButton572.ZCheckedColor = -1
        Me.SwRadioButton572.ZColumnName = ""
        Me.SwRadioButton572.ZControlId = 0
        Me.SwRadioButton572.ZDatabaseValue = ""
        Me.SwRadioButton572.ZFamily = 0
        Me.SwRadioButton572.ZIsKey = False
        Me.SwRadioButton572.ZSaveValue = ""
        Me.SwRadioButton572.ZTableName = Nothing
        '
        'SwRadioButton573
        '
        Me.SwRadioButton573.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton573.Location = New System.Drawing.Point(8, 0)
        Me.SwRadioButton573.Name = "SwRadioButton573"
        Me.SwRadioButton573.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton573.TabIndex = 60
        Me.SwRadioButton573.Text = "0"
        Me.SwRadioButton573.UseVisualStyleBackColor = False
        Me.SwRadioButton573.ZCheckedColor = -1
        Me.SwRadioButton573.ZColumnName = ""
        Me.SwRadioButton573.ZControlId = 0
        Me.SwRadioButton573.ZDatabaseValue = ""
        Me.SwRadioButton573.ZFamily = 1
        Me.SwRadioButton573.ZIsKey = False
        Me.SwRadioButton573.ZSaveValue = ""
        Me.SwRadioButton573.ZTableName = Nothing
        '
        'SwRadioButton574
        '
        Me.SwRadioButton574.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton574.Location = New System.Drawing.Point(104, 0)
        Me.SwRadioButton574.Name = "SwRadioButton574"
        Me.SwRadioButton574.Size = New System.Drawing.Size(40, 32)
        Me.SwRadioButton574.TabIndex = 59
        Me.SwRadioButton574.Text = "3"
        Me.SwRadioButton574.UseVisualStyleBackColor = False
        Me.SwRadioButton574.ZCheckedColor = -1
        Me.SwRadioButton574.ZColumnName = ""
        Me.SwRadioButton574.ZControlId = 0
        Me.SwRadioButton574.ZDatabaseValue = ""
        Me.SwRadioButton574.ZFamily = 0
        Me.SwRadioButton574.ZIsKey = False
        Me.SwRadioButton574.ZSaveValue = ""
        Me.SwRadioButton574.ZTableName = Nothing
        '
        'SwLabel130
        '
        Me.SwLabel130.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel130.Location = New System.Drawing.Point(8, 32)
        Me.SwLabel130.Name = "SwLabel130"
        Me.SwLabel130.Size = New System.Drawing.Size(104, 32)
        Me.SwLabel130.TabIndex = 164
        Me.SwLabel130.Text = "Pain Today:"
        Me.SwLabel130.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel130.ZControlId = 0
        '
        'pnlF38
        '
        Me.pnlF38.BackColor = System.Drawing.Color.Transparent
        Me.pnlF38.Controls.Add(Me.SwRadioButton575)
        Me.pnlF38.Controls.Add(Me.SwRadioButton576)
        Me.pnlF38.Controls.Add(Me.SwRadioButton577)
        Me.pnlF38.Location = New System.Drawing.Point(136, 0)
        Me.pnlF38.Name = "pnlF38"
        Me.pnlF38.Size = New System.Drawing.Size(232, 32)
        Me.pnlF38.TabIndex = 143
        Me.pnlF38.ZColumnName = ""
        Me.pnlF38.ZPanelType = 1
        '
        'SwRadioButton575
        '
        Me.SwRadioButton575.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton575.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton575.Name = "SwRadioButton575"
        Me.SwRadioButton575.Size = New System.Drawing.Size(77, 32)
        Me.SwRadioButton575.TabIndex = 47
        Me.SwRadioButton575.Text = "Worse"
        Me.SwRadioButton575.UseVisualStyleBackColor = False
        Me.SwRadioButton575.ZCheckedColor = 3
        Me.SwRadioButton575.ZColumnName = ""
        Me.SwRadioButton575.ZControlId = 0
        Me.SwRadioButton575.ZDatabaseValue = "Worse"
        Me.SwRadioButton575.ZFamily = 0
        Me.SwRadioButton575.ZIsKey = False
        Me.SwRadioButton575.ZSaveValue = ""
        Me.SwRadioButton575.ZTableName = Nothing
        '
        'SwRadioButton576
        '
        Me.SwRadioButton576.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton576.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton576.Name = "SwRadioButton576"
        Me.SwRadioButton576.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton576.TabIndex = 46
        Me.SwRadioButton576.Text = "Same"
        Me.SwRadioButton576.UseVisualStyleBackColor = False
        Me.SwRadioButton576.ZCheckedColor = 2
        Me.SwRadioButton576.ZColumnName = ""
        Me.SwRadioButton576.ZControlId = 0
        Me.SwRadioButton576.ZDatabaseValue = "Same"
        Me.SwRadioButton576.ZFamily = 0
        Me.SwRadioButton576.ZIsKey = False
        Me.SwRadioButton576.ZSaveValue = ""
        Me.SwRadioButton576.ZTableName = Nothing
        '
        'SwRadioButton577
        '
        Me.SwRadioButton577.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton577.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton577.Name = "SwRadioButton577"
        Me.SwRadioButton577.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton577.TabIndex = 45
        Me.SwRadioButton577.Text = "Better"
        Me.SwRadioButton577.UseVisualStyleBackColor = False
        Me.SwRadioButton577.ZCheckedColor = 1
        Me.SwRadioButton577.ZColumnName = ""
        Me.SwRadioButton577.ZControlId = 0
        Me.SwRadioButton577.ZDatabaseValue = "Better"
        Me.SwRadioButton577.ZFamily = 1
        Me.SwRadioButton577.ZIsKey = False
        Me.SwRadioButton577.ZSaveValue = ""
        Me.SwRadioButton577.ZTableName = Nothing
        '
        'XpComplaint37
        '
        Me.XpComplaint37.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpComplaint37.AnimationRate = 50
        Me.XpComplaint37.BackColor = System.Drawing.Color.Transparent
        Me.XpComplaint37.CaptionCornerType = UIComponents.CornerType.Top
        Me.XpComplaint37.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint37.CaptionGradient.Start = System.Drawing.Color.White
        Me.XpComplaint37.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint37.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint37.Controls.Add(Me.ItemLayoutPanel37)
        Me.XpComplaint37.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XpComplaint37.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpComplaint37.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpComplaint37.ImageItems.ImageSet = Nothing
        Me.XpComplaint37.Location = New System.Drawing.Point(8, 3768)
        Me.XpComplaint37.Name = "XpComplaint37"
        Me.XpComplaint37.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint37.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint37.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint37.Size = New System.Drawing.Size(639, 100)
        Me.XpComplaint37.TabIndex = 36
        Me.XpComplaint37.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.XpComplaint37.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint37.VertAlignment = System.Drawing.StringAlignment.Center
        '
        'ItemLayoutPanel37
        '
        Me.ItemLayoutPanel37.AutoSize = True
        Me.ItemLayoutPanel37.BackColor = System.Drawing.Color.Transparent
        Me.ItemLayoutPanel37.BackgroundStyle = UIComponents.BackgroundStyle.XpBase
        Me.ItemLayoutPanel37.Controls.Add(Me.pbShowDetails37)
        Me.ItemLayoutPanel37.Controls.Add(Me.pbComplaintDetails37)
        Me.ItemLayoutPanel37.Controls.Add(Me.SwLabel125)
        Me.ItemLayoutPanel37.Controls.Add(Me.SwLabel126)
        Me.ItemLayoutPanel37.Controls.Add(Me.pnlP37)
        Me.ItemLayoutPanel37.Controls.Add(Me.SwLabel127)
        Me.ItemLayoutPanel37.Controls.Add(Me.pnlF37)
        Me.ItemLayoutPanel37.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemLayoutPanel37.Location = New System.Drawing.Point(2, 35)
        Me.ItemLayoutPanel37.Name = "ItemLayoutPanel37"
        Me.ItemLayoutPanel37.PanelGradient = CType(resources.GetObject("ItemLayoutPanel37.PanelGradient"), UIComponents.GradientColor)
        Me.ItemLayoutPanel37.Size = New System.Drawing.Size(635, 72)
        Me.ItemLayoutPanel37.TabIndex = 145
        '
        'pbShowDetails37
        '
        Me.pbShowDetails37.Location = New System.Drawing.Point(392, 5)
        Me.pbShowDetails37.Name = "pbShowDetails37"
        Me.pbShowDetails37.Size = New System.Drawing.Size(112, 24)
        Me.pbShowDetails37.TabIndex = 170
        Me.pbShowDetails37.Text = "Show Details"
        Me.pbShowDetails37.ZControlId = 0
        '
        'pbComplaintDetails37
        '
        Me.pbComplaintDetails37.Location = New System.Drawing.Point(520, 4)
        Me.pbComplaintDetails37.Name = "pbComplaintDetails37"
        Me.pbComplaintDetails37.Size = New System.Drawing.Size(104, 24)
        Me.pbComplaintDetails37.TabIndex = 168
        Me.pbComplaintDetails37.Text = "Edit Details"
        Me.pbComplaintDetails37.ZControlId = 0
        '
        'SwLabel125
        '
        Me.SwLabel125.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel125.Location = New System.Drawing.Point(8, 0)
        Me.SwLabel125.Name = "SwLabel125"
        Me.SwLabel125.Size = New System.Drawing.Size(72, 32)
        Me.SwLabel125.TabIndex = 167
        Me.SwLabel125.Text = "Feeling:"
        Me.SwLabel125.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel125.ZControlId = 0
        '
        'SwLabel126
        '
        Me.SwLabel126.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel126.Location = New System.Drawing.Point(536, 32)
        Me.SwLabel126.Name = "SwLabel126"
        Me.SwLabel126.Size = New System.Drawing.Size(112, 32)
        Me.SwLabel126.TabIndex = 166
        Me.SwLabel126.Text = "(Excruciating)"
        Me.SwLabel126.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel126.ZControlId = 0
        '
        'pnlP37
        '
        Me.pnlP37.BackColor = System.Drawing.Color.Transparent
        Me.pnlP37.Controls.Add(Me.SwPanel134)
        Me.pnlP37.Controls.Add(Me.SwPanel135)
        Me.pnlP37.Controls.Add(Me.SwPanel136)
        Me.pnlP37.Controls.Add(Me.SwRadioButton550)
        Me.pnlP37.Controls.Add(Me.SwRadioButton551)
        Me.pnlP37.Controls.Add(Me.SwRadioButton552)
        Me.pnlP37.Controls.Add(Me.SwRadioButton553)
        Me.pnlP37.Controls.Add(Me.SwRadioButton554)
        Me.pnlP37.Controls.Add(Me.SwRadioButton555)
        Me.pnlP37.Controls.Add(Me.SwRadioButton556)
        Me.pnlP37.Controls.Add(Me.SwRadioButton557)
        Me.pnlP37.Controls.Add(Me.SwRadioButton558)
        Me.pnlP37.Controls.Add(Me.SwRadioButton559)
        Me.pnlP37.Controls.Add(Me.SwRadioButton560)
        Me.pnlP37.Location = New System.Drawing.Point(128, 32)
        Me.pnlP37.Name = "pnlP37"
        Me.pnlP37.Size = New System.Drawing.Size(416, 32)
        Me.pnlP37.TabIndex = 165
        Me.pnlP37.ZColumnName = ""
        Me.pnlP37.ZPanelType = 1
        '
        'SwPanel134
        '
        Me.SwPanel134.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwPanel134.Location = New System.Drawing.Point(0, 0)
        Me.SwPanel134.Name = "SwPanel134"
        Me.SwPanel134.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel134.TabIndex = 67
        Me.SwPanel134.ZColumnName = ""
        Me.SwPanel134.ZPanelType = 1
        '
        'SwPanel135
        '
        Me.SwPanel135.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwPanel135.Location = New System.Drawing.Point(144, 0)
        Me.SwPanel135.Name = "SwPanel135"
        Me.SwPanel135.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel135.TabIndex = 169
        Me.SwPanel135.ZColumnName = ""
        Me.SwPanel135.ZPanelType = 1
        '
        'SwPanel136
        '
        Me.SwPanel136.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwPanel136.Location = New System.Drawing.Point(288, 0)
        Me.SwPanel136.Name = "SwPanel136"
        Me.SwPanel136.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel136.TabIndex = 169
        Me.SwPanel136.ZColumnName = ""
        Me.SwPanel136.ZPanelType = 1
        '
        'SwRadioButton550
        '
        Me.SwRadioButton550.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton550.Location = New System.Drawing.Point(296, 0)
        Me.SwRadioButton550.Name = "SwRadioButton550"
        Me.SwRadioButton550.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton550.TabIndex = 64
        Me.SwRadioButton550.Text = "8"
        Me.SwRadioButton550.UseVisualStyleBackColor = False
        Me.SwRadioButton550.ZCheckedColor = -1
        Me.SwRadioButton550.ZColumnName = ""
        Me.SwRadioButton550.ZControlId = 0
        Me.SwRadioButton550.ZDatabaseValue = ""
        Me.SwRadioButton550.ZFamily = 0
        Me.SwRadioButton550.ZIsKey = False
        Me.SwRadioButton550.ZSaveValue = ""
        Me.SwRadioButton550.ZTableName = Nothing
        '
        'SwRadioButton551
        '
        Me.SwRadioButton551.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton551.Location = New System.Drawing.Point(360, 0)
        Me.SwRadioButton551.Name = "SwRadioButton551"
        Me.SwRadioButton551.Size = New System.Drawing.Size(48, 32)
        Me.SwRadioButton551.TabIndex = 66
        Me.SwRadioButton551.Text = "10"
        Me.SwRadioButton551.UseVisualStyleBackColor = False
        Me.SwRadioButton551.ZCheckedColor = -1
        Me.SwRadioButton551.ZColumnName = ""
        Me.SwRadioButton551.ZControlId = 0
        Me.SwRadioButton551.ZDatabaseValue = ""
        Me.SwRadioButton551.ZFamily = 0
        Me.SwRadioButton551.ZIsKey = False
        Me.SwRadioButton551.ZSaveValue = ""
        Me.SwRadioButton551.ZTableName = Nothing
        '
        'SwRadioButton552
        '
        Me.SwRadioButton552.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton552.Location = New System.Drawing.Point(328, 0)
        Me.SwRadioButton552.Name = "SwRadioButton552"
        Me.SwRadioButton552.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton552.TabIndex = 65
        Me.SwRadioButton552.Text = "9"
        Me.SwRadioButton552.UseVisualStyleBackColor = False
        Me.SwRadioButton552.ZCheckedColor = -1
        Me.SwRadioButton552.ZColumnName = ""
        Me.SwRadioButton552.ZControlId = 0
        Me.SwRadioButton552.ZDatabaseValue = ""
        Me.SwRadioButton552.ZFamily = 0
        Me.SwRadioButton552.ZIsKey = False
        Me.SwRadioButton552.ZSaveValue = ""
        Me.SwRadioButton552.ZTableName = Nothing
        '
        'SwRadioButton553
        '
        Me.SwRadioButton553.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton553.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton553.Name = "SwRadioButton553"
        Me.SwRadioButton553.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton553.TabIndex = 60
        Me.SwRadioButton553.Text = "4"
        Me.SwRadioButton553.UseVisualStyleBackColor = False
        Me.SwRadioButton553.ZCheckedColor = -1
        Me.SwRadioButton553.ZColumnName = ""
        Me.SwRadioButton553.ZControlId = 0
        Me.SwRadioButton553.ZDatabaseValue = ""
        Me.SwRadioButton553.ZFamily = 0
        Me.SwRadioButton553.ZIsKey = False
        Me.SwRadioButton553.ZSaveValue = ""
        Me.SwRadioButton553.ZTableName = Nothing
        '
        'SwRadioButton554
        '
        Me.SwRadioButton554.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton554.Location = New System.Drawing.Point(248, 0)
        Me.SwRadioButton554.Name = "SwRadioButton554"
        Me.SwRadioButton554.Size = New System.Drawing.Size(40, 32)
        Me.SwRadioButton554.TabIndex = 63
        Me.SwRadioButton554.Text = "7"
        Me.SwRadioButton554.UseVisualStyleBackColor = False
        Me.SwRadioButton554.ZCheckedColor = -1
        Me.SwRadioButton554.ZColumnName = ""
        Me.SwRadioButton554.ZControlId = 0
        Me.SwRadioButton554.ZDatabaseValue = ""
        Me.SwRadioButton554.ZFamily = 0
        Me.SwRadioButton554.ZIsKey = False
        Me.SwRadioButton554.ZSaveValue = ""
        Me.SwRadioButton554.ZTableName = Nothing
        '
        'SwRadioButton555
        '
        Me.SwRadioButton555.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton555.Location = New System.Drawing.Point(216, 0)
        Me.SwRadioButton555.Name = "SwRadioButton555"
        Me.SwRadioButton555.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton555.TabIndex = 62
        Me.SwRadioButton555.Text = "6"
        Me.SwRadioButton555.UseVisualStyleBackColor = False
        Me.SwRadioButton555.ZCheckedColor = -1
        Me.SwRadioButton555.ZColumnName = ""
        Me.SwRadioButton555.ZControlId = 0
        Me.SwRadioButton555.ZDatabaseValue = ""
        Me.SwRadioButton555.ZFamily = 0
        Me.SwRadioButton555.ZIsKey = False
        Me.SwRadioButton555.ZSaveValue = ""
        Me.SwRadioButton555.ZTableName = Nothing
        '
        'SwRadioButton556
        '
        Me.SwRadioButton556.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton556.Location = New System.Drawing.Point(184, 0)
        Me.SwRadioButton556.Name = "SwRadioButton556"
        Me.SwRadioButton556.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton556.TabIndex = 61
        Me.SwRadioButton556.Text = "5"
        Me.SwRadioButton556.UseVisualStyleBackColor = False
        Me.SwRadioButton556.ZCheckedColor = -1
        Me.SwRadioButton556.ZColumnName = ""
        Me.SwRadioButton556.ZControlId = 0
        Me.SwRadioButton556.ZDatabaseValue = ""
        Me.SwRadioButton556.ZFamily = 0
        Me.SwRadioButton556.ZIsKey = False
        Me.SwRadioButton556.ZSaveValue = ""
        Me.SwRadioButton556.ZTableName = Nothing
        '
        'SwRadioButton557
        '
        Me.SwRadioButton557.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton557.Location = New System.Drawing.Point(40, 0)
        Me.SwRadioButton557.Name = "SwRadioButton557"
        Me.SwRadioButton557.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton557.TabIndex = 57
        Me.SwRadioButton557.Text = "1"
        Me.SwRadioButton557.UseVisualStyleBackColor = False
        Me.SwRadioButton557.ZCheckedColor = -1
        Me.SwRadioButton557.ZColumnName = ""
        Me.SwRadioButton557.ZControlId = 0
        Me.SwRadioButton557.ZDatabaseValue = ""
        Me.SwRadioButton557.ZFamily = 0
        Me.SwRadioButton557.ZIsKey = False
        Me.SwRadioButton557.ZSaveValue = ""
        Me.SwRadioButton557.ZTableName = Nothing
        '
        'SwRadioButton558
        '
        Me.SwRadioButton558.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton558.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton558.Name = "SwRadioButton558"
        Me.SwRadioButton558.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton558.TabIndex = 58
        Me.SwRadioButton558.Text = "2"
        Me.SwRadioButton558.UseVisualStyleBackColor = False
        Me.SwRadioButton558.ZCheckedColor = -1
        Me.SwRadioButton558.ZColumnName = ""
        Me.SwRadioButton558.ZControlId = 0
        Me.SwRadioButton558.ZDatabaseValue = ""
        Me.SwRadioButton558.ZFamily = 0
        Me.SwRadioButton558.ZIsKey = False
        Me.SwRadioButton558.ZSaveValue = ""
        Me.SwRadioButton558.ZTableName = Nothing
        '
        'SwRadioButton559
        '
        Me.SwRadioButton559.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton559.Location = New System.Drawing.Point(8, 0)
        Me.SwRadioButton559.Name = "SwRadioButton559"
        Me.SwRadioButton559.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton559.TabIndex = 60
        Me.SwRadioButton559.Text = "0"
        Me.SwRadioButton559.UseVisualStyleBackColor = False
        Me.SwRadioButton559.ZCheckedColor = -1
        Me.SwRadioButton559.ZColumnName = ""
        Me.SwRadioButton559.ZControlId = 0
        Me.SwRadioButton559.ZDatabaseValue = ""
        Me.SwRadioButton559.ZFamily = 1
        Me.SwRadioButton559.ZIsKey = False
        Me.SwRadioButton559.ZSaveValue = ""
        Me.SwRadioButton559.ZTableName = Nothing
        '
        'SwRadioButton560
        '
        Me.SwRadioButton560.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton560.Location = New System.Drawing.Point(104, 0)
        Me.SwRadioButton560.Name = "SwRadioButton560"
        Me.SwRadioButton560.Size = New System.Drawing.Size(40, 32)
        Me.SwRadioButton560.TabIndex = 59
        Me.SwRadioButton560.Text = "3"
        Me.SwRadioButton560.UseVisualStyleBackColor = False
        Me.SwRadioButton560.ZCheckedColor = -1
        Me.SwRadioButton560.ZColumnName = ""
        Me.SwRadioButton560.ZControlId = 0
        Me.SwRadioButton560.ZDatabaseValue = ""
        Me.SwRadioButton560.ZFamily = 0
        Me.SwRadioButton560.ZIsKey = False
        Me.SwRadioButton560.ZSaveValue = ""
        Me.SwRadioButton560.ZTableName = Nothing
        '
        'SwLabel127
        '
        Me.SwLabel127.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel127.Location = New System.Drawing.Point(8, 32)
        Me.SwLabel127.Name = "SwLabel127"
        Me.SwLabel127.Size = New System.Drawing.Size(104, 32)
        Me.SwLabel127.TabIndex = 164
        Me.SwLabel127.Text = "Pain Today:"
        Me.SwLabel127.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel127.ZControlId = 0
        '
        'pnlF37
        '
        Me.pnlF37.BackColor = System.Drawing.Color.Transparent
        Me.pnlF37.Controls.Add(Me.SwRadioButton561)
        Me.pnlF37.Controls.Add(Me.SwRadioButton562)
        Me.pnlF37.Controls.Add(Me.SwRadioButton563)
        Me.pnlF37.Location = New System.Drawing.Point(136, 0)
        Me.pnlF37.Name = "pnlF37"
        Me.pnlF37.Size = New System.Drawing.Size(232, 32)
        Me.pnlF37.TabIndex = 143
        Me.pnlF37.ZColumnName = ""
        Me.pnlF37.ZPanelType = 1
        '
        'SwRadioButton561
        '
        Me.SwRadioButton561.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton561.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton561.Name = "SwRadioButton561"
        Me.SwRadioButton561.Size = New System.Drawing.Size(77, 32)
        Me.SwRadioButton561.TabIndex = 47
        Me.SwRadioButton561.Text = "Worse"
        Me.SwRadioButton561.UseVisualStyleBackColor = False
        Me.SwRadioButton561.ZCheckedColor = 3
        Me.SwRadioButton561.ZColumnName = ""
        Me.SwRadioButton561.ZControlId = 0
        Me.SwRadioButton561.ZDatabaseValue = "Worse"
        Me.SwRadioButton561.ZFamily = 0
        Me.SwRadioButton561.ZIsKey = False
        Me.SwRadioButton561.ZSaveValue = ""
        Me.SwRadioButton561.ZTableName = Nothing
        '
        'SwRadioButton562
        '
        Me.SwRadioButton562.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton562.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton562.Name = "SwRadioButton562"
        Me.SwRadioButton562.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton562.TabIndex = 46
        Me.SwRadioButton562.Text = "Same"
        Me.SwRadioButton562.UseVisualStyleBackColor = False
        Me.SwRadioButton562.ZCheckedColor = 2
        Me.SwRadioButton562.ZColumnName = ""
        Me.SwRadioButton562.ZControlId = 0
        Me.SwRadioButton562.ZDatabaseValue = "Same"
        Me.SwRadioButton562.ZFamily = 0
        Me.SwRadioButton562.ZIsKey = False
        Me.SwRadioButton562.ZSaveValue = ""
        Me.SwRadioButton562.ZTableName = Nothing
        '
        'SwRadioButton563
        '
        Me.SwRadioButton563.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton563.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton563.Name = "SwRadioButton563"
        Me.SwRadioButton563.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton563.TabIndex = 45
        Me.SwRadioButton563.Text = "Better"
        Me.SwRadioButton563.UseVisualStyleBackColor = False
        Me.SwRadioButton563.ZCheckedColor = 1
        Me.SwRadioButton563.ZColumnName = ""
        Me.SwRadioButton563.ZControlId = 0
        Me.SwRadioButton563.ZDatabaseValue = "Better"
        Me.SwRadioButton563.ZFamily = 1
        Me.SwRadioButton563.ZIsKey = False
        Me.SwRadioButton563.ZSaveValue = ""
        Me.SwRadioButton563.ZTableName = Nothing
        '
        'XpComplaint36
        '
        Me.XpComplaint36.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpComplaint36.AnimationRate = 50
        Me.XpComplaint36.BackColor = System.Drawing.Color.Transparent
        Me.XpComplaint36.CaptionCornerType = UIComponents.CornerType.Top
        Me.XpComplaint36.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint36.CaptionGradient.Start = System.Drawing.Color.White
        Me.XpComplaint36.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint36.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint36.Controls.Add(Me.ItemLayoutPanel36)
        Me.XpComplaint36.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XpComplaint36.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpComplaint36.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpComplaint36.ImageItems.ImageSet = Nothing
        Me.XpComplaint36.Location = New System.Drawing.Point(8, 3664)
        Me.XpComplaint36.Name = "XpComplaint36"
        Me.XpComplaint36.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint36.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint36.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint36.Size = New System.Drawing.Size(639, 100)
        Me.XpComplaint36.TabIndex = 35
        Me.XpComplaint36.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.XpComplaint36.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint36.VertAlignment = System.Drawing.StringAlignment.Center
        '
        'ItemLayoutPanel36
        '
        Me.ItemLayoutPanel36.AutoSize = True
        Me.ItemLayoutPanel36.BackColor = System.Drawing.Color.Transparent
        Me.ItemLayoutPanel36.BackgroundStyle = UIComponents.BackgroundStyle.XpBase
        Me.ItemLayoutPanel36.Controls.Add(Me.pbShowDetails36)
        Me.ItemLayoutPanel36.Controls.Add(Me.pbComplaintDetails36)
        Me.ItemLayoutPanel36.Controls.Add(Me.SwLabel122)
        Me.ItemLayoutPanel36.Controls.Add(Me.SwLabel123)
        Me.ItemLayoutPanel36.Controls.Add(Me.pnlP36)
        Me.ItemLayoutPanel36.Controls.Add(Me.SwLabel124)
        Me.ItemLayoutPanel36.Controls.Add(Me.pnlF36)
        Me.ItemLayoutPanel36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemLayoutPanel36.Location = New System.Drawing.Point(2, 35)
        Me.ItemLayoutPanel36.Name = "ItemLayoutPanel36"
        Me.ItemLayoutPanel36.PanelGradient = CType(resources.GetObject("ItemLayoutPanel36.PanelGradient"), UIComponents.GradientColor)
        Me.ItemLayoutPanel36.Size = New System.Drawing.Size(635, 72)
        Me.ItemLayoutPanel36.TabIndex = 145
        '
        'pbShowDetails36
        '
        Me.pbShowDetails36.Location = New System.Drawing.Point(392, 5)
        Me.pbShowDetails36.Name = "pbShowDetails36"
        Me.pbShowDetails36.Size = New System.Drawing.Size(112, 24)
        Me.pbShowDetails36.TabIndex = 170
        Me.pbShowDetails36.Text = "Show Details"
        Me.pbShowDetails36.ZControlId = 0
        '
        'pbComplaintDetails36
        '
        Me.pbComplaintDetails36.Location = New System.Drawing.Point(520, 4)
        Me.pbComplaintDetails36.Name = "pbComplaintDetails36"
        Me.pbComplaintDetails36.Size = New System.Drawing.Size(104, 24)
        Me.pbComplaintDetails36.TabIndex = 168
        Me.pbComplaintDetails36.Text = "Edit Details"
        Me.pbComplaintDetails36.ZControlId = 0
        '
        'SwLabel122
        '
        Me.SwLabel122.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel122.Location = New System.Drawing.Point(8, 0)
        Me.SwLabel122.Name = "SwLabel122"
        Me.SwLabel122.Size = New System.Drawing.Size(72, 32)
        Me.SwLabel122.TabIndex = 167
        Me.SwLabel122.Text = "Feeling:"
        Me.SwLabel122.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel122.ZControlId = 0
        '
        'SwLabel123
        '
        Me.SwLabel123.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel123.Location = New System.Drawing.Point(536, 32)
        Me.SwLabel123.Name = "SwLabel123"
        Me.SwLabel123.Size = New System.Drawing.Size(112, 32)
        Me.SwLabel123.TabIndex = 166
        Me.SwLabel123.Text = "(Excruciating)"
        Me.SwLabel123.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel123.ZControlId = 0
        '
        'pnlP36
        '
        Me.pnlP36.BackColor = System.Drawing.Color.Transparent
        Me.pnlP36.Controls.Add(Me.SwPanel131)
        Me.pnlP36.Controls.Add(Me.SwPanel132)
        Me.pnlP36.Controls.Add(Me.SwPanel133)
        Me.pnlP36.Controls.Add(Me.SwRadioButton536)
        Me.pnlP36.Controls.Add(Me.SwRadioButton537)
        Me.pnlP36.Controls.Add(Me.SwRadioButton538)
        Me.pnlP36.Controls.Add(Me.SwRadioButton539)
        Me.pnlP36.Controls.Add(Me.SwRadioButton540)
        Me.pnlP36.Controls.Add(Me.SwRadioButton541)
        Me.pnlP36.Controls.Add(Me.SwRadioButton542)
        Me.pnlP36.Controls.Add(Me.SwRadioButton543)
        Me.pnlP36.Controls.Add(Me.SwRadioButton544)
        Me.pnlP36.Controls.Add(Me.SwRadioButton545)
        Me.pnlP36.Controls.Add(Me.SwRadioButton546)
        Me.pnlP36.Location = New System.Drawing.Point(128, 32)
        Me.pnlP36.Name = "pnlP36"
        Me.pnlP36.Size = New System.Drawing.Size(416, 32)
        Me.pnlP36.TabIndex = 165
        Me.pnlP36.ZColumnName = ""
        Me.pnlP36.ZPanelType = 1
        '
        'SwPanel131
        '
        Me.SwPanel131.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwPanel131.Location = New System.Drawing.Point(0, 0)
        Me.SwPanel131.Name = "SwPanel131"
        Me.SwPanel131.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel131.TabIndex = 67
        Me.SwPanel131.ZColumnName = ""
        Me.SwPanel131.ZPanelType = 1
        '
        'SwPanel132
        '
        Me.SwPanel132.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwPanel132.Location = New System.Drawing.Point(144, 0)
        Me.SwPanel132.Name = "SwPanel132"
        Me.SwPanel132.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel132.TabIndex = 169
        Me.SwPanel132.ZColumnName = ""
        Me.SwPanel132.ZPanelType = 1
        '
        'SwPanel133
        '
        Me.SwPanel133.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwPanel133.Location = New System.Drawing.Point(288, 0)
        Me.SwPanel133.Name = "SwPanel133"
        Me.SwPanel133.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel133.TabIndex = 169
        Me.SwPanel133.ZColumnName = ""
        Me.SwPanel133.ZPanelType = 1
        '
        'SwRadioButton536
        '
        Me.SwRadioButton536.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton536.Location = New System.Drawing.Point(296, 0)
        Me.SwRadioButton536.Name = "SwRadioButton536"
    End Sub

#End Region

End Class
