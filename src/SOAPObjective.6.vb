Imports Melralin.Solutions.swglobals
Imports Melralin.Solutions.swAdditionalDetails
Imports melralin.solutions.chirowrite.ComplaintsBuilder
Imports melralin.solutions.chirowrite.ReportEngine
Imports System.Data.SqlClient
Imports C1.C1Report

Partial Public Class SOAPObjective
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        '
        'SwRadioButton7
        '
        Me.SwRadioButton7.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton7.Name = "SwRadioButton7"
        Me.SwRadioButton7.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton7.TabIndex = 0
        Me.SwRadioButton7.Text = "Left"
        Me.SwRadioButton7.UseVisualStyleBackColor = False
        Me.SwRadioButton7.ZCheckedColor = 0
        Me.SwRadioButton7.ZColumnName = "imtcerscm"
        Me.SwRadioButton7.ZControlId = 0
        Me.SwRadioButton7.ZDatabaseValue = Nothing
        Me.SwRadioButton7.ZFamily = 1
        Me.SwRadioButton7.ZIsKey = False
        Me.SwRadioButton7.ZSaveValue = Nothing
        Me.SwRadioButton7.ZTableName = Nothing
        '
        'SwRadioButton8
        '
        Me.SwRadioButton8.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton8.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton8.Name = "SwRadioButton8"
        Me.SwRadioButton8.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton8.TabIndex = 2
        Me.SwRadioButton8.Text = "Both"
        Me.SwRadioButton8.UseVisualStyleBackColor = False
        Me.SwRadioButton8.ZCheckedColor = 0
        Me.SwRadioButton8.ZColumnName = "imtcerscm"
        Me.SwRadioButton8.ZControlId = 0
        Me.SwRadioButton8.ZDatabaseValue = Nothing
        Me.SwRadioButton8.ZFamily = 0
        Me.SwRadioButton8.ZIsKey = False
        Me.SwRadioButton8.ZSaveValue = Nothing
        Me.SwRadioButton8.ZTableName = Nothing
        '
        'SwRadioButton9
        '
        Me.SwRadioButton9.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton9.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton9.Name = "SwRadioButton9"
        Me.SwRadioButton9.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton9.TabIndex = 1
        Me.SwRadioButton9.Text = "Right"
        Me.SwRadioButton9.UseVisualStyleBackColor = False
        Me.SwRadioButton9.ZCheckedColor = 0
        Me.SwRadioButton9.ZColumnName = "imtcerscm"
        Me.SwRadioButton9.ZControlId = 0
        Me.SwRadioButton9.ZDatabaseValue = Nothing
        Me.SwRadioButton9.ZFamily = 0
        Me.SwRadioButton9.ZIsKey = False
        Me.SwRadioButton9.ZSaveValue = Nothing
        Me.SwRadioButton9.ZTableName = Nothing
        '
        'SwPanel4
        '
        Me.SwPanel4.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel4.Controls.Add(Me.SwRadioButton13)
        Me.SwPanel4.Controls.Add(Me.SwRadioButton14)
        Me.SwPanel4.Controls.Add(Me.SwRadioButton15)
        Me.SwPanel4.Location = New System.Drawing.Point(200, 200)
        Me.SwPanel4.Name = "SwPanel4"
        Me.SwPanel4.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel4.TabIndex = 136
        Me.SwPanel4.ZColumnName = ""
        Me.SwPanel4.ZPanelType = 1
        '
        'SwRadioButton13
        '
        Me.SwRadioButton13.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton13.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton13.Name = "SwRadioButton13"
        Me.SwRadioButton13.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton13.TabIndex = 0
        Me.SwRadioButton13.Text = "Left"
        Me.SwRadioButton13.UseVisualStyleBackColor = False
        Me.SwRadioButton13.ZCheckedColor = 0
        Me.SwRadioButton13.ZColumnName = "imtcerscal"
        Me.SwRadioButton13.ZControlId = 0
        Me.SwRadioButton13.ZDatabaseValue = Nothing
        Me.SwRadioButton13.ZFamily = 1
        Me.SwRadioButton13.ZIsKey = False
        Me.SwRadioButton13.ZSaveValue = Nothing
        Me.SwRadioButton13.ZTableName = Nothing
        '
        'SwRadioButton14
        '
        Me.SwRadioButton14.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton14.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton14.Name = "SwRadioButton14"
        Me.SwRadioButton14.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton14.TabIndex = 2
        Me.SwRadioButton14.Text = "Both"
        Me.SwRadioButton14.UseVisualStyleBackColor = False
        Me.SwRadioButton14.ZCheckedColor = 0
        Me.SwRadioButton14.ZColumnName = "imtcerscal"
        Me.SwRadioButton14.ZControlId = 0
        Me.SwRadioButton14.ZDatabaseValue = Nothing
        Me.SwRadioButton14.ZFamily = 0
        Me.SwRadioButton14.ZIsKey = False
        Me.SwRadioButton14.ZSaveValue = Nothing
        Me.SwRadioButton14.ZTableName = Nothing
        '
        'SwRadioButton15
        '
        Me.SwRadioButton15.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton15.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton15.Name = "SwRadioButton15"
        Me.SwRadioButton15.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton15.TabIndex = 1
        Me.SwRadioButton15.Text = "Right"
        Me.SwRadioButton15.UseVisualStyleBackColor = False
        Me.SwRadioButton15.ZCheckedColor = 0
        Me.SwRadioButton15.ZColumnName = "imtcerscal"
        Me.SwRadioButton15.ZControlId = 0
        Me.SwRadioButton15.ZDatabaseValue = Nothing
        Me.SwRadioButton15.ZFamily = 0
        Me.SwRadioButton15.ZIsKey = False
        Me.SwRadioButton15.ZSaveValue = Nothing
        Me.SwRadioButton15.ZTableName = Nothing
        '
        'SwPanel5
        '
        Me.SwPanel5.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel5.Controls.Add(Me.SwRadioButton16)
        Me.SwPanel5.Controls.Add(Me.SwRadioButton17)
        Me.SwPanel5.Controls.Add(Me.SwRadioButton18)
        Me.SwPanel5.Location = New System.Drawing.Point(200, 176)
        Me.SwPanel5.Name = "SwPanel5"
        Me.SwPanel5.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel5.TabIndex = 134
        Me.SwPanel5.ZColumnName = ""
        Me.SwPanel5.ZPanelType = 1
        '
        'SwRadioButton16
        '
        Me.SwRadioButton16.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton16.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton16.Name = "SwRadioButton16"
        Me.SwRadioButton16.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton16.TabIndex = 0
        Me.SwRadioButton16.Text = "Left"
        Me.SwRadioButton16.UseVisualStyleBackColor = False
        Me.SwRadioButton16.ZCheckedColor = 0
        Me.SwRadioButton16.ZColumnName = "imtcertrpz"
        Me.SwRadioButton16.ZControlId = 0
        Me.SwRadioButton16.ZDatabaseValue = Nothing
        Me.SwRadioButton16.ZFamily = 1
        Me.SwRadioButton16.ZIsKey = False
        Me.SwRadioButton16.ZSaveValue = Nothing
        Me.SwRadioButton16.ZTableName = Nothing
        '
        'SwRadioButton17
        '
        Me.SwRadioButton17.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton17.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton17.Name = "SwRadioButton17"
        Me.SwRadioButton17.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton17.TabIndex = 2
        Me.SwRadioButton17.Text = "Both"
        Me.SwRadioButton17.UseVisualStyleBackColor = False
        Me.SwRadioButton17.ZCheckedColor = 0
        Me.SwRadioButton17.ZColumnName = "imtcertrpz"
        Me.SwRadioButton17.ZControlId = 0
        Me.SwRadioButton17.ZDatabaseValue = Nothing
        Me.SwRadioButton17.ZFamily = 0
        Me.SwRadioButton17.ZIsKey = False
        Me.SwRadioButton17.ZSaveValue = Nothing
        Me.SwRadioButton17.ZTableName = Nothing
        '
        'SwRadioButton18
        '
        Me.SwRadioButton18.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton18.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton18.Name = "SwRadioButton18"
        Me.SwRadioButton18.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton18.TabIndex = 1
        Me.SwRadioButton18.Text = "Right"
        Me.SwRadioButton18.UseVisualStyleBackColor = False
        Me.SwRadioButton18.ZCheckedColor = 0
        Me.SwRadioButton18.ZColumnName = "imtcertrpz"
        Me.SwRadioButton18.ZControlId = 0
        Me.SwRadioButton18.ZDatabaseValue = Nothing
        Me.SwRadioButton18.ZFamily = 0
        Me.SwRadioButton18.ZIsKey = False
        Me.SwRadioButton18.ZSaveValue = Nothing
        Me.SwRadioButton18.ZTableName = Nothing
        '
        'SwPanel1
        '
        Me.SwPanel1.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel1.Controls.Add(Me.SwRadioButton1)
        Me.SwPanel1.Controls.Add(Me.SwRadioButton2)
        Me.SwPanel1.Controls.Add(Me.SwRadioButton3)
        Me.SwPanel1.Location = New System.Drawing.Point(200, 56)
        Me.SwPanel1.Name = "SwPanel1"
        Me.SwPanel1.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel1.TabIndex = 130
        Me.SwPanel1.ZColumnName = ""
        Me.SwPanel1.ZPanelType = 1
        '
        'SwRadioButton1
        '
        Me.SwRadioButton1.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton1.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton1.Name = "SwRadioButton1"
        Me.SwRadioButton1.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton1.TabIndex = 0
        Me.SwRadioButton1.Text = "Left"
        Me.SwRadioButton1.UseVisualStyleBackColor = False
        Me.SwRadioButton1.ZCheckedColor = 0
        Me.SwRadioButton1.ZColumnName = "tencermas"
        Me.SwRadioButton1.ZControlId = 0
        Me.SwRadioButton1.ZDatabaseValue = Nothing
        Me.SwRadioButton1.ZFamily = 1
        Me.SwRadioButton1.ZIsKey = False
        Me.SwRadioButton1.ZSaveValue = Nothing
        Me.SwRadioButton1.ZTableName = Nothing
        '
        'SwRadioButton2
        '
        Me.SwRadioButton2.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton2.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton2.Name = "SwRadioButton2"
        Me.SwRadioButton2.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton2.TabIndex = 2
        Me.SwRadioButton2.Text = "Both"
        Me.SwRadioButton2.UseVisualStyleBackColor = False
        Me.SwRadioButton2.ZCheckedColor = 0
        Me.SwRadioButton2.ZColumnName = "tencermas"
        Me.SwRadioButton2.ZControlId = 0
        Me.SwRadioButton2.ZDatabaseValue = Nothing
        Me.SwRadioButton2.ZFamily = 0
        Me.SwRadioButton2.ZIsKey = False
        Me.SwRadioButton2.ZSaveValue = Nothing
        Me.SwRadioButton2.ZTableName = Nothing
        '
        'SwRadioButton3
        '
        Me.SwRadioButton3.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton3.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton3.Name = "SwRadioButton3"
        Me.SwRadioButton3.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton3.TabIndex = 1
        Me.SwRadioButton3.Text = "Right"
        Me.SwRadioButton3.UseVisualStyleBackColor = False
        Me.SwRadioButton3.ZCheckedColor = 0
        Me.SwRadioButton3.ZColumnName = "tencermas"
        Me.SwRadioButton3.ZControlId = 0
        Me.SwRadioButton3.ZDatabaseValue = Nothing
        Me.SwRadioButton3.ZFamily = 0
        Me.SwRadioButton3.ZIsKey = False
        Me.SwRadioButton3.ZSaveValue = Nothing
        Me.SwRadioButton3.ZTableName = Nothing
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.Controls.Add(Me.SwRadioButton10)
        Me.Panel4.Controls.Add(Me.SwRadioButton11)
        Me.Panel4.Controls.Add(Me.SwRadioButton12)
        Me.Panel4.Location = New System.Drawing.Point(200, 32)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(224, 24)
        Me.Panel4.TabIndex = 127
        Me.Panel4.ZColumnName = ""
        Me.Panel4.ZPanelType = 1
        '
        'SwRadioButton10
        '
        Me.SwRadioButton10.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton10.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton10.Name = "SwRadioButton10"
        Me.SwRadioButton10.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton10.TabIndex = 0
        Me.SwRadioButton10.Text = "Left"
        Me.SwRadioButton10.UseVisualStyleBackColor = False
        Me.SwRadioButton10.ZCheckedColor = 0
        Me.SwRadioButton10.ZColumnName = "tencerreg"
        Me.SwRadioButton10.ZControlId = 0
        Me.SwRadioButton10.ZDatabaseValue = Nothing
        Me.SwRadioButton10.ZFamily = 1
        Me.SwRadioButton10.ZIsKey = False
        Me.SwRadioButton10.ZSaveValue = Nothing
        Me.SwRadioButton10.ZTableName = Nothing
        '
        'SwRadioButton11
        '
        Me.SwRadioButton11.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton11.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton11.Name = "SwRadioButton11"
        Me.SwRadioButton11.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton11.TabIndex = 2
        Me.SwRadioButton11.Text = "Both"
        Me.SwRadioButton11.UseVisualStyleBackColor = False
        Me.SwRadioButton11.ZCheckedColor = 0
        Me.SwRadioButton11.ZColumnName = "tencerreg"
        Me.SwRadioButton11.ZControlId = 0
        Me.SwRadioButton11.ZDatabaseValue = Nothing
        Me.SwRadioButton11.ZFamily = 0
        Me.SwRadioButton11.ZIsKey = False
        Me.SwRadioButton11.ZSaveValue = Nothing
        Me.SwRadioButton11.ZTableName = Nothing
        '
        'SwRadioButton12
        '
        Me.SwRadioButton12.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton12.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton12.Name = "SwRadioButton12"
        Me.SwRadioButton12.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton12.TabIndex = 1
        Me.SwRadioButton12.Text = "Right"
        Me.SwRadioButton12.UseVisualStyleBackColor = False
        Me.SwRadioButton12.ZCheckedColor = 0
        Me.SwRadioButton12.ZColumnName = "tencerreg"
        Me.SwRadioButton12.ZControlId = 0
        Me.SwRadioButton12.ZDatabaseValue = Nothing
        Me.SwRadioButton12.ZFamily = 0
        Me.SwRadioButton12.ZIsKey = False
        Me.SwRadioButton12.ZSaveValue = Nothing
        Me.SwRadioButton12.ZTableName = Nothing
        '
        'SwLabel9
        '
        Me.SwLabel9.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel9.Location = New System.Drawing.Point(32, 368)
        Me.SwLabel9.Name = "SwLabel9"
        Me.SwLabel9.Size = New System.Drawing.Size(128, 23)
        Me.SwLabel9.TabIndex = 22
        Me.SwLabel9.Text = "Suboccipital:"
        Me.SwLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel9.ZControlId = 0
        '
        'SwLabel10
        '
        Me.SwLabel10.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel10.Location = New System.Drawing.Point(32, 344)
        Me.SwLabel10.Name = "SwLabel10"
        Me.SwLabel10.Size = New System.Drawing.Size(128, 23)
        Me.SwLabel10.TabIndex = 21
        Me.SwLabel10.Text = "SCM:"
        Me.SwLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel10.ZControlId = 0
        '
        'SwLabel11
        '
        Me.SwLabel11.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel11.Location = New System.Drawing.Point(32, 320)
        Me.SwLabel11.Name = "SwLabel11"
        Me.SwLabel11.Size = New System.Drawing.Size(128, 23)
        Me.SwLabel11.TabIndex = 20
        Me.SwLabel11.Text = "Scalenus:"
        Me.SwLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel11.ZControlId = 0
        '
        'SwLabel12
        '
        Me.SwLabel12.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel12.Location = New System.Drawing.Point(32, 296)
        Me.SwLabel12.Name = "SwLabel12"
        Me.SwLabel12.Size = New System.Drawing.Size(128, 23)
        Me.SwLabel12.TabIndex = 19
        Me.SwLabel12.Text = "Trapezius:"
        Me.SwLabel12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel12.ZControlId = 0
        '
        'SwLabel13
        '
        Me.SwLabel13.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel13.Location = New System.Drawing.Point(32, 392)
        Me.SwLabel13.Name = "SwLabel13"
        Me.SwLabel13.Size = New System.Drawing.Size(136, 23)
        Me.SwLabel13.TabIndex = 23
        Me.SwLabel13.Text = "Levator Scapulae:"
        Me.SwLabel13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel13.ZControlId = 0
        '
        'SwLabel8
        '
        Me.SwLabel8.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel8.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel8.Location = New System.Drawing.Point(8, 272)
        Me.SwLabel8.Name = "SwLabel8"
        Me.SwLabel8.Size = New System.Drawing.Size(200, 24)
        Me.SwLabel8.TabIndex = 18
        Me.SwLabel8.Text = "Myofascial Trigger Point"
        Me.SwLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel8.ZControlId = 0
        '
        'SwLabel7
        '
        Me.SwLabel7.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel7.Location = New System.Drawing.Point(32, 248)
        Me.SwLabel7.Name = "SwLabel7"
        Me.SwLabel7.Size = New System.Drawing.Size(128, 23)
        Me.SwLabel7.TabIndex = 17
        Me.SwLabel7.Text = "Suboccipital:"
        Me.SwLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel7.ZControlId = 0
        '
        'SwLabel3
        '
        Me.SwLabel3.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel3.Location = New System.Drawing.Point(32, 224)
        Me.SwLabel3.Name = "SwLabel3"
        Me.SwLabel3.Size = New System.Drawing.Size(128, 23)
        Me.SwLabel3.TabIndex = 16
        Me.SwLabel3.Text = "SCM:"
        Me.SwLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel3.ZControlId = 0
        '
        'SwLabel5
        '
        Me.SwLabel5.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel5.Location = New System.Drawing.Point(32, 200)
        Me.SwLabel5.Name = "SwLabel5"
        Me.SwLabel5.Size = New System.Drawing.Size(128, 23)
        Me.SwLabel5.TabIndex = 15
        Me.SwLabel5.Text = "Scalenus:"
        Me.SwLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel5.ZControlId = 0
        '
        'SwLabel6
        '
        Me.SwLabel6.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel6.Location = New System.Drawing.Point(32, 176)
        Me.SwLabel6.Name = "SwLabel6"
        Me.SwLabel6.Size = New System.Drawing.Size(128, 23)
        Me.SwLabel6.TabIndex = 14
        Me.SwLabel6.Text = "Trapezius:"
        Me.SwLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel6.ZControlId = 0
        '
        'SwLabel1
        '
        Me.SwLabel1.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel1.Location = New System.Drawing.Point(8, 128)
        Me.SwLabel1.Name = "SwLabel1"
        Me.SwLabel1.Size = New System.Drawing.Size(200, 24)
        Me.SwLabel1.TabIndex = 12
        Me.SwLabel1.Text = "Increased Muscle Tone"
        Me.SwLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel1.ZControlId = 0
        '
        'SwLabel27
        '
        Me.SwLabel27.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel27.Location = New System.Drawing.Point(32, 104)
        Me.SwLabel27.Name = "SwLabel27"
        Me.SwLabel27.Size = New System.Drawing.Size(128, 23)
        Me.SwLabel27.TabIndex = 4
        Me.SwLabel27.Text = "Spinous Process:"
        Me.SwLabel27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel27.ZControlId = 0
        '
        'SwLabel25
        '
        Me.SwLabel25.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel25.Location = New System.Drawing.Point(32, 56)
        Me.SwLabel25.Name = "SwLabel25"
        Me.SwLabel25.Size = New System.Drawing.Size(128, 23)
        Me.SwLabel25.TabIndex = 2
        Me.SwLabel25.Text = "Mastoid Process:"
        Me.SwLabel25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel25.ZControlId = 0
        '
        'SwLabel4
        '
        Me.SwLabel4.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel4.Location = New System.Drawing.Point(32, 32)
        Me.SwLabel4.Name = "SwLabel4"
        Me.SwLabel4.Size = New System.Drawing.Size(176, 23)
        Me.SwLabel4.TabIndex = 1
        Me.SwLabel4.Text = "Cervical Region:"
        Me.SwLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel4.ZControlId = 0
        '
        'SwLabel2
        '
        Me.SwLabel2.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel2.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel2.Location = New System.Drawing.Point(8, 8)
        Me.SwLabel2.Name = "SwLabel2"
        Me.SwLabel2.Size = New System.Drawing.Size(120, 23)
        Me.SwLabel2.TabIndex = 0
        Me.SwLabel2.Text = "Tenderness"
        Me.SwLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel2.ZControlId = 0
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.SwTextBox2)
        Me.TabPage3.Controls.Add(Me.SwCheckBox98)
        Me.TabPage3.Controls.Add(Me.SwCheckBox99)
        Me.TabPage3.Controls.Add(Me.SwCheckBox100)
        Me.TabPage3.Controls.Add(Me.SwCycleButton92)
        Me.TabPage3.Controls.Add(Me.SwCycleButton93)
        Me.TabPage3.Controls.Add(Me.SwCycleButton94)
        Me.TabPage3.Controls.Add(Me.SwCycleButton95)
        Me.TabPage3.Controls.Add(Me.SwCycleButton8)
        Me.TabPage3.Controls.Add(Me.SwCycleButton10)
        Me.TabPage3.Controls.Add(Me.SwCycleButton12)
        Me.TabPage3.Controls.Add(Me.SwCycleButton14)
        Me.TabPage3.Controls.Add(Me.SwCycleButton90)
        Me.TabPage3.Controls.Add(Me.SwCycleButton9)
        Me.TabPage3.Controls.Add(Me.SwCycleButton11)
        Me.TabPage3.Controls.Add(Me.SwCycleButton13)
        Me.TabPage3.Controls.Add(Me.SwCycleButton15)
        Me.TabPage3.Controls.Add(Me.SwPanel85)
        Me.TabPage3.Controls.Add(Me.SwLabel133)
        Me.TabPage3.Controls.Add(Me.SwPanel84)
        Me.TabPage3.Controls.Add(Me.SwLabel132)
        Me.TabPage3.Controls.Add(Me.SwCheckBox27)
        Me.TabPage3.Controls.Add(Me.SwPanel66)
        Me.TabPage3.Controls.Add(Me.SwLabel105)
        Me.TabPage3.Controls.Add(Me.SwPanel48)
        Me.TabPage3.Controls.Add(Me.SwLabel82)
        Me.TabPage3.Controls.Add(Me.SwPanel49)
        Me.TabPage3.Controls.Add(Me.SwPanel50)
        Me.TabPage3.Controls.Add(Me.SwPanel51)
        Me.TabPage3.Controls.Add(Me.SwLabel83)
        Me.TabPage3.Controls.Add(Me.SwLabel84)
        Me.TabPage3.Controls.Add(Me.SwLabel85)
        Me.TabPage3.Controls.Add(Me.SwLabel86)
        Me.TabPage3.Controls.Add(Me.SwPanel47)
        Me.TabPage3.Controls.Add(Me.SwLabel81)
        Me.TabPage3.Controls.Add(Me.SwCheckBox7)
        Me.TabPage3.Controls.Add(Me.SwCheckBox21)
        Me.TabPage3.Controls.Add(Me.SwCheckBox22)
        Me.TabPage3.Controls.Add(Me.SwCheckBox23)
        Me.TabPage3.Controls.Add(Me.SwCheckBox24)
        Me.TabPage3.Controls.Add(Me.SwCheckBox25)
        Me.TabPage3.Controls.Add(Me.SwCheckBox8)
        Me.TabPage3.Controls.Add(Me.SwCheckBox9)
        Me.TabPage3.Controls.Add(Me.SwCheckBox17)
        Me.TabPage3.Controls.Add(Me.SwCheckBox18)
        Me.TabPage3.Controls.Add(Me.SwCheckBox19)
        Me.TabPage3.Controls.Add(Me.SwCheckBox20)
        Me.TabPage3.Controls.Add(Me.SwPanel38)
        Me.TabPage3.Controls.Add(Me.SwLabel16)
        Me.TabPage3.Controls.Add(Me.SwLabel28)
        Me.TabPage3.Controls.Add(Me.SwPanel24)
        Me.TabPage3.Controls.Add(Me.SwPanel25)
        Me.TabPage3.Controls.Add(Me.SwPanel26)
        Me.TabPage3.Controls.Add(Me.SwPanel32)
        Me.TabPage3.Controls.Add(Me.SwPanel35)
        Me.TabPage3.Controls.Add(Me.SwLabel57)
        Me.TabPage3.Controls.Add(Me.SwLabel58)
        Me.TabPage3.Controls.Add(Me.SwLabel59)
        Me.TabPage3.Controls.Add(Me.SwLabel60)
        Me.TabPage3.Controls.Add(Me.SwLabel61)
        Me.TabPage3.Controls.Add(Me.SwLabel62)
        Me.TabPage3.Controls.Add(Me.SwLabel63)
        Me.TabPage3.Controls.Add(Me.SwLabel64)
        Me.TabPage3.Location = New System.Drawing.Point(4, 27)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(856, 513)
        Me.TabPage3.TabIndex = 1
        Me.TabPage3.Text = "Thoracic"
        '
        'SwTextBox2
        '
        Me.SwTextBox2.BackColor = System.Drawing.Color.PapayaWhip
        Me.SwTextBox2.EnableSpellChecking = False
        Me.SwTextBox2.Location = New System.Drawing.Point(104, 472)
        Me.SwTextBox2.MaxLength = 2000
        Me.SwTextBox2.Multiline = True
        Me.SwTextBox2.Name = "SwTextBox2"
        Me.SwTextBox2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SwTextBox2.Size = New System.Drawing.Size(528, 48)
        Me.SwTextBox2.TabIndex = 32
        Me.SwTextBox2.Z_Val_FieldReference = Nothing
        Me.SwTextBox2.Z_Val_MaskEdit = ""
        Me.SwTextBox2.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox2.Z_Val_Required = False
        Me.SwTextBox2.Z_Val_ShowErrorIcon = False
        Me.SwTextBox2.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.NoValidation
        Me.SwTextBox2.Z_Val_ValidText = Nothing
        Me.SwTextBox2.ZColumnName = "swellthorar"
        Me.SwTextBox2.ZControlId = 0
        Me.SwTextBox2.ZDataType = Nothing
        Me.SwTextBox2.ZIsKey = False
        Me.SwTextBox2.ZNotesMiscKey = False
        Me.SwTextBox2.ZScreenPartId = 14
        Me.SwTextBox2.ZTableName = Nothing
        '
        'SwCheckBox98
        '
        Me.SwCheckBox98.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox98.ForeColor = System.Drawing.Color.LimeGreen
        Me.SwCheckBox98.Location = New System.Drawing.Point(200, 304)
        Me.SwCheckBox98.Name = "SwCheckBox98"
        Me.SwCheckBox98.Size = New System.Drawing.Size(188, 24)
        Me.SwCheckBox98.TabIndex = 341
        Me.SwCheckBox98.Text = "Within Normal Limits"
        Me.SwCheckBox98.UseVisualStyleBackColor = False
        Me.SwCheckBox98.ZCheckedColor = 0
        Me.SwCheckBox98.ZColumnName = "mftthownl"
        Me.SwCheckBox98.ZControlId = 0
        Me.SwCheckBox98.ZDatabaseValue = Nothing
        Me.SwCheckBox98.ZIsKey = False
        Me.SwCheckBox98.ZSaveValue = "Y"
        Me.SwCheckBox98.ZTableName = Nothing
        '
        'SwCheckBox99
        '
        Me.SwCheckBox99.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox99.ForeColor = System.Drawing.Color.LimeGreen
        Me.SwCheckBox99.Location = New System.Drawing.Point(200, 160)
        Me.SwCheckBox99.Name = "SwCheckBox99"
        Me.SwCheckBox99.Size = New System.Drawing.Size(188, 24)
        Me.SwCheckBox99.TabIndex = 340
        Me.SwCheckBox99.Text = "Within Normal Limits"
        Me.SwCheckBox99.UseVisualStyleBackColor = False
        Me.SwCheckBox99.ZCheckedColor = 0
        Me.SwCheckBox99.ZColumnName = "imtthownl"
        Me.SwCheckBox99.ZControlId = 0
        Me.SwCheckBox99.ZDatabaseValue = Nothing
        Me.SwCheckBox99.ZIsKey = False
        Me.SwCheckBox99.ZSaveValue = "Y"
        Me.SwCheckBox99.ZTableName = Nothing
        '
        'SwCheckBox100
        '
        Me.SwCheckBox100.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox100.ForeColor = System.Drawing.Color.LimeGreen
        Me.SwCheckBox100.Location = New System.Drawing.Point(200, 8)
        Me.SwCheckBox100.Name = "SwCheckBox100"
        Me.SwCheckBox100.Size = New System.Drawing.Size(188, 24)
        Me.SwCheckBox100.TabIndex = 339
        Me.SwCheckBox100.Text = "Within Normal Limits"
        Me.SwCheckBox100.UseVisualStyleBackColor = False
        Me.SwCheckBox100.ZCheckedColor = 0
        Me.SwCheckBox100.ZColumnName = "tenthownl"
        Me.SwCheckBox100.ZControlId = 0
        Me.SwCheckBox100.ZDatabaseValue = Nothing
        Me.SwCheckBox100.ZIsKey = False
        Me.SwCheckBox100.ZSaveValue = "Y"
        Me.SwCheckBox100.ZTableName = Nothing
        '
        'SwCycleButton92
        '
        Me.SwCycleButton92.ButtonType = Melralin.Solutions.CycleButton.swCycleButton.ButtonTypes.ImageSevFourSkip
        Me.SwCycleButton92.Location = New System.Drawing.Point(544, 400)
        Me.SwCycleButton92.Name = "SwCycleButton92"
        Me.SwCycleButton92.Size = New System.Drawing.Size(170, 23)
        Me.SwCycleButton92.TabIndex = 338
        Me.SwCycleButton92.Text = "Severity?"
        Me.SwCycleButton92.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton92.ZColumnName = "mftthorom_det"
        Me.SwCycleButton92.ZDatabaseValue = ""
        '
        'SwCycleButton93
        '
        Me.SwCycleButton93.ButtonType = Melralin.Solutions.CycleButton.swCycleButton.ButtonTypes.ImageSevFourSkip
        Me.SwCycleButton93.Location = New System.Drawing.Point(544, 376)
        Me.SwCycleButton93.Name = "SwCycleButton93"
        Me.SwCycleButton93.Size = New System.Drawing.Size(170, 23)
        Me.SwCycleButton93.TabIndex = 337
        Me.SwCycleButton93.Text = "Severity?"
        Me.SwCycleButton93.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton93.ZColumnName = "mfttholev_det"
        Me.SwCycleButton93.ZDatabaseValue = ""
        '
        'SwCycleButton94
        '
        Me.SwCycleButton94.ButtonType = Melralin.Solutions.CycleButton.swCycleButton.ButtonTypes.ImageSevFourSkip
        Me.SwCycleButton94.Location = New System.Drawing.Point(544, 352)
        Me.SwCycleButton94.Name = "SwCycleButton94"
        Me.SwCycleButton94.Size = New System.Drawing.Size(170, 23)
        Me.SwCycleButton94.TabIndex = 336
        Me.SwCycleButton94.Text = "Severity?"
        Me.SwCycleButton94.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton94.ZColumnName = "mftthotra_det"
        Me.SwCycleButton94.ZDatabaseValue = ""
        '
        'SwCycleButton95
        '
        Me.SwCycleButton95.ButtonType = Melralin.Solutions.CycleButton.swCycleButton.ButtonTypes.ImageSevFourSkip
        Me.SwCycleButton95.Location = New System.Drawing.Point(544, 328)
        Me.SwCycleButton95.Name = "SwCycleButton95"
        Me.SwCycleButton95.Size = New System.Drawing.Size(170, 23)
        Me.SwCycleButton95.TabIndex = 335
        Me.SwCycleButton95.Text = "Severity?"
        Me.SwCycleButton95.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton95.ZColumnName = "mftthoera_det"
        Me.SwCycleButton95.ZDatabaseValue = ""
        '
        'SwCycleButton8
        '
        Me.SwCycleButton8.ButtonType = Melralin.Solutions.CycleButton.swCycleButton.ButtonTypes.ImageSevFourSkip
        Me.SwCycleButton8.Location = New System.Drawing.Point(544, 280)
        Me.SwCycleButton8.Name = "SwCycleButton8"
        Me.SwCycleButton8.Size = New System.Drawing.Size(170, 23)
        Me.SwCycleButton8.TabIndex = 334
        Me.SwCycleButton8.Text = "Severity?"
        Me.SwCycleButton8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton8.ZColumnName = "Imtthorom_det"
        Me.SwCycleButton8.ZDatabaseValue = ""
        '
        'SwCycleButton10
        '
        Me.SwCycleButton10.ButtonType = Melralin.Solutions.CycleButton.swCycleButton.ButtonTypes.ImageSevFourSkip
        Me.SwCycleButton10.Location = New System.Drawing.Point(544, 256)
        Me.SwCycleButton10.Name = "SwCycleButton10"
        Me.SwCycleButton10.Size = New System.Drawing.Size(170, 23)
        Me.SwCycleButton10.TabIndex = 333
        Me.SwCycleButton10.Text = "Severity?"
        Me.SwCycleButton10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton10.ZColumnName = "Imttholev_det"
        Me.SwCycleButton10.ZDatabaseValue = ""
        '
        'SwCycleButton12
        '
        Me.SwCycleButton12.ButtonType = Melralin.Solutions.CycleButton.swCycleButton.ButtonTypes.ImageSevFourSkip
        Me.SwCycleButton12.Location = New System.Drawing.Point(544, 232)
        Me.SwCycleButton12.Name = "SwCycleButton12"
        Me.SwCycleButton12.Size = New System.Drawing.Size(170, 23)
        Me.SwCycleButton12.TabIndex = 332
        Me.SwCycleButton12.Text = "Severity?"
        Me.SwCycleButton12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton12.ZColumnName = "Imtthotra_det"
        Me.SwCycleButton12.ZDatabaseValue = ""
        '
        'SwCycleButton14
        '
        Me.SwCycleButton14.ButtonType = Melralin.Solutions.CycleButton.swCycleButton.ButtonTypes.ImageSevFourSkip
        Me.SwCycleButton14.Location = New System.Drawing.Point(544, 208)
        Me.SwCycleButton14.Name = "SwCycleButton14"
        Me.SwCycleButton14.Size = New System.Drawing.Size(170, 23)
        Me.SwCycleButton14.TabIndex = 331
        Me.SwCycleButton14.Text = "Severity?"
        Me.SwCycleButton14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton14.ZColumnName = "Imtthoera_det"
        Me.SwCycleButton14.ZDatabaseValue = ""
        '
        'SwCycleButton90
        '
        Me.SwCycleButton90.ButtonType = Melralin.Solutions.CycleButton.swCycleButton.ButtonTypes.ImageSevFourSkip
        Me.SwCycleButton90.Location = New System.Drawing.Point(544, 184)
        Me.SwCycleButton90.Name = "SwCycleButton90"
        Me.SwCycleButton90.Size = New System.Drawing.Size(170, 23)
        Me.SwCycleButton90.TabIndex = 330
        Me.SwCycleButton90.Text = "Severity?"
        Me.SwCycleButton90.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton90.ZColumnName = "imtthoreg_det"
        Me.SwCycleButton90.ZDatabaseValue = ""
        '
        'SwCycleButton9
        '
        Me.SwCycleButton9.ButtonType = Melralin.Solutions.CycleButton.swCycleButton.ButtonTypes.ImageGrade4
        Me.SwCycleButton9.Location = New System.Drawing.Point(544, 112)
        Me.SwCycleButton9.Name = "SwCycleButton9"
        Me.SwCycleButton9.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton9.TabIndex = 329
        Me.SwCycleButton9.Text = "Grade ?"
        Me.SwCycleButton9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton9.ZColumnName = "Tenthospin_det"
        Me.SwCycleButton9.ZDatabaseValue = ""
        '
        'SwCycleButton11
        '
        Me.SwCycleButton11.ButtonType = Melralin.Solutions.CycleButton.swCycleButton.ButtonTypes.ImageGrade4
        Me.SwCycleButton11.Location = New System.Drawing.Point(544, 80)
        Me.SwCycleButton11.Name = "SwCycleButton11"
        Me.SwCycleButton11.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton11.TabIndex = 327
        Me.SwCycleButton11.Text = "Grade ?"
        Me.SwCycleButton11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton11.ZColumnName = "tenthocovj_det"
        Me.SwCycleButton11.ZDatabaseValue = ""
        '
        'SwCycleButton13
        '
        Me.SwCycleButton13.ButtonType = Melralin.Solutions.CycleButton.swCycleButton.ButtonTypes.ImageGrade4
        Me.SwCycleButton13.Location = New System.Drawing.Point(544, 56)
        Me.SwCycleButton13.Name = "SwCycleButton13"
        Me.SwCycleButton13.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton13.TabIndex = 325
        Me.SwCycleButton13.Text = "Grade ?"
        Me.SwCycleButton13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton13.ZColumnName = "tenthocosj_det"
        Me.SwCycleButton13.ZDatabaseValue = ""
        '
        'SwCycleButton15
        '
        Me.SwCycleButton15.ButtonType = Melralin.Solutions.CycleButton.swCycleButton.ButtonTypes.ImageGrade4
        Me.SwCycleButton15.Location = New System.Drawing.Point(544, 32)
        Me.SwCycleButton15.Name = "SwCycleButton15"
        Me.SwCycleButton15.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton15.TabIndex = 321
        Me.SwCycleButton15.Text = "Grade ?"
        Me.SwCycleButton15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton15.ZColumnName = "tenthoreg_det"
        Me.SwCycleButton15.ZDatabaseValue = ""
        '
        'SwPanel85
        '
        Me.SwPanel85.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel85.Controls.Add(Me.SwRadioButton294)
        Me.SwPanel85.Controls.Add(Me.SwRadioButton295)
        Me.SwPanel85.Controls.Add(Me.SwRadioButton296)
        Me.SwPanel85.Location = New System.Drawing.Point(200, 184)
        Me.SwPanel85.Name = "SwPanel85"
        Me.SwPanel85.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel85.TabIndex = 245
        Me.SwPanel85.ZColumnName = ""
        Me.SwPanel85.ZPanelType = 1
        '
        'SwRadioButton294
        '
        Me.SwRadioButton294.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton294.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton294.Name = "SwRadioButton294"
        Me.SwRadioButton294.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton294.TabIndex = 0
        Me.SwRadioButton294.Text = "Left"
        Me.SwRadioButton294.UseVisualStyleBackColor = False
        Me.SwRadioButton294.ZCheckedColor = 0
        Me.SwRadioButton294.ZColumnName = "imtthoreg"
        Me.SwRadioButton294.ZControlId = 0
        Me.SwRadioButton294.ZDatabaseValue = Nothing
        Me.SwRadioButton294.ZFamily = 1
        Me.SwRadioButton294.ZIsKey = False
        Me.SwRadioButton294.ZSaveValue = Nothing
        Me.SwRadioButton294.ZTableName = Nothing
        '
        'SwRadioButton295
        '
        Me.SwRadioButton295.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton295.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton295.Name = "SwRadioButton295"
        Me.SwRadioButton295.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton295.TabIndex = 2
        Me.SwRadioButton295.Text = "Both"
        Me.SwRadioButton295.UseVisualStyleBackColor = False
        Me.SwRadioButton295.ZCheckedColor = 0
        Me.SwRadioButton295.ZColumnName = "imtthoreg"
        Me.SwRadioButton295.ZControlId = 0
        Me.SwRadioButton295.ZDatabaseValue = Nothing
        Me.SwRadioButton295.ZFamily = 0
        Me.SwRadioButton295.ZIsKey = False
        Me.SwRadioButton295.ZSaveValue = Nothing
        Me.SwRadioButton295.ZTableName = Nothing
        '
        'SwRadioButton296
        '
        Me.SwRadioButton296.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton296.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton296.Name = "SwRadioButton296"
        Me.SwRadioButton296.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton296.TabIndex = 1
        Me.SwRadioButton296.Text = "Right"
        Me.SwRadioButton296.UseVisualStyleBackColor = False
        Me.SwRadioButton296.ZCheckedColor = 0
    End Sub

End Class
