-- The IT-Save database: the registered laptops and their periodic checks.
-- Columns as the table adapters of _IT_SaveDataSet read and write them.

CREATE TABLE [Laptops] (
    [Id] INT IDENTITY (1, 1) NOT NULL PRIMARY KEY,
    [EmployeeName] NVARCHAR (MAX) NULL,
    [EmployeeCode] NVARCHAR (MAX) NULL,
    [EmployeePhone] NVARCHAR (MAX) NULL,
    [EmployeeEmail] NVARCHAR (MAX) NULL,
    [EmployeeDepartment] NVARCHAR (MAX) NULL,
    [DateReceipt] NVARCHAR (MAX) NULL,
    [ReceiptReport] VARBINARY (MAX) NULL,
    [FirestCheckDate] NVARCHAR (MAX) NULL,
    [LastCheckDate] NVARCHAR (MAX) NULL,
    [LaptopBrand] NVARCHAR (MAX) NULL,
    [LaptopName] NVARCHAR (MAX) NULL,
    [LaptopUser] NVARCHAR (MAX) NULL,
    [LaptopSerial] NVARCHAR (MAX) NULL,
    [CPU] NVARCHAR (MAX) NULL,
    [Ram] NVARCHAR (MAX) NULL,
    [Hard] NVARCHAR (MAX) NULL,
    [CPUSerial] NVARCHAR (MAX) NULL,
    [RamSerial] NVARCHAR (MAX) NULL,
    [HardSerial] NVARCHAR (MAX) NULL,
    [VGA] NVARCHAR (MAX) NULL,
    [BackGround] NVARCHAR (MAX) NULL,
    [SendMail] NVARCHAR (MAX) NULL,
    [WWan] NVARCHAR (MAX) NULL
);

CREATE TABLE [LaptopCheck] (
    [Id] INT IDENTITY (1, 1) NOT NULL PRIMARY KEY,
    [EmployeeName] NVARCHAR (MAX) NULL,
    [EmployeeCode] NVARCHAR (MAX) NULL,
    [EmployeePhone] NVARCHAR (MAX) NULL,
    [EmployeeEmail] NVARCHAR (MAX) NULL,
    [EmployeeDepartment] NVARCHAR (MAX) NULL,
    [DateReceipt] NVARCHAR (MAX) NULL,
    [LastCheckDate] NVARCHAR (MAX) NULL,
    [LaptopBrand] NVARCHAR (MAX) NULL,
    [LaptopName] NVARCHAR (MAX) NULL,
    [LaptopUser] NVARCHAR (MAX) NULL,
    [LaptopSerial] NVARCHAR (MAX) NULL,
    [CPU] NVARCHAR (MAX) NULL,
    [Ram] NVARCHAR (MAX) NULL,
    [Hard] NVARCHAR (MAX) NULL,
    [CPUSerial] NVARCHAR (MAX) NULL,
    [RamSerial] NVARCHAR (MAX) NULL,
    [HardSerial] NVARCHAR (MAX) NULL,
    [DoneCheck] NVARCHAR (MAX) NULL,
    [VGA] NVARCHAR (MAX) NULL,
    [WWan] NVARCHAR (MAX) NULL
);
