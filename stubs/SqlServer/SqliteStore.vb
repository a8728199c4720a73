' Stand-in for SQL Server's storage and T-SQL: one SQLite file per database name (through
' Mono.Data.Sqlite from Mono's GAC), and a translation of the T-SQL forms the library sends.
Module SqliteStore
    Private ReadOnly Files As New Dictionary(Of String, String)
    Private ReadOnly SqliteConnectionType As Type = Type.GetType(
        "Mono.Data.Sqlite.SqliteConnection, Mono.Data.Sqlite, Version=4.0.0.0, Culture=neutral, PublicKeyToken=0738eb9f132ed756", True)

    ''' <summary>Registers a database; a new file gets the schema's tables.</summary>
    Sub Add(name As String, file As String, schemaPath As String)
        Dim fresh = Not IO.File.Exists(file)
        Files(name) = file
        If Not fresh Then Return
        Using con = Open(name)
            For Each stmt In Statements(IO.File.ReadAllText(schemaPath), con)
                Using cmd = con.CreateCommand()
                    cmd.CommandText = stmt
                    cmd.ExecuteNonQuery()
                End Using
            Next
        End Using
    End Sub

    ''' <summary>The registered name matching a login's database name (any case), or Nothing.</summary>
    Function Find(name As String) As String
        Return Files.Keys.FirstOrDefault(Function(k) String.Equals(k, name, StringComparison.OrdinalIgnoreCase))
    End Function

    Function Open(name As String) As DbConnection
        Dim con = CType(Activator.CreateInstance(SqliteConnectionType, "Data Source=" & Files(name) & ";Default Timeout=30"), DbConnection)
        con.Open()
        Return con
    End Function

    ''' <summary>
    ''' Splits a T-SQL batch into statements and translates each for SQLite: [name] to "name",
    ''' N'..' to '..', no dbo. prefix, IDENTITY columns, SCOPE_IDENTITY()/@@IDENTITY, CONVERT,
    ''' GETDATE(), SELECT TOP n; a positional INSERT gets the column list without the identity.
    ''' </summary>
    Function Statements(sql As String, con As DbConnection) As List(Of String)
        Dim result As New List(Of String), sb As New StringBuilder, i = 0
        While i < sql.Length
            Dim c = sql(i)
            If c = "'"c Then
                Dim j = i + 1
                While j < sql.Length AndAlso (sql(j) <> "'"c OrElse (j + 1 < sql.Length AndAlso sql(j + 1) = "'"c))
                    j += If(sql(j) = "'"c, 2, 1)
                End While
                sb.Append(sql, i, Math.Min(j + 1, sql.Length) - i)
                i = j + 1
            ElseIf c = "-"c AndAlso i + 1 < sql.Length AndAlso sql(i + 1) = "-"c Then
                While i < sql.Length AndAlso sql(i) <> vbLf : i += 1 : End While
            ElseIf c = "["c Then
                Dim j = sql.IndexOf("]"c, i)
                sb.Append(""""c).Append(sql, i + 1, j - i - 1).Append(""""c)
                i = j + 1
            ElseIf (c = "N"c OrElse c = "n"c) AndAlso i + 1 < sql.Length AndAlso sql(i + 1) = "'"c AndAlso
                    (i = 0 OrElse Not (Char.IsLetterOrDigit(sql(i - 1)) OrElse sql(i - 1) = "_"c)) Then
                i += 1
            ElseIf c = ";"c OrElse (c = vbLf AndAlso sb.ToString().TrimEnd(" "c, vbTab(0), vbCr(0)).EndsWith(vbLf) AndAlso
                    Regex.IsMatch(sql.Substring(i), "^\s*(SELECT|INSERT|UPDATE|DELETE)\b", RegexOptions.IgnoreCase)) Then
                ' Statements end at a semicolon, or (as LINQ to SQL sends them) at a blank line.
                result.Add(sb.ToString()) : sb.Clear() : i += 1
            Else
                sb.Append(c) : i += 1
            End If
        End While
        result.Add(sb.ToString())
        Return result.Where(Function(s) s.Trim() <> "").Select(Function(s) Rewrite(s, con)).ToList()
    End Function

    Private Function Rewrite(stmt As String, con As DbConnection) As String
        stmt = Regex.Replace(stmt, "(\bdbo|""dbo"")\s*\.\s*", "", RegexOptions.IgnoreCase)
        stmt = Regex.Replace(stmt, "\bINT\s+IDENTITY\s*\(\s*\d+\s*,\s*\d+\s*\)", "INTEGER", RegexOptions.IgnoreCase)
        stmt = Regex.Replace(stmt, "\bSCOPE_IDENTITY\s*\(\s*\)|@@IDENTITY\b", "last_insert_rowid()", RegexOptions.IgnoreCase)
        stmt = Regex.Replace(stmt, "\bCONVERT\s*\(\s*(\w+)\s*,\s*([^()]*(\([^()]*\))?[^()]*)\)", "CAST($2 AS $1)", RegexOptions.IgnoreCase)
        stmt = Regex.Replace(stmt, "\bGETDATE\s*\(\s*\)", "datetime('now','localtime')", RegexOptions.IgnoreCase)
        Dim top = Regex.Match(stmt, "^\s*SELECT\s+(DISTINCT\s+)?TOP\s*\(?\s*(\d+)\s*\)?", RegexOptions.IgnoreCase)
        If top.Success Then stmt = "SELECT " & top.Groups(1).Value & stmt.Substring(top.Length) & " LIMIT " & top.Groups(2).Value
        Dim m = Regex.Match(stmt, "^\s*INSERT\s+INTO\s+(""[^""]+""|\w+)\s+VALUES\b", RegexOptions.IgnoreCase)
        If m.Success Then
            Dim cols As New List(Of String)
            Using cmd = con.CreateCommand()
                cmd.CommandText = "PRAGMA table_info(" & m.Groups(1).Value & ")"
                Using r = cmd.ExecuteReader()
                    While r.Read()
                        ' An INTEGER PRIMARY KEY is SQLite's rowid: it fills itself like an IDENTITY.
                        If Not (Convert.ToInt32(r("pk")) = 1 AndAlso String.Equals(CStr(r("type")), "INTEGER", StringComparison.OrdinalIgnoreCase)) Then
                            cols.Add("""" & CStr(r("name")) & """")
                        End If
                    End While
                End Using
            End Using
            stmt = "INSERT INTO " & m.Groups(1).Value & " (" & String.Join(",", cols) & ") " & stmt.Substring(m.Length - 6)
        End If
        Return stmt
    End Function
End Module
