Imports melralin.solutions.swWindowControls
Imports UIComponents

Partial Public Class SOAPAssessment
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

#Region " Component Designer generated code "

#End Region

End Class
