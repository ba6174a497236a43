Option Strict Off
Option Explicit On
Partial Class QualityMeasures
  Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard
  'NOTE: The following procedure is required by the Windows Form Designer
  'It can be modified using the Windows Form Designer.  
  'Do not modify it using the code editor.
  <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(QualityMeasures))
    Me.TabControl1 = New Melralin.Solutions.swWindowControls.swTabControl
    Me.TabPage1 = New System.Windows.Forms.TabPage
    Me.SwGroupBox3 = New Melralin.Solutions.swWindowControls.swGroupBox
    Me.SwLabel32 = New Melralin.Solutions.swWindowControls.swLabel
    Me.txtBP = New Melralin.Solutions.swWindowControls.swTextBox
    Me.cmbBloodPressureExclusion = New Melralin.Solutions.swWindowControls.swComboBox
    Me.SwLabel27 = New Melralin.Solutions.swWindowControls.swLabel
    Me.cmbVisitType = New Melralin.Solutions.swWindowControls.swComboBox
    Me.lblVisitType = New Melralin.Solutions.swWindowControls.swLabel
    Me.SwGroupBox1 = New Melralin.Solutions.swWindowControls.swGroupBox
    Me.txtYearEnd = New Melralin.Solutions.swWindowControls.swTextBox
    Me.SwLabel31 = New Melralin.Solutions.swWindowControls.swLabel
    Me.txtYearStart = New Melralin.Solutions.swWindowControls.swTextBox
    Me.SwLabel30 = New Melralin.Solutions.swWindowControls.swLabel
    Me.txtSmokerPacks = New Melralin.Solutions.swWindowControls.swTextBox
    Me.SwLabel29 = New Melralin.Solutions.swWindowControls.swLabel
    Me.txtSnomed = New Melralin.Solutions.swWindowControls.swTextBox
    Me.txtSmoker = New Melralin.Solutions.swWindowControls.swTextBox
    Me.SwLabel28 = New Melralin.Solutions.swWindowControls.swLabel
    Me.SwLabel26 = New Melralin.Solutions.swWindowControls.swLabel
    Me.cmbTobaccoIntervention = New Melralin.Solutions.swWindowControls.swComboBox
    Me.SwLabel3 = New Melralin.Solutions.swWindowControls.swLabel
    Me.txtSnomedCt = New Melralin.Solutions.swWindowControls.swTextBox
    Me.txtSmokerRecode = New Melralin.Solutions.swWindowControls.swTextBox
    Me.cmbTobaccoException = New Melralin.Solutions.swWindowControls.swComboBox
    Me.SwLabel18 = New Melralin.Solutions.swWindowControls.swLabel
    Me.SwGroupBox2 = New Melralin.Solutions.swWindowControls.swGroupBox
    Me.bmiInfo = New Melralin.Solutions.swWindowControls.swLabel
    Me.txtWeight = New Melralin.Solutions.swWindowControls.swTextBox
    Me.txtHeight = New Melralin.Solutions.swWindowControls.swTextBox
    Me.cmbBMIAction = New Melralin.Solutions.swWindowControls.swComboBox
    Me.SwLabel2 = New Melralin.Solutions.swWindowControls.swLabel
    Me.cmbBMIException = New Melralin.Solutions.swWindowControls.swComboBox
    Me.SwLabel1 = New Melralin.Solutions.swWindowControls.swLabel
    Me.SwLabel16 = New Melralin.Solutions.swWindowControls.swLabel
    Me.txtBMI = New Melralin.Solutions.swWindowControls.swTextBox
    Me.SwLabel8 = New Melralin.Solutions.swWindowControls.swLabel
    Me.SwLabel5 = New Melralin.Solutions.swWindowControls.swLabel
    Me.TabPage4 = New System.Windows.Forms.TabPage
    Me.SwGroupBox4 = New Melralin.Solutions.swWindowControls.swGroupBox
    Me.SwLabel15 = New Melralin.Solutions.swWindowControls.swLabel
    Me.SwLabel14 = New Melralin.Solutions.swWindowControls.swLabel
    Me.dtpBedBoundEndDt = New Melralin.Solutions.swWindowControls.swDateTimePicker
    Me.SwLabel12 = New Melralin.Solutions.swWindowControls.swLabel
    Me.dtpBedBoundStartDt = New Melralin.Solutions.swWindowControls.swDateTimePicker
    Me.cmbFallRiskExclusion = New Melralin.Solutions.swWindowControls.swComboBox
    Me.SwLabel13 = New Melralin.Solutions.swWindowControls.swLabel
    Me.SwCheckBox1 = New Melralin.Solutions.swWindowControls.swCheckBox
    Me.SwGroupBox8 = New Melralin.Solutions.swWindowControls.swGroupBox
    Me.cmbPneumonia = New Melralin.Solutions.swWindowControls.swComboBox
    Me.SwLabel11 = New Melralin.Solutions.swWindowControls.swLabel
    Me.SwGroupBox9 = New Melralin.Solutions.swWindowControls.swGroupBox
    Me.cmbInfuenza = New Melralin.Solutions.swWindowControls.swComboBox
    Me.SwLabel24 = New Melralin.Solutions.swWindowControls.swLabel
    Me.cmbInfluenzaExclusion = New Melralin.Solutions.swWindowControls.swComboBox
    Me.SwLabel10 = New Melralin.Solutions.swWindowControls.swLabel
    Me.TabPage3 = New System.Windows.Forms.TabPage
    Me.SwGroupBox10 = New Melralin.Solutions.swWindowControls.swGroupBox
    Me.SwLabel21 = New Melralin.Solutions.swWindowControls.swLabel
    Me.SwCheckBox12 = New Melralin.Solutions.swWindowControls.swCheckBox
    Me.SwCheckBox8 = New Melralin.Solutions.swWindowControls.swCheckBox
    Me.cmbFootExceptions = New Melralin.Solutions.swWindowControls.swComboBox
    Me.SwLabel19 = New Melralin.Solutions.swWindowControls.swLabel
    Me.SwCheckBox6 = New Melralin.Solutions.swWindowControls.swCheckBox
    Me.SwGroupBox6 = New Melralin.Solutions.swWindowControls.swGroupBox
    Me.SwLabel9 = New Melralin.Solutions.swWindowControls.swLabel
    Me.cmbCurMedExceptions = New Melralin.Solutions.swWindowControls.swComboBox
    Me.SwLabel17 = New Melralin.Solutions.swWindowControls.swLabel
    Me.SwCheckBox3 = New Melralin.Solutions.swWindowControls.swCheckBox
    Me.SwGroupBox7 = New Melralin.Solutions.swWindowControls.swGroupBox
    Me.SwLabel25 = New Melralin.Solutions.swWindowControls.swLabel
    Me.cmbImagingStudyCode = New Melralin.Solutions.swWindowControls.swComboBox
    Me.SwLabel6 = New Melralin.Solutions.swWindowControls.swLabel
    Me.TabPage5 = New System.Windows.Forms.TabPage
    Me.dtpReferralReceivedDt = New Melralin.Solutions.swWindowControls.swDateTimePicker
    Me.pbRemoveReferral = New Melralin.Solutions.swWindowControls.swButton
    Me.pbUpdateReferral = New Melralin.Solutions.swWindowControls.swButton
    Me.fgPlan = New C1.Win.C1FlexGrid.C1FlexGrid
    Me.SwLabel23 = New Melralin.Solutions.swWindowControls.swLabel
    Me.cmbReferralCommReceived = New Melralin.Solutions.swWindowControls.swComboBox
    Me.SwLabel22 = New Melralin.Solutions.swWindowControls.swLabel
    Me.SwLabel20 = New Melralin.Solutions.swWindowControls.swLabel
    Me.TabPage2 = New System.Windows.Forms.TabPage
    Me.SwGroupBox5 = New Melralin.Solutions.swWindowControls.swGroupBox
    Me.SwLabel4 = New Melralin.Solutions.swWindowControls.swLabel
    Me.cbMeaslesVaccine = New Melralin.Solutions.swWindowControls.swCheckBox
    Me.cbRubellaVaccine = New Melralin.Solutions.swWindowControls.swCheckBox
    Me.cbMumpsVaccine = New Melralin.Solutions.swWindowControls.swCheckBox
    Me.SwCheckBox15 = New Melralin.Solutions.swWindowControls.swCheckBox
    Me.SwCheckBox16 = New Melralin.Solutions.swWindowControls.swCheckBox
    Me.SwCheckBox17 = New Melralin.Solutions.swWindowControls.swCheckBox
    Me.SwCheckBox18 = New Melralin.Solutions.swWindowControls.swCheckBox
    Me.SwCheckBox19 = New Melralin.Solutions.swWindowControls.swCheckBox
    Me.SwCheckBox14 = New Melralin.Solutions.swWindowControls.swCheckBox
    Me.SwCheckBox13 = New Melralin.Solutions.swWindowControls.swCheckBox
    Me.cbMMRVaccine = New Melralin.Solutions.swWindowControls.swCheckBox
    Me.SwCheckBox11 = New Melralin.Solutions.swWindowControls.swCheckBox
    Me.SwCheckBox10 = New Melralin.Solutions.swWindowControls.swCheckBox
    CType(Me.myDataset, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.TabControl1.SuspendLayout()
    Me.TabPage1.SuspendLayout()
    Me.SwGroupBox3.SuspendLayout()
    Me.SwGroupBox1.SuspendLayout()
    Me.SwGroupBox2.SuspendLayout()
    Me.TabPage4.SuspendLayout()
    Me.SwGroupBox4.SuspendLayout()
    Me.SwGroupBox8.SuspendLayout()
    Me.SwGroupBox9.SuspendLayout()
    Me.TabPage3.SuspendLayout()
    Me.SwGroupBox10.SuspendLayout()
    Me.SwGroupBox6.SuspendLayout()
    Me.SwGroupBox7.SuspendLayout()
    Me.TabPage5.SuspendLayout()
    CType(Me.fgPlan, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.TabPage2.SuspendLayout()
    Me.SwGroupBox5.SuspendLayout()
    Me.SuspendLayout()
    '
    'TabControl1
    '
    Me.TabControl1.Controls.Add(Me.TabPage1)
    Me.TabControl1.Controls.Add(Me.TabPage4)
    Me.TabControl1.Controls.Add(Me.TabPage3)
    Me.TabControl1.Controls.Add(Me.TabPage5)
    Me.TabControl1.Controls.Add(Me.TabPage2)
    Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
    Me.TabControl1.DrawMode = System.Windows.Forms.TabDrawMode.OwnerDrawFixed
    Me.TabControl1.Location = New System.Drawing.Point(0, 0)
    Me.TabControl1.Name = "TabControl1"
    Me.TabControl1.SelectedIndex = 0
    Me.TabControl1.Size = New System.Drawing.Size(870, 552)
    Me.TabControl1.TabIndex = 0
    '
    'TabPage1
    '
    Me.TabPage1.Controls.Add(Me.SwGroupBox3)
    Me.TabPage1.Controls.Add(Me.cmbVisitType)
    Me.TabPage1.Controls.Add(Me.lblVisitType)
    Me.TabPage1.Controls.Add(Me.SwGroupBox1)
    Me.TabPage1.Controls.Add(Me.SwGroupBox2)
    Me.TabPage1.Location = New System.Drawing.Point(4, 27)
    Me.TabPage1.Name = "TabPage1"
    Me.TabPage1.Size = New System.Drawing.Size(862, 521)
    Me.TabPage1.TabIndex = 0
    Me.TabPage1.Text = "Health"
    '
    'SwGroupBox3
    '
    Me.SwGroupBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
    Me.SwGroupBox3.BackColor = System.Drawing.SystemColors.Control
    Me.SwGroupBox3.Controls.Add(Me.SwLabel32)
    Me.SwGroupBox3.Controls.Add(Me.txtBP)
    Me.SwGroupBox3.Controls.Add(Me.cmbBloodPressureExclusion)
    Me.SwGroupBox3.Controls.Add(Me.SwLabel27)
    Me.SwGroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.SwGroupBox3.Location = New System.Drawing.Point(8, 415)
    Me.SwGroupBox3.Name = "SwGroupBox3"
    Me.SwGroupBox3.Size = New System.Drawing.Size(806, 101)
    Me.SwGroupBox3.TabIndex = 17
    Me.SwGroupBox3.TabStop = False
    Me.SwGroupBox3.Text = "Blood Pressure"
    '
    'SwLabel32
    '
    Me.SwLabel32.BackColor = System.Drawing.Color.Transparent
    Me.SwLabel32.Location = New System.Drawing.Point(14, 24)
    Me.SwLabel32.Name = "SwLabel32"
    Me.SwLabel32.Size = New System.Drawing.Size(118, 23)
    Me.SwLabel32.TabIndex = 23
    Me.SwLabel32.Text = "Blood Pressure:"
    Me.SwLabel32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.SwLabel32.ZControlId = CType(0, Long)
    '
    'txtBP
    '
    Me.txtBP.BackColor = System.Drawing.SystemColors.Control
    Me.txtBP.Location = New System.Drawing.Point(131, 23)
    Me.txtBP.MaxLength = 20
    Me.txtBP.Name = "txtBP"
    Me.txtBP.ReadOnly = True
    Me.txtBP.Size = New System.Drawing.Size(64, 24)
    Me.txtBP.TabIndex = 22
    Me.txtBP.Z_Val_FieldReference = Nothing
    Me.txtBP.Z_Val_MaskEdit = ""
    Me.txtBP.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
    Me.txtBP.Z_Val_Required = False
    Me.txtBP.Z_Val_ShowErrorIcon = False
    Me.txtBP.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
    Me.txtBP.Z_Val_ValidText = Nothing
    Me.txtBP.ZColumnName = ""
    Me.txtBP.ZControlId = CType(0, Long)
    Me.txtBP.ZDataType = Nothing
    Me.txtBP.ZIsKey = False
    Me.txtBP.ZNotesMiscKey = False
    Me.txtBP.ZScreenPartId = CType(0, Long)
    Me.txtBP.ZTableName = Nothing
    '
    'cmbBloodPressureExclusion
    '
    Me.cmbBloodPressureExclusion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cmbBloodPressureExclusion.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cmbBloodPressureExclusion.Location = New System.Drawing.Point(131, 54)
    Me.cmbBloodPressureExclusion.Name = "cmbBloodPressureExclusion"
    Me.cmbBloodPressureExclusion.Size = New System.Drawing.Size(596, 33)
    Me.cmbBloodPressureExclusion.TabIndex = 1
    Me.cmbBloodPressureExclusion.ZColumnName = "blood_pressure_exclusion"
    Me.cmbBloodPressureExclusion.ZComboBoxId = CType(75, Long)
    Me.cmbBloodPressureExclusion.ZControlId = CType(0, Long)
    Me.cmbBloodPressureExclusion.ZDataType = Nothing
    Me.cmbBloodPressureExclusion.ZIsKey = False
    Me.cmbBloodPressureExclusion.ZTableName = Nothing
    '
    'SwLabel27
    '
    Me.SwLabel27.BackColor = System.Drawing.Color.Transparent
    Me.SwLabel27.Location = New System.Drawing.Point(14, 60)
    Me.SwLabel27.Name = "SwLabel27"
    Me.SwLabel27.Size = New System.Drawing.Size(100, 23)
    Me.SwLabel27.TabIndex = 0
    Me.SwLabel27.Text = "Exclusion:"
    Me.SwLabel27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.SwLabel27.ZControlId = CType(0, Long)
    '
    'cmbVisitType
    '
    Me.cmbVisitType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cmbVisitType.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cmbVisitType.Location = New System.Drawing.Point(139, 12)
    Me.cmbVisitType.Name = "cmbVisitType"
    Me.cmbVisitType.Size = New System.Drawing.Size(626, 33)
    Me.cmbVisitType.TabIndex = 16
    Me.cmbVisitType.ZColumnName = "snomed_visit_type_id"
    Me.cmbVisitType.ZComboBoxId = CType(61, Long)
    Me.cmbVisitType.ZControlId = CType(0, Long)
    Me.cmbVisitType.ZDataType = Nothing
    Me.cmbVisitType.ZIsKey = False
    Me.cmbVisitType.ZTableName = Nothing
    '
    'lblVisitType
    '
    Me.lblVisitType.BackColor = System.Drawing.Color.Transparent
    Me.lblVisitType.Location = New System.Drawing.Point(16, 18)
    Me.lblVisitType.Name = "lblVisitType"
    Me.lblVisitType.Size = New System.Drawing.Size(100, 23)
    Me.lblVisitType.TabIndex = 15
    Me.lblVisitType.Text = "Visit Type:"
    Me.lblVisitType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.lblVisitType.ZControlId = CType(0, Long)
    '
    'SwGroupBox1
    '
    Me.SwGroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
    Me.SwGroupBox1.BackColor = System.Drawing.SystemColors.Control
    Me.SwGroupBox1.Controls.Add(Me.txtYearEnd)
    Me.SwGroupBox1.Controls.Add(Me.SwLabel31)
    Me.SwGroupBox1.Controls.Add(Me.txtYearStart)
    Me.SwGroupBox1.Controls.Add(Me.SwLabel30)
    Me.SwGroupBox1.Controls.Add(Me.txtSmokerPacks)
    Me.SwGroupBox1.Controls.Add(Me.SwLabel29)
    Me.SwGroupBox1.Controls.Add(Me.txtSnomed)
    Me.SwGroupBox1.Controls.Add(Me.txtSmoker)
    Me.SwGroupBox1.Controls.Add(Me.SwLabel28)
    Me.SwGroupBox1.Controls.Add(Me.SwLabel26)
    Me.SwGroupBox1.Controls.Add(Me.cmbTobaccoIntervention)
    Me.SwGroupBox1.Controls.Add(Me.SwLabel3)
    Me.SwGroupBox1.Controls.Add(Me.txtSnomedCt)
    Me.SwGroupBox1.Controls.Add(Me.txtSmokerRecode)
    Me.SwGroupBox1.Controls.Add(Me.cmbTobaccoException)
    Me.SwGroupBox1.Controls.Add(Me.SwLabel18)
    Me.SwGroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.SwGroupBox1.Location = New System.Drawing.Point(8, 232)
    Me.SwGroupBox1.Name = "SwGroupBox1"
    Me.SwGroupBox1.Size = New System.Drawing.Size(806, 177)
    Me.SwGroupBox1.TabIndex = 2
    Me.SwGroupBox1.TabStop = False
    Me.SwGroupBox1.Text = "Smoking Assessment"
    '
    'txtYearEnd
    '
    Me.txtYearEnd.BackColor = System.Drawing.SystemColors.Control
    Me.txtYearEnd.Location = New System.Drawing.Point(656, 54)
    Me.txtYearEnd.MaxLength = 20
    Me.txtYearEnd.Name = "txtYearEnd"
    Me.txtYearEnd.ReadOnly = True
    Me.txtYearEnd.Size = New System.Drawing.Size(70, 24)
    Me.txtYearEnd.TabIndex = 18
    Me.txtYearEnd.Z_Val_FieldReference = Nothing
    Me.txtYearEnd.Z_Val_MaskEdit = ""
    Me.txtYearEnd.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
    Me.txtYearEnd.Z_Val_Required = False
    Me.txtYearEnd.Z_Val_ShowErrorIcon = False
    Me.txtYearEnd.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
    Me.txtYearEnd.Z_Val_ValidText = Nothing
    Me.txtYearEnd.ZColumnName = ""
    Me.txtYearEnd.ZControlId = CType(0, Long)
    Me.txtYearEnd.ZDataType = Nothing
    Me.txtYearEnd.ZIsKey = False
    Me.txtYearEnd.ZNotesMiscKey = False
    Me.txtYearEnd.ZScreenPartId = CType(0, Long)
    Me.txtYearEnd.ZTableName = Nothing
    '
    'SwLabel31
    '
    Me.SwLabel31.BackColor = System.Drawing.Color.Transparent
    Me.SwLabel31.Location = New System.Drawing.Point(571, 54)
    Me.SwLabel31.Name = "SwLabel31"
    Me.SwLabel31.Size = New System.Drawing.Size(79, 23)
    Me.SwLabel31.TabIndex = 17
    Me.SwLabel31.Text = "Year End:"
    Me.SwLabel31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.SwLabel31.ZControlId = CType(0, Long)
    '
    'txtYearStart
    '
    Me.txtYearStart.BackColor = System.Drawing.SystemColors.Control
    Me.txtYearStart.Location = New System.Drawing.Point(492, 53)
    Me.txtYearStart.MaxLength = 20
    Me.txtYearStart.Name = "txtYearStart"
    Me.txtYearStart.ReadOnly = True
    Me.txtYearStart.Size = New System.Drawing.Size(60, 24)
    Me.txtYearStart.TabIndex = 16
    Me.txtYearStart.Z_Val_FieldReference = Nothing
    Me.txtYearStart.Z_Val_MaskEdit = ""
    Me.txtYearStart.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
    Me.txtYearStart.Z_Val_Required = False
    Me.txtYearStart.Z_Val_ShowErrorIcon = False
    Me.txtYearStart.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
    Me.txtYearStart.Z_Val_ValidText = Nothing
    Me.txtYearStart.ZColumnName = ""
    Me.txtYearStart.ZControlId = CType(0, Long)
    Me.txtYearStart.ZDataType = Nothing
    Me.txtYearStart.ZIsKey = False
    Me.txtYearStart.ZNotesMiscKey = False
    Me.txtYearStart.ZScreenPartId = CType(0, Long)
    Me.txtYearStart.ZTableName = Nothing
    '
    'SwLabel30
    '
    Me.SwLabel30.BackColor = System.Drawing.Color.Transparent
    Me.SwLabel30.Location = New System.Drawing.Point(405, 50)
    Me.SwLabel30.Name = "SwLabel30"
    Me.SwLabel30.Size = New System.Drawing.Size(79, 23)
    Me.SwLabel30.TabIndex = 15
    Me.SwLabel30.Text = "Year Start:"
    Me.SwLabel30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.SwLabel30.ZControlId = CType(0, Long)
    '
    'txtSmokerPacks
    '
    Me.txtSmokerPacks.BackColor = System.Drawing.SystemColors.Control
    Me.txtSmokerPacks.Location = New System.Drawing.Point(131, 52)
    Me.txtSmokerPacks.MaxLength = 20
    Me.txtSmokerPacks.Name = "txtSmokerPacks"
    Me.txtSmokerPacks.ReadOnly = True
    Me.txtSmokerPacks.Size = New System.Drawing.Size(234, 24)
    Me.txtSmokerPacks.TabIndex = 14
    Me.txtSmokerPacks.Z_Val_FieldReference = Nothing
    Me.txtSmokerPacks.Z_Val_MaskEdit = ""
    Me.txtSmokerPacks.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
    Me.txtSmokerPacks.Z_Val_Required = False
    Me.txtSmokerPacks.Z_Val_ShowErrorIcon = False
    Me.txtSmokerPacks.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
    Me.txtSmokerPacks.Z_Val_ValidText = Nothing
    Me.txtSmokerPacks.ZColumnName = ""
    Me.txtSmokerPacks.ZControlId = CType(0, Long)
    Me.txtSmokerPacks.ZDataType = Nothing
    Me.txtSmokerPacks.ZIsKey = False
    Me.txtSmokerPacks.ZNotesMiscKey = False
    Me.txtSmokerPacks.ZScreenPartId = CType(0, Long)
    Me.txtSmokerPacks.ZTableName = Nothing
    '
    'SwLabel29
    '
    Me.SwLabel29.BackColor = System.Drawing.Color.Transparent
    Me.SwLabel29.Location = New System.Drawing.Point(14, 49)
    Me.SwLabel29.Name = "SwLabel29"
    Me.SwLabel29.Size = New System.Drawing.Size(100, 23)
    Me.SwLabel29.TabIndex = 13
    Me.SwLabel29.Text = "Packs a Day:"
    Me.SwLabel29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.SwLabel29.ZControlId = CType(0, Long)
    '
    'txtSnomed
    '
    Me.txtSnomed.BackColor = System.Drawing.SystemColors.Control
    Me.txtSnomed.Location = New System.Drawing.Point(492, 23)
    Me.txtSnomed.MaxLength = 20
    Me.txtSnomed.Name = "txtSnomed"
    Me.txtSnomed.ReadOnly = True
    Me.txtSnomed.Size = New System.Drawing.Size(234, 24)
    Me.txtSnomed.TabIndex = 12
    Me.txtSnomed.Z_Val_FieldReference = Nothing
    Me.txtSnomed.Z_Val_MaskEdit = ""
    Me.txtSnomed.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
    Me.txtSnomed.Z_Val_Required = False
    Me.txtSnomed.Z_Val_ShowErrorIcon = False
    Me.txtSnomed.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
    Me.txtSnomed.Z_Val_ValidText = Nothing
    Me.txtSnomed.ZColumnName = ""
    Me.txtSnomed.ZControlId = CType(0, Long)
    Me.txtSnomed.ZDataType = Nothing
    Me.txtSnomed.ZIsKey = False
    Me.txtSnomed.ZNotesMiscKey = False
    Me.txtSnomed.ZScreenPartId = CType(0, Long)
    Me.txtSnomed.ZTableName = Nothing
    '
    'txtSmoker
    '
    Me.txtSmoker.BackColor = System.Drawing.SystemColors.Control
    Me.txtSmoker.Location = New System.Drawing.Point(131, 23)
    Me.txtSmoker.MaxLength = 20
    Me.txtSmoker.Name = "txtSmoker"
    Me.txtSmoker.ReadOnly = True
    Me.txtSmoker.Size = New System.Drawing.Size(234, 24)
    Me.txtSmoker.TabIndex = 11
    Me.txtSmoker.Z_Val_FieldReference = Nothing
    Me.txtSmoker.Z_Val_MaskEdit = ""
    Me.txtSmoker.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
    Me.txtSmoker.Z_Val_Required = False
    Me.txtSmoker.Z_Val_ShowErrorIcon = False
    Me.txtSmoker.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
    Me.txtSmoker.Z_Val_ValidText = Nothing
    Me.txtSmoker.ZColumnName = ""
    Me.txtSmoker.ZControlId = CType(0, Long)
    Me.txtSmoker.ZDataType = Nothing
    Me.txtSmoker.ZIsKey = False
    Me.txtSmoker.ZNotesMiscKey = False
    Me.txtSmoker.ZScreenPartId = CType(0, Long)
    Me.txtSmoker.ZTableName = Nothing
    '
    'SwLabel28
    '
    Me.SwLabel28.BackColor = System.Drawing.Color.Transparent
    Me.SwLabel28.Location = New System.Drawing.Point(407, 20)
    Me.SwLabel28.Name = "SwLabel28"
    Me.SwLabel28.Size = New System.Drawing.Size(100, 23)
    Me.SwLabel28.TabIndex = 10
    Me.SwLabel28.Text = "Snomed:"
    Me.SwLabel28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.SwLabel28.ZControlId = CType(0, Long)
    '
    'SwLabel26
    '
    Me.SwLabel26.BackColor = System.Drawing.Color.Transparent
    Me.SwLabel26.Location = New System.Drawing.Point(14, 20)
    Me.SwLabel26.Name = "SwLabel26"
    Me.SwLabel26.Size = New System.Drawing.Size(100, 23)
    Me.SwLabel26.TabIndex = 9
    Me.SwLabel26.Text = "Status:"
    Me.SwLabel26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.SwLabel26.ZControlId = CType(0, Long)
    '
    'cmbTobaccoIntervention
    '
    Me.cmbTobaccoIntervention.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cmbTobaccoIntervention.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cmbTobaccoIntervention.Location = New System.Drawing.Point(131, 83)
    Me.cmbTobaccoIntervention.Name = "cmbTobaccoIntervention"
    Me.cmbTobaccoIntervention.Size = New System.Drawing.Size(596, 33)
    Me.cmbTobaccoIntervention.TabIndex = 8
    Me.cmbTobaccoIntervention.ZColumnName = "tobacco_intervention_code"
    Me.cmbTobaccoIntervention.ZComboBoxId = CType(70, Long)
    Me.cmbTobaccoIntervention.ZControlId = CType(0, Long)
    Me.cmbTobaccoIntervention.ZDataType = Nothing
    Me.cmbTobaccoIntervention.ZIsKey = False
    Me.cmbTobaccoIntervention.ZTableName = Nothing
    '
    'SwLabel3
    '
    Me.SwLabel3.BackColor = System.Drawing.Color.Transparent
    Me.SwLabel3.Location = New System.Drawing.Point(14, 88)
    Me.SwLabel3.Name = "SwLabel3"
    Me.SwLabel3.Size = New System.Drawing.Size(100, 23)
    Me.SwLabel3.TabIndex = 7
    Me.SwLabel3.Text = "Intervention:"
    Me.SwLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.SwLabel3.ZControlId = CType(0, Long)
    '
    'txtSnomedCt
    '
    Me.txtSnomedCt.Enabled = False
    Me.txtSnomedCt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtSnomedCt.Location = New System.Drawing.Point(454, 83)
    Me.txtSnomedCt.MaxLength = 50
    Me.txtSnomedCt.Name = "txtSnomedCt"
    Me.txtSnomedCt.Size = New System.Drawing.Size(211, 24)
    Me.txtSnomedCt.TabIndex = 6
    Me.txtSnomedCt.Z_Val_FieldReference = Nothing
    Me.txtSnomedCt.Z_Val_MaskEdit = ""
    Me.txtSnomedCt.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
    Me.txtSnomedCt.Z_Val_Required = False
    Me.txtSnomedCt.Z_Val_ShowErrorIcon = False
    Me.txtSnomedCt.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
    Me.txtSnomedCt.Z_Val_ValidText = Nothing
    Me.txtSnomedCt.ZColumnName = "snomed_ct_id"
    Me.txtSnomedCt.ZControlId = CType(0, Long)
    Me.txtSnomedCt.ZDataType = "BigInt"
    Me.txtSnomedCt.ZIsKey = False
    Me.txtSnomedCt.ZNotesMiscKey = False
    Me.txtSnomedCt.ZScreenPartId = CType(0, Long)
    Me.txtSnomedCt.ZTableName = Nothing
    '
    'txtSmokerRecode
    '
    Me.txtSmokerRecode.Enabled = False
    Me.txtSmokerRecode.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtSmokerRecode.Location = New System.Drawing.Point(430, 83)
    Me.txtSmokerRecode.MaxLength = 50
    Me.txtSmokerRecode.Name = "txtSmokerRecode"
    Me.txtSmokerRecode.Size = New System.Drawing.Size(211, 24)
    Me.txtSmokerRecode.TabIndex = 2
    Me.txtSmokerRecode.Z_Val_FieldReference = Nothing
    Me.txtSmokerRecode.Z_Val_MaskEdit = ""
    Me.txtSmokerRecode.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
    Me.txtSmokerRecode.Z_Val_Required = False
    Me.txtSmokerRecode.Z_Val_ShowErrorIcon = False
    Me.txtSmokerRecode.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
    Me.txtSmokerRecode.Z_Val_ValidText = Nothing
    Me.txtSmokerRecode.ZColumnName = "smoker_recode"
    Me.txtSmokerRecode.ZControlId = CType(0, Long)
    Me.txtSmokerRecode.ZDataType = Nothing
    Me.txtSmokerRecode.ZIsKey = False
    Me.txtSmokerRecode.ZNotesMiscKey = False
    Me.txtSmokerRecode.ZScreenPartId = CType(0, Long)
    Me.txtSmokerRecode.ZTableName = Nothing
    '
    'cmbTobaccoException
    '
    Me.cmbTobaccoException.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cmbTobaccoException.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cmbTobaccoException.Location = New System.Drawing.Point(131, 128)
    Me.cmbTobaccoException.Name = "cmbTobaccoException"
    Me.cmbTobaccoException.Size = New System.Drawing.Size(596, 33)
    Me.cmbTobaccoException.TabIndex = 1
    Me.cmbTobaccoException.ZColumnName = "tobacco_exception_code"
    Me.cmbTobaccoException.ZComboBoxId = CType(71, Long)
    Me.cmbTobaccoException.ZControlId = CType(0, Long)
    Me.cmbTobaccoException.ZDataType = Nothing
    Me.cmbTobaccoException.ZIsKey = False
    Me.cmbTobaccoException.ZTableName = Nothing
    '
    'SwLabel18
    '
    Me.SwLabel18.BackColor = System.Drawing.Color.Transparent
    Me.SwLabel18.Location = New System.Drawing.Point(14, 134)
    Me.SwLabel18.Name = "SwLabel18"
    Me.SwLabel18.Size = New System.Drawing.Size(100, 23)
    Me.SwLabel18.TabIndex = 0
    Me.SwLabel18.Text = "Exception:"
    Me.SwLabel18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.SwLabel18.ZControlId = CType(0, Long)
    '
    'SwGroupBox2
    '
    Me.SwGroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.SwGroupBox2.BackColor = System.Drawing.SystemColors.Control
    Me.SwGroupBox2.Controls.Add(Me.bmiInfo)
    Me.SwGroupBox2.Controls.Add(Me.txtWeight)
    Me.SwGroupBox2.Controls.Add(Me.txtHeight)
    Me.SwGroupBox2.Controls.Add(Me.cmbBMIAction)
    Me.SwGroupBox2.Controls.Add(Me.SwLabel2)
    Me.SwGroupBox2.Controls.Add(Me.cmbBMIException)
    Me.SwGroupBox2.Controls.Add(Me.SwLabel1)
    Me.SwGroupBox2.Controls.Add(Me.SwLabel16)
    Me.SwGroupBox2.Controls.Add(Me.txtBMI)
    Me.SwGroupBox2.Controls.Add(Me.SwLabel8)
    Me.SwGroupBox2.Controls.Add(Me.SwLabel5)
    Me.SwGroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.SwGroupBox2.Location = New System.Drawing.Point(8, 27)
    Me.SwGroupBox2.Name = "SwGroupBox2"
    Me.SwGroupBox2.Size = New System.Drawing.Size(806, 196)
    Me.SwGroupBox2.TabIndex = 0
    Me.SwGroupBox2.TabStop = False
    Me.SwGroupBox2.Text = "Weight Assessment"
    '
    'bmiInfo
    '
    Me.bmiInfo.BackColor = System.Drawing.Color.Transparent
    Me.bmiInfo.ForeColor = System.Drawing.Color.Red
    Me.bmiInfo.Location = New System.Drawing.Point(201, 65)
    Me.bmiInfo.Name = "bmiInfo"
    Me.bmiInfo.Size = New System.Drawing.Size(271, 23)
    Me.bmiInfo.TabIndex = 22
    Me.bmiInfo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.bmiInfo.ZControlId = CType(0, Long)
    '
    'txtWeight
    '
    Me.txtWeight.BackColor = System.Drawing.SystemColors.Control
    Me.txtWeight.Location = New System.Drawing.Point(131, 24)
    Me.txtWeight.MaxLength = 20
    Me.txtWeight.Name = "txtWeight"
    Me.txtWeight.ReadOnly = True
    Me.txtWeight.Size = New System.Drawing.Size(64, 24)
    Me.txtWeight.TabIndex = 21
    Me.txtWeight.Z_Val_FieldReference = Nothing
    Me.txtWeight.Z_Val_MaskEdit = ""
    Me.txtWeight.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
    Me.txtWeight.Z_Val_Required = False
    Me.txtWeight.Z_Val_ShowErrorIcon = False
    Me.txtWeight.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
    Me.txtWeight.Z_Val_ValidText = Nothing
    Me.txtWeight.ZColumnName = ""
    Me.txtWeight.ZControlId = CType(0, Long)
    Me.txtWeight.ZDataType = Nothing
    Me.txtWeight.ZIsKey = False
    Me.txtWeight.ZNotesMiscKey = False
    Me.txtWeight.ZScreenPartId = CType(0, Long)
    Me.txtWeight.ZTableName = Nothing
    '
    'txtHeight
    '
    Me.txtHeight.BackColor = System.Drawing.SystemColors.Control
    Me.txtHeight.Location = New System.Drawing.Point(359, 25)
    Me.txtHeight.MaxLength = 20
    Me.txtHeight.Name = "txtHeight"
    Me.txtHeight.ReadOnly = True
    Me.txtHeight.Size = New System.Drawing.Size(64, 24)
    Me.txtHeight.TabIndex = 20
    Me.txtHeight.Z_Val_FieldReference = Nothing
    Me.txtHeight.Z_Val_MaskEdit = ""
    Me.txtHeight.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
    Me.txtHeight.Z_Val_Required = False
    Me.txtHeight.Z_Val_ShowErrorIcon = False
    Me.txtHeight.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
    Me.txtHeight.Z_Val_ValidText = Nothing
    Me.txtHeight.ZColumnName = ""
    Me.txtHeight.ZControlId = CType(0, Long)
    Me.txtHeight.ZDataType = Nothing
    Me.txtHeight.ZIsKey = False
    Me.txtHeight.ZNotesMiscKey = False
    Me.txtHeight.ZScreenPartId = CType(0, Long)
    Me.txtHeight.ZTableName = Nothing
    '
    'cmbBMIAction
    '
    Me.cmbBMIAction.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cmbBMIAction.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cmbBMIAction.Location = New System.Drawing.Point(131, 107)
    Me.cmbBMIAction.Name = "cmbBMIAction"
    Me.cmbBMIAction.Size = New System.Drawing.Size(596, 33)
    Me.cmbBMIAction.TabIndex = 19
    Me.cmbBMIAction.ZColumnName = "bmi_action_code"
    Me.cmbBMIAction.ZComboBoxId = CType(72, Long)
    Me.cmbBMIAction.ZControlId = CType(0, Long)
    Me.cmbBMIAction.ZDataType = Nothing
    Me.cmbBMIAction.ZIsKey = False
    Me.cmbBMIAction.ZTableName = Nothing
    '
    'SwLabel2
    '
    Me.SwLabel2.BackColor = System.Drawing.Color.Transparent
    Me.SwLabel2.Location = New System.Drawing.Point(8, 115)
    Me.SwLabel2.Name = "SwLabel2"
    Me.SwLabel2.Size = New System.Drawing.Size(100, 23)
    Me.SwLabel2.TabIndex = 18
    Me.SwLabel2.Text = "Action:"
    Me.SwLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.SwLabel2.ZControlId = CType(0, Long)
    '
    'cmbBMIException
    '
    Me.cmbBMIException.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cmbBMIException.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cmbBMIException.Location = New System.Drawing.Point(131, 147)
    Me.cmbBMIException.Name = "cmbBMIException"
    Me.cmbBMIException.Size = New System.Drawing.Size(596, 33)
    Me.cmbBMIException.TabIndex = 14
    Me.cmbBMIException.ZColumnName = "bmi_exception_code"
    Me.cmbBMIException.ZComboBoxId = CType(73, Long)
    Me.cmbBMIException.ZControlId = CType(0, Long)
    Me.cmbBMIException.ZDataType = Nothing
    Me.cmbBMIException.ZIsKey = False
    Me.cmbBMIException.ZTableName = Nothing
    '
    'SwLabel1
    '
    Me.SwLabel1.BackColor = System.Drawing.Color.Transparent
    Me.SwLabel1.Location = New System.Drawing.Point(8, 155)
    Me.SwLabel1.Name = "SwLabel1"
    Me.SwLabel1.Size = New System.Drawing.Size(100, 23)
    Me.SwLabel1.TabIndex = 13
    Me.SwLabel1.Text = "Exclusion:"
    Me.SwLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.SwLabel1.ZControlId = CType(0, Long)
    '
    'SwLabel16
    '
    Me.SwLabel16.BackColor = System.Drawing.Color.Transparent
    Me.SwLabel16.Location = New System.Drawing.Point(8, 64)
    Me.SwLabel16.Name = "SwLabel16"
    Me.SwLabel16.Size = New System.Drawing.Size(100, 23)
    Me.SwLabel16.TabIndex = 7
    Me.SwLabel16.Text = "BMI:"
    Me.SwLabel16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.SwLabel16.ZControlId = CType(0, Long)
    '
    'txtBMI
    '
    Me.txtBMI.BackColor = System.Drawing.SystemColors.Control
    Me.txtBMI.Location = New System.Drawing.Point(131, 64)
    Me.txtBMI.MaxLength = 20
    Me.txtBMI.Name = "txtBMI"
    Me.txtBMI.ReadOnly = True
    Me.txtBMI.Size = New System.Drawing.Size(64, 24)
    Me.txtBMI.TabIndex = 8
    Me.txtBMI.Z_Val_FieldReference = Nothing
    Me.txtBMI.Z_Val_MaskEdit = ""
    Me.txtBMI.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
    Me.txtBMI.Z_Val_Required = False
    Me.txtBMI.Z_Val_ShowErrorIcon = False
    Me.txtBMI.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
    Me.txtBMI.Z_Val_ValidText = Nothing
    Me.txtBMI.ZColumnName = ""
    Me.txtBMI.ZControlId = CType(0, Long)
    Me.txtBMI.ZDataType = Nothing
    Me.txtBMI.ZIsKey = False
    Me.txtBMI.ZNotesMiscKey = False
    Me.txtBMI.ZScreenPartId = CType(0, Long)
    Me.txtBMI.ZTableName = Nothing
    '
    'SwLabel8
    '
    Me.SwLabel8.BackColor = System.Drawing.Color.Transparent
    Me.SwLabel8.Location = New System.Drawing.Point(8, 24)
    Me.SwLabel8.Name = "SwLabel8"
    Me.SwLabel8.Size = New System.Drawing.Size(72, 23)
    Me.SwLabel8.TabIndex = 0
    Me.SwLabel8.Text = "Weight:"
    Me.SwLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.SwLabel8.ZControlId = CType(0, Long)
    '
    'SwLabel5
    '
    Me.SwLabel5.BackColor = System.Drawing.Color.Transparent
    Me.SwLabel5.Location = New System.Drawing.Point(235, 25)
    Me.SwLabel5.Name = "SwLabel5"
    Me.SwLabel5.Size = New System.Drawing.Size(116, 23)
    Me.SwLabel5.TabIndex = 2
    Me.SwLabel5.Text = "Height/Length:"
    Me.SwLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.SwLabel5.ZControlId = CType(0, Long)
    '
    'TabPage4
    '
    Me.TabPage4.Controls.Add(Me.SwGroupBox4)
    Me.TabPage4.Controls.Add(Me.SwGroupBox8)
    Me.TabPage4.Controls.Add(Me.SwGroupBox9)
    Me.TabPage4.Location = New System.Drawing.Point(4, 27)
    Me.TabPage4.Name = "TabPage4"
    Me.TabPage4.Size = New System.Drawing.Size(862, 521)
    Me.TabPage4.TabIndex = 3
    Me.TabPage4.Text = "Influenza, Vaccination, Fall Risk   "
    '
    'SwGroupBox4
    '
    Me.SwGroupBox4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.SwGroupBox4.BackColor = System.Drawing.SystemColors.Control
    Me.SwGroupBox4.Controls.Add(Me.SwLabel15)
    Me.SwGroupBox4.Controls.Add(Me.SwLabel14)
    Me.SwGroupBox4.Controls.Add(Me.dtpBedBoundEndDt)
    Me.SwGroupBox4.Controls.Add(Me.SwLabel12)
    Me.SwGroupBox4.Controls.Add(Me.dtpBedBoundStartDt)
    Me.SwGroupBox4.Controls.Add(Me.cmbFallRiskExclusion)
    Me.SwGroupBox4.Controls.Add(Me.SwLabel13)
    Me.SwGroupBox4.Controls.Add(Me.SwCheckBox1)
    Me.SwGroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.SwGroupBox4.Location = New System.Drawing.Point(8, 277)
    Me.SwGroupBox4.Name = "SwGroupBox4"
    Me.SwGroupBox4.Size = New System.Drawing.Size(762, 184)
    Me.SwGroupBox4.TabIndex = 2
    Me.SwGroupBox4.TabStop = False
    Me.SwGroupBox4.Text = "Screening for future fall risk"
    '
    'SwLabel15
    '
    Me.SwLabel15.BackColor = System.Drawing.Color.Transparent
    Me.SwLabel15.Location = New System.Drawing.Point(8, 99)
    Me.SwLabel15.Name = "SwLabel15"
    Me.SwLabel15.Size = New System.Drawing.Size(100, 23)
    Me.SwLabel15.TabIndex = 15
    Me.SwLabel15.Text = "Bed Bound:"
    Me.SwLabel15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.SwLabel15.ZControlId = CType(0, Long)
    '
    'SwLabel14
    '
    Me.SwLabel14.BackColor = System.Drawing.Color.Transparent
    Me.SwLabel14.Location = New System.Drawing.Point(35, 151)
    Me.SwLabel14.Name = "SwLabel14"
    Me.SwLabel14.Size = New System.Drawing.Size(80, 23)
    Me.SwLabel14.TabIndex = 14
    Me.SwLabel14.Text = "End Date:"
    Me.SwLabel14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.SwLabel14.ZControlId = CType(0, Long)
    '
    'dtpBedBoundEndDt
    '
    Me.dtpBedBoundEndDt.Checked = False
    Me.dtpBedBoundEndDt.CustomFormat = "No Value"
    Me.dtpBedBoundEndDt.Format = System.Windows.Forms.DateTimePickerFormat.Custom
    Me.dtpBedBoundEndDt.Location = New System.Drawing.Point(120, 151)
    Me.dtpBedBoundEndDt.MinDate = New Date(1800, 1, 1, 0, 0, 0, 0)
    Me.dtpBedBoundEndDt.Name = "dtpBedBoundEndDt"
    Me.dtpBedBoundEndDt.ShowCheckBox = True
    Me.dtpBedBoundEndDt.Size = New System.Drawing.Size(335, 24)
    Me.dtpBedBoundEndDt.TabIndex = 13
    Me.dtpBedBoundEndDt.Value = New Date(1800, 1, 1, 0, 0, 0, 0)
    Me.dtpBedBoundEndDt.ZColumnName = "bed_bound_end_dt"
    Me.dtpBedBoundEndDt.ZControlId = CType(0, Long)
    Me.dtpBedBoundEndDt.ZIsKey = False
    Me.dtpBedBoundEndDt.ZTableName = Nothing
    '
    'SwLabel12
    '
    Me.SwLabel12.BackColor = System.Drawing.Color.Transparent
    Me.SwLabel12.Location = New System.Drawing.Point(35, 122)
    Me.SwLabel12.Name = "SwLabel12"
    Me.SwLabel12.Size = New System.Drawing.Size(80, 23)
    Me.SwLabel12.TabIndex = 12
    Me.SwLabel12.Text = "Start Date:"
    Me.SwLabel12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.SwLabel12.ZControlId = CType(0, Long)
    '
    'dtpBedBoundStartDt
    '
    Me.dtpBedBoundStartDt.Checked = False
    Me.dtpBedBoundStartDt.CustomFormat = "No Value"
    Me.dtpBedBoundStartDt.Format = System.Windows.Forms.DateTimePickerFormat.Custom
    Me.dtpBedBoundStartDt.Location = New System.Drawing.Point(120, 121)
    Me.dtpBedBoundStartDt.MinDate = New Date(1800, 1, 1, 0, 0, 0, 0)
    Me.dtpBedBoundStartDt.Name = "dtpBedBoundStartDt"
    Me.dtpBedBoundStartDt.ShowCheckBox = True
    Me.dtpBedBoundStartDt.Size = New System.Drawing.Size(335, 24)
    Me.dtpBedBoundStartDt.TabIndex = 11
    Me.dtpBedBoundStartDt.Value = New Date(1800, 1, 1, 0, 0, 0, 0)
    Me.dtpBedBoundStartDt.ZColumnName = "bed_bound_start_dt"
    Me.dtpBedBoundStartDt.ZControlId = CType(0, Long)
    Me.dtpBedBoundStartDt.ZIsKey = False
    Me.dtpBedBoundStartDt.ZTableName = Nothing
    '
    'cmbFallRiskExclusion
    '
    Me.cmbFallRiskExclusion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cmbFallRiskExclusion.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cmbFallRiskExclusion.Location = New System.Drawing.Point(120, 56)
    Me.cmbFallRiskExclusion.Name = "cmbFallRiskExclusion"
    Me.cmbFallRiskExclusion.Size = New System.Drawing.Size(560, 33)
    Me.cmbFallRiskExclusion.TabIndex = 2
    Me.cmbFallRiskExclusion.ZColumnName = "fall_exception_code"
    Me.cmbFallRiskExclusion.ZComboBoxId = CType(63, Long)
    Me.cmbFallRiskExclusion.ZControlId = CType(0, Long)
    Me.cmbFallRiskExclusion.ZDataType = Nothing
    Me.cmbFallRiskExclusion.ZIsKey = False
    Me.cmbFallRiskExclusion.ZTableName = Nothing
    '
    'SwLabel13
    '
    Me.SwLabel13.BackColor = System.Drawing.Color.Transparent
    Me.SwLabel13.Location = New System.Drawing.Point(5, 62)
    Me.SwLabel13.Name = "SwLabel13"
    Me.SwLabel13.Size = New System.Drawing.Size(100, 23)
    Me.SwLabel13.TabIndex = 1
    Me.SwLabel13.Text = "Exclusion:"
    Me.SwLabel13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.SwLabel13.ZControlId = CType(0, Long)
    '
    'SwCheckBox1
    '
    Me.SwCheckBox1.BackColor = System.Drawing.Color.Transparent
    Me.SwCheckBox1.Location = New System.Drawing.Point(8, 24)
    Me.SwCheckBox1.Name = "SwCheckBox1"
    Me.SwCheckBox1.Size = New System.Drawing.Size(552, 24)
    Me.SwCheckBox1.TabIndex = 0
    Me.SwCheckBox1.Text = "Patient was screened for fall risk today"
    Me.SwCheckBox1.UseVisualStyleBackColor = False
    Me.SwCheckBox1.ZCheckedColor = 0
    Me.SwCheckBox1.ZColumnName = "fall_assessment_today"
    Me.SwCheckBox1.ZControlId = CType(0, Long)
    Me.SwCheckBox1.ZDatabaseValue = Nothing
    Me.SwCheckBox1.ZIsKey = False
    Me.SwCheckBox1.ZSaveValue = "Y"
    Me.SwCheckBox1.ZTableName = Nothing
    '
    'SwGroupBox8
    '
    Me.SwGroupBox8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.SwGroupBox8.BackColor = System.Drawing.SystemColors.Control
    Me.SwGroupBox8.Controls.Add(Me.cmbPneumonia)
    Me.SwGroupBox8.Controls.Add(Me.SwLabel11)
    Me.SwGroupBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.SwGroupBox8.Location = New System.Drawing.Point(8, 152)
    Me.SwGroupBox8.Name = "SwGroupBox8"
    Me.SwGroupBox8.Size = New System.Drawing.Size(762, 111)
    Me.SwGroupBox8.TabIndex = 1
    Me.SwGroupBox8.TabStop = False
    Me.SwGroupBox8.Text = "Pneumonia vaccination of patients 65 or older"
    '
    'cmbPneumonia
    '
    Me.cmbPneumonia.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cmbPneumonia.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cmbPneumonia.Location = New System.Drawing.Point(120, 25)
    Me.cmbPneumonia.Name = "cmbPneumonia"
    Me.cmbPneumonia.Size = New System.Drawing.Size(560, 33)
    Me.cmbPneumonia.TabIndex = 18
    Me.cmbPneumonia.ZColumnName = "pneumonia_code"
    Me.cmbPneumonia.ZComboBoxId = CType(62, Long)
    Me.cmbPneumonia.ZControlId = CType(0, Long)
    Me.cmbPneumonia.ZDataType = Nothing
    Me.cmbPneumonia.ZIsKey = False
    Me.cmbPneumonia.ZTableName = Nothing
    '
    'SwLabel11
    '
    Me.SwLabel11.BackColor = System.Drawing.Color.Transparent
    Me.SwLabel11.Location = New System.Drawing.Point(8, 31)
    Me.SwLabel11.Name = "SwLabel11"
    Me.SwLabel11.Size = New System.Drawing.Size(100, 23)
    Me.SwLabel11.TabIndex = 17
    Me.SwLabel11.Text = "Vaccination:"
    Me.SwLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.SwLabel11.ZControlId = CType(0, Long)
    '
    'SwGroupBox9
    '
    Me.SwGroupBox9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.SwGroupBox9.BackColor = System.Drawing.SystemColors.Control
    Me.SwGroupBox9.Controls.Add(Me.cmbInfuenza)
    Me.SwGroupBox9.Controls.Add(Me.SwLabel24)
    Me.SwGroupBox9.Controls.Add(Me.cmbInfluenzaExclusion)
    Me.SwGroupBox9.Controls.Add(Me.SwLabel10)
    Me.SwGroupBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.SwGroupBox9.Location = New System.Drawing.Point(8, 8)
    Me.SwGroupBox9.Name = "SwGroupBox9"
    Me.SwGroupBox9.Size = New System.Drawing.Size(762, 136)
    Me.SwGroupBox9.TabIndex = 0
    Me.SwGroupBox9.TabStop = False
    Me.SwGroupBox9.Text = "Influenza for patients > 6 months old between October 1 and March 31"
    '
    'cmbInfuenza
    '
    Me.cmbInfuenza.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cmbInfuenza.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cmbInfuenza.Location = New System.Drawing.Point(120, 37)
    Me.cmbInfuenza.Name = "cmbInfuenza"
    Me.cmbInfuenza.Size = New System.Drawing.Size(560, 33)
    Me.cmbInfuenza.TabIndex = 6
    Me.cmbInfuenza.ZColumnName = "influenza_code"
    Me.cmbInfuenza.ZComboBoxId = CType(68, Long)
    Me.cmbInfuenza.ZControlId = CType(0, Long)
    Me.cmbInfuenza.ZDataType = Nothing
    Me.cmbInfuenza.ZIsKey = False
    Me.cmbInfuenza.ZTableName = Nothing
    '
    'SwLabel24
    '
    Me.SwLabel24.BackColor = System.Drawing.Color.Transparent
    Me.SwLabel24.Location = New System.Drawing.Point(8, 45)
    Me.SwLabel24.Name = "SwLabel24"
    Me.SwLabel24.Size = New System.Drawing.Size(100, 23)
    Me.SwLabel24.TabIndex = 5
    Me.SwLabel24.Text = "Influenza:"
    Me.SwLabel24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.SwLabel24.ZControlId = CType(0, Long)
    '
    'cmbInfluenzaExclusion
    '
    Me.cmbInfluenzaExclusion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cmbInfluenzaExclusion.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cmbInfluenzaExclusion.Location = New System.Drawing.Point(120, 76)
    Me.cmbInfluenzaExclusion.Name = "cmbInfluenzaExclusion"
    Me.cmbInfluenzaExclusion.Size = New System.Drawing.Size(560, 33)
    Me.cmbInfluenzaExclusion.TabIndex = 2
    Me.cmbInfluenzaExclusion.ZColumnName = "influenza_exclusion_code"
    Me.cmbInfluenzaExclusion.ZComboBoxId = CType(69, Long)
    Me.cmbInfluenzaExclusion.ZControlId = CType(0, Long)
    Me.cmbInfluenzaExclusion.ZDataType = Nothing
    Me.cmbInfluenzaExclusion.ZIsKey = False
    Me.cmbInfluenzaExclusion.ZTableName = Nothing
    '
    'SwLabel10
    '
    Me.SwLabel10.BackColor = System.Drawing.Color.Transparent
    Me.SwLabel10.Location = New System.Drawing.Point(8, 84)
    Me.SwLabel10.Name = "SwLabel10"
    Me.SwLabel10.Size = New System.Drawing.Size(100, 23)
    Me.SwLabel10.TabIndex = 1
    Me.SwLabel10.Text = "Exclusion:"
    Me.SwLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.SwLabel10.ZControlId = CType(0, Long)
    '
    'TabPage3
    '
    Me.TabPage3.Controls.Add(Me.SwGroupBox10)
    Me.TabPage3.Controls.Add(Me.SwGroupBox6)
    Me.TabPage3.Controls.Add(Me.SwGroupBox7)
    Me.TabPage3.Location = New System.Drawing.Point(4, 27)
    Me.TabPage3.Name = "TabPage3"
    Me.TabPage3.Size = New System.Drawing.Size(862, 521)
    Me.TabPage3.TabIndex = 2
    Me.TabPage3.Text = "Imaging low back, Document Meds, Foot Exam "
    '
    'SwGroupBox10
    '
    Me.SwGroupBox10.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.SwGroupBox10.BackColor = System.Drawing.SystemColors.Control
    Me.SwGroupBox10.Controls.Add(Me.SwLabel21)
    Me.SwGroupBox10.Controls.Add(Me.SwCheckBox12)
    Me.SwGroupBox10.Controls.Add(Me.SwCheckBox8)
    Me.SwGroupBox10.Controls.Add(Me.cmbFootExceptions)
    Me.SwGroupBox10.Controls.Add(Me.SwLabel19)
    Me.SwGroupBox10.Controls.Add(Me.SwCheckBox6)
    Me.SwGroupBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.SwGroupBox10.Location = New System.Drawing.Point(8, 338)
    Me.SwGroupBox10.Name = "SwGroupBox10"
    Me.SwGroupBox10.Size = New System.Drawing.Size(762, 148)
    Me.SwGroupBox10.TabIndex = 10
    Me.SwGroupBox10.TabStop = False
    Me.SwGroupBox10.Text = "Diabetes Foot Exam"
    '
    'SwLabel21
    '
    Me.SwLabel21.BackColor = System.Drawing.Color.Transparent
    Me.SwLabel21.Location = New System.Drawing.Point(9, 74)
    Me.SwLabel21.Name = "SwLabel21"
    Me.SwLabel21.Size = New System.Drawing.Size(675, 23)
    Me.SwLabel21.TabIndex = 52
    Me.SwLabel21.Text = "Exclusion reason for not having done a foot exam"
    Me.SwLabel21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.SwLabel21.ZControlId = CType(0, Long)
    '
    'SwCheckBox12
    '
    Me.SwCheckBox12.BackColor = System.Drawing.Color.Transparent
    Me.SwCheckBox12.Location = New System.Drawing.Point(485, 23)
    Me.SwCheckBox12.Name = "SwCheckBox12"
    Me.SwCheckBox12.Size = New System.Drawing.Size(186, 24)
    Me.SwCheckBox12.TabIndex = 51
    Me.SwCheckBox12.Text = "Pulse Exam of Foot"
    Me.SwCheckBox12.UseVisualStyleBackColor = False
    Me.SwCheckBox12.ZCheckedColor = 0
    Me.SwCheckBox12.ZColumnName = "foot_exam_pulse"
    Me.SwCheckBox12.ZControlId = CType(0, Long)
    Me.SwCheckBox12.ZDatabaseValue = Nothing
    Me.SwCheckBox12.ZIsKey = False
    Me.SwCheckBox12.ZSaveValue = "91161007"
    Me.SwCheckBox12.ZTableName = Nothing
    '
    'SwCheckBox8
    '
    Me.SwCheckBox8.BackColor = System.Drawing.Color.Transparent
    Me.SwCheckBox8.Location = New System.Drawing.Point(244, 23)
    Me.SwCheckBox8.Name = "SwCheckBox8"
    Me.SwCheckBox8.Size = New System.Drawing.Size(186, 24)
    Me.SwCheckBox8.TabIndex = 50
    Me.SwCheckBox8.Text = "Sensory Exam of Foot"
    Me.SwCheckBox8.UseVisualStyleBackColor = False
    Me.SwCheckBox8.ZCheckedColor = 0
    Me.SwCheckBox8.ZColumnName = "foot_exam_sensory"
    Me.SwCheckBox8.ZControlId = CType(0, Long)
    Me.SwCheckBox8.ZDatabaseValue = Nothing
    Me.SwCheckBox8.ZIsKey = False
    Me.SwCheckBox8.ZSaveValue = "134388005"
    Me.SwCheckBox8.ZTableName = Nothing
    '
    'cmbFootExceptions
    '
    Me.cmbFootExceptions.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cmbFootExceptions.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cmbFootExceptions.Location = New System.Drawing.Point(124, 100)
    Me.cmbFootExceptions.Name = "cmbFootExceptions"
    Me.cmbFootExceptions.Size = New System.Drawing.Size(560, 33)
    Me.cmbFootExceptions.TabIndex = 49
    Me.cmbFootExceptions.ZColumnName = "foot_exam_exception_code"
    Me.cmbFootExceptions.ZComboBoxId = CType(67, Long)
    Me.cmbFootExceptions.ZControlId = CType(0, Long)
    Me.cmbFootExceptions.ZDataType = Nothing
    Me.cmbFootExceptions.ZIsKey = False
    Me.cmbFootExceptions.ZTableName = Nothing
    '
    'SwLabel19
    '
    Me.SwLabel19.BackColor = System.Drawing.Color.Transparent
    Me.SwLabel19.Location = New System.Drawing.Point(9, 106)
    Me.SwLabel19.Name = "SwLabel19"
    Me.SwLabel19.Size = New System.Drawing.Size(100, 23)
    Me.SwLabel19.TabIndex = 48
    Me.SwLabel19.Text = "Exclusion:"
    Me.SwLabel19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.SwLabel19.ZControlId = CType(0, Long)
    '
    'SwCheckBox6
    '
    Me.SwCheckBox6.BackColor = System.Drawing.Color.Transparent
    Me.SwCheckBox6.Location = New System.Drawing.Point(8, 23)
    Me.SwCheckBox6.Name = "SwCheckBox6"
    Me.SwCheckBox6.Size = New System.Drawing.Size(186, 24)
    Me.SwCheckBox6.TabIndex = 47
    Me.SwCheckBox6.Text = "Visual Exam of Foot"
    Me.SwCheckBox6.UseVisualStyleBackColor = False
    Me.SwCheckBox6.ZCheckedColor = 0
    Me.SwCheckBox6.ZColumnName = "foot_exam_visual"
    Me.SwCheckBox6.ZControlId = CType(0, Long)
    Me.SwCheckBox6.ZDatabaseValue = Nothing
    Me.SwCheckBox6.ZIsKey = False
    Me.SwCheckBox6.ZSaveValue = "401191002"
    Me.SwCheckBox6.ZTableName = Nothing
    '
    'SwGroupBox6
    '
    Me.SwGroupBox6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.SwGroupBox6.BackColor = System.Drawing.SystemColors.Control
    Me.SwGroupBox6.Controls.Add(Me.SwLabel9)
    Me.SwGroupBox6.Controls.Add(Me.cmbCurMedExceptions)
    Me.SwGroupBox6.Controls.Add(Me.SwLabel17)
    Me.SwGroupBox6.Controls.Add(Me.SwCheckBox3)
    Me.SwGroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.SwGroupBox6.Location = New System.Drawing.Point(8, 119)
    Me.SwGroupBox6.Name = "SwGroupBox6"
    Me.SwGroupBox6.Size = New System.Drawing.Size(762, 213)
    Me.SwGroupBox6.TabIndex = 9
    Me.SwGroupBox6.TabStop = False
    Me.SwGroupBox6.Text = "Documentation Of Current Medications"
    '
    'SwLabel9
    '
    Me.SwLabel9.BackColor = System.Drawing.Color.Transparent
    Me.SwLabel9.Location = New System.Drawing.Point(9, 132)
    Me.SwLabel9.Name = "SwLabel9"
    Me.SwLabel9.Size = New System.Drawing.Size(675, 23)
    Me.SwLabel9.TabIndex = 53
    Me.SwLabel9.Text = "Exclusion reason for not having done a check of current medications"
    Me.SwLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.SwLabel9.ZControlId = CType(0, Long)
    '
    'cmbCurMedExceptions
    '
    Me.cmbCurMedExceptions.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cmbCurMedExceptions.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cmbCurMedExceptions.Location = New System.Drawing.Point(124, 158)
    Me.cmbCurMedExceptions.Name = "cmbCurMedExceptions"
    Me.cmbCurMedExceptions.Size = New System.Drawing.Size(560, 33)
    Me.cmbCurMedExceptions.TabIndex = 49
    Me.cmbCurMedExceptions.ZColumnName = "med_exception_code"
    Me.cmbCurMedExceptions.ZComboBoxId = CType(66, Long)
    Me.cmbCurMedExceptions.ZControlId = CType(0, Long)
    Me.cmbCurMedExceptions.ZDataType = Nothing
    Me.cmbCurMedExceptions.ZIsKey = False
    Me.cmbCurMedExceptions.ZTableName = Nothing
    '
    'SwLabel17
    '
    Me.SwLabel17.BackColor = System.Drawing.Color.Transparent
    Me.SwLabel17.Location = New System.Drawing.Point(9, 164)
    Me.SwLabel17.Name = "SwLabel17"
    Me.SwLabel17.Size = New System.Drawing.Size(100, 23)
    Me.SwLabel17.TabIndex = 48
    Me.SwLabel17.Text = "Exclusion:"
    Me.SwLabel17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.SwLabel17.ZControlId = CType(0, Long)
    '
    'SwCheckBox3
    '
    Me.SwCheckBox3.BackColor = System.Drawing.Color.Transparent
    Me.SwCheckBox3.Location = New System.Drawing.Point(8, 24)
    Me.SwCheckBox3.Name = "SwCheckBox3"
    Me.SwCheckBox3.Size = New System.Drawing.Size(624, 94)
    Me.SwCheckBox3.TabIndex = 47
    Me.SwCheckBox3.Text = resources.GetString("SwCheckBox3.Text")
    Me.SwCheckBox3.UseVisualStyleBackColor = False
    Me.SwCheckBox3.ZCheckedColor = 0
    Me.SwCheckBox3.ZColumnName = "documented_medications"
    Me.SwCheckBox3.ZControlId = CType(0, Long)
    Me.SwCheckBox3.ZDatabaseValue = Nothing
    Me.SwCheckBox3.ZIsKey = False
    Me.SwCheckBox3.ZSaveValue = "428191000124101"
    Me.SwCheckBox3.ZTableName = Nothing
    '
    'SwGroupBox7
    '
    Me.SwGroupBox7.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.SwGroupBox7.BackColor = System.Drawing.SystemColors.Control
    Me.SwGroupBox7.Controls.Add(Me.SwLabel25)
    Me.SwGroupBox7.Controls.Add(Me.cmbImagingStudyCode)
    Me.SwGroupBox7.Controls.Add(Me.SwLabel6)
    Me.SwGroupBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.SwGroupBox7.Location = New System.Drawing.Point(8, 8)
    Me.SwGroupBox7.Name = "SwGroupBox7"
    Me.SwGroupBox7.Size = New System.Drawing.Size(762, 105)
    Me.SwGroupBox7.TabIndex = 8
    Me.SwGroupBox7.TabStop = False
    Me.SwGroupBox7.Text = "Imaging Studies: Low Back Pain"
    '
    'SwLabel25
    '
    Me.SwLabel25.BackColor = System.Drawing.Color.Transparent
    Me.SwLabel25.Location = New System.Drawing.Point(9, 20)
    Me.SwLabel25.Name = "SwLabel25"
    Me.SwLabel25.Size = New System.Drawing.Size(675, 23)
    Me.SwLabel25.TabIndex = 53
    Me.SwLabel25.Text = "If imaging (X-Ray, MRI, CT Scan) was done today for the lower back, select an opti" & _
        "on "
    Me.SwLabel25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.SwLabel25.ZControlId = CType(0, Long)
    '
    'cmbImagingStudyCode
    '
    Me.cmbImagingStudyCode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cmbImagingStudyCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cmbImagingStudyCode.Location = New System.Drawing.Point(124, 57)
    Me.cmbImagingStudyCode.Name = "cmbImagingStudyCode"
    Me.cmbImagingStudyCode.Size = New System.Drawing.Size(560, 33)
    Me.cmbImagingStudyCode.TabIndex = 51
    Me.cmbImagingStudyCode.ZColumnName = "imaging_study_code"
    Me.cmbImagingStudyCode.ZComboBoxId = CType(74, Long)
    Me.cmbImagingStudyCode.ZControlId = CType(0, Long)
    Me.cmbImagingStudyCode.ZDataType = Nothing
    Me.cmbImagingStudyCode.ZIsKey = False
    Me.cmbImagingStudyCode.ZTableName = Nothing
    '
    'SwLabel6
    '
    Me.SwLabel6.BackColor = System.Drawing.Color.Transparent
    Me.SwLabel6.Location = New System.Drawing.Point(9, 63)
    Me.SwLabel6.Name = "SwLabel6"
    Me.SwLabel6.Size = New System.Drawing.Size(100, 23)
    Me.SwLabel6.TabIndex = 50
    Me.SwLabel6.Text = "Imaging:"
    Me.SwLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.SwLabel6.ZControlId = CType(0, Long)
    '
    'TabPage5
    '
    Me.TabPage5.BackColor = System.Drawing.SystemColors.Control
    Me.TabPage5.Controls.Add(Me.dtpReferralReceivedDt)
    Me.TabPage5.Controls.Add(Me.pbRemoveReferral)
    Me.TabPage5.Controls.Add(Me.pbUpdateReferral)
    Me.TabPage5.Controls.Add(Me.fgPlan)
    Me.TabPage5.Controls.Add(Me.SwLabel23)
    Me.TabPage5.Controls.Add(Me.cmbReferralCommReceived)
    Me.TabPage5.Controls.Add(Me.SwLabel22)
    Me.TabPage5.Controls.Add(Me.SwLabel20)
    Me.TabPage5.Location = New System.Drawing.Point(4, 27)
    Me.TabPage5.Name = "TabPage5"
    Me.TabPage5.Size = New System.Drawing.Size(862, 521)
    Me.TabPage5.TabIndex = 4
    Me.TabPage5.Text = "Referrals"
    '
    'dtpReferralReceivedDt
    '
    Me.dtpReferralReceivedDt.Checked = False
    Me.dtpReferralReceivedDt.Location = New System.Drawing.Point(120, 114)
    Me.dtpReferralReceivedDt.MinDate = New Date(1800, 1, 1, 0, 0, 0, 0)
    Me.dtpReferralReceivedDt.Name = "dtpReferralReceivedDt"
    Me.dtpReferralReceivedDt.Size = New System.Drawing.Size(304, 24)
    Me.dtpReferralReceivedDt.TabIndex = 122
    Me.dtpReferralReceivedDt.ZColumnName = ""
    Me.dtpReferralReceivedDt.ZControlId = CType(0, Long)
    Me.dtpReferralReceivedDt.ZIsKey = False
    Me.dtpReferralReceivedDt.ZTableName = Nothing
    '
    'pbRemoveReferral
    '
    Me.pbRemoveReferral.Location = New System.Drawing.Point(226, 154)
    Me.pbRemoveReferral.Name = "pbRemoveReferral"
    Me.pbRemoveReferral.Size = New System.Drawing.Size(297, 32)
    Me.pbRemoveReferral.TabIndex = 121
    Me.pbRemoveReferral.Text = "Remove received information"
    Me.pbRemoveReferral.ZControlId = CType(0, Long)
    '
    'pbUpdateReferral
    '
    Me.pbUpdateReferral.Location = New System.Drawing.Point(20, 154)
    Me.pbUpdateReferral.Name = "pbUpdateReferral"
    Me.pbUpdateReferral.Size = New System.Drawing.Size(104, 32)
    Me.pbUpdateReferral.TabIndex = 120
    Me.pbUpdateReferral.Text = "Update"
    Me.pbUpdateReferral.ZControlId = CType(0, Long)
    '
    'fgPlan
    '
    Me.fgPlan.AllowEditing = False
    Me.fgPlan.ColumnInfo = resources.GetString("fgPlan.ColumnInfo")
    Me.fgPlan.ExtendLastCol = True
    Me.fgPlan.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.fgPlan.Location = New System.Drawing.Point(11, 192)
    Me.fgPlan.Name = "fgPlan"
    Me.fgPlan.Rows.Count = 1
    Me.fgPlan.Rows.DefaultSize = 25
    Me.fgPlan.Size = New System.Drawing.Size(839, 271)
    Me.fgPlan.StyleInfo = resources.GetString("fgPlan.StyleInfo")
    Me.fgPlan.TabIndex = 119
    '
    'SwLabel23
    '
    Me.SwLabel23.BackColor = System.Drawing.Color.Transparent
    Me.SwLabel23.Location = New System.Drawing.Point(117, 8)
    Me.SwLabel23.Name = "SwLabel23"
    Me.SwLabel23.Size = New System.Drawing.Size(563, 61)
    Me.SwLabel23.TabIndex = 27
    Me.SwLabel23.Text = "Instructions: If you receive a report from a provider that you have referred this" & _
        " patient to, update the record to indicate the receiving of the report"
    Me.SwLabel23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.SwLabel23.ZControlId = CType(0, Long)
    '
    'cmbReferralCommReceived
    '
    Me.cmbReferralCommReceived.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cmbReferralCommReceived.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cmbReferralCommReceived.Location = New System.Drawing.Point(120, 72)
    Me.cmbReferralCommReceived.Name = "cmbReferralCommReceived"
    Me.cmbReferralCommReceived.Size = New System.Drawing.Size(560, 33)
    Me.cmbReferralCommReceived.TabIndex = 26
    Me.cmbReferralCommReceived.ZColumnName = ""
    Me.cmbReferralCommReceived.ZComboBoxId = CType(65, Long)
    Me.cmbReferralCommReceived.ZControlId = CType(0, Long)
    Me.cmbReferralCommReceived.ZDataType = Nothing
    Me.cmbReferralCommReceived.ZIsKey = False
    Me.cmbReferralCommReceived.ZTableName = Nothing
    '
    'SwLabel22
    '
    Me.SwLabel22.BackColor = System.Drawing.Color.Transparent
    Me.SwLabel22.Location = New System.Drawing.Point(8, 78)
    Me.SwLabel22.Name = "SwLabel22"
    Me.SwLabel22.Size = New System.Drawing.Size(123, 23)
    Me.SwLabel22.TabIndex = 25
    Me.SwLabel22.Text = "Received Type:"
    Me.SwLabel22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.SwLabel22.ZControlId = CType(0, Long)
    '
    'SwLabel20
    '
    Me.SwLabel20.BackColor = System.Drawing.Color.Transparent
    Me.SwLabel20.Location = New System.Drawing.Point(11, 117)
    Me.SwLabel20.Name = "SwLabel20"
    Me.SwLabel20.Size = New System.Drawing.Size(120, 23)
    Me.SwLabel20.TabIndex = 24
    Me.SwLabel20.Text = "Received Date:"
    Me.SwLabel20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.SwLabel20.ZControlId = CType(0, Long)
    '
    'TabPage2
    '
    Me.TabPage2.Controls.Add(Me.SwGroupBox5)
    Me.TabPage2.Location = New System.Drawing.Point(4, 27)
    Me.TabPage2.Name = "TabPage2"
    Me.TabPage2.Size = New System.Drawing.Size(862, 521)
    Me.TabPage2.TabIndex = 1
    Me.TabPage2.Text = "Immunization"
    '
    'SwGroupBox5
    '
    Me.SwGroupBox5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.SwGroupBox5.BackColor = System.Drawing.SystemColors.Control
    Me.SwGroupBox5.Controls.Add(Me.SwLabel4)
    Me.SwGroupBox5.Controls.Add(Me.cbMeaslesVaccine)
    Me.SwGroupBox5.Controls.Add(Me.cbRubellaVaccine)
    Me.SwGroupBox5.Controls.Add(Me.cbMumpsVaccine)
    Me.SwGroupBox5.Controls.Add(Me.SwCheckBox15)
    Me.SwGroupBox5.Controls.Add(Me.SwCheckBox16)
    Me.SwGroupBox5.Controls.Add(Me.SwCheckBox17)
    Me.SwGroupBox5.Controls.Add(Me.SwCheckBox18)
    Me.SwGroupBox5.Controls.Add(Me.SwCheckBox19)
    Me.SwGroupBox5.Controls.Add(Me.SwCheckBox14)
    Me.SwGroupBox5.Controls.Add(Me.SwCheckBox13)
    Me.SwGroupBox5.Controls.Add(Me.cbMMRVaccine)
    Me.SwGroupBox5.Controls.Add(Me.SwCheckBox11)
    Me.SwGroupBox5.Controls.Add(Me.SwCheckBox10)
    Me.SwGroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.SwGroupBox5.Location = New System.Drawing.Point(8, 8)
    Me.SwGroupBox5.Name = "SwGroupBox5"
    Me.SwGroupBox5.Size = New System.Drawing.Size(762, 504)
    Me.SwGroupBox5.TabIndex = 2
    Me.SwGroupBox5.TabStop = False
    Me.SwGroupBox5.Text = "Childhood Immunizations (had the following vaccines by their second birthday)"
    '
    'SwLabel4
    '
    Me.SwLabel4.BackColor = System.Drawing.Color.Transparent
    Me.SwLabel4.Location = New System.Drawing.Point(56, 120)
    Me.SwLabel4.Name = "SwLabel4"
    Me.SwLabel4.Size = New System.Drawing.Size(336, 23)
    Me.SwLabel4.TabIndex = 3
    Me.SwLabel4.Text = "Or Adminstered Individually over different dates:"
    Me.SwLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.SwLabel4.ZControlId = CType(0, Long)
    '
    'cbMeaslesVaccine
    '
    Me.cbMeaslesVaccine.BackColor = System.Drawing.Color.Transparent
    Me.cbMeaslesVaccine.Location = New System.Drawing.Point(56, 176)
    Me.cbMeaslesVaccine.Name = "cbMeaslesVaccine"
    Me.cbMeaslesVaccine.Size = New System.Drawing.Size(576, 24)
    Me.cbMeaslesVaccine.TabIndex = 5
    Me.cbMeaslesVaccine.Text = "Medication Administered: Measles Vaccine"
    Me.cbMeaslesVaccine.UseVisualStyleBackColor = False
    Me.cbMeaslesVaccine.ZCheckedColor = 0
    Me.cbMeaslesVaccine.ZColumnName = "child_measles"
    Me.cbMeaslesVaccine.ZControlId = CType(0, Long)
    Me.cbMeaslesVaccine.ZDatabaseValue = Nothing
    Me.cbMeaslesVaccine.ZIsKey = False
    Me.cbMeaslesVaccine.ZSaveValue = "Y"
    Me.cbMeaslesVaccine.ZTableName = Nothing
    '
    'cbRubellaVaccine
    '
    Me.cbRubellaVaccine.BackColor = System.Drawing.Color.Transparent
    Me.cbRubellaVaccine.Location = New System.Drawing.Point(56, 200)
    Me.cbRubellaVaccine.Name = "cbRubellaVaccine"
    Me.cbRubellaVaccine.Size = New System.Drawing.Size(576, 24)
    Me.cbRubellaVaccine.TabIndex = 6
    Me.cbRubellaVaccine.Text = "Medication Administered: Rubella Vaccine"
    Me.cbRubellaVaccine.UseVisualStyleBackColor = False
    Me.cbRubellaVaccine.ZCheckedColor = 0
    Me.cbRubellaVaccine.ZColumnName = "child_rubella"
    Me.cbRubellaVaccine.ZControlId = CType(0, Long)
    Me.cbRubellaVaccine.ZDatabaseValue = Nothing
    Me.cbRubellaVaccine.ZIsKey = False
    Me.cbRubellaVaccine.ZSaveValue = "Y"
    Me.cbRubellaVaccine.ZTableName = Nothing
    '
    'cbMumpsVaccine
    '
    Me.cbMumpsVaccine.BackColor = System.Drawing.Color.Transparent
    Me.cbMumpsVaccine.Location = New System.Drawing.Point(56, 152)
    Me.cbMumpsVaccine.Name = "cbMumpsVaccine"
    Me.cbMumpsVaccine.Size = New System.Drawing.Size(576, 24)
    Me.cbMumpsVaccine.TabIndex = 4
    Me.cbMumpsVaccine.Text = "Medication Administered: Mumps Vaccine"
    Me.cbMumpsVaccine.UseVisualStyleBackColor = False
    Me.cbMumpsVaccine.ZCheckedColor = 0
    Me.cbMumpsVaccine.ZColumnName = "child_mumps"
    Me.cbMumpsVaccine.ZControlId = CType(0, Long)
    Me.cbMumpsVaccine.ZDatabaseValue = Nothing
    Me.cbMumpsVaccine.ZIsKey = False
    Me.cbMumpsVaccine.ZSaveValue = "Y"
    Me.cbMumpsVaccine.ZTableName = Nothing
    '
    'SwCheckBox15
    '
    Me.SwCheckBox15.BackColor = System.Drawing.Color.Transparent
    Me.SwCheckBox15.Location = New System.Drawing.Point(8, 424)
    Me.SwCheckBox15.Name = "SwCheckBox15"
    Me.SwCheckBox15.Size = New System.Drawing.Size(624, 24)
    Me.SwCheckBox15.TabIndex = 13
    Me.SwCheckBox15.Text = "Medication Administered: influenza Vaccine"
    Me.SwCheckBox15.UseVisualStyleBackColor = False
    Me.SwCheckBox15.ZCheckedColor = 0
    Me.SwCheckBox15.ZColumnName = "child_flu"
    Me.SwCheckBox15.ZControlId = CType(0, Long)
    Me.SwCheckBox15.ZDatabaseValue = Nothing
    Me.SwCheckBox15.ZIsKey = False
    Me.SwCheckBox15.ZSaveValue = "Y"
    Me.SwCheckBox15.ZTableName = Nothing
    '
    'SwCheckBox16
    '
    Me.SwCheckBox16.BackColor = System.Drawing.Color.Transparent
    Me.SwCheckBox16.Location = New System.Drawing.Point(8, 392)
    Me.SwCheckBox16.Name = "SwCheckBox16"
    Me.SwCheckBox16.Size = New System.Drawing.Size(624, 24)
    Me.SwCheckBox16.TabIndex = 12
    Me.SwCheckBox16.Text = "Medication Administered: rotavirus Vaccine"
    Me.SwCheckBox16.UseVisualStyleBackColor = False
    Me.SwCheckBox16.ZCheckedColor = 0
    Me.SwCheckBox16.ZColumnName = "child_rv"
    Me.SwCheckBox16.ZControlId = CType(0, Long)
    Me.SwCheckBox16.ZDatabaseValue = Nothing
    Me.SwCheckBox16.ZIsKey = False
    Me.SwCheckBox16.ZSaveValue = "Y"
    Me.SwCheckBox16.ZTableName = Nothing
    '
    'SwCheckBox17
    '
    Me.SwCheckBox17.BackColor = System.Drawing.Color.Transparent
    Me.SwCheckBox17.Location = New System.Drawing.Point(8, 360)
    Me.SwCheckBox17.Name = "SwCheckBox17"
    Me.SwCheckBox17.Size = New System.Drawing.Size(624, 24)
    Me.SwCheckBox17.TabIndex = 11
    Me.SwCheckBox17.Text = "Medication Administered: hepatitis A vaccine"
    Me.SwCheckBox17.UseVisualStyleBackColor = False
    Me.SwCheckBox17.ZCheckedColor = 0
    Me.SwCheckBox17.ZColumnName = "child_hepa"
    Me.SwCheckBox17.ZControlId = CType(0, Long)
    Me.SwCheckBox17.ZDatabaseValue = Nothing
    Me.SwCheckBox17.ZIsKey = False
    Me.SwCheckBox17.ZSaveValue = "Y"
    Me.SwCheckBox17.ZTableName = Nothing
    '
    'SwCheckBox18
    '
    Me.SwCheckBox18.BackColor = System.Drawing.Color.Transparent
    Me.SwCheckBox18.Location = New System.Drawing.Point(8, 328)
    Me.SwCheckBox18.Name = "SwCheckBox18"
    Me.SwCheckBox18.Size = New System.Drawing.Size(624, 24)
    Me.SwCheckBox18.TabIndex = 10
    Me.SwCheckBox18.Text = "Medication Administered: pneumococcal Vaccine"
    Me.SwCheckBox18.UseVisualStyleBackColor = False
    Me.SwCheckBox18.ZCheckedColor = 0
    Me.SwCheckBox18.ZColumnName = "child_pcv"
    Me.SwCheckBox18.ZControlId = CType(0, Long)
    Me.SwCheckBox18.ZDatabaseValue = Nothing
    Me.SwCheckBox18.ZIsKey = False
    Me.SwCheckBox18.ZSaveValue = "Y"
    Me.SwCheckBox18.ZTableName = Nothing
    '
    'SwCheckBox19
    '
    Me.SwCheckBox19.BackColor = System.Drawing.Color.Transparent
    Me.SwCheckBox19.Location = New System.Drawing.Point(8, 296)
    Me.SwCheckBox19.Name = "SwCheckBox19"
    Me.SwCheckBox19.Size = New System.Drawing.Size(624, 24)
    Me.SwCheckBox19.TabIndex = 9
    Me.SwCheckBox19.Text = "Medication Administered: VZV Vaccine"
    Me.SwCheckBox19.UseVisualStyleBackColor = False
    Me.SwCheckBox19.ZCheckedColor = 0
    Me.SwCheckBox19.ZColumnName = "child_vzv"
    Me.SwCheckBox19.ZControlId = CType(0, Long)
    Me.SwCheckBox19.ZDatabaseValue = Nothing
    Me.SwCheckBox19.ZIsKey = False
    Me.SwCheckBox19.ZSaveValue = "Y"
    Me.SwCheckBox19.ZTableName = Nothing
    '
    'SwCheckBox14
    '
    Me.SwCheckBox14.BackColor = System.Drawing.Color.Transparent
    Me.SwCheckBox14.Location = New System.Drawing.Point(8, 264)
    Me.SwCheckBox14.Name = "SwCheckBox14"
    Me.SwCheckBox14.Size = New System.Drawing.Size(624, 24)
    Me.SwCheckBox14.TabIndex = 8
    Me.SwCheckBox14.Text = "Medication Administered: hepatitis B Vaccine"
    Me.SwCheckBox14.UseVisualStyleBackColor = False
    Me.SwCheckBox14.ZCheckedColor = 0
    Me.SwCheckBox14.ZColumnName = "child_hepb"
    Me.SwCheckBox14.ZControlId = CType(0, Long)
    Me.SwCheckBox14.ZDatabaseValue = Nothing
    Me.SwCheckBox14.ZIsKey = False
    Me.SwCheckBox14.ZSaveValue = "Y"
    Me.SwCheckBox14.ZTableName = Nothing
    '
    'SwCheckBox13
    '
    Me.SwCheckBox13.BackColor = System.Drawing.Color.Transparent
    Me.SwCheckBox13.Location = New System.Drawing.Point(8, 232)
    Me.SwCheckBox13.Name = "SwCheckBox13"
    Me.SwCheckBox13.Size = New System.Drawing.Size(624, 24)
    Me.SwCheckBox13.TabIndex = 7
    Me.SwCheckBox13.Text = "Medication Administered: HiB Vaccine"
    Me.SwCheckBox13.UseVisualStyleBackColor = False
    Me.SwCheckBox13.ZCheckedColor = 0
    Me.SwCheckBox13.ZColumnName = "child_hib"
    Me.SwCheckBox13.ZControlId = CType(0, Long)
    Me.SwCheckBox13.ZDatabaseValue = Nothing
    Me.SwCheckBox13.ZIsKey = False
    Me.SwCheckBox13.ZSaveValue = "Y"
    Me.SwCheckBox13.ZTableName = Nothing
    '
    'cbMMRVaccine
    '
    Me.cbMMRVaccine.BackColor = System.Drawing.Color.Transparent
    Me.cbMMRVaccine.Location = New System.Drawing.Point(8, 96)
    Me.cbMMRVaccine.Name = "cbMMRVaccine"
    Me.cbMMRVaccine.Size = New System.Drawing.Size(624, 24)
    Me.cbMMRVaccine.TabIndex = 2
    Me.cbMMRVaccine.Text = "Medication Administered: MMR Vaccine"
    Me.cbMMRVaccine.UseVisualStyleBackColor = False
    Me.cbMMRVaccine.ZCheckedColor = 0
    Me.cbMMRVaccine.ZColumnName = "child_mmr"
    Me.cbMMRVaccine.ZControlId = CType(0, Long)
    Me.cbMMRVaccine.ZDatabaseValue = Nothing
    Me.cbMMRVaccine.ZIsKey = False
    Me.cbMMRVaccine.ZSaveValue = "Y"
    Me.cbMMRVaccine.ZTableName = Nothing
    '
    'SwCheckBox11
    '
    Me.SwCheckBox11.BackColor = System.Drawing.Color.Transparent
    Me.SwCheckBox11.Location = New System.Drawing.Point(8, 64)
    Me.SwCheckBox11.Name = "SwCheckBox11"
    Me.SwCheckBox11.Size = New System.Drawing.Size(624, 24)
    Me.SwCheckBox11.TabIndex = 1
    Me.SwCheckBox11.Text = "Medication Administered: IPV Vaccine"
    Me.SwCheckBox11.UseVisualStyleBackColor = False
    Me.SwCheckBox11.ZCheckedColor = 0
    Me.SwCheckBox11.ZColumnName = "child_ipv"
    Me.SwCheckBox11.ZControlId = CType(0, Long)
    Me.SwCheckBox11.ZDatabaseValue = Nothing
    Me.SwCheckBox11.ZIsKey = False
    Me.SwCheckBox11.ZSaveValue = "Y"
    Me.SwCheckBox11.ZTableName = Nothing
    '
    'SwCheckBox10
    '
    Me.SwCheckBox10.BackColor = System.Drawing.Color.Transparent
    Me.SwCheckBox10.Location = New System.Drawing.Point(8, 32)
    Me.SwCheckBox10.Name = "SwCheckBox10"
    Me.SwCheckBox10.Size = New System.Drawing.Size(624, 24)
    Me.SwCheckBox10.TabIndex = 0
    Me.SwCheckBox10.Text = "Medication Administered: DTaP Vaccine"
    Me.SwCheckBox10.UseVisualStyleBackColor = False
    Me.SwCheckBox10.ZCheckedColor = 0
    Me.SwCheckBox10.ZColumnName = "child_dtap"
    Me.SwCheckBox10.ZControlId = CType(0, Long)
    Me.SwCheckBox10.ZDatabaseValue = Nothing
    Me.SwCheckBox10.ZIsKey = False
    Me.SwCheckBox10.ZSaveValue = "Y"
    Me.SwCheckBox10.ZTableName = Nothing
    '
    'QualityMeasures
    '
    Me.AutoScaleBaseSize = New System.Drawing.Size(7, 17)
    Me.ClientSize = New System.Drawing.Size(870, 552)
    Me.Controls.Add(Me.TabControl1)
    Me.Name = "QualityMeasures"
    Me.Text = "QualityMeasures"
    Me.ZTableName = "phys_exam_quality_measures"
    Me.Controls.SetChildIndex(Me.TabControl1, 0)
    CType(Me.myDataset, System.ComponentModel.ISupportInitialize).EndInit()
    Me.TabControl1.ResumeLayout(False)
    Me.TabPage1.ResumeLayout(False)
    Me.SwGroupBox3.ResumeLayout(False)
    Me.SwGroupBox3.PerformLayout()
    Me.SwGroupBox1.ResumeLayout(False)
    Me.SwGroupBox1.PerformLayout()
    Me.SwGroupBox2.ResumeLayout(False)
    Me.SwGroupBox2.PerformLayout()
    Me.TabPage4.ResumeLayout(False)
    Me.SwGroupBox4.ResumeLayout(False)
    Me.SwGroupBox8.ResumeLayout(False)
    Me.SwGroupBox9.ResumeLayout(False)
    Me.TabPage3.ResumeLayout(False)
    Me.SwGroupBox10.ResumeLayout(False)
    Me.SwGroupBox6.ResumeLayout(False)
    Me.SwGroupBox7.ResumeLayout(False)
    Me.TabPage5.ResumeLayout(False)
    CType(Me.fgPlan, System.ComponentModel.ISupportInitialize).EndInit()
    Me.TabPage2.ResumeLayout(False)
    Me.SwGroupBox5.ResumeLayout(False)
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
End Class
