/*
 * Runs GalmeZa against the shared personnes table, so the test's marker names are deleted both
 * before and after each test. xUnit builds a new instance for each test and disposes it afterward,
 * so the constructor clears rows left by an aborted earlier run, and Dispose clears this test's
 * inserts.
 */
using System;
using System.IO;
using Xunit;

namespace Workflows.Tests
{
    /// <summary>GalmeZa shows the number of persons of personnes, then inserts each row of
    /// personnes_en_plus.csv into it through the DSN.</summary>
    public class GalmeZaTests : IDisposable
    {
        public GalmeZaTests() => Dispose();

        public void Dispose() => Database.Execute("delete from personnes where nom in (?, ?, ?)", "TESTGAL", "TESTGAL-BIS", "O'TESTGAL");

        [Fact]
        public void ShowsTheCountThenInsertsEachRowOfTheFile()
        {
            using var robot = new Robot();
            File.WriteAllText(robot.PathOf("personnes_en_plus.csv"), "nom;prenom;age;genre\nTESTGAL;Inès;31;F\nTESTGAL-BIS;Hugo;52;M\n");
            // Counted before the run, so the expected before-import count matches whatever the
            // table already holds.
            var count = Database.Count("select count(*) from personnes");

            var (exitCode, output) = robot.Run("GalmeZa_Main");

            Assert.Equal(0, exitCode);
            Assert.Contains($"Nombre de personnes avant import : {count}", output);
            Assert.Contains("Nom : TESTGAL-BIS", output);
            Assert.Contains("Le fichier CSV 'personnes_en_plus.csv' a été importé", output);
            var rows = Database.Query("select nom, prenom, age, genre from personnes where nom like 'TESTGAL%' order by nom");
            Assert.Equal(2, rows.Rows.Count);
            // Rows are ordered by nom and TESTGAL sorts before TESTGAL-BIS, so the first row is
            // the first file line. Age is expected back as an int.
            Assert.Equal(new object[] { "TESTGAL", "Inès", 31, "F" }, rows.Rows[0].ItemArray);
            Assert.Equal(new object[] { "TESTGAL-BIS", "Hugo", 52, "M" }, rows.Rows[1].ItemArray);
        }

        [Fact]
        public void ANameWithAnApostropheIsStoredAsWritten()
        {
            using var robot = new Robot();
            // A name containing an apostrophe checks that the insert copes with quotes. The count
            // query below binds the name as a parameter.
            File.WriteAllText(robot.PathOf("personnes_en_plus.csv"), "nom;prenom;age;genre\nO'TESTGAL;Inès;31;F\n");

            var (exitCode, _) = robot.Run("GalmeZa_Main");

            Assert.Equal(0, exitCode);
            Assert.Equal(1, Database.Count("select count(*) from personnes where nom = ?", "O'TESTGAL"));
        }
    }
}
