Partial Public Class SOAPSubjective
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.Panel15.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.tpSubjective.SuspendLayout()
        Me.SwPanel6.SuspendLayout()
        Me.SwPanel7.SuspendLayout()
        Me.pnlComments.SuspendLayout()
        Me.pnlOptions1.SuspendLayout()
        CType(Me.SwButtonDetails8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SwButtonDetails7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SwButtonDetails6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SwButtonDetails5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SwButtonDetails4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SwButtonDetails3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SwButtonDetails2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SwButtonDetails1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOptions2.SuspendLayout()
        CType(Me.SwButtonDetails9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SwButtonDetails10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SwButtonDetails11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SwButtonDetails12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SwButtonDetails13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SwButtonDetails14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SwButtonDetails15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SwButtonDetails16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SwPanel2.SuspendLayout()
        Me.SwPanel1.SuspendLayout()
        Me.pnlOverallPain.SuspendLayout()
        Me.tpNewSubjective.SuspendLayout()
        CType(Me.XpPanelGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XpPanelGroup1.SuspendLayout()
        Me.XpComplaint50.SuspendLayout()
        CType(Me.ItemLayoutPanel50, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemLayoutPanel50.SuspendLayout()
        Me.pnlP50.SuspendLayout()
        Me.pnlF50.SuspendLayout()
        Me.XpComplaint49.SuspendLayout()
        CType(Me.ItemLayoutPanel49, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemLayoutPanel49.SuspendLayout()
        Me.pnlP49.SuspendLayout()
        Me.pnlF49.SuspendLayout()
        Me.XpComplaint48.SuspendLayout()
        CType(Me.ItemLayoutPanel48, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemLayoutPanel48.SuspendLayout()
        Me.pnlP48.SuspendLayout()
        Me.pnlF48.SuspendLayout()
        Me.XpComplaint47.SuspendLayout()
        CType(Me.ItemLayoutPanel47, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemLayoutPanel47.SuspendLayout()
        Me.pnlP47.SuspendLayout()
        Me.pnlF47.SuspendLayout()
        Me.XpComplaint46.SuspendLayout()
        CType(Me.ItemLayoutPanel46, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemLayoutPanel46.SuspendLayout()
        Me.pnlP46.SuspendLayout()
        Me.pnlF46.SuspendLayout()
        Me.XpComplaint45.SuspendLayout()
        CType(Me.ItemLayoutPanel45, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemLayoutPanel45.SuspendLayout()
        Me.pnlP45.SuspendLayout()
        Me.pnlF45.SuspendLayout()
        Me.XpComplaint44.SuspendLayout()
        CType(Me.ItemLayoutPanel44, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemLayoutPanel44.SuspendLayout()
        Me.pnlP44.SuspendLayout()
        Me.pnlF44.SuspendLayout()
        Me.XpComplaint43.SuspendLayout()
        CType(Me.ItemLayoutPanel43, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemLayoutPanel43.SuspendLayout()
        Me.pnlP43.SuspendLayout()
        Me.pnlF43.SuspendLayout()
        Me.XpComplaint42.SuspendLayout()
        CType(Me.ItemLayoutPanel42, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemLayoutPanel42.SuspendLayout()
        Me.pnlP42.SuspendLayout()
        Me.pnlF42.SuspendLayout()
        Me.XpComplaint41.SuspendLayout()
        CType(Me.ItemLayoutPanel41, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemLayoutPanel41.SuspendLayout()
        Me.pnlP41.SuspendLayout()
        Me.pnlF41.SuspendLayout()
        Me.XpComplaint40.SuspendLayout()
        CType(Me.ItemLayoutPanel40, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemLayoutPanel40.SuspendLayout()
        Me.pnlP40.SuspendLayout()
        Me.pnlF40.SuspendLayout()
        Me.XpComplaint39.SuspendLayout()
        CType(Me.ItemLayoutPanel39, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemLayoutPanel39.SuspendLayout()
        Me.pnlP39.SuspendLayout()
        Me.pnlF39.SuspendLayout()
        Me.XpComplaint38.SuspendLayout()
        CType(Me.ItemLayoutPanel38, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemLayoutPanel38.SuspendLayout()
        Me.pnlP38.SuspendLayout()
        Me.pnlF38.SuspendLayout()
        Me.XpComplaint37.SuspendLayout()
        CType(Me.ItemLayoutPanel37, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemLayoutPanel37.SuspendLayout()
        Me.pnlP37.SuspendLayout()
        Me.pnlF37.SuspendLayout()
        Me.XpComplaint36.SuspendLayout()
        CType(Me.ItemLayoutPanel36, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemLayoutPanel36.SuspendLayout()
        Me.pnlP36.SuspendLayout()
        Me.pnlF36.SuspendLayout()
        Me.XpComplaint35.SuspendLayout()
        CType(Me.ItemLayoutPanel35, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemLayoutPanel35.SuspendLayout()
        Me.pnlP35.SuspendLayout()
        Me.pnlF35.SuspendLayout()
        Me.XpComplaint34.SuspendLayout()
        CType(Me.ItemLayoutPanel34, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemLayoutPanel34.SuspendLayout()
        Me.pnlP34.SuspendLayout()
        Me.pnlF34.SuspendLayout()
        Me.XpComplaint33.SuspendLayout()
        CType(Me.ItemLayoutPanel33, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemLayoutPanel33.SuspendLayout()
        Me.pnlP33.SuspendLayout()
        Me.pnlF33.SuspendLayout()
        Me.XpComplaint32.SuspendLayout()
        CType(Me.ItemLayoutPanel32, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemLayoutPanel32.SuspendLayout()
        Me.pnlP32.SuspendLayout()
        Me.pnlF32.SuspendLayout()
        Me.XpComplaint31.SuspendLayout()
        CType(Me.ItemLayoutPanel31, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemLayoutPanel31.SuspendLayout()
        Me.pnlP31.SuspendLayout()
        Me.pnlF31.SuspendLayout()
        Me.XpComplaint30.SuspendLayout()
        CType(Me.ItemLayoutPanel30, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemLayoutPanel30.SuspendLayout()
        Me.pnlP30.SuspendLayout()
        Me.pnlF30.SuspendLayout()
        Me.XpComplaint29.SuspendLayout()
        CType(Me.ItemLayoutPanel29, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemLayoutPanel29.SuspendLayout()
        Me.pnlP29.SuspendLayout()
        Me.pnlF29.SuspendLayout()
        Me.XpComplaint28.SuspendLayout()
        CType(Me.ItemLayoutPanel28, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemLayoutPanel28.SuspendLayout()
        Me.pnlP28.SuspendLayout()
        Me.pnlF28.SuspendLayout()
        Me.XpComplaint27.SuspendLayout()
        CType(Me.ItemLayoutPanel27, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemLayoutPanel27.SuspendLayout()
        Me.pnlP27.SuspendLayout()
        Me.pnlF27.SuspendLayout()
        Me.XpComplaint26.SuspendLayout()
        CType(Me.ItemLayoutPanel26, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemLayoutPanel26.SuspendLayout()
        Me.pnlP26.SuspendLayout()
        Me.pnlF26.SuspendLayout()
        Me.XpComplaint25.SuspendLayout()
        CType(Me.ItemLayoutPanel22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemLayoutPanel22.SuspendLayout()
        Me.pnlP25.SuspendLayout()
        Me.pnlF25.SuspendLayout()
        Me.XpComplaint24.SuspendLayout()
        CType(Me.ItemLayoutPanel23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemLayoutPanel23.SuspendLayout()
        Me.pnlP24.SuspendLayout()
        Me.pnlF24.SuspendLayout()
        Me.XpComplaint23.SuspendLayout()
        CType(Me.ItemLayoutPanel24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemLayoutPanel24.SuspendLayout()
        Me.pnlP23.SuspendLayout()
        Me.pnlF23.SuspendLayout()
        Me.XpComplaint22.SuspendLayout()
        CType(Me.ItemLayoutPanel25, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemLayoutPanel25.SuspendLayout()
        Me.pnlP22.SuspendLayout()
        Me.pnlF22.SuspendLayout()
        Me.XpComplaint21.SuspendLayout()
        CType(Me.ItemLayoutPanel21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemLayoutPanel21.SuspendLayout()
        Me.pnlP21.SuspendLayout()
        Me.pnlF21.SuspendLayout()
        Me.XpComplaint20.SuspendLayout()
        CType(Me.ItemLayoutPanel12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemLayoutPanel12.SuspendLayout()
        Me.pnlP20.SuspendLayout()
        Me.pnlF20.SuspendLayout()
        Me.XpComplaint19.SuspendLayout()
        CType(Me.ItemLayoutPanel13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemLayoutPanel13.SuspendLayout()
        Me.pnlP19.SuspendLayout()
        Me.pnlF19.SuspendLayout()
        Me.XpComplaint18.SuspendLayout()
        CType(Me.ItemLayoutPanel14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemLayoutPanel14.SuspendLayout()
        Me.pnlP18.SuspendLayout()
        Me.pnlF18.SuspendLayout()
        Me.XpComplaint17.SuspendLayout()
        CType(Me.ItemLayoutPanel15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemLayoutPanel15.SuspendLayout()
        Me.pnlP17.SuspendLayout()
        Me.pnlF17.SuspendLayout()
        Me.XpComplaint16.SuspendLayout()
        CType(Me.ItemLayoutPanel16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemLayoutPanel16.SuspendLayout()
        Me.pnlP16.SuspendLayout()
        Me.pnlF16.SuspendLayout()
        Me.XpComplaint15.SuspendLayout()
        CType(Me.ItemLayoutPanel17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemLayoutPanel17.SuspendLayout()
        Me.pnlP15.SuspendLayout()
        Me.pnlF15.SuspendLayout()
        Me.XpComplaint14.SuspendLayout()
        CType(Me.ItemLayoutPanel18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemLayoutPanel18.SuspendLayout()
        Me.pnlP14.SuspendLayout()
        Me.pnlF14.SuspendLayout()
        Me.XpComplaint13.SuspendLayout()
        CType(Me.ItemLayoutPanel20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemLayoutPanel20.SuspendLayout()
        Me.pnlP13.SuspendLayout()
        Me.pnlF13.SuspendLayout()
        Me.XpComplaint12.SuspendLayout()
        CType(Me.ItemLayoutPanel19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemLayoutPanel19.SuspendLayout()
        Me.pnlP12.SuspendLayout()
        Me.pnlF12.SuspendLayout()
        Me.XpComplaint11.SuspendLayout()
        CType(Me.ItemLayoutPanel11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemLayoutPanel11.SuspendLayout()
        Me.pnlP11.SuspendLayout()
        Me.pnlF11.SuspendLayout()
        Me.XpComplaint10.SuspendLayout()
        CType(Me.ItemLayoutPanel10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemLayoutPanel10.SuspendLayout()
        Me.pnlP10.SuspendLayout()
        Me.pnlF10.SuspendLayout()
        Me.XpComplaint9.SuspendLayout()
        CType(Me.ItemLayoutPanel9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemLayoutPanel9.SuspendLayout()
        Me.pnlP9.SuspendLayout()
        Me.pnlF9.SuspendLayout()
        Me.XpComplaint8.SuspendLayout()
        CType(Me.ItemLayoutPanel8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemLayoutPanel8.SuspendLayout()
        Me.pnlP8.SuspendLayout()
        Me.pnlF8.SuspendLayout()
        Me.XpComplaint7.SuspendLayout()
        CType(Me.ItemLayoutPanel7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemLayoutPanel7.SuspendLayout()
        Me.pnlP7.SuspendLayout()
        Me.pnlF7.SuspendLayout()
        Me.XpComplaint6.SuspendLayout()
        CType(Me.ItemLayoutPanel6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemLayoutPanel6.SuspendLayout()
        Me.pnlP6.SuspendLayout()
        Me.pnlF6.SuspendLayout()
        Me.XpComplaint5.SuspendLayout()
        CType(Me.ItemLayoutPanel5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemLayoutPanel5.SuspendLayout()
        Me.pnlP5.SuspendLayout()
        Me.pnlF5.SuspendLayout()
        Me.XpComplaint4.SuspendLayout()
        CType(Me.ItemLayoutPanel4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemLayoutPanel4.SuspendLayout()
        Me.pnlP4.SuspendLayout()
        Me.pnlF4.SuspendLayout()
        Me.XpComplaint3.SuspendLayout()
        CType(Me.ItemLayoutPanel3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemLayoutPanel3.SuspendLayout()
        Me.pnlP3.SuspendLayout()
        Me.pnlF3.SuspendLayout()
        Me.XpComplaint2.SuspendLayout()
        CType(Me.ItemLayoutPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemLayoutPanel2.SuspendLayout()
        Me.pnlP2.SuspendLayout()
        Me.pnlF2.SuspendLayout()
        Me.XpComplaint1.SuspendLayout()
        CType(Me.ItemLayoutPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemLayoutPanel1.SuspendLayout()
        Me.pnlP1.SuspendLayout()
        Me.pnlF1.SuspendLayout()
        Me.SwPanel15.SuspendLayout()
        Me.SwPanel16.SuspendLayout()
        Me.SwPanel20.SuspendLayout()
        Me.SwPanel21.SuspendLayout()
        Me.tpNewCondition.SuspendLayout()
        Me.SwPanel10.SuspendLayout()
        Me.SwPanel9.SuspendLayout()
        Me.SwPanel8.SuspendLayout()
        Me.SwPanel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Transparent
        Me.Panel8.Controls.Add(Me.rbChestWorse)
        Me.Panel8.Controls.Add(Me.SwRadioButton22)
        Me.Panel8.Controls.Add(Me.SwRadioButton21)
        Me.Panel8.Location = New System.Drawing.Point(96, 224)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(232, 32)
        Me.Panel8.TabIndex = 145
        Me.Panel8.ZColumnName = ""
        Me.Panel8.ZPanelType = 1
        '
        'rbChestWorse
        '
        Me.rbChestWorse.BackColor = System.Drawing.Color.Transparent
        Me.rbChestWorse.Location = New System.Drawing.Point(152, 0)
        Me.rbChestWorse.Name = "rbChestWorse"
        Me.rbChestWorse.Size = New System.Drawing.Size(80, 32)
        Me.rbChestWorse.TabIndex = 59
        Me.rbChestWorse.Text = "Worse"
        Me.rbChestWorse.UseVisualStyleBackColor = False
        Me.rbChestWorse.ZCheckedColor = 3
        Me.rbChestWorse.ZColumnName = "Chest"
        Me.rbChestWorse.ZControlId = 0
        Me.rbChestWorse.ZDatabaseValue = "Worse"
        Me.rbChestWorse.ZFamily = 0
        Me.rbChestWorse.ZIsKey = False
        Me.rbChestWorse.ZSaveValue = ""
        Me.rbChestWorse.ZTableName = Nothing
        '
        'SwRadioButton22
        '
        Me.SwRadioButton22.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton22.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton22.Name = "SwRadioButton22"
        Me.SwRadioButton22.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton22.TabIndex = 58
        Me.SwRadioButton22.Text = "Same"
        Me.SwRadioButton22.UseVisualStyleBackColor = False
        Me.SwRadioButton22.ZCheckedColor = 2
        Me.SwRadioButton22.ZColumnName = "Chest"
        Me.SwRadioButton22.ZControlId = 0
        Me.SwRadioButton22.ZDatabaseValue = "Same"
        Me.SwRadioButton22.ZFamily = 0
        Me.SwRadioButton22.ZIsKey = False
        Me.SwRadioButton22.ZSaveValue = ""
        Me.SwRadioButton22.ZTableName = Nothing
        '
        'SwRadioButton21
        '
        Me.SwRadioButton21.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton21.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton21.Name = "SwRadioButton21"
        Me.SwRadioButton21.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton21.TabIndex = 57
        Me.SwRadioButton21.Text = "Better"
        Me.SwRadioButton21.UseVisualStyleBackColor = False
        Me.SwRadioButton21.ZCheckedColor = 1
        Me.SwRadioButton21.ZColumnName = "Chest"
        Me.SwRadioButton21.ZControlId = 0
        Me.SwRadioButton21.ZDatabaseValue = "Better"
        Me.SwRadioButton21.ZFamily = 1
        Me.SwRadioButton21.ZIsKey = False
        Me.SwRadioButton21.ZSaveValue = ""
        Me.SwRadioButton21.ZTableName = Nothing
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Transparent
        Me.Panel7.Controls.Add(Me.rbWristWorse)
        Me.Panel7.Controls.Add(Me.SwRadioButton19)
        Me.Panel7.Controls.Add(Me.SwRadioButton18)
        Me.Panel7.Location = New System.Drawing.Point(96, 192)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(232, 32)
        Me.Panel7.TabIndex = 144
        Me.Panel7.ZColumnName = ""
        Me.Panel7.ZPanelType = 1
        '
        'rbWristWorse
        '
        Me.rbWristWorse.BackColor = System.Drawing.Color.Transparent
        Me.rbWristWorse.Location = New System.Drawing.Point(152, 0)
        Me.rbWristWorse.Name = "rbWristWorse"
        Me.rbWristWorse.Size = New System.Drawing.Size(80, 32)
        Me.rbWristWorse.TabIndex = 55
        Me.rbWristWorse.Text = "Worse"
        Me.rbWristWorse.UseVisualStyleBackColor = False
        Me.rbWristWorse.ZCheckedColor = 3
        Me.rbWristWorse.ZColumnName = "Wrist"
        Me.rbWristWorse.ZControlId = 0
        Me.rbWristWorse.ZDatabaseValue = "Worse"
        Me.rbWristWorse.ZFamily = 0
        Me.rbWristWorse.ZIsKey = False
        Me.rbWristWorse.ZSaveValue = ""
        Me.rbWristWorse.ZTableName = Nothing
        '
        'SwRadioButton19
        '
        Me.SwRadioButton19.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton19.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton19.Name = "SwRadioButton19"
        Me.SwRadioButton19.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton19.TabIndex = 54
        Me.SwRadioButton19.Text = "Same"
        Me.SwRadioButton19.UseVisualStyleBackColor = False
        Me.SwRadioButton19.ZCheckedColor = 2
        Me.SwRadioButton19.ZColumnName = "Wrist"
        Me.SwRadioButton19.ZControlId = 0
        Me.SwRadioButton19.ZDatabaseValue = "Same"
        Me.SwRadioButton19.ZFamily = 0
        Me.SwRadioButton19.ZIsKey = False
        Me.SwRadioButton19.ZSaveValue = ""
        Me.SwRadioButton19.ZTableName = Nothing
        '
        'SwRadioButton18
        '
        Me.SwRadioButton18.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton18.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton18.Name = "SwRadioButton18"
        Me.SwRadioButton18.Size = New System.Drawing.Size(72, 32)
        Me.SwRadioButton18.TabIndex = 53
        Me.SwRadioButton18.Text = "Better"
        Me.SwRadioButton18.UseVisualStyleBackColor = False
        Me.SwRadioButton18.ZCheckedColor = 1
        Me.SwRadioButton18.ZColumnName = "Wrist"
        Me.SwRadioButton18.ZControlId = 0
        Me.SwRadioButton18.ZDatabaseValue = "Better"
        Me.SwRadioButton18.ZFamily = 1
        Me.SwRadioButton18.ZIsKey = False
        Me.SwRadioButton18.ZSaveValue = ""
        Me.SwRadioButton18.ZTableName = Nothing
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Transparent
        Me.Panel6.Controls.Add(Me.rbElbowWorse)
        Me.Panel6.Controls.Add(Me.SwRadioButton16)
        Me.Panel6.Controls.Add(Me.SwRadioButton15)
        Me.Panel6.Location = New System.Drawing.Point(96, 160)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(232, 32)
        Me.Panel6.TabIndex = 143
        Me.Panel6.ZColumnName = ""
        Me.Panel6.ZPanelType = 1
        '
        'rbElbowWorse
        '
        Me.rbElbowWorse.BackColor = System.Drawing.Color.Transparent
        Me.rbElbowWorse.Location = New System.Drawing.Point(152, 0)
        Me.rbElbowWorse.Name = "rbElbowWorse"
        Me.rbElbowWorse.Size = New System.Drawing.Size(80, 32)
        Me.rbElbowWorse.TabIndex = 51
        Me.rbElbowWorse.Text = "Worse"
        Me.rbElbowWorse.UseVisualStyleBackColor = False
        Me.rbElbowWorse.ZCheckedColor = 3
        Me.rbElbowWorse.ZColumnName = "Elbow"
        Me.rbElbowWorse.ZControlId = 0
        Me.rbElbowWorse.ZDatabaseValue = "Worse"
        Me.rbElbowWorse.ZFamily = 0
        Me.rbElbowWorse.ZIsKey = False
        Me.rbElbowWorse.ZSaveValue = ""
        Me.rbElbowWorse.ZTableName = Nothing
        '
        'SwRadioButton16
        '
        Me.SwRadioButton16.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton16.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton16.Name = "SwRadioButton16"
        Me.SwRadioButton16.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton16.TabIndex = 50
        Me.SwRadioButton16.Text = "Same"
        Me.SwRadioButton16.UseVisualStyleBackColor = False
        Me.SwRadioButton16.ZCheckedColor = 2
        Me.SwRadioButton16.ZColumnName = "Elbow"
        Me.SwRadioButton16.ZControlId = 0
        Me.SwRadioButton16.ZDatabaseValue = "Same"
        Me.SwRadioButton16.ZFamily = 0
        Me.SwRadioButton16.ZIsKey = False
        Me.SwRadioButton16.ZSaveValue = ""
        Me.SwRadioButton16.ZTableName = Nothing
        '
        'SwRadioButton15
        '
        Me.SwRadioButton15.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton15.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton15.Name = "SwRadioButton15"
        Me.SwRadioButton15.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton15.TabIndex = 49
        Me.SwRadioButton15.Text = "Better"
        Me.SwRadioButton15.UseVisualStyleBackColor = False
        Me.SwRadioButton15.ZCheckedColor = 1
        Me.SwRadioButton15.ZColumnName = "Elbow"
        Me.SwRadioButton15.ZControlId = 0
        Me.SwRadioButton15.ZDatabaseValue = "Better"
        Me.SwRadioButton15.ZFamily = 1
        Me.SwRadioButton15.ZIsKey = False
        Me.SwRadioButton15.ZSaveValue = ""
        Me.SwRadioButton15.ZTableName = Nothing
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Transparent
        Me.Panel5.Controls.Add(Me.rbArmWorse)
        Me.Panel5.Controls.Add(Me.SwRadioButton13)
        Me.Panel5.Controls.Add(Me.SwRadioButton12)
        Me.Panel5.Location = New System.Drawing.Point(96, 128)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(232, 32)
        Me.Panel5.TabIndex = 142
        Me.Panel5.ZColumnName = ""
        Me.Panel5.ZPanelType = 1
        '
        'rbArmWorse
        '
        Me.rbArmWorse.BackColor = System.Drawing.Color.Transparent
        Me.rbArmWorse.Location = New System.Drawing.Point(152, 0)
        Me.rbArmWorse.Name = "rbArmWorse"
        Me.rbArmWorse.Size = New System.Drawing.Size(80, 32)
        Me.rbArmWorse.TabIndex = 47
        Me.rbArmWorse.Text = "Worse"
        Me.rbArmWorse.UseVisualStyleBackColor = False
        Me.rbArmWorse.ZCheckedColor = 3
        Me.rbArmWorse.ZColumnName = "Arm"
        Me.rbArmWorse.ZControlId = 0
        Me.rbArmWorse.ZDatabaseValue = "Worse"
        Me.rbArmWorse.ZFamily = 0
        Me.rbArmWorse.ZIsKey = False
        Me.rbArmWorse.ZSaveValue = ""
        Me.rbArmWorse.ZTableName = Nothing
        '
        'SwRadioButton13
        '
        Me.SwRadioButton13.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton13.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton13.Name = "SwRadioButton13"
        Me.SwRadioButton13.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton13.TabIndex = 46
        Me.SwRadioButton13.Text = "Same"
        Me.SwRadioButton13.UseVisualStyleBackColor = False
        Me.SwRadioButton13.ZCheckedColor = 2
        Me.SwRadioButton13.ZColumnName = "Arm"
        Me.SwRadioButton13.ZControlId = 0
        Me.SwRadioButton13.ZDatabaseValue = "Same"
        Me.SwRadioButton13.ZFamily = 0
        Me.SwRadioButton13.ZIsKey = False
        Me.SwRadioButton13.ZSaveValue = ""
        Me.SwRadioButton13.ZTableName = Nothing
        '
        'SwRadioButton12
        '
        Me.SwRadioButton12.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton12.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton12.Name = "SwRadioButton12"
        Me.SwRadioButton12.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton12.TabIndex = 45
        Me.SwRadioButton12.Text = "Better"
        Me.SwRadioButton12.UseVisualStyleBackColor = False
        Me.SwRadioButton12.ZCheckedColor = 1
        Me.SwRadioButton12.ZColumnName = "Arm"
        Me.SwRadioButton12.ZControlId = 0
        Me.SwRadioButton12.ZDatabaseValue = "Better"
        Me.SwRadioButton12.ZFamily = 1
        Me.SwRadioButton12.ZIsKey = False
        Me.SwRadioButton12.ZSaveValue = ""
        Me.SwRadioButton12.ZTableName = Nothing
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.Controls.Add(Me.rbShoulderWorse)
        Me.Panel4.Controls.Add(Me.SwRadioButton10)
        Me.Panel4.Controls.Add(Me.SwRadioButton9)
        Me.Panel4.Location = New System.Drawing.Point(96, 96)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(232, 32)
        Me.Panel4.TabIndex = 141
        Me.Panel4.ZColumnName = ""
        Me.Panel4.ZPanelType = 1
        '
        'rbShoulderWorse
        '
        Me.rbShoulderWorse.BackColor = System.Drawing.Color.Transparent
        Me.rbShoulderWorse.Location = New System.Drawing.Point(152, 0)
        Me.rbShoulderWorse.Name = "rbShoulderWorse"
        Me.rbShoulderWorse.Size = New System.Drawing.Size(80, 32)
        Me.rbShoulderWorse.TabIndex = 43
        Me.rbShoulderWorse.Text = "Worse"
        Me.rbShoulderWorse.UseVisualStyleBackColor = False
        Me.rbShoulderWorse.ZCheckedColor = 3
        Me.rbShoulderWorse.ZColumnName = "Shoulder"
        Me.rbShoulderWorse.ZControlId = 0
        Me.rbShoulderWorse.ZDatabaseValue = "Worse"
        Me.rbShoulderWorse.ZFamily = 0
        Me.rbShoulderWorse.ZIsKey = False
        Me.rbShoulderWorse.ZSaveValue = ""
        Me.rbShoulderWorse.ZTableName = Nothing
        '
        'SwRadioButton10
        '
        Me.SwRadioButton10.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton10.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton10.Name = "SwRadioButton10"
        Me.SwRadioButton10.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton10.TabIndex = 42
        Me.SwRadioButton10.Text = "Same"
        Me.SwRadioButton10.UseVisualStyleBackColor = False
        Me.SwRadioButton10.ZCheckedColor = 2
        Me.SwRadioButton10.ZColumnName = "Shoulder"
        Me.SwRadioButton10.ZControlId = 0
        Me.SwRadioButton10.ZDatabaseValue = "Same"
        Me.SwRadioButton10.ZFamily = 0
        Me.SwRadioButton10.ZIsKey = False
        Me.SwRadioButton10.ZSaveValue = ""
        Me.SwRadioButton10.ZTableName = Nothing
        '
        'SwRadioButton9
        '
        Me.SwRadioButton9.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton9.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton9.Name = "SwRadioButton9"
        Me.SwRadioButton9.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton9.TabIndex = 41
        Me.SwRadioButton9.Text = "Better"
        Me.SwRadioButton9.UseVisualStyleBackColor = False
        Me.SwRadioButton9.ZCheckedColor = 1
        Me.SwRadioButton9.ZColumnName = "Shoulder"
        Me.SwRadioButton9.ZControlId = 0
        Me.SwRadioButton9.ZDatabaseValue = "Better"
        Me.SwRadioButton9.ZFamily = 1
        Me.SwRadioButton9.ZIsKey = False
        Me.SwRadioButton9.ZSaveValue = ""
        Me.SwRadioButton9.ZTableName = Nothing
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Controls.Add(Me.rbNeckWorse)
        Me.Panel3.Controls.Add(Me.SwRadioButton7)
        Me.Panel3.Controls.Add(Me.SwRadioButton6)
        Me.Panel3.Location = New System.Drawing.Point(96, 64)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(232, 32)
        Me.Panel3.TabIndex = 140
        Me.Panel3.ZColumnName = ""
        Me.Panel3.ZPanelType = 1
        '
        'rbNeckWorse
        '
        Me.rbNeckWorse.BackColor = System.Drawing.Color.Transparent
        Me.rbNeckWorse.Location = New System.Drawing.Point(152, 0)
        Me.rbNeckWorse.Name = "rbNeckWorse"
        Me.rbNeckWorse.Size = New System.Drawing.Size(80, 32)
        Me.rbNeckWorse.TabIndex = 39
        Me.rbNeckWorse.Text = "Worse"
        Me.rbNeckWorse.UseVisualStyleBackColor = False
        Me.rbNeckWorse.ZCheckedColor = 3
        Me.rbNeckWorse.ZColumnName = "Neck"
        Me.rbNeckWorse.ZControlId = 0
        Me.rbNeckWorse.ZDatabaseValue = "Worse"
        Me.rbNeckWorse.ZFamily = 0
        Me.rbNeckWorse.ZIsKey = False
        Me.rbNeckWorse.ZSaveValue = ""
        Me.rbNeckWorse.ZTableName = Nothing
        '
        'SwRadioButton7
        '
        Me.SwRadioButton7.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton7.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton7.Name = "SwRadioButton7"
        Me.SwRadioButton7.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton7.TabIndex = 38
        Me.SwRadioButton7.Text = "Same"
        Me.SwRadioButton7.UseVisualStyleBackColor = False
        Me.SwRadioButton7.ZCheckedColor = 2
        Me.SwRadioButton7.ZColumnName = "Neck"
        Me.SwRadioButton7.ZControlId = 0
        Me.SwRadioButton7.ZDatabaseValue = "Same"
        Me.SwRadioButton7.ZFamily = 0
        Me.SwRadioButton7.ZIsKey = False
        Me.SwRadioButton7.ZSaveValue = ""
        Me.SwRadioButton7.ZTableName = Nothing
        '
        'SwRadioButton6
        '
        Me.SwRadioButton6.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton6.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton6.Name = "SwRadioButton6"
        Me.SwRadioButton6.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton6.TabIndex = 37
        Me.SwRadioButton6.Text = "Better"
        Me.SwRadioButton6.UseVisualStyleBackColor = False
        Me.SwRadioButton6.ZCheckedColor = 1
        Me.SwRadioButton6.ZColumnName = "Neck"
        Me.SwRadioButton6.ZControlId = 0
        Me.SwRadioButton6.ZDatabaseValue = "Better"
        Me.SwRadioButton6.ZFamily = 1
        Me.SwRadioButton6.ZIsKey = False
        Me.SwRadioButton6.ZSaveValue = ""
        Me.SwRadioButton6.ZTableName = Nothing
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.rbJawWorse)
        Me.Panel2.Controls.Add(Me.SwRadioButton4)
        Me.Panel2.Controls.Add(Me.SwRadioButton3)
        Me.Panel2.Location = New System.Drawing.Point(96, 32)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(232, 32)
        Me.Panel2.TabIndex = 139
        Me.Panel2.ZColumnName = ""
        Me.Panel2.ZPanelType = 1
        '
        'rbJawWorse
        '
        Me.rbJawWorse.BackColor = System.Drawing.Color.Transparent
        Me.rbJawWorse.Location = New System.Drawing.Point(152, 0)
        Me.rbJawWorse.Name = "rbJawWorse"
        Me.rbJawWorse.Size = New System.Drawing.Size(80, 32)
        Me.rbJawWorse.TabIndex = 35
        Me.rbJawWorse.Text = "Worse"
        Me.rbJawWorse.UseVisualStyleBackColor = False
        Me.rbJawWorse.ZCheckedColor = 3
        Me.rbJawWorse.ZColumnName = "Jaw"
        Me.rbJawWorse.ZControlId = 0
        Me.rbJawWorse.ZDatabaseValue = "Worse"
        Me.rbJawWorse.ZFamily = 0
        Me.rbJawWorse.ZIsKey = False
        Me.rbJawWorse.ZSaveValue = ""
        Me.rbJawWorse.ZTableName = Nothing
        '
        'SwRadioButton4
        '
        Me.SwRadioButton4.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton4.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton4.Name = "SwRadioButton4"
        Me.SwRadioButton4.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton4.TabIndex = 34
        Me.SwRadioButton4.Text = "Same"
        Me.SwRadioButton4.UseVisualStyleBackColor = False
        Me.SwRadioButton4.ZCheckedColor = 2
        Me.SwRadioButton4.ZColumnName = "Jaw"
        Me.SwRadioButton4.ZControlId = 0
        Me.SwRadioButton4.ZDatabaseValue = "Same"
        Me.SwRadioButton4.ZFamily = 0
        Me.SwRadioButton4.ZIsKey = False
        Me.SwRadioButton4.ZSaveValue = ""
        Me.SwRadioButton4.ZTableName = Nothing
        '
        'SwRadioButton3
        '
        Me.SwRadioButton3.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton3.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton3.Name = "SwRadioButton3"
        Me.SwRadioButton3.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton3.TabIndex = 33
        Me.SwRadioButton3.Text = "Better"
        Me.SwRadioButton3.UseVisualStyleBackColor = False
        Me.SwRadioButton3.ZCheckedColor = 1
        Me.SwRadioButton3.ZColumnName = "Jaw"
        Me.SwRadioButton3.ZControlId = 0
        Me.SwRadioButton3.ZDatabaseValue = "Better"
        Me.SwRadioButton3.ZFamily = 1
        Me.SwRadioButton3.ZIsKey = False
        Me.SwRadioButton3.ZSaveValue = ""
        Me.SwRadioButton3.ZTableName = Nothing
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.rbHeadacheSame)
        Me.Panel1.Controls.Add(Me.rbHeadacheWorse)
        Me.Panel1.Controls.Add(Me.rbHeadacheBetter)
        Me.Panel1.Location = New System.Drawing.Point(96, 8)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(232, 24)
        Me.Panel1.TabIndex = 138
        Me.Panel1.ZColumnName = ""
        Me.Panel1.ZPanelType = 1
        '
        'rbHeadacheSame
        '
        Me.rbHeadacheSame.BackColor = System.Drawing.Color.Transparent
        Me.rbHeadacheSame.Location = New System.Drawing.Point(72, -8)
        Me.rbHeadacheSame.Name = "rbHeadacheSame"
        Me.rbHeadacheSame.Size = New System.Drawing.Size(64, 32)
        Me.rbHeadacheSame.TabIndex = 27
        Me.rbHeadacheSame.Text = "Same"
        Me.rbHeadacheSame.UseVisualStyleBackColor = False
        Me.rbHeadacheSame.ZCheckedColor = 2
        Me.rbHeadacheSame.ZColumnName = "Headache"
        Me.rbHeadacheSame.ZControlId = 0
        Me.rbHeadacheSame.ZDatabaseValue = ""
        Me.rbHeadacheSame.ZFamily = 0
        Me.rbHeadacheSame.ZIsKey = False
        Me.rbHeadacheSame.ZSaveValue = ""
        Me.rbHeadacheSame.ZTableName = Nothing
        '
        'rbHeadacheWorse
        '
        Me.rbHeadacheWorse.BackColor = System.Drawing.Color.Transparent
        Me.rbHeadacheWorse.Location = New System.Drawing.Point(152, -8)
        Me.rbHeadacheWorse.Name = "rbHeadacheWorse"
        Me.rbHeadacheWorse.Size = New System.Drawing.Size(80, 32)
        Me.rbHeadacheWorse.TabIndex = 28
        Me.rbHeadacheWorse.Text = "Worse"
        Me.rbHeadacheWorse.UseVisualStyleBackColor = False
        Me.rbHeadacheWorse.ZCheckedColor = 3
        Me.rbHeadacheWorse.ZColumnName = "Headache"
        Me.rbHeadacheWorse.ZControlId = 0
        Me.rbHeadacheWorse.ZDatabaseValue = ""
        Me.rbHeadacheWorse.ZFamily = 0
        Me.rbHeadacheWorse.ZIsKey = False
        Me.rbHeadacheWorse.ZSaveValue = ""
        Me.rbHeadacheWorse.ZTableName = Nothing
        '
        'rbHeadacheBetter
        '
        Me.rbHeadacheBetter.BackColor = System.Drawing.Color.Transparent
        Me.rbHeadacheBetter.Location = New System.Drawing.Point(0, -8)
        Me.rbHeadacheBetter.Name = "rbHeadacheBetter"
        Me.rbHeadacheBetter.Size = New System.Drawing.Size(80, 32)
        Me.rbHeadacheBetter.TabIndex = 26
        Me.rbHeadacheBetter.Text = "Better"
        Me.rbHeadacheBetter.UseVisualStyleBackColor = False
        Me.rbHeadacheBetter.ZCheckedColor = 1
        Me.rbHeadacheBetter.ZColumnName = "Headache"
        Me.rbHeadacheBetter.ZControlId = 0
        Me.rbHeadacheBetter.ZDatabaseValue = ""
        Me.rbHeadacheBetter.ZFamily = 1
        Me.rbHeadacheBetter.ZIsKey = False
        Me.rbHeadacheBetter.ZSaveValue = ""
        Me.rbHeadacheBetter.ZTableName = Nothing
        '
        'txtDiagnosis
        '
        Me.txtDiagnosis.BackColor = System.Drawing.Color.PapayaWhip
        Me.txtDiagnosis.EnableSpellChecking = False
        Me.txtDiagnosis.Location = New System.Drawing.Point(96, 8)
        Me.txtDiagnosis.MaxLength = 2000
        Me.txtDiagnosis.Multiline = True
        Me.txtDiagnosis.Name = "txtDiagnosis"
        Me.txtDiagnosis.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDiagnosis.Size = New System.Drawing.Size(416, 96)
        Me.txtDiagnosis.TabIndex = 137
        Me.txtDiagnosis.Z_Val_FieldReference = Nothing
        Me.txtDiagnosis.Z_Val_MaskEdit = ""
        Me.txtDiagnosis.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.Invalid
        Me.txtDiagnosis.Z_Val_Required = False
        Me.txtDiagnosis.Z_Val_ShowErrorIcon = False
        Me.txtDiagnosis.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.Invalid
        Me.txtDiagnosis.Z_Val_ValidText = Nothing
        Me.txtDiagnosis.ZColumnName = "Subjective_Comments"
        Me.txtDiagnosis.ZControlId = 0
        Me.txtDiagnosis.ZDataType = Nothing
        Me.txtDiagnosis.ZIsKey = False
        Me.txtDiagnosis.ZNotesMiscKey = False
        Me.txtDiagnosis.ZScreenPartId = 20
        Me.txtDiagnosis.ZTableName = Nothing
        '
        'SwLabel16
        '
        Me.SwLabel16.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel16.Location = New System.Drawing.Point(8, 8)
        Me.SwLabel16.Name = "SwLabel16"
        Me.SwLabel16.Size = New System.Drawing.Size(88, 23)
        Me.SwLabel16.TabIndex = 136
        Me.SwLabel16.Text = "Comments:"
        Me.SwLabel16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel16.ZControlId = 0
        '
        'lblChest
        '
        Me.lblChest.BackColor = System.Drawing.Color.Transparent
        Me.lblChest.Location = New System.Drawing.Point(8, 224)
        Me.lblChest.Name = "lblChest"
        Me.lblChest.Size = New System.Drawing.Size(80, 30)
        Me.lblChest.TabIndex = 135
        Me.lblChest.Text = "Chest:"
        Me.lblChest.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblChest.ZControlId = 0
        '
        'lblWrist
        '
        Me.lblWrist.BackColor = System.Drawing.Color.Transparent
    End Sub

End Class
