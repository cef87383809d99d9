/*
 * Entity Framework context that exposes Recipe entities for querying and saving.
 */
using CodeFirstModel;
using System.Data.Entity;

namespace CodeFirstDataAccess
{
    public class RecipeContext : DbContext
    {
        public DbSet<Recipe> Recipes { get; set; }
    }
}
