Partial Public Class SOAPObjective
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

    '*****************************************************
    'NOTE: The following procedure is required by the 
    'Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    '*****************************************************
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'SwRadioButton147
        '
        Me.SwRadioButton147.ZCheckedColor = swWindowControls.swRadioButton.ColorList.Red_Issue
        Me.SwRadioButton147.ZColumnName = "swellthor_status"
        Me.SwRadioButton147.ZControlId = 0
        Me.SwRadioButton147.ZDatabaseValue = ""
        Me.SwRadioButton147.ZFamily = CType(0, Short)
        Me.SwRadioButton147.ZIsKey = False
        Me.SwRadioButton147.ZSaveValue = Nothing
        Me.SwRadioButton147.ZTableName = Nothing
        '
        'SwLabel16
        '
        Me.SwLabel16.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel16.Location = New System.Drawing.Point(24, 472)
        Me.SwLabel16.Name = "SwLabel16"
        Me.SwLabel16.Size = New System.Drawing.Size(56, 23)
        Me.SwLabel16.TabIndex = 31
        Me.SwLabel16.Text = "Notes:"
        Me.SwLabel16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel16.ZControlId = Nothing
        '
        'SwLabel28
        '
        Me.SwLabel28.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel28.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel28.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel28.Location = New System.Drawing.Point(8, 448)
        Me.SwLabel28.Name = "SwLabel28"
        Me.SwLabel28.Size = New System.Drawing.Size(80, 23)
        Me.SwLabel28.TabIndex = 30
        Me.SwLabel28.Text = "Swelling:"
        Me.SwLabel28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel28.ZControlId = Nothing
        '
        'SwPanel24
        '
        Me.SwPanel24.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel24.Controls.Add(Me.SwRadioButton121)
        Me.SwPanel24.Controls.Add(Me.SwRadioButton122)
        Me.SwPanel24.Controls.Add(Me.SwRadioButton123)
        Me.SwPanel24.Location = New System.Drawing.Point(200, 256)
        Me.SwPanel24.Name = "SwPanel24"
        Me.SwPanel24.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel24.TabIndex = 159
        Me.SwPanel24.ZColumnName = ""
        Me.SwPanel24.ZPanelType = Melralin.Solutions.swWindowControls.swPanel.PanelTypes.RadioButtons
        '
        'SwRadioButton121
        '
        Me.SwRadioButton121.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton121.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton121.Name = "SwRadioButton121"
        Me.SwRadioButton121.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton121.TabIndex = 0
        Me.SwRadioButton121.Text = "Left"
        Me.SwRadioButton121.UseVisualStyleBackColor = False
        Me.SwRadioButton121.ZCheckedColor = swWindowControls.swRadioButton.ColorList.Red_Issue
        Me.SwRadioButton121.ZColumnName = "Imttholev"
        Me.SwRadioButton121.ZControlId = 0
        Me.SwRadioButton121.ZDatabaseValue = Nothing
        Me.SwRadioButton121.ZFamily = CType(1, Short)
        Me.SwRadioButton121.ZIsKey = False
        Me.SwRadioButton121.ZSaveValue = Nothing
        Me.SwRadioButton121.ZTableName = Nothing
        '
        'SwRadioButton122
        '
        Me.SwRadioButton122.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton122.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton122.Name = "SwRadioButton122"
        Me.SwRadioButton122.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton122.TabIndex = 2
        Me.SwRadioButton122.Text = "Both"
        Me.SwRadioButton122.UseVisualStyleBackColor = False
        Me.SwRadioButton122.ZCheckedColor = swWindowControls.swRadioButton.ColorList.Red_Issue
        Me.SwRadioButton122.ZColumnName = "Imttholev"
        Me.SwRadioButton122.ZControlId = 0
        Me.SwRadioButton122.ZDatabaseValue = Nothing
        Me.SwRadioButton122.ZFamily = CType(0, Short)
        Me.SwRadioButton122.ZIsKey = False
        Me.SwRadioButton122.ZSaveValue = Nothing
        Me.SwRadioButton122.ZTableName = Nothing
        '
        'SwRadioButton123
        '
        Me.SwRadioButton123.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton123.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton123.Name = "SwRadioButton123"
        Me.SwRadioButton123.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton123.TabIndex = 1
        Me.SwRadioButton123.Text = "Right"
        Me.SwRadioButton123.UseVisualStyleBackColor = False
        Me.SwRadioButton123.ZCheckedColor = swWindowControls.swRadioButton.ColorList.Red_Issue
        Me.SwRadioButton123.ZColumnName = "Imttholev"
        Me.SwRadioButton123.ZControlId = 0
        Me.SwRadioButton123.ZDatabaseValue = Nothing
        Me.SwRadioButton123.ZFamily = CType(0, Short)
        Me.SwRadioButton123.ZIsKey = False
        Me.SwRadioButton123.ZSaveValue = Nothing
        Me.SwRadioButton123.ZTableName = Nothing
        '
        'SwPanel25
        '
        Me.SwPanel25.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel25.Controls.Add(Me.SwRadioButton124)
        Me.SwPanel25.Controls.Add(Me.SwRadioButton125)
        Me.SwPanel25.Controls.Add(Me.SwRadioButton126)
        Me.SwPanel25.Location = New System.Drawing.Point(200, 232)
        Me.SwPanel25.Name = "SwPanel25"
        Me.SwPanel25.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel25.TabIndex = 157
        Me.SwPanel25.ZColumnName = ""
        Me.SwPanel25.ZPanelType = Melralin.Solutions.swWindowControls.swPanel.PanelTypes.RadioButtons
        '
        'SwRadioButton124
        '
        Me.SwRadioButton124.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton124.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton124.Name = "SwRadioButton124"
        Me.SwRadioButton124.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton124.TabIndex = 0
        Me.SwRadioButton124.Text = "Left"
        Me.SwRadioButton124.UseVisualStyleBackColor = False
        Me.SwRadioButton124.ZCheckedColor = swWindowControls.swRadioButton.ColorList.Red_Issue
        Me.SwRadioButton124.ZColumnName = "Imtthotra"
        Me.SwRadioButton124.ZControlId = 0
        Me.SwRadioButton124.ZDatabaseValue = Nothing
        Me.SwRadioButton124.ZFamily = CType(1, Short)
        Me.SwRadioButton124.ZIsKey = False
        Me.SwRadioButton124.ZSaveValue = Nothing
        Me.SwRadioButton124.ZTableName = Nothing
        '
        'SwRadioButton125
        '
        Me.SwRadioButton125.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton125.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton125.Name = "SwRadioButton125"
        Me.SwRadioButton125.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton125.TabIndex = 2
        Me.SwRadioButton125.Text = "Both"
        Me.SwRadioButton125.UseVisualStyleBackColor = False
        Me.SwRadioButton125.ZCheckedColor = swWindowControls.swRadioButton.ColorList.Red_Issue
        Me.SwRadioButton125.ZColumnName = "Imtthotra"
        Me.SwRadioButton125.ZControlId = 0
        Me.SwRadioButton125.ZDatabaseValue = Nothing
        Me.SwRadioButton125.ZFamily = CType(0, Short)
        Me.SwRadioButton125.ZIsKey = False
        Me.SwRadioButton125.ZSaveValue = Nothing
        Me.SwRadioButton125.ZTableName = Nothing
        '
        'SwRadioButton126
        '
        Me.SwRadioButton126.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton126.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton126.Name = "SwRadioButton126"
        Me.SwRadioButton126.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton126.TabIndex = 1
        Me.SwRadioButton126.Text = "Right"
        Me.SwRadioButton126.UseVisualStyleBackColor = False
        Me.SwRadioButton126.ZCheckedColor = swWindowControls.swRadioButton.ColorList.Red_Issue
        Me.SwRadioButton126.ZColumnName = "Imtthotra"
        Me.SwRadioButton126.ZControlId = 0
        Me.SwRadioButton126.ZDatabaseValue = Nothing
        Me.SwRadioButton126.ZFamily = CType(0, Short)
        Me.SwRadioButton126.ZIsKey = False
        Me.SwRadioButton126.ZSaveValue = Nothing
        Me.SwRadioButton126.ZTableName = Nothing
        '
        'SwPanel26
        '
        Me.SwPanel26.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel26.Controls.Add(Me.SwRadioButton127)
        Me.SwPanel26.Controls.Add(Me.SwRadioButton128)
        Me.SwPanel26.Controls.Add(Me.SwRadioButton129)
        Me.SwPanel26.Location = New System.Drawing.Point(200, 208)
        Me.SwPanel26.Name = "SwPanel26"
        Me.SwPanel26.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel26.TabIndex = 155
        Me.SwPanel26.ZColumnName = ""
        Me.SwPanel26.ZPanelType = Melralin.Solutions.swWindowControls.swPanel.PanelTypes.RadioButtons
        '
        'SwRadioButton127
        '
        Me.SwRadioButton127.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton127.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton127.Name = "SwRadioButton127"
        Me.SwRadioButton127.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton127.TabIndex = 0
        Me.SwRadioButton127.Text = "Left"
        Me.SwRadioButton127.UseVisualStyleBackColor = False
        Me.SwRadioButton127.ZCheckedColor = swWindowControls.swRadioButton.ColorList.Red_Issue
        Me.SwRadioButton127.ZColumnName = "Imtthoera"
        Me.SwRadioButton127.ZControlId = 0
        Me.SwRadioButton127.ZDatabaseValue = Nothing
        Me.SwRadioButton127.ZFamily = CType(1, Short)
        Me.SwRadioButton127.ZIsKey = False
        Me.SwRadioButton127.ZSaveValue = Nothing
        Me.SwRadioButton127.ZTableName = Nothing
        '
        'SwRadioButton128
        '
        Me.SwRadioButton128.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton128.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton128.Name = "SwRadioButton128"
        Me.SwRadioButton128.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton128.TabIndex = 2
        Me.SwRadioButton128.Text = "Both"
        Me.SwRadioButton128.UseVisualStyleBackColor = False
        Me.SwRadioButton128.ZCheckedColor = swWindowControls.swRadioButton.ColorList.Red_Issue
        Me.SwRadioButton128.ZColumnName = "Imtthoera"
        Me.SwRadioButton128.ZControlId = 0
        Me.SwRadioButton128.ZDatabaseValue = Nothing
        Me.SwRadioButton128.ZFamily = CType(0, Short)
        Me.SwRadioButton128.ZIsKey = False
        Me.SwRadioButton128.ZSaveValue = Nothing
        Me.SwRadioButton128.ZTableName = Nothing
        '
        'SwRadioButton129
        '
        Me.SwRadioButton129.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton129.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton129.Name = "SwRadioButton129"
        Me.SwRadioButton129.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton129.TabIndex = 1
        Me.SwRadioButton129.Text = "Right"
        Me.SwRadioButton129.UseVisualStyleBackColor = False
        Me.SwRadioButton129.ZCheckedColor = swWindowControls.swRadioButton.ColorList.Red_Issue
        Me.SwRadioButton129.ZColumnName = "Imtthoera"
        Me.SwRadioButton129.ZControlId = 0
        Me.SwRadioButton129.ZDatabaseValue = Nothing
        Me.SwRadioButton129.ZFamily = CType(0, Short)
        Me.SwRadioButton129.ZIsKey = False
        Me.SwRadioButton129.ZSaveValue = Nothing
        Me.SwRadioButton129.ZTableName = Nothing
        '
        'SwPanel32
        '
        Me.SwPanel32.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel32.Controls.Add(Me.SwRadioButton133)
        Me.SwPanel32.Controls.Add(Me.SwRadioButton134)
        Me.SwPanel32.Controls.Add(Me.SwRadioButton135)
        Me.SwPanel32.Location = New System.Drawing.Point(200, 80)
        Me.SwPanel32.Name = "SwPanel32"
        Me.SwPanel32.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel32.TabIndex = 151
        Me.SwPanel32.ZColumnName = ""
        Me.SwPanel32.ZPanelType = Melralin.Solutions.swWindowControls.swPanel.PanelTypes.RadioButtons
        '
        'SwRadioButton133
        '
        Me.SwRadioButton133.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton133.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton133.Name = "SwRadioButton133"
        Me.SwRadioButton133.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton133.TabIndex = 0
        Me.SwRadioButton133.Text = "Left"
        Me.SwRadioButton133.UseVisualStyleBackColor = False
        Me.SwRadioButton133.ZCheckedColor = swWindowControls.swRadioButton.ColorList.Red_Issue
        Me.SwRadioButton133.ZColumnName = "tenthocovj"
        Me.SwRadioButton133.ZControlId = 0
        Me.SwRadioButton133.ZDatabaseValue = Nothing
        Me.SwRadioButton133.ZFamily = CType(1, Short)
        Me.SwRadioButton133.ZIsKey = False
        Me.SwRadioButton133.ZSaveValue = Nothing
        Me.SwRadioButton133.ZTableName = Nothing
        '
        'SwRadioButton134
        '
        Me.SwRadioButton134.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton134.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton134.Name = "SwRadioButton134"
        Me.SwRadioButton134.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton134.TabIndex = 2
        Me.SwRadioButton134.Text = "Both"
        Me.SwRadioButton134.UseVisualStyleBackColor = False
        Me.SwRadioButton134.ZCheckedColor = swWindowControls.swRadioButton.ColorList.Red_Issue
        Me.SwRadioButton134.ZColumnName = "tenthocovj"
        Me.SwRadioButton134.ZControlId = 0
        Me.SwRadioButton134.ZDatabaseValue = Nothing
        Me.SwRadioButton134.ZFamily = CType(0, Short)
        Me.SwRadioButton134.ZIsKey = False
        Me.SwRadioButton134.ZSaveValue = Nothing
        Me.SwRadioButton134.ZTableName = Nothing
        '
        'SwRadioButton135
        '
        Me.SwRadioButton135.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton135.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton135.Name = "SwRadioButton135"
        Me.SwRadioButton135.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton135.TabIndex = 1
        Me.SwRadioButton135.Text = "Right"
        Me.SwRadioButton135.UseVisualStyleBackColor = False
        Me.SwRadioButton135.ZCheckedColor = swWindowControls.swRadioButton.ColorList.Red_Issue
        Me.SwRadioButton135.ZColumnName = "tenthocovj"
        Me.SwRadioButton135.ZControlId = 0
        Me.SwRadioButton135.ZDatabaseValue = Nothing
        Me.SwRadioButton135.ZFamily = CType(0, Short)
        Me.SwRadioButton135.ZIsKey = False
        Me.SwRadioButton135.ZSaveValue = Nothing
        Me.SwRadioButton135.ZTableName = Nothing
        '
        'SwPanel35
        '
        Me.SwPanel35.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel35.Controls.Add(Me.SwRadioButton136)
        Me.SwPanel35.Controls.Add(Me.SwRadioButton137)
        Me.SwPanel35.Controls.Add(Me.SwRadioButton138)
        Me.SwPanel35.Location = New System.Drawing.Point(200, 56)
        Me.SwPanel35.Name = "SwPanel35"
        Me.SwPanel35.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel35.TabIndex = 148
        Me.SwPanel35.ZColumnName = ""
        Me.SwPanel35.ZPanelType = Melralin.Solutions.swWindowControls.swPanel.PanelTypes.RadioButtons
        '
        'SwRadioButton136
        '
        Me.SwRadioButton136.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton136.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton136.Name = "SwRadioButton136"
        Me.SwRadioButton136.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton136.TabIndex = 0
        Me.SwRadioButton136.Text = "Left"
        Me.SwRadioButton136.UseVisualStyleBackColor = False
        Me.SwRadioButton136.ZCheckedColor = swWindowControls.swRadioButton.ColorList.Red_Issue
        Me.SwRadioButton136.ZColumnName = "tenthocosj"
        Me.SwRadioButton136.ZControlId = 0
        Me.SwRadioButton136.ZDatabaseValue = Nothing
        Me.SwRadioButton136.ZFamily = CType(1, Short)
        Me.SwRadioButton136.ZIsKey = False
        Me.SwRadioButton136.ZSaveValue = Nothing
        Me.SwRadioButton136.ZTableName = Nothing
        '
        'SwRadioButton137
        '
        Me.SwRadioButton137.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton137.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton137.Name = "SwRadioButton137"
        Me.SwRadioButton137.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton137.TabIndex = 2
        Me.SwRadioButton137.Text = "Both"
        Me.SwRadioButton137.UseVisualStyleBackColor = False
        Me.SwRadioButton137.ZCheckedColor = swWindowControls.swRadioButton.ColorList.Red_Issue
        Me.SwRadioButton137.ZColumnName = "tenthocosj"
        Me.SwRadioButton137.ZControlId = 0
        Me.SwRadioButton137.ZDatabaseValue = Nothing
        Me.SwRadioButton137.ZFamily = CType(0, Short)
        Me.SwRadioButton137.ZIsKey = False
        Me.SwRadioButton137.ZSaveValue = Nothing
        Me.SwRadioButton137.ZTableName = Nothing
        '
        'SwRadioButton138
        '
        Me.SwRadioButton138.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton138.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton138.Name = "SwRadioButton138"
        Me.SwRadioButton138.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton138.TabIndex = 1
        Me.SwRadioButton138.Text = "Right"
        Me.SwRadioButton138.UseVisualStyleBackColor = False
        Me.SwRadioButton138.ZCheckedColor = swWindowControls.swRadioButton.ColorList.Red_Issue
        Me.SwRadioButton138.ZColumnName = "tenthocosj"
        Me.SwRadioButton138.ZControlId = 0
        Me.SwRadioButton138.ZDatabaseValue = Nothing
        Me.SwRadioButton138.ZFamily = CType(0, Short)
        Me.SwRadioButton138.ZIsKey = False
        Me.SwRadioButton138.ZSaveValue = Nothing
        Me.SwRadioButton138.ZTableName = Nothing
        '
        'SwLabel57
        '
        Me.SwLabel57.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel57.Location = New System.Drawing.Point(32, 256)
        Me.SwLabel57.Name = "SwLabel57"
        Me.SwLabel57.Size = New System.Drawing.Size(128, 23)
        Me.SwLabel57.TabIndex = 21
        Me.SwLabel57.Text = "Levator:"
        Me.SwLabel57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel57.ZControlId = Nothing
        '
        'SwLabel58
        '
        Me.SwLabel58.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel58.Location = New System.Drawing.Point(32, 232)
        Me.SwLabel58.Name = "SwLabel58"
        Me.SwLabel58.Size = New System.Drawing.Size(128, 23)
        Me.SwLabel58.TabIndex = 20
        Me.SwLabel58.Text = "Trapezius:"
        Me.SwLabel58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel58.ZControlId = Nothing
        '
        'SwLabel59
        '
        Me.SwLabel59.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel59.Location = New System.Drawing.Point(32, 208)
        Me.SwLabel59.Name = "SwLabel59"
        Me.SwLabel59.Size = New System.Drawing.Size(128, 23)
        Me.SwLabel59.TabIndex = 19
        Me.SwLabel59.Text = "Erector SP:"
        Me.SwLabel59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel59.ZControlId = Nothing
        '
        'SwLabel60
        '
        Me.SwLabel60.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel60.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel60.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel60.Location = New System.Drawing.Point(8, 160)
        Me.SwLabel60.Name = "SwLabel60"
        Me.SwLabel60.Size = New System.Drawing.Size(200, 23)
        Me.SwLabel60.TabIndex = 17
        Me.SwLabel60.Text = "Increased Muscle Tone"
        Me.SwLabel60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel60.ZControlId = Nothing
        '
        'SwLabel61
        '
        Me.SwLabel61.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel61.Location = New System.Drawing.Point(32, 112)
        Me.SwLabel61.Name = "SwLabel61"
        Me.SwLabel61.Size = New System.Drawing.Size(128, 23)
        Me.SwLabel61.TabIndex = 4
        Me.SwLabel61.Text = "Spinous Process:"
        Me.SwLabel61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel61.ZControlId = Nothing
        '
        'SwLabel62
        '
        Me.SwLabel62.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel62.Location = New System.Drawing.Point(32, 80)
        Me.SwLabel62.Name = "SwLabel62"
        Me.SwLabel62.Size = New System.Drawing.Size(160, 23)
        Me.SwLabel62.TabIndex = 3
        Me.SwLabel62.Text = "Costovertebral Joints:"
        Me.SwLabel62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel62.ZControlId = Nothing
        '
        'SwLabel63
        '
        Me.SwLabel63.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel63.Location = New System.Drawing.Point(32, 56)
        Me.SwLabel63.Name = "SwLabel63"
        Me.SwLabel63.Size = New System.Drawing.Size(176, 23)
        Me.SwLabel63.TabIndex = 2
        Me.SwLabel63.Text = "Costotransverse Joints:"
        Me.SwLabel63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel63.ZControlId = Nothing
        '
        'SwLabel64
        '
        Me.SwLabel64.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel64.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel64.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel64.Location = New System.Drawing.Point(8, 8)
        Me.SwLabel64.Name = "SwLabel64"
        Me.SwLabel64.Size = New System.Drawing.Size(120, 23)
        Me.SwLabel64.TabIndex = 0
        Me.SwLabel64.Text = "Tenderness"
        Me.SwLabel64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel64.ZControlId = Nothing
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.SwTextBox4)
        Me.TabPage6.Controls.Add(Me.SwCheckBox101)
        Me.TabPage6.Controls.Add(Me.SwCheckBox102)
        Me.TabPage6.Controls.Add(Me.SwCheckBox103)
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
        '
        'SwTextBox4
        '
        Me.SwTextBox4.BackColor = System.Drawing.Color.PapayaWhip
        Me.SwTextBox4.EnableSpellChecking = False
        Me.SwTextBox4.Location = New System.Drawing.Point(104, 457)
        Me.SwTextBox4.MaxLength = 2000
        Me.SwTextBox4.Multiline = True
        Me.SwTextBox4.Name = "SwTextBox4"
        Me.SwTextBox4.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SwTextBox4.Size = New System.Drawing.Size(520, 48)
        Me.SwTextBox4.TabIndex = 26
        Me.SwTextBox4.Z_Val_FieldReference = Nothing
        Me.SwTextBox4.Z_Val_MaskEdit = ""
        Me.SwTextBox4.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.ALPHA_NUMERIC
        Me.SwTextBox4.Z_Val_Required = False
        Me.SwTextBox4.Z_Val_ShowErrorIcon = False
        Me.SwTextBox4.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None_
        Me.SwTextBox4.Z_Val_ValidText = Nothing
        Me.SwTextBox4.ZColumnName = "swelllumar"
        Me.SwTextBox4.ZControlId = 0
        Me.SwTextBox4.ZDataType = Nothing
        Me.SwTextBox4.ZIsKey = False
        Me.SwTextBox4.ZNotesMiscKey = False
        Me.SwTextBox4.ZScreenPartId = CType(16, Short)
        Me.SwTextBox4.ZTableName = Nothing
        '
        'SwCheckBox101
        '
        Me.SwCheckBox101.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox101.ForeColor = System.Drawing.Color.LimeGreen
        Me.SwCheckBox101.Location = New System.Drawing.Point(200, 264)
        Me.SwCheckBox101.Name = "SwCheckBox101"
        Me.SwCheckBox101.Size = New System.Drawing.Size(188, 24)
        Me.SwCheckBox101.TabIndex = 349
        Me.SwCheckBox101.Text = "Within Normal Limits"
        Me.SwCheckBox101.UseVisualStyleBackColor = False
        Me.SwCheckBox101.ZCheckedColor = swWindowControls.swCheckBox.ColorList.Green
        Me.SwCheckBox101.ZColumnName = "mftlumwnl"
        Me.SwCheckBox101.ZControlId = 0
        Me.SwCheckBox101.ZDatabaseValue = Nothing
        Me.SwCheckBox101.ZIsKey = False
        Me.SwCheckBox101.ZSaveValue = "Y"
        Me.SwCheckBox101.ZTableName = Nothing
        '
        'SwCheckBox102
        '
        Me.SwCheckBox102.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox102.ForeColor = System.Drawing.Color.LimeGreen
        Me.SwCheckBox102.Location = New System.Drawing.Point(200, 144)
        Me.SwCheckBox102.Name = "SwCheckBox102"
        Me.SwCheckBox102.Size = New System.Drawing.Size(188, 24)
        Me.SwCheckBox102.TabIndex = 348
        Me.SwCheckBox102.Text = "Within Normal Limits"
        Me.SwCheckBox102.UseVisualStyleBackColor = False
        Me.SwCheckBox102.ZCheckedColor = swWindowControls.swCheckBox.ColorList.Green
        Me.SwCheckBox102.ZColumnName = "imtlumwnl"
        Me.SwCheckBox102.ZControlId = 0
        Me.SwCheckBox102.ZDatabaseValue = Nothing
        Me.SwCheckBox102.ZIsKey = False
        Me.SwCheckBox102.ZSaveValue = "Y"
        Me.SwCheckBox102.ZTableName = Nothing
        '
        'SwCheckBox103
        '
        Me.SwCheckBox103.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox103.ForeColor = System.Drawing.Color.LimeGreen
        Me.SwCheckBox103.Location = New System.Drawing.Point(200, 8)
        Me.SwCheckBox103.Name = "SwCheckBox103"
        Me.SwCheckBox103.Size = New System.Drawing.Size(188, 24)
        Me.SwCheckBox103.TabIndex = 347
        Me.SwCheckBox103.Text = "Within Normal Limits"
        Me.SwCheckBox103.UseVisualStyleBackColor = False
        Me.SwCheckBox103.ZCheckedColor = swWindowControls.swCheckBox.ColorList.Green
        Me.SwCheckBox103.ZColumnName = "tenlumwnl"
        Me.SwCheckBox103.ZControlId = 0
        Me.SwCheckBox103.ZDatabaseValue = Nothing
        Me.SwCheckBox103.ZIsKey = False
        Me.SwCheckBox103.ZSaveValue = "Y"
        Me.SwCheckBox103.ZTableName = Nothing
        '
        'SwCycleButton99
        '
        Me.SwCycleButton99.ButtonType = Melralin.Solutions.CycleButton.swCycleButton.ButtonTypes.ImageOnly_TwoState
        Me.SwCycleButton99.Location = New System.Drawing.Point(536, 360)
        Me.SwCycleButton99.Name = "SwCycleButton99"
        Me.SwCycleButton99.Size = New System.Drawing.Size(170, 23)
        Me.SwCycleButton99.TabIndex = 346
        Me.SwCycleButton99.Text = "Severity?"
        Me.SwCycleButton99.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton99.ZColumnName = "mftlumlon_det"
        Me.SwCycleButton99.ZDatabaseValue = ""
        '
        'SwCycleButton100
        '
        Me.SwCycleButton100.ButtonType = Melralin.Solutions.CycleButton.swCycleButton.ButtonTypes.ImageOnly_TwoState
        Me.SwCycleButton100.Location = New System.Drawing.Point(536, 336)
        Me.SwCycleButton100.Name = "SwCycleButton100"
        Me.SwCycleButton100.Size = New System.Drawing.Size(170, 23)
        Me.SwCycleButton100.TabIndex = 345
        Me.SwCycleButton100.Text = "Severity?"
        Me.SwCycleButton100.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton100.ZColumnName = "mftlumill_det"
        Me.SwCycleButton100.ZDatabaseValue = ""
        '
        'SwCycleButton101
        '
        Me.SwCycleButton101.ButtonType = Melralin.Solutions.CycleButton.swCycleButton.ButtonTypes.ImageOnly_TwoState
        Me.SwCycleButton101.Location = New System.Drawing.Point(536, 312)
        Me.SwCycleButton101.Name = "SwCycleButton101"
        Me.SwCycleButton101.Size = New System.Drawing.Size(170, 23)
        Me.SwCycleButton101.TabIndex = 344
        Me.SwCycleButton101.Text = "Severity?"
        Me.SwCycleButton101.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton101.ZColumnName = "mftlumqua_det"
        Me.SwCycleButton101.ZDatabaseValue = ""
        '
        'SwCycleButton102
        '
        Me.SwCycleButton102.ButtonType = Melralin.Solutions.CycleButton.swCycleButton.ButtonTypes.ImageOnly_TwoState
        Me.SwCycleButton102.Location = New System.Drawing.Point(536, 288)
        Me.SwCycleButton102.Name = "SwCycleButton102"
        Me.SwCycleButton102.Size = New System.Drawing.Size(170, 23)
        Me.SwCycleButton102.TabIndex = 343
        Me.SwCycleButton102.Text = "Severity?"
        Me.SwCycleButton102.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton102.ZColumnName = "mftlumerec_det"
        Me.SwCycleButton102.ZDatabaseValue = ""
        '
        'SwCycleButton91
        '
        Me.SwCycleButton91.ButtonType = Melralin.Solutions.CycleButton.swCycleButton.ButtonTypes.ImageOnly_TwoState
        Me.SwCycleButton91.Location = New System.Drawing.Point(536, 240)
        Me.SwCycleButton91.Name = "SwCycleButton91"
        Me.SwCycleButton91.Size = New System.Drawing.Size(170, 23)
        Me.SwCycleButton91.TabIndex = 342
        Me.SwCycleButton91.Text = "Severity?"
        Me.SwCycleButton91.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton91.ZColumnName = "imtlumill_det"
        Me.SwCycleButton91.ZDatabaseValue = ""
        '
        'SwCycleButton96
        '
        Me.SwCycleButton96.ButtonType = Melralin.Solutions.CycleButton.swCycleButton.ButtonTypes.ImageOnly_TwoState
        Me.SwCycleButton96.Location = New System.Drawing.Point(536, 216)
        Me.SwCycleButton96.Name = "SwCycleButton96"
        Me.SwCycleButton96.Size = New System.Drawing.Size(170, 23)
        Me.SwCycleButton96.TabIndex = 341
        Me.SwCycleButton96.Text = "Severity?"
        Me.SwCycleButton96.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton96.ZColumnName = "imtlumqua_det"
        Me.SwCycleButton96.ZDatabaseValue = ""
        '
        'SwCycleButton97
        '
        Me.SwCycleButton97.ButtonType = Melralin.Solutions.CycleButton.swCycleButton.ButtonTypes.ImageOnly_TwoState
        Me.SwCycleButton97.Location = New System.Drawing.Point(536, 192)
        Me.SwCycleButton97.Name = "SwCycleButton97"
        Me.SwCycleButton97.Size = New System.Drawing.Size(170, 23)
        Me.SwCycleButton97.TabIndex = 340
        Me.SwCycleButton97.Text = "Severity?"
        Me.SwCycleButton97.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton97.ZColumnName = "imtlumerec_det"
        Me.SwCycleButton97.ZDatabaseValue = ""
        '
        'SwCycleButton98
        '
        Me.SwCycleButton98.ButtonType = Melralin.Solutions.CycleButton.swCycleButton.ButtonTypes.ImageOnly_TwoState
        Me.SwCycleButton98.Location = New System.Drawing.Point(536, 168)
        Me.SwCycleButton98.Name = "SwCycleButton98"
        Me.SwCycleButton98.Size = New System.Drawing.Size(170, 23)
        Me.SwCycleButton98.TabIndex = 339
        Me.SwCycleButton98.Text = "Severity?"
        Me.SwCycleButton98.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton98.ZColumnName = "imtlumreg_det"
        Me.SwCycleButton98.ZDatabaseValue = ""
        '
        'SwCycleButton17
        '
        Me.SwCycleButton17.ButtonType = Melralin.Solutions.CycleButton.swCycleButton.ButtonTypes.ImageOnly_FourState
        Me.SwCycleButton17.Location = New System.Drawing.Point(536, 112)
        Me.SwCycleButton17.Name = "SwCycleButton17"
        Me.SwCycleButton17.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton17.TabIndex = 329
        Me.SwCycleButton17.Text = "Grade ?"
        Me.SwCycleButton17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton17.ZColumnName = "tenlumsp_det"
        Me.SwCycleButton17.ZDatabaseValue = ""
        '
        'SwCycleButton19
        '
        Me.SwCycleButton19.ButtonType = Melralin.Solutions.CycleButton.swCycleButton.ButtonTypes.ImageOnly_FourState
        Me.SwCycleButton19.Location = New System.Drawing.Point(536, 80)
        Me.SwCycleButton19.Name = "SwCycleButton19"
        Me.SwCycleButton19.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton19.TabIndex = 327
        Me.SwCycleButton19.Text = "Grade ?"
        Me.SwCycleButton19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton19.ZColumnName = "tenlumqua_det"
        Me.SwCycleButton19.ZDatabaseValue = ""
        '
        'SwCycleButton21
        '
        Me.SwCycleButton21.ButtonType = Melralin.Solutions.CycleButton.swCycleButton.ButtonTypes.ImageOnly_FourState
        Me.SwCycleButton21.Location = New System.Drawing.Point(536, 56)
        Me.SwCycleButton21.Name = "SwCycleButton21"
        Me.SwCycleButton21.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton21.TabIndex = 325
        Me.SwCycleButton21.Text = "Grade ?"
        Me.SwCycleButton21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton21.ZColumnName = "tenlumerec_det"
        Me.SwCycleButton21.ZDatabaseValue = ""
        '
        'SwCycleButton23
        '
        Me.SwCycleButton23.ButtonType = Melralin.Solutions.CycleButton.swCycleButton.ButtonTypes.ImageOnly_FourState
        Me.SwCycleButton23.Location = New System.Drawing.Point(536, 32)
        Me.SwCycleButton23.Name = "SwCycleButton23"
        Me.SwCycleButton23.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton23.TabIndex = 321
        Me.SwCycleButton23.Text = "Grade ?"
        Me.SwCycleButton23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton23.ZColumnName = "tenlumreg_det"
        Me.SwCycleButton23.ZDatabaseValue = ""
        '
        'SwPanel87
        '
        Me.SwPanel87.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel87.Controls.Add(Me.SwRadioButton300)
        Me.SwPanel87.Controls.Add(Me.SwRadioButton301)
        Me.SwPanel87.Controls.Add(Me.SwRadioButton302)
        Me.SwPanel87.Location = New System.Drawing.Point(200, 32)
        Me.SwPanel87.Name = "SwPanel87"
        Me.SwPanel87.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel87.TabIndex = 221
        Me.SwPanel87.ZColumnName = ""
        Me.SwPanel87.ZPanelType = Melralin.Solutions.swWindowControls.swPanel.PanelTypes.RadioButtons
        '
        'SwRadioButton300
        '
        Me.SwRadioButton300.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton300.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton300.Name = "SwRadioButton300"
        Me.SwRadioButton300.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton300.TabIndex = 0
        Me.SwRadioButton300.Text = "Left"
        Me.SwRadioButton300.UseVisualStyleBackColor = False
        Me.SwRadioButton300.ZCheckedColor = swWindowControls.swRadioButton.ColorList.Red_Issue
        Me.SwRadioButton300.ZColumnName = "tenlumreg"
        Me.SwRadioButton300.ZControlId = 0
        Me.SwRadioButton300.ZDatabaseValue = Nothing
        Me.SwRadioButton300.ZFamily = CType(1, Short)
        Me.SwRadioButton300.ZIsKey = False
        Me.SwRadioButton300.ZSaveValue = Nothing
        Me.SwRadioButton300.ZTableName = Nothing
        '
        'SwRadioButton301
        '
        Me.SwRadioButton301.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton301.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton301.Name = "SwRadioButton301"
        Me.SwRadioButton301.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton301.TabIndex = 2
        Me.SwRadioButton301.Text = "Both"
        Me.SwRadioButton301.UseVisualStyleBackColor = False
        Me.SwRadioButton301.ZCheckedColor = swWindowControls.swRadioButton.ColorList.Red_Issue
        Me.SwRadioButton301.ZColumnName = "tenlumreg"
        Me.SwRadioButton301.ZControlId = 0
        Me.SwRadioButton301.ZDatabaseValue = Nothing
        Me.SwRadioButton301.ZFamily = CType(0, Short)
        Me.SwRadioButton301.ZIsKey = False
        Me.SwRadioButton301.ZSaveValue = Nothing
        Me.SwRadioButton301.ZTableName = Nothing
        '
        'SwRadioButton302
        '
        Me.SwRadioButton302.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton302.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton302.Name = "SwRadioButton302"
        Me.SwRadioButton302.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton302.TabIndex = 1
        Me.SwRadioButton302.Text = "Right"
        Me.SwRadioButton302.UseVisualStyleBackColor = False
        Me.SwRadioButton302.ZCheckedColor = swWindowControls.swRadioButton.ColorList.Red_Issue
        Me.SwRadioButton302.ZColumnName = "tenlumreg"
        Me.SwRadioButton302.ZControlId = 0
        Me.SwRadioButton302.ZDatabaseValue = Nothing
        Me.SwRadioButton302.ZFamily = CType(0, Short)
        Me.SwRadioButton302.ZIsKey = False
        Me.SwRadioButton302.ZSaveValue = Nothing
        Me.SwRadioButton302.ZTableName = Nothing
        '
        'SwLabel135
        '
        Me.SwLabel135.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel135.Location = New System.Drawing.Point(32, 32)
        Me.SwLabel135.Name = "SwLabel135"
        Me.SwLabel135.Size = New System.Drawing.Size(176, 23)
        Me.SwLabel135.TabIndex = 1
        Me.SwLabel135.Text = "Lumbar Region:"
        Me.SwLabel135.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel135.ZControlId = Nothing
        '
        'SwPanel86
        '
        Me.SwPanel86.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel86.Controls.Add(Me.SwRadioButton297)
        Me.SwPanel86.Controls.Add(Me.SwRadioButton298)
        Me.SwPanel86.Controls.Add(Me.SwRadioButton299)
        Me.SwPanel86.Location = New System.Drawing.Point(200, 168)
        Me.SwPanel86.Name = "SwPanel86"
        Me.SwPanel86.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel86.TabIndex = 219
        Me.SwPanel86.ZColumnName = ""
        Me.SwPanel86.ZPanelType = Melralin.Solutions.swWindowControls.swPanel.PanelTypes.RadioButtons
        '
        'SwRadioButton297
        '
        Me.SwRadioButton297.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton297.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton297.Name = "SwRadioButton297"
        Me.SwRadioButton297.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton297.TabIndex = 0
        Me.SwRadioButton297.Text = "Left"
        Me.SwRadioButton297.UseVisualStyleBackColor = False
        Me.SwRadioButton297.ZCheckedColor = swWindowControls.swRadioButton.ColorList.Red_Issue
        Me.SwRadioButton297.ZColumnName = "imtlumreg"
        Me.SwRadioButton297.ZControlId = 0
        Me.SwRadioButton297.ZDatabaseValue = Nothing
        Me.SwRadioButton297.ZFamily = CType(1, Short)
        Me.SwRadioButton297.ZIsKey = False
        Me.SwRadioButton297.ZSaveValue = Nothing
        Me.SwRadioButton297.ZTableName = Nothing
        '
        'SwRadioButton298
        '
        Me.SwRadioButton298.BackColor = System.Drawing.Color.Transparent
    End Sub

End Class
