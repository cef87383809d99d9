''' <summary>
''' Holds one recipe step's number and text, with a recipe ID and an overridable Recipe reference.
''' </summary>
Public Class RecipeStep
    Public Property RecipeID As Integer
    Public Property StepNumber As Integer
    Public Property Text As String
    Public Overridable Property Recipe As Recipe
End Class
