' Stand-in for SQL Server, for development and tests only: one client connection, spoken in the
' TDS 7.4 protocol as System.Data.SqlClient uses it (no encryption, SQL logins, SQL batches and
' sp_executesql calls).
Imports System.Globalization
Imports System.IO
Imports System.Net.Sockets
Imports System.Text
Imports Microsoft.Data.Sqlite

Class TdsSession

    ' Message types
    Private Const SqlBatchMessage As Byte = 1, RpcMessage As Byte = 3, ReplyMessage As Byte = 4
    Private Const AttentionMessage As Byte = 6, LoginMessage As Byte = 16, PreLoginMessage As Byte = 18
    ' Tokens
    Private Const ColMetadataToken As Byte = &H81, RowToken As Byte = &HD1, ErrorToken As Byte = &HAA
    Private Const EnvChangeToken As Byte = &HE3, LoginAckToken As Byte = &HAD, ReturnStatusToken As Byte = &H79
    Private Const DoneToken As Byte = &HFD, DoneProcToken As Byte = &HFE, DoneInProcToken As Byte = &HFF
    ' DONE status bits
    Private Const DoneMore As Integer = 1, DoneError As Integer = 2, DoneCount As Integer = &H10, DoneAttention As Integer = &H20
    ' SQL_Latin1_General_CP1_CI_AS
    Private Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
    ' PRELOGIN reply: VERSION 11.0, ENCRYPTION = ENCRYPT_NOT_SUP, INSTOPT = 0, MARS = off.
    Private Shared ReadOnly PreLoginReply As Byte() = {0, 0, 21, 0, 6, 1, 0, 27, 0, 1, 2, 0, 28, 0, 1, 4, 0, 29, 0, 1, &HFF,
                                                       11, 0, 0, 0, 0, 0, 2, 0, 0}
    ' TYPE_INFO of the fixed-size result types: type (the nullable form) and length.
    Private Shared ReadOnly FixedTypes As New Dictionary(Of String, Byte()) From {
        {"int", {&H26, 4}}, {"bigint", {&H26, 8}}, {"smallint", {&H26, 2}}, {"tinyint", {&H26, 1}},
        {"bit", {&H68, 1}}, {"float", {&H6D, 8}}, {"money", {&H6E, 8}}, {"datetime", {&H6F, 8}},
        {"uniqueidentifier", {&H24, 16}}}
    Private Shared ReadOnly BaseDate As New Date(1900, 1, 1)
    Private Shared lastSpid As Integer = 50

    Private ReadOnly client As TcpClient
    Private ReadOnly stream As NetworkStream
    Private ReadOnly spid As Integer = Threading.Interlocked.Increment(lastSpid)
    Private ReadOnly reply As New MemoryStream
    Private ReadOnly w As New BinaryWriter(reply, Encoding.Unicode)
    Private packetSize As Integer = 4096
    Private db As SqliteConnection

    Sub New(client As TcpClient)
        Me.client = client
        client.NoDelay = True
        stream = client.GetStream()
    End Sub

    Sub Run()
        Try
            Dim type As Byte, payload As Byte() = Nothing
            Do While ReadMessage(type, payload)
                Select Case type
                    Case PreLoginMessage
                        w.Write(PreLoginReply)
                    Case LoginMessage
                        If Not Login(payload) Then Send() : Exit Do
                    Case SqlBatchMessage
                        Dim headers As Integer = BitConverter.ToInt32(payload, 0) ' ALL_HEADERS, skipped
                        Execute(Encoding.Unicode.GetString(payload, headers, payload.Length - headers), Nothing, False)
                    Case RpcMessage
                        Rpc(payload)
                    Case AttentionMessage
                        Done(DoneToken, DoneAttention, 0, 0)
                    Case Else
                        ' Any other message type ends the session here. That includes the
                        ' transaction manager request (type 14) that SqlClient sends for
                        ' SqlConnection.BeginTransaction, which SQL Server carries out.
                        Exit Do
                End Select
                Send()
            Loop
        Catch ex As IOException
        Catch ex As Exception
            Console.Error.WriteLine(ex)
        Finally
            db?.Dispose()
            client.Close()
        End Try
    End Sub

    ' Reads one message: its packets up to the one marked end-of-message (a RESETCONNECTION mark,
    ' set by connection pooling, needs nothing here). False when the client has gone.
    Private Function ReadMessage(ByRef type As Byte, ByRef payload As Byte()) As Boolean
        Dim message As New MemoryStream
        Dim header(7) As Byte
        Do
            If Not ReadFully(header) Then Return False
            type = header(0)
            Dim body(header(2) * 256 + header(3) - 9) As Byte
            If Not ReadFully(body) Then Return False
            message.Write(body, 0, body.Length)
        Loop Until (header(1) And 1) = 1
        payload = message.ToArray()
        Return True
    End Function

    Private Function ReadFully(buffer As Byte()) As Boolean
        Try
            stream.ReadExactly(buffer, 0, buffer.Length)
            Return True
        Catch ex As EndOfStreamException
            Return False
        End Try
    End Function

    ' Sends the tokens written so far as one reply message, in packets of the agreed size.
    Private Sub Send()
        Dim data As Byte() = reply.ToArray()
        reply.SetLength(0)
        Dim offset As Integer = 0, packetId As Integer = 1
        Do
            Dim size As Integer = Math.Min(packetSize - 8, data.Length - offset)
            Dim last As Boolean = offset + size = data.Length
            Dim header As Byte() = {ReplyMessage, If(last, 1, 0), (size + 8) >> 8, (size + 8) And &HFF, spid >> 8, spid And &HFF, packetId And &HFF, 0}
            stream.Write(header, 0, 8)
            stream.Write(data, offset, size)
            offset += size
            packetId += 1
        Loop Until offset = data.Length
    End Sub

    ' LOGIN7: the login must be the one the stand-in was started with, and the database one it serves.
    Private Function Login(p As Byte()) As Boolean
        packetSize = BitConverter.ToInt32(p, 8)
        Dim user As String = LoginText(p, 40, False)
        Dim password As String = LoginText(p, 44, True)
        Dim database As String = LoginText(p, 68, False)
        If Not String.Equals(user, LoginName, StringComparison.OrdinalIgnoreCase) OrElse password <> LoginPassword Then
            SqlError(18456, 14, "Login failed for user '" & user & "'.")
            Done(DoneToken, DoneError, 0, 0)
            Return False
        End If
        ' When the login names no database, this stub opens the first key of Databases, whereas
        ' SQL Server opens the login's default database.
        If database = "" Then database = Databases.Keys.First()
        Dim connectionString As String = Nothing
        If Not Databases.TryGetValue(database, connectionString) Then
            SqlError(4060, 11, "Cannot open database """ & database & """ requested by the login. The login failed.")
            Done(DoneToken, DoneError, 0, 0)
            Return False
        End If
        db = New SqliteConnection(connectionString)
        db.Open()
        EnvChange(1, database, "master")
        Token(EnvChangeToken, Sub()
                                  w.Write(CByte(7))
                                  w.Write(CByte(Collation.Length))
                                  w.Write(Collation)
                                  w.Write(CByte(0))
                              End Sub)
        Token(LoginAckToken, Sub()
                                 w.Write(CByte(1)) ' SQL_TSQL
                                 w.Write(New Byte() {&H74, 0, 0, 4}) ' TDS 7.4
                                 BVarChar("Microsoft SQL Server")
                                 w.Write(New Byte() {11, 0, 0, 0})
                             End Sub)
        EnvChange(4, packetSize.ToString(), packetSize.ToString())
        Done(DoneToken, 0, 0, 0)
        Return True
    End Function

    ' A LOGIN7 text, found through its offset/length pair at the given position. The password's
    ' bytes were sent with their nibbles swapped and XORed with 0xA5: undone here.
    Private Shared Function LoginText(p As Byte(), at As Integer, isPassword As Boolean) As String
        Dim bytes As Byte() = p.Skip(BitConverter.ToUInt16(p, at)).Take(BitConverter.ToUInt16(p, at + 2) * 2).ToArray()
        If isPassword Then
            For i As Integer = 0 To bytes.Length - 1
                Dim b As Integer = bytes(i) Xor &HA5
                bytes(i) = ((b << 4) Or (b >> 4)) And &HFF
            Next
        End If
        Return Encoding.Unicode.GetString(bytes)
    End Function

    ' RPC: only sp_executesql, whose parameters are the statement, the parameters' declarations,
    ' then the parameters themselves.
    Private Sub Rpc(p As Byte())
        Dim r As New BinaryReader(New MemoryStream(p), Encoding.Unicode)
        r.BaseStream.Position = r.ReadInt32() ' ALL_HEADERS, skipped
        Dim nameLength As Integer = r.ReadUInt16()
        ' Only procedure ID 10 (sp_executesql) is known here, and any other ID becomes "?" and
        ' fails below with error 2812. SQL Server also runs the other numbered system procedures,
        ' such as sp_prepare and sp_execute.
        Dim procedure As String = If(nameLength = &HFFFF, If(r.ReadUInt16() = 10, "sp_executesql", "?"), New String(r.ReadChars(nameLength)))
        r.ReadUInt16() ' option flags
        Dim names As New List(Of String), values As New List(Of Object)
        Do While r.BaseStream.Position < p.Length
            names.Add(New String(r.ReadChars(r.ReadByte())))
            r.ReadByte() ' status flags
            values.Add(ReadValue(r))
        Loop
        If Not procedure.EndsWith("sp_executesql", StringComparison.OrdinalIgnoreCase) Then
            SqlError(2812, 16, "Could not find stored procedure '" & procedure & "'.")
            Done(DoneProcToken, DoneError, 0, 0)
            Return
        End If
        Dim parameters As New Dictionary(Of String, Object)
        For i As Integer = 2 To names.Count - 1
            parameters(names(i)) = values(i)
        Next
        Execute(CStr(values(0)), parameters, True)
    End Sub

    ' One RPC parameter (TYPE_INFO, then the value), as the value SQLite stores: integers, bit and
    ' money as numbers, datetime as ISO text, uniqueidentifier as text, binary as a BLOB.
    Private Function ReadValue(r As BinaryReader) As Object
        Dim type As Byte = r.ReadByte()
        Dim data As Byte()
        Select Case type
            Case &H26, &H68, &H6D, &H6E, &H6F, &H24 ' INTN, BITN, FLTN, MONEYN, DATETIMN, GUID
                r.ReadByte()
                data = r.ReadBytes(r.ReadByte())
                If data.Length = 0 Then Return DBNull.Value
                Select Case type
                    Case &H26
                        Return If(data.Length = 1, data(0), If(data.Length = 2, BitConverter.ToInt16(data, 0),
                               If(data.Length = 4, BitConverter.ToInt32(data, 0), BitConverter.ToInt64(data, 0))))
                    Case &H68
                        Return data(0)
                    Case &H6D
                        Return If(data.Length = 4, BitConverter.ToSingle(data, 0), BitConverter.ToDouble(data, 0))
                    Case &H6E
                        Return If(data.Length = 4, BitConverter.ToInt32(data, 0),
                               (CLng(BitConverter.ToInt32(data, 0)) << 32) Or BitConverter.ToUInt32(data, 4)) / 10000.0
                    Case &H6F
                        Dim value As Date = If(data.Length = 4,
                            BaseDate.AddDays(BitConverter.ToUInt16(data, 0)).AddMinutes(BitConverter.ToUInt16(data, 2)),
                            BaseDate.AddDays(BitConverter.ToInt32(data, 0)).AddMilliseconds(Math.Round(BitConverter.ToUInt32(data, 4) / 0.3)))
                        Return value.ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture)
                    Case Else
                        Return New Guid(data).ToString().ToUpperInvariant()
                End Select
            Case &HA5, &HAD, &HA7, &HAF, &HE7, &HEF ' varbinary, binary, varchar, char, nvarchar, nchar
                Dim maxLength As Integer = r.ReadUInt16()
                If type <> &HA5 AndAlso type <> &HAD Then r.ReadBytes(5) ' collation
                If maxLength = &HFFFF Then
                    data = ReadPlp(r) ' (max) types
                Else
                    Dim length As Integer = r.ReadUInt16()
                    data = If(length = &HFFFF, Nothing, r.ReadBytes(length))
                End If
            Case &H22, &H23, &H63 ' image, text, ntext
                r.ReadInt32()
                If type <> &H22 Then r.ReadBytes(5) ' collation
                Dim length As Integer = r.ReadInt32()
                data = If(length = -1, Nothing, r.ReadBytes(length))
            Case Else
                Throw New NotSupportedException("TDS type 0x" & type.ToString("X2") & " in an RPC parameter")
        End Select
        If data Is Nothing Then Return DBNull.Value
        If type = &HA5 OrElse type = &HAD OrElse type = &H22 Then Return data
        Return If(type = &HE7 OrElse type = &HEF OrElse type = &H63, Encoding.Unicode, Encoding.Latin1).GetString(data)
    End Function

    ' A partially length-prefixed value: total length (all ones for NULL), then chunks up to an empty one.
    Private Shared Function ReadPlp(r As BinaryReader) As Byte()
        If r.ReadUInt64() = ULong.MaxValue Then Return Nothing
        Dim data As New MemoryStream
        Do
            Dim length As Integer = r.ReadInt32()
            If length = 0 Then Return data.ToArray()
            data.Write(r.ReadBytes(length), 0, length)
        Loop
    End Function

    ' Runs the statements one by one and writes their results, each followed by DONE (a batch) or
    ' DONEINPROC (sp_executesql) with its row count; a failing statement gives an ERROR and ends it.
    Private Sub Execute(sql As String, parameters As Dictionary(Of String, Object), inProcedure As Boolean)
        Dim status As Integer = 0
        For Each statement In SqlRunner.Statements(sql)
            Try
                Dim result As StatementResult = SqlRunner.Run(db, statement, parameters)
                If result.Names IsNot Nothing Then WriteResultSet(result)
                Done(If(inProcedure, DoneInProcToken, DoneToken), DoneMore Or If(result.Kind = 0, 0, DoneCount), result.Kind, result.Count)
            Catch ex As Exception
                ' Every failure is reported as error 50000 carrying the SQLite message, and it
                ' stops the remaining statements. SQL Server raises its own error numbers and,
                ' without XACT_ABORT, goes on with the batch after many statement errors.
                SqlError(50000, 16, ex.Message)
                status = DoneError
                Exit For
            End Try
        Next
        If inProcedure Then
            w.Write(ReturnStatusToken)
            w.Write(0)
            Done(DoneProcToken, status, &HE0, 0)
        Else
            Done(DoneToken, status, 0, 0)
        End If
    End Sub

    ' COLMETADATA, then a ROW per row. ntext and image go as the legacy text types.
    Private Sub WriteResultSet(result As StatementResult)
        w.Write(ColMetadataToken)
        w.Write(CUShort(result.Names.Count))
        For i As Integer = 0 To result.Names.Count - 1
            Dim type As String = result.Types(i)
            w.Write(If(type = "timestamp", 80, 0)) ' user type
            w.Write(CUShort(9)) ' flags: nullable, updatability unknown (not read-only)
            Select Case type
                Case "nvarchar"
                    w.Write(CByte(&HE7))
                    ' Every nvarchar column is described with a maximum of 8000 bytes whatever its
                    ' declared length, whereas SQL Server reports each column's own maximum.
                    w.Write(CUShort(8000))
                    w.Write(Collation)
                Case "ntext", "image"
                    w.Write(CByte(If(type = "ntext", &H63, &H22)))
                    w.Write(Integer.MaxValue)
                    If type = "ntext" Then w.Write(Collation)
                    w.Write(CByte(1)) ' table name: one part
                    ' The table name given for ntext and image columns is always "T" here, where
                    ' SQL Server sends the column's real table name.
                    UsVarChar("T")
                Case "timestamp"
                    w.Write(CByte(&HAD))
                    w.Write(CUShort(8))
                Case Else
                    w.Write(FixedTypes(type))
            End Select
            BVarChar(result.Names(i))
        Next
        For Each row In result.Rows
            w.Write(RowToken)
            For i As Integer = 0 To row.Length - 1
                WriteValue(result.Types(i), row(i))
            Next
        Next
    End Sub

    Private Sub WriteValue(type As String, value As Object)
        Dim isNull As Boolean = value Is DBNull.Value
        Select Case type
            Case "nvarchar", "timestamp"
                If isNull Then
                    w.Write(UShort.MaxValue)
                Else
                    Dim data As Byte() = If(type = "nvarchar", Encoding.Unicode.GetBytes(CStr(value)), value)
                    w.Write(CUShort(data.Length))
                    w.Write(data)
                End If
            Case "ntext", "image"
                If isNull Then
                    w.Write(CByte(0)) ' no text pointer
                Else
                    Dim data As Byte() = If(type = "ntext", Encoding.Unicode.GetBytes(CStr(value)), value)
                    w.Write(CByte(16))
                    w.Write(New Byte(23) {}) ' text pointer and its timestamp
                    w.Write(data.Length)
                    w.Write(data)
                End If
            Case Else
                If isNull Then
                    w.Write(CByte(0))
                Else
                    w.Write(FixedTypes(type)(1))
                    Select Case type
                        Case "int" : w.Write(CInt(value))
                        Case "bigint" : w.Write(CLng(value))
                        Case "smallint" : w.Write(CShort(value))
                        Case "tinyint", "bit" : w.Write(CByte(value))
                        Case "float" : w.Write(CDbl(value))
                        Case "money"
                            Dim units As Long = Decimal.Round(CDec(value) * 10000)
                            w.Write(CInt(units >> 32))
                            w.Write(CUInt(units And &HFFFFFFFFL))
                        Case "datetime"
                            Dim d As Date = value
                            w.Write((d.Date - BaseDate).Days)
                            w.Write(CUInt(Math.Round(d.TimeOfDay.TotalMilliseconds * 0.3)))
                        Case "uniqueidentifier" : w.Write(CType(value, Guid).ToByteArray())
                    End Select
                End If
        End Select
    End Sub

    Private Sub Done(token As Byte, status As Integer, command As Integer, count As Long)
        w.Write(token)
        w.Write(CUShort(status))
        w.Write(CUShort(command))
        w.Write(count)
    End Sub

    Private Sub SqlError(number As Integer, severity As Byte, message As String)
        Token(ErrorToken, Sub()
                              w.Write(number)
                              w.Write(CByte(1)) ' state
                              w.Write(severity)
                              UsVarChar(message)
                              BVarChar("SqlServerStandIn")
                              BVarChar("") ' procedure
                              w.Write(1) ' line
                          End Sub)
    End Sub

    Private Sub EnvChange(type As Byte, newValue As String, oldValue As String)
        Token(EnvChangeToken, Sub()
                                  w.Write(type)
                                  BVarChar(newValue)
                                  BVarChar(oldValue)
                              End Sub)
    End Sub

    ' A token whose body follows its length as a USHORT.
    Private Sub Token(type As Byte, writeBody As Action)
        w.Write(type)
        Dim at As Long = reply.Position
        w.Write(CUShort(0))
        writeBody()
        Dim ends As Long = reply.Position
        reply.Position = at
        w.Write(CUShort(ends - at - 2))
        reply.Position = ends
    End Sub

    Private Sub BVarChar(text As String)
        w.Write(CByte(text.Length))
        w.Write(Encoding.Unicode.GetBytes(text))
    End Sub

    Private Sub UsVarChar(text As String)
        w.Write(CUShort(text.Length))
        w.Write(Encoding.Unicode.GetBytes(text))
    End Sub

End Class
