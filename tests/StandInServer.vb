Imports System.Data.SqlClient
Imports System.IO
Imports System.Net
Imports System.Net.Sockets

' The SQL Server stand-in from stubs/, started on a new database in a new working folder that holds the four
' connection files pointing at it. The test fills the database through it, as through SQL Server.
Friend Class StandInServer
    Implements IDisposable

    Public ReadOnly Files As ConnectionFiles
    Public ReadOnly ConnectionString As String
    Private ReadOnly Server As Process

    Public Sub New(Optional WithBackupFolder As Boolean = True)
        Dim FreePort As New TcpListener(IPAddress.Loopback, 0)
        FreePort.Start()
        Dim Port As Integer = CType(FreePort.LocalEndpoint, IPEndPoint).Port
        FreePort.Stop()
        Files = New ConnectionFiles("127.0.0.1," & Port, "sa", "stand-in", "Calibration")
        ConnectionString = "Data Source=127.0.0.1," & Port & ";Initial Catalog=Calibration;User ID=sa;Password=stand-in"
        If WithBackupFolder Then Directory.CreateDirectory(Path.Combine(Files.WorkingDirectory, "backups"))
        Dim StandIn As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../stubs/SqlServerStandIn/bin/Debug/net10.0/SqlServerStandIn.dll")
        Server = Process.Start(New ProcessStartInfo("dotnet", """" & Path.GetFullPath(StandIn) & """ " & Port & " Calibration.db backups") With {
            .UseShellExecute = False, .RedirectStandardOutput = True, .WorkingDirectory = Files.WorkingDirectory})
        ' It prints its first line once it takes connections.
        Server.StandardOutput.ReadLine()
    End Sub

    Public Sub Execute(Sql As String)
        Using Connection As New SqlConnection(ConnectionString), Command As New SqlCommand(Sql, Connection)
            Connection.Open()
            Command.ExecuteNonQuery()
        End Using
    End Sub

    Public Function Query(Sql As String) As DataTable
        Dim Table As New DataTable()
        Using Adapter As New SqlDataAdapter(Sql, ConnectionString)
            Adapter.Fill(Table)
        End Using
        Return Table
    End Function

    Public Function BackupFiles() As String()
        Dim Folder As String = Path.Combine(Files.WorkingDirectory, "backups")
        Return If(Directory.Exists(Folder), Directory.GetFiles(Folder), New String() {})
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Server.Kill()
        Server.WaitForExit()
        Files.Dispose()
    End Sub
End Class
