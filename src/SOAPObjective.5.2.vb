Partial Public Class SOAPObjective
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard
#Region " Windows Form Designer generated code "
    ' NOTE: The following procedure is required by the Windows Form Designer
    ' It can be modified using the Windows Form Designer.  
    ' Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        Me.Panel9.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.SwPanel75.SuspendLayout()
        Me.SwPanel39.SuspendLayout()
        Me.SwPanel13.SuspendLayout()
        Me.SwPanel14.SuspendLayout()
        Me.SwPanel15.SuspendLayout()
        Me.SwPanel16.SuspendLayout()
        Me.SwPanel17.SuspendLayout()
        Me.SwPanel18.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.SwPanel76.SuspendLayout()
        Me.SwPanel41.SuspendLayout()
        Me.SwPanel29.SuspendLayout()
        Me.SwPanel36.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.SwPanel77.SuspendLayout()
        Me.SwPanel42.SuspendLayout()
        Me.SwPanel12.SuspendLayout()
        Me.SwPanel20.SuspendLayout()
        Me.SwPanel21.SuspendLayout()
        Me.SwPanel22.SuspendLayout()
        Me.SwPanel23.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.SwPanel81.SuspendLayout()
        Me.SwPanel82.SuspendLayout()
        Me.SwPanel79.SuspendLayout()
        Me.SwPanel80.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        CType(Me.fgSubluxation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage10)
        Me.TabControl1.Controls.Add(Me.TabPage11)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.DrawMode = System.Windows.Forms.TabDrawMode.OwnerDrawFixed
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(864, 544)
        Me.TabControl1.TabIndex = 2
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.SwCycleButton85)
        Me.TabPage1.Controls.Add(Me.SwCycleButton86)
        Me.TabPage1.Controls.Add(Me.SwCycleButton87)
        Me.TabPage1.Controls.Add(Me.SwCycleButton88)
        Me.TabPage1.Controls.Add(Me.SwCycleButton89)
        Me.TabPage1.Controls.Add(Me.SwCycleButton84)
        Me.TabPage1.Controls.Add(Me.SwCycleButton6)
        Me.TabPage1.Controls.Add(Me.SwCycleButton4)
        Me.TabPage1.Controls.Add(Me.SwCycleButton2)
        Me.TabPage1.Controls.Add(Me.SwCycleButton7)
        Me.TabPage1.Controls.Add(Me.SwCycleButton5)
        Me.TabPage1.Controls.Add(Me.SwCycleButton3)
        Me.TabPage1.Controls.Add(Me.SwCycleButton1)
        Me.TabPage1.Controls.Add(Me.cbtnCervReg)
        Me.TabPage1.Controls.Add(Me.SwPanel83)
        Me.TabPage1.Controls.Add(Me.SwLabel131)
        Me.TabPage1.Controls.Add(Me.SwCheckBox34)
        Me.TabPage1.Controls.Add(Me.SwPanel78)
        Me.TabPage1.Controls.Add(Me.SwLabel121)
        Me.TabPage1.Controls.Add(Me.SwPanel2)
        Me.TabPage1.Controls.Add(Me.SwLabel77)
        Me.TabPage1.Controls.Add(Me.SwCheckBox16)
        Me.TabPage1.Controls.Add(Me.SwCheckBox10)
        Me.TabPage1.Controls.Add(Me.SwCheckBox11)
        Me.TabPage1.Controls.Add(Me.SwCheckBox12)
        Me.TabPage1.Controls.Add(Me.SwCheckBox13)
        Me.TabPage1.Controls.Add(Me.SwCheckBox14)
        Me.TabPage1.Controls.Add(Me.SwCheckBox15)
        Me.TabPage1.Controls.Add(Me.SwTextBox7)
        Me.TabPage1.Controls.Add(Me.SwPanel43)
        Me.TabPage1.Controls.Add(Me.SwLabel75)
        Me.TabPage1.Controls.Add(Me.SwLabel76)
        Me.TabPage1.Controls.Add(Me.SwPanel11)
        Me.TabPage1.Controls.Add(Me.SwPanel10)
        Me.TabPage1.Controls.Add(Me.SwPanel9)
        Me.TabPage1.Controls.Add(Me.SwPanel6)
        Me.TabPage1.Controls.Add(Me.SwPanel7)
        Me.TabPage1.Controls.Add(Me.SwPanel8)
        Me.TabPage1.Controls.Add(Me.SwPanel3)
        Me.TabPage1.Controls.Add(Me.SwPanel4)
        Me.TabPage1.Controls.Add(Me.SwPanel5)
        Me.TabPage1.Controls.Add(Me.SwPanel1)
        Me.TabPage1.Controls.Add(Me.Panel4)
        Me.TabPage1.Controls.Add(Me.SwLabel9)
        Me.TabPage1.Controls.Add(Me.SwLabel10)
        Me.TabPage1.Controls.Add(Me.SwLabel11)
        Me.TabPage1.Controls.Add(Me.SwLabel12)
        Me.TabPage1.Controls.Add(Me.SwLabel13)
        Me.TabPage1.Controls.Add(Me.SwLabel8)
        Me.TabPage1.Controls.Add(Me.SwLabel7)
        Me.TabPage1.Controls.Add(Me.SwLabel3)
        Me.TabPage1.Controls.Add(Me.SwLabel5)
        Me.TabPage1.Controls.Add(Me.SwLabel6)
        Me.TabPage1.Controls.Add(Me.SwLabel1)
        Me.TabPage1.Controls.Add(Me.SwLabel27)
        Me.TabPage1.Controls.Add(Me.SwLabel25)
        Me.TabPage1.Controls.Add(Me.SwLabel4)
        Me.TabPage1.Controls.Add(Me.SwLabel2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 27)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(856, 513)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Cervical"
        '
        'SwCycleButton7
        '
        Me.SwCycleButton7.ButtonType = 1
        Me.SwCycleButton7.Location = New System.Drawing.Point(536, 104)
        Me.SwCycleButton7.Name = "SwCycleButton7"
        Me.SwCycleButton7.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton7.TabIndex = 319
        Me.SwCycleButton7.Text = "Grade ?"
        Me.SwCycleButton7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton7.ZColumnName = "Tencerspin_det"
        Me.SwCycleButton7.ZDatabaseValue = ""
        '
        'SwCycleButton5
        '
        Me.SwCycleButton5.ButtonType = 1
        Me.SwCycleButton5.Location = New System.Drawing.Point(536, 80)
        Me.SwCycleButton5.Name = "SwCycleButton5"
        Me.SwCycleButton5.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton5.TabIndex = 317
        Me.SwCycleButton5.Text = "Grade ?"
        Me.SwCycleButton5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton5.ZColumnName = "tencerc1_det"
        Me.SwCycleButton5.ZDatabaseValue = ""
        '
        'SwCycleButton3
        '
        Me.SwCycleButton3.ButtonType = 1
        Me.SwCycleButton3.Location = New System.Drawing.Point(536, 56)
        Me.SwCycleButton3.Name = "SwCycleButton3"
        Me.SwCycleButton3.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton3.TabIndex = 315
        Me.SwCycleButton3.Text = "Grade ?"
        Me.SwCycleButton3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton3.ZColumnName = "tencermas_det"
        Me.SwCycleButton3.ZDatabaseValue = ""
        '
        'SwCycleButton1
        '
        Me.SwCycleButton1.ButtonType = 2
        Me.SwCycleButton1.Location = New System.Drawing.Point(536, 152)
        Me.SwCycleButton1.Name = "SwCycleButton1"
        Me.SwCycleButton1.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton1.TabIndex = 314
        Me.SwCycleButton1.Text = "Severity?"
        Me.SwCycleButton1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton1.ZColumnName = "imtcerreg_det"
        Me.SwCycleButton1.ZDatabaseValue = ""
        '
        'cbtnCervReg
        '
        Me.cbtnCervReg.ButtonType = 1
        Me.cbtnCervReg.Location = New System.Drawing.Point(536, 32)
        Me.cbtnCervReg.Name = "cbtnCervReg"
        Me.cbtnCervReg.Size = New System.Drawing.Size(88, 23)
        Me.cbtnCervReg.TabIndex = 311
        Me.cbtnCervReg.Text = "Grade ?"
        Me.cbtnCervReg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cbtnCervReg.ZColumnName = "ten_cerv_reg_detail"
        Me.cbtnCervReg.ZDatabaseValue = ""
        '
        'SwPanel83
        '
        Me.SwPanel83.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel83.Controls.Add(Me.SwRadioButton288)
        Me.SwPanel83.Controls.Add(Me.SwRadioButton289)
        Me.SwPanel83.Controls.Add(Me.SwRadioButton290)
        Me.SwPanel83.Location = New System.Drawing.Point(200, 152)
        Me.SwPanel83.Name = "SwPanel83"
        Me.SwPanel83.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel83.TabIndex = 310
        Me.SwPanel83.ZPanelType = 1
        '
        'SwRadioButton288
        '
        Me.SwRadioButton288.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton288.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton288.Name = "SwRadioButton288"
        Me.SwRadioButton288.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton288.TabIndex = 0
        Me.SwRadioButton288.Text = "Left"
        Me.SwRadioButton288.ZCheckedColor = 0
        Me.SwRadioButton288.ZColumnName = "imtcerreg"
        Me.SwRadioButton288.ZControlId = 0
        Me.SwRadioButton288.ZDatabaseValue = Nothing
        Me.SwRadioButton288.ZFamily = 1
        Me.SwRadioButton288.ZIsKey = False
        Me.SwRadioButton288.ZSaveValue = Nothing
        Me.SwRadioButton288.ZTableName = Nothing
        '
        'SwRadioButton289
        '
        Me.SwRadioButton289.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton289.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton289.Name = "SwRadioButton289"
        Me.SwRadioButton289.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton289.TabIndex = 2
        Me.SwRadioButton289.Text = "Both"
        Me.SwRadioButton289.ZCheckedColor = 0
        Me.SwRadioButton289.ZColumnName = "imtcerreg"
        Me.SwRadioButton289.ZControlId = 0
        Me.SwRadioButton289.ZDatabaseValue = Nothing
        Me.SwRadioButton289.ZFamily = 0
        Me.SwRadioButton289.ZIsKey = False
        Me.SwRadioButton289.ZSaveValue = Nothing
        Me.SwRadioButton289.ZTableName = Nothing
        '
        'SwRadioButton290
        '
        Me.SwRadioButton290.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton290.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton290.Name = "SwRadioButton290"
        Me.SwRadioButton290.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton290.TabIndex = 1
        Me.SwRadioButton290.Text = "Right"
        Me.SwRadioButton290.ZCheckedColor = 0
        Me.SwRadioButton290.ZColumnName = "imtcerreg"
        Me.SwRadioButton290.ZControlId = 0
        Me.SwRadioButton290.ZDatabaseValue = Nothing
        Me.SwRadioButton290.ZFamily = 0
        Me.SwRadioButton290.ZIsKey = False
        Me.SwRadioButton290.ZSaveValue = Nothing
        Me.SwRadioButton290.ZTableName = Nothing
        '
        'SwLabel131
        '
        Me.SwLabel131.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel131.Location = New System.Drawing.Point(32, 152)
        Me.SwLabel131.Name = "SwLabel131"
        Me.SwLabel131.Size = New System.Drawing.Size(176, 23)
        Me.SwLabel131.TabIndex = 13
        Me.SwLabel131.Text = "Cervical Region:"
        Me.SwLabel131.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SwCheckBox34
        '
        Me.SwCheckBox34.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox34.Location = New System.Drawing.Point(400, 416)
        Me.SwCheckBox34.Name = "SwCheckBox34"
        Me.SwCheckBox34.Size = New System.Drawing.Size(88, 24)
        Me.SwCheckBox34.TabIndex = 25
        Me.SwCheckBox34.Text = "Painful?"
        Me.SwCheckBox34.ZCheckedColor = 0
        Me.SwCheckBox34.ZColumnName = "romcerpain"
        Me.SwCheckBox34.ZControlId = 0
        Me.SwCheckBox34.ZDatabaseValue = Nothing
        Me.SwCheckBox34.ZIsKey = False
        Me.SwCheckBox34.ZSaveValue = Nothing
        Me.SwCheckBox34.ZTableName = Nothing
        '
        'SwPanel78
        '
        Me.SwPanel78.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel78.Controls.Add(Me.SwRadioButton265)
        Me.SwPanel78.Controls.Add(Me.SwRadioButton266)
        Me.SwPanel78.Controls.Add(Me.SwRadioButton267)
        Me.SwPanel78.Location = New System.Drawing.Point(104, 416)
        Me.SwPanel78.Name = "SwPanel78"
        Me.SwPanel78.Size = New System.Drawing.Size(272, 24)
        Me.SwPanel78.TabIndex = 307
        Me.SwPanel78.ZPanelType = 1
        '
        'SwRadioButton265
        '
        Me.SwRadioButton265.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton265.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton265.Name = "SwRadioButton265"
        Me.SwRadioButton265.Size = New System.Drawing.Size(96, 24)
        Me.SwRadioButton265.TabIndex = 0
        Me.SwRadioButton265.Text = "Increased"
        Me.SwRadioButton265.ZCheckedColor = 0
        Me.SwRadioButton265.ZColumnName = "romcer_status"
        Me.SwRadioButton265.ZControlId = 0
        Me.SwRadioButton265.ZDatabaseValue = Nothing
        Me.SwRadioButton265.ZFamily = 1
        Me.SwRadioButton265.ZIsKey = False
        Me.SwRadioButton265.ZSaveValue = Nothing
        Me.SwRadioButton265.ZTableName = Nothing
        '
        'SwRadioButton266
        '
        Me.SwRadioButton266.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton266.Location = New System.Drawing.Point(208, 0)
        Me.SwRadioButton266.Name = "SwRadioButton266"
        Me.SwRadioButton266.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton266.TabIndex = 2
        Me.SwRadioButton266.Text = "Same"
        Me.SwRadioButton266.ZCheckedColor = 0
        Me.SwRadioButton266.ZColumnName = "romcer_status"
        Me.SwRadioButton266.ZControlId = 0
        Me.SwRadioButton266.ZDatabaseValue = Nothing
        Me.SwRadioButton266.ZFamily = 0
        Me.SwRadioButton266.ZIsKey = False
        Me.SwRadioButton266.ZSaveValue = Nothing
        Me.SwRadioButton266.ZTableName = Nothing
        '
        'SwRadioButton267
        '
        Me.SwRadioButton267.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton267.Location = New System.Drawing.Point(96, 0)
        Me.SwRadioButton267.Name = "SwRadioButton267"
        Me.SwRadioButton267.Size = New System.Drawing.Size(112, 24)
        Me.SwRadioButton267.TabIndex = 1
        Me.SwRadioButton267.Text = "Decreased"
        Me.SwRadioButton267.ZCheckedColor = 0
        Me.SwRadioButton267.ZColumnName = "romcer_status"
        Me.SwRadioButton267.ZControlId = 0
        Me.SwRadioButton267.ZDatabaseValue = Nothing
        Me.SwRadioButton267.ZFamily = 0
        Me.SwRadioButton267.ZIsKey = False
        Me.SwRadioButton267.ZSaveValue = Nothing
        Me.SwRadioButton267.ZTableName = Nothing
        '
        'SwLabel121
        '
        Me.SwLabel121.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel121.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel121.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel121.Location = New System.Drawing.Point(8, 416)
        Me.SwLabel121.Name = "SwLabel121"
        Me.SwLabel121.Size = New System.Drawing.Size(80, 24)
        Me.SwLabel121.TabIndex = 24
        Me.SwLabel121.Text = "ROM:"
        Me.SwLabel121.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SwPanel2
        '
        Me.SwPanel2.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel2.Controls.Add(Me.SwRadioButton4)
        Me.SwPanel2.Controls.Add(Me.SwRadioButton5)
        Me.SwPanel2.Controls.Add(Me.SwRadioButton6)
        Me.SwPanel2.Location = New System.Drawing.Point(200, 80)
        Me.SwPanel2.Name = "SwPanel2"
        Me.SwPanel2.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel2.TabIndex = 217
        Me.SwPanel2.ZPanelType = 1
        '
        'SwRadioButton4
        '
        Me.SwRadioButton4.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton4.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton4.Name = "SwRadioButton4"
        Me.SwRadioButton4.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton4.TabIndex = 0
        Me.SwRadioButton4.Text = "Left"
        Me.SwRadioButton4.ZCheckedColor = 0
        Me.SwRadioButton4.ZColumnName = "tencerc1"
        Me.SwRadioButton4.ZControlId = 0
        Me.SwRadioButton4.ZDatabaseValue = Nothing
        Me.SwRadioButton4.ZFamily = 1
        Me.SwRadioButton4.ZIsKey = False
        Me.SwRadioButton4.ZSaveValue = Nothing
        Me.SwRadioButton4.ZTableName = Nothing
        '
        'SwRadioButton5
        '
        Me.SwRadioButton5.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton5.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton5.Name = "SwRadioButton5"
        Me.SwRadioButton5.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton5.TabIndex = 2
        Me.SwRadioButton5.Text = "Both"
        Me.SwRadioButton5.ZCheckedColor = 0
        Me.SwRadioButton5.ZColumnName = "tencerc1"
        Me.SwRadioButton5.ZControlId = 0
        Me.SwRadioButton5.ZDatabaseValue = Nothing
        Me.SwRadioButton5.ZFamily = 0
        Me.SwRadioButton5.ZIsKey = False
        Me.SwRadioButton5.ZSaveValue = Nothing
        Me.SwRadioButton5.ZTableName = Nothing
        '
        'SwRadioButton6
        '
        Me.SwRadioButton6.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton6.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton6.Name = "SwRadioButton6"
        Me.SwRadioButton6.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton6.TabIndex = 1
        Me.SwRadioButton6.Text = "Right"
        Me.SwRadioButton6.ZCheckedColor = 0
        Me.SwRadioButton6.ZColumnName = "tencerc1"
        Me.SwRadioButton6.ZControlId = 0
        Me.SwRadioButton6.ZDatabaseValue = Nothing
        Me.SwRadioButton6.ZFamily = 0
        Me.SwRadioButton6.ZIsKey = False
        Me.SwRadioButton6.ZSaveValue = Nothing
        Me.SwRadioButton6.ZTableName = Nothing
        '
        'SwLabel77
        '
        Me.SwLabel77.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel77.Location = New System.Drawing.Point(32, 80)
        Me.SwLabel77.Name = "SwLabel77"
        Me.SwLabel77.Size = New System.Drawing.Size(88, 23)
        Me.SwLabel77.TabIndex = 3
        Me.SwLabel77.Text = "C1:"
        Me.SwLabel77.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SwCheckBox16
        '
        Me.SwCheckBox16.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox16.Location = New System.Drawing.Point(488, 104)
        Me.SwCheckBox16.Name = "SwCheckBox16"
        Me.SwCheckBox16.Size = New System.Drawing.Size(48, 24)
        Me.SwCheckBox16.TabIndex = 11
        Me.SwCheckBox16.Text = "C7"
        Me.SwCheckBox16.ZCheckedColor = 0
        Me.SwCheckBox16.ZColumnName = "Tencerspin_7"
        Me.SwCheckBox16.ZControlId = 0
        Me.SwCheckBox16.ZDatabaseValue = Nothing
        Me.SwCheckBox16.ZIsKey = False
        Me.SwCheckBox16.ZSaveValue = Nothing
        Me.SwCheckBox16.ZTableName = Nothing
        '
        'SwCheckBox10
        '
        Me.SwCheckBox10.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox10.Location = New System.Drawing.Point(344, 104)
        Me.SwCheckBox10.Name = "SwCheckBox10"
        Me.SwCheckBox10.Size = New System.Drawing.Size(48, 24)
        Me.SwCheckBox10.TabIndex = 8
        Me.SwCheckBox10.Text = "C4"
        Me.SwCheckBox10.ZCheckedColor = 0
        Me.SwCheckBox10.ZColumnName = "Tencerspin_4"
        Me.SwCheckBox10.ZControlId = 0
        Me.SwCheckBox10.ZDatabaseValue = Nothing
        Me.SwCheckBox10.ZIsKey = False
        Me.SwCheckBox10.ZSaveValue = Nothing
        Me.SwCheckBox10.ZTableName = Nothing
        '
        'SwCheckBox11
        '
        Me.SwCheckBox11.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox11.Location = New System.Drawing.Point(440, 104)
        Me.SwCheckBox11.Name = "SwCheckBox11"
        Me.SwCheckBox11.Size = New System.Drawing.Size(48, 24)
        Me.SwCheckBox11.TabIndex = 10
        Me.SwCheckBox11.Text = "C6"
        Me.SwCheckBox11.ZCheckedColor = 0
        Me.SwCheckBox11.ZColumnName = "Tencerspin_6"
        Me.SwCheckBox11.ZControlId = 0
        Me.SwCheckBox11.ZDatabaseValue = Nothing
        Me.SwCheckBox11.ZIsKey = False
        Me.SwCheckBox11.ZSaveValue = Nothing
        Me.SwCheckBox11.ZTableName = Nothing
        '
        'SwCheckBox12
        '
        Me.SwCheckBox12.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox12.Location = New System.Drawing.Point(296, 104)
        Me.SwCheckBox12.Name = "SwCheckBox12"
        Me.SwCheckBox12.Size = New System.Drawing.Size(48, 24)
        Me.SwCheckBox12.TabIndex = 7
        Me.SwCheckBox12.Text = "C3"
        Me.SwCheckBox12.ZCheckedColor = 0
        Me.SwCheckBox12.ZColumnName = "Tencerspin_3"
        Me.SwCheckBox12.ZControlId = 0
        Me.SwCheckBox12.ZDatabaseValue = Nothing
        Me.SwCheckBox12.ZIsKey = False
        Me.SwCheckBox12.ZSaveValue = Nothing
        Me.SwCheckBox12.ZTableName = Nothing
        '
        'SwCheckBox13
        '
        Me.SwCheckBox13.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox13.Location = New System.Drawing.Point(248, 104)
        Me.SwCheckBox13.Name = "SwCheckBox13"
        Me.SwCheckBox13.Size = New System.Drawing.Size(48, 24)
        Me.SwCheckBox13.TabIndex = 6
        Me.SwCheckBox13.Text = "C2"
        Me.SwCheckBox13.ZCheckedColor = 0
        Me.SwCheckBox13.ZColumnName = "Tencerspin_2"
        Me.SwCheckBox13.ZControlId = 0
        Me.SwCheckBox13.ZDatabaseValue = Nothing
        Me.SwCheckBox13.ZIsKey = False
        Me.SwCheckBox13.ZSaveValue = Nothing
        Me.SwCheckBox13.ZTableName = Nothing
        '
        'SwCheckBox14
        '
        Me.SwCheckBox14.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox14.Location = New System.Drawing.Point(200, 104)
        Me.SwCheckBox14.Name = "SwCheckBox14"
        Me.SwCheckBox14.Size = New System.Drawing.Size(48, 24)
        Me.SwCheckBox14.TabIndex = 5
        Me.SwCheckBox14.Text = "C1"
        Me.SwCheckBox14.ZCheckedColor = 0
        Me.SwCheckBox14.ZColumnName = "Tencerspin_1"
        Me.SwCheckBox14.ZControlId = 0
        Me.SwCheckBox14.ZDatabaseValue = Nothing
        Me.SwCheckBox14.ZIsKey = False
        Me.SwCheckBox14.ZSaveValue = Nothing
        Me.SwCheckBox14.ZTableName = Nothing
        '
        'SwCheckBox15
        '
        Me.SwCheckBox15.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox15.Location = New System.Drawing.Point(392, 104)
        Me.SwCheckBox15.Name = "SwCheckBox15"
        Me.SwCheckBox15.Size = New System.Drawing.Size(48, 24)
        Me.SwCheckBox15.TabIndex = 9
        Me.SwCheckBox15.Text = "C5"
        Me.SwCheckBox15.ZCheckedColor = 0
        Me.SwCheckBox15.ZColumnName = "Tencerspin_5"
        Me.SwCheckBox15.ZControlId = 0
        Me.SwCheckBox15.ZDatabaseValue = Nothing
        Me.SwCheckBox15.ZIsKey = False
        Me.SwCheckBox15.ZSaveValue = Nothing
        Me.SwCheckBox15.ZTableName = Nothing
        '
        'SwTextBox7
        '
        Me.SwTextBox7.BackColor = System.Drawing.Color.PapayaWhip
        Me.SwTextBox7.Location = New System.Drawing.Point(112, 464)
        Me.SwTextBox7.Multiline = True
        Me.SwTextBox7.Name = "SwTextBox7"
        Me.SwTextBox7.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SwTextBox7.Size = New System.Drawing.Size(416, 48)
        Me.SwTextBox7.TabIndex = 28
        Me.SwTextBox7.Text = ""
        Me.SwTextBox7.Z_Val_FieldReference = Nothing
        Me.SwTextBox7.Z_Val_MaskEdit = ""
        Me.SwTextBox7.Z_Val_RegExPattern = CType(0, melralin.solutions.swWindowControls.swTextBox.RegularExpressionModes)
        Me.SwTextBox7.Z_Val_Required = False
        Me.SwTextBox7.Z_Val_ShowErrorIcon = False
        Me.SwTextBox7.Z_Val_ValidationMode = CType(0, melralin.solutions.swWindowControls.swTextBox.ValidationModes)
        Me.SwTextBox7.Z_Val_ValidText = Nothing
        Me.SwTextBox7.ZColumnName = "swellcerar"
        Me.SwTextBox7.ZControlId = 0
        Me.SwTextBox7.ZDataType = Nothing
        Me.SwTextBox7.ZIsKey = False
        Me.SwTextBox7.ZNotesMiscKey = False
        Me.SwTextBox7.ZScreenPartId = 12
        Me.SwTextBox7.ZTableName = Nothing
        '
        'SwPanel43
        '
        Me.SwPanel43.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel43.Controls.Add(Me.SwRadioButton278)
        Me.SwPanel43.Controls.Add(Me.SwRadioButton160)
        Me.SwPanel43.Controls.Add(Me.SwRadioButton161)
        Me.SwPanel43.Controls.Add(Me.SwRadioButton162)
        Me.SwPanel43.Location = New System.Drawing.Point(104, 440)
        Me.SwPanel43.Name = "SwPanel43"
        Me.SwPanel43.Size = New System.Drawing.Size(384, 32)
        Me.SwPanel43.TabIndex = 207
        Me.SwPanel43.ZPanelType = 1
        '
        'SwRadioButton278
        '
        Me.SwRadioButton278.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton278.Location = New System.Drawing.Point(296, 0)
        Me.SwRadioButton278.Name = "SwRadioButton278"
        Me.SwRadioButton278.Size = New System.Drawing.Size(88, 24)
        Me.SwRadioButton278.TabIndex = 3
        Me.SwRadioButton278.Text = "Resolved"
        Me.SwRadioButton278.ZCheckedColor = 0
        Me.SwRadioButton278.ZColumnName = "swellcer_status"
        Me.SwRadioButton278.ZControlId = 0
        Me.SwRadioButton278.ZDatabaseValue = Nothing
        Me.SwRadioButton278.ZFamily = 0
        Me.SwRadioButton278.ZIsKey = False
        Me.SwRadioButton278.ZSaveValue = Nothing
        Me.SwRadioButton278.ZTableName = Nothing
        '
        'SwRadioButton160
        '
        Me.SwRadioButton160.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton160.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton160.Name = "SwRadioButton160"
        Me.SwRadioButton160.Size = New System.Drawing.Size(96, 24)
        Me.SwRadioButton160.TabIndex = 0
        Me.SwRadioButton160.Text = "Increased"
        Me.SwRadioButton160.ZCheckedColor = 0
        Me.SwRadioButton160.ZColumnName = "swellcer_status"
        Me.SwRadioButton160.ZControlId = 0
        Me.SwRadioButton160.ZDatabaseValue = Nothing
        Me.SwRadioButton160.ZFamily = 1
        Me.SwRadioButton160.ZIsKey = False
        Me.SwRadioButton160.ZSaveValue = Nothing
        Me.SwRadioButton160.ZTableName = Nothing
        '
        'SwRadioButton161
        '
        Me.SwRadioButton161.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton161.Location = New System.Drawing.Point(208, 0)
        Me.SwRadioButton161.Name = "SwRadioButton161"
        Me.SwRadioButton161.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton161.TabIndex = 2
        Me.SwRadioButton161.Text = "Same"
        Me.SwRadioButton161.ZCheckedColor = 0
        Me.SwRadioButton161.ZColumnName = "swellcer_status"
        Me.SwRadioButton161.ZControlId = 0
        Me.SwRadioButton161.ZDatabaseValue = Nothing
        Me.SwRadioButton161.ZFamily = 0
        Me.SwRadioButton161.ZIsKey = False
        Me.SwRadioButton161.ZSaveValue = Nothing
        Me.SwRadioButton161.ZTableName = Nothing
        '
        'SwRadioButton162
        '
        Me.SwRadioButton162.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton162.Location = New System.Drawing.Point(96, 0)
        Me.SwRadioButton162.Name = "SwRadioButton162"
        Me.SwRadioButton162.Size = New System.Drawing.Size(112, 24)
        Me.SwRadioButton162.TabIndex = 1
        Me.SwRadioButton162.Text = "Decreased"
        Me.SwRadioButton162.ZCheckedColor = 0
        Me.SwRadioButton162.ZColumnName = "swellcer_status"
        Me.SwRadioButton162.ZControlId = 0
        Me.SwRadioButton162.ZDatabaseValue = Nothing
        Me.SwRadioButton162.ZFamily = 0
        Me.SwRadioButton162.ZIsKey = False
        Me.SwRadioButton162.ZSaveValue = Nothing
        Me.SwRadioButton162.ZTableName = Nothing
        '
        'SwLabel75
        '
        Me.SwLabel75.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel75.Location = New System.Drawing.Point(32, 464)
        Me.SwLabel75.Name = "SwLabel75"
        Me.SwLabel75.Size = New System.Drawing.Size(56, 23)
        Me.SwLabel75.TabIndex = 27
        Me.SwLabel75.Text = "Notes:"
        Me.SwLabel75.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SwLabel76
        '
        Me.SwLabel76.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel76.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel76.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel76.Location = New System.Drawing.Point(8, 432)
        Me.SwLabel76.Name = "SwLabel76"
        Me.SwLabel76.Size = New System.Drawing.Size(80, 32)
        Me.SwLabel76.TabIndex = 26
        Me.SwLabel76.Text = "Swelling:"
        Me.SwLabel76.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SwPanel11
        '
        Me.SwPanel11.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel11.Controls.Add(Me.SwRadioButton34)
        Me.SwPanel11.Controls.Add(Me.SwRadioButton35)
        Me.SwPanel11.Controls.Add(Me.SwRadioButton36)
        Me.SwPanel11.Location = New System.Drawing.Point(200, 392)
        Me.SwPanel11.Name = "SwPanel11"
        Me.SwPanel11.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel11.TabIndex = 150
        Me.SwPanel11.ZPanelType = 1
        '
        'SwRadioButton34
        '
        Me.SwRadioButton34.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton34.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton34.Name = "SwRadioButton34"
        Me.SwRadioButton34.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton34.TabIndex = 0
        Me.SwRadioButton34.Text = "Left"
        Me.SwRadioButton34.ZCheckedColor = 0
        Me.SwRadioButton34.ZColumnName = "mftcerlev"
        Me.SwRadioButton34.ZControlId = 0
        Me.SwRadioButton34.ZDatabaseValue = Nothing
        Me.SwRadioButton34.ZFamily = 1
        Me.SwRadioButton34.ZIsKey = False
        Me.SwRadioButton34.ZSaveValue = Nothing
        Me.SwRadioButton34.ZTableName = Nothing
        '
        'SwRadioButton35
        '
        Me.SwRadioButton35.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton35.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton35.Name = "SwRadioButton35"
        Me.SwRadioButton35.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton35.TabIndex = 2
        Me.SwRadioButton35.Text = "Both"
        Me.SwRadioButton35.ZCheckedColor = 0
        Me.SwRadioButton35.ZColumnName = "mftcerlev"
        Me.SwRadioButton35.ZControlId = 0
        Me.SwRadioButton35.ZDatabaseValue = Nothing
        Me.SwRadioButton35.ZFamily = 0
        Me.SwRadioButton35.ZIsKey = False
        Me.SwRadioButton35.ZSaveValue = Nothing
        Me.SwRadioButton35.ZTableName = Nothing
        '
        'SwRadioButton36
        '
        Me.SwRadioButton36.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton36.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton36.Name = "SwRadioButton36"
        Me.SwRadioButton36.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton36.TabIndex = 1
        Me.SwRadioButton36.Text = "Right"
        Me.SwRadioButton36.ZCheckedColor = 0
        Me.SwRadioButton36.ZColumnName = "mftcerlev"
        Me.SwRadioButton36.ZControlId = 0
        Me.SwRadioButton36.ZDatabaseValue = Nothing
        Me.SwRadioButton36.ZFamily = 0
        Me.SwRadioButton36.ZIsKey = False
        Me.SwRadioButton36.ZSaveValue = Nothing
        Me.SwRadioButton36.ZTableName = Nothing
        '
        'SwPanel10
        '
        Me.SwPanel10.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel10.Controls.Add(Me.SwRadioButton31)
        Me.SwPanel10.Controls.Add(Me.SwRadioButton32)
        Me.SwPanel10.Controls.Add(Me.SwRadioButton33)
        Me.SwPanel10.Location = New System.Drawing.Point(200, 368)
        Me.SwPanel10.Name = "SwPanel10"
        Me.SwPanel10.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel10.TabIndex = 148
        Me.SwPanel10.ZPanelType = 1
        '
        'SwRadioButton31
        '
        Me.SwRadioButton31.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton31.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton31.Name = "SwRadioButton31"
        Me.SwRadioButton31.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton31.TabIndex = 0
        Me.SwRadioButton31.Text = "Left"
        Me.SwRadioButton31.ZCheckedColor = 0
        Me.SwRadioButton31.ZColumnName = "mftcersub"
        Me.SwRadioButton31.ZControlId = 0
        Me.SwRadioButton31.ZDatabaseValue = Nothing
        Me.SwRadioButton31.ZFamily = 1
        Me.SwRadioButton31.ZIsKey = False
        Me.SwRadioButton31.ZSaveValue = Nothing
        Me.SwRadioButton31.ZTableName = Nothing
        '
        'SwRadioButton32
        '
        Me.SwRadioButton32.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton32.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton32.Name = "SwRadioButton32"
        Me.SwRadioButton32.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton32.TabIndex = 2
        Me.SwRadioButton32.Text = "Both"
        Me.SwRadioButton32.ZCheckedColor = 0
        Me.SwRadioButton32.ZColumnName = "mftcersub"
        Me.SwRadioButton32.ZControlId = 0
        Me.SwRadioButton32.ZDatabaseValue = Nothing
        Me.SwRadioButton32.ZFamily = 0
        Me.SwRadioButton32.ZIsKey = False
        Me.SwRadioButton32.ZSaveValue = Nothing
        Me.SwRadioButton32.ZTableName = Nothing
        '
        'SwRadioButton33
        '
        Me.SwRadioButton33.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton33.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton33.Name = "SwRadioButton33"
        Me.SwRadioButton33.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton33.TabIndex = 1
        Me.SwRadioButton33.Text = "Right"
        Me.SwRadioButton33.ZCheckedColor = 0
        Me.SwRadioButton33.ZColumnName = "mftcersub"
        Me.SwRadioButton33.ZControlId = 0
        Me.SwRadioButton33.ZDatabaseValue = Nothing
        Me.SwRadioButton33.ZFamily = 0
        Me.SwRadioButton33.ZIsKey = False
        Me.SwRadioButton33.ZSaveValue = Nothing
        Me.SwRadioButton33.ZTableName = Nothing
        '
        'SwPanel9
        '
        Me.SwPanel9.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel9.Controls.Add(Me.SwRadioButton28)
        Me.SwPanel9.Controls.Add(Me.SwRadioButton29)
        Me.SwPanel9.Controls.Add(Me.SwRadioButton30)
        Me.SwPanel9.Location = New System.Drawing.Point(200, 248)
        Me.SwPanel9.Name = "SwPanel9"
        Me.SwPanel9.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel9.TabIndex = 146
        Me.SwPanel9.ZPanelType = 1
        '
        'SwRadioButton28
        '
        Me.SwRadioButton28.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton28.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton28.Name = "SwRadioButton28"
        Me.SwRadioButton28.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton28.TabIndex = 0
        Me.SwRadioButton28.Text = "Left"
        Me.SwRadioButton28.ZCheckedColor = 0
        Me.SwRadioButton28.ZColumnName = "imtcersub"
        Me.SwRadioButton28.ZControlId = 0
        Me.SwRadioButton28.ZDatabaseValue = Nothing
        Me.SwRadioButton28.ZFamily = 1
        Me.SwRadioButton28.ZIsKey = False
        Me.SwRadioButton28.ZSaveValue = Nothing
        Me.SwRadioButton28.ZTableName = Nothing
        '
        'SwRadioButton29
        '
        Me.SwRadioButton29.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton29.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton29.Name = "SwRadioButton29"
        Me.SwRadioButton29.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton29.TabIndex = 2
        Me.SwRadioButton29.Text = "Both"
        Me.SwRadioButton29.ZCheckedColor = 0
        Me.SwRadioButton29.ZColumnName = "imtcersub"
        Me.SwRadioButton29.ZControlId = 0
        Me.SwRadioButton29.ZDatabaseValue = Nothing
        Me.SwRadioButton29.ZFamily = 0
        Me.SwRadioButton29.ZIsKey = False
        Me.SwRadioButton29.ZSaveValue = Nothing
        Me.SwRadioButton29.ZTableName = Nothing
        '
        'SwRadioButton30
        '
        Me.SwRadioButton30.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton30.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton30.Name = "SwRadioButton30"
        Me.SwRadioButton30.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton30.TabIndex = 1
        Me.SwRadioButton30.Text = "Right"
        Me.SwRadioButton30.ZCheckedColor = 0
        Me.SwRadioButton30.ZColumnName = "imtcersub"
        Me.SwRadioButton30.ZControlId = 0
        Me.SwRadioButton30.ZDatabaseValue = Nothing
        Me.SwRadioButton30.ZFamily = 0
        Me.SwRadioButton30.ZIsKey = False
        Me.SwRadioButton30.ZSaveValue = Nothing
        Me.SwRadioButton30.ZTableName = Nothing
        '
        'SwPanel6
        '
        Me.SwPanel6.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel6.Controls.Add(Me.SwRadioButton19)
        Me.SwPanel6.Controls.Add(Me.SwRadioButton20)
        Me.SwPanel6.Controls.Add(Me.SwRadioButton21)
        Me.SwPanel6.Location = New System.Drawing.Point(200, 344)
        Me.SwPanel6.Name = "SwPanel6"
        Me.SwPanel6.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel6.TabIndex = 144
        Me.SwPanel6.ZPanelType = 1
        '
        'SwRadioButton19
        '
        Me.SwRadioButton19.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton19.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton19.Name = "SwRadioButton19"
        Me.SwRadioButton19.Size = New System.Drawing.Size(80, 24)
    End Sub
#End Region
End Class
