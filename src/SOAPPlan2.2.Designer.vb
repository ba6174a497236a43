Partial Class SOAPPlan2
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SOAPPlan2))
        Me.Panel16 = New Melralin.Solutions.swWindowControls.swPanel
        Me.rbProceed = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.rbChangePlan = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.txtPurpose = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel17 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwLabel1 = New Melralin.Solutions.swWindowControls.swLabel
        Me.lvAvailableTreatments = New Melralin.Solutions.swWindowControls.swListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader11 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader7 = New System.Windows.Forms.ColumnHeader
        Me.cmbCategories = New Melralin.Solutions.swWindowControls.swComboBox
        Me.SwLabel3 = New Melralin.Solutions.swWindowControls.swLabel
        Me.cmbFreqOther = New Melralin.Solutions.swWindowControls.swComboBox
        Me.lblSelectedPlan = New Melralin.Solutions.swWindowControls.swLabel
        Me.pbAdd = New Melralin.Solutions.swWindowControls.swButton
        Me.pbRemove = New Melralin.Solutions.swWindowControls.swButton
        Me.SwPanel1 = New Melralin.Solutions.swWindowControls.swPanel
        Me.txtCountOther = New melralin.solutions.inkcontrols.swInkEditNumbers
        Me.SwLabel2 = New Melralin.Solutions.swWindowControls.swLabel
        Me.rbCount5 = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.rbCount4 = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.rbCount3 = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.rbCount2 = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.rbCount1 = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.SwPanel2 = New Melralin.Solutions.swWindowControls.swPanel
        Me.txtDurationOther = New melralin.solutions.inkcontrols.swInkEditNumbers
        Me.SwLabel8 = New Melralin.Solutions.swWindowControls.swLabel
        Me.rbduration5 = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.rbDuration4 = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.rbDuration3 = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.rbDuration2 = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.rbDuration1 = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.SwLabel9 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwPanel3 = New Melralin.Solutions.swWindowControls.swPanel
        Me.txtTimeOther = New melralin.solutions.inkcontrols.swInkEditNumbers
        Me.SwLabel6 = New Melralin.Solutions.swWindowControls.swLabel
        Me.rbTime60 = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.rbTime30 = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.rbTime20 = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.rbTime15 = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.rbTime45 = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.SwLabel10 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwPanel4 = New Melralin.Solutions.swWindowControls.swPanel
        Me.rbFreqMonth = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.rbFreqWeek = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.rbFreqDay = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.rbFreqHour = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.SwLabel11 = New Melralin.Solutions.swWindowControls.swLabel
        Me.fgSelectedTreatments = New C1.Win.C1FlexGrid.C1FlexGrid
        Me.SwPanel5 = New Melralin.Solutions.swWindowControls.swPanel
        Me.rbDurationMonth = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.rbDurationWeek = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.rbDurationDay = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.cmbDiagnosis = New Melralin.Solutions.swWindowControls.swComboBox
        Me.SwLabel4 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwTabControl1 = New Melralin.Solutions.swWindowControls.swTabControl
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.txtTimeOtherTxt = New Melralin.Solutions.swWindowControls.swTextBox
        Me.txtDurationOtherTxt = New Melralin.Solutions.swWindowControls.swTextBox
        Me.txtCountOtherTxt = New Melralin.Solutions.swWindowControls.swTextBox
        Me.txtPlanNumVisits = New Melralin.Solutions.swWindowControls.swTextBox
        Me.dtpPlanStartDt = New Melralin.Solutions.swWindowControls.swDateTimePicker
        Me.lblNoVisits = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwLabel13 = New Melralin.Solutions.swWindowControls.swLabel
        Me.lblPlanDate = New Melralin.Solutions.swWindowControls.swLabel
        Me.Panel9 = New Melralin.Solutions.swWindowControls.swPanel
        Me.rbAll = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.rbRehab = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.rbAdjunctive = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.rbAdjustments = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.pbInsertPurpose = New Melralin.Solutions.swWindowControls.swButton
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.txtPlanComments = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel12 = New Melralin.Solutions.swWindowControls.swLabel
        Me.txtPlanGoals = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel7 = New Melralin.Solutions.swWindowControls.swLabel
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.cbWrapText = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.pbAddFunctionalLimits = New Melralin.Solutions.swWindowControls.swButton
        Me.cmbLongTermPeriod = New Melralin.Solutions.swWindowControls.swComboBox
        Me.cmbShortTermPeriod = New Melralin.Solutions.swWindowControls.swComboBox
        Me.txtShortTermDuration = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel14 = New Melralin.Solutions.swWindowControls.swLabel
        Me.pbRemoveGoal = New Melralin.Solutions.swWindowControls.swButton
        Me.pbAddGoal = New Melralin.Solutions.swWindowControls.swButton
        Me.SwTextBox4 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.fgGoals = New C1.Win.C1FlexGrid.C1FlexGrid
        Me.txtLongTermDuration = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel15 = New Melralin.Solutions.swWindowControls.swLabel
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel16.SuspendLayout()
        Me.SwPanel1.SuspendLayout()
        Me.SwPanel2.SuspendLayout()
        Me.SwPanel3.SuspendLayout()
        Me.SwPanel4.SuspendLayout()
        CType(Me.fgSelectedTreatments, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SwPanel5.SuspendLayout()
        Me.SwTabControl1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.fgGoals, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.Transparent
        Me.Panel16.Controls.Add(Me.rbProceed)
        Me.Panel16.Controls.Add(Me.rbChangePlan)
        Me.Panel16.Location = New System.Drawing.Point(8, 8)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(397, 32)
        Me.Panel16.TabIndex = 167
        Me.Panel16.ZColumnName = ""
        Me.Panel16.ZPanelType = 1
        '
        'rbProceed
        '
        Me.rbProceed.BackColor = System.Drawing.Color.Transparent
        Me.rbProceed.Location = New System.Drawing.Point(0, 0)
        Me.rbProceed.Name = "rbProceed"
        Me.rbProceed.Size = New System.Drawing.Size(272, 32)
        Me.rbProceed.TabIndex = 90
        Me.rbProceed.Text = "Proceed with Therapies as directed"
        Me.rbProceed.UseVisualStyleBackColor = False
        Me.rbProceed.ZCheckedColor = 0
        Me.rbProceed.ZColumnName = "ObjectivePlan"
        Me.rbProceed.ZControlId = 0
        Me.rbProceed.ZDatabaseValue = ""
        Me.rbProceed.ZFamily = 1
        Me.rbProceed.ZIsKey = False
        Me.rbProceed.ZSaveValue = ""
        Me.rbProceed.ZTableName = Nothing
        '
        'rbChangePlan
        '
        Me.rbChangePlan.BackColor = System.Drawing.Color.Transparent
        Me.rbChangePlan.Location = New System.Drawing.Point(272, 0)
        Me.rbChangePlan.Name = "rbChangePlan"
        Me.rbChangePlan.Size = New System.Drawing.Size(124, 32)
        Me.rbChangePlan.TabIndex = 91
        Me.rbChangePlan.Text = "Change Plan"
        Me.rbChangePlan.UseVisualStyleBackColor = False
        Me.rbChangePlan.ZCheckedColor = 0
        Me.rbChangePlan.ZColumnName = "ObjectivePlan"
        Me.rbChangePlan.ZControlId = 0
        Me.rbChangePlan.ZDatabaseValue = ""
        Me.rbChangePlan.ZFamily = 0
        Me.rbChangePlan.ZIsKey = False
        Me.rbChangePlan.ZSaveValue = ""
        Me.rbChangePlan.ZTableName = Nothing
        '
        'txtPurpose
        '
        Me.txtPurpose.BackColor = System.Drawing.Color.PapayaWhip
        Me.txtPurpose.EnableSpellChecking = False
        Me.txtPurpose.Location = New System.Drawing.Point(160, 416)
        Me.txtPurpose.Multiline = True
        Me.txtPurpose.Name = "txtPurpose"
        Me.txtPurpose.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtPurpose.Size = New System.Drawing.Size(376, 56)
        Me.txtPurpose.TabIndex = 166
        Me.txtPurpose.Z_Val_FieldReference = Nothing
        Me.txtPurpose.Z_Val_MaskEdit = ""
        Me.txtPurpose.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtPurpose.Z_Val_Required = False
        Me.txtPurpose.Z_Val_ShowErrorIcon = False
        Me.txtPurpose.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtPurpose.Z_Val_ValidText = Nothing
        Me.txtPurpose.ZColumnName = ""
        Me.txtPurpose.ZControlId = 0
        Me.txtPurpose.ZDataType = Nothing
        Me.txtPurpose.ZIsKey = False
        Me.txtPurpose.ZNotesMiscKey = False
        Me.txtPurpose.ZScreenPartId = 27
        Me.txtPurpose.ZTableName = Nothing
        '
        'SwLabel17
        '
        Me.SwLabel17.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel17.Location = New System.Drawing.Point(8, 424)
        Me.SwLabel17.Name = "SwLabel17"
        Me.SwLabel17.Size = New System.Drawing.Size(160, 23)
        Me.SwLabel17.TabIndex = 165
        Me.SwLabel17.Text = "Purpose of treatment:"
        Me.SwLabel17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel17.ZControlId = 0
        '
        'SwLabel1
        '
        Me.SwLabel1.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel1.Location = New System.Drawing.Point(8, 40)
        Me.SwLabel1.Name = "SwLabel1"
        Me.SwLabel1.Size = New System.Drawing.Size(88, 23)
        Me.SwLabel1.TabIndex = 168
        Me.SwLabel1.Text = "Category:"
        Me.SwLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel1.ZControlId = 0
        '
        'lvAvailableTreatments
        '
        Me.lvAvailableTreatments.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader11, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader7})
        Me.lvAvailableTreatments.FullRowSelect = True
        Me.lvAvailableTreatments.GridLines = True
        Me.lvAvailableTreatments.HideSelection = False
        Me.lvAvailableTreatments.Location = New System.Drawing.Point(16, 64)
        Me.lvAvailableTreatments.MultiSelect = False
        Me.lvAvailableTreatments.Name = "lvAvailableTreatments"
        Me.lvAvailableTreatments.Size = New System.Drawing.Size(520, 104)
        Me.lvAvailableTreatments.TabIndex = 169
        Me.lvAvailableTreatments.UseCompatibleStateImageBehavior = False
        Me.lvAvailableTreatments.View = System.Windows.Forms.View.Details
        Me.lvAvailableTreatments.ZAllowDelete = False
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "treatment_id"
        Me.ColumnHeader1.Width = 0
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "count"
        Me.ColumnHeader5.Width = 0
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "time"
        Me.ColumnHeader6.Width = 0
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = "duration"
        Me.ColumnHeader11.Width = 0
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Treatment"
        Me.ColumnHeader2.Width = 320
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Category"
        Me.ColumnHeader3.Width = 175
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Width = 0
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Width = 0
        '
        'cmbCategories
        '
        Me.cmbCategories.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCategories.Location = New System.Drawing.Point(728, 3)
        Me.cmbCategories.Name = "cmbCategories"
        Me.cmbCategories.Size = New System.Drawing.Size(72, 26)
        Me.cmbCategories.TabIndex = 170
        Me.cmbCategories.Visible = False
        Me.cmbCategories.ZColumnName = Nothing
        Me.cmbCategories.ZComboBoxId = 12
        Me.cmbCategories.ZControlId = 0
        Me.cmbCategories.ZDataType = "Number"
        Me.cmbCategories.ZIsKey = False
        Me.cmbCategories.ZTableName = Nothing
        '
        'SwLabel3
        '
        Me.SwLabel3.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel3.Location = New System.Drawing.Point(8, 8)
        Me.SwLabel3.Name = "SwLabel3"
        Me.SwLabel3.Size = New System.Drawing.Size(88, 23)
        Me.SwLabel3.TabIndex = 174
        Me.SwLabel3.Text = "Count:"
        Me.SwLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel3.ZControlId = 0
        '
        'cmbFreqOther
        '
        Me.cmbFreqOther.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFreqOther.Location = New System.Drawing.Point(360, 0)
        Me.cmbFreqOther.Name = "cmbFreqOther"
        Me.cmbFreqOther.Size = New System.Drawing.Size(160, 26)
        Me.cmbFreqOther.TabIndex = 177
        Me.cmbFreqOther.ZColumnName = Nothing
        Me.cmbFreqOther.ZComboBoxId = -16
        Me.cmbFreqOther.ZControlId = 0
        Me.cmbFreqOther.ZDataType = Nothing
        Me.cmbFreqOther.ZIsKey = False
        Me.cmbFreqOther.ZTableName = Nothing
        '
        'lblSelectedPlan
        '
        Me.lblSelectedPlan.BackColor = System.Drawing.Color.Transparent
        Me.lblSelectedPlan.Location = New System.Drawing.Point(542, 41)
        Me.lblSelectedPlan.Name = "lblSelectedPlan"
        Me.lblSelectedPlan.Size = New System.Drawing.Size(112, 23)
        Me.lblSelectedPlan.TabIndex = 178
        Me.lblSelectedPlan.Text = "Selected Plan:"
        Me.lblSelectedPlan.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSelectedPlan.ZControlId = 0
        '
        'pbAdd
        '
        Me.pbAdd.Location = New System.Drawing.Point(8, 480)
        Me.pbAdd.Name = "pbAdd"
        Me.pbAdd.Size = New System.Drawing.Size(240, 23)
        Me.pbAdd.TabIndex = 179
        Me.pbAdd.Text = "Add Treatment"
        Me.pbAdd.ZControlId = 0
        '
        'pbRemove
        '
        Me.pbRemove.Location = New System.Drawing.Point(288, 480)
        Me.pbRemove.Name = "pbRemove"
        Me.pbRemove.Size = New System.Drawing.Size(240, 23)
        Me.pbRemove.TabIndex = 180
        Me.pbRemove.Text = "Remove Treatment"
        Me.pbRemove.ZControlId = 0
        '
        'SwPanel1
        '
        Me.SwPanel1.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel1.Controls.Add(Me.txtCountOther)
        Me.SwPanel1.Controls.Add(Me.SwLabel2)
        Me.SwPanel1.Controls.Add(Me.txtCountOtherTxt)
        Me.SwPanel1.Controls.Add(Me.rbCount5)
        Me.SwPanel1.Controls.Add(Me.rbCount4)
        Me.SwPanel1.Controls.Add(Me.rbCount3)
        Me.SwPanel1.Controls.Add(Me.rbCount2)
        Me.SwPanel1.Controls.Add(Me.rbCount1)
        Me.SwPanel1.Controls.Add(Me.SwLabel3)
        Me.SwPanel1.Location = New System.Drawing.Point(0, 176)
        Me.SwPanel1.Name = "SwPanel1"
        Me.SwPanel1.Size = New System.Drawing.Size(528, 32)
        Me.SwPanel1.TabIndex = 185
        Me.SwPanel1.ZColumnName = ""
        Me.SwPanel1.ZPanelType = 1
        '
        'txtCountOther
        '
        Me.txtCountOther.Location = New System.Drawing.Point(432, 0)
        Me.txtCountOther.Name = "txtCountOther"
        Me.txtCountOther.Size = New System.Drawing.Size(60, 32)
        Me.txtCountOther.TabIndex = 182
        Me.txtCountOther.Text = ""
        Me.txtCountOther.ZAllowDecimals = False
        Me.txtCountOther.ZColumnName = Nothing
        Me.txtCountOther.ZControlId = 0
        Me.txtCountOther.ZDataType = Nothing
        Me.txtCountOther.ZIsKey = False
        Me.txtCountOther.ZTableName = Nothing
        '
        'SwLabel2
        '
        Me.SwLabel2.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel2.Location = New System.Drawing.Point(496, 8)
        Me.SwLabel2.Name = "SwLabel2"
        Me.SwLabel2.Size = New System.Drawing.Size(20, 23)
        Me.SwLabel2.TabIndex = 181
        Me.SwLabel2.Text = "x"
        Me.SwLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel2.ZControlId = 0
        '
        'rbCount5
        '
        Me.rbCount5.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbCount5.BackColor = System.Drawing.Color.Transparent
        Me.rbCount5.Location = New System.Drawing.Point(360, 0)
        Me.rbCount5.Name = "rbCount5"
        Me.rbCount5.Size = New System.Drawing.Size(56, 32)
        Me.rbCount5.TabIndex = 179
        Me.rbCount5.Text = "5x"
        Me.rbCount5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbCount5.UseVisualStyleBackColor = False
        Me.rbCount5.ZCheckedColor = 0
        Me.rbCount5.ZColumnName = Nothing
        Me.rbCount5.ZControlId = 0
        Me.rbCount5.ZDatabaseValue = Nothing
        Me.rbCount5.ZFamily = 0
        Me.rbCount5.ZIsKey = False
        Me.rbCount5.ZSaveValue = Nothing
        Me.rbCount5.ZTableName = Nothing
        '
        'rbCount4
        '
        Me.rbCount4.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbCount4.BackColor = System.Drawing.Color.Transparent
        Me.rbCount4.Location = New System.Drawing.Point(296, 0)
        Me.rbCount4.Name = "rbCount4"
        Me.rbCount4.Size = New System.Drawing.Size(56, 32)
        Me.rbCount4.TabIndex = 178
        Me.rbCount4.Text = "4x"
        Me.rbCount4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbCount4.UseVisualStyleBackColor = False
        Me.rbCount4.ZCheckedColor = 0
        Me.rbCount4.ZColumnName = Nothing
        Me.rbCount4.ZControlId = 0
        Me.rbCount4.ZDatabaseValue = Nothing
        Me.rbCount4.ZFamily = 0
        Me.rbCount4.ZIsKey = False
        Me.rbCount4.ZSaveValue = Nothing
        Me.rbCount4.ZTableName = Nothing
        '
        'rbCount3
        '
        Me.rbCount3.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbCount3.BackColor = System.Drawing.Color.Transparent
        Me.rbCount3.Location = New System.Drawing.Point(232, 0)
        Me.rbCount3.Name = "rbCount3"
        Me.rbCount3.Size = New System.Drawing.Size(56, 32)
        Me.rbCount3.TabIndex = 177
        Me.rbCount3.Text = "3x"
        Me.rbCount3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbCount3.UseVisualStyleBackColor = False
        Me.rbCount3.ZCheckedColor = 0
        Me.rbCount3.ZColumnName = Nothing
        Me.rbCount3.ZControlId = 0
        Me.rbCount3.ZDatabaseValue = Nothing
        Me.rbCount3.ZFamily = 0
        Me.rbCount3.ZIsKey = False
        Me.rbCount3.ZSaveValue = Nothing
        Me.rbCount3.ZTableName = Nothing
        '
        'rbCount2
        '
        Me.rbCount2.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbCount2.BackColor = System.Drawing.Color.Transparent
        Me.rbCount2.Location = New System.Drawing.Point(168, 0)
        Me.rbCount2.Name = "rbCount2"
        Me.rbCount2.Size = New System.Drawing.Size(56, 32)
        Me.rbCount2.TabIndex = 176
        Me.rbCount2.Text = "2x"
        Me.rbCount2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbCount2.UseVisualStyleBackColor = False
        Me.rbCount2.ZCheckedColor = 0
        Me.rbCount2.ZColumnName = Nothing
        Me.rbCount2.ZControlId = 0
        Me.rbCount2.ZDatabaseValue = Nothing
        Me.rbCount2.ZFamily = 0
        Me.rbCount2.ZIsKey = False
        Me.rbCount2.ZSaveValue = Nothing
        Me.rbCount2.ZTableName = Nothing
        '
        'rbCount1
        '
        Me.rbCount1.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbCount1.BackColor = System.Drawing.Color.Transparent
        Me.rbCount1.Location = New System.Drawing.Point(104, 0)
        Me.rbCount1.Name = "rbCount1"
        Me.rbCount1.Size = New System.Drawing.Size(56, 32)
        Me.rbCount1.TabIndex = 175
        Me.rbCount1.Text = "1x"
        Me.rbCount1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbCount1.UseVisualStyleBackColor = False
        Me.rbCount1.ZCheckedColor = 0
        Me.rbCount1.ZColumnName = Nothing
        Me.rbCount1.ZControlId = 0
        Me.rbCount1.ZDatabaseValue = Nothing
        Me.rbCount1.ZFamily = 0
        Me.rbCount1.ZIsKey = False
        Me.rbCount1.ZSaveValue = Nothing
        Me.rbCount1.ZTableName = Nothing
        '
        'SwPanel2
        '
        Me.SwPanel2.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel2.Controls.Add(Me.txtDurationOtherTxt)
        Me.SwPanel2.Controls.Add(Me.txtDurationOther)
        Me.SwPanel2.Controls.Add(Me.SwLabel8)
        Me.SwPanel2.Controls.Add(Me.rbduration5)
        Me.SwPanel2.Controls.Add(Me.rbDuration4)
        Me.SwPanel2.Controls.Add(Me.rbDuration3)
        Me.SwPanel2.Controls.Add(Me.rbDuration2)
        Me.SwPanel2.Controls.Add(Me.rbDuration1)
        Me.SwPanel2.Controls.Add(Me.SwLabel9)
        Me.SwPanel2.Location = New System.Drawing.Point(0, 312)
        Me.SwPanel2.Name = "SwPanel2"
        Me.SwPanel2.Size = New System.Drawing.Size(528, 32)
        Me.SwPanel2.TabIndex = 186
        Me.SwPanel2.ZColumnName = ""
        Me.SwPanel2.ZPanelType = 1
        '
        'txtDurationOther
        '
        Me.txtDurationOther.Location = New System.Drawing.Point(432, 0)
        Me.txtDurationOther.Name = "txtDurationOther"
        Me.txtDurationOther.Size = New System.Drawing.Size(60, 32)
        Me.txtDurationOther.TabIndex = 183
        Me.txtDurationOther.Text = ""
        Me.txtDurationOther.ZAllowDecimals = False
        Me.txtDurationOther.ZColumnName = Nothing
        Me.txtDurationOther.ZControlId = 0
        Me.txtDurationOther.ZDataType = Nothing
        Me.txtDurationOther.ZIsKey = False
        Me.txtDurationOther.ZTableName = Nothing
        '
        'SwLabel8
        '
        Me.SwLabel8.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel8.Location = New System.Drawing.Point(496, 8)
        Me.SwLabel8.Name = "SwLabel8"
        Me.SwLabel8.Size = New System.Drawing.Size(20, 23)
        Me.SwLabel8.TabIndex = 181
        Me.SwLabel8.Text = "x"
        Me.SwLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel8.ZControlId = 0
        '
        'rbduration5
        '
        Me.rbduration5.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbduration5.BackColor = System.Drawing.Color.Transparent
        Me.rbduration5.Location = New System.Drawing.Point(360, 0)
        Me.rbduration5.Name = "rbduration5"
        Me.rbduration5.Size = New System.Drawing.Size(56, 32)
        Me.rbduration5.TabIndex = 179
        Me.rbduration5.Text = "5"
        Me.rbduration5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbduration5.UseVisualStyleBackColor = False
        Me.rbduration5.ZCheckedColor = 0
        Me.rbduration5.ZColumnName = Nothing
        Me.rbduration5.ZControlId = 0
        Me.rbduration5.ZDatabaseValue = Nothing
        Me.rbduration5.ZFamily = 0
        Me.rbduration5.ZIsKey = False
        Me.rbduration5.ZSaveValue = Nothing
        Me.rbduration5.ZTableName = Nothing
        '
        'rbDuration4
        '
        Me.rbDuration4.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbDuration4.BackColor = System.Drawing.Color.Transparent
        Me.rbDuration4.Location = New System.Drawing.Point(296, 0)
        Me.rbDuration4.Name = "rbDuration4"
        Me.rbDuration4.Size = New System.Drawing.Size(56, 32)
        Me.rbDuration4.TabIndex = 178
        Me.rbDuration4.Text = "4"
        Me.rbDuration4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbDuration4.UseVisualStyleBackColor = False
        Me.rbDuration4.ZCheckedColor = 0
        Me.rbDuration4.ZColumnName = Nothing
        Me.rbDuration4.ZControlId = 0
        Me.rbDuration4.ZDatabaseValue = Nothing
        Me.rbDuration4.ZFamily = 0
        Me.rbDuration4.ZIsKey = False
        Me.rbDuration4.ZSaveValue = Nothing
        Me.rbDuration4.ZTableName = Nothing
        '
        'rbDuration3
        '
        Me.rbDuration3.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbDuration3.BackColor = System.Drawing.Color.Transparent
        Me.rbDuration3.Location = New System.Drawing.Point(232, 0)
        Me.rbDuration3.Name = "rbDuration3"
        Me.rbDuration3.Size = New System.Drawing.Size(56, 32)
        Me.rbDuration3.TabIndex = 177
        Me.rbDuration3.Text = "3"
        Me.rbDuration3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbDuration3.UseVisualStyleBackColor = False
        Me.rbDuration3.ZCheckedColor = 0
        Me.rbDuration3.ZColumnName = Nothing
        Me.rbDuration3.ZControlId = 0
        Me.rbDuration3.ZDatabaseValue = Nothing
        Me.rbDuration3.ZFamily = 0
        Me.rbDuration3.ZIsKey = False
        Me.rbDuration3.ZSaveValue = Nothing
        Me.rbDuration3.ZTableName = Nothing
        '
        'rbDuration2
        '
        Me.rbDuration2.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbDuration2.BackColor = System.Drawing.Color.Transparent
        Me.rbDuration2.Location = New System.Drawing.Point(168, 0)
        Me.rbDuration2.Name = "rbDuration2"
        Me.rbDuration2.Size = New System.Drawing.Size(56, 32)
        Me.rbDuration2.TabIndex = 176
        Me.rbDuration2.Text = "2"
        Me.rbDuration2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbDuration2.UseVisualStyleBackColor = False
        Me.rbDuration2.ZCheckedColor = 0
        Me.rbDuration2.ZColumnName = Nothing
        Me.rbDuration2.ZControlId = 0
        Me.rbDuration2.ZDatabaseValue = Nothing
        Me.rbDuration2.ZFamily = 0
        Me.rbDuration2.ZIsKey = False
        Me.rbDuration2.ZSaveValue = Nothing
        Me.rbDuration2.ZTableName = Nothing
        '
        'rbDuration1
        '
        Me.rbDuration1.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbDuration1.BackColor = System.Drawing.Color.Transparent
        Me.rbDuration1.Location = New System.Drawing.Point(104, 0)
        Me.rbDuration1.Name = "rbDuration1"
        Me.rbDuration1.Size = New System.Drawing.Size(56, 32)
        Me.rbDuration1.TabIndex = 175
        Me.rbDuration1.Text = "1"
        Me.rbDuration1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbDuration1.UseVisualStyleBackColor = False
        Me.rbDuration1.ZCheckedColor = 0
        Me.rbDuration1.ZColumnName = Nothing
        Me.rbDuration1.ZControlId = 0
        Me.rbDuration1.ZDatabaseValue = Nothing
        Me.rbDuration1.ZFamily = 0
        Me.rbDuration1.ZIsKey = False
        Me.rbDuration1.ZSaveValue = Nothing
        Me.rbDuration1.ZTableName = Nothing
        '
        'SwLabel9
        '
        Me.SwLabel9.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel9.Location = New System.Drawing.Point(8, 8)
        Me.SwLabel9.Name = "SwLabel9"
        Me.SwLabel9.Size = New System.Drawing.Size(88, 23)
        Me.SwLabel9.TabIndex = 174
        Me.SwLabel9.Text = "Duration:"
        Me.SwLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel9.ZControlId = 0
        '
        'SwPanel3
        '
        Me.SwPanel3.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel3.Controls.Add(Me.txtTimeOtherTxt)
        Me.SwPanel3.Controls.Add(Me.txtTimeOther)
        Me.SwPanel3.Controls.Add(Me.SwLabel6)
        Me.SwPanel3.Controls.Add(Me.rbTime60)
        Me.SwPanel3.Controls.Add(Me.rbTime30)
        Me.SwPanel3.Controls.Add(Me.rbTime20)
        Me.SwPanel3.Controls.Add(Me.rbTime15)
        Me.SwPanel3.Controls.Add(Me.rbTime45)
        Me.SwPanel3.Controls.Add(Me.SwLabel10)
        Me.SwPanel3.Location = New System.Drawing.Point(0, 264)
        Me.SwPanel3.Name = "SwPanel3"
        Me.SwPanel3.Size = New System.Drawing.Size(528, 32)
        Me.SwPanel3.TabIndex = 187
        Me.SwPanel3.ZColumnName = ""
        Me.SwPanel3.ZPanelType = 1
        '
        'txtTimeOther
        '
        Me.txtTimeOther.Location = New System.Drawing.Point(432, 0)
        Me.txtTimeOther.Name = "txtTimeOther"
        Me.txtTimeOther.Size = New System.Drawing.Size(60, 32)
        Me.txtTimeOther.TabIndex = 183
        Me.txtTimeOther.Text = ""
        Me.txtTimeOther.ZAllowDecimals = False
        Me.txtTimeOther.ZColumnName = Nothing
        Me.txtTimeOther.ZControlId = 0
        Me.txtTimeOther.ZDataType = Nothing
        Me.txtTimeOther.ZIsKey = False
        Me.txtTimeOther.ZTableName = Nothing
        '
        'SwLabel6
        '
        Me.SwLabel6.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel6.Location = New System.Drawing.Point(496, 8)
        Me.SwLabel6.Name = "SwLabel6"
        Me.SwLabel6.Size = New System.Drawing.Size(32, 23)
        Me.SwLabel6.TabIndex = 181
        Me.SwLabel6.Text = "min"
        Me.SwLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel6.ZControlId = 0
        '
        'rbTime60
        '
        Me.rbTime60.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbTime60.BackColor = System.Drawing.Color.Transparent
        Me.rbTime60.Location = New System.Drawing.Point(360, 0)
        Me.rbTime60.Name = "rbTime60"
        Me.rbTime60.Size = New System.Drawing.Size(56, 32)
        Me.rbTime60.TabIndex = 179
        Me.rbTime60.Text = "60min"
        Me.rbTime60.UseVisualStyleBackColor = False
        Me.rbTime60.ZCheckedColor = 0
        Me.rbTime60.ZColumnName = Nothing
        Me.rbTime60.ZControlId = 0
        Me.rbTime60.ZDatabaseValue = Nothing
        Me.rbTime60.ZFamily = 0
        Me.rbTime60.ZIsKey = False
        Me.rbTime60.ZSaveValue = Nothing
        Me.rbTime60.ZTableName = Nothing
        '
        'rbTime30
        '
        Me.rbTime30.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbTime30.BackColor = System.Drawing.Color.Transparent
        Me.rbTime30.Location = New System.Drawing.Point(232, 0)
        Me.rbTime30.Name = "rbTime30"
        Me.rbTime30.Size = New System.Drawing.Size(56, 32)
        Me.rbTime30.TabIndex = 178
        Me.rbTime30.Text = "30min"
        Me.rbTime30.UseVisualStyleBackColor = False
        Me.rbTime30.ZCheckedColor = 0
        Me.rbTime30.ZColumnName = Nothing
        Me.rbTime30.ZControlId = 0
        Me.rbTime30.ZDatabaseValue = Nothing
        Me.rbTime30.ZFamily = 0
        Me.rbTime30.ZIsKey = False
        Me.rbTime30.ZSaveValue = Nothing
        Me.rbTime30.ZTableName = Nothing
        '
        'rbTime20
        '
        Me.rbTime20.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbTime20.BackColor = System.Drawing.Color.Transparent
        Me.rbTime20.Location = New System.Drawing.Point(168, 0)
        Me.rbTime20.Name = "rbTime20"
        Me.rbTime20.Size = New System.Drawing.Size(56, 32)
        Me.rbTime20.TabIndex = 177
        Me.rbTime20.Text = "20min"
        Me.rbTime20.UseVisualStyleBackColor = False
        Me.rbTime20.ZCheckedColor = 0
        Me.rbTime20.ZColumnName = Nothing
        Me.rbTime20.ZControlId = 0
        Me.rbTime20.ZDatabaseValue = Nothing
        Me.rbTime20.ZFamily = 0
        Me.rbTime20.ZIsKey = False
        Me.rbTime20.ZSaveValue = Nothing
        Me.rbTime20.ZTableName = Nothing
        '
        'rbTime15
        '
        Me.rbTime15.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbTime15.BackColor = System.Drawing.Color.Transparent
        Me.rbTime15.Location = New System.Drawing.Point(104, 0)
        Me.rbTime15.Name = "rbTime15"
        Me.rbTime15.Size = New System.Drawing.Size(56, 32)
        Me.rbTime15.TabIndex = 176
        Me.rbTime15.Text = "15min"
        Me.rbTime15.UseVisualStyleBackColor = False
        Me.rbTime15.ZCheckedColor = 0
        Me.rbTime15.ZColumnName = Nothing
        Me.rbTime15.ZControlId = 0
        Me.rbTime15.ZDatabaseValue = Nothing
        Me.rbTime15.ZFamily = 0
        Me.rbTime15.ZIsKey = False
        Me.rbTime15.ZSaveValue = Nothing
        Me.rbTime15.ZTableName = Nothing
        '
        'rbTime45
        '
        Me.rbTime45.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbTime45.BackColor = System.Drawing.Color.Transparent
        Me.rbTime45.Location = New System.Drawing.Point(296, 0)
        Me.rbTime45.Name = "rbTime45"
        Me.rbTime45.Size = New System.Drawing.Size(56, 32)
        Me.rbTime45.TabIndex = 175
        Me.rbTime45.Text = "45min"
        Me.rbTime45.UseVisualStyleBackColor = False
        Me.rbTime45.ZCheckedColor = 0
        Me.rbTime45.ZColumnName = Nothing
        Me.rbTime45.ZControlId = 0
        Me.rbTime45.ZDatabaseValue = Nothing
        Me.rbTime45.ZFamily = 0
        Me.rbTime45.ZIsKey = False
        Me.rbTime45.ZSaveValue = Nothing
        Me.rbTime45.ZTableName = Nothing
        '
        'SwLabel10
        '
        Me.SwLabel10.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel10.Location = New System.Drawing.Point(8, 8)
        Me.SwLabel10.Name = "SwLabel10"
        Me.SwLabel10.Size = New System.Drawing.Size(88, 23)
        Me.SwLabel10.TabIndex = 174
        Me.SwLabel10.Text = "Time:"
        Me.SwLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel10.ZControlId = 0
        '
        'SwPanel4
        '
        Me.SwPanel4.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel4.Controls.Add(Me.rbFreqMonth)
        Me.SwPanel4.Controls.Add(Me.rbFreqWeek)
        Me.SwPanel4.Controls.Add(Me.rbFreqDay)
        Me.SwPanel4.Controls.Add(Me.rbFreqHour)
        Me.SwPanel4.Controls.Add(Me.SwLabel11)
        Me.SwPanel4.Controls.Add(Me.cmbFreqOther)
        Me.SwPanel4.Location = New System.Drawing.Point(0, 216)
        Me.SwPanel4.Name = "SwPanel4"
        Me.SwPanel4.Size = New System.Drawing.Size(528, 32)
        Me.SwPanel4.TabIndex = 188
        Me.SwPanel4.ZColumnName = ""
        Me.SwPanel4.ZPanelType = 1
        '
        'rbFreqMonth
        '
        Me.rbFreqMonth.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbFreqMonth.BackColor = System.Drawing.Color.Transparent
        Me.rbFreqMonth.Location = New System.Drawing.Point(296, 0)
        Me.rbFreqMonth.Name = "rbFreqMonth"
        Me.rbFreqMonth.Size = New System.Drawing.Size(56, 32)
        Me.rbFreqMonth.TabIndex = 178
        Me.rbFreqMonth.Text = "Month"
        Me.rbFreqMonth.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbFreqMonth.UseVisualStyleBackColor = False
        Me.rbFreqMonth.ZCheckedColor = 0
        Me.rbFreqMonth.ZColumnName = Nothing
        Me.rbFreqMonth.ZControlId = 0
        Me.rbFreqMonth.ZDatabaseValue = Nothing
        Me.rbFreqMonth.ZFamily = 0
        Me.rbFreqMonth.ZIsKey = False
        Me.rbFreqMonth.ZSaveValue = Nothing
        Me.rbFreqMonth.ZTableName = Nothing
        '
        'rbFreqWeek
        '
        Me.rbFreqWeek.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbFreqWeek.BackColor = System.Drawing.Color.Transparent
        Me.rbFreqWeek.Location = New System.Drawing.Point(232, 0)
        Me.rbFreqWeek.Name = "rbFreqWeek"
        Me.rbFreqWeek.Size = New System.Drawing.Size(56, 32)
        Me.rbFreqWeek.TabIndex = 177
        Me.rbFreqWeek.Text = "Week"
        Me.rbFreqWeek.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbFreqWeek.UseVisualStyleBackColor = False
        Me.rbFreqWeek.ZCheckedColor = 0
        Me.rbFreqWeek.ZColumnName = Nothing
        Me.rbFreqWeek.ZControlId = 0
        Me.rbFreqWeek.ZDatabaseValue = Nothing
        Me.rbFreqWeek.ZFamily = 0
        Me.rbFreqWeek.ZIsKey = False
        Me.rbFreqWeek.ZSaveValue = Nothing
        Me.rbFreqWeek.ZTableName = Nothing
        '
        'rbFreqDay
        '
        Me.rbFreqDay.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbFreqDay.BackColor = System.Drawing.Color.Transparent
        Me.rbFreqDay.Location = New System.Drawing.Point(168, 0)
        Me.rbFreqDay.Name = "rbFreqDay"
        Me.rbFreqDay.Size = New System.Drawing.Size(56, 32)
        Me.rbFreqDay.TabIndex = 176
        Me.rbFreqDay.Text = "Day"
        Me.rbFreqDay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbFreqDay.UseVisualStyleBackColor = False
        Me.rbFreqDay.ZCheckedColor = 0
        Me.rbFreqDay.ZColumnName = Nothing
        Me.rbFreqDay.ZControlId = 0
        Me.rbFreqDay.ZDatabaseValue = Nothing
        Me.rbFreqDay.ZFamily = 0
        Me.rbFreqDay.ZIsKey = False
        Me.rbFreqDay.ZSaveValue = Nothing
        Me.rbFreqDay.ZTableName = Nothing
        '
        'rbFreqHour
        '
        Me.rbFreqHour.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbFreqHour.BackColor = System.Drawing.Color.Transparent
        Me.rbFreqHour.Location = New System.Drawing.Point(104, 0)
        Me.rbFreqHour.Name = "rbFreqHour"
        Me.rbFreqHour.Size = New System.Drawing.Size(56, 32)
        Me.rbFreqHour.TabIndex = 175
        Me.rbFreqHour.Text = "Hour"
        Me.rbFreqHour.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbFreqHour.UseVisualStyleBackColor = False
        Me.rbFreqHour.ZCheckedColor = 0
        Me.rbFreqHour.ZColumnName = Nothing
        Me.rbFreqHour.ZControlId = 0
        Me.rbFreqHour.ZDatabaseValue = Nothing
        Me.rbFreqHour.ZFamily = 0
        Me.rbFreqHour.ZIsKey = False
        Me.rbFreqHour.ZSaveValue = Nothing
        Me.rbFreqHour.ZTableName = Nothing
        '
        'SwLabel11
        '
        Me.SwLabel11.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel11.Location = New System.Drawing.Point(8, 8)
        Me.SwLabel11.Name = "SwLabel11"
        Me.SwLabel11.Size = New System.Drawing.Size(88, 23)
        Me.SwLabel11.TabIndex = 174
        Me.SwLabel11.Text = "Frequency:"
        Me.SwLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel11.ZControlId = 0
        '
        'fgSelectedTreatments
        '
        Me.fgSelectedTreatments.ColumnInfo = "9,0,0,0,0,115,Columns:0{Width:270;AllowEditing:False;}" & Global.Microsoft.VisualBasic.ChrW(9) & "1{Visible:False;}" & Global.Microsoft.VisualBasic.ChrW(9) & "2{Visible:False;}" & Global.Microsoft.VisualBasic.ChrW(9) & "3{Visible:False;}" & Global.Microsoft.VisualBasic.ChrW(9) & "4{Vis" & _
            "ible:False;}" & Global.Microsoft.VisualBasic.ChrW(9) & "5{Visible:False;}" & Global.Microsoft.VisualBasic.ChrW(9) & "6{Visible:False;}" & Global.Microsoft.VisualBasic.ChrW(9) & "7{Visible:False;}" & Global.Microsoft.VisualBasic.ChrW(9) & "8{Visible:False;}" & Global.Microsoft.VisualBasic.ChrW(9)
        Me.fgSelectedTreatments.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fgSelectedTreatments.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Me.fgSelectedTreatments.Location = New System.Drawing.Point(544, 64)
        Me.fgSelectedTreatments.Name = "fgSelectedTreatments"
        Me.fgSelectedTreatments.Rows.Count = 0
        Me.fgSelectedTreatments.Rows.DefaultSize = 25
        Me.fgSelectedTreatments.Rows.Fixed = 0
        Me.fgSelectedTreatments.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.fgSelectedTreatments.Size = New System.Drawing.Size(248, 440)
        Me.fgSelectedTreatments.StyleInfo = resources.GetString("fgSelectedTreatments.StyleInfo")
        Me.fgSelectedTreatments.TabIndex = 189
        '
        'SwPanel5
        '
        Me.SwPanel5.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel5.Controls.Add(Me.rbDurationMonth)
        Me.SwPanel5.Controls.Add(Me.rbDurationWeek)
        Me.SwPanel5.Controls.Add(Me.rbDurationDay)
        Me.SwPanel5.Location = New System.Drawing.Point(0, 344)
        Me.SwPanel5.Name = "SwPanel5"
        Me.SwPanel5.Size = New System.Drawing.Size(528, 32)
        Me.SwPanel5.TabIndex = 190
        Me.SwPanel5.ZColumnName = ""
        Me.SwPanel5.ZPanelType = 1
        '
        'rbDurationMonth
        '
        Me.rbDurationMonth.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbDurationMonth.BackColor = System.Drawing.Color.Transparent
        Me.rbDurationMonth.Location = New System.Drawing.Point(296, 0)
        Me.rbDurationMonth.Name = "rbDurationMonth"
        Me.rbDurationMonth.Size = New System.Drawing.Size(56, 32)
        Me.rbDurationMonth.TabIndex = 177
        Me.rbDurationMonth.Text = "Month"
        Me.rbDurationMonth.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbDurationMonth.UseVisualStyleBackColor = False
        Me.rbDurationMonth.ZCheckedColor = 0
        Me.rbDurationMonth.ZColumnName = Nothing
        Me.rbDurationMonth.ZControlId = 0
        Me.rbDurationMonth.ZDatabaseValue = Nothing
        Me.rbDurationMonth.ZFamily = 0
        Me.rbDurationMonth.ZIsKey = False
        Me.rbDurationMonth.ZSaveValue = Nothing
        Me.rbDurationMonth.ZTableName = Nothing
        '
        'rbDurationWeek
        '
        Me.rbDurationWeek.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbDurationWeek.BackColor = System.Drawing.Color.Transparent
        Me.rbDurationWeek.Location = New System.Drawing.Point(232, 0)
        Me.rbDurationWeek.Name = "rbDurationWeek"
        Me.rbDurationWeek.Size = New System.Drawing.Size(56, 32)
        Me.rbDurationWeek.TabIndex = 176
        Me.rbDurationWeek.Text = "Week"
        Me.rbDurationWeek.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbDurationWeek.UseVisualStyleBackColor = False
        Me.rbDurationWeek.ZCheckedColor = 0
        Me.rbDurationWeek.ZColumnName = Nothing
        Me.rbDurationWeek.ZControlId = 0
        Me.rbDurationWeek.ZDatabaseValue = Nothing
        Me.rbDurationWeek.ZFamily = 0
        Me.rbDurationWeek.ZIsKey = False
        Me.rbDurationWeek.ZSaveValue = Nothing
        Me.rbDurationWeek.ZTableName = Nothing
        '
        'rbDurationDay
        '
        Me.rbDurationDay.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbDurationDay.BackColor = System.Drawing.Color.Transparent
        Me.rbDurationDay.Location = New System.Drawing.Point(168, 0)
        Me.rbDurationDay.Name = "rbDurationDay"
        Me.rbDurationDay.Size = New System.Drawing.Size(56, 32)
        Me.rbDurationDay.TabIndex = 175
        Me.rbDurationDay.Text = "Day"
        Me.rbDurationDay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbDurationDay.UseVisualStyleBackColor = False
        Me.rbDurationDay.ZCheckedColor = 0
        Me.rbDurationDay.ZColumnName = Nothing
        Me.rbDurationDay.ZControlId = 0
        Me.rbDurationDay.ZDatabaseValue = Nothing
        Me.rbDurationDay.ZFamily = 0
        Me.rbDurationDay.ZIsKey = False
        Me.rbDurationDay.ZSaveValue = Nothing
        Me.rbDurationDay.ZTableName = Nothing
        '
        'cmbDiagnosis
        '
        Me.cmbDiagnosis.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDiagnosis.Location = New System.Drawing.Point(160, 384)
        Me.cmbDiagnosis.Name = "cmbDiagnosis"
        Me.cmbDiagnosis.Size = New System.Drawing.Size(376, 26)
        Me.cmbDiagnosis.TabIndex = 191
        Me.cmbDiagnosis.ZColumnName = Nothing
        Me.cmbDiagnosis.ZComboBoxId = -16
        Me.cmbDiagnosis.ZControlId = 0
        Me.cmbDiagnosis.ZDataType = Nothing
        Me.cmbDiagnosis.ZIsKey = False
        Me.cmbDiagnosis.ZTableName = Nothing
        '
        'SwLabel4
        '
        Me.SwLabel4.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel4.Location = New System.Drawing.Point(8, 384)
        Me.SwLabel4.Name = "SwLabel4"
        Me.SwLabel4.Size = New System.Drawing.Size(168, 23)
        Me.SwLabel4.TabIndex = 192
        Me.SwLabel4.Text = "Diagnosis for therapy:"
        Me.SwLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel4.ZControlId = 0
        '
        'SwTabControl1
        '
        Me.SwTabControl1.Controls.Add(Me.TabPage2)
        Me.SwTabControl1.Controls.Add(Me.TabPage1)
        Me.SwTabControl1.Controls.Add(Me.TabPage3)
        Me.SwTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SwTabControl1.DrawMode = System.Windows.Forms.TabDrawMode.OwnerDrawFixed
        Me.SwTabControl1.Location = New System.Drawing.Point(0, 0)
        Me.SwTabControl1.Name = "SwTabControl1"
        Me.SwTabControl1.SelectedIndex = 0
        Me.SwTabControl1.Size = New System.Drawing.Size(808, 552)
        Me.SwTabControl1.TabIndex = 193
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.txtPlanNumVisits)
        Me.TabPage2.Controls.Add(Me.dtpPlanStartDt)
        Me.TabPage2.Controls.Add(Me.lblNoVisits)
        Me.TabPage2.Controls.Add(Me.SwLabel13)
        Me.TabPage2.Controls.Add(Me.lblPlanDate)
        Me.TabPage2.Controls.Add(Me.Panel9)
        Me.TabPage2.Controls.Add(Me.pbInsertPurpose)
        Me.TabPage2.Controls.Add(Me.SwPanel4)
        Me.TabPage2.Controls.Add(Me.txtPurpose)
        Me.TabPage2.Controls.Add(Me.lvAvailableTreatments)
        Me.TabPage2.Controls.Add(Me.SwPanel5)
        Me.TabPage2.Controls.Add(Me.cmbCategories)
        Me.TabPage2.Controls.Add(Me.cmbDiagnosis)
        Me.TabPage2.Controls.Add(Me.SwLabel4)
        Me.TabPage2.Controls.Add(Me.lblSelectedPlan)
        Me.TabPage2.Controls.Add(Me.pbAdd)
        Me.TabPage2.Controls.Add(Me.pbRemove)
        Me.TabPage2.Controls.Add(Me.SwPanel1)
        Me.TabPage2.Controls.Add(Me.SwLabel1)
        Me.TabPage2.Controls.Add(Me.fgSelectedTreatments)
        Me.TabPage2.Controls.Add(Me.SwPanel2)
        Me.TabPage2.Controls.Add(Me.SwPanel3)
        Me.TabPage2.Controls.Add(Me.SwLabel17)
        Me.TabPage2.Controls.Add(Me.Panel16)
        Me.TabPage2.Location = New System.Drawing.Point(4, 27)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(800, 521)
        Me.TabPage2.TabIndex = 0
        Me.TabPage2.Text = "Plan"
        '
        'txtTimeOtherTxt
        '
        Me.txtTimeOtherTxt.EnableSpellChecking = False
        Me.txtTimeOtherTxt.Location = New System.Drawing.Point(70, 7)
        Me.txtTimeOtherTxt.MaxLength = 30
        Me.txtTimeOtherTxt.Name = "txtTimeOtherTxt"
        Me.txtTimeOtherTxt.Size = New System.Drawing.Size(28, 24)
        Me.txtTimeOtherTxt.TabIndex = 202
        Me.txtTimeOtherTxt.Visible = False
        Me.txtTimeOtherTxt.Z_Val_FieldReference = Nothing
        Me.txtTimeOtherTxt.Z_Val_MaskEdit = ""
        Me.txtTimeOtherTxt.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtTimeOtherTxt.Z_Val_Required = False
        Me.txtTimeOtherTxt.Z_Val_ShowErrorIcon = False
        Me.txtTimeOtherTxt.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtTimeOtherTxt.Z_Val_ValidText = Nothing
        Me.txtTimeOtherTxt.ZColumnName = ""
        Me.txtTimeOtherTxt.ZControlId = 1
        Me.txtTimeOtherTxt.ZDataType = Nothing
        Me.txtTimeOtherTxt.ZIsKey = False
        Me.txtTimeOtherTxt.ZNotesMiscKey = False
        Me.txtTimeOtherTxt.ZScreenPartId = 0
        Me.txtTimeOtherTxt.ZTableName = Nothing
        '
        'txtDurationOtherTxt
        '
        Me.txtDurationOtherTxt.EnableSpellChecking = False
        Me.txtDurationOtherTxt.Location = New System.Drawing.Point(70, 7)
        Me.txtDurationOtherTxt.MaxLength = 30
        Me.txtDurationOtherTxt.Name = "txtDurationOtherTxt"
        Me.txtDurationOtherTxt.Size = New System.Drawing.Size(28, 24)
        Me.txtDurationOtherTxt.TabIndex = 201
        Me.txtDurationOtherTxt.Visible = False
        Me.txtDurationOtherTxt.Z_Val_FieldReference = Nothing
        Me.txtDurationOtherTxt.Z_Val_MaskEdit = ""
        Me.txtDurationOtherTxt.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtDurationOtherTxt.Z_Val_Required = False
        Me.txtDurationOtherTxt.Z_Val_ShowErrorIcon = False
        Me.txtDurationOtherTxt.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtDurationOtherTxt.Z_Val_ValidText = Nothing
        Me.txtDurationOtherTxt.ZColumnName = ""
        Me.txtDurationOtherTxt.ZControlId = 1
        Me.txtDurationOtherTxt.ZDataType = Nothing
        Me.txtDurationOtherTxt.ZIsKey = False
        Me.txtDurationOtherTxt.ZNotesMiscKey = False
        Me.txtDurationOtherTxt.ZScreenPartId = 0
        Me.txtDurationOtherTxt.ZTableName = Nothing
        '
        'txtCountOtherTxt
        '
        Me.txtCountOtherTxt.EnableSpellChecking = False
        Me.txtCountOtherTxt.Location = New System.Drawing.Point(68, 5)
        Me.txtCountOtherTxt.MaxLength = 30
        Me.txtCountOtherTxt.Name = "txtCountOtherTxt"
        Me.txtCountOtherTxt.Size = New System.Drawing.Size(28, 24)
        Me.txtCountOtherTxt.TabIndex = 200
        Me.txtCountOtherTxt.Visible = False
        Me.txtCountOtherTxt.Z_Val_FieldReference = Nothing
        Me.txtCountOtherTxt.Z_Val_MaskEdit = ""
        Me.txtCountOtherTxt.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtCountOtherTxt.Z_Val_Required = False
        Me.txtCountOtherTxt.Z_Val_ShowErrorIcon = False
        Me.txtCountOtherTxt.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtCountOtherTxt.Z_Val_ValidText = Nothing
        Me.txtCountOtherTxt.ZColumnName = ""
        Me.txtCountOtherTxt.ZControlId = 1
        Me.txtCountOtherTxt.ZDataType = Nothing
        Me.txtCountOtherTxt.ZIsKey = False
        Me.txtCountOtherTxt.ZNotesMiscKey = False
        Me.txtCountOtherTxt.ZScreenPartId = 0
        Me.txtCountOtherTxt.ZTableName = Nothing
        '
        'txtPlanNumVisits
        '
        Me.txtPlanNumVisits.EnableSpellChecking = False
        Me.txtPlanNumVisits.Location = New System.Drawing.Point(749, 12)
        Me.txtPlanNumVisits.MaxLength = 3
        Me.txtPlanNumVisits.Name = "txtPlanNumVisits"
        Me.txtPlanNumVisits.Size = New System.Drawing.Size(37, 24)
        Me.txtPlanNumVisits.TabIndex = 199
        Me.txtPlanNumVisits.Z_Val_FieldReference = Nothing
        Me.txtPlanNumVisits.Z_Val_MaskEdit = ""
        Me.txtPlanNumVisits.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtPlanNumVisits.Z_Val_Required = False
        Me.txtPlanNumVisits.Z_Val_ShowErrorIcon = False
        Me.txtPlanNumVisits.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.Integer
        Me.txtPlanNumVisits.Z_Val_ValidText = "12345678980"
        Me.txtPlanNumVisits.ZColumnName = "Plan_number_of_visits"
        Me.txtPlanNumVisits.ZControlId = 0
        Me.txtPlanNumVisits.ZDataType = "Smallint"
        Me.txtPlanNumVisits.ZIsKey = False
        Me.txtPlanNumVisits.ZNotesMiscKey = False
        Me.txtPlanNumVisits.ZScreenPartId = 0
        Me.txtPlanNumVisits.ZTableName = Nothing
        '
        'dtpPlanStartDt
        '
        Me.dtpPlanStartDt.Checked = False
        Me.dtpPlanStartDt.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtpPlanStartDt.Location = New System.Drawing.Point(505, 13)
        Me.dtpPlanStartDt.MinDate = New Date(1800, 1, 1, 0, 0, 0, 0)
        Me.dtpPlanStartDt.Name = "dtpPlanStartDt"
        Me.dtpPlanStartDt.ShowCheckBox = True
        Me.dtpPlanStartDt.Size = New System.Drawing.Size(149, 24)
        Me.dtpPlanStartDt.TabIndex = 198
        Me.dtpPlanStartDt.ZColumnName = "plan_start_dt"
        Me.dtpPlanStartDt.ZControlId = 0
        Me.dtpPlanStartDt.ZIsKey = False
        Me.dtpPlanStartDt.ZTableName = Nothing
        '
        'lblNoVisits
        '
        Me.lblNoVisits.BackColor = System.Drawing.Color.Transparent
        Me.lblNoVisits.Location = New System.Drawing.Point(680, 13)
        Me.lblNoVisits.Name = "lblNoVisits"
        Me.lblNoVisits.Size = New System.Drawing.Size(63, 23)
        Me.lblNoVisits.TabIndex = 197
        Me.lblNoVisits.Text = "# Visits:"
        Me.lblNoVisits.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNoVisits.Visible = False
        Me.lblNoVisits.ZControlId = 0
        '
        'SwLabel13
        '
        Me.SwLabel13.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel13.Location = New System.Drawing.Point(420, 13)
        Me.SwLabel13.Name = "SwLabel13"
        Me.SwLabel13.Size = New System.Drawing.Size(85, 23)
        Me.SwLabel13.TabIndex = 196
        Me.SwLabel13.Text = "Start Date:"
        Me.SwLabel13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel13.Visible = False
        Me.SwLabel13.ZControlId = 0
        '
        'lblPlanDate
        '
        Me.lblPlanDate.BackColor = System.Drawing.Color.Transparent
        Me.lblPlanDate.Location = New System.Drawing.Point(651, 40)
        Me.lblPlanDate.Name = "lblPlanDate"
        Me.lblPlanDate.Size = New System.Drawing.Size(112, 23)
        Me.lblPlanDate.TabIndex = 195
        Me.lblPlanDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPlanDate.ZControlId = 0
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Transparent
        Me.Panel9.Controls.Add(Me.rbAll)
        Me.Panel9.Controls.Add(Me.rbRehab)
        Me.Panel9.Controls.Add(Me.rbAdjunctive)
        Me.Panel9.Controls.Add(Me.rbAdjustments)
        Me.Panel9.Location = New System.Drawing.Point(96, 40)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(432, 24)
        Me.Panel9.TabIndex = 194
        Me.Panel9.ZColumnName = ""
        Me.Panel9.ZPanelType = 1
        '
        'rbAll
        '
        Me.rbAll.BackColor = System.Drawing.Color.Transparent
        Me.rbAll.Location = New System.Drawing.Point(368, 0)
        Me.rbAll.Name = "rbAll"
        Me.rbAll.Size = New System.Drawing.Size(72, 24)
        Me.rbAll.TabIndex = 15
        Me.rbAll.Text = "All"
        Me.rbAll.UseVisualStyleBackColor = False
        Me.rbAll.ZCheckedColor = 0
        Me.rbAll.ZColumnName = ""
        Me.rbAll.ZControlId = 0
        Me.rbAll.ZDatabaseValue = Nothing
        Me.rbAll.ZFamily = 0
        Me.rbAll.ZIsKey = False
        Me.rbAll.ZSaveValue = Nothing
        Me.rbAll.ZTableName = Nothing
        '
        'rbRehab
        '
        Me.rbRehab.BackColor = System.Drawing.Color.Transparent
        Me.rbRehab.Location = New System.Drawing.Point(280, 0)
        Me.rbRehab.Name = "rbRehab"
        Me.rbRehab.Size = New System.Drawing.Size(72, 24)
        Me.rbRehab.TabIndex = 14
        Me.rbRehab.Text = "Rehab"
        Me.rbRehab.UseVisualStyleBackColor = False
        Me.rbRehab.ZCheckedColor = 0
        Me.rbRehab.ZColumnName = ""
        Me.rbRehab.ZControlId = 0
        Me.rbRehab.ZDatabaseValue = Nothing
        Me.rbRehab.ZFamily = 0
        Me.rbRehab.ZIsKey = False
        Me.rbRehab.ZSaveValue = Nothing
        Me.rbRehab.ZTableName = Nothing
        '
        'rbAdjunctive
        '
        Me.rbAdjunctive.BackColor = System.Drawing.Color.Transparent
        Me.rbAdjunctive.Location = New System.Drawing.Point(120, 0)
        Me.rbAdjunctive.Name = "rbAdjunctive"
        Me.rbAdjunctive.Size = New System.Drawing.Size(160, 24)
        Me.rbAdjunctive.TabIndex = 13
        Me.rbAdjunctive.Text = "Adjunctive Therapy"
        Me.rbAdjunctive.UseVisualStyleBackColor = False
        Me.rbAdjunctive.ZCheckedColor = 0
        Me.rbAdjunctive.ZColumnName = ""
        Me.rbAdjunctive.ZControlId = 0
        Me.rbAdjunctive.ZDatabaseValue = Nothing
        Me.rbAdjunctive.ZFamily = 0
        Me.rbAdjunctive.ZIsKey = False
        Me.rbAdjunctive.ZSaveValue = Nothing
        Me.rbAdjunctive.ZTableName = Nothing
        '
        'rbAdjustments
        '
        Me.rbAdjustments.BackColor = System.Drawing.Color.Transparent
        Me.rbAdjustments.Location = New System.Drawing.Point(0, 0)
        Me.rbAdjustments.Name = "rbAdjustments"
        Me.rbAdjustments.Size = New System.Drawing.Size(112, 24)
        Me.rbAdjustments.TabIndex = 12
        Me.rbAdjustments.Text = "Adjustments"
        Me.rbAdjustments.UseVisualStyleBackColor = False
        Me.rbAdjustments.ZCheckedColor = 0
        Me.rbAdjustments.ZColumnName = ""
        Me.rbAdjustments.ZControlId = 0
        Me.rbAdjustments.ZDatabaseValue = Nothing
        Me.rbAdjustments.ZFamily = 1
        Me.rbAdjustments.ZIsKey = False
        Me.rbAdjustments.ZSaveValue = Nothing
        Me.rbAdjustments.ZTableName = Nothing
        '
        'pbInsertPurpose
        '
        Me.pbInsertPurpose.Image = CType(resources.GetObject("pbInsertPurpose.Image"), System.Drawing.Image)
        Me.pbInsertPurpose.Location = New System.Drawing.Point(128, 448)
        Me.pbInsertPurpose.Name = "pbInsertPurpose"
        Me.pbInsertPurpose.Size = New System.Drawing.Size(32, 23)
        Me.pbInsertPurpose.TabIndex = 193
        Me.pbInsertPurpose.ZControlId = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.txtPlanComments)
        Me.TabPage1.Controls.Add(Me.SwLabel12)
        Me.TabPage1.Controls.Add(Me.txtPlanGoals)
        Me.TabPage1.Controls.Add(Me.SwLabel7)
        Me.TabPage1.Location = New System.Drawing.Point(4, 27)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(800, 521)
        Me.TabPage1.TabIndex = 1
        Me.TabPage1.Text = "Goals/Comments"
        '
        'txtPlanComments
        '
        Me.txtPlanComments.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPlanComments.BackColor = System.Drawing.Color.PapayaWhip
        Me.txtPlanComments.EnableSpellChecking = False
        Me.txtPlanComments.Location = New System.Drawing.Point(8, 232)
        Me.txtPlanComments.MaxLength = 100000
        Me.txtPlanComments.Multiline = True
        Me.txtPlanComments.Name = "txtPlanComments"
        Me.txtPlanComments.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtPlanComments.Size = New System.Drawing.Size(704, 281)
        Me.txtPlanComments.TabIndex = 170
        Me.txtPlanComments.Z_Val_FieldReference = Nothing
        Me.txtPlanComments.Z_Val_MaskEdit = ""
        Me.txtPlanComments.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtPlanComments.Z_Val_Required = False
        Me.txtPlanComments.Z_Val_ShowErrorIcon = False
        Me.txtPlanComments.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtPlanComments.Z_Val_ValidText = Nothing
        Me.txtPlanComments.ZColumnName = "Plan_Comments"
        Me.txtPlanComments.ZControlId = 0
        Me.txtPlanComments.ZDataType = Nothing
        Me.txtPlanComments.ZIsKey = False
        Me.txtPlanComments.ZNotesMiscKey = False
        Me.txtPlanComments.ZScreenPartId = 19
        Me.txtPlanComments.ZTableName = Nothing
        '
        'SwLabel12
        '
        Me.SwLabel12.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel12.Location = New System.Drawing.Point(8, 208)
        Me.SwLabel12.Name = "SwLabel12"
        Me.SwLabel12.Size = New System.Drawing.Size(600, 23)
        Me.SwLabel12.TabIndex = 169
        Me.SwLabel12.Text = "Additional Comments (Prints on Exams and SOAP's):"
        Me.SwLabel12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel12.ZControlId = 0
        '
        'txtPlanGoals
        '
        Me.txtPlanGoals.BackColor = System.Drawing.Color.PapayaWhip
        Me.txtPlanGoals.EnableSpellChecking = False
        Me.txtPlanGoals.Location = New System.Drawing.Point(8, 32)
        Me.txtPlanGoals.MaxLength = 100000
        Me.txtPlanGoals.Multiline = True
        Me.txtPlanGoals.Name = "txtPlanGoals"
        Me.txtPlanGoals.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtPlanGoals.Size = New System.Drawing.Size(704, 160)
        Me.txtPlanGoals.TabIndex = 168
        Me.txtPlanGoals.Z_Val_FieldReference = Nothing
        Me.txtPlanGoals.Z_Val_MaskEdit = ""
        Me.txtPlanGoals.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtPlanGoals.Z_Val_Required = False
        Me.txtPlanGoals.Z_Val_ShowErrorIcon = False
        Me.txtPlanGoals.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtPlanGoals.Z_Val_ValidText = Nothing
        Me.txtPlanGoals.ZColumnName = "Plan_goals"
        Me.txtPlanGoals.ZControlId = 0
        Me.txtPlanGoals.ZDataType = Nothing
        Me.txtPlanGoals.ZIsKey = False
        Me.txtPlanGoals.ZNotesMiscKey = False
        Me.txtPlanGoals.ZScreenPartId = 28
        Me.txtPlanGoals.ZTableName = Nothing
        '
        'SwLabel7
        '
        Me.SwLabel7.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel7.Location = New System.Drawing.Point(8, 8)
        Me.SwLabel7.Name = "SwLabel7"
        Me.SwLabel7.Size = New System.Drawing.Size(600, 23)
        Me.SwLabel7.TabIndex = 167
        Me.SwLabel7.Text = "Overall Goals of treatment (Information entered here prints only on the Exam Repo" & _
            "rts):"
        Me.SwLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel7.ZControlId = 0
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage3.Controls.Add(Me.cbWrapText)
        Me.TabPage3.Controls.Add(Me.pbAddFunctionalLimits)
        Me.TabPage3.Controls.Add(Me.cmbLongTermPeriod)
        Me.TabPage3.Controls.Add(Me.cmbShortTermPeriod)
        Me.TabPage3.Controls.Add(Me.txtShortTermDuration)
        Me.TabPage3.Controls.Add(Me.SwLabel14)
        Me.TabPage3.Controls.Add(Me.pbRemoveGoal)
        Me.TabPage3.Controls.Add(Me.pbAddGoal)
        Me.TabPage3.Controls.Add(Me.SwTextBox4)
        Me.TabPage3.Controls.Add(Me.fgGoals)
        Me.TabPage3.Controls.Add(Me.txtLongTermDuration)
        Me.TabPage3.Controls.Add(Me.SwLabel15)
        Me.TabPage3.Location = New System.Drawing.Point(4, 27)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(800, 521)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Detailed Goals"
        '
        'cbWrapText
        '
        Me.cbWrapText.BackColor = System.Drawing.Color.Transparent
        Me.cbWrapText.Location = New System.Drawing.Point(609, 54)
        Me.cbWrapText.Name = "cbWrapText"
        Me.cbWrapText.Size = New System.Drawing.Size(76, 24)
        Me.cbWrapText.TabIndex = 181
        Me.cbWrapText.Text = "Wrap"
        Me.cbWrapText.UseVisualStyleBackColor = False
        Me.cbWrapText.ZCheckedColor = 0
        Me.cbWrapText.ZColumnName = ""
        Me.cbWrapText.ZControlId = 0
        Me.cbWrapText.ZDatabaseValue = Nothing
        Me.cbWrapText.ZIsKey = False
        Me.cbWrapText.ZSaveValue = Nothing
        Me.cbWrapText.ZTableName = Nothing
        '
        'pbAddFunctionalLimits
        '
        Me.pbAddFunctionalLimits.Location = New System.Drawing.Point(8, 46)
        Me.pbAddFunctionalLimits.Name = "pbAddFunctionalLimits"
        Me.pbAddFunctionalLimits.Size = New System.Drawing.Size(232, 32)
        Me.pbAddFunctionalLimits.TabIndex = 180
        Me.pbAddFunctionalLimits.Text = "Add Functional Limitations"
        Me.pbAddFunctionalLimits.ZControlId = 0
        '
        'cmbLongTermPeriod
        '
        Me.cmbLongTermPeriod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLongTermPeriod.Location = New System.Drawing.Point(609, 16)
        Me.cmbLongTermPeriod.Name = "cmbLongTermPeriod"
        Me.cmbLongTermPeriod.Size = New System.Drawing.Size(92, 26)
        Me.cmbLongTermPeriod.TabIndex = 179
        Me.cmbLongTermPeriod.ZColumnName = "long_term_goal_period"
        Me.cmbLongTermPeriod.ZComboBoxId = -43
        Me.cmbLongTermPeriod.ZControlId = 0
        Me.cmbLongTermPeriod.ZDataType = Nothing
        Me.cmbLongTermPeriod.ZIsKey = False
        Me.cmbLongTermPeriod.ZTableName = Nothing
        '
        'cmbShortTermPeriod
        '
        Me.cmbShortTermPeriod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbShortTermPeriod.Location = New System.Drawing.Point(388, 16)
        Me.cmbShortTermPeriod.Name = "cmbShortTermPeriod"
        Me.cmbShortTermPeriod.Size = New System.Drawing.Size(92, 26)
        Me.cmbShortTermPeriod.TabIndex = 178
        Me.cmbShortTermPeriod.ZColumnName = "short_term_goal_period"
        Me.cmbShortTermPeriod.ZComboBoxId = -43
        Me.cmbShortTermPeriod.ZControlId = 0
        Me.cmbShortTermPeriod.ZDataType = Nothing
        Me.cmbShortTermPeriod.ZIsKey = False
        Me.cmbShortTermPeriod.ZTableName = Nothing
        '
        'txtShortTermDuration
        '
        Me.txtShortTermDuration.EnableSpellChecking = False
        Me.txtShortTermDuration.Location = New System.Drawing.Point(340, 16)
        Me.txtShortTermDuration.MaxLength = 3
        Me.txtShortTermDuration.Name = "txtShortTermDuration"
        Me.txtShortTermDuration.Size = New System.Drawing.Size(40, 24)
        Me.txtShortTermDuration.TabIndex = 71
        Me.txtShortTermDuration.Z_Val_FieldReference = Nothing
        Me.txtShortTermDuration.Z_Val_MaskEdit = ""
        Me.txtShortTermDuration.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtShortTermDuration.Z_Val_Required = False
        Me.txtShortTermDuration.Z_Val_ShowErrorIcon = False
        Me.txtShortTermDuration.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtShortTermDuration.Z_Val_ValidText = Nothing
        Me.txtShortTermDuration.ZColumnName = "short_term_goal_duration"
        Me.txtShortTermDuration.ZControlId = 0
        Me.txtShortTermDuration.ZDataType = "Number"
        Me.txtShortTermDuration.ZIsKey = False
        Me.txtShortTermDuration.ZNotesMiscKey = False
        Me.txtShortTermDuration.ZScreenPartId = 0
        Me.txtShortTermDuration.ZTableName = Nothing
        '
        'SwLabel14
        '
        Me.SwLabel14.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel14.Location = New System.Drawing.Point(256, 16)
        Me.SwLabel14.Name = "SwLabel14"
        Me.SwLabel14.Size = New System.Drawing.Size(88, 23)
        Me.SwLabel14.TabIndex = 70
        Me.SwLabel14.Text = "Short Term:"
        Me.SwLabel14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel14.ZControlId = 0
        '
        'pbRemoveGoal
        '
        Me.pbRemoveGoal.Location = New System.Drawing.Point(136, 8)
        Me.pbRemoveGoal.Name = "pbRemoveGoal"
        Me.pbRemoveGoal.Size = New System.Drawing.Size(104, 32)
        Me.pbRemoveGoal.TabIndex = 69
        Me.pbRemoveGoal.Text = "Remove"
        Me.pbRemoveGoal.ZControlId = 0
        '
        'pbAddGoal
        '
        Me.pbAddGoal.Location = New System.Drawing.Point(8, 8)
        Me.pbAddGoal.Name = "pbAddGoal"
        Me.pbAddGoal.Size = New System.Drawing.Size(104, 32)
        Me.pbAddGoal.TabIndex = 68
        Me.pbAddGoal.Text = "Add"
        Me.pbAddGoal.ZControlId = 0
        '
        'SwTextBox4
        '
        Me.SwTextBox4.BackColor = System.Drawing.Color.PapayaWhip
        Me.SwTextBox4.EnableSpellChecking = False
        Me.SwTextBox4.Location = New System.Drawing.Point(0, 456)
        Me.SwTextBox4.MaxLength = 2000
        Me.SwTextBox4.Multiline = True
        Me.SwTextBox4.Name = "SwTextBox4"
        Me.SwTextBox4.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SwTextBox4.Size = New System.Drawing.Size(797, 56)
        Me.SwTextBox4.TabIndex = 67
        Me.SwTextBox4.Z_Val_FieldReference = Nothing
        Me.SwTextBox4.Z_Val_MaskEdit = ""
        Me.SwTextBox4.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox4.Z_Val_Required = False
        Me.SwTextBox4.Z_Val_ShowErrorIcon = False
        Me.SwTextBox4.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox4.Z_Val_ValidText = Nothing
        Me.SwTextBox4.ZColumnName = "detail_goals_comment"
        Me.SwTextBox4.ZControlId = 0
        Me.SwTextBox4.ZDataType = Nothing
        Me.SwTextBox4.ZIsKey = False
        Me.SwTextBox4.ZNotesMiscKey = False
        Me.SwTextBox4.ZScreenPartId = 73
        Me.SwTextBox4.ZTableName = Nothing
        '
        'fgGoals
        '
        Me.fgGoals.AllowMerging = C1.Win.C1FlexGrid.AllowMergingEnum.Custom
        Me.fgGoals.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.fgGoals.ColumnInfo = resources.GetString("fgGoals.ColumnInfo")
        Me.fgGoals.ExtendLastCol = True
        Me.fgGoals.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fgGoals.Location = New System.Drawing.Point(0, 84)
        Me.fgGoals.Name = "fgGoals"
        Me.fgGoals.Rows.Count = 1
        Me.fgGoals.Rows.DefaultSize = 28
        Me.fgGoals.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.fgGoals.Size = New System.Drawing.Size(800, 364)
        Me.fgGoals.StyleInfo = resources.GetString("fgGoals.StyleInfo")
        Me.fgGoals.TabIndex = 66
        '
        'txtLongTermDuration
        '
        Me.txtLongTermDuration.EnableSpellChecking = False
        Me.txtLongTermDuration.Location = New System.Drawing.Point(565, 16)
        Me.txtLongTermDuration.MaxLength = 10
        Me.txtLongTermDuration.Name = "txtLongTermDuration"
        Me.txtLongTermDuration.Size = New System.Drawing.Size(38, 24)
        Me.txtLongTermDuration.TabIndex = 65
        Me.txtLongTermDuration.Z_Val_FieldReference = Nothing
        Me.txtLongTermDuration.Z_Val_MaskEdit = ""
        Me.txtLongTermDuration.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtLongTermDuration.Z_Val_Required = False
        Me.txtLongTermDuration.Z_Val_ShowErrorIcon = False
        Me.txtLongTermDuration.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtLongTermDuration.Z_Val_ValidText = Nothing
        Me.txtLongTermDuration.ZColumnName = "long_term_goal_duration"
        Me.txtLongTermDuration.ZControlId = 0
        Me.txtLongTermDuration.ZDataType = "Number"
        Me.txtLongTermDuration.ZIsKey = False
        Me.txtLongTermDuration.ZNotesMiscKey = False
        Me.txtLongTermDuration.ZScreenPartId = 0
        Me.txtLongTermDuration.ZTableName = Nothing
        '
        'SwLabel15
        '
        Me.SwLabel15.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel15.Location = New System.Drawing.Point(485, 16)
        Me.SwLabel15.Name = "SwLabel15"
        Me.SwLabel15.Size = New System.Drawing.Size(88, 23)
        Me.SwLabel15.TabIndex = 64
        Me.SwLabel15.Text = "Long Term:"
        Me.SwLabel15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel15.ZControlId = 0
        '
        'SOAPPlan2
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 17)
        Me.ClientSize = New System.Drawing.Size(808, 552)
        Me.Controls.Add(Me.SwTabControl1)
        Me.Name = "SOAPPlan2"
        Me.Text = "Plan"
        Me.ZScreenId = 73
        Me.ZTableName = "soap2"
        Me.Controls.SetChildIndex(Me.SwTabControl1, 0)
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel16.ResumeLayout(False)
        Me.SwPanel1.ResumeLayout(False)
        Me.SwPanel1.PerformLayout()
        Me.SwPanel2.ResumeLayout(False)
        Me.SwPanel2.PerformLayout()
        Me.SwPanel3.ResumeLayout(False)
        Me.SwPanel3.PerformLayout()
        Me.SwPanel4.ResumeLayout(False)
        CType(Me.fgSelectedTreatments, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SwPanel5.ResumeLayout(False)
        Me.SwTabControl1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.fgGoals, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
