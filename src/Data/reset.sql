-- Schema of the program's database (Data\data.mdb). The build turns this file into Data\reset.den with sqlite3;
-- FormLogin copies reset.den to data.mdb at first start. SQLite stands in for the Jet engine (Mono.Data.Sqlite).
-- One table per stored table of NorthwindDataSet, with its column names and types; dates are stored as ISO text
-- 'yyyy-MM-dd HH:mm:ss', as Mono.Data.Sqlite writes DateTime parameters.

CREATE TABLE Categories (
    CategoryID INTEGER PRIMARY KEY AUTOINCREMENT, CategoryName TEXT, Description TEXT
);
CREATE TABLE Customers (
    CustomerID TEXT PRIMARY KEY, CompanyName TEXT, ContactName TEXT, Address TEXT, AddressNumber TEXT, City TEXT,
    Region TEXT, PostalCode TEXT, Phone TEXT, Fax TEXT, ConsumerOnOrder CURRENCY, Discount REAL, Remark TEXT,
    Picture TEXT, ConsumerOnPurchase CURRENCY, HomePage TEXT, TaxNumber TEXT, [Order] BIT
);
CREATE TABLE Employees (
    EmployeeID INTEGER PRIMARY KEY AUTOINCREMENT, LastName TEXT, FirstName TEXT, Title TEXT, TitleOfCourtesy TEXT,
    BirthDate DATETIME, HireDate DATETIME, Address TEXT, City TEXT, Region TEXT, PostalCode TEXT, Country TEXT
);
CREATE TABLE Shippers (
    ShipperID INTEGER PRIMARY KEY AUTOINCREMENT, CompanyName TEXT, Phone TEXT
);
CREATE TABLE Products (
    ProductID INTEGER PRIMARY KEY AUTOINCREMENT, ProductName TEXT, SupplierID TEXT, CategoryID INTEGER,
    UnitPrice CURRENCY, UnitsInStock SMALLINT, UnitsOnOrder SMALLINT, ReorderLevel SMALLINT, Discount REAL,
    UserCode TEXT, BarCode TEXT, ProductName2 TEXT, PricePurchase CURRENCY, UnitPrice2 CURRENCY, Tax REAL,
    MarketingNO TEXT, Remark TEXT, BigProductID TEXT
);
CREATE TABLE Orders (
    OrderID INTEGER PRIMARY KEY AUTOINCREMENT, CustomerID TEXT, EmployeeID INTEGER, OrderDate DATETIME,
    OrderTime DATETIME, Final TEXT, Status TEXT, Del TEXT, PayMode TEXT, AlbaranID INTEGER, FacturaID INTEGER,
    RequiredDate DATETIME, ShippedDate DATETIME, ShipVia INTEGER, Freight CURRENCY, ShipName TEXT, ShipAddress TEXT,
    ShipCity TEXT, ShipRegion TEXT, ShipPostalCode TEXT, ShipCountry TEXT, Cash CURRENCY, Vouchers CURRENCY,
    VouchersID TEXT, Remark TEXT, Discount REAL, CloseTime DATETIME, CloseDate DATETIME, Employe TEXT, VISA CURRENCY,
    PayOthers CURRENCY, SubTotal CURRENCY
);
CREATE TABLE [Order Details] (
    OrderID INTEGER, ProductID INTEGER, UnitPrice CURRENCY, Quantity DOUBLE, Discount REAL, UserCode TEXT,
    ProductName TEXT, ID INTEGER PRIMARY KEY AUTOINCREMENT, Tax REAL
);
CREATE TABLE Purchase (
    OrderID INTEGER PRIMARY KEY AUTOINCREMENT, CustomerID TEXT, EmployeeID INTEGER, OrderDate DATETIME,
    OrderTime DATETIME, Final TEXT, Status TEXT, Del TEXT, PayMode TEXT, AlbaranID INTEGER, FacturaID INTEGER,
    RequiredDate DATETIME, ShippedDate DATETIME, ShipVia INTEGER, Freight CURRENCY, ShipName TEXT, ShipAddress TEXT,
    ShipCity TEXT, ShipRegion TEXT, ShipPostalCode TEXT, ShipCountry TEXT, Cash CURRENCY, Vouchers CURRENCY,
    VouchersID TEXT, Remark TEXT, Discount REAL, CloseTime DATETIME, CloseDate DATETIME, Employe TEXT
);
CREATE TABLE [Purchase Details] (
    OrderID INTEGER, ProductID INTEGER, UnitPrice CURRENCY, Quantity DOUBLE, Discount REAL, UserCode TEXT,
    ProductName TEXT, ID INTEGER PRIMARY KEY AUTOINCREMENT, Tax REAL
);
CREATE TABLE Vouchers (
    VouchersID INTEGER PRIMARY KEY AUTOINCREMENT, OrderID INTEGER, CustomerID TEXT, OrderDate DATETIME,
    OrderTime DATETIME, Final TEXT, Status TEXT, Del TEXT, RequiredDate DATETIME, Cash CURRENCY
);
-- The rights are Jet's Yes/No columns, which never hold Null: a right not given is stored as 0 (not granted).
CREATE TABLE [Config] (
    UserID TEXT, OrderList BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0, UserPW TEXT,
    [Config] BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0, ReportDay BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    ReportMonth BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0, ReportHide BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    [Language] TEXT, DelDB BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0, EditCustomer BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    EditProduct BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0, ID INTEGER PRIMARY KEY AUTOINCREMENT
);
CREATE TABLE [String] (
    LanguageName TEXT, LanguageString TEXT
);
CREATE TABLE ExpenseIncome (
    ID INTEGER PRIMARY KEY AUTOINCREMENT, EmployeeID INTEGER, ExpenseIncomeID INTEGER, [Date] DATETIME, [Value] TEXT,
    Remark TEXT, Model TEXT
);
CREATE TABLE ExpenseIncomeText (
    ExpenseIncomeID INTEGER PRIMARY KEY AUTOINCREMENT, Project TEXT, Model TEXT, Remark TEXT
);
CREATE TABLE PayDetails_Customers (
    ID INTEGER PRIMARY KEY AUTOINCREMENT, EmployeeID INTEGER, ExpenseIncomeID INTEGER, [Date] DATETIME, [Value] TEXT,
    Remark TEXT, Model TEXT
);
CREATE TABLE PayDetailsText_Customers (
    ExpenseIncomeID INTEGER PRIMARY KEY AUTOINCREMENT, Project TEXT, Model TEXT, Remark TEXT
);
CREATE TABLE Assembly (
    ID INTEGER PRIMARY KEY AUTOINCREMENT, BigProductID TEXT, ProductID INTEGER, Quantity DOUBLE
);
CREATE TABLE StreeName (
    编号 INTEGER PRIMARY KEY AUTOINCREMENT, StreeName TEXT
);
CREATE TABLE StockofBarcode (
    StockofBarcodeID INTEGER PRIMARY KEY AUTOINCREMENT, ProductID INTEGER, BarCode TEXT
);
CREATE TABLE Barcode (
    ID INTEGER PRIMARY KEY AUTOINCREMENT, ProductID INTEGER, BarCode TEXT
);

