-- Store schema (NoPCommerce 1.80 tables that quaneRex's typed datasets use) and seed data.
-- T-SQL, run by the SQL Server stand-in on each new catalog.

CREATE TABLE [Nop_Setting] (
    [SettingID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Name] nvarchar(200) NOT NULL,
    [Value] nvarchar(2000) NOT NULL,
    [Description] nvarchar(max) NOT NULL
);

CREATE TABLE [Nop_Category] (
    [CategoryID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Name] nvarchar(400) NOT NULL,
    [Description] nvarchar(max) NOT NULL,
    [TemplateID] int NOT NULL,
    [MetaKeywords] nvarchar(400) NOT NULL,
    [MetaDescription] nvarchar(4000) NOT NULL,
    [MetaTitle] nvarchar(400) NOT NULL,
    [SEName] nvarchar(100) NOT NULL,
    [ParentCategoryID] int NOT NULL,
    [PictureID] int NOT NULL,
    [PageSize] int NOT NULL,
    [PriceRanges] nvarchar(400) NOT NULL,
    [Published] bit NOT NULL,
    [Deleted] bit NOT NULL,
    [DisplayOrder] int NOT NULL,
    [CreatedOn] datetime NOT NULL,
    [UpdatedOn] datetime NOT NULL
);

CREATE TABLE [Nop_Manufacturer] (
    [ManufacturerID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Name] nvarchar(400) NOT NULL,
    [Description] nvarchar(max) NOT NULL,
    [TemplateID] int NOT NULL,
    [MetaKeywords] nvarchar(400) NOT NULL,
    [MetaDescription] nvarchar(4000) NOT NULL,
    [MetaTitle] nvarchar(400) NOT NULL,
    [SEName] nvarchar(100) NOT NULL,
    [PictureID] int NOT NULL,
    [PageSize] int NOT NULL,
    [PriceRanges] nvarchar(400) NOT NULL,
    [Published] bit NOT NULL,
    [Deleted] bit NOT NULL,
    [DisplayOrder] int NOT NULL,
    [CreatedOn] datetime NOT NULL,
    [UpdatedOn] datetime NOT NULL
);

CREATE TABLE [Nop_Product] (
    [ProductId] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Name] nvarchar(400) NOT NULL,
    [ShortDescription] nvarchar(max) NOT NULL,
    [FullDescription] nvarchar(max) NOT NULL,
    [AdminComment] nvarchar(max) NOT NULL,
    [TemplateID] int NOT NULL,
    [ShowOnHomePage] bit NOT NULL,
    [MetaKeywords] nvarchar(400) NOT NULL,
    [MetaDescription] nvarchar(4000) NOT NULL,
    [MetaTitle] nvarchar(400) NOT NULL,
    [SEName] nvarchar(100) NOT NULL,
    [AllowCustomerReviews] bit NOT NULL,
    [AllowCustomerRatings] bit NOT NULL,
    [RatingSum] int NOT NULL,
    [TotalRatingVotes] int NOT NULL,
    [Published] bit NOT NULL,
    [Deleted] bit NOT NULL,
    [CreatedOn] datetime NOT NULL,
    [UpdatedOn] datetime NOT NULL
);

