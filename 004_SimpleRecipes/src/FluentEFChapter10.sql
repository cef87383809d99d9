-- The FluentEFChapter10 database of SimpleRecipes (004, 012, 015), as FluentEFChapter10.ssdl describes it.
CREATE DATABASE IF NOT EXISTS FluentEFChapter10;
USE FluentEFChapter10;
CREATE TABLE IF NOT EXISTS Recipe (
  RecipeId int NOT NULL AUTO_INCREMENT,
  RecipeName varchar(100),
  Headnote longtext,
  PRIMARY KEY (RecipeId)
);
CREATE TABLE IF NOT EXISTS RecipeIngredient (
  IngredientId int NOT NULL AUTO_INCREMENT,
  RecipeId int NOT NULL,
  Preparation varchar(100),
  Amount decimal(18,2),
  Unit varchar(50),
  PRIMARY KEY (IngredientId),
  CONSTRAINT FK_RecipeIngredient_Recipe FOREIGN KEY (RecipeId) REFERENCES Recipe (RecipeId)
);
