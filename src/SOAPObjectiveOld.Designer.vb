<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SOAPObjectiveOld
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents SwCheckBox66 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox67 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwTextBox9 As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents SwCheckBox64 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox65 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwLabel22 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwCheckBox63 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox62 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox61 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwTextBox8 As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents SwCheckBox54 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox55 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox56 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox57 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox58 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox59 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox60 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwLabel21 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwTextBox7 As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents SwCheckBox47 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox48 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox49 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox50 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox51 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox52 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox53 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwLabel20 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwTextBox6 As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents SwCheckBox40 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox41 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox42 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox43 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox44 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox45 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox46 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwLabel19 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwTextBox5 As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents SwCheckBox39 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox38 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox37 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox36 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox35 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox34 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox33 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwLabel18 As Melralin.Solutions.swWindowControls.swLabel
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.SwCheckBox66 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox67 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwTextBox9 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwCheckBox64 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox65 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwLabel22 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwCheckBox63 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox62 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox61 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwTextBox8 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwCheckBox54 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox55 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox56 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox57 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox58 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox59 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox60 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwLabel21 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwTextBox7 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwCheckBox47 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox48 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox49 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox50 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox51 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox52 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox53 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwLabel20 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwTextBox6 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwCheckBox40 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox41 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox42 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox43 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox44 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox45 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox46 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwLabel19 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwTextBox5 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwCheckBox39 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox38 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox37 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox36 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox35 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox34 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox33 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwLabel18 = New Melralin.Solutions.swWindowControls.swLabel
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SwCheckBox66
        '
        Me.SwCheckBox66.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox66.Location = New System.Drawing.Point(272, 352)
        Me.SwCheckBox66.Name = "SwCheckBox66"
        Me.SwCheckBox66.Size = New System.Drawing.Size(72, 24)
        Me.SwCheckBox66.TabIndex = 134
        Me.SwCheckBox66.Text = "Same"
        Me.SwCheckBox66.UseVisualStyleBackColor = False
        Me.SwCheckBox66.ZCheckedColor = 0
        Me.SwCheckBox66.ZColumnName = "SwellingSame"
        Me.SwCheckBox66.ZControlId = 0
        Me.SwCheckBox66.ZDatabaseValue = Nothing
        Me.SwCheckBox66.ZIsKey = False
        Me.SwCheckBox66.ZSaveValue = Nothing
        Me.SwCheckBox66.ZTableName = Nothing
        '
        'SwCheckBox67
        '
        Me.SwCheckBox67.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox67.Location = New System.Drawing.Point(144, 352)
        Me.SwCheckBox67.Name = "SwCheckBox67"
        Me.SwCheckBox67.Size = New System.Drawing.Size(112, 24)
        Me.SwCheckBox67.TabIndex = 133
        Me.SwCheckBox67.Text = "Decreased"
        Me.SwCheckBox67.UseVisualStyleBackColor = False
        Me.SwCheckBox67.ZCheckedColor = 0
        Me.SwCheckBox67.ZColumnName = "SwellingDecreased"
        Me.SwCheckBox67.ZControlId = 0
        Me.SwCheckBox67.ZDatabaseValue = Nothing
        Me.SwCheckBox67.ZIsKey = False
        Me.SwCheckBox67.ZSaveValue = Nothing
        Me.SwCheckBox67.ZTableName = Nothing
        '
        'SwTextBox9
        '
        Me.SwTextBox9.BackColor = System.Drawing.Color.PapayaWhip
        Me.SwTextBox9.EnableSpellChecking = False
        Me.SwTextBox9.Location = New System.Drawing.Point(88, 384)
        Me.SwTextBox9.MaxLength = 100
        Me.SwTextBox9.Name = "SwTextBox9"
        Me.SwTextBox9.Size = New System.Drawing.Size(576, 24)
        Me.SwTextBox9.TabIndex = 132
        Me.SwTextBox9.Z_Val_FieldReference = Nothing
        Me.SwTextBox9.Z_Val_MaskEdit = ""
        Me.SwTextBox9.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox9.Z_Val_Required = False
        Me.SwTextBox9.Z_Val_ShowErrorIcon = False
        Me.SwTextBox9.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox9.Z_Val_ValidText = Nothing
        Me.SwTextBox9.ZColumnName = "SwellingArea"
        Me.SwTextBox9.ZControlId = 0
        Me.SwTextBox9.ZDataType = Nothing
        Me.SwTextBox9.ZIsKey = False
        Me.SwTextBox9.ZNotesMiscKey = False
        Me.SwTextBox9.ZScreenPartId = 16
        Me.SwTextBox9.ZTableName = Nothing
        '
        'SwCheckBox64
        '
        Me.SwCheckBox64.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox64.Location = New System.Drawing.Point(24, 376)
        Me.SwCheckBox64.Name = "SwCheckBox64"
        Me.SwCheckBox64.Size = New System.Drawing.Size(72, 24)
        Me.SwCheckBox64.TabIndex = 131
        Me.SwCheckBox64.Text = "Area"
        Me.SwCheckBox64.UseVisualStyleBackColor = False
        Me.SwCheckBox64.ZCheckedColor = 0
        Me.SwCheckBox64.ZColumnName = Nothing
        Me.SwCheckBox64.ZControlId = 0
        Me.SwCheckBox64.ZDatabaseValue = Nothing
        Me.SwCheckBox64.ZIsKey = False
        Me.SwCheckBox64.ZSaveValue = Nothing
        Me.SwCheckBox64.ZTableName = Nothing
        '
        'SwCheckBox65
        '
        Me.SwCheckBox65.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox65.Location = New System.Drawing.Point(24, 352)
        Me.SwCheckBox65.Name = "SwCheckBox65"
        Me.SwCheckBox65.Size = New System.Drawing.Size(104, 24)
        Me.SwCheckBox65.TabIndex = 130
        Me.SwCheckBox65.Text = "Increased"
        Me.SwCheckBox65.UseVisualStyleBackColor = False
        Me.SwCheckBox65.ZCheckedColor = 0
        Me.SwCheckBox65.ZColumnName = "SwellingIncreased"
        Me.SwCheckBox65.ZControlId = 0
        Me.SwCheckBox65.ZDatabaseValue = Nothing
        Me.SwCheckBox65.ZIsKey = False
        Me.SwCheckBox65.ZSaveValue = Nothing
        Me.SwCheckBox65.ZTableName = Nothing
        '
        'SwLabel22
        '
        Me.SwLabel22.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel22.Location = New System.Drawing.Point(8, 328)
        Me.SwLabel22.Name = "SwLabel22"
        Me.SwLabel22.Size = New System.Drawing.Size(64, 23)
        Me.SwLabel22.TabIndex = 129
        Me.SwLabel22.Text = "Swelling"
        Me.SwLabel22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel22.ZControlId = 0
        '
        'SwCheckBox63
        '
        Me.SwCheckBox63.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox63.Location = New System.Drawing.Point(328, 272)
        Me.SwCheckBox63.Name = "SwCheckBox63"
        Me.SwCheckBox63.Size = New System.Drawing.Size(72, 24)
        Me.SwCheckBox63.TabIndex = 128
        Me.SwCheckBox63.Text = "Center"
        Me.SwCheckBox63.UseVisualStyleBackColor = False
        Me.SwCheckBox63.ZCheckedColor = 0
        Me.SwCheckBox63.ZColumnName = "SpasmPVMCenter"
        Me.SwCheckBox63.ZControlId = 0
        Me.SwCheckBox63.ZDatabaseValue = Nothing
        Me.SwCheckBox63.ZIsKey = False
        Me.SwCheckBox63.ZSaveValue = Nothing
        Me.SwCheckBox63.ZTableName = Nothing
        '
        'SwCheckBox62
        '
        Me.SwCheckBox62.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox62.Location = New System.Drawing.Point(328, 200)
        Me.SwCheckBox62.Name = "SwCheckBox62"
        Me.SwCheckBox62.Size = New System.Drawing.Size(72, 24)
        Me.SwCheckBox62.TabIndex = 127
        Me.SwCheckBox62.Text = "Center"
        Me.SwCheckBox62.UseVisualStyleBackColor = False
        Me.SwCheckBox62.ZCheckedColor = 0
        Me.SwCheckBox62.ZColumnName = "MFTPSuboccipitalisCenter"
        Me.SwCheckBox62.ZControlId = 0
        Me.SwCheckBox62.ZDatabaseValue = Nothing
        Me.SwCheckBox62.ZIsKey = False
        Me.SwCheckBox62.ZSaveValue = Nothing
        Me.SwCheckBox62.ZTableName = Nothing
        '
        'SwCheckBox61
        '
        Me.SwCheckBox61.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox61.Location = New System.Drawing.Point(328, 112)
        Me.SwCheckBox61.Name = "SwCheckBox61"
        Me.SwCheckBox61.Size = New System.Drawing.Size(72, 24)
        Me.SwCheckBox61.TabIndex = 126
        Me.SwCheckBox61.Text = "Center"
        Me.SwCheckBox61.UseVisualStyleBackColor = False
        Me.SwCheckBox61.ZCheckedColor = 0
        Me.SwCheckBox61.ZColumnName = "IMTCenter"
        Me.SwCheckBox61.ZControlId = 0
        Me.SwCheckBox61.ZDatabaseValue = Nothing
        Me.SwCheckBox61.ZIsKey = False
        Me.SwCheckBox61.ZSaveValue = Nothing
        Me.SwCheckBox61.ZTableName = Nothing
        '
        'SwTextBox8
        '
        Me.SwTextBox8.BackColor = System.Drawing.Color.PapayaWhip
        Me.SwTextBox8.EnableSpellChecking = False
        Me.SwTextBox8.Location = New System.Drawing.Point(88, 304)
        Me.SwTextBox8.MaxLength = 100
        Me.SwTextBox8.Name = "SwTextBox8"
        Me.SwTextBox8.Size = New System.Drawing.Size(576, 24)
        Me.SwTextBox8.TabIndex = 125
        Me.SwTextBox8.Z_Val_FieldReference = Nothing
        Me.SwTextBox8.Z_Val_MaskEdit = ""
        Me.SwTextBox8.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox8.Z_Val_Required = False
        Me.SwTextBox8.Z_Val_ShowErrorIcon = False
        Me.SwTextBox8.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox8.Z_Val_ValidText = Nothing
        Me.SwTextBox8.ZColumnName = "SpasmOtherText"
        Me.SwTextBox8.ZControlId = 0
        Me.SwTextBox8.ZDataType = Nothing
        Me.SwTextBox8.ZIsKey = False
        Me.SwTextBox8.ZNotesMiscKey = False
        Me.SwTextBox8.ZScreenPartId = 15
        Me.SwTextBox8.ZTableName = Nothing
        '
        'SwCheckBox54
        '
        Me.SwCheckBox54.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox54.Location = New System.Drawing.Point(24, 296)
        Me.SwCheckBox54.Name = "SwCheckBox54"
        Me.SwCheckBox54.Size = New System.Drawing.Size(72, 24)
        Me.SwCheckBox54.TabIndex = 124
        Me.SwCheckBox54.Text = "Other"
        Me.SwCheckBox54.UseVisualStyleBackColor = False
        Me.SwCheckBox54.ZCheckedColor = 0
        Me.SwCheckBox54.ZColumnName = "SpasmOther"
        Me.SwCheckBox54.ZControlId = 0
        Me.SwCheckBox54.ZDatabaseValue = Nothing
        Me.SwCheckBox54.ZIsKey = False
        Me.SwCheckBox54.ZSaveValue = Nothing
        Me.SwCheckBox54.ZTableName = Nothing
        '
        'SwCheckBox55
        '
        Me.SwCheckBox55.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox55.Location = New System.Drawing.Point(592, 272)
        Me.SwCheckBox55.Name = "SwCheckBox55"
        Me.SwCheckBox55.Size = New System.Drawing.Size(80, 24)
        Me.SwCheckBox55.TabIndex = 123
        Me.SwCheckBox55.Text = "Lumbar"
        Me.SwCheckBox55.UseVisualStyleBackColor = False
        Me.SwCheckBox55.ZCheckedColor = 0
        Me.SwCheckBox55.ZColumnName = "SpasmLumbar"
        Me.SwCheckBox55.ZControlId = 0
        Me.SwCheckBox55.ZDatabaseValue = Nothing
        Me.SwCheckBox55.ZIsKey = False
        Me.SwCheckBox55.ZSaveValue = Nothing
        Me.SwCheckBox55.ZTableName = Nothing
        '
        'SwCheckBox56
        '
        Me.SwCheckBox56.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox56.Location = New System.Drawing.Point(496, 272)
        Me.SwCheckBox56.Name = "SwCheckBox56"
        Me.SwCheckBox56.Size = New System.Drawing.Size(88, 24)
        Me.SwCheckBox56.TabIndex = 122
        Me.SwCheckBox56.Text = "Thoracic"
        Me.SwCheckBox56.UseVisualStyleBackColor = False
        Me.SwCheckBox56.ZCheckedColor = 0
        Me.SwCheckBox56.ZColumnName = "SpasmThoracic"
        Me.SwCheckBox56.ZControlId = 0
        Me.SwCheckBox56.ZDatabaseValue = Nothing
        Me.SwCheckBox56.ZIsKey = False
        Me.SwCheckBox56.ZSaveValue = Nothing
        Me.SwCheckBox56.ZTableName = Nothing
        '
        'SwCheckBox57
        '
        Me.SwCheckBox57.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox57.Location = New System.Drawing.Point(408, 272)
        Me.SwCheckBox57.Name = "SwCheckBox57"
        Me.SwCheckBox57.Size = New System.Drawing.Size(80, 24)
        Me.SwCheckBox57.TabIndex = 121
        Me.SwCheckBox57.Text = "Cervical"
        Me.SwCheckBox57.UseVisualStyleBackColor = False
        Me.SwCheckBox57.ZCheckedColor = 0
        Me.SwCheckBox57.ZColumnName = "SpasmCervical"
        Me.SwCheckBox57.ZControlId = 0
        Me.SwCheckBox57.ZDatabaseValue = Nothing
        Me.SwCheckBox57.ZIsKey = False
        Me.SwCheckBox57.ZSaveValue = Nothing
        Me.SwCheckBox57.ZTableName = Nothing
        '
        'SwCheckBox58
        '
        Me.SwCheckBox58.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox58.Location = New System.Drawing.Point(264, 272)
        Me.SwCheckBox58.Name = "SwCheckBox58"
        Me.SwCheckBox58.Size = New System.Drawing.Size(72, 24)
        Me.SwCheckBox58.TabIndex = 120
        Me.SwCheckBox58.Text = "Right"
        Me.SwCheckBox58.UseVisualStyleBackColor = False
        Me.SwCheckBox58.ZCheckedColor = 0
        Me.SwCheckBox58.ZColumnName = "SpasmPVMRight"
        Me.SwCheckBox58.ZControlId = 0
        Me.SwCheckBox58.ZDatabaseValue = Nothing
        Me.SwCheckBox58.ZIsKey = False
        Me.SwCheckBox58.ZSaveValue = Nothing
        Me.SwCheckBox58.ZTableName = Nothing
        '
        'SwCheckBox59
        '
        Me.SwCheckBox59.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox59.Location = New System.Drawing.Point(208, 272)
        Me.SwCheckBox59.Name = "SwCheckBox59"
        Me.SwCheckBox59.Size = New System.Drawing.Size(56, 24)
        Me.SwCheckBox59.TabIndex = 119
        Me.SwCheckBox59.Text = "Left"
        Me.SwCheckBox59.UseVisualStyleBackColor = False
        Me.SwCheckBox59.ZCheckedColor = 0
        Me.SwCheckBox59.ZColumnName = "SpasmPVMLeft"
        Me.SwCheckBox59.ZControlId = 0
        Me.SwCheckBox59.ZDatabaseValue = Nothing
        Me.SwCheckBox59.ZIsKey = False
        Me.SwCheckBox59.ZSaveValue = Nothing
        Me.SwCheckBox59.ZTableName = Nothing
        '
        'SwCheckBox60
        '
        Me.SwCheckBox60.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox60.Location = New System.Drawing.Point(24, 272)
        Me.SwCheckBox60.Name = "SwCheckBox60"
        Me.SwCheckBox60.Size = New System.Drawing.Size(184, 24)
        Me.SwCheckBox60.TabIndex = 118
        Me.SwCheckBox60.Text = "Para Vertebral Muscle"
        Me.SwCheckBox60.UseVisualStyleBackColor = False
        Me.SwCheckBox60.ZCheckedColor = 0
        Me.SwCheckBox60.ZColumnName = "SpasmPVM"
        Me.SwCheckBox60.ZControlId = 0
        Me.SwCheckBox60.ZDatabaseValue = Nothing
        Me.SwCheckBox60.ZIsKey = False
        Me.SwCheckBox60.ZSaveValue = Nothing
        Me.SwCheckBox60.ZTableName = Nothing
        '
        'SwLabel21
        '
        Me.SwLabel21.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel21.Location = New System.Drawing.Point(8, 248)
        Me.SwLabel21.Name = "SwLabel21"
        Me.SwLabel21.Size = New System.Drawing.Size(56, 23)
        Me.SwLabel21.TabIndex = 117
        Me.SwLabel21.Text = "Spasm"
        Me.SwLabel21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel21.ZControlId = 0
        '
        'SwTextBox7
        '
        Me.SwTextBox7.BackColor = System.Drawing.Color.PapayaWhip
        Me.SwTextBox7.EnableSpellChecking = False
        Me.SwTextBox7.Location = New System.Drawing.Point(96, 232)
        Me.SwTextBox7.MaxLength = 100
        Me.SwTextBox7.Name = "SwTextBox7"
        Me.SwTextBox7.Size = New System.Drawing.Size(568, 24)
        Me.SwTextBox7.TabIndex = 116
        Me.SwTextBox7.Z_Val_FieldReference = Nothing
        Me.SwTextBox7.Z_Val_MaskEdit = ""
        Me.SwTextBox7.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox7.Z_Val_Required = False
        Me.SwTextBox7.Z_Val_ShowErrorIcon = False
        Me.SwTextBox7.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox7.Z_Val_ValidText = Nothing
        Me.SwTextBox7.ZColumnName = "MFTPOtherText"
        Me.SwTextBox7.ZControlId = 0
        Me.SwTextBox7.ZDataType = Nothing
        Me.SwTextBox7.ZIsKey = False
        Me.SwTextBox7.ZNotesMiscKey = False
        Me.SwTextBox7.ZScreenPartId = 14
        Me.SwTextBox7.ZTableName = Nothing
        '
        'SwCheckBox47
        '
        Me.SwCheckBox47.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox47.Location = New System.Drawing.Point(24, 224)
        Me.SwCheckBox47.Name = "SwCheckBox47"
        Me.SwCheckBox47.Size = New System.Drawing.Size(72, 24)
        Me.SwCheckBox47.TabIndex = 115
        Me.SwCheckBox47.Text = "Other"
        Me.SwCheckBox47.UseVisualStyleBackColor = False
        Me.SwCheckBox47.ZCheckedColor = 0
        Me.SwCheckBox47.ZColumnName = "MFTPOther"
        Me.SwCheckBox47.ZControlId = 0
        Me.SwCheckBox47.ZDatabaseValue = Nothing
        Me.SwCheckBox47.ZIsKey = False
        Me.SwCheckBox47.ZSaveValue = Nothing
        Me.SwCheckBox47.ZTableName = Nothing
        '
        'SwCheckBox48
        '
        Me.SwCheckBox48.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox48.Location = New System.Drawing.Point(592, 200)
        Me.SwCheckBox48.Name = "SwCheckBox48"
        Me.SwCheckBox48.Size = New System.Drawing.Size(80, 24)
        Me.SwCheckBox48.TabIndex = 114
        Me.SwCheckBox48.Text = "Lumbar"
        Me.SwCheckBox48.UseVisualStyleBackColor = False
        Me.SwCheckBox48.ZCheckedColor = 0
        Me.SwCheckBox48.ZColumnName = Nothing
        Me.SwCheckBox48.ZControlId = 0
        Me.SwCheckBox48.ZDatabaseValue = Nothing
        Me.SwCheckBox48.ZIsKey = False
        Me.SwCheckBox48.ZSaveValue = Nothing
        Me.SwCheckBox48.ZTableName = Nothing
        '
        'SwCheckBox49
        '
        Me.SwCheckBox49.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox49.Location = New System.Drawing.Point(496, 200)
        Me.SwCheckBox49.Name = "SwCheckBox49"
        Me.SwCheckBox49.Size = New System.Drawing.Size(88, 24)
        Me.SwCheckBox49.TabIndex = 113
        Me.SwCheckBox49.Text = "Thoracic"
        Me.SwCheckBox49.UseVisualStyleBackColor = False
        Me.SwCheckBox49.ZCheckedColor = 0
        Me.SwCheckBox49.ZColumnName = "MFTPThoracic"
        Me.SwCheckBox49.ZControlId = 0
        Me.SwCheckBox49.ZDatabaseValue = Nothing
        Me.SwCheckBox49.ZIsKey = False
        Me.SwCheckBox49.ZSaveValue = Nothing
        Me.SwCheckBox49.ZTableName = Nothing
        '
        'SwCheckBox50
        '
        Me.SwCheckBox50.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox50.Location = New System.Drawing.Point(408, 200)
        Me.SwCheckBox50.Name = "SwCheckBox50"
        Me.SwCheckBox50.Size = New System.Drawing.Size(80, 24)
        Me.SwCheckBox50.TabIndex = 112
        Me.SwCheckBox50.Text = "Cervical"
        Me.SwCheckBox50.UseVisualStyleBackColor = False
        Me.SwCheckBox50.ZCheckedColor = 0
        Me.SwCheckBox50.ZColumnName = "MFTPCervical"
        Me.SwCheckBox50.ZControlId = 0
        Me.SwCheckBox50.ZDatabaseValue = Nothing
        Me.SwCheckBox50.ZIsKey = False
        Me.SwCheckBox50.ZSaveValue = Nothing
        Me.SwCheckBox50.ZTableName = Nothing
        '
        'SwCheckBox51
        '
        Me.SwCheckBox51.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox51.Location = New System.Drawing.Point(264, 200)
        Me.SwCheckBox51.Name = "SwCheckBox51"
        Me.SwCheckBox51.Size = New System.Drawing.Size(72, 24)
        Me.SwCheckBox51.TabIndex = 111
        Me.SwCheckBox51.Text = "Right"
        Me.SwCheckBox51.UseVisualStyleBackColor = False
        Me.SwCheckBox51.ZCheckedColor = 0
        Me.SwCheckBox51.ZColumnName = "MFTPSuboccipitalisRight"
        Me.SwCheckBox51.ZControlId = 0
        Me.SwCheckBox51.ZDatabaseValue = Nothing
        Me.SwCheckBox51.ZIsKey = False
        Me.SwCheckBox51.ZSaveValue = Nothing
        Me.SwCheckBox51.ZTableName = Nothing
        '
        'SwCheckBox52
        '
        Me.SwCheckBox52.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox52.Location = New System.Drawing.Point(208, 200)
        Me.SwCheckBox52.Name = "SwCheckBox52"
        Me.SwCheckBox52.Size = New System.Drawing.Size(56, 24)
        Me.SwCheckBox52.TabIndex = 110
        Me.SwCheckBox52.Text = "Left"
        Me.SwCheckBox52.UseVisualStyleBackColor = False
        Me.SwCheckBox52.ZCheckedColor = 0
        Me.SwCheckBox52.ZColumnName = "MFTPSuboccipitalisLeft"
        Me.SwCheckBox52.ZControlId = 0
        Me.SwCheckBox52.ZDatabaseValue = Nothing
        Me.SwCheckBox52.ZIsKey = False
        Me.SwCheckBox52.ZSaveValue = Nothing
        Me.SwCheckBox52.ZTableName = Nothing
        '
        'SwCheckBox53
        '
        Me.SwCheckBox53.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox53.Location = New System.Drawing.Point(24, 200)
        Me.SwCheckBox53.Name = "SwCheckBox53"
        Me.SwCheckBox53.Size = New System.Drawing.Size(136, 24)
        Me.SwCheckBox53.TabIndex = 109
        Me.SwCheckBox53.Text = "Suboccipitalis"
        Me.SwCheckBox53.UseVisualStyleBackColor = False
        Me.SwCheckBox53.ZCheckedColor = 0
        Me.SwCheckBox53.ZColumnName = "MFTPSuboccipitalis"
        Me.SwCheckBox53.ZControlId = 0
        Me.SwCheckBox53.ZDatabaseValue = Nothing
        Me.SwCheckBox53.ZIsKey = False
        Me.SwCheckBox53.ZSaveValue = Nothing
        Me.SwCheckBox53.ZTableName = Nothing
        '
        'SwLabel20
        '
        Me.SwLabel20.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel20.Location = New System.Drawing.Point(8, 176)
        Me.SwLabel20.Name = "SwLabel20"
        Me.SwLabel20.Size = New System.Drawing.Size(192, 23)
        Me.SwLabel20.TabIndex = 108
        Me.SwLabel20.Text = "Myo-facial Trigger Point"
        Me.SwLabel20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel20.ZControlId = 0
        '
        'SwTextBox6
        '
        Me.SwTextBox6.BackColor = System.Drawing.Color.PapayaWhip
        Me.SwTextBox6.EnableSpellChecking = False
        Me.SwTextBox6.Location = New System.Drawing.Point(104, 144)
        Me.SwTextBox6.MaxLength = 100
        Me.SwTextBox6.Name = "SwTextBox6"
        Me.SwTextBox6.Size = New System.Drawing.Size(560, 24)
        Me.SwTextBox6.TabIndex = 107
        Me.SwTextBox6.Z_Val_FieldReference = Nothing
        Me.SwTextBox6.Z_Val_MaskEdit = ""
        Me.SwTextBox6.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox6.Z_Val_Required = False
        Me.SwTextBox6.Z_Val_ShowErrorIcon = False
        Me.SwTextBox6.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox6.Z_Val_ValidText = Nothing
        Me.SwTextBox6.ZColumnName = "IMTOtherText"
        Me.SwTextBox6.ZControlId = 0
        Me.SwTextBox6.ZDataType = Nothing
        Me.SwTextBox6.ZIsKey = False
        Me.SwTextBox6.ZNotesMiscKey = False
        Me.SwTextBox6.ZScreenPartId = 13
        Me.SwTextBox6.ZTableName = Nothing
        '
        'SwCheckBox40
        '
        Me.SwCheckBox40.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox40.Location = New System.Drawing.Point(24, 136)
        Me.SwCheckBox40.Name = "SwCheckBox40"
        Me.SwCheckBox40.Size = New System.Drawing.Size(72, 24)
        Me.SwCheckBox40.TabIndex = 106
        Me.SwCheckBox40.Text = "Other"
        Me.SwCheckBox40.UseVisualStyleBackColor = False
        Me.SwCheckBox40.ZCheckedColor = 0
        Me.SwCheckBox40.ZColumnName = "IMTOther"
        Me.SwCheckBox40.ZControlId = 0
        Me.SwCheckBox40.ZDatabaseValue = Nothing
        Me.SwCheckBox40.ZIsKey = False
        Me.SwCheckBox40.ZSaveValue = Nothing
        Me.SwCheckBox40.ZTableName = Nothing
        '
        'SwCheckBox41
        '
        Me.SwCheckBox41.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox41.Location = New System.Drawing.Point(592, 112)
        Me.SwCheckBox41.Name = "SwCheckBox41"
        Me.SwCheckBox41.Size = New System.Drawing.Size(80, 24)
        Me.SwCheckBox41.TabIndex = 105
        Me.SwCheckBox41.Text = "Lumbar"
        Me.SwCheckBox41.UseVisualStyleBackColor = False
        Me.SwCheckBox41.ZCheckedColor = 0
        Me.SwCheckBox41.ZColumnName = "IMTLumbar"
        Me.SwCheckBox41.ZControlId = 0
        Me.SwCheckBox41.ZDatabaseValue = Nothing
        Me.SwCheckBox41.ZIsKey = False
        Me.SwCheckBox41.ZSaveValue = Nothing
        Me.SwCheckBox41.ZTableName = Nothing
        '
        'SwCheckBox42
        '
        Me.SwCheckBox42.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox42.Location = New System.Drawing.Point(496, 112)
        Me.SwCheckBox42.Name = "SwCheckBox42"
        Me.SwCheckBox42.Size = New System.Drawing.Size(88, 24)
        Me.SwCheckBox42.TabIndex = 104
        Me.SwCheckBox42.Text = "Thoracic"
        Me.SwCheckBox42.UseVisualStyleBackColor = False
        Me.SwCheckBox42.ZCheckedColor = 0
        Me.SwCheckBox42.ZColumnName = "IMTThoracic"
        Me.SwCheckBox42.ZControlId = 0
        Me.SwCheckBox42.ZDatabaseValue = Nothing
        Me.SwCheckBox42.ZIsKey = False
        Me.SwCheckBox42.ZSaveValue = Nothing
        Me.SwCheckBox42.ZTableName = Nothing
        '
        'SwCheckBox43
        '
        Me.SwCheckBox43.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox43.Location = New System.Drawing.Point(408, 112)
        Me.SwCheckBox43.Name = "SwCheckBox43"
        Me.SwCheckBox43.Size = New System.Drawing.Size(80, 24)
        Me.SwCheckBox43.TabIndex = 103
        Me.SwCheckBox43.Text = "Cervical"
        Me.SwCheckBox43.UseVisualStyleBackColor = False
        Me.SwCheckBox43.ZCheckedColor = 0
        Me.SwCheckBox43.ZColumnName = "IMTCervical"
        Me.SwCheckBox43.ZControlId = 0
        Me.SwCheckBox43.ZDatabaseValue = Nothing
        Me.SwCheckBox43.ZIsKey = False
        Me.SwCheckBox43.ZSaveValue = Nothing
        Me.SwCheckBox43.ZTableName = Nothing
        '
        'SwCheckBox44
        '
        Me.SwCheckBox44.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox44.Location = New System.Drawing.Point(264, 112)
        Me.SwCheckBox44.Name = "SwCheckBox44"
        Me.SwCheckBox44.Size = New System.Drawing.Size(64, 24)
        Me.SwCheckBox44.TabIndex = 102
        Me.SwCheckBox44.Text = "Right"
        Me.SwCheckBox44.UseVisualStyleBackColor = False
        Me.SwCheckBox44.ZCheckedColor = 0
        Me.SwCheckBox44.ZColumnName = "IMTRight"
        Me.SwCheckBox44.ZControlId = 0
        Me.SwCheckBox44.ZDatabaseValue = Nothing
        Me.SwCheckBox44.ZIsKey = False
        Me.SwCheckBox44.ZSaveValue = Nothing
        Me.SwCheckBox44.ZTableName = Nothing
        '
        'SwCheckBox45
        '
        Me.SwCheckBox45.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox45.Location = New System.Drawing.Point(208, 112)
        Me.SwCheckBox45.Name = "SwCheckBox45"
        Me.SwCheckBox45.Size = New System.Drawing.Size(56, 24)
        Me.SwCheckBox45.TabIndex = 101
        Me.SwCheckBox45.Text = "Left"
        Me.SwCheckBox45.UseVisualStyleBackColor = False
        Me.SwCheckBox45.ZCheckedColor = 0
        Me.SwCheckBox45.ZColumnName = "IMTLeft"
        Me.SwCheckBox45.ZControlId = 0
        Me.SwCheckBox45.ZDatabaseValue = Nothing
        Me.SwCheckBox45.ZIsKey = False
        Me.SwCheckBox45.ZSaveValue = Nothing
        Me.SwCheckBox45.ZTableName = Nothing
        '
        'SwCheckBox46
        '
        Me.SwCheckBox46.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox46.Location = New System.Drawing.Point(24, 112)
        Me.SwCheckBox46.Name = "SwCheckBox46"
        Me.SwCheckBox46.Size = New System.Drawing.Size(184, 24)
        Me.SwCheckBox46.TabIndex = 100
        Me.SwCheckBox46.Text = "Para Vertebral Muscle"
        Me.SwCheckBox46.UseVisualStyleBackColor = False
        Me.SwCheckBox46.ZCheckedColor = 0
        Me.SwCheckBox46.ZColumnName = "IMTPVM"
        Me.SwCheckBox46.ZControlId = 0
        Me.SwCheckBox46.ZDatabaseValue = Nothing
        Me.SwCheckBox46.ZIsKey = False
        Me.SwCheckBox46.ZSaveValue = Nothing
        Me.SwCheckBox46.ZTableName = Nothing
        '
        'SwLabel19
        '
        Me.SwLabel19.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel19.Location = New System.Drawing.Point(8, 88)
        Me.SwLabel19.Name = "SwLabel19"
        Me.SwLabel19.Size = New System.Drawing.Size(224, 23)
        Me.SwLabel19.TabIndex = 99
        Me.SwLabel19.Text = "Increased Muscle Tone"
        Me.SwLabel19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel19.ZControlId = 0
        '
        'SwTextBox5
        '
        Me.SwTextBox5.BackColor = System.Drawing.Color.PapayaWhip
        Me.SwTextBox5.EnableSpellChecking = False
        Me.SwTextBox5.Location = New System.Drawing.Point(104, 64)
        Me.SwTextBox5.MaxLength = 100
        Me.SwTextBox5.Name = "SwTextBox5"
        Me.SwTextBox5.Size = New System.Drawing.Size(560, 24)
        Me.SwTextBox5.TabIndex = 98
        Me.SwTextBox5.Z_Val_FieldReference = Nothing
        Me.SwTextBox5.Z_Val_MaskEdit = ""
        Me.SwTextBox5.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox5.Z_Val_Required = False
        Me.SwTextBox5.Z_Val_ShowErrorIcon = False
        Me.SwTextBox5.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox5.Z_Val_ValidText = Nothing
        Me.SwTextBox5.ZColumnName = "TendernessOtherText"
        Me.SwTextBox5.ZControlId = 0
        Me.SwTextBox5.ZDataType = Nothing
        Me.SwTextBox5.ZIsKey = False
        Me.SwTextBox5.ZNotesMiscKey = False
        Me.SwTextBox5.ZScreenPartId = 12
        Me.SwTextBox5.ZTableName = Nothing
        '
        'SwCheckBox39
        '
        Me.SwCheckBox39.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox39.Location = New System.Drawing.Point(24, 56)
        Me.SwCheckBox39.Name = "SwCheckBox39"
        Me.SwCheckBox39.Size = New System.Drawing.Size(72, 24)
        Me.SwCheckBox39.TabIndex = 97
        Me.SwCheckBox39.Text = "Other"
        Me.SwCheckBox39.UseVisualStyleBackColor = False
        Me.SwCheckBox39.ZCheckedColor = 0
        Me.SwCheckBox39.ZColumnName = "TendernessOther"
        Me.SwCheckBox39.ZControlId = 0
        Me.SwCheckBox39.ZDatabaseValue = Nothing
        Me.SwCheckBox39.ZIsKey = False
        Me.SwCheckBox39.ZSaveValue = Nothing
        Me.SwCheckBox39.ZTableName = Nothing
        '
        'SwCheckBox38
        '
        Me.SwCheckBox38.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox38.Location = New System.Drawing.Point(592, 32)
        Me.SwCheckBox38.Name = "SwCheckBox38"
        Me.SwCheckBox38.Size = New System.Drawing.Size(80, 24)
        Me.SwCheckBox38.TabIndex = 96
        Me.SwCheckBox38.Text = "Lumbar"
        Me.SwCheckBox38.UseVisualStyleBackColor = False
        Me.SwCheckBox38.ZCheckedColor = 0
        Me.SwCheckBox38.ZColumnName = "TendernessLumbar"
        Me.SwCheckBox38.ZControlId = 0
        Me.SwCheckBox38.ZDatabaseValue = ""
        Me.SwCheckBox38.ZIsKey = False
        Me.SwCheckBox38.ZSaveValue = Nothing
        Me.SwCheckBox38.ZTableName = Nothing
        '
        'SwCheckBox37
        '
        Me.SwCheckBox37.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox37.Location = New System.Drawing.Point(496, 32)
        Me.SwCheckBox37.Name = "SwCheckBox37"
        Me.SwCheckBox37.Size = New System.Drawing.Size(88, 24)
        Me.SwCheckBox37.TabIndex = 95
        Me.SwCheckBox37.Text = "Thoracic"
        Me.SwCheckBox37.UseVisualStyleBackColor = False
        Me.SwCheckBox37.ZCheckedColor = 0
        Me.SwCheckBox37.ZColumnName = "TendernessThoracic"
        Me.SwCheckBox37.ZControlId = 0
        Me.SwCheckBox37.ZDatabaseValue = Nothing
        Me.SwCheckBox37.ZIsKey = False
        Me.SwCheckBox37.ZSaveValue = Nothing
        Me.SwCheckBox37.ZTableName = Nothing
        '
        'SwCheckBox36
        '
        Me.SwCheckBox36.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox36.Location = New System.Drawing.Point(408, 32)
        Me.SwCheckBox36.Name = "SwCheckBox36"
        Me.SwCheckBox36.Size = New System.Drawing.Size(80, 24)
        Me.SwCheckBox36.TabIndex = 94
        Me.SwCheckBox36.Text = "Cervical"
        Me.SwCheckBox36.UseVisualStyleBackColor = False
        Me.SwCheckBox36.ZCheckedColor = 0
        Me.SwCheckBox36.ZColumnName = "TendernessCervical"
        Me.SwCheckBox36.ZControlId = 0
        Me.SwCheckBox36.ZDatabaseValue = Nothing
        Me.SwCheckBox36.ZIsKey = False
        Me.SwCheckBox36.ZSaveValue = Nothing
        Me.SwCheckBox36.ZTableName = Nothing
        '
        'SwCheckBox35
        '
        Me.SwCheckBox35.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox35.Location = New System.Drawing.Point(264, 32)
        Me.SwCheckBox35.Name = "SwCheckBox35"
        Me.SwCheckBox35.Size = New System.Drawing.Size(72, 24)
        Me.SwCheckBox35.TabIndex = 93
        Me.SwCheckBox35.Text = "Right"
        Me.SwCheckBox35.UseVisualStyleBackColor = False
        Me.SwCheckBox35.ZCheckedColor = 0
        Me.SwCheckBox35.ZColumnName = "TendernessPVMRight"
        Me.SwCheckBox35.ZControlId = 0
        Me.SwCheckBox35.ZDatabaseValue = Nothing
        Me.SwCheckBox35.ZIsKey = False
        Me.SwCheckBox35.ZSaveValue = Nothing
        Me.SwCheckBox35.ZTableName = Nothing
        '
        'SwCheckBox34
        '
        Me.SwCheckBox34.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox34.Location = New System.Drawing.Point(208, 32)
        Me.SwCheckBox34.Name = "SwCheckBox34"
        Me.SwCheckBox34.Size = New System.Drawing.Size(56, 24)
        Me.SwCheckBox34.TabIndex = 92
        Me.SwCheckBox34.Text = "Left"
        Me.SwCheckBox34.UseVisualStyleBackColor = False
        Me.SwCheckBox34.ZCheckedColor = 0
        Me.SwCheckBox34.ZColumnName = "TendernessPVMLeft"
        Me.SwCheckBox34.ZControlId = 0
        Me.SwCheckBox34.ZDatabaseValue = Nothing
        Me.SwCheckBox34.ZIsKey = False
        Me.SwCheckBox34.ZSaveValue = Nothing
        Me.SwCheckBox34.ZTableName = Nothing
        '
        'SwCheckBox33
        '
        Me.SwCheckBox33.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox33.Location = New System.Drawing.Point(24, 32)
        Me.SwCheckBox33.Name = "SwCheckBox33"
        Me.SwCheckBox33.Size = New System.Drawing.Size(184, 24)
        Me.SwCheckBox33.TabIndex = 91
        Me.SwCheckBox33.Text = "Para-Vertebral Muscle"
        Me.SwCheckBox33.UseVisualStyleBackColor = False
        Me.SwCheckBox33.ZCheckedColor = 0
        Me.SwCheckBox33.ZColumnName = "TendernessPVM"
        Me.SwCheckBox33.ZControlId = 0
        Me.SwCheckBox33.ZDatabaseValue = Nothing
        Me.SwCheckBox33.ZIsKey = False
        Me.SwCheckBox33.ZSaveValue = Nothing
        Me.SwCheckBox33.ZTableName = Nothing
        '
        'SwLabel18
        '
        Me.SwLabel18.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel18.Location = New System.Drawing.Point(8, 8)
        Me.SwLabel18.Name = "SwLabel18"
        Me.SwLabel18.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel18.TabIndex = 90
        Me.SwLabel18.Text = "Tenderness"
        Me.SwLabel18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel18.ZControlId = 0
        '
        'SOAPObjectiveOld
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 17)
        Me.ClientSize = New System.Drawing.Size(672, 424)
        Me.Controls.Add(Me.SwCheckBox66)
        Me.Controls.Add(Me.SwCheckBox67)
        Me.Controls.Add(Me.SwTextBox9)
        Me.Controls.Add(Me.SwCheckBox64)
        Me.Controls.Add(Me.SwCheckBox65)
        Me.Controls.Add(Me.SwLabel22)
        Me.Controls.Add(Me.SwCheckBox63)
        Me.Controls.Add(Me.SwCheckBox62)
        Me.Controls.Add(Me.SwCheckBox61)
        Me.Controls.Add(Me.SwTextBox8)
        Me.Controls.Add(Me.SwCheckBox54)
        Me.Controls.Add(Me.SwCheckBox55)
        Me.Controls.Add(Me.SwCheckBox56)
        Me.Controls.Add(Me.SwCheckBox57)
        Me.Controls.Add(Me.SwCheckBox58)
        Me.Controls.Add(Me.SwCheckBox59)
        Me.Controls.Add(Me.SwCheckBox60)
        Me.Controls.Add(Me.SwLabel21)
        Me.Controls.Add(Me.SwTextBox7)
        Me.Controls.Add(Me.SwCheckBox47)
        Me.Controls.Add(Me.SwCheckBox48)
        Me.Controls.Add(Me.SwCheckBox49)
        Me.Controls.Add(Me.SwCheckBox50)
        Me.Controls.Add(Me.SwCheckBox51)
        Me.Controls.Add(Me.SwCheckBox52)
        Me.Controls.Add(Me.SwCheckBox53)
        Me.Controls.Add(Me.SwLabel20)
        Me.Controls.Add(Me.SwTextBox6)
        Me.Controls.Add(Me.SwCheckBox40)
        Me.Controls.Add(Me.SwCheckBox41)
        Me.Controls.Add(Me.SwCheckBox42)
        Me.Controls.Add(Me.SwCheckBox43)
        Me.Controls.Add(Me.SwCheckBox44)
        Me.Controls.Add(Me.SwCheckBox45)
        Me.Controls.Add(Me.SwCheckBox46)
        Me.Controls.Add(Me.SwLabel19)
        Me.Controls.Add(Me.SwTextBox5)
        Me.Controls.Add(Me.SwCheckBox39)
        Me.Controls.Add(Me.SwCheckBox38)
        Me.Controls.Add(Me.SwCheckBox37)
        Me.Controls.Add(Me.SwCheckBox36)
        Me.Controls.Add(Me.SwCheckBox35)
        Me.Controls.Add(Me.SwCheckBox34)
        Me.Controls.Add(Me.SwCheckBox33)
        Me.Controls.Add(Me.SwLabel18)
        Me.Name = "SOAPObjectiveOld"
        Me.Text = "Objective"
        Me.ZScreenId = 62
        Me.ZTableName = "Soap"
        Me.Controls.SetChildIndex(Me.SwLabel18, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBox33, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBox34, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBox35, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBox36, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBox37, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBox38, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBox39, 0)
        Me.Controls.SetChildIndex(Me.SwTextBox5, 0)
        Me.Controls.SetChildIndex(Me.SwLabel19, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBox46, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBox45, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBox44, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBox43, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBox42, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBox41, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBox40, 0)
        Me.Controls.SetChildIndex(Me.SwTextBox6, 0)
        Me.Controls.SetChildIndex(Me.SwLabel20, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBox53, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBox52, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBox51, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBox50, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBox49, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBox48, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBox47, 0)
        Me.Controls.SetChildIndex(Me.SwTextBox7, 0)
        Me.Controls.SetChildIndex(Me.SwLabel21, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBox60, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBox59, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBox58, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBox57, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBox56, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBox55, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBox54, 0)
        Me.Controls.SetChildIndex(Me.SwTextBox8, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBox61, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBox62, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBox63, 0)
        Me.Controls.SetChildIndex(Me.SwLabel22, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBox65, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBox64, 0)
        Me.Controls.SetChildIndex(Me.SwTextBox9, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBox67, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBox66, 0)
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
