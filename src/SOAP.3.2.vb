Imports System.Data.SqlClient

Partial Public Class SOAP
    Inherits Melralin.Solutions.swfrmStandardSave.swfrmStandardSave

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.txtVisitId = New melralin.solutions.swWindowControls.swTextBox
        Me.Panel15 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton41 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton42 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton43 = New melralin.solutions.swWindowControls.swRadioButton
        Me.Panel14 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton38 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton39 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton40 = New melralin.solutions.swWindowControls.swRadioButton
        Me.Panel13 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton35 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton36 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton37 = New melralin.solutions.swWindowControls.swRadioButton
        Me.Panel12 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton32 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton33 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton34 = New melralin.solutions.swWindowControls.swRadioButton
        Me.Panel11 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton29 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton30 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton31 = New melralin.solutions.swWindowControls.swRadioButton
        Me.Panel10 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton26 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton27 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton28 = New melralin.solutions.swWindowControls.swRadioButton
        Me.Panel9 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton23 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton24 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton25 = New melralin.solutions.swWindowControls.swRadioButton
        Me.Panel8 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton20 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton21 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton22 = New melralin.solutions.swWindowControls.swRadioButton
        Me.Panel7 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton17 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton18 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton19 = New melralin.solutions.swWindowControls.swRadioButton
        Me.Panel6 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton14 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton15 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton16 = New melralin.solutions.swWindowControls.swRadioButton
        Me.Panel5 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton11 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton12 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton13 = New melralin.solutions.swWindowControls.swRadioButton
        Me.Panel4 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton8 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton9 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton10 = New melralin.solutions.swWindowControls.swRadioButton
        Me.Panel3 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton5 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton6 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton7 = New melralin.solutions.swWindowControls.swRadioButton
        Me.Panel2 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton2 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton3 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton4 = New melralin.solutions.swWindowControls.swRadioButton
        Me.Panel1 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton1 = New melralin.solutions.swWindowControls.swRadioButton
        Me.rbHeadacheBetter = New melralin.solutions.swWindowControls.swRadioButton
        Me.rbHeadacheSame = New melralin.solutions.swWindowControls.swRadioButton
        Me.txtDiagnosis = New melralin.solutions.swWindowControls.swTextBox
        Me.SwLabel16 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel15 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel14 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel13 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel11 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel10 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel9 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel8 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel7 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel6 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel5 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel4 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel3 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel2 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel1 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel12 = New melralin.solutions.swWindowControls.swLabel
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.SwCheckBox66 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox67 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwTextBox9 = New melralin.solutions.swWindowControls.swTextBox
        Me.SwCheckBox64 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox65 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwLabel22 = New melralin.solutions.swWindowControls.swLabel
        Me.SwCheckBox63 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox62 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox61 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwTextBox8 = New melralin.solutions.swWindowControls.swTextBox
        Me.SwCheckBox54 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox55 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox56 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox57 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox58 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox59 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox60 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwLabel21 = New melralin.solutions.swWindowControls.swLabel
        Me.SwTextBox7 = New melralin.solutions.swWindowControls.swTextBox
        Me.SwCheckBox47 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox48 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox49 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox50 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox51 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox52 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox53 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwLabel20 = New melralin.solutions.swWindowControls.swLabel
        Me.SwTextBox6 = New melralin.solutions.swWindowControls.swTextBox
        Me.SwCheckBox40 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox41 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox42 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox43 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox44 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox45 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox46 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwLabel19 = New melralin.solutions.swWindowControls.swLabel
        Me.SwTextBox5 = New melralin.solutions.swWindowControls.swTextBox
        Me.SwCheckBox39 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox38 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox37 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox36 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox35 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox34 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox33 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwLabel18 = New melralin.solutions.swWindowControls.swLabel
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.SwTextBox4 = New melralin.solutions.swWindowControls.swTextBox
        Me.SwCheckBox32 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox31 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwTextBox3 = New melralin.solutions.swWindowControls.swTextBox
        Me.SwTextBox2 = New melralin.solutions.swWindowControls.swTextBox
        Me.SwCheckBox30 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox29 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox28 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox27 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox26 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox25 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox24 = New melralin.solutions.swWindowControls.swCheckBox
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.Panel16 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton44 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton45 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwTextBox1 = New melralin.solutions.swWindowControls.swTextBox
        Me.SwLabel17 = New melralin.solutions.swWindowControls.swLabel
        Me.SwCheckBox23 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox22 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox21 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox20 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox19 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox18 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox17 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox16 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox15 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox14 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox13 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox12 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox11 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox10 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox9 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox8 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox7 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox6 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox5 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox4 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox3 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox2 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox1 = New melralin.solutions.swWindowControls.swCheckBox
        Me.TabPage5 = New System.Windows.Forms.TabPage
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.SuspendLayout()
        '
        'swButtonClose
        '
        Me.swButtonClose.Name = "swButtonClose"
        '
        'pnlStandard
        '
        Me.pnlStandard.Name = "pnlStandard"
        Me.pnlStandard.Size = New System.Drawing.Size(80, 472)
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Location = New System.Drawing.Point(88, 8)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(712, 448)
        Me.TabControl1.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.txtVisitId)
        Me.TabPage1.Controls.Add(Me.Panel15)
        Me.TabPage1.Controls.Add(Me.Panel14)
        Me.TabPage1.Controls.Add(Me.Panel13)
        Me.TabPage1.Controls.Add(Me.Panel12)
        Me.TabPage1.Controls.Add(Me.Panel11)
        Me.TabPage1.Controls.Add(Me.Panel10)
        Me.TabPage1.Controls.Add(Me.Panel9)
        Me.TabPage1.Controls.Add(Me.Panel8)
        Me.TabPage1.Controls.Add(Me.Panel7)
        Me.TabPage1.Controls.Add(Me.Panel6)
        Me.TabPage1.Controls.Add(Me.Panel5)
        Me.TabPage1.Controls.Add(Me.Panel4)
        Me.TabPage1.Controls.Add(Me.Panel3)
        Me.TabPage1.Controls.Add(Me.Panel2)
        Me.TabPage1.Controls.Add(Me.Panel1)
        Me.TabPage1.Controls.Add(Me.txtDiagnosis)
        Me.TabPage1.Controls.Add(Me.SwLabel16)
        Me.TabPage1.Controls.Add(Me.SwLabel15)
        Me.TabPage1.Controls.Add(Me.SwLabel14)
        Me.TabPage1.Controls.Add(Me.SwLabel13)
        Me.TabPage1.Controls.Add(Me.SwLabel11)
        Me.TabPage1.Controls.Add(Me.SwLabel10)
        Me.TabPage1.Controls.Add(Me.SwLabel9)
        Me.TabPage1.Controls.Add(Me.SwLabel8)
        Me.TabPage1.Controls.Add(Me.SwLabel7)
        Me.TabPage1.Controls.Add(Me.SwLabel6)
        Me.TabPage1.Controls.Add(Me.SwLabel5)
        Me.TabPage1.Controls.Add(Me.SwLabel4)
        Me.TabPage1.Controls.Add(Me.SwLabel3)
        Me.TabPage1.Controls.Add(Me.SwLabel2)
        Me.TabPage1.Controls.Add(Me.SwLabel1)
        Me.TabPage1.Controls.Add(Me.SwLabel12)
        Me.TabPage1.Location = New System.Drawing.Point(4, 27)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(704, 417)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Subjective"
        '
        'txtVisitId
        '
        Me.txtVisitId.Location = New System.Drawing.Point(392, 240)
        Me.txtVisitId.Name = "txtVisitId"
        Me.txtVisitId.Size = New System.Drawing.Size(72, 24)
        Me.txtVisitId.TabIndex = 102
        Me.txtVisitId.Text = ""
        Me.txtVisitId.Visible = False
        Me.txtVisitId.ZColumnName = "Visit_Id"
        Me.txtVisitId.ZControlId = CType(0, Short)
        Me.txtVisitId.ZDataType = Nothing
        Me.txtVisitId.ZIsKey = True
        Me.txtVisitId.ZTableName = Nothing
        '
        'Panel15
        '
        Me.Panel15.Controls.Add(Me.SwRadioButton41)
        Me.Panel15.Controls.Add(Me.SwRadioButton42)
        Me.Panel15.Controls.Add(Me.SwRadioButton43)
        Me.Panel15.Location = New System.Drawing.Point(456, 200)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(232, 32)
        Me.Panel15.TabIndex = 101
        '
        'SwRadioButton41
        '
        Me.SwRadioButton41.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton41.Name = "SwRadioButton41"
        Me.SwRadioButton41.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton41.TabIndex = 87
        Me.SwRadioButton41.Text = "Worse"
        Me.SwRadioButton41.ZColumnName = "Ankle"
        Me.SwRadioButton41.ZControlId = CType(0, Short)
        Me.SwRadioButton41.ZDatabaseValue = "Worse"
        Me.SwRadioButton41.ZFamily = CType(0, Short)
        Me.SwRadioButton41.ZIsKey = False
        Me.SwRadioButton41.ZSaveValue = ""
        Me.SwRadioButton41.ZTableName = Nothing
        '
        'SwRadioButton42
        '
        Me.SwRadioButton42.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton42.Name = "SwRadioButton42"
        Me.SwRadioButton42.Size = New System.Drawing.Size(72, 32)
        Me.SwRadioButton42.TabIndex = 85
        Me.SwRadioButton42.Text = "Better"
        Me.SwRadioButton42.ZColumnName = "Ankle"
        Me.SwRadioButton42.ZControlId = CType(0, Short)
        Me.SwRadioButton42.ZDatabaseValue = "Better"
        Me.SwRadioButton42.ZFamily = CType(1, Short)
        Me.SwRadioButton42.ZIsKey = False
        Me.SwRadioButton42.ZSaveValue = ""
        Me.SwRadioButton42.ZTableName = Nothing
        '
        'SwRadioButton43
        '
        Me.SwRadioButton43.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton43.Name = "SwRadioButton43"
        Me.SwRadioButton43.Size = New System.Drawing.Size(64, 32)
        Me.SwRadioButton43.TabIndex = 86
        Me.SwRadioButton43.Text = "Same"
        Me.SwRadioButton43.ZColumnName = "Ankle"
        Me.SwRadioButton43.ZControlId = CType(0, Short)
        Me.SwRadioButton43.ZDatabaseValue = "Same"
        Me.SwRadioButton43.ZFamily = CType(0, Short)
        Me.SwRadioButton43.ZIsKey = False
        Me.SwRadioButton43.ZSaveValue = ""
        Me.SwRadioButton43.ZTableName = Nothing
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.SwRadioButton38)
        Me.Panel14.Controls.Add(Me.SwRadioButton39)
        Me.Panel14.Controls.Add(Me.SwRadioButton40)
        Me.Panel14.Location = New System.Drawing.Point(456, 168)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(240, 32)
        Me.Panel14.TabIndex = 100
        '
        'SwRadioButton38
        '
        Me.SwRadioButton38.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton38.Name = "SwRadioButton38"
        Me.SwRadioButton38.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton38.TabIndex = 83
        Me.SwRadioButton38.Text = "Worse"
        Me.SwRadioButton38.ZColumnName = "Knee"
        Me.SwRadioButton38.ZControlId = CType(0, Short)
        Me.SwRadioButton38.ZDatabaseValue = "Worse"
        Me.SwRadioButton38.ZFamily = CType(0, Short)
        Me.SwRadioButton38.ZIsKey = False
        Me.SwRadioButton38.ZSaveValue = ""
        Me.SwRadioButton38.ZTableName = Nothing
        '
        'SwRadioButton39
        '
        Me.SwRadioButton39.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton39.Name = "SwRadioButton39"
        Me.SwRadioButton39.Size = New System.Drawing.Size(72, 32)
        Me.SwRadioButton39.TabIndex = 81
        Me.SwRadioButton39.Text = "Better"
        Me.SwRadioButton39.ZColumnName = "Knee"
        Me.SwRadioButton39.ZControlId = CType(0, Short)
        Me.SwRadioButton39.ZDatabaseValue = "Better"
        Me.SwRadioButton39.ZFamily = CType(1, Short)
        Me.SwRadioButton39.ZIsKey = False
        Me.SwRadioButton39.ZSaveValue = ""
        Me.SwRadioButton39.ZTableName = Nothing
        '
        'SwRadioButton40
        '
        Me.SwRadioButton40.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton40.Name = "SwRadioButton40"
        Me.SwRadioButton40.Size = New System.Drawing.Size(64, 32)
        Me.SwRadioButton40.TabIndex = 82
        Me.SwRadioButton40.Text = "Same"
        Me.SwRadioButton40.ZColumnName = "Knee"
        Me.SwRadioButton40.ZControlId = CType(0, Short)
        Me.SwRadioButton40.ZDatabaseValue = "Same"
        Me.SwRadioButton40.ZFamily = CType(0, Short)
        Me.SwRadioButton40.ZIsKey = False
        Me.SwRadioButton40.ZSaveValue = ""
        Me.SwRadioButton40.ZTableName = Nothing
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.SwRadioButton35)
        Me.Panel13.Controls.Add(Me.SwRadioButton36)
        Me.Panel13.Controls.Add(Me.SwRadioButton37)
        Me.Panel13.Location = New System.Drawing.Point(456, 136)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(232, 32)
        Me.Panel13.TabIndex = 99
        '
        'SwRadioButton35
        '
        Me.SwRadioButton35.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton35.Name = "SwRadioButton35"
        Me.SwRadioButton35.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton35.TabIndex = 79
        Me.SwRadioButton35.Text = "Worse"
        Me.SwRadioButton35.ZColumnName = "Leg"
        Me.SwRadioButton35.ZControlId = CType(0, Short)
        Me.SwRadioButton35.ZDatabaseValue = "Worse"
        Me.SwRadioButton35.ZFamily = CType(0, Short)
        Me.SwRadioButton35.ZIsKey = False
        Me.SwRadioButton35.ZSaveValue = ""
        Me.SwRadioButton35.ZTableName = Nothing
        '
        'SwRadioButton36
        '
        Me.SwRadioButton36.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton36.Name = "SwRadioButton36"
        Me.SwRadioButton36.Size = New System.Drawing.Size(72, 32)
        Me.SwRadioButton36.TabIndex = 77
        Me.SwRadioButton36.Text = "Better"
        Me.SwRadioButton36.ZColumnName = "Leg"
        Me.SwRadioButton36.ZControlId = CType(0, Short)
        Me.SwRadioButton36.ZDatabaseValue = "Better"
        Me.SwRadioButton36.ZFamily = CType(1, Short)
        Me.SwRadioButton36.ZIsKey = False
        Me.SwRadioButton36.ZSaveValue = ""
        Me.SwRadioButton36.ZTableName = Nothing
        '
        'SwRadioButton37
        '
        Me.SwRadioButton37.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton37.Name = "SwRadioButton37"
        Me.SwRadioButton37.Size = New System.Drawing.Size(64, 32)
        Me.SwRadioButton37.TabIndex = 78
        Me.SwRadioButton37.Text = "Same"
        Me.SwRadioButton37.ZColumnName = "Leg"
        Me.SwRadioButton37.ZControlId = CType(0, Short)
        Me.SwRadioButton37.ZDatabaseValue = "Same"
        Me.SwRadioButton37.ZFamily = CType(0, Short)
        Me.SwRadioButton37.ZIsKey = False
        Me.SwRadioButton37.ZSaveValue = ""
        Me.SwRadioButton37.ZTableName = Nothing
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.SwRadioButton32)
        Me.Panel12.Controls.Add(Me.SwRadioButton33)
        Me.Panel12.Controls.Add(Me.SwRadioButton34)
        Me.Panel12.Location = New System.Drawing.Point(456, 104)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(232, 32)
        Me.Panel12.TabIndex = 98
        '
        'SwRadioButton32
        '
        Me.SwRadioButton32.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton32.Name = "SwRadioButton32"
        Me.SwRadioButton32.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton32.TabIndex = 75
        Me.SwRadioButton32.Text = "Worse"
        Me.SwRadioButton32.ZColumnName = "Buttocks"
        Me.SwRadioButton32.ZControlId = CType(0, Short)
        Me.SwRadioButton32.ZDatabaseValue = "Worse"
        Me.SwRadioButton32.ZFamily = CType(0, Short)
        Me.SwRadioButton32.ZIsKey = False
        Me.SwRadioButton32.ZSaveValue = ""
        Me.SwRadioButton32.ZTableName = Nothing
        '
        'SwRadioButton33
        '
        Me.SwRadioButton33.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton33.Name = "SwRadioButton33"
        Me.SwRadioButton33.Size = New System.Drawing.Size(72, 32)
        Me.SwRadioButton33.TabIndex = 73
        Me.SwRadioButton33.Text = "Better"
        Me.SwRadioButton33.ZColumnName = "Buttocks"
        Me.SwRadioButton33.ZControlId = CType(0, Short)
        Me.SwRadioButton33.ZDatabaseValue = "Better"
        Me.SwRadioButton33.ZFamily = CType(1, Short)
        Me.SwRadioButton33.ZIsKey = False
        Me.SwRadioButton33.ZSaveValue = ""
        Me.SwRadioButton33.ZTableName = Nothing
        '
        'SwRadioButton34
        '
        Me.SwRadioButton34.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton34.Name = "SwRadioButton34"
        Me.SwRadioButton34.Size = New System.Drawing.Size(64, 32)
        Me.SwRadioButton34.TabIndex = 74
        Me.SwRadioButton34.Text = "Same"
        Me.SwRadioButton34.ZColumnName = "Buttocks"
        Me.SwRadioButton34.ZControlId = CType(0, Short)
        Me.SwRadioButton34.ZDatabaseValue = "Same"
        Me.SwRadioButton34.ZFamily = CType(0, Short)
        Me.SwRadioButton34.ZIsKey = False
        Me.SwRadioButton34.ZSaveValue = ""
        Me.SwRadioButton34.ZTableName = Nothing
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.SwRadioButton29)
        Me.Panel11.Controls.Add(Me.SwRadioButton30)
        Me.Panel11.Controls.Add(Me.SwRadioButton31)
        Me.Panel11.Location = New System.Drawing.Point(456, 72)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(232, 32)
        Me.Panel11.TabIndex = 97
        '
        'SwRadioButton29
        '
        Me.SwRadioButton29.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton29.Name = "SwRadioButton29"
        Me.SwRadioButton29.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton29.TabIndex = 71
        Me.SwRadioButton29.Text = "Worse"
        Me.SwRadioButton29.ZColumnName = "Hips"
        Me.SwRadioButton29.ZControlId = CType(0, Short)
        Me.SwRadioButton29.ZDatabaseValue = "Worse"
        Me.SwRadioButton29.ZFamily = CType(0, Short)
        Me.SwRadioButton29.ZIsKey = False
        Me.SwRadioButton29.ZSaveValue = ""
        Me.SwRadioButton29.ZTableName = Nothing
        '
        'SwRadioButton30
        '
        Me.SwRadioButton30.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton30.Name = "SwRadioButton30"
        Me.SwRadioButton30.Size = New System.Drawing.Size(72, 32)
        Me.SwRadioButton30.TabIndex = 69
        Me.SwRadioButton30.Text = "Better"
        Me.SwRadioButton30.ZColumnName = "Hips"
        Me.SwRadioButton30.ZControlId = CType(0, Short)
        Me.SwRadioButton30.ZDatabaseValue = "Better"
        Me.SwRadioButton30.ZFamily = CType(1, Short)
        Me.SwRadioButton30.ZIsKey = False
        Me.SwRadioButton30.ZSaveValue = ""
        Me.SwRadioButton30.ZTableName = Nothing
        '
        'SwRadioButton31
        '
        Me.SwRadioButton31.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton31.Name = "SwRadioButton31"
        Me.SwRadioButton31.Size = New System.Drawing.Size(64, 32)
        Me.SwRadioButton31.TabIndex = 70
        Me.SwRadioButton31.Text = "Same"
        Me.SwRadioButton31.ZColumnName = "Hips"
        Me.SwRadioButton31.ZControlId = CType(0, Short)
        Me.SwRadioButton31.ZDatabaseValue = "Same"
        Me.SwRadioButton31.ZFamily = CType(0, Short)
        Me.SwRadioButton31.ZIsKey = False
        Me.SwRadioButton31.ZSaveValue = ""
        Me.SwRadioButton31.ZTableName = Nothing
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.SwRadioButton26)
        Me.Panel10.Controls.Add(Me.SwRadioButton27)
        Me.Panel10.Controls.Add(Me.SwRadioButton28)
        Me.Panel10.Location = New System.Drawing.Point(456, 40)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(232, 32)
        Me.Panel10.TabIndex = 96
        '
        'SwRadioButton26
        '
        Me.SwRadioButton26.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton26.Name = "SwRadioButton26"
        Me.SwRadioButton26.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton26.TabIndex = 67
        Me.SwRadioButton26.Text = "Worse"
        Me.SwRadioButton26.ZColumnName = "LowBack"
        Me.SwRadioButton26.ZControlId = CType(0, Short)
        Me.SwRadioButton26.ZDatabaseValue = "Worse"
        Me.SwRadioButton26.ZFamily = CType(0, Short)
        Me.SwRadioButton26.ZIsKey = False
        Me.SwRadioButton26.ZSaveValue = ""
        Me.SwRadioButton26.ZTableName = Nothing
        '
        'SwRadioButton27
        '
        Me.SwRadioButton27.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton27.Name = "SwRadioButton27"
        Me.SwRadioButton27.Size = New System.Drawing.Size(72, 32)
        Me.SwRadioButton27.TabIndex = 65
        Me.SwRadioButton27.Text = "Better"
        Me.SwRadioButton27.ZColumnName = "LowBack"
        Me.SwRadioButton27.ZControlId = CType(0, Short)
        Me.SwRadioButton27.ZDatabaseValue = "Better"
        Me.SwRadioButton27.ZFamily = CType(1, Short)
        Me.SwRadioButton27.ZIsKey = False
        Me.SwRadioButton27.ZSaveValue = ""
        Me.SwRadioButton27.ZTableName = Nothing
        '
        'SwRadioButton28
        '
        Me.SwRadioButton28.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton28.Name = "SwRadioButton28"
        Me.SwRadioButton28.Size = New System.Drawing.Size(64, 32)
        Me.SwRadioButton28.TabIndex = 66
        Me.SwRadioButton28.Text = "Same"
        Me.SwRadioButton28.ZColumnName = "LowBack"
        Me.SwRadioButton28.ZControlId = CType(0, Short)
        Me.SwRadioButton28.ZDatabaseValue = "Same"
        Me.SwRadioButton28.ZFamily = CType(0, Short)
        Me.SwRadioButton28.ZIsKey = False
        Me.SwRadioButton28.ZSaveValue = ""
        Me.SwRadioButton28.ZTableName = Nothing
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.SwRadioButton23)
        Me.Panel9.Controls.Add(Me.SwRadioButton24)
        Me.Panel9.Controls.Add(Me.SwRadioButton25)
        Me.Panel9.Location = New System.Drawing.Point(456, 8)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(224, 32)
        Me.Panel9.TabIndex = 95
        '
        'SwRadioButton23
        '
        Me.SwRadioButton23.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton23.Name = "SwRadioButton23"
        Me.SwRadioButton23.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton23.TabIndex = 63
        Me.SwRadioButton23.Text = "Worse"
        Me.SwRadioButton23.ZColumnName = "Midback"
        Me.SwRadioButton23.ZControlId = CType(0, Short)
        Me.SwRadioButton23.ZDatabaseValue = "Worse"
        Me.SwRadioButton23.ZFamily = CType(0, Short)
        Me.SwRadioButton23.ZIsKey = False
        Me.SwRadioButton23.ZSaveValue = ""
        Me.SwRadioButton23.ZTableName = Nothing
        '
        'SwRadioButton24
        '
        Me.SwRadioButton24.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton24.Name = "SwRadioButton24"
        Me.SwRadioButton24.Size = New System.Drawing.Size(72, 32)
        Me.SwRadioButton24.TabIndex = 61
        Me.SwRadioButton24.Text = "Better"
        Me.SwRadioButton24.ZColumnName = "Midback"
        Me.SwRadioButton24.ZControlId = CType(0, Short)
        Me.SwRadioButton24.ZDatabaseValue = "Better"
        Me.SwRadioButton24.ZFamily = CType(1, Short)
        Me.SwRadioButton24.ZIsKey = False
        Me.SwRadioButton24.ZSaveValue = ""
        Me.SwRadioButton24.ZTableName = Nothing
        '
        'SwRadioButton25
        '
        Me.SwRadioButton25.Location = New System.Drawing.Point(72, 0)
        Me.SwRadioButton25.Name = "SwRadioButton25"
        Me.SwRadioButton25.Size = New System.Drawing.Size(64, 32)
        Me.SwRadioButton25.TabIndex = 62
        Me.SwRadioButton25.Text = "Same"
        Me.SwRadioButton25.ZColumnName = "Midback"
        Me.SwRadioButton25.ZControlId = CType(0, Short)
        Me.SwRadioButton25.ZDatabaseValue = "Same"
        Me.SwRadioButton25.ZFamily = CType(0, Short)
        Me.SwRadioButton25.ZIsKey = False
        Me.SwRadioButton25.ZSaveValue = ""
        Me.SwRadioButton25.ZTableName = Nothing
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.SwRadioButton20)
        Me.Panel8.Controls.Add(Me.SwRadioButton21)
        Me.Panel8.Controls.Add(Me.SwRadioButton22)
        Me.Panel8.Location = New System.Drawing.Point(96, 232)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(232, 32)
        Me.Panel8.TabIndex = 94
        '
        'SwRadioButton20
        '
        Me.SwRadioButton20.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton20.Name = "SwRadioButton20"
        Me.SwRadioButton20.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton20.TabIndex = 59
        Me.SwRadioButton20.Text = "Worse"
        Me.SwRadioButton20.ZColumnName = "Chest"
        Me.SwRadioButton20.ZControlId = CType(0, Short)
        Me.SwRadioButton20.ZDatabaseValue = "Worse"
        Me.SwRadioButton20.ZFamily = CType(0, Short)
        Me.SwRadioButton20.ZIsKey = False
        Me.SwRadioButton20.ZSaveValue = ""
        Me.SwRadioButton20.ZTableName = Nothing
        '
        'SwRadioButton21
        '
        Me.SwRadioButton21.Location = New System.Drawing.Point(8, 0)
        Me.SwRadioButton21.Name = "SwRadioButton21"
        Me.SwRadioButton21.Size = New System.Drawing.Size(72, 32)
        Me.SwRadioButton21.TabIndex = 57
        Me.SwRadioButton21.Text = "Better"
        Me.SwRadioButton21.ZColumnName = "Chest"
        Me.SwRadioButton21.ZControlId = CType(0, Short)
        Me.SwRadioButton21.ZDatabaseValue = "Better"
        Me.SwRadioButton21.ZFamily = CType(1, Short)
        Me.SwRadioButton21.ZIsKey = False
        Me.SwRadioButton21.ZSaveValue = ""
        Me.SwRadioButton21.ZTableName = Nothing
        '
        'SwRadioButton22
        '
        Me.SwRadioButton22.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton22.Name = "SwRadioButton22"
        Me.SwRadioButton22.Size = New System.Drawing.Size(64, 32)
        Me.SwRadioButton22.TabIndex = 58
        Me.SwRadioButton22.Text = "Same"
        Me.SwRadioButton22.ZColumnName = "Chest"
        Me.SwRadioButton22.ZControlId = CType(0, Short)
        Me.SwRadioButton22.ZDatabaseValue = "Same"
        Me.SwRadioButton22.ZFamily = CType(0, Short)
        Me.SwRadioButton22.ZIsKey = False
        Me.SwRadioButton22.ZSaveValue = ""
        Me.SwRadioButton22.ZTableName = Nothing
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.SwRadioButton17)
        Me.Panel7.Controls.Add(Me.SwRadioButton18)
        Me.Panel7.Controls.Add(Me.SwRadioButton19)
        Me.Panel7.Location = New System.Drawing.Point(96, 200)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(232, 32)
        Me.Panel7.TabIndex = 93
        '
        'SwRadioButton17
        '
        Me.SwRadioButton17.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton17.Name = "SwRadioButton17"
        Me.SwRadioButton17.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton17.TabIndex = 55
        Me.SwRadioButton17.Text = "Worse"
        Me.SwRadioButton17.ZColumnName = "Wrist"
        Me.SwRadioButton17.ZControlId = CType(0, Short)
        Me.SwRadioButton17.ZDatabaseValue = "Worse"
        Me.SwRadioButton17.ZFamily = CType(0, Short)
        Me.SwRadioButton17.ZIsKey = False
        Me.SwRadioButton17.ZSaveValue = ""
        Me.SwRadioButton17.ZTableName = Nothing
        '
        'SwRadioButton18
        '
        Me.SwRadioButton18.Location = New System.Drawing.Point(8, 0)
        Me.SwRadioButton18.Name = "SwRadioButton18"
        Me.SwRadioButton18.Size = New System.Drawing.Size(72, 32)
        Me.SwRadioButton18.TabIndex = 53
        Me.SwRadioButton18.Text = "Better"
        Me.SwRadioButton18.ZColumnName = "Wrist"
        Me.SwRadioButton18.ZControlId = CType(0, Short)
        Me.SwRadioButton18.ZDatabaseValue = "Better"
        Me.SwRadioButton18.ZFamily = CType(1, Short)
        Me.SwRadioButton18.ZIsKey = False
        Me.SwRadioButton18.ZSaveValue = ""
        Me.SwRadioButton18.ZTableName = Nothing
        '
        'SwRadioButton19
        '
        Me.SwRadioButton19.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton19.Name = "SwRadioButton19"
        Me.SwRadioButton19.Size = New System.Drawing.Size(64, 32)
        Me.SwRadioButton19.TabIndex = 54
        Me.SwRadioButton19.Text = "Same"
        Me.SwRadioButton19.ZColumnName = "Wrist"
        Me.SwRadioButton19.ZControlId = CType(0, Short)
        Me.SwRadioButton19.ZDatabaseValue = "Same"
        Me.SwRadioButton19.ZFamily = CType(0, Short)
        Me.SwRadioButton19.ZIsKey = False
        Me.SwRadioButton19.ZSaveValue = ""
        Me.SwRadioButton19.ZTableName = Nothing
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.SwRadioButton14)
        Me.Panel6.Controls.Add(Me.SwRadioButton15)
        Me.Panel6.Controls.Add(Me.SwRadioButton16)
        Me.Panel6.Location = New System.Drawing.Point(96, 168)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(232, 32)
        Me.Panel6.TabIndex = 92
        '
        'SwRadioButton14
        '
        Me.SwRadioButton14.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton14.Name = "SwRadioButton14"
        Me.SwRadioButton14.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton14.TabIndex = 51
        Me.SwRadioButton14.Text = "Worse"
        Me.SwRadioButton14.ZColumnName = "Elbow"
        Me.SwRadioButton14.ZControlId = CType(0, Short)
        Me.SwRadioButton14.ZDatabaseValue = "Worse"
        Me.SwRadioButton14.ZFamily = CType(0, Short)
        Me.SwRadioButton14.ZIsKey = False
        Me.SwRadioButton14.ZSaveValue = ""
        Me.SwRadioButton14.ZTableName = Nothing
        '
        'SwRadioButton15
        '
        Me.SwRadioButton15.Location = New System.Drawing.Point(8, 0)
        Me.SwRadioButton15.Name = "SwRadioButton15"
        Me.SwRadioButton15.Size = New System.Drawing.Size(72, 32)
        Me.SwRadioButton15.TabIndex = 49
        Me.SwRadioButton15.Text = "Better"
        Me.SwRadioButton15.ZColumnName = "Elbow"
        Me.SwRadioButton15.ZControlId = CType(0, Short)
        Me.SwRadioButton15.ZDatabaseValue = "Better"
        Me.SwRadioButton15.ZFamily = CType(1, Short)
        Me.SwRadioButton15.ZIsKey = False
        Me.SwRadioButton15.ZSaveValue = ""
        Me.SwRadioButton15.ZTableName = Nothing
        '
        'SwRadioButton16
        '
        Me.SwRadioButton16.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton16.Name = "SwRadioButton16"
        Me.SwRadioButton16.Size = New System.Drawing.Size(64, 32)
        Me.SwRadioButton16.TabIndex = 50
        Me.SwRadioButton16.Text = "Same"
        Me.SwRadioButton16.ZColumnName = "Elbow"
        Me.SwRadioButton16.ZControlId = CType(0, Short)
        Me.SwRadioButton16.ZDatabaseValue = "Same"
        Me.SwRadioButton16.ZFamily = CType(0, Short)
        Me.SwRadioButton16.ZIsKey = False
        Me.SwRadioButton16.ZSaveValue = ""
        Me.SwRadioButton16.ZTableName = Nothing
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.SwRadioButton11)
        Me.Panel5.Controls.Add(Me.SwRadioButton12)
        Me.Panel5.Controls.Add(Me.SwRadioButton13)
        Me.Panel5.Location = New System.Drawing.Point(96, 136)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(240, 32)
        Me.Panel5.TabIndex = 91
        '
        'SwRadioButton11
        '
        Me.SwRadioButton11.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton11.Name = "SwRadioButton11"
        Me.SwRadioButton11.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton11.TabIndex = 47
        Me.SwRadioButton11.Text = "Worse"
        Me.SwRadioButton11.ZColumnName = "Arm"
        Me.SwRadioButton11.ZControlId = CType(0, Short)
        Me.SwRadioButton11.ZDatabaseValue = "Worse"
        Me.SwRadioButton11.ZFamily = CType(0, Short)
        Me.SwRadioButton11.ZIsKey = False
        Me.SwRadioButton11.ZSaveValue = ""
        Me.SwRadioButton11.ZTableName = Nothing
        '
        'SwRadioButton12
        '
        Me.SwRadioButton12.Location = New System.Drawing.Point(8, 0)
        Me.SwRadioButton12.Name = "SwRadioButton12"
        Me.SwRadioButton12.Size = New System.Drawing.Size(72, 32)
        Me.SwRadioButton12.TabIndex = 45
        Me.SwRadioButton12.Text = "Better"
        Me.SwRadioButton12.ZColumnName = "Arm"
        Me.SwRadioButton12.ZControlId = CType(0, Short)
        Me.SwRadioButton12.ZDatabaseValue = "Better"
        Me.SwRadioButton12.ZFamily = CType(1, Short)
        Me.SwRadioButton12.ZIsKey = False
        Me.SwRadioButton12.ZSaveValue = ""
        Me.SwRadioButton12.ZTableName = Nothing
        '
        'SwRadioButton13
        '
        Me.SwRadioButton13.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton13.Name = "SwRadioButton13"
        Me.SwRadioButton13.Size = New System.Drawing.Size(64, 32)
        Me.SwRadioButton13.TabIndex = 46
        Me.SwRadioButton13.Text = "Same"
        Me.SwRadioButton13.ZColumnName = "Arm"
        Me.SwRadioButton13.ZControlId = CType(0, Short)
        Me.SwRadioButton13.ZDatabaseValue = "Same"
        Me.SwRadioButton13.ZFamily = CType(0, Short)
        Me.SwRadioButton13.ZIsKey = False
        Me.SwRadioButton13.ZSaveValue = ""
        Me.SwRadioButton13.ZTableName = Nothing
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.SwRadioButton8)
        Me.Panel4.Controls.Add(Me.SwRadioButton9)
        Me.Panel4.Controls.Add(Me.SwRadioButton10)
        Me.Panel4.Location = New System.Drawing.Point(96, 104)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(224, 32)
        Me.Panel4.TabIndex = 90
        '
        'SwRadioButton8
        '
        Me.SwRadioButton8.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton8.Name = "SwRadioButton8"
        Me.SwRadioButton8.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton8.TabIndex = 43
        Me.SwRadioButton8.Text = "Worse"
        Me.SwRadioButton8.ZColumnName = "Shoulder"
        Me.SwRadioButton8.ZControlId = CType(0, Short)
        Me.SwRadioButton8.ZDatabaseValue = "Worse"
        Me.SwRadioButton8.ZFamily = CType(0, Short)
        Me.SwRadioButton8.ZIsKey = False
        Me.SwRadioButton8.ZSaveValue = ""
        Me.SwRadioButton8.ZTableName = Nothing
        '
        'SwRadioButton9
        '
        Me.SwRadioButton9.Location = New System.Drawing.Point(8, 0)
        Me.SwRadioButton9.Name = "SwRadioButton9"
        Me.SwRadioButton9.Size = New System.Drawing.Size(72, 32)
        Me.SwRadioButton9.TabIndex = 41
        Me.SwRadioButton9.Text = "Better"
        Me.SwRadioButton9.ZColumnName = "Shoulder"
        Me.SwRadioButton9.ZControlId = CType(0, Short)
        Me.SwRadioButton9.ZDatabaseValue = "Better"
        Me.SwRadioButton9.ZFamily = CType(1, Short)
        Me.SwRadioButton9.ZIsKey = False
        Me.SwRadioButton9.ZSaveValue = ""
        Me.SwRadioButton9.ZTableName = Nothing
        '
        'SwRadioButton10
        '
        Me.SwRadioButton10.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton10.Name = "SwRadioButton10"
        Me.SwRadioButton10.Size = New System.Drawing.Size(64, 32)
        Me.SwRadioButton10.TabIndex = 42
        Me.SwRadioButton10.Text = "Same"
        Me.SwRadioButton10.ZColumnName = "Shoulder"
        Me.SwRadioButton10.ZControlId = CType(0, Short)
        Me.SwRadioButton10.ZDatabaseValue = "Same"
        Me.SwRadioButton10.ZFamily = CType(0, Short)
        Me.SwRadioButton10.ZIsKey = False
        Me.SwRadioButton10.ZSaveValue = ""
        Me.SwRadioButton10.ZTableName = Nothing
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.SwRadioButton5)
        Me.Panel3.Controls.Add(Me.SwRadioButton6)
        Me.Panel3.Controls.Add(Me.SwRadioButton7)
        Me.Panel3.Location = New System.Drawing.Point(96, 72)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(232, 32)
        Me.Panel3.TabIndex = 89
        '
        'SwRadioButton5
        '
        Me.SwRadioButton5.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton5.Name = "SwRadioButton5"
        Me.SwRadioButton5.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton5.TabIndex = 39
        Me.SwRadioButton5.Text = "Worse"
        Me.SwRadioButton5.ZColumnName = "Neck"
        Me.SwRadioButton5.ZControlId = CType(0, Short)
        Me.SwRadioButton5.ZDatabaseValue = "Worse"
        Me.SwRadioButton5.ZFamily = CType(0, Short)
        Me.SwRadioButton5.ZIsKey = False
        Me.SwRadioButton5.ZSaveValue = ""
        Me.SwRadioButton5.ZTableName = Nothing
        '
        'SwRadioButton6
        '
        Me.SwRadioButton6.Location = New System.Drawing.Point(8, 0)
        Me.SwRadioButton6.Name = "SwRadioButton6"
        Me.SwRadioButton6.Size = New System.Drawing.Size(72, 32)
        Me.SwRadioButton6.TabIndex = 37
        Me.SwRadioButton6.Text = "Better"
        Me.SwRadioButton6.ZColumnName = "Neck"
        Me.SwRadioButton6.ZControlId = CType(0, Short)
        Me.SwRadioButton6.ZDatabaseValue = "Better"
        Me.SwRadioButton6.ZFamily = CType(1, Short)
        Me.SwRadioButton6.ZIsKey = False
        Me.SwRadioButton6.ZSaveValue = ""
        Me.SwRadioButton6.ZTableName = Nothing
        '
        'SwRadioButton7
        '
        Me.SwRadioButton7.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton7.Name = "SwRadioButton7"
        Me.SwRadioButton7.Size = New System.Drawing.Size(64, 32)
        Me.SwRadioButton7.TabIndex = 38
        Me.SwRadioButton7.Text = "Same"
        Me.SwRadioButton7.ZColumnName = "Neck"
        Me.SwRadioButton7.ZControlId = CType(0, Short)
        Me.SwRadioButton7.ZDatabaseValue = "Same"
        Me.SwRadioButton7.ZFamily = CType(0, Short)
        Me.SwRadioButton7.ZIsKey = False
        Me.SwRadioButton7.ZSaveValue = ""
        Me.SwRadioButton7.ZTableName = Nothing
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.SwRadioButton2)
        Me.Panel2.Controls.Add(Me.SwRadioButton3)
        Me.Panel2.Controls.Add(Me.SwRadioButton4)
        Me.Panel2.Location = New System.Drawing.Point(96, 40)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(232, 32)
        Me.Panel2.TabIndex = 88
        '
        'SwRadioButton2
        '
        Me.SwRadioButton2.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton2.Name = "SwRadioButton2"
        Me.SwRadioButton2.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton2.TabIndex = 35
        Me.SwRadioButton2.Text = "Worse"
        Me.SwRadioButton2.ZColumnName = "Jaw"
        Me.SwRadioButton2.ZControlId = CType(0, Short)
        Me.SwRadioButton2.ZDatabaseValue = "Worse"
        Me.SwRadioButton2.ZFamily = CType(0, Short)
        Me.SwRadioButton2.ZIsKey = False
        Me.SwRadioButton2.ZSaveValue = ""
        Me.SwRadioButton2.ZTableName = Nothing
        '
        'SwRadioButton3
        '
        Me.SwRadioButton3.Location = New System.Drawing.Point(8, 0)
        Me.SwRadioButton3.Name = "SwRadioButton3"
        Me.SwRadioButton3.Size = New System.Drawing.Size(72, 32)
        Me.SwRadioButton3.TabIndex = 33
        Me.SwRadioButton3.Text = "Better"
        Me.SwRadioButton3.ZColumnName = "Jaw"
        Me.SwRadioButton3.ZControlId = CType(0, Short)
        Me.SwRadioButton3.ZDatabaseValue = "Better"
        Me.SwRadioButton3.ZFamily = CType(1, Short)
        Me.SwRadioButton3.ZIsKey = False
        Me.SwRadioButton3.ZSaveValue = ""
        Me.SwRadioButton3.ZTableName = Nothing
        '
        'SwRadioButton4
        '
        Me.SwRadioButton4.Location = New System.Drawing.Point(80, 0)
        Me.SwRadioButton4.Name = "SwRadioButton4"
        Me.SwRadioButton4.Size = New System.Drawing.Size(64, 32)
        Me.SwRadioButton4.TabIndex = 34
        Me.SwRadioButton4.Text = "Same"
        Me.SwRadioButton4.ZColumnName = "Jaw"
        Me.SwRadioButton4.ZControlId = CType(0, Short)
        Me.SwRadioButton4.ZDatabaseValue = "Same"
        Me.SwRadioButton4.ZFamily = CType(0, Short)
        Me.SwRadioButton4.ZIsKey = False
        Me.SwRadioButton4.ZSaveValue = ""
        Me.SwRadioButton4.ZTableName = Nothing
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.SwRadioButton1)
        Me.Panel1.Controls.Add(Me.rbHeadacheBetter)
        Me.Panel1.Controls.Add(Me.rbHeadacheSame)
        Me.Panel1.Location = New System.Drawing.Point(104, 16)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(224, 24)
        Me.Panel1.TabIndex = 87
        '
        'SwRadioButton1
        '
        Me.SwRadioButton1.Location = New System.Drawing.Point(152, -8)
        Me.SwRadioButton1.Name = "SwRadioButton1"
        Me.SwRadioButton1.Size = New System.Drawing.Size(80, 32)
        Me.SwRadioButton1.TabIndex = 28
        Me.SwRadioButton1.Text = "Worse"
        Me.SwRadioButton1.ZColumnName = "Headache"
        Me.SwRadioButton1.ZControlId = CType(0, Short)
        Me.SwRadioButton1.ZDatabaseValue = ""
        Me.SwRadioButton1.ZFamily = CType(0, Short)
        Me.SwRadioButton1.ZIsKey = False
        Me.SwRadioButton1.ZSaveValue = ""
        Me.SwRadioButton1.ZTableName = Nothing
        '
        'rbHeadacheBetter
        '
        Me.rbHeadacheBetter.Location = New System.Drawing.Point(0, -8)
        Me.rbHeadacheBetter.Name = "rbHeadacheBetter"
        Me.rbHeadacheBetter.Size = New System.Drawing.Size(72, 32)
        Me.rbHeadacheBetter.TabIndex = 26
        Me.rbHeadacheBetter.Text = "Better"
        Me.rbHeadacheBetter.ZColumnName = "Headache"
        Me.rbHeadacheBetter.ZControlId = CType(0, Short)
        Me.rbHeadacheBetter.ZDatabaseValue = ""
        Me.rbHeadacheBetter.ZFamily = CType(1, Short)
        Me.rbHeadacheBetter.ZIsKey = False
        Me.rbHeadacheBetter.ZSaveValue = ""
        Me.rbHeadacheBetter.ZTableName = Nothing
        '
        'rbHeadacheSame
        '
        Me.rbHeadacheSame.Location = New System.Drawing.Point(72, -8)
        Me.rbHeadacheSame.Name = "rbHeadacheSame"
        Me.rbHeadacheSame.Size = New System.Drawing.Size(64, 32)
        Me.rbHeadacheSame.TabIndex = 27
        Me.rbHeadacheSame.Text = "Same"
        Me.rbHeadacheSame.ZColumnName = "Headache"
        Me.rbHeadacheSame.ZControlId = CType(0, Short)
        Me.rbHeadacheSame.ZDatabaseValue = ""
        Me.rbHeadacheSame.ZFamily = CType(0, Short)
        Me.rbHeadacheSame.ZIsKey = False
        Me.rbHeadacheSame.ZSaveValue = ""
        Me.rbHeadacheSame.ZTableName = Nothing
        '
        'txtDiagnosis
        '
        Me.txtDiagnosis.Location = New System.Drawing.Point(104, 272)
        Me.txtDiagnosis.Multiline = True
        Me.txtDiagnosis.Name = "txtDiagnosis"
        Me.txtDiagnosis.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDiagnosis.Size = New System.Drawing.Size(568, 128)
        Me.txtDiagnosis.TabIndex = 86
        Me.txtDiagnosis.Text = ""
        Me.txtDiagnosis.ZColumnName = "Subjective_Comments"
        Me.txtDiagnosis.ZControlId = CType(0, Short)
        Me.txtDiagnosis.ZDataType = Nothing
        Me.txtDiagnosis.ZIsKey = False
        Me.txtDiagnosis.ZTableName = Nothing
        '
        'SwLabel16
        '
        Me.SwLabel16.Location = New System.Drawing.Point(8, 280)
        Me.SwLabel16.Name = "SwLabel16"
        Me.SwLabel16.Size = New System.Drawing.Size(88, 23)
        Me.SwLabel16.TabIndex = 85
        Me.SwLabel16.Text = "Comments:"
        Me.SwLabel16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SwLabel15
        '
        Me.SwLabel15.Location = New System.Drawing.Point(360, 200)
        Me.SwLabel15.Name = "SwLabel15"
        Me.SwLabel15.Size = New System.Drawing.Size(96, 30)
        Me.SwLabel15.TabIndex = 81
        Me.SwLabel15.Text = "Ankle:"
        Me.SwLabel15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SwLabel14
        '
        Me.SwLabel14.Location = New System.Drawing.Point(360, 168)
        Me.SwLabel14.Name = "SwLabel14"
        Me.SwLabel14.Size = New System.Drawing.Size(96, 30)
        Me.SwLabel14.TabIndex = 77
        Me.SwLabel14.Text = "Knee:"
        Me.SwLabel14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SwLabel13
        '
        Me.SwLabel13.Location = New System.Drawing.Point(360, 136)
        Me.SwLabel13.Name = "SwLabel13"
        Me.SwLabel13.Size = New System.Drawing.Size(96, 30)
        Me.SwLabel13.TabIndex = 73
        Me.SwLabel13.Text = "Leg:"
        Me.SwLabel13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SwLabel11
        '
        Me.SwLabel11.Location = New System.Drawing.Point(360, 104)
        Me.SwLabel11.Name = "SwLabel11"
        Me.SwLabel11.Size = New System.Drawing.Size(96, 30)
        Me.SwLabel11.TabIndex = 69
        Me.SwLabel11.Text = "Buttocks:"
        Me.SwLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SwLabel10
        '
        Me.SwLabel10.Location = New System.Drawing.Point(360, 72)
        Me.SwLabel10.Name = "SwLabel10"
        Me.SwLabel10.Size = New System.Drawing.Size(96, 30)
        Me.SwLabel10.TabIndex = 65
        Me.SwLabel10.Text = "Hip:"
        Me.SwLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SwLabel9
        '
        Me.SwLabel9.Location = New System.Drawing.Point(360, 40)
        Me.SwLabel9.Name = "SwLabel9"
        Me.SwLabel9.Size = New System.Drawing.Size(96, 30)
        Me.SwLabel9.TabIndex = 61
        Me.SwLabel9.Text = "Lower Back:"
        Me.SwLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SwLabel8
        '
        Me.SwLabel8.Location = New System.Drawing.Point(360, 8)
        Me.SwLabel8.Name = "SwLabel8"
        Me.SwLabel8.Size = New System.Drawing.Size(96, 30)
        Me.SwLabel8.TabIndex = 57
        Me.SwLabel8.Text = "Midback:"
        Me.SwLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SwLabel7
        '
        Me.SwLabel7.Location = New System.Drawing.Point(8, 232)
        Me.SwLabel7.Name = "SwLabel7"
        Me.SwLabel7.Size = New System.Drawing.Size(96, 30)
        Me.SwLabel7.TabIndex = 53
        Me.SwLabel7.Text = "Chest:"
        Me.SwLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SwLabel6
        '
        Me.SwLabel6.Location = New System.Drawing.Point(8, 200)
        Me.SwLabel6.Name = "SwLabel6"
        Me.SwLabel6.Size = New System.Drawing.Size(96, 30)
        Me.SwLabel6.TabIndex = 49
        Me.SwLabel6.Text = "Wrist/Hand:"
        Me.SwLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SwLabel5
        '
        Me.SwLabel5.Location = New System.Drawing.Point(8, 168)
        Me.SwLabel5.Name = "SwLabel5"
        Me.SwLabel5.Size = New System.Drawing.Size(88, 30)
        Me.SwLabel5.TabIndex = 45
        Me.SwLabel5.Text = "Elbow/Forearm:"
        Me.SwLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SwLabel4
        '
        Me.SwLabel4.Location = New System.Drawing.Point(8, 136)
        Me.SwLabel4.Name = "SwLabel4"
        Me.SwLabel4.Size = New System.Drawing.Size(96, 30)
        Me.SwLabel4.TabIndex = 41
        Me.SwLabel4.Text = "Arm:"
        Me.SwLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SwLabel3
        '
        Me.SwLabel3.Location = New System.Drawing.Point(8, 104)
        Me.SwLabel3.Name = "SwLabel3"
        Me.SwLabel3.Size = New System.Drawing.Size(96, 30)
        Me.SwLabel3.TabIndex = 37
        Me.SwLabel3.Text = "Shoulder:"
        Me.SwLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SwLabel2
        '
        Me.SwLabel2.Location = New System.Drawing.Point(8, 72)
        Me.SwLabel2.Name = "SwLabel2"
        Me.SwLabel2.Size = New System.Drawing.Size(96, 30)
        Me.SwLabel2.TabIndex = 33
        Me.SwLabel2.Text = "Neck:"
        Me.SwLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SwLabel1
        '
        Me.SwLabel1.Location = New System.Drawing.Point(8, 40)
        Me.SwLabel1.Name = "SwLabel1"
        Me.SwLabel1.Size = New System.Drawing.Size(96, 30)
        Me.SwLabel1.TabIndex = 29
        Me.SwLabel1.Text = "Jaw:"
        Me.SwLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SwLabel12
        '
        Me.SwLabel12.Location = New System.Drawing.Point(8, 8)
        Me.SwLabel12.Name = "SwLabel12"
        Me.SwLabel12.Size = New System.Drawing.Size(96, 30)
        Me.SwLabel12.TabIndex = 25
        Me.SwLabel12.Text = "Headache:"
        Me.SwLabel12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.SwCheckBox66)
        Me.TabPage2.Controls.Add(Me.SwCheckBox67)
        Me.TabPage2.Controls.Add(Me.SwTextBox9)
        Me.TabPage2.Controls.Add(Me.SwCheckBox64)
        Me.TabPage2.Controls.Add(Me.SwCheckBox65)
        Me.TabPage2.Controls.Add(Me.SwLabel22)
        Me.TabPage2.Controls.Add(Me.SwCheckBox63)
        Me.TabPage2.Controls.Add(Me.SwCheckBox62)
        Me.TabPage2.Controls.Add(Me.SwCheckBox61)
        Me.TabPage2.Controls.Add(Me.SwTextBox8)
        Me.TabPage2.Controls.Add(Me.SwCheckBox54)
        Me.TabPage2.Controls.Add(Me.SwCheckBox55)
        Me.TabPage2.Controls.Add(Me.SwCheckBox56)
        Me.TabPage2.Controls.Add(Me.SwCheckBox57)
        Me.TabPage2.Controls.Add(Me.SwCheckBox58)
        Me.TabPage2.Controls.Add(Me.SwCheckBox59)
        Me.TabPage2.Controls.Add(Me.SwCheckBox60)
        Me.TabPage2.Controls.Add(Me.SwLabel21)
        Me.TabPage2.Controls.Add(Me.SwTextBox7)
        Me.TabPage2.Controls.Add(Me.SwCheckBox47)
        Me.TabPage2.Controls.Add(Me.SwCheckBox48)
        Me.TabPage2.Controls.Add(Me.SwCheckBox49)
        Me.TabPage2.Controls.Add(Me.SwCheckBox50)
        Me.TabPage2.Controls.Add(Me.SwCheckBox51)
        Me.TabPage2.Controls.Add(Me.SwCheckBox52)
        Me.TabPage2.Controls.Add(Me.SwCheckBox53)
        Me.TabPage2.Controls.Add(Me.SwLabel20)
        Me.TabPage2.Controls.Add(Me.SwTextBox6)
        Me.TabPage2.Controls.Add(Me.SwCheckBox40)
        Me.TabPage2.Controls.Add(Me.SwCheckBox41)
        Me.TabPage2.Controls.Add(Me.SwCheckBox42)
        Me.TabPage2.Controls.Add(Me.SwCheckBox43)
        Me.TabPage2.Controls.Add(Me.SwCheckBox44)
        Me.TabPage2.Controls.Add(Me.SwCheckBox45)
        Me.TabPage2.Controls.Add(Me.SwCheckBox46)
        Me.TabPage2.Controls.Add(Me.SwLabel19)
        Me.TabPage2.Controls.Add(Me.SwTextBox5)
        Me.TabPage2.Controls.Add(Me.SwCheckBox39)
        Me.TabPage2.Controls.Add(Me.SwCheckBox38)
        Me.TabPage2.Controls.Add(Me.SwCheckBox37)
        Me.TabPage2.Controls.Add(Me.SwCheckBox36)
        Me.TabPage2.Controls.Add(Me.SwCheckBox35)
        Me.TabPage2.Controls.Add(Me.SwCheckBox34)
        Me.TabPage2.Controls.Add(Me.SwCheckBox33)
        Me.TabPage2.Controls.Add(Me.SwLabel18)
        Me.TabPage2.Location = New System.Drawing.Point(4, 27)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(704, 417)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Objective"
        '
        'SwCheckBox66
        '
        Me.SwCheckBox66.Location = New System.Drawing.Point(264, 352)
        Me.SwCheckBox66.Name = "SwCheckBox66"
        Me.SwCheckBox66.Size = New System.Drawing.Size(72, 24)
        Me.SwCheckBox66.TabIndex = 44
        Me.SwCheckBox66.Text = "Same"
        Me.SwCheckBox66.ZColumnName = "SwellingSame"
        Me.SwCheckBox66.ZControlId = CType(0, Short)
        Me.SwCheckBox66.ZDatabaseValue = Nothing
        Me.SwCheckBox66.ZIsKey = False
        Me.SwCheckBox66.ZSaveValue = Nothing
        Me.SwCheckBox66.ZTableName = Nothing
        '
        'SwCheckBox67
        '
        Me.SwCheckBox67.Location = New System.Drawing.Point(136, 352)
        Me.SwCheckBox67.Name = "SwCheckBox67"
        Me.SwCheckBox67.Size = New System.Drawing.Size(112, 24)
        Me.SwCheckBox67.TabIndex = 43
        Me.SwCheckBox67.Text = "Decreased"
        Me.SwCheckBox67.ZColumnName = "SwellingDecreased"
        Me.SwCheckBox67.ZControlId = CType(0, Short)
        Me.SwCheckBox67.ZDatabaseValue = Nothing
        Me.SwCheckBox67.ZIsKey = False
        Me.SwCheckBox67.ZSaveValue = Nothing
        Me.SwCheckBox67.ZTableName = Nothing
        '
        'SwTextBox9
        '
        Me.SwTextBox9.Location = New System.Drawing.Point(80, 384)
        Me.SwTextBox9.Name = "SwTextBox9"
        Me.SwTextBox9.Size = New System.Drawing.Size(608, 24)
        Me.SwTextBox9.TabIndex = 42
        Me.SwTextBox9.Text = ""
        Me.SwTextBox9.ZColumnName = "SwellingArea"
        Me.SwTextBox9.ZControlId = CType(0, Short)
        Me.SwTextBox9.ZDataType = Nothing
        Me.SwTextBox9.ZIsKey = False
        Me.SwTextBox9.ZTableName = Nothing
        '
        'SwCheckBox64
        '
        Me.SwCheckBox64.Location = New System.Drawing.Point(16, 376)
        Me.SwCheckBox64.Name = "SwCheckBox64"
        Me.SwCheckBox64.Size = New System.Drawing.Size(72, 24)
        Me.SwCheckBox64.TabIndex = 41
        Me.SwCheckBox64.Text = "Area"
        Me.SwCheckBox64.ZColumnName = Nothing
        Me.SwCheckBox64.ZControlId = CType(0, Short)
        Me.SwCheckBox64.ZDatabaseValue = Nothing
        Me.SwCheckBox64.ZIsKey = False
        Me.SwCheckBox64.ZSaveValue = Nothing
        Me.SwCheckBox64.ZTableName = Nothing
        '
        'SwCheckBox65
        '
        Me.SwCheckBox65.Location = New System.Drawing.Point(16, 352)
        Me.SwCheckBox65.Name = "SwCheckBox65"
        Me.SwCheckBox65.TabIndex = 40
        Me.SwCheckBox65.Text = "Increased"
        Me.SwCheckBox65.ZColumnName = "SwellingIncreased"
        Me.SwCheckBox65.ZControlId = CType(0, Short)
        Me.SwCheckBox65.ZDatabaseValue = Nothing
        Me.SwCheckBox65.ZIsKey = False
        Me.SwCheckBox65.ZSaveValue = Nothing
        Me.SwCheckBox65.ZTableName = Nothing
        '
        'SwLabel22
        '
        Me.SwLabel22.Location = New System.Drawing.Point(0, 328)
        Me.SwLabel22.Name = "SwLabel22"
        Me.SwLabel22.Size = New System.Drawing.Size(64, 23)
        Me.SwLabel22.TabIndex = 39
        Me.SwLabel22.Text = "Swelling"
        Me.SwLabel22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SwCheckBox63
        '
        Me.SwCheckBox63.Location = New System.Drawing.Point(336, 272)
        Me.SwCheckBox63.Name = "SwCheckBox63"
        Me.SwCheckBox63.Size = New System.Drawing.Size(72, 24)
        Me.SwCheckBox63.TabIndex = 38
        Me.SwCheckBox63.Text = "Center"
        Me.SwCheckBox63.ZColumnName = "SpasmPVMCenter"
        Me.SwCheckBox63.ZControlId = CType(0, Short)
        Me.SwCheckBox63.ZDatabaseValue = Nothing
        Me.SwCheckBox63.ZIsKey = False
        Me.SwCheckBox63.ZSaveValue = Nothing
        Me.SwCheckBox63.ZTableName = Nothing
        '
        'SwCheckBox62
        '
        Me.SwCheckBox62.Location = New System.Drawing.Point(336, 200)
        Me.SwCheckBox62.Name = "SwCheckBox62"
        Me.SwCheckBox62.Size = New System.Drawing.Size(72, 24)
        Me.SwCheckBox62.TabIndex = 37
        Me.SwCheckBox62.Text = "Center"
        Me.SwCheckBox62.ZColumnName = "MFTPSuboccipitalisCenter"
        Me.SwCheckBox62.ZControlId = CType(0, Short)
        Me.SwCheckBox62.ZDatabaseValue = Nothing
        Me.SwCheckBox62.ZIsKey = False
        Me.SwCheckBox62.ZSaveValue = Nothing
        Me.SwCheckBox62.ZTableName = Nothing
        '
        'SwCheckBox61
        '
        Me.SwCheckBox61.Location = New System.Drawing.Point(336, 112)
        Me.SwCheckBox61.Name = "SwCheckBox61"
        Me.SwCheckBox61.Size = New System.Drawing.Size(72, 24)
        Me.SwCheckBox61.TabIndex = 36
        Me.SwCheckBox61.Text = "Center"
        Me.SwCheckBox61.ZColumnName = "IMTCenter"
        Me.SwCheckBox61.ZControlId = CType(0, Short)
        Me.SwCheckBox61.ZDatabaseValue = Nothing
        Me.SwCheckBox61.ZIsKey = False
        Me.SwCheckBox61.ZSaveValue = Nothing
        Me.SwCheckBox61.ZTableName = Nothing
        '
        'SwTextBox8
        '
        Me.SwTextBox8.Location = New System.Drawing.Point(80, 304)
        Me.SwTextBox8.Name = "SwTextBox8"
        Me.SwTextBox8.Size = New System.Drawing.Size(608, 24)
        Me.SwTextBox8.TabIndex = 35
        Me.SwTextBox8.Text = ""
        Me.SwTextBox8.ZColumnName = "SpasmOtherText"
        Me.SwTextBox8.ZControlId = CType(0, Short)
        Me.SwTextBox8.ZDataType = Nothing
        Me.SwTextBox8.ZIsKey = False
        Me.SwTextBox8.ZTableName = Nothing
        '
        'SwCheckBox54
        '
        Me.SwCheckBox54.Location = New System.Drawing.Point(16, 296)
        Me.SwCheckBox54.Name = "SwCheckBox54"
        Me.SwCheckBox54.Size = New System.Drawing.Size(72, 24)
        Me.SwCheckBox54.TabIndex = 34
        Me.SwCheckBox54.Text = "Other"
        Me.SwCheckBox54.ZColumnName = "SpasmOther"
        Me.SwCheckBox54.ZControlId = CType(0, Short)
        Me.SwCheckBox54.ZDatabaseValue = Nothing
        Me.SwCheckBox54.ZIsKey = False
        Me.SwCheckBox54.ZSaveValue = Nothing
        Me.SwCheckBox54.ZTableName = Nothing
        '
        'SwCheckBox55
        '
        Me.SwCheckBox55.Location = New System.Drawing.Point(616, 272)
        Me.SwCheckBox55.Name = "SwCheckBox55"
        Me.SwCheckBox55.Size = New System.Drawing.Size(80, 24)
        Me.SwCheckBox55.TabIndex = 33
        Me.SwCheckBox55.Text = "Lumbar"
        Me.SwCheckBox55.ZColumnName = "SpasmLumbar"
        Me.SwCheckBox55.ZControlId = CType(0, Short)
        Me.SwCheckBox55.ZDatabaseValue = Nothing
        Me.SwCheckBox55.ZIsKey = False
        Me.SwCheckBox55.ZSaveValue = Nothing
        Me.SwCheckBox55.ZTableName = Nothing
        '
        'SwCheckBox56
        '
        Me.SwCheckBox56.Location = New System.Drawing.Point(520, 272)
        Me.SwCheckBox56.Name = "SwCheckBox56"
        Me.SwCheckBox56.Size = New System.Drawing.Size(88, 24)
        Me.SwCheckBox56.TabIndex = 32
        Me.SwCheckBox56.Text = "Thoracic"
        Me.SwCheckBox56.ZColumnName = "SpasmThoracic"
        Me.SwCheckBox56.ZControlId = CType(0, Short)
        Me.SwCheckBox56.ZDatabaseValue = Nothing
        Me.SwCheckBox56.ZIsKey = False
        Me.SwCheckBox56.ZSaveValue = Nothing
        Me.SwCheckBox56.ZTableName = Nothing
        '
        'SwCheckBox57
        '
        Me.SwCheckBox57.Location = New System.Drawing.Point(432, 272)
        Me.SwCheckBox57.Name = "SwCheckBox57"
        Me.SwCheckBox57.Size = New System.Drawing.Size(80, 24)
        Me.SwCheckBox57.TabIndex = 31
        Me.SwCheckBox57.Text = "Cervical"
        Me.SwCheckBox57.ZColumnName = "SpasmCervical"
        Me.SwCheckBox57.ZControlId = CType(0, Short)
        Me.SwCheckBox57.ZDatabaseValue = Nothing
        Me.SwCheckBox57.ZIsKey = False
        Me.SwCheckBox57.ZSaveValue = Nothing
        Me.SwCheckBox57.ZTableName = Nothing
        '
        'SwCheckBox58
        '
        Me.SwCheckBox58.Location = New System.Drawing.Point(264, 272)
        Me.SwCheckBox58.Name = "SwCheckBox58"
        Me.SwCheckBox58.Size = New System.Drawing.Size(72, 24)
        Me.SwCheckBox58.TabIndex = 30
        Me.SwCheckBox58.Text = "Right"
        Me.SwCheckBox58.ZColumnName = "SpasmPVMRight"
        Me.SwCheckBox58.ZControlId = CType(0, Short)
        Me.SwCheckBox58.ZDatabaseValue = Nothing
        Me.SwCheckBox58.ZIsKey = False
        Me.SwCheckBox58.ZSaveValue = Nothing
        Me.SwCheckBox58.ZTableName = Nothing
        '
        'SwCheckBox59
        '
        Me.SwCheckBox59.Location = New System.Drawing.Point(200, 272)
        Me.SwCheckBox59.Name = "SwCheckBox59"
        Me.SwCheckBox59.Size = New System.Drawing.Size(56, 24)
        Me.SwCheckBox59.TabIndex = 29
        Me.SwCheckBox59.Text = "Left"
        Me.SwCheckBox59.ZColumnName = "SpasmPVMLeft"
        Me.SwCheckBox59.ZControlId = CType(0, Short)
        Me.SwCheckBox59.ZDatabaseValue = Nothing
        Me.SwCheckBox59.ZIsKey = False
        Me.SwCheckBox59.ZSaveValue = Nothing
        Me.SwCheckBox59.ZTableName = Nothing
        '
        'SwCheckBox60
        '
        Me.SwCheckBox60.Location = New System.Drawing.Point(16, 272)
        Me.SwCheckBox60.Name = "SwCheckBox60"
        Me.SwCheckBox60.Size = New System.Drawing.Size(184, 24)
        Me.SwCheckBox60.TabIndex = 28
        Me.SwCheckBox60.Text = "Para Vertebral Muscle"
        Me.SwCheckBox60.ZColumnName = "SpasmPVM"
        Me.SwCheckBox60.ZControlId = CType(0, Short)
        Me.SwCheckBox60.ZDatabaseValue = Nothing
        Me.SwCheckBox60.ZIsKey = False
        Me.SwCheckBox60.ZSaveValue = Nothing
        Me.SwCheckBox60.ZTableName = Nothing
        '
        'SwLabel21
        '
        Me.SwLabel21.Location = New System.Drawing.Point(0, 248)
        Me.SwLabel21.Name = "SwLabel21"
        Me.SwLabel21.Size = New System.Drawing.Size(56, 23)
        Me.SwLabel21.TabIndex = 27
        Me.SwLabel21.Text = "Spasm"
        Me.SwLabel21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SwTextBox7
        '
        Me.SwTextBox7.Location = New System.Drawing.Point(88, 232)
        Me.SwTextBox7.Name = "SwTextBox7"
        Me.SwTextBox7.Size = New System.Drawing.Size(600, 24)
        Me.SwTextBox7.TabIndex = 26
        Me.SwTextBox7.Text = ""
        Me.SwTextBox7.ZColumnName = "MFTPOtherText"
        Me.SwTextBox7.ZControlId = CType(0, Short)
        Me.SwTextBox7.ZDataType = Nothing
        Me.SwTextBox7.ZIsKey = False
        Me.SwTextBox7.ZTableName = Nothing
        '
        'SwCheckBox47
        '
        Me.SwCheckBox47.Location = New System.Drawing.Point(16, 224)
        Me.SwCheckBox47.Name = "SwCheckBox47"
        Me.SwCheckBox47.Size = New System.Drawing.Size(72, 24)
        Me.SwCheckBox47.TabIndex = 25
        Me.SwCheckBox47.Text = "Other"
        Me.SwCheckBox47.ZColumnName = "MFTPOther"
        Me.SwCheckBox47.ZControlId = CType(0, Short)
        Me.SwCheckBox47.ZDatabaseValue = Nothing
        Me.SwCheckBox47.ZIsKey = False
        Me.SwCheckBox47.ZSaveValue = Nothing
        Me.SwCheckBox47.ZTableName = Nothing
        '
        'SwCheckBox48
        '
        Me.SwCheckBox48.Location = New System.Drawing.Point(616, 200)
        Me.SwCheckBox48.Name = "SwCheckBox48"
        Me.SwCheckBox48.Size = New System.Drawing.Size(80, 24)
        Me.SwCheckBox48.TabIndex = 24
        Me.SwCheckBox48.Text = "Lumbar"
        Me.SwCheckBox48.ZColumnName = Nothing
        Me.SwCheckBox48.ZControlId = CType(0, Short)
        Me.SwCheckBox48.ZDatabaseValue = Nothing
        Me.SwCheckBox48.ZIsKey = False
        Me.SwCheckBox48.ZSaveValue = Nothing
        Me.SwCheckBox48.ZTableName = Nothing
        '
        'SwCheckBox49
        '
        Me.SwCheckBox49.Location = New System.Drawing.Point(520, 200)
        Me.SwCheckBox49.Name = "SwCheckBox49"
        Me.SwCheckBox49.Size = New System.Drawing.Size(88, 24)
        Me.SwCheckBox49.TabIndex = 23
        Me.SwCheckBox49.Text = "Thoracic"
        Me.SwCheckBox49.ZColumnName = "MFTPThoracic"
        Me.SwCheckBox49.ZControlId = CType(0, Short)
        Me.SwCheckBox49.ZDatabaseValue = Nothing
        Me.SwCheckBox49.ZIsKey = False
        Me.SwCheckBox49.ZSaveValue = Nothing
        Me.SwCheckBox49.ZTableName = Nothing
        '
        'SwCheckBox50
        '
        Me.SwCheckBox50.Location = New System.Drawing.Point(432, 200)
        Me.SwCheckBox50.Name = "SwCheckBox50"
        Me.SwCheckBox50.Size = New System.Drawing.Size(80, 24)
        Me.SwCheckBox50.TabIndex = 22
        Me.SwCheckBox50.Text = "Cervical"
        Me.SwCheckBox50.ZColumnName = "MFTPCervical"
        Me.SwCheckBox50.ZControlId = CType(0, Short)
        Me.SwCheckBox50.ZDatabaseValue = Nothing
        Me.SwCheckBox50.ZIsKey = False
        Me.SwCheckBox50.ZSaveValue = Nothing
        Me.SwCheckBox50.ZTableName = Nothing
        '
        'SwCheckBox51
        '
        Me.SwCheckBox51.Location = New System.Drawing.Point(256, 200)
        Me.SwCheckBox51.Name = "SwCheckBox51"
        Me.SwCheckBox51.Size = New System.Drawing.Size(72, 24)
        Me.SwCheckBox51.TabIndex = 21
        Me.SwCheckBox51.Text = "Right"
        Me.SwCheckBox51.ZColumnName = "MFTPSuboccipitalisRight"
        Me.SwCheckBox51.ZControlId = CType(0, Short)
        Me.SwCheckBox51.ZDatabaseValue = Nothing
        Me.SwCheckBox51.ZIsKey = False
        Me.SwCheckBox51.ZSaveValue = Nothing
        Me.SwCheckBox51.ZTableName = Nothing
        '
        'SwCheckBox52
        '
        Me.SwCheckBox52.Location = New System.Drawing.Point(200, 200)
        Me.SwCheckBox52.Name = "SwCheckBox52"
        Me.SwCheckBox52.Size = New System.Drawing.Size(56, 24)
        Me.SwCheckBox52.TabIndex = 20
        Me.SwCheckBox52.Text = "Left"
        Me.SwCheckBox52.ZColumnName = "MFTPSuboccipitalisLeft"
        Me.SwCheckBox52.ZControlId = CType(0, Short)
        Me.SwCheckBox52.ZDatabaseValue = Nothing
        Me.SwCheckBox52.ZIsKey = False
        Me.SwCheckBox52.ZSaveValue = Nothing
        Me.SwCheckBox52.ZTableName = Nothing
        '
        'SwCheckBox53
        '
        Me.SwCheckBox53.Location = New System.Drawing.Point(16, 200)
        Me.SwCheckBox53.Name = "SwCheckBox53"
        Me.SwCheckBox53.Size = New System.Drawing.Size(136, 24)
        Me.SwCheckBox53.TabIndex = 19
        Me.SwCheckBox53.Text = "Suboccipitalis"
        Me.SwCheckBox53.ZColumnName = "MFTPSuboccipitalis"
        Me.SwCheckBox53.ZControlId = CType(0, Short)
        Me.SwCheckBox53.ZDatabaseValue = Nothing
        Me.SwCheckBox53.ZIsKey = False
        Me.SwCheckBox53.ZSaveValue = Nothing
        Me.SwCheckBox53.ZTableName = Nothing
        '
        'SwLabel20
        '
        Me.SwLabel20.Location = New System.Drawing.Point(0, 176)
        Me.SwLabel20.Name = "SwLabel20"
        Me.SwLabel20.Size = New System.Drawing.Size(192, 23)
        Me.SwLabel20.TabIndex = 18
        Me.SwLabel20.Text = "Myo-facial Trigger Point"
        Me.SwLabel20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SwTextBox6
        '
        Me.SwTextBox6.Location = New System.Drawing.Point(96, 144)
        Me.SwTextBox6.Name = "SwTextBox6"
        Me.SwTextBox6.Size = New System.Drawing.Size(592, 24)
        Me.SwTextBox6.TabIndex = 17
        Me.SwTextBox6.Text = ""
        Me.SwTextBox6.ZColumnName = "IMTOtherText"
        Me.SwTextBox6.ZControlId = CType(0, Short)
        Me.SwTextBox6.ZDataType = Nothing
        Me.SwTextBox6.ZIsKey = False
        Me.SwTextBox6.ZTableName = Nothing
        '
        'SwCheckBox40
        '
        Me.SwCheckBox40.Location = New System.Drawing.Point(16, 136)
        Me.SwCheckBox40.Name = "SwCheckBox40"
        Me.SwCheckBox40.Size = New System.Drawing.Size(72, 24)
        Me.SwCheckBox40.TabIndex = 16
        Me.SwCheckBox40.Text = "Other"
        Me.SwCheckBox40.ZColumnName = "IMTOther"
        Me.SwCheckBox40.ZControlId = CType(0, Short)
        Me.SwCheckBox40.ZDatabaseValue = Nothing
        Me.SwCheckBox40.ZIsKey = False
        Me.SwCheckBox40.ZSaveValue = Nothing
        Me.SwCheckBox40.ZTableName = Nothing
        '
        'SwCheckBox41
        '
        Me.SwCheckBox41.Location = New System.Drawing.Point(616, 112)
        Me.SwCheckBox41.Name = "SwCheckBox41"
        Me.SwCheckBox41.Size = New System.Drawing.Size(80, 24)
        Me.SwCheckBox41.TabIndex = 15
        Me.SwCheckBox41.Text = "Lumbar"
        Me.SwCheckBox41.ZColumnName = "IMTLumbar"
        Me.SwCheckBox41.ZControlId = CType(0, Short)
        Me.SwCheckBox41.ZDatabaseValue = Nothing
        Me.SwCheckBox41.ZIsKey = False
        Me.SwCheckBox41.ZSaveValue = Nothing
        Me.SwCheckBox41.ZTableName = Nothing
        '
        'SwCheckBox42
        '
        Me.SwCheckBox42.Location = New System.Drawing.Point(520, 112)
        Me.SwCheckBox42.Name = "SwCheckBox42"
        Me.SwCheckBox42.Size = New System.Drawing.Size(88, 24)
        Me.SwCheckBox42.TabIndex = 14
        Me.SwCheckBox42.Text = "Thoracic"
        Me.SwCheckBox42.ZColumnName = "IMTThoracic"
        Me.SwCheckBox42.ZControlId = CType(0, Short)
        Me.SwCheckBox42.ZDatabaseValue = Nothing
        Me.SwCheckBox42.ZIsKey = False
        Me.SwCheckBox42.ZSaveValue = Nothing
        Me.SwCheckBox42.ZTableName = Nothing
        '
        'SwCheckBox43
        '
        Me.SwCheckBox43.Location = New System.Drawing.Point(432, 112)
        Me.SwCheckBox43.Name = "SwCheckBox43"
        Me.SwCheckBox43.Size = New System.Drawing.Size(80, 24)
        Me.SwCheckBox43.TabIndex = 13
        Me.SwCheckBox43.Text = "Cervical"
        Me.SwCheckBox43.ZColumnName = "IMTCervical"
        Me.SwCheckBox43.ZControlId = CType(0, Short)
        Me.SwCheckBox43.ZDatabaseValue = Nothing
        Me.SwCheckBox43.ZIsKey = False
        Me.SwCheckBox43.ZSaveValue = Nothing
        Me.SwCheckBox43.ZTableName = Nothing
        '
        'SwCheckBox44
        '
        Me.SwCheckBox44.Location = New System.Drawing.Point(264, 112)
        Me.SwCheckBox44.Name = "SwCheckBox44"
        Me.SwCheckBox44.Size = New System.Drawing.Size(72, 24)
        Me.SwCheckBox44.TabIndex = 12
        Me.SwCheckBox44.Text = "Right"
        Me.SwCheckBox44.ZColumnName = "IMTRight"
        Me.SwCheckBox44.ZControlId = CType(0, Short)
        Me.SwCheckBox44.ZDatabaseValue = Nothing
        Me.SwCheckBox44.ZIsKey = False
        Me.SwCheckBox44.ZSaveValue = Nothing
        Me.SwCheckBox44.ZTableName = Nothing
        '
        'SwCheckBox45
        '
        Me.SwCheckBox45.Location = New System.Drawing.Point(200, 112)
        Me.SwCheckBox45.Name = "SwCheckBox45"
        Me.SwCheckBox45.Size = New System.Drawing.Size(56, 24)
        Me.SwCheckBox45.TabIndex = 11
        Me.SwCheckBox45.Text = "Left"
        Me.SwCheckBox45.ZColumnName = "IMTLeft"
        Me.SwCheckBox45.ZControlId = CType(0, Short)
        Me.SwCheckBox45.ZDatabaseValue = Nothing
        Me.SwCheckBox45.ZIsKey = False
        Me.SwCheckBox45.ZSaveValue = Nothing
        Me.SwCheckBox45.ZTableName = Nothing
        '
        'SwCheckBox46
        '
        Me.SwCheckBox46.Location = New System.Drawing.Point(16, 112)
        Me.SwCheckBox46.Name = "SwCheckBox46"
        Me.SwCheckBox46.Size = New System.Drawing.Size(184, 24)
        Me.SwCheckBox46.TabIndex = 10
        Me.SwCheckBox46.Text = "Para Vertebral Muscle"
        Me.SwCheckBox46.ZColumnName = "IMTPVM"
        Me.SwCheckBox46.ZControlId = CType(0, Short)
        Me.SwCheckBox46.ZDatabaseValue = Nothing
        Me.SwCheckBox46.ZIsKey = False
        Me.SwCheckBox46.ZSaveValue = Nothing
        Me.SwCheckBox46.ZTableName = Nothing
        '
        'SwLabel19
        '
        Me.SwLabel19.Location = New System.Drawing.Point(0, 88)
        Me.SwLabel19.Name = "SwLabel19"
        Me.SwLabel19.Size = New System.Drawing.Size(224, 23)
        Me.SwLabel19.TabIndex = 9
        Me.SwLabel19.Text = "Increased Muscle Tone"
        Me.SwLabel19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SwTextBox5
        '
        Me.SwTextBox5.Location = New System.Drawing.Point(96, 64)
        Me.SwTextBox5.Name = "SwTextBox5"
        Me.SwTextBox5.Size = New System.Drawing.Size(592, 24)
        Me.SwTextBox5.TabIndex = 8
        Me.SwTextBox5.Text = ""
        Me.SwTextBox5.ZColumnName = "TendernessOtherText"
        Me.SwTextBox5.ZControlId = CType(0, Short)
        Me.SwTextBox5.ZDataType = Nothing
        Me.SwTextBox5.ZIsKey = False
        Me.SwTextBox5.ZTableName = Nothing
        '
        'SwCheckBox39
        '
        Me.SwCheckBox39.Location = New System.Drawing.Point(16, 56)
        Me.SwCheckBox39.Name = "SwCheckBox39"
        Me.SwCheckBox39.Size = New System.Drawing.Size(72, 24)
        Me.SwCheckBox39.TabIndex = 7
        Me.SwCheckBox39.Text = "Other"
        Me.SwCheckBox39.ZColumnName = "TendernessOther"
        Me.SwCheckBox39.ZControlId = CType(0, Short)
        Me.SwCheckBox39.ZDatabaseValue = Nothing
        Me.SwCheckBox39.ZIsKey = False
        Me.SwCheckBox39.ZSaveValue = Nothing
        Me.SwCheckBox39.ZTableName = Nothing
        '
        'SwCheckBox38
        '
        Me.SwCheckBox38.Location = New System.Drawing.Point(624, 32)
        Me.SwCheckBox38.Name = "SwCheckBox38"
        Me.SwCheckBox38.Size = New System.Drawing.Size(80, 24)
        Me.SwCheckBox38.TabIndex = 6
        Me.SwCheckBox38.Text = "Lumbar"
        Me.SwCheckBox38.ZColumnName = "TendernessLumbar"
        Me.SwCheckBox38.ZControlId = CType(0, Short)
        Me.SwCheckBox38.ZDatabaseValue = ""
        Me.SwCheckBox38.ZIsKey = False
        Me.SwCheckBox38.ZSaveValue = Nothing
        Me.SwCheckBox38.ZTableName = Nothing
        '
        'SwCheckBox37
        '
        Me.SwCheckBox37.Location = New System.Drawing.Point(528, 32)
        Me.SwCheckBox37.Name = "SwCheckBox37"
        Me.SwCheckBox37.Size = New System.Drawing.Size(88, 24)
        Me.SwCheckBox37.TabIndex = 5
        Me.SwCheckBox37.Text = "Thoracic"
        Me.SwCheckBox37.ZColumnName = "TendernessThoracic"
        Me.SwCheckBox37.ZControlId = CType(0, Short)
        Me.SwCheckBox37.ZDatabaseValue = Nothing
        Me.SwCheckBox37.ZIsKey = False
        Me.SwCheckBox37.ZSaveValue = Nothing
        Me.SwCheckBox37.ZTableName = Nothing
        '
        'SwCheckBox36
        '
        Me.SwCheckBox36.Location = New System.Drawing.Point(432, 32)
        Me.SwCheckBox36.Name = "SwCheckBox36"
        Me.SwCheckBox36.Size = New System.Drawing.Size(80, 24)
        Me.SwCheckBox36.TabIndex = 4
        Me.SwCheckBox36.Text = "Cervical"
        Me.SwCheckBox36.ZColumnName = "TendernessCervical"
        Me.SwCheckBox36.ZControlId = CType(0, Short)
        Me.SwCheckBox36.ZDatabaseValue = Nothing
        Me.SwCheckBox36.ZIsKey = False
        Me.SwCheckBox36.ZSaveValue = Nothing
        Me.SwCheckBox36.ZTableName = Nothing
        '
        'SwCheckBox35
        '
        Me.SwCheckBox35.Location = New System.Drawing.Point(264, 32)
        Me.SwCheckBox35.Name = "SwCheckBox35"
        Me.SwCheckBox35.Size = New System.Drawing.Size(72, 24)
        Me.SwCheckBox35.TabIndex = 3
        Me.SwCheckBox35.Text = "Right"
        Me.SwCheckBox35.ZColumnName = "TendernessPVMRight"
        Me.SwCheckBox35.ZControlId = CType(0, Short)
        Me.SwCheckBox35.ZDatabaseValue = Nothing
        Me.SwCheckBox35.ZIsKey = False
        Me.SwCheckBox35.ZSaveValue = Nothing
        Me.SwCheckBox35.ZTableName = Nothing
        '
        'SwCheckBox34
        '
        Me.SwCheckBox34.Location = New System.Drawing.Point(192, 32)
        Me.SwCheckBox34.Name = "SwCheckBox34"
        Me.SwCheckBox34.Size = New System.Drawing.Size(56, 24)
        Me.SwCheckBox34.TabIndex = 2
        Me.SwCheckBox34.Text = "Left"
        Me.SwCheckBox34.ZColumnName = "TendernessPVMLeft"
        Me.SwCheckBox34.ZControlId = CType(0, Short)
        Me.SwCheckBox34.ZDatabaseValue = Nothing
        Me.SwCheckBox34.ZIsKey = False
        Me.SwCheckBox34.ZSaveValue = Nothing
        Me.SwCheckBox34.ZTableName = Nothing
        '
        'SwCheckBox33
        '
        Me.SwCheckBox33.Location = New System.Drawing.Point(16, 32)
        Me.SwCheckBox33.Name = "SwCheckBox33"
        Me.SwCheckBox33.Size = New System.Drawing.Size(184, 24)
        Me.SwCheckBox33.TabIndex = 1
        Me.SwCheckBox33.Text = "Para Vertebral Muscle"
        Me.SwCheckBox33.ZColumnName = "TendernessPVM"
        Me.SwCheckBox33.ZControlId = CType(0, Short)
        Me.SwCheckBox33.ZDatabaseValue = Nothing
        Me.SwCheckBox33.ZIsKey = False
        Me.SwCheckBox33.ZSaveValue = Nothing
        Me.SwCheckBox33.ZTableName = Nothing
        '
        'SwLabel18
        '
        Me.SwLabel18.Location = New System.Drawing.Point(0, 8)
        Me.SwLabel18.Name = "SwLabel18"
        Me.SwLabel18.TabIndex = 0
        Me.SwLabel18.Text = "Tenderness"
        Me.SwLabel18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.SwTextBox4)
        Me.TabPage3.Controls.Add(Me.SwCheckBox32)
        Me.TabPage3.Controls.Add(Me.SwCheckBox31)
        Me.TabPage3.Controls.Add(Me.SwTextBox3)
        Me.TabPage3.Controls.Add(Me.SwTextBox2)
        Me.TabPage3.Controls.Add(Me.SwCheckBox30)
        Me.TabPage3.Controls.Add(Me.SwCheckBox29)
        Me.TabPage3.Controls.Add(Me.SwCheckBox28)
        Me.TabPage3.Controls.Add(Me.SwCheckBox27)
        Me.TabPage3.Controls.Add(Me.SwCheckBox26)
        Me.TabPage3.Controls.Add(Me.SwCheckBox25)
        Me.TabPage3.Controls.Add(Me.SwCheckBox24)
        Me.TabPage3.Location = New System.Drawing.Point(4, 27)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(704, 417)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Assessment"
        '
        'SwTextBox4
        '
        Me.SwTextBox4.Location = New System.Drawing.Point(184, 320)
        Me.SwTextBox4.Multiline = True
        Me.SwTextBox4.Name = "SwTextBox4"
        Me.SwTextBox4.Size = New System.Drawing.Size(512, 80)
        Me.SwTextBox4.TabIndex = 11
        Me.SwTextBox4.Text = ""
        Me.SwTextBox4.ZColumnName = "OtherText"
        Me.SwTextBox4.ZControlId = CType(0, Short)
        Me.SwTextBox4.ZDataType = Nothing
        Me.SwTextBox4.ZIsKey = False
        Me.SwTextBox4.ZTableName = Nothing
        '
        'SwCheckBox32
        '
        Me.SwCheckBox32.Location = New System.Drawing.Point(8, 312)
        Me.SwCheckBox32.Name = "SwCheckBox32"
        Me.SwCheckBox32.Size = New System.Drawing.Size(88, 24)
        Me.SwCheckBox32.TabIndex = 10
        Me.SwCheckBox32.Text = "Other:"
        Me.SwCheckBox32.ZColumnName = "Other"
        Me.SwCheckBox32.ZControlId = CType(0, Short)
        Me.SwCheckBox32.ZDatabaseValue = Nothing
        Me.SwCheckBox32.ZIsKey = False
        Me.SwCheckBox32.ZSaveValue = Nothing
        Me.SwCheckBox32.ZTableName = Nothing
        '
        'SwCheckBox31
        '
        Me.SwCheckBox31.Location = New System.Drawing.Point(8, 272)
        Me.SwCheckBox31.Name = "SwCheckBox31"
        Me.SwCheckBox31.Size = New System.Drawing.Size(192, 24)
        Me.SwCheckBox31.TabIndex = 9
        Me.SwCheckBox31.Text = "Becoming more Active"
        Me.SwCheckBox31.ZColumnName = "BecomingMoreActive"
        Me.SwCheckBox31.ZControlId = CType(0, Short)
        Me.SwCheckBox31.ZDatabaseValue = Nothing
        Me.SwCheckBox31.ZIsKey = False
        Me.SwCheckBox31.ZSaveValue = Nothing
        Me.SwCheckBox31.ZTableName = Nothing
        '
        'SwTextBox3
        '
        Me.SwTextBox3.Location = New System.Drawing.Point(184, 184)
        Me.SwTextBox3.Multiline = True
        Me.SwTextBox3.Name = "SwTextBox3"
        Me.SwTextBox3.Size = New System.Drawing.Size(512, 64)
        Me.SwTextBox3.TabIndex = 8
        Me.SwTextBox3.Text = ""
        Me.SwTextBox3.ZColumnName = "NewConditionText"
        Me.SwTextBox3.ZControlId = CType(0, Short)
        Me.SwTextBox3.ZDataType = Nothing
        Me.SwTextBox3.ZIsKey = False
        Me.SwTextBox3.ZTableName = Nothing
        '
        'SwTextBox2
        '
        Me.SwTextBox2.Location = New System.Drawing.Point(184, 96)
        Me.SwTextBox2.Multiline = True
        Me.SwTextBox2.Name = "SwTextBox2"
        Me.SwTextBox2.Size = New System.Drawing.Size(512, 64)
        Me.SwTextBox2.TabIndex = 7
        Me.SwTextBox2.Text = ""
        Me.SwTextBox2.ZColumnName = "ExacerbationText"
        Me.SwTextBox2.ZControlId = CType(0, Short)
        Me.SwTextBox2.ZDataType = Nothing
        Me.SwTextBox2.ZIsKey = False
        Me.SwTextBox2.ZTableName = Nothing
        '
        'SwCheckBox30
        '
        Me.SwCheckBox30.Location = New System.Drawing.Point(8, 176)
        Me.SwCheckBox30.Name = "SwCheckBox30"
        Me.SwCheckBox30.Size = New System.Drawing.Size(152, 24)
        Me.SwCheckBox30.TabIndex = 6
        Me.SwCheckBox30.Text = "New Condition:"
        Me.SwCheckBox30.ZColumnName = "NewCondition"
        Me.SwCheckBox30.ZControlId = CType(0, Short)
        Me.SwCheckBox30.ZDatabaseValue = Nothing
        Me.SwCheckBox30.ZIsKey = False
        Me.SwCheckBox30.ZSaveValue = Nothing
        Me.SwCheckBox30.ZTableName = Nothing
        '
        'SwCheckBox29
        '
        Me.SwCheckBox29.Location = New System.Drawing.Point(8, 88)
        Me.SwCheckBox29.Name = "SwCheckBox29"
        Me.SwCheckBox29.Size = New System.Drawing.Size(168, 24)
        Me.SwCheckBox29.TabIndex = 5
        Me.SwCheckBox29.Text = "Exacerbation due to:"
        Me.SwCheckBox29.ZColumnName = "Exacerbation"
        Me.SwCheckBox29.ZControlId = CType(0, Short)
        Me.SwCheckBox29.ZDatabaseValue = Nothing
        Me.SwCheckBox29.ZIsKey = False
        Me.SwCheckBox29.ZSaveValue = Nothing
        Me.SwCheckBox29.ZTableName = Nothing
        '
        'SwCheckBox28
        '
        Me.SwCheckBox28.Location = New System.Drawing.Point(504, 56)
        Me.SwCheckBox28.Name = "SwCheckBox28"
        Me.SwCheckBox28.Size = New System.Drawing.Size(192, 24)
        Me.SwCheckBox28.TabIndex = 4
        Me.SwCheckBox28.Text = "Significant"
        Me.SwCheckBox28.ZColumnName = Nothing
        Me.SwCheckBox28.ZControlId = CType(0, Short)
        Me.SwCheckBox28.ZDatabaseValue = Nothing
        Me.SwCheckBox28.ZIsKey = False
        Me.SwCheckBox28.ZSaveValue = Nothing
        Me.SwCheckBox28.ZTableName = Nothing
        '
        'SwCheckBox27
        '
        Me.SwCheckBox27.Location = New System.Drawing.Point(296, 56)
        Me.SwCheckBox27.Name = "SwCheckBox27"
        Me.SwCheckBox27.Size = New System.Drawing.Size(128, 24)
        Me.SwCheckBox27.TabIndex = 3
        Me.SwCheckBox27.Text = "Moderate"
        Me.SwCheckBox27.ZColumnName = Nothing
        Me.SwCheckBox27.ZControlId = CType(0, Short)
        Me.SwCheckBox27.ZDatabaseValue = Nothing
        Me.SwCheckBox27.ZIsKey = False
        Me.SwCheckBox27.ZSaveValue = Nothing
        Me.SwCheckBox27.ZTableName = Nothing
        '
        'SwCheckBox26
        '
        Me.SwCheckBox26.Location = New System.Drawing.Point(120, 56)
        Me.SwCheckBox26.Name = "SwCheckBox26"
        Me.SwCheckBox26.Size = New System.Drawing.Size(120, 24)
        Me.SwCheckBox26.TabIndex = 2
        Me.SwCheckBox26.Text = "Mild"
        Me.SwCheckBox26.ZColumnName = Nothing
        Me.SwCheckBox26.ZControlId = CType(0, Short)
        Me.SwCheckBox26.ZDatabaseValue = Nothing
        Me.SwCheckBox26.ZIsKey = False
        Me.SwCheckBox26.ZSaveValue = Nothing
        Me.SwCheckBox26.ZTableName = Nothing
        '
        'SwCheckBox25
        '
        Me.SwCheckBox25.Location = New System.Drawing.Point(120, 24)
        Me.SwCheckBox25.Name = "SwCheckBox25"
        Me.SwCheckBox25.Size = New System.Drawing.Size(248, 24)
        Me.SwCheckBox25.TabIndex = 1
        Me.SwCheckBox25.Text = "Improving"
        Me.SwCheckBox25.ZColumnName = Nothing
        Me.SwCheckBox25.ZControlId = CType(0, Short)
        Me.SwCheckBox25.ZDatabaseValue = Nothing
        Me.SwCheckBox25.ZIsKey = False
        Me.SwCheckBox25.ZSaveValue = Nothing
        Me.SwCheckBox25.ZTableName = Nothing
        '
        'SwCheckBox24
        '
        Me.SwCheckBox24.Location = New System.Drawing.Point(8, 24)
        Me.SwCheckBox24.Name = "SwCheckBox24"
        Me.SwCheckBox24.TabIndex = 0
        Me.SwCheckBox24.Text = "No Change"
        Me.SwCheckBox24.ZColumnName = "NoChange"
        Me.SwCheckBox24.ZControlId = CType(0, Short)
        Me.SwCheckBox24.ZDatabaseValue = Nothing
        Me.SwCheckBox24.ZIsKey = False
        Me.SwCheckBox24.ZSaveValue = Nothing
        Me.SwCheckBox24.ZTableName = Nothing
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Panel16)
        Me.TabPage4.Controls.Add(Me.SwTextBox1)
        Me.TabPage4.Controls.Add(Me.SwLabel17)
        Me.TabPage4.Controls.Add(Me.SwCheckBox23)
        Me.TabPage4.Controls.Add(Me.SwCheckBox22)
        Me.TabPage4.Controls.Add(Me.SwCheckBox21)
        Me.TabPage4.Controls.Add(Me.SwCheckBox20)
        Me.TabPage4.Controls.Add(Me.SwCheckBox19)
        Me.TabPage4.Controls.Add(Me.SwCheckBox18)
        Me.TabPage4.Controls.Add(Me.SwCheckBox17)
        Me.TabPage4.Controls.Add(Me.SwCheckBox16)
        Me.TabPage4.Controls.Add(Me.SwCheckBox15)
        Me.TabPage4.Controls.Add(Me.SwCheckBox14)
        Me.TabPage4.Controls.Add(Me.SwCheckBox13)
        Me.TabPage4.Controls.Add(Me.SwCheckBox12)
        Me.TabPage4.Controls.Add(Me.SwCheckBox11)
        Me.TabPage4.Controls.Add(Me.SwCheckBox10)
        Me.TabPage4.Controls.Add(Me.SwCheckBox9)
        Me.TabPage4.Controls.Add(Me.SwCheckBox8)
        Me.TabPage4.Controls.Add(Me.SwCheckBox7)
        Me.TabPage4.Controls.Add(Me.SwCheckBox6)
        Me.TabPage4.Controls.Add(Me.SwCheckBox5)
        Me.TabPage4.Controls.Add(Me.SwCheckBox4)
        Me.TabPage4.Controls.Add(Me.SwCheckBox3)
        Me.TabPage4.Controls.Add(Me.SwCheckBox2)
        Me.TabPage4.Controls.Add(Me.SwCheckBox1)
        Me.TabPage4.Location = New System.Drawing.Point(4, 27)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(704, 417)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Plan"
        '
        'Panel16
        '
        Me.Panel16.Controls.Add(Me.SwRadioButton44)
        Me.Panel16.Controls.Add(Me.SwRadioButton45)
        Me.Panel16.Location = New System.Drawing.Point(8, 8)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(296, 64)
        Me.Panel16.TabIndex = 115
        '
        'SwRadioButton44
        '
        Me.SwRadioButton44.Location = New System.Drawing.Point(8, 0)
        Me.SwRadioButton44.Name = "SwRadioButton44"
        Me.SwRadioButton44.Size = New System.Drawing.Size(272, 32)
        Me.SwRadioButton44.TabIndex = 90
        Me.SwRadioButton44.Text = "Proceed with Therapies as directed"
        Me.SwRadioButton44.ZColumnName = "ObjectivePlan"
        Me.SwRadioButton44.ZControlId = CType(0, Short)
        Me.SwRadioButton44.ZDatabaseValue = "Better"
        Me.SwRadioButton44.ZFamily = CType(1, Short)
        Me.SwRadioButton44.ZIsKey = False
        Me.SwRadioButton44.ZSaveValue = "Proceed with Therapies"
        Me.SwRadioButton44.ZTableName = Nothing
        '
        'SwRadioButton45
        '
        Me.SwRadioButton45.Location = New System.Drawing.Point(8, 32)
        Me.SwRadioButton45.Name = "SwRadioButton45"
        Me.SwRadioButton45.Size = New System.Drawing.Size(128, 32)
        Me.SwRadioButton45.TabIndex = 91
        Me.SwRadioButton45.Text = "Change Plan"
        Me.SwRadioButton45.ZColumnName = "ObjectivePlan"
        Me.SwRadioButton45.ZControlId = CType(0, Short)
        Me.SwRadioButton45.ZDatabaseValue = "Change Plan"
        Me.SwRadioButton45.ZFamily = CType(0, Short)
        Me.SwRadioButton45.ZIsKey = False
        Me.SwRadioButton45.ZSaveValue = ""
        Me.SwRadioButton45.ZTableName = Nothing
        '
        'SwTextBox1
        '
        Me.SwTextBox1.Location = New System.Drawing.Point(112, 352)
        Me.SwTextBox1.Multiline = True
        Me.SwTextBox1.Name = "SwTextBox1"
        Me.SwTextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SwTextBox1.Size = New System.Drawing.Size(576, 56)
        Me.SwTextBox1.TabIndex = 114
        Me.SwTextBox1.Text = ""
        Me.SwTextBox1.ZColumnName = "Plan_Comments"
        Me.SwTextBox1.ZControlId = CType(0, Short)
        Me.SwTextBox1.ZDataType = Nothing
        Me.SwTextBox1.ZIsKey = False
        Me.SwTextBox1.ZTableName = Nothing
        '
        'SwLabel17
        '
        Me.SwLabel17.Location = New System.Drawing.Point(24, 336)
        Me.SwLabel17.Name = "SwLabel17"
        Me.SwLabel17.Size = New System.Drawing.Size(88, 23)
        Me.SwLabel17.TabIndex = 113
        Me.SwLabel17.Text = "Comments:"
        Me.SwLabel17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SwCheckBox23
        '
        Me.SwCheckBox23.Location = New System.Drawing.Point(456, 272)
        Me.SwCheckBox23.Name = "SwCheckBox23"
        Me.SwCheckBox23.Size = New System.Drawing.Size(152, 24)
        Me.SwCheckBox23.TabIndex = 112
        Me.SwCheckBox23.Text = "Wobble Board"
        Me.SwCheckBox23.ZColumnName = "Wobble"
        Me.SwCheckBox23.ZControlId = CType(0, Short)
        Me.SwCheckBox23.ZDatabaseValue = Nothing
        Me.SwCheckBox23.ZIsKey = False
        Me.SwCheckBox23.ZSaveValue = Nothing
        Me.SwCheckBox23.ZTableName = Nothing
        '
        'SwCheckBox22
        '
        Me.SwCheckBox22.Location = New System.Drawing.Point(456, 240)
        Me.SwCheckBox22.Name = "SwCheckBox22"
        Me.SwCheckBox22.TabIndex = 111
        Me.SwCheckBox22.Text = "Traction"
        Me.SwCheckBox22.ZColumnName = "Traction"
        Me.SwCheckBox22.ZControlId = CType(0, Short)
        Me.SwCheckBox22.ZDatabaseValue = Nothing
        Me.SwCheckBox22.ZIsKey = False
        Me.SwCheckBox22.ZSaveValue = Nothing
        Me.SwCheckBox22.ZTableName = Nothing
        '
        'SwCheckBox21
        '
        Me.SwCheckBox21.Location = New System.Drawing.Point(456, 208)
        Me.SwCheckBox21.Name = "SwCheckBox21"
        Me.SwCheckBox21.Size = New System.Drawing.Size(208, 24)
        Me.SwCheckBox21.TabIndex = 110
        Me.SwCheckBox21.Text = "Therapeutic Exercises"
        Me.SwCheckBox21.ZColumnName = "Exercises"
        Me.SwCheckBox21.ZControlId = CType(0, Short)
        Me.SwCheckBox21.ZDatabaseValue = Nothing
        Me.SwCheckBox21.ZIsKey = False
        Me.SwCheckBox21.ZSaveValue = Nothing
        Me.SwCheckBox21.ZTableName = Nothing
        '
        'SwCheckBox20
        '
        Me.SwCheckBox20.Location = New System.Drawing.Point(456, 176)
        Me.SwCheckBox20.Name = "SwCheckBox20"
        Me.SwCheckBox20.Size = New System.Drawing.Size(224, 24)
        Me.SwCheckBox20.TabIndex = 109
        Me.SwCheckBox20.Text = "Spinal Manipulation"
        Me.SwCheckBox20.ZColumnName = "Spinal"
        Me.SwCheckBox20.ZControlId = CType(0, Short)
        Me.SwCheckBox20.ZDatabaseValue = Nothing
        Me.SwCheckBox20.ZIsKey = False
        Me.SwCheckBox20.ZSaveValue = Nothing
        Me.SwCheckBox20.ZTableName = Nothing
        '
        'SwCheckBox19
        '
        Me.SwCheckBox19.Location = New System.Drawing.Point(456, 144)
        Me.SwCheckBox19.Name = "SwCheckBox19"
        Me.SwCheckBox19.Size = New System.Drawing.Size(232, 24)
        Me.SwCheckBox19.TabIndex = 108
        Me.SwCheckBox19.Text = "Neuro-muscular Re-education"
        Me.SwCheckBox19.ZColumnName = "Neuro"
        Me.SwCheckBox19.ZControlId = CType(0, Short)
        Me.SwCheckBox19.ZDatabaseValue = Nothing
        Me.SwCheckBox19.ZIsKey = False
        Me.SwCheckBox19.ZSaveValue = Nothing
        Me.SwCheckBox19.ZTableName = Nothing
        '
        'SwCheckBox18
        '
        Me.SwCheckBox18.Location = New System.Drawing.Point(456, 112)
        Me.SwCheckBox18.Name = "SwCheckBox18"
        Me.SwCheckBox18.Size = New System.Drawing.Size(184, 24)
        Me.SwCheckBox18.TabIndex = 107
        Me.SwCheckBox18.Text = "Joint Manipulation"
        Me.SwCheckBox18.ZColumnName = "Joint"
        Me.SwCheckBox18.ZControlId = CType(0, Short)
        Me.SwCheckBox18.ZDatabaseValue = Nothing
        Me.SwCheckBox18.ZIsKey = False
        Me.SwCheckBox18.ZSaveValue = Nothing
        Me.SwCheckBox18.ZTableName = Nothing
        '
        'SwCheckBox17
        '
        Me.SwCheckBox17.Location = New System.Drawing.Point(456, 80)
        Me.SwCheckBox17.Name = "SwCheckBox17"
        Me.SwCheckBox17.Size = New System.Drawing.Size(176, 24)
        Me.SwCheckBox17.TabIndex = 106
        Me.SwCheckBox17.Text = "Electrical Stimulation"
        Me.SwCheckBox17.ZColumnName = "Electrical"
        Me.SwCheckBox17.ZControlId = CType(0, Short)
        Me.SwCheckBox17.ZDatabaseValue = Nothing
        Me.SwCheckBox17.ZIsKey = False
        Me.SwCheckBox17.ZSaveValue = Nothing
        Me.SwCheckBox17.ZTableName = Nothing
        '
        'SwCheckBox16
        '
        Me.SwCheckBox16.Location = New System.Drawing.Point(264, 304)
        Me.SwCheckBox16.Name = "SwCheckBox16"
        Me.SwCheckBox16.Size = New System.Drawing.Size(192, 24)
        Me.SwCheckBox16.TabIndex = 105
        Me.SwCheckBox16.Text = "Activities of Daily Living"
        Me.SwCheckBox16.ZColumnName = "Activities"
        Me.SwCheckBox16.ZControlId = CType(0, Short)
        Me.SwCheckBox16.ZDatabaseValue = Nothing
        Me.SwCheckBox16.ZIsKey = False
        Me.SwCheckBox16.ZSaveValue = Nothing
        Me.SwCheckBox16.ZTableName = Nothing
        '
        'SwCheckBox15
        '
        Me.SwCheckBox15.Location = New System.Drawing.Point(264, 272)
        Me.SwCheckBox15.Name = "SwCheckBox15"
        Me.SwCheckBox15.Size = New System.Drawing.Size(160, 24)
        Me.SwCheckBox15.TabIndex = 104
        Me.SwCheckBox15.Text = "Phonophoresis"
        Me.SwCheckBox15.ZColumnName = Nothing
        Me.SwCheckBox15.ZControlId = CType(0, Short)
        Me.SwCheckBox15.ZDatabaseValue = "Phonophoresis"
        Me.SwCheckBox15.ZIsKey = False
        Me.SwCheckBox15.ZSaveValue = Nothing
        Me.SwCheckBox15.ZTableName = Nothing
        '
        'SwCheckBox14
        '
        Me.SwCheckBox14.Location = New System.Drawing.Point(264, 240)
        Me.SwCheckBox14.Name = "SwCheckBox14"
        Me.SwCheckBox14.Size = New System.Drawing.Size(176, 24)
        Me.SwCheckBox14.TabIndex = 103
        Me.SwCheckBox14.Text = "Therapeutic Activities"
        Me.SwCheckBox14.ZColumnName = "Therapeutic"
        Me.SwCheckBox14.ZControlId = CType(0, Short)
        Me.SwCheckBox14.ZDatabaseValue = Nothing
        Me.SwCheckBox14.ZIsKey = False
        Me.SwCheckBox14.ZSaveValue = Nothing
        Me.SwCheckBox14.ZTableName = Nothing
        '
        'SwCheckBox13
        '
        Me.SwCheckBox13.Location = New System.Drawing.Point(264, 208)
        Me.SwCheckBox13.Name = "SwCheckBox13"
        Me.SwCheckBox13.Size = New System.Drawing.Size(136, 24)
        Me.SwCheckBox13.TabIndex = 102
        Me.SwCheckBox13.Text = "Spray Stretch"
        Me.SwCheckBox13.ZColumnName = "Spray"
        Me.SwCheckBox13.ZControlId = CType(0, Short)
        Me.SwCheckBox13.ZDatabaseValue = Nothing
        Me.SwCheckBox13.ZIsKey = False
        Me.SwCheckBox13.ZSaveValue = Nothing
        Me.SwCheckBox13.ZTableName = Nothing
        '
        'SwCheckBox12
        '
        Me.SwCheckBox12.Location = New System.Drawing.Point(264, 176)
        Me.SwCheckBox12.Name = "SwCheckBox12"
        Me.SwCheckBox12.Size = New System.Drawing.Size(168, 24)
        Me.SwCheckBox12.TabIndex = 101
        Me.SwCheckBox12.Text = "Russian Stimulation"
        Me.SwCheckBox12.ZColumnName = "Russian"
        Me.SwCheckBox12.ZControlId = CType(0, Short)
        Me.SwCheckBox12.ZDatabaseValue = Nothing
        Me.SwCheckBox12.ZIsKey = False
        Me.SwCheckBox12.ZSaveValue = Nothing
        Me.SwCheckBox12.ZTableName = Nothing
        '
        'SwCheckBox11
        '
        Me.SwCheckBox11.Location = New System.Drawing.Point(264, 144)
        Me.SwCheckBox11.Name = "SwCheckBox11"
        Me.SwCheckBox11.Size = New System.Drawing.Size(160, 24)
        Me.SwCheckBox11.TabIndex = 100
        Me.SwCheckBox11.Text = "Myofacial Release"
        Me.SwCheckBox11.ZColumnName = "Myofacial"
        Me.SwCheckBox11.ZControlId = CType(0, Short)
        Me.SwCheckBox11.ZDatabaseValue = Nothing
        Me.SwCheckBox11.ZIsKey = False
        Me.SwCheckBox11.ZSaveValue = Nothing
        Me.SwCheckBox11.ZTableName = Nothing
        '
        'SwCheckBox10
        '
        Me.SwCheckBox10.Location = New System.Drawing.Point(264, 112)
        Me.SwCheckBox10.Name = "SwCheckBox10"
        Me.SwCheckBox10.Size = New System.Drawing.Size(136, 24)
        Me.SwCheckBox10.TabIndex = 99
        Me.SwCheckBox10.Text = "Iontophoreses"
        Me.SwCheckBox10.ZColumnName = "Iontophoreses"
        Me.SwCheckBox10.ZControlId = CType(0, Short)
        Me.SwCheckBox10.ZDatabaseValue = Nothing
        Me.SwCheckBox10.ZIsKey = False
        Me.SwCheckBox10.ZSaveValue = Nothing
        Me.SwCheckBox10.ZTableName = Nothing
        '
        'SwCheckBox9
        '
        Me.SwCheckBox9.Location = New System.Drawing.Point(264, 80)
        Me.SwCheckBox9.Name = "SwCheckBox9"
        Me.SwCheckBox9.TabIndex = 98
        Me.SwCheckBox9.Text = "Cold"
        Me.SwCheckBox9.ZColumnName = "Cold"
        Me.SwCheckBox9.ZControlId = CType(0, Short)
        Me.SwCheckBox9.ZDatabaseValue = Nothing
        Me.SwCheckBox9.ZIsKey = False
        Me.SwCheckBox9.ZSaveValue = Nothing
        Me.SwCheckBox9.ZTableName = Nothing
        '
        'SwCheckBox8
        '
        Me.SwCheckBox8.Location = New System.Drawing.Point(40, 304)
        Me.SwCheckBox8.Name = "SwCheckBox8"
        Me.SwCheckBox8.Size = New System.Drawing.Size(96, 24)
        Me.SwCheckBox8.TabIndex = 97
        Me.SwCheckBox8.Text = "Diathermy"
        Me.SwCheckBox8.ZColumnName = "Diathermy"
        Me.SwCheckBox8.ZControlId = CType(0, Short)
        Me.SwCheckBox8.ZDatabaseValue = Nothing
        Me.SwCheckBox8.ZIsKey = False
        Me.SwCheckBox8.ZSaveValue = Nothing
        Me.SwCheckBox8.ZTableName = Nothing
        '
        'SwCheckBox7
        '
        Me.SwCheckBox7.Location = New System.Drawing.Point(40, 272)
        Me.SwCheckBox7.Name = "SwCheckBox7"
        Me.SwCheckBox7.Size = New System.Drawing.Size(96, 24)
        Me.SwCheckBox7.TabIndex = 96
        Me.SwCheckBox7.Text = "Ultrasound"
        Me.SwCheckBox7.ZColumnName = "Ultrasound"
        Me.SwCheckBox7.ZControlId = CType(0, Short)
        Me.SwCheckBox7.ZDatabaseValue = Nothing
        Me.SwCheckBox7.ZIsKey = False
        Me.SwCheckBox7.ZSaveValue = Nothing
        Me.SwCheckBox7.ZTableName = Nothing
        '
        'SwCheckBox6
        '
        Me.SwCheckBox6.Location = New System.Drawing.Point(40, 240)
        Me.SwCheckBox6.Name = "SwCheckBox6"
        Me.SwCheckBox6.Size = New System.Drawing.Size(96, 24)
        Me.SwCheckBox6.TabIndex = 95
        Me.SwCheckBox6.Text = "Tens Unit"
        Me.SwCheckBox6.ZColumnName = "Tens"
        Me.SwCheckBox6.ZControlId = CType(0, Short)
        Me.SwCheckBox6.ZDatabaseValue = Nothing
        Me.SwCheckBox6.ZIsKey = False
        Me.SwCheckBox6.ZSaveValue = Nothing
        Me.SwCheckBox6.ZTableName = Nothing
        '
        'SwCheckBox5
        '
        Me.SwCheckBox5.Location = New System.Drawing.Point(40, 208)
        Me.SwCheckBox5.Name = "SwCheckBox5"
        Me.SwCheckBox5.Size = New System.Drawing.Size(96, 24)
        Me.SwCheckBox5.TabIndex = 94
        Me.SwCheckBox5.Text = "Swiss Ball"
        Me.SwCheckBox5.ZColumnName = "Swiss"
        Me.SwCheckBox5.ZControlId = CType(0, Short)
        Me.SwCheckBox5.ZDatabaseValue = Nothing
        Me.SwCheckBox5.ZIsKey = False
        Me.SwCheckBox5.ZSaveValue = Nothing
        Me.SwCheckBox5.ZTableName = Nothing
        '
        'SwCheckBox4
        '
        Me.SwCheckBox4.Location = New System.Drawing.Point(40, 176)
        Me.SwCheckBox4.Name = "SwCheckBox4"
        Me.SwCheckBox4.Size = New System.Drawing.Size(128, 24)
        Me.SwCheckBox4.TabIndex = 93
        Me.SwCheckBox4.Text = "Paraffin Bath"
        Me.SwCheckBox4.ZColumnName = "Paraffin"
        Me.SwCheckBox4.ZControlId = CType(0, Short)
        Me.SwCheckBox4.ZDatabaseValue = Nothing
        Me.SwCheckBox4.ZIsKey = False
        Me.SwCheckBox4.ZSaveValue = Nothing
        Me.SwCheckBox4.ZTableName = Nothing
        '
        'SwCheckBox3
        '
        Me.SwCheckBox3.Location = New System.Drawing.Point(40, 144)
        Me.SwCheckBox3.Name = "SwCheckBox3"
        Me.SwCheckBox3.Size = New System.Drawing.Size(96, 24)
        Me.SwCheckBox3.TabIndex = 92
        Me.SwCheckBox3.Text = "Massage"
        Me.SwCheckBox3.ZColumnName = "Massage"
        Me.SwCheckBox3.ZControlId = CType(0, Short)
        Me.SwCheckBox3.ZDatabaseValue = Nothing
        Me.SwCheckBox3.ZIsKey = False
        Me.SwCheckBox3.ZSaveValue = Nothing
        Me.SwCheckBox3.ZTableName = Nothing
        '
        'SwCheckBox2
        '
        Me.SwCheckBox2.Location = New System.Drawing.Point(40, 112)
        Me.SwCheckBox2.Name = "SwCheckBox2"
        Me.SwCheckBox2.Size = New System.Drawing.Size(208, 24)
        Me.SwCheckBox2.TabIndex = 91
        Me.SwCheckBox2.Text = "Manipulation Interferential"
        Me.SwCheckBox2.ZColumnName = "Manipulation"
        Me.SwCheckBox2.ZControlId = CType(0, Short)
        Me.SwCheckBox2.ZDatabaseValue = Nothing
        Me.SwCheckBox2.ZIsKey = False
        Me.SwCheckBox2.ZSaveValue = Nothing
        Me.SwCheckBox2.ZTableName = Nothing
        '
        'SwCheckBox1
        '
        Me.SwCheckBox1.Location = New System.Drawing.Point(40, 80)
        Me.SwCheckBox1.Name = "SwCheckBox1"
        Me.SwCheckBox1.Size = New System.Drawing.Size(72, 24)
        Me.SwCheckBox1.TabIndex = 90
        Me.SwCheckBox1.Text = "Hot"
        Me.SwCheckBox1.ZColumnName = "hot"
        Me.SwCheckBox1.ZControlId = CType(0, Short)
        Me.SwCheckBox1.ZDatabaseValue = Nothing
        Me.SwCheckBox1.ZIsKey = False
        Me.SwCheckBox1.ZSaveValue = Nothing
        Me.SwCheckBox1.ZTableName = Nothing
        '
        'TabPage5
        '
        Me.TabPage5.Location = New System.Drawing.Point(4, 27)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(704, 417)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Chart"
        '
        'SOAP
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 17)
        Me.ClientSize = New System.Drawing.Size(810, 472)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "SOAP"
        Me.Text = "S O A P"
        Me.ZTableName = "SOAP"
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.Controls.SetChildIndex(Me.pnlStandard, 0)
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.Panel15.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region


End Class
