Option Strict Off
Option Explicit On

Partial Public Class dsProduct
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Nop_ProductVariantRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WarehouseID() As Integer
            Get
                Return CType(Me(Me.tableNop_ProductVariant.WarehouseIDColumn),Integer)
            End Get
            Set
                Me(Me.tableNop_ProductVariant.WarehouseIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DisableBuyButton() As Boolean
            Get
                Return CType(Me(Me.tableNop_ProductVariant.DisableBuyButtonColumn),Boolean)
            End Get
            Set
                Me(Me.tableNop_ProductVariant.DisableBuyButtonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Length() As Decimal
            Get
                Return CType(Me(Me.tableNop_ProductVariant.LengthColumn),Decimal)
            End Get
            Set
                Me(Me.tableNop_ProductVariant.LengthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Width() As Decimal
            Get
                Return CType(Me(Me.tableNop_ProductVariant.WidthColumn),Decimal)
            End Get
            Set
                Me(Me.tableNop_ProductVariant.WidthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Height() As Decimal
            Get
                Return CType(Me(Me.tableNop_ProductVariant.HeightColumn),Decimal)
            End Get
            Set
                Me(Me.tableNop_ProductVariant.HeightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PictureID() As Integer
            Get
                Return CType(Me(Me.tableNop_ProductVariant.PictureIDColumn),Integer)
            End Get
            Set
                Me(Me.tableNop_ProductVariant.PictureIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AvailableStartDateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableNop_ProductVariant.AvailableStartDateTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AvailableStartDateTime' in table 'Nop_ProductVariant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNop_ProductVariant.AvailableStartDateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AvailableEndDateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableNop_ProductVariant.AvailableEndDateTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AvailableEndDateTime' in table 'Nop_ProductVariant' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNop_ProductVariant.AvailableEndDateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Published() As Boolean
            Get
                Return CType(Me(Me.tableNop_ProductVariant.PublishedColumn),Boolean)
            End Get
            Set
                Me(Me.tableNop_ProductVariant.PublishedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Deleted() As Boolean
            Get
                Return CType(Me(Me.tableNop_ProductVariant.DeletedColumn),Boolean)
            End Get
            Set
                Me(Me.tableNop_ProductVariant.DeletedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DisplayOrder() As Integer
            Get
                Return CType(Me(Me.tableNop_ProductVariant.DisplayOrderColumn),Integer)
            End Get
            Set
                Me(Me.tableNop_ProductVariant.DisplayOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreatedOn() As Date
            Get
                Return CType(Me(Me.tableNop_ProductVariant.CreatedOnColumn),Date)
            End Get
            Set
                Me(Me.tableNop_ProductVariant.CreatedOnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpdatedOn() As Date
            Get
                Return CType(Me(Me.tableNop_ProductVariant.UpdatedOnColumn),Date)
            End Get
            Set
                Me(Me.tableNop_ProductVariant.UpdatedOnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsGiftCard() As Boolean
            Get
                Return CType(Me(Me.tableNop_ProductVariant.IsGiftCardColumn),Boolean)
            End Get
            Set
                Me(Me.tableNop_ProductVariant.IsGiftCardColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DownloadExpirationDays() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNop_ProductVariant.DownloadExpirationDaysColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DownloadExpirationDays' in table 'Nop_ProductVariant' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableNop_ProductVariant.DownloadExpirationDaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DownloadActivationType() As Integer
            Get
                Return CType(Me(Me.tableNop_ProductVariant.DownloadActivationTypeColumn),Integer)
            End Get
            Set
                Me(Me.tableNop_ProductVariant.DownloadActivationTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HasUserAgreement() As Boolean
            Get
                Return CType(Me(Me.tableNop_ProductVariant.HasUserAgreementColumn),Boolean)
            End Get
            Set
                Me(Me.tableNop_ProductVariant.HasUserAgreementColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserAgreementText() As String
            Get
                Return CType(Me(Me.tableNop_ProductVariant.UserAgreementTextColumn),String)
            End Get
            Set
                Me(Me.tableNop_ProductVariant.UserAgreementTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsRecurring() As Boolean
            Get
                Return CType(Me(Me.tableNop_ProductVariant.IsRecurringColumn),Boolean)
            End Get
            Set
                Me(Me.tableNop_ProductVariant.IsRecurringColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CycleLength() As Integer
            Get
                Return CType(Me(Me.tableNop_ProductVariant.CycleLengthColumn),Integer)
            End Get
            Set
                Me(Me.tableNop_ProductVariant.CycleLengthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CyclePeriod() As Integer
            Get
                Return CType(Me(Me.tableNop_ProductVariant.CyclePeriodColumn),Integer)
            End Get
            Set
                Me(Me.tableNop_ProductVariant.CyclePeriodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalCycles() As Integer
            Get
                Return CType(Me(Me.tableNop_ProductVariant.TotalCyclesColumn),Integer)
            End Get
            Set
                Me(Me.tableNop_ProductVariant.TotalCyclesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DisplayStockAvailability() As Boolean
            Get
                Return CType(Me(Me.tableNop_ProductVariant.DisplayStockAvailabilityColumn),Boolean)
            End Get
            Set
                Me(Me.tableNop_ProductVariant.DisplayStockAvailabilityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProductCost() As Decimal
            Get
                Return CType(Me(Me.tableNop_ProductVariant.ProductCostColumn),Decimal)
            End Get
            Set
                Me(Me.tableNop_ProductVariant.ProductCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomerEntersPrice() As Boolean
            Get
                Return CType(Me(Me.tableNop_ProductVariant.CustomerEntersPriceColumn),Boolean)
            End Get
            Set
                Me(Me.tableNop_ProductVariant.CustomerEntersPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MinimumCustomerEnteredPrice() As Decimal
            Get
                Return CType(Me(Me.tableNop_ProductVariant.MinimumCustomerEnteredPriceColumn),Decimal)
            End Get
            Set
                Me(Me.tableNop_ProductVariant.MinimumCustomerEnteredPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MaximumCustomerEnteredPrice() As Decimal
            Get
                Return CType(Me(Me.tableNop_ProductVariant.MaximumCustomerEnteredPriceColumn),Decimal)
            End Get
            Set
                Me(Me.tableNop_ProductVariant.MaximumCustomerEnteredPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Price() As Decimal
            Get
                Return CType(Me(Me.tableNop_ProductVariant.PriceColumn),Decimal)
            End Get
            Set
                Me(Me.tableNop_ProductVariant.PriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OldPrice() As Decimal
            Get
                Return CType(Me(Me.tableNop_ProductVariant.OldPriceColumn),Decimal)
            End Get
            Set
                Me(Me.tableNop_ProductVariant.OldPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Weight() As Decimal
            Get
                Return CType(Me(Me.tableNop_ProductVariant.WeightColumn),Decimal)
            End Get
            Set
                Me(Me.tableNop_ProductVariant.WeightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GiftCardType() As Integer
            Get
                Return CType(Me(Me.tableNop_ProductVariant.GiftCardTypeColumn),Integer)
            End Get
            Set
                Me(Me.tableNop_ProductVariant.GiftCardTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DisplayStockQuantity() As Boolean
            Get
                Return CType(Me(Me.tableNop_ProductVariant.DisplayStockQuantityColumn),Boolean)
            End Get
            Set
                Me(Me.tableNop_ProductVariant.DisplayStockQuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Backorders() As Integer
            Get
                Return CType(Me(Me.tableNop_ProductVariant.BackordersColumn),Integer)
            End Get
            Set
                Me(Me.tableNop_ProductVariant.BackordersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CallForPrice() As Boolean
            Get
                Return CType(Me(Me.tableNop_ProductVariant.CallForPriceColumn),Boolean)
            End Get
            Set
                Me(Me.tableNop_ProductVariant.CallForPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nop_ProductRow() As Nop_ProductRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Nop_ProductVariant_Nop_Product1")),Nop_ProductRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Nop_ProductVariant_Nop_Product1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vw_ProductCategoryMapRow() As vw_ProductCategoryMapRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Nop_ProductVariant_Nop_Product11")),vw_ProductCategoryMapRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Nop_ProductVariant_Nop_Product11"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vw_ProductToProductVariantRow() As vw_ProductToProductVariantRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Nop_ProductVariant_Nop_Product12")),vw_ProductToProductVariantRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Nop_ProductVariant_Nop_Product12"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAvailableStartDateTimeNull() As Boolean
            Return Me.IsNull(Me.tableNop_ProductVariant.AvailableStartDateTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAvailableStartDateTimeNull()
            Me(Me.tableNop_ProductVariant.AvailableStartDateTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAvailableEndDateTimeNull() As Boolean
            Return Me.IsNull(Me.tableNop_ProductVariant.AvailableEndDateTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAvailableEndDateTimeNull()
            Me(Me.tableNop_ProductVariant.AvailableEndDateTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDownloadExpirationDaysNull() As Boolean
            Return Me.IsNull(Me.tableNop_ProductVariant.DownloadExpirationDaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDownloadExpirationDaysNull()
            Me(Me.tableNop_ProductVariant.DownloadExpirationDaysColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Nop_ProductPictureRow
        Inherits Global.System.Data.DataRow
        
        Private tableNop_ProductPicture As Nop_ProductPictureDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNop_ProductPicture = CType(Me.Table,Nop_ProductPictureDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProductPictureID() As Integer
            Get
                Return CType(Me(Me.tableNop_ProductPicture.ProductPictureIDColumn),Integer)
            End Get
            Set
                Me(Me.tableNop_ProductPicture.ProductPictureIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProductID() As Integer
            Get
                Return CType(Me(Me.tableNop_ProductPicture.ProductIDColumn),Integer)
            End Get
            Set
                Me(Me.tableNop_ProductPicture.ProductIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PictureID() As Integer
            Get
                Return CType(Me(Me.tableNop_ProductPicture.PictureIDColumn),Integer)
            End Get
            Set
                Me(Me.tableNop_ProductPicture.PictureIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DisplayOrder() As Integer
            Get
                Return CType(Me(Me.tableNop_ProductPicture.DisplayOrderColumn),Integer)
            End Get
            Set
                Me(Me.tableNop_ProductPicture.DisplayOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nop_ProductRow() As Nop_ProductRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Nop_ProductPicture_Nop_Product")),Nop_ProductRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Nop_ProductPicture_Nop_Product"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nop_PictureRow() As Nop_PictureRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Nop_ProductPicture_Nop_Picture")),Nop_PictureRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Nop_ProductPicture_Nop_Picture"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vw_ProductCategoryMapRow() As vw_ProductCategoryMapRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Nop_ProductPicture_Nop_Product1")),vw_ProductCategoryMapRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Nop_ProductPicture_Nop_Product1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vw_ProductToProductVariantRow() As vw_ProductToProductVariantRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Nop_ProductPicture_Nop_Product2")),vw_ProductToProductVariantRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Nop_ProductPicture_Nop_Product2"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vw_ProductImagesRow() As vw_ProductImagesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Nop_ProductPicture_Nop_Picture1")),vw_ProductImagesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Nop_ProductPicture_Nop_Picture1"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Nop_PictureRow
        Inherits Global.System.Data.DataRow
        
        Private tableNop_Picture As Nop_PictureDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNop_Picture = CType(Me.Table,Nop_PictureDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PictureID() As Integer
            Get
                Return CType(Me(Me.tableNop_Picture.PictureIDColumn),Integer)
            End Get
            Set
                Me(Me.tableNop_Picture.PictureIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PictureBinary() As Byte()
            Get
                Return CType(Me(Me.tableNop_Picture.PictureBinaryColumn),Byte())
            End Get
            Set
                Me(Me.tableNop_Picture.PictureBinaryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Extension() As String
            Get
                Return CType(Me(Me.tableNop_Picture.ExtensionColumn),String)
            End Get
            Set
                Me(Me.tableNop_Picture.ExtensionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsNew() As Boolean
            Get
                Return CType(Me(Me.tableNop_Picture.IsNewColumn),Boolean)
            End Get
            Set
                Me(Me.tableNop_Picture.IsNewColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetNop_ProductPictureRows() As Nop_ProductPictureRow()
            If (Me.Table.ChildRelations("FK_Nop_ProductPicture_Nop_Picture") Is Nothing) Then
                Return New Nop_ProductPictureRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Nop_ProductPicture_Nop_Picture")),Nop_ProductPictureRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class vw_ProductToProductVariantRow
        Inherits Global.System.Data.DataRow
        
        Private tablevw_ProductToProductVariant As vw_ProductToProductVariantDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevw_ProductToProductVariant = CType(Me.Table,vw_ProductToProductVariantDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProductId() As Integer
            Get
                Return CType(Me(Me.tablevw_ProductToProductVariant.ProductIdColumn),Integer)
            End Get
            Set
                Me(Me.tablevw_ProductToProductVariant.ProductIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tablevw_ProductToProductVariant.NameColumn),String)
            End Get
            Set
                Me(Me.tablevw_ProductToProductVariant.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AllowCustomerReviews() As Boolean
            Get
                Return CType(Me(Me.tablevw_ProductToProductVariant.AllowCustomerReviewsColumn),Boolean)
            End Get
            Set
                Me(Me.tablevw_ProductToProductVariant.AllowCustomerReviewsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AllowCustomerRatings() As Boolean
            Get
                Return CType(Me(Me.tablevw_ProductToProductVariant.AllowCustomerRatingsColumn),Boolean)
            End Get
            Set
                Me(Me.tablevw_ProductToProductVariant.AllowCustomerRatingsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalRatingVotes() As Integer
            Get
                Return CType(Me(Me.tablevw_ProductToProductVariant.TotalRatingVotesColumn),Integer)
            End Get
            Set
                Me(Me.tablevw_ProductToProductVariant.TotalRatingVotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Published() As Boolean
            Get
                Return CType(Me(Me.tablevw_ProductToProductVariant.PublishedColumn),Boolean)
            End Get
            Set
                Me(Me.tablevw_ProductToProductVariant.PublishedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Deleted() As Boolean
            Get
                Return CType(Me(Me.tablevw_ProductToProductVariant.DeletedColumn),Boolean)
            End Get
            Set
                Me(Me.tablevw_ProductToProductVariant.DeletedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreatedOn() As Date
            Get
                Return CType(Me(Me.tablevw_ProductToProductVariant.CreatedOnColumn),Date)
            End Get
            Set
                Me(Me.tablevw_ProductToProductVariant.CreatedOnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpdatedOn() As Date
            Get
                Return CType(Me(Me.tablevw_ProductToProductVariant.UpdatedOnColumn),Date)
            End Get
            Set
                Me(Me.tablevw_ProductToProductVariant.UpdatedOnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShowOnHomePage() As Boolean
            Get
                Return CType(Me(Me.tablevw_ProductToProductVariant.ShowOnHomePageColumn),Boolean)
            End Get
            Set
                Me(Me.tablevw_ProductToProductVariant.ShowOnHomePageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TemplateID() As Integer
            Get
                Return CType(Me(Me.tablevw_ProductToProductVariant.TemplateIDColumn),Integer)
            End Get
            Set
                Me(Me.tablevw_ProductToProductVariant.TemplateIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SKU() As String
            Get
                Return CType(Me(Me.tablevw_ProductToProductVariant.SKUColumn),String)
            End Get
            Set
                Me(Me.tablevw_ProductToProductVariant.SKUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Price() As Decimal
            Get
                Return CType(Me(Me.tablevw_ProductToProductVariant.PriceColumn),Decimal)
            End Get
            Set
                Me(Me.tablevw_ProductToProductVariant.PriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OldPrice() As Decimal
            Get
                Return CType(Me(Me.tablevw_ProductToProductVariant.OldPriceColumn),Decimal)
            End Get
            Set
                Me(Me.tablevw_ProductToProductVariant.OldPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProductVariantId() As Integer
            Get
                Return CType(Me(Me.tablevw_ProductToProductVariant.ProductVariantIdColumn),Integer)
            End Get
            Set
                Me(Me.tablevw_ProductToProductVariant.ProductVariantIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsShipEnabled() As Boolean
            Get
                Return CType(Me(Me.tablevw_ProductToProductVariant.IsShipEnabledColumn),Boolean)
            End Get
            Set
                Me(Me.tablevw_ProductToProductVariant.IsShipEnabledColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsFreeShipping() As Boolean
            Get
                Return CType(Me(Me.tablevw_ProductToProductVariant.IsFreeShippingColumn),Boolean)
            End Get
            Set
                Me(Me.tablevw_ProductToProductVariant.IsFreeShippingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TaxCategoryID() As Integer
            Get
                Return CType(Me(Me.tablevw_ProductToProductVariant.TaxCategoryIDColumn),Integer)
            End Get
            Set
                Me(Me.tablevw_ProductToProductVariant.TaxCategoryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsTaxExempt() As Boolean
            Get
                Return CType(Me(Me.tablevw_ProductToProductVariant.IsTaxExemptColumn),Boolean)
            End Get
            Set
                Me(Me.tablevw_ProductToProductVariant.IsTaxExemptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ManageInventory() As Boolean
            Get
                Return CType(Me(Me.tablevw_ProductToProductVariant.ManageInventoryColumn),Boolean)
            End Get
            Set
                Me(Me.tablevw_ProductToProductVariant.ManageInventoryColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
