' Stands in for SQL Server: one session's databases in SQLite. The current database is SQLite's
' main and every other database is attached under its own name; before a statement runs, the
' T-SQL the project uses is rewritten where SQLite differs.
Public Class Result
    Public Columns As String(), Rows As New List(Of String()), Count As Long = -1, Database As String
End Class

Public Class SqlError
    Inherits Exception
    Public ReadOnly Number As Integer

    Public Sub New(number As Integer, message As String)
        MyBase.New(message)
        Me.Number = number
    End Sub
End Class

Public Class Session
    Implements IDisposable

    Public Shared DataDir As String, Databases As New List(Of String)
    Public Db As String
    Private Conn As SqliteConnection

    ' Name part, and what may lead a statement (blanks and comments).
    Private Const Id = "(?:\[[^\]]*\]|[A-Za-z_][\w#$]*)", Lead = "^(?:\s|--[^\n]*|/\*[\s\S]*?\*/)*"
    Private Shared ReadOnly Tokens As New Regex(
        "(?<s>(?:(?<![\w\]])N)?'(?:[^']|'')*')|--[^\n]*|/\*[\s\S]*?\*/|(?<p>@\w+)|(?<i>\bISNULL(?=\s*\())|" &
        "(?<g>\bGETDATE\s*\(\s*\))|(?<c>\bCONVERT\s*\(\s*N?VARCHAR\s*(?:\(\s*\d+\s*\))?\s*,(?<e>(?:[^,()']|\([^()]*\))+),\s*103\s*\))|" &
        "(?<![\w.\]@$#])(?<q>" & Id & "(?:\." & Id & "?){0,2}\." & Id & ")|\[[^\]]*\]", RegexOptions.IgnoreCase)
    Private Shared ReadOnly Splitter As New Regex("'(?:[^']|'')*'|\[[^\]]*\]|--[^\n]*|/\*[\s\S]*?\*/|;")
    Private Shared ReadOnly ProcText As New Regex(Lead & "CREATE\s+PROC(?:EDURE)?\s+(?<n>[^\s(]+)(?<a>[\s\S]*?)\bAS\b(?<b>[\s\S]*)$", RegexOptions.IgnoreCase)

    Public Shared Function FileOf(name As String) As String
        Return Path.Combine(DataDir, name & ".db")
    End Function

    Public Sub New(database As String, Optional attach As Boolean = True)
        Use(database, attach)
    End Sub

    Public Sub Use(name As String, Optional attach As Boolean = True)
        Dim known = Databases.Find(Function(d) d.Equals(name, StringComparison.OrdinalIgnoreCase))
        If known Is Nothing Then Throw New SqlError(911, $"Database '{name}' does not exist. Make sure that the name is entered correctly.")
        Conn?.Dispose()
        Conn = New SqliteConnection(New SqliteConnectionStringBuilder With {.DataSource = FileOf(known), .Pooling = False}.ToString())
        Conn.Open()
        Db = known
        If attach Then
            For Each d In Databases.Where(Function(x) x <> known)
                Execute($"ATTACH DATABASE @f AS [{d}]", "@f", FileOf(d))
            Next
        End If
    End Sub

    ''' <summary>One batch: a CREATE PROCEDURE (kept whole in the database's __procedures table) or statements.</summary>
    Public Sub RunBatch(sql As String, args As Dictionary(Of String, Object), results As List(Of Result))
        Dim p = ProcText.Match(sql)
        If p.Success Then
            Execute("CREATE TABLE IF NOT EXISTS main.__procedures (name TEXT PRIMARY KEY COLLATE NOCASE, body TEXT)")
            Execute("INSERT OR REPLACE INTO main.__procedures VALUES (@n, @b)", "@n", ProcName(p.Groups("n").Value), "@b", sql)
            results.Add(New Result)
        Else
            RunStatements(sql, args, results)
        End If
    End Sub

    ''' <summary>A stored procedure's body, with the given parameters (those not given are NULL).</summary>
    Public Sub CallProc(name As String, args As Dictionary(Of String, Object), results As List(Of Result))
        name = ProcName(name)
        Dim body As Object = Nothing
        Try
            Using cmd = Command("SELECT body FROM main.__procedures WHERE name = @n", "@n", name)
                body = cmd.ExecuteScalar()
            End Using
        Catch ex As SqliteException
        End Try
        If body Is Nothing Then Throw New SqlError(2812, $"Could not find stored procedure '{name}'.")
        Dim p = ProcText.Match(CStr(body))
        ' A text value given for an INT or NUMERIC parameter must convert, as SQL Server requires.
        For Each d As Match In Regex.Matches(p.Groups("a").Value, "(?<k>@\w+)\s+(?<t>INT|NUMERIC|DECIMAL)\b", RegexOptions.IgnoreCase)
            Dim v As Object = Nothing, t = d.Groups("t").Value.ToLowerInvariant()
            If args.TryGetValue(d.Groups("k").Value, v) AndAlso TypeOf v Is String AndAlso Not If(t = "int", Integer.TryParse(CStr(v), 0),
                    Decimal.TryParse(CStr(v), Globalization.NumberStyles.Float And Not Globalization.NumberStyles.AllowExponent, Nothing, 0D)) Then
                Throw New SqlError(8114, $"Error converting data type nvarchar to {t}.")
            End If
        Next
        ' Parameter defaults declared in the procedure are not applied, and a parameter that was
        ' not passed is not an error: it stays NULL. SQL Server would use the default or fail with
        ' error 201.
        RunStatements(If(p.Success, p.Groups("b").Value, CStr(body)), args, results)
    End Sub

    Private Sub RunStatements(sql As String, args As Dictionary(Of String, Object), results As List(Of Result))
        For Each stmt In Statements(sql)
            Dim u = Regex.Match(stmt, Lead & "USE\s+\[?(?<d>\w+)\]?(?<r>[\s\S]*)$", RegexOptions.IgnoreCase)
            If u.Success Then
                Use(u.Groups("d").Value)
                results.Add(New Result With {.Database = Db})
                stmt = u.Groups("r").Value
                If Regex.IsMatch(stmt, Lead & "$") Then Continue For
            End If
            Dim x = Regex.Match(stmt, Lead & "EXEC(?:UTE)?\s+(?<n>[^\s@]+)(?<a>[\s\S]*)$", RegexOptions.IgnoreCase)
            If x.Success Then
                Dim given As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
                ' Only arguments written as @name = value are read. Positional arguments are
                ' dropped, so the procedure sees them as NULL, unlike SQL Server, which binds them
                ' in declaration order.
                For Each a As Match In Regex.Matches(x.Groups("a").Value, "(?<k>@\w+)\s*=\s*(?<v>(?:N?'(?:[^']|'')*'|[^,'])+)")
                    Using cmd = Prepare("SELECT " & a.Groups("v").Value, args)
                        Dim v = cmd.ExecuteScalar()
                        given(a.Groups("k").Value) = If(v Is DBNull.Value, Nothing, v)
                    End Using
                Next
                CallProc(x.Groups("n").Value, given, results)
            Else
                RunStatement(stmt, args, results)
            End If
        Next
    End Sub

    Private Sub RunStatement(stmt As String, args As Dictionary(Of String, Object), results As List(Of Result))
        Dim r As New Result
        Using cmd = Prepare(stmt, args), rd = cmd.ExecuteReader()
            If rd.FieldCount > 0 Then
                r.Columns = Enumerable.Range(0, rd.FieldCount).Select(Function(i) rd.GetName(i)).ToArray()
                Dim scale = Scales(cmd.CommandText, rd.FieldCount)
                While rd.Read()
                    Dim row(rd.FieldCount - 1) As String
                    For i = 0 To row.Length - 1
                        Dim v = rd.GetValue(i)
                        If scale(i) >= 0 AndAlso (TypeOf v Is Long OrElse TypeOf v Is Double) Then
                            row(i) = Convert.ToDecimal(v).ToString("F" & scale(i))
                        ElseIf v IsNot DBNull.Value Then
                            row(i) = Convert.ToString(v)
                        End If
                    Next
                    r.Rows.Add(row)
                End While
                r.Count = r.Rows.Count
            ElseIf Regex.IsMatch(stmt, Lead & "(INSERT|UPDATE|DELETE)\b", RegexOptions.IgnoreCase) Then
                r.Count = rd.RecordsAffected
            End If
        End Using
        results.Add(r)
    End Sub

    ''' <summary>The scale of each NUMERIC(p,s) column (-1 for others): SQL Server sends such values with s decimals.</summary>
    Private Function Scales(sql As String, count As Integer) As Integer()
        Dim stmt As SQLitePCL.sqlite3_stmt = Nothing
        SQLitePCL.raw.sqlite3_prepare_v2(Conn.Handle, sql, stmt)
        Using stmt
            Return Enumerable.Range(0, count).Select(
                Function(i)
                    Dim m = Regex.Match(If(SQLitePCL.raw.sqlite3_column_decltype(stmt, i).utf8_to_string(), ""), "(?:NUMERIC|DECIMAL)\s*\(\s*\d+\s*,\s*(\d+)", RegexOptions.IgnoreCase)
                    Return If(m.Success, CInt(m.Groups(1).Value), -1)
                End Function).ToArray()
        End Using
    End Function

    ''' <summary>The statement rewritten for SQLite, with every @name in it bound (NULL when not given).</summary>
    Private Function Prepare(stmt As String, args As Dictionary(Of String, Object)) As SqliteCommand
        Dim names As New HashSet(Of String)
        Dim cmd = Command(Rewrite(stmt, names))
        For Each n In names
            Dim v As Object = Nothing
            args.TryGetValue(n, v)
            ' Every @name becomes a bound parameter, so DECLARE and SET of local variables cannot
            ' work, and an undeclared name gives NULL where SQL Server raises error 137.
            cmd.Parameters.AddWithValue(n, If(v, DBNull.Value))
        Next
        Return cmd
    End Function

    Private Function Rewrite(sql As String, names As HashSet(Of String)) As String
        Return Tokens.Replace(sql,
            Function(m)
                If m.Groups("s").Success Then Return If(m.Value.StartsWith("'"), m.Value, m.Value.Substring(1))
                If m.Groups("p").Success Then names.Add(m.Value)
                If m.Groups("i").Success Then Return "IFNULL"
                ' SQLite returns text with whole seconds, not a datetime with fractions of a
                ' second as GETDATE returns in SQL Server.
                If m.Groups("g").Success Then Return "datetime('now','localtime')"
                ' Only style 103 of CONVERT is rewritten. Any other CONVERT reaches SQLite, which
                ' has no such function, so the statement fails.
                If m.Groups("c").Success Then Return "strftime('%d/%m/%Y'," & Rewrite(m.Groups("e").Value, names) & ")"
                If m.Groups("q").Success Then Return Qualified(m.Value)
                Return m.Value
            End Function)
    End Function

    ''' <summary>Server parts dropped (linked servers are this server), dbo dropped, the current database as main.</summary>
    Private Function Qualified(name As String) As String
        Dim parts As New List(Of String) From {""}, inBracket = False
        For Each ch In name
            If ch = "."c AndAlso Not inBracket Then parts.Add("") Else parts(parts.Count - 1) &= ch
            If ch = "["c OrElse ch = "]"c Then inBracket = (ch = "["c)
        Next
        Dim bare = Function(i As Integer) parts(i).Trim("["c, "]"c)
        If parts.Count = 4 Then parts.RemoveAt(0)
        If parts.Count = 2 AndAlso bare(0).Equals("dbo", StringComparison.OrdinalIgnoreCase) Then Return parts(1)
        If parts.Count = 3 AndAlso (bare(1) = "" OrElse bare(1).Equals("dbo", StringComparison.OrdinalIgnoreCase)) Then
            Return If(bare(0).Equals(Db, StringComparison.OrdinalIgnoreCase), "main", parts(0)) & "." & parts(2)
        End If
        Return String.Join(".", parts)
    End Function

    Private Shared Function Statements(sql As String) As List(Of String)
        Dim list As New List(Of String), start = 0
        For Each m As Match In Splitter.Matches(sql)
            If m.Value = ";" Then
                list.Add(sql.Substring(start, m.Index - start))
                start = m.Index + 1
            End If
        Next
        list.Add(sql.Substring(start))
        Return list.FindAll(Function(s) Not Regex.IsMatch(s, Lead & "$"))
    End Function

    Private Shared Function ProcName(name As String) As String
        Return name.Split("."c).Last().Trim("["c, "]"c)
    End Function

    Private Function Command(sql As String, ParamArray pairs As Object()) As SqliteCommand
        Dim cmd = Conn.CreateCommand()
        cmd.CommandText = sql
        For i = 0 To pairs.Length - 1 Step 2
            cmd.Parameters.AddWithValue(CStr(pairs(i)), pairs(i + 1))
        Next
        Return cmd
    End Function

    Private Sub Execute(sql As String, ParamArray pairs As Object())
        Using cmd = Command(sql, pairs)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Conn?.Dispose()
    End Sub
End Class
