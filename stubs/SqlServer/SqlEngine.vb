' A stand-in for Microsoft SQL Server used for development and tests: it speaks part of TDS over SQLite.
' This file is the SQLite side: the schema, the few T-SQL rewrites the project's own SQL needs,
' the date functions, and running statements into typed result sets.
' Dates are kept as text "yyyy/MM/dd HH:mm:ss", the form the program's own SQL writes.

Imports System.Globalization
Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions
Imports Microsoft.Data.Sqlite

''' <summary>One result column as TDS describes it.</summary>
Class ColInfo
    Public Name As String
    ''' <summary>&amp;H26 INTN, &amp;H68 BITN, &amp;H6A DECIMALN, &amp;H6D FLTN, &amp;H6F DATETIMN, &amp;HE7 NVARCHAR, &amp;HA5 BIGVARBINARY, &amp;H24 GUID.</summary>
    Public TdsType As Byte
    Public Size As Integer = 4          ' INTN / FLTN byte size
    Public Prec As Integer = 18
    Public Scale As Integer
    Public IsMax As Boolean             ' a value too long for the 8000-byte form: sent as PLP
End Class

''' <summary>What one statement gave: a result set (Columns set) and/or a row count.</summary>
Class StmtResult
    Public Columns As List(Of ColInfo)
    Public Rows As New List(Of Object())
    Public CurCmd As UShort
    Public HasCount As Boolean
    Public Count As Long
End Class

''' <summary>An error to report to the client as an ERROR token.</summary>
Class SqlFailure
    Inherits Exception
    Public ReadOnly Number As Integer
    Sub New(number As Integer, message As String)
        MyBase.New(message)
        Me.Number = number
    End Sub
End Class

