' Stand-in for Microsoft SQL Server, for development and tests only: not a product.
' It speaks the part of TDS that System.Data.SqlClient uses (pre-login without encryption, login,
' SQL batches, RPC sp_executesql) and hands every statement to SQLite through Microsoft.Data.Sqlite.
' Any login is accepted: sign-in is not rebuilt. Only the T-SQL that SQLite lacks is translated.

Public Module StandIn

    Private Const PacketSize As Integer = 4096

    Private Const ServerName As String = "SQL Server stand-in"

    ''' <summary>
    ''' Every connection shares this one in-memory SQLite database, so data starts from the schema
    ''' files and is lost when the process ends, unlike SQL Server, which keeps each database on
    ''' disk.
    ''' </summary>
    Private ReadOnly Database As New SqliteConnection("Data Source=:memory:")

    ' Collation of ENVCHANGE and of every string column: LCID 0x0409, case-insensitive.
    Private ReadOnly Collation As Byte() = {9, 4, &HD0, 0, &H34}

    Private ReadOnly PreloginReply As Byte() = {0, 0, 16, 0, 6, 1, 0, 22, 0, 1, 2, 0, 23, 0, 1, &HFF, 15, 0, 7, &HD0, 0, 0, 2, 0}

    Private ReadOnly CurrentCommands As New Dictionary(Of String, UShort)(StringComparer.OrdinalIgnoreCase) From {
        {"INSERT", &HC3}, {"DELETE", &HC4}, {"UPDATE", &HC5}}

    Public Sub Main(args As String())
        Dim port As Integer = 1433
        Dim number As Integer
        Dim schemaFiles As New List(Of String)
        For Each arg In args
            If Integer.TryParse(arg, number) Then port = number Else schemaFiles.Add(arg)
        Next
        Start(port, schemaFiles.ToArray())
        Console.WriteLine("SQL Server stand-in listening on localhost:" & port)
        Thread.Sleep(Timeout.Infinite)
    End Sub

    ''' <summary>Runs the schema files in a new in-memory database, then serves TDS on localhost:port in the background.</summary>
    Public Sub Start(port As Integer, schemaFiles As String())
        Database.Open()
        ' NOCASE (see Translate) ignores the case of every letter, not only of ASCII ones, as SQL Server does.
        Database.CreateCollation("NOCASE", Function(x, y) String.Compare(x, y, CultureInfo.InvariantCulture, CompareOptions.IgnoreCase))
        For Each schemaFile In schemaFiles
            For Each statement In Statements(File.ReadAllText(schemaFile))
                Using command As New SqliteCommand(Translate(statement), Database)
                    command.ExecuteNonQuery()
                End Using
            Next
        Next
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Dim acceptor As New Thread(
            Sub()
                Do
                    Dim client = listener.AcceptTcpClient()
                    Dim session As New Thread(Sub() Serve(client)) With {.IsBackground = True}
                    session.Start()
                Loop
            End Sub) With {.IsBackground = True}
        acceptor.Start()
    End Sub

    Private Sub Serve(client As TcpClient)
        Using client
            Dim stream = client.GetStream()
            Try
                Do
                    Dim type As Byte
                    Dim message = ReadMessage(stream, type)
                    Select Case type
                        Case &H12
                            Send(stream, PreloginReply)
                        Case &H10
                            Send(stream, LoginReply())
                        ' Only pre-login, login, SQL batch and RPC messages get a reply; any other
                        ' type, such as an attention to cancel a request, is read and ignored,
                        ' whereas SQL Server answers it.
                        Case &H1, &H3
                            Send(stream, Execute(type, message))
                    End Select
                Loop
            Catch ex As IOException
            End Try
        End Using
    End Sub

    Private Function ReadMessage(stream As Stream, ByRef type As Byte) As Byte()
        Dim message As New MemoryStream()
        Dim header(7) As Byte
        Do
            stream.ReadExactly(header, 0, header.Length)
            type = header(0)
            Dim payload(header(2) * 256 + header(3) - 9) As Byte
            stream.ReadExactly(payload, 0, payload.Length)
            message.Write(payload, 0, payload.Length)
        Loop Until (header(1) And 1) = 1
        Return message.ToArray()
    End Function

    Private Sub Send(stream As Stream, payload As Byte())
        Dim offset As Integer = 0
        Dim packetId As Integer = 1
        Do
            Dim size = Math.Min(PacketSize - 8, payload.Length - offset)
            Dim status As Byte = If(offset + size = payload.Length, 1, 0)
            Dim header As Byte() = {4, status, CByte((size + 8) >> 8), CByte((size + 8) And 255), 0, 0, CByte(packetId And 255), 0}
            stream.Write(header, 0, header.Length)
            stream.Write(payload, offset, size)
            offset += size
            packetId += 1
        Loop Until offset = payload.Length
    End Sub

    Private Function LoginReply() As Byte()
        Dim reply As New BinaryWriter(New MemoryStream())
        reply.Write(New Byte() {&HE3, 8, 0, 7, 5})
        reply.Write(Collation)
        reply.Write(CByte(0))
        reply.Write(CByte(&HAD))
        reply.Write(CUShort(1 + 4 + 1 + ServerName.Length * 2 + 4))
        reply.Write(New Byte() {1, &H74, 0, 0, 4})
        WriteText(reply, ServerName, 1)
        reply.Write(New Byte() {15, 0, 7, &HD0})
        WriteDone(reply, &HFD, 0, 0, 0)
        Return ToArray(reply)
    End Function

    ' A SQL batch (type 1) or an RPC of sp_executesql (type 3): statement, declarations, then the named parameters.
    Private Function Execute(type As Byte, message As Byte()) As Byte()
        Dim reply As New BinaryWriter(New MemoryStream())
        Dim request As New BinaryReader(New MemoryStream(message))
        request.BaseStream.Position = request.ReadInt32()
        Try
            If type = &H1 Then
                If Not Run(reply, Encoding.Unicode.GetString(request.ReadBytes(message.Length)), New Dictionary(Of String, Object), &HFD) Then
                    WriteDone(reply, &HFD, 0, 0, 0)
                End If
                Return ToArray(reply)
            End If
            request.ReadBytes(6) ' FFFF, procedure ID 10 (sp_executesql), option flags
            Dim sql As String = Nothing
            Dim parameters As New Dictionary(Of String, Object)
            Dim index As Integer = 0
            Do While request.BaseStream.Position < message.Length
                Dim name = Encoding.Unicode.GetString(request.ReadBytes(request.ReadByte() * 2))
                request.ReadByte()
                Dim value = ReadValue(request)
                If index = 0 Then
                    sql = CStr(value)
                ElseIf index > 1 Then
                    parameters(name) = If(value, DBNull.Value)
                End If
                index += 1
            Loop
            If Not Run(reply, sql, parameters, &HFF) Then
                reply.Write(New Byte() {&H79, 0, 0, 0, 0})
                WriteDone(reply, &HFE, 0, &HE0, 0)
            End If
        Catch ex As Exception
            WriteError(reply, ex.Message)
        End Try
        Return ToArray(reply)
    End Function

    Private Function ReadValue(request As BinaryReader) As Object
        Dim type = request.ReadByte()
        Select Case type
            Case &H26
                request.ReadByte()
                Return If(request.ReadByte() = 0, Nothing, CObj(request.ReadInt32()))
            Case &HE7
                Dim maxLength = request.ReadUInt16()
                request.ReadBytes(5)
                If maxLength <> &HFFFF Then
                    Dim length = request.ReadUInt16()
                    Return If(length = &HFFFF, Nothing, Encoding.Unicode.GetString(request.ReadBytes(length)))
                End If
                If request.ReadUInt64() = ULong.MaxValue Then Return Nothing
                Dim text As New MemoryStream()
                Do
                    Dim chunk = request.ReadInt32()
                    If chunk = 0 Then Exit Do
                    text.Write(request.ReadBytes(chunk), 0, chunk)
                Loop
                Return Encoding.Unicode.GetString(text.ToArray())
            Case &H63
                request.ReadBytes(9)
                Dim length = request.ReadInt32()
                Return If(length = -1, Nothing, Encoding.Unicode.GetString(request.ReadBytes(length)))
        End Select
        ' Only 4-byte int, nvarchar and ntext parameters are read; any other type makes the
        ' request fail with this error, while SQL Server accepts every parameter type SqlClient
        ' sends.
        Throw New NotSupportedException("SQL Server stand-in: parameter type 0x" & type.ToString("X2") & " is not supported")
    End Function

    ' Runs each statement in SQLite and writes its rows and count; on an error writes it and returns True.
    Private Function Run(reply As BinaryWriter, sql As String, parameters As Dictionary(Of String, Object), done As Byte) As Boolean
        ' Requests from all sessions run one after another under this lock, whereas SQL Server
        ' runs sessions side by side.
        SyncLock Database
            Try
                For Each statement In Statements(sql)
                    Using command As New SqliteCommand(Translate(statement), Database)
                        For Each parameter In parameters
                            command.Parameters.AddWithValue(parameter.Key, parameter.Value)
                        Next
                        Using reader = command.ExecuteReader()
                            Dim verb = Regex.Match(statement, "^\s*(\w+)").Groups(1).Value
                            Dim currentCommand As UShort = 0
                            If reader.FieldCount > 0 Then
                                WriteRows(reply, reader, done)
                            ElseIf CurrentCommands.TryGetValue(verb, currentCommand) Then
                                WriteDone(reply, done, &H11, currentCommand, reader.RecordsAffected)
                            Else
                                WriteDone(reply, done, 1, 0, 0)
                            End If
                        End Using
                    End Using
                Next
                Return False
            Catch ex As Exception
                WriteError(reply, ex.Message)
                Return True
            End Try
        End SyncLock
    End Function

    Private Sub WriteRows(reply As BinaryWriter, reader As SqliteDataReader, done As Byte)
        ' A column goes out as a 4-byte int when its SQLite type name contains INT and as
        ' nvarchar(max) text otherwise, whatever type it was declared with, while SQL Server
        ' reports each column's own type.
        Dim integers = Enumerable.Range(0, reader.FieldCount).Select(Function(i) reader.GetDataTypeName(i).Contains("INT", StringComparison.OrdinalIgnoreCase)).ToArray()
        Dim rows As New List(Of Object())
        Do While reader.Read()
            Dim values(reader.FieldCount - 1) As Object
            reader.GetValues(values)
            rows.Add(values)
        Loop
        reply.Write(CByte(&H81))
        reply.Write(CUShort(reader.FieldCount))
        For i As Integer = 0 To reader.FieldCount - 1
            reply.Write(0UI)
            reply.Write(CUShort(9))
            If integers(i) Then
                reply.Write(New Byte() {&H26, 4})
            Else
                reply.Write(New Byte() {&HE7, &HFF, &HFF})
                reply.Write(Collation)
            End If
            WriteText(reply, reader.GetName(i), 1)
        Next
        For Each row In rows
            reply.Write(CByte(&HD1))
            For i As Integer = 0 To row.Length - 1
                If integers(i) Then
                    If row(i) Is DBNull.Value Then
                        reply.Write(CByte(0))
                    Else
                        reply.Write(CByte(4))
                        reply.Write(CInt(row(i)))
                    End If
                ElseIf row(i) Is DBNull.Value Then
                    reply.Write(ULong.MaxValue)
                Else
                    Dim bytes = Encoding.Unicode.GetBytes(Convert.ToString(row(i), CultureInfo.InvariantCulture))
                    reply.Write(CULng(bytes.Length))
                    If bytes.Length > 0 Then
                        reply.Write(bytes.Length)
                        reply.Write(bytes)
                    End If
                    reply.Write(0)
                End If
            Next
        Next
        WriteDone(reply, done, &H11, &HC1, rows.Count)
    End Sub

    ' Splits a batch at the semicolons that stand outside quotes, brackets and line comments.
    Private Iterator Function Statements(sql As String) As IEnumerable(Of String)
        Dim start As Integer = 0
        Dim i As Integer = 0
        Do While i < sql.Length
            Dim closing As String = Nothing
            Select Case sql(i)
                Case "'"c, """"c
                    closing = sql(i)
                Case "["c
                    closing = "]"
                Case "-"c
                    If i + 1 < sql.Length AndAlso sql(i + 1) = "-"c Then closing = vbLf
                Case ";"c
                    If sql.Substring(start, i - start).Trim() <> "" Then Yield sql.Substring(start, i - start)
                    start = i + 1
            End Select
            If closing IsNot Nothing Then
                i = sql.IndexOf(closing, i + 1, StringComparison.Ordinal)
                If i < 0 Then i = sql.Length
            End If
            i += 1
        Loop
        If start < sql.Length AndAlso sql.Substring(start).Trim() <> "" Then Yield sql.Substring(start)
    End Function

    ' The T-SQL that SQLite lacks: SCOPE_IDENTITY(), an IDENTITY key, (MAX) sizes; text columns compare ignoring case.
    Private Function Translate(statement As String) As String
        statement = Regex.Replace(statement, "\bSCOPE_IDENTITY\s*\(\s*\)", "last_insert_rowid()", RegexOptions.IgnoreCase)
        If Not Regex.IsMatch(statement, "\bCREATE\s+TABLE\b", RegexOptions.IgnoreCase) Then Return statement
        statement = Regex.Replace(statement, "\bINT\s+IDENTITY\s*\(\s*\d+\s*,\s*\d+\s*\)([^,]*?)\bPRIMARY\s+KEY\b", "INTEGER$1PRIMARY KEY AUTOINCREMENT", RegexOptions.IgnoreCase)
        Return Regex.Replace(statement, "\b(N?VARCHAR|N?CHAR|N?TEXT)\b(\s*\(\s*(MAX|\d+)\s*\))?",
                             Function(m) If(m.Groups(3).Value.Equals("MAX", StringComparison.OrdinalIgnoreCase), m.Groups(1).Value, m.Value) & " COLLATE NOCASE",
                             RegexOptions.IgnoreCase)
    End Function

    ''' <summary>
    ''' Every error goes out as number 50000, state 1, class 16, carrying SQLite's message, unlike
    ''' SQL Server, which gives each kind of error its own number and text.
    ''' </summary>
    Private Sub WriteError(reply As BinaryWriter, message As String)
        reply.Write(CByte(&HAA))
        reply.Write(CUShort(4 + 1 + 1 + 2 + message.Length * 2 + 1 + ServerName.Length * 2 + 1 + 4))
        reply.Write(50000)
        reply.Write(CByte(1))
        reply.Write(CByte(16))
        WriteText(reply, message, 2)
        WriteText(reply, ServerName, 1)
        reply.Write(CByte(0))
        reply.Write(0)
        WriteDone(reply, &HFD, 2, 0, 0)
    End Sub

    Private Sub WriteText(reply As BinaryWriter, text As String, lengthSize As Integer)
        If lengthSize = 1 Then reply.Write(CByte(text.Length)) Else reply.Write(CUShort(text.Length))
        reply.Write(Encoding.Unicode.GetBytes(text))
    End Sub

    Private Sub WriteDone(reply As BinaryWriter, token As Byte, status As UShort, currentCommand As UShort, count As Long)
        reply.Write(token)
        reply.Write(status)
        reply.Write(currentCommand)
        reply.Write(CULng(count))
    End Sub

    Private Function ToArray(reply As BinaryWriter) As Byte()
        Return CType(reply.BaseStream, MemoryStream).ToArray()
    End Function
End Module
