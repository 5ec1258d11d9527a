' Stand-in for the company's SQL Server, which can't be had here. It is a small TDS server on a
' loopback port that hands each statement, with its parameter values, to SQLite on a database file
' and sends back what SQLite returns. It knows only what Inspection Viewer's statements need: a login
' without encryption (any user and password), SQL batches, sp_executesql RPC calls, string,
' whole-number, date-time and NULL values, and CONVERT(INT, x), which SQLite lacks.
'
' Usage: SqlServerStandIn <database file> <port> <schema script> [script ...]
' The schema script runs only when the database file is new; the other scripts run at every start.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Globalization
Imports Microsoft.Data.Sqlite

Module Program
    Private database As SqliteConnection
    Private ReadOnly databaseLock As New Object
    Private ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
    Private ReadOnly Epoch As New DateTime(1900, 1, 1)

    Sub Main(args As String())
        Dim isNew = Not File.Exists(args(0))
        database = New SqliteConnection("Data Source=" & args(0))
        database.Open()
        For i = 2 To args.Length - 1
            If i > 2 OrElse isNew Then
                Using command = database.CreateCommand()
                    command.CommandText = File.ReadAllText(args(i))
                    command.ExecuteNonQuery()
                End Using
            End If
        Next
        Dim listener As New TcpListener(IPAddress.Loopback, Integer.Parse(args(1)))
        listener.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:" & args(1) & ", database " & args(0))
        Do
            Dim client = listener.AcceptTcpClient()
            Dim worker As New Threading.Thread(Sub() Serve(client)) With {.IsBackground = True}
            worker.Start()
        Loop
    End Sub

    Private Sub Serve(client As TcpClient)
        Using client
            Dim stream = client.GetStream()
            Try
                Do
                    Dim type As Byte
                    Dim message = ReadMessage(stream, type)
                    Select Case type
                        ' Whatever the client asks for, this reply says encryption is not
                        ' supported, whereas SQL Server can offer or require encryption.
                        Case &H12 : Send(stream, PreLoginReply())
                        ' The login message is never read, so any user name and password get a
                        ' LOGINACK, unlike SQL Server, which checks the login and refuses bad
                        ' credentials.
                        Case &H10 : Send(stream, LoginReply())
                        Case &H1 : Send(stream, Execute(Encoding.Unicode.GetString(message, HeadersLength(message), message.Length - HeadersLength(message)), New Dictionary(Of String, Object), False))
                        ' Any other packet type, such as an attention, is read and dropped with no
                        ' reply, whereas SQL Server answers an attention with a DONE token.
                        Case &H3 : Send(stream, Rpc(message))
                    End Select
                Loop
            Catch ex As EndOfStreamException
            Catch ex As IOException
            End Try
        End Using
    End Sub

    ' A message is one or more packets; the last one has bit 0 of its status set.
    Private Function ReadMessage(stream As Stream, ByRef type As Byte) As Byte()
        Dim payload As New MemoryStream
        Dim header(7) As Byte
        Do
            stream.ReadExactly(header)
            type = header(0)
            Dim body(header(2) * 256 + header(3) - 9) As Byte
            stream.ReadExactly(body)
            payload.Write(body, 0, body.Length)
        Loop Until (header(1) And 1) = 1
        Return payload.ToArray()
    End Function

    Private Sub Send(stream As Stream, payload As Byte())
        Dim offset = 0
        Do
            Dim size = Math.Min(4088, payload.Length - offset)
            Dim status As Byte = If(offset + size = payload.Length, 1, 0)
            stream.Write(New Byte() {4, status, CByte((size + 8) >> 8), CByte((size + 8) And 255), 0, 0, 1, 0}, 0, 8)
            stream.Write(payload, offset, size)
            offset += size
        Loop Until offset = payload.Length
    End Sub

    ' Batches and RPCs start with ALL_HEADERS, whose first four bytes give its length.
    Private Function HeadersLength(message As Byte()) As Integer
        Return BitConverter.ToInt32(message, 0)
    End Function

    Private Function PreLoginReply() As Byte()
        ' VERSION at offset 11 (6 bytes), ENCRYPTION at offset 17 (1 byte): 2, encryption not supported.
        Return New Byte() {0, 0, 11, 0, 6, 1, 0, 17, 0, 1, &HFF, 15, 0, 7, &HD0, 0, 0, 2}
    End Function

    Private Function LoginReply() As Byte()
        Dim reply As New MemoryStream, w As New BinaryWriter(reply)
        ' ENVCHANGE: SQL collation.
        w.Write(CByte(&HE3)) : w.Write(CUShort(8)) : w.Write(CByte(7)) : w.Write(CByte(5)) : w.Write(Collation) : w.Write(CByte(0))
        ' LOGINACK: TDS 7.4, program name and version.
        Dim name = Encoding.Unicode.GetBytes("SQL Server stand-in")
        w.Write(CByte(&HAD)) : w.Write(CUShort(1 + 4 + 1 + name.Length + 4)) : w.Write(CByte(1))
        w.Write(New Byte() {&H74, 0, 0, 4}) : w.Write(CByte(name.Length \ 2)) : w.Write(name) : w.Write(New Byte() {15, 0, 7, &HD0})
        WriteDone(w, &HFD, 0, 0)
        Return reply.ToArray()
    End Function

    ' An sp_executesql call: @stmt, @params, then the statement's own parameters.
    Private Function Rpc(message As Byte()) As Byte()
        Dim r As New BinaryReader(New MemoryStream(message))
        r.BaseStream.Position = HeadersLength(message)
        ' Only an RPC naming procedure ID 10 is run, and any other gets an error, whereas SQL
        ' Server also runs other procedures, by ID or by name.
        If r.ReadUInt16() <> &HFFFF OrElse r.ReadUInt16() <> 10 Then Return ErrorReply("Only sp_executesql is supported.", &HFE)
        r.ReadUInt16()
        Dim values As New List(Of KeyValuePair(Of String, Object))
        While r.BaseStream.Position < message.Length
            Dim name = Encoding.Unicode.GetString(r.ReadBytes(r.ReadByte() * 2))
            r.ReadByte()
            Dim value = ReadValue(r)
            If value Is Nothing Then Return ErrorReply("Unsupported parameter type in " & name & ".", &HFE)
            values.Add(New KeyValuePair(Of String, Object)(name, value))
        End While
        Dim parameters As New Dictionary(Of String, Object)
        For i = 2 To values.Count - 1
            parameters(values(i).Key) = values(i).Value
        Next
        Return Execute(CStr(values(0).Value), parameters, True)
    End Function

    ' Reads TYPE_INFO and the value; Nothing for a type that is not supported.
    Private Function ReadValue(r As BinaryReader) As Object
        Select Case r.ReadByte()
            Case &HE7 ' NVARCHAR
                r.ReadUInt16() : r.ReadBytes(5)
                Dim length = r.ReadUInt16()
                If length = &HFFFF Then Return DBNull.Value
                Return Encoding.Unicode.GetString(r.ReadBytes(length))
            Case &H26 ' INTN
                r.ReadByte()
                Select Case r.ReadByte()
                    Case 0 : Return DBNull.Value
                    Case 1 : Return CLng(r.ReadByte())
                    Case 2 : Return CLng(r.ReadInt16())
                    Case 4 : Return CLng(r.ReadInt32())
                    Case Else : Return r.ReadInt64()
                End Select
            Case &H6F ' DATETIMEN: days since 1900-01-01, then 1/300 seconds
                r.ReadByte()
                If r.ReadByte() = 0 Then Return DBNull.Value
                Dim days = r.ReadInt32()
                Return Epoch.AddDays(days).AddTicks(CLng(r.ReadUInt32()) * 100000 \ 3)
        End Select
        Return Nothing
    End Function

    Private Function Execute(sql As String, parameters As Dictionary(Of String, Object), isRpc As Boolean) As Byte()
        Dim reply As New MemoryStream, w As New BinaryWriter(reply)
        Dim count As Integer
        Try
            SyncLock databaseLock
                Using command = database.CreateCommand()
                    ' Apart from the CONVERT(INT, x) rewrite, the text goes to SQLite unchanged,
                    ' so T-SQL syntax that SQLite lacks fails here even though SQL Server would
                    ' accept it.
                    command.CommandText = Translate(sql)
                    For Each parameter In parameters
                        command.Parameters.AddWithValue(parameter.Key, parameter.Value)
                    Next
                    Using reader = command.ExecuteReader()
                        Do
                            If reader.FieldCount > 0 Then WriteResultSet(w, reader, If(isRpc, &HFF, &HFD))
                        Loop While reader.NextResult()
                        count = reader.RecordsAffected
                    End Using
                End Using
            End SyncLock
        Catch ex As SqliteException
            Return ErrorReply(ex.Message, If(isRpc, &HFE, &HFD))
        End Try
        WriteDone(w, If(isRpc, &HFE, &HFD), If(count >= 0, &H10, 0), Math.Max(count, 0))
        Return reply.ToArray()
    End Function

    ' SQLite has no CONVERT: CONVERT(INT, x) becomes CAST(x AS INTEGER).
    Private Function Translate(sql As String) As String
        Dim convert As New Regex("CONVERT\s*\(\s*INT\s*,", RegexOptions.IgnoreCase)
        Dim found = convert.Match(sql)
        While found.Success
            Dim depth = 1, i = found.Index + found.Length
            While depth > 0
                Select Case sql(i)
                    Case "("c : depth += 1
                    Case ")"c : depth -= 1
                    Case "'"c : i = sql.IndexOf("'"c, i + 1)
                End Select
                i += 1
            End While
            Dim start = found.Index + found.Length
            sql = sql.Substring(0, found.Index) & "CAST(" & sql.Substring(start, i - 1 - start) & " AS INTEGER)" & sql.Substring(i)
            found = convert.Match(sql)
        End While
        Return sql
    End Function

    ' COLMETADATA, one ROW a row, then DONE (batch) or DONEINPROC (RPC) with the row count.
    ' A column declared as a date or time goes out as DATETIMEN, one holding only whole numbers as
    ' INTN, any other as NVARCHAR.
    Private Sub WriteResultSet(w As BinaryWriter, reader As SqliteDataReader, doneToken As Byte)
        Dim rows As New List(Of Object())
        Dim declared(reader.FieldCount - 1) As String
        While reader.Read()
            If rows.Count = 0 Then
                For i = 0 To reader.FieldCount - 1
                    declared(i) = reader.GetDataTypeName(i).ToUpperInvariant()
                Next
            End If
            Dim values(reader.FieldCount - 1) As Object
            reader.GetValues(values)
            rows.Add(values)
        End While
        Dim kinds(reader.FieldCount - 1) As Char
        w.Write(CByte(&H81)) : w.Write(CUShort(reader.FieldCount))
        For i = 0 To reader.FieldCount - 1
            Dim column = i
            Dim present = rows.Where(Function(row) row(column) IsNot DBNull.Value).ToList()
            Dim instant As DateTime
            ' The type of a column is chosen from the values in its rows, not from a table
            ' definition: whole numbers go out as 8-byte INTN and text as NVARCHAR. So an int or
            ' varchar column that SQL Server would report with its own type comes back here as
            ' bigint or nvarchar.
            If rows.Count > 0 AndAlso (declared(i).Contains("DATE") OrElse declared(i).Contains("TIME")) AndAlso
               present.All(Function(row) TypeOf row(column) Is String AndAlso DateTime.TryParse(CStr(row(column)), CultureInfo.InvariantCulture, DateTimeStyles.None, instant)) Then
                kinds(i) = "D"c
                w.Write(0) : w.Write(CUShort(1)) : w.Write(CByte(&H6F)) : w.Write(CByte(8))
            ElseIf rows.Count > 0 AndAlso present.All(Function(row) TypeOf row(column) Is Long) Then
                kinds(i) = "I"c
                w.Write(0) : w.Write(CUShort(1)) : w.Write(CByte(&H26)) : w.Write(CByte(8))
            Else
                kinds(i) = "S"c
                w.Write(0) : w.Write(CUShort(1)) : w.Write(CByte(&HE7)) : w.Write(CUShort(8000)) : w.Write(Collation)
            End If
            Dim name = Encoding.Unicode.GetBytes(reader.GetName(i))
            w.Write(CByte(name.Length \ 2)) : w.Write(name)
        Next
        For Each row In rows
            w.Write(CByte(&HD1))
            For i = 0 To row.Length - 1
                Dim value = row(i)
                Select Case kinds(i)
                    Case "D"c
                        If value Is DBNull.Value Then
                            w.Write(CByte(0))
                        Else
                            Dim instant = DateTime.Parse(CStr(value), CultureInfo.InvariantCulture)
                            ' Integer division drops the time to a whole 1/300 second, whereas SQL
                            ' Server rounds datetime values to .000, .003 or .007 seconds.
                            w.Write(CByte(8)) : w.Write(CInt((instant.Date - Epoch).TotalDays)) : w.Write(CUInt(instant.TimeOfDay.Ticks * 3 \ 100000))
                        End If
                    Case "I"c
                        If value Is DBNull.Value Then
                            w.Write(CByte(0))
                        Else
                            w.Write(CByte(8)) : w.Write(CLng(value))
                        End If
                    Case Else
                        If value Is DBNull.Value Then
                            w.Write(CUShort(&HFFFF))
                        Else
                            Dim text = Encoding.Unicode.GetBytes(Convert.ToString(value, CultureInfo.InvariantCulture))
                            w.Write(CUShort(text.Length)) : w.Write(text)
                        End If
                End Select
            Next
        Next
        WriteDone(w, doneToken, &H11, rows.Count)
    End Sub

    Private Function ErrorReply(message As String, doneToken As Byte) As Byte()
        Dim reply As New MemoryStream, w As New BinaryWriter(reply)
        Dim text = Encoding.Unicode.GetBytes(message)
        w.Write(CByte(&HAA)) : w.Write(CUShort(4 + 1 + 1 + 2 + text.Length + 1 + 1 + 4))
        ' Every error carries number 50000, state 1 and severity 16, unlike SQL Server, where each
        ' error has its own number.
        w.Write(50000) : w.Write(CByte(1)) : w.Write(CByte(16))
        w.Write(CUShort(text.Length \ 2)) : w.Write(text) : w.Write(CByte(0)) : w.Write(CByte(0)) : w.Write(1)
        WriteDone(w, doneToken, 2, 0)
        Return reply.ToArray()
    End Function

    ' DONE, DONEPROC or DONEINPROC: status, current command, 8-byte row count.
    Private Sub WriteDone(w As BinaryWriter, token As Byte, status As Integer, count As Long)
        w.Write(token) : w.Write(CUShort(status)) : w.Write(CUShort(0)) : w.Write(count)
    End Sub
End Module
