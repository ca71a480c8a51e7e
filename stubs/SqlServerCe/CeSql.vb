' Stands in for the SQL dialect and typing of Microsoft SQL Server Compact's System.Data.SqlServerCe
' over SQLite (Mono.Data.Sqlite): it rewrites only what SQLite lacks and reads rows back with the
' types SQL Server Compact gives.
Imports System.Globalization
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Friend Module CeSql

    Private ReadOnly Literal As New Regex("('(?:[^']|'')*')")
    Private ReadOnly Top As New Regex("^\s*select\s+top\s+(\d+)", RegexOptions.IgnoreCase)
    Private ReadOnly ConvertCall As New Regex("\bconvert\s*\(\s*n?(?:var)?char\s*\(\s*(\d+)\s*\)\s*,", RegexOptions.IgnoreCase)
    Private ReadOnly CreateTable As New Regex("^\s*create\s+table\b", RegexOptions.IgnoreCase)
    Private ReadOnly Identity As New Regex("\bint\s+not\s+null\s+identity\s*\(\s*\d+\s*,\s*\d+\s*\)\s*primary\s+key", RegexOptions.IgnoreCase)
    Private ReadOnly DateTimeType As New Regex("\bdatetime\b", RegexOptions.IgnoreCase)
    Private ReadOnly NVarChar As New Regex("\bnvarchar\s*\(\s*\d+\s*\)", RegexOptions.IgnoreCase)
    Private ReadOnly Catalog As New Regex("\binformation_schema\.(tables|columns)\b", RegexOptions.IgnoreCase)
    Private ReadOnly Reseed As New Regex("^\s*alter\s+table\s+\[?(\w+)\]?\s+alter\s+column\s+\[?\w+\]?\s+identity\s*\(\s*1\s*,\s*1\s*\)\s*$", RegexOptions.IgnoreCase)

    Sub New()
        SqliteFunction.RegisterFunction(GetType(CeConvert))
        SqliteFunction.RegisterFunction(GetType(CeDate))
    End Sub

    ''' <summary>The file of a connection string; password and encryption options are dropped.</summary>
    Function FileOf(connectionString As String) As String
        For Each part In connectionString.Split(";"c)
            Dim pair = part.Split({"="c}, 2)
            If pair.Length = 2 AndAlso pair(0).Trim().Equals("Data Source", StringComparison.OrdinalIgnoreCase) Then
                ' sqlite3_open does not see MONO_IOMAP, so Windows separators are mapped here.
                Return pair(1).Trim().Replace("\"c, "/"c)
            End If
        Next
        Throw New ArgumentException("The connection string has no Data Source.")
    End Function

    ''' <summary>SQL Server Compact SQL to SQLite; text inside '...' literals is left alone.</summary>
    Function Translate(sql As String) As String
        Dim m = Reseed.Match(sql)
        ' ALTER COLUMN .. IDENTITY (1, 1) restarts the key: the next row of the table gets 1 again.
        If m.Success Then Return "DELETE FROM sqlite_sequence WHERE name = '" & m.Groups(1).Value & "'"

        Dim creating = CreateTable.IsMatch(sql)
        Dim limit = ""
        Dim parts = Literal.Split(sql)
        For i = 0 To parts.Length - 1 Step 2
            Dim s = parts(i)
            If i = 0 Then
                m = Top.Match(s)
                If m.Success Then
                    s = "SELECT" & s.Substring(m.Length)
                    limit = " LIMIT " & m.Groups(1).Value
                End If
            End If
            s = ConvertCall.Replace(s, "CE_CONVERT($1,")
            s = Catalog.Replace(s, AddressOf CatalogView)
            If creating Then
                s = Identity.Replace(s, "INTEGER NOT NULL PRIMARY KEY AUTOINCREMENT")
                s = DateTimeType.Replace(s, "datetime COLLATE CEDATE")
                s = NVarChar.Replace(s, "$0 COLLATE NOCASE")
            End If
            parts(i) = s
        Next
        Return String.Concat(parts) & limit
    End Function

    ''' <summary>SQL Server Compact's INFORMATION_SCHEMA views of the tables and their columns, from SQLite's catalogue.</summary>
    Private Function CatalogView(m As Match) As String
        If m.Groups(1).Value.ToLowerInvariant() = "tables" Then
            Return "(SELECT name AS TABLE_NAME FROM sqlite_master WHERE type = 'table' AND name NOT LIKE 'sqlite%')"
        End If
        Return "(SELECT t.name AS TABLE_NAME, c.name AS COLUMN_NAME, c.type AS DATA_TYPE, c.cid + 1 AS ORDINAL_POSITION FROM sqlite_master t, pragma_table_info(t.name) c WHERE t.type = 'table')"
    End Function

    ''' <summary>int columns (the key too) as Int32, datetime as Date, everything else as String.</summary>
    Function ColumnType(reader As SqliteDataReader, i As Integer) As Type
        Dim declared = reader.GetDataTypeName(i).ToLowerInvariant()
        If declared.StartsWith("int") Then Return GetType(Integer)
        If declared = "datetime" Then Return GetType(Date)
        Return GetType(String)
    End Function

    ''' <summary>A value typed by its column; values of expressions as SQLite gives them.</summary>
    Function ReadValue(reader As SqliteDataReader, i As Integer) As Object
        If reader.IsDBNull(i) Then Return DBNull.Value
        Dim type = ColumnType(reader, i)
        If type Is GetType(Integer) Then Return Convert.ToInt32(reader.GetValue(i))
        Dim d As Date
        If type Is GetType(Date) Then Return If(ParseDate(reader.GetString(i), d), CObj(d), DBNull.Value)
        Return reader.GetValue(i)
    End Function

    ''' <summary>Adds the reader's rows to table, adding the columns it lacks.</summary>
    Function Fill(table As DataTable, reader As SqliteDataReader) As Integer
        Dim columns(reader.FieldCount - 1) As DataColumn
        For i = 0 To columns.Length - 1
            columns(i) = If(table.Columns(reader.GetName(i)), table.Columns.Add(reader.GetName(i), ColumnType(reader, i)))
        Next
        Dim count = 0
        While reader.Read()
            Dim row = table.NewRow()
            For i = 0 To columns.Length - 1
                Dim value = ReadValue(reader, i)
                row(columns(i)) = If(columns(i).DataType Is GetType(String) AndAlso Not IsDBNull(value), Convert.ToString(value, CultureInfo.InvariantCulture), value)
            Next
            table.Rows.Add(row)
            count += 1
        End While
        Return count
    End Function

    ''' <summary>ISO text as stored, "dd MMM yyyy", long dates ("D") and the like.</summary>
    Function ParseDate(text As String, ByRef value As Date) As Boolean
        Return Date.TryParse(text, CultureInfo.InvariantCulture, DateTimeStyles.AllowWhiteSpaces, value) OrElse
               Date.TryParse(text, CultureInfo.CurrentCulture, DateTimeStyles.AllowWhiteSpaces, value)
    End Function

End Module

''' <summary>CONVERT(nvarchar(n), value, style) as CE_CONVERT(n, value, style): a date formatted by
''' style 106, 103 or 126, cut to n characters; a value that is no date stays as text.</summary>
<SqliteFunction(Name:="CE_CONVERT", Arguments:=-1, FuncType:=FunctionType.Scalar)>
Friend NotInheritable Class CeConvert
    Inherits SqliteFunction

    Public Overrides Function Invoke(args() As Object) As Object
        If args(1) Is Nothing OrElse IsDBNull(args(1)) Then Return DBNull.Value
        Dim text = Convert.ToString(args(1), CultureInfo.InvariantCulture)
        Dim d As Date
        If args.Length > 2 AndAlso CeSql.ParseDate(text, d) Then
            Dim format As String
            Select Case Convert.ToInt32(args(2))
                Case 106 : format = "dd MMM yyyy"
                Case 103 : format = "dd/MM/yyyy"
                Case 126 : format = "yyyy-MM-dd'T'HH:mm:ss.fff"
                Case Else : format = "yyyy-MM-dd HH:mm:ss"
            End Select
            text = d.ToString(format, CultureInfo.InvariantCulture)
        End If
        Return If(text.Length > args(0), text.Substring(0, args(0)), text)
    End Function

End Class

''' <summary>Collation of datetime columns: both sides compared as dates when both read as dates, so
''' a column equals '14 Dec 2026' or a long date as in SQL Server Compact.</summary>
<SqliteFunction(Name:="CEDATE", FuncType:=FunctionType.Collation)>
Friend NotInheritable Class CeDate
    Inherits SqliteFunction

    Public Overrides Function Compare(param1 As String, param2 As String) As Integer
        Dim d1, d2 As Date
        If CeSql.ParseDate(param1, d1) AndAlso CeSql.ParseDate(param2, d2) Then Return d1.CompareTo(d2)
        Return String.CompareOrdinal(param1, param2)
    End Function

End Class
