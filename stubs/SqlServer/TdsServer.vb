' Stands in for Microsoft SQL Server: speaks TDS 7.4 on 127.0.0.1 to an unchanged System.Data.SqlClient
' (pre-login without encryption, login with any SQL login, SQL batches, sp_executesql calls and
' attentions) and hands the SQL to SqlEngine.

Public Class TdsServer

    Private Const PacketSize As Integer = 4096
    Private Const BatchMessage As Byte = 1
    Private Const RpcMessage As Byte = 3
    Private Const ReplyMessage As Byte = 4
    Private Const AttentionMessage As Byte = 6
    Private Const LoginMessage As Byte = 16
    Private Const PreLoginMessage As Byte = 18

    Private Const DoneToken As Byte = &HFD
    Private Const DoneProcToken As Byte = &HFE
    Private Const DoneInProcToken As Byte = &HFF
    Private Const DoneMore As Integer = &H1
    Private Const DoneError As Integer = &H2
    Private Const DoneCount As Integer = &H10
    Private Const DoneAttention As Integer = &H20

    ' SQL_Latin1_General_CP1_CI_AS: code page 1252.
    Private Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
    Private Shared ReadOnly Latin As Encoding = CodePagesEncodingProvider.Instance.GetEncoding(1252)
    ' TYPE_INFO of the result types sent as themselves; any other type goes as nvarchar(max).
    Private Shared ReadOnly FixedTypes As New Dictionary(Of String, Byte()) From {
        {"uniqueidentifier", New Byte() {&H24, 16}}, {"datetime", New Byte() {&H6F, 8}}, {"datetimeoffset", New Byte() {&H2B, 7}},
        {"int", New Byte() {&H26, 4}}, {"bigint", New Byte() {&H26, 8}}, {"float", New Byte() {&H6D, 8}}, {"bit", New Byte() {&H68, 1}}}

    Private ReadOnly listener As TcpListener
    Private ReadOnly engine As New SqlEngine()

    Public Sub New(port As Integer, schemaFile As String)
        engine.Run(File.ReadAllText(schemaFile), New Dictionary(Of String, Object), New List(Of StatementResult))
        listener = New TcpListener(IPAddress.Loopback, port)
    End Sub

    Public Sub Start()
        listener.Start()
        Dim accepting As New Thread(AddressOf Accept) With {.IsBackground = True}
        accepting.Start()
    End Sub

    Private Sub Accept()
        Do
            Dim client = listener.AcceptTcpClient()
            client.NoDelay = True
            Dim serving As New Thread(Sub() Serve(client)) With {.IsBackground = True}
            serving.Start()
        Loop
    End Sub

    Private Sub Serve(client As TcpClient)
        Using client
            Dim stream = client.GetStream()
            Try
                Do
                    Dim type As Byte
                    Dim message = ReadMessage(stream, type)
                    If message Is Nothing Then Exit Do
                    Select Case type
                        Case PreLoginMessage
                            Send(stream, PreLoginReply())
                        Case LoginMessage
                            ' The login message's contents are not read. The requested database
                            ' and packet size are ignored, and the reply always sets WIC and 4096,
                            ' where SQL Server would honour or refuse them.
                            Send(stream, LoginReply())
                        Case BatchMessage
                            Dim headers = BitConverter.ToInt32(message, 0)
                            Send(stream, Reply(Encoding.Unicode.GetString(message, headers, message.Length - headers), New Dictionary(Of String, Object), False))
                        Case RpcMessage
                            Send(stream, RpcReply(message))
                        Case AttentionMessage
                            Dim writer As New BinaryWriter(New MemoryStream())
                            ' This only acknowledges the attention. Each request on a connection
                            ' is answered in full before the next message is read, so nothing is
                            ' stopped, whereas SQL Server cancels the running request.
                            WriteDone(writer, DoneToken, DoneAttention, 0, 0)
                            Send(stream, writer)
                    End Select
                Loop
            Catch ex As Exception
                ' The client went away or sent what this stand-in does not read: the connection ends.
            End Try
        End Using
    End Sub

    ''' <summary>Reads the packets of one message; Nothing when the client has gone.</summary>
    Private Shared Function ReadMessage(stream As Stream, ByRef type As Byte) As Byte()
        Dim body As New MemoryStream()
        Dim header = New Byte(7) {}
        Do
            If Not ReadFully(stream, header) Then Return Nothing
            type = header(0)
            Dim data = New Byte((header(2) * 256 + header(3)) - 8 - 1) {}
            If Not ReadFully(stream, data) Then Return Nothing
            body.Write(data, 0, data.Length)
        Loop Until (header(1) And 1) = 1
        Return body.ToArray()
    End Function

    Private Shared Function ReadFully(stream As Stream, buffer As Byte()) As Boolean
        Dim done = 0
        While done < buffer.Length
            Dim read = stream.Read(buffer, done, buffer.Length - done)
            If read = 0 Then Return False
            done += read
        End While
        Return True
    End Function

    ''' <summary>Sends what the writer holds as one reply message, in packets.</summary>
    Private Shared Sub Send(stream As Stream, writer As BinaryWriter)
        Dim body = CType(writer.BaseStream, MemoryStream).ToArray()
        Dim offset = 0
        Dim number = 1
        Do
            Dim size = Math.Min(PacketSize - 8, body.Length - offset)
            Dim last = offset + size = body.Length
            Dim length = size + 8
            stream.Write(New Byte() {ReplyMessage, CByte(If(last, 1, 0)), CByte(length >> 8), CByte(length And &HFF), 0, 0, CByte(number And &HFF), 0}, 0, 8)
            stream.Write(body, offset, size)
            offset += size
            number += 1
        Loop Until offset = body.Length
        stream.Flush()
    End Sub

    Private Shared Function PreLoginReply() As BinaryWriter
        Dim writer As New BinaryWriter(New MemoryStream())
        ' Options: version (6 bytes), encryption (not supported), instance (none), thread id, MARS (off).
        Dim options = {New Byte() {12, 0, &H7, &HD0, 0, 0}, New Byte() {2}, New Byte() {0}, New Byte() {}, New Byte() {0}}
        Dim offset = options.Length * 5 + 1
        For i = 0 To options.Length - 1
            writer.Write(New Byte() {CByte(i), CByte(offset >> 8), CByte(offset And &HFF), 0, CByte(options(i).Length)})
            offset += options(i).Length
        Next
        writer.Write(CByte(&HFF))
        For Each bytes In options
            writer.Write(bytes)
        Next
        Return writer
    End Function

    Private Shared Function LoginReply() As BinaryWriter
        Dim writer As New BinaryWriter(New MemoryStream())
        WriteEnvChange(writer, 1, "WIC", "master")
        Dim collationChange As New BinaryWriter(New MemoryStream())
        collationChange.Write(CByte(7))
        collationChange.Write(CByte(Collation.Length))
        collationChange.Write(Collation)
        collationChange.Write(CByte(0))
        WriteToken(writer, &HE3, collationChange)
        WriteEnvChange(writer, 4, CStr(PacketSize), CStr(PacketSize))
        Dim ack As New BinaryWriter(New MemoryStream())
        ack.Write(CByte(1))
        ack.Write(New Byte() {&H74, 0, 0, 4})
        WriteBVarChar(ack, "Microsoft SQL Server")
        ack.Write(New Byte() {12, 0, &H7, &HD0})
        WriteToken(writer, &HAD, ack)
        WriteDone(writer, DoneToken, 0, 0, 0)
        Return writer
    End Function

    Private Shared Sub WriteEnvChange(writer As BinaryWriter, type As Byte, newValue As String, oldValue As String)
        Dim change As New BinaryWriter(New MemoryStream())
        change.Write(type)
        WriteBVarChar(change, newValue)
        WriteBVarChar(change, oldValue)
        WriteToken(writer, &HE3, change)
    End Sub

    Private Shared Sub WriteToken(writer As BinaryWriter, token As Byte, body As BinaryWriter)
        Dim data = CType(body.BaseStream, MemoryStream).ToArray()
        writer.Write(token)
        writer.Write(CUShort(data.Length))
        writer.Write(data)
    End Sub

    Private Shared Sub WriteBVarChar(writer As BinaryWriter, text As String)
        writer.Write(CByte(text.Length))
        writer.Write(Encoding.Unicode.GetBytes(text))
    End Sub

    Private Shared Sub WriteDone(writer As BinaryWriter, token As Byte, status As Integer, command As Integer, count As Long)
        writer.Write(token)
        writer.Write(CUShort(status))
        writer.Write(CUShort(command))
        writer.Write(count)
    End Sub

    ''' <summary>Runs an sp_executesql call: the statement, the declarations, then the named values.</summary>
    Private Function RpcReply(message As Byte()) As BinaryWriter
        Dim reader As New BinaryReader(New MemoryStream(message))
        reader.ReadBytes(reader.ReadInt32() - 4)
        Dim nameLength = reader.ReadUInt16()
        Dim procedure = If(nameLength = &HFFFF, CStr(reader.ReadUInt16()), Encoding.Unicode.GetString(reader.ReadBytes(nameLength * 2)))
        reader.ReadUInt16()
        Dim values As New List(Of KeyValuePair(Of String, Object))
        While reader.BaseStream.Position < reader.BaseStream.Length
            Dim name = Encoding.Unicode.GetString(reader.ReadBytes(reader.ReadByte() * 2))
            reader.ReadByte()
            values.Add(New KeyValuePair(Of String, Object)(name, ReadValue(reader)))
        End While
        ' Any procedure other than sp_executesql, whether named or given by number, gets a
        ' not-found error, where SQL Server would run it.
        If procedure <> "10" AndAlso Not procedure.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) Then
            Dim writer As New BinaryWriter(New MemoryStream())
            WriteError(writer, "Could not find stored procedure '" & procedure & "'.")
            WriteDone(writer, DoneProcToken, DoneError, 0, 0)
            Return writer
        End If
        Dim parameters As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        ' The second value, the declaration list, is skipped. Parameters therefore keep the types
        ' they arrived in and none is sent back as output, unlike SQL Server, which applies the
        ' declarations.
        For Each value In values.Skip(2)
            parameters(value.Key) = value.Value
        Next
        Return Reply(CStr(values(0).Value), parameters, True)
    End Function

    ''' <summary>Reads one parameter value with its TYPE_INFO, as SqlClient sends them.</summary>
    Private Shared Function ReadValue(reader As BinaryReader) As Object
        Dim type = reader.ReadByte()
        Select Case type
            Case &H26, &H68, &H24, &H6F, &H6D ' INTN, BITN, GUIDN, DATETIMN, FLTN
                reader.ReadByte()
                Dim length = reader.ReadByte()
                If length = 0 Then Return Nothing
                Dim data = reader.ReadBytes(length)
                Select Case type
                    Case &H26
                        Return If(length = 1, CLng(data(0)), If(length = 2, CLng(BitConverter.ToInt16(data, 0)), If(length = 4, CLng(BitConverter.ToInt32(data, 0)), BitConverter.ToInt64(data, 0))))
                    Case &H68
                        Return data(0) <> 0
                    Case &H24
                        Return New Guid(data)
                    Case &H6D
                        Return If(length = 4, CDbl(BitConverter.ToSingle(data, 0)), BitConverter.ToDouble(data, 0))
                    Case Else
                        If length = 4 Then Return New Date(1900, 1, 1).AddDays(BitConverter.ToUInt16(data, 0)).AddMinutes(BitConverter.ToUInt16(data, 2))
                        Return New Date(1900, 1, 1).AddDays(BitConverter.ToInt32(data, 0)).AddTicks(CLng(BitConverter.ToUInt32(data, 4) * 10000000.0 / 300))
                End Select
            Case &H2B, &H2A ' DATETIMEOFFSETN, DATETIME2N
                Dim scale = reader.ReadByte()
                Dim length = reader.ReadByte()
                If length = 0 Then Return Nothing
                Dim timeLength = length - If(type = &H2B, 5, 3)
                Dim time = 0L
                Dim data = reader.ReadBytes(length)
                For i = timeLength - 1 To 0 Step -1
                    time = time * 256 + data(i)
                Next
                Dim moment = New Date(1, 1, 1).AddDays(data(timeLength) + data(timeLength + 1) * 256 + data(timeLength + 2) * 65536).AddTicks(time * CLng(10 ^ (7 - scale)))
                If type = &H2A Then Return moment
                Return New DateTimeOffset(moment, TimeSpan.Zero).ToOffset(TimeSpan.FromMinutes(BitConverter.ToInt16(data, timeLength + 3)))
            Case &HE7, &HEF, &HA7, &HAF ' NVARCHAR, NCHAR, VARCHAR, CHAR
                Dim maxLength = reader.ReadUInt16()
                reader.ReadBytes(Collation.Length)
                Dim data As Byte()
                If maxLength = &HFFFF Then
                    If reader.ReadUInt64() = ULong.MaxValue Then Return Nothing
                    Dim chunks As New MemoryStream()
                    Do
                        Dim chunk = reader.ReadInt32()
                        If chunk = 0 Then Exit Do
                        chunks.Write(reader.ReadBytes(chunk), 0, chunk)
                    Loop
                    data = chunks.ToArray()
                Else
                    Dim length = reader.ReadUInt16()
                    If length = &HFFFF Then Return Nothing
                    data = reader.ReadBytes(length)
                End If
                Return If(type = &HE7 OrElse type = &HEF, Encoding.Unicode, Latin).GetString(data)
            Case Else
                ' Parameter types outside those listed, such as decimal or binary, throw out of
                ' RpcReply and end the connection through Serve's catch, where SQL Server accepts
                ' them.
                Throw New NotSupportedException("parameter type 0x" & type.ToString("X2"))
        End Select
    End Function

    ''' <summary>Runs the SQL and writes each statement's rows and DONE, or the error that stopped it.</summary>
    Private Function Reply(sql As String, parameters As IDictionary(Of String, Object), inProcedure As Boolean) As BinaryWriter
        Dim writer As New BinaryWriter(New MemoryStream())
        Dim results As New List(Of StatementResult)
        Dim failure As Exception = Nothing
        Try
            engine.Run(sql, parameters, results)
        Catch ex As Exception
            failure = ex
        End Try
        For i = 0 To results.Count - 1
            Dim result = results(i)
            If result.Command = StatementResult.SelectCommand Then WriteRows(writer, result)
            Dim more = inProcedure OrElse i < results.Count - 1 OrElse failure IsNot Nothing
            Dim status = If(more, DoneMore, 0) Or If(result.Command <> 0, DoneCount, 0)
            WriteDone(writer, If(inProcedure, DoneInProcToken, DoneToken), status, result.Command, result.Count)
        Next
        If failure IsNot Nothing Then
            WriteError(writer, failure.Message)
            WriteDone(writer, If(inProcedure, DoneProcToken, DoneToken), DoneError, 0, 0)
        ElseIf inProcedure Then
            writer.Write(CByte(&H79))
            writer.Write(0)
            WriteDone(writer, DoneProcToken, 0, &HE0, 0)
        ElseIf results.Count = 0 Then
            WriteDone(writer, DoneToken, 0, 0, 0)
        End If
        Return writer
    End Function

    Private Shared Sub WriteError(writer As BinaryWriter, text As String)
        Dim body As New BinaryWriter(New MemoryStream())
        body.Write(50000)
        body.Write(CByte(1))
        body.Write(CByte(16))
        body.Write(CUShort(text.Length))
        body.Write(Encoding.Unicode.GetBytes(text))
        WriteBVarChar(body, "WIC")
        WriteBVarChar(body, "")
        body.Write(1)
        WriteToken(writer, &HAA, body)
    End Sub

    ''' <summary>COLMETADATA with each column's SQL Server type, then a ROW for each row.</summary>
    Private Shared Sub WriteRows(writer As BinaryWriter, result As StatementResult)
        writer.Write(CByte(&H81))
        writer.Write(CUShort(result.Names.Length))
        For i = 0 To result.Names.Length - 1
            writer.Write(0)
            writer.Write(CUShort(&H9))
            If FixedTypes.ContainsKey(result.Types(i)) Then
                writer.Write(FixedTypes(result.Types(i)))
            Else
                ' Character columns and any type not in FixedTypes go out as nvarchar(max), where
                ' SQL Server sends varchar, char and the rest with their own type and length.
                writer.Write(CByte(&HE7))
                writer.Write(UShort.MaxValue)
                writer.Write(Collation)
            End If
            WriteBVarChar(writer, result.Names(i))
        Next
        For Each row In result.Rows
            writer.Write(CByte(&HD1))
            For i = 0 To row.Length - 1
                WriteValue(writer, result.Types(i), row(i))
            Next
        Next
    End Sub

    Private Shared Sub WriteValue(writer As BinaryWriter, type As String, value As Object)
        Dim isNull = IsDBNull(value)
        If isNull AndAlso FixedTypes.ContainsKey(type) Then
            writer.Write(CByte(0))
            Return
        End If
        Select Case type
            Case "uniqueidentifier"
                writer.Write(CByte(16))
                writer.Write(CType(value, Guid).ToByteArray())
            Case "datetime"
                Dim moment = CDate(value)
                Dim days = CInt((moment.Date - New Date(1900, 1, 1)).TotalDays)
                Dim time = CLng(Math.Round(moment.TimeOfDay.Ticks * 300 / 10000000.0))
                If time = 300L * 86400 Then
                    days += 1
                    time = 0
                End If
                writer.Write(CByte(8))
                writer.Write(days)
                writer.Write(CUInt(time))
            Case "datetimeoffset"
                Dim moment = CType(value, DateTimeOffset)
                Dim utc = moment.UtcDateTime
                Dim days = CInt((utc.Date - New Date(1, 1, 1)).TotalDays)
                writer.Write(CByte(10))
                writer.Write(BitConverter.GetBytes(utc.TimeOfDay.Ticks), 0, 5)
                writer.Write(BitConverter.GetBytes(days), 0, 3)
                writer.Write(CShort(moment.Offset.TotalMinutes))
            Case "int"
                writer.Write(CByte(4))
                writer.Write(CInt(value))
            Case "bigint"
                writer.Write(CByte(8))
                writer.Write(CLng(value))
            Case "float"
                writer.Write(CByte(8))
                writer.Write(CDbl(value))
            Case "bit"
                writer.Write(CByte(1))
                writer.Write(CByte(If(CBool(value), 1, 0)))
            Case Else
                If isNull Then
                    writer.Write(ULong.MaxValue)
                    Return
                End If
                Dim data = Encoding.Unicode.GetBytes(CStr(value))
                writer.Write(CULng(data.Length))
                If data.Length > 0 Then
                    writer.Write(data.Length)
                    writer.Write(data)
                End If
                writer.Write(0)
        End Select
    End Sub

End Class