Class SqlEngine
    Implements IDisposable

    Public Const DateFormat As String = "yyyy/MM/dd HH:mm:ss"
    Shared ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture
    Const Ic As RegexOptions = RegexOptions.IgnoreCase
    Shared dbPath As String
    ''' <summary>"table.column" -> the T-SQL type written in the schema (SQLite's own declared type loses identity and (max) columns).</summary>
    Shared ReadOnly columnTypes As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)

    Private ReadOnly cn As SqliteConnection
    Private inTransaction As Boolean

    ''' <summary>Creates the database from the schema script when the file does not exist yet.</summary>
    Shared Sub Init(dbFile As String, schemaFile As String)
        dbPath = Path.GetFullPath(dbFile)
        Dim isNew = Not File.Exists(dbPath)
        Try
            Using e As New SqlEngine()
                e.Run("PRAGMA journal_mode=WAL")
                e.Run("CREATE TABLE IF NOT EXISTS tds_column_types(table_name TEXT, column_name TEXT, type_name TEXT, PRIMARY KEY(table_name, column_name))")
                If isNew AndAlso Not String.IsNullOrEmpty(schemaFile) Then
                    e.Run("BEGIN")
                    e.Execute(File.ReadAllText(schemaFile), Nothing, New List(Of StmtResult))
                    e.Run("COMMIT")
                End If
                Using cmd = e.cn.CreateCommand()
                    cmd.CommandText = "SELECT table_name, column_name, type_name FROM tds_column_types"
                    Using rd = cmd.ExecuteReader()
                        While rd.Read()
                            columnTypes(rd.GetString(0) & "." & rd.GetString(1)) = rd.GetString(2)
                        End While
                    End Using
                End Using
            End Using
        Catch When isNew
            SqliteConnection.ClearAllPools()
            For Each f In {dbPath, dbPath & "-wal", dbPath & "-shm"}
                If File.Exists(f) Then File.Delete(f)
            Next
            Throw
        End Try
    End Sub

    Sub New()
        cn = New SqliteConnection($"Data Source={dbPath};Default Timeout=30;Pooling=False")
        cn.Open()
        ' getdate gives the local time as text to the whole second. SQL Server's GETDATE returns a
        ' datetime value that keeps fractions of a second.
        cn.CreateFunction(Of Object)("getdate", Function() DateText(DateTime.Now))
        cn.CreateFunction(Of Object, Object, Object, Object)("dateadd", AddressOf DateAddFn)
        cn.CreateFunction(Of Object, Object, Object)("convert", Function(t, x) ConvertFn(t, x, Nothing))
        cn.CreateFunction(Of Object, Object, Object, Object)("convert", AddressOf ConvertFn)
    End Sub

    Sub Dispose() Implements IDisposable.Dispose
        cn.Dispose()
    End Sub

    Private Sub Run(sql As String)
        Using cmd = cn.CreateCommand()
            cmd.CommandText = sql
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ' ---- transactions (TDS transaction-manager requests) ----
    Sub BeginTransaction()
        ' A BEGIN while a transaction is already open is ignored, and one EndTransaction ends it
        ' all. SQL Server nests transactions through @@TRANCOUNT, and there an inner COMMIT only
        ' lowers the count.
        If Not inTransaction Then Run("BEGIN")
        inTransaction = True
    End Sub

    Sub EndTransaction(commit As Boolean)
        If inTransaction Then Run(If(commit, "COMMIT", "ROLLBACK"))
        inTransaction = False
    End Sub

    ''' <summary>RESETCONNECTION from the client's pool: drop any open transaction.</summary>
    Sub Reset()
        Try
            EndTransaction(False)
        Catch ex As SqliteException
            inTransaction = False
        End Try
    End Sub

    ' ---- running a batch ----

    ''' <summary>Runs every statement of a batch, adding one StmtResult per statement to results.
    ''' Throws SqlFailure or SqliteException at the first failing statement (results keeps what ran before it).</summary>
    Sub Execute(sql As String, params As Dictionary(Of String, Object), results As List(Of StmtResult))
        Dim literals As New List(Of String)
        For Each stmt In SplitStatements(sql, literals)
            Dim s = Rewrite(stmt)
            If s Is Nothing Then Continue For
            Dim newTypes As List(Of String()) = Nothing
            If Regex.IsMatch(s, "^CREATE\s+TABLE\b", Ic) Then
                newTypes = New List(Of String())
                s = TranslateCreateTable(s, newTypes)
            End If
            Using cmd = cn.CreateCommand()
                cmd.CommandText = Regex.Replace(s, "\x01(\d+)\x01", Function(m) literals(Integer.Parse(m.Groups(1).Value)))
                For Each m As Match In Regex.Matches(s, "(?<![@\w])@(\w+)")
                    Dim name = "@" & m.Groups(1).Value
                    If cmd.Parameters.Contains(name) Then Continue For
                    Dim v As Object = Nothing
                    ' Only names supplied in params are bound. A local variable declared with
                    ' DECLARE inside the batch is not supported here, though SQL Server accepts
                    ' one.
                    If params Is Nothing OrElse Not params.TryGetValue(m.Groups(1).Value, v) Then
                        Throw New SqlFailure(137, $"Must declare the scalar variable ""{name}"".")
                    End If
                    cmd.Parameters.AddWithValue(name, If(v, DBNull.Value))
                Next
                results.Add(RunStatement(cmd, Regex.Match(s, "^\w+").Value.ToUpperInvariant()))
            End Using
            If newTypes IsNot Nothing Then RecordTypes(newTypes)
        Next
    End Sub

    Private Function RunStatement(cmd As SqliteCommand, verb As String) As StmtResult
        Dim r As New StmtResult()
        Using rd = cmd.ExecuteReader()
            If rd.FieldCount > 0 Then
                Dim typeNames = SourceTypes(rd)
                While rd.Read()
                    Dim row(rd.FieldCount - 1) As Object
                    rd.GetValues(row)
                    r.Rows.Add(row)
                End While
                r.Columns = New List(Of ColInfo)
                For i = 0 To rd.FieldCount - 1
                    r.Columns.Add(TypeColumn(rd.GetName(i), typeNames(i), r.Rows, i))
                Next
                r.CurCmd = &HC1 : r.HasCount = True : r.Count = r.Rows.Count
            Else
                Select Case verb
                    Case "INSERT" : r.CurCmd = &HC3 : r.HasCount = True
                    Case "UPDATE" : r.CurCmd = &HC5 : r.HasCount = True
                    Case "DELETE" : r.CurCmd = &HC4 : r.HasCount = True
                End Select
                r.Count = Math.Max(0, rd.RecordsAffected)
            End If
        End Using
        Return r
    End Function

    ''' <summary>The T-SQL type of each result column's source column, or its SQLite declared type, or Nothing for an expression.</summary>
    Private Shared Function SourceTypes(rd As SqliteDataReader) As String()
        Dim names(rd.FieldCount - 1) As String
        Try
            Dim schema = rd.GetSchemaTable()
            For i = 0 To rd.FieldCount - 1
                Dim tbl = TryCast(schema.Rows(i)("BaseTableName"), String)
                Dim col = TryCast(schema.Rows(i)("BaseColumnName"), String)
                If String.IsNullOrEmpty(tbl) OrElse String.IsNullOrEmpty(col) Then Continue For
                SyncLock columnTypes
                    columnTypes.TryGetValue(tbl & "." & col, names(i))
                End SyncLock
                If names(i) Is Nothing Then names(i) = TryCast(schema.Rows(i)("DataTypeName"), String)
            Next
        Catch ex As Exception
            ' no metadata: the values decide
        End Try
        Return names
    End Function

    ' ---- T-SQL -> SQLite ----

    ''' <summary>Cuts T-SQL into statements at ';' and GO lines. Comments are dropped, and each 'string' literal
    ''' is set aside as \x01n\x01 so that the rewrites never touch it (N'..' loses its N).</summary>
    Shared Function SplitStatements(sql As String, literals As List(Of String)) As List(Of String)
        Dim parts As New List(Of String), sb As New StringBuilder()
        Dim i = 0
        While i < sql.Length
            Dim c = sql(i)
            Dim nxt = If(i + 1 < sql.Length, sql(i + 1), ChrW(0))
            If c = "'"c Then
                Dim j = i + 1
                Do While j < sql.Length
                    If sql(j) = "'"c Then
                        If j + 1 < sql.Length AndAlso sql(j + 1) = "'"c Then j += 2 : Continue Do
                        Exit Do
                    End If
                    j += 1
                Loop
                If sb.Length > 0 AndAlso Char.ToUpperInvariant(sb(sb.Length - 1)) = "N"c AndAlso
                   (sb.Length = 1 OrElse Not (Char.IsLetterOrDigit(sb(sb.Length - 2)) OrElse sb(sb.Length - 2) = "_"c)) Then sb.Length -= 1
                sb.Append(ChrW(1)).Append(literals.Count).Append(ChrW(1))
                literals.Add(sql.Substring(i, Math.Min(j + 1, sql.Length) - i))
                i = j + 1
            ElseIf c = "-"c AndAlso nxt = "-"c Then
                While i < sql.Length AndAlso sql(i) <> ControlChars.Lf : i += 1 : End While
            ElseIf c = "/"c AndAlso nxt = "*"c Then
                Dim e = sql.IndexOf("*/", i + 2, StringComparison.Ordinal)
                i = If(e < 0, sql.Length, e + 2)
                sb.Append(" "c)
            ElseIf c = "["c OrElse c = """"c Then
                Dim e = sql.IndexOf(If(c = "["c, "]"c, """"c), i + 1)
                If e < 0 Then e = sql.Length - 1
                sb.Append(sql, i, e - i + 1)
                i = e + 1
            ElseIf c = ";"c Then
                parts.Add(sb.ToString()) : sb.Clear() : i += 1
            Else
                sb.Append(c) : i += 1
            End If
        End While
        parts.Add(sb.ToString())
        Dim result As New List(Of String)
        For Each p In parts
            ' GO lines are taken as separators here. SQL Server itself does not recognize GO; only
            ' client tools such as sqlcmd split batches on it.
            For Each s In Regex.Split(p, "^\s*GO\s*$", RegexOptions.Multiline Or Ic)
                If s.Trim() <> "" Then result.Add(s.Trim())
            Next
        Next
        Return result
    End Function

    ''' <summary>The rewrites the project's SQL needs; Nothing means "skip this statement".</summary>
    Shared Function Rewrite(s As String) As String
        ' SET option statements and USE are skipped with no effect. USE otherdb, for example,
        ' leaves the same SQLite file in use, where SQL Server would switch databases.
        If Regex.IsMatch(s, "^(SET\s+\w+(\s*,\s*\w+)*\s+(ON|OFF)|USE\s+\S+)$", Ic) Then Return Nothing
        s = Regex.Replace(s, "^INSERT\s+(?!INTO\b)", "INSERT INTO ", Ic)                       ' INSERT T (..) -> INSERT INTO T (..)
        ' SCOPE_IDENTITY and @@IDENTITY both become last_insert_rowid(), so scope and session are
        ' not told apart. Before any insert on the connection SQLite gives 0, where SQL Server
        ' gives NULL.
        s = Regex.Replace(s, "\bSCOPE_IDENTITY\s*\(\s*\)|@@IDENTITY\b", "last_insert_rowid()", Ic)
        s = Regex.Replace(s, "\bDATEADD\s*\(\s*[""\[]?(\w+)[""\]]?\s*,", "dateadd('$1',", Ic)    ' DATEADD(d, ..) / DateADD("d", ..)
        s = Regex.Replace(s, "\bCONVERT\s*\(\s*(\w+)\s*(\([\s\w,]*\))?\s*,", "convert('$1',", Ic) ' CONVERT(varchar(100), x, 24)
        Return s
    End Function

    ''' <summary>A T-SQL CREATE TABLE for SQLite: an IDENTITY column becomes INTEGER PRIMARY KEY AUTOINCREMENT,
    ''' (max) goes, text columns compare case-insensitively; each column's T-SQL type goes to types.</summary>
    Private Shared Function TranslateCreateTable(s As String, types As List(Of String())) As String
        Dim m = Regex.Match(s, "^CREATE\s+TABLE\s+([\w\[\]\.""]+)\s*\(", Ic)
        If Not m.Success Then Return s
        Dim table = m.Groups(1).Value.Substring(m.Groups(1).Value.LastIndexOf("."c) + 1)
        Dim bare = table.Trim("["c, "]"c, """"c)
        Dim items = SplitTopLevel(s.Substring(m.Length, ClosingParen(s, m.Length) - m.Length))
        Dim identity As String = Nothing
        For Each it In items
            If Regex.IsMatch(it, "\bIDENTITY\b", Ic) Then identity = Regex.Match(it.Trim(), "^(\[[^\]]+\]|""[^""]+""|\w+)").Value.Trim("["c, "]"c, """"c)
        Next
        Dim defs As New List(Of String)
        For Each it In items
            Dim t = Regex.Replace(it.Trim(), "\b(NON)?CLUSTERED\b|\bWITH\s*\([^)]*\)|\bON\s+\[?PRIMARY\]?|\bCOLLATE\s+\w+|\bROWGUIDCOL\b|\bNOT\s+FOR\s+REPLICATION\b", "", Ic).Trim()
            If Regex.IsMatch(t, "^(CONSTRAINT|PRIMARY|UNIQUE|FOREIGN|CHECK)\b", Ic) Then
                If identity IsNot Nothing AndAlso Regex.IsMatch(t, "\bPRIMARY\s+KEY\b", Ic) Then
                    Dim keyCols = Regex.Match(t, "\(([^)]*)\)").Groups(1).Value
                    If Regex.Replace(keyCols, "[\[\]\s]|\b(ASC|DESC)\b", "", Ic).Equals(identity, StringComparison.OrdinalIgnoreCase) Then Continue For
                    ' A PRIMARY KEY on other columns of a table that has an identity is kept only
                    ' as UNIQUE, because the identity column takes SQLite's single INTEGER PRIMARY
                    ' KEY. SQL Server keeps such a key as the primary key.
                    t = Regex.Replace(t, "\bPRIMARY\s+KEY\b", "UNIQUE", Ic)
                End If
                defs.Add(t)
                Continue For
            End If
            Dim cm = Regex.Match(t, "^(\[[^\]]+\]|""[^""]+""|\w+)\s+\[?(\w+)\]?\s*(\([\s\w,]*\))?(.*)$", RegexOptions.Singleline)
            If Not cm.Success Then defs.Add(t) : Continue For
            Dim col = cm.Groups(1).Value, colBare = col.Trim("["c, "]"c, """"c)
            Dim tsqlType = (cm.Groups(2).Value & cm.Groups(3).Value).Replace(" ", "").ToLowerInvariant()
            Dim rest = cm.Groups(4).Value
            types.Add({bare, colBare, tsqlType})
            If colBare.Equals(identity, StringComparison.OrdinalIgnoreCase) Then
                ' IDENTITY's seed and increment are dropped. With IDENTITY(100,5) the rows here
                ' are numbered 1, 2, 3 as SQLite AUTOINCREMENT does, while SQL Server starts at
                ' 100 and steps by 5.
                defs.Add(col & " INTEGER PRIMARY KEY AUTOINCREMENT")
                Continue For
            End If
            Dim sqliteType = Regex.Replace(tsqlType, "\(max\)", "")
            If Regex.IsMatch(tsqlType, "char|text|xml|sysname") Then sqliteType &= " COLLATE NOCASE"
            If identity IsNot Nothing Then rest = Regex.Replace(rest, "\bPRIMARY\s+KEY\b", "UNIQUE", Ic)
            rest = Regex.Replace(rest, "\bDEFAULT\s+(\w+\s*\(\s*\))", "DEFAULT ($1)", Ic)   ' DEFAULT getdate() -> DEFAULT (getdate())
            defs.Add(col & " " & sqliteType & " " & rest.Trim())
        Next
        Return "CREATE TABLE " & table & " (" & String.Join(", ", defs) & ")"
    End Function

    Private Shared Function ClosingParen(s As String, start As Integer) As Integer
        Dim depth = 1
        For i = start To s.Length - 1
            If s(i) = "("c Then depth += 1
            If s(i) = ")"c Then depth -= 1
            If depth = 0 Then Return i
        Next
        Return s.Length
    End Function

    Private Shared Function SplitTopLevel(body As String) As List(Of String)
        Dim items As New List(Of String), depth = 0, start = 0
        For i = 0 To body.Length - 1
            If body(i) = "("c Then depth += 1
            If body(i) = ")"c Then depth -= 1
            If body(i) = ","c AndAlso depth = 0 Then items.Add(body.Substring(start, i - start)) : start = i + 1
        Next
        items.Add(body.Substring(start))
        Return items.Where(Function(x) x.Trim() <> "").ToList()
    End Function

    Private Sub RecordTypes(types As List(Of String()))
        For Each t In types
            Using cmd = cn.CreateCommand()
                cmd.CommandText = "INSERT OR REPLACE INTO tds_column_types VALUES (@t, @c, @y)"
                cmd.Parameters.AddWithValue("@t", t(0))
                cmd.Parameters.AddWithValue("@c", t(1))
                cmd.Parameters.AddWithValue("@y", t(2))
                cmd.ExecuteNonQuery()
            End Using
            SyncLock columnTypes
                columnTypes(t(0) & "." & t(1)) = t(2)
            End SyncLock
        Next
    End Sub

    ' ---- date functions registered on every connection ----

    Shared Function DateText(d As DateTime) As String
        Return d.ToString(DateFormat, Inv)
    End Function

    Shared ReadOnly DateForms As String() = {"yyyy/MM/dd HH:mm:ss", "yyyy/M/d H:m:s", "yyyy/M/d", "yyyy-M-d H:m:s", "yyyy-M-d",
        "yyyy-M-dTH:m:s", "yyyy/M/d H:m:s.FFFFFFF", "yyyy-M-d H:m:s.FFFFFFF", "yyyy-M-dTH:m:s.FFFFFFF", "yyyy/M/d H:m", "yyyy-M-d H:m", "yyyyMMdd"}
    Shared ReadOnly TimeForms As String() = {"H:m:s", "H:m", "H:m:s.FFFFFFF"}

    ''' <summary>A date from stored text (a time alone is on 1900-01-01, as SQL Server has it).</summary>
    Shared Function TryDate(v As Object, ByRef d As DateTime) As Boolean
        Dim s = TryCast(v, String)
        If s Is Nothing Then Return False
        s = s.Trim()
        If DateTime.TryParseExact(s, DateForms, Inv, DateTimeStyles.AllowWhiteSpaces, d) Then Return True
        Dim t As DateTime
        If DateTime.TryParseExact(s, TimeForms, Inv, DateTimeStyles.NoCurrentDateDefault, t) Then d = New DateTime(1900, 1, 1) + t.TimeOfDay : Return True
        Return DateTime.TryParse(s, Inv, DateTimeStyles.AllowWhiteSpaces, d)
    End Function

    Private Shared Function IsNull(v As Object) As Boolean
        Return v Is Nothing OrElse TypeOf v Is DBNull
    End Function

    ''' <summary>DATEADD(part, n, x) giving "yyyy/MM/dd HH:mm:ss".</summary>
    Shared Function DateAddFn(part As Object, n As Object, x As Object) As Object
        Dim d As DateTime
        If IsNull(n) OrElse Not TryDate(x, d) Then Return DBNull.Value
        Dim k = CInt(Math.Truncate(Convert.ToDouble(n, Inv)))
        Select Case CStr(part).ToLowerInvariant()
            Case "year", "yy", "yyyy" : d = d.AddYears(k)
            Case "quarter", "qq", "q" : d = d.AddMonths(3 * k)
            Case "month", "mm", "m" : d = d.AddMonths(k)
            Case "week", "wk", "ww" : d = d.AddDays(7 * k)
            Case "hour", "hh" : d = d.AddHours(k)
            Case "minute", "mi", "n" : d = d.AddMinutes(k)
            Case "second", "ss", "s" : d = d.AddSeconds(k)
            ' Any part not listed, millisecond among them, adds days here. DATEADD(ms, 500, x)
            ' moves x on by 500 days, where SQL Server adds half a second.
            Case Else : d = d.AddDays(k)   ' day, dd, d, dayofyear, weekday
        End Select
        Return DateText(d)
    End Function

    ''' <summary>CONVERT(type, x[, style]); style 24/108 gives the HH:mm:ss part of a date.</summary>
    Shared Function ConvertFn(type As Object, x As Object, style As Object) As Object
        If IsNull(x) Then Return DBNull.Value
        Dim t = CStr(type).ToLowerInvariant()
        Dim d As DateTime
        If t.Contains("char") OrElse t.Contains("text") Then
            Dim st = If(IsNull(style), -1, Convert.ToInt32(style, Inv))
            If st >= 0 AndAlso TryDate(x, d) Then
                Select Case st
                    Case 8, 24, 108 : Return d.ToString("HH:mm:ss", Inv)
                    Case 111 : Return d.ToString("yyyy/MM/dd", Inv)
                    Case 112 : Return d.ToString("yyyyMMdd", Inv)
                    Case 23 : Return d.ToString("yyyy-MM-dd", Inv)
                    Case 20, 120 : Return d.ToString("yyyy-MM-dd HH:mm:ss", Inv)
                End Select
            End If
            ' Styles not handled above, such as 101 (mm/dd/yyyy in SQL Server), give the value's
            ' text unchanged, for a stored date "yyyy/MM/dd HH:mm:ss".
            Return ToText(x)
        End If
        If t.Contains("date") OrElse t.Contains("time") Then Return If(TryDate(x, d), CObj(DateText(d)), DBNull.Value)
        ' Text such as '1.5' converted to int is truncated to 1 here, while SQL Server raises a
        ' conversion error for that string.
        If t.Contains("int") OrElse t = "bit" Then Return CLng(Math.Truncate(Convert.ToDouble(x, Inv)))
        If t = "decimal" OrElse t = "numeric" OrElse t.Contains("money") OrElse t = "float" OrElse t = "real" Then Return Convert.ToDouble(x, Inv)
        Return x
    End Function

    ' ---- result column types and values ----

    ''' <summary>Picks the TDS type of a column (from its T-SQL/declared type, else from its values) and normalizes the values in place.</summary>
    Private Shared Function TypeColumn(name As String, typeName As String, rows As List(Of Object()), i As Integer) As ColInfo
        Dim c = FromTypeName(If(typeName, ""))
        If c Is Nothing Then c = Infer(rows, i)
        c.Name = name
        For Each row In rows
            row(i) = Normalize(row(i), c)
            Dim v = row(i)
            If v Is Nothing Then Continue For
            Select Case c.TdsType
                Case &H26
                    Dim l = CLng(v)
                    If (c.Size = 1 AndAlso (l < 0 OrElse l > 255)) OrElse (c.Size = 2 AndAlso (l < Short.MinValue OrElse l > Short.MaxValue)) OrElse
                       (c.Size = 4 AndAlso (l < Integer.MinValue OrElse l > Integer.MaxValue)) Then c.Size = 8
                Case &H6A
                    Dim digits = Decimal.Truncate(Math.Abs(CDec(v))).ToString(Inv).Length
                    If digits > c.Prec - c.Scale Then c.Prec = 38
                Case &HE7 : If CStr(v).Length > 4000 Then c.IsMax = True
                Case &HA5 : If CType(v, Byte()).Length > 8000 Then c.IsMax = True
            End Select
        Next
        Return c
    End Function

    Private Shared Function FromTypeName(typeName As String) As ColInfo
        Dim m = Regex.Match(typeName.ToLowerInvariant(), "^\s*(\w+)\s*(?:\(\s*(\d+)\s*(?:,\s*(\d+)\s*)?\))?")
        Select Case m.Groups(1).Value
            Case "int", "integer" : Return New ColInfo With {.TdsType = &H26, .Size = 4}
            Case "bigint" : Return New ColInfo With {.TdsType = &H26, .Size = 8}
            Case "smallint" : Return New ColInfo With {.TdsType = &H26, .Size = 2}
            Case "tinyint" : Return New ColInfo With {.TdsType = &H26, .Size = 1}
            Case "bit", "boolean" : Return New ColInfo With {.TdsType = &H68, .Size = 1}
            Case "decimal", "numeric"
                Return New ColInfo With {.TdsType = &H6A,
                    .Prec = If(m.Groups(2).Success, Math.Min(38, Integer.Parse(m.Groups(2).Value)), 18),
                    .Scale = If(m.Groups(3).Success, Integer.Parse(m.Groups(3).Value), 0)}
            Case "money" : Return New ColInfo With {.TdsType = &H6A, .Prec = 19, .Scale = 4}
            Case "smallmoney" : Return New ColInfo With {.TdsType = &H6A, .Prec = 10, .Scale = 4}
            Case "float", "double" : Return New ColInfo With {.TdsType = &H6D, .Size = 8}
            Case "real" : Return New ColInfo With {.TdsType = &H6D, .Size = 4}
            Case "datetime", "smalldatetime", "datetime2", "date", "datetimeoffset" : Return New ColInfo With {.TdsType = &H6F, .Size = 8}
            Case "char", "varchar", "nchar", "nvarchar", "text", "ntext", "xml", "sysname", "time", "clob"
                Return New ColInfo With {.TdsType = &HE7}
            Case "binary", "varbinary", "image", "blob", "timestamp", "rowversion" : Return New ColInfo With {.TdsType = &HA5}
            Case "uniqueidentifier" : Return New ColInfo With {.TdsType = &H24, .Size = 16}
        End Select
        Return Nothing
    End Function

    ''' <summary>An expression column: the values decide (integers -> int, reals -> float, text -> nvarchar, blobs -> varbinary).</summary>
    Private Shared Function Infer(rows As List(Of Object()), i As Integer) As ColInfo
        Dim ints = False, reals = False, texts = False, blobs = False
        For Each row In rows
            Dim v = row(i)
            If TypeOf v Is Long Then
                ints = True
            ElseIf TypeOf v Is Double Then
                reals = True
            ElseIf TypeOf v Is String Then
                texts = True
            ElseIf TypeOf v Is Byte() Then
                blobs = True
            End If
        Next
        If blobs AndAlso Not (ints OrElse reals OrElse texts) Then Return New ColInfo With {.TdsType = &HA5}
        If texts OrElse blobs OrElse Not (ints OrElse reals) Then Return New ColInfo With {.TdsType = &HE7}
        If reals Then Return New ColInfo With {.TdsType = &H6D, .Size = 8}
        Return New ColInfo With {.TdsType = &H26, .Size = 4}
    End Function

    ''' <summary>A SQLite value as the .NET value TDS writes for the column type; Nothing is NULL (or a value that does not convert).</summary>
    Private Shared Function Normalize(v As Object, c As ColInfo) As Object
        If IsNull(v) Then Return Nothing
        Try
            Select Case c.TdsType
                Case &H26 : Return CLng(Math.Truncate(ToDec(v)))
                Case &H68
                    Dim s = TryCast(v, String)
                    If s IsNot Nothing AndAlso Boolean.TryParse(s, Nothing) Then Return Boolean.Parse(s)
                    Return ToDec(v) <> 0D
                Case &H6A : Return Math.Round(ToDec(v), c.Scale)
                Case &H6D : Return If(TypeOf v Is String, Double.Parse(CStr(v), Inv), Convert.ToDouble(v, Inv))
                Case &H6F
                    Dim d As DateTime
                    Return If(TryDate(v, d), CObj(d), Nothing)
                Case &HA5 : Return If(TryCast(v, Byte()), Encoding.UTF8.GetBytes(ToText(v)))
                Case &H24
                    Dim b = TryCast(v, Byte())
                    Return If(b IsNot Nothing AndAlso b.Length = 16, New Guid(b), Guid.Parse(ToText(v)))
                Case Else : Return ToText(v)
            End Select
        Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is OverflowException OrElse TypeOf ex Is InvalidCastException
            Return Nothing
        End Try
    End Function

    Private Shared Function ToDec(v As Object) As Decimal
        If TypeOf v Is String Then Return Decimal.Parse(CStr(v), NumberStyles.Float, Inv)
        Return Convert.ToDecimal(v, Inv)
    End Function

    Shared Function ToText(v As Object) As String
        If TypeOf v Is Double Then Return CDbl(v).ToString("R", Inv)
        Dim b = TryCast(v, Byte())
        If b IsNot Nothing Then Return "0x" & Convert.ToHexString(b)
        Return Convert.ToString(v, Inv)
    End Function
End Class
