Namespace dsValuesTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Nop_ManufacturerTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Nop_Manufacturer"
            tableMapping.ColumnMappings.Add("ManufacturerID", "ManufacturerID")
            tableMapping.ColumnMappings.Add("Name", "Name")
            tableMapping.ColumnMappings.Add("Description", "Description")
            tableMapping.ColumnMappings.Add("TemplateID", "TemplateID")
            tableMapping.ColumnMappings.Add("MetaKeywords", "MetaKeywords")
            tableMapping.ColumnMappings.Add("MetaDescription", "MetaDescription")
            tableMapping.ColumnMappings.Add("MetaTitle", "MetaTitle")
            tableMapping.ColumnMappings.Add("SEName", "SEName")
            tableMapping.ColumnMappings.Add("PictureID", "PictureID")
            tableMapping.ColumnMappings.Add("PageSize", "PageSize")
            tableMapping.ColumnMappings.Add("PriceRanges", "PriceRanges")
            tableMapping.ColumnMappings.Add("Published", "Published")
            tableMapping.ColumnMappings.Add("Deleted", "Deleted")
            tableMapping.ColumnMappings.Add("DisplayOrder", "DisplayOrder")
            tableMapping.ColumnMappings.Add("CreatedOn", "CreatedOn")
            tableMapping.ColumnMappings.Add("UpdatedOn", "UpdatedOn")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Nop_Manufacturer] WHERE (([ManufacturerID] = @Original_Manufacturer"& _ 
                "ID) AND ([Name] = @Original_Name) AND ([TemplateID] = @Original_TemplateID) AND ("& _ 
                "[MetaKeywords] = @Original_MetaKeywords) AND ([MetaDescription] = @Original_MetaD"& _ 
                "escription) AND ([MetaTitle] = @Original_MetaTitle) AND ([SEName] = @Original_SE"& _ 
                "Name) AND ([PictureID] = @Original_PictureID) AND ([PageSize] = @Original_PageSiz"& _ 
                "e) AND ([PriceRanges] = @Original_PriceRanges) AND ([Published] = @Original_Publ"& _ 
                "ished) AND ([Deleted] = @Original_Deleted) AND ([DisplayOrder] = @Original_Displa"& _ 
                "yOrder) AND ([CreatedOn] = @Original_CreatedOn) AND ([UpdatedOn] = @Original_Upda"& _ 
                "tedOn))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ManufacturerID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ManufacturerID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Name", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Name", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TemplateID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TemplateID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MetaKeywords", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MetaKeywords", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MetaDescription", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MetaDescription", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MetaTitle", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MetaTitle", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SEName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SEName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PictureID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PictureID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PageSize", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PageSize", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PriceRanges", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PriceRanges", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Published", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Published", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Deleted", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Deleted", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DisplayOrder", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DisplayOrder", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CreatedOn", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreatedOn", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UpdatedOn", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UpdatedOn", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Nop_Manufacturer] ([Name], [Description], [TemplateID], [MetaKeywords"& _ 
                "], [MetaDescription], [MetaTitle], [SEName], [PictureID], [PageSize], [PriceRange"& _ 
                "s], [Published], [Deleted], [DisplayOrder], [CreatedOn], [UpdatedOn]) VALUES (@Na"& _ 
                "me, @Description, @TemplateID, @MetaKeywords, @MetaDescription, @MetaTitle, @SENa"& _ 
                "me, @PictureID, @PageSize, @PriceRanges, @Published, @Deleted, @DisplayOrder, @Cr"& _ 
                "eatedOn, @UpdatedOn);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT ManufacturerID, Name, Description, TemplateID, MetaKeywords, Meta"& _ 
                "Description, MetaTitle, SEName, PictureID, PageSize, PriceRanges, Published, Del"& _ 
                "eted, DisplayOrder, CreatedOn, UpdatedOn FROM Nop_Manufacturer WHERE (Manufacturer"& _ 
                "ID = SCOPE_IDENTITY())"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Name", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Name", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Description", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Description", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TemplateID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TemplateID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MetaKeywords", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MetaKeywords", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MetaDescription", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MetaDescription", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MetaTitle", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MetaTitle", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SEName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SEName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PictureID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PictureID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PageSize", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PageSize", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PriceRanges", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PriceRanges", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Published", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Published", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Deleted", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Deleted", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DisplayOrder", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DisplayOrder", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreatedOn", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreatedOn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UpdatedOn", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UpdatedOn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Nop_Manufacturer] SET [Name] = @Name, [Description] = @Description, [Temp"& _ 
                "lateID] = @TemplateID, [MetaKeywords] = @MetaKeywords, [MetaDescription] = @MetaD"& _ 
                "escription, [MetaTitle] = @MetaTitle, [SEName] = @SEName, [PictureID] = @PictureI"& _ 
                "D, [PageSize] = @PageSize, [PriceRanges] = @PriceRanges, [Published] = @Publishe"& _ 
                "d, [Deleted] = @Deleted, [DisplayOrder] = @DisplayOrder, [CreatedOn] = @CreatedOn"& _ 
                ", [UpdatedOn] = @UpdatedOn WHERE (([ManufacturerID] = @Original_ManufacturerID) "& _ 
                "AND ([Name] = @Original_Name) AND ([TemplateID] = @Original_TemplateID) AND ([Met"& _ 
                "aKeywords] = @Original_MetaKeywords) AND ([MetaDescription] = @Original_MetaDesc"& _ 
                "ription) AND ([MetaTitle] = @Original_MetaTitle) AND ([SEName] = @Original_SENam"& _ 
                "e) AND ([PictureID] = @Original_PictureID) AND ([PageSize] = @Original_PageSize)"& _ 
                " AND ([PriceRanges] = @Original_PriceRanges) AND ([Published] = @Original_Publis"& _ 
                "hed) AND ([Deleted] = @Original_Deleted) AND ([DisplayOrder] = @Original_DisplayO"& _ 
                "rder) AND ([CreatedOn] = @Original_CreatedOn) AND ([UpdatedOn] = @Original_Update"& _ 
                "dOn));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT ManufacturerID, Name, Description, TemplateID, MetaKeywords, MetaDe"& _ 
                "scription, MetaTitle, SEName, PictureID, PageSize, PriceRanges, Published, Delete"& _ 
                "d, DisplayOrder, CreatedOn, UpdatedOn FROM Nop_Manufacturer WHERE (ManufacturerID"& _ 
                " = @ManufacturerID)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Name", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Name", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Description", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Description", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TemplateID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TemplateID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MetaKeywords", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MetaKeywords", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MetaDescription", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MetaDescription", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MetaTitle", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MetaTitle", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SEName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SEName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PictureID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PictureID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PageSize", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PageSize", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PriceRanges", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PriceRanges", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Published", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Published", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Deleted", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Deleted", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DisplayOrder", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DisplayOrder", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreatedOn", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreatedOn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UpdatedOn", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UpdatedOn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ManufacturerID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ManufacturerID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Name", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Name", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TemplateID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TemplateID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MetaKeywords", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MetaKeywords", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MetaDescription", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MetaDescription", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MetaTitle", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MetaTitle", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SEName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SEName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PictureID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PictureID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PageSize", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PageSize", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PriceRanges", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PriceRanges", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Published", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Published", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Deleted", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Deleted", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DisplayOrder", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DisplayOrder", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CreatedOn", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreatedOn", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UpdatedOn", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UpdatedOn", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ManufacturerID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ManufacturerID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection
            Me._connection.ConnectionString = Global.quaneRex.My.MySettings.Default.cs
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT     ManufacturerID, Name, Description, TemplateID, MetaKeywords, MetaD"& _ 
                "escription, MetaTitle, SEName, PictureID, PageSize, PriceRanges, Published, Delet"& _ 
                "ed, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      DisplayOrder, CreatedOn, UpdatedOn"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         Nop_Manufacturer"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT CreatedOn, Deleted, Description, DisplayOrder, ManufacturerID, MetaDescrip"& _ 
                "tion, MetaKeywords, MetaTitle, Name, PageSize, PictureID, PriceRanges, Published"& _ 
                ", SEName, TemplateID, UpdatedOn FROM Nop_Manufacturer WHERE (Deleted = 0) ORDER B"& _ 
                "Y Name"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As dsValues.Nop_ManufacturerDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As dsValues.Nop_ManufacturerDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As dsValues.Nop_ManufacturerDataTable = New dsValues.Nop_ManufacturerDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByActiveOnly(ByVal dataTable As dsValues.Nop_ManufacturerDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByActiveOnly() As dsValues.Nop_ManufacturerDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Dim dataTable As dsValues.Nop_ManufacturerDataTable = New dsValues.Nop_ManufacturerDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As dsValues.Nop_ManufacturerDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As dsValues) As Integer
            Return Me.Adapter.Update(dataSet, "Nop_Manufacturer")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_ManufacturerID As Integer, ByVal Original_Name As String, ByVal Original_TemplateID As Integer, ByVal Original_MetaKeywords As String, ByVal Original_MetaDescription As String, ByVal Original_MetaTitle As String, ByVal Original_SEName As String, ByVal Original_PictureID As Integer, ByVal Original_PageSize As Integer, ByVal Original_PriceRanges As String, ByVal Original_Published As Boolean, ByVal Original_Deleted As Boolean, ByVal Original_DisplayOrder As Integer, ByVal Original_CreatedOn As Date, ByVal Original_UpdatedOn As Date) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_ManufacturerID,Integer)
            If (Original_Name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Name")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Name,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_TemplateID,Integer)
            If (Original_MetaKeywords Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_MetaKeywords")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_MetaKeywords,String)
            End If
            If (Original_MetaDescription Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_MetaDescription")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_MetaDescription,String)
            End If
            If (Original_MetaTitle Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_MetaTitle")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_MetaTitle,String)
            End If
            If (Original_SEName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SEName")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_SEName,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_PictureID,Integer)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_PageSize,Integer)
            If (Original_PriceRanges Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PriceRanges")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_PriceRanges,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Published,Boolean)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Deleted,Boolean)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_DisplayOrder,Integer)
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_CreatedOn,Date)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_UpdatedOn,Date)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal Name As String, ByVal Description As String, ByVal TemplateID As Integer, ByVal MetaKeywords As String, ByVal MetaDescription As String, ByVal MetaTitle As String, ByVal SEName As String, ByVal PictureID As Integer, ByVal PageSize As Integer, ByVal PriceRanges As String, ByVal Published As Boolean, ByVal Deleted As Boolean, ByVal DisplayOrder As Integer, ByVal CreatedOn As Date, ByVal UpdatedOn As Date) As Integer
            If (Name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Name")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(Name,String)
            End If
            If (Description Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Description")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Description,String)
            End If
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(TemplateID,Integer)
            If (MetaKeywords Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MetaKeywords")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(MetaKeywords,String)
            End If
            If (MetaDescription Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MetaDescription")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(MetaDescription,String)
            End If
            If (MetaTitle Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MetaTitle")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(MetaTitle,String)
            End If
            If (SEName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SEName")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(SEName,String)
            End If
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(PictureID,Integer)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(PageSize,Integer)
            If (PriceRanges Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PriceRanges")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(PriceRanges,String)
            End If
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(Published,Boolean)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(Deleted,Boolean)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(DisplayOrder,Integer)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(CreatedOn,Date)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(UpdatedOn,Date)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal Name As String, ByVal Description As String, ByVal TemplateID As Integer, ByVal MetaKeywords As String, ByVal MetaDescription As String, ByVal MetaTitle As String, ByVal SEName As String, ByVal PictureID As Integer, ByVal PageSize As Integer, ByVal PriceRanges As String, ByVal Published As Boolean, ByVal Deleted As Boolean, ByVal DisplayOrder As Integer, ByVal CreatedOn As Date, ByVal UpdatedOn As Date, ByVal Original_ManufacturerID As Integer, ByVal Original_Name As String, ByVal Original_TemplateID As Integer, ByVal Original_MetaKeywords As String, ByVal Original_MetaDescription As String, ByVal Original_MetaTitle As String, ByVal Original_SEName As String, ByVal Original_PictureID As Integer, ByVal Original_PageSize As Integer, ByVal Original_PriceRanges As String, ByVal Original_Published As Boolean, ByVal Original_Deleted As Boolean, ByVal Original_DisplayOrder As Integer, ByVal Original_CreatedOn As Date, ByVal Original_UpdatedOn As Date, ByVal ManufacturerID As Integer) As Integer
            If (Name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Name")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Name,String)
            End If
            If (Description Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Description")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Description,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(TemplateID,Integer)
            If (MetaKeywords Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MetaKeywords")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(MetaKeywords,String)
            End If
            If (MetaDescription Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MetaDescription")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(MetaDescription,String)
            End If
            If (MetaTitle Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MetaTitle")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(MetaTitle,String)
            End If
            If (SEName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SEName")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(SEName,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(PictureID,Integer)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(PageSize,Integer)
            If (PriceRanges Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PriceRanges")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(PriceRanges,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Published,Boolean)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Deleted,Boolean)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(DisplayOrder,Integer)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(CreatedOn,Date)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(UpdatedOn,Date)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_ManufacturerID,Integer)
            If (Original_Name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Name")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_Name,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_TemplateID,Integer)
            If (Original_MetaKeywords Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_MetaKeywords")
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_MetaKeywords,String)
            End If
            If (Original_MetaDescription Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_MetaDescription")
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_MetaDescription,String)
            End If
            If (Original_MetaTitle Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_MetaTitle")
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_MetaTitle,String)
            End If
            If (Original_SEName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SEName")
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_SEName,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_PictureID,Integer)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_PageSize,Integer)
            If (Original_PriceRanges Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PriceRanges")
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_PriceRanges,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_Published,Boolean)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_Deleted,Boolean)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_DisplayOrder,Integer)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_CreatedOn,Date)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_UpdatedOn,Date)
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(ManufacturerID,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal Name As String, ByVal Description As String, ByVal TemplateID As Integer, ByVal MetaKeywords As String, ByVal MetaDescription As String, ByVal MetaTitle As String, ByVal SEName As String, ByVal PictureID As Integer, ByVal PageSize As Integer, ByVal PriceRanges As String, ByVal Published As Boolean, ByVal Deleted As Boolean, ByVal DisplayOrder As Integer, ByVal CreatedOn As Date, ByVal UpdatedOn As Date, ByVal Original_ManufacturerID As Integer, ByVal Original_Name As String, ByVal Original_TemplateID As Integer, ByVal Original_MetaKeywords As String, ByVal Original_MetaDescription As String, ByVal Original_MetaTitle As String, ByVal Original_SEName As String, ByVal Original_PictureID As Integer, ByVal Original_PageSize As Integer, ByVal Original_PriceRanges As String, ByVal Original_Published As Boolean, ByVal Original_Deleted As Boolean, ByVal Original_DisplayOrder As Integer, ByVal Original_CreatedOn As Date, ByVal Original_UpdatedOn As Date) As Integer
            Return Me.Update(Name, Description, TemplateID, MetaKeywords, MetaDescription, MetaTitle, SEName, PictureID, PageSize, PriceRanges, Published, Deleted, DisplayOrder, CreatedOn, UpdatedOn, Original_ManufacturerID, Original_Name, Original_TemplateID, Original_MetaKeywords, Original_MetaDescription, Original_MetaTitle, Original_SEName, Original_PictureID, Original_PageSize, Original_PriceRanges, Original_Published, Original_Deleted, Original_DisplayOrder, Original_CreatedOn, Original_UpdatedOn, Original_ManufacturerID)
        End Function
    End Class
    
End Namespace
