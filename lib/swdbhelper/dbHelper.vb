Imports System.Data.SqlClient

Namespace Melralin.Solutions.swdbhelper

    ''' <summary>
    ''' Runs SQL on one of the program's open connections.
    ''' </summary>
    Public NotInheritable Class dbHelper

        Private Sub New()
        End Sub

        Public Shared Function ExecuteReader(ByVal oConnection As SqlConnection, ByVal eType As CommandType, ByVal sCommandText As String,
                                             ByVal ParamArray aParameters() As SqlParameter) As SqlDataReader
            ' The reader is left open and belongs to the caller to close, as the referral and
            ' vitals readers do in their Finally blocks.
            Return PrepareCommand(oConnection, eType, sCommandText, aParameters).ExecuteReader()
        End Function

        Public Shared Function ExecuteNonQuery(ByVal oConnection As SqlConnection, ByVal eType As CommandType, ByVal sCommandText As String,
                                               ByVal ParamArray aParameters() As SqlParameter) As Integer
            Return PrepareCommand(oConnection, eType, sCommandText, aParameters).ExecuteNonQuery()
        End Function

        Private Shared Function PrepareCommand(ByVal oConnection As SqlConnection, ByVal eType As CommandType, ByVal sCommandText As String,
                                               ByVal aParameters() As SqlParameter) As SqlCommand
            Dim cmd As New SqlCommand(sCommandText, oConnection)
            cmd.CommandType = eType
            ' A ParamArray called with no parameters gives an empty array, so Nothing arrives only
            ' when a caller passes it explicitly.
            If aParameters IsNot Nothing Then
                For Each p As SqlParameter In aParameters
                    ' SqlClient does not send a parameter whose Value is Nothing, so a query that
                    ' needs it would fail; DBNull sends SQL NULL instead.
                    If p.Value Is Nothing Then p.Value = DBNull.Value
                    ' An SqlParameter can belong to only one command's collection at a time, so
                    ' each call needs new parameter objects.
                    cmd.Parameters.Add(p)
                Next
            End If
            Return cmd
        End Function

    End Class

End Namespace
