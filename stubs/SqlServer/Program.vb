' Stands in for SQL Server: a small TDS server on 127.0.0.1 that hands every statement on to
' PostgreSQL, one PostgreSQL connection for each client connection. It speaks only what
' System.Data.SqlClient uses against RecordImport: PRELOGIN, LOGIN7, SQL batches, RPC calls to
' sp_executesql with Integer and String parameters, result sets, row counts and errors.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Numerics
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Threading
Imports Npgsql
Imports NpgsqlTypes

Module Program
    ''' <summary>PostgreSQL connection string without the database, which LOGIN7 names.</summary>
    Public PgConnection As String

    Sub Main(args As String())
        Dim port As Integer = If(args.Length > 0, CInt(args(0)), 1433)
        PgConnection = If(Environment.GetEnvironmentVariable("SQLSERVER_STANDIN_PG"),
                          "Host=/var/run/postgresql;Username=" & Environment.UserName)
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:" & port)
        Do
            Dim client = listener.AcceptTcpClient()
            Dim worker As New Thread(Sub() Call New Session(client).Run())
            worker.IsBackground = True
            worker.Start()
        Loop
    End Sub
End Module

''' <summary>Stands in for SQL Server: one client connection and its PostgreSQL connection.</summary>
Public Class Session
    Private Const PacketSize As Integer = 4096
    Private Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
    Private ReadOnly Client As TcpClient
    Private ReadOnly Stream As NetworkStream
    Private Pg As NpgsqlConnection

    Public Sub New(client As TcpClient)
        Me.Client = client
        Stream = client.GetStream()
    End Sub

    Public Sub Run()
        Try
            Do
                Dim type As Byte
                Dim payload = ReadMessage(type)
                If payload Is Nothing Then Exit Do
                Select Case type
                    Case &H12 : Send(&H4, PreLoginReply())
                    Case &H10 : Send(&H4, Login(payload))
                    Case &H1 : Send(&H4, Execute(Batch(payload), New List(Of NpgsqlParameter)))
                    Case &H3
                        Dim parameters As New List(Of NpgsqlParameter)
                        Dim sql = Rpc(payload, parameters)
                        Send(&H4, Execute(sql, parameters))
                    ' SQL Server cancels the running request on an attention and then acknowledges
                    ' it; here each request runs to completion before the next message is read, so
                    ' this only sends the acknowledging DONE.
                    Case &H6 : Send(&H4, Done(&H20, 0, 0))
                    Case Else : Exit Do
                End Select
            Loop
        Catch ex As Exception When TypeOf ex Is IOException OrElse TypeOf ex Is SocketException
        Catch ex As Exception
            ' Errors other than network ones, such as the NotSupportedException for an unhandled
            ' parameter type, end the connection here, where SQL Server would answer with an error
            ' token and keep the connection open.
            Console.Error.WriteLine(ex)
        Finally
            If Pg IsNot Nothing Then Pg.Dispose()
            Client.Close()
        End Try
    End Sub

#Region "Packets"
    Private Function ReadMessage(ByRef type As Byte) As Byte()
        Dim message As New MemoryStream
        Dim header(7) As Byte
        Do
            If Not ReadExact(header) Then Return Nothing
            type = header(0)
            Dim body(((CInt(header(2)) << 8) Or header(3)) - 9) As Byte
            If Not ReadExact(body) Then Return Nothing
            message.Write(body, 0, body.Length)
        Loop Until (header(1) And 1) = 1
        Return message.ToArray()
    End Function

    Private Function ReadExact(buffer As Byte()) As Boolean
        Dim read = 0
        While read < buffer.Length
            Dim n = Stream.Read(buffer, read, buffer.Length - read)
            If n = 0 Then Return False
            read += n
        End While
        Return True
    End Function

    Private Sub Send(type As Byte, payload As Byte())
        Dim offset = 0
        Dim packetId As Byte = 1
        Do
            Dim size = Math.Min(PacketSize - 8, payload.Length - offset)
            Dim last = offset + size >= payload.Length
            Dim packet(size + 7) As Byte
            packet(0) = type
            packet(1) = If(last, CByte(1), CByte(0))
            packet(2) = CByte((size + 8) >> 8)
            packet(3) = CByte((size + 8) And &HFF)
            packet(6) = packetId
            Buffer.BlockCopy(payload, offset, packet, 8, size)
            Stream.Write(packet, 0, packet.Length)
            offset += size
            packetId = CByte((packetId + 1) And &HFF)
            If last Then Exit Do
        Loop
    End Sub
