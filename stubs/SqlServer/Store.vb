' The SQL side of the SQL Server stand-in: it turns the T-SQL that quaneRex sends into SQLite's
' dialect and runs it on the catalog's database file.
Imports System.Globalization
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

''' <summary>One statement's outcome: a result set (Columns and Rows) or a count of changed rows.</summary>
Public Class StatementResult
    Public Command As Integer
    Public Columns As List(Of String)
    Public DeclaredTypes As List(Of String)
    Public Rows As List(Of Object())
    Public RowsAffected As Integer
End Class

Public Class SqlError
    Inherits Exception
    Public Number As Integer
    Public Sub New(ByVal number As Integer, ByVal message As String)
        MyBase.New(message)
        Me.Number = number
    End Sub
End Class

' SQL Server's LEN: the length without trailing blanks.
<SqliteFunction(Name:="LEN", Arguments:=1, FuncType:=FunctionType.Scalar)>
Public Class LenFunction
    Inherits SqliteFunction
    Public Overrides Function Invoke(ByVal args As Object()) As Object
        If args(0) Is Nothing OrElse args(0) Is DBNull.Value Then Return DBNull.Value
        Return CLng(Convert.ToString(args(0), CultureInfo.InvariantCulture).TrimEnd(" "c).Length)
    End Function
End Class

' SQL Server's GETDATE: the local time at datetime's precision (1/300 s), so that it reads back as stored.
<SqliteFunction(Name:="GETDATE", Arguments:=0, FuncType:=FunctionType.Scalar)>
Public Class GetDateFunction
    Inherits SqliteFunction
    Public Overrides Function Invoke(ByVal args As Object()) As Object
        Dim t As Date = Now
        ' Unlike SQL Server's GETDATE, which yields a datetime, this gives text in DateFormat.
        Return t.Date.AddMilliseconds(Math.Round(Math.Round(t.TimeOfDay.TotalMilliseconds * 0.3) / 0.3)).ToString(Store.DateFormat, CultureInfo.InvariantCulture)
    End Function
End Class

Public Class Store
    Public Const DateFormat As String = "yyyy-MM-dd HH:mm:ss.fff"

    Public Shared Sub Setup()
        SqliteFunction.RegisterFunction(GetType(LenFunction))
        SqliteFunction.RegisterFunction(GetType(GetDateFunction))
    End Sub

    Public Shared Function CatalogPath(ByVal name As String) As String
        For Each f As String In Directory.GetFiles(DataFolder, "*.db")
            If String.Equals(Path.GetFileNameWithoutExtension(f), name, StringComparison.OrdinalIgnoreCase) Then Return f
        Next
        Return Nothing
    End Function

    Public Shared Sub CreateCatalog(ByVal name As String)
        If CatalogPath(name) IsNot Nothing Then Return
        Dim s As New Store(Path.Combine(DataFolder, name & ".db"))
        s.Execute(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "schema.sql")), New Dictionary(Of String, Object))
        s.Close()
    End Sub

    Private conn As SqliteConnection

    Public Sub New(ByVal file As String)
        conn = New SqliteConnection("Data Source=" & file & ";Version=3;")
        conn.Open()
        Using cmd As New SqliteCommand("PRAGMA foreign_keys = ON; PRAGMA busy_timeout = 10000;", conn)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Public Sub Close()
        conn.Close()
    End Sub

    ''' <summary>Runs each statement of the batch in turn; the first failing one ends the batch.</summary>
    Public Function Execute(ByVal sql As String, ByVal params As Dictionary(Of String, Object)) As List(Of StatementResult)
        Dim results As New List(Of StatementResult)
        Dim literals As New List(Of String)
        ' Statements are split only at semicolons outside string literals. Two statements with no
        ' semicolon between them reach SQLite as one, whereas SQL Server needs no separator.
        For Each statement As String In Mask(sql, literals).Split(";"c)
            If statement.Trim.Length = 0 Then Continue For
            results.Add(Run(Translate(statement), literals, params))
        Next
        Return results
    End Function

    ' String literals are set aside as \u0001n\u0001 while the statement is rewritten; an N prefix goes.
    Private Shared Function Mask(ByVal sql As String, ByVal literals As List(Of String)) As String
        Dim sb As New StringBuilder
        Dim i As Integer = 0
        Do While i < sql.Length
            Dim c As Char = sql(i)
            If c = "-"c AndAlso i + 1 < sql.Length AndAlso sql(i + 1) = "-"c Then
                Do While i < sql.Length AndAlso sql(i) <> vbLf
                    i += 1
                Loop
            ElseIf c = "'"c Then
                Dim j As Integer = i + 1
                Do
                    If sql(j) = "'"c Then
                        If j + 1 < sql.Length AndAlso sql(j + 1) = "'"c Then j += 2 Else Exit Do
                    Else
                        j += 1
                    End If
                Loop
                If sb.Length > 0 AndAlso Char.ToUpperInvariant(sb(sb.Length - 1)) = "N"c AndAlso (sb.Length = 1 OrElse Not (Char.IsLetterOrDigit(sb(sb.Length - 2)) OrElse sb(sb.Length - 2) = "_"c)) Then sb.Length -= 1
                literals.Add(sql.Substring(i, j - i + 1))
                sb.Append(ChrW(1) & (literals.Count - 1) & ChrW(1))
                i = j + 1
            Else
                sb.Append(c)
                i += 1
            End If
        Loop
        Return sb.ToString
    End Function

    Private Shared Function Translate(ByVal s As String) As String
        s = Regex.Replace(s, "\bSCOPE_IDENTITY\s*\(\s*\)", "last_insert_rowid()", RegexOptions.IgnoreCase)
        s = Regex.Replace(s, "\bISNULL\s*\(", "IFNULL(", RegexOptions.IgnoreCase)
        If Regex.IsMatch(s, "^\s*CREATE\s+TABLE", RegexOptions.IgnoreCase) Then
            s = Regex.Replace(s, "\bint\s+IDENTITY\s*\(\s*\d+\s*,\s*\d+\s*\)\s+NOT\s+NULL\s+PRIMARY\s+KEY", "INTEGER PRIMARY KEY AUTOINCREMENT", RegexOptions.IgnoreCase)
            ' The COLLATE NOCASE added below folds only ASCII letters in SQLite, so unlike SQL
            ' Server's collation, accented and other non-ASCII letters still compare by case.
            s = Regex.Replace(s, "\bnvarchar\s*\(\s*max\s*\)", "ntext", RegexOptions.IgnoreCase)
            ' SQL Server's default collation compares text without regard to case.
            s = Regex.Replace(s, "\b(n?varchar\s*\(\s*\d+\s*\)|n?char\s*\(\s*\d+\s*\)|ntext|text)(?=[\s,)])", "$1 COLLATE NOCASE", RegexOptions.IgnoreCase)
        End If
        ' TOP (n) becomes LIMIT n at the end of the same SELECT.
        Dim m As Match = Regex.Match(s, "\bSELECT(\s+DISTINCT)?\s+TOP\s*\(?\s*(\d+)\s*\)?", RegexOptions.IgnoreCase)
        ' Only TOP followed by a literal number is rewritten, so TOP (@n) reaches SQLite as
        ' written.
        Do While m.Success
            Dim depth As Integer = 0
            Dim k As Integer = m.Index + m.Length
            Do While k < s.Length
                If s(k) = "("c Then depth += 1
                If s(k) = ")"c Then depth -= 1
                If depth < 0 Then Exit Do
                k += 1
            Loop
            s = s.Substring(0, m.Index) & "SELECT" & m.Groups(1).Value & " " & s.Substring(m.Index + m.Length, k - m.Index - m.Length) & " LIMIT " & m.Groups(2).Value & s.Substring(k)
            m = Regex.Match(s, "\bSELECT(\s+DISTINCT)?\s+TOP\s*\(?\s*(\d+)\s*\)?", RegexOptions.IgnoreCase)
        Loop
        Return s
    End Function

    Private Function Run(ByVal masked As String, ByVal literals As List(Of String), ByVal params As Dictionary(Of String, Object)) As StatementResult
        Dim sql As String = Regex.Replace(masked, ChrW(1) & "(\d+)" & ChrW(1), Function(x) literals(CInt(x.Groups(1).Value)))
        Dim result As New StatementResult
        Dim verb As String = Regex.Match(masked, "^\s*\(?\s*(\w+)").Groups(1).Value.ToUpperInvariant
        Select Case verb
            Case "INSERT" : result.Command = &HC3
            Case "DELETE" : result.Command = &HC4
            Case "UPDATE" : result.Command = &HC5
            Case Else : result.Command = &HC1
        End Select
        Using cmd As New SqliteCommand(sql, conn)
            For Each p As Match In Regex.Matches(masked, "@\w+")
                Dim value As Object = Nothing
                If Not params.TryGetValue(p.Value, value) Then Throw New SqlError(137, "Must declare the scalar variable """ & p.Value & """.")
                If Not cmd.Parameters.Contains(p.Value) Then cmd.Parameters.Add(New SqliteParameter(p.Value, value))
            Next
            Try
                Using reader As SqliteDataReader = cmd.ExecuteReader()
                    If reader.FieldCount > 0 Then
                        result.Columns = New List(Of String)
                        result.DeclaredTypes = New List(Of String)
                        For i As Integer = 0 To reader.FieldCount - 1
                            result.Columns.Add(reader.GetName(i))
                            result.DeclaredTypes.Add(reader.GetDataTypeName(i))
                        Next
                        result.Rows = New List(Of Object())
                        Do While reader.Read()
                            Dim values(reader.FieldCount - 1) As Object
                            reader.GetValues(values)
                            result.Rows.Add(values)
                        Loop
                        result.RowsAffected = result.Rows.Count
                    Else
                        result.RowsAffected = Math.Max(0, reader.RecordsAffected)
                    End If
                End Using
            Catch ex As SqliteException When ex.Message.Contains("FOREIGN KEY")
                Throw New SqlError(547, "The " & verb & " statement conflicted with a FOREIGN KEY constraint. " & ex.Message)
            Catch ex As SqliteException
                ' Every other SQLite error becomes number 102, where SQL Server gives its own
                ' numbers, such as 2627 for a duplicate key or 208 for an unknown table.
                Throw New SqlError(102, ex.Message.Replace("SQLite error", "").Trim)
            End Try
        End Using
        Return result
    End Function
End Class
