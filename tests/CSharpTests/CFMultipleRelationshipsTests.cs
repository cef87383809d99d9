/*
 * Runs the CFMultipleRelationships program twice; after each run exactly one recipe row must
 * exist, so a rerun replaces the data instead of adding to it.
 */
using Xunit;

namespace CSharpTests
{
    public class CFMultipleRelationshipsTests
    {
        [Fact]
        public void EachRunRecreatesTheDatabaseWithItsOneRecipe()
        {
            for (int run = 0; run < 2; run++)
            {
                Programs.Run("001_CFMultipleRelationships/src", "CFMultipleRelationships.exe");
                Assert.Equal(new[] { "My Recipe|My first recipe" },
                    Programs.Rows("CFMultipleRelationships", "SELECT RecipeName, Headnote FROM Recipes"));
            }
        }
    }
}
