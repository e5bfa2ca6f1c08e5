Imports System.IO

' A new working folder holding the four one-line files that Form1_Load reads. Under Mono the Windows
' path that Form1.vb names is a file name in the working directory.
Friend Class ConnectionFiles
    Implements IDisposable

    Public Const Folder As String = "C:\ProCal\Programs\"
    Private ReadOnly PreviousDirectory As String = Environment.CurrentDirectory
    Public ReadOnly WorkingDirectory As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    Public Sub New(ServerAddress As String, UserName As String, Password As String, DatabaseName As String)
        Directory.CreateDirectory(WorkingDirectory)
        Environment.CurrentDirectory = WorkingDirectory
        If ServerAddress IsNot Nothing Then File.WriteAllText(Folder & "SQLServerAddress.dat", ServerAddress & vbCrLf)
        File.WriteAllText(Folder & "SQLUserName.dat", UserName & vbCrLf)
        File.WriteAllText(Folder & "SQLPassword.dat", Password & vbCrLf)
        File.WriteAllText(Folder & "SQLDBName.dat", DatabaseName & vbCrLf)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Environment.CurrentDirectory = PreviousDirectory
        Directory.Delete(WorkingDirectory, True)
    End Sub
End Class
