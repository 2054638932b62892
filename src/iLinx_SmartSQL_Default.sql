-- SmartSQL integration tables, run batch by batch by the setup wizard's Save Setting.
-- Every batch creates or fills only what is missing, so the script can run again and again.

IF NOT EXISTS (SELECT 1 FROM sys.objects WHERE object_id = OBJECT_ID(N'[dbo].[AcILinxIntegration]') AND type = N'U')
CREATE TABLE [dbo].[AcILinxIntegration] (
    [Type] [nvarchar](20) NOT NULL PRIMARY KEY,
    [DirPath] [nvarchar](500) NULL,
    [ExcelFileName] [nvarchar](200) NULL,
    [FileFormat] [nvarchar](100) NULL,
    [ImportedFileFolder] [nvarchar](200) NULL,
    [MasterWSName] [nvarchar](100) NULL,
    [DetailWSName] [nvarchar](100) NULL,
    [IsMultipleFile] [nvarchar](1) NULL,
    [IsCSByCounter] [nvarchar](1) NULL
)
GO

IF NOT EXISTS (SELECT 1 FROM sys.objects WHERE object_id = OBJECT_ID(N'[dbo].[AcILinxStock]') AND type = N'U')
CREATE TABLE [dbo].[AcILinxStock] (
    [SystemFieldName] [nvarchar](50) NOT NULL,
    [FileFieldName] [nvarchar](100) NULL,
    [IsUse] [nvarchar](1) NULL,
    [IsCompulsory] [nvarchar](1) NULL
)
GO

-- Code, BarCode and Description are always read from the file; the other fields are read only
-- when ticked in use, and take the AcDefAcc defaults otherwise.
INSERT INTO [dbo].[AcILinxStock] (SystemFieldName, FileFieldName, IsUse, IsCompulsory)
SELECT v.SystemFieldName, v.SystemFieldName, v.IsCompulsory, v.IsCompulsory
FROM (VALUES
    (N'Code', N'Y'), (N'BarCode', N'Y'), (N'Description', N'Y'), (N'Description1', N'N'),
    (N'Brand', N'N'), (N'Grp', N'N'), (N'Category', N'N'), (N'Colour', N'N'), (N'Sizes', N'N'),
    (N'ISBN', N'N'), (N'UnitOfMeasure', N'N'), (N'Cost', N'N'),
    (N'Price1', N'N'), (N'Price2', N'N'), (N'Price3', N'N'), (N'Price4', N'N'), (N'Price5', N'N'),
    (N'sIsGSTCom', N'N'), (N'AcGstTaxCodeSupply', N'N'), (N'AcGstTaxCodePurchase', N'N'),
    (N'IsEnableServiceCharge', N'N'), (N'IsOpenNotes', N'N')
) AS v (SystemFieldName, IsCompulsory)
WHERE NOT EXISTS (SELECT 1 FROM [dbo].[AcILinxStock] s WHERE s.SystemFieldName = v.SystemFieldName)
GO

IF NOT EXISTS (SELECT 1 FROM sys.objects WHERE object_id = OBJECT_ID(N'[dbo].[AcILinxStockAdj]') AND type = N'U')
CREATE TABLE [dbo].[AcILinxStockAdj] (
    [SystemFieldName] [nvarchar](50) NOT NULL,
    [FileFieldName] [nvarchar](100) NULL,
    [IsUse] [nvarchar](1) NULL,
    [IsCompulsory] [nvarchar](1) NULL
)
GO

-- Remark is the only field that may be left out of the file.
INSERT INTO [dbo].[AcILinxStockAdj] (SystemFieldName, FileFieldName, IsUse, IsCompulsory)
SELECT v.SystemFieldName, v.SystemFieldName, v.IsCompulsory, v.IsCompulsory
FROM (VALUES
    (N'DocumentNo', N'Y'), (N'DocumentDate', N'Y'), (N'AdjustmentType', N'Y'), (N'Counter', N'Y'),
    (N'StockID', N'Y'), (N'Uom', N'Y'), (N'UomQty', N'Y'), (N'Remark', N'N')
) AS v (SystemFieldName, IsCompulsory)
WHERE NOT EXISTS (SELECT 1 FROM [dbo].[AcILinxStockAdj] s WHERE s.SystemFieldName = v.SystemFieldName)
GO

-- The sales column lists hold one column each: the wizard inserts them without a column list.
IF NOT EXISTS (SELECT 1 FROM sys.objects WHERE object_id = OBJECT_ID(N'[dbo].[AcILinxCashSalesM]') AND type = N'U')
CREATE TABLE [dbo].[AcILinxCashSalesM] (
    [SystemFieldName] [nvarchar](128) NOT NULL
)
GO

IF NOT EXISTS (SELECT 1 FROM sys.objects WHERE object_id = OBJECT_ID(N'[dbo].[AcILinxCashSalesD]') AND type = N'U')
CREATE TABLE [dbo].[AcILinxCashSalesD] (
    [SystemFieldName] [nvarchar](128) NOT NULL
)
GO

IF NOT EXISTS (SELECT 1 FROM sys.objects WHERE object_id = OBJECT_ID(N'[dbo].[StkAdjIntegration]') AND type = N'U')
CREATE TABLE [dbo].[StkAdjIntegration] (
    [DocumentDate] [datetime] NULL,
    [AdjustmentType] [nvarchar](20) NULL,
    [Counter] [nvarchar](20) NULL,
    [ItemNo] [int] NOT NULL,
    [StockID] [nvarchar](50) NOT NULL,
    [Uom] [nvarchar](20) NULL,
    [UomQty] [numeric](18, 4) NULL,
    [Remark] [nvarchar](500) NULL,
    [CreateBy] [nvarchar](20) NULL,
    [ExcelFileName] [nvarchar](260) NOT NULL,
    [CreateDate] [datetime] NOT NULL,
    [UserDocumentNo] [nvarchar](50) NULL
)
