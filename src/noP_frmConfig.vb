''' <summary>
''' Lets the user enter SQL Server connection details, test them, and write a working connection
''' string into the application's configuration file before restarting the application. The Test
''' button saves the typed fields to user settings, builds a connection string for SQL or Windows
''' authentication, and reads the Common.CurrentVersion row from nop_Setting. It enables the Set
''' button only when that value is exactly "1.80". Any later edit to the server, database, user or
''' password fields, or a switch between the two authentication options, disables Set again, so
''' changed values must pass a new test before they can be applied. Set rebuilds the same string,
''' stores it under a named connection-strings entry and restarts the application. On load the form
''' registers itself in FormsCollection, fills the fields from settings, and uses the
''' Media.Images.StoreInDB setting to enable or disable the controls on TabPage2.
''' </summary>
Public Class noP_frmConfig
    Inherits quaneRex.frmCommon

    Dim clsconn As New clsConnStrings
    Dim clsrij As New RijnDaelEncrypter.HashCaller
    Dim objCommon As New clsCommon

    Private Sub btnTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTest.Click

        Dim cn As New Data.SqlClient.SqlConnection() 'declare new connection called cn
        Dim [cstr] As String
        Dim ds As New DataSet
        Dim d As String = ""

        ' The typed values are persisted before the connection is tried, so they are kept even
        ' when the test fails.
        SetAppConfig("Servername", txtServerName.Text)
        SetAppConfig("DatabaseName", txtDBName.Text)
        SetAppConfig("Username", txtUserName.Text)
        SetAppConfig("Password", txtPassword.Text)
        My.Settings.Save()
        My.Settings.Reload()
        Try
            'does the user want to use SQL Authentication
            If rbSQL.Checked = True Then
                [cstr] = "Data Source=" & txtServerName.Text & ";Initial Catalog=" & txtDBName.Text & ";User Id=" & txtUserName.Text & ";Password=" & txtPassword.Text & ";"
                'or does the user want to use Windows Authentication
            ElseIf rbWindows.Checked = True Then
                ' The SSPI string carries no user name, so the connection runs as the identity of
                ' the running process.
                [cstr] = "Data Source=" & txtServerName.Text & ";Initial Catalog=" & txtDBName.Text & ";Integrated Security=SSPI;"
            Else
                lblerr.Text = "Please select an authentication type"
                Exit Sub
            End If

            cn.ConnectionString = [cstr]

            Dim cmd As New Data.SqlClient.SqlCommand("select * from nop_Setting where name = 'Common.CurrentVersion'", cn)
            Dim dat As New Data.SqlClient.SqlDataAdapter(cmd)
            Dim dr As DataRow
            ds = New DataSet
            ' Opening the connection, a wrong query target or bad credentials all throw here and
            ' land in the Catch block, which leaves Set unchanged.
            dat.Fill(ds, "Nop_Setting")
            ' If several rows match, the last one's Value wins; with no rows, d stays "" and the
            ' check below fails.
            For Each dr In ds.Tables(0).Rows
                d = dr("Value")
            Next

            ' This is an exact string comparison, so "1.8" or "1.80 " would not pass.
            If d = "1.80" Then
                lblerr.Text = "TEST COMPLETE!  You are able to open this database"
                btnSet.Enabled = True
            Else
                lblerr.Text = "Error!  You can only connect to a NoPCommerce database version 1.80  using this QuaneRex version.   If you need to maintain a nopCommerce database that is not version 1.80 please upgrade QuaneRex at http://www.tooldownloads.example."
                btnSet.Enabled = False
            End If
        Catch ex As Exception
            lblerr.Text = "TEST Failed!  You are not able to open this database, error is " & ex.Message
        End Try
    End Sub

    Private Sub noP_frmConfig_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' This undoes the FormsCollection.Forms.Add made in the Load handler, so the collection
        ' holds the form only while it is open.
        FormsCollection.Forms.Remove(Me)
    End Sub

    Private Sub frmSystemConfig_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' These menu items are turned off while this form is shown.
        ImportXLSToolStripMenuItem.Enabled = False
        ManufacturersToolStripMenuItem.Enabled = False
        CategoriesToolStripMenuItem.Enabled = False

        FormsCollection.Forms.Add(Me)
        ' This reads the database through the table adapter's own connection, which is the one
        ' saved by Set, not the values typed on this form.
        SetStoreImagesInLabel()

        'populate the database text boxes from settings
        lblerr.Text = ""
        If InStr(My.Settings.Servername.Trim, "=", CompareMethod.Text) = 0 Then
            txtServerName.Text = My.Settings.Servername.Trim
        Else
            txtServerName.Text = My.Settings.Servername.Trim
        End If

        If InStr(My.Settings.DatabaseName.Trim, "=", CompareMethod.Text) = 0 Then
            txtDBName.Text = My.Settings.DatabaseName.Trim
        Else
            txtDBName.Text = My.Settings.DatabaseName.Trim
        End If

        If InStr(My.Settings.Username.Trim, "=", CompareMethod.Text) = 0 Then
            txtUserName.Text = My.Settings.Username.Trim
        Else
            txtUserName.Text = My.Settings.Username.Trim
        End If

        If InStr(My.Settings.Password.Trim, "=", CompareMethod.Text) = 0 Then
            txtPassword.Text = My.Settings.Password.Trim
        Else
            txtPassword.Text = My.Settings.Password.Trim
        End If

        txtDBName.Text = My.Settings.DatabaseName.Trim
        txtUserName.Text = My.Settings.Username.Trim
        txtPassword.Text = My.Settings.Password.Trim

    End Sub

    ''' <summary>
    ''' The key must name an existing setting; an unknown key or a failed save throws, and the
    ''' message is shown in lblerr instead of being raised.
    ''' </summary>
    Public Function SetAppConfig(ByVal key As String, ByVal value As String) As String

        Try
            My.MySettings.Default(key) = value
            My.MySettings.Default.Save()
        Catch ex As Exception
            lblerr.Text = ex.Message
        End Try


    End Function

    Private Sub btnDetect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDetect.Click
        ' This fills in the local computer's name, which suits a server running on the same
        ' machine.
        txtServerName.Text = System.Environment.MachineName()
    End Sub

    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click
        ' Cancelling the dialog leaves both the text box and the stored LocalImagesFolder setting
        ' unchanged.
        If FolderBrowserDialog1.ShowDialog() <> DialogResult.OK Then
            Exit Sub
        End If
        txtLocalImages.Text = FolderBrowserDialog1.SelectedPath
        ' The chosen folder is saved at once, without waiting for Set or a restart.
        SetAppConfig("LocalImagesFolder", txtLocalImages.Text)
    End Sub

    Public Sub SetStoreImagesInLabel()
        Dim dbAdapter As New dsSettingsTableAdapters.Nop_SettingTableAdapter
        Try
            'take care as this can alo return multiis, i.e. media.images.store.milage as well
            Dim dbTable As dsSettings.Nop_SettingDataTable = dbAdapter.GetDataByName("Media.Images.StoreInDB")

            If dbTable.Rows.Count = 0 Then
                lblMediaInDbState.Text = "This option is not available in NoPCommerce versions prior to version 1.50"
                Exit Sub
            End If

            ' Only the first matching row is examined, and its Value is converted to Boolean under
            ' late binding. If a value cannot be converted, the exception ends the method and
            ' leaves the label and TabPage2's controls as they were.
            If dbTable.Rows(0).Item("Value") = False Then
                lblMediaInDbState.Text = "You have selected to NOT store your images in the NoPCommerce database.  You can change this setting in NoPCommerce administration under Global settings\All Settings.  Page through and find the Name 'Media.Images.StoreInDB' and change it to either true or false.  However do not switch this after you have added products or the store will not be able to find the images added before the switch"
                ' When images are not stored in the database, the TabPage2 controls are enabled;
                ' they are disabled in the opposite case.
                For Each ctl As Control In TabPage2.Controls
                    ctl.Enabled = True
                Next
            Else
                lblMediaInDbState.Text = "You have selected to store your images in the NoPCommerce database.  You can change this setting  in NoPCommerce administration under Global settings\All Settings.  Page through and find the Name 'Media.Images.StoreInDB' and change it to either true or false.  However do not switch this after you have added products or the store will not be able to find the images added before the switch"
                For Each ctl As Control In TabPage2.Controls
                    ctl.Enabled = False
                Next
            End If
        Catch ex As Exception

        End Try
    End Sub


    Private Sub btnSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSet.Click

        Dim [cstr] As String = Nothing
        ' This shows the label before the outcome is known; its text is set below once the save
        ' succeeds or fails.
        lblconfirm.Visible = True
        'we can use this if we want to connect regardless but i will say we need to find
        '  the connect ioin after making sure it can be reached 
        'does the user want to use SQL Authentication
        If rbSQL.Checked = True Then
            [cstr] = "Data Source=" & txtServerName.Text & ";Initial Catalog=" & txtDBName.Text & ";User Id=" & txtUserName.Text & ";Password=" & txtPassword.Text & ";"
            'or does the user want to use Windows Authentication
        ElseIf rbWindows.Checked = True Then
            [cstr] = "Data Source=" & txtServerName.Text & ";Initial Catalog=" & txtDBName.Text & ";Integrated Security=SSPI;"
        Else
            lblerr.Text = "Please select an authentication type"
            Exit Sub
        End If

        ' ConfigurationUserLevel.None opens the executable's own .config file rather than the
        ' per-user settings file.
        Dim config As System.Configuration.Configuration = System.Configuration.ConfigurationManager.OpenExeConfiguration(System.Configuration.ConfigurationUserLevel.None)
        ' The named entry must already exist in the file's connectionStrings section.
        config.ConnectionStrings.ConnectionStrings("quaneRex.My.MySettings.cs").ConnectionString = [cstr]

        Try
            ' Modified mode writes back only the changed parts of the file; a failed write exits
            ' before the restart, so the running application keeps its old string.
            config.Save(System.Configuration.ConfigurationSaveMode.Modified)
            ' RefreshSection makes ConfigurationManager reread the section from disk instead of
            ' serving the copy it cached at startup.
            System.Configuration.ConfigurationManager.RefreshSection(config.ConnectionStrings.SectionInformation.SectionName)
            lblconfirm.Text = "Settings saved successfully"
        Catch ex As Exception
            lblconfirm.Text = "There was a problem saving your settings.  Please close the program and try again"
            Exit Sub
        End Try

        'IMPORTANT READ
        'http://www.computerperformance.co.uk/vb/net/xml_configuration_connection_string_app.htm
        'it says you should send an Application.Restart right after this...sounds crazy but try it this way.
        ' currently does this. 
        MessageBox.Show("We need to restart QuaneRex to use the settings you saved.  This will take only a few seconds.", "QuaneRex Restart Needed", MessageBoxButtons.OK)
        ' The restart reloads the connection-string setting from the newly saved file.
        Application.Restart()

    End Sub

    Private Sub ConnectionFields_Changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtServerName.TextChanged, txtDBName.TextChanged, txtUserName.TextChanged, txtPassword.TextChanged, rbSQL.CheckedChanged
        ' Any edit to a tested field invalidates the last test, so Set must be re-enabled by a new
        ' successful test. Because switching to Windows clears rbSQL, that switch also triggers
        ' this handler.
        btnSet.Enabled = False
    End Sub

    Private Sub TabPage2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage2.Enter

    End Sub

    ''' <summary>
    ''' CheckedChanged fires when this button is cleared as well as when it is checked, so this body
    ''' returns early unless this button is checked.
    ''' </summary>
    Private Sub rbSQL_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbSQL.CheckedChanged
        If Not rbSQL.Checked Then Exit Sub
        'windows
        txtWinAuthUserName.Enabled = False
        ' Clearing rbWindows raises its CheckedChanged, which returns at once because it is no
        ' longer checked.
        rbWindows.Checked = False
        'sql
        txtUserName.Enabled = True
        txtPassword.Enabled = True
    End Sub

    Private Sub rbWindows_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbWindows.CheckedChanged
        If Not rbWindows.Checked Then Exit Sub
        'sql
        txtUserName.Enabled = False
        txtPassword.Enabled = False
        ' Clearing rbSQL raises its CheckedChanged twice: once in ConnectionFields_Changed, which
        ' disables Set, and once in rbSQL_CheckedChanged, which returns early.
        rbSQL.Checked = False
        'windows
        txtWinAuthUserName.Enabled = True
        ' This name is shown for reference only and is not placed into the connection string.
        txtWinAuthUserName.Text = System.Security.Principal.WindowsIdentity.GetCurrent.Name
    End Sub

End Class
