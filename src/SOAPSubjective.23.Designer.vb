Partial Class SOAPSubjective
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard


    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SOAPSubjective))
        Me.rbOh1.ZSaveValue = ""
        Me.rbOh1.ZTableName = Nothing
        Me.SwLabel18.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel18.Location = New System.Drawing.Point(0, 0)
        Me.SwLabel18.Name = "SwLabel18"
        Me.SwLabel18.Size = New System.Drawing.Size(160, 32)
        Me.SwLabel18.TabIndex = 160
        Me.SwLabel18.Text = "Overall Health Today:"
        Me.SwLabel18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel18.ZControlId = 0
        Me.pnlComments.BackColor = System.Drawing.Color.Transparent
        Me.pnlComments.Controls.Add(Me.txtDiagnosis)
        Me.pnlComments.Controls.Add(Me.SwLabel16)
        Me.pnlComments.Location = New System.Drawing.Point(0, 328)
        Me.pnlComments.Name = "pnlComments"
        Me.pnlComments.Size = New System.Drawing.Size(520, 112)
        Me.pnlComments.TabIndex = 167
        Me.pnlComments.ZColumnName = ""
        Me.pnlComments.ZPanelType = 1
        Me.pnlOptions1.BackColor = System.Drawing.Color.Transparent
        Me.pnlOptions1.Controls.Add(Me.SwButtonDetails8)
        Me.pnlOptions1.Controls.Add(Me.SwButtonDetails7)
        Me.pnlOptions1.Controls.Add(Me.SwButtonDetails6)
        Me.pnlOptions1.Controls.Add(Me.SwButtonDetails5)
        Me.pnlOptions1.Controls.Add(Me.SwButtonDetails4)
        Me.pnlOptions1.Controls.Add(Me.SwButtonDetails3)
        Me.pnlOptions1.Controls.Add(Me.SwButtonDetails2)
        Me.pnlOptions1.Controls.Add(Me.Panel5)
        Me.pnlOptions1.Controls.Add(Me.lblWrist)
        Me.pnlOptions1.Controls.Add(Me.lblElbow)
        Me.pnlOptions1.Controls.Add(Me.lblArm)
        Me.pnlOptions1.Controls.Add(Me.lblShoulder)
        Me.pnlOptions1.Controls.Add(Me.Panel4)
        Me.pnlOptions1.Controls.Add(Me.lblNeck)
        Me.pnlOptions1.Controls.Add(Me.lblJaw)
        Me.pnlOptions1.Controls.Add(Me.Panel3)
        Me.pnlOptions1.Controls.Add(Me.Panel8)
        Me.pnlOptions1.Controls.Add(Me.Panel2)
        Me.pnlOptions1.Controls.Add(Me.Panel7)
        Me.pnlOptions1.Controls.Add(Me.Panel1)
        Me.pnlOptions1.Controls.Add(Me.Panel6)
        Me.pnlOptions1.Controls.Add(Me.lblHeadache)
        Me.pnlOptions1.Controls.Add(Me.lblChest)
        Me.pnlOptions1.Controls.Add(Me.SwButtonDetails1)
        Me.pnlOptions1.Location = New System.Drawing.Point(0, 72)
        Me.pnlOptions1.Name = "pnlOptions1"
        Me.pnlOptions1.Size = New System.Drawing.Size(352, 256)
        Me.pnlOptions1.TabIndex = 165
        Me.pnlOptions1.ZColumnName = ""
        Me.pnlOptions1.ZPanelType = 1
        '
        'SwButtonDetails8
        '
        Me.SwButtonDetails8.Location = New System.Drawing.Point(328, 228)
        Me.SwButtonDetails8.Name = "SwButtonDetails8"
        Me.SwButtonDetails8.Size = New System.Drawing.Size(21, 21)
        Me.SwButtonDetails8.TabIndex = 176
        Me.SwButtonDetails8.TabStop = False
        Me.SwButtonDetails8.ZColumnControl = Me.rbChestWorse
        Me.SwButtonDetails8.ZDetailType = melralin.solutions.globals.swglobals.AdditionalDetailsType.Worse
        Me.SwButtonDetails8.ZLabelControl = Me.lblChest
        '
        'SwButtonDetails7
        '
        Me.SwButtonDetails7.Location = New System.Drawing.Point(328, 196)
        Me.SwButtonDetails7.Name = "SwButtonDetails7"
        Me.SwButtonDetails7.Size = New System.Drawing.Size(21, 21)
        Me.SwButtonDetails7.TabIndex = 175
        Me.SwButtonDetails7.TabStop = False
        Me.SwButtonDetails7.ZColumnControl = Me.rbWristWorse
        Me.SwButtonDetails7.ZDetailType = melralin.solutions.globals.swglobals.AdditionalDetailsType.Worse
        Me.SwButtonDetails7.ZLabelControl = Me.lblWrist
        '
        'SwButtonDetails6
        '
        Me.SwButtonDetails6.Location = New System.Drawing.Point(328, 164)
        Me.SwButtonDetails6.Name = "SwButtonDetails6"
        Me.SwButtonDetails6.Size = New System.Drawing.Size(21, 21)
        Me.SwButtonDetails6.TabIndex = 174
        Me.SwButtonDetails6.TabStop = False
        Me.SwButtonDetails6.ZColumnControl = Me.rbElbowWorse
        Me.SwButtonDetails6.ZDetailType = melralin.solutions.globals.swglobals.AdditionalDetailsType.Worse
        Me.SwButtonDetails6.ZLabelControl = Me.lblElbow
        '
        'SwButtonDetails5
        '
        Me.SwButtonDetails5.Location = New System.Drawing.Point(328, 132)
        Me.SwButtonDetails5.Name = "SwButtonDetails5"
        Me.SwButtonDetails5.Size = New System.Drawing.Size(21, 21)
        Me.SwButtonDetails5.TabIndex = 173
        Me.SwButtonDetails5.TabStop = False
        Me.SwButtonDetails5.ZColumnControl = Me.rbArmWorse
        Me.SwButtonDetails5.ZDetailType = melralin.solutions.globals.swglobals.AdditionalDetailsType.Worse
        Me.SwButtonDetails5.ZLabelControl = Me.lblArm
        '
        'SwButtonDetails4
        '
        Me.SwButtonDetails4.Location = New System.Drawing.Point(328, 100)
        Me.SwButtonDetails4.Name = "SwButtonDetails4"
        Me.SwButtonDetails4.Size = New System.Drawing.Size(21, 21)
        Me.SwButtonDetails4.TabIndex = 172
        Me.SwButtonDetails4.TabStop = False
        Me.SwButtonDetails4.ZColumnControl = Me.rbShoulderWorse
        Me.SwButtonDetails4.ZDetailType = melralin.solutions.globals.swglobals.AdditionalDetailsType.Worse
        Me.SwButtonDetails4.ZLabelControl = Me.lblShoulder
        '
        'SwButtonDetails3
        '
        Me.SwButtonDetails3.Location = New System.Drawing.Point(328, 68)
        Me.SwButtonDetails3.Name = "SwButtonDetails3"
        Me.SwButtonDetails3.Size = New System.Drawing.Size(21, 21)
        Me.SwButtonDetails3.TabIndex = 171
        Me.SwButtonDetails3.TabStop = False
        Me.SwButtonDetails3.ZColumnControl = Me.rbNeckWorse
        Me.SwButtonDetails3.ZDetailType = melralin.solutions.globals.swglobals.AdditionalDetailsType.Worse
        Me.SwButtonDetails3.ZLabelControl = Me.lblNeck
        '
        'SwButtonDetails2
        '
        Me.SwButtonDetails2.Location = New System.Drawing.Point(328, 40)
        Me.SwButtonDetails2.Name = "SwButtonDetails2"
        Me.SwButtonDetails2.Size = New System.Drawing.Size(21, 21)
        Me.SwButtonDetails2.TabIndex = 170
        Me.SwButtonDetails2.TabStop = False
        Me.SwButtonDetails2.ZColumnControl = Me.rbJawWorse
        Me.SwButtonDetails2.ZDetailType = melralin.solutions.globals.swglobals.AdditionalDetailsType.Worse
        Me.SwButtonDetails2.ZLabelControl = Me.lblJaw
        '
        'SwButtonDetails1
        '
        Me.SwButtonDetails1.Location = New System.Drawing.Point(328, 4)
        Me.SwButtonDetails1.Name = "SwButtonDetails1"
        Me.SwButtonDetails1.Size = New System.Drawing.Size(21, 21)
        Me.SwButtonDetails1.TabIndex = 169
        Me.SwButtonDetails1.TabStop = False
        Me.SwButtonDetails1.ZColumnControl = Me.rbHeadacheWorse
        Me.SwButtonDetails1.ZDetailType = melralin.solutions.globals.swglobals.AdditionalDetailsType.Worse
        Me.SwButtonDetails1.ZLabelControl = Me.lblHeadache
        '
        'pnlOptions2
        '
        Me.pnlOptions2.BackColor = System.Drawing.Color.Transparent
        Me.pnlOptions2.Controls.Add(Me.SwButtonDetails9)
        Me.pnlOptions2.Controls.Add(Me.SwButtonDetails10)
        Me.pnlOptions2.Controls.Add(Me.SwButtonDetails11)
        Me.pnlOptions2.Controls.Add(Me.SwButtonDetails12)
        Me.pnlOptions2.Controls.Add(Me.SwButtonDetails13)
        Me.pnlOptions2.Controls.Add(Me.SwButtonDetails14)
        Me.pnlOptions2.Controls.Add(Me.SwButtonDetails15)
        Me.pnlOptions2.Controls.Add(Me.SwButtonDetails16)
        Me.pnlOptions2.Controls.Add(Me.lblFoot)
        Me.pnlOptions2.Controls.Add(Me.SwPanel2)
        Me.pnlOptions2.Controls.Add(Me.Panel9)
        Me.pnlOptions2.Controls.Add(Me.lblAnkle)
        Me.pnlOptions2.Controls.Add(Me.lblKnee)
        Me.pnlOptions2.Controls.Add(Me.lblLeg)
        Me.pnlOptions2.Controls.Add(Me.lblButtocks)
        Me.pnlOptions2.Controls.Add(Me.Panel15)
        Me.pnlOptions2.Controls.Add(Me.Panel14)
        Me.pnlOptions2.Controls.Add(Me.Panel13)
        Me.pnlOptions2.Controls.Add(Me.Panel12)
        Me.pnlOptions2.Controls.Add(Me.Panel11)
        Me.pnlOptions2.Controls.Add(Me.lblMidBack)
        Me.pnlOptions2.Controls.Add(Me.lblHip)
        Me.pnlOptions2.Controls.Add(Me.Panel10)
        Me.pnlOptions2.Controls.Add(Me.lblLowerBack)
        Me.pnlOptions2.Location = New System.Drawing.Point(352, 72)
        Me.pnlOptions2.Name = "pnlOptions2"
        Me.pnlOptions2.Size = New System.Drawing.Size(352, 256)
        Me.pnlOptions2.TabIndex = 164
        Me.pnlOptions2.ZColumnName = ""
        Me.pnlOptions2.ZPanelType = 1
        '
        'SwButtonDetails9
        '
        Me.SwButtonDetails9.Location = New System.Drawing.Point(324, 230)
        Me.SwButtonDetails9.Name = "SwButtonDetails9"
        Me.SwButtonDetails9.Size = New System.Drawing.Size(21, 21)
        Me.SwButtonDetails9.TabIndex = 184
        Me.SwButtonDetails9.TabStop = False
        Me.SwButtonDetails9.ZColumnControl = Me.rbFootWorse
        Me.SwButtonDetails9.ZDetailType = melralin.solutions.globals.swglobals.AdditionalDetailsType.Worse
        Me.SwButtonDetails9.ZLabelControl = Me.lblFoot
        '
        'rbFootWorse
        '
        Me.rbFootWorse.BackColor = System.Drawing.Color.Transparent
        Me.rbFootWorse.Location = New System.Drawing.Point(152, 0)
        Me.rbFootWorse.Name = "rbFootWorse"
        Me.rbFootWorse.Size = New System.Drawing.Size(80, 32)
        Me.rbFootWorse.TabIndex = 87
        Me.rbFootWorse.Text = "Worse"
        Me.rbFootWorse.UseVisualStyleBackColor = False
        Me.rbFootWorse.ZCheckedColor = 3
        Me.rbFootWorse.ZColumnName = "Foot"
        Me.rbFootWorse.ZControlId = 0
        Me.rbFootWorse.ZDatabaseValue = "Worse"
        Me.rbFootWorse.ZFamily = 0
        Me.rbFootWorse.ZIsKey = False
        Me.rbFootWorse.ZSaveValue = ""
        Me.rbFootWorse.ZTableName = Nothing
        '
        'lblFoot
        '
        Me.lblFoot.BackColor = System.Drawing.Color.Transparent
        Me.lblFoot.Location = New System.Drawing.Point(4, 224)
        Me.lblFoot.Name = "lblFoot"
        Me.lblFoot.Size = New System.Drawing.Size(72, 30)
        Me.lblFoot.TabIndex = 160
        Me.lblFoot.Text = "Foot:"
        Me.lblFoot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFoot.ZControlId = 0
        '
        'SwButtonDetails10
        '
        Me.SwButtonDetails10.Location = New System.Drawing.Point(324, 198)
        Me.SwButtonDetails10.Name = "SwButtonDetails10"
        Me.SwButtonDetails10.Size = New System.Drawing.Size(21, 21)
        Me.SwButtonDetails10.TabIndex = 183
        Me.SwButtonDetails10.TabStop = False
        Me.SwButtonDetails10.ZColumnControl = Me.rbAnkleWorse
        Me.SwButtonDetails10.ZDetailType = melralin.solutions.globals.swglobals.AdditionalDetailsType.Worse
        Me.SwButtonDetails10.ZLabelControl = Me.lblAnkle
        '
        'SwButtonDetails11
        '
        Me.SwButtonDetails11.Location = New System.Drawing.Point(324, 166)
        Me.SwButtonDetails11.Name = "SwButtonDetails11"
        Me.SwButtonDetails11.Size = New System.Drawing.Size(21, 21)
        Me.SwButtonDetails11.TabIndex = 182
        Me.SwButtonDetails11.TabStop = False
        Me.SwButtonDetails11.ZColumnControl = Me.rbKneeWorse
        Me.SwButtonDetails11.ZDetailType = melralin.solutions.globals.swglobals.AdditionalDetailsType.Worse
        Me.SwButtonDetails11.ZLabelControl = Me.lblKnee
        '
        'SwButtonDetails12
        '
        Me.SwButtonDetails12.Location = New System.Drawing.Point(324, 134)
        Me.SwButtonDetails12.Name = "SwButtonDetails12"
        Me.SwButtonDetails12.Size = New System.Drawing.Size(21, 21)
        Me.SwButtonDetails12.TabIndex = 181
        Me.SwButtonDetails12.TabStop = False
        Me.SwButtonDetails12.ZColumnControl = Me.rbLegWorse
        Me.SwButtonDetails12.ZDetailType = melralin.solutions.globals.swglobals.AdditionalDetailsType.Worse
        Me.SwButtonDetails12.ZLabelControl = Me.lblLeg
        '
        'SwButtonDetails13
        '
        Me.SwButtonDetails13.Location = New System.Drawing.Point(324, 102)
        Me.SwButtonDetails13.Name = "SwButtonDetails13"
        Me.SwButtonDetails13.Size = New System.Drawing.Size(21, 21)
        Me.SwButtonDetails13.TabIndex = 180
        Me.SwButtonDetails13.TabStop = False
        Me.SwButtonDetails13.ZColumnControl = Me.rbButtocksWorse
        Me.SwButtonDetails13.ZDetailType = melralin.solutions.globals.swglobals.AdditionalDetailsType.Worse
        Me.SwButtonDetails13.ZLabelControl = Me.lblButtocks
        '
        'SwButtonDetails14
        '
        Me.SwButtonDetails14.Location = New System.Drawing.Point(324, 70)
        Me.SwButtonDetails14.Name = "SwButtonDetails14"
        Me.SwButtonDetails14.Size = New System.Drawing.Size(21, 21)
        Me.SwButtonDetails14.TabIndex = 179
        Me.SwButtonDetails14.TabStop = False
        Me.SwButtonDetails14.ZColumnControl = Me.rbHipWorse
        Me.SwButtonDetails14.ZDetailType = melralin.solutions.globals.swglobals.AdditionalDetailsType.Worse
        Me.SwButtonDetails14.ZLabelControl = Me.lblHip
        '
        'SwButtonDetails15
        '
        Me.SwButtonDetails15.Location = New System.Drawing.Point(324, 42)
        Me.SwButtonDetails15.Name = "SwButtonDetails15"
        Me.SwButtonDetails15.Size = New System.Drawing.Size(21, 21)
        Me.SwButtonDetails15.TabIndex = 178
        Me.SwButtonDetails15.TabStop = False
        Me.SwButtonDetails15.ZColumnControl = Me.rbLowerbackWorse
        Me.SwButtonDetails15.ZDetailType = melralin.solutions.globals.swglobals.AdditionalDetailsType.Worse
        Me.SwButtonDetails15.ZLabelControl = Me.lblLowerBack
        '
        'SwButtonDetails16
        '
        Me.SwButtonDetails16.Location = New System.Drawing.Point(324, 6)
        Me.SwButtonDetails16.Name = "SwButtonDetails16"
        Me.SwButtonDetails16.Size = New System.Drawing.Size(21, 21)
        Me.SwButtonDetails16.TabIndex = 177
        Me.SwButtonDetails16.TabStop = False
        Me.SwButtonDetails16.ZColumnControl = Me.rbMidbackWorse
        Me.SwButtonDetails16.ZDetailType = melralin.solutions.globals.swglobals.AdditionalDetailsType.Worse
        Me.SwButtonDetails16.ZLabelControl = Me.lblMidBack
        '
        'SwPanel2
        '
        Me.SwPanel2.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel2.Controls.Add(Me.rbFootWorse)
        Me.SwPanel2.Controls.Add(Me.SwRadioButton80)
        Me.SwPanel2.Controls.Add(Me.SwRadioButton81)
        Me.SwPanel2.Location = New System.Drawing.Point(96, 224)
        Me.SwPanel2.Name = "SwPanel2"
        Me.SwPanel2.Size = New System.Drawing.Size(236, 32)
        Me.SwPanel2.TabIndex = 161
        Me.SwPanel2.ZColumnName = ""
        Me.SwPanel2.ZPanelType = 1
        '
        'SwRadioButton80
        '
        Me.SwRadioButton80.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton80.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton80.Name = "SwRadioButton80"
        Me.SwRadioButton80.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton80.TabIndex = 86
        Me.SwRadioButton80.Text = "Same"
        Me.SwRadioButton80.UseVisualStyleBackColor = False
        Me.SwRadioButton80.ZCheckedColor = 2
        Me.SwRadioButton80.ZColumnName = "Foot"
        Me.SwRadioButton80.ZControlId = 0
        Me.SwRadioButton80.ZDatabaseValue = "Same"
        Me.SwRadioButton80.ZFamily = 0
        Me.SwRadioButton80.ZIsKey = False
        Me.SwRadioButton80.ZSaveValue = ""
        Me.SwRadioButton80.ZTableName = Nothing
        '
        'SwRadioButton81
        '
        Me.SwRadioButton81.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton81.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton81.Name = "SwRadioButton81"
        Me.SwRadioButton81.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton81.TabIndex = 85
        Me.SwRadioButton81.Text = "Better"
        Me.SwRadioButton81.UseVisualStyleBackColor = False
        Me.SwRadioButton81.ZCheckedColor = 1
        Me.SwRadioButton81.ZColumnName = "Foot"
        Me.SwRadioButton81.ZControlId = 0
        Me.SwRadioButton81.ZDatabaseValue = "Better"
        Me.SwRadioButton81.ZFamily = 1
        Me.SwRadioButton81.ZIsKey = False
        Me.SwRadioButton81.ZSaveValue = ""
        Me.SwRadioButton81.ZTableName = Nothing
        '
        'SwPanel1
        '
        Me.SwPanel1.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel1.Controls.Add(Me.SwLabel1)
        Me.SwPanel1.Controls.Add(Me.pnlOverallPain)
        Me.SwPanel1.Controls.Add(Me.SwLabel17)
        Me.SwPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.SwPanel1.Location = New System.Drawing.Point(0, 0)
        Me.SwPanel1.Name = "SwPanel1"
        Me.SwPanel1.Size = New System.Drawing.Size(848, 32)
        Me.SwPanel1.TabIndex = 163
        Me.SwPanel1.ZColumnName = ""
        Me.SwPanel1.ZPanelType = 1
        '
        'SwLabel1
        '
        Me.SwLabel1.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel1.Location = New System.Drawing.Point(560, 0)
        Me.SwLabel1.Name = "SwLabel1"
        Me.SwLabel1.Size = New System.Drawing.Size(104, 32)
        Me.SwLabel1.TabIndex = 163
        Me.SwLabel1.Text = "(Excruciating)"
        Me.SwLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel1.ZControlId = 0
        '
        'pnlOverallPain
        '
        Me.pnlOverallPain.BackColor = System.Drawing.Color.Transparent
        Me.pnlOverallPain.Controls.Add(Me.SwPanel3)
        Me.pnlOverallPain.Controls.Add(Me.SwPanel5)
        Me.pnlOverallPain.Controls.Add(Me.SwPanel11)
        Me.pnlOverallPain.Controls.Add(Me.rbOp8)
        Me.pnlOverallPain.Controls.Add(Me.rbOp10)
        Me.pnlOverallPain.Controls.Add(Me.rbOp9)
        Me.pnlOverallPain.Controls.Add(Me.rbOp4)
        Me.pnlOverallPain.Controls.Add(Me.RbOp7)
        Me.pnlOverallPain.Controls.Add(Me.rbOp6)
        Me.pnlOverallPain.Controls.Add(Me.rbOp5)
        Me.pnlOverallPain.Controls.Add(Me.rbOp1)
        Me.pnlOverallPain.Controls.Add(Me.rbOp2)
        Me.pnlOverallPain.Controls.Add(Me.rbOp0)
        Me.pnlOverallPain.Controls.Add(Me.rbOp3)
        Me.pnlOverallPain.Location = New System.Drawing.Point(152, 0)
        Me.pnlOverallPain.Name = "pnlOverallPain"
        Me.pnlOverallPain.Size = New System.Drawing.Size(416, 32)
        Me.pnlOverallPain.TabIndex = 162
        Me.pnlOverallPain.ZColumnName = ""
        Me.pnlOverallPain.ZPanelType = 1
        '
        'SwPanel3
        '
        Me.SwPanel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwPanel3.Location = New System.Drawing.Point(0, 0)
        Me.SwPanel3.Name = "SwPanel3"
        Me.SwPanel3.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel3.TabIndex = 67
        Me.SwPanel3.ZColumnName = ""
        Me.SwPanel3.ZPanelType = 1
        '
        'SwPanel5
        '
        Me.SwPanel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwPanel5.Location = New System.Drawing.Point(144, 0)
        Me.SwPanel5.Name = "SwPanel5"
        Me.SwPanel5.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel5.TabIndex = 169
        Me.SwPanel5.ZColumnName = ""
        Me.SwPanel5.ZPanelType = 1
        '
        'SwPanel11
        '
        Me.SwPanel11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwPanel11.Location = New System.Drawing.Point(288, 0)
        Me.SwPanel11.Name = "SwPanel11"
        Me.SwPanel11.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel11.TabIndex = 169
        Me.SwPanel11.ZColumnName = ""
        Me.SwPanel11.ZPanelType = 1
        '
        'rbOp8
        '
        Me.rbOp8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rbOp8.Location = New System.Drawing.Point(296, 0)
        Me.rbOp8.Name = "rbOp8"
        Me.rbOp8.Size = New System.Drawing.Size(32, 32)
        Me.rbOp8.TabIndex = 64
        Me.rbOp8.Text = "8"
        Me.rbOp8.UseVisualStyleBackColor = False
        Me.rbOp8.ZCheckedColor = -1
        Me.rbOp8.ZColumnName = "overall_pain"
        Me.rbOp8.ZControlId = 0
        Me.rbOp8.ZDatabaseValue = ""
        Me.rbOp8.ZFamily = 0
        Me.rbOp8.ZIsKey = False
        Me.rbOp8.ZSaveValue = ""
        Me.rbOp8.ZTableName = Nothing
        '
        'rbOp10
        '
        Me.rbOp10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rbOp10.Location = New System.Drawing.Point(360, 0)
        Me.rbOp10.Name = "rbOp10"
        Me.rbOp10.Size = New System.Drawing.Size(48, 32)
        Me.rbOp10.TabIndex = 66
        Me.rbOp10.Text = "10"
        Me.rbOp10.UseVisualStyleBackColor = False
        Me.rbOp10.ZCheckedColor = -1
        Me.rbOp10.ZColumnName = "overall_pain"
        Me.rbOp10.ZControlId = 0
        Me.rbOp10.ZDatabaseValue = ""
        Me.rbOp10.ZFamily = 0
        Me.rbOp10.ZIsKey = False
        Me.rbOp10.ZSaveValue = ""
        Me.rbOp10.ZTableName = Nothing
        '
        'rbOp9
        '
        Me.rbOp9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rbOp9.Location = New System.Drawing.Point(328, 0)
        Me.rbOp9.Name = "rbOp9"
        Me.rbOp9.Size = New System.Drawing.Size(32, 32)
        Me.rbOp9.TabIndex = 65
        Me.rbOp9.Text = "9"
        Me.rbOp9.UseVisualStyleBackColor = False
        Me.rbOp9.ZCheckedColor = -1
        Me.rbOp9.ZColumnName = "overall_pain"
        Me.rbOp9.ZControlId = 0
        Me.rbOp9.ZDatabaseValue = ""
        Me.rbOp9.ZFamily = 0
        Me.rbOp9.ZIsKey = False
        Me.rbOp9.ZSaveValue = ""
        Me.rbOp9.ZTableName = Nothing
        '
        'rbOp4
        '
        Me.rbOp4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.rbOp4.Location = New System.Drawing.Point(152, 0)
        Me.rbOp4.Name = "rbOp4"
        Me.rbOp4.Size = New System.Drawing.Size(32, 32)
        Me.rbOp4.TabIndex = 60
        Me.rbOp4.Text = "4"
        Me.rbOp4.UseVisualStyleBackColor = False
        Me.rbOp4.ZCheckedColor = -1
        Me.rbOp4.ZColumnName = "overall_pain"
        Me.rbOp4.ZControlId = 0
        Me.rbOp4.ZDatabaseValue = ""
        Me.rbOp4.ZFamily = 0
        Me.rbOp4.ZIsKey = False
        Me.rbOp4.ZSaveValue = ""
        Me.rbOp4.ZTableName = Nothing
        '
        'RbOp7
        '
        Me.RbOp7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.RbOp7.Location = New System.Drawing.Point(248, 0)
        Me.RbOp7.Name = "RbOp7"
        Me.RbOp7.Size = New System.Drawing.Size(40, 32)
        Me.RbOp7.TabIndex = 63
        Me.RbOp7.Text = "7"
        Me.RbOp7.UseVisualStyleBackColor = False
        Me.RbOp7.ZCheckedColor = -1
        Me.RbOp7.ZColumnName = "overall_pain"
        Me.RbOp7.ZControlId = 0
        Me.RbOp7.ZDatabaseValue = ""
        Me.RbOp7.ZFamily = 0
        Me.RbOp7.ZIsKey = False
        Me.RbOp7.ZSaveValue = ""
        Me.RbOp7.ZTableName = Nothing
        '
        'rbOp6
        '
        Me.rbOp6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.rbOp6.Location = New System.Drawing.Point(216, 0)
        Me.rbOp6.Name = "rbOp6"
        Me.rbOp6.Size = New System.Drawing.Size(32, 32)
        Me.rbOp6.TabIndex = 62
        Me.rbOp6.Text = "6"
        Me.rbOp6.UseVisualStyleBackColor = False
        Me.rbOp6.ZCheckedColor = -1
        Me.rbOp6.ZColumnName = "overall_pain"
        Me.rbOp6.ZControlId = 0
        Me.rbOp6.ZDatabaseValue = ""
        Me.rbOp6.ZFamily = 0
        Me.rbOp6.ZIsKey = False
        Me.rbOp6.ZSaveValue = ""
        Me.rbOp6.ZTableName = Nothing
        '
        'rbOp5
        '
        Me.rbOp5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.rbOp5.Location = New System.Drawing.Point(184, 0)
        Me.rbOp5.Name = "rbOp5"
        Me.rbOp5.Size = New System.Drawing.Size(32, 32)
        Me.rbOp5.TabIndex = 61
        Me.rbOp5.Text = "5"
        Me.rbOp5.UseVisualStyleBackColor = False
        Me.rbOp5.ZCheckedColor = -1
        Me.rbOp5.ZColumnName = "overall_pain"
        Me.rbOp5.ZControlId = 0
        Me.rbOp5.ZDatabaseValue = ""
        Me.rbOp5.ZFamily = 0
        Me.rbOp5.ZIsKey = False
        Me.rbOp5.ZSaveValue = ""
        Me.rbOp5.ZTableName = Nothing
        '
        'rbOp1
        '
        Me.rbOp1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rbOp1.Location = New System.Drawing.Point(40, 0)
        Me.rbOp1.Name = "rbOp1"
        Me.rbOp1.Size = New System.Drawing.Size(32, 32)
        Me.rbOp1.TabIndex = 57
        Me.rbOp1.Text = "1"
        Me.rbOp1.UseVisualStyleBackColor = False
        Me.rbOp1.ZCheckedColor = -1
        Me.rbOp1.ZColumnName = "overall_pain"
        Me.rbOp1.ZControlId = 0
        Me.rbOp1.ZDatabaseValue = ""
        Me.rbOp1.ZFamily = 0
        Me.rbOp1.ZIsKey = False
        Me.rbOp1.ZSaveValue = ""
        Me.rbOp1.ZTableName = Nothing
        '
        'rbOp2
        '
        Me.rbOp2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rbOp2.Location = New System.Drawing.Point(72, 0)
        Me.rbOp2.Name = "rbOp2"
        Me.rbOp2.Size = New System.Drawing.Size(32, 32)
        Me.rbOp2.TabIndex = 58
        Me.rbOp2.Text = "2"
        Me.rbOp2.UseVisualStyleBackColor = False
        Me.rbOp2.ZCheckedColor = -1
        Me.rbOp2.ZColumnName = "overall_pain"
        Me.rbOp2.ZControlId = 0
        Me.rbOp2.ZDatabaseValue = ""
        Me.rbOp2.ZFamily = 0
        Me.rbOp2.ZIsKey = False
        Me.rbOp2.ZSaveValue = ""
        Me.rbOp2.ZTableName = Nothing
        '
        'rbOp0
        '
        Me.rbOp0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rbOp0.Location = New System.Drawing.Point(8, 0)
        Me.rbOp0.Name = "rbOp0"
        Me.rbOp0.Size = New System.Drawing.Size(32, 32)
        Me.rbOp0.TabIndex = 60
        Me.rbOp0.Text = "0"
        Me.rbOp0.UseVisualStyleBackColor = False
        Me.rbOp0.ZCheckedColor = -1
        Me.rbOp0.ZColumnName = "overall_pain"
        Me.rbOp0.ZControlId = 0
        Me.rbOp0.ZDatabaseValue = ""
        Me.rbOp0.ZFamily = 1
        Me.rbOp0.ZIsKey = False
        Me.rbOp0.ZSaveValue = ""
        Me.rbOp0.ZTableName = Nothing
        '
        'rbOp3
        '
        Me.rbOp3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rbOp3.Location = New System.Drawing.Point(104, 0)
        Me.rbOp3.Name = "rbOp3"
        Me.rbOp3.Size = New System.Drawing.Size(40, 32)
        Me.rbOp3.TabIndex = 59
        Me.rbOp3.Text = "3"
        Me.rbOp3.UseVisualStyleBackColor = False
        Me.rbOp3.ZCheckedColor = -1
        Me.rbOp3.ZColumnName = "overall_pain"
        Me.rbOp3.ZControlId = 0
        Me.rbOp3.ZDatabaseValue = ""
        Me.rbOp3.ZFamily = 0
        Me.rbOp3.ZIsKey = False
        Me.rbOp3.ZSaveValue = ""
        Me.rbOp3.ZTableName = Nothing
        '
        'SwLabel17
        '
        Me.SwLabel17.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel17.Location = New System.Drawing.Point(0, 0)
        Me.SwLabel17.Name = "SwLabel17"
        Me.SwLabel17.Size = New System.Drawing.Size(152, 32)
        Me.SwLabel17.TabIndex = 160
        Me.SwLabel17.Text = "Overall Pain Today:"
        Me.SwLabel17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel17.ZControlId = 0
        '
        'tpNewSubjective
        '
        Me.tpNewSubjective.Controls.Add(Me.txtDiagnosis2)
        Me.tpNewSubjective.Controls.Add(Me.XpPanelGroup1)
        Me.tpNewSubjective.Controls.Add(Me.pbCopyComplaints)
        Me.tpNewSubjective.Controls.Add(Me.SwLabel7)
        Me.tpNewSubjective.Controls.Add(Me.SwPanel15)
        Me.tpNewSubjective.Controls.Add(Me.SwPanel20)
        Me.tpNewSubjective.Location = New System.Drawing.Point(4, 27)
        Me.tpNewSubjective.Name = "tpNewSubjective"
        Me.tpNewSubjective.Size = New System.Drawing.Size(848, 521)
        Me.tpNewSubjective.TabIndex = 1
        Me.tpNewSubjective.Text = "Subjective"
        '
        'txtDiagnosis2
        '
        Me.txtDiagnosis2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtDiagnosis2.BackColor = System.Drawing.Color.PapayaWhip
        Me.txtDiagnosis2.EnableSpellChecking = False
        Me.txtDiagnosis2.Location = New System.Drawing.Point(96, 448)
        Me.txtDiagnosis2.MaxLength = 2000
        Me.txtDiagnosis2.Multiline = True
        Me.txtDiagnosis2.Name = "txtDiagnosis2"
        Me.txtDiagnosis2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDiagnosis2.Size = New System.Drawing.Size(576, 72)
        Me.txtDiagnosis2.TabIndex = 172
        Me.txtDiagnosis2.Z_Val_FieldReference = Nothing
        Me.txtDiagnosis2.Z_Val_MaskEdit = ""
        Me.txtDiagnosis2.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtDiagnosis2.Z_Val_Required = False
        Me.txtDiagnosis2.Z_Val_ShowErrorIcon = False
        Me.txtDiagnosis2.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtDiagnosis2.Z_Val_ValidText = Nothing
        Me.txtDiagnosis2.ZColumnName = ""
        Me.txtDiagnosis2.ZControlId = 0
        Me.txtDiagnosis2.ZDataType = Nothing
        Me.txtDiagnosis2.ZIsKey = False
        Me.txtDiagnosis2.ZNotesMiscKey = False
        Me.txtDiagnosis2.ZScreenPartId = 20
        Me.txtDiagnosis2.ZTableName = Nothing
        '
        'XpPanelGroup1
        '
        Me.XpPanelGroup1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.XpPanelGroup1.AutoScroll = True
        Me.XpPanelGroup1.BackColor = System.Drawing.Color.Transparent
        Me.XpPanelGroup1.Controls.Add(Me.XpComplaint50)
        Me.XpPanelGroup1.Controls.Add(Me.XpComplaint49)
        Me.XpPanelGroup1.Controls.Add(Me.XpComplaint48)
        Me.XpPanelGroup1.Controls.Add(Me.XpComplaint47)
        Me.XpPanelGroup1.Controls.Add(Me.XpComplaint46)
        Me.XpPanelGroup1.Controls.Add(Me.XpComplaint45)
        Me.XpPanelGroup1.Controls.Add(Me.XpComplaint44)
        Me.XpPanelGroup1.Controls.Add(Me.XpComplaint43)
        Me.XpPanelGroup1.Controls.Add(Me.XpComplaint42)
        Me.XpPanelGroup1.Controls.Add(Me.XpComplaint41)
        Me.XpPanelGroup1.Controls.Add(Me.XpComplaint40)
        Me.XpPanelGroup1.Controls.Add(Me.XpComplaint39)
        Me.XpPanelGroup1.Controls.Add(Me.XpComplaint38)
        Me.XpPanelGroup1.Controls.Add(Me.XpComplaint37)
        Me.XpPanelGroup1.Controls.Add(Me.XpComplaint36)
        Me.XpPanelGroup1.Controls.Add(Me.XpComplaint35)
        Me.XpPanelGroup1.Controls.Add(Me.XpComplaint34)
        Me.XpPanelGroup1.Controls.Add(Me.XpComplaint33)
        Me.XpPanelGroup1.Controls.Add(Me.XpComplaint32)
        Me.XpPanelGroup1.Controls.Add(Me.XpComplaint31)
        Me.XpPanelGroup1.Controls.Add(Me.XpComplaint30)
        Me.XpPanelGroup1.Controls.Add(Me.XpComplaint29)
        Me.XpPanelGroup1.Controls.Add(Me.XpComplaint28)
        Me.XpPanelGroup1.Controls.Add(Me.XpComplaint27)
        Me.XpPanelGroup1.Controls.Add(Me.XpComplaint26)
        Me.XpPanelGroup1.Controls.Add(Me.XpComplaint25)
        Me.XpPanelGroup1.Controls.Add(Me.XpComplaint24)
        Me.XpPanelGroup1.Controls.Add(Me.XpComplaint23)
        Me.XpPanelGroup1.Controls.Add(Me.XpComplaint22)
        Me.XpPanelGroup1.Controls.Add(Me.XpComplaint21)
        Me.XpPanelGroup1.Controls.Add(Me.XpComplaint20)
        Me.XpPanelGroup1.Controls.Add(Me.XpComplaint19)
        Me.XpPanelGroup1.Controls.Add(Me.XpComplaint18)
        Me.XpPanelGroup1.Controls.Add(Me.XpComplaint17)
        Me.XpPanelGroup1.Controls.Add(Me.XpComplaint16)
        Me.XpPanelGroup1.Controls.Add(Me.XpComplaint15)
        Me.XpPanelGroup1.Controls.Add(Me.XpComplaint14)
        Me.XpPanelGroup1.Controls.Add(Me.XpComplaint13)
        Me.XpPanelGroup1.Controls.Add(Me.XpComplaint12)
        Me.XpPanelGroup1.Controls.Add(Me.XpComplaint11)
        Me.XpPanelGroup1.Controls.Add(Me.XpComplaint10)
        Me.XpPanelGroup1.Controls.Add(Me.XpComplaint9)
        Me.XpPanelGroup1.Controls.Add(Me.XpComplaint8)
        Me.XpPanelGroup1.Controls.Add(Me.XpComplaint7)
        Me.XpPanelGroup1.Controls.Add(Me.XpComplaint6)
        Me.XpPanelGroup1.Controls.Add(Me.XpComplaint5)
        Me.XpPanelGroup1.Controls.Add(Me.XpComplaint4)
        Me.XpPanelGroup1.Controls.Add(Me.XpComplaint3)
        Me.XpPanelGroup1.Controls.Add(Me.XpComplaint2)
        Me.XpPanelGroup1.Controls.Add(Me.XpComplaint1)
        Me.XpPanelGroup1.Location = New System.Drawing.Point(0, 64)
        Me.XpPanelGroup1.Name = "XpPanelGroup1"
        Me.XpPanelGroup1.PanelGradient = CType(resources.GetObject("XpPanelGroup1.PanelGradient"), UIComponents.GradientColor)
        Me.XpPanelGroup1.PanelSpacing = 4
        Me.XpPanelGroup1.Size = New System.Drawing.Size(672, 376)
        Me.XpPanelGroup1.TabIndex = 173
        '
        'XpComplaint50
        '
        Me.XpComplaint50.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpComplaint50.AnimationRate = 50
        Me.XpComplaint50.BackColor = System.Drawing.Color.Transparent
        Me.XpComplaint50.CaptionCornerType = CType(3, UIComponents.CornerType)
        Me.XpComplaint50.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint50.CaptionGradient.Start = System.Drawing.Color.White
        Me.XpComplaint50.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint50.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint50.Controls.Add(Me.ItemLayoutPanel50)
        Me.XpComplaint50.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XpComplaint50.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpComplaint50.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpComplaint50.ImageItems.ImageSet = Nothing
        Me.XpComplaint50.Location = New System.Drawing.Point(8, 5120)
        Me.XpComplaint50.Name = "XpComplaint50"
        Me.XpComplaint50.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint50.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint50.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint50.Size = New System.Drawing.Size(639, 100)
        Me.XpComplaint50.TabIndex = 49
        Me.XpComplaint50.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.XpComplaint50.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint50.VertAlignment = System.Drawing.StringAlignment.Center
        '
        'ItemLayoutPanel50
        '
        Me.ItemLayoutPanel50.AutoSize = True
        Me.ItemLayoutPanel50.BackColor = System.Drawing.Color.Transparent
        Me.ItemLayoutPanel50.BackgroundStyle = CType(0, UIComponents.BackgroundStyle)
        Me.ItemLayoutPanel50.Controls.Add(Me.pbShowDetails50)
        Me.ItemLayoutPanel50.Controls.Add(Me.pbComplaintDetails50)
        Me.ItemLayoutPanel50.Controls.Add(Me.SwLabel164)
        Me.ItemLayoutPanel50.Controls.Add(Me.SwLabel165)
        Me.ItemLayoutPanel50.Controls.Add(Me.pnlP50)
        Me.ItemLayoutPanel50.Controls.Add(Me.SwLabel166)
        Me.ItemLayoutPanel50.Controls.Add(Me.pnlF50)
        Me.ItemLayoutPanel50.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemLayoutPanel50.Location = New System.Drawing.Point(2, 35)
        Me.ItemLayoutPanel50.Name = "ItemLayoutPanel50"
        Me.ItemLayoutPanel50.PanelGradient = CType(resources.GetObject("ItemLayoutPanel50.PanelGradient"), UIComponents.GradientColor)
        Me.ItemLayoutPanel50.Size = New System.Drawing.Size(635, 72)
        Me.ItemLayoutPanel50.TabIndex = 145
        '
        'pbShowDetails50
        '
        Me.pbShowDetails50.Location = New System.Drawing.Point(392, 5)
        Me.pbShowDetails50.Name = "pbShowDetails50"
        Me.pbShowDetails50.Size = New System.Drawing.Size(112, 24)
        Me.pbShowDetails50.TabIndex = 170
        Me.pbShowDetails50.Text = "Show Details"
        Me.pbShowDetails50.ZControlId = 0
        '
        'pbComplaintDetails50
        '
        Me.pbComplaintDetails50.Location = New System.Drawing.Point(520, 4)
        Me.pbComplaintDetails50.Name = "pbComplaintDetails50"
        '
        'End of InitializeComponentPart5

End Sub 'InitializeComponentPart5

End Class 'SOAPSubjective
