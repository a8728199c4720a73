' Stand-in for SQL Server's side of one client connection: the TDS protocol as far as
' System.Data.SqlClient uses it (PRELOGIN without encryption, LOGIN7, SQL batches, RPC
' sp_executesql, transaction-manager requests), each statement run on the SQLite store.
Class TdsSession
    Private Enum Kind
        Int
        BigInt
        Float
        DateTime
        SmallDateTime
        NVarChar
    End Enum

    Private Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34} ' SQL_Latin1_General_CP1_CI_AS
    Private Shared ReadOnly Epoch As New Date(1900, 1, 1)
    Private ReadOnly client As TcpClient
    Private ReadOnly net As NetworkStream
    Private ReadOnly buf As New MemoryStream
    Private ReadOnly w As New BinaryWriter(buf)
    Private packetSize As Integer = 4096
    Private dbName As String
    Private db As DbConnection
    Private txId As Long

    Sub New(c As TcpClient)
        client = c
        net = c.GetStream()
    End Sub

    Sub Run()
        Try
            Do
                Dim type As Byte
                Dim data = ReadMessage(type)
                If data Is Nothing Then Exit Do
                Select Case type
                    Case &H12 : Prelogin()
                    Case &H10 : Login(data)
                    Case &H1 : Execute(Encoding.Unicode.GetString(data, BitConverter.ToInt32(data, 0), data.Length - BitConverter.ToInt32(data, 0)), New Dictionary(Of String, Object), False)
                    Case &H3 : Rpc(data)
                    Case &HE : TransactionRequest(data)
                    Case &H6 : Done(&HFD, &H20, 0)
                End Select
                Send()
            Loop
        Catch ex As Exception
            If Not TypeOf ex Is IOException Then Console.WriteLine(ex.ToString())
        Finally
            If db IsNot Nothing Then db.Dispose()
            client.Close()
        End Try
    End Sub

    Private Function ReadMessage(ByRef type As Byte) As Byte()
        Dim ms As New MemoryStream
        Do
            Dim h = ReadExact(8)
            If h Is Nothing Then Return Nothing
            type = h(0)
            Dim body = ReadExact(((CInt(h(2)) << 8) Or h(3)) - 8)
            If body Is Nothing Then Return Nothing
            ms.Write(body, 0, body.Length)
            If (h(1) And 1) <> 0 Then Return ms.ToArray()
        Loop
    End Function

    Private Function ReadExact(n As Integer) As Byte()
        Dim b(n - 1) As Byte, got = 0
        While got < n
            Dim k = net.Read(b, got, n - got)
            If k = 0 Then Return Nothing
            got += k
        End While
        Return b
    End Function

    ''' <summary>Sends the collected tokens as tabular-result packets of the agreed size.</summary>
    Private Sub Send()
        Dim data = buf.ToArray(), pos = 0, id = 1
        If data.Length = 0 Then Return
        buf.SetLength(0)
        Do
            Dim n = Math.Min(packetSize - 8, data.Length - pos)
            Dim last = pos + n >= data.Length
            net.Write(New Byte() {4, CByte(If(last, 1, 0)), CByte((n + 8) >> 8), CByte((n + 8) And &HFF), 0, 0, CByte(id And &HFF), 0}, 0, 8)
            net.Write(data, pos, n)
            pos += n : id += 1
            If last Then Exit Do
        Loop
    End Sub

    Private Sub Prelogin()
        ' Options VERSION, ENCRYPTION (2 = not supported), INSTOPT, MARS; 4 * 5 header bytes + terminator.
        Dim opts = {New Byte() {15, 0, 7, &HD0, 0, 0}, New Byte() {2}, New Byte() {0}, New Byte() {0}}
        Dim ids As Byte() = {0, 1, 2, 4}, offset = 21
        For k = 0 To 3
            w.Write(ids(k)) : w.Write(CByte(offset >> 8)) : w.Write(CByte(offset And &HFF)) : w.Write(CByte(0)) : w.Write(CByte(opts(k).Length))
            offset += opts(k).Length
        Next
        w.Write(CByte(&HFF))
        For Each o In opts : w.Write(o) : Next
    End Sub

    Private Sub Login(data As Byte())
        ' Only the database name is read from the LOGIN7 record; the user name and password are
        ' never checked, while SQL Server rejects a login whose credentials fail.
        Dim requested = Encoding.Unicode.GetString(data, BitConverter.ToUInt16(data, 68), BitConverter.ToUInt16(data, 70) * 2)
        dbName = SqliteStore.Find(requested)
        If dbName Is Nothing Then
            WriteError(4060, "Cannot open database """ & requested & """ requested by the login. The login failed.")
            Done(&HFD, 2, 0)
            Return
        End If
        db = SqliteStore.Open(dbName)
        Dim size = BitConverter.ToInt32(data, 8)
        EnvChange(1, BVarChar(dbName), BVarChar("master"))
        EnvChange(7, BVarBinary(Collation), BVarBinary({}))
        Dim prog = BVarChar("Microsoft SQL Server")
        w.Write(CByte(&HAD)) : w.Write(CUShort(1 + 4 + prog.Length + 4))
        w.Write(CByte(1)) : w.Write(New Byte() {&H74, 0, 0, 4}) : w.Write(prog) : w.Write(New Byte() {15, 0, 7, &HD0})
        EnvChange(4, BVarChar(size.ToString()), BVarChar(packetSize.ToString()))
        Done(&HFD, 0, 0)
        Send()
        packetSize = size
    End Sub

    ''' <summary>RPC: sp_executesql(statement, parameter declarations, parameters...).</summary>
    Private Sub Rpc(data As Byte())
        Dim r As New BinaryReader(New MemoryStream(data))
        r.BaseStream.Position = r.ReadInt32()
        Dim nameLength = r.ReadUInt16()
        Dim proc = If(nameLength = &HFFFF, "#" & r.ReadUInt16(), Encoding.Unicode.GetString(r.ReadBytes(nameLength * 2)))
        r.ReadUInt16()
        Dim sql As String = Nothing, params As New Dictionary(Of String, Object), index = 0
        Try
            ' Only sp_executesql, called by name or by procedure ID 10, can run here, while SQL
            ' Server runs any stored procedure.
            If proc <> "#10" AndAlso Not proc.EndsWith("sp_executesql", StringComparison.OrdinalIgnoreCase) Then
                Throw New NotSupportedException("Could not find stored procedure '" & proc & "'.")
            End If
            While r.BaseStream.Position < r.BaseStream.Length
                Dim name = Encoding.Unicode.GetString(r.ReadBytes(r.ReadByte() * 2))
                r.ReadByte()
                Dim value = ReadValue(r)
                If index = 0 Then sql = CStr(value)
                If index > 1 Then params(name) = If(TypeOf value Is Date, CDate(value).ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture), value)
                index += 1
            End While
        Catch ex As Exception
            WriteError(50000, ex.Message)
            Done(&HFE, 2, 0)
            Return
        End Try
        Execute(sql, params, True)
    End Sub

    ''' <summary>Reads one RPC parameter's TYPE_INFO and value.</summary>
    Private Function ReadValue(r As BinaryReader) As Object
        Dim t = r.ReadByte()
        Select Case t
            Case &H26, &H68, &H6D, &H6F ' INTN, BITN, FLTN, DATETIMN
                r.ReadByte()
                Dim n = r.ReadByte()
                If n = 0 Then Return DBNull.Value
                Dim b = r.ReadBytes(n)
                If t = &H68 Then Return b(0) <> 0
                If t = &H6D Then Return If(n = 4, CDbl(BitConverter.ToSingle(b, 0)), BitConverter.ToDouble(b, 0))
                If t = &H6F AndAlso n = 4 Then Return Epoch.AddDays(BitConverter.ToUInt16(b, 0)).AddMinutes(BitConverter.ToUInt16(b, 2))
                If t = &H6F Then Return Epoch.AddDays(BitConverter.ToInt32(b, 0)).AddTicks(BitConverter.ToUInt32(b, 4) * 100000L \ 3)
                Select Case n
                    Case 1 : Return CInt(b(0))
                    Case 2 : Return CInt(BitConverter.ToInt16(b, 0))
                    Case 4 : Return BitConverter.ToInt32(b, 0)
                    Case Else : Return BitConverter.ToInt64(b, 0)
                End Select
            Case &H2A, &H28 ' DATETIME2N, DATEN
                Dim scale = If(t = &H2A, r.ReadByte(), 0)
                Dim n = r.ReadByte()
                If n = 0 Then Return DBNull.Value
                Dim b = r.ReadBytes(n)
                Dim time As Long = 0
                For k = n - 4 To 0 Step -1 : time = time * 256 + b(k) : Next
                Return New Date(0).AddDays(b(n - 3) Or (CInt(b(n - 2)) << 8) Or (CInt(b(n - 1)) << 16)).AddTicks(time * CLng(10 ^ (7 - scale)))
            Case &HE7, &HEF, &HA7, &HAF ' NVARCHAR, NCHAR, VARCHAR, CHAR
                Dim max = r.ReadUInt16()
                r.ReadBytes(5)
                Dim b As Byte()
                If max = &HFFFF Then
                    b = ReadPlp(r)
                Else
                    Dim n = r.ReadUInt16()
                    b = If(n = &HFFFF, Nothing, r.ReadBytes(n))
                End If
                If b Is Nothing Then Return DBNull.Value
                Return If(t = &HE7 OrElse t = &HEF, Encoding.Unicode, Encoding.GetEncoding(1252)).GetString(b)
        End Select
        ' Types such as DECIMAL, MONEY, UNIQUEIDENTIFIER and VARBINARY are refused here, though
        ' SQL Server accepts them as RPC parameters.
        Throw New NotSupportedException("Parameter type 0x" & t.ToString("X2") & " is not supported.")
    End Function

    Private Shared Function ReadPlp(r As BinaryReader) As Byte()
        If r.ReadUInt64() = UInt64.MaxValue Then Return Nothing
        Dim ms As New MemoryStream
        Do
            Dim n = r.ReadUInt32()
            If n = 0 Then Return ms.ToArray()
            ms.Write(r.ReadBytes(CInt(n)), 0, CInt(n))
        Loop
    End Function

    ''' <summary>Transaction-manager request: begin (5), commit (7) or rollback (8).</summary>
    Private Sub TransactionRequest(data As Byte())
        Dim request = BitConverter.ToUInt16(data, BitConverter.ToInt32(data, 0))
        Try
            Select Case request
                Case 5
                    ' The isolation level and transaction name carried in the begin request are
                    ' ignored here, unlike SQL Server, which applies them.
                    Run("BEGIN")
                    txId += 1
                    EnvChange(8, BVarBinary(BitConverter.GetBytes(txId)), BVarBinary({}))
                Case 7, 8
                    Run(If(request = 7, "COMMIT", "ROLLBACK"))
                    EnvChange(If(request = 7, 9, 10), BVarBinary({}), BVarBinary(BitConverter.GetBytes(txId)))
                Case Else
                    Throw New NotSupportedException("Transaction request " & request & " is not supported.")
            End Select
            Done(&HFD, 0, 0)
        Catch ex As Exception
            WriteError(50000, ex.Message)
            Done(&HFD, 2, 0)
        End Try
    End Sub

    Private Sub Run(sql As String)
        Using cmd = db.CreateCommand()
            cmd.CommandText = sql
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' Runs a batch statement by statement: a result set (COLMETADATA, ROW) or a row count
    ''' each, DONE (DONEINPROC in an RPC) after each; the first failure ends it with an ERROR.
    ''' </summary>
    Private Sub Execute(sql As String, params As Dictionary(Of String, Object), inProc As Boolean)
        Console.WriteLine(dbName & ": " & sql & If(params.Count = 0, "", " [" & String.Join(", ", params.Select(Function(p) p.Key & "=" & Convert.ToString(p.Value))) & "]"))
        Try
            For Each stmt In SqliteStore.Statements(sql, db)
                Dim count As Long, isSelect = False
                Using cmd = db.CreateCommand()
                    cmd.CommandText = stmt
                    For Each p In params.Where(Function(x) Regex.IsMatch(stmt, Regex.Escape(x.Key) & "\b", RegexOptions.IgnoreCase))
                        Dim dp = cmd.CreateParameter()
                        dp.ParameterName = p.Key
                        dp.Value = p.Value
                        cmd.Parameters.Add(dp)
                    Next
                    Using r = cmd.ExecuteReader()
                        isSelect = r.FieldCount > 0
                        count = If(isSelect, WriteResult(r), Math.Max(r.RecordsAffected, 0))
                    End Using
                End Using
                ' Every statement other than a SELECT reports command 0, whereas SQL Server names
                ' INSERT, UPDATE or DELETE in its DONE tokens.
                Done(If(inProc, &HFF, &HFD), &H11, count, If(isSelect, &HC1, 0))
            Next
        Catch ex As Exception
            Dim text = ex.Message.Replace(vbCr, "").Split({vbLf(0)}, StringSplitOptions.RemoveEmptyEntries)
            ' Only two error numbers occur here: 208 for a missing table and 50000 for every other
            ' failure, whereas SQL Server gives each kind of error its own number, such as one for
            ' a key violation.
            WriteError(If(ex.Message.Contains("no such table"), 208, 50000), text.Last())
            Done(If(inProc, &HFE, &HFD), 2, 0)
            Return
        End Try
        If inProc Then
            w.Write(CByte(&H79)) : w.Write(0)
            Done(&HFE, 0, 0)
        Else
            Done(&HFD, 0, 0)
        End If
    End Sub

    Private Function WriteResult(r As DbDataReader) As Long
        Dim n = r.FieldCount, rows As New List(Of Object())
        While r.Read()
            Dim v(n - 1) As Object
            r.GetValues(v)
            rows.Add(v)
        End While
        Dim kinds(n - 1) As Kind
        w.Write(CByte(&H81)) : w.Write(CUShort(n))
        For i = 0 To n - 1
            Dim c = i
            kinds(i) = KindOf(r.GetDataTypeName(i), rows.Select(Function(x) x(c)).Where(Function(x) Not IsDBNull(x)).ToList())
            w.Write(0) : w.Write(CUShort(1))
            Select Case kinds(i)
                Case Kind.Int : w.Write(New Byte() {&H26, 4})
                Case Kind.BigInt : w.Write(New Byte() {&H26, 8})
                Case Kind.Float : w.Write(New Byte() {&H6D, 8})
                Case Kind.DateTime : w.Write(New Byte() {&H6F, 8})
                Case Kind.SmallDateTime : w.Write(New Byte() {&H6F, 4})
                ' Every string column is described as NVARCHAR(MAX) with this one collation,
                ' whatever length or collation it was declared with, unlike SQL Server.
                Case Kind.NVarChar : w.Write(New Byte() {&HE7, &HFF, &HFF}) : w.Write(Collation)
            End Select
            w.Write(BVarChar(r.GetName(i)))
        Next
        For Each row In rows
            w.Write(CByte(&HD1))
            For i = 0 To n - 1
                WriteValue(kinds(i), row(i))
            Next
        Next
        Return rows.Count
    End Function

    ''' <summary>The TDS type of a column: from its declared type, else from its values.</summary>
    Private Shared Function KindOf(declared As String, values As List(Of Object)) As Kind
        Dim t = If(declared, "").ToUpperInvariant()
        If t.Contains("SMALLDATETIME") Then Return Kind.SmallDateTime
        If t.Contains("DATE") OrElse t.Contains("TIME") Then Return Kind.DateTime
        If t.Contains("CHAR") OrElse t.Contains("TEXT") Then Return Kind.NVarChar
        If t.Contains("REAL") OrElse t.Contains("FLOA") OrElse t.Contains("DOUB") Then Return Kind.Float
        If values.Count = 0 Then Return If(t.Contains("INT"), Kind.Int, Kind.NVarChar)
        Dim v = values(0)
        ' A Boolean value makes an INT column here, and a Decimal value below makes a FLOAT
        ' column, where SQL Server would report BIT and DECIMAL columns.
        If t.Contains("INT") OrElse TypeOf v Is Long OrElse TypeOf v Is Integer OrElse TypeOf v Is Short OrElse TypeOf v Is Byte OrElse TypeOf v Is Boolean Then
            Return If(values.All(Function(x) Convert.ToInt64(x) >= Integer.MinValue AndAlso Convert.ToInt64(x) <= Integer.MaxValue), Kind.Int, Kind.BigInt)
        End If
        If TypeOf v Is Double OrElse TypeOf v Is Single OrElse TypeOf v Is Decimal Then Return Kind.Float
        If TypeOf v Is Date Then Return Kind.DateTime
        Return Kind.NVarChar
    End Function

    Private Sub WriteValue(k As Kind, v As Object)
        If IsDBNull(v) OrElse v Is Nothing Then
            If k = Kind.NVarChar Then w.Write(UInt64.MaxValue) Else w.Write(CByte(0))
            Return
        End If
        Select Case k
            Case Kind.Int : w.Write(CByte(4)) : w.Write(Convert.ToInt32(v))
            Case Kind.BigInt : w.Write(CByte(8)) : w.Write(Convert.ToInt64(v))
            Case Kind.Float : w.Write(CByte(8)) : w.Write(Convert.ToDouble(v))
            Case Kind.DateTime, Kind.SmallDateTime
                Dim d = If(TypeOf v Is Date, CDate(v), Date.Parse(CStr(v), CultureInfo.InvariantCulture))
                Dim days = (d.Date - Epoch).Days
                If k = Kind.SmallDateTime Then
                    ' smalldatetime keeps whole minutes, rounded to the nearest.
                    Dim minutes = CInt(Math.Round(d.TimeOfDay.TotalSeconds / 60 - 0.0000001))
                    If minutes = 1440 Then days += 1 : minutes = 0
                    w.Write(CByte(4)) : w.Write(CUShort(days)) : w.Write(CUShort(minutes))
                Else
                    Dim ticks = CLng(Math.Round(d.TimeOfDay.Ticks * 3 / 100000.0))
                    If ticks = 25920000 Then days += 1 : ticks = 0
                    w.Write(CByte(8)) : w.Write(days) : w.Write(CUInt(ticks))
                End If
            Case Kind.NVarChar
                Dim b = Encoding.Unicode.GetBytes(If(TypeOf v Is Date, CDate(v).ToString("yyyy-MM-dd HH:mm:ss.fff"), Convert.ToString(v, CultureInfo.InvariantCulture)))
                w.Write(CULng(b.Length))
                If b.Length > 0 Then w.Write(CUInt(b.Length)) : w.Write(b)
                w.Write(0UI)
        End Select
    End Sub

    Private Sub Done(token As Integer, status As Integer, count As Long, Optional command As Integer = 0)
        ' command &HC1 (SELECT) keeps a result set's row count out of ExecuteNonQuery's total.
        w.Write(CByte(token)) : w.Write(CUShort(status)) : w.Write(CUShort(command)) : w.Write(count)
    End Sub

    Private Sub WriteError(number As Integer, message As String)
        Dim server = BVarChar("SqlServer"), text = Encoding.Unicode.GetBytes(message)
        w.Write(CByte(&HAA)) : w.Write(CUShort(4 + 1 + 1 + 2 + text.Length + server.Length + 1 + 4))
        ' Severity is always 16, and the state and line number are always 1, while SQL Server sets
        ' them from the actual error.
        w.Write(number) : w.Write(CByte(1)) : w.Write(CByte(16))
        w.Write(CUShort(message.Length)) : w.Write(text) : w.Write(server) : w.Write(CByte(0)) : w.Write(1)
    End Sub

    Private Sub EnvChange(type As Integer, newValue As Byte(), oldValue As Byte())
        w.Write(CByte(&HE3)) : w.Write(CUShort(1 + newValue.Length + oldValue.Length))
        w.Write(CByte(type)) : w.Write(newValue) : w.Write(oldValue)
    End Sub

    Private Shared Function BVarChar(s As String) As Byte()
        Return New Byte() {CByte(s.Length)}.Concat(Encoding.Unicode.GetBytes(s)).ToArray()
    End Function

    Private Shared Function BVarBinary(b As Byte()) As Byte()
        Return New Byte() {CByte(b.Length)}.Concat(b).ToArray()
    End Function
End Class
