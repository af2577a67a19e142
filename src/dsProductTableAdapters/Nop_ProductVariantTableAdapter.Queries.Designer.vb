Namespace dsProductTableAdapters
    
    Partial Public Class Nop_ProductVariantTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overridable Overloads Function Update(ByVal ProductID As Integer, ByVal Name As String, ByVal SKU As String, ByVal Description As String, ByVal AdminComment As String, ByVal ManufacturerPartNumber As String, ByVal IsDownload As Boolean, ByVal DownloadID As Integer, ByVal UnlimitedDownloads As Boolean, ByVal MaxNumberOfDownloads As Integer, ByVal HasSampleDownload As Boolean, ByVal SampleDownloadID As Integer, ByVal IsShipEnabled As Boolean, ByVal IsFreeShipping As Boolean, ByVal AdditionalShippingCharge As Decimal, ByVal IsTaxExempt As Boolean, ByVal TaxCategoryID As Integer, ByVal ManageInventory As Integer, ByVal StockQuantity As Integer, ByVal MinStockQuantity As Integer, ByVal LowStockActivityID As Integer, ByVal NotifyAdminForQuantityBelow As Integer, ByVal OrderMinimumQuantity As Integer, ByVal OrderMaximumQuantity As Integer, ByVal WarehouseID As Integer, ByVal DisableBuyButton As Boolean, ByVal Price As Decimal, ByVal OldPrice As Decimal, ByVal Weight As Decimal, ByVal Length As Decimal, ByVal Width As Decimal, ByVal Height As Decimal, ByVal PictureID As Integer, ByVal AvailableStartDateTime As Global.System.Nullable(Of Date), ByVal AvailableEndDateTime As Global.System.Nullable(Of Date), ByVal Published As Boolean, ByVal Deleted As Boolean, ByVal DisplayOrder As Integer, ByVal CreatedOn As Date, ByVal UpdatedOn As Date, ByVal IsGiftCard As Boolean, ByVal DownloadExpirationDays As Global.System.Nullable(Of Integer), ByVal DownloadActivationType As Integer, ByVal HasUserAgreement As Boolean, ByVal UserAgreementText As String, ByVal IsRecurring As Boolean, ByVal CycleLength As Integer, ByVal CyclePeriod As Integer, ByVal TotalCycles As Integer, ByVal DisplayStockAvailability As Boolean, ByVal ProductCost As Decimal, ByVal CustomerEntersPrice As Boolean, ByVal MinimumCustomerEnteredPrice As Decimal, ByVal MaximumCustomerEnteredPrice As Decimal, ByVal GiftCardType As Integer, ByVal DisplayStockQuantity As Boolean, ByVal Backorders As Integer, ByVal CallForPrice As Boolean, ByVal Original_ProductVariantId As Integer, ByVal Original_ProductID As Integer, ByVal Original_Name As String, ByVal Original_SKU As String, ByVal Original_Description As String, ByVal Original_AdminComment As String, ByVal Original_ManufacturerPartNumber As String, ByVal Original_IsDownload As Boolean, ByVal Original_DownloadID As Integer, ByVal Original_UnlimitedDownloads As Boolean, ByVal Original_MaxNumberOfDownloads As Integer, ByVal Original_HasSampleDownload As Boolean, ByVal Original_SampleDownloadID As Integer, ByVal Original_IsShipEnabled As Boolean, ByVal Original_IsFreeShipping As Boolean, ByVal Original_AdditionalShippingCharge As Decimal, ByVal Original_IsTaxExempt As Boolean, ByVal Original_TaxCategoryID As Integer, ByVal Original_ManageInventory As Integer, ByVal Original_StockQuantity As Integer, ByVal Original_MinStockQuantity As Integer, ByVal Original_LowStockActivityID As Integer, ByVal Original_NotifyAdminForQuantityBelow As Integer, ByVal Original_OrderMinimumQuantity As Integer, ByVal Original_OrderMaximumQuantity As Integer, ByVal Original_WarehouseID As Integer, ByVal Original_DisableBuyButton As Boolean, ByVal Original_Price As Decimal, ByVal Original_OldPrice As Decimal, ByVal Original_Weight As Decimal, ByVal Original_Length As Decimal, ByVal Original_Width As Decimal, ByVal Original_Height As Decimal, ByVal Original_PictureID As Integer, ByVal Original_AvailableStartDateTime As Global.System.Nullable(Of Date), ByVal Original_AvailableEndDateTime As Global.System.Nullable(Of Date), ByVal Original_Published As Boolean, ByVal Original_Deleted As Boolean, ByVal Original_DisplayOrder As Integer, ByVal Original_CreatedOn As Date, ByVal Original_UpdatedOn As Date, ByVal Original_IsGiftCard As Boolean, ByVal Original_DownloadExpirationDays As Global.System.Nullable(Of Integer), ByVal Original_DownloadActivationType As Integer, ByVal Original_HasUserAgreement As Boolean, ByVal Original_IsRecurring As Boolean, ByVal Original_CycleLength As Integer, ByVal Original_CyclePeriod As Integer, ByVal Original_TotalCycles As Integer, ByVal Original_DisplayStockAvailability As Boolean, ByVal Original_ProductCost As Decimal, ByVal Original_CustomerEntersPrice As Boolean, ByVal Original_MinimumCustomerEnteredPrice As Decimal, ByVal Original_MaximumCustomerEnteredPrice As Decimal, ByVal Original_GiftCardType As Integer, ByVal Original_DisplayStockQuantity As Boolean, ByVal Original_Backorders As Integer, ByVal Original_CallForPrice As Boolean, ByVal ProductVariantId As Integer) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(ProductID,Integer)
            If (Name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Name")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Name,String)
            End If
            If (SKU Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SKU")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(SKU,String)
            End If
            If (Description Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Description")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Description,String)
            End If
            If (AdminComment Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AdminComment")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(AdminComment,String)
            End If
            If (ManufacturerPartNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ManufacturerPartNumber")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(ManufacturerPartNumber,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(IsDownload,Boolean)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(DownloadID,Integer)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(UnlimitedDownloads,Boolean)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(MaxNumberOfDownloads,Integer)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(HasSampleDownload,Boolean)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(SampleDownloadID,Integer)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(IsShipEnabled,Boolean)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(IsFreeShipping,Boolean)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(AdditionalShippingCharge,Decimal)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(IsTaxExempt,Boolean)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(TaxCategoryID,Integer)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(ManageInventory,Integer)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(StockQuantity,Integer)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(MinStockQuantity,Integer)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(LowStockActivityID,Integer)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(NotifyAdminForQuantityBelow,Integer)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(OrderMinimumQuantity,Integer)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(OrderMaximumQuantity,Integer)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(WarehouseID,Integer)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(DisableBuyButton,Boolean)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Price,Decimal)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(OldPrice,Decimal)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Weight,Decimal)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Length,Decimal)
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Width,Decimal)
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Height,Decimal)
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(PictureID,Integer)
            If (AvailableStartDateTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(AvailableStartDateTime.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (AvailableEndDateTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(AvailableEndDateTime.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Published,Boolean)
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Deleted,Boolean)
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(DisplayOrder,Integer)
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(CreatedOn,Date)
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(UpdatedOn,Date)
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(IsGiftCard,Boolean)
            If (DownloadExpirationDays.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(DownloadExpirationDays.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(DownloadActivationType,Integer)
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(HasUserAgreement,Boolean)
            If (UserAgreementText Is Nothing) Then
                Throw New Global.System.ArgumentNullException("UserAgreementText")
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(UserAgreementText,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(45).Value = CType(IsRecurring,Boolean)
            Me.Adapter.UpdateCommand.Parameters(46).Value = CType(CycleLength,Integer)
            Me.Adapter.UpdateCommand.Parameters(47).Value = CType(CyclePeriod,Integer)
            Me.Adapter.UpdateCommand.Parameters(48).Value = CType(TotalCycles,Integer)
            Me.Adapter.UpdateCommand.Parameters(49).Value = CType(DisplayStockAvailability,Boolean)
            Me.Adapter.UpdateCommand.Parameters(50).Value = CType(ProductCost,Decimal)
            Me.Adapter.UpdateCommand.Parameters(51).Value = CType(CustomerEntersPrice,Boolean)
            Me.Adapter.UpdateCommand.Parameters(52).Value = CType(MinimumCustomerEnteredPrice,Decimal)
            Me.Adapter.UpdateCommand.Parameters(53).Value = CType(MaximumCustomerEnteredPrice,Decimal)
            Me.Adapter.UpdateCommand.Parameters(54).Value = CType(GiftCardType,Integer)
            Me.Adapter.UpdateCommand.Parameters(55).Value = CType(DisplayStockQuantity,Boolean)
            Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Backorders,Integer)
            Me.Adapter.UpdateCommand.Parameters(57).Value = CType(CallForPrice,Boolean)
            Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Original_ProductVariantId,Integer)
            Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Original_ProductID,Integer)
            If (Original_Name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Name")
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_Name,String)
            End If
            If (Original_SKU Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SKU")
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Original_SKU,String)
            End If
            If (Original_Description Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Description")
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_Description,String)
            End If
            If (Original_AdminComment Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AdminComment")
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(Original_AdminComment,String)
            End If
            If (Original_ManufacturerPartNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ManufacturerPartNumber")
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_ManufacturerPartNumber,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Original_IsDownload,Boolean)
            Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_DownloadID,Integer)
            Me.Adapter.UpdateCommand.Parameters(67).Value = CType(Original_UnlimitedDownloads,Boolean)
            Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_MaxNumberOfDownloads,Integer)
            Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Original_HasSampleDownload,Boolean)
            Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_SampleDownloadID,Integer)
            Me.Adapter.UpdateCommand.Parameters(71).Value = CType(Original_IsShipEnabled,Boolean)
            Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_IsFreeShipping,Boolean)
            Me.Adapter.UpdateCommand.Parameters(73).Value = CType(Original_AdditionalShippingCharge,Decimal)
            Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_IsTaxExempt,Boolean)
            Me.Adapter.UpdateCommand.Parameters(75).Value = CType(Original_TaxCategoryID,Integer)
            Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_ManageInventory,Integer)
            Me.Adapter.UpdateCommand.Parameters(77).Value = CType(Original_StockQuantity,Integer)
            Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_MinStockQuantity,Integer)
            Me.Adapter.UpdateCommand.Parameters(79).Value = CType(Original_LowStockActivityID,Integer)
            Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_NotifyAdminForQuantityBelow,Integer)
            Me.Adapter.UpdateCommand.Parameters(81).Value = CType(Original_OrderMinimumQuantity,Integer)
            Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_OrderMaximumQuantity,Integer)
            Me.Adapter.UpdateCommand.Parameters(83).Value = CType(Original_WarehouseID,Integer)
            Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_DisableBuyButton,Boolean)
            Me.Adapter.UpdateCommand.Parameters(85).Value = CType(Original_Price,Decimal)
            Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_OldPrice,Decimal)
            Me.Adapter.UpdateCommand.Parameters(87).Value = CType(Original_Weight,Decimal)
            Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_Length,Decimal)
            Me.Adapter.UpdateCommand.Parameters(89).Value = CType(Original_Width,Decimal)
            Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_Height,Decimal)
            Me.Adapter.UpdateCommand.Parameters(91).Value = CType(Original_PictureID,Integer)
            If (Original_AvailableStartDateTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(Original_AvailableStartDateTime.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(93).Value = Global.System.DBNull.Value
            End If
            If (Original_AvailableEndDateTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(Original_AvailableEndDateTime.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(95).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_Published,Boolean)
            Me.Adapter.UpdateCommand.Parameters(97).Value = CType(Original_Deleted,Boolean)
            Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_DisplayOrder,Integer)
            Me.Adapter.UpdateCommand.Parameters(99).Value = CType(Original_CreatedOn,Date)
            Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_UpdatedOn,Date)
            Me.Adapter.UpdateCommand.Parameters(101).Value = CType(Original_IsGiftCard,Boolean)
            If (Original_DownloadExpirationDays.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(Original_DownloadExpirationDays.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(103).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_DownloadActivationType,Integer)
            Me.Adapter.UpdateCommand.Parameters(105).Value = CType(Original_HasUserAgreement,Boolean)
            Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_IsRecurring,Boolean)
            Me.Adapter.UpdateCommand.Parameters(107).Value = CType(Original_CycleLength,Integer)
            Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_CyclePeriod,Integer)
            Me.Adapter.UpdateCommand.Parameters(109).Value = CType(Original_TotalCycles,Integer)
            Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_DisplayStockAvailability,Boolean)
            Me.Adapter.UpdateCommand.Parameters(111).Value = CType(Original_ProductCost,Decimal)
            Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_CustomerEntersPrice,Boolean)
            Me.Adapter.UpdateCommand.Parameters(113).Value = CType(Original_MinimumCustomerEnteredPrice,Decimal)
            Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_MaximumCustomerEnteredPrice,Decimal)
            Me.Adapter.UpdateCommand.Parameters(115).Value = CType(Original_GiftCardType,Integer)
            Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_DisplayStockQuantity,Boolean)
            Me.Adapter.UpdateCommand.Parameters(117).Value = CType(Original_Backorders,Integer)
            Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_CallForPrice,Boolean)
            Me.Adapter.UpdateCommand.Parameters(119).Value = CType(ProductVariantId,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal ProductID As Integer, ByVal Name As String, ByVal SKU As String, ByVal Description As String, ByVal AdminComment As String, ByVal ManufacturerPartNumber As String, ByVal IsDownload As Boolean, ByVal DownloadID As Integer, ByVal UnlimitedDownloads As Boolean, ByVal MaxNumberOfDownloads As Integer, ByVal HasSampleDownload As Boolean, ByVal SampleDownloadID As Integer, ByVal IsShipEnabled As Boolean, ByVal IsFreeShipping As Boolean, ByVal AdditionalShippingCharge As Decimal, ByVal IsTaxExempt As Boolean, ByVal TaxCategoryID As Integer, ByVal ManageInventory As Integer, ByVal StockQuantity As Integer, ByVal MinStockQuantity As Integer, ByVal LowStockActivityID As Integer, ByVal NotifyAdminForQuantityBelow As Integer, ByVal OrderMinimumQuantity As Integer, ByVal OrderMaximumQuantity As Integer, ByVal WarehouseID As Integer, ByVal DisableBuyButton As Boolean, ByVal Price As Decimal, ByVal OldPrice As Decimal, ByVal Weight As Decimal, ByVal Length As Decimal, ByVal Width As Decimal, ByVal Height As Decimal, ByVal PictureID As Integer, ByVal AvailableStartDateTime As Global.System.Nullable(Of Date), ByVal AvailableEndDateTime As Global.System.Nullable(Of Date), ByVal Published As Boolean, ByVal Deleted As Boolean, ByVal DisplayOrder As Integer, ByVal CreatedOn As Date, ByVal UpdatedOn As Date, ByVal IsGiftCard As Boolean, ByVal DownloadExpirationDays As Global.System.Nullable(Of Integer), ByVal DownloadActivationType As Integer, ByVal HasUserAgreement As Boolean, ByVal UserAgreementText As String, ByVal IsRecurring As Boolean, ByVal CycleLength As Integer, ByVal CyclePeriod As Integer, ByVal TotalCycles As Integer, ByVal DisplayStockAvailability As Boolean, ByVal ProductCost As Decimal, ByVal CustomerEntersPrice As Boolean, ByVal MinimumCustomerEnteredPrice As Decimal, ByVal MaximumCustomerEnteredPrice As Decimal, ByVal GiftCardType As Integer, ByVal DisplayStockQuantity As Boolean, ByVal Backorders As Integer, ByVal CallForPrice As Boolean, ByVal Original_ProductVariantId As Integer, ByVal Original_ProductID As Integer, ByVal Original_Name As String, ByVal Original_SKU As String, ByVal Original_Description As String, ByVal Original_AdminComment As String, ByVal Original_ManufacturerPartNumber As String, ByVal Original_IsDownload As Boolean, ByVal Original_DownloadID As Integer, ByVal Original_UnlimitedDownloads As Boolean, ByVal Original_MaxNumberOfDownloads As Integer, ByVal Original_HasSampleDownload As Boolean, ByVal Original_SampleDownloadID As Integer, ByVal Original_IsShipEnabled As Boolean, ByVal Original_IsFreeShipping As Boolean, ByVal Original_AdditionalShippingCharge As Decimal, ByVal Original_IsTaxExempt As Boolean, ByVal Original_TaxCategoryID As Integer, ByVal Original_ManageInventory As Integer, ByVal Original_StockQuantity As Integer, ByVal Original_MinStockQuantity As Integer, ByVal Original_LowStockActivityID As Integer, ByVal Original_NotifyAdminForQuantityBelow As Integer, ByVal Original_OrderMinimumQuantity As Integer, ByVal Original_OrderMaximumQuantity As Integer, ByVal Original_WarehouseID As Integer, ByVal Original_DisableBuyButton As Boolean, ByVal Original_Price As Decimal, ByVal Original_OldPrice As Decimal, ByVal Original_Weight As Decimal, ByVal Original_Length As Decimal, ByVal Original_Width As Decimal, ByVal Original_Height As Decimal, ByVal Original_PictureID As Integer, ByVal Original_AvailableStartDateTime As Global.System.Nullable(Of Date), ByVal Original_AvailableEndDateTime As Global.System.Nullable(Of Date), ByVal Original_Published As Boolean, ByVal Original_Deleted As Boolean, ByVal Original_DisplayOrder As Integer, ByVal Original_CreatedOn As Date, ByVal Original_UpdatedOn As Date, ByVal Original_IsGiftCard As Boolean, ByVal Original_DownloadExpirationDays As Global.System.Nullable(Of Integer), ByVal Original_DownloadActivationType As Integer, ByVal Original_HasUserAgreement As Boolean, ByVal Original_IsRecurring As Boolean, ByVal Original_CycleLength As Integer, ByVal Original_CyclePeriod As Integer, ByVal Original_TotalCycles As Integer, ByVal Original_DisplayStockAvailability As Boolean, ByVal Original_ProductCost As Decimal, ByVal Original_CustomerEntersPrice As Boolean, ByVal Original_MinimumCustomerEnteredPrice As Decimal, ByVal Original_MaximumCustomerEnteredPrice As Decimal, ByVal Original_GiftCardType As Integer, ByVal Original_DisplayStockQuantity As Boolean, ByVal Original_Backorders As Integer, ByVal Original_CallForPrice As Boolean) As Integer
            Return Me.Update(ProductID, Name, SKU, Description, AdminComment, ManufacturerPartNumber, IsDownload, DownloadID, UnlimitedDownloads, MaxNumberOfDownloads, HasSampleDownload, SampleDownloadID, IsShipEnabled, IsFreeShipping, AdditionalShippingCharge, IsTaxExempt, TaxCategoryID, ManageInventory, StockQuantity, MinStockQuantity, LowStockActivityID, NotifyAdminForQuantityBelow, OrderMinimumQuantity, OrderMaximumQuantity, WarehouseID, DisableBuyButton, Price, OldPrice, Weight, Length, Width, Height, PictureID, AvailableStartDateTime, AvailableEndDateTime, Published, Deleted, DisplayOrder, CreatedOn, UpdatedOn, IsGiftCard, DownloadExpirationDays, DownloadActivationType, HasUserAgreement, UserAgreementText, IsRecurring, CycleLength, CyclePeriod, TotalCycles, DisplayStockAvailability, ProductCost, CustomerEntersPrice, MinimumCustomerEnteredPrice, MaximumCustomerEnteredPrice, GiftCardType, DisplayStockQuantity, Backorders, CallForPrice, Original_ProductVariantId, Original_ProductID, Original_Name, Original_SKU, Original_Description, Original_AdminComment, Original_ManufacturerPartNumber, Original_IsDownload, Original_DownloadID, Original_UnlimitedDownloads, Original_MaxNumberOfDownloads, Original_HasSampleDownload, Original_SampleDownloadID, Original_IsShipEnabled, Original_IsFreeShipping, Original_AdditionalShippingCharge, Original_IsTaxExempt, Original_TaxCategoryID, Original_ManageInventory, Original_StockQuantity, Original_MinStockQuantity, Original_LowStockActivityID, Original_NotifyAdminForQuantityBelow, Original_OrderMinimumQuantity, Original_OrderMaximumQuantity, Original_WarehouseID, Original_DisableBuyButton, Original_Price, Original_OldPrice, Original_Weight, Original_Length, Original_Width, Original_Height, Original_PictureID, Original_AvailableStartDateTime, Original_AvailableEndDateTime, Original_Published, Original_Deleted, Original_DisplayOrder, Original_CreatedOn, Original_UpdatedOn, Original_IsGiftCard, Original_DownloadExpirationDays, Original_DownloadActivationType, Original_HasUserAgreement, Original_IsRecurring, Original_CycleLength, Original_CyclePeriod, Original_TotalCycles, Original_DisplayStockAvailability, Original_ProductCost, Original_CustomerEntersPrice, Original_MinimumCustomerEnteredPrice, Original_MaximumCustomerEnteredPrice, Original_GiftCardType, Original_DisplayStockQuantity, Original_Backorders, Original_CallForPrice, Original_ProductVariantId)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overridable Overloads Function DeleteAll() As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(1)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overridable Overloads Function DeleteAllImageMaps() As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(2)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overridable Overloads Function DeleteQuery(ByVal Original_ProductVariantId As Integer) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(3)
            command.Parameters(0).Value = CType(Original_ProductVariantId,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function InsertQuery(ByVal ProductID As Integer, ByVal Name As String, ByVal SKU As String, ByVal Description As String, ByVal AdminComment As String, ByVal ManufacturerPartNumber As String, ByVal IsDownload As Boolean, ByVal DownloadID As Integer, ByVal UnlimitedDownloads As Boolean, ByVal MaxNumberOfDownloads As Integer, ByVal HasSampleDownload As Boolean, ByVal SampleDownloadID As Integer, ByVal IsShipEnabled As Boolean, ByVal IsFreeShipping As Boolean, ByVal AdditionalShippingCharge As Decimal, ByVal IsTaxExempt As Boolean, ByVal TaxCategoryID As Integer, ByVal ManageInventory As Boolean, ByVal StockQuantity As Integer, ByVal MinStockQuantity As Integer, ByVal LowStockActivityID As Integer, ByVal NotifyAdminForQuantityBelow As Integer, ByVal OrderMinimumQuantity As Integer, ByVal OrderMaximumQuantity As Integer, ByVal WarehouseID As Integer, ByVal DisableBuyButton As Boolean, ByVal Price As Decimal, ByVal OldPrice As Decimal, ByVal Weight As Double, ByVal Length As Decimal, ByVal Width As Decimal, ByVal Height As Decimal, ByVal PictureID As Integer, ByVal AvailableStartDateTime As Global.System.Nullable(Of Date), ByVal AvailableEndDateTime As Global.System.Nullable(Of Date), ByVal Published As Boolean, ByVal Deleted As Boolean, ByVal DisplayOrder As Integer, ByVal CreatedOn As Date, ByVal UpdatedOn As Date, ByVal IsGiftCard As Boolean, ByVal DownloadExpirationDays As Global.System.Nullable(Of Integer), ByVal DownloadActivationType As Integer, ByVal HasUserAgreement As Boolean, ByVal UserAgreementText As String, ByVal IsRecurring As Boolean, ByVal CycleLength As Integer, ByVal CyclePeriod As Integer, ByVal TotalCycles As Integer, ByVal DisplayStockAvailability As Boolean, ByVal ProductCost As Decimal, ByVal CustomerEntersPrice As Boolean, ByVal MinimumCustomerEnteredPrice As Decimal, ByVal MaximumCustomerEnteredPrice As Decimal) As Object
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(8)
            command.Parameters(0).Value = CType(ProductID,Integer)
            If (Name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Name")
            Else
                command.Parameters(1).Value = CType(Name,String)
            End If
            If (SKU Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SKU")
            Else
                command.Parameters(2).Value = CType(SKU,String)
            End If
            If (Description Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Description")
            Else
                command.Parameters(3).Value = CType(Description,String)
            End If
            If (AdminComment Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AdminComment")
            Else
                command.Parameters(4).Value = CType(AdminComment,String)
            End If
            If (ManufacturerPartNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ManufacturerPartNumber")
            Else
                command.Parameters(5).Value = CType(ManufacturerPartNumber,String)
            End If
            command.Parameters(6).Value = CType(IsDownload,Boolean)
            command.Parameters(7).Value = CType(DownloadID,Integer)
            command.Parameters(8).Value = CType(UnlimitedDownloads,Boolean)
            command.Parameters(9).Value = CType(MaxNumberOfDownloads,Integer)
            command.Parameters(10).Value = CType(HasSampleDownload,Boolean)
            command.Parameters(11).Value = CType(SampleDownloadID,Integer)
            command.Parameters(12).Value = CType(IsShipEnabled,Boolean)
            command.Parameters(13).Value = CType(IsFreeShipping,Boolean)
            command.Parameters(14).Value = CType(AdditionalShippingCharge,Decimal)
            command.Parameters(15).Value = CType(IsTaxExempt,Boolean)
            command.Parameters(16).Value = CType(TaxCategoryID,Integer)
            command.Parameters(17).Value = CType(ManageInventory,Boolean)
            command.Parameters(18).Value = CType(StockQuantity,Integer)
            command.Parameters(19).Value = CType(MinStockQuantity,Integer)
            command.Parameters(20).Value = CType(LowStockActivityID,Integer)
            command.Parameters(21).Value = CType(NotifyAdminForQuantityBelow,Integer)
            command.Parameters(22).Value = CType(OrderMinimumQuantity,Integer)
            command.Parameters(23).Value = CType(OrderMaximumQuantity,Integer)
            command.Parameters(24).Value = CType(WarehouseID,Integer)
            command.Parameters(25).Value = CType(DisableBuyButton,Boolean)
            command.Parameters(26).Value = CType(Price,Decimal)
            command.Parameters(27).Value = CType(OldPrice,Decimal)
            command.Parameters(28).Value = CType(Weight,Double)
            command.Parameters(29).Value = CType(Length,Decimal)
            command.Parameters(30).Value = CType(Width,Decimal)
            command.Parameters(31).Value = CType(Height,Decimal)
            command.Parameters(32).Value = CType(PictureID,Integer)
            If (AvailableStartDateTime.HasValue = true) Then
                command.Parameters(33).Value = CType(AvailableStartDateTime.Value,Date)
            Else
                command.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (AvailableEndDateTime.HasValue = true) Then
                command.Parameters(34).Value = CType(AvailableEndDateTime.Value,Date)
            Else
                command.Parameters(34).Value = Global.System.DBNull.Value
            End If
            command.Parameters(35).Value = CType(Published,Boolean)
            command.Parameters(36).Value = CType(Deleted,Boolean)
            command.Parameters(37).Value = CType(DisplayOrder,Integer)
            command.Parameters(38).Value = CType(CreatedOn,Date)
            command.Parameters(39).Value = CType(UpdatedOn,Date)
            command.Parameters(40).Value = CType(IsGiftCard,Boolean)
            If (DownloadExpirationDays.HasValue = true) Then
                command.Parameters(41).Value = CType(DownloadExpirationDays.Value,Integer)
            Else
                command.Parameters(41).Value = Global.System.DBNull.Value
            End If
            command.Parameters(42).Value = CType(DownloadActivationType,Integer)
            command.Parameters(43).Value = CType(HasUserAgreement,Boolean)
            If (UserAgreementText Is Nothing) Then
                Throw New Global.System.ArgumentNullException("UserAgreementText")
            Else
                command.Parameters(44).Value = CType(UserAgreementText,String)
            End If
            command.Parameters(45).Value = CType(IsRecurring,Boolean)
            command.Parameters(46).Value = CType(CycleLength,Integer)
            command.Parameters(47).Value = CType(CyclePeriod,Integer)
            command.Parameters(48).Value = CType(TotalCycles,Integer)
            command.Parameters(49).Value = CType(DisplayStockAvailability,Boolean)
            command.Parameters(50).Value = CType(ProductCost,Decimal)
            command.Parameters(51).Value = CType(CustomerEntersPrice,Boolean)
            command.Parameters(52).Value = CType(MinimumCustomerEnteredPrice,Decimal)
            command.Parameters(53).Value = CType(MaximumCustomerEnteredPrice,Decimal)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue,Object)
            End If
        End Function
        
    End Class
    
End Namespace
