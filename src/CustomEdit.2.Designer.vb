Partial Class CustomEdit

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.txtPhrase = New melralin.solutions.swWindowControls.swTextBox
        Me.SwLabel1 = New melralin.solutions.swWindowControls.swLabel
        Me.pnlStandard.SuspendLayout()
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlStandard
        '
        Me.pnlStandard.Name = "pnlStandard"
        Me.pnlStandard.Size = New System.Drawing.Size(80, 472)
        '
        'swButtonClose
        '
        Me.swButtonClose.Name = "swButtonClose"
        '
        'txtPhrase
        '
        Me.txtPhrase.Location = New System.Drawing.Point(160, 8)
        Me.txtPhrase.MaxLength = 2000
        Me.txtPhrase.Multiline = True
        Me.txtPhrase.Name = "txtPhrase"
        Me.txtPhrase.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtPhrase.Size = New System.Drawing.Size(528, 456)
        Me.txtPhrase.TabIndex = 234
        Me.txtPhrase.Text = ""
        Me.txtPhrase.Z_Val_FieldReference = Nothing
        Me.txtPhrase.Z_Val_MaskEdit = ""
        Me.txtPhrase.Z_Val_RegExPattern = CType(0, melralin.solutions.swWindowControls.swTextBox.RegularExpressionModes)
        Me.txtPhrase.Z_Val_Required = False
        Me.txtPhrase.Z_Val_ShowErrorIcon = False
        Me.txtPhrase.Z_Val_ValidationMode = CType(0, melralin.solutions.swWindowControls.swTextBox.ValidationModes)
        Me.txtPhrase.Z_Val_ValidText = Nothing
        Me.txtPhrase.ZColumnName = "phrase_text"
        Me.txtPhrase.ZControlId = 0
        Me.txtPhrase.ZDataType = Nothing
        Me.txtPhrase.ZIsKey = False
        Me.txtPhrase.ZNotesMiscKey = False
        Me.txtPhrase.ZScreenPartId = 0
        Me.txtPhrase.ZTableName = Nothing
        '
        'SwLabel1
        '
        Me.SwLabel1.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel1.Location = New System.Drawing.Point(88, 8)
        Me.SwLabel1.Name = "SwLabel1"
        Me.SwLabel1.Size = New System.Drawing.Size(72, 23)
        Me.SwLabel1.TabIndex = 233
        Me.SwLabel1.Text = "Phrase:"
        Me.SwLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CustomEdit
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 17)
        Me.ClientSize = New System.Drawing.Size(698, 472)
        Me.Controls.Add(Me.txtPhrase)
        Me.Controls.Add(Me.SwLabel1)
        Me.Name = "CustomEdit"
        Me.Text = "Custom Edit"
        Me.Controls.SetChildIndex(Me.pnlStandard, 0)
        Me.Controls.SetChildIndex(Me.SwLabel1, 0)
        Me.Controls.SetChildIndex(Me.txtPhrase, 0)
        Me.pnlStandard.ResumeLayout(False)
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
