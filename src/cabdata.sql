-- The cab firm's database: the tables and columns of cabdataDataSet that the program uses,
-- and the one CompanyInfo row that is the invoice header.
CREATE TABLE CompanyInfo (
    CompanyName VARCHAR(150) NOT NULL PRIMARY KEY,
    Address VARCHAR(255),
    Phone VARCHAR(50),
    Fax VARCHAR(50),
    Email VARCHAR(50),
    Web VARCHAR(100),
    username VARCHAR(50),
    password VARCHAR(50),
    BankDetails VARCHAR(255),
    PaymentTerms VARCHAR(255)
);

CREATE TABLE Customers (
    CustomerID VARCHAR(20) NOT NULL PRIMARY KEY,
    Gen_Notes INT,
    CompanyName VARCHAR(50),
    s_Generation INT,
    ContactTitle VARCHAR(50),
    s_GUID GUID,
    ContactFirstName VARCHAR(30),
    s_Lineage BLOB,
    ContactLastName VARCHAR(50),
    CompanyOrDepartment VARCHAR(50),
    BillingAddress VARCHAR(255),
    BillingAddress2 VARCHAR(50),
    City VARCHAR(50),
    County VARCHAR(20),
    PostalCode VARCHAR(20),
    Country VARCHAR(50),
    PhoneNumber VARCHAR(30),
    Extension VARCHAR(30),
    FaxNumber VARCHAR(30),
    EmailAddress VARCHAR(255),
    Notes TEXT,
    Discount DOUBLE,
    EmployeeID VARCHAR(20),
    CcCharges DOUBLE
);

CREATE TABLE Employees (
    s_Generation INT,
    s_GUID GUID,
    s_Lineage BLOB,
    EmployeeID VARCHAR(20) NOT NULL PRIMARY KEY,
    FirstName VARCHAR(50),
    MiddleName VARCHAR(30),
    LastName VARCHAR(50),
    Title VARCHAR(50),
    Contact VARCHAR(30),
    Address VARCHAR(255),
    DriverPaid DECIMAL
);

CREATE TABLE Job (
    s_Generation INT,
    CustomerID VARCHAR(20) REFERENCES Customers (CustomerID),
    s_GUID GUID,
    EmployeeID VARCHAR(20) REFERENCES Employees (EmployeeID),
    OrderDate DATETIME,
    s_Lineage BLOB,
    PurchaseOrderNumber INT,
    onDate DATETIME,
    Charge DECIMAL,
    SalesTaxRate DECIMAL,
    PickUpStreet VARCHAR(50),
    PickUpTown VARCHAR(30),
    PickUpPostCode VARCHAR(9),
    Pickup VARCHAR(150),
    SetDownStreet VARCHAR(50),
    SetDownTown VARCHAR(30),
    SetDownPostCode VARCHAR(9),
    setdown VARCHAR(150),
    Notes TEXT,
    [Customer Name] VARCHAR(50),
    InvoiceNumber INTEGER PRIMARY KEY AUTOINCREMENT,
    DriverPaid DECIMAL,
    PayRate DECIMAL,
    TotalFare DECIMAL,
    ccCharges DECIMAL,
    Discount DECIMAL,
    Time VARCHAR(255),
    OrderId SMALLINT
);

-- A customer or an employee that a job names can't be deleted.
CREATE TRIGGER CustomersWithJobs BEFORE DELETE ON Customers
WHEN EXISTS (SELECT 1 FROM Job WHERE CustomerID = OLD.CustomerID)
BEGIN
    SELECT RAISE(ABORT, 'The record cannot be deleted because table Job includes related records.');
END;

CREATE TRIGGER EmployeesWithJobs BEFORE DELETE ON Employees
WHEN EXISTS (SELECT 1 FROM Job WHERE EmployeeID = OLD.EmployeeID)
BEGIN
    SELECT RAISE(ABORT, 'The record cannot be deleted because table Job includes related records.');
END;

INSERT INTO CompanyInfo (CompanyName) VALUES ('TalviTix');
