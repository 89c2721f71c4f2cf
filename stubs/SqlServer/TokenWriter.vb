' Stand-in for SQL Server (for the RetailPOS program's tests and local runs).
' TokenWriter: encodes the TDS 7.4 response tokens the stand-in sends (ENVCHANGE, LOGINACK, COLMETADATA, ROW,
' DONE/DONEINPROC/DONEPROC, ERROR, RETURNSTATUS, RETURNVALUE) and the column values in them.
Friend Class TokenWriter
    Private ReadOnly Ms As New MemoryStream()
    Private ReadOnly W As New BinaryWriter(Ms)
    ' SQL_Latin1_General_CP1_CI_AS: LCID 0x0409, case-insensitive flags, sort id 52.
    Private Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
    Private Shared ReadOnly Day0 As New DateTime(1900, 1, 1)

    Public Function ToArray() As Byte()
        Return Ms.ToArray()
    End Function

    Private Sub BVarChar(s As String)
        W.Write(CByte(s.Length)) : W.Write(Encoding.Unicode.GetBytes(s))
    End Sub

    ''' <summary>ENVCHANGE with text values (1 database, 4 packet size; 18 reset-connection ack with "" "").</summary>
    Public Sub EnvChange(type As Integer, newValue As String, oldValue As String)
        W.Write(CByte(&HE3)) : W.Write(CUShort(3 + 2 * (newValue.Length + oldValue.Length)))
        W.Write(CByte(type)) : BVarChar(newValue) : BVarChar(oldValue)
    End Sub

    ''' <summary>ENVCHANGE with binary values (8 begin, 9 commit, 10 rollback of a transaction, with its descriptor).</summary>
    Public Sub EnvChange(type As Integer, newValue As Byte(), oldValue As Byte())
        W.Write(CByte(&HE3)) : W.Write(CUShort(3 + newValue.Length + oldValue.Length))
        W.Write(CByte(type)) : W.Write(CByte(newValue.Length)) : W.Write(newValue) : W.Write(CByte(oldValue.Length)) : W.Write(oldValue)
    End Sub

    Public Sub SqlCollation()
        W.Write(CByte(&HE3)) : W.Write(CUShort(8)) : W.Write(CByte(7)) : W.Write(CByte(5)) : W.Write(Collation) : W.Write(CByte(0))
    End Sub

    Public Sub LoginAck()
        Dim name = "Microsoft SQL Server"
        W.Write(CByte(&HAD)) : W.Write(CUShort(10 + 2 * name.Length)) : W.Write(CByte(1))
        W.Write(New Byte() {&H74, 0, 0, 4}) : BVarChar(name) : W.Write(New Byte() {16, 0, 3, &HE8})
    End Sub

    ''' <summary>DONE (&amp;HFD), DONEPROC (&amp;HFE) or DONEINPROC (&amp;HFF).</summary>
    Public Sub Done(token As Integer, status As Integer, curCmd As Integer, count As Long)
        W.Write(CByte(token)) : W.Write(CUShort(status)) : W.Write(CUShort(curCmd)) : W.Write(count)
    End Sub

    Public Sub ErrorToken(message As String)
        Dim server = "SQLSTANDIN", msg = If(message.Length > 4000, message.Substring(0, 4000), message)
        W.Write(CByte(&HAA)) : W.Write(CUShort(14 + 2 * (msg.Length + server.Length)))
        W.Write(50000) : W.Write(CByte(1)) : W.Write(CByte(16))
        W.Write(CUShort(msg.Length)) : W.Write(Encoding.Unicode.GetBytes(msg)) : BVarChar(server) : BVarChar("") : W.Write(1)
    End Sub

    Public Sub ReturnStatus(value As Integer)
        W.Write(CByte(&H79)) : W.Write(value)
    End Sub

    ''' <summary>RETURNVALUE of the int OUTPUT parameter at ordinal 0 (the handle of sp_prepare/sp_prepexec).</summary>
    Public Sub ReturnHandle(name As String, handle As Integer)
        W.Write(CByte(&HAC)) : W.Write(CUShort(0)) : BVarChar(name) : W.Write(CByte(1)) : W.Write(0) : W.Write(CUShort(1))
        W.Write(New Byte() {&H26, 4, 4}) : W.Write(handle)
    End Sub

    Public Sub ColMetaData(cols As List(Of Column))
        W.Write(CByte(&H81)) : W.Write(CUShort(cols.Count))
        For Each c In cols
            ' Every column is flagged nullable whatever its definition, whereas SQL Server reports
            ' each column's own nullability.
            W.Write(0) : W.Write(CUShort(1))   ' user type, flags (nullable)
            Select Case c.Kind
                Case "int" : W.Write(New Byte() {&H26, CByte(c.Size)})
                Case "bit" : W.Write(New Byte() {&H68, 1})
                Case "float" : W.Write(New Byte() {&H6D, 8})
                ' Length 17 is used for every precision, whereas SQL Server uses 5, 9, 13 or 17
                ' bytes depending on precision.
                Case "decimal" : W.Write(New Byte() {&H6A, 17, CByte(c.Prec), CByte(c.Scale)})
                Case "datetime" : W.Write(New Byte() {&H6F, 8})
                ' Binary always goes out as varbinary(max) and other kinds as nvarchar of 8000
                ' bytes or max in one fixed collation, not as the declared type and length SQL
                ' Server would report.
                Case "binary" : W.Write(CByte(&HA5)) : W.Write(CUShort(&HFFFF))
                Case Else : W.Write(CByte(&HE7)) : W.Write(CUShort(If(c.IsMax, &HFFFF, 8000))) : W.Write(Collation)
            End Select
            BVarChar(c.Name)
        Next
    End Sub

    Public Sub Row(cols As List(Of Column), values As Object())
        W.Write(CByte(&HD1))
        For i = 0 To cols.Count - 1
            Dim c = cols(i), v = values(i)
            Dim plp = c.Kind = "binary" OrElse (c.Kind = "text" AndAlso c.IsMax)
            If IsDBNull(v) Then
                If plp Then
                    W.Write(ULong.MaxValue)
                ElseIf c.Kind = "text" Then
                    W.Write(CUShort(&HFFFF))
                Else
                    W.Write(CByte(0))
                End If
                Continue For
            End If
            Select Case c.Kind
                Case "int"
                    W.Write(CByte(c.Size))
                    Select Case c.Size
                        Case 1 : W.Write(CByte(v))
                        Case 2 : W.Write(CShort(v))
                        Case 4 : W.Write(CInt(v))
                        Case Else : W.Write(CLng(v))
                    End Select
                Case "bit" : W.Write(CByte(1)) : W.Write(CByte(If(CBool(v), 1, 0)))
                Case "float" : W.Write(CByte(8)) : W.Write(CDbl(v))
                Case "decimal"
                    ' sign byte (1 = positive), then the value times 10^scale as a 128-bit little-endian integer
                    Dim m As Decimal = v, f As Decimal = 1
                    For k = 1 To c.Scale : f *= 10 : Next
                    Dim bits = Decimal.GetBits(Decimal.Truncate(Math.Abs(m) * f))
                    W.Write(CByte(17)) : W.Write(CByte(If(m < 0, 0, 1))) : W.Write(bits(0)) : W.Write(bits(1)) : W.Write(bits(2)) : W.Write(0)
                Case "datetime"
                    ' days since 1900-01-01, then 1/300 seconds since midnight
                    Dim dt As DateTime = v
                    Dim days = (dt.Date - Day0).Days, ticks = CLng(Math.Round(dt.TimeOfDay.TotalMilliseconds * 0.3))
                    If ticks >= 25920000 Then ticks = 0 : days += 1
                    W.Write(CByte(8)) : W.Write(days) : W.Write(CUInt(ticks))
                Case Else
                    Dim b = If(c.Kind = "binary", CType(v, Byte()), Encoding.Unicode.GetBytes(CStr(v)))
                    If plp Then
                        W.Write(CULng(b.Length))
                        If b.Length > 0 Then W.Write(b.Length) : W.Write(b)
                        W.Write(0)
                    Else
                        W.Write(CUShort(b.Length)) : W.Write(b)
                    End If
            End Select
        Next
    End Sub
End Class
