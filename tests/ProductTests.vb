Imports System.Configuration

Public Class ProductTests
    Inherits StoreTests

    Public Sub New(ByVal store As TestStore)
        MyBase.New(store)
    End Sub

    <Fact>
    Public Sub UnlicensedSearchBySkuAndCategory()
        ' The batch ends with SELECT SCOPE_IDENTITY(), so Scalar returns the new product's ID as a
        ' decimal, which CInt converts.
        Dim id As Integer = CInt(store.Scalar("INSERT INTO Nop_Product (Name, ShortDescription, FullDescription, AdminComment, TemplateID, ShowOnHomePage, MetaKeywords, MetaDescription, MetaTitle, SEName, AllowCustomerReviews, AllowCustomerRatings, RatingSum, TotalRatingVotes, Published, Deleted, CreatedOn, UpdatedOn) " &
            "VALUES (N'Lamp', N'', N'', N'', 1, 0, N'', N'', N'', N'', 1, 1, 0, 0, 1, 0, GETDATE(), GETDATE()); SELECT SCOPE_IDENTITY()"))
        ' Variant L-1 of that product has price 12.5.
        store.Scalar("INSERT INTO Nop_ProductVariant (ProductID, Name, SKU, Description, AdminComment, ManufacturerPartNumber, IsDownload, DownloadID, UnlimitedDownloads, MaxNumberOfDownloads, HasSampleDownload, SampleDownloadID, IsShipEnabled, IsFreeShipping, AdditionalShippingCharge, IsTaxExempt, TaxCategoryID, ManageInventory, StockQuantity, MinStockQuantity, LowStockActivityID, NotifyAdminForQuantityBelow, OrderMinimumQuantity, OrderMaximumQuantity, WarehouseID, DisableBuyButton, Price, OldPrice, Weight, Length, Width, Height, PictureID, Published, Deleted, DisplayOrder, CreatedOn, UpdatedOn, IsGiftCard, DownloadActivationType, HasUserAgreement, UserAgreementText, IsRecurring, CycleLength, CyclePeriod, TotalCycles, DisplayStockAvailability, ProductCost, CustomerEntersPrice, MinimumCustomerEnteredPrice, MaximumCustomerEnteredPrice, GiftCardType, DisplayStockQuantity, Backorders, CallForPrice) " &
            "VALUES (" & id & ", N'', N'L-1', N'', N'', N'', 0, 0, 1, 10, 0, 0, 1, 0, 0, 0, 1, 0, 5, 0, 1, 1, 1, 100, 0, 0, 12.5, 0, 1, 1, 1, 1, 0, 1, 0, 1, GETDATE(), GETDATE(), 0, 1, 0, N'', 0, 1, 0, 1, 0, 0, 0, 0, 0, 0, 0, 0, 0)")
        ' Only category 3 is mapped to this product.
        store.Scalar("INSERT INTO Nop_Product_Category_Mapping (ProductID, CategoryID, IsFeaturedProduct, DisplayOrder) VALUES (" & id & ", 3, 0, 0)")
        Dim products As New quaneRex.clsProduct
        ' The lower-case search text "l-1" still finds the variant stored as "L-1".
        Assert.Equal("Lamp", products.GetProductSelected("SKU", "l-1", False).Cast(Of quaneRex.dsProduct.Nop_ProductRow)().Single().Name)
        Assert.Equal(id, products.GetProductSelected("Category", "3", False).Cast(Of quaneRex.dsProduct.Nop_ProductRow)().Single().ProductId)
        ' Category 1 has no product mapped to it, so the search returns no rows.
        Assert.Empty(products.GetProductSelected("Category", "1", False))
        Dim variants As New quaneRex.dsProductTableAdapters.Nop_ProductVariantTableAdapter
        ' A second variant, L-2, is added to the same product through the typed adapter, with
        ' price 14.
        variants.InsertQuery(id, "", "L-2", "", "", "", False, 0, True, 10, False, 0, True, False, 0D, False, 1, False, 5, 0, 1, 1, 1, 100, 0, False, 14D, 0D, 1.0, 1D, 1D, 1D, 0, Nothing, Nothing, True, False, 2, Now, Now,
                             False, Nothing, 1, False, "", False, 1, 0, 1, False, 0D, False, 0D, 0D)
        Assert.Equal(14D, CDec(store.Scalar("SELECT Price FROM Nop_ProductVariant WHERE SKU = 'L-2'")))
    End Sub

    <Fact>
    Public Sub ConnectionStringEncryptsAndDecrypts()
        ' The configuration is reopened on each call, so read sees what is currently saved in the
        ' file.
        Dim read = Function() ConfigurationManager.OpenExeConfiguration(ConfigurationUserLevel.None).ConnectionStrings.ConnectionStrings("quaneRex.My.MySettings.cs").ConnectionString
        Dim conn As New quaneRex.clsConnStrings
        conn.EncConnString()
        Dim encrypted As String = read()
        Assert.DoesNotContain("Data Source", encrypted)
        ' A second encryption leaves the already encrypted value as it was.
        conn.EncConnString()
        Assert.Equal(encrypted, read())
        ' Adapters made after a reset use the new string.
        conn.ResetAllAdapters("Data Source=elsewhere;Initial Catalog=shop;")
        Assert.Equal("Data Source=elsewhere;Initial Catalog=shop;", New quaneRex.dsCatTableAdapters.Nop_CategoryTableAdapter().Connection.ConnectionString)
        ' The decrypted string is used in memory; the file keeps the encrypted one.
        conn.SetConnStrings()
        ' SetConnStrings puts the decrypted store string back into use, while the file still holds
        ' the encrypted text.
        Assert.Equal(store.ConnectionString, New quaneRex.dsCatTableAdapters.Nop_CategoryTableAdapter().Connection.ConnectionString)
        Assert.Equal(encrypted, read())
        ' The plain connection string is saved again, so other tests read the store as before.
        TestStore.SaveConnection(store.ConnectionString)
    End Sub
End Class
