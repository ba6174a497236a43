Partial Public Class SOAPObjective
    Inherits swfrmWfStandard.swfrmWfStandard

    'NOTE: The following procedure  is required by the Windows Form Designer
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
        Me.SwRadioButton164.Location = CType(New System.Drawing.Point(160, 0), System.Drawing.Point)
        Me.SwRadioButton164.Name = "SwRadioButton164"
        Me.SwRadioButton164.Size = CType(New System.Drawing.Size(64, 24), System.Drawing.Size)
        Me.SwRadioButton164.TabIndex = 2
        Me.SwRadioButton164.Text = "Both"
        Me.SwRadioButton164.ZCheckedColor = 0
        Me.SwRadioButton164.ZColumnName = "imtlumill"
        Me.SwRadioButton164.ZControlId = 0
        Me.SwRadioButton164.ZDatabaseValue = Nothing
        Me.SwRadioButton164.ZFamily = 0
        Me.SwRadioButton164.ZIsKey = False
        Me.SwRadioButton164.ZSaveValue = Nothing
        Me.SwRadioButton164.ZTableName = Nothing
        Me.SwRadioButton165.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton165.Location = CType(New System.Drawing.Point(80, 0), System.Drawing.Point)
        Me.SwRadioButton165.Name = "SwRadioButton165"
        Me.SwRadioButton165.Size = CType(New System.Drawing.Size(80, 24), System.Drawing.Size)
        Me.SwRadioButton165.TabIndex = 1
        Me.SwRadioButton165.Text = "Right"
        Me.SwRadioButton165.ZCheckedColor = 0
        Me.SwRadioButton165.ZColumnName = "imtlumill"
        Me.SwRadioButton165.ZControlId = 0
        Me.SwRadioButton165.ZDatabaseValue = Nothing
        Me.SwRadioButton165.ZFamily = 0
        Me.SwRadioButton165.ZIsKey = False
        Me.SwRadioButton165.ZSaveValue = Nothing
        Me.SwRadioButton165.ZTableName = Nothing
        Me.SwLabel78.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel78.Location = CType(New System.Drawing.Point(32, 240), System.Drawing.Point)
        Me.SwLabel78.Name = "SwLabel78"
        Me.SwLabel78.Size = CType(New System.Drawing.Size(176, 23), System.Drawing.Size)
        Me.SwLabel78.TabIndex = 15
        Me.SwLabel78.Text = "Iliocostalis:"
        Me.SwLabel78.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwTextBox4.BackColor = System.Drawing.Color.PapayaWhip
        Me.SwTextBox4.Location = CType(New System.Drawing.Point(104, 448), System.Drawing.Point)
        Me.SwTextBox4.Multiline = True
        Me.SwTextBox4.Name = "SwTextBox4"
        Me.SwTextBox4.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SwTextBox4.Size = CType(New System.Drawing.Size(416, 48), System.Drawing.Size)
        Me.SwTextBox4.TabIndex = 26
        Me.SwTextBox4.Text = ""
        Me.SwTextBox4.Z_Val_FieldReference = Nothing
        Me.SwTextBox4.Z_Val_MaskEdit = ""
        Me.SwTextBox4.Z_Val_RegExPattern = swWindowControls.swTextBox.RegularExpressionModes.none
        Me.SwTextBox4.Z_Val_Required = False
        Me.SwTextBox4.Z_Val_ShowErrorIcon = False
        Me.SwTextBox4.Z_Val_ValidationMode = swWindowControls.swTextBox.ValidationModes.none
        Me.SwTextBox4.Z_Val_ValidText = Nothing
        Me.SwTextBox4.ZColumnName = "swelllumar"
        Me.SwTextBox4.ZControlId = 0
        Me.SwTextBox4.ZDataType = Nothing
        Me.SwTextBox4.ZIsKey = False
        Me.SwTextBox4.ZNotesMiscKey = False
        Me.SwTextBox4.ZScreenPartId = 16
        Me.SwTextBox4.ZTableName = Nothing
        Me.SwPanel40.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel40.Controls.Add(Me.SwRadioButton280)
        Me.SwPanel40.Controls.Add(Me.SwRadioButton151)
        Me.SwPanel40.Controls.Add(Me.SwRadioButton152)
        Me.SwPanel40.Controls.Add(Me.SwRadioButton153)
        Me.SwPanel40.Location = CType(New System.Drawing.Point(104, 424), System.Drawing.Point)
        Me.SwPanel40.Name = "SwPanel40"
        Me.SwPanel40.Size = CType(New System.Drawing.Size(384, 24), System.Drawing.Size)
        Me.SwPanel40.TabIndex = 24
        Me.SwPanel40.ZPanelType = 1
        Me.SwRadioButton280.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton280.Location = CType(New System.Drawing.Point(296, 8), System.Drawing.Point)
        Me.SwRadioButton280.Name = "SwRadioButton280"
        Me.SwRadioButton280.Size = CType(New System.Drawing.Size(88, 16), System.Drawing.Size)
        Me.SwRadioButton280.TabIndex = 3
        Me.SwRadioButton280.Text = "Resolved"
        Me.SwRadioButton280.ZCheckedColor = 0
        Me.SwRadioButton280.ZColumnName = "swelllum_status"
        Me.SwRadioButton280.ZControlId = 0
        Me.SwRadioButton280.ZDatabaseValue = Nothing
        Me.SwRadioButton280.ZFamily = 0
        Me.SwRadioButton280.ZIsKey = False
        Me.SwRadioButton280.ZSaveValue = Nothing
        Me.SwRadioButton280.ZTableName = Nothing
        Me.SwRadioButton151.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton151.Location = CType(New System.Drawing.Point(0, 8), System.Drawing.Point)
        Me.SwRadioButton151.Name = "SwRadioButton151"
        Me.SwRadioButton151.Size = CType(New System.Drawing.Size(96, 16), System.Drawing.Size)
        Me.SwRadioButton151.TabIndex = 0
        Me.SwRadioButton151.Text = "Increased"
        Me.SwRadioButton151.ZCheckedColor = 0
        Me.SwRadioButton151.ZColumnName = "swelllum_status"
        Me.SwRadioButton151.ZControlId = 0
        Me.SwRadioButton151.ZDatabaseValue = Nothing
        Me.SwRadioButton151.ZFamily = 1
        Me.SwRadioButton151.ZIsKey = False
        Me.SwRadioButton151.ZSaveValue = Nothing
        Me.SwRadioButton151.ZTableName = Nothing
        Me.SwRadioButton152.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton152.Location = CType(New System.Drawing.Point(208, 8), System.Drawing.Point)
        Me.SwRadioButton152.Name = "SwRadioButton152"
        Me.SwRadioButton152.Size = CType(New System.Drawing.Size(64, 16), System.Drawing.Size)
        Me.SwRadioButton152.TabIndex = 2
        Me.SwRadioButton152.Text = "Same"
        Me.SwRadioButton152.ZCheckedColor = 0
        Me.SwRadioButton152.ZColumnName = "swelllum_status"
        Me.SwRadioButton152.ZControlId = 0
        Me.SwRadioButton152.ZDatabaseValue = Nothing
        Me.SwRadioButton152.ZFamily = 0
        Me.SwRadioButton152.ZIsKey = False
        Me.SwRadioButton152.ZSaveValue = Nothing
        Me.SwRadioButton152.ZTableName = Nothing
        Me.SwRadioButton153.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton153.Location = CType(New System.Drawing.Point(96, 8), System.Drawing.Point)
        Me.SwRadioButton153.Name = "SwRadioButton153"
        Me.SwRadioButton153.Size = CType(New System.Drawing.Size(112, 16), System.Drawing.Size)
        Me.SwRadioButton153.TabIndex = 1
        Me.SwRadioButton153.Text = "Decreased"
        Me.SwRadioButton153.ZCheckedColor = 0
        Me.SwRadioButton153.ZColumnName = "swelllum_status"
        Me.SwRadioButton153.ZControlId = 0
        Me.SwRadioButton153.ZDatabaseValue = Nothing
        Me.SwRadioButton153.ZFamily = 0
        Me.SwRadioButton153.ZIsKey = False
        Me.SwRadioButton153.ZSaveValue = Nothing
        Me.SwRadioButton153.ZTableName = Nothing
        Me.SwLabel69.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel69.Location = CType(New System.Drawing.Point(24, 448), System.Drawing.Point)
        Me.SwLabel69.Name = "SwLabel69"
        Me.SwLabel69.Size = CType(New System.Drawing.Size(56, 23), System.Drawing.Size)
        Me.SwLabel69.TabIndex = 25
        Me.SwLabel69.Text = "Notes:"
        Me.SwLabel69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel70.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel70.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel70.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel70.Location = CType(New System.Drawing.Point(8, 424), System.Drawing.Point)
        Me.SwLabel70.Name = "SwLabel70"
        Me.SwLabel70.Size = CType(New System.Drawing.Size(80, 23), System.Drawing.Size)
        Me.SwLabel70.TabIndex = 23
        Me.SwLabel70.Text = "Swelling:"
        Me.SwLabel70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCheckBox4.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox4.Location = CType(New System.Drawing.Point(368, 112), System.Drawing.Point)
        Me.SwCheckBox4.Name = "SwCheckBox4"
        Me.SwCheckBox4.Size = CType(New System.Drawing.Size(48, 24), System.Drawing.Size)
        Me.SwCheckBox4.TabIndex = 8
        Me.SwCheckBox4.Text = "L4"
        Me.SwCheckBox4.ZCheckedColor = 0
        Me.SwCheckBox4.ZColumnName = "tenlumspl4"
        Me.SwCheckBox4.ZControlId = 0
        Me.SwCheckBox4.ZDatabaseValue = Nothing
        Me.SwCheckBox4.ZIsKey = False
        Me.SwCheckBox4.ZSaveValue = Nothing
        Me.SwCheckBox4.ZTableName = Nothing
        Me.SwCheckBox6.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox6.Location = CType(New System.Drawing.Point(480, 112), System.Drawing.Point)
        Me.SwCheckBox6.Name = "SwCheckBox6"
        Me.SwCheckBox6.Size = CType(New System.Drawing.Size(48, 24), System.Drawing.Size)
        Me.SwCheckBox6.TabIndex = 10
        Me.SwCheckBox6.Text = "S1"
        Me.SwCheckBox6.ZCheckedColor = 0
        Me.SwCheckBox6.ZColumnName = "tenlumsps1"
        Me.SwCheckBox6.ZControlId = 0
        Me.SwCheckBox6.ZDatabaseValue = Nothing
        Me.SwCheckBox6.ZIsKey = False
        Me.SwCheckBox6.ZSaveValue = Nothing
        Me.SwCheckBox6.ZTableName = Nothing
        Me.SwCheckBox3.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox3.Location = CType(New System.Drawing.Point(312, 112), System.Drawing.Point)
        Me.SwCheckBox3.Name = "SwCheckBox3"
        Me.SwCheckBox3.Size = CType(New System.Drawing.Size(48, 24), System.Drawing.Size)
        Me.SwCheckBox3.TabIndex = 7
        Me.SwCheckBox3.Text = "L3"
        Me.SwCheckBox3.ZCheckedColor = 0
        Me.SwCheckBox3.ZColumnName = "tenlumspl3"
        Me.SwCheckBox3.ZControlId = 0
        Me.SwCheckBox3.ZDatabaseValue = Nothing
        Me.SwCheckBox3.ZIsKey = False
        Me.SwCheckBox3.ZSaveValue = Nothing
        Me.SwCheckBox3.ZTableName = Nothing
        Me.SwCheckBox2.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox2.Location = CType(New System.Drawing.Point(256, 112), System.Drawing.Point)
        Me.SwCheckBox2.Name = "SwCheckBox2"
        Me.SwCheckBox2.Size = CType(New System.Drawing.Size(48, 24), System.Drawing.Size)
        Me.SwCheckBox2.TabIndex = 6
        Me.SwCheckBox2.Text = "L2"
        Me.SwCheckBox2.ZCheckedColor = 0
        Me.SwCheckBox2.ZColumnName = "tenlumspl2"
        Me.SwCheckBox2.ZControlId = 0
        Me.SwCheckBox2.ZDatabaseValue = Nothing
        Me.SwCheckBox2.ZIsKey = False
        Me.SwCheckBox2.ZSaveValue = Nothing
        Me.SwCheckBox2.ZTableName = Nothing
        Me.SwCheckBox1.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox1.Location = CType(New System.Drawing.Point(200, 112), System.Drawing.Point)
        Me.SwCheckBox1.Name = "SwCheckBox1"
        Me.SwCheckBox1.Size = CType(New System.Drawing.Size(48, 24), System.Drawing.Size)
        Me.SwCheckBox1.TabIndex = 5
        Me.SwCheckBox1.Text = "L1"
        Me.SwCheckBox1.ZCheckedColor = 0
        Me.SwCheckBox1.ZColumnName = "tenlumspl1"
        Me.SwCheckBox1.ZControlId = 0
        Me.SwCheckBox1.ZDatabaseValue = Nothing
        Me.SwCheckBox1.ZIsKey = False
        Me.SwCheckBox1.ZSaveValue = Nothing
        Me.SwCheckBox1.ZTableName = Nothing
        Me.SwCheckBox5.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox5.Location = CType(New System.Drawing.Point(424, 112), System.Drawing.Point)
        Me.SwCheckBox5.Name = "SwCheckBox5"
        Me.SwCheckBox5.Size = CType(New System.Drawing.Size(48, 24), System.Drawing.Size)
        Me.SwCheckBox5.TabIndex = 9
        Me.SwCheckBox5.Text = "L5"
        Me.SwCheckBox5.ZCheckedColor = 0
        Me.SwCheckBox5.ZColumnName = "tenlumspl5"
        Me.SwCheckBox5.ZControlId = 0
        Me.SwCheckBox5.ZDatabaseValue = Nothing
        Me.SwCheckBox5.ZIsKey = False
        Me.SwCheckBox5.ZSaveValue = Nothing
        Me.SwCheckBox5.ZTableName = Nothing
        Me.SwLabel37.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel37.Location = CType(New System.Drawing.Point(32, 312), System.Drawing.Point)
        Me.SwLabel37.Name = "SwLabel37"
        Me.SwLabel37.Size = CType(New System.Drawing.Size(160, 23), System.Drawing.Size)
        Me.SwLabel37.TabIndex = 18
        Me.SwLabel37.Text = "Quadratus Lumborum:"
        Me.SwLabel37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel42.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel42.Location = CType(New System.Drawing.Point(32, 216), System.Drawing.Point)
        Me.SwLabel42.Name = "SwLabel42"
        Me.SwLabel42.Size = CType(New System.Drawing.Size(160, 23), System.Drawing.Size)
        Me.SwLabel42.TabIndex = 14
        Me.SwLabel42.Text = "Quadratus Lumborum:"
        Me.SwLabel42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwPanel27.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel27.Controls.Add(Me.SwRadioButton82)
        Me.SwPanel27.Controls.Add(Me.SwRadioButton83)
        Me.SwPanel27.Controls.Add(Me.SwRadioButton84)
        Me.SwPanel27.Location = CType(New System.Drawing.Point(200, 360), System.Drawing.Point)
        Me.SwPanel27.Name = "SwPanel27"
        Me.SwPanel27.Size = CType(New System.Drawing.Size(224, 24), System.Drawing.Size)
        Me.SwPanel27.TabIndex = 182
        Me.SwPanel27.ZPanelType = 1
        Me.SwRadioButton82.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton82.Location = CType(New System.Drawing.Point(0, 0), System.Drawing.Point)
        Me.SwRadioButton82.Name = "SwRadioButton82"
        Me.SwRadioButton82.Size = CType(New System.Drawing.Size(80, 24), System.Drawing.Size)
        Me.SwRadioButton82.TabIndex = 0
        Me.SwRadioButton82.Text = "Left"
        Me.SwRadioButton82.ZCheckedColor = 0
        Me.SwRadioButton82.ZColumnName = "mftlumlon"
        Me.SwRadioButton82.ZControlId = 0
        Me.SwRadioButton82.ZDatabaseValue = Nothing
        Me.SwRadioButton82.ZFamily = 1
        Me.SwRadioButton82.ZIsKey = False
        Me.SwRadioButton82.ZSaveValue = Nothing
        Me.SwRadioButton82.ZTableName = Nothing
        Me.SwRadioButton83.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton83.Location = CType(New System.Drawing.Point(160, 0), System.Drawing.Point)
        Me.SwRadioButton83.Name = "SwRadioButton83"
        Me.SwRadioButton83.Size = CType(New System.Drawing.Size(64, 24), System.Drawing.Size)
        Me.SwRadioButton83.TabIndex = 2
        Me.SwRadioButton83.Text = "Both"
        Me.SwRadioButton83.ZCheckedColor = 0
        Me.SwRadioButton83.ZColumnName = "mftlumlon"
        Me.SwRadioButton83.ZControlId = 0
        Me.SwRadioButton83.ZDatabaseValue = Nothing
        Me.SwRadioButton83.ZFamily = 0
        Me.SwRadioButton83.ZIsKey = False
        Me.SwRadioButton83.ZSaveValue = Nothing
        Me.SwRadioButton83.ZTableName = Nothing
        Me.SwRadioButton84.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton84.Location = CType(New System.Drawing.Point(80, 0), System.Drawing.Point)
        Me.SwRadioButton84.Name = "SwRadioButton84"
        Me.SwRadioButton84.Size = CType(New System.Drawing.Size(80, 24), System.Drawing.Size)
        Me.SwRadioButton84.TabIndex = 1
        Me.SwRadioButton84.Text = "Right"
        Me.SwRadioButton84.ZCheckedColor = 0
        Me.SwRadioButton84.ZColumnName = "mftlumlon"
        Me.SwRadioButton84.ZControlId = 0
        Me.SwRadioButton84.ZDatabaseValue = Nothing
        Me.SwRadioButton84.ZFamily = 0
        Me.SwRadioButton84.ZIsKey = False
        Me.SwRadioButton84.ZSaveValue = Nothing
        Me.SwRadioButton84.ZTableName = Nothing
        Me.SwPanel28.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel28.Controls.Add(Me.SwRadioButton85)
        Me.SwPanel28.Controls.Add(Me.SwRadioButton86)
        Me.SwPanel28.Controls.Add(Me.SwRadioButton87)
        Me.SwPanel28.Location = CType(New System.Drawing.Point(200, 312), System.Drawing.Point)
        Me.SwPanel28.Name = "SwPanel28"
        Me.SwPanel28.Size = CType(New System.Drawing.Size(224, 24), System.Drawing.Size)
        Me.SwPanel28.TabIndex = 180
        Me.SwPanel28.ZPanelType = 1
        Me.SwRadioButton85.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton85.Location = CType(New System.Drawing.Point(0, 0), System.Drawing.Point)
        Me.SwRadioButton85.Name = "SwRadioButton85"
        Me.SwRadioButton85.Size = CType(New System.Drawing.Size(80, 24), System.Drawing.Size)
        Me.SwRadioButton85.TabIndex = 0
        Me.SwRadioButton85.Text = "Left"
        Me.SwRadioButton85.ZCheckedColor = 0
        Me.SwRadioButton85.ZColumnName = "mftlumqua"
        Me.SwRadioButton85.ZControlId = 0
        Me.SwRadioButton85.ZDatabaseValue = Nothing
        Me.SwRadioButton85.ZFamily = 1
        Me.SwRadioButton85.ZIsKey = False
        Me.SwRadioButton85.ZSaveValue = Nothing
        Me.SwRadioButton85.ZTableName = Nothing
        Me.SwRadioButton86.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton86.Location = CType(New System.Drawing.Point(160, 0), System.Drawing.Point)
        Me.SwRadioButton86.Name = "SwRadioButton86"
        Me.SwRadioButton86.Size = CType(New System.Drawing.Size(64, 24), System.Drawing.Size)
        Me.SwRadioButton86.TabIndex = 2
        Me.SwRadioButton86.Text = "Both"
        Me.SwRadioButton86.ZCheckedColor = 0
        Me.SwRadioButton86.ZColumnName = "mftlumqua"
        Me.SwRadioButton86.ZControlId = 0
        Me.SwRadioButton86.ZDatabaseValue = Nothing
        Me.SwRadioButton86.ZFamily = 0
        Me.SwRadioButton86.ZIsKey = False
        Me.SwRadioButton86.ZSaveValue = Nothing
        Me.SwRadioButton86.ZTableName = Nothing
        Me.SwRadioButton87.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton87.Location = CType(New System.Drawing.Point(80, 0), System.Drawing.Point)
        Me.SwRadioButton87.Name = "SwRadioButton87"
        Me.SwRadioButton87.Size = CType(New System.Drawing.Size(80, 24), System.Drawing.Size)
        Me.SwRadioButton87.TabIndex = 1
        Me.SwRadioButton87.Text = "Right"
        Me.SwRadioButton87.ZCheckedColor = 0
        Me.SwRadioButton87.ZColumnName = "mftlumqua"
        Me.SwRadioButton87.ZControlId = 0
        Me.SwRadioButton87.ZDatabaseValue = Nothing
        Me.SwRadioButton87.ZFamily = 0
        Me.SwRadioButton87.ZIsKey = False
        Me.SwRadioButton87.ZSaveValue = Nothing
        Me.SwRadioButton87.ZTableName = Nothing
        Me.SwPanel30.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel30.Controls.Add(Me.SwRadioButton91)
        Me.SwPanel30.Controls.Add(Me.SwRadioButton92)
        Me.SwPanel30.Controls.Add(Me.SwRadioButton93)
        Me.SwPanel30.Location = CType(New System.Drawing.Point(200, 216), System.Drawing.Point)
        Me.SwPanel30.Name = "SwPanel30"
        Me.SwPanel30.Size = CType(New System.Drawing.Size(224, 24), System.Drawing.Size)
        Me.SwPanel30.TabIndex = 176
        Me.SwPanel30.ZPanelType = 1
        Me.SwRadioButton91.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton91.Location = CType(New System.Drawing.Point(0, 0), System.Drawing.Point)
        Me.SwRadioButton91.Name = "SwRadioButton91"
        Me.SwRadioButton91.Size = CType(New System.Drawing.Size(80, 24), System.Drawing.Size)
        Me.SwRadioButton91.TabIndex = 0
        Me.SwRadioButton91.Text = "Left"
        Me.SwRadioButton91.ZCheckedColor = 0
        Me.SwRadioButton91.ZColumnName = "imtlumqua"
        Me.SwRadioButton91.ZControlId = 0
        Me.SwRadioButton91.ZDatabaseValue = Nothing
        Me.SwRadioButton91.ZFamily = 1
        Me.SwRadioButton91.ZIsKey = False
        Me.SwRadioButton91.ZSaveValue = Nothing
        Me.SwRadioButton91.ZTableName = Nothing
        Me.SwRadioButton92.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton92.Location = CType(New System.Drawing.Point(160, 0), System.Drawing.Point)
        Me.SwRadioButton92.Name = "SwRadioButton92"
        Me.SwRadioButton92.Size = CType(New System.Drawing.Size(64, 24), System.Drawing.Size)
        Me.SwRadioButton92.TabIndex = 2
        Me.SwRadioButton92.Text = "Both"
        Me.SwRadioButton92.ZCheckedColor = 0
        Me.SwRadioButton92.ZColumnName = "imtlumqua"
        Me.SwRadioButton92.ZControlId = 0
        Me.SwRadioButton92.ZDatabaseValue = Nothing
        Me.SwRadioButton92.ZFamily = 0
        Me.SwRadioButton92.ZIsKey = False
        Me.SwRadioButton92.ZSaveValue = Nothing
        Me.SwRadioButton92.ZTableName = Nothing
        Me.SwRadioButton93.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton93.Location = CType(New System.Drawing.Point(80, 0), System.Drawing.Point)
        Me.SwRadioButton93.Name = "SwRadioButton93"
        Me.SwRadioButton93.Size = CType(New System.Drawing.Size(80, 24), System.Drawing.Size)
        Me.SwRadioButton93.TabIndex = 1
        Me.SwRadioButton93.Text = "Right"
        Me.SwRadioButton93.ZCheckedColor = 0
        Me.SwRadioButton93.ZColumnName = "imtlumqua"
        Me.SwRadioButton93.ZControlId = 0
        Me.SwRadioButton93.ZDatabaseValue = Nothing
        Me.SwRadioButton93.ZFamily = 0
        Me.SwRadioButton93.ZIsKey = False
        Me.SwRadioButton93.ZSaveValue = Nothing
        Me.SwRadioButton93.ZTableName = Nothing
        Me.SwPanel31.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel31.Controls.Add(Me.SwRadioButton94)
        Me.SwPanel31.Controls.Add(Me.SwRadioButton95)
        Me.SwPanel31.Controls.Add(Me.SwRadioButton96)
        Me.SwPanel31.Location = CType(New System.Drawing.Point(200, 192), System.Drawing.Point)
        Me.SwPanel31.Name = "SwPanel31"
        Me.SwPanel31.Size = CType(New System.Drawing.Size(224, 24), System.Drawing.Size)
        Me.SwPanel31.TabIndex = 174
        Me.SwPanel31.ZPanelType = 1
        Me.SwRadioButton94.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton94.Location = CType(New System.Drawing.Point(0, 0), System.Drawing.Point)
        Me.SwRadioButton94.Name = "SwRadioButton94"
        Me.SwRadioButton94.Size = CType(New System.Drawing.Size(80, 24), System.Drawing.Size)
        Me.SwRadioButton94.TabIndex = 0
        Me.SwRadioButton94.Text = "Left"
        Me.SwRadioButton94.ZCheckedColor = 0
        Me.SwRadioButton94.ZColumnName = "imtlumerec"
        Me.SwRadioButton94.ZControlId = 0
        Me.SwRadioButton94.ZDatabaseValue = Nothing
        Me.SwRadioButton94.ZFamily = 1
        Me.SwRadioButton94.ZIsKey = False
        Me.SwRadioButton94.ZSaveValue = Nothing
        Me.SwRadioButton94.ZTableName = Nothing
        Me.SwRadioButton95.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton95.Location = CType(New System.Drawing.Point(160, 0), System.Drawing.Point)
        Me.SwRadioButton95.Name = "SwRadioButton95"
        Me.SwRadioButton95.Size = CType(New System.Drawing.Size(64, 24), System.Drawing.Size)
        Me.SwRadioButton95.TabIndex = 2
        Me.SwRadioButton95.Text = "Both"
        Me.SwRadioButton95.ZCheckedColor = 0
        Me.SwRadioButton95.ZColumnName = "imtlumerec"
        Me.SwRadioButton95.ZControlId = 0
        Me.SwRadioButton95.ZDatabaseValue = Nothing
        Me.SwRadioButton95.ZFamily = 0
        Me.SwRadioButton95.ZIsKey = False
        Me.SwRadioButton95.ZSaveValue = Nothing
        Me.SwRadioButton95.ZTableName = Nothing
        Me.SwRadioButton96.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton96.Location = CType(New System.Drawing.Point(80, 0), System.Drawing.Point)
        Me.SwRadioButton96.Name = "SwRadioButton96"
        Me.SwRadioButton96.Size = CType(New System.Drawing.Size(80, 24), System.Drawing.Size)
        Me.SwRadioButton96.TabIndex = 1
        Me.SwRadioButton96.Text = "Right"
        Me.SwRadioButton96.ZCheckedColor = 0
        Me.SwRadioButton96.ZColumnName = "imtlumerec"
        Me.SwRadioButton96.ZControlId = 0
        Me.SwRadioButton96.ZDatabaseValue = Nothing
        Me.SwRadioButton96.ZFamily = 0
        Me.SwRadioButton96.ZIsKey = False
        Me.SwRadioButton96.ZSaveValue = Nothing
        Me.SwRadioButton96.ZTableName = Nothing
        Me.SwPanel33.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel33.Controls.Add(Me.SwRadioButton100)
        Me.SwPanel33.Controls.Add(Me.SwRadioButton101)
        Me.SwPanel33.Controls.Add(Me.SwRadioButton102)
        Me.SwPanel33.Location = CType(New System.Drawing.Point(200, 80), System.Drawing.Point)
        Me.SwPanel33.Name = "SwPanel33"
        Me.SwPanel33.Size = CType(New System.Drawing.Size(224, 24), System.Drawing.Size)
        Me.SwPanel33.TabIndex = 170
        Me.SwPanel33.ZPanelType = 1
        Me.SwRadioButton100.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton100.Location = CType(New System.Drawing.Point(0, 0), System.Drawing.Point)
        Me.SwRadioButton100.Name = "SwRadioButton100"
        Me.SwRadioButton100.Size = CType(New System.Drawing.Size(80, 24), System.Drawing.Size)
        Me.SwRadioButton100.TabIndex = 0
        Me.SwRadioButton100.Text = "Left"
        Me.SwRadioButton100.ZCheckedColor = 0
        Me.SwRadioButton100.ZColumnName = "tenlumqua"
        Me.SwRadioButton100.ZControlId = 0
        Me.SwRadioButton100.ZDatabaseValue = Nothing
        Me.SwRadioButton100.ZFamily = 1
        Me.SwRadioButton100.ZIsKey = False
        Me.SwRadioButton100.ZSaveValue = Nothing
        Me.SwRadioButton100.ZTableName = Nothing
        Me.SwRadioButton101.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton101.Location = CType(New System.Drawing.Point(160, 0), System.Drawing.Point)
        Me.SwRadioButton101.Name = "SwRadioButton101"
        Me.SwRadioButton101.Size = CType(New System.Drawing.Size(64, 24), System.Drawing.Size)
        Me.SwRadioButton101.TabIndex = 2
        Me.SwRadioButton101.Text = "Both"
        Me.SwRadioButton101.ZCheckedColor = 0
        Me.SwRadioButton101.ZColumnName = "tenlumqua"
        Me.SwRadioButton101.ZControlId = 0
        Me.SwRadioButton101.ZDatabaseValue = Nothing
        Me.SwRadioButton101.ZFamily = 0
        Me.SwRadioButton101.ZIsKey = False
        Me.SwRadioButton101.ZSaveValue = Nothing
        Me.SwRadioButton101.ZTableName = Nothing
        Me.SwRadioButton102.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton102.Location = CType(New System.Drawing.Point(80, 0), System.Drawing.Point)
        Me.SwRadioButton102.Name = "SwRadioButton102"
        Me.SwRadioButton102.Size = CType(New System.Drawing.Size(80, 24), System.Drawing.Size)
        Me.SwRadioButton102.TabIndex = 1
        Me.SwRadioButton102.Text = "Right"
        Me.SwRadioButton102.ZCheckedColor = 0
        Me.SwRadioButton102.ZColumnName = "tenlumqua"
        Me.SwRadioButton102.ZControlId = 0
        Me.SwRadioButton102.ZDatabaseValue = Nothing
        Me.SwRadioButton102.ZFamily = 0
        Me.SwRadioButton102.ZIsKey = False
        Me.SwRadioButton102.ZSaveValue = Nothing
        Me.SwRadioButton102.ZTableName = Nothing
        Me.SwPanel34.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel34.Controls.Add(Me.SwRadioButton103)
        Me.SwPanel34.Controls.Add(Me.SwRadioButton104)
        Me.SwPanel34.Controls.Add(Me.SwRadioButton105)
        Me.SwPanel34.Location = CType(New System.Drawing.Point(200, 56), System.Drawing.Point)
        Me.SwPanel34.Name = "SwPanel34"
        Me.SwPanel34.Size = CType(New System.Drawing.Size(224, 24), System.Drawing.Size)
        Me.SwPanel34.TabIndex = 167
        Me.SwPanel34.ZPanelType = 1
        Me.SwRadioButton103.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton103.Location = CType(New System.Drawing.Point(0, 0), System.Drawing.Point)
        Me.SwRadioButton103.Name = "SwRadioButton103"
        Me.SwRadioButton103.Size = CType(New System.Drawing.Size(80, 24), System.Drawing.Size)
        Me.SwRadioButton103.TabIndex = 0
        Me.SwRadioButton103.Text = "Left"
        Me.SwRadioButton103.ZCheckedColor = 0
        Me.SwRadioButton103.ZColumnName = "tenlumerec"
        Me.SwRadioButton103.ZControlId = 0
        Me.SwRadioButton103.ZDatabaseValue = Nothing
        Me.SwRadioButton103.ZFamily = 1
        Me.SwRadioButton103.ZIsKey = False
        Me.SwRadioButton103.ZSaveValue = Nothing
        Me.SwRadioButton103.ZTableName = Nothing
        Me.SwRadioButton104.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton104.Location = CType(New System.Drawing.Point(160, 0), System.Drawing.Point)
        Me.SwRadioButton104.Name = "SwRadioButton104"
        Me.SwRadioButton104.Size = CType(New System.Drawing.Size(64, 24), System.Drawing.Size)
        Me.SwRadioButton104.TabIndex = 2
        Me.SwRadioButton104.Text = "Both"
        Me.SwRadioButton104.ZCheckedColor = 0
        Me.SwRadioButton104.ZColumnName = "tenlumerec"
        Me.SwRadioButton104.ZControlId = 0
        Me.SwRadioButton104.ZDatabaseValue = Nothing
        Me.SwRadioButton104.ZFamily = 0
        Me.SwRadioButton104.ZIsKey = False
        Me.SwRadioButton104.ZSaveValue = Nothing
        Me.SwRadioButton104.ZTableName = Nothing
        Me.SwRadioButton105.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton105.Location = CType(New System.Drawing.Point(80, 0), System.Drawing.Point)
        Me.SwRadioButton105.Name = "SwRadioButton105"
        Me.SwRadioButton105.Size = CType(New System.Drawing.Size(80, 24), System.Drawing.Size)
        Me.SwRadioButton105.TabIndex = 1
        Me.SwRadioButton105.Text = "Right"
        Me.SwRadioButton105.ZCheckedColor = 0
        Me.SwRadioButton105.ZColumnName = "tenlumerec"
        Me.SwRadioButton105.ZControlId = 0
        Me.SwRadioButton105.ZDatabaseValue = Nothing
        Me.SwRadioButton105.ZFamily = 0
        Me.SwRadioButton105.ZIsKey = False
        Me.SwRadioButton105.ZSaveValue = Nothing
        Me.SwRadioButton105.ZTableName = Nothing
        Me.SwLabel36.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel36.Location = CType(New System.Drawing.Point(32, 360), System.Drawing.Point)
        Me.SwLabel36.Name = "SwLabel36"
        Me.SwLabel36.Size = CType(New System.Drawing.Size(128, 23), System.Drawing.Size)
        Me.SwLabel36.TabIndex = 20
        Me.SwLabel36.Text = "Longissimus:"
        Me.SwLabel36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel39.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel39.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel39.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel39.Location = CType(New System.Drawing.Point(8, 264), System.Drawing.Point)
        Me.SwLabel39.Name = "SwLabel39"
        Me.SwLabel39.Size = CType(New System.Drawing.Size(200, 23), System.Drawing.Size)
        Me.SwLabel39.TabIndex = 16
        Me.SwLabel39.Text = "Myofascial Trigger Point"
        Me.SwLabel39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel44.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel44.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel44.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel44.Location = CType(New System.Drawing.Point(8, 144), System.Drawing.Point)
        Me.SwLabel44.Name = "SwLabel44"
        Me.SwLabel44.Size = CType(New System.Drawing.Size(200, 23), System.Drawing.Size)
        Me.SwLabel44.TabIndex = 11
        Me.SwLabel44.Text = "Increased Muscle Tone"
        Me.SwLabel44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel45.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel45.Location = CType(New System.Drawing.Point(32, 112), System.Drawing.Point)
        Me.SwLabel45.Name = "SwLabel45"
        Me.SwLabel45.Size = CType(New System.Drawing.Size(128, 23), System.Drawing.Size)
        Me.SwLabel45.TabIndex = 4
        Me.SwLabel45.Text = "Spinous:"
        Me.SwLabel45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel46.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel46.Location = CType(New System.Drawing.Point(32, 80), System.Drawing.Point)
        Me.SwLabel46.Name = "SwLabel46"
        Me.SwLabel46.Size = CType(New System.Drawing.Size(160, 23), System.Drawing.Size)
        Me.SwLabel46.TabIndex = 3
        Me.SwLabel46.Text = "Quadratus Lumborum:"
        Me.SwLabel46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel47.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel47.Location = CType(New System.Drawing.Point(32, 56), System.Drawing.Point)
        Me.SwLabel47.Name = "SwLabel47"
        Me.SwLabel47.Size = CType(New System.Drawing.Size(176, 23), System.Drawing.Size)
        Me.SwLabel47.TabIndex = 2
        Me.SwLabel47.Text = "Erector SP:"
        Me.SwLabel47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel48.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel48.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel48.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel48.Location = CType(New System.Drawing.Point(8, 8), System.Drawing.Point)
        Me.SwLabel48.Name = "SwLabel48"
        Me.SwLabel48.Size = CType(New System.Drawing.Size(120, 23), System.Drawing.Size)
        Me.SwLabel48.TabIndex = 0
        Me.SwLabel48.Text = "Tenderness"
        Me.SwLabel48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel43.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel43.Location = CType(New System.Drawing.Point(32, 192), System.Drawing.Point)
        Me.SwLabel43.Name = "SwLabel43"
        Me.SwLabel43.Size = CType(New System.Drawing.Size(176, 23), System.Drawing.Size)
        Me.SwLabel43.TabIndex = 13
        Me.SwLabel43.Text = "Erector SP:"
        Me.SwLabel43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TabPage8.Controls.Add(Me.SwCycleButton16)
        Me.TabPage8.Controls.Add(Me.SwCycleButton103)
        Me.TabPage8.Controls.Add(Me.SwCycleButton104)
        Me.TabPage8.Controls.Add(Me.SwCycleButton18)
        Me.TabPage8.Controls.Add(Me.SwCycleButton20)
        Me.TabPage8.Controls.Add(Me.SwCycleButton22)
        Me.TabPage8.Controls.Add(Me.SwCycleButton25)
        Me.TabPage8.Controls.Add(Me.SwCycleButton27)
        Me.TabPage8.Controls.Add(Me.SwCycleButton29)
        Me.TabPage8.Controls.Add(Me.SwCycleButton31)
        Me.TabPage8.Controls.Add(Me.SwCheckBox28)
        Me.TabPage8.Controls.Add(Me.SwPanel69)
        Me.TabPage8.Controls.Add(Me.SwLabel110)
        Me.TabPage8.Controls.Add(Me.SwPanel54)
        Me.TabPage8.Controls.Add(Me.SwPanel55)
        Me.TabPage8.Controls.Add(Me.SwPanel56)
        Me.TabPage8.Controls.Add(Me.SwLabel90)
        Me.TabPage8.Controls.Add(Me.SwLabel91)
        Me.TabPage8.Controls.Add(Me.SwLabel92)
        Me.TabPage8.Controls.Add(Me.SwPanel65)
        Me.TabPage8.Controls.Add(Me.SwLabel101)
        Me.TabPage8.Controls.Add(Me.SwPanel52)
        Me.TabPage8.Controls.Add(Me.SwLabel87)
        Me.TabPage8.Controls.Add(Me.SwTextBox8)
        Me.TabPage8.Controls.Add(Me.SwPanel53)
        Me.TabPage8.Controls.Add(Me.SwLabel88)
        Me.TabPage8.Controls.Add(Me.SwLabel89)
        Me.TabPage8.Controls.Add(Me.SwPanel60)
        Me.TabPage8.Controls.Add(Me.SwPanel61)
        Me.TabPage8.Controls.Add(Me.SwPanel62)
        Me.TabPage8.Controls.Add(Me.SwPanel63)
        Me.TabPage8.Controls.Add(Me.SwPanel64)
        Me.TabPage8.Controls.Add(Me.SwLabel95)
        Me.TabPage8.Controls.Add(Me.SwLabel97)
        Me.TabPage8.Controls.Add(Me.SwLabel98)
        Me.TabPage8.Controls.Add(Me.SwLabel99)
        Me.TabPage8.Controls.Add(Me.SwLabel100)
        Me.TabPage8.Controls.Add(Me.SwLabel102)
        Me.TabPage8.Controls.Add(Me.SwLabel103)
        Me.TabPage8.Controls.Add(Me.SwLabel104)
        Me.TabPage8.Location = CType(New System.Drawing.Point(4, 27), System.Drawing.Point)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = CType(New System.Drawing.Size(856, 513), System.Drawing.Size)
        Me.TabPage8.TabIndex = 3
        Me.TabPage8.Text = "Sacrum"
        Me.SwCycleButton25.ButtonType = 1
        Me.SwCycleButton25.Location = CType(New System.Drawing.Point(480, 104), System.Drawing.Point)
        Me.SwCycleButton25.Name = "SwCycleButton25"
        Me.SwCycleButton25.Size = CType(New System.Drawing.Size(88, 23), System.Drawing.Size)
        Me.SwCycleButton25.TabIndex = 329
        Me.SwCycleButton25.Text = "Grade ?"
        Me.SwCycleButton25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton25.ZColumnName = "tensactuberous_det"
        Me.SwCycleButton25.ZDatabaseValue = ""
        Me.SwCycleButton27.ButtonType = 1
        Me.SwCycleButton27.Location = CType(New System.Drawing.Point(480, 80), System.Drawing.Point)
        Me.SwCycleButton27.Name = "SwCycleButton27"
        Me.SwCycleButton27.Size = CType(New System.Drawing.Size(88, 23), System.Drawing.Size)
        Me.SwCycleButton27.TabIndex = 327
        Me.SwCycleButton27.Text = "Grade ?"
        Me.SwCycleButton27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton27.ZColumnName = "tensaccoc_det"
        Me.SwCycleButton27.ZDatabaseValue = ""
        Me.SwCycleButton29.ButtonType = 1
        Me.SwCycleButton29.Location = CType(New System.Drawing.Point(480, 56), System.Drawing.Point)
        Me.SwCycleButton29.Name = "SwCycleButton29"
        Me.SwCycleButton29.Size = CType(New System.Drawing.Size(88, 23), System.Drawing.Size)
        Me.SwCycleButton29.TabIndex = 325
        Me.SwCycleButton29.Text = "Grade ?"
        Me.SwCycleButton29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton29.ZColumnName = "tensacill_det"
        Me.SwCycleButton29.ZDatabaseValue = ""
        Me.SwCycleButton31.ButtonType = 1
        Me.SwCycleButton31.Location = CType(New System.Drawing.Point(480, 32), System.Drawing.Point)
        Me.SwCycleButton31.Name = "SwCycleButton31"
        Me.SwCycleButton31.Size = CType(New System.Drawing.Size(88, 23), System.Drawing.Size)
        Me.SwCycleButton31.TabIndex = 321
        Me.SwCycleButton31.Text = "Grade ?"
        Me.SwCycleButton31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton31.ZColumnName = "tensactub_det"
        Me.SwCycleButton31.ZDatabaseValue = ""
        Me.SwCheckBox28.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox28.Location = CType(New System.Drawing.Point(400, 344), System.Drawing.Point)
        Me.SwCheckBox28.Name = "SwCheckBox28"
        Me.SwCheckBox28.Size = CType(New System.Drawing.Size(88, 24), System.Drawing.Size)
        Me.SwCheckBox28.TabIndex = 267
        Me.SwCheckBox28.Text = "Painful?"
        Me.SwCheckBox28.ZCheckedColor = 0
        Me.SwCheckBox28.ZColumnName = "romsacpain"
        Me.SwCheckBox28.ZControlId = 0
        Me.SwCheckBox28.ZDatabaseValue = Nothing
        Me.SwCheckBox28.ZIsKey = False
        Me.SwCheckBox28.ZSaveValue = Nothing
        Me.SwCheckBox28.ZTableName = Nothing
        Me.SwPanel69.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel69.Controls.Add(Me.SwRadioButton238)
        Me.SwPanel69.Controls.Add(Me.SwRadioButton239)
        Me.SwPanel69.Controls.Add(Me.SwRadioButton240)
    End Sub

End Class
