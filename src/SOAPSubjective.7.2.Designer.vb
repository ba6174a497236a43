Partial Public Class SOAPSubjective
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

    <System.Diagnostics.DebuggerStepThrough()> _
   Private Sub InitializeComponentPart3()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(SOAPSubjective))
        Me.SwPanel6.Name = "SwPanel6"
        Me.SwPanel6.Size = New System.Drawing.Size(848, 32)
        Me.SwPanel6.TabIndex = 168
        Me.SwPanel6.ZPanelType = 1
        Me.SwLabel2.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel2.Location = New System.Drawing.Point(560, 0)
        Me.SwLabel2.Name = "SwLabel2"
        Me.SwLabel2.Size = New System.Drawing.Size(104, 32)
        Me.SwLabel2.TabIndex = 163
        Me.SwLabel2.Text = "(Excellent)"
        Me.SwLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwPanel7.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel7.Controls.Add(Me.SwPanel14)
        Me.SwPanel7.Controls.Add(Me.SwPanel13)
        Me.SwPanel7.Controls.Add(Me.SwPanel12)
        Me.SwPanel7.Controls.Add(Me.rbOh8)
        Me.SwPanel7.Controls.Add(Me.rbOh10)
        Me.SwPanel7.Controls.Add(Me.rbOh9)
        Me.SwPanel7.Controls.Add(Me.rbOh6)
        Me.SwPanel7.Controls.Add(Me.rbOh5)
        Me.SwPanel7.Controls.Add(Me.rbOh4)
        Me.SwPanel7.Controls.Add(Me.rbOh7)
        Me.SwPanel7.Controls.Add(Me.rbOh2)
        Me.SwPanel7.Controls.Add(Me.rbOh3)
        Me.SwPanel7.Controls.Add(Me.rbOh1)
        Me.SwPanel7.Location = New System.Drawing.Point(152, 0)
        Me.SwPanel7.Name = "SwPanel7"
        Me.SwPanel7.Size = New System.Drawing.Size(416, 32)
        Me.SwPanel7.TabIndex = 162
        Me.SwPanel7.ZPanelType = 1
        Me.SwPanel14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwPanel14.Location = New System.Drawing.Point(0, 0)
        Me.SwPanel14.Name = "SwPanel14"
        Me.SwPanel14.Size = New System.Drawing.Size(40, 32)
        Me.SwPanel14.TabIndex = 172
        Me.SwPanel14.ZPanelType = 1
        Me.SwPanel13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwPanel13.Location = New System.Drawing.Point(144, 0)
        Me.SwPanel13.Name = "SwPanel13"
        Me.SwPanel13.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel13.TabIndex = 171
        Me.SwPanel13.ZPanelType = 1
        Me.SwPanel12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwPanel12.Location = New System.Drawing.Point(288, 0)
        Me.SwPanel12.Name = "SwPanel12"
        Me.SwPanel12.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel12.TabIndex = 170
        Me.SwPanel12.ZPanelType = 1
        Me.rbOh8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rbOh8.Location = New System.Drawing.Point(296, 0)
        Me.rbOh8.Name = "rbOh8"
        Me.rbOh8.Size = New System.Drawing.Size(32, 32)
        Me.rbOh8.TabIndex = 64
        Me.rbOh8.Text = "8"
        Me.rbOh8.ZCheckedColor = CType(-1, Long)
        Me.rbOh8.ZColumnName = "overall_health"
        Me.rbOh8.ZControlId = 0
        Me.rbOh8.ZDatabaseValue = ""
        Me.rbOh8.ZFamily = CType(0, Short)
        Me.rbOh8.ZIsKey = False
        Me.rbOh8.ZSaveValue = ""
        Me.rbOh8.ZTableName = Nothing
        Me.rbOh10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rbOh10.Location = New System.Drawing.Point(360, 0)
        Me.rbOh10.Name = "rbOh10"
        Me.rbOh10.Size = New System.Drawing.Size(48, 32)
        Me.rbOh10.TabIndex = 66
        Me.rbOh10.Text = "10"
        Me.rbOh10.ZCheckedColor = CType(-1, Long)
        Me.rbOh10.ZColumnName = "overall_health"
        Me.rbOh10.ZControlId = 0
        Me.rbOh10.ZDatabaseValue = ""
        Me.rbOh10.ZFamily = CType(0, Short)
        Me.rbOh10.ZIsKey = False
        Me.rbOh10.ZSaveValue = ""
        Me.rbOh10.ZTableName = Nothing
        Me.rbOh9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rbOh9.Location = New System.Drawing.Point(328, 0)
        Me.rbOh9.Name = "rbOh9"
        Me.rbOh9.Size = New System.Drawing.Size(32, 32)
        Me.rbOh9.TabIndex = 65
        Me.rbOh9.Text = "9"
        Me.rbOh9.ZCheckedColor = CType(-1, Long)
        Me.rbOh9.ZColumnName = "overall_health"
        Me.rbOh9.ZControlId = 0
        Me.rbOh9.ZDatabaseValue = ""
        Me.rbOh9.ZFamily = CType(0, Short)
        Me.rbOh9.ZIsKey = False
        Me.rbOh9.ZSaveValue = ""
        Me.rbOh9.ZTableName = Nothing
        Me.rbOh6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.rbOh6.Location = New System.Drawing.Point(216, 0)
        Me.rbOh6.Name = "rbOh6"
        Me.rbOh6.Size = New System.Drawing.Size(32, 32)
        Me.rbOh6.TabIndex = 62
        Me.rbOh6.Text = "6"
        Me.rbOh6.ZCheckedColor = CType(-1, Long)
        Me.rbOh6.ZColumnName = "overall_health"
        Me.rbOh6.ZControlId = 0
        Me.rbOh6.ZDatabaseValue = ""
        Me.rbOh6.ZFamily = CType(0, Short)
        Me.rbOh6.ZIsKey = False
        Me.rbOh6.ZSaveValue = ""
        Me.rbOh6.ZTableName = Nothing
        Me.rbOh5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.rbOh5.Location = New System.Drawing.Point(184, 0)
        Me.rbOh5.Name = "rbOh5"
        Me.rbOh5.Size = New System.Drawing.Size(32, 32)
        Me.rbOh5.TabIndex = 61
        Me.rbOh5.Text = "5"
        Me.rbOh5.ZCheckedColor = CType(-1, Long)
        Me.rbOh5.ZColumnName = "overall_health"
        Me.rbOh5.ZControlId = 0
        Me.rbOh5.ZDatabaseValue = ""
        Me.rbOh5.ZFamily = CType(0, Short)
        Me.rbOh5.ZIsKey = False
        Me.rbOh5.ZSaveValue = ""
        Me.rbOh5.ZTableName = Nothing
        Me.rbOh4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.rbOh4.Location = New System.Drawing.Point(152, 0)
        Me.rbOh4.Name = "rbOh4"
        Me.rbOh4.Size = New System.Drawing.Size(32, 32)
        Me.rbOh4.TabIndex = 60
        Me.rbOh4.Text = "4"
        Me.rbOh4.ZCheckedColor = CType(-1, Long)
        Me.rbOh4.ZColumnName = "overall_health"
        Me.rbOh4.ZControlId = 0
        Me.rbOh4.ZDatabaseValue = ""
        Me.rbOh4.ZFamily = CType(0, Short)
        Me.rbOh4.ZIsKey = False
        Me.rbOh4.ZSaveValue = ""
        Me.rbOh4.ZTableName = Nothing
        Me.rbOh7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.rbOh7.Location = New System.Drawing.Point(248, 0)
        Me.rbOh7.Name = "rbOh7"
        Me.rbOh7.Size = New System.Drawing.Size(40, 32)
        Me.rbOh7.TabIndex = 63
        Me.rbOh7.Text = "7"
        Me.rbOh7.ZCheckedColor = CType(-1, Long)
        Me.rbOh7.ZColumnName = "overall_health"
        Me.rbOh7.ZControlId = 0
        Me.rbOh7.ZDatabaseValue = ""
        Me.rbOh7.ZFamily = CType(0, Short)
        Me.rbOh7.ZIsKey = False
        Me.rbOh7.ZSaveValue = ""
        Me.rbOh7.ZTableName = Nothing
        Me.rbOh2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rbOh2.Location = New System.Drawing.Point(72, 0)
        Me.rbOh2.Name = "rbOh2"
        Me.rbOh2.Size = New System.Drawing.Size(32, 32)
        Me.rbOh2.TabIndex = 58
        Me.rbOh2.Text = "2"
        Me.rbOh2.ZCheckedColor = CType(-1, Long)
        Me.rbOh2.ZColumnName = "overall_health"
        Me.rbOh2.ZControlId = 0
        Me.rbOh2.ZDatabaseValue = ""
        Me.rbOh2.ZFamily = CType(0, Short)
        Me.rbOh2.ZIsKey = False
        Me.rbOh2.ZSaveValue = ""
        Me.rbOh2.ZTableName = Nothing
        Me.rbOh3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rbOh3.Location = New System.Drawing.Point(104, 0)
        Me.rbOh3.Name = "rbOh3"
        Me.rbOh3.Size = New System.Drawing.Size(40, 32)
        Me.rbOh3.TabIndex = 59
        Me.rbOh3.Text = "3"
        Me.rbOh3.ZCheckedColor = CType(-1, Long)
        Me.rbOh3.ZColumnName = "overall_health"
        Me.rbOh3.ZControlId = 0
        Me.rbOh3.ZDatabaseValue = ""
        Me.rbOh3.ZFamily = CType(0, Short)
        Me.rbOh3.ZIsKey = False
        Me.rbOh3.ZSaveValue = ""
        Me.rbOh3.ZTableName = Nothing
        Me.rbOh1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rbOh1.Location = New System.Drawing.Point(40, 0)
        Me.rbOh1.Name = "rbOh1"
        Me.rbOh1.Size = New System.Drawing.Size(32, 32)
        Me.rbOh1.TabIndex = 57
        Me.rbOh1.Text = "1"
        Me.rbOh1.ZCheckedColor = CType(-1, Long)
        Me.rbOh1.ZColumnName = "overall_health"
        Me.rbOh1.ZControlId = 0
        Me.rbOh1.ZDatabaseValue = ""
        Me.rbOh1.ZFamily = CType(1, Short)
        Me.rbOh1.ZIsKey = False
        Me.rbOh1.ZSaveValue = ""
        Me.rbOh1.ZTableName = Nothing
        Me.SwLabel18.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel18.Location = New System.Drawing.Point(0, 0)
        Me.SwLabel18.Name = "SwLabel18"
        Me.SwLabel18.Size = New System.Drawing.Size(160, 32)
        Me.SwLabel18.TabIndex = 160
        Me.SwLabel18.Text = "Overall Health Today:"
        Me.SwLabel18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlComments.BackColor = System.Drawing.Color.Transparent
        Me.pnlComments.Controls.Add(Me.txtDiagnosis)
        Me.pnlComments.Controls.Add(Me.SwLabel16)
        Me.pnlComments.Location = New System.Drawing.Point(0, 328)
        Me.pnlComments.Name = "pnlComments"
        Me.pnlComments.Size = New System.Drawing.Size(520, 112)
        Me.pnlComments.TabIndex = 167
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
        Me.pnlOptions1.ZPanelType = 1
        Me.SwButtonDetails8.Location = New System.Drawing.Point(328, 228)
        Me.SwButtonDetails8.Name = "SwButtonDetails8"
        Me.SwButtonDetails8.TabIndex = 176
        Me.SwButtonDetails8.TabStop = False
        Me.SwButtonDetails8.ZColumnControl = Me.rbChestWorse
        Me.SwButtonDetails8.ZDetailType = CType(1, Melralin.Solutions.globals.swglobals.AdditionalDetailsType)
        Me.SwButtonDetails8.ZLabelControl = Me.lblChest
        Me.SwButtonDetails7.Location = New System.Drawing.Point(328, 196)
        Me.SwButtonDetails7.Name = "SwButtonDetails7"
        Me.SwButtonDetails7.TabIndex = 175
        Me.SwButtonDetails7.TabStop = False
        Me.SwButtonDetails7.ZColumnControl = Me.rbWristWorse
        Me.SwButtonDetails7.ZDetailType = CType(1, Melralin.Solutions.globals.swglobals.AdditionalDetailsType)
        Me.SwButtonDetails7.ZLabelControl = Me.lblWrist
        Me.SwButtonDetails6.Location = New System.Drawing.Point(328, 164)
        Me.SwButtonDetails6.Name = "SwButtonDetails6"
        Me.SwButtonDetails6.TabIndex = 174
        Me.SwButtonDetails6.TabStop = False
        Me.SwButtonDetails6.ZColumnControl = Me.rbElbowWorse
        Me.SwButtonDetails6.ZDetailType = CType(1, Melralin.Solutions.globals.swglobals.AdditionalDetailsType)
        Me.SwButtonDetails6.ZLabelControl = Me.lblElbow
        Me.SwButtonDetails5.Location = New System.Drawing.Point(328, 132)
        Me.SwButtonDetails5.Name = "SwButtonDetails5"
        Me.SwButtonDetails5.TabIndex = 173
        Me.SwButtonDetails5.TabStop = False
        Me.SwButtonDetails5.ZColumnControl = Me.rbArmWorse
        Me.SwButtonDetails5.ZDetailType = CType(1, Melralin.Solutions.globals.swglobals.AdditionalDetailsType)
        Me.SwButtonDetails5.ZLabelControl = Me.lblArm
        Me.SwButtonDetails4.Location = New System.Drawing.Point(328, 100)
        Me.SwButtonDetails4.Name = "SwButtonDetails4"
        Me.SwButtonDetails4.TabIndex = 172
        Me.SwButtonDetails4.TabStop = False
        Me.SwButtonDetails4.ZColumnControl = Me.rbShoulderWorse
        Me.SwButtonDetails4.ZDetailType = CType(1, Melralin.Solutions.globals.swglobals.AdditionalDetailsType)
        Me.SwButtonDetails4.ZLabelControl = Me.lblShoulder
        Me.SwButtonDetails3.Location = New System.Drawing.Point(328, 68)
        Me.SwButtonDetails3.Name = "SwButtonDetails3"
        Me.SwButtonDetails3.TabIndex = 171
        Me.SwButtonDetails3.TabStop = False
        Me.SwButtonDetails3.ZColumnControl = Me.rbNeckWorse
        Me.SwButtonDetails3.ZDetailType = CType(1, Melralin.Solutions.globals.swglobals.AdditionalDetailsType)
        Me.SwButtonDetails3.ZLabelControl = Me.lblNeck
        Me.SwButtonDetails2.Location = New System.Drawing.Point(328, 40)
        Me.SwButtonDetails2.Name = "SwButtonDetails2"
        Me.SwButtonDetails2.TabIndex = 170
        Me.SwButtonDetails2.TabStop = False
        Me.SwButtonDetails2.ZColumnControl = Me.rbJawWorse
        Me.SwButtonDetails2.ZDetailType = CType(1, Melralin.Solutions.globals.swglobals.AdditionalDetailsType)
        Me.SwButtonDetails2.ZLabelControl = Me.lblJaw
        Me.SwButtonDetails1.Location = New System.Drawing.Point(328, 4)
        Me.SwButtonDetails1.Name = "SwButtonDetails1"
        Me.SwButtonDetails1.TabIndex = 169
        Me.SwButtonDetails1.TabStop = False
        Me.SwButtonDetails1.ZColumnControl = Me.rbHeadacheWorse
        Me.SwButtonDetails1.ZDetailType = CType(1, Melralin.Solutions.globals.swglobals.AdditionalDetailsType)
        Me.SwButtonDetails1.ZLabelControl = Me.lblHeadache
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
        Me.pnlOptions2.ZPanelType = 1
        Me.SwButtonDetails9.Location = New System.Drawing.Point(324, 230)
        Me.SwButtonDetails9.Name = "SwButtonDetails9"
        Me.SwButtonDetails9.TabIndex = 184
        Me.SwButtonDetails9.TabStop = False
        Me.SwButtonDetails9.ZColumnControl = Me.rbFootWorse
        Me.SwButtonDetails9.ZDetailType = CType(1, Melralin.Solutions.globals.swglobals.AdditionalDetailsType)
        Me.SwButtonDetails9.ZLabelControl = Me.lblFoot
        Me.rbFootWorse.BackColor = System.Drawing.Color.Transparent
        Me.rbFootWorse.Location = New System.Drawing.Point(152, 0)
        Me.rbFootWorse.Name = "rbFootWorse"
        Me.rbFootWorse.Size = New System.Drawing.Size(80, 32)
        Me.rbFootWorse.TabIndex = 87
        Me.rbFootWorse.Text = "Worse"
        Me.rbFootWorse.ZCheckedColor = CType(3, Long)
        Me.rbFootWorse.ZColumnName = "Foot"
        Me.rbFootWorse.ZControlId = 0
        Me.rbFootWorse.ZDatabaseValue = "Worse"
        Me.rbFootWorse.ZFamily = CType(0, Short)
        Me.rbFootWorse.ZIsKey = False
        Me.rbFootWorse.ZSaveValue = ""
        Me.rbFootWorse.ZTableName = Nothing
        Me.lblFoot.BackColor = System.Drawing.Color.Transparent
        Me.lblFoot.Location = New System.Drawing.Point(4, 224)
        Me.lblFoot.Name = "lblFoot"
        Me.lblFoot.Size = New System.Drawing.Size(72, 30)
        Me.lblFoot.TabIndex = 160
        Me.lblFoot.Text = "Foot:"
        Me.lblFoot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwButtonDetails10.Location = New System.Drawing.Point(324, 198)
        Me.SwButtonDetails10.Name = "SwButtonDetails10"
        Me.SwButtonDetails10.TabIndex = 183
        Me.SwButtonDetails10.TabStop = False
        Me.SwButtonDetails10.ZColumnControl = Me.rbAnkleWorse
        Me.SwButtonDetails10.ZDetailType = CType(1, Melralin.Solutions.globals.swglobals.AdditionalDetailsType)
        Me.SwButtonDetails10.ZLabelControl = Me.lblAnkle
        Me.SwButtonDetails11.Location = New System.Drawing.Point(324, 166)
        Me.SwButtonDetails11.Name = "SwButtonDetails11"
        Me.SwButtonDetails11.TabIndex = 182
        Me.SwButtonDetails11.TabStop = False
        Me.SwButtonDetails11.ZColumnControl = Me.rbKneeWorse
        Me.SwButtonDetails11.ZDetailType = CType(1, Melralin.Solutions.globals.swglobals.AdditionalDetailsType)
        Me.SwButtonDetails11.ZLabelControl = Me.lblKnee
        Me.SwButtonDetails12.Location = New System.Drawing.Point(324, 134)
        Me.SwButtonDetails12.Name = "SwButtonDetails12"
        Me.SwButtonDetails12.TabIndex = 181
        Me.SwButtonDetails12.TabStop = False
        Me.SwButtonDetails12.ZColumnControl = Me.rbLegWorse
        Me.SwButtonDetails12.ZDetailType = CType(1, Melralin.Solutions.globals.swglobals.AdditionalDetailsType)
        Me.SwButtonDetails12.ZLabelControl = Me.lblLeg
        Me.SwButtonDetails13.Location = New System.Drawing.Point(324, 102)
        Me.SwButtonDetails13.Name = "SwButtonDetails13"
        Me.SwButtonDetails13.TabIndex = 180
        Me.SwButtonDetails13.TabStop = False
        Me.SwButtonDetails13.ZColumnControl = Me.rbButtocksWorse
        Me.SwButtonDetails13.ZDetailType = CType(1, Melralin.Solutions.globals.swglobals.AdditionalDetailsType)
        Me.SwButtonDetails13.ZLabelControl = Me.lblButtocks
        Me.SwButtonDetails14.Location = New System.Drawing.Point(324, 70)
        Me.SwButtonDetails14.Name = "SwButtonDetails14"
        Me.SwButtonDetails14.TabIndex = 179
        Me.SwButtonDetails14.TabStop = False
        Me.SwButtonDetails14.ZColumnControl = Me.rbHipWorse
        Me.SwButtonDetails14.ZDetailType = CType(1, Melralin.Solutions.globals.swglobals.AdditionalDetailsType)
        Me.SwButtonDetails14.ZLabelControl = Me.lblHip
        Me.SwButtonDetails15.Location = New System.Drawing.Point(324, 42)
        Me.SwButtonDetails15.Name = "SwButtonDetails15"
        Me.SwButtonDetails15.TabIndex = 178
        Me.SwButtonDetails15.TabStop = False
        Me.SwButtonDetails15.ZColumnControl = Me.rbLowerbackWorse
        Me.SwButtonDetails15.ZDetailType = CType(1, Melralin.Solutions.globals.swglobals.AdditionalDetailsType)
        Me.SwButtonDetails15.ZLabelControl = Me.lblLowerBack
        Me.SwButtonDetails16.Location = New System.Drawing.Point(324, 6)
        Me.SwButtonDetails16.Name = "SwButtonDetails16"
        Me.SwButtonDetails16.TabIndex = 177
        Me.SwButtonDetails16.TabStop = False
        Me.SwButtonDetails16.ZColumnControl = Me.rbMidbackWorse
        Me.SwButtonDetails16.ZDetailType = CType(1, Melralin.Solutions.globals.swglobals.AdditionalDetailsType)
        Me.SwButtonDetails16.ZLabelControl = Me.lblMidBack
        Me.SwPanel2.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel2.Controls.Add(Me.rbFootWorse)
        Me.SwPanel2.Controls.Add(Me.SwRadioButton80)
        Me.SwPanel2.Controls.Add(Me.SwRadioButton81)
        Me.SwPanel2.Location = New System.Drawing.Point(96, 224)
        Me.SwPanel2.Name = "SwPanel2"
        Me.SwPanel2.Size = New System.Drawing.Size(236, 32)
        Me.SwPanel2.TabIndex = 161
        Me.SwPanel2.ZPanelType = 1
        Me.SwRadioButton80.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton80.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton80.Name = "SwRadioButton80"
        Me.SwRadioButton80.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton80.TabIndex = 86
        Me.SwRadioButton80.Text = "Same"
        Me.SwRadioButton80.ZCheckedColor = CType(2, Long)
        Me.SwRadioButton80.ZColumnName = "Foot"
        Me.SwRadioButton80.ZControlId = 0
        Me.SwRadioButton80.ZDatabaseValue = "Same"
        Me.SwRadioButton80.ZFamily = CType(0, Short)
        Me.SwRadioButton80.ZIsKey = False
        Me.SwRadioButton80.ZSaveValue = ""
        Me.SwRadioButton80.ZTableName = Nothing
        Me.SwRadioButton81.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton81.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton81.Name = "SwRadioButton81"
        Me.SwRadioButton81.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton81.TabIndex = 85
        Me.SwRadioButton81.Text = "Better"
        Me.SwRadioButton81.ZCheckedColor = CType(1, Long)
        Me.SwRadioButton81.ZColumnName = "Foot"
        Me.SwRadioButton81.ZControlId = 0
        Me.SwRadioButton81.ZDatabaseValue = "Better"
        Me.SwRadioButton81.ZFamily = CType(1, Short)
        Me.SwRadioButton81.ZIsKey = False
        Me.SwRadioButton81.ZSaveValue = ""
        Me.SwRadioButton81.ZTableName = Nothing
        Me.SwPanel1.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel1.Controls.Add(Me.SwLabel1)
        Me.SwPanel1.Controls.Add(Me.pnlOverallPain)
        Me.SwPanel1.Controls.Add(Me.SwLabel17)
        Me.SwPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.SwPanel1.Location = New System.Drawing.Point(0, 0)
        Me.SwPanel1.Name = "SwPanel1"
        Me.SwPanel1.Size = New System.Drawing.Size(848, 32)
        Me.SwPanel1.TabIndex = 163
        Me.SwPanel1.ZPanelType = 1
        Me.SwLabel1.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel1.Location = New System.Drawing.Point(560, 0)
        Me.SwLabel1.Name = "SwLabel1"
        Me.SwLabel1.Size = New System.Drawing.Size(104, 32)
        Me.SwLabel1.TabIndex = 163
        Me.SwLabel1.Text = "(Excruciating)"
        Me.SwLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.pnlOverallPain.ZPanelType = 1
        Me.SwPanel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwPanel3.Location = New System.Drawing.Point(0, 0)
        Me.SwPanel3.Name = "SwPanel3"
        Me.SwPanel3.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel3.TabIndex = 67
        Me.SwPanel3.ZPanelType = 1
        Me.SwPanel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwPanel5.Location = New System.Drawing.Point(144, 0)
        Me.SwPanel5.Name = "SwPanel5"
        Me.SwPanel5.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel5.TabIndex = 169
        Me.SwPanel5.ZPanelType = 1
        Me.SwPanel11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwPanel11.Location = New System.Drawing.Point(288, 0)
        Me.SwPanel11.Name = "SwPanel11"
        Me.SwPanel11.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel11.TabIndex = 169
        Me.SwPanel11.ZPanelType = 1
        Me.rbOp8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rbOp8.Location = New System.Drawing.Point(296, 0)
        Me.rbOp8.Name = "rbOp8"
        Me.rbOp8.Size = New System.Drawing.Size(32, 32)
        Me.rbOp8.TabIndex = 64
        Me.rbOp8.Text = "8"
        Me.rbOp8.ZCheckedColor = CType(-1, Long)
        Me.rbOp8.ZColumnName = "overall_pain"
        Me.rbOp8.ZControlId = 0
        Me.rbOp8.ZDatabaseValue = ""
        Me.rbOp8.ZFamily = CType(0, Short)
        Me.rbOp8.ZIsKey = False
        Me.rbOp8.ZSaveValue = ""
        Me.rbOp8.ZTableName = Nothing
        Me.rbOp10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rbOp10.Location = New System.Drawing.Point(360, 0)
        Me.rbOp10.Name = "rbOp10"
        Me.rbOp10.Size = New System.Drawing.Size(48, 32)
        Me.rbOp10.TabIndex = 66
        Me.rbOp10.Text = "10"
        Me.rbOp10.ZCheckedColor = CType(-1, Long)
        Me.rbOp10.ZColumnName = "overall_pain"
        Me.rbOp10.ZControlId = 0
        Me.rbOp10.ZDatabaseValue = ""
        Me.rbOp10.ZFamily = CType(0, Short)
        Me.rbOp10.ZIsKey = False
        Me.rbOp10.ZSaveValue = ""
        Me.rbOp10.ZTableName = Nothing
        Me.rbOp9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rbOp9.Location = New System.Drawing.Point(328, 0)
        Me.rbOp9.Name = "rbOp9"
        Me.rbOp9.Size = New System.Drawing.Size(32, 32)
        Me.rbOp9.TabIndex = 65
        Me.rbOp9.Text = "9"
        Me.rbOp9.ZCheckedColor = CType(-1, Long)
        Me.rbOp9.ZColumnName = "overall_pain"
        Me.rbOp9.ZControlId = 0
        Me.rbOp9.ZDatabaseValue = ""
        Me.rbOp9.ZFamily = CType(0, Short)
        Me.rbOp9.ZIsKey = False
        Me.rbOp9.ZSaveValue = ""
        Me.rbOp9.ZTableName = Nothing
        Me.rbOp4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.rbOp4.Location = New System.Drawing.Point(152, 0)
        Me.rbOp4.Name = "rbOp4"
        Me.rbOp4.Size = New System.Drawing.Size(32, 32)
        Me.rbOp4.TabIndex = 60
        Me.rbOp4.Text = "4"
        Me.rbOp4.ZCheckedColor = CType(-1, Long)
        Me.rbOp4.ZColumnName = "overall_pain"
        Me.rbOp4.ZControlId = 0
        Me.rbOp4.ZDatabaseValue = ""
        Me.rbOp4.ZFamily = CType(0, Short)
        Me.rbOp4.ZIsKey = False
        Me.rbOp4.ZSaveValue = ""
        Me.rbOp4.ZTableName = Nothing
        Me.RbOp7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.RbOp7.Location = New System.Drawing.Point(248, 0)
        Me.RbOp7.Name = "RbOp7"
        Me.RbOp7.Size = New System.Drawing.Size(40, 32)
        Me.RbOp7.TabIndex = 63
        Me.RbOp7.Text = "7"
        Me.RbOp7.ZCheckedColor = CType(-1, Long)
        Me.RbOp7.ZColumnName = "overall_pain"
        Me.RbOp7.ZControlId = 0
        Me.RbOp7.ZDatabaseValue = ""
        Me.RbOp7.ZFamily = CType(0, Short)
        Me.RbOp7.ZIsKey = False
        Me.RbOp7.ZSaveValue = ""
        Me.RbOp7.ZTableName = Nothing
        Me.rbOp6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.rbOp6.Location = New System.Drawing.Point(216, 0)
        Me.rbOp6.Name = "rbOp6"
        Me.rbOp6.Size = New System.Drawing.Size(32, 32)
        Me.rbOp6.TabIndex = 62
        Me.rbOp6.Text = "6"
        Me.rbOp6.ZCheckedColor = CType(-1, Long)
        Me.rbOp6.ZColumnName = "overall_pain"
        Me.rbOp6.ZControlId = 0
        Me.rbOp6.ZDatabaseValue = ""
        Me.rbOp6.ZFamily = CType(0, Short)
        Me.rbOp6.ZIsKey = False
        Me.rbOp6.ZSaveValue = ""
        Me.rbOp6.ZTableName = Nothing
        Me.rbOp5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.rbOp5.Location = New System.Drawing.Point(184, 0)
        Me.rbOp5.Name = "rbOp5"
        Me.rbOp5.Size = New System.Drawing.Size(32, 32)
        Me.rbOp5.TabIndex = 61
        Me.rbOp5.Text = "5"
        Me.rbOp5.ZCheckedColor = CType(-1, Long)
        Me.rbOp5.ZColumnName = "overall_pain"
        Me.rbOp5.ZControlId = 0
        Me.rbOp5.ZDatabaseValue = ""
        Me.rbOp5.ZFamily = CType(0, Short)
        Me.rbOp5.ZIsKey = False
        Me.rbOp5.ZSaveValue = ""
        Me.rbOp5.ZTableName = Nothing
        Me.rbOp1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rbOp1.Location = New System.Drawing.Point(40, 0)
        Me.rbOp1.Name = "rbOp1"
        Me.rbOp1.Size = New System.Drawing.Size(32, 32)
        Me.rbOp1.TabIndex = 57
        Me.rbOp1.Text = "1"
        Me.rbOp1.ZCheckedColor = CType(-1, Long)
        Me.rbOp1.ZColumnName = "overall_pain"
        Me.rbOp1.ZControlId = 0
        Me.rbOp1.ZDatabaseValue = ""
        Me.rbOp1.ZFamily = CType(0, Short)
        Me.rbOp1.ZIsKey = False
        Me.rbOp1.ZSaveValue = ""
        Me.rbOp1.ZTableName = Nothing
        Me.rbOp2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rbOp2.Location = New System.Drawing.Point(72, 0)
        Me.rbOp2.Name = "rbOp2"
        Me.rbOp2.Size = New System.Drawing.Size(32, 32)
        Me.rbOp2.TabIndex = 58
        Me.rbOp2.Text = "2"
        Me.rbOp2.ZCheckedColor = CType(-1, Long)
        Me.rbOp2.ZColumnName = "overall_pain"
        Me.rbOp2.ZControlId = 0
        Me.rbOp2.ZDatabaseValue = ""
        Me.rbOp2.ZFamily = CType(0, Short)
        Me.rbOp2.ZIsKey = False
        Me.rbOp2.ZSaveValue = ""
        Me.rbOp2.ZTableName = Nothing
        Me.rbOp0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rbOp0.Location = New System.Drawing.Point(8, 0)
        Me.rbOp0.Name = "rbOp0"
        Me.rbOp0.Size = New System.Drawing.Size(32, 32)
        Me.rbOp0.TabIndex = 60
        Me.rbOp0.Text = "0"
        Me.rbOp0.ZCheckedColor = CType(-1, Long)
        Me.rbOp0.ZColumnName = "overall_pain"
        Me.rbOp0.ZControlId = 0
        Me.rbOp0.ZDatabaseValue = ""
        Me.rbOp0.ZFamily = CType(1, Short)
        Me.rbOp0.ZIsKey = False
        Me.rbOp0.ZSaveValue = ""
        Me.rbOp0.ZTableName = Nothing
        Me.rbOp3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rbOp3.Location = New System.Drawing.Point(104, 0)
        Me.rbOp3.Name = "rbOp3"
        Me.rbOp3.Size = New System.Drawing.Size(40, 32)
        Me.rbOp3.TabIndex = 59
        Me.rbOp3.Text = "3"
        Me.rbOp3.ZCheckedColor = CType(-1, Long)
        Me.rbOp3.ZColumnName = "overall_pain"
        Me.rbOp3.ZControlId = 0
        Me.rbOp3.ZDatabaseValue = ""
        Me.rbOp3.ZFamily = CType(0, Short)
        Me.rbOp3.ZIsKey = False
        Me.rbOp3.ZSaveValue = ""
        Me.rbOp3.ZTableName = Nothing
        Me.SwLabel17.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel17.Location = New System.Drawing.Point(0, 0)
        Me.SwLabel17.Name = "SwLabel17"
        Me.SwLabel17.Size = New System.Drawing.Size(152, 32)
        Me.SwLabel17.TabIndex = 160
        Me.SwLabel17.Text = "Overall Pain Today:"
        Me.SwLabel17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tpNewSubjective.Controls.Add(Me.pbCopyComplaints)
        Me.tpNewSubjective.Controls.Add(Me.XpPanelGroup1)
        Me.tpNewSubjective.Controls.Add(Me.txtDiagnosis2)
        Me.tpNewSubjective.Controls.Add(Me.SwLabel7)
        Me.tpNewSubjective.Controls.Add(Me.SwPanel15)
        Me.tpNewSubjective.Controls.Add(Me.SwPanel20)
        Me.tpNewSubjective.Location = New System.Drawing.Point(4, 27)
        Me.tpNewSubjective.Name = "tpNewSubjective"
        Me.tpNewSubjective.Size = New System.Drawing.Size(848, 521)
        Me.tpNewSubjective.TabIndex = 1
        Me.tpNewSubjective.Text = "Subjective"
        Me.pbCopyComplaints.Location = New System.Drawing.Point(680, 248)
        Me.pbCopyComplaints.Name = "pbCopyComplaints"
        Me.pbCopyComplaints.Size = New System.Drawing.Size(96, 88)
        Me.pbCopyComplaints.TabIndex = 174
        Me.pbCopyComplaints.Text = "Copy complaints from other visit"
        Me.XpPanelGroup1.AutoScroll = True
        Me.XpPanelGroup1.BackColor = System.Drawing.Color.Transparent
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
        Me.XpComplaint10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpComplaint10.AnimationRate = 50
        Me.XpComplaint10.BackColor = System.Drawing.Color.Transparent
        Me.XpComplaint10.CaptionCornerType = CType(3, UIComponents.CornerType)
        Me.XpComplaint10.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint10.CaptionGradient.Start = System.Drawing.Color.White
        Me.XpComplaint10.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpComplaint10.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpComplaint10.Controls.Add(Me.ItemLayoutPanel10)
        Me.XpComplaint10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XpComplaint10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpComplaint10.HorzAlignment = System.Drawing.StringAlignment.Near
        CType(Me.XpComplaint10.ImageItems, UIComponents.ImageItemCollection).ImageSet = Nothing
        Me.XpComplaint10.Location = New System.Drawing.Point(8, 952)
        Me.XpComplaint10.Name = "XpComplaint10"
        Me.XpComplaint10.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint10.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpComplaint10.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
    End Sub

End Class
