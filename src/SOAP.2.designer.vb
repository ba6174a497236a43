Partial Public Class SOAP
    Inherits Melralin.solutions.swfrmStandardSave.swfrmStandardSave

    Friend WithEvents SwRadioButton35 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton36 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton37 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents Panel14 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwRadioButton38 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton39 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton40 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents Panel15 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwRadioButton41 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton42 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton43 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents Panel16 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwRadioButton44 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton45 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents txtVisitId As Melralin.Solutions.swWindowControls.swTextBox
End Class
