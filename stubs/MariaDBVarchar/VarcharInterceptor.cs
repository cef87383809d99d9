// Stand-in adapter for MariaDB in place of SQL Server: not part of the recipe program.
// MySql.Data's Entity Framework provider creates code-first string columns with a maximum
// length, and the keys of __MigrationHistory, as nvarchar, which MariaDB stores as utf8mb3,
// a character set that MySql.Data 6.9.5 cannot read. This command interceptor of MySql.Data
// (connection-string option "commandinterceptors=MariaDBVarchar.VarcharInterceptor, MariaDBVarchar")
// runs such statements with varchar in place of nvarchar, so the columns take the database
// default, utf8mb4. It sees the provider's own database script as well as migrations.
using MySql.Data.MySqlClient;

namespace MariaDBVarchar
{
    public class VarcharInterceptor : BaseCommandInterceptor
    {
        public override bool ExecuteNonQuery(string sql, ref int returnValue)
        {
            if (!sql.Contains("nvarchar"))
            {
                return false;
            }
            using (var command = new MySqlCommand(sql.Replace("nvarchar", "varchar"), ActiveConnection))
            {
                returnValue = command.ExecuteNonQuery();
            }
            return true;
        }
    }
}
