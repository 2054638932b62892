-- Default objects that the i-Center setup wizard installs in its database: the file integration tables. Batches are separated by GO.
CREATE TABLE IF NOT EXISTS AcFileIntegrateM (
  AcFileIntegrateMID   VARCHAR(100) NOT NULL PRIMARY KEY,
  AcFileIntegrateMDesc VARCHAR(200),
  Active               CHAR(1) NOT NULL DEFAULT 'Y',
  FileImportDirectory  VARCHAR(500),
  FileExportDirectory  VARCHAR(500),
  CreateBy VARCHAR(50), CreateDate DATETIME, EditBy VARCHAR(50), EditDate DATETIME, Stamp INT NOT NULL DEFAULT 0
);
GO
CREATE TABLE IF NOT EXISTS AcFileIntegrateD (
  AcFileIntegrateDID VARCHAR(50) NOT NULL PRIMARY KEY,
  AcFileIntegrateMID VARCHAR(100) NOT NULL,
  AcFileFormatMID    VARCHAR(100) NOT NULL,
  FileSequence       INT NOT NULL DEFAULT 0,
  CreateBy VARCHAR(50), CreateDate DATETIME, EditBy VARCHAR(50), EditDate DATETIME, Stamp INT NOT NULL DEFAULT 0
);
GO
CREATE TABLE IF NOT EXISTS AcFileFormatM (
  AcFileFormatMID        VARCHAR(100) NOT NULL PRIMARY KEY,
  AcFileFormatMDesc      VARCHAR(200),
  FormatType             VARCHAR(10) NOT NULL DEFAULT 'XLS',
  CSVDelimiter           VARCHAR(5)  NOT NULL DEFAULT ',',
  FormatAction           VARCHAR(10) NOT NULL,
  KeyFields              TEXT,
  FormatFileName         VARCHAR(200),
  FormatQuery            TEXT,
  FormatTemplateFileName VARCHAR(200),
  FormatSheetName        VARCHAR(100) NOT NULL DEFAULT '',
  CreateBy VARCHAR(50), CreateDate DATETIME, EditBy VARCHAR(50), EditDate DATETIME, Stamp INT NOT NULL DEFAULT 0
);
GO
CREATE TABLE IF NOT EXISTS AcFileFormatD (
  AcFileFormatDID   VARCHAR(50) NOT NULL PRIMARY KEY,
  AcFileFormatMID   VARCHAR(100) NOT NULL,
  FileFieldName     VARCHAR(100) NOT NULL,
  FileFieldColumn   VARCHAR(100),
  FileFieldSequence INT NOT NULL DEFAULT 0,
  CreateBy VARCHAR(50), CreateDate DATETIME, EditBy VARCHAR(50), EditDate DATETIME, Stamp INT NOT NULL DEFAULT 0
);
GO
CREATE TABLE IF NOT EXISTS AcFileIntegrateMLog (
  AcFileIntegrateMLogID VARCHAR(150) NOT NULL PRIMARY KEY,
  AcFileIntegrateMID    VARCHAR(100) NOT NULL,
  ProcessDate           DATE,
  ProcessStartTime      DATETIME,
  ProcessEndTime        DATETIME,
  CreateBy VARCHAR(50), CreateDate DATETIME, EditBy VARCHAR(50), EditDate DATETIME, Stamp INT NOT NULL DEFAULT 0
);
GO
CREATE TABLE IF NOT EXISTS AcFileIntegrateDLog (
  AcFileIntegrateDLogID VARCHAR(50) NOT NULL PRIMARY KEY,
  AcFileIntegrateMLogID VARCHAR(150) NOT NULL,
  AcFileFormatMID       VARCHAR(100),
  ProcessedFileName     VARCHAR(500),
  RecordPresented       INT NOT NULL DEFAULT 0,
  RecordProcessed       INT NOT NULL DEFAULT 0,
  RecordRejected        INT NOT NULL DEFAULT 0,
  RecordLog             LONGTEXT,
  CreateBy VARCHAR(50), CreateDate DATETIME, EditBy VARCHAR(50), EditDate DATETIME, Stamp INT NOT NULL DEFAULT 0
);
GO
CREATE TABLE IF NOT EXISTS AcProcessTemp (
  AcDataID   VARCHAR(50) NOT NULL,
  AcObjectID VARCHAR(100) NOT NULL,
  PRIMARY KEY (AcObjectID, AcDataID)
);
GO
CREATE TABLE IF NOT EXISTS AcCsmExportConfirm (
  DocumentNo VARCHAR(30) NOT NULL PRIMARY KEY,
  RefNo      VARCHAR(30),
  CreateBy VARCHAR(50), CreateDate DATETIME, EditBy VARCHAR(50), EditDate DATETIME, Stamp INT NOT NULL DEFAULT 0
);
