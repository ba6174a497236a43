Imports melralin.SpineWhisperer.BusinessLayer
Imports Melralin.SpineWhisperer.BusinessLayer.SOAPRules
Imports melralin.SpineWhisperer.dbhelper
Imports ReportEngine
Imports melralin.userinterface.CycleButton
Imports Melralin.Solutions.swglobals
Imports Melralin.Solutions.swfunctions
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Windows.Forms
Imports ComplaintsBuilder

Partial Public Class SOAPSubjective
    Inherits swfrmWfStandard.swfrmWfStandard

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart9()

        '
        'rbOp_1
        '
        Me.rbOp_1.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(192, Byte))
        Me.rbOp_1.Location = New System.Drawing.Point(40, 0)
        Me.rbOp_1.Name = "rbOp_1"
        Me.rbOp_1.Size = New System.Drawing.Size(32, 32)
        Me.rbOp_1.TabIndex = 57
        Me.rbOp_1.Text = "1"
        Me.rbOp_1.ZCheckedColor = CType(-1, Long)
        Me.rbOp_1.ZColumnName = ""
        Me.rbOp_1.ZControlId = 0
        Me.rbOp_1.ZDatabaseValue = ""
        Me.rbOp_1.ZFamily = 0
        Me.rbOp_1.ZIsKey = False
        Me.rbOp_1.ZSaveValue = ""
        Me.rbOp_1.ZTableName = Nothing
        '
        'rbOp_2
        '
        Me.rbOp_2.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(192, Byte))
        Me.rbOp_2.Location = New System.Drawing.Point(72, 0)
        Me.rbOp_2.Name = "rbOp_2"
        Me.rbOp_2.Size = New System.Drawing.Size(32, 32)
        Me.rbOp_2.TabIndex = 58
        Me.rbOp_2.Text = "2"
        Me.rbOp_2.ZCheckedColor = CType(-1, Long)
        Me.rbOp_2.ZColumnName = ""
        Me.rbOp_2.ZControlId = 0
        Me.rbOp_2.ZDatabaseValue = ""
        Me.rbOp_2.ZFamily = 0
        Me.rbOp_2.ZIsKey = False
        Me.rbOp_2.ZSaveValue = ""
        Me.rbOp_2.ZTableName = Nothing
        '
        'rbOp_0
        '
        Me.rbOp_0.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(192, Byte))
        Me.rbOp_0.Location = New System.Drawing.Point(8, 0)
        Me.rbOp_0.Name = "rbOp_0"
        Me.rbOp_0.Size = New System.Drawing.Size(32, 32)
        Me.rbOp_0.TabIndex = 60
        Me.rbOp_0.Text = "0"
        Me.rbOp_0.ZCheckedColor = CType(-1, Long)
        Me.rbOp_0.ZColumnName = ""
        Me.rbOp_0.ZControlId = 0
        Me.rbOp_0.ZDatabaseValue = ""
        Me.rbOp_0.ZFamily = 1
        Me.rbOp_0.ZIsKey = False
        Me.rbOp_0.ZSaveValue = ""
        Me.rbOp_0.ZTableName = Nothing
        '
        'rbOp_3
        '
        Me.rbOp_3.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(192, Byte))
        Me.rbOp_3.Location = New System.Drawing.Point(104, 0)
        Me.rbOp_3.Name = "rbOp_3"
        Me.rbOp_3.Size = New System.Drawing.Size(40, 32)
        Me.rbOp_3.TabIndex = 59
        Me.rbOp_3.Text = "3"
        Me.rbOp_3.ZCheckedColor = CType(-1, Long)
        Me.rbOp_3.ZColumnName = ""
        Me.rbOp_3.ZControlId = 0
        Me.rbOp_3.ZDatabaseValue = ""
        Me.rbOp_3.ZFamily = 0
        Me.rbOp_3.ZIsKey = False
        Me.rbOp_3.ZSaveValue = ""
        Me.rbOp_3.ZTableName = Nothing
        '
        'SwLabel6
        '
        Me.SwLabel6.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel6.Location = New System.Drawing.Point(0, 0)
        Me.SwLabel6.Name = "SwLabel6"
        Me.SwLabel6.Size = New System.Drawing.Size(152, 32)
        Me.SwLabel6.TabIndex = 160
        Me.SwLabel6.Text = "Overall Pain Today:"
        Me.SwLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tpNewCondition
        '
        Me.tpNewCondition.Controls.Add(Me.txtNcLast)
        Me.tpNewCondition.Controls.Add(Me.txtOnset)
        Me.tpNewCondition.Controls.Add(Me.SwTextBox4)
        Me.tpNewCondition.Controls.Add(Me.dtpNcLast)
        Me.tpNewCondition.Controls.Add(Me.SwLabel28)
        Me.tpNewCondition.Controls.Add(Me.SwLabel26)
        Me.tpNewCondition.Controls.Add(Me.SwTextBox3)
        Me.tpNewCondition.Controls.Add(Me.SwPanel10)
        Me.tpNewCondition.Controls.Add(Me.SwLabel25)
        Me.tpNewCondition.Controls.Add(Me.SwPanel9)
        Me.tpNewCondition.Controls.Add(Me.SwLabel24)
        Me.tpNewCondition.Controls.Add(Me.SwTextBox2)
        Me.tpNewCondition.Controls.Add(Me.SwLabel23)
        Me.tpNewCondition.Controls.Add(Me.SwTextBox1)
        Me.tpNewCondition.Controls.Add(Me.SwPanel8)
        Me.tpNewCondition.Controls.Add(Me.SwPanel4)
        Me.tpNewCondition.Controls.Add(Me.SwLabel22)
        Me.tpNewCondition.Controls.Add(Me.SwCheckBox4)
        Me.tpNewCondition.Controls.Add(Me.rbStabbing)
        Me.tpNewCondition.Controls.Add(Me.rbDull)
        Me.tpNewCondition.Controls.Add(Me.rbSharp)
        Me.tpNewCondition.Controls.Add(Me.lblQuality)
        Me.tpNewCondition.Controls.Add(Me.txtProvocative)
        Me.tpNewCondition.Controls.Add(Me.txtPalliative)
        Me.tpNewCondition.Controls.Add(Me.lblProvocative)
        Me.tpNewCondition.Controls.Add(Me.lblPallative)
        Me.tpNewCondition.Controls.Add(Me.dtpOnset)
        Me.tpNewCondition.Controls.Add(Me.lblOnset)
        Me.tpNewCondition.Location = New System.Drawing.Point(4, 27)
        Me.tpNewCondition.Name = "tpNewCondition"
        Me.tpNewCondition.Size = New System.Drawing.Size(848, 521)
        Me.tpNewCondition.TabIndex = 2
        Me.tpNewCondition.Text = "New Condition"
        '
        'txtNcLast
        '
        Me.txtNcLast.Location = New System.Drawing.Point(504, 416)
        Me.txtNcLast.Name = "txtNcLast"
        Me.txtNcLast.Size = New System.Drawing.Size(160, 24)
        Me.txtNcLast.TabIndex = 156
        Me.txtNcLast.Text = ""
        Me.txtNcLast.Visible = False
        Me.txtNcLast.Z_Val_FieldReference = Nothing
        Me.txtNcLast.Z_Val_MaskEdit = ""
        Me.txtNcLast.Z_Val_RegExPattern = melralin.solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtNcLast.Z_Val_Required = False
        Me.txtNcLast.Z_Val_ShowErrorIcon = False
        Me.txtNcLast.Z_Val_ValidationMode = melralin.solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtNcLast.Z_Val_ValidText = CType(Nothing, String)
        Me.txtNcLast.ZColumnName = "nc_last"
        Me.txtNcLast.ZControlId = 0
        Me.txtNcLast.ZDataType = "Date"
        Me.txtNcLast.ZIsKey = False
        Me.txtNcLast.ZNotesMiscKey = False
        Me.txtNcLast.ZScreenPartId = 0
        Me.txtNcLast.ZTableName = Nothing
        '
        'txtOnset
        '
        Me.txtOnset.Location = New System.Drawing.Point(496, 8)
        Me.txtOnset.Name = "txtOnset"
        Me.txtOnset.Size = New System.Drawing.Size(160, 24)
        Me.txtOnset.TabIndex = 155
        Me.txtOnset.Text = ""
        Me.txtOnset.Visible = False
        Me.txtOnset.Z_Val_FieldReference = Nothing
        Me.txtOnset.Z_Val_MaskEdit = ""
        Me.txtOnset.Z_Val_RegExPattern = melralin.solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtOnset.Z_Val_Required = False
        Me.txtOnset.Z_Val_ShowErrorIcon = False
        Me.txtOnset.Z_Val_ValidationMode = melralin.solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtOnset.Z_Val_ValidText = CType(Nothing, String)
        Me.txtOnset.ZColumnName = "onset"
        Me.txtOnset.ZControlId = 0
        Me.txtOnset.ZDataType = "Date"
        Me.txtOnset.ZIsKey = False
        Me.txtOnset.ZNotesMiscKey = False
        Me.txtOnset.ZScreenPartId = 0
        Me.txtOnset.ZTableName = Nothing
        '
        'SwTextBox4
        '
        Me.SwTextBox4.Location = New System.Drawing.Point(104, 448)
        Me.SwTextBox4.MaxLength = 500
        Me.SwTextBox4.Multiline = True
        Me.SwTextBox4.Name = "SwTextBox4"
        Me.SwTextBox4.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SwTextBox4.Size = New System.Drawing.Size(400, 40)
        Me.SwTextBox4.TabIndex = 154
        Me.SwTextBox4.Text = ""
        Me.SwTextBox4.Z_Val_FieldReference = Nothing
        Me.SwTextBox4.Z_Val_MaskEdit = ""
        Me.SwTextBox4.Z_Val_RegExPattern = melralin.solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox4.Z_Val_Required = False
        Me.SwTextBox4.Z_Val_ShowErrorIcon = False
        Me.SwTextBox4.Z_Val_ValidationMode = melralin.solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox4.Z_Val_ValidText = CType(Nothing, String)
        Me.SwTextBox4.ZColumnName = "notablesymp"
        Me.SwTextBox4.ZControlId = 0
        Me.SwTextBox4.ZDataType = Nothing
        Me.SwTextBox4.ZIsKey = False
        Me.SwTextBox4.ZNotesMiscKey = False
        Me.SwTextBox4.ZScreenPartId = 0
        Me.SwTextBox4.ZTableName = Nothing
        '
        'dtpNcLast
        '
        Me.dtpNcLast.Checked = False
        Me.dtpNcLast.CustomFormat = "No Value"
        Me.dtpNcLast.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpNcLast.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpNcLast.Location = New System.Drawing.Point(104, 416)
        Me.dtpNcLast.MinDate = New Date(1800, 1, 1, 0, 0, 0, 0)
        Me.dtpNcLast.Name = "dtpNcLast"
        Me.dtpNcLast.ShowCheckBox = True
        Me.dtpNcLast.Size = New System.Drawing.Size(400, 24)
        Me.dtpNcLast.TabIndex = 153
        Me.dtpNcLast.Value = New Date(1800, 1, 1, 0, 0, 0, 0)
        Me.dtpNcLast.ZColumnName = ""
        Me.dtpNcLast.ZControlId = 0
        Me.dtpNcLast.ZIsKey = False
        Me.dtpNcLast.ZTableName = Nothing
        '
        'SwLabel28
        '
        Me.SwLabel28.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel28.Location = New System.Drawing.Point(8, 448)
        Me.SwLabel28.Name = "SwLabel28"
        Me.SwLabel28.Size = New System.Drawing.Size(100, 40)
        Me.SwLabel28.TabIndex = 152
        Me.SwLabel28.Text = "Notable Symptoms:"
        Me.SwLabel28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SwLabel26
        '
        Me.SwLabel26.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel26.Location = New System.Drawing.Point(8, 416)
        Me.SwLabel26.Name = "SwLabel26"
        Me.SwLabel26.TabIndex = 150
        Me.SwLabel26.Text = "Last:"
        Me.SwLabel26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SwTextBox3
        '
        Me.SwTextBox3.Location = New System.Drawing.Point(104, 368)
        Me.SwTextBox3.MaxLength = 500
        Me.SwTextBox3.Multiline = True
        Me.SwTextBox3.Name = "SwTextBox3"
        Me.SwTextBox3.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SwTextBox3.Size = New System.Drawing.Size(400, 40)
        Me.SwTextBox3.TabIndex = 149
        Me.SwTextBox3.Text = ""
        Me.SwTextBox3.Z_Val_FieldReference = Nothing
        Me.SwTextBox3.Z_Val_MaskEdit = ""
        Me.SwTextBox3.Z_Val_RegExPattern = melralin.solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox3.Z_Val_Required = False
        Me.SwTextBox3.Z_Val_ShowErrorIcon = False
        Me.SwTextBox3.Z_Val_ValidationMode = melralin.solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox3.Z_Val_ValidText = CType(Nothing, String)
        Me.SwTextBox3.ZColumnName = "timing_other"
        Me.SwTextBox3.ZControlId = 0
        Me.SwTextBox3.ZDataType = Nothing
        Me.SwTextBox3.ZIsKey = False
        Me.SwTextBox3.ZNotesMiscKey = False
        Me.SwTextBox3.ZScreenPartId = 0
        Me.SwTextBox3.ZTableName = Nothing
        '
        'SwPanel10
        '
        Me.SwPanel10.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel10.Controls.Add(Me.SwRadioButton78)
        Me.SwPanel10.Controls.Add(Me.SwRadioButton75)
        Me.SwPanel10.Controls.Add(Me.SwRadioButton76)
        Me.SwPanel10.Controls.Add(Me.SwRadioButton77)
        Me.SwPanel10.Location = New System.Drawing.Point(104, 336)
        Me.SwPanel10.Name = "SwPanel10"
        Me.SwPanel10.Size = New System.Drawing.Size(376, 29)
        Me.SwPanel10.TabIndex = 148
        Me.SwPanel10.ZPanelType = melralin.solutions.swWindowControls.swPanel.PanelType.Radio
        '
        'SwRadioButton78
        '
        Me.SwRadioButton78.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton78.Location = New System.Drawing.Point(280, -2)
        Me.SwRadioButton78.Name = "SwRadioButton78"
        Me.SwRadioButton78.Size = New System.Drawing.Size(96, 32)
        Me.SwRadioButton78.TabIndex = 36
        Me.SwRadioButton78.Text = "Other"
        Me.SwRadioButton78.ZCheckedColor = CType(0, Long)
        Me.SwRadioButton78.ZColumnName = "timing"
        Me.SwRadioButton78.ZControlId = 0
        Me.SwRadioButton78.ZDatabaseValue = ""
        Me.SwRadioButton78.ZFamily = 0
        Me.SwRadioButton78.ZIsKey = False
        Me.SwRadioButton78.ZSaveValue = ""
        Me.SwRadioButton78.ZTableName = Nothing
        '
        'SwRadioButton75
        '
        Me.SwRadioButton75.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton75.Location = New System.Drawing.Point(184, -2)
        Me.SwRadioButton75.Name = "SwRadioButton75"
        Me.SwRadioButton75.Size = New System.Drawing.Size(96, 32)
        Me.SwRadioButton75.TabIndex = 35
        Me.SwRadioButton75.Text = "Evening"
        Me.SwRadioButton75.ZCheckedColor = CType(0, Long)
        Me.SwRadioButton75.ZColumnName = "timing"
        Me.SwRadioButton75.ZControlId = 0
        Me.SwRadioButton75.ZDatabaseValue = ""
        Me.SwRadioButton75.ZFamily = 0
        Me.SwRadioButton75.ZIsKey = False
        Me.SwRadioButton75.ZSaveValue = ""
        Me.SwRadioButton75.ZTableName = Nothing
        '
        'SwRadioButton76
        '
        Me.SwRadioButton76.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton76.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton76.Name = "SwRadioButton76"
        Me.SwRadioButton76.Size = New System.Drawing.Size(88, 32)
        Me.SwRadioButton76.TabIndex = 33
        Me.SwRadioButton76.Text = "Morning"
        Me.SwRadioButton76.ZCheckedColor = CType(0, Long)
        Me.SwRadioButton76.ZColumnName = "timing"
        Me.SwRadioButton76.ZControlId = 0
        Me.SwRadioButton76.ZDatabaseValue = ""
        Me.SwRadioButton76.ZFamily = 1
        Me.SwRadioButton76.ZIsKey = False
        Me.SwRadioButton76.ZSaveValue = ""
        Me.SwRadioButton76.ZTableName = Nothing
        '
        'SwRadioButton77
        '
        Me.SwRadioButton77.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton77.Location = New System.Drawing.Point(88, 0)
        Me.SwRadioButton77.Name = "SwRadioButton77"
        Me.SwRadioButton77.Size = New System.Drawing.Size(96, 32)
        Me.SwRadioButton77.TabIndex = 34
        Me.SwRadioButton77.Text = "Afternoon"
        Me.SwRadioButton77.ZCheckedColor = CType(0, Long)
        Me.SwRadioButton77.ZColumnName = "timing"
        Me.SwRadioButton77.ZControlId = 0
        Me.SwRadioButton77.ZDatabaseValue = ""
        Me.SwRadioButton77.ZFamily = 0
        Me.SwRadioButton77.ZIsKey = False
        Me.SwRadioButton77.ZSaveValue = ""
        Me.SwRadioButton77.ZTableName = Nothing
        '
        'SwLabel25
        '
        Me.SwLabel25.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel25.Location = New System.Drawing.Point(8, 336)
        Me.SwLabel25.Name = "SwLabel25"
        Me.SwLabel25.TabIndex = 147
        Me.SwLabel25.Text = "Timing:"
        Me.SwLabel25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SwPanel9
        '
        Me.SwPanel9.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel9.Controls.Add(Me.SwRadioButton74)
        Me.SwPanel9.Controls.Add(Me.SwRadioButton72)
        Me.SwPanel9.Controls.Add(Me.SwRadioButton73)
        Me.SwPanel9.Location = New System.Drawing.Point(104, 304)
        Me.SwPanel9.Name = "SwPanel9"
        Me.SwPanel9.Size = New System.Drawing.Size(280, 29)
        Me.SwPanel9.TabIndex = 146
        Me.SwPanel9.ZPanelType = melralin.solutions.swWindowControls.swPanel.PanelType.Radio
        '
        'SwRadioButton74
        '
        Me.SwRadioButton74.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton74.Location = New System.Drawing.Point(184, -2)
        Me.SwRadioButton74.Name = "SwRadioButton74"
        Me.SwRadioButton74.Size = New System.Drawing.Size(96, 32)
        Me.SwRadioButton74.TabIndex = 35
        Me.SwRadioButton74.Text = "Severe"
        Me.SwRadioButton74.ZCheckedColor = CType(0, Long)
        Me.SwRadioButton74.ZColumnName = "severity"
        Me.SwRadioButton74.ZControlId = 0
        Me.SwRadioButton74.ZDatabaseValue = ""
        Me.SwRadioButton74.ZFamily = 0
        Me.SwRadioButton74.ZIsKey = False
        Me.SwRadioButton74.ZSaveValue = ""
        Me.SwRadioButton74.ZTableName = Nothing
        '
        'SwRadioButton72
        '
        Me.SwRadioButton72.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton72.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton72.Name = "SwRadioButton72"
        Me.SwRadioButton72.Size = New System.Drawing.Size(88, 32)
        Me.SwRadioButton72.TabIndex = 33
        Me.SwRadioButton72.Text = "Mild"
        Me.SwRadioButton72.ZCheckedColor = CType(0, Long)
        Me.SwRadioButton72.ZColumnName = "severity"
        Me.SwRadioButton72.ZControlId = 0
        Me.SwRadioButton72.ZDatabaseValue = ""
        Me.SwRadioButton72.ZFamily = 1
        Me.SwRadioButton72.ZIsKey = False
        Me.SwRadioButton72.ZSaveValue = ""
        Me.SwRadioButton72.ZTableName = Nothing
        '
        'SwRadioButton73
        '
        Me.SwRadioButton73.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton73.Location = New System.Drawing.Point(88, 0)
        Me.SwRadioButton73.Name = "SwRadioButton73"
        Me.SwRadioButton73.Size = New System.Drawing.Size(96, 32)
        Me.SwRadioButton73.TabIndex = 34
        Me.SwRadioButton73.Text = "Moderate"
        Me.SwRadioButton73.ZCheckedColor = CType(0, Long)
        Me.SwRadioButton73.ZColumnName = "severity"
        Me.SwRadioButton73.ZControlId = 0
        Me.SwRadioButton73.ZDatabaseValue = ""
        Me.SwRadioButton73.ZFamily = 0
        Me.SwRadioButton73.ZIsKey = False
        Me.SwRadioButton73.ZSaveValue = ""
        Me.SwRadioButton73.ZTableName = Nothing
        '
        'SwLabel24
        '
        Me.SwLabel24.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel24.Location = New System.Drawing.Point(8, 304)
        Me.SwLabel24.Name = "SwLabel24"
        Me.SwLabel24.TabIndex = 145
        Me.SwLabel24.Text = "Severity:"
        Me.SwLabel24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SwTextBox2
        '
        Me.SwTextBox2.Location = New System.Drawing.Point(104, 256)
        Me.SwTextBox2.MaxLength = 500
        Me.SwTextBox2.Multiline = True
        Me.SwTextBox2.Name = "SwTextBox2"
        Me.SwTextBox2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SwTextBox2.Size = New System.Drawing.Size(392, 40)
        Me.SwTextBox2.TabIndex = 144
        Me.SwTextBox2.Text = ""
        Me.SwTextBox2.Z_Val_FieldReference = Nothing
        Me.SwTextBox2.Z_Val_MaskEdit = ""
        Me.SwTextBox2.Z_Val_RegExPattern = melralin.solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox2.Z_Val_Required = False
        Me.SwTextBox2.Z_Val_ShowErrorIcon = False
        Me.SwTextBox2.Z_Val_ValidationMode = melralin.solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox2.Z_Val_ValidText = CType(Nothing, String)
        Me.SwTextBox2.ZColumnName = "sight"
        Me.SwTextBox2.ZControlId = 0
        Me.SwTextBox2.ZDataType = Nothing
        Me.SwTextBox2.ZIsKey = False
        Me.SwTextBox2.ZNotesMiscKey = False
        Me.SwTextBox2.ZScreenPartId = 0
        Me.SwTextBox2.ZTableName = Nothing
        '
        'SwLabel23
        '
        Me.SwLabel23.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel23.Location = New System.Drawing.Point(8, 256)
        Me.SwLabel23.Name = "SwLabel23"
        Me.SwLabel23.TabIndex = 143
        Me.SwLabel23.Text = "Site:"
        Me.SwLabel23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SwTextBox1
        '
        Me.SwTextBox1.Location = New System.Drawing.Point(336, 160)
        Me.SwTextBox1.Name = "SwTextBox1"
        Me.SwTextBox1.Size = New System.Drawing.Size(160, 24)
        Me.SwTextBox1.TabIndex = 142
        Me.SwTextBox1.Text = ""
        Me.SwTextBox1.Z_Val_FieldReference = Nothing
        Me.SwTextBox1.Z_Val_MaskEdit = ""
        Me.SwTextBox1.Z_Val_RegExPattern = melralin.solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox1.Z_Val_Required = False
        Me.SwTextBox1.Z_Val_ShowErrorIcon = False
        Me.SwTextBox1.Z_Val_ValidationMode = melralin.solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox1.Z_Val_ValidText = CType(Nothing, String)
        Me.SwTextBox1.ZColumnName = "quality_other_loc"
        Me.SwTextBox1.ZControlId = 0
        Me.SwTextBox1.ZDataType = Nothing
        Me.SwTextBox1.ZIsKey = False
        Me.SwTextBox1.ZNotesMiscKey = False
        Me.SwTextBox1.ZScreenPartId = 0
        Me.SwTextBox1.ZTableName = Nothing
        '
        'SwPanel8
        '
        Me.SwPanel8.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel8.Controls.Add(Me.SwRadioButton70)
        Me.SwPanel8.Controls.Add(Me.SwRadioButton71)
        Me.SwPanel8.Controls.Add(Me.SwRadioButton68)
        Me.SwPanel8.Controls.Add(Me.SwRadioButton69)
        Me.SwPanel8.Controls.Add(Me.SwRadioButton64)
        Me.SwPanel8.Controls.Add(Me.SwRadioButton67)
        Me.SwPanel8.Location = New System.Drawing.Point(104, 200)
        Me.SwPanel8.Name = "SwPanel8"
        Me.SwPanel8.Size = New System.Drawing.Size(352, 56)
        Me.SwPanel8.TabIndex = 141
        Me.SwPanel8.ZPanelType = melralin.solutions.swWindowControls.swPanel.PanelType.Radio
        '
        'SwRadioButton70
        '
        Me.SwRadioButton70.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton70.Location = New System.Drawing.Point(0, 24)
        Me.SwRadioButton70.Name = "SwRadioButton70"
        Me.SwRadioButton70.Size = New System.Drawing.Size(88, 32)
        Me.SwRadioButton70.TabIndex = 37
        Me.SwRadioButton70.Text = "Leg"
        Me.SwRadioButton70.ZCheckedColor = CType(0, Long)
        Me.SwRadioButton70.ZColumnName = "radiating_where"
        Me.SwRadioButton70.ZControlId = 0
        Me.SwRadioButton70.ZDatabaseValue = ""
        Me.SwRadioButton70.ZFamily = 0
        Me.SwRadioButton70.ZIsKey = False
        Me.SwRadioButton70.ZSaveValue = ""
        Me.SwRadioButton70.ZTableName = Nothing
        '
        'SwRadioButton71
        '
        Me.SwRadioButton71.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton71.Location = New System.Drawing.Point(88, 24)
        Me.SwRadioButton71.Name = "SwRadioButton71"
        Me.SwRadioButton71.Size = New System.Drawing.Size(264, 32)
        Me.SwRadioButton71.TabIndex = 38
        Me.SwRadioButton71.Text = "Knee"
        Me.SwRadioButton71.ZCheckedColor = CType(0, Long)
        Me.SwRadioButton71.ZColumnName = "radiating_where"
        Me.SwRadioButton71.ZControlId = 0
        Me.SwRadioButton71.ZDatabaseValue = ""
        Me.SwRadioButton71.ZFamily = 0
        Me.SwRadioButton71.ZIsKey = False
        Me.SwRadioButton71.ZSaveValue = ""
        Me.SwRadioButton71.ZTableName = Nothing
        '
        'SwRadioButton68
        '
        Me.SwRadioButton68.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton68.Location = New System.Drawing.Point(176, 0)
        Me.SwRadioButton68.Name = "SwRadioButton68"
        Me.SwRadioButton68.Size = New System.Drawing.Size(96, 32)
        Me.SwRadioButton68.TabIndex = 35
        Me.SwRadioButton68.Text = "Arm"
        Me.SwRadioButton68.ZCheckedColor = CType(0, Long)
        Me.SwRadioButton68.ZColumnName = "radiating_where"
        Me.SwRadioButton68.ZControlId = 0
        Me.SwRadioButton68.ZDatabaseValue = ""
        Me.SwRadioButton68.ZFamily = 0
        Me.SwRadioButton68.ZIsKey = False
        Me.SwRadioButton68.ZSaveValue = ""
        Me.SwRadioButton68.ZTableName = Nothing
        '
        'SwRadioButton69
        '
        Me.SwRadioButton69.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton69.Location = New System.Drawing.Point(272, 0)
        Me.SwRadioButton69.Name = "SwRadioButton69"
        Me.SwRadioButton69.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton69.TabIndex = 36
        Me.SwRadioButton69.Text = "Fingers"
        Me.SwRadioButton69.ZCheckedColor = CType(0, Long)
        Me.SwRadioButton69.ZColumnName = "radiating_where"
        Me.SwRadioButton69.ZControlId = 0
        Me.SwRadioButton69.ZDatabaseValue = ""
        Me.SwRadioButton69.ZFamily = 0
        Me.SwRadioButton69.ZIsKey = False
        Me.SwRadioButton69.ZSaveValue = ""
        Me.SwRadioButton69.ZTableName = Nothing
        '
        'SwRadioButton64
        '
        Me.SwRadioButton64.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton64.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton64.Name = "SwRadioButton64"
        Me.SwRadioButton64.Size = New System.Drawing.Size(88, 32)
        Me.SwRadioButton64.TabIndex = 33
        Me.SwRadioButton64.Text = "Neck"
        Me.SwRadioButton64.ZCheckedColor = CType(0, Long)
        Me.SwRadioButton64.ZColumnName = "radiating_where"
        Me.SwRadioButton64.ZControlId = 0
        Me.SwRadioButton64.ZDatabaseValue = ""
        Me.SwRadioButton64.ZFamily = 1
        Me.SwRadioButton64.ZIsKey = False
        Me.SwRadioButton64.ZSaveValue = ""
        Me.SwRadioButton64.ZTableName = Nothing
        '
        'SwRadioButton67
        '
        Me.SwRadioButton67.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton67.Location = New System.Drawing.Point(88, 0)
        Me.SwRadioButton67.Name = "SwRadioButton67"
        Me.SwRadioButton67.Size = New System.Drawing.Size(88, 32)
        Me.SwRadioButton67.TabIndex = 34
        Me.SwRadioButton67.Text = "Shoulder"
        Me.SwRadioButton67.ZCheckedColor = CType(0, Long)
        Me.SwRadioButton67.ZColumnName = "radiating_where"
        Me.SwRadioButton67.ZControlId = 0
        Me.SwRadioButton67.ZDatabaseValue = ""
        Me.SwRadioButton67.ZFamily = 0
        Me.SwRadioButton67.ZIsKey = False
        Me.SwRadioButton67.ZSaveValue = ""
        Me.SwRadioButton67.ZTableName = Nothing
        '
        'SwPanel4
        '
        Me.SwPanel4.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel4.Controls.Add(Me.SwRadioButton65)
        Me.SwPanel4.Controls.Add(Me.SwRadioButton66)
        Me.SwPanel4.Location = New System.Drawing.Point(104, 168)
        Me.SwPanel4.Name = "SwPanel4"
        Me.SwPanel4.Size = New System.Drawing.Size(160, 29)
        Me.SwPanel4.TabIndex = 140
        Me.SwPanel4.ZPanelType = melralin.solutions.swWindowControls.swPanel.PanelType.Radio
        '
        'SwRadioButton65
        '
        Me.SwRadioButton65.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton65.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton65.Name = "SwRadioButton65"
        Me.SwRadioButton65.Size = New System.Drawing.Size(88, 32)
        Me.SwRadioButton65.TabIndex = 33
        Me.SwRadioButton65.Text = "Yes"
        Me.SwRadioButton65.ZCheckedColor = CType(0, Long)
        Me.SwRadioButton65.ZColumnName = "radiating"
        Me.SwRadioButton65.ZControlId = 0
        Me.SwRadioButton65.ZDatabaseValue = ""
        Me.SwRadioButton65.ZFamily = 1
        Me.SwRadioButton65.ZIsKey = False
        Me.SwRadioButton65.ZSaveValue = ""
        Me.SwRadioButton65.ZTableName = Nothing
        '
        'SwRadioButton66
        '
        Me.SwRadioButton66.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton66.Location = New System.Drawing.Point(88, 0)
        Me.SwRadioButton66.Name = "SwRadioButton66"
        Me.SwRadioButton66.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton66.TabIndex = 34
        Me.SwRadioButton66.Text = "No"
        Me.SwRadioButton66.ZCheckedColor = CType(0, Long)
        Me.SwRadioButton66.ZColumnName = "radiating"
        Me.SwRadioButton66.ZControlId = 0
        Me.SwRadioButton66.ZDatabaseValue = ""
        Me.SwRadioButton66.ZFamily = 0
        Me.SwRadioButton66.ZIsKey = False
        Me.SwRadioButton66.ZSaveValue = ""
        Me.SwRadioButton66.ZTableName = Nothing
        '
        'SwLabel22
        '
        Me.SwLabel22.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel22.Location = New System.Drawing.Point(8, 168)
        Me.SwLabel22.Name = "SwLabel22"
        Me.SwLabel22.TabIndex = 11
        Me.SwLabel22.Text = "Radiating:"
        Me.SwLabel22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SwCheckBox4
        '
        Me.SwCheckBox4.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox4.Location = New System.Drawing.Point(376, 136)
        Me.SwCheckBox4.Name = "SwCheckBox4"
        Me.SwCheckBox4.Size = New System.Drawing.Size(72, 24)
        Me.SwCheckBox4.TabIndex = 10
        Me.SwCheckBox4.Text = "Other"
        Me.SwCheckBox4.ZCheckedColor = CType(0, Long)
        Me.SwCheckBox4.ZColumnName = "quality_other"
        Me.SwCheckBox4.ZControlId = 0
        Me.SwCheckBox4.ZDatabaseValue = Nothing
        Me.SwCheckBox4.ZIsKey = False
        Me.SwCheckBox4.ZSaveValue = Nothing
        Me.SwCheckBox4.ZTableName = Nothing
        '
        'rbStabbing
        '
        Me.rbStabbing.BackColor = System.Drawing.Color.Transparent
        Me.rbStabbing.Location = New System.Drawing.Point(280, 136)
        Me.rbStabbing.Name = "rbStabbing"
        Me.rbStabbing.Size = New System.Drawing.Size(88, 24)
        Me.rbStabbing.TabIndex = 9
        Me.rbStabbing.Text = "Stabbing"
        Me.rbStabbing.ZCheckedColor = CType(0, Long)
        Me.rbStabbing.ZColumnName = "quality_stabbing"
        Me.rbStabbing.ZControlId = 0
        Me.rbStabbing.ZDatabaseValue = Nothing
        Me.rbStabbing.ZIsKey = False
        Me.rbStabbing.ZSaveValue = Nothing
        Me.rbStabbing.ZTableName = Nothing
        '
        'rbDull
        '
        Me.rbDull.BackColor = System.Drawing.Color.Transparent
        Me.rbDull.Location = New System.Drawing.Point(192, 136)
        Me.rbDull.Name = "rbDull"
        Me.rbDull.Size = New System.Drawing.Size(72, 24)
        Me.rbDull.TabIndex = 8
        Me.rbDull.Text = "Dull"
        Me.rbDull.ZCheckedColor = CType(0, Long)
        Me.rbDull.ZColumnName = "quality_dull"
        Me.rbDull.ZControlId = 0
        Me.rbDull.ZDatabaseValue = Nothing
        Me.rbDull.ZIsKey = False
        Me.rbDull.ZSaveValue = Nothing
        Me.rbDull.ZTableName = Nothing
        '
        'rbSharp
        '
        Me.rbSharp.BackColor = System.Drawing.Color.Transparent
        Me.rbSharp.Location = New System.Drawing.Point(104, 136)
        Me.rbSharp.Name = "rbSharp"
        Me.rbSharp.Size = New System.Drawing.Size(72, 24)
        Me.rbSharp.TabIndex = 7
        Me.rbSharp.Text = "Sharp"
        Me.rbSharp.ZCheckedColor = CType(0, Long)
        Me.rbSharp.ZColumnName = "quality_sharp"
        Me.rbSharp.ZControlId = 0
        Me.rbSharp.ZDatabaseValue = Nothing
        Me.rbSharp.ZIsKey = False
        Me.rbSharp.ZSaveValue = Nothing
        Me.rbSharp.ZTableName = Nothing
        '
        'lblQuality
        '
        Me.lblQuality.BackColor = System.Drawing.Color.Transparent
    End Sub

#End Region

End Class
