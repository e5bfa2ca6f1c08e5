' Part of the SQL Server stand-in: one client connection. It reads TDS messages and answers them, running the
' SQL on its own SQLite connection: an in-memory main database with the data file attached AS dbo.

Imports System.Globalization
Imports System.IO
Imports System.Text
Imports Microsoft.Data.Sqlite

Public Class TdsSession
    Implements IDisposable

    Private Const PacketSize As Integer = 4096
    Private Const BatchMessage As Byte = 1
    Private Const RpcMessage As Byte = 3
    Private Const LoginMessage As Byte = &H10
    Private Const PreloginMessage As Byte = &H12
    Private Const SpExecuteSql As Integer = 10

    Private ReadOnly Stream As Stream
    Private ReadOnly Database As New SqliteConnection("Data Source=:memory:")

    Public Sub New(Stream As Stream)
        Me.Stream = Stream
        Database.Open()
        Using Command = Database.CreateCommand()
            Command.CommandText = "ATTACH DATABASE @File AS dbo"
            Command.Parameters.AddWithValue("@File", Program.DatabaseFile)
            Command.ExecuteNonQuery()
        End Using
    End Sub

    Public Sub Run()
        Dim MessageType As Byte
        Dim Message As Byte() = ReadMessage(MessageType)
        While Message IsNot Nothing
            Dim Answer As New TdsTokenWriter()
            Select Case MessageType
                Case PreloginMessage
                    Prelogin(Answer)
                Case LoginMessage
                    Login(Message, Answer)
                Case BatchMessage
                    Dim Reader As BinaryReader = AfterHeaders(Message)
                    Execute(Answer, Encoding.Unicode.GetString(Reader.ReadBytes(Message.Length)), New List(Of SqliteParameter), False)
                Case RpcMessage
                    Rpc(Message, Answer)
                Case Else
                    ' Any other message type ends the connection, among them an attention that
                    ' cancels a running request and a transaction manager request; SQL Server
                    ' serves both.
                    Throw New InvalidDataException("TDS message type " & MessageType & " is not served")
            End Select
            Send(Answer.ToArray())
            Message = ReadMessage(MessageType)
        End While
    End Sub

    ' One whole message: the payloads of its packets up to the one marked end of message.
    Private Function ReadMessage(ByRef MessageType As Byte) As Byte()
        Dim Payload As New MemoryStream()
        Dim Header(7) As Byte
        Do
            If Not ReadFully(Header) Then Return Nothing
            MessageType = Header(0)
            Dim Body(Header(2) * 256 + Header(3) - 9) As Byte
            If Not ReadFully(Body) Then Return Nothing
            Payload.Write(Body, 0, Body.Length)
        Loop Until (Header(1) And 1) = 1
        Return Payload.ToArray()
    End Function

    Private Function ReadFully(Buffer As Byte()) As Boolean
        Dim Offset As Integer = 0
        While Offset < Buffer.Length
            Dim Count As Integer = Stream.Read(Buffer, Offset, Buffer.Length - Offset)
            If Count = 0 Then Return False
            Offset += Count
        End While
        Return True
    End Function

    ' The answer goes back as a tabular result message, in packets no longer than the packet size.
    Private Sub Send(Payload As Byte())
        Dim Offset As Integer = 0
        Dim PacketNumber As Byte = 1
        Do
            Dim Length As Integer = Math.Min(PacketSize - 8, Payload.Length - Offset)
            Dim Last As Boolean = Offset + Length = Payload.Length
            Dim Packet(Length + 7) As Byte
            Packet(0) = 4
            Packet(1) = If(Last, CByte(1), CByte(0))
            Packet(2) = CByte((Length + 8) >> 8)
            Packet(3) = CByte((Length + 8) And &HFF)
            Packet(6) = PacketNumber
            Array.Copy(Payload, Offset, Packet, 8, Length)
            Stream.Write(Packet, 0, Packet.Length)
            Offset += Length
            PacketNumber = CByte((PacketNumber + 1) And &HFF)
            If Last Then Exit Do
        Loop
    End Sub

    ' Version 15.0.2000, no encryption (so no TLS), no instance, no thread id, no MARS.
    Private Sub Prelogin(Answer As TdsTokenWriter)
        Dim Options As Byte()() = {New Byte() {15, 0, 7, &HD0, 0, 0}, New Byte() {2}, New Byte() {0}, New Byte() {}, New Byte() {0}}
        Dim Offset As Integer = Options.Length * 5 + 1
        For i As Integer = 0 To Options.Length - 1
            Answer.Bytes(New Byte() {CByte(i), CByte(Offset >> 8), CByte(Offset And &HFF), 0, CByte(Options(i).Length)})
            Offset += Options(i).Length
        Next
        Answer.Bytes(New Byte() {&HFF})
        For Each Value As Byte() In Options
            Answer.Bytes(Value)
        Next
    End Sub

    ' Any SQL login is taken. The database that the login names is the attached data file.
    Private Sub Login(Message As Byte(), Answer As TdsTokenWriter)
        Dim DatabaseOffset As Integer = BitConverter.ToUInt16(Message, 68)
        Dim DatabaseName As String = Encoding.Unicode.GetString(Message, DatabaseOffset, 2 * BitConverter.ToUInt16(Message, 70))
        ' The database name is only echoed back: any name, even one of no database, leads to the
        ' same attached file, whereas SQL Server switches to that database or refuses the login.
        Answer.EnvChange(1, If(DatabaseName = "", "master", DatabaseName), "master")
        Answer.CollationChange()
        Answer.EnvChange(4, PacketSize.ToString(CultureInfo.InvariantCulture), PacketSize.ToString(CultureInfo.InvariantCulture))
        Answer.LoginAck("SqlServerStandIn")
        Answer.DoneToken(TdsTokenWriter.Done, TdsTokenWriter.DoneFinal, 0, 0)
    End Sub

    ' Batches and RPCs open with ALL_HEADERS, whose first four bytes give its whole length.
    Private Shared Function AfterHeaders(Message As Byte()) As BinaryReader
        Dim Reader As New BinaryReader(New MemoryStream(Message), Encoding.Unicode)
        Reader.ReadBytes(Reader.ReadInt32() - 4)
        Return Reader
    End Function

    Private Sub Rpc(Message As Byte(), Answer As TdsTokenWriter)
        Dim Reader As BinaryReader = AfterHeaders(Message)
        Dim NameLength As Integer = Reader.ReadUInt16()
        Dim ProcedureId As Integer = If(NameLength = &HFFFF, Reader.ReadUInt16(), -1)
        Dim ProcedureName As String = If(ProcedureId < 0, Encoding.Unicode.GetString(Reader.ReadBytes(2 * NameLength)), "")
        Reader.ReadUInt16()
        Dim Values As New List(Of SqliteParameter)
        While Reader.BaseStream.Position < Reader.BaseStream.Length
            Dim Name As String = Encoding.Unicode.GetString(Reader.ReadBytes(2 * Reader.ReadByte()))
            Reader.ReadByte()
            Values.Add(New SqliteParameter(Name, ReadValue(Reader)))
        End While
        If ProcedureId = SpExecuteSql Then
            Execute(Answer, CStr(Values(0).Value), Values.Skip(2).ToList(), True)
        ElseIf ProcedureName.Equals("dbo.BackupToNas", StringComparison.OrdinalIgnoreCase) Then
            BackupToNas(Answer)
        Else
            ' Only sp_executesql and dbo.BackupToNas run here; any other procedure name or id gets
            ' error 2812, whereas SQL Server runs the procedure if it exists.
            Answer.ErrorToken(2812, "Could not find stored procedure '" & If(ProcedureName = "", "#" & ProcedureId, ProcedureName) & "'.")
            Answer.DoneToken(TdsTokenWriter.DoneProc, TdsTokenWriter.DoneError, 0, 0)
        End If
    End Sub

    ' A parameter value with its TYPE_INFO, as SqlClient sends it; Nothing comes as DBNull.
    Private Shared Function ReadValue(Reader As BinaryReader) As Object
        Dim TypeId As Byte = Reader.ReadByte()
        Select Case TypeId
            Case &HE7
                Dim MaxLength As Integer = Reader.ReadUInt16()
                Reader.ReadBytes(5)
                If MaxLength = &HFFFF Then Return ReadPartlyLengthPrefixed(Reader)
                Dim Length As Integer = Reader.ReadUInt16()
                Return If(Length = &HFFFF, DBNull.Value, CObj(Encoding.Unicode.GetString(Reader.ReadBytes(Length))))
            Case &H26, &H68, &H6D, &H6F
                Reader.ReadByte()
                Dim Length As Byte = Reader.ReadByte()
                If Length = 0 Then Return DBNull.Value
                If TypeId = &H68 Then Return Reader.ReadByte() <> 0
                If TypeId = &H6D Then Return Reader.ReadDouble()
                If TypeId = &H6F Then
                    Dim Moment As Date = New Date(1900, 1, 1).AddDays(Reader.ReadInt32()).AddMilliseconds(Math.Round(Reader.ReadUInt32() / 0.3))
                    Return Moment.ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture)
                End If
                Select Case Length
                    Case 1 : Return CLng(Reader.ReadByte())
                    Case 2 : Return CLng(Reader.ReadInt16())
                    Case 4 : Return CLng(Reader.ReadInt32())
                    Case Else : Return Reader.ReadInt64()
                End Select
            Case Else
                ' Only nvarchar and the nullable int, bit, float and datetime types are read here;
                ' any other type ends the connection, whereas SQL Server also takes decimal,
                ' varbinary and the other parameter types.
                Throw New InvalidDataException("TDS parameter type 0x" & TypeId.ToString("X2") & " is not served")
        End Select
    End Function

    Private Shared Function ReadPartlyLengthPrefixed(Reader As BinaryReader) As Object
        If Reader.ReadUInt64() = ULong.MaxValue Then Return DBNull.Value
        Dim Text As New MemoryStream()
        Dim Chunk As Integer = Reader.ReadInt32()
        While Chunk > 0
            Text.Write(Reader.ReadBytes(Chunk), 0, Chunk)
            Chunk = Reader.ReadInt32()
        End While
        Return Encoding.Unicode.GetString(Text.ToArray())
    End Function

    ' Runs the SQL as it came. Each result set goes back with its columns' declared types and a counted DONE;
    ' the rows that the SQL changed are counted on the final DONE. In a procedure the DONEs are DONEINPROC, and
    ' a return status and DONEPROC end it. SQLite's errors go back as ERROR tokens.
    Private Sub Execute(Answer As TdsTokenWriter, Sql As String, Values As List(Of SqliteParameter), InProcedure As Boolean)
        Dim Token As Byte = If(InProcedure, TdsTokenWriter.DoneInProc, TdsTokenWriter.Done)
        Dim Status As UShort = TdsTokenWriter.DoneFinal
        Dim Changed As Integer = -1
        Try
            Using Command = Database.CreateCommand()
                Command.CommandText = Sql
                Command.Parameters.AddRange(Values)
                Using Reader = Command.ExecuteReader()
                    Do
                        If Reader.FieldCount > 0 Then
                            Dim Names(Reader.FieldCount - 1) As String
                            Dim Declared(Reader.FieldCount - 1) As String
                            For i As Integer = 0 To Reader.FieldCount - 1
                                Names(i) = Reader.GetName(i)
                                Declared(i) = Reader.GetDataTypeName(i)
                            Next
                            Answer.ColumnMetadata(Names, Declared)
                            Dim Rows As Integer = 0
                            While Reader.Read()
                                Dim Row(Reader.FieldCount - 1) As Object
                                Reader.GetValues(Row)
                                Answer.Row(Row)
                                Rows += 1
                            End While
                            Answer.DoneToken(Token, TdsTokenWriter.DoneMore Or TdsTokenWriter.DoneCount, TdsTokenWriter.SelectCommand, Rows)
                        End If
                    Loop While Reader.NextResult()
                    ' RecordsAffected totals the changes of all statements in the SQL, so one
                    ' count goes back for all of them, whereas SQL Server sends a counted DONE for
                    ' each statement.
                    Changed = Reader.RecordsAffected
                End Using
            End Using
        Catch ex As Exception When TypeOf ex Is SqliteException OrElse TypeOf ex Is FormatException OrElse TypeOf ex Is InvalidCastException
            ' Every failure goes back as error 50000 with SQLite's own text, whereas SQL Server
            ' gives each kind of error its own number and wording.
            Answer.ErrorToken(50000, ex.Message)
            Status = TdsTokenWriter.DoneError
        End Try
        If InProcedure Then
            If Changed >= 0 Then Answer.DoneToken(Token, TdsTokenWriter.DoneMore Or TdsTokenWriter.DoneCount, 0, Changed)
            Answer.ReturnStatus(If(Status = TdsTokenWriter.DoneError, 1, 0))
            Answer.DoneToken(TdsTokenWriter.DoneProc, Status, 0, 0)
        Else
            Answer.DoneToken(Token, If(Changed >= 0, Status Or TdsTokenWriter.DoneCount, Status), 0, Math.Max(Changed, 0))
        End If
    End Sub

    ' The stand-in's own dbo.BackupToNas: a copy of the attached database, written to a new file in the backup
    ' folder. One row of two strings answers: what was written, and where.
    Private Sub BackupToNas(Answer As TdsTokenWriter)
        Dim Target As String = Path.Combine(Program.BackupFolder, Path.GetFileNameWithoutExtension(Program.DatabaseFile) & "_" & Date.Now.ToString("yyyyMMdd_HHmmss_fff", CultureInfo.InvariantCulture) & ".bak")
        Dim Copy As New List(Of SqliteParameter) From {New SqliteParameter("@Target", Target)}
        Dim Failed As New TdsTokenWriter()
        Execute(Failed, "VACUUM dbo INTO @Target", Copy, True)
        If Not File.Exists(Target) Then
            Answer.Bytes(Failed.ToArray())
            Return
        End If
        Answer.ColumnMetadata({"Backup", "Location"}, {"nvarchar(400)", "nvarchar(400)"})
        Answer.Row({"Backup of database " & Path.GetFileName(Program.DatabaseFile) & " written: " & New FileInfo(Target).Length & " bytes", "Backup stored at " & Target})
        Answer.DoneToken(TdsTokenWriter.DoneInProc, TdsTokenWriter.DoneMore Or TdsTokenWriter.DoneCount, TdsTokenWriter.SelectCommand, 1)
        Answer.ReturnStatus(0)
        Answer.DoneToken(TdsTokenWriter.DoneProc, TdsTokenWriter.DoneFinal, 0, 0)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Database.Dispose()
    End Sub

End Class
