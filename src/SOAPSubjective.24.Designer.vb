Partial Public Class SOAPSubjective
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

    'NOTE: The following prDocedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SOAPSubjective))
        '
        'pbComplaintDetails50
        '
        Me.pbComplaintDetails50.Size = New System.Drawing.Size(104, 24)
        Me.pbComplaintDetails50.TabIndex = 168
        Me.pbComplaintDetails50.Text = "Edit Details"
        Me.pbComplaintDetails50.ZControlId = 0
        '
        'SwLabel164
        '
        Me.SwLabel164.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel164.Location = New System.Drawing.Point(8, 0)
        Me.SwLabel164.Name = "SwLabel164"
        Me.SwLabel164.Size = New System.Drawing.Size(72, 32)
        Me.SwLabel164.TabIndex = 167
        Me.SwLabel164.Text = "Feeling:"
        Me.SwLabel164.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel164.ZControlId = 0
        '
        'SwLabel165
        '
        Me.SwLabel165.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel165.Location = New System.Drawing.Point(536, 32)
        Me.SwLabel165.Name = "SwLabel165"
        Me.SwLabel165.Size = New System.Drawing.Size(112, 32)
        Me.SwLabel165.TabIndex = 166
        Me.SwLabel165.Text = "(Excruciating)"
        Me.SwLabel165.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel165.ZControlId = 0
        '
        'pnlP50
        '
        Me.pnlP50.BackColor = System.Drawing.Color.Transparent
        Me.pnlP50.Controls.Add(Me.SwPanel173)
        Me.pnlP50.Controls.Add(Me.SwPanel174)
        Me.pnlP50.Controls.Add(Me.SwPanel175)
        Me.pnlP50.Controls.Add(Me.SwRadioButton732)
        Me.pnlP50.Controls.Add(Me.SwRadioButton733)
        Me.pnlP50.Controls.Add(Me.SwRadioButton734)
        Me.pnlP50.Controls.Add(Me.SwRadioButton735)
        Me.pnlP50.Controls.Add(Me.SwRadioButton736)
        Me.pnlP50.Controls.Add(Me.SwRadioButton737)
        Me.pnlP50.Controls.Add(Me.SwRadioButton738)
        Me.pnlP50.Controls.Add(Me.SwRadioButton739)
        Me.pnlP50.Controls.Add(Me.SwRadioButton740)
        Me.pnlP50.Controls.Add(Me.SwRadioButton741)
        Me.pnlP50.Controls.Add(Me.SwRadioButton742)
        Me.pnlP50.Location = New System.Drawing.Point(128, 32)
        Me.pnlP50.Name = "pnlP50"
        Me.pnlP50.Size = New System.Drawing.Size(416, 32)
        Me.pnlP50.TabIndex = 165
        Me.pnlP50.ZColumnName = ""
        Me.pnlP50.ZPanelType = Melralin.Solutions.swWindowControls.swPanel.PanelType.ZTypeStandard
        '
        'SwPanel173
        '
        Me.SwPanel173.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwPanel173.Location = New System.Drawing.Point(0, 0)
        Me.SwPanel173.Name = "SwPanel173"
        Me.SwPanel173.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel173.TabIndex = 67
        Me.SwPanel173.ZColumnName = ""
        Me.SwPanel173.ZPanelType = Melralin.Solutions.swWindowControls.swPanel.PanelType.ZTypeStandard
        '
        'SwPanel174
        '
        Me.SwPanel174.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwPanel174.Location = New System.Drawing.Point(144, 0)
        Me.SwPanel174.Name = "SwPanel174"
        Me.SwPanel174.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel174.TabIndex = 169
        Me.SwPanel174.ZColumnName = ""
        Me.SwPanel174.ZPanelType = Melralin.Solutions.swWindowControls.swPanel.PanelType.ZTypeStandard
        '
        'SwPanel175
        '
        Me.SwPanel175.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwPanel175.Location = New System.Drawing.Point(288, 0)
        Me.SwPanel175.Name = "SwPanel175"
        Me.SwPanel175.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel175.TabIndex = 169
        Me.SwPanel175.ZColumnName = ""
        Me.SwPanel175.ZPanelType = Melralin.Solutions.swWindowControls.swPanel.PanelType.ZTypeStandard
        '
        'SwRadioButton732
        '
        Me.SwRadioButton732.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton732.Location = New System.Drawing.Point(296, 0)
        Me.SwRadioButton732.Name = "SwRadioButton732"
        Me.SwRadioButton732.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton732.TabIndex = 64
        Me.SwRadioButton732.Text = "8"
        Me.SwRadioButton732.UseVisualStyleBackColor = False
        Me.SwRadioButton732.ZCheckedColor = -1
        Me.SwRadioButton732.ZColumnName = ""
        Me.SwRadioButton732.ZControlId = 0
        Me.SwRadioButton732.ZDatabaseValue = ""
        Me.SwRadioButton732.ZFamily = 0
        Me.SwRadioButton732.ZIsKey = False
        Me.SwRadioButton732.ZSaveValue = ""
        Me.SwRadioButton732.ZTableName = Nothing
        '
        'SwRadioButton733
        '
        Me.SwRadioButton733.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton733.Location = New System.Drawing.Point(360, 0)
        Me.SwRadioButton733.Name = "SwRadioButton733"
        Me.SwRadioButton733.Size = New System.Drawing.Size(48, 32)
        Me.SwRadioButton733.TabIndex = 66
        Me.SwRadioButton733.Text = "10"
        Me.SwRadioButton733.UseVisualStyleBackColor = False
        Me.SwRadioButton733.ZCheckedColor = -1
        Me.SwRadioButton733.ZColumnName = ""
        Me.SwRadioButton733.ZControlId = 0
        Me.SwRadioButton733.ZDatabaseValue = ""
        Me.SwRadioButton733.ZFamily = 0
        Me.SwRadioButton733.ZIsKey = False
        Me.SwRadioButton733.ZSaveValue = ""
        Me.SwRadioButton733.ZTableName = Nothing
        '
        'SwRadioButton734
        '
        Me.SwRadioButton734.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton734.Location = New System.Drawing.Point(328, 0)
        Me.SwRadioButton734.Name = "SwRadioButton734"
        Me.SwRadioButton734.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton734.TabIndex = 65
        Me.SwRadioButton734.Text = "9"
        Me.SwRadioButton734.UseVisualStyleBackColor = False
        Me.SwRadioButton734.ZCheckedColor = -1
        Me.SwRadioButton734.ZColumnName = ""
        Me.SwRadioButton734.ZControlId = 0
        Me.SwRadioButton734.ZDatabaseValue = ""
        Me.SwRadioButton734.ZFamily = 0
        Me.SwRadioButton734.ZIsKey = False
        Me.SwRadioButton734.ZSaveValue = ""
        Me.SwRadioButton734.ZTableName = Nothing
        '
        'SwRadioButton735
        '
        Me.SwRadioButton735.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton735.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton735.Name = "SwRadioButton735"
        Me.SwRadioButton735.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton735.TabIndex = 60
        Me.SwRadioButton735.Text = "4"
        Me.SwRadioButton735.UseVisualStyleBackColor = False
        Me.SwRadioButton735.ZCheckedColor = -1
        Me.SwRadioButton735.ZColumnName = ""
        Me.SwRadioButton735.ZControlId = 0
        Me.SwRadioButton735.ZDatabaseValue = ""
        Me.SwRadioButton735.ZFamily = 0
        Me.SwRadioButton735.ZIsKey = False
        Me.SwRadioButton735.ZSaveValue = ""
        Me.SwRadioButton735.ZTableName = Nothing
        '
        'SwRadioButton736
        '
        Me.SwRadioButton736.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton736.Location = New System.Drawing.Point(248, 0)
        Me.SwRadioButton736.Name = "SwRadioButton736"
        Me.SwRadioButton736.Size = New System.Drawing.Size(40, 32)
        Me.SwRadioButton736.TabIndex = 63
        Me.SwRadioButton736.Text = "7"
        Me.SwRadioButton736.UseVisualStyleBackColor = False
        Me.SwRadioButton736.ZCheckedColor = -1
        Me.SwRadioButton736.ZColumnName = ""
        Me.SwRadioButton736.ZControlId = 0
        Me.SwRadioButton736.ZDatabaseValue = ""
        Me.SwRadioButton736.ZFamily = 0
        Me.SwRadioButton736.ZIsKey = False
        Me.SwRadioButton736.ZSaveValue = ""
        Me.SwRadioButton736.ZTableName = Nothing
        '
        'SwRadioButton737
        '
        Me.SwRadioButton737.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton737.Location = New System.Drawing.Point(216, 0)
        Me.SwRadioButton737.Name = "SwRadioButton737"
        Me.SwRadioButton737.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton737.TabIndex = 62
        Me.SwRadioButton737.Text = "6"
        Me.SwRadioButton737.UseVisualStyleBackColor = False
        Me.SwRadioButton737.ZCheckedColor = -1
        Me.SwRadioButton737.ZColumnName = ""
        Me.SwRadioButton737.ZControlId = 0
        Me.SwRadioButton737.ZDatabaseValue = ""
        Me.SwRadioButton737.ZFamily = 0
        Me.SwRadioButton737.ZIsKey = False
        Me.SwRadioButton737.ZSaveValue = ""
        Me.SwRadioButton737.ZTableName = Nothing
        '
        'SwRadioButton738
        '
        Me.SwRadioButton738.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton738.Location = New System.Drawing.Point(184, 0)
        Me.SwRadioButton738.Name = "SwRadioButton738"
        Me.SwRadioButton738.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton738.TabIndex = 61
        Me.SwRadioButton738.Text = "5"
        Me.SwRadioButton738.UseVisualStyleBackColor = False
        Me.SwRadioButton738.ZCheckedColor = -1
        Me.SwRadioButton738.ZColumnName = ""
        Me.SwRadioButton738.ZControlId = 0
        Me.SwRadioButton738.ZDatabaseValue = ""
        Me.SwRadioButton738.ZFamily = 0
        Me.SwRadioButton738.ZIsKey = False
        Me.SwRadioButton738.ZSaveValue = ""
        Me.SwRadioButton738.ZTableName = Nothing
        '
        'SwRadioButton739
        '
        Me.SwRadioButton739.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton739.Location = New System.Drawing.Point(40, 0)
        Me.SwRadioButton739.Name = "SwRadioButton739"
        Me.SwRadioButton739.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton739.TabIndex = 57
        Me.SwRadioButton739.Text = "1"
        Me.SwRadioButton739.UseVisualStyleBackColor = False
        Me.SwRadioButton739.ZCheckedColor = -1
        Me.SwRadioButton739.ZColumnName = ""
        Me.SwRadioButton739.ZControlId = 0
        Me.SwRadioButton739.ZDatabaseValue = ""
        Me.SwRadioButton739.ZFamily = 0
        Me.SwRadioButton739.ZIsKey = False
        Me.SwRadioButton739.ZSaveValue = ""
        Me.SwRadioButton739.ZTableName = Nothing
        '
        'SwRadioButton740
        '
        Me.SwRadioButton740.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton740.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton740.Name = "SwRadioButton740"
        Me.SwRadioButton740.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton740.TabIndex = 58
        Me.SwRadioButton740.Text = "2"
        Me.SwRadioButton740.UseVisualStyleBackColor = False
        Me.SwRadioButton740.ZCheckedColor = -1
        Me.SwRadioButton740.ZColumnName = ""
        Me.SwRadioButton740.ZControlId = 0
        Me.SwRadioButton740.ZDatabaseValue = ""
        Me.SwRadioButton740.ZFamily = 0
        Me.SwRadioButton740.ZIsKey = False
        Me.SwRadioButton740.ZSaveValue = ""
        Me.SwRadioButton740.ZTableName = Nothing
        '
        'SwRadioButton741
        '
        Me.SwRadioButton741.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton741.Location = New System.Drawing.Point(8, 0)
        Me.SwRadioButton741.Name = "SwRadioButton741"
        Me.SwRadioButton741.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton741.TabIndex = 60
        Me.SwRadioButton741.Text = "0"
        Me.SwRadioButton741.UseVisualStyleBackColor = False
        Me.SwRadioButton741.ZCheckedColor = -1
        Me.SwRadioButton741.ZColumnName = ""
        Me.SwRadioButton741.ZControlId = 0
        Me.SwRadioButton741.ZDatabaseValue = ""
        Me.SwRadioButton741.ZFamily = 1
        Me.SwRadioButton741.ZIsKey = False
        Me.SwRadioButton741.ZSaveValue = ""
        Me.SwRadioButton741.ZTableName = Nothing
        '
        'SwRadioButton742
        '
        Me.SwRadioButton742.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton742.Location = New System.Drawing.Point(104, 0)
        Me.SwRadioButton742.Name = "SwRadioButton742"
        Me.SwRadioButton742.Size = New System.Drawing.Size(40, 32)
        Me.SwRadioButton742.TabIndex = 59
        Me.SwRadioButton742.Text = "3"
        Me.SwRadioButton742.UseVisualStyleBackColor = False
        Me.SwRadioButton742.ZCheckedColor = -1
        Me.SwRadioButton742.ZColumnName = ""
        Me.SwRadioButton742.ZControlId = 0
        Me.SwRadioButton742.ZDatabaseValue = ""
        Me.SwRadioButton742.ZFamily = 0
        Me.SwRadioButton742.ZIsKey = False
        Me.SwRadioButton742.ZSaveValue = ""
        Me.SwRadioButton742.ZTableName = Nothing
        '
        'SwLabel166
        '
        Me.SwLabel166.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel166.Location = New System.Drawing.Point(8, 32)
        Me.SwLabel166.Name = "SwLabel166"
        Me.SwLabel166.Size = New System.Drawing.Size(104, 32)
        Me.SwLabel166.TabIndex = 164
        Me.SwLabel166.Text = "Pain Today:"
        Me.SwLabel166.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel166.ZControlId = 0
        '
        'pnlF50
        '
        Me.pnlF50.BackColor = System.Drawing.Color.Transparent
        Me.pnlF50.Controls.Add(Me.SwRadioButton743)
        Me.pnlF50.Controls.Add(Me.SwRadioButton744)
        Me.pnlF50.Controls.Add(Me.SwRadioButton745)
        Me.pnlF50.Location = New System.Drawing.Point(136, 0)
        Me.pnlF50.Name = "pnlF50"
        Me.pnlF50.Size = New System.Drawing.Size(232, 32)
        Me.pnlF50.TabIndex = 143
        Me.pnlF50.ZColumnName = ""
        Me.pnlF50.ZPanelType = Melralin.Solutions.swWindowControls.swPanel.PanelType.ZTypeStandard
        '
        'SwRadioButton743
        '
        Me.SwRadioButton743.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton743.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton743.Name = "SwRadioButton743"
        Me.SwRadioButton743.Size = New System.Drawing.Size(77, 32)
        Me.SwRadioButton743.TabIndex = 47
        Me.SwRadioButton743.Text = "Worse"
        Me.SwRadioButton743.UseVisualStyleBackColor = False
        Me.SwRadioButton743.ZCheckedColor = 3
        Me.SwRadioButton743.ZColumnName = ""
        Me.SwRadioButton743.ZControlId = 0
        Me.SwRadioButton743.ZDatabaseValue = "Worse"
        Me.SwRadioButton743.ZFamily = 0
        Me.SwRadioButton743.ZIsKey = False
        Me.SwRadioButton743.ZSaveValue = ""
        Me.SwRadioButton743.ZTableName = Nothing
        '
        'SwRadioButton744
        '
        Me.SwRadioButton744.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton744.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton744.Name = "SwRadioButton744"
        Me.SwRadioButton744.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton744.TabIndex = 46
        Me.SwRadioButton744.Text = "Same"
        Me.SwRadioButton744.UseVisualStyleBackColor = False
        Me.SwRadioButton744.ZCheckedColor = 2
        Me.SwRadioButton744.ZColumnName = ""
        Me.SwRadioButton744.ZControlId = 0
        Me.SwRadioButton744.ZDatabaseValue = "Same"
        Me.SwRadioButton744.ZFamily = 0
        Me.SwRadioButton744.ZIsKey = False
        Me.SwRadioButton744.ZSaveValue = ""
        Me.SwRadioButton744.ZTableName = Nothing
        '
        'SwRadioButton745
        '
        Me.SwRadioButton745.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton745.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton745.Name = "SwRadioButton745"
        Me.SwRadioButton745.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton745.TabIndex = 45
        Me.SwRadioButton745.Text = "Better"
        Me.SwRadioButton745.UseVisualStyleBackColor = False
        Me.SwRadioButton745.ZCheckedColor = 1
        Me.SwRadioButton745.ZColumnName = ""
        Me.SwRadioButton745.ZControlId = 0
        Me.SwRadioButton745.ZDatabaseValue = "Better"
        Me.SwRadioButton745.ZFamily = 1
        Me.SwRadioButton745.ZIsKey = False
        Me.SwRadioButton745.ZSaveValue = ""
        Me.SwRadioButton745.ZTableName = Nothing
        '
        'XpComplaint49
        '
        Me.XpComplaint49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpComplaint49.AnimationRate = 50
        Me.XpComplaint49.BackColor = System.Drawing.Color.Transparent
        Me.XpComplaint49.CaptionCornerType = UIComponents.CornerType.ControlBox
        Me.XpComplaint49.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint49.CaptionGradient.Start = System.Drawing.Color.White
        Me.XpComplaint49.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint49.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint49.Controls.Add(Me.ItemLayoutPanel49)
        Me.XpComplaint49.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XpComplaint49.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpComplaint49.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpComplaint49.ImageItems.ImageSet = Nothing
        Me.XpComplaint49.Location = New System.Drawing.Point(8, 5016)
        Me.XpComplaint49.Name = "XpComplaint49"
        Me.XpComplaint49.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint49.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint49.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint49.Size = New System.Drawing.Size(639, 100)
        Me.XpComplaint49.TabIndex = 48
        Me.XpComplaint49.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.XpComplaint49.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint49.VertAlignment = System.Drawing.StringAlignment.Center
        '
        'ItemLayoutPanel49
        '
        Me.ItemLayoutPanel49.AutoSize = True
        Me.ItemLayoutPanel49.BackColor = System.Drawing.Color.Transparent
        Me.ItemLayoutPanel49.BackgroundStyle = UIComponents.BackgroundStyle.PanelType
        Me.ItemLayoutPanel49.Controls.Add(Me.pbShowDetails49)
        Me.ItemLayoutPanel49.Controls.Add(Me.pbComplaintDetails49)
        Me.ItemLayoutPanel49.Controls.Add(Me.SwLabel161)
        Me.ItemLayoutPanel49.Controls.Add(Me.SwLabel162)
        Me.ItemLayoutPanel49.Controls.Add(Me.pnlP49)
        Me.ItemLayoutPanel49.Controls.Add(Me.SwLabel163)
        Me.ItemLayoutPanel49.Controls.Add(Me.pnlF49)
        Me.ItemLayoutPanel49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemLayoutPanel49.Location = New System.Drawing.Point(2, 35)
        Me.ItemLayoutPanel49.Name = "ItemLayoutPanel49"
        Me.ItemLayoutPanel49.PanelGradient = CType(resources.GetObject("ItemLayoutPanel49.PanelGradient"), UIComponents.GradientColor)
        Me.ItemLayoutPanel49.Size = New System.Drawing.Size(635, 72)
        Me.ItemLayoutPanel49.TabIndex = 145
        '
        'pbShowDetails49
        '
        Me.pbShowDetails49.Location = New System.Drawing.Point(392, 5)
        Me.pbShowDetails49.Name = "pbShowDetails49"
        Me.pbShowDetails49.Size = New System.Drawing.Size(112, 24)
        Me.pbShowDetails49.TabIndex = 170
        Me.pbShowDetails49.Text = "Show Details"
        Me.pbShowDetails49.ZControlId = 0
        '
        'pbComplaintDetails49
        '
        Me.pbComplaintDetails49.Location = New System.Drawing.Point(520, 4)
        Me.pbComplaintDetails49.Name = "pbComplaintDetails49"
        Me.pbComplaintDetails49.Size = New System.Drawing.Size(104, 24)
        Me.pbComplaintDetails49.TabIndex = 168
        Me.pbComplaintDetails49.Text = "Edit Details"
        Me.pbComplaintDetails49.ZControlId = 0
        '
        'SwLabel161
        '
        Me.SwLabel161.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel161.Location = New System.Drawing.Point(8, 0)
        Me.SwLabel161.Name = "SwLabel161"
        Me.SwLabel161.Size = New System.Drawing.Size(72, 32)
        Me.SwLabel161.TabIndex = 167
        Me.SwLabel161.Text = "Feeling:"
        Me.SwLabel161.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel161.ZControlId = 0
        '
        'SwLabel162
        '
        Me.SwLabel162.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel162.Location = New System.Drawing.Point(536, 32)
        Me.SwLabel162.Name = "SwLabel162"
        Me.SwLabel162.Size = New System.Drawing.Size(112, 32)
        Me.SwLabel162.TabIndex = 166
        Me.SwLabel162.Text = "(Excruciating)"
        Me.SwLabel162.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel162.ZControlId = 0
        '
        'pnlP49
        '
        Me.pnlP49.BackColor = System.Drawing.Color.Transparent
        Me.pnlP49.Controls.Add(Me.SwPanel170)
        Me.pnlP49.Controls.Add(Me.SwPanel171)
        Me.pnlP49.Controls.Add(Me.SwPanel172)
        Me.pnlP49.Controls.Add(Me.SwRadioButton718)
        Me.pnlP49.Controls.Add(Me.SwRadioButton719)
        Me.pnlP49.Controls.Add(Me.SwRadioButton720)
        Me.pnlP49.Controls.Add(Me.SwRadioButton721)
        Me.pnlP49.Controls.Add(Me.SwRadioButton722)
        Me.pnlP49.Controls.Add(Me.SwRadioButton723)
        Me.pnlP49.Controls.Add(Me.SwRadioButton724)
        Me.pnlP49.Controls.Add(Me.SwRadioButton725)
        Me.pnlP49.Controls.Add(Me.SwRadioButton726)
        Me.pnlP49.Controls.Add(Me.SwRadioButton727)
        Me.pnlP49.Controls.Add(Me.SwRadioButton728)
        Me.pnlP49.Location = New System.Drawing.Point(128, 32)
        Me.pnlP49.Name = "pnlP49"
        Me.pnlP49.Size = New System.Drawing.Size(416, 32)
        Me.pnlP49.TabIndex = 165
        Me.pnlP49.ZColumnName = ""
        Me.pnlP49.ZPanelType = Melralin.Solutions.swWindowControls.swPanel.PanelType.ZTypeStandard
        '
        'SwPanel170
        '
        Me.SwPanel170.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwPanel170.Location = New System.Drawing.Point(0, 0)
        Me.SwPanel170.Name = "SwPanel170"
        Me.SwPanel170.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel170.TabIndex = 67
        Me.SwPanel170.ZColumnName = ""
        Me.SwPanel170.ZPanelType = Melralin.Solutions.swWindowControls.swPanel.PanelType.ZTypeStandard
        '
        'SwPanel171
        '
        Me.SwPanel171.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwPanel171.Location = New System.Drawing.Point(144, 0)
        Me.SwPanel171.Name = "SwPanel171"
        Me.SwPanel171.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel171.TabIndex = 169
        Me.SwPanel171.ZColumnName = ""
        Me.SwPanel171.ZPanelType = Melralin.Solutions.swWindowControls.swPanel.PanelType.ZTypeStandard
        '
        'SwPanel172
        '
        Me.SwPanel172.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwPanel172.Location = New System.Drawing.Point(288, 0)
        Me.SwPanel172.Name = "SwPanel172"
        Me.SwPanel172.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel172.TabIndex = 169
        Me.SwPanel172.ZColumnName = ""
        Me.SwPanel172.ZPanelType = Melralin.Solutions.swWindowControls.swPanel.PanelType.ZTypeStandard
        '
        'SwRadioButton718
        '
        Me.SwRadioButton718.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton718.Location = New System.Drawing.Point(296, 0)
        Me.SwRadioButton718.Name = "SwRadioButton718"
        Me.SwRadioButton718.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton718.TabIndex = 64
        Me.SwRadioButton718.Text = "8"
        Me.SwRadioButton718.UseVisualStyleBackColor = False
        Me.SwRadioButton718.ZCheckedColor = -1
        Me.SwRadioButton718.ZColumnName = ""
        Me.SwRadioButton718.ZControlId = 0
        Me.SwRadioButton718.ZDatabaseValue = ""
        Me.SwRadioButton718.ZFamily = 0
        Me.SwRadioButton718.ZIsKey = False
        Me.SwRadioButton718.ZSaveValue = ""
        Me.SwRadioButton718.ZTableName = Nothing
        '
        'SwRadioButton719
        '
        Me.SwRadioButton719.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton719.Location = New System.Drawing.Point(360, 0)
        Me.SwRadioButton719.Name = "SwRadioButton719"
        Me.SwRadioButton719.Size = New System.Drawing.Size(48, 32)
        Me.SwRadioButton719.TabIndex = 66
        Me.SwRadioButton719.Text = "10"
        Me.SwRadioButton719.UseVisualStyleBackColor = False
        Me.SwRadioButton719.ZCheckedColor = -1
        Me.SwRadioButton719.ZColumnName = ""
        Me.SwRadioButton719.ZControlId = 0
        Me.SwRadioButton719.ZDatabaseValue = ""
        Me.SwRadioButton719.ZFamily = 0
        Me.SwRadioButton719.ZIsKey = False
        Me.SwRadioButton719.ZSaveValue = ""
        Me.SwRadioButton719.ZTableName = Nothing
        '
        'SwRadioButton720
        '
        Me.SwRadioButton720.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton720.Location = New System.Drawing.Point(328, 0)
        Me.SwRadioButton720.Name = "SwRadioButton720"
        Me.SwRadioButton720.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton720.TabIndex = 65
        Me.SwRadioButton720.Text = "9"
        Me.SwRadioButton720.UseVisualStyleBackColor = False
        Me.SwRadioButton720.ZCheckedColor = -1
        Me.SwRadioButton720.ZColumnName = ""
        Me.SwRadioButton720.ZControlId = 0
        Me.SwRadioButton720.ZDatabaseValue = ""
        Me.SwRadioButton720.ZFamily = 0
        Me.SwRadioButton720.ZIsKey = False
        Me.SwRadioButton720.ZSaveValue = ""
        Me.SwRadioButton720.ZTableName = Nothing
        '
        'SwRadioButton721
        '
        Me.SwRadioButton721.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton721.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton721.Name = "SwRadioButton721"
        Me.SwRadioButton721.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton721.TabIndex = 60
        Me.SwRadioButton721.Text = "4"
        Me.SwRadioButton721.UseVisualStyleBackColor = False
        Me.SwRadioButton721.ZCheckedColor = -1
        Me.SwRadioButton721.ZColumnName = ""
        Me.SwRadioButton721.ZControlId = 0
        Me.SwRadioButton721.ZDatabaseValue = ""
        Me.SwRadioButton721.ZFamily = 0
        Me.SwRadioButton721.ZIsKey = False
        Me.SwRadioButton721.ZSaveValue = ""
        Me.SwRadioButton721.ZTableName = Nothing
        '
        'SwRadioButton722
        '
        Me.SwRadioButton722.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton722.Location = New System.Drawing.Point(248, 0)
        Me.SwRadioButton722.Name = "SwRadioButton722"
        Me.SwRadioButton722.Size = New System.Drawing.Size(40, 32)
        Me.SwRadioButton722.TabIndex = 63
        Me.SwRadioButton722.Text = "7"
        Me.SwRadioButton722.UseVisualStyleBackColor = False
        Me.SwRadioButton722.ZCheckedColor = -1
        Me.SwRadioButton722.ZColumnName = ""
        Me.SwRadioButton722.ZControlId = 0
        Me.SwRadioButton722.ZDatabaseValue = ""
        Me.SwRadioButton722.ZFamily = 0
        Me.SwRadioButton722.ZIsKey = False
        Me.SwRadioButton722.ZSaveValue = ""
        Me.SwRadioButton722.ZTableName = Nothing
        '
        'SwRadioButton723
        '
        Me.SwRadioButton723.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton723.Location = New System.Drawing.Point(216, 0)
        Me.SwRadioButton723.Name = "SwRadioButton723"
        Me.SwRadioButton723.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton723.TabIndex = 62
        Me.SwRadioButton723.Text = "6"
        Me.SwRadioButton723.UseVisualStyleBackColor = False
        Me.SwRadioButton723.ZCheckedColor = -1
        Me.SwRadioButton723.ZColumnName = ""
        Me.SwRadioButton723.ZControlId = 0
        Me.SwRadioButton723.ZDatabaseValue = ""
        Me.SwRadioButton723.ZFamily = 0
        Me.SwRadioButton723.ZIsKey = False
        Me.SwRadioButton723.ZSaveValue = ""
        Me.SwRadioButton723.ZTableName = Nothing
        '
        'SwRadioButton724
        '
        Me.SwRadioButton724.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton724.Location = New System.Drawing.Point(184, 0)
        Me.SwRadioButton724.Name = "SwRadioButton724"
        Me.SwRadioButton724.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton724.TabIndex = 61
        Me.SwRadioButton724.Text = "5"
        Me.SwRadioButton724.UseVisualStyleBackColor = False
        Me.SwRadioButton724.ZCheckedColor = -1
        Me.SwRadioButton724.ZColumnName = ""
        Me.SwRadioButton724.ZControlId = 0
        Me.SwRadioButton724.ZDatabaseValue = ""
        Me.SwRadioButton724.ZFamily = 0
        Me.SwRadioButton724.ZIsKey = False
        Me.SwRadioButton724.ZSaveValue = ""
        Me.SwRadioButton724.ZTableName = Nothing
        '
        'SwRadioButton725
        '
        Me.SwRadioButton725.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton725.Location = New System.Drawing.Point(40, 0)
        Me.SwRadioButton725.Name = "SwRadioButton725"
        Me.SwRadioButton725.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton725.TabIndex = 57
        Me.SwRadioButton725.Text = "1"
        Me.SwRadioButton725.UseVisualStyleBackColor = False
        Me.SwRadioButton725.ZCheckedColor = -1
        Me.SwRadioButton725.ZColumnName = ""
        Me.SwRadioButton725.ZControlId = 0
        Me.SwRadioButton725.ZDatabaseValue = ""
        Me.SwRadioButton725.ZFamily = 0
        Me.SwRadioButton725.ZIsKey = False
        Me.SwRadioButton725.ZSaveValue = ""
        Me.SwRadioButton725.ZTableName = Nothing
        '
        'SwRadioButton726
        '
        Me.SwRadioButton726.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton726.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton726.Name = "SwRadioButton726"
        Me.SwRadioButton726.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton726.TabIndex = 58
        Me.SwRadioButton726.Text = "2"
        Me.SwRadioButton726.UseVisualStyleBackColor = False
        Me.SwRadioButton726.ZCheckedColor = -1
        Me.SwRadioButton726.ZColumnName = ""
        Me.SwRadioButton726.ZControlId = 0
        Me.SwRadioButton726.ZDatabaseValue = ""
        Me.SwRadioButton726.ZFamily = 0
        Me.SwRadioButton726.ZIsKey = False
        Me.SwRadioButton726.ZSaveValue = ""
        Me.SwRadioButton726.ZTableName = Nothing
        '
        'SwRadioButton727
        '
        Me.SwRadioButton727.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton727.Location = New System.Drawing.Point(8, 0)
        Me.SwRadioButton727.Name = "SwRadioButton727"
        Me.SwRadioButton727.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton727.TabIndex = 60
        Me.SwRadioButton727.Text = "0"
        Me.SwRadioButton727.UseVisualStyleBackColor = False
        Me.SwRadioButton727.ZCheckedColor = -1
        Me.SwRadioButton727.ZColumnName = ""
        Me.SwRadioButton727.ZControlId = 0
        Me.SwRadioButton727.ZDatabaseValue = ""
        Me.SwRadioButton727.ZFamily = 1
        Me.SwRadioButton727.ZIsKey = False
        Me.SwRadioButton727.ZSaveValue = ""
        Me.SwRadioButton727.ZTableName = Nothing
        '
        'SwRadioButton728
        '
        Me.SwRadioButton728.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton728.Location = New System.Drawing.Point(104, 0)
        Me.SwRadioButton728.Name = "SwRadioButton728"
        Me.SwRadioButton728.Size = New System.Drawing.Size(40, 32)
        Me.SwRadioButton728.TabIndex = 59
        Me.SwRadioButton728.Text = "3"
        Me.SwRadioButton728.UseVisualStyleBackColor = False
        Me.SwRadioButton728.ZCheckedColor = -1
        Me.SwRadioButton728.ZColumnName = ""
        Me.SwRadioButton728.ZControlId = 0
        Me.SwRadioButton728.ZDatabaseValue = ""
        Me.SwRadioButton728.ZFamily = 0
        Me.SwRadioButton728.ZIsKey = False
        Me.SwRadioButton728.ZSaveValue = ""
        Me.SwRadioButton728.ZTableName = Nothing
        '
        'SwLabel163
        '
        Me.SwLabel163.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel163.Location = New System.Drawing.Point(8, 32)
        Me.SwLabel163.Name = "SwLabel163"
        Me.SwLabel163.Size = New System.Drawing.Size(104, 32)
        Me.SwLabel163.TabIndex = 164
        Me.SwLabel163.Text = "Pain Today:"
        Me.SwLabel163.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel163.ZControlId = 0
        '
        'pnlF49
        '
        Me.pnlF49.BackColor = System.Drawing.Color.Transparent
        Me.pnlF49.Controls.Add(Me.SwRadioButton729)
        Me.pnlF49.Controls.Add(Me.SwRadioButton730)
        Me.pnlF49.Controls.Add(Me.SwRadioButton731)
        Me.pnlF49.Location = New System.Drawing.Point(136, 0)
        Me.pnlF49.Name = "pnlF49"
        Me.pnlF49.Size = New System.Drawing.Size(232, 32)
        Me.pnlF49.TabIndex = 143
        Me.pnlF49.ZColumnName = ""
        Me.pnlF49.ZPanelType = Melralin.Solutions.swWindowControls.swPanel.PanelType.ZTypeStandard
        '
        'SwRadioButton729
        '
        Me.SwRadioButton729.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton729.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton729.Name = "SwRadioButton729"
        Me.SwRadioButton729.Size = New System.Drawing.Size(77, 32)
        Me.SwRadioButton729.TabIndex = 47
        Me.SwRadioButton729.Text = "Worse"
        Me.SwRadioButton729.UseVisualStyleBackColor = False
        Me.SwRadioButton729.ZCheckedColor = 3
        Me.SwRadioButton729.ZColumnName = ""
        Me.SwRadioButton729.ZControlId = 0
        Me.SwRadioButton729.ZDatabaseValue = "Worse"
        Me.SwRadioButton729.ZFamily = 0
        Me.SwRadioButton729.ZIsKey = False
        Me.SwRadioButton729.ZSaveValue = ""
        Me.SwRadioButton729.ZTableName = Nothing
        '
        'SwRadioButton730
        '
        Me.SwRadioButton730.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton730.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton730.Name = "SwRadioButton730"
        Me.SwRadioButton730.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton730.TabIndex = 46
        Me.SwRadioButton730.Text = "Same"
        Me.SwRadioButton730.UseVisualStyleBackColor = False
        Me.SwRadioButton730.ZCheckedColor = 2
        Me.SwRadioButton730.ZColumnName = ""
        Me.SwRadioButton730.ZControlId = 0
        Me.SwRadioButton730.ZDatabaseValue = "Same"
        Me.SwRadioButton730.ZFamily = 0
        Me.SwRadioButton730.ZIsKey = False
        Me.SwRadioButton730.ZSaveValue = ""
        Me.SwRadioButton730.ZTableName = Nothing
        '
        'SwRadioButton731
        '
        Me.SwRadioButton731.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton731.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton731.Name = "SwRadioButton731"
        Me.SwRadioButton731.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton731.TabIndex = 45
        Me.SwRadioButton731.Text = "Better"
        Me.SwRadioButton731.UseVisualStyleBackColor = False
        Me.SwRadioButton731.ZCheckedColor = 1
        Me.SwRadioButton731.ZColumnName = ""
        Me.SwRadioButton731.ZControlId = 0
        Me.SwRadioButton731.ZDatabaseValue = "Better"
        Me.SwRadioButton731.ZFamily = 1
        Me.SwRadioButton731.ZIsKey = False
        Me.SwRadioButton731.ZSaveValue = ""
        Me.SwRadioButton731.ZTableName = Nothing
        '
        'XpComplaint48
        '
        Me.XpComplaint48.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpComplaint48.AnimationRate = 50
        Me.XpComplaint48.BackColor = System.Drawing.Color.Transparent
        Me.XpComplaint48.CaptionCornerType = UIComponents.CornerType.ControlBox
        Me.XpComplaint48.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint48.CaptionGradient.Start = System.Drawing.Color.White
        Me.XpComplaint48.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint48.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint48.Controls.Add(Me.ItemLayoutPanel48)
        Me.XpComplaint48.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XpComplaint48.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpComplaint48.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpComplaint48.ImageItems.ImageSet = Nothing
        Me.XpComplaint48.Location = New System.Drawing.Point(8, 4912)
        Me.XpComplaint48.Name = "XpComplaint48"
        Me.XpComplaint48.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint48.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint48.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint48.Size = New System.Drawing.Size(639, 100)
        Me.XpComplaint48.TabIndex = 47
        Me.XpComplaint48.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.XpComplaint48.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint48.VertAlignment = System.Drawing.StringAlignment.Center
        '
        'ItemLayoutPanel48
        '
        Me.ItemLayoutPanel48.AutoSize = True
        Me.ItemLayoutPanel48.BackColor = System.Drawing.Color.Transparent
        Me.ItemLayoutPanel48.BackgroundStyle = UIComponents.BackgroundStyle.PanelType
        Me.ItemLayoutPanel48.Controls.Add(Me.pbShowDetails48)
        Me.ItemLayoutPanel48.Controls.Add(Me.pbComplaintDetails48)
        Me.ItemLayoutPanel48.Controls.Add(Me.SwLabel158)
        Me.ItemLayoutPanel48.Controls.Add(Me.SwLabel159)
        Me.ItemLayoutPanel48.Controls.Add(Me.pnlP48)
        Me.ItemLayoutPanel48.Controls.Add(Me.SwLabel160)
        Me.ItemLayoutPanel48.Controls.Add(Me.pnlF48)
        Me.ItemLayoutPanel48.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemLayoutPanel48.Location = New System.Drawing.Point(2, 35)
        Me.ItemLayoutPanel48.Name = "ItemLayoutPanel48"
        Me.ItemLayoutPanel48.PanelGradient = CType(resources.GetObject("ItemLayoutPanel48.PanelGradient"), UIComponents.GradientColor)
        Me.ItemLayoutPanel48.Size = New System.Drawing.Size(635, 72)
        Me.ItemLayoutPanel48.TabIndex = 145
        '
        'pbShowDetails48
        '
        Me.pbShowDetails48.Location = New System.Drawing.Point(392, 5)
        Me.pbShowDetails48.Name = "pbShowDetails48"
        Me.pbShowDetails48.Size = New System.Drawing.Size(112, 24)
        Me.pbShowDetails48.TabIndex = 170
        Me.pbShowDetails48.Text = "Show Details"
        Me.pbShowDetails48.ZControlId = 0
        '
        'pbComplaintDetails48
        '
        Me.pbComplaintDetails48.Location = New System.Drawing.Point(520, 4)
        Me.pbComplaintDetails48.Name = "pbComplaintDetails48"
        Me.pbComplaintDetails48.Size = New System.Drawing.Size(104, 24)
        Me.pbComplaintDetails48.TabIndex = 168
        Me.pbComplaintDetails48.Text = "Edit Details"
        Me.pbComplaintDetails48.ZControlId = 0
        '
        'SwLabel158
        '
        Me.SwLabel158.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel158.Location = New System.Drawing.Point(8, 0)
        Me.SwLabel158.Name = "SwLabel158"
        Me.SwLabel158.Size = New System.Drawing.Size(72, 32)
        Me.SwLabel158.TabIndex = 167
        Me.SwLabel158.Text = "Feeling:"
    End Sub
End Class
