-- Stand-in server: the GalsaRo database (MariaDB dialect), with sample rows. start-server.sh loads
-- src/zenneRa_GalsaRo_Quavilor_Default.sql into it afterwards.
DROP DATABASE IF EXISTS galsaro;
CREATE DATABASE galsaro CHARACTER SET utf8mb4;
USE galsaro;

CREATE TABLE AcCompany (
  AcCompanyID VARCHAR(20) NOT NULL PRIMARY KEY,
  AcCompanyName VARCHAR(100) NOT NULL
);

CREATE TABLE AcLocation (
  AcLocationID VARCHAR(20) NOT NULL,
  AcCompanyID VARCHAR(20) NOT NULL,
  AcLocationDesc VARCHAR(100),
  PRIMARY KEY (AcCompanyID, AcLocationID)
);

CREATE TABLE AcStock (
  AcStockID VARCHAR(30) NOT NULL PRIMARY KEY,
  StockDescription VARCHAR(200),
  StockUnitPriceWithGST DECIMAL(18,2) NOT NULL DEFAULT 0
);

-- Stock received into a location (positive) or returned out of it (negative).
CREATE TABLE AcStockReceive (
  AcStockReceiveID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  AcCompanyID VARCHAR(20) NOT NULL,
  AcLocationID VARCHAR(20) NOT NULL,
  AcStockID VARCHAR(30) NOT NULL,
  ReceiveDate DATE NOT NULL,
  Quantity INT NOT NULL
);

-- Sales documents (master) and their serial-numbered lines (detail).
CREATE TABLE AcSales (
  DocumentNumber VARCHAR(30) NOT NULL PRIMARY KEY,
  AcCompanyID VARCHAR(20) NOT NULL,
  AcLocationID VARCHAR(20) NOT NULL,
  DocumentDate DATE NOT NULL,
  RA_MCS_ID VARCHAR(30),
  CustomerName VARCHAR(100),
  CustomerMobilePhone VARCHAR(30)
);

CREATE TABLE AcSalesDetail (
  DocumentNumber VARCHAR(30) NOT NULL,
  ItemNo INT NOT NULL,
  AcStockID VARCHAR(30) NOT NULL,
  StockSerialNumber VARCHAR(50),
  Quantity INT NOT NULL,
  ItemUnitPriceWithGST DECIMAL(18,2) NOT NULL,
  PRIMARY KEY (DocumentNumber, ItemNo)
);

DELIMITER //

-- Sales lines of the company's documents dated on or after both the integration start date and the document date.
-- The current time and the file name are taken as the program sends them; the program writes its own log row.
CREATE PROCEDURE pfGetiLinxQuavilorSalesInformation(
  IN CompanyID VARCHAR(20), IN IntegrationStaDate DATE, IN IntegrationDocumentDate DATE,
  IN sCurrentDateTime VARCHAR(30), IN IntegrationFileName VARCHAR(200))
BEGIN
  SELECT m.AcLocationID, m.DocumentDate, d.Quantity, d.StockSerialNumber, m.DocumentNumber, m.RA_MCS_ID,
         m.CustomerName, m.CustomerMobilePhone, d.ItemUnitPriceWithGST
  FROM AcSales m
  JOIN AcSalesDetail d ON d.DocumentNumber = m.DocumentNumber
  WHERE m.AcCompanyID = CompanyID
    AND m.DocumentDate >= IntegrationStaDate
    AND m.DocumentDate >= IntegrationDocumentDate
  ORDER BY m.DocumentDate, m.DocumentNumber, d.ItemNo;
END //

-- Stock balance per location and stock today: received quantity less sold quantity.
CREATE PROCEDURE pfGetiLinxQuavilorInventoryInformation(IN CompanyID VARCHAR(20))
BEGIN
  SELECT b.AcLocationID, CURDATE() AS CurrentDate, CAST(SUM(b.Qty) AS SIGNED) AS BalanceQty, b.AcStockID
  FROM (
    SELECT r.AcLocationID, r.AcStockID, r.Quantity AS Qty FROM AcStockReceive r WHERE r.AcCompanyID = CompanyID
    UNION ALL
    SELECT m.AcLocationID, d.AcStockID, -d.Quantity FROM AcSales m JOIN AcSalesDetail d ON d.DocumentNumber = m.DocumentNumber
    WHERE m.AcCompanyID = CompanyID
  ) b
  GROUP BY b.AcLocationID, b.AcStockID
  ORDER BY b.AcLocationID, b.AcStockID;
END //

DELIMITER ;

INSERT INTO AcCompany (AcCompanyID, AcCompanyName) VALUES ('GR01', 'Demo Motors Sdn Bhd'), ('GR02', 'Demo Service Centre');
INSERT INTO AcLocation (AcLocationID, AcCompanyID, AcLocationDesc) VALUES
  ('KL01', 'GR01', 'Kuala Lumpur Showroom'), ('PG01', 'GR01', 'Penang Showroom'), ('KL01', 'GR02', 'Kuala Lumpur Service');
INSERT INTO AcStock (AcStockID, StockDescription, StockUnitPriceWithGST) VALUES
  ('MC-125', 'Motorcycle 125cc', 5300.00), ('MC-150', 'Motorcycle 150cc', 7420.00);
INSERT INTO AcStockReceive (AcCompanyID, AcLocationID, AcStockID, ReceiveDate, Quantity) VALUES
  ('GR01', 'KL01', 'MC-125', '2024-01-05', 10), ('GR01', 'KL01', 'MC-150', '2024-01-05', 5),
  ('GR01', 'PG01', 'MC-125', '2024-01-08', 4), ('GR02', 'KL01', 'MC-125', '2024-01-08', 2);
INSERT INTO AcSales (DocumentNumber, AcCompanyID, AcLocationID, DocumentDate, RA_MCS_ID, CustomerName, CustomerMobilePhone) VALUES
  ('INV-0001', 'GR01', 'KL01', '2024-02-01', 'RA1001', 'Lim Wei Ming', '0123456789'),
  ('INV-0002', 'GR01', 'PG01', '2024-02-03', 'RA1002', 'Siti Aminah', '0198765432'),
  ('INV-0003', 'GR02', 'KL01', '2024-02-04', 'RA2001', 'Raj Kumar', '0171112222');
INSERT INTO AcSalesDetail (DocumentNumber, ItemNo, AcStockID, StockSerialNumber, Quantity, ItemUnitPriceWithGST) VALUES
  ('INV-0001', 1, 'MC-125', 'SN125-0001', 1, 5300.00), ('INV-0001', 2, 'MC-150', 'SN150-0001', 1, 7420.00),
  ('INV-0002', 1, 'MC-125', 'SN125-0002', 1, 5300.00),
  ('INV-0003', 1, 'MC-125', 'SN125-0101', 1, 5250.00);
