Imports SayHello

Public Class SayHelloTests
    <Fact>
    Sub SayHelloListsEveryRecipeThenWaitsForEnter()
        ' GUID suffixes make each run's titles unique, so the output checks cannot match rows left
        ' by earlier runs.
        Dim titles = {"Soda bread " & Guid.NewGuid().ToString(), "Scones " & Guid.NewGuid().ToString()}
        Using context As New FluentEFChapter01Entities()
            For Each title In titles
                context.Recipes.AddObject(New Recipe With {.Title = title, .Headnote = "About " & title})
            Next
            context.SaveChanges()
        End Using
        ' The linefeed answers the program's wait for Enter, so it can exit and Run can read its
        ' whole output.
        Dim output = Programs.Run("006_SayHello/src", "SayHello.exe", vbLf)
        For Each title In titles
            ' Each recipe must appear as its title line directly followed by its headnote line.
            Assert.Contains(title & vbLf & "About " & title & vbLf, output)
        Next
        ' The prompt must be the last thing printed, after every recipe.
        Assert.EndsWith("Press enter..." & vbLf, output)
    End Sub

    <Fact>
    Sub RecipeGraphRoundTripsThroughEveryAssociation()
        Dim title = "Bread " & Guid.NewGuid().ToString()
        Using context As New FluentEFChapter01Entities()
            Dim cup As New Unit With {.Name = "cup"}
            Dim flour As New Ingredient With {.Name = "flour"}
            ' The same cup instance is used here and again as MinimumUnit below, so the saved
            ' graph shares one Unit row.
            flour.WeightByUnits.Add(New WeightByUnit With {.Unit = cup, .Weight = "120 g"})
            Dim recipe As New Recipe With {
                .Title = title,
                .RecipeCategory = New RecipeCategory With {.Description = "Breads"},
                .RecipeType = New RecipeType With {.Description = "Yeast"}}
            recipe.RecipeSteps.Add(New RecipeStep With {.StepNumber = 1, .Text = "Knead"})
            recipe.RecipeIngredients.Add(New RecipeIngredient With {
                .Ingredient = flour, .MinimumAmount = "3", .MinimumUnit = cup, .MaximumAmount = "300", .MaximumUnit = New Unit With {.Name = "gram"}})
            recipe.Pans.Add(New Pan With {.Description = "Loaf pan"})
            ' Adding only the root recipe is enough, because saving inserts every new entity
            ' reachable from it.
            context.Recipes.AddObject(recipe)
            context.SaveChanges()
        End Using
        Using context As New FluentEFChapter01Entities()
            ' A new context with no Include means the navigation properties read below must load
            ' from the database when accessed.
            Dim recipe = context.Recipes.Single(Function(r) r.Title = title)
            Assert.Equal("Breads|Yeast|Knead|Loaf pan", String.Join("|", recipe.RecipeCategory.Description,
                recipe.RecipeType.Description, recipe.RecipeSteps.Single().Text, recipe.Pans.Single().Description))
            Dim line = recipe.RecipeIngredients.Single()
            Dim weight = line.Ingredient.WeightByUnits.Single()
            Assert.Equal("flour|3 cup|300 gram|120 g per cup", String.Join("|", line.Ingredient.Name, line.MinimumAmount & " " & line.MinimumUnit.Name,
                line.MaximumAmount & " " & line.MaximumUnit.Name, weight.Weight & " per " & weight.Unit.Name))
            Assert.Same(recipe, line.Recipe)
            ' Checks the association from the unit side: the cup reached through MinimumUnit lists
            ' this line, and only this line, in RecipeIngredients1.
            Assert.Same(line, line.MinimumUnit.RecipeIngredients1.Single())
        End Using
    End Sub
End Class
