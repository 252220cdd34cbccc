/*
 * Inserts the person TESTNEX / Léa into personnes, types a last name and a first name into
 * TeldeNex, and checks what it reports: the row count and a match, a differing first name, or a
 * missing record.
 */
using System;
using Xunit;

namespace Workflows.Tests
{
    /// <summary>TeldeNex reads personnes through the DSN and looks a typed last name up in it.</summary>
    public class TeldeNexTests : IDisposable
    {
        public TeldeNexTests()
        {
            // Any TESTNEX row left by an earlier run is cleared before the insert, so exactly one
            // exists during the test.
            Dispose();
            Database.Execute("insert into personnes (nom, prenom, age, genre) values (?, ?, ?, ?)", "TESTNEX", "Léa", 30, "F");
        }

        public void Dispose() => Database.Execute("delete from personnes where nom = ?", "TESTNEX");

        [Fact]
        public void ShowsTheCountAndFindsThePersonWhenBothNamesMatch()
        {
            using var robot = new Robot();
            // This count is taken before the run and includes the inserted row; it must equal the
            // count the workflow prints.
            var count = Database.Count("select count(*) from personnes");

            var (exitCode, output) = robot.Run("TeldeNex_Main", "TESTNEX", "Léa");

            Assert.Equal(0, exitCode);
            Assert.Contains($"Nombre d'enregistrements : {count}", output);
            Assert.Contains("Enregistrement trouvé : Léa TESTNEX", output);
        }

        [Fact]
        public void AnotherFirstNameShowsTheOneInTheTable()
        {
            using var robot = new Robot();

            // Only the case of the first name differs, and the workflow must report the stored
            // value, Léa.
            var (exitCode, output) = robot.Run("TeldeNex_Main", "TESTNEX", "léa");

            Assert.Equal(0, exitCode);
            Assert.Contains("Prénom différent en base : Léa", output);
        }

        [Fact]
        public void AnUnknownLastNameIsReportedAsMissing()
        {
            using var robot = new Robot();

            var (exitCode, output) = robot.Run("TeldeNex_Main", "TESTNEX-INCONNU", "Léa");

            Assert.Equal(0, exitCode);
            Assert.Contains("Enregistrement inexistant", output);
            Assert.DoesNotContain("Enregistrement trouvé", output);
        }
    }
}
