-- The purchase-order print's tables and stored procedures (MariaDB). Safe to load again.
DROP TABLE IF EXISTS POLine, POHeader, Product, Department, Supplier, Store, City, Setup;

CREATE TABLE Setup (
  ClientName VARCHAR(100) NOT NULL,
  DecimalPlaces INT NOT NULL DEFAULT 2
);

CREATE TABLE City (
  CityCode INT PRIMARY KEY,
  CityName VARCHAR(50) NOT NULL
);

CREATE TABLE Store (
  StoreCode INT PRIMARY KEY,
  StoreBrandName VARCHAR(100) NOT NULL,
  Address1 VARCHAR(100),
  Address2 VARCHAR(100),
  Address3 VARCHAR(100),
  CityCode INT NOT NULL DEFAULT 0,
  Pincode VARCHAR(10),
  LandLine VARCHAR(20),
  TINNumber VARCHAR(20),
  CSTNumber VARCHAR(20),
  DecimalPlaces INT NOT NULL DEFAULT 2
);

CREATE TABLE Supplier (
  SupplierCode VARCHAR(20) PRIMARY KEY,
  SupplierName VARCHAR(100) NOT NULL,
  SPAddress1 VARCHAR(100),
  SPAddress2 VARCHAR(100),
  SPAddress3 VARCHAR(100),
  CityCode INT NOT NULL DEFAULT 0,
  SPPinCode VARCHAR(10),
  SPLandLine VARCHAR(20),
  TDTINNumber VARCHAR(20),
  TDCSTNumber VARCHAR(20),
  PDCreditTerms VARCHAR(50)
);

CREATE TABLE Department (
  DepartmentID INT PRIMARY KEY,
  DepartmentName VARCHAR(50) NOT NULL
);

CREATE TABLE Product (
  ProductCode VARCHAR(20) PRIMARY KEY,
  EANCode VARCHAR(20),
  AlternateProductCodes VARCHAR(50),
  ProductName VARCHAR(100) NOT NULL,
  ToonLabel VARCHAR(50),
  Gender VARCHAR(10),
  Size VARCHAR(10),
  Color VARCHAR(20),
  Season VARCHAR(20),
  Class VARCHAR(50),
  SubClass VARCHAR(50),
  DepartmentID INT NOT NULL
);

-- IsPending is the pending flag that the print's Status selects.
CREATE TABLE POHeader (
  StoreCode INT NOT NULL,
  POSeries VARCHAR(5) NOT NULL,
  PONumber INT NOT NULL,
  PODate DATE NOT NULL,
  IsPending BOOLEAN NOT NULL DEFAULT FALSE,
  SupplierCode VARCHAR(20) NOT NULL,
  TransactionValidity INT NOT NULL DEFAULT 0,
  TotalQty DECIMAL(12,3) NOT NULL DEFAULT 0,
  BookedBy VARCHAR(50),
  TotalAmount DECIMAL(14,4) NOT NULL DEFAULT 0,
  TotalVAT DECIMAL(14,4) NOT NULL DEFAULT 0,
  PRIMARY KEY (StoreCode, POSeries, PONumber, PODate, IsPending)
);

CREATE TABLE POLine (
  StoreCode INT NOT NULL,
  POSeries VARCHAR(5) NOT NULL,
  PONumber INT NOT NULL,
  PODate DATE NOT NULL,
  IsPending BOOLEAN NOT NULL DEFAULT FALSE,
  LineNumber INT NOT NULL,
  ProductCode VARCHAR(20) NOT NULL,
  StockOrdered DECIMAL(12,3) NOT NULL,
  PurchasePrice DECIMAL(14,4) NOT NULL,
  Vat DECIMAL(14,4) NOT NULL,
  NetAmount DECIMAL(14,4) NOT NULL,
  PRIMARY KEY (StoreCode, POSeries, PONumber, PODate, IsPending, LineNumber)
);

DROP FUNCTION IF EXISTS fn_XmlAttr;
DROP PROCEDURE IF EXISTS ssp_GetStoreDetails4PrintOut;
DROP PROCEDURE IF EXISTS ssp_GetSupplierDetails4PrintOut;
DROP PROCEDURE IF EXISTS ssp_CategorySubCategoryLink4PO;

DELIMITER //

-- A value as an XML attribute's text: escaped, and empty where there is none.
CREATE FUNCTION fn_XmlAttr(value TEXT) RETURNS TEXT DETERMINISTIC
  RETURN REPLACE(REPLACE(REPLACE(REPLACE(IFNULL(value, ''), '&', '&amp;'), '<', '&lt;'), '>', '&gt;'), '"', '&quot;')//

CREATE PROCEDURE ssp_GetStoreDetails4PrintOut(IN pStoreCode INT)
  SELECT CONCAT('<StoreDetails><Store StoreBrandName="', fn_XmlAttr(s.StoreBrandName),
                '" Address1="', fn_XmlAttr(s.Address1), '" Address2="', fn_XmlAttr(s.Address2),
                '" Address3="', fn_XmlAttr(s.Address3), '" City="', s.CityCode,
                '" CityName="', fn_XmlAttr(c.CityName), '" Pincode="', fn_XmlAttr(s.Pincode),
                '" LandLine="', fn_XmlAttr(s.LandLine), '" TINNumber="', fn_XmlAttr(s.TINNumber),
                '" CSTNumber="', fn_XmlAttr(s.CSTNumber), '"/></StoreDetails>') AS StoreDetails
  FROM Store s LEFT JOIN City c ON c.CityCode = s.CityCode
  WHERE s.StoreCode = pStoreCode//

CREATE PROCEDURE ssp_GetSupplierDetails4PrintOut(IN pSupplierCode VARCHAR(20))
  SELECT CONCAT('<SupplierDetails><Supplier SupplierCode="', fn_XmlAttr(s.SupplierCode),
                '" SupplierName="', fn_XmlAttr(s.SupplierName), '" SPAddress1="', fn_XmlAttr(s.SPAddress1),
                '" SPAddress2="', fn_XmlAttr(s.SPAddress2), '" SPAddress3="', fn_XmlAttr(s.SPAddress3),
                '" SPCity="', s.CityCode, '" SPCityName="', fn_XmlAttr(c.CityName),
                '" SPPinCode="', fn_XmlAttr(s.SPPinCode), '" SPLandLine="', fn_XmlAttr(s.SPLandLine),
                '" TDTINNumber="', fn_XmlAttr(s.TDTINNumber), '" TDCSTNumber="', fn_XmlAttr(s.TDCSTNumber),
                '" PDCreditTerms="', fn_XmlAttr(s.PDCreditTerms), '"/></SupplierDetails>') AS SupplierDetails
  FROM Supplier s LEFT JOIN City c ON c.CityCode = s.CityCode
  WHERE s.SupplierCode = pSupplierCode//

-- The departments of the order's lines. The parameter names are the ones the print passes.
CREATE PROCEDURE ssp_CategorySubCategoryLink4PO(IN SCode INT, IN PODate DATE, IN PONumber INT, IN Status BOOLEAN)
  SELECT DISTINCT d.DepartmentID AS ID, d.DepartmentName AS DeptName
  FROM POLine l
  JOIN Product p ON p.ProductCode = l.ProductCode
  JOIN Department d ON d.DepartmentID = p.DepartmentID
  WHERE l.StoreCode = SCode AND l.PODate = PODate AND l.PONumber = PONumber AND l.IsPending = Status
  ORDER BY d.DepartmentName//

DELIMITER ;
