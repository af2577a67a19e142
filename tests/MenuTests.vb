''' <summary>
''' Checks menu navigation between the screens that derive from frmCommon. Choosing a menu item must
''' dispose the current screen and leave exactly one screen visible. Showing finds that screen in
''' FormsCollection.Forms, and Choose goes from one screen to the next. About is the exception: it
''' opens as a modal dialog and the current screen stays.
''' </summary>
Public Class MenuTests
    Inherits StoreTests

    Public Sub New(ByVal store As TestStore)
        MyBase.New(store)
    End Sub

    ''' <summary>The one screen showing, after a menu item was chosen on the screen that showed before.</summary>
    Private Shared Function Choose(ByVal item As Func(Of quaneRex.frmCommon, ToolStripMenuItem)) As quaneRex.frmCommon
        Dim before = Showing()
        item(before).PerformClick()
        ' The previous screen must be disposed, not just hidden, before the next one is looked up.
        Assert.True(before.IsDisposed)
        Return Showing()
    End Function

    Private Shared Function Showing() As quaneRex.frmCommon
        ' Single fails if no screen is visible or if two are.
        Return quaneRex.FormsCollection.Forms.OfType(Of quaneRex.frmCommon)().Where(Function(f) f.Visible).Single()
    End Function

    <Fact>
    Public Sub MenuSwitchesScreensAndClosesThePreviousOne()
        Dim import = quaneRex.My.MyProject.Forms.noP_frmImportXLS
        import.Show()
        ' Without a license the import screen shows the unlicensed banner, and the version line
        ' reads 1.80 from the store settings.
        Assert.StartsWith("*** UNLICENSED  EDITION ***", import.lblLic.Text)
        Assert.Equal("NoPCommerce Version 1.80", import.lblNoPCommerceVersion.Text)

        Assert.IsType(Of quaneRex.noP_Categories)(Choose(Function(f) f.CategoriesToolStripMenuItem))
        Assert.IsType(Of quaneRex.frmMaintManufacturers)(Choose(Function(f) f.ManufacturersToolStripMenuItem))
        Assert.IsType(Of quaneRex.noP_frmImportXLS)(Choose(Function(f) f.ImportXLSToolStripMenuItem))
        Dim config = Choose(Function(f) f.ConfigToolStripMenuItem)
        Assert.IsType(Of quaneRex.noP_frmConfig)(config)
        ' Or combines the three flags, so the check passes only if every one of the three items is
        ' disabled on the config screen.
        Assert.False(config.ImportXLSToolStripMenuItem.Enabled Or config.CategoriesToolStripMenuItem.Enabled Or config.ManufacturersToolStripMenuItem.Enabled)

        ' About opens modally over the screen, which stays.
        Using dialogs As New DialogAnswers()
            config.AboutToolStripMenuItem.PerformClick()
            ' Exactly one dialog opens, and its caption starts with "About ".
            Assert.StartsWith("About ", dialogs.Captions.Single())
        End Using
        Assert.Same(config, Showing())
        config.Close()
    End Sub
End Class
