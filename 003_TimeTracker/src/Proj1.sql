-- Schema of the Time Tracker's database Proj1 (MariaDB, in place of the Access file Proj1.mdb).
-- Loading it again keeps the data: tables are created only where missing, procedures replaced.

CREATE TABLE IF NOT EXISTS Projects (
    PartID CHAR(36) NOT NULL PRIMARY KEY,
    PartName VARCHAR(50) NOT NULL,
    PartDescription TEXT NOT NULL,
    SequenceNumber TINYINT UNSIGNED NOT NULL,
    LastUpdateDate DATETIME NOT NULL DEFAULT CURRENT_TIMESTAMP
);

CREATE TABLE IF NOT EXISTS `Groups` (
    OrderID CHAR(36) NOT NULL PRIMARY KEY,
    OrderName VARCHAR(50) NOT NULL,
    OrderDescription TEXT NOT NULL,
    LastUpdateDate DATETIME NOT NULL DEFAULT CURRENT_TIMESTAMP
);

CREATE OR REPLACE PROCEDURE usp_SelectProjects()
    SELECT PartID, PartName, PartDescription, SequenceNumber, LastUpdateDate FROM Projects ORDER BY SequenceNumber, PartName;

CREATE OR REPLACE PROCEDURE usp_SelectProject(IN PartID_ CHAR(36))
    SELECT PartID, PartName, PartDescription, SequenceNumber, LastUpdateDate FROM Projects WHERE PartID = PartID_;

CREATE OR REPLACE PROCEDURE usp_InsertProject(IN PartID_ CHAR(36), IN PartName_ VARCHAR(50), IN PartDescription_ TEXT, IN SequenceNumber_ TINYINT UNSIGNED)
    INSERT INTO Projects (PartID, PartName, PartDescription, SequenceNumber) VALUES (PartID_, PartName_, PartDescription_, SequenceNumber_);

CREATE OR REPLACE PROCEDURE usp_UpdateProject(IN PartName_ VARCHAR(50), IN PartDescription_ TEXT, IN SequenceNumber_ TINYINT UNSIGNED, IN PartID_ CHAR(36))
    UPDATE Projects SET PartName = PartName_, PartDescription = PartDescription_, SequenceNumber = SequenceNumber_, LastUpdateDate = NOW() WHERE PartID = PartID_;

CREATE OR REPLACE PROCEDURE usp_DeleteProject(IN PartID_ CHAR(36))
    DELETE FROM Projects WHERE PartID = PartID_;

CREATE OR REPLACE PROCEDURE usp_SelectGroups()
    SELECT OrderID, OrderName, OrderDescription, LastUpdateDate FROM `Groups` ORDER BY OrderName;

CREATE OR REPLACE PROCEDURE usp_SelectGroup(IN OrderID_ CHAR(36))
    SELECT OrderID, OrderName, OrderDescription, LastUpdateDate FROM `Groups` WHERE OrderID = OrderID_;

CREATE OR REPLACE PROCEDURE usp_InsertGroup(IN OrderID_ CHAR(36), IN OrderName_ VARCHAR(50), IN OrderDescription_ TEXT)
    INSERT INTO `Groups` (OrderID, OrderName, OrderDescription) VALUES (OrderID_, OrderName_, OrderDescription_);

CREATE OR REPLACE PROCEDURE usp_UpdateGroup(IN OrderName_ VARCHAR(50), IN OrderDescription_ TEXT, IN OrderID_ CHAR(36))
    UPDATE `Groups` SET OrderName = OrderName_, OrderDescription = OrderDescription_, LastUpdateDate = NOW() WHERE OrderID = OrderID_;

CREATE OR REPLACE PROCEDURE usp_DeleteGroup(IN OrderID_ CHAR(36))
    DELETE FROM `Groups` WHERE OrderID = OrderID_;
