' Maps Recipe's RecipeName property to a required column named Name, holding at most 50
' characters.
Imports CodeFirstModel
Imports System.Data.Entity.ModelConfiguration

Namespace CodeFirstDataAccess
Public Class RecipeConfiguration
    Inherits EntityTypeConfiguration(Of Recipe)

    Public Sub New()
        Me.Property(Function(t) t.RecipeName).HasMaxLength(50).IsRequired().HasColumnName("Name")
    End Sub

End Class
End Namespace
