' Values: how datetimes are stored (ISO text yyyy-MM-dd HH:mm:ss.fff), the SQL functions
' registered in SQLite for T-SQL ones, and the error type that becomes a TDS ERROR token.
Imports System.Globalization
Imports Mono.Data.Sqlite

Friend Class SqlError
    Inherits Exception
    Public ReadOnly Number As Integer
    Public Sub New(number As Integer, message As String)
        MyBase.New(message)
        Me.Number = number
    End Sub
End Class

Friend Module Values
    Private ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture
    Private ReadOnly DateFormats As String() = {
        "yyyy-MM-dd HH:mm:ss.fff", "yyyy-MM-dd HH:mm:ss.FFFFFFF", "yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd HH:mm", "yyyy-MM-dd",
        "yyyy-MM-ddTHH:mm:ss.FFFFFFF", "yyyy-MM-ddTHH:mm:ss", "yyyy-MM-dd HH:mm:ssZ", "yyyyMMdd", "yyyyMMdd HH:mm:ss",
        "M/d/yyyy", "M/d/yyyy H:mm", "M/d/yyyy H:mm:ss", "M/d/yyyy h:mm tt", "M/d/yyyy h:mm:ss tt", "M/d/yyyy H:mm:ss.FFF",
        "M-d-yyyy", "MMM d yyyy", "MMM d yyyy h:mmtt", "d MMM yyyy", "HH:mm:ss", "HH:mm"}

    Public Function Iso(d As DateTime) As String
        Return d.ToString("yyyy-MM-dd HH:mm:ss.fff", Inv)
    End Function

    Public Function ParseDate(s As String) As Object
        Dim d As DateTime
        If s Is Nothing Then Return Nothing
        If DateTime.TryParseExact(s.Trim(), DateFormats, Inv, DateTimeStyles.AllowWhiteSpaces Or DateTimeStyles.NoCurrentDateDefault, d) Then
            ' A time-only string gets 1900-01-01, as SQL Server gives it, but any other date
            ' before 1753 also becomes 1900-01-01 here, whereas converting it to SQL Server's
            ' datetime fails as out of range.
            If d.Year < 1753 Then d = New DateTime(1900, 1, 1) + d.TimeOfDay
            Return d
        End If
        Return Nothing
    End Function

    Public Function Unquote(lit As String) As String
        Return lit.Substring(1, lit.Length - 2).Replace("''", "'")
    End Function

    ' A value as it is bound to SQLite: datetimes as ISO text, booleans 1/0, decimals as doubles.
    Public Function ToSqlite(v As Object) As Object
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return DBNull.Value
        If TypeOf v Is DateTime Then Return Iso(CDate(v))
        If TypeOf v Is Boolean Then Return If(CBool(v), 1L, 0L)
        If TypeOf v Is Decimal OrElse TypeOf v Is Single Then Return CDbl(v)
        If TypeOf v Is Guid Then Return v.ToString()
        Return v
    End Function

    ' CONVERT / CAST target types, with CONVERT's date styles.
    Public Function Convert(typeName As String, v As Object, style As Object) As Object
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return DBNull.Value
        Dim t = typeName.ToLowerInvariant()
        Dim size = 0
        Dim p = t.IndexOf("("c)
        If p > 0 Then Integer.TryParse(t.Substring(p + 1).TrimEnd(")"c).Split(","c)(0), size) : t = t.Substring(0, p).Trim()
        Select Case t
            Case "char", "varchar", "nchar", "nvarchar", "text", "ntext"
                Dim s As String
                Dim d = If(TypeOf v Is String, ParseIsoOnly(CStr(v)), Nothing)
                If d IsNot Nothing Then
                    s = FormatStyle(CDate(d), If(style Is Nothing OrElse TypeOf style Is DBNull, 0, CInt(style)))
                ElseIf TypeOf v Is Double Then
                    s = CDbl(v).ToString(Inv)
                Else
                    s = System.Convert.ToString(v, Inv)
                End If
                If size = 0 AndAlso (t = "char" OrElse t = "varchar" OrElse t = "nchar" OrElse t = "nvarchar") Then size = 30
                If size > 0 AndAlso s.Length > size Then s = s.Substring(0, size)
                If (t = "char" OrElse t = "nchar") AndAlso size > 0 Then s = s.PadRight(size)
                Return s
            Case "datetime", "smalldatetime", "date", "datetime2"
                Dim d = If(TypeOf v Is String, ParseDate(CStr(v)), Nothing)
                If d Is Nothing Then Throw New SqlError(241, "Conversion failed when converting date and/or time from character string.")
                Return Iso(If(t = "date", CDate(d).Date, CDate(d)))
            Case "int", "bigint", "smallint", "tinyint"
                ' A string such as '2.7' becomes 2 here, whereas SQL Server refuses to convert a
                ' string with a decimal point to int, with error 245.
                Return CLng(Math.Truncate(CDbl(NumberOf(v))))
            Case "bit"
                ' The strings 'true' and 'false' fail here with error 245, whereas SQL Server
                ' converts them to bit 1 and 0.
                Return If(CDbl(NumberOf(v)) <> 0, 1L, 0L)
            Case Else
                Return CDbl(NumberOf(v))
        End Select
    End Function

    Private Function NumberOf(v As Object) As Object
        If TypeOf v Is String Then
            Dim d As Double
            If String.IsNullOrWhiteSpace(CStr(v)) Then Return 0
            If Not Double.TryParse(CStr(v), NumberStyles.Float, Inv, d) Then Throw New SqlError(245, "Conversion failed when converting the varchar value '" & CStr(v) & "' to a number.")
            Return d
        End If
        Return v
    End Function

    Private Function ParseIsoOnly(s As String) As Object
        Dim d As DateTime
        If s.Length >= 19 AndAlso DateTime.TryParseExact(s, "yyyy-MM-dd HH:mm:ss.fff", Inv, DateTimeStyles.None, d) Then Return d
        Return Nothing
    End Function

    Private Function FormatStyle(d As DateTime, style As Integer) As String
        Select Case style
            Case 1 : Return d.ToString("MM/dd/yy", Inv)
            Case 101 : Return d.ToString("MM/dd/yyyy", Inv)
            Case 3 : Return d.ToString("dd/MM/yy", Inv)
            Case 103 : Return d.ToString("dd/MM/yyyy", Inv)
            Case 108, 8 : Return d.ToString("HH:mm:ss", Inv)
            Case 110 : Return d.ToString("MM-dd-yyyy", Inv)
            Case 112 : Return d.ToString("yyyyMMdd", Inv)
            Case 111 : Return d.ToString("yyyy/MM/dd", Inv)
            Case 120, 20 : Return d.ToString("yyyy-MM-dd HH:mm:ss", Inv)
            ' Style 126 yields a space between date and time here, whereas SQL Server puts a T
            ' there.
            Case 121, 21, 23, 126 : Return If(style = 23, d.ToString("yyyy-MM-dd", Inv), Iso(d))
            Case Else
                Return d.ToString("MMM", Inv) & " " & d.Day.ToString().PadLeft(2) & " " & d.Year & " " &
                    d.ToString("%h", Inv).PadLeft(2) & d.ToString(":mmtt", Inv)
        End Select
    End Function
