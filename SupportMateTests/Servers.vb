Imports System.IO
Imports System.Net.Sockets

' Starts the SQL Server stand-in on a new database and the SupportMate host, each where it is not
' running already, and points the table adapter's setting at the stand-in.
Public Class Servers
    Implements IDisposable

    Private ReadOnly started As New List(Of Process)
    Private ReadOnly database As String = Path.Combine(Path.GetTempPath(), "SupportDesk-" & Guid.NewGuid().ToString("N") & ".db")

    Public Sub New()
        Dim bin = AppDomain.CurrentDomain.BaseDirectory.TrimEnd("/"c, "\"c)
        Dim configuration = Path.GetFileName(Path.GetDirectoryName(bin))
        Dim root = Path.GetFullPath(Path.Combine(bin, "..", "..", "..", ".."))
        Start(14330, "dotnet", """" & Path.Combine(root, "stubs", "SqlServerStandIn", "bin", configuration, "net10.0", "SqlServerStandIn.dll") & """ 14330 """ & database & """")
        Start(8733, "mono", """" & Path.Combine(root, "SupportMateService", "bin", configuration, "net48", "SupportMateService.exe") & """")
        Global.My.MySettings.Default("SupportDeskConnectionString") = "Data Source=127.0.0.1,14330;Initial Catalog=SupportDesk;User ID=supportmate;Password=supportmate"
    End Sub

    ' Inserts a problem through the table adapter, answering the ProbID that the database gave it.
    Public Shared Function InsertProblem(details As String) As Integer
        Dim adapter As New MISProblemsTableAdapter
        adapter.Insert(2, 3, Nothing, details, New Date(2026, 1, 2, 3, 4, 5), Nothing, Nothing, 1, Nothing, Nothing)
        Return adapter.GetData().Single(Function(r) r.Field(Of String)("ProbDetails") = details).ProbID
    End Function

    Private Sub Start(port As Integer, program As String, arguments As String)
        If Listening(port) Then Return
        started.Add(Process.Start(New ProcessStartInfo(program, arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True}))
        Dim deadline = Date.Now.AddSeconds(60)
        While Not Listening(port)
            If Date.Now > deadline OrElse started.Last().HasExited Then Throw New InvalidOperationException(program & " " & arguments & " did not start listening on " & port)
            Threading.Thread.Sleep(200)
        End While
    End Sub

    Private Shared Function Listening(port As Integer) As Boolean
        Try
            Using client As New TcpClient("127.0.0.1", port)
                Return True
            End Using
        Catch ex As SocketException
            Return False
        End Try
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each server In started
            server.Kill()
            server.WaitForExit()
        Next
        File.Delete(database)
    End Sub
End Class

<CollectionDefinition("Servers")>
Public Class ServersCollection
    Implements ICollectionFixture(Of Servers)
End Class