CREATE TABLE [Nop_ProductVariant] (
    [ProductVariantId] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [ProductID] int NOT NULL,
    [Name] nvarchar(400) NOT NULL,
    [SKU] nvarchar(100) NOT NULL,
    [Description] nvarchar(4000) NOT NULL,
    [AdminComment] nvarchar(4000) NOT NULL,
    [ManufacturerPartNumber] nvarchar(100) NOT NULL,
    [IsDownload] bit NOT NULL,
    [DownloadID] int NOT NULL,
    [UnlimitedDownloads] bit NOT NULL,
    [MaxNumberOfDownloads] int NOT NULL,
    [HasSampleDownload] bit NOT NULL,
    [SampleDownloadID] int NOT NULL,
    [IsShipEnabled] bit NOT NULL,
    [IsFreeShipping] bit NOT NULL,
    [AdditionalShippingCharge] money NOT NULL,
    [IsTaxExempt] bit NOT NULL,
    [TaxCategoryID] int NOT NULL,
    [ManageInventory] int NOT NULL,
    [StockQuantity] int NOT NULL,
    [MinStockQuantity] int NOT NULL,
    [LowStockActivityID] int NOT NULL,
    [NotifyAdminForQuantityBelow] int NOT NULL,
    [OrderMinimumQuantity] int NOT NULL,
    [OrderMaximumQuantity] int NOT NULL,
    [WarehouseID] int NOT NULL,
    [DisableBuyButton] bit NOT NULL,
    [Length] decimal(18, 4) NOT NULL,
    [Width] decimal(18, 4) NOT NULL,
    [Height] decimal(18, 4) NOT NULL,
    [PictureID] int NOT NULL,
    [AvailableStartDateTime] datetime NULL,
    [AvailableEndDateTime] datetime NULL,
    [Published] bit NOT NULL,
    [Deleted] bit NOT NULL,
    [DisplayOrder] int NOT NULL,
    [CreatedOn] datetime NOT NULL,
    [UpdatedOn] datetime NOT NULL,
    [IsGiftCard] bit NOT NULL,
    [DownloadExpirationDays] int NULL,
    [DownloadActivationType] int NOT NULL,
    [HasUserAgreement] bit NOT NULL,
    [UserAgreementText] nvarchar(max) NOT NULL,
    [IsRecurring] bit NOT NULL,
    [CycleLength] int NOT NULL,
    [CyclePeriod] int NOT NULL,
    [TotalCycles] int NOT NULL,
    [DisplayStockAvailability] bit NOT NULL,
    [ProductCost] money NOT NULL,
    [CustomerEntersPrice] bit NOT NULL,
    [MinimumCustomerEnteredPrice] money NOT NULL,
    [MaximumCustomerEnteredPrice] money NOT NULL,
    [Price] money NOT NULL,
    [OldPrice] money NOT NULL,
    [Weight] decimal(18, 4) NOT NULL,
    -- The variant adapter's InsertQuery names no value for these four; the store's defaults fill them.
    [GiftCardType] int NOT NULL DEFAULT 0,
    [DisplayStockQuantity] bit NOT NULL DEFAULT 0,
    [Backorders] int NOT NULL DEFAULT 0,
    [CallForPrice] bit NOT NULL DEFAULT 0,
    CONSTRAINT [FK_Nop_ProductVariant_Nop_Product_ProductID] FOREIGN KEY ([ProductID]) REFERENCES [Nop_Product] ([ProductId])
);

