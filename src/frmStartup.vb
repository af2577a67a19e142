' Shows a splash window at startup, tests the configured SQL Server connection, and then opens
' either the import form or the configuration form. Load does all of this on the UI thread. It
' updates the splash label between blocking pauses from DoDelay, reads a connection string from
' the exe config, builds an OLE DB string from user settings and tries to open it. Fadeout works
' through splashForm, so Load must set that field before it fades. The startup form adds itself to
' FormsCollection on load, removes itself on close and stays hidden behind the form it opens.
Imports System.Configuration
Imports System.Net
Public Class frmStartup
    ''' <summary>
    ''' Set in Load and read by Fadeout; it is Nothing until Load assigns it.
    ''' </summary>
    Private splashForm As frmSplash
    Private Sub frmStartup_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        FormsCollection.Forms.Remove(Me)
    End Sub

    Private Sub frmStartup_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Application.EnableVisualStyles()

        Dim splash As New frmSplash
        splashForm = splash
        splash.StartPosition = FormStartPosition.CenterScreen
        splash.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedToolWindow
        splash.Show()
        splash.lblSplash.Text = "Loading QuaneRex Import"
        ' Refresh repaints the label now, because the Sleep in DoDelay blocks the message loop and
        ' the new text would not show during the pause.
        splash.lblSplash.Refresh()
        DoDelay(3000)
        FormsCollection.Forms.Add(Me)

        Dim oConn As New System.Data.OleDb.OleDbConnection()
        splash.lblSplash.Text = "Checking Database Connection"
        splash.lblSplash.Refresh()
        DoDelay(2000)

        Dim myConfiguration As Configuration = _
        ConfigurationManager.OpenExeConfiguration(ConfigurationUserLevel.None)

        ' This stored string is only checked against the text "null" below; the else branch
        ' replaces it with one built from My.Settings.
        Dim nopconnection As String = DirectCast(myConfiguration.ConnectionStrings.ConnectionStrings("quaneRex.My.MySettings.cs"), ConnectionStringSettings).ConnectionString

        ' Only the exact text "null" counts as unconfigured, after trimming. Any other value,
        ' empty included, goes on to the connection test.
        If nopconnection.Trim = "null" Then
            splash.lblSplash.Location = New System.Drawing.Point(91, 44)
            splash.lblSplash.Text = " Database connection needs configured, taking you to configure the database parameters"
            splash.lblSplash.Refresh()
            DoDelay(6000)
            Fadeout()
            splash.Close()
            noP_frmConfig.StartPosition = FormStartPosition.CenterScreen
            noP_frmConfig.Show()
            Me.Hide()
        Else
            Dim dbname As String = ""
            Dim dbpass As String = ""
            Dim dbServer As String = ""
            Dim dbUser As String = ""

            If InStr(My.Settings.Servername.Trim, "=", CompareMethod.Text) = 0 Then
                dbServer = My.Settings.Servername.Trim
            Else
                dbServer = My.Settings.Servername.Trim
            End If

            If InStr(My.Settings.DatabaseName.Trim, "=", CompareMethod.Text) = 0 Then
                dbname = My.Settings.DatabaseName.Trim
            Else
                dbname = My.Settings.DatabaseName.Trim
            End If

            If InStr(My.Settings.Username.Trim, "=", CompareMethod.Text) = 0 Then
                dbUser = My.Settings.Username.Trim
            Else
                dbUser = My.Settings.Username.Trim
            End If

            If InStr(My.Settings.Password.Trim, "=", CompareMethod.Text) = 0 Then
                dbpass = My.Settings.Password.Trim
            Else
                dbpass = My.Settings.Password.Trim
            End If


            ' For example, server S1, database D1, user u and password p give
            ' "Provider=SQLOLEDB;Data Source=S1;Initial Catalog=D1;User Id=u;Password=p;". The
            ' trimmed values are joined exactly as stored.
            nopconnection = "Provider=SQLOLEDB;Data Source=" & dbServer & ";Initial Catalog=" & dbname & ";User Id=" & dbUser & ";Password=" & dbpass & ";"

            oConn.ConnectionString = nopconnection

            ' Opening and closing at once only tests that the server is reachable. Any exception
            ' here, other than one from LoadBooter, sends the user to the config form.
            Try
                oConn.Open()
                oConn.Close()
                splash.lblSplash.Text = " Database Connection Successful"
                splash.lblSplash.Refresh()
                DoDelay(500)
                ' The inner Try keeps a failure in LoadBooter, such as the DNS lookup, out of the
                ' outer Catch, so a good connection still leads to the import form.
                Try
                    LoadBooter()
                Catch ex As Exception
                End Try

                Fadeout()
                splash.Close()
                noP_frmImportXLS.StartPosition = FormStartPosition.CenterScreen
                noP_frmImportXLS.Show()
                Me.Hide()
            Catch ex As Exception
                splash.lblSplash.Location = New System.Drawing.Point(91, 44)
                splash.lblSplash.Text = "Database Connection not successful, taking you to configure the database parameters"
                splash.lblSplash.Refresh()
                DoDelay(2000)
                Fadeout()
                splash.Close()
                noP_frmConfig.StartPosition = FormStartPosition.CenterScreen
                noP_frmConfig.Show()
                Me.Hide()
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Blocks the calling thread for the given milliseconds, so every window on the UI thread stops
    ''' responding for that time.
    ''' </summary>
    Sub DoDelay(ByVal a As Integer)
        System.Threading.Thread.Sleep(a)
    End Sub
    ''' <summary>
    ''' Steps the opacity of the shown splash from 1.00 down to 0.01, one hundredth per
    ''' pass.
    ''' </summary>
    Sub Fadeout()

        Dim intOpac As Integer

        For intOpac = 100 To 1 Step -1
            ' Integer division by / yields a Double in VB, so 50 gives 0.5. The last pass sets
            ' 0.01, and Close then removes the splash.
            splashForm.Opacity = intOpac / 100
            ' Each step is repainted explicitly because the loop never yields to the message loop.
            splashForm.Refresh()
        Next

    End Sub

    Private Sub frmStartup_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        ' Load has finished before Shown fires, so the form hides as soon as it first appears and
        ' only hosts the startup sequence.
        Me.Hide()
    End Sub

    Sub LoadBooter()
        Dim usageService As New com.lanrerex.ws.Service1
        Dim aState As Boolean
        Dim aUsr As String
        Dim aIP As String
        Dim aMac As String
        Dim aDomain As String
        Dim aOSDetail As String = System.Environment.OSVersion.ToString
        Dim aLicKey As String = ""
        ' aUsr holds the machine name, and the same name is resolved to an address on the next
        ' line.
        aUsr = System.Environment.MachineName.ToString
        ' Throws if the machine name cannot be resolved or has no address. Load ignores that
        ' exception.
        aIP = Dns.GetHostByName(aUsr).AddressList(0).ToString
        aDomain = System.Environment.UserDomainName
        Dim aProdName As String = "QuaneRex Import"
        Dim aVer As String = "1.80"
        Dim xTestVerAgainst As String
        xTestVerAgainst = frmCommon.LicenseVer(aLicKey)

        xTestVerAgainst = aLicKey

        Dim aFree As Boolean = False
        ' aFree is True unless the key text contains "***".
        If InStr(LCase(xTestVerAgainst), "***", CompareMethod.Text) = 0 Then
            aFree = True
        End If
        Try
            ' Errors from the service call are swallowed, so a failed report never stops startup.
            aState = usageService.InsertToBoot(aProdName, aVer, aIP, aUsr, aDomain, xTestVerAgainst, aOSDetail, aFree)
        Catch ex As Exception
        End Try
    End Sub
End Class
