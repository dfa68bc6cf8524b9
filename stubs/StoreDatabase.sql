-- Stand-in for the host's SQL Server store database, in SQLite: the tables that a bill print reads,
-- and each stored procedure that it calls kept in StoredProcedure as one parameterized SELECT
-- (Body), with the tags that its rows come back under as XML (RootTag, RowTag).
-- Dates are kept as 'yyyy-MM-dd' text.

CREATE TABLE Setup (ClientName TEXT NOT NULL);

CREATE TABLE Store (
    StoreCode INTEGER PRIMARY KEY,
    StoreBrandName TEXT NOT NULL DEFAULT '',
    Address1 TEXT NOT NULL DEFAULT '',
    Address2 TEXT NOT NULL DEFAULT '',
    Address3 TEXT NOT NULL DEFAULT '',
    CityName TEXT NOT NULL DEFAULT '',
    Pincode TEXT NOT NULL DEFAULT '',
    Mobile TEXT NOT NULL DEFAULT '',
    LandLine TEXT NOT NULL DEFAULT '',
    Email TEXT NOT NULL DEFAULT '',
    TINNumber TEXT,
    DLNumber TEXT);

CREATE TABLE Customer (
    CustomerCode INTEGER PRIMARY KEY,
    CustomerName TEXT NOT NULL DEFAULT '',
    CAAddress1 TEXT NOT NULL DEFAULT '',
    CAAddress2 TEXT NOT NULL DEFAULT '',
    CAAddress3 TEXT NOT NULL DEFAULT '',
    CACityName TEXT NOT NULL DEFAULT '',
    CAPinCode TEXT NOT NULL DEFAULT '',
    CAMobile TEXT NOT NULL DEFAULT '',
    CAEmail TEXT,
    TINNumber TEXT,
    DLNumber TEXT);

CREATE TABLE BillHeader (
    StoreCode INTEGER NOT NULL,
    BillDate TEXT NOT NULL,
    BillSeries TEXT NOT NULL,
    BillNumber INTEGER NOT NULL,
    TerminalNumber INTEGER NOT NULL,
    CustomerCode INTEGER NOT NULL DEFAULT 0,
    SalesmanName TEXT,
    MRPValue REAL NOT NULL DEFAULT 0,
    DiscountAmount REAL NOT NULL DEFAULT 0,
    OtherDebit REAL NOT NULL DEFAULT 0,
    OtherCredit REAL NOT NULL DEFAULT 0,
    ROD REAL NOT NULL DEFAULT 0,
    GrossAmount REAL NOT NULL DEFAULT 0,
    TotalVAT REAL NOT NULL DEFAULT 0,
    BillAmount REAL NOT NULL DEFAULT 0,
    PRIMARY KEY (StoreCode, BillDate, BillSeries, BillNumber));

CREATE TABLE BillDetail (
    StoreCode INTEGER NOT NULL,
    BillDate TEXT NOT NULL,
    BillSeries TEXT NOT NULL,
    BillNumber INTEGER NOT NULL,
    SNo INTEGER NOT NULL,
    ProductName TEXT NOT NULL,
    MfrShortName TEXT NOT NULL DEFAULT '',
    BatchDescription TEXT NOT NULL DEFAULT '',
    ExpiryDate TEXT NOT NULL DEFAULT '',
    Quantity REAL NOT NULL,
    Price REAL NOT NULL,
    ProductLevelDiscount REAL NOT NULL DEFAULT 0,
    Discount REAL NOT NULL DEFAULT 0,
    MRPTotal REAL NOT NULL,
    TaxAmount REAL NOT NULL DEFAULT 0,
    GrossAmount REAL NOT NULL,
    PRIMARY KEY (StoreCode, BillDate, BillSeries, BillNumber, SNo));

CREATE TABLE BillTax (
    StoreCode INTEGER NOT NULL,
    BillDate TEXT NOT NULL,
    BillSeries TEXT NOT NULL,
    BillNumber INTEGER NOT NULL,
    TaxDescription TEXT,
    LocalSalesTax TEXT,
    TaxAmount REAL);

CREATE TABLE BillPayment (
    StoreCode INTEGER NOT NULL,
    BillDate TEXT NOT NULL,
    BillSeries TEXT NOT NULL,
    BillNumber INTEGER NOT NULL,
    TerminalNumber INTEGER NOT NULL,
    PaymentMode TEXT NOT NULL,
    Amount REAL NOT NULL);

CREATE TABLE OptionGroup (OptionGroupCode INTEGER PRIMARY KEY, OptionGroupDescription TEXT NOT NULL);

-- StoreCode 0 holds the company-wide values.
CREATE TABLE OptionParameter (
    ParameterKey TEXT NOT NULL,
    StoreCode INTEGER NOT NULL,
    OptionGroupCode INTEGER REFERENCES OptionGroup,
    ParameterValue TEXT NOT NULL DEFAULT '',
    PRIMARY KEY (ParameterKey, StoreCode));

CREATE TABLE NumberSeries (SeriesName TEXT PRIMARY KEY, StoreCode INTEGER NOT NULL, LastNumber INTEGER NOT NULL DEFAULT 0);

CREATE TABLE StoredProcedure (Name TEXT PRIMARY KEY, RootTag TEXT, RowTag TEXT, Body TEXT NOT NULL);

INSERT INTO StoredProcedure (Name, RootTag, RowTag, Body) VALUES
('ssp_BillCopyHeader4Print', 'BillInfo', 'BillHeader',
 'SELECT * FROM BillHeader WHERE StoreCode = @SCode AND BillDate = date(@BDate) AND BillSeries = @BSeries AND BillNumber = @BNumber'),
('ssp_BillCopyDetail4Print', 'BillInfo', 'Product',
 'SELECT SNo, ProductName, MfrShortName, BatchDescription, ExpiryDate, Quantity, Price, ProductLevelDiscount, Discount, MRPTotal, TaxAmount, GrossAmount
  FROM BillDetail WHERE StoreCode = @SCode AND BillDate = date(@BDate) AND BillSeries = @BSeries AND BillNumber = @BNumber ORDER BY SNo'),
('ssp_GetStoreDetails4PrintOut', 'StoreDetails', 'Store',
 'SELECT * FROM Store WHERE StoreCode = @StoreCode'),
('ssp_GetCustomerDetails4PrintOut', 'CustomerDetails', 'Customer',
 'SELECT * FROM Customer WHERE CustomerCode = @CustomerCode'),
('ssp_GetTaxDescription', NULL, NULL,
 'SELECT TaxDescription, LocalSalesTax, TaxAmount FROM BillTax
  WHERE StoreCode = @SCode AND BillDate = date(@BDate) AND BillSeries = @BSeries AND BillNumber = @BNumber ORDER BY rowid'),
('SSP_GetPaymentDetail4BillPrint', NULL, NULL,
 'SELECT PaymentMode || '' : '' || printf(''%.2f'', Amount) FROM BillPayment
  WHERE StoreCode = @StoreCode AND BillDate = date(@BillDate) AND BillSeries = @BillSeries AND BillNumber = @BillNumber
    AND TerminalNumber = @TerminalNumber ORDER BY rowid');
