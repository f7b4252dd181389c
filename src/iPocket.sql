-- Schema of iPocket.sdf, the handheld's database (built here as an SQLite file beside iPocket.exe).
CREATE TABLE params (
    id INTEGER PRIMARY KEY,
    idPocketPC NVARCHAR(100),
    TrackNumber NVARCHAR(100),
    LocationTravel NVARCHAR(100),
    DateBegin NVARCHAR(100),
    DateEnd NVARCHAR(100),
    TimeBegin NVARCHAR(100),
    TimeEnd NVARCHAR(100),
    SalesMan NVARCHAR(100),
    FileName_QuantityOfPruducts NVARCHAR(200),
    FileName_Invoices NVARCHAR(200),
    FileName_Receipts NVARCHAR(200),
    idΕγκρισης NVARCHAR(100)
);

CREATE TABLE Cust (
    Code NVARCHAR(20) PRIMARY KEY,
    Name NVARCHAR(100),
    Addr NVARCHAR(100),
    Town NVARCHAR(100),
    Tel NVARCHAR(100),
    TaxNo NVARCHAR(100),
    TaxOffice NVARCHAR(100),
    Ypoloipo REAL,
    ElegxosPlafon INTEGER,
    Plafon REAL,
    Aggreament NVARCHAR(100),
    Dromologio REAL,
    KatFPA INTEGER,
    ArTajinom REAL,
    LastEdit DATETIME,
    Profess NVARCHAR(100)
);

CREATE TABLE CustAddrs (
    id INTEGER PRIMARY KEY,
    CustCode NVARCHAR(20),
    Name NVARCHAR(100),
    Addr NVARCHAR(100),
    Town NVARCHAR(100),
    TaxCode NVARCHAR(100),
    TaxOffice NVARCHAR(100),
    Profes NVARCHAR(100)
);

CREATE TABLE Parast (
    Code NVARCHAR(10) PRIMARY KEY,
    [Desc] NVARCHAR(100),
    Number NVARCHAR(100),
    Prosimo INTEGER,
    ProsimoItems INTEGER
);

CREATE TABLE Prod (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    Code NVARCHAR(15),
    [Desc] NVARCHAR(100),
    MM NVARCHAR(10),
    Price REAL,
    Vat REAL,
    Category NVARCHAR(100),
    Ypoloipo REAL,
    ArTajinomisis INTEGER,
    CustCode NVARCHAR(20),
    Πωλήσεις REAL,
    Επιστροφές REAL,
    Επιστραφέντα REAL
);

CREATE TABLE Headers (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    ParCode NVARCHAR(10),
    ParNo INTEGER,
    [Date] DATETIME,
    CustCode NVARCHAR(20),
    SalesMan NVARCHAR(100),
    Agreement INTEGER,
    idAddrr INTEGER,
    Total REAL,
    TotalEnd REAL,
    TotalVat REAL,
    Pay REAL
);

CREATE TABLE Details (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    HeaderID INTEGER,
    ProdCode NVARCHAR(15),
    Quantity REAL,
    Price REAL,
    Discount REAL,
    Total REAL,
    Descr NVARCHAR(100),
    Pay REAL,
    TotalEND REAL,
    TotalVAT REAL,
    VATpososto REAL
);

CREATE TABLE FormsPrinting (
    id INTEGER PRIMARY KEY,
    DocuType NVARCHAR(10),
    Description NVARCHAR(100),
    Height INTEGER,
    Header INTEGER,
    Lines INTEGER,
    Footer INTEGER
);

CREATE TABLE FormsPrintingDetails (
    id INTEGER PRIMARY KEY,
    Description NVARCHAR(100),
    FieldName NVARCHAR(100),
    Segment NVARCHAR(100),
    RowPrint INTEGER,
    WidthPrint INTEGER,
    Format NVARCHAR(100),
    idFormsPrinting INTEGER,
    ColumnPrint INTEGER
);

CREATE TABLE Prod_SDA (
    CodeSmall NVARCHAR(15) PRIMARY KEY,
    Ypoloipo REAL
);
