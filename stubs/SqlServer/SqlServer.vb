' Stand-in for SQL Server, which can't be had on these machines. It listens on 127.0.0.1 and
' speaks the part of TDS that Mono's SqlClient uses (pre-login without encryption, a SQL login,
' SQL batches and sp_executesql calls), and hands every statement to SQLite: the database file
' is attached as dbo, so [dbo].[X], dbo.X and X all name the same table. A new database file
' gets the schema script INVOICE.sql.
' Usage: SqlServer [port (1433)] [database file (INVOICE.db)] [schema script]
Imports System.Globalization
Imports System.Net
Imports System.Net.Sockets
Imports System.Text.RegularExpressions
Imports System.Threading
Imports Microsoft.Data.Sqlite

Module SqlServer

    Private ReadOnly database As New SqliteConnection("Data Source=:memory:")
    Private ReadOnly ansi As Encoding = GetAnsi()
    Private ReadOnly collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
    Private Const PacketSize As Integer = 4096

    Sub Main(args As String())
        Dim port As Integer = If(args.Length > 0, Integer.Parse(args(0)), 1433)
        Dim file As String = If(args.Length > 1, args(1), "INVOICE.db")
        Dim schema As String = If(args.Length > 2, args(2), Path.Combine(AppContext.BaseDirectory, "INVOICE.sql"))
        Dim isNew As Boolean = Not IO.File.Exists(file)
        database.Open()
        Using attach As SqliteCommand = database.CreateCommand()
            attach.CommandText = "ATTACH DATABASE @file AS dbo"
            attach.Parameters.AddWithValue("@file", file)
            attach.ExecuteNonQuery()
            If isNew Then
                attach.CommandText = IO.File.ReadAllText(schema)
                attach.ExecuteNonQuery()
            End If
        End Using
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:" & port & ", database " & Path.GetFullPath(file))
        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            Dim worker As New Thread(Sub() Serve(client)) With {.IsBackground = True}
            worker.Start()
        Loop
    End Sub

    Private Function GetAnsi() As Encoding
        Encoding.RegisterProvider(CodePagesEncodingProvider.Instance)
        Return Encoding.GetEncoding(1252)
    End Function

    ' One client connection: a message in, a reply out, until the client goes away.
    Private Sub Serve(client As TcpClient)
        Try
            Using client
                Dim stream As NetworkStream = client.GetStream()
                Do
                    Dim type As Byte
                    Dim message As Byte() = ReadMessage(stream, type)
                    If message Is Nothing Then Exit Do
                    Dim reply As New Reply()
                    Try
                        Select Case type
                            Case &H12 : PreLogin(reply)
                            Case &H10 : Login(reply)
                            Case &H1 : Batch(message, reply)
                            Case &H3 : Rpc(message, reply)
                            ' An attention is only acknowledged: each request is answered in full
                            ' before the next is read, so nothing is cancelled. SQL Server instead
                            ' stops the running batch.
                            Case &H6 : reply.Done(&HFD, &H20, 0, 0)
                            Case Else : Throw New NotSupportedException("Unsupported TDS message type " & type & ".")
                        End Select
                    Catch ex As Exception
                        reply = New Reply()
                        reply.SqlError(ex.Message)
                        reply.Done(&HFD, &H2, 0, 0)
                    End Try
                    reply.Send(stream)
                Loop
            End Using
        Catch ex As Exception
            Console.WriteLine("client dropped: " & ex.Message)
        End Try
    End Sub

    Private Function ReadMessage(stream As Stream, ByRef type As Byte) As Byte()
        Dim message As New MemoryStream()
        Dim header(7) As Byte
        Do
            If Not ReadFully(stream, header) Then Return Nothing
            type = header(0)
            Dim body((header(2) * 256 + header(3)) - 9) As Byte
            If Not ReadFully(stream, body) Then Return Nothing
            message.Write(body, 0, body.Length)
        Loop Until (header(1) And 1) = 1
        Return message.ToArray()
    End Function

    Private Function ReadFully(stream As Stream, buffer As Byte()) As Boolean
        Dim read As Integer = 0
        While read < buffer.Length
            Dim n As Integer = stream.Read(buffer, read, buffer.Length - read)
            If n = 0 Then Return False
            read += n
        End While
        Return True
    End Function

    Private Sub PreLogin(reply As Reply)
        ' VERSION, ENCRYPTION (not supported), INSTOPT, THREADID, MARS (off).
        Dim options As Byte()() = {New Byte() {15, 0, 7, 208, 0, 0}, New Byte() {2}, New Byte() {0}, New Byte() {0, 0, 0, 0}, New Byte() {0}}
        Dim offset As Integer = options.Length * 5 + 1
        For i As Integer = 0 To options.Length - 1
            reply.W.Write(CByte(i))
            reply.W.Write(CByte(offset >> 8)) : reply.W.Write(CByte(offset And 255))
            reply.W.Write(CByte(0)) : reply.W.Write(CByte(options(i).Length))
            offset += options(i).Length
        Next
        reply.W.Write(CByte(&HFF))
        For Each data As Byte() In options
            reply.W.Write(data)
        Next
    End Sub

    ''' <summary>
    ''' The login message is never read. Any user name and password is accepted, the database is
    ''' always INVOICE and the packet size always PacketSize, whereas SQL Server checks the login
    ''' and honours the requested database and packet size.
    ''' </summary>
    Private Sub Login(reply As Reply)
        reply.EnvChange(1, "INVOICE", "master")
        reply.W.Write(CByte(&HE3)) : reply.W.Write(CShort(3 + collation.Length)) : reply.W.Write(CByte(7))
        reply.W.Write(CByte(collation.Length)) : reply.W.Write(collation) : reply.W.Write(CByte(0))
        Dim program As Byte() = Encoding.Unicode.GetBytes("Microsoft SQL Server")
        reply.W.Write(CByte(&HAD)) : reply.W.Write(CShort(1 + 4 + 1 + program.Length + 4))
        reply.W.Write(New Byte() {1, &H74, 0, 0, 4})
        reply.W.Write(CByte(program.Length \ 2)) : reply.W.Write(program)
        reply.W.Write(New Byte() {15, 0, 7, 208})
        reply.EnvChange(4, PacketSize.ToString(), PacketSize.ToString())
        reply.Done(&HFD, 0, 0, 0)
    End Sub

    Private Sub Batch(message As Byte(), reply As Reply)
        Dim skip As Integer = BitConverter.ToInt32(message, 0)
        Dim sql As String = Encoding.Unicode.GetString(message, skip, message.Length - skip)
        Execute(sql, New List(Of SqliteParameter)(), reply, &HFD)
    End Sub

    Private Sub Rpc(message As Byte(), reply As Reply)
        Dim r As New BinaryReader(New MemoryStream(message))
        r.ReadBytes(r.ReadInt32() - 4)
        Dim nameLength As Integer = r.ReadUInt16()
        Dim procedure As String = If(nameLength = &HFFFF, "#" & r.ReadUInt16(), Encoding.Unicode.GetString(r.ReadBytes(nameLength * 2)))
        r.ReadUInt16()
        If procedure <> "#10" AndAlso procedure.ToLowerInvariant() <> "sp_executesql" Then
            reply.SqlError("Only sp_executesql is supported, not " & procedure & ".")
            reply.Done(&HFE, &H2, 0, 0)
            Return
        End If
        Dim values As New List(Of SqliteParameter)
        While r.BaseStream.Position < r.BaseStream.Length
            Dim name As String = Encoding.Unicode.GetString(r.ReadBytes(r.ReadByte() * 2))
            r.ReadByte()
            values.Add(New SqliteParameter(name, ReadValue(r)))
        End While
        ' The declaration list in the second parameter is skipped, so values are bound as they
        ' arrived, not checked or converted against the declared types as SQL Server does. Output
        ' parameters are never sent back.
        Execute(CStr(values(0).Value), values.Skip(2).ToList(), reply, &HFF)
        reply.W.Write(CByte(&H79)) : reply.W.Write(0)
        reply.Done(&HFE, If(reply.Failed, &H2, 0), 0, 0)
    End Sub

    ' Reads one RPC parameter's TYPE_INFO and value, as a value SQLite can bind.
    Private Function ReadValue(r As BinaryReader) As Object
        Dim type As Byte = r.ReadByte()
        Select Case type
            Case &H26, &H68, &H6D ' INTN, BITN, FLTN
                r.ReadByte()
                Dim bytes As Byte() = r.ReadBytes(r.ReadByte())
                If bytes.Length = 0 Then Return DBNull.Value
                If type = &H6D Then Return If(bytes.Length = 4, CDbl(BitConverter.ToSingle(bytes, 0)), BitConverter.ToDouble(bytes, 0))
                Select Case bytes.Length
                    Case 1 : Return CLng(bytes(0))
                    Case 2 : Return CLng(BitConverter.ToInt16(bytes, 0))
                    Case 4 : Return CLng(BitConverter.ToInt32(bytes, 0))
                    Case Else : Return BitConverter.ToInt64(bytes, 0)
                End Select
            Case &H6A, &H6C ' DECIMALN, NUMERICN
                r.ReadByte() : r.ReadByte()
                Dim scale As Byte = r.ReadByte()
                Dim length As Integer = r.ReadByte()
                If length = 0 Then Return DBNull.Value
                Dim positive As Boolean = r.ReadByte() = 1
                Dim magnitude(15) As Byte
                r.ReadBytes(length - 1).CopyTo(magnitude, 0)
                Return CDbl(New Decimal(BitConverter.ToInt32(magnitude, 0), BitConverter.ToInt32(magnitude, 4), BitConverter.ToInt32(magnitude, 8), Not positive, scale))
            Case &H28 ' DATEN
                If r.ReadByte() = 0 Then Return DBNull.Value
                Return DateText(Date.MinValue.AddDays(ReadDays(r)))
            Case &H6F ' DATETIMEN
                r.ReadByte()
                Select Case r.ReadByte()
                    Case 0 : Return DBNull.Value
                    Case 4 : Return DateText(New Date(1900, 1, 1).AddDays(r.ReadUInt16()).AddMinutes(r.ReadUInt16()))
                    Case Else : Return DateText(New Date(1900, 1, 1).AddDays(r.ReadInt32()).AddMilliseconds(r.ReadUInt32() * 10 / 3))
                End Select
            Case &H2A ' DATETIME2N
                Dim scale As Integer = r.ReadByte()
                Dim length As Integer = r.ReadByte()
                If length = 0 Then Return DBNull.Value
                Dim time(7) As Byte
                r.ReadBytes(length - 3).CopyTo(time, 0)
                Return DateText(Date.MinValue.AddDays(ReadDays(r)).AddTicks(CLng(BitConverter.ToInt64(time, 0) * 10 ^ (7 - scale))))
            Case &HA7, &HAF, &HE7, &HEF, &HA5, &HAD ' varchar, char, nvarchar, nchar, varbinary, binary
                Dim maxLength As Integer = r.ReadUInt16()
                If type <> &HA5 AndAlso type <> &HAD Then r.ReadBytes(5)
                Dim bytes As Byte()
                If maxLength = &HFFFF Then
                    bytes = ReadPlp(r)
                Else
                    Dim length As Integer = r.ReadUInt16()
                    bytes = If(length = &HFFFF, Nothing, r.ReadBytes(length))
                End If
                If bytes Is Nothing Then Return DBNull.Value
                If type = &HA5 OrElse type = &HAD Then Return bytes
                Return If(type = &HE7 OrElse type = &HEF, Encoding.Unicode, ansi).GetString(bytes)
            Case &H22, &H23, &H63 ' IMAGE, TEXT, NTEXT
                r.ReadInt32()
                If type <> &H22 Then r.ReadBytes(5)
                Dim length As UInteger = r.ReadUInt32()
                If length = UInteger.MaxValue Then Return DBNull.Value
                Dim bytes As Byte() = r.ReadBytes(CInt(length))
                If type = &H22 Then Return bytes
                Return If(type = &H63, Encoding.Unicode, ansi).GetString(bytes)
            Case Else
                Throw New NotSupportedException("Unsupported parameter type 0x" & type.ToString("X2") & ".")
        End Select
    End Function

    Private Function ReadDays(r As BinaryReader) As Integer
        Dim b As Byte() = r.ReadBytes(3)
        Return CInt(b(0)) Or (CInt(b(1)) << 8) Or (CInt(b(2)) << 16)
    End Function

    Private Function DateText(value As Date) As String
        Return value.ToString(If(value.TimeOfDay = TimeSpan.Zero, "yyyy-MM-dd", "yyyy-MM-dd HH:mm:ss.fff"), CultureInfo.InvariantCulture)
    End Function

    Private Function ReadPlp(r As BinaryReader) As Byte()
        If r.ReadUInt64() = ULong.MaxValue Then Return Nothing
        Dim data As New MemoryStream()
        Do
            Dim chunk As Integer = r.ReadInt32()
            If chunk = 0 Then Return data.ToArray()
            data.Write(r.ReadBytes(chunk), 0, chunk)
        Loop
    End Function

    ' Runs each statement of the text in turn and writes its rows and DONE token; the first
    ' failing statement ends the request with its error.
    Private Sub Execute(sql As String, parameters As List(Of SqliteParameter), reply As Reply, doneToken As Byte)
        Dim statements As List(Of String) = SplitStatements(sql)
        ' All connections share one SQLite connection and run one request at a time. A long query
        ' blocks every other client, and a transaction begun by one client spans all of them,
        ' while SQL Server keeps sessions apart.
        SyncLock database
            For i As Integer = 0 To statements.Count - 1
                Dim more As Integer = If(i < statements.Count - 1 OrElse doneToken <> &HFD, 1, 0)
                Try
                    Using command As SqliteCommand = database.CreateCommand()
                        command.CommandText = statements(i)
                        For Each p As SqliteParameter In parameters
                            If Regex.IsMatch(statements(i), Regex.Escape(p.ParameterName) & "\b", RegexOptions.IgnoreCase) Then
                                command.Parameters.Add(New SqliteParameter(p.ParameterName, p.Value))
                            End If
                        Next
                        Using rows As SqliteDataReader = command.ExecuteReader()
                            If rows.FieldCount > 0 Then
                                Dim count As Integer = reply.Rows(rows)
                                reply.Done(doneToken, more Or &H10, &HC1, count)
                            Else
                                Dim verb As String = Regex.Match(statements(i), "^\s*(\w+)").Groups(1).Value.ToUpperInvariant()
                                Dim verbIndex As Integer = Array.IndexOf({"SELECT", "", "INSERT", "DELETE", "UPDATE"}, verb)
                                reply.Done(doneToken, more Or If(verbIndex > 0, &H10, 0), If(verbIndex > 0, &HC1 + verbIndex, 0), Math.Max(0, rows.RecordsAffected))
                            End If
                        End Using
                    End Using
                Catch ex As Exception
                    reply.SqlError(ex.Message)
                    reply.Done(doneToken, more Or &H2, 0, 0)
                    Exit For
                End Try
            Next
        End SyncLock
    End Sub

    ' Splits T-SQL text at the semicolons that stand outside quotes, brackets and comments.
    Private Function SplitStatements(sql As String) As List(Of String)
        Dim statements As New List(Of String)
        Dim pieces As MatchCollection = Regex.Matches(sql, "'(?:[^']|'')*'|""[^""]*""|\[[^\]]*\]|--[^\n]*|/\*.*?\*/|;|[^'""\[;/-]+|.", RegexOptions.Singleline)
        Dim current As New StringBuilder()
        For Each piece As Match In pieces
            If piece.Value = ";" Then
                statements.Add(current.ToString()) : current.Clear()
            Else
                current.Append(piece.Value)
            End If
        Next
        statements.Add(current.ToString())
        Return statements.Where(Function(s) s.Trim() <> "").ToList()
    End Function

    ' The tokens of one reply, sent as TDS packets of at most PacketSize bytes.
    Private Class Reply
        Private ReadOnly buffer As New MemoryStream()
        Public ReadOnly W As New BinaryWriter(buffer, Encoding.Unicode)
        Public Failed As Boolean

        Public Sub Send(stream As Stream)
            Dim data As Byte() = buffer.ToArray()
            Dim offset As Integer = 0
            Dim packet As Byte = 1
            Do
                Dim size As Integer = Math.Min(PacketSize - 8, data.Length - offset)
                Dim last As Boolean = offset + size = data.Length
                ' The session id bytes of the header are always 0, whereas SQL Server puts the
                ' session's own id there.
                Dim header As Byte() = {4, If(last, CByte(1), CByte(0)), CByte((size + 8) >> 8), CByte((size + 8) And 255), 0, 0, packet, 0}
                stream.Write(header, 0, 8)
                stream.Write(data, offset, size)
                offset += size
                packet = CByte((packet + 1) And 255)
                If last Then Exit Do
            Loop
            stream.Flush()
        End Sub

        Public Sub BVarChar(text As String)
            W.Write(CByte(text.Length)) : W.Write(Encoding.Unicode.GetBytes(text))
        End Sub

        Public Sub EnvChange(type As Byte, newValue As String, oldValue As String)
            W.Write(CByte(&HE3)) : W.Write(CShort(3 + 2 * (newValue.Length + oldValue.Length))) : W.Write(type)
            BVarChar(newValue) : BVarChar(oldValue)
        End Sub

        Public Sub Done(token As Byte, status As Integer, command As Integer, count As Long)
            W.Write(token) : W.Write(CShort(status)) : W.Write(CShort(command)) : W.Write(count)
        End Sub

        Public Sub SqlError(message As String)
            Failed = True
            Dim text As Byte() = Encoding.Unicode.GetBytes(message)
            W.Write(CByte(&HAA)) : W.Write(CShort(4 + 1 + 1 + 2 + text.Length + 1 + 1 + 4))
            ' Every failure carries the same error number, state and severity, whatever went
            ' wrong. SQL Server reports each error's own number and severity.
            W.Write(50000) : W.Write(CByte(1)) : W.Write(CByte(16))
            W.Write(CShort(message.Length)) : W.Write(text)
            W.Write(CByte(0)) : W.Write(CByte(0)) : W.Write(1)
        End Sub

        ' COLMETADATA and one ROW per row, each column typed from its declared SQL type (or, for
        ' an expression, from its values); returns the row count.
        Public Function Rows(reader As SqliteDataReader) As Integer
            Dim declared(reader.FieldCount - 1) As String
            For c As Integer = 0 To reader.FieldCount - 1
                Try
                    declared(c) = reader.GetDataTypeName(c)
                Catch ex As InvalidOperationException
                    declared(c) = ""
                End Try
            Next
            Dim table As New List(Of Object())
            While reader.Read()
                Dim values(reader.FieldCount - 1) As Object
                reader.GetValues(values)
                table.Add(values)
            End While
            Dim kinds(reader.FieldCount - 1) As String
            Dim scales(reader.FieldCount - 1) As Integer
            W.Write(CByte(&H81)) : W.Write(CShort(reader.FieldCount))
            For c As Integer = 0 To reader.FieldCount - 1
                Dim column As Integer = c
                Dim values As List(Of Object) = table.Select(Function(row) row(column)).Where(Function(v) Not TypeOf v Is DBNull).ToList()
                kinds(c) = Kind(declared(c), values)
                W.Write(0) : W.Write(CShort(1))
                ' All text goes out as nvarchar(max), binary as varbinary(max) and every decimal
                ' with one fixed precision. SQL Server reports the declared types and lengths.
                Select Case kinds(c)
                    Case "INT", "BIGINT" : W.Write(New Byte() {&H26, If(kinds(c) = "INT", 4, 8)})
                    Case "FLOAT" : W.Write(New Byte() {&H6D, 8})
                    Case "DATE" : W.Write(CByte(&H28))
                    Case "DATETIME" : W.Write(New Byte() {&H6F, 8})
                    Case "BINARY" : W.Write(CByte(&HA5)) : W.Write(CUShort(&HFFFF))
                    Case "DECIMAL"
                        Dim declaredScale As Match = Regex.Match(declared(c), ",\s*(\d+)")
                        scales(c) = If(declaredScale.Success, CInt(declaredScale.Groups(1).Value), 0)
                        For Each v As Object In values
                            scales(c) = Math.Max(scales(c), (Decimal.GetBits(Convert.ToDecimal(v, CultureInfo.InvariantCulture))(3) >> 16) And 255)
                        Next
                        W.Write(New Byte() {&H6A, 17, 38, CByte(scales(c))})
                    Case Else : W.Write(CByte(&HE7)) : W.Write(CUShort(&HFFFF)) : W.Write(collation)
                End Select
                BVarChar(reader.GetName(c))
            Next
            For Each row As Object() In table
                W.Write(CByte(&HD1))
                For c As Integer = 0 To row.Length - 1
                    Value(kinds(c), scales(c), row(c))
                Next
            Next
            Return table.Count
        End Function

        Private Shared Function Kind(declared As String, values As List(Of Object)) As String
            Dim type As String = Regex.Match(declared.ToUpperInvariant(), "^\w*").Value
            Select Case type
                Case "INT", "SMALLINT", "TINYINT", "BIT" : Return "INT"
                Case "BIGINT" : Return "BIGINT"
                Case "DECIMAL", "NUMERIC", "MONEY", "SMALLMONEY" : Return "DECIMAL"
                Case "FLOAT", "DOUBLE" : Return "FLOAT"
                Case "DATE" : Return "DATE"
                Case "DATETIME", "DATETIME2", "SMALLDATETIME" : Return "DATETIME"
                Case "IMAGE", "VARBINARY", "BINARY" : Return "BINARY"
                Case "VARCHAR", "NVARCHAR", "CHAR", "NCHAR", "NTEXT" : Return "STRING"
            End Select
            ' No declared type (an expression) or SQLite's own storage class: go by the values.
            If values.Count = 0 Then Return If(type = "TEXT", "STRING", "INT")
            ' An expression's column type is guessed from the values it returned: an empty result
            ' gives INT, and integers outside Integer's range give BIGINT. SQL Server derives the
            ' type from the operands.
            If values.All(Function(v) TypeOf v Is Long) Then Return If(values.All(Function(v) CLng(v) >= Integer.MinValue AndAlso CLng(v) <= Integer.MaxValue), "INT", "BIGINT")
            If values.All(Function(v) TypeOf v Is Long OrElse TypeOf v Is Double) Then Return "FLOAT"
            If values.All(Function(v) TypeOf v Is Byte()) Then Return "BINARY"
            Return "STRING"
        End Function

        Private Sub Value(kind As String, scale As Integer, v As Object)
            Dim isNull As Boolean = TypeOf v Is DBNull
            Dim culture As CultureInfo = CultureInfo.InvariantCulture
            Select Case kind
                Case "INT", "BIGINT", "FLOAT"
                    If isNull Then W.Write(CByte(0)) : Return
                    If kind = "INT" Then
                        W.Write(CByte(4)) : W.Write(Convert.ToInt32(v, culture))
                    ElseIf kind = "BIGINT" Then
                        W.Write(CByte(8)) : W.Write(Convert.ToInt64(v, culture))
                    Else
                        W.Write(CByte(8)) : W.Write(Convert.ToDouble(v, culture))
                    End If
                Case "DECIMAL"
                    If isNull Then W.Write(CByte(0)) : Return
                    Dim number As Decimal = Convert.ToDecimal(v, culture)
                    Dim bits As Integer() = Decimal.GetBits(Decimal.Truncate(Math.Abs(Math.Round(number, scale, MidpointRounding.AwayFromZero)) * CDec(10 ^ scale)))
                    W.Write(CByte(17)) : W.Write(If(number < 0, CByte(0), CByte(1)))
                    W.Write(bits(0)) : W.Write(bits(1)) : W.Write(bits(2)) : W.Write(0)
                Case "DATE", "DATETIME"
                    If isNull Then W.Write(CByte(0)) : Return
                    Dim moment As Date = If(TypeOf v Is String, Date.Parse(CStr(v), culture), Convert.ToDateTime(v, culture))
                    If kind = "DATE" Then
                        Dim days As Integer = CInt((moment.Date - Date.MinValue).TotalDays)
                        W.Write(New Byte() {3, CByte(days And 255), CByte((days >> 8) And 255), CByte(days >> 16)})
                    Else
                        W.Write(CByte(8)) : W.Write(CInt((moment.Date - New Date(1900, 1, 1)).TotalDays))
                        W.Write(CUInt(moment.TimeOfDay.TotalMilliseconds * 3 / 10))
                    End If
                Case Else
                    If isNull Then W.Write(ULong.MaxValue) : Return
                    Dim bytes As Byte() = If(kind = "BINARY", CType(v, Byte()), Encoding.Unicode.GetBytes(Convert.ToString(v, culture)))
                    W.Write(CULng(bytes.Length))
                    If bytes.Length > 0 Then W.Write(bytes.Length) : W.Write(bytes)
                    W.Write(0)
            End Select
        End Sub
    End Class
End Module
