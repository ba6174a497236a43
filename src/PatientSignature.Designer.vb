<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PatientSignature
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
    Me.SwLabel1 = New Melralin.Solutions.swWindowControls.swLabel()
    CType(Me.myDataset, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'SwLabel1
    '
    Me.SwLabel1.BackColor = System.Drawing.Color.Transparent
    Me.SwLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.SwLabel1.Location = New System.Drawing.Point(14, 9)
    Me.SwLabel1.Name = "SwLabel1"
    Me.SwLabel1.Size = New System.Drawing.Size(189, 67)
    Me.SwLabel1.TabIndex = 14
    Me.SwLabel1.Text = "Patient Signature"
    Me.SwLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.SwLabel1.ZControlId = 0
    '
    'PatientSignature
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(249, 88)
    Me.Controls.Add(Me.SwLabel1)
    Me.Name = "PatientSignature"
    Me.Text = "PatientSignature"
    Me.Controls.SetChildIndex(Me.SwLabel1, 0)
    CType(Me.myDataset, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents SwLabel1 As Melralin.Solutions.swWindowControls.swLabel

End Class
