Public Class StartupTests
    Implements IClassFixture(Of TestStore)

    Private ReadOnly store As TestStore

    Public Sub New(ByVal store As TestStore)
        Me.store = store
    End Sub

    ''' <summary>Starts the program's first form and returns the screen it leads to.</summary>
    Private Shared Function Start() As Form
        Dim startup As New quaneRex.frmStartup
        startup.Show()
        Assert.False(startup.Visible)
        Dim shown = FormsCollection().Single()
        startup.Close()
        shown.Close()
        Return shown
    End Function

    Private Shared Function FormsCollection() As IEnumerable(Of Form)
        Return quaneRex.FormsCollection.Forms.OfType(Of Form)().Where(Function(f) f.Visible And Not TypeOf f Is quaneRex.frmStartup).ToList
    End Function

    ''' <summary>Saves a connection as the configuration screen's Test and Save do.</summary>
    Private Sub SaveConnection(ByVal password As String)
        quaneRex.My.Settings.Servername = store.Server
        quaneRex.My.Settings.DatabaseName = TestStore.Catalog
        quaneRex.My.Settings.Username = TestStore.User
        quaneRex.My.Settings.Password = password
        TestStore.SaveConnection(store.ConnectionString)
    End Sub

    <Fact>
    Public Sub StartWithoutDatabaseOpensConfiguration()
        TestStore.SaveConnection("null")
        Dim config = Start()
        Assert.IsType(Of quaneRex.noP_frmConfig)(config)
        Assert.False(CType(config, quaneRex.noP_frmConfig).ImportXLSToolStripMenuItem.Enabled)
    End Sub

    <Fact>
    Public Sub StartWithSavedConnectionReportsUsageAndOpensImport()
        Dim free As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        free.Start()
        Dim port As Integer = CType(free.LocalEndpoint, Net.IPEndPoint).Port
        free.Stop()
        Dim log As String = IO.Path.GetTempFileName()
        Dim exe As String = IO.Path.Combine(IO.Path.GetDirectoryName(New Uri(GetType(StartupTests).Assembly.CodeBase).LocalPath), "..", "..", "..", "..", "stubs", "UsageService", "bin", "Debug", "net48", "UsageService.exe")
        Dim usage = Process.Start(New ProcessStartInfo("mono", String.Format("""{0}"" --port {1} --log ""{2}""", exe, port, log)) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        usage.StandardOutput.ReadLine()
        quaneRex.My.MySettings.Default("winNoPCommerceMaint_com_lanrerex_ws_Service1") = "http://127.0.0.1:" & port & "/wsinsert.asmx"
        SaveConnection(TestStore.Password)
        Try
            Assert.IsType(Of quaneRex.noP_frmImportXLS)(Start())
            Dim report As String = IO.File.ReadAllLines(log).Single()
            Assert.StartsWith("tmpProductname=QuaneRex Import tmpProductVersion=1.80 ", report)
            Assert.Contains("tmpHostname=" & Environment.MachineName, report)
        Finally
            usage.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub StartWithUnreachableDatabaseOpensConfiguration()
        SaveConnection("wrong")
        Assert.IsType(Of quaneRex.noP_frmConfig)(Start())
    End Sub
End Class
