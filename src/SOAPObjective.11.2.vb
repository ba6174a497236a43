#Region " Imports "

Imports C1.Win.C1FlexGrid
Imports Microsoft.Ink
Imports Engworks.Ink
Imports Leszynski.Windows.inkToolbarDPE
Imports Melralin.Solutions.swfrmWfStandard
Imports Melralin.Solutions.swWindowControls
Imports Melralin.Solutions.swinkcontrols
Imports Melralin.Solutions.swglobals
Imports Melralin.Solutions.swAdditionalDetails
Imports dbhelper
Imports Microsoft.Win32
Imports System.Drawing.Printing
Imports Melralin.Solutions.swfunctions
Imports Melralin.Solutions.swfrmBase
Imports SW.ROIApp
Imports ComplaintsBuilder


#End Region

Partial Public Class SOAPObjective
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

#Region " Windows Form Designer generated code "


    <DebuggerStepThrough()> Private Sub InitializeComponentPart12()
        '
        'SwLabel120
        '
        Me.SwLabel120.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel120.Location = New System.Drawing.Point(8, 192)
        Me.SwLabel120.Name = "SwLabel120"
        Me.SwLabel120.Size = New System.Drawing.Size(80, 24)
        Me.SwLabel120.TabIndex = 303
        Me.SwLabel120.Text = "ROM:"
        Me.SwLabel120.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SwTextBox6
        '
        Me.SwTextBox6.BackColor = System.Drawing.Color.PapayaWhip
        Me.SwTextBox6.Location = New System.Drawing.Point(104, 248)
        Me.SwTextBox6.Multiline = True
        Me.SwTextBox6.Name = "SwTextBox6"
        Me.SwTextBox6.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SwTextBox6.Size = New System.Drawing.Size(416, 48)
        Me.SwTextBox6.TabIndex = 208
        Me.SwTextBox6.Text = ""
        Me.SwTextBox6.Z_Val_FieldReference = Nothing
        Me.SwTextBox6.Z_Val_MaskEdit = ""
        Me.SwTextBox6.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.General
        Me.SwTextBox6.Z_Val_Required = False
        Me.SwTextBox6.Z_Val_ShowErrorIcon = False
        Me.SwTextBox6.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox6.Z_Val_ValidText = Nothing
        Me.SwTextBox6.ZColumnName = "swellknear"
        Me.SwTextBox6.ZControlId = 0
        Me.SwTextBox6.ZDataType = Nothing
        Me.SwTextBox6.ZIsKey = False
        Me.SwTextBox6.ZNotesMiscKey = False
        Me.SwTextBox6.ZScreenPartId = 18
        Me.SwTextBox6.ZTableName = Nothing
        '
        'SwPanel42
        '
        Me.SwPanel42.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel42.Controls.Add(Me.SwRadioButton286)
        Me.SwPanel42.Controls.Add(Me.SwRadioButton157)
        Me.SwPanel42.Controls.Add(Me.SwRadioButton158)
        Me.SwPanel42.Controls.Add(Me.SwRadioButton159)
        Me.SwPanel42.Location = New System.Drawing.Point(104, 224)
        Me.SwPanel42.Name = "SwPanel42"
        Me.SwPanel42.Size = New System.Drawing.Size(384, 24)
        Me.SwPanel42.TabIndex = 207
        Me.SwPanel42.ZPanelType = 1
        '
        'SwRadioButton286
        '
        Me.SwRadioButton286.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton286.Location = New System.Drawing.Point(296, 0)
        Me.SwRadioButton286.Name = "SwRadioButton286"
        Me.SwRadioButton286.Size = New System.Drawing.Size(88, 24)
        Me.SwRadioButton286.TabIndex = 15
        Me.SwRadioButton286.Text = "Resolved"
        Me.SwRadioButton286.ZCheckedColor = Melralin.Solutions.swglobals.Enumerations.swCheckColors.Red
        Me.SwRadioButton286.ZColumnName = "swellkne_status"
        Me.SwRadioButton286.ZControlId = 0
        Me.SwRadioButton286.ZDatabaseValue = Nothing
        Me.SwRadioButton286.ZFamily = Melralin.Solutions.swglobals.Enumerations.swFamily.None
        Me.SwRadioButton286.ZIsKey = False
        Me.SwRadioButton286.ZSaveValue = Nothing
        Me.SwRadioButton286.ZTableName = Nothing
        '
        'SwRadioButton157
        '
        Me.SwRadioButton157.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton157.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton157.Name = "SwRadioButton157"
        Me.SwRadioButton157.Size = New System.Drawing.Size(96, 24)
        Me.SwRadioButton157.TabIndex = 12
        Me.SwRadioButton157.Text = "Increased"
        Me.SwRadioButton157.ZCheckedColor = Melralin.Solutions.swglobals.Enumerations.swCheckColors.Red
        Me.SwRadioButton157.ZColumnName = "swellkne_status"
        Me.SwRadioButton157.ZControlId = 0
        Me.SwRadioButton157.ZDatabaseValue = Nothing
        Me.SwRadioButton157.ZFamily = Melralin.Solutions.swglobals.Enumerations.swFamily.Left
        Me.SwRadioButton157.ZIsKey = False
        Me.SwRadioButton157.ZSaveValue = Nothing
        Me.SwRadioButton157.ZTableName = Nothing
        '
        'SwRadioButton158
        '
        Me.SwRadioButton158.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton158.Location = New System.Drawing.Point(208, 0)
        Me.SwRadioButton158.Name = "SwRadioButton158"
        Me.SwRadioButton158.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton158.TabIndex = 14
        Me.SwRadioButton158.Text = "Same"
        Me.SwRadioButton158.ZCheckedColor = Melralin.Solutions.swglobals.Enumerations.swCheckColors.Red
        Me.SwRadioButton158.ZColumnName = "swellkne_status"
        Me.SwRadioButton158.ZControlId = 0
        Me.SwRadioButton158.ZDatabaseValue = Nothing
        Me.SwRadioButton158.ZFamily = Melralin.Solutions.swglobals.Enumerations.swFamily.None
        Me.SwRadioButton158.ZIsKey = False
        Me.SwRadioButton158.ZSaveValue = Nothing
        Me.SwRadioButton158.ZTableName = Nothing
        '
        'SwRadioButton159
        '
        Me.SwRadioButton159.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton159.Location = New System.Drawing.Point(96, 0)
        Me.SwRadioButton159.Name = "SwRadioButton159"
        Me.SwRadioButton159.Size = New System.Drawing.Size(112, 24)
        Me.SwRadioButton159.TabIndex = 13
        Me.SwRadioButton159.Text = "Decreased"
        Me.SwRadioButton159.ZCheckedColor = Melralin.Solutions.swglobals.Enumerations.swCheckColors.Red
        Me.SwRadioButton159.ZColumnName = "swellkne_status"
        Me.SwRadioButton159.ZControlId = 0
        Me.SwRadioButton159.ZDatabaseValue = Nothing
        Me.SwRadioButton159.ZFamily = Melralin.Solutions.swglobals.Enumerations.swFamily.None
        Me.SwRadioButton159.ZIsKey = False
        Me.SwRadioButton159.ZSaveValue = Nothing
        Me.SwRadioButton159.ZTableName = Nothing
        '
        'SwLabel73
        '
        Me.SwLabel73.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel73.Location = New System.Drawing.Point(24, 248)
        Me.SwLabel73.Name = "SwLabel73"
        Me.SwLabel73.Size = New System.Drawing.Size(56, 23)
        Me.SwLabel73.TabIndex = 206
        Me.SwLabel73.Text = "Notes:"
        Me.SwLabel73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SwLabel74
        '
        Me.SwLabel74.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel74.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel74.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel74.Location = New System.Drawing.Point(8, 224)
        Me.SwLabel74.Name = "SwLabel74"
        Me.SwLabel74.Size = New System.Drawing.Size(80, 23)
        Me.SwLabel74.TabIndex = 205
        Me.SwLabel74.Text = "Swelling:"
        Me.SwLabel74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SwPanel12
        '
        Me.SwPanel12.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel12.Controls.Add(Me.SwRadioButton37)
        Me.SwPanel12.Controls.Add(Me.SwRadioButton38)
        Me.SwPanel12.Controls.Add(Me.SwRadioButton39)
        Me.SwPanel12.Location = New System.Drawing.Point(200, 160)
        Me.SwPanel12.Name = "SwPanel12"
        Me.SwPanel12.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel12.TabIndex = 188
        Me.SwPanel12.ZPanelType = 1
        '
        'SwRadioButton37
        '
        Me.SwRadioButton37.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton37.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton37.Name = "SwRadioButton37"
        Me.SwRadioButton37.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton37.TabIndex = 12
        Me.SwRadioButton37.Text = "Left"
        Me.SwRadioButton37.ZCheckedColor = Melralin.Solutions.swglobals.Enumerations.swCheckColors.Red
        Me.SwRadioButton37.ZColumnName = "tenknefib"
        Me.SwRadioButton37.ZControlId = 0
        Me.SwRadioButton37.ZDatabaseValue = Nothing
        Me.SwRadioButton37.ZFamily = Melralin.Solutions.swglobals.Enumerations.swFamily.Left
        Me.SwRadioButton37.ZIsKey = False
        Me.SwRadioButton37.ZSaveValue = Nothing
        Me.SwRadioButton37.ZTableName = Nothing
        '
        'SwRadioButton38
        '
        Me.SwRadioButton38.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton38.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton38.Name = "SwRadioButton38"
        Me.SwRadioButton38.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton38.TabIndex = 14
        Me.SwRadioButton38.Text = "Both"
        Me.SwRadioButton38.ZCheckedColor = Melralin.Solutions.swglobals.Enumerations.swCheckColors.Red
        Me.SwRadioButton38.ZColumnName = "tenknefib"
        Me.SwRadioButton38.ZControlId = 0
        Me.SwRadioButton38.ZDatabaseValue = Nothing
        Me.SwRadioButton38.ZFamily = Melralin.Solutions.swglobals.Enumerations.swFamily.None
        Me.SwRadioButton38.ZIsKey = False
        Me.SwRadioButton38.ZSaveValue = Nothing
        Me.SwRadioButton38.ZTableName = Nothing
        '
        'SwRadioButton39
        '
        Me.SwRadioButton39.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton39.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton39.Name = "SwRadioButton39"
        Me.SwRadioButton39.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton39.TabIndex = 13
        Me.SwRadioButton39.Text = "Right"
        Me.SwRadioButton39.ZCheckedColor = Melralin.Solutions.swglobals.Enumerations.swCheckColors.Red
        Me.SwRadioButton39.ZColumnName = "tenknefib"
        Me.SwRadioButton39.ZControlId = 0
        Me.SwRadioButton39.ZDatabaseValue = Nothing
        Me.SwRadioButton39.ZFamily = Melralin.Solutions.swglobals.Enumerations.swFamily.None
        Me.SwRadioButton39.ZIsKey = False
        Me.SwRadioButton39.ZSaveValue = Nothing
        Me.SwRadioButton39.ZTableName = Nothing
        '
        'SwLabel26
        '
        Me.SwLabel26.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel26.Location = New System.Drawing.Point(32, 160)
        Me.SwLabel26.Name = "SwLabel26"
        Me.SwLabel26.Size = New System.Drawing.Size(176, 23)
        Me.SwLabel26.TabIndex = 187
        Me.SwLabel26.Text = "Fibular Head:"
        Me.SwLabel26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SwPanel20
        '
        Me.SwPanel20.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel20.Controls.Add(Me.SwRadioButton61)
        Me.SwPanel20.Controls.Add(Me.SwRadioButton62)
        Me.SwPanel20.Controls.Add(Me.SwRadioButton63)
        Me.SwPanel20.Location = New System.Drawing.Point(200, 128)
        Me.SwPanel20.Name = "SwPanel20"
        Me.SwPanel20.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel20.TabIndex = 185
        Me.SwPanel20.ZPanelType = 1
        '
        'SwRadioButton61
        '
        Me.SwRadioButton61.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton61.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton61.Name = "SwRadioButton61"
        Me.SwRadioButton61.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton61.TabIndex = 12
        Me.SwRadioButton61.Text = "Left"
        Me.SwRadioButton61.ZCheckedColor = Melralin.Solutions.swglobals.Enumerations.swCheckColors.Red
        Me.SwRadioButton61.ZColumnName = "tenkneinf"
        Me.SwRadioButton61.ZControlId = 0
        Me.SwRadioButton61.ZDatabaseValue = Nothing
        Me.SwRadioButton61.ZFamily = Melralin.Solutions.swglobals.Enumerations.swFamily.Left
        Me.SwRadioButton61.ZIsKey = False
        Me.SwRadioButton61.ZSaveValue = Nothing
        Me.SwRadioButton61.ZTableName = Nothing
        '
        'SwRadioButton62
        '
        Me.SwRadioButton62.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton62.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton62.Name = "SwRadioButton62"
        Me.SwRadioButton62.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton62.TabIndex = 14
        Me.SwRadioButton62.Text = "Both"
        Me.SwRadioButton62.ZCheckedColor = Melralin.Solutions.swglobals.Enumerations.swCheckColors.Red
        Me.SwRadioButton62.ZColumnName = "tenkneinf"
        Me.SwRadioButton62.ZControlId = 0
        Me.SwRadioButton62.ZDatabaseValue = Nothing
        Me.SwRadioButton62.ZFamily = Melralin.Solutions.swglobals.Enumerations.swFamily.None
        Me.SwRadioButton62.ZIsKey = False
        Me.SwRadioButton62.ZSaveValue = Nothing
        Me.SwRadioButton62.ZTableName = Nothing
        '
        'SwRadioButton63
        '
        Me.SwRadioButton63.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton63.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton63.Name = "SwRadioButton63"
        Me.SwRadioButton63.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton63.TabIndex = 13
        Me.SwRadioButton63.Text = "Right"
        Me.SwRadioButton63.ZCheckedColor = Melralin.Solutions.swglobals.Enumerations.swCheckColors.Red
        Me.SwRadioButton63.ZColumnName = "tenkneinf"
        Me.SwRadioButton63.ZControlId = 0
        Me.SwRadioButton63.ZDatabaseValue = Nothing
        Me.SwRadioButton63.ZFamily = Melralin.Solutions.swglobals.Enumerations.swFamily.None
        Me.SwRadioButton63.ZIsKey = False
        Me.SwRadioButton63.ZSaveValue = Nothing
        Me.SwRadioButton63.ZTableName = Nothing
        '
        'SwPanel21
        '
        Me.SwPanel21.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel21.Controls.Add(Me.SwRadioButton64)
        Me.SwPanel21.Controls.Add(Me.SwRadioButton65)
        Me.SwPanel21.Controls.Add(Me.SwRadioButton66)
        Me.SwPanel21.Location = New System.Drawing.Point(200, 96)
        Me.SwPanel21.Name = "SwPanel21"
        Me.SwPanel21.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel21.TabIndex = 183
        Me.SwPanel21.ZPanelType = 1
        '
        'SwRadioButton64
        '
        Me.SwRadioButton64.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton64.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton64.Name = "SwRadioButton64"
        Me.SwRadioButton64.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton64.TabIndex = 12
        Me.SwRadioButton64.Text = "Left"
        Me.SwRadioButton64.ZCheckedColor = Melralin.Solutions.swglobals.Enumerations.swCheckColors.Red
        Me.SwRadioButton64.ZColumnName = "tenknepop"
        Me.SwRadioButton64.ZControlId = 0
        Me.SwRadioButton64.ZDatabaseValue = Nothing
        Me.SwRadioButton64.ZFamily = Melralin.Solutions.swglobals.Enumerations.swFamily.Left
        Me.SwRadioButton64.ZIsKey = False
        Me.SwRadioButton64.ZSaveValue = Nothing
        Me.SwRadioButton64.ZTableName = Nothing
        '
        'SwRadioButton65
        '
        Me.SwRadioButton65.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton65.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton65.Name = "SwRadioButton65"
        Me.SwRadioButton65.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton65.TabIndex = 14
        Me.SwRadioButton65.Text = "Both"
        Me.SwRadioButton65.ZCheckedColor = Melralin.Solutions.swglobals.Enumerations.swCheckColors.Red
        Me.SwRadioButton65.ZColumnName = "tenknepop"
        Me.SwRadioButton65.ZControlId = 0
        Me.SwRadioButton65.ZDatabaseValue = Nothing
        Me.SwRadioButton65.ZFamily = Melralin.Solutions.swglobals.Enumerations.swFamily.None
        Me.SwRadioButton65.ZIsKey = False
        Me.SwRadioButton65.ZSaveValue = Nothing
        Me.SwRadioButton65.ZTableName = Nothing
        '
        'SwRadioButton66
        '
        Me.SwRadioButton66.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton66.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton66.Name = "SwRadioButton66"
        Me.SwRadioButton66.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton66.TabIndex = 13
        Me.SwRadioButton66.Text = "Right"
        Me.SwRadioButton66.ZCheckedColor = Melralin.Solutions.swglobals.Enumerations.swCheckColors.Red
        Me.SwRadioButton66.ZColumnName = "tenknepop"
        Me.SwRadioButton66.ZControlId = 0
        Me.SwRadioButton66.ZDatabaseValue = Nothing
        Me.SwRadioButton66.ZFamily = Melralin.Solutions.swglobals.Enumerations.swFamily.None
        Me.SwRadioButton66.ZIsKey = False
        Me.SwRadioButton66.ZSaveValue = Nothing
        Me.SwRadioButton66.ZTableName = Nothing
        '
        'SwPanel22
        '
        Me.SwPanel22.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel22.Controls.Add(Me.SwRadioButton67)
        Me.SwPanel22.Controls.Add(Me.SwRadioButton68)
        Me.SwPanel22.Controls.Add(Me.SwRadioButton69)
        Me.SwPanel22.Location = New System.Drawing.Point(200, 64)
        Me.SwPanel22.Name = "SwPanel22"
        Me.SwPanel22.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel22.TabIndex = 181
        Me.SwPanel22.ZPanelType = 1
        '
        'SwRadioButton67
        '
        Me.SwRadioButton67.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton67.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton67.Name = "SwRadioButton67"
        Me.SwRadioButton67.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton67.TabIndex = 12
        Me.SwRadioButton67.Text = "Left"
        Me.SwRadioButton67.ZCheckedColor = Melralin.Solutions.swglobals.Enumerations.swCheckColors.Red
        Me.SwRadioButton67.ZColumnName = "tenknetibt"
        Me.SwRadioButton67.ZControlId = 0
        Me.SwRadioButton67.ZDatabaseValue = Nothing
        Me.SwRadioButton67.ZFamily = Melralin.Solutions.swglobals.Enumerations.swFamily.Left
        Me.SwRadioButton67.ZIsKey = False
        Me.SwRadioButton67.ZSaveValue = Nothing
        Me.SwRadioButton67.ZTableName = Nothing
        '
        'SwRadioButton68
        '
        Me.SwRadioButton68.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton68.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton68.Name = "SwRadioButton68"
        Me.SwRadioButton68.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton68.TabIndex = 14
        Me.SwRadioButton68.Text = "Both"
        Me.SwRadioButton68.ZCheckedColor = Melralin.Solutions.swglobals.Enumerations.swCheckColors.Red
        Me.SwRadioButton68.ZColumnName = "tenknetibt"
        Me.SwRadioButton68.ZControlId = 0
        Me.SwRadioButton68.ZDatabaseValue = Nothing
        Me.SwRadioButton68.ZFamily = Melralin.Solutions.swglobals.Enumerations.swFamily.None
        Me.SwRadioButton68.ZIsKey = False
        Me.SwRadioButton68.ZSaveValue = Nothing
        Me.SwRadioButton68.ZTableName = Nothing
        '
        'SwRadioButton69
        '
        Me.SwRadioButton69.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton69.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton69.Name = "SwRadioButton69"
        Me.SwRadioButton69.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton69.TabIndex = 13
        Me.SwRadioButton69.Text = "Right"
        Me.SwRadioButton69.ZCheckedColor = Melralin.Solutions.swglobals.Enumerations.swCheckColors.Red
        Me.SwRadioButton69.ZColumnName = "tenknetibt"
        Me.SwRadioButton69.ZControlId = 0
        Me.SwRadioButton69.ZDatabaseValue = Nothing
        Me.SwRadioButton69.ZFamily = Melralin.Solutions.swglobals.Enumerations.swFamily.None
        Me.SwRadioButton69.ZIsKey = False
        Me.SwRadioButton69.ZSaveValue = Nothing
        Me.SwRadioButton69.ZTableName = Nothing
        '
        'SwPanel23
        '
        Me.SwPanel23.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel23.Controls.Add(Me.SwRadioButton70)
        Me.SwPanel23.Controls.Add(Me.SwRadioButton71)
        Me.SwPanel23.Controls.Add(Me.SwRadioButton72)
        Me.SwPanel23.Location = New System.Drawing.Point(200, 32)
        Me.SwPanel23.Name = "SwPanel23"
        Me.SwPanel23.Size = New System.Drawing.Size(224, 24)
        Me.SwPanel23.TabIndex = 178
        Me.SwPanel23.ZPanelType = 1
        '
        'SwRadioButton70
        '
        Me.SwRadioButton70.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton70.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton70.Name = "SwRadioButton70"
        Me.SwRadioButton70.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton70.TabIndex = 12
        Me.SwRadioButton70.Text = "Left"
        Me.SwRadioButton70.ZCheckedColor = Melralin.Solutions.swglobals.Enumerations.swCheckColors.Red
        Me.SwRadioButton70.ZColumnName = "tenknetibf"
        Me.SwRadioButton70.ZControlId = 0
        Me.SwRadioButton70.ZDatabaseValue = Nothing
        Me.SwRadioButton70.ZFamily = Melralin.Solutions.swglobals.Enumerations.swFamily.Left
        Me.SwRadioButton70.ZIsKey = False
        Me.SwRadioButton70.ZSaveValue = Nothing
        Me.SwRadioButton70.ZTableName = Nothing
        '
        'SwRadioButton71
        '
        Me.SwRadioButton71.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton71.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton71.Name = "SwRadioButton71"
        Me.SwRadioButton71.Size = New System.Drawing.Size(64, 24)
        Me.SwRadioButton71.TabIndex = 14
        Me.SwRadioButton71.Text = "Both"
        Me.SwRadioButton71.ZCheckedColor = Melralin.Solutions.swglobals.Enumerations.swCheckColors.Red
        Me.SwRadioButton71.ZColumnName = "tenknetibf"
        Me.SwRadioButton71.ZControlId = 0
        Me.SwRadioButton71.ZDatabaseValue = Nothing
        Me.SwRadioButton71.ZFamily = Melralin.Solutions.swglobals.Enumerations.swFamily.None
        Me.SwRadioButton71.ZIsKey = False
        Me.SwRadioButton71.ZSaveValue = Nothing
        Me.SwRadioButton71.ZTableName = Nothing
        '
        'SwRadioButton72
        '
        Me.SwRadioButton72.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton72.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton72.Name = "SwRadioButton72"
        Me.SwRadioButton72.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton72.TabIndex = 13
        Me.SwRadioButton72.Text = "Right"
        Me.SwRadioButton72.ZCheckedColor = Melralin.Solutions.swglobals.Enumerations.swCheckColors.Red
        Me.SwRadioButton72.ZColumnName = "tenknetibf"
        Me.SwRadioButton72.ZControlId = 0
        Me.SwRadioButton72.ZDatabaseValue = Nothing
        Me.SwRadioButton72.ZFamily = Melralin.Solutions.swglobals.Enumerations.swFamily.None
        Me.SwRadioButton72.ZIsKey = False
        Me.SwRadioButton72.ZSaveValue = Nothing
        Me.SwRadioButton72.ZTableName = Nothing
        '
        'SwLabel29
        '
        Me.SwLabel29.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel29.Location = New System.Drawing.Point(32, 128)
        Me.SwLabel29.Name = "SwLabel29"
        Me.SwLabel29.Size = New System.Drawing.Size(176, 23)
        Me.SwLabel29.TabIndex = 175
        Me.SwLabel29.Text = "Infrapatelar Tendon:"
        Me.SwLabel29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SwLabel31
        '
        Me.SwLabel31.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel31.Location = New System.Drawing.Point(32, 96)
        Me.SwLabel31.Name = "SwLabel31"
        Me.SwLabel31.Size = New System.Drawing.Size(152, 23)
        Me.SwLabel31.TabIndex = 173
        Me.SwLabel31.Text = "Popliteal Fossa:"
        Me.SwLabel31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SwLabel32
        '
        Me.SwLabel32.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel32.Location = New System.Drawing.Point(32, 64)
        Me.SwLabel32.Name = "SwLabel32"
        Me.SwLabel32.Size = New System.Drawing.Size(128, 23)
        Me.SwLabel32.TabIndex = 172
        Me.SwLabel32.Text = "Tibial Tuberosity:"
        Me.SwLabel32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SwLabel33
        '
        Me.SwLabel33.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel33.Location = New System.Drawing.Point(32, 32)
        Me.SwLabel33.Name = "SwLabel33"
        Me.SwLabel33.Size = New System.Drawing.Size(176, 23)
        Me.SwLabel33.TabIndex = 171
        Me.SwLabel33.Text = "Tibiofemoral:"
        Me.SwLabel33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SwLabel34
        '
        Me.SwLabel34.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel34.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel34.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel34.Location = New System.Drawing.Point(8, 8)
        Me.SwLabel34.Name = "SwLabel34"
        Me.SwLabel34.Size = New System.Drawing.Size(120, 23)
        Me.SwLabel34.TabIndex = 170
        Me.SwLabel34.Text = "Tenderness"
        Me.SwLabel34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.SwCycleButton80)
        Me.TabPage10.Controls.Add(Me.SwCycleButton81)
        Me.TabPage10.Controls.Add(Me.SwCycleButton82)
        Me.TabPage10.Controls.Add(Me.SwLabel155)
        Me.TabPage10.Controls.Add(Me.SwLabel156)
        Me.TabPage10.Controls.Add(Me.SwCycleButton83)
        Me.TabPage10.Controls.Add(Me.SwCheckBox36)
        Me.TabPage10.Controls.Add(Me.SwCheckBox37)
        Me.TabPage10.Controls.Add(Me.SwCheckBox38)
        Me.TabPage10.Controls.Add(Me.SwCheckBox39)
        Me.TabPage10.Controls.Add(Me.SwCheckBox40)
        Me.TabPage10.Controls.Add(Me.SwPanel81)
        Me.TabPage10.Controls.Add(Me.SwCheckBox41)
        Me.TabPage10.Controls.Add(Me.SwCheckBox42)
        Me.TabPage10.Controls.Add(Me.SwCheckBox43)
        Me.TabPage10.Controls.Add(Me.SwCheckBox44)
        Me.TabPage10.Controls.Add(Me.SwCheckBox45)
        Me.TabPage10.Controls.Add(Me.SwPanel82)
        Me.TabPage10.Controls.Add(Me.SwLabel125)
        Me.TabPage10.Controls.Add(Me.SwCheckBox47)
        Me.TabPage10.Controls.Add(Me.SwCheckBox48)
        Me.TabPage10.Controls.Add(Me.SwCheckBox49)
        Me.TabPage10.Controls.Add(Me.SwCheckBox51)
        Me.TabPage10.Controls.Add(Me.SwCheckBox52)
        Me.TabPage10.Controls.Add(Me.SwCheckBox53)
        Me.TabPage10.Controls.Add(Me.SwLabel126)
        Me.TabPage10.Controls.Add(Me.SwLabel127)
        Me.TabPage10.Controls.Add(Me.SwCheckBox54)
        Me.TabPage10.Controls.Add(Me.SwCheckBox55)
        Me.TabPage10.Controls.Add(Me.SwCheckBox56)
        Me.TabPage10.Controls.Add(Me.SwCheckBox57)
        Me.TabPage10.Controls.Add(Me.SwCheckBox58)
        Me.TabPage10.Controls.Add(Me.SwCheckBox59)
        Me.TabPage10.Controls.Add(Me.SwCheckBox60)
        Me.TabPage10.Controls.Add(Me.SwCheckBox61)
        Me.TabPage10.Controls.Add(Me.SwCheckBox62)
        Me.TabPage10.Controls.Add(Me.SwCheckBox63)
        Me.TabPage10.Controls.Add(Me.SwLabel128)
        Me.TabPage10.Controls.Add(Me.SwLabel129)
        Me.TabPage10.Controls.Add(Me.SwLabel130)
        Me.TabPage10.Controls.Add(Me.SwCheckBox35)
        Me.TabPage10.Controls.Add(Me.SwPanel79)
        Me.TabPage10.Controls.Add(Me.SwLabel122)
        Me.TabPage10.Controls.Add(Me.SwTextBox10)
        Me.TabPage10.Controls.Add(Me.SwPanel80)
        Me.TabPage10.Controls.Add(Me.SwLabel123)
        Me.TabPage10.Controls.Add(Me.SwLabel124)
        Me.TabPage10.Location = New System.Drawing.Point(4, 27)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(856, 513)
        Me.TabPage10.TabIndex = 9
        Me.TabPage10.Text = "Foot"
        '
        'SwCycleButton80
        '
        Me.SwCycleButton80.ButtonType = 1
        Me.SwCycleButton80.Location = New System.Drawing.Point(664, 96)
        Me.SwCycleButton80.Name = "SwCycleButton80"
        Me.SwCycleButton80.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton80.TabIndex = 365
        Me.SwCycleButton80.Text = "Grade ?"
        Me.SwCycleButton80.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton80.ZColumnName = "cuniforms_r_det"
        Me.SwCycleButton80.ZDatabaseValue = ""
        '
        'SwCycleButton81
        '
        Me.SwCycleButton81.ButtonType = 1
        Me.SwCycleButton81.Location = New System.Drawing.Point(560, 96)
        Me.SwCycleButton81.Name = "SwCycleButton81"
        Me.SwCycleButton81.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton81.TabIndex = 364
        Me.SwCycleButton81.Text = "Grade ?"
        Me.SwCycleButton81.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton81.ZColumnName = "cuniforms_l_det"
        Me.SwCycleButton81.ZDatabaseValue = ""
        '
        'SwCycleButton82
        '
        Me.SwCycleButton82.ButtonType = 1
        Me.SwCycleButton82.Location = New System.Drawing.Point(664, 64)
        Me.SwCycleButton82.Name = "SwCycleButton82"
        Me.SwCycleButton82.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton82.TabIndex = 363
        Me.SwCycleButton82.Text = "Grade ?"
        Me.SwCycleButton82.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton82.ZColumnName = "digits_r_det"
        Me.SwCycleButton82.ZDatabaseValue = ""
        '
        'SwLabel155
        '
        Me.SwLabel155.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel155.Location = New System.Drawing.Point(680, 40)
        Me.SwLabel155.Name = "SwLabel155"
        Me.SwLabel155.Size = New System.Drawing.Size(56, 23)
        Me.SwLabel155.TabIndex = 362
        Me.SwLabel155.Text = "Right"
        Me.SwLabel155.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SwLabel156
        '
        Me.SwLabel156.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel156.Location = New System.Drawing.Point(568, 40)
        Me.SwLabel156.Name = "SwLabel156"
        Me.SwLabel156.Size = New System.Drawing.Size(72, 23)
        Me.SwLabel156.TabIndex = 361
        Me.SwLabel156.Text = "Left"
        Me.SwLabel156.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SwCycleButton83
        '
        Me.SwCycleButton83.ButtonType = 1
        Me.SwCycleButton83.Location = New System.Drawing.Point(560, 64)
        Me.SwCycleButton83.Name = "SwCycleButton83"
        Me.SwCycleButton83.Size = New System.Drawing.Size(88, 23)
        Me.SwCycleButton83.TabIndex = 360
        Me.SwCycleButton83.Text = "Grade ?"
        Me.SwCycleButton83.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwCycleButton83.ZColumnName = "digits_l_det"
        Me.SwCycleButton83.ZDatabaseValue = ""
        '
        'SwCheckBox36
        '
        Me.SwCheckBox36.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox36.Location = New System.Drawing.Point(368, 256)
        Me.SwCheckBox36.Name = "SwCheckBox36"
        Me.SwCheckBox36.Size = New System.Drawing.Size(136, 24)
        Me.SwCheckBox36.TabIndex = 359
        Me.SwCheckBox36.Text = "Achilles Tendon"
        Me.SwCheckBox36.ZCheckedColor = Melralin.Solutions.swglobals.Enumerations.swCheckColors.Red
        Me.SwCheckBox36.ZColumnName = "achilles_r"
        Me.SwCheckBox36.ZControlId = 0
        Me.SwCheckBox36.ZDatabaseValue = ""
        Me.SwCheckBox36.ZIsKey = False
        Me.SwCheckBox36.ZSaveValue = Nothing
        Me.SwCheckBox36.ZTableName = Nothing
        '
        'SwCheckBox37
        '
        Me.SwCheckBox37.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox37.Location = New System.Drawing.Point(368, 232)
        Me.SwCheckBox37.Name = "SwCheckBox37"
        Me.SwCheckBox37.Size = New System.Drawing.Size(128, 24)
        Me.SwCheckBox37.TabIndex = 358
        Me.SwCheckBox37.Text = "Plantar Fascia"
        Me.SwCheckBox37.ZCheckedColor = Melralin.Solutions.swglobals.Enumerations.swCheckColors.Red
        Me.SwCheckBox37.ZColumnName = "plantar_r"
        Me.SwCheckBox37.ZControlId = 0
        Me.SwCheckBox37.ZDatabaseValue = ""
        Me.SwCheckBox37.ZIsKey = False
        Me.SwCheckBox37.ZSaveValue = Nothing
        Me.SwCheckBox37.ZTableName = Nothing
        '
        'SwCheckBox38
        '
        Me.SwCheckBox38.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox38.Location = New System.Drawing.Point(368, 208)
        Me.SwCheckBox38.Name = "SwCheckBox38"
        Me.SwCheckBox38.Size = New System.Drawing.Size(112, 24)
        Me.SwCheckBox38.TabIndex = 357
        Me.SwCheckBox38.Text = "Talus"
        Me.SwCheckBox38.ZCheckedColor = Melralin.Solutions.swglobals.Enumerations.swCheckColors.Red
        Me.SwCheckBox38.ZColumnName = "talus_r"
        Me.SwCheckBox38.ZControlId = 0
        Me.SwCheckBox38.ZDatabaseValue = ""
        Me.SwCheckBox38.ZIsKey = False
        Me.SwCheckBox38.ZSaveValue = Nothing
        Me.SwCheckBox38.ZTableName = Nothing
        '
        'SwCheckBox39
        '
        Me.SwCheckBox39.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox39.Location = New System.Drawing.Point(368, 184)
        Me.SwCheckBox39.Name = "SwCheckBox39"
        Me.SwCheckBox39.Size = New System.Drawing.Size(112, 24)
        Me.SwCheckBox39.TabIndex = 356
        Me.SwCheckBox39.Text = "Cuboid"
        Me.SwCheckBox39.ZCheckedColor = Melralin.Solutions.swglobals.Enumerations.swCheckColors.Red
        Me.SwCheckBox39.ZColumnName = "cuboid_r"
        Me.SwCheckBox39.ZControlId = 0
        Me.SwCheckBox39.ZDatabaseValue = ""
        Me.SwCheckBox39.ZIsKey = False
        Me.SwCheckBox39.ZSaveValue = Nothing
        Me.SwCheckBox39.ZTableName = Nothing
        '
        'SwCheckBox40
        '
        Me.SwCheckBox40.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox40.Location = New System.Drawing.Point(368, 160)
        Me.SwCheckBox40.Name = "SwCheckBox40"
        Me.SwCheckBox40.Size = New System.Drawing.Size(112, 24)
        Me.SwCheckBox40.TabIndex = 355
        Me.SwCheckBox40.Text = "Calcaneous"
        Me.SwCheckBox40.ZCheckedColor = Melralin.Solutions.swglobals.Enumerations.swCheckColors.Red
        Me.SwCheckBox40.ZColumnName = "calcaneous_r"
        Me.SwCheckBox40.ZControlId = 0
        Me.SwCheckBox40.ZDatabaseValue = ""
        Me.SwCheckBox40.ZIsKey = False
        Me.SwCheckBox40.ZSaveValue = Nothing
        Me.SwCheckBox40.ZTableName = Nothing
        '
        'SwPanel81
        '
        Me.SwPanel81.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel81.Controls.Add(Me.SwRadioButton274)
        Me.SwPanel81.Controls.Add(Me.SwRadioButton275)
        Me.SwPanel81.Location = New System.Drawing.Point(368, 128)
        Me.SwPanel81.Name = "SwPanel81"
        Me.SwPanel81.Size = New System.Drawing.Size(168, 24)
        Me.SwPanel81.TabIndex = 354
        Me.SwPanel81.ZPanelType = 1
        '
        'SwRadioButton274
        '
        Me.SwRadioButton274.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton274.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton274.Name = "SwRadioButton274"
        Me.SwRadioButton274.Size = New System.Drawing.Size(88, 24)
        Me.SwRadioButton274.TabIndex = 6
        Me.SwRadioButton274.Text = "Lateral"
        Me.SwRadioButton274.ZCheckedColor = Melralin.Solutions.swglobals.Enumerations.swCheckColors.Red
        Me.SwRadioButton274.ZColumnName = "malleolus_r"
        Me.SwRadioButton274.ZControlId = 0
        Me.SwRadioButton274.ZDatabaseValue = Nothing
        Me.SwRadioButton274.ZFamily = Melralin.Solutions.swglobals.Enumerations.swFamily.Left
        Me.SwRadioButton274.ZIsKey = False
        Me.SwRadioButton274.ZSaveValue = Nothing
        Me.SwRadioButton274.ZTableName = Nothing
        '
        'SwRadioButton275
        '
        Me.SwRadioButton275.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton275.Location = New System.Drawing.Point(88, 0)
        Me.SwRadioButton275.Name = "SwRadioButton275"
        Me.SwRadioButton275.Size = New System.Drawing.Size(80, 24)
        Me.SwRadioButton275.TabIndex = 7
        Me.SwRadioButton275.Text = "Medial"
        Me.SwRadioButton275.ZCheckedColor = Melralin.Solutions.swglobals.Enumerations.swCheckColors.Red
        Me.SwRadioButton275.ZColumnName = "malleolus_r"
        Me.SwRadioButton275.ZControlId = 0
        Me.SwRadioButton275.ZDatabaseValue = Nothing
        Me.SwRadioButton275.ZFamily = Melralin.Solutions.swglobals.Enumerations.swFamily.None
        Me.SwRadioButton275.ZIsKey = False
        Me.SwRadioButton275.ZSaveValue = Nothing
        Me.SwRadioButton275.ZTableName = Nothing
        '
        'SwCheckBox41
        '
        Me.SwCheckBox41.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox41.Location = New System.Drawing.Point(144, 256)
        Me.SwCheckBox41.Name = "SwCheckBox41"
        Me.SwCheckBox41.Size = New System.Drawing.Size(136, 24)
        Me.SwCheckBox41.TabIndex = 353
        Me.SwCheckBox41.Text = "Achilles Tendon"
        Me.SwCheckBox41.ZCheckedColor = Melralin.Solutions.swglobals.Enumerations.swCheckColors.Red
        Me.SwCheckBox41.ZColumnName = "achilles_l"
        Me.SwCheckBox41.ZControlId = 0
        Me.SwCheckBox41.ZDatabaseValue = ""
        Me.SwCheckBox41.ZIsKey = False
        Me.SwCheckBox41.ZSaveValue = Nothing
        Me.SwCheckBox41.ZTableName = Nothing
        '
        'SwCheckBox42
        '
        Me.SwCheckBox42.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox42.Location = New System.Drawing.Point(144, 232)
        Me.SwCheckBox42.Name = "SwCheckBox42"
        Me.SwCheckBox42.Size = New System.Drawing.Size(128, 24)
        Me.SwCheckBox42.TabIndex = 352
        Me.SwCheckBox42.Text = "Plantar Fascia"
        Me.SwCheckBox42.ZCheckedColor = Melralin.Solutions.swglobals.Enumerations.swCheckColors.Red
        Me.SwCheckBox42.ZColumnName = "plantar_l"
        Me.SwCheckBox42.ZControlId = 0
        Me.SwCheckBox42.ZDatabaseValue = ""
        Me.SwCheckBox42.ZIsKey = False
        Me.SwCheckBox42.ZSaveValue = Nothing
        Me.SwCheckBox42.ZTableName = Nothing
        '
        'SwCheckBox43
        '
        Me.SwCheckBox43.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox43.Location = New System.Drawing.Point(144, 208)
        Me.SwCheckBox43.Name = "SwCheckBox43"
        Me.SwCheckBox43.Size = New System.Drawing.Size(112, 24)
        Me.SwCheckBox43.TabIndex = 351
        Me.SwCheckBox43.Text = "Talus"
        Me.SwCheckBox43.ZCheckedColor = Melralin.Solutions.swglobals.Enumerations.swCheckColors.Red
        Me.SwCheckBox43.ZColumnName = "talus_l"
        Me.SwCheckBox43.ZControlId = 0
        Me.SwCheckBox43.ZDatabaseValue = ""
        Me.SwCheckBox43.ZIsKey = False
        Me.SwCheckBox43.ZSaveValue = Nothing
        Me.SwCheckBox43.ZTableName = Nothing
        '
        'SwCheckBox44
        '
        Me.SwCheckBox44.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox44.Location = New System.Drawing.Point(144, 184)
        Me.SwCheckBox44.Name = "SwCheckBox44"
        Me.SwCheckBox44.Size = New System.Drawing.Size(112, 24)
        Me.SwCheckBox44.TabIndex = 350
        Me.SwCheckBox44.Text = "Cuboid"
        Me.SwCheckBox44.ZCheckedColor = Melralin.Solutions.swglobals.Enumerations.swCheckColors.Red
        Me.SwCheckBox44.ZColumnName = "cuboid_l"
        Me.SwCheckBox44.ZControlId = 0
        Me.SwCheckBox44.ZDatabaseValue = ""
        Me.SwCheckBox44.ZIsKey = False
        Me.SwCheckBox44.ZSaveValue = Nothing
        Me.SwCheckBox44.ZTableName = Nothing
        '
        'SwCheckBox45
        '
        Me.SwCheckBox45.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox45.Location = New System.Drawing.Point(144, 160)
        Me.SwCheckBox45.Name = "SwCheckBox45"
        Me.SwCheckBox45.Size = New System.Drawing.Size(112, 24)
        Me.SwCheckBox45.TabIndex = 349
        Me.SwCheckBox45.Text = "Calcaneous"
        Me.SwCheckBox45.ZCheckedColor = Melralin.Solutions.swglobals.Enumerations.swCheckColors.Red
        Me.SwCheckBox45.ZColumnName = "calcaneous_l"
        Me.SwCheckBox45.ZControlId = 0
        Me.SwCheckBox45.ZDatabaseValue = ""
        Me.SwCheckBox45.ZIsKey = False
        Me.SwCheckBox45.ZSaveValue = Nothing
        Me.SwCheckBox45.ZTableName = Nothing
        '
        'SwPanel82
        '
        Me.SwPanel82.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel82.Controls.Add(Me.SwRadioButton276)
        Me.SwPanel82.Controls.Add(Me.SwRadioButton277)
        Me.SwPanel82.Location = New System.Drawing.Point(144, 128)
        Me.SwPanel82.Name = "SwPanel82"
        Me.SwPanel82.Size = New System.Drawing.Size(168, 24)
        Me.SwPanel82.TabIndex = 348
        Me.SwPanel82.ZPanelType = 1
        '
        'SwRadioButton276
        '
        Me.SwRadioButton276.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton276.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton276.Name = "SwRadioButton276"
        Me.SwRadioButton276.Size = New System.Drawing.Size(88, 24)
        Me.SwRadioButton276.TabIndex = 6
        Me.SwRadioButton276.Text = "Lateral"
        Me.SwRadioButton276.ZCheckedColor = Melralin.Solutions.swglobals.Enumerations.swCheckColors.Red
        Me.SwRadioButton276.ZColumnName = "malleolus_l"
        Me.SwRadioButton276.ZControlId = 0
        Me.SwRadioButton276.ZDatabaseValue = Nothing
        Me.SwRadioButton276.ZFamily = Melralin.Solutions.swglobals.Enumerations.swFamily.Left
        Me.SwRadioButton276.ZIsKey = False
    End Sub

#End Region

End Class
