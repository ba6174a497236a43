Partial Public Class SOAPSubjective
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SOAPSubjective))
        Me.pnlP46.Controls.Add(Me.SwPanel161)
        Me.pnlP46.Controls.Add(Me.SwPanel162)
        Me.pnlP46.Controls.Add(Me.SwPanel163)
        Me.pnlP46.Controls.Add(Me.SwRadioButton676)
        Me.pnlP46.Controls.Add(Me.SwRadioButton677)
        Me.pnlP46.Controls.Add(Me.SwRadioButton678)
        Me.pnlP46.Controls.Add(Me.SwRadioButton679)
        Me.pnlP46.Controls.Add(Me.SwRadioButton680)
        Me.pnlP46.Controls.Add(Me.SwRadioButton681)
        Me.pnlP46.Controls.Add(Me.SwRadioButton682)
        Me.pnlP46.Controls.Add(Me.SwRadioButton683)
        Me.pnlP46.Controls.Add(Me.SwRadioButton684)
        Me.pnlP46.Controls.Add(Me.SwRadioButton685)
        Me.pnlP46.Controls.Add(Me.SwRadioButton686)
        Me.pnlP46.Location = New System.Drawing.Point(128, 32)
        Me.pnlP46.Name = "pnlP46"
        Me.pnlP46.Size = New System.Drawing.Size(416, 32)
        Me.pnlP46.TabIndex = 165
        Me.pnlP46.ZColumnName = ""
        Me.pnlP46.ZPanelType = 1
        '
        'SwPanel161
        '
        Me.SwPanel161.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwPanel161.Location = New System.Drawing.Point(0, 0)
        Me.SwPanel161.Name = "SwPanel161"
        Me.SwPanel161.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel161.TabIndex = 67
        Me.SwPanel161.ZColumnName = ""
        Me.SwPanel161.ZPanelType = 1
        '
        'SwPanel162
        '
        Me.SwPanel162.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwPanel162.Location = New System.Drawing.Point(144, 0)
        Me.SwPanel162.Name = "SwPanel162"
        Me.SwPanel162.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel162.TabIndex = 169
        Me.SwPanel162.ZColumnName = ""
        Me.SwPanel162.ZPanelType = 1
        '
        'SwPanel163
        '
        Me.SwPanel163.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwPanel163.Location = New System.Drawing.Point(288, 0)
        Me.SwPanel163.Name = "SwPanel163"
        Me.SwPanel163.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel163.TabIndex = 169
        Me.SwPanel163.ZColumnName = ""
        Me.SwPanel163.ZPanelType = 1
        '
        'SwRadioButton676
        '
        Me.SwRadioButton676.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton676.Location = New System.Drawing.Point(296, 0)
        Me.SwRadioButton676.Name = "SwRadioButton676"
        Me.SwRadioButton676.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton676.TabIndex = 64
        Me.SwRadioButton676.Text = "8"
        Me.SwRadioButton676.UseVisualStyleBackColor = False
        Me.SwRadioButton676.ZCheckedColor = -1
        Me.SwRadioButton676.ZColumnName = ""
        Me.SwRadioButton676.ZControlId = 0
        Me.SwRadioButton676.ZDatabaseValue = ""
        Me.SwRadioButton676.ZFamily = 0
        Me.SwRadioButton676.ZIsKey = False
        Me.SwRadioButton676.ZSaveValue = ""
        Me.SwRadioButton676.ZTableName = Nothing
        '
        'SwRadioButton677
        '
        Me.SwRadioButton677.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton677.Location = New System.Drawing.Point(360, 0)
        Me.SwRadioButton677.Name = "SwRadioButton677"
        Me.SwRadioButton677.Size = New System.Drawing.Size(48, 32)
        Me.SwRadioButton677.TabIndex = 66
        Me.SwRadioButton677.Text = "10"
        Me.SwRadioButton677.UseVisualStyleBackColor = False
        Me.SwRadioButton677.ZCheckedColor = -1
        Me.SwRadioButton677.ZColumnName = ""
        Me.SwRadioButton677.ZControlId = 0
        Me.SwRadioButton677.ZDatabaseValue = ""
        Me.SwRadioButton677.ZFamily = 0
        Me.SwRadioButton677.ZIsKey = False
        Me.SwRadioButton677.ZSaveValue = ""
        Me.SwRadioButton677.ZTableName = Nothing
        '
        'SwRadioButton678
        '
        Me.SwRadioButton678.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton678.Location = New System.Drawing.Point(328, 0)
        Me.SwRadioButton678.Name = "SwRadioButton678"
        Me.SwRadioButton678.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton678.TabIndex = 65
        Me.SwRadioButton678.Text = "9"
        Me.SwRadioButton678.UseVisualStyleBackColor = False
        Me.SwRadioButton678.ZCheckedColor = -1
        Me.SwRadioButton678.ZColumnName = ""
        Me.SwRadioButton678.ZControlId = 0
        Me.SwRadioButton678.ZDatabaseValue = ""
        Me.SwRadioButton678.ZFamily = 0
        Me.SwRadioButton678.ZIsKey = False
        Me.SwRadioButton678.ZSaveValue = ""
        Me.SwRadioButton678.ZTableName = Nothing
        '
        'SwRadioButton679
        '
        Me.SwRadioButton679.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton679.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton679.Name = "SwRadioButton679"
        Me.SwRadioButton679.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton679.TabIndex = 60
        Me.SwRadioButton679.Text = "4"
        Me.SwRadioButton679.UseVisualStyleBackColor = False
        Me.SwRadioButton679.ZCheckedColor = -1
        Me.SwRadioButton679.ZColumnName = ""
        Me.SwRadioButton679.ZControlId = 0
        Me.SwRadioButton679.ZDatabaseValue = ""
        Me.SwRadioButton679.ZFamily = 0
        Me.SwRadioButton679.ZIsKey = False
        Me.SwRadioButton679.ZSaveValue = ""
        Me.SwRadioButton679.ZTableName = Nothing
        '
        'SwRadioButton680
        '
        Me.SwRadioButton680.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton680.Location = New System.Drawing.Point(248, 0)
        Me.SwRadioButton680.Name = "SwRadioButton680"
        Me.SwRadioButton680.Size = New System.Drawing.Size(40, 32)
        Me.SwRadioButton680.TabIndex = 63
        Me.SwRadioButton680.Text = "7"
        Me.SwRadioButton680.UseVisualStyleBackColor = False
        Me.SwRadioButton680.ZCheckedColor = -1
        Me.SwRadioButton680.ZColumnName = ""
        Me.SwRadioButton680.ZControlId = 0
        Me.SwRadioButton680.ZDatabaseValue = ""
        Me.SwRadioButton680.ZFamily = 0
        Me.SwRadioButton680.ZIsKey = False
        Me.SwRadioButton680.ZSaveValue = ""
        Me.SwRadioButton680.ZTableName = Nothing
        '
        'SwRadioButton681
        '
        Me.SwRadioButton681.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton681.Location = New System.Drawing.Point(216, 0)
        Me.SwRadioButton681.Name = "SwRadioButton681"
        Me.SwRadioButton681.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton681.TabIndex = 62
        Me.SwRadioButton681.Text = "6"
        Me.SwRadioButton681.UseVisualStyleBackColor = False
        Me.SwRadioButton681.ZCheckedColor = -1
        Me.SwRadioButton681.ZColumnName = ""
        Me.SwRadioButton681.ZControlId = 0
        Me.SwRadioButton681.ZDatabaseValue = ""
        Me.SwRadioButton681.ZFamily = 0
        Me.SwRadioButton681.ZIsKey = False
        Me.SwRadioButton681.ZSaveValue = ""
        Me.SwRadioButton681.ZTableName = Nothing
        '
        'SwRadioButton682
        '
        Me.SwRadioButton682.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton682.Location = New System.Drawing.Point(184, 0)
        Me.SwRadioButton682.Name = "SwRadioButton682"
        Me.SwRadioButton682.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton682.TabIndex = 61
        Me.SwRadioButton682.Text = "5"
        Me.SwRadioButton682.UseVisualStyleBackColor = False
        Me.SwRadioButton682.ZCheckedColor = -1
        Me.SwRadioButton682.ZColumnName = ""
        Me.SwRadioButton682.ZControlId = 0
        Me.SwRadioButton682.ZDatabaseValue = ""
        Me.SwRadioButton682.ZFamily = 0
        Me.SwRadioButton682.ZIsKey = False
        Me.SwRadioButton682.ZSaveValue = ""
        Me.SwRadioButton682.ZTableName = Nothing
        '
        'SwRadioButton683
        '
        Me.SwRadioButton683.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton683.Location = New System.Drawing.Point(40, 0)
        Me.SwRadioButton683.Name = "SwRadioButton683"
        Me.SwRadioButton683.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton683.TabIndex = 57
        Me.SwRadioButton683.Text = "1"
        Me.SwRadioButton683.UseVisualStyleBackColor = False
        Me.SwRadioButton683.ZCheckedColor = -1
        Me.SwRadioButton683.ZColumnName = ""
        Me.SwRadioButton683.ZControlId = 0
        Me.SwRadioButton683.ZDatabaseValue = ""
        Me.SwRadioButton683.ZFamily = 0
        Me.SwRadioButton683.ZIsKey = False
        Me.SwRadioButton683.ZSaveValue = ""
        Me.SwRadioButton683.ZTableName = Nothing
        '
        'SwRadioButton684
        '
        Me.SwRadioButton684.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton684.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton684.Name = "SwRadioButton684"
        Me.SwRadioButton684.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton684.TabIndex = 58
        Me.SwRadioButton684.Text = "2"
        Me.SwRadioButton684.UseVisualStyleBackColor = False
        Me.SwRadioButton684.ZCheckedColor = -1
        Me.SwRadioButton684.ZColumnName = ""
        Me.SwRadioButton684.ZControlId = 0
        Me.SwRadioButton684.ZDatabaseValue = ""
        Me.SwRadioButton684.ZFamily = 0
        Me.SwRadioButton684.ZIsKey = False
        Me.SwRadioButton684.ZSaveValue = ""
        Me.SwRadioButton684.ZTableName = Nothing
        '
        'SwRadioButton685
        '
        Me.SwRadioButton685.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton685.Location = New System.Drawing.Point(8, 0)
        Me.SwRadioButton685.Name = "SwRadioButton685"
        Me.SwRadioButton685.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton685.TabIndex = 60
        Me.SwRadioButton685.Text = "0"
        Me.SwRadioButton685.UseVisualStyleBackColor = False
        Me.SwRadioButton685.ZCheckedColor = -1
        Me.SwRadioButton685.ZColumnName = ""
        Me.SwRadioButton685.ZControlId = 0
        Me.SwRadioButton685.ZDatabaseValue = ""
        Me.SwRadioButton685.ZFamily = 1
        Me.SwRadioButton685.ZIsKey = False
        Me.SwRadioButton685.ZSaveValue = ""
        Me.SwRadioButton685.ZTableName = Nothing
        '
        'SwRadioButton686
        '
        Me.SwRadioButton686.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton686.Location = New System.Drawing.Point(104, 0)
        Me.SwRadioButton686.Name = "SwRadioButton686"
        Me.SwRadioButton686.Size = New System.Drawing.Size(40, 32)
        Me.SwRadioButton686.TabIndex = 59
        Me.SwRadioButton686.Text = "3"
        Me.SwRadioButton686.UseVisualStyleBackColor = False
        Me.SwRadioButton686.ZCheckedColor = -1
        Me.SwRadioButton686.ZColumnName = ""
        Me.SwRadioButton686.ZControlId = 0
        Me.SwRadioButton686.ZDatabaseValue = ""
        Me.SwRadioButton686.ZFamily = 0
        Me.SwRadioButton686.ZIsKey = False
        Me.SwRadioButton686.ZSaveValue = ""
        Me.SwRadioButton686.ZTableName = Nothing
        '
        'SwLabel154
        '
        Me.SwLabel154.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel154.Location = New System.Drawing.Point(8, 32)
        Me.SwLabel154.Name = "SwLabel154"
        Me.SwLabel154.Size = New System.Drawing.Size(104, 32)
        Me.SwLabel154.TabIndex = 164
        Me.SwLabel154.Text = "Pain Today:"
        Me.SwLabel154.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel154.ZControlId = 0
        '
        'pnlF46
        '
        Me.pnlF46.BackColor = System.Drawing.Color.Transparent
        Me.pnlF46.Controls.Add(Me.SwRadioButton687)
        Me.pnlF46.Controls.Add(Me.SwRadioButton688)
        Me.pnlF46.Controls.Add(Me.SwRadioButton689)
        Me.pnlF46.Location = New System.Drawing.Point(136, 0)
        Me.pnlF46.Name = "pnlF46"
        Me.pnlF46.Size = New System.Drawing.Size(232, 32)
        Me.pnlF46.TabIndex = 143
        Me.pnlF46.ZColumnName = ""
        Me.pnlF46.ZPanelType = 1
        '
        'SwRadioButton687
        '
        Me.SwRadioButton687.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton687.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton687.Name = "SwRadioButton687"
        Me.SwRadioButton687.Size = New System.Drawing.Size(77, 32)
        Me.SwRadioButton687.TabIndex = 47
        Me.SwRadioButton687.Text = "Worse"
        Me.SwRadioButton687.UseVisualStyleBackColor = False
        Me.SwRadioButton687.ZCheckedColor = 3
        Me.SwRadioButton687.ZColumnName = ""
        Me.SwRadioButton687.ZControlId = 0
        Me.SwRadioButton687.ZDatabaseValue = "Worse"
        Me.SwRadioButton687.ZFamily = 0
        Me.SwRadioButton687.ZIsKey = False
        Me.SwRadioButton687.ZSaveValue = ""
        Me.SwRadioButton687.ZTableName = Nothing
        '
        'SwRadioButton688
        '
        Me.SwRadioButton688.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton688.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton688.Name = "SwRadioButton688"
        Me.SwRadioButton688.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton688.TabIndex = 46
        Me.SwRadioButton688.Text = "Same"
        Me.SwRadioButton688.UseVisualStyleBackColor = False
        Me.SwRadioButton688.ZCheckedColor = 2
        Me.SwRadioButton688.ZColumnName = ""
        Me.SwRadioButton688.ZControlId = 0
        Me.SwRadioButton688.ZDatabaseValue = "Same"
        Me.SwRadioButton688.ZFamily = 0
        Me.SwRadioButton688.ZIsKey = False
        Me.SwRadioButton688.ZSaveValue = ""
        Me.SwRadioButton688.ZTableName = Nothing
        '
        'SwRadioButton689
        '
        Me.SwRadioButton689.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton689.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton689.Name = "SwRadioButton689"
        Me.SwRadioButton689.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton689.TabIndex = 45
        Me.SwRadioButton689.Text = "Better"
        Me.SwRadioButton689.UseVisualStyleBackColor = False
        Me.SwRadioButton689.ZCheckedColor = 1
        Me.SwRadioButton689.ZColumnName = ""
        Me.SwRadioButton689.ZControlId = 0
        Me.SwRadioButton689.ZDatabaseValue = "Better"
        Me.SwRadioButton689.ZFamily = 1
        Me.SwRadioButton689.ZIsKey = False
        Me.SwRadioButton689.ZSaveValue = ""
        Me.SwRadioButton689.ZTableName = Nothing
        '
        'XpComplaint45
        '
        Me.XpComplaint45.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpComplaint45.AnimationRate = 50
        Me.XpComplaint45.BackColor = System.Drawing.Color.Transparent
        Me.XpComplaint45.CaptionCornerType = CType(3, UIComponents.CornerType)
        Me.XpComplaint45.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint45.CaptionGradient.Start = System.Drawing.Color.White
        Me.XpComplaint45.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint45.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint45.Controls.Add(Me.ItemLayoutPanel45)
        Me.XpComplaint45.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XpComplaint45.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpComplaint45.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpComplaint45.ImageItems.ImageSet = Nothing
        Me.XpComplaint45.Location = New System.Drawing.Point(8, 4600)
        Me.XpComplaint45.Name = "XpComplaint45"
        Me.XpComplaint45.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint45.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint45.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint45.Size = New System.Drawing.Size(639, 100)
        Me.XpComplaint45.TabIndex = 44
        Me.XpComplaint45.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.XpComplaint45.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint45.VertAlignment = System.Drawing.StringAlignment.Center
        '
        'ItemLayoutPanel45
        '
        Me.ItemLayoutPanel45.AutoSize = True
        Me.ItemLayoutPanel45.BackColor = System.Drawing.Color.Transparent
        Me.ItemLayoutPanel45.BackgroundStyle = UIComponents.BackgroundStyle.Style1
        Me.ItemLayoutPanel45.Controls.Add(Me.pbShowDetails45)
        Me.ItemLayoutPanel45.Controls.Add(Me.pbComplaintDetails45)
        Me.ItemLayoutPanel45.Controls.Add(Me.SwLabel149)
        Me.ItemLayoutPanel45.Controls.Add(Me.SwLabel150)
        Me.ItemLayoutPanel45.Controls.Add(Me.pnlP45)
        Me.ItemLayoutPanel45.Controls.Add(Me.SwLabel151)
        Me.ItemLayoutPanel45.Controls.Add(Me.pnlF45)
        Me.ItemLayoutPanel45.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemLayoutPanel45.Location = New System.Drawing.Point(2, 35)
        Me.ItemLayoutPanel45.Name = "ItemLayoutPanel45"
        Me.ItemLayoutPanel45.PanelGradient = CType(resources.GetObject("ItemLayoutPanel45.PanelGradient"), UIComponents.GradientColor)
        Me.ItemLayoutPanel45.Size = New System.Drawing.Size(635, 72)
        Me.ItemLayoutPanel45.TabIndex = 145
        '
        'pbShowDetails45
        '
        Me.pbShowDetails45.Location = New System.Drawing.Point(392, 5)
        Me.pbShowDetails45.Name = "pbShowDetails45"
        Me.pbShowDetails45.Size = New System.Drawing.Size(112, 24)
        Me.pbShowDetails45.TabIndex = 170
        Me.pbShowDetails45.Text = "Show Details"
        Me.pbShowDetails45.ZControlId = 0
        '
        'pbComplaintDetails45
        '
        Me.pbComplaintDetails45.Location = New System.Drawing.Point(520, 4)
        Me.pbComplaintDetails45.Name = "pbComplaintDetails45"
        Me.pbComplaintDetails45.Size = New System.Drawing.Size(104, 24)
        Me.pbComplaintDetails45.TabIndex = 168
        Me.pbComplaintDetails45.Text = "Edit Details"
        Me.pbComplaintDetails45.ZControlId = 0
        '
        'SwLabel149
        '
        Me.SwLabel149.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel149.Location = New System.Drawing.Point(8, 0)
        Me.SwLabel149.Name = "SwLabel149"
        Me.SwLabel149.Size = New System.Drawing.Size(72, 32)
        Me.SwLabel149.TabIndex = 167
        Me.SwLabel149.Text = "Feeling:"
        Me.SwLabel149.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel149.ZControlId = 0
        '
        'SwLabel150
        '
        Me.SwLabel150.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel150.Location = New System.Drawing.Point(536, 32)
        Me.SwLabel150.Name = "SwLabel150"
        Me.SwLabel150.Size = New System.Drawing.Size(112, 32)
        Me.SwLabel150.TabIndex = 166
        Me.SwLabel150.Text = "(Excruciating)"
        Me.SwLabel150.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel150.ZControlId = 0
        '
        'pnlP45
        '
        Me.pnlP45.BackColor = System.Drawing.Color.Transparent
        Me.pnlP45.Controls.Add(Me.SwPanel158)
        Me.pnlP45.Controls.Add(Me.SwPanel159)
        Me.pnlP45.Controls.Add(Me.SwPanel160)
        Me.pnlP45.Controls.Add(Me.SwRadioButton662)
        Me.pnlP45.Controls.Add(Me.SwRadioButton663)
        Me.pnlP45.Controls.Add(Me.SwRadioButton664)
        Me.pnlP45.Controls.Add(Me.SwRadioButton665)
        Me.pnlP45.Controls.Add(Me.SwRadioButton666)
        Me.pnlP45.Controls.Add(Me.SwRadioButton667)
        Me.pnlP45.Controls.Add(Me.SwRadioButton668)
        Me.pnlP45.Controls.Add(Me.SwRadioButton669)
        Me.pnlP45.Controls.Add(Me.SwRadioButton670)
        Me.pnlP45.Controls.Add(Me.SwRadioButton671)
        Me.pnlP45.Controls.Add(Me.SwRadioButton672)
        Me.pnlP45.Location = New System.Drawing.Point(128, 32)
        Me.pnlP45.Name = "pnlP45"
        Me.pnlP45.Size = New System.Drawing.Size(416, 32)
        Me.pnlP45.TabIndex = 165
        Me.pnlP45.ZColumnName = ""
        Me.pnlP45.ZPanelType = 1
        '
        'SwPanel158
        '
        Me.SwPanel158.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwPanel158.Location = New System.Drawing.Point(0, 0)
        Me.SwPanel158.Name = "SwPanel158"
        Me.SwPanel158.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel158.TabIndex = 67
        Me.SwPanel158.ZColumnName = ""
        Me.SwPanel158.ZPanelType = 1
        '
        'SwPanel159
        '
        Me.SwPanel159.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwPanel159.Location = New System.Drawing.Point(144, 0)
        Me.SwPanel159.Name = "SwPanel159"
        Me.SwPanel159.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel159.TabIndex = 169
        Me.SwPanel159.ZColumnName = ""
        Me.SwPanel159.ZPanelType = 1
        '
        'SwPanel160
        '
        Me.SwPanel160.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwPanel160.Location = New System.Drawing.Point(288, 0)
        Me.SwPanel160.Name = "SwPanel160"
        Me.SwPanel160.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel160.TabIndex = 169
        Me.SwPanel160.ZColumnName = ""
        Me.SwPanel160.ZPanelType = 1
        '
        'SwRadioButton662
        '
        Me.SwRadioButton662.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton662.Location = New System.Drawing.Point(296, 0)
        Me.SwRadioButton662.Name = "SwRadioButton662"
        Me.SwRadioButton662.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton662.TabIndex = 64
        Me.SwRadioButton662.Text = "8"
        Me.SwRadioButton662.UseVisualStyleBackColor = False
        Me.SwRadioButton662.ZCheckedColor = -1
        Me.SwRadioButton662.ZColumnName = ""
        Me.SwRadioButton662.ZControlId = 0
        Me.SwRadioButton662.ZDatabaseValue = ""
        Me.SwRadioButton662.ZFamily = 0
        Me.SwRadioButton662.ZIsKey = False
        Me.SwRadioButton662.ZSaveValue = ""
        Me.SwRadioButton662.ZTableName = Nothing
        '
        'SwRadioButton663
        '
        Me.SwRadioButton663.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton663.Location = New System.Drawing.Point(360, 0)
        Me.SwRadioButton663.Name = "SwRadioButton663"
        Me.SwRadioButton663.Size = New System.Drawing.Size(48, 32)
        Me.SwRadioButton663.TabIndex = 66
        Me.SwRadioButton663.Text = "10"
        Me.SwRadioButton663.UseVisualStyleBackColor = False
        Me.SwRadioButton663.ZCheckedColor = -1
        Me.SwRadioButton663.ZColumnName = ""
        Me.SwRadioButton663.ZControlId = 0
        Me.SwRadioButton663.ZDatabaseValue = ""
        Me.SwRadioButton663.ZFamily = 0
        Me.SwRadioButton663.ZIsKey = False
        Me.SwRadioButton663.ZSaveValue = ""
        Me.SwRadioButton663.ZTableName = Nothing
        '
        'SwRadioButton664
        '
        Me.SwRadioButton664.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton664.Location = New System.Drawing.Point(328, 0)
        Me.SwRadioButton664.Name = "SwRadioButton664"
        Me.SwRadioButton664.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton664.TabIndex = 65
        Me.SwRadioButton664.Text = "9"
        Me.SwRadioButton664.UseVisualStyleBackColor = False
        Me.SwRadioButton664.ZCheckedColor = -1
        Me.SwRadioButton664.ZColumnName = ""
        Me.SwRadioButton664.ZControlId = 0
        Me.SwRadioButton664.ZDatabaseValue = ""
        Me.SwRadioButton664.ZFamily = 0
        Me.SwRadioButton664.ZIsKey = False
        Me.SwRadioButton664.ZSaveValue = ""
        Me.SwRadioButton664.ZTableName = Nothing
        '
        'SwRadioButton665
        '
        Me.SwRadioButton665.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton665.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton665.Name = "SwRadioButton665"
        Me.SwRadioButton665.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton665.TabIndex = 60
        Me.SwRadioButton665.Text = "4"
        Me.SwRadioButton665.UseVisualStyleBackColor = False
        Me.SwRadioButton665.ZCheckedColor = -1
        Me.SwRadioButton665.ZColumnName = ""
        Me.SwRadioButton665.ZControlId = 0
        Me.SwRadioButton665.ZDatabaseValue = ""
        Me.SwRadioButton665.ZFamily = 0
        Me.SwRadioButton665.ZIsKey = False
        Me.SwRadioButton665.ZSaveValue = ""
        Me.SwRadioButton665.ZTableName = Nothing
        '
        'SwRadioButton666
        '
        Me.SwRadioButton666.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton666.Location = New System.Drawing.Point(248, 0)
        Me.SwRadioButton666.Name = "SwRadioButton666"
        Me.SwRadioButton666.Size = New System.Drawing.Size(40, 32)
        Me.SwRadioButton666.TabIndex = 63
        Me.SwRadioButton666.Text = "7"
        Me.SwRadioButton666.UseVisualStyleBackColor = False
        Me.SwRadioButton666.ZCheckedColor = -1
        Me.SwRadioButton666.ZColumnName = ""
        Me.SwRadioButton666.ZControlId = 0
        Me.SwRadioButton666.ZDatabaseValue = ""
        Me.SwRadioButton666.ZFamily = 0
        Me.SwRadioButton666.ZIsKey = False
        Me.SwRadioButton666.ZSaveValue = ""
        Me.SwRadioButton666.ZTableName = Nothing
        '
        'SwRadioButton667
        '
        Me.SwRadioButton667.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton667.Location = New System.Drawing.Point(216, 0)
        Me.SwRadioButton667.Name = "SwRadioButton667"
        Me.SwRadioButton667.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton667.TabIndex = 62
        Me.SwRadioButton667.Text = "6"
        Me.SwRadioButton667.UseVisualStyleBackColor = False
        Me.SwRadioButton667.ZCheckedColor = -1
        Me.SwRadioButton667.ZColumnName = ""
        Me.SwRadioButton667.ZControlId = 0
        Me.SwRadioButton667.ZDatabaseValue = ""
        Me.SwRadioButton667.ZFamily = 0
        Me.SwRadioButton667.ZIsKey = False
        Me.SwRadioButton667.ZSaveValue = ""
        Me.SwRadioButton667.ZTableName = Nothing
        '
        'SwRadioButton668
        '
        Me.SwRadioButton668.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton668.Location = New System.Drawing.Point(184, 0)
        Me.SwRadioButton668.Name = "SwRadioButton668"
        Me.SwRadioButton668.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton668.TabIndex = 61
        Me.SwRadioButton668.Text = "5"
        Me.SwRadioButton668.UseVisualStyleBackColor = False
        Me.SwRadioButton668.ZCheckedColor = -1
        Me.SwRadioButton668.ZColumnName = ""
        Me.SwRadioButton668.ZControlId = 0
        Me.SwRadioButton668.ZDatabaseValue = ""
        Me.SwRadioButton668.ZFamily = 0
        Me.SwRadioButton668.ZIsKey = False
        Me.SwRadioButton668.ZSaveValue = ""
        Me.SwRadioButton668.ZTableName = Nothing
        '
        'SwRadioButton669
        '
        Me.SwRadioButton669.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton669.Location = New System.Drawing.Point(40, 0)
        Me.SwRadioButton669.Name = "SwRadioButton669"
        Me.SwRadioButton669.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton669.TabIndex = 57
        Me.SwRadioButton669.Text = "1"
        Me.SwRadioButton669.UseVisualStyleBackColor = False
        Me.SwRadioButton669.ZCheckedColor = -1
        Me.SwRadioButton669.ZColumnName = ""
        Me.SwRadioButton669.ZControlId = 0
        Me.SwRadioButton669.ZDatabaseValue = ""
        Me.SwRadioButton669.ZFamily = 0
        Me.SwRadioButton669.ZIsKey = False
        Me.SwRadioButton669.ZSaveValue = ""
        Me.SwRadioButton669.ZTableName = Nothing
        '
        'SwRadioButton670
        '
        Me.SwRadioButton670.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton670.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton670.Name = "SwRadioButton670"
        Me.SwRadioButton670.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton670.TabIndex = 58
        Me.SwRadioButton670.Text = "2"
        Me.SwRadioButton670.UseVisualStyleBackColor = False
        Me.SwRadioButton670.ZCheckedColor = -1
        Me.SwRadioButton670.ZColumnName = ""
        Me.SwRadioButton670.ZControlId = 0
        Me.SwRadioButton670.ZDatabaseValue = ""
        Me.SwRadioButton670.ZFamily = 0
        Me.SwRadioButton670.ZIsKey = False
        Me.SwRadioButton670.ZSaveValue = ""
        Me.SwRadioButton670.ZTableName = Nothing
        '
        'SwRadioButton671
        '
        Me.SwRadioButton671.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton671.Location = New System.Drawing.Point(8, 0)
        Me.SwRadioButton671.Name = "SwRadioButton671"
        Me.SwRadioButton671.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton671.TabIndex = 60
        Me.SwRadioButton671.Text = "0"
        Me.SwRadioButton671.UseVisualStyleBackColor = False
        Me.SwRadioButton671.ZCheckedColor = -1
        Me.SwRadioButton671.ZColumnName = ""
        Me.SwRadioButton671.ZControlId = 0
        Me.SwRadioButton671.ZDatabaseValue = ""
        Me.SwRadioButton671.ZFamily = 1
        Me.SwRadioButton671.ZIsKey = False
        Me.SwRadioButton671.ZSaveValue = ""
        Me.SwRadioButton671.ZTableName = Nothing
        '
        'SwRadioButton672
        '
        Me.SwRadioButton672.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton672.Location = New System.Drawing.Point(104, 0)
        Me.SwRadioButton672.Name = "SwRadioButton672"
        Me.SwRadioButton672.Size = New System.Drawing.Size(40, 32)
        Me.SwRadioButton672.TabIndex = 59
        Me.SwRadioButton672.Text = "3"
        Me.SwRadioButton672.UseVisualStyleBackColor = False
        Me.SwRadioButton672.ZCheckedColor = -1
        Me.SwRadioButton672.ZColumnName = ""
        Me.SwRadioButton672.ZControlId = 0
        Me.SwRadioButton672.ZDatabaseValue = ""
        Me.SwRadioButton672.ZFamily = 0
        Me.SwRadioButton672.ZIsKey = False
        Me.SwRadioButton672.ZSaveValue = ""
        Me.SwRadioButton672.ZTableName = Nothing
        '
        'SwLabel151
        '
        Me.SwLabel151.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel151.Location = New System.Drawing.Point(8, 32)
        Me.SwLabel151.Name = "SwLabel151"
        Me.SwLabel151.Size = New System.Drawing.Size(104, 32)
        Me.SwLabel151.TabIndex = 164
        Me.SwLabel151.Text = "Pain Today:"
        Me.SwLabel151.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel151.ZControlId = 0
        '
        'pnlF45
        '
        Me.pnlF45.BackColor = System.Drawing.Color.Transparent
        Me.pnlF45.Controls.Add(Me.SwRadioButton673)
        Me.pnlF45.Controls.Add(Me.SwRadioButton674)
        Me.pnlF45.Controls.Add(Me.SwRadioButton675)
        Me.pnlF45.Location = New System.Drawing.Point(136, 0)
        Me.pnlF45.Name = "pnlF45"
        Me.pnlF45.Size = New System.Drawing.Size(232, 32)
        Me.pnlF45.TabIndex = 143
        Me.pnlF45.ZColumnName = ""
        Me.pnlF45.ZPanelType = 1
        '
        'SwRadioButton673
        '
        Me.SwRadioButton673.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton673.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton673.Name = "SwRadioButton673"
        Me.SwRadioButton673.Size = New System.Drawing.Size(77, 32)
        Me.SwRadioButton673.TabIndex = 47
        Me.SwRadioButton673.Text = "Worse"
        Me.SwRadioButton673.UseVisualStyleBackColor = False
        Me.SwRadioButton673.ZCheckedColor = 3
        Me.SwRadioButton673.ZColumnName = ""
        Me.SwRadioButton673.ZControlId = 0
        Me.SwRadioButton673.ZDatabaseValue = "Worse"
        Me.SwRadioButton673.ZFamily = 0
        Me.SwRadioButton673.ZIsKey = False
        Me.SwRadioButton673.ZSaveValue = ""
        Me.SwRadioButton673.ZTableName = Nothing
        '
        'SwRadioButton674
        '
        Me.SwRadioButton674.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton674.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton674.Name = "SwRadioButton674"
        Me.SwRadioButton674.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton674.TabIndex = 46
        Me.SwRadioButton674.Text = "Same"
        Me.SwRadioButton674.UseVisualStyleBackColor = False
        Me.SwRadioButton674.ZCheckedColor = 2
        Me.SwRadioButton674.ZColumnName = ""
        Me.SwRadioButton674.ZControlId = 0
        Me.SwRadioButton674.ZDatabaseValue = "Same"
        Me.SwRadioButton674.ZFamily = 0
        Me.SwRadioButton674.ZIsKey = False
        Me.SwRadioButton674.ZSaveValue = ""
        Me.SwRadioButton674.ZTableName = Nothing
        '
        'SwRadioButton675
        '
        Me.SwRadioButton675.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton675.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton675.Name = "SwRadioButton675"
        Me.SwRadioButton675.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton675.TabIndex = 45
        Me.SwRadioButton675.Text = "Better"
        Me.SwRadioButton675.UseVisualStyleBackColor = False
        Me.SwRadioButton675.ZCheckedColor = 1
        Me.SwRadioButton675.ZColumnName = ""
        Me.SwRadioButton675.ZControlId = 0
        Me.SwRadioButton675.ZDatabaseValue = "Better"
        Me.SwRadioButton675.ZFamily = 1
        Me.SwRadioButton675.ZIsKey = False
        Me.SwRadioButton675.ZSaveValue = ""
        Me.SwRadioButton675.ZTableName = Nothing
        '
        'XpComplaint44
        '
        Me.XpComplaint44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpComplaint44.AnimationRate = 50
        Me.XpComplaint44.BackColor = System.Drawing.Color.Transparent
        Me.XpComplaint44.CaptionCornerType = CType(3, UIComponents.CornerType)
        Me.XpComplaint44.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint44.CaptionGradient.Start = System.Drawing.Color.White
        Me.XpComplaint44.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint44.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint44.Controls.Add(Me.ItemLayoutPanel44)
        Me.XpComplaint44.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XpComplaint44.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpComplaint44.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpComplaint44.ImageItems.ImageSet = Nothing
        Me.XpComplaint44.Location = New System.Drawing.Point(8, 4496)
        Me.XpComplaint44.Name = "XpComplaint44"
        Me.XpComplaint44.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint44.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint44.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint44.Size = New System.Drawing.Size(639, 100)
        Me.XpComplaint44.TabIndex = 43
        Me.XpComplaint44.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.XpComplaint44.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint44.VertAlignment = System.Drawing.StringAlignment.Center
        '
        'ItemLayoutPanel44
        '
        Me.ItemLayoutPanel44.AutoSize = True
        Me.ItemLayoutPanel44.BackColor = System.Drawing.Color.Transparent
        Me.ItemLayoutPanel44.BackgroundStyle = UIComponents.BackgroundStyle.Style1
        Me.ItemLayoutPanel44.Controls.Add(Me.pbShowDetails44)
        Me.ItemLayoutPanel44.Controls.Add(Me.pbComplaintDetails44)
        Me.ItemLayoutPanel44.Controls.Add(Me.SwLabel146)
        Me.ItemLayoutPanel44.Controls.Add(Me.SwLabel147)
        Me.ItemLayoutPanel44.Controls.Add(Me.pnlP44)
        Me.ItemLayoutPanel44.Controls.Add(Me.SwLabel148)
        Me.ItemLayoutPanel44.Controls.Add(Me.pnlF44)
        Me.ItemLayoutPanel44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemLayoutPanel44.Location = New System.Drawing.Point(2, 35)
        Me.ItemLayoutPanel44.Name = "ItemLayoutPanel44"
        Me.ItemLayoutPanel44.PanelGradient = CType(resources.GetObject("ItemLayoutPanel44.PanelGradient"), UIComponents.GradientColor)
        Me.ItemLayoutPanel44.Size = New System.Drawing.Size(635, 72)
        Me.ItemLayoutPanel44.TabIndex = 145
        '
        'pbShowDetails44
        '
        Me.pbShowDetails44.Location = New System.Drawing.Point(392, 5)
        Me.pbShowDetails44.Name = "pbShowDetails44"
        Me.pbShowDetails44.Size = New System.Drawing.Size(112, 24)
        Me.pbShowDetails44.TabIndex = 170
        Me.pbShowDetails44.Text = "Show Details"
        Me.pbShowDetails44.ZControlId = 0
        '
        'pbComplaintDetails44
        '
        Me.pbComplaintDetails44.Location = New System.Drawing.Point(520, 4)
        Me.pbComplaintDetails44.Name = "pbComplaintDetails44"
        Me.pbComplaintDetails44.Size = New System.Drawing.Size(104, 24)
        Me.pbComplaintDetails44.TabIndex = 168
        Me.pbComplaintDetails44.Text = "Edit Details"
        Me.pbComplaintDetails44.ZControlId = 0
        '
        'SwLabel146
        '
        Me.SwLabel146.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel146.Location = New System.Drawing.Point(8, 0)
        Me.SwLabel146.Name = "SwLabel146"
        Me.SwLabel146.Size = New System.Drawing.Size(72, 32)
        Me.SwLabel146.TabIndex = 167
        Me.SwLabel146.Text = "Feeling:"
        Me.SwLabel146.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel146.ZControlId = 0
        '
        'SwLabel147
        '
        Me.SwLabel147.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel147.Location = New System.Drawing.Point(536, 32)
        Me.SwLabel147.Name = "SwLabel147"
        Me.SwLabel147.Size = New System.Drawing.Size(112, 32)
        Me.SwLabel147.TabIndex = 166
        Me.SwLabel147.Text = "(Excruciating)"
        Me.SwLabel147.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel147.ZControlId = 0
        '
        'pnlP44
        '
        Me.pnlP44.BackColor = System.Drawing.Color.Transparent
        Me.pnlP44.Controls.Add(Me.SwPanel155)
        Me.pnlP44.Controls.Add(Me.SwPanel156)
        Me.pnlP44.Controls.Add(Me.SwPanel157)
        Me.pnlP44.Controls.Add(Me.SwRadioButton648)
        Me.pnlP44.Controls.Add(Me.SwRadioButton649)
        Me.pnlP44.Controls.Add(Me.SwRadioButton650)
        Me.pnlP44.Controls.Add(Me.SwRadioButton651)
        Me.pnlP44.Controls.Add(Me.SwRadioButton652)
        Me.pnlP44.Controls.Add(Me.SwRadioButton653)
        Me.pnlP44.Controls.Add(Me.SwRadioButton654)
    End Sub

#End Region

End Class
