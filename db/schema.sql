-- The database that the GRN print reads (MariaDB). It drops and creates every table, view,
-- function and procedure, so it can run again on the same database.
-- Dates that the print splits on "/" come back as dd/mm/yyyy text, and no column comes back NULL.

DROP VIEW IF EXISTS AllGRNHeader, AllGRNDetail;
DROP TABLE IF EXISTS Store, Supplier, Options, Client, GRNHeader, GRNDetail, TempGRNHeader, TempGRNDetail, AdditionalCost;

CREATE TABLE Store (
  StoreCode INT PRIMARY KEY,
  ShortDescription VARCHAR(10) NOT NULL DEFAULT '',  -- the currency of the store's amounts
  Address1 VARCHAR(100) NOT NULL DEFAULT '',
  Address2 VARCHAR(100) NOT NULL DEFAULT '',
  Address3 VARCHAR(100) NOT NULL DEFAULT '',
  City INT NOT NULL DEFAULT 0,                        -- 0: no city
  CityName VARCHAR(50) NOT NULL DEFAULT '',
  Pincode VARCHAR(10) NOT NULL DEFAULT '',
  LandLine VARCHAR(20) NOT NULL DEFAULT '',
  DLNumber VARCHAR(30) NOT NULL DEFAULT '',
  TINNumber VARCHAR(30) NOT NULL DEFAULT '',
  CSTNumber VARCHAR(30) NOT NULL DEFAULT '',
  StorePrecision INT NOT NULL DEFAULT 2               -- decimals of the store's amounts
);

CREATE TABLE Supplier (
  SupplierCode VARCHAR(20) PRIMARY KEY,
  SupplierName VARCHAR(100) NOT NULL,
  ShortDescription VARCHAR(10) NOT NULL DEFAULT '',  -- the currency of the supplier's amounts
  SPAddress1 VARCHAR(100) NOT NULL DEFAULT '',
  SPAddress2 VARCHAR(100) NOT NULL DEFAULT '',
  SPAddress3 VARCHAR(100) NOT NULL DEFAULT '',
  TDCSTNumber VARCHAR(30) NOT NULL DEFAULT '',
  TDTINNumber VARCHAR(30) NOT NULL DEFAULT '',
  TDDLNumber VARCHAR(30) NOT NULL DEFAULT '',
  SPLandLine VARCHAR(20) NOT NULL DEFAULT '',
  SPMobile VARCHAR(20) NOT NULL DEFAULT ''
);

-- ModuleId and OptionId are the numbers of the enums of the same names in Fennoren.Web.Help.
CREATE TABLE Options (
  ModuleId INT NOT NULL,
  OptionId INT NOT NULL,
  StoreCode INT NOT NULL,
  OptionValue VARCHAR(100) NOT NULL DEFAULT '',
  PRIMARY KEY (ModuleId, OptionId, StoreCode)
);

CREATE TABLE Client (ClientName VARCHAR(100) NOT NULL);

CREATE TABLE GRNHeader (
  StoreCode INT NOT NULL,
  GRNSeries VARCHAR(10) NOT NULL,
  GRNNumber INT NOT NULL,
  GRNDate DATE NOT NULL,
  GRNTime TIME NOT NULL DEFAULT '00:00:00',
  TransID INT NOT NULL DEFAULT 1,                     -- 4 purchase return, 19 supplier DC, 67 supplier DC return
  TransactionValidity INT NOT NULL DEFAULT 0,         -- 1: cancelled
  CancelledReason VARCHAR(200) NOT NULL DEFAULT '',
  UserCancelled VARCHAR(50) NOT NULL DEFAULT '',
  SupplierCode VARCHAR(20) NOT NULL,
  InvoiceNumber VARCHAR(30) NOT NULL DEFAULT '',
  InvoiceDate DATE NULL,
  InvoiceAmount DECIMAL(18,2) NOT NULL DEFAULT 0,
  NetAmount DECIMAL(18,2) NOT NULL DEFAULT 0,         -- the GRN amount
  GrossAmount DECIMAL(18,2) NOT NULL DEFAULT 0,
  OtherDebits DECIMAL(18,2) NOT NULL DEFAULT 0,
  OtherCredits DECIMAL(18,2) NOT NULL DEFAULT 0,
  DiscountPercentage DECIMAL(18,2) NOT NULL DEFAULT 0,
  DiscountAmount DECIMAL(18,2) NOT NULL DEFAULT 0,
  TotalItems INT NOT NULL DEFAULT 0,
  TotalQuantity DECIMAL(18,2) NOT NULL DEFAULT 0,
  DueDate DATE NULL,
  PONumber VARCHAR(30) NOT NULL DEFAULT '',
  PODate DATE NULL,
  UserName VARCHAR(50) NOT NULL DEFAULT '',
  Remarks VARCHAR(500) NOT NULL DEFAULT '',
  PRIMARY KEY (StoreCode, GRNSeries, GRNNumber, GRNDate)
);

