' Stand-in for SQL Server. It speaks TDS 7.4 on 127.0.0.1 (port: setting EXTGARCON_TDS_PORT, default 14330)
' and hands every statement to PostgreSQL (connection: setting EXTGARCON_PG) through Npgsql, translating the
' T-SQL spellings PostgreSQL lacks. The login's database names the PostgreSQL database. No encryption;
' user and password are not checked.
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
    Sub Main()
        Dim port = CInt(If(Environment.GetEnvironmentVariable("EXTGARCON_TDS_PORT"), "14330"))
        Dim pg = If(Environment.GetEnvironmentVariable("EXTGARCON_PG"), "Host=127.0.0.1;Username=garcon;Password=garcon;Database=garcon")
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("SQL Server stand-in on 127.0.0.1:" & port)
        Do
            Dim client = listener.AcceptTcpClient()
            Dim session As New Session(client, pg)
            Call New Thread(AddressOf session.Run) With {.IsBackground = True}.Start()
        Loop
    End Sub
End Module

''' <summary>A TDS type: its token, length, precision and scale.</summary>
Class TdsType
    Public Code As Byte, Length As Integer, Precision As Byte, Scale As Byte

    Public Sub New(code As Byte, length As Integer, Optional precision As Byte = 0, Optional scale As Byte = 0)
        Me.Code = code : Me.Length = length : Me.Precision = precision : Me.Scale = scale
    End Sub
End Class

Class Parameter
    Public Name As String, IsOutput As Boolean, Type As TdsType, Value As Object
End Class

Class Session
    Const INTN As Byte = &H26, BITN As Byte = &H68, DECIMALN As Byte = &H6A, NUMERICN As Byte = &H6C, FLTN As Byte = &H6D
    Const DATETIMN As Byte = &H6F, NVARCHAR As Byte = &HE7, NCHAR As Byte = &HEF, BIGVARCHAR As Byte = &HA7, NTEXT As Byte = &H63
    Const DONE As Byte = &HFD, DONEPROC As Byte = &HFE, DONEINPROC As Byte = &HFF
    Const DONE_MORE As Short = 1, DONE_ERROR As Short = 2, DONE_COUNT As Short = &H10
    Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
    Shared ReadOnly BaseDate As New Date(1900, 1, 1)

    Private ReadOnly client As TcpClient, stream As NetworkStream, pgConnection As String
    Private pg As NpgsqlConnection
    Private packetSize As Integer = 4096
    Private transaction As Long
    Private buffer As MemoryStream, w As BinaryWriter

    Public Sub New(client As TcpClient, pgConnection As String)
        Me.client = client : stream = client.GetStream() : Me.pgConnection = pgConnection
    End Sub

    Public Sub Run()
        Try
            Do
                Dim type As Byte, payload = ReadMessage(type)
                If payload Is Nothing Then Exit Do
                buffer = New MemoryStream : w = New BinaryWriter(buffer, Encoding.Unicode)
                Dim r As New BinaryReader(New MemoryStream(payload), Encoding.Unicode)
                Select Case type
                    Case &H12 : PreLogin()
                    Case &H10 : Login(payload)
                    Case &H1 : SkipHeaders(r) : Batch(Encoding.Unicode.GetString(r.ReadBytes(payload.Length)))
                    Case &H3 : SkipHeaders(r) : Rpc(r)
                    Case &HE : SkipHeaders(r) : TransactionRequest(r.ReadInt16())
                    Case Else : WriteDone(DONE, &H20S, 0, 0)
                End Select
                Send()
            Loop
        Catch ex As IOException
        Catch ex As Exception
            Console.WriteLine(ex)
        Finally
            pg?.Dispose()
            client.Close()
        End Try
    End Sub

    ' ---- packets ----
    Private Function ReadMessage(ByRef type As Byte) As Byte()
        Dim message As New MemoryStream, header(7) As Byte
        Do
            If Not ReadExactly(header) Then Return Nothing
            type = header(0)
            Dim body((header(2) * 256 + header(3)) - 9) As Byte
            If Not ReadExactly(body) Then Return Nothing
            message.Write(body, 0, body.Length)
        Loop Until (header(1) And 1) = 1
        Return message.ToArray()
    End Function

    Private Function ReadExactly(data As Byte()) As Boolean
        Dim done = 0
        While done < data.Length
            Dim n = stream.Read(data, done, data.Length - done)
            If n = 0 Then Return False
            done += n
        End While
        Return True
    End Function

    Private Sub Send()
        Dim data = buffer.ToArray(), offset = 0, id As Byte = 1
        If data.Length = 0 Then Return
        Do
            Dim n = Math.Min(packetSize - 8, data.Length - offset), last = offset + n = data.Length
            Dim packet(n + 7) As Byte
            packet(0) = 4 : packet(1) = If(last, CByte(1), CByte(0))
            packet(2) = CByte((n + 8) >> 8) : packet(3) = CByte((n + 8) And 255) : packet(6) = id
            Array.Copy(data, offset, packet, 8, n)
            stream.Write(packet, 0, packet.Length)
            offset += n : id = CByte((id + 1) Mod 256)
        Loop Until offset = data.Length
    End Sub

    Private Shared Sub SkipHeaders(r As BinaryReader)
        Dim total = r.ReadInt32()
        r.ReadBytes(total - 4)
    End Sub

    ' ---- login ----
    Private Sub PreLogin()
        Dim options = {(0, {&HB, &H0, &H8, &H34, &H0, &H0}), (1, {&H2}), (2, {&H0}), (3, New Integer() {}), (4, {&H0})}
        Dim offset = options.Length * 5 + 1
        For Each o In options
            w.Write(CByte(o.Item1)) : WriteBE(offset) : WriteBE(o.Item2.Length)
            offset += o.Item2.Length
        Next
        w.Write(CByte(&HFF))
        For Each o In options
            For Each b In o.Item2 : w.Write(CByte(b)) : Next
        Next
    End Sub

    Private Sub Login(payload As Byte())
        Dim requested = BitConverter.ToInt32(payload, 8)
        Dim database = Encoding.Unicode.GetString(payload, BitConverter.ToUInt16(payload, 68), 2 * BitConverter.ToUInt16(payload, 70))
        Dim settings As New NpgsqlConnectionStringBuilder(pgConnection)
        If database <> "" Then settings.Database = database
        pg = New NpgsqlConnection(settings.ConnectionString)
        pg.Open()
        WriteEnvChange(7, Collation, {})
        WriteEnvChange(4, Encoding.Unicode.GetBytes(CStr(requested)), Encoding.Unicode.GetBytes("4096"), True)
        Dim name = Encoding.Unicode.GetBytes("SQL Server stand-in")
        w.Write(CByte(&HAD)) : w.Write(CShort(1 + 4 + 1 + name.Length + 4))
        w.Write(CByte(1)) : w.Write(New Byte() {&H74, 0, 0, &H4})
        w.Write(CByte(name.Length \ 2)) : w.Write(name)
        w.Write(New Byte() {&HB, &H0, &H8, &H34})
        WriteDone(DONE, 0, 0, 0)
        Send()
        packetSize = requested
        buffer = New MemoryStream : w = New BinaryWriter(buffer, Encoding.Unicode)
    End Sub

    ' ---- requests ----
    Private Sub Batch(sql As String)
        Execute(sql, New List(Of Parameter), DONE)
    End Sub

    Private Sub Rpc(r As BinaryReader)
        Dim nameLength = r.ReadUInt16(), proc As String
        If nameLength = &HFFFF Then
            proc = "#" & r.ReadUInt16()
        Else
            proc = Encoding.Unicode.GetString(r.ReadBytes(nameLength * 2))
        End If
        r.ReadInt16()
        Dim params As New List(Of Parameter)
        While r.BaseStream.Position < r.BaseStream.Length
            Dim p As New Parameter With {.Name = Encoding.Unicode.GetString(r.ReadBytes(r.ReadByte() * 2))}
            p.IsOutput = (r.ReadByte() And 1) = 1
            p.Type = ReadTypeInfo(r)
            p.Value = ReadValue(r, p.Type)
            params.Add(p)
        End While
        If proc = "#10" OrElse proc.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) Then
            ' Only the statement text and the parameters after the second one are used. The
            ' parameter declaration string is skipped, so each parameter's type comes from its own
            ' RPC type info. SQL Server, by contrast, declares the parameters from that string.
            If Not Execute(CStr(params(0).Value), params.Skip(2).ToList(), DONEINPROC) Then Return
            w.Write(CByte(&H79)) : w.Write(0)
            WriteDone(DONEPROC, 0, 0, 0)
        Else
            CallProcedure(proc, params)
        End If
    End Sub

    ''' <summary>A stored procedure is a PostgreSQL function whose OUT parameters answer the output parameters.</summary>
    Private Sub CallProcedure(proc As String, params As List(Of Parameter))
        Try
            Dim inputs = params.Where(Function(p) Not p.IsOutput).ToList()
            Using cmd As New NpgsqlCommand("SELECT * FROM " & proc & "(" & String.Join(", ", inputs.Select(Function(p) p.Name)) & ")", pg)
                For Each p In inputs : cmd.Parameters.Add(ToNpgsql(p)) : Next
                Using rdr = cmd.ExecuteReader()
                    rdr.Read()
                    ' The return status sent here is always zero. SQL Server sends the value of
                    ' the procedure's RETURN.
                    w.Write(CByte(&H79)) : w.Write(0)
                    Dim ordinal = 0
                    For Each p In params
                        If p.IsOutput Then
                            w.Write(CByte(&HAC)) : w.Write(CShort(ordinal)) : WriteBVarChar(p.Name) : w.Write(CByte(1))
                            w.Write(0) : w.Write(CShort(1)) : WriteTypeInfo(p.Type)
                            WriteValue(p.Type, rdr(rdr.GetOrdinal(p.Name.TrimStart("@"c))))
                        End If
                        ordinal += 1
                    Next
                End Using
            End Using
            WriteDone(DONEPROC, 0, 0, 0)
        Catch ex As Exception When TypeOf ex Is NpgsqlException OrElse TypeOf ex Is InvalidOperationException OrElse TypeOf ex Is IndexOutOfRangeException
            WriteError(ex.Message, DONEPROC)
        End Try
    End Sub

    Private Sub TransactionRequest(kind As Short)
        ' Only begin (5), commit (7) and rollback (8) do anything. The isolation level and
        ' transaction name that follow the request kind are never read, unlike SQL Server. Any
        ' other kind gets just the DONE below.
        Select Case kind
            Case 5
                Run("BEGIN")
                transaction += 1
                WriteEnvChange(8, BitConverter.GetBytes(transaction), {})
            Case 7
                Run("COMMIT")
                WriteEnvChange(9, {}, BitConverter.GetBytes(transaction))
            Case 8
                Run("ROLLBACK")
                WriteEnvChange(10, {}, BitConverter.GetBytes(transaction))
        End Select
        WriteDone(DONE, 0, 0, 0)
    End Sub

    Private Sub Run(sql As String)
        Using cmd As New NpgsqlCommand(sql, pg)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>Runs a statement and writes its result sets and row counts; an error is written as an ERROR token.</summary>
    Private Function Execute(sql As String, params As List(Of Parameter), doneToken As Byte) As Boolean
        Dim start = buffer.Length
        Try
            Using cmd As New NpgsqlCommand(Translate(sql), pg)
                For Each p In params : cmd.Parameters.Add(ToNpgsql(p)) : Next
                Dim affected As Integer
                Using rdr = cmd.ExecuteReader()
                    Do
                        If rdr.FieldCount > 0 Then WriteResultSet(rdr, doneToken)
                    Loop While rdr.NextResult()
                    rdr.Close()
                    affected = rdr.RecordsAffected
                End Using
                ' A whole batch gets one closing DONE carrying the reader's RecordsAffected for
                ' the command. SQL Server ends each statement of a batch with its own DONE and row
                ' count.
                WriteDone(doneToken, If(affected >= 0, DONE_COUNT, 0S), &HC5, Math.Max(affected, 0))
            End Using
            Return True
        Catch ex As NpgsqlException
            ' Whatever was already written for earlier statements of the batch is dropped, so the
            ' client sees only the error. SQL Server would already have sent those results before
            ' failing.
            buffer.SetLength(start)
            WriteError(ex.Message, If(doneToken = DONE, DONE, DONEPROC))
            Return False
        End Try
    End Function

    ''' <summary>The T-SQL spellings PostgreSQL lacks: OBJECT_ID tests, brackets, N'' literals, TOP, bit.</summary>
    Public Shared Function Translate(sql As String) As String
        sql = Regex.Replace(sql, "IF\s+OBJECT_ID\s*\([^)]*\)\s+IS\s+NULL\s+CREATE\s+TABLE", "CREATE TABLE IF NOT EXISTS", RegexOptions.IgnoreCase)
        sql = Regex.Replace(sql, "IF\s+OBJECT_ID\s*\([^)]*\)\s+IS\s+NOT\s+NULL\s+DROP\s+(VIEW|TABLE)", "DROP $1 IF EXISTS", RegexOptions.IgnoreCase)
        Dim limit As String = Nothing
        Dim parts = Regex.Split(sql, "('(?:[^']|'')*')")
        For i = 0 To parts.Length - 1 Step 2
            Dim part = Regex.Replace(parts(i), "[\[\]]", "")
            part = Regex.Replace(part, "\bN$", "", RegexOptions.IgnoreCase)
            part = Regex.Replace(part, "\bbit\b", "boolean", RegexOptions.IgnoreCase)
            Dim top = Regex.Match(part, "\bTOP\s*\(?\s*(\d+)\s*\)?", RegexOptions.IgnoreCase)
            If top.Success Then
                limit = top.Groups(1).Value
                part = part.Remove(top.Index, top.Length)
            End If
            parts(i) = part
        Next
        sql = String.Concat(parts)
        ' The limit is appended at the very end of the whole text. In SQL Server, TOP limits only
        ' its own SELECT. When several literal-free stretches each hold a TOP, only the last
        ' number found is used.
        If limit IsNot Nothing Then sql = sql.TrimEnd(" "c, ";"c, ControlChars.Cr, ControlChars.Lf) & " LIMIT " & limit
        Return sql
    End Function

    ' ---- values ----
    Private Shared Function ReadTypeInfo(r As BinaryReader) As TdsType
        Dim code = r.ReadByte()
        Select Case code
            Case INTN, BITN, FLTN, DATETIMN, &H24, &H6E
                Return New TdsType(code, r.ReadByte())
            Case DECIMALN, NUMERICN
                Return New TdsType(code, r.ReadByte(), r.ReadByte(), r.ReadByte())
            Case NVARCHAR, NCHAR, BIGVARCHAR, &HAF
                Dim t As New TdsType(code, r.ReadUInt16())
                r.ReadBytes(5)
                Return t
            Case NTEXT
                Dim t As New TdsType(code, r.ReadInt32())
                r.ReadBytes(5)
                Return t
            Case Else
                Throw New NotSupportedException("TDS type " & code)
        End Select
    End Function

    Private Shared Function ReadValue(r As BinaryReader, t As TdsType) As Object
        Select Case t.Code
            Case NVARCHAR, NCHAR, BIGVARCHAR, &HAF
                Dim data As Byte()
                If t.Length = &HFFFF Then
                    If r.ReadUInt64() = ULong.MaxValue Then Return DBNull.Value
                    Dim chunks As New MemoryStream
                    Do
                        Dim n = r.ReadInt32()
                        If n = 0 Then Exit Do
                        chunks.Write(r.ReadBytes(n), 0, n)
                    Loop
                    data = chunks.ToArray()
                Else
                    Dim n = r.ReadUInt16()
                    If n = &HFFFF Then Return DBNull.Value
                    data = r.ReadBytes(n)
                End If
                Return If(t.Code = NVARCHAR OrElse t.Code = NCHAR, Encoding.Unicode.GetString(data), Encoding.Latin1.GetString(data))
            Case NTEXT
                Dim n = r.ReadInt32()
                Return If(n < 0, DBNull.Value, CObj(Encoding.Unicode.GetString(r.ReadBytes(n))))
        End Select
        Dim length = r.ReadByte()
        If length = 0 Then Return DBNull.Value
        Select Case t.Code
            Case INTN
                Select Case length
                    Case 1 : Return CShort(r.ReadByte())
                    Case 2 : Return r.ReadInt16()
                    Case 4 : Return r.ReadInt32()
                    Case Else : Return r.ReadInt64()
                End Select
            Case BITN : Return r.ReadByte() <> 0
            Case FLTN : Return If(length = 4, CDbl(r.ReadSingle()), r.ReadDouble())
            Case DECIMALN, NUMERICN
                Dim positive = r.ReadByte() = 1
                Dim magnitude As New BigInteger(r.ReadBytes(length - 1).Concat({CByte(0)}).ToArray())
                Dim value = CDec(magnitude) / CDec(BigInteger.Pow(10, t.Scale))
                Return If(positive, value, -value)
            Case DATETIMN
                If length = 4 Then Return BaseDate.AddDays(r.ReadUInt16()).AddMinutes(r.ReadUInt16())
                Return BaseDate.AddDays(r.ReadInt32()).AddMilliseconds(Math.Round(r.ReadUInt32() / 0.3))
            Case &H24 : Return New Guid(r.ReadBytes(length))
            Case Else : Return r.ReadBytes(length)
        End Select
    End Function

    Private Shared Function ToNpgsql(p As Parameter) As NpgsqlParameter
        Dim type As NpgsqlDbType
        Select Case p.Type.Code
            Case INTN : type = If(p.Type.Length = 8, NpgsqlDbType.Bigint, If(p.Type.Length = 4, NpgsqlDbType.Integer, NpgsqlDbType.Smallint))
            Case BITN : type = NpgsqlDbType.Boolean
            Case DECIMALN, NUMERICN, &H6E : type = NpgsqlDbType.Numeric
            Case FLTN : type = NpgsqlDbType.Double
            Case DATETIMN : type = NpgsqlDbType.Timestamp
            Case &H24 : type = NpgsqlDbType.Uuid
            Case Else : type = NpgsqlDbType.Text
        End Select
        Return New NpgsqlParameter(p.Name.TrimStart("@"c), type) With {.Value = p.Value}
    End Function

    ''' <summary>The TDS type that carries a column of this .NET type; decimals keep the largest scale of the values.</summary>
    Private Shared Function TypeOfColumn(t As Type, values As IEnumerable(Of Object)) As TdsType
        ' Column types come from the .NET type of the values read, not from the declared column. A
        ' decimal always goes as numeric with precision 38 and the largest scale among the values.
        ' Anything unmatched goes as nvarchar.
        Select Case t
            Case GetType(Short) : Return New TdsType(INTN, 2)
            Case GetType(Integer) : Return New TdsType(INTN, 4)
            Case GetType(Long) : Return New TdsType(INTN, 8)
            Case GetType(Boolean) : Return New TdsType(BITN, 1)
            Case GetType(Double), GetType(Single) : Return New TdsType(FLTN, 8)
            Case GetType(Date) : Return New TdsType(DATETIMN, 8)
            Case GetType(Decimal)
                Dim scale = values.OfType(Of Decimal).Select(Function(d) (Decimal.GetBits(d)(3) >> 16) And 255).DefaultIfEmpty(0).Max()
                Return New TdsType(NUMERICN, 17, 38, CByte(scale))
            Case Else : Return New TdsType(NVARCHAR, 8000)
        End Select
    End Function

    Private Sub WriteTypeInfo(t As TdsType)
        w.Write(t.Code)
        Select Case t.Code
            Case DECIMALN, NUMERICN : w.Write(CByte(t.Length)) : w.Write(t.Precision) : w.Write(t.Scale)
            Case NVARCHAR, NCHAR, BIGVARCHAR, &HAF : w.Write(CUShort(t.Length)) : w.Write(Collation)
            Case Else : w.Write(CByte(t.Length))
        End Select
    End Sub

    Private Sub WriteValue(t As TdsType, value As Object)
        Dim isNull = value Is Nothing OrElse IsDBNull(value)
        Select Case t.Code
            Case NVARCHAR, NCHAR
                If isNull Then w.Write(UShort.MaxValue) : Return
                Dim data = Encoding.Unicode.GetBytes(Convert.ToString(value, Globalization.CultureInfo.InvariantCulture))
                w.Write(CUShort(data.Length)) : w.Write(data)
                Return
        End Select
        If isNull Then w.Write(CByte(0)) : Return
        w.Write(CByte(t.Length))
        Select Case t.Code
            Case INTN
                Select Case t.Length
                    Case 1 : w.Write(Convert.ToByte(value))
                    Case 2 : w.Write(Convert.ToInt16(value))
                    Case 4 : w.Write(Convert.ToInt32(value))
                    Case Else : w.Write(Convert.ToInt64(value))
                End Select
            Case BITN : w.Write(Convert.ToBoolean(value))
            Case FLTN : w.Write(Convert.ToDouble(value))
            Case DATETIMN
                Dim d = Convert.ToDateTime(value)
                w.Write(CInt((d.Date - BaseDate).TotalDays)) : w.Write(CUInt(Math.Round(d.TimeOfDay.TotalMilliseconds * 0.3)))
            Case DECIMALN, NUMERICN
                Dim d = Math.Round(Convert.ToDecimal(value), t.Scale)
                w.Write(If(d >= 0, CByte(1), CByte(0)))
                Dim bytes = New BigInteger(Math.Abs(d) * CDec(BigInteger.Pow(10, t.Scale))).ToByteArray()
                ReDim Preserve bytes(t.Length - 2)
                w.Write(bytes)
        End Select
    End Sub

    ' ---- tokens ----
    Private Sub WriteResultSet(rdr As NpgsqlDataReader, doneToken As Byte)
        ' Every row of a result set is read into memory before its column metadata and rows are
        ' written. SQL Server streams rows as it produces them.
        Dim rows As New List(Of Object())
        While rdr.Read()
            Dim values(rdr.FieldCount - 1) As Object
            rdr.GetValues(values)
            rows.Add(values)
        End While
        Dim types = Enumerable.Range(0, rdr.FieldCount).Select(Function(i) TypeOfColumn(rdr.GetFieldType(i), rows.Select(Function(v) v(i)))).ToArray()
        w.Write(CByte(&H81)) : w.Write(CShort(types.Length))
        For i = 0 To types.Length - 1
            w.Write(0) : w.Write(CShort(1)) : WriteTypeInfo(types(i)) : WriteBVarChar(rdr.GetName(i))
        Next
        For Each values In rows
            w.Write(CByte(&HD1))
            For i = 0 To types.Length - 1 : WriteValue(types(i), values(i)) : Next
        Next
        WriteDone(doneToken, DONE_MORE Or DONE_COUNT, &HC1, rows.Count)
    End Sub

    Private Sub WriteDone(token As Byte, status As Short, command As Short, count As Long)
        w.Write(token) : w.Write(status) : w.Write(command) : w.Write(count)
    End Sub

    Private Sub WriteError(message As String, doneToken As Byte)
        Dim text = Encoding.Unicode.GetBytes(message), server = Encoding.Unicode.GetBytes("stand-in")
        w.Write(CByte(&HAA)) : w.Write(CShort(4 + 1 + 1 + 2 + text.Length + 1 + server.Length + 1 + 4))
        w.Write(50000) : w.Write(CByte(1)) : w.Write(CByte(16))
        w.Write(CShort(text.Length \ 2)) : w.Write(text)
        w.Write(CByte(server.Length \ 2)) : w.Write(server) : w.Write(CByte(0)) : w.Write(1)
        WriteDone(doneToken, DONE_ERROR, 0, 0)
    End Sub

    Private Sub WriteEnvChange(type As Byte, newValue As Byte(), oldValue As Byte(), Optional asText As Boolean = False)
        Dim divisor = If(asText, 2, 1)
        w.Write(CByte(&HE3)) : w.Write(CShort(3 + newValue.Length + oldValue.Length))
        w.Write(type)
        w.Write(CByte(newValue.Length \ divisor)) : w.Write(newValue)
        w.Write(CByte(oldValue.Length \ divisor)) : w.Write(oldValue)
    End Sub

    Private Sub WriteBVarChar(text As String)
        w.Write(CByte(text.Length)) : w.Write(Encoding.Unicode.GetBytes(text))
    End Sub

    Private Sub WriteBE(value As Integer)
        w.Write(CByte(value >> 8)) : w.Write(CByte(value And 255))
    End Sub
End Class
