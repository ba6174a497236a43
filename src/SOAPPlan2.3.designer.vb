Partial Class SOAPPlan2
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

End Class
