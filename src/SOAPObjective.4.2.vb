Imports Melralin.Solutions.swWindowControls

Partial Public Class SOAPObjective
Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

#Region " Windows Form Designer generated code "

    'Required by the Windows Form Designer

#End Region

End Class
