<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RedYellowFlags
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TabControl1 = New Melralin.Solutions.swWindowControls.swTabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.SwTextBox1 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel3 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwCheckBox19 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox20 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox17 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox18 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox15 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox16 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox9 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox10 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox11 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox12 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox13 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox14 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwTextBox7 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel75 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwCheckBox8 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox6 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox7 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox5 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox4 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox3 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox2 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox1 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox34 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwLabel1 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwLabel2 = New Melralin.Solutions.swWindowControls.swLabel
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.SwCheckBox39 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox40 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwLabel10 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwCheckBox37 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwLabel9 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwCheckBox36 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox38 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwLabel8 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwCheckBox21 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox26 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox32 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox35 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwLabel7 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwCheckBox31 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox27 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox28 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox29 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox30 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwLabel6 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwLabel5 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwCheckBox22 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox23 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox24 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox25 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwLabel4 = New Melralin.Solutions.swWindowControls.swLabel
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.DrawMode = System.Windows.Forms.TabDrawMode.OwnerDrawFixed
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(800, 564)
        Me.TabControl1.TabIndex = 6
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage1.Controls.Add(Me.SwTextBox1)
        Me.TabPage1.Controls.Add(Me.SwLabel3)
        Me.TabPage1.Controls.Add(Me.SwCheckBox19)
        Me.TabPage1.Controls.Add(Me.SwCheckBox20)
        Me.TabPage1.Controls.Add(Me.SwCheckBox17)
        Me.TabPage1.Controls.Add(Me.SwCheckBox18)
        Me.TabPage1.Controls.Add(Me.SwCheckBox15)
        Me.TabPage1.Controls.Add(Me.SwCheckBox16)
        Me.TabPage1.Controls.Add(Me.SwCheckBox9)
        Me.TabPage1.Controls.Add(Me.SwCheckBox10)
        Me.TabPage1.Controls.Add(Me.SwCheckBox11)
        Me.TabPage1.Controls.Add(Me.SwCheckBox12)
        Me.TabPage1.Controls.Add(Me.SwCheckBox13)
        Me.TabPage1.Controls.Add(Me.SwCheckBox14)
        Me.TabPage1.Controls.Add(Me.SwTextBox7)
        Me.TabPage1.Controls.Add(Me.SwLabel75)
        Me.TabPage1.Controls.Add(Me.SwCheckBox8)
        Me.TabPage1.Controls.Add(Me.SwCheckBox6)
        Me.TabPage1.Controls.Add(Me.SwCheckBox7)
        Me.TabPage1.Controls.Add(Me.SwCheckBox5)
        Me.TabPage1.Controls.Add(Me.SwCheckBox4)
        Me.TabPage1.Controls.Add(Me.SwCheckBox3)
        Me.TabPage1.Controls.Add(Me.SwCheckBox2)
        Me.TabPage1.Controls.Add(Me.SwCheckBox1)
        Me.TabPage1.Controls.Add(Me.SwCheckBox34)
        Me.TabPage1.Controls.Add(Me.SwLabel1)
        Me.TabPage1.Controls.Add(Me.SwLabel2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 27)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(792, 533)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Page 1"
        '
        'SwTextBox1
        '
        Me.SwTextBox1.BackColor = System.Drawing.Color.PapayaWhip
        Me.SwTextBox1.Location = New System.Drawing.Point(81, 433)
        Me.SwTextBox1.MaxLength = 800
        Me.SwTextBox1.Multiline = True
        Me.SwTextBox1.Name = "SwTextBox1"
        Me.SwTextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SwTextBox1.Size = New System.Drawing.Size(634, 48)
        Me.SwTextBox1.TabIndex = 50
        Me.SwTextBox1.Z_Val_FieldReference = Nothing
        Me.SwTextBox1.Z_Val_MaskEdit = ""
        Me.SwTextBox1.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox1.Z_Val_Required = False
        Me.SwTextBox1.Z_Val_ShowErrorIcon = False
        Me.SwTextBox1.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.Validation_Not_Used
        Me.SwTextBox1.Z_Val_ValidText = Nothing
        Me.SwTextBox1.ZColumnName = "yellow_other"
        Me.SwTextBox1.ZControlId = 0
        Me.SwTextBox1.ZDataType = Nothing
        Me.SwTextBox1.ZIsKey = False
        Me.SwTextBox1.ZNotesMiscKey = False
        Me.SwTextBox1.ZScreenPartId = 12
        Me.SwTextBox1.ZTableName = Nothing
        '
        'SwLabel3
        '
        Me.SwLabel3.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel3.Location = New System.Drawing.Point(8, 433)
        Me.SwLabel3.Name = "SwLabel3"
        Me.SwLabel3.Size = New System.Drawing.Size(56, 23)
        Me.SwLabel3.TabIndex = 49
        Me.SwLabel3.Text = "Other:"
        Me.SwLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel3.ZControlId = 0
        '
        'SwCheckBox19
        '
        Me.SwCheckBox19.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox19.Location = New System.Drawing.Point(359, 401)
        Me.SwCheckBox19.Name = "SwCheckBox19"
        Me.SwCheckBox19.Size = New System.Drawing.Size(356, 24)
        Me.SwCheckBox19.TabIndex = 48
        Me.SwCheckBox19.Text = "Overprotective family and lack of support"
        Me.SwCheckBox19.UseVisualStyleBackColor = False
        Me.SwCheckBox19.ZCheckedColor = melralin.solutions.swWindowControls.CheckedColors.ChiroWriteCheck
        Me.SwCheckBox19.ZColumnName = "yellow_support"
        Me.SwCheckBox19.ZControlId = 0
        Me.SwCheckBox19.ZDatabaseValue = Nothing
        Me.SwCheckBox19.ZIsKey = False
        Me.SwCheckBox19.ZSaveValue = Nothing
        Me.SwCheckBox19.ZTableName = Nothing
        '
        'SwCheckBox20
        '
        Me.SwCheckBox20.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox20.Location = New System.Drawing.Point(11, 401)
        Me.SwCheckBox20.Name = "SwCheckBox20"
        Me.SwCheckBox20.Size = New System.Drawing.Size(311, 24)
        Me.SwCheckBox20.TabIndex = 47
        Me.SwCheckBox20.Text = "Unsociable hours (shift work)"
        Me.SwCheckBox20.UseVisualStyleBackColor = False
        Me.SwCheckBox20.ZCheckedColor = melralin.solutions.swWindowControls.CheckedColors.ChiroWriteCheck
        Me.SwCheckBox20.ZColumnName = "yellow_shiftwork"
        Me.SwCheckBox20.ZControlId = 0
        Me.SwCheckBox20.ZDatabaseValue = Nothing
        Me.SwCheckBox20.ZIsKey = False
        Me.SwCheckBox20.ZSaveValue = Nothing
        Me.SwCheckBox20.ZTableName = Nothing
        '
        'SwCheckBox17
        '
        Me.SwCheckBox17.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox17.Location = New System.Drawing.Point(359, 371)
        Me.SwCheckBox17.Name = "SwCheckBox17"
        Me.SwCheckBox17.Size = New System.Drawing.Size(356, 24)
        Me.SwCheckBox17.TabIndex = 46
        Me.SwCheckBox17.Text = "History of back pain,time-off, or other claims"
        Me.SwCheckBox17.UseVisualStyleBackColor = False
        Me.SwCheckBox17.ZCheckedColor = melralin.solutions.swWindowControls.CheckedColors.ChiroWriteCheck
        Me.SwCheckBox17.ZColumnName = "yellow_history"
        Me.SwCheckBox17.ZControlId = 0
        Me.SwCheckBox17.ZDatabaseValue = Nothing
        Me.SwCheckBox17.ZIsKey = False
        Me.SwCheckBox17.ZSaveValue = Nothing
        Me.SwCheckBox17.ZTableName = Nothing
        '
        'SwCheckBox18
        '
        Me.SwCheckBox18.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox18.Location = New System.Drawing.Point(11, 371)
        Me.SwCheckBox18.Name = "SwCheckBox18"
        Me.SwCheckBox18.Size = New System.Drawing.Size(311, 24)
        Me.SwCheckBox18.TabIndex = 45
        Me.SwCheckBox18.Text = "Problems with claim and compensation"
        Me.SwCheckBox18.UseVisualStyleBackColor = False
        Me.SwCheckBox18.ZCheckedColor = melralin.solutions.swWindowControls.CheckedColors.ChiroWriteCheck
        Me.SwCheckBox18.ZColumnName = "yellow_claim"
        Me.SwCheckBox18.ZControlId = 0
        Me.SwCheckBox18.ZDatabaseValue = Nothing
        Me.SwCheckBox18.ZIsKey = False
        Me.SwCheckBox18.ZSaveValue = Nothing
        Me.SwCheckBox18.ZTableName = Nothing
        '
        'SwCheckBox15
        '
        Me.SwCheckBox15.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox15.Location = New System.Drawing.Point(359, 341)
        Me.SwCheckBox15.Name = "SwCheckBox15"
        Me.SwCheckBox15.Size = New System.Drawing.Size(356, 24)
        Me.SwCheckBox15.TabIndex = 44
        Me.SwCheckBox15.Text = "Treatment beliefs do not fit best practice"
        Me.SwCheckBox15.UseVisualStyleBackColor = False
        Me.SwCheckBox15.ZCheckedColor = melralin.solutions.swWindowControls.CheckedColors.ChiroWriteCheck
        Me.SwCheckBox15.ZColumnName = "yellow_beliefs"
        Me.SwCheckBox15.ZControlId = 0
        Me.SwCheckBox15.ZDatabaseValue = Nothing
        Me.SwCheckBox15.ZIsKey = False
        Me.SwCheckBox15.ZSaveValue = Nothing
        Me.SwCheckBox15.ZTableName = Nothing
        '
        'SwCheckBox16
        '
        Me.SwCheckBox16.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox16.Location = New System.Drawing.Point(11, 341)
        Me.SwCheckBox16.Name = "SwCheckBox16"
        Me.SwCheckBox16.Size = New System.Drawing.Size(311, 24)
        Me.SwCheckBox16.TabIndex = 43
        Me.SwCheckBox16.Text = "Low or negative moods"
        Me.SwCheckBox16.UseVisualStyleBackColor = False
        Me.SwCheckBox16.ZCheckedColor = melralin.solutions.swWindowControls.CheckedColors.ChiroWriteCheck
        Me.SwCheckBox16.ZColumnName = "yellow_moods"
        Me.SwCheckBox16.ZControlId = 0
        Me.SwCheckBox16.ZDatabaseValue = Nothing
        Me.SwCheckBox16.ZIsKey = False
        Me.SwCheckBox16.ZSaveValue = Nothing
        Me.SwCheckBox16.ZTableName = Nothing
        '
        'SwCheckBox9
        '
        Me.SwCheckBox9.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox9.Location = New System.Drawing.Point(359, 311)
        Me.SwCheckBox9.Name = "SwCheckBox9"
        Me.SwCheckBox9.Size = New System.Drawing.Size(356, 24)
        Me.SwCheckBox9.TabIndex = 42
        Me.SwCheckBox9.Text = "'Sickness Behaviours'(like extended rest)"
        Me.SwCheckBox9.UseVisualStyleBackColor = False
        Me.SwCheckBox9.ZCheckedColor = melralin.solutions.swWindowControls.CheckedColors.ChiroWriteCheck
        Me.SwCheckBox9.ZColumnName = "yellow_sickness"
        Me.SwCheckBox9.ZControlId = 0
        Me.SwCheckBox9.ZDatabaseValue = Nothing
        Me.SwCheckBox9.ZIsKey = False
        Me.SwCheckBox9.ZSaveValue = Nothing
        Me.SwCheckBox9.ZTableName = Nothing
        '
        'SwCheckBox10
        '
        Me.SwCheckBox10.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox10.Location = New System.Drawing.Point(174, 281)
        Me.SwCheckBox10.Name = "SwCheckBox10"
        Me.SwCheckBox10.Size = New System.Drawing.Size(166, 24)
        Me.SwCheckBox10.TabIndex = 41
        Me.SwCheckBox10.Text = "Problems at work"
        Me.SwCheckBox10.UseVisualStyleBackColor = False
        Me.SwCheckBox10.ZCheckedColor = melralin.solutions.swWindowControls.CheckedColors.ChiroWriteCheck
        Me.SwCheckBox10.ZColumnName = "yellow_probwork"
        Me.SwCheckBox10.ZControlId = 0
        Me.SwCheckBox10.ZDatabaseValue = Nothing
        Me.SwCheckBox10.ZIsKey = False
        Me.SwCheckBox10.ZSaveValue = Nothing
        Me.SwCheckBox10.ZTableName = Nothing
        '
        'SwCheckBox11
        '
        Me.SwCheckBox11.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox11.Location = New System.Drawing.Point(359, 281)
        Me.SwCheckBox11.Name = "SwCheckBox11"
        Me.SwCheckBox11.Size = New System.Drawing.Size(178, 24)
        Me.SwCheckBox11.TabIndex = 40
        Me.SwCheckBox11.Text = "Poor job satisfaction"
        Me.SwCheckBox11.UseVisualStyleBackColor = False
        Me.SwCheckBox11.ZCheckedColor = melralin.solutions.swWindowControls.CheckedColors.ChiroWriteCheck
        Me.SwCheckBox11.ZColumnName = "yellow_jobsat"
        Me.SwCheckBox11.ZControlId = 0
        Me.SwCheckBox11.ZDatabaseValue = Nothing
        Me.SwCheckBox11.ZIsKey = False
        Me.SwCheckBox11.ZSaveValue = Nothing
        Me.SwCheckBox11.ZTableName = Nothing
        '
        'SwCheckBox12
        '
        Me.SwCheckBox12.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox12.Location = New System.Drawing.Point(543, 281)
        Me.SwCheckBox12.Name = "SwCheckBox12"
        Me.SwCheckBox12.Size = New System.Drawing.Size(202, 24)
        Me.SwCheckBox12.TabIndex = 39
        Me.SwCheckBox12.Text = "Heavy work"
        Me.SwCheckBox12.UseVisualStyleBackColor = False
        Me.SwCheckBox12.ZCheckedColor = melralin.solutions.swWindowControls.CheckedColors.ChiroWriteCheck
        Me.SwCheckBox12.ZColumnName = "yellow_heavywork"
        Me.SwCheckBox12.ZControlId = 0
        Me.SwCheckBox12.ZDatabaseValue = Nothing
        Me.SwCheckBox12.ZIsKey = False
        Me.SwCheckBox12.ZSaveValue = Nothing
        Me.SwCheckBox12.ZTableName = Nothing
        '
        'SwCheckBox13
        '
        Me.SwCheckBox13.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox13.Location = New System.Drawing.Point(11, 281)
        Me.SwCheckBox13.Name = "SwCheckBox13"
        Me.SwCheckBox13.Size = New System.Drawing.Size(157, 24)
        Me.SwCheckBox13.TabIndex = 38
        Me.SwCheckBox13.Text = "Social withdrawal"
        Me.SwCheckBox13.UseVisualStyleBackColor = False
        Me.SwCheckBox13.ZCheckedColor = melralin.solutions.swWindowControls.CheckedColors.ChiroWriteCheck
        Me.SwCheckBox13.ZColumnName = "yellow_social"
        Me.SwCheckBox13.ZControlId = 0
        Me.SwCheckBox13.ZDatabaseValue = Nothing
        Me.SwCheckBox13.ZIsKey = False
        Me.SwCheckBox13.ZSaveValue = Nothing
        Me.SwCheckBox13.ZTableName = Nothing
        '
        'SwCheckBox14
        '
        Me.SwCheckBox14.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox14.Location = New System.Drawing.Point(11, 311)
        Me.SwCheckBox14.Name = "SwCheckBox14"
        Me.SwCheckBox14.Size = New System.Drawing.Size(311, 24)
        Me.SwCheckBox14.TabIndex = 37
        Me.SwCheckBox14.Text = "Belief that pain and activity are harmful"
        Me.SwCheckBox14.UseVisualStyleBackColor = False
        Me.SwCheckBox14.ZCheckedColor = melralin.solutions.swWindowControls.CheckedColors.ChiroWriteCheck
        Me.SwCheckBox14.ZColumnName = "yellow_harmful"
        Me.SwCheckBox14.ZControlId = 0
        Me.SwCheckBox14.ZDatabaseValue = Nothing
        Me.SwCheckBox14.ZIsKey = False
        Me.SwCheckBox14.ZSaveValue = Nothing
        Me.SwCheckBox14.ZTableName = Nothing
        '
        'SwTextBox7
        '
        Me.SwTextBox7.BackColor = System.Drawing.Color.PapayaWhip
        Me.SwTextBox7.Location = New System.Drawing.Point(81, 190)
        Me.SwTextBox7.MaxLength = 800
        Me.SwTextBox7.Multiline = True
        Me.SwTextBox7.Name = "SwTextBox7"
        Me.SwTextBox7.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SwTextBox7.Size = New System.Drawing.Size(634, 48)
        Me.SwTextBox7.TabIndex = 36
        Me.SwTextBox7.Z_Val_FieldReference = Nothing
        Me.SwTextBox7.Z_Val_MaskEdit = ""
        Me.SwTextBox7.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox7.Z_Val_Required = False
        Me.SwTextBox7.Z_Val_ShowErrorIcon = False
        Me.SwTextBox7.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.Validation_Not_Used
        Me.SwTextBox7.Z_Val_ValidText = Nothing
        Me.SwTextBox7.ZColumnName = "red_other"
        Me.SwTextBox7.ZControlId = 0
        Me.SwTextBox7.ZDataType = Nothing
        Me.SwTextBox7.ZIsKey = False
        Me.SwTextBox7.ZNotesMiscKey = False
        Me.SwTextBox7.ZScreenPartId = 12
        Me.SwTextBox7.ZTableName = Nothing
        '
        'SwLabel75
        '
        Me.SwLabel75.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel75.Location = New System.Drawing.Point(8, 190)
        Me.SwLabel75.Name = "SwLabel75"
        Me.SwLabel75.Size = New System.Drawing.Size(56, 23)
        Me.SwLabel75.TabIndex = 35
        Me.SwLabel75.Text = "Other:"
        Me.SwLabel75.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel75.ZControlId = 0
        '
        'SwCheckBox8
        '
        Me.SwCheckBox8.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox8.Location = New System.Drawing.Point(11, 159)
        Me.SwCheckBox8.Name = "SwCheckBox8"
        Me.SwCheckBox8.Size = New System.Drawing.Size(409, 24)
        Me.SwCheckBox8.TabIndex = 34
        Me.SwCheckBox8.Text = "Patient over 50 (if first ever episode of serious back pain)"
        Me.SwCheckBox8.UseVisualStyleBackColor = False
        Me.SwCheckBox8.ZCheckedColor = melralin.solutions.swWindowControls.CheckedColors.ChiroWriteCheck
        Me.SwCheckBox8.ZColumnName = "red_over50"
        Me.SwCheckBox8.ZControlId = 0
        Me.SwCheckBox8.ZDatabaseValue = Nothing
        Me.SwCheckBox8.ZIsKey = False
        Me.SwCheckBox8.ZSaveValue = Nothing
        Me.SwCheckBox8.ZTableName = Nothing
        '
        'SwCheckBox6
        '
        Me.SwCheckBox6.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox6.Location = New System.Drawing.Point(11, 129)
        Me.SwCheckBox6.Name = "SwCheckBox6"
        Me.SwCheckBox6.Size = New System.Drawing.Size(409, 24)
        Me.SwCheckBox6.TabIndex = 33
        Me.SwCheckBox6.Text = "Severe Unremitting (non-mechanical) worsening pain"
        Me.SwCheckBox6.UseVisualStyleBackColor = False
        Me.SwCheckBox6.ZCheckedColor = melralin.solutions.swWindowControls.CheckedColors.ChiroWriteCheck
        Me.SwCheckBox6.ZColumnName = "red_unremitting"
        Me.SwCheckBox6.ZControlId = 0
        Me.SwCheckBox6.ZDatabaseValue = Nothing
        Me.SwCheckBox6.ZIsKey = False
        Me.SwCheckBox6.ZSaveValue = Nothing
        Me.SwCheckBox6.ZTableName = Nothing
        '
        'SwCheckBox7
        '
        Me.SwCheckBox7.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox7.Location = New System.Drawing.Point(11, 99)
        Me.SwCheckBox7.Name = "SwCheckBox7"
        Me.SwCheckBox7.Size = New System.Drawing.Size(254, 24)
        Me.SwCheckBox7.TabIndex = 32
        Me.SwCheckBox7.Text = "Widespread neurological signs"
        Me.SwCheckBox7.UseVisualStyleBackColor = False
        Me.SwCheckBox7.ZCheckedColor = melralin.solutions.swWindowControls.CheckedColors.ChiroWriteCheck
        Me.SwCheckBox7.ZColumnName = "red_neurological"
        Me.SwCheckBox7.ZControlId = 0
        Me.SwCheckBox7.ZDatabaseValue = Nothing
        Me.SwCheckBox7.ZIsKey = False
        Me.SwCheckBox7.ZSaveValue = Nothing
        Me.SwCheckBox7.ZTableName = Nothing
        '
        'SwCheckBox5
        '
        Me.SwCheckBox5.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox5.Location = New System.Drawing.Point(359, 69)
        Me.SwCheckBox5.Name = "SwCheckBox5"
        Me.SwCheckBox5.Size = New System.Drawing.Size(214, 24)
        Me.SwCheckBox5.TabIndex = 31
        Me.SwCheckBox5.Text = "Use of IV drugs or steroids"
        Me.SwCheckBox5.UseVisualStyleBackColor = False
        Me.SwCheckBox5.ZCheckedColor = melralin.solutions.swWindowControls.CheckedColors.ChiroWriteCheck
        Me.SwCheckBox5.ZColumnName = "red_steriods"
        Me.SwCheckBox5.ZControlId = 0
        Me.SwCheckBox5.ZDatabaseValue = Nothing
        Me.SwCheckBox5.ZIsKey = False
        Me.SwCheckBox5.ZSaveValue = Nothing
        Me.SwCheckBox5.ZTableName = Nothing
        '
        'SwCheckBox4
        '
        Me.SwCheckBox4.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox4.Location = New System.Drawing.Point(174, 39)
        Me.SwCheckBox4.Name = "SwCheckBox4"
        Me.SwCheckBox4.Size = New System.Drawing.Size(166, 24)
        Me.SwCheckBox4.TabIndex = 30
        Me.SwCheckBox4.Text = "Weight loss"
        Me.SwCheckBox4.UseVisualStyleBackColor = False
        Me.SwCheckBox4.ZCheckedColor = melralin.solutions.swWindowControls.CheckedColors.ChiroWriteCheck
        Me.SwCheckBox4.ZColumnName = "red_weight"
        Me.SwCheckBox4.ZControlId = 0
        Me.SwCheckBox4.ZDatabaseValue = Nothing
        Me.SwCheckBox4.ZIsKey = False
        Me.SwCheckBox4.ZSaveValue = Nothing
        Me.SwCheckBox4.ZTableName = Nothing
        '
        'SwCheckBox3
        '
        Me.SwCheckBox3.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox3.Location = New System.Drawing.Point(359, 39)
        Me.SwCheckBox3.Name = "SwCheckBox3"
        Me.SwCheckBox3.Size = New System.Drawing.Size(178, 24)
        Me.SwCheckBox3.TabIndex = 29
        Me.SwCheckBox3.Text = "Fever"
        Me.SwCheckBox3.UseVisualStyleBackColor = False
        Me.SwCheckBox3.ZCheckedColor = melralin.solutions.swWindowControls.CheckedColors.ChiroWriteCheck
        Me.SwCheckBox3.ZColumnName = "red_fever"
        Me.SwCheckBox3.ZControlId = 0
        Me.SwCheckBox3.ZDatabaseValue = Nothing
        Me.SwCheckBox3.ZIsKey = False
        Me.SwCheckBox3.ZSaveValue = Nothing
        Me.SwCheckBox3.ZTableName = Nothing
        '
        'SwCheckBox2
        '
        Me.SwCheckBox2.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox2.Location = New System.Drawing.Point(543, 39)
        Me.SwCheckBox2.Name = "SwCheckBox2"
        Me.SwCheckBox2.Size = New System.Drawing.Size(202, 24)
        Me.SwCheckBox2.TabIndex = 28
        Me.SwCheckBox2.Text = "History of cancer/HIV"
        Me.SwCheckBox2.UseVisualStyleBackColor = False
        Me.SwCheckBox2.ZCheckedColor = melralin.solutions.swWindowControls.CheckedColors.ChiroWriteCheck
        Me.SwCheckBox2.ZColumnName = "red_history"
        Me.SwCheckBox2.ZControlId = 0
        Me.SwCheckBox2.ZDatabaseValue = Nothing
        Me.SwCheckBox2.ZIsKey = False
        Me.SwCheckBox2.ZSaveValue = Nothing
        Me.SwCheckBox2.ZTableName = Nothing
        '
        'SwCheckBox1
        '
        Me.SwCheckBox1.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox1.Location = New System.Drawing.Point(11, 39)
        Me.SwCheckBox1.Name = "SwCheckBox1"
        Me.SwCheckBox1.Size = New System.Drawing.Size(157, 24)
        Me.SwCheckBox1.TabIndex = 27
        Me.SwCheckBox1.Text = "Significant Trauma"
        Me.SwCheckBox1.UseVisualStyleBackColor = False
        Me.SwCheckBox1.ZCheckedColor = melralin.solutions.swWindowControls.CheckedColors.ChiroWriteCheck
        Me.SwCheckBox1.ZColumnName = "red_trauma"
        Me.SwCheckBox1.ZControlId = 0
        Me.SwCheckBox1.ZDatabaseValue = Nothing
        Me.SwCheckBox1.ZIsKey = False
        Me.SwCheckBox1.ZSaveValue = Nothing
        Me.SwCheckBox1.ZTableName = Nothing
        '
        'SwCheckBox34
        '
        Me.SwCheckBox34.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox34.Location = New System.Drawing.Point(11, 69)
        Me.SwCheckBox34.Name = "SwCheckBox34"
        Me.SwCheckBox34.Size = New System.Drawing.Size(214, 24)
        Me.SwCheckBox34.TabIndex = 26
        Me.SwCheckBox34.Text = "Cauda Equina Syndrome"
        Me.SwCheckBox34.UseVisualStyleBackColor = False
        Me.SwCheckBox34.ZCheckedColor = melralin.solutions.swWindowControls.CheckedColors.ChiroWriteCheck
        Me.SwCheckBox34.ZColumnName = "red_cauda"
        Me.SwCheckBox34.ZControlId = 0
        Me.SwCheckBox34.ZDatabaseValue = Nothing
        Me.SwCheckBox34.ZIsKey = False
        Me.SwCheckBox34.ZSaveValue = Nothing
        Me.SwCheckBox34.ZTableName = Nothing
        '
        'SwLabel1
        '
        Me.SwLabel1.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel1.Location = New System.Drawing.Point(8, 252)
        Me.SwLabel1.Name = "SwLabel1"
        Me.SwLabel1.Size = New System.Drawing.Size(120, 23)
        Me.SwLabel1.TabIndex = 2
        Me.SwLabel1.Text = "Yellow Flags"
        Me.SwLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel1.ZControlId = 0
        '
        'SwLabel2
        '
        Me.SwLabel2.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel2.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel2.Location = New System.Drawing.Point(8, 13)
        Me.SwLabel2.Name = "SwLabel2"
        Me.SwLabel2.Size = New System.Drawing.Size(120, 23)
        Me.SwLabel2.TabIndex = 1
        Me.SwLabel2.Text = "Red Flags"
        Me.SwLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel2.ZControlId = 0
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage2.Controls.Add(Me.SwCheckBox39)
        Me.TabPage2.Controls.Add(Me.SwCheckBox40)
        Me.TabPage2.Controls.Add(Me.SwLabel10)
        Me.TabPage2.Controls.Add(Me.SwCheckBox37)
        Me.TabPage2.Controls.Add(Me.SwLabel9)
        Me.TabPage2.Controls.Add(Me.SwCheckBox36)
        Me.TabPage2.Controls.Add(Me.SwCheckBox38)
        Me.TabPage2.Controls.Add(Me.SwLabel8)
        Me.TabPage2.Controls.Add(Me.SwCheckBox21)
        Me.TabPage2.Controls.Add(Me.SwCheckBox26)
        Me.TabPage2.Controls.Add(Me.SwCheckBox32)
        Me.TabPage2.Controls.Add(Me.SwCheckBox35)
        Me.TabPage2.Controls.Add(Me.SwLabel7)
        Me.TabPage2.Controls.Add(Me.SwCheckBox31)
        Me.TabPage2.Controls.Add(Me.SwCheckBox27)
        Me.TabPage2.Controls.Add(Me.SwCheckBox28)
        Me.TabPage2.Controls.Add(Me.SwCheckBox29)
        Me.TabPage2.Controls.Add(Me.SwCheckBox30)
        Me.TabPage2.Controls.Add(Me.SwLabel6)
        Me.TabPage2.Controls.Add(Me.SwLabel5)
        Me.TabPage2.Controls.Add(Me.SwCheckBox22)
        Me.TabPage2.Controls.Add(Me.SwCheckBox23)
        Me.TabPage2.Controls.Add(Me.SwCheckBox24)
        Me.TabPage2.Controls.Add(Me.SwCheckBox25)
        Me.TabPage2.Controls.Add(Me.SwLabel4)
        Me.TabPage2.Location = New System.Drawing.Point(4, 27)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(792, 533)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Page 2"
        '
        'SwCheckBox39
        '
        Me.SwCheckBox39.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox39.Location = New System.Drawing.Point(241, 414)
        Me.SwCheckBox39.Name = "SwCheckBox39"
        Me.SwCheckBox39.Size = New System.Drawing.Size(537, 24)
        Me.SwCheckBox39.TabIndex = 61
        Me.SwCheckBox39.Text = "location and or frequency of existing headaches "
        Me.SwCheckBox39.UseVisualStyleBackColor = False
        Me.SwCheckBox39.ZCheckedColor = melralin.solutions.swWindowControls.CheckedColors.ChiroWriteCheck
        Me.SwCheckBox39.ZColumnName = "progression_location"
        Me.SwCheckBox39.ZControlId = 0
        Me.SwCheckBox39.ZDatabaseValue = Nothing
        Me.SwCheckBox39.ZIsKey = False
        Me.SwCheckBox39.ZSaveValue = Nothing
        Me.SwCheckBox39.ZTableName = Nothing
        '
        'SwCheckBox40
        '
        Me.SwCheckBox40.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox40.Location = New System.Drawing.Point(37, 414)
        Me.SwCheckBox40.Name = "SwCheckBox40"
        Me.SwCheckBox40.Size = New System.Drawing.Size(184, 24)
        Me.SwCheckBox40.TabIndex = 60
        Me.SwCheckBox40.Text = "Change in the quality"
        Me.SwCheckBox40.UseVisualStyleBackColor = False
        Me.SwCheckBox40.ZCheckedColor = melralin.solutions.swWindowControls.CheckedColors.ChiroWriteCheck
        Me.SwCheckBox40.ZColumnName = "progression_change"
        Me.SwCheckBox40.ZControlId = 0
        Me.SwCheckBox40.ZDatabaseValue = Nothing
        Me.SwCheckBox40.ZIsKey = False
        Me.SwCheckBox40.ZSaveValue = Nothing
        Me.SwCheckBox40.ZTableName = Nothing
        '
        'SwLabel10
        '
        Me.SwLabel10.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel10.Location = New System.Drawing.Point(6, 388)
        Me.SwLabel10.Name = "SwLabel10"
        Me.SwLabel10.Size = New System.Drawing.Size(317, 23)
        Me.SwLabel10.TabIndex = 59
        Me.SwLabel10.Text = "Progression of existing headache disorder: "
        Me.SwLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel10.ZControlId = 0
        '
        'SwCheckBox37
        '
        Me.SwCheckBox37.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox37.Location = New System.Drawing.Point(39, 349)
        Me.SwCheckBox37.Name = "SwCheckBox37"
        Me.SwCheckBox37.Size = New System.Drawing.Size(310, 24)
        Me.SwCheckBox37.TabIndex = 57
        Me.SwCheckBox37.Text = "New onset of headache >40 years of age"
        Me.SwCheckBox37.UseVisualStyleBackColor = False
        Me.SwCheckBox37.ZCheckedColor = melralin.solutions.swWindowControls.CheckedColors.ChiroWriteCheck
        Me.SwCheckBox37.ZColumnName = "older_over40"
        Me.SwCheckBox37.ZControlId = 0
        Me.SwCheckBox37.ZDatabaseValue = Nothing
        Me.SwCheckBox37.ZIsKey = False
        Me.SwCheckBox37.ZSaveValue = Nothing
        Me.SwCheckBox37.ZTableName = Nothing
        '
        'SwLabel9
        '
        Me.SwLabel9.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel9.Location = New System.Drawing.Point(8, 323)
        Me.SwLabel9.Name = "SwLabel9"
        Me.SwLabel9.Size = New System.Drawing.Size(215, 23)
        Me.SwLabel9.TabIndex = 56
        Me.SwLabel9.Text = "Older Age:"
        Me.SwLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel9.ZControlId = 0
        '
        'SwCheckBox36
        '
        Me.SwCheckBox36.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox36.Location = New System.Drawing.Point(243, 287)
        Me.SwCheckBox36.Name = "SwCheckBox36"
        Me.SwCheckBox36.Size = New System.Drawing.Size(537, 24)
        Me.SwCheckBox36.TabIndex = 55
        Me.SwCheckBox36.Text = "Thunderclap headache (reaches peak intensity within seconds to minutes)"
        Me.SwCheckBox36.UseVisualStyleBackColor = False
        Me.SwCheckBox36.ZCheckedColor = melralin.solutions.swWindowControls.CheckedColors.ChiroWriteCheck
        Me.SwCheckBox36.ZColumnName = "onset_thunderclap"
        Me.SwCheckBox36.ZControlId = 0
        Me.SwCheckBox36.ZDatabaseValue = Nothing
        Me.SwCheckBox36.ZIsKey = False
        Me.SwCheckBox36.ZSaveValue = Nothing
        Me.SwCheckBox36.ZTableName = Nothing
        '
        'SwCheckBox38
        '
        Me.SwCheckBox38.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox38.Location = New System.Drawing.Point(39, 287)
        Me.SwCheckBox38.Name = "SwCheckBox38"
        Me.SwCheckBox38.Size = New System.Drawing.Size(184, 24)
        Me.SwCheckBox38.TabIndex = 53
        Me.SwCheckBox38.Text = "Worst headache of life"
        Me.SwCheckBox38.UseVisualStyleBackColor = False
        Me.SwCheckBox38.ZCheckedColor = melralin.solutions.swWindowControls.CheckedColors.ChiroWriteCheck
        Me.SwCheckBox38.ZColumnName = "onset_worst"
        Me.SwCheckBox38.ZControlId = 0
        Me.SwCheckBox38.ZDatabaseValue = Nothing
        Me.SwCheckBox38.ZIsKey = False
        Me.SwCheckBox38.ZSaveValue = Nothing
        Me.SwCheckBox38.ZTableName = Nothing
        '
        'SwLabel8
        '
        Me.SwLabel8.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel8.Location = New System.Drawing.Point(8, 261)
        Me.SwLabel8.Name = "SwLabel8"
        Me.SwLabel8.Size = New System.Drawing.Size(215, 23)
        Me.SwLabel8.TabIndex = 52
        Me.SwLabel8.Text = "Onset:"
        Me.SwLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel8.ZControlId = 0
        '
        'SwCheckBox21
        '
        Me.SwCheckBox21.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox21.Location = New System.Drawing.Point(468, 220)
        Me.SwCheckBox21.Name = "SwCheckBox21"
        Me.SwCheckBox21.Size = New System.Drawing.Size(97, 24)
        Me.SwCheckBox21.TabIndex = 51
        Me.SwCheckBox21.Text = "Dysarthria"
        Me.SwCheckBox21.UseVisualStyleBackColor = False
        Me.SwCheckBox21.ZCheckedColor = melralin.solutions.swWindowControls.CheckedColors.ChiroWriteCheck
        Me.SwCheckBox21.ZColumnName = "neurologic_dysarthria"
        Me.SwCheckBox21.ZControlId = 0
        Me.SwCheckBox21.ZDatabaseValue = Nothing
        Me.SwCheckBox21.ZIsKey = False
        Me.SwCheckBox21.ZSaveValue = Nothing
        Me.SwCheckBox21.ZTableName = Nothing
        '
        'SwCheckBox26
        '
        Me.SwCheckBox26.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox26.Location = New System.Drawing.Point(160, 220)
        Me.SwCheckBox26.Name = "SwCheckBox26"
        Me.SwCheckBox26.Size = New System.Drawing.Size(163, 24)
        Me.SwCheckBox26.TabIndex = 50
        Me.SwCheckBox26.Text = "Hemisensory loss"
        Me.SwCheckBox26.UseVisualStyleBackColor = False
        Me.SwCheckBox26.ZCheckedColor = melralin.solutions.swWindowControls.CheckedColors.ChiroWriteCheck
        Me.SwCheckBox26.ZColumnName = "neurologic_hemisensory"
        Me.SwCheckBox26.ZControlId = 0
        Me.SwCheckBox26.ZDatabaseValue = Nothing
        Me.SwCheckBox26.ZIsKey = False
        Me.SwCheckBox26.ZSaveValue = Nothing
        Me.SwCheckBox26.ZTableName = Nothing
        '
        'SwCheckBox32
        '
        Me.SwCheckBox32.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox32.Location = New System.Drawing.Point(334, 220)
        Me.SwCheckBox32.Name = "SwCheckBox32"
        Me.SwCheckBox32.Size = New System.Drawing.Size(110, 24)
        Me.SwCheckBox32.TabIndex = 49
        Me.SwCheckBox32.Text = "Diplopia"
        Me.SwCheckBox32.UseVisualStyleBackColor = False
        Me.SwCheckBox32.ZCheckedColor = melralin.solutions.swWindowControls.CheckedColors.ChiroWriteCheck
        Me.SwCheckBox32.ZColumnName = "neurologic_diplopia"
        Me.SwCheckBox32.ZControlId = 0
        Me.SwCheckBox32.ZDatabaseValue = Nothing
        Me.SwCheckBox32.ZIsKey = False
        Me.SwCheckBox32.ZSaveValue = Nothing
        Me.SwCheckBox32.ZTableName = Nothing
        '
        'SwCheckBox35
        '
        Me.SwCheckBox35.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox35.Location = New System.Drawing.Point(39, 220)
        Me.SwCheckBox35.Name = "SwCheckBox35"
        Me.SwCheckBox35.Size = New System.Drawing.Size(115, 24)
        Me.SwCheckBox35.TabIndex = 47
        Me.SwCheckBox35.Text = "Hemiparesis"
        Me.SwCheckBox35.UseVisualStyleBackColor = False
        Me.SwCheckBox35.ZCheckedColor = melralin.solutions.swWindowControls.CheckedColors.ChiroWriteCheck
        Me.SwCheckBox35.ZColumnName = "neurologic_hemiparesis"
        Me.SwCheckBox35.ZControlId = 0
        Me.SwCheckBox35.ZDatabaseValue = Nothing
        Me.SwCheckBox35.ZIsKey = False
        Me.SwCheckBox35.ZSaveValue = Nothing
        Me.SwCheckBox35.ZTableName = Nothing
        '
        'SwLabel7
        '
        Me.SwLabel7.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel7.Location = New System.Drawing.Point(8, 194)
        Me.SwLabel7.Name = "SwLabel7"
        Me.SwLabel7.Size = New System.Drawing.Size(263, 23)
        Me.SwLabel7.TabIndex = 46
        Me.SwLabel7.Text = "Neurologic signs or symptoms: "
        Me.SwLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel7.ZControlId = 0
        '
        'SwCheckBox31
        '
        Me.SwCheckBox31.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox31.Location = New System.Drawing.Point(468, 157)
        Me.SwCheckBox31.Name = "SwCheckBox31"
        Me.SwCheckBox31.Size = New System.Drawing.Size(97, 24)
        Me.SwCheckBox31.TabIndex = 45
        Me.SwCheckBox31.Text = "HIV"
        Me.SwCheckBox31.UseVisualStyleBackColor = False
        Me.SwCheckBox31.ZCheckedColor = melralin.solutions.swWindowControls.CheckedColors.ChiroWriteCheck
        Me.SwCheckBox31.ZColumnName = "systemic_hiv"
        Me.SwCheckBox31.ZControlId = 0
        Me.SwCheckBox31.ZDatabaseValue = Nothing
        Me.SwCheckBox31.ZIsKey = False
        Me.SwCheckBox31.ZSaveValue = Nothing
        Me.SwCheckBox31.ZTableName = Nothing
        '
        'SwCheckBox27
        '
        Me.SwCheckBox27.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox27.Location = New System.Drawing.Point(160, 157)
        Me.SwCheckBox27.Name = "SwCheckBox27"
        Me.SwCheckBox27.Size = New System.Drawing.Size(111, 24)
        Me.SwCheckBox27.TabIndex = 44
        Me.SwCheckBox27.Text = "Weight loss"
        Me.SwCheckBox27.UseVisualStyleBackColor = False
        Me.SwCheckBox27.ZCheckedColor = melralin.solutions.swWindowControls.CheckedColors.ChiroWriteCheck
        Me.SwCheckBox27.ZColumnName = "systemic_weight"
        Me.SwCheckBox27.ZControlId = 0
        Me.SwCheckBox27.ZDatabaseValue = Nothing
        Me.SwCheckBox27.ZIsKey = False
        Me.SwCheckBox27.ZSaveValue = Nothing
        Me.SwCheckBox27.ZTableName = Nothing
        '
        'SwCheckBox28
        '
        Me.SwCheckBox28.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox28.Location = New System.Drawing.Point(282, 157)
        Me.SwCheckBox28.Name = "SwCheckBox28"
        Me.SwCheckBox28.Size = New System.Drawing.Size(180, 24)
        Me.SwCheckBox28.TabIndex = 43
        Me.SwCheckBox28.Text = "History of malignancy"
        Me.SwCheckBox28.UseVisualStyleBackColor = False
        Me.SwCheckBox28.ZCheckedColor = melralin.solutions.swWindowControls.CheckedColors.ChiroWriteCheck
        Me.SwCheckBox28.ZColumnName = "systemic_malignancy"
        Me.SwCheckBox28.ZControlId = 0
        Me.SwCheckBox28.ZDatabaseValue = Nothing
        Me.SwCheckBox28.ZIsKey = False
        Me.SwCheckBox28.ZSaveValue = Nothing
        Me.SwCheckBox28.ZTableName = Nothing
        '
        'SwCheckBox29
        '
        Me.SwCheckBox29.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox29.Location = New System.Drawing.Point(571, 157)
        Me.SwCheckBox29.Name = "SwCheckBox29"
        Me.SwCheckBox29.Size = New System.Drawing.Size(124, 24)
        Me.SwCheckBox29.TabIndex = 42
        Me.SwCheckBox29.Text = "Meningismus"
        Me.SwCheckBox29.UseVisualStyleBackColor = False
        Me.SwCheckBox29.ZCheckedColor = melralin.solutions.swWindowControls.CheckedColors.ChiroWriteCheck
        Me.SwCheckBox29.ZColumnName = "systemic_meningismus"
        Me.SwCheckBox29.ZControlId = 0
        Me.SwCheckBox29.ZDatabaseValue = Nothing
        Me.SwCheckBox29.ZIsKey = False
        Me.SwCheckBox29.ZSaveValue = Nothing
        Me.SwCheckBox29.ZTableName = Nothing
        '
        'SwCheckBox30
        '
        Me.SwCheckBox30.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox30.Location = New System.Drawing.Point(39, 157)
        Me.SwCheckBox30.Name = "SwCheckBox30"
        Me.SwCheckBox30.Size = New System.Drawing.Size(97, 24)
        Me.SwCheckBox30.TabIndex = 41
        Me.SwCheckBox30.Text = "Fever"
        Me.SwCheckBox30.UseVisualStyleBackColor = False
        Me.SwCheckBox30.ZCheckedColor = melralin.solutions.swWindowControls.CheckedColors.ChiroWriteCheck
        Me.SwCheckBox30.ZColumnName = "systemic_fever"
        Me.SwCheckBox30.ZControlId = 0
        Me.SwCheckBox30.ZDatabaseValue = Nothing
        Me.SwCheckBox30.ZIsKey = False
        Me.SwCheckBox30.ZSaveValue = Nothing
        Me.SwCheckBox30.ZTableName = Nothing
        '
        'SwLabel6
        '
        Me.SwLabel6.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel6.Location = New System.Drawing.Point(8, 131)
        Me.SwLabel6.Name = "SwLabel6"
        Me.SwLabel6.Size = New System.Drawing.Size(215, 23)
        Me.SwLabel6.TabIndex = 40
        Me.SwLabel6.Text = "Systemic sign or symptoms: "
        Me.SwLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel6.ZControlId = 0
        '
        'SwLabel5
        '
        Me.SwLabel5.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel5.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel5.Location = New System.Drawing.Point(8, 96)
        Me.SwLabel5.Name = "SwLabel5"
        Me.SwLabel5.Size = New System.Drawing.Size(263, 23)
        Me.SwLabel5.TabIndex = 39
        Me.SwLabel5.Text = "Red flags for headache disorder "
        Me.SwLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel5.ZControlId = 0
        '
        'SwCheckBox22
        '
        Me.SwCheckBox22.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox22.Location = New System.Drawing.Point(172, 39)
        Me.SwCheckBox22.Name = "SwCheckBox22"
        Me.SwCheckBox22.Size = New System.Drawing.Size(128, 24)
        Me.SwCheckBox22.TabIndex = 37
        Me.SwCheckBox22.Text = "Smoking"
        Me.SwCheckBox22.UseVisualStyleBackColor = False
        Me.SwCheckBox22.ZCheckedColor = melralin.solutions.swWindowControls.CheckedColors.ChiroWriteCheck
        Me.SwCheckBox22.ZColumnName = "risk_smoking"
        Me.SwCheckBox22.ZControlId = 0
        Me.SwCheckBox22.ZDatabaseValue = Nothing
        Me.SwCheckBox22.ZIsKey = False
        Me.SwCheckBox22.ZSaveValue = Nothing
        Me.SwCheckBox22.ZTableName = Nothing
        '
        'SwCheckBox23
        '
        Me.SwCheckBox23.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox23.Location = New System.Drawing.Point(321, 39)
        Me.SwCheckBox23.Name = "SwCheckBox23"
        Me.SwCheckBox23.Size = New System.Drawing.Size(214, 24)
        Me.SwCheckBox23.TabIndex = 36
        Me.SwCheckBox23.Text = "Use of oral contraceptives"
        Me.SwCheckBox23.UseVisualStyleBackColor = False
        Me.SwCheckBox23.ZCheckedColor = melralin.solutions.swWindowControls.CheckedColors.ChiroWriteCheck
        Me.SwCheckBox23.ZColumnName = "risk_oral"
        Me.SwCheckBox23.ZControlId = 0
        Me.SwCheckBox23.ZDatabaseValue = Nothing
        Me.SwCheckBox23.ZIsKey = False
        Me.SwCheckBox23.ZSaveValue = Nothing
        Me.SwCheckBox23.ZTableName = Nothing
        '
        'SwCheckBox24
        '
        Me.SwCheckBox24.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox24.Location = New System.Drawing.Point(541, 39)
        Me.SwCheckBox24.Name = "SwCheckBox24"
        Me.SwCheckBox24.Size = New System.Drawing.Size(202, 24)
        Me.SwCheckBox24.TabIndex = 35
        Me.SwCheckBox24.Text = "Migraine with aura"
        Me.SwCheckBox24.UseVisualStyleBackColor = False
        Me.SwCheckBox24.ZCheckedColor = melralin.solutions.swWindowControls.CheckedColors.ChiroWriteCheck
        Me.SwCheckBox24.ZColumnName = "risk_aura"
        Me.SwCheckBox24.ZControlId = 0
        Me.SwCheckBox24.ZDatabaseValue = Nothing
        Me.SwCheckBox24.ZIsKey = False
        Me.SwCheckBox24.ZSaveValue = Nothing
        Me.SwCheckBox24.ZTableName = Nothing
        '
        'SwCheckBox25
        '
        Me.SwCheckBox25.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox25.Location = New System.Drawing.Point(9, 39)
        Me.SwCheckBox25.Name = "SwCheckBox25"
        Me.SwCheckBox25.Size = New System.Drawing.Size(157, 24)
        Me.SwCheckBox25.TabIndex = 34
        Me.SwCheckBox25.Text = "Under the age of 45"
        Me.SwCheckBox25.UseVisualStyleBackColor = False
        Me.SwCheckBox25.ZCheckedColor = melralin.solutions.swWindowControls.CheckedColors.ChiroWriteCheck
        Me.SwCheckBox25.ZColumnName = "risk_under45"
        Me.SwCheckBox25.ZControlId = 0
        Me.SwCheckBox25.ZDatabaseValue = Nothing
        Me.SwCheckBox25.ZIsKey = False
        Me.SwCheckBox25.ZSaveValue = Nothing
        Me.SwCheckBox25.ZTableName = Nothing
        '
        'SwLabel4
        '
        Me.SwLabel4.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel4.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel4.Location = New System.Drawing.Point(6, 13)
        Me.SwLabel4.Name = "SwLabel4"
        Me.SwLabel4.Size = New System.Drawing.Size(194, 23)
        Me.SwLabel4.TabIndex = 32
        Me.SwLabel4.Text = "Headache Risk Factors"
        Me.SwLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel4.ZControlId = 0
        '
        'RedYellowFlags
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 564)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "RedYellowFlags"
        Me.Text = "RedYellowFlags"
        Me.ZTableName = "phys_exam_red_yellow_flags"
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TabControl1 As Melralin.Solutions.swWindowControls.swTabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents SwLabel1 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel2 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwCheckBox8 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox6 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox7 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox5 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox4 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox3 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox2 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox1 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox34 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwTextBox1 As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents SwLabel3 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwCheckBox19 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox20 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox17 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox18 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox15 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox16 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox9 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox10 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox11 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox12 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox13 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox14 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwTextBox7 As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents SwLabel75 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwCheckBox36 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox38 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwLabel8 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwCheckBox21 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox26 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox32 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox35 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwLabel7 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwCheckBox31 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox27 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox28 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox29 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox30 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwLabel6 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel5 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwCheckBox22 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox23 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox24 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox25 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwLabel4 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwCheckBox39 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox40 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwLabel10 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwCheckBox37 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwLabel9 As Melralin.Solutions.swWindowControls.swLabel
End Class
