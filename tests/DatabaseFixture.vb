Imports System.Diagnostics
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports Melralin.Solutions.globals

''' <summary>
''' Starts the SQL Server stand-in on a free port with a fresh database made from db/, and opens
''' the program's connections to it as the start does, for the seeded patient 1, case 1, visit 1.
''' </summary>
Public Class DatabaseFixture
    Implements IDisposable

    Private oServer As Process
    Private sDatabaseFile As String

    Public Sub New()
        Dim sRoot As String = AppDomain.CurrentDomain.BaseDirectory
        Do Until File.Exists(Path.Combine(sRoot, "db", "schema.sql"))
            sRoot = Path.GetDirectoryName(sRoot.TrimEnd(Path.DirectorySeparatorChar))
        Loop
        Dim oListener As New TcpListener(IPAddress.Loopback, 0)
        oListener.Start()
        Dim nPort As Integer = CType(oListener.LocalEndpoint, IPEndPoint).Port
        oListener.Stop()
        sDatabaseFile = Path.Combine(Path.GetTempPath(), "chirowrite-test-" & nPort & ".db")
        File.Delete(sDatabaseFile)
        Dim oStart As New ProcessStartInfo("mono", String.Format("""{0}"" {1} ""{2}"" ""{3}""",
            Path.Combine(sRoot, "stubs", "SqlServer", "bin", "Debug", "net48", "SqlServer.exe"), nPort, sDatabaseFile, Path.Combine(sRoot, "db")))
        oStart.UseShellExecute = False
        oStart.RedirectStandardOutput = True
        oServer = Process.Start(oStart)
        Do
            Dim sLine As String = oServer.StandardOutput.ReadLine()
            If sLine Is Nothing Then Throw New InvalidOperationException("The SQL Server stand-in did not start")
            If sLine.StartsWith("listening") Then Exit Do
        Loop
        Program.OpenConnections("Data Source=127.0.0.1," & nPort & ";Initial Catalog=chirowrite;User ID=sa;Password=sa;Encrypt=False")
        Program.SetCurrentVisit(1, 1, 1)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        gDBConnection1.Close()
        gDBConnection2.Close()
        gDBConnection3.Close()
        oServer.Kill()
        File.Delete(sDatabaseFile)
    End Sub

End Class

<CollectionDefinition("database")>
Public Class DatabaseCollection
    Implements ICollectionFixture(Of DatabaseFixture)
End Class

''' <summary>
''' What the tests do with a screen: open it from the start's own CreateScreen, find its controls by
''' name, and read the database.
''' </summary>
Public Module ScreenHelpers

    Public Function OpenScreen(ByVal sName As String) As Form
        Dim f As Form = Program.CreateScreen(sName)
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    Public Function Find(Of T As Control)(ByVal f As Form, ByVal sName As String) As T
        Return DirectCast(f.Controls.Find(sName, True).Single(), T)
    End Function

    ''' <summary>A mouse click on the middle of a grid cell, as the grid gets it from the window.</summary>
    Public Sub ClickCell(ByVal fg As C1.Win.C1FlexGrid.C1FlexGrid, ByVal nRow As Integer, ByVal nCol As Integer)
        fg.ShowCell(nRow, nCol)
        Dim rc As Rectangle = fg.GetType().GetMethod("CellRect", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(fg, New Object() {nRow, nCol})
        Dim e As New MouseEventArgs(MouseButtons.Left, 1, rc.X + rc.Width \ 2, rc.Y + rc.Height \ 2, 0)
        For Each sMethod In New String() {"OnMouseMove", "OnMouseDown", "OnMouseUp", "OnClick"}
            GetType(Control).GetMethod(sMethod, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(fg, New Object() {e})
        Next
    End Sub

    Public Function Scalar(ByVal sSQL As String) As Object
        Return New SqlCommand(sSQL, gDBConnection3).ExecuteScalar()
    End Function

End Module
