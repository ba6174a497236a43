Imports Melralin.SDK.ApplicationProtection
Imports Melralin.Solutions.swfrmStandardSave
Imports Melralin.Solutions.swGlobals
Imports Melralin.Solutions.swfrmStandard
Imports Melralin.Solutions.swAdditionalDetails
Imports Melralin.Solutions.swDebugLog
Imports melralin.solutions.chirowrite.dbhelper
Imports Melralin.Solutions.swWindowControls
Imports C1.Windows.Forms
Imports C1.Win.c1schedule
Imports System.Data.SqlClient
Imports Melralin.Solutions.swfrmBase
Imports Melralin.Solutions.swInkControls
Imports Leszynski.Windows.inkToolbarDPE
Imports Microsoft.Ink
Imports melralin.solutions.chirowrite.reporting
Imports Melralin.Solutions.swRoundedRectWithShadow
Imports melralin.solutions.chirowrite.complaints
Imports Melralin.Solutions.swfrmWfStandard

    

Partial Public Class SOAPObjective
Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

#Region " Windows Form Designer generated code "

#End Region

End Class
