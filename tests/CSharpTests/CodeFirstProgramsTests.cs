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
                Assert.Equal(new[] { "some ingredient|5|" },
                    Programs.Rows("CFAnnotations", "SELECT Name, Amount, Unit FROM IngredientAmounts"));
                Assert.Equal(new[] { "0" }, Programs.Rows("CFAnnotations", "SELECT COUNT(*) FROM BakersPercentages"));
            }
        }

        [Fact]
        public void CodeFirstConsoleSeedsThenAddsItsRecipe()
        {
            Programs.Run("008_CodeFirstConsole/src", "CodeFirstConsole.exe");
            // Name is an nvarchar(50), utf8mb3 on MariaDB, which MySql.Data 6.9.5 cannot read as it is.
            Assert.Equal(new[] { "Seeded Recipe|My second recipe", "My Recipe|My first recipe" },
                Programs.Rows("CodeFirst", "SELECT CONVERT(Name USING utf8mb4), Headnote FROM Recipes ORDER BY RecipeID"));
        }
    }
}
