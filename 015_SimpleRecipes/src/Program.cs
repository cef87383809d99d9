/*
 * Saves three new recipes through one Entity Framework context: one alone, one added with its
 * ingredient, and one reached only through its ingredient.
 */
namespace SimpleRecipes
{
    class Program
    {
        static void Main(string[] args)
        {
            using (var context = new FluentEFChapter10Entities())
            {
                var recipe = new Recipe();
                recipe.RecipeName = "Denver Omelet";
                context.Recipes.AddObject(recipe);

                var relatedRecipe = new Recipe();
                relatedRecipe.RecipeName = "Related Test";
                var relatedIngredient = new RecipeIngredient();
                relatedRecipe.RecipeIngredients.Add(relatedIngredient);
                // AddObject also adds the untracked ingredient linked to this recipe.
                context.Recipes.AddObject(relatedRecipe);
                
                var parentRecipe = new Recipe();
                parentRecipe.RecipeName = "Child Test";

                var childIngredient = new RecipeIngredient();
                parentRecipe.RecipeIngredients.Add(childIngredient);
                // The parent recipe enters the context only through this ingredient's
                // relationship.
                context.RecipeIngredients.AddObject(childIngredient);

                // Nothing is written to the database before this call.
                context.SaveChanges();
             }
        }
    }
}
