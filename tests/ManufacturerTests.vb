''' <summary>
''' Edits the manufacturer grid through its BindingSource and typed data table, then checks what
''' reaches the database. Edits to a row are written when the current cell moves to another row. A
''' deleted row is removed from the store only after btnProductTemplate is pressed. The store starts
''' with two manufacturers, IDs 1 and 2, in the order asserted first.
''' </summary>
Public Class ManufacturerTests
    Inherits StoreTests

    Public Sub New(ByVal store As TestStore)
        MyBase.New(store)
    End Sub

    <Fact>
    Public Sub GridChangesReachTheStoreOnRowLeaveAndSave()
        Dim form As New quaneRex.frmMaintManufacturers
        form.Show()
        Dim grid = form.dgmanufacturer
        Dim source = CType(grid.DataSource, BindingSource)
        Dim table = CType(source.DataSource, quaneRex.dsValues.Nop_ManufacturerDataTable)
        Assert.Equal({"Acme", "Globex"}, table.Rows.Cast(Of quaneRex.dsValues.Nop_ManufacturerRow).Select(Function(r) r.Name))

        ' A new row takes the grid's defaults, then its name.
        Dim added = CType(source.AddNew(), DataRowView)
        ' DefaultValuesNeeded is raised for the grid row bound to the new row view, so the form's
        ' handler fills the defaults: TemplateID 0, PageSize 10, Published 1, Deleted 0.
        Raise(grid, "OnDefaultValuesNeeded", New DataGridViewRowEventArgs(grid.Rows.Cast(Of DataGridViewRow).Single(Function(r) r.DataBoundItem Is added)))
        added("Name") = "Initech"
        ' EndEdit commits the new row into the data table before the current row changes.
        added.EndEdit()
        table(0).Name = "Acme Corp"
        grid.CurrentCell = grid.Rows(0).Cells("Name")
        ' Moving the current cell from row 0 to row 1 makes the grid leave row 0, which is when
        ' the changes so far are written.
        grid.CurrentCell = grid.Rows(1).Cells("Name")
        Assert.Equal("Acme Corp", store.Scalar("SELECT Name FROM Nop_Manufacturer WHERE ManufacturerID = 1"))
        Assert.Equal(1, CInt(store.Scalar("SELECT COUNT(*) FROM Nop_Manufacturer WHERE Name = 'Initech' AND TemplateID = 0 AND PageSize = 10 AND Published = 1 AND Deleted = 0")))

        ' Delete only marks the row; the store still holds it until the button below is pressed.
        table(1).Delete()
        form.btnProductTemplate.PerformClick()
        Assert.Equal(0, CInt(store.Scalar("SELECT COUNT(*) FROM Nop_Manufacturer WHERE Name = 'Globex'")))
        form.Close()
    End Sub
End Class
