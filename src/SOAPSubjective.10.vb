Imports System.Windows.Forms
Imports System.Drawing

Imports patientData.DiagnosisData
Imports patientData.DrugData

Imports SOAPSubjectiveBuilder.SubjComplaints
Imports SOAPSubjectiveBuilder.SubjData
Imports SOAPSubjectiveBuilder.SubjDrugs
Imports Diagnosis.PatDrugData
Imports Diagnosis

Imports System.Data.SqlClient
Imports melralin.solutions.chirowrite.dbhelper
Imports melralin.solutions.chirowrite.SharedData


Partial Public Class SOAPSubjective : Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart17()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SOAPSubjective))
        Me.SwRadioButton427.Name = "SwRadioButton427"
        Me.SwRadioButton427.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton427.TabIndex = 60
        Me.SwRadioButton427.Text = "4"
        Me.SwRadioButton427.UseVisualStyleBackColor = False
        Me.SwRadioButton427.ZCheckedColor = -1
        Me.SwRadioButton427.ZColumnName = ""
        Me.SwRadioButton427.ZControlId = 0
        Me.SwRadioButton427.ZDatabaseValue = ""
        Me.SwRadioButton427.ZFamily = 0
        Me.SwRadioButton427.ZIsKey = False
        Me.SwRadioButton427.ZSaveValue = ""
        Me.SwRadioButton427.ZTableName = Nothing
        Me.SwRadioButton428.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton428.Location = New System.Drawing.Point(248, 0)
        Me.SwRadioButton428.Name = "SwRadioButton428"
        Me.SwRadioButton428.Size = New System.Drawing.Size(40, 32)
        Me.SwRadioButton428.TabIndex = 63
        Me.SwRadioButton428.Text = "7"
        Me.SwRadioButton428.UseVisualStyleBackColor = False
        Me.SwRadioButton428.ZCheckedColor = -1
        Me.SwRadioButton428.ZColumnName = ""
        Me.SwRadioButton428.ZControlId = 0
        Me.SwRadioButton428.ZDatabaseValue = ""
        Me.SwRadioButton428.ZFamily = 0
        Me.SwRadioButton428.ZIsKey = False
        Me.SwRadioButton428.ZSaveValue = ""
        Me.SwRadioButton428.ZTableName = Nothing
        Me.SwRadioButton429.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton429.Location = New System.Drawing.Point(216, 0)
        Me.SwRadioButton429.Name = "SwRadioButton429"
        Me.SwRadioButton429.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton429.TabIndex = 62
        Me.SwRadioButton429.Text = "6"
        Me.SwRadioButton429.UseVisualStyleBackColor = False
        Me.SwRadioButton429.ZCheckedColor = -1
        Me.SwRadioButton429.ZColumnName = ""
        Me.SwRadioButton429.ZControlId = 0
        Me.SwRadioButton429.ZDatabaseValue = ""
        Me.SwRadioButton429.ZFamily = 0
        Me.SwRadioButton429.ZIsKey = False
        Me.SwRadioButton429.ZSaveValue = ""
        Me.SwRadioButton429.ZTableName = Nothing
        Me.SwRadioButton430.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton430.Location = New System.Drawing.Point(184, 0)
        Me.SwRadioButton430.Name = "SwRadioButton430"
        Me.SwRadioButton430.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton430.TabIndex = 61
        Me.SwRadioButton430.Text = "5"
        Me.SwRadioButton430.UseVisualStyleBackColor = False
        Me.SwRadioButton430.ZCheckedColor = -1
        Me.SwRadioButton430.ZColumnName = ""
        Me.SwRadioButton430.ZControlId = 0
        Me.SwRadioButton430.ZDatabaseValue = ""
        Me.SwRadioButton430.ZFamily = 0
        Me.SwRadioButton430.ZIsKey = False
        Me.SwRadioButton430.ZSaveValue = ""
        Me.SwRadioButton430.ZTableName = Nothing
        Me.SwRadioButton431.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton431.Location = New System.Drawing.Point(40, 0)
        Me.SwRadioButton431.Name = "SwRadioButton431"
        Me.SwRadioButton431.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton431.TabIndex = 57
        Me.SwRadioButton431.Text = "1"
        Me.SwRadioButton431.UseVisualStyleBackColor = False
        Me.SwRadioButton431.ZCheckedColor = -1
        Me.SwRadioButton431.ZColumnName = ""
        Me.SwRadioButton431.ZControlId = 0
        Me.SwRadioButton431.ZDatabaseValue = ""
        Me.SwRadioButton431.ZFamily = 0
        Me.SwRadioButton431.ZIsKey = False
        Me.SwRadioButton431.ZSaveValue = ""
        Me.SwRadioButton431.ZTableName = Nothing
        Me.SwRadioButton432.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton432.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton432.Name = "SwRadioButton432"
        Me.SwRadioButton432.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton432.TabIndex = 58
        Me.SwRadioButton432.Text = "2"
        Me.SwRadioButton432.UseVisualStyleBackColor = False
        Me.SwRadioButton432.ZCheckedColor = -1
        Me.SwRadioButton432.ZColumnName = ""
        Me.SwRadioButton432.ZControlId = 0
        Me.SwRadioButton432.ZDatabaseValue = ""
        Me.SwRadioButton432.ZFamily = 0
        Me.SwRadioButton432.ZIsKey = False
        Me.SwRadioButton432.ZSaveValue = ""
        Me.SwRadioButton432.ZTableName = Nothing
        Me.SwRadioButton433.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton433.Location = New System.Drawing.Point(8, 0)
        Me.SwRadioButton433.Name = "SwRadioButton433"
        Me.SwRadioButton433.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton433.TabIndex = 60
        Me.SwRadioButton433.Text = "0"
        Me.SwRadioButton433.UseVisualStyleBackColor = False
        Me.SwRadioButton433.ZCheckedColor = -1
        Me.SwRadioButton433.ZColumnName = ""
        Me.SwRadioButton433.ZControlId = 0
        Me.SwRadioButton433.ZDatabaseValue = ""
        Me.SwRadioButton433.ZFamily = 1
        Me.SwRadioButton433.ZIsKey = False
        Me.SwRadioButton433.ZSaveValue = ""
        Me.SwRadioButton433.ZTableName = Nothing
        Me.SwRadioButton434.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton434.Location = New System.Drawing.Point(104, 0)
        Me.SwRadioButton434.Name = "SwRadioButton434"
        Me.SwRadioButton434.Size = New System.Drawing.Size(40, 32)
        Me.SwRadioButton434.TabIndex = 59
        Me.SwRadioButton434.Text = "3"
        Me.SwRadioButton434.UseVisualStyleBackColor = False
        Me.SwRadioButton434.ZCheckedColor = -1
        Me.SwRadioButton434.ZColumnName = ""
        Me.SwRadioButton434.ZControlId = 0
        Me.SwRadioButton434.ZDatabaseValue = ""
        Me.SwRadioButton434.ZFamily = 0
        Me.SwRadioButton434.ZIsKey = False
        Me.SwRadioButton434.ZSaveValue = ""
        Me.SwRadioButton434.ZTableName = Nothing
        Me.SwLabel100.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel100.Location = New System.Drawing.Point(8, 32)
        Me.SwLabel100.Name = "SwLabel100"
        Me.SwLabel100.Size = New System.Drawing.Size(104, 32)
        Me.SwLabel100.TabIndex = 164
        Me.SwLabel100.Text = "Pain Today:"
        Me.SwLabel100.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel100.ZControlId = 0
        Me.pnlF28.BackColor = System.Drawing.Color.Transparent
        Me.pnlF28.Controls.Add(Me.SwRadioButton435)
        Me.pnlF28.Controls.Add(Me.SwRadioButton436)
        Me.pnlF28.Controls.Add(Me.SwRadioButton437)
        Me.pnlF28.Location = New System.Drawing.Point(136, 0)
        Me.pnlF28.Name = "pnlF28"
        Me.pnlF28.Size = New System.Drawing.Size(232, 32)
        Me.pnlF28.TabIndex = 143
        Me.pnlF28.ZColumnName = ""
        Me.pnlF28.ZPanelType = 1
        Me.SwRadioButton435.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton435.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton435.Name = "SwRadioButton435"
        Me.SwRadioButton435.Size = New System.Drawing.Size(77, 32)
        Me.SwRadioButton435.TabIndex = 47
        Me.SwRadioButton435.Text = "Worse"
        Me.SwRadioButton435.UseVisualStyleBackColor = False
        Me.SwRadioButton435.ZCheckedColor = 3
        Me.SwRadioButton435.ZColumnName = ""
        Me.SwRadioButton435.ZControlId = 0
        Me.SwRadioButton435.ZDatabaseValue = "Worse"
        Me.SwRadioButton435.ZFamily = 0
        Me.SwRadioButton435.ZIsKey = False
        Me.SwRadioButton435.ZSaveValue = ""
        Me.SwRadioButton435.ZTableName = Nothing
        Me.SwRadioButton436.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton436.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton436.Name = "SwRadioButton436"
        Me.SwRadioButton436.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton436.TabIndex = 46
        Me.SwRadioButton436.Text = "Same"
        Me.SwRadioButton436.UseVisualStyleBackColor = False
        Me.SwRadioButton436.ZCheckedColor = 2
        Me.SwRadioButton436.ZColumnName = ""
        Me.SwRadioButton436.ZControlId = 0
        Me.SwRadioButton436.ZDatabaseValue = "Same"
        Me.SwRadioButton436.ZFamily = 0
        Me.SwRadioButton436.ZIsKey = False
        Me.SwRadioButton436.ZSaveValue = ""
        Me.SwRadioButton436.ZTableName = Nothing
        Me.SwRadioButton437.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton437.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton437.Name = "SwRadioButton437"
        Me.SwRadioButton437.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton437.TabIndex = 45
        Me.SwRadioButton437.Text = "Better"
        Me.SwRadioButton437.UseVisualStyleBackColor = False
        Me.SwRadioButton437.ZCheckedColor = 1
        Me.SwRadioButton437.ZColumnName = ""
        Me.SwRadioButton437.ZControlId = 0
        Me.SwRadioButton437.ZDatabaseValue = "Better"
        Me.SwRadioButton437.ZFamily = 1
        Me.SwRadioButton437.ZIsKey = False
        Me.SwRadioButton437.ZSaveValue = ""
        Me.SwRadioButton437.ZTableName = Nothing
        Me.XpComplaint27.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpComplaint27.AnimationRate = 50
        Me.XpComplaint27.BackColor = System.Drawing.Color.Transparent
        Me.XpComplaint27.CaptionCornerType = UIComponents.CornerType.Rounded
        Me.XpComplaint27.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint27.CaptionGradient.Start = System.Drawing.Color.White
        Me.XpComplaint27.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint27.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint27.Controls.Add(Me.ItemLayoutPanel27)
        Me.XpComplaint27.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XpComplaint27.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpComplaint27.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpComplaint27.ImageItems.ImageSet = Nothing
        Me.XpComplaint27.Location = New System.Drawing.Point(8, 2728)
        Me.XpComplaint27.Name = "XpComplaint27"
        Me.XpComplaint27.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint27.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint27.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint27.Size = New System.Drawing.Size(639, 100)
        Me.XpComplaint27.TabIndex = 26
        Me.XpComplaint27.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.XpComplaint27.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint27.VertAlignment = System.Drawing.StringAlignment.Center
        Me.ItemLayoutPanel27.AutoSize = True
        Me.ItemLayoutPanel27.BackColor = System.Drawing.Color.Transparent
        Me.ItemLayoutPanel27.BackgroundStyle = UIComponents.BackgroundStyle.Color
        Me.ItemLayoutPanel27.Controls.Add(Me.pbShowDetails27)
        Me.ItemLayoutPanel27.Controls.Add(Me.pbComplaintDetails27)
        Me.ItemLayoutPanel27.Controls.Add(Me.SwLabel95)
        Me.ItemLayoutPanel27.Controls.Add(Me.SwLabel96)
        Me.ItemLayoutPanel27.Controls.Add(Me.pnlP27)
        Me.ItemLayoutPanel27.Controls.Add(Me.SwLabel97)
        Me.ItemLayoutPanel27.Controls.Add(Me.pnlF27)
        Me.ItemLayoutPanel27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemLayoutPanel27.Location = New System.Drawing.Point(2, 35)
        Me.ItemLayoutPanel27.Name = "ItemLayoutPanel27"
        Me.ItemLayoutPanel27.PanelGradient = CType(resources.GetObject("ItemLayoutPanel27.PanelGradient"), UIComponents.GradientColor)
        Me.ItemLayoutPanel27.Size = New System.Drawing.Size(635, 72)
        Me.ItemLayoutPanel27.TabIndex = 145
        Me.pbShowDetails27.Location = New System.Drawing.Point(392, 5)
        Me.pbShowDetails27.Name = "pbShowDetails27"
        Me.pbShowDetails27.Size = New System.Drawing.Size(112, 24)
        Me.pbShowDetails27.TabIndex = 170
        Me.pbShowDetails27.Text = "Show Details"
        Me.pbShowDetails27.ZControlId = 0
        Me.pbComplaintDetails27.Location = New System.Drawing.Point(520, 4)
        Me.pbComplaintDetails27.Name = "pbComplaintDetails27"
        Me.pbComplaintDetails27.Size = New System.Drawing.Size(104, 24)
        Me.pbComplaintDetails27.TabIndex = 168
        Me.pbComplaintDetails27.Text = "Edit Details"
        Me.pbComplaintDetails27.ZControlId = 0
        Me.SwLabel95.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel95.Location = New System.Drawing.Point(8, 0)
        Me.SwLabel95.Name = "SwLabel95"
        Me.SwLabel95.Size = New System.Drawing.Size(72, 32)
        Me.SwLabel95.TabIndex = 167
        Me.SwLabel95.Text = "Feeling:"
        Me.SwLabel95.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel95.ZControlId = 0
        Me.SwLabel96.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel96.Location = New System.Drawing.Point(536, 32)
        Me.SwLabel96.Name = "SwLabel96"
        Me.SwLabel96.Size = New System.Drawing.Size(112, 32)
        Me.SwLabel96.TabIndex = 166
        Me.SwLabel96.Text = "(Excruciating)"
        Me.SwLabel96.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel96.ZControlId = 0
        Me.pnlP27.BackColor = System.Drawing.Color.Transparent
        Me.pnlP27.Controls.Add(Me.SwPanel50)
        Me.pnlP27.Controls.Add(Me.SwPanel60)
        Me.pnlP27.Controls.Add(Me.SwPanel64)
        Me.pnlP27.Controls.Add(Me.SwRadioButton410)
        Me.pnlP27.Controls.Add(Me.SwRadioButton411)
        Me.pnlP27.Controls.Add(Me.SwRadioButton412)
        Me.pnlP27.Controls.Add(Me.SwRadioButton413)
        Me.pnlP27.Controls.Add(Me.SwRadioButton414)
        Me.pnlP27.Controls.Add(Me.SwRadioButton415)
        Me.pnlP27.Controls.Add(Me.SwRadioButton416)
        Me.pnlP27.Controls.Add(Me.SwRadioButton417)
        Me.pnlP27.Controls.Add(Me.SwRadioButton418)
        Me.pnlP27.Controls.Add(Me.SwRadioButton419)
        Me.pnlP27.Controls.Add(Me.SwRadioButton420)
        Me.pnlP27.Location = New System.Drawing.Point(128, 32)
        Me.pnlP27.Name = "pnlP27"
        Me.pnlP27.Size = New System.Drawing.Size(416, 32)
        Me.pnlP27.TabIndex = 165
        Me.pnlP27.ZColumnName = ""
        Me.pnlP27.ZPanelType = 1
        Me.SwPanel50.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwPanel50.Location = New System.Drawing.Point(0, 0)
        Me.SwPanel50.Name = "SwPanel50"
        Me.SwPanel50.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel50.TabIndex = 67
        Me.SwPanel50.ZColumnName = ""
        Me.SwPanel50.ZPanelType = 1
        Me.SwPanel60.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwPanel60.Location = New System.Drawing.Point(144, 0)
        Me.SwPanel60.Name = "SwPanel60"
        Me.SwPanel60.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel60.TabIndex = 169
        Me.SwPanel60.ZColumnName = ""
        Me.SwPanel60.ZPanelType = 1
        Me.SwPanel64.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwPanel64.Location = New System.Drawing.Point(288, 0)
        Me.SwPanel64.Name = "SwPanel64"
        Me.SwPanel64.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel64.TabIndex = 169
        Me.SwPanel64.ZColumnName = ""
        Me.SwPanel64.ZPanelType = 1
        Me.SwRadioButton410.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton410.Location = New System.Drawing.Point(296, 0)
        Me.SwRadioButton410.Name = "SwRadioButton410"
        Me.SwRadioButton410.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton410.TabIndex = 64
        Me.SwRadioButton410.Text = "8"
        Me.SwRadioButton410.UseVisualStyleBackColor = False
        Me.SwRadioButton410.ZCheckedColor = -1
        Me.SwRadioButton410.ZColumnName = ""
        Me.SwRadioButton410.ZControlId = 0
        Me.SwRadioButton410.ZDatabaseValue = ""
        Me.SwRadioButton410.ZFamily = 0
        Me.SwRadioButton410.ZIsKey = False
        Me.SwRadioButton410.ZSaveValue = ""
        Me.SwRadioButton410.ZTableName = Nothing
        Me.SwRadioButton411.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton411.Location = New System.Drawing.Point(360, 0)
        Me.SwRadioButton411.Name = "SwRadioButton411"
        Me.SwRadioButton411.Size = New System.Drawing.Size(48, 32)
        Me.SwRadioButton411.TabIndex = 66
        Me.SwRadioButton411.Text = "10"
        Me.SwRadioButton411.UseVisualStyleBackColor = False
        Me.SwRadioButton411.ZCheckedColor = -1
        Me.SwRadioButton411.ZColumnName = ""
        Me.SwRadioButton411.ZControlId = 0
        Me.SwRadioButton411.ZDatabaseValue = ""
        Me.SwRadioButton411.ZFamily = 0
        Me.SwRadioButton411.ZIsKey = False
        Me.SwRadioButton411.ZSaveValue = ""
        Me.SwRadioButton411.ZTableName = Nothing
        Me.SwRadioButton412.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton412.Location = New System.Drawing.Point(328, 0)
        Me.SwRadioButton412.Name = "SwRadioButton412"
        Me.SwRadioButton412.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton412.TabIndex = 65
        Me.SwRadioButton412.Text = "9"
        Me.SwRadioButton412.UseVisualStyleBackColor = False
        Me.SwRadioButton412.ZCheckedColor = -1
        Me.SwRadioButton412.ZColumnName = ""
        Me.SwRadioButton412.ZControlId = 0
        Me.SwRadioButton412.ZDatabaseValue = ""
        Me.SwRadioButton412.ZFamily = 0
        Me.SwRadioButton412.ZIsKey = False
        Me.SwRadioButton412.ZSaveValue = ""
        Me.SwRadioButton412.ZTableName = Nothing
        Me.SwRadioButton413.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton413.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton413.Name = "SwRadioButton413"
        Me.SwRadioButton413.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton413.TabIndex = 60
        Me.SwRadioButton413.Text = "4"
        Me.SwRadioButton413.UseVisualStyleBackColor = False
        Me.SwRadioButton413.ZCheckedColor = -1
        Me.SwRadioButton413.ZColumnName = ""
        Me.SwRadioButton413.ZControlId = 0
        Me.SwRadioButton413.ZDatabaseValue = ""
        Me.SwRadioButton413.ZFamily = 0
        Me.SwRadioButton413.ZIsKey = False
        Me.SwRadioButton413.ZSaveValue = ""
        Me.SwRadioButton413.ZTableName = Nothing
        Me.SwRadioButton414.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton414.Location = New System.Drawing.Point(248, 0)
        Me.SwRadioButton414.Name = "SwRadioButton414"
        Me.SwRadioButton414.Size = New System.Drawing.Size(40, 32)
        Me.SwRadioButton414.TabIndex = 63
        Me.SwRadioButton414.Text = "7"
        Me.SwRadioButton414.UseVisualStyleBackColor = False
        Me.SwRadioButton414.ZCheckedColor = -1
        Me.SwRadioButton414.ZColumnName = ""
        Me.SwRadioButton414.ZControlId = 0
        Me.SwRadioButton414.ZDatabaseValue = ""
        Me.SwRadioButton414.ZFamily = 0
        Me.SwRadioButton414.ZIsKey = False
        Me.SwRadioButton414.ZSaveValue = ""
        Me.SwRadioButton414.ZTableName = Nothing
        Me.SwRadioButton415.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton415.Location = New System.Drawing.Point(216, 0)
        Me.SwRadioButton415.Name = "SwRadioButton415"
        Me.SwRadioButton415.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton415.TabIndex = 62
        Me.SwRadioButton415.Text = "6"
        Me.SwRadioButton415.UseVisualStyleBackColor = False
        Me.SwRadioButton415.ZCheckedColor = -1
        Me.SwRadioButton415.ZColumnName = ""
        Me.SwRadioButton415.ZControlId = 0
        Me.SwRadioButton415.ZDatabaseValue = ""
        Me.SwRadioButton415.ZFamily = 0
        Me.SwRadioButton415.ZIsKey = False
        Me.SwRadioButton415.ZSaveValue = ""
        Me.SwRadioButton415.ZTableName = Nothing
        Me.SwRadioButton416.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton416.Location = New System.Drawing.Point(184, 0)
        Me.SwRadioButton416.Name = "SwRadioButton416"
        Me.SwRadioButton416.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton416.TabIndex = 61
        Me.SwRadioButton416.Text = "5"
        Me.SwRadioButton416.UseVisualStyleBackColor = False
        Me.SwRadioButton416.ZCheckedColor = -1
        Me.SwRadioButton416.ZColumnName = ""
        Me.SwRadioButton416.ZControlId = 0
        Me.SwRadioButton416.ZDatabaseValue = ""
        Me.SwRadioButton416.ZFamily = 0
        Me.SwRadioButton416.ZIsKey = False
        Me.SwRadioButton416.ZSaveValue = ""
        Me.SwRadioButton416.ZTableName = Nothing
        Me.SwRadioButton417.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton417.Location = New System.Drawing.Point(40, 0)
        Me.SwRadioButton417.Name = "SwRadioButton417"
        Me.SwRadioButton417.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton417.TabIndex = 57
        Me.SwRadioButton417.Text = "1"
        Me.SwRadioButton417.UseVisualStyleBackColor = False
        Me.SwRadioButton417.ZCheckedColor = -1
        Me.SwRadioButton417.ZColumnName = ""
        Me.SwRadioButton417.ZControlId = 0
        Me.SwRadioButton417.ZDatabaseValue = ""
        Me.SwRadioButton417.ZFamily = 0
        Me.SwRadioButton417.ZIsKey = False
        Me.SwRadioButton417.ZSaveValue = ""
        Me.SwRadioButton417.ZTableName = Nothing
        Me.SwRadioButton418.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton418.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton418.Name = "SwRadioButton418"
        Me.SwRadioButton418.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton418.TabIndex = 58
        Me.SwRadioButton418.Text = "2"
        Me.SwRadioButton418.UseVisualStyleBackColor = False
        Me.SwRadioButton418.ZCheckedColor = -1
        Me.SwRadioButton418.ZColumnName = ""
        Me.SwRadioButton418.ZControlId = 0
        Me.SwRadioButton418.ZDatabaseValue = ""
        Me.SwRadioButton418.ZFamily = 0
        Me.SwRadioButton418.ZIsKey = False
        Me.SwRadioButton418.ZSaveValue = ""
        Me.SwRadioButton418.ZTableName = Nothing
        Me.SwRadioButton419.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton419.Location = New System.Drawing.Point(8, 0)
        Me.SwRadioButton419.Name = "SwRadioButton419"
        Me.SwRadioButton419.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton419.TabIndex = 60
        Me.SwRadioButton419.Text = "0"
        Me.SwRadioButton419.UseVisualStyleBackColor = False
        Me.SwRadioButton419.ZCheckedColor = -1
        Me.SwRadioButton419.ZColumnName = ""
        Me.SwRadioButton419.ZControlId = 0
        Me.SwRadioButton419.ZDatabaseValue = ""
        Me.SwRadioButton419.ZFamily = 1
        Me.SwRadioButton419.ZIsKey = False
        Me.SwRadioButton419.ZSaveValue = ""
        Me.SwRadioButton419.ZTableName = Nothing
        Me.SwRadioButton420.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton420.Location = New System.Drawing.Point(104, 0)
        Me.SwRadioButton420.Name = "SwRadioButton420"
        Me.SwRadioButton420.Size = New System.Drawing.Size(40, 32)
        Me.SwRadioButton420.TabIndex = 59
        Me.SwRadioButton420.Text = "3"
        Me.SwRadioButton420.UseVisualStyleBackColor = False
        Me.SwRadioButton420.ZCheckedColor = -1
        Me.SwRadioButton420.ZColumnName = ""
        Me.SwRadioButton420.ZControlId = 0
        Me.SwRadioButton420.ZDatabaseValue = ""
        Me.SwRadioButton420.ZFamily = 0
        Me.SwRadioButton420.ZIsKey = False
        Me.SwRadioButton420.ZSaveValue = ""
        Me.SwRadioButton420.ZTableName = Nothing
        Me.SwLabel97.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel97.Location = New System.Drawing.Point(8, 32)
        Me.SwLabel97.Name = "SwLabel97"
        Me.SwLabel97.Size = New System.Drawing.Size(104, 32)
        Me.SwLabel97.TabIndex = 164
        Me.SwLabel97.Text = "Pain Today:"
        Me.SwLabel97.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel97.ZControlId = 0
        Me.pnlF27.BackColor = System.Drawing.Color.Transparent
        Me.pnlF27.Controls.Add(Me.SwRadioButton421)
        Me.pnlF27.Controls.Add(Me.SwRadioButton422)
        Me.pnlF27.Controls.Add(Me.SwRadioButton423)
        Me.pnlF27.Location = New System.Drawing.Point(136, 0)
        Me.pnlF27.Name = "pnlF27"
        Me.pnlF27.Size = New System.Drawing.Size(232, 32)
        Me.pnlF27.TabIndex = 143
        Me.pnlF27.ZColumnName = ""
        Me.pnlF27.ZPanelType = 1
        Me.SwRadioButton421.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton421.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton421.Name = "SwRadioButton421"
        Me.SwRadioButton421.Size = New System.Drawing.Size(77, 32)
        Me.SwRadioButton421.TabIndex = 47
        Me.SwRadioButton421.Text = "Worse"
        Me.SwRadioButton421.UseVisualStyleBackColor = False
        Me.SwRadioButton421.ZCheckedColor = 3
        Me.SwRadioButton421.ZColumnName = ""
        Me.SwRadioButton421.ZControlId = 0
        Me.SwRadioButton421.ZDatabaseValue = "Worse"
        Me.SwRadioButton421.ZFamily = 0
        Me.SwRadioButton421.ZIsKey = False
        Me.SwRadioButton421.ZSaveValue = ""
        Me.SwRadioButton421.ZTableName = Nothing
        Me.SwRadioButton422.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton422.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton422.Name = "SwRadioButton422"
        Me.SwRadioButton422.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton422.TabIndex = 46
        Me.SwRadioButton422.Text = "Same"
        Me.SwRadioButton422.UseVisualStyleBackColor = False
        Me.SwRadioButton422.ZCheckedColor = 2
        Me.SwRadioButton422.ZColumnName = ""
        Me.SwRadioButton422.ZControlId = 0
        Me.SwRadioButton422.ZDatabaseValue = "Same"
        Me.SwRadioButton422.ZFamily = 0
        Me.SwRadioButton422.ZIsKey = False
        Me.SwRadioButton422.ZSaveValue = ""
        Me.SwRadioButton422.ZTableName = Nothing
        Me.SwRadioButton423.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton423.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton423.Name = "SwRadioButton423"
        Me.SwRadioButton423.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton423.TabIndex = 45
        Me.SwRadioButton423.Text = "Better"
        Me.SwRadioButton423.UseVisualStyleBackColor = False
        Me.SwRadioButton423.ZCheckedColor = 1
        Me.SwRadioButton423.ZColumnName = ""
        Me.SwRadioButton423.ZControlId = 0
        Me.SwRadioButton423.ZDatabaseValue = "Better"
        Me.SwRadioButton423.ZFamily = 1
        Me.SwRadioButton423.ZIsKey = False
        Me.SwRadioButton423.ZSaveValue = ""
        Me.SwRadioButton423.ZTableName = Nothing
        Me.XpComplaint26.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpComplaint26.AnimationRate = 50
        Me.XpComplaint26.BackColor = System.Drawing.Color.Transparent
        Me.XpComplaint26.CaptionCornerType = UIComponents.CornerType.Rounded
        Me.XpComplaint26.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint26.CaptionGradient.Start = System.Drawing.Color.White
        Me.XpComplaint26.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint26.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint26.Controls.Add(Me.ItemLayoutPanel26)
        Me.XpComplaint26.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XpComplaint26.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpComplaint26.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpComplaint26.ImageItems.ImageSet = Nothing
        Me.XpComplaint26.Location = New System.Drawing.Point(8, 2624)
        Me.XpComplaint26.Name = "XpComplaint26"
        Me.XpComplaint26.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint26.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint26.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint26.Size = New System.Drawing.Size(639, 100)
        Me.XpComplaint26.TabIndex = 25
        Me.XpComplaint26.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.XpComplaint26.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint26.VertAlignment = System.Drawing.StringAlignment.Center
        Me.ItemLayoutPanel26.AutoSize = True
        Me.ItemLayoutPanel26.BackColor = System.Drawing.Color.Transparent
        Me.ItemLayoutPanel26.BackgroundStyle = UIComponents.BackgroundStyle.Color
        Me.ItemLayoutPanel26.Controls.Add(Me.pbShowDetails26)
        Me.ItemLayoutPanel26.Controls.Add(Me.pbComplaintDetails26)
        Me.ItemLayoutPanel26.Controls.Add(Me.SwLabel92)
        Me.ItemLayoutPanel26.Controls.Add(Me.SwLabel93)
        Me.ItemLayoutPanel26.Controls.Add(Me.pnlP26)
        Me.ItemLayoutPanel26.Controls.Add(Me.SwLabel94)
        Me.ItemLayoutPanel26.Controls.Add(Me.pnlF26)
        Me.ItemLayoutPanel26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemLayoutPanel26.Location = New System.Drawing.Point(2, 35)
        Me.ItemLayoutPanel26.Name = "ItemLayoutPanel26"
        Me.ItemLayoutPanel26.PanelGradient = CType(resources.GetObject("ItemLayoutPanel26.PanelGradient"), UIComponents.GradientColor)
        Me.ItemLayoutPanel26.Size = New System.Drawing.Size(635, 72)
        Me.ItemLayoutPanel26.TabIndex = 145
        Me.pbShowDetails26.Location = New System.Drawing.Point(392, 5)
        Me.pbShowDetails26.Name = "pbShowDetails26"
        Me.pbShowDetails26.Size = New System.Drawing.Size(112, 24)
        Me.pbShowDetails26.TabIndex = 170
        Me.pbShowDetails26.Text = "Show Details"
        Me.pbShowDetails26.ZControlId = 0
        Me.pbComplaintDetails26.Location = New System.Drawing.Point(520, 4)
        Me.pbComplaintDetails26.Name = "pbComplaintDetails26"
        Me.pbComplaintDetails26.Size = New System.Drawing.Size(104, 24)
        Me.pbComplaintDetails26.TabIndex = 168
        Me.pbComplaintDetails26.Text = "Edit Details"
        Me.pbComplaintDetails26.ZControlId = 0
        Me.SwLabel92.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel92.Location = New System.Drawing.Point(8, 0)
        Me.SwLabel92.Name = "SwLabel92"
        Me.SwLabel92.Size = New System.Drawing.Size(72, 32)
        Me.SwLabel92.TabIndex = 167
        Me.SwLabel92.Text = "Feeling:"
        Me.SwLabel92.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel92.ZControlId = 0
        Me.SwLabel93.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel93.Location = New System.Drawing.Point(536, 32)
        Me.SwLabel93.Name = "SwLabel93"
        Me.SwLabel93.Size = New System.Drawing.Size(112, 32)
        Me.SwLabel93.TabIndex = 166
        Me.SwLabel93.Text = "(Excruciating)"
        Me.SwLabel93.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel93.ZControlId = 0
        Me.pnlP26.BackColor = System.Drawing.Color.Transparent
        Me.pnlP26.Controls.Add(Me.SwPanel35)
        Me.pnlP26.Controls.Add(Me.SwPanel39)
        Me.pnlP26.Controls.Add(Me.SwPanel49)
        Me.pnlP26.Controls.Add(Me.SwRadioButton396)
        Me.pnlP26.Controls.Add(Me.SwRadioButton397)
        Me.pnlP26.Controls.Add(Me.SwRadioButton398)
        Me.pnlP26.Controls.Add(Me.SwRadioButton399)
        Me.pnlP26.Controls.Add(Me.SwRadioButton400)
        Me.pnlP26.Controls.Add(Me.SwRadioButton401)
        Me.pnlP26.Controls.Add(Me.SwRadioButton402)
        Me.pnlP26.Controls.Add(Me.SwRadioButton403)
        Me.pnlP26.Controls.Add(Me.SwRadioButton404)
        Me.pnlP26.Controls.Add(Me.SwRadioButton405)
        Me.pnlP26.Controls.Add(Me.SwRadioButton406)
        Me.pnlP26.Location = New System.Drawing.Point(128, 32)
        Me.pnlP26.Name = "pnlP26"
        Me.pnlP26.Size = New System.Drawing.Size(416, 32)
        Me.pnlP26.TabIndex = 165
        Me.pnlP26.ZColumnName = ""
        Me.pnlP26.ZPanelType = 1
        Me.SwPanel35.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwPanel35.Location = New System.Drawing.Point(0, 0)
        Me.SwPanel35.Name = "SwPanel35"
        Me.SwPanel35.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel35.TabIndex = 67
        Me.SwPanel35.ZColumnName = ""
        Me.SwPanel35.ZPanelType = 1
        Me.SwPanel39.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwPanel39.Location = New System.Drawing.Point(144, 0)
        Me.SwPanel39.Name = "SwPanel39"
        Me.SwPanel39.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel39.TabIndex = 169
        Me.SwPanel39.ZColumnName = ""
        Me.SwPanel39.ZPanelType = 1
        Me.SwPanel49.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwPanel49.Location = New System.Drawing.Point(288, 0)
        Me.SwPanel49.Name = "SwPanel49"
        Me.SwPanel49.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel49.TabIndex = 169
        Me.SwPanel49.ZColumnName = ""
        Me.SwPanel49.ZPanelType = 1
        Me.SwRadioButton396.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton396.Location = New System.Drawing.Point(296, 0)
        Me.SwRadioButton396.Name = "SwRadioButton396"
        Me.SwRadioButton396.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton396.TabIndex = 64
        Me.SwRadioButton396.Text = "8"
        Me.SwRadioButton396.UseVisualStyleBackColor = False
        Me.SwRadioButton396.ZCheckedColor = -1
        Me.SwRadioButton396.ZColumnName = ""
        Me.SwRadioButton396.ZControlId = 0
        Me.SwRadioButton396.ZDatabaseValue = ""
        Me.SwRadioButton396.ZFamily = 0
        Me.SwRadioButton396.ZIsKey = False
        Me.SwRadioButton396.ZSaveValue = ""
        Me.SwRadioButton396.ZTableName = Nothing
        Me.SwRadioButton397.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton397.Location = New System.Drawing.Point(360, 0)
        Me.SwRadioButton397.Name = "SwRadioButton397"
        Me.SwRadioButton397.Size = New System.Drawing.Size(48, 32)
        Me.SwRadioButton397.TabIndex = 66
        Me.SwRadioButton397.Text = "10"
        Me.SwRadioButton397.UseVisualStyleBackColor = False
        Me.SwRadioButton397.ZCheckedColor = -1
        Me.SwRadioButton397.ZColumnName = ""
        Me.SwRadioButton397.ZControlId = 0
        Me.SwRadioButton397.ZDatabaseValue = ""
        Me.SwRadioButton397.ZFamily = 0
        Me.SwRadioButton397.ZIsKey = False
        Me.SwRadioButton397.ZSaveValue = ""
        Me.SwRadioButton397.ZTableName = Nothing
        Me.SwRadioButton398.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwRadioButton398.Location = New System.Drawing.Point(328, 0)
        Me.SwRadioButton398.Name = "SwRadioButton398"
        Me.SwRadioButton398.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton398.TabIndex = 65
        Me.SwRadioButton398.Text = "9"
        Me.SwRadioButton398.UseVisualStyleBackColor = False
        Me.SwRadioButton398.ZCheckedColor = -1
        Me.SwRadioButton398.ZColumnName = ""
        Me.SwRadioButton398.ZControlId = 0
        Me.SwRadioButton398.ZDatabaseValue = ""
        Me.SwRadioButton398.ZFamily = 0
        Me.SwRadioButton398.ZIsKey = False
        Me.SwRadioButton398.ZSaveValue = ""
        Me.SwRadioButton398.ZTableName = Nothing
        Me.SwRadioButton399.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwRadioButton399.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton399.Name = "SwRadioButton399"
        Me.SwRadioButton399.Size = New System.Drawing.Size(32, 32)
        Me.SwRadioButton399.TabIndex = 60
        Me.SwRadioButton399.Text = "4"
        Me.SwRadioButton399.UseVisualStyleBackColor = False
        Me.SwRadioButton399.ZCheckedColor = -1
        Me.SwRadioButton399.ZColumnName = ""
        Me.SwRadioButton399.ZControlId = 0
        Me.SwRadioButton399.ZDatabaseValue = ""
        Me.SwRadioButton399.ZFamily = 0
        Me.SwRadioButton399.ZIsKey = False
        Me.SwRadioButton399.ZSaveValue = ""
        Me.SwRadioButton399.ZTableName = Nothing
    End Sub

#End Region

End Class
