Namespace Global.CodeFirstModel
''' <summary>
''' Carries only data, with no logic and no validation of its values.
''' </summary>
Public Class Recipe
    Public Property RecipeID As Integer
    Public Property RecipeName As String
    Public Property Headnote As String
End Class
End Namespace
