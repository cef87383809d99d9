namespace SimpleRecipes
{
    class Program
    {
        static void Main(string[] args)
        {
            using (var context = new FluentEFChapter10Entities())
            {
                var recipes = new Recipe();
                recipes.RecipeName = "Denver Omelet";
                context.Recipes.AddObject(recipes);

                var recipesDetail = new Recipe();
                recipesDetail.RecipeName = "Related Test";
                var childRecipe = new RecipeIngredient();
                // Adding the ingredient to the recipe's collection makes it part of the graph, so
                // adding the recipe inserts both.
                recipesDetail.RecipeIngredients.Add(childRecipe);
                context.Recipes.AddObject(recipesDetail);
                
                var fat = new Recipe();
                fat.RecipeName = "Child Test";

                var child = new RecipeIngredient();
                fat.RecipeIngredients.Add(child);
                // Only the ingredient is added to the context; the new recipe it is linked to is
                // pulled in through the relationship and inserted along with it.
                context.RecipeIngredients.AddObject(child);

                // All three graphs are inserted in one call.
                context.SaveChanges();
             }
        }
    }
}
