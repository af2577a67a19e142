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
        Port = FreePort()
        standIn = StartStandIn("SqlServer", String.Format("--port {0} --user {1} --password {2} --data ""{3}"" --catalog {4}", Port, User, Password, folder, Catalog))
    End Sub

    ''' <summary>A path below the checkout's root; the tests run from tests/bin/Debug/net48.</summary>
    Public Shared Function RepoPath(ByVal ParamArray parts As String()) As String
        Dim root As String = Path.Combine(Path.GetDirectoryName(New Uri(GetType(TestStore).Assembly.CodeBase).LocalPath), "..", "..", "..", "..")
        Return Path.GetFullPath(Path.Combine(root, Path.Combine(parts)))
    End Function

    Public Shared Function FreePort() As Integer
        Dim free As New TcpListener(IPAddress.Loopback, 0)
        free.Start()
        FreePort = CType(free.LocalEndpoint, IPEndPoint).Port
        free.Stop()
    End Function

    ''' <summary>Starts the stand-in stubs/name under mono and waits for the line it prints once it listens.</summary>
    Public Shared Function StartStandIn(ByVal name As String, ByVal arguments As String) As Process
        Dim exe As String = RepoPath("stubs", name, "bin", "Debug", "net48", name & ".exe")
        StartStandIn = Process.Start(New ProcessStartInfo("mono", """" & exe & """ " & arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        StartStandIn.StandardOutput.ReadLine()
    End Function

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
