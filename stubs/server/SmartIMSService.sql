-- Stand-in server control database: connection names, the database each one opens, and its users.
DROP DATABASE IF EXISTS SmartIMSService;
CREATE DATABASE SmartIMSService CHARACTER SET utf8mb4;
USE SmartIMSService;

CREATE TABLE SmartConnection (
  ConnectionName VARCHAR(50) NOT NULL PRIMARY KEY,
  DatabaseName   VARCHAR(64) NOT NULL,
  IsDefault      CHAR(1)     NOT NULL DEFAULT 'N',
  SequenceNo     INT         NOT NULL DEFAULT 0
);

CREATE TABLE SmartUser (
  ConnectionName VARCHAR(50)  NOT NULL,
  UserID         VARCHAR(50)  NOT NULL,
  Password       VARCHAR(100) NOT NULL,
  PRIMARY KEY (ConnectionName, UserID),
  FOREIGN KEY (ConnectionName) REFERENCES SmartConnection (ConnectionName)
);

INSERT INTO SmartConnection (ConnectionName, DatabaseName, IsDefault, SequenceNo) VALUES
  ('ICENTER', 'icenter', 'Y', 1),
  ('GALSARO', 'galsaro', 'N', 2);

INSERT INTO SmartUser (ConnectionName, UserID, Password) VALUES
  ('ICENTER', 'ADMIN', 'admin'),
  ('GALSARO', 'ADMIN', 'admin');

-- The account the stand-in library connects with (the server's own account, not a program user).
CREATE USER IF NOT EXISTS 'smartims'@'localhost' IDENTIFIED BY 'smartims';
CREATE USER IF NOT EXISTS 'smartims'@'%' IDENTIFIED BY 'smartims';
GRANT SELECT ON SmartIMSService.* TO 'smartims'@'localhost', 'smartims'@'%';
GRANT ALL PRIVILEGES ON icenter.* TO 'smartims'@'localhost', 'smartims'@'%';
GRANT ALL PRIVILEGES ON galsaro.* TO 'smartims'@'localhost', 'smartims'@'%';
FLUSH PRIVILEGES;
