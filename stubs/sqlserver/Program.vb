' Stands in for SQL Server, which can't be had on these machines: a small TDS server on 127.0.0.1
' that takes the logins, SQL batches and sp_executesql calls of System.Data.SqlClient and hands the
' SQL on to PostgreSQL through Npgsql, translating only the T-SQL that Bimarestan uses.
' Usage: SqlServerStandIn [port] [schema.sql]. The schema, in T-SQL, is applied to a database
' that has no tables yet when a login first opens it.
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading
Imports Npgsql
Imports NpgsqlTypes

''' <summary>
''' Main takes the port from its first argument (1433 when there is none) and the schema file from
''' its second, then gives each accepted connection its own background thread and Session, so
''' several clients are served side by side. Each Session owns one PostgreSQL connection, opened at
''' login and disposed when the client leaves. It reads whole TDS messages, dispatches on their type
''' and builds every answer with Tokens, which Send then splits into packets. SchemaLock is the one
''' object all sessions share, so only one of them applies the schema at a time.
''' </summary>
Module Program
    Public SchemaFile As String
    Public ReadOnly SchemaLock As New Object

    Sub Main(args As String())
        Dim port = If(args.Length > 0, Integer.Parse(args(0)), 1433)
        If args.Length > 1 Then SchemaFile = args(1)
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

