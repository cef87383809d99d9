/*
 * Round-trips four Entity Framework mappings through MariaDB: complex-type addresses in their
 * owners' rows, one entity split over two tables, and recipes and ingredients mapped
 * table-per-hierarchy and table-per-type. Each test saves through one context, checks raw rows
 * with Programs.Rows, then reads back through a new context. Nothing is deleted, so Guid tags or
 * the newest key pick out each run's rows.
 */
using System;
using System.Linq;
using ComplexModels;
using Xunit;

namespace CSharpTests
{
    public class ComplexModelsTests
    {
        /// <summary>
        /// Joins the parts with commas; string.Join writes a null part as empty, so an address with
        /// only street and city gives "3 Dock St,Hull,,".
        /// </summary>
        static string Describe(Address address) => string.Join(",", address.Street, address.City, address.State, address.Zip);

        [Fact]
        public void AddressesAreStoredInTheirOwnersRowsAndReadBackWhole()
        {
            // The Guid makes the surname unique, so the Single lookups below find only this run's
            // customer and supplier.
            string surname = "Lee " + Guid.NewGuid();
            using (var context = new ComplexTypesEntities())
            {
                context.Customers.AddObject(new Customer
                {
                    FirstName = "Ann", Surname = surname,
                    HomeAddress = new Address { Street = "1 Home St", City = "Leeds", State = "Yorkshire", Zip = "LS1" },
                    BusinessAddress = new Address { Street = "2 Mill Rd", City = "York", State = "Yorkshire", Zip = "YO1" },
                });
                context.Suppliers.AddObject(new Supplier { CompanyName = surname, Address = new Address { Street = "3 Dock St", City = "Hull" } });
                context.SaveChanges();
            }
            // The address parts are flattened into prefixed columns such as HomeAddressCity; the
            // newest customer row is taken to be this test's.
            Assert.Equal(new[] { "Leeds|York" }, Programs.Rows("ComplexTypes", "SELECT HomeAddressCity, BusinessAddressCity FROM Customer ORDER BY CustomerId DESC LIMIT 1"));
            using (var context = new ComplexTypesEntities())
            {
                Customer customer = context.Customers.Single(c => c.Surname == surname);
                Assert.Equal("1 Home St,Leeds,Yorkshire,LS1", Describe(customer.HomeAddress));
                Assert.Equal("2 Mill Rd,York,Yorkshire,YO1", Describe(customer.BusinessAddress));
                Assert.Equal("3 Dock St,Hull,,", Describe(context.Suppliers.Single(s => s.CompanyName == surname).Address));
            }
        }

        [Fact]
        public void SplitCustomerIsStoredInTwoTablesAndReadBackAsOne()
        {
            var customer = new SplitCustomer { FirstName = "Ann", Surname = "Lee", HomeAddressCity = "Leeds", BusinessAddressCity = "York", BusinessAddressZip = "YO1" };
            using (var context = new SplitEntities())
            {
                context.SplitCustomers.AddObject(customer);
                context.SaveChanges();
            }
            // CustomerID is read from the object after SaveChanges, and both tables must hold a
            // row under that same key.
            Assert.Equal(new[] { customer.CustomerID + "|Ann|Lee" }, Programs.Rows("SplitEntities", "SELECT CustomerID, FirstName, Surname FROM Customer ORDER BY CustomerID DESC LIMIT 1"));
            Assert.Equal(new[] { customer.CustomerID + "|Leeds|York" }, Programs.Rows("SplitEntities", "SELECT CustomerID, HomeAddressCity, BusinessAddressCity FROM CustomerAddress ORDER BY CustomerID DESC LIMIT 1"));
            using (var context = new SplitEntities())
            {
                // A single lookup must rebuild all five values from both tables into one object.
                SplitCustomer read = context.SplitCustomers.Single(c => c.CustomerID == customer.CustomerID);
                Assert.Equal("Ann|Lee|Leeds|York|YO1", string.Join("|", read.FirstName, read.Surname, read.HomeAddressCity, read.BusinessAddressCity, read.BusinessAddressZip));
            }
        }

        [Fact]
        public void RecipesAndBakedGoodsShareOneTableAndComeBackAsTheirOwnTypes()
        {
            string tag = Guid.NewGuid().ToString();
            using (var context = new TPHEntities())
            {
                context.TPHRecipes.AddObject(new TPHRecipe { RecipeName = "Soup " + tag });
                context.TPHRecipes.AddObject(new BakedGood { RecipeName = "Bread " + tag, TotalFat = 5 });
                context.SaveChanges();
            }
            // The RecipeType discriminator names each row's class; sorting in memory keeps the
            // check independent of insert order.
            Assert.Equal(new[] { "BakedGood", "Recipe" },
                Programs.Rows("TPHEntities", "SELECT RecipeType FROM Recipe ORDER BY RecipeId DESC LIMIT 2").OrderBy(type => type));
            using (var context = new TPHEntities())
            {
                TPHRecipe soup = context.TPHRecipes.Single(r => r.RecipeName == "Soup " + tag);
                Assert.Equal(typeof(TPHRecipe), soup.GetType());
                BakedGood bread = context.TPHRecipes.OfType<BakedGood>().Single(r => r.RecipeName == "Bread " + tag);
                Assert.Equal(5m, bread.TotalFat);
            }
        }

        [Fact]
        public void IngredientsComeBackAsTheirOwnTypesWithTheirRecipe()
        {
            var recipe = new TPTRecipe { RecipeName = "Brioche" };
            using (var context = new TPTEntities())
            {
                // IngredientIDs 1 and 2 are set by the test and order the read-back below: 1 is
                // the plain ingredient, 2 the baked good.
                recipe.TPTIngredients.Add(new TPTIngredient { IngredientID = 1, Amount = 3, Preparation = "beaten" });
                recipe.TPTIngredients.Add(new TPTBakedGood { IngredientID = 2, Amount = 500, BakersPercentage = 100 });
                // Adding the recipe brings its ingredients along; they are expected to be saved
                // under the recipe's new RecipeID.
                context.TPTRecipes.AddObject(recipe);
                context.SaveChanges();
            }
            // The baked good's extra row in TPTBakedGood must carry the recipe's key and
            // IngredientID 2.
            Assert.Equal(new[] { recipe.RecipeID + "|2" }, Programs.Rows("TPTEntities", "SELECT RecipeID, IngredientID FROM TPTBakedGood ORDER BY RecipeID DESC LIMIT 1"));
            using (var context = new TPTEntities())
            {
                // Querying the base set must return each ingredient as its own runtime type.
                var ingredients = context.TPTIngredients.Where(i => i.RecipeID == recipe.RecipeID).OrderBy(i => i.IngredientID).ToList();
                Assert.Equal(typeof(TPTIngredient), ingredients[0].GetType());
                Assert.Equal("beaten", ingredients[0].Preparation);
                Assert.Equal(100m, Assert.IsType<TPTBakedGood>(ingredients[1]).BakersPercentage);
                // Every ingredient must navigate back to the same Brioche recipe.
                Assert.All(ingredients, ingredient => Assert.Equal("Brioche", ingredient.TPTRecipe.RecipeName));
            }
        }
    }
}
