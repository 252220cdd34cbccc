/*
 * Runs the NorlaLio workflow against a one-person table page written into the robot's folder, then
 * reads the rows back from personnes_webscraping through Database. Each test copies the shipped
 * listing script beside the page and runs the workflow with no typed input. Rows named TESTNOR or
 * D'TESTNOR are deleted before and after each test, so a rerun starts from a clean table.
 */
using System;
using System.IO;
using Xunit;

namespace Workflows.Tests
{
    /// <summary>NorlaLio's script lists the persons of the personnes page into personnes.json; the
    /// workflow shows each person and inserts it into personnes_webscraping through the DSN.</summary>
    public class NorlaLioTests : IDisposable
    {
        /// <summary>
        /// {0} takes the last name. The data row after the header gives prénom Noé, age 33 and sexe
        /// M, the values the first test reads back.
        /// </summary>
        private const string Page = "<TABLE><TR><TD>NOM</TD><TD>Prénom</TD><TD>Age</TD><TD>Sexe</TD></TR>\n" +
            "<TR><TD>{0}</TD><TD>Noé</TD><TD>33</TD><TD>M</TD></TR></TABLE>\n";

        public NorlaLioTests() => Dispose();

        /// <summary>
        /// xUnit builds a new instance for each test and disposes it afterwards, so this delete
        /// runs both before (from the constructor) and after every test.
        /// </summary>
        public void Dispose() => Database.Execute("delete from personnes_webscraping where nom in (?, ?)", "TESTNOR", "D'TESTNOR");

        [Fact]
        public void InsertsEachPersonOfThePage()
        {
            using var robot = new Robot();
            Shipped.CopyTo(robot, "035_NorlaLio/src/Liste_personnes.py");
            File.WriteAllText(robot.PathOf("personnes.html"), string.Format(Page, "TESTNOR"));

            var (exitCode, output) = robot.Run("NorlaLio_Main");

            Assert.Equal(0, exitCode);
            Assert.Contains("Nom : TESTNOR", output);
            Assert.Contains("Fin du listage", output);
            var rows = Database.Query("select prenom, age, genre from personnes_webscraping where nom = ?", "TESTNOR");
            Assert.Single(rows.Rows);
            Assert.Equal(new object[] { "Noé", 33, "M" }, rows.Rows[0].ItemArray);
        }

        [Fact]
        public void ANameWithAnApostropheIsStoredAsListed()
        {
            using var robot = new Robot();
            Shipped.CopyTo(robot, "035_NorlaLio/src/Liste_personnes.py");
            File.WriteAllText(robot.PathOf("personnes.html"), string.Format(Page, "D'TESTNOR"));

            var (exitCode, _) = robot.Run("NorlaLio_Main");

            Assert.Equal(0, exitCode);
            // The apostrophe must reach the stored nom unchanged: exactly one row matches
            // D'TESTNOR.
            Assert.Equal(1, Database.Count("select count(*) from personnes_webscraping where nom = ?", "D'TESTNOR"));
        }
    }
}