End Module

' T-SQL functions SQLite lacks, registered by name.
<SqliteFunction(Name:="getdate", Arguments:=0, FuncType:=FunctionType.Scalar)>
Friend Class GetDateFunction
    Inherits SqliteFunction
    Public Overrides Function Invoke(args() As Object) As Object
        Return Values.Iso(DateTime.Now)
    End Function
End Class

' dbo.offsetdate(hours): the current date and time shifted by the given number of hours.
<SqliteFunction(Name:="offsetdate", Arguments:=1, FuncType:=FunctionType.Scalar)>
Friend Class OffsetDateFunction
    Inherits SqliteFunction
    Public Overrides Function Invoke(args() As Object) As Object
        Dim h = If(args(0) Is Nothing OrElse TypeOf args(0) Is DBNull, 0.0, CDbl(args(0)))
        Return Values.Iso(DateTime.Now.AddHours(h))
    End Function
End Class

<SqliteFunction(Name:="tsql_convert", Arguments:=-1, FuncType:=FunctionType.Scalar)>
Friend Class ConvertFunction
    Inherits SqliteFunction
    Public Overrides Function Invoke(args() As Object) As Object
        Return Values.Convert(CStr(args(0)), args(1), If(args.Length > 2, args(2), Nothing))
    End Function
End Class

' Stored datetime values are kept as ISO text; triggers made with each table call this.
<SqliteFunction(Name:="tsql_datetime", Arguments:=1, FuncType:=FunctionType.Scalar)>
Friend Class DateTimeFunction
    Inherits SqliteFunction
    Public Overrides Function Invoke(args() As Object) As Object
        Dim v = args(0)
        If TypeOf v Is String Then
            Dim d = Values.ParseDate(CStr(v))
            If d IsNot Nothing Then Return Values.Iso(CDate(d))
        End If
        Return v
    End Function
End Class

<SqliteFunction(Name:="charindex", Arguments:=-1, FuncType:=FunctionType.Scalar)>
Friend Class CharIndexFunction
    Inherits SqliteFunction
    Public Overrides Function Invoke(args() As Object) As Object
        If TypeOf args(0) Is DBNull OrElse TypeOf args(1) Is DBNull Then Return DBNull.Value
        Dim start = If(args.Length > 2, Math.Max(CInt(args(2)) - 1, 0), 0)
        Dim s = CStr(args(1))
        If start > s.Length Then Return 0L
        Return CLng(s.IndexOf(CStr(args(0)), start, StringComparison.OrdinalIgnoreCase) + 1)
    End Function
End Class
