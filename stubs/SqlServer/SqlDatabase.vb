' Stand-in for SQL Server (for the RetailPOS program's tests and local runs).
' SqlDatabase: the SQLite database behind the stand-in. Creates it from the T-SQL schema, runs translated
' statements with their parameters, and gives each result column the type SQL Server would send.

''' <summary>A result column: Kind is int, bit, float, decimal, datetime, text or binary.</summary>
Friend Class Column
    Public Name As String, Kind As String, Size As Integer = 4, Prec As Integer = 18, Scale As Integer, IsMax As Boolean
End Class

''' <summary>What one statement gave: rows (Columns set) or a row count (-1 when none), or an error.</summary>
Friend Class StatementResult
    Public Columns As List(Of Column)
    Public Rows As New List(Of Object())
    Public Count As Long = -1
    Public CurCmd As Integer
    Public ErrorMessage As String
End Class

Friend Class SqlDatabase
    Const RX As RegexOptions = RegexOptions.IgnoreCase Or RegexOptions.Singleline
    Private Shared ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture
    Private ReadOnly Conn As SqliteConnection
    Private ColTypes As Dictionary(Of String, Dictionary(Of String, String))

    Public Sub New(path As String, schemaFile As String)
        Dim create = Not File.Exists(path)
        Conn = New SqliteConnection("Data Source=" & path & ";Version=3;")
        Conn.Open()
        Exec("PRAGMA synchronous=OFF")
        If Not create Then Return
        Exec("BEGIN")
        Dim bad = Run(File.ReadAllText(schemaFile), Nothing).FirstOrDefault(Function(r) r.ErrorMessage IsNot Nothing)
        Exec("COMMIT")
        If bad Is Nothing Then Return
        Conn.Close()
        File.Delete(path)
        Throw New InvalidDataException(schemaFile & ": " & bad.ErrorMessage)
    End Sub

    Public Sub Close()
        SyncLock Conn
            Conn.Close()
        End SyncLock
    End Sub

    ''' <summary>A session's transaction: the database is its own until it ends, and other sessions wait.</summary>
    Public Sub BeginTransaction()
        Threading.Monitor.Enter(Conn)
        Exec("BEGIN")
    End Sub

    Public Sub EndTransaction(commit As Boolean)
        Exec(If(commit, "COMMIT", "ROLLBACK"))
        Threading.Monitor.Exit(Conn)
    End Sub

    Private Sub Exec(sql As String)
        Using cmd As New SqliteCommand(sql, Conn)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>Runs a T-SQL batch; stops at the first failing statement, whose result carries the error.</summary>
    Public Function Run(batch As String, params As Dictionary(Of String, Object)) As List(Of StatementResult)
        Dim results As New List(Of StatementResult)
        SyncLock Conn
            Try
                For Each stmt As String In TSql.Translate(batch)
                    Dim r As New StatementResult
                    results.Add(r)
                    If stmt <> "" Then Execute(stmt, params, r)
                Next
            Catch ex As Exception
                If results.Count = 0 Then results.Add(New StatementResult)
                results.Last().ErrorMessage = Regex.Replace(ex.Message, "^SQLite error\s*", "")
            End Try
        End SyncLock
        Return results
    End Function

    Private Sub Execute(sql As String, params As Dictionary(Of String, Object), r As StatementResult)
        Dim verb = Regex.Match(sql, "^[\s(]*(\w+)").Groups(1).Value.ToUpper()
        r.CurCmd = If(verb = "SELECT" OrElse verb = "WITH", &HC1, If(verb = "INSERT", &HC3, If(verb = "DELETE", &HC4, If(verb = "UPDATE", &HC5, 0))))
        Using cmd As New SqliteCommand(sql, Conn)
            If params IsNot Nothing Then
                For Each m As Match In Regex.Matches(sql, "@\w+")
                    Dim v As Object = Nothing
                    If params.TryGetValue(m.Value, v) AndAlso Not cmd.Parameters.Contains(m.Value) Then cmd.Parameters.AddWithValue(m.Value, v)
                Next
            End If
            If r.CurCmd <> &HC1 AndAlso verb <> "PRAGMA" Then
                Dim n = cmd.ExecuteNonQuery()
                If r.CurCmd <> 0 Then r.Count = n
                If verb = "CREATE" OrElse verb = "ALTER" OrElse verb = "DROP" Then ColTypes = Nothing
                Return
            End If
            Using rd = cmd.ExecuteReader()
                Dim decl(rd.FieldCount - 1) As String, names(rd.FieldCount - 1) As String
                For i = 0 To decl.Length - 1
                    decl(i) = rd.GetDataTypeName(i) : names(i) = rd.GetName(i)
                Next
                While rd.Read()
                    Dim row(decl.Length - 1) As Object
                    For i = 0 To row.Length - 1 : row(i) = rd.GetValue(i) : Next
                    r.Rows.Add(row)
                End While
                r.Columns = Describe(sql, decl, names, r.Rows)
                r.Count = r.Rows.Count
            End Using
        End Using
    End Sub

    ' Fills c from a declared type such as "tsql_decimal(18,2)"; false when the type says nothing.
    Private Function Declared(decl As String, c As Column) As Boolean
        Dim m = Regex.Match(decl, "^(?:tsql_)?(\w+)\s*(?:\(\s*(\d+)\s*(?:,\s*(\d+)\s*)?\))?$")
        Dim t = m.Groups(1).Value.ToLower()
        c.Kind = TSql.Kind(t)
        c.Size = If(t = "bigint", 8, If(t = "smallint", 2, If(t = "tinyint", 1, 4)))
        If t.EndsWith("money") Then
            c.Prec = 19 : c.Scale = 4
        ElseIf c.Kind = "decimal" Then
            c.Prec = If(m.Groups(2).Success, CInt(m.Groups(2).Value), 18)
            c.Scale = If(m.Groups(3).Success, CInt(m.Groups(3).Value), 0)
        End If
        Return c.Kind <> ""
    End Function

    Private Function Describe(sql As String, decl() As String, names() As String, rows As List(Of Object())) As List(Of Column)
        ' The select list of each UNION branch, to see what a computed column is made of (unknown with *).
        Dim flat = TSql.Flat(sql), branches As New List(Of List(Of String)), start = 0
        For Each u As Match In Regex.Matches(flat, "\bUNION(\s+ALL)?\b|$", RX)
            Dim seg = sql.Substring(start, u.Index - start), f = flat.Substring(start, u.Index - start)
            Dim s = Regex.Match(f, "^\s*SELECT\s+(DISTINCT\s+)?", RX), e = Regex.Match(f, "\b(FROM|ORDER|LIMIT)\b", RX)
            If s.Success Then branches.Add(TSql.SplitTop(seg.Substring(s.Length, If(e.Success, e.Index, seg.Length) - s.Length), ","c))
            start = u.Index + u.Length
        Next
        branches.RemoveAll(Function(b) b.Any(Function(x) x.Trim().EndsWith("*")))
        Dim cols As New List(Of Column)
        For i = 0 To decl.Length - 1
            Dim col = i, c As New Column With {.Name = Regex.Replace(names(i), "^\((.*)\)$", "$1")}
            If Not Declared(decl(i), c) Then
                Infer(c, sql, branches.Where(Function(b) col < b.Count).Select(Function(b) b(col).Trim()).ToList(),
                      rows.Select(Function(row) row(col)).Where(Function(v) Not IsDBNull(v)).ToList())
                ' SQL Server sends no name for an expression without an alias.
                If Not Regex.IsMatch(c.Name, "^[\p{L}_][\p{L}\p{N}_ ]*$") Then c.Name = ""
            End If
            For Each row In rows
                row(i) = Convert(row(i), c)
                If c.Kind = "int" AndAlso TypeOf row(i) Is Long Then   ' a value too large for the column's size
                    Dim v As Long = row(i), max = If(c.Size = 1, 255L, If(c.Size = 2, 32767L, CLng(Integer.MaxValue)))
                    If v > max OrElse v < If(c.Size = 1, 0L, -max - 1) Then c.Size = 8
                End If
                If c.Kind = "text" AndAlso TypeOf row(i) Is String AndAlso CStr(row(i)).Length > 4000 Then c.IsMax = True
            Next
            cols.Add(c)
        Next
        Return cols
    End Function

    ' The type of a computed column: from its values, from the declared columns its expressions use (a SUM over
    ' a decimal(18,2) column is decimal(38,2), as from SQL Server), and from the expression when there are no rows.
    Private Sub Infer(c As Column, sql As String, exprs As List(Of String), vals As List(Of Object))
        Dim first = If(exprs.Count > 0, exprs(0), "")
        If vals.Any(Function(v) TypeOf v Is Byte()) Then
            c.Kind = "binary"
        ElseIf vals.Any(Function(v) TypeOf v Is String) OrElse (vals.Count = 0 AndAlso Regex.IsMatch(first, "^'|\bTHEN\s+'", RX)) Then
            Dim dates = vals.Count > 0 AndAlso vals.All(Function(v) TypeOf v Is String AndAlso Regex.IsMatch(v, "^\d{4}-\d\d-\d\d \d\d:\d\d:\d\d\.\d{3}$"))
            c.Kind = If(dates AndAlso Not Regex.IsMatch(first, "^(RTRIM|LTRIM|UPPER|LOWER|SUBSTR\w*|REPLACE|CAST)\s*\(", RX), "datetime", "text")
        ElseIf vals.Count = 0 AndAlso first.StartsWith("strftime('%Y-%m-%d 00") Then
            c.Kind = "datetime"
        Else
            c.Kind = ""
            For Each e In exprs
                Dim k = SourceKind(sql, e, c, 0)
                If k = "float" OrElse c.Kind = "" Then c.Kind = k
            Next
            If c.Kind <> "" Then Return
            If vals.Any(Function(v) TypeOf v Is Double) Then
                c.Kind = "float"
            ElseIf vals.Count > 0 OrElse Regex.IsMatch(first, "^((IFNULL\s*\(\s*)?COUNT\s*\(.*|CAST\(.*\bAS INTEGER\)|-?\d+)(\s+AS\s+.*)?$", RX) Then
                c.Kind = "int"
            Else
                c.Kind = "text"
            End If
        End If
    End Sub

    ' "float" or "decimal" (setting the scale) when the expression uses such declared columns of the statement's
    ' tables, or an alias defined in the statement (a subquery column) whose expression does; else "".
    Private Function SourceKind(sql As String, expr As String, c As Column, depth As Integer) As String
        expr = Plain(expr)
        If depth > 3 OrElse Regex.IsMatch(expr, "^(IFNULL\s*\(\s*)?COUNT\s*\(", RX) Then Return ""
        If ColTypes Is Nothing Then LoadColTypes()
        Dim tables = ColTypes.Keys.Where(Function(t) Regex.IsMatch(sql, "\b" & Regex.Escape(t) & "\b", RegexOptions.IgnoreCase)).ToList()
        Dim kind = ""
        For Each m As Match In Regex.Matches(expr, "(?<![\w.])(?:\w+\.)?(\w+)\b(?!\s*\()")
            Dim name = m.Groups(1).Value, types As New List(Of String), t As String = Nothing
            For Each tb In tables
                If ColTypes(tb).TryGetValue(name, t) Then types.Add(t)
            Next
            If types.Count = 0 Then   ' an alias: the expressions before "AS name" elsewhere in the statement
                For Each a As Match In Regex.Matches(sql, "\bAS\s+""?" & Regex.Escape(name) & "\b", RX)
                    Dim i = a.Index - 1, d = 0
                    While i >= 0 AndAlso Not ((sql(i) = "("c OrElse sql(i) = ","c) AndAlso d = 0)
                        d += If(sql(i) = ")"c, 1, If(sql(i) = "("c, -1, 0))
                        i -= 1
                    End While
                    Dim e = sql.Substring(i + 1, a.Index - i - 1)
                    If Plain(e) <> expr Then types.Add(SourceKind(sql, e, c, depth + 1))
                Next
            End If
            For Each t In types
                Dim dc As New Column
                If t = "decimal" OrElse t = "float" Then dc.Kind = t Else Declared(t, dc)
                If dc.Kind = "float" Then Return "float"
                If dc.Kind = "decimal" Then kind = "decimal" : c.Prec = 38 : c.Scale = Math.Max(c.Scale, dc.Scale)
            Next
        Next
        Return kind
    End Function

    ' An expression without its alias, its string literals emptied.
    Private Shared Function Plain(expr As String) As String
        Return Regex.Replace(Regex.Replace(expr, "'(?:[^']|'')*'", "''"), "\s+AS\s+(""[^""]*""|\w+)\s*$", "", RX).Trim()
    End Function

    ' Declared types of the tables' columns: table -> column -> type, names case-insensitive.
    Private Sub LoadColTypes()
        ColTypes = New Dictionary(Of String, Dictionary(Of String, String))(StringComparer.OrdinalIgnoreCase)
        Using cmd As New SqliteCommand("SELECT name FROM sqlite_master WHERE type='table'", Conn), rd = cmd.ExecuteReader()
            While rd.Read() : ColTypes(rd.GetString(0)) = New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase) : End While
        End Using
        For Each t In ColTypes.Keys
            Using cmd As New SqliteCommand("PRAGMA table_info(""" & t & """)", Conn), rd = cmd.ExecuteReader()
                While rd.Read() : ColTypes(t)(rd.GetString(1)) = rd.GetString(2) : End While
            End Using
        Next
    End Sub

    Private Shared Function Num(v As Object, ByRef d As Double) As Boolean
        If TypeOf v Is Long OrElse TypeOf v Is Double Then d = CDbl(v) : Return True
        Return TypeOf v Is String AndAlso Double.TryParse(v, NumberStyles.Float, Inv, d)
    End Function

    ' Brings a raw SQLite value to the .NET type of the column kind (DBNull when it can't be read as that kind).
    Private Shared Function Convert(v As Object, c As Column) As Object
        If v Is Nothing OrElse IsDBNull(v) Then Return DBNull.Value
        Dim d As Double, s = TryCast(v, String)
        Select Case c.Kind
            Case "int"
                If TypeOf v Is Long Then Return v
                If Num(v, d) Then Return CLng(Math.Truncate(d))
            Case "bit"
                Dim b As Boolean
                If s IsNot Nothing AndAlso Boolean.TryParse(s, b) Then Return b
                If Num(v, d) Then Return d <> 0
            Case "float"
                If Num(v, d) Then Return d
            Case "decimal"
                Dim m As Decimal
                If TypeOf v Is Long Then Return CDec(v)
                If TypeOf v Is Double Then Return Math.Round(CDec(v), c.Scale)
                If s IsNot Nothing AndAlso Decimal.TryParse(s, NumberStyles.Float, Inv, m) Then Return Math.Round(m, c.Scale)
            Case "datetime"
                Dim dt As DateTime
                If s IsNot Nothing AndAlso (DateTime.TryParseExact(s, {TSql.DateFormat, "yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd HH:mm", "yyyy-MM-dd"}, Inv, DateTimeStyles.None, dt) OrElse
                                            DateTime.TryParse(s, Inv, DateTimeStyles.None, dt)) Then Return dt
            Case "binary"
                Return If(TypeOf v Is Byte(), v, Encoding.UTF8.GetBytes(v.ToString()))
            Case Else
                If TypeOf v Is Byte() Then Return Encoding.UTF8.GetString(v)
                Return If(TypeOf v Is Double, CDbl(v).ToString("R", Inv), v.ToString())
        End Select
        Return DBNull.Value
    End Function
End Class
