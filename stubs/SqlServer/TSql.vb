' Stand-in for SQL Server (for the RetailPOS program's tests and local runs).
' TSql: rewrites the T-SQL the program sends into SQLite SQL with regex/token rewrites (no parser):
' splits a batch on ';', drops SET statements, and translates [names], dbo., N'..', "> =", ISNULL, LEN,
' GETDATE(), DAY/MONTH/YEAR, CAST/CONVERT to date, TOP n, SCOPE_IDENTITY and CREATE TABLE (types, IDENTITY).
Friend Module TSql
    Const RX As RegexOptions = RegexOptions.IgnoreCase Or RegexOptions.Singleline
    ' Datetime values are kept as text in this format, so that comparisons and ORDER BY work on text.
    Public Const DateFormat As String = "yyyy-MM-dd HH:mm:ss.fff"
    Const SqlNow As String = "(strftime('%Y-%m-%d %H:%M:%f','now','localtime'))"

    ''' <summary>Translates a batch into one SQLite text per T-SQL statement ("" for a statement to skip).</summary>
    Public Function Translate(batch As String) As List(Of String)
        ' String literals are set aside first, so that no rewrite touches their text.
        Dim lits As New List(Of String)
        Dim code = Regex.Replace(batch, "(?:(?<!\w)[Nn])?'(?:[^']|'')*'",
                                 Function(m)
                                     ' a date literal is written in DateFormat, as datetime values are stored
                                     Dim v = m.Value.TrimStart("N"c, "n"c), d As DateTime
                                     If Regex.IsMatch(v, "^'\d{4}-\d\d-\d\d( \d\d:\d\d(:\d\d(\.\d{1,3})?)?)?'$") AndAlso
                                        DateTime.TryParse(v.Trim("'"c), CultureInfo.InvariantCulture, DateTimeStyles.None, d) Then v = "'" & d.ToString(DateFormat, CultureInfo.InvariantCulture) & "'"
                                     lits.Add(v)
                                     Return ChrW(1) & (lits.Count - 1) & ChrW(2)
                                 End Function)
        code = Regex.Replace(code, "--[^\r\n]*|/\*.*?\*/", " ", RX)
        code = Regex.Replace(code, "^\s*GO\s*$", ";", RegexOptions.IgnoreCase Or RegexOptions.Multiline)
        Dim result As New List(Of String)
        For Each part In code.Split(";"c)
            If part.Trim() = "" Then Continue For
            Dim s = Statement(part.Trim())
            result.Add(Regex.Replace(s, ChrW(1) & "(\d+)" & ChrW(2), Function(m) lits(CInt(m.Groups(1).Value))))
        Next
        Return result
    End Function

    Private Function Statement(s As String) As String
        If Regex.IsMatch(s, "^SET\s", RX) Then Return ""
        s = Regex.Replace(s, "\[([^\]]*)\]", """$1""")
        s = Regex.Replace(s, "(\bdbo|""dbo"")\.", "", RX)
        s = Regex.Replace(s, "([<>!])\s+=", "$1=")
        s = Regex.Replace(s, "\bISNULL\s*\(", "IFNULL(", RX)
        s = Regex.Replace(s, "@@IDENTITY|\bSCOPE_IDENTITY\s*\(\s*\)", "last_insert_rowid()", RX)
        For Each part In {"DAY %d", "MONTH %m", "YEAR %Y"}
            Dim f = part.Split(" "c)
            s = ReplaceFunc(s, f(0), Function(a) "CAST(strftime('" & f(1) & "'," & a & ") AS INTEGER)")
        Next
        s = ReplaceFunc(s, "CAST", Function(a)
                                       Dim m = Regex.Match(a, "^(.*)\s+AS\s+(date|datetime|smalldatetime)\s*$", RX)
                                       Return If(m.Success, AsDate(m.Groups(1).Value, m.Groups(2).Value), "CAST(" & a & ")")
                                   End Function)
        s = ReplaceFunc(s, "CONVERT", Function(a)
                                          Dim p = SplitTop(a, ","c), t = p(0).Trim()
                                          If Regex.IsMatch(t, "^(date|datetime|smalldatetime)$", RX) Then Return AsDate(p(1), t)
                                          Return "CAST(" & p(1) & " AS " & t & ")"
                                      End Function)
        s = ReplaceFunc(s, "LEN", Function(a) "LENGTH(RTRIM(" & a & "))")
        ' TOP n / TOP (n) becomes LIMIT n at the end of its SELECT (the statement or the enclosing parentheses).
        Do
            Dim m = Regex.Match(s, "(?<=\bSELECT\s+(DISTINCT\s+)?)TOP\s*(?:\(\s*(\d+)\s*\)|(\d+))\s*", RX)
            If Not m.Success Then Exit Do
            Dim e = Closing(s, m.Index)
            If e < 0 Then e = s.Length
            s = s.Substring(0, m.Index) & s.Substring(m.Index + m.Length, e - m.Index - m.Length) &
                " LIMIT " & m.Groups(2).Value & m.Groups(3).Value & " " & s.Substring(e)
        Loop
        s = Regex.Replace(s, "\bGETDATE\s*\(\s*\)", SqlNow, RX)
        If Regex.IsMatch(s, "^CREATE\s+TABLE\b", RX) Then s = CreateTable(s)
        Return s
    End Function

    Private Function AsDate(x As String, type As String) As String
        If type.ToLower() = "date" Then Return "strftime('%Y-%m-%d 00:00:00.000'," & x & ")"
        Return "(" & x & ")"
    End Function

    ' Replaces each call name(args) by f(args), innermost and last first.
    Private Function ReplaceFunc(s As String, name As String, f As Func(Of String, String)) As String
        For Each m In Regex.Matches(s, "\b" & name & "\s*\(", RX).Cast(Of Match)().Reverse().ToList()
            Dim e = Closing(s, m.Index + m.Length)
            If e < 0 Then Continue For
            s = s.Substring(0, m.Index) & f(s.Substring(m.Index + m.Length, e - m.Index - m.Length)) & s.Substring(e + 1)
        Next
        Return s
    End Function

    ' Index of the first ")" from start on that closes a parenthesis opened before start, or -1.
    Private Function Closing(s As String, start As Integer) As Integer
        Dim depth = 0
        For i = start To s.Length - 1
            If s(i) = "("c Then depth += 1
            If s(i) = ")"c Then
                If depth = 0 Then Return i
                depth -= 1
            End If
        Next
        Return -1
    End Function

    ''' <summary>s with everything inside quotes or parentheses blanked out (same length), to find top-level text.</summary>
    Public Function Flat(s As String) As String
        Dim b = s.ToCharArray(), depth = 0, q = ChrW(0)
        For i = 0 To b.Length - 1
            Dim c = b(i)
            If q <> ChrW(0) Then
                If c = q Then q = ChrW(0)
                b(i) = " "c
            ElseIf c = "'"c OrElse c = """"c Then
                q = c : b(i) = " "c
            ElseIf c = "("c OrElse c = ")"c OrElse depth > 0 Then
                depth += If(c = "("c, 1, If(c = ")"c, -1, 0))
                b(i) = " "c
            End If
        Next
        Return New String(b)
    End Function

    ''' <summary>Splits s at the separators that are outside quotes and parentheses.</summary>
    Public Function SplitTop(s As String, sep As Char) As List(Of String)
        Dim parts As New List(Of String), f = Flat(s), start = 0
        For i = 0 To f.Length - 1
            If f(i) = sep Then parts.Add(s.Substring(start, i - start)) : start = i + 1
        Next
        parts.Add(s.Substring(start))
        Return parts
    End Function

    ''' <summary>The kind of value a SQL Server type holds: int, bit, float, decimal, datetime, text, binary or "".</summary>
    Public Function Kind(type As String) As String
        Select Case type.ToLower()
            Case "int", "integer", "smallint", "tinyint", "bigint" : Return "int"
            Case "bit" : Return "bit"
            Case "float", "real" : Return "float"
            Case "decimal", "numeric", "money", "smallmoney" : Return "decimal"
            Case "datetime", "smalldatetime", "date", "datetime2" : Return "datetime"
            Case "binary", "varbinary", "image", "timestamp", "rowversion" : Return "binary"
            Case "char", "varchar", "nchar", "nvarchar", "text", "ntext", "uniqueidentifier", "xml", "sysname" : Return "text"
        End Select
        Return ""
    End Function

    ' Column types become "tsql_<type>" (SQLite keeps the affinity, Mono.Data.Sqlite hands back raw values and the
    ' stand-in still knows the SQL Server type); IDENTITY becomes INTEGER PRIMARY KEY AUTOINCREMENT; text columns
    ' compare case-insensitively. Triggers bring datetime values to DateFormat and round decimals to their scale.
    Private Function CreateTable(s As String) As String
        Dim m = Regex.Match(s, "^CREATE\s+TABLE\s+(""[^""]+""|[\w.]+)\s*\((.*)\)\s*$", RX)
        If Not m.Success Then Return s
        Dim table = m.Groups(1).Value, defs As New List(Of String), norm As New List(Of String)
        Dim identity = Regex.IsMatch(m.Groups(2).Value, "\bIDENTITY\b", RX)
        For Each part In SplitTop(m.Groups(2).Value, ","c)
            Dim p = Regex.Replace(part, "\b(NON)?CLUSTERED\b", "", RX).Trim()
            If Regex.IsMatch(p, "^(CONSTRAINT|PRIMARY|FOREIGN|UNIQUE|CHECK|INDEX)\b", RX) Then
                If Not (identity AndAlso Regex.IsMatch(p, "\bPRIMARY\s+KEY\b", RX)) Then defs.Add(p)
                Continue For
            End If
            Dim c = Regex.Match(p, "^(""[^""]+""|\w+)\s+(\w+)\s*(\([^)]*\))?(.*)$", RX)
            If Not c.Success Then defs.Add(p) : Continue For
            Dim name = c.Groups(1).Value, type = c.Groups(2).Value.ToLower(), rest = c.Groups(4).Value
            Dim args = Regex.Replace(c.Groups(3).Value, "\(\s*max\s*\)", "", RX)
            If Regex.IsMatch(rest, "\bIDENTITY\b", RX) Then
                defs.Add(name & " INTEGER PRIMARY KEY AUTOINCREMENT" & Regex.Replace(rest, "\bIDENTITY\s*(\([^)]*\))?|\bPRIMARY\s+KEY\b", "", RX))
                Continue For
            End If
            Dim k = Kind(type)
            defs.Add(name & " tsql_" & type & args & If(k = "text", " COLLATE NOCASE", "") & " " & rest)
            If k = "datetime" Then
                Dim f = "strftime('%Y-%m-%d %H:%M:%f'," & name & ")"
                norm.Add(name & "=CASE WHEN typeof(" & name & ")='text' AND " & f & " IS NOT NULL THEN " & f & " ELSE " & name & " END")
            ElseIf k = "decimal" Then
                Dim sc = Regex.Match(args, ",\s*(\d+)")
                Dim scale = If(type.EndsWith("money"), "4", If(sc.Success, sc.Groups(1).Value, "0"))
                norm.Add(name & "=CASE WHEN typeof(" & name & ") IN ('integer','real') THEN round(" & name & "," & scale & ") ELSE " & name & " END")
            End If
        Next
        Dim sql = "CREATE TABLE " & table & " (" & String.Join(", ", defs) & ")"
        If norm.Count > 0 Then
            Dim trg = """norm_" & table.Trim(""""c) & "_", body = " ON " & table & " BEGIN UPDATE " & table & " SET " & String.Join(", ", norm) & " WHERE rowid=NEW.rowid; END"
            sql &= "; CREATE TRIGGER " & trg & "i"" AFTER INSERT" & body & "; CREATE TRIGGER " & trg & "u"" AFTER UPDATE" & body
        End If
        Return sql
    End Function
End Module
