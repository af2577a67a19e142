''' <summary>
''' Holds a numeric setting exposed as ImportNoLic, 50 by default, and selects product rows for a
''' search. GetProductSelected reads frmCommon.isLicensed on each call and, for each of five
''' criteria, runs either a licensed adapter query or its NL counterpart.
''' </summary>
Public Class clsProduct
    Private intImportNoLicense As Integer = 50

    ''' <summary>
    ''' Typed as Object but backed by an Integer, so set values are converted and non-numeric text
    ''' throws.
    ''' </summary>
    Public Property ImportNoLic() As Object
        Get
            Return intImportNoLicense
        End Get
        Set(ByVal Value As Object)
            intImportNoLicense = Value
        End Set
    End Property


    Public Function GetProductSelected(ByVal tmpSelectedCriteria As String, ByVal tmpCriteria As String, ByVal chkDeletedOnly As Boolean) As dsProduct.Nop_ProductDataTable

        Dim ta As New dsProductTableAdapters.Nop_ProductTableAdapter
        Dim dt2 As dsProduct.Nop_ProductDataTable = Nothing
        Dim bLicensed As Boolean = False
        bLicensed = frmCommon.isLicensed
        ' Criterion names are matched exactly and case-sensitively, so an unrecognised name skips
        ' every branch and Nothing is returned; Price, Category and Manufacturer convert
        ' tmpCriteria with CDec or CInt, which throw on non-numeric text.
        If tmpSelectedCriteria = "Product Name" Then
            If bLicensed Then
                dt2 = ta.GetDataByProductName(chkDeletedOnly, tmpCriteria)
            Else
                dt2 = ta.GetDataByProductNameNL(chkDeletedOnly, tmpCriteria)
            End If
        ElseIf tmpSelectedCriteria = "SKU" Then
            If bLicensed Then
                dt2 = ta.GetDataBySku(chkDeletedOnly, tmpCriteria)
            Else
                ' The SKU, Category and Manufacturer NL queries take the criterion before the
                ' deleted flag, the reverse of their licensed counterparts.
                dt2 = ta.GetDataBySKUNL(tmpCriteria, chkDeletedOnly)
            End If
        ElseIf tmpSelectedCriteria = "Price" Then
            If bLicensed Then
                dt2 = ta.GetDataByPrice(chkDeletedOnly, CDec(tmpCriteria))
            Else
                dt2 = ta.GetDataByPriceNL(chkDeletedOnly, CDec(tmpCriteria))
            End If

        ElseIf tmpSelectedCriteria = "Category" Then
            If bLicensed Then
                dt2 = ta.GetDataByCategory(chkDeletedOnly, CInt(tmpCriteria))
            Else
                dt2 = ta.GetDataByCategoryNL(CInt(tmpCriteria), chkDeletedOnly)
            End If
        ElseIf tmpSelectedCriteria = "Manufacturer" Then
            If bLicensed Then
                dt2 = ta.GetDataByManufacturer(chkDeletedOnly, CInt(tmpCriteria))
            Else
                dt2 = ta.GetDataByManufacturerNL(CInt(tmpCriteria), chkDeletedOnly)
            End If

        End If
        Return dt2

    End Function
End Class
