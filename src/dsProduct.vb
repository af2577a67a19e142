' Holds product catalog data in one DataSet of fourteen tables: products, manufacturers, tax,
' settings, variants, pictures, related products, downloads, the product-to-manufacturer mapping,
' and five view tables. InitClass builds the schema in a fixed order: it creates each table and
' adds it to Tables, and only then creates twelve DataRelations over columns of those tables, none
' of which creates constraints. GetTypedDataSetSchema puts this DataSet's XML schema into a
' caller's XmlSchemaSet, and skips the add when a byte-identical schema is already there.
' Nop_ProductDataTable is the typed product table. Its column properties return fields that
' InitVars binds by name, Clone and the serialization constructor rely on that binding, and its
' Add and Find helpers wrap the base Rows collection.
Partial Public Class dsProduct
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Sets DataSet-level options, then creates and registers each table, then builds the
    ''' relations. Relations must come last, because every relation's columns belong to tables that
    ''' must already be in this DataSet's Tables collection before Relations.Add accepts them.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitClass()
        ' DataSetName is the root element name when this DataSet is written to or read from XML.
        Me.DataSetName = "dsProduct"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsProduct.xsd"
        ' With EnforceConstraints off, unique and foreign-key constraints are not checked, so
        ' tables can be filled in any order and child rows may arrive before or without their
        ' parents.
        Me.EnforceConstraints = False
        ' IncludeSchema makes binary serialization carry the full schema along with the data, so
        ' the receiving side can rebuild the tables from the stream.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The parameterless constructor names the table "Nop_Product" and sets it up between
        ' BeginInit and EndInit. The field keeps a typed reference so relation setup below can
        ' reach its column properties directly.
        Me.tableNop_Product = New Nop_ProductDataTable()
        MyBase.Tables.Add(Me.tableNop_Product)
        Me.tableNop_Manufacturer = New Nop_ManufacturerDataTable()
        MyBase.Tables.Add(Me.tableNop_Manufacturer)
        Me.tableNoP_Tax = New NoP_TaxDataTable()
        MyBase.Tables.Add(Me.tableNoP_Tax)
        Me.tableNop_Setting = New Nop_SettingDataTable()
        MyBase.Tables.Add(Me.tableNop_Setting)
        Me.tableNop_ProductVariant = New Nop_ProductVariantDataTable()
        MyBase.Tables.Add(Me.tableNop_ProductVariant)
        Me.tableNop_ProductPicture = New Nop_ProductPictureDataTable()
        MyBase.Tables.Add(Me.tableNop_ProductPicture)
        Me.tableNop_Picture = New Nop_PictureDataTable()
        MyBase.Tables.Add(Me.tableNop_Picture)
        Me.tablevw_ProductToProductVariant = New vw_ProductToProductVariantDataTable()
        MyBase.Tables.Add(Me.tablevw_ProductToProductVariant)
        Me.tablevw_ProductCategoryMap = New vw_ProductCategoryMapDataTable()
        MyBase.Tables.Add(Me.tablevw_ProductCategoryMap)
        Me.tablevw_ProductImages = New vw_ProductImagesDataTable()
        MyBase.Tables.Add(Me.tablevw_ProductImages)
        Me.tableNop_RelatedProduct = New Nop_RelatedProductDataTable()
        MyBase.Tables.Add(Me.tableNop_RelatedProduct)
        Me.tableNop_Download = New Nop_DownloadDataTable()
        MyBase.Tables.Add(Me.tableNop_Download)
        Me.tableNop_Product_Manufacturer_Mapping = New Nop_Product_Manufacturer_MappingDataTable()
        MyBase.Tables.Add(Me.tableNop_Product_Manufacturer_Mapping)
        Me.tablevw_ProductManufacturerMap = New vw_ProductManufacturerMapDataTable()
        MyBase.Tables.Add(Me.tablevw_ProductManufacturerMap)
        ' The last argument, False, means no ForeignKeyConstraint is created. The relation only
        ' supports parent and child navigation, such as GetChildRows from a product to its
        ' variants, and never rejects rows.
        Me.relationFK_Nop_ProductVariant_Nop_Product1 = New Global.System.Data.DataRelation("FK_Nop_ProductVariant_Nop_Product1", New Global.System.Data.DataColumn() {Me.tableNop_Product.ProductIdColumn}, New Global.System.Data.DataColumn() {Me.tableNop_ProductVariant.ProductIDColumn}, False)
        Me.Relations.Add(Me.relationFK_Nop_ProductVariant_Nop_Product1)
        Me.relationFK_Nop_ProductPicture_Nop_Product = New Global.System.Data.DataRelation("FK_Nop_ProductPicture_Nop_Product", New Global.System.Data.DataColumn() {Me.tableNop_Product.ProductIdColumn}, New Global.System.Data.DataColumn() {Me.tableNop_ProductPicture.ProductIDColumn}, False)
        Me.Relations.Add(Me.relationFK_Nop_ProductPicture_Nop_Product)
        Me.relationFK_Nop_ProductPicture_Nop_Picture = New Global.System.Data.DataRelation("FK_Nop_ProductPicture_Nop_Picture", New Global.System.Data.DataColumn() {Me.tableNop_Picture.PictureIDColumn}, New Global.System.Data.DataColumn() {Me.tableNop_ProductPicture.PictureIDColumn}, False)
        Me.Relations.Add(Me.relationFK_Nop_ProductPicture_Nop_Picture)
        ' Nop_ProductVariant.ProductID is the child column of three relations, whose parents are
        ' Nop_Product, vw_ProductCategoryMap and vw_ProductToProductVariant. A caller must pick
        ' the relation by name to get the right parent row. This works only because none of the
        ' relations creates a constraint.
        Me.relationFK_Nop_ProductVariant_Nop_Product11 = New Global.System.Data.DataRelation("FK_Nop_ProductVariant_Nop_Product11", New Global.System.Data.DataColumn() {Me.tablevw_ProductCategoryMap.ProductIDColumn}, New Global.System.Data.DataColumn() {Me.tableNop_ProductVariant.ProductIDColumn}, False)
        Me.Relations.Add(Me.relationFK_Nop_ProductVariant_Nop_Product11)
        ' Nop_ProductPicture.ProductID is likewise a child of three parents: Nop_Product,
        ' vw_ProductCategoryMap and vw_ProductToProductVariant.
        Me.relationFK_Nop_ProductPicture_Nop_Product1 = New Global.System.Data.DataRelation("FK_Nop_ProductPicture_Nop_Product1", New Global.System.Data.DataColumn() {Me.tablevw_ProductCategoryMap.ProductIDColumn}, New Global.System.Data.DataColumn() {Me.tableNop_ProductPicture.ProductIDColumn}, False)
        Me.Relations.Add(Me.relationFK_Nop_ProductPicture_Nop_Product1)
        Me.relationFK_Nop_ProductVariant_Nop_Product12 = New Global.System.Data.DataRelation("FK_Nop_ProductVariant_Nop_Product12", New Global.System.Data.DataColumn() {Me.tablevw_ProductToProductVariant.ProductIdColumn}, New Global.System.Data.DataColumn() {Me.tableNop_ProductVariant.ProductIDColumn}, False)
        Me.Relations.Add(Me.relationFK_Nop_ProductVariant_Nop_Product12)
        Me.relationFK_Nop_ProductPicture_Nop_Product2 = New Global.System.Data.DataRelation("FK_Nop_ProductPicture_Nop_Product2", New Global.System.Data.DataColumn() {Me.tablevw_ProductToProductVariant.ProductIdColumn}, New Global.System.Data.DataColumn() {Me.tableNop_ProductPicture.ProductIDColumn}, False)
        Me.Relations.Add(Me.relationFK_Nop_ProductPicture_Nop_Product2)
        ' Nop_ProductPicture.PictureID has two parents, Nop_Picture and vw_ProductImages, so a
        ' picture row can be reached from either table.
        Me.relationFK_Nop_ProductPicture_Nop_Picture1 = New Global.System.Data.DataRelation("FK_Nop_ProductPicture_Nop_Picture1", New Global.System.Data.DataColumn() {Me.tablevw_ProductImages.PictureIDColumn}, New Global.System.Data.DataColumn() {Me.tableNop_ProductPicture.PictureIDColumn}, False)
        Me.Relations.Add(Me.relationFK_Nop_ProductPicture_Nop_Picture1)
        ' Only ProductID1 of the related-product table is tied to Nop_Product here, so navigation
        ' from a product reaches the rows where it appears in that column.
        Me.relationFK_Nop_RelatedProduct_Nop_Product = New Global.System.Data.DataRelation("FK_Nop_RelatedProduct_Nop_Product", New Global.System.Data.DataColumn() {Me.tableNop_Product.ProductIdColumn}, New Global.System.Data.DataColumn() {Me.tableNop_RelatedProduct.ProductID1Column}, False)
        Me.Relations.Add(Me.relationFK_Nop_RelatedProduct_Nop_Product)
        ' The mapping table is a child of both Nop_Manufacturer and Nop_Product, which lets a
        ' caller go from a manufacturer to its mapping rows and from there to products, or the
        ' other way.
        Me.relationFK_Nop_Product_Manufacturer_Mapping_Nop_Manufacturer1 = New Global.System.Data.DataRelation("FK_Nop_Product_Manufacturer_Mapping_Nop_Manufacturer1", New Global.System.Data.DataColumn() {Me.tableNop_Manufacturer.ManufacturerIDColumn}, New Global.System.Data.DataColumn() {Me.tableNop_Product_Manufacturer_Mapping.ManufacturerIDColumn}, False)
        Me.Relations.Add(Me.relationFK_Nop_Product_Manufacturer_Mapping_Nop_Manufacturer1)
        Me.relationFK_Nop_Product_Manufacturer_Mapping_Nop_Product1 = New Global.System.Data.DataRelation("FK_Nop_Product_Manufacturer_Mapping_Nop_Product1", New Global.System.Data.DataColumn() {Me.tableNop_Product.ProductIdColumn}, New Global.System.Data.DataColumn() {Me.tableNop_Product_Manufacturer_Mapping.ProductIDColumn}, False)
        Me.Relations.Add(Me.relationFK_Nop_Product_Manufacturer_Mapping_Nop_Product1)
        ' The mapping's ManufacturerID has a second parent in vw_ProductManufacturerMap, alongside
        ' Nop_Manufacturer.
        Me.relationFK_Nop_Product_Manufacturer_Mapping_Nop_Manufacturer11 = New Global.System.Data.DataRelation("FK_Nop_Product_Manufacturer_Mapping_Nop_Manufacturer11", New Global.System.Data.DataColumn() {Me.tablevw_ProductManufacturerMap.ManufacturerIDColumn}, New Global.System.Data.DataColumn() {Me.tableNop_Product_Manufacturer_Mapping.ManufacturerIDColumn}, False)
        Me.Relations.Add(Me.relationFK_Nop_Product_Manufacturer_Mapping_Nop_Manufacturer11)
    End Sub

    ''' <summary>
    ''' Designers and serializers look up ShouldSerialize plus a property name by reflection.
    ''' Returning False tells them to skip persisting the Nop_Product property on its own. The table
    ''' reaches XML or binary output through the DataSet's serialization instead.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeNop_Product() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same rule as for Nop_Product. Each table in this DataSet has a matching method that returns
    ''' False.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeNop_Manufacturer() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeNoP_Tax() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeNop_Setting() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeNop_ProductVariant() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeNop_ProductPicture() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeNop_Picture() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' The view tables follow the same pattern, so they are also left out of per-property
    ''' persistence.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializevw_ProductToProductVariant() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializevw_ProductCategoryMap() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializevw_ProductImages() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeNop_RelatedProduct() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeNop_Download() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeNop_Product_Manufacturer_Mapping() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' This is the last of the fourteen ShouldSerialize methods, one for each table added in
    ''' InitClass.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializevw_ProductManufacturerMap() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Calls InitVars only when a member is removed from a watched collection. Add and Refresh
    ''' actions fall through with no work.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Returns a complex type whose content is a single xs:any in this DataSet's namespace. Before
    ''' returning, it makes sure the DataSet's full schema is in xs. A fresh dsProduct is built only
    ''' to read its namespace and schema, so no caller data is involved.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Overloads Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dsProduct = New dsProduct()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        ' GetSchemaSerializable produces the schema that the rest of the method compares or adds,
        ' keyed by its TargetNamespace.
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' If xs already holds schemas for this namespace, each one is written out and compared
        ' with this DataSet's schema. A match returns early so the same schema is not added twice.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                    ' s2 is reused for every candidate, so SetLength(0) drops the previous
                    ' candidate's bytes before the next schema is written.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' A length check comes first, so the byte-by-byte pass runs only for same-size
                    ' candidates. For example, a 480-byte candidate against a 500-byte schema is
                    ' skipped at once.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0

                        ' Both streams advance together, one byte per pass, and the loop stops at
                        ' the end of s1 or at the first differing byte. For example, with two
                        ' 500-byte schemas that first differ at byte 37, s1.Position stops at 37,
                        ' not 500, and the next candidate is tried.
                        Do While ((s1.Position <> s1.Length) _
                                    AndAlso (s1.ReadByte = s2.ReadByte))


                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If

                Loop
            Finally
                ' The memory streams are closed on every exit path, including the early Return
                ' inside the loop.
                If (Not (s1) Is Nothing) Then
                    s1.Close()
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close()
                End If
            End Try
        End If
        ' Reached when no identical schema was found, or when xs had nothing for the namespace.
        ' The schema is added so the returned xs:any type can be resolved against it.
        xs.Add(dsSchema)
        Return type
    End Function

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class Nop_ProductDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Builds an empty product table named "Nop_Product". InitClass runs between BeginInit and
        ''' EndInit so the table's setup is treated as one initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "Nop_Product"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        ''' <summary>
        ''' Copies the source table's name, prefix and minimum capacity, but neither its columns nor
        ''' its rows. The source must belong to a DataSet, because table.DataSet is read without a
        ''' check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table overrides
            ' its DataSet's value. Otherwise they stay unset, so the new table follows whichever
            ' DataSet it joins.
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

        ''' <summary>
        ''' The base constructor rebuilds columns and rows from the serialized stream. InitVars must
        ''' follow, or every column property would return Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        ''' <summary>
        ''' Each column property returns a field that InitVars fills. Until InitVars has run, or if
        ''' the named column does not exist, the property returns Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ProductIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProductId
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ShortDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShortDescription
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property FullDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFullDescription
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property AdminCommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdminComment
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TemplateIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemplateID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ShowOnHomePageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShowOnHomePage
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property MetaKeywordsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMetaKeywords
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property MetaDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMetaDescription
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property MetaTitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMetaTitle
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property SENameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property AllowCustomerReviewsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllowCustomerReviews
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property AllowCustomerRatingsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllowCustomerRatings
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property RatingSumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRatingSum
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TotalRatingVotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalRatingVotes
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property PublishedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPublished
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DeletedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeleted
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CreatedOnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreatedOn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property SKUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSKU
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property UpdatedOnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpdatedOn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property PictureIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPictureID
            End Get
        End Property

        ''' <summary>
        ''' Browsable(False) hides Count from property grids. The value is simply the live number of
        ''' rows, deleted-state rows included.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the base row at the given position to the typed row. An index outside 0 to Count-1
        ''' raises an exception from Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Nop_ProductRow
            Get
                Return CType(Me.Rows(index), Nop_ProductRow)
            End Get
        End Property

        Public Event Nop_ProductRowChanging As Nop_ProductRowChangeEventHandler

        Public Event Nop_ProductRowChanged As Nop_ProductRowChangeEventHandler

        Public Event Nop_ProductRowDeleting As Nop_ProductRowChangeEventHandler

        Public Event Nop_ProductRowDeleted As Nop_ProductRowChangeEventHandler

        ''' <summary>
        ''' The row must come from this table's NewRow. Rows.Add rejects a row that belongs to
        ''' another table or has already been added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddNop_ProductRow(ByVal row As Nop_ProductRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds and appends a row in one call. The values are placed by column position, not by
        ''' name, so this array must follow the table's column order exactly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddNop_ProductRow(ByVal Name As String, ByVal ShortDescription As String, ByVal FullDescription As String, ByVal AdminComment As String, ByVal TemplateID As Integer, ByVal ShowOnHomePage As Boolean, ByVal MetaKeywords As String, ByVal MetaDescription As String, ByVal MetaTitle As String, ByVal SEName As String, ByVal AllowCustomerReviews As Boolean, ByVal AllowCustomerRatings As Boolean, ByVal RatingSum As Integer, ByVal TotalRatingVotes As Integer, ByVal Published As Boolean, ByVal Deleted As Boolean, ByVal CreatedOn As Date, ByVal SKU As String, ByVal UpdatedOn As Date, ByVal PictureID As String) As Nop_ProductRow
            Dim rowNop_ProductRow As Nop_ProductRow = CType(Me.NewRow, Nop_ProductRow)
            ' The first slot is Nothing, so ProductId is not set by the caller and keeps the
            ' column's own default or generated value. The other 20 values fill ordinals 1 to 20.
            ' For example, TemplateID lands at ordinal 5 and PictureID, passed as a String, lands
            ' at ordinal 20.
            Dim columnValuesArray() As Object = New Object() {Nothing, Name, ShortDescription, FullDescription, AdminComment, TemplateID, ShowOnHomePage, MetaKeywords, MetaDescription, MetaTitle, SEName, AllowCustomerReviews, AllowCustomerRatings, RatingSum, TotalRatingVotes, Published, Deleted, CreatedOn, SKU, UpdatedOn, PictureID}
            rowNop_ProductRow.ItemArray = columnValuesArray
            ' The row joins the table only at this point, after ItemArray has set all fields, so
            ' row-change handlers see the complete values.
            Me.Rows.Add(rowNop_ProductRow)
            Return rowNop_ProductRow
        End Function

        ''' <summary>
        ''' Rows.Find looks up the primary key. It returns Nothing when no product has this
        ''' ProductId, and raises an exception if the table has no primary key defined.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByProductId(ByVal ProductId As Integer) As Nop_ProductRow
            Return CType(Me.Rows.Find(New Object() {ProductId}), Nop_ProductRow)
        End Function

        ''' <summary>
        ''' Enumerates the base Rows collection, so For Each yields items typed as DataRow or
        ''' Object, and callers must cast to Nop_ProductRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' The base Clone copies the schema but not the rows, and builds the copy through
        ''' CreateInstance, so the cast to Nop_ProductDataTable holds. InitVars then binds the
        ''' copy's own columns, because its column fields would otherwise be Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Nop_ProductDataTable = CType(MyBase.Clone, Nop_ProductDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' The base class calls this when it needs a new empty table of the same kind, as in Clone,
        ''' so the copies stay Nop_ProductDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Nop_ProductDataTable()
        End Function

        ''' <summary>
        ''' Re-binds every cached column field by name from the current Columns collection. The
        ''' columns must already exist. A renamed or missing column leaves its field Nothing without
        ''' any error, so these names must match the table's column names exactly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnProductId = MyBase.Columns("ProductId")
            Me.columnName = MyBase.Columns("Name")
            Me.columnShortDescription = MyBase.Columns("ShortDescription")
            Me.columnFullDescription = MyBase.Columns("FullDescription")
            Me.columnAdminComment = MyBase.Columns("AdminComment")
            Me.columnTemplateID = MyBase.Columns("TemplateID")
            Me.columnShowOnHomePage = MyBase.Columns("ShowOnHomePage")
            Me.columnMetaKeywords = MyBase.Columns("MetaKeywords")
            Me.columnMetaDescription = MyBase.Columns("MetaDescription")
            Me.columnMetaTitle = MyBase.Columns("MetaTitle")
            Me.columnSEName = MyBase.Columns("SEName")
            Me.columnAllowCustomerReviews = MyBase.Columns("AllowCustomerReviews")
            Me.columnAllowCustomerRatings = MyBase.Columns("AllowCustomerRatings")
            Me.columnRatingSum = MyBase.Columns("RatingSum")
            Me.columnTotalRatingVotes = MyBase.Columns("TotalRatingVotes")
            Me.columnPublished = MyBase.Columns("Published")
            Me.columnDeleted = MyBase.Columns("Deleted")
            Me.columnCreatedOn = MyBase.Columns("CreatedOn")
            Me.columnSKU = MyBase.Columns("SKU")
            Me.columnUpdatedOn = MyBase.Columns("UpdatedOn")
            Me.columnPictureID = MyBase.Columns("PictureID")
        End Sub

    End Class

End Class