Class Session
    Private Const PacketSize = 4096
    Private Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
    Private ReadOnly client As TcpClient
    Private ReadOnly stream As NetworkStream
    Private pg As NpgsqlConnection

    Private Enum Kind
        Int4
        Int8
        Bit
        Float
        DateTime
        Text
    End Enum

    Sub New(client As TcpClient)
        Me.client = client
        stream = client.GetStream()
    End Sub

    Sub Run()
        Try
            Dim type As Byte, payload As Byte() = Nothing
            Do While ReadMessage(type, payload)
                Select Case type
                    Case 18 ' PRELOGIN: version 11.0, and no encryption
                        Send(New Byte() {0, 0, 11, 0, 6, 1, 0, 17, 0, 1, &HFF, 11, 0, 0, 0, 0, 0, 2})
                    Case 16
                        If Not Login(payload) Then Exit Do
                    Case 1 ' SQL batch, after its ALL_HEADERS
                        Dim skip = BitConverter.ToInt32(payload, 0)
                        Send(Execute(Encoding.Unicode.GetString(payload, skip, payload.Length - skip), Nothing, False))
                    Case 3
                        Dim answer As Byte()
                        Try
                            answer = Rpc(payload)
                        Catch ex As NotSupportedException
                            Dim w As New Tokens
                            w.Fail(ex.Message, 16)
                            w.Done(&HFE, 2, 0, 0)
                            answer = w.ToArray()
                        End Try
                        Send(answer)
                    ' An attention is answered at once with a DONE and cancels nothing. Each batch
                    ' runs to its end before the next message is read, unlike SQL Server, which
                    ' stops the request that is running.
                    Case 6 ' attention
                        Dim w As New Tokens
                        w.Done(&HFD, &H20, 0, 0)
                        Send(w.ToArray())
                    Case Else
                        Dim w As New Tokens
                        w.Fail("The SQL Server stand-in does not take TDS message " & type, 16)
                        w.Done(&HFD, 2, 0, 0)
                        Send(w.ToArray())
                End Select
            Loop
        Catch ex As IOException
        Catch ex As Exception
            Console.WriteLine("A session ended on an error: " & ex.Message)
        Finally
            If pg IsNot Nothing Then pg.Dispose()
            client.Close()
        End Try
    End Sub

    Private Function ReadMessage(ByRef type As Byte, ByRef payload As Byte()) As Boolean
        Dim message As New MemoryStream
        Dim header(7) As Byte
        Do
            If Not ReadExact(header) Then Return False
            type = header(0)
            Dim body((header(2) * 256 + header(3)) - 9) As Byte
            If Not ReadExact(body) Then Return False
            message.Write(body, 0, body.Length)
        Loop Until (header(1) And 1) = 1
        payload = message.ToArray()
        Return True
    End Function

    Private Function ReadExact(buffer As Byte()) As Boolean
        Dim got = 0
        Do While got < buffer.Length
            Dim n = stream.Read(buffer, got, buffer.Length - got)
            If n = 0 Then Return False
            got += n
        Loop
        Return True
    End Function

    ' Sends a tabular result, split into packets.
    Private Sub Send(data As Byte())
        Dim offset = 0, id = 1
        Do
            Dim n = Math.Min(PacketSize - 8, data.Length - offset)
            Dim last = offset + n >= data.Length
            Dim packet(n + 7) As Byte
            packet(0) = 4
            packet(1) = If(last, CByte(1), CByte(0))
            packet(2) = CByte((n + 8) >> 8)
            packet(3) = CByte((n + 8) And &HFF)
            packet(6) = CByte(id And &HFF)
            Array.Copy(data, offset, packet, 8, n)
            stream.Write(packet, 0, packet.Length)
            offset += n
            id += 1
            If last Then Exit Do
        Loop
    End Sub

    ' LOGIN7: opens PostgreSQL with the login's name, password and database.
    Private Function Login(p As Byte()) As Boolean
        Dim field = Function(at As Integer) Encoding.Unicode.GetString(p, BitConverter.ToUInt16(p, at), BitConverter.ToUInt16(p, at + 2) * 2)
        Dim user = field(40), database = field(68)
        Dim secret(BitConverter.ToUInt16(p, 46) * 2 - 1) As Byte
        For i = 0 To secret.Length - 1
            Dim b = p(BitConverter.ToUInt16(p, 44) + i) Xor &HA5
            secret(i) = CByte(((b << 4) Or (b >> 4)) And &HFF)
        Next
        Dim w As New Tokens
        Try
            Dim cs As New NpgsqlConnectionStringBuilder With {.Host = "127.0.0.1", .Username = user, .Password = Encoding.Unicode.GetString(secret), .Database = database}
            pg = New NpgsqlConnection(cs.ConnectionString)
            pg.Open()
            ApplySchema()
        Catch ex As Exception
            w.Fail("Login failed for user '" & user & "'. " & ex.Message, 14, 18456)
            w.Done(&HFD, 2, 0, 0)
            Send(w.ToArray())
            Return False
        End Try
        Dim ack As New Tokens
        ack.Write(CByte(1))
        ack.Write(New Byte() {&H74, 0, 0, 4})
        ack.BVarChar("SQL Server stand-in")
        ack.Write(New Byte() {11, 0, 0, 0})
        w.Token(&HAD, ack)
        Dim db As New Tokens
        db.Write(CByte(1))
        db.BVarChar(database)
        db.BVarChar("master")
        w.Token(&HE3, db)
        Dim collation As New Tokens
        collation.Write(New Byte() {7, 5})
        collation.Write(Session.Collation)
        collation.Write(CByte(0))
        w.Token(&HE3, collation)
        w.Done(&HFD, 0, 0, 0)
        Send(w.ToArray())
        Return True
    End Function

    Private Sub ApplySchema()
        If SchemaFile Is Nothing Then Return
        SyncLock SchemaLock
            Using count As New NpgsqlCommand("SELECT count(*) FROM information_schema.tables WHERE table_schema = 'public'", pg)
                If CLng(count.ExecuteScalar()) > 0 Then Return
            End Using
            Execute(File.ReadAllText(SchemaFile), Nothing, False)
        End SyncLock
    End Sub

    ' RPC: sp_executesql alone, with its statement, its declarations and then its parameters.
    Private Function Rpc(p As Byte()) As Byte()
        Dim pos = BitConverter.ToInt32(p, 0)
        Dim nameLength = BitConverter.ToUInt16(p, pos)
        Dim proc As String
        If nameLength = &HFFFF Then
            proc = If(BitConverter.ToUInt16(p, pos + 2) = 10, "sp_executesql", "procedure " & BitConverter.ToUInt16(p, pos + 2))
            pos += 4
        Else
            proc = Encoding.Unicode.GetString(p, pos + 2, nameLength * 2)
            pos += 2 + nameLength * 2
        End If
        pos += 2
        Dim parameters As New List(Of KeyValuePair(Of String, Object))
        Do While pos < p.Length AndAlso p(pos) <> &H80 AndAlso p(pos) <> &HFF
            Dim name = Encoding.Unicode.GetString(p, pos + 1, p(pos) * 2)
            pos += 2 + p(pos) * 2
            parameters.Add(New KeyValuePair(Of String, Object)(name, ReadValue(p, pos)))
        Loop
        ' Any procedure other than sp_executesql ends in an error here, where SQL Server would run
        ' it.
        If Not proc.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) Then
            Dim w As New Tokens
            w.Fail("The SQL Server stand-in does not run " & proc, 16)
            w.Done(&HFE, 2, 0, 0)
            Return w.ToArray()
        End If
        Return Execute(CStr(parameters(0).Value), parameters.GetRange(Math.Min(2, parameters.Count), Math.Max(0, parameters.Count - 2)), True)
    End Function

    ' A parameter's TYPE_INFO and value: int, nvarchar, ntext and datetime, each maybe null.
    Private Shared Function ReadValue(p As Byte(), ByRef pos As Integer) As Object
        Dim type = p(pos)
        Select Case type
            Case &H26, &H6F ' INTN, DATETIMN
                Dim n = p(pos + 2)
                pos += 3 + n
                If n = 0 Then Return DBNull.Value
                If type = &H6F Then Return New Date(1900, 1, 1).AddDays(BitConverter.ToInt32(p, pos - 8)).AddMilliseconds(Math.Round(BitConverter.ToUInt32(p, pos - 4) * 10 / 3.0))
                If n = 8 Then Return BitConverter.ToInt64(p, pos - 8)
                Return If(n = 4, BitConverter.ToInt32(p, pos - 4), If(n = 2, CInt(BitConverter.ToInt16(p, pos - 2)), CInt(p(pos - 1))))
            Case &HE7 ' NVARCHAR, in one piece or, for (max), in chunks
                Dim maxLength = BitConverter.ToUInt16(p, pos + 1)
                pos += 8
                If maxLength <> &HFFFF Then
                    Dim n = BitConverter.ToUInt16(p, pos)
                    pos += 2
                    If n = &HFFFF Then Return DBNull.Value
                    pos += n
                    Return Encoding.Unicode.GetString(p, pos - n, n)
                End If
                Dim total = BitConverter.ToUInt64(p, pos)
                pos += 8
                If total = ULong.MaxValue Then Return DBNull.Value
                Dim text As New MemoryStream
                Do
                    Dim n = BitConverter.ToInt32(p, pos)
                    text.Write(p, pos + 4, n)
                    pos += 4 + n
                    If n = 0 Then Exit Do
                Loop
                Return Encoding.Unicode.GetString(text.ToArray())
            Case &H63 ' NTEXT
                pos += 10
                Dim n = BitConverter.ToInt32(p, pos)
                pos += 4
                If n < 0 Then Return DBNull.Value
                pos += n
                Return Encoding.Unicode.GetString(p, pos - n, n)
        End Select
        ' A parameter of any other type, such as bit, float or varbinary, ends in this error,
        ' which Run turns into an error answer. SQL Server takes all of them.
        Throw New NotSupportedException("The SQL Server stand-in does not take parameters of TDS type " & type)
    End Function

    ' Runs each statement of a batch on PostgreSQL and answers with its rows and its DONE.
    Private Function Execute(batch As String, parameters As List(Of KeyValuePair(Of String, Object)), inProc As Boolean) As Byte()
        Dim w As New Tokens
        Dim doneToken As Byte = If(inProc, &HFF, &HFD)
        Dim lastDone = -1
        For Each statement In Statements(batch)
            Try
                Using cmd As New NpgsqlCommand(Translate(statement), pg)
                    If parameters IsNot Nothing Then
                        For Each parameter In parameters
                            Dim value = If(parameter.Value, DBNull.Value)
                            Dim pgParameter As New NpgsqlParameter(parameter.Key.TrimStart("@"c), value)
                            If TypeOf value Is String OrElse TypeOf value Is DBNull Then pgParameter.NpgsqlDbType = NpgsqlDbType.Unknown
                            cmd.Parameters.Add(pgParameter)
                        Next
                    End If
                    Using r = cmd.ExecuteReader()
                        If r.FieldCount > 0 Then
                            Dim kinds = Columns(w, r, statement)
                            Dim rows = 0
                            Do While r.Read()
                                Row(w, r, kinds)
                                rows += 1
                            Loop
                            lastDone = w.Position
                            w.Done(doneToken, &H11, &HC1, rows)
                        Else
                            lastDone = w.Position
                            w.Done(doneToken, If(r.RecordsAffected >= 0, &H11, 1), CommandOf(statement), Math.Max(r.RecordsAffected, 0))
                        End If
                    End Using
                End Using
            Catch ex As Exception When TypeOf ex Is NpgsqlException OrElse TypeOf ex Is InvalidOperationException OrElse TypeOf ex Is NotSupportedException
                w.Fail(ex.Message, 16)
                lastDone = w.Position
                w.Done(doneToken, 3, 0, 0)
                ' The first statement that fails ends the whole batch, so later statements never
                ' run. SQL Server, for many errors such as a failed constraint, ends only the
                ' failing statement.
                Exit For
            End Try
        Next
        If inProc Then
            w.Write(CByte(&H79))
            w.Write(0)
            w.Done(&HFE, 0, 0, 0)
        ElseIf lastDone < 0 Then
            w.Done(&HFD, 0, 0, 0)
        Else
            w.ClearMore(lastDone)
        End If
        Return w.ToArray()
    End Function

    Private Shared Function Statements(batch As String) As List(Of String)
        Dim list As New List(Of String)
        Dim start = 0, quoted = False
        For i = 0 To batch.Length
            If i = batch.Length OrElse (batch(i) = ";"c AndAlso Not quoted) Then
                Dim statement = batch.Substring(start, i - start).Trim()
                If statement <> "" Then list.Add(statement)
                start = i + 1
            ElseIf batch(i) = "'"c Then
                quoted = Not quoted
            End If
        Next
        Return list
    End Function

    ' The T-SQL that the project uses, in PostgreSQL's words.
    Public Shared Function Translate(sql As String) As String
        Dim s = Regex.Replace(sql, "\[([^\]]*)\]", "$1")
        s = Regex.Replace(s, "\bdbo\.", "", RegexOptions.IgnoreCase)
        s = Regex.Replace(s, "\bSCOPE_IDENTITY\(\)", "lastval()", RegexOptions.IgnoreCase)
        s = Regex.Replace(s, "'\s*\+", "' ||")
        s = Regex.Replace(s, "\+\s*'", "|| '")
        s = Regex.Replace(s, "\bIDENTITY\s*\(\s*1\s*,\s*1\s*\)", "GENERATED BY DEFAULT AS IDENTITY", RegexOptions.IgnoreCase)
        s = Regex.Replace(s, "\bnvarchar\b", "varchar", RegexOptions.IgnoreCase)
        s = Regex.Replace(s, "\bntext\b", "text", RegexOptions.IgnoreCase)
        Return Regex.Replace(s, "\bdatetime\b", "timestamp", RegexOptions.IgnoreCase)
    End Function

    Private Shared Function CommandOf(statement As String) As Integer
        Select Case statement.Split(" "c, ControlChars.Cr, ControlChars.Lf, ControlChars.Tab)(0).ToUpperInvariant()
            Case "INSERT" : Return &HC3
            Case "DELETE" : Return &HC4
            Case "UPDATE" : Return &HC5
        End Select
        Return 0
    End Function

    ' COLMETADATA, with each name spelt as the statement spells it.
    Private Shared Function Columns(w As Tokens, r As NpgsqlDataReader, statement As String) As Kind()
        Dim kinds(r.FieldCount - 1) As Kind
        w.Write(CByte(&H81))
        w.Write(CUShort(r.FieldCount))
        For i = 0 To r.FieldCount - 1
            w.Write(0)
            w.Write(CUShort(1))
            Select Case Type.GetTypeCode(r.GetFieldType(i))
                Case TypeCode.Int16, TypeCode.Int32
                    kinds(i) = Kind.Int4
                    w.Write(New Byte() {&H26, 4})
                Case TypeCode.Int64
                    kinds(i) = Kind.Int8
                    w.Write(New Byte() {&H26, 8})
                Case TypeCode.Boolean
                    kinds(i) = Kind.Bit
                    w.Write(New Byte() {&H68, 1})
                ' Real, double and decimal columns all go out as 8-byte float, so SqlClient reads
                ' a decimal as Double here, where SQL Server would send it as decimal.
                Case TypeCode.Single, TypeCode.Double, TypeCode.Decimal
                    kinds(i) = Kind.Float
                    w.Write(New Byte() {&H6D, 8})
                Case TypeCode.DateTime
                    kinds(i) = Kind.DateTime
                    w.Write(New Byte() {&H6F, 8})
                Case Else
                    kinds(i) = Kind.Text
                    w.Write(CByte(&HE7))
                    w.Write(CUShort(8000))
                    w.Write(Collation)
            End Select
            Dim name = r.GetName(i)
            Dim spelt = Regex.Match(statement, "(?<![\w@])" & Regex.Escape(name) & "(?!\w)", RegexOptions.IgnoreCase)
            w.BVarChar(If(spelt.Success, spelt.Value, name))
        Next
        Return kinds
    End Function

    Private Shared Sub Row(w As Tokens, r As NpgsqlDataReader, kinds As Kind())
        w.Write(CByte(&HD1))
        For i = 0 To kinds.Length - 1
            If r.IsDBNull(i) Then
                If kinds(i) = Kind.Text Then w.Write(CUShort(&HFFFF)) Else w.Write(CByte(0))
                Continue For
            End If
            Select Case kinds(i)
                Case Kind.Int4
                    w.Write(CByte(4))
                    w.Write(Convert.ToInt32(r.GetValue(i)))
                Case Kind.Int8
                    w.Write(CByte(8))
                    w.Write(r.GetInt64(i))
                Case Kind.Bit
                    w.Write(CByte(1))
                    w.Write(r.GetBoolean(i))
                Case Kind.Float
                    w.Write(CByte(8))
                    w.Write(Convert.ToDouble(r.GetValue(i)))
                Case Kind.DateTime
                    Dim d = r.GetDateTime(i)
                    w.Write(CByte(8))
                    w.Write(CInt((d.Date - New Date(1900, 1, 1)).TotalDays))
                    w.Write(CUInt(Math.Round(d.TimeOfDay.TotalMilliseconds * 0.3)))
                Case Else
                    Dim text = Convert.ToString(r.GetValue(i), Globalization.CultureInfo.InvariantCulture)
                    ' Text is cut to its first 4000 characters here, while SQL Server sends an
                    ' nvarchar(max) or ntext value whole.
                    Dim bytes = Encoding.Unicode.GetBytes(If(text.Length > 4000, text.Substring(0, 4000), text))
                    w.Write(CUShort(bytes.Length))
                    w.Write(bytes)
            End Select
        Next
    End Sub
