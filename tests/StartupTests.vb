Public Class StartupTests
    <Fact>
    Public Sub StartWithoutDatabaseOpensConfiguration()
        Dim startup As New quaneRex.frmStartup
        startup.Show()
        Dim config = Application.OpenForms.OfType(Of quaneRex.noP_frmConfig)().Single()
        Assert.True(config.Visible)
        Assert.False(startup.Visible)
        Assert.False(config.ImportXLSToolStripMenuItem.Enabled)
        config.Close()
        startup.Close()
    End Sub
End Class
