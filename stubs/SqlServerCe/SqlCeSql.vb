' Stand-in part: turns SQL Server Compact's SQL and values into SQLite's, and SQLite's stored values back into SQL Server Compact's types.
Imports System.Globalization
Imports System.Text
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace System.Data.SqlServerCe

    Friend Module SqlCeSql

        ''' <summary>How a datetime is stored: text that sorts and compares in date order.</summary>
        Private Const StoredDate As String = "yyyy-MM-dd HH:mm:ss"

        Private ReadOnly UsDate As New Regex("^\s*\d{1,2}/\d{1,2}/\d{4}(\s+\d{1,2}:\d{2}(:\d{2})?(\s*[AP]M)?)?\s*$", RegexOptions.IgnoreCase)
        Private ReadOnly UsTime As New Regex("^\s*\d{1,2}:\d{2}(:\d{2})?(\s*[AP]M)?\s*$", RegexOptions.IgnoreCase)
        Private ReadOnly UsDateFormats() As String = {"M/d/yyyy", "M/d/yyyy h:mm:ss tt", "M/d/yyyy h:mm tt", "M/d/yyyy H:mm:ss", "M/d/yyyy H:mm", "M/d/yyyy h:mm:sstt", "M/d/yyyy h:mmtt"}
        Private ReadOnly TextType As New Regex("\b(nvarchar\s*\(\s*\d+\s*\)|nchar\s*\(\s*\d+\s*\)|ntext)", RegexOptions.IgnoreCase)
        Private ReadOnly Identity As New Regex("\b(int|integer|bigint)\s+IDENTITY\s*\(\s*\d+\s*,\s*\d+\s*\)", RegexOptions.IgnoreCase)
        Private ReadOnly GetDate As New Regex("\bGETDATE\s*\(\s*\)", RegexOptions.IgnoreCase)
        Private ReadOnly AlterColumnStatement As New Regex("^\s*ALTER\s+TABLE\s+\[?(\w+)\]?\s+ALTER\s+COLUMN\s+\[?(\w+)\]?\s+(.*?)\s*;?\s*$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)

        ''' <summary>
        ''' Rewrites what SQLite reads otherwise: INT IDENTITY(s,i) columns, GETDATE(), '+' joined
        ''' to a string literal (concatenation), and US date literals (stored form).
        ''' </summary>
        Public Function Translate(ByVal sql As String) As String
            Dim parts As List(Of String) = Split(sql)
            For i As Integer = 0 To parts.Count - 1
                If i Mod 2 = 1 Then
                    Dim text As String = parts(i).Substring(1, parts(i).Length - 2).Replace("''", "'")
                    If UsDate.IsMatch(text) OrElse UsTime.IsMatch(text) Then parts(i) = "'" & ToStored(text).ToString() & "'"
                Else
                    Dim code As String = Identity.Replace(parts(i), "INTEGER PRIMARY KEY AUTOINCREMENT")
                    If Regex.IsMatch(sql, "^\s*(CREATE|ALTER)\s", RegexOptions.IgnoreCase) Then code = NoCase(code)
                    code = GetDate.Replace(code, "datetime('now','localtime')")
                    parts(i) = Concatenation(code, i > 0, i < parts.Count - 1)
                End If
            Next
            Return String.Join("", parts)
        End Function

        ''' <summary>Text columns compare and sort without regard to case, as in SQL Server Compact.</summary>
        Private Function NoCase(ByVal code As String) As String
            Return TextType.Replace(code, "$1 COLLATE NOCASE")
        End Function

        ''' <summary>Code and string literals in turn: even items are code, odd items are 'literals'.</summary>
        Private Function Split(ByVal sql As String) As List(Of String)
            Dim parts As New List(Of String)
            Dim start As Integer = 0, i As Integer = 0
            Do While i < sql.Length
                If sql(i) = "'"c Then
                    parts.Add(sql.Substring(start, i - start))
                    Dim close As Integer = i + 1
                    Do While close < sql.Length
                        If sql(close) = "'"c Then
                            If close + 1 < sql.Length AndAlso sql(close + 1) = "'"c Then close += 1 Else Exit Do
                        End If
                        close += 1
                    Loop
                    If close >= sql.Length Then close = sql.Length - 1
                    parts.Add(sql.Substring(i, close - i + 1))
                    i = close + 1
                    start = i
                Else
                    i += 1
                End If
            Loop
            parts.Add(sql.Substring(start))
            Return parts
        End Function

        ''' <summary>A '+' with a string literal right before or after it joins text: '||'.</summary>
        Private Function Concatenation(ByVal code As String, ByVal literalBefore As Boolean, ByVal literalAfter As Boolean) As String
            Dim first As Integer = code.IndexOf("+"c)
            If first >= 0 AndAlso literalBefore AndAlso code.Substring(0, first).Trim() = "" Then
                code = code.Substring(0, first) & "||" & code.Substring(first + 1)
            End If
            Dim last As Integer = code.LastIndexOf("+"c)
            If last >= 0 AndAlso literalAfter AndAlso code.Substring(last + 1).Trim() = "" Then
                code = code.Substring(0, last) & "||" & code.Substring(last + 1)
            End If
            Return code
        End Function

        ''' <summary>A value as SQLite stores it: dates (and US date or time text, a time on 1/1/1900) as sortable text, True/False as 1/0.</summary>
        Public Function ToStored(ByVal value As Object) As Object
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return DBNull.Value
            If TypeOf value Is Date Then Return CDate(value).ToString(StoredDate, CultureInfo.InvariantCulture)
            If TypeOf value Is Boolean Then Return If(CBool(value), 1, 0)
            If TypeOf value Is String AndAlso (UsDate.IsMatch(CStr(value)) OrElse UsTime.IsMatch(CStr(value))) Then
                Dim parsed As Date
                Dim text As String = Regex.Replace(CStr(value).Trim(), "\s+", " ")
                If UsTime.IsMatch(text) Then text = "1/1/1900 " & Regex.Replace(text, "(\d)([AP]M)", "$1 $2", RegexOptions.IgnoreCase)
                If Date.TryParseExact(text, UsDateFormats, CultureInfo.InvariantCulture, DateTimeStyles.None, parsed) Then
                    Return parsed.ToString(StoredDate, CultureInfo.InvariantCulture)
                End If
            End If
            Return value
        End Function

        ''' <summary>A stored value as SQL Server Compact gives it for the column's declared type.</summary>
        Public Function FromStored(ByVal value As Object, ByVal declared As String) As Object
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return DBNull.Value
            Dim type As Type = DeclaredType(declared)
            Try
                If type Is GetType(Date) Then
                    If TypeOf value Is Date Then Return value
                    Dim parsed As Date
                    If Date.TryParseExact(CStr(value), StoredDate, CultureInfo.InvariantCulture, DateTimeStyles.None, parsed) Then Return parsed
                    Return CDate(value)
                ElseIf type Is GetType(Boolean) Then
                    If TypeOf value Is String Then Return CStr(value).Trim() = "1" OrElse CStr(value).Trim().Equals("true", StringComparison.OrdinalIgnoreCase)
                    Return CBool(value)
                ElseIf type Is GetType(Decimal) Then
                    Dim scale As Match = Regex.Match(declared, "numeric\s*\(\s*\d+\s*,\s*(\d+)\s*\)")
                    If declared.StartsWith("money") Then Return CDec(value)
                    Return Math.Round(CDec(value), If(scale.Success, CInt(scale.Groups(1).Value), 0), MidpointRounding.AwayFromZero)
                ElseIf type Is GetType(Integer) Then
                    Return CInt(value)
                ElseIf type Is GetType(String) Then
                    Dim parsed As Date
                    If TypeOf value Is String AndAlso Date.TryParseExact(CStr(value), StoredDate, CultureInfo.InvariantCulture, DateTimeStyles.None, parsed) Then
                        ' Date or time text written to a text column reads back in the US form it was written in.
                        If parsed.Date = New Date(1900, 1, 1) Then Return parsed.ToString("h:mm tt", CultureInfo.InvariantCulture)
                        Return parsed.ToString(If(parsed.TimeOfDay = TimeSpan.Zero, "M/d/yyyy", "M/d/yyyy h:mm:ss tt"), CultureInfo.InvariantCulture)
                    End If
                    Return Convert.ToString(value, CultureInfo.InvariantCulture)
                End If
            Catch ex As InvalidCastException
            Catch ex As FormatException
            Catch ex As OverflowException
            End Try
            Return value
        End Function

        ''' <summary>The .NET type of a declared column type; Nothing for an expression or an unknown type.</summary>
        Public Function DeclaredType(ByVal declared As String) As Type
            declared = ("" & declared).ToLowerInvariant()
            If declared.StartsWith("datetime") Then Return GetType(Date)
            If declared.StartsWith("bit") Then Return GetType(Boolean)
            If declared.StartsWith("money") OrElse declared.StartsWith("numeric") OrElse declared.StartsWith("decimal") Then Return GetType(Decimal)
            If declared = "int" OrElse declared = "integer" Then Return GetType(Integer)
            If declared.StartsWith("nvarchar") OrElse declared.StartsWith("ntext") OrElse declared.StartsWith("nchar") OrElse declared = "text" OrElse declared = "memo" Then Return GetType(String)
            Return Nothing
        End Function

        ''' <summary>A filled column's type: from its declared type, else from its first value.</summary>
        Public Function ColumnType(ByVal declared As String, ByVal rows As List(Of Object()), ByVal ordinal As Integer) As Type
            Dim type As Type = DeclaredType(declared)
            If type IsNot Nothing Then Return type
            For Each values As Object() In rows
                If Not TypeOf values(ordinal) Is DBNull Then Return values(ordinal).GetType()
            Next
            Return GetType(String)
        End Function

        ''' <summary>
        ''' ALTER TABLE t ALTER COLUMN c type: SQLite has no such statement, so the column's
        ''' declared type is rewritten in the stored schema; the rows stay as they are. As in SQL
        ''' Server Compact, an nvarchar narrower than the longest stored value is refused.
        ''' </summary>
        Public Function AlterColumn(ByVal connection As SqliteConnection, ByVal sql As String, ByRef result As Integer) As Boolean
            Dim statement As Match = AlterColumnStatement.Match(sql)
            If Not statement.Success Then Return False
            Dim table As String = statement.Groups(1).Value, column As String = statement.Groups(2).Value, newType As String = statement.Groups(3).Value
            Dim create As String = CStr(Scalar(connection, "SELECT sql FROM sqlite_master WHERE type='table' AND name=@t COLLATE NOCASE", table))
            If create Is Nothing Then Throw New InvalidOperationException("The specified table does not exist. [ " & table & " ]")
            Dim definition As New Regex("([(,]\s*)\[?" & Regex.Escape(column) & "\]?\s+[^,()]*(\([^)]*\))?[^,)]*", RegexOptions.IgnoreCase)
            If Not definition.IsMatch(create) Then Throw New InvalidOperationException("The column name is not valid. [ Column name = " & column & " ]")
            Dim width As Match = Regex.Match(newType, "^n?varchar\s*\(\s*(\d+)\s*\)", RegexOptions.IgnoreCase)
            If width.Success Then
                Dim longest As Object = Scalar(connection, "SELECT MAX(LENGTH([" & column & "])) FROM [" & table & "]", Nothing)
                If longest IsNot Nothing AndAlso Not TypeOf longest Is DBNull AndAlso CLng(longest) > CLng(width.Groups(1).Value) Then
                    Throw New InvalidOperationException("The data would be truncated. [ Column name = " & column & " ]")
                End If
            End If
            Dim oldScale As Match = Regex.Match(definition.Match(create).Value, "\s(numeric)\s*(\(\s*\d+\s*,\s*(\d+)\s*\))?\s*$", RegexOptions.IgnoreCase)
            If oldScale.Success Then
                ' SQL Server Compact kept only the old scale's digits; the rows get them before the new type applies.
                Scalar(connection, "UPDATE [" & table & "] SET [" & column & "] = ROUND([" & column & "], " & If(oldScale.Groups(3).Success, oldScale.Groups(3).Value, "0") & ") WHERE typeof([" & column & "]) IN ('real', 'integer')", Nothing)
            End If
            create = definition.Replace(create, "$1[" & column & "] " & NoCase(newType).Replace("$", "$$"), 1)
            Dim version As Long = CLng(Scalar(connection, "PRAGMA schema_version", Nothing))
            Scalar(connection, "PRAGMA writable_schema=ON", Nothing)
            Using update As New SqliteCommand("UPDATE sqlite_master SET sql=@s WHERE type='table' AND name=@t COLLATE NOCASE", connection)
                update.Parameters.Add(New SqliteParameter("@s", create))
                update.Parameters.Add(New SqliteParameter("@t", table))
                update.ExecuteNonQuery()
            End Using
            Scalar(connection, "PRAGMA schema_version=" & (version + 1), Nothing)
            Scalar(connection, "PRAGMA writable_schema=OFF", Nothing)
            result = 0
            Return True
        End Function

        Private Function Scalar(ByVal connection As SqliteConnection, ByVal sql As String, ByVal table As String) As Object
            Using command As New SqliteCommand(sql, connection)
                If table IsNot Nothing Then command.Parameters.Add(New SqliteParameter("@t", table))
                Return command.ExecuteScalar()
            End Using
        End Function

        ''' <summary>The table a SELECT reads (the first after FROM).</summary>
        Public Function SelectTable(ByVal sql As String) As String
            Return Regex.Match(sql, "\bFROM\s+\[?(\w+)\]?", RegexOptions.IgnoreCase).Groups(1).Value
        End Function

        ''' <summary>The table's IDENTITY column (SQLite's INTEGER PRIMARY KEY), or "".</summary>
        Public Function IdentityColumn(ByVal connection As SqliteConnection, ByVal table As String) As String
            Using info As New SqliteCommand("PRAGMA table_info([" & table & "])", connection)
                Using reader As SqliteDataReader = info.ExecuteReader()
                    While reader.Read()
                        If Convert.ToInt32(reader("pk")) = 1 AndAlso CStr(reader("type")).ToUpperInvariant() = "INTEGER" Then Return CStr(reader("name"))
                    End While
                End Using
            End Using
            Return ""
        End Function

    End Module

End Namespace
