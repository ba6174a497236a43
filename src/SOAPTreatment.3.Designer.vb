Partial Public Class SOAPTreatment
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard


    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(SOAPTreatment))
        Me.notes_ink = New melralin.solutions.inkcontrols.swInkPicture()
        Me.fgArea = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.fgTreatments = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.SwTextBox1 = New melralin.solutions.swWindowControls.swTextBox()
        Me.TabControl1 = New melralin.solutions.swWindowControls.swTabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.cmbTreatingProvider = New melralin.solutions.swWindowControls.swComboBox()
        Me.SwLabel5 = New melralin.solutions.swWindowControls.swLabel()
        Me.pbRemoveAll = New melralin.solutions.swWindowControls.swButton()
        Me.pbInsertDetail = New melralin.solutions.swWindowControls.swButton()
        Me.txtTreatmentDetails = New melralin.solutions.swWindowControls.swTextBox()
        Me.Panel9 = New melralin.solutions.swWindowControls.swPanel()
        Me.rbRehab = New melralin.solutions.swWindowControls.swRadioButton()
        Me.rbAdjunctive = New melralin.solutions.swWindowControls.swRadioButton()
        Me.rbAdjustments = New melralin.solutions.swWindowControls.swRadioButton()
        Me.SwRadioButton3 = New melralin.solutions.swWindowControls.swRadioButton()
        Me.SwRadioButton4 = New melralin.solutions.swWindowControls.swRadioButton()
        Me.SwRadioButton2 = New melralin.solutions.swWindowControls.swRadioButton()
        Me.SwRadioButton1 = New melralin.solutions.swWindowControls.swRadioButton()
        Me.SwLabel2 = New melralin.solutions.swWindowControls.swLabel()
        Me.SwLabel1 = New melralin.solutions.swWindowControls.swLabel()
        Me.pbRemove = New melralin.solutions.swWindowControls.swButton()
        Me.pbAdd = New melralin.solutions.swWindowControls.swButton()
        Me.cmbTreatments = New melralin.solutions.swWindowControls.swComboBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.pbInsertDate = New melralin.solutions.swWindowControls.swButton()
        Me.SwLabel3 = New melralin.solutions.swWindowControls.swLabel()
        Me.txtDoctorNotes = New melralin.solutions.swWindowControls.swTextBox()
        Me.InkToolBar1 = New Leszynski.Ink.InkToolBar()
        Me.rbSpine = New melralin.solutions.swWindowControls.swRadioButton()
        Me.rbExtremeties = New melralin.solutions.swWindowControls.swRadioButton()
        Me.rbOther = New melralin.solutions.swWindowControls.swRadioButton()
        Me.rbSpineLat = New melralin.solutions.swWindowControls.swRadioButton()
        Me.rbSpineAP = New melralin.solutions.swWindowControls.swRadioButton()
        Me.pnlPictureButtons = New melralin.solutions.swWindowControls.swPanel()
        Me.cbToggle = New melralin.solutions.swWindowControls.swCheckBox()
        Me.fgArea2 = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.notes_ink2 = New melralin.solutions.inkcontrols.swInkPicture()
        Me.InkToolBar2 = New Leszynski.Ink.InkToolBar()
        Me.pnlBottomFiller = New System.Windows.Forms.Panel()
        Me.pnlSideFiller = New System.Windows.Forms.Panel()
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fgArea, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fgTreatments, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.pnlPictureButtons.SuspendLayout()
        CType(Me.fgArea2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'notes_ink
        '
        Me.notes_ink.Image = CType(resources.GetObject("notes_ink.Image"), System.Drawing.Image)
        Me.notes_ink.InkEnabled = False
        Me.notes_ink.Location = New System.Drawing.Point(0, 72)
        Me.notes_ink.MarginX = -2147483648
        Me.notes_ink.MarginY = -2147483648
        Me.notes_ink.Name = "notes_ink"
        Me.notes_ink.Size = New System.Drawing.Size(168, 456)
        Me.notes_ink.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.notes_ink.TabIndex = 1
        Me.notes_ink.TabStop = False
        Me.notes_ink.ZColumnName = "notes_image"
        Me.notes_ink.ZControlId = 0
        Me.notes_ink.ZTableName = Nothing
        '
        'fgArea
        '
        Me.fgArea.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.fgArea.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.fgArea.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.fgArea.BackColor = System.Drawing.SystemColors.Window
        Me.fgArea.ColumnInfo = "5,0,0,0,0,105,Columns:0{Width:25;Name:""colLeft"";Caption:""L"";DataType:System.Boolea" & _
            "n;ImageAlign:CenterCenter;}" & Global.Microsoft.VisualBasic.ChrW(9) & "1{Width:60;Name:""colArea"";Caption:""Area"";AllowEditing:False;}" & Global.Microsoft.VisualBasic.ChrW(9) & "2{Width:6" & _
            "5;Name:""colTo"";Caption:""To"";TextAlignFixed:LeftCenter;}" & Global.Microsoft.VisualBasic.ChrW(9) & "3{Width:28;Name:""colRight"";Caption:""R"";DataType:S" & _
            "ystem.Boolean;ImageAlign:CenterCenter;}" & Global.Microsoft.VisualBasic.ChrW(9) & "4{Name:""colMajorGroup"";Visible:False;}" & Global.Microsoft.VisualBasic.ChrW(9) & ""
        Me.fgArea.ExtendLastCol = True
        Me.fgArea.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fgArea.ForeColor = System.Drawing.SystemColors.WindowText
        Me.fgArea.Location = New System.Drawing.Point(168, 40)
        Me.fgArea.Name = "fgArea"
        Me.fgArea.Rows.Count = 1
        Me.fgArea.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.fgArea.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.ListBox
        Me.fgArea.Size = New System.Drawing.Size(208, 504)
        Me.fgArea.Styles = New C1.Win.C1FlexGrid.CellStyleCollection("Normal{Font:Microsoft Sans Serif, 11.25pt;}" & Global.Microsoft.VisualBasic.ChrW(9) & "Fixed{BackC" & _
            "olor:Control;ForeColor:ControlText;Border:Flat,1,ControlDark,Both;}" & Global.Microsoft.VisualBasic.ChrW(9) & "Hi" & _
            "ghlight{BackColor:Highlight;ForeColor:HighlightText;}" & Global.Microsoft.VisualBasic.ChrW(9) & "Search{BackCol" & _
            "or:Highlight;ForeColor:HighlightText;}" & Global.Microsoft.VisualBasic.ChrW(9) & "Frozen{BackColor:Beige;}" & Global.Microsoft.VisualBasic.ChrW(9) & "EmptyArea{BackCo" & _
            "lor:AppWorkspace;Border:Flat,1,ControlDarkDark,Both;}" & Global.Microsoft.VisualBasic.ChrW(9) & "GrandTotal{Back" & _
            "Color:Black;ForeColor:White;}" & Global.Microsoft.VisualBasic.ChrW(9) & "Subtotal0{BackColor:ControlDarkD" & _
            "ark;ForeColor:White;}" & Global.Microsoft.VisualBasic.ChrW(9) & "Subtotal1{BackColor:ControlDarkDark;ForeColor:" & _
            "White;}" & Global.Microsoft.VisualBasic.ChrW(9) & "Subtotal2{BackColor:ControlDarkDark;ForeColor:White;}" & Global.Microsoft.VisualBasic.ChrW(9) & "Subtotal" & _
            "3{BackColor:ControlDarkDark;ForeColor:White;}" & Global.Microsoft.VisualBasic.ChrW(9) & "Subtotal4{BackColor:" & _
            "ControlDarkDark;ForeColor:White;}" & Global.Microsoft.VisualBasic.ChrW(9) & "Subtotal5{BackColor:ControlDarkDar" & _
            "k;ForeColor:White;}" & Global.Microsoft.VisualBasic.ChrW(9) & "")
        Me.fgArea.TabIndex = 2
        '
        'fgTreatments
        '
        Me.fgTreatments.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.fgTreatments.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.fgTreatments.BackColor = System.Drawing.Color.White
        Me.fgTreatments.ColumnInfo = "5,0,0,0,0,105,Columns:0{Width:94;Caption:""Area"";AllowEditing:False;TextAlign:LeftTo" & _
            "p;ImageAlign:CenterCenter;}" & Global.Microsoft.VisualBasic.ChrW(9) & "1{Width:45;Caption:""L\R\B"";DataType" & _
            ":System.String;TextAlign:LeftCenter;ImageAlign:CenterCenter;}" & Global.Microsoft.VisualBasic.ChrW(9) & "2" & _
            "{Width:700;Caption:""Treatment"";AllowEditing:False;}" & Global.Microsoft.VisualBasic.ChrW(9) & "3{Visible" & _
            ":False;}" & Global.Microsoft.VisualBasic.ChrW(9) & "4{Visible:False;}" & Global.Microsoft.VisualBasic.ChrW(9) & ""
        Me.fgTreatments.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fgTreatments.ForeColor = System.Drawing.SystemColors.WindowText
        Me.fgTreatments.Location = New System.Drawing.Point(0, 176)
        Me.fgTreatments.Name = "fgTreatments"
        Me.fgTreatments.Rows.Count = 1
        Me.fgTreatments.Size = New System.Drawing.Size(384, 240)
        Me.fgTreatments.Styles = New C1.Win.C1FlexGrid.CellStyleCollection("Normal{Font:Microsoft Sans Serif, 11.25pt;BackColor:White;}" & Global.Microsoft.VisualBasic.ChrW(9) & "F" & _
            "ixed{BackColor:Control;ForeColor:ControlText;Border:Flat,1,ControlDark,Both;}" & Global.Microsoft.VisualBasic.ChrW(9) & "Highlight{BackColor:Highlight;ForeColor:" & _
            "HighlightText;}" & Global.Microsoft.VisualBasic.ChrW(9) & "Search{BackColor:Highlight;ForeColor:HighlightText;" & _
            "}" & Global.Microsoft.VisualBasic.ChrW(9) & "Frozen{BackColor:Transparent;}" & Global.Microsoft.VisualBasic.ChrW(9) & "EmptyArea{BackColor:AppWork" & _
            "space;Border:Flat,1,ControlDarkDark,Both;}" & Global.Microsoft.VisualBasic.ChrW(9) & "GrandTotal{BackColor:Bla" & _
            "ck;ForeColor:White;}" & Global.Microsoft.VisualBasic.ChrW(9) & "Subtotal0{BackColor:ControlDarkDark;ForeColo" & _
            "r:White;}" & Global.Microsoft.VisualBasic.ChrW(9) & "Subtotal1{BackColor:ControlDarkDark;ForeColor:White;}" & Global.Microsoft.VisualBasic.ChrW(9) & "Subtotal2" & _
            "{BackColor:ControlDarkDark;ForeColor:White;}" & Global.Microsoft.VisualBasic.ChrW(9) & "Subtotal3{BackColor:Co" & _
            "ntrolDarkDark;ForeColor:White;}" & Global.Microsoft.VisualBasic.ChrW(9) & "Subtotal4{BackColor:ControlDarkDark;" & _
            "ForeColor:White;}" & Global.Microsoft.VisualBasic.ChrW(9) & "Subtotal5{BackColor:ControlDarkDark;ForeColor:Whit" & _
            "e;}" & Global.Microsoft.VisualBasic.ChrW(9) & "")
        Me.fgTreatments.TabIndex = 3
        '
        'SwTextBox1
        '
        Me.SwTextBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SwTextBox1.BackColor = System.Drawing.Color.PapayaWhip
        Me.SwTextBox1.Location = New System.Drawing.Point(8, 8)
        Me.SwTextBox1.Multiline = True
        Me.SwTextBox1.Name = "SwTextBox1"
        Me.SwTextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.SwTextBox1.Size = New System.Drawing.Size(368, 488)
        Me.SwTextBox1.TabIndex = 4
        Me.SwTextBox1.Text = ""
        Me.SwTextBox1.Z_Val_FieldReference = Nothing
        Me.SwTextBox1.Z_Val_MaskEdit = ""
        Me.SwTextBox1.Z_Val_RegExPattern = melralin.solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox1.Z_Val_Required = False
        Me.SwTextBox1.Z_Val_ShowErrorIcon = False
        Me.SwTextBox1.Z_Val_ValidationMode = melralin.solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox1.Z_Val_ValidText = Nothing
        Me.SwTextBox1.ZColumnName = "notes"
        Me.SwTextBox1.ZControlId = 0
        Me.SwTextBox1.ZDataType = Nothing
        Me.SwTextBox1.ZIsKey = False
        Me.SwTextBox1.ZNotesMiscKey = False
        Me.SwTextBox1.ZScreenPartId = 21
        Me.SwTextBox1.ZTableName = Nothing
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.DrawMode = System.Windows.Forms.TabDrawMode.OwnerDrawFixed
        Me.TabControl1.Location = New System.Drawing.Point(376, 8)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(392, 536)
        Me.TabControl1.TabIndex = 5
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.cmbTreatingProvider)
        Me.TabPage1.Controls.Add(Me.SwLabel5)
        Me.TabPage1.Controls.Add(Me.pbRemoveAll)
        Me.TabPage1.Controls.Add(Me.pbInsertDetail)
        Me.TabPage1.Controls.Add(Me.txtTreatmentDetails)
        Me.TabPage1.Controls.Add(Me.Panel9)
        Me.TabPage1.Controls.Add(Me.SwRadioButton3)
        Me.TabPage1.Controls.Add(Me.SwRadioButton4)
        Me.TabPage1.Controls.Add(Me.SwRadioButton2)
        Me.TabPage1.Controls.Add(Me.SwRadioButton1)
        Me.TabPage1.Controls.Add(Me.SwLabel2)
        Me.TabPage1.Controls.Add(Me.SwLabel1)
        Me.TabPage1.Controls.Add(Me.pbRemove)
        Me.TabPage1.Controls.Add(Me.pbAdd)
        Me.TabPage1.Controls.Add(Me.cmbTreatments)
        Me.TabPage1.Controls.Add(Me.fgTreatments)
        Me.TabPage1.Location = New System.Drawing.Point(4, 27)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(384, 505)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Treatment"
        '
        'cmbTreatingProvider
        '
        Me.cmbTreatingProvider.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmbTreatingProvider.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTreatingProvider.Location = New System.Drawing.Point(136, 480)
        Me.cmbTreatingProvider.Name = "cmbTreatingProvider"
        Me.cmbTreatingProvider.Size = New System.Drawing.Size(240, 26)
        Me.cmbTreatingProvider.TabIndex = 197
        Me.cmbTreatingProvider.ZColumnName = "treating_provider_id"
        Me.cmbTreatingProvider.ZComboBoxId = 5
        Me.cmbTreatingProvider.ZControlId = 0
        Me.cmbTreatingProvider.ZDataType = "Number"
        Me.cmbTreatingProvider.ZIsKey = False
        Me.cmbTreatingProvider.ZTableName = Nothing
        '
        'SwLabel5
        '
        Me.SwLabel5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SwLabel5.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel5.Location = New System.Drawing.Point(8, 480)
        Me.SwLabel5.Name = "SwLabel5"
        Me.SwLabel5.Size = New System.Drawing.Size(128, 23)
        Me.SwLabel5.TabIndex = 196
        Me.SwLabel5.Text = "Treating Provider:"
        Me.SwLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pbRemoveAll
        '
        Me.pbRemoveAll.Location = New System.Drawing.Point(280, 112)
        Me.pbRemoveAll.Name = "pbRemoveAll"
        Me.pbRemoveAll.Size = New System.Drawing.Size(104, 32)
        Me.pbRemoveAll.TabIndex = 195
        Me.pbRemoveAll.Text = "Remove All"
        '
        'pbInsertDetail
        '
        Me.pbInsertDetail.Image = CType(resources.GetObject("pbInsertDetail.Image"), System.Drawing.Image)
        Me.pbInsertDetail.Location = New System.Drawing.Point(8, 80)
        Me.pbInsertDetail.Name = "pbInsertDetail"
        Me.pbInsertDetail.Size = New System.Drawing.Size(32, 23)
        Me.pbInsertDetail.TabIndex = 194
        '
        'txtTreatmentDetails
        '
        Me.txtTreatmentDetails.BackColor = System.Drawing.Color.PapayaWhip
        Me.txtTreatmentDetails.Location = New System.Drawing.Point(40, 80)
        Me.txtTreatmentDetails.MaxLength = 200
        Me.txtTreatmentDetails.Name = "txtTreatmentDetails"
        Me.txtTreatmentDetails.Size = New System.Drawing.Size(328, 24)
        Me.txtTreatmentDetails.TabIndex = 55
        Me.txtTreatmentDetails.Text = ""
        Me.txtTreatmentDetails.Z_Val_FieldReference = Nothing
        Me.txtTreatmentDetails.Z_Val_MaskEdit = ""
        Me.txtTreatmentDetails.Z_Val_RegExPattern = melralin.solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtTreatmentDetails.Z_Val_Required = False
        Me.txtTreatmentDetails.Z_Val_ShowErrorIcon = False
        Me.txtTreatmentDetails.Z_Val_ValidationMode = melralin.solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtTreatmentDetails.Z_Val_ValidText = Nothing
        Me.txtTreatmentDetails.ZColumnName = Nothing
        Me.txtTreatmentDetails.ZControlId = 0
        Me.txtTreatmentDetails.ZDataType = Nothing
        Me.txtTreatmentDetails.ZIsKey = False
        Me.txtTreatmentDetails.ZNotesMiscKey = False
        Me.txtTreatmentDetails.ZScreenPartId = 29
        Me.txtTreatmentDetails.ZTableName = Nothing
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Transparent
        Me.Panel9.Controls.Add(Me.rbRehab)
        Me.Panel9.Controls.Add(Me.rbAdjunctive)
        Me.Panel9.Controls.Add(Me.rbAdjustments)
        Me.Panel9.Location = New System.Drawing.Point(8, 8)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(368, 24)
        Me.Panel9.TabIndex = 54
        Me.Panel9.ZPanelType = 1
        '
        'rbRehab
        '
        Me.rbRehab.BackColor = System.Drawing.Color.Transparent
        Me.rbRehab.Location = New System.Drawing.Point(280, 0)
        Me.rbRehab.Name = "rbRehab"
        Me.rbRehab.Size = New System.Drawing.Size(72, 24)
        Me.rbRehab.TabIndex = 14
        Me.rbRehab.Text = "Rehab"
        Me.rbRehab.ZCheckedColor = 0
        Me.rbRehab.ZColumnName = ""
        Me.rbRehab.ZControlId = 0
        Me.rbRehab.ZDatabaseValue = Nothing
        Me.rbRehab.ZFamily = 0
        Me.rbRehab.ZIsKey = False
        Me.rbRehab.ZSaveValue = Nothing
        Me.rbRehab.ZTableName = Nothing
        '
        'rbAdjunctive
        '
        Me.rbAdjunctive.BackColor = System.Drawing.Color.Transparent
        Me.rbAdjunctive.Location = New System.Drawing.Point(120, 0)
        Me.rbAdjunctive.Name = "rbAdjunctive"
        Me.rbAdjunctive.Size = New System.Drawing.Size(160, 24)
        Me.rbAdjunctive.TabIndex = 13
        Me.rbAdjunctive.Text = "Adjunctive Therapy"
        Me.rbAdjunctive.ZCheckedColor = 0
        Me.rbAdjunctive.ZColumnName = ""
        Me.rbAdjunctive.ZControlId = 0
        Me.rbAdjunctive.ZDatabaseValue = Nothing
        Me.rbAdjunctive.ZFamily = 0
        Me.rbAdjunctive.ZIsKey = False
        Me.rbAdjunctive.ZSaveValue = Nothing
        Me.rbAdjunctive.ZTableName = Nothing
        '
        'rbAdjustments
        '
        Me.rbAdjustments.BackColor = System.Drawing.Color.Transparent
        Me.rbAdjustments.Location = New System.Drawing.Point(0, 0)
        Me.rbAdjustments.Name = "rbAdjustments"
        Me.rbAdjustments.Size = New System.Drawing.Size(112, 24)
        Me.rbAdjustments.TabIndex = 12
        Me.rbAdjustments.Text = "Adjustments"
        Me.rbAdjustments.ZCheckedColor = 0
        Me.rbAdjustments.ZColumnName = ""
        Me.rbAdjustments.ZControlId = 0
        Me.rbAdjustments.ZDatabaseValue = Nothing
        Me.rbAdjustments.ZFamily = 1
        Me.rbAdjustments.ZIsKey = False
        Me.rbAdjustments.ZSaveValue = Nothing
        Me.rbAdjustments.ZTableName = Nothing
        '
        'SwRadioButton3
        '
        Me.SwRadioButton3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SwRadioButton3.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton3.Location = New System.Drawing.Point(256, 456)
        Me.SwRadioButton3.Name = "SwRadioButton3"
        Me.SwRadioButton3.Size = New System.Drawing.Size(136, 24)
        Me.SwRadioButton3.TabIndex = 14
        Me.SwRadioButton3.Text = "Significant Pain"
        Me.SwRadioButton3.ZCheckedColor = 0
        Me.SwRadioButton3.ZColumnName = "tolerated"
        Me.SwRadioButton3.ZControlId = 0
        Me.SwRadioButton3.ZDatabaseValue = Nothing
        Me.SwRadioButton3.ZFamily = 0
        Me.SwRadioButton3.ZIsKey = False
        Me.SwRadioButton3.ZSaveValue = Nothing
        Me.SwRadioButton3.ZTableName = Nothing
        '
        'SwRadioButton4
        '
        Me.SwRadioButton4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SwRadioButton4.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton4.Location = New System.Drawing.Point(256, 424)
        Me.SwRadioButton4.Name = "SwRadioButton4"
        Me.SwRadioButton4.Size = New System.Drawing.Size(136, 24)
        Me.SwRadioButton4.TabIndex = 13
        Me.SwRadioButton4.Text = "Moderate Pain"
        Me.SwRadioButton4.ZCheckedColor = 0
        Me.SwRadioButton4.ZColumnName = "tolerated"
        Me.SwRadioButton4.ZControlId = 0
        Me.SwRadioButton4.ZDatabaseValue = Nothing
        Me.SwRadioButton4.ZFamily = 0
        Me.SwRadioButton4.ZIsKey = False
        Me.SwRadioButton4.ZSaveValue = Nothing
        Me.SwRadioButton4.ZTableName = Nothing
        '
        'SwRadioButton2
        '
        Me.SwRadioButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SwRadioButton2.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton2.Location = New System.Drawing.Point(136, 456)
        Me.SwRadioButton2.Name = "SwRadioButton2"
        Me.SwRadioButton2.TabIndex = 12
        Me.SwRadioButton2.Text = "Mild Pain"
        Me.SwRadioButton2.ZCheckedColor = 0
        Me.SwRadioButton2.ZColumnName = "tolerated"
        Me.SwRadioButton2.ZControlId = 0
        Me.SwRadioButton2.ZDatabaseValue = Nothing
        Me.SwRadioButton2.ZFamily = 0
        Me.SwRadioButton2.ZIsKey = False
        Me.SwRadioButton2.ZSaveValue = Nothing
        Me.SwRadioButton2.ZTableName = Nothing
        '
        'SwRadioButton1
        '
        Me.SwRadioButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SwRadioButton1.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton1.Location = New System.Drawing.Point(136, 424)
        Me.SwRadioButton1.Name = "SwRadioButton1"
        Me.SwRadioButton1.TabIndex = 11
        Me.SwRadioButton1.Text = "No Pain"
        Me.SwRadioButton1.ZCheckedColor = 0
        Me.SwRadioButton1.ZColumnName = "tolerated"
        Me.SwRadioButton1.ZControlId = 0
        Me.SwRadioButton1.ZDatabaseValue = Nothing
        Me.SwRadioButton1.ZFamily = 1
        Me.SwRadioButton1.ZIsKey = False
        Me.SwRadioButton1.ZSaveValue = Nothing
        Me.SwRadioButton1.ZTableName = Nothing
        '
        'SwLabel2
        '
        Me.SwLabel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SwLabel2.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel2.Location = New System.Drawing.Point(8, 424)
        Me.SwLabel2.Name = "SwLabel2"
        Me.SwLabel2.Size = New System.Drawing.Size(88, 48)
        Me.SwLabel2.TabIndex = 10
        Me.SwLabel2.Text = "Treatments Tolerated With:"
        Me.SwLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SwLabel1
        '
        Me.SwLabel1.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel1.Location = New System.Drawing.Point(8, 152)
        Me.SwLabel1.Name = "SwLabel1"
        Me.SwLabel1.Size = New System.Drawing.Size(168, 23)
        Me.SwLabel1.TabIndex = 9
        Me.SwLabel1.Text = "Treatments Performed"
        Me.SwLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pbRemove
        '
        Me.pbRemove.Location = New System.Drawing.Point(144, 112)
        Me.pbRemove.Name = "pbRemove"
        Me.pbRemove.Size = New System.Drawing.Size(104, 32)
        Me.pbRemove.TabIndex = 8
        Me.pbRemove.Text = "Remove"
        '
        'pbAdd
        '
        Me.pbAdd.Location = New System.Drawing.Point(8, 112)
        Me.pbAdd.Name = "pbAdd"
        Me.pbAdd.Size = New System.Drawing.Size(104, 32)
        Me.pbAdd.TabIndex = 7
        Me.pbAdd.Text = "Add"
        '
        'cmbTreatments
        '
        Me.cmbTreatments.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTreatments.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTreatments.Location = New System.Drawing.Point(8, 40)
        Me.cmbTreatments.Name = "cmbTreatments"
        Me.cmbTreatments.Size = New System.Drawing.Size(360, 33)
        Me.cmbTreatments.TabIndex = 6
        Me.cmbTreatments.ZColumnName = Nothing
        Me.cmbTreatments.ZComboBoxId = 0
        Me.cmbTreatments.ZControlId = 0
        Me.cmbTreatments.ZDataType = Nothing
        Me.cmbTreatments.ZIsKey = False
        Me.cmbTreatments.ZTableName = Nothing
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.SwTextBox1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 27)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(384, 505)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Notes"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.pbInsertDate)
        Me.TabPage3.Controls.Add(Me.SwLabel3)
        Me.TabPage3.Controls.Add(Me.txtDoctorNotes)
        Me.TabPage3.Location = New System.Drawing.Point(4, 27)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(384, 505)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "My Notes"
        '
        'pbInsertDate
        '
        Me.pbInsertDate.Location = New System.Drawing.Point(8, 32)
        Me.pbInsertDate.Name = "pbInsertDate"
        Me.pbInsertDate.Size = New System.Drawing.Size(224, 32)
        Me.pbInsertDate.TabIndex = 15
        Me.pbInsertDate.Text = "Insert Date (Inserts at top)"
        '
        'SwLabel3
        '
        Me.SwLabel3.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel3.Location = New System.Drawing.Point(8, 8)
        Me.SwLabel3.Name = "SwLabel3"
        Me.SwLabel3.Size = New System.Drawing.Size(368, 23)
        Me.SwLabel3.TabIndex = 10
        Me.SwLabel3.Text = "Information entered here will NOT print in the notes."
        Me.SwLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtDoctorNotes
        '
        Me.txtDoctorNotes.BackColor = System.Drawing.Color.PapayaWhip
        Me.txtDoctorNotes.Location = New System.Drawing.Point(8, 72)
        Me.txtDoctorNotes.Multiline = True
        Me.txtDoctorNotes.Name = "txtDoctorNotes"
        Me.txtDoctorNotes.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtDoctorNotes.Size = New System.Drawing.Size(368, 408)
        Me.txtDoctorNotes.TabIndex = 5
        Me.txtDoctorNotes.Text = ""
        Me.txtDoctorNotes.Z_Val_FieldReference = Nothing
        Me.txtDoctorNotes.Z_Val_MaskEdit = ""
        Me.txtDoctorNotes.Z_Val_RegExPattern = melralin.solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtDoctorNotes.Z_Val_Required = False
        Me.txtDoctorNotes.Z_Val_ShowErrorIcon = False
        Me.txtDoctorNotes.Z_Val_ValidationMode = melralin.solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtDoctorNotes.Z_Val_ValidText = Nothing
        Me.txtDoctorNotes.ZColumnName = "doctor_notes"
        Me.txtDoctorNotes.ZControlId = 0
        Me.txtDoctorNotes.ZDataType = Nothing
        Me.txtDoctorNotes.ZIsKey = False
        Me.txtDoctorNotes.ZNotesMiscKey = False
        Me.txtDoctorNotes.ZScreenPartId = 21
        Me.txtDoctorNotes.ZTableName = Nothing
        '
        'InkToolBar1
        '
        Me.InkToolBar1.ButtonSize = New System.Drawing.Size(31, 30)
        Me.InkToolBar1.Dock = System.Windows.Forms.DockStyle.None
        Me.InkToolBar1.InkPictureBinding = Me.notes_ink
        Me.InkToolBar1.Location = New System.Drawing.Point(0, 40)
        Me.InkToolBar1.Name = "InkToolBar1"
        Me.InkToolBar1.Size = New System.Drawing.Size(176, 34)
        Me.InkToolBar1.TabIndex = 10
        '
        'rbSpine
        '
        Me.rbSpine.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbSpine.BackColor = System.Drawing.Color.Transparent
        Me.rbSpine.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbSpine.Location = New System.Drawing.Point(168, 8)
        Me.rbSpine.Name = "rbSpine"
        Me.rbSpine.Size = New System.Drawing.Size(64, 34)
        Me.rbSpine.TabIndex = 11
        Me.rbSpine.Text = "Spine"
        Me.rbSpine.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbSpine.ZCheckedColor = 0
        Me.rbSpine.ZColumnName = Nothing
        Me.rbSpine.ZControlId = 0
        Me.rbSpine.ZDatabaseValue = Nothing
        Me.rbSpine.ZFamily = 0
        Me.rbSpine.ZIsKey = False
        Me.rbSpine.ZSaveValue = Nothing
        Me.rbSpine.ZTableName = Nothing
        '
        'rbExtremeties
        '
        Me.rbExtremeties.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbExtremeties.BackColor = System.Drawing.Color.Transparent
        Me.rbExtremeties.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbExtremeties.Location = New System.Drawing.Point(240, 8)
        Me.rbExtremeties.Name = "rbExtremeties"
        Me.rbExtremeties.Size = New System.Drawing.Size(64, 34)
        Me.rbExtremeties.TabIndex = 12
        Me.rbExtremeties.Text = "Extrem"
        Me.rbExtremeties.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbExtremeties.ZCheckedColor = 0
        Me.rbExtremeties.ZColumnName = Nothing
        Me.rbExtremeties.ZControlId = 0
        Me.rbExtremeties.ZDatabaseValue = Nothing
        Me.rbExtremeties.ZFamily = 0
        Me.rbExtremeties.ZIsKey = False
        Me.rbExtremeties.ZSaveValue = Nothing
        Me.rbExtremeties.ZTableName = Nothing
        '
        'rbOther
        '
        Me.rbOther.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbOther.BackColor = System.Drawing.Color.Transparent
        Me.rbOther.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbOther.Location = New System.Drawing.Point(312, 8)
        Me.rbOther.Name = "rbOther"
        Me.rbOther.Size = New System.Drawing.Size(64, 34)
        Me.rbOther.TabIndex = 13
        Me.rbOther.Text = "Other"
        Me.rbOther.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbOther.ZCheckedColor = 0
        Me.rbOther.ZColumnName = Nothing
        Me.rbOther.ZControlId = 0
        Me.rbOther.ZDatabaseValue = Nothing
        Me.rbOther.ZFamily = 0
        Me.rbOther.ZIsKey = False
        Me.rbOther.ZSaveValue = Nothing
        Me.rbOther.ZTableName = Nothing
        '
        'rbSpineLat
        '
        Me.rbSpineLat.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbSpineLat.BackColor = System.Drawing.Color.Transparent
        Me.rbSpineLat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbSpineLat.Location = New System.Drawing.Point(72, 0)
        Me.rbSpineLat.Name = "rbSpineLat"
        Me.rbSpineLat.Size = New System.Drawing.Size(64, 34)
        Me.rbSpineLat.TabIndex = 15
        Me.rbSpineLat.Text = "Lat"
        Me.rbSpineLat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbSpineLat.ZCheckedColor = 0
        Me.rbSpineLat.ZColumnName = Nothing
        Me.rbSpineLat.ZControlId = 0
        Me.rbSpineLat.ZDatabaseValue = Nothing
        Me.rbSpineLat.ZFamily = 0
        Me.rbSpineLat.ZIsKey = False
        Me.rbSpineLat.ZSaveValue = Nothing
        Me.rbSpineLat.ZTableName = Nothing
        '
        'rbSpineAP
        '
        Me.rbSpineAP.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbSpineAP.BackColor = System.Drawing.Color.Transparent
        Me.rbSpineAP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbSpineAP.Location = New System.Drawing.Point(0, 0)
        Me.rbSpineAP.Name = "rbSpineAP"
        Me.rbSpineAP.Size = New System.Drawing.Size(64, 34)
        Me.rbSpineAP.TabIndex = 14
        Me.rbSpineAP.Text = "A-P"
        Me.rbSpineAP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbSpineAP.ZCheckedColor = 0
        Me.rbSpineAP.ZColumnName = Nothing
        Me.rbSpineAP.ZControlId = 0
        Me.rbSpineAP.ZDatabaseValue = Nothing
        Me.rbSpineAP.ZFamily = 0
        Me.rbSpineAP.ZIsKey = False
        Me.rbSpineAP.ZSaveValue = Nothing
        Me.rbSpineAP.ZTableName = Nothing
        '
        'pnlPictureButtons
        '
        Me.pnlPictureButtons.BackColor = System.Drawing.Color.Transparent
        Me.pnlPictureButtons.Controls.Add(Me.rbSpineAP)
        Me.pnlPictureButtons.Controls.Add(Me.rbSpineLat)
        Me.pnlPictureButtons.Controls.Add(Me.cbToggle)
        Me.pnlPictureButtons.Location = New System.Drawing.Point(0, 8)
        Me.pnlPictureButtons.Name = "pnlPictureButtons"
        Me.pnlPictureButtons.Size = New System.Drawing.Size(140, 36)
        Me.pnlPictureButtons.TabIndex = 55
        Me.pnlPictureButtons.ZPanelType = 1
        '
        'cbToggle
        '
        Me.cbToggle.Appearance = System.Windows.Forms.Appearance.Button
        Me.cbToggle.BackColor = System.Drawing.Color.Transparent
        Me.cbToggle.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbToggle.Location = New System.Drawing.Point(0, 0)
        Me.cbToggle.Name = "cbToggle"
        Me.cbToggle.Size = New System.Drawing.Size(48, 34)
        Me.cbToggle.TabIndex = 59
        Me.cbToggle.Text = "Tog"
        Me.cbToggle.Visible = False
        Me.cbToggle.ZCheckedColor = 0
        Me.cbToggle.ZColumnName = ""
        Me.cbToggle.ZControlId = 0
        Me.cbToggle.ZDatabaseValue = Nothing
        Me.cbToggle.ZIsKey = False
        Me.cbToggle.ZSaveValue = Nothing
        Me.cbToggle.ZTableName = Nothing
        '
        'fgArea2
        '
        Me.fgArea2.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.fgArea2.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.fgArea2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.fgArea2.BackColor = System.Drawing.SystemColors.Window
        Me.fgArea2.ColumnInfo = "5,0,0,0,0,105,Columns:0{Width:25;Name:""colLeft"";Caption:""L"";DataType:System.Boolea" & _
            "n;ImageAlign:CenterCenter;}" & Global.Microsoft.VisualBasic.ChrW(9) & "1{Width:60;Name:""colArea"";Caption:""Area"";AllowEditing:False;}" & Global.Microsoft.VisualBasic.ChrW(9) & "2{Width:6" & _
            "5;Name:""colTo"";Caption:""To"";TextAlignFixed:LeftCenter;}" & Global.Microsoft.VisualBasic.ChrW(9) & "3{Width:28;Name:""colRight"";Caption:""R"";DataType:S" & _
            "ystem.Boolean;ImageAlign:CenterCenter;}" & Global.Microsoft.VisualBasic.ChrW(9) & "4{Name:""colMajorGroup"";Visible:False;}" & Global.Microsoft.VisualBasic.ChrW(9) & ""
        Me.fgArea2.ExtendLastCol = True
        Me.fgArea2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fgArea2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.fgArea2.Location = New System.Drawing.Point(209, 40)
        Me.fgArea2.Name = "fgArea2"
        Me.fgArea2.Rows.Count = 1
        Me.fgArea2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.fgArea2.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.ListBox
        Me.fgArea2.Size = New System.Drawing.Size(208, 504)
        Me.fgArea2.Styles = New C1.Win.C1FlexGrid.CellStyleCollection("Normal{Font:Microsoft Sans Serif, 11.25pt;}" & Global.Microsoft.VisualBasic.ChrW(9) & "Fixed{BackC" & _
            "olor:Control;ForeColor:ControlText;Border:Flat,1,ControlDark,Both;}" & Global.Microsoft.VisualBasic.ChrW(9) & "Hi" & _
            "ghlight{BackColor:Highlight;ForeColor:HighlightText;}" & Global.Microsoft.VisualBasic.ChrW(9) & "Search{BackCol" & _
            "or:Highlight;ForeColor:HighlightText;}" & Global.Microsoft.VisualBasic.ChrW(9) & "Frozen{BackColor:Beige;}" & Global.Microsoft.VisualBasic.ChrW(9) & "EmptyArea{BackCo" & _
            "lor:AppWorkspace;Border:Flat,1,ControlDarkDark,Both;}" & Global.Microsoft.VisualBasic.ChrW(9) & "GrandTotal{Back" & _
            "Color:Black;ForeColor:White;}" & Global.Microsoft.VisualBasic.ChrW(9) & "Subtotal0{BackColor:ControlDarkD" & _
            "ark;ForeColor:White;}" & Global.Microsoft.VisualBasic.ChrW(9) & "Subtotal1{BackColor:ControlDarkDark;ForeColor:" & _
            "White;}" & Global.Microsoft.VisualBasic.ChrW(9) & "Subtotal2{BackColor:ControlDarkDark;ForeColor:White;}" & Global.Microsoft.VisualBasic.ChrW(9) & "Subtotal" & _
            "3{BackColor:ControlDarkDark;ForeColor:White;}" & Global.Microsoft.VisualBasic.ChrW(9) & "Subtotal4{BackColor:" & _
            "ControlDarkDark;ForeColor:White;}" & Global.Microsoft.VisualBasic.ChrW(9) & "Subtotal5{BackColor:ControlDarkDar" & _
            "k;ForeColor:White;}" & Global.Microsoft.VisualBasic.ChrW(9) & "")
        Me.fgArea2.TabIndex = 56
        Me.fgArea2.Visible = False
        '
        'notes_ink2
        '
        Me.notes_ink2.BackColor = System.Drawing.Color.White
        Me.notes_ink2.Image = CType(resources.GetObject("notes_ink2.Image"), System.Drawing.Image)
        Me.notes_ink2.InkEnabled = False
        Me.notes_ink2.Location = New System.Drawing.Point(0, 72)
        Me.notes_ink2.MarginX = -2147483648
        Me.notes_ink2.MarginY = -2147483648
        Me.notes_ink2.Name = "notes_ink2"
        Me.notes_ink2.Size = New System.Drawing.Size(168, 456)
        Me.notes_ink2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.notes_ink2.TabIndex = 57
        Me.notes_ink2.TabStop = False
        Me.notes_ink2.ZColumnName = "notes_image2"
        Me.notes_ink2.ZControlId = 0
        Me.notes_ink2.ZTableName = Nothing
        '
        'InkToolBar2
        '
        Me.InkToolBar2.ButtonSize = New System.Drawing.Size(31, 30)
        Me.InkToolBar2.Dock = System.Windows.Forms.DockStyle.None
        Me.InkToolBar2.InkPictureBinding = Me.notes_ink2
        Me.InkToolBar2.Location = New System.Drawing.Point(0, 40)
        Me.InkToolBar2.Name = "InkToolBar2"
        Me.InkToolBar2.Size = New System.Drawing.Size(176, 34)
        Me.InkToolBar2.TabIndex = 58
        '
        'pnlBottomFiller
        '
        Me.pnlBottomFiller.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlBottomFiller.BackColor = System.Drawing.Color.White
        Me.pnlBottomFiller.Location = New System.Drawing.Point(0, 528)
        Me.pnlBottomFiller.Name = "pnlBottomFiller"
        Me.pnlBottomFiller.Size = New System.Drawing.Size(168, 16)
        Me.pnlBottomFiller.TabIndex = 59
        '
        'pnlSideFiller
        '
        Me.pnlSideFiller.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlSideFiller.BackColor = System.Drawing.Color.White
        Me.pnlSideFiller.Location = New System.Drawing.Point(168, 40)
        Me.pnlSideFiller.Name = "pnlSideFiller"
        Me.pnlSideFiller.Size = New System.Drawing.Size(40, 504)
        Me.pnlSideFiller.TabIndex = 60
        '
        'SOAPTreatment
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 17)
        Me.ClientSize = New System.Drawing.Size(760, 544)
        Me.Controls.Add(Me.pnlBottomFiller)
        Me.Controls.Add(Me.InkToolBar2)
        Me.Controls.Add(Me.notes_ink2)
        Me.Controls.Add(Me.fgArea2)
        Me.Controls.Add(Me.pnlPictureButtons)
        Me.Controls.Add(Me.rbOther)
        Me.Controls.Add(Me.rbExtremeties)
        Me.Controls.Add(Me.rbSpine)
        Me.Controls.Add(Me.InkToolBar1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.fgArea)
        Me.Controls.Add(Me.notes_ink)
        Me.Controls.Add(Me.pnlSideFiller)
        Me.Name = "SOAPTreatment"
        Me.Text = "SOAPTreatment"
        Me.ZTableName = "phys_exam_daily_treatments"
        Me.Controls.SetChildIndex(Me.pnlSideFiller, 0)
        Me.Controls.SetChildIndex(Me.notes_ink, 0)
        Me.Controls.SetChildIndex(Me.fgArea, 0)
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.Controls.SetChildIndex(Me.InkToolBar1, 0)
        Me.Controls.SetChildIndex(Me.rbSpine, 0)
        Me.Controls.SetChildIndex(Me.rbExtremeties, 0)
        Me.Controls.SetChildIndex(Me.rbOther, 0)
        Me.Controls.SetChildIndex(Me.pnlPictureButtons, 0)
        Me.Controls.SetChildIndex(Me.fgArea2, 0)
        Me.Controls.SetChildIndex(Me.notes_ink2, 0)
        Me.Controls.SetChildIndex(Me.InkToolBar2, 0)
        Me.Controls.SetChildIndex(Me.pnlBottomFiller, 0)
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fgArea, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fgTreatments, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.pnlPictureButtons.ResumeLayout(False)
        CType(Me.fgArea2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub


End Class
