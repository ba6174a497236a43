Partial Public Class SOAPTreatment
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SOAPTreatment))
        Dim DrawingAttributes3 As Microsoft.Ink.DrawingAttributes = New Microsoft.Ink.DrawingAttributes
        Dim DrawingAttributes4 As Microsoft.Ink.DrawingAttributes = New Microsoft.Ink.DrawingAttributes
        Dim DrawingAttributes5 As Microsoft.Ink.DrawingAttributes = New Microsoft.Ink.DrawingAttributes
        Dim DrawingAttributes2 As Microsoft.Ink.DrawingAttributes = New Microsoft.Ink.DrawingAttributes
        Me.notes_ink = New melralin.solutions.inkcontrols.swInkPicture
        Me.fgArea = New C1.Win.C1FlexGrid.C1FlexGrid
        Me.fgTreatments = New C1.Win.C1FlexGrid.C1FlexGrid
        Me.SwTextBox1 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.TabControl1 = New Melralin.Solutions.swWindowControls.swTabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.cmbTreatingProvider = New Melralin.Solutions.swWindowControls.swComboBox
        Me.SwLabel5 = New Melralin.Solutions.swWindowControls.swLabel
        Me.pbRemoveAll = New Melralin.Solutions.swWindowControls.swButton
        Me.pbInsertDetail = New Melralin.Solutions.swWindowControls.swButton
        Me.txtTreatmentDetails = New Melralin.Solutions.swWindowControls.swTextBox
        Me.Panel9 = New Melralin.Solutions.swWindowControls.swPanel
        Me.rbRehab = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.rbAdjunctive = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.rbAdjustments = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.SwRadioButton3 = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.SwRadioButton4 = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.SwRadioButton2 = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.SwRadioButton1 = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.SwLabel2 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwLabel1 = New Melralin.Solutions.swWindowControls.swLabel
        Me.pbRemove = New Melralin.Solutions.swWindowControls.swButton
        Me.pbAdd = New Melralin.Solutions.swWindowControls.swButton
        Me.cmbTreatments = New Melralin.Solutions.swWindowControls.swComboBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.dtpProvider2SignDate = New Melralin.Solutions.swWindowControls.swDateTimePicker
        Me.SwLabel10 = New Melralin.Solutions.swWindowControls.swLabel
        Me.cmb2ndProvider = New Melralin.Solutions.swWindowControls.swComboBox
        Me.SwLabel9 = New Melralin.Solutions.swWindowControls.swLabel
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.SwLabel8 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwTextBox2 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel7 = New Melralin.Solutions.swWindowControls.swLabel
        Me.pbRemoveLog = New Melralin.Solutions.swWindowControls.swButton
        Me.pbAddLog = New Melralin.Solutions.swWindowControls.swButton
        Me.SwTextBox4 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.fgLog = New C1.Win.C1FlexGrid.C1FlexGrid
        Me.txtLogEndTime = New Melralin.Solutions.swWindowControls.swTextBox
        Me.txtLogStartTime = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel6 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwLabel4 = New Melralin.Solutions.swWindowControls.swLabel
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.pbInsertDate = New Melralin.Solutions.swWindowControls.swButton
        Me.SwLabel3 = New Melralin.Solutions.swWindowControls.swLabel
        Me.txtDoctorNotes = New Melralin.Solutions.swWindowControls.swTextBox
        Me.InkToolBar1 = New Leszynski.Ink.InkToolBar
        Me.rbSpine = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.rbExtremeties = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.rbOther = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.rbSpineLat = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.rbSpineAP = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.pnlPictureButtons = New Melralin.Solutions.swWindowControls.swPanel
        Me.cbToggle = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.fgArea2 = New C1.Win.C1FlexGrid.C1FlexGrid
        Me.notes_ink2 = New melralin.solutions.inkcontrols.swInkPicture
        Me.InkToolBar2 = New Leszynski.Ink.InkToolBar
        Me.pnlBottomFiller = New System.Windows.Forms.Panel
        Me.pnlSideFiller = New System.Windows.Forms.Panel
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.notes_ink, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fgArea, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fgTreatments, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        CType(Me.fgLog, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.pnlPictureButtons.SuspendLayout()
        CType(Me.fgArea2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.notes_ink2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'notes_ink
        '
        Me.notes_ink.Image = CType(resources.GetObject("notes_ink.Image"), System.Drawing.Image)
        Me.notes_ink.InkEnabled = False
        Me.notes_ink.Location = New System.Drawing.Point(0, 72)
        Me.notes_ink.MarginX = -2147483648
        Me.notes_ink.MarginY = -2147483648
        Me.notes_ink.Name = "notes_ink"
        Me.notes_ink.Size = New System.Drawing.Size(168, 456)
        Me.notes_ink.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.notes_ink.TabIndex = 1
        Me.notes_ink.TabStop = False
        Me.notes_ink.ZColumnName = "notes_image"
        Me.notes_ink.ZControlId = 0S
        Me.notes_ink.ZTableName = Nothing
        '
        'fgArea
        '
        Me.fgArea.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.fgArea.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.fgArea.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.fgArea.ColumnInfo = resources.GetString("fgArea.ColumnInfo")
        Me.fgArea.ExtendLastCol = True
        Me.fgArea.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fgArea.Location = New System.Drawing.Point(168, 40)
        Me.fgArea.Name = "fgArea"
        Me.fgArea.Rows.Count = 1
        Me.fgArea.Rows.DefaultSize = 23
        Me.fgArea.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.fgArea.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.ListBox
        Me.fgArea.Size = New System.Drawing.Size(208, 504)
        Me.fgArea.StyleInfo = resources.GetString("fgArea.StyleInfo")
        Me.fgArea.TabIndex = 2
        '
        'fgTreatments
        '
        Me.fgTreatments.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.fgTreatments.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.fgTreatments.BackColor = System.Drawing.Color.White
        Me.fgTreatments.ColumnInfo = resources.GetString("fgTreatments.ColumnInfo")
        Me.fgTreatments.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fgTreatments.Location = New System.Drawing.Point(0, 176)
        Me.fgTreatments.Name = "fgTreatments"
        Me.fgTreatments.Rows.Count = 1
        Me.fgTreatments.Rows.DefaultSize = 23
        Me.fgTreatments.Size = New System.Drawing.Size(384, 240)
        Me.fgTreatments.StyleInfo = resources.GetString("fgTreatments.StyleInfo")
        Me.fgTreatments.TabIndex = 3
        '
        'SwTextBox1
        '
        Me.SwTextBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SwTextBox1.BackColor = System.Drawing.Color.PapayaWhip
        Me.SwTextBox1.EnableSpellChecking = False
        Me.SwTextBox1.Location = New System.Drawing.Point(8, 8)
        Me.SwTextBox1.MaxLength = 5000
        Me.SwTextBox1.Multiline = True
        Me.SwTextBox1.Name = "SwTextBox1"
        Me.SwTextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.SwTextBox1.Size = New System.Drawing.Size(368, 415)
        Me.SwTextBox1.TabIndex = 4
        Me.SwTextBox1.Z_Val_FieldReference = Nothing
        Me.SwTextBox1.Z_Val_MaskEdit = ""
        Me.SwTextBox1.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.No_Pattern
        Me.SwTextBox1.Z_Val_Required = False
        Me.SwTextBox1.Z_Val_ShowErrorIcon = False
        Me.SwTextBox1.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox1.Z_Val_ValidText = Nothing
        Me.SwTextBox1.ZColumnName = "notes"
        Me.SwTextBox1.ZControlId = 0
        Me.SwTextBox1.ZDataType = Nothing
        Me.SwTextBox1.ZIsKey = False
        Me.SwTextBox1.ZNotesMiscKey = False
        Me.SwTextBox1.ZScreenPartId = 21
        Me.SwTextBox1.ZTableName = Nothing
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.DrawMode = System.Windows.Forms.TabDrawMode.OwnerDrawFixed
        Me.TabControl1.Location = New System.Drawing.Point(376, 8)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(624, 536)
        Me.TabControl1.TabIndex = 5
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.cmbTreatingProvider)
        Me.TabPage1.Controls.Add(Me.SwLabel5)
        Me.TabPage1.Controls.Add(Me.pbRemoveAll)
        Me.TabPage1.Controls.Add(Me.pbInsertDetail)
        Me.TabPage1.Controls.Add(Me.txtTreatmentDetails)
        Me.TabPage1.Controls.Add(Me.Panel9)
        Me.TabPage1.Controls.Add(Me.SwRadioButton3)
        Me.TabPage1.Controls.Add(Me.SwRadioButton4)
        Me.TabPage1.Controls.Add(Me.SwRadioButton2)
        Me.TabPage1.Controls.Add(Me.SwRadioButton1)
        Me.TabPage1.Controls.Add(Me.SwLabel2)
        Me.TabPage1.Controls.Add(Me.SwLabel1)
        Me.TabPage1.Controls.Add(Me.pbRemove)
        Me.TabPage1.Controls.Add(Me.pbAdd)
        Me.TabPage1.Controls.Add(Me.cmbTreatments)
        Me.TabPage1.Controls.Add(Me.fgTreatments)
        Me.TabPage1.Location = New System.Drawing.Point(4, 27)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(616, 505)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Treatment"
        '
        'cmbTreatingProvider
        '
        Me.cmbTreatingProvider.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmbTreatingProvider.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTreatingProvider.Location = New System.Drawing.Point(136, 480)
        Me.cmbTreatingProvider.Name = "cmbTreatingProvider"
        Me.cmbTreatingProvider.Size = New System.Drawing.Size(240, 26)
        Me.cmbTreatingProvider.TabIndex = 197
        Me.cmbTreatingProvider.ZColumnName = "treating_provider_id"
        Me.cmbTreatingProvider.ZComboBoxId = 5S
        Me.cmbTreatingProvider.ZControlId = 0S
        Me.cmbTreatingProvider.ZDataType = "Number"
        Me.cmbTreatingProvider.ZIsKey = False
        Me.cmbTreatingProvider.ZTableName = Nothing
        '
        'SwLabel5
        '
        Me.SwLabel5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SwLabel5.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel5.Location = New System.Drawing.Point(8, 480)
        Me.SwLabel5.Name = "SwLabel5"
        Me.SwLabel5.Size = New System.Drawing.Size(128, 23)
        Me.SwLabel5.TabIndex = 196
        Me.SwLabel5.Text = "Treating Provider:"
        Me.SwLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel5.ZControlId = 0S
        '
        'pbRemoveAll
        '
        Me.pbRemoveAll.Location = New System.Drawing.Point(280, 112)
        Me.pbRemoveAll.Name = "pbRemoveAll"
        Me.pbRemoveAll.Size = New System.Drawing.Size(104, 32)
        Me.pbRemoveAll.TabIndex = 195
        Me.pbRemoveAll.Text = "Remove All"
        Me.pbRemoveAll.ZControlId = 0S
        '
        'pbInsertDetail
        '
        Me.pbInsertDetail.Image = CType(resources.GetObject("pbInsertDetail.Image"), System.Drawing.Image)
        Me.pbInsertDetail.Location = New System.Drawing.Point(8, 80)
        Me.pbInsertDetail.Name = "pbInsertDetail"
        Me.pbInsertDetail.Size = New System.Drawing.Size(32, 23)
        Me.pbInsertDetail.TabIndex = 194
        Me.pbInsertDetail.ZControlId = 0S
        '
        'txtTreatmentDetails
        '
        Me.txtTreatmentDetails.BackColor = System.Drawing.Color.PapayaWhip
        Me.txtTreatmentDetails.EnableSpellChecking = False
        Me.txtTreatmentDetails.Location = New System.Drawing.Point(40, 80)
        Me.txtTreatmentDetails.MaxLength = 200
        Me.txtTreatmentDetails.Name = "txtTreatmentDetails"
        Me.txtTreatmentDetails.Size = New System.Drawing.Size(328, 24)
        Me.txtTreatmentDetails.TabIndex = 55
        Me.txtTreatmentDetails.Z_Val_FieldReference = Nothing
        Me.txtTreatmentDetails.Z_Val_MaskEdit = ""
        Me.txtTreatmentDetails.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.No_Pattern
        Me.txtTreatmentDetails.Z_Val_Required = False
        Me.txtTreatmentDetails.Z_Val_ShowErrorIcon = False
        Me.txtTreatmentDetails.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtTreatmentDetails.Z_Val_ValidText = Nothing
        Me.txtTreatmentDetails.ZColumnName = Nothing
        Me.txtTreatmentDetails.ZControlId = 0S
        Me.txtTreatmentDetails.ZDataType = Nothing
        Me.txtTreatmentDetails.ZIsKey = False
        Me.txtTreatmentDetails.ZNotesMiscKey = False
        Me.txtTreatmentDetails.ZScreenPartId = 29
        Me.txtTreatmentDetails.ZTableName = Nothing
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Transparent
        Me.Panel9.Controls.Add(Me.rbRehab)
        Me.Panel9.Controls.Add(Me.rbAdjunctive)
        Me.Panel9.Controls.Add(Me.rbAdjustments)
        Me.Panel9.Location = New System.Drawing.Point(8, 8)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(368, 24)
        Me.Panel9.TabIndex = 54
        Me.Panel9.ZColumnName = ""
        Me.Panel9.ZPanelType = Melralin.Solutions.swWindowControls.swPanel.PanelType.Radio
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
        Me.rbRehab.ZCheckedColor = Melralin.Solutions.swWindowControls.swRadioButton.CheckedColors.Green
        Me.rbRehab.ZColumnName = ""
        Me.rbRehab.ZControlId = 0S
        Me.rbRehab.ZDatabaseValue = Nothing
        Me.rbRehab.ZFamily = 0S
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
        Me.rbAdjunctive.ZCheckedColor = Melralin.Solutions.swWindowControls.swRadioButton.CheckedColors.Green
        Me.rbAdjunctive.ZColumnName = ""
        Me.rbAdjunctive.ZControlId = 0S
        Me.rbAdjunctive.ZDatabaseValue = Nothing
        Me.rbAdjunctive.ZFamily = 0S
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
        Me.rbAdjustments.ZCheckedColor = Melralin.Solutions.swWindowControls.swRadioButton.CheckedColors.Green
        Me.rbAdjustments.ZColumnName = ""
        Me.rbAdjustments.ZControlId = 0S
        Me.rbAdjustments.ZDatabaseValue = Nothing
        Me.rbAdjustments.ZFamily = 1S
        Me.rbAdjustments.ZIsKey = False
        Me.rbAdjustments.ZSaveValue = Nothing
        Me.rbAdjustments.ZTableName = Nothing
        '
        'SwRadioButton3
        '
        Me.SwRadioButton3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SwRadioButton3.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton3.Location = New System.Drawing.Point(256, 456)
        Me.SwRadioButton3.Name = "SwRadioButton3"
        Me.SwRadioButton3.Size = New System.Drawing.Size(136, 24)
        Me.SwRadioButton3.TabIndex = 14
        Me.SwRadioButton3.Text = "Significant Pain"
        Me.SwRadioButton3.UseVisualStyleBackColor = False
        Me.SwRadioButton3.ZCheckedColor = Melralin.Solutions.swWindowControls.swRadioButton.CheckedColors.Green
        Me.SwRadioButton3.ZColumnName = "tolerated"
        Me.SwRadioButton3.ZControlId = 0S
        Me.SwRadioButton3.ZDatabaseValue = Nothing
        Me.SwRadioButton3.ZFamily = 0S
        Me.SwRadioButton3.ZIsKey = False
        Me.SwRadioButton3.ZSaveValue = Nothing
        Me.SwRadioButton3.ZTableName = Nothing
        '
        'SwRadioButton4
        '
        Me.SwRadioButton4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SwRadioButton4.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton4.Location = New System.Drawing.Point(256, 424)
        Me.SwRadioButton4.Name = "SwRadioButton4"
        Me.SwRadioButton4.Size = New System.Drawing.Size(136, 24)
        Me.SwRadioButton4.TabIndex = 13
        Me.SwRadioButton4.Text = "Moderate Pain"
        Me.SwRadioButton4.UseVisualStyleBackColor = False
        Me.SwRadioButton4.ZCheckedColor = Melralin.Solutions.swWindowControls.swRadioButton.CheckedColors.Green
        Me.SwRadioButton4.ZColumnName = "tolerated"
        Me.SwRadioButton4.ZControlId = 0S
        Me.SwRadioButton4.ZDatabaseValue = Nothing
        Me.SwRadioButton4.ZFamily = 0S
        Me.SwRadioButton4.ZIsKey = False
        Me.SwRadioButton4.ZSaveValue = Nothing
        Me.SwRadioButton4.ZTableName = Nothing
        '
        'SwRadioButton2
        '
        Me.SwRadioButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SwRadioButton2.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton2.Location = New System.Drawing.Point(136, 456)
        Me.SwRadioButton2.Name = "SwRadioButton2"
        Me.SwRadioButton2.Size = New System.Drawing.Size(104, 24)
        Me.SwRadioButton2.TabIndex = 12
        Me.SwRadioButton2.Text = "Mild Pain"
        Me.SwRadioButton2.UseVisualStyleBackColor = False
        Me.SwRadioButton2.ZCheckedColor = Melralin.Solutions.swWindowControls.swRadioButton.CheckedColors.Green
        Me.SwRadioButton2.ZColumnName = "tolerated"
        Me.SwRadioButton2.ZControlId = 0S
        Me.SwRadioButton2.ZDatabaseValue = Nothing
        Me.SwRadioButton2.ZFamily = 0S
        Me.SwRadioButton2.ZIsKey = False
        Me.SwRadioButton2.ZSaveValue = Nothing
        Me.SwRadioButton2.ZTableName = Nothing
        '
        'SwRadioButton1
        '
        Me.SwRadioButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SwRadioButton1.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton1.Location = New System.Drawing.Point(136, 424)
        Me.SwRadioButton1.Name = "SwRadioButton1"
        Me.SwRadioButton1.Size = New System.Drawing.Size(104, 24)
        Me.SwRadioButton1.TabIndex = 11
        Me.SwRadioButton1.Text = "No Pain"
        Me.SwRadioButton1.UseVisualStyleBackColor = False
        Me.SwRadioButton1.ZCheckedColor = Melralin.Solutions.swWindowControls.swRadioButton.CheckedColors.Green
        Me.SwRadioButton1.ZColumnName = "tolerated"
        Me.SwRadioButton1.ZControlId = 0S
        Me.SwRadioButton1.ZDatabaseValue = Nothing
        Me.SwRadioButton1.ZFamily = 1S
        Me.SwRadioButton1.ZIsKey = False
        Me.SwRadioButton1.ZSaveValue = Nothing
        Me.SwRadioButton1.ZTableName = Nothing
        '
        'SwLabel2
        '
        Me.SwLabel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SwLabel2.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel2.Location = New System.Drawing.Point(8, 424)
        Me.SwLabel2.Name = "SwLabel2"
        Me.SwLabel2.Size = New System.Drawing.Size(88, 48)
        Me.SwLabel2.TabIndex = 10
        Me.SwLabel2.Text = "Treatments Tolerated With:"
        Me.SwLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel2.ZControlId = 0S
        '
        'SwLabel1
        '
        Me.SwLabel1.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel1.Location = New System.Drawing.Point(8, 152)
        Me.SwLabel1.Name = "SwLabel1"
        Me.SwLabel1.Size = New System.Drawing.Size(168, 23)
        Me.SwLabel1.TabIndex = 9
        Me.SwLabel1.Text = "Treatments Performed"
        Me.SwLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel1.ZControlId = 0S
        '
        'pbRemove
        '
        Me.pbRemove.Location = New System.Drawing.Point(144, 112)
        Me.pbRemove.Name = "pbRemove"
        Me.pbRemove.Size = New System.Drawing.Size(104, 32)
        Me.pbRemove.TabIndex = 8
        Me.pbRemove.Text = "Remove"
        Me.pbRemove.ZControlId = 0S
        '
        'pbAdd
        '
        Me.pbAdd.Location = New System.Drawing.Point(8, 112)
        Me.pbAdd.Name = "pbAdd"
        Me.pbAdd.Size = New System.Drawing.Size(104, 32)
        Me.pbAdd.TabIndex = 7
        Me.pbAdd.Text = "Add"
        Me.pbAdd.ZControlId = 0S
        '
        'cmbTreatments
        '
        Me.cmbTreatments.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTreatments.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTreatments.Location = New System.Drawing.Point(8, 40)
        Me.cmbTreatments.Name = "cmbTreatments"
        Me.cmbTreatments.Size = New System.Drawing.Size(360, 33)
        Me.cmbTreatments.TabIndex = 6
        Me.cmbTreatments.ZColumnName = Nothing
        Me.cmbTreatments.ZComboBoxId = 0S
        Me.cmbTreatments.ZControlId = 0S
        Me.cmbTreatments.ZDataType = Nothing
        Me.cmbTreatments.ZIsKey = False
        Me.cmbTreatments.ZTableName = Nothing
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.dtpProvider2SignDate)
        Me.TabPage2.Controls.Add(Me.SwLabel10)
        Me.TabPage2.Controls.Add(Me.cmb2ndProvider)
        Me.TabPage2.Controls.Add(Me.SwLabel9)
        Me.TabPage2.Controls.Add(Me.SwTextBox1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 27)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(616, 505)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Notes"
        '
        'dtpProvider2SignDate
        '
        Me.dtpProvider2SignDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dtpProvider2SignDate.Checked = False
        Me.dtpProvider2SignDate.CustomFormat = "No Value"
        Me.dtpProvider2SignDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpProvider2SignDate.Location = New System.Drawing.Point(373, 465)
        Me.dtpProvider2SignDate.MinDate = New Date(1800, 1, 1, 0, 0, 0, 0)
        Me.dtpProvider2SignDate.Name = "dtpProvider2SignDate"
        Me.dtpProvider2SignDate.ShowCheckBox = True
        Me.dtpProvider2SignDate.Size = New System.Drawing.Size(240, 24)
        Me.dtpProvider2SignDate.TabIndex = 200
        Me.dtpProvider2SignDate.Value = New Date(1800, 1, 1, 0, 0, 0, 0)
        Me.dtpProvider2SignDate.ZColumnName = "treating_provider2_sign_date"
        Me.dtpProvider2SignDate.ZControlId = 0S
        Me.dtpProvider2SignDate.ZIsKey = False
        Me.dtpProvider2SignDate.ZTableName = Nothing
        '
        'SwLabel10
        '
        Me.SwLabel10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SwLabel10.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel10.Location = New System.Drawing.Point(9, 468)
        Me.SwLabel10.Name = "SwLabel10"
        Me.SwLabel10.Size = New System.Drawing.Size(116, 23)
        Me.SwLabel10.TabIndex = 201
        Me.SwLabel10.Text = "Sign Date:"
        Me.SwLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel10.ZControlId = 0S
        '
        'cmb2ndProvider
        '
        Me.cmb2ndProvider.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmb2ndProvider.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb2ndProvider.Location = New System.Drawing.Point(136, 431)
        Me.cmb2ndProvider.Name = "cmb2ndProvider"
        Me.cmb2ndProvider.Size = New System.Drawing.Size(240, 26)
        Me.cmb2ndProvider.TabIndex = 199
        Me.cmb2ndProvider.ZColumnName = "treating_provider2_id"
        Me.cmb2ndProvider.ZComboBoxId = 5S
        Me.cmb2ndProvider.ZControlId = 0S
        Me.cmb2ndProvider.ZDataType = "Number"
        Me.cmb2ndProvider.ZIsKey = False
        Me.cmb2ndProvider.ZTableName = Nothing
        '
        'SwLabel9
        '
        Me.SwLabel9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SwLabel9.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel9.Location = New System.Drawing.Point(9, 434)
        Me.SwLabel9.Name = "SwLabel9"
        Me.SwLabel9.Size = New System.Drawing.Size(136, 23)
        Me.SwLabel9.TabIndex = 198
        Me.SwLabel9.Text = "2nd Provider:"
        Me.SwLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel9.ZControlId = 0S
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.SwLabel8)
        Me.TabPage4.Controls.Add(Me.SwTextBox2)
        Me.TabPage4.Controls.Add(Me.SwLabel7)
        Me.TabPage4.Controls.Add(Me.pbRemoveLog)
        Me.TabPage4.Controls.Add(Me.pbAddLog)
        Me.TabPage4.Controls.Add(Me.SwTextBox4)
        Me.TabPage4.Controls.Add(Me.fgLog)
        Me.TabPage4.Controls.Add(Me.txtLogEndTime)
        Me.TabPage4.Controls.Add(Me.txtLogStartTime)
        Me.TabPage4.Controls.Add(Me.SwLabel6)
        Me.TabPage4.Controls.Add(Me.SwLabel4)
        Me.TabPage4.Location = New System.Drawing.Point(4, 27)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(616, 505)
        Me.TabPage4.TabIndex = 2
        Me.TabPage4.Text = "Log"
        '
        'SwLabel8
        '
        Me.SwLabel8.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel8.Location = New System.Drawing.Point(368, 16)
        Me.SwLabel8.Name = "SwLabel8"
        Me.SwLabel8.Size = New System.Drawing.Size(32, 23)
        Me.SwLabel8.TabIndex = 63
        Me.SwLabel8.Text = "Min"
        Me.SwLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel8.ZControlId = 0S
        '
        'SwTextBox2
        '
        Me.SwTextBox2.EnableSpellChecking = False
        Me.SwTextBox2.Location = New System.Drawing.Point(328, 16)
        Me.SwTextBox2.MaxLength = 3
        Me.SwTextBox2.Name = "SwTextBox2"
        Me.SwTextBox2.Size = New System.Drawing.Size(40, 24)
        Me.SwTextBox2.TabIndex = 62
        Me.SwTextBox2.Z_Val_FieldReference = Nothing
        Me.SwTextBox2.Z_Val_MaskEdit = ""
        Me.SwTextBox2.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.No_Pattern
        Me.SwTextBox2.Z_Val_Required = False
        Me.SwTextBox2.Z_Val_ShowErrorIcon = False
        Me.SwTextBox2.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox2.Z_Val_ValidText = Nothing
        Me.SwTextBox2.ZColumnName = "log_duration"
        Me.SwTextBox2.ZControlId = 0S
        Me.SwTextBox2.ZDataType = Nothing
        Me.SwTextBox2.ZIsKey = False
        Me.SwTextBox2.ZNotesMiscKey = False
        Me.SwTextBox2.ZScreenPartId = 0
        Me.SwTextBox2.ZTableName = Nothing
        '
        'SwLabel7
        '
        Me.SwLabel7.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel7.Location = New System.Drawing.Point(264, 16)
        Me.SwLabel7.Name = "SwLabel7"
        Me.SwLabel7.Size = New System.Drawing.Size(88, 23)
        Me.SwLabel7.TabIndex = 61
        Me.SwLabel7.Text = "Duration:"
        Me.SwLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel7.ZControlId = 0S
        '
        'pbRemoveLog
        '
        Me.pbRemoveLog.Location = New System.Drawing.Point(144, 8)
        Me.pbRemoveLog.Name = "pbRemoveLog"
        Me.pbRemoveLog.Size = New System.Drawing.Size(104, 32)
        Me.pbRemoveLog.TabIndex = 60
        Me.pbRemoveLog.Text = "Remove"
        Me.pbRemoveLog.ZControlId = 0S
        '
        'pbAddLog
        '
        Me.pbAddLog.Location = New System.Drawing.Point(16, 8)
        Me.pbAddLog.Name = "pbAddLog"
        Me.pbAddLog.Size = New System.Drawing.Size(104, 32)
        Me.pbAddLog.TabIndex = 59
        Me.pbAddLog.Text = "Add"
        Me.pbAddLog.ZControlId = 0S
        '
        'SwTextBox4
        '
        Me.SwTextBox4.BackColor = System.Drawing.Color.PapayaWhip
        Me.SwTextBox4.EnableSpellChecking = False
        Me.SwTextBox4.Location = New System.Drawing.Point(8, 456)
        Me.SwTextBox4.MaxLength = 2000
        Me.SwTextBox4.Multiline = True
        Me.SwTextBox4.Name = "SwTextBox4"
        Me.SwTextBox4.Size = New System.Drawing.Size(800, 56)
        Me.SwTextBox4.TabIndex = 58
        Me.SwTextBox4.Z_Val_FieldReference = Nothing
        Me.SwTextBox4.Z_Val_MaskEdit = ""
        Me.SwTextBox4.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.No_Pattern
        Me.SwTextBox4.Z_Val_Required = False
        Me.SwTextBox4.Z_Val_ShowErrorIcon = False
        Me.SwTextBox4.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox4.Z_Val_ValidText = Nothing
        Me.SwTextBox4.ZColumnName = "log_notes"
        Me.SwTextBox4.ZControlId = 0S
        Me.SwTextBox4.ZDataType = Nothing
        Me.SwTextBox4.ZIsKey = False
        Me.SwTextBox4.ZNotesMiscKey = False
        Me.SwTextBox4.ZScreenPartId = 29
        Me.SwTextBox4.ZTableName = Nothing
        '
        'fgLog
        '
        Me.fgLog.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.fgLog.ColumnInfo = resources.GetString("fgLog.ColumnInfo")
        Me.fgLog.ExtendLastCol = True
        Me.fgLog.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fgLog.Location = New System.Drawing.Point(8, 48)
        Me.fgLog.Name = "fgLog"
        Me.fgLog.Rows.Count = 2
        Me.fgLog.Rows.DefaultSize = 28
        Me.fgLog.Rows.Fixed = 2
        Me.fgLog.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.fgLog.Size = New System.Drawing.Size(800, 400)
        Me.fgLog.StyleInfo = resources.GetString("fgLog.StyleInfo")
        Me.fgLog.TabIndex = 57
        '
        'txtLogEndTime
        '
        Me.txtLogEndTime.EnableSpellChecking = False
        Me.txtLogEndTime.Location = New System.Drawing.Point(680, 16)
        Me.txtLogEndTime.MaxLength = 10
        Me.txtLogEndTime.Name = "txtLogEndTime"
        Me.txtLogEndTime.Size = New System.Drawing.Size(70, 24)
        Me.txtLogEndTime.TabIndex = 25
        Me.txtLogEndTime.Z_Val_FieldReference = Nothing
        Me.txtLogEndTime.Z_Val_MaskEdit = ""
        Me.txtLogEndTime.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.No_Pattern
        Me.txtLogEndTime.Z_Val_Required = False
        Me.txtLogEndTime.Z_Val_ShowErrorIcon = False
        Me.txtLogEndTime.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtLogEndTime.Z_Val_ValidText = Nothing
        Me.txtLogEndTime.ZColumnName = "log_end_time"
        Me.txtLogEndTime.ZControlId = 0S
        Me.txtLogEndTime.ZDataType = Nothing
        Me.txtLogEndTime.ZIsKey = False
        Me.txtLogEndTime.ZNotesMiscKey = False
        Me.txtLogEndTime.ZScreenPartId = 0
        Me.txtLogEndTime.ZTableName = Nothing
        '
        'txtLogStartTime
        '
        Me.txtLogStartTime.EnableSpellChecking = False
        Me.txtLogStartTime.Location = New System.Drawing.Point(512, 16)
        Me.txtLogStartTime.MaxLength = 10
        Me.txtLogStartTime.Name = "txtLogStartTime"
        Me.txtLogStartTime.Size = New System.Drawing.Size(70, 24)
        Me.txtLogStartTime.TabIndex = 24
        Me.txtLogStartTime.Z_Val_FieldReference = Nothing
        Me.txtLogStartTime.Z_Val_MaskEdit = ""
        Me.txtLogStartTime.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.No_Pattern
        Me.txtLogStartTime.Z_Val_Required = False
        Me.txtLogStartTime.Z_Val_ShowErrorIcon = False
        Me.txtLogStartTime.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtLogStartTime.Z_Val_ValidText = Nothing
        Me.txtLogStartTime.ZColumnName = "log_start_time"
        Me.txtLogStartTime.ZControlId = 0S
        Me.txtLogStartTime.ZDataType = Nothing
        Me.txtLogStartTime.ZIsKey = False
        Me.txtLogStartTime.ZNotesMiscKey = False
        Me.txtLogStartTime.ZScreenPartId = 0
        Me.txtLogStartTime.ZTableName = Nothing
        '
        'SwLabel6
        '
        Me.SwLabel6.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel6.Location = New System.Drawing.Point(608, 16)
        Me.SwLabel6.Name = "SwLabel6"
        Me.SwLabel6.Size = New System.Drawing.Size(92, 23)
        Me.SwLabel6.TabIndex = 11
        Me.SwLabel6.Text = "End Time:"
        Me.SwLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel6.ZControlId = 0S
        '
        'SwLabel4
        '
        Me.SwLabel4.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel4.Location = New System.Drawing.Point(432, 16)
        Me.SwLabel4.Name = "SwLabel4"
        Me.SwLabel4.Size = New System.Drawing.Size(88, 23)
        Me.SwLabel4.TabIndex = 10
        Me.SwLabel4.Text = "Start Time:"
        Me.SwLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel4.ZControlId = 0S
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.pbInsertDate)
        Me.TabPage3.Controls.Add(Me.SwLabel3)
        Me.TabPage3.Controls.Add(Me.txtDoctorNotes)
        Me.TabPage3.Location = New System.Drawing.Point(4, 27)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(616, 505)
        Me.TabPage3.TabIndex = 3
        Me.TabPage3.Text = "My Notes"
        '
        'pbInsertDate
        '
        Me.pbInsertDate.Location = New System.Drawing.Point(8, 32)
        Me.pbInsertDate.Name = "pbInsertDate"
        Me.pbInsertDate.Size = New System.Drawing.Size(224, 32)
        Me.pbInsertDate.TabIndex = 15
        Me.pbInsertDate.Text = "Insert Date (Inserts at top)"
        Me.pbInsertDate.ZControlId = 0S
        '
        'SwLabel3
        '
        Me.SwLabel3.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel3.Location = New System.Drawing.Point(8, 8)
        Me.SwLabel3.Name = "SwLabel3"
        Me.SwLabel3.Size = New System.Drawing.Size(368, 23)
        Me.SwLabel3.TabIndex = 10
        Me.SwLabel3.Text = "Information entered here will NOT print in the notes."
        Me.SwLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel3.ZControlId = 0S
        '
        'txtDoctorNotes
        '
        Me.txtDoctorNotes.BackColor = System.Drawing.Color.PapayaWhip
        Me.txtDoctorNotes.EnableSpellChecking = False
        Me.txtDoctorNotes.Location = New System.Drawing.Point(8, 72)
        Me.txtDoctorNotes.MaxLength = 5000
        Me.txtDoctorNotes.Multiline = True
        Me.txtDoctorNotes.Name = "txtDoctorNotes"
        Me.txtDoctorNotes.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtDoctorNotes.Size = New System.Drawing.Size(368, 408)
        Me.txtDoctorNotes.TabIndex = 5
        Me.txtDoctorNotes.Z_Val_FieldReference = Nothing
        Me.txtDoctorNotes.Z_Val_MaskEdit = ""
        Me.txtDoctorNotes.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.No_Pattern
        Me.txtDoctorNotes.Z_Val_Required = False
        Me.txtDoctorNotes.Z_Val_ShowErrorIcon = False
        Me.txtDoctorNotes.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtDoctorNotes.Z_Val_ValidText = Nothing
        Me.txtDoctorNotes.ZColumnName = "doctor_notes"
        Me.txtDoctorNotes.ZControlId = 0S
        Me.txtDoctorNotes.ZDataType = Nothing
        Me.txtDoctorNotes.ZIsKey = False
        Me.txtDoctorNotes.ZNotesMiscKey = False
        Me.txtDoctorNotes.ZScreenPartId = 21
        Me.txtDoctorNotes.ZTableName = Nothing
        '
        'InkToolBar1
        '
        Me.InkToolBar1.ButtonSize = New System.Drawing.Size(31, 30)
        DrawingAttributes3.AntiAliased = True
        DrawingAttributes3.Color = System.Drawing.Color.Yellow
        DrawingAttributes3.FitToCurve = False
        DrawingAttributes3.Height = 600
        DrawingAttributes3.IgnorePressure = False
        DrawingAttributes3.PenTip = Microsoft.Ink.PenTip.Rectangle
        DrawingAttributes3.RasterOperation = Microsoft.Ink.RasterOperation.MaskPen
        DrawingAttributes3.Transparency = CType(178, Byte)
        DrawingAttributes3.Width = 100
        Me.InkToolBar1.DefaultHighlighterSettings = DrawingAttributes3
        DrawingAttributes4.AntiAliased = True
        DrawingAttributes4.Color = System.Drawing.Color.Blue
        DrawingAttributes4.FitToCurve = True
        DrawingAttributes4.Height = 60
        DrawingAttributes4.IgnorePressure = False
        DrawingAttributes4.PenTip = Microsoft.Ink.PenTip.Ball
        DrawingAttributes4.RasterOperation = Microsoft.Ink.RasterOperation.CopyPen
        DrawingAttributes4.Transparency = CType(0, Byte)
        DrawingAttributes4.Width = 60
        Me.InkToolBar1.DefaultPenSettings = DrawingAttributes4
        Me.InkToolBar1.Dock = System.Windows.Forms.DockStyle.None
        Me.InkToolBar1.InkPictureBinding = Me.notes_ink
        Me.InkToolBar1.Location = New System.Drawing.Point(0, 40)
        Me.InkToolBar1.Name = "InkToolBar1"
        Me.InkToolBar1.Size = New System.Drawing.Size(176, 34)
        Me.InkToolBar1.TabIndex = 10
        '
        'rbSpine
        '
        Me.rbSpine.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbSpine.BackColor = System.Drawing.Color.Transparent
        Me.rbSpine.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbSpine.Location = New System.Drawing.Point(168, 8)
        Me.rbSpine.Name = "rbSpine"
        Me.rbSpine.Size = New System.Drawing.Size(64, 34)
        Me.rbSpine.TabIndex = 11
        Me.rbSpine.Text = "Spine"
        Me.rbSpine.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbSpine.UseVisualStyleBackColor = False
        Me.rbSpine.ZCheckedColor = Melralin.Solutions.swWindowControls.swRadioButton.CheckedColors.Green
        Me.rbSpine.ZColumnName = Nothing
        Me.rbSpine.ZControlId = 0S
        Me.rbSpine.ZDatabaseValue = Nothing
        Me.rbSpine.ZFamily = 0S
        Me.rbSpine.ZIsKey = False
        Me.rbSpine.ZSaveValue = Nothing
        Me.rbSpine.ZTableName = Nothing
        '
        'rbExtremeties
        '
        Me.rbExtremeties.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbExtremeties.BackColor = System.Drawing.Color.Transparent
        Me.rbExtremeties.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbExtremeties.Location = New System.Drawing.Point(240, 8)
        Me.rbExtremeties.Name = "rbExtremeties"
        Me.rbExtremeties.Size = New System.Drawing.Size(64, 34)
        Me.rbExtremeties.TabIndex = 12
        Me.rbExtremeties.Text = "Extrem"
        Me.rbExtremeties.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbExtremeties.UseVisualStyleBackColor = False
        Me.rbExtremeties.ZCheckedColor = Melralin.Solutions.swWindowControls.swRadioButton.CheckedColors.Green
        Me.rbExtremeties.ZColumnName = Nothing
        Me.rbExtremeties.ZControlId = 0S
        Me.rbExtremeties.ZDatabaseValue = Nothing
        Me.rbExtremeties.ZFamily = 0S
        Me.rbExtremeties.ZIsKey = False
        Me.rbExtremeties.ZSaveValue = Nothing
        Me.rbExtremeties.ZTableName = Nothing
        '
        'rbOther
        '
        Me.rbOther.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbOther.BackColor = System.Drawing.Color.Transparent
        Me.rbOther.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbOther.Location = New System.Drawing.Point(312, 8)
        Me.rbOther.Name = "rbOther"
        Me.rbOther.Size = New System.Drawing.Size(64, 34)
        Me.rbOther.TabIndex = 13
        Me.rbOther.Text = "Other"
        Me.rbOther.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbOther.UseVisualStyleBackColor = False
        Me.rbOther.ZCheckedColor = Melralin.Solutions.swWindowControls.swRadioButton.CheckedColors.Green
        Me.rbOther.ZColumnName = Nothing
        Me.rbOther.ZControlId = 0S
        Me.rbOther.ZDatabaseValue = Nothing
        Me.rbOther.ZFamily = 0S
        Me.rbOther.ZIsKey = False
        Me.rbOther.ZSaveValue = Nothing
        Me.rbOther.ZTableName = Nothing
        '
        'rbSpineLat
        '
        Me.rbSpineLat.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbSpineLat.BackColor = System.Drawing.Color.Transparent
        Me.rbSpineLat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbSpineLat.Location = New System.Drawing.Point(72, 0)
        Me.rbSpineLat.Name = "rbSpineLat"
        Me.rbSpineLat.Size = New System.Drawing.Size(64, 34)
        Me.rbSpineLat.TabIndex = 15
        Me.rbSpineLat.Text = "Lat"
        Me.rbSpineLat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbSpineLat.UseVisualStyleBackColor = False
        Me.rbSpineLat.ZCheckedColor = Melralin.Solutions.swWindowControls.swRadioButton.CheckedColors.Green
        Me.rbSpineLat.ZColumnName = Nothing
        Me.rbSpineLat.ZControlId = 0S
        Me.rbSpineLat.ZDatabaseValue = Nothing
        Me.rbSpineLat.ZFamily = 0S
        Me.rbSpineLat.ZIsKey = False
        Me.rbSpineLat.ZSaveValue = Nothing
        Me.rbSpineLat.ZTableName = Nothing
        '
        'rbSpineAP
        '
        Me.rbSpineAP.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbSpineAP.BackColor = System.Drawing.Color.Transparent
        Me.rbSpineAP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbSpineAP.Location = New System.Drawing.Point(0, 0)
        Me.rbSpineAP.Name = "rbSpineAP"
        Me.rbSpineAP.Size = New System.Drawing.Size(64, 34)
        Me.rbSpineAP.TabIndex = 14
        Me.rbSpineAP.Text = "A-P"
        Me.rbSpineAP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbSpineAP.UseVisualStyleBackColor = False
        Me.rbSpineAP.ZCheckedColor = Melralin.Solutions.swWindowControls.swRadioButton.CheckedColors.Green
        Me.rbSpineAP.ZColumnName = Nothing
        Me.rbSpineAP.ZControlId = 0S
        Me.rbSpineAP.ZDatabaseValue = Nothing
        Me.rbSpineAP.ZFamily = 0S
        Me.rbSpineAP.ZIsKey = False
        Me.rbSpineAP.ZSaveValue = Nothing
        Me.rbSpineAP.ZTableName = Nothing
        '
        'pnlPictureButtons
        '
        Me.pnlPictureButtons.BackColor = System.Drawing.Color.Transparent
        Me.pnlPictureButtons.Controls.Add(Me.rbSpineAP)
        Me.pnlPictureButtons.Controls.Add(Me.rbSpineLat)
        Me.pnlPictureButtons.Controls.Add(Me.cbToggle)
        Me.pnlPictureButtons.Location = New System.Drawing.Point(0, 8)
        Me.pnlPictureButtons.Name = "pnlPictureButtons"
        Me.pnlPictureButtons.Size = New System.Drawing.Size(140, 36)
        Me.pnlPictureButtons.TabIndex = 55
        Me.pnlPictureButtons.ZColumnName = ""
        Me.pnlPictureButtons.ZPanelType = Melralin.Solutions.swWindowControls.swPanel.PanelType.Radio
        '
        'cbToggle
        '
        Me.cbToggle.Appearance = System.Windows.Forms.Appearance.Button
        Me.cbToggle.BackColor = System.Drawing.Color.Transparent
        Me.cbToggle.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbToggle.Location = New System.Drawing.Point(0, 0)
        Me.cbToggle.Name = "cbToggle"
        Me.cbToggle.Size = New System.Drawing.Size(48, 34)
        Me.cbToggle.TabIndex = 59
        Me.cbToggle.Text = "Tog"
        Me.cbToggle.UseVisualStyleBackColor = False
        Me.cbToggle.Visible = False
        Me.cbToggle.ZCheckedColor = Melralin.Solutions.swWindowControls.swCheckBox.CheckedColors.Green
        Me.cbToggle.ZColumnName = ""
        Me.cbToggle.ZControlId = 0S
        Me.cbToggle.ZDatabaseValue = Nothing
        Me.cbToggle.ZIsKey = False
        Me.cbToggle.ZSaveValue = Nothing
        Me.cbToggle.ZTableName = Nothing
        '
        'fgArea2
        '
        Me.fgArea2.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.fgArea2.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.fgArea2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.fgArea2.ColumnInfo = resources.GetString("fgArea2.ColumnInfo")
        Me.fgArea2.ExtendLastCol = True
        Me.fgArea2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fgArea2.Location = New System.Drawing.Point(209, 40)
        Me.fgArea2.Name = "fgArea2"
        Me.fgArea2.Rows.Count = 1
        Me.fgArea2.Rows.DefaultSize = 23
        Me.fgArea2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.fgArea2.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.ListBox
        Me.fgArea2.Size = New System.Drawing.Size(208, 504)
        Me.fgArea2.StyleInfo = resources.GetString("fgArea2.StyleInfo")
        Me.fgArea2.TabIndex = 56
        Me.fgArea2.Visible = False
        '
        'notes_ink2
        '
        Me.notes_ink2.BackColor = System.Drawing.Color.White
        Me.notes_ink2.Image = CType(resources.GetObject("notes_ink2.Image"), System.Drawing.Image)
        Me.notes_ink2.InkEnabled = False
        Me.notes_ink2.Location = New System.Drawing.Point(0, 72)
        Me.notes_ink2.MarginX = -2147483648
        Me.notes_ink2.MarginY = -2147483648
        Me.notes_ink2.Name = "notes_ink2"
        Me.notes_ink2.Size = New System.Drawing.Size(168, 456)
        Me.notes_ink2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.notes_ink2.TabIndex = 57
        Me.notes_ink2.TabStop = False
        Me.notes_ink2.ZColumnName = "notes_image2"
        Me.notes_ink2.ZControlId = 0S
        Me.notes_ink2.ZTableName = Nothing
        '
        'InkToolBar2
        '
        Me.InkToolBar2.ButtonSize = New System.Drawing.Size(31, 30)
        DrawingAttributes5.AntiAliased = True
        DrawingAttributes5.Color = System.Drawing.Color.Yellow
        DrawingAttributes5.FitToCurve = False
        DrawingAttributes5.Height = 600
        DrawingAttributes5.IgnorePressure = False
        DrawingAttributes5.PenTip = Microsoft.Ink.PenTip.Rectangle
        DrawingAttributes5.RasterOperation = Microsoft.Ink.RasterOperation.MaskPen
        DrawingAttributes5.Transparency = CType(178, Byte)
        DrawingAttributes5.Width = 100
        Me.InkToolBar2.DefaultHighlighterSettings = DrawingAttributes5
        DrawingAttributes2.AntiAliased = True
        DrawingAttributes2.Color = System.Drawing.Color.Blue
        DrawingAttributes2.FitToCurve = True
        DrawingAttributes2.Height = 60
        DrawingAttributes2.IgnorePressure = False
        DrawingAttributes2.PenTip = Microsoft.Ink.PenTip.Ball
        DrawingAttributes2.RasterOperation = Microsoft.Ink.RasterOperation.CopyPen
        DrawingAttributes2.Transparency = CType(0, Byte)
        DrawingAttributes2.Width = 60
        Me.InkToolBar2.DefaultPenSettings = DrawingAttributes2
        Me.InkToolBar2.Dock = System.Windows.Forms.DockStyle.None
        Me.InkToolBar2.InkPictureBinding = Me.notes_ink2
        Me.InkToolBar2.Location = New System.Drawing.Point(0, 40)
        Me.InkToolBar2.Name = "InkToolBar2"
        Me.InkToolBar2.Size = New System.Drawing.Size(176, 34)
        Me.InkToolBar2.TabIndex = 58
        '
        'pnlBottomFiller
        '
        Me.pnlBottomFiller.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlBottomFiller.BackColor = System.Drawing.Color.White
        Me.pnlBottomFiller.Location = New System.Drawing.Point(0, 528)
        Me.pnlBottomFiller.Name = "pnlBottomFiller"
        Me.pnlBottomFiller.Size = New System.Drawing.Size(168, 16)
        Me.pnlBottomFiller.TabIndex = 59
        '
        'pnlSideFiller
        '
        Me.pnlSideFiller.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlSideFiller.BackColor = System.Drawing.Color.White
        Me.pnlSideFiller.Location = New System.Drawing.Point(168, 40)
        Me.pnlSideFiller.Name = "pnlSideFiller"
        Me.pnlSideFiller.Size = New System.Drawing.Size(40, 504)
        Me.pnlSideFiller.TabIndex = 60
        '
        'SOAPTreatment
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 17)
        Me.ClientSize = New System.Drawing.Size(1000, 544)
        Me.Controls.Add(Me.pnlBottomFiller)
        Me.Controls.Add(Me.InkToolBar2)
        Me.Controls.Add(Me.notes_ink2)
        Me.Controls.Add(Me.fgArea2)
        Me.Controls.Add(Me.pnlPictureButtons)
        Me.Controls.Add(Me.rbOther)
        Me.Controls.Add(Me.rbExtremeties)
        Me.Controls.Add(Me.rbSpine)
        Me.Controls.Add(Me.InkToolBar1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.fgArea)
        Me.Controls.Add(Me.notes_ink)
        Me.Controls.Add(Me.pnlSideFiller)
        Me.Name = "SOAPTreatment"
        Me.Text = "SOAPTreatment"
        Me.ZTableName = "phys_exam_daily_treatments"
        Me.Controls.SetChildIndex(Me.pnlSideFiller, 0)
        Me.Controls.SetChildIndex(Me.notes_ink, 0)
        Me.Controls.SetChildIndex(Me.fgArea, 0)
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.Controls.SetChildIndex(Me.InkToolBar1, 0)
        Me.Controls.SetChildIndex(Me.rbSpine, 0)
        Me.Controls.SetChildIndex(Me.rbExtremeties, 0)
        Me.Controls.SetChildIndex(Me.rbOther, 0)
        Me.Controls.SetChildIndex(Me.pnlPictureButtons, 0)
        Me.Controls.SetChildIndex(Me.fgArea2, 0)
        Me.Controls.SetChildIndex(Me.notes_ink2, 0)
        Me.Controls.SetChildIndex(Me.InkToolBar2, 0)
        Me.Controls.SetChildIndex(Me.pnlBottomFiller, 0)
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.notes_ink, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fgArea, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fgTreatments, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.fgLog, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.pnlPictureButtons.ResumeLayout(False)
        CType(Me.fgArea2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.notes_ink2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
