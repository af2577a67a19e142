' Keeps four lookup tables (tax categories, warehouses, low-stock activities and downloads) in one
' DataSet whose schema is built in code, with a typed table, typed row and typed change-event
' argument class for each. A new dsLookup runs InitClass, which creates every table, and each
' table's own InitClass builds its columns, primary key and null and length rules. When tables
' arrive some other way (cloning, binary or XML deserialization, XmlSerializer, or a table being
' removed), InitVars looks the cached table and column fields up again by name. Typed row
' properties read through those cached column objects, so the fields must be bound before any row
' property is used. The dataset and every table also act as XmlSerializer schema providers: each
' puts the dataset's full schema into the caller's schema set unless the comparison step finds it
' is already there.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsLookup"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class dsLookup
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Typed handle on the Nop_TaxCategory table held in MyBase.Tables. InitClass sets it on
    ''' construction, and InitVars sets it again whenever the table collection is rebuilt, so it is
    ''' Nothing when a loaded schema lacks that table or the table has been removed.
    ''' </summary>
    Private tableNop_TaxCategory As Nop_TaxCategoryDataTable
    
    ''' <summary>
    ''' Typed handle on the Nop_Warehouse table, kept in step with MyBase.Tables by InitClass and
    ''' InitVars in the same way as tableNop_TaxCategory.
    ''' </summary>
    Private tableNop_Warehouse As Nop_WarehouseDataTable
    
    ''' <summary>
    ''' Typed handle on the Nop_LowStockActivity table; it is Nothing whenever MyBase.Tables holds
    ''' no table of that name at the last InitVars run.
    ''' </summary>
    Private tableNop_LowStockActivity As Nop_LowStockActivityDataTable
    
    ''' <summary>
    ''' Typed handle on the Nop_Download table, bound by name like the other three table fields.
    ''' </summary>
    Private tableNop_Download As Nop_DownloadDataTable
    
    ''' <summary>
    ''' Backing store for the overridden SchemaSerializationMode. It starts at IncludeSchema, and
    ''' InitClass assigns the same value again. Clone copies it by hand, while the two
    ''' deserialization paths branch on the mode found in the incoming data, not on this field.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Builds a fresh instance. InitClass runs between BeginInit and EndInit, so the four tables
    ''' and their settings are set up as one batch. The SchemaChanged handler is attached to both
    ''' the Tables and Relations collections before EndInit, so any later removal re-runs InitVars
    ''' and keeps the typed fields pointing at what MyBase.Tables really holds.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' One delegate instance serves both collections, because SchemaChanged reacts the same way
        ' to a removed table and a removed relation.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Restores an instance from a SerializationInfo. The base constructor is passed False, so it
    ''' does not build the schema; this constructor does that itself. Binary data already carries
    ''' the tables. XML data carries the schema as a string under the key XmlSchema, and
    ''' GetSerializationData reads the rows afterwards.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        ' Binary format: the base class has already recreated the tables, so only the table fields
        ' are looked up again. InitVars(False) leaves the column fields alone, because each typed
        ' table's own serialization constructor already runs its InitVars.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            ' Returning here skips the whole XML branch below, including GetSerializationData,
            ' which only the XML format needs.
            Return
        End If
        ' Both XML branches need the schema text. SerializationInfo.GetValue raises
        ' SerializationException if the XmlSchema entry is absent.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' IncludeSchema: the schema is first read into a throwaway untyped DataSet and then moved
        ' into typed tables, so that rows loaded later are created as the typed row classes.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' Each table is wrapped only if the incoming schema has it. For example, a schema
            ' without Nop_Download leaves that table out, and tableNop_Download is Nothing after
            ' InitVars.
            If (Not (ds.Tables("Nop_TaxCategory")) Is Nothing) Then
                ' The Friend table constructor copies the name, prefix, capacity and any casing,
                ' locale or namespace overrides, but it adds no columns. The columns arrive with
                ' the Merge below, so the order Add, then Merge, then InitVars matters.
                MyBase.Tables.Add(New Nop_TaxCategoryDataTable(ds.Tables("Nop_TaxCategory")))
            End If
            If (Not (ds.Tables("Nop_Warehouse")) Is Nothing) Then
                MyBase.Tables.Add(New Nop_WarehouseDataTable(ds.Tables("Nop_Warehouse")))
            End If
            If (Not (ds.Tables("Nop_LowStockActivity")) Is Nothing) Then
                MyBase.Tables.Add(New Nop_LowStockActivityDataTable(ds.Tables("Nop_LowStockActivity")))
            End If
            If (Not (ds.Tables("Nop_Download")) Is Nothing) Then
                MyBase.Tables.Add(New Nop_DownloadDataTable(ds.Tables("Nop_Download")))
            End If
            ' Dataset-level settings come from the incoming schema rather than from InitClass, so
            ' a sender's name, namespace, locale or casing survive the round trip.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            ' EnforceConstraints is copied before the Merge, so the merge runs under the sender's
            ' setting rather than the default.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add copies the column definitions from ds into the
            ' same-named typed tables added above. ds holds only a schema at this point, so no
            ' rows move here.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' InitVars with table binding now that the columns exist: each typed table caches its
            ' column objects, which its row properties depend on.
            Me.InitVars
        Else
            ' ExcludeSchema: the schema text is read straight into this instance, without the
            ' typed-wrapper step of the other branch.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Loads the row data. In both XML branches it runs after the schema is in place, because
        ' rows cannot be placed before their columns exist.
        Me.GetSerializationData(info, context)
        ' The handlers are attached last, as in the public constructor, so removals made after
        ' deserialization keep the typed fields current.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Typed access to the tax category table. It returns the cached field rather than searching
    ''' Tables, so it reflects the last InitClass or InitVars run and is Nothing if the table is
    ''' missing. Browsable(False) hides it from property grids, and Content visibility makes the
    ''' designer persist the table's contents rather than the reference.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Nop_TaxCategory() As Nop_TaxCategoryDataTable
        Get
            Return Me.tableNop_TaxCategory
        End Get
    End Property
    
    ''' <summary>
    ''' Typed access to the warehouse table, served from tableNop_Warehouse in the same way and
    ''' under the same designer settings as Nop_TaxCategory.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Nop_Warehouse() As Nop_WarehouseDataTable
        Get
            Return Me.tableNop_Warehouse
        End Get
    End Property
    
    ''' <summary>
    ''' Typed access to the low-stock activity table. The value is whatever InitVars last found
    ''' under that name, possibly Nothing.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Nop_LowStockActivity() As Nop_LowStockActivityDataTable
        Get
            Return Me.tableNop_LowStockActivity
        End Get
    End Property
    
    ''' <summary>
    ''' Typed access to the download table, read from the cached field rather than looked up in
    ''' MyBase.Tables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Nop_Download() As Nop_DownloadDataTable
        Get
            Return Me.tableNop_Download
        End Get
    End Property
    
    ''' <summary>
    ''' Overrides the base mode with the local field, so Clone and the deserialization code can set
    ''' and read it. Unlike the table properties, it is shown in property grids and persisted by the
    ''' designer.
    ''' </summary>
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
    
    ''' <summary>
    ''' Returns the same base collection, with designer visibility set to Hidden. Adding or removing
    ''' tables through it therefore still raises the CollectionChanged events that SchemaChanged
    ''' listens to.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    ''' <summary>
    ''' Same base collection with Hidden designer visibility. InitClass defines no relations, so it
    ''' is empty unless relations come in with a loaded schema or are added later.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    ''' <summary>
    ''' Base-class hook for building the schema of this derived DataSet. It runs the same InitClass
    ''' as the public constructor, inside BeginInit and EndInit, but it does not attach the
    ''' SchemaChanged handlers.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' MyBase.Clone returns a new dsLookup with the same schema and no rows. InitVars then binds
    ''' the clone's typed fields to the tables the clone actually holds, so its properties do not
    ''' point at stale or foreign tables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsLookup = CType(MyBase.Clone,dsLookup)
        cln.InitVars
        ' The mode is copied explicitly so that the clone serializes the same way as its source.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning False keeps the designer from writing out the generic Tables collection. The typed
    ''' table properties carry that content instead.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Returning False keeps the designer from writing out the Relations collection.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Used when XmlSerializer reads this type. If the XML carries its schema, the instance is
    ''' Reset and rebuilt through the same typed-wrapper steps as the deserialization constructor,
    ''' except that ds reads schema and data together. Otherwise the XML is read straight into the
    ''' existing tables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset drops the tables that InitClass created. Without it, adding a second table
            ' named Nop_TaxCategory below would raise DuplicateNameException.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' ds reads the whole document, schema and rows alike, so the Merge below brings data
            ' as well as columns.
            ds.ReadXml(reader)
            ' As in the constructor, a table missing from the document is not recreated, and its
            ' typed field becomes Nothing at the final InitVars.
            If (Not (ds.Tables("Nop_TaxCategory")) Is Nothing) Then
                MyBase.Tables.Add(New Nop_TaxCategoryDataTable(ds.Tables("Nop_TaxCategory")))
            End If
            If (Not (ds.Tables("Nop_Warehouse")) Is Nothing) Then
                MyBase.Tables.Add(New Nop_WarehouseDataTable(ds.Tables("Nop_Warehouse")))
            End If
            If (Not (ds.Tables("Nop_LowStockActivity")) Is Nothing) Then
                MyBase.Tables.Add(New Nop_LowStockActivityDataTable(ds.Tables("Nop_LowStockActivity")))
            End If
            If (Not (ds.Tables("Nop_Download")) Is Nothing) Then
                MyBase.Tables.Add(New Nop_DownloadDataTable(ds.Tables("Nop_Download")))
            End If
            ' Dataset settings come from the document and replace the defaults InitClass set
            ' before Reset.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Unlike the constructor path, ds holds rows here. Merge copies them into the typed
            ' tables, where NewRowFromBuilder creates them as typed row objects; preserveChanges
            ' False takes incoming values as they are.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' Binds the table fields and column fields to the rebuilt tables. Any typed property
            ' read before this line would still see the old, reset tables.
            Me.InitVars
        Else
            ' ExcludeSchema: the document is read into the current tables. InitVars then refreshes
            ' the cached fields in case ReadXml changed the table collection.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Produces the dataset's XSD as an XmlSchema object by writing it to memory and parsing it
    ''' back. GetTypedDataSetSchema and every table's GetTypedTableSchema call it on a throwaway
    ''' dsLookup.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        ' Passing Nothing as the encoding makes XmlTextWriter write UTF-8 without an encoding
        ' attribute.
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinds before reading. Left at the end, the reader would see no content and
        ' XmlSchema.Read would fail.
        stream.Position = 0
        ' With Nothing as the validation handler, schema errors are thrown as exceptions rather
        ' than reported to a callback.
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Shorthand for InitVars(True), which binds the table fields and each table's column fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Reads each table field again from MyBase.Tables by name. A missing table gives Nothing and
    ''' is skipped. A table of that name that is not the typed class would make CType throw
    ''' InvalidCastException. Passing initTable False leaves the column fields untouched, for
    ''' callers whose tables have already bound their columns.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableNop_TaxCategory = CType(MyBase.Tables("Nop_TaxCategory"),Nop_TaxCategoryDataTable)
        ' The Nothing check covers a table absent from a loaded schema or removed from Tables; in
        ' either case there are no columns to bind.
        If (initTable = true) Then
            If (Not (Me.tableNop_TaxCategory) Is Nothing) Then
                Me.tableNop_TaxCategory.InitVars
            End If
        End If
        ' The same lookup for the warehouse table. Each table is handled on its own, so one
        ' missing table does not stop the others from binding.
        Me.tableNop_Warehouse = CType(MyBase.Tables("Nop_Warehouse"),Nop_WarehouseDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNop_Warehouse) Is Nothing) Then
                Me.tableNop_Warehouse.InitVars
            End If
        End If
        ' The low-stock activity table's field is bound by its fixed name. Renaming that table
        ' elsewhere would leave this field Nothing.
        Me.tableNop_LowStockActivity = CType(MyBase.Tables("Nop_LowStockActivity"),Nop_LowStockActivityDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNop_LowStockActivity) Is Nothing) Then
                Me.tableNop_LowStockActivity.InitVars
            End If
        End If
        ' The download table comes last. All four lookups use the names that InitClass gives the
        ' tables through their constructors.
        Me.tableNop_Download = CType(MyBase.Tables("Nop_Download"),Nop_DownloadDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNop_Download) Is Nothing) Then
                Me.tableNop_Download.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Sets the fixed dataset name, an empty prefix and the namespace string, turns on
    ''' EnforceConstraints, then creates and adds the four typed tables. Each table constructor runs
    ''' its own InitClass, so every table has its columns and key before it joins the dataset.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsLookup"
        Me.Prefix = ""
        ' GetTypedTableSchema copies this namespace into every table type's fixed namespace
        ' attribute, and GetTypedDataSetSchema uses it for its wildcard element.
        Me.Namespace = "http://tempuri.org/dsLookup.xsd"
        ' With EnforceConstraints on, each table's primary-key uniqueness is checked as rows are
        ' added or changed, not deferred.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableNop_TaxCategory = New Nop_TaxCategoryDataTable()
        MyBase.Tables.Add(Me.tableNop_TaxCategory)
        Me.tableNop_Warehouse = New Nop_WarehouseDataTable()
        MyBase.Tables.Add(Me.tableNop_Warehouse)
        Me.tableNop_LowStockActivity = New Nop_LowStockActivityDataTable()
        MyBase.Tables.Add(Me.tableNop_LowStockActivity)
        Me.tableNop_Download = New Nop_DownloadDataTable()
        MyBase.Tables.Add(Me.tableNop_Download)
    End Sub
    
    ''' <summary>
    ''' Follows the designer's ShouldSerialize-plus-property-name pattern. False means the
    ''' Nop_TaxCategory property is never written out by the designer.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeNop_TaxCategory() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' The same designer rule for the Nop_Warehouse property: it is never persisted.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeNop_Warehouse() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Designer persistence is switched off for the Nop_LowStockActivity property in the same way.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeNop_LowStockActivity() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Designer persistence is switched off for the Nop_Download property, the last of the four
    ''' typed table properties.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeNop_Download() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Only removals matter. After a table or relation is removed, InitVars reads every typed field
    ''' again; for example, removing Nop_Warehouse from Tables leaves the Nop_Warehouse property as
    ''' Nothing. Additions are ignored, so a table added later under a known name is not picked up
    ''' until something else runs InitVars.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Schema-provider method named on the class for XmlSerializer. It returns a complex type whose
    ''' content is one wildcard element in the dataset namespace, and it makes sure the full dataset
    ''' schema is in xs. A new dsLookup is built only to read its namespace and schema.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dsLookup = New dsLookup()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        ' The wildcard accepts any element from the dataset namespace, so the real table layout is
        ' described only by dsSchema, not by the returned type.
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' The byte comparison runs only when xs already has schemas under the same target
        ' namespace. Otherwise the code goes straight to adding dsSchema.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' The candidate schema is written once into s1; each existing schema is written
                ' into s2 in turn for comparison.
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' SetLength(0) empties s2 between candidates, so each comparison sees only the
                    ' current schema's bytes.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Schemas of different lengths are ruled out without reading bytes. For
                    ' example, 4,210 bytes against 4,212 bytes skips straight to the next schema.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Steps both streams forward one byte at a time while the bytes agree, and
                        ' stops after the first pair that differs or when s1 runs out.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Reaching the end of s1 counts as a match. The schema is taken as already
                        ' present, nothing is added, and the type is returned at once.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The Finally block closes both memory streams on every exit, including the early
                ' Return on a match.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when xs had no schema for the namespace or none matched. After this, later calls
        ' for this dataset or any of its tables take the comparison path.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Signature of the four typed events on Nop_TaxCategoryDataTable. The argument carries the
    ''' typed row and the DataRowAction.
    ''' </summary>
    Public Delegate Sub Nop_TaxCategoryRowChangeEventHandler(ByVal sender As Object, ByVal e As Nop_TaxCategoryRowChangeEvent)
    
    ''' <summary>
    ''' Signature of the Nop_WarehouseDataTable change events, carrying a
    ''' Nop_WarehouseRowChangeEvent.
    ''' </summary>
    Public Delegate Sub Nop_WarehouseRowChangeEventHandler(ByVal sender As Object, ByVal e As Nop_WarehouseRowChangeEvent)
    
    ''' <summary>
    ''' Signature of the Nop_LowStockActivityDataTable change events.
    ''' </summary>
    Public Delegate Sub Nop_LowStockActivityRowChangeEventHandler(ByVal sender As Object, ByVal e As Nop_LowStockActivityRowChangeEvent)
    
    ''' <summary>
    ''' Signature of the Nop_DownloadDataTable change events, whose argument exposes the affected
    ''' Nop_DownloadRow.
    ''' </summary>
    Public Delegate Sub Nop_DownloadRowChangeEventHandler(ByVal sender As Object, ByVal e As Nop_DownloadRowChangeEvent)
    
    ''' <summary>
    ''' Typed table for tax categories: five columns keyed by an auto-numbered TaxCategoryID, typed
    ''' add, find and remove helpers, an indexer that casts rows, and typed change events raised
    ''' after the base ones. The column fields are set by InitClass on construction and by InitVars
    ''' after cloning or deserialization, and Nop_TaxCategoryRow reads through them.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class Nop_TaxCategoryDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached column objects that rows index by. If the table is rebuilt by some other means,
        ''' InitVars must refresh them by name before any row property is used.
        ''' </summary>
        Private columnTaxCategoryID As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnDisplayOrder As Global.System.Data.DataColumn
        
        Private columnCreatedOn As Global.System.Data.DataColumn
        
        Private columnUpdatedOn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' TableName is set before InitClass so the table has its fixed name, the one
        ''' dsLookup.InitVars searches for. BeginInit and EndInit batch the column and constraint
        ''' setup.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Nop_TaxCategory"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Wrapper used when the schema arrives as an untyped table. It copies the name, prefix and
        ''' minimum capacity, and copies casing, locale and namespace only where the source table
        ''' overrides its DataSet, so otherwise the typed table inherits them from dsLookup. It
        ''' builds no columns, and it needs table.DataSet to be set because it reads that DataSet's
        ''' settings.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form. For example, two en-US CultureInfo
            ' objects count as equal, and nothing is copied.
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
        ''' Serialization constructor: the base restores the columns and rows, then InitVars binds
        ''' the column fields. dsLookup's binary path depends on this when it calls InitVars(False).
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TaxCategoryIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxCategoryID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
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
        
        ''' <summary>
        ''' Row count straight from Rows. It includes rows marked Deleted that have not yet been
        ''' accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Casts the row at a position. An index outside 0 to Count-1 makes Rows throw
        ''' IndexOutOfRangeException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Nop_TaxCategoryRow
            Get
                Return CType(Me.Rows(index),Nop_TaxCategoryRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of RowChanging, RowChanged, RowDeleting and RowDeleted, raised by the
        ''' On overrides further down after the base events.
        ''' </summary>
        Public Event Nop_TaxCategoryRowChanging As Nop_TaxCategoryRowChangeEventHandler
        
        Public Event Nop_TaxCategoryRowChanged As Nop_TaxCategoryRowChangeEventHandler
        
        Public Event Nop_TaxCategoryRowDeleting As Nop_TaxCategoryRowChangeEventHandler
        
        Public Event Nop_TaxCategoryRowDeleted As Nop_TaxCategoryRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row built with NewNop_TaxCategoryRow. A row already in this table, or one
        ''' belonging to another table, makes Rows.Add throw ArgumentException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddNop_TaxCategoryRow(ByVal row As Nop_TaxCategoryRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and adds a row from values in column order. The leading Nothing leaves
        ''' TaxCategoryID to auto-increment, because a Nothing entry in ItemArray keeps the column's
        ''' current value. On a fresh table, two calls give IDs -1 and -2. A Name longer than 100
        ''' characters, or a Nothing Name, fails when the row is filled or added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddNop_TaxCategoryRow(ByVal Name As String, ByVal DisplayOrder As Integer, ByVal CreatedOn As Date, ByVal UpdatedOn As Date) As Nop_TaxCategoryRow
            Dim rowNop_TaxCategoryRow As Nop_TaxCategoryRow = CType(Me.NewRow,Nop_TaxCategoryRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Name, DisplayOrder, CreatedOn, UpdatedOn}
            rowNop_TaxCategoryRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowNop_TaxCategoryRow)
            Return rowNop_TaxCategoryRow
        End Function
        
        ''' <summary>
        ''' Searches by the primary key created with Constraint1 and returns Nothing when no row has
        ''' that ID. Negative IDs such as -1 find rows added locally through auto-increment.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByTaxCategoryID(ByVal TaxCategoryID As Integer) As Nop_TaxCategoryRow
            Return CType(Me.Rows.Find(New Object() {TaxCategoryID}),Nop_TaxCategoryRow)
        End Function
        
        ''' <summary>
        ''' Enumerates the DataRow objects in Rows. For Each needs a cast to Nop_TaxCategoryRow, and
        ''' rows marked Deleted are included.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema into a new instance. InitVars then points the clone's
        ''' column fields at its own columns, so its rows do not read through this table's columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Nop_TaxCategoryDataTable = CType(MyBase.Clone,Nop_TaxCategoryDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets base DataTable operations such as Clone create a Nop_TaxCategoryDataTable rather
        ''' than a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Nop_TaxCategoryDataTable()
        End Function
        
        ''' <summary>
        ''' Binds fields by column name. A missing column leaves its field Nothing, and any row
        ''' property that uses that field then fails.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnTaxCategoryID = MyBase.Columns("TaxCategoryID")
            Me.columnName = MyBase.Columns("Name")
            Me.columnDisplayOrder = MyBase.Columns("DisplayOrder")
            Me.columnCreatedOn = MyBase.Columns("CreatedOn")
            Me.columnUpdatedOn = MyBase.Columns("UpdatedOn")
        End Sub
        
        ''' <summary>
        ''' Creates the five columns in the order that the value-based AddNop_TaxCategoryRow relies
        ''' on, then adds the key and the per-column rules.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnTaxCategoryID = New Global.System.Data.DataColumn("TaxCategoryID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxCategoryID)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnDisplayOrder = New Global.System.Data.DataColumn("DisplayOrder", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisplayOrder)
            Me.columnCreatedOn = New Global.System.Data.DataColumn("CreatedOn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreatedOn)
            Me.columnUpdatedOn = New Global.System.Data.DataColumn("UpdatedOn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdatedOn)
            ' Constraint1, with isPrimaryKey True, makes TaxCategoryID the primary key that
            ' FindByTaxCategoryID needs. A duplicate ID raises ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTaxCategoryID}, true))
            ' Seed -1 with step -1 numbers new rows -1, -2, -3 and so on, so rows created locally
            ' get negative keys.
            Me.columnTaxCategoryID.AutoIncrement = true
            Me.columnTaxCategoryID.AutoIncrementSeed = -1
            Me.columnTaxCategoryID.AutoIncrementStep = -1
            Me.columnTaxCategoryID.AllowDBNull = false
            ' ReadOnly marks the ID as not editable through the row, and Unique restates the rule
            ' the primary key already enforces.
            Me.columnTaxCategoryID.ReadOnly = true
            Me.columnTaxCategoryID.Unique = true
            ' Name is required and limited to 100 characters. CreatedOn and UpdatedOn are required
            ' as well. DisplayOrder is the only optional column, which is why only its row
            ' accessor guards against DBNull.
            Me.columnName.AllowDBNull = false
            Me.columnName.MaxLength = 100
            Me.columnCreatedOn.AllowDBNull = false
            Me.columnUpdatedOn.AllowDBNull = false
        End Sub
        
        ''' <summary>
        ''' Returns a detached row whose auto-increment ID is already assigned and whose other
        ''' columns are DBNull. It joins the table only after it is filled and passed to
        ''' AddNop_TaxCategoryRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewNop_TaxCategoryRow() As Nop_TaxCategoryRow
            Return CType(Me.NewRow,Nop_TaxCategoryRow)
        End Function
        
        ''' <summary>
        ''' Every row the table creates, whether through NewRow, loading or merging, comes through
        ''' here, which is what makes the casts in Item, Find and the event overrides hold.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Nop_TaxCategoryRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row class to use wherever it needs the row type, for example
        ''' for arrays of rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Nop_TaxCategoryRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, so generic RowChanged subscribers see the change before
        ''' typed ones. The typed argument object is built only when someone has subscribed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Nop_TaxCategoryRowChangedEvent) Is Nothing) Then
                RaiseEvent Nop_TaxCategoryRowChanged(Me, New Nop_TaxCategoryRowChangeEvent(CType(e.Row,Nop_TaxCategoryRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before a change is committed. An exception thrown by a typed handler propagates
        ''' out of the change, just as one from a base RowChanging handler would.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Nop_TaxCategoryRowChangingEvent) Is Nothing) Then
                RaiseEvent Nop_TaxCategoryRowChanging(Me, New Nop_TaxCategoryRowChangeEvent(CType(e.Row,Nop_TaxCategoryRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' After a delete, e.Row is the same row object, now marked Deleted, so reading its column
        ''' values through the typed properties can fail.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Nop_TaxCategoryRowDeletedEvent) Is Nothing) Then
                RaiseEvent Nop_TaxCategoryRowDeleted(Me, New Nop_TaxCategoryRowChangeEvent(CType(e.Row,Nop_TaxCategoryRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the row is marked Deleted, while its values can still be read through the
        ''' typed properties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Nop_TaxCategoryRowDeletingEvent) Is Nothing) Then
                RaiseEvent Nop_TaxCategoryRowDeleting(Me, New Nop_TaxCategoryRowChangeEvent(CType(e.Row,Nop_TaxCategoryRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out entirely instead of marking it Deleted, so GetChanges will
        ''' not report it. Compare row.Delete.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveNop_TaxCategoryRow(ByVal row As Nop_TaxCategoryRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider for the table type. It builds a complex type with a wildcard for inline
        ''' XML Schema (0 to unbounded, lax) followed by a required wildcard for diffgram content,
        ''' plus fixed attributes for the dataset namespace and the table class name. The dataset
        ''' schema is added to xs in the same way as in GetTypedDataSetSchema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsLookup = New dsLookup()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaParticle expresses an unbounded maximum.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 makes the diffgram element required, unlike the optional schema element
            ' before it.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' Fixed to this class's name, so every instance of the type declares
            ' Nop_TaxCategoryDataTable.
            attribute2.FixedValue = "Nop_TaxCategoryDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The same add-unless-matched check as in GetTypedDataSetSchema. All four table types
            ' and the dataset share this one dataset schema, so whichever is asked first adds it.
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
                            ' A scan that reaches the end of s1 is taken as a match, and the type
                            ' is returned without adding dsSchema again.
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
            ' Reached only when no schema already in xs passed the comparison.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    ''' <summary>
    ''' Typed table for warehouses: a negative auto-numbered WarehouseID key plus thirteen required
    ''' columns, with the same helper, indexer, event and schema members as the tax category table.
    ''' Deleted is an ordinary Boolean column, unrelated to DataRowState, so rows with Deleted =
    ''' True still appear in Count, Item and FindByWarehouseID.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class Nop_WarehouseDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Column fields that Nop_WarehouseRow reads through. They are set by InitClass or, after
        ''' cloning or deserialization, by InitVars.
        ''' </summary>
        Private columnWarehouseID As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnPhoneNumber As Global.System.Data.DataColumn
        
        Private columnEmail As Global.System.Data.DataColumn
        
        Private columnFaxNumber As Global.System.Data.DataColumn
        
        Private columnAddress1 As Global.System.Data.DataColumn
        
        Private columnAddress2 As Global.System.Data.DataColumn
        
        Private columnCity As Global.System.Data.DataColumn
        
        Private columnStateProvince As Global.System.Data.DataColumn
        
        Private columnZipPostalCode As Global.System.Data.DataColumn
        
        Private columnCountryId As Global.System.Data.DataColumn
        
        Private columnDeleted As Global.System.Data.DataColumn
        
        Private columnCreatedOn As Global.System.Data.DataColumn
        
        Private columnUpdatedOn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Sets the fixed name Nop_Warehouse before InitClass, inside BeginInit and EndInit, so
        ''' dsLookup.InitVars can find the table by that name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Nop_Warehouse"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Wrapper for an untyped table taken from an incoming schema. Like the other tables, it
        ''' copies only naming, capacity and the settings that differ from the source DataSet,
        ''' leaves the columns to dsLookup's Merge, and needs table.DataSet to be set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' The string comparison means a locale equal by name to the dataset's is not copied,
            ' so the table keeps inheriting it.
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
        ''' The base restores the warehouse columns and rows from the stream, and InitVars then
        ''' binds the fourteen column fields by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WarehouseIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWarehouseID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PhoneNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhoneNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FaxNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFaxNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Address1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Address2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StateProvinceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStateProvince
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ZipPostalCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZipPostalCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CountryIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountryId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DeletedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeleted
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
        
        ''' <summary>
        ''' Includes rows marked Deleted but not yet accepted, as Rows.Count does; rows whose
        ''' Deleted column is True also count.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Positional access cast to Nop_WarehouseRow. An out-of-range index makes Rows throw
        ''' IndexOutOfRangeException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Nop_WarehouseRow
            Get
                Return CType(Me.Rows(index),Nop_WarehouseRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed change events for warehouse rows, raised after the base events by the On
        ''' overrides.
        ''' </summary>
        Public Event Nop_WarehouseRowChanging As Nop_WarehouseRowChangeEventHandler
        
        Public Event Nop_WarehouseRowChanged As Nop_WarehouseRowChangeEventHandler
        
        Public Event Nop_WarehouseRowDeleting As Nop_WarehouseRowChangeEventHandler
        
        Public Event Nop_WarehouseRowDeleted As Nop_WarehouseRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row created by NewNop_WarehouseRow. Every required column must be filled first,
        ''' or Rows.Add raises NoNullAllowedException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddNop_WarehouseRow(ByVal row As Nop_WarehouseRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds a row from values in column order, with Nothing in front so WarehouseID comes
        ''' from auto-increment. Every string is required and length-checked: a twelve-character
        ''' ZipPostalCode is rejected against its limit of 10, and a Nothing Address2 leaves DBNull,
        ''' which Rows.Add refuses.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddNop_WarehouseRow(ByVal Name As String, ByVal PhoneNumber As String, ByVal Email As String, ByVal FaxNumber As String, ByVal Address1 As String, ByVal Address2 As String, ByVal City As String, ByVal StateProvince As String, ByVal ZipPostalCode As String, ByVal CountryId As Integer, ByVal Deleted As Boolean, ByVal CreatedOn As Date, ByVal UpdatedOn As Date) As Nop_WarehouseRow
            Dim rowNop_WarehouseRow As Nop_WarehouseRow = CType(Me.NewRow,Nop_WarehouseRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Name, PhoneNumber, Email, FaxNumber, Address1, Address2, City, StateProvince, ZipPostalCode, CountryId, Deleted, CreatedOn, UpdatedOn}
            rowNop_WarehouseRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowNop_WarehouseRow)
            Return rowNop_WarehouseRow
        End Function
        
        ''' <summary>
        ''' Primary-key lookup that returns Nothing when no row has the ID. It does not look at the
        ''' Deleted column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByWarehouseID(ByVal WarehouseID As Integer) As Nop_WarehouseRow
            Return CType(Me.Rows.Find(New Object() {WarehouseID}),Nop_WarehouseRow)
        End Function
        
        ''' <summary>
        ''' Yields the untyped DataRow objects in Rows, including rows in the Deleted state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Binds the clone's column fields to its own columns after the base copies the schema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Nop_WarehouseDataTable = CType(MyBase.Clone,Nop_WarehouseDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Makes base operations that create a table of the same kind produce a
        ''' Nop_WarehouseDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Nop_WarehouseDataTable()
        End Function
        
        ''' <summary>
        ''' Binds the fourteen column fields by name. Any column missing from a loaded schema leaves
        ''' its field Nothing, and the matching row property then fails.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnWarehouseID = MyBase.Columns("WarehouseID")
            Me.columnName = MyBase.Columns("Name")
            Me.columnPhoneNumber = MyBase.Columns("PhoneNumber")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnFaxNumber = MyBase.Columns("FaxNumber")
            Me.columnAddress1 = MyBase.Columns("Address1")
            Me.columnAddress2 = MyBase.Columns("Address2")
            Me.columnCity = MyBase.Columns("City")
            Me.columnStateProvince = MyBase.Columns("StateProvince")
            Me.columnZipPostalCode = MyBase.Columns("ZipPostalCode")
            Me.columnCountryId = MyBase.Columns("CountryId")
            Me.columnDeleted = MyBase.Columns("Deleted")
            Me.columnCreatedOn = MyBase.Columns("CreatedOn")
            Me.columnUpdatedOn = MyBase.Columns("UpdatedOn")
        End Sub
        
        ''' <summary>
        ''' Adds the columns in the order used by the value-based AddNop_WarehouseRow, then the key
        ''' and the per-column rules.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnWarehouseID = New Global.System.Data.DataColumn("WarehouseID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWarehouseID)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnPhoneNumber = New Global.System.Data.DataColumn("PhoneNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhoneNumber)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnFaxNumber = New Global.System.Data.DataColumn("FaxNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaxNumber)
            Me.columnAddress1 = New Global.System.Data.DataColumn("Address1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress1)
            Me.columnAddress2 = New Global.System.Data.DataColumn("Address2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress2)
            Me.columnCity = New Global.System.Data.DataColumn("City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCity)
            Me.columnStateProvince = New Global.System.Data.DataColumn("StateProvince", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStateProvince)
            Me.columnZipPostalCode = New Global.System.Data.DataColumn("ZipPostalCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZipPostalCode)
            Me.columnCountryId = New Global.System.Data.DataColumn("CountryId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountryId)
            Me.columnDeleted = New Global.System.Data.DataColumn("Deleted", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeleted)
            Me.columnCreatedOn = New Global.System.Data.DataColumn("CreatedOn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreatedOn)
            Me.columnUpdatedOn = New Global.System.Data.DataColumn("UpdatedOn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdatedOn)
            ' Constraint1 makes WarehouseID the primary key for FindByWarehouseID. A duplicate key
            ' raises ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnWarehouseID}, true))
            ' New rows are numbered -1, -2, -3 and so on, so rows added locally carry negative
            ' IDs.
            Me.columnWarehouseID.AutoIncrement = true
            Me.columnWarehouseID.AutoIncrementSeed = -1
            Me.columnWarehouseID.AutoIncrementStep = -1
            Me.columnWarehouseID.AllowDBNull = false
            Me.columnWarehouseID.ReadOnly = true
            Me.columnWarehouseID.Unique = true
            ' Every non-key column is required. The limits are Name and Email 255, PhoneNumber and
            ' FaxNumber 50, the address lines, City and StateProvince 100, and ZipPostalCode 10. A
            ' longer value is rejected when assigned.
            Me.columnName.AllowDBNull = false
            Me.columnName.MaxLength = 255
            Me.columnPhoneNumber.AllowDBNull = false
            Me.columnPhoneNumber.MaxLength = 50
            Me.columnEmail.AllowDBNull = false
            Me.columnEmail.MaxLength = 255
            Me.columnFaxNumber.AllowDBNull = false
            Me.columnFaxNumber.MaxLength = 50
            Me.columnAddress1.AllowDBNull = false
            Me.columnAddress1.MaxLength = 100
            Me.columnAddress2.AllowDBNull = false
            Me.columnAddress2.MaxLength = 100
            Me.columnCity.AllowDBNull = false
            Me.columnCity.MaxLength = 100
            Me.columnStateProvince.AllowDBNull = false
            Me.columnStateProvince.MaxLength = 100
            Me.columnZipPostalCode.AllowDBNull = false
            Me.columnZipPostalCode.MaxLength = 10
            ' CountryId is a plain required integer. This dataset defines no relation that checks
            ' it against another table.
            Me.columnCountryId.AllowDBNull = false
            Me.columnDeleted.AllowDBNull = false
            Me.columnCreatedOn.AllowDBNull = false
            Me.columnUpdatedOn.AllowDBNull = false
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with its ID already assigned and the other columns DBNull; it
        ''' must be filled before it is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewNop_WarehouseRow() As Nop_WarehouseRow
            Return CType(Me.NewRow,Nop_WarehouseRow)
        End Function
        
        ''' <summary>
        ''' All warehouse rows are created here, which keeps the casts in the indexer, Find and the
        ''' events valid.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Nop_WarehouseRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Nop_WarehouseRow)
        End Function
        
        ''' <summary>
        ''' The base RowChanged runs first, then the typed event, but only if it has subscribers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Nop_WarehouseRowChangedEvent) Is Nothing) Then
                RaiseEvent Nop_WarehouseRowChanged(Me, New Nop_WarehouseRowChangeEvent(CType(e.Row,Nop_WarehouseRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before a change to a warehouse row takes effect; an exception from a handler
        ''' propagates out of the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Nop_WarehouseRowChangingEvent) Is Nothing) Then
                RaiseEvent Nop_WarehouseRowChanging(Me, New Nop_WarehouseRowChangeEvent(CType(e.Row,Nop_WarehouseRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after a row is marked Deleted. Its current values may no longer be readable
        ''' through the typed properties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Nop_WarehouseRowDeletedEvent) Is Nothing) Then
                RaiseEvent Nop_WarehouseRowDeleted(Me, New Nop_WarehouseRowChangeEvent(CType(e.Row,Nop_WarehouseRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised while the row is still readable, before it is marked Deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Nop_WarehouseRowDeletingEvent) Is Nothing) Then
                RaiseEvent Nop_WarehouseRowDeleting(Me, New Nop_WarehouseRowChangeEvent(CType(e.Row,Nop_WarehouseRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row outright rather than marking it Deleted, so no pending delete is left to
        ''' report.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveNop_WarehouseRow(ByVal row As Nop_WarehouseRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' XmlSerializer schema provider for the warehouse table. The type differs from the other
        ''' tables only in its fixed tableTypeName, and the shared dataset schema is added to xs
        ''' unless a matching one is found.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsLookup = New dsLookup()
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
            ' The table class name is fixed in the schema, so each table type's schema differs
            ' only in this attribute.
            attribute2.FixedValue = "Nop_WarehouseDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' Builds a throwaway dsLookup schema and compares it with what xs already holds under
            ' its namespace.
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
                            ' Ending the scan at the end of s1 is treated as a match, so dsSchema
                            ' is not added again.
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
            ' Reached only when no schema already in xs passed the comparison.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    ''' <summary>
    ''' Typed table for low-stock activities: two required columns, LowStockActivityID and Name.
    ''' Unlike the other three tables, its key is not auto-numbered, so every row needs an ID
    ''' supplied by the caller or by loaded data.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class Nop_LowStockActivityDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Column fields used by Nop_LowStockActivityRow, set by InitClass and again by InitVars.
        ''' </summary>
        Private columnLowStockActivityID As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Sets the fixed name, then builds the two columns and the key inside BeginInit and
        ''' EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Nop_LowStockActivity"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Wrapper for an incoming untyped table. It copies naming and capacity, plus casing,
        ''' locale and namespace only where they differ from the source DataSet, and leaves the
        ''' columns to the caller's Merge.
        ''' </summary>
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
        
        ''' <summary>
        ''' The base restores the columns and rows, and InitVars binds the two column fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LowStockActivityIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLowStockActivityID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every row in Rows, including rows marked Deleted but not yet accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Cast of the row at a position; an out-of-range index throws IndexOutOfRangeException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Nop_LowStockActivityRow
            Get
                Return CType(Me.Rows(index),Nop_LowStockActivityRow)
            End Get
        End Property
        
        Public Event Nop_LowStockActivityRowChanging As Nop_LowStockActivityRowChangeEventHandler
        
        Public Event Nop_LowStockActivityRowChanged As Nop_LowStockActivityRowChangeEventHandler
        
        Public Event Nop_LowStockActivityRowDeleting As Nop_LowStockActivityRowChangeEventHandler
        
        Public Event Nop_LowStockActivityRowDeleted As Nop_LowStockActivityRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row made by NewNop_LowStockActivityRow. Its LowStockActivityID must be set first,
        ''' because no auto-increment fills it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddNop_LowStockActivityRow(ByVal row As Nop_LowStockActivityRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Unlike the other tables, the ID is passed in and placed first in ItemArray. Adding IDs 1
        ''' and then 1 again fails with ConstraintException on the second call, and a Name over 100
        ''' characters is rejected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddNop_LowStockActivityRow(ByVal LowStockActivityID As Integer, ByVal Name As String) As Nop_LowStockActivityRow
            Dim rowNop_LowStockActivityRow As Nop_LowStockActivityRow = CType(Me.NewRow,Nop_LowStockActivityRow)
            Dim columnValuesArray() As Object = New Object() {LowStockActivityID, Name}
            rowNop_LowStockActivityRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowNop_LowStockActivityRow)
            Return rowNop_LowStockActivityRow
        End Function
        
        ''' <summary>
        ''' Looks up by the caller-assigned primary key and returns Nothing if no row has it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByLowStockActivityID(ByVal LowStockActivityID As Integer) As Nop_LowStockActivityRow
            Return CType(Me.Rows.Find(New Object() {LowStockActivityID}),Nop_LowStockActivityRow)
        End Function
        
        ''' <summary>
        ''' Enumerates the untyped DataRow objects, so each one must be cast to
        ''' Nop_LowStockActivityRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' InitVars rebinds both column fields to the clone's own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Nop_LowStockActivityDataTable = CType(MyBase.Clone,Nop_LowStockActivityDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Makes base operations that create a new table of this kind produce a
        ''' Nop_LowStockActivityDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Nop_LowStockActivityDataTable()
        End Function
        
        ''' <summary>
        ''' Binds the two fields by column name. A missing column leaves its field Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnLowStockActivityID = MyBase.Columns("LowStockActivityID")
            Me.columnName = MyBase.Columns("Name")
        End Sub
        
        ''' <summary>
        ''' Builds the two columns and makes the ID the primary key. With no AutoIncrement, a row
        ''' added without an ID breaks the AllowDBNull rule.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnLowStockActivityID = New Global.System.Data.DataColumn("LowStockActivityID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLowStockActivityID)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            ' Constraint1 with isPrimaryKey True gives FindByLowStockActivityID its key and
            ' rejects duplicates with ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLowStockActivityID}, true))
            Me.columnLowStockActivityID.AllowDBNull = false
            Me.columnLowStockActivityID.Unique = true
            ' Name is required and limited to 100 characters.
            Me.columnName.AllowDBNull = false
            Me.columnName.MaxLength = 100
        End Sub
        
        ''' <summary>
        ''' The detached row has DBNull in both columns, including the ID, because no auto-increment
        ''' assigns one; set both before adding it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewNop_LowStockActivityRow() As Nop_LowStockActivityRow
            Return CType(Me.NewRow,Nop_LowStockActivityRow)
        End Function
        
        ''' <summary>
        ''' Creates every row of this table as a Nop_LowStockActivityRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Nop_LowStockActivityRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Nop_LowStockActivityRow)
        End Function
        
        ''' <summary>
        ''' Runs the base notification first, then the typed event if it has subscribers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Nop_LowStockActivityRowChangedEvent) Is Nothing) Then
                RaiseEvent Nop_LowStockActivityRowChanged(Me, New Nop_LowStockActivityRowChangeEvent(CType(e.Row,Nop_LowStockActivityRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before a change is applied, so a handler can still see the row's state before the
        ''' change; an exception from a handler propagates out of it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Nop_LowStockActivityRowChangingEvent) Is Nothing) Then
                RaiseEvent Nop_LowStockActivityRowChanging(Me, New Nop_LowStockActivityRowChangeEvent(CType(e.Row,Nop_LowStockActivityRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires once the row is marked Deleted. The typed properties may fail on it, because they
        ''' read current values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Nop_LowStockActivityRowDeletedEvent) Is Nothing) Then
                RaiseEvent Nop_LowStockActivityRowDeleted(Me, New Nop_LowStockActivityRowChangeEvent(CType(e.Row,Nop_LowStockActivityRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires while the row is still readable, before the delete takes effect.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Nop_LowStockActivityRowDeletingEvent) Is Nothing) Then
                RaiseEvent Nop_LowStockActivityRowDeleting(Me, New Nop_LowStockActivityRowChangeEvent(CType(e.Row,Nop_LowStockActivityRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the row out of Rows immediately instead of leaving a pending delete.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveNop_LowStockActivityRow(ByVal row As Nop_LowStockActivityRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider for the low-stock activity table type. Apart from the fixed
        ''' tableTypeName, it matches the other tables' providers and shares the same dataset schema
        ''' check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsLookup = New dsLookup()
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
            attribute2.FixedValue = "Nop_LowStockActivityDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The dataset schema is rebuilt on every call and compared with the schemas already in
            ' xs.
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
                            ' Reaching the end of s1 during the scan counts as a match, and
                            ' nothing is added.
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
            ' No existing schema passed the comparison, so the dataset schema is added to xs.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    ''' <summary>
    ''' Typed table for downloads: an auto-numbered DownloadID key, a URL with a flag saying whether
    ''' to use it, an optional binary payload, and content type, extension and IsNew columns.
    ''' DownloadURL is required even for rows that carry binary data, so such rows still need a URL
    ''' string, which may be empty.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class Nop_DownloadDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Column fields used by Nop_DownloadRow and bound by InitClass or InitVars.
        ''' </summary>
        Private columnDownloadID As Global.System.Data.DataColumn
        
        Private columnUseDownloadURL As Global.System.Data.DataColumn
        
        Private columnDownloadURL As Global.System.Data.DataColumn
        
        Private columnDownloadBinary As Global.System.Data.DataColumn
        
        Private columnContentType As Global.System.Data.DataColumn
        
        Private columnExtension As Global.System.Data.DataColumn
        
        Private columnIsNew As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Sets the fixed name Nop_Download before building its seven columns inside BeginInit and
        ''' EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Nop_Download"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Wrapper for an untyped table from an incoming schema. It copies only naming, capacity
        ''' and any overrides of the source DataSet's settings, and it needs table.DataSet to be
        ''' set.
        ''' </summary>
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
        
        ''' <summary>
        ''' The base restores the columns and rows, and InitVars binds the seven column fields by
        ''' name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DownloadIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDownloadID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UseDownloadURLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseDownloadURL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DownloadURLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDownloadURL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DownloadBinaryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDownloadBinary
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContentTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContentType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ExtensionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtension
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsNewColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsNew
            End Get
        End Property
        
        ''' <summary>
        ''' Row count from Rows, including rows marked Deleted that have not yet been accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Casts the row at a position to Nop_DownloadRow; an out-of-range index throws
        ''' IndexOutOfRangeException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Nop_DownloadRow
            Get
                Return CType(Me.Rows(index),Nop_DownloadRow)
            End Get
        End Property
        
        Public Event Nop_DownloadRowChanging As Nop_DownloadRowChangeEventHandler
        
        Public Event Nop_DownloadRowChanged As Nop_DownloadRowChangeEventHandler
        
        Public Event Nop_DownloadRowDeleting As Nop_DownloadRowChangeEventHandler
        
        Public Event Nop_DownloadRowDeleted As Nop_DownloadRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row prepared with NewNop_DownloadRow. All required columns, including
        ''' DownloadURL, must be set first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddNop_DownloadRow(ByVal row As Nop_DownloadRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Values go in column order after Nothing for the auto-numbered ID. Passing Nothing for
        ''' DownloadBinary leaves it DBNull, which this column allows; Nothing for DownloadURL
        ''' leaves DBNull as well, which Rows.Add rejects. A 21-character ContentType exceeds its
        ''' limit of 20.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddNop_DownloadRow(ByVal UseDownloadURL As Boolean, ByVal DownloadURL As String, ByVal DownloadBinary() As Byte, ByVal ContentType As String, ByVal Extension As String, ByVal IsNew As Boolean) As Nop_DownloadRow
            Dim rowNop_DownloadRow As Nop_DownloadRow = CType(Me.NewRow,Nop_DownloadRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, UseDownloadURL, DownloadURL, DownloadBinary, ContentType, Extension, IsNew}
            rowNop_DownloadRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowNop_DownloadRow)
            Return rowNop_DownloadRow
        End Function
        
        ''' <summary>
        ''' Primary-key lookup that returns Nothing when no row has the ID; locally added rows have
        ''' negative IDs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByDownloadID(ByVal DownloadID As Integer) As Nop_DownloadRow
            Return CType(Me.Rows.Find(New Object() {DownloadID}),Nop_DownloadRow)
        End Function
        
        ''' <summary>
        ''' Enumerates the untyped DataRow objects in Rows, including rows in the Deleted state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Binds the clone's seven column fields to its own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Nop_DownloadDataTable = CType(MyBase.Clone,Nop_DownloadDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets base operations that create a table of this kind produce a Nop_DownloadDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Nop_DownloadDataTable()
        End Function
        
        ''' <summary>
        ''' Binds each field by column name; a column missing from a loaded schema leaves its field
        ''' Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnDownloadID = MyBase.Columns("DownloadID")
            Me.columnUseDownloadURL = MyBase.Columns("UseDownloadURL")
            Me.columnDownloadURL = MyBase.Columns("DownloadURL")
            Me.columnDownloadBinary = MyBase.Columns("DownloadBinary")
            Me.columnContentType = MyBase.Columns("ContentType")
            Me.columnExtension = MyBase.Columns("Extension")
            Me.columnIsNew = MyBase.Columns("IsNew")
        End Sub
        
        ''' <summary>
        ''' Creates the seven columns in ItemArray order, then sets up the key, the required flags
        ''' and the length limits.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnDownloadID = New Global.System.Data.DataColumn("DownloadID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDownloadID)
            Me.columnUseDownloadURL = New Global.System.Data.DataColumn("UseDownloadURL", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseDownloadURL)
            Me.columnDownloadURL = New Global.System.Data.DataColumn("DownloadURL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDownloadURL)
            ' The binary payload is stored as Byte(). No MaxLength is set, and it is the only
            ' column in this table that may be DBNull.
            Me.columnDownloadBinary = New Global.System.Data.DataColumn("DownloadBinary", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDownloadBinary)
            Me.columnContentType = New Global.System.Data.DataColumn("ContentType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContentType)
            Me.columnExtension = New Global.System.Data.DataColumn("Extension", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtension)
            Me.columnIsNew = New Global.System.Data.DataColumn("IsNew", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsNew)
            ' Constraint1 makes DownloadID the primary key for FindByDownloadID; duplicate IDs
            ' raise ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDownloadID}, true))
            ' New rows get IDs -1, -2, -3 and so on from the negative seed and step.
            Me.columnDownloadID.AutoIncrement = true
            Me.columnDownloadID.AutoIncrementSeed = -1
            Me.columnDownloadID.AutoIncrementStep = -1
            Me.columnDownloadID.AllowDBNull = false
            Me.columnDownloadID.ReadOnly = true
            Me.columnDownloadID.Unique = true
            Me.columnUseDownloadURL.AllowDBNull = false
            ' DownloadURL is required whatever UseDownloadURL says, and is limited to 400
            ' characters. ContentType and Extension are limited to 20 each.
            Me.columnDownloadURL.AllowDBNull = false
            Me.columnDownloadURL.MaxLength = 400
            Me.columnContentType.AllowDBNull = false
            Me.columnContentType.MaxLength = 20
            Me.columnExtension.AllowDBNull = false
            Me.columnExtension.MaxLength = 20
            Me.columnIsNew.AllowDBNull = false
        End Sub
        
        ''' <summary>
        ''' The detached row already has its negative ID. Its other columns start as DBNull and must
        ''' be set before it is added, except DownloadBinary.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewNop_DownloadRow() As Nop_DownloadRow
            Return CType(Me.NewRow,Nop_DownloadRow)
        End Function
        
        ''' <summary>
        ''' Every download row is created as Nop_DownloadRow here, which the casts elsewhere depend
        ''' on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Nop_DownloadRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Nop_DownloadRow)
        End Function
        
        ''' <summary>
        ''' The base RowChanged runs first; the typed event follows only when it has subscribers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Nop_DownloadRowChangedEvent) Is Nothing) Then
                RaiseEvent Nop_DownloadRowChanged(Me, New Nop_DownloadRowChangeEvent(CType(e.Row,Nop_DownloadRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before a change is applied; an exception from a handler propagates out of the
        ''' change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Nop_DownloadRowChangingEvent) Is Nothing) Then
                RaiseEvent Nop_DownloadRowChanging(Me, New Nop_DownloadRowChangeEvent(CType(e.Row,Nop_DownloadRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires after the row is marked Deleted, when reading its values through the typed
        ''' properties can fail.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Nop_DownloadRowDeletedEvent) Is Nothing) Then
                RaiseEvent Nop_DownloadRowDeleted(Me, New Nop_DownloadRowChangeEvent(CType(e.Row,Nop_DownloadRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before the delete, while the row's values, including the binary payload, can still
        ''' be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Nop_DownloadRowDeletingEvent) Is Nothing) Then
                RaiseEvent Nop_DownloadRowDeleting(Me, New Nop_DownloadRowChangeEvent(CType(e.Row,Nop_DownloadRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row at once rather than marking it Deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveNop_DownloadRow(ByVal row As Nop_DownloadRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider for the download table type. It has the same structure as the other
        ''' tables' providers, with its own fixed tableTypeName, and the same check on the shared
        ''' dataset schema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsLookup = New dsLookup()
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
            attribute2.FixedValue = "Nop_DownloadDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The dataset schema is rebuilt here and compared with any schemas already in xs under
            ' its namespace.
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
                            ' Reaching the end of s1 is treated as a match, and the type is
                            ' returned without changing xs.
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
            ' The dataset schema is added when no existing schema matched.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    ''' <summary>
    ''' Typed row for Nop_TaxCategoryDataTable. Each property reads or writes the base indexer
    ''' through the column objects cached in the owning table, so the table's column fields must be
    ''' bound first.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Nop_TaxCategoryRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning typed table, cached once in the constructor so that every property reaches
        ''' the column objects without casting Me.Table again.
        ''' </summary>
        Private tableNop_TaxCategory As Nop_TaxCategoryDataTable
        
        ''' <summary>
        ''' Called only through NewRowFromBuilder. The cast succeeds because only
        ''' Nop_TaxCategoryDataTable creates rows of this class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNop_TaxCategory = CType(Me.Table,Nop_TaxCategoryDataTable)
        End Sub
        
        ''' <summary>
        ''' No DBNull guard: the column is required and auto-numbered, so a row from NewRow already
        ''' holds an ID. Writes go through the column's ReadOnly and Unique settings.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TaxCategoryID() As Integer
            Get
                Return CType(Me(Me.tableNop_TaxCategory.TaxCategoryIDColumn),Integer)
            End Get
            Set
                Me(Me.tableNop_TaxCategory.TaxCategoryIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reading a Name that is still DBNull, as on a fresh row before Name is set, throws
        ''' InvalidCastException directly, because only DisplayOrder's getter turns that into
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tableNop_TaxCategory.NameColumn),String)
            End Get
            Set
                Me(Me.tableNop_TaxCategory.NameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DisplayOrder may be DBNull. The getter turns the failed cast into StrongTypingException;
        ''' call IsDisplayOrderNull first to avoid it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DisplayOrder() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNop_TaxCategory.DisplayOrderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DisplayOrder' in table 'Nop_TaxCategory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNop_TaxCategory.DisplayOrderColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Required Date column; the value is stored as given, with no time-zone handling.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreatedOn() As Date
            Get
                Return CType(Me(Me.tableNop_TaxCategory.CreatedOnColumn),Date)
            End Get
            Set
                Me(Me.tableNop_TaxCategory.CreatedOnColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Required Date column with no guard for DBNull in the getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpdatedOn() As Date
            Get
                Return CType(Me(Me.tableNop_TaxCategory.UpdatedOnColumn),Date)
            End Get
            Set
                Me(Me.tableNop_TaxCategory.UpdatedOnColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Checks DisplayOrder for DBNull; true means the DisplayOrder getter would throw
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDisplayOrderNull() As Boolean
            Return Me.IsNull(Me.tableNop_TaxCategory.DisplayOrderColumn)
        End Function
        
        ''' <summary>
        ''' Clears DisplayOrder to DBNull, the only column in this row that may legally hold it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDisplayOrderNull()
            Me(Me.tableNop_TaxCategory.DisplayOrderColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    ''' <summary>
    ''' Typed row for warehouses. Its fourteen properties read and write through the table's cached
    ''' columns, and none of them guards against DBNull, because every column in the table is
    ''' required.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Nop_WarehouseRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning Nop_WarehouseDataTable, cached when the row is built.
        ''' </summary>
        Private tableNop_Warehouse As Nop_WarehouseDataTable
        
        ''' <summary>
        ''' Reached only through the table's NewRowFromBuilder, which guarantees that the cast to
        ''' Nop_WarehouseDataTable holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNop_Warehouse = CType(Me.Table,Nop_WarehouseDataTable)
        End Sub
        
        ''' <summary>
        ''' Key property. Assignments go through the column's ReadOnly and Unique settings, and a
        ''' duplicate value raises ConstraintException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WarehouseID() As Integer
            Get
                Return CType(Me(Me.tableNop_Warehouse.WarehouseIDColumn),Integer)
            End Get
            Set
                Me(Me.tableNop_Warehouse.WarehouseIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reading it on a fresh row before it is set throws InvalidCastException; writes longer
        ''' than 255 characters are rejected by MaxLength.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tableNop_Warehouse.NameColumn),String)
            End Get
            Set
                Me(Me.tableNop_Warehouse.NameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Limited to 50 characters by the column's MaxLength.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PhoneNumber() As String
            Get
                Return CType(Me(Me.tableNop_Warehouse.PhoneNumberColumn),String)
            End Get
            Set
                Me(Me.tableNop_Warehouse.PhoneNumberColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Limited to 255 characters; the value is not checked for format.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Email() As String
            Get
                Return CType(Me(Me.tableNop_Warehouse.EmailColumn),String)
            End Get
            Set
                Me(Me.tableNop_Warehouse.EmailColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Limited to 50 characters, like PhoneNumber.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FaxNumber() As String
            Get
                Return CType(Me(Me.tableNop_Warehouse.FaxNumberColumn),String)
            End Get
            Set
                Me(Me.tableNop_Warehouse.FaxNumberColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Required, up to 100 characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address1() As String
            Get
                Return CType(Me(Me.tableNop_Warehouse.Address1Column),String)
            End Get
            Set
                Me(Me.tableNop_Warehouse.Address1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Required as well: a row with no second address line needs a string here, which may be
        ''' empty, not Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address2() As String
            Get
                Return CType(Me(Me.tableNop_Warehouse.Address2Column),String)
            End Get
            Set
                Me(Me.tableNop_Warehouse.Address2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Up to 100 characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property City() As String
            Get
                Return CType(Me(Me.tableNop_Warehouse.CityColumn),String)
            End Get
            Set
                Me(Me.tableNop_Warehouse.CityColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Up to 100 characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StateProvince() As String
            Get
                Return CType(Me(Me.tableNop_Warehouse.StateProvinceColumn),String)
            End Get
            Set
                Me(Me.tableNop_Warehouse.StateProvinceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' At most 10 characters, the tightest limit in this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ZipPostalCode() As String
            Get
                Return CType(Me(Me.tableNop_Warehouse.ZipPostalCodeColumn),String)
            End Get
            Set
                Me(Me.tableNop_Warehouse.ZipPostalCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Plain integer with no relation behind it in this dataset.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CountryId() As Integer
            Get
                Return CType(Me(Me.tableNop_Warehouse.CountryIdColumn),Integer)
            End Get
            Set
                Me(Me.tableNop_Warehouse.CountryIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Data column only. Setting it True does not change the row's DataRowState or take the row
        ''' out of the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Deleted() As Boolean
            Get
                Return CType(Me(Me.tableNop_Warehouse.DeletedColumn),Boolean)
            End Get
            Set
                Me(Me.tableNop_Warehouse.DeletedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Required Date column, read with a direct cast.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreatedOn() As Date
            Get
                Return CType(Me(Me.tableNop_Warehouse.CreatedOnColumn),Date)
            End Get
            Set
                Me(Me.tableNop_Warehouse.CreatedOnColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Required Date column, read with a direct cast.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpdatedOn() As Date
            Get
                Return CType(Me(Me.tableNop_Warehouse.UpdatedOnColumn),Date)
            End Get
            Set
                Me(Me.tableNop_Warehouse.UpdatedOnColumn) = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Typed row for low-stock activities, with two required properties read through the table's
    ''' cached columns.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Nop_LowStockActivityRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning Nop_LowStockActivityDataTable, cached at construction.
        ''' </summary>
        Private tableNop_LowStockActivity As Nop_LowStockActivityDataTable
        
        ''' <summary>
        ''' Built only by the table's NewRowFromBuilder, so the cast of Me.Table holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNop_LowStockActivity = CType(Me.Table,Nop_LowStockActivityDataTable)
        End Sub
        
        ''' <summary>
        ''' The caller supplies this key, because the column has no auto-increment. Reading it on a
        ''' new row before it is set throws InvalidCastException, and duplicates raise
        ''' ConstraintException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LowStockActivityID() As Integer
            Get
                Return CType(Me(Me.tableNop_LowStockActivity.LowStockActivityIDColumn),Integer)
            End Get
            Set
                Me(Me.tableNop_LowStockActivity.LowStockActivityIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Required, up to 100 characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tableNop_LowStockActivity.NameColumn),String)
            End Get
            Set
                Me(Me.tableNop_LowStockActivity.NameColumn) = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Typed row for downloads. DownloadBinary is the one property that may be DBNull and has
    ''' IsDownloadBinaryNull and SetDownloadBinaryNull helpers; the rest are required.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Nop_DownloadRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning Nop_DownloadDataTable, cached when the row is created.
        ''' </summary>
        Private tableNop_Download As Nop_DownloadDataTable
        
        ''' <summary>
        ''' Reached only from NewRowFromBuilder, so Me.Table is always a Nop_DownloadDataTable here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNop_Download = CType(Me.Table,Nop_DownloadDataTable)
        End Sub
        
        ''' <summary>
        ''' Auto-numbered key, negative for rows added locally.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DownloadID() As Integer
            Get
                Return CType(Me(Me.tableNop_Download.DownloadIDColumn),Integer)
            End Get
            Set
                Me(Me.tableNop_Download.DownloadIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Required flag. Nothing here ties it to DownloadURL or DownloadBinary; DownloadURL must
        ''' be set either way.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UseDownloadURL() As Boolean
            Get
                Return CType(Me(Me.tableNop_Download.UseDownloadURLColumn),Boolean)
            End Get
            Set
                Me(Me.tableNop_Download.UseDownloadURLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Required and limited to 400 characters, even when UseDownloadURL is False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DownloadURL() As String
            Get
                Return CType(Me(Me.tableNop_Download.DownloadURLColumn),String)
            End Get
            Set
                Me(Me.tableNop_Download.DownloadURLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The payload may be DBNull. The getter turns the failed cast into StrongTypingException,
        ''' so check IsDownloadBinaryNull first.
        ''' </summary>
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
        
        ''' <summary>
        ''' Required, at most 20 characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContentType() As String
            Get
                Return CType(Me(Me.tableNop_Download.ContentTypeColumn),String)
            End Get
            Set
                Me(Me.tableNop_Download.ContentTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Required, at most 20 characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Extension() As String
            Get
                Return CType(Me(Me.tableNop_Download.ExtensionColumn),String)
            End Get
            Set
                Me(Me.tableNop_Download.ExtensionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Required Boolean, read with a direct cast.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsNew() As Boolean
            Get
                Return CType(Me(Me.tableNop_Download.IsNewColumn),Boolean)
            End Get
            Set
                Me(Me.tableNop_Download.IsNewColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True when no binary payload is stored, in which case the DownloadBinary getter would
        ''' throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDownloadBinaryNull() As Boolean
            Return Me.IsNull(Me.tableNop_Download.DownloadBinaryColumn)
        End Function
        
        ''' <summary>
        ''' Clears the payload to DBNull, which the column allows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDownloadBinaryNull()
            Me(Me.tableNop_Download.DownloadBinaryColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    ''' <summary>
    ''' Event argument for the typed tax category events, pairing the row with the DataRowAction
    ''' taken from the base DataRowChangeEventArgs.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Nop_TaxCategoryRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row the event is about, passed in by the table's On overrides.
        ''' </summary>
        Private eventRow As Nop_TaxCategoryRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores both values as given; the properties below return them unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As Nop_TaxCategoryRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As Nop_TaxCategoryRow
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
    
    ''' <summary>
    ''' Event argument for the typed warehouse events, carrying the affected row and the
    ''' DataRowAction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Nop_WarehouseRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The affected warehouse row.
        ''' </summary>
        Private eventRow As Nop_WarehouseRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Holds the row and the action exactly as the table's On overrides pass them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As Nop_WarehouseRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As Nop_WarehouseRow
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
    
    ''' <summary>
    ''' Event argument for the typed low-stock activity events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Nop_LowStockActivityRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The affected row, already cast to Nop_LowStockActivityRow by the raising table.
        ''' </summary>
        Private eventRow As Nop_LowStockActivityRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the row and the action for the read-only properties below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As Nop_LowStockActivityRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As Nop_LowStockActivityRow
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
    
    ''' <summary>
    ''' Event argument for the typed download events, holding the row and the DataRowAction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Nop_DownloadRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The affected download row; after a delete it is marked Deleted, and its typed properties
        ''' may fail.
        ''' </summary>
        Private eventRow As Nop_DownloadRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the row and the action as given, with no copying or checking.
        ''' </summary>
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
