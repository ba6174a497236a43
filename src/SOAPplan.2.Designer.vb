Partial Class SOAPPlan
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

    'Required by the Windows Form Designer

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Panel16 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton44 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton45 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwTextBox1 = New melralin.solutions.swWindowControls.swTextBox
        Me.SwLabel17 = New melralin.solutions.swWindowControls.swLabel
        Me.SwCheckBox23 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox22 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox21 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox20 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox19 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox18 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox17 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox16 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox15 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox14 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox13 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox12 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox11 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox10 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox9 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox8 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox7 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox6 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox5 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox4 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox3 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox2 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox1 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox24 = New melralin.solutions.swWindowControls.swCheckBox
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel16.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.Transparent
        Me.Panel16.Controls.Add(Me.SwRadioButton44)
        Me.Panel16.Controls.Add(Me.SwRadioButton45)
        Me.Panel16.Location = New System.Drawing.Point(8, 8)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(264, 64)
        Me.Panel16.TabIndex = 167
        Me.Panel16.ZPanelType = 1
        '
        'SwRadioButton44
        '
        Me.SwRadioButton44.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton44.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton44.Name = "SwRadioButton44"
        Me.SwRadioButton44.Size = New System.Drawing.Size(272, 32)
        Me.SwRadioButton44.TabIndex = 90
        Me.SwRadioButton44.Text = "Proceed with Therapies as directed"
        Me.SwRadioButton44.ZColumnName = "ObjectivePlan"
        Me.SwRadioButton44.ZControlId = 0
        Me.SwRadioButton44.ZDatabaseValue = ""
        Me.SwRadioButton44.ZFamily = 1
        Me.SwRadioButton44.ZIsKey = False
        Me.SwRadioButton44.ZSaveValue = ""
        Me.SwRadioButton44.ZTableName = Nothing
        '
        'SwRadioButton45
        '
        Me.SwRadioButton45.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton45.Location = New System.Drawing.Point(0, 32)
        Me.SwRadioButton45.Name = "SwRadioButton45"
        Me.SwRadioButton45.Size = New System.Drawing.Size(264, 32)
        Me.SwRadioButton45.TabIndex = 91
        Me.SwRadioButton45.Text = "Change Plan"
        Me.SwRadioButton45.ZColumnName = "ObjectivePlan"
        Me.SwRadioButton45.ZControlId = 0
        Me.SwRadioButton45.ZDatabaseValue = ""
        Me.SwRadioButton45.ZFamily = 0
        Me.SwRadioButton45.ZIsKey = False
        Me.SwRadioButton45.ZSaveValue = ""
        Me.SwRadioButton45.ZTableName = Nothing
        '
        'SwTextBox1
        '
        Me.SwTextBox1.Location = New System.Drawing.Point(96, 344)
        Me.SwTextBox1.Multiline = True
        Me.SwTextBox1.Name = "SwTextBox1"
        Me.SwTextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SwTextBox1.Size = New System.Drawing.Size(552, 80)
        Me.SwTextBox1.TabIndex = 166
        Me.SwTextBox1.Text = ""
        Me.SwTextBox1.Z_Val_FieldReference = Nothing
        Me.SwTextBox1.Z_Val_MaskEdit = ""
        Me.SwTextBox1.Z_Val_RegExPattern = melralin.solutions.swWindowControls.swTextBox.RegularExpressionModes.Simple
        Me.SwTextBox1.Z_Val_Required = False
        Me.SwTextBox1.Z_Val_ShowErrorIcon = False
        Me.SwTextBox1.Z_Val_ValidationMode = melralin.solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox1.Z_Val_ValidText = Nothing
        Me.SwTextBox1.ZColumnName = "Plan_Comments"
        Me.SwTextBox1.ZControlId = 0
        Me.SwTextBox1.ZDataType = Nothing
        Me.SwTextBox1.ZIsKey = False
        Me.SwTextBox1.ZNotesMiscKey = False
        Me.SwTextBox1.ZScreenPartId = 19
        Me.SwTextBox1.ZTableName = Nothing
        '
        'SwLabel17
        '
        Me.SwLabel17.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel17.Location = New System.Drawing.Point(8, 336)
        Me.SwLabel17.Name = "SwLabel17"
        Me.SwLabel17.Size = New System.Drawing.Size(88, 23)
        Me.SwLabel17.TabIndex = 165
        Me.SwLabel17.Text = "Comments:"
        Me.SwLabel17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SwCheckBox23
        '
        Me.SwCheckBox23.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox23.Location = New System.Drawing.Point(424, 272)
        Me.SwCheckBox23.Name = "SwCheckBox23"
        Me.SwCheckBox23.Size = New System.Drawing.Size(152, 24)
        Me.SwCheckBox23.TabIndex = 164
        Me.SwCheckBox23.Text = "Wobble Board"
        Me.SwCheckBox23.ZColumnName = "Wobble"
        Me.SwCheckBox23.ZControlId = 0
        Me.SwCheckBox23.ZDatabaseValue = Nothing
        Me.SwCheckBox23.ZIsKey = False
        Me.SwCheckBox23.ZSaveValue = Nothing
        Me.SwCheckBox23.ZTableName = Nothing
        '
        'SwCheckBox22
        '
        Me.SwCheckBox22.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox22.Location = New System.Drawing.Point(424, 240)
        Me.SwCheckBox22.Name = "SwCheckBox22"
        Me.SwCheckBox22.TabIndex = 163
        Me.SwCheckBox22.Text = "Traction"
        Me.SwCheckBox22.ZColumnName = "Traction"
        Me.SwCheckBox22.ZControlId = 0
        Me.SwCheckBox22.ZDatabaseValue = Nothing
        Me.SwCheckBox22.ZIsKey = False
        Me.SwCheckBox22.ZSaveValue = Nothing
        Me.SwCheckBox22.ZTableName = Nothing
        '
        'SwCheckBox21
        '
        Me.SwCheckBox21.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox21.Location = New System.Drawing.Point(424, 208)
        Me.SwCheckBox21.Name = "SwCheckBox21"
        Me.SwCheckBox21.Size = New System.Drawing.Size(208, 24)
        Me.SwCheckBox21.TabIndex = 162
        Me.SwCheckBox21.Text = "Therapeutic Exercises"
        Me.SwCheckBox21.ZColumnName = "Exercises"
        Me.SwCheckBox21.ZControlId = 0
        Me.SwCheckBox21.ZDatabaseValue = Nothing
        Me.SwCheckBox21.ZIsKey = False
        Me.SwCheckBox21.ZSaveValue = Nothing
        Me.SwCheckBox21.ZTableName = Nothing
        '
        'SwCheckBox20
        '
        Me.SwCheckBox20.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox20.Location = New System.Drawing.Point(424, 176)
        Me.SwCheckBox20.Name = "SwCheckBox20"
        Me.SwCheckBox20.Size = New System.Drawing.Size(224, 24)
        Me.SwCheckBox20.TabIndex = 161
        Me.SwCheckBox20.Text = "Spinal Manipulation"
        Me.SwCheckBox20.ZColumnName = "Spinal"
        Me.SwCheckBox20.ZControlId = 0
        Me.SwCheckBox20.ZDatabaseValue = Nothing
        Me.SwCheckBox20.ZIsKey = False
        Me.SwCheckBox20.ZSaveValue = Nothing
        Me.SwCheckBox20.ZTableName = Nothing
        '
        'SwCheckBox19
        '
        Me.SwCheckBox19.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox19.Location = New System.Drawing.Point(424, 144)
        Me.SwCheckBox19.Name = "SwCheckBox19"
        Me.SwCheckBox19.Size = New System.Drawing.Size(232, 24)
        Me.SwCheckBox19.TabIndex = 160
        Me.SwCheckBox19.Text = "Neuro-muscular Re-education"
        Me.SwCheckBox19.ZColumnName = "Neuro"
        Me.SwCheckBox19.ZControlId = 0
        Me.SwCheckBox19.ZDatabaseValue = Nothing
        Me.SwCheckBox19.ZIsKey = False
        Me.SwCheckBox19.ZSaveValue = Nothing
        Me.SwCheckBox19.ZTableName = Nothing
        '
        'SwCheckBox18
        '
        Me.SwCheckBox18.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox18.Location = New System.Drawing.Point(424, 112)
        Me.SwCheckBox18.Name = "SwCheckBox18"
        Me.SwCheckBox18.Size = New System.Drawing.Size(184, 24)
        Me.SwCheckBox18.TabIndex = 159
        Me.SwCheckBox18.Text = "Joint Manipulation"
        Me.SwCheckBox18.ZColumnName = "Joint"
        Me.SwCheckBox18.ZControlId = 0
        Me.SwCheckBox18.ZDatabaseValue = Nothing
        Me.SwCheckBox18.ZIsKey = False
        Me.SwCheckBox18.ZSaveValue = Nothing
        Me.SwCheckBox18.ZTableName = Nothing
        '
        'SwCheckBox17
        '
        Me.SwCheckBox17.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox17.Location = New System.Drawing.Point(424, 80)
        Me.SwCheckBox17.Name = "SwCheckBox17"
        Me.SwCheckBox17.Size = New System.Drawing.Size(176, 24)
        Me.SwCheckBox17.TabIndex = 158
        Me.SwCheckBox17.Text = "Electrical Stimulation"
        Me.SwCheckBox17.ZColumnName = "Electrical"
        Me.SwCheckBox17.ZControlId = 0
        Me.SwCheckBox17.ZDatabaseValue = Nothing
        Me.SwCheckBox17.ZIsKey = False
        Me.SwCheckBox17.ZSaveValue = Nothing
        Me.SwCheckBox17.ZTableName = Nothing
        '
        'SwCheckBox16
        '
        Me.SwCheckBox16.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox16.Location = New System.Drawing.Point(232, 304)
        Me.SwCheckBox16.Name = "SwCheckBox16"
        Me.SwCheckBox16.Size = New System.Drawing.Size(192, 24)
        Me.SwCheckBox16.TabIndex = 157
        Me.SwCheckBox16.Text = "Activities of Daily Living"
        Me.SwCheckBox16.ZColumnName = "Activities"
        Me.SwCheckBox16.ZControlId = 0
        Me.SwCheckBox16.ZDatabaseValue = Nothing
        Me.SwCheckBox16.ZIsKey = False
        Me.SwCheckBox16.ZSaveValue = Nothing
        Me.SwCheckBox16.ZTableName = Nothing
        '
        'SwCheckBox15
        '
        Me.SwCheckBox15.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox15.Location = New System.Drawing.Point(232, 272)
        Me.SwCheckBox15.Name = "SwCheckBox15"
        Me.SwCheckBox15.Size = New System.Drawing.Size(160, 24)
        Me.SwCheckBox15.TabIndex = 156
        Me.SwCheckBox15.Text = "Phonophoresis"
        Me.SwCheckBox15.ZColumnName = Nothing
        Me.SwCheckBox15.ZControlId = 0
        Me.SwCheckBox15.ZDatabaseValue = "Phonophoresis"
        Me.SwCheckBox15.ZIsKey = False
        Me.SwCheckBox15.ZSaveValue = Nothing
        Me.SwCheckBox15.ZTableName = Nothing
        '
        'SwCheckBox14
        '
        Me.SwCheckBox14.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox14.Location = New System.Drawing.Point(232, 240)
        Me.SwCheckBox14.Name = "SwCheckBox14"
        Me.SwCheckBox14.Size = New System.Drawing.Size(176, 24)
        Me.SwCheckBox14.TabIndex = 155
        Me.SwCheckBox14.Text = "Therapeutic Activities"
        Me.SwCheckBox14.ZColumnName = "Therapeutic"
        Me.SwCheckBox14.ZControlId = 0
        Me.SwCheckBox14.ZDatabaseValue = Nothing
        Me.SwCheckBox14.ZIsKey = False
        Me.SwCheckBox14.ZSaveValue = Nothing
        Me.SwCheckBox14.ZTableName = Nothing
        '
        'SwCheckBox13
        '
        Me.SwCheckBox13.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox13.Location = New System.Drawing.Point(232, 208)
        Me.SwCheckBox13.Name = "SwCheckBox13"
        Me.SwCheckBox13.Size = New System.Drawing.Size(136, 24)
        Me.SwCheckBox13.TabIndex = 154
        Me.SwCheckBox13.Text = "Spray Stretch"
        Me.SwCheckBox13.ZColumnName = "Spray"
        Me.SwCheckBox13.ZControlId = 0
        Me.SwCheckBox13.ZDatabaseValue = Nothing
        Me.SwCheckBox13.ZIsKey = False
        Me.SwCheckBox13.ZSaveValue = Nothing
        Me.SwCheckBox13.ZTableName = Nothing
        '
        'SwCheckBox12
        '
        Me.SwCheckBox12.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox12.Location = New System.Drawing.Point(232, 176)
        Me.SwCheckBox12.Name = "SwCheckBox12"
        Me.SwCheckBox12.Size = New System.Drawing.Size(168, 24)
        Me.SwCheckBox12.TabIndex = 153
        Me.SwCheckBox12.Text = "Russian Stimulation"
        Me.SwCheckBox12.ZColumnName = "Russian"
        Me.SwCheckBox12.ZControlId = 0
        Me.SwCheckBox12.ZDatabaseValue = Nothing
        Me.SwCheckBox12.ZIsKey = False
        Me.SwCheckBox12.ZSaveValue = Nothing
        Me.SwCheckBox12.ZTableName = Nothing
        '
        'SwCheckBox11
        '
        Me.SwCheckBox11.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox11.Location = New System.Drawing.Point(232, 144)
        Me.SwCheckBox11.Name = "SwCheckBox11"
        Me.SwCheckBox11.Size = New System.Drawing.Size(160, 24)
        Me.SwCheckBox11.TabIndex = 152
        Me.SwCheckBox11.Text = "Myofacial Release"
        Me.SwCheckBox11.ZColumnName = "Myofacial"
        Me.SwCheckBox11.ZControlId = 0
        Me.SwCheckBox11.ZDatabaseValue = Nothing
        Me.SwCheckBox11.ZIsKey = False
        Me.SwCheckBox11.ZSaveValue = Nothing
        Me.SwCheckBox11.ZTableName = Nothing
        '
        'SwCheckBox10
        '
        Me.SwCheckBox10.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox10.Location = New System.Drawing.Point(232, 112)
        Me.SwCheckBox10.Name = "SwCheckBox10"
        Me.SwCheckBox10.Size = New System.Drawing.Size(136, 24)
        Me.SwCheckBox10.TabIndex = 151
        Me.SwCheckBox10.Text = "Iontophoreses"
        Me.SwCheckBox10.ZColumnName = "Iontophoreses"
        Me.SwCheckBox10.ZControlId = 0
        Me.SwCheckBox10.ZDatabaseValue = Nothing
        Me.SwCheckBox10.ZIsKey = False
        Me.SwCheckBox10.ZSaveValue = Nothing
        Me.SwCheckBox10.ZTableName = Nothing
        '
        'SwCheckBox9
        '
        Me.SwCheckBox9.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox9.Location = New System.Drawing.Point(232, 80)
        Me.SwCheckBox9.Name = "SwCheckBox9"
        Me.SwCheckBox9.TabIndex = 150
        Me.SwCheckBox9.Text = "Cold"
        Me.SwCheckBox9.ZColumnName = "Cold"
        Me.SwCheckBox9.ZControlId = 0
        Me.SwCheckBox9.ZDatabaseValue = Nothing
        Me.SwCheckBox9.ZIsKey = False
        Me.SwCheckBox9.ZSaveValue = Nothing
        Me.SwCheckBox9.ZTableName = Nothing
        '
        'SwCheckBox8
        '
        Me.SwCheckBox8.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox8.Location = New System.Drawing.Point(24, 304)
        Me.SwCheckBox8.Name = "SwCheckBox8"
        Me.SwCheckBox8.Size = New System.Drawing.Size(96, 24)
        Me.SwCheckBox8.TabIndex = 149
        Me.SwCheckBox8.Text = "Diathermy"
        Me.SwCheckBox8.ZColumnName = "Diathermy"
        Me.SwCheckBox8.ZControlId = 0
        Me.SwCheckBox8.ZDatabaseValue = Nothing
        Me.SwCheckBox8.ZIsKey = False
        Me.SwCheckBox8.ZSaveValue = Nothing
        Me.SwCheckBox8.ZTableName = Nothing
        '
        'SwCheckBox7
        '
        Me.SwCheckBox7.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox7.Location = New System.Drawing.Point(24, 272)
        Me.SwCheckBox7.Name = "SwCheckBox7"
        Me.SwCheckBox7.Size = New System.Drawing.Size(112, 24)
        Me.SwCheckBox7.TabIndex = 148
        Me.SwCheckBox7.Text = "Ultrasound"
        Me.SwCheckBox7.ZColumnName = "Ultrasound"
        Me.SwCheckBox7.ZControlId = 0
        Me.SwCheckBox7.ZDatabaseValue = Nothing
        Me.SwCheckBox7.ZIsKey = False
        Me.SwCheckBox7.ZSaveValue = Nothing
        Me.SwCheckBox7.ZTableName = Nothing
        '
        'SwCheckBox6
        '
        Me.SwCheckBox6.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox6.Location = New System.Drawing.Point(24, 240)
        Me.SwCheckBox6.Name = "SwCheckBox6"
        Me.SwCheckBox6.Size = New System.Drawing.Size(96, 24)
        Me.SwCheckBox6.TabIndex = 147
        Me.SwCheckBox6.Text = "Tens Unit"
        Me.SwCheckBox6.ZColumnName = "Tens_unit"
        Me.SwCheckBox6.ZControlId = 0
        Me.SwCheckBox6.ZDatabaseValue = Nothing
        Me.SwCheckBox6.ZIsKey = False
        Me.SwCheckBox6.ZSaveValue = Nothing
        Me.SwCheckBox6.ZTableName = Nothing
        '
        'SwCheckBox5
        '
        Me.SwCheckBox5.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox5.Location = New System.Drawing.Point(24, 208)
        Me.SwCheckBox5.Name = "SwCheckBox5"
        Me.SwCheckBox5.Size = New System.Drawing.Size(168, 24)
        Me.SwCheckBox5.TabIndex = 146
        Me.SwCheckBox5.Text = "Swiss Ball Exercises"
        Me.SwCheckBox5.ZColumnName = "Swiss"
        Me.SwCheckBox5.ZControlId = 0
        Me.SwCheckBox5.ZDatabaseValue = Nothing
        Me.SwCheckBox5.ZIsKey = False
        Me.SwCheckBox5.ZSaveValue = Nothing
        Me.SwCheckBox5.ZTableName = Nothing
        '
        'SwCheckBox4
        '
        Me.SwCheckBox4.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox4.Location = New System.Drawing.Point(24, 176)
        Me.SwCheckBox4.Name = "SwCheckBox4"
        Me.SwCheckBox4.Size = New System.Drawing.Size(128, 24)
        Me.SwCheckBox4.TabIndex = 145
        Me.SwCheckBox4.Text = "Paraffin Bath"
        Me.SwCheckBox4.ZColumnName = "Paraffin"
        Me.SwCheckBox4.ZControlId = 0
        Me.SwCheckBox4.ZDatabaseValue = Nothing
        Me.SwCheckBox4.ZIsKey = False
        Me.SwCheckBox4.ZSaveValue = Nothing
        Me.SwCheckBox4.ZTableName = Nothing
        '
        'SwCheckBox3
        '
        Me.SwCheckBox3.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox3.Location = New System.Drawing.Point(24, 144)
        Me.SwCheckBox3.Name = "SwCheckBox3"
        Me.SwCheckBox3.Size = New System.Drawing.Size(208, 24)
        Me.SwCheckBox3.TabIndex = 144
        Me.SwCheckBox3.Text = "Neuro-muscular Massage"
        Me.SwCheckBox3.ZColumnName = "Massage"
        Me.SwCheckBox3.ZControlId = 0
        Me.SwCheckBox3.ZDatabaseValue = Nothing
        Me.SwCheckBox3.ZIsKey = False
        Me.SwCheckBox3.ZSaveValue = Nothing
        Me.SwCheckBox3.ZTableName = Nothing
        '
        'SwCheckBox2
        '
        Me.SwCheckBox2.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox2.Location = New System.Drawing.Point(24, 112)
        Me.SwCheckBox2.Name = "SwCheckBox2"
        Me.SwCheckBox2.Size = New System.Drawing.Size(160, 24)
        Me.SwCheckBox2.TabIndex = 143
        Me.SwCheckBox2.Text = "Accupuncture"
        Me.SwCheckBox2.ZColumnName = "accupuncture"
        Me.SwCheckBox2.ZControlId = 0
        Me.SwCheckBox2.ZDatabaseValue = Nothing
        Me.SwCheckBox2.ZIsKey = False
        Me.SwCheckBox2.ZSaveValue = Nothing
        Me.SwCheckBox2.ZTableName = Nothing
        '
        'SwCheckBox1
        '
        Me.SwCheckBox1.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox1.Location = New System.Drawing.Point(24, 80)
        Me.SwCheckBox1.Name = "SwCheckBox1"
        Me.SwCheckBox1.Size = New System.Drawing.Size(72, 24)
        Me.SwCheckBox1.TabIndex = 142
        Me.SwCheckBox1.Text = "Hot"
        Me.SwCheckBox1.ZColumnName = "hot"
        Me.SwCheckBox1.ZControlId = 0
        Me.SwCheckBox1.ZDatabaseValue = Nothing
        Me.SwCheckBox1.ZIsKey = False
        Me.SwCheckBox1.ZSaveValue = Nothing
        Me.SwCheckBox1.ZTableName = Nothing
        '
        'SwCheckBox24
        '
        Me.SwCheckBox24.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox24.Location = New System.Drawing.Point(424, 304)
        Me.SwCheckBox24.Name = "SwCheckBox24"
        Me.SwCheckBox24.Size = New System.Drawing.Size(208, 24)
        Me.SwCheckBox24.TabIndex = 168
        Me.SwCheckBox24.Text = "Interferential"
        Me.SwCheckBox24.ZColumnName = "interferential"
        Me.SwCheckBox24.ZControlId = 0
        Me.SwCheckBox24.ZDatabaseValue = Nothing
        Me.SwCheckBox24.ZIsKey = False
        Me.SwCheckBox24.ZSaveValue = Nothing
        Me.SwCheckBox24.ZTableName = Nothing
        '
        'SOAPPlan
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 17)
        Me.ClientSize = New System.Drawing.Size(656, 432)
        Me.Controls.Add(Me.SwCheckBox24)
        Me.Controls.Add(Me.Panel16)
        Me.Controls.Add(Me.SwTextBox1)
        Me.Controls.Add(Me.SwLabel17)
        Me.Controls.Add(Me.SwCheckBox23)
        Me.Controls.Add(Me.SwCheckBox22)
        Me.Controls.Add(Me.SwCheckBox21)
        Me.Controls.Add(Me.SwCheckBox20)
        Me.Controls.Add(Me.SwCheckBox19)
        Me.Controls.Add(Me.SwCheckBox18)
        Me.Controls.Add(Me.SwCheckBox17)
        Me.Controls.Add(Me.SwCheckBox16)
        Me.Controls.Add(Me.SwCheckBox15)
        Me.Controls.Add(Me.SwCheckBox14)
        Me.Controls.Add(Me.SwCheckBox13)
        Me.Controls.Add(Me.SwCheckBox12)
        Me.Controls.Add(Me.SwCheckBox11)
        Me.Controls.Add(Me.SwCheckBox10)
        Me.Controls.Add(Me.SwCheckBox9)
        Me.Controls.Add(Me.SwCheckBox8)
        Me.Controls.Add(Me.SwCheckBox7)
        Me.Controls.Add(Me.SwCheckBox6)
        Me.Controls.Add(Me.SwCheckBox5)
        Me.Controls.Add(Me.SwCheckBox4)
        Me.Controls.Add(Me.SwCheckBox3)
        Me.Controls.Add(Me.SwCheckBox2)
        Me.Controls.Add(Me.SwCheckBox1)
        Me.Name = "SOAPPlan"
        Me.Text = "Plan"
        Me.ZScreenId = 73
        Me.ZTableName = "soap"
        Me.Controls.SetChildIndex(Me.SwCheckBox1, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBox2, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBox3, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBox4, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBox5, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBox6, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBox7, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBox8, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBox9, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBox10, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBox11, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBox12, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBox13, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBox14, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBox15, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBox16, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBox17, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBox18, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBox19, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBox20, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBox21, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBox22, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBox23, 0)
        Me.Controls.SetChildIndex(Me.SwLabel17, 0)
        Me.Controls.SetChildIndex(Me.SwTextBox1, 0)
        Me.Controls.SetChildIndex(Me.Panel16, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBox24, 0)
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel16.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#Region " Controls "
#End Region

End Class
