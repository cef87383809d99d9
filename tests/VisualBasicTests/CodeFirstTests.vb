Imports System.Data.Entity
Imports System.Data.Entity.Validation
Imports CodeFirstDataAccess
Imports CodeFirstModel

Public Class CodeFirstTests
    <Fact>
    Sub CFAnnotationsRecreatesItsDatabaseWithOneAmountAndNoPercentage()
        ' Running the program twice shows it rebuilds its database on each run: after the second
        ' run there is still exactly one amount row, not two.
        For runNumber = 1 To 2
            Programs.Run("005_CFAnnotations/src", "CFAnnotations.VB.exe")
            ' Rows joins the columns with "|", and a null Unit becomes an empty field, so the
            ' trailing "|" means the unit was left empty.
            Assert.Equal({"some ingredient|5|"}, Programs.Rows("CFAnnotations", "SELECT Name, Amount, Unit FROM IngredientAmounts"))
            Assert.Equal({"0"}, Programs.Rows("CFAnnotations", "SELECT COUNT(*) FROM BakersPercentages"))
        Next
    End Sub

    <Fact>
    Sub RecipeContextReadsBackWholeRecipesThatCodeFirstConsoleLeft()
        Programs.Run("008_CodeFirstConsole/src", "CodeFirstConsole.exe")
        ' CreateDatabaseIfNotExists keeps the database the console program just filled, so its
        ' rows are read back instead of being dropped.
        Database.SetInitializer(New CreateDatabaseIfNotExists(Of RecipeContext)())
        Using context As New RecipeContext()
            ' ToList runs the query first, so the string joining happens in memory. Ordering by
            ' RecipeID puts the seeded recipe before the one the program added.
            Assert.Equal({"Seeded Recipe|My second recipe", "My Recipe|My first recipe"},
                         context.Recipes.OrderBy(Function(r) r.RecipeID).ToList().Select(Function(r) r.RecipeName & "|" & r.Headnote))
        End Using
    End Sub

    <Fact>
    Sub RecipeNameIsRequiredAndAtMostFiftyCharacters()
        Database.SetInitializer(New CreateDatabaseIfNotExists(Of RecipeContext)())
        ' Each count opens its own context, so it reads the table and not entities another context
        ' is tracking.
        Dim count = Function()
                        Using context As New RecipeContext()
                            Return context.Recipes.Count()
                        End Using
                    End Function
        Dim before = count()
        ' Nothing breaks the required rule, and 51 characters is one over the 50-character limit.
        For Each invalid In {Nothing, New String("n"c, 51)}
            Using context As New RecipeContext()
                context.Recipes.Add(New Recipe With {.RecipeName = invalid})
                ' Validation throws before any row is written, which the unchanged count below
                ' confirms.
                Assert.Throws(Of DbEntityValidationException)(Sub() context.SaveChanges())
            End Using
        Next
        Assert.Equal(before, count())
        Using context As New RecipeContext()
            ' Exactly 50 characters is the boundary that must still save.
            context.Recipes.Add(New Recipe With {.RecipeName = New String("n"c, 50)})
            context.SaveChanges()
        End Using
        Assert.Equal(before + 1, count())
    End Sub
End Class