#End Region

#Region "Handshake"
    Private Shared Function PreLoginReply() As Byte()
        ' Options VERSION, ENCRYPTION (not supported, so no TLS), INSTOPT, THREADID, MARS (off).
        Dim tokens As Byte() = {0, 1, 2, 3, 4}
        Dim data As Byte()() = {New Byte() {11, 0, 0, 0, 0, 0}, New Byte() {2}, New Byte() {0}, New Byte() {0, 0, 0, 0}, New Byte() {0}}
        Dim result As New MemoryStream
        Dim offset = tokens.Length * 5 + 1
        For i = 0 To tokens.Length - 1
            result.Write({tokens(i), CByte(offset >> 8), CByte(offset And &HFF), 0, CByte(data(i).Length)}, 0, 5)
            offset += data(i).Length
        Next
        result.WriteByte(&HFF)
        For Each d In data
            result.Write(d, 0, d.Length)
        Next
        Return result.ToArray()
    End Function

    ''' <summary>
    ''' Only the database name is taken from LOGIN7; the user name and password are ignored, whereas
    ''' SQL Server checks them and refuses a failed login.
    ''' </summary>
    Private Function Login(payload As Byte()) As Byte()
        Dim dbOffset = BitConverter.ToUInt16(payload, 68)
        Dim dbLength = BitConverter.ToUInt16(payload, 70)
        Dim database = Encoding.Unicode.GetString(payload, dbOffset, dbLength * 2)
        ' No pool: a client connection's PostgreSQL connection ends with it, so .ci/test can drop a database.
        Pg = New NpgsqlConnection(PgConnection & ";Pooling=false;Database=" & database)
        Pg.Open()
        Dim w As New BinaryWriter(New MemoryStream, Encoding.Unicode)
        Dim name = "Microsoft SQL Server"
        w.Write(CByte(&HAD))
        w.Write(CUShort(1 + 4 + 1 + name.Length * 2 + 4))
        w.Write(CByte(1))
        w.Write(New Byte() {&H74, 0, 0, 4})
        WriteBVarChar(w, name)
        w.Write(New Byte() {11, 0, 0, 0})
        WriteEnvChange(w, 1, Encoding.Unicode.GetBytes(database), database.Length, True)
        w.Write(CByte(&HE3))
        w.Write(CUShort(1 + 1 + Collation.Length + 1))
        w.Write(CByte(7))
        w.Write(CByte(Collation.Length))
        w.Write(Collation)
        w.Write(CByte(0))
        Dim size = PacketSize.ToString()
        WriteEnvChange(w, 4, Encoding.Unicode.GetBytes(size), size.Length, False)
        w.Write(Done(0, 0, 0))
        Return CType(w.BaseStream, MemoryStream).ToArray()
    End Function

    Private Shared Sub WriteEnvChange(w As BinaryWriter, type As Byte, value As Byte(), chars As Integer, emptyOld As Boolean)
        w.Write(CByte(&HE3))
        w.Write(CUShort(1 + 1 + value.Length + 1 + If(emptyOld, 0, value.Length)))
        w.Write(type)
        w.Write(CByte(chars))
        w.Write(value)
        If emptyOld Then
            w.Write(CByte(0))
        Else
            w.Write(CByte(chars))
            w.Write(value)
        End If
    End Sub
