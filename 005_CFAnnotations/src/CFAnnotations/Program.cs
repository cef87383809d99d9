using System.Data.Entity;
using System.ComponentModel.DataAnnotations;

namespace CFAnnotations
{
    class Program
    {
        static void Main(string[] args)
        {
            // Must run before the first context is used; every run drops the database and
            // recreates it, discarding all previously saved rows.
            Database.SetInitializer(new DropCreateDatabaseAlways<CFContext>());
            IngredientAmount ingAmo = new IngredientAmount() { Amount = 5, Name = "some ingredient" };
            using (CFContext _db = new CFContext())
            {
                _db.Amounts.Add(ingAmo);
                // Nothing is written until here.
                _db.SaveChanges();
            }
        }
    }
}
