Imports Leszynski.Windows.inkToolbarDPE
Imports Microsoft.Ink
Imports Microsoft.Ink.RecognizerFactory
Imports System.Runtime.InteropServices
Imports System.Text.RegularExpressions
Imports Engworks.Ink
Imports Engworks.InputManagement
Imports Melralin.Solutions.swWindowControls
Imports Melralin.Solutions.swGlobals
Imports Melralin.Solutions.swfunctions
Imports Melralin.Solutions.swBalloonWindow
Imports C1.Win.C1FlexGrid
Imports Melralin.Solutions.swfrmWfStandard
Imports Leszynski.Windows.Input
Imports Melralin.Solutions.chirowrite.SOAP.SwData

Partial Public Class SOAPSubjective
    Inherits swfrmWfStandard.swfrmWfStandard


    <DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        'Panel4
        Me.Panel4.Size = New System.Drawing.Size(232, 32)
        Me.Panel4.TabIndex = 141
        Me.Panel4.ZPanelType = swWindowControls.swPanel.enumPanelStyle.Group
        'rbShoulderWorse
        Me.rbShoulderWorse.BackColor = System.Drawing.Color.Transparent
        Me.rbShoulderWorse.Location = New System.Drawing.Point(152, 0)
        Me.rbShoulderWorse.Name = "rbShoulderWorse"
        Me.rbShoulderWorse.Size = New System.Drawing.Size(80, 32)
        Me.rbShoulderWorse.TabIndex = 43
        Me.rbShoulderWorse.Text = "Worse"
        Me.rbShoulderWorse.ZCheckedColor = 3
        Me.rbShoulderWorse.ZColumnName = "Shoulder"
        Me.rbShoulderWorse.ZControlId = 0
        Me.rbShoulderWorse.ZDatabaseValue = "Worse"
        Me.rbShoulderWorse.ZFamily = 0
        Me.rbShoulderWorse.ZIsKey = False
        Me.rbShoulderWorse.ZSaveValue = ""
        Me.rbShoulderWorse.ZTableName = Nothing
        'SwRadioButton10
        Me.SwRadioButton10.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton10.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton10.Name = "SwRadioButton10"
        Me.SwRadioButton10.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton10.TabIndex = 42
        Me.SwRadioButton10.Text = "Same"
        Me.SwRadioButton10.ZCheckedColor = 2
        Me.SwRadioButton10.ZColumnName = "Shoulder"
        Me.SwRadioButton10.ZControlId = 0
        Me.SwRadioButton10.ZDatabaseValue = "Same"
        Me.SwRadioButton10.ZFamily = 0
        Me.SwRadioButton10.ZIsKey = False
        Me.SwRadioButton10.ZSaveValue = ""
        Me.SwRadioButton10.ZTableName = Nothing
        'SwRadioButton9
        Me.SwRadioButton9.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton9.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton9.Name = "SwRadioButton9"
        Me.SwRadioButton9.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton9.TabIndex = 41
        Me.SwRadioButton9.Text = "Better"
        Me.SwRadioButton9.ZCheckedColor = 1
        Me.SwRadioButton9.ZColumnName = "Shoulder"
        Me.SwRadioButton9.ZControlId = 0
        Me.SwRadioButton9.ZDatabaseValue = "Better"
        Me.SwRadioButton9.ZFamily = 1
        Me.SwRadioButton9.ZIsKey = False
        Me.SwRadioButton9.ZSaveValue = ""
        Me.SwRadioButton9.ZTableName = Nothing
        'Panel3
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Controls.Add(Me.rbNeckWorse)
        Me.Panel3.Controls.Add(Me.SwRadioButton7)
        Me.Panel3.Controls.Add(Me.SwRadioButton6)
        Me.Panel3.Location = New System.Drawing.Point(96, 64)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(232, 32)
        Me.Panel3.TabIndex = 140
        Me.Panel3.ZPanelType = swWindowControls.swPanel.enumPanelStyle.Group
        'rbNeckWorse
        Me.rbNeckWorse.BackColor = System.Drawing.Color.Transparent
        Me.rbNeckWorse.Location = New System.Drawing.Point(152, 0)
        Me.rbNeckWorse.Name = "rbNeckWorse"
        Me.rbNeckWorse.Size = New System.Drawing.Size(80, 32)
        Me.rbNeckWorse.TabIndex = 39
        Me.rbNeckWorse.Text = "Worse"
        Me.rbNeckWorse.ZCheckedColor = 3
        Me.rbNeckWorse.ZColumnName = "Neck"
        Me.rbNeckWorse.ZControlId = 0
        Me.rbNeckWorse.ZDatabaseValue = "Worse"
        Me.rbNeckWorse.ZFamily = 0
        Me.rbNeckWorse.ZIsKey = False
        Me.rbNeckWorse.ZSaveValue = ""
        Me.rbNeckWorse.ZTableName = Nothing
        'SwRadioButton7
        Me.SwRadioButton7.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton7.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton7.Name = "SwRadioButton7"
        Me.SwRadioButton7.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton7.TabIndex = 38
        Me.SwRadioButton7.Text = "Same"
        Me.SwRadioButton7.ZCheckedColor = 2
        Me.SwRadioButton7.ZColumnName = "Neck"
        Me.SwRadioButton7.ZControlId = 0
        Me.SwRadioButton7.ZDatabaseValue = "Same"
        Me.SwRadioButton7.ZFamily = 0
        Me.SwRadioButton7.ZIsKey = False
        Me.SwRadioButton7.ZSaveValue = ""
        Me.SwRadioButton7.ZTableName = Nothing
        'SwRadioButton6
        Me.SwRadioButton6.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton6.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton6.Name = "SwRadioButton6"
        Me.SwRadioButton6.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton6.TabIndex = 37
        Me.SwRadioButton6.Text = "Better"
        Me.SwRadioButton6.ZCheckedColor = 1
        Me.SwRadioButton6.ZColumnName = "Neck"
        Me.SwRadioButton6.ZControlId = 0
        Me.SwRadioButton6.ZDatabaseValue = "Better"
        Me.SwRadioButton6.ZFamily = 1
        Me.SwRadioButton6.ZIsKey = False
        Me.SwRadioButton6.ZSaveValue = ""
        Me.SwRadioButton6.ZTableName = Nothing
        'Panel2
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.rbJawWorse)
        Me.Panel2.Controls.Add(Me.SwRadioButton4)
        Me.Panel2.Controls.Add(Me.SwRadioButton3)
        Me.Panel2.Location = New System.Drawing.Point(96, 32)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(232, 32)
        Me.Panel2.TabIndex = 139
        Me.Panel2.ZPanelType = swWindowControls.swPanel.enumPanelStyle.Group
        'rbJawWorse
        Me.rbJawWorse.BackColor = System.Drawing.Color.Transparent
        Me.rbJawWorse.Location = New System.Drawing.Point(152, 0)
        Me.rbJawWorse.Name = "rbJawWorse"
        Me.rbJawWorse.Size = New System.Drawing.Size(80, 32)
        Me.rbJawWorse.TabIndex = 35
        Me.rbJawWorse.Text = "Worse"
        Me.rbJawWorse.ZCheckedColor = 3
        Me.rbJawWorse.ZColumnName = "Jaw"
        Me.rbJawWorse.ZControlId = 0
        Me.rbJawWorse.ZDatabaseValue = "Worse"
        Me.rbJawWorse.ZFamily = 0
        Me.rbJawWorse.ZIsKey = False
        Me.rbJawWorse.ZSaveValue = ""
        Me.rbJawWorse.ZTableName = Nothing
        'SwRadioButton4
        Me.SwRadioButton4.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton4.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton4.Name = "SwRadioButton4"
        Me.SwRadioButton4.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton4.TabIndex = 34
        Me.SwRadioButton4.Text = "Same"
        Me.SwRadioButton4.ZCheckedColor = 2
        Me.SwRadioButton4.ZColumnName = "Jaw"
        Me.SwRadioButton4.ZControlId = 0
        Me.SwRadioButton4.ZDatabaseValue = "Same"
        Me.SwRadioButton4.ZFamily = 0
        Me.SwRadioButton4.ZIsKey = False
        Me.SwRadioButton4.ZSaveValue = ""
        Me.SwRadioButton4.ZTableName = Nothing
        'SwRadioButton3
        Me.SwRadioButton3.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton3.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton3.Name = "SwRadioButton3"
        Me.SwRadioButton3.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton3.TabIndex = 33
        Me.SwRadioButton3.Text = "Better"
        Me.SwRadioButton3.ZCheckedColor = 1
        Me.SwRadioButton3.ZColumnName = "Jaw"
        Me.SwRadioButton3.ZControlId = 0
        Me.SwRadioButton3.ZDatabaseValue = "Better"
        Me.SwRadioButton3.ZFamily = 1
        Me.SwRadioButton3.ZIsKey = False
        Me.SwRadioButton3.ZSaveValue = ""
        Me.SwRadioButton3.ZTableName = Nothing
        'Panel1
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.rbHeadacheSame)
        Me.Panel1.Controls.Add(Me.rbHeadacheWorse)
        Me.Panel1.Controls.Add(Me.rbHeadacheBetter)
        Me.Panel1.Location = New System.Drawing.Point(96, 8)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(232, 24)
        Me.Panel1.TabIndex = 138
        Me.Panel1.ZPanelType = swWindowControls.swPanel.enumPanelStyle.Group
        'rbHeadacheSame
        Me.rbHeadacheSame.BackColor = System.Drawing.Color.Transparent
        Me.rbHeadacheSame.Location = New System.Drawing.Point(72, -8)
        Me.rbHeadacheSame.Name = "rbHeadacheSame"
        Me.rbHeadacheSame.Size = New System.Drawing.Size(64, 32)
        Me.rbHeadacheSame.TabIndex = 27
        Me.rbHeadacheSame.Text = "Same"
        Me.rbHeadacheSame.ZCheckedColor = 2
        Me.rbHeadacheSame.ZColumnName = "Headache"
        Me.rbHeadacheSame.ZControlId = 0
        Me.rbHeadacheSame.ZDatabaseValue = ""
        Me.rbHeadacheSame.ZFamily = 0
        Me.rbHeadacheSame.ZIsKey = False
        Me.rbHeadacheSame.ZSaveValue = ""
        Me.rbHeadacheSame.ZTableName = Nothing
        'rbHeadacheWorse
        Me.rbHeadacheWorse.BackColor = System.Drawing.Color.Transparent
        Me.rbHeadacheWorse.Location = New System.Drawing.Point(152, -8)
        Me.rbHeadacheWorse.Name = "rbHeadacheWorse"
        Me.rbHeadacheWorse.Size = New System.Drawing.Size(80, 32)
        Me.rbHeadacheWorse.TabIndex = 28
        Me.rbHeadacheWorse.Text = "Worse"
        Me.rbHeadacheWorse.ZCheckedColor = 3
        Me.rbHeadacheWorse.ZColumnName = "Headache"
        Me.rbHeadacheWorse.ZControlId = 0
        Me.rbHeadacheWorse.ZDatabaseValue = ""
        Me.rbHeadacheWorse.ZFamily = 0
        Me.rbHeadacheWorse.ZIsKey = False
        Me.rbHeadacheWorse.ZSaveValue = ""
        Me.rbHeadacheWorse.ZTableName = Nothing
        'rbHeadacheBetter
        Me.rbHeadacheBetter.BackColor = System.Drawing.Color.Transparent
        Me.rbHeadacheBetter.Location = New System.Drawing.Point(0, -8)
        Me.rbHeadacheBetter.Name = "rbHeadacheBetter"
        Me.rbHeadacheBetter.Size = New System.Drawing.Size(80, 32)
        Me.rbHeadacheBetter.TabIndex = 26
        Me.rbHeadacheBetter.Text = "Better"
        Me.rbHeadacheBetter.ZCheckedColor = 1
        Me.rbHeadacheBetter.ZColumnName = "Headache"
        Me.rbHeadacheBetter.ZControlId = 0
        Me.rbHeadacheBetter.ZDatabaseValue = ""
        Me.rbHeadacheBetter.ZFamily = 1
        Me.rbHeadacheBetter.ZIsKey = False
        Me.rbHeadacheBetter.ZSaveValue = ""
        Me.rbHeadacheBetter.ZTableName = Nothing
        'txtDiagnosis
        Me.txtDiagnosis.BackColor = System.Drawing.Color.PapayaWhip
        Me.txtDiagnosis.Location = New System.Drawing.Point(96, 8)
        Me.txtDiagnosis.Multiline = True
        Me.txtDiagnosis.Name = "txtDiagnosis"
        Me.txtDiagnosis.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDiagnosis.Size = New System.Drawing.Size(416, 96)
        Me.txtDiagnosis.TabIndex = 137
        Me.txtDiagnosis.Text = ""
        Me.txtDiagnosis.Z_Val_FieldReference = Nothing
        Me.txtDiagnosis.Z_Val_MaskEdit = ""
        Me.txtDiagnosis.Z_Val_RegExPattern = 0
        Me.txtDiagnosis.Z_Val_Required = False
        Me.txtDiagnosis.Z_Val_ShowErrorIcon = False
        Me.txtDiagnosis.Z_Val_ValidationMode = 0
        Me.txtDiagnosis.Z_Val_ValidText = Nothing
        Me.txtDiagnosis.ZColumnName = "Subjective_Comments"
        Me.txtDiagnosis.ZControlId = 0
        Me.txtDiagnosis.ZDataType = Nothing
        Me.txtDiagnosis.ZIsKey = False
        Me.txtDiagnosis.ZNotesMiscKey = False
        Me.txtDiagnosis.ZScreenPartId = 20
        Me.txtDiagnosis.ZTableName = Nothing
        'SwLabel16
        Me.SwLabel16.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel16.Location = New System.Drawing.Point(8, 8)
        Me.SwLabel16.Name = "SwLabel16"
        Me.SwLabel16.Size = New System.Drawing.Size(88, 23)
        Me.SwLabel16.TabIndex = 136
        Me.SwLabel16.Text = "Comments:"
        Me.SwLabel16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblChest
        Me.lblChest.BackColor = System.Drawing.Color.Transparent
        Me.lblChest.Location = New System.Drawing.Point(8, 224)
        Me.lblChest.Name = "lblChest"
        Me.lblChest.Size = New System.Drawing.Size(80, 30)
        Me.lblChest.TabIndex = 135
        Me.lblChest.Text = "Chest:"
        Me.lblChest.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblWrist
        Me.lblWrist.BackColor = System.Drawing.Color.Transparent
        Me.lblWrist.Location = New System.Drawing.Point(8, 192)
        Me.lblWrist.Name = "lblWrist"
        Me.lblWrist.Size = New System.Drawing.Size(88, 30)
        Me.lblWrist.TabIndex = 134
        Me.lblWrist.Text = "Wrist/Hand:"
        Me.lblWrist.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblElbow
        Me.lblElbow.BackColor = System.Drawing.Color.Transparent
        Me.lblElbow.Location = New System.Drawing.Point(8, 160)
        Me.lblElbow.Name = "lblElbow"
        Me.lblElbow.Size = New System.Drawing.Size(72, 30)
        Me.lblElbow.TabIndex = 133
        Me.lblElbow.Text = "Elbow/ Forearm:"
        Me.lblElbow.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblArm
        Me.lblArm.BackColor = System.Drawing.Color.Transparent
        Me.lblArm.Location = New System.Drawing.Point(8, 128)
        Me.lblArm.Name = "lblArm"
        Me.lblArm.Size = New System.Drawing.Size(72, 30)
        Me.lblArm.TabIndex = 132
        Me.lblArm.Text = "Arm:"
        Me.lblArm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblShoulder
        Me.lblShoulder.BackColor = System.Drawing.Color.Transparent
        Me.lblShoulder.Location = New System.Drawing.Point(8, 96)
        Me.lblShoulder.Name = "lblShoulder"
        Me.lblShoulder.Size = New System.Drawing.Size(80, 30)
        Me.lblShoulder.TabIndex = 131
        Me.lblShoulder.Text = "Shoulder:"
        Me.lblShoulder.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblNeck
        Me.lblNeck.BackColor = System.Drawing.Color.Transparent
        Me.lblNeck.Location = New System.Drawing.Point(8, 64)
        Me.lblNeck.Name = "lblNeck"
        Me.lblNeck.Size = New System.Drawing.Size(72, 30)
        Me.lblNeck.TabIndex = 130
        Me.lblNeck.Text = "Neck:"
        Me.lblNeck.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblJaw
        Me.lblJaw.BackColor = System.Drawing.Color.Transparent
        Me.lblJaw.Location = New System.Drawing.Point(8, 32)
        Me.lblJaw.Name = "lblJaw"
        Me.lblJaw.Size = New System.Drawing.Size(72, 30)
        Me.lblJaw.TabIndex = 129
        Me.lblJaw.Text = "Jaw:"
        Me.lblJaw.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblHeadache
        Me.lblHeadache.BackColor = System.Drawing.Color.Transparent
        Me.lblHeadache.Location = New System.Drawing.Point(8, 0)
        Me.lblHeadache.Name = "lblHeadache"
        Me.lblHeadache.Size = New System.Drawing.Size(80, 30)
        Me.lblHeadache.TabIndex = 128
        Me.lblHeadache.Text = "Headache:"
        Me.lblHeadache.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Panel15
        Me.Panel15.BackColor = System.Drawing.Color.Transparent
        Me.Panel15.Controls.Add(Me.rbAnkleWorse)
        Me.Panel15.Controls.Add(Me.SwRadioButton43)
        Me.Panel15.Controls.Add(Me.SwRadioButton42)
        Me.Panel15.Location = New System.Drawing.Point(96, 192)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(232, 32)
        Me.Panel15.TabIndex = 159
        Me.Panel15.ZPanelType = swWindowControls.swPanel.enumPanelStyle.Group
        'rbAnkleWorse
        Me.rbAnkleWorse.BackColor = System.Drawing.Color.Transparent
        Me.rbAnkleWorse.Location = New System.Drawing.Point(152, 0)
        Me.rbAnkleWorse.Name = "rbAnkleWorse"
        Me.rbAnkleWorse.Size = New System.Drawing.Size(80, 32)
        Me.rbAnkleWorse.TabIndex = 87
        Me.rbAnkleWorse.Text = "Worse"
        Me.rbAnkleWorse.ZCheckedColor = 3
        Me.rbAnkleWorse.ZColumnName = "Ankle"
        Me.rbAnkleWorse.ZControlId = 0
        Me.rbAnkleWorse.ZDatabaseValue = "Worse"
        Me.rbAnkleWorse.ZFamily = 0
        Me.rbAnkleWorse.ZIsKey = False
        Me.rbAnkleWorse.ZSaveValue = ""
        Me.rbAnkleWorse.ZTableName = Nothing
        'SwRadioButton43
        Me.SwRadioButton43.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton43.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton43.Name = "SwRadioButton43"
        Me.SwRadioButton43.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton43.TabIndex = 86
        Me.SwRadioButton43.Text = "Same"
        Me.SwRadioButton43.ZCheckedColor = 2
        Me.SwRadioButton43.ZColumnName = "Ankle"
        Me.SwRadioButton43.ZControlId = 0
        Me.SwRadioButton43.ZDatabaseValue = "Same"
        Me.SwRadioButton43.ZFamily = 0
        Me.SwRadioButton43.ZIsKey = False
        Me.SwRadioButton43.ZSaveValue = ""
        Me.SwRadioButton43.ZTableName = Nothing
        'SwRadioButton42
        Me.SwRadioButton42.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton42.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton42.Name = "SwRadioButton42"
        Me.SwRadioButton42.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton42.TabIndex = 85
        Me.SwRadioButton42.Text = "Better"
        Me.SwRadioButton42.ZCheckedColor = 1
        Me.SwRadioButton42.ZColumnName = "Ankle"
        Me.SwRadioButton42.ZControlId = 0
        Me.SwRadioButton42.ZDatabaseValue = "Better"
        Me.SwRadioButton42.ZFamily = 1
        Me.SwRadioButton42.ZIsKey = False
        Me.SwRadioButton42.ZSaveValue = ""
        Me.SwRadioButton42.ZTableName = Nothing
        'Panel14
        Me.Panel14.BackColor = System.Drawing.Color.Transparent
        Me.Panel14.Controls.Add(Me.rbKneeWorse)
        Me.Panel14.Controls.Add(Me.SwRadioButton40)
        Me.Panel14.Controls.Add(Me.SwRadioButton39)
        Me.Panel14.Location = New System.Drawing.Point(96, 160)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(232, 32)
        Me.Panel14.TabIndex = 158
        Me.Panel14.ZPanelType = swWindowControls.swPanel.enumPanelStyle.Group
        'rbKneeWorse
        Me.rbKneeWorse.BackColor = System.Drawing.Color.Transparent
        Me.rbKneeWorse.Location = New System.Drawing.Point(152, 0)
        Me.rbKneeWorse.Name = "rbKneeWorse"
        Me.rbKneeWorse.Size = New System.Drawing.Size(80, 32)
        Me.rbKneeWorse.TabIndex = 83
        Me.rbKneeWorse.Text = "Worse"
        Me.rbKneeWorse.ZCheckedColor = 3
        Me.rbKneeWorse.ZColumnName = "Knee"
        Me.rbKneeWorse.ZControlId = 0
        Me.rbKneeWorse.ZDatabaseValue = "Worse"
        Me.rbKneeWorse.ZFamily = 0
        Me.rbKneeWorse.ZIsKey = False
        Me.rbKneeWorse.ZSaveValue = ""
        Me.rbKneeWorse.ZTableName = Nothing
        'SwRadioButton40
        Me.SwRadioButton40.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton40.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton40.Name = "SwRadioButton40"
        Me.SwRadioButton40.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton40.TabIndex = 82
        Me.SwRadioButton40.Text = "Same"
        Me.SwRadioButton40.ZCheckedColor = 2
        Me.SwRadioButton40.ZColumnName = "Knee"
        Me.SwRadioButton40.ZControlId = 0
        Me.SwRadioButton40.ZDatabaseValue = "Same"
        Me.SwRadioButton40.ZFamily = 0
        Me.SwRadioButton40.ZIsKey = False
        Me.SwRadioButton40.ZSaveValue = ""
        Me.SwRadioButton40.ZTableName = Nothing
        'SwRadioButton39
        Me.SwRadioButton39.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton39.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton39.Name = "SwRadioButton39"
        Me.SwRadioButton39.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton39.TabIndex = 81
        Me.SwRadioButton39.Text = "Better"
        Me.SwRadioButton39.ZCheckedColor = 1
        Me.SwRadioButton39.ZColumnName = "Knee"
        Me.SwRadioButton39.ZControlId = 0
        Me.SwRadioButton39.ZDatabaseValue = "Better"
        Me.SwRadioButton39.ZFamily = 1
        Me.SwRadioButton39.ZIsKey = False
        Me.SwRadioButton39.ZSaveValue = ""
        Me.SwRadioButton39.ZTableName = Nothing
        'Panel13
        Me.Panel13.BackColor = System.Drawing.Color.Transparent
        Me.Panel13.Controls.Add(Me.rbLegWorse)
        Me.Panel13.Controls.Add(Me.SwRadioButton37)
        Me.Panel13.Controls.Add(Me.SwRadioButton36)
        Me.Panel13.Location = New System.Drawing.Point(96, 128)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(232, 32)
        Me.Panel13.TabIndex = 157
        Me.Panel13.ZPanelType = swWindowControls.swPanel.enumPanelStyle.Group
        'rbLegWorse
        Me.rbLegWorse.BackColor = System.Drawing.Color.Transparent
        Me.rbLegWorse.Location = New System.Drawing.Point(152, 0)
        Me.rbLegWorse.Name = "rbLegWorse"
        Me.rbLegWorse.Size = New System.Drawing.Size(80, 32)
        Me.rbLegWorse.TabIndex = 79
        Me.rbLegWorse.Text = "Worse"
        Me.rbLegWorse.ZCheckedColor = 3
        Me.rbLegWorse.ZColumnName = "Leg"
        Me.rbLegWorse.ZControlId = 0
        Me.rbLegWorse.ZDatabaseValue = "Worse"
        Me.rbLegWorse.ZFamily = 0
        Me.rbLegWorse.ZIsKey = False
        Me.rbLegWorse.ZSaveValue = ""
        Me.rbLegWorse.ZTableName = Nothing
        'SwRadioButton37
        Me.SwRadioButton37.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton37.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton37.Name = "SwRadioButton37"
        Me.SwRadioButton37.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton37.TabIndex = 78
        Me.SwRadioButton37.Text = "Same"
        Me.SwRadioButton37.ZCheckedColor = 2
        Me.SwRadioButton37.ZColumnName = "Leg"
        Me.SwRadioButton37.ZControlId = 0
        Me.SwRadioButton37.ZDatabaseValue = "Same"
        Me.SwRadioButton37.ZFamily = 0
        Me.SwRadioButton37.ZIsKey = False
        Me.SwRadioButton37.ZSaveValue = ""
        Me.SwRadioButton37.ZTableName = Nothing
        'SwRadioButton36
        Me.SwRadioButton36.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton36.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton36.Name = "SwRadioButton36"
        Me.SwRadioButton36.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton36.TabIndex = 77
        Me.SwRadioButton36.Text = "Better"
        Me.SwRadioButton36.ZCheckedColor = 1
        Me.SwRadioButton36.ZColumnName = "Leg"
        Me.SwRadioButton36.ZControlId = 0
        Me.SwRadioButton36.ZDatabaseValue = "Better"
        Me.SwRadioButton36.ZFamily = 1
        Me.SwRadioButton36.ZIsKey = False
        Me.SwRadioButton36.ZSaveValue = ""
        Me.SwRadioButton36.ZTableName = Nothing
        'Panel12
        Me.Panel12.BackColor = System.Drawing.Color.Transparent
        Me.Panel12.Controls.Add(Me.SwRadioButton33)
        Me.Panel12.Controls.Add(Me.rbButtocksWorse)
        Me.Panel12.Controls.Add(Me.SwRadioButton34)
        Me.Panel12.Location = New System.Drawing.Point(96, 96)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(232, 32)
        Me.Panel12.TabIndex = 156
        Me.Panel12.ZPanelType = swWindowControls.swPanel.enumPanelStyle.Group
        'SwRadioButton33
        Me.SwRadioButton33.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton33.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton33.Name = "SwRadioButton33"
        Me.SwRadioButton33.Size = New System.Drawing.Size(72, 32)
        Me.SwRadioButton33.TabIndex = 73
        Me.SwRadioButton33.Text = "Better"
        Me.SwRadioButton33.ZCheckedColor = 1
        Me.SwRadioButton33.ZColumnName = "Buttocks"
        Me.SwRadioButton33.ZControlId = 0
        Me.SwRadioButton33.ZDatabaseValue = "Better"
        Me.SwRadioButton33.ZFamily = 1
        Me.SwRadioButton33.ZIsKey = False
        Me.SwRadioButton33.ZSaveValue = ""
        Me.SwRadioButton33.ZTableName = Nothing
        'rbButtocksWorse
        Me.rbButtocksWorse.BackColor = System.Drawing.Color.Transparent
        Me.rbButtocksWorse.Location = New System.Drawing.Point(152, 0)
        Me.rbButtocksWorse.Name = "rbButtocksWorse"
        Me.rbButtocksWorse.Size = New System.Drawing.Size(80, 32)
        Me.rbButtocksWorse.TabIndex = 75
        Me.rbButtocksWorse.Text = "Worse"
        Me.rbButtocksWorse.ZCheckedColor = 3
        Me.rbButtocksWorse.ZColumnName = "Buttocks"
        Me.rbButtocksWorse.ZControlId = 0
        Me.rbButtocksWorse.ZDatabaseValue = "Worse"
        Me.rbButtocksWorse.ZFamily = 0
        Me.rbButtocksWorse.ZIsKey = False
        Me.rbButtocksWorse.ZSaveValue = ""
        Me.rbButtocksWorse.ZTableName = Nothing
        'SwRadioButton34
        Me.SwRadioButton34.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton34.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton34.Name = "SwRadioButton34"
        Me.SwRadioButton34.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton34.TabIndex = 74
        Me.SwRadioButton34.Text = "Same"
        Me.SwRadioButton34.ZCheckedColor = 2
        Me.SwRadioButton34.ZColumnName = "Buttocks"
        Me.SwRadioButton34.ZControlId = 0
        Me.SwRadioButton34.ZDatabaseValue = "Same"
        Me.SwRadioButton34.ZFamily = 0
        Me.SwRadioButton34.ZIsKey = False
        Me.SwRadioButton34.ZSaveValue = ""
        Me.SwRadioButton34.ZTableName = Nothing
        'Panel11
        Me.Panel11.BackColor = System.Drawing.Color.Transparent
        Me.Panel11.Controls.Add(Me.rbHipWorse)
        Me.Panel11.Controls.Add(Me.SwRadioButton31)
        Me.Panel11.Controls.Add(Me.SwRadioButton30)
        Me.Panel11.Location = New System.Drawing.Point(96, 64)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(232, 32)
        Me.Panel11.TabIndex = 155
        Me.Panel11.ZPanelType = swWindowControls.swPanel.enumPanelStyle.Group
        'rbHipWorse
        Me.rbHipWorse.BackColor = System.Drawing.Color.Transparent
        Me.rbHipWorse.Location = New System.Drawing.Point(152, 0)
        Me.rbHipWorse.Name = "rbHipWorse"
        Me.rbHipWorse.Size = New System.Drawing.Size(80, 32)
        Me.rbHipWorse.TabIndex = 71
        Me.rbHipWorse.Text = "Worse"
        Me.rbHipWorse.ZCheckedColor = 3
        Me.rbHipWorse.ZColumnName = "Hips"
        Me.rbHipWorse.ZControlId = 0
        Me.rbHipWorse.ZDatabaseValue = "Worse"
        Me.rbHipWorse.ZFamily = 0
        Me.rbHipWorse.ZIsKey = False
        Me.rbHipWorse.ZSaveValue = ""
        Me.rbHipWorse.ZTableName = Nothing
        'SwRadioButton31
        Me.SwRadioButton31.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton31.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton31.Name = "SwRadioButton31"
        Me.SwRadioButton31.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton31.TabIndex = 70
        Me.SwRadioButton31.Text = "Same"
        Me.SwRadioButton31.ZCheckedColor = 2
        Me.SwRadioButton31.ZColumnName = "Hips"
        Me.SwRadioButton31.ZControlId = 0
        Me.SwRadioButton31.ZDatabaseValue = "Same"
        Me.SwRadioButton31.ZFamily = 0
        Me.SwRadioButton31.ZIsKey = False
        Me.SwRadioButton31.ZSaveValue = ""
        Me.SwRadioButton31.ZTableName = Nothing
        'SwRadioButton30
        Me.SwRadioButton30.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton30.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton30.Name = "SwRadioButton30"
        Me.SwRadioButton30.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton30.TabIndex = 69
        Me.SwRadioButton30.Text = "Better"
        Me.SwRadioButton30.ZCheckedColor = 1
        Me.SwRadioButton30.ZColumnName = "Hips"
        Me.SwRadioButton30.ZControlId = 0
        Me.SwRadioButton30.ZDatabaseValue = "Better"
        Me.SwRadioButton30.ZFamily = 1
        Me.SwRadioButton30.ZIsKey = False
        Me.SwRadioButton30.ZSaveValue = ""
        Me.SwRadioButton30.ZTableName = Nothing
        'Panel10
        Me.Panel10.BackColor = System.Drawing.Color.Transparent
        Me.Panel10.Controls.Add(Me.rbLowerbackWorse)
        Me.Panel10.Controls.Add(Me.SwRadioButton28)
        Me.Panel10.Controls.Add(Me.SwRadioButton27)
        Me.Panel10.Location = New System.Drawing.Point(96, 32)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(232, 32)
        Me.Panel10.TabIndex = 154
        Me.Panel10.ZPanelType = swWindowControls.swPanel.enumPanelStyle.Group
        'rbLowerbackWorse
        Me.rbLowerbackWorse.BackColor = System.Drawing.Color.Transparent
        Me.rbLowerbackWorse.Location = New System.Drawing.Point(152, 0)
        Me.rbLowerbackWorse.Name = "rbLowerbackWorse"
        Me.rbLowerbackWorse.Size = New System.Drawing.Size(80, 32)
        Me.rbLowerbackWorse.TabIndex = 67
        Me.rbLowerbackWorse.Text = "Worse"
        Me.rbLowerbackWorse.ZCheckedColor = 3
        Me.rbLowerbackWorse.ZColumnName = "LowBack"
        Me.rbLowerbackWorse.ZControlId = 0
        Me.rbLowerbackWorse.ZDatabaseValue = "Worse"
        Me.rbLowerbackWorse.ZFamily = 0
        Me.rbLowerbackWorse.ZIsKey = False
        Me.rbLowerbackWorse.ZSaveValue = ""
        Me.rbLowerbackWorse.ZTableName = Nothing
        'SwRadioButton28
        Me.SwRadioButton28.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton28.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton28.Name = "SwRadioButton28"
        Me.SwRadioButton28.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton28.TabIndex = 66
        Me.SwRadioButton28.Text = "Same"
        Me.SwRadioButton28.ZCheckedColor = 2
        Me.SwRadioButton28.ZColumnName = "LowBack"
        Me.SwRadioButton28.ZControlId = 0
        Me.SwRadioButton28.ZDatabaseValue = "Same"
        Me.SwRadioButton28.ZFamily = 0
        Me.SwRadioButton28.ZIsKey = False
        Me.SwRadioButton28.ZSaveValue = ""
        Me.SwRadioButton28.ZTableName = Nothing
        'SwRadioButton27
        Me.SwRadioButton27.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton27.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton27.Name = "SwRadioButton27"
        Me.SwRadioButton27.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton27.TabIndex = 65
        Me.SwRadioButton27.Text = "Better"
        Me.SwRadioButton27.ZCheckedColor = 1
        Me.SwRadioButton27.ZColumnName = "LowBack"
        Me.SwRadioButton27.ZControlId = 0
        Me.SwRadioButton27.ZDatabaseValue = "Better"
        Me.SwRadioButton27.ZFamily = 1
        Me.SwRadioButton27.ZIsKey = False
        Me.SwRadioButton27.ZSaveValue = ""
        Me.SwRadioButton27.ZTableName = Nothing
        'Panel9
        Me.Panel9.BackColor = System.Drawing.Color.Transparent
        Me.Panel9.Controls.Add(Me.SwRadioButton25)
        Me.Panel9.Controls.Add(Me.rbMidbackWorse)
        Me.Panel9.Controls.Add(Me.SwRadioButton24)
        Me.Panel9.Location = New System.Drawing.Point(96, 0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(232, 32)
        Me.Panel9.TabIndex = 153
        Me.Panel9.ZPanelType = swWindowControls.swPanel.enumPanelStyle.Group
        'SwRadioButton25
        Me.SwRadioButton25.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton25.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton25.Name = "SwRadioButton25"
        Me.SwRadioButton25.Size = New System.Drawing.Size(64, 32)
        Me.SwRadioButton25.TabIndex = 62
        Me.SwRadioButton25.Text = "Same"
        Me.SwRadioButton25.ZCheckedColor = 2
        Me.SwRadioButton25.ZColumnName = "Midback"
        Me.SwRadioButton25.ZControlId = 0
        Me.SwRadioButton25.ZDatabaseValue = "Same"
        Me.SwRadioButton25.ZFamily = 0
        Me.SwRadioButton25.ZIsKey = False
        Me.SwRadioButton25.ZSaveValue = ""
        Me.SwRadioButton25.ZTableName = Nothing
        'rbMidbackWorse
        Me.rbMidbackWorse.BackColor = System.Drawing.Color.Transparent
        Me.rbMidbackWorse.Location = New System.Drawing.Point(152, 0)
        Me.rbMidbackWorse.Name = "rbMidbackWorse"
        Me.rbMidbackWorse.Size = New System.Drawing.Size(80, 32)
        Me.rbMidbackWorse.TabIndex = 63
        Me.rbMidbackWorse.Text = "Worse"
        Me.rbMidbackWorse.ZCheckedColor = 3
        Me.rbMidbackWorse.ZColumnName = "Midback"
        Me.rbMidbackWorse.ZControlId = 0
        Me.rbMidbackWorse.ZDatabaseValue = "Worse"
        Me.rbMidbackWorse.ZFamily = 0
        Me.rbMidbackWorse.ZIsKey = False
        Me.rbMidbackWorse.ZSaveValue = ""
        Me.rbMidbackWorse.ZTableName = Nothing
        'SwRadioButton24
        Me.SwRadioButton24.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton24.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton24.Name = "SwRadioButton24"
        Me.SwRadioButton24.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton24.TabIndex = 61
        Me.SwRadioButton24.Text = "Better"
        Me.SwRadioButton24.ZCheckedColor = 1
        Me.SwRadioButton24.ZColumnName = "Midback"
        Me.SwRadioButton24.ZControlId = 0
        Me.SwRadioButton24.ZDatabaseValue = "Better"
        Me.SwRadioButton24.ZFamily = 1
        Me.SwRadioButton24.ZIsKey = False
        Me.SwRadioButton24.ZSaveValue = ""
        Me.SwRadioButton24.ZTableName = Nothing
        'lblAnkle
        Me.lblAnkle.BackColor = System.Drawing.Color.Transparent
        Me.lblAnkle.Location = New System.Drawing.Point(8, 192)
        Me.lblAnkle.Name = "lblAnkle"
        Me.lblAnkle.Size = New System.Drawing.Size(72, 30)
        Me.lblAnkle.TabIndex = 152
        Me.lblAnkle.Text = "Ankle:"
        Me.lblAnkle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblKnee
        Me.lblKnee.BackColor = System.Drawing.Color.Transparent
        Me.lblKnee.Location = New System.Drawing.Point(8, 160)
        Me.lblKnee.Name = "lblKnee"
        Me.lblKnee.Size = New System.Drawing.Size(72, 30)
        Me.lblKnee.TabIndex = 151
        Me.lblKnee.Text = "Knee:"
        Me.lblKnee.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblLeg
        Me.lblLeg.BackColor = System.Drawing.Color.Transparent
        Me.lblLeg.Location = New System.Drawing.Point(8, 128)
        Me.lblLeg.Name = "lblLeg"
        Me.lblLeg.Size = New System.Drawing.Size(72, 30)
        Me.lblLeg.TabIndex = 150
        Me.lblLeg.Text = "Leg:"
        Me.lblLeg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblButtocks
        Me.lblButtocks.BackColor = System.Drawing.Color.Transparent
        Me.lblButtocks.Location = New System.Drawing.Point(8, 96)
        Me.lblButtocks.Name = "lblButtocks"
        Me.lblButtocks.Size = New System.Drawing.Size(80, 30)
        Me.lblButtocks.TabIndex = 149
        Me.lblButtocks.Text = "Buttocks:"
        Me.lblButtocks.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblHip
        Me.lblHip.BackColor = System.Drawing.Color.Transparent
        Me.lblHip.Location = New System.Drawing.Point(8, 64)
        Me.lblHip.Name = "lblHip"
        Me.lblHip.Size = New System.Drawing.Size(96, 30)
        Me.lblHip.TabIndex = 148
        Me.lblHip.Text = "Hip:"
        Me.lblHip.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblLowerBack
        Me.lblLowerBack.BackColor = System.Drawing.Color.Transparent
        Me.lblLowerBack.Location = New System.Drawing.Point(8, 32)
        Me.lblLowerBack.Name = "lblLowerBack"
        Me.lblLowerBack.Size = New System.Drawing.Size(96, 30)
        Me.lblLowerBack.TabIndex = 147
        Me.lblLowerBack.Text = "Lower Back:"
        Me.lblLowerBack.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblMidBack
        Me.lblMidBack.BackColor = System.Drawing.Color.Transparent
        Me.lblMidBack.Location = New System.Drawing.Point(8, 0)
        Me.lblMidBack.Name = "lblMidBack"
        Me.lblMidBack.Size = New System.Drawing.Size(96, 30)
        Me.lblMidBack.TabIndex = 146
        Me.lblMidBack.Text = "Midback:"
        Me.lblMidBack.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'TabControl1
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
        'tpSubjective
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
        'SwPanel6
        Me.SwPanel6.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel6.Controls.Add(Me.SwLabel2)
        Me.SwPanel6.Controls.Add(Me.SwPanel7)
        Me.SwPanel6.Controls.Add(Me.SwLabel18)
        Me.SwPanel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.SwPanel6.Location = New System.Drawing.Point(0, 32)
        End Sub

    End Class
