Partial Class SOAPSubjective
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

    Friend WithEvents pnlF10 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents pnlP9 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents pnlF9 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents pnlP8 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents pnlF8 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents pnlP7 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents pnlF7 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents pnlP6 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents pnlF6 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents pnlP5 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents pnlF5 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents pnlP4 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents pnlF4 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents pnlP3 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents pnlF3 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents pnlP2 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents pnlF2 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents pnlP1 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents pnlF1 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents pbComplaintDetails4 As Melralin.Solutions.swWindowControls.swButton
    Friend WithEvents tpNewCondition2 As System.Windows.Forms.TabPage
    Friend WithEvents dtpOnset As Melralin.Solutions.swWindowControls.swDateTimePicker
    Friend WithEvents txtOnset As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents txtNcLast As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents dtpNcLast As Melralin.Solutions.swWindowControls.swDateTimePicker
    Friend WithEvents pbCopyComplaints As Melralin.Solutions.swWindowControls.swButton
End Class
