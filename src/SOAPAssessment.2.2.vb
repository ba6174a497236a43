Option Strict Off
Imports Melralin.Solutions.swfrmStandardSave
Imports Melralin.Solutions.swglobals
Imports Melralin.Solutions.swinkcontrols
Imports Melralin.Solutions.dbhelper

Partial Public Class SOAPAssessment
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(SOAPAssessment))
        Me.SwTextBox4 = New melralin.solutions.swWindowControls.swTextBox
        Me.SwCheckBox31 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwTextBox3 = New melralin.solutions.swWindowControls.swTextBox
        Me.SwTextBox2 = New melralin.solutions.swWindowControls.swTextBox
        Me.rbSame = New melralin.solutions.swWindowControls.swRadioButton
        Me.rbBetter = New melralin.solutions.swWindowControls.swRadioButton
        Me.Panel1 = New melralin.solutions.swWindowControls.swPanel
        Me.rbWorse = New melralin.solutions.swWindowControls.swRadioButton
        Me.Panel2 = New melralin.solutions.swWindowControls.swPanel
        Me.rbSignificant = New melralin.solutions.swWindowControls.swRadioButton
        Me.rbModerate = New melralin.solutions.swWindowControls.swRadioButton
        Me.rbMild = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwLabel1 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel2 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel3 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel4 = New melralin.solutions.swWindowControls.swLabel
        Me.lblPelvis = New melralin.solutions.swWindowControls.swLabel
        Me.lblSacrum = New melralin.solutions.swWindowControls.swLabel
        Me.lblLumbar = New melralin.solutions.swWindowControls.swLabel
        Me.lblThoracic = New melralin.solutions.swWindowControls.swLabel
        Me.pnlPelvis = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton41 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton42 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton43 = New melralin.solutions.swWindowControls.swRadioButton
        Me.pnlSacrum = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton38 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton39 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton40 = New melralin.solutions.swWindowControls.swRadioButton
        Me.pnlLumbar = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton35 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton36 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton37 = New melralin.solutions.swWindowControls.swRadioButton
        Me.pnlThoracic = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton32 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton33 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton34 = New melralin.solutions.swWindowControls.swRadioButton
        Me.pnlCervical = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton29 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton30 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton31 = New melralin.solutions.swWindowControls.swRadioButton
        Me.lblCervical = New melralin.solutions.swWindowControls.swLabel
        Me.SwPanel1 = New melralin.solutions.swWindowControls.swPanel
        Me.lblWrist = New melralin.solutions.swWindowControls.swLabel
        Me.lblElbow = New melralin.solutions.swWindowControls.swLabel
        Me.lblShoulder = New melralin.solutions.swWindowControls.swLabel
        Me.pnlWrist = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton1 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton2 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton3 = New melralin.solutions.swWindowControls.swRadioButton
        Me.pnlElbow = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton4 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton5 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton6 = New melralin.solutions.swWindowControls.swRadioButton
        Me.pnlShoulder = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton7 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton8 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton9 = New melralin.solutions.swWindowControls.swRadioButton
        Me.lblFoot = New melralin.solutions.swWindowControls.swLabel
        Me.lblKnee = New melralin.solutions.swWindowControls.swLabel
        Me.pnlFoot = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton10 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton11 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton12 = New melralin.solutions.swWindowControls.swRadioButton
        Me.pnlKnee = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton13 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton14 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton15 = New melralin.solutions.swWindowControls.swRadioButton
        Me.XpPGAssessment = New UIComponents.XPPanelGroup
        Me.XpComplaint10 = New UIComponents.XPPanel(64)
        Me.ItemLayoutPanel10 = New UIComponents.ItemLayoutPanel
        Me.lblDoing10 = New melralin.solutions.swWindowControls.swLabel
        Me.pnlF10 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton225 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton226 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton227 = New melralin.solutions.swWindowControls.swRadioButton
        Me.XpComplaint9 = New UIComponents.XPPanel(64)
        Me.ItemLayoutPanel9 = New UIComponents.ItemLayoutPanel
        Me.lblDoing9 = New melralin.solutions.swWindowControls.swLabel
        Me.pnlF9 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton211 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton212 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton213 = New melralin.solutions.swWindowControls.swRadioButton
        Me.XpComplaint8 = New UIComponents.XPPanel(64)
        Me.ItemLayoutPanel8 = New UIComponents.ItemLayoutPanel
        Me.lblDoing8 = New melralin.solutions.swWindowControls.swLabel
        Me.pnlF8 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton197 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton198 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton199 = New melralin.solutions.swWindowControls.swRadioButton
        Me.XpComplaint7 = New UIComponents.XPPanel(64)
        Me.ItemLayoutPanel7 = New UIComponents.ItemLayoutPanel
        Me.lblDoing7 = New melralin.solutions.swWindowControls.swLabel
        Me.pnlF7 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton183 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton184 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton185 = New melralin.solutions.swWindowControls.swRadioButton
        Me.XpComplaint6 = New UIComponents.XPPanel(64)
        Me.ItemLayoutPanel6 = New UIComponents.ItemLayoutPanel
        Me.lblDoing6 = New melralin.solutions.swWindowControls.swLabel
        Me.pnlF6 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton169 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton170 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton171 = New melralin.solutions.swWindowControls.swRadioButton
        Me.XpComplaint5 = New UIComponents.XPPanel(64)
        Me.ItemLayoutPanel5 = New UIComponents.ItemLayoutPanel
        Me.lblDoing5 = New melralin.solutions.swWindowControls.swLabel
        Me.pnlF5 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton155 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton156 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton157 = New melralin.solutions.swWindowControls.swRadioButton
        Me.XpComplaint4 = New UIComponents.XPPanel(64)
        Me.ItemLayoutPanel4 = New UIComponents.ItemLayoutPanel
        Me.lblDoing4 = New melralin.solutions.swWindowControls.swLabel
        Me.pnlF4 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton141 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton142 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton143 = New melralin.solutions.swWindowControls.swRadioButton
        Me.XpComplaint3 = New UIComponents.XPPanel(62)
        Me.ItemLayoutPanel3 = New UIComponents.ItemLayoutPanel
        Me.lblDoing3 = New melralin.solutions.swWindowControls.swLabel
        Me.pnlF3 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton127 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton128 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton129 = New melralin.solutions.swWindowControls.swRadioButton
        Me.XpComplaint2 = New UIComponents.XPPanel(62)
        Me.ItemLayoutPanel2 = New UIComponents.ItemLayoutPanel
        Me.lblDoing2 = New melralin.solutions.swWindowControls.swLabel
        Me.pnlF2 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton113 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton114 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton115 = New melralin.solutions.swWindowControls.swRadioButton
        Me.XpComplaint1 = New UIComponents.XPPanel(60)
        Me.ItemLayoutPanel1 = New UIComponents.ItemLayoutPanel
        Me.lblDoing1 = New melralin.solutions.swWindowControls.swLabel
        Me.pnlF1 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton88 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton89 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton90 = New melralin.solutions.swWindowControls.swRadioButton
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.pnlPelvis.SuspendLayout()
        Me.pnlSacrum.SuspendLayout()
        Me.pnlLumbar.SuspendLayout()
        Me.pnlThoracic.SuspendLayout()
        Me.pnlCervical.SuspendLayout()
        Me.SwPanel1.SuspendLayout()
        Me.pnlWrist.SuspendLayout()
        Me.pnlElbow.SuspendLayout()
        Me.pnlShoulder.SuspendLayout()
        Me.pnlFoot.SuspendLayout()
        Me.pnlKnee.SuspendLayout()
        CType(Me.XpPGAssessment, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XpPGAssessment.SuspendLayout()
        Me.XpComplaint10.SuspendLayout()
        CType(Me.ItemLayoutPanel10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemLayoutPanel10.SuspendLayout()
        Me.pnlF10.SuspendLayout()
        Me.XpComplaint9.SuspendLayout()
        CType(Me.ItemLayoutPanel9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemLayoutPanel9.SuspendLayout()
        Me.pnlF9.SuspendLayout()
        Me.XpComplaint8.SuspendLayout()
        CType(Me.ItemLayoutPanel8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemLayoutPanel8.SuspendLayout()
        Me.pnlF8.SuspendLayout()
        Me.XpComplaint7.SuspendLayout()
        CType(Me.ItemLayoutPanel7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemLayoutPanel7.SuspendLayout()
        Me.pnlF7.SuspendLayout()
        Me.XpComplaint6.SuspendLayout()
        CType(Me.ItemLayoutPanel6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemLayoutPanel6.SuspendLayout()
        Me.pnlF6.SuspendLayout()
        Me.XpComplaint5.SuspendLayout()
        CType(Me.ItemLayoutPanel5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemLayoutPanel5.SuspendLayout()
        Me.pnlF5.SuspendLayout()
        Me.XpComplaint4.SuspendLayout()
        CType(Me.ItemLayoutPanel4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemLayoutPanel4.SuspendLayout()
        Me.pnlF4.SuspendLayout()
        Me.XpComplaint3.SuspendLayout()
        CType(Me.ItemLayoutPanel3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemLayoutPanel3.SuspendLayout()
        Me.pnlF3.SuspendLayout()
        Me.XpComplaint2.SuspendLayout()
        CType(Me.ItemLayoutPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemLayoutPanel2.SuspendLayout()
        Me.pnlF2.SuspendLayout()
        Me.XpComplaint1.SuspendLayout()
        CType(Me.ItemLayoutPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemLayoutPanel1.SuspendLayout()
        Me.pnlF1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SwTextBox4
        '
        Me.SwTextBox4.BackColor = System.Drawing.Color.PapayaWhip
        Me.SwTextBox4.Location = New System.Drawing.Point(152, 480)
        Me.SwTextBox4.Multiline = True
        Me.SwTextBox4.Name = "SwTextBox4"
        Me.SwTextBox4.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SwTextBox4.Size = New System.Drawing.Size(416, 56)
        Me.SwTextBox4.TabIndex = 35
        Me.SwTextBox4.Text = ""
        Me.SwTextBox4.Z_Val_FieldReference = Nothing
        Me.SwTextBox4.Z_Val_MaskEdit = ""
        Me.SwTextBox4.Z_Val_RegExPattern = melralin.solutions.swWindowControls.swTextBox.RegularExpressionModes.NotSet
        Me.SwTextBox4.Z_Val_Required = False
        Me.SwTextBox4.Z_Val_ShowErrorIcon = False
        Me.SwTextBox4.Z_Val_ValidationMode = melralin.solutions.swWindowControls.swTextBox.ValidationModes.Standard
        Me.SwTextBox4.Z_Val_ValidText = Nothing
        Me.SwTextBox4.ZColumnName = "OtherText"
        Me.SwTextBox4.ZControlId = 0
        Me.SwTextBox4.ZDataType = Nothing
        Me.SwTextBox4.ZIsKey = False
        Me.SwTextBox4.ZNotesMiscKey = False
        Me.SwTextBox4.ZScreenPartId = 11
        Me.SwTextBox4.ZTableName = Nothing
        '
        'SwCheckBox31
        '
        Me.SwCheckBox31.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox31.Location = New System.Drawing.Point(8, 448)
        Me.SwCheckBox31.Name = "SwCheckBox31"
        Me.SwCheckBox31.Size = New System.Drawing.Size(184, 24)
        Me.SwCheckBox31.TabIndex = 33
        Me.SwCheckBox31.Text = "Becoming more Active"
        Me.SwCheckBox31.ZCheckedColor = 0
        Me.SwCheckBox31.ZColumnName = "BecomingMoreActive"
        Me.SwCheckBox31.ZControlId = 0
        Me.SwCheckBox31.ZDatabaseValue = Nothing
        Me.SwCheckBox31.ZIsKey = False
        Me.SwCheckBox31.ZSaveValue = Nothing
        Me.SwCheckBox31.ZTableName = Nothing
        '
        'SwTextBox3
        '
        Me.SwTextBox3.BackColor = System.Drawing.Color.PapayaWhip
        Me.SwTextBox3.Location = New System.Drawing.Point(152, 392)
        Me.SwTextBox3.Multiline = True
        Me.SwTextBox3.Name = "SwTextBox3"
        Me.SwTextBox3.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SwTextBox3.Size = New System.Drawing.Size(416, 56)
        Me.SwTextBox3.TabIndex = 32
        Me.SwTextBox3.Text = ""
        Me.SwTextBox3.Z_Val_FieldReference = Nothing
        Me.SwTextBox3.Z_Val_MaskEdit = ""
        Me.SwTextBox3.Z_Val_RegExPattern = melralin.solutions.swWindowControls.swTextBox.RegularExpressionModes.NotSet
        Me.SwTextBox3.Z_Val_Required = False
        Me.SwTextBox3.Z_Val_ShowErrorIcon = False
        Me.SwTextBox3.Z_Val_ValidationMode = melralin.solutions.swWindowControls.swTextBox.ValidationModes.Standard
        Me.SwTextBox3.Z_Val_ValidText = Nothing
        Me.SwTextBox3.ZColumnName = "NewConditionText"
        Me.SwTextBox3.ZControlId = 0
        Me.SwTextBox3.ZDataType = Nothing
        Me.SwTextBox3.ZIsKey = False
        Me.SwTextBox3.ZNotesMiscKey = False
        Me.SwTextBox3.ZScreenPartId = 10
        Me.SwTextBox3.ZTableName = Nothing
        '
        'SwTextBox2
        '
        Me.SwTextBox2.BackColor = System.Drawing.Color.PapayaWhip
        Me.SwTextBox2.Location = New System.Drawing.Point(152, 320)
        Me.SwTextBox2.Multiline = True
        Me.SwTextBox2.Name = "SwTextBox2"
        Me.SwTextBox2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SwTextBox2.Size = New System.Drawing.Size(416, 64)
        Me.SwTextBox2.TabIndex = 31
        Me.SwTextBox2.Text = ""
        Me.SwTextBox2.Z_Val_FieldReference = Nothing
        Me.SwTextBox2.Z_Val_MaskEdit = ""
        Me.SwTextBox2.Z_Val_RegExPattern = melralin.solutions.swWindowControls.swTextBox.RegularExpressionModes.NotSet
        Me.SwTextBox2.Z_Val_Required = False
        Me.SwTextBox2.Z_Val_ShowErrorIcon = False
        Me.SwTextBox2.Z_Val_ValidationMode = melralin.solutions.swWindowControls.swTextBox.ValidationModes.Standard
        Me.SwTextBox2.Z_Val_ValidText = Nothing
        Me.SwTextBox2.ZColumnName = "ExacerbationText"
        Me.SwTextBox2.ZControlId = 0
        Me.SwTextBox2.ZDataType = Nothing
        Me.SwTextBox2.ZIsKey = False
        Me.SwTextBox2.ZNotesMiscKey = False
        Me.SwTextBox2.ZScreenPartId = 9
        Me.SwTextBox2.ZTableName = Nothing
        '
        'rbSame
        '
        Me.rbSame.BackColor = System.Drawing.Color.Transparent
        Me.rbSame.Location = New System.Drawing.Point(112, 0)
        Me.rbSame.Name = "rbSame"
        Me.rbSame.Size = New System.Drawing.Size(120, 24)
        Me.rbSame.TabIndex = 36
        Me.rbSame.Text = "Same"
        Me.rbSame.ZCheckedColor = 0
        Me.rbSame.ZColumnName = "assessment_status"
        Me.rbSame.ZControlId = 0
        Me.rbSame.ZDatabaseValue = Nothing
        Me.rbSame.ZFamily = 1
        Me.rbSame.ZIsKey = False
        Me.rbSame.ZSaveValue = Nothing
        Me.rbSame.ZTableName = Nothing
        '
        'rbBetter
        '
        Me.rbBetter.BackColor = System.Drawing.Color.Transparent
        Me.rbBetter.Location = New System.Drawing.Point(0, 0)
        Me.rbBetter.Name = "rbBetter"
        Me.rbBetter.Size = New System.Drawing.Size(112, 24)
        Me.rbBetter.TabIndex = 37
        Me.rbBetter.Text = "Better"
        Me.rbBetter.ZCheckedColor = 0
        Me.rbBetter.ZColumnName = "assessment_status"
        Me.rbBetter.ZControlId = 0
        Me.rbBetter.ZDatabaseValue = Nothing
        Me.rbBetter.ZFamily = 0
        Me.rbBetter.ZIsKey = False
        Me.rbBetter.ZSaveValue = Nothing
        Me.rbBetter.ZTableName = Nothing
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.rbWorse)
        Me.Panel1.Controls.Add(Me.rbSame)
        Me.Panel1.Controls.Add(Me.rbBetter)
        Me.Panel1.Location = New System.Drawing.Point(8, 8)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(320, 24)
        Me.Panel1.TabIndex = 38
        Me.Panel1.ZPanelType = 1
        '
        'rbWorse
        '
        Me.rbWorse.BackColor = System.Drawing.Color.Transparent
        Me.rbWorse.Location = New System.Drawing.Point(232, 0)
        Me.rbWorse.Name = "rbWorse"
        Me.rbWorse.Size = New System.Drawing.Size(88, 24)
        Me.rbWorse.TabIndex = 38
        Me.rbWorse.Text = "Worse"
        Me.rbWorse.ZCheckedColor = 0
        Me.rbWorse.ZColumnName = "assessment_status"
        Me.rbWorse.ZControlId = 0
        Me.rbWorse.ZDatabaseValue = Nothing
        Me.rbWorse.ZFamily = 0
        Me.rbWorse.ZIsKey = False
        Me.rbWorse.ZSaveValue = Nothing
        Me.rbWorse.ZTableName = Nothing
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.rbSignificant)
        Me.Panel2.Controls.Add(Me.rbModerate)
        Me.Panel2.Controls.Add(Me.rbMild)
        Me.Panel2.Location = New System.Drawing.Point(88, 40)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(312, 24)
        Me.Panel2.TabIndex = 39
        Me.Panel2.ZPanelType = 1
        '
        'rbSignificant
        '
        Me.rbSignificant.BackColor = System.Drawing.Color.Transparent
        Me.rbSignificant.Location = New System.Drawing.Point(216, 0)
        Me.rbSignificant.Name = "rbSignificant"
        Me.rbSignificant.TabIndex = 2
        Me.rbSignificant.Text = "Significant"
        Me.rbSignificant.ZCheckedColor = 0
        Me.rbSignificant.ZColumnName = "assessment_change"
        Me.rbSignificant.ZControlId = 0
        Me.rbSignificant.ZDatabaseValue = Nothing
        Me.rbSignificant.ZFamily = 0
        Me.rbSignificant.ZIsKey = False
        Me.rbSignificant.ZSaveValue = Nothing
        Me.rbSignificant.ZTableName = Nothing
        '
        'rbModerate
        '
        Me.rbModerate.BackColor = System.Drawing.Color.Transparent
        Me.rbModerate.Location = New System.Drawing.Point(104, 0)
        Me.rbModerate.Name = "rbModerate"
        Me.rbModerate.Size = New System.Drawing.Size(112, 24)
        Me.rbModerate.TabIndex = 1
        Me.rbModerate.Text = "Moderate"
        Me.rbModerate.ZCheckedColor = 0
        Me.rbModerate.ZColumnName = "assessment_change"
        Me.rbModerate.ZControlId = 0
        Me.rbModerate.ZDatabaseValue = Nothing
        Me.rbModerate.ZFamily = 0
        Me.rbModerate.ZIsKey = False
        Me.rbModerate.ZSaveValue = Nothing
        Me.rbModerate.ZTableName = Nothing
        '
        'rbMild
        '
        Me.rbMild.BackColor = System.Drawing.Color.Transparent
        Me.rbMild.Location = New System.Drawing.Point(0, 0)
        Me.rbMild.Name = "rbMild"
        Me.rbMild.TabIndex = 0
        Me.rbMild.Text = "Mild"
        Me.rbMild.ZCheckedColor = 0
        Me.rbMild.ZColumnName = "assessment_change"
        Me.rbMild.ZControlId = 0
        Me.rbMild.ZDatabaseValue = Nothing
        Me.rbMild.ZFamily = 1
        Me.rbMild.ZIsKey = False
        Me.rbMild.ZSaveValue = Nothing
        Me.rbMild.ZTableName = Nothing
        '
        'SwLabel1
        '
        Me.SwLabel1.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel1.Location = New System.Drawing.Point(8, 320)
        Me.SwLabel1.Name = "SwLabel1"
        Me.SwLabel1.Size = New System.Drawing.Size(152, 23)
        Me.SwLabel1.TabIndex = 40
        Me.SwLabel1.Text = "Exacerbation due to:"
        Me.SwLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SwLabel2
        '
        Me.SwLabel2.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel2.Location = New System.Drawing.Point(8, 392)
        Me.SwLabel2.Name = "SwLabel2"
        Me.SwLabel2.Size = New System.Drawing.Size(128, 23)
        Me.SwLabel2.TabIndex = 41
        Me.SwLabel2.Text = "New Condition:"
        Me.SwLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SwLabel3
        '
        Me.SwLabel3.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel3.Location = New System.Drawing.Point(8, 480)
        Me.SwLabel3.Name = "SwLabel3"
        Me.SwLabel3.Size = New System.Drawing.Size(104, 23)
        Me.SwLabel3.TabIndex = 42
        Me.SwLabel3.Text = "Other:"
        Me.SwLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SwLabel4
        '
        Me.SwLabel4.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel4.Location = New System.Drawing.Point(8, 8)
        Me.SwLabel4.Name = "SwLabel4"
        Me.SwLabel4.Size = New System.Drawing.Size(72, 23)
        Me.SwLabel4.TabIndex = 43
        Me.SwLabel4.Text = "Overall:"
        Me.SwLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPelvis
        '
        Me.lblPelvis.BackColor = System.Drawing.Color.Transparent
        Me.lblPelvis.Location = New System.Drawing.Point(8, 168)
        Me.lblPelvis.Name = "lblPelvis"
        Me.lblPelvis.Size = New System.Drawing.Size(96, 30)
        Me.lblPelvis.TabIndex = 164
        Me.lblPelvis.Text = "Pelvis:"
        Me.lblPelvis.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSacrum
        '
        Me.lblSacrum.BackColor = System.Drawing.Color.Transparent
        Me.lblSacrum.Location = New System.Drawing.Point(8, 144)
        Me.lblSacrum.Name = "lblSacrum"
        Me.lblSacrum.Size = New System.Drawing.Size(96, 30)
        Me.lblSacrum.TabIndex = 163
        Me.lblSacrum.Text = "Sacrum:"
        Me.lblSacrum.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblLumbar
        '
        Me.lblLumbar.BackColor = System.Drawing.Color.Transparent
        Me.lblLumbar.Location = New System.Drawing.Point(8, 120)
        Me.lblLumbar.Name = "lblLumbar"
        Me.lblLumbar.Size = New System.Drawing.Size(96, 30)
        Me.lblLumbar.TabIndex = 162
        Me.lblLumbar.Text = "Lumbar:"
        Me.lblLumbar.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblThoracic
        '
        Me.lblThoracic.BackColor = System.Drawing.Color.Transparent
        Me.lblThoracic.Location = New System.Drawing.Point(8, 96)
        Me.lblThoracic.Name = "lblThoracic"
        Me.lblThoracic.Size = New System.Drawing.Size(96, 30)
        Me.lblThoracic.TabIndex = 161
        Me.lblThoracic.Text = "Thoracic:"
        Me.lblThoracic.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlPelvis
        '
        Me.pnlPelvis.BackColor = System.Drawing.Color.Transparent
        Me.pnlPelvis.Controls.Add(Me.SwRadioButton41)
        Me.pnlPelvis.Controls.Add(Me.SwRadioButton42)
        Me.pnlPelvis.Controls.Add(Me.SwRadioButton43)
        Me.pnlPelvis.Location = New System.Drawing.Point(184, 168)
        Me.pnlPelvis.Name = "pnlPelvis"
        Me.pnlPelvis.Size = New System.Drawing.Size(296, 32)
        Me.pnlPelvis.TabIndex = 169
        Me.pnlPelvis.ZPanelType = 1
        '
        'SwRadioButton41
        '
        Me.SwRadioButton41.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton41.Location = New System.Drawing.Point(216, 0)
        Me.SwRadioButton41.Name = "SwRadioButton41"
        Me.SwRadioButton41.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton41.TabIndex = 87
        Me.SwRadioButton41.Text = "Worse"
        Me.SwRadioButton41.ZCheckedColor = 0
        Me.SwRadioButton41.ZColumnName = "assmnt_pelvis"
        Me.SwRadioButton41.ZControlId = 0
        Me.SwRadioButton41.ZDatabaseValue = "Worse"
        Me.SwRadioButton41.ZFamily = 0
        Me.SwRadioButton41.ZIsKey = False
        Me.SwRadioButton41.ZSaveValue = ""
        Me.SwRadioButton41.ZTableName = Nothing
        '
        'SwRadioButton42
        '
        Me.SwRadioButton42.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton42.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton42.Name = "SwRadioButton42"
        Me.SwRadioButton42.Size = New System.Drawing.Size(104, 32)
        Me.SwRadioButton42.TabIndex = 85
        Me.SwRadioButton42.Text = "Better"
        Me.SwRadioButton42.ZCheckedColor = 0
        Me.SwRadioButton42.ZColumnName = "assmnt_pelvis"
        Me.SwRadioButton42.ZControlId = 0
        Me.SwRadioButton42.ZDatabaseValue = "Better"
        Me.SwRadioButton42.ZFamily = 1
        Me.SwRadioButton42.ZIsKey = False
        Me.SwRadioButton42.ZSaveValue = ""
        Me.SwRadioButton42.ZTableName = Nothing
        '
        'SwRadioButton43
        '
        Me.SwRadioButton43.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton43.Location = New System.Drawing.Point(104, 0)
        Me.SwRadioButton43.Name = "SwRadioButton43"
        Me.SwRadioButton43.Size = New System.Drawing.Size(112, 32)
        Me.SwRadioButton43.TabIndex = 86
        Me.SwRadioButton43.Text = "Same"
        Me.SwRadioButton43.ZCheckedColor = 0
        Me.SwRadioButton43.ZColumnName = "assmnt_pelvis"
        Me.SwRadioButton43.ZControlId = 0
        Me.SwRadioButton43.ZDatabaseValue = "Same"
        Me.SwRadioButton43.ZFamily = 0
        Me.SwRadioButton43.ZIsKey = False
        Me.SwRadioButton43.ZSaveValue = ""
        Me.SwRadioButton43.ZTableName = Nothing
        '
        'pnlSacrum
        '
        Me.pnlSacrum.BackColor = System.Drawing.Color.Transparent
        Me.pnlSacrum.Controls.Add(Me.SwRadioButton38)
        Me.pnlSacrum.Controls.Add(Me.SwRadioButton39)
        Me.pnlSacrum.Controls.Add(Me.SwRadioButton40)
        Me.pnlSacrum.Location = New System.Drawing.Point(184, 144)
        Me.pnlSacrum.Name = "pnlSacrum"
        Me.pnlSacrum.Size = New System.Drawing.Size(296, 32)
        Me.pnlSacrum.TabIndex = 168
        Me.pnlSacrum.ZPanelType = 1
        '
        'SwRadioButton38
        '
        Me.SwRadioButton38.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton38.Location = New System.Drawing.Point(216, 0)
        Me.SwRadioButton38.Name = "SwRadioButton38"
        Me.SwRadioButton38.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton38.TabIndex = 83
        Me.SwRadioButton38.Text = "Worse"
        Me.SwRadioButton38.ZCheckedColor = 0
        Me.SwRadioButton38.ZColumnName = "assmnt_sacrum"
        Me.SwRadioButton38.ZControlId = 0
        Me.SwRadioButton38.ZDatabaseValue = "Worse"
        Me.SwRadioButton38.ZFamily = 0
        Me.SwRadioButton38.ZIsKey = False
        Me.SwRadioButton38.ZSaveValue = ""
        Me.SwRadioButton38.ZTableName = Nothing
        '
        'SwRadioButton39
        '
        Me.SwRadioButton39.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton39.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton39.Name = "SwRadioButton39"
        Me.SwRadioButton39.Size = New System.Drawing.Size(104, 32)
        Me.SwRadioButton39.TabIndex = 81
        Me.SwRadioButton39.Text = "Better"
        Me.SwRadioButton39.ZCheckedColor = 0
        Me.SwRadioButton39.ZColumnName = "assmnt_sacrum"
        Me.SwRadioButton39.ZControlId = 0
        Me.SwRadioButton39.ZDatabaseValue = "Better"
        Me.SwRadioButton39.ZFamily = 1
        Me.SwRadioButton39.ZIsKey = False
        Me.SwRadioButton39.ZSaveValue = ""
        Me.SwRadioButton39.ZTableName = Nothing
        '
        'SwRadioButton40
        '
        Me.SwRadioButton40.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton40.Location = New System.Drawing.Point(104, 0)
        Me.SwRadioButton40.Name = "SwRadioButton40"
        Me.SwRadioButton40.Size = New System.Drawing.Size(112, 32)
        Me.SwRadioButton40.TabIndex = 82
        Me.SwRadioButton40.Text = "Same"
        Me.SwRadioButton40.ZCheckedColor = 0
        Me.SwRadioButton40.ZColumnName = "assmnt_sacrum"
        Me.SwRadioButton40.ZControlId = 0
        Me.SwRadioButton40.ZDatabaseValue = "Same"
        Me.SwRadioButton40.ZFamily = 0
        Me.SwRadioButton40.ZIsKey = False
        Me.SwRadioButton40.ZSaveValue = ""
        Me.SwRadioButton40.ZTableName = Nothing
        '
        'pnlLumbar
        '
        Me.pnlLumbar.BackColor = System.Drawing.Color.Transparent
        Me.pnlLumbar.Controls.Add(Me.SwRadioButton35)
        Me.pnlLumbar.Controls.Add(Me.SwRadioButton36)
        Me.pnlLumbar.Controls.Add(Me.SwRadioButton37)
        Me.pnlLumbar.Location = New System.Drawing.Point(184, 120)
        Me.pnlLumbar.Name = "pnlLumbar"
        Me.pnlLumbar.Size = New System.Drawing.Size(296, 32)
        Me.pnlLumbar.TabIndex = 167
        Me.pnlLumbar.ZPanelType = 1
        '
        'SwRadioButton35
        '
        Me.SwRadioButton35.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton35.Location = New System.Drawing.Point(216, 0)
        Me.SwRadioButton35.Name = "SwRadioButton35"
        Me.SwRadioButton35.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton35.TabIndex = 79
        Me.SwRadioButton35.Text = "Worse"
        Me.SwRadioButton35.ZCheckedColor = 0
        Me.SwRadioButton35.ZColumnName = "assmnt_lumbar"
        Me.SwRadioButton35.ZControlId = 0
        Me.SwRadioButton35.ZDatabaseValue = "Worse"
        Me.SwRadioButton35.ZFamily = 0
        Me.SwRadioButton35.ZIsKey = False
        Me.SwRadioButton35.ZSaveValue = ""
        Me.SwRadioButton35.ZTableName = Nothing
        '
        'SwRadioButton36
        '
        Me.SwRadioButton36.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton36.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton36.Name = "SwRadioButton36"
        Me.SwRadioButton36.Size = New System.Drawing.Size(104, 32)
        Me.SwRadioButton36.TabIndex = 77
        Me.SwRadioButton36.Text = "Better"
        Me.SwRadioButton36.ZCheckedColor = 0
        Me.SwRadioButton36.ZColumnName = "assmnt_lumbar"
        Me.SwRadioButton36.ZControlId = 0
        Me.SwRadioButton36.ZDatabaseValue = "Better"
        Me.SwRadioButton36.ZFamily = 1
        Me.SwRadioButton36.ZIsKey = False
        Me.SwRadioButton36.ZSaveValue = ""
        Me.SwRadioButton36.ZTableName = Nothing
        '
        'SwRadioButton37
        '
        Me.SwRadioButton37.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton37.Location = New System.Drawing.Point(104, 0)
        Me.SwRadioButton37.Name = "SwRadioButton37"
        Me.SwRadioButton37.Size = New System.Drawing.Size(112, 32)
        Me.SwRadioButton37.TabIndex = 78
        Me.SwRadioButton37.Text = "Same"
        Me.SwRadioButton37.ZCheckedColor = 0
        Me.SwRadioButton37.ZColumnName = "assmnt_lumbar"
        Me.SwRadioButton37.ZControlId = 0
        Me.SwRadioButton37.ZDatabaseValue = "Same"
        Me.SwRadioButton37.ZFamily = 0
        Me.SwRadioButton37.ZIsKey = False
        Me.SwRadioButton37.ZSaveValue = ""
        Me.SwRadioButton37.ZTableName = Nothing
        '
        'pnlThoracic
        '
        Me.pnlThoracic.BackColor = System.Drawing.Color.Transparent
        Me.pnlThoracic.Controls.Add(Me.SwRadioButton32)
        Me.pnlThoracic.Controls.Add(Me.SwRadioButton33)
        Me.pnlThoracic.Controls.Add(Me.SwRadioButton34)
        Me.pnlThoracic.Location = New System.Drawing.Point(184, 96)
        Me.pnlThoracic.Name = "pnlThoracic"
        Me.pnlThoracic.Size = New System.Drawing.Size(296, 32)
        Me.pnlThoracic.TabIndex = 166
        Me.pnlThoracic.ZPanelType = 1
        '
        'SwRadioButton32
        '
        Me.SwRadioButton32.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton32.Location = New System.Drawing.Point(216, 0)
        Me.SwRadioButton32.Name = "SwRadioButton32"
        Me.SwRadioButton32.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton32.TabIndex = 75
        Me.SwRadioButton32.Text = "Worse"
        Me.SwRadioButton32.ZCheckedColor = 0
        Me.SwRadioButton32.ZColumnName = "assmnt_thoracic"
        Me.SwRadioButton32.ZControlId = 0
        Me.SwRadioButton32.ZDatabaseValue = "Worse"
        Me.SwRadioButton32.ZFamily = 0
        Me.SwRadioButton32.ZIsKey = False
        Me.SwRadioButton32.ZSaveValue = ""
        Me.SwRadioButton32.ZTableName = Nothing
        '
        'SwRadioButton33
        '
        Me.SwRadioButton33.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton33.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton33.Name = "SwRadioButton33"
        Me.SwRadioButton33.Size = New System.Drawing.Size(104, 32)
        Me.SwRadioButton33.TabIndex = 73
        Me.SwRadioButton33.Text = "Better"
        Me.SwRadioButton33.ZCheckedColor = 0
        Me.SwRadioButton33.ZColumnName = "assmnt_thoracic"
        Me.SwRadioButton33.ZControlId = 0
        Me.SwRadioButton33.ZDatabaseValue = "Better"
        Me.SwRadioButton33.ZFamily = 1
        Me.SwRadioButton33.ZIsKey = False
        Me.SwRadioButton33.ZSaveValue = ""
        Me.SwRadioButton33.ZTableName = Nothing
        '
        'SwRadioButton34
        '
        Me.SwRadioButton34.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton34.Location = New System.Drawing.Point(104, 0)
        Me.SwRadioButton34.Name = "SwRadioButton34"
        Me.SwRadioButton34.Size = New System.Drawing.Size(112, 32)
        Me.SwRadioButton34.TabIndex = 74
        Me.SwRadioButton34.Text = "Same"
        Me.SwRadioButton34.ZCheckedColor = 0
        Me.SwRadioButton34.ZColumnName = "assmnt_thoracic"
        Me.SwRadioButton34.ZControlId = 0
        Me.SwRadioButton34.ZDatabaseValue = "Same"
        Me.SwRadioButton34.ZFamily = 0
        Me.SwRadioButton34.ZIsKey = False
        Me.SwRadioButton34.ZSaveValue = ""
        Me.SwRadioButton34.ZTableName = Nothing
        '
        'pnlCervical
        '
        Me.pnlCervical.BackColor = System.Drawing.Color.Transparent
        Me.pnlCervical.Controls.Add(Me.SwRadioButton29)
        Me.pnlCervical.Controls.Add(Me.SwRadioButton30)
        Me.pnlCervical.Controls.Add(Me.SwRadioButton31)
        Me.pnlCervical.Location = New System.Drawing.Point(184, 72)
        Me.pnlCervical.Name = "pnlCervical"
        Me.pnlCervical.Size = New System.Drawing.Size(296, 32)
        Me.pnlCervical.TabIndex = 165
        Me.pnlCervical.ZPanelType = 1
        '
        'SwRadioButton29
        '
        Me.SwRadioButton29.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton29.Location = New System.Drawing.Point(216, 0)
        Me.SwRadioButton29.Name = "SwRadioButton29"
        Me.SwRadioButton29.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton29.TabIndex = 71
        Me.SwRadioButton29.Text = "Worse"
        Me.SwRadioButton29.ZCheckedColor = 0
        Me.SwRadioButton29.ZColumnName = "assmnt_cervical"
        Me.SwRadioButton29.ZControlId = 0
        Me.SwRadioButton29.ZDatabaseValue = "Worse"
        Me.SwRadioButton29.ZFamily = 0
        Me.SwRadioButton29.ZIsKey = False
        Me.SwRadioButton29.ZSaveValue = ""
        Me.SwRadioButton29.ZTableName = Nothing
        '
        'SwRadioButton30
        '
        Me.SwRadioButton30.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton30.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton30.Name = "SwRadioButton30"
        Me.SwRadioButton30.Size = New System.Drawing.Size(104, 32)
        Me.SwRadioButton30.TabIndex = 69
        Me.SwRadioButton30.Text = "Better"
        Me.SwRadioButton30.ZCheckedColor = 0
        Me.SwRadioButton30.ZColumnName = "assmnt_cervical"
        Me.SwRadioButton30.ZControlId = 0
        Me.SwRadioButton30.ZDatabaseValue = "Better"
        Me.SwRadioButton30.ZFamily = 1
        Me.SwRadioButton30.ZIsKey = False
        Me.SwRadioButton30.ZSaveValue = ""
        Me.SwRadioButton30.ZTableName = Nothing
        '
        'SwRadioButton31
        '
        Me.SwRadioButton31.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton31.Location = New System.Drawing.Point(104, 0)
        Me.SwRadioButton31.Name = "SwRadioButton31"
        Me.SwRadioButton31.Size = New System.Drawing.Size(112, 32)
        Me.SwRadioButton31.TabIndex = 70
        Me.SwRadioButton31.Text = "Same"
        Me.SwRadioButton31.ZCheckedColor = 0
        Me.SwRadioButton31.ZColumnName = "assmnt_cervical"
        Me.SwRadioButton31.ZControlId = 0
        Me.SwRadioButton31.ZDatabaseValue = "Same"
        Me.SwRadioButton31.ZFamily = 0
        Me.SwRadioButton31.ZIsKey = False
        Me.SwRadioButton31.ZSaveValue = ""
        Me.SwRadioButton31.ZTableName = Nothing
        '
        'lblCervical
        '
        Me.lblCervical.BackColor = System.Drawing.Color.Transparent
        Me.lblCervical.Location = New System.Drawing.Point(8, 72)
        Me.lblCervical.Name = "lblCervical"
        Me.lblCervical.Size = New System.Drawing.Size(96, 30)
        Me.lblCervical.TabIndex = 160
        Me.lblCervical.Text = "Cervical:"
        Me.lblCervical.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SwPanel1
        '
        Me.SwPanel1.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel1.Controls.Add(Me.Panel1)
        Me.SwPanel1.Controls.Add(Me.Panel2)
        Me.SwPanel1.Location = New System.Drawing.Point(96, 0)
        Me.SwPanel1.Name = "SwPanel1"
        Me.SwPanel1.Size = New System.Drawing.Size(472, 64)
        Me.SwPanel1.TabIndex = 170
        Me.SwPanel1.ZPanelType = 2
        '
        'lblWrist
        '
        Me.lblWrist.BackColor = System.Drawing.Color.Transparent
        Me.lblWrist.Location = New System.Drawing.Point(8, 240)
        Me.lblWrist.Name = "lblWrist"
        Me.lblWrist.Size = New System.Drawing.Size(96, 30)
        Me.lblWrist.TabIndex = 173
        Me.lblWrist.Text = "Wrist:"
        Me.lblWrist.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblElbow
        '
        Me.lblElbow.BackColor = System.Drawing.Color.Transparent
        Me.lblElbow.Location = New System.Drawing.Point(8, 216)
        Me.lblElbow.Name = "lblElbow"
        Me.lblElbow.Size = New System.Drawing.Size(96, 30)
        Me.lblElbow.TabIndex = 172
        Me.lblElbow.Text = "Elbow:"
        Me.lblElbow.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblShoulder
        '
        Me.lblShoulder.BackColor = System.Drawing.Color.Transparent
        Me.lblShoulder.Location = New System.Drawing.Point(8, 192)
        Me.lblShoulder.Name = "lblShoulder"
        Me.lblShoulder.Size = New System.Drawing.Size(96, 30)
        Me.lblShoulder.TabIndex = 171
        Me.lblShoulder.Text = "Shoulder:"
        Me.lblShoulder.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlWrist
        '
        Me.pnlWrist.BackColor = System.Drawing.Color.Transparent
        Me.pnlWrist.Controls.Add(Me.SwRadioButton1)
        Me.pnlWrist.Controls.Add(Me.SwRadioButton2)
        Me.pnlWrist.Controls.Add(Me.SwRadioButton3)
        Me.pnlWrist.Location = New System.Drawing.Point(184, 240)
        Me.pnlWrist.Name = "pnlWrist"
        Me.pnlWrist.Size = New System.Drawing.Size(296, 32)
        Me.pnlWrist.TabIndex = 176
        Me.pnlWrist.ZPanelType = 1
        '
        'SwRadioButton1
        '
        Me.SwRadioButton1.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton1.Location = New System.Drawing.Point(216, 0)
        Me.SwRadioButton1.Name = "SwRadioButton1"
        Me.SwRadioButton1.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton1.TabIndex = 87
        Me.SwRadioButton1.Text = "Worse"
        Me.SwRadioButton1.ZCheckedColor = 0
        Me.SwRadioButton1.ZColumnName = "assmnt_wrist"
        Me.SwRadioButton1.ZControlId = 0
        Me.SwRadioButton1.ZDatabaseValue = "Worse"
        Me.SwRadioButton1.ZFamily = 0
        Me.SwRadioButton1.ZIsKey = False
        Me.SwRadioButton1.ZSaveValue = ""
        Me.SwRadioButton1.ZTableName = Nothing
        '
        'SwRadioButton2
        '
        Me.SwRadioButton2.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton2.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton2.Name = "SwRadioButton2"
        Me.SwRadioButton2.Size = New System.Drawing.Size(104, 32)
        Me.SwRadioButton2.TabIndex = 85
        Me.SwRadioButton2.Text = "Better"
        Me.SwRadioButton2.ZCheckedColor = 0
        Me.SwRadioButton2.ZColumnName = "assmnt_wrist"
        Me.SwRadioButton2.ZControlId = 0
        Me.SwRadioButton2.ZDatabaseValue = "Better"
        Me.SwRadioButton2.ZFamily = 1
        Me.SwRadioButton2.ZIsKey = False
        Me.SwRadioButton2.ZSaveValue = ""
        Me.SwRadioButton2.ZTableName = Nothing
        '
        'SwRadioButton3
        '
        Me.SwRadioButton3.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton3.Location = New System.Drawing.Point(104, 0)
        Me.SwRadioButton3.Name = "SwRadioButton3"
        Me.SwRadioButton3.Size = New System.Drawing.Size(112, 32)
        Me.SwRadioButton3.TabIndex = 86
        Me.SwRadioButton3.Text = "Same"
        Me.SwRadioButton3.ZCheckedColor = 0
        Me.SwRadioButton3.ZColumnName = "assmnt_wrist"
        Me.SwRadioButton3.ZControlId = 0
        Me.SwRadioButton3.ZDatabaseValue = "Same"
        Me.SwRadioButton3.ZFamily = 0
        Me.SwRadioButton3.ZIsKey = False
        Me.SwRadioButton3.ZSaveValue = ""
        Me.SwRadioButton3.ZTableName = Nothing
        '
        'pnlElbow
        '
        Me.pnlElbow.BackColor = System.Drawing.Color.Transparent
        Me.pnlElbow.Controls.Add(Me.SwRadioButton4)
        Me.pnlElbow.Controls.Add(Me.SwRadioButton5)
        Me.pnlElbow.Controls.Add(Me.SwRadioButton6)
        Me.pnlElbow.Location = New System.Drawing.Point(184, 216)
        Me.pnlElbow.Name = "pnlElbow"
        Me.pnlElbow.Size = New System.Drawing.Size(296, 32)
        Me.pnlElbow.TabIndex = 175
        Me.pnlElbow.ZPanelType = 1
        '
        'SwRadioButton4
        '
        Me.SwRadioButton4.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton4.Location = New System.Drawing.Point(216, 0)
        Me.SwRadioButton4.Name = "SwRadioButton4"
        Me.SwRadioButton4.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton4.TabIndex = 83
        Me.SwRadioButton4.Text = "Worse"
        Me.SwRadioButton4.ZCheckedColor = 0
        Me.SwRadioButton4.ZColumnName = "assmnt_elbow"
        Me.SwRadioButton4.ZControlId = 0
        Me.SwRadioButton4.ZDatabaseValue = "Worse"
        Me.SwRadioButton4.ZFamily = 0
        Me.SwRadioButton4.ZIsKey = False
        Me.SwRadioButton4.ZSaveValue = ""
        Me.SwRadioButton4.ZTableName = Nothing
        '
        'SwRadioButton5
        '
        Me.SwRadioButton5.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton5.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton5.Name = "SwRadioButton5"
        Me.SwRadioButton5.Size = New System.Drawing.Size(104, 32)
        Me.SwRadioButton5.TabIndex = 81
        Me.SwRadioButton5.Text = "Better"
        Me.SwRadioButton5.ZCheckedColor = 0
        Me.SwRadioButton5.ZColumnName = "assmnt_elbow"
        Me.SwRadioButton5.ZControlId = 0
        Me.SwRadioButton5.ZDatabaseValue = "Better"
        Me.SwRadioButton5.ZFamily = 1
        Me.SwRadioButton5.ZIsKey = False
        Me.SwRadioButton5.ZSaveValue = ""
        Me.SwRadioButton5.ZTableName = Nothing
        '
        'SwRadioButton6
        '
        Me.SwRadioButton6.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton6.Location = New System.Drawing.Point(104, 0)
        Me.SwRadioButton6.Name = "SwRadioButton6"
        Me.SwRadioButton6.Size = New System.Drawing.Size(112, 32)
        Me.SwRadioButton6.TabIndex = 82
        Me.SwRadioButton6.Text = "Same"
        Me.SwRadioButton6.ZCheckedColor = 0
        Me.SwRadioButton6.ZColumnName = "assmnt_elbow"
        Me.SwRadioButton6.ZControlId = 0
        Me.SwRadioButton6.ZDatabaseValue = "Same"
        Me.SwRadioButton6.ZFamily = 0
        Me.SwRadioButton6.ZIsKey = False
        Me.SwRadioButton6.ZSaveValue = ""
        Me.SwRadioButton6.ZTableName = Nothing
        '
        'pnlShoulder
        '
        Me.pnlShoulder.BackColor = System.Drawing.Color.Transparent
        Me.pnlShoulder.Controls.Add(Me.SwRadioButton7)
        Me.pnlShoulder.Controls.Add(Me.SwRadioButton8)
        Me.pnlShoulder.Controls.Add(Me.SwRadioButton9)
        Me.pnlShoulder.Location = New System.Drawing.Point(184, 192)
        Me.pnlShoulder.Name = "pnlShoulder"
        Me.pnlShoulder.Size = New System.Drawing.Size(296, 32)
        Me.pnlShoulder.TabIndex = 174
        Me.pnlShoulder.ZPanelType = 1
        '
        'SwRadioButton7
        '
        Me.SwRadioButton7.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton7.Location = New System.Drawing.Point(216, 0)
        Me.SwRadioButton7.Name = "SwRadioButton7"
        Me.SwRadioButton7.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton7.TabIndex = 79
        Me.SwRadioButton7.Text = "Worse"
        Me.SwRadioButton7.ZCheckedColor = 0
        Me.SwRadioButton7.ZColumnName = "assmnt_shoulder"
        Me.SwRadioButton7.ZControlId = 0
        Me.SwRadioButton7.ZDatabaseValue = "Worse"
        Me.SwRadioButton7.ZFamily = 0
        Me.SwRadioButton7.ZIsKey = False
        Me.SwRadioButton7.ZSaveValue = ""
        Me.SwRadioButton7.ZTableName = Nothing
        '
        'SwRadioButton8
        '
        Me.SwRadioButton8.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton8.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton8.Name = "SwRadioButton8"
        Me.SwRadioButton8.Size = New System.Drawing.Size(104, 32)
        Me.SwRadioButton8.TabIndex = 77
        Me.SwRadioButton8.Text = "Better"
        Me.SwRadioButton8.ZCheckedColor = 0
        Me.SwRadioButton8.ZColumnName = "assmnt_shoulder"
        Me.SwRadioButton8.ZControlId = 0
        Me.SwRadioButton8.ZDatabaseValue = "Better"
        Me.SwRadioButton8.ZFamily = 1
        Me.SwRadioButton8.ZIsKey = False
        Me.SwRadioButton8.ZSaveValue = ""
        Me.SwRadioButton8.ZTableName = Nothing
        '
        'SwRadioButton9
        '
        Me.SwRadioButton9.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton9.Location = New System.Drawing.Point(104, 0)
        Me.SwRadioButton9.Name = "SwRadioButton9"
        Me.SwRadioButton9.Size = New System.Drawing.Size(112, 32)
        Me.SwRadioButton9.TabIndex = 78
        Me.SwRadioButton9.Text = "Same"
        Me.SwRadioButton9.ZCheckedColor = 0
        Me.SwRadioButton9.ZColumnName = "assmnt_shoulder"
        Me.SwRadioButton9.ZControlId = 0
        Me.SwRadioButton9.ZDatabaseValue = "Same"
        Me.SwRadioButton9.ZFamily = 0
        Me.SwRadioButton9.ZIsKey = False
        Me.SwRadioButton9.ZSaveValue = ""
        Me.SwRadioButton9.ZTableName = Nothing
        '
        'lblFoot
        '
        Me.lblFoot.BackColor = System.Drawing.Color.Transparent
        Me.lblFoot.Location = New System.Drawing.Point(8, 288)
        Me.lblFoot.Name = "lblFoot"
        Me.lblFoot.Size = New System.Drawing.Size(96, 30)
        Me.lblFoot.TabIndex = 178
        Me.lblFoot.Text = "Foot:"
        Me.lblFoot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblKnee
        '
        Me.lblKnee.BackColor = System.Drawing.Color.Transparent
        Me.lblKnee.Location = New System.Drawing.Point(8, 264)
        Me.lblKnee.Name = "lblKnee"
        Me.lblKnee.Size = New System.Drawing.Size(96, 30)
        Me.lblKnee.TabIndex = 177
        Me.lblKnee.Text = "Knee:"
        Me.lblKnee.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlFoot
        '
        Me.pnlFoot.BackColor = System.Drawing.Color.Transparent
        Me.pnlFoot.Controls.Add(Me.SwRadioButton10)
        Me.pnlFoot.Controls.Add(Me.SwRadioButton11)
        Me.pnlFoot.Controls.Add(Me.SwRadioButton12)
        Me.pnlFoot.Location = New System.Drawing.Point(184, 288)
        Me.pnlFoot.Name = "pnlFoot"
        Me.pnlFoot.Size = New System.Drawing.Size(296, 32)
        Me.pnlFoot.TabIndex = 180
        Me.pnlFoot.ZPanelType = 1
        '
        'SwRadioButton10
        '
        Me.SwRadioButton10.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton10.Location = New System.Drawing.Point(216, 0)
        Me.SwRadioButton10.Name = "SwRadioButton10"
        Me.SwRadioButton10.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton10.TabIndex = 87
        Me.SwRadioButton10.Text = "Worse"
        Me.SwRadioButton10.ZCheckedColor = 0
        Me.SwRadioButton10.ZColumnName = "assmnt_foot"
        Me.SwRadioButton10.ZControlId = 0
        Me.SwRadioButton10.ZDatabaseValue = "Worse"
        Me.SwRadioButton10.ZFamily = 0
        Me.SwRadioButton10.ZIsKey = False
        Me.SwRadioButton10.ZSaveValue = ""
        Me.SwRadioButton10.ZTableName = Nothing
        '
        'SwRadioButton11
        '
        Me.SwRadioButton11.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton11.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton11.Name = "SwRadioButton11"
        Me.SwRadioButton11.Size = New System.Drawing.Size(104, 32)
        Me.SwRadioButton11.TabIndex = 85
        Me.SwRadioButton11.Text = "Better"
        Me.SwRadioButton11.ZCheckedColor = 0
        Me.SwRadioButton11.ZColumnName = "assmnt_foot"
        Me.SwRadioButton11.ZControlId = 0
        Me.SwRadioButton11.ZDatabaseValue = "Better"
        Me.SwRadioButton11.ZFamily = 1
        Me.SwRadioButton11.ZIsKey = False
        Me.SwRadioButton11.ZSaveValue = ""
        Me.SwRadioButton11.ZTableName = Nothing
        '
        'SwRadioButton12
        '
        Me.SwRadioButton12.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton12.Location = New System.Drawing.Point(104, 0)
        Me.SwRadioButton12.Name = "SwRadioButton12"
        Me.SwRadioButton12.Size = New System.Drawing.Size(112, 32)
        Me.SwRadioButton12.TabIndex = 86
        Me.SwRadioButton12.Text = "Same"
        Me.SwRadioButton12.ZCheckedColor = 0
        Me.SwRadioButton12.ZColumnName = "assmnt_foot"
        Me.SwRadioButton12.ZControlId = 0
        Me.SwRadioButton12.ZDatabaseValue = "Same"
        Me.SwRadioButton12.ZFamily = 0
        Me.SwRadioButton12.ZIsKey = False
        Me.SwRadioButton12.ZSaveValue = ""
        Me.SwRadioButton12.ZTableName = Nothing
        '
        'pnlKnee
        '
        Me.pnlKnee.BackColor = System.Drawing.Color.Transparent
        Me.pnlKnee.Controls.Add(Me.SwRadioButton13)
        Me.pnlKnee.Controls.Add(Me.SwRadioButton14)
        Me.pnlKnee.Controls.Add(Me.SwRadioButton15)
        Me.pnlKnee.Location = New System.Drawing.Point(184, 264)
        Me.pnlKnee.Name = "pnlKnee"
        Me.pnlKnee.Size = New System.Drawing.Size(296, 32)
        Me.pnlKnee.TabIndex = 179
        Me.pnlKnee.ZPanelType = 1
        '
        'SwRadioButton13
        '
        Me.SwRadioButton13.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton13.Location = New System.Drawing.Point(216, 0)
        Me.SwRadioButton13.Name = "SwRadioButton13"
        Me.SwRadioButton13.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton13.TabIndex = 83
        Me.SwRadioButton13.Text = "Worse"
        Me.SwRadioButton13.ZCheckedColor = 0
        Me.SwRadioButton13.ZColumnName = "assmnt_knee"
        Me.SwRadioButton13.ZControlId = 0
        Me.SwRadioButton13.ZDatabaseValue = "Worse"
        Me.SwRadioButton13.ZFamily = 0
        Me.SwRadioButton13.ZIsKey = False
        Me.SwRadioButton13.ZSaveValue = ""
        Me.SwRadioButton13.ZTableName = Nothing
        '
        'SwRadioButton14
        '
        Me.SwRadioButton14.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton14.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton14.Name = "SwRadioButton14"
        Me.SwRadioButton14.Size = New System.Drawing.Size(104, 32)
        Me.SwRadioButton14.TabIndex = 81
        Me.SwRadioButton14.Text = "Better"
        Me.SwRadioButton14.ZCheckedColor = 0
        Me.SwRadioButton14.ZColumnName = "assmnt_knee"
        Me.SwRadioButton14.ZControlId = 0
        Me.SwRadioButton14.ZDatabaseValue = "Better"
        Me.SwRadioButton14.ZFamily = 1
        Me.SwRadioButton14.ZIsKey = False
        Me.SwRadioButton14.ZSaveValue = ""
        Me.SwRadioButton14.ZTableName = Nothing
        '
        'SwRadioButton15
        '
        Me.SwRadioButton15.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton15.Location = New System.Drawing.Point(104, 0)
        Me.SwRadioButton15.Name = "SwRadioButton15"
        Me.SwRadioButton15.Size = New System.Drawing.Size(112, 32)
        Me.SwRadioButton15.TabIndex = 82
        Me.SwRadioButton15.Text = "Same"
        Me.SwRadioButton15.ZCheckedColor = 0
        Me.SwRadioButton15.ZColumnName = "assmnt_knee"
        Me.SwRadioButton15.ZControlId = 0
        Me.SwRadioButton15.ZDatabaseValue = "Same"
        Me.SwRadioButton15.ZFamily = 0
        Me.SwRadioButton15.ZIsKey = False
        Me.SwRadioButton15.ZSaveValue = ""
        Me.SwRadioButton15.ZTableName = Nothing
        '
        'XpPGAssessment
        '
        Me.XpPGAssessment.AutoScroll = True
        Me.XpPGAssessment.BackColor = System.Drawing.Color.Transparent
        Me.XpPGAssessment.BorderMargin = New System.Drawing.Size(4, 4)
        Me.XpPGAssessment.Controls.Add(Me.XpComplaint10)
        Me.XpPGAssessment.Controls.Add(Me.XpComplaint9)
        Me.XpPGAssessment.Controls.Add(Me.XpComplaint8)
        Me.XpPGAssessment.Controls.Add(Me.XpComplaint7)
        Me.XpPGAssessment.Controls.Add(Me.XpComplaint6)
        Me.XpPGAssessment.Controls.Add(Me.XpComplaint5)
        Me.XpPGAssessment.Controls.Add(Me.XpComplaint4)
        Me.XpPGAssessment.Controls.Add(Me.XpComplaint3)
        Me.XpPGAssessment.Controls.Add(Me.XpComplaint2)
        Me.XpPGAssessment.Controls.Add(Me.XpComplaint1)
        Me.XpPGAssessment.Location = New System.Drawing.Point(0, 72)
        Me.XpPGAssessment.Name = "XpPGAssessment"
        Me.XpPGAssessment.PanelGradient = CType(resources.GetObject("XpPGAssessment.PanelGradient"), UIComponents.GradientColor)
        Me.XpPGAssessment.PanelSpacing = 2
        Me.XpPGAssessment.Size = New System.Drawing.Size(568, 248)
        Me.XpPGAssessment.TabIndex = 181
        '
        'XpComplaint10
        '
        Me.XpComplaint10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpComplaint10.AnimationRate = 50
        Me.XpComplaint10.BackColor = System.Drawing.Color.Transparent
        Me.XpComplaint10.CaptionCornerType = CType(3, UIComponents.CornerType)
        Me.XpComplaint10.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint10.CaptionGradient.Start = System.Drawing.Color.White
        Me.XpComplaint10.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint10.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint10.Controls.Add(Me.ItemLayoutPanel10)
        Me.XpComplaint10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XpComplaint10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpComplaint10.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpComplaint10.ImageItems.ImageSet = Nothing
        Me.XpComplaint10.Location = New System.Drawing.Point(4, 588)
        Me.XpComplaint10.Name = "XpComplaint10"
        Me.XpComplaint10.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint10.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint10.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint10.Size = New System.Drawing.Size(543, 64)
        Me.XpComplaint10.TabIndex = 9
        Me.XpComplaint10.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.XpComplaint10.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint10.VertAlignment = System.Drawing.StringAlignment.Center
        '
        'ItemLayoutPanel10
        '
        Me.ItemLayoutPanel10.AutoSize = True
        Me.ItemLayoutPanel10.BackColor = System.Drawing.Color.Transparent
        Me.ItemLayoutPanel10.BackgroundStyle = UIComponents.BackgroundStyle.Standard
        Me.ItemLayoutPanel10.BorderMargin = New System.Drawing.Size(8, 2)
        Me.ItemLayoutPanel10.Controls.Add(Me.lblDoing10)
        Me.ItemLayoutPanel10.Controls.Add(Me.pnlF10)
        Me.ItemLayoutPanel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemLayoutPanel10.ItemSpacing = 2
        Me.ItemLayoutPanel10.Location = New System.Drawing.Point(2, 35)
        Me.ItemLayoutPanel10.Name = "ItemLayoutPanel10"
        Me.ItemLayoutPanel10.PanelGradient = CType(resources.GetObject("ItemLayoutPanel10.PanelGradient"), UIComponents.GradientColor)
        Me.ItemLayoutPanel10.Size = New System.Drawing.Size(539, 26)
        Me.ItemLayoutPanel10.TabIndex = 145
        '
        'lblDoing10
        '
        Me.lblDoing10.BackColor = System.Drawing.Color.Transparent
        Me.lblDoing10.Location = New System.Drawing.Point(8, 0)
        Me.lblDoing10.Name = "lblDoing10"
        Me.lblDoing10.Size = New System.Drawing.Size(72, 32)
        Me.lblDoing10.TabIndex = 167
        Me.lblDoing10.Text = "Doing:"
        Me.lblDoing10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlF10
        '
        Me.pnlF10.BackColor = System.Drawing.Color.Transparent
        Me.pnlF10.Controls.Add(Me.SwRadioButton225)
        Me.pnlF10.Controls.Add(Me.SwRadioButton226)
        Me.pnlF10.Controls.Add(Me.SwRadioButton227)
        Me.pnlF10.Location = New System.Drawing.Point(144, 0)
        Me.pnlF10.Name = "pnlF10"
        Me.pnlF10.Size = New System.Drawing.Size(232, 24)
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
        Me.XpComplaint9.CaptionCornerType = CType(3, UIComponents.CornerType)
        Me.XpComplaint9.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint9.CaptionGradient.Start = System.Drawing.Color.White
        Me.XpComplaint9.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint9.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint9.Controls.Add(Me.ItemLayoutPanel9)
        Me.XpComplaint9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XpComplaint9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpComplaint9.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpComplaint9.ImageItems.ImageSet = Nothing
        Me.XpComplaint9.Location = New System.Drawing.Point(4, 522)
        Me.XpComplaint9.Name = "XpComplaint9"
        Me.XpComplaint9.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint9.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint9.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint9.Size = New System.Drawing.Size(543, 64)
        Me.XpComplaint9.TabIndex = 8
        Me.XpComplaint9.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.XpComplaint9.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint9.VertAlignment = System.Drawing.StringAlignment.Center
        '
        'ItemLayoutPanel9
        '
        Me.ItemLayoutPanel9.AutoSize = True
        Me.ItemLayoutPanel9.BackColor = System.Drawing.Color.Transparent
        Me.ItemLayoutPanel9.BackgroundStyle = UIComponents.BackgroundStyle.Standard
        Me.ItemLayoutPanel9.BorderMargin = New System.Drawing.Size(8, 2)
        Me.ItemLayoutPanel9.Controls.Add(Me.lblDoing9)
        Me.ItemLayoutPanel9.Controls.Add(Me.pnlF9)
        Me.ItemLayoutPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemLayoutPanel9.ItemSpacing = 2
        Me.ItemLayoutPanel9.Location = New System.Drawing.Point(2, 35)
        Me.ItemLayoutPanel9.Name = "ItemLayoutPanel9"
        Me.ItemLayoutPanel9.PanelGradient = CType(resources.GetObject("ItemLayoutPanel9.PanelGradient"), UIComponents.GradientColor)
        Me.ItemLayoutPanel9.Size = New System.Drawing.Size(539, 26)
        Me.ItemLayoutPanel9.TabIndex = 145
        '
        'lblDoing9
        '
        Me.lblDoing9.BackColor = System.Drawing.Color.Transparent
        Me.lblDoing9.Location = New System.Drawing.Point(8, 0)
        Me.lblDoing9.Name = "lblDoing9"
        Me.lblDoing9.Size = New System.Drawing.Size(72, 32)
        Me.lblDoing9.TabIndex = 167
        Me.lblDoing9.Text = "Doing:"
        Me.lblDoing9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlF9
        '
        Me.pnlF9.BackColor = System.Drawing.Color.Transparent
        Me.pnlF9.Controls.Add(Me.SwRadioButton211)
        Me.pnlF9.Controls.Add(Me.SwRadioButton212)
        Me.pnlF9.Controls.Add(Me.SwRadioButton213)
        Me.pnlF9.Location = New System.Drawing.Point(144, 0)
        Me.pnlF9.Name = "pnlF9"
        Me.pnlF9.Size = New System.Drawing.Size(232, 24)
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
        Me.XpComplaint8.CaptionCornerType = CType(3, UIComponents.CornerType)
        Me.XpComplaint8.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint8.CaptionGradient.Start = System.Drawing.Color.White
        Me.XpComplaint8.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint8.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint8.Controls.Add(Me.ItemLayoutPanel8)
        Me.XpComplaint8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XpComplaint8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpComplaint8.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpComplaint8.ImageItems.ImageSet = Nothing
        Me.XpComplaint8.Location = New System.Drawing.Point(4, 456)
        Me.XpComplaint8.Name = "XpComplaint8"
        Me.XpComplaint8.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint8.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint8.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint8.Size = New System.Drawing.Size(543, 64)
        Me.XpComplaint8.TabIndex = 7
        Me.XpComplaint8.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.XpComplaint8.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint8.VertAlignment = System.Drawing.StringAlignment.Center
        '
        'ItemLayoutPanel8
        '
        Me.ItemLayoutPanel8.AutoSize = True
        Me.ItemLayoutPanel8.BackColor = System.Drawing.Color.Transparent
        Me.ItemLayoutPanel8.BackgroundStyle = UIComponents.BackgroundStyle.Standard
        Me.ItemLayoutPanel8.BorderMargin = New System.Drawing.Size(8, 2)
        Me.ItemLayoutPanel8.Controls.Add(Me.lblDoing8)
        Me.ItemLayoutPanel8.Controls.Add(Me.pnlF8)
        Me.ItemLayoutPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemLayoutPanel8.ItemSpacing = 2
        Me.ItemLayoutPanel8.Location = New System.Drawing.Point(2, 35)
        Me.ItemLayoutPanel8.Name = "ItemLayoutPanel8"
        Me.ItemLayoutPanel8.PanelGradient = CType(resources.GetObject("ItemLayoutPanel8.PanelGradient"), UIComponents.GradientColor)
        Me.ItemLayoutPanel8.Size = New System.Drawing.Size(539, 26)
        Me.ItemLayoutPanel8.TabIndex = 145
        '
        'lblDoing8
        '
        Me.lblDoing8.BackColor = System.Drawing.Color.Transparent
        Me.lblDoing8.Location = New System.Drawing.Point(8, 0)
        Me.lblDoing8.Name = "lblDoing8"
        Me.lblDoing8.Size = New System.Drawing.Size(72, 32)
        Me.lblDoing8.TabIndex = 167
        Me.lblDoing8.Text = "Doing:"
        Me.lblDoing8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlF8
        '
        Me.pnlF8.BackColor = System.Drawing.Color.Transparent
        Me.pnlF8.Controls.Add(Me.SwRadioButton197)
        Me.pnlF8.Controls.Add(Me.SwRadioButton198)
        Me.pnlF8.Controls.Add(Me.SwRadioButton199)
        Me.pnlF8.Location = New System.Drawing.Point(144, 0)
        Me.pnlF8.Name = "pnlF8"
        Me.pnlF8.Size = New System.Drawing.Size(232, 24)
        Me.pnlF8.TabIndex = 143
        Me.pnlF8.ZPanelType = 1
        '
        'SwRadioButton197
        '
        Me.SwRadioButton197.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton197.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton197.Name = "SwRadioButton197"
        Me.SwRadioButton197.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton197.TabIndex = 47
        Me.SwRadioButton197.Text = "Worse"
        Me.SwRadioButton197.ZCheckedColor = 3
        Me.SwRadioButton197.ZColumnName = ""
        Me.SwRadioButton197.ZControlId = 0
        Me.SwRadioButton197.ZDatabaseValue = "Worse"
        Me.SwRadioButton197.ZFamily = 0
        Me.SwRadioButton197.ZIsKey = False
        Me.SwRadioButton197.ZSaveValue = ""
        Me.SwRadioButton197.ZTableName = Nothing
        '
        'SwRadioButton198
        '
        Me.SwRadioButton198.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton198.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton198.Name = "SwRadioButton198"
        Me.SwRadioButton198.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton198.TabIndex = 46
        Me.SwRadioButton198.Text = "Same"
        Me.SwRadioButton198.ZCheckedColor = 2
        Me.SwRadioButton198.ZColumnName = ""
        Me.SwRadioButton198.ZControlId = 0
        Me.SwRadioButton198.ZDatabaseValue = "Same"
        Me.SwRadioButton198.ZFamily = 0
        Me.SwRadioButton198.ZIsKey = False
        Me.SwRadioButton198.ZSaveValue = ""
        Me.SwRadioButton198.ZTableName = Nothing
        '
        'SwRadioButton199
        '
        Me.SwRadioButton199.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton199.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton199.Name = "SwRadioButton199"
        Me.SwRadioButton199.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton199.TabIndex = 45
        Me.SwRadioButton199.Text = "Better"
        Me.SwRadioButton199.ZCheckedColor = 1
        Me.SwRadioButton199.ZColumnName = ""
        Me.SwRadioButton199.ZControlId = 0
        Me.SwRadioButton199.ZDatabaseValue = "Better"
        Me.SwRadioButton199.ZFamily = 1
        Me.SwRadioButton199.ZIsKey = False
        Me.SwRadioButton199.ZSaveValue = ""
        Me.SwRadioButton199.ZTableName = Nothing
        '
        'XpComplaint7
        '
        Me.XpComplaint7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpComplaint7.AnimationRate = 50
        Me.XpComplaint7.BackColor = System.Drawing.Color.Transparent
        Me.XpComplaint7.CaptionCornerType = CType(3, UIComponents.CornerType)
        Me.XpComplaint7.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint7.CaptionGradient.Start = System.Drawing.Color.White
        Me.XpComplaint7.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint7.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint7.Controls.Add(Me.ItemLayoutPanel7)
        Me.XpComplaint7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XpComplaint7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpComplaint7.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpComplaint7.ImageItems.ImageSet = Nothing
        Me.XpComplaint7.Location = New System.Drawing.Point(4, 390)
        Me.XpComplaint7.Name = "XpComplaint7"
        Me.XpComplaint7.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint7.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint7.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint7.Size = New System.Drawing.Size(543, 64)
        Me.XpComplaint7.TabIndex = 6
        Me.XpComplaint7.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.XpComplaint7.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint7.VertAlignment = System.Drawing.StringAlignment.Center
        '
        'ItemLayoutPanel7
        '
        Me.ItemLayoutPanel7.AutoSize = True
        Me.ItemLayoutPanel7.BackColor = System.Drawing.Color.Transparent
        Me.ItemLayoutPanel7.BackgroundStyle = UIComponents.BackgroundStyle.Standard
        Me.ItemLayoutPanel7.BorderMargin = New System.Drawing.Size(8, 2)
        Me.ItemLayoutPanel7.Controls.Add(Me.lblDoing7)
        Me.ItemLayoutPanel7.Controls.Add(Me.pnlF7)
        Me.ItemLayoutPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemLayoutPanel7.ItemSpacing = 2
        Me.ItemLayoutPanel7.Location = New System.Drawing.Point(2, 35)
        Me.ItemLayoutPanel7.Name = "ItemLayoutPanel7"
        Me.ItemLayoutPanel7.PanelGradient = CType(resources.GetObject("ItemLayoutPanel7.PanelGradient"), UIComponents.GradientColor)
        Me.ItemLayoutPanel7.Size = New System.Drawing.Size(539, 26)
        Me.ItemLayoutPanel7.TabIndex = 145
        '
        'lblDoing7
        '
        Me.lblDoing7.BackColor = System.Drawing.Color.Transparent
        Me.lblDoing7.Location = New System.Drawing.Point(8, 0)
        Me.lblDoing7.Name = "lblDoing7"
        Me.lblDoing7.Size = New System.Drawing.Size(72, 32)
        Me.lblDoing7.TabIndex = 167
        Me.lblDoing7.Text = "Doing:"
        Me.lblDoing7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlF7
        '
        Me.pnlF7.BackColor = System.Drawing.Color.Transparent
        Me.pnlF7.Controls.Add(Me.SwRadioButton183)
        Me.pnlF7.Controls.Add(Me.SwRadioButton184)
        Me.pnlF7.Controls.Add(Me.SwRadioButton185)
        Me.pnlF7.Location = New System.Drawing.Point(144, 0)
        Me.pnlF7.Name = "pnlF7"
        Me.pnlF7.Size = New System.Drawing.Size(232, 24)
        Me.pnlF7.TabIndex = 143
        Me.pnlF7.ZPanelType = 1
        '
        'SwRadioButton183
        '
        Me.SwRadioButton183.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton183.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton183.Name = "SwRadioButton183"
        Me.SwRadioButton183.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton183.TabIndex = 47
        Me.SwRadioButton183.Text = "Worse"
        Me.SwRadioButton183.ZCheckedColor = 3
        Me.SwRadioButton183.ZColumnName = ""
        Me.SwRadioButton183.ZControlId = 0
        Me.SwRadioButton183.ZDatabaseValue = "Worse"
        Me.SwRadioButton183.ZFamily = 0
        Me.SwRadioButton183.ZIsKey = False
        Me.SwRadioButton183.ZSaveValue = ""
        Me.SwRadioButton183.ZTableName = Nothing
        '
        'SwRadioButton184
        '
        Me.SwRadioButton184.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton184.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton184.Name = "SwRadioButton184"
        Me.SwRadioButton184.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton184.TabIndex = 46
        Me.SwRadioButton184.Text = "Same"
        Me.SwRadioButton184.ZCheckedColor = 2
        Me.SwRadioButton184.ZColumnName = ""
        Me.SwRadioButton184.ZControlId = 0
        Me.SwRadioButton184.ZDatabaseValue = "Same"
        Me.SwRadioButton184.ZFamily = 0
        Me.SwRadioButton184.ZIsKey = False
        Me.SwRadioButton184.ZSaveValue = ""
        Me.SwRadioButton184.ZTableName = Nothing
        '
        'SwRadioButton185
        '
        Me.SwRadioButton185.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton185.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton185.Name = "SwRadioButton185"
        Me.SwRadioButton185.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton185.TabIndex = 45
        Me.SwRadioButton185.Text = "Better"
        Me.SwRadioButton185.ZCheckedColor = 1
        Me.SwRadioButton185.ZColumnName = ""
        Me.SwRadioButton185.ZControlId = 0
        Me.SwRadioButton185.ZDatabaseValue = "Better"
        Me.SwRadioButton185.ZFamily = 1
        Me.SwRadioButton185.ZIsKey = False
        Me.SwRadioButton185.ZSaveValue = ""
        Me.SwRadioButton185.ZTableName = Nothing
        '
        'XpComplaint6
        '
        Me.XpComplaint6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpComplaint6.AnimationRate = 50
        Me.XpComplaint6.BackColor = System.Drawing.Color.Transparent
        Me.XpComplaint6.CaptionCornerType = CType(3, UIComponents.CornerType)
        Me.XpComplaint6.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint6.CaptionGradient.Start = System.Drawing.Color.White
        Me.XpComplaint6.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint6.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint6.Controls.Add(Me.ItemLayoutPanel6)
        Me.XpComplaint6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XpComplaint6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpComplaint6.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpComplaint6.ImageItems.ImageSet = Nothing
        Me.XpComplaint6.Location = New System.Drawing.Point(4, 324)
        Me.XpComplaint6.Name = "XpComplaint6"
        Me.XpComplaint6.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint6.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint6.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint6.Size = New System.Drawing.Size(543, 64)
        Me.XpComplaint6.TabIndex = 5
        Me.XpComplaint6.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.XpComplaint6.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint6.VertAlignment = System.Drawing.StringAlignment.Center
        '
        'ItemLayoutPanel6
        '
        Me.ItemLayoutPanel6.AutoSize = True
        Me.ItemLayoutPanel6.BackColor = System.Drawing.Color.Transparent
        Me.ItemLayoutPanel6.BackgroundStyle = UIComponents.BackgroundStyle.Standard
        Me.ItemLayoutPanel6.BorderMargin = New System.Drawing.Size(8, 2)
        Me.ItemLayoutPanel6.Controls.Add(Me.lblDoing6)
        Me.ItemLayoutPanel6.Controls.Add(Me.pnlF6)
        Me.ItemLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemLayoutPanel6.ItemSpacing = 2
        Me.ItemLayoutPanel6.Location = New System.Drawing.Point(2, 35)
        Me.ItemLayoutPanel6.Name = "ItemLayoutPanel6"
        Me.ItemLayoutPanel6.PanelGradient = CType(resources.GetObject("ItemLayoutPanel6.PanelGradient"), UIComponents.GradientColor)
        Me.ItemLayoutPanel6.Size = New System.Drawing.Size(539, 26)
        Me.ItemLayoutPanel6.TabIndex = 145
        '
        'lblDoing6
        '
        Me.lblDoing6.BackColor = System.Drawing.Color.Transparent
        Me.lblDoing6.Location = New System.Drawing.Point(8, 0)
        Me.lblDoing6.Name = "lblDoing6"
        Me.lblDoing6.Size = New System.Drawing.Size(72, 32)
        Me.lblDoing6.TabIndex = 167
        Me.lblDoing6.Text = "Doing:"
        Me.lblDoing6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlF6
        '
        Me.pnlF6.BackColor = System.Drawing.Color.Transparent
        Me.pnlF6.Controls.Add(Me.SwRadioButton169)
        Me.pnlF6.Controls.Add(Me.SwRadioButton170)
        Me.pnlF6.Controls.Add(Me.SwRadioButton171)
        Me.pnlF6.Location = New System.Drawing.Point(144, 0)
        Me.pnlF6.Name = "pnlF6"
        Me.pnlF6.Size = New System.Drawing.Size(232, 24)
        Me.pnlF6.TabIndex = 143
        Me.pnlF6.ZPanelType = 1
        '
        'SwRadioButton169
        '
        Me.SwRadioButton169.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton169.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton169.Name = "SwRadioButton169"
        Me.SwRadioButton169.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton169.TabIndex = 47
        Me.SwRadioButton169.Text = "Worse"
        Me.SwRadioButton169.ZCheckedColor = 3
        Me.SwRadioButton169.ZColumnName = ""
        Me.SwRadioButton169.ZControlId = 0
        Me.SwRadioButton169.ZDatabaseValue = "Worse"
        Me.SwRadioButton169.ZFamily = 0
        Me.SwRadioButton169.ZIsKey = False
        Me.SwRadioButton169.ZSaveValue = ""
        Me.SwRadioButton169.ZTableName = Nothing
        '
        'SwRadioButton170
        '
        Me.SwRadioButton170.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton170.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton170.Name = "SwRadioButton170"
        Me.SwRadioButton170.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton170.TabIndex = 46
        Me.SwRadioButton170.Text = "Same"
        Me.SwRadioButton170.ZCheckedColor = 2
        Me.SwRadioButton170.ZColumnName = ""
        Me.SwRadioButton170.ZControlId = 0
        Me.SwRadioButton170.ZDatabaseValue = "Same"
        Me.SwRadioButton170.ZFamily = 0
        Me.SwRadioButton170.ZIsKey = False
        Me.SwRadioButton170.ZSaveValue = ""
        Me.SwRadioButton170.ZTableName = Nothing
        '
        'SwRadioButton171
        '
        Me.SwRadioButton171.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton171.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton171.Name = "SwRadioButton171"
        Me.SwRadioButton171.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton171.TabIndex = 45
        Me.SwRadioButton171.Text = "Better"
        Me.SwRadioButton171.ZCheckedColor = 1
        Me.SwRadioButton171.ZColumnName = ""
        Me.SwRadioButton171.ZControlId = 0
        Me.SwRadioButton171.ZDatabaseValue = "Better"
        Me.SwRadioButton171.ZFamily = 1
        Me.SwRadioButton171.ZIsKey = False
        Me.SwRadioButton171.ZSaveValue = ""
        Me.SwRadioButton171.ZTableName = Nothing
        '
        'XpComplaint5
        '
        Me.XpComplaint5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpComplaint5.AnimationRate = 50
        Me.XpComplaint5.BackColor = System.Drawing.Color.Transparent
        Me.XpComplaint5.CaptionCornerType = CType(3, UIComponents.CornerType)
        Me.XpComplaint5.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint5.CaptionGradient.Start = System.Drawing.Color.White
        Me.XpComplaint5.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint5.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint5.Controls.Add(Me.ItemLayoutPanel5)
        Me.XpComplaint5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XpComplaint5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpComplaint5.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpComplaint5.ImageItems.ImageSet = Nothing
        Me.XpComplaint5.Location = New System.Drawing.Point(4, 258)
        Me.XpComplaint5.Name = "XpComplaint5"
        Me.XpComplaint5.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint5.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint5.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint5.Size = New System.Drawing.Size(543, 64)
        Me.XpComplaint5.TabIndex = 4
        Me.XpComplaint5.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.XpComplaint5.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint5.VertAlignment = System.Drawing.StringAlignment.Center
        '
        'ItemLayoutPanel5
        '
        Me.ItemLayoutPanel5.AutoSize = True
        Me.ItemLayoutPanel5.BackColor = System.Drawing.Color.Transparent
        Me.ItemLayoutPanel5.BackgroundStyle = UIComponents.BackgroundStyle.Standard
        Me.ItemLayoutPanel5.BorderMargin = New System.Drawing.Size(8, 2)
        Me.ItemLayoutPanel5.Controls.Add(Me.lblDoing5)
        Me.ItemLayoutPanel5.Controls.Add(Me.pnlF5)
        Me.ItemLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemLayoutPanel5.ItemSpacing = 2
        Me.ItemLayoutPanel5.Location = New System.Drawing.Point(2, 35)
        Me.ItemLayoutPanel5.Name = "ItemLayoutPanel5"
        Me.ItemLayoutPanel5.PanelGradient = CType(resources.GetObject("ItemLayoutPanel5.PanelGradient"), UIComponents.GradientColor)
        Me.ItemLayoutPanel5.Size = New System.Drawing.Size(539, 26)
        Me.ItemLayoutPanel5.TabIndex = 145
        '
        'lblDoing5
        '
        Me.lblDoing5.BackColor = System.Drawing.Color.Transparent
        Me.lblDoing5.Location = New System.Drawing.Point(8, 0)
        Me.lblDoing5.Name = "lblDoing5"
        Me.lblDoing5.Size = New System.Drawing.Size(72, 32)
        Me.lblDoing5.TabIndex = 167
        Me.lblDoing5.Text = "Doing:"
        Me.lblDoing5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlF5
        '
        Me.pnlF5.BackColor = System.Drawing.Color.Transparent
        Me.pnlF5.Controls.Add(Me.SwRadioButton155)
        Me.pnlF5.Controls.Add(Me.SwRadioButton156)
        Me.pnlF5.Controls.Add(Me.SwRadioButton157)
        Me.pnlF5.Location = New System.Drawing.Point(144, 0)
        Me.pnlF5.Name = "pnlF5"
        Me.pnlF5.Size = New System.Drawing.Size(232, 24)
        Me.pnlF5.TabIndex = 143
        Me.pnlF5.ZPanelType = 1
        '
        'SwRadioButton155
        '
        Me.SwRadioButton155.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton155.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton155.Name = "SwRadioButton155"
        Me.SwRadioButton155.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton155.TabIndex = 47
        Me.SwRadioButton155.Text = "Worse"
        Me.SwRadioButton155.ZCheckedColor = 3
        Me.SwRadioButton155.ZColumnName = ""
        Me.SwRadioButton155.ZControlId = 0
        Me.SwRadioButton155.ZDatabaseValue = "Worse"
        Me.SwRadioButton155.ZFamily = 0
        Me.SwRadioButton155.ZIsKey = False
        Me.SwRadioButton155.ZSaveValue = ""
        Me.SwRadioButton155.ZTableName = Nothing
        '
        'SwRadioButton156
        '
        Me.SwRadioButton156.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton156.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton156.Name = "SwRadioButton156"
        Me.SwRadioButton156.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton156.TabIndex = 46
        Me.SwRadioButton156.Text = "Same"
        Me.SwRadioButton156.ZCheckedColor = 2
        Me.SwRadioButton156.ZColumnName = ""
        Me.SwRadioButton156.ZControlId = 0
        Me.SwRadioButton156.ZDatabaseValue = "Same"
        Me.SwRadioButton156.ZFamily = 0
        Me.SwRadioButton156.ZIsKey = False
        Me.SwRadioButton156.ZSaveValue = ""
        Me.SwRadioButton156.ZTableName = Nothing
        '
        'SwRadioButton157
        '
        Me.SwRadioButton157.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton157.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton157.Name = "SwRadioButton157"
        Me.SwRadioButton157.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton157.TabIndex = 45
        Me.SwRadioButton157.Text = "Better"
        Me.SwRadioButton157.ZCheckedColor = 1
        Me.SwRadioButton157.ZColumnName = ""
        Me.SwRadioButton157.ZControlId = 0
        Me.SwRadioButton157.ZDatabaseValue = "Better"
        Me.SwRadioButton157.ZFamily = 1
        Me.SwRadioButton157.ZIsKey = False
        Me.SwRadioButton157.ZSaveValue = ""
        Me.SwRadioButton157.ZTableName = Nothing
        '
        'XpComplaint4
        '
        Me.XpComplaint4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpComplaint4.AnimationRate = 50
        Me.XpComplaint4.BackColor = System.Drawing.Color.Transparent
        Me.XpComplaint4.CaptionCornerType = CType(3, UIComponents.CornerType)
        Me.XpComplaint4.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint4.CaptionGradient.Start = System.Drawing.Color.White
        Me.XpComplaint4.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint4.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint4.Controls.Add(Me.ItemLayoutPanel4)
        Me.XpComplaint4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XpComplaint4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpComplaint4.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpComplaint4.ImageItems.ImageSet = Nothing
        Me.XpComplaint4.Location = New System.Drawing.Point(4, 194)
        Me.XpComplaint4.Name = "XpComplaint4"
        Me.XpComplaint4.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint4.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint4.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint4.Size = New System.Drawing.Size(543, 64)
        Me.XpComplaint4.TabIndex = 3
        Me.XpComplaint4.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.XpComplaint4.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint4.VertAlignment = System.Drawing.StringAlignment.Center
        '
        'ItemLayoutPanel4
        '
        Me.ItemLayoutPanel4.AutoSize = True
        Me.ItemLayoutPanel4.BackColor = System.Drawing.Color.Transparent
        Me.ItemLayoutPanel4.BackgroundStyle = UIComponents.BackgroundStyle.Standard
        Me.ItemLayoutPanel4.BorderMargin = New System.Drawing.Size(8, 2)
        Me.ItemLayoutPanel4.Controls.Add(Me.lblDoing4)
        Me.ItemLayoutPanel4.Controls.Add(Me.pnlF4)
        Me.ItemLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemLayoutPanel4.ItemSpacing = 2
        Me.ItemLayoutPanel4.Location = New System.Drawing.Point(2, 35)
        Me.ItemLayoutPanel4.Name = "ItemLayoutPanel4"
        Me.ItemLayoutPanel4.PanelGradient = CType(resources.GetObject("ItemLayoutPanel4.PanelGradient"), UIComponents.GradientColor)
        Me.ItemLayoutPanel4.Size = New System.Drawing.Size(539, 26)
        Me.ItemLayoutPanel4.TabIndex = 145
        '
        'lblDoing4
        '
        Me.lblDoing4.BackColor = System.Drawing.Color.Transparent
        Me.lblDoing4.Location = New System.Drawing.Point(8, 0)
        Me.lblDoing4.Name = "lblDoing4"
        Me.lblDoing4.Size = New System.Drawing.Size(72, 32)
        Me.lblDoing4.TabIndex = 167
        Me.lblDoing4.Text = "Doing:"
        Me.lblDoing4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlF4
        '
        Me.pnlF4.BackColor = System.Drawing.Color.Transparent
        Me.pnlF4.Controls.Add(Me.SwRadioButton141)
        Me.pnlF4.Controls.Add(Me.SwRadioButton142)
        Me.pnlF4.Controls.Add(Me.SwRadioButton143)
        Me.pnlF4.Location = New System.Drawing.Point(144, 0)
        Me.pnlF4.Name = "pnlF4"
        Me.pnlF4.Size = New System.Drawing.Size(232, 24)
        Me.pnlF4.TabIndex = 143
        Me.pnlF4.ZPanelType = 1
        '
        'SwRadioButton141
        '
        Me.SwRadioButton141.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton141.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton141.Name = "SwRadioButton141"
        Me.SwRadioButton141.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton141.TabIndex = 47
        Me.SwRadioButton141.Text = "Worse"
        Me.SwRadioButton141.ZCheckedColor = 3
        Me.SwRadioButton141.ZColumnName = ""
        Me.SwRadioButton141.ZControlId = 0
        Me.SwRadioButton141.ZDatabaseValue = "Worse"
        Me.SwRadioButton141.ZFamily = 0
        Me.SwRadioButton141.ZIsKey = False
        Me.SwRadioButton141.ZSaveValue = ""
        Me.SwRadioButton141.ZTableName = Nothing
        '
        'SwRadioButton142
        '
        Me.SwRadioButton142.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton142.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton142.Name = "SwRadioButton142"
        Me.SwRadioButton142.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton142.TabIndex = 46
        Me.SwRadioButton142.Text = "Same"
        Me.SwRadioButton142.ZCheckedColor = 2
        Me.SwRadioButton142.ZColumnName = ""
        Me.SwRadioButton142.ZControlId = 0
        Me.SwRadioButton142.ZDatabaseValue = "Same"
        Me.SwRadioButton142.ZFamily = 0
        Me.SwRadioButton142.ZIsKey = False
        Me.SwRadioButton142.ZSaveValue = ""
        Me.SwRadioButton142.ZTableName = Nothing
        '
        'SwRadioButton143
        '
        Me.SwRadioButton143.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton143.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton143.Name = "SwRadioButton143"
        Me.SwRadioButton143.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton143.TabIndex = 45
        Me.SwRadioButton143.Text = "Better"
        Me.SwRadioButton143.ZCheckedColor = 1
        Me.SwRadioButton143.ZColumnName = ""
        Me.SwRadioButton143.ZControlId = 0
        Me.SwRadioButton143.ZDatabaseValue = "Better"
        Me.SwRadioButton143.ZFamily = 1
        Me.SwRadioButton143.ZIsKey = False
        Me.SwRadioButton143.ZSaveValue = ""
        Me.SwRadioButton143.ZTableName = Nothing
        '
        'XpComplaint3
        '
        Me.XpComplaint3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpComplaint3.AnimationRate = 50
        Me.XpComplaint3.BackColor = System.Drawing.Color.Transparent
        Me.XpComplaint3.CaptionCornerType = CType(3, UIComponents.CornerType)
        Me.XpComplaint3.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint3.CaptionGradient.Start = System.Drawing.Color.White
        Me.XpComplaint3.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint3.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint3.Controls.Add(Me.ItemLayoutPanel3)
        Me.XpComplaint3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XpComplaint3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpComplaint3.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpComplaint3.ImageItems.ImageSet = Nothing
        Me.XpComplaint3.Location = New System.Drawing.Point(4, 130)
        Me.XpComplaint3.Name = "XpComplaint3"
        Me.XpComplaint3.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint3.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint3.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint3.Size = New System.Drawing.Size(543, 62)
        Me.XpComplaint3.TabIndex = 2
        Me.XpComplaint3.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.XpComplaint3.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint3.VertAlignment = System.Drawing.StringAlignment.Center
        '
        'ItemLayoutPanel3
        '
        Me.ItemLayoutPanel3.AutoSize = True
        Me.ItemLayoutPanel3.BackColor = System.Drawing.Color.Transparent
        Me.ItemLayoutPanel3.BackgroundStyle = UIComponents.BackgroundStyle.Standard
        Me.ItemLayoutPanel3.BorderMargin = New System.Drawing.Size(8, 2)
        Me.ItemLayoutPanel3.Controls.Add(Me.lblDoing3)
        Me.ItemLayoutPanel3.Controls.Add(Me.pnlF3)
        Me.ItemLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemLayoutPanel3.ItemSpacing = 2
        Me.ItemLayoutPanel3.Location = New System.Drawing.Point(2, 35)
        Me.ItemLayoutPanel3.Name = "ItemLayoutPanel3"
        Me.ItemLayoutPanel3.PanelGradient = CType(resources.GetObject("ItemLayoutPanel3.PanelGradient"), UIComponents.GradientColor)
        Me.ItemLayoutPanel3.Size = New System.Drawing.Size(539, 24)
        Me.ItemLayoutPanel3.TabIndex = 145
        '
        'lblDoing3
        '
        Me.lblDoing3.BackColor = System.Drawing.Color.Transparent
        Me.lblDoing3.Location = New System.Drawing.Point(8, 0)
        Me.lblDoing3.Name = "lblDoing3"
        Me.lblDoing3.Size = New System.Drawing.Size(72, 32)
        Me.lblDoing3.TabIndex = 167
        Me.lblDoing3.Text = "Doing:"
        Me.lblDoing3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlF3
        '
        Me.pnlF3.BackColor = System.Drawing.Color.Transparent
        Me.pnlF3.Controls.Add(Me.SwRadioButton127)
        Me.pnlF3.Controls.Add(Me.SwRadioButton128)
        Me.pnlF3.Controls.Add(Me.SwRadioButton129)
        Me.pnlF3.Location = New System.Drawing.Point(144, 0)
        Me.pnlF3.Name = "pnlF3"
        Me.pnlF3.Size = New System.Drawing.Size(232, 24)
        Me.pnlF3.TabIndex = 143
        Me.pnlF3.ZPanelType = 1
        '
        'SwRadioButton127
        '
        Me.SwRadioButton127.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton127.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton127.Name = "SwRadioButton127"
        Me.SwRadioButton127.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton127.TabIndex = 47
        Me.SwRadioButton127.Text = "Worse"
        Me.SwRadioButton127.ZCheckedColor = 3
        Me.SwRadioButton127.ZColumnName = ""
        Me.SwRadioButton127.ZControlId = 0
        Me.SwRadioButton127.ZDatabaseValue = "Worse"
        Me.SwRadioButton127.ZFamily = 0
        Me.SwRadioButton127.ZIsKey = False
        Me.SwRadioButton127.ZSaveValue = ""
        Me.SwRadioButton127.ZTableName = Nothing
        '
        'SwRadioButton128
        '
        Me.SwRadioButton128.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton128.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton128.Name = "SwRadioButton128"
        Me.SwRadioButton128.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton128.TabIndex = 46
        Me.SwRadioButton128.Text = "Same"
        Me.SwRadioButton128.ZCheckedColor = 2
        Me.SwRadioButton128.ZColumnName = ""
        Me.SwRadioButton128.ZControlId = 0
        Me.SwRadioButton128.ZDatabaseValue = "Same"
        Me.SwRadioButton128.ZFamily = 0
        Me.SwRadioButton128.ZIsKey = False
        Me.SwRadioButton128.ZSaveValue = ""
        Me.SwRadioButton128.ZTableName = Nothing
        '
        'SwRadioButton129
        '
        Me.SwRadioButton129.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton129.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton129.Name = "SwRadioButton129"
        Me.SwRadioButton129.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton129.TabIndex = 45
        Me.SwRadioButton129.Text = "Better"
        Me.SwRadioButton129.ZCheckedColor = 1
        Me.SwRadioButton129.ZColumnName = ""
        Me.SwRadioButton129.ZControlId = 0
        Me.SwRadioButton129.ZDatabaseValue = "Better"
        Me.SwRadioButton129.ZFamily = 1
        Me.SwRadioButton129.ZIsKey = False
        Me.SwRadioButton129.ZSaveValue = ""
        Me.SwRadioButton129.ZTableName = Nothing
        '
        'XpComplaint2
        '
        Me.XpComplaint2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpComplaint2.AnimationRate = 50
        Me.XpComplaint2.BackColor = System.Drawing.Color.Transparent
        Me.XpComplaint2.CaptionCornerType = CType(3, UIComponents.CornerType)
        Me.XpComplaint2.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint2.CaptionGradient.Start = System.Drawing.Color.White
        Me.XpComplaint2.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint2.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint2.Controls.Add(Me.ItemLayoutPanel2)
        Me.XpComplaint2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XpComplaint2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpComplaint2.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpComplaint2.ImageItems.ImageSet = Nothing
        Me.XpComplaint2.Location = New System.Drawing.Point(4, 66)
        Me.XpComplaint2.Name = "XpComplaint2"
        Me.XpComplaint2.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint2.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint2.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint2.Size = New System.Drawing.Size(543, 62)
        Me.XpComplaint2.Spacing = New System.Drawing.Point(4, 4)
        Me.XpComplaint2.TabIndex = 1
        Me.XpComplaint2.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.XpComplaint2.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint2.VertAlignment = System.Drawing.StringAlignment.Center
        '
        'ItemLayoutPanel2
        '
        Me.ItemLayoutPanel2.AutoSize = True
        Me.ItemLayoutPanel2.BackColor = System.Drawing.Color.Transparent
        Me.ItemLayoutPanel2.BackgroundStyle = UIComponents.BackgroundStyle.Standard
        Me.ItemLayoutPanel2.BorderMargin = New System.Drawing.Size(8, 2)
        Me.ItemLayoutPanel2.Controls.Add(Me.lblDoing2)
        Me.ItemLayoutPanel2.Controls.Add(Me.pnlF2)
        Me.ItemLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemLayoutPanel2.ItemSpacing = 2
        Me.ItemLayoutPanel2.Location = New System.Drawing.Point(2, 35)
        Me.ItemLayoutPanel2.Name = "ItemLayoutPanel2"
        Me.ItemLayoutPanel2.PanelGradient = CType(resources.GetObject("ItemLayoutPanel2.PanelGradient"), UIComponents.GradientColor)
        Me.ItemLayoutPanel2.Size = New System.Drawing.Size(539, 24)
        Me.ItemLayoutPanel2.TabIndex = 145
        '
        'lblDoing2
        '
        Me.lblDoing2.BackColor = System.Drawing.Color.Transparent
        Me.lblDoing2.Location = New System.Drawing.Point(8, 0)
        Me.lblDoing2.Name = "lblDoing2"
        Me.lblDoing2.Size = New System.Drawing.Size(72, 32)
        Me.lblDoing2.TabIndex = 167
        Me.lblDoing2.Text = "Doing:"
        Me.lblDoing2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlF2
        '
        Me.pnlF2.BackColor = System.Drawing.Color.Transparent
        Me.pnlF2.Controls.Add(Me.SwRadioButton113)
        Me.pnlF2.Controls.Add(Me.SwRadioButton114)
        Me.pnlF2.Controls.Add(Me.SwRadioButton115)
        Me.pnlF2.Location = New System.Drawing.Point(144, 0)
        Me.pnlF2.Name = "pnlF2"
        Me.pnlF2.Size = New System.Drawing.Size(232, 24)
        Me.pnlF2.TabIndex = 143
        Me.pnlF2.ZPanelType = 1
        '
        'SwRadioButton113
        '
        Me.SwRadioButton113.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton113.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton113.Name = "SwRadioButton113"
        Me.SwRadioButton113.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton113.TabIndex = 47
        Me.SwRadioButton113.Text = "Worse"
        Me.SwRadioButton113.ZCheckedColor = 3
        Me.SwRadioButton113.ZColumnName = ""
        Me.SwRadioButton113.ZControlId = 0
        Me.SwRadioButton113.ZDatabaseValue = "Worse"
        Me.SwRadioButton113.ZFamily = 0
        Me.SwRadioButton113.ZIsKey = False
        Me.SwRadioButton113.ZSaveValue = ""
        Me.SwRadioButton113.ZTableName = Nothing
        '
        'SwRadioButton114
        '
        Me.SwRadioButton114.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton114.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton114.Name = "SwRadioButton114"
        Me.SwRadioButton114.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton114.TabIndex = 46
        Me.SwRadioButton114.Text = "Same"
        Me.SwRadioButton114.ZCheckedColor = 2
        Me.SwRadioButton114.ZColumnName = ""
        Me.SwRadioButton114.ZControlId = 0
        Me.SwRadioButton114.ZDatabaseValue = "Same"
        Me.SwRadioButton114.ZFamily = 0
        Me.SwRadioButton114.ZIsKey = False
        Me.SwRadioButton114.ZSaveValue = ""
        Me.SwRadioButton114.ZTableName = Nothing
        '
        'SwRadioButton115
        '
        Me.SwRadioButton115.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton115.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton115.Name = "SwRadioButton115"
        Me.SwRadioButton115.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton115.TabIndex = 45
        Me.SwRadioButton115.Text = "Better"
        Me.SwRadioButton115.ZCheckedColor = 1
        Me.SwRadioButton115.ZColumnName = ""
        Me.SwRadioButton115.ZControlId = 0
        Me.SwRadioButton115.ZDatabaseValue = "Better"
        Me.SwRadioButton115.ZFamily = 1
        Me.SwRadioButton115.ZIsKey = False
        Me.SwRadioButton115.ZSaveValue = ""
        Me.SwRadioButton115.ZTableName = Nothing
        '
        'XpComplaint1
        '
        Me.XpComplaint1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpComplaint1.AnimationRate = 50
        Me.XpComplaint1.BackColor = System.Drawing.Color.Transparent
        Me.XpComplaint1.CaptionCornerType = CType(3, UIComponents.CornerType)
        Me.XpComplaint1.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint1.CaptionGradient.Start = System.Drawing.Color.White
        Me.XpComplaint1.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint1.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint1.Controls.Add(Me.ItemLayoutPanel1)
        Me.XpComplaint1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XpComplaint1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpComplaint1.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpComplaint1.ImageItems.ImageSet = Nothing
        Me.XpComplaint1.Location = New System.Drawing.Point(4, 4)
        Me.XpComplaint1.Name = "XpComplaint1"
        Me.XpComplaint1.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint1.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint1.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint1.Size = New System.Drawing.Size(543, 60)
        Me.XpComplaint1.Spacing = New System.Drawing.Point(4, 4)
        Me.XpComplaint1.TabIndex = 0
        Me.XpComplaint1.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.XpComplaint1.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint1.VertAlignment = System.Drawing.StringAlignment.Center
        '
        'ItemLayoutPanel1
        '
        Me.ItemLayoutPanel1.AutoSize = True
        Me.ItemLayoutPanel1.BackColor = System.Drawing.Color.Transparent
        Me.ItemLayoutPanel1.BackgroundStyle = UIComponents.BackgroundStyle.Standard
        Me.ItemLayoutPanel1.BorderMargin = New System.Drawing.Size(8, 2)
        Me.ItemLayoutPanel1.Controls.Add(Me.lblDoing1)
        Me.ItemLayoutPanel1.Controls.Add(Me.pnlF1)
        Me.ItemLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemLayoutPanel1.ItemSpacing = 2
        Me.ItemLayoutPanel1.Location = New System.Drawing.Point(2, 35)
        Me.ItemLayoutPanel1.Name = "ItemLayoutPanel1"
        Me.ItemLayoutPanel1.PanelGradient = CType(resources.GetObject("ItemLayoutPanel1.PanelGradient"), UIComponents.GradientColor)
        Me.ItemLayoutPanel1.Size = New System.Drawing.Size(539, 22)
        Me.ItemLayoutPanel1.TabIndex = 144
        '
        'lblDoing1
        '
        Me.lblDoing1.BackColor = System.Drawing.Color.Transparent
        Me.lblDoing1.Location = New System.Drawing.Point(8, 0)
        Me.lblDoing1.Name = "lblDoing1"
        Me.lblDoing1.Size = New System.Drawing.Size(72, 32)
        Me.lblDoing1.TabIndex = 167
        Me.lblDoing1.Text = "Doing:"
        Me.lblDoing1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlF1
        '
        Me.pnlF1.BackColor = System.Drawing.Color.Transparent
        Me.pnlF1.Controls.Add(Me.SwRadioButton88)
        Me.pnlF1.Controls.Add(Me.SwRadioButton89)
        Me.pnlF1.Controls.Add(Me.SwRadioButton90)
        Me.pnlF1.Location = New System.Drawing.Point(144, 0)
        Me.pnlF1.Name = "pnlF1"
        Me.pnlF1.Size = New System.Drawing.Size(232, 24)
        Me.pnlF1.TabIndex = 143
        Me.pnlF1.ZPanelType = 1
        '
        'SwRadioButton88
        '
        Me.SwRadioButton88.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton88.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton88.Name = "SwRadioButton88"
        Me.SwRadioButton88.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton88.TabIndex = 47
        Me.SwRadioButton88.Text = "Worse"
        Me.SwRadioButton88.ZCheckedColor = 3
        Me.SwRadioButton88.ZColumnName = ""
        Me.SwRadioButton88.ZControlId = 0
        Me.SwRadioButton88.ZDatabaseValue = "Worse"
        Me.SwRadioButton88.ZFamily = 0
        Me.SwRadioButton88.ZIsKey = False
        Me.SwRadioButton88.ZSaveValue = ""
        Me.SwRadioButton88.ZTableName = Nothing
        '
        'SwRadioButton89
        '
        Me.SwRadioButton89.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton89.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton89.Name = "SwRadioButton89"
        Me.SwRadioButton89.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton89.TabIndex = 46
        Me.SwRadioButton89.Text = "Same"
        Me.SwRadioButton89.ZCheckedColor = 2
        Me.SwRadioButton89.ZColumnName = ""
        Me.SwRadioButton89.ZControlId = 0
        Me.SwRadioButton89.ZDatabaseValue = "Same"
        Me.SwRadioButton89.ZFamily = 0
        Me.SwRadioButton89.ZIsKey = False
        Me.SwRadioButton89.ZSaveValue = ""
        Me.SwRadioButton89.ZTableName = Nothing
        '
        'SwRadioButton90
        '
        Me.SwRadioButton90.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton90.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton90.Name = "SwRadioButton90"
        Me.SwRadioButton90.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton90.TabIndex = 45
        Me.SwRadioButton90.Text = "Better"
        Me.SwRadioButton90.ZCheckedColor = 1
        Me.SwRadioButton90.ZColumnName = ""
        Me.SwRadioButton90.ZControlId = 0
        Me.SwRadioButton90.ZDatabaseValue = "Better"
        Me.SwRadioButton90.ZFamily = 1
        Me.SwRadioButton90.ZIsKey = False
        Me.SwRadioButton90.ZSaveValue = ""
        Me.SwRadioButton90.ZTableName = Nothing
        '
        'SOAPAssessment
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 17)
        Me.ClientSize = New System.Drawing.Size(752, 552)
        Me.Controls.Add(Me.XpPGAssessment)
        Me.Controls.Add(Me.lblFoot)
        Me.Controls.Add(Me.lblKnee)
        Me.Controls.Add(Me.pnlFoot)
        Me.Controls.Add(Me.pnlKnee)
        Me.Controls.Add(Me.lblWrist)
        Me.Controls.Add(Me.lblElbow)
        Me.Controls.Add(Me.lblShoulder)
        Me.Controls.Add(Me.pnlWrist)
        Me.Controls.Add(Me.pnlElbow)
        Me.Controls.Add(Me.pnlShoulder)
        Me.Controls.Add(Me.SwTextBox4)
        Me.Controls.Add(Me.SwTextBox2)
        Me.Controls.Add(Me.SwPanel1)
        Me.Controls.Add(Me.lblPelvis)
        Me.Controls.Add(Me.lblSacrum)
        Me.Controls.Add(Me.lblLumbar)
        Me.Controls.Add(Me.lblThoracic)
        Me.Controls.Add(Me.pnlPelvis)
        Me.Controls.Add(Me.pnlSacrum)
        Me.Controls.Add(Me.pnlLumbar)
        Me.Controls.Add(Me.pnlThoracic)
        Me.Controls.Add(Me.pnlCervical)
        Me.Controls.Add(Me.lblCervical)
        Me.Controls.Add(Me.SwLabel4)
        Me.Controls.Add(Me.SwLabel3)
        Me.Controls.Add(Me.SwLabel2)
        Me.Controls.Add(Me.SwLabel1)
        Me.Controls.Add(Me.SwCheckBox31)
        Me.Controls.Add(Me.SwTextBox3)
        Me.Name = "SOAPAssessment"
        Me.Text = "Assessment"
        Me.ZScreenId = 72
        Me.ZTableName = "soap"
        Me.Controls.SetChildIndex(Me.SwTextBox3, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBox31, 0)
        Me.Controls.SetChildIndex(Me.SwLabel1, 0)
        Me.Controls.SetChildIndex(Me.SwLabel2, 0)
        Me.Controls.SetChildIndex(Me.SwLabel3, 0)
        Me.Controls.SetChildIndex(Me.SwLabel4, 0)
        Me.Controls.SetChildIndex(Me.lblCervical, 0)
        Me.Controls.SetChildIndex(Me.pnlCervical, 0)
        Me.Controls.SetChildIndex(Me.pnlThoracic, 0)
        Me.Controls.SetChildIndex(Me.pnlLumbar, 0)
        Me.Controls.SetChildIndex(Me.pnlSacrum, 0)
        Me.Controls.SetChildIndex(Me.pnlPelvis, 0)
        Me.Controls.SetChildIndex(Me.lblThoracic, 0)
        Me.Controls.SetChildIndex(Me.lblLumbar, 0)
        Me.Controls.SetChildIndex(Me.lblSacrum, 0)
        Me.Controls.SetChildIndex(Me.lblPelvis, 0)
        Me.Controls.SetChildIndex(Me.SwPanel1, 0)
        Me.Controls.SetChildIndex(Me.SwTextBox2, 0)
        Me.Controls.SetChildIndex(Me.SwTextBox4, 0)
        Me.Controls.SetChildIndex(Me.pnlShoulder, 0)
        Me.Controls.SetChildIndex(Me.pnlElbow, 0)
        Me.Controls.SetChildIndex(Me.pnlWrist, 0)
        Me.Controls.SetChildIndex(Me.lblShoulder, 0)
        Me.Controls.SetChildIndex(Me.lblElbow, 0)
        Me.Controls.SetChildIndex(Me.lblWrist, 0)
        Me.Controls.SetChildIndex(Me.pnlKnee, 0)
        Me.Controls.SetChildIndex(Me.pnlFoot, 0)
        Me.Controls.SetChildIndex(Me.lblKnee, 0)
        Me.Controls.SetChildIndex(Me.lblFoot, 0)
        Me.Controls.SetChildIndex(Me.XpPGAssessment, 0)
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.pnlPelvis.ResumeLayout(False)
        Me.pnlSacrum.ResumeLayout(False)
        Me.pnlLumbar.ResumeLayout(False)
        Me.pnlThoracic.ResumeLayout(False)
        Me.pnlCervical.ResumeLayout(False)
        Me.SwPanel1.ResumeLayout(False)
        Me.pnlWrist.ResumeLayout(False)
        Me.pnlElbow.ResumeLayout(False)
        Me.pnlShoulder.ResumeLayout(False)
        Me.pnlFoot.ResumeLayout(False)
        Me.pnlKnee.ResumeLayout(False)
        CType(Me.XpPGAssessment, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XpPGAssessment.ResumeLayout(False)
        Me.XpComplaint10.ResumeLayout(False)
        CType(Me.ItemLayoutPanel10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ItemLayoutPanel10.ResumeLayout(False)
        Me.pnlF10.ResumeLayout(False)
        Me.XpComplaint9.ResumeLayout(False)
        CType(Me.ItemLayoutPanel9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ItemLayoutPanel9.ResumeLayout(False)
        Me.pnlF9.ResumeLayout(False)
        Me.XpComplaint8.ResumeLayout(False)
        CType(Me.ItemLayoutPanel8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ItemLayoutPanel8.ResumeLayout(False)
        Me.pnlF8.ResumeLayout(False)
        Me.XpComplaint7.ResumeLayout(False)
        CType(Me.ItemLayoutPanel7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ItemLayoutPanel7.ResumeLayout(False)
        Me.pnlF7.ResumeLayout(False)
        Me.XpComplaint6.ResumeLayout(False)
        CType(Me.ItemLayoutPanel6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ItemLayoutPanel6.ResumeLayout(False)
        Me.pnlF6.ResumeLayout(False)
        Me.XpComplaint5.ResumeLayout(False)
        CType(Me.ItemLayoutPanel5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ItemLayoutPanel5.ResumeLayout(False)
        Me.pnlF5.ResumeLayout(False)
        Me.XpComplaint4.ResumeLayout(False)
        CType(Me.ItemLayoutPanel4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ItemLayoutPanel4.ResumeLayout(False)
        Me.pnlF4.ResumeLayout(False)
        Me.XpComplaint3.ResumeLayout(False)
        CType(Me.ItemLayoutPanel3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ItemLayoutPanel3.ResumeLayout(False)
        Me.pnlF3.ResumeLayout(False)
        Me.XpComplaint2.ResumeLayout(False)
        CType(Me.ItemLayoutPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ItemLayoutPanel2.ResumeLayout(False)
        Me.pnlF2.ResumeLayout(False)
        Me.XpComplaint1.ResumeLayout(False)
        CType(Me.ItemLayoutPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ItemLayoutPanel1.ResumeLayout(False)
        Me.pnlF1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
