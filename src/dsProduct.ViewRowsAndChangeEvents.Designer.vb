Option Strict Off
Option Explicit On

Partial Public Class dsProduct
    Inherits Global.System.Data.DataSet
    
    Partial Public Class vw_ProductToProductVariantRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StockQuantity() As Integer
            Get
                Return CType(Me(Me.tablevw_ProductToProductVariant.StockQuantityColumn),Integer)
            End Get
            Set
                Me(Me.tablevw_ProductToProductVariant.StockQuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Weight() As Double
            Get
                Return CType(Me(Me.tablevw_ProductToProductVariant.WeightColumn),Double)
            End Get
            Set
                Me(Me.tablevw_ProductToProductVariant.WeightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Length() As Decimal
            Get
                Return CType(Me(Me.tablevw_ProductToProductVariant.LengthColumn),Decimal)
            End Get
            Set
                Me(Me.tablevw_ProductToProductVariant.LengthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Width() As Decimal
            Get
                Return CType(Me(Me.tablevw_ProductToProductVariant.WidthColumn),Decimal)
            End Get
            Set
                Me(Me.tablevw_ProductToProductVariant.WidthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Height() As Decimal
            Get
                Return CType(Me(Me.tablevw_ProductToProductVariant.HeightColumn),Decimal)
            End Get
            Set
                Me(Me.tablevw_ProductToProductVariant.HeightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Expr1() As Boolean
            Get
                Return CType(Me(Me.tablevw_ProductToProductVariant.Expr1Column),Boolean)
            End Get
            Set
                Me(Me.tablevw_ProductToProductVariant.Expr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Expr2() As Boolean
            Get
                Return CType(Me(Me.tablevw_ProductToProductVariant.Expr2Column),Boolean)
            End Get
            Set
                Me(Me.tablevw_ProductToProductVariant.Expr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DisplayOrder() As Integer
            Get
                Return CType(Me(Me.tablevw_ProductToProductVariant.DisplayOrderColumn),Integer)
            End Get
            Set
                Me(Me.tablevw_ProductToProductVariant.DisplayOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetNop_ProductVariantRows() As Nop_ProductVariantRow()
            If (Me.Table.ChildRelations("FK_Nop_ProductVariant_Nop_Product12") Is Nothing) Then
                Return New Nop_ProductVariantRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Nop_ProductVariant_Nop_Product12")),Nop_ProductVariantRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetNop_ProductPictureRows() As Nop_ProductPictureRow()
            If (Me.Table.ChildRelations("FK_Nop_ProductPicture_Nop_Product2") Is Nothing) Then
                Return New Nop_ProductPictureRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Nop_ProductPicture_Nop_Product2")),Nop_ProductPictureRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class vw_ProductCategoryMapRow
        Inherits Global.System.Data.DataRow
        
        Private tablevw_ProductCategoryMap As vw_ProductCategoryMapDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevw_ProductCategoryMap = CType(Me.Table,vw_ProductCategoryMapDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tablevw_ProductCategoryMap.NameColumn),String)
            End Get
            Set
                Me(Me.tablevw_ProductCategoryMap.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CategoryID() As Integer
            Get
                Return CType(Me(Me.tablevw_ProductCategoryMap.CategoryIDColumn),Integer)
            End Get
            Set
                Me(Me.tablevw_ProductCategoryMap.CategoryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProductID() As Integer
            Get
                Return CType(Me(Me.tablevw_ProductCategoryMap.ProductIDColumn),Integer)
            End Get
            Set
                Me(Me.tablevw_ProductCategoryMap.ProductIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProductCategoryID() As Integer
            Get
                Return CType(Me(Me.tablevw_ProductCategoryMap.ProductCategoryIDColumn),Integer)
            End Get
            Set
                Me(Me.tablevw_ProductCategoryMap.ProductCategoryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetNop_ProductVariantRows() As Nop_ProductVariantRow()
            If (Me.Table.ChildRelations("FK_Nop_ProductVariant_Nop_Product11") Is Nothing) Then
                Return New Nop_ProductVariantRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Nop_ProductVariant_Nop_Product11")),Nop_ProductVariantRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetNop_ProductPictureRows() As Nop_ProductPictureRow()
            If (Me.Table.ChildRelations("FK_Nop_ProductPicture_Nop_Product1") Is Nothing) Then
                Return New Nop_ProductPictureRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Nop_ProductPicture_Nop_Product1")),Nop_ProductPictureRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class vw_ProductImagesRow
        Inherits Global.System.Data.DataRow
        
        Private tablevw_ProductImages As vw_ProductImagesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevw_ProductImages = CType(Me.Table,vw_ProductImagesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PictureID() As Integer
            Get
                Return CType(Me(Me.tablevw_ProductImages.PictureIDColumn),Integer)
            End Get
            Set
                Me(Me.tablevw_ProductImages.PictureIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PictureBinary() As Byte()
            Get
                Return CType(Me(Me.tablevw_ProductImages.PictureBinaryColumn),Byte())
            End Get
            Set
                Me(Me.tablevw_ProductImages.PictureBinaryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Extension() As String
            Get
                Return CType(Me(Me.tablevw_ProductImages.ExtensionColumn),String)
            End Get
            Set
                Me(Me.tablevw_ProductImages.ExtensionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProductPictureID() As Integer
            Get
                Return CType(Me(Me.tablevw_ProductImages.ProductPictureIDColumn),Integer)
            End Get
            Set
                Me(Me.tablevw_ProductImages.ProductPictureIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProductID() As Integer
            Get
                Return CType(Me(Me.tablevw_ProductImages.ProductIDColumn),Integer)
            End Get
            Set
                Me(Me.tablevw_ProductImages.ProductIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tablevw_ProductImages.NameColumn),String)
            End Get
            Set
                Me(Me.tablevw_ProductImages.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DisplayOrder() As Integer
            Get
                Return CType(Me(Me.tablevw_ProductImages.DisplayOrderColumn),Integer)
            End Get
            Set
                Me(Me.tablevw_ProductImages.DisplayOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetNop_ProductPictureRows() As Nop_ProductPictureRow()
            If (Me.Table.ChildRelations("FK_Nop_ProductPicture_Nop_Picture1") Is Nothing) Then
                Return New Nop_ProductPictureRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Nop_ProductPicture_Nop_Picture1")),Nop_ProductPictureRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Nop_RelatedProductRow
        Inherits Global.System.Data.DataRow
        
        Private tableNop_RelatedProduct As Nop_RelatedProductDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNop_RelatedProduct = CType(Me.Table,Nop_RelatedProductDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RelatedProductID() As Integer
            Get
                Return CType(Me(Me.tableNop_RelatedProduct.RelatedProductIDColumn),Integer)
            End Get
            Set
                Me(Me.tableNop_RelatedProduct.RelatedProductIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProductID1() As Integer
            Get
                Return CType(Me(Me.tableNop_RelatedProduct.ProductID1Column),Integer)
            End Get
            Set
                Me(Me.tableNop_RelatedProduct.ProductID1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Product1Name() As String
            Get
                If Me.IsProduct1NameNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableNop_RelatedProduct.Product1NameColumn),String)
                End If
            End Get
            Set
                Me(Me.tableNop_RelatedProduct.Product1NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProductID2() As Integer
            Get
                Return CType(Me(Me.tableNop_RelatedProduct.ProductID2Column),Integer)
            End Get
            Set
                Me(Me.tableNop_RelatedProduct.ProductID2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Product2name() As String
            Get
                If Me.IsProduct2nameNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableNop_RelatedProduct.Product2nameColumn),String)
                End If
            End Get
            Set
                Me(Me.tableNop_RelatedProduct.Product2nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DisplayOrder() As Integer
            Get
                Return CType(Me(Me.tableNop_RelatedProduct.DisplayOrderColumn),Integer)
            End Get
            Set
                Me(Me.tableNop_RelatedProduct.DisplayOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nop_ProductRow() As Nop_ProductRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Nop_RelatedProduct_Nop_Product")),Nop_ProductRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Nop_RelatedProduct_Nop_Product"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProduct1NameNull() As Boolean
            Return Me.IsNull(Me.tableNop_RelatedProduct.Product1NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProduct1NameNull()
            Me(Me.tableNop_RelatedProduct.Product1NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProduct2nameNull() As Boolean
            Return Me.IsNull(Me.tableNop_RelatedProduct.Product2nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProduct2nameNull()
            Me(Me.tableNop_RelatedProduct.Product2nameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Nop_DownloadRow
        Inherits Global.System.Data.DataRow
        
        Private tableNop_Download As Nop_DownloadDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNop_Download = CType(Me.Table,Nop_DownloadDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DownloadID() As Integer
            Get
                Return CType(Me(Me.tableNop_Download.DownloadIDColumn),Integer)
            End Get
            Set
                Me(Me.tableNop_Download.DownloadIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UseDownloadURL() As Boolean
            Get
                Return CType(Me(Me.tableNop_Download.UseDownloadURLColumn),Boolean)
            End Get
            Set
                Me(Me.tableNop_Download.UseDownloadURLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DownloadURL() As String
            Get
                Return CType(Me(Me.tableNop_Download.DownloadURLColumn),String)
            End Get
            Set
                Me(Me.tableNop_Download.DownloadURLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DownloadBinary() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableNop_Download.DownloadBinaryColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DownloadBinary' in table 'Nop_Download' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNop_Download.DownloadBinaryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContentType() As String
            Get
                Return CType(Me(Me.tableNop_Download.ContentTypeColumn),String)
            End Get
            Set
                Me(Me.tableNop_Download.ContentTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Filename() As String
            Get
                Return CType(Me(Me.tableNop_Download.FilenameColumn),String)
            End Get
            Set
                Me(Me.tableNop_Download.FilenameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Extension() As String
            Get
                Return CType(Me(Me.tableNop_Download.ExtensionColumn),String)
            End Get
            Set
                Me(Me.tableNop_Download.ExtensionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsNew() As Boolean
            Get
                Return CType(Me(Me.tableNop_Download.IsNewColumn),Boolean)
            End Get
            Set
                Me(Me.tableNop_Download.IsNewColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDownloadBinaryNull() As Boolean
            Return Me.IsNull(Me.tableNop_Download.DownloadBinaryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDownloadBinaryNull()
            Me(Me.tableNop_Download.DownloadBinaryColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Nop_Product_Manufacturer_MappingRow
        Inherits Global.System.Data.DataRow
        
        Private tableNop_Product_Manufacturer_Mapping As Nop_Product_Manufacturer_MappingDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNop_Product_Manufacturer_Mapping = CType(Me.Table,Nop_Product_Manufacturer_MappingDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProductManufacturerID() As Integer
            Get
                Return CType(Me(Me.tableNop_Product_Manufacturer_Mapping.ProductManufacturerIDColumn),Integer)
            End Get
            Set
                Me(Me.tableNop_Product_Manufacturer_Mapping.ProductManufacturerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProductID() As Integer
            Get
                Return CType(Me(Me.tableNop_Product_Manufacturer_Mapping.ProductIDColumn),Integer)
            End Get
            Set
                Me(Me.tableNop_Product_Manufacturer_Mapping.ProductIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ManufacturerID() As Integer
            Get
                Return CType(Me(Me.tableNop_Product_Manufacturer_Mapping.ManufacturerIDColumn),Integer)
            End Get
            Set
                Me(Me.tableNop_Product_Manufacturer_Mapping.ManufacturerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsFeaturedProduct() As Boolean
            Get
                Return CType(Me(Me.tableNop_Product_Manufacturer_Mapping.IsFeaturedProductColumn),Boolean)
            End Get
            Set
                Me(Me.tableNop_Product_Manufacturer_Mapping.IsFeaturedProductColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DisplayOrder() As Integer
            Get
                Return CType(Me(Me.tableNop_Product_Manufacturer_Mapping.DisplayOrderColumn),Integer)
            End Get
            Set
                Me(Me.tableNop_Product_Manufacturer_Mapping.DisplayOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nop_ManufacturerRow() As Nop_ManufacturerRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Nop_Product_Manufacturer_Mapping_Nop_Manufacturer1")),Nop_ManufacturerRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Nop_Product_Manufacturer_Mapping_Nop_Manufacturer1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nop_ProductRow() As Nop_ProductRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Nop_Product_Manufacturer_Mapping_Nop_Product1")),Nop_ProductRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Nop_Product_Manufacturer_Mapping_Nop_Product1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vw_ProductManufacturerMapRow() As vw_ProductManufacturerMapRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Nop_Product_Manufacturer_Mapping_Nop_Manufacturer11")),vw_ProductManufacturerMapRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Nop_Product_Manufacturer_Mapping_Nop_Manufacturer11"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class vw_ProductManufacturerMapRow
        Inherits Global.System.Data.DataRow
        
        Private tablevw_ProductManufacturerMap As vw_ProductManufacturerMapDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevw_ProductManufacturerMap = CType(Me.Table,vw_ProductManufacturerMapDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ManufacturerID() As Integer
            Get
                Return CType(Me(Me.tablevw_ProductManufacturerMap.ManufacturerIDColumn),Integer)
            End Get
            Set
                Me(Me.tablevw_ProductManufacturerMap.ManufacturerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProductId() As Integer
            Get
                Return CType(Me(Me.tablevw_ProductManufacturerMap.ProductIdColumn),Integer)
            End Get
            Set
                Me(Me.tablevw_ProductManufacturerMap.ProductIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tablevw_ProductManufacturerMap.NameColumn),String)
            End Get
            Set
                Me(Me.tablevw_ProductManufacturerMap.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ManufacturerName() As String
            Get
                Return CType(Me(Me.tablevw_ProductManufacturerMap.ManufacturerNameColumn),String)
            End Get
            Set
                Me(Me.tablevw_ProductManufacturerMap.ManufacturerNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetNop_Product_Manufacturer_MappingRows() As Nop_Product_Manufacturer_MappingRow()
            If (Me.Table.ChildRelations("FK_Nop_Product_Manufacturer_Mapping_Nop_Manufacturer11") Is Nothing) Then
                Return New Nop_Product_Manufacturer_MappingRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Nop_Product_Manufacturer_Mapping_Nop_Manufacturer11")),Nop_Product_Manufacturer_MappingRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Nop_ProductRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Nop_ProductRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As Nop_ProductRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As Nop_ProductRow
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
    Public Class Nop_ManufacturerRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Nop_ManufacturerRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As Nop_ManufacturerRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As Nop_ManufacturerRow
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
    Public Class NoP_TaxRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As NoP_TaxRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As NoP_TaxRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As NoP_TaxRow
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
    Public Class Nop_SettingRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Nop_SettingRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As Nop_SettingRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As Nop_SettingRow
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
    Public Class Nop_ProductVariantRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Nop_ProductVariantRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As Nop_ProductVariantRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As Nop_ProductVariantRow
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
    Public Class Nop_ProductPictureRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Nop_ProductPictureRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As Nop_ProductPictureRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As Nop_ProductPictureRow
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
    Public Class Nop_PictureRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Nop_PictureRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As Nop_PictureRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As Nop_PictureRow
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
