Option Explicit On
Imports Melralin.Solutions.swWindowControls
Imports Melralin.Solutions.CycleButton
Imports Leszynski.Windows.inkToolbarDPE
Imports Melralin.Solutions.swfrmWfStandard


Partial Public Class SOAPObjective
  Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard


#Region " Component"

  <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart16()
    Me.SwCycleButton115.Size = New System.Drawing.Size(170, 23)
    Me.SwCycleButton115.TabIndex = 396
    Me.SwCycleButton115.Text = "(right side worse)"
    Me.SwCycleButton115.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.SwCycleButton115.ZColumnName = "mftshoter_det"
    Me.SwCycleButton115.ZDatabaseValue = "(right side worse)"
    Me.SwPanel107.BackColor = System.Drawing.Color.Transparent
    Me.SwPanel107.Controls.Add(Me.SwRadioButton360)
    Me.SwPanel107.Controls.Add(Me.SwRadioButton361)
    Me.SwPanel107.Controls.Add(Me.SwRadioButton362)
    Me.SwPanel107.Location = New System.Drawing.Point(198, 155)
    Me.SwPanel107.Name = "SwPanel107"
    Me.SwPanel107.Size = New System.Drawing.Size(224, 24)
    Me.SwPanel107.TabIndex = 387
    Me.SwPanel107.ZColumnName = ""
    Me.SwPanel107.ZPanelType = Melralin.Solutions.swWindowControls.swPanel.PanelTypes.RadioPanel
    Me.SwRadioButton360.BackColor = System.Drawing.Color.Transparent
    Me.SwRadioButton360.Location = New System.Drawing.Point(0, 0)
    Me.SwRadioButton360.Name = "SwRadioButton360"
    Me.SwRadioButton360.Size = New System.Drawing.Size(80, 24)
    Me.SwRadioButton360.TabIndex = 12
    Me.SwRadioButton360.Text = "Left"
    Me.SwRadioButton360.UseVisualStyleBackColor = False
    Me.SwRadioButton360.ZCheckedColor = 0
    Me.SwRadioButton360.ZColumnName = "mftshodel"
    Me.SwRadioButton360.ZControlId = 0
    Me.SwRadioButton360.ZDatabaseValue = Nothing
    Me.SwRadioButton360.ZFamily = 1
    Me.SwRadioButton360.ZIsKey = False
    Me.SwRadioButton360.ZSaveValue = Nothing
    Me.SwRadioButton360.ZTableName = Nothing
    Me.SwRadioButton361.BackColor = System.Drawing.Color.Transparent
    Me.SwRadioButton361.Location = New System.Drawing.Point(160, 0)
    Me.SwRadioButton361.Name = "SwRadioButton361"
    Me.SwRadioButton361.Size = New System.Drawing.Size(64, 24)
    Me.SwRadioButton361.TabIndex = 14
    Me.SwRadioButton361.Text = "Both"
    Me.SwRadioButton361.UseVisualStyleBackColor = False
    Me.SwRadioButton361.ZCheckedColor = 0
    Me.SwRadioButton361.ZColumnName = "mftshodel"
    Me.SwRadioButton361.ZControlId = 0
    Me.SwRadioButton361.ZDatabaseValue = Nothing
    Me.SwRadioButton361.ZFamily = 0
    Me.SwRadioButton361.ZIsKey = False
    Me.SwRadioButton361.ZSaveValue = Nothing
    Me.SwRadioButton361.ZTableName = Nothing
    Me.SwRadioButton362.BackColor = System.Drawing.Color.Transparent
    Me.SwRadioButton362.Location = New System.Drawing.Point(80, 0)
    Me.SwRadioButton362.Name = "SwRadioButton362"
    Me.SwRadioButton362.Size = New System.Drawing.Size(80, 24)
    Me.SwRadioButton362.TabIndex = 13
    Me.SwRadioButton362.Text = "Right"
    Me.SwRadioButton362.UseVisualStyleBackColor = False
    Me.SwRadioButton362.ZCheckedColor = 0
    Me.SwRadioButton362.ZColumnName = "mftshodel"
    Me.SwRadioButton362.ZControlId = 0
    Me.SwRadioButton362.ZDatabaseValue = Nothing
    Me.SwRadioButton362.ZFamily = 0
    Me.SwRadioButton362.ZIsKey = False
    Me.SwRadioButton362.ZSaveValue = Nothing
    Me.SwRadioButton362.ZTableName = Nothing
    Me.SwPanel108.BackColor = System.Drawing.Color.Transparent
    Me.SwPanel108.Controls.Add(Me.SwRadioButton363)
    Me.SwPanel108.Controls.Add(Me.SwRadioButton364)
    Me.SwPanel108.Controls.Add(Me.SwRadioButton365)
    Me.SwPanel108.Location = New System.Drawing.Point(198, 187)
    Me.SwPanel108.Name = "SwPanel108"
    Me.SwPanel108.Size = New System.Drawing.Size(224, 24)
    Me.SwPanel108.TabIndex = 388
    Me.SwPanel108.ZColumnName = ""
    Me.SwPanel108.ZPanelType = Melralin.Solutions.swWindowControls.swPanel.PanelTypes.RadioPanel
    Me.SwRadioButton363.BackColor = System.Drawing.Color.Transparent
    Me.SwRadioButton363.Location = New System.Drawing.Point(0, 0)
    Me.SwRadioButton363.Name = "SwRadioButton363"
    Me.SwRadioButton363.Size = New System.Drawing.Size(80, 24)
    Me.SwRadioButton363.TabIndex = 12
    Me.SwRadioButton363.Text = "Left"
    Me.SwRadioButton363.UseVisualStyleBackColor = False
    Me.SwRadioButton363.ZCheckedColor = 0
    Me.SwRadioButton363.ZColumnName = "mftshosub"
    Me.SwRadioButton363.ZControlId = 0
    Me.SwRadioButton363.ZDatabaseValue = Nothing
    Me.SwRadioButton363.ZFamily = 1
    Me.SwRadioButton363.ZIsKey = False
    Me.SwRadioButton363.ZSaveValue = Nothing
    Me.SwRadioButton363.ZTableName = Nothing
    Me.SwRadioButton364.BackColor = System.Drawing.Color.Transparent
    Me.SwRadioButton364.Location = New System.Drawing.Point(160, 0)
    Me.SwRadioButton364.Name = "SwRadioButton364"
    Me.SwRadioButton364.Size = New System.Drawing.Size(64, 24)
    Me.SwRadioButton364.TabIndex = 14
    Me.SwRadioButton364.Text = "Both"
    Me.SwRadioButton364.UseVisualStyleBackColor = False
    Me.SwRadioButton364.ZCheckedColor = 0
    Me.SwRadioButton364.ZColumnName = "mftshosub"
    Me.SwRadioButton364.ZControlId = 0
    Me.SwRadioButton364.ZDatabaseValue = Nothing
    Me.SwRadioButton364.ZFamily = 0
    Me.SwRadioButton364.ZIsKey = False
    Me.SwRadioButton364.ZSaveValue = Nothing
    Me.SwRadioButton364.ZTableName = Nothing
    Me.SwRadioButton365.BackColor = System.Drawing.Color.Transparent
    Me.SwRadioButton365.Location = New System.Drawing.Point(80, 0)
    Me.SwRadioButton365.Name = "SwRadioButton365"
    Me.SwRadioButton365.Size = New System.Drawing.Size(80, 24)
    Me.SwRadioButton365.TabIndex = 13
    Me.SwRadioButton365.Text = "Right"
    Me.SwRadioButton365.UseVisualStyleBackColor = False
    Me.SwRadioButton365.ZCheckedColor = 0
    Me.SwRadioButton365.ZColumnName = "mftshosub"
    Me.SwRadioButton365.ZControlId = 0
    Me.SwRadioButton365.ZDatabaseValue = Nothing
    Me.SwRadioButton365.ZFamily = 0
    Me.SwRadioButton365.ZIsKey = False
    Me.SwRadioButton365.ZSaveValue = Nothing
    Me.SwRadioButton365.ZTableName = Nothing
    Me.SwPanel109.BackColor = System.Drawing.Color.Transparent
    Me.SwPanel109.Controls.Add(Me.SwRadioButton366)
    Me.SwPanel109.Controls.Add(Me.SwRadioButton367)
    Me.SwPanel109.Controls.Add(Me.SwRadioButton368)
    Me.SwPanel109.Location = New System.Drawing.Point(198, 219)
    Me.SwPanel109.Name = "SwPanel109"
    Me.SwPanel109.Size = New System.Drawing.Size(224, 24)
    Me.SwPanel109.TabIndex = 389
    Me.SwPanel109.ZColumnName = ""
    Me.SwPanel109.ZPanelType = Melralin.Solutions.swWindowControls.swPanel.PanelTypes.RadioPanel
    Me.SwRadioButton366.BackColor = System.Drawing.Color.Transparent
    Me.SwRadioButton366.Location = New System.Drawing.Point(0, 0)
    Me.SwRadioButton366.Name = "SwRadioButton366"
    Me.SwRadioButton366.Size = New System.Drawing.Size(80, 24)
    Me.SwRadioButton366.TabIndex = 12
    Me.SwRadioButton366.Text = "Left"
    Me.SwRadioButton366.UseVisualStyleBackColor = False
    Me.SwRadioButton366.ZCheckedColor = 0
    Me.SwRadioButton366.ZColumnName = "mftshobic"
    Me.SwRadioButton366.ZControlId = 0
    Me.SwRadioButton366.ZDatabaseValue = Nothing
    Me.SwRadioButton366.ZFamily = 1
    Me.SwRadioButton366.ZIsKey = False
    Me.SwRadioButton366.ZSaveValue = Nothing
    Me.SwRadioButton366.ZTableName = Nothing
    Me.SwRadioButton367.BackColor = System.Drawing.Color.Transparent
    Me.SwRadioButton367.Location = New System.Drawing.Point(160, 0)
    Me.SwRadioButton367.Name = "SwRadioButton367"
    Me.SwRadioButton367.Size = New System.Drawing.Size(64, 24)
    Me.SwRadioButton367.TabIndex = 14
    Me.SwRadioButton367.Text = "Both"
    Me.SwRadioButton367.UseVisualStyleBackColor = False
    Me.SwRadioButton367.ZCheckedColor = 0
    Me.SwRadioButton367.ZColumnName = "mftshobic"
    Me.SwRadioButton367.ZControlId = 0
    Me.SwRadioButton367.ZDatabaseValue = Nothing
    Me.SwRadioButton367.ZFamily = 0
    Me.SwRadioButton367.ZIsKey = False
    Me.SwRadioButton367.ZSaveValue = Nothing
    Me.SwRadioButton367.ZTableName = Nothing
    Me.SwRadioButton368.BackColor = System.Drawing.Color.Transparent
    Me.SwRadioButton368.Location = New System.Drawing.Point(80, 0)
    Me.SwRadioButton368.Name = "SwRadioButton368"
    Me.SwRadioButton368.Size = New System.Drawing.Size(80, 24)
    Me.SwRadioButton368.TabIndex = 13
    Me.SwRadioButton368.Text = "Right"
    Me.SwRadioButton368.UseVisualStyleBackColor = False
    Me.SwRadioButton368.ZCheckedColor = 0
    Me.SwRadioButton368.ZColumnName = "mftshobic"
    Me.SwRadioButton368.ZControlId = 0
    Me.SwRadioButton368.ZDatabaseValue = Nothing
    Me.SwRadioButton368.ZFamily = 0
    Me.SwRadioButton368.ZIsKey = False
    Me.SwRadioButton368.ZSaveValue = Nothing
    Me.SwRadioButton368.ZTableName = Nothing
    Me.SwPanel110.BackColor = System.Drawing.Color.Transparent
    Me.SwPanel110.Controls.Add(Me.SwRadioButton369)
    Me.SwPanel110.Controls.Add(Me.SwRadioButton370)
    Me.SwPanel110.Controls.Add(Me.SwRadioButton371)
    Me.SwPanel110.Location = New System.Drawing.Point(198, 123)
    Me.SwPanel110.Name = "SwPanel110"
    Me.SwPanel110.Size = New System.Drawing.Size(224, 24)
    Me.SwPanel110.TabIndex = 386
    Me.SwPanel110.ZColumnName = ""
    Me.SwPanel110.ZPanelType = Melralin.Solutions.swWindowControls.swPanel.PanelTypes.RadioPanel
    Me.SwRadioButton369.BackColor = System.Drawing.Color.Transparent
    Me.SwRadioButton369.Location = New System.Drawing.Point(0, 0)
    Me.SwRadioButton369.Name = "SwRadioButton369"
    Me.SwRadioButton369.Size = New System.Drawing.Size(80, 24)
    Me.SwRadioButton369.TabIndex = 12
    Me.SwRadioButton369.Text = "Left"
    Me.SwRadioButton369.UseVisualStyleBackColor = False
    Me.SwRadioButton369.ZCheckedColor = 0
    Me.SwRadioButton369.ZColumnName = "mftshoinf"
    Me.SwRadioButton369.ZControlId = 0
    Me.SwRadioButton369.ZDatabaseValue = Nothing
    Me.SwRadioButton369.ZFamily = 1
    Me.SwRadioButton369.ZIsKey = False
    Me.SwRadioButton369.ZSaveValue = Nothing
    Me.SwRadioButton369.ZTableName = Nothing
    Me.SwRadioButton370.BackColor = System.Drawing.Color.Transparent
    Me.SwRadioButton370.Location = New System.Drawing.Point(160, 0)
    Me.SwRadioButton370.Name = "SwRadioButton370"
    Me.SwRadioButton370.Size = New System.Drawing.Size(64, 24)
    Me.SwRadioButton370.TabIndex = 14
    Me.SwRadioButton370.Text = "Both"
    Me.SwRadioButton370.UseVisualStyleBackColor = False
    Me.SwRadioButton370.ZCheckedColor = 0
    Me.SwRadioButton370.ZColumnName = "mftshoinf"
    Me.SwRadioButton370.ZControlId = 0
    Me.SwRadioButton370.ZDatabaseValue = Nothing
    Me.SwRadioButton370.ZFamily = 0
    Me.SwRadioButton370.ZIsKey = False
    Me.SwRadioButton370.ZSaveValue = Nothing
    Me.SwRadioButton370.ZTableName = Nothing
    Me.SwRadioButton371.BackColor = System.Drawing.Color.Transparent
    Me.SwRadioButton371.Location = New System.Drawing.Point(80, 0)
    Me.SwRadioButton371.Name = "SwRadioButton371"
    Me.SwRadioButton371.Size = New System.Drawing.Size(80, 24)
    Me.SwRadioButton371.TabIndex = 13
    Me.SwRadioButton371.Text = "Right"
    Me.SwRadioButton371.UseVisualStyleBackColor = False
    Me.SwRadioButton371.ZCheckedColor = 0
    Me.SwRadioButton371.ZColumnName = "mftshoinf"
    Me.SwRadioButton371.ZControlId = 0
    Me.SwRadioButton371.ZDatabaseValue = Nothing
    Me.SwRadioButton371.ZFamily = 0
    Me.SwRadioButton371.ZIsKey = False
    Me.SwRadioButton371.ZSaveValue = Nothing
    Me.SwRadioButton371.ZTableName = Nothing
    Me.SwPanel111.BackColor = System.Drawing.Color.Transparent
    Me.SwPanel111.Controls.Add(Me.SwRadioButton372)
    Me.SwPanel111.Controls.Add(Me.SwRadioButton373)
    Me.SwPanel111.Controls.Add(Me.SwRadioButton374)
    Me.SwPanel111.Location = New System.Drawing.Point(198, 91)
    Me.SwPanel111.Name = "SwPanel111"
    Me.SwPanel111.Size = New System.Drawing.Size(224, 24)
    Me.SwPanel111.TabIndex = 385
    Me.SwPanel111.ZColumnName = ""
    Me.SwPanel111.ZPanelType = Melralin.Solutions.swWindowControls.swPanel.PanelTypes.RadioPanel
    Me.SwRadioButton372.BackColor = System.Drawing.Color.Transparent
    Me.SwRadioButton372.Location = New System.Drawing.Point(0, 0)
    Me.SwRadioButton372.Name = "SwRadioButton372"
    Me.SwRadioButton372.Size = New System.Drawing.Size(80, 24)
    Me.SwRadioButton372.TabIndex = 12
    Me.SwRadioButton372.Text = "Left"
    Me.SwRadioButton372.UseVisualStyleBackColor = False
    Me.SwRadioButton372.ZCheckedColor = 0
    Me.SwRadioButton372.ZColumnName = "mftshosup"
    Me.SwRadioButton372.ZControlId = 0
    Me.SwRadioButton372.ZDatabaseValue = Nothing
    Me.SwRadioButton372.ZFamily = 1
    Me.SwRadioButton372.ZIsKey = False
    Me.SwRadioButton372.ZSaveValue = Nothing
    Me.SwRadioButton372.ZTableName = Nothing
    Me.SwRadioButton373.BackColor = System.Drawing.Color.Transparent
    Me.SwRadioButton373.Location = New System.Drawing.Point(160, 0)
    Me.SwRadioButton373.Name = "SwRadioButton373"
    Me.SwRadioButton373.Size = New System.Drawing.Size(64, 24)
    Me.SwRadioButton373.TabIndex = 14
    Me.SwRadioButton373.Text = "Both"
    Me.SwRadioButton373.UseVisualStyleBackColor = False
    Me.SwRadioButton373.ZCheckedColor = 0
    Me.SwRadioButton373.ZColumnName = "mftshosup"
    Me.SwRadioButton373.ZControlId = 0
    Me.SwRadioButton373.ZDatabaseValue = Nothing
    Me.SwRadioButton373.ZFamily = 0
    Me.SwRadioButton373.ZIsKey = False
    Me.SwRadioButton373.ZSaveValue = Nothing
    Me.SwRadioButton373.ZTableName = Nothing
    Me.SwRadioButton374.BackColor = System.Drawing.Color.Transparent
    Me.SwRadioButton374.Location = New System.Drawing.Point(80, 0)
    Me.SwRadioButton374.Name = "SwRadioButton374"
    Me.SwRadioButton374.Size = New System.Drawing.Size(80, 24)
    Me.SwRadioButton374.TabIndex = 13
    Me.SwRadioButton374.Text = "Right"
    Me.SwRadioButton374.UseVisualStyleBackColor = False
    Me.SwRadioButton374.ZCheckedColor = 0
    Me.SwRadioButton374.ZColumnName = "mftshosup"
    Me.SwRadioButton374.ZControlId = 0
    Me.SwRadioButton374.ZDatabaseValue = Nothing
    Me.SwRadioButton374.ZFamily = 0
    Me.SwRadioButton374.ZIsKey = False
    Me.SwRadioButton374.ZSaveValue = Nothing
    Me.SwRadioButton374.ZTableName = Nothing
    Me.SwPanel112.BackColor = System.Drawing.Color.Transparent
    Me.SwPanel112.Controls.Add(Me.SwRadioButton375)
    Me.SwPanel112.Controls.Add(Me.SwRadioButton376)
    Me.SwPanel112.Controls.Add(Me.SwRadioButton377)
    Me.SwPanel112.Location = New System.Drawing.Point(198, 27)
    Me.SwPanel112.Name = "SwPanel112"
    Me.SwPanel112.Size = New System.Drawing.Size(224, 24)
    Me.SwPanel112.TabIndex = 384
    Me.SwPanel112.ZColumnName = ""
    Me.SwPanel112.ZPanelType = Melralin.Solutions.swWindowControls.swPanel.PanelTypes.RadioPanel
    Me.SwRadioButton375.BackColor = System.Drawing.Color.Transparent
    Me.SwRadioButton375.Location = New System.Drawing.Point(0, 0)
    Me.SwRadioButton375.Name = "SwRadioButton375"
    Me.SwRadioButton375.Size = New System.Drawing.Size(80, 24)
    Me.SwRadioButton375.TabIndex = 12
    Me.SwRadioButton375.Text = "Left"
    Me.SwRadioButton375.UseVisualStyleBackColor = False
    Me.SwRadioButton375.ZCheckedColor = 0
    Me.SwRadioButton375.ZColumnName = "mftshoter"
    Me.SwRadioButton375.ZControlId = 0
    Me.SwRadioButton375.ZDatabaseValue = Nothing
    Me.SwRadioButton375.ZFamily = 1
    Me.SwRadioButton375.ZIsKey = False
    Me.SwRadioButton375.ZSaveValue = Nothing
    Me.SwRadioButton375.ZTableName = Nothing
    Me.SwRadioButton376.BackColor = System.Drawing.Color.Transparent
    Me.SwRadioButton376.Location = New System.Drawing.Point(160, 0)
    Me.SwRadioButton376.Name = "SwRadioButton376"
    Me.SwRadioButton376.Size = New System.Drawing.Size(64, 24)
    Me.SwRadioButton376.TabIndex = 14
    Me.SwRadioButton376.Text = "Both"
    Me.SwRadioButton376.UseVisualStyleBackColor = False
    Me.SwRadioButton376.ZCheckedColor = 0
    Me.SwRadioButton376.ZColumnName = "mftshoter"
    Me.SwRadioButton376.ZControlId = 0
    Me.SwRadioButton376.ZDatabaseValue = Nothing
    Me.SwRadioButton376.ZFamily = 0
    Me.SwRadioButton376.ZIsKey = False
    Me.SwRadioButton376.ZSaveValue = Nothing
    Me.SwRadioButton376.ZTableName = Nothing
    Me.SwRadioButton377.BackColor = System.Drawing.Color.Transparent
    Me.SwRadioButton377.Location = New System.Drawing.Point(80, 0)
    Me.SwRadioButton377.Name = "SwRadioButton377"
    Me.SwRadioButton377.Size = New System.Drawing.Size(80, 24)
    Me.SwRadioButton377.TabIndex = 13
    Me.SwRadioButton377.Text = "Right"
    Me.SwRadioButton377.UseVisualStyleBackColor = False
    Me.SwRadioButton377.ZCheckedColor = 0
    Me.SwRadioButton377.ZColumnName = "mftshoter"
    Me.SwRadioButton377.ZControlId = 0
    Me.SwRadioButton377.ZDatabaseValue = Nothing
    Me.SwRadioButton377.ZFamily = 0
    Me.SwRadioButton377.ZIsKey = False
    Me.SwRadioButton377.ZSaveValue = Nothing
    Me.SwRadioButton377.ZTableName = Nothing
    Me.SwPanel113.BackColor = System.Drawing.Color.Transparent
    Me.SwPanel113.Controls.Add(Me.SwRadioButton378)
    Me.SwPanel113.Controls.Add(Me.SwRadioButton379)
    Me.SwPanel113.Controls.Add(Me.SwRadioButton380)
    Me.SwPanel113.Location = New System.Drawing.Point(198, 283)
    Me.SwPanel113.Name = "SwPanel113"
    Me.SwPanel113.Size = New System.Drawing.Size(224, 24)
    Me.SwPanel113.TabIndex = 393
    Me.SwPanel113.ZColumnName = ""
    Me.SwPanel113.ZPanelType = Melralin.Solutions.swWindowControls.swPanel.PanelTypes.RadioPanel
    Me.SwRadioButton378.BackColor = System.Drawing.Color.Transparent
    Me.SwRadioButton378.Location = New System.Drawing.Point(0, 0)
    Me.SwRadioButton378.Name = "SwRadioButton378"
    Me.SwRadioButton378.Size = New System.Drawing.Size(80, 24)
    Me.SwRadioButton378.TabIndex = 12
    Me.SwRadioButton378.Text = "Left"
    Me.SwRadioButton378.UseVisualStyleBackColor = False
    Me.SwRadioButton378.ZCheckedColor = 0
    Me.SwRadioButton378.ZColumnName = "mftshopma"
    Me.SwRadioButton378.ZControlId = 0
    Me.SwRadioButton378.ZDatabaseValue = Nothing
    Me.SwRadioButton378.ZFamily = 1
    Me.SwRadioButton378.ZIsKey = False
    Me.SwRadioButton378.ZSaveValue = Nothing
    Me.SwRadioButton378.ZTableName = Nothing
    Me.SwRadioButton379.BackColor = System.Drawing.Color.Transparent
    Me.SwRadioButton379.Location = New System.Drawing.Point(160, 0)
    Me.SwRadioButton379.Name = "SwRadioButton379"
    Me.SwRadioButton379.Size = New System.Drawing.Size(64, 24)
    Me.SwRadioButton379.TabIndex = 14
    Me.SwRadioButton379.Text = "Both"
    Me.SwRadioButton379.UseVisualStyleBackColor = False
    Me.SwRadioButton379.ZCheckedColor = 0
    Me.SwRadioButton379.ZColumnName = "mftshopma"
    Me.SwRadioButton379.ZControlId = 0
    Me.SwRadioButton379.ZDatabaseValue = Nothing
    Me.SwRadioButton379.ZFamily = 0
    Me.SwRadioButton379.ZIsKey = False
    Me.SwRadioButton379.ZSaveValue = Nothing
    Me.SwRadioButton379.ZTableName = Nothing
    Me.SwRadioButton380.BackColor = System.Drawing.Color.Transparent
    Me.SwRadioButton380.Location = New System.Drawing.Point(80, 0)
    Me.SwRadioButton380.Name = "SwRadioButton380"
    Me.SwRadioButton380.Size = New System.Drawing.Size(80, 24)
    Me.SwRadioButton380.TabIndex = 13
    Me.SwRadioButton380.Text = "Right"
    Me.SwRadioButton380.UseVisualStyleBackColor = False
    Me.SwRadioButton380.ZCheckedColor = 0
    Me.SwRadioButton380.ZColumnName = "mftshopma"
    Me.SwRadioButton380.ZControlId = 0
    Me.SwRadioButton380.ZDatabaseValue = Nothing
    Me.SwRadioButton380.ZFamily = 0
    Me.SwRadioButton380.ZIsKey = False
    Me.SwRadioButton380.ZSaveValue = Nothing
    Me.SwRadioButton380.ZTableName = Nothing
    Me.SwLabel174.BackColor = System.Drawing.Color.Transparent
    Me.SwLabel174.Location = New System.Drawing.Point(30, 251)
    Me.SwLabel174.Name = "SwLabel174"
    Me.SwLabel174.Size = New System.Drawing.Size(136, 23)
    Me.SwLabel174.TabIndex = 383
    Me.SwLabel174.Text = "Triceps:"
    Me.SwLabel174.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.SwLabel174.ZControlId = 0
    Me.SwPanel114.BackColor = System.Drawing.Color.Transparent
    Me.SwPanel114.Controls.Add(Me.SwRadioButton381)
    Me.SwPanel114.Controls.Add(Me.SwRadioButton382)
    Me.SwPanel114.Controls.Add(Me.SwRadioButton383)
    Me.SwPanel114.Location = New System.Drawing.Point(198, 315)
    Me.SwPanel114.Name = "SwPanel114"
    Me.SwPanel114.Size = New System.Drawing.Size(224, 24)
    Me.SwPanel114.TabIndex = 391
    Me.SwPanel114.ZColumnName = ""
    Me.SwPanel114.ZPanelType = Melralin.Solutions.swWindowControls.swPanel.PanelTypes.RadioPanel
    Me.SwRadioButton381.BackColor = System.Drawing.Color.Transparent
    Me.SwRadioButton381.Location = New System.Drawing.Point(0, 0)
    Me.SwRadioButton381.Name = "SwRadioButton381"
    Me.SwRadioButton381.Size = New System.Drawing.Size(80, 24)
    Me.SwRadioButton381.TabIndex = 12
    Me.SwRadioButton381.Text = "Left"
    Me.SwRadioButton381.UseVisualStyleBackColor = False
    Me.SwRadioButton381.ZCheckedColor = 0
    Me.SwRadioButton381.ZColumnName = "mftshopmi"
    Me.SwRadioButton381.ZControlId = 0
    Me.SwRadioButton381.ZDatabaseValue = Nothing
    Me.SwRadioButton381.ZFamily = 1
    Me.SwRadioButton381.ZIsKey = False
    Me.SwRadioButton381.ZSaveValue = Nothing
    Me.SwRadioButton381.ZTableName = Nothing
    Me.SwRadioButton382.BackColor = System.Drawing.Color.Transparent
    Me.SwRadioButton382.Location = New System.Drawing.Point(160, 0)
    Me.SwRadioButton382.Name = "SwRadioButton382"
    Me.SwRadioButton382.Size = New System.Drawing.Size(64, 24)
    Me.SwRadioButton382.TabIndex = 14
    Me.SwRadioButton382.Text = "Both"
    Me.SwRadioButton382.UseVisualStyleBackColor = False
    Me.SwRadioButton382.ZCheckedColor = 0
    Me.SwRadioButton382.ZColumnName = "mftshopmi"
    Me.SwRadioButton382.ZControlId = 0
    Me.SwRadioButton382.ZDatabaseValue = Nothing
    Me.SwRadioButton382.ZFamily = 0
    Me.SwRadioButton382.ZIsKey = False
    Me.SwRadioButton382.ZSaveValue = Nothing
    Me.SwRadioButton382.ZTableName = Nothing
    Me.SwRadioButton383.BackColor = System.Drawing.Color.Transparent
    Me.SwRadioButton383.Location = New System.Drawing.Point(80, 0)
    Me.SwRadioButton383.Name = "SwRadioButton383"
    Me.SwRadioButton383.Size = New System.Drawing.Size(80, 24)
    Me.SwRadioButton383.TabIndex = 13
    Me.SwRadioButton383.Text = "Right"
    Me.SwRadioButton383.UseVisualStyleBackColor = False
    Me.SwRadioButton383.ZCheckedColor = 0
    Me.SwRadioButton383.ZColumnName = "mftshopmi"
    Me.SwRadioButton383.ZControlId = 0
    Me.SwRadioButton383.ZDatabaseValue = Nothing
    Me.SwRadioButton383.ZFamily = 0
    Me.SwRadioButton383.ZIsKey = False
    Me.SwRadioButton383.ZSaveValue = Nothing
    Me.SwRadioButton383.ZTableName = Nothing
    Me.SwLabel175.BackColor = System.Drawing.Color.Transparent
    Me.SwLabel175.Location = New System.Drawing.Point(30, 315)
    Me.SwLabel175.Name = "SwLabel175"
    Me.SwLabel175.Size = New System.Drawing.Size(128, 23)
    Me.SwLabel175.TabIndex = 382
    Me.SwLabel175.Text = "Pectoralis Minor:"
    Me.SwLabel175.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.SwLabel175.ZControlId = 0
    Me.SwLabel153.BackColor = System.Drawing.Color.Transparent
    Me.SwLabel153.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.SwLabel153.ForeColor = System.Drawing.Color.RoyalBlue
    Me.SwLabel153.Location = New System.Drawing.Point(6, 3)
    Me.SwLabel153.Name = "SwLabel153"
    Me.SwLabel153.Size = New System.Drawing.Size(200, 24)
    Me.SwLabel153.TabIndex = 353
    Me.SwLabel153.Text = "Myofascial Trigger Point"
    Me.SwLabel153.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.SwLabel153.ZControlId = 0
    Me.TabPage4.Controls.Add(Me.SwTextBox3)
    Me.TabPage4.Controls.Add(Me.SwCheckBox124)
    Me.TabPage4.Controls.Add(Me.SwCheckBox125)
    Me.TabPage4.Controls.Add(Me.SwCheckBox115)
    Me.TabPage4.Controls.Add(Me.SwCheckBox123)
    Me.TabPage4.Controls.Add(Me.SwCheckBox113)
    Me.TabPage4.Controls.Add(Me.SwCheckBox114)
    Me.TabPage4.Controls.Add(Me.SwCycleButton58)
    Me.TabPage4.Controls.Add(Me.SwCycleButton60)
    Me.TabPage4.Controls.Add(Me.SwPanel93)
    Me.TabPage4.Controls.Add(Me.SwPanel94)
    Me.TabPage4.Controls.Add(Me.SwLabel149)
    Me.TabPage4.Controls.Add(Me.SwLabel150)
    Me.TabPage4.Controls.Add(Me.SwLabel151)
    Me.TabPage4.Controls.Add(Me.SwCycleButton32)
    Me.TabPage4.Controls.Add(Me.SwCycleButton34)
    Me.TabPage4.Controls.Add(Me.SwCycleButton59)
    Me.TabPage4.Controls.Add(Me.SwCycleButton61)
    Me.TabPage4.Controls.Add(Me.SwCycleButton63)
    Me.TabPage4.Controls.Add(Me.SwCycleButton65)
    Me.TabPage4.Controls.Add(Me.SwCheckBox31)
    Me.TabPage4.Controls.Add(Me.SwPanel75)
    Me.TabPage4.Controls.Add(Me.SwLabel118)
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
    Me.TabPage4.TabIndex = 7
    Me.TabPage4.Text = "Elbow"
    Me.SwTextBox3.BackColor = System.Drawing.Color.PapayaWhip
    Me.SwTextBox3.EnableSpellChecking = False
    Me.SwTextBox3.Location = New System.Drawing.Point(104, 405)
    Me.SwTextBox3.MaxLength = 2000
    Me.SwTextBox3.Multiline = True
    Me.SwTextBox3.Name = "SwTextBox3"
    Me.SwTextBox3.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
    Me.SwTextBox3.Size = New System.Drawing.Size(432, 48)
    Me.SwTextBox3.TabIndex = 208
    Me.SwTextBox3.Z_Val_FieldReference = Nothing
    Me.SwTextBox3.Z_Val_MaskEdit = ""
    Me.SwTextBox3.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
    Me.SwTextBox3.Z_Val_Required = False
    Me.SwTextBox3.Z_Val_ShowErrorIcon = False
    Me.SwTextBox3.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
    Me.SwTextBox3.Z_Val_ValidText = Nothing
    Me.SwTextBox3.ZColumnName = "swellelbar"
    Me.SwTextBox3.ZControlId = 0
    Me.SwTextBox3.ZDataType = Nothing
    Me.SwTextBox3.ZIsKey = False
    Me.SwTextBox3.ZNotesMiscKey = False
    Me.SwTextBox3.ZScreenPartId = 15
    Me.SwTextBox3.ZTableName = Nothing
    Me.SwCheckBox124.BackColor = System.Drawing.Color.Transparent
    Me.SwCheckBox124.ForeColor = System.Drawing.Color.LimeGreen
    Me.SwCheckBox124.Location = New System.Drawing.Point(346, 244)
    Me.SwCheckBox124.Name = "SwCheckBox124"
    Me.SwCheckBox124.Size = New System.Drawing.Size(112, 24)
    Me.SwCheckBox124.TabIndex = 401
    Me.SwCheckBox124.Text = "WNL Right"
    Me.SwCheckBox124.UseVisualStyleBackColor = False
    Me.SwCheckBox124.ZCheckedColor = 0
    Me.SwCheckBox124.ZColumnName = "mftelbwnl_r"
    Me.SwCheckBox124.ZControlId = 0
    Me.SwCheckBox124.ZDatabaseValue = Nothing
    Me.SwCheckBox124.ZIsKey = False
    Me.SwCheckBox124.ZSaveValue = "Y"
    Me.SwCheckBox124.ZTableName = Nothing
    Me.SwCheckBox125.BackColor = System.Drawing.Color.Transparent
    Me.SwCheckBox125.ForeColor = System.Drawing.Color.LimeGreen
    Me.SwCheckBox125.Location = New System.Drawing.Point(200, 244)
    Me.SwCheckBox125.Name = "SwCheckBox125"
    Me.SwCheckBox125.Size = New System.Drawing.Size(127, 24)
    Me.SwCheckBox125.TabIndex = 400
    Me.SwCheckBox125.Text = "WNL Left"
    Me.SwCheckBox125.UseVisualStyleBackColor = False
    Me.SwCheckBox125.ZCheckedColor = 0
    Me.SwCheckBox125.ZColumnName = "mftelbwnl_l"
    Me.SwCheckBox125.ZControlId = 0
    Me.SwCheckBox125.ZDatabaseValue = Nothing
    Me.SwCheckBox125.ZIsKey = False
    Me.SwCheckBox125.ZSaveValue = "Y"
    Me.SwCheckBox125.ZTableName = Nothing
    Me.SwCheckBox115.BackColor = System.Drawing.Color.Transparent
    Me.SwCheckBox115.ForeColor = System.Drawing.Color.LimeGreen
    Me.SwCheckBox115.Location = New System.Drawing.Point(346, 160)
    Me.SwCheckBox115.Name = "SwCheckBox115"
    Me.SwCheckBox115.Size = New System.Drawing.Size(112, 24)
    Me.SwCheckBox115.TabIndex = 399
    Me.SwCheckBox115.Text = "WNL Right"
    Me.SwCheckBox115.UseVisualStyleBackColor = False
    Me.SwCheckBox115.ZCheckedColor = 0
    Me.SwCheckBox115.ZColumnName = "imtelbwnl_r"
    Me.SwCheckBox115.ZControlId = 0
    Me.SwCheckBox115.ZDatabaseValue = Nothing
    Me.SwCheckBox115.ZIsKey = False
    Me.SwCheckBox115.ZSaveValue = "Y"
    Me.SwCheckBox115.ZTableName = Nothing
    Me.SwCheckBox123.BackColor = System.Drawing.Color.Transparent
    Me.SwCheckBox123.ForeColor = System.Drawing.Color.LimeGreen
    Me.SwCheckBox123.Location = New System.Drawing.Point(200, 160)
    Me.SwCheckBox123.Name = "SwCheckBox123"
    Me.SwCheckBox123.Size = New System.Drawing.Size(127, 24)
    Me.SwCheckBox123.TabIndex = 398
    Me.SwCheckBox123.Text = "WNL Left"
    Me.SwCheckBox123.UseVisualStyleBackColor = False
    Me.SwCheckBox123.ZCheckedColor = 0
    Me.SwCheckBox123.ZColumnName = "imtelbwnl_l"
    Me.SwCheckBox123.ZControlId = 0
    Me.SwCheckBox123.ZDatabaseValue = Nothing
    Me.SwCheckBox123.ZIsKey = False
    Me.SwCheckBox123.ZSaveValue = "Y"
    Me.SwCheckBox123.ZTableName = Nothing
    Me.SwCheckBox113.BackColor = System.Drawing.Color.Transparent
    Me.SwCheckBox113.ForeColor = System.Drawing.Color.LimeGreen
    Me.SwCheckBox113.Location = New System.Drawing.Point(346, 8)
    Me.SwCheckBox113.Name = "SwCheckBox113"
    Me.SwCheckBox113.Size = New System.Drawing.Size(112, 24)
    Me.SwCheckBox113.TabIndex = 397
    Me.SwCheckBox113.Text = "WNL Right"
    Me.SwCheckBox113.UseVisualStyleBackColor = False
    Me.SwCheckBox113.ZCheckedColor = 0
    Me.SwCheckBox113.ZColumnName = "tenelbwnl_r"
    Me.SwCheckBox113.ZControlId = 0
    Me.SwCheckBox113.ZDatabaseValue = Nothing
    Me.SwCheckBox113.ZIsKey = False
    Me.SwCheckBox113.ZSaveValue = "Y"
    Me.SwCheckBox113.ZTableName = Nothing
    Me.SwCheckBox114.BackColor = System.Drawing.Color.Transparent
    Me.SwCheckBox114.ForeColor = System.Drawing.Color.LimeGreen
    Me.SwCheckBox114.Location = New System.Drawing.Point(200, 8)
    Me.SwCheckBox114.Name = "SwCheckBox114"
    Me.SwCheckBox114.Size = New System.Drawing.Size(127, 24)
    Me.SwCheckBox114.TabIndex = 396
    Me.SwCheckBox114.Text = "WNL Left"
    Me.SwCheckBox114.UseVisualStyleBackColor = False
    Me.SwCheckBox114.ZCheckedColor = 0
    Me.SwCheckBox114.ZColumnName = "tenelbwnl_l"
    Me.SwCheckBox114.ZControlId = 0
    Me.SwCheckBox114.ZDatabaseValue = Nothing
    Me.SwCheckBox114.ZIsKey = False
    Me.SwCheckBox114.ZSaveValue = "Y"
    Me.SwCheckBox114.ZTableName = Nothing
    Me.SwCycleButton58.ButtonType = 2
    Me.SwCycleButton58.Location = New System.Drawing.Point(448, 299)
    Me.SwCycleButton58.Name = "SwCycleButton58"
    Me.SwCycleButton58.Size = New System.Drawing.Size(170, 23)
    Me.SwCycleButton58.TabIndex = 358
    Me.SwCycleButton58.Text = "Severity?"
    Me.SwCycleButton58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.SwCycleButton58.ZColumnName = "mftelbflxm_det"
    Me.SwCycleButton58.ZDatabaseValue = ""
    Me.SwCycleButton60.ButtonType = 2
    Me.SwCycleButton60.Location = New System.Drawing.Point(448, 267)
    Me.SwCycleButton60.Name = "SwCycleButton60"
    Me.SwCycleButton60.Size = New System.Drawing.Size(170, 23)
    Me.SwCycleButton60.TabIndex = 357
    Me.SwCycleButton60.Text = "Severity?"
    Me.SwCycleButton60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.SwCycleButton60.ZColumnName = "mftelbextm_det"
    Me.SwCycleButton60.ZDatabaseValue = ""
    Me.SwPanel93.BackColor = System.Drawing.Color.Transparent
    Me.SwPanel93.Controls.Add(Me.SwRadioButton318)
    Me.SwPanel93.Controls.Add(Me.SwRadioButton319)
    Me.SwPanel93.Controls.Add(Me.SwRadioButton320)
    Me.SwPanel93.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.SwPanel93.Location = New System.Drawing.Point(200, 299)
    Me.SwPanel93.Name = "SwPanel93"
    Me.SwPanel93.Size = New System.Drawing.Size(224, 24)
    Me.SwPanel93.TabIndex = 356
    Me.SwPanel93.ZColumnName = ""
    Me.SwPanel93.ZPanelType = Melralin.Solutions.swWindowControls.swPanel.PanelTypes.RadioPanel
    Me.SwRadioButton318.BackColor = System.Drawing.Color.Transparent
    Me.SwRadioButton318.Location = New System.Drawing.Point(0, 0)
    Me.SwRadioButton318.Name = "SwRadioButton318"
    Me.SwRadioButton318.Size = New System.Drawing.Size(80, 24)
    Me.SwRadioButton318.TabIndex = 12
    Me.SwRadioButton318.Text = "Left"
    Me.SwRadioButton318.UseVisualStyleBackColor = False
    Me.SwRadioButton318.ZCheckedColor = 0
    Me.SwRadioButton318.ZColumnName = "mftelbflxm"
    Me.SwRadioButton318.ZControlId = 0
    Me.SwRadioButton318.ZDatabaseValue = Nothing
    Me.SwRadioButton318.ZFamily = 1
    Me.SwRadioButton318.ZIsKey = False
    Me.SwRadioButton318.ZSaveValue = Nothing
    Me.SwRadioButton318.ZTableName = Nothing
    Me.SwRadioButton319.BackColor = System.Drawing.Color.Transparent
    Me.SwRadioButton319.Location = New System.Drawing.Point(160, 0)
    Me.SwRadioButton319.Name = "SwRadioButton319"
    Me.SwRadioButton319.Size = New System.Drawing.Size(64, 24)
    Me.SwRadioButton319.TabIndex = 14
    Me.SwRadioButton319.Text = "Both"
    Me.SwRadioButton319.UseVisualStyleBackColor = False
    Me.SwRadioButton319.ZCheckedColor = 0
    Me.SwRadioButton319.ZColumnName = "mftelbflxm"
    Me.SwRadioButton319.ZControlId = 0
    Me.SwRadioButton319.ZDatabaseValue = Nothing
    Me.SwRadioButton319.ZFamily = 0
    Me.SwRadioButton319.ZIsKey = False
    Me.SwRadioButton319.ZSaveValue = Nothing
    Me.SwRadioButton319.ZTableName = Nothing
    Me.SwRadioButton320.BackColor = System.Drawing.Color.Transparent
    Me.SwRadioButton320.Location = New System.Drawing.Point(80, 0)
    Me.SwRadioButton320.Name = "SwRadioButton320"
    Me.SwRadioButton320.Size = New System.Drawing.Size(80, 24)
    Me.SwRadioButton320.TabIndex = 13
    Me.SwRadioButton320.Text = "Right"
    Me.SwRadioButton320.UseVisualStyleBackColor = False
    Me.SwRadioButton320.ZCheckedColor = 0
    Me.SwRadioButton320.ZColumnName = "mftelbflxm"
    Me.SwRadioButton320.ZControlId = 0
    Me.SwRadioButton320.ZDatabaseValue = Nothing
    Me.SwRadioButton320.ZFamily = 0
    Me.SwRadioButton320.ZIsKey = False
    Me.SwRadioButton320.ZSaveValue = Nothing
    Me.SwRadioButton320.ZTableName = Nothing
    Me.SwPanel94.BackColor = System.Drawing.Color.Transparent
    Me.SwPanel94.Controls.Add(Me.SwRadioButton321)
    Me.SwPanel94.Controls.Add(Me.SwRadioButton322)
    Me.SwPanel94.Controls.Add(Me.SwRadioButton323)
    Me.SwPanel94.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.SwPanel94.Location = New System.Drawing.Point(200, 267)
    Me.SwPanel94.Name = "SwPanel94"
  End Sub

#End Region 

  
End Class
