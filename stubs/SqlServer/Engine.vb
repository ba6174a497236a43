' The engine: runs rewritten T-SQL on one SQLite connection (Mono.Data.Sqlite) shared by
' all clients under a lock, so every write is seen by the next statement of any client.
' Result columns get SQL Server types from the tables' declared column types, or from
' the values when an expression has no declared type.
Imports System.Collections.Generic
Imports System.IO
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Friend Class ColumnInfo
    Public Name As String
    Public Kind As String          ' int1 int2 int4 int8 bit float decimal money datetime nvarchar ntext
    Public Size As Integer = 4000  ' nvarchar characters
    Public Precision As Integer = 18
    Public Scale As Integer = 0
End Class

' What one statement gave: a result set, a row count, or an error (which ends the batch).
Friend Class Outcome
    Public Columns As List(Of ColumnInfo)
    Public Rows As List(Of Object())
    Public Count As Long = -1
    Public Command As Integer
    Public ErrorNumber As Integer
    Public ErrorMessage As String
End Class

Friend Class Engine
    Private ReadOnly conn As SqliteConnection
    Private ReadOnly kinds As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
    Private ReadOnly gate As New Object()
    ' True from a BEGIN TRAN to its COMMIT or ROLLBACK.
    Private inTran As Boolean
    ' SQLSERVER_TRACE=1 prints each statement as SQLite gets it, to stderr.
    Private Shared ReadOnly Trace As Boolean = Environment.GetEnvironmentVariable("SQLSERVER_TRACE") = "1"

    Public Sub New(file As String, dbFolder As String)
        For Each f In {GetType(GetDateFunction), GetType(OffsetDateFunction), GetType(ConvertFunction), GetType(DateTimeFunction), GetType(CharIndexFunction)}
            SqliteFunction.RegisterFunction(f)
        Next
        Dim isNew = Not System.IO.File.Exists(file)
        conn = New SqliteConnection("Data Source=" & file)
        conn.Open()
        LoadKinds()
        If isNew Then
            Try
                RunFile(Path.Combine(dbFolder, "schema.sql"))
                RunFile(Path.Combine(dbFolder, "seed.sql"))
            Catch
                conn.Close()
                System.IO.File.Delete(file)
                Throw
            End Try
        End If
    End Sub

    ' A .sql file: batches separated by GO lines, all in one transaction.
    Private Sub RunFile(file As String)
        Dim text = System.IO.File.ReadAllText(file)
        Raw("BEGIN")
        For Each batch In Regex.Split(text, "^\s*GO\s*$", RegexOptions.Multiline Or RegexOptions.IgnoreCase)
            For Each o In Execute(batch, Nothing)
                If o.ErrorMessage IsNot Nothing Then
                    Raw("ROLLBACK")
                    Throw New Exception(Path.GetFileName(file) & ": " & o.ErrorMessage)
                End If
            Next
        Next
        Raw("COMMIT")
    End Sub

    Private Function Raw(sql As String) As Object
        Using cmd = conn.CreateCommand()
            cmd.CommandText = sql
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ' Column name -> "text", "datetime", "number" or "" (unknown, or declared differently in different tables).
    Private Sub LoadKinds()
        kinds.Clear()
        Dim tables As New List(Of String)
        Using cmd = conn.CreateCommand()
            cmd.CommandText = "select name from sqlite_master where type = 'table' and name not like 'sqlite%'"
            Using r = cmd.ExecuteReader()
                While r.Read() : tables.Add(r.GetString(0)) : End While
            End Using
        End Using
        For Each t In tables
            For Each col In TableColumns(t)
                Dim k = KindOfDecl(col.Value)
                Dim old As String = Nothing
                kinds(col.Key) = If(kinds.TryGetValue(col.Key, old) AndAlso old <> k, "", k)
            Next
        Next
    End Sub

    Private Function TableColumns(table As String) As List(Of KeyValuePair(Of String, String))
        Dim r As New List(Of KeyValuePair(Of String, String))
        Using cmd = conn.CreateCommand()
            cmd.CommandText = "pragma table_info(" & TSql.Quote(table) & ")"
            Using rd = cmd.ExecuteReader()
                While rd.Read()
                    r.Add(New KeyValuePair(Of String, String)(CStr(rd("name")), If(TypeOf rd("type") Is DBNull, "", CStr(rd("type")))))
                End While
            End Using
        End Using
        Return r
    End Function

    Private Shared Function KindOfDecl(decl As String) As String
        Dim d = decl.ToLowerInvariant()
        If d.Contains("char") OrElse d.Contains("text") OrElse d.Contains("clob") Then Return "text"
        If d.Contains("date") OrElse d.Contains("time") Then Return "datetime"
        If d = "" Then Return ""
        Return "number"
    End Function

    Public Function ColumnKind(name As String) As String
        Dim k As String = Nothing
        Return If(kinds.TryGetValue(name, k), k, "")
    End Function

    ' Runs a batch (T-SQL text) with the given parameter values (names lower case, with @).
    Public Function Execute(sql As String, params As IDictionary(Of String, Object)) As List(Of Outcome)
        Dim outs As New List(Of Outcome)
        ' All clients share this one connection and the transaction flag. A transaction begun by
        ' one client therefore also takes in the other clients' statements, and its ROLLBACK
        ' undoes their writes too. In SQL Server, by contrast, each session has its own
        ' transaction.
        SyncLock gate
            Try
                For Each nd In TSql.Parse(TSql.Lex(sql))
                    Run(nd, params, outs)
                Next
            Catch ex As SqlError
                outs.Add(New Outcome With {.ErrorNumber = ex.Number, .ErrorMessage = ex.Message})
            Catch ex As Exception
                outs.Add(Translate(ex))
            End Try
            ' An error ends the batch and, as under SET XACT_ABORT ON, undoes the open transaction.
            If inTran AndAlso outs.Count > 0 AndAlso outs(outs.Count - 1).ErrorMessage IsNot Nothing Then Raw("ROLLBACK") : inTran = False
        End SyncLock
        Return outs
    End Function

    ' A SQLite error as SQL Server would number it.
    Private Shared Function Translate(ex As Exception) As Outcome
        Dim msg = ex.Message.Replace(vbCr, "").Split({vbLf}, StringSplitOptions.RemoveEmptyEntries)
        Dim text = If(msg.Length > 0, msg(msg.Length - 1), ex.GetType().Name)
        Dim num = 50000
        Dim m As Match
        m = Regex.Match(text, "no such table: (\S+)")
        If m.Success Then num = 208 : text = "Invalid object name '" & m.Groups(1).Value & "'."
        m = Regex.Match(text, "no such column: (\S+)")
        If m.Success Then num = 207 : text = "Invalid column name '" & m.Groups(1).Value & "'."
        m = Regex.Match(text, "ambiguous column name: (\S+)")
        If m.Success Then num = 209 : text = "Ambiguous column name '" & m.Groups(1).Value & "'."
        If text.Contains("syntax error") OrElse text.Contains("incomplete input") Then num = 102 : text = "Incorrect syntax: " & text
        ' Every unique failure gets 2627 here, while SQL Server gives 2601 when the duplicate
        ' breaks a unique index rather than a constraint.
        If text.Contains("UNIQUE constraint") Then num = 2627 : text = "Violation of PRIMARY KEY or UNIQUE constraint: " & text
        If text.Contains("NOT NULL constraint") Then num = 515 : text = "Cannot insert the value NULL: " & text
        Return New Outcome With {.ErrorNumber = num, .ErrorMessage = text}
    End Function

    Private Sub Run(nd As Node, params As IDictionary(Of String, Object), outs As List(Of Outcome))
        Select Case nd.Kind
            Case "block"
                For Each c In nd.Body : Run(c, params, outs) : Next
            Case "if"
                Dim cond As New List(Of Tok)
                cond.AddRange(TSql.Lex("SELECT CASE WHEN"))
                cond.AddRange(nd.Toks)
                cond.AddRange(TSql.Lex("THEN 1 ELSE 0 END"))
                Dim res As New List(Of Outcome)
                Query(TSql.Rewrite(cond, AddressOf ColumnKind, params), params, res, "SELECT")
                If CLng(res(0).Rows(0)(0)) = 1 Then
                    Run(nd.Body(0), params, outs)
                ElseIf nd.Body.Count > 1 Then
                    Run(nd.Body(1), params, outs)
                End If
            Case Else
                Dim first = nd.Toks(0).U
                Select Case first
                    ' Unlike in SQL Server, these statements do nothing here. USE does not switch
                    ' database, PRINT sends no message and DECLARE makes no variable, so a
                    ' variable is found only among the parameters passed in.
                    Case "SET", "USE", "PRINT", "DECLARE"
                        ' session settings: nothing to do on the shared connection
                    Case "BEGIN", "COMMIT", "ROLLBACK"
                        Raw(first)
                        ' A BEGIN while a transaction is open goes to SQLite, which rejects it,
                        ' whereas SQL Server nests it. A COMMIT or ROLLBACK clears the flag at
                        ' once rather than counting @@TRANCOUNT down.
                        inTran = first = "BEGIN"
                    Case "EXEC", "EXECUTE"
                        ' Every EXEC fails here with error 2812, even for a procedure that SQL
                        ' Server would find and run.
                        Throw New SqlError(2812, "Could not find stored procedure '" & If(nd.Toks.Count > 1, nd.Toks(1).T, "") & "'.")
                    Case "CREATE", "ALTER"
                        Dim isTable = nd.Toks.Count > 2 AndAlso nd.Toks(1).Is("TABLE")
                        Dim stmts As New List(Of List(Of Tok))
                        If isTable AndAlso first = "CREATE" Then
                            stmts.Add(TSql.RewriteCreateTable(nd.Toks))
                        ElseIf isTable Then
                            stmts = TSql.RewriteAlterTable(nd.Toks)
                        Else
                            ' CLUSTERED and NONCLUSTERED are dropped, so no index here decides the
                            ' row order of its table, as a clustered index does in SQL Server.
                            stmts.Add(nd.Toks.FindAll(Function(x) Not x.Is("CLUSTERED", "NONCLUSTERED")))
                        End If
                        For Each st In stmts
                            Dim t = TSql.Rewrite(st, AddressOf ColumnKind, params)
                            Query(t, params, outs, first)
                            If isTable Then DateTriggers(t(2).Name)
                        Next
                        LoadKinds()
                    Case Else
                        Query(TSql.Rewrite(nd.Toks, AddressOf ColumnKind, params), params, outs, first)
                        If first = "DROP" Then LoadKinds()
                End Select
        End Select
    End Sub

    ' Triggers that keep each datetime column's values as ISO text (yyyy-MM-dd HH:mm:ss.fff).
    Private Sub DateTriggers(table As String)
        Dim q = """" & table & """"
        For Each col In TableColumns(table)
            If KindOfDecl(col.Value) <> "datetime" Then Continue For
            Dim c = """" & col.Key & """"
            Dim body = " BEGIN UPDATE " & q & " SET " & c & " = tsql_datetime(NEW." & c & ") WHERE rowid = NEW.rowid AND " & c &
                " IS NOT tsql_datetime(NEW." & c & "); END"
            Raw("CREATE TRIGGER IF NOT EXISTS ""tsql_" & table & "_" & col.Key & "_i"" AFTER INSERT ON " & q & body)
            Raw("CREATE TRIGGER IF NOT EXISTS ""tsql_" & table & "_" & col.Key & "_u"" AFTER UPDATE OF " & c & " ON " & q & body)
        Next
    End Sub

    Private Shared Function CommandCode(first As String) As Integer
        Select Case first
            Case "SELECT" : Return &HC1
            Case "INSERT" : Return &HC3
            Case "DELETE" : Return &HC4
            Case "UPDATE" : Return &HC5
            Case Else : Return 0
        End Select
    End Function

    Private Sub Query(toks As List(Of Tok), params As IDictionary(Of String, Object), outs As List(Of Outcome), first As String)
        Using cmd = conn.CreateCommand()
            cmd.CommandText = TSql.Join(toks)
            If Trace Then Console.Error.WriteLine("sqlite: " & cmd.CommandText)
            Dim bound As New HashSet(Of String)
            For Each x In toks
                If x.K <> "p" OrElse x.T.StartsWith("@@") OrElse Not bound.Add(x.T) Then Continue For
                Dim v As Object = Nothing
                If params Is Nothing OrElse Not params.TryGetValue(x.T, v) Then Throw New SqlError(137, "Must declare the scalar variable """ & x.T & """.")
                cmd.Parameters.Add(New SqliteParameter(x.T, Values.ToSqlite(v)))
            Next
            Using r = cmd.ExecuteReader()
                Dim o As New Outcome With {.Command = CommandCode(first)}
                If r.FieldCount = 0 Then
                    If o.Command <> 0 Then o.Count = r.RecordsAffected
                    outs.Add(o)
                    Return
                End If
                Dim n = r.FieldCount
                Dim decls(n - 1) As String, names(n - 1) As String
                For i = 0 To n - 1
                    decls(i) = r.GetDataTypeName(i)
                    names(i) = r.GetName(i)
                Next
                o.Rows = New List(Of Object())
                While r.Read()
                    Dim row(n - 1) As Object
                    For i = 0 To n - 1
                        Try
                            row(i) = r.GetValue(i)
                        Catch ex As FormatException
                            row(i) = r.GetString(i)
                        End Try
                    Next
                    o.Rows.Add(row)
                End While
                o.Columns = New List(Of ColumnInfo)
                For i = 0 To n - 1
                    Dim col = ColumnOf(If(decls(i), ""), o.Rows, i)
                    col.Name = If(Regex.IsMatch(names(i), "^[A-Za-z_#@][\w#@$ ]*$") AndAlso Not names(i).Equals("null", StringComparison.OrdinalIgnoreCase), names(i), "")
                    o.Columns.Add(col)
                    For Each row In o.Rows
                        row(i) = ToKind(row(i), col)
                    Next
                Next
                o.Count = o.Rows.Count
                outs.Add(o)
            End Using
        End Using
    End Sub

    ' SQL Server type of a result column: from its declared type, else from its values.
    Private Shared Function ColumnOf(decl As String, rows As List(Of Object()), i As Integer) As ColumnInfo
        Dim d = decl.ToLowerInvariant().Trim()
        Dim args As New List(Of Integer)
        Dim p = d.IndexOf("("c)
        If p >= 0 Then
            For Each a In d.Substring(p + 1).TrimEnd(")"c).Split(","c)
                Dim v As Integer
                If Integer.TryParse(a.Trim(), v) Then args.Add(v)
            Next
            d = d.Substring(0, p).Trim()
        End If
        Dim c As New ColumnInfo
        Select Case d
            Case "int", "integer", "mediumint" : c.Kind = "int4"
            Case "bigint" : c.Kind = "int8"
            Case "smallint" : c.Kind = "int2"
            Case "tinyint" : c.Kind = "int1"
            Case "bit", "boolean" : c.Kind = "bit"
            Case "datetime", "smalldatetime", "date", "datetime2" : c.Kind = "datetime"
            Case "float", "real", "double" : c.Kind = "float"
            Case "money", "smallmoney" : c.Kind = "money"
            Case "decimal", "numeric"
                c.Kind = "decimal"
                If args.Count > 0 Then c.Precision = Math.Min(Math.Max(args(0), 1), 38)
                If args.Count > 1 Then c.Scale = Math.Min(args(1), c.Precision)
            Case "text", "ntext" : c.Kind = "ntext"
            Case "char", "varchar", "nchar", "nvarchar", "uniqueidentifier"
                c.Kind = "nvarchar"
                If args.Count > 0 AndAlso args(0) > 0 AndAlso args(0) < 4000 Then c.Size = args(0)
            Case Else
                c.Kind = Infer(rows, i)
        End Select
        Return c
    End Function

    Private Shared Function Infer(rows As List(Of Object()), i As Integer) As String
        Dim longs = 0, doubles = 0, isoDates = 0, others = 0, big = False
        For Each row In rows
            Dim v = row(i)
            If TypeOf v Is DBNull Then Continue For
            If TypeOf v Is Long OrElse TypeOf v Is Integer Then
                longs += 1
                If CLng(v) > Integer.MaxValue OrElse CLng(v) < Integer.MinValue Then big = True
            ElseIf TypeOf v Is Double Then
                doubles += 1
            ElseIf TypeOf v Is String AndAlso Regex.IsMatch(CStr(v), "^\d{4}-\d\d-\d\d \d\d:\d\d:\d\d\.\d{3}$") Then
                isoDates += 1
            Else
                others += 1
            End If
        Next
        If others > 0 Then Return "nvarchar"
        If isoDates > 0 Then Return If(longs + doubles = 0, "datetime", "nvarchar")
        If doubles > 0 Then Return "float"
        Return If(big, "int8", "int4")
    End Function

    ' A stored value as the .NET value of the column's SQL Server type.
    Private Shared Function ToKind(v As Object, c As ColumnInfo) As Object
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return DBNull.Value
        Try
            Select Case c.Kind
                Case "int1", "int2", "int4", "int8"
                    Dim n As Long
                    If TypeOf v Is String Then
                        n = If(CStr(v).Trim() = "", 0L, CLng(Math.Truncate(Double.Parse(CStr(v), Globalization.CultureInfo.InvariantCulture))))
                    Else
                        n = CLng(Math.Truncate(CDbl(v)))
                    End If
                    Dim limit = If(c.Kind = "int1", 255L, If(c.Kind = "int2", 32767L, If(c.Kind = "int4", CLng(Integer.MaxValue), Long.MaxValue)))
                    If n > limit OrElse (c.Kind <> "int8" AndAlso n < If(c.Kind = "int1", 0L, -limit - 1)) Then
                        Throw New SqlError(8115, "Arithmetic overflow error converting expression to data type " & c.Kind & ".")
                    End If
                    Return n
                Case "bit"
                    ' A string other than 1 or true gives False here, so '2' becomes 0, whereas
                    ' SQL Server converts any nonzero number string to 1.
                    If TypeOf v Is String Then Return CStr(v).Trim() = "1" OrElse CStr(v).Trim().Equals("true", StringComparison.OrdinalIgnoreCase)
                    Return CDbl(v) <> 0
                Case "float" : Return CDbl(v)
                Case "decimal", "money" : Return CDec(v)
                Case "datetime"
                    If TypeOf v Is DateTime Then Return v
                    Dim d = If(TypeOf v Is String, Values.ParseDate(CStr(v)), Nothing)
                    If d Is Nothing Then Throw New SqlError(241, "Conversion failed when converting date and/or time from character string.")
                    Return d
                Case Else
                    If TypeOf v Is DateTime Then Return Values.Iso(CDate(v))
                    If TypeOf v Is Double Then Return CDbl(v).ToString(Globalization.CultureInfo.InvariantCulture)
                    If TypeOf v Is Byte() Then Return BitConverter.ToString(CType(v, Byte())).Replace("-", "")
                    Return System.Convert.ToString(v, Globalization.CultureInfo.InvariantCulture)
            End Select
        Catch ex As SqlError
            Throw
        Catch ex As Exception
            Throw New SqlError(245, "Conversion failed when converting the value '" & v.ToString() & "' to data type " & c.Kind & ".")
        End Try
    End Function
End Class
