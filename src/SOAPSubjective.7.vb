Option Strict Off
Option Explicit On
Imports melralin.scripts
Imports melralin.scripts.Reports
Imports Melralin.SchedulerGlobals
Imports melralin.SchedulerShared
Imports StandardCode
Imports System.Windows.Forms
Imports System.Drawing
Imports C1.C1Excel
Imports C1.Win.C1FlexGrid
Imports System.Net.Mail
Imports system.drawing.Drawing2D
Imports UIComponents 
Imports Melralin.Solutions.dropcontrols.DropDownControl
Imports Melralin.Solutions.swglobals.globals

Partial Public Class SOAPSubjective
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SOAPSubjective))
        '
        'SwPanel144
        '
        Me.SwPanel144.Location = New System.Drawing.Point(144, 0)
        Me.SwPanel144.Name = "SwPanel144"
        Me.SwPanel144.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel144.TabIndex = 169
        Me.SwPanel144.ZColumnName = ""
        Me.SwPanel144.ZPanelType = 1
        '
        'SwPanel145
        '
        Me.SwPanel145.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwPanel145.Location = New System.Drawing.Point(288, 0)
        Me.SwPanel145.Name = "SwPanel145"
        Me.SwPanel145.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel145.TabIndex = 169
        Me.SwPanel145.ZColumnName = ""
        Me.SwPanel145.ZPanelType = 1
        '
        'SwRadioButton592
        '
        Me.SwRadioButton592.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton592.Location = New System.Drawing.Point(296, 0)
        Me.SwRadioButton592.Name = "SwRadioButton592"
        Me.SwRadioButton592.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton592.TabIndex = 64
        Me.SwRadioButton592.Text = "8"
        Me.SwRadioButton592.UseVisualStyleBackColor = False
        Me.SwRadioButton592.ZCheckedColor = -1
        Me.SwRadioButton592.ZColumnName = ""
        Me.SwRadioButton592.ZControlId = 0
        Me.SwRadioButton592.ZDatabaseValue = ""
        Me.SwRadioButton592.ZFamily = 0
        Me.SwRadioButton592.ZIsKey = False
        Me.SwRadioButton592.ZSaveValue = ""
        Me.SwRadioButton592.ZTableName = Nothing
        '
        'SwRadioButton593
        '
        Me.SwRadioButton593.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton593.Location = New System.Drawing.Point(360, 0)
        Me.SwRadioButton593.Name = "SwRadioButton593"
        Me.SwRadioButton593.Size = New System.Drawing.Size(48, 32)
        Me.SwRadioButton593.TabIndex = 66
        Me.SwRadioButton593.Text = "10"
        Me.SwRadioButton593.UseVisualStyleBackColor = False
        Me.SwRadioButton593.ZCheckedColor = -1
        Me.SwRadioButton593.ZColumnName = ""
        Me.SwRadioButton593.ZControlId = 0
        Me.SwRadioButton593.ZDatabaseValue = ""
        Me.SwRadioButton593.ZFamily = 0
        Me.SwRadioButton593.ZIsKey = False
        Me.SwRadioButton593.ZSaveValue = ""
        Me.SwRadioButton593.ZTableName = Nothing
        '
        'SwRadioButton594
        '
        Me.SwRadioButton594.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton594.Location = New System.Drawing.Point(328, 0)
        Me.SwRadioButton594.Name = "SwRadioButton594"
        Me.SwRadioButton594.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton594.TabIndex = 65
        Me.SwRadioButton594.Text = "9"
        Me.SwRadioButton594.UseVisualStyleBackColor = False
        Me.SwRadioButton594.ZCheckedColor = -1
        Me.SwRadioButton594.ZColumnName = ""
        Me.SwRadioButton594.ZControlId = 0
        Me.SwRadioButton594.ZDatabaseValue = ""
        Me.SwRadioButton594.ZFamily = 0
        Me.SwRadioButton594.ZIsKey = False
        Me.SwRadioButton594.ZSaveValue = ""
        Me.SwRadioButton594.ZTableName = Nothing
        '
        'SwRadioButton595
        '
        Me.SwRadioButton595.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton595.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton595.Name = "SwRadioButton595"
        Me.SwRadioButton595.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton595.TabIndex = 60
        Me.SwRadioButton595.Text = "4"
        Me.SwRadioButton595.UseVisualStyleBackColor = False
        Me.SwRadioButton595.ZCheckedColor = -1
        Me.SwRadioButton595.ZColumnName = ""
        Me.SwRadioButton595.ZControlId = 0
        Me.SwRadioButton595.ZDatabaseValue = ""
        Me.SwRadioButton595.ZFamily = 0
        Me.SwRadioButton595.ZIsKey = False
        Me.SwRadioButton595.ZSaveValue = ""
        Me.SwRadioButton595.ZTableName = Nothing
        '
        'SwRadioButton596
        '
        Me.SwRadioButton596.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton596.Location = New System.Drawing.Point(248, 0)
        Me.SwRadioButton596.Name = "SwRadioButton596"
        Me.SwRadioButton596.Size = New System.Drawing.Size(40, 32)
        Me.SwRadioButton596.TabIndex = 63
        Me.SwRadioButton596.Text = "7"
        Me.SwRadioButton596.UseVisualStyleBackColor = False
        Me.SwRadioButton596.ZCheckedColor = -1
        Me.SwRadioButton596.ZColumnName = ""
        Me.SwRadioButton596.ZControlId = 0
        Me.SwRadioButton596.ZDatabaseValue = ""
        Me.SwRadioButton596.ZFamily = 0
        Me.SwRadioButton596.ZIsKey = False
        Me.SwRadioButton596.ZSaveValue = ""
        Me.SwRadioButton596.ZTableName = Nothing
        '
        'SwRadioButton597
        '
        Me.SwRadioButton597.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton597.Location = New System.Drawing.Point(216, 0)
        Me.SwRadioButton597.Name = "SwRadioButton597"
        Me.SwRadioButton597.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton597.TabIndex = 62
        Me.SwRadioButton597.Text = "6"
        Me.SwRadioButton597.UseVisualStyleBackColor = False
        Me.SwRadioButton597.ZCheckedColor = -1
        Me.SwRadioButton597.ZColumnName = ""
        Me.SwRadioButton597.ZControlId = 0
        Me.SwRadioButton597.ZDatabaseValue = ""
        Me.SwRadioButton597.ZFamily = 0
        Me.SwRadioButton597.ZIsKey = False
        Me.SwRadioButton597.ZSaveValue = ""
        Me.SwRadioButton597.ZTableName = Nothing
        '
        'SwRadioButton598
        '
        Me.SwRadioButton598.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton598.Location = New System.Drawing.Point(184, 0)
        Me.SwRadioButton598.Name = "SwRadioButton598"
        Me.SwRadioButton598.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton598.TabIndex = 61
        Me.SwRadioButton598.Text = "5"
        Me.SwRadioButton598.UseVisualStyleBackColor = False
        Me.SwRadioButton598.ZCheckedColor = -1
        Me.SwRadioButton598.ZColumnName = ""
        Me.SwRadioButton598.ZControlId = 0
        Me.SwRadioButton598.ZDatabaseValue = ""
        Me.SwRadioButton598.ZFamily = 0
        Me.SwRadioButton598.ZIsKey = False
        Me.SwRadioButton598.ZSaveValue = ""
        Me.SwRadioButton598.ZTableName = Nothing
        '
        'SwRadioButton599
        '
        Me.SwRadioButton599.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton599.Location = New System.Drawing.Point(40, 0)
        Me.SwRadioButton599.Name = "SwRadioButton599"
        Me.SwRadioButton599.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton599.TabIndex = 57
        Me.SwRadioButton599.Text = "1"
        Me.SwRadioButton599.UseVisualStyleBackColor = False
        Me.SwRadioButton599.ZCheckedColor = -1
        Me.SwRadioButton599.ZColumnName = ""
        Me.SwRadioButton599.ZControlId = 0
        Me.SwRadioButton599.ZDatabaseValue = ""
        Me.SwRadioButton599.ZFamily = 0
        Me.SwRadioButton599.ZIsKey = False
        Me.SwRadioButton599.ZSaveValue = ""
        Me.SwRadioButton599.ZTableName = Nothing
        '
        'SwRadioButton600
        '
        Me.SwRadioButton600.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton600.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton600.Name = "SwRadioButton600"
        Me.SwRadioButton600.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton600.TabIndex = 58
        Me.SwRadioButton600.Text = "2"
        Me.SwRadioButton600.UseVisualStyleBackColor = False
        Me.SwRadioButton600.ZCheckedColor = -1
        Me.SwRadioButton600.ZColumnName = ""
        Me.SwRadioButton600.ZControlId = 0
        Me.SwRadioButton600.ZDatabaseValue = ""
        Me.SwRadioButton600.ZFamily = 0
        Me.SwRadioButton600.ZIsKey = False
        Me.SwRadioButton600.ZSaveValue = ""
        Me.SwRadioButton600.ZTableName = Nothing
        '
        'SwRadioButton601
        '
        Me.SwRadioButton601.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton601.Location = New System.Drawing.Point(8, 0)
        Me.SwRadioButton601.Name = "SwRadioButton601"
        Me.SwRadioButton601.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton601.TabIndex = 60
        Me.SwRadioButton601.Text = "0"
        Me.SwRadioButton601.UseVisualStyleBackColor = False
        Me.SwRadioButton601.ZCheckedColor = -1
        Me.SwRadioButton601.ZColumnName = ""
        Me.SwRadioButton601.ZControlId = 0
        Me.SwRadioButton601.ZDatabaseValue = ""
        Me.SwRadioButton601.ZFamily = 1
        Me.SwRadioButton601.ZIsKey = False
        Me.SwRadioButton601.ZSaveValue = ""
        Me.SwRadioButton601.ZTableName = Nothing
        '
        'SwRadioButton602
        '
        Me.SwRadioButton602.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton602.Location = New System.Drawing.Point(104, 0)
        Me.SwRadioButton602.Name = "SwRadioButton602"
        Me.SwRadioButton602.Size = New System.Drawing.Size(40, 32)
        Me.SwRadioButton602.TabIndex = 59
        Me.SwRadioButton602.Text = "3"
        Me.SwRadioButton602.UseVisualStyleBackColor = False
        Me.SwRadioButton602.ZCheckedColor = -1
        Me.SwRadioButton602.ZColumnName = ""
        Me.SwRadioButton602.ZControlId = 0
        Me.SwRadioButton602.ZDatabaseValue = ""
        Me.SwRadioButton602.ZFamily = 0
        Me.SwRadioButton602.ZIsKey = False
        Me.SwRadioButton602.ZSaveValue = ""
        Me.SwRadioButton602.ZTableName = Nothing
        '
        'SwLabel136
        '
        Me.SwLabel136.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel136.Location = New System.Drawing.Point(8, 32)
        Me.SwLabel136.Name = "SwLabel136"
        Me.SwLabel136.Size = New System.Drawing.Size(104, 32)
        Me.SwLabel136.TabIndex = 164
        Me.SwLabel136.Text = "Pain Today:"
        Me.SwLabel136.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel136.ZControlId = 0
        '
        'pnlF40
        '
        Me.pnlF40.BackColor = System.Drawing.Color.Transparent
        Me.pnlF40.Controls.Add(Me.SwRadioButton603)
        Me.pnlF40.Controls.Add(Me.SwRadioButton604)
        Me.pnlF40.Controls.Add(Me.SwRadioButton605)
        Me.pnlF40.Location = New System.Drawing.Point(136, 0)
        Me.pnlF40.Name = "pnlF40"
        Me.pnlF40.Size = New System.Drawing.Size(232, 32)
        Me.pnlF40.TabIndex = 143
        Me.pnlF40.ZColumnName = ""
        Me.pnlF40.ZPanelType = 1
        '
        'SwRadioButton603
        '
        Me.SwRadioButton603.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton603.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton603.Name = "SwRadioButton603"
        Me.SwRadioButton603.Size = New System.Drawing.Size(77, 32)
        Me.SwRadioButton603.TabIndex = 47
        Me.SwRadioButton603.Text = "Worse"
        Me.SwRadioButton603.UseVisualStyleBackColor = False
        Me.SwRadioButton603.ZCheckedColor = 3
        Me.SwRadioButton603.ZColumnName = ""
        Me.SwRadioButton603.ZControlId = 0
        Me.SwRadioButton603.ZDatabaseValue = "Worse"
        Me.SwRadioButton603.ZFamily = 0
        Me.SwRadioButton603.ZIsKey = False
        Me.SwRadioButton603.ZSaveValue = ""
        Me.SwRadioButton603.ZTableName = Nothing
        '
        'SwRadioButton604
        '
        Me.SwRadioButton604.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton604.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton604.Name = "SwRadioButton604"
        Me.SwRadioButton604.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton604.TabIndex = 46
        Me.SwRadioButton604.Text = "Same"
        Me.SwRadioButton604.UseVisualStyleBackColor = False
        Me.SwRadioButton604.ZCheckedColor = 2
        Me.SwRadioButton604.ZColumnName = ""
        Me.SwRadioButton604.ZControlId = 0
        Me.SwRadioButton604.ZDatabaseValue = "Same"
        Me.SwRadioButton604.ZFamily = 0
        Me.SwRadioButton604.ZIsKey = False
        Me.SwRadioButton604.ZSaveValue = ""
        Me.SwRadioButton604.ZTableName = Nothing
        '
        'SwRadioButton605
        '
        Me.SwRadioButton605.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton605.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton605.Name = "SwRadioButton605"
        Me.SwRadioButton605.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton605.TabIndex = 45
        Me.SwRadioButton605.Text = "Better"
        Me.SwRadioButton605.UseVisualStyleBackColor = False
        Me.SwRadioButton605.ZCheckedColor = 1
        Me.SwRadioButton605.ZColumnName = ""
        Me.SwRadioButton605.ZControlId = 0
        Me.SwRadioButton605.ZDatabaseValue = "Better"
        Me.SwRadioButton605.ZFamily = 1
        Me.SwRadioButton605.ZIsKey = False
        Me.SwRadioButton605.ZSaveValue = ""
        Me.SwRadioButton605.ZTableName = Nothing
        '
        'XpComplaint39
        '
        Me.XpComplaint39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpComplaint39.AnimationRate = 50
        Me.XpComplaint39.BackColor = System.Drawing.Color.Transparent
        Me.XpComplaint39.CaptionCornerType = UIComponents.CornerType.Material
        Me.XpComplaint39.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint39.CaptionGradient.Start = System.Drawing.Color.White
        Me.XpComplaint39.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint39.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint39.Controls.Add(Me.ItemLayoutPanel39)
        Me.XpComplaint39.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XpComplaint39.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpComplaint39.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpComplaint39.ImageItems.ImageSet = Nothing
        Me.XpComplaint39.Location = New System.Drawing.Point(8, 3976)
        Me.XpComplaint39.Name = "XpComplaint39"
        Me.XpComplaint39.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint39.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint39.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint39.Size = New System.Drawing.Size(639, 100)
        Me.XpComplaint39.TabIndex = 38
        Me.XpComplaint39.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.XpComplaint39.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint39.VertAlignment = System.Drawing.StringAlignment.Center
        '
        'ItemLayoutPanel39
        '
        Me.ItemLayoutPanel39.AutoSize = True
        Me.ItemLayoutPanel39.BackColor = System.Drawing.Color.Transparent
        Me.ItemLayoutPanel39.BackgroundStyle = UIComponents.BackgroundStyle.Clear
        Me.ItemLayoutPanel39.Controls.Add(Me.pbShowDetails39)
        Me.ItemLayoutPanel39.Controls.Add(Me.pbComplaintDetails39)
        Me.ItemLayoutPanel39.Controls.Add(Me.SwLabel131)
        Me.ItemLayoutPanel39.Controls.Add(Me.SwLabel132)
        Me.ItemLayoutPanel39.Controls.Add(Me.pnlP39)
        Me.ItemLayoutPanel39.Controls.Add(Me.SwLabel133)
        Me.ItemLayoutPanel39.Controls.Add(Me.pnlF39)
        Me.ItemLayoutPanel39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemLayoutPanel39.Location = New System.Drawing.Point(2, 35)
        Me.ItemLayoutPanel39.Name = "ItemLayoutPanel39"
        Me.ItemLayoutPanel39.PanelGradient = CType(resources.GetObject("ItemLayoutPanel39.PanelGradient"), UIComponents.GradientColor)
        Me.ItemLayoutPanel39.Size = New System.Drawing.Size(635, 72)
        Me.ItemLayoutPanel39.TabIndex = 145
        '
        'pbShowDetails39
        '
        Me.pbShowDetails39.Location = New System.Drawing.Point(392, 5)
        Me.pbShowDetails39.Name = "pbShowDetails39"
        Me.pbShowDetails39.Size = New System.Drawing.Size(112, 24)
        Me.pbShowDetails39.TabIndex = 170
        Me.pbShowDetails39.Text = "Show Details"
        Me.pbShowDetails39.ZControlId = 0
        '
        'pbComplaintDetails39
        '
        Me.pbComplaintDetails39.Location = New System.Drawing.Point(520, 4)
        Me.pbComplaintDetails39.Name = "pbComplaintDetails39"
        Me.pbComplaintDetails39.Size = New System.Drawing.Size(104, 24)
        Me.pbComplaintDetails39.TabIndex = 168
        Me.pbComplaintDetails39.Text = "Edit Details"
        Me.pbComplaintDetails39.ZControlId = 0
        '
        'SwLabel131
        '
        Me.SwLabel131.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel131.Location = New System.Drawing.Point(8, 0)
        Me.SwLabel131.Name = "SwLabel131"
        Me.SwLabel131.Size = New System.Drawing.Size(72, 32)
        Me.SwLabel131.TabIndex = 167
        Me.SwLabel131.Text = "Feeling:"
        Me.SwLabel131.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel131.ZControlId = 0
        '
        'SwLabel132
        '
        Me.SwLabel132.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel132.Location = New System.Drawing.Point(536, 32)
        Me.SwLabel132.Name = "SwLabel132"
        Me.SwLabel132.Size = New System.Drawing.Size(112, 32)
        Me.SwLabel132.TabIndex = 166
        Me.SwLabel132.Text = "(Excruciating)"
        Me.SwLabel132.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel132.ZControlId = 0
        '
        'pnlP39
        '
        Me.pnlP39.BackColor = System.Drawing.Color.Transparent
        Me.pnlP39.Controls.Add(Me.SwPanel140)
        Me.pnlP39.Controls.Add(Me.SwPanel141)
        Me.pnlP39.Controls.Add(Me.SwPanel142)
        Me.pnlP39.Controls.Add(Me.SwRadioButton578)
        Me.pnlP39.Controls.Add(Me.SwRadioButton579)
        Me.pnlP39.Controls.Add(Me.SwRadioButton580)
        Me.pnlP39.Controls.Add(Me.SwRadioButton581)
        Me.pnlP39.Controls.Add(Me.SwRadioButton582)
        Me.pnlP39.Controls.Add(Me.SwRadioButton583)
        Me.pnlP39.Controls.Add(Me.SwRadioButton584)
        Me.pnlP39.Controls.Add(Me.SwRadioButton585)
        Me.pnlP39.Controls.Add(Me.SwRadioButton586)
        Me.pnlP39.Controls.Add(Me.SwRadioButton587)
        Me.pnlP39.Controls.Add(Me.SwRadioButton588)
        Me.pnlP39.Location = New System.Drawing.Point(128, 32)
        Me.pnlP39.Name = "pnlP39"
        Me.pnlP39.Size = New System.Drawing.Size(416, 32)
        Me.pnlP39.TabIndex = 165
        Me.pnlP39.ZColumnName = ""
        Me.pnlP39.ZPanelType = 1
        '
        'SwPanel140
        '
        Me.SwPanel140.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwPanel140.Location = New System.Drawing.Point(0, 0)
        Me.SwPanel140.Name = "SwPanel140"
        Me.SwPanel140.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel140.TabIndex = 67
        Me.SwPanel140.ZColumnName = ""
        Me.SwPanel140.ZPanelType = 1
        '
        'SwPanel141
        '
        Me.SwPanel141.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwPanel141.Location = New System.Drawing.Point(144, 0)
        Me.SwPanel141.Name = "SwPanel141"
        Me.SwPanel141.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel141.TabIndex = 169
        Me.SwPanel141.ZColumnName = ""
        Me.SwPanel141.ZPanelType = 1
        '
        'SwPanel142
        '
        Me.SwPanel142.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwPanel142.Location = New System.Drawing.Point(288, 0)
        Me.SwPanel142.Name = "SwPanel142"
        Me.SwPanel142.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel142.TabIndex = 169
        Me.SwPanel142.ZColumnName = ""
        Me.SwPanel142.ZPanelType = 1
        '
        'SwRadioButton578
        '
        Me.SwRadioButton578.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton578.Location = New System.Drawing.Point(296, 0)
        Me.SwRadioButton578.Name = "SwRadioButton578"
        Me.SwRadioButton578.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton578.TabIndex = 64
        Me.SwRadioButton578.Text = "8"
        Me.SwRadioButton578.UseVisualStyleBackColor = False
        Me.SwRadioButton578.ZCheckedColor = -1
        Me.SwRadioButton578.ZColumnName = ""
        Me.SwRadioButton578.ZControlId = 0
        Me.SwRadioButton578.ZDatabaseValue = ""
        Me.SwRadioButton578.ZFamily = 0
        Me.SwRadioButton578.ZIsKey = False
        Me.SwRadioButton578.ZSaveValue = ""
        Me.SwRadioButton578.ZTableName = Nothing
        '
        'SwRadioButton579
        '
        Me.SwRadioButton579.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton579.Location = New System.Drawing.Point(360, 0)
        Me.SwRadioButton579.Name = "SwRadioButton579"
        Me.SwRadioButton579.Size = New System.Drawing.Size(48, 32)
        Me.SwRadioButton579.TabIndex = 66
        Me.SwRadioButton579.Text = "10"
        Me.SwRadioButton579.UseVisualStyleBackColor = False
        Me.SwRadioButton579.ZCheckedColor = -1
        Me.SwRadioButton579.ZColumnName = ""
        Me.SwRadioButton579.ZControlId = 0
        Me.SwRadioButton579.ZDatabaseValue = ""
        Me.SwRadioButton579.ZFamily = 0
        Me.SwRadioButton579.ZIsKey = False
        Me.SwRadioButton579.ZSaveValue = ""
        Me.SwRadioButton579.ZTableName = Nothing
        '
        'SwRadioButton580
        '
        Me.SwRadioButton580.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton580.Location = New System.Drawing.Point(328, 0)
        Me.SwRadioButton580.Name = "SwRadioButton580"
        Me.SwRadioButton580.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton580.TabIndex = 65
        Me.SwRadioButton580.Text = "9"
        Me.SwRadioButton580.UseVisualStyleBackColor = False
        Me.SwRadioButton580.ZCheckedColor = -1
        Me.SwRadioButton580.ZColumnName = ""
        Me.SwRadioButton580.ZControlId = 0
        Me.SwRadioButton580.ZDatabaseValue = ""
        Me.SwRadioButton580.ZFamily = 0
        Me.SwRadioButton580.ZIsKey = False
        Me.SwRadioButton580.ZSaveValue = ""
        Me.SwRadioButton580.ZTableName = Nothing
        '
        'SwRadioButton581
        '
        Me.SwRadioButton581.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton581.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton581.Name = "SwRadioButton581"
        Me.SwRadioButton581.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton581.TabIndex = 60
        Me.SwRadioButton581.Text = "4"
        Me.SwRadioButton581.UseVisualStyleBackColor = False
        Me.SwRadioButton581.ZCheckedColor = -1
        Me.SwRadioButton581.ZColumnName = ""
        Me.SwRadioButton581.ZControlId = 0
        Me.SwRadioButton581.ZDatabaseValue = ""
        Me.SwRadioButton581.ZFamily = 0
        Me.SwRadioButton581.ZIsKey = False
        Me.SwRadioButton581.ZSaveValue = ""
        Me.SwRadioButton581.ZTableName = Nothing
        '
        'SwRadioButton582
        '
        Me.SwRadioButton582.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton582.Location = New System.Drawing.Point(248, 0)
        Me.SwRadioButton582.Name = "SwRadioButton582"
        Me.SwRadioButton582.Size = New System.Drawing.Size(40, 32)
        Me.SwRadioButton582.TabIndex = 63
        Me.SwRadioButton582.Text = "7"
        Me.SwRadioButton582.UseVisualStyleBackColor = False
        Me.SwRadioButton582.ZCheckedColor = -1
        Me.SwRadioButton582.ZColumnName = ""
        Me.SwRadioButton582.ZControlId = 0
        Me.SwRadioButton582.ZDatabaseValue = ""
        Me.SwRadioButton582.ZFamily = 0
        Me.SwRadioButton582.ZIsKey = False
        Me.SwRadioButton582.ZSaveValue = ""
        Me.SwRadioButton582.ZTableName = Nothing
        '
        'SwRadioButton583
        '
        Me.SwRadioButton583.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton583.Location = New System.Drawing.Point(216, 0)
        Me.SwRadioButton583.Name = "SwRadioButton583"
        Me.SwRadioButton583.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton583.TabIndex = 62
        Me.SwRadioButton583.Text = "6"
        Me.SwRadioButton583.UseVisualStyleBackColor = False
        Me.SwRadioButton583.ZCheckedColor = -1
        Me.SwRadioButton583.ZColumnName = ""
        Me.SwRadioButton583.ZControlId = 0
        Me.SwRadioButton583.ZDatabaseValue = ""
        Me.SwRadioButton583.ZFamily = 0
        Me.SwRadioButton583.ZIsKey = False
        Me.SwRadioButton583.ZSaveValue = ""
        Me.SwRadioButton583.ZTableName = Nothing
        '
        'SwRadioButton584
        '
        Me.SwRadioButton584.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton584.Location = New System.Drawing.Point(184, 0)
        Me.SwRadioButton584.Name = "SwRadioButton584"
        Me.SwRadioButton584.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton584.TabIndex = 61
        Me.SwRadioButton584.Text = "5"
        Me.SwRadioButton584.UseVisualStyleBackColor = False
        Me.SwRadioButton584.ZCheckedColor = -1
        Me.SwRadioButton584.ZColumnName = ""
        Me.SwRadioButton584.ZControlId = 0
        Me.SwRadioButton584.ZDatabaseValue = ""
        Me.SwRadioButton584.ZFamily = 0
        Me.SwRadioButton584.ZIsKey = False
        Me.SwRadioButton584.ZSaveValue = ""
        Me.SwRadioButton584.ZTableName = Nothing
        '
        'SwRadioButton585
        '
        Me.SwRadioButton585.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton585.Location = New System.Drawing.Point(40, 0)
        Me.SwRadioButton585.Name = "SwRadioButton585"
        Me.SwRadioButton585.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton585.TabIndex = 57
        Me.SwRadioButton585.Text = "1"
        Me.SwRadioButton585.UseVisualStyleBackColor = False
        Me.SwRadioButton585.ZCheckedColor = -1
        Me.SwRadioButton585.ZColumnName = ""
        Me.SwRadioButton585.ZControlId = 0
        Me.SwRadioButton585.ZDatabaseValue = ""
        Me.SwRadioButton585.ZFamily = 0
        Me.SwRadioButton585.ZIsKey = False
        Me.SwRadioButton585.ZSaveValue = ""
        Me.SwRadioButton585.ZTableName = Nothing
        '
        'SwRadioButton586
        '
        Me.SwRadioButton586.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton586.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton586.Name = "SwRadioButton586"
        Me.SwRadioButton586.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton586.TabIndex = 58
        Me.SwRadioButton586.Text = "2"
        Me.SwRadioButton586.UseVisualStyleBackColor = False
        Me.SwRadioButton586.ZCheckedColor = -1
        Me.SwRadioButton586.ZColumnName = ""
        Me.SwRadioButton586.ZControlId = 0
        Me.SwRadioButton586.ZDatabaseValue = ""
        Me.SwRadioButton586.ZFamily = 0
        Me.SwRadioButton586.ZIsKey = False
        Me.SwRadioButton586.ZSaveValue = ""
        Me.SwRadioButton586.ZTableName = Nothing
        '
        'SwRadioButton587
        '
        Me.SwRadioButton587.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton587.Location = New System.Drawing.Point(8, 0)
        Me.SwRadioButton587.Name = "SwRadioButton587"
        Me.SwRadioButton587.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton587.TabIndex = 60
        Me.SwRadioButton587.Text = "0"
        Me.SwRadioButton587.UseVisualStyleBackColor = False
        Me.SwRadioButton587.ZCheckedColor = -1
        Me.SwRadioButton587.ZColumnName = ""
        Me.SwRadioButton587.ZControlId = 0
        Me.SwRadioButton587.ZDatabaseValue = ""
        Me.SwRadioButton587.ZFamily = 1
        Me.SwRadioButton587.ZIsKey = False
        Me.SwRadioButton587.ZSaveValue = ""
        Me.SwRadioButton587.ZTableName = Nothing
        '
        'SwRadioButton588
        '
        Me.SwRadioButton588.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton588.Location = New System.Drawing.Point(104, 0)
        Me.SwRadioButton588.Name = "SwRadioButton588"
        Me.SwRadioButton588.Size = New System.Drawing.Size(40, 32)
        Me.SwRadioButton588.TabIndex = 59
        Me.SwRadioButton588.Text = "3"
        Me.SwRadioButton588.UseVisualStyleBackColor = False
        Me.SwRadioButton588.ZCheckedColor = -1
        Me.SwRadioButton588.ZColumnName = ""
        Me.SwRadioButton588.ZControlId = 0
        Me.SwRadioButton588.ZDatabaseValue = ""
        Me.SwRadioButton588.ZFamily = 0
        Me.SwRadioButton588.ZIsKey = False
        Me.SwRadioButton588.ZSaveValue = ""
        Me.SwRadioButton588.ZTableName = Nothing
        '
        'SwLabel133
        '
        Me.SwLabel133.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel133.Location = New System.Drawing.Point(8, 32)
        Me.SwLabel133.Name = "SwLabel133"
        Me.SwLabel133.Size = New System.Drawing.Size(104, 32)
        Me.SwLabel133.TabIndex = 164
        Me.SwLabel133.Text = "Pain Today:"
        Me.SwLabel133.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel133.ZControlId = 0
        '
        'pnlF39
        '
        Me.pnlF39.BackColor = System.Drawing.Color.Transparent
        Me.pnlF39.Controls.Add(Me.SwRadioButton589)
        Me.pnlF39.Controls.Add(Me.SwRadioButton590)
        Me.pnlF39.Controls.Add(Me.SwRadioButton591)
        Me.pnlF39.Location = New System.Drawing.Point(136, 0)
        Me.pnlF39.Name = "pnlF39"
        Me.pnlF39.Size = New System.Drawing.Size(232, 32)
        Me.pnlF39.TabIndex = 143
        Me.pnlF39.ZColumnName = ""
        Me.pnlF39.ZPanelType = 1
        '
        'SwRadioButton589
        '
        Me.SwRadioButton589.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton589.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton589.Name = "SwRadioButton589"
        Me.SwRadioButton589.Size = New System.Drawing.Size(77, 32)
        Me.SwRadioButton589.TabIndex = 47
        Me.SwRadioButton589.Text = "Worse"
        Me.SwRadioButton589.UseVisualStyleBackColor = False
        Me.SwRadioButton589.ZCheckedColor = 3
        Me.SwRadioButton589.ZColumnName = ""
        Me.SwRadioButton589.ZControlId = 0
        Me.SwRadioButton589.ZDatabaseValue = "Worse"
        Me.SwRadioButton589.ZFamily = 0
        Me.SwRadioButton589.ZIsKey = False
        Me.SwRadioButton589.ZSaveValue = ""
        Me.SwRadioButton589.ZTableName = Nothing
        '
        'SwRadioButton590
        '
        Me.SwRadioButton590.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton590.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton590.Name = "SwRadioButton590"
        Me.SwRadioButton590.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton590.TabIndex = 46
        Me.SwRadioButton590.Text = "Same"
        Me.SwRadioButton590.UseVisualStyleBackColor = False
        Me.SwRadioButton590.ZCheckedColor = 2
        Me.SwRadioButton590.ZColumnName = ""
        Me.SwRadioButton590.ZControlId = 0
        Me.SwRadioButton590.ZDatabaseValue = "Same"
        Me.SwRadioButton590.ZFamily = 0
        Me.SwRadioButton590.ZIsKey = False
        Me.SwRadioButton590.ZSaveValue = ""
        Me.SwRadioButton590.ZTableName = Nothing
        '
        'SwRadioButton591
        '
        Me.SwRadioButton591.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton591.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton591.Name = "SwRadioButton591"
        Me.SwRadioButton591.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton591.TabIndex = 45
        Me.SwRadioButton591.Text = "Better"
        Me.SwRadioButton591.UseVisualStyleBackColor = False
        Me.SwRadioButton591.ZCheckedColor = 1
        Me.SwRadioButton591.ZColumnName = ""
        Me.SwRadioButton591.ZControlId = 0
        Me.SwRadioButton591.ZDatabaseValue = "Better"
        Me.SwRadioButton591.ZFamily = 1
        Me.SwRadioButton591.ZIsKey = False
        Me.SwRadioButton591.ZSaveValue = ""
        Me.SwRadioButton591.ZTableName = Nothing
        '
        'XpComplaint38
        '
        Me.XpComplaint38.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpComplaint38.AnimationRate = 50
        Me.XpComplaint38.BackColor = System.Drawing.Color.Transparent
        Me.XpComplaint38.CaptionCornerType = UIComponents.CornerType.Material
        Me.XpComplaint38.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint38.CaptionGradient.Start = System.Drawing.Color.White
        Me.XpComplaint38.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint38.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint38.Controls.Add(Me.ItemLayoutPanel38)
        Me.XpComplaint38.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XpComplaint38.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpComplaint38.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpComplaint38.ImageItems.ImageSet = Nothing
        Me.XpComplaint38.Location = New System.Drawing.Point(8, 3872)
        Me.XpComplaint38.Name = "XpComplaint38"
        Me.XpComplaint38.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint38.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint38.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint38.Size = New System.Drawing.Size(639, 100)
        Me.XpComplaint38.TabIndex = 37
        Me.XpComplaint38.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.XpComplaint38.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint38.VertAlignment = System.Drawing.StringAlignment.Center
        '
        'ItemLayoutPanel38
        '
        Me.ItemLayoutPanel38.AutoSize = True
        Me.ItemLayoutPanel38.BackColor = System.Drawing.Color.Transparent
        Me.ItemLayoutPanel38.BackgroundStyle = UIComponents.BackgroundStyle.Clear
        Me.ItemLayoutPanel38.Controls.Add(Me.pbShowDetails38)
        Me.ItemLayoutPanel38.Controls.Add(Me.pbComplaintDetails38)
        Me.ItemLayoutPanel38.Controls.Add(Me.SwLabel128)
        Me.ItemLayoutPanel38.Controls.Add(Me.SwLabel129)
        Me.ItemLayoutPanel38.Controls.Add(Me.pnlP38)
        Me.ItemLayoutPanel38.Controls.Add(Me.SwLabel130)
        Me.ItemLayoutPanel38.Controls.Add(Me.pnlF38)
        Me.ItemLayoutPanel38.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemLayoutPanel38.Location = New System.Drawing.Point(2, 35)
        Me.ItemLayoutPanel38.Name = "ItemLayoutPanel38"
        Me.ItemLayoutPanel38.PanelGradient = CType(resources.GetObject("ItemLayoutPanel38.PanelGradient"), UIComponents.GradientColor)
        Me.ItemLayoutPanel38.Size = New System.Drawing.Size(635, 72)
        Me.ItemLayoutPanel38.TabIndex = 145
        '
        'pbShowDetails38
        '
        Me.pbShowDetails38.Location = New System.Drawing.Point(392, 5)
        Me.pbShowDetails38.Name = "pbShowDetails38"
        Me.pbShowDetails38.Size = New System.Drawing.Size(112, 24)
        Me.pbShowDetails38.TabIndex = 170
        Me.pbShowDetails38.Text = "Show Details"
        Me.pbShowDetails38.ZControlId = 0
        '
        'pbComplaintDetails38
        '
        Me.pbComplaintDetails38.Location = New System.Drawing.Point(520, 4)
        Me.pbComplaintDetails38.Name = "pbComplaintDetails38"
        Me.pbComplaintDetails38.Size = New System.Drawing.Size(104, 24)
        Me.pbComplaintDetails38.TabIndex = 168
        Me.pbComplaintDetails38.Text = "Edit Details"
        Me.pbComplaintDetails38.ZControlId = 0
        '
        'SwLabel128
        '
        Me.SwLabel128.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel128.Location = New System.Drawing.Point(8, 0)
        Me.SwLabel128.Name = "SwLabel128"
        Me.SwLabel128.Size = New System.Drawing.Size(72, 32)
        Me.SwLabel128.TabIndex = 167
        Me.SwLabel128.Text = "Feeling:"
        Me.SwLabel128.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel128.ZControlId = 0
        '
        'SwLabel129
        '
        Me.SwLabel129.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel129.Location = New System.Drawing.Point(536, 32)
        Me.SwLabel129.Name = "SwLabel129"
        Me.SwLabel129.Size = New System.Drawing.Size(112, 32)
        Me.SwLabel129.TabIndex = 166
        Me.SwLabel129.Text = "(Excruciating)"
        Me.SwLabel129.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel129.ZControlId = 0
        '
        'pnlP38
        '
        Me.pnlP38.BackColor = System.Drawing.Color.Transparent
        Me.pnlP38.Controls.Add(Me.SwPanel137)
        Me.pnlP38.Controls.Add(Me.SwPanel138)
        Me.pnlP38.Controls.Add(Me.SwPanel139)
        Me.pnlP38.Controls.Add(Me.SwRadioButton564)
        Me.pnlP38.Controls.Add(Me.SwRadioButton565)
        Me.pnlP38.Controls.Add(Me.SwRadioButton566)
        Me.pnlP38.Controls.Add(Me.SwRadioButton567)
        Me.pnlP38.Controls.Add(Me.SwRadioButton568)
        Me.pnlP38.Controls.Add(Me.SwRadioButton569)
        Me.pnlP38.Controls.Add(Me.SwRadioButton570)
        Me.pnlP38.Controls.Add(Me.SwRadioButton571)
        Me.pnlP38.Controls.Add(Me.SwRadioButton572)
        Me.pnlP38.Controls.Add(Me.SwRadioButton573)
        Me.pnlP38.Controls.Add(Me.SwRadioButton574)
        Me.pnlP38.Location = New System.Drawing.Point(128, 32)
        Me.pnlP38.Name = "pnlP38"
        Me.pnlP38.Size = New System.Drawing.Size(416, 32)
        Me.pnlP38.TabIndex = 165
        Me.pnlP38.ZColumnName = ""
        Me.pnlP38.ZPanelType = 1
        '
        'SwPanel137
        '
        Me.SwPanel137.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwPanel137.Location = New System.Drawing.Point(0, 0)
        Me.SwPanel137.Name = "SwPanel137"
        Me.SwPanel137.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel137.TabIndex = 67
        Me.SwPanel137.ZColumnName = ""
        Me.SwPanel137.ZPanelType = 1
        '
        'SwPanel138
        '
        Me.SwPanel138.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwPanel138.Location = New System.Drawing.Point(144, 0)
        Me.SwPanel138.Name = "SwPanel138"
        Me.SwPanel138.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel138.TabIndex = 169
        Me.SwPanel138.ZColumnName = ""
        Me.SwPanel138.ZPanelType = 1
        '
        'SwPanel139
        '
        Me.SwPanel139.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwPanel139.Location = New System.Drawing.Point(288, 0)
    End Sub
End Class
