Option Strict Off
Option Explicit On

Partial Public Class dsProduct
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Nop_Product_Manufacturer_MappingDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
        Public ReadOnly Property ProductManufacturerIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProductManufacturerID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProductIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProductID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ManufacturerIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnManufacturerID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsFeaturedProductColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsFeaturedProduct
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Nop_Product_Manufacturer_MappingRow
            Get
                Return CType(Me.Rows(index),Nop_Product_Manufacturer_MappingRow)
            End Get
        End Property
        
        Public Event Nop_Product_Manufacturer_MappingRowChanging As Nop_Product_Manufacturer_MappingRowChangeEventHandler
        
        Public Event Nop_Product_Manufacturer_MappingRowChanged As Nop_Product_Manufacturer_MappingRowChangeEventHandler
        
        Public Event Nop_Product_Manufacturer_MappingRowDeleting As Nop_Product_Manufacturer_MappingRowChangeEventHandler
        
        Public Event Nop_Product_Manufacturer_MappingRowDeleted As Nop_Product_Manufacturer_MappingRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddNop_Product_Manufacturer_MappingRow(ByVal row As Nop_Product_Manufacturer_MappingRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddNop_Product_Manufacturer_MappingRow(ByVal parentNop_ProductRowByFK_Nop_Product_Manufacturer_Mapping_Nop_Product1 As Nop_ProductRow, ByVal parentNop_ManufacturerRowByFK_Nop_Product_Manufacturer_Mapping_Nop_Manufacturer1 As Nop_ManufacturerRow, ByVal IsFeaturedProduct As Boolean, ByVal DisplayOrder As Integer) As Nop_Product_Manufacturer_MappingRow
            Dim rowNop_Product_Manufacturer_MappingRow As Nop_Product_Manufacturer_MappingRow = CType(Me.NewRow,Nop_Product_Manufacturer_MappingRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, IsFeaturedProduct, DisplayOrder}
            If (Not (parentNop_ProductRowByFK_Nop_Product_Manufacturer_Mapping_Nop_Product1) Is Nothing) Then
                columnValuesArray(1) = parentNop_ProductRowByFK_Nop_Product_Manufacturer_Mapping_Nop_Product1(0)
            End If
            If (Not (parentNop_ManufacturerRowByFK_Nop_Product_Manufacturer_Mapping_Nop_Manufacturer1) Is Nothing) Then
                columnValuesArray(2) = parentNop_ManufacturerRowByFK_Nop_Product_Manufacturer_Mapping_Nop_Manufacturer1(0)
            End If
            rowNop_Product_Manufacturer_MappingRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowNop_Product_Manufacturer_MappingRow)
            Return rowNop_Product_Manufacturer_MappingRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByProductManufacturerID(ByVal ProductManufacturerID As Integer) As Nop_Product_Manufacturer_MappingRow
            Return CType(Me.Rows.Find(New Object() {ProductManufacturerID}),Nop_Product_Manufacturer_MappingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Nop_Product_Manufacturer_MappingDataTable = CType(MyBase.Clone,Nop_Product_Manufacturer_MappingDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Nop_Product_Manufacturer_MappingDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnProductManufacturerID = MyBase.Columns("ProductManufacturerID")
            Me.columnProductID = MyBase.Columns("ProductID")
            Me.columnManufacturerID = MyBase.Columns("ManufacturerID")
            Me.columnIsFeaturedProduct = MyBase.Columns("IsFeaturedProduct")
            Me.columnDisplayOrder = MyBase.Columns("DisplayOrder")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnProductManufacturerID = New Global.System.Data.DataColumn("ProductManufacturerID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductManufacturerID)
            Me.columnProductID = New Global.System.Data.DataColumn("ProductID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductID)
            Me.columnManufacturerID = New Global.System.Data.DataColumn("ManufacturerID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnManufacturerID)
            Me.columnIsFeaturedProduct = New Global.System.Data.DataColumn("IsFeaturedProduct", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsFeaturedProduct)
            Me.columnDisplayOrder = New Global.System.Data.DataColumn("DisplayOrder", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisplayOrder)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnProductManufacturerID}, true))
            Me.columnProductManufacturerID.AutoIncrement = true
            Me.columnProductManufacturerID.AutoIncrementSeed = -1
            Me.columnProductManufacturerID.AutoIncrementStep = -1
            Me.columnProductManufacturerID.AllowDBNull = false
            Me.columnProductManufacturerID.ReadOnly = true
            Me.columnProductManufacturerID.Unique = true
            Me.columnProductID.AllowDBNull = false
            Me.columnManufacturerID.AllowDBNull = false
            Me.columnIsFeaturedProduct.AllowDBNull = false
            Me.columnDisplayOrder.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewNop_Product_Manufacturer_MappingRow() As Nop_Product_Manufacturer_MappingRow
            Return CType(Me.NewRow,Nop_Product_Manufacturer_MappingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Nop_Product_Manufacturer_MappingRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Nop_Product_Manufacturer_MappingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Nop_Product_Manufacturer_MappingRowChangedEvent) Is Nothing) Then
                RaiseEvent Nop_Product_Manufacturer_MappingRowChanged(Me, New Nop_Product_Manufacturer_MappingRowChangeEvent(CType(e.Row,Nop_Product_Manufacturer_MappingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Nop_Product_Manufacturer_MappingRowChangingEvent) Is Nothing) Then
                RaiseEvent Nop_Product_Manufacturer_MappingRowChanging(Me, New Nop_Product_Manufacturer_MappingRowChangeEvent(CType(e.Row,Nop_Product_Manufacturer_MappingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Nop_Product_Manufacturer_MappingRowDeletedEvent) Is Nothing) Then
                RaiseEvent Nop_Product_Manufacturer_MappingRowDeleted(Me, New Nop_Product_Manufacturer_MappingRowChangeEvent(CType(e.Row,Nop_Product_Manufacturer_MappingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Nop_Product_Manufacturer_MappingRowDeletingEvent) Is Nothing) Then
                RaiseEvent Nop_Product_Manufacturer_MappingRowDeleting(Me, New Nop_Product_Manufacturer_MappingRowChangeEvent(CType(e.Row,Nop_Product_Manufacturer_MappingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveNop_Product_Manufacturer_MappingRow(ByVal row As Nop_Product_Manufacturer_MappingRow)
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
            attribute2.FixedValue = "Nop_Product_Manufacturer_MappingDataTable"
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class vw_ProductManufacturerMapDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnManufacturerID As Global.System.Data.DataColumn
        
        Private columnProductId As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnManufacturerName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "vw_ProductManufacturerMap"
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
        Public ReadOnly Property ManufacturerIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnManufacturerID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProductIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProductId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ManufacturerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnManufacturerName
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As vw_ProductManufacturerMapRow
            Get
                Return CType(Me.Rows(index),vw_ProductManufacturerMapRow)
            End Get
        End Property
        
        Public Event vw_ProductManufacturerMapRowChanging As vw_ProductManufacturerMapRowChangeEventHandler
        
        Public Event vw_ProductManufacturerMapRowChanged As vw_ProductManufacturerMapRowChangeEventHandler
        
        Public Event vw_ProductManufacturerMapRowDeleting As vw_ProductManufacturerMapRowChangeEventHandler
        
        Public Event vw_ProductManufacturerMapRowDeleted As vw_ProductManufacturerMapRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addvw_ProductManufacturerMapRow(ByVal row As vw_ProductManufacturerMapRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addvw_ProductManufacturerMapRow(ByVal Name As String, ByVal ManufacturerName As String) As vw_ProductManufacturerMapRow
            Dim rowvw_ProductManufacturerMapRow As vw_ProductManufacturerMapRow = CType(Me.NewRow,vw_ProductManufacturerMapRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Name, ManufacturerName}
            rowvw_ProductManufacturerMapRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowvw_ProductManufacturerMapRow)
            Return rowvw_ProductManufacturerMapRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As vw_ProductManufacturerMapDataTable = CType(MyBase.Clone,vw_ProductManufacturerMapDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New vw_ProductManufacturerMapDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnManufacturerID = MyBase.Columns("ManufacturerID")
            Me.columnProductId = MyBase.Columns("ProductId")
            Me.columnName = MyBase.Columns("Name")
            Me.columnManufacturerName = MyBase.Columns("ManufacturerName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnManufacturerID = New Global.System.Data.DataColumn("ManufacturerID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnManufacturerID)
            Me.columnProductId = New Global.System.Data.DataColumn("ProductId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductId)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnManufacturerName = New Global.System.Data.DataColumn("ManufacturerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnManufacturerName)
            Me.columnManufacturerID.AutoIncrement = true
            Me.columnManufacturerID.AutoIncrementSeed = -1
            Me.columnManufacturerID.AutoIncrementStep = -1
            Me.columnManufacturerID.AllowDBNull = false
            Me.columnManufacturerID.ReadOnly = true
            Me.columnProductId.AutoIncrement = true
            Me.columnProductId.AutoIncrementSeed = -1
            Me.columnProductId.AutoIncrementStep = -1
            Me.columnProductId.AllowDBNull = false
            Me.columnProductId.ReadOnly = true
            Me.columnName.AllowDBNull = false
            Me.columnName.MaxLength = 400
            Me.columnManufacturerName.AllowDBNull = false
            Me.columnManufacturerName.MaxLength = 400
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newvw_ProductManufacturerMapRow() As vw_ProductManufacturerMapRow
            Return CType(Me.NewRow,vw_ProductManufacturerMapRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vw_ProductManufacturerMapRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vw_ProductManufacturerMapRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.vw_ProductManufacturerMapRowChangedEvent) Is Nothing) Then
                RaiseEvent vw_ProductManufacturerMapRowChanged(Me, New vw_ProductManufacturerMapRowChangeEvent(CType(e.Row,vw_ProductManufacturerMapRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.vw_ProductManufacturerMapRowChangingEvent) Is Nothing) Then
                RaiseEvent vw_ProductManufacturerMapRowChanging(Me, New vw_ProductManufacturerMapRowChangeEvent(CType(e.Row,vw_ProductManufacturerMapRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.vw_ProductManufacturerMapRowDeletedEvent) Is Nothing) Then
                RaiseEvent vw_ProductManufacturerMapRowDeleted(Me, New vw_ProductManufacturerMapRowChangeEvent(CType(e.Row,vw_ProductManufacturerMapRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.vw_ProductManufacturerMapRowDeletingEvent) Is Nothing) Then
                RaiseEvent vw_ProductManufacturerMapRowDeleting(Me, New vw_ProductManufacturerMapRowChangeEvent(CType(e.Row,vw_ProductManufacturerMapRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removevw_ProductManufacturerMapRow(ByVal row As vw_ProductManufacturerMapRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
