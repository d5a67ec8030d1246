-- The tables that the six TableAdapters read and write.
CREATE TABLE [dbo].[Medicine] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Code] nchar(10) NOT NULL,
    [Name] varchar(50) NOT NULL,
    [CompanyID] int NOT NULL,
    [UnitPrice] varchar(15) NOT NULL,
    [ExpiryDate] datetime NOT NULL,
    [CategoryID] int NOT NULL,
    [Quantity] varchar(50) NOT NULL
);

CREATE TABLE [dbo].[Customer] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Number] varchar(20) NOT NULL,
    [Name] char(20) NOT NULL,
    [Gender] char(7) NOT NULL,
    [Phone] bigint NOT NULL,
    [Address] varchar(50) NOT NULL,
    [CNIC] varchar(25) NOT NULL,
    [Credit] varchar(10) NOT NULL
);

CREATE TABLE [dbo].[CashSale] (
    [ID] int NOT NULL PRIMARY KEY,
    [MedicineID] int NOT NULL,
    [EmployeeID] int NOT NULL,
    [SaleDate] datetime NOT NULL,
    [Discount] nchar(10) NOT NULL,
    [Quantity] int NOT NULL
);

CREATE TABLE [dbo].[CreditSale] (
    [ID] int NOT NULL PRIMARY KEY,
    [MedicineID] int NOT NULL,
    [CustomerID] int NOT NULL,
    [EmployeeID] int NOT NULL,
    [SaleDate] datetime NOT NULL,
    [Discount] nchar(10) NOT NULL,
    [Quantity] int NOT NULL
);

CREATE TABLE [dbo].[OrderPassDetail] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [CompanyID] int NOT NULL,
    [OrderPassID] int NOT NULL,
    [MedicineID] int NOT NULL,
    [Quantity] int NOT NULL
);

CREATE TABLE [dbo].[Return] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [MedicineID] int NOT NULL,
    [ReturnDate] datetime NOT NULL,
    [Reason] nvarchar(max) NOT NULL,
    [Quantity] int NOT NULL
);
