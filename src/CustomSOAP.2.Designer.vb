Partial Class CustomSOAP

    Inherits swfrmWfStandard.swfrmWfStandard

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.SwCheckBoxCustom24 = New melralin.solutions.swWindowControls.swCheckBoxCustom
        Me.SwCheckBoxCustom25 = New melralin.solutions.swWindowControls.swCheckBoxCustom
        Me.SwCheckBoxCustom26 = New melralin.solutions.swWindowControls.swCheckBoxCustom
        Me.SwCheckBoxCustom27 = New melralin.solutions.swWindowControls.swCheckBoxCustom
        Me.SwCheckBoxCustom28 = New melralin.solutions.swWindowControls.swCheckBoxCustom
        Me.SwCheckBoxCustom29 = New melralin.solutions.swWindowControls.swCheckBoxCustom
        Me.SwCheckBoxCustom30 = New melralin.solutions.swWindowControls.swCheckBoxCustom
        Me.SwCheckBoxCustom31 = New melralin.solutions.swWindowControls.swCheckBoxCustom
        Me.SwCheckBoxCustom32 = New melralin.solutions.swWindowControls.swCheckBoxCustom
        Me.SwCheckBoxCustom33 = New melralin.solutions.swWindowControls.swCheckBoxCustom
        Me.SwCheckBoxCustom34 = New melralin.solutions.swWindowControls.swCheckBoxCustom
        Me.SwCheckBoxCustom35 = New melralin.solutions.swWindowControls.swCheckBoxCustom
        Me.SwCheckBoxCustom36 = New melralin.solutions.swWindowControls.swCheckBoxCustom
        Me.SwCheckBoxCustom37 = New melralin.solutions.swWindowControls.swCheckBoxCustom
        Me.SwCheckBoxCustom38 = New melralin.solutions.swWindowControls.swCheckBoxCustom
        Me.SwCheckBoxCustom39 = New melralin.solutions.swWindowControls.swCheckBoxCustom
        Me.SwCheckBoxCustom47 = New melralin.solutions.swWindowControls.swCheckBoxCustom
        Me.SwCheckBoxCustom1 = New melralin.solutions.swWindowControls.swCheckBoxCustom
        Me.SwCheckBoxCustom2 = New melralin.solutions.swWindowControls.swCheckBoxCustom
        Me.SwCheckBoxCustom3 = New melralin.solutions.swWindowControls.swCheckBoxCustom
        Me.SwCheckBoxCustom4 = New melralin.solutions.swWindowControls.swCheckBoxCustom
        Me.SwCheckBoxCustom5 = New melralin.solutions.swWindowControls.swCheckBoxCustom
        Me.SwCheckBoxCustom6 = New melralin.solutions.swWindowControls.swCheckBoxCustom
        Me.SwCheckBoxCustom7 = New melralin.solutions.swWindowControls.swCheckBoxCustom
        Me.SwCheckBoxCustom8 = New melralin.solutions.swWindowControls.swCheckBoxCustom
        Me.SwCheckBoxCustom9 = New melralin.solutions.swWindowControls.swCheckBoxCustom
        Me.SwCheckBoxCustom10 = New melralin.solutions.swWindowControls.swCheckBoxCustom
        Me.SwCheckBoxCustom11 = New melralin.solutions.swWindowControls.swCheckBoxCustom
        Me.SwCheckBoxCustom12 = New melralin.solutions.swWindowControls.swCheckBoxCustom
        Me.SwCheckBoxCustom13 = New melralin.solutions.swWindowControls.swCheckBoxCustom
        Me.SwCheckBoxCustom14 = New melralin.solutions.swWindowControls.swCheckBoxCustom
        Me.SwCheckBoxCustom15 = New melralin.solutions.swWindowControls.swCheckBoxCustom
        Me.SwCheckBoxCustom16 = New melralin.solutions.swWindowControls.swCheckBoxCustom
        Me.SwCheckBoxCustom17 = New melralin.solutions.swWindowControls.swCheckBoxCustom
        Me.SwCheckBoxCustom18 = New melralin.solutions.swWindowControls.swCheckBoxCustom
        Me.SwCheckBoxCustom19 = New melralin.solutions.swWindowControls.swCheckBoxCustom
        Me.SwCheckBoxCustom20 = New melralin.solutions.swWindowControls.swCheckBoxCustom
        Me.SwCheckBoxCustom21 = New melralin.solutions.swWindowControls.swCheckBoxCustom
        Me.SwCheckBoxCustom22 = New melralin.solutions.swWindowControls.swCheckBoxCustom
        Me.SwCheckBoxCustom23 = New melralin.solutions.swWindowControls.swCheckBoxCustom
        Me.SwCheckBoxCustom40 = New melralin.solutions.swWindowControls.swCheckBoxCustom
        Me.SwCheckBoxCustom41 = New melralin.solutions.swWindowControls.swCheckBoxCustom
        Me.SwCheckBoxCustom42 = New melralin.solutions.swWindowControls.swCheckBoxCustom
        Me.SwCheckBoxCustom43 = New melralin.solutions.swWindowControls.swCheckBoxCustom
        Me.SwCheckBoxCustom44 = New melralin.solutions.swWindowControls.swCheckBoxCustom
        Me.SwCheckBoxCustom45 = New melralin.solutions.swWindowControls.swCheckBoxCustom
        Me.SwCheckBoxCustom46 = New melralin.solutions.swWindowControls.swCheckBoxCustom
        Me.SwCheckBoxCustom48 = New melralin.solutions.swWindowControls.swCheckBoxCustom
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SwCheckBoxCustom24
        '
        Me.SwCheckBoxCustom24.Appearance = System.Windows.Forms.Appearance.Button
        Me.SwCheckBoxCustom24.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBoxCustom24.Location = New System.Drawing.Point(660, 480)
        Me.SwCheckBoxCustom24.Name = "SwCheckBoxCustom24"
        Me.SwCheckBoxCustom24.TabIndex = 81
        Me.SwCheckBoxCustom24.ZButtonId = 48
        Me.SwCheckBoxCustom24.ZCheckedColor = CType(0, Long)
        Me.SwCheckBoxCustom24.ZColumnName = ""
        Me.SwCheckBoxCustom24.ZControlId = 0
        Me.SwCheckBoxCustom24.ZDatabaseValue = Nothing
        Me.SwCheckBoxCustom24.ZIsKey = False
        Me.SwCheckBoxCustom24.ZSaveValue = Nothing
        Me.SwCheckBoxCustom24.ZTableName = Nothing
        '
        'SwCheckBoxCustom25
        '
        Me.SwCheckBoxCustom25.Appearance = System.Windows.Forms.Appearance.Button
        Me.SwCheckBoxCustom25.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBoxCustom25.Location = New System.Drawing.Point(660, 412)
        Me.SwCheckBoxCustom25.Name = "SwCheckBoxCustom25"
        Me.SwCheckBoxCustom25.TabIndex = 80
        Me.SwCheckBoxCustom25.ZButtonId = 47
        Me.SwCheckBoxCustom25.ZCheckedColor = CType(0, Long)
        Me.SwCheckBoxCustom25.ZColumnName = ""
        Me.SwCheckBoxCustom25.ZControlId = 0
        Me.SwCheckBoxCustom25.ZDatabaseValue = Nothing
        Me.SwCheckBoxCustom25.ZIsKey = False
        Me.SwCheckBoxCustom25.ZSaveValue = Nothing
        Me.SwCheckBoxCustom25.ZTableName = Nothing
        '
        'SwCheckBoxCustom26
        '
        Me.SwCheckBoxCustom26.Appearance = System.Windows.Forms.Appearance.Button
        Me.SwCheckBoxCustom26.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBoxCustom26.Location = New System.Drawing.Point(660, 344)
        Me.SwCheckBoxCustom26.Name = "SwCheckBoxCustom26"
        Me.SwCheckBoxCustom26.TabIndex = 79
        Me.SwCheckBoxCustom26.ZButtonId = 46
        Me.SwCheckBoxCustom26.ZCheckedColor = CType(0, Long)
        Me.SwCheckBoxCustom26.ZColumnName = ""
        Me.SwCheckBoxCustom26.ZControlId = 0
        Me.SwCheckBoxCustom26.ZDatabaseValue = Nothing
        Me.SwCheckBoxCustom26.ZIsKey = False
        Me.SwCheckBoxCustom26.ZSaveValue = Nothing
        Me.SwCheckBoxCustom26.ZTableName = Nothing
        '
        'SwCheckBoxCustom27
        '
        Me.SwCheckBoxCustom27.Appearance = System.Windows.Forms.Appearance.Button
        Me.SwCheckBoxCustom27.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBoxCustom27.Location = New System.Drawing.Point(660, 140)
        Me.SwCheckBoxCustom27.Name = "SwCheckBoxCustom27"
        Me.SwCheckBoxCustom27.TabIndex = 78
        Me.SwCheckBoxCustom27.ZButtonId = 43
        Me.SwCheckBoxCustom27.ZCheckedColor = CType(0, Long)
        Me.SwCheckBoxCustom27.ZColumnName = ""
        Me.SwCheckBoxCustom27.ZControlId = 0
        Me.SwCheckBoxCustom27.ZDatabaseValue = Nothing
        Me.SwCheckBoxCustom27.ZIsKey = False
        Me.SwCheckBoxCustom27.ZSaveValue = Nothing
        Me.SwCheckBoxCustom27.ZTableName = Nothing
        '
        'SwCheckBoxCustom28
        '
        Me.SwCheckBoxCustom28.Appearance = System.Windows.Forms.Appearance.Button
        Me.SwCheckBoxCustom28.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBoxCustom28.Location = New System.Drawing.Point(660, 208)
        Me.SwCheckBoxCustom28.Name = "SwCheckBoxCustom28"
        Me.SwCheckBoxCustom28.TabIndex = 77
        Me.SwCheckBoxCustom28.ZButtonId = 44
        Me.SwCheckBoxCustom28.ZCheckedColor = CType(0, Long)
        Me.SwCheckBoxCustom28.ZColumnName = ""
        Me.SwCheckBoxCustom28.ZControlId = 0
        Me.SwCheckBoxCustom28.ZDatabaseValue = Nothing
        Me.SwCheckBoxCustom28.ZIsKey = False
        Me.SwCheckBoxCustom28.ZSaveValue = Nothing
        Me.SwCheckBoxCustom28.ZTableName = Nothing
        '
        'SwCheckBoxCustom29
        '
        Me.SwCheckBoxCustom29.Appearance = System.Windows.Forms.Appearance.Button
        Me.SwCheckBoxCustom29.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBoxCustom29.Location = New System.Drawing.Point(660, 276)
        Me.SwCheckBoxCustom29.Name = "SwCheckBoxCustom29"
        Me.SwCheckBoxCustom29.TabIndex = 76
        Me.SwCheckBoxCustom29.ZButtonId = 45
        Me.SwCheckBoxCustom29.ZCheckedColor = CType(0, Long)
        Me.SwCheckBoxCustom29.ZColumnName = ""
        Me.SwCheckBoxCustom29.ZControlId = 0
        Me.SwCheckBoxCustom29.ZDatabaseValue = Nothing
        Me.SwCheckBoxCustom29.ZIsKey = False
        Me.SwCheckBoxCustom29.ZSaveValue = Nothing
        Me.SwCheckBoxCustom29.ZTableName = Nothing
        '
        'SwCheckBoxCustom30
        '
        Me.SwCheckBoxCustom30.Appearance = System.Windows.Forms.Appearance.Button
        Me.SwCheckBoxCustom30.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBoxCustom30.Location = New System.Drawing.Point(660, 72)
        Me.SwCheckBoxCustom30.Name = "SwCheckBoxCustom30"
        Me.SwCheckBoxCustom30.TabIndex = 75
        Me.SwCheckBoxCustom30.ZButtonId = 42
        Me.SwCheckBoxCustom30.ZCheckedColor = CType(0, Long)
        Me.SwCheckBoxCustom30.ZColumnName = ""
        Me.SwCheckBoxCustom30.ZControlId = 0
        Me.SwCheckBoxCustom30.ZDatabaseValue = Nothing
        Me.SwCheckBoxCustom30.ZIsKey = False
        Me.SwCheckBoxCustom30.ZSaveValue = Nothing
        Me.SwCheckBoxCustom30.ZTableName = Nothing
        '
        'SwCheckBoxCustom31
        '
        Me.SwCheckBoxCustom31.Appearance = System.Windows.Forms.Appearance.Button
        Me.SwCheckBoxCustom31.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBoxCustom31.Location = New System.Drawing.Point(660, 4)
        Me.SwCheckBoxCustom31.Name = "SwCheckBoxCustom31"
        Me.SwCheckBoxCustom31.TabIndex = 74
        Me.SwCheckBoxCustom31.ZButtonId = 41
        Me.SwCheckBoxCustom31.ZCheckedColor = CType(0, Long)
        Me.SwCheckBoxCustom31.ZColumnName = ""
        Me.SwCheckBoxCustom31.ZControlId = 0
        Me.SwCheckBoxCustom31.ZDatabaseValue = Nothing
        Me.SwCheckBoxCustom31.ZIsKey = False
        Me.SwCheckBoxCustom31.ZSaveValue = Nothing
        Me.SwCheckBoxCustom31.ZTableName = Nothing
        '
        'SwCheckBoxCustom32
        '
        Me.SwCheckBoxCustom32.Appearance = System.Windows.Forms.Appearance.Button
        Me.SwCheckBoxCustom32.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBoxCustom32.Location = New System.Drawing.Point(528, 480)
        Me.SwCheckBoxCustom32.Name = "SwCheckBoxCustom32"
        Me.SwCheckBoxCustom32.TabIndex = 73
        Me.SwCheckBoxCustom32.ZButtonId = 40
        Me.SwCheckBoxCustom32.ZCheckedColor = CType(0, Long)
        Me.SwCheckBoxCustom32.ZColumnName = ""
        Me.SwCheckBoxCustom32.ZControlId = 0
        Me.SwCheckBoxCustom32.ZDatabaseValue = Nothing
        Me.SwCheckBoxCustom32.ZIsKey = False
        Me.SwCheckBoxCustom32.ZSaveValue = Nothing
        Me.SwCheckBoxCustom32.ZTableName = Nothing
        '
        'SwCheckBoxCustom33
        '
        Me.SwCheckBoxCustom33.Appearance = System.Windows.Forms.Appearance.Button
        Me.SwCheckBoxCustom33.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBoxCustom33.Location = New System.Drawing.Point(528, 412)
        Me.SwCheckBoxCustom33.Name = "SwCheckBoxCustom33"
        Me.SwCheckBoxCustom33.TabIndex = 72
        Me.SwCheckBoxCustom33.ZButtonId = 39
        Me.SwCheckBoxCustom33.ZCheckedColor = CType(0, Long)
        Me.SwCheckBoxCustom33.ZColumnName = ""
        Me.SwCheckBoxCustom33.ZControlId = 0
        Me.SwCheckBoxCustom33.ZDatabaseValue = Nothing
        Me.SwCheckBoxCustom33.ZIsKey = False
        Me.SwCheckBoxCustom33.ZSaveValue = Nothing
        Me.SwCheckBoxCustom33.ZTableName = Nothing
        '
        'SwCheckBoxCustom34
        '
        Me.SwCheckBoxCustom34.Appearance = System.Windows.Forms.Appearance.Button
        Me.SwCheckBoxCustom34.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBoxCustom34.Location = New System.Drawing.Point(528, 344)
        Me.SwCheckBoxCustom34.Name = "SwCheckBoxCustom34"
        Me.SwCheckBoxCustom34.TabIndex = 71
        Me.SwCheckBoxCustom34.ZButtonId = 38
        Me.SwCheckBoxCustom34.ZCheckedColor = CType(0, Long)
        Me.SwCheckBoxCustom34.ZColumnName = ""
        Me.SwCheckBoxCustom34.ZControlId = 0
        Me.SwCheckBoxCustom34.ZDatabaseValue = Nothing
        Me.SwCheckBoxCustom34.ZIsKey = False
        Me.SwCheckBoxCustom34.ZSaveValue = Nothing
        Me.SwCheckBoxCustom34.ZTableName = Nothing
        '
        'SwCheckBoxCustom35
        '
        Me.SwCheckBoxCustom35.Appearance = System.Windows.Forms.Appearance.Button
        Me.SwCheckBoxCustom35.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBoxCustom35.Location = New System.Drawing.Point(528, 140)
        Me.SwCheckBoxCustom35.Name = "SwCheckBoxCustom35"
        Me.SwCheckBoxCustom35.TabIndex = 70
        Me.SwCheckBoxCustom35.ZButtonId = 35
        Me.SwCheckBoxCustom35.ZCheckedColor = CType(0, Long)
        Me.SwCheckBoxCustom35.ZColumnName = ""
        Me.SwCheckBoxCustom35.ZControlId = 0
        Me.SwCheckBoxCustom35.ZDatabaseValue = Nothing
        Me.SwCheckBoxCustom35.ZIsKey = False
        Me.SwCheckBoxCustom35.ZSaveValue = Nothing
        Me.SwCheckBoxCustom35.ZTableName = Nothing
        '
        'SwCheckBoxCustom36
        '
        Me.SwCheckBoxCustom36.Appearance = System.Windows.Forms.Appearance.Button
        Me.SwCheckBoxCustom36.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBoxCustom36.Location = New System.Drawing.Point(528, 208)
        Me.SwCheckBoxCustom36.Name = "SwCheckBoxCustom36"
        Me.SwCheckBoxCustom36.TabIndex = 69
        Me.SwCheckBoxCustom36.ZButtonId = 36
        Me.SwCheckBoxCustom36.ZCheckedColor = CType(0, Long)
        Me.SwCheckBoxCustom36.ZColumnName = ""
        Me.SwCheckBoxCustom36.ZControlId = 0
        Me.SwCheckBoxCustom36.ZDatabaseValue = Nothing
        Me.SwCheckBoxCustom36.ZIsKey = False
        Me.SwCheckBoxCustom36.ZSaveValue = Nothing
        Me.SwCheckBoxCustom36.ZTableName = Nothing
        '
        'SwCheckBoxCustom37
        '
        Me.SwCheckBoxCustom37.Appearance = System.Windows.Forms.Appearance.Button
        Me.SwCheckBoxCustom37.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBoxCustom37.Location = New System.Drawing.Point(528, 276)
        Me.SwCheckBoxCustom37.Name = "SwCheckBoxCustom37"
        Me.SwCheckBoxCustom37.TabIndex = 68
        Me.SwCheckBoxCustom37.ZButtonId = 37
        Me.SwCheckBoxCustom37.ZCheckedColor = CType(0, Long)
        Me.SwCheckBoxCustom37.ZColumnName = ""
        Me.SwCheckBoxCustom37.ZControlId = 0
        Me.SwCheckBoxCustom37.ZDatabaseValue = Nothing
        Me.SwCheckBoxCustom37.ZIsKey = False
        Me.SwCheckBoxCustom37.ZSaveValue = Nothing
        Me.SwCheckBoxCustom37.ZTableName = Nothing
        '
        'SwCheckBoxCustom38
        '
        Me.SwCheckBoxCustom38.Appearance = System.Windows.Forms.Appearance.Button
        Me.SwCheckBoxCustom38.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBoxCustom38.Location = New System.Drawing.Point(528, 72)
        Me.SwCheckBoxCustom38.Name = "SwCheckBoxCustom38"
        Me.SwCheckBoxCustom38.TabIndex = 67
        Me.SwCheckBoxCustom38.ZButtonId = 34
        Me.SwCheckBoxCustom38.ZCheckedColor = CType(0, Long)
        Me.SwCheckBoxCustom38.ZColumnName = ""
        Me.SwCheckBoxCustom38.ZControlId = 0
        Me.SwCheckBoxCustom38.ZDatabaseValue = Nothing
        Me.SwCheckBoxCustom38.ZIsKey = False
        Me.SwCheckBoxCustom38.ZSaveValue = Nothing
        Me.SwCheckBoxCustom38.ZTableName = Nothing
        '
        'SwCheckBoxCustom39
        '
        Me.SwCheckBoxCustom39.Appearance = System.Windows.Forms.Appearance.Button
        Me.SwCheckBoxCustom39.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBoxCustom39.Location = New System.Drawing.Point(528, 4)
        Me.SwCheckBoxCustom39.Name = "SwCheckBoxCustom39"
        Me.SwCheckBoxCustom39.TabIndex = 66
        Me.SwCheckBoxCustom39.ZButtonId = 33
        Me.SwCheckBoxCustom39.ZCheckedColor = CType(0, Long)
        Me.SwCheckBoxCustom39.ZColumnName = ""
        Me.SwCheckBoxCustom39.ZControlId = 0
        Me.SwCheckBoxCustom39.ZDatabaseValue = Nothing
        Me.SwCheckBoxCustom39.ZIsKey = False
        Me.SwCheckBoxCustom39.ZSaveValue = Nothing
        Me.SwCheckBoxCustom39.ZTableName = Nothing
        '
        'SwCheckBoxCustom47
        '
        Me.SwCheckBoxCustom47.Appearance = System.Windows.Forms.Appearance.Button
        Me.SwCheckBoxCustom47.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBoxCustom47.Location = New System.Drawing.Point(396, 4)
        Me.SwCheckBoxCustom47.Name = "SwCheckBoxCustom47"
        Me.SwCheckBoxCustom47.TabIndex = 58
        Me.SwCheckBoxCustom47.ZButtonId = 25
        Me.SwCheckBoxCustom47.ZCheckedColor = CType(0, Long)
        Me.SwCheckBoxCustom47.ZColumnName = ""
        Me.SwCheckBoxCustom47.ZControlId = 0
        Me.SwCheckBoxCustom47.ZDatabaseValue = Nothing
        Me.SwCheckBoxCustom47.ZIsKey = False
        Me.SwCheckBoxCustom47.ZSaveValue = Nothing
        Me.SwCheckBoxCustom47.ZTableName = Nothing
        '
        'SwCheckBoxCustom1
        '
        Me.SwCheckBoxCustom1.Appearance = System.Windows.Forms.Appearance.Button
        Me.SwCheckBoxCustom1.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBoxCustom1.Location = New System.Drawing.Point(396, 72)
        Me.SwCheckBoxCustom1.Name = "SwCheckBoxCustom1"
        Me.SwCheckBoxCustom1.TabIndex = 82
        Me.SwCheckBoxCustom1.ZButtonId = 26
        Me.SwCheckBoxCustom1.ZCheckedColor = CType(0, Long)
        Me.SwCheckBoxCustom1.ZColumnName = ""
        Me.SwCheckBoxCustom1.ZControlId = 0
        Me.SwCheckBoxCustom1.ZDatabaseValue = Nothing
        Me.SwCheckBoxCustom1.ZIsKey = False
        Me.SwCheckBoxCustom1.ZSaveValue = Nothing
        Me.SwCheckBoxCustom1.ZTableName = Nothing
        '
        'SwCheckBoxCustom2
        '
        Me.SwCheckBoxCustom2.Appearance = System.Windows.Forms.Appearance.Button
        Me.SwCheckBoxCustom2.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBoxCustom2.Location = New System.Drawing.Point(0, 72)
        Me.SwCheckBoxCustom2.Name = "SwCheckBoxCustom2"
        Me.SwCheckBoxCustom2.TabIndex = 106
        Me.SwCheckBoxCustom2.ZButtonId = 2
        Me.SwCheckBoxCustom2.ZCheckedColor = CType(0, Long)
        Me.SwCheckBoxCustom2.ZColumnName = ""
        Me.SwCheckBoxCustom2.ZControlId = 0
        Me.SwCheckBoxCustom2.ZDatabaseValue = Nothing
        Me.SwCheckBoxCustom2.ZIsKey = False
        Me.SwCheckBoxCustom2.ZSaveValue = Nothing
        Me.SwCheckBoxCustom2.ZTableName = Nothing
        '
        'SwCheckBoxCustom3
        '
        Me.SwCheckBoxCustom3.Appearance = System.Windows.Forms.Appearance.Button
        Me.SwCheckBoxCustom3.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBoxCustom3.Location = New System.Drawing.Point(264, 480)
        Me.SwCheckBoxCustom3.Name = "SwCheckBoxCustom3"
        Me.SwCheckBoxCustom3.TabIndex = 105
        Me.SwCheckBoxCustom3.ZButtonId = 24
        Me.SwCheckBoxCustom3.ZCheckedColor = CType(0, Long)
        Me.SwCheckBoxCustom3.ZColumnName = ""
        Me.SwCheckBoxCustom3.ZControlId = 0
        Me.SwCheckBoxCustom3.ZDatabaseValue = Nothing
        Me.SwCheckBoxCustom3.ZIsKey = False
        Me.SwCheckBoxCustom3.ZSaveValue = Nothing
        Me.SwCheckBoxCustom3.ZTableName = Nothing
        '
        'SwCheckBoxCustom4
        '
        Me.SwCheckBoxCustom4.Appearance = System.Windows.Forms.Appearance.Button
        Me.SwCheckBoxCustom4.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBoxCustom4.Location = New System.Drawing.Point(264, 412)
        Me.SwCheckBoxCustom4.Name = "SwCheckBoxCustom4"
        Me.SwCheckBoxCustom4.TabIndex = 104
        Me.SwCheckBoxCustom4.ZButtonId = 23
        Me.SwCheckBoxCustom4.ZCheckedColor = CType(0, Long)
        Me.SwCheckBoxCustom4.ZColumnName = ""
        Me.SwCheckBoxCustom4.ZControlId = 0
        Me.SwCheckBoxCustom4.ZDatabaseValue = Nothing
        Me.SwCheckBoxCustom4.ZIsKey = False
        Me.SwCheckBoxCustom4.ZSaveValue = Nothing
        Me.SwCheckBoxCustom4.ZTableName = Nothing
        '
        'SwCheckBoxCustom5
        '
        Me.SwCheckBoxCustom5.Appearance = System.Windows.Forms.Appearance.Button
        Me.SwCheckBoxCustom5.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBoxCustom5.Location = New System.Drawing.Point(264, 344)
        Me.SwCheckBoxCustom5.Name = "SwCheckBoxCustom5"
        Me.SwCheckBoxCustom5.TabIndex = 103
        Me.SwCheckBoxCustom5.ZButtonId = 22
        Me.SwCheckBoxCustom5.ZCheckedColor = CType(0, Long)
        Me.SwCheckBoxCustom5.ZColumnName = ""
        Me.SwCheckBoxCustom5.ZControlId = 0
        Me.SwCheckBoxCustom5.ZDatabaseValue = Nothing
        Me.SwCheckBoxCustom5.ZIsKey = False
        Me.SwCheckBoxCustom5.ZSaveValue = Nothing
        Me.SwCheckBoxCustom5.ZTableName = Nothing
        '
        'SwCheckBoxCustom6
        '
        Me.SwCheckBoxCustom6.Appearance = System.Windows.Forms.Appearance.Button
        Me.SwCheckBoxCustom6.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBoxCustom6.Location = New System.Drawing.Point(264, 140)
        Me.SwCheckBoxCustom6.Name = "SwCheckBoxCustom6"
        Me.SwCheckBoxCustom6.TabIndex = 102
        Me.SwCheckBoxCustom6.ZButtonId = 19
        Me.SwCheckBoxCustom6.ZCheckedColor = CType(0, Long)
        Me.SwCheckBoxCustom6.ZColumnName = ""
        Me.SwCheckBoxCustom6.ZControlId = 0
        Me.SwCheckBoxCustom6.ZDatabaseValue = Nothing
        Me.SwCheckBoxCustom6.ZIsKey = False
        Me.SwCheckBoxCustom6.ZSaveValue = Nothing
        Me.SwCheckBoxCustom6.ZTableName = Nothing
        '
        'SwCheckBoxCustom7
        '
        Me.SwCheckBoxCustom7.Appearance = System.Windows.Forms.Appearance.Button
        Me.SwCheckBoxCustom7.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBoxCustom7.Location = New System.Drawing.Point(264, 208)
        Me.SwCheckBoxCustom7.Name = "SwCheckBoxCustom7"
        Me.SwCheckBoxCustom7.TabIndex = 101
        Me.SwCheckBoxCustom7.ZButtonId = 20
        Me.SwCheckBoxCustom7.ZCheckedColor = CType(0, Long)
        Me.SwCheckBoxCustom7.ZColumnName = ""
        Me.SwCheckBoxCustom7.ZControlId = 0
        Me.SwCheckBoxCustom7.ZDatabaseValue = Nothing
        Me.SwCheckBoxCustom7.ZIsKey = False
        Me.SwCheckBoxCustom7.ZSaveValue = Nothing
        Me.SwCheckBoxCustom7.ZTableName = Nothing
        '
        'SwCheckBoxCustom8
        '
        Me.SwCheckBoxCustom8.Appearance = System.Windows.Forms.Appearance.Button
        Me.SwCheckBoxCustom8.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBoxCustom8.Location = New System.Drawing.Point(264, 276)
        Me.SwCheckBoxCustom8.Name = "SwCheckBoxCustom8"
        Me.SwCheckBoxCustom8.TabIndex = 100
        Me.SwCheckBoxCustom8.ZButtonId = 21
        Me.SwCheckBoxCustom8.ZCheckedColor = CType(0, Long)
        Me.SwCheckBoxCustom8.ZColumnName = ""
        Me.SwCheckBoxCustom8.ZControlId = 0
        Me.SwCheckBoxCustom8.ZDatabaseValue = Nothing
        Me.SwCheckBoxCustom8.ZIsKey = False
        Me.SwCheckBoxCustom8.ZSaveValue = Nothing
        Me.SwCheckBoxCustom8.ZTableName = Nothing
        '
        'SwCheckBoxCustom9
        '
        Me.SwCheckBoxCustom9.Appearance = System.Windows.Forms.Appearance.Button
        Me.SwCheckBoxCustom9.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBoxCustom9.Location = New System.Drawing.Point(264, 72)
        Me.SwCheckBoxCustom9.Name = "SwCheckBoxCustom9"
        Me.SwCheckBoxCustom9.TabIndex = 99
        Me.SwCheckBoxCustom9.ZButtonId = 18
        Me.SwCheckBoxCustom9.ZCheckedColor = CType(0, Long)
        Me.SwCheckBoxCustom9.ZColumnName = ""
        Me.SwCheckBoxCustom9.ZControlId = 0
        Me.SwCheckBoxCustom9.ZDatabaseValue = Nothing
        Me.SwCheckBoxCustom9.ZIsKey = False
        Me.SwCheckBoxCustom9.ZSaveValue = Nothing
        Me.SwCheckBoxCustom9.ZTableName = Nothing
        '
        'SwCheckBoxCustom10
        '
        Me.SwCheckBoxCustom10.Appearance = System.Windows.Forms.Appearance.Button
        Me.SwCheckBoxCustom10.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBoxCustom10.Location = New System.Drawing.Point(264, 4)
        Me.SwCheckBoxCustom10.Name = "SwCheckBoxCustom10"
        Me.SwCheckBoxCustom10.TabIndex = 98
        Me.SwCheckBoxCustom10.ZButtonId = 17
        Me.SwCheckBoxCustom10.ZCheckedColor = CType(0, Long)
        Me.SwCheckBoxCustom10.ZColumnName = ""
        Me.SwCheckBoxCustom10.ZControlId = 0
        Me.SwCheckBoxCustom10.ZDatabaseValue = Nothing
        Me.SwCheckBoxCustom10.ZIsKey = False
        Me.SwCheckBoxCustom10.ZSaveValue = Nothing
        Me.SwCheckBoxCustom10.ZTableName = Nothing
        '
        'SwCheckBoxCustom11
        '
        Me.SwCheckBoxCustom11.Appearance = System.Windows.Forms.Appearance.Button
        Me.SwCheckBoxCustom11.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBoxCustom11.Location = New System.Drawing.Point(132, 480)
        Me.SwCheckBoxCustom11.Name = "SwCheckBoxCustom11"
        Me.SwCheckBoxCustom11.TabIndex = 97
        Me.SwCheckBoxCustom11.ZButtonId = 16
        Me.SwCheckBoxCustom11.ZCheckedColor = CType(0, Long)
        Me.SwCheckBoxCustom11.ZColumnName = ""
        Me.SwCheckBoxCustom11.ZControlId = 0
        Me.SwCheckBoxCustom11.ZDatabaseValue = Nothing
        Me.SwCheckBoxCustom11.ZIsKey = False
        Me.SwCheckBoxCustom11.ZSaveValue = Nothing
        Me.SwCheckBoxCustom11.ZTableName = Nothing
        '
        'SwCheckBoxCustom12
        '
        Me.SwCheckBoxCustom12.Appearance = System.Windows.Forms.Appearance.Button
        Me.SwCheckBoxCustom12.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBoxCustom12.Location = New System.Drawing.Point(132, 412)
        Me.SwCheckBoxCustom12.Name = "SwCheckBoxCustom12"
        Me.SwCheckBoxCustom12.TabIndex = 96
        Me.SwCheckBoxCustom12.ZButtonId = 15
        Me.SwCheckBoxCustom12.ZCheckedColor = CType(0, Long)
        Me.SwCheckBoxCustom12.ZColumnName = ""
        Me.SwCheckBoxCustom12.ZControlId = 0
        Me.SwCheckBoxCustom12.ZDatabaseValue = Nothing
        Me.SwCheckBoxCustom12.ZIsKey = False
        Me.SwCheckBoxCustom12.ZSaveValue = Nothing
        Me.SwCheckBoxCustom12.ZTableName = Nothing
        '
        'SwCheckBoxCustom13
        '
        Me.SwCheckBoxCustom13.Appearance = System.Windows.Forms.Appearance.Button
        Me.SwCheckBoxCustom13.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBoxCustom13.Location = New System.Drawing.Point(132, 344)
        Me.SwCheckBoxCustom13.Name = "SwCheckBoxCustom13"
        Me.SwCheckBoxCustom13.TabIndex = 95
        Me.SwCheckBoxCustom13.ZButtonId = 14
        Me.SwCheckBoxCustom13.ZCheckedColor = CType(0, Long)
        Me.SwCheckBoxCustom13.ZColumnName = ""
        Me.SwCheckBoxCustom13.ZControlId = 0
        Me.SwCheckBoxCustom13.ZDatabaseValue = Nothing
        Me.SwCheckBoxCustom13.ZIsKey = False
        Me.SwCheckBoxCustom13.ZSaveValue = Nothing
        Me.SwCheckBoxCustom13.ZTableName = Nothing
        '
        'SwCheckBoxCustom14
        '
        Me.SwCheckBoxCustom14.Appearance = System.Windows.Forms.Appearance.Button
        Me.SwCheckBoxCustom14.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBoxCustom14.Location = New System.Drawing.Point(132, 140)
        Me.SwCheckBoxCustom14.Name = "SwCheckBoxCustom14"
        Me.SwCheckBoxCustom14.TabIndex = 94
        Me.SwCheckBoxCustom14.ZButtonId = 11
        Me.SwCheckBoxCustom14.ZCheckedColor = CType(0, Long)
        Me.SwCheckBoxCustom14.ZColumnName = ""
        Me.SwCheckBoxCustom14.ZControlId = 0
        Me.SwCheckBoxCustom14.ZDatabaseValue = Nothing
        Me.SwCheckBoxCustom14.ZIsKey = False
        Me.SwCheckBoxCustom14.ZSaveValue = Nothing
        Me.SwCheckBoxCustom14.ZTableName = Nothing
        '
        'SwCheckBoxCustom15
        '
        Me.SwCheckBoxCustom15.Appearance = System.Windows.Forms.Appearance.Button
        Me.SwCheckBoxCustom15.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBoxCustom15.Location = New System.Drawing.Point(132, 208)
        Me.SwCheckBoxCustom15.Name = "SwCheckBoxCustom15"
        Me.SwCheckBoxCustom15.TabIndex = 93
        Me.SwCheckBoxCustom15.ZButtonId = 12
        Me.SwCheckBoxCustom15.ZCheckedColor = CType(0, Long)
        Me.SwCheckBoxCustom15.ZColumnName = ""
        Me.SwCheckBoxCustom15.ZControlId = 0
        Me.SwCheckBoxCustom15.ZDatabaseValue = Nothing
        Me.SwCheckBoxCustom15.ZIsKey = False
        Me.SwCheckBoxCustom15.ZSaveValue = Nothing
        Me.SwCheckBoxCustom15.ZTableName = Nothing
        '
        'SwCheckBoxCustom16
        '
        Me.SwCheckBoxCustom16.Appearance = System.Windows.Forms.Appearance.Button
        Me.SwCheckBoxCustom16.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBoxCustom16.Location = New System.Drawing.Point(132, 276)
        Me.SwCheckBoxCustom16.Name = "SwCheckBoxCustom16"
        Me.SwCheckBoxCustom16.TabIndex = 92
        Me.SwCheckBoxCustom16.ZButtonId = 13
        Me.SwCheckBoxCustom16.ZCheckedColor = CType(0, Long)
        Me.SwCheckBoxCustom16.ZColumnName = ""
        Me.SwCheckBoxCustom16.ZControlId = 0
        Me.SwCheckBoxCustom16.ZDatabaseValue = Nothing
        Me.SwCheckBoxCustom16.ZIsKey = False
        Me.SwCheckBoxCustom16.ZSaveValue = Nothing
        Me.SwCheckBoxCustom16.ZTableName = Nothing
        '
        'SwCheckBoxCustom17
        '
        Me.SwCheckBoxCustom17.Appearance = System.Windows.Forms.Appearance.Button
        Me.SwCheckBoxCustom17.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBoxCustom17.Location = New System.Drawing.Point(132, 72)
        Me.SwCheckBoxCustom17.Name = "SwCheckBoxCustom17"
        Me.SwCheckBoxCustom17.TabIndex = 91
        Me.SwCheckBoxCustom17.ZButtonId = 10
        Me.SwCheckBoxCustom17.ZCheckedColor = CType(0, Long)
        Me.SwCheckBoxCustom17.ZColumnName = ""
        Me.SwCheckBoxCustom17.ZControlId = 0
        Me.SwCheckBoxCustom17.ZDatabaseValue = Nothing
        Me.SwCheckBoxCustom17.ZIsKey = False
        Me.SwCheckBoxCustom17.ZSaveValue = Nothing
        Me.SwCheckBoxCustom17.ZTableName = Nothing
        '
        'SwCheckBoxCustom18
        '
        Me.SwCheckBoxCustom18.Appearance = System.Windows.Forms.Appearance.Button
        Me.SwCheckBoxCustom18.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBoxCustom18.Location = New System.Drawing.Point(132, 4)
        Me.SwCheckBoxCustom18.Name = "SwCheckBoxCustom18"
        Me.SwCheckBoxCustom18.TabIndex = 90
        Me.SwCheckBoxCustom18.ZButtonId = 9
        Me.SwCheckBoxCustom18.ZCheckedColor = CType(0, Long)
        Me.SwCheckBoxCustom18.ZColumnName = ""
        Me.SwCheckBoxCustom18.ZControlId = 0
        Me.SwCheckBoxCustom18.ZDatabaseValue = Nothing
        Me.SwCheckBoxCustom18.ZIsKey = False
        Me.SwCheckBoxCustom18.ZSaveValue = Nothing
        Me.SwCheckBoxCustom18.ZTableName = Nothing
        '
        'SwCheckBoxCustom19
        '
        Me.SwCheckBoxCustom19.Appearance = System.Windows.Forms.Appearance.Button
        Me.SwCheckBoxCustom19.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBoxCustom19.Location = New System.Drawing.Point(0, 4)
        Me.SwCheckBoxCustom19.Name = "SwCheckBoxCustom19"
        Me.SwCheckBoxCustom19.TabIndex = 83
        Me.SwCheckBoxCustom19.ZButtonId = 1
        Me.SwCheckBoxCustom19.ZCheckedColor = CType(0, Long)
        Me.SwCheckBoxCustom19.ZColumnName = ""
        Me.SwCheckBoxCustom19.ZControlId = 0
        Me.SwCheckBoxCustom19.ZDatabaseValue = Nothing
        Me.SwCheckBoxCustom19.ZIsKey = False
        Me.SwCheckBoxCustom19.ZSaveValue = Nothing
        Me.SwCheckBoxCustom19.ZTableName = Nothing
        '
        'SwCheckBoxCustom20
        '
        Me.SwCheckBoxCustom20.Appearance = System.Windows.Forms.Appearance.Button
        Me.SwCheckBoxCustom20.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBoxCustom20.Location = New System.Drawing.Point(0, 480)
        Me.SwCheckBoxCustom20.Name = "SwCheckBoxCustom20"
        Me.SwCheckBoxCustom20.TabIndex = 89
        Me.SwCheckBoxCustom20.ZButtonId = 8
        Me.SwCheckBoxCustom20.ZCheckedColor = CType(0, Long)
        Me.SwCheckBoxCustom20.ZColumnName = ""
        Me.SwCheckBoxCustom20.ZControlId = 0
        Me.SwCheckBoxCustom20.ZDatabaseValue = Nothing
        Me.SwCheckBoxCustom20.ZIsKey = False
        Me.SwCheckBoxCustom20.ZSaveValue = Nothing
        Me.SwCheckBoxCustom20.ZTableName = Nothing
        '
        'SwCheckBoxCustom21
        '
        Me.SwCheckBoxCustom21.Appearance = System.Windows.Forms.Appearance.Button
        Me.SwCheckBoxCustom21.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBoxCustom21.Location = New System.Drawing.Point(0, 412)
        Me.SwCheckBoxCustom21.Name = "SwCheckBoxCustom21"
        Me.SwCheckBoxCustom21.TabIndex = 88
        Me.SwCheckBoxCustom21.ZButtonId = 7
        Me.SwCheckBoxCustom21.ZCheckedColor = CType(0, Long)
        Me.SwCheckBoxCustom21.ZColumnName = ""
        Me.SwCheckBoxCustom21.ZControlId = 0
        Me.SwCheckBoxCustom21.ZDatabaseValue = Nothing
        Me.SwCheckBoxCustom21.ZIsKey = False
        Me.SwCheckBoxCustom21.ZSaveValue = Nothing
        Me.SwCheckBoxCustom21.ZTableName = Nothing
        '
        'SwCheckBoxCustom22
        '
        Me.SwCheckBoxCustom22.Appearance = System.Windows.Forms.Appearance.Button
        Me.SwCheckBoxCustom22.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBoxCustom22.Location = New System.Drawing.Point(0, 344)
        Me.SwCheckBoxCustom22.Name = "SwCheckBoxCustom22"
        Me.SwCheckBoxCustom22.TabIndex = 87
        Me.SwCheckBoxCustom22.ZButtonId = 6
        Me.SwCheckBoxCustom22.ZCheckedColor = CType(0, Long)
        Me.SwCheckBoxCustom22.ZColumnName = ""
        Me.SwCheckBoxCustom22.ZControlId = 0
        Me.SwCheckBoxCustom22.ZDatabaseValue = Nothing
        Me.SwCheckBoxCustom22.ZIsKey = False
        Me.SwCheckBoxCustom22.ZSaveValue = Nothing
        Me.SwCheckBoxCustom22.ZTableName = Nothing
        '
        'SwCheckBoxCustom23
        '
        Me.SwCheckBoxCustom23.Appearance = System.Windows.Forms.Appearance.Button
        Me.SwCheckBoxCustom23.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBoxCustom23.Location = New System.Drawing.Point(0, 140)
        Me.SwCheckBoxCustom23.Name = "SwCheckBoxCustom23"
        Me.SwCheckBoxCustom23.TabIndex = 86
        Me.SwCheckBoxCustom23.ZButtonId = 3
        Me.SwCheckBoxCustom23.ZCheckedColor = CType(0, Long)
        Me.SwCheckBoxCustom23.ZColumnName = ""
        Me.SwCheckBoxCustom23.ZControlId = 0
        Me.SwCheckBoxCustom23.ZDatabaseValue = Nothing
        Me.SwCheckBoxCustom23.ZIsKey = False
        Me.SwCheckBoxCustom23.ZSaveValue = Nothing
        Me.SwCheckBoxCustom23.ZTableName = Nothing
        '
        'SwCheckBoxCustom40
        '
        Me.SwCheckBoxCustom40.Appearance = System.Windows.Forms.Appearance.Button
        Me.SwCheckBoxCustom40.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBoxCustom40.Location = New System.Drawing.Point(0, 208)
        Me.SwCheckBoxCustom40.Name = "SwCheckBoxCustom40"
        Me.SwCheckBoxCustom40.TabIndex = 85
        Me.SwCheckBoxCustom40.ZButtonId = 4
        Me.SwCheckBoxCustom40.ZCheckedColor = CType(0, Long)
        Me.SwCheckBoxCustom40.ZColumnName = ""
        Me.SwCheckBoxCustom40.ZControlId = 0
        Me.SwCheckBoxCustom40.ZDatabaseValue = Nothing
        Me.SwCheckBoxCustom40.ZIsKey = False
        Me.SwCheckBoxCustom40.ZSaveValue = Nothing
        Me.SwCheckBoxCustom40.ZTableName = Nothing
        '
        'SwCheckBoxCustom41
        '
        Me.SwCheckBoxCustom41.Appearance = System.Windows.Forms.Appearance.Button
        Me.SwCheckBoxCustom41.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBoxCustom41.Location = New System.Drawing.Point(0, 276)
        Me.SwCheckBoxCustom41.Name = "SwCheckBoxCustom41"
        Me.SwCheckBoxCustom41.TabIndex = 84
        Me.SwCheckBoxCustom41.ZButtonId = 5
        Me.SwCheckBoxCustom41.ZCheckedColor = CType(0, Long)
        Me.SwCheckBoxCustom41.ZColumnName = ""
        Me.SwCheckBoxCustom41.ZControlId = 0
        Me.SwCheckBoxCustom41.ZDatabaseValue = Nothing
        Me.SwCheckBoxCustom41.ZIsKey = False
        Me.SwCheckBoxCustom41.ZSaveValue = Nothing
        Me.SwCheckBoxCustom41.ZTableName = Nothing
        '
        'SwCheckBoxCustom42
        '
        Me.SwCheckBoxCustom42.Appearance = System.Windows.Forms.Appearance.Button
        Me.SwCheckBoxCustom42.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBoxCustom42.Location = New System.Drawing.Point(396, 480)
        Me.SwCheckBoxCustom42.Name = "SwCheckBoxCustom42"
        Me.SwCheckBoxCustom42.TabIndex = 112
        Me.SwCheckBoxCustom42.ZButtonId = 32
        Me.SwCheckBoxCustom42.ZCheckedColor = CType(0, Long)
        Me.SwCheckBoxCustom42.ZColumnName = ""
        Me.SwCheckBoxCustom42.ZControlId = 0
        Me.SwCheckBoxCustom42.ZDatabaseValue = Nothing
        Me.SwCheckBoxCustom42.ZIsKey = False
        Me.SwCheckBoxCustom42.ZSaveValue = Nothing
        Me.SwCheckBoxCustom42.ZTableName = Nothing
        '
        'SwCheckBoxCustom43
        '
        Me.SwCheckBoxCustom43.Appearance = System.Windows.Forms.Appearance.Button
        Me.SwCheckBoxCustom43.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBoxCustom43.Location = New System.Drawing.Point(396, 412)
        Me.SwCheckBoxCustom43.Name = "SwCheckBoxCustom43"
        Me.SwCheckBoxCustom43.TabIndex = 111
        Me.SwCheckBoxCustom43.ZButtonId = 31
        Me.SwCheckBoxCustom43.ZCheckedColor = CType(0, Long)
        Me.SwCheckBoxCustom43.ZColumnName = ""
        Me.SwCheckBoxCustom43.ZControlId = 0
        Me.SwCheckBoxCustom43.ZDatabaseValue = Nothing
        Me.SwCheckBoxCustom43.ZIsKey = False
        Me.SwCheckBoxCustom43.ZSaveValue = Nothing
        Me.SwCheckBoxCustom43.ZTableName = Nothing
        '
        'SwCheckBoxCustom44
        '
        Me.SwCheckBoxCustom44.Appearance = System.Windows.Forms.Appearance.Button
        Me.SwCheckBoxCustom44.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBoxCustom44.Location = New System.Drawing.Point(396, 344)
        Me.SwCheckBoxCustom44.Name = "SwCheckBoxCustom44"
        Me.SwCheckBoxCustom44.TabIndex = 110
        Me.SwCheckBoxCustom44.ZButtonId = 30
        Me.SwCheckBoxCustom44.ZCheckedColor = CType(0, Long)
        Me.SwCheckBoxCustom44.ZColumnName = ""
        Me.SwCheckBoxCustom44.ZControlId = 0
        Me.SwCheckBoxCustom44.ZDatabaseValue = Nothing
        Me.SwCheckBoxCustom44.ZIsKey = False
        Me.SwCheckBoxCustom44.ZSaveValue = Nothing
        Me.SwCheckBoxCustom44.ZTableName = Nothing
        '
        'SwCheckBoxCustom45
        '
        Me.SwCheckBoxCustom45.Appearance = System.Windows.Forms.Appearance.Button
        Me.SwCheckBoxCustom45.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBoxCustom45.Location = New System.Drawing.Point(396, 140)
        Me.SwCheckBoxCustom45.Name = "SwCheckBoxCustom45"
        Me.SwCheckBoxCustom45.TabIndex = 109
        Me.SwCheckBoxCustom45.ZButtonId = 27
        Me.SwCheckBoxCustom45.ZCheckedColor = CType(0, Long)
        Me.SwCheckBoxCustom45.ZColumnName = ""
        Me.SwCheckBoxCustom45.ZControlId = 0
        Me.SwCheckBoxCustom45.ZDatabaseValue = Nothing
        Me.SwCheckBoxCustom45.ZIsKey = False
        Me.SwCheckBoxCustom45.ZSaveValue = Nothing
        Me.SwCheckBoxCustom45.ZTableName = Nothing
        '
        'SwCheckBoxCustom46
        '
        Me.SwCheckBoxCustom46.Appearance = System.Windows.Forms.Appearance.Button
        Me.SwCheckBoxCustom46.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBoxCustom46.Location = New System.Drawing.Point(396, 208)
        Me.SwCheckBoxCustom46.Name = "SwCheckBoxCustom46"
        Me.SwCheckBoxCustom46.TabIndex = 108
        Me.SwCheckBoxCustom46.ZButtonId = 28
        Me.SwCheckBoxCustom46.ZCheckedColor = CType(0, Long)
        Me.SwCheckBoxCustom46.ZColumnName = ""
        Me.SwCheckBoxCustom46.ZControlId = 0
        Me.SwCheckBoxCustom46.ZDatabaseValue = Nothing
        Me.SwCheckBoxCustom46.ZIsKey = False
        Me.SwCheckBoxCustom46.ZSaveValue = Nothing
        Me.SwCheckBoxCustom46.ZTableName = Nothing
        '
        'SwCheckBoxCustom48
        '
        Me.SwCheckBoxCustom48.Appearance = System.Windows.Forms.Appearance.Button
        Me.SwCheckBoxCustom48.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBoxCustom48.Location = New System.Drawing.Point(396, 276)
        Me.SwCheckBoxCustom48.Name = "SwCheckBoxCustom48"
        Me.SwCheckBoxCustom48.TabIndex = 107
        Me.SwCheckBoxCustom48.ZButtonId = 29
        Me.SwCheckBoxCustom48.ZCheckedColor = CType(0, Long)
        Me.SwCheckBoxCustom48.ZColumnName = ""
        Me.SwCheckBoxCustom48.ZControlId = 0
        Me.SwCheckBoxCustom48.ZDatabaseValue = Nothing
        Me.SwCheckBoxCustom48.ZIsKey = False
        Me.SwCheckBoxCustom48.ZSaveValue = Nothing
        Me.SwCheckBoxCustom48.ZTableName = Nothing
        '
        'CustomSOAP
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 17)
        Me.ClientSize = New System.Drawing.Size(744, 568)
        Me.Controls.Add(Me.SwCheckBoxCustom42)
        Me.Controls.Add(Me.SwCheckBoxCustom43)
        Me.Controls.Add(Me.SwCheckBoxCustom44)
        Me.Controls.Add(Me.SwCheckBoxCustom45)
        Me.Controls.Add(Me.SwCheckBoxCustom46)
        Me.Controls.Add(Me.SwCheckBoxCustom48)
        Me.Controls.Add(Me.SwCheckBoxCustom2)
        Me.Controls.Add(Me.SwCheckBoxCustom3)
        Me.Controls.Add(Me.SwCheckBoxCustom4)
        Me.Controls.Add(Me.SwCheckBoxCustom5)
        Me.Controls.Add(Me.SwCheckBoxCustom6)
        Me.Controls.Add(Me.SwCheckBoxCustom7)
        Me.Controls.Add(Me.SwCheckBoxCustom8)
        Me.Controls.Add(Me.SwCheckBoxCustom9)
        Me.Controls.Add(Me.SwCheckBoxCustom10)
        Me.Controls.Add(Me.SwCheckBoxCustom11)
        Me.Controls.Add(Me.SwCheckBoxCustom12)
        Me.Controls.Add(Me.SwCheckBoxCustom13)
        Me.Controls.Add(Me.SwCheckBoxCustom14)
        Me.Controls.Add(Me.SwCheckBoxCustom15)
        Me.Controls.Add(Me.SwCheckBoxCustom16)
        Me.Controls.Add(Me.SwCheckBoxCustom17)
        Me.Controls.Add(Me.SwCheckBoxCustom18)
        Me.Controls.Add(Me.SwCheckBoxCustom19)
        Me.Controls.Add(Me.SwCheckBoxCustom20)
        Me.Controls.Add(Me.SwCheckBoxCustom21)
        Me.Controls.Add(Me.SwCheckBoxCustom22)
        Me.Controls.Add(Me.SwCheckBoxCustom23)
        Me.Controls.Add(Me.SwCheckBoxCustom40)
        Me.Controls.Add(Me.SwCheckBoxCustom41)
        Me.Controls.Add(Me.SwCheckBoxCustom1)
        Me.Controls.Add(Me.SwCheckBoxCustom24)
        Me.Controls.Add(Me.SwCheckBoxCustom25)
        Me.Controls.Add(Me.SwCheckBoxCustom26)
        Me.Controls.Add(Me.SwCheckBoxCustom27)
        Me.Controls.Add(Me.SwCheckBoxCustom28)
        Me.Controls.Add(Me.SwCheckBoxCustom29)
        Me.Controls.Add(Me.SwCheckBoxCustom30)
        Me.Controls.Add(Me.SwCheckBoxCustom31)
        Me.Controls.Add(Me.SwCheckBoxCustom32)
        Me.Controls.Add(Me.SwCheckBoxCustom33)
        Me.Controls.Add(Me.SwCheckBoxCustom34)
        Me.Controls.Add(Me.SwCheckBoxCustom35)
        Me.Controls.Add(Me.SwCheckBoxCustom36)
        Me.Controls.Add(Me.SwCheckBoxCustom37)
        Me.Controls.Add(Me.SwCheckBoxCustom38)
        Me.Controls.Add(Me.SwCheckBoxCustom39)
        Me.Controls.Add(Me.SwCheckBoxCustom47)
        Me.Name = "CustomSOAP"
        Me.Text = "CustomSOAP"
        Me.Controls.SetChildIndex(Me.SwCheckBoxCustom47, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBoxCustom39, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBoxCustom38, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBoxCustom37, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBoxCustom36, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBoxCustom35, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBoxCustom34, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBoxCustom33, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBoxCustom32, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBoxCustom31, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBoxCustom30, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBoxCustom29, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBoxCustom28, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBoxCustom27, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBoxCustom26, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBoxCustom25, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBoxCustom24, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBoxCustom1, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBoxCustom41, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBoxCustom40, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBoxCustom23, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBoxCustom22, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBoxCustom21, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBoxCustom20, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBoxCustom19, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBoxCustom18, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBoxCustom17, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBoxCustom16, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBoxCustom15, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBoxCustom14, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBoxCustom13, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBoxCustom12, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBoxCustom11, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBoxCustom10, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBoxCustom9, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBoxCustom8, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBoxCustom7, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBoxCustom6, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBoxCustom5, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBoxCustom4, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBoxCustom3, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBoxCustom2, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBoxCustom48, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBoxCustom46, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBoxCustom45, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBoxCustom44, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBoxCustom43, 0)
        Me.Controls.SetChildIndex(Me.SwCheckBoxCustom42, 0)
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
