' Stand-in for SQL Server Compact: turns the SQL CE dialect that the program's SQL uses into SQLite's
' (string literals N'..', "+" joining strings, IDENTITY, GETDATE(), SELECT TOP n, INFORMATION_SCHEMA,
' ALTER TABLE ... ADD CONSTRAINT, which SQLite does by rebuilding the table). bit, datetime, nvarchar,
' bigint and money need no change: SQLite takes any type name and Mono.Data.Sqlite maps them back.
Imports System.Text
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace System.Data.SqlServerCe

    Friend Module SqlCeDialect

        Private Const Code As Integer = 0, Literal As Integer = 1, Quoted As Integer = 2
        Private Const Opt As RegexOptions = RegexOptions.IgnoreCase Or RegexOptions.CultureInvariant

        Private ReadOnly InfoTables As String =
            "(SELECT NULL AS TABLE_CATALOG, NULL AS TABLE_SCHEMA, name AS TABLE_NAME, 'TABLE' AS TABLE_TYPE " &
            "FROM sqlite_master WHERE type = 'table' AND name NOT LIKE 'sqlite%')"
        Private ReadOnly InfoColumns As String =
            "(SELECT NULL AS TABLE_CATALOG, NULL AS TABLE_SCHEMA, m.name AS TABLE_NAME, p.name AS COLUMN_NAME, " &
            "p.cid + 1 AS ORDINAL_POSITION, p.dflt_value AS COLUMN_DEFAULT, " &
            "CASE WHEN p.""notnull"" = 0 AND p.pk = 0 THEN 'YES' ELSE 'NO' END AS IS_NULLABLE, " &
            "lower(trim(CASE WHEN instr(p.type, '(') > 0 THEN substr(p.type, 1, instr(p.type, '(') - 1) ELSE p.type END)) AS DATA_TYPE, " &
            "CASE WHEN instr(p.type, '(') > 0 THEN CAST(trim(substr(p.type, instr(p.type, '(') + 1), ' )') AS INTEGER) END AS CHARACTER_MAXIMUM_LENGTH " &
            "FROM sqlite_master AS m JOIN pragma_table_info(m.name) AS p WHERE m.type = 'table' AND m.name NOT LIKE 'sqlite%')"

        ''' <summary>Splits the text into code, string literals ('..') and quoted names ([..], "..").</summary>
        Private Function Split(sql As String) As List(Of KeyValuePair(Of Integer, String))
            Dim parts As New List(Of KeyValuePair(Of Integer, String))
            Dim sb As New StringBuilder
            Dim i As Integer = 0
            While i < sql.Length
                Dim ch As Char = sql(i)
                If ch = "'"c OrElse ch = "["c OrElse ch = """"c Then
                    If sb.Length > 0 Then parts.Add(New KeyValuePair(Of Integer, String)(Code, sb.ToString())) : sb.Clear()
                    Dim close As Char = If(ch = "["c, "]"c, ch)
                    Dim j As Integer = i + 1
                    While j < sql.Length
                        If sql(j) = close Then
                            If j + 1 < sql.Length AndAlso sql(j + 1) = close Then j += 1 Else Exit While
                        End If
                        j += 1
                    End While
                    j = Math.Min(j, sql.Length - 1)
                    parts.Add(New KeyValuePair(Of Integer, String)(If(ch = "'"c, Literal, Quoted), sql.Substring(i, j - i + 1)))
                    i = j + 1
                Else
                    sb.Append(ch)
                    i += 1
                End If
            End While
            If sb.Length > 0 Then parts.Add(New KeyValuePair(Of Integer, String)(Code, sb.ToString()))
            Return parts
        End Function

        Public Function Translate(sql As String) As String
            If String.IsNullOrEmpty(sql) Then Return sql
            Dim parts As List(Of KeyValuePair(Of Integer, String)) = Split(sql)
            Dim limit As String = Nothing
            For i As Integer = 0 To parts.Count - 1
                If parts(i).Key <> Code Then Continue For
                Dim t As String = parts(i).Value
                Dim beforeLiteral As Boolean = i + 1 < parts.Count AndAlso parts(i + 1).Key = Literal
                Dim afterLiteral As Boolean = i > 0 AndAlso parts(i - 1).Key = Literal
                ' N'text' is a plain literal in SQLite.
                If beforeLiteral Then t = Regex.Replace(t, "(?<![\w$@#])N$", "", Opt)
                ' "+" next to a string literal joins strings: SQLite's operator is "||".
                If beforeLiteral Then t = Regex.Replace(t, "\+(\s*)$", "||$1")
                If afterLiteral Then t = Regex.Replace(t, "^(\s*)\+", "$1||")
                ' SQL CE's GETDATE() gives a datetime value. SQLite's datetime() gives text such
                ' as 2024-01-31 13:05:09, whole seconds only, in local time.
                t = Regex.Replace(t, "\bGETDATE\s*\(\s*\)", "datetime('now', 'localtime')", Opt)
                t = Regex.Replace(t, "\b(bigint|int|integer)\s+IDENTITY\s*(\(\s*\d+\s*,\s*\d+\s*\))?\s*(NOT\s+NULL\s+)?PRIMARY\s+KEY", "INTEGER PRIMARY KEY AUTOINCREMENT", Opt)
                ' The seed and increment are dropped, so IDENTITY(100, 5) numbers rows the way
                ' SQLite does (1, 2, 3 ...), not 100, 105, 110 as in SQL CE.
                t = Regex.Replace(t, "\bIDENTITY\s*(\(\s*\d+\s*,\s*\d+\s*\))?", "", Opt)
                t = Regex.Replace(t, "\bINFORMATION_SCHEMA\s*\.\s*TABLES\b(?!\s+AS\b)", InfoTables & " AS TABLES", Opt)
                t = Regex.Replace(t, "\bINFORMATION_SCHEMA\s*\.\s*TABLES\b", InfoTables, Opt)
                t = Regex.Replace(t, "\bINFORMATION_SCHEMA\s*\.\s*COLUMNS\b(?!\s+AS\b)", InfoColumns & " AS COLUMNS", Opt)
                t = Regex.Replace(t, "\bINFORMATION_SCHEMA\s*\.\s*COLUMNS\b", InfoColumns, Opt)
                ' Only the first TOP in the text is taken, and it becomes one LIMIT at the end of
                ' the whole statement. SQL CE applies each TOP to its own SELECT, so a TOP inside
                ' a subquery here limits the outer result instead.
                If limit Is Nothing Then
                    Dim m As Match = Regex.Match(t, "\bSELECT\s+TOP\s*(\(\s*(\d+)\s*\)|(\d+))\s*", Opt)
                    If m.Success Then
                        limit = If(m.Groups(2).Success, m.Groups(2).Value, m.Groups(3).Value)
                        t = t.Substring(0, m.Index) & "SELECT " & t.Substring(m.Index + m.Length)
                    End If
                End If
                parts(i) = New KeyValuePair(Of Integer, String)(Code, t)
            Next
            Dim result As New StringBuilder
            For Each p In parts
                result.Append(p.Value)
            Next
            Dim s As String = result.ToString()
            If limit IsNot Nothing Then
                Dim m As Match = Regex.Match(s, "\s*;\s*$")
                s = If(m.Success, s.Substring(0, m.Index), s) & " LIMIT " & limit & If(m.Success, ";", "")
            End If
            Return s
        End Function

        ''' <summary>
        ''' ALTER TABLE t ADD [CONSTRAINT c] FOREIGN KEY/PRIMARY KEY/UNIQUE/CHECK ...: SQLite can't add a
        ''' constraint to a table, so the table is made again with it (same columns and rows). True when done.
        ''' </summary>
        Public Function AddTableConstraint(cn As SqliteConnection, sql As String) As Boolean
            Dim m As Match = Regex.Match(If(sql, ""), "^\s*ALTER\s+TABLE\s+\[?(?<t>\w+)\]?\s+ADD\s+(?<c>(CONSTRAINT\s+\[?\w+\]?\s+)?(FOREIGN\s+KEY|PRIMARY\s+KEY|UNIQUE|CHECK)\b[\s\S]*?)\s*;?\s*$", Opt)
            If Not m.Success Then Return False
            Dim table As String = m.Groups("t").Value
            Dim create As String
            Using c As SqliteCommand = cn.CreateCommand()
                c.CommandText = "SELECT name, sql FROM sqlite_master WHERE type = 'table' AND name = @t COLLATE NOCASE"
                c.Parameters.Add(New SqliteParameter("@t", table))
                Using r = c.ExecuteReader()
                    If Not r.Read() Then Throw New InvalidOperationException("The specified table does not exist. [ " & table & " ]")
                    table = r.GetString(0)
                    create = r.GetString(1)
                End Using
            End Using
            Dim temp As String = table & "_sqlce_rebuild"
            Dim head As Match = Regex.Match(create, "^\s*CREATE\s+TABLE\s+(""[^""]+""|\[[^\]]+\]|`[^`]+`|[^\s(]+)\s*\(", Opt)
            Dim body As String = create.Substring(head.Length, create.LastIndexOf(")"c) - head.Length).TrimEnd()
            ' SQL CE adds the constraint in place. Here DROP TABLE also removes the table's
            ' indexes and triggers, and the new table is built only from the columns and rows, so
            ' the rebuild does not bring those indexes and triggers back.
            Dim steps() As String = {
                "PRAGMA foreign_keys = OFF",
                "CREATE TABLE [" & temp & "] (" & body & ", " & m.Groups("c").Value & ")",
                "INSERT INTO [" & temp & "] SELECT * FROM [" & table & "]",
                "DROP TABLE [" & table & "]",
                "ALTER TABLE [" & temp & "] RENAME TO [" & table & "]",
                "PRAGMA foreign_keys = ON"}
            For Each s As String In steps
                Using c As SqliteCommand = cn.CreateCommand()
                    c.CommandText = s
                    c.ExecuteNonQuery()
                End Using
            Next
            Return True
        End Function
    End Module

End Namespace
