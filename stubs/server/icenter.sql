-- Stand-in server: the i-Center database (MariaDB dialect). start-server.sh loads it, then src/iLinxDefault.sql, then icenter-sample.sql.
DROP DATABASE IF EXISTS icenter;
CREATE DATABASE icenter CHARACTER SET utf8mb4;
USE icenter;

CREATE TABLE AcCompany (
  AcCompanyID VARCHAR(20) NOT NULL PRIMARY KEY,
  AcCompanyName VARCHAR(100) NOT NULL,
  CreateBy VARCHAR(50), CreateDate DATETIME, EditBy VARCHAR(50), EditDate DATETIME, Stamp INT NOT NULL DEFAULT 0
);

CREATE TABLE AcLocation (
  AcLocationID VARCHAR(20) NOT NULL,
  AcCompanyID VARCHAR(20) NOT NULL,
  AcLocationDesc VARCHAR(100),
  CreateBy VARCHAR(50), CreateDate DATETIME, EditBy VARCHAR(50), EditDate DATETIME, Stamp INT NOT NULL DEFAULT 0,
  PRIMARY KEY (AcCompanyID, AcLocationID)
);

CREATE TABLE AcStockUOM (
  AcStockUOMID VARCHAR(20) NOT NULL PRIMARY KEY, AcStockUOMDesc VARCHAR(100),
  CreateBy VARCHAR(50), CreateDate DATETIME, EditBy VARCHAR(50), EditDate DATETIME, Stamp INT NOT NULL DEFAULT 0);
CREATE TABLE AcStockBrand (
  AcStockBrandID VARCHAR(20) NOT NULL PRIMARY KEY, AcStockBrandDesc VARCHAR(100),
  CreateBy VARCHAR(50), CreateDate DATETIME, EditBy VARCHAR(50), EditDate DATETIME, Stamp INT NOT NULL DEFAULT 0);
CREATE TABLE AcStockGroup (
  AcStockGroupID VARCHAR(20) NOT NULL PRIMARY KEY, AcStockGroupDesc VARCHAR(100),
  CreateBy VARCHAR(50), CreateDate DATETIME, EditBy VARCHAR(50), EditDate DATETIME, Stamp INT NOT NULL DEFAULT 0);
CREATE TABLE AcStockCategory (
  AcStockCategoryID VARCHAR(20) NOT NULL PRIMARY KEY, AcStockCategoryDesc VARCHAR(100),
  CreateBy VARCHAR(50), CreateDate DATETIME, EditBy VARCHAR(50), EditDate DATETIME, Stamp INT NOT NULL DEFAULT 0);
CREATE TABLE AcStockColor (
  AcStockColorID VARCHAR(20) NOT NULL PRIMARY KEY, AcStockColorDesc VARCHAR(100),
  CreateBy VARCHAR(50), CreateDate DATETIME, EditBy VARCHAR(50), EditDate DATETIME, Stamp INT NOT NULL DEFAULT 0);
CREATE TABLE AcStockSize (
  AcStockSizeID VARCHAR(20) NOT NULL PRIMARY KEY, AcStockSizeDesc VARCHAR(100),
  CreateBy VARCHAR(50), CreateDate DATETIME, EditBy VARCHAR(50), EditDate DATETIME, Stamp INT NOT NULL DEFAULT 0);
CREATE TABLE AcStockUDGroup1 (
  AcStockUDGroup1ID VARCHAR(20) NOT NULL PRIMARY KEY, AcStockUDGroup1Desc VARCHAR(100),
  CreateBy VARCHAR(50), CreateDate DATETIME, EditBy VARCHAR(50), EditDate DATETIME, Stamp INT NOT NULL DEFAULT 0);
CREATE TABLE AcStockUDGroup2 (
  AcStockUDGroup2ID VARCHAR(20) NOT NULL PRIMARY KEY, AcStockUDGroup2Desc VARCHAR(100),
  CreateBy VARCHAR(50), CreateDate DATETIME, EditBy VARCHAR(50), EditDate DATETIME, Stamp INT NOT NULL DEFAULT 0);
CREATE TABLE AcStockUDGroup3 (
  AcStockUDGroup3ID VARCHAR(20) NOT NULL PRIMARY KEY, AcStockUDGroup3Desc VARCHAR(100),
  CreateBy VARCHAR(50), CreateDate DATETIME, EditBy VARCHAR(50), EditDate DATETIME, Stamp INT NOT NULL DEFAULT 0);

