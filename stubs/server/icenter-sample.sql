-- Stand-in server: sample rows of the i-Center database, with the sample integration profiles ILINX_DEMO_INTEGRATION
-- (import then export) and ILINX_DEMO_EXPORT (export only), and the saved settings that the Import and Export File
-- Setting screens read for company DEMO (ILINX_DEMO_STOCK_INTEGRATION, ZENNERA_DEMO_SALES_INTEGRATION).
-- Folders: /tmp/ilinx/Import\ and /tmp/ilinx/Export\.
USE icenter;
SET sql_mode = CONCAT(@@sql_mode, ',NO_BACKSLASH_ESCAPES');

INSERT INTO AcCompany (AcCompanyID, AcCompanyName, CreateBy, CreateDate, EditBy, EditDate) VALUES
  ('DEMO',   'Demo Trading Sdn Bhd', 'ADMIN', NOW(), 'ADMIN', NOW()),
  ('SAMPLE', 'Sample Retail Sdn Bhd', 'ADMIN', NOW(), 'ADMIN', NOW());

INSERT INTO AcLocation (AcLocationID, AcCompanyID, AcLocationDesc, CreateBy, CreateDate, EditBy, EditDate) VALUES
  ('HQ', 'DEMO', 'Head Office', 'ADMIN', NOW(), 'ADMIN', NOW()),
  ('OUTLET1', 'DEMO', 'Outlet 1', 'ADMIN', NOW(), 'ADMIN', NOW()),
  ('HQ', 'SAMPLE', 'Head Office', 'ADMIN', NOW(), 'ADMIN', NOW());

INSERT INTO AcStockUOM (AcStockUOMID, AcStockUOMDesc) VALUES ('UNIT', 'Unit'), ('BOX', 'Box');
INSERT INTO AcStockBrand (AcStockBrandID, AcStockBrandDesc) VALUES ('GENERIC', 'Generic');
INSERT INTO AcStockGroup (AcStockGroupID, AcStockGroupDesc) VALUES ('FOOD', 'Food'), ('DRINK', 'Drink');
INSERT INTO AcStockCategory (AcStockCategoryID, AcStockCategoryDesc) VALUES ('GENERAL', 'General');

INSERT INTO AcStockCompany (AcStockCompanyID, AcCompanyID, AcStockID, AcStockUOMID, StockDescription1, StockPrice1, StockBarcode,
                            AcStockBrandID, AcStockGroupID, CreateBy, CreateDate, EditBy, EditDate) VALUES
  ('SC-DEMO-0001', 'DEMO', 'TEA001', 'UNIT', 'Green Tea 500ml', 3.50, '9550000000011', 'GENERIC', 'DRINK', 'ADMIN', NOW(), 'ADMIN', NOW()),
  ('SC-DEMO-0002', 'DEMO', 'BIS001', 'BOX', 'Butter Biscuits', 12.90, '9550000000028', 'GENERIC', 'FOOD', 'ADMIN', NOW(), 'ADMIN', NOW());

INSERT INTO AcStockLocation (AcStockLocationID, AcCompanyID, AcLocationID, AcStockID, AcStockUOMID, StockPOSPrice) VALUES
  ('SL-DEMO-0001', 'DEMO', 'HQ', 'TEA001', 'UNIT', 3.50),
  ('SL-DEMO-0002', 'DEMO', 'OUTLET1', 'TEA001', 'UNIT', 3.80);

INSERT INTO AcCSM (DocumentNo, DocumentDate, AcCompanyID, AcLocationID, AcCustomerID, CustomerName, DocumentAmount, TaxAmount, Remark,
                   CreateBy, CreateDate, EditBy, EditDate) VALUES
  ('CS0001', '2024-03-01', 'DEMO', 'HQ', 'CASH', 'Walk-in Customer', 23.30, 0, NULL, 'ADMIN', NOW(), 'ADMIN', NOW()),
  ('CS0002', '2024-03-02', 'DEMO', 'OUTLET1', 'C0001', 'Tan Ah Kow', 7.60, 0, 'Member', 'ADMIN', NOW(), 'ADMIN', NOW()),
  ('CS0003', '2024-03-02', 'DEMO', 'HQ', 'CASH', 'Walk-in Customer', 12.90, 0, NULL, 'ADMIN', NOW(), 'ADMIN', NOW()),
  ('CS1001', '2024-03-01', 'SAMPLE', 'HQ', 'CASH', 'Walk-in Customer', 10.00, 0, NULL, 'ADMIN', NOW(), 'ADMIN', NOW());

