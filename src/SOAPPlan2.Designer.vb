Partial Public Class SOAPPlan2
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

    Friend WithEvents pbInsertPurpose As Melralin.Solutions.swWindowControls.swButton
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Panel9 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents rbRehab As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents rbAdjunctive As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents rbAdjustments As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents rbAll As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents txtPlanComments As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents txtPlanGoals As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents lblPlanDate As Melralin.Solutions.swWindowControls.swLabel
End Class
