Imports melralin.solutions.swglobals
Partial Public Class SOAPSubjective
    Inherits melralin.solutions.swfrmWfStandard.swfrmWfStandard

End Class
