' A stand-in for Microsoft SQL Server, for running and testing the program here, where no
' SQL Server can be had. It answers Mono's System.Data.SqlClient in TDS (see Tds.vb) and keeps
' the data in SQLite (see Engine.vb), rewriting the program's T-SQL by general rules (TSql.vb).
'
'   mono SqlServer.exe <port> <database-file> <db-folder>
'
' Listens on 127.0.0.1:<port>. A missing database file is made from <db-folder>/schema.sql
' and <db-folder>/seed.sql. Prints "listening on <port>" once ready.
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Module Program
    Function Main(args As String()) As Integer
        If args.Length < 3 Then
            Console.Error.WriteLine("usage: SqlServer.exe <port> <database-file> <db-folder>")
            Return 2
        End If
        Dim port = Integer.Parse(args(0))
        Dim engine As Engine
        Try
            engine = New Engine(args(1), args(2))
        Catch ex As Exception
            Console.Error.WriteLine("cannot make the database: " & ex.Message)
            Return 1
        End Try
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("listening on " & port)
        Console.Out.Flush()
        While True
            Dim client = listener.AcceptTcpClient()
            client.NoDelay = True
            Dim session As New TdsSession(client, engine)
            Dim th As New Thread(AddressOf session.Run) With {.IsBackground = True}
            th.Start()
        End While
        Return 0
    End Function
End Module
