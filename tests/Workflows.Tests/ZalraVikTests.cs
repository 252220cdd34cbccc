/*
 * Types the fields of a form into ZalraVik and checks the person it inserts into personnes. Rows
 * named TESTZAL or O'TESTZAL\ are deleted before and after each test. Each test first copies the
 * shipped form page into the robot's folder.
 */
using System;
using Xunit;

namespace Workflows.Tests
{
    /// <summary>ZalraVik asks for the fields of its form, shows them and inserts the person into
    /// personnes through the DSN.</summary>
    public class ZalraVikTests : IDisposable
    {
        public ZalraVikTests() => Dispose();

        public void Dispose() => Database.Execute("delete from personnes where nom in (?, ?)", "TESTZAL", @"O'TESTZAL\");

        [Fact]
        public void InsertsThePersonOfTheForm()
        {
            using var robot = new Robot();
            Shipped.CopyTo(robot, "007_ZalraVik/src/formulaire_mysql.html");

            // The answers go in this order: nom, prénom, age, genre, favourite sport, sports
            // practised.
            var (exitCode, output) = robot.Run("ZalraVik_Main", "TESTZAL", "Zoé", "27", "F", "Escalade", "Escalade, Natation");

            Assert.Equal(0, exitCode);
            Assert.Contains("Sports pratiqués : Escalade, Natation", output);
            Assert.Contains("Ajout enregistrement réalisé", output);
            var rows = Database.Query("select prenom, age, genre, sport_favori, sports_pratiques from personnes where nom = ?", "TESTZAL");
            Assert.Single(rows.Rows);
            Assert.Equal(new object[] { "Zoé", 27, "F", "Escalade", "Escalade, Natation" }, rows.Rows[0].ItemArray);
        }

        [Fact]
        public void EachAnswerIsStoredAsTyped()
        {
            using var robot = new Robot();
            Shipped.CopyTo(robot, "007_ZalraVik/src/formulaire_mysql.html");

            // The nom holds a quote and a trailing backslash, and the prénom holds commas, a
            // parenthesis and '--'. Both must be stored character for character.
            var (exitCode, _) = robot.Run("ZalraVik_Main", @"O'TESTZAL\", ", 1, 2, 3, 4, 5) -- ", "27", "F", "Escalade", "Escalade");

            Assert.Equal(0, exitCode);
            var rows = Database.Query("select prenom, age from personnes where nom = ?", @"O'TESTZAL\");
            Assert.Single(rows.Rows);
            Assert.Equal(new object[] { ", 1, 2, 3, 4, 5) -- ", 27 }, rows.Rows[0].ItemArray);
        }
    }
}
