-- The database that the page and the print plug-in read: run as MariaDB's root, e.g. `mariadb < db/IndentPrint.sql`.
CREATE DATABASE IF NOT EXISTS IndentPrint CHARACTER SET utf8mb4;
CREATE USER IF NOT EXISTS 'indent'@'localhost' IDENTIFIED BY 'indent';
GRANT ALL ON IndentPrint.* TO 'indent'@'localhost';
USE IndentPrint;

CREATE TABLE IF NOT EXISTS Client (
    ClientName VARCHAR(100) NOT NULL
);

CREATE TABLE IF NOT EXISTS Store (
    StoreCode INT PRIMARY KEY,
    RegionCode INT NOT NULL,
    StoreName VARCHAR(100) NOT NULL,
    StoreBrandName VARCHAR(100) NOT NULL DEFAULT '',
    Address1 VARCHAR(100) NOT NULL DEFAULT '',
    Address2 VARCHAR(100) NOT NULL DEFAULT '',
    Address3 VARCHAR(100) NOT NULL DEFAULT '',
    CityName VARCHAR(50) NOT NULL DEFAULT '',
    Pincode VARCHAR(10) NOT NULL DEFAULT ''
);

-- A request is pending or processed; both can stand under the same date, series, number and store.
CREATE TABLE IF NOT EXISTS Indent (
    IndentId INT AUTO_INCREMENT PRIMARY KEY,
    IndentDate DATE NOT NULL,
    Series VARCHAR(10) NOT NULL,
    Number INT NOT NULL,
    StoreCode INT NOT NULL,
    RegionCode INT NOT NULL,
    Pending BOOLEAN NOT NULL,
    WarehouseName VARCHAR(100) NOT NULL DEFAULT '',
    Remarks VARCHAR(200) NOT NULL DEFAULT '',
    UNIQUE (IndentDate, Series, Number, StoreCode, RegionCode, Pending)
);

CREATE TABLE IF NOT EXISTS IndentLine (
    IndentId INT NOT NULL,
    Sno INT NOT NULL,
    ProductCode VARCHAR(20) NOT NULL,
    ProductName VARCHAR(100) NOT NULL,
    StockInHand DECIMAL(12, 2) NOT NULL DEFAULT 0,
    IndentQuantity DECIMAL(12, 2) NOT NULL DEFAULT 0,
    PendingQty DECIMAL(12, 2) NOT NULL DEFAULT 0,
    Sent DECIMAL(12, 2) NOT NULL DEFAULT 0,
    MRP DECIMAL(12, 2) NOT NULL DEFAULT 0,
    Remarks VARCHAR(200) NOT NULL DEFAULT '',
    PRIMARY KEY (IndentId, Sno)
);

-- Escapes a value for an XML attribute.
CREATE OR REPLACE FUNCTION XmlAttr(value TEXT) RETURNS TEXT DETERMINISTIC
    RETURN REPLACE(REPLACE(REPLACE(REPLACE(value, '&', '&amp;'), '<', '&lt;'), '>', '&gt;'), '"', '&quot;');

CREATE OR REPLACE PROCEDURE ssp_GetStoreDetails4PrintOut(IN pStoreCode INT)
    SELECT CONCAT('<StoreDetails><Store StoreBrandName="', XmlAttr(StoreBrandName), '" Address1="', XmlAttr(Address1),
                  '" Address2="', XmlAttr(Address2), '" Address3="', XmlAttr(Address3), '" CityName="', XmlAttr(CityName),
                  '" Pincode="', XmlAttr(Pincode), '"/></StoreDetails>')
    FROM Store WHERE StoreCode = pStoreCode;
