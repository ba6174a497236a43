<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FunctionPrior
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso Not (components Is Nothing) Then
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FunctionPrior))
        Me.SwTabControl1 = New Melralin.Solutions.swWindowControls.swTabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.fgFunctionalPrior = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.fgSelectedItems = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.txtComments = New Melralin.Solutions.swWindowControls.swTextBox()
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SwTabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.fgFunctionalPrior, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fgSelectedItems, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.SwTabControl1.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.fgFunctionalPrior)
        Me.TabPage1.Controls.Add(Me.fgSelectedItems)
        Me.TabPage1.Location = New System.Drawing.Point(4, 27)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(504, 311)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Prior Functional Levels"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'fgFunctionalPrior
        '
        Me.fgFunctionalPrior.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.fgFunctionalPrior.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.fgFunctionalPrior.ColumnInfo = resources.GetString("fgFunctionalPrior.ColumnInfo")
        Me.fgFunctionalPrior.ExtendLastCol = True
        Me.fgFunctionalPrior.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fgFunctionalPrior.Location = New System.Drawing.Point(3, 3)
        Me.fgFunctionalPrior.Name = "fgFunctionalPrior"
        Me.fgFunctionalPrior.Rows.Count = 1
        Me.fgFunctionalPrior.Rows.DefaultSize = 25
        Me.fgFunctionalPrior.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.fgFunctionalPrior.Size = New System.Drawing.Size(200, 305)
        Me.fgFunctionalPrior.StyleInfo = resources.GetString("fgFunctionalPrior.StyleInfo")
        Me.fgFunctionalPrior.TabIndex = 0
        '
        'fgSelectedItems
        '
        Me.fgSelectedItems.AllowEditing = False
        Me.fgSelectedItems.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.fgSelectedItems.ColumnInfo = resources.GetString("fgSelectedItems.ColumnInfo")
        Me.fgSelectedItems.Dock = System.Windows.Forms.DockStyle.Right
        Me.fgSelectedItems.ExtendLastCol = True
        Me.fgSelectedItems.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fgSelectedItems.Location = New System.Drawing.Point(209, 3)
        Me.fgSelectedItems.Name = "fgSelectedItems"
        Me.fgSelectedItems.Rows.Count = 1
        Me.fgSelectedItems.Rows.DefaultSize = 25
        Me.fgSelectedItems.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.fgSelectedItems.Size = New System.Drawing.Size(292, 305)
        Me.fgSelectedItems.StyleInfo = resources.GetString("fgSelectedItems.StyleInfo")
        Me.fgSelectedItems.TabIndex = 1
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
        Me.txtComments.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.Manual
        Me.txtComments.Z_Val_ValidText = Nothing
        Me.txtComments.ZColumnName = "function_prior_comments"
        Me.txtComments.ZControlId = 0
        Me.txtComments.ZDataType = Nothing
        Me.txtComments.ZIsKey = False
        Me.txtComments.ZNotesMiscKey = False
        Me.txtComments.ZScreenPartId = 69
        Me.txtComments.ZTableName = Nothing
        '
        'FunctionPrior
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(512, 342)
        Me.Controls.Add(Me.SwTabControl1)
        Me.Name = "FunctionPrior"
        Me.Text = "FunctionPrior"
        Me.ZTableName = "visits_large_text"
        Me.Controls.SetChildIndex(Me.SwTabControl1, 0)
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SwTabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.fgFunctionalPrior, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fgSelectedItems, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SwTabControl1 As Melralin.Solutions.swWindowControls.swTabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents fgFunctionalPrior As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents fgSelectedItems As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents txtComments As Melralin.Solutions.swWindowControls.swTextBox
End Class
