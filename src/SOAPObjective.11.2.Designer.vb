Partial Public Class SOAPObjective
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
        Me.SwPanel25.Controls.Add(Me.SwRadioButton126)
        Me.SwPanel25.Location = New System.Drawing.Point(200, 232)
        Me.SwPanel25.Name = "SwPanel25"
        Me.SwPanel25.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel25.TabIndex = 157
        Me.SwPanel25.ZPanelType = 1
        Me.SwRadioButton124.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton124.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton124.Name = "SwRadioButton124"
        Me.SwRadioButton124.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton124.TabIndex = 0
        Me.SwRadioButton124.Text = "Left"
        Me.SwRadioButton124.ZCheckedColor = 0
        Me.SwRadioButton124.ZColumnName = "Imtthotra"
        Me.SwRadioButton124.ZControlId = 0
        Me.SwRadioButton124.ZDatabaseValue = Nothing
        Me.SwRadioButton124.ZFamily = 1
        Me.SwRadioButton124.ZIsKey = False
        Me.SwRadioButton124.ZSaveValue = Nothing
        Me.SwRadioButton124.ZTableName = Nothing
        Me.SwRadioButton125.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton125.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton125.Name = "SwRadioButton125"
        Me.SwRadioButton125.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton125.TabIndex = 2
        Me.SwRadioButton125.Text = "Both"
        Me.SwRadioButton125.ZCheckedColor = 0
        Me.SwRadioButton125.ZColumnName = "Imtthotra"
        Me.SwRadioButton125.ZControlId = 0
        Me.SwRadioButton125.ZDatabaseValue = Nothing
        Me.SwRadioButton125.ZFamily = 0
        Me.SwRadioButton125.ZIsKey = False
        Me.SwRadioButton125.ZSaveValue = Nothing
        Me.SwRadioButton125.ZTableName = Nothing
        Me.SwRadioButton126.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton126.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton126.Name = "SwRadioButton126"
        Me.SwRadioButton126.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton126.TabIndex = 1
        Me.SwRadioButton126.Text = "Right"
        Me.SwRadioButton126.ZCheckedColor = 0
        Me.SwRadioButton126.ZColumnName = "Imtthotra"
        Me.SwRadioButton126.ZControlId = 0
        Me.SwRadioButton126.ZDatabaseValue = Nothing
        Me.SwRadioButton126.ZFamily = 0
        Me.SwRadioButton126.ZIsKey = False
        Me.SwRadioButton126.ZSaveValue = Nothing
        Me.SwRadioButton126.ZTableName = Nothing
        Me.SwPanel26.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel26.Controls.Add(Me.SwRadioButton127)
        Me.SwPanel26.Controls.Add(Me.SwRadioButton128)
        Me.SwPanel26.Controls.Add(Me.SwRadioButton129)
        Me.SwPanel26.Location = New System.Drawing.Point(200, 208)
        Me.SwPanel26.Name = "SwPanel26"
        Me.SwPanel26.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel26.TabIndex = 155
        Me.SwPanel26.ZPanelType = 1
        Me.SwRadioButton127.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton127.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton127.Name = "SwRadioButton127"
        Me.SwRadioButton127.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton127.TabIndex = 0
        Me.SwRadioButton127.Text = "Left"
        Me.SwRadioButton127.ZCheckedColor = 0
        Me.SwRadioButton127.ZColumnName = "Imtthoera"
        Me.SwRadioButton127.ZControlId = 0
        Me.SwRadioButton127.ZDatabaseValue = Nothing
        Me.SwRadioButton127.ZFamily = 1
        Me.SwRadioButton127.ZIsKey = False
        Me.SwRadioButton127.ZSaveValue = Nothing
        Me.SwRadioButton127.ZTableName = Nothing
        Me.SwRadioButton128.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton128.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton128.Name = "SwRadioButton128"
        Me.SwRadioButton128.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton128.TabIndex = 2
        Me.SwRadioButton128.Text = "Both"
        Me.SwRadioButton128.ZCheckedColor = 0
        Me.SwRadioButton128.ZColumnName = "Imtthoera"
        Me.SwRadioButton128.ZControlId = 0
        Me.SwRadioButton128.ZDatabaseValue = Nothing
        Me.SwRadioButton128.ZFamily = 0
        Me.SwRadioButton128.ZIsKey = False
        Me.SwRadioButton128.ZSaveValue = Nothing
        Me.SwRadioButton128.ZTableName = Nothing
        Me.SwRadioButton129.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton129.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton129.Name = "SwRadioButton129"
        Me.SwRadioButton129.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton129.TabIndex = 1
        Me.SwRadioButton129.Text = "Right"
        Me.SwRadioButton129.ZCheckedColor = 0
        Me.SwRadioButton129.ZColumnName = "Imtthoera"
        Me.SwRadioButton129.ZControlId = 0
        Me.SwRadioButton129.ZDatabaseValue = Nothing
        Me.SwRadioButton129.ZFamily = 0
        Me.SwRadioButton129.ZIsKey = False
        Me.SwRadioButton129.ZSaveValue = Nothing
        Me.SwRadioButton129.ZTableName = Nothing
        Me.SwPanel32.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel32.Controls.Add(Me.SwRadioButton133)
        Me.SwPanel32.Controls.Add(Me.SwRadioButton134)
        Me.SwPanel32.Controls.Add(Me.SwRadioButton135)
        Me.SwPanel32.Location = New System.Drawing.Point(200, 80)
        Me.SwPanel32.Name = "SwPanel32"
        Me.SwPanel32.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel32.TabIndex = 151
        Me.SwPanel32.ZPanelType = 1
        Me.SwRadioButton133.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton133.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton133.Name = "SwRadioButton133"
        Me.SwRadioButton133.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton133.TabIndex = 0
        Me.SwRadioButton133.Text = "Left"
        Me.SwRadioButton133.ZCheckedColor = 0
        Me.SwRadioButton133.ZColumnName = "tenthocovj"
        Me.SwRadioButton133.ZControlId = 0
        Me.SwRadioButton133.ZDatabaseValue = Nothing
        Me.SwRadioButton133.ZFamily = 1
        Me.SwRadioButton133.ZIsKey = False
        Me.SwRadioButton133.ZSaveValue = Nothing
        Me.SwRadioButton133.ZTableName = Nothing
        Me.SwRadioButton134.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton134.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton134.Name = "SwRadioButton134"
        Me.SwRadioButton134.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton134.TabIndex = 2
        Me.SwRadioButton134.Text = "Both"
        Me.SwRadioButton134.ZCheckedColor = 0
        Me.SwRadioButton134.ZColumnName = "tenthocovj"
        Me.SwRadioButton134.ZControlId = 0
        Me.SwRadioButton134.ZDatabaseValue = Nothing
        Me.SwRadioButton134.ZFamily = 0
        Me.SwRadioButton134.ZIsKey = False
        Me.SwRadioButton134.ZSaveValue = Nothing
        Me.SwRadioButton134.ZTableName = Nothing
        Me.SwRadioButton135.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton135.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton135.Name = "SwRadioButton135"
        Me.SwRadioButton135.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton135.TabIndex = 1
        Me.SwRadioButton135.Text = "Right"
        Me.SwRadioButton135.ZCheckedColor = 0
        Me.SwRadioButton135.ZColumnName = "tenthocovj"
        Me.SwRadioButton135.ZControlId = 0
        Me.SwRadioButton135.ZDatabaseValue = Nothing
        Me.SwRadioButton135.ZFamily = 0
        Me.SwRadioButton135.ZIsKey = False
        Me.SwRadioButton135.ZSaveValue = Nothing
        Me.SwRadioButton135.ZTableName = Nothing
        Me.SwPanel35.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel35.Controls.Add(Me.SwRadioButton136)
        Me.SwPanel35.Controls.Add(Me.SwRadioButton137)
        Me.SwPanel35.Controls.Add(Me.SwRadioButton138)
        Me.SwPanel35.Location = New System.Drawing.Point(200, 56)
        Me.SwPanel35.Name = "SwPanel35"
        Me.SwPanel35.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel35.TabIndex = 148
        Me.SwPanel35.ZPanelType = 1
        Me.SwRadioButton136.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton136.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton136.Name = "SwRadioButton136"
        Me.SwRadioButton136.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton136.TabIndex = 0
        Me.SwRadioButton136.Text = "Left"
        Me.SwRadioButton136.ZCheckedColor = 0
        Me.SwRadioButton136.ZColumnName = "tenthocosj"
        Me.SwRadioButton136.ZControlId = 0
        Me.SwRadioButton136.ZDatabaseValue = Nothing
        Me.SwRadioButton136.ZFamily = 1
        Me.SwRadioButton136.ZIsKey = False
        Me.SwRadioButton136.ZSaveValue = Nothing
        Me.SwRadioButton136.ZTableName = Nothing
        Me.SwRadioButton137.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton137.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton137.Name = "SwRadioButton137"
        Me.SwRadioButton137.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton137.TabIndex = 2
        Me.SwRadioButton137.Text = "Both"
        Me.SwRadioButton137.ZCheckedColor = 0
        Me.SwRadioButton137.ZColumnName = "tenthocosj"
        Me.SwRadioButton137.ZControlId = 0
        Me.SwRadioButton137.ZDatabaseValue = Nothing
        Me.SwRadioButton137.ZFamily = 0
        Me.SwRadioButton137.ZIsKey = False
        Me.SwRadioButton137.ZSaveValue = Nothing
        Me.SwRadioButton137.ZTableName = Nothing
        Me.SwRadioButton138.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton138.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton138.Name = "SwRadioButton138"
        Me.SwRadioButton138.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton138.TabIndex = 1
        Me.SwRadioButton138.Text = "Right"
        Me.SwRadioButton138.ZCheckedColor = 0
        Me.SwRadioButton138.ZColumnName = "tenthocosj"
        Me.SwRadioButton138.ZControlId = 0
        Me.SwRadioButton138.ZDatabaseValue = Nothing
        Me.SwRadioButton138.ZFamily = 0
        Me.SwRadioButton138.ZIsKey = False
        Me.SwRadioButton138.ZSaveValue = Nothing
        Me.SwRadioButton138.ZTableName = Nothing
        Me.SwLabel57.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel57.Location = New System.Drawing.Point(32, 256)
        Me.SwLabel57.Name = "SwLabel57"
        Me.SwLabel57.Size = New System.Drawing.Size(128, 23)
        Me.SwLabel57.TabIndex = 21
        Me.SwLabel57.Text = "Levator:"
        Me.SwLabel57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel58.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel58.Location = New System.Drawing.Point(32, 232)
        Me.SwLabel58.Name = "SwLabel58"
        Me.SwLabel58.Size = New System.Drawing.Size(128, 23)
        Me.SwLabel58.TabIndex = 20
        Me.SwLabel58.Text = "Trapezius:"
        Me.SwLabel58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel59.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel59.Location = New System.Drawing.Point(32, 208)
        Me.SwLabel59.Name = "SwLabel59"
        Me.SwLabel59.Size = New System.Drawing.Size(128, 23)
        Me.SwLabel59.TabIndex = 19
        Me.SwLabel59.Text = "Erector SP:"
        Me.SwLabel59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel60.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel60.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel60.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel60.Location = New System.Drawing.Point(8, 160)
        Me.SwLabel60.Name = "SwLabel60"
        Me.SwLabel60.Size = New System.Drawing.Size(200, 23)
        Me.SwLabel60.TabIndex = 17
        Me.SwLabel60.Text = "Increased Muscle Tone"
        Me.SwLabel60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel61.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel61.Location = New System.Drawing.Point(32, 112)
        Me.SwLabel61.Name = "SwLabel61"
        Me.SwLabel61.Size = New System.Drawing.Size(128, 23)
        Me.SwLabel61.TabIndex = 4
        Me.SwLabel61.Text = "Spinous Process:"
        Me.SwLabel61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel62.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel62.Location = New System.Drawing.Point(32, 80)
        Me.SwLabel62.Name = "SwLabel62"
        Me.SwLabel62.Size = New System.Drawing.Size(160, 23)
        Me.SwLabel62.TabIndex = 3
        Me.SwLabel62.Text = "Costovertebral Joints:"
        Me.SwLabel62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel63.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel63.Location = New System.Drawing.Point(32, 56)
        Me.SwLabel63.Name = "SwLabel63"
        Me.SwLabel63.Size = New System.Drawing.Size(176, 23)
        Me.SwLabel63.TabIndex = 2
        Me.SwLabel63.Text = "Costotransverse Joints:"
        Me.SwLabel63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel64.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel64.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel64.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel64.Location = New System.Drawing.Point(8, 8)
        Me.SwLabel64.Name = "SwLabel64"
        Me.SwLabel64.Size = New System.Drawing.Size(120, 23)
        Me.SwLabel64.TabIndex = 0
        Me.SwLabel64.Text = "Tenderness"
        Me.SwLabel64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TabPage6.Controls.Add(Me.SwCycleButton99)
        Me.TabPage6.Controls.Add(Me.SwCycleButton100)
        Me.TabPage6.Controls.Add(Me.SwCycleButton101)
        Me.TabPage6.Controls.Add(Me.SwCycleButton102)
        Me.TabPage6.Controls.Add(Me.SwCycleButton91)
        Me.TabPage6.Controls.Add(Me.SwCycleButton96)
        Me.TabPage6.Controls.Add(Me.SwCycleButton97)
        Me.TabPage6.Controls.Add(Me.SwCycleButton98)
        Me.TabPage6.Controls.Add(Me.SwCycleButton17)
        Me.TabPage6.Controls.Add(Me.SwCycleButton19)
        Me.TabPage6.Controls.Add(Me.SwCycleButton21)
        Me.TabPage6.Controls.Add(Me.SwCycleButton23)
        Me.TabPage6.Controls.Add(Me.SwPanel87)
        Me.TabPage6.Controls.Add(Me.SwLabel135)
        Me.TabPage6.Controls.Add(Me.SwPanel86)
        Me.TabPage6.Controls.Add(Me.SwLabel134)
        Me.TabPage6.Controls.Add(Me.SwCheckBox26)
        Me.TabPage6.Controls.Add(Me.SwPanel57)
        Me.TabPage6.Controls.Add(Me.SwLabel93)
        Me.TabPage6.Controls.Add(Me.SwLabel80)
        Me.TabPage6.Controls.Add(Me.SwPanel46)
        Me.TabPage6.Controls.Add(Me.SwPanel45)
        Me.TabPage6.Controls.Add(Me.SwLabel79)
        Me.TabPage6.Controls.Add(Me.SwPanel44)
        Me.TabPage6.Controls.Add(Me.SwLabel78)
        Me.TabPage6.Controls.Add(Me.SwTextBox4)
        Me.TabPage6.Controls.Add(Me.SwPanel40)
        Me.TabPage6.Controls.Add(Me.SwLabel69)
        Me.TabPage6.Controls.Add(Me.SwLabel70)
        Me.TabPage6.Controls.Add(Me.SwCheckBox4)
        Me.TabPage6.Controls.Add(Me.SwCheckBox6)
        Me.TabPage6.Controls.Add(Me.SwCheckBox3)
        Me.TabPage6.Controls.Add(Me.SwCheckBox2)
        Me.TabPage6.Controls.Add(Me.SwCheckBox1)
        Me.TabPage6.Controls.Add(Me.SwCheckBox5)
        Me.TabPage6.Controls.Add(Me.SwLabel37)
        Me.TabPage6.Controls.Add(Me.SwLabel42)
        Me.TabPage6.Controls.Add(Me.SwPanel27)
        Me.TabPage6.Controls.Add(Me.SwPanel28)
        Me.TabPage6.Controls.Add(Me.SwPanel30)
        Me.TabPage6.Controls.Add(Me.SwPanel31)
        Me.TabPage6.Controls.Add(Me.SwPanel33)
        Me.TabPage6.Controls.Add(Me.SwPanel34)
        Me.TabPage6.Controls.Add(Me.SwLabel36)
        Me.TabPage6.Controls.Add(Me.SwLabel39)
        Me.TabPage6.Controls.Add(Me.SwLabel44)
        Me.TabPage6.Controls.Add(Me.SwLabel45)
        Me.TabPage6.Controls.Add(Me.SwLabel46)
        Me.TabPage6.Controls.Add(Me.SwLabel47)
        Me.TabPage6.Controls.Add(Me.SwLabel48)
        Me.TabPage6.Controls.Add(Me.SwLabel43)
        Me.TabPage6.Location = New System.Drawing.Point(4, 27)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(856, 513)
        Me.TabPage6.TabIndex = 2
        Me.TabPage6.Text = "Lumbar"
        Me.SwCycleButton17.ButtonType = 1
        Me.SwCycleButton17.Location = New System.Drawing.Point(536, 112)
        Me.SwCycleButton17.Name = "SwCycleButton17"
        Me.SwCycleButton17.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton17.TabIndex = 329
        Me.SwCycleButton17.Text = "Grade ?"
        Me.SwCycleButton17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton17.ZColumnName = "tenlumsp_det"
        Me.SwCycleButton17.ZDatabaseValue = ""
        Me.SwCycleButton19.ButtonType = 1
        Me.SwCycleButton19.Location = New System.Drawing.Point(536, 80)
        Me.SwCycleButton19.Name = "SwCycleButton19"
        Me.SwCycleButton19.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton19.TabIndex = 327
        Me.SwCycleButton19.Text = "Grade ?"
        Me.SwCycleButton19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton19.ZColumnName = "tenlumqua_det"
        Me.SwCycleButton19.ZDatabaseValue = ""
        Me.SwCycleButton21.ButtonType = 1
        Me.SwCycleButton21.Location = New System.Drawing.Point(536, 56)
        Me.SwCycleButton21.Name = "SwCycleButton21"
        Me.SwCycleButton21.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton21.TabIndex = 325
        Me.SwCycleButton21.Text = "Grade ?"
        Me.SwCycleButton21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton21.ZColumnName = "tenlumerec_det"
        Me.SwCycleButton21.ZDatabaseValue = ""
        Me.SwCycleButton23.ButtonType = 1
        Me.SwCycleButton23.Location = New System.Drawing.Point(536, 32)
        Me.SwCycleButton23.Name = "SwCycleButton23"
        Me.SwCycleButton23.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton23.TabIndex = 321
        Me.SwCycleButton23.Text = "Grade ?"
        Me.SwCycleButton23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton23.ZColumnName = "tenlumreg_det"
        Me.SwCycleButton23.ZDatabaseValue = ""
        Me.SwPanel87.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel87.Controls.Add(Me.SwRadioButton300)
        Me.SwPanel87.Controls.Add(Me.SwRadioButton301)
        Me.SwPanel87.Controls.Add(Me.SwRadioButton302)
        Me.SwPanel87.Location = New System.Drawing.Point(200, 32)
        Me.SwPanel87.Name = "SwPanel87"
        Me.SwPanel87.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel87.TabIndex = 221
        Me.SwPanel87.ZPanelType = 1
        Me.SwRadioButton300.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton300.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton300.Name = "SwRadioButton300"
        Me.SwRadioButton300.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton300.TabIndex = 0
        Me.SwRadioButton300.Text = "Left"
        Me.SwRadioButton300.ZCheckedColor = 0
        Me.SwRadioButton300.ZColumnName = "tenlumreg"
        Me.SwRadioButton300.ZControlId = 0
        Me.SwRadioButton300.ZDatabaseValue = Nothing
        Me.SwRadioButton300.ZFamily = 1
        Me.SwRadioButton300.ZIsKey = False
        Me.SwRadioButton300.ZSaveValue = Nothing
        Me.SwRadioButton300.ZTableName = Nothing
        Me.SwRadioButton301.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton301.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton301.Name = "SwRadioButton301"
        Me.SwRadioButton301.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton301.TabIndex = 2
        Me.SwRadioButton301.Text = "Both"
        Me.SwRadioButton301.ZCheckedColor = 0
        Me.SwRadioButton301.ZColumnName = "tenlumreg"
        Me.SwRadioButton301.ZControlId = 0
        Me.SwRadioButton301.ZDatabaseValue = Nothing
        Me.SwRadioButton301.ZFamily = 0
        Me.SwRadioButton301.ZIsKey = False
        Me.SwRadioButton301.ZSaveValue = Nothing
        Me.SwRadioButton301.ZTableName = Nothing
        Me.SwRadioButton302.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton302.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton302.Name = "SwRadioButton302"
        Me.SwRadioButton302.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton302.TabIndex = 1
        Me.SwRadioButton302.Text = "Right"
        Me.SwRadioButton302.ZCheckedColor = 0
        Me.SwRadioButton302.ZColumnName = "tenlumreg"
        Me.SwRadioButton302.ZControlId = 0
        Me.SwRadioButton302.ZDatabaseValue = Nothing
        Me.SwRadioButton302.ZFamily = 0
        Me.SwRadioButton302.ZIsKey = False
        Me.SwRadioButton302.ZSaveValue = Nothing
        Me.SwRadioButton302.ZTableName = Nothing
        Me.SwLabel135.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel135.Location = New System.Drawing.Point(32, 32)
        Me.SwLabel135.Name = "SwLabel135"
        Me.SwLabel135.Size = New System.Drawing.Size(176, 23)
        Me.SwLabel135.TabIndex = 1
        Me.SwLabel135.Text = "Lumbar Region:"
        Me.SwLabel135.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwPanel86.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel86.Controls.Add(Me.SwRadioButton297)
        Me.SwPanel86.Controls.Add(Me.SwRadioButton298)
        Me.SwPanel86.Controls.Add(Me.SwRadioButton299)
        Me.SwPanel86.Location = New System.Drawing.Point(200, 168)
        Me.SwPanel86.Name = "SwPanel86"
        Me.SwPanel86.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel86.TabIndex = 219
        Me.SwPanel86.ZPanelType = 1
        Me.SwRadioButton297.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton297.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton297.Name = "SwRadioButton297"
        Me.SwRadioButton297.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton297.TabIndex = 0
        Me.SwRadioButton297.Text = "Left"
        Me.SwRadioButton297.ZCheckedColor = 0
        Me.SwRadioButton297.ZColumnName = "imtlumreg"
        Me.SwRadioButton297.ZControlId = 0
        Me.SwRadioButton297.ZDatabaseValue = Nothing
        Me.SwRadioButton297.ZFamily = 1
        Me.SwRadioButton297.ZIsKey = False
        Me.SwRadioButton297.ZSaveValue = Nothing
        Me.SwRadioButton297.ZTableName = Nothing
        Me.SwRadioButton298.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton298.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton298.Name = "SwRadioButton298"
        Me.SwRadioButton298.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton298.TabIndex = 2
        Me.SwRadioButton298.Text = "Both"
        Me.SwRadioButton298.ZCheckedColor = 0
        Me.SwRadioButton298.ZColumnName = "imtlumreg"
        Me.SwRadioButton298.ZControlId = 0
        Me.SwRadioButton298.ZDatabaseValue = Nothing
        Me.SwRadioButton298.ZFamily = 0
        Me.SwRadioButton298.ZIsKey = False
        Me.SwRadioButton298.ZSaveValue = Nothing
        Me.SwRadioButton298.ZTableName = Nothing
        Me.SwRadioButton299.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton299.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton299.Name = "SwRadioButton299"
        Me.SwRadioButton299.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton299.TabIndex = 1
        Me.SwRadioButton299.Text = "Right"
        Me.SwRadioButton299.ZCheckedColor = 0
        Me.SwRadioButton299.ZColumnName = "imtlumreg"
        Me.SwRadioButton299.ZControlId = 0
        Me.SwRadioButton299.ZDatabaseValue = Nothing
        Me.SwRadioButton299.ZFamily = 0
        Me.SwRadioButton299.ZIsKey = False
        Me.SwRadioButton299.ZSaveValue = Nothing
        Me.SwRadioButton299.ZTableName = Nothing
        Me.SwLabel134.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel134.Location = New System.Drawing.Point(32, 168)
        Me.SwLabel134.Name = "SwLabel134"
        Me.SwLabel134.Size = New System.Drawing.Size(176, 23)
        Me.SwLabel134.TabIndex = 12
        Me.SwLabel134.Text = "Lumbar Region:"
        Me.SwLabel134.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCheckBox26.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox26.Location = New System.Drawing.Point(400, 392)
        Me.SwCheckBox26.Name = "SwCheckBox26"
        Me.SwCheckBox26.Size = New System.Drawing.Size(88, 24)
        Me.SwCheckBox26.TabIndex = 22
        Me.SwCheckBox26.Text = "Painful?"
        Me.SwCheckBox26.ZCheckedColor = 0
        Me.SwCheckBox26.ZColumnName = "romlumpain"
        Me.SwCheckBox26.ZControlId = 0
        Me.SwCheckBox26.ZDatabaseValue = Nothing
        Me.SwCheckBox26.ZIsKey = False
        Me.SwCheckBox26.ZSaveValue = Nothing
        Me.SwCheckBox26.ZTableName = Nothing
        Me.SwPanel57.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel57.Controls.Add(Me.SwRadioButton202)
        Me.SwPanel57.Controls.Add(Me.SwRadioButton203)
        Me.SwPanel57.Controls.Add(Me.SwRadioButton204)
        Me.SwPanel57.Location = New System.Drawing.Point(104, 392)
        Me.SwPanel57.Name = "SwPanel57"
        Me.SwPanel57.Size = New System.Drawing.Size(272, 24)
        Me.SwPanel57.TabIndex = 216
        Me.SwPanel57.ZPanelType = 1
        Me.SwRadioButton202.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton202.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton202.Name = "SwRadioButton202"
        Me.SwRadioButton202.Size = New System.Drawing.Size(96, 24)
        Me.SwRadioButton202.TabIndex = 0
        Me.SwRadioButton202.Text = "Increased"
        Me.SwRadioButton202.ZCheckedColor = 0
        Me.SwRadioButton202.ZColumnName = "romlum_status"
        Me.SwRadioButton202.ZControlId = 0
        Me.SwRadioButton202.ZDatabaseValue = Nothing
        Me.SwRadioButton202.ZFamily = 1
        Me.SwRadioButton202.ZIsKey = False
        Me.SwRadioButton202.ZSaveValue = Nothing
        Me.SwRadioButton202.ZTableName = Nothing
        Me.SwRadioButton203.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton203.Location = New System.Drawing.Point(208, 0)
        Me.SwRadioButton203.Name = "SwRadioButton203"
        Me.SwRadioButton203.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton203.TabIndex = 2
        Me.SwRadioButton203.Text = "Same"
        Me.SwRadioButton203.ZCheckedColor = 0
        Me.SwRadioButton203.ZColumnName = "romlum_status"
        Me.SwRadioButton203.ZControlId = 0
        Me.SwRadioButton203.ZDatabaseValue = Nothing
        Me.SwRadioButton203.ZFamily = 0
        Me.SwRadioButton203.ZIsKey = False
        Me.SwRadioButton203.ZSaveValue = Nothing
        Me.SwRadioButton203.ZTableName = Nothing
        Me.SwRadioButton204.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton204.Location = New System.Drawing.Point(96, 0)
        Me.SwRadioButton204.Name = "SwRadioButton204"
        Me.SwRadioButton204.Size = New System.Drawing.Size(112, 24)
        Me.SwRadioButton204.TabIndex = 1
        Me.SwRadioButton204.Text = "Decreased"
        Me.SwRadioButton204.ZCheckedColor = 0
        Me.SwRadioButton204.ZColumnName = "romlum_status"
        Me.SwRadioButton204.ZControlId = 0
        Me.SwRadioButton204.ZDatabaseValue = Nothing
        Me.SwRadioButton204.ZFamily = 0
        Me.SwRadioButton204.ZIsKey = False
        Me.SwRadioButton204.ZSaveValue = Nothing
        Me.SwRadioButton204.ZTableName = Nothing
        Me.SwLabel93.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel93.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel93.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel93.Location = New System.Drawing.Point(8, 392)
        Me.SwLabel93.Name = "SwLabel93"
        Me.SwLabel93.Size = New System.Drawing.Size(80, 24)
        Me.SwLabel93.TabIndex = 21
        Me.SwLabel93.Text = "ROM:"
        Me.SwLabel93.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel80.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel80.Location = New System.Drawing.Point(32, 288)
        Me.SwLabel80.Name = "SwLabel80"
        Me.SwLabel80.Size = New System.Drawing.Size(144, 23)
        Me.SwLabel80.TabIndex = 17
        Me.SwLabel80.Text = "Erector SP:"
        Me.SwLabel80.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwPanel46.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel46.Controls.Add(Me.SwRadioButton169)
        Me.SwPanel46.Controls.Add(Me.SwRadioButton170)
        Me.SwPanel46.Controls.Add(Me.SwRadioButton171)
        Me.SwPanel46.Location = New System.Drawing.Point(200, 288)
        Me.SwPanel46.Name = "SwPanel46"
        Me.SwPanel46.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel46.TabIndex = 213
        Me.SwPanel46.ZPanelType = 1
        Me.SwRadioButton169.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton169.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton169.Name = "SwRadioButton169"
        Me.SwRadioButton169.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton169.TabIndex = 0
        Me.SwRadioButton169.Text = "Left"
        Me.SwRadioButton169.ZCheckedColor = 0
        Me.SwRadioButton169.ZColumnName = "mftlumerec"
        Me.SwRadioButton169.ZControlId = 0
        Me.SwRadioButton169.ZDatabaseValue = Nothing
        Me.SwRadioButton169.ZFamily = 1
        Me.SwRadioButton169.ZIsKey = False
        Me.SwRadioButton169.ZSaveValue = Nothing
        Me.SwRadioButton169.ZTableName = Nothing
        Me.SwRadioButton170.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton170.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton170.Name = "SwRadioButton170"
        Me.SwRadioButton170.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton170.TabIndex = 2
        Me.SwRadioButton170.Text = "Both"
        Me.SwRadioButton170.ZCheckedColor = 0
        Me.SwRadioButton170.ZColumnName = "mftlumerec"
        Me.SwRadioButton170.ZControlId = 0
        Me.SwRadioButton170.ZDatabaseValue = Nothing
        Me.SwRadioButton170.ZFamily = 0
        Me.SwRadioButton170.ZIsKey = False
        Me.SwRadioButton170.ZSaveValue = Nothing
        Me.SwRadioButton170.ZTableName = Nothing
        Me.SwRadioButton171.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton171.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton171.Name = "SwRadioButton171"
        Me.SwRadioButton171.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton171.TabIndex = 1
        Me.SwRadioButton171.Text = "Right"
        Me.SwRadioButton171.ZCheckedColor = 0
        Me.SwRadioButton171.ZColumnName = "mftlumerec"
        Me.SwRadioButton171.ZControlId = 0
        Me.SwRadioButton171.ZDatabaseValue = Nothing
        Me.SwRadioButton171.ZFamily = 0
        Me.SwRadioButton171.ZIsKey = False
        Me.SwRadioButton171.ZSaveValue = Nothing
        Me.SwRadioButton171.ZTableName = Nothing
        Me.SwPanel45.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel45.Controls.Add(Me.SwRadioButton166)
        Me.SwPanel45.Controls.Add(Me.SwRadioButton167)
        Me.SwPanel45.Controls.Add(Me.SwRadioButton168)
        Me.SwPanel45.Location = New System.Drawing.Point(200, 336)
        Me.SwPanel45.Name = "SwPanel45"
        Me.SwPanel45.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel45.TabIndex = 212
        Me.SwPanel45.ZPanelType = 1
        Me.SwRadioButton166.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton166.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton166.Name = "SwRadioButton166"
        Me.SwRadioButton166.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton166.TabIndex = 0
        Me.SwRadioButton166.Text = "Left"
        Me.SwRadioButton166.ZCheckedColor = 0
        Me.SwRadioButton166.ZColumnName = "mftlumill"
        Me.SwRadioButton166.ZControlId = 0
        Me.SwRadioButton166.ZDatabaseValue = Nothing
        Me.SwRadioButton166.ZFamily = 1
        Me.SwRadioButton166.ZIsKey = False
        Me.SwRadioButton166.ZSaveValue = Nothing
        Me.SwRadioButton166.ZTableName = Nothing
        Me.SwRadioButton167.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton167.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton167.Name = "SwRadioButton167"
        Me.SwRadioButton167.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton167.TabIndex = 2
        Me.SwRadioButton167.Text = "Both"
        Me.SwRadioButton167.ZCheckedColor = 0
        Me.SwRadioButton167.ZColumnName = "mftlumill"
        Me.SwRadioButton167.ZControlId = 0
        Me.SwRadioButton167.ZDatabaseValue = Nothing
        Me.SwRadioButton167.ZFamily = 0
        Me.SwRadioButton167.ZIsKey = False
        Me.SwRadioButton167.ZSaveValue = Nothing
        Me.SwRadioButton167.ZTableName = Nothing
        Me.SwRadioButton168.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton168.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton168.Name = "SwRadioButton168"
        Me.SwRadioButton168.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton168.TabIndex = 1
        Me.SwRadioButton168.Text = "Right"
        Me.SwRadioButton168.ZCheckedColor = 0
        Me.SwRadioButton168.ZColumnName = "mftlumill"
        Me.SwRadioButton168.ZControlId = 0
        Me.SwRadioButton168.ZDatabaseValue = Nothing
        Me.SwRadioButton168.ZFamily = 0
        Me.SwRadioButton168.ZIsKey = False
        Me.SwRadioButton168.ZSaveValue = Nothing
        Me.SwRadioButton168.ZTableName = Nothing
        Me.SwLabel79.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel79.Location = New System.Drawing.Point(32, 336)
        Me.SwLabel79.Name = "SwLabel79"
        Me.SwLabel79.Size = New System.Drawing.Size(176, 23)
        Me.SwLabel79.TabIndex = 19
        Me.SwLabel79.Text = "Iliocostalis:"
        Me.SwLabel79.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwPanel44.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel44.Controls.Add(Me.SwRadioButton163)
        Me.SwPanel44.Controls.Add(Me.SwRadioButton164)
        Me.SwPanel44.Controls.Add(Me.SwRadioButton165)
        Me.SwPanel44.Location = New System.Drawing.Point(200, 240)
        Me.SwPanel44.Name = "SwPanel44"
        Me.SwPanel44.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel44.TabIndex = 210
        Me.SwPanel44.ZPanelType = 1
        Me.SwRadioButton163.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton163.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton163.Name = "SwRadioButton163"
        Me.SwRadioButton163.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton163.TabIndex = 0
        Me.SwRadioButton163.Text = "Left"
        Me.SwRadioButton163.ZCheckedColor = 0
        Me.SwRadioButton163.ZColumnName = "imtlumill"
        Me.SwRadioButton163.ZControlId = 0
        Me.SwRadioButton163.ZDatabaseValue = Nothing
        Me.SwRadioButton163.ZFamily = 1
        Me.SwRadioButton163.ZIsKey = False
        Me.SwRadioButton163.ZSaveValue = Nothing
        Me.SwRadioButton163.ZTableName = Nothing
        Me.SwRadioButton164.BackColor = System.Drawing.Color.Transparent
    End Sub

End Class
