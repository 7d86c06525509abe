' Stand-in for Microsoft SQL Server (which can't be had here): a loopback TCP server that speaks
' enough of TDS 7.4 for Mono's own SqlClient (PRELOGIN without encryption, LOGIN7, SQL batches and
' RPC sp_executesql with typed parameters; results as COLMETADATA, ROW and DONE tokens; failures as
' ERROR tokens) and hands every statement to SQLite (Mono.Data.Sqlite over libsqlite3), which does
' the real work on a database file. T-SQL's LEN is supplied as a SQLite function.
' One session per connection; no encryption, transactions or MARS.
' Usage: mono SqlServerStandIn.exe PORT DATABASE-FILE [SCRIPT.sql to create it afresh]
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading
Imports Mono.Data.Sqlite

''' <summary>
''' Main, when given a script, deletes the database file and runs the script on a new one. It then
''' accepts loopback connections without end, each on its own background thread running Serve with
''' its own SQLite connection. The 5000 ms busy timeout makes sessions wait for each other's locks
''' instead of failing at once. Serve reads one whole message, answers it with one TokenWriter of
''' tokens and sends that before reading the next, so requests on one connection never overlap.
''' </summary>
<SqliteFunction(Name:="LEN", Arguments:=1, FuncType:=FunctionType.Scalar)>
Public Class LenFunction
    Inherits SqliteFunction
    Public Overrides Function Invoke(args() As Object) As Object
        If args(0) Is Nothing OrElse TypeOf args(0) Is DBNull Then Return DBNull.Value
        Return Convert.ToString(args(0)).TrimEnd(" "c).Length
    End Function
End Class

Public Module TdsServer
    Private DatabaseFile As String

    Public Sub Main(args() As String)
        DatabaseFile = args(1)
        If args.Length > 2 Then
            If File.Exists(DatabaseFile) Then File.Delete(DatabaseFile)
            Using db = Open(), cmd = db.CreateCommand()
                cmd.CommandText = File.ReadAllText(args(2))
                cmd.ExecuteNonQuery()
            End Using
        End If
        Dim listener As New TcpListener(IPAddress.Loopback, CInt(args(0)))
        listener.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:" & args(0))
        While True
            Dim client = listener.AcceptTcpClient()
            Dim t As New Thread(Sub() Serve(client)) With {.IsBackground = True}
            t.Start()
        End While
    End Sub

    Private Function Open() As SqliteConnection
        Dim db As New SqliteConnection("Data Source=" & DatabaseFile & ";Version=3;BinaryGUID=False")
        db.Open()
        Using cmd = db.CreateCommand()
            cmd.CommandText = "PRAGMA busy_timeout = 5000"
            cmd.ExecuteNonQuery()
        End Using
        Return db
    End Function

    Private Sub Serve(client As TcpClient)
        Using stream = client.GetStream(), db = Open()
            Try
                While True
                    Dim type As Byte
                    Dim message = ReadMessage(stream, type)
                    If message Is Nothing Then Return
                    Dim reply As New TokenWriter()
                    Select Case type
                        Case &H12 ' PRELOGIN: version, and no encryption
                            reply.Bytes(0, 0, 11, 0, 6, 1, 0, 17, 0, 1, &HFF, 14, 0, 0, 0, 0, 0, 2)
                        Case &H10 ' LOGIN7
                            reply.LoginAck()
                            reply.Done(0, 0)
                        Case &H1 ' SQL batch, after its headers
                            Dim headers = BitConverter.ToInt32(message, 0)
                            Run(db, Unwrap(Encoding.Unicode.GetString(message, headers, message.Length - headers)), New Dictionary(Of String, Object), reply)
                        Case &H3 ' RPC
                            Dim sql As String = Nothing
                            ' Any RPC is read as a call to sp_executesql, whatever procedure name
                            ' or ID it carries, whereas SQL Server runs the procedure the request
                            ' names.
                            Dim parameters = ReadRpc(message, sql)
                            Run(db, sql, parameters, reply)
                        Case &H6 ' attention
                            ' An attention is only acknowledged and cancels nothing, since each
                            ' message has already run to completion before the next is read; SQL
                            ' Server instead stops the running batch.
                            reply.Done(&H20, 0)
                        Case Else
                            reply.Done(0, 0)
                    End Select
                    reply.Send(stream)
                End While
            Catch ex As IOException
            Finally
                client.Close()
            End Try
        End Using
    End Sub

    ''' <summary>Reads one client message (several packets up to the end-of-message flag).</summary>
    Private Function ReadMessage(stream As Stream, ByRef type As Byte) As Byte()
        Dim body As New MemoryStream()
        Do
            Dim header = ReadExactly(stream, 8)
            If header Is Nothing Then Return Nothing
            type = header(0)
            Dim length = header(2) * 256 + header(3)
            Dim data = ReadExactly(stream, length - 8)
            If data Is Nothing Then Return Nothing
            body.Write(data, 0, data.Length)
            If (header(1) And 1) = 1 Then Return body.ToArray()
        Loop
    End Function

    Private Function ReadExactly(stream As Stream, count As Integer) As Byte()
        Dim buffer(count - 1) As Byte
        Dim read = 0
        While read < count
            Dim n = stream.Read(buffer, read, count - read)
            If n = 0 Then Return Nothing
            read += n
        End While
        Return buffer
    End Function

    ''' <summary>A batch "exec sp_executesql N'...'" carries its statement as a quoted literal.</summary>
    Private Function Unwrap(sql As String) As String
        Dim m = RegularExpressions.Regex.Match(sql, "^\s*exec\s+sp_executesql\s+N'((?:[^']|'')*)'\s*$", RegularExpressions.RegexOptions.IgnoreCase)
        Return If(m.Success, m.Groups(1).Value.Replace("''", "'"), sql)
    End Function

    ''' <summary>RPC sp_executesql: the statement, the parameter declarations, then each named typed value.</summary>
    Private Function ReadRpc(message As Byte(), ByRef sql As String) As Dictionary(Of String, Object)
        Dim r As New BinaryReader(New MemoryStream(message), Encoding.Unicode)
        r.ReadBytes(r.ReadInt32() - 4) ' headers
        Dim nameLength = r.ReadUInt16()
        If nameLength = &HFFFF Then r.ReadUInt16() Else r.ReadBytes(nameLength * 2)
        r.ReadUInt16() ' option flags
        Dim values As New List(Of KeyValuePair(Of String, Object))
        While r.BaseStream.Position < r.BaseStream.Length
            Dim name = Encoding.Unicode.GetString(r.ReadBytes(r.ReadByte() * 2))
            r.ReadByte() ' status
            values.Add(New KeyValuePair(Of String, Object)(name, ReadValue(r)))
        End While
        sql = CStr(values(0).Value)
        Return values.Skip(2).ToDictionary(Function(p) p.Key, Function(p) p.Value)
    End Function

    Private Function ReadValue(r As BinaryReader) As Object
        Dim type = r.ReadByte()
        Select Case type
            Case &HE7, &HEF, &HA7, &HAF, &HA5, &HAD ' nvarchar, nchar, varchar, char, varbinary, binary
                Dim maxLength = r.ReadUInt16()
                If type <> &HA5 AndAlso type <> &HAD Then r.ReadBytes(5) ' collation
                Dim data As Byte()
                If maxLength = &HFFFF Then ' (max): chunks after the total length
                    If r.ReadInt64() = -1 Then Return DBNull.Value
                    Dim chunks As New MemoryStream()
                    Dim chunk = r.ReadInt32()
                    While chunk > 0
                        chunks.Write(r.ReadBytes(chunk), 0, chunk)
                        chunk = r.ReadInt32()
                    End While
                    data = chunks.ToArray()
                Else
                    Dim length = r.ReadUInt16()
                    If length = &HFFFF Then Return DBNull.Value
                    data = r.ReadBytes(length)
                End If
                If type = &HA5 OrElse type = &HAD Then Return data
                Return If(type = &HE7 OrElse type = &HEF, Encoding.Unicode.GetString(data), Encoding.UTF8.GetString(data))
            Case &H63, &H23 ' ntext, text
                r.ReadInt32()
                r.ReadBytes(5)
                Dim length = r.ReadInt32()
                If length < 0 Then Return DBNull.Value
                Dim data = r.ReadBytes(length)
                Return If(type = &H63, Encoding.Unicode.GetString(data), Encoding.UTF8.GetString(data))
            Case &H26, &H68, &H6D, &H6F ' intn, bitn, floatn, datetimen
                r.ReadByte()
                Dim length = r.ReadByte()
                If length = 0 Then Return DBNull.Value
                Dim data = r.ReadBytes(length)
                Select Case type
                    Case &H26
                        Return If(length = 8, BitConverter.ToInt64(data, 0), If(length = 4, BitConverter.ToInt32(data, 0), If(length = 2, CLng(BitConverter.ToInt16(data, 0)), CLng(data(0)))))
                    Case &H68
                        Return data(0) <> 0
                    Case &H6D
                        Return If(length = 8, BitConverter.ToDouble(data, 0), CDbl(BitConverter.ToSingle(data, 0)))
                    Case Else
                        Return New Date(1900, 1, 1).AddDays(BitConverter.ToInt32(data, 0)).AddMilliseconds(BitConverter.ToUInt32(data, 4) * 10 / 3.0)
                End Select
            Case Else
                Throw New NotSupportedException("Parameter type 0x" & type.ToString("X2") & " is not supported by this stand-in.")
        End Select
    End Function

    ''' <summary>Runs the statements in SQLite and writes their result sets, or the error.</summary>
    Private Sub Run(db As SqliteConnection, sql As String, parameters As Dictionary(Of String, Object), reply As TokenWriter)
        Try
            Using cmd = db.CreateCommand()
                cmd.CommandText = sql
                For Each p In parameters
                    Dim value = p.Value
                    If TypeOf value Is Boolean Then value = If(CBool(value), 1, 0)
                    cmd.Parameters.AddWithValue(p.Key, value)
                Next
                Using reader = cmd.ExecuteReader()
                    Do
                        If reader.FieldCount > 0 Then
                            Dim rows As New List(Of Object())
                            While reader.Read()
                                Dim row(reader.FieldCount - 1) As Object
                                For i = 0 To reader.FieldCount - 1
                                    Try
                                        row(i) = reader.GetValue(i)
                                    Catch ex As FormatException
                                        row(i) = reader.GetString(i)
                                    End Try
                                Next
                                rows.Add(row)
                            End While
                            reply.Results(Enumerable.Range(0, reader.FieldCount).Select(Function(i) reader.GetName(i)).ToArray(), rows)
                        End If
                    Loop While reader.NextResult()
                    reply.Done(&H10, Math.Max(reader.RecordsAffected, 0))
                End Using
            End Using
        Catch ex As Exception
            reply.ErrorToken(ex.Message)
            reply.Done(&H2, 0)
        End Try
    End Sub
End Module

''' <summary>Builds a server response out of TDS tokens and sends it in packets.</summary>
Public Class TokenWriter
    Private ReadOnly Buffer As New MemoryStream()
    Private ReadOnly W As New BinaryWriter(Buffer, Encoding.Unicode)

    Public Sub Bytes(ParamArray values() As Byte)
        W.Write(values)
    End Sub

    Private Sub BVarChar(text As String)
        W.Write(CByte(text.Length))
        W.Write(Encoding.Unicode.GetBytes(text))
    End Sub

    Public Sub LoginAck()
        Dim name = "SQL Server stand-in"
        W.Write(CByte(&HAD))
        W.Write(CUShort(1 + 4 + 1 + name.Length * 2 + 4))
        W.Write(CByte(1))
        W.Write(New Byte() {&H74, 0, 0, 4}) ' TDS 7.4
        BVarChar(name)
        W.Write(New Byte() {8, 0, 0, 0})
        ' ENVCHANGE: the default collation (Latin1_General_CI_AS), which string parameters use
        W.Write(New Byte() {&HE3, 8, 0, 7, 5, 9, 4, &HD0, 0, &H34, 0})
    End Sub

    Public Sub Done(status As UShort, rowCount As Integer)
        W.Write(CByte(&HFD))
        W.Write(status)
        W.Write(CUShort(0))
        W.Write(CLng(rowCount))
    End Sub

    Public Sub ErrorToken(message As String)
        Dim server = "standin"
        W.Write(CByte(&HAA))
        W.Write(CUShort(4 + 1 + 1 + 2 + message.Length * 2 + 1 + server.Length * 2 + 1 + 4))
        ' Every error goes out as number 50000, state 1, class 16, with the exception's message.
        ' SQL Server reports each error's own number and severity, so callers that test error
        ' numbers see only 50000 here.
        W.Write(50000)
        W.Write(CByte(1))
        W.Write(CByte(16))
        W.Write(CUShort(message.Length))
        W.Write(Encoding.Unicode.GetBytes(message))
        BVarChar(server)
        BVarChar("")
        W.Write(1)
    End Sub

    ''' <summary>One result set: the column types follow the values (bit, int, bigint, float, datetime, else nvarchar).</summary>
    Public Sub Results(names As String(), rows As List(Of Object()))
        ' Column types come from the values returned, not from declared column types as in SQL
        ' Server. A column with no non-null value, or with mixed kinds, goes out as nvarchar. An
        ' integer column becomes bigint only when some value in this result leaves the Int32
        ' range, so one query can change types between calls.
        Dim kinds(names.Length - 1) As Byte
        For i = 0 To names.Length - 1
            Dim values = rows.Select(Function(r) r(i)).Where(Function(v) v IsNot Nothing AndAlso Not TypeOf v Is DBNull).ToList()
            If values.Count > 0 AndAlso values.All(Function(v) TypeOf v Is Boolean) Then
                kinds(i) = &H68
            ElseIf values.Count > 0 AndAlso values.All(Function(v) TypeOf v Is Byte OrElse TypeOf v Is Short OrElse TypeOf v Is Integer OrElse TypeOf v Is Long) Then
                kinds(i) = If(values.All(Function(v) CLng(v) >= Integer.MinValue AndAlso CLng(v) <= Integer.MaxValue), CByte(&H26), CByte(&H7F))
            ElseIf values.Count > 0 AndAlso values.All(Function(v) TypeOf v Is Double OrElse TypeOf v Is Single OrElse TypeOf v Is Decimal) Then
                kinds(i) = &H6D
            ElseIf values.Count > 0 AndAlso values.All(Function(v) TypeOf v Is Date) Then
                kinds(i) = &H6F
            Else
                kinds(i) = &HE7
            End If
        Next
        W.Write(CByte(&H81))
        W.Write(CUShort(names.Length))
        For i = 0 To names.Length - 1
            W.Write(0) ' user type
            W.Write(CUShort(&H9)) ' nullable, updatable
            Select Case kinds(i)
                Case &H68 : W.Write(New Byte() {&H68, 1})
                Case &H26 : W.Write(New Byte() {&H26, 4})
                Case &H7F : W.Write(New Byte() {&H26, 8})
                Case &H6D : W.Write(New Byte() {&H6D, 8})
                Case &H6F : W.Write(New Byte() {&H6F, 8})
                Case Else
                    W.Write(CByte(&HE7))
                    W.Write(CUShort(8000))
                    W.Write(New Byte() {9, 4, &HD0, 0, &H34}) ' collation: Latin1_General_CI_AS
            End Select
            BVarChar(names(i))
        Next
        For Each row In rows
            W.Write(CByte(&HD1))
            For i = 0 To names.Length - 1
                Dim v = row(i)
                Dim isNull = v Is Nothing OrElse TypeOf v Is DBNull
                Select Case kinds(i)
                    Case &H68
                        If isNull Then W.Write(CByte(0)) Else W.Write(New Byte() {1, If(CBool(v), CByte(1), CByte(0))})
                    Case &H26
                        If isNull Then W.Write(CByte(0)) Else W.Write(CByte(4)) : W.Write(CInt(v))
                    Case &H7F
                        If isNull Then W.Write(CByte(0)) Else W.Write(CByte(8)) : W.Write(CLng(v))
                    Case &H6D
                        If isNull Then W.Write(CByte(0)) Else W.Write(CByte(8)) : W.Write(CDbl(v))
                    Case &H6F
                        If isNull Then
                            W.Write(CByte(0))
                        Else
                            Dim d = CDate(v)
                            W.Write(CByte(8))
                            W.Write(CInt((d.Date - New Date(1900, 1, 1)).TotalDays))
                            W.Write(CUInt(Math.Round(d.TimeOfDay.TotalMilliseconds * 0.3)))
                        End If
                    Case Else
                        If isNull Then
                            W.Write(CUShort(&HFFFF))
                        Else
                            ' Binary values go out as Base64 text, and any text is cut to 4000
                            ' characters, whereas SQL Server sends varbinary and returns
                            ' nvarchar(max) values whole.
                            Dim text = If(TypeOf v Is Byte(), Convert.ToBase64String(CType(v, Byte())), Convert.ToString(v, Globalization.CultureInfo.InvariantCulture))
                            If text.Length > 4000 Then text = text.Substring(0, 4000)
                            W.Write(CUShort(text.Length * 2))
                            W.Write(Encoding.Unicode.GetBytes(text))
                        End If
                End Select
            Next
        Next
        Done(&H11, rows.Count)
    End Sub

    ''' <summary>Sends the tokens as tabular-result packets of at most 4096 bytes.</summary>
    Public Sub Send(stream As Stream)
        Dim data = Buffer.ToArray()
        Dim offset = 0
        Dim packet As Byte = 1
        Do
            Dim size = Math.Min(4096 - 8, data.Length - offset)
            Dim last = offset + size >= data.Length
            Dim header() As Byte = {4, If(last, CByte(1), CByte(0)), CByte((size + 8) >> 8), CByte((size + 8) And &HFF), 0, 0, packet, 0}
            stream.Write(header, 0, 8)
            stream.Write(data, offset, size)
            offset += size
            packet = CByte((packet + 1) Mod 256)
            If last Then Exit Do
        Loop
        stream.Flush()
    End Sub
End Class
