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

''' <summary>
''' Answers the modal windows (message boxes, the About box) that a handler opens, in turn, and
''' keeps their captions; OK once the given answers are used up.
''' </summary>
Public Class DialogAnswers
    Implements IDisposable

    Public ReadOnly Captions As New List(Of String)
    Private ReadOnly answers As Queue(Of DialogResult)
    Private WithEvents poll As New Timer With {.Interval = 50}

    Public Sub New(ByVal ParamArray answers As DialogResult())
        Me.answers = New Queue(Of DialogResult)(answers)
        poll.Start()
    End Sub

    Private Sub poll_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles poll.Tick
        For Each window As Form In Application.OpenForms
            If window.Modal AndAlso window.Visible Then
                Captions.Add(window.Text)
                window.DialogResult = If(answers.Count > 0, answers.Dequeue(), DialogResult.OK)
                Exit For
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        poll.Dispose()
    End Sub
End Class

Public Module UserInput
    ''' <summary>Raises a control's event through its On method, as the control does on the user's click or edit.</summary>
    Public Sub Raise(ByVal control As Control, ByVal method As String, ByVal e As EventArgs)
        control.GetType().GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {e})
    End Sub
End Module

''' <summary>Tests on a store of their own, with the program's connection saved to it.</summary>
Public MustInherit Class StoreTests
    Implements IClassFixture(Of TestStore)

    Protected ReadOnly store As TestStore

    Protected Sub New(ByVal store As TestStore)
        Me.store = store
        TestStore.SaveConnection(store.ConnectionString)
    End Sub
End Class
