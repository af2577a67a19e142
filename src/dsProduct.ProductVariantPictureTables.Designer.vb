Partial Public Class dsProduct
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Nop_ProductVariantDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnProductVariantId = New Global.System.Data.DataColumn("ProductVariantId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductVariantId)
            Me.columnProductID = New Global.System.Data.DataColumn("ProductID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductID)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnSKU = New Global.System.Data.DataColumn("SKU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSKU)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnAdminComment = New Global.System.Data.DataColumn("AdminComment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdminComment)
            Me.columnManufacturerPartNumber = New Global.System.Data.DataColumn("ManufacturerPartNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnManufacturerPartNumber)
            Me.columnIsDownload = New Global.System.Data.DataColumn("IsDownload", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsDownload)
            Me.columnDownloadID = New Global.System.Data.DataColumn("DownloadID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDownloadID)
            Me.columnUnlimitedDownloads = New Global.System.Data.DataColumn("UnlimitedDownloads", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnlimitedDownloads)
            Me.columnMaxNumberOfDownloads = New Global.System.Data.DataColumn("MaxNumberOfDownloads", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxNumberOfDownloads)
            Me.columnHasSampleDownload = New Global.System.Data.DataColumn("HasSampleDownload", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasSampleDownload)
            Me.columnSampleDownloadID = New Global.System.Data.DataColumn("SampleDownloadID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSampleDownloadID)
            Me.columnIsShipEnabled = New Global.System.Data.DataColumn("IsShipEnabled", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsShipEnabled)
            Me.columnIsFreeShipping = New Global.System.Data.DataColumn("IsFreeShipping", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsFreeShipping)
            Me.columnAdditionalShippingCharge = New Global.System.Data.DataColumn("AdditionalShippingCharge", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdditionalShippingCharge)
            Me.columnIsTaxExempt = New Global.System.Data.DataColumn("IsTaxExempt", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsTaxExempt)
            Me.columnTaxCategoryID = New Global.System.Data.DataColumn("TaxCategoryID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxCategoryID)
            Me.columnManageInventory = New Global.System.Data.DataColumn("ManageInventory", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnManageInventory)
            Me.columnStockQuantity = New Global.System.Data.DataColumn("StockQuantity", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockQuantity)
            Me.columnMinStockQuantity = New Global.System.Data.DataColumn("MinStockQuantity", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinStockQuantity)
            Me.columnLowStockActivityID = New Global.System.Data.DataColumn("LowStockActivityID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLowStockActivityID)
            Me.columnNotifyAdminForQuantityBelow = New Global.System.Data.DataColumn("NotifyAdminForQuantityBelow", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotifyAdminForQuantityBelow)
            Me.columnOrderMinimumQuantity = New Global.System.Data.DataColumn("OrderMinimumQuantity", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderMinimumQuantity)
            Me.columnOrderMaximumQuantity = New Global.System.Data.DataColumn("OrderMaximumQuantity", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderMaximumQuantity)
            Me.columnWarehouseID = New Global.System.Data.DataColumn("WarehouseID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWarehouseID)
            Me.columnDisableBuyButton = New Global.System.Data.DataColumn("DisableBuyButton", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisableBuyButton)
            Me.columnLength = New Global.System.Data.DataColumn("Length", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLength)
            Me.columnWidth = New Global.System.Data.DataColumn("Width", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWidth)
            Me.columnHeight = New Global.System.Data.DataColumn("Height", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeight)
            Me.columnPictureID = New Global.System.Data.DataColumn("PictureID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPictureID)
            Me.columnAvailableStartDateTime = New Global.System.Data.DataColumn("AvailableStartDateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAvailableStartDateTime)
            Me.columnAvailableEndDateTime = New Global.System.Data.DataColumn("AvailableEndDateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAvailableEndDateTime)
            Me.columnPublished = New Global.System.Data.DataColumn("Published", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPublished)
            Me.columnDeleted = New Global.System.Data.DataColumn("Deleted", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeleted)
            Me.columnDisplayOrder = New Global.System.Data.DataColumn("DisplayOrder", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisplayOrder)
            Me.columnCreatedOn = New Global.System.Data.DataColumn("CreatedOn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreatedOn)
            Me.columnUpdatedOn = New Global.System.Data.DataColumn("UpdatedOn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdatedOn)
            Me.columnIsGiftCard = New Global.System.Data.DataColumn("IsGiftCard", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsGiftCard)
            Me.columnDownloadExpirationDays = New Global.System.Data.DataColumn("DownloadExpirationDays", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDownloadExpirationDays)
            Me.columnDownloadActivationType = New Global.System.Data.DataColumn("DownloadActivationType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDownloadActivationType)
            Me.columnHasUserAgreement = New Global.System.Data.DataColumn("HasUserAgreement", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasUserAgreement)
            Me.columnUserAgreementText = New Global.System.Data.DataColumn("UserAgreementText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserAgreementText)
            Me.columnIsRecurring = New Global.System.Data.DataColumn("IsRecurring", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsRecurring)
            Me.columnCycleLength = New Global.System.Data.DataColumn("CycleLength", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCycleLength)
            Me.columnCyclePeriod = New Global.System.Data.DataColumn("CyclePeriod", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCyclePeriod)
            Me.columnTotalCycles = New Global.System.Data.DataColumn("TotalCycles", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalCycles)
            Me.columnDisplayStockAvailability = New Global.System.Data.DataColumn("DisplayStockAvailability", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisplayStockAvailability)
            Me.columnProductCost = New Global.System.Data.DataColumn("ProductCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductCost)
            Me.columnCustomerEntersPrice = New Global.System.Data.DataColumn("CustomerEntersPrice", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerEntersPrice)
            Me.columnMinimumCustomerEnteredPrice = New Global.System.Data.DataColumn("MinimumCustomerEnteredPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinimumCustomerEnteredPrice)
            Me.columnMaximumCustomerEnteredPrice = New Global.System.Data.DataColumn("MaximumCustomerEnteredPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaximumCustomerEnteredPrice)
            Me.columnPrice = New Global.System.Data.DataColumn("Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice)
            Me.columnOldPrice = New Global.System.Data.DataColumn("OldPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOldPrice)
            Me.columnWeight = New Global.System.Data.DataColumn("Weight", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight)
            Me.columnGiftCardType = New Global.System.Data.DataColumn("GiftCardType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGiftCardType)
            Me.columnDisplayStockQuantity = New Global.System.Data.DataColumn("DisplayStockQuantity", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisplayStockQuantity)
            Me.columnBackorders = New Global.System.Data.DataColumn("Backorders", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBackorders)
            Me.columnCallForPrice = New Global.System.Data.DataColumn("CallForPrice", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCallForPrice)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnProductVariantId}, true))
            Me.columnProductVariantId.AutoIncrement = true
            Me.columnProductVariantId.AutoIncrementSeed = -1
            Me.columnProductVariantId.AutoIncrementStep = -1
            Me.columnProductVariantId.AllowDBNull = false
            Me.columnProductVariantId.ReadOnly = true
            Me.columnProductVariantId.Unique = true
            Me.columnProductID.AllowDBNull = false
            Me.columnName.AllowDBNull = false
            Me.columnName.MaxLength = 400
            Me.columnSKU.AllowDBNull = false
            Me.columnSKU.MaxLength = 100
            Me.columnDescription.AllowDBNull = false
            Me.columnDescription.MaxLength = 4000
            Me.columnAdminComment.AllowDBNull = false
            Me.columnAdminComment.MaxLength = 4000
            Me.columnManufacturerPartNumber.AllowDBNull = false
            Me.columnManufacturerPartNumber.MaxLength = 100
            Me.columnIsDownload.AllowDBNull = false
            Me.columnDownloadID.AllowDBNull = false
            Me.columnUnlimitedDownloads.AllowDBNull = false
            Me.columnMaxNumberOfDownloads.AllowDBNull = false
            Me.columnHasSampleDownload.AllowDBNull = false
            Me.columnSampleDownloadID.AllowDBNull = false
            Me.columnIsShipEnabled.AllowDBNull = false
            Me.columnIsFreeShipping.AllowDBNull = false
            Me.columnAdditionalShippingCharge.AllowDBNull = false
            Me.columnIsTaxExempt.AllowDBNull = false
            Me.columnTaxCategoryID.AllowDBNull = false
            Me.columnManageInventory.AllowDBNull = false
            Me.columnStockQuantity.AllowDBNull = false
            Me.columnMinStockQuantity.AllowDBNull = false
            Me.columnLowStockActivityID.AllowDBNull = false
            Me.columnNotifyAdminForQuantityBelow.AllowDBNull = false
            Me.columnOrderMinimumQuantity.AllowDBNull = false
            Me.columnOrderMaximumQuantity.AllowDBNull = false
            Me.columnWarehouseID.AllowDBNull = false
            Me.columnDisableBuyButton.AllowDBNull = false
            Me.columnLength.AllowDBNull = false
            Me.columnWidth.AllowDBNull = false
            Me.columnHeight.AllowDBNull = false
            Me.columnPictureID.AllowDBNull = false
            Me.columnPublished.AllowDBNull = false
            Me.columnDeleted.AllowDBNull = false
            Me.columnDisplayOrder.AllowDBNull = false
            Me.columnCreatedOn.AllowDBNull = false
            Me.columnUpdatedOn.AllowDBNull = false
            Me.columnIsGiftCard.AllowDBNull = false
            Me.columnDownloadActivationType.AllowDBNull = false
            Me.columnHasUserAgreement.AllowDBNull = false
            Me.columnUserAgreementText.AllowDBNull = false
            Me.columnUserAgreementText.MaxLength = 2147483647
            Me.columnIsRecurring.AllowDBNull = false
            Me.columnCycleLength.AllowDBNull = false
            Me.columnCyclePeriod.AllowDBNull = false
            Me.columnTotalCycles.AllowDBNull = false
            Me.columnDisplayStockAvailability.AllowDBNull = false
            Me.columnProductCost.AllowDBNull = false
            Me.columnCustomerEntersPrice.AllowDBNull = false
            Me.columnMinimumCustomerEnteredPrice.AllowDBNull = false
            Me.columnMaximumCustomerEnteredPrice.AllowDBNull = false
            Me.columnPrice.AllowDBNull = false
            Me.columnOldPrice.AllowDBNull = false
            Me.columnWeight.AllowDBNull = false
            Me.columnGiftCardType.AllowDBNull = false
            Me.columnDisplayStockQuantity.AllowDBNull = false
            Me.columnBackorders.AllowDBNull = false
            Me.columnCallForPrice.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewNop_ProductVariantRow() As Nop_ProductVariantRow
            Return CType(Me.NewRow,Nop_ProductVariantRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Nop_ProductVariantRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Nop_ProductVariantRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Nop_ProductVariantRowChanged(Me, New Nop_ProductVariantRowChangeEvent(CType(e.Row,Nop_ProductVariantRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Nop_ProductVariantRowChanging(Me, New Nop_ProductVariantRowChangeEvent(CType(e.Row,Nop_ProductVariantRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Nop_ProductVariantRowDeleted(Me, New Nop_ProductVariantRowChangeEvent(CType(e.Row,Nop_ProductVariantRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Nop_ProductVariantRowDeleting(Me, New Nop_ProductVariantRowChangeEvent(CType(e.Row,Nop_ProductVariantRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveNop_ProductVariantRow(ByVal row As Nop_ProductVariantRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsProduct = New dsProduct()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Nop_ProductVariantDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
        
        Private Sub Nop_ProductVariantDataTable_Nop_ProductVariantRowChanging(ByVal sender As Object, ByVal e As Nop_ProductVariantRowChangeEvent) Handles Me.Nop_ProductVariantRowChanging
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Nop_ProductPictureDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnProductPictureID As Global.System.Data.DataColumn
        
        Private columnProductID As Global.System.Data.DataColumn
        
        Private columnPictureID As Global.System.Data.DataColumn
        
        Private columnDisplayOrder As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Nop_ProductPicture"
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
        Public ReadOnly Property ProductPictureIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProductPictureID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProductIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProductID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PictureIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPictureID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DisplayOrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisplayOrder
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Nop_ProductPictureRow
            Get
                Return CType(Me.Rows(index),Nop_ProductPictureRow)
            End Get
        End Property
        
        Public Event Nop_ProductPictureRowChanging As Nop_ProductPictureRowChangeEventHandler
        
        Public Event Nop_ProductPictureRowChanged As Nop_ProductPictureRowChangeEventHandler
        
        Public Event Nop_ProductPictureRowDeleting As Nop_ProductPictureRowChangeEventHandler
        
        Public Event Nop_ProductPictureRowDeleted As Nop_ProductPictureRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddNop_ProductPictureRow(ByVal row As Nop_ProductPictureRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddNop_ProductPictureRow(ByVal parentNop_ProductRowByFK_Nop_ProductPicture_Nop_Product As Nop_ProductRow, ByVal parentNop_PictureRowByFK_Nop_ProductPicture_Nop_Picture As Nop_PictureRow, ByVal DisplayOrder As Integer) As Nop_ProductPictureRow
            Dim rowNop_ProductPictureRow As Nop_ProductPictureRow = CType(Me.NewRow,Nop_ProductPictureRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, DisplayOrder}
            If (Not (parentNop_ProductRowByFK_Nop_ProductPicture_Nop_Product) Is Nothing) Then
                columnValuesArray(1) = parentNop_ProductRowByFK_Nop_ProductPicture_Nop_Product(0)
            End If
            If (Not (parentNop_PictureRowByFK_Nop_ProductPicture_Nop_Picture) Is Nothing) Then
                columnValuesArray(2) = parentNop_PictureRowByFK_Nop_ProductPicture_Nop_Picture(0)
            End If
            rowNop_ProductPictureRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowNop_ProductPictureRow)
            Return rowNop_ProductPictureRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByProductPictureID(ByVal ProductPictureID As Integer) As Nop_ProductPictureRow
            Return CType(Me.Rows.Find(New Object() {ProductPictureID}),Nop_ProductPictureRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Nop_ProductPictureDataTable = CType(MyBase.Clone,Nop_ProductPictureDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Nop_ProductPictureDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnProductPictureID = MyBase.Columns("ProductPictureID")
            Me.columnProductID = MyBase.Columns("ProductID")
            Me.columnPictureID = MyBase.Columns("PictureID")
            Me.columnDisplayOrder = MyBase.Columns("DisplayOrder")
        End Sub
        
    End Class
    
End Class
