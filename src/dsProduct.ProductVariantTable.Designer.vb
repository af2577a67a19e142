Option Strict Off
Option Explicit On

Partial Public Class dsProduct
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Nop_ProductVariantDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnProductVariantId As Global.System.Data.DataColumn
        
        Private columnProductID As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnSKU As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnAdminComment As Global.System.Data.DataColumn
        
        Private columnManufacturerPartNumber As Global.System.Data.DataColumn
        
        Private columnIsDownload As Global.System.Data.DataColumn
        
        Private columnDownloadID As Global.System.Data.DataColumn
        
        Private columnUnlimitedDownloads As Global.System.Data.DataColumn
        
        Private columnMaxNumberOfDownloads As Global.System.Data.DataColumn
        
        Private columnHasSampleDownload As Global.System.Data.DataColumn
        
        Private columnSampleDownloadID As Global.System.Data.DataColumn
        
        Private columnIsShipEnabled As Global.System.Data.DataColumn
        
        Private columnIsFreeShipping As Global.System.Data.DataColumn
        
        Private columnAdditionalShippingCharge As Global.System.Data.DataColumn
        
        Private columnIsTaxExempt As Global.System.Data.DataColumn
        
        Private columnTaxCategoryID As Global.System.Data.DataColumn
        
        Private columnManageInventory As Global.System.Data.DataColumn
        
        Private columnStockQuantity As Global.System.Data.DataColumn
        
        Private columnMinStockQuantity As Global.System.Data.DataColumn
        
        Private columnLowStockActivityID As Global.System.Data.DataColumn
        
        Private columnNotifyAdminForQuantityBelow As Global.System.Data.DataColumn
        
        Private columnOrderMinimumQuantity As Global.System.Data.DataColumn
        
        Private columnOrderMaximumQuantity As Global.System.Data.DataColumn
        
        Private columnWarehouseID As Global.System.Data.DataColumn
        
        Private columnDisableBuyButton As Global.System.Data.DataColumn
        
        Private columnLength As Global.System.Data.DataColumn
        
        Private columnWidth As Global.System.Data.DataColumn
        
        Private columnHeight As Global.System.Data.DataColumn
        
        Private columnPictureID As Global.System.Data.DataColumn
        
        Private columnAvailableStartDateTime As Global.System.Data.DataColumn
        
        Private columnAvailableEndDateTime As Global.System.Data.DataColumn
        
        Private columnPublished As Global.System.Data.DataColumn
        
        Private columnDeleted As Global.System.Data.DataColumn
        
        Private columnDisplayOrder As Global.System.Data.DataColumn
        
        Private columnCreatedOn As Global.System.Data.DataColumn
        
        Private columnUpdatedOn As Global.System.Data.DataColumn
        
        Private columnIsGiftCard As Global.System.Data.DataColumn
        
        Private columnDownloadExpirationDays As Global.System.Data.DataColumn
        
        Private columnDownloadActivationType As Global.System.Data.DataColumn
        
        Private columnHasUserAgreement As Global.System.Data.DataColumn
        
        Private columnUserAgreementText As Global.System.Data.DataColumn
        
        Private columnIsRecurring As Global.System.Data.DataColumn
        
        Private columnCycleLength As Global.System.Data.DataColumn
        
        Private columnCyclePeriod As Global.System.Data.DataColumn
        
        Private columnTotalCycles As Global.System.Data.DataColumn
        
        Private columnDisplayStockAvailability As Global.System.Data.DataColumn
        
        Private columnProductCost As Global.System.Data.DataColumn
        
        Private columnCustomerEntersPrice As Global.System.Data.DataColumn
        
        Private columnMinimumCustomerEnteredPrice As Global.System.Data.DataColumn
        
        Private columnMaximumCustomerEnteredPrice As Global.System.Data.DataColumn
        
        Private columnPrice As Global.System.Data.DataColumn
        
        Private columnOldPrice As Global.System.Data.DataColumn
        
        Private columnWeight As Global.System.Data.DataColumn
        
        Private columnGiftCardType As Global.System.Data.DataColumn
        
        Private columnDisplayStockQuantity As Global.System.Data.DataColumn
        
        Private columnBackorders As Global.System.Data.DataColumn
        
        Private columnCallForPrice As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Nop_ProductVariant"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProductVariantIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProductVariantId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProductIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProductID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SKUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSKU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AdminCommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdminComment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ManufacturerPartNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnManufacturerPartNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsDownloadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsDownload
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DownloadIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDownloadID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UnlimitedDownloadsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnlimitedDownloads
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MaxNumberOfDownloadsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxNumberOfDownloads
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HasSampleDownloadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHasSampleDownload
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SampleDownloadIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSampleDownloadID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsShipEnabledColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsShipEnabled
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsFreeShippingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsFreeShipping
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AdditionalShippingChargeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdditionalShippingCharge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsTaxExemptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsTaxExempt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TaxCategoryIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxCategoryID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ManageInventoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnManageInventory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StockQuantityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockQuantity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MinStockQuantityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinStockQuantity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LowStockActivityIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLowStockActivityID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NotifyAdminForQuantityBelowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotifyAdminForQuantityBelow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OrderMinimumQuantityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrderMinimumQuantity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OrderMaximumQuantityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrderMaximumQuantity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WarehouseIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWarehouseID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DisableBuyButtonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisableBuyButton
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LengthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLength
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WidthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWidth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HeightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHeight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PictureIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPictureID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AvailableStartDateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAvailableStartDateTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AvailableEndDateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAvailableEndDateTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PublishedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPublished
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DeletedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeleted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DisplayOrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisplayOrder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CreatedOnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreatedOn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UpdatedOnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpdatedOn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsGiftCardColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsGiftCard
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DownloadExpirationDaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDownloadExpirationDays
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DownloadActivationTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDownloadActivationType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HasUserAgreementColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHasUserAgreement
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserAgreementTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserAgreementText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsRecurringColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsRecurring
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CycleLengthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCycleLength
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CyclePeriodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCyclePeriod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotalCyclesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalCycles
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DisplayStockAvailabilityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisplayStockAvailability
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProductCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProductCost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CustomerEntersPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomerEntersPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MinimumCustomerEnteredPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinimumCustomerEnteredPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MaximumCustomerEnteredPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaximumCustomerEnteredPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OldPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOldPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WeightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GiftCardTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGiftCardType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DisplayStockQuantityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisplayStockQuantity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BackordersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBackorders
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CallForPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCallForPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Nop_ProductVariantRow
            Get
                Return CType(Me.Rows(index),Nop_ProductVariantRow)
            End Get
        End Property
        
        Public Event Nop_ProductVariantRowChanging As Nop_ProductVariantRowChangeEventHandler
        
        Public Event Nop_ProductVariantRowChanged As Nop_ProductVariantRowChangeEventHandler
        
        Public Event Nop_ProductVariantRowDeleting As Nop_ProductVariantRowChangeEventHandler
        
        Public Event Nop_ProductVariantRowDeleted As Nop_ProductVariantRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddNop_ProductVariantRow(ByVal row As Nop_ProductVariantRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddNop_ProductVariantRow( _
                    ByVal parentNop_ProductRowByFK_Nop_ProductVariant_Nop_Product1 As Nop_ProductRow,  _
                    ByVal Name As String,  _
                    ByVal SKU As String,  _
                    ByVal Description As String,  _
                    ByVal AdminComment As String,  _
                    ByVal ManufacturerPartNumber As String,  _
                    ByVal IsDownload As Boolean,  _
                    ByVal DownloadID As Integer,  _
                    ByVal UnlimitedDownloads As Boolean,  _
                    ByVal MaxNumberOfDownloads As Integer,  _
                    ByVal HasSampleDownload As Boolean,  _
                    ByVal SampleDownloadID As Integer,  _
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
                    ByVal WarehouseID As Integer,  _
                    ByVal DisableBuyButton As Boolean,  _
                    ByVal Length As Decimal,  _
                    ByVal Width As Decimal,  _
                    ByVal Height As Decimal,  _
                    ByVal PictureID As Integer,  _
                    ByVal AvailableStartDateTime As Date,  _
                    ByVal AvailableEndDateTime As Date,  _
                    ByVal Published As Boolean,  _
                    ByVal Deleted As Boolean,  _
                    ByVal DisplayOrder As Integer,  _
                    ByVal CreatedOn As Date,  _
                    ByVal UpdatedOn As Date,  _
                    ByVal IsGiftCard As Boolean,  _
                    ByVal DownloadExpirationDays As Integer,  _
                    ByVal DownloadActivationType As Integer,  _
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
                    ByVal Price As Decimal,  _
                    ByVal OldPrice As Decimal,  _
                    ByVal Weight As Decimal,  _
                    ByVal GiftCardType As Integer,  _
                    ByVal DisplayStockQuantity As Boolean,  _
                    ByVal Backorders As Integer,  _
                    ByVal CallForPrice As Boolean) As Nop_ProductVariantRow
            Dim rowNop_ProductVariantRow As Nop_ProductVariantRow = CType(Me.NewRow,Nop_ProductVariantRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Name, SKU, Description, AdminComment, ManufacturerPartNumber, IsDownload, DownloadID, UnlimitedDownloads, MaxNumberOfDownloads, HasSampleDownload, SampleDownloadID, IsShipEnabled, IsFreeShipping, AdditionalShippingCharge, IsTaxExempt, TaxCategoryID, ManageInventory, StockQuantity, MinStockQuantity, LowStockActivityID, NotifyAdminForQuantityBelow, OrderMinimumQuantity, OrderMaximumQuantity, WarehouseID, DisableBuyButton, Length, Width, Height, PictureID, AvailableStartDateTime, AvailableEndDateTime, Published, Deleted, DisplayOrder, CreatedOn, UpdatedOn, IsGiftCard, DownloadExpirationDays, DownloadActivationType, HasUserAgreement, UserAgreementText, IsRecurring, CycleLength, CyclePeriod, TotalCycles, DisplayStockAvailability, ProductCost, CustomerEntersPrice, MinimumCustomerEnteredPrice, MaximumCustomerEnteredPrice, Price, OldPrice, Weight, GiftCardType, DisplayStockQuantity, Backorders, CallForPrice}
            If (Not (parentNop_ProductRowByFK_Nop_ProductVariant_Nop_Product1) Is Nothing) Then
                columnValuesArray(1) = parentNop_ProductRowByFK_Nop_ProductVariant_Nop_Product1(0)
            End If
            rowNop_ProductVariantRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowNop_ProductVariantRow)
            Return rowNop_ProductVariantRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByProductVariantId(ByVal ProductVariantId As Integer) As Nop_ProductVariantRow
            Return CType(Me.Rows.Find(New Object() {ProductVariantId}),Nop_ProductVariantRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Nop_ProductVariantDataTable = CType(MyBase.Clone,Nop_ProductVariantDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Nop_ProductVariantDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnProductVariantId = MyBase.Columns("ProductVariantId")
            Me.columnProductID = MyBase.Columns("ProductID")
            Me.columnName = MyBase.Columns("Name")
            Me.columnSKU = MyBase.Columns("SKU")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnAdminComment = MyBase.Columns("AdminComment")
            Me.columnManufacturerPartNumber = MyBase.Columns("ManufacturerPartNumber")
            Me.columnIsDownload = MyBase.Columns("IsDownload")
            Me.columnDownloadID = MyBase.Columns("DownloadID")
            Me.columnUnlimitedDownloads = MyBase.Columns("UnlimitedDownloads")
            Me.columnMaxNumberOfDownloads = MyBase.Columns("MaxNumberOfDownloads")
            Me.columnHasSampleDownload = MyBase.Columns("HasSampleDownload")
            Me.columnSampleDownloadID = MyBase.Columns("SampleDownloadID")
            Me.columnIsShipEnabled = MyBase.Columns("IsShipEnabled")
            Me.columnIsFreeShipping = MyBase.Columns("IsFreeShipping")
            Me.columnAdditionalShippingCharge = MyBase.Columns("AdditionalShippingCharge")
            Me.columnIsTaxExempt = MyBase.Columns("IsTaxExempt")
            Me.columnTaxCategoryID = MyBase.Columns("TaxCategoryID")
            Me.columnManageInventory = MyBase.Columns("ManageInventory")
            Me.columnStockQuantity = MyBase.Columns("StockQuantity")
            Me.columnMinStockQuantity = MyBase.Columns("MinStockQuantity")
            Me.columnLowStockActivityID = MyBase.Columns("LowStockActivityID")
            Me.columnNotifyAdminForQuantityBelow = MyBase.Columns("NotifyAdminForQuantityBelow")
            Me.columnOrderMinimumQuantity = MyBase.Columns("OrderMinimumQuantity")
            Me.columnOrderMaximumQuantity = MyBase.Columns("OrderMaximumQuantity")
            Me.columnWarehouseID = MyBase.Columns("WarehouseID")
            Me.columnDisableBuyButton = MyBase.Columns("DisableBuyButton")
            Me.columnLength = MyBase.Columns("Length")
            Me.columnWidth = MyBase.Columns("Width")
            Me.columnHeight = MyBase.Columns("Height")
            Me.columnPictureID = MyBase.Columns("PictureID")
            Me.columnAvailableStartDateTime = MyBase.Columns("AvailableStartDateTime")
            Me.columnAvailableEndDateTime = MyBase.Columns("AvailableEndDateTime")
            Me.columnPublished = MyBase.Columns("Published")
            Me.columnDeleted = MyBase.Columns("Deleted")
            Me.columnDisplayOrder = MyBase.Columns("DisplayOrder")
            Me.columnCreatedOn = MyBase.Columns("CreatedOn")
            Me.columnUpdatedOn = MyBase.Columns("UpdatedOn")
            Me.columnIsGiftCard = MyBase.Columns("IsGiftCard")
            Me.columnDownloadExpirationDays = MyBase.Columns("DownloadExpirationDays")
            Me.columnDownloadActivationType = MyBase.Columns("DownloadActivationType")
            Me.columnHasUserAgreement = MyBase.Columns("HasUserAgreement")
            Me.columnUserAgreementText = MyBase.Columns("UserAgreementText")
            Me.columnIsRecurring = MyBase.Columns("IsRecurring")
            Me.columnCycleLength = MyBase.Columns("CycleLength")
            Me.columnCyclePeriod = MyBase.Columns("CyclePeriod")
            Me.columnTotalCycles = MyBase.Columns("TotalCycles")
            Me.columnDisplayStockAvailability = MyBase.Columns("DisplayStockAvailability")
            Me.columnProductCost = MyBase.Columns("ProductCost")
            Me.columnCustomerEntersPrice = MyBase.Columns("CustomerEntersPrice")
            Me.columnMinimumCustomerEnteredPrice = MyBase.Columns("MinimumCustomerEnteredPrice")
            Me.columnMaximumCustomerEnteredPrice = MyBase.Columns("MaximumCustomerEnteredPrice")
            Me.columnPrice = MyBase.Columns("Price")
            Me.columnOldPrice = MyBase.Columns("OldPrice")
            Me.columnWeight = MyBase.Columns("Weight")
            Me.columnGiftCardType = MyBase.Columns("GiftCardType")
            Me.columnDisplayStockQuantity = MyBase.Columns("DisplayStockQuantity")
            Me.columnBackorders = MyBase.Columns("Backorders")
            Me.columnCallForPrice = MyBase.Columns("CallForPrice")
        End Sub
        
    End Class
    
End Class
