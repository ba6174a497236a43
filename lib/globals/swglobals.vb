Imports System.Data.SqlClient
Imports System.IO

Namespace Melralin.Solutions.globals

    ''' <summary>
    ''' The program's globals: the open connections, the patient, case and visit the screens work on,
    ''' and the helpers that every screen calls.
    ''' </summary>
    Partial Public Module swglobals

#Region " Connections and current ids"
        Public gDBConnection1 As SqlConnection
        Public gDBConnection2 As SqlConnection
        Public gDBConnection3 As SqlConnection

        Public gnCurrentPatientId As Integer
        Public gnCurrentCaseId As Integer
        Public gnCurrentVisitId As Integer
        Public gnCurrentPatientName As String = ""
        Public gCurrentPatientFirstName As String = ""
        Public gCurrentPatientLastName As String = ""
        Public gCurrentPatientTitle As String = ""
        Public gCurrentPatientSex As String = ""
        Public gCurrentVisitDate As Date
#End Region

#Region " Settings and shared state"
        ''' <summary>Hours added to the server's clock for this clinic (dbo.offsetdate).</summary>
        Public gTimeOffset As Integer
        ''' <summary>True while an automated run drives the screens; screens then skip report building.</summary>
        Public gRunningQuixote As Boolean
        Public gEnableSOAPAutoGenForQuixote As Boolean
        ''' <summary>Report parts are built one at a time.</summary>
        Public gReportLock As New Object
        ''' <summary>Hands a result from a dialog back to the screen that opened it.</summary>
        Public gTempString1 As String = ""
        Public gExpandNotesText As Boolean
        Public gVersion2Only As Boolean
#End Region

        ''' <summary>
        ''' Which additional-details side panel a screen shows.
        ''' </summary>
        Public Enum AdditionalDetailsType
            None = 0
            _None = 0
            DontShow = 0
            TextEdit = 1
            Care = 2
            Complaint = 3
            Objective = 4
            Worse = 5
        End Enum

#Region " Null helpers"
        Public Function sNullToEmpty(ByVal oValue As Object) As String
            If oValue Is Nothing OrElse IsDBNull(oValue) Then Return ""
            Return oValue.ToString()
        End Function

        Public Function intNullToEmpty(ByVal oValue As Object) As Integer
            If oValue Is Nothing OrElse IsDBNull(oValue) OrElse Not IsNumeric(oValue) Then Return 0
            Return CInt(oValue)
        End Function

        Public Function dtNullToEmpty(ByVal oValue As Object) As Date
            If oValue Is Nothing OrElse IsDBNull(oValue) OrElse Not IsDate(oValue) Then Return Date.MinValue
            Return CDate(oValue)
        End Function

        Public Function FixQuotesForSql(ByVal sText As String) As String
            If sText Is Nothing Then Return ""
            Return sText.Replace("'", "''")
        End Function
#End Region

#Region " Errors and audit"
        ''' <summary>
        ''' Appends a line to chirowrite.log in the temp folder.
        ''' </summary>
        Public Sub LogErrorToFile(ByVal sText As String)
            Try
                File.AppendAllText(Path.Combine(Path.GetTempPath(), "chirowrite.log"), Now.ToString("s") & " " & sText & Environment.NewLine)
            Catch
            End Try
        End Sub

        Public Sub GlobalErrorHandler(ByVal ex As Exception)
            LogErrorToFile(ex.ToString())
            MessageBox.Show(ex.Message, "chirowrite", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Sub

        ''' <summary>
        ''' Records one changed value in audit_trail. Nothing is written when the value did not change.
        ''' </summary>
        Public Sub AuditInsert(ByVal nScreenId As Integer, ByVal nPatientId As Integer, ByVal nCaseId As Integer, ByVal nVisitId As Integer,
                               ByVal sOriginal As String, ByVal sCurrent As String, ByVal sTable As String, ByVal sColumn As String, ByVal sType As String)
            If sNullToEmpty(sOriginal) = sNullToEmpty(sCurrent) Then Exit Sub
            Dim cmd As New SqlCommand("insert into audit_trail (screen_id, patient_id, case_id, visit_id, original_value, new_value, table_name, column_name, audit_type, audit_date) " &
                                      "values (@screen_id, @patient_id, @case_id, @visit_id, @original_value, @new_value, @table_name, @column_name, @audit_type, @audit_date)", gDBConnection2)
            cmd.Parameters.AddWithValue("@screen_id", nScreenId)
            cmd.Parameters.AddWithValue("@patient_id", nPatientId)
            cmd.Parameters.AddWithValue("@case_id", nCaseId)
            cmd.Parameters.AddWithValue("@visit_id", nVisitId)
            cmd.Parameters.AddWithValue("@original_value", sNullToEmpty(sOriginal))
            cmd.Parameters.AddWithValue("@new_value", sNullToEmpty(sCurrent))
            cmd.Parameters.AddWithValue("@table_name", sNullToEmpty(sTable))
            cmd.Parameters.AddWithValue("@column_name", sNullToEmpty(sColumn))
            cmd.Parameters.AddWithValue("@audit_type", sNullToEmpty(sType))
            cmd.Parameters.AddWithValue("@audit_date", Now)
            cmd.ExecuteNonQuery()
        End Sub
#End Region

    End Module

End Namespace
