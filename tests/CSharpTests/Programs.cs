/*
 * Launches built programs under Mono as separate processes and reads their MariaDB databases
 * directly. Run locates the solution root and build configuration from the test assembly's own
 * folder; Rows copies the configured MariaDB connection string with the database name replaced.
 * Parallel tests are turned off for the whole assembly, as tests share databases and some read the
 * newest row.
 */
using System;
using System.Collections.Generic;
using System.Configuration;
using System.Diagnostics;
using System.IO;
using MySql.Data.MySqlClient;
using Xunit;

[assembly: CollectionBehavior(DisableTestParallelization = true)]

namespace CSharpTests
{
    /// <summary>Starts the built programs as a user does and reads their databases back.</summary>
    static class Programs
    {
        /// <summary>Runs project/bin/Configuration/net48/exe under Mono and returns its output.</summary>
        public static string Run(string project, string exe, string input = "")
        {
            string root = AppDomain.CurrentDomain.BaseDirectory.TrimEnd(Path.DirectorySeparatorChar);
            // The folder above the base directory names the configuration: .../bin/Debug/net48
            // gives Debug.
            string configuration = Path.GetFileName(Path.GetDirectoryName(root));
            // Climbs parent folders until one holds Recipes.sln.
            while (!File.Exists(Path.Combine(root, "Recipes.sln")))
                root = Path.GetDirectoryName(root);
            string path = Path.Combine(root, project, "bin", configuration, "net48", exe);
            var start = new ProcessStartInfo("mono", "\"" + path + "\"")
            {
                UseShellExecute = false,
                RedirectStandardInput = true,
                RedirectStandardOutput = true,
                RedirectStandardError = true,
            };
            using (Process process = Process.Start(start))
            {
                // Stdin is closed after writing so a program reading to end of input cannot wait
                // forever.
                process.StandardInput.Write(input);
                process.StandardInput.Close();
                // Stderr drains asynchronously while stdout is read, so neither pipe fills up and
                // blocks the child.
                var error = process.StandardError.ReadToEndAsync();
                string output = process.StandardOutput.ReadToEnd();
                process.WaitForExit();
                Assert.True(process.ExitCode == 0, exe + " failed: " + output + error.Result);
                return output;
            }
        }

        /// <summary>Each row of a query, its columns joined by '|'.</summary>
        public static List<string> Rows(string database, string sql)
        {
            var rows = new List<string>();
            var builder = new MySqlConnectionStringBuilder(ConfigurationManager.ConnectionStrings["MariaDB"].ConnectionString) { Database = database };
            using (var connection = new MySqlConnection(builder.ConnectionString))
            using (var command = new MySqlCommand(sql, connection))
            {
                connection.Open();
                using (MySqlDataReader reader = command.ExecuteReader())
                    while (reader.Read())
                    {
                        var columns = new object[reader.FieldCount];
                        reader.GetValues(columns);
                        // A NULL column is DBNull, which joins as empty text between the bars.
                        rows.Add(string.Join("|", columns));
                    }
            }
            return rows;
        }
    }
}
