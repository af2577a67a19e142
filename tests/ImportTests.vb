Imports System.IO

Public Class ImportTests
    Inherits StoreTests

    Public Sub New(ByVal store As TestStore)
        MyBase.New(store)
    End Sub

    Public Shared ReadOnly Property DataFolder As String
        Get
            ' The sheets and the image live under tests/data in the repository.
            Return TestStore.RepoPath("tests", "data")
        End Get
    End Property

    ''' <summary>Runs an import as the screen does (choose the file, Import) and returns the results list.</summary>
    Public Shared Function Import(ByVal sheet As String, ByVal runTest As Boolean, Optional ByRef status As String = Nothing) As List(Of String)
        ' The sheets name their images in /tmp/quaneRexImages.
        Directory.CreateDirectory("/tmp/quaneRexImages")
        ' Passing True overwrites the file, so repeated runs don't fail on a copy left by an
        ' earlier one.
        File.Copy(Path.Combine(DataFolder, "images", "widget.jpg"), "/tmp/quaneRexImages/widget.jpg", True)
        ' Mono checks that each control is used on the thread that made it only when asked.
        Control.CheckForIllegalCrossThreadCalls = True
        Dim form As New quaneRex.noP_frmImportXLS
        form.Show()
        form.txtImport.Text = Path.Combine(DataFolder, sheet)
        ' The path is typed into txtImport rather than picked in a dialog, so the Import button
        ' has to be enabled by hand.
        form.btnImport.Enabled = True
        form.chkRunTest.Checked = runTest
        ' All result lines are listed, not only errors, so the summary lines the tests look for
        ' appear.
        form.chkOnlyShowErrors.Checked = False
        form.btnImport.PerformClick()
        ' The import finishes outside this call, so the loop pumps messages with DoEvents until
        ' Label1 says Finished or Problem. It gives up after 30 seconds, and then the assertions
        ' fail on whatever the list holds.
        Dim until As Date = Now.AddSeconds(30)
        Do Until form.Label1.Text.StartsWith("Finished") OrElse form.Label1.Text.StartsWith("Problem") OrElse Now > until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        ' status is ByRef and optional, so callers that only need the list can leave it out.
        status = form.Label1.Text
        Dim lines = form.ListView1.Items.Cast(Of ListViewItem).Select(Function(i) i.Text).ToList
        form.Close()
        Return lines
    End Function

    <Fact>
    Public Sub TestRunCountsAndWritesNothing()
        Dim lines = Import("products.xls", True)
        ' The banner line must match exactly, including its two trailing spaces.
        Assert.Contains("******** TESTING - NO UPDATES PERFORMED ********  ", lines)
        Assert.Contains("Total Inserts =2", lines)
        Assert.Contains("Total Exceptions =0", lines)
        ' A test run reports two inserts yet writes no products.
        Assert.Equal(0, CInt(store.Scalar("SELECT COUNT(*) FROM Nop_Product")))
    End Sub

    <Fact>
    Public Sub LiveRunInsertsThenUpdates()
        Dim lines = Import("products.xls", False)
        Assert.Contains("Total Inserts =2", lines)
        Assert.Contains("W-001 Category Map was Created for Category 3", lines)
        ' products.xls yields two products: one with SKU W-001 and one with SKU G-001.
        Assert.Equal(2, CInt(store.Scalar("SELECT COUNT(*) FROM Nop_Product")))
        Assert.Equal(9.99D, CDec(store.Scalar("SELECT Price FROM Nop_ProductVariant WHERE SKU = 'W-001'")))
        ' The Gadget row leaves StockQuantity and the order quantities blank.
        Assert.Equal("10000 1 10000", String.Join(" ", {"StockQuantity", "OrderMinimumQuantity", "OrderMaximumQuantity"}.Select(Function(c) store.Scalar("SELECT " & c & " FROM Nop_ProductVariant WHERE SKU = 'G-001'"))))
        Dim id As Integer = CInt(store.Scalar("SELECT ProductID FROM Nop_ProductVariant WHERE SKU = 'W-001'"))
        Assert.Equal(2, CInt(store.Scalar("SELECT COUNT(*) FROM Nop_Product_Category_Mapping WHERE ProductID = " & id)))
        ' The product maps to two categories and to manufacturer 2.
        Assert.Equal(2, CInt(store.Scalar("SELECT ManufacturerID FROM Nop_Product_Manufacturer_Mapping WHERE ProductID = " & id)))
        Assert.Contains(lines, Function(l) l.StartsWith("Stored Image"))
        Dim picture = CType(store.Scalar("SELECT PictureBinary FROM Nop_Picture p INNER JOIN Nop_ProductPicture pp ON pp.PictureID = p.PictureID WHERE pp.ProductID = " & id), Byte())
        ' With images stored in the database, the stored picture must be byte-for-byte the source
        ' file.
        Assert.Equal(File.ReadAllBytes(Path.Combine(DataFolder, "images", "widget.jpg")), picture)

        ' Running the same sheet again matches rows by SKU. This gives two updates, no inserts,
        ' and no extra products or category maps.
        lines = Import("products.xls", False)
        Assert.Contains("Total Updates =2", lines)
        Assert.Contains("Total Inserts =0", lines)
        Assert.Equal(2, CInt(store.Scalar("SELECT COUNT(*) FROM Nop_Product")))
        Assert.Equal(2, CInt(store.Scalar("SELECT COUNT(*) FROM Nop_Product_Category_Mapping WHERE ProductID = " & id)))

        ' Pictures kept on disk go to a folder that is not there: reported, and not linked.
        Dim pictures As Integer = CInt(store.Scalar("SELECT COUNT(*) FROM Nop_ProductPicture WHERE ProductID = " & id))
        ' The setting is switched off only around this one import and switched back at once, so
        ' later tests see pictures stored in the database again.
        store.Scalar("UPDATE Nop_Setting SET Value = N'false' WHERE Name = N'Media.Images.StoreInDB'")
        lines = Import("products.xls", False)
        store.Scalar("UPDATE Nop_Setting SET Value = N'true' WHERE Name = N'Media.Images.StoreInDB'")
        Assert.Contains(lines, Function(l) l.StartsWith("Could not create image for SKU W-001"))
        ' The failed image must not add a picture link, so the count stays as before.
        Assert.Equal(pictures, CInt(store.Scalar("SELECT COUNT(*) FROM Nop_ProductPicture WHERE ProductID = " & id)))
    End Sub

    <Fact>
    Public Sub ValidationErrorsAreCountedAndLogged()
        Dim lines = Import("errors.xls", True)
        Assert.Contains("Exception:SKU is empty, Name =No sku", lines)
        Assert.Contains(lines, Function(l) l.StartsWith("Exception: Price not numeric, Name =Bad price"))
        Assert.Contains(lines, Function(l) l.StartsWith("Exception:CategoryID 99 is not a valid categoryID"))
        Assert.Contains("Exception:Category x is not numeric, SKU =E-2", lines)
        Assert.Contains("Exception:Manufacturer y is not numeric, SKU =E-2", lines)
        ' The missing image is reported, but it is not among the five exceptions counted: five
        ' Exception lines are listed and the total is 5.
        Assert.Contains(lines, Function(l) l.StartsWith("Could not find image for SKU E-2"))
        Assert.Contains("Total Exceptions =5", lines)
        ' The same summary is also written to MassUpdate.txt in the application's startup folder.
        Assert.Contains(File.ReadAllLines(Path.Combine(Application.StartupPath, "MassUpdate.txt")), Function(l) l = "Total Exceptions =5")
        ' A cell that can't be converted fails its row.
        lines = Import("badflag.xls", True)
        ' The cell text "yes" can't be converted to a Boolean, so that row fails with the
        ' conversion message and counts as one exception.
        Assert.Contains("Exception: Conversion from string ""yes"" to type 'Boolean' is not valid. Name =Flag", lines)
        Assert.Contains("Total Exceptions =1", lines)
    End Sub

    <Fact>
    Public Sub UnlicensedRunStopsAfterFiftyRows()
        Dim lines = Import("sixty.xls", True)
        ' sixty.xls has sixty rows, and the unlicensed edition stops after 50 and adds the
        ' evaluation notice.
        Assert.Contains("Total Records =50", lines)
        Assert.Contains("EVALUATION LICENSE - IMPORT RESTRICTED TO 50 Records.  Order at www.vendor.example ", lines)
    End Sub

    <Fact>
    Public Sub SheetWithoutAColumnIsAProblem()
        Dim status As String = Nothing
        ' Only status is checked here: both sheets end with Label1 reporting a problem rather than
        ' Finished.
        Import("nocolumn.xls", True, status)
        Assert.StartsWith("Problem with the file!", status)
        Import("missing.xls", True, status)
        Assert.StartsWith("Problem with the file!", status)
    End Sub
End Class
