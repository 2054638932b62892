-- Default objects that the GalsaRo setup wizard and every GalsaRo run install in its database: the integration log table. Batches are separated by GO.
CREATE TABLE IF NOT EXISTS AcZenneRaQuavilorIntegrationLog (
  AcZenneRaQuavilorIntegrationLogID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  AcCompanyID          VARCHAR(20)  NOT NULL,
  QuavilorCustomerCode VARCHAR(20)  NOT NULL,
  IntegrationType      VARCHAR(10)  NOT NULL,
  LastRunningDate      DATETIME(3)  NOT NULL,
  FileName             VARCHAR(200) NOT NULL
);
