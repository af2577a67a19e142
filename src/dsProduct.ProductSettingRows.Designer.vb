Partial Public Class dsProduct
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class vw_ProductManufacturerMapDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
            attribute2.FixedValue = "vw_ProductManufacturerMapDataTable"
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
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Nop_ProductRow
        Inherits Global.System.Data.DataRow
        
        Private tableNop_Product As Nop_ProductDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNop_Product = CType(Me.Table,Nop_ProductDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProductId() As Integer
            Get
                Return CType(Me(Me.tableNop_Product.ProductIdColumn),Integer)
            End Get
            Set
                Me(Me.tableNop_Product.ProductIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tableNop_Product.NameColumn),String)
            End Get
            Set
                Me(Me.tableNop_Product.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShortDescription() As String
            Get
                Return CType(Me(Me.tableNop_Product.ShortDescriptionColumn),String)
            End Get
            Set
                Me(Me.tableNop_Product.ShortDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FullDescription() As String
            Get
                Return CType(Me(Me.tableNop_Product.FullDescriptionColumn),String)
            End Get
            Set
                Me(Me.tableNop_Product.FullDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AdminComment() As String
            Get
                Return CType(Me(Me.tableNop_Product.AdminCommentColumn),String)
            End Get
            Set
                Me(Me.tableNop_Product.AdminCommentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TemplateID() As Integer
            Get
                Return CType(Me(Me.tableNop_Product.TemplateIDColumn),Integer)
            End Get
            Set
                Me(Me.tableNop_Product.TemplateIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShowOnHomePage() As Boolean
            Get
                Return CType(Me(Me.tableNop_Product.ShowOnHomePageColumn),Boolean)
            End Get
            Set
                Me(Me.tableNop_Product.ShowOnHomePageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MetaKeywords() As String
            Get
                Return CType(Me(Me.tableNop_Product.MetaKeywordsColumn),String)
            End Get
            Set
                Me(Me.tableNop_Product.MetaKeywordsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MetaDescription() As String
            Get
                Return CType(Me(Me.tableNop_Product.MetaDescriptionColumn),String)
            End Get
            Set
                Me(Me.tableNop_Product.MetaDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MetaTitle() As String
            Get
                Return CType(Me(Me.tableNop_Product.MetaTitleColumn),String)
            End Get
            Set
                Me(Me.tableNop_Product.MetaTitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SEName() As String
            Get
                Return CType(Me(Me.tableNop_Product.SENameColumn),String)
            End Get
            Set
                Me(Me.tableNop_Product.SENameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AllowCustomerReviews() As Boolean
            Get
                Return CType(Me(Me.tableNop_Product.AllowCustomerReviewsColumn),Boolean)
            End Get
            Set
                Me(Me.tableNop_Product.AllowCustomerReviewsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AllowCustomerRatings() As Boolean
            Get
                Return CType(Me(Me.tableNop_Product.AllowCustomerRatingsColumn),Boolean)
            End Get
            Set
                Me(Me.tableNop_Product.AllowCustomerRatingsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RatingSum() As Integer
            Get
                Return CType(Me(Me.tableNop_Product.RatingSumColumn),Integer)
            End Get
            Set
                Me(Me.tableNop_Product.RatingSumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalRatingVotes() As Integer
            Get
                Return CType(Me(Me.tableNop_Product.TotalRatingVotesColumn),Integer)
            End Get
            Set
                Me(Me.tableNop_Product.TotalRatingVotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Published() As Boolean
            Get
                Return CType(Me(Me.tableNop_Product.PublishedColumn),Boolean)
            End Get
            Set
                Me(Me.tableNop_Product.PublishedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Deleted() As Boolean
            Get
                Return CType(Me(Me.tableNop_Product.DeletedColumn),Boolean)
            End Get
            Set
                Me(Me.tableNop_Product.DeletedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreatedOn() As Date
            Get
                Return CType(Me(Me.tableNop_Product.CreatedOnColumn),Date)
            End Get
            Set
                Me(Me.tableNop_Product.CreatedOnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SKU() As String
            Get
                If Me.IsSKUNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableNop_Product.SKUColumn),String)
                End If
            End Get
            Set
                Me(Me.tableNop_Product.SKUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpdatedOn() As Date
            Get
                Return CType(Me(Me.tableNop_Product.UpdatedOnColumn),Date)
            End Get
            Set
                Me(Me.tableNop_Product.UpdatedOnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PictureID() As String
            Get
                If Me.IsPictureIDNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableNop_Product.PictureIDColumn),String)
                End If
            End Get
            Set
                Me(Me.tableNop_Product.PictureIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSKUNull() As Boolean
            Return Me.IsNull(Me.tableNop_Product.SKUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSKUNull()
            Me(Me.tableNop_Product.SKUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPictureIDNull() As Boolean
            Return Me.IsNull(Me.tableNop_Product.PictureIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPictureIDNull()
            Me(Me.tableNop_Product.PictureIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetNop_ProductVariantRows() As Nop_ProductVariantRow()
            If (Me.Table.ChildRelations("FK_Nop_ProductVariant_Nop_Product1") Is Nothing) Then
                Return New Nop_ProductVariantRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Nop_ProductVariant_Nop_Product1")),Nop_ProductVariantRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetNop_ProductPictureRows() As Nop_ProductPictureRow()
            If (Me.Table.ChildRelations("FK_Nop_ProductPicture_Nop_Product") Is Nothing) Then
                Return New Nop_ProductPictureRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Nop_ProductPicture_Nop_Product")),Nop_ProductPictureRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetNop_RelatedProductRows() As Nop_RelatedProductRow()
            If (Me.Table.ChildRelations("FK_Nop_RelatedProduct_Nop_Product") Is Nothing) Then
                Return New Nop_RelatedProductRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Nop_RelatedProduct_Nop_Product")),Nop_RelatedProductRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetNop_Product_Manufacturer_MappingRows() As Nop_Product_Manufacturer_MappingRow()
            If (Me.Table.ChildRelations("FK_Nop_Product_Manufacturer_Mapping_Nop_Product1") Is Nothing) Then
                Return New Nop_Product_Manufacturer_MappingRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Nop_Product_Manufacturer_Mapping_Nop_Product1")),Nop_Product_Manufacturer_MappingRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Nop_ManufacturerRow
        Inherits Global.System.Data.DataRow
        
        Private tableNop_Manufacturer As Nop_ManufacturerDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNop_Manufacturer = CType(Me.Table,Nop_ManufacturerDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ManufacturerID() As Integer
            Get
                Return CType(Me(Me.tableNop_Manufacturer.ManufacturerIDColumn),Integer)
            End Get
            Set
                Me(Me.tableNop_Manufacturer.ManufacturerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tableNop_Manufacturer.NameColumn),String)
            End Get
            Set
                Me(Me.tableNop_Manufacturer.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetNop_Product_Manufacturer_MappingRows() As Nop_Product_Manufacturer_MappingRow()
            If (Me.Table.ChildRelations("FK_Nop_Product_Manufacturer_Mapping_Nop_Manufacturer1") Is Nothing) Then
                Return New Nop_Product_Manufacturer_MappingRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Nop_Product_Manufacturer_Mapping_Nop_Manufacturer1")),Nop_Product_Manufacturer_MappingRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class NoP_TaxRow
        Inherits Global.System.Data.DataRow
        
        Private tableNoP_Tax As NoP_TaxDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNoP_Tax = CType(Me.Table,NoP_TaxDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TaxRateID() As Integer
            Get
                Return CType(Me(Me.tableNoP_Tax.TaxRateIDColumn),Integer)
            End Get
            Set
                Me(Me.tableNoP_Tax.TaxRateIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TaxCategoryID() As Integer
            Get
                Return CType(Me(Me.tableNoP_Tax.TaxCategoryIDColumn),Integer)
            End Get
            Set
                Me(Me.tableNoP_Tax.TaxCategoryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CountryID() As Integer
            Get
                Return CType(Me(Me.tableNoP_Tax.CountryIDColumn),Integer)
            End Get
            Set
                Me(Me.tableNoP_Tax.CountryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StateProvinceID() As Integer
            Get
                Return CType(Me(Me.tableNoP_Tax.StateProvinceIDColumn),Integer)
            End Get
            Set
                Me(Me.tableNoP_Tax.StateProvinceIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tableNoP_Tax.NameColumn),String)
            End Get
            Set
                Me(Me.tableNoP_Tax.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Expr1() As String
            Get
                Return CType(Me(Me.tableNoP_Tax.Expr1Column),String)
            End Get
            Set
                Me(Me.tableNoP_Tax.Expr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Expr2() As String
            Get
                Return CType(Me(Me.tableNoP_Tax.Expr2Column),String)
            End Get
            Set
                Me(Me.tableNoP_Tax.Expr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Abbreviation() As String
            Get
                Return CType(Me(Me.tableNoP_Tax.AbbreviationColumn),String)
            End Get
            Set
                Me(Me.tableNoP_Tax.AbbreviationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Zip() As String
            Get
                Return CType(Me(Me.tableNoP_Tax.ZipColumn),String)
            End Get
            Set
                Me(Me.tableNoP_Tax.ZipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Percentage() As Decimal
            Get
                Return CType(Me(Me.tableNoP_Tax.PercentageColumn),Decimal)
            End Get
            Set
                Me(Me.tableNoP_Tax.PercentageColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Nop_SettingRow
        Inherits Global.System.Data.DataRow
        
        Private tableNop_Setting As Nop_SettingDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNop_Setting = CType(Me.Table,Nop_SettingDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SettingID() As Integer
            Get
                Return CType(Me(Me.tableNop_Setting.SettingIDColumn),Integer)
            End Get
            Set
                Me(Me.tableNop_Setting.SettingIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tableNop_Setting.NameColumn),String)
            End Get
            Set
                Me(Me.tableNop_Setting.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Value() As String
            Get
                Return CType(Me(Me.tableNop_Setting.ValueColumn),String)
            End Get
            Set
                Me(Me.tableNop_Setting.ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Return CType(Me(Me.tableNop_Setting.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tableNop_Setting.DescriptionColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Nop_ProductVariantRow
        Inherits Global.System.Data.DataRow
        
        Private tableNop_ProductVariant As Nop_ProductVariantDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNop_ProductVariant = CType(Me.Table,Nop_ProductVariantDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProductVariantId() As Integer
            Get
                Return CType(Me(Me.tableNop_ProductVariant.ProductVariantIdColumn),Integer)
            End Get
            Set
                Me(Me.tableNop_ProductVariant.ProductVariantIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProductID() As Integer
            Get
                Return CType(Me(Me.tableNop_ProductVariant.ProductIDColumn),Integer)
            End Get
            Set
                Me(Me.tableNop_ProductVariant.ProductIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tableNop_ProductVariant.NameColumn),String)
            End Get
            Set
                Me(Me.tableNop_ProductVariant.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SKU() As String
            Get
                Return CType(Me(Me.tableNop_ProductVariant.SKUColumn),String)
            End Get
            Set
                Me(Me.tableNop_ProductVariant.SKUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Return CType(Me(Me.tableNop_ProductVariant.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tableNop_ProductVariant.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AdminComment() As String
            Get
                Return CType(Me(Me.tableNop_ProductVariant.AdminCommentColumn),String)
            End Get
            Set
                Me(Me.tableNop_ProductVariant.AdminCommentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ManufacturerPartNumber() As String
            Get
                Return CType(Me(Me.tableNop_ProductVariant.ManufacturerPartNumberColumn),String)
            End Get
            Set
                Me(Me.tableNop_ProductVariant.ManufacturerPartNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsDownload() As Boolean
            Get
                Return CType(Me(Me.tableNop_ProductVariant.IsDownloadColumn),Boolean)
            End Get
            Set
                Me(Me.tableNop_ProductVariant.IsDownloadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DownloadID() As Integer
            Get
                Return CType(Me(Me.tableNop_ProductVariant.DownloadIDColumn),Integer)
            End Get
            Set
                Me(Me.tableNop_ProductVariant.DownloadIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnlimitedDownloads() As Boolean
            Get
                Return CType(Me(Me.tableNop_ProductVariant.UnlimitedDownloadsColumn),Boolean)
            End Get
            Set
                Me(Me.tableNop_ProductVariant.UnlimitedDownloadsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MaxNumberOfDownloads() As Integer
            Get
                Return CType(Me(Me.tableNop_ProductVariant.MaxNumberOfDownloadsColumn),Integer)
            End Get
            Set
                Me(Me.tableNop_ProductVariant.MaxNumberOfDownloadsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HasSampleDownload() As Boolean
            Get
                Return CType(Me(Me.tableNop_ProductVariant.HasSampleDownloadColumn),Boolean)
            End Get
            Set
                Me(Me.tableNop_ProductVariant.HasSampleDownloadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SampleDownloadID() As Integer
            Get
                Return CType(Me(Me.tableNop_ProductVariant.SampleDownloadIDColumn),Integer)
            End Get
            Set
                Me(Me.tableNop_ProductVariant.SampleDownloadIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsShipEnabled() As Boolean
            Get
                Return CType(Me(Me.tableNop_ProductVariant.IsShipEnabledColumn),Boolean)
            End Get
            Set
                Me(Me.tableNop_ProductVariant.IsShipEnabledColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsFreeShipping() As Boolean
            Get
                Return CType(Me(Me.tableNop_ProductVariant.IsFreeShippingColumn),Boolean)
            End Get
            Set
                Me(Me.tableNop_ProductVariant.IsFreeShippingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AdditionalShippingCharge() As Decimal
            Get
                Return CType(Me(Me.tableNop_ProductVariant.AdditionalShippingChargeColumn),Decimal)
            End Get
            Set
                Me(Me.tableNop_ProductVariant.AdditionalShippingChargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsTaxExempt() As Boolean
            Get
                Return CType(Me(Me.tableNop_ProductVariant.IsTaxExemptColumn),Boolean)
            End Get
            Set
                Me(Me.tableNop_ProductVariant.IsTaxExemptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TaxCategoryID() As Integer
            Get
                Return CType(Me(Me.tableNop_ProductVariant.TaxCategoryIDColumn),Integer)
            End Get
            Set
                Me(Me.tableNop_ProductVariant.TaxCategoryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ManageInventory() As Integer
            Get
                Return CType(Me(Me.tableNop_ProductVariant.ManageInventoryColumn),Integer)
            End Get
            Set
                Me(Me.tableNop_ProductVariant.ManageInventoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StockQuantity() As Integer
            Get
                Return CType(Me(Me.tableNop_ProductVariant.StockQuantityColumn),Integer)
            End Get
            Set
                Me(Me.tableNop_ProductVariant.StockQuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MinStockQuantity() As Integer
            Get
                Return CType(Me(Me.tableNop_ProductVariant.MinStockQuantityColumn),Integer)
            End Get
            Set
                Me(Me.tableNop_ProductVariant.MinStockQuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LowStockActivityID() As Integer
            Get
                Return CType(Me(Me.tableNop_ProductVariant.LowStockActivityIDColumn),Integer)
            End Get
            Set
                Me(Me.tableNop_ProductVariant.LowStockActivityIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NotifyAdminForQuantityBelow() As Integer
            Get
                Return CType(Me(Me.tableNop_ProductVariant.NotifyAdminForQuantityBelowColumn),Integer)
            End Get
            Set
                Me(Me.tableNop_ProductVariant.NotifyAdminForQuantityBelowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OrderMinimumQuantity() As Integer
            Get
                Return CType(Me(Me.tableNop_ProductVariant.OrderMinimumQuantityColumn),Integer)
            End Get
            Set
                Me(Me.tableNop_ProductVariant.OrderMinimumQuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OrderMaximumQuantity() As Integer
            Get
                Return CType(Me(Me.tableNop_ProductVariant.OrderMaximumQuantityColumn),Integer)
            End Get
            Set
                Me(Me.tableNop_ProductVariant.OrderMaximumQuantityColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
