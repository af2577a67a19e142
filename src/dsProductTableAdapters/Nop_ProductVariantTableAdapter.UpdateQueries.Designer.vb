Namespace dsProductTableAdapters
    
    Partial Public Class Nop_ProductVariantTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function UpdateImage(ByVal PictureID As Integer, ByVal Original_ProductVariantId As Integer) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(9)
            command.Parameters(0).Value = CType(PictureID,Integer)
            command.Parameters(1).Value = CType(Original_ProductVariantId,Integer)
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
        
        <Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Function UpdateQuery( _
                    ByVal ProductID As Integer,  _
                    ByVal SKU As String,  _
                    ByVal ManufacturerPartNumber As String,  _
                    ByVal IsShipEnabled As Boolean,  _
                    ByVal IsFreeShipping As Boolean,  _
                    ByVal AdditionalShippingCharge As Decimal,  _
                    ByVal IsTaxExempt As Boolean,  _
                    ByVal TaxCategoryID As Integer,  _
                    ByVal ManageInventory As Integer,  _
                    ByVal StockQuantity As Integer,  _
                    ByVal MinStockQuantity As Integer,  _
                    ByVal LowStockActivityID As Integer,  _
                    ByVal NotifyAdminForQuantityBelow As Integer,  _
                    ByVal OrderMinimumQuantity As Integer,  _
                    ByVal OrderMaximumQuantity As Integer,  _
                    ByVal DisableBuyButton As Boolean,  _
                    ByVal Price As Decimal,  _
                    ByVal OldPrice As Decimal,  _
                    ByVal Weight As Decimal,  _
                    ByVal Length As Decimal,  _
                    ByVal Width As Decimal,  _
                    ByVal Height As Decimal,  _
                    ByVal Published As Boolean,  _
                    ByVal UpdatedOn As Date,  _
                    ByVal name As String,  _
                    ByVal Description As String,  _
                    ByVal WarehouseID As Integer,  _
                    ByVal AvailableStartDate As Global.System.Nullable(Of Date),  _
                    ByVal AvailableEndDate As Global.System.Nullable(Of Date),  _
                    ByVal Deleted As Boolean,  _
                    ByVal DisplayOrder As Integer,  _
                    ByVal IsGiftCard As Boolean,  _
                    ByVal IsDownload As Boolean,  _
                    ByVal DownloadID As Integer,  _
                    ByVal UnlimitedDownloads As Boolean,  _
                    ByVal MaxNumberofDownloads As Integer,  _
                    ByVal DownloadExpirationDays As Global.System.Nullable(Of Integer),  _
                    ByVal DownloadActivationType As Integer,  _
                    ByVal HasSampleDownload As Boolean,  _
                    ByVal SampleDownloadID As Integer,  _
                    ByVal HasUserAgreement As Boolean,  _
                    ByVal UserAgreementText As String,  _
                    ByVal IsRecurring As Boolean,  _
                    ByVal CycleLength As Integer,  _
                    ByVal CyclePeriod As Integer,  _
                    ByVal TotalCycles As Integer,  _
                    ByVal DisplayStockAvailability As Boolean,  _
                    ByVal ProductCost As Decimal,  _
                    ByVal CustomerEntersPrice As Boolean,  _
                    ByVal MinimumCustomerEnteredPrice As Decimal,  _
                    ByVal MaximumCustomerEnteredPrice As Decimal,  _
                    ByVal GiftCardType As Integer,  _
                    ByVal DisplayStockQuantity As Boolean,  _
                    ByVal Backorders As Integer,  _
                    ByVal CallForPrice As Boolean,  _
                    ByVal productvariantid As Integer) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(10)
            command.Parameters(0).Value = CType(ProductID,Integer)
            If (SKU Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SKU")
            Else
                command.Parameters(1).Value = CType(SKU,String)
            End If
            If (ManufacturerPartNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ManufacturerPartNumber")
            Else
                command.Parameters(2).Value = CType(ManufacturerPartNumber,String)
            End If
            command.Parameters(3).Value = CType(IsShipEnabled,Boolean)
            command.Parameters(4).Value = CType(IsFreeShipping,Boolean)
            command.Parameters(5).Value = CType(AdditionalShippingCharge,Decimal)
            command.Parameters(6).Value = CType(IsTaxExempt,Boolean)
            command.Parameters(7).Value = CType(TaxCategoryID,Integer)
            command.Parameters(8).Value = CType(ManageInventory,Integer)
            command.Parameters(9).Value = CType(StockQuantity,Integer)
            command.Parameters(10).Value = CType(MinStockQuantity,Integer)
            command.Parameters(11).Value = CType(LowStockActivityID,Integer)
            command.Parameters(12).Value = CType(NotifyAdminForQuantityBelow,Integer)
            command.Parameters(13).Value = CType(OrderMinimumQuantity,Integer)
            command.Parameters(14).Value = CType(OrderMaximumQuantity,Integer)
            command.Parameters(15).Value = CType(DisableBuyButton,Boolean)
            command.Parameters(16).Value = CType(Price,Decimal)
            command.Parameters(17).Value = CType(OldPrice,Decimal)
            command.Parameters(18).Value = CType(Weight,Decimal)
            command.Parameters(19).Value = CType(Length,Decimal)
            command.Parameters(20).Value = CType(Width,Decimal)
            command.Parameters(21).Value = CType(Height,Decimal)
            command.Parameters(22).Value = CType(Published,Boolean)
            command.Parameters(23).Value = CType(UpdatedOn,Date)
            If (name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("name")
            Else
                command.Parameters(24).Value = CType(name,String)
            End If
            If (Description Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Description")
            Else
                command.Parameters(25).Value = CType(Description,String)
            End If
            command.Parameters(26).Value = CType(WarehouseID,Integer)
            If (AvailableStartDate.HasValue = true) Then
                command.Parameters(27).Value = CType(AvailableStartDate.Value,Date)
            Else
                command.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (AvailableEndDate.HasValue = true) Then
                command.Parameters(28).Value = CType(AvailableEndDate.Value,Date)
            Else
                command.Parameters(28).Value = Global.System.DBNull.Value
            End If
            command.Parameters(29).Value = CType(Deleted,Boolean)
            command.Parameters(30).Value = CType(DisplayOrder,Integer)
            command.Parameters(31).Value = CType(IsGiftCard,Boolean)
            command.Parameters(32).Value = CType(IsDownload,Boolean)
            command.Parameters(33).Value = CType(DownloadID,Integer)
            command.Parameters(34).Value = CType(UnlimitedDownloads,Boolean)
            command.Parameters(35).Value = CType(MaxNumberofDownloads,Integer)
            If (DownloadExpirationDays.HasValue = true) Then
                command.Parameters(36).Value = CType(DownloadExpirationDays.Value,Integer)
            Else
                command.Parameters(36).Value = Global.System.DBNull.Value
            End If
            command.Parameters(37).Value = CType(DownloadActivationType,Integer)
            command.Parameters(38).Value = CType(HasSampleDownload,Boolean)
            command.Parameters(39).Value = CType(SampleDownloadID,Integer)
            command.Parameters(40).Value = CType(HasUserAgreement,Boolean)
            If (UserAgreementText Is Nothing) Then
                Throw New Global.System.ArgumentNullException("UserAgreementText")
            Else
                command.Parameters(41).Value = CType(UserAgreementText,String)
            End If
            command.Parameters(42).Value = CType(IsRecurring,Boolean)
            command.Parameters(43).Value = CType(CycleLength,Integer)
            command.Parameters(44).Value = CType(CyclePeriod,Integer)
            command.Parameters(45).Value = CType(TotalCycles,Integer)
            command.Parameters(46).Value = CType(DisplayStockAvailability,Boolean)
            command.Parameters(47).Value = CType(ProductCost,Decimal)
            command.Parameters(48).Value = CType(CustomerEntersPrice,Boolean)
            command.Parameters(49).Value = CType(MinimumCustomerEnteredPrice,Decimal)
            command.Parameters(50).Value = CType(MaximumCustomerEnteredPrice,Decimal)
            command.Parameters(51).Value = CType(GiftCardType,Integer)
            command.Parameters(52).Value = CType(DisplayStockQuantity,Boolean)
            command.Parameters(53).Value = CType(Backorders,Integer)
            command.Parameters(54).Value = CType(CallForPrice,Boolean)
            command.Parameters(55).Value = CType(productvariantid,Integer)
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
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Function UpdateQueryForImports( _
                    ByVal ProductID As Integer,  _
                    ByVal SKU As String,  _
                    ByVal ManufacturerPartNumber As String,  _
                    ByVal IsShipEnabled As Boolean,  _
                    ByVal IsFreeShipping As Boolean,  _
                    ByVal AdditionalShippingCharge As Decimal,  _
                    ByVal IsTaxExempt As Boolean,  _
                    ByVal TaxCategoryID As Integer,  _
                    ByVal ManageInventory As Integer,  _
                    ByVal StockQuantity As Integer,  _
                    ByVal MinStockQuantity As Integer,  _
                    ByVal LowStockActivityID As Integer,  _
                    ByVal NotifyAdminForQuantityBelow As Integer,  _
                    ByVal OrderMinimumQuantity As Integer,  _
                    ByVal OrderMaximumQuantity As Integer,  _
                    ByVal DisableBuyButton As Boolean,  _
                    ByVal Price As Decimal,  _
                    ByVal OldPrice As Decimal,  _
                    ByVal Weight As Decimal,  _
                    ByVal Length As Decimal,  _
                    ByVal Width As Decimal,  _
                    ByVal Height As Decimal,  _
                    ByVal Published As Boolean,  _
                    ByVal UpdatedOn As Date,  _
                    ByVal IsGiftCard As Boolean,  _
                    ByVal DownloadActivationType As Integer,  _
                    ByVal HasUserAgreement As Boolean,  _
                    ByVal UserAgreementtext As String,  _
                    ByVal IsRecurring As Boolean,  _
                    ByVal CycleLength As Integer,  _
                    ByVal CyclePeriod As Integer,  _
                    ByVal TotalCycles As Integer,  _
                    ByVal DisplayStockAvailability As Boolean,  _
                    ByVal ProductCost As Decimal,  _
                    ByVal CustomerEntersPrice As Boolean,  _
                    ByVal MinimumCustomerEnteredPrice As Decimal,  _
                    ByVal MaximumCustomerEnteredPrice As Decimal,  _
                    ByVal GiftCardType As Integer,  _
                    ByVal DisplayStockQuantity As Boolean,  _
                    ByVal Backorders As Integer,  _
                    ByVal CallForPrice As Boolean,  _
                    ByVal productvariantid As Integer) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(11)
            command.Parameters(0).Value = CType(ProductID,Integer)
            If (SKU Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SKU")
            Else
                command.Parameters(1).Value = CType(SKU,String)
            End If
            If (ManufacturerPartNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ManufacturerPartNumber")
            Else
                command.Parameters(2).Value = CType(ManufacturerPartNumber,String)
            End If
            command.Parameters(3).Value = CType(IsShipEnabled,Boolean)
            command.Parameters(4).Value = CType(IsFreeShipping,Boolean)
            command.Parameters(5).Value = CType(AdditionalShippingCharge,Decimal)
            command.Parameters(6).Value = CType(IsTaxExempt,Boolean)
            command.Parameters(7).Value = CType(TaxCategoryID,Integer)
            command.Parameters(8).Value = CType(ManageInventory,Integer)
            command.Parameters(9).Value = CType(StockQuantity,Integer)
            command.Parameters(10).Value = CType(MinStockQuantity,Integer)
            command.Parameters(11).Value = CType(LowStockActivityID,Integer)
            command.Parameters(12).Value = CType(NotifyAdminForQuantityBelow,Integer)
            command.Parameters(13).Value = CType(OrderMinimumQuantity,Integer)
            command.Parameters(14).Value = CType(OrderMaximumQuantity,Integer)
            command.Parameters(15).Value = CType(DisableBuyButton,Boolean)
            command.Parameters(16).Value = CType(Price,Decimal)
            command.Parameters(17).Value = CType(OldPrice,Decimal)
            command.Parameters(18).Value = CType(Weight,Decimal)
            command.Parameters(19).Value = CType(Length,Decimal)
            command.Parameters(20).Value = CType(Width,Decimal)
            command.Parameters(21).Value = CType(Height,Decimal)
            command.Parameters(22).Value = CType(Published,Boolean)
            command.Parameters(23).Value = CType(UpdatedOn,Date)
            command.Parameters(24).Value = CType(IsGiftCard,Boolean)
            command.Parameters(25).Value = CType(DownloadActivationType,Integer)
            command.Parameters(26).Value = CType(HasUserAgreement,Boolean)
            If (UserAgreementtext Is Nothing) Then
                Throw New Global.System.ArgumentNullException("UserAgreementtext")
            Else
                command.Parameters(27).Value = CType(UserAgreementtext,String)
            End If
            command.Parameters(28).Value = CType(IsRecurring,Boolean)
            command.Parameters(29).Value = CType(CycleLength,Integer)
            command.Parameters(30).Value = CType(CyclePeriod,Integer)
            command.Parameters(31).Value = CType(TotalCycles,Integer)
            command.Parameters(32).Value = CType(DisplayStockAvailability,Boolean)
            command.Parameters(33).Value = CType(ProductCost,Decimal)
            command.Parameters(34).Value = CType(CustomerEntersPrice,Boolean)
            command.Parameters(35).Value = CType(MinimumCustomerEnteredPrice,Decimal)
            command.Parameters(36).Value = CType(MaximumCustomerEnteredPrice,Decimal)
            command.Parameters(37).Value = CType(GiftCardType,Integer)
            command.Parameters(38).Value = CType(DisplayStockQuantity,Boolean)
            command.Parameters(39).Value = CType(Backorders,Integer)
            command.Parameters(40).Value = CType(CallForPrice,Boolean)
            command.Parameters(41).Value = CType(productvariantid,Integer)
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
    End Class
    
End Namespace
