Imports System.xml
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports Leszynski.Windows.inkToolbarDPE
Imports Melralin.Solutions
Imports Melralin.Solutions.winManualGrid
Imports ReportEngine
Imports ReportEngine.ReportEngine
Imports ComplaintsBuilder
Imports Microsoft.Ink
Imports patient.Shared.SharedTools

Partial Public Class SOAPObjective
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

#Region " Windows Form Designer generated code "
#End Region

End Class
