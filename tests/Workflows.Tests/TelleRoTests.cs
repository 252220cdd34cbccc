using Microsoft.Data.Sqlite;
using Xunit;

namespace Workflows.Tests
{
    /// <summary>TelleRo counts the rows of personnes in the Access database of its connection string
    /// (personnes.accdb in the project folder; a SQLite file stands in for Access).</summary>
    public class TelleRoTests
    {
        [Fact]
        public void ShowsTheNumberOfRowsOfTheAccessDatabase()
        {
            using var robot = new Robot();
            using (var connection = new SqliteConnection($"Data Source={robot.PathOf("personnes.accdb")};Pooling=False"))
            {
                connection.Open();
                using var command = connection.CreateCommand();
                command.CommandText = "create table personnes (id integer primary key, nom text, prenom text, age integer, genre text);" +
                    "insert into personnes (nom, prenom, age, genre) values ('A', 'a', 20, 'F'), ('B', 'b', 30, 'M'), ('C', 'c', 40, 'F');";
                command.ExecuteNonQuery();
            }

            var (exitCode, output) = robot.Run("TelleRo_Main");

            Assert.Equal(0, exitCode);
            Assert.Contains("Nombre d'enregistrements : 3", output);
        }
    }
}
