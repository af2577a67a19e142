''' <summary>
''' Checks the connection settings screen against a database that xUnit shares across this class's
''' tests through IClassFixture. TestConnection fills in the fields, presses Test, then closes the
''' form and returns it so the test can still read the labels and buttons. It also covers the choice
''' of authentication and reading settings through clsCommon.
''' </summary>
Public Class ConfigTests
    Implements IClassFixture(Of TestStore)

    Private ReadOnly store As TestStore

    Public Sub New(ByVal store As TestStore)
        Me.store = store
    End Sub

    Private Function TestConnection(ByVal password As String, ByVal sqlAuthentication As Boolean) As quaneRex.noP_frmConfig
        Dim config As New quaneRex.noP_frmConfig
        config.Show()
        config.txtServerName.Text = store.Server
        config.txtDBName.Text = TestStore.Catalog
        config.txtUserName.Text = TestStore.User
        config.txtPassword.Text = password
        ' Unchecking rbSQL leaves no authentication type chosen, which is the case
        ' TestWithoutAuthenticationTypeAsksForOne relies on.
        config.rbSQL.Checked = sqlAuthentication
        config.btnTest.PerformClick()
        ' The form is closed before it is returned, and the tests then read control properties of
        ' the closed form.
        config.Close()
        Return config
    End Function

    <Fact>
    Public Sub TestWithGoodLoginCompletes()
        Dim config = TestConnection(TestStore.Password, True)
        Assert.True(config.lblerr.Text.StartsWith("TEST COMPLETE!"), config.lblerr.Text)
        Assert.True(config.btnSet.Enabled)
        ' A passing test stores the catalog name in the application settings.
        Assert.Equal(TestStore.Catalog, quaneRex.My.Settings.DatabaseName)
        ' A changed field must be tested again before Save.
        config.txtServerName.Text = "elsewhere"
        Assert.False(config.btnSet.Enabled)
    End Sub

    <Fact>
    Public Sub TestWithWrongPasswordFails()
        Dim config = TestConnection("wrong", True)
        Assert.StartsWith("TEST Failed!", config.lblerr.Text)
        ' The server's own login error text is shown in lblerr.
        Assert.Contains("Login failed for user 'sa'", config.lblerr.Text)
        Assert.False(config.btnSet.Enabled)
    End Sub

    <Fact>
    Public Sub TestWithoutAuthenticationTypeAsksForOne()
        Dim config = TestConnection(TestStore.Password, False)
        Assert.Equal("Please select an authentication type", config.lblerr.Text)
    End Sub

    <Fact>
    Public Sub WindowsAuthenticationReplacesSql()
        Dim config As New quaneRex.noP_frmConfig
        config.Show()
        config.rbSQL.Checked = True
        ' The two options are exclusive radio buttons, so checking Windows unchecks SQL, and the
        ' user name box is disabled.
        config.rbWindows.Checked = True
        Assert.True(config.rbWindows.Checked)
        Assert.False(config.txtUserName.Enabled)
        config.Close()
    End Sub

    <Fact>
    Public Sub GetSettingsReadsTheStore()
        ' The store's connection string is saved first, so clsCommon reads settings from this
        ' database.
        TestStore.SaveConnection(store.ConnectionString)
        Dim common As New quaneRex.clsCommon
        Assert.Equal("1.80", common.GetSettings("Common.CurrentVersion"))
        ' An unknown setting returns its name followed by " Not Found" rather than failing.
        Assert.Equal("No.Such.Setting Not Found", common.GetSettings("No.Such.Setting"))
    End Sub
End Class
