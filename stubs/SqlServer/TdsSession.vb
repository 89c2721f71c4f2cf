' Stand-in for SQL Server (for the RetailPOS program's tests and local runs).
' TdsSession: one client connection speaking TDS 7.4: PRELOGIN (no encryption), LOGIN7 (any login accepted),
' SQLBatch, RPC (sp_executesql, sp_prepare, sp_prepexec, sp_execute, sp_unprepare), ATTENTION and the
' TransactionManager requests that begin, commit and roll back a local transaction.
Friend Class TdsSession
    Private ReadOnly Client As TcpClient, Net As NetworkStream, Database As SqlDatabase
    Private PacketSize As Integer = 4096
    ''' <summary>
    ''' Prepared handles are shared by every session here, so one connection can execute or
    ''' unprepare another's handle, whereas SQL Server keeps prepared handles per connection.
    ''' </summary>
    Private Shared ReadOnly Prepared As New Dictionary(Of Integer, String())   ' handle -> statement, declarations
    Private Shared LastHandle As Integer
    Private Shared LastTransaction As Long
    Private Transaction As Byte()   ' descriptor of the open transaction, or Nothing
    Private Shared ReadOnly Day0 As New DateTime(1900, 1, 1)
    Private Shared ReadOnly ProcNames As String() = {"sp_executesql", "sp_prepare", "sp_execute", "sp_prepexec", "sp_prepexecrpc", "sp_unprepare"}

    Public Sub New(tcp As TcpClient, db As SqlDatabase)
        Client = tcp : Net = tcp.GetStream() : Database = db
    End Sub

    Public Sub Run()
        Try
            Do
                Dim type As Integer = 0, status As Integer = 0
                Dim data = ReadMessage(type, status)
                If data Is Nothing Then Exit Do
                Dim t As New TokenWriter()
                ' Only the acknowledgement is sent, and no session state is reset: an open
                ' Transaction stays open, whereas SQL Server's connection reset rolls it back and
                ' clears the session.
                If (status And 8) <> 0 Then t.EnvChange(18, "", "")   ' pooled connection reset: acknowledge
                Select Case type
                    Case 18   ' PRELOGIN: VERSION 16.0.1000, ENCRYPTION = NOT_SUP, INSTOPT, MARS off
                        Send(New Byte() {0, 0, 21, 0, 6, 1, 0, 27, 0, 1, 2, 0, 28, 0, 1, 4, 0, 29, 0, 1, &HFF, 16, 0, 3, &HE8, 0, 0, 2, 0, 0})
                        Continue Do
                    Case 16 : Login(data, t)
                    Case 1    ' SQLBatch: ALL_HEADERS, then the text
                        Dim skip = BitConverter.ToInt32(data, 0)
                        WriteResults(t, Database.Run(Encoding.Unicode.GetString(data, skip, data.Length - skip), Nothing), &HFD, True)
                    Case 3 : Rpc(data, t)
                    Case 6 : t.Done(&HFD, &H20, 0, 0)   ' ATTENTION acknowledged
                    Case 14 : TransactionRequest(data, t)
                    Case Else
                        t.ErrorToken("TDS message type " & type & " is not supported by the SQL Server stand-in.")
                        t.Done(&HFD, 2, 0, 0)
                End Select
                Send(t.ToArray())
            Loop
        Catch ex As Exception When Not (TypeOf ex Is IOException OrElse TypeOf ex Is ObjectDisposedException)
            Console.Error.WriteLine("SQL Server stand-in: " & ex.ToString())
        Catch
        Finally
            If Transaction IsNot Nothing Then Database.EndTransaction(False)
            Client.Close()
        End Try
    End Sub

    ' After ALL_HEADERS: 5 TM_BEGIN_XACT, 7 TM_COMMIT_XACT or 8 TM_ROLLBACK_XACT.
    Private Sub TransactionRequest(d As Byte(), t As TokenWriter)
        Dim request = BitConverter.ToUInt16(d, BitConverter.ToInt32(d, 0))
        If request = 5 AndAlso Transaction Is Nothing Then
            Database.BeginTransaction()
            Transaction = BitConverter.GetBytes(Threading.Interlocked.Increment(LastTransaction))
            t.EnvChange(8, Transaction, New Byte() {})
        ElseIf (request = 7 OrElse request = 8) AndAlso Transaction IsNot Nothing Then
            Database.EndTransaction(request = 7)
            t.EnvChange(If(request = 7, 9, 10), New Byte() {}, Transaction)
            Transaction = Nothing
        Else
            t.ErrorToken("Transaction request " & request & " is not supported by the SQL Server stand-in.")
            t.Done(&HFD, 2, 0, 0)
            Return
        End If
        t.Done(&HFD, 0, 0, 0)
    End Sub

    Private Function ReadMessage(ByRef type As Integer, ByRef status As Integer) As Byte()
        Dim ms As New MemoryStream()
        Do
            Dim h = ReadExact(8)
            If h Is Nothing Then Return Nothing
            type = h(0) : status = status Or h(1)
            Dim body = ReadExact(h(2) * 256 + h(3) - 8)
            If body Is Nothing Then Return Nothing
            ms.Write(body, 0, body.Length)
            If (h(1) And 1) <> 0 Then Return ms.ToArray()
        Loop
    End Function

    Private Function ReadExact(n As Integer) As Byte()
        Dim b(n - 1) As Byte, got = 0
        While got < n
            Dim k = Net.Read(b, got, n - got)
            If k <= 0 Then Return Nothing
            got += k
        End While
        Return b
    End Function

    ' Sends a tabular-result message, split into packets of the negotiated size.
    Private Sub Send(data As Byte())
        Dim pos = 0, id = 1, last = False
        Do
            Dim n = Math.Min(PacketSize - 8, data.Length - pos)
            last = pos + n >= data.Length
            Dim p(n + 7) As Byte
            p(0) = 4 : p(1) = If(last, 1, 0) : p(2) = CByte((n + 8) >> 8) : p(3) = CByte((n + 8) And 255) : p(6) = CByte(id And 255)
            Buffer.BlockCopy(data, pos, p, 8, n)
            Net.Write(p, 0, p.Length)
            pos += n : id += 1
        Loop Until last
    End Sub

    Private Sub Login(d As Byte(), t As TokenWriter)
        Dim size = BitConverter.ToInt32(d, 8)
        PacketSize = If(size < 512 OrElse size > 32767, 4096, size)
        Dim catalog = Encoding.Unicode.GetString(d, BitConverter.ToUInt16(d, 68), BitConverter.ToUInt16(d, 70) * 2)
        ' The requested catalog is echoed without checking that it exists, and all statements run
        ' on the one SQLite database; SQL Server fails the login for a database that does not
        ' exist.
        t.EnvChange(1, If(catalog = "", "master", catalog), "master")
        t.SqlCollation()
        t.EnvChange(4, PacketSize.ToString(), "4096")
        t.LoginAck()
        t.Done(&HFD, 0, 0, 0)
    End Sub

    ' Tokens of each statement's result, each DONE (or DONEINPROC) but the request's last with DONE_MORE.
    Private Sub WriteResults(t As TokenWriter, results As List(Of StatementResult), token As Integer, final As Boolean)
        If results.Count = 0 AndAlso final Then t.Done(token, 0, 0, 0)
        For i = 0 To results.Count - 1
            Dim r = results(i), more = If(i < results.Count - 1 OrElse Not final, 1, 0)
            If r.ErrorMessage IsNot Nothing Then
                t.ErrorToken(r.ErrorMessage)
                t.Done(token, 2 Or more, r.CurCmd, 0)
                Continue For
            End If
            If r.Columns IsNot Nothing Then
                t.ColMetaData(r.Columns)
                For Each row In r.Rows : t.Row(r.Columns, row) : Next
            End If
            t.Done(token, If(r.Count >= 0, &H10, 0) Or more, r.CurCmd, Math.Max(r.Count, 0))
        Next
    End Sub

    Private Sub Rpc(d As Byte(), t As TokenWriter)
        Dim failed = False
        Try
            Dim r As New BinaryReader(New MemoryStream(d))
            r.BaseStream.Position = BitConverter.ToInt32(d, 0)   ' skip ALL_HEADERS
            Dim nameLen = r.ReadUInt16(), proc = ""
            Dim procId = If(nameLen = &HFFFF, r.ReadUInt16(), 0)
            If nameLen <> &HFFFF Then
                proc = Encoding.Unicode.GetString(r.ReadBytes(nameLen * 2))
                procId = 10 + Array.IndexOf(ProcNames, proc.ToLower())
            End If
            r.ReadUInt16()   ' option flags
            Dim names As New List(Of String), values As New List(Of Object)
            While r.BaseStream.Position < d.Length
                names.Add(Encoding.Unicode.GetString(r.ReadBytes(r.ReadByte() * 2)))
                r.ReadByte()   ' status flags
                values.Add(ReadValue(r))
            End While
            Dim stmt As String = Nothing, decl As Object = "", first = 0, handle = -1
            Select Case procId
                Case 10 : stmt = values(0) : decl = If(values.Count > 1, values(1), "") : first = 2
                Case 11, 13
                    decl = values(1) : stmt = values(2) : first = 3
                    SyncLock Prepared
                        LastHandle += 1 : handle = LastHandle : Prepared(handle) = {stmt, decl.ToString()}
                    End SyncLock
                    If procId = 11 Then stmt = Nothing
                Case 12
                    SyncLock Prepared
                        If Not Prepared.ContainsKey(CInt(values(0))) Then Throw New ArgumentException("Could not find prepared statement with handle " & values(0).ToString() & ".")
                        stmt = Prepared(CInt(values(0)))(0) : decl = Prepared(CInt(values(0)))(1) : first = 1
                    End SyncLock
                Case 15
                    SyncLock Prepared
                        Prepared.Remove(CInt(values(0)))
                    End SyncLock
                Case Else
                    ' Only the system procedures in ProcNames are handled, and sp_prepexecrpc (id
                    ' 14) has no case, so it ends here too; SQL Server would run it and any user
                    ' stored procedure.
                    Throw New ArgumentException("Could not find stored procedure '" & If(proc = "", "#" & procId, proc) & "'.")
            End Select
            ' Parameters by name; a nameless one takes its name from the declaration list.
            Dim declared = Regex.Matches(decl.ToString(), "@\w+").Cast(Of Match)().Select(Function(m) m.Value).ToList()
            Dim ps As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
            For i = first To values.Count - 1
                Dim n = names(i)
                If n = "" AndAlso i - first < declared.Count Then n = declared(i - first)
                ps(n) = values(i)
            Next
            If stmt IsNot Nothing Then
                Dim results = Database.Run(stmt, ps)
                failed = results.Any(Function(x) x.ErrorMessage IsNot Nothing)
                WriteResults(t, results, &HFF, False)
            End If
            t.ReturnStatus(If(failed, 1, 0))
            If handle >= 0 Then t.ReturnHandle(names(0), handle)
        Catch ex As Exception When Not TypeOf ex Is IOException
            t.ErrorToken(ex.Message) : failed = True
        End Try
        t.Done(&HFE, If(failed, 2, 0), 0, 0)
    End Sub

    ' Reads one RPC parameter (TYPE_INFO, then the value) as a value SQLite can bind:
    ' Long, Double, String (datetimes as TSql.DateFormat), Byte() or DBNull.
    Private Function ReadValue(r As BinaryReader) As Object
        Dim type = r.ReadByte()
        Select Case type
            Case &H26, &H68, &H6D, &H6E, &H6F, &H24, &H6A, &H6C   ' INTN BITN FLTN MONEYN DATETIMN GUID DECIMALN NUMERICN
                r.ReadByte()
                Dim scale = 0
                If type = &H6A OrElse type = &H6C Then r.ReadByte() : scale = r.ReadByte()
                Dim n = r.ReadByte()
                If n = 0 Then Return DBNull.Value
                Dim b = r.ReadBytes(n)
                Select Case type
                    Case &H26 : Return If(n = 1, b(0), If(n = 2, BitConverter.ToInt16(b, 0), If(n = 4, CLng(BitConverter.ToInt32(b, 0)), BitConverter.ToInt64(b, 0))))
                    Case &H68 : Return CLng(b(0))
                    Case &H6D : Return If(n = 4, BitConverter.ToSingle(b, 0), BitConverter.ToDouble(b, 0))
                    ' Money values become Double here, as do decimal and numeric values below, so
                    ' digits beyond Double's precision are lost; SQL Server keeps them exact.
                    Case &H6E : Return If(n = 4, BitConverter.ToInt32(b, 0), (CLng(BitConverter.ToInt32(b, 0)) << 32) Or BitConverter.ToUInt32(b, 4)) / 10000.0
                    Case &H6F
                        If n = 4 Then Return Stamp(Day0.AddDays(BitConverter.ToUInt16(b, 0)).AddMinutes(BitConverter.ToUInt16(b, 2)))
                        Return Stamp(Day0.AddDays(BitConverter.ToInt32(b, 0)).AddMilliseconds(Math.Round(BitConverter.ToUInt32(b, 4) * 10 / 3.0)))
                    Case &H24 : Return New Guid(b).ToString().ToUpper()
                    Case Else   ' sign byte (0 = negative), then the unscaled value, little-endian
                        Dim m(15) As Byte
                        Array.Copy(b, 1, m, 0, n - 1)
                        Return CDbl(New Decimal(BitConverter.ToInt32(m, 0), BitConverter.ToInt32(m, 4), BitConverter.ToInt32(m, 8), b(0) = 0, CByte(scale)))
                End Select
            Case &H28, &H2A   ' DATEN, DATETIME2N: time in 10^-scale seconds (datetime2 only), then days since 0001-01-01
                Dim scale = If(type = &H2A, r.ReadByte(), 0)
                Dim n = r.ReadByte()
                If n = 0 Then Return DBNull.Value
                Dim b = r.ReadBytes(n), ticks As Long = 0
                For k = n - 4 To 0 Step -1 : ticks = (ticks << 8) Or b(k) : Next
                Dim days = CInt(b(n - 3)) Or (CInt(b(n - 2)) << 8) Or (CInt(b(n - 1)) << 16)
                Return Stamp(New DateTime(1, 1, 1).AddDays(days).AddTicks(ticks * CLng(Math.Pow(10, 7 - scale))))
            Case &HE7, &HEF, &HA7, &HAF, &HA5, &HAD   ' NVARCHAR NCHAR VARCHAR CHAR VARBINARY BINARY (max: PLP)
                Dim max = r.ReadUInt16()
                If type <> &HA5 AndAlso type <> &HAD Then r.ReadBytes(5)   ' collation
                Dim b As Byte() = Nothing
                If max = &HFFFF Then
                    If r.ReadUInt64() <> ULong.MaxValue Then
                        Dim ms As New MemoryStream()
                        Do
                            Dim chunk = r.ReadInt32()
                            If chunk = 0 Then Exit Do
                            ms.Write(r.ReadBytes(chunk), 0, chunk)
                        Loop
                        b = ms.ToArray()
                    End If
                Else
                    Dim n = r.ReadUInt16()
                    If n <> &HFFFF Then b = r.ReadBytes(n)
                End If
                If b Is Nothing Then Return DBNull.Value
                If type = &HA5 OrElse type = &HAD Then Return b
                ' Non-Unicode text is always decoded as code page 1252 and the collation read
                ' above is ignored, whereas SQL Server uses the collation's code page.
                Return If(type = &HE7 OrElse type = &HEF, Encoding.Unicode, Encoding.GetEncoding(1252)).GetString(b)
        End Select
        ' Types such as time, datetimeoffset, text, sql_variant or table-valued parameters end
        ' here with an error, although SQL Server accepts them.
        Throw New NotSupportedException("Parameter type 0x" & type.ToString("X2") & " is not supported by the SQL Server stand-in.")
    End Function

    Private Shared Function Stamp(dt As DateTime) As String
        Return dt.ToString(TSql.DateFormat, CultureInfo.InvariantCulture)
    End Function
End Class
