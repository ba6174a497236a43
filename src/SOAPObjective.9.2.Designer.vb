Imports C1.Win.C1FlexGrid
Imports Microsoft.Ink
Imports Engworks.Ink
Imports Leszynski.Windows.inkToolbarDPE
Imports System.Drawing.Drawing2D
Imports Melralin.Solutions.BalloonWindow
Imports Engworks.Ink.BaseClasses
Imports Melralin.Solutions.ComplaintsBuilder
Imports Melralin.Solutions.XPPanel

Partial Public Class SOAPObjective
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        '
        'SwRadioButton19
        '
        Me.SwRadioButton19.TabIndex = 0
        Me.SwRadioButton19.Text = "Left"
        Me.SwRadioButton19.ZCheckedColor = 0
        Me.SwRadioButton19.ZColumnName = "mftcerscm"
        Me.SwRadioButton19.ZControlId = 0
        Me.SwRadioButton19.ZDatabaseValue = Nothing
        Me.SwRadioButton19.ZFamily = 1
        Me.SwRadioButton19.ZIsKey = False
        Me.SwRadioButton19.ZSaveValue = Nothing
        Me.SwRadioButton19.ZTableName = Nothing
        '
        'SwRadioButton20
        '
        Me.SwRadioButton20.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton20.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton20.Name = "SwRadioButton20"
        Me.SwRadioButton20.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton20.TabIndex = 2
        Me.SwRadioButton20.Text = "Both"
        Me.SwRadioButton20.ZCheckedColor = 0
        Me.SwRadioButton20.ZColumnName = "mftcerscm"
        Me.SwRadioButton20.ZControlId = 0
        Me.SwRadioButton20.ZDatabaseValue = Nothing
        Me.SwRadioButton20.ZFamily = 0
        Me.SwRadioButton20.ZIsKey = False
        Me.SwRadioButton20.ZSaveValue = Nothing
        Me.SwRadioButton20.ZTableName = Nothing
        '
        'SwRadioButton21
        '
        Me.SwRadioButton21.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton21.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton21.Name = "SwRadioButton21"
        Me.SwRadioButton21.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton21.TabIndex = 1
        Me.SwRadioButton21.Text = "Right"
        Me.SwRadioButton21.ZCheckedColor = 0
        Me.SwRadioButton21.ZColumnName = "mftcerscm"
        Me.SwRadioButton21.ZControlId = 0
        Me.SwRadioButton21.ZDatabaseValue = Nothing
        Me.SwRadioButton21.ZFamily = 0
        Me.SwRadioButton21.ZIsKey = False
        Me.SwRadioButton21.ZSaveValue = Nothing
        Me.SwRadioButton21.ZTableName = Nothing
        '
        'SwPanel7
        '
        Me.SwPanel7.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel7.Controls.Add(Me.SwRadioButton22)
        Me.SwPanel7.Controls.Add(Me.SwRadioButton23)
        Me.SwPanel7.Controls.Add(Me.SwRadioButton24)
        Me.SwPanel7.Location = New System.Drawing.Point(200, 320)
        Me.SwPanel7.Name = "SwPanel7"
        Me.SwPanel7.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel7.TabIndex = 142
        Me.SwPanel7.ZPanelType = CType(1, Short)
        '
        'SwRadioButton22
        '
        Me.SwRadioButton22.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton22.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton22.Name = "SwRadioButton22"
        Me.SwRadioButton22.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton22.TabIndex = 0
        Me.SwRadioButton22.Text = "Left"
        Me.SwRadioButton22.ZCheckedColor = 0
        Me.SwRadioButton22.ZColumnName = "mftcerscal"
        Me.SwRadioButton22.ZControlId = 0
        Me.SwRadioButton22.ZDatabaseValue = Nothing
        Me.SwRadioButton22.ZFamily = 1
        Me.SwRadioButton22.ZIsKey = False
        Me.SwRadioButton22.ZSaveValue = Nothing
        Me.SwRadioButton22.ZTableName = Nothing
        '
        'SwRadioButton23
        '
        Me.SwRadioButton23.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton23.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton23.Name = "SwRadioButton23"
        Me.SwRadioButton23.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton23.TabIndex = 2
        Me.SwRadioButton23.Text = "Both"
        Me.SwRadioButton23.ZCheckedColor = 0
        Me.SwRadioButton23.ZColumnName = "mftcerscal"
        Me.SwRadioButton23.ZControlId = 0
        Me.SwRadioButton23.ZDatabaseValue = Nothing
        Me.SwRadioButton23.ZFamily = 0
        Me.SwRadioButton23.ZIsKey = False
        Me.SwRadioButton23.ZSaveValue = Nothing
        Me.SwRadioButton23.ZTableName = Nothing
        '
        'SwRadioButton24
        '
        Me.SwRadioButton24.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton24.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton24.Name = "SwRadioButton24"
        Me.SwRadioButton24.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton24.TabIndex = 1
        Me.SwRadioButton24.Text = "Right"
        Me.SwRadioButton24.ZCheckedColor = 0
        Me.SwRadioButton24.ZColumnName = "mftcerscal"
        Me.SwRadioButton24.ZControlId = 0
        Me.SwRadioButton24.ZDatabaseValue = Nothing
        Me.SwRadioButton24.ZFamily = 0
        Me.SwRadioButton24.ZIsKey = False
        Me.SwRadioButton24.ZSaveValue = Nothing
        Me.SwRadioButton24.ZTableName = Nothing
        '
        'SwPanel8
        '
        Me.SwPanel8.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel8.Controls.Add(Me.SwRadioButton25)
        Me.SwPanel8.Controls.Add(Me.SwRadioButton26)
        Me.SwPanel8.Controls.Add(Me.SwRadioButton27)
        Me.SwPanel8.Location = New System.Drawing.Point(200, 296)
        Me.SwPanel8.Name = "SwPanel8"
        Me.SwPanel8.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel8.TabIndex = 140
        Me.SwPanel8.ZPanelType = CType(1, Short)
        '
        'SwRadioButton25
        '
        Me.SwRadioButton25.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton25.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton25.Name = "SwRadioButton25"
        Me.SwRadioButton25.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton25.TabIndex = 0
        Me.SwRadioButton25.Text = "Left"
        Me.SwRadioButton25.ZCheckedColor = 0
        Me.SwRadioButton25.ZColumnName = "mftcertrp"
        Me.SwRadioButton25.ZControlId = 0
        Me.SwRadioButton25.ZDatabaseValue = Nothing
        Me.SwRadioButton25.ZFamily = 1
        Me.SwRadioButton25.ZIsKey = False
        Me.SwRadioButton25.ZSaveValue = Nothing
        Me.SwRadioButton25.ZTableName = Nothing
        '
        'SwRadioButton26
        '
        Me.SwRadioButton26.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton26.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton26.Name = "SwRadioButton26"
        Me.SwRadioButton26.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton26.TabIndex = 2
        Me.SwRadioButton26.Text = "Both"
        Me.SwRadioButton26.ZCheckedColor = 0
        Me.SwRadioButton26.ZColumnName = "mftcertrp"
        Me.SwRadioButton26.ZControlId = 0
        Me.SwRadioButton26.ZDatabaseValue = Nothing
        Me.SwRadioButton26.ZFamily = 0
        Me.SwRadioButton26.ZIsKey = False
        Me.SwRadioButton26.ZSaveValue = Nothing
        Me.SwRadioButton26.ZTableName = Nothing
        '
        'SwRadioButton27
        '
        Me.SwRadioButton27.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton27.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton27.Name = "SwRadioButton27"
        Me.SwRadioButton27.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton27.TabIndex = 1
        Me.SwRadioButton27.Text = "Right"
        Me.SwRadioButton27.ZCheckedColor = 0
        Me.SwRadioButton27.ZColumnName = "mftcertrp"
        Me.SwRadioButton27.ZControlId = 0
        Me.SwRadioButton27.ZDatabaseValue = Nothing
        Me.SwRadioButton27.ZFamily = 0
        Me.SwRadioButton27.ZIsKey = False
        Me.SwRadioButton27.ZSaveValue = Nothing
        Me.SwRadioButton27.ZTableName = Nothing
        '
        'SwPanel3
        '
        Me.SwPanel3.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel3.Controls.Add(Me.SwRadioButton7)
        Me.SwPanel3.Controls.Add(Me.SwRadioButton8)
        Me.SwPanel3.Controls.Add(Me.SwRadioButton9)
        Me.SwPanel3.Location = New System.Drawing.Point(200, 224)
        Me.SwPanel3.Name = "SwPanel3"
        Me.SwPanel3.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel3.TabIndex = 138
        Me.SwPanel3.ZPanelType = CType(1, Short)
        '
        'SwRadioButton7
        '
        Me.SwRadioButton7.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton7.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton7.Name = "SwRadioButton7"
        Me.SwRadioButton7.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton7.TabIndex = 0
        Me.SwRadioButton7.Text = "Left"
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
        Me.SwPanel4.ZPanelType = CType(1, Short)
        '
        'SwRadioButton13
        '
        Me.SwRadioButton13.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton13.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton13.Name = "SwRadioButton13"
        Me.SwRadioButton13.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton13.TabIndex = 0
        Me.SwRadioButton13.Text = "Left"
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
        Me.SwPanel5.ZPanelType = CType(1, Short)
        '
        'SwRadioButton16
        '
        Me.SwRadioButton16.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton16.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton16.Name = "SwRadioButton16"
        Me.SwRadioButton16.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton16.TabIndex = 0
        Me.SwRadioButton16.Text = "Left"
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
        Me.SwPanel1.ZPanelType = CType(1, Short)
        '
        'SwRadioButton1
        '
        Me.SwRadioButton1.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton1.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton1.Name = "SwRadioButton1"
        Me.SwRadioButton1.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton1.TabIndex = 0
        Me.SwRadioButton1.Text = "Left"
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
        Me.Panel4.ZPanelType = CType(1, Short)
        '
        'SwRadioButton10
        '
        Me.SwRadioButton10.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton10.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton10.Name = "SwRadioButton10"
        Me.SwRadioButton10.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton10.TabIndex = 0
        Me.SwRadioButton10.Text = "Left"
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
        '
        'TabPage3
        '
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
        Me.TabPage3.Controls.Add(Me.SwTextBox2)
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
        'SwCycleButton9
        '
        Me.SwCycleButton9.ButtonType = melralin.userControls.cycleButton.cycleButtonPurpose.chronic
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
        Me.SwCycleButton11.ButtonType = melralin.userControls.cycleButton.cycleButtonPurpose.chronic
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
        Me.SwCycleButton13.ButtonType = melralin.userControls.cycleButton.cycleButtonPurpose.chronic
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
        Me.SwCycleButton15.ButtonType = melralin.userControls.cycleButton.cycleButtonPurpose.chronic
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
        Me.SwPanel85.ZPanelType = CType(1, Short)
        '
        'SwRadioButton294
        '
        Me.SwRadioButton294.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton294.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton294.Name = "SwRadioButton294"
        Me.SwRadioButton294.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton294.TabIndex = 0
        Me.SwRadioButton294.Text = "Left"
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
        Me.SwRadioButton296.ZCheckedColor = 0
        Me.SwRadioButton296.ZColumnName = "imtthoreg"
        Me.SwRadioButton296.ZControlId = 0
        Me.SwRadioButton296.ZDatabaseValue = Nothing
        Me.SwRadioButton296.ZFamily = 0
        Me.SwRadioButton296.ZIsKey = False
        Me.SwRadioButton296.ZSaveValue = Nothing
        Me.SwRadioButton296.ZTableName = Nothing
        '
        'SwLabel133
        '
        Me.SwLabel133.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel133.Location = New System.Drawing.Point(32, 184)
        Me.SwLabel133.Name = "SwLabel133"
        Me.SwLabel133.Size = New System.Drawing.Size(176, 23)
        Me.SwLabel133.TabIndex = 18
        Me.SwLabel133.Text = "Thoracic Region:"
        Me.SwLabel133.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SwPanel84
        '
        Me.SwPanel84.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel84.Controls.Add(Me.SwRadioButton291)
        Me.SwPanel84.Controls.Add(Me.SwRadioButton292)
        Me.SwPanel84.Controls.Add(Me.SwRadioButton293)
        Me.SwPanel84.Location = New System.Drawing.Point(200, 32)
        Me.SwPanel84.Name = "SwPanel84"
        Me.SwPanel84.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel84.TabIndex = 243
        Me.SwPanel84.ZPanelType = CType(1, Short)
        '
        'SwRadioButton291
        '
        Me.SwRadioButton291.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton291.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton291.Name = "SwRadioButton291"
        Me.SwRadioButton291.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton291.TabIndex = 0
        Me.SwRadioButton291.Text = "Left"
        Me.SwRadioButton291.ZCheckedColor = 0
        Me.SwRadioButton291.ZColumnName = "tenthoreg"
    End Sub

End Class
