Public Class frmMaintManufacturers
    Dim bsManufacturer As New BindingSource
    ''' <summary>
    ''' Declared above tblManufacturer because field initializers run in order and
    ''' tblManufacturer's uses this adapter.
    ''' </summary>
    Dim taManufacturer As New dsValuesTableAdapters.Nop_ManufacturerTableAdapter
    ''' <summary>
    ''' Read once, when the form is constructed. The grid edits this table in place, and Update
    ''' writes its pending changes back.
    ''' </summary>
    Dim tblManufacturer As dsValues.Nop_ManufacturerDataTable = taManufacturer.GetData()

    Dim clsconn As New clsConnStrings

    Private Sub frmMaintManufacturers_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        FormsCollection.Forms.Remove(Me)
    End Sub

    Private Sub frmMaintManufacturers_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FormsCollection.Forms.Add(Me)
        Call BindManufacturers()
    End Sub

    Sub BindManufacturers()
        bsManufacturer.DataSource = tblManufacturer
        dgmanufacturer.DataSource = bsManufacturer
    End Sub

    ''' <summary>
    ''' Seeds every column of a new grid row. PageSize starts at 10 and both timestamps at the local
    ''' time.
    ''' </summary>
    Private Sub dgmanufacturer_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgmanufacturer.DefaultValuesNeeded
        With e.Row
            .Cells("Name").Value = ""
            .Cells("Description").Value = ""
            .Cells("TemplateID").Value = "0"
            .Cells("MetaKeywords").Value = ""
            .Cells("MetaDescription").Value = ""
            .Cells("MetaTitle").Value = ""
            .Cells("SEName").Value = ""
            .Cells("PictureID").Value = "0"
            .Cells("PageSize").Value = "10"
            .Cells("PriceRanges").Value = ""
            .Cells("Published").Value = True
            .Cells("Deleted").Value = False
            .Cells("DisplayOrder").Value = "0"
            .Cells("CreatedOn").Value = Now
            .Cells("UpdatedOn").Value = Now
        End With

            
    End Sub

    ''' <summary>
    ''' Saves on every row change, so edits reach the database without pressing Save.
    ''' RowValidated comes after the grid has pushed the row's cell values; Mono never raises it, and
    ''' its RowLeave already finds the row committed.
    ''' </summary>
    Private Sub dgmanufacturer_RowLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgmanufacturer.RowLeave, dgmanufacturer.RowValidated
        bsManufacturer.EndEdit()
        taManufacturer.Update(tblManufacturer)
    End Sub

    Private Sub btnProductTemplate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProductTemplate.Click
        taManufacturer.Update(tblManufacturer)
    End Sub
End Class
