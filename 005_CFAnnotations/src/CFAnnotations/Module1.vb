Imports System.Data.Entity
Imports System.ComponentModel.DataAnnotations
Imports System.ComponentModel.DataAnnotations.Schema


Namespace CFAnnotations
Module Module1

    Sub Main()
        ' Each run drops and recreates the database, losing rows saved by earlier runs.
        Database.SetInitializer(New DropCreateDatabaseAlways(Of CFContext)())

        Dim ingredientAmount As New IngredientAmount
        ingredientAmount.Amount = 5
        ingredientAmount.Name = "some ingredient"

        Using db As New CFContext
            ' Percentage is left Nothing, so only the amount row is inserted.
            db.Amounts.Add(ingredientAmount)
            db.SaveChanges()
        End Using

    End Sub

End Module


    Public Class CFContext
        Inherits DbContext

        Property Amounts As DbSet(Of IngredientAmount)
    End Class

    Public Class IngredientAmount
        <Key()>
        Property AmountId As Integer

        Property Name As String
        Property Amount As Integer
        Property Unit As String

        Property Percentage As BakersPercentage

    End Class

    ''' <summary>
    ''' Id is both key and foreign key, so a percentage shares its ingredient amount's key and needs
    ''' one to exist.
    ''' </summary>
    Public Class BakersPercentage

        'one-to-one mapping from principal to dependant using foreign keys
        'Foreign keys are supported for navigation properties through referring to the property representing the foreign key.
        '  In code-based configuration, the foreign key property should be specified. 
        <ForeignKey("IngredientAmount")>
        Property Id As Integer

        Property Percentage As Integer

        Property IngredientAmount As IngredientAmount
    End Class

End Namespace
