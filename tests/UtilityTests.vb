''' <summary>
''' Exercises the Utilities menu of frmCommon on a store filled by importing products.xls, checking
''' the captions of the boxes each removal shows and the row counts it leaves. Remove clicks an item
''' while DialogAnswers answers the modal boxes in turn. A No as the second answer ends with no
''' third box and nothing deleted, while two Yes answers delete and show "Confirmation". The steps
''' share one store in a fixed order: mappings go before manufacturers, pictures after image
''' mappings, and products last, since each count depends on what earlier steps left.
''' </summary>
Public Class UtilityTests
    Inherits StoreTests

    Public Sub New(ByVal store As TestStore)
        MyBase.New(store)
    End Sub

    Private Function Count(ByVal table As String) As Integer
        ' The table argument is pasted into the SQL, so callers can append a WHERE clause.
        Return CInt(store.Scalar("SELECT COUNT(*) FROM " & table))
    End Function

    ''' <summary>Chooses a Utilities item, answers its warnings, and returns the captions of the boxes it showed.</summary>
    Private Shared Function Remove(ByVal item As ToolStripMenuItem, ByVal ParamArray answers As DialogResult()) As List(Of String)
        Using dialogs As New DialogAnswers(answers)
            ' The timer of DialogAnswers answers each modal box the handler opens, in the order
            ' given.
            item.PerformClick()
            ' The captions list stays readable after Dispose stops the timer.
            Return dialogs.Captions
        End Using
    End Function

    <Fact>
    Public Sub RemovalsDeleteAfterTwoYesAndShowRefusals()
        ' After the import the store holds 2 product variants and 2 manufacturers, as the counts
        ' below expect.
        ImportTests.Import("products.xls", False)
        Dim menu As New quaneRex.frmCommon
        menu.Show()
        Dim done As String() = {"WARNING", "WARNING", "Confirmation"}

        ' Answering No to the second warning cancels, leaving both variants.
        Assert.Equal({"WARNING", "WARNING"}, Remove(menu.RemoveProductsToolStripMenuItem, DialogResult.Yes, DialogResult.No))
        Assert.Equal(2, Count("Nop_ProductVariant"))

        ' The store refuses to delete manufacturers that products still map to.
        Assert.Equal({"WARNING", "WARNING", "Problem deleting manufacturers"}, Remove(menu.RemoveManufacturersToolStripMenuItem, DialogResult.Yes, DialogResult.Yes))
        Assert.Equal(2, Count("Nop_Manufacturer"))

        Assert.Equal(done, Remove(menu.RemoveManufacturerMappingsToolStripMenuItem, DialogResult.Yes, DialogResult.Yes))
        Assert.Equal(0, Count("Nop_Product_Manufacturer_Mapping"))
        Assert.Equal(done, Remove(menu.RemoveManufacturersToolStripMenuItem, DialogResult.Yes, DialogResult.Yes))
        Assert.Equal(0, Count("Nop_Manufacturer"))

        Assert.Equal(done, Remove(menu.RemoveImageMappingsToolStripMenuItem, DialogResult.Yes, DialogResult.Yes))
        Assert.Equal(0, Count("Nop_ProductPicture"))
        ' Removing image mappings also resets every variant's PictureID to 0 but leaves the
        ' pictures themselves.
        Assert.Equal(0, Count("Nop_ProductVariant WHERE PictureID <> 0"))
        Assert.NotEqual(0, Count("Nop_Picture"))
        Assert.Equal(done, Remove(menu.RemoveDBImagesToolStripMenuItem, DialogResult.Yes, DialogResult.Yes))
        Assert.Equal(0, Count("Nop_Picture"))

        ' Variants all belong to products, so none goes.
        Assert.Equal(done, Remove(menu.RemoveOrphanedProductVariantsToolStripMenuItem, DialogResult.Yes, DialogResult.Yes))
        Assert.Equal(2, Count("Nop_ProductVariant"))
        ' Deleting the G-001 variant leaves one of the two products without variants, so the next
        ' removal brings Nop_Product from 2 to 1.
        store.Scalar("DELETE FROM Nop_ProductVariant WHERE SKU = 'G-001'")
        Assert.Equal(done, Remove(menu.RemoveProductsWithoutVariantsToolStripMenuItem, DialogResult.Yes, DialogResult.Yes))
        Assert.Equal(1, Count("Nop_Product"))

        ' Removing products also takes their variants with them.
        Assert.Equal(done, Remove(menu.RemoveProductsToolStripMenuItem, DialogResult.Yes, DialogResult.Yes))
        Assert.Equal(0, Count("Nop_Product"))
        Assert.Equal(0, Count("Nop_ProductVariant"))
        menu.Close()
    End Sub
End Class
