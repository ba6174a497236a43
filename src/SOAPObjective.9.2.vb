Partial Public Class SOAPObjective
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

#Region " Windows Form Designer generated code "

    <DebuggerStepThrough()> Private Sub InitializeComponentPart10()
        '
        'SwRadioButton108
        '
        Me.SwRadioButton108.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton108.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton108.Name = "SwRadioButton108"
        Me.SwRadioButton108.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton108.TabIndex = 13
        Me.SwRadioButton108.Text = "Right"
        Me.SwRadioButton108.ZCheckedColor = 0
        Me.SwRadioButton108.ZColumnName = "tenshoacj"
        Me.SwRadioButton108.ZControlId = 0
        Me.SwRadioButton108.ZDatabaseValue = Nothing
        Me.SwRadioButton108.ZFamily = 0
        Me.SwRadioButton108.ZIsKey = False
        Me.SwRadioButton108.ZSaveValue = Nothing
        Me.SwRadioButton108.ZTableName = Nothing
        '
        'SwLabel38
        '
        Me.SwLabel38.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel38.Location = New System.Drawing.Point(32, 352)
        Me.SwLabel38.Name = "SwLabel38"
        Me.SwLabel38.Size = New System.Drawing.Size(128, 23)
        Me.SwLabel38.TabIndex = 58
        Me.SwLabel38.Text = "Bicipital Groove:"
        Me.SwLabel38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SwLabel40
        '
        Me.SwLabel40.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel40.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel40.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel40.Location = New System.Drawing.Point(8, 8)
        Me.SwLabel40.Name = "SwLabel40"
        Me.SwLabel40.TabIndex = 48
        Me.SwLabel40.Text = "Tenderness:"
        Me.SwLabel40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Transparent
        Me.Panel6.Controls.Add(Me.SwRadioButton109)
        Me.Panel6.Controls.Add(Me.SwRadioButton110)
        Me.Panel6.Controls.Add(Me.SwRadioButton111)
        Me.Panel6.Location = New System.Drawing.Point(200, 160)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(224, 24)
        Me.Panel6.TabIndex = 64
        Me.Panel6.ZPanelType = 1
        '
        'SwRadioButton109
        '
        Me.SwRadioButton109.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton109.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton109.Name = "SwRadioButton109"
        Me.SwRadioButton109.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton109.TabIndex = 12
        Me.SwRadioButton109.Text = "Left"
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
        Me.SwRadioButton111.ZCheckedColor = 0
        Me.SwRadioButton111.ZColumnName = "tenshodel"
        Me.SwRadioButton111.ZControlId = 0
        Me.SwRadioButton111.ZDatabaseValue = Nothing
        Me.SwRadioButton111.ZFamily = 0
        Me.SwRadioButton111.ZIsKey = False
        Me.SwRadioButton111.ZSaveValue = Nothing
        Me.SwRadioButton111.ZTableName = Nothing
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Transparent
        Me.Panel7.Controls.Add(Me.SwRadioButton112)
        Me.Panel7.Controls.Add(Me.SwRadioButton113)
        Me.Panel7.Controls.Add(Me.SwRadioButton114)
        Me.Panel7.Location = New System.Drawing.Point(200, 352)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(224, 24)
        Me.Panel7.TabIndex = 69
        Me.Panel7.ZPanelType = 1
        '
        'SwRadioButton112
        '
        Me.SwRadioButton112.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton112.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton112.Name = "SwRadioButton112"
        Me.SwRadioButton112.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton112.TabIndex = 12
        Me.SwRadioButton112.Text = "Left"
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
        Me.SwRadioButton114.ZCheckedColor = 0
        Me.SwRadioButton114.ZColumnName = "tenshobig"
        Me.SwRadioButton114.ZControlId = 0
        Me.SwRadioButton114.ZDatabaseValue = Nothing
        Me.SwRadioButton114.ZFamily = 0
        Me.SwRadioButton114.ZIsKey = False
        Me.SwRadioButton114.ZSaveValue = Nothing
        Me.SwRadioButton114.ZTableName = Nothing
        '
        'SwLabel41
        '
        Me.SwLabel41.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel41.Location = New System.Drawing.Point(32, 288)
        Me.SwLabel41.Name = "SwLabel41"
        Me.SwLabel41.Size = New System.Drawing.Size(136, 23)
        Me.SwLabel41.TabIndex = 70
        Me.SwLabel41.Text = "Coracoid Process:"
        Me.SwLabel41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.Color.Transparent
        Me.Panel21.Controls.Add(Me.SwRadioButton115)
        Me.Panel21.Controls.Add(Me.SwRadioButton116)
        Me.Panel21.Controls.Add(Me.SwRadioButton117)
        Me.Panel21.Location = New System.Drawing.Point(200, 64)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(224, 24)
        Me.Panel21.TabIndex = 73
        Me.Panel21.ZPanelType = 1
        '
        'SwRadioButton115
        '
        Me.SwRadioButton115.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton115.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton115.Name = "SwRadioButton115"
        Me.SwRadioButton115.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton115.TabIndex = 12
        Me.SwRadioButton115.Text = "Left"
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
        Me.SwRadioButton117.ZCheckedColor = 0
        Me.SwRadioButton117.ZColumnName = "tenshotrm"
        Me.SwRadioButton117.ZControlId = 0
        Me.SwRadioButton117.ZDatabaseValue = Nothing
        Me.SwRadioButton117.ZFamily = 0
        Me.SwRadioButton117.ZIsKey = False
        Me.SwRadioButton117.ZSaveValue = Nothing
        Me.SwRadioButton117.ZTableName = Nothing
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Transparent
        Me.Panel9.Controls.Add(Me.SwRadioButton118)
        Me.Panel9.Controls.Add(Me.SwRadioButton119)
        Me.Panel9.Controls.Add(Me.SwRadioButton120)
        Me.Panel9.Location = New System.Drawing.Point(200, 256)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(224, 24)
        Me.Panel9.TabIndex = 67
        Me.Panel9.ZPanelType = 1
        '
        'SwRadioButton118
        '
        Me.SwRadioButton118.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton118.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton118.Name = "SwRadioButton118"
        Me.SwRadioButton118.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton118.TabIndex = 12
        Me.SwRadioButton118.Text = "Left"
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
        Me.SwRadioButton120.ZCheckedColor = 0
        Me.SwRadioButton120.ZColumnName = "tenshoacr"
        Me.SwRadioButton120.ZControlId = 0
        Me.SwRadioButton120.ZDatabaseValue = Nothing
        Me.SwRadioButton120.ZFamily = 0
        Me.SwRadioButton120.ZIsKey = False
        Me.SwRadioButton120.ZSaveValue = Nothing
        Me.SwRadioButton120.ZTableName = Nothing
        '
        'SwLabel49
        '
        Me.SwLabel49.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel49.Location = New System.Drawing.Point(32, 64)
        Me.SwLabel49.Name = "SwLabel49"
        Me.SwLabel49.Size = New System.Drawing.Size(136, 23)
        Me.SwLabel49.TabIndex = 72
        Me.SwLabel49.Text = "Teres Minor:"
        Me.SwLabel49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SwLabel50
        '
        Me.SwLabel50.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel50.Location = New System.Drawing.Point(32, 224)
        Me.SwLabel50.Name = "SwLabel50"
        Me.SwLabel50.Size = New System.Drawing.Size(128, 23)
        Me.SwLabel50.TabIndex = 49
        Me.SwLabel50.Text = "Bicipital/Tendon:"
        Me.SwLabel50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SwLabel51
        '
        Me.SwLabel51.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel51.Location = New System.Drawing.Point(32, 192)
        Me.SwLabel51.Name = "SwLabel51"
        Me.SwLabel51.TabIndex = 50
        Me.SwLabel51.Text = "A/C Joint:"
        Me.SwLabel51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SwLabel52
        '
        Me.SwLabel52.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel52.Location = New System.Drawing.Point(32, 160)
        Me.SwLabel52.Name = "SwLabel52"
        Me.SwLabel52.TabIndex = 51
        Me.SwLabel52.Text = "Deltoid:"
        Me.SwLabel52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SwLabel53
        '
        Me.SwLabel53.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel53.Location = New System.Drawing.Point(32, 128)
        Me.SwLabel53.Name = "SwLabel53"
        Me.SwLabel53.TabIndex = 52
        Me.SwLabel53.Text = "Infraspinatus:"
        Me.SwLabel53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SwLabel54
        '
        Me.SwLabel54.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel54.Location = New System.Drawing.Point(32, 96)
        Me.SwLabel54.Name = "SwLabel54"
        Me.SwLabel54.Size = New System.Drawing.Size(112, 23)
        Me.SwLabel54.TabIndex = 53
        Me.SwLabel54.Text = "Supraspinatus:"
        Me.SwLabel54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SwLabel55
        '
        Me.SwLabel55.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel55.Location = New System.Drawing.Point(32, 32)
        Me.SwLabel55.Name = "SwLabel55"
        Me.SwLabel55.Size = New System.Drawing.Size(136, 23)
        Me.SwLabel55.TabIndex = 54
        Me.SwLabel55.Text = "Teres Major:"
        Me.SwLabel55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.SwCycleButton32)
        Me.TabPage4.Controls.Add(Me.SwCycleButton34)
        Me.TabPage4.Controls.Add(Me.SwCycleButton59)
        Me.TabPage4.Controls.Add(Me.SwCycleButton61)
        Me.TabPage4.Controls.Add(Me.SwCycleButton63)
        Me.TabPage4.Controls.Add(Me.SwCycleButton65)
        Me.TabPage4.Controls.Add(Me.SwCheckBox31)
        Me.TabPage4.Controls.Add(Me.SwPanel75)
        Me.TabPage4.Controls.Add(Me.SwLabel118)
        Me.TabPage4.Controls.Add(Me.SwTextBox3)
        Me.TabPage4.Controls.Add(Me.SwPanel39)
        Me.TabPage4.Controls.Add(Me.SwLabel56)
        Me.TabPage4.Controls.Add(Me.SwLabel65)
        Me.TabPage4.Controls.Add(Me.SwPanel13)
        Me.TabPage4.Controls.Add(Me.SwPanel14)
        Me.TabPage4.Controls.Add(Me.SwPanel15)
        Me.TabPage4.Controls.Add(Me.SwPanel16)
        Me.TabPage4.Controls.Add(Me.SwPanel17)
        Me.TabPage4.Controls.Add(Me.SwPanel18)
        Me.TabPage4.Controls.Add(Me.SwLabel17)
        Me.TabPage4.Controls.Add(Me.SwLabel18)
        Me.TabPage4.Controls.Add(Me.SwLabel19)
        Me.TabPage4.Controls.Add(Me.SwLabel20)
        Me.TabPage4.Controls.Add(Me.SwLabel21)
        Me.TabPage4.Controls.Add(Me.SwLabel22)
        Me.TabPage4.Controls.Add(Me.SwLabel23)
        Me.TabPage4.Controls.Add(Me.SwLabel24)
        Me.TabPage4.Location = New System.Drawing.Point(4, 27)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(856, 513)
        Me.TabPage4.TabIndex = 6
        Me.TabPage4.Text = "Elbow"
        '
        'SwCycleButton59
        '
        Me.SwCycleButton59.ButtonType = 1
        Me.SwCycleButton59.Location = New System.Drawing.Point(448, 128)
        Me.SwCycleButton59.Name = "SwCycleButton59"
        Me.SwCycleButton59.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton59.TabIndex = 339
        Me.SwCycleButton59.Text = "Grade ?"
        Me.SwCycleButton59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton59.ZColumnName = "tenelbulnh_det"
        Me.SwCycleButton59.ZDatabaseValue = ""
        '
        'SwCycleButton61
        '
        Me.SwCycleButton61.ButtonType = 1
        Me.SwCycleButton61.Location = New System.Drawing.Point(448, 96)
        Me.SwCycleButton61.Name = "SwCycleButton61"
        Me.SwCycleButton61.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton61.TabIndex = 337
        Me.SwCycleButton61.Text = "Grade ?"
        Me.SwCycleButton61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton61.ZColumnName = "tenelbradh_det"
        Me.SwCycleButton61.ZDatabaseValue = ""
        '
        'SwCycleButton63
        '
        Me.SwCycleButton63.ButtonType = 1
        Me.SwCycleButton63.Location = New System.Drawing.Point(448, 64)
        Me.SwCycleButton63.Name = "SwCycleButton63"
        Me.SwCycleButton63.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton63.TabIndex = 335
        Me.SwCycleButton63.Text = "Grade ?"
        Me.SwCycleButton63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton63.ZColumnName = "tenelbtrite_det"
        Me.SwCycleButton63.ZDatabaseValue = ""
        '
        'SwCycleButton65
        '
        Me.SwCycleButton65.ButtonType = 1
        Me.SwCycleButton65.Location = New System.Drawing.Point(448, 32)
        Me.SwCycleButton65.Name = "SwCycleButton65"
        Me.SwCycleButton65.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton65.TabIndex = 331
        Me.SwCycleButton65.Text = "Grade ?"
        Me.SwCycleButton65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton65.ZColumnName = "tenelbolec_det"
        Me.SwCycleButton65.ZDatabaseValue = ""
        '
        'SwCheckBox31
        '
        Me.SwCheckBox31.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox31.Location = New System.Drawing.Point(400, 248)
        Me.SwCheckBox31.Name = "SwCheckBox31"
        Me.SwCheckBox31.Size = New System.Drawing.Size(88, 24)
        Me.SwCheckBox31.TabIndex = 299
        Me.SwCheckBox31.Text = "Painful?"
        Me.SwCheckBox31.ZCheckedColor = 0
        Me.SwCheckBox31.ZColumnName = "romelbpain"
        Me.SwCheckBox31.ZControlId = 0
        Me.SwCheckBox31.ZDatabaseValue = Nothing
        Me.SwCheckBox31.ZIsKey = False
        Me.SwCheckBox31.ZSaveValue = Nothing
        Me.SwCheckBox31.ZTableName = Nothing
        '
        'SwPanel75
        '
        Me.SwPanel75.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel75.Controls.Add(Me.SwRadioButton256)
        Me.SwPanel75.Controls.Add(Me.SwRadioButton257)
        Me.SwPanel75.Controls.Add(Me.SwRadioButton258)
        Me.SwPanel75.Location = New System.Drawing.Point(104, 248)
        Me.SwPanel75.Name = "SwPanel75"
        Me.SwPanel75.Size = New System.Drawing.Size(272, 24)
        Me.SwPanel75.TabIndex = 298
        Me.SwPanel75.ZPanelType = 1
        '
        'SwRadioButton256
        '
        Me.SwRadioButton256.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton256.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton256.Name = "SwRadioButton256"
        Me.SwRadioButton256.Size = New System.Drawing.Size(96, 24)
        Me.SwRadioButton256.TabIndex = 12
        Me.SwRadioButton256.Text = "Increased"
        Me.SwRadioButton256.ZCheckedColor = 0
        Me.SwRadioButton256.ZColumnName = "romelb_status"
        Me.SwRadioButton256.ZControlId = 0
        Me.SwRadioButton256.ZDatabaseValue = Nothing
        Me.SwRadioButton256.ZFamily = 1
        Me.SwRadioButton256.ZIsKey = False
        Me.SwRadioButton256.ZSaveValue = Nothing
        Me.SwRadioButton256.ZTableName = Nothing
        '
        'SwRadioButton257
        '
        Me.SwRadioButton257.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton257.Location = New System.Drawing.Point(208, 0)
        Me.SwRadioButton257.Name = "SwRadioButton257"
        Me.SwRadioButton257.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton257.TabIndex = 14
        Me.SwRadioButton257.Text = "Same"
        Me.SwRadioButton257.ZCheckedColor = 0
        Me.SwRadioButton257.ZColumnName = "romelb_status"
        Me.SwRadioButton257.ZControlId = 0
        Me.SwRadioButton257.ZDatabaseValue = Nothing
        Me.SwRadioButton257.ZFamily = 0
        Me.SwRadioButton257.ZIsKey = False
        Me.SwRadioButton257.ZSaveValue = Nothing
        Me.SwRadioButton257.ZTableName = Nothing
        '
        'SwRadioButton258
        '
        Me.SwRadioButton258.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton258.Location = New System.Drawing.Point(96, 0)
        Me.SwRadioButton258.Name = "SwRadioButton258"
        Me.SwRadioButton258.Size = New System.Drawing.Size(112, 24)
        Me.SwRadioButton258.TabIndex = 13
        Me.SwRadioButton258.Text = "Decreased"
        Me.SwRadioButton258.ZCheckedColor = 0
        Me.SwRadioButton258.ZColumnName = "romelb_status"
        Me.SwRadioButton258.ZControlId = 0
        Me.SwRadioButton258.ZDatabaseValue = Nothing
        Me.SwRadioButton258.ZFamily = 0
        Me.SwRadioButton258.ZIsKey = False
        Me.SwRadioButton258.ZSaveValue = Nothing
        Me.SwRadioButton258.ZTableName = Nothing
        '
        'SwLabel118
        '
        Me.SwLabel118.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel118.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel118.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel118.Location = New System.Drawing.Point(8, 248)
        Me.SwLabel118.Name = "SwLabel118"
        Me.SwLabel118.Size = New System.Drawing.Size(80, 24)
        Me.SwLabel118.TabIndex = 297
        Me.SwLabel118.Text = "ROM:"
        Me.SwLabel118.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SwTextBox3
        '
        Me.SwTextBox3.BackColor = System.Drawing.Color.PapayaWhip
        Me.SwTextBox3.Location = New System.Drawing.Point(104, 304)
        Me.SwTextBox3.Multiline = True
        Me.SwTextBox3.Name = "SwTextBox3"
        Me.SwTextBox3.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SwTextBox3.Size = New System.Drawing.Size(416, 48)
        Me.SwTextBox3.TabIndex = 208
        Me.SwTextBox3.Text = ""
        Me.SwTextBox3.Z_Val_FieldReference = Nothing
        Me.SwTextBox3.Z_Val_MaskEdit = ""
        Me.SwTextBox3.Z_Val_RegExPattern = 0
        Me.SwTextBox3.Z_Val_Required = False
        Me.SwTextBox3.Z_Val_ShowErrorIcon = False
        Me.SwTextBox3.Z_Val_ValidationMode = 0
        Me.SwTextBox3.Z_Val_ValidText = Nothing
        Me.SwTextBox3.ZColumnName = "swellelbar"
        Me.SwTextBox3.ZControlId = 0
        Me.SwTextBox3.ZDataType = Nothing
        Me.SwTextBox3.ZIsKey = False
        Me.SwTextBox3.ZNotesMiscKey = False
        Me.SwTextBox3.ZScreenPartId = 15
        Me.SwTextBox3.ZTableName = Nothing
        '
        'SwPanel39
        '
        Me.SwPanel39.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel39.Controls.Add(Me.SwRadioButton284)
        Me.SwPanel39.Controls.Add(Me.SwRadioButton148)
        Me.SwPanel39.Controls.Add(Me.SwRadioButton149)
        Me.SwPanel39.Controls.Add(Me.SwRadioButton150)
        Me.SwPanel39.Location = New System.Drawing.Point(104, 280)
        Me.SwPanel39.Name = "SwPanel39"
        Me.SwPanel39.Size = New System.Drawing.Size(384, 24)
        Me.SwPanel39.TabIndex = 207
        Me.SwPanel39.ZPanelType = 1
        '
        'SwRadioButton284
        '
        Me.SwRadioButton284.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton284.Location = New System.Drawing.Point(296, 0)
        Me.SwRadioButton284.Name = "SwRadioButton284"
        Me.SwRadioButton284.Size = New System.Drawing.Size(88, 24)
        Me.SwRadioButton284.TabIndex = 15
        Me.SwRadioButton284.Text = "Resolved"
        Me.SwRadioButton284.ZCheckedColor = 0
        Me.SwRadioButton284.ZColumnName = "swellelb_status"
        Me.SwRadioButton284.ZControlId = 0
        Me.SwRadioButton284.ZDatabaseValue = Nothing
        Me.SwRadioButton284.ZFamily = 0
        Me.SwRadioButton284.ZIsKey = False
        Me.SwRadioButton284.ZSaveValue = Nothing
        Me.SwRadioButton284.ZTableName = Nothing
        '
        'SwRadioButton148
        '
        Me.SwRadioButton148.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton148.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton148.Name = "SwRadioButton148"
        Me.SwRadioButton148.Size = New System.Drawing.Size(96, 24)
        Me.SwRadioButton148.TabIndex = 12
        Me.SwRadioButton148.Text = "Increased"
        Me.SwRadioButton148.ZCheckedColor = 0
        Me.SwRadioButton148.ZColumnName = "swellelb_status"
        Me.SwRadioButton148.ZControlId = 0
        Me.SwRadioButton148.ZDatabaseValue = Nothing
        Me.SwRadioButton148.ZFamily = 1
        Me.SwRadioButton148.ZIsKey = False
        Me.SwRadioButton148.ZSaveValue = Nothing
        Me.SwRadioButton148.ZTableName = Nothing
        '
        'SwRadioButton149
        '
        Me.SwRadioButton149.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton149.Location = New System.Drawing.Point(208, 0)
        Me.SwRadioButton149.Name = "SwRadioButton149"
        Me.SwRadioButton149.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton149.TabIndex = 14
        Me.SwRadioButton149.Text = "Same"
        Me.SwRadioButton149.ZCheckedColor = 0
        Me.SwRadioButton149.ZColumnName = "swellelb_status"
        Me.SwRadioButton149.ZControlId = 0
        Me.SwRadioButton149.ZDatabaseValue = Nothing
        Me.SwRadioButton149.ZFamily = 0
        Me.SwRadioButton149.ZIsKey = False
        Me.SwRadioButton149.ZSaveValue = Nothing
        Me.SwRadioButton149.ZTableName = Nothing
        '
        'SwRadioButton150
        '
        Me.SwRadioButton150.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton150.Location = New System.Drawing.Point(96, 0)
        Me.SwRadioButton150.Name = "SwRadioButton150"
        Me.SwRadioButton150.Size = New System.Drawing.Size(112, 24)
        Me.SwRadioButton150.TabIndex = 13
        Me.SwRadioButton150.Text = "Decreased"
        Me.SwRadioButton150.ZCheckedColor = 0
        Me.SwRadioButton150.ZColumnName = "swellelb_status"
        Me.SwRadioButton150.ZControlId = 0
        Me.SwRadioButton150.ZDatabaseValue = Nothing
        Me.SwRadioButton150.ZFamily = 0
        Me.SwRadioButton150.ZIsKey = False
        Me.SwRadioButton150.ZSaveValue = Nothing
        Me.SwRadioButton150.ZTableName = Nothing
        '
        'SwLabel56
        '
        Me.SwLabel56.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel56.Location = New System.Drawing.Point(24, 304)
        Me.SwLabel56.Name = "SwLabel56"
        Me.SwLabel56.Size = New System.Drawing.Size(56, 23)
        Me.SwLabel56.TabIndex = 206
        Me.SwLabel56.Text = "Notes:"
        Me.SwLabel56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SwLabel65
        '
        Me.SwLabel65.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel65.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel65.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel65.Location = New System.Drawing.Point(8, 280)
        Me.SwLabel65.Name = "SwLabel65"
        Me.SwLabel65.Size = New System.Drawing.Size(80, 23)
        Me.SwLabel65.TabIndex = 205
        Me.SwLabel65.Text = "Swelling:"
        Me.SwLabel65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SwPanel13
        '
        Me.SwPanel13.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel13.Controls.Add(Me.SwRadioButton40)
        Me.SwPanel13.Controls.Add(Me.SwRadioButton41)
        Me.SwPanel13.Controls.Add(Me.SwRadioButton42)
        Me.SwPanel13.Location = New System.Drawing.Point(200, 216)
        Me.SwPanel13.Name = "SwPanel13"
        Me.SwPanel13.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel13.TabIndex = 168
        Me.SwPanel13.ZPanelType = 1
        '
        'SwRadioButton40
        '
        Me.SwRadioButton40.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton40.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton40.Name = "SwRadioButton40"
        Me.SwRadioButton40.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton40.TabIndex = 12
        Me.SwRadioButton40.Text = "Left"
        Me.SwRadioButton40.ZCheckedColor = 0
        Me.SwRadioButton40.ZColumnName = "imtelbflxm"
        Me.SwRadioButton40.ZControlId = 0
        Me.SwRadioButton40.ZDatabaseValue = Nothing
        Me.SwRadioButton40.ZFamily = 1
        Me.SwRadioButton40.ZIsKey = False
        Me.SwRadioButton40.ZSaveValue = Nothing
        Me.SwRadioButton40.ZTableName = Nothing
        '
        'SwRadioButton41
        '
        Me.SwRadioButton41.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton41.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton41.Name = "SwRadioButton41"
        Me.SwRadioButton41.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton41.TabIndex = 14
        Me.SwRadioButton41.Text = "Both"
        Me.SwRadioButton41.ZCheckedColor = 0
        Me.SwRadioButton41.ZColumnName = "imtelbflxm"
        Me.SwRadioButton41.ZControlId = 0
        Me.SwRadioButton41.ZDatabaseValue = Nothing
        Me.SwRadioButton41.ZFamily = 0
        Me.SwRadioButton41.ZIsKey = False
        Me.SwRadioButton41.ZSaveValue = Nothing
        Me.SwRadioButton41.ZTableName = Nothing
        '
        'SwRadioButton42
        '
        Me.SwRadioButton42.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton42.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton42.Name = "SwRadioButton42"
        Me.SwRadioButton42.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton42.TabIndex = 13
        Me.SwRadioButton42.Text = "Right"
        Me.SwRadioButton42.ZCheckedColor = 0
        Me.SwRadioButton42.ZColumnName = "imtelbflxm"
        Me.SwRadioButton42.ZControlId = 0
        Me.SwRadioButton42.ZDatabaseValue = Nothing
        Me.SwRadioButton42.ZFamily = 0
        Me.SwRadioButton42.ZIsKey = False
        Me.SwRadioButton42.ZSaveValue = Nothing
        Me.SwRadioButton42.ZTableName = Nothing
        '
        'SwPanel14
        '
        Me.SwPanel14.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel14.Controls.Add(Me.SwRadioButton43)
        Me.SwPanel14.Controls.Add(Me.SwRadioButton44)
        Me.SwPanel14.Controls.Add(Me.SwRadioButton45)
        Me.SwPanel14.Location = New System.Drawing.Point(200, 184)
        Me.SwPanel14.Name = "SwPanel14"
        Me.SwPanel14.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel14.TabIndex = 166
        Me.SwPanel14.ZPanelType = 1
        '
        'SwRadioButton43
        '
        Me.SwRadioButton43.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton43.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton43.Name = "SwRadioButton43"
        Me.SwRadioButton43.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton43.TabIndex = 12
        Me.SwRadioButton43.Text = "Left"
        Me.SwRadioButton43.ZCheckedColor = 0
        Me.SwRadioButton43.ZColumnName = "imtelbextm"
        Me.SwRadioButton43.ZControlId = 0
        Me.SwRadioButton43.ZDatabaseValue = Nothing
        Me.SwRadioButton43.ZFamily = 1
        Me.SwRadioButton43.ZIsKey = False
        Me.SwRadioButton43.ZSaveValue = Nothing
        Me.SwRadioButton43.ZTableName = Nothing
        '
        'SwRadioButton44
        '
        Me.SwRadioButton44.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton44.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton44.Name = "SwRadioButton44"
        Me.SwRadioButton44.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton44.TabIndex = 14
        Me.SwRadioButton44.Text = "Both"
        Me.SwRadioButton44.ZCheckedColor = 0
        Me.SwRadioButton44.ZColumnName = "imtelbextm"
        Me.SwRadioButton44.ZControlId = 0
        Me.SwRadioButton44.ZDatabaseValue = Nothing
        Me.SwRadioButton44.ZFamily = 0
        Me.SwRadioButton44.ZIsKey = False
        Me.SwRadioButton44.ZSaveValue = Nothing
        Me.SwRadioButton44.ZTableName = Nothing
        '
        'SwRadioButton45
        '
        Me.SwRadioButton45.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton45.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton45.Name = "SwRadioButton45"
        Me.SwRadioButton45.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton45.TabIndex = 13
        Me.SwRadioButton45.Text = "Right"
        Me.SwRadioButton45.ZCheckedColor = 0
        Me.SwRadioButton45.ZColumnName = "imtelbextm"
        Me.SwRadioButton45.ZControlId = 0
        Me.SwRadioButton45.ZDatabaseValue = Nothing
        Me.SwRadioButton45.ZFamily = 0
        Me.SwRadioButton45.ZIsKey = False
        Me.SwRadioButton45.ZSaveValue = Nothing
        Me.SwRadioButton45.ZTableName = Nothing
        '
        'SwPanel15
        '
        Me.SwPanel15.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel15.Controls.Add(Me.SwRadioButton46)
        Me.SwPanel15.Controls.Add(Me.SwRadioButton47)
        Me.SwPanel15.Controls.Add(Me.SwRadioButton48)
        Me.SwPanel15.Location = New System.Drawing.Point(200, 128)
        Me.SwPanel15.Name = "SwPanel15"
        Me.SwPanel15.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel15.TabIndex = 164
        Me.SwPanel15.ZPanelType = 1
        '
        'SwRadioButton46
        '
        Me.SwRadioButton46.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton46.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton46.Name = "SwRadioButton46"
        Me.SwRadioButton46.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton46.TabIndex = 12
        Me.SwRadioButton46.Text = "Left"
        Me.SwRadioButton46.ZCheckedColor = 0
        Me.SwRadioButton46.ZColumnName = "tenelbulnh"
        Me.SwRadioButton46.ZControlId = 0
        Me.SwRadioButton46.ZDatabaseValue = Nothing
        Me.SwRadioButton46.ZFamily = 1
        Me.SwRadioButton46.ZIsKey = False
        Me.SwRadioButton46.ZSaveValue = Nothing
        Me.SwRadioButton46.ZTableName = Nothing
        '
        'SwRadioButton47
        '
        Me.SwRadioButton47.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton47.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton47.Name = "SwRadioButton47"
        Me.SwRadioButton47.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton47.TabIndex = 14
        Me.SwRadioButton47.Text = "Both"
        Me.SwRadioButton47.ZCheckedColor = 0
        Me.SwRadioButton47.ZColumnName = "tenelbulnh"
        Me.SwRadioButton47.ZControlId = 0
        Me.SwRadioButton47.ZDatabaseValue = Nothing
        Me.SwRadioButton47.ZFamily = 0
        Me.SwRadioButton47.ZIsKey = False
        Me.SwRadioButton47.ZSaveValue = Nothing
        Me.SwRadioButton47.ZTableName = Nothing
        '
        'SwRadioButton48
        '
        Me.SwRadioButton48.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton48.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton48.Name = "SwRadioButton48"
        Me.SwRadioButton48.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton48.TabIndex = 13
        Me.SwRadioButton48.Text = "Right"
        Me.SwRadioButton48.ZCheckedColor = 0
        Me.SwRadioButton48.ZColumnName = "tenelbulnh"
        Me.SwRadioButton48.ZControlId = 0
        Me.SwRadioButton48.ZDatabaseValue = Nothing
        Me.SwRadioButton48.ZFamily = 0
        Me.SwRadioButton48.ZIsKey = False
        Me.SwRadioButton48.ZSaveValue = Nothing
        Me.SwRadioButton48.ZTableName = Nothing
        '
        'SwPanel16
        '
        Me.SwPanel16.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel16.Controls.Add(Me.SwRadioButton49)
        Me.SwPanel16.Controls.Add(Me.SwRadioButton50)
        Me.SwPanel16.Controls.Add(Me.SwRadioButton51)
        Me.SwPanel16.Location = New System.Drawing.Point(200, 96)
        Me.SwPanel16.Name = "SwPanel16"
        Me.SwPanel16.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel16.TabIndex = 162
        Me.SwPanel16.ZPanelType = 1
        '
        'SwRadioButton49
        '
        Me.SwRadioButton49.BackColor = System.Drawing.Color.Transparent
    End Sub

#End Region

End Class