CREATE TABLE GRNDetail (
  StoreCode INT NOT NULL,
  GRNSeries VARCHAR(10) NOT NULL,
  GRNNumber INT NOT NULL,
  GRNDate DATE NOT NULL,
  LineNumber INT NOT NULL,
  ProductCode VARCHAR(20) NOT NULL,
  ProductName VARCHAR(100) NOT NULL,
  BatchDescription VARCHAR(30) NOT NULL DEFAULT '',
  StockReceived DECIMAL(18,2) NOT NULL DEFAULT 0,
  FreeQty DECIMAL(18,2) NOT NULL DEFAULT 0,
  PurchasePrice DECIMAL(18,2) NOT NULL DEFAULT 0,
  PriceAftWithExchange DECIMAL(18,2) NOT NULL DEFAULT 0,
  MRP DECIMAL(18,2) NOT NULL DEFAULT 0,
  Amount DECIMAL(18,2) NOT NULL DEFAULT 0,
  AmountAftWithExchange DECIMAL(18,2) NOT NULL DEFAULT 0,
  TotalTax DECIMAL(18,2) NOT NULL DEFAULT 0,
  TotalAmount DECIMAL(18,2) NOT NULL DEFAULT 0,       -- with tax
  PTax VARCHAR(30) NOT NULL DEFAULT '',               -- the tax group
  PRIMARY KEY (StoreCode, GRNSeries, GRNNumber, GRNDate, LineNumber)
);

-- GRNs that are saved but not posted yet.
CREATE TABLE TempGRNHeader LIKE GRNHeader;
CREATE TABLE TempGRNDetail LIKE GRNDetail;

CREATE TABLE AdditionalCost (
  StoreCode INT NOT NULL,
  GRNSeries VARCHAR(10) NOT NULL,
  GRNNumber INT NOT NULL,
  GRNDate DATE NOT NULL,
  CostName VARCHAR(50) NOT NULL DEFAULT '',
  Amount DECIMAL(18,2) NOT NULL DEFAULT 0,
  PRIMARY KEY (StoreCode, GRNSeries, GRNNumber, GRNDate, CostName)
);

CREATE VIEW AllGRNHeader AS
  SELECT 0 AS IsTemp, GRNHeader.* FROM GRNHeader UNION ALL SELECT 1, TempGRNHeader.* FROM TempGRNHeader;
CREATE VIEW AllGRNDetail AS
  SELECT 0 AS IsTemp, GRNDetail.* FROM GRNDetail UNION ALL SELECT 1, TempGRNDetail.* FROM TempGRNDetail;

-- Text fit for an XML attribute value.
CREATE OR REPLACE FUNCTION fn_XmlAttr(Value TEXT) RETURNS TEXT DETERMINISTIC
  RETURN REPLACE(REPLACE(REPLACE(REPLACE(Value, '&', '&amp;'), '<', '&lt;'), '>', '&gt;'), '"', '&quot;');

CREATE OR REPLACE PROCEDURE ssp_GetStoreDetails4PrintOut(IN Code INT)
  SELECT CONCAT('<StoreDetails><Store ShortDescription="', fn_XmlAttr(ShortDescription),
    '" Address1="', fn_XmlAttr(Address1),
    '" Address2="', fn_XmlAttr(Address2), '" Address3="', fn_XmlAttr(Address3), '" City="', City,
    '" CityName="', fn_XmlAttr(CityName), '" Pincode="', fn_XmlAttr(Pincode), '" LandLine="', fn_XmlAttr(LandLine),
    '" DLNumber="', fn_XmlAttr(DLNumber), '" TINNumber="', fn_XmlAttr(TINNumber), '" CSTNumber="', fn_XmlAttr(CSTNumber),
    '"/></StoreDetails>')
  FROM Store WHERE StoreCode = Code;

