/*
 * Registers a seeding initializer for the recipe database, then inserts one new recipe and saves
 * it.
 */
using CodeFirstModel;
using CodeFirstDataAccess;
using System.Data.Entity;

namespace CodeFirstConsole
{
    class Program
    {
        static void Main(string[] args)
        {
            // Set before any context is created, since Entity Framework applies the initializer
            // when the database is first used.
            Database.SetInitializer<RecipeContext>(new 
                CodeFirstDataAccess.SeededInitializer());
            Recipe newRecipe = new Recipe { RecipeName = "My Recipe", 
                Headnote = "My first recipe" };
            using (RecipeContext context = new RecipeContext())
            {
                context.Recipes.Add(newRecipe);
                // Until this call, the added recipe is only tracked in memory by the context.
                context.SaveChanges();
            }
        }
    }
}