End Class

' A TDS token stream under construction.
Class Tokens
    Inherits BinaryWriter

    Sub New()
        MyBase.New(New MemoryStream, Encoding.Unicode)
    End Sub

    ReadOnly Property Position As Integer
        Get
            Return CInt(BaseStream.Position)
        End Get
    End Property

    Function ToArray() As Byte()
        Return CType(BaseStream, MemoryStream).ToArray()
    End Function

    Sub BVarChar(s As String)
        Write(CByte(s.Length))
        Write(Encoding.Unicode.GetBytes(s))
    End Sub

    Sub Token(type As Byte, body As Tokens)
        Dim bytes = body.ToArray()
        Write(type)
        Write(CUShort(bytes.Length))
        Write(bytes)
    End Sub

    Sub Done(token As Byte, status As Integer, command As Integer, count As Long)
        Write(token)
        Write(CUShort(status))
        Write(CUShort(command))
        Write(count)
    End Sub

    ' The last DONE of a batch says that no more follow.
    Sub ClearMore(at As Integer)
        Dim bytes = CType(BaseStream, MemoryStream).GetBuffer()
        bytes(at + 1) = CByte(bytes(at + 1) And &HFE)
    End Sub

    ' ERROR: the client throws a SqlException with its message.
    Sub Fail(message As String, severity As Byte, Optional number As Integer = 50000)
        Dim body As New Tokens
        body.Write(number)
        body.Write(CByte(1))
        body.Write(severity)
        body.Write(CUShort(message.Length))
        body.Write(Encoding.Unicode.GetBytes(message))
        body.BVarChar("Bimarestan")
        body.BVarChar("")
        body.Write(1)
        Token(&HAA, body)
    End Sub
End Class