INSERT INTO AcCSD (DocumentNo, ItemNo, AcStockID, AcStockUOMID, ItemQuantity, ItemUnitPrice, ItemDiscountAmount) VALUES
  ('CS0001', 1, 'TEA001', 'UNIT', 3, 3.50, 0), ('CS0001', 2, 'BIS001', 'BOX', 1, 12.90, 0.10),
  ('CS0002', 1, 'TEA001', 'UNIT', 2, 3.80, 0),
  ('CS0003', 1, 'BIS001', 'BOX', 1, 12.90, 0),
  ('CS1001', 1, 'TEA001', 'UNIT', 2, 5.00, 0);

INSERT INTO AcCSMPayment (DocumentNo, PaymentNo, AcPaymentTypeID, PaymentAmount, PaymentRefNo) VALUES
  ('CS0001', 1, 'CASH', 23.30, NULL), ('CS0002', 1, 'CARD', 7.60, 'VISA-1234'), ('CS0003', 1, 'CASH', 12.90, NULL),
  ('CS1001', 1, 'CASH', 10.00, NULL);

-- Sample integration profiles.
INSERT INTO AcFileIntegrateM (AcFileIntegrateMID, AcFileIntegrateMDesc, Active, FileImportDirectory, FileExportDirectory,
                              CreateBy, CreateDate, EditBy, EditDate) VALUES
  ('ILINX_DEMO_INTEGRATION', 'Demo stock import and sales export', 'Y', '/tmp/ilinx/Import\', '/tmp/ilinx/Export\', 'ADMIN', NOW(), 'ADMIN', NOW()),
  ('ILINX_DEMO_EXPORT', 'Demo sales export', 'Y', '/tmp/ilinx/Import\', '/tmp/ilinx/Export\', 'ADMIN', NOW(), 'ADMIN', NOW());

INSERT INTO AcFileFormatM (AcFileFormatMID, AcFileFormatMDesc, FormatType, CSVDelimiter, FormatAction, KeyFields, FormatFileName,
                           FormatQuery, FormatTemplateFileName, FormatSheetName, CreateBy, CreateDate, EditBy, EditDate) VALUES
  ('ILINX_DEMO_IMPORT_STOCK', 'Demo stock master import', 'XLS', ',', 'IMPORT',
   'AcCompanyID;Company,AcStockID;StockCode,AcStockUOMID;UOM,StockDescription1;Description,StockPrice1;Price,StockBarcode;Barcode',
   'StockMaster*.xlsx',
   'Exec PFILINX_DEMO_IMPORT_STOCK @Company#s,@StockCode#s,@UOM#s,@Description#s,@Price#s,@Barcode#s',
   'Generic Reports.template.xls', '', 'ADMIN', NOW(), 'ADMIN', NOW()),
  ('ILINX_DEMO_EXPORT_SALES', 'Demo sales master export', 'XLS', ',', 'EXPORT',
   'DocumentNo;,DocumentDate;,AcLocationID;,CustomerName;,DocumentAmount;',
   'SalesMaster_*.xlsx',
   'Select DocumentNo, DocumentDate, AcLocationID, CustomerName, DocumentAmount From AcCSM Where AcCompanyID=''DEMO'' Order By DocumentNo',
   'Generic Reports.template.xlsx', 'Sales', 'ADMIN', NOW(), 'ADMIN', NOW());

INSERT INTO AcFileFormatD (AcFileFormatDID, AcFileFormatMID, FileFieldName, FileFieldColumn, FileFieldSequence) VALUES
  ('FD-DEMO-1', 'ILINX_DEMO_IMPORT_STOCK', 'AcCompanyID', 'Company', 1),
  ('FD-DEMO-2', 'ILINX_DEMO_IMPORT_STOCK', 'AcStockID', 'StockCode', 2),
  ('FD-DEMO-3', 'ILINX_DEMO_IMPORT_STOCK', 'AcStockUOMID', 'UOM', 3),
  ('FD-DEMO-4', 'ILINX_DEMO_IMPORT_STOCK', 'StockDescription1', 'Description', 4),
  ('FD-DEMO-5', 'ILINX_DEMO_IMPORT_STOCK', 'StockPrice1', 'Price', 5),
  ('FD-DEMO-6', 'ILINX_DEMO_IMPORT_STOCK', 'StockBarcode', 'Barcode', 6);

INSERT INTO AcFileIntegrateD (AcFileIntegrateDID, AcFileIntegrateMID, AcFileFormatMID, FileSequence) VALUES
  ('FI-DEMO-1', 'ILINX_DEMO_INTEGRATION', 'ILINX_DEMO_IMPORT_STOCK', 1),
  ('FI-DEMO-2', 'ILINX_DEMO_INTEGRATION', 'ILINX_DEMO_EXPORT_SALES', 2),
  ('FI-DEMO-3', 'ILINX_DEMO_EXPORT', 'ILINX_DEMO_EXPORT_SALES', 1);

-- Saved settings of company DEMO in the Import File Setting screen (stock master and brand files) and the Export File
-- Setting screen (sales master and detail files); each is also a profile that a run can take.
INSERT INTO AcFileIntegrateM (AcFileIntegrateMID, AcFileIntegrateMDesc, Active, FileImportDirectory, FileExportDirectory,
                              CreateBy, CreateDate, EditBy, EditDate) VALUES
  ('ILINX_DEMO_STOCK_INTEGRATION', 'ILINX_DEMO_STOCK_INTEGRATION', 'Y', '/tmp/ilinx/Import\', '/tmp/ilinx/Import\', 'ILINX', NOW(), 'ILINX', NOW()),
  ('ZENNERA_DEMO_SALES_INTEGRATION', 'ZENNERA_DEMO_SALES_INTEGRATION', 'Y', '/tmp/ilinx/Export\', '/tmp/ilinx/Export\', 'ILINX', NOW(), 'ILINX', NOW());

INSERT INTO AcFileFormatM (AcFileFormatMID, AcFileFormatMDesc, FormatAction, KeyFields, FormatFileName, FormatQuery,
                           FormatTemplateFileName, FormatSheetName, CreateBy, CreateDate, EditBy, EditDate) VALUES
  ('ILINX_DEMO_IMPORT_STKBRAND', 'ILINX_DEMO_IMPORT_STKBRAND', 'IMPORT', 'AcStockBrandID;BrandCode,AcStockBrandDesc;BrandName',
   'StockBrand*.xlsx', 'Exec PFILINX_DEMO_IMPORT_STKBRAND @BrandCode#s,@BrandName#s', 'Generic Reports.template.xls', '',
   'ILINX', NOW(), 'ILINX', NOW()),
  ('ZENNERA_DEMO_EXPORT_SALES_MASTER', 'ZENNERA_DEMO_EXPORT_SALES_MASTER', 'EXPORT', 'DocumentNo;DocNo,DocumentDate;DocDate,DocumentAmount;Amount',
   'DemoSalesMaster_*.xlsx', 'Select DocumentNo As DocNo, DocumentDate As DocDate, DocumentAmount As Amount From AcCSM Where AcCompanyID=''DEMO'' Order By AcLocationID, DocumentNo',
   'Generic Reports.template.xlsx', 'Master', 'ILINX', NOW(), 'ILINX', NOW()),
  ('ZENNERA_DEMO_EXPORT_SALES_DETAIL', 'ZENNERA_DEMO_EXPORT_SALES_DETAIL', 'EXPORT', 'DocumentNo;DocNo,AcStockID;StockCode,ItemQuantity;Qty',
   'DemoSalesDetail_*.xlsx', 'Select DocumentNo As DocNo, AcStockID As StockCode, ItemQuantity As Qty From Acvw_iLinxAcCSD Where AcCompanyID=''DEMO'' Order By DocumentNo',
   'Generic Reports.template.xlsx', 'Detail', 'ILINX', NOW(), 'ILINX', NOW());

INSERT INTO AcFileFormatD (AcFileFormatDID, AcFileFormatMID, FileFieldName, FileFieldColumn, FileFieldSequence) VALUES
  ('FD-DEMO-BRAND-1', 'ILINX_DEMO_IMPORT_STKBRAND', 'AcStockBrandID', 'BrandCode', 1),
  ('FD-DEMO-BRAND-2', 'ILINX_DEMO_IMPORT_STKBRAND', 'AcStockBrandDesc', 'BrandName', 2);

INSERT INTO AcFileIntegrateD (AcFileIntegrateDID, AcFileIntegrateMID, AcFileFormatMID, FileSequence) VALUES
  ('FI-DEMO-STOCK-1', 'ILINX_DEMO_STOCK_INTEGRATION', 'ILINX_DEMO_IMPORT_STOCK', 1),
  ('FI-DEMO-STOCK-2', 'ILINX_DEMO_STOCK_INTEGRATION', 'ILINX_DEMO_IMPORT_STKBRAND', 2),
  ('FI-DEMO-SALES-1', 'ZENNERA_DEMO_SALES_INTEGRATION', 'ZENNERA_DEMO_EXPORT_SALES_MASTER', 1),
  ('FI-DEMO-SALES-2', 'ZENNERA_DEMO_SALES_INTEGRATION', 'ZENNERA_DEMO_EXPORT_SALES_DETAIL', 2);
