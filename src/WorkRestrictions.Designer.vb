<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WorkRestrictions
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
    Friend WithEvents fgRestrictions As C1.Win.C1FlexGrid.C1FlexGrid

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(WorkRestrictions))
        Me.fgRestrictions = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.btnNew = New Melralin.Solutions.swWindowControls.swButtonGeneric()
        Me.btnEdit = New Melralin.Solutions.swWindowControls.swButtonGeneric()
        Me.btnPrint = New Melralin.Solutions.swWindowControls.swButtonGeneric()
        Me.ContextMenu1 = New System.Windows.Forms.ContextMenu()
        Me.miDeleteVisit = New System.Windows.Forms.MenuItem()
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fgRestrictions, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'fgRestrictions
        '
        Me.fgRestrictions.AllowEditing = False
        Me.fgRestrictions.ColumnInfo = "3,0,0,0,0,115,Columns:0{Name:""restriction_id"";Caption:""restriction_id"";Visible:F" & _
            "alse;}" & Global.Microsoft.VisualBasic.ChrW(9) & "1{Width:262;Name:""Provider"";Caption:""Provider"";}" & Global.Microsoft.VisualBasic.ChrW(9) & "2{Width:321;Name:" & _
            """Date"";Caption:""Restriction"";}" & Global.Microsoft.VisualBasic.ChrW(9) & ""
        Me.fgRestrictions.ExtendLastCol = True
        Me.fgRestrictions.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fgRestrictions.Location = New System.Drawing.Point(18, 72)
        Me.fgRestrictions.Margin = New System.Windows.Forms.Padding(4)
        Me.fgRestrictions.Name = "fgRestrictions"
        Me.fgRestrictions.Rows.Count = 1
        Me.fgRestrictions.Rows.DefaultSize = 25
        Me.fgRestrictions.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.fgRestrictions.Size = New System.Drawing.Size(884, 289)
        Me.fgRestrictions.StyleInfo = resources.GetString("fgRestrictions.StyleInfo")
        Me.fgRestrictions.TabIndex = 9
        Me.fgRestrictions.ContextMenu = Me.ContextMenu1
        '
        'btnNew
        '
        Me.btnNew.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnNew.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNew.Location = New System.Drawing.Point(18, 13)
        Me.btnNew.Margin = New System.Windows.Forms.Padding(4)
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Size = New System.Drawing.Size(268, 51)
        Me.btnNew.TabIndex = 10
        Me.btnNew.Text = "New"
        Me.btnNew.ZControlId = 0
        '
        'btnEdit
        '
        Me.btnEdit.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnEdit.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEdit.Location = New System.Drawing.Point(328, 13)
        Me.btnEdit.Margin = New System.Windows.Forms.Padding(4)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(268, 51)
        Me.btnEdit.TabIndex = 11
        Me.btnEdit.Text = "Edit"
        Me.btnEdit.ZControlId = 0
        '
        'btnPrint
        '
        Me.btnPrint.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint.Location = New System.Drawing.Point(634, 13)
        Me.btnPrint.Margin = New System.Windows.Forms.Padding(4)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(268, 51)
        Me.btnPrint.TabIndex = 12
        Me.btnPrint.Text = "Print"
        Me.btnPrint.ZControlId = 0
        '
        'ContextMenu1
        '
        Me.ContextMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miDeleteVisit})
        '
        'miDeleteVisit
        '
        Me.miDeleteVisit.Index = 0
        Me.miDeleteVisit.Text = "Delete"
        '
        'WorkRestrictions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(922, 363)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnNew)
        Me.Controls.Add(Me.fgRestrictions)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "WorkRestrictions"
        Me.Text = "WorkRestrictions"
        Me.Controls.SetChildIndex(Me.fgRestrictions, 0)
        Me.Controls.SetChildIndex(Me.btnNew, 0)
        Me.Controls.SetChildIndex(Me.btnEdit, 0)
        Me.Controls.SetChildIndex(Me.btnPrint, 0)
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fgRestrictions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNew As Melralin.Solutions.swWindowControls.swButtonGeneric
    Friend WithEvents btnEdit As Melralin.Solutions.swWindowControls.swButtonGeneric
    Friend WithEvents btnPrint As Melralin.Solutions.swWindowControls.swButtonGeneric
    Friend WithEvents ContextMenu1 As System.Windows.Forms.ContextMenu
    Friend WithEvents miDeleteVisit As System.Windows.Forms.MenuItem
End Class
