Namespace My

    Partial Public NotInheritable Class MySettings

        ''' <summary>
        ''' The cs setting is the connection string "quaneRex.My.MySettings.cs" of the exe configuration.
        ''' Mono's settings provider does not read connection strings, so it is taken from there here.
        ''' </summary>
        Private Sub MySettings_SettingsLoaded(ByVal sender As Object, ByVal e As System.Configuration.SettingsLoadedEventArgs) Handles Me.SettingsLoaded
            Dim cs As System.Configuration.ConnectionStringSettings = System.Configuration.ConfigurationManager.ConnectionStrings("quaneRex.My.MySettings.cs")
            If cs IsNot Nothing Then Me("cs") = cs.ConnectionString
        End Sub
    End Class
End Namespace
