-- The FluentEFChapter01 database of SayHello (006, 007, 014), as FluentEFChapter01.ssdl describes it.
CREATE DATABASE IF NOT EXISTS FluentEFChapter01;
USE FluentEFChapter01;
CREATE TABLE IF NOT EXISTS Ingredient (
  IngredientID int NOT NULL AUTO_INCREMENT,
  Name varchar(100),
  Description longtext,
  PRIMARY KEY (IngredientID)
);
CREATE TABLE IF NOT EXISTS Pan (
  PanID int NOT NULL AUTO_INCREMENT,
  Description varchar(100),
  Volume varchar(50),
  PRIMARY KEY (PanID)
);
CREATE TABLE IF NOT EXISTS RecipeCategory (
  CategoryID int NOT NULL AUTO_INCREMENT,
  Description varchar(100),
  PRIMARY KEY (CategoryID)
);
CREATE TABLE IF NOT EXISTS RecipeType (
  TypeID int NOT NULL AUTO_INCREMENT,
  Description varchar(100),
  PRIMARY KEY (TypeID)
);
CREATE TABLE IF NOT EXISTS Unit (
  UnitID int NOT NULL AUTO_INCREMENT,
  Name varchar(50),
  Description varchar(100),
  PRIMARY KEY (UnitID)
);
CREATE TABLE IF NOT EXISTS WeightByUnit (
  IngredientID int NOT NULL,
  UnitID int NOT NULL,
  Weight varchar(50),
  PRIMARY KEY (IngredientID, UnitID),
  CONSTRAINT FK_WeightByUnit_Ingredient FOREIGN KEY (IngredientID) REFERENCES Ingredient (IngredientID),
  CONSTRAINT FK_WeightByUnit_Unit FOREIGN KEY (UnitID) REFERENCES Unit (UnitID)
);
CREATE TABLE IF NOT EXISTS Recipe (
  RecipeID int NOT NULL AUTO_INCREMENT,
  Title varchar(200),
  Source varchar(200),
  Headnote longtext,
  TypeID int,
  CategoryID int,
  PRIMARY KEY (RecipeID),
  CONSTRAINT FK_Recipe_RecipeCategory FOREIGN KEY (CategoryID) REFERENCES RecipeCategory (CategoryID),
  CONSTRAINT FK_Recipe_RecipeType FOREIGN KEY (TypeID) REFERENCES RecipeType (TypeID)
);
CREATE TABLE IF NOT EXISTS RecipeIngredient (
  RecipeID int NOT NULL,
  IngredientID int NOT NULL,
  MinimumAmount varchar(50),
  MinimumUnitID int,
  MaximumAmount varchar(50),
  MaximumUnitId int,
  BakersPercentage varchar(50),
  Preparation varchar(100),
  PRIMARY KEY (RecipeID, IngredientID),
  CONSTRAINT FK_RecipeIngredient_Ingredient FOREIGN KEY (IngredientID) REFERENCES Ingredient (IngredientID),
  CONSTRAINT FK_RecipeIngredient_Recipe FOREIGN KEY (RecipeID) REFERENCES Recipe (RecipeID),
  CONSTRAINT FK_RecipeIngredient_Unit FOREIGN KEY (MaximumUnitId) REFERENCES Unit (UnitID),
  CONSTRAINT FK_RecipeIngredient_Unit1 FOREIGN KEY (MinimumUnitID) REFERENCES Unit (UnitID)
);
CREATE TABLE IF NOT EXISTS RecipeStep (
  RecipeID int NOT NULL,
  StepNumber int NOT NULL,
  Text longtext,
  PRIMARY KEY (RecipeID, StepNumber),
  CONSTRAINT FK_RecipeStep_Recipe FOREIGN KEY (RecipeID) REFERENCES Recipe (RecipeID)
);
CREATE TABLE IF NOT EXISTS RecipePan (
  RecipeID int NOT NULL,
  PanID int NOT NULL,
  PRIMARY KEY (RecipeID, PanID),
  CONSTRAINT FK_RecipePan_Recipe FOREIGN KEY (RecipeID) REFERENCES Recipe (RecipeID),
  CONSTRAINT FK_RecipePan_Pan FOREIGN KEY (PanID) REFERENCES Pan (PanID)
);
