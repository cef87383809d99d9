-- The TPHEntities database of TPHEntities (017), as TPHEntities.ssdl describes it: recipes and
-- baked goods in one table, told apart by RecipeType.
CREATE DATABASE IF NOT EXISTS TPHEntities;
USE TPHEntities;
CREATE TABLE IF NOT EXISTS Recipe (
  RecipeId int NOT NULL AUTO_INCREMENT,
  RecipeType varchar(20) NOT NULL,
  RecipeName varchar(100),
  Headnote longtext,
  TotalPercentage decimal(18,2),
  TotalFat decimal(18,2),
  TotalLiquid decimal(18,2),
  PRIMARY KEY (RecipeId)
);
