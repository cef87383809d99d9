-- The SplitEntities database of SplitEntities (016), as SplitEntities.ssdl describes it: one
-- customer's name and addresses in two tables that share its key.
CREATE DATABASE IF NOT EXISTS SplitEntities;
USE SplitEntities;
CREATE TABLE IF NOT EXISTS Customer (
  CustomerID int NOT NULL AUTO_INCREMENT,
  FirstName varchar(50),
  Surname varchar(50),
  PRIMARY KEY (CustomerID)
);
CREATE TABLE IF NOT EXISTS CustomerAddress (
  CustomerID int NOT NULL,
  HomeAddressStreet varchar(100),
  HomeAddressState varchar(100),
  HomeAddressZip varchar(100),
  HomeAddressCity varchar(100),
  BusinessAddressStreet varchar(100),
  BusinessAddressState varchar(100),
  BusinessAddressZip varchar(100),
  BusinessAddressCity varchar(100),
  PRIMARY KEY (CustomerID),
  CONSTRAINT FK_CustomerAddress_Customer FOREIGN KEY (CustomerID) REFERENCES Customer (CustomerID)
);
