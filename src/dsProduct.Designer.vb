'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsProduct"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsProduct
    Inherits Global.System.Data.DataSet
    
    Private tableNop_Product As Nop_ProductDataTable
    
    Private tableNop_Manufacturer As Nop_ManufacturerDataTable
    
    Private tableNoP_Tax As NoP_TaxDataTable
    
    Private tableNop_Setting As Nop_SettingDataTable
    
    Private tableNop_ProductVariant As Nop_ProductVariantDataTable
    
    Private tableNop_ProductPicture As Nop_ProductPictureDataTable
    
    Private tableNop_Picture As Nop_PictureDataTable
    
    Private tablevw_ProductToProductVariant As vw_ProductToProductVariantDataTable
    
    Private tablevw_ProductCategoryMap As vw_ProductCategoryMapDataTable
    
    Private tablevw_ProductImages As vw_ProductImagesDataTable
    
    Private tableNop_RelatedProduct As Nop_RelatedProductDataTable
    
    Private tableNop_Download As Nop_DownloadDataTable
    
    Private tableNop_Product_Manufacturer_Mapping As Nop_Product_Manufacturer_MappingDataTable
    
    Private tablevw_ProductManufacturerMap As vw_ProductManufacturerMapDataTable
    
    Private relationFK_Nop_ProductVariant_Nop_Product1 As Global.System.Data.DataRelation
    
    Private relationFK_Nop_ProductPicture_Nop_Product As Global.System.Data.DataRelation
    
    Private relationFK_Nop_ProductPicture_Nop_Picture As Global.System.Data.DataRelation
    
    Private relationFK_Nop_ProductVariant_Nop_Product11 As Global.System.Data.DataRelation
    
    Private relationFK_Nop_ProductPicture_Nop_Product1 As Global.System.Data.DataRelation
    
    Private relationFK_Nop_ProductVariant_Nop_Product12 As Global.System.Data.DataRelation
    
    Private relationFK_Nop_ProductPicture_Nop_Product2 As Global.System.Data.DataRelation
    
    Private relationFK_Nop_ProductPicture_Nop_Picture1 As Global.System.Data.DataRelation
    
    Private relationFK_Nop_RelatedProduct_Nop_Product As Global.System.Data.DataRelation
    
    Private relationFK_Nop_Product_Manufacturer_Mapping_Nop_Manufacturer1 As Global.System.Data.DataRelation
    
    Private relationFK_Nop_Product_Manufacturer_Mapping_Nop_Product1 As Global.System.Data.DataRelation
    
    Private relationFK_Nop_Product_Manufacturer_Mapping_Nop_Manufacturer11 As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Nop_Product")) Is Nothing) Then
                MyBase.Tables.Add(New Nop_ProductDataTable(ds.Tables("Nop_Product")))
            End If
            If (Not (ds.Tables("Nop_Manufacturer")) Is Nothing) Then
                MyBase.Tables.Add(New Nop_ManufacturerDataTable(ds.Tables("Nop_Manufacturer")))
            End If
            If (Not (ds.Tables("NoP_Tax")) Is Nothing) Then
                MyBase.Tables.Add(New NoP_TaxDataTable(ds.Tables("NoP_Tax")))
            End If
            If (Not (ds.Tables("Nop_Setting")) Is Nothing) Then
                MyBase.Tables.Add(New Nop_SettingDataTable(ds.Tables("Nop_Setting")))
            End If
            If (Not (ds.Tables("Nop_ProductVariant")) Is Nothing) Then
                MyBase.Tables.Add(New Nop_ProductVariantDataTable(ds.Tables("Nop_ProductVariant")))
            End If
            If (Not (ds.Tables("Nop_ProductPicture")) Is Nothing) Then
                MyBase.Tables.Add(New Nop_ProductPictureDataTable(ds.Tables("Nop_ProductPicture")))
            End If
            If (Not (ds.Tables("Nop_Picture")) Is Nothing) Then
                MyBase.Tables.Add(New Nop_PictureDataTable(ds.Tables("Nop_Picture")))
            End If
            If (Not (ds.Tables("vw_ProductToProductVariant")) Is Nothing) Then
                MyBase.Tables.Add(New vw_ProductToProductVariantDataTable(ds.Tables("vw_ProductToProductVariant")))
            End If
            If (Not (ds.Tables("vw_ProductCategoryMap")) Is Nothing) Then
                MyBase.Tables.Add(New vw_ProductCategoryMapDataTable(ds.Tables("vw_ProductCategoryMap")))
            End If
            If (Not (ds.Tables("vw_ProductImages")) Is Nothing) Then
                MyBase.Tables.Add(New vw_ProductImagesDataTable(ds.Tables("vw_ProductImages")))
            End If
            If (Not (ds.Tables("Nop_RelatedProduct")) Is Nothing) Then
                MyBase.Tables.Add(New Nop_RelatedProductDataTable(ds.Tables("Nop_RelatedProduct")))
            End If
            If (Not (ds.Tables("Nop_Download")) Is Nothing) Then
                MyBase.Tables.Add(New Nop_DownloadDataTable(ds.Tables("Nop_Download")))
            End If
            If (Not (ds.Tables("Nop_Product_Manufacturer_Mapping")) Is Nothing) Then
                MyBase.Tables.Add(New Nop_Product_Manufacturer_MappingDataTable(ds.Tables("Nop_Product_Manufacturer_Mapping")))
            End If
            If (Not (ds.Tables("vw_ProductManufacturerMap")) Is Nothing) Then
                MyBase.Tables.Add(New vw_ProductManufacturerMapDataTable(ds.Tables("vw_ProductManufacturerMap")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Nop_Product() As Nop_ProductDataTable
        Get
            Return Me.tableNop_Product
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Nop_Manufacturer() As Nop_ManufacturerDataTable
        Get
            Return Me.tableNop_Manufacturer
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NoP_Tax() As NoP_TaxDataTable
        Get
            Return Me.tableNoP_Tax
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Nop_Setting() As Nop_SettingDataTable
        Get
            Return Me.tableNop_Setting
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Nop_ProductVariant() As Nop_ProductVariantDataTable
        Get
            Return Me.tableNop_ProductVariant
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Nop_ProductPicture() As Nop_ProductPictureDataTable
        Get
            Return Me.tableNop_ProductPicture
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Nop_Picture() As Nop_PictureDataTable
        Get
            Return Me.tableNop_Picture
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vw_ProductToProductVariant() As vw_ProductToProductVariantDataTable
        Get
            Return Me.tablevw_ProductToProductVariant
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vw_ProductCategoryMap() As vw_ProductCategoryMapDataTable
        Get
            Return Me.tablevw_ProductCategoryMap
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vw_ProductImages() As vw_ProductImagesDataTable
        Get
            Return Me.tablevw_ProductImages
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Nop_RelatedProduct() As Nop_RelatedProductDataTable
        Get
            Return Me.tableNop_RelatedProduct
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Nop_Download() As Nop_DownloadDataTable
        Get
            Return Me.tableNop_Download
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Nop_Product_Manufacturer_Mapping() As Nop_Product_Manufacturer_MappingDataTable
        Get
            Return Me.tableNop_Product_Manufacturer_Mapping
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vw_ProductManufacturerMap() As vw_ProductManufacturerMapDataTable
        Get
            Return Me.tablevw_ProductManufacturerMap
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsProduct = CType(MyBase.Clone,dsProduct)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("Nop_Product")) Is Nothing) Then
                MyBase.Tables.Add(New Nop_ProductDataTable(ds.Tables("Nop_Product")))
            End If
            If (Not (ds.Tables("Nop_Manufacturer")) Is Nothing) Then
                MyBase.Tables.Add(New Nop_ManufacturerDataTable(ds.Tables("Nop_Manufacturer")))
            End If
            If (Not (ds.Tables("NoP_Tax")) Is Nothing) Then
                MyBase.Tables.Add(New NoP_TaxDataTable(ds.Tables("NoP_Tax")))
            End If
            If (Not (ds.Tables("Nop_Setting")) Is Nothing) Then
                MyBase.Tables.Add(New Nop_SettingDataTable(ds.Tables("Nop_Setting")))
            End If
            If (Not (ds.Tables("Nop_ProductVariant")) Is Nothing) Then
                MyBase.Tables.Add(New Nop_ProductVariantDataTable(ds.Tables("Nop_ProductVariant")))
            End If
            If (Not (ds.Tables("Nop_ProductPicture")) Is Nothing) Then
                MyBase.Tables.Add(New Nop_ProductPictureDataTable(ds.Tables("Nop_ProductPicture")))
            End If
            If (Not (ds.Tables("Nop_Picture")) Is Nothing) Then
                MyBase.Tables.Add(New Nop_PictureDataTable(ds.Tables("Nop_Picture")))
            End If
            If (Not (ds.Tables("vw_ProductToProductVariant")) Is Nothing) Then
                MyBase.Tables.Add(New vw_ProductToProductVariantDataTable(ds.Tables("vw_ProductToProductVariant")))
            End If
            If (Not (ds.Tables("vw_ProductCategoryMap")) Is Nothing) Then
                MyBase.Tables.Add(New vw_ProductCategoryMapDataTable(ds.Tables("vw_ProductCategoryMap")))
            End If
            If (Not (ds.Tables("vw_ProductImages")) Is Nothing) Then
                MyBase.Tables.Add(New vw_ProductImagesDataTable(ds.Tables("vw_ProductImages")))
            End If
            If (Not (ds.Tables("Nop_RelatedProduct")) Is Nothing) Then
                MyBase.Tables.Add(New Nop_RelatedProductDataTable(ds.Tables("Nop_RelatedProduct")))
            End If
            If (Not (ds.Tables("Nop_Download")) Is Nothing) Then
                MyBase.Tables.Add(New Nop_DownloadDataTable(ds.Tables("Nop_Download")))
            End If
            If (Not (ds.Tables("Nop_Product_Manufacturer_Mapping")) Is Nothing) Then
                MyBase.Tables.Add(New Nop_Product_Manufacturer_MappingDataTable(ds.Tables("Nop_Product_Manufacturer_Mapping")))
            End If
            If (Not (ds.Tables("vw_ProductManufacturerMap")) Is Nothing) Then
                MyBase.Tables.Add(New vw_ProductManufacturerMapDataTable(ds.Tables("vw_ProductManufacturerMap")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableNop_Product = CType(MyBase.Tables("Nop_Product"),Nop_ProductDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNop_Product) Is Nothing) Then
                Me.tableNop_Product.InitVars
            End If
        End If
        Me.tableNop_Manufacturer = CType(MyBase.Tables("Nop_Manufacturer"),Nop_ManufacturerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNop_Manufacturer) Is Nothing) Then
                Me.tableNop_Manufacturer.InitVars
            End If
        End If
        Me.tableNoP_Tax = CType(MyBase.Tables("NoP_Tax"),NoP_TaxDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNoP_Tax) Is Nothing) Then
                Me.tableNoP_Tax.InitVars
            End If
        End If
        Me.tableNop_Setting = CType(MyBase.Tables("Nop_Setting"),Nop_SettingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNop_Setting) Is Nothing) Then
                Me.tableNop_Setting.InitVars
            End If
        End If
        Me.tableNop_ProductVariant = CType(MyBase.Tables("Nop_ProductVariant"),Nop_ProductVariantDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNop_ProductVariant) Is Nothing) Then
                Me.tableNop_ProductVariant.InitVars
            End If
        End If
        Me.tableNop_ProductPicture = CType(MyBase.Tables("Nop_ProductPicture"),Nop_ProductPictureDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNop_ProductPicture) Is Nothing) Then
                Me.tableNop_ProductPicture.InitVars
            End If
        End If
        Me.tableNop_Picture = CType(MyBase.Tables("Nop_Picture"),Nop_PictureDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNop_Picture) Is Nothing) Then
                Me.tableNop_Picture.InitVars
            End If
        End If
        Me.tablevw_ProductToProductVariant = CType(MyBase.Tables("vw_ProductToProductVariant"),vw_ProductToProductVariantDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevw_ProductToProductVariant) Is Nothing) Then
                Me.tablevw_ProductToProductVariant.InitVars
            End If
        End If
        Me.tablevw_ProductCategoryMap = CType(MyBase.Tables("vw_ProductCategoryMap"),vw_ProductCategoryMapDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevw_ProductCategoryMap) Is Nothing) Then
                Me.tablevw_ProductCategoryMap.InitVars
            End If
        End If
        Me.tablevw_ProductImages = CType(MyBase.Tables("vw_ProductImages"),vw_ProductImagesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevw_ProductImages) Is Nothing) Then
                Me.tablevw_ProductImages.InitVars
            End If
        End If
        Me.tableNop_RelatedProduct = CType(MyBase.Tables("Nop_RelatedProduct"),Nop_RelatedProductDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNop_RelatedProduct) Is Nothing) Then
                Me.tableNop_RelatedProduct.InitVars
            End If
        End If
        Me.tableNop_Download = CType(MyBase.Tables("Nop_Download"),Nop_DownloadDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNop_Download) Is Nothing) Then
                Me.tableNop_Download.InitVars
            End If
        End If
        Me.tableNop_Product_Manufacturer_Mapping = CType(MyBase.Tables("Nop_Product_Manufacturer_Mapping"),Nop_Product_Manufacturer_MappingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNop_Product_Manufacturer_Mapping) Is Nothing) Then
                Me.tableNop_Product_Manufacturer_Mapping.InitVars
            End If
        End If
        Me.tablevw_ProductManufacturerMap = CType(MyBase.Tables("vw_ProductManufacturerMap"),vw_ProductManufacturerMapDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevw_ProductManufacturerMap) Is Nothing) Then
                Me.tablevw_ProductManufacturerMap.InitVars
            End If
        End If
        Me.relationFK_Nop_ProductVariant_Nop_Product1 = Me.Relations("FK_Nop_ProductVariant_Nop_Product1")
        Me.relationFK_Nop_ProductPicture_Nop_Product = Me.Relations("FK_Nop_ProductPicture_Nop_Product")
        Me.relationFK_Nop_ProductPicture_Nop_Picture = Me.Relations("FK_Nop_ProductPicture_Nop_Picture")
        Me.relationFK_Nop_ProductVariant_Nop_Product11 = Me.Relations("FK_Nop_ProductVariant_Nop_Product11")
        Me.relationFK_Nop_ProductPicture_Nop_Product1 = Me.Relations("FK_Nop_ProductPicture_Nop_Product1")
        Me.relationFK_Nop_ProductVariant_Nop_Product12 = Me.Relations("FK_Nop_ProductVariant_Nop_Product12")
        Me.relationFK_Nop_ProductPicture_Nop_Product2 = Me.Relations("FK_Nop_ProductPicture_Nop_Product2")
        Me.relationFK_Nop_ProductPicture_Nop_Picture1 = Me.Relations("FK_Nop_ProductPicture_Nop_Picture1")
        Me.relationFK_Nop_RelatedProduct_Nop_Product = Me.Relations("FK_Nop_RelatedProduct_Nop_Product")
        Me.relationFK_Nop_Product_Manufacturer_Mapping_Nop_Manufacturer1 = Me.Relations("FK_Nop_Product_Manufacturer_Mapping_Nop_Manufacturer1")
        Me.relationFK_Nop_Product_Manufacturer_Mapping_Nop_Product1 = Me.Relations("FK_Nop_Product_Manufacturer_Mapping_Nop_Product1")
        Me.relationFK_Nop_Product_Manufacturer_Mapping_Nop_Manufacturer11 = Me.Relations("FK_Nop_Product_Manufacturer_Mapping_Nop_Manufacturer11")
    End Sub
    
    Public Delegate Sub Nop_ProductRowChangeEventHandler(ByVal sender As Object, ByVal e As Nop_ProductRowChangeEvent)
    
    Public Delegate Sub Nop_ManufacturerRowChangeEventHandler(ByVal sender As Object, ByVal e As Nop_ManufacturerRowChangeEvent)
    
    Public Delegate Sub NoP_TaxRowChangeEventHandler(ByVal sender As Object, ByVal e As NoP_TaxRowChangeEvent)
    
    Public Delegate Sub Nop_SettingRowChangeEventHandler(ByVal sender As Object, ByVal e As Nop_SettingRowChangeEvent)
    
    Public Delegate Sub Nop_ProductVariantRowChangeEventHandler(ByVal sender As Object, ByVal e As Nop_ProductVariantRowChangeEvent)
    
    Public Delegate Sub Nop_ProductPictureRowChangeEventHandler(ByVal sender As Object, ByVal e As Nop_ProductPictureRowChangeEvent)
    
    Public Delegate Sub Nop_PictureRowChangeEventHandler(ByVal sender As Object, ByVal e As Nop_PictureRowChangeEvent)
    
    Public Delegate Sub vw_ProductToProductVariantRowChangeEventHandler(ByVal sender As Object, ByVal e As vw_ProductToProductVariantRowChangeEvent)
    
    Public Delegate Sub vw_ProductCategoryMapRowChangeEventHandler(ByVal sender As Object, ByVal e As vw_ProductCategoryMapRowChangeEvent)
    
    Public Delegate Sub vw_ProductImagesRowChangeEventHandler(ByVal sender As Object, ByVal e As vw_ProductImagesRowChangeEvent)
    
    Public Delegate Sub Nop_RelatedProductRowChangeEventHandler(ByVal sender As Object, ByVal e As Nop_RelatedProductRowChangeEvent)
    
    Public Delegate Sub Nop_DownloadRowChangeEventHandler(ByVal sender As Object, ByVal e As Nop_DownloadRowChangeEvent)
    
    Public Delegate Sub Nop_Product_Manufacturer_MappingRowChangeEventHandler(ByVal sender As Object, ByVal e As Nop_Product_Manufacturer_MappingRowChangeEvent)
    
    Public Delegate Sub vw_ProductManufacturerMapRowChangeEventHandler(ByVal sender As Object, ByVal e As vw_ProductManufacturerMapRowChangeEvent)
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class vw_ProductToProductVariantRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As vw_ProductToProductVariantRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As vw_ProductToProductVariantRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As vw_ProductToProductVariantRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class vw_ProductManufacturerMapRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As vw_ProductManufacturerMapRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As vw_ProductManufacturerMapRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As vw_ProductManufacturerMapRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class vw_ProductImagesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As vw_ProductImagesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As vw_ProductImagesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As vw_ProductImagesRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class vw_ProductCategoryMapRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As vw_ProductCategoryMapRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As vw_ProductCategoryMapRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As vw_ProductCategoryMapRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Nop_RelatedProductRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Nop_RelatedProductRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As Nop_RelatedProductRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As Nop_RelatedProductRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Nop_Product_Manufacturer_MappingRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Nop_Product_Manufacturer_MappingRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As Nop_Product_Manufacturer_MappingRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As Nop_Product_Manufacturer_MappingRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Nop_DownloadRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Nop_DownloadRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As Nop_DownloadRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As Nop_DownloadRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
End Class