CREATE OR REPLACE PROCEDURE ssp_GetSupplierDetails4PrintOut(IN Code VARCHAR(20))
  SELECT CONCAT('<SupplierDetails><Supplier SupplierCode="', fn_XmlAttr(SupplierCode),
    '" SupplierName="', fn_XmlAttr(SupplierName), '" ShortDescription="', fn_XmlAttr(ShortDescription),
    '" SPAddress1="', fn_XmlAttr(SPAddress1), '" SPAddress2="', fn_XmlAttr(SPAddress2), '" SPAddress3="', fn_XmlAttr(SPAddress3),
    '" TDCSTNumber="', fn_XmlAttr(TDCSTNumber), '" TDTINNumber="', fn_XmlAttr(TDTINNumber), '" TDDLNumber="', fn_XmlAttr(TDDLNumber),
    '" SPLandLine="', fn_XmlAttr(SPLandLine), '" SPMobile="', fn_XmlAttr(SPMobile), '"/></SupplierDetails>')
  FROM Supplier WHERE SupplierCode = Code;

-- The header row of one GRN; Temp 1 reads the temporary GRNs.
CREATE OR REPLACE PROCEDURE ssp_GRNHeader4Print(IN Temp INT, IN gDate DATE, IN gSeries VARCHAR(10), IN gNumber INT, IN SCode INT)
  SELECT TransID, TransactionValidity, CancelledReason, UserCancelled, SupplierCode,
    GRNSeries, GRNNumber, DATE_FORMAT(GRNDate, '%d/%m/%Y') AS GRNDate, TIME_FORMAT(GRNTime, '%H:%i') AS GRNTime,
    InvoiceNumber, IFNULL(DATE_FORMAT(InvoiceDate, '%d/%m/%Y'), '') AS InvoiceDate,
    InvoiceAmount, NetAmount, GrossAmount, OtherDebits, OtherCredits, DiscountPercentage, DiscountAmount,
    TotalItems, TotalQuantity, IFNULL(DATE_FORMAT(DueDate, '%d/%m/%Y'), '') AS DueDate,
    PONumber, IFNULL(DATE_FORMAT(PODate, '%d/%m/%Y'), '') AS PODate, UserName, Remarks
  FROM AllGRNHeader
  WHERE IsTemp = Temp AND StoreCode = SCode AND GRNSeries = gSeries AND GRNNumber = gNumber AND GRNDate = gDate;

-- The product lines of one GRN; Temp 1 reads the temporary GRNs.
CREATE OR REPLACE PROCEDURE ssp_GRNDetail4Print(IN Temp INT, IN gDate DATE, IN gSeries VARCHAR(10), IN gNumber INT, IN SCode INT)
  SELECT ProductCode, ProductName, BatchDescription, StockReceived, FreeQty, PurchasePrice, PriceAftWithExchange,
    MRP, Amount, AmountAftWithExchange, TotalTax, TotalAmount, PTax
  FROM AllGRNDetail
  WHERE IsTemp = Temp AND StoreCode = SCode AND GRNSeries = gSeries AND GRNNumber = gNumber AND GRNDate = gDate
  ORDER BY LineNumber;

CREATE OR REPLACE PROCEDURE ssp_GetGRNHeader4Print(IN gDate DATE, IN gSeries VARCHAR(10), IN gNumber INT, IN SCode INT)
  CALL ssp_GRNHeader4Print(0, gDate, gSeries, gNumber, SCode);
CREATE OR REPLACE PROCEDURE ssp_GetTempGRNHeader4Print(IN gDate DATE, IN gSeries VARCHAR(10), IN gNumber INT, IN SCode INT)
  CALL ssp_GRNHeader4Print(1, gDate, gSeries, gNumber, SCode);
CREATE OR REPLACE PROCEDURE ssp_GetGRNDetail4Print(IN gDate DATE, IN gSeries VARCHAR(10), IN gNumber INT, IN SCode INT)
  CALL ssp_GRNDetail4Print(0, gDate, gSeries, gNumber, SCode);
CREATE OR REPLACE PROCEDURE ssp_GetTempGRNDetail4Print(IN gDate DATE, IN gSeries VARCHAR(10), IN gNumber INT, IN SCode INT)
  CALL ssp_GRNDetail4Print(1, gDate, gSeries, gNumber, SCode);

CREATE OR REPLACE PROCEDURE ssp_AdditionalCost4Print(IN gDate DATE, IN gSeries VARCHAR(10), IN gNumber INT, IN SCode INT)
  SELECT CostName, Amount FROM AdditionalCost
  WHERE StoreCode = SCode AND GRNSeries = gSeries AND GRNNumber = gNumber AND GRNDate = gDate;
