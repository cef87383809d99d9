/*
 * Recipe entity for code-first mapping: integer key, name and headnote.
 */
namespace CFMultipleRelationships
{
    public class Recipe
    {
        public int RecipeId { get; set; }
        public string RecipeName { get; set; }
        public string Headnote { get; set; }
    }
}