CREATE TABLE AcStockCompany (
  AcStockCompanyID VARCHAR(50) NOT NULL PRIMARY KEY,
  AcCompanyID VARCHAR(20) NOT NULL,
  AcStockID VARCHAR(30) NOT NULL,
  AcStockUOMID VARCHAR(20) NOT NULL,
  StockDescription1 VARCHAR(200),
  StockPrice1 DECIMAL(18,2) NOT NULL DEFAULT 0,
  StockBarcode VARCHAR(50),
  AcStockBrandID VARCHAR(20), AcStockGroupID VARCHAR(20), AcStockCategoryID VARCHAR(20),
  AcStockColorID VARCHAR(20), AcStockSizeID VARCHAR(20),
  AcStockUDGroup1ID VARCHAR(20), AcStockUDGroup2ID VARCHAR(20), AcStockUDGroup3ID VARCHAR(20),
  CreateBy VARCHAR(50), CreateDate DATETIME, EditBy VARCHAR(50), EditDate DATETIME, Stamp INT NOT NULL DEFAULT 0,
  UNIQUE KEY (AcCompanyID, AcStockID, AcStockUOMID)
);

CREATE TABLE AcStockLocation (
  AcStockLocationID VARCHAR(50) NOT NULL PRIMARY KEY,
  AcCompanyID VARCHAR(20) NOT NULL,
  AcLocationID VARCHAR(20) NOT NULL,
  AcStockID VARCHAR(30) NOT NULL,
  AcStockUOMID VARCHAR(20) NOT NULL,
  StockPOSPrice DECIMAL(18,2) NOT NULL DEFAULT 0,
  StockIsActiveAtPOS CHAR(1) NOT NULL DEFAULT 'Y',
  CreateBy VARCHAR(50), CreateDate DATETIME, EditBy VARCHAR(50), EditDate DATETIME, Stamp INT NOT NULL DEFAULT 0,
  UNIQUE KEY (AcCompanyID, AcLocationID, AcStockID, AcStockUOMID)
);

-- Cash sales: master, detail and payment.
CREATE TABLE AcCSM (
  DocumentNo VARCHAR(30) NOT NULL PRIMARY KEY,
  DocumentDate DATE NOT NULL,
  AcCompanyID VARCHAR(20) NOT NULL,
  AcLocationID VARCHAR(20) NOT NULL,
  AcCustomerID VARCHAR(30),
  CustomerName VARCHAR(100),
  DocumentAmount DECIMAL(18,2) NOT NULL DEFAULT 0,
  TaxAmount DECIMAL(18,2) NOT NULL DEFAULT 0,
  Remark VARCHAR(200),
  CreateBy VARCHAR(50), CreateDate DATETIME, EditBy VARCHAR(50), EditDate DATETIME, Stamp INT NOT NULL DEFAULT 0
);

CREATE TABLE AcCSD (
  DocumentNo VARCHAR(30) NOT NULL,
  ItemNo INT NOT NULL,
  AcStockID VARCHAR(30) NOT NULL,
  AcStockUOMID VARCHAR(20) NOT NULL,
  ItemQuantity DECIMAL(18,3) NOT NULL DEFAULT 0,
  ItemUnitPrice DECIMAL(18,2) NOT NULL DEFAULT 0,
  ItemDiscountAmount DECIMAL(18,2) NOT NULL DEFAULT 0,
  PRIMARY KEY (DocumentNo, ItemNo)
);

CREATE TABLE AcCSMPayment (
  DocumentNo VARCHAR(30) NOT NULL,
  PaymentNo INT NOT NULL,
  AcPaymentTypeID VARCHAR(20) NOT NULL,
  PaymentAmount DECIMAL(18,2) NOT NULL DEFAULT 0,
  PaymentRefNo VARCHAR(50),
  PRIMARY KEY (DocumentNo, PaymentNo)
);

CREATE VIEW Acvw_iLinxAcCSD AS
  SELECT d.DocumentNo, m.AcCompanyID, m.AcLocationID, m.DocumentDate, d.ItemNo, d.AcStockID, d.AcStockUOMID,
         s.StockDescription1, d.ItemQuantity, d.ItemUnitPrice, d.ItemDiscountAmount,
         d.ItemQuantity * d.ItemUnitPrice - d.ItemDiscountAmount AS ItemTotalAmount
  FROM AcCSD d
  JOIN AcCSM m ON m.DocumentNo = d.DocumentNo
  LEFT JOIN AcStockCompany s ON s.AcCompanyID = m.AcCompanyID AND s.AcStockID = d.AcStockID AND s.AcStockUOMID = d.AcStockUOMID;

CREATE VIEW Acvw_iLinxAcCSMPayment AS
  SELECT p.DocumentNo, m.AcCompanyID, m.AcLocationID, m.DocumentDate, p.PaymentNo, p.AcPaymentTypeID, p.PaymentAmount, p.PaymentRefNo
  FROM AcCSMPayment p
  JOIN AcCSM m ON m.DocumentNo = p.DocumentNo;
