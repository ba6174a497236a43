' T-SQL as the program sends it, turned into SQL that SQLite reads the same way.
' A small lexer, a splitter into statements (IF / BEGIN ... END / ELSE understood), and
' token-level rewrites by general rules. Column types, where a rule needs them, come
' from the declared types of the tables (see Engine.ColumnKind).
Imports System.Collections.Generic
Imports System.Text

Friend Class Tok
    ' K: "w" word, "q" quoted name, "s" string literal, "n" number, "p" @parameter or @@variable, "o" operator
    Public K As String
    Public T As String
    Public U As String
    Public Sub New(kind As String, text As String)
        K = kind : T = text : U = text.ToUpperInvariant()
    End Sub
    Public Function [Is](ParamArray words() As String) As Boolean
        If K <> "w" AndAlso K <> "o" Then Return False
        For Each w In words
            If U = w Then Return True
        Next
        Return False
    End Function
    ' Identifier text without quotes, lower case.
    Public ReadOnly Property Name As String
        Get
            If K = "q" Then Return T.Substring(1, T.Length - 2).Replace("""""", """").ToLowerInvariant()
            Return T.ToLowerInvariant()
        End Get
    End Property
    Public ReadOnly Property IsName As Boolean
        Get
            Return K = "w" OrElse K = "q"
        End Get
    End Property
End Class

' One statement of a batch: plain SQL, IF (Toks = condition, Body = then [, else]) or a BEGIN ... END block.
Friend Class Node
    Public Kind As String
    Public Toks As New List(Of Tok)
    Public Body As New List(Of Node)
End Class

Friend Module TSql

    Public Function Lex(sql As String) As List(Of Tok)
        Dim r As New List(Of Tok)
        Dim i = 0, n = sql.Length
        While i < n
            Dim c = sql(i)
            Dim nx = If(i + 1 < n, sql(i + 1), ChrW(0))
            If Char.IsWhiteSpace(c) Then
                i += 1
            ElseIf c = "-"c AndAlso nx = "-"c Then
                While i < n AndAlso sql(i) <> vbLf : i += 1 : End While
            ElseIf c = "/"c AndAlso nx = "*"c Then
                Dim e = sql.IndexOf("*/", i + 2, StringComparison.Ordinal)
                i = If(e < 0, n, e + 2)
            ElseIf c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso nx = "'"c) Then
                If c <> "'"c Then i += 1
                Dim j = i + 1
                While j < n
                    If sql(j) = "'"c Then
                        If j + 1 < n AndAlso sql(j + 1) = "'"c Then j += 2 : Continue While
                        Exit While
                    End If
                    j += 1
                End While
                If j >= n Then Throw New SqlError(105, "Unclosed quotation mark after the character string '" & sql.Substring(i) & "'.")
                r.Add(New Tok("s", sql.Substring(i, j - i + 1)))
                i = j + 1
            ElseIf c = "["c OrElse c = """"c Then
                Dim close = If(c = "["c, "]"c, """"c)
                ' The name ends at the first closing mark in this stub, unlike SQL Server, which
                ' reads ]] inside brackets (or "" inside double quotes) as one literal character
                ' of the name. A missing close here runs the name to the end of the batch with no
                ' error.
                Dim j = sql.IndexOf(close, i + 1)
                If j < 0 Then j = n
                Dim nm = sql.Substring(i + 1, Math.Max(0, Math.Min(j, n) - i - 1))
                r.Add(New Tok("q", """" & nm.Replace("""", """""") & """"))
                i = j + 1
            ElseIf c = "@"c Then
                Dim j = i + 1
                While j < n AndAlso (Char.IsLetterOrDigit(sql(j)) OrElse sql(j) = "_"c OrElse sql(j) = "@"c OrElse sql(j) = "#"c OrElse sql(j) = "$"c)
                    j += 1
                End While
                r.Add(New Tok("p", sql.Substring(i, j - i).ToLowerInvariant()))
                i = j
            ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso Char.IsDigit(nx)) Then
                ' As SQL Server reads numbers: a word straight after one (1AND) is a token of its own.
                Dim hex = i + 1 < n AndAlso sql.Substring(i, 2).Equals("0x", StringComparison.OrdinalIgnoreCase)
                Dim j = If(hex, i + 2, i)
                While j < n AndAlso (Char.IsDigit(sql(j)) OrElse If(hex, Uri.IsHexDigit(sql(j)), sql(j) = "."c OrElse
                        ((sql(j) = "e"c OrElse sql(j) = "E"c) AndAlso j + 1 < n AndAlso (Char.IsDigit(sql(j + 1)) OrElse sql(j + 1) = "+"c OrElse sql(j + 1) = "-"c)) OrElse
                        ((sql(j) = "+"c OrElse sql(j) = "-"c) AndAlso (sql(j - 1) = "e"c OrElse sql(j - 1) = "E"c))))
                    j += 1
                End While
                r.Add(New Tok("n", sql.Substring(i, j - i)))
                i = j
            ElseIf Char.IsLetter(c) OrElse c = "_"c OrElse c = "#"c Then
                Dim j = i
                While j < n AndAlso (Char.IsLetterOrDigit(sql(j)) OrElse sql(j) = "_"c OrElse sql(j) = "#"c OrElse sql(j) = "$"c)
                    j += 1
                End While
                r.Add(New Tok("w", sql.Substring(i, j - i)))
                i = j
            Else
                Dim two = If(i + 1 < n, sql.Substring(i, 2), "")
                If Array.IndexOf({"*=", "=*", "<>", "!=", "<=", ">=", "||", "!<", "!>"}, two) >= 0 Then
                    r.Add(New Tok("o", two)) : i += 2
                Else
                    r.Add(New Tok("o", c.ToString())) : i += 1
                End If
            End If
        End While
        Return r
    End Function

    ' Tokens back to text, spaced so that SQLite reads them as one would expect.
    Public Function Join(toks As IEnumerable(Of Tok)) As String
        Dim sb As New StringBuilder()
        Dim prev As Tok = Nothing
        For Each t In toks
            If prev IsNot Nothing AndAlso Not (t.T = "." OrElse t.T = "," OrElse t.T = ")" OrElse prev.T = "." OrElse prev.T = "(" OrElse
                    (t.T = "(" AndAlso prev.IsName)) Then sb.Append(" "c)
            sb.Append(t.T)
            prev = t
        Next
        Return sb.ToString()
    End Function

    ' ---------------------------------------------------------------- statements

    Private ReadOnly StartWords As New HashSet(Of String)({"SELECT", "INSERT", "UPDATE", "DELETE", "IF", "BEGIN", "SET", "DECLARE",
        "CREATE", "DROP", "ALTER", "EXEC", "EXECUTE", "PRINT", "RETURN", "TRUNCATE", "WHILE", "USE", "COMMIT", "ROLLBACK"})

    Public Function Parse(toks As List(Of Tok)) As List(Of Node)
        Dim pos = 0
        Dim r As New List(Of Node)
        While True
            Dim nd = ParseOne(toks, pos)
            If nd Is Nothing Then
                If pos < toks.Count Then Throw New SqlError(156, "Incorrect syntax near the keyword '" & toks(pos).T & "'.")
                Exit While
            End If
            r.Add(nd)
        End While
        Return r
    End Function

    Private Function ParseOne(toks As List(Of Tok), ByRef pos As Integer) As Node
        While pos < toks.Count AndAlso toks(pos).T = ";" : pos += 1 : End While
        If pos >= toks.Count Then Return Nothing
        Dim t = toks(pos)
        If t.Is("END", "ELSE") Then Return Nothing
        If t.Is("IF") Then
            Dim nd As New Node With {.Kind = "if"}
            pos += 1
            nd.Toks = Collect(toks, pos, "IF")
            Dim thenPart = ParseOne(toks, pos)
            If thenPart Is Nothing Then Throw New SqlError(156, "Incorrect syntax near the IF condition.")
            nd.Body.Add(thenPart)
            While pos < toks.Count AndAlso toks(pos).T = ";" : pos += 1 : End While
            If pos < toks.Count AndAlso toks(pos).Is("ELSE") Then
                pos += 1
                Dim elsePart = ParseOne(toks, pos)
                If elsePart Is Nothing Then Throw New SqlError(156, "Incorrect syntax near the keyword 'ELSE'.")
                nd.Body.Add(elsePart)
            End If
            Return nd
        End If
        If t.Is("BEGIN") AndAlso Not (pos + 1 < toks.Count AndAlso toks(pos + 1).Is("TRAN", "TRANSACTION")) Then
            Dim nd As New Node With {.Kind = "block"}
            pos += 1
            While True
                Dim inner = ParseOne(toks, pos)
                If inner Is Nothing Then Exit While
                nd.Body.Add(inner)
            End While
            If pos >= toks.Count OrElse Not toks(pos).Is("END") Then Throw New SqlError(102, "Incorrect syntax: BEGIN without END.")
            pos += 1
            Return nd
        End If
        Dim s As New Node With {.Kind = "sql"}
        s.Toks.Add(t)
        pos += 1
        s.Toks.AddRange(Collect(toks, pos, t.U))
        Return s
    End Function

    ' Tokens up to the end of the statement that starts with word first: a ';', END or ELSE
    ' outside CASE, or a word that starts a new statement outside parentheses.
    Private Function Collect(toks As List(Of Tok), ByRef pos As Integer, first As String) As List(Of Tok)
        Dim r As New List(Of Tok)
        Dim depth = 0, cases = 0
        Dim sourceSeen = False
        While pos < toks.Count
            Dim t = toks(pos)
            Dim prev = If(r.Count > 0, r(r.Count - 1), Nothing)
            If t.T = "(" Then depth += 1
            If t.T = ")" Then depth -= 1
            If t.Is("CASE") Then cases += 1
            If t.Is("END") Then
                If cases = 0 Then Exit While
                cases -= 1
            End If
            If cases = 0 AndAlso depth <= 0 Then
                If t.T = ";" OrElse t.Is("ELSE") Then Exit While
                If t.K = "w" AndAlso StartWords.Contains(t.U) AndAlso Not (prev IsNot Nothing AndAlso prev.T = ".") Then
                    Dim starts = True
                    Select Case t.U
                        Case "SELECT"
                            If prev IsNot Nothing AndAlso prev.Is("UNION", "ALL", "EXCEPT", "INTERSECT") Then starts = False
                            If (first = "INSERT" AndAlso Not sourceSeen) OrElse first = "CREATE" OrElse first = "ALTER" Then starts = False
                        Case "SET"
                            If first = "UPDATE" Then starts = False
                        Case "UPDATE", "DELETE"
                            If (first = "CREATE" OrElse first = "ALTER") AndAlso prev IsNot Nothing AndAlso prev.Is("ON") Then starts = False
                    End Select
                    If starts Then Exit While
                End If
                If t.Is("VALUES", "SELECT") Then sourceSeen = True
            End If
            r.Add(t)
            pos += 1
        End While
        Return r
    End Function

    ' ---------------------------------------------------------------- rewrites

    Private Function Match(toks As List(Of Tok), openAt As Integer) As Integer
        Dim d = 0
        For i = openAt To toks.Count - 1
            If toks(i).T = "(" Then d += 1
            If toks(i).T = ")" Then
                d -= 1
                If d = 0 Then Return i
            End If
        Next
        Throw New SqlError(102, "Incorrect syntax: missing ')'.")
    End Function

    ' Splits toks(from..upto-1) at top-level separators (a comma, or the word AND outside BETWEEN).
    Private Function Split(toks As List(Of Tok), from As Integer, upto As Integer, sep As String) As List(Of List(Of Tok))
        Dim r As New List(Of List(Of Tok)) From {New List(Of Tok)}
        Dim d = 0, between = False
        For i = from To upto - 1
            Dim t = toks(i)
            If t.T = "(" Then d += 1
            If t.T = ")" Then d -= 1
            If d = 0 AndAlso t.Is("BETWEEN") Then between = True
            If d = 0 AndAlso t.U = sep AndAlso t.K <> "s" AndAlso t.K <> "q" Then
                If sep = "AND" AndAlso between Then
                    between = False
                Else
                    r.Add(New List(Of Tok)) : Continue For
                End If
            End If
            r(r.Count - 1).Add(t)
        Next
        Return r
    End Function

    Private Function W(text As String) As Tok
        Return New Tok("w", text)
    End Function
    Private Function O(text As String) As Tok
        Return New Tok("o", text)
    End Function

    ''' <summary>
    ''' LEN on SQL Server leaves out trailing spaces, but SQLite's length counts them, so LEN('ab
    ''' ') gives 2 on SQL Server and 4 through this mapping.
    ''' </summary>
    Private ReadOnly Renamed As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase) From {
        {"isnull", "ifnull"}, {"len", "length"}, {"substring", "substr"}, {"scope_identity", "last_insert_rowid"}}

    ' Rewrites one statement (or an IF condition) for SQLite. kind(name) gives a column's
    ' declared kind ("text", "datetime", "number" or ""); params holds the values bound.
    Public Function Rewrite(src As List(Of Tok), kind As Func(Of String, String), params As IDictionary(Of String, Object)) As List(Of Tok)
        Dim t As New List(Of Tok)
        ' names: dbo. prefixes, renamed functions, @@IDENTITY, table hints
        For i = 0 To src.Count - 1
            Dim x = src(i)
            Dim nextT = If(i + 1 < src.Count, src(i + 1), Nothing)
            If x.IsName AndAlso x.Name = "dbo" AndAlso nextT IsNot Nothing AndAlso nextT.T = "." Then
                i += 1 : Continue For
            End If
            If x.K = "w" AndAlso nextT IsNot Nothing AndAlso nextT.T = "(" AndAlso Renamed.ContainsKey(x.T) Then
                t.Add(W(Renamed(x.T))) : Continue For
            End If
            If x.K = "p" AndAlso x.T = "@@identity" Then
                t.AddRange({W("last_insert_rowid"), O("("), O(")")}) : Continue For
            End If
            If x.Is("WITH") AndAlso nextT IsNot Nothing AndAlso nextT.T = "(" AndAlso i + 2 < src.Count AndAlso
                    src(i + 2).Is("NOLOCK", "ROWLOCK", "UPDLOCK", "HOLDLOCK", "READPAST", "TABLOCK", "READUNCOMMITTED") Then
                i = Match(src, i + 1) : Continue For
            End If
            t.Add(x)
        Next
        ConvertCasts(t)
        TopToLimit(t)
        OuterJoins(t)
        For i = 1 To t.Count - 2
            ' as on SQL Server, a number on either side makes + arithmetic; otherwise text on either side joins strings
            If t(i).K = "o" AndAlso t(i).T = "+" Then
                Dim l = OperandKind(t, i - 1, False, kind, params), r = OperandKind(t, i + 1, True, kind, params)
                If l <> "number" AndAlso r <> "number" AndAlso (l = "text" OrElse r = "text") Then t(i) = O("||")
            End If
        Next
        ' a date in a string compared with a datetime column: the literal in ISO form, a parameter through tsql_datetime().
        ' Not handled (a later concern): dates in IN (...) lists, or compared with an expression rather than a column.
        Dim dates As New List(Of Integer)
        For i = 1 To t.Count - 2
            If t(i).K = "o" AndAlso Array.IndexOf({"=", "<>", "!=", "<", ">", "<=", ">="}, t(i).T) >= 0 Then
                If OperandKind(t, i - 1, False, kind, params) = "datetime" Then dates.Add(i + 1)
                If OperandKind(t, i + 1, True, kind, params) = "datetime" Then dates.Add(i - 1)
            ElseIf t(i).Is("BETWEEN") AndAlso i + 3 < t.Count AndAlso OperandKind(t, i - 1, False, kind, params) = "datetime" Then
                dates.Add(i + 1) : dates.Add(i + 3)
            End If
        Next
        dates.Sort()
        For d = dates.Count - 1 To 0 Step -1
            Dim i = dates(d)
            Dim v As Object = Nothing
            If t(i).K = "s" Then
                t(i) = DateLiteral(t(i))
            ElseIf t(i).K = "p" AndAlso params IsNot Nothing AndAlso params.TryGetValue(t(i).T, v) AndAlso TypeOf v Is String Then
                t.Insert(i + 1, O(")")) : t.InsertRange(i, {W("tsql_datetime"), O("(")})
            End If
        Next
        Return t
    End Function

    Private Function DateLiteral(s As Tok) As Tok
        Dim v = Values.ParseDate(Values.Unquote(s.T))
        If v Is Nothing Then Return s
        Return New Tok("s", "'" & Values.Iso(CDate(v)) & "'")
    End Function

    Public Function Quote(s As String) As String
        Return "'" & s.Replace("'", "''") & "'"
    End Function

    ' CONVERT(type, x [, style]) and CAST(x AS type) -> tsql_convert('type', x [, style])
    Private Sub ConvertCasts(t As List(Of Tok))
        Dim i = 0
        While i < t.Count - 1
            If t(i).Is("CONVERT", "CAST") AndAlso t(i + 1).T = "(" Then
                Dim close = Match(t, i + 1)
                Dim typeToks As List(Of Tok), valueToks As List(Of Tok)
                If t(i).U = "CONVERT" Then
                    Dim parts = Split(t, i + 2, close, ",")
                    typeToks = parts(0)
                    valueToks = New List(Of Tok)
                    For p = 1 To parts.Count - 1
                        If p > 1 Then valueToks.Add(O(","))
                        valueToks.AddRange(parts(p))
                    Next
                Else
                    Dim asAt = -1, d = 0
                    For j = i + 2 To close - 1
                        If t(j).T = "(" Then d += 1
                        If t(j).T = ")" Then d -= 1
                        If d = 0 AndAlso t(j).Is("AS") Then asAt = j
                    Next
                    If asAt < 0 Then Throw New SqlError(102, "Incorrect syntax near 'CAST'.")
                    valueToks = t.GetRange(i + 2, asAt - i - 2)
                    typeToks = t.GetRange(asAt + 1, close - asAt - 1)
                End If
                Dim repl As New List(Of Tok) From {W("tsql_convert"), O("("), New Tok("s", Quote(Join(typeToks).ToLowerInvariant())), O(",")}
                repl.AddRange(valueToks)
                repl.Add(O(")"))
                t.RemoveRange(i, close - i + 1)
                t.InsertRange(i, repl)
            End If
            i += 1
        End While
    End Sub

    ' SELECT [DISTINCT] TOP n ... -> SELECT [DISTINCT] ... LIMIT n (at the end of that SELECT's scope)
    Private Sub TopToLimit(t As List(Of Tok))
        For i = t.Count - 2 To 1 Step -1
            If Not t(i).Is("TOP") Then Continue For
            Dim p = i - 1
            If t(p).Is("DISTINCT", "ALL") Then p -= 1
            If p < 0 OrElse Not t(p).Is("SELECT") Then Continue For
            Dim lastAt = If(t(i + 1).T = "(", Match(t, i + 1), i + 1)
            Dim count = t.GetRange(i + 1, lastAt - i)
            Dim removeTo = lastAt
            ' PERCENT and WITH TIES are removed here, so the LIMIT keeps at most n rows. SQL
            ' Server would keep n percent of the rows for PERCENT, and for WITH TIES would add the
            ' rows that tie with the last one on the ORDER BY.
            If removeTo + 1 < t.Count AndAlso t(removeTo + 1).Is("PERCENT") Then removeTo += 1
            If removeTo + 2 < t.Count AndAlso t(removeTo + 1).Is("WITH") AndAlso t(removeTo + 2).Is("TIES") Then removeTo += 2
            Dim d = 0, endAt = t.Count
            For j = removeTo + 1 To t.Count - 1
                If t(j).T = "(" Then d += 1
                If t(j).T = ")" Then
                    d -= 1
                    If d < 0 Then endAt = j : Exit For
                End If
            Next
            Dim lim As New List(Of Tok) From {W("LIMIT")}
            lim.AddRange(count)
            t.InsertRange(endAt, lim)
            t.RemoveRange(i, removeTo - i + 1)
        Next
    End Sub

    ' FROM a, b WHERE a.x *= b.x  ->  FROM a LEFT JOIN b ON a.x = b.x  (=* mirrors it)
    Private Sub OuterJoins(t As List(Of Tok))
        While True
            Dim k = t.FindIndex(Function(x) x.K = "o" AndAlso (x.T = "*=" OrElse x.T = "=*"))
            If k < 0 Then Return
            ' find WHERE and FROM of the same scope, going backwards
            Dim d = 0, whereAt = -1, fromAt = -1
            For j = k - 1 To 0 Step -1
                If t(j).T = ")" Then d += 1
                If t(j).T = "(" Then d -= 1
                If d = 0 AndAlso whereAt < 0 AndAlso t(j).Is("WHERE") Then whereAt = j
                If d = 0 AndAlso whereAt >= 0 AndAlso t(j).Is("FROM") Then fromAt = j : Exit For
            Next
            If fromAt < 0 Then Throw New SqlError(102, "Incorrect syntax near '*='.")
            Dim endAt = t.Count
            d = 0
            For j = whereAt + 1 To t.Count - 1
                If t(j).T = "(" Then d += 1
                If t(j).T = ")" Then d -= 1
                If d < 0 OrElse (d = 0 AndAlso t(j).Is("GROUP", "ORDER", "HAVING", "UNION", "EXCEPT", "INTERSECT", "LIMIT")) Then endAt = j : Exit For
            Next
            Dim items = Split(t, fromAt + 1, whereAt, ",")
            Dim conds = Split(t, whereAt + 1, endAt, "AND")
            Dim onConds As New Dictionary(Of String, List(Of Tok))
            Dim keep As New List(Of List(Of Tok))
            For Each c In conds
                Dim op = c.FindIndex(Function(x) x.K = "o" AndAlso (x.T = "*=" OrElse x.T = "=*"))
                If op < 0 Then keep.Add(c) : Continue For
                Dim innerSide = If(c(op).T = "*=", c.GetRange(op + 1, c.Count - op - 1), c.GetRange(0, op))
                If innerSide.Count < 3 OrElse innerSide(1).T <> "." Then Throw New SqlError(102, "Outer join columns must be qualified by a table alias here.")
                Dim al = innerSide(0).Name
                Dim jc As New List(Of Tok)
                If onConds.ContainsKey(al) Then jc = onConds(al) : jc.Add(W("AND")) Else onConds(al) = jc
                jc.AddRange(c.GetRange(0, op)) : jc.Add(O("=")) : jc.AddRange(c.GetRange(op + 1, c.Count - op - 1))
            Next
            Dim outer As New List(Of Tok), joins As New List(Of Tok)
            For Each it In items
                Dim al = it(it.Count - 1).Name
                If onConds.ContainsKey(al) Then
                    joins.AddRange({W("LEFT"), W("JOIN")}) : joins.AddRange(it) : joins.Add(W("ON")) : joins.AddRange(onConds(al))
                Else
                    If outer.Count > 0 Then outer.Add(O(","))
                    outer.AddRange(it)
                End If
            Next
            Dim repl As New List(Of Tok) From {W("FROM")}
            repl.AddRange(outer) : repl.AddRange(joins)
            If keep.Count > 0 Then
                repl.Add(W("WHERE"))
                For c = 0 To keep.Count - 1
                    If c > 0 Then repl.Add(W("AND"))
                    repl.AddRange(keep(c))
                Next
            End If
            t.RemoveRange(fromAt, endAt - fromAt)
            t.InsertRange(fromAt, repl)
        End While
    End Sub

    Private ReadOnly TextFunctions As New HashSet(Of String)({"LTRIM", "RTRIM", "UPPER", "LOWER", "SUBSTR", "REPLACE", "LEFT", "RIGHT",
        "CHAR", "NCHAR", "STR", "SPACE", "REPLICATE", "TRIM"})

    ' The kind of the operand next to an operator: at toks(i), looking right (forward) or left.
    Private Function OperandKind(t As List(Of Tok), i As Integer, forward As Boolean, kind As Func(Of String, String), params As IDictionary(Of String, Object)) As String
        If i < 0 OrElse i >= t.Count Then Return ""
        Dim x = t(i)
        If x.K = "s" Then Return "text"
        If x.K = "n" Then Return "number"
        If x.K = "p" Then
            Dim v As Object = Nothing
            If params IsNot Nothing AndAlso params.TryGetValue(x.T, v) Then
                If TypeOf v Is String Then Return "text"
                If TypeOf v Is DateTime Then Return "datetime"
                If TypeOf v Is DBNull Then Return ""
                Return "number"
            End If
            Return ""
        End If
        If x.IsName Then
            If forward Then
                ' a.col: the column is two tokens on; f(...): a function call
                If i + 2 < t.Count AndAlso t(i + 1).T = "." Then Return OperandKind(t, i + 2, True, kind, params)
                If i + 1 < t.Count AndAlso t(i + 1).T = "(" Then Return CallKind(t, i, Match(t, i + 1), kind, params)
            End If
            Return kind(x.Name)
        End If
        If x.T = ")" AndAlso Not forward Then
            Dim d = 0, open = i
            For j = i To 0 Step -1
                If t(j).T = ")" Then d += 1
                If t(j).T = "(" Then d -= 1
                If d = 0 Then open = j : Exit For
            Next
            If open > 0 AndAlso t(open - 1).IsName Then Return CallKind(t, open - 1, i, kind, params)
            Return CallKind(t, -1, i, kind, params, open)
        End If
        If x.T = "(" AndAlso forward Then Return CallKind(t, -1, Match(t, i), kind, params, i)
        Return ""
    End Function

    ' Kind of a call f(...) at t(nameAt) closing at closeAt, or of a parenthesised expression.
    Private Function CallKind(t As List(Of Tok), nameAt As Integer, closeAt As Integer, kind As Func(Of String, String), params As IDictionary(Of String, Object), Optional openAt As Integer = -1) As String
        If nameAt >= 0 Then
            openAt = nameAt + 1
            Dim fn = t(nameAt).U
            If TextFunctions.Contains(fn) Then Return "text"
            If fn = "TSQL_CONVERT" Then
                Dim ty = t(openAt + 1).T.ToLowerInvariant()
                Return If(ty.Contains("char") OrElse ty.Contains("text"), "text", If(ty.Contains("date"), "datetime", "number"))
            End If
            If fn = "GETDATE" OrElse fn = "OFFSETDATE" Then Return "datetime"
            If fn <> "IFNULL" AndAlso fn <> "COALESCE" AndAlso fn <> "MAX" AndAlso fn <> "MIN" Then Return ""
        End If
        ' an expression in parentheses, or isnull/coalesce/max/min: text if a text operand is inside
        For j = openAt + 1 To closeAt - 1
            If t(j).K = "s" Then Return "text"
            If t(j).IsName AndAlso Not (j + 1 < t.Count AndAlso (t(j + 1).T = "." OrElse t(j + 1).T = "(")) Then
                Dim k = kind(t(j).Name)
                If k <> "" Then Return k
            End If
        Next
        Return ""
    End Function

    ' CREATE TABLE: identity columns become INTEGER PRIMARY KEY AUTOINCREMENT, character columns
    ' compare without case (as SQL Server's default collation does), (max) sizes, CLUSTERED and ON [PRIMARY] go.
    Public Function RewriteCreateTable(src As List(Of Tok)) As List(Of Tok)
        Dim open = src.FindIndex(Function(x) x.T = "(")
        If open < 0 Then Return src
        Dim close = Match(src, open)
        Dim r = src.GetRange(0, open + 1)
        Dim defs = Split(src, open + 1, close, ",")
        For di = 0 To defs.Count - 1
            If di > 0 Then r.Add(O(","))
            r.AddRange(ColumnDef(defs(di)))
        Next
        r.Add(O(")"))
        Return r
    End Function

    ' ALTER TABLE t ADD a int, b varchar(10): one SQLite ALTER TABLE per column.
    Public Function RewriteAlterTable(src As List(Of Tok)) As List(Of List(Of Tok))
        Dim r As New List(Of List(Of Tok))
        Dim addAt = src.FindIndex(Function(x) x.Is("ADD"))
        If addAt < 0 OrElse (addAt + 1 < src.Count AndAlso src(addAt + 1).Is("CONSTRAINT", "PRIMARY", "FOREIGN", "UNIQUE", "CHECK")) Then
            r.Add(src) : Return r
        End If
        For Each def In Split(src, addAt + 1, src.Count, ",")
            Dim one = src.GetRange(0, addAt + 1)
            one.Add(W("COLUMN"))
            one.AddRange(ColumnDef(def))
            r.Add(one)
        Next
        Return r
    End Function

    Private Function ColumnDef(src As List(Of Tok)) As List(Of Tok)
        Dim def = src.FindAll(Function(x) Not x.Is("CLUSTERED", "NONCLUSTERED"))
        If def.Count < 2 OrElse def(0).Is("CONSTRAINT", "PRIMARY", "UNIQUE", "FOREIGN", "CHECK") Then Return def
        ' Every IDENTITY column becomes SQLite's autoincrementing primary key, which starts at 1
        ' and steps by 1. Its declared type and other clauses are dropped. SQL Server instead
        ' honours the seed and increment given in IDENTITY(seed, increment), and IDENTITY alone
        ' does not make the column a key.
        If def.Exists(Function(x) x.Is("IDENTITY")) Then Return New List(Of Tok) From {def(0), W("INTEGER"), W("PRIMARY"), W("KEY"), W("AUTOINCREMENT")}
        For j = 2 To def.Count - 1
            If def(j).Is("MAX") AndAlso def(j - 1).T = "(" Then def(j) = New Tok("n", "2147483647")
        Next
        Dim ty = def(1).U
        If ty.Contains("CHAR") OrElse ty.Contains("TEXT") Then
            ' Whatever collation is named becomes NOCASE here, so columns with a case-sensitive
            ' SQL Server collation compare without case in this stub. SQLite's NOCASE also folds
            ' only ASCII letters, where SQL Server's case-insensitive collations fold accented and
            ' other letters as well.
            Dim col = def.FindIndex(Function(x) x.Is("COLLATE"))
            If col >= 0 Then
                def(col + 1) = W("NOCASE")
            Else
                Dim at = If(def.Count > 2 AndAlso def(2).T = "(", Match(def, 2) + 1, 2)
                def.InsertRange(at, {W("COLLATE"), W("NOCASE")})
            End If
        End If
        Return def
    End Function

End Module
