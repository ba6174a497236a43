Option Strict Off
Option Explicit On

Imports melralin.solutions.swDataControls
Imports melralin.solutions.inkcontrols
Imports melralin.solutions.swWindowControls
Imports ReportEngine
Imports dbHelper
Imports swControls = melralin.solutions.swWindowControls
Imports swAdditionalDetails = melralin.solutions.swAdditionalDetails
Imports swFunctions = melralin.solutions.swFunctions
Partial Public Class SOAPTreatment
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard
#Region " Windows Form Designer generated code "

#End Region

End Class
