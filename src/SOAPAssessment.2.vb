Partial Public Class SOAPAssessment
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'rbSignificant
        '
        Me.rbSignificant.ZColumnName = "assessment_change"
        Me.rbSignificant.ZControlId = 0
        Me.rbSignificant.ZDatabaseValue = Nothing
        Me.rbSignificant.ZFamily = 0
        Me.rbSignificant.ZIsKey = False
        Me.rbSignificant.ZSaveValue = Nothing
        Me.rbSignificant.ZTableName = Nothing
        '
        'rbModerate
        '
        Me.rbModerate.BackColor = System.Drawing.Color.Transparent
        Me.rbModerate.Location = New System.Drawing.Point(104, 0)
        Me.rbModerate.Name = "rbModerate"
        Me.rbModerate.Size = New System.Drawing.Size(112, 24)
        Me.rbModerate.TabIndex = 1
        Me.rbModerate.Text = "Moderate"
        Me.rbModerate.UseVisualStyleBackColor = False
        Me.rbModerate.ZCheckedColor = Nothing
        Me.rbModerate.ZColumnName = "assessment_change"
        Me.rbModerate.ZControlId = 0
        Me.rbModerate.ZDatabaseValue = Nothing
        Me.rbModerate.ZFamily = 0
        Me.rbModerate.ZIsKey = False
        Me.rbModerate.ZSaveValue = Nothing
        Me.rbModerate.ZTableName = Nothing
        '
        'rbMild
        '
        Me.rbMild.BackColor = System.Drawing.Color.Transparent
        Me.rbMild.Location = New System.Drawing.Point(0, 0)
        Me.rbMild.Name = "rbMild"
        Me.rbMild.Size = New System.Drawing.Size(104, 24)
        Me.rbMild.TabIndex = 0
        Me.rbMild.Text = "Mild"
        Me.rbMild.UseVisualStyleBackColor = False
        Me.rbMild.ZCheckedColor = Nothing
        Me.rbMild.ZColumnName = "assessment_change"
        Me.rbMild.ZControlId = 0
        Me.rbMild.ZDatabaseValue = Nothing
        Me.rbMild.ZFamily = 1
        Me.rbMild.ZIsKey = False
        Me.rbMild.ZSaveValue = Nothing
        Me.rbMild.ZTableName = Nothing
        '
        'SwLabel1
        '
        Me.SwLabel1.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel1.Location = New System.Drawing.Point(8, 320)
        Me.SwLabel1.Name = "SwLabel1"
        Me.SwLabel1.Size = New System.Drawing.Size(152, 23)
        Me.SwLabel1.TabIndex = 40
        Me.SwLabel1.Text = "Exacerbation due to:"
        Me.SwLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel1.ZControlId = 0
        '
        'SwLabel2
        '
        Me.SwLabel2.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel2.Location = New System.Drawing.Point(8, 392)
        Me.SwLabel2.Name = "SwLabel2"
        Me.SwLabel2.Size = New System.Drawing.Size(128, 23)
        Me.SwLabel2.TabIndex = 41
        Me.SwLabel2.Text = "New Condition:"
        Me.SwLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel2.ZControlId = 0
        '
        'SwLabel3
        '
        Me.SwLabel3.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel3.Location = New System.Drawing.Point(8, 480)
        Me.SwLabel3.Name = "SwLabel3"
        Me.SwLabel3.Size = New System.Drawing.Size(104, 23)
        Me.SwLabel3.TabIndex = 42
        Me.SwLabel3.Text = "Other:"
        Me.SwLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel3.ZControlId = 0
        '
        'SwLabel4
        '
        Me.SwLabel4.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel4.Location = New System.Drawing.Point(8, 8)
        Me.SwLabel4.Name = "SwLabel4"
        Me.SwLabel4.Size = New System.Drawing.Size(72, 23)
        Me.SwLabel4.TabIndex = 43
        Me.SwLabel4.Text = "Overall:"
        Me.SwLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel4.ZControlId = 0
        '
        'lblPelvis
        '
        Me.lblPelvis.BackColor = System.Drawing.Color.Transparent
        Me.lblPelvis.Location = New System.Drawing.Point(8, 168)
        Me.lblPelvis.Name = "lblPelvis"
        Me.lblPelvis.Size = New System.Drawing.Size(96, 30)
        Me.lblPelvis.TabIndex = 164
        Me.lblPelvis.Text = "Pelvis:"
        Me.lblPelvis.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPelvis.ZControlId = 0
        '
        'lblSacrum
        '
        Me.lblSacrum.BackColor = System.Drawing.Color.Transparent
        Me.lblSacrum.Location = New System.Drawing.Point(8, 144)
        Me.lblSacrum.Name = "lblSacrum"
        Me.lblSacrum.Size = New System.Drawing.Size(96, 30)
        Me.lblSacrum.TabIndex = 163
        Me.lblSacrum.Text = "Sacrum:"
        Me.lblSacrum.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSacrum.ZControlId = 0
        '
        'lblLumbar
        '
        Me.lblLumbar.BackColor = System.Drawing.Color.Transparent
        Me.lblLumbar.Location = New System.Drawing.Point(8, 120)
        Me.lblLumbar.Name = "lblLumbar"
        Me.lblLumbar.Size = New System.Drawing.Size(96, 30)
        Me.lblLumbar.TabIndex = 162
        Me.lblLumbar.Text = "Lumbar:"
        Me.lblLumbar.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLumbar.ZControlId = 0
        '
        'lblThoracic
        '
        Me.lblThoracic.BackColor = System.Drawing.Color.Transparent
        Me.lblThoracic.Location = New System.Drawing.Point(8, 96)
        Me.lblThoracic.Name = "lblThoracic"
        Me.lblThoracic.Size = New System.Drawing.Size(96, 30)
        Me.lblThoracic.TabIndex = 161
        Me.lblThoracic.Text = "Thoracic:"
        Me.lblThoracic.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblThoracic.ZControlId = 0
        '
        'pnlPelvis
        '
        Me.pnlPelvis.BackColor = System.Drawing.Color.Transparent
        Me.pnlPelvis.Controls.Add(Me.SwRadioButton41)
        Me.pnlPelvis.Controls.Add(Me.SwRadioButton42)
        Me.pnlPelvis.Controls.Add(Me.SwRadioButton43)
        Me.pnlPelvis.Location = New System.Drawing.Point(184, 168)
        Me.pnlPelvis.Name = "pnlPelvis"
        Me.pnlPelvis.Size = New System.Drawing.Size(296, 32)
        Me.pnlPelvis.TabIndex = 169
        Me.pnlPelvis.ZColumnName = ""
        Me.pnlPelvis.ZPanelType = melralin.Solutions.swWindowControls.swPanel.PANEL_TYPE.AUTO_POPULATE_ALL
        '
        'SwRadioButton41
        '
        Me.SwRadioButton41.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton41.Location = New System.Drawing.Point(216, 0)
        Me.SwRadioButton41.Name = "SwRadioButton41"
        Me.SwRadioButton41.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton41.TabIndex = 87
        Me.SwRadioButton41.Text = "Worse"
        Me.SwRadioButton41.UseVisualStyleBackColor = False
        Me.SwRadioButton41.ZCheckedColor = Nothing
        Me.SwRadioButton41.ZColumnName = "assmnt_pelvis"
        Me.SwRadioButton41.ZControlId = 0
        Me.SwRadioButton41.ZDatabaseValue = "Worse"
        Me.SwRadioButton41.ZFamily = 0
        Me.SwRadioButton41.ZIsKey = False
        Me.SwRadioButton41.ZSaveValue = ""
        Me.SwRadioButton41.ZTableName = Nothing
        '
        'SwRadioButton42
        '
        Me.SwRadioButton42.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton42.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton42.Name = "SwRadioButton42"
        Me.SwRadioButton42.Size = New System.Drawing.Size(104, 32)
        Me.SwRadioButton42.TabIndex = 85
        Me.SwRadioButton42.Text = "Better"
        Me.SwRadioButton42.UseVisualStyleBackColor = False
        Me.SwRadioButton42.ZCheckedColor = Nothing
        Me.SwRadioButton42.ZColumnName = "assmnt_pelvis"
        Me.SwRadioButton42.ZControlId = 0
        Me.SwRadioButton42.ZDatabaseValue = "Better"
        Me.SwRadioButton42.ZFamily = 1
        Me.SwRadioButton42.ZIsKey = False
        Me.SwRadioButton42.ZSaveValue = ""
        Me.SwRadioButton42.ZTableName = Nothing
        '
        'SwRadioButton43
        '
        Me.SwRadioButton43.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton43.Location = New System.Drawing.Point(104, 0)
        Me.SwRadioButton43.Name = "SwRadioButton43"
        Me.SwRadioButton43.Size = New System.Drawing.Size(112, 32)
        Me.SwRadioButton43.TabIndex = 86
        Me.SwRadioButton43.Text = "Same"
        Me.SwRadioButton43.UseVisualStyleBackColor = False
        Me.SwRadioButton43.ZCheckedColor = Nothing
        Me.SwRadioButton43.ZColumnName = "assmnt_pelvis"
        Me.SwRadioButton43.ZControlId = 0
        Me.SwRadioButton43.ZDatabaseValue = "Same"
        Me.SwRadioButton43.ZFamily = 0
        Me.SwRadioButton43.ZIsKey = False
        Me.SwRadioButton43.ZSaveValue = ""
        Me.SwRadioButton43.ZTableName = Nothing
        '
        'pnlSacrum
        '
        Me.pnlSacrum.BackColor = System.Drawing.Color.Transparent
        Me.pnlSacrum.Controls.Add(Me.SwRadioButton38)
        Me.pnlSacrum.Controls.Add(Me.SwRadioButton39)
        Me.pnlSacrum.Controls.Add(Me.SwRadioButton40)
        Me.pnlSacrum.Location = New System.Drawing.Point(184, 144)
        Me.pnlSacrum.Name = "pnlSacrum"
        Me.pnlSacrum.Size = New System.Drawing.Size(296, 32)
        Me.pnlSacrum.TabIndex = 168
        Me.pnlSacrum.ZColumnName = ""
        Me.pnlSacrum.ZPanelType = melralin.Solutions.swWindowControls.swPanel.PANEL_TYPE.AUTO_POPULATE_ALL
        '
        'SwRadioButton38
        '
        Me.SwRadioButton38.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton38.Location = New System.Drawing.Point(216, 0)
        Me.SwRadioButton38.Name = "SwRadioButton38"
        Me.SwRadioButton38.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton38.TabIndex = 83
        Me.SwRadioButton38.Text = "Worse"
        Me.SwRadioButton38.UseVisualStyleBackColor = False
        Me.SwRadioButton38.ZCheckedColor = Nothing
        Me.SwRadioButton38.ZColumnName = "assmnt_sacrum"
        Me.SwRadioButton38.ZControlId = 0
        Me.SwRadioButton38.ZDatabaseValue = "Worse"
        Me.SwRadioButton38.ZFamily = 0
        Me.SwRadioButton38.ZIsKey = False
        Me.SwRadioButton38.ZSaveValue = ""
        Me.SwRadioButton38.ZTableName = Nothing
        '
        'SwRadioButton39
        '
        Me.SwRadioButton39.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton39.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton39.Name = "SwRadioButton39"
        Me.SwRadioButton39.Size = New System.Drawing.Size(104, 32)
        Me.SwRadioButton39.TabIndex = 81
        Me.SwRadioButton39.Text = "Better"
        Me.SwRadioButton39.UseVisualStyleBackColor = False
        Me.SwRadioButton39.ZCheckedColor = Nothing
        Me.SwRadioButton39.ZColumnName = "assmnt_sacrum"
        Me.SwRadioButton39.ZControlId = 0
        Me.SwRadioButton39.ZDatabaseValue = "Better"
        Me.SwRadioButton39.ZFamily = 1
        Me.SwRadioButton39.ZIsKey = False
        Me.SwRadioButton39.ZSaveValue = ""
        Me.SwRadioButton39.ZTableName = Nothing
        '
        'SwRadioButton40
        '
        Me.SwRadioButton40.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton40.Location = New System.Drawing.Point(104, 0)
        Me.SwRadioButton40.Name = "SwRadioButton40"
        Me.SwRadioButton40.Size = New System.Drawing.Size(112, 32)
        Me.SwRadioButton40.TabIndex = 82
        Me.SwRadioButton40.Text = "Same"
        Me.SwRadioButton40.UseVisualStyleBackColor = False
        Me.SwRadioButton40.ZCheckedColor = Nothing
        Me.SwRadioButton40.ZColumnName = "assmnt_sacrum"
        Me.SwRadioButton40.ZControlId = 0
        Me.SwRadioButton40.ZDatabaseValue = "Same"
        Me.SwRadioButton40.ZFamily = 0
        Me.SwRadioButton40.ZIsKey = False
        Me.SwRadioButton40.ZSaveValue = ""
        Me.SwRadioButton40.ZTableName = Nothing
        '
        'pnlLumbar
        '
        Me.pnlLumbar.BackColor = System.Drawing.Color.Transparent
        Me.pnlLumbar.Controls.Add(Me.SwRadioButton35)
        Me.pnlLumbar.Controls.Add(Me.SwRadioButton36)
        Me.pnlLumbar.Controls.Add(Me.SwRadioButton37)
        Me.pnlLumbar.Location = New System.Drawing.Point(184, 120)
        Me.pnlLumbar.Name = "pnlLumbar"
        Me.pnlLumbar.Size = New System.Drawing.Size(296, 32)
        Me.pnlLumbar.TabIndex = 167
        Me.pnlLumbar.ZColumnName = ""
        Me.pnlLumbar.ZPanelType = melralin.Solutions.swWindowControls.swPanel.PANEL_TYPE.AUTO_POPULATE_ALL
        '
        'SwRadioButton35
        '
        Me.SwRadioButton35.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton35.Location = New System.Drawing.Point(216, 0)
        Me.SwRadioButton35.Name = "SwRadioButton35"
        Me.SwRadioButton35.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton35.TabIndex = 79
        Me.SwRadioButton35.Text = "Worse"
        Me.SwRadioButton35.UseVisualStyleBackColor = False
        Me.SwRadioButton35.ZCheckedColor = Nothing
        Me.SwRadioButton35.ZColumnName = "assmnt_lumbar"
        Me.SwRadioButton35.ZControlId = 0
        Me.SwRadioButton35.ZDatabaseValue = "Worse"
        Me.SwRadioButton35.ZFamily = 0
        Me.SwRadioButton35.ZIsKey = False
        Me.SwRadioButton35.ZSaveValue = ""
        Me.SwRadioButton35.ZTableName = Nothing
        '
        'SwRadioButton36
        '
        Me.SwRadioButton36.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton36.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton36.Name = "SwRadioButton36"
        Me.SwRadioButton36.Size = New System.Drawing.Size(104, 32)
        Me.SwRadioButton36.TabIndex = 77
        Me.SwRadioButton36.Text = "Better"
        Me.SwRadioButton36.UseVisualStyleBackColor = False
        Me.SwRadioButton36.ZCheckedColor = Nothing
        Me.SwRadioButton36.ZColumnName = "assmnt_lumbar"
        Me.SwRadioButton36.ZControlId = 0
        Me.SwRadioButton36.ZDatabaseValue = "Better"
        Me.SwRadioButton36.ZFamily = 1
        Me.SwRadioButton36.ZIsKey = False
        Me.SwRadioButton36.ZSaveValue = ""
        Me.SwRadioButton36.ZTableName = Nothing
        '
        'SwRadioButton37
        '
        Me.SwRadioButton37.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton37.Location = New System.Drawing.Point(104, 0)
        Me.SwRadioButton37.Name = "SwRadioButton37"
        Me.SwRadioButton37.Size = New System.Drawing.Size(112, 32)
        Me.SwRadioButton37.TabIndex = 78
        Me.SwRadioButton37.Text = "Same"
        Me.SwRadioButton37.UseVisualStyleBackColor = False
        Me.SwRadioButton37.ZCheckedColor = Nothing
        Me.SwRadioButton37.ZColumnName = "assmnt_lumbar"
        Me.SwRadioButton37.ZControlId = 0
        Me.SwRadioButton37.ZDatabaseValue = "Same"
        Me.SwRadioButton37.ZFamily = 0
        Me.SwRadioButton37.ZIsKey = False
        Me.SwRadioButton37.ZSaveValue = ""
        Me.SwRadioButton37.ZTableName = Nothing
        '
        'pnlThoracic
        '
        Me.pnlThoracic.BackColor = System.Drawing.Color.Transparent
        Me.pnlThoracic.Controls.Add(Me.SwRadioButton32)
        Me.pnlThoracic.Controls.Add(Me.SwRadioButton33)
        Me.pnlThoracic.Controls.Add(Me.SwRadioButton34)
        Me.pnlThoracic.Location = New System.Drawing.Point(184, 96)
        Me.pnlThoracic.Name = "pnlThoracic"
        Me.pnlThoracic.Size = New System.Drawing.Size(296, 32)
        Me.pnlThoracic.TabIndex = 166
        Me.pnlThoracic.ZColumnName = ""
        Me.pnlThoracic.ZPanelType = melralin.Solutions.swWindowControls.swPanel.PANEL_TYPE.AUTO_POPULATE_ALL
        '
        'SwRadioButton32
        '
        Me.SwRadioButton32.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton32.Location = New System.Drawing.Point(216, 0)
        Me.SwRadioButton32.Name = "SwRadioButton32"
        Me.SwRadioButton32.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton32.TabIndex = 75
        Me.SwRadioButton32.Text = "Worse"
        Me.SwRadioButton32.UseVisualStyleBackColor = False
        Me.SwRadioButton32.ZCheckedColor = Nothing
        Me.SwRadioButton32.ZColumnName = "assmnt_thoracic"
        Me.SwRadioButton32.ZControlId = 0
        Me.SwRadioButton32.ZDatabaseValue = "Worse"
        Me.SwRadioButton32.ZFamily = 0
        Me.SwRadioButton32.ZIsKey = False
        Me.SwRadioButton32.ZSaveValue = ""
        Me.SwRadioButton32.ZTableName = Nothing
        '
        'SwRadioButton33
        '
        Me.SwRadioButton33.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton33.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton33.Name = "SwRadioButton33"
        Me.SwRadioButton33.Size = New System.Drawing.Size(104, 32)
        Me.SwRadioButton33.TabIndex = 73
        Me.SwRadioButton33.Text = "Better"
        Me.SwRadioButton33.UseVisualStyleBackColor = False
        Me.SwRadioButton33.ZCheckedColor = Nothing
        Me.SwRadioButton33.ZColumnName = "assmnt_thoracic"
        Me.SwRadioButton33.ZControlId = 0
        Me.SwRadioButton33.ZDatabaseValue = "Better"
        Me.SwRadioButton33.ZFamily = 1
        Me.SwRadioButton33.ZIsKey = False
        Me.SwRadioButton33.ZSaveValue = ""
        Me.SwRadioButton33.ZTableName = Nothing
        '
        'SwRadioButton34
        '
        Me.SwRadioButton34.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton34.Location = New System.Drawing.Point(104, 0)
        Me.SwRadioButton34.Name = "SwRadioButton34"
        Me.SwRadioButton34.Size = New System.Drawing.Size(112, 32)
        Me.SwRadioButton34.TabIndex = 74
        Me.SwRadioButton34.Text = "Same"
        Me.SwRadioButton34.UseVisualStyleBackColor = False
        Me.SwRadioButton34.ZCheckedColor = Nothing
        Me.SwRadioButton34.ZColumnName = "assmnt_thoracic"
        Me.SwRadioButton34.ZControlId = 0
        Me.SwRadioButton34.ZDatabaseValue = "Same"
        Me.SwRadioButton34.ZFamily = 0
        Me.SwRadioButton34.ZIsKey = False
        Me.SwRadioButton34.ZSaveValue = ""
        Me.SwRadioButton34.ZTableName = Nothing
        '
        'pnlCervical
        '
        Me.pnlCervical.BackColor = System.Drawing.Color.Transparent
        Me.pnlCervical.Controls.Add(Me.SwRadioButton29)
        Me.pnlCervical.Controls.Add(Me.SwRadioButton30)
        Me.pnlCervical.Controls.Add(Me.SwRadioButton31)
        Me.pnlCervical.Location = New System.Drawing.Point(184, 72)
        Me.pnlCervical.Name = "pnlCervical"
        Me.pnlCervical.Size = New System.Drawing.Size(296, 32)
        Me.pnlCervical.TabIndex = 165
        Me.pnlCervical.ZColumnName = ""
        Me.pnlCervical.ZPanelType = melralin.Solutions.swWindowControls.swPanel.PANEL_TYPE.AUTO_POPULATE_ALL
        '
        'SwRadioButton29
        '
        Me.SwRadioButton29.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton29.Location = New System.Drawing.Point(216, 0)
        Me.SwRadioButton29.Name = "SwRadioButton29"
        Me.SwRadioButton29.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton29.TabIndex = 71
        Me.SwRadioButton29.Text = "Worse"
        Me.SwRadioButton29.UseVisualStyleBackColor = False
        Me.SwRadioButton29.ZCheckedColor = Nothing
        Me.SwRadioButton29.ZColumnName = "assmnt_cervical"
        Me.SwRadioButton29.ZControlId = 0
        Me.SwRadioButton29.ZDatabaseValue = "Worse"
        Me.SwRadioButton29.ZFamily = 0
        Me.SwRadioButton29.ZIsKey = False
        Me.SwRadioButton29.ZSaveValue = ""
        Me.SwRadioButton29.ZTableName = Nothing
        '
        'SwRadioButton30
        '
        Me.SwRadioButton30.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton30.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton30.Name = "SwRadioButton30"
        Me.SwRadioButton30.Size = New System.Drawing.Size(104, 32)
        Me.SwRadioButton30.TabIndex = 69
        Me.SwRadioButton30.Text = "Better"
        Me.SwRadioButton30.UseVisualStyleBackColor = False
        Me.SwRadioButton30.ZCheckedColor = Nothing
        Me.SwRadioButton30.ZColumnName = "assmnt_cervical"
        Me.SwRadioButton30.ZControlId = 0
        Me.SwRadioButton30.ZDatabaseValue = "Better"
        Me.SwRadioButton30.ZFamily = 1
        Me.SwRadioButton30.ZIsKey = False
        Me.SwRadioButton30.ZSaveValue = ""
        Me.SwRadioButton30.ZTableName = Nothing
        '
        'SwRadioButton31
        '
        Me.SwRadioButton31.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton31.Location = New System.Drawing.Point(104, 0)
        Me.SwRadioButton31.Name = "SwRadioButton31"
        Me.SwRadioButton31.Size = New System.Drawing.Size(112, 32)
        Me.SwRadioButton31.TabIndex = 70
        Me.SwRadioButton31.Text = "Same"
        Me.SwRadioButton31.UseVisualStyleBackColor = False
        Me.SwRadioButton31.ZCheckedColor = Nothing
        Me.SwRadioButton31.ZColumnName = "assmnt_cervical"
        Me.SwRadioButton31.ZControlId = 0
        Me.SwRadioButton31.ZDatabaseValue = "Same"
        Me.SwRadioButton31.ZFamily = 0
        Me.SwRadioButton31.ZIsKey = False
        Me.SwRadioButton31.ZSaveValue = ""
        Me.SwRadioButton31.ZTableName = Nothing
        '
        'lblCervical
        '
        Me.lblCervical.BackColor = System.Drawing.Color.Transparent
        Me.lblCervical.Location = New System.Drawing.Point(8, 72)
        Me.lblCervical.Name = "lblCervical"
        Me.lblCervical.Size = New System.Drawing.Size(96, 30)
        Me.lblCervical.TabIndex = 160
        Me.lblCervical.Text = "Cervical:"
        Me.lblCervical.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCervical.ZControlId = 0
        '
        'SwPanel1
        '
        Me.SwPanel1.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel1.Controls.Add(Me.Panel1)
        Me.SwPanel1.Controls.Add(Me.Panel2)
        Me.SwPanel1.Location = New System.Drawing.Point(96, 0)
        Me.SwPanel1.Name = "SwPanel1"
        Me.SwPanel1.Size = New System.Drawing.Size(472, 64)
        Me.SwPanel1.TabIndex = 170
        Me.SwPanel1.ZColumnName = ""
        Me.SwPanel1.ZPanelType = melralin.Solutions.swWindowControls.swPanel.PANEL_TYPE.MANUAL
        '
        'lblWrist
        '
        Me.lblWrist.BackColor = System.Drawing.Color.Transparent
        Me.lblWrist.Location = New System.Drawing.Point(8, 240)
        Me.lblWrist.Name = "lblWrist"
        Me.lblWrist.Size = New System.Drawing.Size(96, 30)
        Me.lblWrist.TabIndex = 173
        Me.lblWrist.Text = "Wrist:"
        Me.lblWrist.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblWrist.ZControlId = 0
        '
        'lblElbow
        '
        Me.lblElbow.BackColor = System.Drawing.Color.Transparent
        Me.lblElbow.Location = New System.Drawing.Point(8, 216)
        Me.lblElbow.Name = "lblElbow"
        Me.lblElbow.Size = New System.Drawing.Size(96, 30)
        Me.lblElbow.TabIndex = 172
        Me.lblElbow.Text = "Elbow:"
        Me.lblElbow.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblElbow.ZControlId = 0
        '
        'lblShoulder
        '
        Me.lblShoulder.BackColor = System.Drawing.Color.Transparent
        Me.lblShoulder.Location = New System.Drawing.Point(8, 192)
        Me.lblShoulder.Name = "lblShoulder"
        Me.lblShoulder.Size = New System.Drawing.Size(96, 30)
        Me.lblShoulder.TabIndex = 171
        Me.lblShoulder.Text = "Shoulder:"
        Me.lblShoulder.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblShoulder.ZControlId = 0
        '
        'pnlWrist
        '
        Me.pnlWrist.BackColor = System.Drawing.Color.Transparent
        Me.pnlWrist.Controls.Add(Me.SwRadioButton1)
        Me.pnlWrist.Controls.Add(Me.SwRadioButton2)
        Me.pnlWrist.Controls.Add(Me.SwRadioButton3)
        Me.pnlWrist.Location = New System.Drawing.Point(184, 240)
        Me.pnlWrist.Name = "pnlWrist"
        Me.pnlWrist.Size = New System.Drawing.Size(296, 32)
        Me.pnlWrist.TabIndex = 176
        Me.pnlWrist.ZColumnName = ""
        Me.pnlWrist.ZPanelType = melralin.Solutions.swWindowControls.swPanel.PANEL_TYPE.AUTO_POPULATE_ALL
        '
        'SwRadioButton1
        '
        Me.SwRadioButton1.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton1.Location = New System.Drawing.Point(216, 0)
        Me.SwRadioButton1.Name = "SwRadioButton1"
        Me.SwRadioButton1.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton1.TabIndex = 87
        Me.SwRadioButton1.Text = "Worse"
        Me.SwRadioButton1.UseVisualStyleBackColor = False
        Me.SwRadioButton1.ZCheckedColor = Nothing
        Me.SwRadioButton1.ZColumnName = "assmnt_wrist"
        Me.SwRadioButton1.ZControlId = 0
        Me.SwRadioButton1.ZDatabaseValue = "Worse"
        Me.SwRadioButton1.ZFamily = 0
        Me.SwRadioButton1.ZIsKey = False
        Me.SwRadioButton1.ZSaveValue = ""
        Me.SwRadioButton1.ZTableName = Nothing
        '
        'SwRadioButton2
        '
        Me.SwRadioButton2.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton2.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton2.Name = "SwRadioButton2"
        Me.SwRadioButton2.Size = New System.Drawing.Size(104, 32)
        Me.SwRadioButton2.TabIndex = 85
        Me.SwRadioButton2.Text = "Better"
        Me.SwRadioButton2.UseVisualStyleBackColor = False
        Me.SwRadioButton2.ZCheckedColor = Nothing
        Me.SwRadioButton2.ZColumnName = "assmnt_wrist"
        Me.SwRadioButton2.ZControlId = 0
        Me.SwRadioButton2.ZDatabaseValue = "Better"
        Me.SwRadioButton2.ZFamily = 1
        Me.SwRadioButton2.ZIsKey = False
        Me.SwRadioButton2.ZSaveValue = ""
        Me.SwRadioButton2.ZTableName = Nothing
        '
        'SwRadioButton3
        '
        Me.SwRadioButton3.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton3.Location = New System.Drawing.Point(104, 0)
        Me.SwRadioButton3.Name = "SwRadioButton3"
        Me.SwRadioButton3.Size = New System.Drawing.Size(112, 32)
        Me.SwRadioButton3.TabIndex = 86
        Me.SwRadioButton3.Text = "Same"
        Me.SwRadioButton3.UseVisualStyleBackColor = False
        Me.SwRadioButton3.ZCheckedColor = Nothing
        Me.SwRadioButton3.ZColumnName = "assmnt_wrist"
        Me.SwRadioButton3.ZControlId = 0
        Me.SwRadioButton3.ZDatabaseValue = "Same"
        Me.SwRadioButton3.ZFamily = 0
        Me.SwRadioButton3.ZIsKey = False
        Me.SwRadioButton3.ZSaveValue = ""
        Me.SwRadioButton3.ZTableName = Nothing
        '
        'pnlElbow
        '
        Me.pnlElbow.BackColor = System.Drawing.Color.Transparent
        Me.pnlElbow.Controls.Add(Me.SwRadioButton4)
        Me.pnlElbow.Controls.Add(Me.SwRadioButton5)
        Me.pnlElbow.Controls.Add(Me.SwRadioButton6)
        Me.pnlElbow.Location = New System.Drawing.Point(184, 216)
        Me.pnlElbow.Name = "pnlElbow"
        Me.pnlElbow.Size = New System.Drawing.Size(296, 32)
        Me.pnlElbow.TabIndex = 175
        Me.pnlElbow.ZColumnName = ""
        Me.pnlElbow.ZPanelType = melralin.Solutions.swWindowControls.swPanel.PANEL_TYPE.AUTO_POPULATE_ALL
        '
        'SwRadioButton4
        '
        Me.SwRadioButton4.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton4.Location = New System.Drawing.Point(216, 0)
        Me.SwRadioButton4.Name = "SwRadioButton4"
        Me.SwRadioButton4.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton4.TabIndex = 83
        Me.SwRadioButton4.Text = "Worse"
        Me.SwRadioButton4.UseVisualStyleBackColor = False
        Me.SwRadioButton4.ZCheckedColor = Nothing
        Me.SwRadioButton4.ZColumnName = "assmnt_elbow"
        Me.SwRadioButton4.ZControlId = 0
        Me.SwRadioButton4.ZDatabaseValue = "Worse"
        Me.SwRadioButton4.ZFamily = 0
        Me.SwRadioButton4.ZIsKey = False
        Me.SwRadioButton4.ZSaveValue = ""
        Me.SwRadioButton4.ZTableName = Nothing
        '
        'SwRadioButton5
        '
        Me.SwRadioButton5.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton5.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton5.Name = "SwRadioButton5"
        Me.SwRadioButton5.Size = New System.Drawing.Size(104, 32)
        Me.SwRadioButton5.TabIndex = 81
        Me.SwRadioButton5.Text = "Better"
        Me.SwRadioButton5.UseVisualStyleBackColor = False
        Me.SwRadioButton5.ZCheckedColor = Nothing
        Me.SwRadioButton5.ZColumnName = "assmnt_elbow"
        Me.SwRadioButton5.ZControlId = 0
        Me.SwRadioButton5.ZDatabaseValue = "Better"
        Me.SwRadioButton5.ZFamily = 1
        Me.SwRadioButton5.ZIsKey = False
        Me.SwRadioButton5.ZSaveValue = ""
        Me.SwRadioButton5.ZTableName = Nothing
        '
        'SwRadioButton6
        '
        Me.SwRadioButton6.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton6.Location = New System.Drawing.Point(104, 0)
        Me.SwRadioButton6.Name = "SwRadioButton6"
        Me.SwRadioButton6.Size = New System.Drawing.Size(112, 32)
        Me.SwRadioButton6.TabIndex = 82
        Me.SwRadioButton6.Text = "Same"
        Me.SwRadioButton6.UseVisualStyleBackColor = False
        Me.SwRadioButton6.ZCheckedColor = Nothing
        Me.SwRadioButton6.ZColumnName = "assmnt_elbow"
        Me.SwRadioButton6.ZControlId = 0
        Me.SwRadioButton6.ZDatabaseValue = "Same"
        Me.SwRadioButton6.ZFamily = 0
        Me.SwRadioButton6.ZIsKey = False
        Me.SwRadioButton6.ZSaveValue = ""
        Me.SwRadioButton6.ZTableName = Nothing
        '
        'pnlShoulder
        '
        Me.pnlShoulder.BackColor = System.Drawing.Color.Transparent
        Me.pnlShoulder.Controls.Add(Me.SwRadioButton7)
        Me.pnlShoulder.Controls.Add(Me.SwRadioButton8)
        Me.pnlShoulder.Controls.Add(Me.SwRadioButton9)
        Me.pnlShoulder.Location = New System.Drawing.Point(184, 192)
        Me.pnlShoulder.Name = "pnlShoulder"
        Me.pnlShoulder.Size = New System.Drawing.Size(296, 32)
        Me.pnlShoulder.TabIndex = 174
        Me.pnlShoulder.ZColumnName = ""
        Me.pnlShoulder.ZPanelType = melralin.Solutions.swWindowControls.swPanel.PANEL_TYPE.AUTO_POPULATE_ALL
        '
        'SwRadioButton7
        '
        Me.SwRadioButton7.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton7.Location = New System.Drawing.Point(216, 0)
        Me.SwRadioButton7.Name = "SwRadioButton7"
        Me.SwRadioButton7.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton7.TabIndex = 79
        Me.SwRadioButton7.Text = "Worse"
        Me.SwRadioButton7.UseVisualStyleBackColor = False
        Me.SwRadioButton7.ZCheckedColor = Nothing
        Me.SwRadioButton7.ZColumnName = "assmnt_shoulder"
        Me.SwRadioButton7.ZControlId = 0
        Me.SwRadioButton7.ZDatabaseValue = "Worse"
        Me.SwRadioButton7.ZFamily = 0
        Me.SwRadioButton7.ZIsKey = False
        Me.SwRadioButton7.ZSaveValue = ""
        Me.SwRadioButton7.ZTableName = Nothing
        '
        'SwRadioButton8
        '
        Me.SwRadioButton8.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton8.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton8.Name = "SwRadioButton8"
        Me.SwRadioButton8.Size = New System.Drawing.Size(104, 32)
        Me.SwRadioButton8.TabIndex = 77
        Me.SwRadioButton8.Text = "Better"
        Me.SwRadioButton8.UseVisualStyleBackColor = False
        Me.SwRadioButton8.ZCheckedColor = Nothing
        Me.SwRadioButton8.ZColumnName = "assmnt_shoulder"
        Me.SwRadioButton8.ZControlId = 0
        Me.SwRadioButton8.ZDatabaseValue = "Better"
        Me.SwRadioButton8.ZFamily = 1
        Me.SwRadioButton8.ZIsKey = False
        Me.SwRadioButton8.ZSaveValue = ""
        Me.SwRadioButton8.ZTableName = Nothing
        '
        'SwRadioButton9
        '
        Me.SwRadioButton9.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton9.Location = New System.Drawing.Point(104, 0)
        Me.SwRadioButton9.Name = "SwRadioButton9"
        Me.SwRadioButton9.Size = New System.Drawing.Size(112, 32)
        Me.SwRadioButton9.TabIndex = 78
        Me.SwRadioButton9.Text = "Same"
        Me.SwRadioButton9.UseVisualStyleBackColor = False
        Me.SwRadioButton9.ZCheckedColor = Nothing
        Me.SwRadioButton9.ZColumnName = "assmnt_shoulder"
        Me.SwRadioButton9.ZControlId = 0
        Me.SwRadioButton9.ZDatabaseValue = "Same"
        Me.SwRadioButton9.ZFamily = 0
        Me.SwRadioButton9.ZIsKey = False
        Me.SwRadioButton9.ZSaveValue = ""
        Me.SwRadioButton9.ZTableName = Nothing
        '
        'lblFoot
        '
        Me.lblFoot.BackColor = System.Drawing.Color.Transparent
        Me.lblFoot.Location = New System.Drawing.Point(8, 288)
        Me.lblFoot.Name = "lblFoot"
        Me.lblFoot.Size = New System.Drawing.Size(96, 30)
        Me.lblFoot.TabIndex = 178
        Me.lblFoot.Text = "Foot:"
        Me.lblFoot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFoot.ZControlId = 0
        '
        'lblKnee
        '
        Me.lblKnee.BackColor = System.Drawing.Color.Transparent
        Me.lblKnee.Location = New System.Drawing.Point(8, 264)
        Me.lblKnee.Name = "lblKnee"
        Me.lblKnee.Size = New System.Drawing.Size(96, 30)
        Me.lblKnee.TabIndex = 177
        Me.lblKnee.Text = "Knee:"
        Me.lblKnee.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblKnee.ZControlId = 0
        '
        'pnlFoot
        '
        Me.pnlFoot.BackColor = System.Drawing.Color.Transparent
        Me.pnlFoot.Controls.Add(Me.SwRadioButton10)
        Me.pnlFoot.Controls.Add(Me.SwRadioButton11)
        Me.pnlFoot.Controls.Add(Me.SwRadioButton12)
        Me.pnlFoot.Location = New System.Drawing.Point(184, 288)
        Me.pnlFoot.Name = "pnlFoot"
        Me.pnlFoot.Size = New System.Drawing.Size(296, 32)
        Me.pnlFoot.TabIndex = 180
        Me.pnlFoot.ZColumnName = ""
        Me.pnlFoot.ZPanelType = melralin.Solutions.swWindowControls.swPanel.PANEL_TYPE.AUTO_POPULATE_ALL
        '
        'SwRadioButton10
        '
        Me.SwRadioButton10.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton10.Location = New System.Drawing.Point(216, 0)
        Me.SwRadioButton10.Name = "SwRadioButton10"
        Me.SwRadioButton10.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton10.TabIndex = 87
        Me.SwRadioButton10.Text = "Worse"
        Me.SwRadioButton10.UseVisualStyleBackColor = False
        Me.SwRadioButton10.ZCheckedColor = Nothing
        Me.SwRadioButton10.ZColumnName = "assmnt_foot"
        Me.SwRadioButton10.ZControlId = 0
        Me.SwRadioButton10.ZDatabaseValue = "Worse"
        Me.SwRadioButton10.ZFamily = 0
        Me.SwRadioButton10.ZIsKey = False
        Me.SwRadioButton10.ZSaveValue = ""
        Me.SwRadioButton10.ZTableName = Nothing
        '
        'SwRadioButton11
        '
        Me.SwRadioButton11.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton11.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton11.Name = "SwRadioButton11"
        Me.SwRadioButton11.Size = New System.Drawing.Size(104, 32)
        Me.SwRadioButton11.TabIndex = 85
        Me.SwRadioButton11.Text = "Better"
        Me.SwRadioButton11.UseVisualStyleBackColor = False
        Me.SwRadioButton11.ZCheckedColor = Nothing
        Me.SwRadioButton11.ZColumnName = "assmnt_foot"
        Me.SwRadioButton11.ZControlId = 0
        Me.SwRadioButton11.ZDatabaseValue = "Better"
        Me.SwRadioButton11.ZFamily = 1
        Me.SwRadioButton11.ZIsKey = False
        Me.SwRadioButton11.ZSaveValue = ""
        Me.SwRadioButton11.ZTableName = Nothing
        '
        'SwRadioButton12
        '
        Me.SwRadioButton12.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton12.Location = New System.Drawing.Point(104, 0)
        Me.SwRadioButton12.Name = "SwRadioButton12"
        Me.SwRadioButton12.Size = New System.Drawing.Size(112, 32)
        Me.SwRadioButton12.TabIndex = 86
        Me.SwRadioButton12.Text = "Same"
        Me.SwRadioButton12.UseVisualStyleBackColor = False
        Me.SwRadioButton12.ZCheckedColor = Nothing
        Me.SwRadioButton12.ZColumnName = "assmnt_foot"
        Me.SwRadioButton12.ZControlId = 0
        Me.SwRadioButton12.ZDatabaseValue = "Same"
        Me.SwRadioButton12.ZFamily = 0
        Me.SwRadioButton12.ZIsKey = False
        Me.SwRadioButton12.ZSaveValue = ""
        Me.SwRadioButton12.ZTableName = Nothing
        '
        'pnlKnee
        '
        Me.pnlKnee.BackColor = System.Drawing.Color.Transparent
        Me.pnlKnee.Controls.Add(Me.SwRadioButton13)
        Me.pnlKnee.Controls.Add(Me.SwRadioButton14)
        Me.pnlKnee.Controls.Add(Me.SwRadioButton15)
        Me.pnlKnee.Location = New System.Drawing.Point(184, 264)
        Me.pnlKnee.Name = "pnlKnee"
        Me.pnlKnee.Size = New System.Drawing.Size(296, 32)
        Me.pnlKnee.TabIndex = 179
        Me.pnlKnee.ZColumnName = ""
        Me.pnlKnee.ZPanelType = melralin.Solutions.swWindowControls.swPanel.PANEL_TYPE.AUTO_POPULATE_ALL
        '
        'SwRadioButton13
        '
        Me.SwRadioButton13.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton13.Location = New System.Drawing.Point(216, 0)
        Me.SwRadioButton13.Name = "SwRadioButton13"
        Me.SwRadioButton13.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton13.TabIndex = 83
        Me.SwRadioButton13.Text = "Worse"
        Me.SwRadioButton13.UseVisualStyleBackColor = False
        Me.SwRadioButton13.ZCheckedColor = Nothing
        Me.SwRadioButton13.ZColumnName = "assmnt_knee"
        Me.SwRadioButton13.ZControlId = 0
        Me.SwRadioButton13.ZDatabaseValue = "Worse"
        Me.SwRadioButton13.ZFamily = 0
        Me.SwRadioButton13.ZIsKey = False
        Me.SwRadioButton13.ZSaveValue = ""
        Me.SwRadioButton13.ZTableName = Nothing
        '
        'SwRadioButton14
        '
        Me.SwRadioButton14.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton14.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton14.Name = "SwRadioButton14"
        Me.SwRadioButton14.Size = New System.Drawing.Size(104, 32)
        Me.SwRadioButton14.TabIndex = 81
        Me.SwRadioButton14.Text = "Better"
        Me.SwRadioButton14.UseVisualStyleBackColor = False
        Me.SwRadioButton14.ZCheckedColor = Nothing
        Me.SwRadioButton14.ZColumnName = "assmnt_knee"
        Me.SwRadioButton14.ZControlId = 0
        Me.SwRadioButton14.ZDatabaseValue = "Better"
        Me.SwRadioButton14.ZFamily = 1
        Me.SwRadioButton14.ZIsKey = False
        Me.SwRadioButton14.ZSaveValue = ""
        Me.SwRadioButton14.ZTableName = Nothing
        '
        'SwRadioButton15
        '
        Me.SwRadioButton15.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton15.Location = New System.Drawing.Point(104, 0)
        Me.SwRadioButton15.Name = "SwRadioButton15"
        Me.SwRadioButton15.Size = New System.Drawing.Size(112, 32)
        Me.SwRadioButton15.TabIndex = 82
        Me.SwRadioButton15.Text = "Same"
        Me.SwRadioButton15.UseVisualStyleBackColor = False
        Me.SwRadioButton15.ZCheckedColor = Nothing
        Me.SwRadioButton15.ZColumnName = "assmnt_knee"
        Me.SwRadioButton15.ZControlId = 0
        Me.SwRadioButton15.ZDatabaseValue = "Same"
        Me.SwRadioButton15.ZFamily = 0
        Me.SwRadioButton15.ZIsKey = False
    End Sub

End Class
