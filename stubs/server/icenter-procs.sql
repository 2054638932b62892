-- Stand-in server: procedures of the i-Center database (MariaDB dialect), loaded after src/iLinxDefault.sql.
USE icenter;
DELIMITER //

-- Master log upsert by AcFileIntegrateMLogID: a new ID inserts, a known one updates the end time and the editor.
CREATE PROCEDURE pfAcFileIntegrationMLogAddNewUpdateExists(
  IN pAcFileIntegrateMLogID VARCHAR(150), IN pAcFileIntegrateMID VARCHAR(100), IN pProcessDate DATE,
  IN pProcessStartTime DATETIME, IN pProcessEndTime DATETIME,
  IN pCreateBy VARCHAR(50), IN pCreateDate DATETIME, IN pEditBy VARCHAR(50), IN pEditDate DATETIME)
BEGIN
  INSERT INTO AcFileIntegrateMLog (AcFileIntegrateMLogID, AcFileIntegrateMID, ProcessDate, ProcessStartTime, ProcessEndTime,
                                   CreateBy, CreateDate, EditBy, EditDate, Stamp)
  VALUES (pAcFileIntegrateMLogID, pAcFileIntegrateMID, pProcessDate, pProcessStartTime, pProcessEndTime,
          pCreateBy, pCreateDate, pEditBy, pEditDate, 0)
  ON DUPLICATE KEY UPDATE ProcessEndTime = pProcessEndTime, EditBy = pEditBy, EditDate = pEditDate, Stamp = Stamp + 1;
END //

-- Detail log upsert by AcFileIntegrateDLogID.
CREATE PROCEDURE pfAcFileIntegrationDLogAddNewUpdateExists(
  IN pAcFileIntegrateDLogID VARCHAR(50), IN pAcFileIntegrateMLogID VARCHAR(150), IN pAcFileFormatMID VARCHAR(100),
  IN pProcessedFileName VARCHAR(500), IN pRecordPresented INT, IN pRecordProcessed INT, IN pRecordRejected INT,
  IN pRecordLog LONGTEXT, IN pCreateBy VARCHAR(50), IN pCreateDate DATETIME, IN pEditBy VARCHAR(50), IN pEditDate DATETIME)
BEGIN
  INSERT INTO AcFileIntegrateDLog (AcFileIntegrateDLogID, AcFileIntegrateMLogID, AcFileFormatMID, ProcessedFileName,
                                   RecordPresented, RecordProcessed, RecordRejected, RecordLog,
                                   CreateBy, CreateDate, EditBy, EditDate, Stamp)
  VALUES (pAcFileIntegrateDLogID, pAcFileIntegrateMLogID, pAcFileFormatMID, pProcessedFileName,
          pRecordPresented, pRecordProcessed, pRecordRejected, pRecordLog,
          pCreateBy, pCreateDate, pEditBy, pEditDate, 0)
  ON DUPLICATE KEY UPDATE ProcessedFileName = pProcessedFileName, RecordPresented = pRecordPresented,
                          RecordProcessed = pRecordProcessed, RecordRejected = pRecordRejected, RecordLog = pRecordLog,
                          EditBy = pEditBy, EditDate = pEditDate, Stamp = Stamp + 1;
END //

-- Run by the setup wizard after iLinxDefault.sql: fills the defaults of the file formats that lack them.
CREATE PROCEDURE pfiLinxDefault()
BEGIN
  UPDATE AcFileFormatM SET FormatType = 'XLS' WHERE FormatType IS NULL OR FormatType = '';
  UPDATE AcFileFormatM SET CSVDelimiter = ',' WHERE CSVDelimiter IS NULL OR CSVDelimiter = '';
  UPDATE AcFileFormatM SET FormatSheetName = '' WHERE FormatSheetName IS NULL;
  UPDATE AcFileIntegrateM SET Active = 'Y' WHERE Active IS NULL OR Active = '';
END //

-- Import procedure of the sample stock format ILINX_DEMO_IMPORT_STOCK: one call per Excel row, upserting the stock.
CREATE PROCEDURE PFILINX_DEMO_IMPORT_STOCK(
  IN pCompany VARCHAR(20), IN pStockCode VARCHAR(30), IN pUOM VARCHAR(20),
  IN pDescription VARCHAR(200), IN pPrice DECIMAL(18,2), IN pBarcode VARCHAR(50))
BEGIN
  IF NOT EXISTS (SELECT 1 FROM AcCompany WHERE AcCompanyID = pCompany) THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Company not found.';
  END IF;
  IF IFNULL(pStockCode, '') = '' THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Stock code is empty.';
  END IF;
  INSERT INTO AcStockUOM (AcStockUOMID, AcStockUOMDesc, CreateBy, CreateDate, EditBy, EditDate, Stamp)
  SELECT pUOM, pUOM, 'ILINX', NOW(), 'ILINX', NOW(), 0 FROM DUAL
  WHERE NOT EXISTS (SELECT 1 FROM AcStockUOM WHERE AcStockUOMID = pUOM);
  INSERT INTO AcStockCompany (AcStockCompanyID, AcCompanyID, AcStockID, AcStockUOMID, StockDescription1, StockPrice1, StockBarcode,
                              CreateBy, CreateDate, EditBy, EditDate, Stamp)
  VALUES (UUID(), pCompany, pStockCode, pUOM, pDescription, pPrice, pBarcode, 'ILINX', NOW(), 'ILINX', NOW(), 0)
  ON DUPLICATE KEY UPDATE StockDescription1 = pDescription, StockPrice1 = pPrice, StockBarcode = pBarcode,
                          EditBy = 'ILINX', EditDate = NOW(), Stamp = Stamp + 1;
END //

-- Import procedure of the sample brand format ILINX_DEMO_IMPORT_STKBRAND: one call per Excel row, upserting the brand.
CREATE PROCEDURE PFILINX_DEMO_IMPORT_STKBRAND(IN pBrandCode VARCHAR(20), IN pBrandName VARCHAR(200))
BEGIN
  IF IFNULL(pBrandCode, '') = '' THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Brand code is empty.';
  END IF;
  INSERT INTO AcStockBrand (AcStockBrandID, AcStockBrandDesc, CreateBy, CreateDate, EditBy, EditDate, Stamp)
  VALUES (pBrandCode, pBrandName, 'ILINX', NOW(), 'ILINX', NOW(), 0)
  ON DUPLICATE KEY UPDATE AcStockBrandDesc = pBrandName, EditBy = 'ILINX', EditDate = NOW(), Stamp = Stamp + 1;
END //

DELIMITER ;
