-- The ComplexTypes database of ComplexTypesEntities (003), as ComplexTypes.ssdl describes it.
CREATE DATABASE IF NOT EXISTS ComplexTypes;
USE ComplexTypes;
CREATE TABLE IF NOT EXISTS Customer (
  CustomerId int NOT NULL AUTO_INCREMENT,
  FirstName varchar(50),
  Surname varchar(50),
  HomeAddressStreet varchar(100),
  HomeAddressCity varchar(50),
  HomeAddressState varchar(50),
  HomeAddressZip varchar(20),
  BusinessAddressStreet varchar(100),
  BusinessAddressCity varchar(50),
  BusinessAddressState varchar(50),
  BusinessAddressZip varchar(20),
  PRIMARY KEY (CustomerId)
);
CREATE TABLE IF NOT EXISTS Supplier (
  SupplierID int NOT NULL AUTO_INCREMENT,
  CompanyName varchar(100),
  ContactFirstName varchar(50),
  ContactSurname varchar(50),
  AddressStreet varchar(100),
  AddressCity varchar(50),
  AddressState varchar(50),
  AddressZip varchar(20),
  PRIMARY KEY (SupplierID)
);
