' Part of the SQL Server stand-in: writes the TDS 7.4 tokens of a server's answer.

Imports System.Globalization
Imports System.IO
Imports System.Text

' How a result column goes over the wire, chosen from the type that the table declares.
Public Enum WireType
    NVarChar
    NVarCharMax
    SmallInt
    BigInt
    Float
    Bit
    DateTime
End Enum

Public Class TdsTokenWriter

    Public Const DoneFinal As UShort = &H0
    Public Const DoneMore As UShort = &H1
    Public Const DoneError As UShort = &H2
    Public Const DoneCount As UShort = &H10
    Public Const SelectCommand As UShort = &HC1
    Public Const Done As Byte = &HFD
    Public Const DoneProc As Byte = &HFE
    Public Const DoneInProc As Byte = &HFF

    ' SQL_Latin1_General_CP1_CI_AS
    Public Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}

    Private ReadOnly Buffer As New MemoryStream()
    Private ReadOnly Writer As New BinaryWriter(Buffer, Encoding.Unicode)
    Private Columns As WireType()

    Public Function ToArray() As Byte()
        Writer.Flush()
        Return Buffer.ToArray()
    End Function

    Public Sub Bytes(Value As Byte())
        Writer.Write(Value)
    End Sub

    Public Sub BVarChar(Value As String)
        Writer.Write(CByte(Value.Length))
        Writer.Write(Encoding.Unicode.GetBytes(Value))
    End Sub

    Public Sub EnvChange(Type As Byte, NewValue As String, OldValue As String)
        Writer.Write(CByte(&HE3))
        Writer.Write(CUShort(3 + 2 * (NewValue.Length + OldValue.Length)))
        Writer.Write(Type)
        BVarChar(NewValue)
        BVarChar(OldValue)
    End Sub

    Public Sub CollationChange()
        Writer.Write(CByte(&HE3))
        Writer.Write(CUShort(3 + Collation.Length))
        Writer.Write(CByte(7))
        Writer.Write(CByte(Collation.Length))
        Writer.Write(Collation)
        Writer.Write(CByte(0))
    End Sub

    Public Sub LoginAck(ProgramName As String)
        Writer.Write(CByte(&HAD))
        Writer.Write(CUShort(1 + 4 + 1 + 2 * ProgramName.Length + 4))
        Writer.Write(CByte(1))
        Writer.Write(New Byte() {&H74, &H0, &H0, &H4})
        BVarChar(ProgramName)
        Writer.Write(New Byte() {15, 0, 0, 0})
    End Sub

    Public Sub DoneToken(Token As Byte, Status As UShort, Command As UShort, RowCount As Long)
        Writer.Write(Token)
        Writer.Write(Status)
        Writer.Write(Command)
        Writer.Write(RowCount)
    End Sub

    Public Sub ReturnStatus(Value As Integer)
        Writer.Write(CByte(&H79))
        Writer.Write(Value)
    End Sub

    Public Sub ErrorToken(Number As Integer, Message As String)
        Dim ServerName As String = "SqlServerStandIn"
        Writer.Write(CByte(&HAA))
        Writer.Write(CUShort(4 + 1 + 1 + 2 + 2 * Message.Length + 1 + 2 * ServerName.Length + 1 + 4))
        Writer.Write(Number)
        ' State, class and line are fixed at 1, 16 and 1, whereas SQL Server reports the error's
        ' own state and severity and the line of the failing statement.
        Writer.Write(CByte(1))
        Writer.Write(CByte(16))
        Writer.Write(CUShort(Message.Length))
        Writer.Write(Encoding.Unicode.GetBytes(Message))
        BVarChar(ServerName)
        BVarChar("")
        Writer.Write(1)
    End Sub

    ' Declared is the column's type as the table declares it, such as nvarchar(40), bit or datetime.
    Public Shared Function WireTypeOf(Declared As String, ByRef Length As Integer) As WireType
        Dim Name As String = If(Declared, "").Trim().ToLowerInvariant()
        Dim Open As Integer = Name.IndexOf("("c)
        If Open > 0 AndAlso Integer.TryParse(Name.Substring(Open + 1).TrimEnd(")"c), Length) Then Name = Name.Substring(0, Open)
        Select Case Name
            Case "nvarchar"
                Return If(Length > 0 AndAlso Length <= 4000, WireType.NVarChar, WireType.NVarCharMax)
            Case "bit"
                Return WireType.Bit
            Case "datetime"
                Return WireType.DateTime
            Case "smallint"
                Return WireType.SmallInt
            Case "integer", "bigint"
                Return WireType.BigInt
            Case "float", "real"
                Return WireType.Float
            Case Else
                ' Any declared type not named above, such as decimal or text, goes out as
                ' nvarchar(max) text, whereas SQL Server sends each column in its own type.
                Return WireType.NVarCharMax
        End Select
    End Function

    Public Sub ColumnMetadata(Names As String(), Declared As String())
        Columns = New WireType(Names.Length - 1) {}
        Writer.Write(CByte(&H81))
        Writer.Write(CUShort(Names.Length))
        For i As Integer = 0 To Names.Length - 1
            Dim Length As Integer = 0
            Columns(i) = WireTypeOf(Declared(i), Length)
            Writer.Write(0)
            Writer.Write(CUShort(&H9))
            Select Case Columns(i)
                Case WireType.NVarChar
                    Writer.Write(CByte(&HE7))
                    Writer.Write(CUShort(Length * 2))
                    Writer.Write(Collation)
                Case WireType.NVarCharMax
                    Writer.Write(CByte(&HE7))
                    Writer.Write(UShort.MaxValue)
                    Writer.Write(Collation)
                Case WireType.SmallInt, WireType.BigInt
                    Writer.Write(CByte(&H26))
                    Writer.Write(IntSize(Columns(i)))
                Case WireType.Float
                    Writer.Write(CByte(&H6D))
                    Writer.Write(CByte(8))
                Case WireType.Bit
                    Writer.Write(CByte(&H68))
                    Writer.Write(CByte(1))
                Case WireType.DateTime
                    Writer.Write(CByte(&H6F))
                    Writer.Write(CByte(8))
            End Select
            BVarChar(Names(i))
        Next
    End Sub

    Private Shared Function IntSize(Type As WireType) As Byte
        Return If(Type = WireType.SmallInt, CByte(2), CByte(8))
    End Function

    Public Sub Row(Values As Object())
        Writer.Write(CByte(&HD1))
        For i As Integer = 0 To Columns.Length - 1
            Dim Value As Object = Values(i)
            Dim IsNull As Boolean = Value Is Nothing OrElse TypeOf Value Is DBNull
            Select Case Columns(i)
                Case WireType.NVarChar
                    If IsNull Then
                        Writer.Write(UShort.MaxValue)
                    Else
                        Dim Text As Byte() = Encoding.Unicode.GetBytes(Convert.ToString(Value, CultureInfo.InvariantCulture))
                        Writer.Write(CUShort(Text.Length))
                        Writer.Write(Text)
                    End If
                Case WireType.NVarCharMax
                    If IsNull Then
                        Writer.Write(ULong.MaxValue)
                    Else
                        Dim Text As Byte() = Encoding.Unicode.GetBytes(Convert.ToString(Value, CultureInfo.InvariantCulture))
                        Writer.Write(CULng(Text.Length))
                        If Text.Length > 0 Then
                            Writer.Write(Text.Length)
                            Writer.Write(Text)
                        End If
                        Writer.Write(0)
                    End If
                Case WireType.SmallInt, WireType.BigInt
                    Dim Size As Byte = IntSize(Columns(i))
                    Writer.Write(If(IsNull, CByte(0), Size))
                    If Not IsNull Then
                        Dim Number As Long = Convert.ToInt64(Value, CultureInfo.InvariantCulture)
                        If Size = 2 Then Writer.Write(CShort(Number)) Else Writer.Write(Number)
                    End If
                Case WireType.Float
                    Writer.Write(If(IsNull, CByte(0), CByte(8)))
                    If Not IsNull Then Writer.Write(Convert.ToDouble(Value, CultureInfo.InvariantCulture))
                Case WireType.Bit
                    Writer.Write(If(IsNull, CByte(0), CByte(1)))
                    If Not IsNull Then Writer.Write(If(CBool(Value), CByte(1), CByte(0)))
                Case WireType.DateTime
                    Writer.Write(If(IsNull, CByte(0), CByte(8)))
                    If Not IsNull Then
                        Dim Moment As Date = If(TypeOf Value Is Date, CDate(Value), Date.Parse(CStr(Value), CultureInfo.InvariantCulture))
                        Writer.Write(CInt((Moment.Date - New Date(1900, 1, 1)).TotalDays))
                        Writer.Write(CUInt(Math.Round(Moment.TimeOfDay.TotalMilliseconds * 0.3)))
                    End If
            End Select
        Next
    End Sub

End Class
