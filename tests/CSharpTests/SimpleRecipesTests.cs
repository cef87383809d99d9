/*
 * Runs SimpleRecipes once on emptied tables and checks each saved recipe's ingredient count and
 * the overall total.
 */
using Xunit;

namespace CSharpTests
{
    public class SimpleRecipesTests
    {
        [Fact]
        public void SimpleRecipesSavesItsThreeGraphsWithTheirForeignKeys()
        {
            // Rows also runs non-queries; ingredient rows go first because they hold the RecipeId
            // of a recipe.
            Programs.Rows("FluentEFChapter10", "DELETE FROM RecipeIngredient; DELETE FROM Recipe");
            Programs.Run("015_SimpleRecipes/src", "SimpleRecipes.exe");
            Assert.Equal(new[] { "Child Test|1", "Denver Omelet|0", "Related Test|1" }, Programs.Rows("FluentEFChapter10",
                "SELECT RecipeName, (SELECT COUNT(*) FROM RecipeIngredient i WHERE i.RecipeId = r.RecipeId) FROM Recipe r ORDER BY RecipeName"));
            Assert.Equal(new[] { "2" }, Programs.Rows("FluentEFChapter10", "SELECT COUNT(*) FROM RecipeIngredient"));
        }
    }
}
