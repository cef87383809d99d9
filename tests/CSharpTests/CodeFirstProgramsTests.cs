/*
 * Runs two code-first console programs under Mono and checks the rows left in their databases.
 */
using Xunit;

namespace CSharpTests
{
    public class CodeFirstProgramsTests
    {
        [Fact]
        public void CFAnnotationsRecreatesItsDatabaseWithOneAmountAndNoPercentage()
        {
            for (int run = 0; run < 2; run++)
            {
                Programs.Run("005_CFAnnotations/src/CFAnnotations", "CFAnnotations.exe");
                // CFAnnotations runs twice so the one-row checks prove each run starts over; the
                // trailing bar means Unit read back as NULL or empty.
                Assert.Equal(new[] { "some ingredient|5|" },
                    Programs.Rows("CFAnnotations", "SELECT Name, Amount, Unit FROM IngredientAmounts"));
                Assert.Equal(new[] { "0" }, Programs.Rows("CFAnnotations", "SELECT COUNT(*) FROM BakersPercentages"));
            }
        }

        [Fact]
        public void CodeFirstConsoleSeedsThenAddsItsRecipe()
        {
            Programs.Run("008_CodeFirstConsole/src", "CodeFirstConsole.exe");
            // By RecipeID, the seeded recipe must come before the one the program adds.
            Assert.Equal(new[] { "Seeded Recipe|My second recipe", "My Recipe|My first recipe" },
                Programs.Rows("CodeFirst", "SELECT Name, Headnote FROM Recipes ORDER BY RecipeID"));
        }
    }
}
