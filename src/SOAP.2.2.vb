#Region "Imports"

Imports System.Data.SqlClient
Imports Melralin.Solutions.chirowrite
Imports Melralin.Solutions.chirowrite.ComplaintsBuilder
Imports Melralin.Utilities.MessagingSystem

#End Region

Partial Public Class SOAP
    Inherits Melralin.Solutions.swfrmStandardSave.swfrmStandardSave

End Class
