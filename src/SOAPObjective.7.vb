Imports Melralin.SchedulerGlobals
Imports Melralin.Solutions.swWindowControls
Imports Melralin.Schedular
Imports Melralin.Solutions.swglobals
Imports Melralin.Solutions.swfrmStandard
Imports Melralin.Solutions.swfrmWfStandard
Imports Melralin.Solutions.swfrmBase
Imports Melralin.Solutions.swfrmStandardSave
Imports Melralin.Patient
Imports Melralin.Solutions.ReportEngine
Imports Melralin.Solutions.inkcontrols
Imports Melralin.Solutions.dbhelper
Imports Melralin.Solutions.Complaints
Imports Melralin.Solutions.appfw.ic

Partial Public Class SOAPObjective
    Inherits swfrmWfStandard.swfrmWfStandard

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.SwRadioButton298.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton298.Name = "SwRadioButton298"
        Me.SwRadioButton298.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton298.TabIndex = 2
        Me.SwRadioButton298.Text = "Both"
        Me.SwRadioButton298.UseVisualStyleBackColor = False
        Me.SwRadioButton298.ZCheckedColor = 0
        Me.SwRadioButton298.ZColumnName = "imtlumreg"
        Me.SwRadioButton298.ZControlId = 0
        Me.SwRadioButton298.ZDatabaseValue = Nothing
        Me.SwRadioButton298.ZFamily = 0
        Me.SwRadioButton298.ZIsKey = False
        Me.SwRadioButton298.ZSaveValue = Nothing
        Me.SwRadioButton298.ZTableName = Nothing
        '
        'SwRadioButton299
        '
        Me.SwRadioButton299.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton299.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton299.Name = "SwRadioButton299"
        Me.SwRadioButton299.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton299.TabIndex = 1
        Me.SwRadioButton299.Text = "Right"
        Me.SwRadioButton299.UseVisualStyleBackColor = False
        Me.SwRadioButton299.ZCheckedColor = 0
        Me.SwRadioButton299.ZColumnName = "imtlumreg"
        Me.SwRadioButton299.ZControlId = 0
        Me.SwRadioButton299.ZDatabaseValue = Nothing
        Me.SwRadioButton299.ZFamily = 0
        Me.SwRadioButton299.ZIsKey = False
        Me.SwRadioButton299.ZSaveValue = Nothing
        Me.SwRadioButton299.ZTableName = Nothing
        '
        'SwLabel134
        '
        Me.SwLabel134.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel134.Location = New System.Drawing.Point(32, 168)
        Me.SwLabel134.Name = "SwLabel134"
        Me.SwLabel134.Size = New System.Drawing.Size(176, 23)
        Me.SwLabel134.TabIndex = 12
        Me.SwLabel134.Text = "Lumbar Region:"
        Me.SwLabel134.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel134.ZControlId = 0
        '
        'SwCheckBox26
        '
        Me.SwCheckBox26.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox26.Location = New System.Drawing.Point(400, 392)
        Me.SwCheckBox26.Name = "SwCheckBox26"
        Me.SwCheckBox26.Size = New System.Drawing.Size(88, 24)
        Me.SwCheckBox26.TabIndex = 22
        Me.SwCheckBox26.Text = "Painful?"
        Me.SwCheckBox26.UseVisualStyleBackColor = False
        Me.SwCheckBox26.ZCheckedColor = 0
        Me.SwCheckBox26.ZColumnName = "romlumpain"
        Me.SwCheckBox26.ZControlId = 0
        Me.SwCheckBox26.ZDatabaseValue = Nothing
        Me.SwCheckBox26.ZIsKey = False
        Me.SwCheckBox26.ZSaveValue = Nothing
        Me.SwCheckBox26.ZTableName = Nothing
        '
        'SwPanel57
        '
        Me.SwPanel57.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel57.Controls.Add(Me.SwRadioButton202)
        Me.SwPanel57.Controls.Add(Me.SwRadioButton203)
        Me.SwPanel57.Controls.Add(Me.SwRadioButton204)
        Me.SwPanel57.Location = New System.Drawing.Point(104, 392)
        Me.SwPanel57.Name = "SwPanel57"
        Me.SwPanel57.Size = New System.Drawing.Size(272, 24)
        Me.SwPanel57.TabIndex = 216
        Me.SwPanel57.ZColumnName = ""
        Me.SwPanel57.ZPanelType = 1
        '
        'SwRadioButton202
        '
        Me.SwRadioButton202.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton202.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton202.Name = "SwRadioButton202"
        Me.SwRadioButton202.Size = New System.Drawing.Size(96, 24)
        Me.SwRadioButton202.TabIndex = 0
        Me.SwRadioButton202.Text = "Increased"
        Me.SwRadioButton202.UseVisualStyleBackColor = False
        Me.SwRadioButton202.ZCheckedColor = 0
        Me.SwRadioButton202.ZColumnName = "romlum_status"
        Me.SwRadioButton202.ZControlId = 0
        Me.SwRadioButton202.ZDatabaseValue = Nothing
        Me.SwRadioButton202.ZFamily = 1
        Me.SwRadioButton202.ZIsKey = False
        Me.SwRadioButton202.ZSaveValue = Nothing
        Me.SwRadioButton202.ZTableName = Nothing
        '
        'SwRadioButton203
        '
        Me.SwRadioButton203.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton203.Location = New System.Drawing.Point(208, 0)
        Me.SwRadioButton203.Name = "SwRadioButton203"
        Me.SwRadioButton203.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton203.TabIndex = 2
        Me.SwRadioButton203.Text = "Same"
        Me.SwRadioButton203.UseVisualStyleBackColor = False
        Me.SwRadioButton203.ZCheckedColor = 0
        Me.SwRadioButton203.ZColumnName = "romlum_status"
        Me.SwRadioButton203.ZControlId = 0
        Me.SwRadioButton203.ZDatabaseValue = Nothing
        Me.SwRadioButton203.ZFamily = 0
        Me.SwRadioButton203.ZIsKey = False
        Me.SwRadioButton203.ZSaveValue = Nothing
        Me.SwRadioButton203.ZTableName = Nothing
        '
        'SwRadioButton204
        '
        Me.SwRadioButton204.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton204.Location = New System.Drawing.Point(96, 0)
        Me.SwRadioButton204.Name = "SwRadioButton204"
        Me.SwRadioButton204.Size = New System.Drawing.Size(112, 24)
        Me.SwRadioButton204.TabIndex = 1
        Me.SwRadioButton204.Text = "Decreased"
        Me.SwRadioButton204.UseVisualStyleBackColor = False
        Me.SwRadioButton204.ZCheckedColor = 0
        Me.SwRadioButton204.ZColumnName = "romlum_status"
        Me.SwRadioButton204.ZControlId = 0
        Me.SwRadioButton204.ZDatabaseValue = Nothing
        Me.SwRadioButton204.ZFamily = 0
        Me.SwRadioButton204.ZIsKey = False
        Me.SwRadioButton204.ZSaveValue = Nothing
        Me.SwRadioButton204.ZTableName = Nothing
        '
        'SwLabel93
        '
        Me.SwLabel93.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel93.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel93.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel93.Location = New System.Drawing.Point(8, 392)
        Me.SwLabel93.Name = "SwLabel93"
        Me.SwLabel93.Size = New System.Drawing.Size(80, 24)
        Me.SwLabel93.TabIndex = 21
        Me.SwLabel93.Text = "ROM:"
        Me.SwLabel93.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel93.ZControlId = 0
        '
        'SwLabel80
        '
        Me.SwLabel80.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel80.Location = New System.Drawing.Point(32, 288)
        Me.SwLabel80.Name = "SwLabel80"
        Me.SwLabel80.Size = New System.Drawing.Size(144, 23)
        Me.SwLabel80.TabIndex = 17
        Me.SwLabel80.Text = "Erector SP:"
        Me.SwLabel80.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel80.ZControlId = 0
        '
        'SwPanel46
        '
        Me.SwPanel46.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel46.Controls.Add(Me.SwRadioButton169)
        Me.SwPanel46.Controls.Add(Me.SwRadioButton170)
        Me.SwPanel46.Controls.Add(Me.SwRadioButton171)
        Me.SwPanel46.Location = New System.Drawing.Point(200, 288)
        Me.SwPanel46.Name = "SwPanel46"
        Me.SwPanel46.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel46.TabIndex = 213
        Me.SwPanel46.ZColumnName = ""
        Me.SwPanel46.ZPanelType = 1
        '
        'SwRadioButton169
        '
        Me.SwRadioButton169.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton169.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton169.Name = "SwRadioButton169"
        Me.SwRadioButton169.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton169.TabIndex = 0
        Me.SwRadioButton169.Text = "Left"
        Me.SwRadioButton169.UseVisualStyleBackColor = False
        Me.SwRadioButton169.ZCheckedColor = 0
        Me.SwRadioButton169.ZColumnName = "mftlumerec"
        Me.SwRadioButton169.ZControlId = 0
        Me.SwRadioButton169.ZDatabaseValue = Nothing
        Me.SwRadioButton169.ZFamily = 1
        Me.SwRadioButton169.ZIsKey = False
        Me.SwRadioButton169.ZSaveValue = Nothing
        Me.SwRadioButton169.ZTableName = Nothing
        '
        'SwRadioButton170
        '
        Me.SwRadioButton170.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton170.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton170.Name = "SwRadioButton170"
        Me.SwRadioButton170.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton170.TabIndex = 2
        Me.SwRadioButton170.Text = "Both"
        Me.SwRadioButton170.UseVisualStyleBackColor = False
        Me.SwRadioButton170.ZCheckedColor = 0
        Me.SwRadioButton170.ZColumnName = "mftlumerec"
        Me.SwRadioButton170.ZControlId = 0
        Me.SwRadioButton170.ZDatabaseValue = Nothing
        Me.SwRadioButton170.ZFamily = 0
        Me.SwRadioButton170.ZIsKey = False
        Me.SwRadioButton170.ZSaveValue = Nothing
        Me.SwRadioButton170.ZTableName = Nothing
        '
        'SwRadioButton171
        '
        Me.SwRadioButton171.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton171.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton171.Name = "SwRadioButton171"
        Me.SwRadioButton171.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton171.TabIndex = 1
        Me.SwRadioButton171.Text = "Right"
        Me.SwRadioButton171.UseVisualStyleBackColor = False
        Me.SwRadioButton171.ZCheckedColor = 0
        Me.SwRadioButton171.ZColumnName = "mftlumerec"
        Me.SwRadioButton171.ZControlId = 0
        Me.SwRadioButton171.ZDatabaseValue = Nothing
        Me.SwRadioButton171.ZFamily = 0
        Me.SwRadioButton171.ZIsKey = False
        Me.SwRadioButton171.ZSaveValue = Nothing
        Me.SwRadioButton171.ZTableName = Nothing
        '
        'SwPanel45
        '
        Me.SwPanel45.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel45.Controls.Add(Me.SwRadioButton166)
        Me.SwPanel45.Controls.Add(Me.SwRadioButton167)
        Me.SwPanel45.Controls.Add(Me.SwRadioButton168)
        Me.SwPanel45.Location = New System.Drawing.Point(200, 336)
        Me.SwPanel45.Name = "SwPanel45"
        Me.SwPanel45.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel45.TabIndex = 212
        Me.SwPanel45.ZColumnName = ""
        Me.SwPanel45.ZPanelType = 1
        '
        'SwRadioButton166
        '
        Me.SwRadioButton166.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton166.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton166.Name = "SwRadioButton166"
        Me.SwRadioButton166.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton166.TabIndex = 0
        Me.SwRadioButton166.Text = "Left"
        Me.SwRadioButton166.UseVisualStyleBackColor = False
        Me.SwRadioButton166.ZCheckedColor = 0
        Me.SwRadioButton166.ZColumnName = "mftlumill"
        Me.SwRadioButton166.ZControlId = 0
        Me.SwRadioButton166.ZDatabaseValue = Nothing
        Me.SwRadioButton166.ZFamily = 1
        Me.SwRadioButton166.ZIsKey = False
        Me.SwRadioButton166.ZSaveValue = Nothing
        Me.SwRadioButton166.ZTableName = Nothing
        '
        'SwRadioButton167
        '
        Me.SwRadioButton167.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton167.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton167.Name = "SwRadioButton167"
        Me.SwRadioButton167.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton167.TabIndex = 2
        Me.SwRadioButton167.Text = "Both"
        Me.SwRadioButton167.UseVisualStyleBackColor = False
        Me.SwRadioButton167.ZCheckedColor = 0
        Me.SwRadioButton167.ZColumnName = "mftlumill"
        Me.SwRadioButton167.ZControlId = 0
        Me.SwRadioButton167.ZDatabaseValue = Nothing
        Me.SwRadioButton167.ZFamily = 0
        Me.SwRadioButton167.ZIsKey = False
        Me.SwRadioButton167.ZSaveValue = Nothing
        Me.SwRadioButton167.ZTableName = Nothing
        '
        'SwRadioButton168
        '
        Me.SwRadioButton168.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton168.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton168.Name = "SwRadioButton168"
        Me.SwRadioButton168.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton168.TabIndex = 1
        Me.SwRadioButton168.Text = "Right"
        Me.SwRadioButton168.UseVisualStyleBackColor = False
        Me.SwRadioButton168.ZCheckedColor = 0
        Me.SwRadioButton168.ZColumnName = "mftlumill"
        Me.SwRadioButton168.ZControlId = 0
        Me.SwRadioButton168.ZDatabaseValue = Nothing
        Me.SwRadioButton168.ZFamily = 0
        Me.SwRadioButton168.ZIsKey = False
        Me.SwRadioButton168.ZSaveValue = Nothing
        Me.SwRadioButton168.ZTableName = Nothing
        '
        'SwLabel79
        '
        Me.SwLabel79.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel79.Location = New System.Drawing.Point(32, 336)
        Me.SwLabel79.Name = "SwLabel79"
        Me.SwLabel79.Size = New System.Drawing.Size(176, 23)
        Me.SwLabel79.TabIndex = 19
        Me.SwLabel79.Text = "Iliocostalis:"
        Me.SwLabel79.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel79.ZControlId = 0
        '
        'SwPanel44
        '
        Me.SwPanel44.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel44.Controls.Add(Me.SwRadioButton163)
        Me.SwPanel44.Controls.Add(Me.SwRadioButton164)
        Me.SwPanel44.Controls.Add(Me.SwRadioButton165)
        Me.SwPanel44.Location = New System.Drawing.Point(200, 240)
        Me.SwPanel44.Name = "SwPanel44"
        Me.SwPanel44.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel44.TabIndex = 210
        Me.SwPanel44.ZColumnName = ""
        Me.SwPanel44.ZPanelType = 1
        '
        'SwRadioButton163
        '
        Me.SwRadioButton163.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton163.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton163.Name = "SwRadioButton163"
        Me.SwRadioButton163.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton163.TabIndex = 0
        Me.SwRadioButton163.Text = "Left"
        Me.SwRadioButton163.UseVisualStyleBackColor = False
        Me.SwRadioButton163.ZCheckedColor = 0
        Me.SwRadioButton163.ZColumnName = "imtlumill"
        Me.SwRadioButton163.ZControlId = 0
        Me.SwRadioButton163.ZDatabaseValue = Nothing
        Me.SwRadioButton163.ZFamily = 1
        Me.SwRadioButton163.ZIsKey = False
        Me.SwRadioButton163.ZSaveValue = Nothing
        Me.SwRadioButton163.ZTableName = Nothing
        '
        'SwRadioButton164
        '
        Me.SwRadioButton164.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton164.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton164.Name = "SwRadioButton164"
        Me.SwRadioButton164.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton164.TabIndex = 2
        Me.SwRadioButton164.Text = "Both"
        Me.SwRadioButton164.UseVisualStyleBackColor = False
        Me.SwRadioButton164.ZCheckedColor = 0
        Me.SwRadioButton164.ZColumnName = "imtlumill"
        Me.SwRadioButton164.ZControlId = 0
        Me.SwRadioButton164.ZDatabaseValue = Nothing
        Me.SwRadioButton164.ZFamily = 0
        Me.SwRadioButton164.ZIsKey = False
        Me.SwRadioButton164.ZSaveValue = Nothing
        Me.SwRadioButton164.ZTableName = Nothing
        '
        'SwRadioButton165
        '
        Me.SwRadioButton165.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton165.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton165.Name = "SwRadioButton165"
        Me.SwRadioButton165.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton165.TabIndex = 1
        Me.SwRadioButton165.Text = "Right"
        Me.SwRadioButton165.UseVisualStyleBackColor = False
        Me.SwRadioButton165.ZCheckedColor = 0
        Me.SwRadioButton165.ZColumnName = "imtlumill"
        Me.SwRadioButton165.ZControlId = 0
        Me.SwRadioButton165.ZDatabaseValue = Nothing
        Me.SwRadioButton165.ZFamily = 0
        Me.SwRadioButton165.ZIsKey = False
        Me.SwRadioButton165.ZSaveValue = Nothing
        Me.SwRadioButton165.ZTableName = Nothing
        '
        'SwLabel78
        '
        Me.SwLabel78.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel78.Location = New System.Drawing.Point(32, 240)
        Me.SwLabel78.Name = "SwLabel78"
        Me.SwLabel78.Size = New System.Drawing.Size(176, 23)
        Me.SwLabel78.TabIndex = 15
        Me.SwLabel78.Text = "Iliocostalis:"
        Me.SwLabel78.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel78.ZControlId = 0
        '
        'SwPanel40
        '
        Me.SwPanel40.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel40.Controls.Add(Me.SwRadioButton280)
        Me.SwPanel40.Controls.Add(Me.SwRadioButton151)
        Me.SwPanel40.Controls.Add(Me.SwRadioButton152)
        Me.SwPanel40.Controls.Add(Me.SwRadioButton153)
        Me.SwPanel40.Location = New System.Drawing.Point(104, 424)
        Me.SwPanel40.Name = "SwPanel40"
        Me.SwPanel40.Size = New System.Drawing.Size(384, 32)
        Me.SwPanel40.TabIndex = 24
        Me.SwPanel40.ZColumnName = ""
        Me.SwPanel40.ZPanelType = 1
        '
        'SwRadioButton280
        '
        Me.SwRadioButton280.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton280.Location = New System.Drawing.Point(296, 8)
        Me.SwRadioButton280.Name = "SwRadioButton280"
        Me.SwRadioButton280.Size = New System.Drawing.Size(88, 24)
        Me.SwRadioButton280.TabIndex = 3
        Me.SwRadioButton280.Text = "Resolved"
        Me.SwRadioButton280.UseVisualStyleBackColor = False
        Me.SwRadioButton280.ZCheckedColor = 0
        Me.SwRadioButton280.ZColumnName = "swelllum_status"
        Me.SwRadioButton280.ZControlId = 0
        Me.SwRadioButton280.ZDatabaseValue = Nothing
        Me.SwRadioButton280.ZFamily = 0
        Me.SwRadioButton280.ZIsKey = False
        Me.SwRadioButton280.ZSaveValue = Nothing
        Me.SwRadioButton280.ZTableName = Nothing
        '
        'SwRadioButton151
        '
        Me.SwRadioButton151.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton151.Location = New System.Drawing.Point(0, 8)
        Me.SwRadioButton151.Name = "SwRadioButton151"
        Me.SwRadioButton151.Size = New System.Drawing.Size(96, 24)
        Me.SwRadioButton151.TabIndex = 0
        Me.SwRadioButton151.Text = "Increased"
        Me.SwRadioButton151.UseVisualStyleBackColor = False
        Me.SwRadioButton151.ZCheckedColor = 0
        Me.SwRadioButton151.ZColumnName = "swelllum_status"
        Me.SwRadioButton151.ZControlId = 0
        Me.SwRadioButton151.ZDatabaseValue = Nothing
        Me.SwRadioButton151.ZFamily = 1
        Me.SwRadioButton151.ZIsKey = False
        Me.SwRadioButton151.ZSaveValue = Nothing
        Me.SwRadioButton151.ZTableName = Nothing
        '
        'SwRadioButton152
        '
        Me.SwRadioButton152.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton152.Location = New System.Drawing.Point(208, 8)
        Me.SwRadioButton152.Name = "SwRadioButton152"
        Me.SwRadioButton152.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton152.TabIndex = 2
        Me.SwRadioButton152.Text = "Same"
        Me.SwRadioButton152.UseVisualStyleBackColor = False
        Me.SwRadioButton152.ZCheckedColor = 0
        Me.SwRadioButton152.ZColumnName = "swelllum_status"
        Me.SwRadioButton152.ZControlId = 0
        Me.SwRadioButton152.ZDatabaseValue = Nothing
        Me.SwRadioButton152.ZFamily = 0
        Me.SwRadioButton152.ZIsKey = False
        Me.SwRadioButton152.ZSaveValue = Nothing
        Me.SwRadioButton152.ZTableName = Nothing
        '
        'SwRadioButton153
        '
        Me.SwRadioButton153.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton153.Location = New System.Drawing.Point(96, 8)
        Me.SwRadioButton153.Name = "SwRadioButton153"
        Me.SwRadioButton153.Size = New System.Drawing.Size(112, 24)
        Me.SwRadioButton153.TabIndex = 1
        Me.SwRadioButton153.Text = "Decreased"
        Me.SwRadioButton153.UseVisualStyleBackColor = False
        Me.SwRadioButton153.ZCheckedColor = 0
        Me.SwRadioButton153.ZColumnName = "swelllum_status"
        Me.SwRadioButton153.ZControlId = 0
        Me.SwRadioButton153.ZDatabaseValue = Nothing
        Me.SwRadioButton153.ZFamily = 0
        Me.SwRadioButton153.ZIsKey = False
        Me.SwRadioButton153.ZSaveValue = Nothing
        Me.SwRadioButton153.ZTableName = Nothing
        '
        'SwLabel69
        '
        Me.SwLabel69.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel69.Location = New System.Drawing.Point(24, 448)
        Me.SwLabel69.Name = "SwLabel69"
        Me.SwLabel69.Size = New System.Drawing.Size(56, 23)
        Me.SwLabel69.TabIndex = 25
        Me.SwLabel69.Text = "Notes:"
        Me.SwLabel69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel69.ZControlId = 0
        '
        'SwLabel70
        '
        Me.SwLabel70.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel70.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel70.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel70.Location = New System.Drawing.Point(8, 424)
        Me.SwLabel70.Name = "SwLabel70"
        Me.SwLabel70.Size = New System.Drawing.Size(80, 23)
        Me.SwLabel70.TabIndex = 23
        Me.SwLabel70.Text = "Swelling:"
        Me.SwLabel70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel70.ZControlId = 0
        '
        'SwCheckBox4
        '
        Me.SwCheckBox4.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox4.Location = New System.Drawing.Point(368, 112)
        Me.SwCheckBox4.Name = "SwCheckBox4"
        Me.SwCheckBox4.Size = New System.Drawing.Size(48, 24)
        Me.SwCheckBox4.TabIndex = 8
        Me.SwCheckBox4.Text = "L4"
        Me.SwCheckBox4.UseVisualStyleBackColor = False
        Me.SwCheckBox4.ZCheckedColor = 0
        Me.SwCheckBox4.ZColumnName = "tenlumspl4"
        Me.SwCheckBox4.ZControlId = 0
        Me.SwCheckBox4.ZDatabaseValue = Nothing
        Me.SwCheckBox4.ZIsKey = False
        Me.SwCheckBox4.ZSaveValue = Nothing
        Me.SwCheckBox4.ZTableName = Nothing
        '
        'SwCheckBox6
        '
        Me.SwCheckBox6.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox6.Location = New System.Drawing.Point(480, 112)
        Me.SwCheckBox6.Name = "SwCheckBox6"
        Me.SwCheckBox6.Size = New System.Drawing.Size(48, 24)
        Me.SwCheckBox6.TabIndex = 10
        Me.SwCheckBox6.Text = "S1"
        Me.SwCheckBox6.UseVisualStyleBackColor = False
        Me.SwCheckBox6.ZCheckedColor = 0
        Me.SwCheckBox6.ZColumnName = "tenlumsps1"
        Me.SwCheckBox6.ZControlId = 0
        Me.SwCheckBox6.ZDatabaseValue = Nothing
        Me.SwCheckBox6.ZIsKey = False
        Me.SwCheckBox6.ZSaveValue = Nothing
        Me.SwCheckBox6.ZTableName = Nothing
        '
        'SwCheckBox3
        '
        Me.SwCheckBox3.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox3.Location = New System.Drawing.Point(312, 112)
        Me.SwCheckBox3.Name = "SwCheckBox3"
        Me.SwCheckBox3.Size = New System.Drawing.Size(48, 24)
        Me.SwCheckBox3.TabIndex = 7
        Me.SwCheckBox3.Text = "L3"
        Me.SwCheckBox3.UseVisualStyleBackColor = False
        Me.SwCheckBox3.ZCheckedColor = 0
        Me.SwCheckBox3.ZColumnName = "tenlumspl3"
        Me.SwCheckBox3.ZControlId = 0
        Me.SwCheckBox3.ZDatabaseValue = Nothing
        Me.SwCheckBox3.ZIsKey = False
        Me.SwCheckBox3.ZSaveValue = Nothing
        Me.SwCheckBox3.ZTableName = Nothing
        '
        'SwCheckBox2
        '
        Me.SwCheckBox2.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox2.Location = New System.Drawing.Point(256, 112)
        Me.SwCheckBox2.Name = "SwCheckBox2"
        Me.SwCheckBox2.Size = New System.Drawing.Size(48, 24)
        Me.SwCheckBox2.TabIndex = 6
        Me.SwCheckBox2.Text = "L2"
        Me.SwCheckBox2.UseVisualStyleBackColor = False
        Me.SwCheckBox2.ZCheckedColor = 0
        Me.SwCheckBox2.ZColumnName = "tenlumspl2"
        Me.SwCheckBox2.ZControlId = 0
        Me.SwCheckBox2.ZDatabaseValue = Nothing
        Me.SwCheckBox2.ZIsKey = False
        Me.SwCheckBox2.ZSaveValue = Nothing
        Me.SwCheckBox2.ZTableName = Nothing
        '
        'SwCheckBox1
        '
        Me.SwCheckBox1.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox1.Location = New System.Drawing.Point(200, 112)
        Me.SwCheckBox1.Name = "SwCheckBox1"
        Me.SwCheckBox1.Size = New System.Drawing.Size(48, 24)
        Me.SwCheckBox1.TabIndex = 5
        Me.SwCheckBox1.Text = "L1"
        Me.SwCheckBox1.UseVisualStyleBackColor = False
        Me.SwCheckBox1.ZCheckedColor = 0
        Me.SwCheckBox1.ZColumnName = "tenlumspl1"
        Me.SwCheckBox1.ZControlId = 0
        Me.SwCheckBox1.ZDatabaseValue = Nothing
        Me.SwCheckBox1.ZIsKey = False
        Me.SwCheckBox1.ZSaveValue = Nothing
        Me.SwCheckBox1.ZTableName = Nothing
        '
        'SwCheckBox5
        '
        Me.SwCheckBox5.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox5.Location = New System.Drawing.Point(424, 112)
        Me.SwCheckBox5.Name = "SwCheckBox5"
        Me.SwCheckBox5.Size = New System.Drawing.Size(48, 24)
        Me.SwCheckBox5.TabIndex = 9
        Me.SwCheckBox5.Text = "L5"
        Me.SwCheckBox5.UseVisualStyleBackColor = False
        Me.SwCheckBox5.ZCheckedColor = 0
        Me.SwCheckBox5.ZColumnName = "tenlumspl5"
        Me.SwCheckBox5.ZControlId = 0
        Me.SwCheckBox5.ZDatabaseValue = Nothing
        Me.SwCheckBox5.ZIsKey = False
        Me.SwCheckBox5.ZSaveValue = Nothing
        Me.SwCheckBox5.ZTableName = Nothing
        '
        'SwLabel37
        '
        Me.SwLabel37.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel37.Location = New System.Drawing.Point(32, 312)
        Me.SwLabel37.Name = "SwLabel37"
        Me.SwLabel37.Size = New System.Drawing.Size(160, 23)
        Me.SwLabel37.TabIndex = 18
        Me.SwLabel37.Text = "Quadratus Lumborum:"
        Me.SwLabel37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel37.ZControlId = 0
        '
        'SwLabel42
        '
        Me.SwLabel42.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel42.Location = New System.Drawing.Point(32, 216)
        Me.SwLabel42.Name = "SwLabel42"
        Me.SwLabel42.Size = New System.Drawing.Size(160, 23)
        Me.SwLabel42.TabIndex = 14
        Me.SwLabel42.Text = "Quadratus Lumborum:"
        Me.SwLabel42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel42.ZControlId = 0
        '
        'SwPanel27
        '
        Me.SwPanel27.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel27.Controls.Add(Me.SwRadioButton82)
        Me.SwPanel27.Controls.Add(Me.SwRadioButton83)
        Me.SwPanel27.Controls.Add(Me.SwRadioButton84)
        Me.SwPanel27.Location = New System.Drawing.Point(200, 360)
        Me.SwPanel27.Name = "SwPanel27"
        Me.SwPanel27.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel27.TabIndex = 182
        Me.SwPanel27.ZColumnName = ""
        Me.SwPanel27.ZPanelType = 1
        '
        'SwRadioButton82
        '
        Me.SwRadioButton82.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton82.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton82.Name = "SwRadioButton82"
        Me.SwRadioButton82.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton82.TabIndex = 0
        Me.SwRadioButton82.Text = "Left"
        Me.SwRadioButton82.UseVisualStyleBackColor = False
        Me.SwRadioButton82.ZCheckedColor = 0
        Me.SwRadioButton82.ZColumnName = "mftlumlon"
        Me.SwRadioButton82.ZControlId = 0
        Me.SwRadioButton82.ZDatabaseValue = Nothing
        Me.SwRadioButton82.ZFamily = 1
        Me.SwRadioButton82.ZIsKey = False
        Me.SwRadioButton82.ZSaveValue = Nothing
        Me.SwRadioButton82.ZTableName = Nothing
        '
        'SwRadioButton83
        '
        Me.SwRadioButton83.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton83.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton83.Name = "SwRadioButton83"
        Me.SwRadioButton83.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton83.TabIndex = 2
        Me.SwRadioButton83.Text = "Both"
        Me.SwRadioButton83.UseVisualStyleBackColor = False
        Me.SwRadioButton83.ZCheckedColor = 0
        Me.SwRadioButton83.ZColumnName = "mftlumlon"
        Me.SwRadioButton83.ZControlId = 0
        Me.SwRadioButton83.ZDatabaseValue = Nothing
        Me.SwRadioButton83.ZFamily = 0
        Me.SwRadioButton83.ZIsKey = False
        Me.SwRadioButton83.ZSaveValue = Nothing
        Me.SwRadioButton83.ZTableName = Nothing
        '
        'SwRadioButton84
        '
        Me.SwRadioButton84.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton84.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton84.Name = "SwRadioButton84"
        Me.SwRadioButton84.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton84.TabIndex = 1
        Me.SwRadioButton84.Text = "Right"
        Me.SwRadioButton84.UseVisualStyleBackColor = False
        Me.SwRadioButton84.ZCheckedColor = 0
        Me.SwRadioButton84.ZColumnName = "mftlumlon"
        Me.SwRadioButton84.ZControlId = 0
        Me.SwRadioButton84.ZDatabaseValue = Nothing
        Me.SwRadioButton84.ZFamily = 0
        Me.SwRadioButton84.ZIsKey = False
        Me.SwRadioButton84.ZSaveValue = Nothing
        Me.SwRadioButton84.ZTableName = Nothing
        '
        'SwPanel28
        '
        Me.SwPanel28.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel28.Controls.Add(Me.SwRadioButton85)
        Me.SwPanel28.Controls.Add(Me.SwRadioButton86)
        Me.SwPanel28.Controls.Add(Me.SwRadioButton87)
        Me.SwPanel28.Location = New System.Drawing.Point(200, 312)
        Me.SwPanel28.Name = "SwPanel28"
        Me.SwPanel28.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel28.TabIndex = 180
        Me.SwPanel28.ZColumnName = ""
        Me.SwPanel28.ZPanelType = 1
        '
        'SwRadioButton85
        '
        Me.SwRadioButton85.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton85.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton85.Name = "SwRadioButton85"
        Me.SwRadioButton85.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton85.TabIndex = 0
        Me.SwRadioButton85.Text = "Left"
        Me.SwRadioButton85.UseVisualStyleBackColor = False
        Me.SwRadioButton85.ZCheckedColor = 0
        Me.SwRadioButton85.ZColumnName = "mftlumqua"
        Me.SwRadioButton85.ZControlId = 0
        Me.SwRadioButton85.ZDatabaseValue = Nothing
        Me.SwRadioButton85.ZFamily = 1
        Me.SwRadioButton85.ZIsKey = False
        Me.SwRadioButton85.ZSaveValue = Nothing
        Me.SwRadioButton85.ZTableName = Nothing
        '
        'SwRadioButton86
        '
        Me.SwRadioButton86.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton86.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton86.Name = "SwRadioButton86"
        Me.SwRadioButton86.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton86.TabIndex = 2
        Me.SwRadioButton86.Text = "Both"
        Me.SwRadioButton86.UseVisualStyleBackColor = False
        Me.SwRadioButton86.ZCheckedColor = 0
        Me.SwRadioButton86.ZColumnName = "mftlumqua"
        Me.SwRadioButton86.ZControlId = 0
        Me.SwRadioButton86.ZDatabaseValue = Nothing
        Me.SwRadioButton86.ZFamily = 0
        Me.SwRadioButton86.ZIsKey = False
        Me.SwRadioButton86.ZSaveValue = Nothing
        Me.SwRadioButton86.ZTableName = Nothing
        '
        'SwRadioButton87
        '
        Me.SwRadioButton87.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton87.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton87.Name = "SwRadioButton87"
        Me.SwRadioButton87.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton87.TabIndex = 1
        Me.SwRadioButton87.Text = "Right"
        Me.SwRadioButton87.UseVisualStyleBackColor = False
        Me.SwRadioButton87.ZCheckedColor = 0
        Me.SwRadioButton87.ZColumnName = "mftlumqua"
        Me.SwRadioButton87.ZControlId = 0
        Me.SwRadioButton87.ZDatabaseValue = Nothing
        Me.SwRadioButton87.ZFamily = 0
        Me.SwRadioButton87.ZIsKey = False
        Me.SwRadioButton87.ZSaveValue = Nothing
        Me.SwRadioButton87.ZTableName = Nothing
        '
        'SwPanel30
        '
        Me.SwPanel30.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel30.Controls.Add(Me.SwRadioButton91)
        Me.SwPanel30.Controls.Add(Me.SwRadioButton92)
        Me.SwPanel30.Controls.Add(Me.SwRadioButton93)
        Me.SwPanel30.Location = New System.Drawing.Point(200, 216)
        Me.SwPanel30.Name = "SwPanel30"
        Me.SwPanel30.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel30.TabIndex = 176
        Me.SwPanel30.ZColumnName = ""
        Me.SwPanel30.ZPanelType = 1
        '
        'SwRadioButton91
        '
        Me.SwRadioButton91.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton91.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton91.Name = "SwRadioButton91"
        Me.SwRadioButton91.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton91.TabIndex = 0
        Me.SwRadioButton91.Text = "Left"
        Me.SwRadioButton91.UseVisualStyleBackColor = False
        Me.SwRadioButton91.ZCheckedColor = 0
        Me.SwRadioButton91.ZColumnName = "imtlumqua"
        Me.SwRadioButton91.ZControlId = 0
        Me.SwRadioButton91.ZDatabaseValue = Nothing
        Me.SwRadioButton91.ZFamily = 1
        Me.SwRadioButton91.ZIsKey = False
        Me.SwRadioButton91.ZSaveValue = Nothing
        Me.SwRadioButton91.ZTableName = Nothing
        '
        'SwRadioButton92
        '
        Me.SwRadioButton92.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton92.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton92.Name = "SwRadioButton92"
        Me.SwRadioButton92.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton92.TabIndex = 2
        Me.SwRadioButton92.Text = "Both"
        Me.SwRadioButton92.UseVisualStyleBackColor = False
        Me.SwRadioButton92.ZCheckedColor = 0
        Me.SwRadioButton92.ZColumnName = "imtlumqua"
        Me.SwRadioButton92.ZControlId = 0
        Me.SwRadioButton92.ZDatabaseValue = Nothing
        Me.SwRadioButton92.ZFamily = 0
        Me.SwRadioButton92.ZIsKey = False
        Me.SwRadioButton92.ZSaveValue = Nothing
        Me.SwRadioButton92.ZTableName = Nothing
        '
        'SwRadioButton93
        '
        Me.SwRadioButton93.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton93.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton93.Name = "SwRadioButton93"
        Me.SwRadioButton93.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton93.TabIndex = 1
        Me.SwRadioButton93.Text = "Right"
        Me.SwRadioButton93.UseVisualStyleBackColor = False
        Me.SwRadioButton93.ZCheckedColor = 0
        Me.SwRadioButton93.ZColumnName = "imtlumqua"
        Me.SwRadioButton93.ZControlId = 0
        Me.SwRadioButton93.ZDatabaseValue = Nothing
        Me.SwRadioButton93.ZFamily = 0
        Me.SwRadioButton93.ZIsKey = False
        Me.SwRadioButton93.ZSaveValue = Nothing
        Me.SwRadioButton93.ZTableName = Nothing
        '
        'SwPanel31
        '
        Me.SwPanel31.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel31.Controls.Add(Me.SwRadioButton94)
        Me.SwPanel31.Controls.Add(Me.SwRadioButton95)
        Me.SwPanel31.Controls.Add(Me.SwRadioButton96)
        Me.SwPanel31.Location = New System.Drawing.Point(200, 192)
        Me.SwPanel31.Name = "SwPanel31"
        Me.SwPanel31.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel31.TabIndex = 174
        Me.SwPanel31.ZColumnName = ""
        Me.SwPanel31.ZPanelType = 1
        '
        'SwRadioButton94
        '
        Me.SwRadioButton94.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton94.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton94.Name = "SwRadioButton94"
        Me.SwRadioButton94.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton94.TabIndex = 0
        Me.SwRadioButton94.Text = "Left"
        Me.SwRadioButton94.UseVisualStyleBackColor = False
        Me.SwRadioButton94.ZCheckedColor = 0
        Me.SwRadioButton94.ZColumnName = "imtlumerec"
        Me.SwRadioButton94.ZControlId = 0
        Me.SwRadioButton94.ZDatabaseValue = Nothing
        Me.SwRadioButton94.ZFamily = 1
        Me.SwRadioButton94.ZIsKey = False
        Me.SwRadioButton94.ZSaveValue = Nothing
        Me.SwRadioButton94.ZTableName = Nothing
        '
        'SwRadioButton95
        '
        Me.SwRadioButton95.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton95.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton95.Name = "SwRadioButton95"
        Me.SwRadioButton95.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton95.TabIndex = 2
        Me.SwRadioButton95.Text = "Both"
        Me.SwRadioButton95.UseVisualStyleBackColor = False
        Me.SwRadioButton95.ZCheckedColor = 0
        Me.SwRadioButton95.ZColumnName = "imtlumerec"
        Me.SwRadioButton95.ZControlId = 0
        Me.SwRadioButton95.ZDatabaseValue = Nothing
        Me.SwRadioButton95.ZFamily = 0
        Me.SwRadioButton95.ZIsKey = False
        Me.SwRadioButton95.ZSaveValue = Nothing
        Me.SwRadioButton95.ZTableName = Nothing
        '
        'SwRadioButton96
        '
        Me.SwRadioButton96.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton96.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton96.Name = "SwRadioButton96"
        Me.SwRadioButton96.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton96.TabIndex = 1
        Me.SwRadioButton96.Text = "Right"
        Me.SwRadioButton96.UseVisualStyleBackColor = False
        Me.SwRadioButton96.ZCheckedColor = 0
        Me.SwRadioButton96.ZColumnName = "imtlumerec"
        Me.SwRadioButton96.ZControlId = 0
        Me.SwRadioButton96.ZDatabaseValue = Nothing
        Me.SwRadioButton96.ZFamily = 0
        Me.SwRadioButton96.ZIsKey = False
    End Sub  'InitializeComponentPart7

End Class
