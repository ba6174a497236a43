Partial Class PatientWorkRestrictionEdit
    Inherits melralin.solutions.swfrmStandardSave.swfrmStandardSave

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PatientWorkRestrictionEdit))
        Me.TabControl1 = New Melralin.Solutions.swWindowControls.swTabControl
        Me.tpGeneral = New System.Windows.Forms.TabPage
        Me.cmbProv = New Melralin.Solutions.swWindowControls.swComboBox
        Me.SwLabel16 = New Melralin.Solutions.swWindowControls.swLabel
        Me.dtpTreatmentDate = New Melralin.Solutions.swWindowControls.swDateTimePicker
        Me.dtpPrintDate = New Melralin.Solutions.swWindowControls.swDateTimePicker
        Me.txtRestrictionId = New Melralin.Solutions.swWindowControls.swTextBox
        Me.txtCaseId = New Melralin.Solutions.swWindowControls.swTextBox
        Me.txtPatientId = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwCheckBox15 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox16 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox13 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox12 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox11 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwLabel4 = New Melralin.Solutions.swWindowControls.swLabel
        Me.txtComment = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel3 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwLabel2 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwLabel1 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwLabel14 = New Melralin.Solutions.swWindowControls.swLabel
        Me.tpRestrictions1 = New System.Windows.Forms.TabPage
        Me.dtpRestriction_1_dt = New Melralin.Solutions.swWindowControls.swDateTimePicker
        Me.dtpRestriction_3_dt = New Melralin.Solutions.swWindowControls.swDateTimePicker
        Me.SwRadioButton32 = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.dtpRestriction_2_dt = New Melralin.Solutions.swWindowControls.swDateTimePicker
        Me.SwLabel8 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwLabel7 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwLabel6 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwLabel38 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwPanel3 = New Melralin.Solutions.swWindowControls.swPanel
        Me.SwRadioButton16 = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.SwRadioButton17 = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.SwRadioButton18 = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.SwRadioButton19 = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.SwRadioButton20 = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.SwPanel2 = New Melralin.Solutions.swWindowControls.swPanel
        Me.SwRadioButton6 = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.SwRadioButton12 = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.SwRadioButton13 = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.SwRadioButton14 = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.SwRadioButton15 = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.SwPanel1 = New Melralin.Solutions.swWindowControls.swPanel
        Me.SwRadioButton7 = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.SwRadioButton8 = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.SwRadioButton9 = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.SwRadioButton10 = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.SwRadioButton11 = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.SwPanel14 = New Melralin.Solutions.swWindowControls.swPanel
        Me.SwRadioButton5 = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.SwRadioButton4 = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.SwRadioButton3 = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.SwRadioButton2 = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.SwRadioButton1 = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.SwPanel6 = New Melralin.Solutions.swWindowControls.swPanel
        Me.SwRadioButton23 = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.SwRadioButton22 = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.SwRadioButton21 = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.tpRestrictions2 = New System.Windows.Forms.TabPage
        Me.dtpRestrictionEndDt = New Melralin.Solutions.swWindowControls.swDateTimePicker
        Me.SwLabel5 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwLabel11 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwLabel10 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwLabel9 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwPanel5 = New Melralin.Solutions.swWindowControls.swPanel
        Me.SwCheckBox33 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox32 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox31 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox24 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox25 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox26 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox27 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox28 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox29 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox30 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwTextBox1 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwPanel4 = New Melralin.Solutions.swWindowControls.swPanel
        Me.SwCheckBox23 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox22 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox21 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox20 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox19 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox18 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox17 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.tpDiagnosis = New System.Windows.Forms.TabPage
        Me.fgDiagnosis = New C1.Win.C1FlexGrid.C1FlexGrid
        Me.txtOther = New Melralin.Solutions.swWindowControls.swTextBox
        Me.pnlStandard.SuspendLayout()
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tpGeneral.SuspendLayout()
        Me.tpRestrictions1.SuspendLayout()
        Me.SwPanel3.SuspendLayout()
        Me.SwPanel2.SuspendLayout()
        Me.SwPanel1.SuspendLayout()
        Me.SwPanel14.SuspendLayout()
        Me.SwPanel6.SuspendLayout()
        Me.tpRestrictions2.SuspendLayout()
        Me.SwPanel5.SuspendLayout()
        Me.SwPanel4.SuspendLayout()
        Me.tpDiagnosis.SuspendLayout()
        CType(Me.fgDiagnosis, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlStandard
        '
        Me.pnlStandard.Size = New System.Drawing.Size(80, 407)
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.tpGeneral)
        Me.TabControl1.Controls.Add(Me.tpRestrictions1)
        Me.TabControl1.Controls.Add(Me.tpRestrictions2)
        Me.TabControl1.Controls.Add(Me.tpDiagnosis)
        Me.TabControl1.DrawMode = System.Windows.Forms.TabDrawMode.OwnerDrawFixed
        Me.TabControl1.Location = New System.Drawing.Point(80, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(678, 408)
        Me.TabControl1.TabIndex = 46
        '
        'tpGeneral
        '
        Me.tpGeneral.Controls.Add(Me.txtOther)
        Me.tpGeneral.Controls.Add(Me.cmbProv)
        Me.tpGeneral.Controls.Add(Me.SwLabel16)
        Me.tpGeneral.Controls.Add(Me.dtpTreatmentDate)
        Me.tpGeneral.Controls.Add(Me.dtpPrintDate)
        Me.tpGeneral.Controls.Add(Me.txtRestrictionId)
        Me.tpGeneral.Controls.Add(Me.txtCaseId)
        Me.tpGeneral.Controls.Add(Me.txtPatientId)
        Me.tpGeneral.Controls.Add(Me.SwCheckBox15)
        Me.tpGeneral.Controls.Add(Me.SwCheckBox16)
        Me.tpGeneral.Controls.Add(Me.SwCheckBox13)
        Me.tpGeneral.Controls.Add(Me.SwCheckBox12)
        Me.tpGeneral.Controls.Add(Me.SwCheckBox11)
        Me.tpGeneral.Controls.Add(Me.SwLabel4)
        Me.tpGeneral.Controls.Add(Me.txtComment)
        Me.tpGeneral.Controls.Add(Me.SwLabel3)
        Me.tpGeneral.Controls.Add(Me.SwLabel2)
        Me.tpGeneral.Controls.Add(Me.SwLabel1)
        Me.tpGeneral.Controls.Add(Me.SwLabel14)
        Me.tpGeneral.Location = New System.Drawing.Point(4, 27)
        Me.tpGeneral.Name = "tpGeneral"
        Me.tpGeneral.Size = New System.Drawing.Size(670, 377)
        Me.tpGeneral.TabIndex = 6
        Me.tpGeneral.Text = "General"
        '
        'cmbProv
        '
        Me.cmbProv.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbProv.Location = New System.Drawing.Point(247, 11)
        Me.cmbProv.Name = "cmbProv"
        Me.cmbProv.Size = New System.Drawing.Size(386, 26)
        Me.cmbProv.TabIndex = 40
        Me.cmbProv.ZColumnName = "provider_id"
        Me.cmbProv.ZComboBoxId = 5
        Me.cmbProv.ZControlId = 0
        Me.cmbProv.ZDataType = "Number"
        Me.cmbProv.ZIsKey = False
        Me.cmbProv.ZTableName = Nothing
        '
        'SwLabel16
        '
        Me.SwLabel16.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel16.Location = New System.Drawing.Point(247, 162)
        Me.SwLabel16.Name = "SwLabel16"
        Me.SwLabel16.Size = New System.Drawing.Size(100, 24)
        Me.SwLabel16.TabIndex = 39
        Me.SwLabel16.Text = "Other:"
        Me.SwLabel16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel16.ZControlId = 0
        '
        'dtpTreatmentDate
        '
        Me.dtpTreatmentDate.Checked = False
        Me.dtpTreatmentDate.Location = New System.Drawing.Point(247, 199)
        Me.dtpTreatmentDate.MinDate = New Date(1800, 1, 1, 0, 0, 0, 0)
        Me.dtpTreatmentDate.Name = "dtpTreatmentDate"
        Me.dtpTreatmentDate.ShowCheckBox = True
        Me.dtpTreatmentDate.Size = New System.Drawing.Size(386, 24)
        Me.dtpTreatmentDate.TabIndex = 37
        Me.dtpTreatmentDate.ZColumnName = "treatment_dt"
        Me.dtpTreatmentDate.ZControlId = 0
        Me.dtpTreatmentDate.ZIsKey = False
        Me.dtpTreatmentDate.ZTableName = Nothing
        '
        'dtpPrintDate
        '
        Me.dtpPrintDate.Checked = False
        Me.dtpPrintDate.Location = New System.Drawing.Point(247, 47)
        Me.dtpPrintDate.MinDate = New Date(1800, 1, 1, 0, 0, 0, 0)
        Me.dtpPrintDate.Name = "dtpPrintDate"
        Me.dtpPrintDate.ShowCheckBox = True
        Me.dtpPrintDate.Size = New System.Drawing.Size(386, 24)
        Me.dtpPrintDate.TabIndex = 36
        Me.dtpPrintDate.ZColumnName = "report_dt"
        Me.dtpPrintDate.ZControlId = 0
        Me.dtpPrintDate.ZIsKey = False
        Me.dtpPrintDate.ZTableName = Nothing
        '
        'txtRestrictionId
        '
        Me.txtRestrictionId.EnableSpellChecking = False
        Me.txtRestrictionId.Location = New System.Drawing.Point(608, 358)
        Me.txtRestrictionId.Name = "txtRestrictionId"
        Me.txtRestrictionId.Size = New System.Drawing.Size(56, 24)
        Me.txtRestrictionId.TabIndex = 32
        Me.txtRestrictionId.Visible = False
        Me.txtRestrictionId.Z_Val_FieldReference = Nothing
        Me.txtRestrictionId.Z_Val_MaskEdit = ""
        Me.txtRestrictionId.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtRestrictionId.Z_Val_Required = False
        Me.txtRestrictionId.Z_Val_ShowErrorIcon = False
        Me.txtRestrictionId.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtRestrictionId.Z_Val_ValidText = Nothing
        Me.txtRestrictionId.ZColumnName = "restriction_id"
        Me.txtRestrictionId.ZControlId = 0
        Me.txtRestrictionId.ZDataType = "Number"
        Me.txtRestrictionId.ZIsKey = True
        Me.txtRestrictionId.ZNotesMiscKey = False
        Me.txtRestrictionId.ZScreenPartId = 0
        Me.txtRestrictionId.ZTableName = Nothing
        '
        'txtCaseId
        '
        Me.txtCaseId.EnableSpellChecking = False
        Me.txtCaseId.Location = New System.Drawing.Point(608, 328)
        Me.txtCaseId.Name = "txtCaseId"
        Me.txtCaseId.Size = New System.Drawing.Size(56, 24)
        Me.txtCaseId.TabIndex = 31
        Me.txtCaseId.Visible = False
        Me.txtCaseId.Z_Val_FieldReference = Nothing
        Me.txtCaseId.Z_Val_MaskEdit = ""
        Me.txtCaseId.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtCaseId.Z_Val_Required = False
        Me.txtCaseId.Z_Val_ShowErrorIcon = False
        Me.txtCaseId.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtCaseId.Z_Val_ValidText = Nothing
        Me.txtCaseId.ZColumnName = "case_id"
        Me.txtCaseId.ZControlId = 0
        Me.txtCaseId.ZDataType = "Number"
        Me.txtCaseId.ZIsKey = True
        Me.txtCaseId.ZNotesMiscKey = False
        Me.txtCaseId.ZScreenPartId = 0
        Me.txtCaseId.ZTableName = Nothing
        '
        'txtPatientId
        '
        Me.txtPatientId.EnableSpellChecking = False
        Me.txtPatientId.Location = New System.Drawing.Point(608, 298)
        Me.txtPatientId.Name = "txtPatientId"
        Me.txtPatientId.Size = New System.Drawing.Size(56, 24)
        Me.txtPatientId.TabIndex = 30
        Me.txtPatientId.Visible = False
        Me.txtPatientId.Z_Val_FieldReference = Nothing
        Me.txtPatientId.Z_Val_MaskEdit = ""
        Me.txtPatientId.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtPatientId.Z_Val_Required = False
        Me.txtPatientId.Z_Val_ShowErrorIcon = False
        Me.txtPatientId.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtPatientId.Z_Val_ValidText = Nothing
        Me.txtPatientId.ZColumnName = "patient_id"
        Me.txtPatientId.ZControlId = 0
        Me.txtPatientId.ZDataType = "Number"
        Me.txtPatientId.ZIsKey = True
        Me.txtPatientId.ZNotesMiscKey = False
        Me.txtPatientId.ZScreenPartId = 0
        Me.txtPatientId.ZTableName = Nothing
        '
        'SwCheckBox15
        '
        Me.SwCheckBox15.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox15.Location = New System.Drawing.Point(247, 135)
        Me.SwCheckBox15.Name = "SwCheckBox15"
        Me.SwCheckBox15.Size = New System.Drawing.Size(176, 24)
        Me.SwCheckBox15.TabIndex = 18
        Me.SwCheckBox15.Text = "Office Visit"
        Me.SwCheckBox15.UseVisualStyleBackColor = False
        Me.SwCheckBox15.ZCheckedColor = 0
        Me.SwCheckBox15.ZColumnName = "action_office_visit"
        Me.SwCheckBox15.ZControlId = 0
        Me.SwCheckBox15.ZDatabaseValue = Nothing
        Me.SwCheckBox15.ZIsKey = False
        Me.SwCheckBox15.ZSaveValue = "Y"
        Me.SwCheckBox15.ZTableName = Nothing
        '
        'SwCheckBox16
        '
        Me.SwCheckBox16.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox16.Location = New System.Drawing.Point(247, 105)
        Me.SwCheckBox16.Name = "SwCheckBox16"
        Me.SwCheckBox16.Size = New System.Drawing.Size(176, 24)
        Me.SwCheckBox16.TabIndex = 17
        Me.SwCheckBox16.Text = "Manipulation"
        Me.SwCheckBox16.UseVisualStyleBackColor = False
        Me.SwCheckBox16.ZCheckedColor = 0
        Me.SwCheckBox16.ZColumnName = "action_manipulation"
        Me.SwCheckBox16.ZControlId = 0
        Me.SwCheckBox16.ZDatabaseValue = Nothing
        Me.SwCheckBox16.ZIsKey = False
        Me.SwCheckBox16.ZSaveValue = "Y"
        Me.SwCheckBox16.ZTableName = Nothing
        '
        'SwCheckBox13
        '
        Me.SwCheckBox13.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox13.Location = New System.Drawing.Point(33, 165)
        Me.SwCheckBox13.Name = "SwCheckBox13"
        Me.SwCheckBox13.Size = New System.Drawing.Size(176, 24)
        Me.SwCheckBox13.TabIndex = 16
        Me.SwCheckBox13.Text = "Physical Therapy"
        Me.SwCheckBox13.UseVisualStyleBackColor = False
        Me.SwCheckBox13.ZCheckedColor = 0
        Me.SwCheckBox13.ZColumnName = "action_physical_therapy"
        Me.SwCheckBox13.ZControlId = 0
        Me.SwCheckBox13.ZDatabaseValue = Nothing
        Me.SwCheckBox13.ZIsKey = False
        Me.SwCheckBox13.ZSaveValue = "Y"
        Me.SwCheckBox13.ZTableName = Nothing
        '
        'SwCheckBox12
        '
        Me.SwCheckBox12.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox12.Location = New System.Drawing.Point(33, 135)
        Me.SwCheckBox12.Name = "SwCheckBox12"
        Me.SwCheckBox12.Size = New System.Drawing.Size(176, 24)
        Me.SwCheckBox12.TabIndex = 15
        Me.SwCheckBox12.Text = "X-Ray"
        Me.SwCheckBox12.UseVisualStyleBackColor = False
        Me.SwCheckBox12.ZCheckedColor = 0
        Me.SwCheckBox12.ZColumnName = "action_xray"
        Me.SwCheckBox12.ZControlId = 0
        Me.SwCheckBox12.ZDatabaseValue = Nothing
        Me.SwCheckBox12.ZIsKey = False
        Me.SwCheckBox12.ZSaveValue = "Y"
        Me.SwCheckBox12.ZTableName = Nothing
        '
        'SwCheckBox11
        '
        Me.SwCheckBox11.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox11.Location = New System.Drawing.Point(33, 105)
        Me.SwCheckBox11.Name = "SwCheckBox11"
        Me.SwCheckBox11.Size = New System.Drawing.Size(176, 24)
        Me.SwCheckBox11.TabIndex = 14
        Me.SwCheckBox11.Text = "Exam"
        Me.SwCheckBox11.UseVisualStyleBackColor = False
        Me.SwCheckBox11.ZCheckedColor = 0
        Me.SwCheckBox11.ZColumnName = "action_exam"
        Me.SwCheckBox11.ZControlId = 0
        Me.SwCheckBox11.ZDatabaseValue = Nothing
        Me.SwCheckBox11.ZIsKey = False
        Me.SwCheckBox11.ZSaveValue = "Y"
        Me.SwCheckBox11.ZTableName = Nothing
        '
        'SwLabel4
        '
        Me.SwLabel4.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel4.Location = New System.Drawing.Point(12, 231)
        Me.SwLabel4.Name = "SwLabel4"
        Me.SwLabel4.Size = New System.Drawing.Size(109, 24)
        Me.SwLabel4.TabIndex = 13
        Me.SwLabel4.Text = "Comments:"
        Me.SwLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel4.ZControlId = 0
        '
        'txtComment
        '
        Me.txtComment.BackColor = System.Drawing.Color.PapayaWhip
        Me.txtComment.EnableSpellChecking = False
        Me.txtComment.Location = New System.Drawing.Point(127, 231)
        Me.txtComment.MaxLength = 500
        Me.txtComment.Multiline = True
        Me.txtComment.Name = "txtComment"
        Me.txtComment.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtComment.Size = New System.Drawing.Size(506, 137)
        Me.txtComment.TabIndex = 12
        Me.txtComment.Z_Val_FieldReference = Nothing
        Me.txtComment.Z_Val_MaskEdit = ""
        Me.txtComment.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtComment.Z_Val_Required = False
        Me.txtComment.Z_Val_ShowErrorIcon = False
        Me.txtComment.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtComment.Z_Val_ValidText = Nothing
        Me.txtComment.ZColumnName = "comment"
        Me.txtComment.ZControlId = 0
        Me.txtComment.ZDataType = Nothing
        Me.txtComment.ZIsKey = False
        Me.txtComment.ZNotesMiscKey = False
        Me.txtComment.ZScreenPartId = 41
        Me.txtComment.ZTableName = Nothing
        '
        'SwLabel3
        '
        Me.SwLabel3.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel3.Location = New System.Drawing.Point(12, 199)
        Me.SwLabel3.Name = "SwLabel3"
        Me.SwLabel3.Size = New System.Drawing.Size(220, 24)
        Me.SwLabel3.TabIndex = 6
        Me.SwLabel3.Text = "Treatment Date:"
        Me.SwLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel3.ZControlId = 0
        '
        'SwLabel2
        '
        Me.SwLabel2.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel2.Location = New System.Drawing.Point(12, 78)
        Me.SwLabel2.Name = "SwLabel2"
        Me.SwLabel2.Size = New System.Drawing.Size(220, 24)
        Me.SwLabel2.TabIndex = 5
        Me.SwLabel2.Text = "Actions Taken:"
        Me.SwLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel2.ZControlId = 0
        '
        'SwLabel1
        '
        Me.SwLabel1.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel1.Location = New System.Drawing.Point(12, 47)
        Me.SwLabel1.Name = "SwLabel1"
        Me.SwLabel1.Size = New System.Drawing.Size(220, 24)
        Me.SwLabel1.TabIndex = 4
        Me.SwLabel1.Text = "Date (printed on top of report):"
        Me.SwLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel1.ZControlId = 0
        '
        'SwLabel14
        '
        Me.SwLabel14.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel14.Location = New System.Drawing.Point(12, 13)
        Me.SwLabel14.Name = "SwLabel14"
        Me.SwLabel14.Size = New System.Drawing.Size(144, 24)
        Me.SwLabel14.TabIndex = 2
        Me.SwLabel14.Text = "Provider:"
        Me.SwLabel14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel14.ZControlId = 0
        '
        'tpRestrictions1
        '
        Me.tpRestrictions1.Controls.Add(Me.dtpRestriction_1_dt)
        Me.tpRestrictions1.Controls.Add(Me.dtpRestriction_3_dt)
        Me.tpRestrictions1.Controls.Add(Me.dtpRestriction_2_dt)
        Me.tpRestrictions1.Controls.Add(Me.SwLabel8)
        Me.tpRestrictions1.Controls.Add(Me.SwLabel7)
        Me.tpRestrictions1.Controls.Add(Me.SwLabel6)
        Me.tpRestrictions1.Controls.Add(Me.SwLabel38)
        Me.tpRestrictions1.Controls.Add(Me.SwPanel3)
        Me.tpRestrictions1.Controls.Add(Me.SwPanel2)
        Me.tpRestrictions1.Controls.Add(Me.SwPanel1)
        Me.tpRestrictions1.Controls.Add(Me.SwPanel14)
        Me.tpRestrictions1.Controls.Add(Me.SwPanel6)
        Me.tpRestrictions1.Location = New System.Drawing.Point(4, 27)
        Me.tpRestrictions1.Name = "tpRestrictions1"
        Me.tpRestrictions1.Padding = New System.Windows.Forms.Padding(3)
        Me.tpRestrictions1.Size = New System.Drawing.Size(670, 377)
        Me.tpRestrictions1.TabIndex = 7
        Me.tpRestrictions1.Text = "Restrictions 1"
        Me.tpRestrictions1.UseVisualStyleBackColor = True
        '
        'dtpRestriction_1_dt
        '
        Me.dtpRestriction_1_dt.Checked = False
        Me.dtpRestriction_1_dt.Location = New System.Drawing.Point(475, 11)
        Me.dtpRestriction_1_dt.MinDate = New Date(1800, 1, 1, 0, 0, 0, 0)
        Me.dtpRestriction_1_dt.Name = "dtpRestriction_1_dt"
        Me.dtpRestriction_1_dt.ShowCheckBox = True
        Me.dtpRestriction_1_dt.Size = New System.Drawing.Size(192, 24)
        Me.dtpRestriction_1_dt.TabIndex = 361
        Me.dtpRestriction_1_dt.Visible = False
        Me.dtpRestriction_1_dt.ZColumnName = "restriction_1_dt"
        Me.dtpRestriction_1_dt.ZControlId = 0
        Me.dtpRestriction_1_dt.ZIsKey = False
        Me.dtpRestriction_1_dt.ZTableName = Nothing
        '
        'dtpRestriction_3_dt
        '
        Me.dtpRestriction_3_dt.Checked = False
        Me.dtpRestriction_3_dt.Location = New System.Drawing.Point(475, 71)
        Me.dtpRestriction_3_dt.MinDate = New Date(1800, 1, 1, 0, 0, 0, 0)
        Me.dtpRestriction_3_dt.Name = "dtpRestriction_3_dt"
        Me.dtpRestriction_3_dt.ShowCheckBox = True
        Me.dtpRestriction_3_dt.Size = New System.Drawing.Size(192, 24)
        Me.dtpRestriction_3_dt.TabIndex = 360
        Me.dtpRestriction_3_dt.Visible = False
        Me.dtpRestriction_3_dt.ZColumnName = "restriction_3_dt"
        Me.dtpRestriction_3_dt.ZControlId = 0
        Me.dtpRestriction_3_dt.ZIsKey = False
        Me.dtpRestriction_3_dt.ZTableName = Nothing
        '
        'SwRadioButton32
        '
        Me.SwRadioButton32.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton32.Location = New System.Drawing.Point(109, 3)
        Me.SwRadioButton32.Name = "SwRadioButton32"
        Me.SwRadioButton32.Size = New System.Drawing.Size(93, 24)
        Me.SwRadioButton32.TabIndex = 1
        Me.SwRadioButton32.Text = "1-10 lbs."
        Me.SwRadioButton32.UseVisualStyleBackColor = False
        Me.SwRadioButton32.ZCheckedColor = 0
        Me.SwRadioButton32.ZColumnName = "lifting"
        Me.SwRadioButton32.ZControlId = 0
        Me.SwRadioButton32.ZDatabaseValue = Nothing
        Me.SwRadioButton32.ZFamily = 0
        Me.SwRadioButton32.ZIsKey = False
        Me.SwRadioButton32.ZSaveValue = "1-10 lbs."
        Me.SwRadioButton32.ZTableName = Nothing
        '
        'dtpRestriction_2_dt
        '
        Me.dtpRestriction_2_dt.Checked = False
        Me.dtpRestriction_2_dt.Location = New System.Drawing.Point(475, 41)
        Me.dtpRestriction_2_dt.MinDate = New Date(1800, 1, 1, 0, 0, 0, 0)
        Me.dtpRestriction_2_dt.Name = "dtpRestriction_2_dt"
        Me.dtpRestriction_2_dt.ShowCheckBox = True
        Me.dtpRestriction_2_dt.Size = New System.Drawing.Size(192, 24)
        Me.dtpRestriction_2_dt.TabIndex = 359
        Me.dtpRestriction_2_dt.Visible = False
        Me.dtpRestriction_2_dt.ZColumnName = "restriction_2_dt"
        Me.dtpRestriction_2_dt.ZControlId = 0
        Me.dtpRestriction_2_dt.ZIsKey = False
        Me.dtpRestriction_2_dt.ZTableName = Nothing
        '
        'SwLabel8
        '
        Me.SwLabel8.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel8.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel8.Location = New System.Drawing.Point(10, 300)
        Me.SwLabel8.Name = "SwLabel8"
        Me.SwLabel8.Size = New System.Drawing.Size(200, 24)
        Me.SwLabel8.TabIndex = 351
        Me.SwLabel8.Text = "Driving Limit"
        Me.SwLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel8.ZControlId = 0
        '
        'SwLabel7
        '
        Me.SwLabel7.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel7.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel7.Location = New System.Drawing.Point(10, 232)
        Me.SwLabel7.Name = "SwLabel7"
        Me.SwLabel7.Size = New System.Drawing.Size(200, 24)
        Me.SwLabel7.TabIndex = 350
        Me.SwLabel7.Text = "Sitting Limit:"
        Me.SwLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel7.ZControlId = 0
        '
        'SwLabel6
        '
        Me.SwLabel6.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel6.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel6.Location = New System.Drawing.Point(10, 165)
        Me.SwLabel6.Name = "SwLabel6"
        Me.SwLabel6.Size = New System.Drawing.Size(200, 24)
        Me.SwLabel6.TabIndex = 349
        Me.SwLabel6.Text = "Standing Walking Limit"
        Me.SwLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel6.ZControlId = 0
        '
        'SwLabel38
        '
        Me.SwLabel38.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel38.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel38.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel38.Location = New System.Drawing.Point(10, 97)
        Me.SwLabel38.Name = "SwLabel38"
        Me.SwLabel38.Size = New System.Drawing.Size(200, 24)
        Me.SwLabel38.TabIndex = 348
        Me.SwLabel38.Text = "Lifting Limit"
        Me.SwLabel38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel38.ZControlId = 0
        '
        'SwPanel3
        '
        Me.SwPanel3.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel3.Controls.Add(Me.SwRadioButton16)
        Me.SwPanel3.Controls.Add(Me.SwRadioButton17)
        Me.SwPanel3.Controls.Add(Me.SwRadioButton18)
        Me.SwPanel3.Controls.Add(Me.SwRadioButton19)
        Me.SwPanel3.Controls.Add(Me.SwRadioButton20)
        Me.SwPanel3.Location = New System.Drawing.Point(12, 327)
        Me.SwPanel3.Name = "SwPanel3"
        Me.SwPanel3.Size = New System.Drawing.Size(649, 34)
        Me.SwPanel3.TabIndex = 22
        Me.SwPanel3.ZColumnName = ""
        Me.SwPanel3.ZPanelType = 1
        '
        'SwRadioButton16
        '
        Me.SwRadioButton16.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton16.Location = New System.Drawing.Point(532, 3)
        Me.SwRadioButton16.Name = "SwRadioButton16"
        Me.SwRadioButton16.Size = New System.Drawing.Size(103, 24)
        Me.SwRadioButton16.TabIndex = 6
        Me.SwRadioButton16.Text = "7-8 hours"
        Me.SwRadioButton16.UseVisualStyleBackColor = False
        Me.SwRadioButton16.ZCheckedColor = 0
        Me.SwRadioButton16.ZColumnName = "driving"
        Me.SwRadioButton16.ZControlId = 0
        Me.SwRadioButton16.ZDatabaseValue = Nothing
        Me.SwRadioButton16.ZFamily = 0
        Me.SwRadioButton16.ZIsKey = False
        Me.SwRadioButton16.ZSaveValue = "7-8 hours"
        Me.SwRadioButton16.ZTableName = Nothing
        '
        'SwRadioButton17
        '
        Me.SwRadioButton17.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton17.Location = New System.Drawing.Point(406, 3)
        Me.SwRadioButton17.Name = "SwRadioButton17"
        Me.SwRadioButton17.Size = New System.Drawing.Size(100, 24)
        Me.SwRadioButton17.TabIndex = 5
        Me.SwRadioButton17.Text = "5-6 hours"
        Me.SwRadioButton17.UseVisualStyleBackColor = False
        Me.SwRadioButton17.ZCheckedColor = 0
        Me.SwRadioButton17.ZColumnName = "driving"
        Me.SwRadioButton17.ZControlId = 0
        Me.SwRadioButton17.ZDatabaseValue = Nothing
        Me.SwRadioButton17.ZFamily = 0
        Me.SwRadioButton17.ZIsKey = False
        Me.SwRadioButton17.ZSaveValue = "5-6 hours"
        Me.SwRadioButton17.ZTableName = Nothing
        '
        'SwRadioButton18
        '
        Me.SwRadioButton18.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton18.Location = New System.Drawing.Point(290, 3)
        Me.SwRadioButton18.Name = "SwRadioButton18"
        Me.SwRadioButton18.Size = New System.Drawing.Size(91, 24)
        Me.SwRadioButton18.TabIndex = 4
        Me.SwRadioButton18.Text = "3-4 hours"
        Me.SwRadioButton18.UseVisualStyleBackColor = False
        Me.SwRadioButton18.ZCheckedColor = 0
        Me.SwRadioButton18.ZColumnName = "driving"
        Me.SwRadioButton18.ZControlId = 0
        Me.SwRadioButton18.ZDatabaseValue = Nothing
        Me.SwRadioButton18.ZFamily = 0
        Me.SwRadioButton18.ZIsKey = False
        Me.SwRadioButton18.ZSaveValue = "3-4 hours"
        Me.SwRadioButton18.ZTableName = Nothing
        '
        'SwRadioButton19
        '
        Me.SwRadioButton19.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton19.Location = New System.Drawing.Point(3, 2)
        Me.SwRadioButton19.Name = "SwRadioButton19"
        Me.SwRadioButton19.Size = New System.Drawing.Size(173, 24)
        Me.SwRadioButton19.TabIndex = 3
        Me.SwRadioButton19.Text = "No driving"
        Me.SwRadioButton19.UseVisualStyleBackColor = False
        Me.SwRadioButton19.ZCheckedColor = 0
        Me.SwRadioButton19.ZColumnName = "driving"
        Me.SwRadioButton19.ZControlId = 0
        Me.SwRadioButton19.ZDatabaseValue = Nothing
        Me.SwRadioButton19.ZFamily = 1
        Me.SwRadioButton19.ZIsKey = False
        Me.SwRadioButton19.ZSaveValue = "No driving"
        Me.SwRadioButton19.ZTableName = Nothing
        '
        'SwRadioButton20
        '
        Me.SwRadioButton20.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton20.Location = New System.Drawing.Point(182, 2)
        Me.SwRadioButton20.Name = "SwRadioButton20"
        Me.SwRadioButton20.Size = New System.Drawing.Size(93, 24)
        Me.SwRadioButton20.TabIndex = 1
        Me.SwRadioButton20.Text = "1-2 hours"
        Me.SwRadioButton20.UseVisualStyleBackColor = False
        Me.SwRadioButton20.ZCheckedColor = 0
        Me.SwRadioButton20.ZColumnName = "driving"
        Me.SwRadioButton20.ZControlId = 0
        Me.SwRadioButton20.ZDatabaseValue = Nothing
        Me.SwRadioButton20.ZFamily = 0
        Me.SwRadioButton20.ZIsKey = False
        Me.SwRadioButton20.ZSaveValue = "1-2 Hours"
        Me.SwRadioButton20.ZTableName = Nothing
        '
        'SwPanel2
        '
        Me.SwPanel2.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel2.Controls.Add(Me.SwRadioButton6)
        Me.SwPanel2.Controls.Add(Me.SwRadioButton12)
        Me.SwPanel2.Controls.Add(Me.SwRadioButton13)
        Me.SwPanel2.Controls.Add(Me.SwRadioButton14)
        Me.SwPanel2.Controls.Add(Me.SwRadioButton15)
        Me.SwPanel2.Location = New System.Drawing.Point(12, 257)
        Me.SwPanel2.Name = "SwPanel2"
        Me.SwPanel2.Size = New System.Drawing.Size(649, 35)
        Me.SwPanel2.TabIndex = 21
        Me.SwPanel2.ZColumnName = ""
        Me.SwPanel2.ZPanelType = 1
        '
        'SwRadioButton6
        '
        Me.SwRadioButton6.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton6.Location = New System.Drawing.Point(532, 3)
        Me.SwRadioButton6.Name = "SwRadioButton6"
        Me.SwRadioButton6.Size = New System.Drawing.Size(103, 24)
        Me.SwRadioButton6.TabIndex = 6
        Me.SwRadioButton6.Text = "7-8 hours"
        Me.SwRadioButton6.UseVisualStyleBackColor = False
        Me.SwRadioButton6.ZCheckedColor = 0
        Me.SwRadioButton6.ZColumnName = "sitting"
        Me.SwRadioButton6.ZControlId = 0
        Me.SwRadioButton6.ZDatabaseValue = Nothing
        Me.SwRadioButton6.ZFamily = 0
        Me.SwRadioButton6.ZIsKey = False
        Me.SwRadioButton6.ZSaveValue = "7-8 hours"
        Me.SwRadioButton6.ZTableName = Nothing
        '
        'SwRadioButton12
        '
        Me.SwRadioButton12.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton12.Location = New System.Drawing.Point(406, 2)
        Me.SwRadioButton12.Name = "SwRadioButton12"
        Me.SwRadioButton12.Size = New System.Drawing.Size(100, 24)
        Me.SwRadioButton12.TabIndex = 5
        Me.SwRadioButton12.Text = "5-6 hours"
        Me.SwRadioButton12.UseVisualStyleBackColor = False
        Me.SwRadioButton12.ZCheckedColor = 0
        Me.SwRadioButton12.ZColumnName = "sitting"
        Me.SwRadioButton12.ZControlId = 0
        Me.SwRadioButton12.ZDatabaseValue = Nothing
        Me.SwRadioButton12.ZFamily = 0
        Me.SwRadioButton12.ZIsKey = False
        Me.SwRadioButton12.ZSaveValue = "5-6 hours"
        Me.SwRadioButton12.ZTableName = Nothing
        '
        'SwRadioButton13
        '
        Me.SwRadioButton13.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton13.Location = New System.Drawing.Point(290, 3)
        Me.SwRadioButton13.Name = "SwRadioButton13"
        Me.SwRadioButton13.Size = New System.Drawing.Size(91, 24)
        Me.SwRadioButton13.TabIndex = 4
        Me.SwRadioButton13.Text = "3-4 hours"
        Me.SwRadioButton13.UseVisualStyleBackColor = False
        Me.SwRadioButton13.ZCheckedColor = 0
        Me.SwRadioButton13.ZColumnName = "sitting"
        Me.SwRadioButton13.ZControlId = 0
        Me.SwRadioButton13.ZDatabaseValue = Nothing
        Me.SwRadioButton13.ZFamily = 0
        Me.SwRadioButton13.ZIsKey = False
        Me.SwRadioButton13.ZSaveValue = "3-4 hours"
        Me.SwRadioButton13.ZTableName = Nothing
        '
        'SwRadioButton14
        '
        Me.SwRadioButton14.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton14.Location = New System.Drawing.Point(3, 2)
        Me.SwRadioButton14.Name = "SwRadioButton14"
        Me.SwRadioButton14.Size = New System.Drawing.Size(173, 24)
        Me.SwRadioButton14.TabIndex = 3
        Me.SwRadioButton14.Text = "No sitting"
        Me.SwRadioButton14.UseVisualStyleBackColor = False
        Me.SwRadioButton14.ZCheckedColor = 0
        Me.SwRadioButton14.ZColumnName = "sitting"
        Me.SwRadioButton14.ZControlId = 0
        Me.SwRadioButton14.ZDatabaseValue = Nothing
        Me.SwRadioButton14.ZFamily = 1
        Me.SwRadioButton14.ZIsKey = False
        Me.SwRadioButton14.ZSaveValue = "No sitting"
        Me.SwRadioButton14.ZTableName = Nothing
        '
        'SwRadioButton15
        '
        Me.SwRadioButton15.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton15.Location = New System.Drawing.Point(182, 3)
        Me.SwRadioButton15.Name = "SwRadioButton15"
        Me.SwRadioButton15.Size = New System.Drawing.Size(93, 24)
        Me.SwRadioButton15.TabIndex = 1
        Me.SwRadioButton15.Text = "1-2 hours"
        Me.SwRadioButton15.UseVisualStyleBackColor = False
        Me.SwRadioButton15.ZCheckedColor = 0
        Me.SwRadioButton15.ZColumnName = "sitting"
        Me.SwRadioButton15.ZControlId = 0
        Me.SwRadioButton15.ZDatabaseValue = Nothing
        Me.SwRadioButton15.ZFamily = 0
        Me.SwRadioButton15.ZIsKey = False
        Me.SwRadioButton15.ZSaveValue = "1-2 hours"
        Me.SwRadioButton15.ZTableName = Nothing
        '
        'SwPanel1
        '
        Me.SwPanel1.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel1.Controls.Add(Me.SwRadioButton7)
        Me.SwPanel1.Controls.Add(Me.SwRadioButton8)
        Me.SwPanel1.Controls.Add(Me.SwRadioButton9)
        Me.SwPanel1.Controls.Add(Me.SwRadioButton10)
        Me.SwPanel1.Controls.Add(Me.SwRadioButton11)
        Me.SwPanel1.Location = New System.Drawing.Point(12, 190)
        Me.SwPanel1.Name = "SwPanel1"
        Me.SwPanel1.Size = New System.Drawing.Size(649, 33)
        Me.SwPanel1.TabIndex = 20
        Me.SwPanel1.ZColumnName = ""
        Me.SwPanel1.ZPanelType = 1
        '
        'SwRadioButton7
        '
        Me.SwRadioButton7.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton7.Location = New System.Drawing.Point(532, 3)
        Me.SwRadioButton7.Name = "SwRadioButton7"
        Me.SwRadioButton7.Size = New System.Drawing.Size(103, 24)
        Me.SwRadioButton7.TabIndex = 6
        Me.SwRadioButton7.Text = "7-8 hours"
        Me.SwRadioButton7.UseVisualStyleBackColor = False
        Me.SwRadioButton7.ZCheckedColor = 0
        Me.SwRadioButton7.ZColumnName = "standing"
        Me.SwRadioButton7.ZControlId = 0
        Me.SwRadioButton7.ZDatabaseValue = Nothing
        Me.SwRadioButton7.ZFamily = 0
        Me.SwRadioButton7.ZIsKey = False
        Me.SwRadioButton7.ZSaveValue = "7-8 hours"
        Me.SwRadioButton7.ZTableName = Nothing
        '
        'SwRadioButton8
        '
        Me.SwRadioButton8.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton8.Location = New System.Drawing.Point(406, 3)
        Me.SwRadioButton8.Name = "SwRadioButton8"
        Me.SwRadioButton8.Size = New System.Drawing.Size(100, 24)
        Me.SwRadioButton8.TabIndex = 5
        Me.SwRadioButton8.Text = "5-6 hours"
        Me.SwRadioButton8.UseVisualStyleBackColor = False
        Me.SwRadioButton8.ZCheckedColor = 0
        Me.SwRadioButton8.ZColumnName = "standing"
        Me.SwRadioButton8.ZControlId = 0
        Me.SwRadioButton8.ZDatabaseValue = Nothing
        Me.SwRadioButton8.ZFamily = 0
        Me.SwRadioButton8.ZIsKey = False
        Me.SwRadioButton8.ZSaveValue = "5-6 hours"
        Me.SwRadioButton8.ZTableName = Nothing
        '
        'SwRadioButton9
        '
        Me.SwRadioButton9.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton9.Location = New System.Drawing.Point(290, 3)
        Me.SwRadioButton9.Name = "SwRadioButton9"
        Me.SwRadioButton9.Size = New System.Drawing.Size(91, 24)
        Me.SwRadioButton9.TabIndex = 4
        Me.SwRadioButton9.Text = "3-4 hours"
        Me.SwRadioButton9.UseVisualStyleBackColor = False
        Me.SwRadioButton9.ZCheckedColor = 0
        Me.SwRadioButton9.ZColumnName = "standing"
        Me.SwRadioButton9.ZControlId = 0
        Me.SwRadioButton9.ZDatabaseValue = Nothing
        Me.SwRadioButton9.ZFamily = 0
        Me.SwRadioButton9.ZIsKey = False
        Me.SwRadioButton9.ZSaveValue = "3-4 hours"
        Me.SwRadioButton9.ZTableName = Nothing
        '
        'SwRadioButton10
        '
        Me.SwRadioButton10.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton10.Location = New System.Drawing.Point(3, 3)
        Me.SwRadioButton10.Name = "SwRadioButton10"
        Me.SwRadioButton10.Size = New System.Drawing.Size(173, 24)
        Me.SwRadioButton10.TabIndex = 3
        Me.SwRadioButton10.Text = "No standing/walking"
        Me.SwRadioButton10.UseVisualStyleBackColor = False
        Me.SwRadioButton10.ZCheckedColor = 0
        Me.SwRadioButton10.ZColumnName = "standing"
        Me.SwRadioButton10.ZControlId = 0
        Me.SwRadioButton10.ZDatabaseValue = Nothing
        Me.SwRadioButton10.ZFamily = 1
        Me.SwRadioButton10.ZIsKey = False
        Me.SwRadioButton10.ZSaveValue = "No standing/walking"
        Me.SwRadioButton10.ZTableName = Nothing
        '
        'SwRadioButton11
        '
        Me.SwRadioButton11.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton11.Location = New System.Drawing.Point(182, 2)
        Me.SwRadioButton11.Name = "SwRadioButton11"
        Me.SwRadioButton11.Size = New System.Drawing.Size(93, 24)
        Me.SwRadioButton11.TabIndex = 1
        Me.SwRadioButton11.Text = "1-2 hours"
        Me.SwRadioButton11.UseVisualStyleBackColor = False
        Me.SwRadioButton11.ZCheckedColor = 0
        Me.SwRadioButton11.ZColumnName = "standing"
        Me.SwRadioButton11.ZControlId = 0
        Me.SwRadioButton11.ZDatabaseValue = Nothing
        Me.SwRadioButton11.ZFamily = 0
        Me.SwRadioButton11.ZIsKey = False
        Me.SwRadioButton11.ZSaveValue = "1-2 hours"
        Me.SwRadioButton11.ZTableName = Nothing
        '
        'SwPanel14
        '
        Me.SwPanel14.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel14.Controls.Add(Me.SwRadioButton5)
        Me.SwPanel14.Controls.Add(Me.SwRadioButton4)
        Me.SwPanel14.Controls.Add(Me.SwRadioButton3)
        Me.SwPanel14.Controls.Add(Me.SwRadioButton2)
        Me.SwPanel14.Controls.Add(Me.SwRadioButton32)
        Me.SwPanel14.Controls.Add(Me.SwRadioButton1)
        Me.SwPanel14.Location = New System.Drawing.Point(13, 123)
        Me.SwPanel14.Name = "SwPanel14"
        Me.SwPanel14.Size = New System.Drawing.Size(648, 32)
        Me.SwPanel14.TabIndex = 19
        Me.SwPanel14.ZColumnName = ""
        Me.SwPanel14.ZPanelType = 1
        '
        'SwRadioButton5
        '
        Me.SwRadioButton5.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton5.Location = New System.Drawing.Point(554, 3)
        Me.SwRadioButton5.Name = "SwRadioButton5"
        Me.SwRadioButton5.Size = New System.Drawing.Size(103, 24)
        Me.SwRadioButton5.TabIndex = 7
        Me.SwRadioButton5.Text = "71 lbs. +"
        Me.SwRadioButton5.UseVisualStyleBackColor = False
        Me.SwRadioButton5.ZCheckedColor = 0
        Me.SwRadioButton5.ZColumnName = "lifting"
        Me.SwRadioButton5.ZControlId = 0
        Me.SwRadioButton5.ZDatabaseValue = Nothing
        Me.SwRadioButton5.ZFamily = 0
        Me.SwRadioButton5.ZIsKey = False
        Me.SwRadioButton5.ZSaveValue = "71 lbs. +"
        Me.SwRadioButton5.ZTableName = Nothing
        '
        'SwRadioButton4
        '
        Me.SwRadioButton4.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton4.Location = New System.Drawing.Point(446, 3)
        Me.SwRadioButton4.Name = "SwRadioButton4"
        Me.SwRadioButton4.Size = New System.Drawing.Size(103, 24)
        Me.SwRadioButton4.TabIndex = 6
        Me.SwRadioButton4.Text = "51-70 lbs."
        Me.SwRadioButton4.UseVisualStyleBackColor = False
        Me.SwRadioButton4.ZCheckedColor = 0
        Me.SwRadioButton4.ZColumnName = "lifting"
        Me.SwRadioButton4.ZControlId = 0
        Me.SwRadioButton4.ZDatabaseValue = Nothing
        Me.SwRadioButton4.ZFamily = 0
        Me.SwRadioButton4.ZIsKey = False
        Me.SwRadioButton4.ZSaveValue = "51-70 lbs."
        Me.SwRadioButton4.ZTableName = Nothing
        '
        'SwRadioButton3
        '
        Me.SwRadioButton3.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton3.Location = New System.Drawing.Point(335, 3)
        Me.SwRadioButton3.Name = "SwRadioButton3"
        Me.SwRadioButton3.Size = New System.Drawing.Size(100, 24)
        Me.SwRadioButton3.TabIndex = 5
        Me.SwRadioButton3.Text = "21-50 lbs."
        Me.SwRadioButton3.UseVisualStyleBackColor = False
        Me.SwRadioButton3.ZCheckedColor = 0
        Me.SwRadioButton3.ZColumnName = "lifting"
        Me.SwRadioButton3.ZControlId = 0
        Me.SwRadioButton3.ZDatabaseValue = Nothing
        Me.SwRadioButton3.ZFamily = 0
        Me.SwRadioButton3.ZIsKey = False
        Me.SwRadioButton3.ZSaveValue = "21-50 lbs."
        Me.SwRadioButton3.ZTableName = Nothing
        '
        'SwRadioButton2
        '
        Me.SwRadioButton2.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton2.Location = New System.Drawing.Point(222, 3)
        Me.SwRadioButton2.Name = "SwRadioButton2"
        Me.SwRadioButton2.Size = New System.Drawing.Size(91, 24)
        Me.SwRadioButton2.TabIndex = 4
        Me.SwRadioButton2.Text = "11-20 lbs."
        Me.SwRadioButton2.UseVisualStyleBackColor = False
        Me.SwRadioButton2.ZCheckedColor = 0
        Me.SwRadioButton2.ZColumnName = "lifting"
        Me.SwRadioButton2.ZControlId = 0
        Me.SwRadioButton2.ZDatabaseValue = Nothing
        Me.SwRadioButton2.ZFamily = 0
        Me.SwRadioButton2.ZIsKey = False
        Me.SwRadioButton2.ZSaveValue = "11-20 lbs."
        Me.SwRadioButton2.ZTableName = Nothing
        '
        'SwRadioButton1
        '
        Me.SwRadioButton1.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton1.Location = New System.Drawing.Point(3, 2)
        Me.SwRadioButton1.Name = "SwRadioButton1"
        Me.SwRadioButton1.Size = New System.Drawing.Size(99, 24)
        Me.SwRadioButton1.TabIndex = 3
        Me.SwRadioButton1.Text = "No lifting"
        Me.SwRadioButton1.UseVisualStyleBackColor = False
        Me.SwRadioButton1.ZCheckedColor = 0
        Me.SwRadioButton1.ZColumnName = "lifting"
        Me.SwRadioButton1.ZControlId = 0
        Me.SwRadioButton1.ZDatabaseValue = Nothing
        Me.SwRadioButton1.ZFamily = 1
        Me.SwRadioButton1.ZIsKey = False
        Me.SwRadioButton1.ZSaveValue = "No lifting"
        Me.SwRadioButton1.ZTableName = Nothing
        '
        'SwPanel6
        '
        Me.SwPanel6.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel6.Controls.Add(Me.SwRadioButton23)
        Me.SwPanel6.Controls.Add(Me.SwRadioButton22)
        Me.SwPanel6.Controls.Add(Me.SwRadioButton21)
        Me.SwPanel6.Location = New System.Drawing.Point(6, 11)
        Me.SwPanel6.Name = "SwPanel6"
        Me.SwPanel6.Size = New System.Drawing.Size(463, 84)
        Me.SwPanel6.TabIndex = 365
        Me.SwPanel6.ZColumnName = ""
        Me.SwPanel6.ZPanelType = 1
        '
        'SwRadioButton23
        '
        Me.SwRadioButton23.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton23.Location = New System.Drawing.Point(3, 57)
        Me.SwRadioButton23.Name = "SwRadioButton23"
        Me.SwRadioButton23.Size = New System.Drawing.Size(448, 24)
        Me.SwRadioButton23.TabIndex = 4
        Me.SwRadioButton23.Text = "Patient is able to work with the following restrictions"
        Me.SwRadioButton23.UseVisualStyleBackColor = False
        Me.SwRadioButton23.ZCheckedColor = 0
        Me.SwRadioButton23.ZColumnName = "restriction_level"
        Me.SwRadioButton23.ZControlId = 0
        Me.SwRadioButton23.ZDatabaseValue = Nothing
        Me.SwRadioButton23.ZFamily = 0
        Me.SwRadioButton23.ZIsKey = False
        Me.SwRadioButton23.ZSaveValue = "3"
        Me.SwRadioButton23.ZTableName = Nothing
        '
        'SwRadioButton22
        '
        Me.SwRadioButton22.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton22.Location = New System.Drawing.Point(3, 30)
        Me.SwRadioButton22.Name = "SwRadioButton22"
        Me.SwRadioButton22.Size = New System.Drawing.Size(448, 24)
        Me.SwRadioButton22.TabIndex = 3
        Me.SwRadioButton22.Text = "Patient is able to work with no limitations or restrictions"
        Me.SwRadioButton22.UseVisualStyleBackColor = False
        Me.SwRadioButton22.ZCheckedColor = 0
        Me.SwRadioButton22.ZColumnName = "restriction_level"
        Me.SwRadioButton22.ZControlId = 0
        Me.SwRadioButton22.ZDatabaseValue = Nothing
        Me.SwRadioButton22.ZFamily = 0
        Me.SwRadioButton22.ZIsKey = False
        Me.SwRadioButton22.ZSaveValue = "2"
        Me.SwRadioButton22.ZTableName = Nothing
        '
        'SwRadioButton21
        '
        Me.SwRadioButton21.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton21.Location = New System.Drawing.Point(3, 3)
        Me.SwRadioButton21.Name = "SwRadioButton21"
        Me.SwRadioButton21.Size = New System.Drawing.Size(448, 24)
        Me.SwRadioButton21.TabIndex = 2
        Me.SwRadioButton21.Text = "Patient is unable to work at this time and will be reevaluated"
        Me.SwRadioButton21.UseVisualStyleBackColor = False
        Me.SwRadioButton21.ZCheckedColor = 0
        Me.SwRadioButton21.ZColumnName = "restriction_level"
        Me.SwRadioButton21.ZControlId = 0
        Me.SwRadioButton21.ZDatabaseValue = Nothing
        Me.SwRadioButton21.ZFamily = 1
        Me.SwRadioButton21.ZIsKey = False
        Me.SwRadioButton21.ZSaveValue = "1"
        Me.SwRadioButton21.ZTableName = Nothing
        '
        'tpRestrictions2
        '
        Me.tpRestrictions2.Controls.Add(Me.dtpRestrictionEndDt)
        Me.tpRestrictions2.Controls.Add(Me.SwLabel5)
        Me.tpRestrictions2.Controls.Add(Me.SwLabel11)
        Me.tpRestrictions2.Controls.Add(Me.SwLabel10)
        Me.tpRestrictions2.Controls.Add(Me.SwLabel9)
        Me.tpRestrictions2.Controls.Add(Me.SwPanel5)
        Me.tpRestrictions2.Controls.Add(Me.SwTextBox1)
        Me.tpRestrictions2.Controls.Add(Me.SwPanel4)
        Me.tpRestrictions2.Location = New System.Drawing.Point(4, 27)
        Me.tpRestrictions2.Name = "tpRestrictions2"
        Me.tpRestrictions2.Padding = New System.Windows.Forms.Padding(3)
        Me.tpRestrictions2.Size = New System.Drawing.Size(670, 377)
        Me.tpRestrictions2.TabIndex = 9
        Me.tpRestrictions2.Text = "Restrictions 2"
        Me.tpRestrictions2.UseVisualStyleBackColor = True
        '
        'dtpRestrictionEndDt
        '
        Me.dtpRestrictionEndDt.Checked = False
        Me.dtpRestrictionEndDt.Location = New System.Drawing.Point(245, 331)
        Me.dtpRestrictionEndDt.MinDate = New Date(1800, 1, 1, 0, 0, 0, 0)
        Me.dtpRestrictionEndDt.Name = "dtpRestrictionEndDt"
        Me.dtpRestrictionEndDt.ShowCheckBox = True
        Me.dtpRestrictionEndDt.Size = New System.Drawing.Size(386, 24)
        Me.dtpRestrictionEndDt.TabIndex = 352
        Me.dtpRestrictionEndDt.ZColumnName = "restriction_end_dt"
        Me.dtpRestrictionEndDt.ZControlId = 0
        Me.dtpRestrictionEndDt.ZIsKey = False
        Me.dtpRestrictionEndDt.ZTableName = Nothing
        '
        'SwLabel5
        '
        Me.SwLabel5.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel5.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel5.Location = New System.Drawing.Point(6, 331)
        Me.SwLabel5.Name = "SwLabel5"
        Me.SwLabel5.Size = New System.Drawing.Size(254, 24)
        Me.SwLabel5.TabIndex = 351
        Me.SwLabel5.Text = "Restrictions effective until:"
        Me.SwLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel5.ZControlId = 0
        '
        'SwLabel11
        '
        Me.SwLabel11.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel11.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel11.Location = New System.Drawing.Point(2, 3)
        Me.SwLabel11.Name = "SwLabel11"
        Me.SwLabel11.Size = New System.Drawing.Size(328, 24)
        Me.SwLabel11.TabIndex = 350
        Me.SwLabel11.Text = "Repetetive hand motions to be avoided"
        Me.SwLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel11.ZControlId = 0
        '
        'SwLabel10
        '
        Me.SwLabel10.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel10.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel10.Location = New System.Drawing.Point(2, 192)
        Me.SwLabel10.Name = "SwLabel10"
        Me.SwLabel10.Size = New System.Drawing.Size(200, 24)
        Me.SwLabel10.TabIndex = 349
        Me.SwLabel10.Text = "Other Restrictions"
        Me.SwLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel10.ZControlId = 0
        '
        'SwLabel9
        '
        Me.SwLabel9.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel9.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel9.Location = New System.Drawing.Point(3, 96)
        Me.SwLabel9.Name = "SwLabel9"
        Me.SwLabel9.Size = New System.Drawing.Size(298, 24)
        Me.SwLabel9.TabIndex = 348
        Me.SwLabel9.Text = "Repetitive motions to be avoided"
        Me.SwLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel9.ZControlId = 0
        '
        'SwPanel5
        '
        Me.SwPanel5.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel5.Controls.Add(Me.SwCheckBox33)
        Me.SwPanel5.Controls.Add(Me.SwCheckBox32)
        Me.SwPanel5.Controls.Add(Me.SwCheckBox31)
        Me.SwPanel5.Controls.Add(Me.SwCheckBox24)
        Me.SwPanel5.Controls.Add(Me.SwCheckBox25)
        Me.SwPanel5.Controls.Add(Me.SwCheckBox26)
        Me.SwPanel5.Controls.Add(Me.SwCheckBox27)
        Me.SwPanel5.Controls.Add(Me.SwCheckBox28)
        Me.SwPanel5.Controls.Add(Me.SwCheckBox29)
        Me.SwPanel5.Controls.Add(Me.SwCheckBox30)
        Me.SwPanel5.Location = New System.Drawing.Point(30, 126)
        Me.SwPanel5.Name = "SwPanel5"
        Me.SwPanel5.Size = New System.Drawing.Size(631, 62)
        Me.SwPanel5.TabIndex = 25
        Me.SwPanel5.ZColumnName = ""
        Me.SwPanel5.ZPanelType = 1
        '
        'SwCheckBox33
        '
        Me.SwCheckBox33.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox33.Location = New System.Drawing.Point(505, 37)
        Me.SwCheckBox33.Name = "SwCheckBox33"
        Me.SwCheckBox33.Size = New System.Drawing.Size(96, 24)
        Me.SwCheckBox33.TabIndex = 29
        Me.SwCheckBox33.Text = "Carrying"
        Me.SwCheckBox33.UseVisualStyleBackColor = False
        Me.SwCheckBox33.ZCheckedColor = 0
        Me.SwCheckBox33.ZColumnName = "motion_carrying"
        Me.SwCheckBox33.ZControlId = 0
        Me.SwCheckBox33.ZDatabaseValue = Nothing
        Me.SwCheckBox33.ZIsKey = False
        Me.SwCheckBox33.ZSaveValue = "Y"
        Me.SwCheckBox33.ZTableName = Nothing
        '
        'SwCheckBox32
        '
        Me.SwCheckBox32.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox32.Location = New System.Drawing.Point(344, 37)
        Me.SwCheckBox32.Name = "SwCheckBox32"
        Me.SwCheckBox32.Size = New System.Drawing.Size(96, 24)
        Me.SwCheckBox32.TabIndex = 28
        Me.SwCheckBox32.Text = "Kneeling"
        Me.SwCheckBox32.UseVisualStyleBackColor = False
        Me.SwCheckBox32.ZCheckedColor = 0
        Me.SwCheckBox32.ZColumnName = "motion_kneeling"
        Me.SwCheckBox32.ZControlId = 0
        Me.SwCheckBox32.ZDatabaseValue = Nothing
        Me.SwCheckBox32.ZIsKey = False
        Me.SwCheckBox32.ZSaveValue = "Y"
        Me.SwCheckBox32.ZTableName = Nothing
        '
        'SwCheckBox31
        '
        Me.SwCheckBox31.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox31.Location = New System.Drawing.Point(235, 37)
        Me.SwCheckBox31.Name = "SwCheckBox31"
        Me.SwCheckBox31.Size = New System.Drawing.Size(123, 24)
        Me.SwCheckBox31.TabIndex = 27
        Me.SwCheckBox31.Text = "Pulling"
        Me.SwCheckBox31.UseVisualStyleBackColor = False
        Me.SwCheckBox31.ZCheckedColor = 0
        Me.SwCheckBox31.ZColumnName = "motion_pulling"
        Me.SwCheckBox31.ZControlId = 0
        Me.SwCheckBox31.ZDatabaseValue = Nothing
        Me.SwCheckBox31.ZIsKey = False
        Me.SwCheckBox31.ZSaveValue = "Y"
        Me.SwCheckBox31.ZTableName = Nothing
        '
        'SwCheckBox24
        '
        Me.SwCheckBox24.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox24.Location = New System.Drawing.Point(122, 37)
        Me.SwCheckBox24.Name = "SwCheckBox24"
        Me.SwCheckBox24.Size = New System.Drawing.Size(123, 24)
        Me.SwCheckBox24.TabIndex = 26
        Me.SwCheckBox24.Text = "Pushing"
        Me.SwCheckBox24.UseVisualStyleBackColor = False
        Me.SwCheckBox24.ZCheckedColor = 0
        Me.SwCheckBox24.ZColumnName = "motion_pushing"
        Me.SwCheckBox24.ZControlId = 0
        Me.SwCheckBox24.ZDatabaseValue = Nothing
        Me.SwCheckBox24.ZIsKey = False
        Me.SwCheckBox24.ZSaveValue = "Y"
        Me.SwCheckBox24.ZTableName = Nothing
        '
        'SwCheckBox25
        '
        Me.SwCheckBox25.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox25.Location = New System.Drawing.Point(6, 37)
        Me.SwCheckBox25.Name = "SwCheckBox25"
        Me.SwCheckBox25.Size = New System.Drawing.Size(123, 24)
        Me.SwCheckBox25.TabIndex = 25
        Me.SwCheckBox25.Text = "Stooping"
        Me.SwCheckBox25.UseVisualStyleBackColor = False
        Me.SwCheckBox25.ZCheckedColor = 0
        Me.SwCheckBox25.ZColumnName = "motion_stooping"
        Me.SwCheckBox25.ZControlId = 0
        Me.SwCheckBox25.ZDatabaseValue = Nothing
        Me.SwCheckBox25.ZIsKey = False
        Me.SwCheckBox25.ZSaveValue = "Y"
        Me.SwCheckBox25.ZTableName = Nothing
        '
        'SwCheckBox26
        '
        Me.SwCheckBox26.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox26.Location = New System.Drawing.Point(505, 3)
        Me.SwCheckBox26.Name = "SwCheckBox26"
        Me.SwCheckBox26.Size = New System.Drawing.Size(123, 24)
        Me.SwCheckBox26.TabIndex = 24
        Me.SwCheckBox26.Text = "Twisting"
        Me.SwCheckBox26.UseVisualStyleBackColor = False
        Me.SwCheckBox26.ZCheckedColor = 0
        Me.SwCheckBox26.ZColumnName = "motion_twisting"
        Me.SwCheckBox26.ZControlId = 0
        Me.SwCheckBox26.ZDatabaseValue = Nothing
        Me.SwCheckBox26.ZIsKey = False
        Me.SwCheckBox26.ZSaveValue = "Y"
        Me.SwCheckBox26.ZTableName = Nothing
        '
        'SwCheckBox27
        '
        Me.SwCheckBox27.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox27.Location = New System.Drawing.Point(344, 3)
        Me.SwCheckBox27.Name = "SwCheckBox27"
        Me.SwCheckBox27.Size = New System.Drawing.Size(151, 24)
        Me.SwCheckBox27.TabIndex = 23
        Me.SwCheckBox27.Text = "Overhead reaching"
        Me.SwCheckBox27.UseVisualStyleBackColor = False
        Me.SwCheckBox27.ZCheckedColor = 0
        Me.SwCheckBox27.ZColumnName = "motion_overhead_reaching"
        Me.SwCheckBox27.ZControlId = 0
        Me.SwCheckBox27.ZDatabaseValue = Nothing
        Me.SwCheckBox27.ZIsKey = False
        Me.SwCheckBox27.ZSaveValue = "Y"
        Me.SwCheckBox27.ZTableName = Nothing
        '
        'SwCheckBox28
        '
        Me.SwCheckBox28.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox28.Location = New System.Drawing.Point(235, 3)
        Me.SwCheckBox28.Name = "SwCheckBox28"
        Me.SwCheckBox28.Size = New System.Drawing.Size(110, 24)
        Me.SwCheckBox28.TabIndex = 22
        Me.SwCheckBox28.Text = "Climbing"
        Me.SwCheckBox28.UseVisualStyleBackColor = False
        Me.SwCheckBox28.ZCheckedColor = 0
        Me.SwCheckBox28.ZColumnName = "motion_climbing"
        Me.SwCheckBox28.ZControlId = 0
        Me.SwCheckBox28.ZDatabaseValue = Nothing
        Me.SwCheckBox28.ZIsKey = False
        Me.SwCheckBox28.ZSaveValue = "Y"
        Me.SwCheckBox28.ZTableName = Nothing
        '
        'SwCheckBox29
        '
        Me.SwCheckBox29.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox29.Location = New System.Drawing.Point(122, 3)
        Me.SwCheckBox29.Name = "SwCheckBox29"
        Me.SwCheckBox29.Size = New System.Drawing.Size(93, 24)
        Me.SwCheckBox29.TabIndex = 21
        Me.SwCheckBox29.Text = "Squatting"
        Me.SwCheckBox29.UseVisualStyleBackColor = False
        Me.SwCheckBox29.ZCheckedColor = 0
        Me.SwCheckBox29.ZColumnName = "motion_squatting"
        Me.SwCheckBox29.ZControlId = 0
        Me.SwCheckBox29.ZDatabaseValue = Nothing
        Me.SwCheckBox29.ZIsKey = False
        Me.SwCheckBox29.ZSaveValue = "Y"
        Me.SwCheckBox29.ZTableName = Nothing
        '
        'SwCheckBox30
        '
        Me.SwCheckBox30.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox30.Location = New System.Drawing.Point(6, 3)
        Me.SwCheckBox30.Name = "SwCheckBox30"
        Me.SwCheckBox30.Size = New System.Drawing.Size(100, 24)
        Me.SwCheckBox30.TabIndex = 20
        Me.SwCheckBox30.Text = "Bending"
        Me.SwCheckBox30.UseVisualStyleBackColor = False
        Me.SwCheckBox30.ZCheckedColor = 0
        Me.SwCheckBox30.ZColumnName = "motion_bending"
        Me.SwCheckBox30.ZControlId = 0
        Me.SwCheckBox30.ZDatabaseValue = Nothing
        Me.SwCheckBox30.ZIsKey = False
        Me.SwCheckBox30.ZSaveValue = "Y"
        Me.SwCheckBox30.ZTableName = Nothing
        '
        'SwTextBox1
        '
        Me.SwTextBox1.BackColor = System.Drawing.Color.PapayaWhip
        Me.SwTextBox1.EnableSpellChecking = False
        Me.SwTextBox1.Location = New System.Drawing.Point(33, 224)
        Me.SwTextBox1.MaxLength = 500
        Me.SwTextBox1.Multiline = True
        Me.SwTextBox1.Name = "SwTextBox1"
        Me.SwTextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SwTextBox1.Size = New System.Drawing.Size(600, 101)
        Me.SwTextBox1.TabIndex = 13
        Me.SwTextBox1.Z_Val_FieldReference = Nothing
        Me.SwTextBox1.Z_Val_MaskEdit = ""
        Me.SwTextBox1.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox1.Z_Val_Required = False
        Me.SwTextBox1.Z_Val_ShowErrorIcon = False
        Me.SwTextBox1.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox1.Z_Val_ValidText = Nothing
        Me.SwTextBox1.ZColumnName = "restriction_other"
        Me.SwTextBox1.ZControlId = 0
        Me.SwTextBox1.ZDataType = Nothing
        Me.SwTextBox1.ZIsKey = False
        Me.SwTextBox1.ZNotesMiscKey = False
        Me.SwTextBox1.ZScreenPartId = 41
        Me.SwTextBox1.ZTableName = Nothing
        '
        'SwPanel4
        '
        Me.SwPanel4.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel4.Controls.Add(Me.SwCheckBox23)
        Me.SwPanel4.Controls.Add(Me.SwCheckBox22)
        Me.SwPanel4.Controls.Add(Me.SwCheckBox21)
        Me.SwPanel4.Controls.Add(Me.SwCheckBox20)
        Me.SwPanel4.Controls.Add(Me.SwCheckBox19)
        Me.SwPanel4.Controls.Add(Me.SwCheckBox18)
        Me.SwPanel4.Controls.Add(Me.SwCheckBox17)
        Me.SwPanel4.Location = New System.Drawing.Point(30, 31)
        Me.SwPanel4.Name = "SwPanel4"
        Me.SwPanel4.Size = New System.Drawing.Size(631, 62)
        Me.SwPanel4.TabIndex = 24
        Me.SwPanel4.ZColumnName = ""
        Me.SwPanel4.ZPanelType = 1
        '
        'SwCheckBox23
        '
        Me.SwCheckBox23.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox23.Location = New System.Drawing.Point(252, 35)
        Me.SwCheckBox23.Name = "SwCheckBox23"
        Me.SwCheckBox23.Size = New System.Drawing.Size(123, 24)
        Me.SwCheckBox23.TabIndex = 26
        Me.SwCheckBox23.Text = "Left"
        Me.SwCheckBox23.UseVisualStyleBackColor = False
        Me.SwCheckBox23.ZCheckedColor = 0
        Me.SwCheckBox23.ZColumnName = "hand_left"
        Me.SwCheckBox23.ZControlId = 0
        Me.SwCheckBox23.ZDatabaseValue = Nothing
        Me.SwCheckBox23.ZIsKey = False
        Me.SwCheckBox23.ZSaveValue = "Y"
        Me.SwCheckBox23.ZTableName = Nothing
        '
        'SwCheckBox22
        '
        Me.SwCheckBox22.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox22.Location = New System.Drawing.Point(129, 35)
        Me.SwCheckBox22.Name = "SwCheckBox22"
        Me.SwCheckBox22.Size = New System.Drawing.Size(123, 24)
        Me.SwCheckBox22.TabIndex = 25
        Me.SwCheckBox22.Text = "Right"
        Me.SwCheckBox22.UseVisualStyleBackColor = False
        Me.SwCheckBox22.ZCheckedColor = 0
        Me.SwCheckBox22.ZColumnName = "hand_right"
        Me.SwCheckBox22.ZControlId = 0
        Me.SwCheckBox22.ZDatabaseValue = Nothing
        Me.SwCheckBox22.ZIsKey = False
        Me.SwCheckBox22.ZSaveValue = "Y"
        Me.SwCheckBox22.ZTableName = Nothing
        '
        'SwCheckBox21
        '
        Me.SwCheckBox21.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox21.Location = New System.Drawing.Point(6, 35)
        Me.SwCheckBox21.Name = "SwCheckBox21"
        Me.SwCheckBox21.Size = New System.Drawing.Size(123, 24)
        Me.SwCheckBox21.TabIndex = 24
        Me.SwCheckBox21.Text = "Rotation"
        Me.SwCheckBox21.UseVisualStyleBackColor = False
        Me.SwCheckBox21.ZCheckedColor = 0
        Me.SwCheckBox21.ZColumnName = "hand_rotation"
        Me.SwCheckBox21.ZControlId = 0
        Me.SwCheckBox21.ZDatabaseValue = Nothing
        Me.SwCheckBox21.ZIsKey = False
        Me.SwCheckBox21.ZSaveValue = "Y"
        Me.SwCheckBox21.ZTableName = Nothing
        '
        'SwCheckBox20
        '
        Me.SwCheckBox20.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox20.Location = New System.Drawing.Point(477, 3)
        Me.SwCheckBox20.Name = "SwCheckBox20"
        Me.SwCheckBox20.Size = New System.Drawing.Size(151, 24)
        Me.SwCheckBox20.TabIndex = 23
        Me.SwCheckBox20.Text = "Pushing/Pulling"
        Me.SwCheckBox20.UseVisualStyleBackColor = False
        Me.SwCheckBox20.ZCheckedColor = 0
        Me.SwCheckBox20.ZColumnName = "hand_push"
        Me.SwCheckBox20.ZControlId = 0
        Me.SwCheckBox20.ZDatabaseValue = Nothing
        Me.SwCheckBox20.ZIsKey = False
        Me.SwCheckBox20.ZSaveValue = "Y"
        Me.SwCheckBox20.ZTableName = Nothing
        '
        'SwCheckBox19
        '
        Me.SwCheckBox19.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox19.Location = New System.Drawing.Point(303, 3)
        Me.SwCheckBox19.Name = "SwCheckBox19"
        Me.SwCheckBox19.Size = New System.Drawing.Size(158, 24)
        Me.SwCheckBox19.TabIndex = 22
        Me.SwCheckBox19.Text = "Fine Manipulation"
        Me.SwCheckBox19.UseVisualStyleBackColor = False
        Me.SwCheckBox19.ZCheckedColor = 0
        Me.SwCheckBox19.ZColumnName = "hand_manipulation"
        Me.SwCheckBox19.ZControlId = 0
        Me.SwCheckBox19.ZDatabaseValue = Nothing
        Me.SwCheckBox19.ZIsKey = False
        Me.SwCheckBox19.ZSaveValue = "Y"
        Me.SwCheckBox19.ZTableName = Nothing
        '
        'SwCheckBox18
        '
        Me.SwCheckBox18.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox18.Location = New System.Drawing.Point(133, 3)
        Me.SwCheckBox18.Name = "SwCheckBox18"
        Me.SwCheckBox18.Size = New System.Drawing.Size(161, 24)
        Me.SwCheckBox18.TabIndex = 21
        Me.SwCheckBox18.Text = "Keyboard/Mouse"
        Me.SwCheckBox18.UseVisualStyleBackColor = False
        Me.SwCheckBox18.ZCheckedColor = 0
        Me.SwCheckBox18.ZColumnName = "hand_keyboard"
        Me.SwCheckBox18.ZControlId = 0
        Me.SwCheckBox18.ZDatabaseValue = Nothing
        Me.SwCheckBox18.ZIsKey = False
        Me.SwCheckBox18.ZSaveValue = "Y"
        Me.SwCheckBox18.ZTableName = Nothing
        '
        'SwCheckBox17
        '
        Me.SwCheckBox17.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox17.Location = New System.Drawing.Point(6, 3)
        Me.SwCheckBox17.Name = "SwCheckBox17"
        Me.SwCheckBox17.Size = New System.Drawing.Size(123, 24)
        Me.SwCheckBox17.TabIndex = 20
        Me.SwCheckBox17.Text = "Grasping"
        Me.SwCheckBox17.UseVisualStyleBackColor = False
        Me.SwCheckBox17.ZCheckedColor = 0
        Me.SwCheckBox17.ZColumnName = "hand_grasp"
        Me.SwCheckBox17.ZControlId = 0
        Me.SwCheckBox17.ZDatabaseValue = Nothing
        Me.SwCheckBox17.ZIsKey = False
        Me.SwCheckBox17.ZSaveValue = "Y"
        Me.SwCheckBox17.ZTableName = Nothing
        '
        'tpDiagnosis
        '
        Me.tpDiagnosis.Controls.Add(Me.fgDiagnosis)
        Me.tpDiagnosis.Location = New System.Drawing.Point(4, 27)
        Me.tpDiagnosis.Name = "tpDiagnosis"
        Me.tpDiagnosis.Padding = New System.Windows.Forms.Padding(3)
        Me.tpDiagnosis.Size = New System.Drawing.Size(670, 377)
        Me.tpDiagnosis.TabIndex = 8
        Me.tpDiagnosis.Text = "Diagnosis"
        Me.tpDiagnosis.UseVisualStyleBackColor = True
        '
        'fgDiagnosis
        '
        Me.fgDiagnosis.ColumnInfo = resources.GetString("fgDiagnosis.ColumnInfo")
        Me.fgDiagnosis.ExtendLastCol = True
        Me.fgDiagnosis.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fgDiagnosis.Location = New System.Drawing.Point(0, 0)
        Me.fgDiagnosis.Name = "fgDiagnosis"
        Me.fgDiagnosis.Rows.Count = 1
        Me.fgDiagnosis.Rows.DefaultSize = 25
        Me.fgDiagnosis.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.fgDiagnosis.Size = New System.Drawing.Size(670, 377)
        Me.fgDiagnosis.StyleInfo = resources.GetString("fgDiagnosis.StyleInfo")
        Me.fgDiagnosis.TabIndex = 8
        '
        'txtOther
        '
        Me.txtOther.EnableSpellChecking = False
        Me.txtOther.Location = New System.Drawing.Point(308, 162)
        Me.txtOther.Name = "txtOther"
        Me.txtOther.Size = New System.Drawing.Size(325, 24)
        Me.txtOther.TabIndex = 41
        Me.txtOther.Z_Val_FieldReference = Nothing
        Me.txtOther.Z_Val_MaskEdit = ""
        Me.txtOther.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtOther.Z_Val_Required = False
        Me.txtOther.Z_Val_ShowErrorIcon = False
        Me.txtOther.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtOther.Z_Val_ValidText = Nothing
        Me.txtOther.ZColumnName = "action_other"
        Me.txtOther.ZControlId = 0
        Me.txtOther.ZDataType = ""
        Me.txtOther.ZIsKey = False
        Me.txtOther.ZNotesMiscKey = False
        Me.txtOther.ZScreenPartId = 0
        Me.txtOther.ZTableName = Nothing
        '
        'PatientWorkRestrictionEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(757, 407)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "PatientWorkRestrictionEdit"
        Me.Text = "Patient Work Restriction Edit"
        Me.ZTableName = "patient_work_restriction"
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.Controls.SetChildIndex(Me.pnlStandard, 0)
        Me.pnlStandard.ResumeLayout(False)
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tpGeneral.ResumeLayout(False)
        Me.tpGeneral.PerformLayout()
        Me.tpRestrictions1.ResumeLayout(False)
        Me.SwPanel3.ResumeLayout(False)
        Me.SwPanel2.ResumeLayout(False)
        Me.SwPanel1.ResumeLayout(False)
        Me.SwPanel14.ResumeLayout(False)
        Me.SwPanel6.ResumeLayout(False)
        Me.tpRestrictions2.ResumeLayout(False)
        Me.tpRestrictions2.PerformLayout()
        Me.SwPanel5.ResumeLayout(False)
        Me.SwPanel4.ResumeLayout(False)
        Me.tpDiagnosis.ResumeLayout(False)
        CType(Me.fgDiagnosis, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
