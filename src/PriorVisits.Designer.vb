Partial Class PriorVisits
    Inherits Melralin.Solutions.swfrmStandard.swfrmStandard

#Region " Windows Form Designer generated code "

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents lvVisits As Melralin.Solutions.swWindowControls.swListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents cmbCase As Melralin.Solutions.swWindowControls.swComboBox
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lblInstructions As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents pbCopy As Melralin.Solutions.swWindowControls.swButtonGeneric
    Friend WithEvents lblCase As Melralin.Solutions.swWindowControls.swLabel

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pbCopy = New Melralin.Solutions.swWindowControls.swButtonGeneric
        Me.lblInstructions = New Melralin.Solutions.swWindowControls.swLabel
        Me.lvVisits = New Melralin.Solutions.swWindowControls.swListView
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
        Me.lblCase = New Melralin.Solutions.swWindowControls.swLabel
        Me.cmbCase = New Melralin.Solutions.swWindowControls.swComboBox
        Me.pnlStandard.SuspendLayout()
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'swButtonClose
        '
        Me.swButtonClose.Name = "swButtonClose"
        '
        'pnlStandard
        '
        Me.pnlStandard.Controls.Add(Me.pbCopy)
        Me.pnlStandard.Name = "pnlStandard"
        Me.pnlStandard.Size = New System.Drawing.Size(80, 400)
        Me.pnlStandard.Controls.SetChildIndex(Me.pbCopy, 0)
        Me.pnlStandard.Controls.SetChildIndex(Me.swButtonClose, 0)
        '
        'pbCopy
        '
        Me.pbCopy.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.pbCopy.Location = New System.Drawing.Point(8, 104)
        Me.pbCopy.Name = "pbCopy"
        Me.pbCopy.TabIndex = 1
        Me.pbCopy.Text = "Copy"
        '
        'lblInstructions
        '
        Me.lblInstructions.BackColor = System.Drawing.Color.Transparent
        Me.lblInstructions.Location = New System.Drawing.Point(96, 16)
        Me.lblInstructions.Name = "lblInstructions"
        Me.lblInstructions.Size = New System.Drawing.Size(464, 40)
        Me.lblInstructions.TabIndex = 1
        Me.lblInstructions.Text = "Select the Visit that you wish to copy and press the ""Copy"" button."
        Me.lblInstructions.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lvVisits
        '
        Me.lvVisits.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader3, Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader4})
        Me.lvVisits.FullRowSelect = True
        Me.lvVisits.GridLines = True
        Me.lvVisits.HideSelection = False
        Me.lvVisits.Location = New System.Drawing.Point(96, 104)
        Me.lvVisits.MultiSelect = False
        Me.lvVisits.Name = "lvVisits"
        Me.lvVisits.Size = New System.Drawing.Size(592, 288)
        Me.lvVisits.TabIndex = 2
        Me.lvVisits.View = System.Windows.Forms.View.Details
        Me.lvVisits.ZAllowDelete = False
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "visitid"
        Me.ColumnHeader3.Width = 0
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Date"
        Me.ColumnHeader1.Width = 105
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Type"
        Me.ColumnHeader2.Width = 461
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Width = 0
        '
        'lblCase
        '
        Me.lblCase.BackColor = System.Drawing.Color.Transparent
        Me.lblCase.Location = New System.Drawing.Point(96, 64)
        Me.lblCase.Name = "lblCase"
        Me.lblCase.Size = New System.Drawing.Size(64, 23)
        Me.lblCase.TabIndex = 25
        Me.lblCase.Text = "Case:"
        Me.lblCase.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbCase
        '
        Me.cmbCase.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCase.Location = New System.Drawing.Point(160, 64)
        Me.cmbCase.Name = "cmbCase"
        Me.cmbCase.Size = New System.Drawing.Size(528, 26)
        Me.cmbCase.TabIndex = 26
        Me.cmbCase.ZColumnName = ""
        Me.cmbCase.ZComboBoxId = 17
        Me.cmbCase.ZControlId = 0
        Me.cmbCase.ZDataType = ""
        Me.cmbCase.ZIsKey = False
        Me.cmbCase.ZTableName = Nothing
        '
        'PriorVisits
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 17)
        Me.ClientSize = New System.Drawing.Size(698, 400)
        Me.Controls.Add(Me.lblCase)
        Me.Controls.Add(Me.cmbCase)
        Me.Controls.Add(Me.lvVisits)
        Me.Controls.Add(Me.lblInstructions)
        Me.Name = "PriorVisits"
        Me.Text = "Prior Visits"
        Me.Controls.SetChildIndex(Me.lblInstructions, 0)
        Me.Controls.SetChildIndex(Me.lvVisits, 0)
        Me.Controls.SetChildIndex(Me.pnlStandard, 0)
        Me.Controls.SetChildIndex(Me.cmbCase, 0)
        Me.Controls.SetChildIndex(Me.lblCase, 0)
        Me.pnlStandard.ResumeLayout(False)
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
