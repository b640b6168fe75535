-- The panel's tables, with the columns that the forms' SQL names. Flags hold the text 'True' or 'False'.
CREATE TABLE [tblDealer] ([Dealer] VARCHAR(100), [ContactName] VARCHAR(100), [UserID] VARCHAR(50), [Password] VARCHAR(50), [Active] VARCHAR(5));
CREATE TABLE [tblKey] ([KeyID] INT AUTO_INCREMENT PRIMARY KEY, [Reg] VARCHAR(5), [SerialKey] VARCHAR(50), [Product] VARCHAR(50), [Date] DATETIME, [Active] VARCHAR(5), [ClientID] VARCHAR(50), [Dealer] VARCHAR(100));
CREATE TABLE [tblRegister] ([CustomerID] VARCHAR(50), [SerialKey] VARCHAR(50), [Product] VARCHAR(50), [Date] DATETIME, [Dealer] VARCHAR(100));
