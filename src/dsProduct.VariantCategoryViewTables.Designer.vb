Option Strict Off
Option Explicit On

Partial Public Class dsProduct
    Inherits Global.System.Data.DataSet
    
    Partial Public Class vw_ProductToProductVariantDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property HeightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHeight
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Expr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Expr2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DisplayOrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisplayOrder
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As vw_ProductToProductVariantRow
            Get
                Return CType(Me.Rows(index), vw_ProductToProductVariantRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub Addvw_ProductToProductVariantRow(ByVal row As vw_ProductToProductVariantRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function Addvw_ProductToProductVariantRow(ByVal Name As String, ByVal AllowCustomerReviews As Boolean, ByVal AllowCustomerRatings As Boolean, ByVal TotalRatingVotes As Integer, ByVal Published As Boolean, ByVal Deleted As Boolean, ByVal CreatedOn As Date, ByVal UpdatedOn As Date, ByVal ShowOnHomePage As Boolean, ByVal TemplateID As Integer, ByVal SKU As String, ByVal Price As Decimal, ByVal OldPrice As Decimal, ByVal IsShipEnabled As Boolean, ByVal IsFreeShipping As Boolean, ByVal TaxCategoryID As Integer, ByVal IsTaxExempt As Boolean, ByVal ManageInventory As Boolean, ByVal StockQuantity As Integer, ByVal Weight As Double, ByVal Length As Decimal, ByVal Width As Decimal, ByVal Height As Decimal, ByVal Expr1 As Boolean, ByVal Expr2 As Boolean, ByVal DisplayOrder As Integer) As vw_ProductToProductVariantRow
            Dim rowvw_ProductToProductVariantRow As vw_ProductToProductVariantRow = CType(Me.NewRow, vw_ProductToProductVariantRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Name, AllowCustomerReviews, AllowCustomerRatings, TotalRatingVotes, Published, Deleted, CreatedOn, UpdatedOn, ShowOnHomePage, TemplateID, SKU, Price, OldPrice, Nothing, IsShipEnabled, IsFreeShipping, TaxCategoryID, IsTaxExempt, ManageInventory, StockQuantity, Weight, Length, Width, Height, Expr1, Expr2, DisplayOrder}
            rowvw_ProductToProductVariantRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowvw_ProductToProductVariantRow)
            Return rowvw_ProductToProductVariantRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByProductIdProductVariantId(ByVal ProductId As Integer, ByVal ProductVariantId As Integer) As vw_ProductToProductVariantRow
            Return CType(Me.Rows.Find(New Object() {ProductId, ProductVariantId}), vw_ProductToProductVariantRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As vw_ProductToProductVariantDataTable = CType(MyBase.Clone, vw_ProductToProductVariantDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New vw_ProductToProductVariantDataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnProductId = MyBase.Columns("ProductId")
            Me.columnName = MyBase.Columns("Name")
            Me.columnAllowCustomerReviews = MyBase.Columns("AllowCustomerReviews")
            Me.columnAllowCustomerRatings = MyBase.Columns("AllowCustomerRatings")
            Me.columnTotalRatingVotes = MyBase.Columns("TotalRatingVotes")
            Me.columnPublished = MyBase.Columns("Published")
            Me.columnDeleted = MyBase.Columns("Deleted")
            Me.columnCreatedOn = MyBase.Columns("CreatedOn")
            Me.columnUpdatedOn = MyBase.Columns("UpdatedOn")
            Me.columnShowOnHomePage = MyBase.Columns("ShowOnHomePage")
            Me.columnTemplateID = MyBase.Columns("TemplateID")
            Me.columnSKU = MyBase.Columns("SKU")
            Me.columnPrice = MyBase.Columns("Price")
            Me.columnOldPrice = MyBase.Columns("OldPrice")
            Me.columnProductVariantId = MyBase.Columns("ProductVariantId")
            Me.columnIsShipEnabled = MyBase.Columns("IsShipEnabled")
            Me.columnIsFreeShipping = MyBase.Columns("IsFreeShipping")
            Me.columnTaxCategoryID = MyBase.Columns("TaxCategoryID")
            Me.columnIsTaxExempt = MyBase.Columns("IsTaxExempt")
            Me.columnManageInventory = MyBase.Columns("ManageInventory")
            Me.columnStockQuantity = MyBase.Columns("StockQuantity")
            Me.columnWeight = MyBase.Columns("Weight")
            Me.columnLength = MyBase.Columns("Length")
            Me.columnWidth = MyBase.Columns("Width")
            Me.columnHeight = MyBase.Columns("Height")
            Me.columnExpr1 = MyBase.Columns("Expr1")
            Me.columnExpr2 = MyBase.Columns("Expr2")
            Me.columnDisplayOrder = MyBase.Columns("DisplayOrder")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnProductId = New Global.System.Data.DataColumn("ProductId", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductId)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnAllowCustomerReviews = New Global.System.Data.DataColumn("AllowCustomerReviews", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllowCustomerReviews)
            Me.columnAllowCustomerRatings = New Global.System.Data.DataColumn("AllowCustomerRatings", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllowCustomerRatings)
            Me.columnTotalRatingVotes = New Global.System.Data.DataColumn("TotalRatingVotes", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalRatingVotes)
            Me.columnPublished = New Global.System.Data.DataColumn("Published", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPublished)
            Me.columnDeleted = New Global.System.Data.DataColumn("Deleted", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeleted)
            Me.columnCreatedOn = New Global.System.Data.DataColumn("CreatedOn", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreatedOn)
            Me.columnUpdatedOn = New Global.System.Data.DataColumn("UpdatedOn", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdatedOn)
            Me.columnShowOnHomePage = New Global.System.Data.DataColumn("ShowOnHomePage", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowOnHomePage)
            Me.columnTemplateID = New Global.System.Data.DataColumn("TemplateID", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemplateID)
            Me.columnSKU = New Global.System.Data.DataColumn("SKU", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSKU)
            Me.columnPrice = New Global.System.Data.DataColumn("Price", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice)
            Me.columnOldPrice = New Global.System.Data.DataColumn("OldPrice", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOldPrice)
            Me.columnProductVariantId = New Global.System.Data.DataColumn("ProductVariantId", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductVariantId)
            Me.columnIsShipEnabled = New Global.System.Data.DataColumn("IsShipEnabled", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsShipEnabled)
            Me.columnIsFreeShipping = New Global.System.Data.DataColumn("IsFreeShipping", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsFreeShipping)
            Me.columnTaxCategoryID = New Global.System.Data.DataColumn("TaxCategoryID", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxCategoryID)
            Me.columnIsTaxExempt = New Global.System.Data.DataColumn("IsTaxExempt", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsTaxExempt)
            Me.columnManageInventory = New Global.System.Data.DataColumn("ManageInventory", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnManageInventory)
            Me.columnStockQuantity = New Global.System.Data.DataColumn("StockQuantity", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockQuantity)
            Me.columnWeight = New Global.System.Data.DataColumn("Weight", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight)
            Me.columnLength = New Global.System.Data.DataColumn("Length", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLength)
            Me.columnWidth = New Global.System.Data.DataColumn("Width", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWidth)
            Me.columnHeight = New Global.System.Data.DataColumn("Height", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeight)
            Me.columnExpr1 = New Global.System.Data.DataColumn("Expr1", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr1)
            Me.columnExpr2 = New Global.System.Data.DataColumn("Expr2", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr2)
            Me.columnDisplayOrder = New Global.System.Data.DataColumn("DisplayOrder", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisplayOrder)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnProductId, Me.columnProductVariantId}, True))
            Me.columnProductId.AutoIncrement = True
            Me.columnProductId.AutoIncrementSeed = -1
            Me.columnProductId.AutoIncrementStep = -1
            Me.columnProductId.AllowDBNull = False
            Me.columnProductId.ReadOnly = True
            Me.columnName.AllowDBNull = False
            Me.columnName.MaxLength = 400
            Me.columnAllowCustomerReviews.AllowDBNull = False
            Me.columnAllowCustomerRatings.AllowDBNull = False
            Me.columnTotalRatingVotes.AllowDBNull = False
            Me.columnPublished.AllowDBNull = False
            Me.columnDeleted.AllowDBNull = False
            Me.columnCreatedOn.AllowDBNull = False
            Me.columnUpdatedOn.AllowDBNull = False
            Me.columnShowOnHomePage.AllowDBNull = False
            Me.columnTemplateID.AllowDBNull = False
            Me.columnSKU.AllowDBNull = False
            Me.columnSKU.MaxLength = 100
            Me.columnPrice.AllowDBNull = False
            Me.columnOldPrice.AllowDBNull = False
            Me.columnProductVariantId.AutoIncrement = True
            Me.columnProductVariantId.AutoIncrementSeed = -1
            Me.columnProductVariantId.AutoIncrementStep = -1
            Me.columnProductVariantId.AllowDBNull = False
            Me.columnProductVariantId.ReadOnly = True
            Me.columnIsShipEnabled.AllowDBNull = False
            Me.columnIsFreeShipping.AllowDBNull = False
            Me.columnTaxCategoryID.AllowDBNull = False
            Me.columnIsTaxExempt.AllowDBNull = False
            Me.columnManageInventory.AllowDBNull = False
            Me.columnStockQuantity.AllowDBNull = False
            Me.columnWeight.AllowDBNull = False
            Me.columnLength.AllowDBNull = False
            Me.columnWidth.AllowDBNull = False
            Me.columnHeight.AllowDBNull = False
            Me.columnExpr1.AllowDBNull = False
            Me.columnExpr2.AllowDBNull = False
            Me.columnDisplayOrder.AllowDBNull = False
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Newvw_ProductToProductVariantRow() As vw_ProductToProductVariantRow
            Return CType(Me.NewRow, vw_ProductToProductVariantRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vw_ProductToProductVariantRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vw_ProductToProductVariantRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.vw_ProductToProductVariantRowChangedEvent) Is Nothing) Then
                RaiseEvent vw_ProductToProductVariantRowChanged(Me, New vw_ProductToProductVariantRowChangeEvent(CType(e.Row, vw_ProductToProductVariantRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.vw_ProductToProductVariantRowChangingEvent) Is Nothing) Then
                RaiseEvent vw_ProductToProductVariantRowChanging(Me, New vw_ProductToProductVariantRowChangeEvent(CType(e.Row, vw_ProductToProductVariantRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.vw_ProductToProductVariantRowDeletedEvent) Is Nothing) Then
                RaiseEvent vw_ProductToProductVariantRowDeleted(Me, New vw_ProductToProductVariantRowChangeEvent(CType(e.Row, vw_ProductToProductVariantRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.vw_ProductToProductVariantRowDeletingEvent) Is Nothing) Then
                RaiseEvent vw_ProductToProductVariantRowDeleting(Me, New vw_ProductToProductVariantRowChangeEvent(CType(e.Row, vw_ProductToProductVariantRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Removevw_ProductToProductVariantRow(ByVal row As vw_ProductToProductVariantRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As dsProduct = New dsProduct
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "vw_ProductToProductVariantDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class vw_ProductCategoryMapDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnName As Global.System.Data.DataColumn

        Private columnCategoryID As Global.System.Data.DataColumn

        Private columnProductID As Global.System.Data.DataColumn

        Private columnProductCategoryID As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "vw_ProductCategoryMap"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CategoryIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCategoryID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ProductIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProductID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ProductCategoryIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProductCategoryID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As vw_ProductCategoryMapRow
            Get
                Return CType(Me.Rows(index), vw_ProductCategoryMapRow)
            End Get
        End Property

        Public Event vw_ProductCategoryMapRowChanging As vw_ProductCategoryMapRowChangeEventHandler

        Public Event vw_ProductCategoryMapRowChanged As vw_ProductCategoryMapRowChangeEventHandler

        Public Event vw_ProductCategoryMapRowDeleting As vw_ProductCategoryMapRowChangeEventHandler

        Public Event vw_ProductCategoryMapRowDeleted As vw_ProductCategoryMapRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub Addvw_ProductCategoryMapRow(ByVal row As vw_ProductCategoryMapRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function Addvw_ProductCategoryMapRow(ByVal Name As String, ByVal CategoryID As Integer, ByVal ProductID As Integer) As vw_ProductCategoryMapRow
            Dim rowvw_ProductCategoryMapRow As vw_ProductCategoryMapRow = CType(Me.NewRow, vw_ProductCategoryMapRow)
            Dim columnValuesArray() As Object = New Object() {Name, CategoryID, ProductID, Nothing}
            rowvw_ProductCategoryMapRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowvw_ProductCategoryMapRow)
            Return rowvw_ProductCategoryMapRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByProductCategoryID(ByVal ProductCategoryID As Integer) As vw_ProductCategoryMapRow
            Return CType(Me.Rows.Find(New Object() {ProductCategoryID}), vw_ProductCategoryMapRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As vw_ProductCategoryMapDataTable = CType(MyBase.Clone, vw_ProductCategoryMapDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New vw_ProductCategoryMapDataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnName = MyBase.Columns("Name")
            Me.columnCategoryID = MyBase.Columns("CategoryID")
            Me.columnProductID = MyBase.Columns("ProductID")
            Me.columnProductCategoryID = MyBase.Columns("ProductCategoryID")
        End Sub

    End Class

End Class
