-- Stand-in for QuickBooks (a host program): the Customer table that the program's ODBC queries
-- read (Form1.vb query1 to query10), in a SQLite file that the ODBC data source "QuickBooks Data"
-- opens through unixODBC and the SQLite ODBC driver. The start script and the tests make it.
CREATE TABLE Customer (
  TimeModified DATETIME,
  EditSequence VARCHAR(16),
  Name VARCHAR(41),
  IsActive BIT,
  CustomerTypeRefFullName VARCHAR(159),
  JobDesc VARCHAR(99),
  SalesRepRefFullName VARCHAR(5),
  Balance DECIMAL(15,2),
  TotalBalance DECIMAL(15,2),
  AccountNumber VARCHAR(99),
  CreditLimit DECIMAL(15,2),
  JobStatus VARCHAR(20),
  JobStartDate DATE,
  JobEndDate DATE,
  JobTypeRefFullName VARCHAR(159),
  CustomFieldGraceDays VARCHAR(30),
  CustomFieldMonthlyDueDay VARCHAR(30),
  CustomFieldUNIT VARCHAR(30)
);
