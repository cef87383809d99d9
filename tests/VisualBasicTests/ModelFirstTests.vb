Imports ModelFirst

Public Class ModelFirstTests
    <Fact>
    Sub RecipeIngredientAndStepRoundTripThroughTheirAssociations()
        ' The GUID suffix keeps the name unique, so Single finds this run's recipe even when rows
        ' from earlier runs remain.
        Dim name = "Porridge " & Guid.NewGuid().ToString()
        Using context As New ModelFirstRecipesContainer()
            Dim recipe As New Recipe With {.RecipeName = name}
            recipe.RecipeIngredients.Add(New RecipeIngredient With {.Amount = 1.5D, .Unit = "cups", .Preparation = "rolled"})
            recipe.RecipeSteps.Add(New RecipeStep With {.StepNumber = 1, .Text = "Simmer"})
            context.Recipes.AddObject(recipe)
            ' Every recipe numbers its steps from 1.
            Dim other As New Recipe With {.RecipeName = "Toast"}
            ' A second recipe also uses step 1, so saving both checks that step numbers only need
            ' to be unique within one recipe.
            other.RecipeSteps.Add(New RecipeStep With {.StepNumber = 1, .Text = "Toast"})
            context.Recipes.AddObject(other)
            context.SaveChanges()
        End Using
        ' A fresh context makes the reads below come from the database rather than from the first
        ' context's cache.
        Using context As New ModelFirstRecipesContainer()
            Dim recipe = context.Recipes.Single(Function(r) r.RecipeName = name)
            ' Single also asserts that exactly one ingredient and one step were stored for the
            ' recipe.
            Dim ingredient = recipe.RecipeIngredients.Single()
            Dim firstStep = recipe.RecipeSteps.Single()
            Assert.Equal("rolled|Simmer", ingredient.Preparation & "|" & firstStep.Text)
            Assert.Equal("cups", ingredient.Unit)
            ' Assert.Same checks that each child's navigation property returns the recipe instance
            ' this context already holds.
            Assert.Same(recipe, ingredient.Recipe)
            Assert.Same(recipe, firstStep.Recipe)
        End Using
    End Sub
End Class
