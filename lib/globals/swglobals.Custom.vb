Imports System.Data.SqlClient

Namespace Melralin.Solutions.globals

    ' What the custom phrase screens (CustomSOAP) and their tag dialog (Substituter) use.
    Partial Public Module swglobals

        ''' <summary>Seconds a phrase button's tooltip stays up.</summary>
        Public gCustomHighlightTime As Integer = 8

        ''' <summary>
        ''' The accident date of a case; Date.MinValue when it has none. Uses the second connection, so
        ''' it can run while a reader is open on the first.
        ''' </summary>
        Public Function GetCurrentAccidentDate(ByVal nCaseId As Integer) As Date
            Dim cmd As New SqlCommand("select accident_date from cases where case_id = @case_id", gDBConnection2)
            cmd.Parameters.AddWithValue("@case_id", nCaseId)
            Return dtNullToEmpty(cmd.ExecuteScalar())
        End Function

        ''' <summary>
        ''' Records that a visit's note changed: which table and key, the new and the old value.
        ''' </summary>
        Public Sub LogVisitChanges(ByVal nVisitId As Integer, ByVal sTable As String, ByVal sKey As String, ByVal sNew As String, ByVal sOld As String)
            Dim cmd As New SqlCommand("insert into visit_changes (visit_id, table_name, key_value, new_value, old_value, change_date) " &
                                      "values (@visit_id, @table_name, @key_value, @new_value, @old_value, @change_date)", gDBConnection2)
            cmd.Parameters.AddWithValue("@visit_id", nVisitId)
            cmd.Parameters.AddWithValue("@table_name", sNullToEmpty(sTable))
            cmd.Parameters.AddWithValue("@key_value", sNullToEmpty(sKey))
            cmd.Parameters.AddWithValue("@new_value", sNullToEmpty(sNew))
            cmd.Parameters.AddWithValue("@old_value", sNullToEmpty(sOld))
            cmd.Parameters.AddWithValue("@change_date", Now)
            cmd.ExecuteNonQuery()
        End Sub

        ''' <summary>
        ''' "a, b, c" becomes "a, b and c"; text without a comma is returned as it is.
        ''' </summary>
        Public Function ReplaceLastCommaWithAnd(ByVal sText As String) As String
            Dim n As Integer = sNullToEmpty(sText).LastIndexOf(",")
            If n < 0 Then Return sNullToEmpty(sText)
            Return sText.Substring(0, n) & " and" & sText.Substring(n + 1)
        End Function

    End Module

End Namespace
