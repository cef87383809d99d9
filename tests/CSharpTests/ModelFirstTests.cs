/*
 * Saves a model-first recipe with one ingredient and one step, then reads all three back through a
 * new context and checks each value.
 */
using System.Linq;
using ModelFirst;
using Xunit;

namespace CSharpTests
{
    public class ModelFirstTests
    {
        [Fact]
        public void RecipeIngredientAndStepRoundTrip()
        {
            int recipeId;
            using (var context = new ModelFirstRecipesContainer())
            {
                var recipe = new Recipe { RecipeName = "Porridge", Headnote = "Oats" };
                // A second recipe with its own step 1 makes the RecipeID lookups below prove they
                // pick this recipe's rows, not just any step numbered 1.
                var other = new Recipe { RecipeName = "Toast" };
                context.Recipes.AddObject(recipe);
                context.Recipes.AddObject(other);
                // This first save assigns the recipes' keys, which the ingredient and step need as
                // RecipeID.
                context.SaveChanges();
                recipeId = recipe.RecipeId;
                // Every recipe numbers its steps from 1.
                context.RecipeSteps.AddObject(new RecipeStep { StepNumber = 1, RecipeID = other.RecipeId, Text = "Toast" });
                context.RecipeIngredients.AddObject(new RecipeIngredient { RecipeID = recipeId, Amount = 2, Unit = "cups", Preparation = "rolled" });
                context.RecipeSteps.AddObject(new RecipeStep { StepNumber = 1, RecipeID = recipeId, Text = "Simmer" });
                context.SaveChanges();
            }
            using (var context = new ModelFirstRecipesContainer())
            {
                Recipe recipe = context.Recipes.Single(r => r.RecipeId == recipeId);
                // Single also fails on more than one match, so these confirm the recipe has
                // exactly one ingredient and one step.
                RecipeIngredient ingredient = context.RecipeIngredients.Single(i => i.RecipeID == recipeId);
                RecipeStep step = context.RecipeSteps.Single(s => s.RecipeID == recipeId);
                Assert.Equal("Porridge|Oats|cups rolled|Simmer", string.Join("|", recipe.RecipeName, recipe.Headnote,
                    ingredient.Unit + " " + ingredient.Preparation, step.Text));
                Assert.Equal(2m, ingredient.Amount);
                Assert.Equal(1, step.StepNumber);
            }
        }
    }
}
