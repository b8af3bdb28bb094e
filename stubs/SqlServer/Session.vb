' Stand-in for Microsoft SQL Server: one client connection, speaking TDS 7.4 (see Server.vb).
Imports System.Globalization
Imports System.IO
Imports System.Net.Sockets
Imports System.Numerics
Imports System.Text
Imports Microsoft.Data.Sqlite

''' <summary>
''' Serves one client connection: Run reads each TDS request, Answer builds the whole reply in the
''' memory stream behind w, and Send writes it out. If answering throws, the partial reply is
''' replaced by an error token. Login must come first, since it opens the SQLite connection db that
''' Execute uses, and Execute turns each SQLite result into COLMETADATA and ROW tokens.
''' </summary>
Friend Class Session
    Private Const PreloginRequest As Byte = &H12, LoginRequest As Byte = &H10, BatchRequest As Byte = 1
    Private Const RpcRequest As Byte = 3, AttentionRequest As Byte = 6, TabularReply As Byte = 4
    Private Const DoneToken As Byte = &HFD, DoneProcToken As Byte = &HFE, DoneInProcToken As Byte = &HFF
    Private Const DoneMore As Integer = 1, DoneError As Integer = 2, DoneCount As Integer = &H10, DoneAttention As Integer = &H20
    Private Const PacketSize As Integer = 4096
    ' SQL_Latin1_General_CP1_CI_AS: the client writes VarChar and Char values in its code page, 1252.
    Private Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
    Private Shared ReadOnly Ansi As Encoding
    Private Shared ReadOnly BaseDate As New DateTime(1900, 1, 1)

    Private ReadOnly server As Server
    Private ReadOnly client As TcpClient
    Private ReadOnly stream As NetworkStream
    Private ReadOnly reply As New MemoryStream()
    Private ReadOnly w As BinaryWriter
    Private db As SqliteConnection

    Shared Sub New()
        Encoding.RegisterProvider(CodePagesEncodingProvider.Instance)
        Ansi = Encoding.GetEncoding(1252)
    End Sub

    Public Sub New(server As Server, client As TcpClient)
        Me.server = server
        Me.client = client
        Me.stream = client.GetStream()
        Me.w = New BinaryWriter(reply)
    End Sub

    Public Sub Run()
        Try
            Do
                Dim type As Byte
                Dim message = ReadMessage(type)
                If message Is Nothing Then Exit Do
                reply.SetLength(0)
                Try
                    Answer(type, message)
                Catch ex As Exception When Not TypeOf ex Is IOException
                    reply.SetLength(0)
                    ErrorToken(ex.Message)
                    Done(DoneToken, DoneError, 0)
                End Try
                Send()
            Loop
        Catch ex As IOException
        Catch ex As ObjectDisposedException
        Finally
            client.Close()
            db?.Dispose()
        End Try
    End Sub

    Private Sub Answer(type As Byte, message As Byte())
        Select Case type
            Case PreloginRequest : Prelogin()
            Case LoginRequest : Login(message)
            Case BatchRequest
                Dim headers = BitConverter.ToInt32(message, 0)
                Execute(Encoding.Unicode.GetString(message, headers, message.Length - headers), New List(Of SqliteParameter)(), False)
            Case RpcRequest : Rpc(message)
            Case AttentionRequest : Done(DoneToken, DoneAttention, 0)
            ' SQL Server also answers request types this stub rejects here, such as the
            ' transaction manager requests (type 14) that SqlClient sends for BeginTransaction.
            Case Else : Throw New NotSupportedException($"TDS request type {type} is not supported.")
        End Select
    End Sub

    ' Reads the packets of one request up to the one marked end of message.
    Private Function ReadMessage(ByRef type As Byte) As Byte()
        Dim message As New MemoryStream()
        Dim header(7) As Byte
        Do
            If stream.Read(header, 0, 1) = 0 Then Return Nothing
            stream.ReadExactly(header, 1, 7)
            type = header(0)
            Dim body(header(2) * 256 + header(3) - 9) As Byte
            stream.ReadExactly(body, 0, body.Length)
            message.Write(body, 0, body.Length)
        Loop Until (header(1) And 1) = 1
        Return message.ToArray()
    End Function

    ' Sends the reply built in the writer, in packets of the size agreed at login.
    Private Sub Send()
        Dim data = reply.ToArray()
        Dim offset = 0, packetId = 1
        Do
            Dim size = Math.Min(PacketSize - 8, data.Length - offset)
            Dim last = offset + size = data.Length
            Dim header As Byte() = {TabularReply, CByte(If(last, 1, 0)), CByte((size + 8) >> 8), CByte((size + 8) And &HFF), 0, 0, CByte(packetId And &HFF), 0}
            stream.Write(header, 0, 8)
            stream.Write(data, offset, size)
            offset += size
            packetId += 1
        Loop Until offset = data.Length
    End Sub

    Private Sub Prelogin()
        ' Options VERSION, ENCRYPTION (not supported), INSTOPT and MARS, then their data.
        Dim options As Byte(,) = {{0, 21, 6}, {1, 27, 1}, {2, 28, 1}, {4, 29, 1}}
        For i = 0 To 3
            w.Write(options(i, 0))
            w.Write(CByte(0)) : w.Write(options(i, 1))
            w.Write(CByte(0)) : w.Write(options(i, 2))
        Next
        w.Write(CByte(&HFF))
        w.Write(New Byte() {16, 0, 0, 0, 0, 0, 2, 0, 0})
    End Sub

    Private Sub Login(message As Byte())
        ' Unlike SQL Server, the user name and password in LOGIN7 are never checked; only the
        ' database name is read.
        Dim offset = BitConverter.ToUInt16(message, 68), length = BitConverter.ToUInt16(message, 70)
        Dim database = Encoding.Unicode.GetString(message, offset, length * 2)
        If database = "" Then database = "master"
        ' A catalog that does not exist is created here, where SQL Server refuses the login.
        db = server.OpenDatabase(database)
        EnvChange(1, BVarChar(database), BVarChar("master"))
        EnvChange(7, {CByte(Collation.Length)}.Concat(Collation).ToArray(), {0})
        ' The packet size the client asks for in LOGIN7 is ignored: this stub always announces
        ' 4096, where SQL Server agrees to the requested size.
        EnvChange(4, BVarChar(PacketSize.ToString()), BVarChar(PacketSize.ToString()))
        Dim ack As New MemoryStream()
        Dim b As New BinaryWriter(ack)
        b.Write(New Byte() {1, &H74, 0, 0, &H4})
        b.Write(BVarChar("SQL Server stand-in"))
        b.Write(New Byte() {16, 0, 0, 0})
        Token(&HAD, ack.ToArray())
        Done(DoneToken, 0, 0)
    End Sub

    ' An RPC request: sp_executesql with the statement, its declarations and its parameters.
    Private Sub Rpc(message As Byte())
        Dim pos = BitConverter.ToInt32(message, 0)
        Dim nameLength = BitConverter.ToUInt16(message, pos)
        pos += 2
        Dim procedure As String
        If nameLength = &HFFFF Then
            procedure = If(BitConverter.ToUInt16(message, pos) = 10, "sp_executesql", "#" & BitConverter.ToUInt16(message, pos))
            pos += 2
        Else
            procedure = Encoding.Unicode.GetString(message, pos, nameLength * 2)
            pos += nameLength * 2
        End If
        pos += 2
        Dim values As New List(Of SqliteParameter)
        Do While pos < message.Length AndAlso message(pos) <> &HFF AndAlso message(pos) <> &H80
            Dim name = Encoding.Unicode.GetString(message, pos + 1, message(pos) * 2)
            pos += 2 + message(pos) * 2
            values.Add(New SqliteParameter(name, If(ReadValue(message, pos), DBNull.Value)))
        Loop
        ' SQL Server runs other procedures, including its other numbered system procedures; here
        ' only sp_executesql runs and anything else is reported missing.
        If Not procedure.EndsWith("sp_executesql", StringComparison.OrdinalIgnoreCase) OrElse values.Count = 0 Then
            Throw New NotSupportedException($"Could not find stored procedure '{procedure}'.")
        End If
        Execute(CStr(values(0).Value), values.Skip(2).ToList(), True)
    End Sub

    ' Runs SQL in SQLite and writes its result sets, row counts or error.
    Private Sub Execute(sql As String, parameters As List(Of SqliteParameter), inProc As Boolean)
        Dim doneKind = If(inProc, DoneInProcToken, DoneToken)
        Dim status = 0
        Try
            Using cmd = db.CreateCommand()
                cmd.CommandText = sql
                cmd.Parameters.AddRange(parameters)
                Using r = cmd.ExecuteReader()
                    Do
                        If r.FieldCount > 0 Then Done(doneKind, DoneMore Or DoneCount, ResultSet(r))
                    Loop While r.NextResult()
                    Done(doneKind, If(inProc, DoneMore, 0) Or If(r.RecordsAffected >= 0, DoneCount, 0), Math.Max(0, r.RecordsAffected))
                End Using
            End Using
        Catch ex As Exception
            ErrorToken(ex.Message)
            status = DoneError
            If Not inProc Then Done(DoneToken, DoneError, 0)
        End Try
        If inProc Then
            w.Write(CByte(&H79))
            w.Write(0)
            Done(DoneProcToken, status, 0)
        End If
    End Sub

    ' Column types on the wire: what the SQL Server type that the column declares is sent as.
    Private Enum Wire
        Int8
        Int16
        Int32
        Int64
        Bit
        Number
        DateTime
        Float
        AnsiText
        UnicodeText
        Binary
    End Enum

    ' Writes COLMETADATA and a ROW for each row of the current result; returns the row count.
    Private Function ResultSet(r As SqliteDataReader) As Integer
        Dim n = r.FieldCount
        Dim declared(n - 1) As String
        For i = 0 To n - 1
            Try
                declared(i) = r.GetDataTypeName(i)
            Catch ex As InvalidOperationException
                declared(i) = ""
            End Try
        Next
        Dim rows As New List(Of Object())
        Do While r.Read()
            Dim values(n - 1) As Object
            r.GetValues(values)
            rows.Add(values)
        Loop
        Dim types(n - 1) As Wire, scales(n - 1) As Byte
        w.Write(CByte(&H81))
        w.Write(CUShort(n))
        For i = 0 To n - 1
            Dim column = i
            Dim present = rows.Select(Function(row) row(column)).Where(Function(v) Not TypeOf v Is DBNull).ToList()
            types(i) = WireType(declared(i), If(present.FirstOrDefault(Function(v) TypeOf v Is Double), present.FirstOrDefault()))
            If types(i) = Wire.Number Then
                scales(i) = present.Select(Function(v) CByte(Decimal.GetBits(Convert.ToDecimal(v, CultureInfo.InvariantCulture))(3) >> 16 And &HFF)).DefaultIfEmpty(CByte(0)).Max()
            End If
            ' Every column goes out with user type 0 and only the nullable flag, where SQL Server
            ' also reports identity, updatable and non-nullable columns.
            w.Write(0)
            w.Write(CUShort(1))
            WriteTypeInfo(types(i), scales(i))
            w.Write(BVarChar(r.GetName(i)))
        Next
        For Each row In rows
            w.Write(CByte(&HD1))
            For i = 0 To n - 1
                WriteValue(types(i), scales(i), row(i))
            Next
        Next
        Return rows.Count
    End Function

    Private Shared Function WireType(declared As String, sample As Object) As Wire
        Dim name = declared.Split("("c)(0).Trim().ToLowerInvariant()
        Select Case name
            Case "bit" : Return Wire.Bit
            Case "tinyint" : Return Wire.Int8
            Case "smallint" : Return Wire.Int16
            Case "int" : Return Wire.Int32
            Case "bigint" : Return Wire.Int64
            Case "decimal", "numeric", "money", "smallmoney" : Return Wire.Number
            ' Date columns go out as datetime here, while SQL Server sends them as the date type.
            Case "datetime", "smalldatetime", "date" : Return Wire.DateTime
            Case "float" : Return Wire.Float
            Case "char", "varchar" : Return Wire.AnsiText
            Case "nchar", "nvarchar", "ntext" : Return Wire.UnicodeText
            Case "image", "varbinary", "binary" : Return Wire.Binary
        End Select
        ' No SQL Server type declared (an expression, or a type SQLite names): the value's type,
        ' where ResultSet hands a real over any integer of the same column, so no fraction is lost.
        If TypeOf sample Is Long Then Return Wire.Int64
        If TypeOf sample Is Double Then Return Wire.Float
        If TypeOf sample Is Byte() Then Return Wire.Binary
        If name = "text" OrElse sample IsNot Nothing Then Return Wire.AnsiText
        Return Wire.UnicodeText
    End Function

    Private Sub WriteTypeInfo(type As Wire, scale As Byte)
        Select Case type
            Case Wire.Int8, Wire.Int16, Wire.Int32, Wire.Int64
                w.Write(CByte(&H26))
                w.Write(CByte(IntSize(type)))
            Case Wire.Bit : w.Write({CByte(&H68), CByte(1)})
            ' Precision is always 38 and the scale is the largest one found among the values,
            ' where SQL Server sends the column's declared precision and scale; money columns also
            ' arrive as decimal.
            Case Wire.Number : w.Write({CByte(&H6A), CByte(17), CByte(38), scale})
            Case Wire.DateTime : w.Write({CByte(&H6F), CByte(8)})
            Case Wire.Float : w.Write({CByte(&H6D), CByte(8)})
            Case Wire.AnsiText, Wire.UnicodeText
                w.Write(CByte(If(type = Wire.AnsiText, &HA7, &HE7)))
                ' A maximum length of 0xFFFF announces a MAX type, so every text and binary column
                ' reaches the client as varchar(max), nvarchar(max) or varbinary(max) rather than
                ' with its declared length.
                w.Write(UShort.MaxValue)
                w.Write(Collation)
            Case Wire.Binary
                w.Write(CByte(&HA5))
                w.Write(UShort.MaxValue)
        End Select
    End Sub

    Private Shared Function IntSize(type As Wire) As Integer
        Return 1 << (type - Wire.Int8)
    End Function

    Private Sub WriteValue(type As Wire, scale As Byte, value As Object)
        Dim invariant = CultureInfo.InvariantCulture
        If TypeOf value Is DBNull Then
            If type >= Wire.AnsiText Then w.Write(ULong.MaxValue) Else w.Write(CByte(0))
            Return
        End If
        Select Case type
            Case Wire.Int8, Wire.Int16, Wire.Int32, Wire.Int64
                w.Write(CByte(IntSize(type)))
                w.Write(BitConverter.GetBytes(Convert.ToInt64(value, invariant)), 0, IntSize(type))
            Case Wire.Bit
                w.Write(CByte(1))
                w.Write(Convert.ToBoolean(value, invariant))
            Case Wire.Number
                Dim number = Decimal.Round(Convert.ToDecimal(value, invariant), scale)
                Dim magnitude = New BigInteger(Math.Abs(number) * CDec(Math.Pow(10, scale))).ToByteArray()
                w.Write(CByte(17))
                w.Write(CByte(If(number < 0, 0, 1)))
                w.Write(magnitude, 0, Math.Min(16, magnitude.Length))
                w.Write(New Byte(15 - Math.Min(16, magnitude.Length)) {})
            Case Wire.DateTime
                Dim ticks = Convert.ToDateTime(value, invariant).Ticks - BaseDate.Ticks
                Dim days = CInt(ticks \ TimeSpan.TicksPerDay)
                Dim time = CInt(Math.Floor((ticks Mod TimeSpan.TicksPerDay) / TimeSpan.TicksPerMillisecond * 0.3 + 0.5))
                If time >= 300 * 86400 Then
                    time = 0
                    days += 1
                End If
                w.Write(CByte(8))
                w.Write(days)
                w.Write(time)
            Case Wire.Float
                w.Write(CByte(8))
                w.Write(Convert.ToDouble(value, invariant))
            Case Else
                Dim data = If(type = Wire.Binary, CType(value, Byte()),
                    If(type = Wire.AnsiText, Ansi, Encoding.Unicode).GetBytes(Convert.ToString(value, invariant)))
                w.Write(CULng(data.Length))
                If data.Length > 0 Then
                    w.Write(data.Length)
                    w.Write(data)
                End If
                w.Write(0)
        End Select
    End Sub

    ' Reads one RPC parameter's TYPE_INFO and value; Nothing for NULL.
    Private Shared Function ReadValue(m As Byte(), ByRef pos As Integer) As Object
        Dim type = m(pos)
        pos += 1
        Select Case type
            Case &H26, &H68, &H6D, &H6E, &H6F ' INTN BITN FLTN MONEYN DATETIMN
                Dim length = m(pos + 1)
                Dim at = pos + 2
                pos = at + length
                If length = 0 Then Return Nothing
                Select Case type
                    Case &H26
                        Return If(length = 1, CObj(m(at)), If(length = 2, BitConverter.ToInt16(m, at), If(length = 4, CObj(BitConverter.ToInt32(m, at)), BitConverter.ToInt64(m, at))))
                    Case &H68 : Return m(at) <> 0
                    Case &H6D : Return If(length = 4, BitConverter.ToSingle(m, at), BitConverter.ToDouble(m, at))
                    Case &H6E
                        If length = 4 Then Return BitConverter.ToInt32(m, at) / 10000D
                        Return ((CLng(BitConverter.ToInt32(m, at)) << 32) Or BitConverter.ToUInt32(m, at + 4)) / 10000D
                    Case Else
                        If length = 4 Then Return BaseDate.AddDays(BitConverter.ToUInt16(m, at)).AddMinutes(BitConverter.ToUInt16(m, at + 2))
                        Return BaseDate.AddDays(BitConverter.ToInt32(m, at)).AddMilliseconds(Math.Floor(BitConverter.ToInt32(m, at + 4) / 0.3 + 0.5))
                End Select
            Case &H6A, &H6C ' DECIMALN NUMERICN
                Dim scale = m(pos + 2), length = m(pos + 3)
                Dim at = pos + 4
                pos = at + length
                If length = 0 Then Return Nothing
                Dim digits(11) As Byte
                Array.Copy(m, at + 1, digits, 0, Math.Min(12, length - 1))
                Return New Decimal(BitConverter.ToInt32(digits, 0), BitConverter.ToInt32(digits, 4), BitConverter.ToInt32(digits, 8), m(at) = 0, scale)
            Case &HA7, &HAF, &HE7, &HEF, &HA5, &HAD ' VARCHAR CHAR NVARCHAR NCHAR VARBINARY BINARY
                Dim max = BitConverter.ToUInt16(m, pos)
                pos += If(type = &HA5 OrElse type = &HAD, 2, 7)
                Dim data As Byte()
                If max = &HFFFF Then
                    data = ReadPlp(m, pos)
                Else
                    Dim length = BitConverter.ToUInt16(m, pos)
                    pos += 2
                    If length = &HFFFF Then Return Nothing
                    data = m.AsSpan(pos, length).ToArray()
                    pos += length
                End If
                If data Is Nothing Then Return Nothing
                If type = &HA7 OrElse type = &HAF Then Return Ansi.GetString(data)
                If type = &HE7 OrElse type = &HEF Then Return Encoding.Unicode.GetString(data)
                Return data
        End Select
        Throw New NotSupportedException($"TDS type 0x{type:X2} is not supported.")
    End Function

    ' A PLP (MAX) value: total length, then chunks up to a zero-length one.
    Private Shared Function ReadPlp(m As Byte(), ByRef pos As Integer) As Byte()
        Dim total = BitConverter.ToUInt64(m, pos)
        pos += 8
        If total = ULong.MaxValue Then Return Nothing
        Dim data As New MemoryStream()
        Do
            Dim chunk = BitConverter.ToInt32(m, pos)
            pos += 4
            If chunk = 0 Then Return data.ToArray()
            data.Write(m, pos, chunk)
            pos += chunk
        Loop
    End Function

    Private Sub Done(token As Byte, status As Integer, count As Long)
        w.Write(token)
        w.Write(CUShort(status))
        w.Write(CUShort(0))
        w.Write(count)
    End Sub

    Private Sub ErrorToken(text As String)
        Dim body As New MemoryStream()
        Dim b As New BinaryWriter(body)
        b.Write(50000)
        b.Write(CByte(1))
        b.Write(CByte(16))
        b.Write(CUShort(text.Length))
        b.Write(Encoding.Unicode.GetBytes(text))
        b.Write(BVarChar("SQL Server stand-in"))
        b.Write(BVarChar(""))
        b.Write(1)
        Token(&HAA, body.ToArray())
    End Sub

    Private Sub EnvChange(type As Byte, newValue As Byte(), oldValue As Byte())
        Token(&HE3, {type}.Concat(newValue).Concat(oldValue).ToArray())
    End Sub

    Private Sub Token(type As Byte, body As Byte())
        w.Write(type)
        w.Write(CUShort(body.Length))
        w.Write(body)
    End Sub

    Private Shared Function BVarChar(text As String) As Byte()
        Return {CByte(text.Length)}.Concat(Encoding.Unicode.GetBytes(text)).ToArray()
    End Function
End Class
