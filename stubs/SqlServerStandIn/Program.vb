' SQL Server stand-in. These machines have no SQL Server, so this small program stands in for the one that
' the utility talks to. It listens on 127.0.0.1 on the port it is given and speaks enough of TDS 7.4 for
' Mono's SqlClient: prelogin, SQL login, SQL batches and RPCs (sp_executesql with its parameters, and its own
' procedure dbo.BackupToNas). The SQL goes on to SQLite as the program sends it, with the data file attached
' AS dbo, so that both Contacts and dbo.[Additional Data] name the file's tables.
'
' Usage: SqlServerStandIn <port> <database file> <backup folder>
' A database file that does not exist is created from Schema.sql, the program's schema in src/.
' dbo.BackupToNas writes a copy of the database into the backup folder, which stands for the network store.

Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading
Imports Microsoft.Data.Sqlite

Module Program

    Public DatabaseFile As String
    Public BackupFolder As String

    Sub Main(args As String())
        If args.Length <> 3 Then
            Console.Error.WriteLine("Usage: SqlServerStandIn <port> <database file> <backup folder>")
            Environment.Exit(2)
        End If
        DatabaseFile = Path.GetFullPath(args(1))
        BackupFolder = Path.GetFullPath(args(2))
        If Not File.Exists(DatabaseFile) Then
            Using Connection As New SqliteConnection(New SqliteConnectionStringBuilder With {.DataSource = DatabaseFile}.ToString())
                Connection.Open()
                Using Command = Connection.CreateCommand()
                    Command.CommandText = File.ReadAllText(Path.Combine(AppContext.BaseDirectory, "Schema.sql"))
                    Command.ExecuteNonQuery()
                End Using
            End Using
        End If
        Dim Listener As New TcpListener(IPAddress.Loopback, Integer.Parse(args(0)))
        Listener.Start()
        Console.WriteLine("Listening on 127.0.0.1," & args(0) & " for " & DatabaseFile)
        Do
            Dim Client As TcpClient = Listener.AcceptTcpClient()
            Dim Worker As New Thread(Sub() Serve(Client)) With {.IsBackground = True}
            Worker.Start()
        Loop
    End Sub

    Private Sub Serve(Client As TcpClient)
        Try
            Using Client
                Using Session As New TdsSession(Client.GetStream())
                    Session.Run()
                End Using
            End Using
        Catch ex As Exception
            Console.Error.WriteLine("Connection ended: " & ex.Message)
        End Try
    End Sub

End Module
