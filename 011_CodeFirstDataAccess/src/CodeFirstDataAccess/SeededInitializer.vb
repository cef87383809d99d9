' Initializer that drops and recreates the database each time the context initializes, then adds
' one sample recipe.
Imports System.Data.Entity
Imports CodeFirstModel

Namespace CodeFirstDataAccess
Public Class SeededInitializer
    Inherits DropCreateDatabaseAlways(Of RecipeContext)

    Protected Overrides Sub Seed(context As RecipeContext)
        Dim recipe As New Recipe()
        recipe.RecipeName = "Seeded Recipe"
        recipe.Headnote = "My second recipe"
        ' Only tracked here; the base initializer saves changes after Seed returns.
        context.Recipes.Add(recipe)
        MyBase.Seed(context)
    End Sub
End Class

End Namespace