CREATE TABLE [Nop_Picture] (
    [PictureID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [PictureBinary] image NOT NULL,
    [Extension] nvarchar(20) NOT NULL,
    [IsNew] bit NOT NULL
);

CREATE TABLE [Nop_ProductPicture] (
    [ProductPictureID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [ProductID] int NOT NULL,
    [PictureID] int NOT NULL,
    [DisplayOrder] int NOT NULL,
    CONSTRAINT [FK_Nop_ProductPicture_Nop_Product_ProductID] FOREIGN KEY ([ProductID]) REFERENCES [Nop_Product] ([ProductId]),
    CONSTRAINT [FK_Nop_ProductPicture_Nop_Picture_PictureID] FOREIGN KEY ([PictureID]) REFERENCES [Nop_Picture] ([PictureID])
);

CREATE TABLE [Nop_Product_Category_Mapping] (
    [ProductCategoryID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [ProductID] int NOT NULL,
    [CategoryID] int NOT NULL,
    [IsFeaturedProduct] bit NOT NULL,
    [DisplayOrder] int NOT NULL,
    CONSTRAINT [FK_Nop_Product_Category_Mapping_Nop_Category_CategoryID] FOREIGN KEY ([CategoryID]) REFERENCES [Nop_Category] ([CategoryID])
);

CREATE TABLE [Nop_Product_Manufacturer_Mapping] (
    [ProductManufacturerID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [ProductID] int NOT NULL,
    [ManufacturerID] int NOT NULL,
    [IsFeaturedProduct] bit NOT NULL,
    [DisplayOrder] int NOT NULL,
    CONSTRAINT [FK_Nop_Product_Manufacturer_Mapping_Nop_Manufacturer_ManufacturerID] FOREIGN KEY ([ManufacturerID]) REFERENCES [Nop_Manufacturer] ([ManufacturerID]),
    CONSTRAINT [FK_Nop_Product_Manufacturer_Mapping_Nop_Product_ProductID] FOREIGN KEY ([ProductID]) REFERENCES [Nop_Product] ([ProductId])
);

CREATE TABLE [Nop_RelatedProduct] (
    [RelatedProductID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [ProductID1] int NOT NULL,
    [ProductID2] int NOT NULL,
    [DisplayOrder] int NOT NULL,
    CONSTRAINT [FK_Nop_RelatedProduct_Nop_Product_ProductID1] FOREIGN KEY ([ProductID1]) REFERENCES [Nop_Product] ([ProductId])
);

CREATE TABLE [Nop_Download] (
    [DownloadID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [UseDownloadURL] bit NOT NULL,
    [DownloadURL] nvarchar(400) NOT NULL,
    [DownloadBinary] image NULL,
    [ContentType] nvarchar(20) NOT NULL,
    [Filename] nvarchar(100) NOT NULL,
    [Extension] nvarchar(20) NOT NULL,
    [IsNew] bit NOT NULL
);

CREATE TABLE [Nop_TaxCategory] (
    [TaxCategoryID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Name] nvarchar(100) NOT NULL,
    [DisplayOrder] int NULL,
    [CreatedOn] datetime NOT NULL,
    [UpdatedOn] datetime NOT NULL
);

CREATE TABLE [Nop_LowStockActivity] (
    [LowStockActivityID] int NOT NULL PRIMARY KEY,
    [Name] nvarchar(100) NOT NULL
);

CREATE TABLE [Nop_Warehouse] (
    [WarehouseID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Name] nvarchar(255) NOT NULL,
    [PhoneNumber] nvarchar(50) NOT NULL,
    [Email] nvarchar(255) NOT NULL,
    [FaxNumber] nvarchar(50) NOT NULL,
    [Address1] nvarchar(100) NOT NULL,
    [Address2] nvarchar(100) NOT NULL,
    [City] nvarchar(100) NOT NULL,
    [StateProvince] nvarchar(100) NOT NULL,
    [ZipPostalCode] nvarchar(10) NOT NULL,
    [CountryId] int NOT NULL,
    [Deleted] bit NOT NULL,
    [CreatedOn] datetime NOT NULL,
    [UpdatedOn] datetime NOT NULL
);

CREATE TABLE [Nop_ProductTemplate] (
    [ProductTemplateId] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Name] nvarchar(100) NOT NULL,
    [DisplayOrder] int NOT NULL,
    [TemplatePath] nvarchar(200) NOT NULL,
    [CreatedOn] datetime NOT NULL,
    [UpdatedOn] datetime NOT NULL
);

CREATE TABLE [Nop_ProductType] (
    [ProductTypeID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Name] nvarchar(100) NOT NULL,
    [DisplayOrder] int NULL,
    [CreatedOn] datetime NOT NULL,
    [UpdatedOn] datetime NOT NULL
);

CREATE VIEW [vw_ProductCategoryMap] AS
SELECT p.Name, m.CategoryID, m.ProductID, m.ProductCategoryID FROM Nop_Product_Category_Mapping m INNER JOIN Nop_Product p ON p.ProductId = m.ProductID;

CREATE VIEW [vw_ProductImages] AS
SELECT pic.PictureID, pic.PictureBinary, pic.Extension, pp.ProductPictureID, pp.ProductID, p.Name, pp.DisplayOrder
FROM Nop_ProductPicture pp INNER JOIN Nop_Picture pic ON pic.PictureID = pp.PictureID INNER JOIN Nop_Product p ON p.ProductId = pp.ProductID;

CREATE VIEW [vw_ProductManufacturerMap] AS
SELECT m.ManufacturerID, pm.ProductID AS ProductId, p.Name, m.Name AS ManufacturerName
FROM Nop_Product_Manufacturer_Mapping pm INNER JOIN Nop_Manufacturer m ON m.ManufacturerID = pm.ManufacturerID INNER JOIN Nop_Product p ON p.ProductId = pm.ProductID;

CREATE VIEW [vw_ProductToProductVariant] AS
SELECT p.ProductId, p.Name, v.ProductVariantId, v.SKU, v.Price FROM Nop_Product p INNER JOIN Nop_ProductVariant v ON v.ProductID = p.ProductId;

INSERT INTO Nop_Setting (Name, Value, Description) VALUES (N'Common.CurrentVersion', N'1.80', N'');
INSERT INTO Nop_Setting (Name, Value, Description) VALUES (N'Media.Images.StoreInDB', N'true', N'');
INSERT INTO Nop_Setting (Name, Value, Description) VALUES (N'Common.StoreName', N'Example Store', N'');
INSERT INTO Nop_Setting (Name, Value, Description) VALUES (N'Common.StoreURL', N'http://localhost/', N'');

INSERT INTO Nop_Category (Name, Description, TemplateID, MetaKeywords, MetaDescription, MetaTitle, SEName, ParentCategoryID, PictureID, PageSize, PriceRanges, Published, Deleted, DisplayOrder, CreatedOn, UpdatedOn)
VALUES (N'Books', N'', 1, N'', N'', N'', N'', 0, 0, 10, N'', 1, 0, 1, GETDATE(), GETDATE());
INSERT INTO Nop_Category (Name, Description, TemplateID, MetaKeywords, MetaDescription, MetaTitle, SEName, ParentCategoryID, PictureID, PageSize, PriceRanges, Published, Deleted, DisplayOrder, CreatedOn, UpdatedOn)
VALUES (N'Computers', N'', 1, N'', N'', N'', N'', 0, 0, 10, N'', 1, 0, 2, GETDATE(), GETDATE());
INSERT INTO Nop_Category (Name, Description, TemplateID, MetaKeywords, MetaDescription, MetaTitle, SEName, ParentCategoryID, PictureID, PageSize, PriceRanges, Published, Deleted, DisplayOrder, CreatedOn, UpdatedOn)
VALUES (N'Notebooks', N'', 1, N'', N'', N'', N'', 2, 0, 10, N'', 1, 0, 1, GETDATE(), GETDATE());

INSERT INTO Nop_Manufacturer (Name, Description, TemplateID, MetaKeywords, MetaDescription, MetaTitle, SEName, PictureID, PageSize, PriceRanges, Published, Deleted, DisplayOrder, CreatedOn, UpdatedOn)
VALUES (N'Acme', N'', 1, N'', N'', N'', N'', 0, 10, N'', 1, 0, 1, GETDATE(), GETDATE());
INSERT INTO Nop_Manufacturer (Name, Description, TemplateID, MetaKeywords, MetaDescription, MetaTitle, SEName, PictureID, PageSize, PriceRanges, Published, Deleted, DisplayOrder, CreatedOn, UpdatedOn)
VALUES (N'Globex', N'', 1, N'', N'', N'', N'', 0, 10, N'', 1, 0, 2, GETDATE(), GETDATE());

INSERT INTO Nop_ProductTemplate (Name, DisplayOrder, TemplatePath, CreatedOn, UpdatedOn) VALUES (N'Variants in Grid', 1, N'Templates\Products\VariantsInGrid.ascx', GETDATE(), GETDATE());
INSERT INTO Nop_TaxCategory (Name, DisplayOrder, CreatedOn, UpdatedOn) VALUES (N'Books', 1, GETDATE(), GETDATE());
INSERT INTO Nop_TaxCategory (Name, DisplayOrder, CreatedOn, UpdatedOn) VALUES (N'Electronics', 2, GETDATE(), GETDATE());
INSERT INTO Nop_LowStockActivity (LowStockActivityID, Name) VALUES (1, N'Nothing');
INSERT INTO Nop_LowStockActivity (LowStockActivityID, Name) VALUES (2, N'Disable buy button');
INSERT INTO Nop_LowStockActivity (LowStockActivityID, Name) VALUES (3, N'Unpublish');
INSERT INTO Nop_Warehouse (Name, PhoneNumber, Email, FaxNumber, Address1, Address2, City, StateProvince, ZipPostalCode, CountryId, Deleted, CreatedOn, UpdatedOn)
VALUES (N'Main warehouse', N'', N'', N'', N'', N'', N'', N'', N'', 1, 0, GETDATE(), GETDATE());
