Partial Public Class SOAPObjective
	Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

#Region " Windows Form Designer generated code "

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponentPart11()
		'
		'SwRadioButton49
		'
		Me.SwRadioButton49.Location = New System.Drawing.Point(0, 0)
		Me.SwRadioButton49.Name = "SwRadioButton49"
		Me.SwRadioButton49.Size = New System.Drawing.Size(80, 24)
		Me.SwRadioButton49.TabIndex = 12
		Me.SwRadioButton49.Text = "Left"
		Me.SwRadioButton49.ZCheckedColor = 0
		Me.SwRadioButton49.ZColumnName = "tenelbradh"
		Me.SwRadioButton49.ZControlId = 0
		Me.SwRadioButton49.ZDatabaseValue = Nothing
		Me.SwRadioButton49.ZFamily = 1
		Me.SwRadioButton49.ZIsKey = False
		Me.SwRadioButton49.ZSaveValue = Nothing
		Me.SwRadioButton49.ZTableName = Nothing
		'
		'SwRadioButton50
		'
		Me.SwRadioButton50.BackColor = System.Drawing.Color.Transparent
		Me.SwRadioButton50.Location = New System.Drawing.Point(160, 0)
		Me.SwRadioButton50.Name = "SwRadioButton50"
		Me.SwRadioButton50.Size = New System.Drawing.Size(64, 24)
		Me.SwRadioButton50.TabIndex = 14
		Me.SwRadioButton50.Text = "Both"
		Me.SwRadioButton50.ZCheckedColor = 0
		Me.SwRadioButton50.ZColumnName = "tenelbradh"
		Me.SwRadioButton50.ZControlId = 0
		Me.SwRadioButton50.ZDatabaseValue = Nothing
		Me.SwRadioButton50.ZFamily = 0
		Me.SwRadioButton50.ZIsKey = False
		Me.SwRadioButton50.ZSaveValue = Nothing
		Me.SwRadioButton50.ZTableName = Nothing
		'
		'SwRadioButton51
		'
		Me.SwRadioButton51.BackColor = System.Drawing.Color.Transparent
		Me.SwRadioButton51.Location = New System.Drawing.Point(80, 0)
		Me.SwRadioButton51.Name = "SwRadioButton51"
		Me.SwRadioButton51.Size = New System.Drawing.Size(80, 24)
		Me.SwRadioButton51.TabIndex = 13
		Me.SwRadioButton51.Text = "Right"
		Me.SwRadioButton51.ZCheckedColor = 0
		Me.SwRadioButton51.ZColumnName = "tenelbradh"
		Me.SwRadioButton51.ZControlId = 0
		Me.SwRadioButton51.ZDatabaseValue = Nothing
		Me.SwRadioButton51.ZFamily = 0
		Me.SwRadioButton51.ZIsKey = False
		Me.SwRadioButton51.ZSaveValue = Nothing
		Me.SwRadioButton51.ZTableName = Nothing
		'
		'SwPanel17
		'
		Me.SwPanel17.BackColor = System.Drawing.Color.Transparent
		Me.SwPanel17.Controls.Add(Me.SwRadioButton52)
		Me.SwPanel17.Controls.Add(Me.SwRadioButton53)
		Me.SwPanel17.Controls.Add(Me.SwRadioButton54)
		Me.SwPanel17.Location = New System.Drawing.Point(200, 64)
		Me.SwPanel17.Name = "SwPanel17"
		Me.SwPanel17.Size = New System.Drawing.Size(224, 24)
		Me.SwPanel17.TabIndex = 160
		Me.SwPanel17.ZPanelType = 1
		'
		'SwRadioButton52
		'
		Me.SwRadioButton52.BackColor = System.Drawing.Color.Transparent
		Me.SwRadioButton52.Location = New System.Drawing.Point(0, 0)
		Me.SwRadioButton52.Name = "SwRadioButton52"
		Me.SwRadioButton52.Size = New System.Drawing.Size(80, 24)
		Me.SwRadioButton52.TabIndex = 12
		Me.SwRadioButton52.Text = "Left"
		Me.SwRadioButton52.ZCheckedColor = 0
		Me.SwRadioButton52.ZColumnName = "tenelbtrite"
		Me.SwRadioButton52.ZControlId = 0
		Me.SwRadioButton52.ZDatabaseValue = Nothing
		Me.SwRadioButton52.ZFamily = 1
		Me.SwRadioButton52.ZIsKey = False
		Me.SwRadioButton52.ZSaveValue = Nothing
		Me.SwRadioButton52.ZTableName = Nothing
		'
		'SwRadioButton53
		'
		Me.SwRadioButton53.BackColor = System.Drawing.Color.Transparent
		Me.SwRadioButton53.Location = New System.Drawing.Point(160, 0)
		Me.SwRadioButton53.Name = "SwRadioButton53"
		Me.SwRadioButton53.Size = New System.Drawing.Size(64, 24)
		Me.SwRadioButton53.TabIndex = 14
		Me.SwRadioButton53.Text = "Both"
		Me.SwRadioButton53.ZCheckedColor = 0
		Me.SwRadioButton53.ZColumnName = "tenelbtrite"
		Me.SwRadioButton53.ZControlId = 0
		Me.SwRadioButton53.ZDatabaseValue = Nothing
		Me.SwRadioButton53.ZFamily = 0
		Me.SwRadioButton53.ZIsKey = False
		Me.SwRadioButton53.ZSaveValue = Nothing
		Me.SwRadioButton53.ZTableName = Nothing
		'
		'SwRadioButton54
		'
		Me.SwRadioButton54.BackColor = System.Drawing.Color.Transparent
		Me.SwRadioButton54.Location = New System.Drawing.Point(80, 0)
		Me.SwRadioButton54.Name = "SwRadioButton54"
		Me.SwRadioButton54.Size = New System.Drawing.Size(80, 24)
		Me.SwRadioButton54.TabIndex = 13
		Me.SwRadioButton54.Text = "Right"
		Me.SwRadioButton54.ZCheckedColor = 0
		Me.SwRadioButton54.ZColumnName = "tenelbtrite"
		Me.SwRadioButton54.ZControlId = 0
		Me.SwRadioButton54.ZDatabaseValue = Nothing
		Me.SwRadioButton54.ZFamily = 0
		Me.SwRadioButton54.ZIsKey = False
		Me.SwRadioButton54.ZSaveValue = Nothing
		Me.SwRadioButton54.ZTableName = Nothing
		'
		'SwPanel18
		'
		Me.SwPanel18.BackColor = System.Drawing.Color.Transparent
		Me.SwPanel18.Controls.Add(Me.SwRadioButton55)
		Me.SwPanel18.Controls.Add(Me.SwRadioButton56)
		Me.SwPanel18.Controls.Add(Me.SwRadioButton57)
		Me.SwPanel18.Location = New System.Drawing.Point(200, 32)
		Me.SwPanel18.Name = "SwPanel18"
		Me.SwPanel18.Size = New System.Drawing.Size(224, 24)
		Me.SwPanel18.TabIndex = 157
		Me.SwPanel18.ZPanelType = 1
		'
		'SwRadioButton55
		'
		Me.SwRadioButton55.BackColor = System.Drawing.Color.Transparent
		Me.SwRadioButton55.Location = New System.Drawing.Point(0, 0)
		Me.SwRadioButton55.Name = "SwRadioButton55"
		Me.SwRadioButton55.Size = New System.Drawing.Size(80, 24)
		Me.SwRadioButton55.TabIndex = 12
		Me.SwRadioButton55.Text = "Left"
		Me.SwRadioButton55.ZCheckedColor = 0
		Me.SwRadioButton55.ZColumnName = "tenelbolec"
		Me.SwRadioButton55.ZControlId = 0
		Me.SwRadioButton55.ZDatabaseValue = Nothing
		Me.SwRadioButton55.ZFamily = 1
		Me.SwRadioButton55.ZIsKey = False
		Me.SwRadioButton55.ZSaveValue = Nothing
		Me.SwRadioButton55.ZTableName = Nothing
		'
		'SwRadioButton56
		'
		Me.SwRadioButton56.BackColor = System.Drawing.Color.Transparent
		Me.SwRadioButton56.Location = New System.Drawing.Point(160, 0)
		Me.SwRadioButton56.Name = "SwRadioButton56"
		Me.SwRadioButton56.Size = New System.Drawing.Size(64, 24)
		Me.SwRadioButton56.TabIndex = 14
		Me.SwRadioButton56.Text = "Both"
		Me.SwRadioButton56.ZCheckedColor = 0
		Me.SwRadioButton56.ZColumnName = "tenelbolec"
		Me.SwRadioButton56.ZControlId = 0
		Me.SwRadioButton56.ZDatabaseValue = Nothing
		Me.SwRadioButton56.ZFamily = 0
		Me.SwRadioButton56.ZIsKey = False
		Me.SwRadioButton56.ZSaveValue = Nothing
		Me.SwRadioButton56.ZTableName = Nothing
		'
		'SwRadioButton57
		'
		Me.SwRadioButton57.BackColor = System.Drawing.Color.Transparent
		Me.SwRadioButton57.Location = New System.Drawing.Point(80, 0)
		Me.SwRadioButton57.Name = "SwRadioButton57"
		Me.SwRadioButton57.Size = New System.Drawing.Size(80, 24)
		Me.SwRadioButton57.TabIndex = 13
		Me.SwRadioButton57.Text = "Right"
		Me.SwRadioButton57.ZCheckedColor = 0
		Me.SwRadioButton57.ZColumnName = "tenelbolec"
		Me.SwRadioButton57.ZControlId = 0
		Me.SwRadioButton57.ZDatabaseValue = Nothing
		Me.SwRadioButton57.ZFamily = 0
		Me.SwRadioButton57.ZIsKey = False
		Me.SwRadioButton57.ZSaveValue = Nothing
		Me.SwRadioButton57.ZTableName = Nothing
		'
		'SwLabel17
		'
		Me.SwLabel17.BackColor = System.Drawing.Color.Transparent
		Me.SwLabel17.Location = New System.Drawing.Point(32, 216)
		Me.SwLabel17.Name = "SwLabel17"
		Me.SwLabel17.Size = New System.Drawing.Size(128, 23)
		Me.SwLabel17.TabIndex = 155
		Me.SwLabel17.Text = "Flexor M. Group:"
		Me.SwLabel17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'SwLabel18
		'
		Me.SwLabel18.BackColor = System.Drawing.Color.Transparent
		Me.SwLabel18.Location = New System.Drawing.Point(32, 184)
		Me.SwLabel18.Name = "SwLabel18"
		Me.SwLabel18.Size = New System.Drawing.Size(144, 23)
		Me.SwLabel18.TabIndex = 154
		Me.SwLabel18.Text = "Extensor M. Group:"
		Me.SwLabel18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'SwLabel19
		'
		Me.SwLabel19.BackColor = System.Drawing.Color.Transparent
		Me.SwLabel19.Location = New System.Drawing.Point(32, 128)
		Me.SwLabel19.Name = "SwLabel19"
		Me.SwLabel19.Size = New System.Drawing.Size(176, 23)
		Me.SwLabel19.TabIndex = 153
		Me.SwLabel19.Text = "Ulnar-Humeral:"
		Me.SwLabel19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'SwLabel20
		'
		Me.SwLabel20.BackColor = System.Drawing.Color.Transparent
		Me.SwLabel20.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SwLabel20.ForeColor = System.Drawing.Color.RoyalBlue
		Me.SwLabel20.Location = New System.Drawing.Point(8, 160)
		Me.SwLabel20.Name = "SwLabel20"
		Me.SwLabel20.Size = New System.Drawing.Size(200, 23)
		Me.SwLabel20.TabIndex = 152
		Me.SwLabel20.Text = "Increased Muscle Tone"
		Me.SwLabel20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'SwLabel21
		'
		Me.SwLabel21.BackColor = System.Drawing.Color.Transparent
		Me.SwLabel21.Location = New System.Drawing.Point(32, 96)
		Me.SwLabel21.Name = "SwLabel21"
		Me.SwLabel21.Size = New System.Drawing.Size(152, 23)
		Me.SwLabel21.TabIndex = 151
		Me.SwLabel21.Text = "Radio-Humeral Joint:"
		Me.SwLabel21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'SwLabel22
		'
		Me.SwLabel22.BackColor = System.Drawing.Color.Transparent
		Me.SwLabel22.Location = New System.Drawing.Point(32, 64)
		Me.SwLabel22.Name = "SwLabel22"
		Me.SwLabel22.Size = New System.Drawing.Size(128, 23)
		Me.SwLabel22.TabIndex = 150
		Me.SwLabel22.Text = "Triceps Tendon:"
		Me.SwLabel22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'SwLabel23
		'
		Me.SwLabel23.BackColor = System.Drawing.Color.Transparent
		Me.SwLabel23.Location = New System.Drawing.Point(32, 32)
		Me.SwLabel23.Name = "SwLabel23"
		Me.SwLabel23.Size = New System.Drawing.Size(176, 23)
		Me.SwLabel23.TabIndex = 149
		Me.SwLabel23.Text = "Olecranon:"
		Me.SwLabel23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'SwLabel24
		'
		Me.SwLabel24.BackColor = System.Drawing.Color.Transparent
		Me.SwLabel24.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SwLabel24.ForeColor = System.Drawing.Color.RoyalBlue
		Me.SwLabel24.Location = New System.Drawing.Point(8, 8)
		Me.SwLabel24.Name = "SwLabel24"
		Me.SwLabel24.Size = New System.Drawing.Size(120, 23)
		Me.SwLabel24.TabIndex = 148
		Me.SwLabel24.Text = "Tenderness"
		Me.SwLabel24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'TabPage5
		'
		Me.TabPage5.Controls.Add(Me.SwCycleButton71)
		Me.TabPage5.Controls.Add(Me.SwCycleButton73)
		Me.TabPage5.Controls.Add(Me.SwCheckBox32)
		Me.TabPage5.Controls.Add(Me.SwPanel76)
		Me.TabPage5.Controls.Add(Me.SwLabel119)
		Me.TabPage5.Controls.Add(Me.SwTextBox5)
		Me.TabPage5.Controls.Add(Me.SwPanel41)
		Me.TabPage5.Controls.Add(Me.SwLabel71)
		Me.TabPage5.Controls.Add(Me.SwLabel72)
		Me.TabPage5.Controls.Add(Me.SwPanel29)
		Me.TabPage5.Controls.Add(Me.SwPanel36)
		Me.TabPage5.Controls.Add(Me.SwLabel66)
		Me.TabPage5.Controls.Add(Me.SwLabel67)
		Me.TabPage5.Controls.Add(Me.SwLabel68)
		Me.TabPage5.Location = New System.Drawing.Point(4, 27)
		Me.TabPage5.Name = "TabPage5"
		Me.TabPage5.Size = New System.Drawing.Size(856, 513)
		Me.TabPage5.TabIndex = 7
		Me.TabPage5.Text = "Wrist"
		'
		'SwCycleButton71
		'
		Me.SwCycleButton71.ButtonType = Melralin.Solutions.CycleButton.swCycleButton.ControlTypes.Ordered_List
		Me.SwCycleButton71.Location = New System.Drawing.Point(496, 64)
		Me.SwCycleButton71.Name = "SwCycleButton71"
		Me.SwCycleButton71.Size = New System.Drawing.Size(88, 23)
		Me.SwCycleButton71.TabIndex = 335
		Me.SwCycleButton71.Text = "Grade ?"
		Me.SwCycleButton71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.SwCycleButton71.ZColumnName = "tenwrinav_det"
		Me.SwCycleButton71.ZDatabaseValue = ""
		'
		'SwCycleButton73
		'
		Me.SwCycleButton73.ButtonType = Melralin.Solutions.CycleButton.swCycleButton.ControlTypes.Ordered_List
		Me.SwCycleButton73.Location = New System.Drawing.Point(496, 32)
		Me.SwCycleButton73.Name = "SwCycleButton73"
		Me.SwCycleButton73.Size = New System.Drawing.Size(88, 23)
		Me.SwCycleButton73.TabIndex = 331
		Me.SwCycleButton73.Text = "Grade ?"
		Me.SwCycleButton73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.SwCycleButton73.ZColumnName = "tenwrisnu_det"
		Me.SwCycleButton73.ZDatabaseValue = ""
		'
		'SwCheckBox32
		'
		Me.SwCheckBox32.BackColor = System.Drawing.Color.Transparent
		Me.SwCheckBox32.Location = New System.Drawing.Point(400, 96)
		Me.SwCheckBox32.Name = "SwCheckBox32"
		Me.SwCheckBox32.Size = New System.Drawing.Size(88, 24)
		Me.SwCheckBox32.TabIndex = 302
		Me.SwCheckBox32.Text = "Painful?"
		Me.SwCheckBox32.ZCheckedColor = 0
		Me.SwCheckBox32.ZColumnName = "romwripain"
		Me.SwCheckBox32.ZControlId = 0
		Me.SwCheckBox32.ZDatabaseValue = Nothing
		Me.SwCheckBox32.ZIsKey = False
		Me.SwCheckBox32.ZSaveValue = Nothing
		Me.SwCheckBox32.ZTableName = Nothing
		'
		'SwPanel76
		'
		Me.SwPanel76.BackColor = System.Drawing.Color.Transparent
		Me.SwPanel76.Controls.Add(Me.SwRadioButton259)
		Me.SwPanel76.Controls.Add(Me.SwRadioButton260)
		Me.SwPanel76.Controls.Add(Me.SwRadioButton261)
		Me.SwPanel76.Location = New System.Drawing.Point(104, 96)
		Me.SwPanel76.Name = "SwPanel76"
		Me.SwPanel76.Size = New System.Drawing.Size(272, 24)
		Me.SwPanel76.TabIndex = 301
		Me.SwPanel76.ZPanelType = 1
		'
		'SwRadioButton259
		'
		Me.SwRadioButton259.BackColor = System.Drawing.Color.Transparent
		Me.SwRadioButton259.Location = New System.Drawing.Point(0, 0)
		Me.SwRadioButton259.Name = "SwRadioButton259"
		Me.SwRadioButton259.Size = New System.Drawing.Size(96, 24)
		Me.SwRadioButton259.TabIndex = 12
		Me.SwRadioButton259.Text = "Increased"
		Me.SwRadioButton259.ZCheckedColor = 0
		Me.SwRadioButton259.ZColumnName = "romwri_status"
		Me.SwRadioButton259.ZControlId = 0
		Me.SwRadioButton259.ZDatabaseValue = Nothing
		Me.SwRadioButton259.ZFamily = 1
		Me.SwRadioButton259.ZIsKey = False
		Me.SwRadioButton259.ZSaveValue = Nothing
		Me.SwRadioButton259.ZTableName = Nothing
		'
		'SwRadioButton260
		'
		Me.SwRadioButton260.BackColor = System.Drawing.Color.Transparent
		Me.SwRadioButton260.Location = New System.Drawing.Point(208, 0)
		Me.SwRadioButton260.Name = "SwRadioButton260"
		Me.SwRadioButton260.Size = New System.Drawing.Size(64, 24)
		Me.SwRadioButton260.TabIndex = 14
		Me.SwRadioButton260.Text = "Same"
		Me.SwRadioButton260.ZCheckedColor = 0
		Me.SwRadioButton260.ZColumnName = "romwri_status"
		Me.SwRadioButton260.ZControlId = 0
		Me.SwRadioButton260.ZDatabaseValue = Nothing
		Me.SwRadioButton260.ZFamily = 0
		Me.SwRadioButton260.ZIsKey = False
		Me.SwRadioButton260.ZSaveValue = Nothing
		Me.SwRadioButton260.ZTableName = Nothing
		'
		'SwRadioButton261
		'
		Me.SwRadioButton261.BackColor = System.Drawing.Color.Transparent
		Me.SwRadioButton261.Location = New System.Drawing.Point(96, 0)
		Me.SwRadioButton261.Name = "SwRadioButton261"
		Me.SwRadioButton261.Size = New System.Drawing.Size(112, 24)
		Me.SwRadioButton261.TabIndex = 13
		Me.SwRadioButton261.Text = "Decreased"
		Me.SwRadioButton261.ZCheckedColor = 0
		Me.SwRadioButton261.ZColumnName = "romwri_status"
		Me.SwRadioButton261.ZControlId = 0
		Me.SwRadioButton261.ZDatabaseValue = Nothing
		Me.SwRadioButton261.ZFamily = 0
		Me.SwRadioButton261.ZIsKey = False
		Me.SwRadioButton261.ZSaveValue = Nothing
		Me.SwRadioButton261.ZTableName = Nothing
		'
		'SwLabel119
		'
		Me.SwLabel119.BackColor = System.Drawing.Color.Transparent
		Me.SwLabel119.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SwLabel119.ForeColor = System.Drawing.Color.RoyalBlue
		Me.SwLabel119.Location = New System.Drawing.Point(8, 96)
		Me.SwLabel119.Name = "SwLabel119"
		Me.SwLabel119.Size = New System.Drawing.Size(80, 24)
		Me.SwLabel119.TabIndex = 300
		Me.SwLabel119.Text = "ROM:"
		Me.SwLabel119.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'SwTextBox5
		'
		Me.SwTextBox5.BackColor = System.Drawing.Color.PapayaWhip
		Me.SwTextBox5.Location = New System.Drawing.Point(104, 152)
		Me.SwTextBox5.Multiline = True
		Me.SwTextBox5.Name = "SwTextBox5"
		Me.SwTextBox5.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
		Me.SwTextBox5.Size = New System.Drawing.Size(416, 48)
		Me.SwTextBox5.TabIndex = 208
		Me.SwTextBox5.Text = ""
		Me.SwTextBox5.Z_Val_FieldReference = Nothing
		Me.SwTextBox5.Z_Val_MaskEdit = ""
		Me.SwTextBox5.Z_Val_RegExPattern = melralin.solutions.swWindowControls.swTextBox.RegularExpressionModes.NotSet
		Me.SwTextBox5.Z_Val_Required = False
		Me.SwTextBox5.Z_Val_ShowErrorIcon = False
		Me.SwTextBox5.Z_Val_ValidationMode = melralin.solutions.swWindowControls.swTextBox.ValidationModes.MaskEdit
		Me.SwTextBox5.Z_Val_ValidText = Nothing
		Me.SwTextBox5.ZColumnName = "swellwriar"
		Me.SwTextBox5.ZControlId = 0
		Me.SwTextBox5.ZDataType = Nothing
		Me.SwTextBox5.ZIsKey = False
		Me.SwTextBox5.ZNotesMiscKey = False
		Me.SwTextBox5.ZScreenPartId = 17
		Me.SwTextBox5.ZTableName = Nothing
		'
		'SwPanel41
		'
		Me.SwPanel41.BackColor = System.Drawing.Color.Transparent
		Me.SwPanel41.Controls.Add(Me.SwRadioButton285)
		Me.SwPanel41.Controls.Add(Me.SwRadioButton154)
		Me.SwPanel41.Controls.Add(Me.SwRadioButton155)
		Me.SwPanel41.Controls.Add(Me.SwRadioButton156)
		Me.SwPanel41.Location = New System.Drawing.Point(104, 128)
		Me.SwPanel41.Name = "SwPanel41"
		Me.SwPanel41.Size = New System.Drawing.Size(384, 24)
		Me.SwPanel41.TabIndex = 207
		Me.SwPanel41.ZPanelType = 1
		'
		'SwRadioButton285
		'
		Me.SwRadioButton285.BackColor = System.Drawing.Color.Transparent
		Me.SwRadioButton285.Location = New System.Drawing.Point(296, 0)
		Me.SwRadioButton285.Name = "SwRadioButton285"
		Me.SwRadioButton285.Size = New System.Drawing.Size(88, 24)
		Me.SwRadioButton285.TabIndex = 15
		Me.SwRadioButton285.Text = "Resolved"
		Me.SwRadioButton285.ZCheckedColor = 0
		Me.SwRadioButton285.ZColumnName = "swellwri_status"
		Me.SwRadioButton285.ZControlId = 0
		Me.SwRadioButton285.ZDatabaseValue = Nothing
		Me.SwRadioButton285.ZFamily = 0
		Me.SwRadioButton285.ZIsKey = False
		Me.SwRadioButton285.ZSaveValue = Nothing
		Me.SwRadioButton285.ZTableName = Nothing
		'
		'SwRadioButton154
		'
		Me.SwRadioButton154.BackColor = System.Drawing.Color.Transparent
		Me.SwRadioButton154.Location = New System.Drawing.Point(0, 0)
		Me.SwRadioButton154.Name = "SwRadioButton154"
		Me.SwRadioButton154.Size = New System.Drawing.Size(96, 24)
		Me.SwRadioButton154.TabIndex = 12
		Me.SwRadioButton154.Text = "Increased"
		Me.SwRadioButton154.ZCheckedColor = 0
		Me.SwRadioButton154.ZColumnName = "swellwri_status"
		Me.SwRadioButton154.ZControlId = 0
		Me.SwRadioButton154.ZDatabaseValue = Nothing
		Me.SwRadioButton154.ZFamily = 1
		Me.SwRadioButton154.ZIsKey = False
		Me.SwRadioButton154.ZSaveValue = Nothing
		Me.SwRadioButton154.ZTableName = Nothing
		'
		'SwRadioButton155
		'
		Me.SwRadioButton155.BackColor = System.Drawing.Color.Transparent
		Me.SwRadioButton155.Location = New System.Drawing.Point(208, 0)
		Me.SwRadioButton155.Name = "SwRadioButton155"
		Me.SwRadioButton155.Size = New System.Drawing.Size(64, 24)
		Me.SwRadioButton155.TabIndex = 14
		Me.SwRadioButton155.Text = "Same"
		Me.SwRadioButton155.ZCheckedColor = 0
		Me.SwRadioButton155.ZColumnName = "swellwri_status"
		Me.SwRadioButton155.ZControlId = 0
		Me.SwRadioButton155.ZDatabaseValue = Nothing
		Me.SwRadioButton155.ZFamily = 0
		Me.SwRadioButton155.ZIsKey = False
		Me.SwRadioButton155.ZSaveValue = Nothing
		Me.SwRadioButton155.ZTableName = Nothing
		'
		'SwRadioButton156
		'
		Me.SwRadioButton156.BackColor = System.Drawing.Color.Transparent
		Me.SwRadioButton156.Location = New System.Drawing.Point(96, 0)
		Me.SwRadioButton156.Name = "SwRadioButton156"
		Me.SwRadioButton156.Size = New System.Drawing.Size(112, 24)
		Me.SwRadioButton156.TabIndex = 13
		Me.SwRadioButton156.Text = "Decreased"
		Me.SwRadioButton156.ZCheckedColor = 0
		Me.SwRadioButton156.ZColumnName = "swellwri_status"
		Me.SwRadioButton156.ZControlId = 0
		Me.SwRadioButton156.ZDatabaseValue = Nothing
		Me.SwRadioButton156.ZFamily = 0
		Me.SwRadioButton156.ZIsKey = False
		Me.SwRadioButton156.ZSaveValue = Nothing
		Me.SwRadioButton156.ZTableName = Nothing
		'
		'SwLabel71
		'
		Me.SwLabel71.BackColor = System.Drawing.Color.Transparent
		Me.SwLabel71.Location = New System.Drawing.Point(24, 152)
		Me.SwLabel71.Name = "SwLabel71"
		Me.SwLabel71.Size = New System.Drawing.Size(56, 23)
		Me.SwLabel71.TabIndex = 206
		Me.SwLabel71.Text = "Notes:"
		Me.SwLabel71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'SwLabel72
		'
		Me.SwLabel72.BackColor = System.Drawing.Color.Transparent
		Me.SwLabel72.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SwLabel72.ForeColor = System.Drawing.Color.RoyalBlue
		Me.SwLabel72.Location = New System.Drawing.Point(8, 128)
		Me.SwLabel72.Name = "SwLabel72"
		Me.SwLabel72.Size = New System.Drawing.Size(80, 23)
		Me.SwLabel72.TabIndex = 205
		Me.SwLabel72.Text = "Swelling:"
		Me.SwLabel72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'SwPanel29
		'
		Me.SwPanel29.BackColor = System.Drawing.Color.Transparent
		Me.SwPanel29.Controls.Add(Me.SwRadioButton130)
		Me.SwPanel29.Controls.Add(Me.SwRadioButton131)
		Me.SwPanel29.Controls.Add(Me.SwRadioButton132)
		Me.SwPanel29.Location = New System.Drawing.Point(200, 64)
		Me.SwPanel29.Name = "SwPanel29"
		Me.SwPanel29.Size = New System.Drawing.Size(224, 24)
		Me.SwPanel29.TabIndex = 168
		Me.SwPanel29.ZPanelType = 1
		'
		'SwRadioButton130
		'
		Me.SwRadioButton130.BackColor = System.Drawing.Color.Transparent
		Me.SwRadioButton130.Location = New System.Drawing.Point(0, 0)
		Me.SwRadioButton130.Name = "SwRadioButton130"
		Me.SwRadioButton130.Size = New System.Drawing.Size(80, 24)
		Me.SwRadioButton130.TabIndex = 12
		Me.SwRadioButton130.Text = "Left"
		Me.SwRadioButton130.ZCheckedColor = 0
		Me.SwRadioButton130.ZColumnName = "tenwrinav"
		Me.SwRadioButton130.ZControlId = 0
		Me.SwRadioButton130.ZDatabaseValue = Nothing
		Me.SwRadioButton130.ZFamily = 1
		Me.SwRadioButton130.ZIsKey = False
		Me.SwRadioButton130.ZSaveValue = Nothing
		Me.SwRadioButton130.ZTableName = Nothing
		'
		'SwRadioButton131
		'
		Me.SwRadioButton131.BackColor = System.Drawing.Color.Transparent
		Me.SwRadioButton131.Location = New System.Drawing.Point(160, 0)
		Me.SwRadioButton131.Name = "SwRadioButton131"
		Me.SwRadioButton131.Size = New System.Drawing.Size(64, 24)
		Me.SwRadioButton131.TabIndex = 14
		Me.SwRadioButton131.Text = "Both"
		Me.SwRadioButton131.ZCheckedColor = 0
		Me.SwRadioButton131.ZColumnName = "tenwrinav"
		Me.SwRadioButton131.ZControlId = 0
		Me.SwRadioButton131.ZDatabaseValue = Nothing
		Me.SwRadioButton131.ZFamily = 0
		Me.SwRadioButton131.ZIsKey = False
		Me.SwRadioButton131.ZSaveValue = Nothing
		Me.SwRadioButton131.ZTableName = Nothing
		'
		'SwRadioButton132
		'
		Me.SwRadioButton132.BackColor = System.Drawing.Color.Transparent
		Me.SwRadioButton132.Location = New System.Drawing.Point(80, 0)
		Me.SwRadioButton132.Name = "SwRadioButton132"
		Me.SwRadioButton132.Size = New System.Drawing.Size(80, 24)
		Me.SwRadioButton132.TabIndex = 13
		Me.SwRadioButton132.Text = "Right"
		Me.SwRadioButton132.ZCheckedColor = 0
		Me.SwRadioButton132.ZColumnName = "tenwrinav"
		Me.SwRadioButton132.ZControlId = 0
		Me.SwRadioButton132.ZDatabaseValue = Nothing
		Me.SwRadioButton132.ZFamily = 0
		Me.SwRadioButton132.ZIsKey = False
		Me.SwRadioButton132.ZSaveValue = Nothing
		Me.SwRadioButton132.ZTableName = Nothing
		'
		'SwPanel36
		'
		Me.SwPanel36.BackColor = System.Drawing.Color.Transparent
		Me.SwPanel36.Controls.Add(Me.SwRadioButton139)
		Me.SwPanel36.Controls.Add(Me.SwRadioButton140)
		Me.SwPanel36.Controls.Add(Me.SwRadioButton141)
		Me.SwPanel36.Location = New System.Drawing.Point(200, 32)
		Me.SwPanel36.Name = "SwPanel36"
		Me.SwPanel36.Size = New System.Drawing.Size(224, 24)
		Me.SwPanel36.TabIndex = 165
		Me.SwPanel36.ZPanelType = 1
		'
		'SwRadioButton139
		'
		Me.SwRadioButton139.BackColor = System.Drawing.Color.Transparent
		Me.SwRadioButton139.Location = New System.Drawing.Point(0, 0)
		Me.SwRadioButton139.Name = "SwRadioButton139"
		Me.SwRadioButton139.Size = New System.Drawing.Size(80, 24)
		Me.SwRadioButton139.TabIndex = 12
		Me.SwRadioButton139.Text = "Left"
		Me.SwRadioButton139.ZCheckedColor = 0
		Me.SwRadioButton139.ZColumnName = "tenwrisnu"
		Me.SwRadioButton139.ZControlId = 0
		Me.SwRadioButton139.ZDatabaseValue = Nothing
		Me.SwRadioButton139.ZFamily = 1
		Me.SwRadioButton139.ZIsKey = False
		Me.SwRadioButton139.ZSaveValue = Nothing
		Me.SwRadioButton139.ZTableName = Nothing
		'
		'SwRadioButton140
		'
		Me.SwRadioButton140.BackColor = System.Drawing.Color.Transparent
		Me.SwRadioButton140.Location = New System.Drawing.Point(160, 0)
		Me.SwRadioButton140.Name = "SwRadioButton140"
		Me.SwRadioButton140.Size = New System.Drawing.Size(64, 24)
		Me.SwRadioButton140.TabIndex = 14
		Me.SwRadioButton140.Text = "Both"
		Me.SwRadioButton140.ZCheckedColor = 0
		Me.SwRadioButton140.ZColumnName = "tenwrisnu"
		Me.SwRadioButton140.ZControlId = 0
		Me.SwRadioButton140.ZDatabaseValue = Nothing
		Me.SwRadioButton140.ZFamily = 0
		Me.SwRadioButton140.ZIsKey = False
		Me.SwRadioButton140.ZSaveValue = Nothing
		Me.SwRadioButton140.ZTableName = Nothing
		'
		'SwRadioButton141
		'
		Me.SwRadioButton141.BackColor = System.Drawing.Color.Transparent
		Me.SwRadioButton141.Location = New System.Drawing.Point(80, 0)
		Me.SwRadioButton141.Name = "SwRadioButton141"
		Me.SwRadioButton141.Size = New System.Drawing.Size(80, 24)
		Me.SwRadioButton141.TabIndex = 13
		Me.SwRadioButton141.Text = "Right"
		Me.SwRadioButton141.ZCheckedColor = 0
		Me.SwRadioButton141.ZColumnName = "tenwrisnu"
		Me.SwRadioButton141.ZControlId = 0
		Me.SwRadioButton141.ZDatabaseValue = Nothing
		Me.SwRadioButton141.ZFamily = 0
		Me.SwRadioButton141.ZIsKey = False
		Me.SwRadioButton141.ZSaveValue = Nothing
		Me.SwRadioButton141.ZTableName = Nothing
		'
		'SwLabel66
		'
		Me.SwLabel66.BackColor = System.Drawing.Color.Transparent
		Me.SwLabel66.Location = New System.Drawing.Point(32, 64)
		Me.SwLabel66.Name = "SwLabel66"
		Me.SwLabel66.Size = New System.Drawing.Size(128, 23)
		Me.SwLabel66.TabIndex = 164
		Me.SwLabel66.Text = "Navicular:"
		Me.SwLabel66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'SwLabel67
		'
		Me.SwLabel67.BackColor = System.Drawing.Color.Transparent
		Me.SwLabel67.Location = New System.Drawing.Point(32, 32)
		Me.SwLabel67.Name = "SwLabel67"
		Me.SwLabel67.Size = New System.Drawing.Size(128, 23)
		Me.SwLabel67.TabIndex = 163
		Me.SwLabel67.Text = "Snuff Box:"
		Me.SwLabel67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'SwLabel68
		'
		Me.SwLabel68.BackColor = System.Drawing.Color.Transparent
		Me.SwLabel68.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SwLabel68.ForeColor = System.Drawing.Color.RoyalBlue
		Me.SwLabel68.Location = New System.Drawing.Point(8, 8)
		Me.SwLabel68.Name = "SwLabel68"
		Me.SwLabel68.Size = New System.Drawing.Size(120, 23)
		Me.SwLabel68.TabIndex = 162
		Me.SwLabel68.Text = "Tenderness"
		Me.SwLabel68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'TabPage7
		'
		Me.TabPage7.Controls.Add(Me.SwCycleButton79)
		Me.TabPage7.Controls.Add(Me.SwCycleButton67)
		Me.TabPage7.Controls.Add(Me.SwCycleButton69)
		Me.TabPage7.Controls.Add(Me.SwCycleButton75)
		Me.TabPage7.Controls.Add(Me.SwCycleButton77)
		Me.TabPage7.Controls.Add(Me.SwCheckBox33)
		Me.TabPage7.Controls.Add(Me.SwPanel77)
		Me.TabPage7.Controls.Add(Me.SwLabel120)
		Me.TabPage7.Controls.Add(Me.SwTextBox6)
		Me.TabPage7.Controls.Add(Me.SwPanel42)
		Me.TabPage7.Controls.Add(Me.SwLabel73)
		Me.TabPage7.Controls.Add(Me.SwLabel74)
		Me.TabPage7.Controls.Add(Me.SwPanel12)
		Me.TabPage7.Controls.Add(Me.SwLabel26)
		Me.TabPage7.Controls.Add(Me.SwPanel20)
		Me.TabPage7.Controls.Add(Me.SwPanel21)
		Me.TabPage7.Controls.Add(Me.SwPanel22)
		Me.TabPage7.Controls.Add(Me.SwPanel23)
		Me.TabPage7.Controls.Add(Me.SwLabel29)
		Me.TabPage7.Controls.Add(Me.SwLabel31)
		Me.TabPage7.Controls.Add(Me.SwLabel32)
		Me.TabPage7.Controls.Add(Me.SwLabel33)
		Me.TabPage7.Controls.Add(Me.SwLabel34)
		Me.TabPage7.Location = New System.Drawing.Point(4, 27)
		Me.TabPage7.Name = "TabPage7"
		Me.TabPage7.Size = New System.Drawing.Size(856, 513)
		Me.TabPage7.TabIndex = 8
		Me.TabPage7.Text = "Knee"
		'
		'SwCycleButton79
		'
		Me.SwCycleButton79.ButtonType = Melralin.Solutions.CycleButton.swCycleButton.ControlTypes.Ordered_List
		Me.SwCycleButton79.Location = New System.Drawing.Point(464, 160)
		Me.SwCycleButton79.Name = "SwCycleButton79"
		Me.SwCycleButton79.Size = New System.Drawing.Size(88, 23)
		Me.SwCycleButton79.TabIndex = 341
		Me.SwCycleButton79.Text = "Grade ?"
		Me.SwCycleButton79.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.SwCycleButton79.ZColumnName = "tenknefib_det"
		Me.SwCycleButton79.ZDatabaseValue = ""
		'
		'SwCycleButton67
		'
		Me.SwCycleButton67.ButtonType = Melralin.Solutions.CycleButton.swCycleButton.ControlTypes.Ordered_List
		Me.SwCycleButton67.Location = New System.Drawing.Point(464, 128)
		Me.SwCycleButton67.Name = "SwCycleButton67"
		Me.SwCycleButton67.Size = New System.Drawing.Size(88, 23)
		Me.SwCycleButton67.TabIndex = 339
		Me.SwCycleButton67.Text = "Grade ?"
		Me.SwCycleButton67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.SwCycleButton67.ZColumnName = "tenkneinf_det"
		Me.SwCycleButton67.ZDatabaseValue = ""
		'
		'SwCycleButton69
		'
		Me.SwCycleButton69.ButtonType = Melralin.Solutions.CycleButton.swCycleButton.ControlTypes.Ordered_List
		Me.SwCycleButton69.Location = New System.Drawing.Point(464, 96)
		Me.SwCycleButton69.Name = "SwCycleButton69"
		Me.SwCycleButton69.Size = New System.Drawing.Size(88, 23)
		Me.SwCycleButton69.TabIndex = 337
		Me.SwCycleButton69.Text = "Grade ?"
		Me.SwCycleButton69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.SwCycleButton69.ZColumnName = "tenknepop_det"
		Me.SwCycleButton69.ZDatabaseValue = ""
		'
		'SwCycleButton75
		'
		Me.SwCycleButton75.ButtonType = Melralin.Solutions.CycleButton.swCycleButton.ControlTypes.Ordered_List
		Me.SwCycleButton75.Location = New System.Drawing.Point(464, 64)
		Me.SwCycleButton75.Name = "SwCycleButton75"
		Me.SwCycleButton75.Size = New System.Drawing.Size(88, 23)
		Me.SwCycleButton75.TabIndex = 335
		Me.SwCycleButton75.Text = "Grade ?"
		Me.SwCycleButton75.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.SwCycleButton75.ZColumnName = "tenknetibt_det"
		Me.SwCycleButton75.ZDatabaseValue = ""
		'
		'SwCycleButton77
		'
		Me.SwCycleButton77.ButtonType = Melralin.Solutions.CycleButton.swCycleButton.ControlTypes.Ordered_List
		Me.SwCycleButton77.Location = New System.Drawing.Point(464, 32)
		Me.SwCycleButton77.Name = "SwCycleButton77"
		Me.SwCycleButton77.Size = New System.Drawing.Size(88, 23)
		Me.SwCycleButton77.TabIndex = 331
		Me.SwCycleButton77.Text = "Grade ?"
		Me.SwCycleButton77.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.SwCycleButton77.ZColumnName = "tenknetibf_det"
		Me.SwCycleButton77.ZDatabaseValue = ""
		'
		'SwCheckBox33
		'
		Me.SwCheckBox33.BackColor = System.Drawing.Color.Transparent
		Me.SwCheckBox33.Location = New System.Drawing.Point(400, 192)
		Me.SwCheckBox33.Name = "SwCheckBox33"
		Me.SwCheckBox33.Size = New System.Drawing.Size(88, 24)
		Me.SwCheckBox33.TabIndex = 305
		Me.SwCheckBox33.Text = "Painful?"
		Me.SwCheckBox33.ZCheckedColor = 0
		Me.SwCheckBox33.ZColumnName = "romknepain"
		Me.SwCheckBox33.ZControlId = 0
		Me.SwCheckBox33.ZDatabaseValue = Nothing
		Me.SwCheckBox33.ZIsKey = False
		Me.SwCheckBox33.ZSaveValue = Nothing
		Me.SwCheckBox33.ZTableName = Nothing
		'
		'SwPanel77
		'
		Me.SwPanel77.BackColor = System.Drawing.Color.Transparent
		Me.SwPanel77.Controls.Add(Me.SwRadioButton262)
		Me.SwPanel77.Controls.Add(Me.SwRadioButton263)
		Me.SwPanel77.Controls.Add(Me.SwRadioButton264)
		Me.SwPanel77.Location = New System.Drawing.Point(104, 192)
		Me.SwPanel77.Name = "SwPanel77"
		Me.SwPanel77.Size = New System.Drawing.Size(272, 24)
		Me.SwPanel77.TabIndex = 304
		Me.SwPanel77.ZPanelType = 1
		'
		'SwRadioButton262
		'
		Me.SwRadioButton262.BackColor = System.Drawing.Color.Transparent
		Me.SwRadioButton262.Location = New System.Drawing.Point(0, 0)
		Me.SwRadioButton262.Name = "SwRadioButton262"
		Me.SwRadioButton262.Size = New System.Drawing.Size(96, 24)
		Me.SwRadioButton262.TabIndex = 12
		Me.SwRadioButton262.Text = "Increased"
		Me.SwRadioButton262.ZCheckedColor = 0
		Me.SwRadioButton262.ZColumnName = "romkne_status"
		Me.SwRadioButton262.ZControlId = 0
		Me.SwRadioButton262.ZDatabaseValue = Nothing
		Me.SwRadioButton262.ZFamily = 1
		Me.SwRadioButton262.ZIsKey = False
		Me.SwRadioButton262.ZSaveValue = Nothing
		Me.SwRadioButton262.ZTableName = Nothing
		'
		'SwRadioButton263
		'
		Me.SwRadioButton263.BackColor = System.Drawing.Color.Transparent
		Me.SwRadioButton263.Location = New System.Drawing.Point(208, 0)
		Me.SwRadioButton263.Name = "SwRadioButton263"
		Me.SwRadioButton263.Size = New System.Drawing.Size(64, 24)
		Me.SwRadioButton263.TabIndex = 14
		Me.SwRadioButton263.Text = "Same"
		Me.SwRadioButton263.ZCheckedColor = 0
		Me.SwRadioButton263.ZColumnName = "romkne_status"
		Me.SwRadioButton263.ZControlId = 0
		Me.SwRadioButton263.ZDatabaseValue = Nothing
		Me.SwRadioButton263.ZFamily = 0
		Me.SwRadioButton263.ZIsKey = False
		Me.SwRadioButton263.ZSaveValue = Nothing
		Me.SwRadioButton263.ZTableName = Nothing
		'
		'SwRadioButton264
		'
		Me.SwRadioButton264.BackColor = System.Drawing.Color.Transparent
		Me.SwRadioButton264.Location = New System.Drawing.Point(96, 0)
		Me.SwRadioButton264.Name = "SwRadioButton264"
		Me.SwRadioButton264.Size = New System.Drawing.Size(112, 24)
		Me.SwRadioButton264.TabIndex = 13
		Me.SwRadioButton264.Text = "Decreased"
		Me.SwRadioButton264.ZCheckedColor = 0
		Me.SwRadioButton264.ZColumnName = "romkne_status"
		Me.SwRadioButton264.ZControlId = 0
		Me.SwRadioButton264.ZDatabaseValue = Nothing
		Me.SwRadioButton264.ZFamily = 0
		Me.SwRadioButton264.ZIsKey = False
		Me.SwRadioButton264.ZSaveValue = Nothing
		Me.SwRadioButton264.ZTableName = Nothing
		'
		'SwLabel120
		'
		Me.SwLabel120.BackColor = System.Drawing.Color.Transparent
		Me.SwLabel120.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
	End Sub

#End Region

End Class