#End Region

#Region "Requests"
    Private Shared Function Batch(payload As Byte()) As String
        Dim headers = BitConverter.ToInt32(payload, 0)
        Return Encoding.Unicode.GetString(payload, headers, payload.Length - headers)
    End Function

    ''' <summary>Reads an RPC call to sp_executesql: the statement, then its parameters' values.</summary>
    Private Shared Function Rpc(payload As Byte(), parameters As List(Of NpgsqlParameter)) As String
        Dim r As New BinaryReader(New MemoryStream(payload))
        r.ReadBytes(r.ReadInt32() - 4)
        ' The procedure name or ID is skipped unread, so any RPC call is run as sp_executesql,
        ' whatever procedure the client names.
        Dim nameLength = r.ReadUInt16()
        If nameLength = &HFFFF Then
            r.ReadUInt16()
        Else
            r.ReadBytes(nameLength * 2)
        End If
        r.ReadUInt16()
        Dim values As New List(Of KeyValuePair(Of String, Object))
        While r.BaseStream.Position < r.BaseStream.Length
            Dim name = Encoding.Unicode.GetString(r.ReadBytes(r.ReadByte() * 2))
            r.ReadByte()
            values.Add(New KeyValuePair(Of String, Object)(name, ReadValue(r)))
        End While
        For Each v In values.Skip(2)
            Dim p As NpgsqlParameter
            If TypeOf v.Value Is String Then
                ' Untyped, so that PostgreSQL infers the type from where the parameter stands.
                p = New NpgsqlParameter(v.Key, NpgsqlDbType.Unknown) With {.Value = v.Value}
            Else
                p = New NpgsqlParameter(v.Key, v.Value)
            End If
            parameters.Add(p)
        Next
        Return CStr(values(0).Value)
    End Function

    Private Shared Function ReadValue(r As BinaryReader) As Object
        Dim type = r.ReadByte()
        Select Case type
            Case &HE7
                Dim maxLength = r.ReadUInt16()
                r.ReadBytes(5)
                Dim bytes As Byte()
                If maxLength = &HFFFF Then
                    If r.ReadUInt64() = &HFFFFFFFFFFFFFFFFUL Then Return DBNull.Value
                    Dim data As New MemoryStream
                    Do
                        Dim chunk = r.ReadUInt32()
                        If chunk = 0 Then Exit Do
                        data.Write(r.ReadBytes(CInt(chunk)), 0, CInt(chunk))
                    Loop
                    bytes = data.ToArray()
                Else
                    Dim length = r.ReadUInt16()
                    If length = &HFFFF Then Return DBNull.Value
                    bytes = r.ReadBytes(length)
                End If
                Return Encoding.Unicode.GetString(bytes)
            Case &H26, &H6D
                r.ReadByte()
                Select Case r.ReadByte()
                    Case 0 : Return DBNull.Value
                    Case 4 : Return r.ReadInt32()
                    Case Else : Return If(type = &H26, CObj(r.ReadInt64()), r.ReadDouble())
                End Select
            Case Else
                Throw New NotSupportedException("TDS parameter type 0x" & type.ToString("X2"))
        End Select
    End Function
#End Region

#Region "Execution"
    ''' <summary>The T-SQL of the given SQL that PostgreSQL lacks, mapped onto tsql.sql's functions.</summary>
    Private Shared ReadOnly Rewrites As (Pattern As Regex, Replacement As String)() = {
        (New Regex("\bCONVERT\s*\(\s*n?(?:var)?char\s*\(\s*(\d+)\s*\)\s*,", RegexOptions.IgnoreCase), "tsql_convert($1,"),
        (New Regex("\bCONVERT\s*\(\s*datetime\s*,", RegexOptions.IgnoreCase), "tsql_datetime("),
        (New Regex("\bDATEADD\s*\(\s*day\s*,", RegexOptions.IgnoreCase), "tsql_dateadd_day("),
        (New Regex("\bisnull\s*\(", RegexOptions.IgnoreCase), "coalesce("),
        (New Regex("\bTOP\s*\(\s*100\s*\)\s*PERCENT\b", RegexOptions.IgnoreCase), ""),
        (New Regex("\bAS\s+'([^']*)'", RegexOptions.IgnoreCase), "AS ""$1""")}

    ''' <summary>
    ''' T-SQL that none of the patterns matches reaches PostgreSQL as written, so statements SQL
    ''' Server would accept can fail here.
    ''' </summary>
    Public Shared Function Translate(sql As String) As String
        For Each rewrite In Rewrites
            sql = rewrite.Pattern.Replace(sql, rewrite.Replacement)
        Next
        Return sql
    End Function

    Private Function Execute(sql As String, parameters As List(Of NpgsqlParameter)) As Byte()
        Dim w As New BinaryWriter(New MemoryStream, Encoding.Unicode)
        Try
            Using cmd As New NpgsqlCommand(Translate(sql), Pg)
                cmd.Parameters.AddRange(parameters.ToArray())
                Using reader = cmd.ExecuteReader()
                    Dim rowSets = 0
                    Do
                        If reader.FieldCount > 0 Then
                            WriteResultSet(w, reader)
                            rowSets += 1
                        End If
                    Loop While reader.NextResult()
                    Dim affected = reader.RecordsAffected
                    ' A single DONE token ends the whole batch, unlike SQL Server, which sends one
                    ' for each statement.
                    w.Write(If(rowSets = 0 AndAlso affected >= 0, Done(&H10, &HC5, affected), Done(0, &HC1, 0)))
                End Using
            End Using
        Catch ex As NpgsqlException
            w = New BinaryWriter(New MemoryStream, Encoding.Unicode)
            WriteError(w, ex.Message)
            w.Write(Done(2, 0, 0))
        End Try
        Return CType(w.BaseStream, MemoryStream).ToArray()
    End Function

    Private Enum Kind
        Int4
        Int8
        Number
        Float
        Text
    End Enum

    Private Shared Sub WriteResultSet(w As BinaryWriter, reader As NpgsqlDataReader)
        Dim count = reader.FieldCount
        Dim kinds(count - 1) As Kind
        For i = 0 To count - 1
            Dim t = reader.GetFieldType(i)
            kinds(i) = If(t Is GetType(Integer) OrElse t Is GetType(Short), Kind.Int4,
                       If(t Is GetType(Long), Kind.Int8,
                       If(t Is GetType(Decimal), Kind.Number,
                       If(t Is GetType(Double) OrElse t Is GetType(Single), Kind.Float, Kind.Text))))
        Next
        Dim rows As New List(Of Object())
        Dim scales(count - 1) As Integer
        While reader.Read()
            Dim row(count - 1) As Object
            For i = 0 To count - 1
                row(i) = If(reader.IsDBNull(i), Nothing, reader.GetValue(i))
                If kinds(i) = Kind.Number AndAlso row(i) IsNot Nothing Then
                    scales(i) = Math.Max(scales(i), (Decimal.GetBits(CDec(row(i)))(3) >> 16) And &HFF)
                End If
            Next
            rows.Add(row)
        End While

        w.Write(CByte(&H81))
        w.Write(CUShort(count))
        For i = 0 To count - 1
            w.Write(0UI)
            w.Write(CUShort(1))
            Select Case kinds(i)
                Case Kind.Int4, Kind.Int8 : w.Write(New Byte() {&H26, If(kinds(i) = Kind.Int4, CByte(4), CByte(8))})
                Case Kind.Float : w.Write(New Byte() {&H6D, 8})
                ' Decimals go out with precision 38 and the largest scale among the buffered rows,
                ' not with the column's declared precision and scale as SQL Server sends them.
                Case Kind.Number : w.Write(New Byte() {&H6C, 17, 38, CByte(scales(i))})
                ' Any column that is not an integer, decimal or floating type, dates and booleans
                ' included, goes out as nvarchar(4000) text, so the client gets strings where SQL
                ' Server would send typed values.
                Case Else
                    w.Write(CByte(&HE7))
                    w.Write(CUShort(8000))
                    w.Write(Collation)
            End Select
            WriteBVarChar(w, reader.GetName(i))
        Next
        For Each row In rows
            w.Write(CByte(&HD1))
            For i = 0 To count - 1
                WriteValue(w, kinds(i), scales(i), row(i))
            Next
        Next
        w.Write(Done(&H11, &HC1, rows.Count))
    End Sub

    Private Shared Sub WriteValue(w As BinaryWriter, kind As Kind, scale As Integer, value As Object)
        Select Case kind
            Case Kind.Int4, Kind.Int8, Kind.Float
                If value Is Nothing Then
                    w.Write(CByte(0))
                ElseIf kind = Kind.Int4 Then
                    w.Write(CByte(4)) : w.Write(Convert.ToInt32(value))
                ElseIf kind = Kind.Int8 Then
                    w.Write(CByte(8)) : w.Write(Convert.ToInt64(value))
                Else
                    w.Write(CByte(8)) : w.Write(Convert.ToDouble(value))
                End If
            Case Kind.Number
                If value Is Nothing Then
                    w.Write(CByte(0))
                    Return
                End If
                Dim d = CDec(value)
                Dim bits = Decimal.GetBits(d)
                Dim magnitude = (New BigInteger(CUInt(bits(2))) << 64) Or (New BigInteger(CUInt(bits(1))) << 32) Or New BigInteger(CUInt(bits(0)))
                magnitude *= BigInteger.Pow(10, scale - ((bits(3) >> 16) And &HFF))
                Dim bytes(15) As Byte
                Dim raw = magnitude.ToByteArray(isUnsigned:=True)
                Array.Copy(raw, bytes, Math.Min(raw.Length, 16))
                w.Write(CByte(17))
                w.Write(If(d < 0, CByte(0), CByte(1)))
                w.Write(bytes)
            Case Else
                If value Is Nothing Then
                    w.Write(&HFFFFUS)
                    Return
                End If
                Dim text = If(TypeOf value Is DateTime, CDate(value).ToString("yyyy-MM-dd HH:mm:ss.fff"), Convert.ToString(value, Globalization.CultureInfo.InvariantCulture))
                ' Text longer than 4000 characters is cut off, where SQL Server would return the
                ' full value.
                If text.Length > 4000 Then text = text.Substring(0, 4000)
                w.Write(CUShort(text.Length * 2))
                w.Write(Encoding.Unicode.GetBytes(text))
        End Select
    End Sub

    Private Shared Sub WriteError(w As BinaryWriter, message As String)
        Dim server = "localhost"
        w.Write(CByte(&HAA))
        w.Write(CUShort(4 + 1 + 1 + 2 + message.Length * 2 + 1 + server.Length * 2 + 1 + 4))
        w.Write(50000)
        w.Write(CByte(1))
        w.Write(CByte(16))
        w.Write(CUShort(message.Length))
        w.Write(Encoding.Unicode.GetBytes(message))
        WriteBVarChar(w, server)
        w.Write(CByte(0))
        w.Write(1)
    End Sub

    Private Shared Function Done(status As UShort, command As UShort, count As Long) As Byte()
        Dim result(12) As Byte
        result(0) = &HFD
        BitConverter.GetBytes(status).CopyTo(result, 1)
        BitConverter.GetBytes(command).CopyTo(result, 3)
        BitConverter.GetBytes(count).CopyTo(result, 5)
        Return result
    End Function

    Private Shared Sub WriteBVarChar(w As BinaryWriter, text As String)
        w.Write(CByte(text.Length))
        w.Write(Encoding.Unicode.GetBytes(text))
    End Sub
#End Region
End Class
