-- Creates a branch's tables. Run it in the branch's database, named by its subdomain (north for north.mdb).
CREATE TABLE IF NOT EXISTS SCHOOLS (
  SCHOOL_ID INT NOT NULL PRIMARY KEY,
  NAME VARCHAR(255) NOT NULL
);

CREATE TABLE IF NOT EXISTS Invoices (
  InvoiceID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  SCHOOL_ID INT NULL,
  CANCELLED TINYINT(1) NOT NULL DEFAULT 0,
  InvoiceDate DATETIME NULL,
  counterPartVatNumber VARCHAR(50) NULL,
  counterPartName VARCHAR(40) NULL,
  PaymentType INT NULL,
  PaymentInfo VARCHAR(255) NULL,
  totalGrossAmount DOUBLE NULL,
  TotalNETAmount DOUBLE NULL,
  TotalVatAmount DOUBLE NULL,
  TotalTAXAmount DOUBLE NULL,
  InvoiceCurrency VARCHAR(255) NULL,
  Comments VARCHAR(255) NULL,
  counterPartStreet VARCHAR(50) NULL,
  myDataSeries VARCHAR(10) NULL,
  InvoiceNo VARCHAR(10) NULL,
  IssuerName VARCHAR(255) NULL,
  IssuerVatNumber VARCHAR(255) NULL,
  IssuerBranch INT NULL,
  Mark VARCHAR(50) NULL,
  MarkDate DATETIME NULL,
  CancellationMark VARCHAR(50) NULL,
  CancellationDate DATETIME NULL,
  DateUpdated DATETIME NULL,
  myDataResponse LONGTEXT NULL,
  myDataInvoiceType VARCHAR(50) NULL,
  IsPayroll TINYINT(1) NOT NULL DEFAULT 0,
  MyDataSent TINYINT(1) NOT NULL DEFAULT 0,
  Series VARCHAR(10) NULL,
  IsCreditNote TINYINT(1) NOT NULL DEFAULT 0
);
