-- The ModelFirstRecipesVB database of the Visual Basic ModelFirstRecipesContainer (009), as ModelFirstRecipesVB.ssdl describes it.
CREATE DATABASE IF NOT EXISTS ModelFirstRecipesVB;
USE ModelFirstRecipesVB;
CREATE TABLE IF NOT EXISTS Recipes (
  RecipeId int NOT NULL AUTO_INCREMENT,
  RecipeName varchar(100),
  Headnote longtext,
  PRIMARY KEY (RecipeId)
);
CREATE TABLE IF NOT EXISTS RecipeIngredients (
  IngredientId int NOT NULL AUTO_INCREMENT,
  RecipeID int NOT NULL,
  Preparation varchar(100),
  Amount decimal(18,2),
  Unit varchar(50),
  PRIMARY KEY (IngredientId),
  CONSTRAINT RecipeRecipeIngredient FOREIGN KEY (RecipeID) REFERENCES Recipes (RecipeId)
);
CREATE TABLE IF NOT EXISTS RecipeSteps (
  StepNumber int NOT NULL,
  RecipeID int NOT NULL,
  Text longtext,
  PRIMARY KEY (RecipeID, StepNumber),
  CONSTRAINT RecipeRecipeStep FOREIGN KEY (RecipeID) REFERENCES Recipes (RecipeId)
);
