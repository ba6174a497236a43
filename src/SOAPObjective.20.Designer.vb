Partial Public Class SOAPObjective
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart15()
        Me.SwPanel100.Controls.Add(Me.SwRadioButton339)
        Me.SwPanel100.Controls.Add(Me.SwRadioButton340)
        Me.SwPanel100.Controls.Add(Me.SwRadioButton341)
        Me.SwPanel100.Location = New System.Drawing.Point(198, 219)
        Me.SwPanel100.Name = "SwPanel100"
        Me.SwPanel100.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel100.TabIndex = 358
        Me.SwPanel100.ZColumnName = ""
        Me.SwPanel100.ZPanelType = 1

        Me.SwRadioButton339.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton339.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton339.Name = "SwRadioButton339"
        Me.SwRadioButton339.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton339.TabIndex = 12
        Me.SwRadioButton339.Text = "Left"
        Me.SwRadioButton339.UseVisualStyleBackColor = False
        Me.SwRadioButton339.ZCheckedColor = 0
        Me.SwRadioButton339.ZColumnName = "imtshobic"
        Me.SwRadioButton339.ZControlId = 0
        Me.SwRadioButton339.ZDatabaseValue = Nothing
        Me.SwRadioButton339.ZFamily = 1
        Me.SwRadioButton339.ZIsKey = False
        Me.SwRadioButton339.ZSaveValue = Nothing
        Me.SwRadioButton339.ZTableName = Nothing

        Me.SwRadioButton340.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton340.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton340.Name = "SwRadioButton340"
        Me.SwRadioButton340.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton340.TabIndex = 14
        Me.SwRadioButton340.Text = "Both"
        Me.SwRadioButton340.UseVisualStyleBackColor = False
        Me.SwRadioButton340.ZCheckedColor = 0
        Me.SwRadioButton340.ZColumnName = "imtshobic"
        Me.SwRadioButton340.ZControlId = 0
        Me.SwRadioButton340.ZDatabaseValue = Nothing
        Me.SwRadioButton340.ZFamily = 0
        Me.SwRadioButton340.ZIsKey = False
        Me.SwRadioButton340.ZSaveValue = Nothing
        Me.SwRadioButton340.ZTableName = Nothing

        Me.SwRadioButton341.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton341.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton341.Name = "SwRadioButton341"
        Me.SwRadioButton341.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton341.TabIndex = 13
        Me.SwRadioButton341.Text = "Right"
        Me.SwRadioButton341.UseVisualStyleBackColor = False
        Me.SwRadioButton341.ZCheckedColor = 0
        Me.SwRadioButton341.ZColumnName = "imtshobic"
        Me.SwRadioButton341.ZControlId = 0
        Me.SwRadioButton341.ZDatabaseValue = Nothing
        Me.SwRadioButton341.ZFamily = 0
        Me.SwRadioButton341.ZIsKey = False
        Me.SwRadioButton341.ZSaveValue = Nothing
        Me.SwRadioButton341.ZTableName = Nothing
        Me.SwPanel101.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel101.Controls.Add(Me.SwRadioButton342)
        Me.SwPanel101.Controls.Add(Me.SwRadioButton343)
        Me.SwPanel101.Controls.Add(Me.SwRadioButton344)
        Me.SwPanel101.Location = New System.Drawing.Point(198, 123)
        Me.SwPanel101.Name = "SwPanel101"
        Me.SwPanel101.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel101.TabIndex = 355
        Me.SwPanel101.ZColumnName = ""
        Me.SwPanel101.ZPanelType = 1

        Me.SwRadioButton342.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton342.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton342.Name = "SwRadioButton342"
        Me.SwRadioButton342.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton342.TabIndex = 12
        Me.SwRadioButton342.Text = "Left"
        Me.SwRadioButton342.UseVisualStyleBackColor = False
        Me.SwRadioButton342.ZCheckedColor = 0
        Me.SwRadioButton342.ZColumnName = "imtshoinf"
        Me.SwRadioButton342.ZControlId = 0
        Me.SwRadioButton342.ZDatabaseValue = Nothing
        Me.SwRadioButton342.ZFamily = 1
        Me.SwRadioButton342.ZIsKey = False
        Me.SwRadioButton342.ZSaveValue = Nothing
        Me.SwRadioButton342.ZTableName = Nothing

        Me.SwRadioButton343.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton343.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton343.Name = "SwRadioButton343"
        Me.SwRadioButton343.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton343.TabIndex = 14
        Me.SwRadioButton343.Text = "Both"
        Me.SwRadioButton343.UseVisualStyleBackColor = False
        Me.SwRadioButton343.ZCheckedColor = 0
        Me.SwRadioButton343.ZColumnName = "imtshoinf"
        Me.SwRadioButton343.ZControlId = 0
        Me.SwRadioButton343.ZDatabaseValue = Nothing
        Me.SwRadioButton343.ZFamily = 0
        Me.SwRadioButton343.ZIsKey = False
        Me.SwRadioButton343.ZSaveValue = Nothing
        Me.SwRadioButton343.ZTableName = Nothing

        Me.SwRadioButton344.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton344.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton344.Name = "SwRadioButton344"
        Me.SwRadioButton344.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton344.TabIndex = 13
        Me.SwRadioButton344.Text = "Right"
        Me.SwRadioButton344.UseVisualStyleBackColor = False
        Me.SwRadioButton344.ZCheckedColor = 0
        Me.SwRadioButton344.ZColumnName = "imtshoinf"
        Me.SwRadioButton344.ZControlId = 0
        Me.SwRadioButton344.ZDatabaseValue = Nothing
        Me.SwRadioButton344.ZFamily = 0
        Me.SwRadioButton344.ZIsKey = False
        Me.SwRadioButton344.ZSaveValue = Nothing
        Me.SwRadioButton344.ZTableName = Nothing
        Me.SwPanel102.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel102.Controls.Add(Me.SwRadioButton345)
        Me.SwPanel102.Controls.Add(Me.SwRadioButton346)
        Me.SwPanel102.Controls.Add(Me.SwRadioButton347)
        Me.SwPanel102.Location = New System.Drawing.Point(198, 91)
        Me.SwPanel102.Name = "SwPanel102"
        Me.SwPanel102.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel102.TabIndex = 354
        Me.SwPanel102.ZColumnName = ""
        Me.SwPanel102.ZPanelType = 1

        Me.SwRadioButton345.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton345.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton345.Name = "SwRadioButton345"
        Me.SwRadioButton345.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton345.TabIndex = 12
        Me.SwRadioButton345.Text = "Left"
        Me.SwRadioButton345.UseVisualStyleBackColor = False
        Me.SwRadioButton345.ZCheckedColor = 0
        Me.SwRadioButton345.ZColumnName = "imtshosup"
        Me.SwRadioButton345.ZControlId = 0
        Me.SwRadioButton345.ZDatabaseValue = Nothing
        Me.SwRadioButton345.ZFamily = 1
        Me.SwRadioButton345.ZIsKey = False
        Me.SwRadioButton345.ZSaveValue = Nothing
        Me.SwRadioButton345.ZTableName = Nothing

        Me.SwRadioButton346.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton346.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton346.Name = "SwRadioButton346"
        Me.SwRadioButton346.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton346.TabIndex = 14
        Me.SwRadioButton346.Text = "Both"
        Me.SwRadioButton346.UseVisualStyleBackColor = False
        Me.SwRadioButton346.ZCheckedColor = 0
        Me.SwRadioButton346.ZColumnName = "imtshosup"
        Me.SwRadioButton346.ZControlId = 0
        Me.SwRadioButton346.ZDatabaseValue = Nothing
        Me.SwRadioButton346.ZFamily = 0
        Me.SwRadioButton346.ZIsKey = False
        Me.SwRadioButton346.ZSaveValue = Nothing
        Me.SwRadioButton346.ZTableName = Nothing

        Me.SwRadioButton347.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton347.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton347.Name = "SwRadioButton347"
        Me.SwRadioButton347.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton347.TabIndex = 13
        Me.SwRadioButton347.Text = "Right"
        Me.SwRadioButton347.UseVisualStyleBackColor = False
        Me.SwRadioButton347.ZCheckedColor = 0
        Me.SwRadioButton347.ZColumnName = "imtshosup"
        Me.SwRadioButton347.ZControlId = 0
        Me.SwRadioButton347.ZDatabaseValue = Nothing
        Me.SwRadioButton347.ZFamily = 0
        Me.SwRadioButton347.ZIsKey = False
        Me.SwRadioButton347.ZSaveValue = Nothing
        Me.SwRadioButton347.ZTableName = Nothing
        Me.SwPanel103.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel103.Controls.Add(Me.SwRadioButton348)
        Me.SwPanel103.Controls.Add(Me.SwRadioButton349)
        Me.SwPanel103.Controls.Add(Me.SwRadioButton350)
        Me.SwPanel103.Location = New System.Drawing.Point(198, 27)
        Me.SwPanel103.Name = "SwPanel103"
        Me.SwPanel103.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel103.TabIndex = 353
        Me.SwPanel103.ZColumnName = ""
        Me.SwPanel103.ZPanelType = 1

        Me.SwRadioButton348.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton348.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton348.Name = "SwRadioButton348"
        Me.SwRadioButton348.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton348.TabIndex = 12
        Me.SwRadioButton348.Text = "Left"
        Me.SwRadioButton348.UseVisualStyleBackColor = False
        Me.SwRadioButton348.ZCheckedColor = 0
        Me.SwRadioButton348.ZColumnName = "imtshoter"
        Me.SwRadioButton348.ZControlId = 0
        Me.SwRadioButton348.ZDatabaseValue = Nothing
        Me.SwRadioButton348.ZFamily = 1
        Me.SwRadioButton348.ZIsKey = False
        Me.SwRadioButton348.ZSaveValue = Nothing
        Me.SwRadioButton348.ZTableName = Nothing

        Me.SwRadioButton349.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton349.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton349.Name = "SwRadioButton349"
        Me.SwRadioButton349.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton349.TabIndex = 14
        Me.SwRadioButton349.Text = "Both"
        Me.SwRadioButton349.UseVisualStyleBackColor = False
        Me.SwRadioButton349.ZCheckedColor = 0
        Me.SwRadioButton349.ZColumnName = "imtshoter"
        Me.SwRadioButton349.ZControlId = 0
        Me.SwRadioButton349.ZDatabaseValue = Nothing
        Me.SwRadioButton349.ZFamily = 0
        Me.SwRadioButton349.ZIsKey = False
        Me.SwRadioButton349.ZSaveValue = Nothing
        Me.SwRadioButton349.ZTableName = Nothing

        Me.SwRadioButton350.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton350.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton350.Name = "SwRadioButton350"
        Me.SwRadioButton350.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton350.TabIndex = 13
        Me.SwRadioButton350.Text = "Right"
        Me.SwRadioButton350.UseVisualStyleBackColor = False
        Me.SwRadioButton350.ZCheckedColor = 0
        Me.SwRadioButton350.ZColumnName = "imtshoter"
        Me.SwRadioButton350.ZControlId = 0
        Me.SwRadioButton350.ZDatabaseValue = Nothing
        Me.SwRadioButton350.ZFamily = 0
        Me.SwRadioButton350.ZIsKey = False
        Me.SwRadioButton350.ZSaveValue = Nothing
        Me.SwRadioButton350.ZTableName = Nothing
        Me.SwPanel104.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel104.Controls.Add(Me.SwRadioButton351)
        Me.SwPanel104.Controls.Add(Me.SwRadioButton352)
        Me.SwPanel104.Controls.Add(Me.SwRadioButton353)
        Me.SwPanel104.Location = New System.Drawing.Point(198, 283)
        Me.SwPanel104.Name = "SwPanel104"
        Me.SwPanel104.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel104.TabIndex = 363
        Me.SwPanel104.ZColumnName = ""
        Me.SwPanel104.ZPanelType = 1

        Me.SwRadioButton351.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton351.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton351.Name = "SwRadioButton351"
        Me.SwRadioButton351.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton351.TabIndex = 12
        Me.SwRadioButton351.Text = "Left"
        Me.SwRadioButton351.UseVisualStyleBackColor = False
        Me.SwRadioButton351.ZCheckedColor = 0
        Me.SwRadioButton351.ZColumnName = "imtshopma"
        Me.SwRadioButton351.ZControlId = 0
        Me.SwRadioButton351.ZDatabaseValue = Nothing
        Me.SwRadioButton351.ZFamily = 1
        Me.SwRadioButton351.ZIsKey = False
        Me.SwRadioButton351.ZSaveValue = Nothing
        Me.SwRadioButton351.ZTableName = Nothing

        Me.SwRadioButton352.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton352.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton352.Name = "SwRadioButton352"
        Me.SwRadioButton352.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton352.TabIndex = 14
        Me.SwRadioButton352.Text = "Both"
        Me.SwRadioButton352.UseVisualStyleBackColor = False
        Me.SwRadioButton352.ZCheckedColor = 0
        Me.SwRadioButton352.ZColumnName = "imtshopma"
        Me.SwRadioButton352.ZControlId = 0
        Me.SwRadioButton352.ZDatabaseValue = Nothing
        Me.SwRadioButton352.ZFamily = 0
        Me.SwRadioButton352.ZIsKey = False
        Me.SwRadioButton352.ZSaveValue = Nothing
        Me.SwRadioButton352.ZTableName = Nothing

        Me.SwRadioButton353.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton353.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton353.Name = "SwRadioButton353"
        Me.SwRadioButton353.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton353.TabIndex = 13
        Me.SwRadioButton353.Text = "Right"
        Me.SwRadioButton353.UseVisualStyleBackColor = False
        Me.SwRadioButton353.ZCheckedColor = 0
        Me.SwRadioButton353.ZColumnName = "imtshopma"
        Me.SwRadioButton353.ZControlId = 0
        Me.SwRadioButton353.ZDatabaseValue = Nothing
        Me.SwRadioButton353.ZFamily = 0
        Me.SwRadioButton353.ZIsKey = False
        Me.SwRadioButton353.ZSaveValue = Nothing
        Me.SwRadioButton353.ZTableName = Nothing
        Me.SwLabel165.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel165.Location = New System.Drawing.Point(30, 251)
        Me.SwLabel165.Name = "SwLabel165"
        Me.SwLabel165.Size = New System.Drawing.Size(136, 23)
        Me.SwLabel165.TabIndex = 352
        Me.SwLabel165.Text = "Triceps:"
        Me.SwLabel165.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel165.ZControlId = 0
        Me.SwPanel105.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel105.Controls.Add(Me.SwRadioButton354)
        Me.SwPanel105.Controls.Add(Me.SwRadioButton355)
        Me.SwPanel105.Controls.Add(Me.SwRadioButton356)
        Me.SwPanel105.Location = New System.Drawing.Point(198, 315)
        Me.SwPanel105.Name = "SwPanel105"
        Me.SwPanel105.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel105.TabIndex = 360
        Me.SwPanel105.ZColumnName = ""
        Me.SwPanel105.ZPanelType = 1

        Me.SwRadioButton354.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton354.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton354.Name = "SwRadioButton354"
        Me.SwRadioButton354.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton354.TabIndex = 12
        Me.SwRadioButton354.Text = "Left"
        Me.SwRadioButton354.UseVisualStyleBackColor = False
        Me.SwRadioButton354.ZCheckedColor = 0
        Me.SwRadioButton354.ZColumnName = "imtshopmi"
        Me.SwRadioButton354.ZControlId = 0
        Me.SwRadioButton354.ZDatabaseValue = Nothing
        Me.SwRadioButton354.ZFamily = 1
        Me.SwRadioButton354.ZIsKey = False
        Me.SwRadioButton354.ZSaveValue = Nothing
        Me.SwRadioButton354.ZTableName = Nothing

        Me.SwRadioButton355.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton355.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton355.Name = "SwRadioButton355"
        Me.SwRadioButton355.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton355.TabIndex = 14
        Me.SwRadioButton355.Text = "Both"
        Me.SwRadioButton355.UseVisualStyleBackColor = False
        Me.SwRadioButton355.ZCheckedColor = 0
        Me.SwRadioButton355.ZColumnName = "imtshopmi"
        Me.SwRadioButton355.ZControlId = 0
        Me.SwRadioButton355.ZDatabaseValue = Nothing
        Me.SwRadioButton355.ZFamily = 0
        Me.SwRadioButton355.ZIsKey = False
        Me.SwRadioButton355.ZSaveValue = Nothing
        Me.SwRadioButton355.ZTableName = Nothing

        Me.SwRadioButton356.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton356.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton356.Name = "SwRadioButton356"
        Me.SwRadioButton356.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton356.TabIndex = 13
        Me.SwRadioButton356.Text = "Right"
        Me.SwRadioButton356.UseVisualStyleBackColor = False
        Me.SwRadioButton356.ZCheckedColor = 0
        Me.SwRadioButton356.ZColumnName = "imtshopmi"
        Me.SwRadioButton356.ZControlId = 0
        Me.SwRadioButton356.ZDatabaseValue = Nothing
        Me.SwRadioButton356.ZFamily = 0
        Me.SwRadioButton356.ZIsKey = False
        Me.SwRadioButton356.ZSaveValue = Nothing
        Me.SwRadioButton356.ZTableName = Nothing
        Me.SwLabel166.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel166.Location = New System.Drawing.Point(30, 315)
        Me.SwLabel166.Name = "SwLabel166"
        Me.SwLabel166.Size = New System.Drawing.Size(128, 23)
        Me.SwLabel166.TabIndex = 351
        Me.SwLabel166.Text = "Pectoralis Minor:"
        Me.SwLabel166.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel166.ZControlId = 0
        Me.SwLabel152.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel152.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel152.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel152.Location = New System.Drawing.Point(6, 3)
        Me.SwLabel152.Name = "SwLabel152"
        Me.SwLabel152.Size = New System.Drawing.Size(200, 24)
        Me.SwLabel152.TabIndex = 153
        Me.SwLabel152.Text = "Increased Muscle Tone"
        Me.SwLabel152.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel152.ZControlId = 0
        Me.TabPage14.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage14.Controls.Add(Me.SwCheckBox129)
        Me.TabPage14.Controls.Add(Me.SwCheckBox130)
        Me.TabPage14.Controls.Add(Me.SwLabel164)
        Me.TabPage14.Controls.Add(Me.SwCycleButton62)
        Me.TabPage14.Controls.Add(Me.SwLabel167)
        Me.TabPage14.Controls.Add(Me.SwCycleButton107)
        Me.TabPage14.Controls.Add(Me.SwLabel168)
        Me.TabPage14.Controls.Add(Me.SwCycleButton108)
        Me.TabPage14.Controls.Add(Me.SwLabel169)
        Me.TabPage14.Controls.Add(Me.SwCycleButton109)
        Me.TabPage14.Controls.Add(Me.SwLabel170)
        Me.TabPage14.Controls.Add(Me.SwCycleButton110)
        Me.TabPage14.Controls.Add(Me.SwLabel171)
        Me.TabPage14.Controls.Add(Me.SwCycleButton111)
        Me.TabPage14.Controls.Add(Me.SwLabel172)
        Me.TabPage14.Controls.Add(Me.SwCycleButton112)
        Me.TabPage14.Controls.Add(Me.SwPanel97)
        Me.TabPage14.Controls.Add(Me.SwCycleButton113)
        Me.TabPage14.Controls.Add(Me.SwPanel106)
        Me.TabPage14.Controls.Add(Me.SwCycleButton114)
        Me.TabPage14.Controls.Add(Me.SwLabel173)
        Me.TabPage14.Controls.Add(Me.SwCycleButton115)
        Me.TabPage14.Controls.Add(Me.SwPanel107)
        Me.TabPage14.Controls.Add(Me.SwPanel108)
        Me.TabPage14.Controls.Add(Me.SwPanel109)
        Me.TabPage14.Controls.Add(Me.SwPanel110)
        Me.TabPage14.Controls.Add(Me.SwPanel111)
        Me.TabPage14.Controls.Add(Me.SwPanel112)
        Me.TabPage14.Controls.Add(Me.SwPanel113)
        Me.TabPage14.Controls.Add(Me.SwLabel174)
        Me.TabPage14.Controls.Add(Me.SwPanel114)
        Me.TabPage14.Controls.Add(Me.SwLabel175)
        Me.TabPage14.Controls.Add(Me.SwLabel153)
        Me.TabPage14.Location = New System.Drawing.Point(4, 27)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Size = New System.Drawing.Size(848, 482)
        Me.TabPage14.TabIndex = 2
        Me.TabPage14.Text = "Trigger Points"
        Me.SwCheckBox129.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox129.ForeColor = System.Drawing.Color.LimeGreen
        Me.SwCheckBox129.Location = New System.Drawing.Point(344, 4)
        Me.SwCheckBox129.Name = "SwCheckBox129"
        Me.SwCheckBox129.Size = New System.Drawing.Size(112, 24)
        Me.SwCheckBox129.TabIndex = 407
        Me.SwCheckBox129.Text = "WNL Right"
        Me.SwCheckBox129.UseVisualStyleBackColor = False
        Me.SwCheckBox129.ZCheckedColor = 0
        Me.SwCheckBox129.ZColumnName = "mftshownl_r"
        Me.SwCheckBox129.ZControlId = 0
        Me.SwCheckBox129.ZDatabaseValue = Nothing
        Me.SwCheckBox129.ZIsKey = False
        Me.SwCheckBox129.ZSaveValue = "Y"
        Me.SwCheckBox129.ZTableName = Nothing
        Me.SwCheckBox130.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox130.ForeColor = System.Drawing.Color.LimeGreen
        Me.SwCheckBox130.Location = New System.Drawing.Point(198, 4)
        Me.SwCheckBox130.Name = "SwCheckBox130"
        Me.SwCheckBox130.Size = New System.Drawing.Size(127, 24)
        Me.SwCheckBox130.TabIndex = 406
        Me.SwCheckBox130.Text = "WNL Left"
        Me.SwCheckBox130.UseVisualStyleBackColor = False
        Me.SwCheckBox130.ZCheckedColor = 0
        Me.SwCheckBox130.ZColumnName = "mftshownl_l"
        Me.SwCheckBox130.ZControlId = 0
        Me.SwCheckBox130.ZDatabaseValue = Nothing
        Me.SwCheckBox130.ZIsKey = False
        Me.SwCheckBox130.ZSaveValue = "Y"
        Me.SwCheckBox130.ZTableName = Nothing
        Me.SwLabel164.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel164.Location = New System.Drawing.Point(30, 27)
        Me.SwLabel164.Name = "SwLabel164"
        Me.SwLabel164.Size = New System.Drawing.Size(136, 23)
        Me.SwLabel164.TabIndex = 381
        Me.SwLabel164.Text = "Teres Major:"
        Me.SwLabel164.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel164.ZControlId = 0
        Me.SwCycleButton62.ButtonType = CycleButton.swCycleButton.xButtonType.RadioButton
        Me.SwCycleButton62.Location = New System.Drawing.Point(438, 315)
        Me.SwCycleButton62.Name = "SwCycleButton62"
        Me.SwCycleButton62.Size = New System.Drawing.Size(170, 23)
        Me.SwCycleButton62.TabIndex = 405
        Me.SwCycleButton62.Text = "(right side worse)"
        Me.SwCycleButton62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton62.ZColumnName = "mftshopmi_det"
        Me.SwCycleButton62.ZDatabaseValue = "(right side worse)"
        Me.SwLabel167.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel167.Location = New System.Drawing.Point(30, 91)
        Me.SwLabel167.Name = "SwLabel167"
        Me.SwLabel167.Size = New System.Drawing.Size(112, 23)
        Me.SwLabel167.TabIndex = 380
        Me.SwLabel167.Text = "Supraspinatus:"
        Me.SwLabel167.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel167.ZControlId = 0
        Me.SwCycleButton107.ButtonType = CycleButton.swCycleButton.xButtonType.RadioButton
        Me.SwCycleButton107.Location = New System.Drawing.Point(438, 283)
        Me.SwCycleButton107.Name = "SwCycleButton107"
        Me.SwCycleButton107.Size = New System.Drawing.Size(170, 23)
        Me.SwCycleButton107.TabIndex = 404
        Me.SwCycleButton107.Text = "(right side worse)"
        Me.SwCycleButton107.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton107.ZColumnName = "mftshopma_det"
        Me.SwCycleButton107.ZDatabaseValue = "(right side worse)"
        Me.SwLabel168.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel168.Location = New System.Drawing.Point(30, 123)
        Me.SwLabel168.Name = "SwLabel168"
        Me.SwLabel168.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel168.TabIndex = 379
        Me.SwLabel168.Text = "Infraspinatus:"
        Me.SwLabel168.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel168.ZControlId = 0
        Me.SwCycleButton108.ButtonType = CycleButton.swCycleButton.xButtonType.RadioButton
        Me.SwCycleButton108.Location = New System.Drawing.Point(438, 251)
        Me.SwCycleButton108.Name = "SwCycleButton108"
        Me.SwCycleButton108.Size = New System.Drawing.Size(170, 23)
        Me.SwCycleButton108.TabIndex = 403
        Me.SwCycleButton108.Text = "(right side worse)"
        Me.SwCycleButton108.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton108.ZColumnName = "mftshotri_det"
        Me.SwCycleButton108.ZDatabaseValue = "(right side worse)"
        Me.SwLabel169.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel169.Location = New System.Drawing.Point(30, 155)
        Me.SwLabel169.Name = "SwLabel169"
        Me.SwLabel169.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel169.TabIndex = 378
        Me.SwLabel169.Text = "Deltoid:"
        Me.SwLabel169.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel169.ZControlId = 0
        Me.SwCycleButton109.ButtonType = CycleButton.swCycleButton.xButtonType.RadioButton
        Me.SwCycleButton109.Location = New System.Drawing.Point(438, 219)
        Me.SwCycleButton109.Name = "SwCycleButton109"
        Me.SwCycleButton109.Size = New System.Drawing.Size(170, 23)
        Me.SwCycleButton109.TabIndex = 402
        Me.SwCycleButton109.Text = "(right side worse)"
        Me.SwCycleButton109.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton109.ZColumnName = "mftshobic_det"
        Me.SwCycleButton109.ZDatabaseValue = "(right side worse)"
        Me.SwLabel170.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel170.Location = New System.Drawing.Point(30, 187)
        Me.SwLabel170.Name = "SwLabel170"
        Me.SwLabel170.Size = New System.Drawing.Size(112, 23)
        Me.SwLabel170.TabIndex = 377
        Me.SwLabel170.Text = "Subscapularis:"
        Me.SwLabel170.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel170.ZControlId = 0
        Me.SwCycleButton110.ButtonType = CycleButton.swCycleButton.xButtonType.RadioButton
        Me.SwCycleButton110.Location = New System.Drawing.Point(438, 187)
        Me.SwCycleButton110.Name = "SwCycleButton110"
        Me.SwCycleButton110.Size = New System.Drawing.Size(170, 23)
        Me.SwCycleButton110.TabIndex = 401
        Me.SwCycleButton110.Text = "(right side worse)"
        Me.SwCycleButton110.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton110.ZColumnName = "mftshosub_det"
        Me.SwCycleButton110.ZDatabaseValue = "(right side worse)"
        Me.SwLabel171.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel171.Location = New System.Drawing.Point(30, 219)
        Me.SwLabel171.Name = "SwLabel171"
        Me.SwLabel171.Size = New System.Drawing.Size(128, 23)
        Me.SwLabel171.TabIndex = 376
        Me.SwLabel171.Text = "Biceps:"
        Me.SwLabel171.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel171.ZControlId = 0
        Me.SwCycleButton111.ButtonType = CycleButton.swCycleButton.xButtonType.RadioButton
        Me.SwCycleButton111.Location = New System.Drawing.Point(438, 155)
        Me.SwCycleButton111.Name = "SwCycleButton111"
        Me.SwCycleButton111.Size = New System.Drawing.Size(170, 23)
        Me.SwCycleButton111.TabIndex = 400
        Me.SwCycleButton111.Text = "(right side worse)"
        Me.SwCycleButton111.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton111.ZColumnName = "mftshodel_det"
        Me.SwCycleButton111.ZDatabaseValue = "(right side worse)"
        Me.SwLabel172.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel172.Location = New System.Drawing.Point(30, 59)
        Me.SwLabel172.Name = "SwLabel172"
        Me.SwLabel172.Size = New System.Drawing.Size(136, 23)
        Me.SwLabel172.TabIndex = 394
        Me.SwLabel172.Text = "Teres Minor:"
        Me.SwLabel172.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel172.ZControlId = 0
        Me.SwCycleButton112.ButtonType = CycleButton.swCycleButton.xButtonType.RadioButton
        Me.SwCycleButton112.Location = New System.Drawing.Point(438, 123)
        Me.SwCycleButton112.Name = "SwCycleButton112"
        Me.SwCycleButton112.Size = New System.Drawing.Size(170, 23)
        Me.SwCycleButton112.TabIndex = 399
        Me.SwCycleButton112.Text = "(right side worse)"
        Me.SwCycleButton112.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton112.ZColumnName = "mftshoinf_det"
        Me.SwCycleButton112.ZDatabaseValue = "(right side worse)"
        Me.SwPanel97.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel97.Controls.Add(Me.SwRadioButton330)
        Me.SwPanel97.Controls.Add(Me.SwRadioButton331)
        Me.SwPanel97.Controls.Add(Me.SwRadioButton332)
        Me.SwPanel97.Location = New System.Drawing.Point(198, 251)
        Me.SwPanel97.Name = "SwPanel97"
        Me.SwPanel97.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel97.TabIndex = 390
        Me.SwPanel97.ZColumnName = ""
        Me.SwPanel97.ZPanelType = 1

        Me.SwRadioButton330.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton330.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton330.Name = "SwRadioButton330"
        Me.SwRadioButton330.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton330.TabIndex = 12
        Me.SwRadioButton330.Text = "Left"
        Me.SwRadioButton330.UseVisualStyleBackColor = False
        Me.SwRadioButton330.ZCheckedColor = 0
        Me.SwRadioButton330.ZColumnName = "mftshotri"
        Me.SwRadioButton330.ZControlId = 0
        Me.SwRadioButton330.ZDatabaseValue = Nothing
        Me.SwRadioButton330.ZFamily = 1
        Me.SwRadioButton330.ZIsKey = False
        Me.SwRadioButton330.ZSaveValue = Nothing
        Me.SwRadioButton330.ZTableName = Nothing

        Me.SwRadioButton331.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton331.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton331.Name = "SwRadioButton331"
        Me.SwRadioButton331.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton331.TabIndex = 14
        Me.SwRadioButton331.Text = "Both"
        Me.SwRadioButton331.UseVisualStyleBackColor = False
        Me.SwRadioButton331.ZCheckedColor = 0
        Me.SwRadioButton331.ZColumnName = "mftshotri"
        Me.SwRadioButton331.ZControlId = 0
        Me.SwRadioButton331.ZDatabaseValue = Nothing
        Me.SwRadioButton331.ZFamily = 0
        Me.SwRadioButton331.ZIsKey = False
        Me.SwRadioButton331.ZSaveValue = Nothing
        Me.SwRadioButton331.ZTableName = Nothing

        Me.SwRadioButton332.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton332.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton332.Name = "SwRadioButton332"
        Me.SwRadioButton332.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton332.TabIndex = 13
        Me.SwRadioButton332.Text = "Right"
        Me.SwRadioButton332.UseVisualStyleBackColor = False
        Me.SwRadioButton332.ZCheckedColor = 0
        Me.SwRadioButton332.ZColumnName = "mftshotri"
        Me.SwRadioButton332.ZControlId = 0
        Me.SwRadioButton332.ZDatabaseValue = Nothing
        Me.SwRadioButton332.ZFamily = 0
        Me.SwRadioButton332.ZIsKey = False
        Me.SwRadioButton332.ZSaveValue = Nothing
        Me.SwRadioButton332.ZTableName = Nothing
        Me.SwCycleButton113.ButtonType = CycleButton.swCycleButton.xButtonType.RadioButton
        Me.SwCycleButton113.Location = New System.Drawing.Point(438, 91)
        Me.SwCycleButton113.Name = "SwCycleButton113"
        Me.SwCycleButton113.Size = New System.Drawing.Size(170, 23)
        Me.SwCycleButton113.TabIndex = 398
        Me.SwCycleButton113.Text = "(right side worse)"
        Me.SwCycleButton113.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton113.ZColumnName = "mftshosup_det"
        Me.SwCycleButton113.ZDatabaseValue = "(right side worse)"
        Me.SwPanel106.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel106.Controls.Add(Me.SwRadioButton357)
        Me.SwPanel106.Controls.Add(Me.SwRadioButton358)
        Me.SwPanel106.Controls.Add(Me.SwRadioButton359)
        Me.SwPanel106.Location = New System.Drawing.Point(198, 59)
        Me.SwPanel106.Name = "SwPanel106"
        Me.SwPanel106.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel106.TabIndex = 395
        Me.SwPanel106.ZColumnName = ""
        Me.SwPanel106.ZPanelType = 1

        Me.SwRadioButton357.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton357.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton357.Name = "SwRadioButton357"
        Me.SwRadioButton357.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton357.TabIndex = 12
        Me.SwRadioButton357.Text = "Left"
        Me.SwRadioButton357.UseVisualStyleBackColor = False
        Me.SwRadioButton357.ZCheckedColor = 0
        Me.SwRadioButton357.ZColumnName = "mftshotrm"
        Me.SwRadioButton357.ZControlId = 0
        Me.SwRadioButton357.ZDatabaseValue = Nothing
        Me.SwRadioButton357.ZFamily = 1
        Me.SwRadioButton357.ZIsKey = False
        Me.SwRadioButton357.ZSaveValue = Nothing
        Me.SwRadioButton357.ZTableName = Nothing

        Me.SwRadioButton358.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton358.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton358.Name = "SwRadioButton358"
        Me.SwRadioButton358.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton358.TabIndex = 14
        Me.SwRadioButton358.Text = "Both"
        Me.SwRadioButton358.UseVisualStyleBackColor = False
        Me.SwRadioButton358.ZCheckedColor = 0
        Me.SwRadioButton358.ZColumnName = "mftshotrm"
        Me.SwRadioButton358.ZControlId = 0
        Me.SwRadioButton358.ZDatabaseValue = Nothing
        Me.SwRadioButton358.ZFamily = 0
        Me.SwRadioButton358.ZIsKey = False
        Me.SwRadioButton358.ZSaveValue = Nothing
        Me.SwRadioButton358.ZTableName = Nothing

        Me.SwRadioButton359.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton359.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton359.Name = "SwRadioButton359"
        Me.SwRadioButton359.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton359.TabIndex = 13
        Me.SwRadioButton359.Text = "Right"
        Me.SwRadioButton359.UseVisualStyleBackColor = False
        Me.SwRadioButton359.ZCheckedColor = 0
        Me.SwRadioButton359.ZColumnName = "mftshotrm"
        Me.SwRadioButton359.ZControlId = 0
        Me.SwRadioButton359.ZDatabaseValue = Nothing
        Me.SwRadioButton359.ZFamily = 0
        Me.SwRadioButton359.ZIsKey = False
        Me.SwRadioButton359.ZSaveValue = Nothing
        Me.SwRadioButton359.ZTableName = Nothing
        Me.SwCycleButton114.ButtonType = CycleButton.swCycleButton.xButtonType.RadioButton
        Me.SwCycleButton114.Location = New System.Drawing.Point(438, 59)
        Me.SwCycleButton114.Name = "SwCycleButton114"
        Me.SwCycleButton114.Size = New System.Drawing.Size(170, 23)
        Me.SwCycleButton114.TabIndex = 397
        Me.SwCycleButton114.Text = "(right side worse)"
        Me.SwCycleButton114.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton114.ZColumnName = "mftshotrm_det"
        Me.SwCycleButton114.ZDatabaseValue = "(right side worse)"
        Me.SwLabel173.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel173.Location = New System.Drawing.Point(30, 283)
        Me.SwLabel173.Name = "SwLabel173"
        Me.SwLabel173.Size = New System.Drawing.Size(136, 23)
        Me.SwLabel173.TabIndex = 392
        Me.SwLabel173.Text = "Pectoralis Major:"
        Me.SwLabel173.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel173.ZControlId = 0
        Me.SwCycleButton115.ButtonType = CycleButton.swCycleButton.xButtonType.RadioButton
        Me.SwCycleButton115.Location = New System.Drawing.Point(438, 27)
        Me.SwCycleButton115.Name = "SwCycleButton115"
    End Sub

End Class
