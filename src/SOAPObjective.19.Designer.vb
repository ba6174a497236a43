Partial Class SOAPObjective
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        Me.Panel2.Controls.Add(Me.SwRadioButton81)
        Me.Panel2.Location = New System.Drawing.Point(198, 91)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(224, 24)
        Me.Panel2.TabIndex = 62
        Me.Panel2.ZColumnName = ""
        Me.Panel2.ZPanelType = 1
        '
        'SwRadioButton79
        '
        Me.SwRadioButton79.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton79.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton79.Name = "SwRadioButton79"
        Me.SwRadioButton79.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton79.TabIndex = 12
        Me.SwRadioButton79.Text = "Left"
        Me.SwRadioButton79.UseVisualStyleBackColor = False
        Me.SwRadioButton79.ZCheckedColor = 0
        Me.SwRadioButton79.ZColumnName = "tenshosup"
        Me.SwRadioButton79.ZControlId = 0
        Me.SwRadioButton79.ZDatabaseValue = Nothing
        Me.SwRadioButton79.ZFamily = 1
        Me.SwRadioButton79.ZIsKey = False
        Me.SwRadioButton79.ZSaveValue = Nothing
        Me.SwRadioButton79.ZTableName = Nothing
        '
        'SwRadioButton80
        '
        Me.SwRadioButton80.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton80.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton80.Name = "SwRadioButton80"
        Me.SwRadioButton80.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton80.TabIndex = 14
        Me.SwRadioButton80.Text = "Both"
        Me.SwRadioButton80.UseVisualStyleBackColor = False
        Me.SwRadioButton80.ZCheckedColor = 0
        Me.SwRadioButton80.ZColumnName = "tenshosup"
        Me.SwRadioButton80.ZControlId = 0
        Me.SwRadioButton80.ZDatabaseValue = Nothing
        Me.SwRadioButton80.ZFamily = 0
        Me.SwRadioButton80.ZIsKey = False
        Me.SwRadioButton80.ZSaveValue = Nothing
        Me.SwRadioButton80.ZTableName = Nothing
        '
        'SwRadioButton81
        '
        Me.SwRadioButton81.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton81.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton81.Name = "SwRadioButton81"
        Me.SwRadioButton81.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton81.TabIndex = 13
        Me.SwRadioButton81.Text = "Right"
        Me.SwRadioButton81.UseVisualStyleBackColor = False
        Me.SwRadioButton81.ZCheckedColor = 0
        Me.SwRadioButton81.ZColumnName = "tenshosup"
        Me.SwRadioButton81.ZControlId = 0
        Me.SwRadioButton81.ZDatabaseValue = Nothing
        Me.SwRadioButton81.ZFamily = 0
        Me.SwRadioButton81.ZIsKey = False
        Me.SwRadioButton81.ZSaveValue = Nothing
        Me.SwRadioButton81.ZTableName = Nothing
        '
        'SwLabel14
        '
        Me.SwLabel14.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel14.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel14.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel14.Location = New System.Drawing.Point(6, 403)
        Me.SwLabel14.Name = "SwLabel14"
        Me.SwLabel14.Size = New System.Drawing.Size(80, 23)
        Me.SwLabel14.TabIndex = 74
        Me.SwLabel14.Text = "Swelling:"
        Me.SwLabel14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel14.ZControlId = 0
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.SwRadioButton76)
        Me.Panel1.Controls.Add(Me.SwRadioButton77)
        Me.Panel1.Controls.Add(Me.SwRadioButton78)
        Me.Panel1.Location = New System.Drawing.Point(198, 27)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(224, 24)
        Me.Panel1.TabIndex = 61
        Me.Panel1.ZColumnName = ""
        Me.Panel1.ZPanelType = 1
        '
        'SwRadioButton76
        '
        Me.SwRadioButton76.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton76.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton76.Name = "SwRadioButton76"
        Me.SwRadioButton76.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton76.TabIndex = 12
        Me.SwRadioButton76.Text = "Left"
        Me.SwRadioButton76.UseVisualStyleBackColor = False
        Me.SwRadioButton76.ZCheckedColor = 0
        Me.SwRadioButton76.ZColumnName = "tenshoter"
        Me.SwRadioButton76.ZControlId = 0
        Me.SwRadioButton76.ZDatabaseValue = Nothing
        Me.SwRadioButton76.ZFamily = 1
        Me.SwRadioButton76.ZIsKey = False
        Me.SwRadioButton76.ZSaveValue = Nothing
        Me.SwRadioButton76.ZTableName = Nothing
        '
        'SwRadioButton77
        '
        Me.SwRadioButton77.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton77.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton77.Name = "SwRadioButton77"
        Me.SwRadioButton77.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton77.TabIndex = 14
        Me.SwRadioButton77.Text = "Both"
        Me.SwRadioButton77.UseVisualStyleBackColor = False
        Me.SwRadioButton77.ZCheckedColor = 0
        Me.SwRadioButton77.ZColumnName = "tenshoter"
        Me.SwRadioButton77.ZControlId = 0
        Me.SwRadioButton77.ZDatabaseValue = Nothing
        Me.SwRadioButton77.ZFamily = 0
        Me.SwRadioButton77.ZIsKey = False
        Me.SwRadioButton77.ZSaveValue = Nothing
        Me.SwRadioButton77.ZTableName = Nothing
        '
        'SwRadioButton78
        '
        Me.SwRadioButton78.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton78.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton78.Name = "SwRadioButton78"
        Me.SwRadioButton78.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton78.TabIndex = 13
        Me.SwRadioButton78.Text = "Right"
        Me.SwRadioButton78.UseVisualStyleBackColor = False
        Me.SwRadioButton78.ZCheckedColor = 0
        Me.SwRadioButton78.ZColumnName = "tenshoter"
        Me.SwRadioButton78.ZControlId = 0
        Me.SwRadioButton78.ZDatabaseValue = Nothing
        Me.SwRadioButton78.ZFamily = 0
        Me.SwRadioButton78.ZIsKey = False
        Me.SwRadioButton78.ZSaveValue = Nothing
        Me.SwRadioButton78.ZTableName = Nothing
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.Transparent
        Me.Panel20.Controls.Add(Me.SwRadioButton58)
        Me.Panel20.Controls.Add(Me.SwRadioButton59)
        Me.Panel20.Controls.Add(Me.SwRadioButton60)
        Me.Panel20.Location = New System.Drawing.Point(198, 283)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(224, 24)
        Me.Panel20.TabIndex = 71
        Me.Panel20.ZColumnName = ""
        Me.Panel20.ZPanelType = 1
        '
        'SwRadioButton58
        '
        Me.SwRadioButton58.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton58.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton58.Name = "SwRadioButton58"
        Me.SwRadioButton58.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton58.TabIndex = 12
        Me.SwRadioButton58.Text = "Left"
        Me.SwRadioButton58.UseVisualStyleBackColor = False
        Me.SwRadioButton58.ZCheckedColor = 0
        Me.SwRadioButton58.ZColumnName = "tenshocor"
        Me.SwRadioButton58.ZControlId = 0
        Me.SwRadioButton58.ZDatabaseValue = Nothing
        Me.SwRadioButton58.ZFamily = 1
        Me.SwRadioButton58.ZIsKey = False
        Me.SwRadioButton58.ZSaveValue = Nothing
        Me.SwRadioButton58.ZTableName = Nothing
        '
        'SwRadioButton59
        '
        Me.SwRadioButton59.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton59.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton59.Name = "SwRadioButton59"
        Me.SwRadioButton59.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton59.TabIndex = 14
        Me.SwRadioButton59.Text = "Both"
        Me.SwRadioButton59.UseVisualStyleBackColor = False
        Me.SwRadioButton59.ZCheckedColor = 0
        Me.SwRadioButton59.ZColumnName = "tenshocor"
        Me.SwRadioButton59.ZControlId = 0
        Me.SwRadioButton59.ZDatabaseValue = Nothing
        Me.SwRadioButton59.ZFamily = 0
        Me.SwRadioButton59.ZIsKey = False
        Me.SwRadioButton59.ZSaveValue = Nothing
        Me.SwRadioButton59.ZTableName = Nothing
        '
        'SwRadioButton60
        '
        Me.SwRadioButton60.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton60.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton60.Name = "SwRadioButton60"
        Me.SwRadioButton60.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton60.TabIndex = 13
        Me.SwRadioButton60.Text = "Right"
        Me.SwRadioButton60.UseVisualStyleBackColor = False
        Me.SwRadioButton60.ZCheckedColor = 0
        Me.SwRadioButton60.ZColumnName = "tenshocor"
        Me.SwRadioButton60.ZControlId = 0
        Me.SwRadioButton60.ZDatabaseValue = Nothing
        Me.SwRadioButton60.ZFamily = 0
        Me.SwRadioButton60.ZIsKey = False
        Me.SwRadioButton60.ZSaveValue = Nothing
        Me.SwRadioButton60.ZTableName = Nothing
        '
        'SwLabel35
        '
        Me.SwLabel35.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel35.Location = New System.Drawing.Point(30, 251)
        Me.SwLabel35.Name = "SwLabel35"
        Me.SwLabel35.Size = New System.Drawing.Size(136, 23)
        Me.SwLabel35.TabIndex = 60
        Me.SwLabel35.Text = "Acromial Process:"
        Me.SwLabel35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel35.ZControlId = 0
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Transparent
        Me.Panel8.Controls.Add(Me.SwRadioButton73)
        Me.Panel8.Controls.Add(Me.SwRadioButton74)
        Me.Panel8.Controls.Add(Me.SwRadioButton75)
        Me.Panel8.Location = New System.Drawing.Point(198, 315)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(224, 24)
        Me.Panel8.TabIndex = 68
        Me.Panel8.ZColumnName = ""
        Me.Panel8.ZPanelType = 1
        '
        'SwRadioButton73
        '
        Me.SwRadioButton73.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton73.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton73.Name = "SwRadioButton73"
        Me.SwRadioButton73.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton73.TabIndex = 12
        Me.SwRadioButton73.Text = "Left"
        Me.SwRadioButton73.UseVisualStyleBackColor = False
        Me.SwRadioButton73.ZCheckedColor = 0
        Me.SwRadioButton73.ZColumnName = "tenshobur"
        Me.SwRadioButton73.ZControlId = 0
        Me.SwRadioButton73.ZDatabaseValue = Nothing
        Me.SwRadioButton73.ZFamily = 1
        Me.SwRadioButton73.ZIsKey = False
        Me.SwRadioButton73.ZSaveValue = Nothing
        Me.SwRadioButton73.ZTableName = Nothing
        '
        'SwRadioButton74
        '
        Me.SwRadioButton74.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton74.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton74.Name = "SwRadioButton74"
        Me.SwRadioButton74.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton74.TabIndex = 14
        Me.SwRadioButton74.Text = "Both"
        Me.SwRadioButton74.UseVisualStyleBackColor = False
        Me.SwRadioButton74.ZCheckedColor = 0
        Me.SwRadioButton74.ZColumnName = "tenshobur"
        Me.SwRadioButton74.ZControlId = 0
        Me.SwRadioButton74.ZDatabaseValue = Nothing
        Me.SwRadioButton74.ZFamily = 0
        Me.SwRadioButton74.ZIsKey = False
        Me.SwRadioButton74.ZSaveValue = Nothing
        Me.SwRadioButton74.ZTableName = Nothing
        '
        'SwRadioButton75
        '
        Me.SwRadioButton75.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton75.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton75.Name = "SwRadioButton75"
        Me.SwRadioButton75.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton75.TabIndex = 13
        Me.SwRadioButton75.Text = "Right"
        Me.SwRadioButton75.UseVisualStyleBackColor = False
        Me.SwRadioButton75.ZCheckedColor = 0
        Me.SwRadioButton75.ZColumnName = "tenshobur"
        Me.SwRadioButton75.ZControlId = 0
        Me.SwRadioButton75.ZDatabaseValue = Nothing
        Me.SwRadioButton75.ZFamily = 0
        Me.SwRadioButton75.ZIsKey = False
        Me.SwRadioButton75.ZSaveValue = Nothing
        Me.SwRadioButton75.ZTableName = Nothing
        '
        'SwLabel30
        '
        Me.SwLabel30.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel30.Location = New System.Drawing.Point(30, 315)
        Me.SwLabel30.Name = "SwLabel30"
        Me.SwLabel30.Size = New System.Drawing.Size(128, 23)
        Me.SwLabel30.TabIndex = 59
        Me.SwLabel30.Text = "Bursa:"
        Me.SwLabel30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel30.ZControlId = 0
        '
        'TabPage13
        '
        Me.TabPage13.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage13.Controls.Add(Me.SwCheckBox127)
        Me.TabPage13.Controls.Add(Me.SwCheckBox128)
        Me.TabPage13.Controls.Add(Me.SwLabel154)
        Me.TabPage13.Controls.Add(Me.SwCycleButton64)
        Me.TabPage13.Controls.Add(Me.SwLabel157)
        Me.TabPage13.Controls.Add(Me.SwCycleButton66)
        Me.TabPage13.Controls.Add(Me.SwLabel158)
        Me.TabPage13.Controls.Add(Me.SwCycleButton68)
        Me.TabPage13.Controls.Add(Me.SwLabel159)
        Me.TabPage13.Controls.Add(Me.SwCycleButton70)
        Me.TabPage13.Controls.Add(Me.SwLabel160)
        Me.TabPage13.Controls.Add(Me.SwCycleButton72)
        Me.TabPage13.Controls.Add(Me.SwLabel161)
        Me.TabPage13.Controls.Add(Me.SwCycleButton74)
        Me.TabPage13.Controls.Add(Me.SwLabel162)
        Me.TabPage13.Controls.Add(Me.SwCycleButton76)
        Me.TabPage13.Controls.Add(Me.SwPanel95)
        Me.TabPage13.Controls.Add(Me.SwCycleButton78)
        Me.TabPage13.Controls.Add(Me.SwPanel96)
        Me.TabPage13.Controls.Add(Me.SwCycleButton105)
        Me.TabPage13.Controls.Add(Me.SwLabel163)
        Me.TabPage13.Controls.Add(Me.SwCycleButton106)
        Me.TabPage13.Controls.Add(Me.SwPanel98)
        Me.TabPage13.Controls.Add(Me.SwPanel99)
        Me.TabPage13.Controls.Add(Me.SwPanel100)
        Me.TabPage13.Controls.Add(Me.SwPanel101)
        Me.TabPage13.Controls.Add(Me.SwPanel102)
        Me.TabPage13.Controls.Add(Me.SwPanel103)
        Me.TabPage13.Controls.Add(Me.SwPanel104)
        Me.TabPage13.Controls.Add(Me.SwLabel165)
        Me.TabPage13.Controls.Add(Me.SwPanel105)
        Me.TabPage13.Controls.Add(Me.SwLabel166)
        Me.TabPage13.Controls.Add(Me.SwLabel152)
        Me.TabPage13.Location = New System.Drawing.Point(4, 27)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage13.Size = New System.Drawing.Size(848, 482)
        Me.TabPage13.TabIndex = 1
        Me.TabPage13.Text = "Muscle Tone"
        '
        'SwCheckBox127
        '
        Me.SwCheckBox127.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox127.ForeColor = System.Drawing.Color.LimeGreen
        Me.SwCheckBox127.Location = New System.Drawing.Point(344, 4)
        Me.SwCheckBox127.Name = "SwCheckBox127"
        Me.SwCheckBox127.Size = New System.Drawing.Size(112, 24)
        Me.SwCheckBox127.TabIndex = 401
        Me.SwCheckBox127.Text = "WNL Right"
        Me.SwCheckBox127.UseVisualStyleBackColor = False
        Me.SwCheckBox127.ZCheckedColor = 0
        Me.SwCheckBox127.ZColumnName = "imtshownl_r"
        Me.SwCheckBox127.ZControlId = 0
        Me.SwCheckBox127.ZDatabaseValue = Nothing
        Me.SwCheckBox127.ZIsKey = False
        Me.SwCheckBox127.ZSaveValue = "Y"
        Me.SwCheckBox127.ZTableName = Nothing
        '
        'SwCheckBox128
        '
        Me.SwCheckBox128.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox128.ForeColor = System.Drawing.Color.LimeGreen
        Me.SwCheckBox128.Location = New System.Drawing.Point(198, 4)
        Me.SwCheckBox128.Name = "SwCheckBox128"
        Me.SwCheckBox128.Size = New System.Drawing.Size(127, 24)
        Me.SwCheckBox128.TabIndex = 400
        Me.SwCheckBox128.Text = "WNL Left"
        Me.SwCheckBox128.UseVisualStyleBackColor = False
        Me.SwCheckBox128.ZCheckedColor = 0
        Me.SwCheckBox128.ZColumnName = "imtshownl_l"
        Me.SwCheckBox128.ZControlId = 0
        Me.SwCheckBox128.ZDatabaseValue = Nothing
        Me.SwCheckBox128.ZIsKey = False
        Me.SwCheckBox128.ZSaveValue = "Y"
        Me.SwCheckBox128.ZTableName = Nothing
        '
        'SwLabel154
        '
        Me.SwLabel154.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel154.Location = New System.Drawing.Point(30, 27)
        Me.SwLabel154.Name = "SwLabel154"
        Me.SwLabel154.Size = New System.Drawing.Size(136, 23)
        Me.SwLabel154.TabIndex = 349
        Me.SwLabel154.Text = "Teres Major:"
        Me.SwLabel154.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel154.ZControlId = 0
        '
        'SwCycleButton64
        '
        Me.SwCycleButton64.ButtonType = Melralin.Solutions.CycleButton.enumCycleButtonType.TextBox
        Me.SwCycleButton64.Location = New System.Drawing.Point(438, 315)
        Me.SwCycleButton64.Name = "SwCycleButton64"
        Me.SwCycleButton64.Size = New System.Drawing.Size(170, 23)
        Me.SwCycleButton64.TabIndex = 375
        Me.SwCycleButton64.Text = "(right side worse)"
        Me.SwCycleButton64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton64.ZColumnName = "imtshopmi_det"
        Me.SwCycleButton64.ZDatabaseValue = "(right side worse)"
        '
        'SwLabel157
        '
        Me.SwLabel157.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel157.Location = New System.Drawing.Point(30, 91)
        Me.SwLabel157.Name = "SwLabel157"
        Me.SwLabel157.Size = New System.Drawing.Size(112, 23)
        Me.SwLabel157.TabIndex = 348
        Me.SwLabel157.Text = "Supraspinatus:"
        Me.SwLabel157.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel157.ZControlId = 0
        '
        'SwCycleButton66
        '
        Me.SwCycleButton66.ButtonType = Melralin.Solutions.CycleButton.enumCycleButtonType.TextBox
        Me.SwCycleButton66.Location = New System.Drawing.Point(438, 283)
        Me.SwCycleButton66.Name = "SwCycleButton66"
        Me.SwCycleButton66.Size = New System.Drawing.Size(170, 23)
        Me.SwCycleButton66.TabIndex = 374
        Me.SwCycleButton66.Text = "(right side worse)"
        Me.SwCycleButton66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton66.ZColumnName = "imtshopma_det"
        Me.SwCycleButton66.ZDatabaseValue = "(right side worse)"
        '
        'SwLabel158
        '
        Me.SwLabel158.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel158.Location = New System.Drawing.Point(30, 123)
        Me.SwLabel158.Name = "SwLabel158"
        Me.SwLabel158.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel158.TabIndex = 347
        Me.SwLabel158.Text = "Infraspinatus:"
        Me.SwLabel158.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel158.ZControlId = 0
        '
        'SwCycleButton68
        '
        Me.SwCycleButton68.ButtonType = Melralin.Solutions.CycleButton.enumCycleButtonType.TextBox
        Me.SwCycleButton68.Location = New System.Drawing.Point(438, 251)
        Me.SwCycleButton68.Name = "SwCycleButton68"
        Me.SwCycleButton68.Size = New System.Drawing.Size(170, 23)
        Me.SwCycleButton68.TabIndex = 373
        Me.SwCycleButton68.Text = "(right side worse)"
        Me.SwCycleButton68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton68.ZColumnName = "imtshotri_det"
        Me.SwCycleButton68.ZDatabaseValue = "(right side worse)"
        '
        'SwLabel159
        '
        Me.SwLabel159.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel159.Location = New System.Drawing.Point(30, 155)
        Me.SwLabel159.Name = "SwLabel159"
        Me.SwLabel159.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel159.TabIndex = 346
        Me.SwLabel159.Text = "Deltoid:"
        Me.SwLabel159.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel159.ZControlId = 0
        '
        'SwCycleButton70
        '
        Me.SwCycleButton70.ButtonType = Melralin.Solutions.CycleButton.enumCycleButtonType.TextBox
        Me.SwCycleButton70.Location = New System.Drawing.Point(438, 219)
        Me.SwCycleButton70.Name = "SwCycleButton70"
        Me.SwCycleButton70.Size = New System.Drawing.Size(170, 23)
        Me.SwCycleButton70.TabIndex = 372
        Me.SwCycleButton70.Text = "(right side worse)"
        Me.SwCycleButton70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton70.ZColumnName = "imtshobic_det"
        Me.SwCycleButton70.ZDatabaseValue = "(right side worse)"
        '
        'SwLabel160
        '
        Me.SwLabel160.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel160.Location = New System.Drawing.Point(30, 187)
        Me.SwLabel160.Name = "SwLabel160"
        Me.SwLabel160.Size = New System.Drawing.Size(112, 23)
        Me.SwLabel160.TabIndex = 345
        Me.SwLabel160.Text = "Subscapularis:"
        Me.SwLabel160.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel160.ZControlId = 0
        '
        'SwCycleButton72
        '
        Me.SwCycleButton72.ButtonType = Melralin.Solutions.CycleButton.enumCycleButtonType.TextBox
        Me.SwCycleButton72.Location = New System.Drawing.Point(438, 187)
        Me.SwCycleButton72.Name = "SwCycleButton72"
        Me.SwCycleButton72.Size = New System.Drawing.Size(170, 23)
        Me.SwCycleButton72.TabIndex = 371
        Me.SwCycleButton72.Text = "(right side worse)"
        Me.SwCycleButton72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton72.ZColumnName = "imtshosub_det"
        Me.SwCycleButton72.ZDatabaseValue = "(right side worse)"
        '
        'SwLabel161
        '
        Me.SwLabel161.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel161.Location = New System.Drawing.Point(30, 219)
        Me.SwLabel161.Name = "SwLabel161"
        Me.SwLabel161.Size = New System.Drawing.Size(128, 23)
        Me.SwLabel161.TabIndex = 344
        Me.SwLabel161.Text = "Biceps:"
        Me.SwLabel161.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel161.ZControlId = 0
        '
        'SwCycleButton74
        '
        Me.SwCycleButton74.ButtonType = Melralin.Solutions.CycleButton.enumCycleButtonType.TextBox
        Me.SwCycleButton74.Location = New System.Drawing.Point(438, 155)
        Me.SwCycleButton74.Name = "SwCycleButton74"
        Me.SwCycleButton74.Size = New System.Drawing.Size(170, 23)
        Me.SwCycleButton74.TabIndex = 370
        Me.SwCycleButton74.Text = "(right side worse)"
        Me.SwCycleButton74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton74.ZColumnName = "imtshodel_det"
        Me.SwCycleButton74.ZDatabaseValue = "(right side worse)"
        '
        'SwLabel162
        '
        Me.SwLabel162.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel162.Location = New System.Drawing.Point(30, 59)
        Me.SwLabel162.Name = "SwLabel162"
        Me.SwLabel162.Size = New System.Drawing.Size(136, 23)
        Me.SwLabel162.TabIndex = 364
        Me.SwLabel162.Text = "Teres Minor:"
        Me.SwLabel162.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel162.ZControlId = 0
        '
        'SwCycleButton76
        '
        Me.SwCycleButton76.ButtonType = Melralin.Solutions.CycleButton.enumCycleButtonType.TextBox
        Me.SwCycleButton76.Location = New System.Drawing.Point(438, 123)
        Me.SwCycleButton76.Name = "SwCycleButton76"
        Me.SwCycleButton76.Size = New System.Drawing.Size(170, 23)
        Me.SwCycleButton76.TabIndex = 369
        Me.SwCycleButton76.Text = "(right side worse)"
        Me.SwCycleButton76.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton76.ZColumnName = "imtshoinf_det"
        Me.SwCycleButton76.ZDatabaseValue = "(right side worse)"
        '
        'SwPanel95
        '
        Me.SwPanel95.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel95.Controls.Add(Me.SwRadioButton324)
        Me.SwPanel95.Controls.Add(Me.SwRadioButton325)
        Me.SwPanel95.Controls.Add(Me.SwRadioButton326)
        Me.SwPanel95.Location = New System.Drawing.Point(198, 251)
        Me.SwPanel95.Name = "SwPanel95"
        Me.SwPanel95.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel95.TabIndex = 359
        Me.SwPanel95.ZColumnName = ""
        Me.SwPanel95.ZPanelType = 1
        '
        'SwRadioButton324
        '
        Me.SwRadioButton324.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton324.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton324.Name = "SwRadioButton324"
        Me.SwRadioButton324.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton324.TabIndex = 12
        Me.SwRadioButton324.Text = "Left"
        Me.SwRadioButton324.UseVisualStyleBackColor = False
        Me.SwRadioButton324.ZCheckedColor = 0
        Me.SwRadioButton324.ZColumnName = "imtshotri"
        Me.SwRadioButton324.ZControlId = 0
        Me.SwRadioButton324.ZDatabaseValue = Nothing
        Me.SwRadioButton324.ZFamily = 1
        Me.SwRadioButton324.ZIsKey = False
        Me.SwRadioButton324.ZSaveValue = Nothing
        Me.SwRadioButton324.ZTableName = Nothing
        '
        'SwRadioButton325
        '
        Me.SwRadioButton325.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton325.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton325.Name = "SwRadioButton325"
        Me.SwRadioButton325.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton325.TabIndex = 14
        Me.SwRadioButton325.Text = "Both"
        Me.SwRadioButton325.UseVisualStyleBackColor = False
        Me.SwRadioButton325.ZCheckedColor = 0
        Me.SwRadioButton325.ZColumnName = "imtshotri"
        Me.SwRadioButton325.ZControlId = 0
        Me.SwRadioButton325.ZDatabaseValue = Nothing
        Me.SwRadioButton325.ZFamily = 0
        Me.SwRadioButton325.ZIsKey = False
        Me.SwRadioButton325.ZSaveValue = Nothing
        Me.SwRadioButton325.ZTableName = Nothing
        '
        'SwRadioButton326
        '
        Me.SwRadioButton326.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton326.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton326.Name = "SwRadioButton326"
        Me.SwRadioButton326.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton326.TabIndex = 13
        Me.SwRadioButton326.Text = "Right"
        Me.SwRadioButton326.UseVisualStyleBackColor = False
        Me.SwRadioButton326.ZCheckedColor = 0
        Me.SwRadioButton326.ZColumnName = "imtshotri"
        Me.SwRadioButton326.ZControlId = 0
        Me.SwRadioButton326.ZDatabaseValue = Nothing
        Me.SwRadioButton326.ZFamily = 0
        Me.SwRadioButton326.ZIsKey = False
        Me.SwRadioButton326.ZSaveValue = Nothing
        Me.SwRadioButton326.ZTableName = Nothing
        '
        'SwCycleButton78
        '
        Me.SwCycleButton78.ButtonType = Melralin.Solutions.CycleButton.enumCycleButtonType.TextBox
        Me.SwCycleButton78.Location = New System.Drawing.Point(438, 91)
        Me.SwCycleButton78.Name = "SwCycleButton78"
        Me.SwCycleButton78.Size = New System.Drawing.Size(170, 23)
        Me.SwCycleButton78.TabIndex = 368
        Me.SwCycleButton78.Text = "(right side worse)"
        Me.SwCycleButton78.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton78.ZColumnName = "imtshosup_det"
        Me.SwCycleButton78.ZDatabaseValue = "(right side worse)"
        '
        'SwPanel96
        '
        Me.SwPanel96.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel96.Controls.Add(Me.SwRadioButton327)
        Me.SwPanel96.Controls.Add(Me.SwRadioButton328)
        Me.SwPanel96.Controls.Add(Me.SwRadioButton329)
        Me.SwPanel96.Location = New System.Drawing.Point(198, 59)
        Me.SwPanel96.Name = "SwPanel96"
        Me.SwPanel96.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel96.TabIndex = 365
        Me.SwPanel96.ZColumnName = ""
        Me.SwPanel96.ZPanelType = 1
        '
        'SwRadioButton327
        '
        Me.SwRadioButton327.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton327.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton327.Name = "SwRadioButton327"
        Me.SwRadioButton327.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton327.TabIndex = 12
        Me.SwRadioButton327.Text = "Left"
        Me.SwRadioButton327.UseVisualStyleBackColor = False
        Me.SwRadioButton327.ZCheckedColor = 0
        Me.SwRadioButton327.ZColumnName = "imtshotrm"
        Me.SwRadioButton327.ZControlId = 0
        Me.SwRadioButton327.ZDatabaseValue = Nothing
        Me.SwRadioButton327.ZFamily = 1
        Me.SwRadioButton327.ZIsKey = False
        Me.SwRadioButton327.ZSaveValue = Nothing
        Me.SwRadioButton327.ZTableName = Nothing
        '
        'SwRadioButton328
        '
        Me.SwRadioButton328.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton328.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton328.Name = "SwRadioButton328"
        Me.SwRadioButton328.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton328.TabIndex = 14
        Me.SwRadioButton328.Text = "Both"
        Me.SwRadioButton328.UseVisualStyleBackColor = False
        Me.SwRadioButton328.ZCheckedColor = 0
        Me.SwRadioButton328.ZColumnName = "imtshotrm"
        Me.SwRadioButton328.ZControlId = 0
        Me.SwRadioButton328.ZDatabaseValue = Nothing
        Me.SwRadioButton328.ZFamily = 0
        Me.SwRadioButton328.ZIsKey = False
        Me.SwRadioButton328.ZSaveValue = Nothing
        Me.SwRadioButton328.ZTableName = Nothing
        '
        'SwRadioButton329
        '
        Me.SwRadioButton329.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton329.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton329.Name = "SwRadioButton329"
        Me.SwRadioButton329.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton329.TabIndex = 13
        Me.SwRadioButton329.Text = "Right"
        Me.SwRadioButton329.UseVisualStyleBackColor = False
        Me.SwRadioButton329.ZCheckedColor = 0
        Me.SwRadioButton329.ZColumnName = "imtshotrm"
        Me.SwRadioButton329.ZControlId = 0
        Me.SwRadioButton329.ZDatabaseValue = Nothing
        Me.SwRadioButton329.ZFamily = 0
        Me.SwRadioButton329.ZIsKey = False
        Me.SwRadioButton329.ZSaveValue = Nothing
        Me.SwRadioButton329.ZTableName = Nothing
        '
        'SwCycleButton105
        '
        Me.SwCycleButton105.ButtonType = Melralin.Solutions.CycleButton.enumCycleButtonType.TextBox
        Me.SwCycleButton105.Location = New System.Drawing.Point(438, 59)
        Me.SwCycleButton105.Name = "SwCycleButton105"
        Me.SwCycleButton105.Size = New System.Drawing.Size(170, 23)
        Me.SwCycleButton105.TabIndex = 367
        Me.SwCycleButton105.Text = "(right side worse)"
        Me.SwCycleButton105.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton105.ZColumnName = "imtshotrm_det"
        Me.SwCycleButton105.ZDatabaseValue = "(right side worse)"
        '
        'SwLabel163
        '
        Me.SwLabel163.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel163.Location = New System.Drawing.Point(30, 283)
        Me.SwLabel163.Name = "SwLabel163"
        Me.SwLabel163.Size = New System.Drawing.Size(136, 23)
        Me.SwLabel163.TabIndex = 362
        Me.SwLabel163.Text = "Pectoralis Major:"
        Me.SwLabel163.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel163.ZControlId = 0
        '
        'SwCycleButton106
        '
        Me.SwCycleButton106.ButtonType = Melralin.Solutions.CycleButton.enumCycleButtonType.TextBox
        Me.SwCycleButton106.Location = New System.Drawing.Point(438, 27)
        Me.SwCycleButton106.Name = "SwCycleButton106"
        Me.SwCycleButton106.Size = New System.Drawing.Size(170, 23)
        Me.SwCycleButton106.TabIndex = 366
        Me.SwCycleButton106.Text = "(right side worse)"
        Me.SwCycleButton106.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton106.ZColumnName = "imtshoter_det"
        Me.SwCycleButton106.ZDatabaseValue = "(right side worse)"
        '
        'SwPanel98
        '
        Me.SwPanel98.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel98.Controls.Add(Me.SwRadioButton333)
        Me.SwPanel98.Controls.Add(Me.SwRadioButton334)
        Me.SwPanel98.Controls.Add(Me.SwRadioButton335)
        Me.SwPanel98.Location = New System.Drawing.Point(198, 155)
        Me.SwPanel98.Name = "SwPanel98"
        Me.SwPanel98.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel98.TabIndex = 356
        Me.SwPanel98.ZColumnName = ""
        Me.SwPanel98.ZPanelType = 1
        '
        'SwRadioButton333
        '
        Me.SwRadioButton333.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton333.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton333.Name = "SwRadioButton333"
        Me.SwRadioButton333.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton333.TabIndex = 12
        Me.SwRadioButton333.Text = "Left"
        Me.SwRadioButton333.UseVisualStyleBackColor = False
        Me.SwRadioButton333.ZCheckedColor = 0
        Me.SwRadioButton333.ZColumnName = "imtshodel"
        Me.SwRadioButton333.ZControlId = 0
        Me.SwRadioButton333.ZDatabaseValue = Nothing
        Me.SwRadioButton333.ZFamily = 1
        Me.SwRadioButton333.ZIsKey = False
        Me.SwRadioButton333.ZSaveValue = Nothing
        Me.SwRadioButton333.ZTableName = Nothing
        '
        'SwRadioButton334
        '
        Me.SwRadioButton334.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton334.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton334.Name = "SwRadioButton334"
        Me.SwRadioButton334.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton334.TabIndex = 14
        Me.SwRadioButton334.Text = "Both"
        Me.SwRadioButton334.UseVisualStyleBackColor = False
        Me.SwRadioButton334.ZCheckedColor = 0
        Me.SwRadioButton334.ZColumnName = "imtshodel"
        Me.SwRadioButton334.ZControlId = 0
        Me.SwRadioButton334.ZDatabaseValue = Nothing
        Me.SwRadioButton334.ZFamily = 0
        Me.SwRadioButton334.ZIsKey = False
        Me.SwRadioButton334.ZSaveValue = Nothing
        Me.SwRadioButton334.ZTableName = Nothing
        '
        'SwRadioButton335
        '
        Me.SwRadioButton335.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton335.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton335.Name = "SwRadioButton335"
        Me.SwRadioButton335.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton335.TabIndex = 13
        Me.SwRadioButton335.Text = "Right"
        Me.SwRadioButton335.UseVisualStyleBackColor = False
        Me.SwRadioButton335.ZCheckedColor = 0
        Me.SwRadioButton335.ZColumnName = "imtshodel"
        Me.SwRadioButton335.ZControlId = 0
        Me.SwRadioButton335.ZDatabaseValue = Nothing
        Me.SwRadioButton335.ZFamily = 0
        Me.SwRadioButton335.ZIsKey = False
        Me.SwRadioButton335.ZSaveValue = Nothing
        Me.SwRadioButton335.ZTableName = Nothing
        '
        'SwPanel99
        '
        Me.SwPanel99.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel99.Controls.Add(Me.SwRadioButton336)
        Me.SwPanel99.Controls.Add(Me.SwRadioButton337)
        Me.SwPanel99.Controls.Add(Me.SwRadioButton338)
        Me.SwPanel99.Location = New System.Drawing.Point(198, 187)
        Me.SwPanel99.Name = "SwPanel99"
        Me.SwPanel99.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel99.TabIndex = 357
        Me.SwPanel99.ZColumnName = ""
        Me.SwPanel99.ZPanelType = 1
        '
        'SwRadioButton336
        '
        Me.SwRadioButton336.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton336.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton336.Name = "SwRadioButton336"
        Me.SwRadioButton336.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton336.TabIndex = 12
        Me.SwRadioButton336.Text = "Left"
        Me.SwRadioButton336.UseVisualStyleBackColor = False
        Me.SwRadioButton336.ZCheckedColor = 0
        Me.SwRadioButton336.ZColumnName = "imtshosub"
        Me.SwRadioButton336.ZControlId = 0
        Me.SwRadioButton336.ZDatabaseValue = Nothing
        Me.SwRadioButton336.ZFamily = 1
        Me.SwRadioButton336.ZIsKey = False
        Me.SwRadioButton336.ZSaveValue = Nothing
        Me.SwRadioButton336.ZTableName = Nothing
        '
        'SwRadioButton337
        '
        Me.SwRadioButton337.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton337.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton337.Name = "SwRadioButton337"
        Me.SwRadioButton337.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton337.TabIndex = 14
        Me.SwRadioButton337.Text = "Both"
        Me.SwRadioButton337.UseVisualStyleBackColor = False
        Me.SwRadioButton337.ZCheckedColor = 0
        Me.SwRadioButton337.ZColumnName = "imtshosub"
        Me.SwRadioButton337.ZControlId = 0
        Me.SwRadioButton337.ZDatabaseValue = Nothing
        Me.SwRadioButton337.ZFamily = 0
        Me.SwRadioButton337.ZIsKey = False
        Me.SwRadioButton337.ZSaveValue = Nothing
        Me.SwRadioButton337.ZTableName = Nothing
        '
        'SwRadioButton338
        '
        Me.SwRadioButton338.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton338.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton338.Name = "SwRadioButton338"
        Me.SwRadioButton338.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton338.TabIndex = 13
        Me.SwRadioButton338.Text = "Right"
        Me.SwRadioButton338.UseVisualStyleBackColor = False
        Me.SwRadioButton338.ZCheckedColor = 0
        Me.SwRadioButton338.ZColumnName = "imtshosub"
        Me.SwRadioButton338.ZControlId = 0
        Me.SwRadioButton338.ZDatabaseValue = Nothing
        Me.SwRadioButton338.ZFamily = 0
        Me.SwRadioButton338.ZIsKey = False
        Me.SwRadioButton338.ZSaveValue = Nothing
        Me.SwRadioButton338.ZTableName = Nothing
        '
        'SwPanel100
        '
        Me.SwPanel100.BackColor = System.Drawing.Color.Transparent
    End Sub
End Class
