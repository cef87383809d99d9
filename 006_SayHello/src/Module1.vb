''' <summary>
''' Prints each recipe's title and headnote from the entity context to the console, then waits for
''' Enter before the context is disposed.
''' </summary>
Module Module1

    <STAThread()>
    Sub Main()
        TestModel()
    End Sub

    Private Sub TestModel()
        Using context As New FluentEFChapter01Entities()
            ' Retrieve the set of recipes
            For Each recipe In context.Recipes
                Console.WriteLine(recipe.Title)
                Console.WriteLine(recipe.Headnote)
            Next
            Console.WriteLine("Press enter...")
            ' The console waits for Enter here; the context stays open until this returns.
            Console.ReadLine()
        End Using
    End Sub
End Module
