Namespace dsProductTableAdapters
    
    Partial Public Class Nop_ProductVariantTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, True)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As dsProduct.Nop_ProductVariantDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], True)>  _
        Public Overloads Overridable Function GetData() As dsProduct.Nop_ProductVariantDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As dsProduct.Nop_ProductVariantDataTable = New dsProduct.Nop_ProductVariantDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByNullResult(ByVal dataTable As dsProduct.Nop_ProductVariantDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByNullResult() As dsProduct.Nop_ProductVariantDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            Dim dataTable As dsProduct.Nop_ProductVariantDataTable = New dsProduct.Nop_ProductVariantDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByProductID(ByVal dataTable As dsProduct.Nop_ProductVariantDataTable, ByVal PID As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(PID,Integer)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByProductID(ByVal PID As Integer) As dsProduct.Nop_ProductVariantDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(PID,Integer)
            Dim dataTable As dsProduct.Nop_ProductVariantDataTable = New dsProduct.Nop_ProductVariantDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByProductIDActiveOnly(ByVal dataTable As dsProduct.Nop_ProductVariantDataTable, ByVal PID As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(PID,Integer)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByProductIDActiveOnly(ByVal PID As Integer) As dsProduct.Nop_ProductVariantDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(PID,Integer)
            Dim dataTable As dsProduct.Nop_ProductVariantDataTable = New dsProduct.Nop_ProductVariantDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBySKU(ByVal dataTable As dsProduct.Nop_ProductVariantDataTable, ByVal sku As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(7)
            If (sku Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sku")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(sku,String)
            End If
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBySKU(ByVal sku As String) As dsProduct.Nop_ProductVariantDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(7)
            If (sku Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sku")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(sku,String)
            End If
            Dim dataTable As dsProduct.Nop_ProductVariantDataTable = New dsProduct.Nop_ProductVariantDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As dsProduct.Nop_ProductVariantDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As dsProduct) As Integer
            Return Me.Adapter.Update(dataSet, "Nop_ProductVariant")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_ProductVariantId As Integer, ByVal Original_ProductID As Integer, ByVal Original_Name As String, ByVal Original_SKU As String, ByVal Original_Description As String, ByVal Original_AdminComment As String, ByVal Original_ManufacturerPartNumber As String, ByVal Original_IsDownload As Boolean, ByVal Original_DownloadID As Integer, ByVal Original_UnlimitedDownloads As Boolean, ByVal Original_MaxNumberOfDownloads As Integer, ByVal Original_HasSampleDownload As Boolean, ByVal Original_SampleDownloadID As Integer, ByVal Original_IsShipEnabled As Boolean, ByVal Original_IsFreeShipping As Boolean, ByVal Original_AdditionalShippingCharge As Decimal, ByVal Original_IsTaxExempt As Boolean, ByVal Original_TaxCategoryID As Integer, ByVal Original_ManageInventory As Integer, ByVal Original_StockQuantity As Integer, ByVal Original_MinStockQuantity As Integer, ByVal Original_LowStockActivityID As Integer, ByVal Original_NotifyAdminForQuantityBelow As Integer, ByVal Original_OrderMinimumQuantity As Integer, ByVal Original_OrderMaximumQuantity As Integer, ByVal Original_WarehouseID As Integer, ByVal Original_DisableBuyButton As Boolean, ByVal Original_Price As Decimal, ByVal Original_OldPrice As Decimal, ByVal Original_Weight As Decimal, ByVal Original_Length As Decimal, ByVal Original_Width As Decimal, ByVal Original_Height As Decimal, ByVal Original_PictureID As Integer, ByVal Original_AvailableStartDateTime As Global.System.Nullable(Of Date), ByVal Original_AvailableEndDateTime As Global.System.Nullable(Of Date), ByVal Original_Published As Boolean, ByVal Original_Deleted As Boolean, ByVal Original_DisplayOrder As Integer, ByVal Original_CreatedOn As Date, ByVal Original_UpdatedOn As Date, ByVal Original_IsGiftCard As Boolean, ByVal Original_DownloadExpirationDays As Global.System.Nullable(Of Integer), ByVal Original_DownloadActivationType As Integer, ByVal Original_HasUserAgreement As Boolean, ByVal Original_IsRecurring As Boolean, ByVal Original_CycleLength As Integer, ByVal Original_CyclePeriod As Integer, ByVal Original_TotalCycles As Integer, ByVal Original_DisplayStockAvailability As Boolean, ByVal Original_ProductCost As Decimal, ByVal Original_CustomerEntersPrice As Boolean, ByVal Original_MinimumCustomerEnteredPrice As Decimal, ByVal Original_MaximumCustomerEnteredPrice As Decimal, ByVal Original_GiftCardType As Integer, ByVal Original_DisplayStockQuantity As Boolean, ByVal Original_Backorders As Integer, ByVal Original_CallForPrice As Boolean) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_ProductVariantId,Integer)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_ProductID,Integer)
            If (Original_Name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Name")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Name,String)
            End If
            If (Original_SKU Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SKU")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_SKU,String)
            End If
            If (Original_Description Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Description")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Description,String)
            End If
            If (Original_AdminComment Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AdminComment")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_AdminComment,String)
            End If
            If (Original_ManufacturerPartNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ManufacturerPartNumber")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_ManufacturerPartNumber,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_IsDownload,Boolean)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_DownloadID,Integer)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_UnlimitedDownloads,Boolean)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_MaxNumberOfDownloads,Integer)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_HasSampleDownload,Boolean)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_SampleDownloadID,Integer)
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_IsShipEnabled,Boolean)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_IsFreeShipping,Boolean)
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_AdditionalShippingCharge,Decimal)
            Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_IsTaxExempt,Boolean)
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_TaxCategoryID,Integer)
            Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_ManageInventory,Integer)
            Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_StockQuantity,Integer)
            Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_MinStockQuantity,Integer)
            Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_LowStockActivityID,Integer)
            Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_NotifyAdminForQuantityBelow,Integer)
            Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_OrderMinimumQuantity,Integer)
            Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_OrderMaximumQuantity,Integer)
            Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_WarehouseID,Integer)
            Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_DisableBuyButton,Boolean)
            Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_Price,Decimal)
            Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_OldPrice,Decimal)
            Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_Weight,Decimal)
            Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_Length,Decimal)
            Me.Adapter.DeleteCommand.Parameters(31).Value = CType(Original_Width,Decimal)
            Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_Height,Decimal)
            Me.Adapter.DeleteCommand.Parameters(33).Value = CType(Original_PictureID,Integer)
            If (Original_AvailableStartDateTime.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(34).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(35).Value = CType(Original_AvailableStartDateTime.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(34).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (Original_AvailableEndDateTime.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(36).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(37).Value = CType(Original_AvailableEndDateTime.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(36).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.DeleteCommand.Parameters(38).Value = CType(Original_Published,Boolean)
            Me.Adapter.DeleteCommand.Parameters(39).Value = CType(Original_Deleted,Boolean)
            Me.Adapter.DeleteCommand.Parameters(40).Value = CType(Original_DisplayOrder,Integer)
            Me.Adapter.DeleteCommand.Parameters(41).Value = CType(Original_CreatedOn,Date)
            Me.Adapter.DeleteCommand.Parameters(42).Value = CType(Original_UpdatedOn,Date)
            Me.Adapter.DeleteCommand.Parameters(43).Value = CType(Original_IsGiftCard,Boolean)
            If (Original_DownloadExpirationDays.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(44).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(45).Value = CType(Original_DownloadExpirationDays.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(44).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.DeleteCommand.Parameters(46).Value = CType(Original_DownloadActivationType,Integer)
            Me.Adapter.DeleteCommand.Parameters(47).Value = CType(Original_HasUserAgreement,Boolean)
            Me.Adapter.DeleteCommand.Parameters(48).Value = CType(Original_IsRecurring,Boolean)
            Me.Adapter.DeleteCommand.Parameters(49).Value = CType(Original_CycleLength,Integer)
            Me.Adapter.DeleteCommand.Parameters(50).Value = CType(Original_CyclePeriod,Integer)
            Me.Adapter.DeleteCommand.Parameters(51).Value = CType(Original_TotalCycles,Integer)
            Me.Adapter.DeleteCommand.Parameters(52).Value = CType(Original_DisplayStockAvailability,Boolean)
            Me.Adapter.DeleteCommand.Parameters(53).Value = CType(Original_ProductCost,Decimal)
            Me.Adapter.DeleteCommand.Parameters(54).Value = CType(Original_CustomerEntersPrice,Boolean)
            Me.Adapter.DeleteCommand.Parameters(55).Value = CType(Original_MinimumCustomerEnteredPrice,Decimal)
            Me.Adapter.DeleteCommand.Parameters(56).Value = CType(Original_MaximumCustomerEnteredPrice,Decimal)
            Me.Adapter.DeleteCommand.Parameters(57).Value = CType(Original_GiftCardType,Integer)
            Me.Adapter.DeleteCommand.Parameters(58).Value = CType(Original_DisplayStockQuantity,Boolean)
            Me.Adapter.DeleteCommand.Parameters(59).Value = CType(Original_Backorders,Integer)
            Me.Adapter.DeleteCommand.Parameters(60).Value = CType(Original_CallForPrice,Boolean)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal ProductID As Integer, ByVal Name As String, ByVal SKU As String, ByVal Description As String, ByVal AdminComment As String, ByVal ManufacturerPartNumber As String, ByVal IsDownload As Boolean, ByVal DownloadID As Integer, ByVal UnlimitedDownloads As Boolean, ByVal MaxNumberOfDownloads As Integer, ByVal HasSampleDownload As Boolean, ByVal SampleDownloadID As Integer, ByVal IsShipEnabled As Boolean, ByVal IsFreeShipping As Boolean, ByVal AdditionalShippingCharge As Decimal, ByVal IsTaxExempt As Boolean, ByVal TaxCategoryID As Integer, ByVal ManageInventory As Integer, ByVal StockQuantity As Integer, ByVal MinStockQuantity As Integer, ByVal LowStockActivityID As Integer, ByVal NotifyAdminForQuantityBelow As Integer, ByVal OrderMinimumQuantity As Integer, ByVal OrderMaximumQuantity As Integer, ByVal WarehouseID As Integer, ByVal DisableBuyButton As Boolean, ByVal Price As Decimal, ByVal OldPrice As Decimal, ByVal Weight As Decimal, ByVal Length As Decimal, ByVal Width As Decimal, ByVal Height As Decimal, ByVal PictureID As Integer, ByVal AvailableStartDateTime As Global.System.Nullable(Of Date), ByVal AvailableEndDateTime As Global.System.Nullable(Of Date), ByVal Published As Boolean, ByVal Deleted As Boolean, ByVal DisplayOrder As Integer, ByVal CreatedOn As Date, ByVal UpdatedOn As Date, ByVal IsGiftCard As Boolean, ByVal DownloadExpirationDays As Global.System.Nullable(Of Integer), ByVal DownloadActivationType As Integer, ByVal HasUserAgreement As Boolean, ByVal UserAgreementText As String, ByVal IsRecurring As Boolean, ByVal CycleLength As Integer, ByVal CyclePeriod As Integer, ByVal TotalCycles As Integer, ByVal DisplayStockAvailability As Boolean, ByVal ProductCost As Decimal, ByVal CustomerEntersPrice As Boolean, ByVal MinimumCustomerEnteredPrice As Decimal, ByVal MaximumCustomerEnteredPrice As Decimal, ByVal GiftCardType As Integer, ByVal DisplayStockQuantity As Boolean, ByVal Backorders As Integer, ByVal CallForPrice As Boolean) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(ProductID,Integer)
            If (Name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Name")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Name,String)
            End If
            If (SKU Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SKU")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(SKU,String)
            End If
            If (Description Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Description")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Description,String)
            End If
            If (AdminComment Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AdminComment")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(AdminComment,String)
            End If
            If (ManufacturerPartNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ManufacturerPartNumber")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(ManufacturerPartNumber,String)
            End If
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(IsDownload,Boolean)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(DownloadID,Integer)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(UnlimitedDownloads,Boolean)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(MaxNumberOfDownloads,Integer)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(HasSampleDownload,Boolean)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(SampleDownloadID,Integer)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(IsShipEnabled,Boolean)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(IsFreeShipping,Boolean)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(AdditionalShippingCharge,Decimal)
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(IsTaxExempt,Boolean)
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(TaxCategoryID,Integer)
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(ManageInventory,Integer)
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(StockQuantity,Integer)
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(MinStockQuantity,Integer)
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(LowStockActivityID,Integer)
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(NotifyAdminForQuantityBelow,Integer)
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(OrderMinimumQuantity,Integer)
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(OrderMaximumQuantity,Integer)
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(WarehouseID,Integer)
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(DisableBuyButton,Boolean)
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(Price,Decimal)
            Me.Adapter.InsertCommand.Parameters(27).Value = CType(OldPrice,Decimal)
            Me.Adapter.InsertCommand.Parameters(28).Value = CType(Weight,Decimal)
            Me.Adapter.InsertCommand.Parameters(29).Value = CType(Length,Decimal)
            Me.Adapter.InsertCommand.Parameters(30).Value = CType(Width,Decimal)
            Me.Adapter.InsertCommand.Parameters(31).Value = CType(Height,Decimal)
            Me.Adapter.InsertCommand.Parameters(32).Value = CType(PictureID,Integer)
            If (AvailableStartDateTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(AvailableStartDateTime.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (AvailableEndDateTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(AvailableEndDateTime.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(35).Value = CType(Published,Boolean)
            Me.Adapter.InsertCommand.Parameters(36).Value = CType(Deleted,Boolean)
            Me.Adapter.InsertCommand.Parameters(37).Value = CType(DisplayOrder,Integer)
            Me.Adapter.InsertCommand.Parameters(38).Value = CType(CreatedOn,Date)
            Me.Adapter.InsertCommand.Parameters(39).Value = CType(UpdatedOn,Date)
            Me.Adapter.InsertCommand.Parameters(40).Value = CType(IsGiftCard,Boolean)
            If (DownloadExpirationDays.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(DownloadExpirationDays.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(42).Value = CType(DownloadActivationType,Integer)
            Me.Adapter.InsertCommand.Parameters(43).Value = CType(HasUserAgreement,Boolean)
            If (UserAgreementText Is Nothing) Then
                Throw New Global.System.ArgumentNullException("UserAgreementText")
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(UserAgreementText,String)
            End If
            Me.Adapter.InsertCommand.Parameters(45).Value = CType(IsRecurring,Boolean)
            Me.Adapter.InsertCommand.Parameters(46).Value = CType(CycleLength,Integer)
            Me.Adapter.InsertCommand.Parameters(47).Value = CType(CyclePeriod,Integer)
            Me.Adapter.InsertCommand.Parameters(48).Value = CType(TotalCycles,Integer)
            Me.Adapter.InsertCommand.Parameters(49).Value = CType(DisplayStockAvailability,Boolean)
            Me.Adapter.InsertCommand.Parameters(50).Value = CType(ProductCost,Decimal)
            Me.Adapter.InsertCommand.Parameters(51).Value = CType(CustomerEntersPrice,Boolean)
            Me.Adapter.InsertCommand.Parameters(52).Value = CType(MinimumCustomerEnteredPrice,Decimal)
            Me.Adapter.InsertCommand.Parameters(53).Value = CType(MaximumCustomerEnteredPrice,Decimal)
            Me.Adapter.InsertCommand.Parameters(54).Value = CType(GiftCardType,Integer)
            Me.Adapter.InsertCommand.Parameters(55).Value = CType(DisplayStockQuantity,Boolean)
            Me.Adapter.InsertCommand.Parameters(56).Value = CType(Backorders,Integer)
            Me.Adapter.InsertCommand.Parameters(57).Value = CType(CallForPrice,Boolean)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
