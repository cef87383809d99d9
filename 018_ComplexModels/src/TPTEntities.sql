-- The TPTEntities database of TPTEntities (018), as TPTEntities.ssdl describes it: a baked good
-- keeps its own columns in its own table, keyed as the ingredient it is.
CREATE DATABASE IF NOT EXISTS TPTEntities;
USE TPTEntities;
CREATE TABLE IF NOT EXISTS TPTRecipe (
  RecipeID int NOT NULL AUTO_INCREMENT,
  RecipeName varchar(100),
  Headnote longtext,
  PRIMARY KEY (RecipeID)
);
CREATE TABLE IF NOT EXISTS TPTIngredient (
  RecipeID int NOT NULL,
  IngredientID int NOT NULL,
  Amount int,
  Unit int,
  Preparation varchar(100),
  PRIMARY KEY (RecipeID, IngredientID),
  CONSTRAINT FK_TPTIngredient_TPTRecipe FOREIGN KEY (RecipeID) REFERENCES TPTRecipe (RecipeID)
);
CREATE TABLE IF NOT EXISTS TPTBakedGood (
  RecipeID int NOT NULL,
  IngredientID int NOT NULL,
  BakersPercentage decimal(18,2),
  FatPercentage decimal(18,2),
  LiquidPercentage decimal(18,2),
  PRIMARY KEY (RecipeID, IngredientID),
  CONSTRAINT FK_TPTBakedGood_TPTIngredient FOREIGN KEY (RecipeID, IngredientID) REFERENCES TPTIngredient (RecipeID, IngredientID)
);
