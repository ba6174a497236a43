Partial Public Class SOAPSubjective
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()


        '
        'lblWrist
        '
        Me.lblWrist.Location = New System.Drawing.Point(8, 192)
        Me.lblWrist.Name = "lblWrist"
        Me.lblWrist.Size = New System.Drawing.Size(88, 30)
        Me.lblWrist.TabIndex = 134
        Me.lblWrist.Text = "Wrist/Hand:"
        Me.lblWrist.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblWrist.ZControlId = 0
        '
        'lblElbow
        '
        Me.lblElbow.BackColor = System.Drawing.Color.Transparent
        Me.lblElbow.Location = New System.Drawing.Point(8, 160)
        Me.lblElbow.Name = "lblElbow"
        Me.lblElbow.Size = New System.Drawing.Size(72, 30)
        Me.lblElbow.TabIndex = 133
        Me.lblElbow.Text = "Elbow/ Forearm:"
        Me.lblElbow.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblElbow.ZControlId = 0
        '
        'lblArm
        '
        Me.lblArm.BackColor = System.Drawing.Color.Transparent
        Me.lblArm.Location = New System.Drawing.Point(8, 128)
        Me.lblArm.Name = "lblArm"
        Me.lblArm.Size = New System.Drawing.Size(72, 30)
        Me.lblArm.TabIndex = 132
        Me.lblArm.Text = "Arm:"
        Me.lblArm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblArm.ZControlId = 0
        '
        'lblShoulder
        '
        Me.lblShoulder.BackColor = System.Drawing.Color.Transparent
        Me.lblShoulder.Location = New System.Drawing.Point(8, 96)
        Me.lblShoulder.Name = "lblShoulder"
        Me.lblShoulder.Size = New System.Drawing.Size(80, 30)
        Me.lblShoulder.TabIndex = 131
        Me.lblShoulder.Text = "Shoulder:"
        Me.lblShoulder.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblShoulder.ZControlId = 0
        '
        'lblNeck
        '
        Me.lblNeck.BackColor = System.Drawing.Color.Transparent
        Me.lblNeck.Location = New System.Drawing.Point(8, 64)
        Me.lblNeck.Name = "lblNeck"
        Me.lblNeck.Size = New System.Drawing.Size(72, 30)
        Me.lblNeck.TabIndex = 130
        Me.lblNeck.Text = "Neck:"
        Me.lblNeck.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNeck.ZControlId = 0
        '
        'lblJaw
        '
        Me.lblJaw.BackColor = System.Drawing.Color.Transparent
        Me.lblJaw.Location = New System.Drawing.Point(8, 32)
        Me.lblJaw.Name = "lblJaw"
        Me.lblJaw.Size = New System.Drawing.Size(72, 30)
        Me.lblJaw.TabIndex = 129
        Me.lblJaw.Text = "Jaw:"
        Me.lblJaw.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblJaw.ZControlId = 0
        '
        'lblHeadache
        '
        Me.lblHeadache.BackColor = System.Drawing.Color.Transparent
        Me.lblHeadache.Location = New System.Drawing.Point(8, 0)
        Me.lblHeadache.Name = "lblHeadache"
        Me.lblHeadache.Size = New System.Drawing.Size(80, 30)
        Me.lblHeadache.TabIndex = 128
        Me.lblHeadache.Text = "Headache:"
        Me.lblHeadache.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblHeadache.ZControlId = 0
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.Transparent
        Me.Panel15.Controls.Add(Me.rbAnkleWorse)
        Me.Panel15.Controls.Add(Me.SwRadioButton43)
        Me.Panel15.Controls.Add(Me.SwRadioButton42)
        Me.Panel15.Location = New System.Drawing.Point(96, 192)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(232, 32)
        Me.Panel15.TabIndex = 159
        Me.Panel15.ZColumnName = ""
        Me.Panel15.ZPanelType = 1
        '
        'rbAnkleWorse
        '
        Me.rbAnkleWorse.BackColor = System.Drawing.Color.Transparent
        Me.rbAnkleWorse.Location = New System.Drawing.Point(152, 0)
        Me.rbAnkleWorse.Name = "rbAnkleWorse"
        Me.rbAnkleWorse.Size = New System.Drawing.Size(80, 32)
        Me.rbAnkleWorse.TabIndex = 87
        Me.rbAnkleWorse.Text = "Worse"
        Me.rbAnkleWorse.UseVisualStyleBackColor = False
        Me.rbAnkleWorse.ZCheckedColor = Global.Melralin.Solutions.swWindowControls.Helpers.CheckedColor.Worse
        Me.rbAnkleWorse.ZColumnName = "Ankle"
        Me.rbAnkleWorse.ZControlId = 0
        Me.rbAnkleWorse.ZDatabaseValue = "Worse"
        Me.rbAnkleWorse.ZFamily = 0
        Me.rbAnkleWorse.ZIsKey = False
        Me.rbAnkleWorse.ZSaveValue = ""
        Me.rbAnkleWorse.ZTableName = Nothing
        '
        'SwRadioButton43
        '
        Me.SwRadioButton43.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton43.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton43.Name = "SwRadioButton43"
        Me.SwRadioButton43.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton43.TabIndex = 86
        Me.SwRadioButton43.Text = "Same"
        Me.SwRadioButton43.UseVisualStyleBackColor = False
        Me.SwRadioButton43.ZCheckedColor = Global.Melralin.Solutions.swWindowControls.Helpers.CheckedColor.Same
        Me.SwRadioButton43.ZColumnName = "Ankle"
        Me.SwRadioButton43.ZControlId = 0
        Me.SwRadioButton43.ZDatabaseValue = "Same"
        Me.SwRadioButton43.ZFamily = 0
        Me.SwRadioButton43.ZIsKey = False
        Me.SwRadioButton43.ZSaveValue = ""
        Me.SwRadioButton43.ZTableName = Nothing
        '
        'SwRadioButton42
        '
        Me.SwRadioButton42.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton42.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton42.Name = "SwRadioButton42"
        Me.SwRadioButton42.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton42.TabIndex = 85
        Me.SwRadioButton42.Text = "Better"
        Me.SwRadioButton42.UseVisualStyleBackColor = False
        Me.SwRadioButton42.ZCheckedColor = Global.Melralin.Solutions.swWindowControls.Helpers.CheckedColor.Better
        Me.SwRadioButton42.ZColumnName = "Ankle"
        Me.SwRadioButton42.ZControlId = 0
        Me.SwRadioButton42.ZDatabaseValue = "Better"
        Me.SwRadioButton42.ZFamily = 1
        Me.SwRadioButton42.ZIsKey = False
        Me.SwRadioButton42.ZSaveValue = ""
        Me.SwRadioButton42.ZTableName = Nothing
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.Transparent
        Me.Panel14.Controls.Add(Me.rbKneeWorse)
        Me.Panel14.Controls.Add(Me.SwRadioButton40)
        Me.Panel14.Controls.Add(Me.SwRadioButton39)
        Me.Panel14.Location = New System.Drawing.Point(96, 160)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(232, 32)
        Me.Panel14.TabIndex = 158
        Me.Panel14.ZColumnName = ""
        Me.Panel14.ZPanelType = 1
        '
        'rbKneeWorse
        '
        Me.rbKneeWorse.BackColor = System.Drawing.Color.Transparent
        Me.rbKneeWorse.Location = New System.Drawing.Point(152, 0)
        Me.rbKneeWorse.Name = "rbKneeWorse"
        Me.rbKneeWorse.Size = New System.Drawing.Size(80, 32)
        Me.rbKneeWorse.TabIndex = 83
        Me.rbKneeWorse.Text = "Worse"
        Me.rbKneeWorse.UseVisualStyleBackColor = False
        Me.rbKneeWorse.ZCheckedColor = Global.Melralin.Solutions.swWindowControls.Helpers.CheckedColor.Worse
        Me.rbKneeWorse.ZColumnName = "Knee"
        Me.rbKneeWorse.ZControlId = 0
        Me.rbKneeWorse.ZDatabaseValue = "Worse"
        Me.rbKneeWorse.ZFamily = 0
        Me.rbKneeWorse.ZIsKey = False
        Me.rbKneeWorse.ZSaveValue = ""
        Me.rbKneeWorse.ZTableName = Nothing
        '
        'SwRadioButton40
        '
        Me.SwRadioButton40.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton40.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton40.Name = "SwRadioButton40"
        Me.SwRadioButton40.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton40.TabIndex = 82
        Me.SwRadioButton40.Text = "Same"
        Me.SwRadioButton40.UseVisualStyleBackColor = False
        Me.SwRadioButton40.ZCheckedColor = Global.Melralin.Solutions.swWindowControls.Helpers.CheckedColor.Same
        Me.SwRadioButton40.ZColumnName = "Knee"
        Me.SwRadioButton40.ZControlId = 0
        Me.SwRadioButton40.ZDatabaseValue = "Same"
        Me.SwRadioButton40.ZFamily = 0
        Me.SwRadioButton40.ZIsKey = False
        Me.SwRadioButton40.ZSaveValue = ""
        Me.SwRadioButton40.ZTableName = Nothing
        '
        'SwRadioButton39
        '
        Me.SwRadioButton39.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton39.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton39.Name = "SwRadioButton39"
        Me.SwRadioButton39.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton39.TabIndex = 81
        Me.SwRadioButton39.Text = "Better"
        Me.SwRadioButton39.UseVisualStyleBackColor = False
        Me.SwRadioButton39.ZCheckedColor = Global.Melralin.Solutions.swWindowControls.Helpers.CheckedColor.Better
        Me.SwRadioButton39.ZColumnName = "Knee"
        Me.SwRadioButton39.ZControlId = 0
        Me.SwRadioButton39.ZDatabaseValue = "Better"
        Me.SwRadioButton39.ZFamily = 1
        Me.SwRadioButton39.ZIsKey = False
        Me.SwRadioButton39.ZSaveValue = ""
        Me.SwRadioButton39.ZTableName = Nothing
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.Transparent
        Me.Panel13.Controls.Add(Me.rbLegWorse)
        Me.Panel13.Controls.Add(Me.SwRadioButton37)
        Me.Panel13.Controls.Add(Me.SwRadioButton36)
        Me.Panel13.Location = New System.Drawing.Point(96, 128)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(232, 32)
        Me.Panel13.TabIndex = 157
        Me.Panel13.ZColumnName = ""
        Me.Panel13.ZPanelType = 1
        '
        'rbLegWorse
        '
        Me.rbLegWorse.BackColor = System.Drawing.Color.Transparent
        Me.rbLegWorse.Location = New System.Drawing.Point(152, 0)
        Me.rbLegWorse.Name = "rbLegWorse"
        Me.rbLegWorse.Size = New System.Drawing.Size(80, 32)
        Me.rbLegWorse.TabIndex = 79
        Me.rbLegWorse.Text = "Worse"
        Me.rbLegWorse.UseVisualStyleBackColor = False
        Me.rbLegWorse.ZCheckedColor = Global.Melralin.Solutions.swWindowControls.Helpers.CheckedColor.Worse
        Me.rbLegWorse.ZColumnName = "Leg"
        Me.rbLegWorse.ZControlId = 0
        Me.rbLegWorse.ZDatabaseValue = "Worse"
        Me.rbLegWorse.ZFamily = 0
        Me.rbLegWorse.ZIsKey = False
        Me.rbLegWorse.ZSaveValue = ""
        Me.rbLegWorse.ZTableName = Nothing
        '
        'SwRadioButton37
        '
        Me.SwRadioButton37.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton37.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton37.Name = "SwRadioButton37"
        Me.SwRadioButton37.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton37.TabIndex = 78
        Me.SwRadioButton37.Text = "Same"
        Me.SwRadioButton37.UseVisualStyleBackColor = False
        Me.SwRadioButton37.ZCheckedColor = Global.Melralin.Solutions.swWindowControls.Helpers.CheckedColor.Same
        Me.SwRadioButton37.ZColumnName = "Leg"
        Me.SwRadioButton37.ZControlId = 0
        Me.SwRadioButton37.ZDatabaseValue = "Same"
        Me.SwRadioButton37.ZFamily = 0
        Me.SwRadioButton37.ZIsKey = False
        Me.SwRadioButton37.ZSaveValue = ""
        Me.SwRadioButton37.ZTableName = Nothing
        '
        'SwRadioButton36
        '
        Me.SwRadioButton36.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton36.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton36.Name = "SwRadioButton36"
        Me.SwRadioButton36.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton36.TabIndex = 77
        Me.SwRadioButton36.Text = "Better"
        Me.SwRadioButton36.UseVisualStyleBackColor = False
        Me.SwRadioButton36.ZCheckedColor = Global.Melralin.Solutions.swWindowControls.Helpers.CheckedColor.Better
        Me.SwRadioButton36.ZColumnName = "Leg"
        Me.SwRadioButton36.ZControlId = 0
        Me.SwRadioButton36.ZDatabaseValue = "Better"
        Me.SwRadioButton36.ZFamily = 1
        Me.SwRadioButton36.ZIsKey = False
        Me.SwRadioButton36.ZSaveValue = ""
        Me.SwRadioButton36.ZTableName = Nothing
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.Transparent
        Me.Panel12.Controls.Add(Me.SwRadioButton33)
        Me.Panel12.Controls.Add(Me.rbButtocksWorse)
        Me.Panel12.Controls.Add(Me.SwRadioButton34)
        Me.Panel12.Location = New System.Drawing.Point(96, 96)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(232, 32)
        Me.Panel12.TabIndex = 156
        Me.Panel12.ZColumnName = ""
        Me.Panel12.ZPanelType = 1
        '
        'SwRadioButton33
        '
        Me.SwRadioButton33.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton33.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton33.Name = "SwRadioButton33"
        Me.SwRadioButton33.Size = New System.Drawing.Size(72, 32)
        Me.SwRadioButton33.TabIndex = 73
        Me.SwRadioButton33.Text = "Better"
        Me.SwRadioButton33.UseVisualStyleBackColor = False
        Me.SwRadioButton33.ZCheckedColor = Global.Melralin.Solutions.swWindowControls.Helpers.CheckedColor.Better
        Me.SwRadioButton33.ZColumnName = "Buttocks"
        Me.SwRadioButton33.ZControlId = 0
        Me.SwRadioButton33.ZDatabaseValue = "Better"
        Me.SwRadioButton33.ZFamily = 1
        Me.SwRadioButton33.ZIsKey = False
        Me.SwRadioButton33.ZSaveValue = ""
        Me.SwRadioButton33.ZTableName = Nothing
        '
        'rbButtocksWorse
        '
        Me.rbButtocksWorse.BackColor = System.Drawing.Color.Transparent
        Me.rbButtocksWorse.Location = New System.Drawing.Point(152, 0)
        Me.rbButtocksWorse.Name = "rbButtocksWorse"
        Me.rbButtocksWorse.Size = New System.Drawing.Size(80, 32)
        Me.rbButtocksWorse.TabIndex = 75
        Me.rbButtocksWorse.Text = "Worse"
        Me.rbButtocksWorse.UseVisualStyleBackColor = False
        Me.rbButtocksWorse.ZCheckedColor = Global.Melralin.Solutions.swWindowControls.Helpers.CheckedColor.Worse
        Me.rbButtocksWorse.ZColumnName = "Buttocks"
        Me.rbButtocksWorse.ZControlId = 0
        Me.rbButtocksWorse.ZDatabaseValue = "Worse"
        Me.rbButtocksWorse.ZFamily = 0
        Me.rbButtocksWorse.ZIsKey = False
        Me.rbButtocksWorse.ZSaveValue = ""
        Me.rbButtocksWorse.ZTableName = Nothing
        '
        'SwRadioButton34
        '
        Me.SwRadioButton34.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton34.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton34.Name = "SwRadioButton34"
        Me.SwRadioButton34.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton34.TabIndex = 74
        Me.SwRadioButton34.Text = "Same"
        Me.SwRadioButton34.UseVisualStyleBackColor = False
        Me.SwRadioButton34.ZCheckedColor = Global.Melralin.Solutions.swWindowControls.Helpers.CheckedColor.Same
        Me.SwRadioButton34.ZColumnName = "Buttocks"
        Me.SwRadioButton34.ZControlId = 0
        Me.SwRadioButton34.ZDatabaseValue = "Same"
        Me.SwRadioButton34.ZFamily = 0
        Me.SwRadioButton34.ZIsKey = False
        Me.SwRadioButton34.ZSaveValue = ""
        Me.SwRadioButton34.ZTableName = Nothing
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.Transparent
        Me.Panel11.Controls.Add(Me.rbHipWorse)
        Me.Panel11.Controls.Add(Me.SwRadioButton31)
        Me.Panel11.Controls.Add(Me.SwRadioButton30)
        Me.Panel11.Location = New System.Drawing.Point(96, 64)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(232, 32)
        Me.Panel11.TabIndex = 155
        Me.Panel11.ZColumnName = ""
        Me.Panel11.ZPanelType = 1
        '
        'rbHipWorse
        '
        Me.rbHipWorse.BackColor = System.Drawing.Color.Transparent
        Me.rbHipWorse.Location = New System.Drawing.Point(152, 0)
        Me.rbHipWorse.Name = "rbHipWorse"
        Me.rbHipWorse.Size = New System.Drawing.Size(80, 32)
        Me.rbHipWorse.TabIndex = 71
        Me.rbHipWorse.Text = "Worse"
        Me.rbHipWorse.UseVisualStyleBackColor = False
        Me.rbHipWorse.ZCheckedColor = Global.Melralin.Solutions.swWindowControls.Helpers.CheckedColor.Worse
        Me.rbHipWorse.ZColumnName = "Hips"
        Me.rbHipWorse.ZControlId = 0
        Me.rbHipWorse.ZDatabaseValue = "Worse"
        Me.rbHipWorse.ZFamily = 0
        Me.rbHipWorse.ZIsKey = False
        Me.rbHipWorse.ZSaveValue = ""
        Me.rbHipWorse.ZTableName = Nothing
        '
        'SwRadioButton31
        '
        Me.SwRadioButton31.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton31.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton31.Name = "SwRadioButton31"
        Me.SwRadioButton31.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton31.TabIndex = 70
        Me.SwRadioButton31.Text = "Same"
        Me.SwRadioButton31.UseVisualStyleBackColor = False
        Me.SwRadioButton31.ZCheckedColor = Global.Melralin.Solutions.swWindowControls.Helpers.CheckedColor.Same
        Me.SwRadioButton31.ZColumnName = "Hips"
        Me.SwRadioButton31.ZControlId = 0
        Me.SwRadioButton31.ZDatabaseValue = "Same"
        Me.SwRadioButton31.ZFamily = 0
        Me.SwRadioButton31.ZIsKey = False
        Me.SwRadioButton31.ZSaveValue = ""
        Me.SwRadioButton31.ZTableName = Nothing
        '
        'SwRadioButton30
        '
        Me.SwRadioButton30.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton30.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton30.Name = "SwRadioButton30"
        Me.SwRadioButton30.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton30.TabIndex = 69
        Me.SwRadioButton30.Text = "Better"
        Me.SwRadioButton30.UseVisualStyleBackColor = False
        Me.SwRadioButton30.ZCheckedColor = Global.Melralin.Solutions.swWindowControls.Helpers.CheckedColor.Better
        Me.SwRadioButton30.ZColumnName = "Hips"
        Me.SwRadioButton30.ZControlId = 0
        Me.SwRadioButton30.ZDatabaseValue = "Better"
        Me.SwRadioButton30.ZFamily = 1
        Me.SwRadioButton30.ZIsKey = False
        Me.SwRadioButton30.ZSaveValue = ""
        Me.SwRadioButton30.ZTableName = Nothing
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.Transparent
        Me.Panel10.Controls.Add(Me.rbLowerbackWorse)
        Me.Panel10.Controls.Add(Me.SwRadioButton28)
        Me.Panel10.Controls.Add(Me.SwRadioButton27)
        Me.Panel10.Location = New System.Drawing.Point(96, 32)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(232, 32)
        Me.Panel10.TabIndex = 154
        Me.Panel10.ZColumnName = ""
        Me.Panel10.ZPanelType = 1
        '
        'rbLowerbackWorse
        '
        Me.rbLowerbackWorse.BackColor = System.Drawing.Color.Transparent
        Me.rbLowerbackWorse.Location = New System.Drawing.Point(152, 0)
        Me.rbLowerbackWorse.Name = "rbLowerbackWorse"
        Me.rbLowerbackWorse.Size = New System.Drawing.Size(80, 32)
        Me.rbLowerbackWorse.TabIndex = 67
        Me.rbLowerbackWorse.Text = "Worse"
        Me.rbLowerbackWorse.UseVisualStyleBackColor = False
        Me.rbLowerbackWorse.ZCheckedColor = Global.Melralin.Solutions.swWindowControls.Helpers.CheckedColor.Worse
        Me.rbLowerbackWorse.ZColumnName = "LowBack"
        Me.rbLowerbackWorse.ZControlId = 0
        Me.rbLowerbackWorse.ZDatabaseValue = "Worse"
        Me.rbLowerbackWorse.ZFamily = 0
        Me.rbLowerbackWorse.ZIsKey = False
        Me.rbLowerbackWorse.ZSaveValue = ""
        Me.rbLowerbackWorse.ZTableName = Nothing
        '
        'SwRadioButton28
        '
        Me.SwRadioButton28.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton28.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton28.Name = "SwRadioButton28"
        Me.SwRadioButton28.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton28.TabIndex = 66
        Me.SwRadioButton28.Text = "Same"
        Me.SwRadioButton28.UseVisualStyleBackColor = False
        Me.SwRadioButton28.ZCheckedColor = Global.Melralin.Solutions.swWindowControls.Helpers.CheckedColor.Same
        Me.SwRadioButton28.ZColumnName = "LowBack"
        Me.SwRadioButton28.ZControlId = 0
        Me.SwRadioButton28.ZDatabaseValue = "Same"
        Me.SwRadioButton28.ZFamily = 0
        Me.SwRadioButton28.ZIsKey = False
        Me.SwRadioButton28.ZSaveValue = ""
        Me.SwRadioButton28.ZTableName = Nothing
        '
        'SwRadioButton27
        '
        Me.SwRadioButton27.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton27.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton27.Name = "SwRadioButton27"
        Me.SwRadioButton27.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton27.TabIndex = 65
        Me.SwRadioButton27.Text = "Better"
        Me.SwRadioButton27.UseVisualStyleBackColor = False
        Me.SwRadioButton27.ZCheckedColor = Global.Melralin.Solutions.swWindowControls.Helpers.CheckedColor.Better
        Me.SwRadioButton27.ZColumnName = "LowBack"
        Me.SwRadioButton27.ZControlId = 0
        Me.SwRadioButton27.ZDatabaseValue = "Better"
        Me.SwRadioButton27.ZFamily = 1
        Me.SwRadioButton27.ZIsKey = False
        Me.SwRadioButton27.ZSaveValue = ""
        Me.SwRadioButton27.ZTableName = Nothing
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Transparent
        Me.Panel9.Controls.Add(Me.SwRadioButton25)
        Me.Panel9.Controls.Add(Me.rbMidbackWorse)
        Me.Panel9.Controls.Add(Me.SwRadioButton24)
        Me.Panel9.Location = New System.Drawing.Point(96, 0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(232, 32)
        Me.Panel9.TabIndex = 153
        Me.Panel9.ZColumnName = ""
        Me.Panel9.ZPanelType = 1
        '
        'SwRadioButton25
        '
        Me.SwRadioButton25.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton25.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton25.Name = "SwRadioButton25"
        Me.SwRadioButton25.Size = New System.Drawing.Size(64, 32)
        Me.SwRadioButton25.TabIndex = 62
        Me.SwRadioButton25.Text = "Same"
        Me.SwRadioButton25.UseVisualStyleBackColor = False
        Me.SwRadioButton25.ZCheckedColor = Global.Melralin.Solutions.swWindowControls.Helpers.CheckedColor.Same
        Me.SwRadioButton25.ZColumnName = "Midback"
        Me.SwRadioButton25.ZControlId = 0
        Me.SwRadioButton25.ZDatabaseValue = "Same"
        Me.SwRadioButton25.ZFamily = 0
        Me.SwRadioButton25.ZIsKey = False
        Me.SwRadioButton25.ZSaveValue = ""
        Me.SwRadioButton25.ZTableName = Nothing
        '
        'rbMidbackWorse
        '
        Me.rbMidbackWorse.BackColor = System.Drawing.Color.Transparent
        Me.rbMidbackWorse.Location = New System.Drawing.Point(152, 0)
        Me.rbMidbackWorse.Name = "rbMidbackWorse"
        Me.rbMidbackWorse.Size = New System.Drawing.Size(80, 32)
        Me.rbMidbackWorse.TabIndex = 63
        Me.rbMidbackWorse.Text = "Worse"
        Me.rbMidbackWorse.UseVisualStyleBackColor = False
        Me.rbMidbackWorse.ZCheckedColor = Global.Melralin.Solutions.swWindowControls.Helpers.CheckedColor.Worse
        Me.rbMidbackWorse.ZColumnName = "Midback"
        Me.rbMidbackWorse.ZControlId = 0
        Me.rbMidbackWorse.ZDatabaseValue = "Worse"
        Me.rbMidbackWorse.ZFamily = 0
        Me.rbMidbackWorse.ZIsKey = False
        Me.rbMidbackWorse.ZSaveValue = ""
        Me.rbMidbackWorse.ZTableName = Nothing
        '
        'SwRadioButton24
        '
        Me.SwRadioButton24.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton24.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton24.Name = "SwRadioButton24"
        Me.SwRadioButton24.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton24.TabIndex = 61
        Me.SwRadioButton24.Text = "Better"
        Me.SwRadioButton24.UseVisualStyleBackColor = False
        Me.SwRadioButton24.ZCheckedColor = Global.Melralin.Solutions.swWindowControls.Helpers.CheckedColor.Better
        Me.SwRadioButton24.ZColumnName = "Midback"
        Me.SwRadioButton24.ZControlId = 0
        Me.SwRadioButton24.ZDatabaseValue = "Better"
        Me.SwRadioButton24.ZFamily = 1
        Me.SwRadioButton24.ZIsKey = False
        Me.SwRadioButton24.ZSaveValue = ""
        Me.SwRadioButton24.ZTableName = Nothing
        '
        'lblAnkle
        '
        Me.lblAnkle.BackColor = System.Drawing.Color.Transparent
        Me.lblAnkle.Location = New System.Drawing.Point(8, 192)
        Me.lblAnkle.Name = "lblAnkle"
        Me.lblAnkle.Size = New System.Drawing.Size(72, 30)
        Me.lblAnkle.TabIndex = 152
        Me.lblAnkle.Text = "Ankle:"
        Me.lblAnkle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAnkle.ZControlId = 0
        '
        'lblKnee
        '
        Me.lblKnee.BackColor = System.Drawing.Color.Transparent
        Me.lblKnee.Location = New System.Drawing.Point(8, 160)
        Me.lblKnee.Name = "lblKnee"
        Me.lblKnee.Size = New System.Drawing.Size(72, 30)
        Me.lblKnee.TabIndex = 151
        Me.lblKnee.Text = "Knee:"
        Me.lblKnee.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblKnee.ZControlId = 0
        '
        'lblLeg
        '
        Me.lblLeg.BackColor = System.Drawing.Color.Transparent
        Me.lblLeg.Location = New System.Drawing.Point(8, 128)
        Me.lblLeg.Name = "lblLeg"
        Me.lblLeg.Size = New System.Drawing.Size(72, 30)
        Me.lblLeg.TabIndex = 150
        Me.lblLeg.Text = "Leg:"
        Me.lblLeg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLeg.ZControlId = 0
        '
        'lblButtocks
        '
        Me.lblButtocks.BackColor = System.Drawing.Color.Transparent
        Me.lblButtocks.Location = New System.Drawing.Point(8, 96)
        Me.lblButtocks.Name = "lblButtocks"
        Me.lblButtocks.Size = New System.Drawing.Size(80, 30)
        Me.lblButtocks.TabIndex = 149
        Me.lblButtocks.Text = "Buttocks:"
        Me.lblButtocks.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblButtocks.ZControlId = 0
        '
        'lblHip
        '
        Me.lblHip.BackColor = System.Drawing.Color.Transparent
        Me.lblHip.Location = New System.Drawing.Point(8, 64)
        Me.lblHip.Name = "lblHip"
        Me.lblHip.Size = New System.Drawing.Size(96, 30)
        Me.lblHip.TabIndex = 148
        Me.lblHip.Text = "Hip:"
        Me.lblHip.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblHip.ZControlId = 0
        '
        'lblLowerBack
        '
        Me.lblLowerBack.BackColor = System.Drawing.Color.Transparent
        Me.lblLowerBack.Location = New System.Drawing.Point(8, 32)
        Me.lblLowerBack.Name = "lblLowerBack"
        Me.lblLowerBack.Size = New System.Drawing.Size(96, 30)
        Me.lblLowerBack.TabIndex = 147
        Me.lblLowerBack.Text = "Lower Back:"
        Me.lblLowerBack.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLowerBack.ZControlId = 0
        '
        'lblMidBack
        '
        Me.lblMidBack.BackColor = System.Drawing.Color.Transparent
        Me.lblMidBack.Location = New System.Drawing.Point(8, 0)
        Me.lblMidBack.Name = "lblMidBack"
        Me.lblMidBack.Size = New System.Drawing.Size(96, 30)
        Me.lblMidBack.TabIndex = 146
        Me.lblMidBack.Text = "Midback:"
        Me.lblMidBack.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMidBack.ZControlId = 0
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.tpSubjective)
        Me.TabControl1.Controls.Add(Me.tpNewSubjective)
        Me.TabControl1.Controls.Add(Me.tpNewCondition)
        Me.TabControl1.Controls.Add(Me.tpNewCondition2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.DrawMode = System.Windows.Forms.TabDrawMode.OwnerDrawFixed
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(856, 552)
        Me.TabControl1.TabIndex = 160
        '
        'tpSubjective
        '
        Me.tpSubjective.Controls.Add(Me.SwPanel6)
        Me.tpSubjective.Controls.Add(Me.pnlComments)
        Me.tpSubjective.Controls.Add(Me.pnlOptions1)
        Me.tpSubjective.Controls.Add(Me.pnlOptions2)
        Me.tpSubjective.Controls.Add(Me.SwPanel1)
        Me.tpSubjective.Location = New System.Drawing.Point(4, 27)
        Me.tpSubjective.Name = "tpSubjective"
        Me.tpSubjective.Size = New System.Drawing.Size(848, 521)
        Me.tpSubjective.TabIndex = 0
        Me.tpSubjective.Text = "Subjective"
        '
        'SwPanel6
        '
        Me.SwPanel6.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel6.Controls.Add(Me.SwLabel2)
        Me.SwPanel6.Controls.Add(Me.SwPanel7)
        Me.SwPanel6.Controls.Add(Me.SwLabel18)
        Me.SwPanel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.SwPanel6.Location = New System.Drawing.Point(0, 32)
        Me.SwPanel6.Name = "SwPanel6"
        Me.SwPanel6.Size = New System.Drawing.Size(848, 32)
        Me.SwPanel6.TabIndex = 168
        Me.SwPanel6.ZColumnName = ""
        Me.SwPanel6.ZPanelType = 1
        '
        'SwLabel2
        '
        Me.SwLabel2.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel2.Location = New System.Drawing.Point(560, 0)
        Me.SwLabel2.Name = "SwLabel2"
        Me.SwLabel2.Size = New System.Drawing.Size(104, 32)
        Me.SwLabel2.TabIndex = 163
        Me.SwLabel2.Text = "(Excellent)"
        Me.SwLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel2.ZControlId = 0
        '
        'SwPanel7
        '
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
        Me.SwPanel7.ZColumnName = ""
        Me.SwPanel7.ZPanelType = 1
        '
        'SwPanel14
        '
        Me.SwPanel14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwPanel14.Location = New System.Drawing.Point(0, 0)
        Me.SwPanel14.Name = "SwPanel14"
        Me.SwPanel14.Size = New System.Drawing.Size(40, 32)
        Me.SwPanel14.TabIndex = 172
        Me.SwPanel14.ZColumnName = ""
        Me.SwPanel14.ZPanelType = 1
        '
        'SwPanel13
        '
        Me.SwPanel13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwPanel13.Location = New System.Drawing.Point(144, 0)
        Me.SwPanel13.Name = "SwPanel13"
        Me.SwPanel13.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel13.TabIndex = 171
        Me.SwPanel13.ZColumnName = ""
        Me.SwPanel13.ZPanelType = 1
        '
        'SwPanel12
        '
        Me.SwPanel12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwPanel12.Location = New System.Drawing.Point(288, 0)
        Me.SwPanel12.Name = "SwPanel12"
        Me.SwPanel12.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel12.TabIndex = 170
        Me.SwPanel12.ZColumnName = ""
        Me.SwPanel12.ZPanelType = 1
        '
        'rbOh8
        '
        Me.rbOh8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rbOh8.Location = New System.Drawing.Point(296, 0)
        Me.rbOh8.Name = "rbOh8"
        Me.rbOh8.Size = New System.Drawing.Size(32, 32)
        Me.rbOh8.TabIndex = 64
        Me.rbOh8.Text = "8"
        Me.rbOh8.UseVisualStyleBackColor = False
        Me.rbOh8.ZCheckedColor = Global.Melralin.Solutions.swWindowControls.Helpers.CheckedColor.NotSet
        Me.rbOh8.ZColumnName = "overall_health"
        Me.rbOh8.ZControlId = 0
        Me.rbOh8.ZDatabaseValue = ""
        Me.rbOh8.ZFamily = 0
        Me.rbOh8.ZIsKey = False
        Me.rbOh8.ZSaveValue = ""
        Me.rbOh8.ZTableName = Nothing
        '
        'rbOh10
        '
        Me.rbOh10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rbOh10.Location = New System.Drawing.Point(360, 0)
        Me.rbOh10.Name = "rbOh10"
        Me.rbOh10.Size = New System.Drawing.Size(48, 32)
        Me.rbOh10.TabIndex = 66
        Me.rbOh10.Text = "10"
        Me.rbOh10.UseVisualStyleBackColor = False
        Me.rbOh10.ZCheckedColor = Global.Melralin.Solutions.swWindowControls.Helpers.CheckedColor.NotSet
        Me.rbOh10.ZColumnName = "overall_health"
        Me.rbOh10.ZControlId = 0
        Me.rbOh10.ZDatabaseValue = ""
        Me.rbOh10.ZFamily = 0
        Me.rbOh10.ZIsKey = False
        Me.rbOh10.ZSaveValue = ""
        Me.rbOh10.ZTableName = Nothing
        '
        'rbOh9
        '
        Me.rbOh9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rbOh9.Location = New System.Drawing.Point(328, 0)
        Me.rbOh9.Name = "rbOh9"
        Me.rbOh9.Size = New System.Drawing.Size(32, 32)
        Me.rbOh9.TabIndex = 65
        Me.rbOh9.Text = "9"
        Me.rbOh9.UseVisualStyleBackColor = False
        Me.rbOh9.ZCheckedColor = Global.Melralin.Solutions.swWindowControls.Helpers.CheckedColor.NotSet
        Me.rbOh9.ZColumnName = "overall_health"
        Me.rbOh9.ZControlId = 0
        Me.rbOh9.ZDatabaseValue = ""
        Me.rbOh9.ZFamily = 0
        Me.rbOh9.ZIsKey = False
        Me.rbOh9.ZSaveValue = ""
        Me.rbOh9.ZTableName = Nothing
        '
        'rbOh6
        '
        Me.rbOh6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.rbOh6.Location = New System.Drawing.Point(216, 0)
        Me.rbOh6.Name = "rbOh6"
        Me.rbOh6.Size = New System.Drawing.Size(32, 32)
        Me.rbOh6.TabIndex = 62
        Me.rbOh6.Text = "6"
        Me.rbOh6.UseVisualStyleBackColor = False
        Me.rbOh6.ZCheckedColor = Global.Melralin.Solutions.swWindowControls.Helpers.CheckedColor.NotSet
        Me.rbOh6.ZColumnName = "overall_health"
        Me.rbOh6.ZControlId = 0
        Me.rbOh6.ZDatabaseValue = ""
        Me.rbOh6.ZFamily = 0
        Me.rbOh6.ZIsKey = False
        Me.rbOh6.ZSaveValue = ""
        Me.rbOh6.ZTableName = Nothing
        '
        'rbOh5
        '
        Me.rbOh5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.rbOh5.Location = New System.Drawing.Point(184, 0)
        Me.rbOh5.Name = "rbOh5"
        Me.rbOh5.Size = New System.Drawing.Size(32, 32)
        Me.rbOh5.TabIndex = 61
        Me.rbOh5.Text = "5"
        Me.rbOh5.UseVisualStyleBackColor = False
        Me.rbOh5.ZCheckedColor = Global.Melralin.Solutions.swWindowControls.Helpers.CheckedColor.NotSet
        Me.rbOh5.ZColumnName = "overall_health"
        Me.rbOh5.ZControlId = 0
        Me.rbOh5.ZDatabaseValue = ""
        Me.rbOh5.ZFamily = 0
        Me.rbOh5.ZIsKey = False
        Me.rbOh5.ZSaveValue = ""
        Me.rbOh5.ZTableName = Nothing
        '
        'rbOh4
        '
        Me.rbOh4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.rbOh4.Location = New System.Drawing.Point(152, 0)
        Me.rbOh4.Name = "rbOh4"
        Me.rbOh4.Size = New System.Drawing.Size(32, 32)
        Me.rbOh4.TabIndex = 60
        Me.rbOh4.Text = "4"
        Me.rbOh4.UseVisualStyleBackColor = False
        Me.rbOh4.ZCheckedColor = Global.Melralin.Solutions.swWindowControls.Helpers.CheckedColor.NotSet
        Me.rbOh4.ZColumnName = "overall_health"
        Me.rbOh4.ZControlId = 0
        Me.rbOh4.ZDatabaseValue = ""
        Me.rbOh4.ZFamily = 0
        Me.rbOh4.ZIsKey = False
        Me.rbOh4.ZSaveValue = ""
        Me.rbOh4.ZTableName = Nothing
        '
        'rbOh7
        '
        Me.rbOh7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.rbOh7.Location = New System.Drawing.Point(248, 0)
        Me.rbOh7.Name = "rbOh7"
        Me.rbOh7.Size = New System.Drawing.Size(40, 32)
        Me.rbOh7.TabIndex = 63
        Me.rbOh7.Text = "7"
        Me.rbOh7.UseVisualStyleBackColor = False
        Me.rbOh7.ZCheckedColor = Global.Melralin.Solutions.swWindowControls.Helpers.CheckedColor.NotSet
        Me.rbOh7.ZColumnName = "overall_health"
        Me.rbOh7.ZControlId = 0
        Me.rbOh7.ZDatabaseValue = ""
        Me.rbOh7.ZFamily = 0
        Me.rbOh7.ZIsKey = False
        Me.rbOh7.ZSaveValue = ""
        Me.rbOh7.ZTableName = Nothing
        '
        'rbOh2
        '
        Me.rbOh2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rbOh2.Location = New System.Drawing.Point(72, 0)
        Me.rbOh2.Name = "rbOh2"
        Me.rbOh2.Size = New System.Drawing.Size(32, 32)
        Me.rbOh2.TabIndex = 58
        Me.rbOh2.Text = "2"
        Me.rbOh2.UseVisualStyleBackColor = False
        Me.rbOh2.ZCheckedColor = Global.Melralin.Solutions.swWindowControls.Helpers.CheckedColor.NotSet
        Me.rbOh2.ZColumnName = "overall_health"
        Me.rbOh2.ZControlId = 0
        Me.rbOh2.ZDatabaseValue = ""
        Me.rbOh2.ZFamily = 0
        Me.rbOh2.ZIsKey = False
        Me.rbOh2.ZSaveValue = ""
        Me.rbOh2.ZTableName = Nothing
        '
        'rbOh3
        '
        Me.rbOh3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rbOh3.Location = New System.Drawing.Point(104, 0)
        Me.rbOh3.Name = "rbOh3"
        Me.rbOh3.Size = New System.Drawing.Size(40, 32)
        Me.rbOh3.TabIndex = 59
        Me.rbOh3.Text = "3"
        Me.rbOh3.UseVisualStyleBackColor = False
        Me.rbOh3.ZCheckedColor = Global.Melralin.Solutions.swWindowControls.Helpers.CheckedColor.NotSet
        Me.rbOh3.ZColumnName = "overall_health"
        Me.rbOh3.ZControlId = 0
        Me.rbOh3.ZDatabaseValue = ""
        Me.rbOh3.ZFamily = 0
        Me.rbOh3.ZIsKey = False
        Me.rbOh3.ZSaveValue = ""
        Me.rbOh3.ZTableName = Nothing
        '
        'rbOh1
        '
        Me.rbOh1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rbOh1.Location = New System.Drawing.Point(40, 0)
        Me.rbOh1.Name = "rbOh1"
        Me.rbOh1.Size = New System.Drawing.Size(32, 32)
        Me.rbOh1.TabIndex = 57
        Me.rbOh1.Text = "1"
        Me.rbOh1.UseVisualStyleBackColor = False
        Me.rbOh1.ZCheckedColor = Global.Melralin.Solutions.swWindowControls.Helpers.CheckedColor.NotSet
        Me.rbOh1.ZColumnName = "overall_health"
        Me.rbOh1.ZControlId = 0
        Me.rbOh1.ZDatabaseValue = ""
        Me.rbOh1.ZFamily = 1
        Me.rbOh1.ZIsKey = False
    End Sub

End Class
