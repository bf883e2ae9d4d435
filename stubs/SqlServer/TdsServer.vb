' A stand-in for SQL Server, for this project's example and tests only: it listens on 127.0.0.1,
' speaks the part of TDS 7.4 that System.Data.SqlClient uses here, and runs every statement on a
' SQLite database. Any SQL login is accepted; there is no encryption.
Public Class TdsServer
    Private Const PacketSize As Integer = 4096
    Private Const SqlBatch As Byte = &H1, Rpc As Byte = &H3, Reply As Byte = &H4, Login7 As Byte = &H10, Prelogin As Byte = &H12
    Private Const IntN As Byte = &H26, BitN As Byte = &H68, NVarChar As Byte = &HE7
    Private Const ColMetadata As Byte = &H81, Row As Byte = &HD1, ReturnStatus As Byte = &H79, ErrorToken As Byte = &HAA
    Private Const LoginAck As Byte = &HAD, EnvChange As Byte = &HE3
    Private Const Done As Byte = &HFD, DoneProc As Byte = &HFE, DoneInProc As Byte = &HFF
    Private Const DoneMore As UShort = &H1, DoneError As UShort = &H2, DoneCount As UShort = &H10
    Private Const ProgramName As String = "SQL Server stand-in"
    Private Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
    Private Shared ReadOnly CurrentCommands As New Dictionary(Of String, UShort)(StringComparer.OrdinalIgnoreCase) From {
        {"SELECT", &HC1}, {"INSERT", &HC3}, {"DELETE", &HC4}, {"UPDATE", &HC5}}

    ''' <summary>Listens on 127.0.0.1 at the port, on the database file; runs the schema script first when the file is new.</summary>
    Public Shared Sub Start(port As Integer, databaseFile As String, schemaScript As String)
        If Not File.Exists(databaseFile) Then
            Using db = Open(databaseFile)
                For Each statement In Statements(File.ReadAllText(schemaScript))
                    Using command As New SqliteCommand(statement, db)
                        command.ExecuteNonQuery()
                    End Using
                Next
            End Using
        End If
        ' Only the loopback address is bound, so unlike SQL Server no other machine can connect.
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Dim acceptor As New Thread(
            Sub()
                Do
                    Dim client = listener.AcceptTcpClient()
                    Dim session As New Thread(Sub() Serve(client, databaseFile)) With {.IsBackground = True}
                    session.Start()
                Loop
            End Sub) With {.IsBackground = True}
        acceptor.Start()
    End Sub

    Private Shared Function Open(databaseFile As String) As SqliteConnection
        Dim db As New SqliteConnection("Data Source=" & databaseFile)
        db.Open()
        Return db
    End Function

    Private Shared Sub Serve(client As TcpClient, databaseFile As String)
        Try
            Using stream = client.GetStream(), db = Open(databaseFile)
                Dim type As Byte, payload As Byte() = Nothing
                Do While ReadMessage(stream, type, payload)
                    Dim answer As New MemoryStream()
                    Dim w As New BinaryWriter(answer)
                    Select Case type
                        Case Prelogin
                            ' VERSION at offset 11 (6 bytes), ENCRYPTION at offset 17 (1 byte): 2, not supported.
                            w.Write(New Byte() {0, 0, 11, 0, 6, 1, 0, 17, 0, 1, &HFF, 15, 0, 0, 1, 0, 0, 2})
                        Case Login7
                            w.Write(EnvChange) : w.Write(CUShort(3 + Collation.Length)) : w.Write(CByte(7))
                            w.Write(CByte(Collation.Length)) : w.Write(Collation) : w.Write(CByte(0))
                            Dim name = Encoding.Unicode.GetBytes(ProgramName)
                            w.Write(LoginAck) : w.Write(CUShort(10 + name.Length)) : w.Write(CByte(1))
                            w.Write(New Byte() {&H74, 0, 0, 4}) : w.Write(CByte(ProgramName.Length)) : w.Write(name)
                            w.Write(New Byte() {15, 0, 0, 1})
                            WriteDone(w, Done, 0, 0, 0)
                        Case SqlBatch
                            Dim headers = BitConverter.ToInt32(payload, 0)
                            Execute(db, Encoding.Unicode.GetString(payload, headers, payload.Length - headers), Nothing, w)
                        Case Rpc
                            ExecuteRpc(db, payload, w)
                    End Select
                    Send(stream, answer.ToArray())
                Loop
            End Using
        Catch e As IOException
            ' The client went away.
        Finally
            client.Dispose()
        End Try
    End Sub

    ' Reads one message, which may span several packets; False at the end of the stream.
    Private Shared Function ReadMessage(stream As Stream, ByRef type As Byte, ByRef payload As Byte()) As Boolean
        Dim message As New MemoryStream()
        Dim header(7) As Byte
        Do
            If stream.ReadAtLeast(header, header.Length, False) < header.Length Then Return False
            Dim body(header(2) * 256 + header(3) - header.Length - 1) As Byte
            stream.ReadExactly(body)
            message.Write(body)
        Loop Until (header(1) And 1) = 1
        type = header(0)
        payload = message.ToArray()
        Return True
    End Function

    Private Shared Sub Send(stream As Stream, data As Byte())
        Dim offset = 0, packetId = 1
        Do
            Dim size = Math.Min(PacketSize - 8, data.Length - offset)
            Dim last = offset + size = data.Length
            stream.Write(New Byte() {Reply, If(last, 1, 0), (size + 8) >> 8, (size + 8) And &HFF, 0, 0, packetId Mod 256, 0})
            stream.Write(data, offset, size)
            offset += size
            packetId += 1
        Loop Until offset = data.Length
    End Sub

    ' An RPC of sp_executesql: @stmt, @params, then the values, named.
    Private Shared Sub ExecuteRpc(db As SqliteConnection, payload As Byte(), w As BinaryWriter)
        Dim r As New BinaryReader(New MemoryStream(payload))
        r.BaseStream.Position = r.ReadInt32()
        Dim nameLength = r.ReadUInt16()
        r.ReadBytes(If(nameLength = &HFFFF, 2, nameLength * 2))
        r.ReadUInt16()
        Dim sql As String = Nothing
        Dim values As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        Dim index = 0
        Do While r.BaseStream.Position < r.BaseStream.Length
            Dim name = Encoding.Unicode.GetString(r.ReadBytes(r.ReadByte() * 2))
            r.ReadByte()
            Dim value = ReadValue(r)
            ' The second RPC parameter, the declaration list, is read and dropped. Values are not
            ' checked against declared types as SQL Server checks them.
            If index = 0 Then sql = CStr(value) Else If index > 1 Then values(name) = value
            index += 1
        Loop
        Execute(db, sql, values, w)
    End Sub

    Private Shared Function ReadValue(r As BinaryReader) As Object
        Dim type = r.ReadByte()
        Select Case type
            Case IntN
                r.ReadByte()
                Return If(r.ReadByte() = 0, DBNull.Value, r.ReadInt32())
            Case BitN
                r.ReadByte()
                Return If(r.ReadByte() = 0, DBNull.Value, r.ReadByte() <> 0)
            Case NVarChar
                Dim maxLength = r.ReadUInt16()
                r.ReadBytes(Collation.Length)
                If maxLength <> &HFFFF Then
                    Dim length = r.ReadUInt16()
                    Return If(length = &HFFFF, DBNull.Value, Encoding.Unicode.GetString(r.ReadBytes(length)))
                End If
                If r.ReadUInt64() = UInt64.MaxValue Then Return DBNull.Value
                Dim text As New MemoryStream()
                Dim chunk = r.ReadInt32()
                Do While chunk > 0
                    text.Write(r.ReadBytes(chunk))
                    chunk = r.ReadInt32()
                Loop
                Return Encoding.Unicode.GetString(text.ToArray())
        End Select
        ' Only intn, bitn and nvarchar parameters are read here. Any other parameter type throws,
        ' where SQL Server accepts it.
        Throw New NotSupportedException("The stand-in does not read TDS type 0x" & type.ToString("X2"))
    End Function

    ' Runs the statements one at a time: a DONE (in an RPC a DONEINPROC) for each, or an ERROR and a DONE with the error bit.
    Private Shared Sub Execute(db As SqliteConnection, sql As String, values As Dictionary(Of String, Object), w As BinaryWriter)
        Dim inProc = values IsNot Nothing
        Dim list = Statements(sql)
        For i = 0 To list.Count - 1
            Dim result As New MemoryStream()
            Dim count As Long
            Try
                count = Run(db, list(i), values, New BinaryWriter(result))
            Catch e As Exception
                Dim message = Encoding.Unicode.GetBytes(e.Message)
                w.Write(ErrorToken) : w.Write(CUShort(14 + message.Length))
                ' Every failure goes out as error 50000, state 1, severity 16 with SQLite's
                ' message, whereas SQL Server gives each kind of error its own number.
                w.Write(50000) : w.Write(CByte(1)) : w.Write(CByte(16))
                w.Write(CUShort(e.Message.Length)) : w.Write(message)
                w.Write(CByte(0)) : w.Write(CByte(0)) : w.Write(1)
                WriteDone(w, If(inProc, DoneProc, Done), DoneError, 0, 0)
                Return
            End Try
            w.Write(result.ToArray())
            Dim curCmd As UShort = 0
            CurrentCommands.TryGetValue(Regex.Match(list(i), "^\w+").Value, curCmd)
            Dim status = If(inProc OrElse i < list.Count - 1, DoneMore, 0US) Or If(curCmd = 0, 0US, DoneCount)
            WriteDone(w, If(inProc, DoneInProc, Done), status, curCmd, count)
        Next
        If inProc Then
            w.Write(ReturnStatus) : w.Write(0)
            WriteDone(w, DoneProc, 0, 0, 0)
        End If
    End Sub

    ' Runs one statement; writes its result set, if it has one; returns its row count.
    Private Shared Function Run(db As SqliteConnection, statement As String, values As Dictionary(Of String, Object), w As BinaryWriter) As Long
        Using command As New SqliteCommand(statement, db)
            For Each name In Regex.Matches(statement, "@\w+").Select(Function(m) m.Value).Distinct()
                Dim value As Object = Nothing
                If values IsNot Nothing AndAlso values.TryGetValue(name, value) Then command.Parameters.AddWithValue(name, value)
            Next
            Using reader = command.ExecuteReader()
                If reader.FieldCount = 0 Then Return reader.RecordsAffected
                Dim types(reader.FieldCount - 1) As Byte
                w.Write(ColMetadata) : w.Write(CUShort(reader.FieldCount))
                For i = 0 To reader.FieldCount - 1
                    Dim declared = reader.GetDataTypeName(i).ToLowerInvariant()
                    ' A column is sent as a 4-byte int if its declared type contains "int", as bit
                    ' if it is exactly "bit", and otherwise as nvarchar. SQL Server sends each
                    ' column's own type, such as datetime or bigint.
                    types(i) = If(declared.Contains("int"), IntN, If(declared = "bit", BitN, NVarChar))
                    w.Write(0) : w.Write(CUShort(1)) : w.Write(types(i))
                    If types(i) = IntN Then w.Write(CByte(4))
                    If types(i) = BitN Then w.Write(CByte(1))
                    If types(i) = NVarChar Then
                        Dim length = Regex.Match(declared, "\((\d+)\)").Groups(1).Value
                        w.Write(CUShort(If(length = "", 8000, CInt(length) * 2))) : w.Write(Collation)
                    End If
                    w.Write(CByte(reader.GetName(i).Length)) : w.Write(Encoding.Unicode.GetBytes(reader.GetName(i)))
                Next
                Dim rows = 0
                Do While reader.Read()
                    w.Write(Row)
                    For i = 0 To reader.FieldCount - 1
                        If reader.IsDBNull(i) Then
                            If types(i) = NVarChar Then w.Write(UShort.MaxValue) Else w.Write(CByte(0))
                        ElseIf types(i) = IntN Then
                            w.Write(CByte(4)) : w.Write(CInt(reader.GetInt64(i)))
                        ElseIf types(i) = BitN Then
                            w.Write(CByte(1)) : w.Write(CByte(If(reader.GetInt64(i) = 0, 0, 1)))
                        Else
                            Dim text = Encoding.Unicode.GetBytes(reader.GetString(i))
                            w.Write(CUShort(text.Length)) : w.Write(text)
                        End If
                    Next
                    rows += 1
                Loop
                Return rows
            End Using
        End Using
    End Function

    Private Shared Sub WriteDone(w As BinaryWriter, token As Byte, status As UShort, curCmd As UShort, count As Long)
        w.Write(token) : w.Write(status) : w.Write(curCmd) : w.Write(count)
    End Sub

    ' The T-SQL as SQLite takes it, split at each ';' outside quotes and brackets.
    Private Shared Function Statements(sql As String) As List(Of String)
        ' Only these three T-SQL forms are rewritten. Any other T-SQL reaches SQLite as written,
        ' so statements SQL Server accepts may fail here.
        sql = Regex.Replace(sql, "\[dbo\]\.|\bdbo\.", "", RegexOptions.IgnoreCase)
        sql = Regex.Replace(sql, "SCOPE_IDENTITY\(\)", "last_insert_rowid()", RegexOptions.IgnoreCase)
        sql = Regex.Replace(sql, "IDENTITY\(1,\s*1\)", "", RegexOptions.IgnoreCase)
        Dim result As New List(Of String)
        Dim start = 0, closing = ChrW(0)
        For i = 0 To sql.Length - 1
            If closing <> ChrW(0) Then
                If sql(i) = closing Then closing = ChrW(0)
            ElseIf sql(i) = "'"c Then
                closing = "'"c
            ElseIf sql(i) = "["c Then
                closing = "]"c
            ElseIf sql(i) = ";"c Then
                result.Add(sql.Substring(start, i - start))
                start = i + 1
            End If
        Next
        result.Add(sql.Substring(start))
        Return result.Select(Function(s) s.Trim()).Where(Function(s) s <> "").ToList()
    End Function
End Class
