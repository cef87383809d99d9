/*
 * Builds one recipe graph touching each association of the SayHello model, saves it in one call,
 * and checks that a new context can walk all of it back.
 */
using System;
using System.Linq;
using SayHello;
using Xunit;

namespace CSharpTests
{
    public class SayHelloModelTests
    {
        [Fact]
        public void RecipeGraphRoundTripsThroughEveryAssociation()
        {
            // The Guid keeps the title unique across runs for the Single lookup.
            string title = "Bread " + Guid.NewGuid();
            using (var context = new FluentEFChapter01Entities())
            {
                var cup = new Unit { Name = "cup" };
                var flour = new Ingredient { Name = "flour" };
                // One cup object serves both as this weight's unit and as the line's minimum unit.
                flour.WeightByUnits.Add(new WeightByUnit { Unit = cup, Weight = "120 g" });
                var recipe = new Recipe
                {
                    Title = title,
                    RecipeCategory = new RecipeCategory { Description = "Breads" },
                    RecipeType = new RecipeType { Description = "Yeast" },
                };
                recipe.RecipeSteps.Add(new RecipeStep { StepNumber = 1, Text = "Knead" });
                recipe.RecipeIngredients.Add(new RecipeIngredient
                {
                    Ingredient = flour, MinimumAmount = "3", MinimumUnit = cup, MaximumAmount = "300", MaximumUnit = new Unit { Name = "gram" },
                });
                recipe.Pans.Add(new Pan { Description = "Loaf pan" });
                // Adding the recipe pulls every connected new object into the context, so one
                // SaveChanges inserts the whole graph.
                context.Recipes.AddObject(recipe);
                context.SaveChanges();
            }
            using (var context = new FluentEFChapter01Entities())
            {
                Recipe recipe = context.Recipes.Single(r => r.Title == title);
                Assert.Equal("Breads|Yeast|Knead|Loaf pan", string.Join("|", recipe.RecipeCategory.Description,
                    recipe.RecipeType.Description, recipe.RecipeSteps.Single().Text, recipe.Pans.Single().Description));
                RecipeIngredient line = recipe.RecipeIngredients.Single();
                WeightByUnit weight = line.Ingredient.WeightByUnits.Single();
                Assert.Equal("flour|3 cup|300 gram|120 g per cup", string.Join("|", line.Ingredient.Name, line.MinimumAmount + " " + line.MinimumUnit.Name,
                    line.MaximumAmount + " " + line.MaximumUnit.Name, weight.Weight + " per " + weight.Unit.Name));
                // The context gives each key one object, so the line's Recipe is the very recipe
                // loaded above.
                Assert.Same(recipe, line.Recipe);
                // Going from the minimum unit back through RecipeIngredients1 must reach this line
                // and no other.
                Assert.Same(line, line.MinimumUnit.RecipeIngredients1.Single());
            }
        }
    }
}
