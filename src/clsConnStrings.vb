' Keeps the application's database connection string encrypted in the exe config file and hands
' the plain form to the cs setting. EncConnString reads the named entry from the config file,
' encrypts it when it still looks plain, and saves the file. SetConnStrings reads the same entry
' and decrypts it when it does not look plain. Both rely on the "Data Source" text to tell the two
' forms apart. ResetAllAdapters pushes one given string into the setting and into a fresh adapter
' for each table.
Imports System.Configuration
Imports RijnDaelEncrypter
Public Class clsConnStrings
    ''' <summary>
    ''' One HashCaller serves both directions: strEncrypt in EncConnString and strDecrypt in
    ''' SetConnStrings.
    ''' </summary>
    Private r As HashCaller = New HashCaller

    Public Sub StateCheck()
        Try
            Dim s As String = My.Settings.EncState
        Catch ex As Exception

        End Try
        If My.Settings.EncState = "NeedtoEncrypt" Then
        End If
    End Sub

    Public Sub SetConnStrings()
        Dim config As Configuration = ConfigurationManager.OpenExeConfiguration(ConfigurationUserLevel.None)
        ' If the config file has no entry of this name, the lookup returns Nothing and reading
        ' ConnectionString throws.
        Dim connString As String = config.ConnectionStrings.ConnectionStrings("quaneRex.My.MySettings.cs").ConnectionString
        Dim decConnString As String = ""
        ' InStr returns 0 when "Data Source" is absent, and the text compare ignores case, so
        ' "data source=..." is taken as plain and only a string without it is decrypted.
        If InStr(connString, "Data Source", CompareMethod.Text) = 0 Then
            decConnString = r.strDecrypt(connString)
        Else
            decConnString = connString
        End If
        ' The plain string goes to the cs setting that the adapters read, in memory only; the config
        ' file on disk keeps the encrypted one.
        My.Settings("cs") = decConnString
    End Sub

    Public Sub EncConnString()
        Dim config As Configuration = ConfigurationManager.OpenExeConfiguration(ConfigurationUserLevel.None)
        Dim connString As String = config.ConnectionStrings.ConnectionStrings("quaneRex.My.MySettings.cs").ConnectionString
        Dim encStr As String = ""
        ' SetConnStrings decrypts what this writes. Only a string that contains "Data Source" is
        ' encrypted, so running it twice does not encrypt twice.
        If InStr(connString, "Data Source", CompareMethod.Text) Then
            encStr = r.strEncrypt(connString)
        Else
            encStr = connString
        End If
        ' The string goes back under the same name it was read from, so SetConnStrings reads the
        ' encrypted form from there.
        config.ConnectionStrings.ConnectionStrings("quaneRex.My.MySettings.cs").ConnectionString = encStr
        ' Modified saves only changed settings; RefreshSection then drops the cached section so
        ' later ConfigurationManager reads see the saved value rather than the old plain one.
        config.Save(ConfigurationSaveMode.Modified)
        ConfigurationManager.RefreshSection(config.ConnectionStrings.SectionInformation.SectionName)
    End Sub

    ''' <summary>
    ''' Sets the cs setting, which each adapter made after this reads, and the same connection string
    ''' on an adapter for every table and view in the five DataSets.
    ''' </summary>
    Public Sub ResetAllAdapters(ByVal cs As String)
        Dim taManufacturer As New dsProductTableAdapters.Nop_ManufacturerTableAdapter
        Dim taPicture As New dsProductTableAdapters.Nop_PictureTableAdapter
        Dim taProductPicture As New dsProductTableAdapters.Nop_ProductPictureTableAdapter
        Dim taProducts As New dsProductTableAdapters.Nop_ProductTableAdapter
        Dim taPVariant As New dsProductTableAdapters.Nop_ProductVariantTableAdapter
        Dim taRelatedPrd As New dsProductTableAdapters.Nop_RelatedProductTableAdapter
        Dim taSetting As New dsProductTableAdapters.Nop_SettingTableAdapter
        Dim taTax As New dsProductTableAdapters.NoP_TaxTableAdapter
        Dim taProd2Cat As New dsProductTableAdapters.vw_ProductCategoryMapTableAdapter
        Dim taProdImages As New dsProductTableAdapters.vw_ProductImagesTableAdapter
        Dim taPrd2PVar As New dsProductTableAdapters.vw_ProductToProductVariantTableAdapter

        Dim taCategory As New dsCatTableAdapters.Nop_CategoryTableAdapter
        Dim taProdCat As New dsCatTableAdapters.Nop_Product_Category_MappingTableAdapter

        Dim taDownload As New dsLookupTableAdapters.Nop_DownloadTableAdapter
        Dim taInventory As New dsLookupTableAdapters.Nop_LowStockActivityTableAdapter
        Dim taTaxCat As New dsLookupTableAdapters.Nop_TaxCategoryTableAdapter
        Dim taWarehouse As New dsLookupTableAdapters.Nop_WarehouseTableAdapter

        Dim taSettings As New dsSettingsTableAdapters.Nop_SettingTableAdapter

        Dim taTemplate As New dsValuesTableAdapters.Nop_ProductTemplateTableAdapter
        Dim taPrdType As New dsValuesTableAdapters.Nop_ProductTypeTableAdapter

        ' The setting is written before the adapters; each adapter below is created here and gets
        ' the same string directly on its connection.
        My.Settings("cs") = cs
        taManufacturer.Connection.ConnectionString = cs
        taPicture.Connection.ConnectionString = cs
        taProductPicture.Connection.ConnectionString = cs
        taProducts.Connection.ConnectionString = cs
        taPVariant.Connection.ConnectionString = cs
        taRelatedPrd.Connection.ConnectionString = cs
        ' taSetting belongs to dsProduct and is a different adapter type from taSettings in
        ' dsSettings below, which GetSettings in clsCommon uses; both are set.
        taSetting.Connection.ConnectionString = cs
        taTax.Connection.ConnectionString = cs
        taProd2Cat.Connection.ConnectionString = cs
        taProdImages.Connection.ConnectionString = cs
        taPrd2PVar.Connection.ConnectionString = cs

        taCategory.Connection.ConnectionString = cs
        taProdCat.Connection.ConnectionString = cs
        taDownload.Connection.ConnectionString = cs
        taInventory.Connection.ConnectionString = cs
        taTaxCat.Connection.ConnectionString = cs
        taWarehouse.Connection.ConnectionString = cs

        taSettings.Connection.ConnectionString = cs

        taTemplate.Connection.ConnectionString = cs
        taPrdType.Connection.ConnectionString = cs


    End Sub

End Class
