Imports System.Configuration
Imports System.IO
Imports System.Net
Imports System.Net.Sockets

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the SQL Server stand-in of stubs/SqlServer on a free port with a fresh data folder, and
''' points the program's connection string at it as the configuration screen's Save does.
''' </summary>
Public Class TestStore
    Implements IDisposable

    Public Const Catalog As String = "nopcommerce"
    Public Const User As String = "sa"
    Public Const Password As String = "secret"
    Public ReadOnly Port As Integer
    Private ReadOnly standIn As Process
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), "quaneRexStore" & Guid.NewGuid.ToString("N"))

    Public Sub New()
        Dim free As New TcpListener(IPAddress.Loopback, 0)
        free.Start()
        Port = CType(free.LocalEndpoint, IPEndPoint).Port
        free.Stop()
        Dim exe As String = Path.GetFullPath(Path.Combine(Path.GetDirectoryName(New Uri(GetType(TestStore).Assembly.CodeBase).LocalPath), "..", "..", "..", "..", "stubs", "SqlServer", "bin", "Debug", "net48", "SqlServer.exe"))
        standIn = Process.Start(New ProcessStartInfo("mono", String.Format("""{0}"" --port {1} --user {2} --password {3} --data ""{4}"" --catalog {5}", exe, Port, User, Password, folder, Catalog)) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        standIn.StandardOutput.ReadLine()
    End Sub

    Public ReadOnly Property Server As String
        Get
            Return "127.0.0.1," & Port
        End Get
    End Property

    Public ReadOnly Property ConnectionString As String
        Get
            Return "Data Source=" & Server & ";Initial Catalog=" & Catalog & ";User Id=" & User & ";Password=" & Password & ";"
        End Get
    End Property

    ''' <summary>
    ''' Writes the connection string to the configuration, as Save does before its restart, and
    ''' hands it to the settings that a restart would read it into.
    ''' </summary>
    Public Shared Sub SaveConnection(ByVal cs As String)
        Dim config As Configuration = ConfigurationManager.OpenExeConfiguration(ConfigurationUserLevel.None)
        config.ConnectionStrings.ConnectionStrings("quaneRex.My.MySettings.cs").ConnectionString = cs
        config.Save(ConfigurationSaveMode.Modified)
        quaneRex.My.MySettings.Default("cs") = cs
    End Sub

    ''' <summary>The first value of the first row of a query on the store.</summary>
    Public Function Scalar(ByVal sql As String) As Object
        Using conn As New System.Data.SqlClient.SqlConnection(ConnectionString)
            conn.Open()
            Return New System.Data.SqlClient.SqlCommand(sql, conn).ExecuteScalar()
        End Using
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        SaveConnection("null")
        standIn.Kill()
        standIn.WaitForExit()
        Directory.Delete(folder, True)
    End Sub
End Class
