CREATE TABLE users (
    Username NCHAR(50) NOT NULL PRIMARY KEY,
    Password NCHAR(50)
);

CREATE TABLE OrderInfo (
    OrderNo NCHAR(20) NOT NULL PRIMARY KEY,
    OrderDate NCHAR(30),
    OrderStatus NCHAR(30),
    CustomerNo NCHAR(20),
    CustomerName NCHAR(100),
    SubTotal INT,
    TaxPerecentage FLOAT,
    TaxAmount INT,
    TotalAmount INT
);

CREATE TABLE Stock (
    StockID NCHAR(20) NOT NULL PRIMARY KEY,
    ProductCode NCHAR(20),
    ProductName VARCHAR(100),
    Category VARCHAR(100),
    Weight NCHAR(30),
    Stockdate NCHAR(30),
    Cartons INT,
    Packets INT,
    TotalPackets INT
);
