/*
 * Drops and recreates the recipe database on each initialization, then inserts one sample recipe.
 */
using CodeFirstModel;

namespace CodeFirstDataAccess
{
    public class SeededInitializer : System.Data.Entity.DropCreateDatabaseAlways<RecipeContext>
    {
        protected override void Seed(RecipeContext context)
        {
            Recipe recipe = new Recipe();
            recipe.RecipeName = "Seeded Recipe";
            recipe.Headnote = "My second recipe";

            // Here the recipe is only tracked; the base initializer calls SaveChanges after Seed
            // returns.
            context.Recipes.Add(recipe);

            base.Seed(context);
        }
    }
}