-- Per-order totals, the base of the report queries of the TableAdapters.
CREATE VIEW [Order Subtotals Day New] AS
SELECT o.OrderID, o.OrderDate, o.Discount, o.FacturaID, o.AlbaranID, o.PayMode, o.Status, o.Final, o.Del, s.QuantityTotal,
    c.CompanyName, o.CustomerID, o.Employe, s.SubTotal
FROM (Orders o LEFT JOIN (SELECT OrderID, SUM(Quantity) AS QuantityTotal, SUM(UnitPrice * Quantity * (1 - IFNULL(Discount, 0))) AS SubTotal
    FROM [Order Details] GROUP BY OrderID) s ON s.OrderID = o.OrderID) LEFT JOIN Customers c ON c.CustomerID = o.CustomerID;
CREATE VIEW [Purchase Subtotals Day New] AS
SELECT o.OrderID, o.OrderDate, o.Discount, o.FacturaID, o.AlbaranID, o.PayMode, o.Status, o.Final, o.Del, s.QuantityTotal,
    c.CompanyName, o.CustomerID, s.Subtotal, o.Employe
FROM (Purchase o LEFT JOIN (SELECT OrderID, SUM(Quantity) AS QuantityTotal, SUM(UnitPrice * Quantity * (1 - IFNULL(Discount, 0))) AS Subtotal
    FROM [Purchase Details] GROUP BY OrderID) s ON s.OrderID = o.OrderID) LEFT JOIN Customers c ON c.CustomerID = o.CustomerID;

-- The user of the first start (every right ticked), the languages of FormLogin's list, the walk-in customer "1" of a
-- new sale and the supplier "2" of a new purchase.
INSERT INTO [Config] (UserID, UserPW, OrderList, [Config], ReportDay, ReportMonth, ReportHide, [Language], DelDB, EditCustomer, EditProduct)
    VALUES ('admin', 'admin', 1, 1, 1, 1, 1, 'zh', 1, 1, 1);
INSERT INTO [String] (LanguageName, LanguageString) VALUES ('中文', 'zh'), ('Español', 'es-ES'), ('Français', 'fr-FR'), ('English', 'en'), ('繁體中文', 'zh-TW');
INSERT INTO Customers (CustomerID, CompanyName, Discount, ConsumerOnOrder, ConsumerOnPurchase, [Order]) VALUES ('1', '散客', 1, 0, 0, 1), ('2', '供应商', 1, 0, 0, 0);
-- A closed empty order and purchase, as the write-off leaves them (InsertQuery), so that the numbers the forms give
-- new orders (the highest loaded OrderID + 1) start at 2.
INSERT INTO Orders (OrderID, OrderDate, Final, Del, Status) VALUES (1, date('now', 'localtime') || ' 00:00:00', '1', '1', '未开单');
INSERT INTO Purchase (OrderID, OrderDate, Final, Del, Status) VALUES (1, date('now', 'localtime') || ' 00:00:00', '1', '1', '未开单');
