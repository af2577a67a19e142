''' <summary>
''' Drives the program's startup form under three saved connection states and checks which screen it
''' hands over to. Each test first sets the saved connection: the literal "null", a working one on
''' the fixture's store, or the store's string with a wrong Password setting. Start then shows
''' frmStartup and picks the one other visible form. The settings written here outlast each test, so
''' every test sets its own connection before calling Start.
''' </summary>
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
        ' Startup must have hidden itself by the time Show returns, having already opened the next
        ' screen.
        Assert.False(startup.Visible)
        ' Single fails when startup opened no screen or more than one.
        Dim shown = ShownScreens().Single()
        startup.Close()
        ' The closed form is still returned so the caller can check its type.
        shown.Close()
        Return shown
    End Function

    Private Shared Function ShownScreens() As IEnumerable(Of Form)
        ' Leaves the startup form out, so only the screen it opened is counted.
        Return quaneRex.FormsCollection.Forms.OfType(Of Form)().Where(Function(f) f.Visible And Not TypeOf f Is quaneRex.frmStartup).ToList
    End Function

    ''' <summary>Saves a connection as the configuration screen's Test and Save do.</summary>
    Private Sub SaveConnection(ByVal password As String)
        ' Only the Password setting takes the argument; the saved connection string always carries
        ' the store's real password.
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
        ' With no database set, the configuration screen keeps the import menu item disabled.
        Assert.False(CType(config, quaneRex.noP_frmConfig).ImportXLSToolStripMenuItem.Enabled)
    End Sub

    <Fact>
    Public Sub StartWithSavedConnectionReportsUsageAndOpensImport()
        Dim port As Integer = TestStore.FreePort()
        Dim log As String = IO.Path.GetTempFileName()
        ' The usage service listens on its own free port and writes each report it receives as a
        ' line in the temporary log.
        Dim usage = TestStore.StartStandIn("UsageService", String.Format("--port {0} --log ""{1}""", port, log))
        ' Points the web service setting at that port before startup, so the report reaches the
        ' log.
        quaneRex.My.MySettings.Default("winNoPCommerceMaint_com_lanrerex_ws_Service1") = "http://127.0.0.1:" & port & "/wsinsert.asmx"
        SaveConnection(TestStore.Password)
        Try
            Assert.IsType(Of quaneRex.noP_frmImportXLS)(Start())
            ' Single asserts that startup sent exactly one report.
            Dim report As String = IO.File.ReadAllLines(log).Single()
            Assert.StartsWith("tmpProductname=QuaneRex Import tmpProductVersion=1.80 ", report)
            Assert.Contains("tmpHostname=" & Environment.MachineName, report)
        Finally
            ' Killed in Finally so the usage process is stopped even when an assertion fails.
            usage.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub StartWithUnreachableDatabaseOpensConfiguration()
        SaveConnection("wrong")
        Assert.IsType(Of quaneRex.noP_frmConfig)(Start())
    End Sub
End Class
