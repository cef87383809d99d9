/*
 * Rebuilds the database on startup, then saves one new recipe through the context.
 */
using System.ComponentModel.DataAnnotations;
using System.ComponentModel.DataAnnotations.Schema;
using System.Data.Entity;

namespace CFMultipleRelationships
{
    class Program
    {
        static void Main(string[] args)
        {
            // Set before the context is first used, so each run drops and recreates the database
            // and loses earlier data.
            Database.SetInitializer(new DropCreateDatabaseAlways<MultipleContext>());
            Recipe r = new Recipe();
            r.RecipeName = "My Recipe";
            r.Headnote = "My first recipe";
            using (MultipleContext ctx = new MultipleContext())
            {
                ctx.Recipes.Add(r);
                // Add only tracks the recipe; SaveChanges writes it, before disposal.
                ctx.SaveChanges();
            }

        }
    }
}
