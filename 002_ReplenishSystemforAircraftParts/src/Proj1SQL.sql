-- Schema of the Replenish System's database Proj1SQL (MariaDB, in place of the SQL Server database).
-- Loading it again keeps the data: tables are created only where missing, procedures replaced.
-- Projects holds the parts, Groups the orders.

CREATE TABLE IF NOT EXISTS Projects (
    PartID CHAR(36) NOT NULL PRIMARY KEY,
    PartName VARCHAR(50) NOT NULL,
    PartCode VARCHAR(50) NOT NULL,
    PartDescription TEXT NOT NULL,
    SequenceNumber TINYINT UNSIGNED NOT NULL,
    LastUpdateDate DATETIME NOT NULL DEFAULT CURRENT_TIMESTAMP
);

CREATE TABLE IF NOT EXISTS `Groups` (
    OrderID CHAR(36) NOT NULL PRIMARY KEY,
    OrderName VARCHAR(50) NOT NULL,
    OrderDescription TEXT NOT NULL,
    QuantityUnits INT NOT NULL,
    UnitPrice DECIMAL(19, 4) NOT NULL,
    LastUpdateDate DATETIME NOT NULL DEFAULT CURRENT_TIMESTAMP
);

CREATE TABLE IF NOT EXISTS Users (
    UserID CHAR(36) NOT NULL PRIMARY KEY,
    Login VARCHAR(50) NOT NULL,
    Password VARCHAR(64) NOT NULL,
    FirstName VARCHAR(50) NOT NULL,
    LastName VARCHAR(50) NOT NULL,
    LastUpdateDate DATETIME NOT NULL DEFAULT CURRENT_TIMESTAMP
);

-- Passwords are kept as salted hashes (see Login.HashPassword); a table made before gets the wider column.
ALTER TABLE Users MODIFY Password VARCHAR(64) NOT NULL;

CREATE OR REPLACE PROCEDURE usp_SelectProjects()
    SELECT PartID, PartName, PartCode, SequenceNumber, LastUpdateDate FROM Projects ORDER BY SequenceNumber, PartName;

CREATE OR REPLACE PROCEDURE usp_SelectProject(IN PartID_ CHAR(36))
    SELECT PartID, PartName, PartCode, PartDescription, SequenceNumber, LastUpdateDate FROM Projects WHERE PartID = PartID_;

CREATE OR REPLACE PROCEDURE usp_InsertProject(IN PartID_ CHAR(36), IN PartName_ VARCHAR(50), IN PartCode_ VARCHAR(50), IN PartDescription_ TEXT, IN SequenceNumber_ TINYINT UNSIGNED)
    INSERT INTO Projects (PartID, PartName, PartCode, PartDescription, SequenceNumber) VALUES (PartID_, PartName_, PartCode_, PartDescription_, SequenceNumber_);

CREATE OR REPLACE PROCEDURE usp_UpdateProject(IN PartName_ VARCHAR(50), IN PartCode_ VARCHAR(50), IN PartDescription_ TEXT, IN SequenceNumber_ TINYINT UNSIGNED, IN PartID_ CHAR(36))
    UPDATE Projects SET PartName = PartName_, PartCode = PartCode_, PartDescription = PartDescription_, SequenceNumber = SequenceNumber_, LastUpdateDate = NOW() WHERE PartID = PartID_;

CREATE OR REPLACE PROCEDURE usp_DeleteProject(IN PartID_ CHAR(36))
    DELETE FROM Projects WHERE PartID = PartID_;

CREATE OR REPLACE PROCEDURE usp_SelectGroups()
    SELECT OrderID, OrderName, OrderDescription, LastUpdateDate FROM `Groups` ORDER BY OrderName;

CREATE OR REPLACE PROCEDURE usp_SelectGroup(IN OrderID_ CHAR(36))
    SELECT OrderID, OrderName, OrderDescription, QuantityUnits, UnitPrice, LastUpdateDate FROM `Groups` WHERE OrderID = OrderID_;

CREATE OR REPLACE PROCEDURE usp_InsertGroup(IN OrderID_ CHAR(36), IN OrderName_ VARCHAR(50), IN OrderDescription_ TEXT, IN QuantityUnits_ INT, IN UnitPrice_ DECIMAL(19, 4))
    INSERT INTO `Groups` (OrderID, OrderName, OrderDescription, QuantityUnits, UnitPrice) VALUES (OrderID_, OrderName_, OrderDescription_, QuantityUnits_, UnitPrice_);

CREATE OR REPLACE PROCEDURE usp_UpdateGroup(IN OrderName_ VARCHAR(50), IN OrderDescription_ TEXT, IN QuantityUnits_ INT, IN UnitPrice_ DECIMAL(19, 4), IN OrderID_ CHAR(36))
    UPDATE `Groups` SET OrderName = OrderName_, OrderDescription = OrderDescription_, QuantityUnits = QuantityUnits_, UnitPrice = UnitPrice_, LastUpdateDate = NOW() WHERE OrderID = OrderID_;

CREATE OR REPLACE PROCEDURE usp_DeleteGroup(IN OrderID_ CHAR(36))
    DELETE FROM `Groups` WHERE OrderID = OrderID_;

CREATE OR REPLACE PROCEDURE usp_SelectUsers()
    SELECT UserID, Login, FirstName, LastName, LastUpdateDate FROM Users ORDER BY Login;

CREATE OR REPLACE PROCEDURE usp_SelectUser(IN UserID_ CHAR(36))
    SELECT UserID, Login, FirstName, LastName, LastUpdateDate FROM Users WHERE UserID = UserID_;

CREATE OR REPLACE PROCEDURE usp_InsertUser(IN UserID_ CHAR(36), IN Login_ VARCHAR(50), IN Password_ VARCHAR(64), IN FirstName_ VARCHAR(50), IN LastName_ VARCHAR(50))
    INSERT INTO Users (UserID, Login, Password, FirstName, LastName) VALUES (UserID_, Login_, Password_, FirstName_, LastName_);

-- An empty password keeps the stored one, since the Users screen does not read it back.
CREATE OR REPLACE PROCEDURE usp_UpdateUser(IN Login_ VARCHAR(50), IN Password_ VARCHAR(64), IN FirstName_ VARCHAR(50), IN LastName_ VARCHAR(50), IN UserID_ CHAR(36))
    UPDATE Users SET Login = Login_, Password = IF(Password_ = '', Password, Password_), FirstName = FirstName_, LastName = LastName_, LastUpdateDate = NOW() WHERE UserID = UserID_;

CREATE OR REPLACE PROCEDURE usp_DeleteUsers(IN UserID_ CHAR(36))
    DELETE FROM Users WHERE UserID = UserID_;
