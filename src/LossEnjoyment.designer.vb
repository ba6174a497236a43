<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LossEnjoyment
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LossEnjoyment))
        Me.SwTabControl1 = New Melralin.Solutions.swWindowControls.swTabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.SwPanel2 = New Melralin.Solutions.swWindowControls.swPanel
        Me.SwLabel3 = New Melralin.Solutions.swWindowControls.swLabel
        Me.txtBox3 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.pbApply = New Melralin.Solutions.swWindowControls.swButtonGeneric
        Me.pnlVariable2 = New Melralin.Solutions.swWindowControls.swPanel
        Me.SwLabel2 = New Melralin.Solutions.swWindowControls.swLabel
        Me.txtBox2 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.pnlVariable1 = New Melralin.Solutions.swWindowControls.swPanel
        Me.SwLabel1 = New Melralin.Solutions.swWindowControls.swLabel
        Me.txtBox1 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.fgSelectedItems = New C1.Win.C1FlexGrid.C1FlexGrid
        Me.fgLossEnjoyment = New C1.Win.C1FlexGrid.C1FlexGrid
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.txtComments = New Melralin.Solutions.swWindowControls.swTextBox
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SwTabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.SwPanel2.SuspendLayout()
        Me.pnlVariable2.SuspendLayout()
        Me.pnlVariable1.SuspendLayout()
        CType(Me.fgSelectedItems, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fgLossEnjoyment, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'SwTabControl1
        '
        Me.SwTabControl1.Controls.Add(Me.TabPage1)
        Me.SwTabControl1.Controls.Add(Me.TabPage2)
        Me.SwTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SwTabControl1.DrawMode = System.Windows.Forms.TabDrawMode.OwnerDrawFixed
        Me.SwTabControl1.Location = New System.Drawing.Point(0, 0)
        Me.SwTabControl1.Name = "SwTabControl1"
        Me.SwTabControl1.SelectedIndex = 0
        Me.SwTabControl1.Size = New System.Drawing.Size(512, 342)
        Me.SwTabControl1.TabIndex = 7
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.SwPanel2)
        Me.TabPage1.Controls.Add(Me.pnlVariable2)
        Me.TabPage1.Controls.Add(Me.pnlVariable1)
        Me.TabPage1.Controls.Add(Me.fgSelectedItems)
        Me.TabPage1.Controls.Add(Me.fgLossEnjoyment)
        Me.TabPage1.Location = New System.Drawing.Point(4, 27)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(504, 311)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Loss Of Enjoyment"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'SwPanel2
        '
        Me.SwPanel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SwPanel2.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel2.Controls.Add(Me.SwLabel3)
        Me.SwPanel2.Controls.Add(Me.txtBox3)
        Me.SwPanel2.Controls.Add(Me.pbApply)
        Me.SwPanel2.Location = New System.Drawing.Point(209, 153)
        Me.SwPanel2.Name = "SwPanel2"
        Me.SwPanel2.Size = New System.Drawing.Size(292, 108)
        Me.SwPanel2.TabIndex = 246
        Me.SwPanel2.ZPanelType = CType(1, Short)
        '
        'SwLabel3
        '
        Me.SwLabel3.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel3.Location = New System.Drawing.Point(10, 6)
        Me.SwLabel3.Name = "SwLabel3"
        Me.SwLabel3.Size = New System.Drawing.Size(81, 23)
        Me.SwLabel3.TabIndex = 239
        Me.SwLabel3.Text = "Variable 3:"
        Me.SwLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel3.ZControlId = 0
        '
        'txtBox3
        '
        Me.txtBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtBox3.BackColor = System.Drawing.SystemColors.Window
        Me.txtBox3.EnableSpellChecking = False
        Me.txtBox3.Location = New System.Drawing.Point(93, 6)
        Me.txtBox3.MaxLength = 3000
        Me.txtBox3.Multiline = True
        Me.txtBox3.Name = "txtBox3"
        Me.txtBox3.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtBox3.Size = New System.Drawing.Size(194, 62)
        Me.txtBox3.TabIndex = 0
        Me.txtBox3.Z_Val_FieldReference = Nothing
        Me.txtBox3.Z_Val_MaskEdit = ""
        Me.txtBox3.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtBox3.Z_Val_Required = False
        Me.txtBox3.Z_Val_ShowErrorIcon = False
        Me.txtBox3.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtBox3.Z_Val_ValidText = Nothing
        Me.txtBox3.ZColumnName = ""
        Me.txtBox3.ZControlId = 0
        Me.txtBox3.ZDataType = Nothing
        Me.txtBox3.ZIsKey = False
        Me.txtBox3.ZNotesMiscKey = False
        Me.txtBox3.ZScreenPartId = 0
        Me.txtBox3.ZTableName = Nothing
        '
        'pbApply
        '
        Me.pbApply.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.pbApply.Location = New System.Drawing.Point(208, 80)
        Me.pbApply.Name = "pbApply"
        Me.pbApply.Size = New System.Drawing.Size(79, 24)
        Me.pbApply.TabIndex = 1
        Me.pbApply.Text = "Apply"
        Me.pbApply.ZControlId = 0
        '
        'pnlVariable2
        '
        Me.pnlVariable2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlVariable2.BackColor = System.Drawing.Color.Transparent
        Me.pnlVariable2.Controls.Add(Me.SwLabel2)
        Me.pnlVariable2.Controls.Add(Me.txtBox2)
        Me.pnlVariable2.Location = New System.Drawing.Point(209, 78)
        Me.pnlVariable2.Name = "pnlVariable2"
        Me.pnlVariable2.Size = New System.Drawing.Size(292, 71)
        Me.pnlVariable2.TabIndex = 245
        Me.pnlVariable2.ZPanelType = CType(1, Short)
        '
        'SwLabel2
        '
        Me.SwLabel2.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel2.Location = New System.Drawing.Point(10, 5)
        Me.SwLabel2.Name = "SwLabel2"
        Me.SwLabel2.Size = New System.Drawing.Size(81, 23)
        Me.SwLabel2.TabIndex = 238
        Me.SwLabel2.Text = "Variable 2:"
        Me.SwLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel2.ZControlId = 0
        '
        'txtBox2
        '
        Me.txtBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtBox2.BackColor = System.Drawing.SystemColors.Window
        Me.txtBox2.EnableSpellChecking = False
        Me.txtBox2.Location = New System.Drawing.Point(93, 5)
        Me.txtBox2.MaxLength = 3000
        Me.txtBox2.Multiline = True
        Me.txtBox2.Name = "txtBox2"
        Me.txtBox2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtBox2.Size = New System.Drawing.Size(194, 62)
        Me.txtBox2.TabIndex = 0
        Me.txtBox2.Z_Val_FieldReference = Nothing
        Me.txtBox2.Z_Val_MaskEdit = ""
        Me.txtBox2.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtBox2.Z_Val_Required = False
        Me.txtBox2.Z_Val_ShowErrorIcon = False
        Me.txtBox2.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtBox2.Z_Val_ValidText = Nothing
        Me.txtBox2.ZColumnName = ""
        Me.txtBox2.ZControlId = 0
        Me.txtBox2.ZDataType = Nothing
        Me.txtBox2.ZIsKey = False
        Me.txtBox2.ZNotesMiscKey = False
        Me.txtBox2.ZScreenPartId = 0
        Me.txtBox2.ZTableName = Nothing
        '
        'pnlVariable1
        '
        Me.pnlVariable1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlVariable1.BackColor = System.Drawing.Color.Transparent
        Me.pnlVariable1.Controls.Add(Me.SwLabel1)
        Me.pnlVariable1.Controls.Add(Me.txtBox1)
        Me.pnlVariable1.Location = New System.Drawing.Point(209, 6)
        Me.pnlVariable1.Name = "pnlVariable1"
        Me.pnlVariable1.Size = New System.Drawing.Size(292, 68)
        Me.pnlVariable1.TabIndex = 244
        Me.pnlVariable1.ZPanelType = CType(1, Short)
        '
        'SwLabel1
        '
        Me.SwLabel1.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel1.Location = New System.Drawing.Point(10, 6)
        Me.SwLabel1.Name = "SwLabel1"
        Me.SwLabel1.Size = New System.Drawing.Size(81, 23)
        Me.SwLabel1.TabIndex = 234
        Me.SwLabel1.Text = "Variable 1:"
        Me.SwLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel1.ZControlId = 0
        '
        'txtBox1
        '
        Me.txtBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtBox1.BackColor = System.Drawing.SystemColors.Window
        Me.txtBox1.EnableSpellChecking = False
        Me.txtBox1.Location = New System.Drawing.Point(93, 5)
        Me.txtBox1.MaxLength = 3000
        Me.txtBox1.Multiline = True
        Me.txtBox1.Name = "txtBox1"
        Me.txtBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtBox1.Size = New System.Drawing.Size(194, 62)
        Me.txtBox1.TabIndex = 0
        Me.txtBox1.Z_Val_FieldReference = Nothing
        Me.txtBox1.Z_Val_MaskEdit = ""
        Me.txtBox1.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtBox1.Z_Val_Required = False
        Me.txtBox1.Z_Val_ShowErrorIcon = False
        Me.txtBox1.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtBox1.Z_Val_ValidText = Nothing
        Me.txtBox1.ZColumnName = ""
        Me.txtBox1.ZControlId = 0
        Me.txtBox1.ZDataType = Nothing
        Me.txtBox1.ZIsKey = False
        Me.txtBox1.ZNotesMiscKey = False
        Me.txtBox1.ZScreenPartId = 0
        Me.txtBox1.ZTableName = Nothing
        '
        'fgSelectedItems
        '
        Me.fgSelectedItems.AllowEditing = False
        Me.fgSelectedItems.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.fgSelectedItems.ColumnInfo = resources.GetString("fgSelectedItems.ColumnInfo")
        Me.fgSelectedItems.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.fgSelectedItems.ExtendLastCol = True
        Me.fgSelectedItems.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fgSelectedItems.Location = New System.Drawing.Point(3, 163)
        Me.fgSelectedItems.Name = "fgSelectedItems"
        Me.fgSelectedItems.Rows.Count = 1
        Me.fgSelectedItems.Rows.DefaultSize = 25
        Me.fgSelectedItems.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.fgSelectedItems.Size = New System.Drawing.Size(498, 145)
        Me.fgSelectedItems.StyleInfo = resources.GetString("fgSelectedItems.StyleInfo")
        Me.fgSelectedItems.TabIndex = 1
        '
        'fgLossEnjoyment
        '
        Me.fgLossEnjoyment.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.fgLossEnjoyment.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.fgLossEnjoyment.ColumnInfo = resources.GetString("fgLossEnjoyment.ColumnInfo")
        Me.fgLossEnjoyment.ExtendLastCol = True
        Me.fgLossEnjoyment.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fgLossEnjoyment.Location = New System.Drawing.Point(3, 3)
        Me.fgLossEnjoyment.Name = "fgLossEnjoyment"
        Me.fgLossEnjoyment.Rows.Count = 1
        Me.fgLossEnjoyment.Rows.DefaultSize = 25
        Me.fgLossEnjoyment.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.fgLossEnjoyment.Size = New System.Drawing.Size(200, 154)
        Me.fgLossEnjoyment.StyleInfo = resources.GetString("fgLossEnjoyment.StyleInfo")
        Me.fgLossEnjoyment.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.txtComments)
        Me.TabPage2.Location = New System.Drawing.Point(4, 27)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(504, 311)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Other Comments"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'txtComments
        '
        Me.txtComments.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtComments.BackColor = System.Drawing.Color.PapayaWhip
        Me.txtComments.EnableSpellChecking = False
        Me.txtComments.Location = New System.Drawing.Point(3, 12)
        Me.txtComments.MaxLength = 3000
        Me.txtComments.Multiline = True
        Me.txtComments.Name = "txtComments"
        Me.txtComments.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtComments.Size = New System.Drawing.Size(493, 289)
        Me.txtComments.TabIndex = 13
        Me.txtComments.Z_Val_FieldReference = Nothing
        Me.txtComments.Z_Val_MaskEdit = ""
        Me.txtComments.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtComments.Z_Val_Required = False
        Me.txtComments.Z_Val_ShowErrorIcon = False
        Me.txtComments.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtComments.Z_Val_ValidText = Nothing
        Me.txtComments.ZColumnName = "loss_enjoyment_comments"
        Me.txtComments.ZControlId = 0
        Me.txtComments.ZDataType = Nothing
        Me.txtComments.ZIsKey = False
        Me.txtComments.ZNotesMiscKey = False
        Me.txtComments.ZScreenPartId = 72
        Me.txtComments.ZTableName = Nothing
        '
        'LossEnjoyment
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(512, 342)
        Me.Controls.Add(Me.SwTabControl1)
        Me.Name = "LossEnjoyment"
        Me.Text = "LossEnjoyment"
        Me.ZTableName = "visits_large_text"
        Me.Controls.SetChildIndex(Me.SwTabControl1, 0)
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SwTabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.SwPanel2.ResumeLayout(False)
        Me.SwPanel2.PerformLayout()
        Me.pnlVariable2.ResumeLayout(False)
        Me.pnlVariable2.PerformLayout()
        Me.pnlVariable1.ResumeLayout(False)
        Me.pnlVariable1.PerformLayout()
        CType(Me.fgSelectedItems, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fgLossEnjoyment, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SwTabControl1 As Melralin.Solutions.swWindowControls.swTabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents fgSelectedItems As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents fgLossEnjoyment As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents txtComments As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents SwPanel2 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwLabel3 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents txtBox3 As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents pbApply As Melralin.Solutions.swWindowControls.swButtonGeneric
    Friend WithEvents pnlVariable2 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwLabel2 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents txtBox2 As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents pnlVariable1 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwLabel1 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents txtBox1 As Melralin.Solutions.swWindowControls.swTextBox
End Class
