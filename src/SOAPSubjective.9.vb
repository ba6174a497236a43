Imports Leszynski.Windows.inkToolbarDPE
Imports Melralin.Solutions.patient
Imports Melralin.Solutions.dbhelper
Imports Melralin.Solutions.swWindowControls
Imports Melralin.Solutions.ReportLibrary
Imports Melralin.Solutions.swAdditionalDetails
Imports Melralin.Solutions.SchedulerGlobals
Imports Melralin.Solutions.SchedulerShared
Imports Melralin.Solutions.swglobals
Imports C1.C1Report
Imports Melralin.Solutions.swfrmStandardSave
Imports Microsoft.Ink
Partial Public Class SOAPSubjective
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SOAPSubjective))
        '
        'SwRadioButton536
        '
        Me.SwRadioButton536.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton536.TabIndex = 64
        Me.SwRadioButton536.Text = "8"
        Me.SwRadioButton536.UseVisualStyleBackColor = False
        Me.SwRadioButton536.ZCheckedColor = -1
        Me.SwRadioButton536.ZColumnName = ""
        Me.SwRadioButton536.ZControlId = CType(0, Long)
        Me.SwRadioButton536.ZDatabaseValue = ""
        Me.SwRadioButton536.ZFamily = CType(0, Short)
        Me.SwRadioButton536.ZIsKey = False
        Me.SwRadioButton536.ZSaveValue = ""
        Me.SwRadioButton536.ZTableName = CType(Nothing, String)
        '
        'SwRadioButton537
        '
        Me.SwRadioButton537.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton537.Location = New System.Drawing.Point(360, 0)
        Me.SwRadioButton537.Name = "SwRadioButton537"
        Me.SwRadioButton537.Size = New System.Drawing.Size(48, 32)
        Me.SwRadioButton537.TabIndex = 66
        Me.SwRadioButton537.Text = "10"
        Me.SwRadioButton537.UseVisualStyleBackColor = False
        Me.SwRadioButton537.ZCheckedColor = -1
        Me.SwRadioButton537.ZColumnName = ""
        Me.SwRadioButton537.ZControlId = CType(0, Long)
        Me.SwRadioButton537.ZDatabaseValue = ""
        Me.SwRadioButton537.ZFamily = CType(0, Short)
        Me.SwRadioButton537.ZIsKey = False
        Me.SwRadioButton537.ZSaveValue = ""
        Me.SwRadioButton537.ZTableName = CType(Nothing, String)
        '
        'SwRadioButton538
        '
        Me.SwRadioButton538.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton538.Location = New System.Drawing.Point(328, 0)
        Me.SwRadioButton538.Name = "SwRadioButton538"
        Me.SwRadioButton538.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton538.TabIndex = 65
        Me.SwRadioButton538.Text = "9"
        Me.SwRadioButton538.UseVisualStyleBackColor = False
        Me.SwRadioButton538.ZCheckedColor = -1
        Me.SwRadioButton538.ZColumnName = ""
        Me.SwRadioButton538.ZControlId = CType(0, Long)
        Me.SwRadioButton538.ZDatabaseValue = ""
        Me.SwRadioButton538.ZFamily = CType(0, Short)
        Me.SwRadioButton538.ZIsKey = False
        Me.SwRadioButton538.ZSaveValue = ""
        Me.SwRadioButton538.ZTableName = CType(Nothing, String)
        '
        'SwRadioButton539
        '
        Me.SwRadioButton539.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton539.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton539.Name = "SwRadioButton539"
        Me.SwRadioButton539.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton539.TabIndex = 60
        Me.SwRadioButton539.Text = "4"
        Me.SwRadioButton539.UseVisualStyleBackColor = False
        Me.SwRadioButton539.ZCheckedColor = -1
        Me.SwRadioButton539.ZColumnName = ""
        Me.SwRadioButton539.ZControlId = CType(0, Long)
        Me.SwRadioButton539.ZDatabaseValue = ""
        Me.SwRadioButton539.ZFamily = CType(0, Short)
        Me.SwRadioButton539.ZIsKey = False
        Me.SwRadioButton539.ZSaveValue = ""
        Me.SwRadioButton539.ZTableName = CType(Nothing, String)
        '
        'SwRadioButton540
        '
        Me.SwRadioButton540.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton540.Location = New System.Drawing.Point(248, 0)
        Me.SwRadioButton540.Name = "SwRadioButton540"
        Me.SwRadioButton540.Size = New System.Drawing.Size(40, 32)
        Me.SwRadioButton540.TabIndex = 63
        Me.SwRadioButton540.Text = "7"
        Me.SwRadioButton540.UseVisualStyleBackColor = False
        Me.SwRadioButton540.ZCheckedColor = -1
        Me.SwRadioButton540.ZColumnName = ""
        Me.SwRadioButton540.ZControlId = CType(0, Long)
        Me.SwRadioButton540.ZDatabaseValue = ""
        Me.SwRadioButton540.ZFamily = CType(0, Short)
        Me.SwRadioButton540.ZIsKey = False
        Me.SwRadioButton540.ZSaveValue = ""
        Me.SwRadioButton540.ZTableName = CType(Nothing, String)
        '
        'SwRadioButton541
        '
        Me.SwRadioButton541.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton541.Location = New System.Drawing.Point(216, 0)
        Me.SwRadioButton541.Name = "SwRadioButton541"
        Me.SwRadioButton541.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton541.TabIndex = 62
        Me.SwRadioButton541.Text = "6"
        Me.SwRadioButton541.UseVisualStyleBackColor = False
        Me.SwRadioButton541.ZCheckedColor = -1
        Me.SwRadioButton541.ZColumnName = ""
        Me.SwRadioButton541.ZControlId = CType(0, Long)
        Me.SwRadioButton541.ZDatabaseValue = ""
        Me.SwRadioButton541.ZFamily = CType(0, Short)
        Me.SwRadioButton541.ZIsKey = False
        Me.SwRadioButton541.ZSaveValue = ""
        Me.SwRadioButton541.ZTableName = CType(Nothing, String)
        '
        'SwRadioButton542
        '
        Me.SwRadioButton542.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton542.Location = New System.Drawing.Point(184, 0)
        Me.SwRadioButton542.Name = "SwRadioButton542"
        Me.SwRadioButton542.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton542.TabIndex = 61
        Me.SwRadioButton542.Text = "5"
        Me.SwRadioButton542.UseVisualStyleBackColor = False
        Me.SwRadioButton542.ZCheckedColor = -1
        Me.SwRadioButton542.ZColumnName = ""
        Me.SwRadioButton542.ZControlId = CType(0, Long)
        Me.SwRadioButton542.ZDatabaseValue = ""
        Me.SwRadioButton542.ZFamily = CType(0, Short)
        Me.SwRadioButton542.ZIsKey = False
        Me.SwRadioButton542.ZSaveValue = ""
        Me.SwRadioButton542.ZTableName = CType(Nothing, String)
        '
        'SwRadioButton543
        '
        Me.SwRadioButton543.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton543.Location = New System.Drawing.Point(40, 0)
        Me.SwRadioButton543.Name = "SwRadioButton543"
        Me.SwRadioButton543.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton543.TabIndex = 57
        Me.SwRadioButton543.Text = "1"
        Me.SwRadioButton543.UseVisualStyleBackColor = False
        Me.SwRadioButton543.ZCheckedColor = -1
        Me.SwRadioButton543.ZColumnName = ""
        Me.SwRadioButton543.ZControlId = CType(0, Long)
        Me.SwRadioButton543.ZDatabaseValue = ""
        Me.SwRadioButton543.ZFamily = CType(0, Short)
        Me.SwRadioButton543.ZIsKey = False
        Me.SwRadioButton543.ZSaveValue = ""
        Me.SwRadioButton543.ZTableName = CType(Nothing, String)
        '
        'SwRadioButton544
        '
        Me.SwRadioButton544.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton544.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton544.Name = "SwRadioButton544"
        Me.SwRadioButton544.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton544.TabIndex = 58
        Me.SwRadioButton544.Text = "2"
        Me.SwRadioButton544.UseVisualStyleBackColor = False
        Me.SwRadioButton544.ZCheckedColor = -1
        Me.SwRadioButton544.ZColumnName = ""
        Me.SwRadioButton544.ZControlId = CType(0, Long)
        Me.SwRadioButton544.ZDatabaseValue = ""
        Me.SwRadioButton544.ZFamily = CType(0, Short)
        Me.SwRadioButton544.ZIsKey = False
        Me.SwRadioButton544.ZSaveValue = ""
        Me.SwRadioButton544.ZTableName = CType(Nothing, String)
        '
        'SwRadioButton545
        '
        Me.SwRadioButton545.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton545.Location = New System.Drawing.Point(8, 0)
        Me.SwRadioButton545.Name = "SwRadioButton545"
        Me.SwRadioButton545.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton545.TabIndex = 60
        Me.SwRadioButton545.Text = "0"
        Me.SwRadioButton545.UseVisualStyleBackColor = False
        Me.SwRadioButton545.ZCheckedColor = -1
        Me.SwRadioButton545.ZColumnName = ""
        Me.SwRadioButton545.ZControlId = CType(0, Long)
        Me.SwRadioButton545.ZDatabaseValue = ""
        Me.SwRadioButton545.ZFamily = CType(1, Short)
        Me.SwRadioButton545.ZIsKey = False
        Me.SwRadioButton545.ZSaveValue = ""
        Me.SwRadioButton545.ZTableName = CType(Nothing, String)
        '
        'SwRadioButton546
        '
        Me.SwRadioButton546.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton546.Location = New System.Drawing.Point(104, 0)
        Me.SwRadioButton546.Name = "SwRadioButton546"
        Me.SwRadioButton546.Size = New System.Drawing.Size(40, 32)
        Me.SwRadioButton546.TabIndex = 59
        Me.SwRadioButton546.Text = "3"
        Me.SwRadioButton546.UseVisualStyleBackColor = False
        Me.SwRadioButton546.ZCheckedColor = -1
        Me.SwRadioButton546.ZColumnName = ""
        Me.SwRadioButton546.ZControlId = CType(0, Long)
        Me.SwRadioButton546.ZDatabaseValue = ""
        Me.SwRadioButton546.ZFamily = CType(0, Short)
        Me.SwRadioButton546.ZIsKey = False
        Me.SwRadioButton546.ZSaveValue = ""
        Me.SwRadioButton546.ZTableName = CType(Nothing, String)
        '
        'SwLabel124
        '
        Me.SwLabel124.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel124.Location = New System.Drawing.Point(8, 32)
        Me.SwLabel124.Name = "SwLabel124"
        Me.SwLabel124.Size = New System.Drawing.Size(104, 32)
        Me.SwLabel124.TabIndex = 164
        Me.SwLabel124.Text = "Pain Today:"
        Me.SwLabel124.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel124.ZControlId = CType(0, Long)
        '
        'pnlF36
        '
        Me.pnlF36.BackColor = System.Drawing.Color.Transparent
        Me.pnlF36.Controls.Add(Me.SwRadioButton547)
        Me.pnlF36.Controls.Add(Me.SwRadioButton548)
        Me.pnlF36.Controls.Add(Me.SwRadioButton549)
        Me.pnlF36.Location = New System.Drawing.Point(136, 0)
        Me.pnlF36.Name = "pnlF36"
        Me.pnlF36.Size = New System.Drawing.Size(232, 32)
        Me.pnlF36.TabIndex = 143
        Me.pnlF36.ZColumnName = ""
        Me.pnlF36.ZPanelType = CType(1, Short)
        '
        'SwRadioButton547
        '
        Me.SwRadioButton547.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton547.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton547.Name = "SwRadioButton547"
        Me.SwRadioButton547.Size = New System.Drawing.Size(77, 32)
        Me.SwRadioButton547.TabIndex = 47
        Me.SwRadioButton547.Text = "Worse"
        Me.SwRadioButton547.UseVisualStyleBackColor = False
        Me.SwRadioButton547.ZCheckedColor = CType(3, Short)
        Me.SwRadioButton547.ZColumnName = ""
        Me.SwRadioButton547.ZControlId = CType(0, Long)
        Me.SwRadioButton547.ZDatabaseValue = "Worse"
        Me.SwRadioButton547.ZFamily = CType(0, Short)
        Me.SwRadioButton547.ZIsKey = False
        Me.SwRadioButton547.ZSaveValue = ""
        Me.SwRadioButton547.ZTableName = CType(Nothing, String)
        '
        'SwRadioButton548
        '
        Me.SwRadioButton548.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton548.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton548.Name = "SwRadioButton548"
        Me.SwRadioButton548.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton548.TabIndex = 46
        Me.SwRadioButton548.Text = "Same"
        Me.SwRadioButton548.UseVisualStyleBackColor = False
        Me.SwRadioButton548.ZCheckedColor = CType(2, Short)
        Me.SwRadioButton548.ZColumnName = ""
        Me.SwRadioButton548.ZControlId = CType(0, Long)
        Me.SwRadioButton548.ZDatabaseValue = "Same"
        Me.SwRadioButton548.ZFamily = CType(0, Short)
        Me.SwRadioButton548.ZIsKey = False
        Me.SwRadioButton548.ZSaveValue = ""
        Me.SwRadioButton548.ZTableName = CType(Nothing, String)
        '
        'SwRadioButton549
        '
        Me.SwRadioButton549.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton549.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton549.Name = "SwRadioButton549"
        Me.SwRadioButton549.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton549.TabIndex = 45
        Me.SwRadioButton549.Text = "Better"
        Me.SwRadioButton549.UseVisualStyleBackColor = False
        Me.SwRadioButton549.ZCheckedColor = CType(1, Short)
        Me.SwRadioButton549.ZColumnName = ""
        Me.SwRadioButton549.ZControlId = CType(0, Long)
        Me.SwRadioButton549.ZDatabaseValue = "Better"
        Me.SwRadioButton549.ZFamily = CType(1, Short)
        Me.SwRadioButton549.ZIsKey = False
        Me.SwRadioButton549.ZSaveValue = ""
        Me.SwRadioButton549.ZTableName = CType(Nothing, String)
        '
        'XpComplaint35
        '
        Me.XpComplaint35.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpComplaint35.AnimationRate = 50
        Me.XpComplaint35.BackColor = System.Drawing.Color.Transparent
        Me.XpComplaint35.CaptionCornerType = Global.UIComponents.CornerType.TopLeftandTopRight
        Me.XpComplaint35.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint35.CaptionGradient.Start = System.Drawing.Color.White
        Me.XpComplaint35.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint35.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint35.Controls.Add(Me.ItemLayoutPanel35)
        Me.XpComplaint35.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XpComplaint35.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpComplaint35.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpComplaint35.ImageItems.ImageSet = Nothing
        Me.XpComplaint35.Location = New System.Drawing.Point(8, 3560)
        Me.XpComplaint35.Name = "XpComplaint35"
        Me.XpComplaint35.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint35.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint35.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint35.Size = New System.Drawing.Size(639, 100)
        Me.XpComplaint35.TabIndex = 34
        Me.XpComplaint35.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.XpComplaint35.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint35.VertAlignment = System.Drawing.StringAlignment.Center
        '
        'ItemLayoutPanel35
        '
        Me.ItemLayoutPanel35.AutoSize = True
        Me.ItemLayoutPanel35.BackColor = System.Drawing.Color.Transparent
        Me.ItemLayoutPanel35.BackgroundStyle = Global.UIComponents.BackgroundStyle.ControlBackground
        Me.ItemLayoutPanel35.Controls.Add(Me.pbShowDetails35)
        Me.ItemLayoutPanel35.Controls.Add(Me.pbComplaintDetails35)
        Me.ItemLayoutPanel35.Controls.Add(Me.SwLabel119)
        Me.ItemLayoutPanel35.Controls.Add(Me.SwLabel120)
        Me.ItemLayoutPanel35.Controls.Add(Me.pnlP35)
        Me.ItemLayoutPanel35.Controls.Add(Me.SwLabel121)
        Me.ItemLayoutPanel35.Controls.Add(Me.pnlF35)
        Me.ItemLayoutPanel35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemLayoutPanel35.Location = New System.Drawing.Point(2, 35)
        Me.ItemLayoutPanel35.Name = "ItemLayoutPanel35"
        Me.ItemLayoutPanel35.PanelGradient = CType(resources.GetObject("ItemLayoutPanel35.PanelGradient"), Global.UIComponents.GradientColor)
        Me.ItemLayoutPanel35.Size = New System.Drawing.Size(635, 72)
        Me.ItemLayoutPanel35.TabIndex = 145
        '
        'pbShowDetails35
        '
        Me.pbShowDetails35.Location = New System.Drawing.Point(392, 5)
        Me.pbShowDetails35.Name = "pbShowDetails35"
        Me.pbShowDetails35.Size = New System.Drawing.Size(112, 24)
        Me.pbShowDetails35.TabIndex = 170
        Me.pbShowDetails35.Text = "Show Details"
        Me.pbShowDetails35.ZControlId = CType(0, Long)
        '
        'pbComplaintDetails35
        '
        Me.pbComplaintDetails35.Location = New System.Drawing.Point(520, 4)
        Me.pbComplaintDetails35.Name = "pbComplaintDetails35"
        Me.pbComplaintDetails35.Size = New System.Drawing.Size(104, 24)
        Me.pbComplaintDetails35.TabIndex = 168
        Me.pbComplaintDetails35.Text = "Edit Details"
        Me.pbComplaintDetails35.ZControlId = CType(0, Long)
        '
        'SwLabel119
        '
        Me.SwLabel119.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel119.Location = New System.Drawing.Point(8, 0)
        Me.SwLabel119.Name = "SwLabel119"
        Me.SwLabel119.Size = New System.Drawing.Size(72, 32)
        Me.SwLabel119.TabIndex = 167
        Me.SwLabel119.Text = "Feeling:"
        Me.SwLabel119.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel119.ZControlId = CType(0, Long)
        '
        'SwLabel120
        '
        Me.SwLabel120.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel120.Location = New System.Drawing.Point(536, 32)
        Me.SwLabel120.Name = "SwLabel120"
        Me.SwLabel120.Size = New System.Drawing.Size(112, 32)
        Me.SwLabel120.TabIndex = 166
        Me.SwLabel120.Text = "(Excruciating)"
        Me.SwLabel120.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel120.ZControlId = CType(0, Long)
        '
        'pnlP35
        '
        Me.pnlP35.BackColor = System.Drawing.Color.Transparent
        Me.pnlP35.Controls.Add(Me.SwPanel125)
        Me.pnlP35.Controls.Add(Me.SwPanel129)
        Me.pnlP35.Controls.Add(Me.SwPanel130)
        Me.pnlP35.Controls.Add(Me.SwRadioButton522)
        Me.pnlP35.Controls.Add(Me.SwRadioButton523)
        Me.pnlP35.Controls.Add(Me.SwRadioButton524)
        Me.pnlP35.Controls.Add(Me.SwRadioButton525)
        Me.pnlP35.Controls.Add(Me.SwRadioButton526)
        Me.pnlP35.Controls.Add(Me.SwRadioButton527)
        Me.pnlP35.Controls.Add(Me.SwRadioButton528)
        Me.pnlP35.Controls.Add(Me.SwRadioButton529)
        Me.pnlP35.Controls.Add(Me.SwRadioButton530)
        Me.pnlP35.Controls.Add(Me.SwRadioButton531)
        Me.pnlP35.Controls.Add(Me.SwRadioButton532)
        Me.pnlP35.Location = New System.Drawing.Point(128, 32)
        Me.pnlP35.Name = "pnlP35"
        Me.pnlP35.Size = New System.Drawing.Size(416, 32)
        Me.pnlP35.TabIndex = 165
        Me.pnlP35.ZColumnName = ""
        Me.pnlP35.ZPanelType = CType(1, Short)
        '
        'SwPanel125
        '
        Me.SwPanel125.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwPanel125.Location = New System.Drawing.Point(0, 0)
        Me.SwPanel125.Name = "SwPanel125"
        Me.SwPanel125.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel125.TabIndex = 67
        Me.SwPanel125.ZColumnName = ""
        Me.SwPanel125.ZPanelType = CType(1, Short)
        '
        'SwPanel129
        '
        Me.SwPanel129.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwPanel129.Location = New System.Drawing.Point(144, 0)
        Me.SwPanel129.Name = "SwPanel129"
        Me.SwPanel129.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel129.TabIndex = 169
        Me.SwPanel129.ZColumnName = ""
        Me.SwPanel129.ZPanelType = CType(1, Short)
        '
        'SwPanel130
        '
        Me.SwPanel130.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwPanel130.Location = New System.Drawing.Point(288, 0)
        Me.SwPanel130.Name = "SwPanel130"
        Me.SwPanel130.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel130.TabIndex = 169
        Me.SwPanel130.ZColumnName = ""
        Me.SwPanel130.ZPanelType = CType(1, Short)
        '
        'SwRadioButton522
        '
        Me.SwRadioButton522.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton522.Location = New System.Drawing.Point(296, 0)
        Me.SwRadioButton522.Name = "SwRadioButton522"
        Me.SwRadioButton522.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton522.TabIndex = 64
        Me.SwRadioButton522.Text = "8"
        Me.SwRadioButton522.UseVisualStyleBackColor = False
        Me.SwRadioButton522.ZCheckedColor = -1
        Me.SwRadioButton522.ZColumnName = ""
        Me.SwRadioButton522.ZControlId = CType(0, Long)
        Me.SwRadioButton522.ZDatabaseValue = ""
        Me.SwRadioButton522.ZFamily = CType(0, Short)
        Me.SwRadioButton522.ZIsKey = False
        Me.SwRadioButton522.ZSaveValue = ""
        Me.SwRadioButton522.ZTableName = CType(Nothing, String)
        '
        'SwRadioButton523
        '
        Me.SwRadioButton523.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton523.Location = New System.Drawing.Point(360, 0)
        Me.SwRadioButton523.Name = "SwRadioButton523"
        Me.SwRadioButton523.Size = New System.Drawing.Size(48, 32)
        Me.SwRadioButton523.TabIndex = 66
        Me.SwRadioButton523.Text = "10"
        Me.SwRadioButton523.UseVisualStyleBackColor = False
        Me.SwRadioButton523.ZCheckedColor = -1
        Me.SwRadioButton523.ZColumnName = ""
        Me.SwRadioButton523.ZControlId = CType(0, Long)
        Me.SwRadioButton523.ZDatabaseValue = ""
        Me.SwRadioButton523.ZFamily = CType(0, Short)
        Me.SwRadioButton523.ZIsKey = False
        Me.SwRadioButton523.ZSaveValue = ""
        Me.SwRadioButton523.ZTableName = CType(Nothing, String)
        '
        'SwRadioButton524
        '
        Me.SwRadioButton524.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton524.Location = New System.Drawing.Point(328, 0)
        Me.SwRadioButton524.Name = "SwRadioButton524"
        Me.SwRadioButton524.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton524.TabIndex = 65
        Me.SwRadioButton524.Text = "9"
        Me.SwRadioButton524.UseVisualStyleBackColor = False
        Me.SwRadioButton524.ZCheckedColor = -1
        Me.SwRadioButton524.ZColumnName = ""
        Me.SwRadioButton524.ZControlId = CType(0, Long)
        Me.SwRadioButton524.ZDatabaseValue = ""
        Me.SwRadioButton524.ZFamily = CType(0, Short)
        Me.SwRadioButton524.ZIsKey = False
        Me.SwRadioButton524.ZSaveValue = ""
        Me.SwRadioButton524.ZTableName = CType(Nothing, String)
        '
        'SwRadioButton525
        '
        Me.SwRadioButton525.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton525.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton525.Name = "SwRadioButton525"
        Me.SwRadioButton525.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton525.TabIndex = 60
        Me.SwRadioButton525.Text = "4"
        Me.SwRadioButton525.UseVisualStyleBackColor = False
        Me.SwRadioButton525.ZCheckedColor = -1
        Me.SwRadioButton525.ZColumnName = ""
        Me.SwRadioButton525.ZControlId = CType(0, Long)
        Me.SwRadioButton525.ZDatabaseValue = ""
        Me.SwRadioButton525.ZFamily = CType(0, Short)
        Me.SwRadioButton525.ZIsKey = False
        Me.SwRadioButton525.ZSaveValue = ""
        Me.SwRadioButton525.ZTableName = CType(Nothing, String)
        '
        'SwRadioButton526
        '
        Me.SwRadioButton526.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton526.Location = New System.Drawing.Point(248, 0)
        Me.SwRadioButton526.Name = "SwRadioButton526"
        Me.SwRadioButton526.Size = New System.Drawing.Size(40, 32)
        Me.SwRadioButton526.TabIndex = 63
        Me.SwRadioButton526.Text = "7"
        Me.SwRadioButton526.UseVisualStyleBackColor = False
        Me.SwRadioButton526.ZCheckedColor = -1
        Me.SwRadioButton526.ZColumnName = ""
        Me.SwRadioButton526.ZControlId = CType(0, Long)
        Me.SwRadioButton526.ZDatabaseValue = ""
        Me.SwRadioButton526.ZFamily = CType(0, Short)
        Me.SwRadioButton526.ZIsKey = False
        Me.SwRadioButton526.ZSaveValue = ""
        Me.SwRadioButton526.ZTableName = CType(Nothing, String)
        '
        'SwRadioButton527
        '
        Me.SwRadioButton527.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton527.Location = New System.Drawing.Point(216, 0)
        Me.SwRadioButton527.Name = "SwRadioButton527"
        Me.SwRadioButton527.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton527.TabIndex = 62
        Me.SwRadioButton527.Text = "6"
        Me.SwRadioButton527.UseVisualStyleBackColor = False
        Me.SwRadioButton527.ZCheckedColor = -1
        Me.SwRadioButton527.ZColumnName = ""
        Me.SwRadioButton527.ZControlId = CType(0, Long)
        Me.SwRadioButton527.ZDatabaseValue = ""
        Me.SwRadioButton527.ZFamily = CType(0, Short)
        Me.SwRadioButton527.ZIsKey = False
        Me.SwRadioButton527.ZSaveValue = ""
        Me.SwRadioButton527.ZTableName = CType(Nothing, String)
        '
        'SwRadioButton528
        '
        Me.SwRadioButton528.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton528.Location = New System.Drawing.Point(184, 0)
        Me.SwRadioButton528.Name = "SwRadioButton528"
        Me.SwRadioButton528.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton528.TabIndex = 61
        Me.SwRadioButton528.Text = "5"
        Me.SwRadioButton528.UseVisualStyleBackColor = False
        Me.SwRadioButton528.ZCheckedColor = -1
        Me.SwRadioButton528.ZColumnName = ""
        Me.SwRadioButton528.ZControlId = CType(0, Long)
        Me.SwRadioButton528.ZDatabaseValue = ""
        Me.SwRadioButton528.ZFamily = CType(0, Short)
        Me.SwRadioButton528.ZIsKey = False
        Me.SwRadioButton528.ZSaveValue = ""
        Me.SwRadioButton528.ZTableName = CType(Nothing, String)
        '
        'SwRadioButton529
        '
        Me.SwRadioButton529.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton529.Location = New System.Drawing.Point(40, 0)
        Me.SwRadioButton529.Name = "SwRadioButton529"
        Me.SwRadioButton529.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton529.TabIndex = 57
        Me.SwRadioButton529.Text = "1"
        Me.SwRadioButton529.UseVisualStyleBackColor = False
        Me.SwRadioButton529.ZCheckedColor = -1
        Me.SwRadioButton529.ZColumnName = ""
        Me.SwRadioButton529.ZControlId = CType(0, Long)
        Me.SwRadioButton529.ZDatabaseValue = ""
        Me.SwRadioButton529.ZFamily = CType(0, Short)
        Me.SwRadioButton529.ZIsKey = False
        Me.SwRadioButton529.ZSaveValue = ""
        Me.SwRadioButton529.ZTableName = CType(Nothing, String)
        '
        'SwRadioButton530
        '
        Me.SwRadioButton530.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton530.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton530.Name = "SwRadioButton530"
        Me.SwRadioButton530.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton530.TabIndex = 58
        Me.SwRadioButton530.Text = "2"
        Me.SwRadioButton530.UseVisualStyleBackColor = False
        Me.SwRadioButton530.ZCheckedColor = -1
        Me.SwRadioButton530.ZColumnName = ""
        Me.SwRadioButton530.ZControlId = CType(0, Long)
        Me.SwRadioButton530.ZDatabaseValue = ""
        Me.SwRadioButton530.ZFamily = CType(0, Short)
        Me.SwRadioButton530.ZIsKey = False
        Me.SwRadioButton530.ZSaveValue = ""
        Me.SwRadioButton530.ZTableName = CType(Nothing, String)
        '
        'SwRadioButton531
        '
        Me.SwRadioButton531.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton531.Location = New System.Drawing.Point(8, 0)
        Me.SwRadioButton531.Name = "SwRadioButton531"
        Me.SwRadioButton531.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton531.TabIndex = 60
        Me.SwRadioButton531.Text = "0"
        Me.SwRadioButton531.UseVisualStyleBackColor = False
        Me.SwRadioButton531.ZCheckedColor = -1
        Me.SwRadioButton531.ZColumnName = ""
        Me.SwRadioButton531.ZControlId = CType(0, Long)
        Me.SwRadioButton531.ZDatabaseValue = ""
        Me.SwRadioButton531.ZFamily = CType(1, Short)
        Me.SwRadioButton531.ZIsKey = False
        Me.SwRadioButton531.ZSaveValue = ""
        Me.SwRadioButton531.ZTableName = CType(Nothing, String)
        '
        'SwRadioButton532
        '
        Me.SwRadioButton532.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton532.Location = New System.Drawing.Point(104, 0)
        Me.SwRadioButton532.Name = "SwRadioButton532"
        Me.SwRadioButton532.Size = New System.Drawing.Size(40, 32)
        Me.SwRadioButton532.TabIndex = 59
        Me.SwRadioButton532.Text = "3"
        Me.SwRadioButton532.UseVisualStyleBackColor = False
        Me.SwRadioButton532.ZCheckedColor = -1
        Me.SwRadioButton532.ZColumnName = ""
        Me.SwRadioButton532.ZControlId = CType(0, Long)
        Me.SwRadioButton532.ZDatabaseValue = ""
        Me.SwRadioButton532.ZFamily = CType(0, Short)
        Me.SwRadioButton532.ZIsKey = False
        Me.SwRadioButton532.ZSaveValue = ""
        Me.SwRadioButton532.ZTableName = CType(Nothing, String)
        '
        'SwLabel121
        '
        Me.SwLabel121.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel121.Location = New System.Drawing.Point(8, 32)
        Me.SwLabel121.Name = "SwLabel121"
        Me.SwLabel121.Size = New System.Drawing.Size(104, 32)
        Me.SwLabel121.TabIndex = 164
        Me.SwLabel121.Text = "Pain Today:"
        Me.SwLabel121.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel121.ZControlId = CType(0, Long)
        '
        'pnlF35
        '
        Me.pnlF35.BackColor = System.Drawing.Color.Transparent
        Me.pnlF35.Controls.Add(Me.SwRadioButton533)
        Me.pnlF35.Controls.Add(Me.SwRadioButton534)
        Me.pnlF35.Controls.Add(Me.SwRadioButton535)
        Me.pnlF35.Location = New System.Drawing.Point(136, 0)
        Me.pnlF35.Name = "pnlF35"
        Me.pnlF35.Size = New System.Drawing.Size(232, 32)
        Me.pnlF35.TabIndex = 143
        Me.pnlF35.ZColumnName = ""
        Me.pnlF35.ZPanelType = CType(1, Short)
        '
        'SwRadioButton533
        '
        Me.SwRadioButton533.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton533.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton533.Name = "SwRadioButton533"
        Me.SwRadioButton533.Size = New System.Drawing.Size(77, 32)
        Me.SwRadioButton533.TabIndex = 47
        Me.SwRadioButton533.Text = "Worse"
        Me.SwRadioButton533.UseVisualStyleBackColor = False
        Me.SwRadioButton533.ZCheckedColor = CType(3, Short)
        Me.SwRadioButton533.ZColumnName = ""
        Me.SwRadioButton533.ZControlId = CType(0, Long)
        Me.SwRadioButton533.ZDatabaseValue = "Worse"
        Me.SwRadioButton533.ZFamily = CType(0, Short)
        Me.SwRadioButton533.ZIsKey = False
        Me.SwRadioButton533.ZSaveValue = ""
        Me.SwRadioButton533.ZTableName = CType(Nothing, String)
        '
        'SwRadioButton534
        '
        Me.SwRadioButton534.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton534.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton534.Name = "SwRadioButton534"
        Me.SwRadioButton534.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton534.TabIndex = 46
        Me.SwRadioButton534.Text = "Same"
        Me.SwRadioButton534.UseVisualStyleBackColor = False
        Me.SwRadioButton534.ZCheckedColor = CType(2, Short)
        Me.SwRadioButton534.ZColumnName = ""
        Me.SwRadioButton534.ZControlId = CType(0, Long)
        Me.SwRadioButton534.ZDatabaseValue = "Same"
        Me.SwRadioButton534.ZFamily = CType(0, Short)
        Me.SwRadioButton534.ZIsKey = False
        Me.SwRadioButton534.ZSaveValue = ""
        Me.SwRadioButton534.ZTableName = CType(Nothing, String)
        '
        'SwRadioButton535
        '
        Me.SwRadioButton535.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton535.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton535.Name = "SwRadioButton535"
        Me.SwRadioButton535.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton535.TabIndex = 45
        Me.SwRadioButton535.Text = "Better"
        Me.SwRadioButton535.UseVisualStyleBackColor = False
        Me.SwRadioButton535.ZCheckedColor = CType(1, Short)
        Me.SwRadioButton535.ZColumnName = ""
        Me.SwRadioButton535.ZControlId = CType(0, Long)
        Me.SwRadioButton535.ZDatabaseValue = "Better"
        Me.SwRadioButton535.ZFamily = CType(1, Short)
        Me.SwRadioButton535.ZIsKey = False
        Me.SwRadioButton535.ZSaveValue = ""
        Me.SwRadioButton535.ZTableName = CType(Nothing, String)
        '
        'XpComplaint34
        '
        Me.XpComplaint34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpComplaint34.AnimationRate = 50
        Me.XpComplaint34.BackColor = System.Drawing.Color.Transparent
        Me.XpComplaint34.CaptionCornerType = Global.UIComponents.CornerType.TopLeftandTopRight
        Me.XpComplaint34.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint34.CaptionGradient.Start = System.Drawing.Color.White
        Me.XpComplaint34.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint34.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint34.Controls.Add(Me.ItemLayoutPanel34)
        Me.XpComplaint34.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XpComplaint34.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpComplaint34.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpComplaint34.ImageItems.ImageSet = Nothing
        Me.XpComplaint34.Location = New System.Drawing.Point(8, 3456)
        Me.XpComplaint34.Name = "XpComplaint34"
        Me.XpComplaint34.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint34.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint34.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint34.Size = New System.Drawing.Size(639, 100)
        Me.XpComplaint34.TabIndex = 33
        Me.XpComplaint34.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.XpComplaint34.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint34.VertAlignment = System.Drawing.StringAlignment.Center
        '
        'ItemLayoutPanel34
        '
        Me.ItemLayoutPanel34.AutoSize = True
        Me.ItemLayoutPanel34.BackColor = System.Drawing.Color.Transparent
        Me.ItemLayoutPanel34.BackgroundStyle = Global.UIComponents.BackgroundStyle.ControlBackground
        Me.ItemLayoutPanel34.Controls.Add(Me.pbShowDetails34)
        Me.ItemLayoutPanel34.Controls.Add(Me.pbComplaintDetails34)
        Me.ItemLayoutPanel34.Controls.Add(Me.SwLabel116)
        Me.ItemLayoutPanel34.Controls.Add(Me.SwLabel117)
        Me.ItemLayoutPanel34.Controls.Add(Me.pnlP34)
        Me.ItemLayoutPanel34.Controls.Add(Me.SwLabel118)
        Me.ItemLayoutPanel34.Controls.Add(Me.pnlF34)
        Me.ItemLayoutPanel34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemLayoutPanel34.Location = New System.Drawing.Point(2, 35)
        Me.ItemLayoutPanel34.Name = "ItemLayoutPanel34"
        Me.ItemLayoutPanel34.PanelGradient = CType(resources.GetObject("ItemLayoutPanel34.PanelGradient"), Global.UIComponents.GradientColor)
        Me.ItemLayoutPanel34.Size = New System.Drawing.Size(635, 72)
        Me.ItemLayoutPanel34.TabIndex = 145
        '
        'pbShowDetails34
        '
        Me.pbShowDetails34.Location = New System.Drawing.Point(392, 5)
        Me.pbShowDetails34.Name = "pbShowDetails34"
        Me.pbShowDetails34.Size = New System.Drawing.Size(112, 24)
        Me.pbShowDetails34.TabIndex = 170
        Me.pbShowDetails34.Text = "Show Details"
        Me.pbShowDetails34.ZControlId = CType(0, Long)
        '
        'pbComplaintDetails34
        '
        Me.pbComplaintDetails34.Location = New System.Drawing.Point(520, 4)
        Me.pbComplaintDetails34.Name = "pbComplaintDetails34"
        Me.pbComplaintDetails34.Size = New System.Drawing.Size(104, 24)
        Me.pbComplaintDetails34.TabIndex = 168
        Me.pbComplaintDetails34.Text = "Edit Details"
        Me.pbComplaintDetails34.ZControlId = CType(0, Long)
        '
        'SwLabel116
        '
        Me.SwLabel116.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel116.Location = New System.Drawing.Point(8, 0)
        Me.SwLabel116.Name = "SwLabel116"
        Me.SwLabel116.Size = New System.Drawing.Size(72, 32)
        Me.SwLabel116.TabIndex = 167
        Me.SwLabel116.Text = "Feeling:"
        Me.SwLabel116.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel116.ZControlId = CType(0, Long)
        '
        'SwLabel117
        '
        Me.SwLabel117.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel117.Location = New System.Drawing.Point(536, 32)
        Me.SwLabel117.Name = "SwLabel117"
        Me.SwLabel117.Size = New System.Drawing.Size(112, 32)
        Me.SwLabel117.TabIndex = 166
        Me.SwLabel117.Text = "(Excruciating)"
        Me.SwLabel117.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel117.ZControlId = CType(0, Long)
        '
        'pnlP34
        '
        Me.pnlP34.BackColor = System.Drawing.Color.Transparent
        Me.pnlP34.Controls.Add(Me.SwPanel119)
        Me.pnlP34.Controls.Add(Me.SwPanel120)
        Me.pnlP34.Controls.Add(Me.SwPanel124)
        Me.pnlP34.Controls.Add(Me.SwRadioButton508)
        Me.pnlP34.Controls.Add(Me.SwRadioButton509)
        Me.pnlP34.Controls.Add(Me.SwRadioButton510)
        Me.pnlP34.Controls.Add(Me.SwRadioButton511)
        Me.pnlP34.Controls.Add(Me.SwRadioButton512)
        Me.pnlP34.Controls.Add(Me.SwRadioButton513)
        Me.pnlP34.Controls.Add(Me.SwRadioButton514)
        Me.pnlP34.Controls.Add(Me.SwRadioButton515)
        Me.pnlP34.Controls.Add(Me.SwRadioButton516)
        Me.pnlP34.Controls.Add(Me.SwRadioButton517)
        Me.pnlP34.Controls.Add(Me.SwRadioButton518)
        Me.pnlP34.Location = New System.Drawing.Point(128, 32)
        Me.pnlP34.Name = "pnlP34"
        Me.pnlP34.Size = New System.Drawing.Size(416, 32)
        Me.pnlP34.TabIndex = 165
        Me.pnlP34.ZColumnName = ""
        Me.pnlP34.ZPanelType = CType(1, Short)
        '
        'SwPanel119
        '
        Me.SwPanel119.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwPanel119.Location = New System.Drawing.Point(0, 0)
        Me.SwPanel119.Name = "SwPanel119"
        Me.SwPanel119.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel119.TabIndex = 67
        Me.SwPanel119.ZColumnName = ""
        Me.SwPanel119.ZPanelType = CType(1, Short)
        '
        'SwPanel120
        '
        Me.SwPanel120.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwPanel120.Location = New System.Drawing.Point(144, 0)
        Me.SwPanel120.Name = "SwPanel120"
        Me.SwPanel120.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel120.TabIndex = 169
        Me.SwPanel120.ZColumnName = ""
        Me.SwPanel120.ZPanelType = CType(1, Short)
        '
        'SwPanel124
        '
        Me.SwPanel124.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwPanel124.Location = New System.Drawing.Point(288, 0)
        Me.SwPanel124.Name = "SwPanel124"
        Me.SwPanel124.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel124.TabIndex = 169
        Me.SwPanel124.ZColumnName = ""
        Me.SwPanel124.ZPanelType = CType(1, Short)
        '
        'SwRadioButton508
        '
        Me.SwRadioButton508.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton508.Location = New System.Drawing.Point(296, 0)
        Me.SwRadioButton508.Name = "SwRadioButton508"
        Me.SwRadioButton508.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton508.TabIndex = 64
        Me.SwRadioButton508.Text = "8"
        Me.SwRadioButton508.UseVisualStyleBackColor = False
        Me.SwRadioButton508.ZCheckedColor = -1
        Me.SwRadioButton508.ZColumnName = ""
        Me.SwRadioButton508.ZControlId = CType(0, Long)
        Me.SwRadioButton508.ZDatabaseValue = ""
        Me.SwRadioButton508.ZFamily = CType(0, Short)
        Me.SwRadioButton508.ZIsKey = False
        Me.SwRadioButton508.ZSaveValue = ""
        Me.SwRadioButton508.ZTableName = CType(Nothing, String)
    End Sub
End Class
