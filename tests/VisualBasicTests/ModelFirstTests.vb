Imports ModelFirst

Public Class ModelFirstTests
    <Fact>
    Sub RecipeIngredientAndStepRoundTripThroughTheirAssociations()
        Dim name = "Porridge " & Guid.NewGuid().ToString()
        Using context As New ModelFirstRecipesContainer()
            Dim recipe As New Recipe With {.RecipeName = name}
            recipe.RecipeIngredients.Add(New RecipeIngredient With {.Amount = 1.5D, .Unit = 2D, .Preparation = "rolled"})
            recipe.RecipeSteps.Add(New RecipeStep With {.StepNumber = If(context.RecipeSteps.Max(Function(s) CType(s.StepNumber, Integer?)), 0) + 1, .Text = "Simmer"})
            context.Recipes.AddObject(recipe)
            context.SaveChanges()
        End Using
        Using context As New ModelFirstRecipesContainer()
            Dim recipe = context.Recipes.Single(Function(r) r.RecipeName = name)
            Dim ingredient = recipe.RecipeIngredients.Single()
            Dim firstStep = recipe.RecipeSteps.Single()
            Assert.Equal("rolled|Simmer", ingredient.Preparation & "|" & firstStep.Text)
            Assert.Equal(2D, ingredient.Unit.Value)
            Assert.Same(recipe, ingredient.Recipe)
            Assert.Same(recipe, firstStep.Recipe)
        End Using
    End Sub
End Class
