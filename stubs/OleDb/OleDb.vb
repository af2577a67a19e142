' Stand-in for System.Data.OleDb, which Mono does not implement. quaneRex compiles it in from
' stubs/ when it is not built on Windows, and it holds only what quaneRex calls:
' - Provider=SQLOLEDB: the rest of the connection string goes to a SqlConnection, so Open really
'   reaches the SQL Server.
' - Provider=Microsoft.Jet.OLEDB.4.0 (Excel 8.0): OleDbDataAdapter.Fill reads the .xls named by Data
'   Source with ExcelDataReader, for a query of the form
'   "Select <columns> from [<Sheet>$] where Len(<column>)>0". The first row names the columns (HDR=YES),
'   and a column whose cells are of mixed types comes as text (IMEX=1).
Imports System.Data.Common
Imports System.Data.SqlClient
Imports System.IO
Imports System.Text.RegularExpressions
Imports ExcelDataReader

Namespace Global.System.Data.OleDb
    Public Class OleDbConnection
        Private cs As String = ""
        Private sql As SqlConnection

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            cs = connectionString
        End Sub

        Public Property ConnectionString() As String
            Get
                Return cs
            End Get
            Set(ByVal value As String)
                cs = value
            End Set
        End Property

        Friend ReadOnly Property Settings() As DbConnectionStringBuilder
            Get
                Return New DbConnectionStringBuilder() With {.ConnectionString = cs}
            End Get
        End Property

        Friend ReadOnly Property Provider() As String
            Get
                Dim b As DbConnectionStringBuilder = Settings
                Return If(b.ContainsKey("Provider"), b("Provider").ToString, "")
            End Get
        End Property

        ''' <summary>
        ''' Unlike OleDbConnection, opening an open connection does not throw here. For Jet, Open
        ''' only checks that the file exists and keeps nothing open, because Fill reads the file
        ''' itself.
        ''' </summary>
        Public Sub Open()
            Dim b As DbConnectionStringBuilder = Settings
            If Provider.StartsWith("SQLOLEDB", StringComparison.OrdinalIgnoreCase) Then
                b.Remove("Provider")
                sql = New SqlConnection(b.ConnectionString)
                sql.Open()
            ElseIf Provider.StartsWith("Microsoft.Jet.OLEDB", StringComparison.OrdinalIgnoreCase) Then
                If Not File.Exists(b("Data Source").ToString) Then
                    Throw New FileNotFoundException("Could not find file '" & b("Data Source").ToString & "'.")
                End If
            Else
                Throw New InvalidOperationException("The '" & Provider & "' provider is not registered on the local machine.")
            End If
        End Sub

        Public Sub Close()
            If sql IsNot Nothing Then
                sql.Close()
                sql = Nothing
            End If
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Private query As String
        Private conn As OleDbConnection

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            query = selectCommandText
            conn = selectConnection
        End Sub

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            ' Unlike the Jet provider, which takes general SQL, this accepts only the one query
            ' shape matched here, and anything else throws.
            Dim m As Match = Regex.Match(query, "^\s*select\s+(?<cols>.+?)\s+from\s+\[(?<sheet>[^\]]+)\$\](\s+where\s+len\((?<filter>\w+)\)\s*>\s*0)?\s*$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            If Not m.Success Then Throw New InvalidOperationException("Syntax error in query: " & query)
            Dim cols As String() = Array.ConvertAll(m.Groups("cols").Value.Split(","c), Function(c) c.Trim)
            Dim sheet As String = m.Groups("sheet").Value
            Dim rows As New List(Of Object())
            Dim header As New List(Of String)
            Using stream As FileStream = File.Open(conn.Settings("Data Source").ToString, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
                Using reader As IExcelDataReader = ExcelReaderFactory.CreateBinaryReader(stream)
                    Do While Not String.Equals(reader.Name, sheet, StringComparison.OrdinalIgnoreCase)
                        If Not reader.NextResult() Then
                            Throw New InvalidOperationException("The Microsoft Jet database engine could not find the object '" & sheet & "$'.")
                        End If
                    Loop
                    If reader.Read() Then
                        For i As Integer = 0 To reader.FieldCount - 1
                            header.Add(Convert.ToString(reader.GetValue(i)).Trim)
                        Next
                    End If
                    Do While reader.Read()
                        Dim values(header.Count - 1) As Object
                        For i As Integer = 0 To header.Count - 1
                            values(i) = reader.GetValue(i)
                        Next
                        rows.Add(values)
                    Loop
                End Using
            End Using
            Dim index(cols.Length - 1) As Integer
            For c As Integer = 0 To cols.Length - 1
                Dim name As String = cols(c)
                index(c) = header.FindIndex(Function(h) String.Equals(h, name, StringComparison.OrdinalIgnoreCase))
                If index(c) < 0 Then Throw New InvalidOperationException("No value given for one or more required parameters.")
                ' A column whose cells hold one type keeps it; mixed types come as text (IMEX=1).
                Dim types As New HashSet(Of Type)
                For Each r As Object() In rows
                    If r(index(c)) IsNot Nothing Then types.Add(r(index(c)).GetType)
                Next
                ' Columns are always added, so a table that already has a column of this name
                ' throws, whereas DataAdapter.Fill reuses existing columns by name.
                dataTable.Columns.Add(cols(c), If(types.Count = 1, types.First, GetType(String)))
            Next
            Dim filter As Integer = If(m.Groups("filter").Success, Array.FindIndex(cols, Function(c) String.Equals(c, m.Groups("filter").Value, StringComparison.OrdinalIgnoreCase)), -1)
            Dim count As Integer = 0
            For Each r As Object() In rows
                Dim values(cols.Length - 1) As Object
                For c As Integer = 0 To cols.Length - 1
                    Dim v As Object = r(index(c))
                    If v Is Nothing Then
                        values(c) = DBNull.Value
                    ElseIf dataTable.Columns(c).DataType Is GetType(String) Then
                        values(c) = Convert.ToString(v)
                    Else
                        values(c) = v
                    End If
                Next
                If filter < 0 OrElse Convert.ToString(values(filter)).Length > 0 Then
                    dataTable.Rows.Add(values)
                    count += 1
                End If
            Next
            Return count
        End Function
    End Class
End Namespace
