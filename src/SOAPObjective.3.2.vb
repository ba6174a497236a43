Imports System.Data.SqlClient
Imports Melralin.Core.Windows.Forms
Imports Melralin.Solutions.swfrmWfStandard
Imports Melralin.Solutions.swWindowControls
Imports Melralin.Solutions.swfrmBase
Imports Melralin.Solutions.swglobals
Imports Melralin.Core.Solutions
Imports Melralin.Core
Imports Melralin.Data.dbhelper
Imports Melralin.Core.Logging
Imports System.Net.NetworkInformation


Partial Public Class SOAPObjective
    Inherits Global.Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

End Class
