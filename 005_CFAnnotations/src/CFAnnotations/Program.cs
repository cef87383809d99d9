/*
 * Rebuilds the database from scratch on each run, then stores a single IngredientAmount through
 * the context's Amounts set.
 */
using System.Data.Entity;
using System.ComponentModel.DataAnnotations;

namespace CFAnnotations
{
    class Program
    {
        static void Main(string[] args)
        {
            // The initializer runs when the context first uses the database, so the save below
            // always lands in an empty, freshly created schema.
            Database.SetInitializer(new DropCreateDatabaseAlways<CFContext>());
            IngredientAmount ingredientAmount = new IngredientAmount() { Amount = 5, Name = "some ingredient" };
            using (CFContext db = new CFContext())
            {
                db.Amounts.Add(ingredientAmount);
                db.SaveChanges();
            }
        }
    }
}
