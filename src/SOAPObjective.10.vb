Partial Public Class SOAPObjective
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart13()
        '
        'SwLabel54
        '
        Me.SwLabel54.Location = New System.Drawing.Point(30, 91)
        Me.SwLabel54.Name = "SwLabel54"
        Me.SwLabel54.Size = New System.Drawing.Size(112, 23)
        Me.SwLabel54.TabIndex = 53
        Me.SwLabel54.Text = "Supraspinatus:"
        Me.SwLabel54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel54.ZControlId = 0
        '
        'SwCycleButton57
        '
        Me.SwCycleButton57.ButtonType = 1
        Me.SwCycleButton57.Location = New System.Drawing.Point(438, 283)
        Me.SwCycleButton57.Name = "SwCycleButton57"
        Me.SwCycleButton57.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton57.TabIndex = 339
        Me.SwCycleButton57.Text = "Grade ?"
        Me.SwCycleButton57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton57.ZColumnName = "tenshocor_det"
        Me.SwCycleButton57.ZDatabaseValue = ""
        '
        'SwLabel53
        '
        Me.SwLabel53.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel53.Location = New System.Drawing.Point(30, 123)
        Me.SwLabel53.Name = "SwLabel53"
        Me.SwLabel53.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel53.TabIndex = 52
        Me.SwLabel53.Text = "Infraspinatus:"
        Me.SwLabel53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel53.ZControlId = 0
        '
        'SwCycleButton45
        '
        Me.SwCycleButton45.ButtonType = 1
        Me.SwCycleButton45.Location = New System.Drawing.Point(438, 251)
        Me.SwCycleButton45.Name = "SwCycleButton45"
        Me.SwCycleButton45.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton45.TabIndex = 337
        Me.SwCycleButton45.Text = "Grade ?"
        Me.SwCycleButton45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton45.ZColumnName = "tenshoacr_det"
        Me.SwCycleButton45.ZDatabaseValue = ""
        '
        'SwLabel52
        '
        Me.SwLabel52.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel52.Location = New System.Drawing.Point(30, 155)
        Me.SwLabel52.Name = "SwLabel52"
        Me.SwLabel52.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel52.TabIndex = 51
        Me.SwLabel52.Text = "Deltoid:"
        Me.SwLabel52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel52.ZControlId = 0
        '
        'SwCycleButton47
        '
        Me.SwCycleButton47.ButtonType = 1
        Me.SwCycleButton47.Location = New System.Drawing.Point(438, 219)
        Me.SwCycleButton47.Name = "SwCycleButton47"
        Me.SwCycleButton47.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton47.TabIndex = 335
        Me.SwCycleButton47.Text = "Grade ?"
        Me.SwCycleButton47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton47.ZColumnName = "tenshobic_det"
        Me.SwCycleButton47.ZDatabaseValue = ""
        '
        'SwLabel51
        '
        Me.SwLabel51.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel51.Location = New System.Drawing.Point(30, 187)
        Me.SwLabel51.Name = "SwLabel51"
        Me.SwLabel51.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel51.TabIndex = 50
        Me.SwLabel51.Text = "A/C Joint:"
        Me.SwLabel51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel51.ZControlId = 0
        '
        'SwCycleButton49
        '
        Me.SwCycleButton49.ButtonType = 1
        Me.SwCycleButton49.Location = New System.Drawing.Point(438, 187)
        Me.SwCycleButton49.Name = "SwCycleButton49"
        Me.SwCycleButton49.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton49.TabIndex = 333
        Me.SwCycleButton49.Text = "Grade ?"
        Me.SwCycleButton49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton49.ZColumnName = "tenshoacj_det"
        Me.SwCycleButton49.ZDatabaseValue = ""
        '
        'SwLabel50
        '
        Me.SwLabel50.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel50.Location = New System.Drawing.Point(30, 219)
        Me.SwLabel50.Name = "SwLabel50"
        Me.SwLabel50.Size = New System.Drawing.Size(128, 23)
        Me.SwLabel50.TabIndex = 49
        Me.SwLabel50.Text = "Bicipital/Tendon:"
        Me.SwLabel50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel50.ZControlId = 0
        '
        'SwCycleButton51
        '
        Me.SwCycleButton51.ButtonType = 1
        Me.SwCycleButton51.Location = New System.Drawing.Point(438, 155)
        Me.SwCycleButton51.Name = "SwCycleButton51"
        Me.SwCycleButton51.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton51.TabIndex = 331
        Me.SwCycleButton51.Text = "Grade ?"
        Me.SwCycleButton51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton51.ZColumnName = "tenshodel_det"
        Me.SwCycleButton51.ZDatabaseValue = ""
        '
        'SwLabel49
        '
        Me.SwLabel49.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel49.Location = New System.Drawing.Point(30, 59)
        Me.SwLabel49.Name = "SwLabel49"
        Me.SwLabel49.Size = New System.Drawing.Size(136, 23)
        Me.SwLabel49.TabIndex = 72
        Me.SwLabel49.Text = "Teres Minor:"
        Me.SwLabel49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel49.ZControlId = 0
        '
        'SwCycleButton33
        '
        Me.SwCycleButton33.ButtonType = 1
        Me.SwCycleButton33.Location = New System.Drawing.Point(438, 123)
        Me.SwCycleButton33.Name = "SwCycleButton33"
        Me.SwCycleButton33.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton33.TabIndex = 329
        Me.SwCycleButton33.Text = "Grade ?"
        Me.SwCycleButton33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton33.ZColumnName = "tenshoinf_det"
        Me.SwCycleButton33.ZDatabaseValue = ""
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Transparent
        Me.Panel9.Controls.Add(Me.SwRadioButton118)
        Me.Panel9.Controls.Add(Me.SwRadioButton119)
        Me.Panel9.Controls.Add(Me.SwRadioButton120)
        Me.Panel9.Location = New System.Drawing.Point(198, 251)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(224, 24)
        Me.Panel9.TabIndex = 67
        Me.Panel9.ZColumnName = ""
        Me.Panel9.ZPanelType = swWindowControls.swPanel.Type.RadioButtons
        '
        'SwRadioButton118
        '
        Me.SwRadioButton118.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton118.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton118.Name = "SwRadioButton118"
        Me.SwRadioButton118.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton118.TabIndex = 12
        Me.SwRadioButton118.Text = "Left"
        Me.SwRadioButton118.UseVisualStyleBackColor = False
        Me.SwRadioButton118.ZCheckedColor = 0
        Me.SwRadioButton118.ZColumnName = "tenshoacr"
        Me.SwRadioButton118.ZControlId = 0
        Me.SwRadioButton118.ZDatabaseValue = Nothing
        Me.SwRadioButton118.ZFamily = 1
        Me.SwRadioButton118.ZIsKey = False
        Me.SwRadioButton118.ZSaveValue = Nothing
        Me.SwRadioButton118.ZTableName = Nothing
        '
        'SwRadioButton119
        '
        Me.SwRadioButton119.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton119.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton119.Name = "SwRadioButton119"
        Me.SwRadioButton119.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton119.TabIndex = 14
        Me.SwRadioButton119.Text = "Both"
        Me.SwRadioButton119.UseVisualStyleBackColor = False
        Me.SwRadioButton119.ZCheckedColor = 0
        Me.SwRadioButton119.ZColumnName = "tenshoacr"
        Me.SwRadioButton119.ZControlId = 0
        Me.SwRadioButton119.ZDatabaseValue = Nothing
        Me.SwRadioButton119.ZFamily = 0
        Me.SwRadioButton119.ZIsKey = False
        Me.SwRadioButton119.ZSaveValue = Nothing
        Me.SwRadioButton119.ZTableName = Nothing
        '
        'SwRadioButton120
        '
        Me.SwRadioButton120.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton120.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton120.Name = "SwRadioButton120"
        Me.SwRadioButton120.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton120.TabIndex = 13
        Me.SwRadioButton120.Text = "Right"
        Me.SwRadioButton120.UseVisualStyleBackColor = False
        Me.SwRadioButton120.ZCheckedColor = 0
        Me.SwRadioButton120.ZColumnName = "tenshoacr"
        Me.SwRadioButton120.ZControlId = 0
        Me.SwRadioButton120.ZDatabaseValue = Nothing
        Me.SwRadioButton120.ZFamily = 0
        Me.SwRadioButton120.ZIsKey = False
        Me.SwRadioButton120.ZSaveValue = Nothing
        Me.SwRadioButton120.ZTableName = Nothing
        '
        'SwCycleButton35
        '
        Me.SwCycleButton35.ButtonType = 1
        Me.SwCycleButton35.Location = New System.Drawing.Point(438, 91)
        Me.SwCycleButton35.Name = "SwCycleButton35"
        Me.SwCycleButton35.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton35.TabIndex = 327
        Me.SwCycleButton35.Text = "Grade ?"
        Me.SwCycleButton35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton35.ZColumnName = "tenshosup_det"
        Me.SwCycleButton35.ZDatabaseValue = ""
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.Color.Transparent
        Me.Panel21.Controls.Add(Me.SwRadioButton115)
        Me.Panel21.Controls.Add(Me.SwRadioButton116)
        Me.Panel21.Controls.Add(Me.SwRadioButton117)
        Me.Panel21.Location = New System.Drawing.Point(198, 59)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(224, 24)
        Me.Panel21.TabIndex = 73
        Me.Panel21.ZColumnName = ""
        Me.Panel21.ZPanelType = swWindowControls.swPanel.Type.RadioButtons
        '
        'SwRadioButton115
        '
        Me.SwRadioButton115.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton115.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton115.Name = "SwRadioButton115"
        Me.SwRadioButton115.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton115.TabIndex = 12
        Me.SwRadioButton115.Text = "Left"
        Me.SwRadioButton115.UseVisualStyleBackColor = False
        Me.SwRadioButton115.ZCheckedColor = 0
        Me.SwRadioButton115.ZColumnName = "tenshotrm"
        Me.SwRadioButton115.ZControlId = 0
        Me.SwRadioButton115.ZDatabaseValue = Nothing
        Me.SwRadioButton115.ZFamily = 1
        Me.SwRadioButton115.ZIsKey = False
        Me.SwRadioButton115.ZSaveValue = Nothing
        Me.SwRadioButton115.ZTableName = Nothing
        '
        'SwRadioButton116
        '
        Me.SwRadioButton116.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton116.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton116.Name = "SwRadioButton116"
        Me.SwRadioButton116.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton116.TabIndex = 14
        Me.SwRadioButton116.Text = "Both"
        Me.SwRadioButton116.UseVisualStyleBackColor = False
        Me.SwRadioButton116.ZCheckedColor = 0
        Me.SwRadioButton116.ZColumnName = "tenshotrm"
        Me.SwRadioButton116.ZControlId = 0
        Me.SwRadioButton116.ZDatabaseValue = Nothing
        Me.SwRadioButton116.ZFamily = 0
        Me.SwRadioButton116.ZIsKey = False
        Me.SwRadioButton116.ZSaveValue = Nothing
        Me.SwRadioButton116.ZTableName = Nothing
        '
        'SwRadioButton117
        '
        Me.SwRadioButton117.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton117.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton117.Name = "SwRadioButton117"
        Me.SwRadioButton117.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton117.TabIndex = 13
        Me.SwRadioButton117.Text = "Right"
        Me.SwRadioButton117.UseVisualStyleBackColor = False
        Me.SwRadioButton117.ZCheckedColor = 0
        Me.SwRadioButton117.ZColumnName = "tenshotrm"
        Me.SwRadioButton117.ZControlId = 0
        Me.SwRadioButton117.ZDatabaseValue = Nothing
        Me.SwRadioButton117.ZFamily = 0
        Me.SwRadioButton117.ZIsKey = False
        Me.SwRadioButton117.ZSaveValue = Nothing
        Me.SwRadioButton117.ZTableName = Nothing
        '
        'SwCycleButton41
        '
        Me.SwCycleButton41.ButtonType = 1
        Me.SwCycleButton41.Location = New System.Drawing.Point(438, 59)
        Me.SwCycleButton41.Name = "SwCycleButton41"
        Me.SwCycleButton41.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton41.TabIndex = 325
        Me.SwCycleButton41.Text = "Grade ?"
        Me.SwCycleButton41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton41.ZColumnName = "tenshotrm_det"
        Me.SwCycleButton41.ZDatabaseValue = ""
        '
        'SwLabel41
        '
        Me.SwLabel41.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel41.Location = New System.Drawing.Point(30, 283)
        Me.SwLabel41.Name = "SwLabel41"
        Me.SwLabel41.Size = New System.Drawing.Size(136, 23)
        Me.SwLabel41.TabIndex = 70
        Me.SwLabel41.Text = "Coracoid Process:"
        Me.SwLabel41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel41.ZControlId = 0
        '
        'SwCycleButton43
        '
        Me.SwCycleButton43.ButtonType = 1
        Me.SwCycleButton43.Location = New System.Drawing.Point(438, 27)
        Me.SwCycleButton43.Name = "SwCycleButton43"
        Me.SwCycleButton43.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton43.TabIndex = 321
        Me.SwCycleButton43.Text = "Grade ?"
        Me.SwCycleButton43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton43.ZColumnName = "tenshoter_det"
        Me.SwCycleButton43.ZDatabaseValue = ""
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Transparent
        Me.Panel7.Controls.Add(Me.SwRadioButton112)
        Me.Panel7.Controls.Add(Me.SwRadioButton113)
        Me.Panel7.Controls.Add(Me.SwRadioButton114)
        Me.Panel7.Location = New System.Drawing.Point(198, 347)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(224, 24)
        Me.Panel7.TabIndex = 69
        Me.Panel7.ZColumnName = ""
        Me.Panel7.ZPanelType = swWindowControls.swPanel.Type.RadioButtons
        '
        'SwRadioButton112
        '
        Me.SwRadioButton112.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton112.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton112.Name = "SwRadioButton112"
        Me.SwRadioButton112.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton112.TabIndex = 12
        Me.SwRadioButton112.Text = "Left"
        Me.SwRadioButton112.UseVisualStyleBackColor = False
        Me.SwRadioButton112.ZCheckedColor = 0
        Me.SwRadioButton112.ZColumnName = "tenshobig"
        Me.SwRadioButton112.ZControlId = 0
        Me.SwRadioButton112.ZDatabaseValue = Nothing
        Me.SwRadioButton112.ZFamily = 1
        Me.SwRadioButton112.ZIsKey = False
        Me.SwRadioButton112.ZSaveValue = Nothing
        Me.SwRadioButton112.ZTableName = Nothing
        '
        'SwRadioButton113
        '
        Me.SwRadioButton113.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton113.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton113.Name = "SwRadioButton113"
        Me.SwRadioButton113.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton113.TabIndex = 14
        Me.SwRadioButton113.Text = "Both"
        Me.SwRadioButton113.UseVisualStyleBackColor = False
        Me.SwRadioButton113.ZCheckedColor = 0
        Me.SwRadioButton113.ZColumnName = "tenshobig"
        Me.SwRadioButton113.ZControlId = 0
        Me.SwRadioButton113.ZDatabaseValue = Nothing
        Me.SwRadioButton113.ZFamily = 0
        Me.SwRadioButton113.ZIsKey = False
        Me.SwRadioButton113.ZSaveValue = Nothing
        Me.SwRadioButton113.ZTableName = Nothing
        '
        'SwRadioButton114
        '
        Me.SwRadioButton114.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton114.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton114.Name = "SwRadioButton114"
        Me.SwRadioButton114.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton114.TabIndex = 13
        Me.SwRadioButton114.Text = "Right"
        Me.SwRadioButton114.UseVisualStyleBackColor = False
        Me.SwRadioButton114.ZCheckedColor = 0
        Me.SwRadioButton114.ZColumnName = "tenshobig"
        Me.SwRadioButton114.ZControlId = 0
        Me.SwRadioButton114.ZDatabaseValue = Nothing
        Me.SwRadioButton114.ZFamily = 0
        Me.SwRadioButton114.ZIsKey = False
        Me.SwRadioButton114.ZSaveValue = Nothing
        Me.SwRadioButton114.ZTableName = Nothing
        '
        'SwCheckBox30
        '
        Me.SwCheckBox30.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox30.Location = New System.Drawing.Point(398, 379)
        Me.SwCheckBox30.Name = "SwCheckBox30"
        Me.SwCheckBox30.Size = New System.Drawing.Size(88, 24)
        Me.SwCheckBox30.TabIndex = 296
        Me.SwCheckBox30.Text = "Painful?"
        Me.SwCheckBox30.UseVisualStyleBackColor = False
        Me.SwCheckBox30.ZCheckedColor = 0
        Me.SwCheckBox30.ZColumnName = "romshopain"
        Me.SwCheckBox30.ZControlId = 0
        Me.SwCheckBox30.ZDatabaseValue = Nothing
        Me.SwCheckBox30.ZIsKey = False
        Me.SwCheckBox30.ZSaveValue = Nothing
        Me.SwCheckBox30.ZTableName = Nothing
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Transparent
        Me.Panel6.Controls.Add(Me.SwRadioButton109)
        Me.Panel6.Controls.Add(Me.SwRadioButton110)
        Me.Panel6.Controls.Add(Me.SwRadioButton111)
        Me.Panel6.Location = New System.Drawing.Point(198, 155)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(224, 24)
        Me.Panel6.TabIndex = 64
        Me.Panel6.ZColumnName = ""
        Me.Panel6.ZPanelType = swWindowControls.swPanel.Type.RadioButtons
        '
        'SwRadioButton109
        '
        Me.SwRadioButton109.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton109.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton109.Name = "SwRadioButton109"
        Me.SwRadioButton109.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton109.TabIndex = 12
        Me.SwRadioButton109.Text = "Left"
        Me.SwRadioButton109.UseVisualStyleBackColor = False
        Me.SwRadioButton109.ZCheckedColor = 0
        Me.SwRadioButton109.ZColumnName = "tenshodel"
        Me.SwRadioButton109.ZControlId = 0
        Me.SwRadioButton109.ZDatabaseValue = Nothing
        Me.SwRadioButton109.ZFamily = 1
        Me.SwRadioButton109.ZIsKey = False
        Me.SwRadioButton109.ZSaveValue = Nothing
        Me.SwRadioButton109.ZTableName = Nothing
        '
        'SwRadioButton110
        '
        Me.SwRadioButton110.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton110.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton110.Name = "SwRadioButton110"
        Me.SwRadioButton110.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton110.TabIndex = 14
        Me.SwRadioButton110.Text = "Both"
        Me.SwRadioButton110.UseVisualStyleBackColor = False
        Me.SwRadioButton110.ZCheckedColor = 0
        Me.SwRadioButton110.ZColumnName = "tenshodel"
        Me.SwRadioButton110.ZControlId = 0
        Me.SwRadioButton110.ZDatabaseValue = Nothing
        Me.SwRadioButton110.ZFamily = 0
        Me.SwRadioButton110.ZIsKey = False
        Me.SwRadioButton110.ZSaveValue = Nothing
        Me.SwRadioButton110.ZTableName = Nothing
        '
        'SwRadioButton111
        '
        Me.SwRadioButton111.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton111.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton111.Name = "SwRadioButton111"
        Me.SwRadioButton111.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton111.TabIndex = 13
        Me.SwRadioButton111.Text = "Right"
        Me.SwRadioButton111.UseVisualStyleBackColor = False
        Me.SwRadioButton111.ZCheckedColor = 0
        Me.SwRadioButton111.ZColumnName = "tenshodel"
        Me.SwRadioButton111.ZControlId = 0
        Me.SwRadioButton111.ZDatabaseValue = Nothing
        Me.SwRadioButton111.ZFamily = 0
        Me.SwRadioButton111.ZIsKey = False
        Me.SwRadioButton111.ZSaveValue = Nothing
        Me.SwRadioButton111.ZTableName = Nothing
        '
        'SwPanel74
        '
        Me.SwPanel74.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel74.Controls.Add(Me.SwRadioButton253)
        Me.SwPanel74.Controls.Add(Me.SwRadioButton254)
        Me.SwPanel74.Controls.Add(Me.SwRadioButton255)
        Me.SwPanel74.Location = New System.Drawing.Point(102, 379)
        Me.SwPanel74.Name = "SwPanel74"
        Me.SwPanel74.Size = New System.Drawing.Size(272, 24)
        Me.SwPanel74.TabIndex = 295
        Me.SwPanel74.ZColumnName = ""
        Me.SwPanel74.ZPanelType = swWindowControls.swPanel.Type.RadioButtons
        '
        'SwRadioButton253
        '
        Me.SwRadioButton253.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton253.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton253.Name = "SwRadioButton253"
        Me.SwRadioButton253.Size = New System.Drawing.Size(96, 24)
        Me.SwRadioButton253.TabIndex = 12
        Me.SwRadioButton253.Text = "Increased"
        Me.SwRadioButton253.UseVisualStyleBackColor = False
        Me.SwRadioButton253.ZCheckedColor = 0
        Me.SwRadioButton253.ZColumnName = "romsho_status"
        Me.SwRadioButton253.ZControlId = 0
        Me.SwRadioButton253.ZDatabaseValue = Nothing
        Me.SwRadioButton253.ZFamily = 1
        Me.SwRadioButton253.ZIsKey = False
        Me.SwRadioButton253.ZSaveValue = Nothing
        Me.SwRadioButton253.ZTableName = Nothing
        '
        'SwRadioButton254
        '
        Me.SwRadioButton254.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton254.Location = New System.Drawing.Point(208, 0)
        Me.SwRadioButton254.Name = "SwRadioButton254"
        Me.SwRadioButton254.Size = New System.Drawing.Size(76, 24)
        Me.SwRadioButton254.TabIndex = 14
        Me.SwRadioButton254.Text = "Same"
        Me.SwRadioButton254.UseVisualStyleBackColor = False
        Me.SwRadioButton254.ZCheckedColor = 0
        Me.SwRadioButton254.ZColumnName = "romsho_status"
        Me.SwRadioButton254.ZControlId = 0
        Me.SwRadioButton254.ZDatabaseValue = Nothing
        Me.SwRadioButton254.ZFamily = 0
        Me.SwRadioButton254.ZIsKey = False
        Me.SwRadioButton254.ZSaveValue = Nothing
        Me.SwRadioButton254.ZTableName = Nothing
        '
        'SwRadioButton255
        '
        Me.SwRadioButton255.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton255.Location = New System.Drawing.Point(96, 0)
        Me.SwRadioButton255.Name = "SwRadioButton255"
        Me.SwRadioButton255.Size = New System.Drawing.Size(112, 24)
        Me.SwRadioButton255.TabIndex = 13
        Me.SwRadioButton255.Text = "Decreased"
        Me.SwRadioButton255.UseVisualStyleBackColor = False
        Me.SwRadioButton255.ZCheckedColor = 0
        Me.SwRadioButton255.ZColumnName = "romsho_status"
        Me.SwRadioButton255.ZControlId = 0
        Me.SwRadioButton255.ZDatabaseValue = Nothing
        Me.SwRadioButton255.ZFamily = 0
        Me.SwRadioButton255.ZIsKey = False
        Me.SwRadioButton255.ZSaveValue = Nothing
        Me.SwRadioButton255.ZTableName = Nothing
        '
        'SwLabel38
        '
        Me.SwLabel38.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel38.Location = New System.Drawing.Point(30, 347)
        Me.SwLabel38.Name = "SwLabel38"
        Me.SwLabel38.Size = New System.Drawing.Size(128, 23)
        Me.SwLabel38.TabIndex = 58
        Me.SwLabel38.Text = "Bicipital Groove:"
        Me.SwLabel38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel38.ZControlId = 0
        '
        'SwLabel117
        '
        Me.SwLabel117.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel117.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel117.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel117.Location = New System.Drawing.Point(6, 379)
        Me.SwLabel117.Name = "SwLabel117"
        Me.SwLabel117.Size = New System.Drawing.Size(80, 24)
        Me.SwLabel117.TabIndex = 294
        Me.SwLabel117.Text = "ROM:"
        Me.SwLabel117.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel117.ZControlId = 0
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Transparent
        Me.Panel5.Controls.Add(Me.SwRadioButton106)
        Me.Panel5.Controls.Add(Me.SwRadioButton107)
        Me.Panel5.Controls.Add(Me.SwRadioButton108)
        Me.Panel5.Location = New System.Drawing.Point(198, 187)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(224, 24)
        Me.Panel5.TabIndex = 65
        Me.Panel5.ZColumnName = ""
        Me.Panel5.ZPanelType = swWindowControls.swPanel.Type.RadioButtons
        '
        'SwRadioButton106
        '
        Me.SwRadioButton106.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton106.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton106.Name = "SwRadioButton106"
        Me.SwRadioButton106.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton106.TabIndex = 12
        Me.SwRadioButton106.Text = "Left"
        Me.SwRadioButton106.UseVisualStyleBackColor = False
        Me.SwRadioButton106.ZCheckedColor = 0
        Me.SwRadioButton106.ZColumnName = "tenshoacj"
        Me.SwRadioButton106.ZControlId = 0
        Me.SwRadioButton106.ZDatabaseValue = Nothing
        Me.SwRadioButton106.ZFamily = 1
        Me.SwRadioButton106.ZIsKey = False
        Me.SwRadioButton106.ZSaveValue = Nothing
        Me.SwRadioButton106.ZTableName = Nothing
        '
        'SwRadioButton107
        '
        Me.SwRadioButton107.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton107.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton107.Name = "SwRadioButton107"
        Me.SwRadioButton107.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton107.TabIndex = 14
        Me.SwRadioButton107.Text = "Both"
        Me.SwRadioButton107.UseVisualStyleBackColor = False
        Me.SwRadioButton107.ZCheckedColor = 0
        Me.SwRadioButton107.ZColumnName = "tenshoacj"
        Me.SwRadioButton107.ZControlId = 0
        Me.SwRadioButton107.ZDatabaseValue = Nothing
        Me.SwRadioButton107.ZFamily = 0
        Me.SwRadioButton107.ZIsKey = False
        Me.SwRadioButton107.ZSaveValue = Nothing
        Me.SwRadioButton107.ZTableName = Nothing
        '
        'SwRadioButton108
        '
        Me.SwRadioButton108.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton108.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton108.Name = "SwRadioButton108"
        Me.SwRadioButton108.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton108.TabIndex = 13
        Me.SwRadioButton108.Text = "Right"
        Me.SwRadioButton108.UseVisualStyleBackColor = False
        Me.SwRadioButton108.ZCheckedColor = 0
        Me.SwRadioButton108.ZColumnName = "tenshoacj"
        Me.SwRadioButton108.ZControlId = 0
        Me.SwRadioButton108.ZDatabaseValue = Nothing
        Me.SwRadioButton108.ZFamily = 0
        Me.SwRadioButton108.ZIsKey = False
        Me.SwRadioButton108.ZSaveValue = Nothing
        Me.SwRadioButton108.ZTableName = Nothing
        '
        'SwPanel19
        '
        Me.SwPanel19.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel19.Controls.Add(Me.SwRadioButton97)
        Me.SwPanel19.Controls.Add(Me.SwRadioButton98)
        Me.SwPanel19.Controls.Add(Me.SwRadioButton99)
        Me.SwPanel19.Location = New System.Drawing.Point(198, 219)
        Me.SwPanel19.Name = "SwPanel19"
        Me.SwPanel19.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel19.TabIndex = 66
        Me.SwPanel19.ZColumnName = ""
        Me.SwPanel19.ZPanelType = swWindowControls.swPanel.Type.RadioButtons
        '
        'SwRadioButton97
        '
        Me.SwRadioButton97.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton97.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton97.Name = "SwRadioButton97"
        Me.SwRadioButton97.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton97.TabIndex = 12
        Me.SwRadioButton97.Text = "Left"
        Me.SwRadioButton97.UseVisualStyleBackColor = False
        Me.SwRadioButton97.ZCheckedColor = 0
        Me.SwRadioButton97.ZColumnName = "tenshobic"
        Me.SwRadioButton97.ZControlId = 0
        Me.SwRadioButton97.ZDatabaseValue = Nothing
        Me.SwRadioButton97.ZFamily = 1
        Me.SwRadioButton97.ZIsKey = False
        Me.SwRadioButton97.ZSaveValue = Nothing
        Me.SwRadioButton97.ZTableName = Nothing
        '
        'SwRadioButton98
        '
        Me.SwRadioButton98.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton98.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton98.Name = "SwRadioButton98"
        Me.SwRadioButton98.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton98.TabIndex = 14
        Me.SwRadioButton98.Text = "Both"
        Me.SwRadioButton98.UseVisualStyleBackColor = False
        Me.SwRadioButton98.ZCheckedColor = 0
        Me.SwRadioButton98.ZColumnName = "tenshobic"
        Me.SwRadioButton98.ZControlId = 0
        Me.SwRadioButton98.ZDatabaseValue = Nothing
        Me.SwRadioButton98.ZFamily = 0
        Me.SwRadioButton98.ZIsKey = False
        Me.SwRadioButton98.ZSaveValue = Nothing
        Me.SwRadioButton98.ZTableName = Nothing
        '
        'SwRadioButton99
        '
        Me.SwRadioButton99.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton99.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton99.Name = "SwRadioButton99"
        Me.SwRadioButton99.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton99.TabIndex = 13
        Me.SwRadioButton99.Text = "Right"
        Me.SwRadioButton99.UseVisualStyleBackColor = False
        Me.SwRadioButton99.ZCheckedColor = 0
        Me.SwRadioButton99.ZColumnName = "tenshobic"
        Me.SwRadioButton99.ZControlId = 0
        Me.SwRadioButton99.ZDatabaseValue = Nothing
        Me.SwRadioButton99.ZFamily = 0
        Me.SwRadioButton99.ZIsKey = False
        Me.SwRadioButton99.ZSaveValue = Nothing
        Me.SwRadioButton99.ZTableName = Nothing
        '
        'SwPanel37
        '
        Me.SwPanel37.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel37.Controls.Add(Me.SwRadioButton283)
        Me.SwPanel37.Controls.Add(Me.SwRadioButton142)
        Me.SwPanel37.Controls.Add(Me.SwRadioButton143)
        Me.SwPanel37.Controls.Add(Me.SwRadioButton144)
        Me.SwPanel37.Location = New System.Drawing.Point(102, 403)
        Me.SwPanel37.Name = "SwPanel37"
        Me.SwPanel37.Size = New System.Drawing.Size(384, 24)
        Me.SwPanel37.TabIndex = 203
        Me.SwPanel37.ZColumnName = ""
        Me.SwPanel37.ZPanelType = swWindowControls.swPanel.Type.RadioButtons
        '
        'SwRadioButton283
        '
        Me.SwRadioButton283.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton283.Location = New System.Drawing.Point(296, 0)
        Me.SwRadioButton283.Name = "SwRadioButton283"
        Me.SwRadioButton283.Size = New System.Drawing.Size(88, 24)
        Me.SwRadioButton283.TabIndex = 15
        Me.SwRadioButton283.Text = "Resolved"
        Me.SwRadioButton283.UseVisualStyleBackColor = False
        Me.SwRadioButton283.ZCheckedColor = 0
        Me.SwRadioButton283.ZColumnName = "swellsho_status"
        Me.SwRadioButton283.ZControlId = 0
        Me.SwRadioButton283.ZDatabaseValue = Nothing
        Me.SwRadioButton283.ZFamily = 0
        Me.SwRadioButton283.ZIsKey = False
        Me.SwRadioButton283.ZSaveValue = Nothing
        Me.SwRadioButton283.ZTableName = Nothing
        '
        'SwRadioButton142
        '
        Me.SwRadioButton142.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton142.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton142.Name = "SwRadioButton142"
        Me.SwRadioButton142.Size = New System.Drawing.Size(96, 24)
        Me.SwRadioButton142.TabIndex = 12
        Me.SwRadioButton142.Text = "Increased"
        Me.SwRadioButton142.UseVisualStyleBackColor = False
        Me.SwRadioButton142.ZCheckedColor = 0
        Me.SwRadioButton142.ZColumnName = "swellsho_status"
        Me.SwRadioButton142.ZControlId = 0
        Me.SwRadioButton142.ZDatabaseValue = Nothing
        Me.SwRadioButton142.ZFamily = 1
        Me.SwRadioButton142.ZIsKey = False
        Me.SwRadioButton142.ZSaveValue = Nothing
        Me.SwRadioButton142.ZTableName = Nothing
        '
        'SwRadioButton143
        '
        Me.SwRadioButton143.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton143.Location = New System.Drawing.Point(208, 0)
        Me.SwRadioButton143.Name = "SwRadioButton143"
        Me.SwRadioButton143.Size = New System.Drawing.Size(76, 24)
        Me.SwRadioButton143.TabIndex = 14
        Me.SwRadioButton143.Text = "Same"
        Me.SwRadioButton143.UseVisualStyleBackColor = False
        Me.SwRadioButton143.ZCheckedColor = 0
        Me.SwRadioButton143.ZColumnName = "swellsho_status"
        Me.SwRadioButton143.ZControlId = 0
        Me.SwRadioButton143.ZDatabaseValue = Nothing
        Me.SwRadioButton143.ZFamily = 0
        Me.SwRadioButton143.ZIsKey = False
        Me.SwRadioButton143.ZSaveValue = Nothing
        Me.SwRadioButton143.ZTableName = Nothing
        '
        'SwRadioButton144
        '
        Me.SwRadioButton144.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton144.Location = New System.Drawing.Point(96, 0)
        Me.SwRadioButton144.Name = "SwRadioButton144"
        Me.SwRadioButton144.Size = New System.Drawing.Size(112, 24)
        Me.SwRadioButton144.TabIndex = 13
        Me.SwRadioButton144.Text = "Decreased"
        Me.SwRadioButton144.UseVisualStyleBackColor = False
        Me.SwRadioButton144.ZCheckedColor = 0
        Me.SwRadioButton144.ZColumnName = "swellsho_status"
        Me.SwRadioButton144.ZControlId = 0
        Me.SwRadioButton144.ZDatabaseValue = Nothing
        Me.SwRadioButton144.ZFamily = 0
        Me.SwRadioButton144.ZIsKey = False
        Me.SwRadioButton144.ZSaveValue = Nothing
        Me.SwRadioButton144.ZTableName = Nothing
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Controls.Add(Me.SwRadioButton88)
        Me.Panel3.Controls.Add(Me.SwRadioButton89)
        Me.Panel3.Controls.Add(Me.SwRadioButton90)
        Me.Panel3.Location = New System.Drawing.Point(198, 123)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(224, 24)
        Me.Panel3.TabIndex = 63
        Me.Panel3.ZColumnName = ""
        Me.Panel3.ZPanelType = swWindowControls.swPanel.Type.RadioButtons
        '
        'SwRadioButton88
        '
        Me.SwRadioButton88.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton88.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton88.Name = "SwRadioButton88"
        Me.SwRadioButton88.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton88.TabIndex = 12
        Me.SwRadioButton88.Text = "Left"
        Me.SwRadioButton88.UseVisualStyleBackColor = False
        Me.SwRadioButton88.ZCheckedColor = 0
        Me.SwRadioButton88.ZColumnName = "tenshoinf"
        Me.SwRadioButton88.ZControlId = 0
        Me.SwRadioButton88.ZDatabaseValue = Nothing
        Me.SwRadioButton88.ZFamily = 1
        Me.SwRadioButton88.ZIsKey = False
        Me.SwRadioButton88.ZSaveValue = Nothing
        Me.SwRadioButton88.ZTableName = Nothing
        '
        'SwRadioButton89
        '
        Me.SwRadioButton89.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton89.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton89.Name = "SwRadioButton89"
        Me.SwRadioButton89.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton89.TabIndex = 14
        Me.SwRadioButton89.Text = "Both"
        Me.SwRadioButton89.UseVisualStyleBackColor = False
        Me.SwRadioButton89.ZCheckedColor = 0
        Me.SwRadioButton89.ZColumnName = "tenshoinf"
        Me.SwRadioButton89.ZControlId = 0
        Me.SwRadioButton89.ZDatabaseValue = Nothing
        Me.SwRadioButton89.ZFamily = 0
        Me.SwRadioButton89.ZIsKey = False
        Me.SwRadioButton89.ZSaveValue = Nothing
        Me.SwRadioButton89.ZTableName = Nothing
        '
        'SwRadioButton90
        '
        Me.SwRadioButton90.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton90.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton90.Name = "SwRadioButton90"
        Me.SwRadioButton90.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton90.TabIndex = 13
        Me.SwRadioButton90.Text = "Right"
        Me.SwRadioButton90.UseVisualStyleBackColor = False
        Me.SwRadioButton90.ZCheckedColor = 0
        Me.SwRadioButton90.ZColumnName = "tenshoinf"
        Me.SwRadioButton90.ZControlId = 0
        Me.SwRadioButton90.ZDatabaseValue = Nothing
        Me.SwRadioButton90.ZFamily = 0
        Me.SwRadioButton90.ZIsKey = False
        Me.SwRadioButton90.ZSaveValue = Nothing
        Me.SwRadioButton90.ZTableName = Nothing
        '
        'SwLabel15
        '
        Me.SwLabel15.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel15.Location = New System.Drawing.Point(22, 427)
        Me.SwLabel15.Name = "SwLabel15"
        Me.SwLabel15.Size = New System.Drawing.Size(56, 23)
        Me.SwLabel15.TabIndex = 202
        Me.SwLabel15.Text = "Notes:"
        Me.SwLabel15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel15.ZControlId = 0
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.SwRadioButton79)
        Me.Panel2.Controls.Add(Me.SwRadioButton80)
    End Sub

End Class
