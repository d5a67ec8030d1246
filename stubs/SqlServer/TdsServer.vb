' A small working stand-in for SQL Server, not SQL Server itself: it exists only so that the
' project's TableAdapters can be run and tested on a machine without SQL Server. It listens on
' 127.0.0.1, speaks the part of TDS 7.4 that Mono's System.Data.SqlClient uses (PRELOGIN without
' encryption, LOGIN7 with any SQL login, SQL batches, RPC calls of sp_executesql, attention) and
' hands each statement to one in-memory SQLite database that all connections share.
Public Class TdsServer
    Private Const PacketSize As Integer = 4096
    Private Const DoneMore As Integer = &H1, DoneError As Integer = &H2, DoneCount As Integer = &H10, DoneAttention As Integer = &H20
    Private Shared ReadOnly Epoch As New DateTime(1900, 1, 1)
    ' Latin1_General_CI_AS (LCID 1033, sort id 52): the client sends char and varchar in code page 1252.
    Private Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
    Private Shared ReadOnly Ansi As Encoding = Encoding.GetEncoding(1252)
    ' PRELOGIN answer: VERSION (15.0.2000), ENCRYPTION (2 = not supported), INSTOPT (0 = matched).
    Private Shared ReadOnly PreLoginReply As Byte() = {0, 0, 16, 0, 6, 1, 0, 22, 0, 1, 2, 0, 23, 0, 1, &HFF, 15, 0, 7, &HD0, 0, 0, 2, 0}

    Private ReadOnly listener As TcpListener
    Private ReadOnly database As New SqliteConnection("Data Source=:memory:")

    ' Runs the T-SQL script on a new database, then serves it on 127.0.0.1:port (0 picks a free port).
    Public Sub New(script As String, port As Integer)
        database.Open()
        Using command As New SqliteCommand(ToSqlite(script), database)
            command.ExecuteNonQuery()
        End Using
        listener = New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Dim acceptor As New Thread(AddressOf Accept) With {.IsBackground = True}
        acceptor.Start()
    End Sub

    Public ReadOnly Property Port As Integer
        Get
            Return CType(listener.LocalEndpoint, IPEndPoint).Port
        End Get
    End Property

    Private Sub Accept()
        Do
            Dim client = listener.AcceptTcpClient()
            Dim session As New Thread(Sub() Serve(client)) With {.IsBackground = True}
            session.Start()
        Loop
    End Sub

    Private Sub Serve(client As TcpClient)
        Using client
            client.NoDelay = True
            Dim stream = client.GetStream()
            Try
                Do
                    Dim type As Byte
                    Dim message = ReadMessage(stream, type)
                    If message Is Nothing Then Return
                    Dim reply As New BinaryWriter(New MemoryStream())
                    Select Case type
                        Case &H12
                            reply.Write(PreLoginReply)
                        Case &H10
                            Login(message, reply)
                        Case &H1
                            Dim headers = BitConverter.ToInt32(message, 0)
                            Execute(Encoding.Unicode.GetString(message, headers, message.Length - headers), Nothing, reply)
                        Case &H3
                            CallProcedure(message, reply)
                        Case &H6
                            ' Each session handles one message at a time, so an attention is
                            ' answered only after the batch before it has been fully answered, and
                            ' nothing running is cancelled. SQL Server cancels the batch in
                            ' progress.
                            WriteDone(reply, &HFD, DoneAttention, 0, 0)
                    End Select
                    Send(stream, CType(reply.BaseStream, MemoryStream).ToArray())
                Loop
            Catch ex As Exception
                Console.Error.WriteLine("session closed: " & ex.Message)
            End Try
        End Using
    End Sub

    Private Shared Function ReadMessage(stream As Stream, ByRef type As Byte) As Byte()
        Dim message As New MemoryStream()
        Do
            Dim header = ReadExactly(stream, 8)
            If header Is Nothing Then Return Nothing
            type = header(0)
            Dim length = header(2) * 256 + header(3) - 8
            message.Write(ReadExactly(stream, length), 0, length)
            If (header(1) And 1) = 1 Then Return message.ToArray()
        Loop
    End Function

    Private Shared Function ReadExactly(stream As Stream, count As Integer) As Byte()
        Dim buffer(count - 1) As Byte
        Dim done = 0
        While done < count
            Dim read = stream.Read(buffer, done, count - done)
            If read = 0 Then Return Nothing
            done += read
        End While
        Return buffer
    End Function

    Private Shared Sub Send(stream As Stream, payload As Byte())
        Dim offset = 0
        Do
            Dim size = Math.Min(PacketSize - 8, payload.Length - offset)
            Dim last = offset + size = payload.Length
            stream.Write(New Byte() {4, If(last, 1, 0), (size + 8) >> 8, (size + 8) And &HFF, 0, 0, 1, 0}, 0, 8)
            stream.Write(payload, offset, size)
            offset += size
        Loop Until offset = payload.Length
    End Sub

    ' LOGIN7: any login is accepted; the answer names the database asked for.
    Private Shared Sub Login(message As Byte(), reply As BinaryWriter)
        Dim name = Encoding.Unicode.GetString(message, BitConverter.ToUInt16(message, 68), 2 * BitConverter.ToUInt16(message, 70))
        ' The database name is taken as given and never checked. SQL Server refuses a login to a
        ' database that does not exist.
        WriteEnvChange(reply, 1, If(name = "", "master", name), "master")
        reply.Write(CByte(&HE3)) : reply.Write(CUShort(8)) : reply.Write(CByte(7)) : reply.Write(CByte(5)) : reply.Write(Collation) : reply.Write(CByte(0))
        WriteEnvChange(reply, 4, PacketSize.ToString(), PacketSize.ToString())
        Dim program = "SQLite stand-in"
        reply.Write(CByte(&HAD)) : reply.Write(CUShort(10 + 2 * program.Length))
        reply.Write(New Byte() {1, &H74, 0, 0, 4})
        WriteBVarChar(reply, program)
        reply.Write(New Byte() {15, 0, 7, &HD0})
        WriteDone(reply, &HFD, 0, 0, 0)
    End Sub

    ' RPC: only sp_executesql (procedure id 10); its first parameter is the statement, its second
    ' the parameter declarations, the rest the named values.
    Private Sub CallProcedure(message As Byte(), reply As BinaryWriter)
        Dim reader As New BinaryReader(New MemoryStream(message))
        reader.BaseStream.Position = reader.ReadInt32()
        If reader.ReadUInt16() <> &HFFFF OrElse reader.ReadUInt16() <> 10 Then Throw New NotSupportedException("only sp_executesql is served")
        reader.ReadUInt16()
        Dim values As New List(Of KeyValuePair(Of String, Object))
        While reader.BaseStream.Position < message.Length
            Dim name = Encoding.Unicode.GetString(reader.ReadBytes(2 * reader.ReadByte()))
            reader.ReadByte()
            values.Add(New KeyValuePair(Of String, Object)(name, ReadValue(reader)))
        End While
        Execute(CStr(values(0).Value), values.Skip(2).ToList(), reply)
    End Sub

    Private Shared Function ReadValue(reader As BinaryReader) As Object
        Dim type = reader.ReadByte()
        ' Only integer, datetime and character parameter types are read here. Any other type
        ' throws NotSupportedException, where SQL Server accepts every type it defines.
        Select Case type
            Case &H26
                reader.ReadByte()
                Select Case reader.ReadByte()
                    Case 0 : Return DBNull.Value
                    Case 4 : Return reader.ReadInt32()
                    Case Else : Return reader.ReadInt64()
                End Select
            Case &H6F
                reader.ReadByte()
                If reader.ReadByte() = 0 Then Return DBNull.Value
                Dim days = reader.ReadInt32()
                Return Epoch.AddDays(days).AddMilliseconds(Math.Round(reader.ReadUInt32() / 0.3))
            Case &HA7, &HAF, &HE7, &HEF
                Dim max = reader.ReadUInt16() = &HFFFF
                reader.ReadBytes(5)
                Dim bytes = If(max, ReadPlp(reader), ReadShortBytes(reader))
                If bytes Is Nothing Then Return DBNull.Value
                Return If(type >= &HE7, Encoding.Unicode, Ansi).GetString(bytes)
            Case Else
                Throw New NotSupportedException("parameter type 0x" & type.ToString("X2"))
        End Select
    End Function

    Private Shared Function ReadShortBytes(reader As BinaryReader) As Byte()
        Dim length = reader.ReadUInt16()
        Return If(length = &HFFFF, Nothing, reader.ReadBytes(length))
    End Function

    Private Shared Function ReadPlp(reader As BinaryReader) As Byte()
        If reader.ReadUInt64() = ULong.MaxValue Then Return Nothing
        Dim bytes As New MemoryStream()
        Do
            Dim length = reader.ReadInt32()
            If length = 0 Then Return bytes.ToArray()
            bytes.Write(reader.ReadBytes(length), 0, length)
        Loop
    End Function

    ' Runs each statement of a batch (parameters Is Nothing) or of an sp_executesql call, one batch
    ' at a time, and answers as SQL Server does: a result set and a DONE (in a call DONEINPROC) with
    ' the row count for each statement, then a final DONE (in a call RETURNSTATUS and DONEPROC); a
    ' failing statement ends the batch with an ERROR token.
    Private Sub Execute(sql As String, parameters As List(Of KeyValuePair(Of String, Object)), reply As BinaryWriter)
        Dim token As Byte = If(parameters Is Nothing, &HFD, &HFF)
        Dim status = 0
        SyncLock database
            For Each statement As Match In Regex.Matches(ToSqlite(sql), "(?:'[^']*'|\[[^\]]*\]|""[^""]*""|[^;'\[""])+")
                If statement.Value.Trim() = "" Then Continue For
                Try
                    Using command As New SqliteCommand(statement.Value, database)
                        For Each parameter In If(parameters, New List(Of KeyValuePair(Of String, Object)))
                            command.Parameters.Add(New SqliteParameter(parameter.Key, parameter.Value))
                        Next
                        Using reader = command.ExecuteReader()
                            If reader.FieldCount > 0 Then
                                WriteDone(reply, token, DoneMore Or DoneCount, &HC1, WriteRows(reply, reader))
                            Else
                                Select Case Regex.Match(statement.Value, "\w+").Value.ToUpperInvariant()
                                    Case "INSERT" : WriteDone(reply, token, DoneMore Or DoneCount, &HC3, reader.RecordsAffected)
                                    Case "DELETE" : WriteDone(reply, token, DoneMore Or DoneCount, &HC4, reader.RecordsAffected)
                                    Case "UPDATE" : WriteDone(reply, token, DoneMore Or DoneCount, &HC5, reader.RecordsAffected)
                                    Case Else : WriteDone(reply, token, DoneMore, 0, 0)
                                End Select
                            End If
                        End Using
                    End Using
                Catch ex As SqliteException
                    WriteError(reply, CInt(ex.ErrorCode), ex.Message)
                    status = DoneError
                    ' The statements after a failing one are not run. For many errors, a duplicate
                    ' key among them, SQL Server ends only the failing statement and goes on with
                    ' the rest of the batch.
                    Exit For
                End Try
            Next
        End SyncLock
        If parameters Is Nothing Then
            WriteDone(reply, &HFD, status, 0, 0)
        Else
            reply.Write(CByte(&H79)) : reply.Write(0)
            WriteDone(reply, &HFE, status, 0, 0)
        End If
    End Sub

    ' Only what SQLite lacks is rewritten: schema qualifiers, SCOPE_IDENTITY(), (max) lengths and
    ' an IDENTITY primary key.
    Private Shared Function ToSqlite(sql As String) As String
        sql = Regex.Replace(sql, "(\[dbo\]|\bdbo)\.", "", RegexOptions.IgnoreCase)
        sql = Regex.Replace(sql, "\bSCOPE_IDENTITY\s*\(\s*\)", "last_insert_rowid()", RegexOptions.IgnoreCase)
        sql = Regex.Replace(sql, "\(\s*max\s*\)", "", RegexOptions.IgnoreCase)
        Return Regex.Replace(sql, "\bint\s+IDENTITY\s*(\(\s*\d+\s*,\s*\d+\s*\))?(\s+NOT\s+NULL)?\s+PRIMARY\s+KEY", "INTEGER PRIMARY KEY AUTOINCREMENT", RegexOptions.IgnoreCase)
    End Function

    ' COLMETADATA and ROW tokens typed from the declared column types: int and bigint as INTN,
    ' datetime as DATETIMN, any other type as nvarchar(max).
    Private Shared Function WriteRows(reply As BinaryWriter, reader As SqliteDataReader) As Integer
        Dim types(reader.FieldCount - 1) As String
        reply.Write(CByte(&H81)) : reply.Write(CUShort(reader.FieldCount))
        For i = 0 To reader.FieldCount - 1
            Dim declared = reader.GetDataTypeName(i).ToLowerInvariant()
            ' A decimal, money or bit column falls to the last case and reaches the client as
            ' text, where SQL Server sends it with its own type.
            types(i) = If(declared.Contains("bigint"), "bigint", If(declared.Contains("int"), "int", If(declared.Contains("date"), "datetime", "nvarchar")))
            ' Every column goes out with flags 1, nullable and nothing else, whatever its
            ' declaration. SQL Server marks NOT NULL and identity columns as such.
            reply.Write(0) : reply.Write(CUShort(1))
            Select Case types(i)
                Case "bigint" : reply.Write(New Byte() {&H26, 8})
                Case "int" : reply.Write(New Byte() {&H26, 4})
                Case "datetime" : reply.Write(New Byte() {&H6F, 8})
                Case Else : reply.Write(CByte(&HE7)) : reply.Write(CUShort(&HFFFF)) : reply.Write(Collation)
            End Select
            WriteBVarChar(reply, reader.GetName(i))
        Next
        Dim count = 0
        While reader.Read()
            reply.Write(CByte(&HD1))
            For i = 0 To reader.FieldCount - 1
                Dim value = reader.GetValue(i)
                Dim isNull = value Is DBNull.Value
                Select Case types(i)
                    Case "bigint" : reply.Write(CByte(If(isNull, 0, 8))) : If Not isNull Then reply.Write(Convert.ToInt64(value))
                    Case "int" : reply.Write(CByte(If(isNull, 0, 4))) : If Not isNull Then reply.Write(Convert.ToInt32(value))
                    Case "datetime"
                        reply.Write(CByte(If(isNull, 0, 8)))
                        If Not isNull Then
                            Dim time = Convert.ToDateTime(value)
                            reply.Write((time.Date - Epoch).Days)
                            reply.Write(CUInt(Math.Round(time.TimeOfDay.TotalMilliseconds * 0.3)))
                        End If
                    Case Else
                        If isNull Then
                            reply.Write(ULong.MaxValue)
                        Else
                            Dim bytes = Encoding.Unicode.GetBytes(Convert.ToString(value, Globalization.CultureInfo.InvariantCulture))
                            reply.Write(CLng(bytes.Length))
                            If bytes.Length > 0 Then reply.Write(bytes.Length) : reply.Write(bytes)
                            reply.Write(0)
                        End If
                End Select
            Next
            count += 1
        End While
        Return count
    End Function

    Private Shared Sub WriteDone(reply As BinaryWriter, token As Byte, status As Integer, command As Integer, count As Long)
        reply.Write(token) : reply.Write(CUShort(status)) : reply.Write(CUShort(command)) : reply.Write(count)
    End Sub

    Private Shared Sub WriteError(reply As BinaryWriter, number As Integer, message As String)
        Dim server = "SQLite"
        reply.Write(CByte(&HAA)) : reply.Write(CUShort(14 + 2 * (message.Length + server.Length)))
        reply.Write(number) : reply.Write(CByte(1)) : reply.Write(CByte(16))
        reply.Write(CUShort(message.Length)) : reply.Write(Encoding.Unicode.GetBytes(message))
        WriteBVarChar(reply, server) : WriteBVarChar(reply, "")
        reply.Write(1)
    End Sub

    Private Shared Sub WriteEnvChange(reply As BinaryWriter, type As Byte, newValue As String, oldValue As String)
        reply.Write(CByte(&HE3)) : reply.Write(CUShort(3 + 2 * (newValue.Length + oldValue.Length)))
        reply.Write(type) : WriteBVarChar(reply, newValue) : WriteBVarChar(reply, oldValue)
    End Sub

    Private Shared Sub WriteBVarChar(reply As BinaryWriter, text As String)
        reply.Write(CByte(text.Length)) : reply.Write(Encoding.Unicode.GetBytes(text))
    End Sub
End Class
