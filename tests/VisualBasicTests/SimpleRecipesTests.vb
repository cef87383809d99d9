Imports SimpleRecipes

Public Class SimpleRecipesTests
    <Fact>
    Sub RecipeAndIngredientsRoundTripFromBothEnds()
        ' The GUID keeps the recipe name unique across runs, so Single matches only this test's
        ' row.
        Dim name = "Omelet " & Guid.NewGuid().ToString()
        Using context As New FluentEFChapter10Entities()
            Dim recipe As New Recipe With {.RecipeName = name}
            recipe.RecipeIngredients.Add(New RecipeIngredient With {.Amount = 3D, .Unit = "eggs", .Preparation = "beaten"})
            recipe.RecipeIngredients.Add(New RecipeIngredient With {.Amount = 0.5D, .Unit = "cup", .Preparation = "grated"})
            context.Recipes.AddObject(recipe)
            context.SaveChanges()
        End Using
        Using context As New FluentEFChapter10Entities()
            Dim recipe = context.Recipes.Single(Function(r) r.RecipeName = name)
            ' Ordering by IngredientId expects keys to be assigned in insertion order, which puts
            ' eggs before cup.
            Assert.Equal({"eggs beaten", "cup grated"}, recipe.RecipeIngredients.OrderBy(Function(i) i.IngredientId).Select(Function(i) i.Unit & " " & i.Preparation))
            ' Amount is nullable, so .Value also asserts that the stored amount is not null.
            Assert.Equal(0.5D, recipe.RecipeIngredients.Single(Function(i) i.Unit = "cup").Amount.Value)
        End Using
        Using context As New FluentEFChapter10Entities()
            ' Starts from the ingredient side, filtering through its Recipe navigation inside the
            ' query.
            Dim ingredient = context.RecipeIngredients.First(Function(i) i.Recipe.RecipeName = name)
            ' Loading the reference explicitly fills ingredient.Recipe from the database.
            ingredient.RecipeReference.Load()
            Assert.Equal(name, ingredient.Recipe.RecipeName)
            ' The foreign key value on the ingredient must equal the key of the recipe it loaded.
            Assert.Equal(ingredient.RecipeId, ingredient.Recipe.RecipeId)
            ' Both saved ingredients must be reachable again from the loaded recipe's collection.
            Assert.Equal(2, ingredient.Recipe.RecipeIngredients.Count)
        End Using
    End Sub
End Class
