<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MRIResults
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
    Me.components = New System.ComponentModel.Container()
    Me.SwLabel1 = New Melralin.Solutions.swWindowControls.swLabel()
    Me.txtXRayNotes = New Melralin.Solutions.swWindowControls.swTextBox()
    CType(Me.myDataset, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'SwLabel1
    '
    Me.SwLabel1.BackColor = System.Drawing.Color.Transparent
    Me.SwLabel1.Location = New System.Drawing.Point(8, 24)
    Me.SwLabel1.Name = "SwLabel1"
    Me.SwLabel1.Size = New System.Drawing.Size(80, 40)
    Me.SwLabel1.TabIndex = 7
    Me.SwLabel1.Text = "MRI Results:"
    Me.SwLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.SwLabel1.ZControlId = 0
    '
    'txtXRayNotes
    '
    Me.txtXRayNotes.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.txtXRayNotes.BackColor = System.Drawing.Color.PapayaWhip
    Me.txtXRayNotes.EnableSpellChecking = False
    Me.txtXRayNotes.Location = New System.Drawing.Point(96, 16)
    Me.txtXRayNotes.MaxLength = 6400
    Me.txtXRayNotes.Multiline = True
    Me.txtXRayNotes.Name = "txtXRayNotes"
    Me.txtXRayNotes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
    Me.txtXRayNotes.Size = New System.Drawing.Size(480, 472)
    Me.txtXRayNotes.TabIndex = 6
    Me.txtXRayNotes.Z_Val_FieldReference = Nothing
    Me.txtXRayNotes.Z_Val_MaskEdit = ""
    Me.txtXRayNotes.Z_Val_RegExPattern = CType(0, Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes)
    Me.txtXRayNotes.Z_Val_Required = False
    Me.txtXRayNotes.Z_Val_ShowErrorIcon = False
    Me.txtXRayNotes.Z_Val_ValidationMode = CType(0, Melralin.Solutions.swWindowControls.swTextBox.ValidationModes)
    Me.txtXRayNotes.Z_Val_ValidText = Nothing
    Me.txtXRayNotes.ZColumnName = "mri_results"
    Me.txtXRayNotes.ZControlId = 0
    Me.txtXRayNotes.ZDataType = Nothing
    Me.txtXRayNotes.ZIsKey = False
    Me.txtXRayNotes.ZNotesMiscKey = False
    Me.txtXRayNotes.ZScreenPartId = 74
    Me.txtXRayNotes.ZTableName = Nothing
    '
    'MRIResults
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(635, 505)
    Me.Controls.Add(Me.SwLabel1)
    Me.Controls.Add(Me.txtXRayNotes)
    Me.Name = "MRIResults"
    Me.Text = "MRIResults"
    Me.ZTableName = "visits_large_text"
    Me.Controls.SetChildIndex(Me.txtXRayNotes, 0)
    Me.Controls.SetChildIndex(Me.SwLabel1, 0)
    CType(Me.myDataset, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents SwLabel1 As Melralin.Solutions.swWindowControls.swLabel
  Friend WithEvents txtXRayNotes As Melralin.Solutions.swWindowControls.swTextBox
End Class
