/*
 * Entity Framework code-first context with a single set of recipes.
 */
using System.Data.Entity;

namespace CFMultipleRelationships
{
    public class MultipleContext : DbContext
    {
        public DbSet<Recipe> Recipes { get; set; }
    }
}
