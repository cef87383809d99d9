' Entity Framework context exposing recipes, whose model uses the Recipe column configuration.
Imports CodeFirstModel
Imports System.Data.Entity

Namespace CodeFirstDataAccess
Public Class RecipeContext
    Inherits DbContext

    Public Property Recipes As DbSet(Of Recipe)

    Protected Overrides Sub OnModelCreating(modelBuilder As DbModelBuilder)
        MyBase.OnModelCreating(modelBuilder)
        modelBuilder.Configurations.Add(New RecipeConfiguration())
        ' RecipeStep gets no table or mapping in this model.
        modelBuilder.Ignore(Of RecipeStep)()
    End Sub

End Class
End Namespace
